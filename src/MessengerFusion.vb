' The class is an add-in for the messenger client, and it reacts to the client's events.
' Initialize stores the client, restores every option from the client's SavedState string into
' My.Settings and then opens the options form. The status handler handles the away prompt,
' status-based user tiles and offline alerts. Incoming text is logged, can get an away reply, auto
' responses or an echo. Outgoing text runs "!" commands, then tag and word-filter rewriting on a
' copy, then mood checks. SaveSettings and LoadSettings share one "¦"-separated field order, and
' Shutdown writes the settings back.
Imports Microsoft.Messenger

Public Class MessengerFusion
    Implements IMessengerAddIn
    ''' <summary>
    ''' Declared WithEvents so the Handles clauses below bind to it. No handler fires until
    ''' Initialize assigns the client here.
    ''' </summary>
    Public WithEvents Mess As MessengerClient
    ''' <summary>
    ''' OpForm is the one options window that !menu, the client's options button and the away
    ''' status prompt show; the responder and word filter read their lists from it. options is unused.
    ''' </summary>
    Private OpForm As New Form2
    Private options As New Form2
    ''' <summary>
    ''' Log window for both message directions, filled only while EnableLastSaid is on and shown by
    ''' the !lastsaid command. Nothing here clears it.
    ''' </summary>
    Private LastSaid As New Dialog2
    ''' <summary>
    ''' Set by !repeat to the contact the command was typed to. The incoming handler echoes messages
    ''' whose sender email matches it.
    ''' </summary>
    Private repeatuser As User

    Public Sub Initialize(ByVal messenger As MessengerClient) Implements Microsoft.Messenger.IMessengerAddIn.Initialize
        'Apply settings
        Mess = messenger
        ' Mess must be assigned first, because LoadSettings reads Mess.SavedState. The restore
        ' also runs before OpForm is shown below.
        LoadSettings()

        With messenger.AddInProperties
            .Creator = "Sam Example"
            .Description = "Messenger Fusion Add-In"
            .FriendlyName = "Messenger Fusion 1.42"
            .Url = New Uri("http://www.fusion-addin.example/mf/")
        End With
        ' OpForm is shown once so that its Load fills the word filter and auto responder lists.
        OpForm.Show()
        ' The form was just shown so its Load has run, and it is hidden again at once when
        ' ShowOnLoad is off.
        If My.Settings.ShowOnLoad = False Then
            OpForm.Hide()
        End If
    End Sub

    ''' <summary>
    ''' Rebuilds My.Settings from SavedState by field position, 0 to 36. An empty or Nothing state
    ''' (such as the first run) is first filled by SaveSettings from the current My.Settings values,
    ''' and then parsed by the recursive call.
    ''' </summary>
    Public Sub LoadSettings()
        If String.IsNullOrEmpty(Mess.SavedState) = True Then
            SaveSettings()
            LoadSettings()
        Else
            ' The index positions below must match the concatenation order in SaveSettings. A
            ' state with fewer than 37 parts throws IndexOutOfRangeException at the first missing
            ' index.
            Dim strings() As String = Mess.SavedState.Split("¦")
            My.Settings.AwayMessage = strings(0)
            ' Each flag is True only for the exact text "True", which is what Boolean.ToString
            ' writes. Any other text, including "true", gives False.
            If strings(1) = "True" Then
                My.Settings.EnableAwayMessage = True
            Else
                My.Settings.EnableAwayMessage = False
            End If
            ' Only these four status names are mapped. Any other stored name, such as
            ' "OnThePhone", leaves AwayMessageStatus at its current value.
            If strings(2) = "Away" Then
                My.Settings.AwayMessageStatus = UserStatus.Away
            ElseIf strings(2) = "Busy" Then
                My.Settings.AwayMessageStatus = UserStatus.Busy
            ElseIf strings(2) = "BeRightBack" Then
                My.Settings.AwayMessageStatus = UserStatus.BeRightBack
            ElseIf strings(2) = "Idle" Then
                My.Settings.AwayMessageStatus = UserStatus.Idle
            End If
            'Command settings
            If strings(3) = "True" Then
                My.Settings.EnableCommands = True
            Else
                My.Settings.EnableCommands = False
            End If
            If strings(4) = "True" Then
                My.Settings.EnableTags = True
            Else
                My.Settings.EnableTags = False
            End If
            'Other Options settings
            If strings(5) = "True" Then
                My.Settings.ShowOnLoad = True
            Else
                My.Settings.ShowOnLoad = False
            End If
            If strings(6) = "True" Then
                My.Settings.EnableAwayMessageAlert = True
            Else
                My.Settings.EnableAwayMessageAlert = False
            End If
            'Word filter settings
            My.Settings.WordsInWordFilter = strings(7)
            If strings(8) = "True" Then
                My.Settings.EnableWordFilter = True
            Else
                My.Settings.EnableWordFilter = False
            End If
            My.Settings.ResponceInAutoResponder = strings(9)
            If strings(10) = "True" Then
                My.Settings.EnableAutoResponder = True
            Else
                My.Settings.EnableAutoResponder = False
            End If
            If strings(11) = "True" Then
                My.Settings.EnableByeMessage = True
            Else
                My.Settings.EnableByeMessage = False
            End If
            If strings(12) = "True" Then
                My.Settings.EnableLastSaid = True
            Else
                My.Settings.EnableLastSaid = False
            End If
            'Advanced settings
            If strings(13) = "True" Then
                My.Settings.IgnoreUnknownCommands = True
            Else
                My.Settings.IgnoreUnknownCommands = False
            End If
            If strings(14) = "True" Then
                My.Settings.AlertOnContactOffline = True
            Else
                My.Settings.AlertOnContactOffline = False
            End If
            ' StatusChanged compares this with "halflife" and "msgbox". Any other value uses the
            ' second splash alert.
            My.Settings.AlertType = strings(15)
            ' Used as a String.Format pattern, with {0} as the contact's email and {1} as the
            ' friendly name.
            My.Settings.AlertText = strings(16)
            'Status DP settings
            If strings(17) = "True" Then
                My.Settings.EnableStatusDP = True
            Else
                My.Settings.EnableStatusDP = False
            End If
            If strings(18) = "True" Then
                My.Settings.statusdpOnline = True
            Else
                My.Settings.statusdpOnline = False
            End If
            If strings(19) = "True" Then
                My.Settings.statusdpAway = True
            Else
                My.Settings.statusdpAway = False
            End If
            If strings(20) = "True" Then
                My.Settings.statusdpBrb = True
            Else
                My.Settings.statusdpBrb = False
            End If
            If strings(21) = "True" Then
                My.Settings.statusdpBusy = True
            Else
                My.Settings.statusdpBusy = False
            End If
            If strings(22) = "True" Then
                My.Settings.statusdpLunch = True
            Else
                My.Settings.statusdpLunch = False
            End If
            If strings(23) = "True" Then
                My.Settings.statusdpPhone = True
            Else
                My.Settings.statusdpPhone = False
            End If
            'current mood settings
            If strings(24) = "True" Then
                My.Settings.EnableCurrentMood = True
            Else
                My.Settings.EnableCurrentMood = False
            End If
            If strings(25) = "True" Then
                My.Settings.CmoodHappyDP = True
            Else
                My.Settings.CmoodHappyDP = False
            End If
            If strings(26) = "True" Then
                My.Settings.CmoodHappyPSM = True
            Else
                My.Settings.CmoodHappyPSM = False
            End If
            My.Settings.CmoodHappyPSMtext = strings(27)
            If strings(28) = "True" Then
                My.Settings.CmoodSadDP = True
            Else
                My.Settings.CmoodSadDP = False
            End If
            If strings(29) = "True" Then
                My.Settings.CmoodSadPSM = True
            Else
                My.Settings.CmoodSadPSM = False
            End If
            My.Settings.CmoodSadPSMtext = strings(30)
            If strings(31) = "True" Then
                My.Settings.CmoodAngryDP = True
            Else
                My.Settings.CmoodAngryDP = False
            End If
            If strings(32) = "True" Then
                My.Settings.CmoodAngryPSM = True
            Else
                My.Settings.CmoodAngryPSM = False
            End If
            My.Settings.CmoodAngryPSMtext = strings(33)
            If strings(34) = "True" Then
                My.Settings.CmoodConfusedDP = True
            Else
                My.Settings.CmoodConfusedDP = False
            End If
            If strings(35) = "True" Then
                My.Settings.CmoodConfusedPSM = True
            Else
                My.Settings.CmoodConfusedPSM = False
            End If
            My.Settings.CmoodConfusedPSMtext = strings(36)
        End If
    End Sub
    ''' <summary>
    ''' Serialises all 37 persisted settings into one string on the client's SavedState. OpForm's
    ''' save methods run first, so any settings they update are included in the string.
    ''' </summary>
    Public Sub SaveSettings()
        'Save the Word filter and auto responder settings
        OpForm.saveWords()
        OpForm.saveResponce()
        'Save the program settings
        Dim savedstate As String = My.Settings.AwayMessage + "¦" + My.Settings.EnableAwayMessage.ToString + "¦" + My.Settings.AwayMessageStatus.ToString + "¦" + My.Settings.EnableCommands.ToString + "¦" + My.Settings.EnableTags.ToString + "¦" + My.Settings.ShowOnLoad.ToString + "¦" + My.Settings.EnableAwayMessageAlert.ToString + "¦" + My.Settings.WordsInWordFilter + "¦" + My.Settings.EnableWordFilter.ToString + "¦" + My.Settings.ResponceInAutoResponder + "¦" + My.Settings.EnableAutoResponder.ToString + "¦" + My.Settings.EnableByeMessage.ToString + "¦" + My.Settings.EnableLastSaid.ToString + "¦" + My.Settings.IgnoreUnknownCommands.ToString + "¦" + My.Settings.AlertOnContactOffline.ToString + "¦" + My.Settings.AlertType + "¦" + My.Settings.AlertText + "¦" + My.Settings.EnableStatusDP.ToString + "¦" + My.Settings.statusdpOnline.ToString + "¦" + My.Settings.statusdpAway.ToString + "¦" + My.Settings.statusdpBrb.ToString + "¦" + My.Settings.statusdpBusy.ToString + "¦" + My.Settings.statusdpLunch.ToString + "¦" + My.Settings.statusdpPhone.ToString + "¦" + My.Settings.EnableCurrentMood.ToString + "¦" + My.Settings.CmoodHappyDP.ToString + "¦" + My.Settings.CmoodHappyPSM.ToString + "¦" + My.Settings.CmoodHappyPSMtext + "¦" + My.Settings.CmoodSadDP.ToString + "¦" + My.Settings.CmoodSadPSM.ToString + "¦" + My.Settings.CmoodSadPSMtext + "¦" + My.Settings.CmoodAngryDP.ToString + "¦" + My.Settings.CmoodAngryPSM.ToString + "¦" + My.Settings.CmoodAngryPSMtext + "¦" + My.Settings.CmoodConfusedDP.ToString + "¦" + My.Settings.CmoodConfusedPSM.ToString + "¦" + My.Settings.CmoodConfusedPSMtext
        ' Booleans are written with ToString ("True"/"False") and the status with its enum name,
        ' which are the forms LoadSettings tests for. EnableRepeat is not part of this string.
        Mess.SavedState = savedstate
    End Sub

    ''' <summary>
    ''' Each call creates a new SplashScreen1 and hands it the text. It is used when AlertType is
    ''' "halflife".
    ''' </summary>
    Private Sub HLBumpAlert(ByVal ShowText As String)
        Dim sp As New SplashScreen1
        sp.ShowAlert(ShowText)
    End Sub
    ''' <summary>
    ''' Each call creates a new SplashScreen2 and hands it the text. It is the fallback for any
    ''' AlertType other than "halflife" or "msgbox".
    ''' </summary>
    Private Sub MSNBumpAlert(ByVal ShowText As String)
        Dim sp As New SplashScreen2
        sp.ShowAlert(ShowText)
    End Sub
    ''' <summary>
    ''' Raised for status changes of the local user and of contacts. The three blocks below are
    ''' checked independently, so one change can prompt, change the tile and alert.
    ''' </summary>
    Private Sub Mess_StatusChanged(ByVal sender As Object, ByVal e As Microsoft.Messenger.StatusChangedEventArgs) Handles Mess.StatusChanged
        If My.Settings.EnableAwayMessageAlert = True Then
            ' The prompt appears only when the local user moves into exactly the configured away
            ' status, not for contacts.
            If e.User.Email = Mess.LocalUser.Email And e.User.Status = My.Settings.AwayMessageStatus Then
                Dim question As MsgBoxResult = MsgBox("You have changed your status to your away message status" + vbNewLine + "Would you like to redefine your away message settings?", MsgBoxStyle.YesNo, "Messenger Fusion")
                If question = MsgBoxResult.Yes Then
                    OpForm.Show()
                End If
            End If
        End If
        ' Only the local user's own change sets a tile. The ElseIf chain sets at most one tile. A
        ' status with no entry here, or one whose flag is off, leaves the current tile unchanged.
        If My.Settings.EnableStatusDP And e.User.Email = Mess.LocalUser.Email Then
            If e.User.Status = UserStatus.Online And My.Settings.statusdpOnline Then
                Mess.AddInProperties.UserTile = My.Resources.OnlineDP
            ElseIf e.User.Status = UserStatus.BeRightBack And My.Settings.statusdpBrb Then
                Mess.AddInProperties.UserTile = My.Resources.BrbDP
            ElseIf e.User.Status = UserStatus.Busy And My.Settings.statusdpBusy Then
                Mess.AddInProperties.UserTile = My.Resources.BusyDP
            ElseIf e.User.Status = UserStatus.Away And My.Settings.statusdpAway Then
                Mess.AddInProperties.UserTile = My.Resources.AwayDP
            ElseIf e.User.Status = UserStatus.OnThePhone And My.Settings.statusdpPhone Then
                Mess.AddInProperties.UserTile = My.Resources.PhoneDP
            ElseIf e.User.Status = UserStatus.OutToLunch And My.Settings.statusdpLunch Then
                Mess.AddInProperties.UserTile = My.Resources.LunchDP
            End If
        End If
        ' This runs for any user going offline, contacts included. For example, with AlertText
        ' "{1} <{0}> left", friendly name "Guest" and email "g@x" produce "Guest <g@x> left".
        If My.Settings.AlertOnContactOffline = True Then
            If e.User.Status = UserStatus.Offline Then
                ' "halflife" picks SplashScreen1 and "msgbox" a plain message box. Every other
                ' value falls through to SplashScreen2.
                If My.Settings.AlertType = "halflife" Then
                    HLBumpAlert(String.Format(My.Settings.AlertText, e.User.Email, e.User.FriendlyName))
                ElseIf My.Settings.AlertType = "msgbox" Then
                    MsgBox(String.Format(My.Settings.AlertText, e.User.Email, e.User.FriendlyName))
                Else
                    MSNBumpAlert(String.Format(My.Settings.AlertText, e.User.Email, e.User.FriendlyName))
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Every block runs for each incoming message. A single message can therefore be decoded,
    ''' logged, away-answered, auto-answered and echoed.
    ''' </summary>
    Private Sub Mess_IncomingTextMessage(ByVal sender As Object, ByVal e As Microsoft.Messenger.IncomingTextMessageEventArgs) Handles Mess.IncomingTextMessage
        ' Only messages whose first line is exactly the marker are decoded. decode receives the
        ' full text, marker line included.
        If e.TextMessage.StartsWith("[Messenger Fusion Encoded Text]" + vbNewLine) Then
            MsgBox(decode(e.TextMessage))
        End If
        Dim i As Integer
        If My.Settings.EnableLastSaid Then
            ' The entry reads "(time) sender -> local user: text". The time uses the current
            ' culture's long time format.
            LastSaid.ListBox1.Items.Add("(" + DateTime.Now.ToLongTimeString + ") " + e.UserFrom.Email + " -> " + Mess.LocalUser.Email + ": " + e.TextMessage)
        End If

        If My.Settings.EnableAwayMessage = True Then
            ' The away reply goes out once per incoming message while the local status equals
            ' AwayMessageStatus, whatever else the message triggers.
            If Mess.LocalUser.Status = My.Settings.AwayMessageStatus Then
                Mess.SendTextMessage(My.Settings.AwayMessage, e.UserFrom)
            End If
        End If

        If My.Settings.EnableAutoResponder = True Then
            ' ListBox1 holds triggers and ListBox4 the matching responses at the same index.
            ' Matching is case-sensitive Contains, and every matching trigger replies, in list
            ' order. An empty trigger matches every message, since Contains("") is True.
            For i = 0 To OpForm.ListBox1.Items.Count - 1
                If e.TextMessage.Contains(OpForm.ListBox1.Items(i)) Then
                    Mess.SendTextMessage(OpForm.ListBox4.Items(i), e.UserFrom)
                End If
            Next i
        End If

        ' Echoes the received text back to the sender, but only for the contact stored by !repeat.
        If My.Settings.EnableRepeat Then
            If repeatuser.Email = e.UserFrom.Email Then
                Mess.SendTextMessage(e.TextMessage, e.UserFrom)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Order is log, commands, tag substitution, word filter, sending the rewritten copy, then mood
    ''' checks. Commands are matched top-down with StartsWith, so a prefix test must come after any
    ''' longer command that begins with it. After a command, the later steps still run on the typed
    ''' text, though the rewritten copy is not sent.
    ''' </summary>
    Private Sub Mess_OutgoingTextMessage(ByVal sender As Object, ByVal e As Microsoft.Messenger.OutgoingTextMessageEventArgs) Handles Mess.OutgoingTextMessage
        'Tags added after sorting to conserve any tags that were in a command
        Dim t As String = e.TextMessage
        Dim rewritten As Boolean = False

        If My.Settings.EnableLastSaid Then
            LastSaid.ListBox1.Items.Add("(" + DateTime.Now.ToLongTimeString + ") " + Mess.LocalUser.Email + " -> " + e.UserTo.Email + ": " + e.TextMessage)
        End If

        Dim i As Integer

        If My.Settings.EnableCommands Then
            ' This is an exact match, so "!menu " with a trailing space reaches the
            ' unknown-command branch instead.
            If e.TextMessage = "!menu" Then
                e.Cancel = True
                OpForm.Show()

                ' Leaving here skips tags, the filter and mood, unlike every other command.
                Exit Sub
            ElseIf e.TextMessage.StartsWith("!lastsaid") Then
                e.Cancel = True
                LastSaid.Show()
            ElseIf e.TextMessage.StartsWith("!awaymsg") Then
                e.Cancel = True
                ' Mid from 10 drops "!awaymsg " (and gives "" for "!awaymsg" alone). Setting the
                ' status afterwards puts the new away text into effect at once.
                My.Settings.AwayMessage = Mid(e.TextMessage, 10)
                Mess.AddInProperties.Status = My.Settings.AwayMessageStatus
            ElseIf e.TextMessage.StartsWith("!away") Then
                e.Cancel = True
                Mess.AddInProperties.Status = UserStatus.Away
            ElseIf e.TextMessage.StartsWith("!online") Then
                e.Cancel = True
                Mess.AddInProperties.Status = UserStatus.Online
            ElseIf e.TextMessage.StartsWith("!brb") Then
                e.Cancel = True
                Mess.AddInProperties.Status = UserStatus.BeRightBack
            ElseIf e.TextMessage.StartsWith("!phone") Then
                e.Cancel = True
                Mess.AddInProperties.Status = UserStatus.OnThePhone
            ElseIf e.TextMessage.StartsWith("!lunch") Then
                e.Cancel = True
                Mess.AddInProperties.Status = UserStatus.OutToLunch
            ElseIf e.TextMessage.StartsWith("!busy") Then
                e.Cancel = True
                Mess.AddInProperties.Status = UserStatus.Busy
            ElseIf e.TextMessage.StartsWith("!psm") Then
                e.Cancel = True
                ' Mid from 6 drops "!psm ", so "!psm hello" sets "hello" and "!psm" alone sets "".
                Mess.AddInProperties.PersonalStatusMessage = Mid(e.TextMessage, 6)
            ElseIf e.TextMessage.StartsWith("!!") Then
                e.Cancel = True
                Mess.SendTextMessage(e.TextMessage.Substring(1), e.UserTo)
            ElseIf e.TextMessage.StartsWith("!action") Then
                e.Cancel = True
                ' Mid from 9 drops "!action ".
                Mess.SendActionMessage(Mid(e.TextMessage, 9), e.UserTo)
            ElseIf e.TextMessage.StartsWith("!repeat") Then
                e.Cancel = True
                repeatuser = e.UserTo
                If My.Settings.EnableRepeat = True Then
                    My.Settings.EnableRepeat = False
                Else
                    My.Settings.EnableRepeat = True
                End If

            ElseIf e.TextMessage.StartsWith("!leet") Then
                e.Cancel = True
                ' Mid from 7 drops "!leet ".
                Mess.SendTextMessage(LeetMSG(Mid(e.TextMessage, 7)), e.UserTo)
            ElseIf e.TextMessage.StartsWith("!roll") Then
                e.Cancel = True
                Mess.SendTextMessage("Dice Rolled: " & Rndnum(), e.UserTo)
            ElseIf e.TextMessage.StartsWith("!8ball") Then
                e.Cancel = True
                Mess.SendTextMessage("8Ball Says: " + eightball(), e.UserTo)
            ElseIf e.TextMessage.StartsWith("!reverse") Then
                e.Cancel = True
                ' Mid from 10 drops "!reverse ".
                Mess.SendTextMessage(ReverseString(Mid(e.TextMessage, 10)), e.UserTo)
            ElseIf e.TextMessage.StartsWith("!encode") Then
                e.Cancel = True
                ' "!encode" is 7 characters. Substring(8) then drops "!encode " so "!encode hi"
                ' encodes "hi", while "!encodeX" (length 8) encodes "".
                If e.TextMessage.Length > 7 Then
                    Mess.SendTextMessage(encode(e.TextMessage.Substring(8)), e.UserTo)
                Else : MsgBox("Please enter text to encode")
                End If
            ElseIf e.TextMessage.StartsWith("!decode") Then
                e.Cancel = True
                ' The same slicing as !encode: "!decode abc" passes "abc", and the bare command
                ' shows the prompt instead.
                If e.TextMessage.Length > 7 Then
                    Mess.SendTextMessage(decode(e.TextMessage.Substring(8)), e.UserTo)
                Else : MsgBox("Please enter text to decode")
                End If
            ElseIf e.TextMessage.StartsWith("!slap") Then
                e.Cancel = True
                ' A bare "!slap" (length 5) uses the default object. Otherwise Substring(6) drops
                ' "!slap ", so "!slap a pillow" ends with "with a pillow".
                If e.TextMessage.Length = 5 Then
                    Mess.SendActionMessage(Mess.LocalUser.FriendlyName + " slaps " + e.UserTo.FriendlyName + " around a bit with a large trout", e.UserTo)
                Else
                    Mess.SendActionMessage(Mess.LocalUser.FriendlyName + " slaps " + e.UserTo.FriendlyName + " around a bit with " + e.TextMessage.Substring(6), e.UserTo)
                End If
            ElseIf e.TextMessage.StartsWith("!about") Then
                e.Cancel = True
                Mess.SendTextMessage("Messenger Fusion Addin" + vbNewLine + "Created By: Sam Example " + vbNewLine + "For more information click here:" + vbNewLine + "http://www.fusion-addin.example/mf", e.UserTo)
            ElseIf e.TextMessage.StartsWith("!google") Then
                e.Cancel = True
                ' The query is escaped only in the link, with spaces as +, so "!google red car" gives
                ' q=red+car while the first line keeps the spaces.
                Dim text As String = Uri.EscapeDataString(Mid(e.TextMessage, 9)).Replace("%20", "+")
                Mess.SendTextMessage("Google Search For: " + Mid(e.TextMessage, 9) + vbNewLine + "http://www.google.com/search?q=" + text, e.UserTo)
            ElseIf e.TextMessage.StartsWith("!") Then
                If My.Settings.IgnoreUnknownCommands = False Then
                    e.Cancel = True
                    MsgBox("Command Not Recognised", MsgBoxStyle.Information, "Messenger Fusion")
                End If
            End If
        End If

        ' Each tag is tested on the typed text but replaced in t, and every occurrence is
        ' replaced. No tag string contains another, so the order causes no overlap. For example,
        ' "Hi (!N), it is (!T)" becomes "Hi " plus the contact's name plus ", it is " plus the
        ' current long time.
        If My.Settings.EnableTags Then
            If e.TextMessage.Contains("(!N)") Then
                t = t.Replace("(!N)", e.UserTo.FriendlyName.ToString)
                rewritten = True
            End If
            If e.TextMessage.Contains("(!M)") Then
                t = t.Replace("(!M)", e.UserTo.Email.ToString)
                rewritten = True
            End If
            If e.TextMessage.Contains("(!PSM)") Then
                t = t.Replace("(!PSM)", e.UserTo.PersonalStatusMessage.ToString)
                rewritten = True
            End If
            If e.TextMessage.Contains("(!NP)") Then
                t = t.Replace("(!NP)", Mess.LocalUser.FriendlyName.ToString)
                rewritten = True
            End If
            If e.TextMessage.Contains("(!MP)") Then
                t = t.Replace("(!MP)", Mess.LocalUser.Email.ToString)
                rewritten = True
            End If
            If e.TextMessage.Contains("(!MYPSM)") Then
                t = t.Replace("(!MYPSM)", Mess.LocalUser.PersonalStatusMessage.ToString)
                rewritten = True
            End If
            If e.TextMessage.Contains("(!T)") Then
                t = t.Replace("(!T)", DateTime.Now.ToLongTimeString)
                rewritten = True
            End If
            If e.TextMessage.Contains("(!D)") Then
                t = t.Replace("(!D)", DateTime.Now.ToLongDateString)
                rewritten = True
            End If
            If e.TextMessage.Contains("(!ROLL)") Then
                ' Rndnum is called once per message, so "(!ROLL) and (!ROLL)" shows the same value
                ' twice.
                t = t.Replace("(!ROLL)", Rndnum())
                rewritten = True
            End If
            If e.TextMessage.Contains("(!S)") Then
                t = t.Replace("(!S)", e.UserTo.Status.ToString)
                rewritten = True
            End If
            If e.TextMessage.Contains("(!SP)") Then
                t = t.Replace("(!SP)", Mess.LocalUser.Status.ToString)
                rewritten = True
            End If
            If e.TextMessage.Contains("(!test)") Then
                t = t.Replace("(!test)", "test worked")
                rewritten = True
            End If
        End If


        If My.Settings.EnableWordFilter = True Then
            ' ListBox2 and ListBox3 are parallel: item i of ListBox3 replaces item i of ListBox2.
            ' Matching is case-sensitive, and replacements run in list order on t, so a later
            ' entry can rewrite an earlier replacement. An empty entry replaces nothing.
            For i = 0 To OpForm.ListBox2.Items.Count - 1
                ' The test is made on the typed text, while the replacement works on t, which may
                ' already hold tag output.
                If OpForm.ListBox2.Items(i) <> "" AndAlso e.TextMessage.Contains(OpForm.ListBox2.Items(i)) Then
                    t = t.Replace(OpForm.ListBox2.Items(i), OpForm.ListBox3.Items(i))
                    rewritten = True
                End If
            Next i
        End If
        ' Any tag or filter match cancels the typed message and sends the rewritten text in its
        ' place, unless a command has already taken the message.
        If rewritten = True And e.Cancel = False Then
            e.Cancel = True
            Mess.SendTextMessage(t, e.UserTo)
        End If

        ' This checks the typed text even when a command cancelled it. The four checks run in
        ' order, so a message with ":)" and ":(" ends on the sad tile and text. ":S" is
        ' case-sensitive, so ":s" does not match. "!psm fine :)" sets the PSM, which the happy PSM
        ' text then replaces when that option is on.
        If My.Settings.EnableCurrentMood Then
            If e.TextMessage.Contains(":)") Then
                If My.Settings.CmoodHappyDP = True Then
                    Mess.AddInProperties.UserTile = My.Resources.HappyDP
                End If
                If My.Settings.CmoodHappyPSM = True Then
                    Mess.AddInProperties.PersonalStatusMessage = My.Settings.CmoodHappyPSMtext
                End If
            End If
            If e.TextMessage.Contains(":(") Then
                If My.Settings.CmoodSadDP = True Then
                    Mess.AddInProperties.UserTile = My.Resources.SadDP
                End If
                If My.Settings.CmoodSadPSM = True Then
                    Mess.AddInProperties.PersonalStatusMessage = My.Settings.CmoodSadPSMtext
                End If
            End If
            If e.TextMessage.Contains(":@") Then
                If My.Settings.CmoodAngryDP = True Then
                    Mess.AddInProperties.UserTile = My.Resources.AngryDP
                End If
                If My.Settings.CmoodAngryPSM = True Then
                    Mess.AddInProperties.PersonalStatusMessage = My.Settings.CmoodAngryPSMtext
                End If
            End If
            If e.TextMessage.Contains(":S") Then
                If My.Settings.CmoodConfusedDP = True Then
                    Mess.AddInProperties.UserTile = My.Resources.ConfusedDP
                End If
                If My.Settings.CmoodConfusedPSM = True Then
                    Mess.AddInProperties.PersonalStatusMessage = My.Settings.CmoodConfusedPSMtext
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' The client's options button opens the same OpForm instance as !menu.
    ''' </summary>
    Private Sub Mess_ShowOptionsDialog(ByVal sender As Object, ByVal e As System.EventArgs) Handles Mess.ShowOptionsDialog
        OpForm.Show()
    End Sub

    Private Sub Mess_Shutdown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Mess.Shutdown
        ' Settings are written to SavedState before the optional goodbye box appears.
        SaveSettings()
        If My.Settings.EnableByeMessage Then
            MsgBox("Bye Bye :)")
        End If
    End Sub
End Class
