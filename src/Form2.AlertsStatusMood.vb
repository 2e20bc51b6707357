' Keeps the alert-style, per-status picture and per-mood settings in step with the form's
' controls, writing each change straight to My.Settings as it happens. ListBox7 selects a status
' and ListBox8 selects a mood. Their selection handlers load that entry's stored values into one
' shared set of checkboxes and text boxes. The checkbox and text handlers read the same list box
' text again to decide which setting key to write, so an edit made while nothing matching is
' selected is not stored. Loading values in a selection handler raises the change handlers, which
' write the loaded values back to the same keys.
Partial Class Form2
    ''' <summary>
    ''' The radio buttons are kept exclusive by hand: checking one clears the other two and stores
    ''' its alert type string. Unchecking also raises this event, but the If ignores it.
    ''' </summary>
    Private Sub RadioButton2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2.CheckedChanged
        If RadioButton2.Checked = True Then
            RadioButton1.Checked = False
            RadioButton3.Checked = False
            My.Settings.AlertType = "halflife"
        End If
    End Sub
    Private Sub RadioButton3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton3.CheckedChanged
        If RadioButton3.Checked = True Then
            RadioButton1.Checked = False
            RadioButton2.Checked = False
            My.Settings.AlertType = "msgbox"
        End If
    End Sub
    Private Sub ListBox7_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox7.SelectedIndexChanged
        ' Matching is on the exact item text. An item with any other spelling leaves the picture
        ' and checkbox showing the previous status.
        Select Case ListBox7.Text
            Case "Online"
                PictureBox16.Image = My.Resources.OnlineDP
                ' Setting Checked raises CheckBox12_CheckedChanged, which stores this same value
                ' under the same status because ListBox7 already shows it.
                CheckBox12.Checked = My.Settings.statusdpOnline
            Case "Away"
                PictureBox16.Image = My.Resources.AwayDP
                CheckBox12.Checked = My.Settings.statusdpAway
            Case "Busy"
                PictureBox16.Image = My.Resources.BusyDP
                CheckBox12.Checked = My.Settings.statusdpBusy
            Case "Be Right Back"
                PictureBox16.Image = My.Resources.BrbDP
                CheckBox12.Checked = My.Settings.statusdpBrb
            Case "Out To Lunch"
                PictureBox16.Image = My.Resources.LunchDP
                CheckBox12.Checked = My.Settings.statusdpLunch
            Case "On The Phone"
                PictureBox16.Image = My.Resources.PhoneDP
                CheckBox12.Checked = My.Settings.statusdpPhone
        End Select
    End Sub
    Private Sub TextBox11_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox11.TextChanged
        ' Stored on every keystroke, so the setting always holds the box's current text.
        My.Settings.AlertText = TextBox11.Text
    End Sub
    Private Sub CheckBox12_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox12.CheckedChanged
        ' Sends the tick to the setting of whichever status is selected. For example, with "Away"
        ' selected, ticking stores True in statusdpAway. With no matching selection, nothing is
        ' stored.
        Select Case ListBox7.Text
            Case "Online"
                My.Settings.statusdpOnline = CheckBox12.Checked
            Case "Away"
                My.Settings.statusdpAway = CheckBox12.Checked
            Case "Busy"
                My.Settings.statusdpBusy = CheckBox12.Checked
            Case "Be Right Back"
                My.Settings.statusdpBrb = CheckBox12.Checked
            Case "Out To Lunch"
                My.Settings.statusdpLunch = CheckBox12.Checked
            Case "On The Phone"
                My.Settings.statusdpPhone = CheckBox12.Checked
        End Select
    End Sub
    Private Sub CheckBox11_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox11.CheckedChanged
        My.Settings.EnableStatusDP = CheckBox11.Checked

        ' CheckBox12 can only be changed while the feature is on. Disabling it keeps each status's
        ' stored value.
        If CheckBox11.Checked = False Then
            CheckBox12.Enabled = False
        Else
            CheckBox12.Enabled = True
        End If
    End Sub
    Private Sub ListBox8_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox8.SelectedIndexChanged

        ' TextBox13 only shows the mood's emoticon and saves nothing. Setting TextBox12,
        ' CheckBox14 and CheckBox16 raises their change handlers, which write the loaded values
        ' back to this mood's keys.
        Select Case ListBox8.Text
            Case "Happy"
                TextBox13.Text = ":)"
                TextBox12.Text = My.Settings.CmoodHappyPSMtext
                PictureBox18.Image = My.Resources.HappyDP
                CheckBox14.Checked = My.Settings.CmoodHappyDP
                CheckBox16.Checked = My.Settings.CmoodHappyPSM
            Case "Sad"
                TextBox13.Text = ":("
                TextBox12.Text = My.Settings.CmoodSadPSMtext
                PictureBox18.Image = My.Resources.SadDP
                CheckBox14.Checked = My.Settings.CmoodSadDP
                CheckBox16.Checked = My.Settings.CmoodSadPSM
            Case "Angry"
                TextBox13.Text = ":@"
                TextBox12.Text = My.Settings.CmoodAngryPSMtext
                PictureBox18.Image = My.Resources.AngryDP
                CheckBox14.Checked = My.Settings.CmoodAngryDP
                CheckBox16.Checked = My.Settings.CmoodAngryPSM
            Case "Confused"
                TextBox13.Text = ":S"
                TextBox12.Text = My.Settings.CmoodConfusedPSMtext
                PictureBox18.Image = My.Resources.ConfusedDP
                CheckBox14.Checked = My.Settings.CmoodConfusedDP
                CheckBox16.Checked = My.Settings.CmoodConfusedPSM
        End Select

    End Sub

    Private Sub CheckBox15_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox15.CheckedChanged
        My.Settings.EnableCurrentMood = CheckBox15.Checked
    End Sub

    Private Sub TextBox12_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox12.TextChanged

        ' Routes the typed text to the selected mood's key. For example, with "Sad" selected,
        ' typing updates CmoodSadPSMtext. With no match, the text stays only in the box.
        Select Case ListBox8.Text
            Case "Happy"
                My.Settings.CmoodHappyPSMtext = TextBox12.Text
            Case "Sad"
                My.Settings.CmoodSadPSMtext = TextBox12.Text
            Case "Angry"
                My.Settings.CmoodAngryPSMtext = TextBox12.Text
            Case "Confused"
                My.Settings.CmoodConfusedPSMtext = TextBox12.Text
        End Select

    End Sub

    Private Sub CheckBox16_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox16.CheckedChanged

        ' Same routing as the text handler, but for whether the mood's message option is on.
        Select Case ListBox8.Text
            Case "Happy"
                My.Settings.CmoodHappyPSM = CheckBox16.Checked
            Case "Sad"
                My.Settings.CmoodSadPSM = CheckBox16.Checked
            Case "Angry"
                My.Settings.CmoodAngryPSM = CheckBox16.Checked
            Case "Confused"
                My.Settings.CmoodConfusedPSM = CheckBox16.Checked
        End Select
    End Sub

    Private Sub CheckBox14_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox14.CheckedChanged

        ' Same routing for whether the mood's display picture option is on.
        Select Case ListBox8.Text
            Case "Happy"
                My.Settings.CmoodHappyDP = CheckBox14.Checked
            Case "Sad"
                My.Settings.CmoodSadDP = CheckBox14.Checked
            Case "Angry"
                My.Settings.CmoodAngryDP = CheckBox14.Checked
            Case "Confused"
                My.Settings.CmoodConfusedDP = CheckBox14.Checked
        End Select
    End Sub
    Private Sub Form2_Resize(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Resize
        ' Any resize, including dragging the border or maximizing, snaps the form back to 494 by
        ' 423 in the Normal state, so the layout stays fixed.
        Me.Width = 494
        Me.Height = 423
        Me.WindowState = FormWindowState.Normal
    End Sub
End Class
