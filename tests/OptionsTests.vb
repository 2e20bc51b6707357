''' <summary>
''' The options window (Form2) as the add-in opens it.
''' </summary>
Public Class OptionsTests
    Inherits AddInTest

    <Test()>
    Public Sub AutoResponderRepliesToTrigger()
        ' ShowOnLoad opens the options window at start, which is what lets Window(Of Form2) find
        ' it.
        Start("ShowOnLoad", "True", "EnableAutoResponder", "True")
        Dim options As Form2 = Window(Of Form2)()
        ' TextBox2 takes the trigger and TextBox1 the response; Button3 adds the pair.
        Find(Of TextBox)(options, "TextBox2").Text = "hi"
        Find(Of TextBox)(options, "TextBox1").Text = "hello there"
        Find(Of Button)(options, "Button3").PerformClick()
        ' The trigger is only the start of the incoming text, so a reply does not need an exact
        ' match.
        client.Receive("hi Sam")
        Assert.That(Shown, Does.EndWith(Sent & "hello there" & Environment.NewLine))
    End Sub

    <Test()>
    Public Sub OptionsButtonWindowFillsWordFilterThatIsSaved()
        Start("EnableWordFilter", "True", "WordsInWordFilter", "teh\the/")
        ' Here the window is opened through the client's options button rather than at load.
        client.ShowOptions()
        Dim options As Form2 = Window(Of Form2)()
        Find(Of TextBox)(options, "TextBox5").Text = "abc"
        Find(Of TextBox)(options, "TextBox6").Text = "xyz"
        Find(Of Button)(options, "Button2").PerformClick()
        client.Send("teh abc")
        ' Both the saved pair and the newly added one are applied to the same message.
        Assert.That(Shown, [Is].EqualTo(Sent & "the xyz" & Environment.NewLine))
        client.SignOut()
        ' Each pair is stored as word, backslash, replacement, slash, and the new pair is appended
        ' after the saved one.
        Assert.That(Saved("WordsInWordFilter"), [Is].EqualTo("teh\the/abc\xyz/"))
    End Sub

    <Test()>
    Public Sub EmptyWordFilterPairChangesNothing()
        Start("ShowOnLoad", "True", "EnableWordFilter", "True")
        ' Button2 is clicked with both boxes empty; the message below must still go out unchanged.
        Find(Of Button)(Window(Of Form2)(), "Button2").PerformClick()
        client.Send("hello")
        Assert.That(Shown, [Is].EqualTo(Sent & "hello" & Environment.NewLine))
    End Sub

    <Test()>
    Public Sub DoubleClickWithNoRowSelectedRemovesNothing()
        Start("ShowOnLoad", "True", "WordsInWordFilter", "teh\the/")
        Dim words As ListBox = Find(Of ListBox)(Window(Of Form2)(), "ListBox2")
        ' The double-click handler runs with no row selected, and the list must keep its one item;
        ' Form1's list is checked the same way.
        Raise(words, "OnDoubleClick")
        Assert.That(words.Items, [Is].EqualTo({"teh"}))
        Dim form As New Form1
        form.Show()
        Raise(Find(Of ListBox)(form, "ListBox2"), "OnDoubleClick")
        Assert.That(Find(Of ListBox)(form, "ListBox2").Items, [Is].EqualTo({"teh"}))
    End Sub

    <Test()>
    Public Sub MenuOpensWindowShowingSavedSettings()
        Start("EnableAwayMessage", "True")
        client.Send("!menu")
        Dim options As Form2 = Window(Of Form2)()
        Dim enableAway As CheckBox = Find(Of CheckBox)(options, "CheckBox6")
        Assert.That(enableAway.Checked, [Is].True)
        enableAway.Checked = False
        ' The variable keeps the closed window, and the next "!menu" must show that same instance
        ' again.
        options.Close()
        client.Send("!menu")
        Assert.That(options.Visible, [Is].True)
        client.SignOut()
        ' The unchecked box is still saved at sign-out, after its window was closed.
        Assert.That(Saved("EnableAwayMessage"), [Is].EqualTo("False"))
    End Sub

    <Test()>
    Public Sub TreeNodeShowsItsPage()
        Start("ShowOnLoad", "True")
        Dim options As Form2 = Window(Of Form2)()
        Dim tree As TreeView = Find(Of TreeView)(options, "TreeView1")
        ' Selecting the node with key "contactalerts" moves Panel10 into the page area and pushes
        ' Panel1 below the visible client area.
        tree.SelectedNode = tree.Nodes.Find("contactalerts", True)(0)
        Assert.That(Find(Of Panel)(options, "Panel10").Location, [Is].EqualTo(New Drawing.Point(142, 63)))
        Assert.That(Find(Of Panel)(options, "Panel1").Top, [Is].GreaterThan(options.ClientSize.Height))
    End Sub

    <Test()>
    Public Sub SelectedCommandShowsItsHelp()
        Start("ShowOnLoad", "True")
        Dim options As Form2 = Window(Of Form2)()
        ' Choosing a command fills TextBox8 with its kind and TextBox7 with its help text.
        Find(Of ListBox)(options, "ListBox6").SelectedItem = "!reverse"
        Assert.That(Find(Of TextBox)(options, "TextBox8").Text, [Is].EqualTo("Command"))
        Assert.That(Find(Of TextBox)(options, "TextBox7").Text, [Is].EqualTo("Reverses text"))
    End Sub
End Class
