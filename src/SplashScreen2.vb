''' <summary>
''' The contact alert in the Messenger toast style, the default AlertType "msntoast".
''' </summary>
Public Class SplashScreen2
End Class
