Module Module1
    Public Function LeetMSG(ByVal strString As String) As String
        Dim tmpstr As String
        Dim i As Integer

        tmpstr = ""
        Dim strTemp As String

        ' Positions are 1-based. Odd positions become upper case and even positions lower case, so
        ' "hello" gives "HeLlO". An empty string skips the loop and returns "".
        For i = 1 To Len(strString)
            ' Integer-to-Boolean conversion: a remainder of 1 counts as True.
            If i Mod 2 Then
                tmpstr = Left(strString, i - 1)
                tmpstr = tmpstr & UCase(Mid(strString, i, 1))
                tmpstr = tmpstr & Right(strString, Len(strString) - i)
            Else
                tmpstr = Left(strString, i - 1)
                tmpstr = tmpstr & LCase(Mid(strString, i, 1))
                tmpstr = tmpstr & Right(strString, Len(strString) - i)
            End If

            ' Each pass rebuilds the whole string from the previous pass, so only the character at
            ' i changes.
            strString = tmpstr
        Next i
        strTemp = tmpstr
        LeetMSG = strTemp
    End Function
    Function Rndnum()
        ' This reseeds from the system timer on every call.
        Randomize()
        ' Rnd is in [0, 1), so the result is a die roll from 1 to 6.
        Return Int((Rnd() * 6.0!) + 1.0!)
    End Function
    Public Function ReverseString(ByVal TheString As String) As String
        Dim N As Integer
        Dim strTemp As String
        Dim MaxLength As Integer
        ' For an empty string this is -1, the loop is skipped and "" is returned.
        MaxLength = Len(TheString) - 1
        strTemp = ""
        For N = 0 To MaxLength
            ' N = 0 takes the last character, so "abc" gives "cba".
            strTemp = strTemp & Mid(TheString, Len(TheString) - N, 1)
        Next


        Return strTemp
    End Function
    Public Function encode(ByVal text As String) As String
        Dim result As String = ""
        Dim i As Integer = Len(text)
        For index As Integer = 1 To i
            Dim [char] As String = Mid(text, index, 1)
            ' Each character code goes down by one ("b" becomes "a"). Asc and Chr map codes above
            ' 127 through the system ANSI code page.
            result = result & Chr(Asc([char]) - 1)
        Next
        result = "[Messenger Fusion Encoded Text]" & vbNewLine & result
        Return result
    End Function

    Public Function decode(ByVal text As String) As String

        Dim result As String = ""
        If text.StartsWith("[Messenger Fusion Encoded Text]" & vbNewLine) Then
            ' The header is 31 characters plus the 2-character vbNewLine, so 33 characters are
            ' dropped. Text without the header is shifted as it stands.
            text = text.Substring(33)
        End If

        Dim i As Integer = Len(text)
        For index As Integer = 1 To i
            Dim [char] As String = Mid(text, index, 1)
            ' Each character code goes up by one, which undoes the shift from encode.
            result = result & Chr(Asc([char]) + 1)
        Next
        Return result
    End Function
    Public Function eightball() As String
        ' Int(Rnd() * 8) is 0 to 7, so the value is 1 to 8 and every branch below can be reached.
        Dim EightBallNum As Integer = Int(Rnd() * 8.0) + 1
        Dim text As String = ""

        If EightBallNum = 1 Then
            text = "Its Not likely"
        ElseIf EightBallNum = 2 Then
            text = "It looks possible"
        ElseIf EightBallNum = 3 Then
            text = "Yes"
        ElseIf EightBallNum = 4 Then
            text = "No"
        ElseIf EightBallNum = 5 Then
            text = "Things are looking up"
        ElseIf EightBallNum = 6 Then
            text = "Ask again later"
        ElseIf EightBallNum = 7 Then
            text = "Only If you Get me a brownie"
        ElseIf EightBallNum = 8 Then
            text = "Certinally"
        End If
        Return text
    End Function
End Module
Partial Class Form2
    Inherits Form
    Private Sub RadioButton2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2.CheckedChanged
        ' CheckedChanged also fires when a button is unchecked, so the setting is written only by
        ' the newly checked button.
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
        ' ListBox7.Text already holds the new selection here. Setting CheckBox12 fires its
        ' handler, which writes the same value back to this status's setting.
        Select Case ListBox7.Text
            Case "Online"
                PictureBox16.Image = My.Resources.OnlineDP
                ' Text not listed here leaves the picture and check box unchanged.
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
        My.Settings.AlertText = TextBox11.Text
    End Sub
    Private Sub CheckBox12_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox12.CheckedChanged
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

        ' The per-status check box can only be changed while status pictures are enabled overall.
        If CheckBox11.Checked = False Then
            CheckBox12.Enabled = False
        Else
            CheckBox12.Enabled = True
        End If
    End Sub
    Private Sub ListBox8_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox8.SelectedIndexChanged

        ' Setting TextBox12 and the check boxes fires their handlers. Because ListBox8.Text is
        ' already the new mood, they write each loaded value back to that same mood.
        Select Case ListBox8.Text
            Case "Happy"
                ' The emoticon is shown only; it is not stored in settings.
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

        ' When no mood is selected, typed text is not saved anywhere.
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
        ' Setting the size inside Resize raises Resize again. That settles once the size matches.
        ' Maximize and minimize are undone, so the window keeps a fixed 494 x 423 size.
        Me.Width = 494
        Me.Height = 423
        Me.WindowState = FormWindowState.Normal
    End Sub
End Class
