''' <summary>
''' Chat commands and tags typed by the local user.
''' </summary>
Public Class CommandTests
    Inherits AddInTest

    ''' <summary>
    ''' Each expected value is a regular expression, so "[1-6]" accepts any single die face and the
    ''' 8ball alternation accepts any one of its replies. "!!menu" shows that a doubled bang sends
    ''' the rest of the text on as plain text instead of running the command.
    ''' </summary>
    <TestCase("!reverse hello", "olleh")>
    <TestCase("!reverse", "")>
    <TestCase("!leet", "")>
    <TestCase("!leet hello world", "HeLlO WoRlD")>
    <TestCase("!roll", "Dice Rolled: [1-6]")>
    <TestCase("!8ball will it work?", "8Ball Says: (Its Not likely|It looks possible|Yes|No|Things are looking up|Ask again later|Only If you Get me a brownie|Certinally)")>
    <TestCase("!!menu", "!menu")>
    <TestCase("!about", "Messenger Fusion Addin\r\nCreated By: Sam Example \r\nFor more information click here:\r\nhttp://www.fusion-addin.example/mf")>
    <TestCase("!google red car", "Google Search For: red car\r\nhttp://www.google.com/search\?q=red\+car")>
    <TestCase("!google", "Google Search For: \r\nhttp://www.google.com/search\?q=")>
    Public Sub CommandSendsItsText(ByVal typed As String, ByVal pattern As String)
        Start()
        client.Send(typed)
        ' The anchors and the single trailing line break mean Shown must hold exactly one sent
        ' line, with nothing echoed before or after it.
        Assert.That(Shown, Does.Match("^" & Sent & pattern & "\r?\n$"))
    End Sub

    ''' <summary>
    ''' With no argument, "!slap" uses its default object; any argument replaces that object and
    ''' keeps the rest of the sentence.
    ''' </summary>
    <TestCase("!slap", "Sam slaps Alex around a bit with a large trout")>
    <TestCase("!slap a wet fish", "Sam slaps Alex around a bit with a wet fish")>
    <TestCase("!action waves", "waves")>
    <TestCase("!action", "")>
    Public Sub CommandSendsAnAction(ByVal typed As String, ByVal action As String)
        Start()
        client.Send(typed)
        Assert.That(Shown, [Is].EqualTo("me@example.com -> friend@example.com (action): " & action & Environment.NewLine))
    End Sub

    <TestCase("!online", UserStatus.Online)>
    <TestCase("!away", UserStatus.Away)>
    <TestCase("!brb", UserStatus.BeRightBack)>
    <TestCase("!busy", UserStatus.Busy)>
    <TestCase("!lunch", UserStatus.OutToLunch)>
    <TestCase("!phone", UserStatus.OnThePhone)>
    Public Sub StatusCommandChangesStatus(ByVal typed As String, ByVal status As UserStatus)
        Start()
        ' Idle matches none of the cases, so each case proves that the command itself changed the
        ' status.
        client.LocalUser.Status = UserStatus.Idle
        client.Send(typed)
        Assert.That(client.LocalUser.Status, [Is].EqualTo(status))
        Assert.That(Shown, Does.Not.Contain(typed))
    End Sub

    <Test()>
    Public Sub PsmSetsPersonalMessage()
        Start()
        client.Send("!psm gone fishing")
        Assert.That(client.LocalUser.PersonalStatusMessage, [Is].EqualTo("gone fishing"))
        ' A bare "!psm" clears the personal message rather than leaving the old one.
        client.Send("!psm")
        Assert.That(client.LocalUser.PersonalStatusMessage, [Is].Empty)
        ' A command with a tag in it is not sent on to the contact.
        client.Send("!psm talking to (!N)")
        ' Sent is not found anywhere in the transcript, so the two earlier "!psm" commands were
        ' not sent to the contact either.
        Assert.That(Shown, Does.Not.Contain(Sent))
    End Sub

    <Test()>
    Public Sub EncodedTextDecodesToTheOriginal()
        Start()
        client.Send("!encode hello")
        ' Strips the sent-line prefix and the trailing line break, leaving only the encoded body.
        Dim encoded As String = Shown.Substring(Sent.Length).TrimEnd()
        ' The body is a header line followed by the text with each letter moved back one place:
        ' h→g, e→d, l→k, l→k, o→n.
        Assert.That(encoded, [Is].EqualTo("[Messenger Fusion Encoded Text]" & vbCrLf & "gdkkn"))
        ' The whole encoded text, header included, is fed back, so decoding must accept its own
        ' output as it stands.
        client.Send("!decode " & encoded)
        Assert.That(Shown, Does.EndWith(Sent & "hello" & Environment.NewLine))
    End Sub

    <Test()>
    Public Sub AwaymsgSetsAwayMessageAndStatus()
        Start("EnableAwayMessage", "True")
        ' The bare command comes first, and the later command's text is what must be used as the
        ' reply.
        client.Send("!awaymsg")
        client.Send("!awaymsg back at five")
        Assert.That(client.LocalUser.Status, [Is].EqualTo(UserStatus.Away))
        client.Receive("hi")
        Assert.That(Shown, Does.EndWith(Sent & "back at five" & Environment.NewLine))
    End Sub

    <Test()>
    Public Sub RepeatEchoesTheContactUntilTurnedOff()
        Start()
        client.Send("!repeat")
        client.Receive("echo this")
        Assert.That(Shown, Does.EndWith(Sent & "echo this" & Environment.NewLine))
        ' A second "!repeat" turns echoing off again, so the next incoming line is only shown as
        ' received.
        client.Send("!repeat")
        client.Receive("not this")
        Assert.That(Shown, Does.EndWith("friend@example.com -> me@example.com: not this" & Environment.NewLine))
    End Sub

    <Test()>
    Public Sub UnknownCommandIsSentWhenIgnored()
        Start("IgnoreUnknownCommands", "True")
        client.Send("!nudge")
        ' Equality rather than EndWith proves that the unknown command went out once and
        ' unchanged.
        Assert.That(Shown, [Is].EqualTo(Sent & "!nudge" & Environment.NewLine))
    End Sub

    ''' <summary>
    ''' The expected values show that tags ending in P read the local user's details and the others
    ''' read the contact's. Time and date are only checked for two digits in a row.
    ''' </summary>
    <TestCase("(!N)", "Alex")>
    <TestCase("(!M)", "friend@example.com")>
    <TestCase("(!PSM)", "at work")>
    <TestCase("(!NP)", "Sam")>
    <TestCase("(!MP)", "me@example.com")>
    <TestCase("(!MYPSM)", "coding")>
    <TestCase("(!T)", ".*\d\d.*")>
    <TestCase("(!D)", ".*\d\d.*")>
    <TestCase("(!ROLL)", "[1-6]")>
    <TestCase("(!S)", "Busy")>
    <TestCase("(!SP)", "OnThePhone")>
    Public Sub TagIsReplaced(ByVal tag As String, ByVal pattern As String)
        Start()
        ' The two statuses differ, so "(!S)" and "(!SP)" cannot pass by reading the same user;
        ' each is shown by its enum name.
        client.Contact.Status = UserStatus.Busy
        client.LocalUser.Status = UserStatus.OnThePhone
        ' The angle brackets prove that the tag is replaced in place and the text around it is
        ' kept.
        client.Send("<" & tag & ">")
        Assert.That(Shown, Does.Match("^" & Sent & "<" & pattern & ">\r?\n$"))
    End Sub
End Class
