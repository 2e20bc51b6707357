' Stand-in for the Messenger chat client's add-in API (namespace Microsoft.Messenger): only the
' members that the add-in calls, doing the client's work for the local user and one contact.
' The members under "The client's own side" are what the client program (Host.vb) and the tests
' use to act as the user and the contact; the add-in does not call them.
Namespace Microsoft.Messenger

    Public Interface IMessengerAddIn
        Sub Initialize(ByVal messenger As MessengerClient)
    End Interface

    Public Enum UserStatus
        Online
        Offline
        Away
        BeRightBack
        Busy
        Idle
        OnThePhone
        OutToLunch
    End Enum

    Public Class User
        Public Property Email As String
        Public Property FriendlyName As String
        Public Property PersonalStatusMessage As String = ""
        Public Property Status As UserStatus = UserStatus.Online
    End Class

    Public Class StatusChangedEventArgs
        Inherits EventArgs
        Public Sub New(ByVal user As User)
            Me.User = user
        End Sub
        Public ReadOnly Property User As User
    End Class

    Public Class IncomingTextMessageEventArgs
        Inherits EventArgs
        Public Sub New(ByVal userFrom As User, ByVal textMessage As String)
            Me.UserFrom = userFrom
            Me.TextMessage = textMessage
        End Sub
        Public ReadOnly Property UserFrom As User
        Public ReadOnly Property TextMessage As String
    End Class

    ''' <summary>
    ''' Setting Cancel keeps the typed message from being delivered.
    ''' </summary>
    Public Class OutgoingTextMessageEventArgs
        Inherits System.ComponentModel.CancelEventArgs
        Public Sub New(ByVal userTo As User, ByVal textMessage As String)
            Me.UserTo = userTo
            Me.TextMessage = textMessage
        End Sub
        Public ReadOnly Property UserTo As User
        Public ReadOnly Property TextMessage As String
    End Class

    Public Class AddInProperties
        Private ReadOnly client As MessengerClient
        Private tile As Image

        Friend Sub New(ByVal client As MessengerClient)
            Me.client = client
        End Sub

        Public Property Creator As String
        Public Property Description As String
        Public Property FriendlyName As String
        Public Property Url As Uri

        ''' <summary>
        ''' The local user's display picture.
        ''' </summary>
        Public Property UserTile As Image
            Get
                Return tile
            End Get
            Set(ByVal value As Image)
                tile = value
                If value Is Nothing Then
                    client.Print(client.LocalUser.Email & " display picture: none")
                Else
                    client.Print(client.LocalUser.Email & " display picture: " & value.Width & " x " & value.Height)
                End If
            End Set
        End Property

        Public Property Status As UserStatus
            Get
                Return client.LocalUser.Status
            End Get
            Set(ByVal value As UserStatus)
                client.ChangeStatus(client.LocalUser, value)
            End Set
        End Property

        Public Property PersonalStatusMessage As String
            Get
                Return client.LocalUser.PersonalStatusMessage
            End Get
            Set(ByVal value As String)
                client.LocalUser.PersonalStatusMessage = value
                client.Print(client.LocalUser.Email & " personal message: " & value)
            End Set
        End Property
    End Class

    Public Class MessengerClient
        Public Event StatusChanged As EventHandler(Of StatusChangedEventArgs)
        Public Event IncomingTextMessage As EventHandler(Of IncomingTextMessageEventArgs)
        Public Event OutgoingTextMessage As EventHandler(Of OutgoingTextMessageEventArgs)
        Public Event ShowOptionsDialog As EventHandler
        Public Event Shutdown As EventHandler

        Public Sub New(ByVal localUser As User, ByVal contact As User)
            Me.LocalUser = localUser
            Me.Contact = contact
            AddInProperties = New AddInProperties(Me)
        End Sub

        ''' <summary>
        ''' The add-in's own text, kept by the client for the signed-in user between runs.
        ''' </summary>
        Public Property SavedState As String
        Public ReadOnly Property AddInProperties As AddInProperties
        Public ReadOnly Property LocalUser As User

        Public Sub SendTextMessage(ByVal text As String, ByVal user As User)
            Print(LocalUser.Email & " -> " & user.Email & ": " & text)
        End Sub

        Public Sub SendActionMessage(ByVal text As String, ByVal user As User)
            Print(LocalUser.Email & " -> " & user.Email & " (action): " & text)
        End Sub

        '--- The client's own side ---

        Public ReadOnly Property Contact As User
        ''' <summary>
        ''' Where the client shows what happens: delivered messages and changes of status, personal
        ''' message and display picture.
        ''' </summary>
        Public Property Output As TextWriter = Console.Out

        ''' <summary>
        ''' The local user types a message to the contact.
        ''' </summary>
        Public Sub Send(ByVal text As String)
            Dim e As New OutgoingTextMessageEventArgs(Contact, text)
            RaiseEvent OutgoingTextMessage(Me, e)
            If Not e.Cancel Then
                SendTextMessage(text, Contact)
            End If
        End Sub

        ''' <summary>
        ''' The contact sends a message to the local user.
        ''' </summary>
        Public Sub Receive(ByVal text As String)
            Print(Contact.Email & " -> " & LocalUser.Email & ": " & text)
            RaiseEvent IncomingTextMessage(Me, New IncomingTextMessageEventArgs(Contact, text))
        End Sub

        Public Sub ChangeStatus(ByVal user As User, ByVal status As UserStatus)
            user.Status = status
            Print(user.Email & " status: " & status.ToString)
            RaiseEvent StatusChanged(Me, New StatusChangedEventArgs(user))
        End Sub

        ''' <summary>
        ''' The add-in's options button in the client's settings.
        ''' </summary>
        Public Sub ShowOptions()
            RaiseEvent ShowOptionsDialog(Me, EventArgs.Empty)
        End Sub

        Public Sub SignOut()
            RaiseEvent Shutdown(Me, EventArgs.Empty)
        End Sub

        Friend Sub Print(ByVal line As String)
            Output.WriteLine(line)
        End Sub
    End Class
End Namespace
