''' <summary>
''' What the add-in does on its own: away replies, the Last Said log, contact alerts, and display
''' pictures for status and mood.
''' </summary>
Public Class AlertTests
    Inherits AddInTest

    <Test()>
    Public Sub AwayMessageRepliesWhileAway()
        Start("EnableAwayMessage", "True")
        ' The local user starts Online, the User default, so the first message gets no away reply.
        client.Receive("are you there?")
        Assert.That(Shown, Does.Not.Contain("back soon"))
        ' Setting Status goes through ChangeStatus, which raises StatusChanged; "back soon" is the
        ' AwayMessage default from Start.
        client.AddInProperties.Status = UserStatus.Away
        client.Receive("hi")
        Assert.That(Shown, Does.EndWith(Sent & "back soon" & Environment.NewLine))
    End Sub

    <Test()>
    Public Sub LastSaidLogsBothWays()
        Start("EnableLastSaid", "True")
        client.Send("hello")
        client.Receive("hi back")
        client.Send("!lastsaid")
        Dim log As ListBox = Find(Of ListBox)(Window(Of Dialog2)(), "ListBox1")
        Assert.That(log.Items(0), Does.EndWith(") me@example.com -> friend@example.com: hello"))
        Assert.That(log.Items(1), Does.EndWith(") friend@example.com -> me@example.com: hi back"))
        ' Close counts as a user close, which Dialog2 turns into a hide, so the next !lastsaid
        ' must show the window again.
        Window(Of Dialog2)().Close()
        client.Send("!lastsaid")
        Assert.That(Window(Of Dialog2)().Visible, [Is].True)
    End Sub

    ''' <summary>
    ''' Both cases look the alert up with OfType(Of SplashScreen1), so the msntoast case passes only
    ''' if SplashScreen2 is a SplashScreen1.
    ''' </summary>
    <TestCase("msntoast", GetType(SplashScreen2))>
    <TestCase("halflife", GetType(SplashScreen1))>
    Public Sub ContactGoingOfflineShowsAlert(ByVal alertType As String, ByVal alert As Type)
        Start("AlertOnContactOffline", "True", "AlertType", alertType)
        ' Away is not Offline, so no alert may open yet.
        client.ChangeStatus(client.Contact, UserStatus.Away)
        Assert.That(Application.OpenForms.OfType(Of SplashScreen1)(), [Is].Empty)
        client.ChangeStatus(client.Contact, UserStatus.Offline)
        Dim shownAlert As SplashScreen1 = Window(Of SplashScreen1)()
        Assert.That(shownAlert.GetType(), [Is].EqualTo(alert))
        ' The default AlertText "{1} ({0}) went offline" puts the friendly name in {1} and the
        ' email in {0}.
        Assert.That(Find(Of Label)(shownAlert, "Label1").Text, [Is].EqualTo("Alex (friend@example.com) went offline"))
    End Sub

    <Test()>
    Public Sub StatusSetsItsDisplayPicture()
        Start("EnableStatusDP", "True", "statusdpAway", "True")
        ' A change of the contact's status leaves the local picture unset.
        client.ChangeStatus(client.Contact, UserStatus.Away)
        Assert.That(client.AddInProperties.UserTile, [Is].Null)
        client.AddInProperties.Status = UserStatus.Away
        Dim tile As Drawing.Image = client.AddInProperties.UserTile
        Assert.That(tile.Size, [Is].EqualTo(New Drawing.Size(96, 96)))
        ' statusdpBusy is off, so the Away picture stays as the very same object.
        client.AddInProperties.Status = UserStatus.Busy
        Assert.That(client.AddInProperties.UserTile, [Is].SameAs(tile))
    End Sub

    <Test()>
    Public Sub MoodSetsPictureAndPersonalMessage()
        Start("EnableCurrentMood", "True", "CmoodSadDP", "True", "CmoodSadPSM", "True", "CmoodSadPSMtext", "feeling blue")
        ' The ":(" in the sent text selects the Sad mood.
        client.Send("oh no :(")
        Assert.That(client.AddInProperties.UserTile.Size, [Is].EqualTo(New Drawing.Size(96, 96)))
        ' This replaces "coding", the personal message set in StartFrom.
        Assert.That(client.LocalUser.PersonalStatusMessage, [Is].EqualTo("feeling blue"))
    End Sub
End Class
