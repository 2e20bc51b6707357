''' <summary>
''' The contact alert in "halflife" style: a small borderless window in the bottom right corner of
''' the screen that shows the text and closes itself after a few seconds. SplashScreen2 is the same
''' window in the Messenger toast style.
''' </summary>
Public Class SplashScreen1
    Public Sub ShowAlert(ByVal text As String)
        Label1.Text = text
        Dim area As Rectangle = Screen.PrimaryScreen.WorkingArea
        Me.Location = New Point(area.Right - Me.Width, area.Bottom - Me.Height)
        Me.Show()
        Timer1.Start()
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Timer1.Stop()
        Me.Close()
    End Sub
End Class
