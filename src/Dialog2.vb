''' <summary>
''' The Last Said log. The add-in adds a line to ListBox1 for each message, and OK hides the window,
''' so the one instance keeps its lines and opens again on !lastsaid.
''' </summary>
Public Class Dialog2
    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Me.Hide()
    End Sub
End Class
