''' <summary>
''' The changelog that Form1 opens. OK hides it, so Form1's one instance opens again.
''' </summary>
Public Class Dialog1
    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Me.Hide()
    End Sub
End Class
