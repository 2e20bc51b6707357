' Runs an options window whose left-hand tree picks one settings page at a time by moving panels
' into a fixed box. Its controls read from and write straight to My.Settings. On load,
' loadSettings fills the controls from the stored settings, and after that the checkbox, text box,
' combo and radio handlers write values back as soon as they change. The word filter and the auto
' responder each keep pairs in two index-aligned list boxes: loadWords and loadResponces fill them
' from one escaped string setting, and saveWords and saveResponce turn them back into it. A user's
' close only hides the window, so the same instance and its list contents last between showings.
Partial Public Class Form2

    ''' <summary>
    ''' Hides every page by moving it to a Top of 435 or more, below the 423-pixel-high window set
    ''' in Form2_Load. It then brings back only the page whose tree node name matches, at (142, 63)
    ''' with a size of 328 by 273. A node name with no case leaves all pages hidden and the box
    ''' empty.
    ''' </summary>
    Private Sub TreeView1_AfterSelect(ByVal sender As System.Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles TreeView1.AfterSelect
        Panel1.Top = 435
        Panel1.Left = 0
        Panel2.Top = 436
        Panel2.Left = 0
        Panel3.Top = 437
        Panel3.Left = 0
        Panel4.Top = 438
        Panel4.Left = 0
        Panel5.Top = 439
        Panel5.Left = 0
        Panel6.Top = 440
        Panel6.Left = 0
        Panel7.Top = 441
        Panel7.Left = 0
        Panel8.Top = 442
        Panel8.Left = 0
        Panel9.Top = 442
        Panel9.Left = 0
        Panel10.Top = 442
        Panel10.Left = 0
        Panel11.Top = 442
        Panel11.Left = 0
        ' Node names, not their captions, choose the page, so renaming a node in the designer
        ' stops it showing its page. The mapping is not in panel order: for example "statusdp"
        ' shows Panel9 and "help" shows Panel5.
        Select Case e.Node.Name
            Case "options"
                Panel1.Top = 63
                Panel1.Left = 142
                Panel1.Width = 328
                Panel1.Height = 273
            Case "awaymessages"
                Panel2.Top = 63
                Panel2.Left = 142
                Panel2.Width = 328
                Panel2.Height = 273
            Case "wordfilter"
                Panel3.Top = 63
                Panel3.Left = 142
                Panel3.Width = 328
                Panel3.Height = 273
            Case "autoresponder"
                Panel4.Top = 63
                Panel4.Left = 142
                Panel4.Width = 328
                Panel4.Height = 273
            Case "contactalerts"
                Panel10.Top = 63
                Panel10.Left = 142
                Panel10.Width = 328
                Panel10.Height = 273
            Case "statusdp"
                Panel9.Top = 63
                Panel9.Left = 142
                Panel9.Width = 328
                Panel9.Height = 273
            Case "currentmood"
                Panel11.Top = 63
                Panel11.Left = 142
                Panel11.Width = 328
                Panel11.Height = 273
            Case "help"
                Panel5.Top = 63
                Panel5.Left = 142
                Panel5.Width = 328
                Panel5.Height = 273
            Case "commandsandtags"
                Panel6.Top = 63
                Panel6.Left = 142
                Panel6.Width = 328
                Panel6.Height = 273
            Case "about"
                Panel7.Top = 63
                Panel7.Left = 142
                Panel7.Width = 328
                Panel7.Height = 273
            Case "changelog"
                Panel8.Top = 63
                Panel8.Left = 142
                Panel8.Width = 328
                Panel8.Height = 273
        End Select
    End Sub

    ''' <summary>
    ''' Sizes the window, expands the tree so its nodes are visible, and fills the controls from
    ''' settings before selecting the first entry of three lists.
    ''' </summary>
    Private Sub Form2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Hide()
        Me.Show()
        ' At 494 by 423 the window is shorter than the hidden pages' Top values of 435 to 442, and
        ' that is what keeps those pages out of view.
        Me.Width = 494
        Me.Height = 423
        TreeView1.ExpandAll()
        ' Filling a control raises its CheckedChanged, TextChanged or SelectedIndexChanged handler
        ' wherever the loaded value differs from the designer's. Those handlers write the same
        ' value back into My.Settings, so loading does not alter the settings.
        loadSettings()
        ' Setting index 0 raises ListBox6_SelectedIndexChanged, so the tag and command description
        ' boxes open filled with the first entry. Each of the three lists must hold at least one
        ' item, or the assignment throws ArgumentOutOfRangeException.
        ListBox6.SelectedIndex = 0
        ListBox7.SelectedIndex = 0
        ListBox8.SelectedIndex = 0
        Me.Text = "Messenger Fusion Options"
        Label35.Text = "Messenger Fusion Version: 1.42"
    End Sub

    ''' <summary>
    ''' Copies each stored setting into its control. It is called from Form2_Load, which is raised
    ''' only on an instance's first showing, so the two pair lists are not appended to twice by this
    ''' path.
    ''' </summary>
    Private Sub loadSettings()
        loadWords(My.Settings.WordsInWordFilter)
        loadResponces(My.Settings.ResponceInAutoResponder)
        textBox9.Text = My.Settings.AwayMessage
        TextBox11.Text = My.Settings.AlertText
        ' AwayMessageStatus is an enum, so the item is matched by the enum member name, with
        ' BeRightBack spelled as the combo shows it. If no combo item has that text, the combo stays
        ' with no selection.
        comboBox4.SelectedItem = My.Settings.AwayMessageStatus.ToString.Replace("BeRightBack", "Be Right Back")
        CheckBox1.Checked = My.Settings.EnableCommands
        CheckBox2.Checked = My.Settings.EnableTags
        CheckBox3.Checked = My.Settings.EnableAwayMessageAlert
        CheckBox4.Checked = My.Settings.ShowOnLoad
        CheckBox5.Checked = My.Settings.EnableByeMessage
        CheckBox6.Checked = My.Settings.EnableAwayMessage
        CheckBox7.Checked = My.Settings.EnableWordFilter
        CheckBox8.Checked = My.Settings.EnableLastSaid
        CheckBox9.Checked = My.Settings.IgnoreUnknownCommands
        CheckBox10.Checked = My.Settings.EnableAutoResponder
        CheckBox13.Checked = My.Settings.AlertOnContactOffline
        CheckBox15.Checked = My.Settings.EnableCurrentMood
        ' Maps the stored AlertType string to one radio button: "halflife" to RadioButton2,
        ' "msgbox" to RadioButton3, and any other value to RadioButton1. Checking RadioButton1
        ' here runs its handler, which stores its own value, so an unrecognised stored value is
        ' replaced.
        If My.Settings.AlertType = "halflife" Then
            RadioButton2.Checked = True
        ElseIf My.Settings.AlertType = "msgbox" Then
            RadioButton3.Checked = True
        Else
            RadioButton1.Checked = True
        End If
        ' CheckBox12 is usable only while CheckBox11 is checked; this sets that state once from
        ' the stored value.
        CheckBox11.Checked = My.Settings.EnableStatusDP
        If CheckBox11.Checked = False Then
            CheckBox12.Enabled = False
        Else
            CheckBox12.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' This handler and the similar checkbox handlers below copy the box into My.Settings the
    ''' moment it changes. There is no separate apply step, and hiding the window with Button1 has
    ''' nothing left to write.
    ''' </summary>
    Private Sub CheckBox4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox4.CheckedChanged
        My.Settings.ShowOnLoad = CheckBox4.Checked
    End Sub

    Private Sub CheckBox5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox5.CheckedChanged
        My.Settings.EnableByeMessage = CheckBox5.Checked
    End Sub

    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        My.Settings.EnableCommands = CheckBox1.Checked
    End Sub

    Private Sub CheckBox2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox2.CheckedChanged
        My.Settings.EnableTags = CheckBox2.Checked
    End Sub

    Private Sub CheckBox9_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox9.CheckedChanged
        My.Settings.IgnoreUnknownCommands = CheckBox9.Checked
    End Sub

    Private Sub CheckBox8_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox8.CheckedChanged
        My.Settings.EnableLastSaid = CheckBox8.Checked
    End Sub

    Private Sub CheckBox6_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox6.CheckedChanged
        My.Settings.EnableAwayMessage = CheckBox6.Checked
    End Sub

    Private Sub CheckBox3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox3.CheckedChanged
        My.Settings.EnableAwayMessageAlert = CheckBox3.Checked
    End Sub

    ''' <summary>
    ''' Turns the combo's visible text into a UserStatus value, the reverse of the text built in
    ''' loadSettings. Text that matches no case leaves AwayMessageStatus as it was.
    ''' </summary>
    Private Sub comboBox4_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles comboBox4.SelectedIndexChanged
        Select Case comboBox4.Text
            Case "Away"
                My.Settings.AwayMessageStatus = Microsoft.Messenger.UserStatus.Away
            Case "Be Right Back"
                My.Settings.AwayMessageStatus = Microsoft.Messenger.UserStatus.BeRightBack
            Case "Busy"
                My.Settings.AwayMessageStatus = Microsoft.Messenger.UserStatus.Busy
            Case "Idle"
                My.Settings.AwayMessageStatus = Microsoft.Messenger.UserStatus.Idle
        End Select
    End Sub

    ''' <summary>
    ''' Stores the away message on every keystroke, so typing "brb" writes the setting three times,
    ''' ending with the full text.
    ''' </summary>
    Private Sub textBox9_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles textBox9.TextChanged
        My.Settings.AwayMessage = textBox9.Text
    End Sub

    Private Sub CheckBox7_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox7.CheckedChanged
        My.Settings.EnableWordFilter = CheckBox7.Checked
    End Sub

    ''' <summary>
    ''' Appends the key from TextBox5 and its replacement from TextBox6 at the same index, which
    ''' keeps the two lists aligned for saveWords. Empty boxes still add a pair of empty strings.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ListBox2.Items.Add(TextBox5.Text)
        ListBox3.Items.Add(TextBox6.Text)
    End Sub

    ''' <summary>
    ''' Mirrors the selected row into ListBox3 so that a following double-click removes matching
    ''' entries from both lists.
    ''' </summary>
    Private Sub ListBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox2.Click
        ListBox3.SelectedIndex = ListBox2.SelectedIndex
    End Sub

    ''' <summary>
    ''' Mirrors the selection in the other direction, so either column can be used to pick a pair.
    ''' </summary>
    Private Sub ListBox3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox3.Click
        ListBox2.SelectedIndex = ListBox3.SelectedIndex
    End Sub

    ''' <summary>
    ''' Removes the same index from both lists so that the remaining pairs stay aligned. With no
    ''' row selected it does nothing.
    ''' </summary>
    Private Sub ListBox2_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox2.DoubleClick
        If ListBox2.SelectedIndex <> -1 AndAlso MsgBox("Do you wish to remove this word filter?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            ListBox3.Items.RemoveAt(ListBox3.SelectedIndex)
            ListBox2.Items.RemoveAt(ListBox2.SelectedIndex)
        End If
    End Sub

    ''' <summary>
    ''' Mirrors ListBox2_DoubleClick for the value column. It relies on ListBox3_Click having
    ''' already set ListBox2 to the same index, since a double-click raises Click first.
    ''' </summary>
    Private Sub ListBox3_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox3.DoubleClick
        If ListBox3.SelectedIndex <> -1 AndAlso MsgBox("Do you wish to remove this word filter?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            ListBox3.Items.RemoveAt(ListBox3.SelectedIndex)
            ListBox2.Items.RemoveAt(ListBox2.SelectedIndex)
        End If
    End Sub

    ''' <summary>
    ''' Reads the stored word filter list, whose format is "key\value/" repeated, each side escaped
    ''' as a URI data string. For example "teh\the/w%2Fe\whatever/" adds "teh" and "w/e" to ListBox2,
    ''' and "the" and "whatever" to ListBox3. A
    ''' Nothing or empty string adds nothing. Items are appended without clearing, so calling this
    ''' twice duplicates every pair.
    ''' </summary>
    Public Sub loadWords(ByVal words As String)
        If Not String.IsNullOrEmpty(words) Then
            Dim wordsarray() As String
            wordsarray = words.Split("/"c)
            Dim word As String
            For Each word In wordsarray
                ' Split leaves an empty last element for the trailing "/": for example "a\b/"
                ' gives "a\b" and "", and empty elements are passed over.
                If word.Length = 0 Then
                Else
                    ' Index 0 is the key and index 1 the value. An element with no "\" splits into
                    ' one part, so reading index 1 throws IndexOutOfRangeException. Unescaping
                    ' turns "%2F" back into "/".
                    ListBox2.Items.Add(Uri.UnescapeDataString(word.Split("\"c)(0)))
                    ListBox3.Items.Add(Uri.UnescapeDataString(word.Split("\"c)(1)))
                End If
            Next
        End If
    End Sub

    ''' <summary>
    ''' Writes the inverse of loadWords. ListBox2 item i and ListBox3 item i become "key\value/".
    ''' With ("teh","the") and ("hi","hello") the result is "teh\the/hi\hello/". An empty list
    ''' stores "", which loadWords reads as no entries. Each side is escaped, so a "/" or "\" in it
    ''' is not read as a separator.
    ''' </summary>
    Public Sub saveWords()
        Dim icount As Integer = 0
        Dim saved As String = ""
        ' Runs once per ListBox2 item, from 0 to Count - 1. ListBox3 is read at the same index, so
        ' it needs at least as many items as ListBox2.
        Do Until icount > ListBox2.Items.Count - 1
            ' EscapeDataString turns "/" into "%2F" and "\" into "%5C", so the key "w/e" is stored
            ' as "w%2Fe".
            saved = saved & Uri.EscapeDataString(ListBox2.Items.Item(icount)) & "\" & Uri.EscapeDataString(ListBox3.Items.Item(icount)) & "/"
            icount += 1
        Loop
        ' The whole string replaces the setting, so pairs removed from the lists are gone from
        ' settings once this runs.
        My.Settings.WordsInWordFilter = saved
    End Sub

    ''' <summary>
    ''' Turns the auto responder on or off in settings; the pairs themselves reach settings only
    ''' through saveResponce.
    ''' </summary>
    Private Sub CheckBox10_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox10.CheckedChanged
        My.Settings.EnableAutoResponder = CheckBox10.Checked
    End Sub

    ''' <summary>
    ''' Keeps the response column's selection on the same row as the trigger column.
    ''' </summary>
    Private Sub ListBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox1.Click
        ListBox4.SelectedIndex = ListBox1.SelectedIndex
    End Sub

    ''' <summary>
    ''' Asks first and removes only on Yes; with nothing selected it does nothing. Both lists lose
    ''' the same index, so later pairs stay aligned.
    ''' </summary>
    Private Sub ListBox1_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox1.DoubleClick
        If ListBox1.SelectedIndex <> -1 AndAlso MsgBox("Do you wish to remove this auto responce?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            ListBox1.Items.RemoveAt(ListBox1.SelectedIndex)
            ListBox4.Items.RemoveAt(ListBox4.SelectedIndex)
        End If
    End Sub

    ''' <summary>
    ''' Keeps the trigger column's selection on the same row as the response column.
    ''' </summary>
    Private Sub ListBox4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox4.Click
        ListBox1.SelectedIndex = ListBox4.SelectedIndex
    End Sub

    ''' <summary>
    ''' Same removal, started from the response column; ListBox4_Click has already synchronised
    ''' ListBox1.
    ''' </summary>
    Private Sub ListBox4_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox4.DoubleClick
        If ListBox4.SelectedIndex <> -1 AndAlso MsgBox("Do you wish to remove this auto responce?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            ListBox1.Items.RemoveAt(ListBox1.SelectedIndex)
            ListBox4.Items.RemoveAt(ListBox4.SelectedIndex)
        End If
    End Sub

    ''' <summary>
    ''' Adds a trigger from TextBox2 to ListBox1 and its response from TextBox1 to ListBox4 at the
    ''' same index. The text boxes pair with their lists in the opposite numeric order.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ListBox1.Items.Add(TextBox2.Text)
        ListBox4.Items.Add(TextBox1.Text)
    End Sub

    ''' <summary>
    ''' Uses the same "key\value/" format and escaping as loadWords, filling the trigger list
    ''' ListBox1 and the response list ListBox4 from the auto responder setting. For example,
    ''' "hi\heya/" adds "hi" and "heya". Nothing or an empty string adds nothing, and items are
    ''' appended without clearing.
    ''' </summary>
    Public Sub loadResponces(ByVal words As String)
        If Not String.IsNullOrEmpty(words) Then
            Dim wordsarray() As String
            wordsarray = words.Split("/"c)
            Dim word As String
            For Each word In wordsarray
                ' Empty elements come from the trailing "/" and are passed over; an element
                ' lacking "\" throws at index 1.
                If word.Length = 0 Then
                Else
                    ListBox1.Items.Add(Uri.UnescapeDataString(word.Split("\"c)(0)))
                    ListBox4.Items.Add(Uri.UnescapeDataString(word.Split("\"c)(1)))
                End If
            Next
        End If
    End Sub

    ''' <summary>
    ''' Inverse of loadResponces, built like saveWords: pair i becomes the escaped trigger, "\", the
    ''' escaped response and "/", so ("hi","heya") gives "hi\heya/". The result replaces
    ''' ResponceInAutoResponder, and ListBox4 needs at least as many items as ListBox1.
    ''' </summary>
    Public Sub saveResponce()
        Dim icount As Integer = 0
        Dim saved As String = ""
        Do Until icount > ListBox1.Items.Count - 1
            saved = saved & Uri.EscapeDataString(ListBox1.Items.Item(icount)) & "\" & Uri.EscapeDataString(ListBox4.Items.Item(icount)) & "/"
            icount += 1
        Loop
        My.Settings.ResponceInAutoResponder = saved
    End Sub

    ''' <summary>
    ''' Shows a short explanation of the feature named by the selected item's text. Text with no
    ''' matching case leaves TextBox3 as it was.
    ''' </summary>
    Private Sub ListBox5_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox5.SelectedIndexChanged
        Select Case ListBox5.Text
            Case "Commands"
                TextBox3.Text = ("Commands are used to run certain features.")
            Case "Tags"
                TextBox3.Text = ("Tags are text replacements. Use a tag for it to be replaced with other text")
            Case "Auto Responder"
                TextBox3.Text = ("If a contact types something to you, if that word is in the auto responder " & _
                "then you can predefine a responce back to them. For example if they said ""hi"" you could " & _
                "use a auto responder to send back ""heya"".")
            Case "Away Message"
                TextBox3.Text = ("Away Messages are messages that are automatically sent to a contact if you " & _
                "are away and they try and talk to you.")
            Case "Word Filter"
                TextBox3.Text = ("Word Filter work by replacing certain text with something else. So if you were" & _
                " to type ""teh"" you could automatically replace it with ""the"" using a word filter")
            Case "Last Said"
                TextBox3.Text = ("Text based list of all things said in each conversation.")
            Case "Current Mood"
                TextBox3.Text = ("When you type a trigger (such as :) ) in a conversation then you can automatically " & _
                "update your display picture and psm with this mood")
        End Select
    End Sub

    ''' <summary>
    ''' Fills the description boxes for the chosen tag or command. TextBox8 gets its kind, "Tag" or
    ''' "Command", TextBox7 a one-line summary and TextBox4 a sent-and-received example. The item
    ''' text must match a case exactly, or the three boxes keep their previous contents.
    ''' </summary>
    Private Sub ListBox6_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox6.SelectedIndexChanged
        Select Case ListBox6.Text
            Case "(!N)"
                TextBox8.Text = "Tag"
                TextBox7.Text = "Shows Contact's Friendlyname"
                TextBox4.Text = ("You Send:" & vbCrLf & _
                   "Hi (!N)" & vbCrLf & _
                   "They Recieve:" & vbCrLf & _
                   "Hi ""Contacts Nick""")
            Case "(!T)"
                TextBox8.Text = "Tag"
                TextBox7.Text = "Shows the time"
                ' The time and date examples are built when the item is selected, so they show the
                ' clock at that moment rather than a fixed sample.
                TextBox4.Text = ("You Send:" & vbCrLf & _
               "The time is: (!T)" & vbCrLf & _
               "They Recieve:" & vbCrLf & _
               "The time is: " & Date.Now.ToLongTimeString)
            Case "(!D)"
                TextBox8.Text = "Tag"
                TextBox7.Text = "Shows the date"
                TextBox4.Text = ("You Send:" & vbCrLf & _
               "The date is: (!D)" & vbCrLf & _
               "They Recieve:" & vbCrLf & _
               "The date is: " & Date.Now.ToLongDateString)
            Case "(!M)"
                TextBox8.Text = "Tag"
                TextBox7.Text = "Shows Contact's Email"
                TextBox4.Text = ("You Send:" & vbCrLf & _
               "Hi (!M)" & vbCrLf & _
               "They Recieve:" & vbCrLf & _
               "Hi contact@hotmail.com")
            Case "(!PSM)"
                TextBox8.Text = "Tag"
                TextBox7.Text = "Shows Contact's Personal Status Message"
                TextBox4.Text = ("You Send:" & vbCrLf & _
              "Hi (!PSM)" & vbCrLf & _
              "They Recieve:" & vbCrLf & _
              "Hi ""Contact's PSM""")
            Case "(!NP)"
                TextBox8.Text = "Tag"
                TextBox7.Text = "Shows Your Friendlyname"
                TextBox4.Text = ("You Send:" & vbCrLf & _
               "Hi, I'm (!NP)" & vbCrLf & _
               "They Recieve:" & vbCrLf & _
               "Hi ""My Nick""")
            Case "(!MP)"
                TextBox8.Text = "Tag"
                TextBox7.Text = "Shows Your Email"
                TextBox4.Text = ("You Send:" & vbCrLf & _
               "Hi, I'm (!MP)" & vbCrLf & _
               "They Recieve:" & vbCrLf & _
               "Hi ""My Email""")
            Case "(!MYPSM)"
                TextBox8.Text = "Tag"
                TextBox7.Text = "Shows Your Personal Status Message"
                TextBox4.Text = ("You Send:" & vbCrLf & _
              "Hi, my psm is: (!MYPSM)" & vbCrLf & _
              "They Recieve:" & vbCrLf & _
              "Hi, my psm is: " & " ""My PSM""")
            Case "!menu"
                TextBox8.Text = "Command"
                TextBox7.Text = "Shows Messenger Fusion Options Menu"
                TextBox4.Text = ("You Send:" & vbCrLf & _
                           "!menu" & vbCrLf & _
                           "and the Messenger Fusion options window appears")
            Case "!action"
                TextBox8.Text = "Command"
                TextBox7.Text = "Sends your contact a action message"
                TextBox4.Text = ("You Send:" & vbCrLf & _
                           "!action I am downloading Messenger Fusion" & vbCrLf & _
              "They Receive" & vbCrLf & _
              "----------" & vbCrLf & _
              "I am downloading Messenger Fusion" & vbCrLf & _
              "----------")
            Case "!google"
                TextBox8.Text = "Command"
                TextBox7.Text = "Sends your contact a google link"
                TextBox4.Text = ("You Send:" & vbCrLf & _
           "!google Messenger Fusion" & vbCrLf & _
           "They Recieve:" & vbCrLf & _
           "http://www.google.com/search?q=Messenger+Fusion!")
            Case "!nudge"
                TextBox8.Text = "Command"
                TextBox7.Text = "Sends your contact a nudge"
                TextBox4.Text = ("You Send:" & vbCrLf & _
          "!nudge" & vbCrLf & _
          "They Recieve a Nudge")
            Case "!!"
                TextBox8.Text = "Command"
                TextBox7.Text = "Dont Parse Messenger Fusion Command"
                TextBox4.Text = ("You Send:" & vbCrLf & _
          "!!menu" & vbCrLf & _
          "They Recieve:" & vbCrLf & _
          "!menu")
            Case "!online"
                TextBox8.Text = "Command"
                TextBox7.Text = "Change Status To Online"
                TextBox4.Text = ("You Send:" & vbCrLf & _
                           "!online" & vbCrLf & _
           "And your status changes to Online")
            Case "!away"
                TextBox8.Text = "Command"
                TextBox7.Text = "Change Status To Away"
                TextBox4.Text = ("You Send:" & vbCrLf & _
           "!away" & vbCrLf & _
           "And your status changes to Away")
            Case "!busy"
                TextBox8.Text = "Command"
                TextBox7.Text = "Change Status To Busy"
                TextBox4.Text = ("You Send:" & vbCrLf & _
           "!busy" & vbCrLf & _
           "And your status changes to Busy")
            Case "!brb"
                TextBox8.Text = "Command"
                TextBox7.Text = "Change Status To Be Right Back"
                TextBox4.Text = ("You Send:" & vbCrLf & _
           "!brb" & vbCrLf & _
           "And your status changes to Be Right Back")
            Case "!lunch"
                TextBox8.Text = "Command"
                TextBox7.Text = "Change Status To Out To Lunch"
                TextBox4.Text = ("You Send:" & vbCrLf & _
           "!lunch" & vbCrLf & _
           "And your status changes to Out To Lunch")
            Case "!phone"
                TextBox8.Text = "Command"
                TextBox7.Text = "Change Status To On The Phone"
                TextBox4.Text = ("You Send:" & vbCrLf & _
           "!phone" & vbCrLf & _
           "And your status changes to On The Phone")
            Case "!psm"
                TextBox8.Text = "Command"
                TextBox7.Text = "Changes Your Personal Status Message"
                TextBox4.Text = ("You Send:" & vbCrLf & _
           "!psm This is my new psm" & vbCrLf & _
           "And your Personal Status Message Changes To:" & vbCrLf & _
           "This is my new psm")
            Case "!google"
                TextBox8.Text = "Command"
                TextBox7.Text = "Produces a google search link"
                TextBox4.Text = ("You Send:" & vbCrLf & _
           "!google Messenger Fusion" & vbCrLf & _
           "They Recieve:" & vbCrLf & _
           "http://www.google.com/search?q=Messenger+Fusion")
            Case "!awaymsg"
                TextBox8.Text = "Command"
                TextBox7.Text = "Changes your status to your predefined away message status, as well as setting a" & _
                    " new away message"
                TextBox4.Text = ("You Send:" & vbCrLf & _
           "!awaymsg Sorry, Away, will brb" & vbCrLf & _
           "And your away message changes to:" & vbCrLf & _
           "Sorry, Away, will brb" & vbCrLf & _
           "Your Status also changes to your away message status")
            Case "!about"
                TextBox8.Text = "Command"
                TextBox7.Text = "Shows information on Messenger Fusion"
                TextBox4.Text = ("You Send:" & vbCrLf & _
           "!about" & vbCrLf & _
           "They Recieve:" & vbCrLf & _
           "Messenger Fusion Addin" & vbCrLf & _
           "Created By: Alex Morgan " & vbCrLf & _
           "For more information click here:" & vbCrLf & _
           "http://www.addinhome.example/mf")
            Case "!repeat"
                TextBox8.Text = "Command"
                TextBox7.Text = "Repeats text contact is saying"
                TextBox4.Text = ("You Type: !repeat" & _
                    "and repeating is turned on/off." & _
                    "So in future when they send:" & vbCrLf & _
            "heya how are you" & vbCrLf & _
           "They Recieve:" & vbCrLf & _
               "heya how are you")
            Case "!lastsaid"
                TextBox8.Text = "Command"
                TextBox7.Text = "Shows All Conversation History"
                TextBox4.Text = ("You Type:" & vbCrLf & _
                    " !lastsaid" & vbCrLf & _
           "and the last said dialog is shown")
            Case "!leet"
                TextBox8.Text = "Command"
                TextBox7.Text = "l33tifies your message"
                TextBox4.Text = ("You Type:" & vbCrLf & _
                    " !leet I am a elite hacker" & vbCrLf & _
           "They Recieve:" & vbCrLf & _
           "I Am a lEeT HaCkEr")
            Case "!roll"
                TextBox8.Text = "Command"
                TextBox7.Text = "Rolls The Dice"
                TextBox4.Text = ("You Type:" & vbCrLf & _
                    " !roll" & vbCrLf & _
           "They Recieve:" & vbCrLf & _
           "Dice Rolled: 5 (or whatever number the dice lands on)")
            Case "!reverse"
                TextBox8.Text = "Command"
                TextBox7.Text = "Reverses text"
                TextBox4.Text = ("You Type:" & vbCrLf & _
                    "!reverse hello" & vbCrLf & _
           "They Recieve:" & vbCrLf & _
           "olleh")
            Case "!slap"
                TextBox8.Text = "Command"
                TextBox7.Text = "Slaps Contact"
                TextBox4.Text = ("You Type:" & vbCrLf & _
                    "!slap" & vbCrLf & _
           "They Recieve The Action Message:" & vbCrLf & _
           "<My Nick> slaps <Their Nick> around a bit with a large trout")
            Case "!slap <object>"
                TextBox8.Text = "Command"
                TextBox7.Text = "Slaps Contact With A Desired Object"
                TextBox4.Text = ("You Type:" & vbCrLf & _
                    "!slap a washing machine" & vbCrLf & _
           "They Recieve The Action Message:" & vbCrLf & _
           "<My Nick> slaps <Their Nick> around a bit with a washing machine")
            Case "(!ROLL)"
                TextBox8.Text = "Tag"
                TextBox7.Text = "Displays Random Number From 1 to 6"
                TextBox4.Text = ("You Type:" & vbCrLf & _
                    "Dice Roll: (!ROLL)" & vbCrLf & _
           "They Recieve:" & vbCrLf & _
           "Dice Roll: 2 (or whatever number the dice lands on)")
            Case "!encode"
                TextBox8.Text = "Command"
                TextBox7.Text = "Encodes your text"
                TextBox4.Text = ("You Type:" & vbCrLf & _
                    "!encode hello" & vbCrLf & _
           "They Recieve:" & vbCrLf & _
           "[Messenger Fusion Encoded Text]" & vbCrLf & _
           "gdkkn")
            Case "!decode"
                TextBox8.Text = "Command"
                TextBox7.Text = "Decodes your text"
                TextBox4.Text = ("You Type:" & vbCrLf & _
                    "!decode [Messenger Fusion Encoded Text]" & vbCrLf & _
           "gdkkn" & vbCrLf & _
           "They Recieve:" & vbCrLf & _
           "hello")
            Case "!8ball"
                TextBox8.Text = "Command"
                TextBox7.Text = "Ask the 8Ball A Question"
                TextBox4.Text = ("You Type:" & vbCrLf & _
                    "!8ball Does this work?" & vbCrLf & _
           "They Recieve:" & vbCrLf & _
           "8ball says: It looks possible")
            Case "(!S)"
                TextBox8.Text = "Tag"
                TextBox7.Text = "Shows Their Status"
                TextBox4.Text = ("You Type:" & vbCrLf & _
                    "Your status is: (!S)" & vbCrLf & _
           "They Recieve:" & vbCrLf & _
           "Your status is: Online")
            Case "(!SP)"
                TextBox8.Text = "Tag"
                TextBox7.Text = "Shows Your Status"
                TextBox4.Text = ("You Type:" & vbCrLf & _
                    "My status is: (!SP)" & vbCrLf & _
           "They Recieve:" & vbCrLf & _
           "My status is: Busy")
        End Select
    End Sub

    ''' <summary>
    ''' Only hides the window. Settings were already written by the control handlers, and the
    ''' instance keeps its list contents for the next Show.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Hide()
    End Sub

    ''' <summary>
    ''' A user's close hides the window as OK does, so the instance is not disposed.
    ''' </summary>
    Private Sub Form2_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Other close reasons, such as an application exit call or Windows shutting down, are let
        ' through so the form really closes.
        If e.CloseReason = CloseReason.UserClosing Then
            e.Cancel = True
            Me.Hide()
        End If
    End Sub

    ''' <summary>
    ''' Moves the changelog page into the page box, where the tree selection had pushed it below the
    ''' window, and puts it in front of the about page.
    ''' </summary>
    Private Sub Label35_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label35.Click
        Panel8.Top = 63
        Panel8.Left = 142
        Panel8.BringToFront()
    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        ' Starts explorer with the site address as its argument, in a minimised window that gets
        ' focus. Shell throws if explorer cannot be started.
        Shell("explorer http://www.addinhome.example", AppWinStyle.MinimizedFocus)
    End Sub

    Private Sub LinkLabel2_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        ' Same pattern for the second site link.
        Shell("explorer http://www.designstudio.example", AppWinStyle.MinimizedFocus)
    End Sub

    ''' <summary>
    ''' Stores the flag and enables the three alert-type radio buttons only while offline alerts are
    ''' on. Turning it off greys them out but leaves the chosen type in AlertType.
    ''' </summary>
    Private Sub CheckBox13_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox13.CheckedChanged
        My.Settings.AlertOnContactOffline = CheckBox13.Checked
        If CheckBox13.Checked = True Then
            RadioButton1.Enabled = True
            RadioButton2.Enabled = True
            RadioButton3.Enabled = True
        Else
            RadioButton1.Enabled = False
            RadioButton2.Enabled = False
            RadioButton3.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Runs on both checking and unchecking, but only the checked case acts: it clears the other
    ''' two buttons and stores this button's AlertType value. loadSettings maps that value back to
    ''' RadioButton1 through its default branch.
    ''' </summary>
    Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged
        If RadioButton1.Checked = True Then
            RadioButton2.Checked = False
            RadioButton3.Checked = False
            My.Settings.AlertType = "msntoast"
        End If
    End Sub

End Class
