''' <summary>
''' Starting from the client's saved state, saving it at sign-out, and the older Form1 window.
''' </summary>
Public Class SettingsTests
    Inherits AddInTest

    <Test()>
    Public Sub StartFillsPropertiesAndReadsSavedState()
        ' Besides reading the add-in properties, start must honour the saved EnableCommands value,
        ' so the command below passes through as text.
        Start("EnableCommands", "False")
        Assert.That(client.AddInProperties.FriendlyName, [Is].EqualTo("Messenger Fusion 1.42"))
        Assert.That(client.AddInProperties.Creator, [Is].EqualTo("Sam Example"))
        client.Send("!reverse hello")
        Assert.That(Shown, [Is].EqualTo(Sent & "!reverse hello" & Environment.NewLine))
    End Sub

    <Test()>
    Public Sub FirstStartSavesDefaults()
        StartFrom(Nothing)
        ' With no saved state, the first start writes defaults as fields separated by "¦"; 37
        ' fields means 36 separators.
        Assert.That(client.SavedState.Split("¦"c), Has.Length.EqualTo(37))
    End Sub

    <Test()>
    Public Sub SignOutSavesWordFilterForNextStart()
        Start("ShowOnLoad", "True", "EnableWordFilter", "True")
        Dim options As Form2 = Window(Of Form2)()
        Find(Of TextBox)(options, "TextBox5").Text = "teh"
        Find(Of TextBox)(options, "TextBox6").Text = "the"
        Find(Of Button)(options, "Button2").PerformClick()
        client.SignOut()
        Assert.That(Saved("WordsInWordFilter"), [Is].EqualTo("teh\the/"))

        ' The saved state is copied before the windows are closed, and StartFrom then restarts the
        ' add-in with it as if on a new sign-in.
        Dim savedState As String = client.SavedState
        CloseWindows()
        StartFrom(savedState)
        ' After the restart, the pair shows up both in the options list and in the filter applied
        ' to outgoing text.
        Assert.That(Find(Of ListBox)(Window(Of Form2)(), "ListBox2").Items, [Is].EqualTo({"teh"}))
        client.Send("teh end")
        Assert.That(Shown, [Is].EqualTo(Sent & "the end" & Environment.NewLine))
    End Sub

    <Test()>
    Public Sub PairsWithSlashesSurviveRestart()
        Start("ShowOnLoad", "True", "EnableWordFilter", "True", "EnableAutoResponder", "True")
        Dim options As Form2 = Window(Of Form2)()
        ' These values contain the same "/" and "\" characters that separate saved pairs, so after
        ' the restart they must still come back as the same single pairs.
        Find(Of TextBox)(options, "TextBox5").Text = "w/e"
        Find(Of TextBox)(options, "TextBox6").Text = "what\ever"
        Find(Of Button)(options, "Button2").PerformClick()
        Find(Of TextBox)(options, "TextBox2").Text = "a/b"
        Find(Of TextBox)(options, "TextBox1").Text = "c\d"
        Find(Of Button)(options, "Button3").PerformClick()
        client.SignOut()

        Dim savedState As String = client.SavedState
        CloseWindows()
        StartFrom(savedState)
        client.Send("w/e")
        client.Receive("a/b")
        ' The filtered outgoing line comes first and the auto-reply last, each with its separator
        ' characters intact.
        Assert.That(Shown, Does.StartWith(Sent & "what\ever" & Environment.NewLine))
        Assert.That(Shown, Does.EndWith(Sent & "c\d" & Environment.NewLine))
        Dim form As New Form1
        form.Show()
        ' Form1 reads the same saved lists and must show "w/e" as one word and "c\d" as one
        ' response.
        Assert.That(Find(Of ListBox)(form, "ListBox2").Items, [Is].EqualTo({"w/e"}))
        Assert.That(Find(Of ListBox)(form, "ListBox8").Items, [Is].EqualTo({"c\d"}))
    End Sub

    <Test()>
    Public Sub SavedListsWorkAndSurviveWithShowOnLoadOff()
        ' The lists come only from the saved settings, with no options window opened, and must
        ' still filter, reply and be saved back unchanged.
        Start("EnableWordFilter", "True", "WordsInWordFilter", "teh\the/", "EnableAutoResponder", "True", "ResponceInAutoResponder", "ping\pong/")
        client.Send("teh end")
        client.Receive("ping")
        Assert.That(Shown, Does.StartWith(Sent & "the end" & Environment.NewLine))
        Assert.That(Shown, Does.EndWith(Sent & "pong" & Environment.NewLine))
        client.Send("!menu")
        Assert.That(Find(Of ListBox)(Window(Of Form2)(), "ListBox2").Items, [Is].EqualTo({"teh"}))
        client.SignOut()
        Assert.That(Saved("WordsInWordFilter"), [Is].EqualTo("teh\the/"))
        Assert.That(Saved("ResponceInAutoResponder"), [Is].EqualTo("ping\pong/"))
    End Sub

    <Test()>
    Public Sub BeRightBackAwayStatusSurvivesRestart()
        Start()
        ' This is a second start in the same test, and the saved enum name must select its display
        ' text in comboBox4.
        Start("AwayMessageStatus", "BeRightBack", "EnableAwayMessage", "True", "ShowOnLoad", "True")
        Assert.That(Find(Of ComboBox)(Window(Of Form2)(), "comboBox4").SelectedItem, [Is].EqualTo("Be Right Back"))
        client.AddInProperties.Status = UserStatus.BeRightBack
        client.Receive("hi")
        ' The away reply is sent because the status now matches the saved AwayMessageStatus.
        Assert.That(Shown, Does.EndWith(Sent & "back soon" & Environment.NewLine))
        client.SignOut()
        ' The value is saved as the enum name, not as the text shown in the combo box.
        Assert.That(Saved("AwayMessageStatus"), [Is].EqualTo("BeRightBack"))
    End Sub

    <Test()>
    Public Sub Form1LoadsListsFromSettings()
        Start("WordsInWordFilter", "teh\the/", "ResponceInAutoResponder", "hi\hello/")
        Dim form As New Form1
        form.Show()
        ' Form1 splits each saved pair across two lists: words in ListBox2 and replacements in
        ' ListBox3, triggers in ListBox7 and responses in ListBox8.
        Assert.That(Find(Of ListBox)(form, "ListBox2").Items, [Is].EqualTo({"teh"}))
        Assert.That(Find(Of ListBox)(form, "ListBox3").Items, [Is].EqualTo({"the"}))
        Assert.That(Find(Of ListBox)(form, "ListBox7").Items, [Is].EqualTo({"hi"}))
        Assert.That(Find(Of ListBox)(form, "ListBox8").Items, [Is].EqualTo({"hello"}))
    End Sub

    <Test()>
    Public Sub Form1ChangelogOpensAgainAfterClosing()
        ' No Start is needed; Form1 is opened on its own.
        Dim form As New Form1
        form.Show()
        Raise(Find(Of Label)(form, "Label15"), "OnClick")
        Window(Of Dialog1)().Close()
        ' After Dialog1 is closed, a second click must bring a visible dialog back.
        Raise(Find(Of Label)(form, "Label15"), "OnClick")
        Assert.That(Window(Of Dialog1)().Visible, [Is].True)
    End Sub
End Class
