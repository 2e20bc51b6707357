''' <summary>
''' A settings window that copies My.Settings into its controls on load and writes each control back
''' to its setting as soon as the user changes it. On load, loadSettings sets the check boxes, the
''' away message and the away status, then rebuilds two paired lists from escaped strings: the word
''' filter in ListBox2/ListBox3 and the auto responder in ListBox7/ListBox8. loadHelp then fills the
''' help list, whose selection drives three description boxes. Each pair of lists is kept in step by
''' index: adds go to both lists, clicks mirror the selection, and removals take one row from each.
''' The lists become settings strings again only through the public saveWords and saveResponce.
''' </summary>
Public Class Form1
    ''' <summary>
    ''' One dialog instance is created with the form and reused on every label click, so it keeps
    ''' its state between showings.
    ''' </summary>
    Dim Changelog As New Dialog1
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Settings load before the help list. This order does not matter to loadHelp, which reads
        ' no settings.
        loadSettings() 'Load z settings
        loadHelp() 'load all help options
    End Sub
#Region "Load Settings"
    Private Sub loadSettings()
        ' Setting Checked here raises each box's CheckedChanged handler when the value changes.
        ' That handler writes the same value back to My.Settings, so loading never alters a
        ' setting.
        checkBox3.Checked = My.Settings.EnableCommands
        ' Assigning Text raises textBox9_TextChanged, which stores the same text back into
        ' AwayMessage.
        textBox9.Text = My.Settings.AwayMessage
        checkBox4.Checked = My.Settings.EnableAwayMessage
        CheckBox2.Checked = My.Settings.EnableAwayMessageAlert
        If My.Settings.EnableTags = True Then
            checkBox6.Checked = True
        Else
            checkBox6.Checked = False
        End If

        ' Selection works by matching the enum value's name against the combo item texts, such as
        ' "Away", with BeRightBack spelled as the combo shows it.
        comboBox4.SelectedItem = My.Settings.AwayMessageStatus.ToString.Replace("BeRightBack", "Be Right Back")
        CheckBox5.Checked = My.Settings.EnableWordFilter
        CheckBox7.Checked = My.Settings.ShowOnLoad
        CheckBox14.Checked = My.Settings.EnableAutoResponder
        CheckBox15.Checked = My.Settings.EnableByeMessage
        ' Both loaders append to whatever the lists already hold. Calling loadSettings a second
        ' time would duplicate every pair.
        loadResponce(My.Settings.ResponceInAutoResponder)
        loadWords(My.Settings.WordsInWordFilter)

    End Sub
    ''' <summary>
    ''' The item texts here must match the literals tested in listBox1_SelectedIndexChanged exactly.
    ''' An item with no matching branch shows no description.
    ''' </summary>
    Private Sub loadHelp()
        listBox1.Items.Add("(!N)")
        listBox1.Items.Add("(!NP)")
        listBox1.Items.Add("(!T)")
        listBox1.Items.Add("(!D)")
        listBox1.Items.Add("(!M)")
        listBox1.Items.Add("(!PSM)")
        listBox1.Items.Add("(!MP)")
        listBox1.Items.Add("(!MYPSM)")
        listBox1.Items.Add("!menu")
        listBox1.Items.Add("!!")
        listBox1.Items.Add("!nudge")
        listBox1.Items.Add("!action")
        listBox1.Items.Add("!online")
        listBox1.Items.Add("!away")
        listBox1.Items.Add("!busy")
        listBox1.Items.Add("!brb")
        listBox1.Items.Add("!lunch")
        listBox1.Items.Add("!phone")
        listBox1.Items.Add("!google")
        listBox1.Items.Add("!awaymsg")
        ' Sorting reorders the items added above, so index 0 below is the first item in sorted
        ' order, not "(!N)" by necessity.
        listBox1.Sorted = True
        ' Selecting an item raises listBox1_SelectedIndexChanged, so the three description boxes
        ' are filled as soon as the form loads.
        listBox1.SelectedIndex = 0
    End Sub
    ''' <summary>
    ''' Stored format is "text\replacement/" repeated, each side escaped as a URI data string. For
    ''' example, "lol\laugh/brb\be%20right%20back/" puts "lol" and "brb" in ListBox2, and "laugh" and
    ''' "be right back" in ListBox3.
    ''' </summary>
    Public Sub loadWords(ByVal words As String)
        If Not String.IsNullOrEmpty(words) Then
            For Each word As String In words.Split("/"c)
                ' The Integer length converts to Boolean, so only a zero length is skipped. The
                ' trailing "/" always leaves one empty last segment: "a\b/" splits into "a\b" and
                ' "", and only "a\b" is added.
                If word.Length Then
                    ' Each non-empty segment needs a "\", because element (1) is read on the next
                    ' line. The two Adds keep row i of ListBox2 paired with row i of ListBox3.
                    ListBox2.Items.Add(Uri.UnescapeDataString(word.Split("\"c)(0)))
                    ListBox3.Items.Add(Uri.UnescapeDataString(word.Split("\"c)(1)))
                End If
            Next
        End If
    End Sub
#End Region
    ''' <summary>
    ''' Rows are paired by index, so ListBox2 and ListBox3 must have the same count and order.
    ''' Each side is escaped, so a "/" or "\" in it is not read as a separator.
    ''' </summary>
    Public Sub saveWords()
        Dim saved As String = ""
        ' With an empty ListBox2 the loop runs zero times, and the setting becomes an empty
        ' string. Reading ListBox3.Items(i) relies on ListBox3 having at least as many rows.
        For i As Integer = 0 To ListBox2.Items.Count - 1
            saved &= Uri.EscapeDataString(ListBox2.Items(i)) & "\" & Uri.EscapeDataString(ListBox3.Items(i)) & "/"
        Next
        My.Settings.WordsInWordFilter = saved
    End Sub

#Region "Text Changes Event"
    ''' <summary>
    ''' Matches the selected text against fixed strings. Each branch fills the category box, the
    ''' description box and a worked example. When no branch matches, the boxes keep the previous
    ''' selection's text.
    ''' </summary>
    Private Sub listBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles listBox1.SelectedIndexChanged
        Dim str As String
        str = listBox1.Text
        If str = "(!N)" Then
            textBox1.Text = "Tag"
            textBox2.Text = "Shows Contact's Friendlyname"
            textBox3.Text = "You Send:" & vbCrLf & "Hi (!N)" & vbCrLf & "They Recieve:" & vbCrLf & "Hi ""Contacts Nick"""
        ElseIf str = "(!T)" Then
            textBox1.Text = "Tag"
            textBox2.Text = "Shows the time"
            ' The example time is taken when the item is selected. It is not refreshed while the
            ' item stays selected.
            textBox3.Text = "You Send:" & vbCrLf & "The time is: (!T)" & vbCrLf & "They Recieve:" & vbCrLf & "The time is: " & DateTime.Now.ToLongTimeString
        ElseIf str = "(!D)" Then
            textBox1.Text = "Tag"
            textBox2.Text = "Shows the date"
            textBox3.Text = "You Send:" & vbCrLf & "The date is: (!D)" & vbCrLf & "They Recieve:" & vbCrLf & "The date is: " & DateTime.Now.ToLongDateString
        ElseIf str = "(!M)" Then
            textBox1.Text = "Tag"
            textBox2.Text = "Shows Contact's Email"
            textBox3.Text = "You Send:" & vbCrLf & "Hi (!M)" & vbCrLf & "They Recieve:" & vbCrLf & "Hi contact@hotmail.com"
        ElseIf str = "(!PSM)" Then
            textBox1.Text = "Tag"
            textBox2.Text = "Shows Contact's Personal Status Message"
            textBox3.Text = "You Send:" & vbCrLf & "Hi (!PSM)" & vbCrLf & "They Recieve:" & vbCrLf & "Hi ""Contact's PSM"""
        ElseIf str = "(!NP)" Then
            textBox1.Text = "Tag"
            textBox2.Text = "Shows Your Friendlyname"
            textBox3.Text = "You Send:" & vbCrLf & "Hi, I'm (!NP)" & vbCrLf & "They Recieve:" & vbCrLf & "Hi ""My Nick"""
        ElseIf str = "(!MP)" Then
            textBox1.Text = "Tag"
            textBox2.Text = "Shows Your Email"
            textBox3.Text = "You Send:" & vbCrLf & "Hi, I'm (!MP)" & vbCrLf & "They Recieve:" & vbCrLf & "Hi ""My Email"""
        ElseIf str = "(!MYPSM)" Then
            textBox1.Text = "Tag"
            textBox2.Text = "Shows Your Personal Status Message"
            textBox3.Text = "You Send:" & vbCrLf & "Hi, my psm is: (!MYPSM)" & vbCrLf & "They Recieve:" & vbCrLf & "Hi, my psm is: " & Chr(32) & """My PSM"""
        ElseIf str = "!menu" Then
            textBox1.Text = "Command"
            textBox2.Text = "Shows Messenger Fusion Options Menu"
            textBox3.Text = "You Send:" & vbCrLf & "!menu" & vbCrLf & "and the Messenger Fusion options window appears"
        ElseIf str = "!action" Then
            textBox1.Text = "Command"
            textBox2.Text = "Sends your contact a action message"
            textBox3.Text = "You Send:" & vbCrLf & "!action I am downloading Messenger Fusion" & vbCrLf & "They Receive" & vbCrLf & "----------" & vbCrLf & "I am downloading Messenger Fusion" & vbCrLf & "----------"
        ElseIf str = "!google" Then
            textBox1.Text = "Command"
            textBox2.Text = "Sends your contact a google link"
            textBox3.Text = "You Send:" & vbCrLf & "!google Messenger Fusion" & vbCrLf & "They Recieve:" & vbCrLf & "http://www.google.com/search?q=Messenger+Fusion!"
        ElseIf str = "!nudge" Then
            textBox1.Text = "Command"
            textBox2.Text = "Sends your contact a nudge"
            textBox3.Text = "You Send:" & vbCrLf & "!nudge" & vbCrLf & "They Recieve a Nudge"
        ElseIf str = "!!" Then
            textBox1.Text = "Command"
            textBox2.Text = "Dont Parse Messenger Fusion Command"
            ' "!!" is shown with a prefixed command: "!!menu" is described as reaching the contact
            ' as "!menu", one "!" removed and the command not run.
            textBox3.Text = "You Send:" & vbCrLf & "!!menu" & vbCrLf & "They Recieve:" & vbCrLf & "!menu"
        ElseIf str = "!online" Then
            textBox1.Text = "Command"
            textBox2.Text = "Change Status To Online"
            textBox3.Text = "You Send:" & vbCrLf & "!online" & vbCrLf & "And your status changes to Online"
        ElseIf str = "!away" Then
            textBox1.Text = "Command"
            textBox2.Text = "Change Status To Away"
            textBox3.Text = "You Send:" & vbCrLf & "!away" & vbCrLf & "And your status changes to Away"
        ElseIf str = "!busy" Then
            textBox1.Text = "Command"
            textBox2.Text = "Change Status To Busy"
            textBox3.Text = "You Send:" & vbCrLf & "!busy" & vbCrLf & "And your status changes to Busy"
        ElseIf str = "!brb" Then
            textBox1.Text = "Command"
            textBox2.Text = "Change Status To Be Right Back"
            textBox3.Text = "You Send:" & vbCrLf & "!brb" & vbCrLf & "And your status changes to Be Right Back"
        ElseIf str = "!lunch" Then
            textBox1.Text = "Command"
            textBox2.Text = "Change Status To Out To Lunch"
            textBox3.Text = "You Send:" & vbCrLf & "!lunch" & vbCrLf & "And your status changes to Out To Lunch"
        ElseIf str = "!phone" Then
            textBox1.Text = "Command"
            textBox2.Text = "Change Status To On The Phone"
            textBox3.Text = "You Send:" & vbCrLf & "!phone" & vbCrLf & "And your status changes to On The Phone"
        ElseIf str = "!psm" Then
            textBox1.Text = "Command"
            textBox2.Text = "Changes Your Personal Status Message"
            textBox3.Text = "You Send:" & vbCrLf & "!psm This is my new psm" & vbCrLf & "And your Personal Status Message Changes To:" & vbCrLf & "This is my new psm"
        ElseIf str = "!google" Then
            textBox1.Text = "Command"
            textBox2.Text = "Produces a google search link"
            textBox3.Text = "You Send:" & vbCrLf & "!google Messenger Fusion" & vbCrLf & "They Recieve:" & vbCrLf & "http://www.google.com/search?q=Messenger+Fusion"
        ElseIf str = "!awaymsg" Then
            textBox1.Text = "Command"
            textBox2.Text = "Changes your status to your predefined away message status, as well as setting a new away message"
            textBox3.Text = "You Send:" & vbCrLf & "!awaymsg Sorry, Away, will brb" & vbCrLf & "And your away message changes to:" & vbCrLf & "Sorry, Away, will brb" & vbCrLf & "Your Status also changes to your predefined away message status"
        End If
    End Sub
#End Region
#Region "Enable Commands"
    Private Sub checkBox3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles checkBox3.CheckedChanged
        My.Settings.EnableCommands = checkBox3.Checked
    End Sub
#End Region
    Private Sub checkBox6_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles checkBox6.CheckedChanged
        My.Settings.EnableTags = checkBox6.Checked
    End Sub
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Hiding rather than closing keeps this form instance, so its list contents and the
        ' Changelog dialog survive until it is shown again.
        Me.Hide()
    End Sub
    Private Sub textBox9_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles textBox9.TextChanged
        ' Runs on every keystroke, so the setting always holds the box's current text.
        My.Settings.AwayMessage = textBox9.Text
    End Sub
    Private Sub checkBox4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles checkBox4.CheckedChanged
        My.Settings.EnableAwayMessage = checkBox4.Checked
    End Sub
    ''' <summary>
    ''' This handler is the reverse of the name mapping in loadSettings. The combo text "Be Right
    ''' Back" becomes UserStatus.BeRightBack. Text outside the four cases leaves AwayMessageStatus
    ''' unchanged.
    ''' </summary>
    Private Sub comboBox4_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles comboBox4.SelectedIndexChanged
        Dim str As String
        str = comboBox4.Text
        If str = "Away" Then
            My.Settings.AwayMessageStatus = Microsoft.Messenger.UserStatus.Away
        ElseIf str = "Be Right Back" Then
            My.Settings.AwayMessageStatus = Microsoft.Messenger.UserStatus.BeRightBack
        ElseIf str = "Busy" Then
            My.Settings.AwayMessageStatus = Microsoft.Messenger.UserStatus.Busy

        ElseIf str = "Idle" Then
            My.Settings.AwayMessageStatus = Microsoft.Messenger.UserStatus.Idle
        End If
    End Sub

    Private Sub Label15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label15.Click
        Changelog.Show()
    End Sub

    Private Sub CheckBox2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox2.CheckedChanged
        My.Settings.EnableAwayMessageAlert = CheckBox2.Checked
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Both boxes are added in one step, so the new pair lands at the same index in both lists.
        ' Empty texts are added as-is. Nothing is persisted here: the setting changes only when
        ' saveWords runs.
        ListBox2.Items.Add(TextBox5.Text)
        ListBox3.Items.Add(TextBox6.Text)
    End Sub

    Private Sub ListBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox2.Click
        ' Mirrors the selection so the matching replacement is highlighted. When ListBox2 has no
        ' selection, -1 clears ListBox3's selection too.
        ListBox3.SelectedIndex = ListBox2.SelectedIndex
    End Sub

    Private Sub ListBox3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox3.Click
        ListBox2.SelectedIndex = ListBox3.SelectedIndex
    End Sub

    Private Sub ListBox2_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox2.DoubleClick
        ' RemoveAt is given each list's own SelectedIndex. Removing from one list does not change
        ' the other's index. With no row selected it does nothing.
        If ListBox2.SelectedIndex = -1 Then Exit Sub
        Select Case MsgBox("Do you wish to remove this word filter?", MsgBoxStyle.YesNo)
            Case MsgBoxResult.Yes
                ListBox3.Items.RemoveAt(ListBox3.SelectedIndex)
                ListBox2.Items.RemoveAt(ListBox2.SelectedIndex)
        End Select
    End Sub

    Private Sub ListBox3_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox3.DoubleClick
        ' Only ListBox3's selection is checked here. Removal then uses each list's own
        ' SelectedIndex, as in ListBox2_DoubleClick.
        If ListBox3.SelectedIndex = -1 Then Exit Sub
        Select Case MsgBox("Do you wish to remove this word filter?", MsgBoxStyle.YesNo)
            Case MsgBoxResult.Yes
                ListBox3.Items.RemoveAt(ListBox3.SelectedIndex)
                ListBox2.Items.RemoveAt(ListBox2.SelectedIndex)
        End Select
    End Sub

    Private Sub CheckBox5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox5.CheckedChanged
        My.Settings.EnableWordFilter = CheckBox5.Checked
    End Sub

    Private Sub CheckBox7_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox7.CheckedChanged
        My.Settings.ShowOnLoad = CheckBox7.Checked
    End Sub

    Private Sub CheckBox14_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox14.CheckedChanged
        My.Settings.EnableAutoResponder = CheckBox14.Checked
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' The auto responder pair is added at the same index in both lists: received text to
        ' ListBox7, reply to ListBox8. The stored setting is unchanged until saveResponce runs.
        ListBox7.Items.Add(TextBox14.Text)
        ListBox8.Items.Add(TextBox15.Text)
    End Sub

    Private Sub ListBox7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox7.Click
        ' Selecting a received text highlights its reply at the same index. The ListBox8_Click
        ' handler does the reverse.
        ListBox8.SelectedIndex = ListBox7.SelectedIndex
    End Sub

    Private Sub ListBox7_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox7.DoubleClick
        ' With no row selected in ListBox7, nothing happens and no prompt appears. After a Yes
        ' answer, each list removes at its own SelectedIndex, which the click handlers normally
        ' keep equal.
        If ListBox7.SelectedIndex = -1 Then Exit Sub
        Select Case MsgBox("Do you wish to remove this auto responce?", MsgBoxStyle.YesNo)
            Case MsgBoxResult.Yes
                ListBox7.Items.RemoveAt(ListBox7.SelectedIndex)
                ListBox8.Items.RemoveAt(ListBox8.SelectedIndex)
        End Select
    End Sub

    Private Sub ListBox8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox8.Click
        ListBox7.SelectedIndex = ListBox8.SelectedIndex
    End Sub

    Private Sub ListBox8_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox8.DoubleClick
        If ListBox8.SelectedIndex = -1 Then Exit Sub
        Select Case MsgBox("Do you wish to remove this auto responce?", MsgBoxStyle.YesNo)
            Case MsgBoxResult.Yes
                ListBox7.Items.RemoveAt(ListBox7.SelectedIndex)
                ListBox8.Items.RemoveAt(ListBox8.SelectedIndex)
        End Select
    End Sub

    ''' <summary>
    ''' Reads the same escaped "text\reply/" format that saveResponce writes, and fills ListBox7 and
    ''' ListBox8. For example, "hi\hello/" adds "hi" to ListBox7 and "hello" to ListBox8. An empty
    ''' or null string adds nothing.
    ''' </summary>
    Public Sub loadResponce(ByVal words As String)
        If Not String.IsNullOrEmpty(words) Then
            For Each word As String In words.Split("/"c)
                ' A zero length converts to False, which skips the empty segment after the final
                ' "/".
                If word.Length Then
                    ListBox7.Items.Add(Uri.UnescapeDataString(word.Split("\"c)(0)))
                    ListBox8.Items.Add(Uri.UnescapeDataString(word.Split("\"c)(1)))
                End If
            Next
        End If
    End Sub

    ''' <summary>
    ''' Builds one "received\reply/" segment per row. Two rows give "hi\hello/bye\see%20you/", and an
    ''' empty list stores an empty string.
    ''' </summary>
    Public Sub saveResponce()
        Dim saved As String = ""
        For i As Integer = 0 To ListBox7.Items.Count - 1
            ' EscapeDataString turns "\" into "%5C" and "/" into "%2F". This keeps a reply such as
            ' "a/b" from splitting into two segments when loadResponce reads it back.
            saved &= Uri.EscapeDataString(ListBox7.Items(i)) & "\" & Uri.EscapeDataString(ListBox8.Items(i)) & "/"
        Next
        My.Settings.ResponceInAutoResponder = saved
    End Sub

    Private Sub CheckBox15_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox15.CheckedChanged
        ' Like the other check boxes, this saves immediately, so no separate save step is needed
        ' for this flag.
        My.Settings.EnableByeMessage = CheckBox15.Checked
    End Sub
End Class
