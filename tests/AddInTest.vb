''' <summary>
''' Drives the add-in through the stand-in client as the host does: a saved state to start from,
''' Initialize, then what the user or the contact does, and what the client shows.
''' </summary>
Public MustInherit Class AddInTest
    ' The saved state's fields, in the order SaveSettings joins them.
    Private Shared ReadOnly Fields() As String = {"AwayMessage", "EnableAwayMessage", "AwayMessageStatus", "EnableCommands", "EnableTags", "ShowOnLoad", "EnableAwayMessageAlert", "WordsInWordFilter", "EnableWordFilter", "ResponceInAutoResponder", "EnableAutoResponder", "EnableByeMessage", "EnableLastSaid", "IgnoreUnknownCommands", "AlertOnContactOffline", "AlertType", "AlertText", "EnableStatusDP", "statusdpOnline", "statusdpAway", "statusdpBrb", "statusdpBusy", "statusdpLunch", "statusdpPhone", "EnableCurrentMood", "CmoodHappyDP", "CmoodHappyPSM", "CmoodHappyPSMtext", "CmoodSadDP", "CmoodSadPSM", "CmoodSadPSMtext", "CmoodAngryDP", "CmoodAngryPSM", "CmoodAngryPSMtext", "CmoodConfusedDP", "CmoodConfusedPSM", "CmoodConfusedPSMtext"}
    ' How the client shows a message that the local user sent to the contact.
    Protected Const Sent As String = "me@example.com -> friend@example.com: "
    Protected client As MessengerClient
    Private output As StringWriter

    ''' <summary>
    ''' Signs in with a saved state that has commands and tags on and everything else off, changed
    ''' by the name and value pairs given.
    ''' </summary>
    Protected Sub Start(ByVal ParamArray settings() As String)
        Dim values() As String = {"back soon", "False", "Away", "True", "True", "False", "False", "", "False", "", "False", "False", "False", "False", "False", "msntoast", "{1} ({0}) went offline", "False", "False", "False", "False", "False", "False", "False", "False", "False", "False", "", "False", "False", "", "False", "False", "", "False", "False", ""}
        For i As Integer = 0 To settings.Length - 1 Step 2
            values(Array.IndexOf(Fields, settings(i))) = settings(i + 1)
        Next
        StartFrom(String.Join("¦", values))
    End Sub

    Protected Sub StartFrom(ByVal savedState As String)
        client = New MessengerClient(New User With {.Email = "me@example.com", .FriendlyName = "Sam", .PersonalStatusMessage = "coding"},
                                     New User With {.Email = "friend@example.com", .FriendlyName = "Alex", .PersonalStatusMessage = "at work"})
        output = New StringWriter
        client.Output = output
        client.SavedState = savedState
        Dim addIn As New MessengerFusion
        addIn.Initialize(client)
    End Sub

    ''' <summary>
    ''' A field of the state that the add-in saved at sign-out.
    ''' </summary>
    Protected Function Saved(ByVal field As String) As String
        Return client.SavedState.Split("¦"c)(Array.IndexOf(Fields, field))
    End Function

    ''' <summary>
    ''' All the client has shown since the start.
    ''' </summary>
    Protected ReadOnly Property Shown As String
        Get
            Return output.ToString
        End Get
    End Property

    Protected Function Window(Of T As Form)() As T
        Return Application.OpenForms.OfType(Of T)().Last()
    End Function

    Protected Function Find(Of T As Control)(ByVal form As Form, ByVal name As String) As T
        Return CType(form.Controls.Find(name, True)(0), T)
    End Function

    ''' <summary>
    ''' What a click or double-click by the user raises on a control: "OnClick" or "OnDoubleClick".
    ''' </summary>
    Protected Sub Raise(ByVal control As Control, ByVal method As String)
        GetType(Control).GetMethod(method, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(control, {EventArgs.Empty})
    End Sub

    <TearDown()>
    Public Sub CloseWindows()
        For Each form As Form In Application.OpenForms.Cast(Of Form)().ToList()
            form.Dispose()
        Next
    End Sub
End Class
