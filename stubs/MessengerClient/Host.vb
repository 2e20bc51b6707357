' Stand-in for the Messenger chat client program. It loads an add-in as the client does, then
' reads typed lines: a plain line is a message the local user sends to the one contact, and a
' line starting with "/" is something the client or the contact does (see Run).

Module Host
    Private client As MessengerClient
    Private stateFile As String

    <STAThread()>
    Function Main(ByVal args() As String) As Integer
        If args.Length <> 1 Then
            Console.Error.WriteLine("usage: mono MessengerClient.exe PATH/AddIn.dll")
            Return 2
        End If
        Application.SetUnhandledExceptionMode(UnhandledExceptionMode.CatchException)
        AddHandler Application.ThreadException, Sub(sender, e) Console.WriteLine("error: " & e.Exception.ToString)
        client = New MessengerClient(New User With {.Email = "me@example.com", .FriendlyName = "Sam"},
                                     New User With {.Email = "friend@example.com", .FriendlyName = "Alex"})
        ' The client keeps each user's add-in state between runs.
        stateFile = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData), "MessengerClient", client.LocalUser.Email & ".state")
        If File.Exists(stateFile) Then
            client.SavedState = File.ReadAllText(stateFile)
        End If
        Console.WriteLine("Signed in as " & client.LocalUser.FriendlyName & " (" & client.LocalUser.Email & "), talking to " & client.Contact.FriendlyName & " (" & client.Contact.Email & "); saved state in " & stateFile)

        ' The add-in's own libraries are found in its folder.
        Dim addInFolder As String = Path.GetDirectoryName(Path.GetFullPath(args(0)))
        AddHandler AppDomain.CurrentDomain.AssemblyResolve, Function(sender, e)
                                                                Dim library As String = Path.Combine(addInFolder, New AssemblyName(e.Name).Name & ".dll")
                                                                Return If(File.Exists(library), Assembly.LoadFrom(library), Nothing)
                                                            End Function
        Dim addInType As Type = Assembly.LoadFrom(args(0)).GetTypes().First(Function(t) GetType(IMessengerAddIn).IsAssignableFrom(t) AndAlso Not t.IsAbstract)
        Try
            Dim addIn As IMessengerAddIn = CType(Activator.CreateInstance(addInType), IMessengerAddIn)
            addIn.Initialize(client)
        Catch ex As Exception
            Console.WriteLine("error: " & ex.ToString)
        End Try
        With client.AddInProperties
            Console.WriteLine("Loaded add-in: " & .FriendlyName & " - " & .Description & " by " & .Creator & " (" & If(.Url Is Nothing, "", .Url.ToString) & ")")
        End With

        ' Forms run on this thread; typed lines are handed over to it.
        Dim ui As New Control
        Dim handle As IntPtr = ui.Handle
        Dim reader As New Thread(Sub()
                                     Dim line As String = Console.ReadLine()
                                     Do Until line Is Nothing OrElse line = "/quit"
                                         Dim typed As String = line
                                         ui.Invoke(New MethodInvoker(Sub() Run(typed)))
                                         line = Console.ReadLine()
                                     Loop
                                     ui.Invoke(New MethodInvoker(AddressOf SignOut))
                                 End Sub)
        reader.IsBackground = True
        reader.Start()
        Application.Run()
        Return 0
    End Function

    Private Sub Run(ByVal line As String)
        ' A typed \n stands for a line break in a message, as the add-in writes it.
        line = line.Replace("\n", vbNewLine)
        Try
            If line.StartsWith("/in ") Then
                client.Receive(line.Substring(4))
            ElseIf line.StartsWith("/status ") Then
                client.AddInProperties.Status = ParseStatus(line.Substring(8))
            ElseIf line.StartsWith("/contact ") Then
                client.ChangeStatus(client.Contact, ParseStatus(line.Substring(9)))
            ElseIf line = "/options" Then
                client.ShowOptions()
            ElseIf line.StartsWith("/") Then
                Console.WriteLine("host actions: /in TEXT, /status STATUS, /contact STATUS, /options, /quit; STATUS is one of " & String.Join(", ", [Enum].GetNames(GetType(UserStatus))))
            Else
                client.Send(line)
            End If
        Catch ex As Exception
            Console.WriteLine("error: " & ex.ToString)
        End Try
    End Sub

    Private Function ParseStatus(ByVal text As String) As UserStatus
        Return CType([Enum].Parse(GetType(UserStatus), text.Trim(), True), UserStatus)
    End Function

    Private Sub SignOut()
        Try
            client.SignOut()
        Catch ex As Exception
            Console.WriteLine("error: " & ex.ToString)
        End Try
        If client.SavedState IsNot Nothing Then
            Directory.CreateDirectory(Path.GetDirectoryName(stateFile))
            File.WriteAllText(stateFile, client.SavedState)
        End If
        Console.WriteLine("Signed out")
        Application.Exit()
    End Sub
End Module
