''' <summary>
''' The Last Said log. The add-in adds a line to ListBox1 for each message, and OK hides the window,
''' as does closing it, so the one instance keeps its lines and opens again on !lastsaid.
''' </summary>
Public Class Dialog2
    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Me.Hide()
    End Sub

    Private Sub Dialog2_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If e.CloseReason = CloseReason.UserClosing Then
            e.Cancel = True
            Me.Hide()
        End If
    End Sub
End Class
