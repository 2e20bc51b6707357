Option Strict On
Option Explicit On


Namespace My

    <Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Editors.SettingsDesigner.SettingsSingleFileGenerator", "9.0.0.0"),  _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase
        
        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings), MySettings)
        
        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                Return defaultInstance
            End Get
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property AlertOnContactOffline() As Boolean
            Get
                Return CType(Me("AlertOnContactOffline"),Boolean)
            End Get
            Set
                Me("AlertOnContactOffline") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("{1} ({0}) went offline")>  _
        Public Property AlertText() As String
            Get
                Return CType(Me("AlertText"),String)
            End Get
            Set
                Me("AlertText") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("msntoast")>  _
        Public Property AlertType() As String
            Get
                Return CType(Me("AlertType"),String)
            End Get
            Set
                Me("AlertType") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("I am away from my computer at the moment. I will reply when I get back.")>  _
        Public Property AwayMessage() As String
            Get
                Return CType(Me("AwayMessage"),String)
            End Get
            Set
                Me("AwayMessage") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Away")>  _
        Public Property AwayMessageStatus() As Global.Microsoft.Messenger.UserStatus
            Get
                Return CType(Me("AwayMessageStatus"),Global.Microsoft.Messenger.UserStatus)
            End Get
            Set
                Me("AwayMessageStatus") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property CmoodHappyDP() As Boolean
            Get
                Return CType(Me("CmoodHappyDP"),Boolean)
            End Get
            Set
                Me("CmoodHappyDP") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property CmoodHappyPSM() As Boolean
            Get
                Return CType(Me("CmoodHappyPSM"),Boolean)
            End Get
            Set
                Me("CmoodHappyPSM") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property CmoodHappyPSMtext() As String
            Get
                Return CType(Me("CmoodHappyPSMtext"),String)
            End Get
            Set
                Me("CmoodHappyPSMtext") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property CmoodSadDP() As Boolean
            Get
                Return CType(Me("CmoodSadDP"),Boolean)
            End Get
            Set
                Me("CmoodSadDP") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property CmoodSadPSM() As Boolean
            Get
                Return CType(Me("CmoodSadPSM"),Boolean)
            End Get
            Set
                Me("CmoodSadPSM") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property CmoodSadPSMtext() As String
            Get
                Return CType(Me("CmoodSadPSMtext"),String)
            End Get
            Set
                Me("CmoodSadPSMtext") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property CmoodAngryDP() As Boolean
            Get
                Return CType(Me("CmoodAngryDP"),Boolean)
            End Get
            Set
                Me("CmoodAngryDP") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property CmoodAngryPSM() As Boolean
            Get
                Return CType(Me("CmoodAngryPSM"),Boolean)
            End Get
            Set
                Me("CmoodAngryPSM") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property CmoodAngryPSMtext() As String
            Get
                Return CType(Me("CmoodAngryPSMtext"),String)
            End Get
            Set
                Me("CmoodAngryPSMtext") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property CmoodConfusedDP() As Boolean
            Get
                Return CType(Me("CmoodConfusedDP"),Boolean)
            End Get
            Set
                Me("CmoodConfusedDP") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property CmoodConfusedPSM() As Boolean
            Get
                Return CType(Me("CmoodConfusedPSM"),Boolean)
            End Get
            Set
                Me("CmoodConfusedPSM") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property CmoodConfusedPSMtext() As String
            Get
                Return CType(Me("CmoodConfusedPSMtext"),String)
            End Get
            Set
                Me("CmoodConfusedPSMtext") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property EnableAutoResponder() As Boolean
            Get
                Return CType(Me("EnableAutoResponder"),Boolean)
            End Get
            Set
                Me("EnableAutoResponder") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property EnableAwayMessage() As Boolean
            Get
                Return CType(Me("EnableAwayMessage"),Boolean)
            End Get
            Set
                Me("EnableAwayMessage") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property EnableAwayMessageAlert() As Boolean
            Get
                Return CType(Me("EnableAwayMessageAlert"),Boolean)
            End Get
            Set
                Me("EnableAwayMessageAlert") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property EnableByeMessage() As Boolean
            Get
                Return CType(Me("EnableByeMessage"),Boolean)
            End Get
            Set
                Me("EnableByeMessage") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property EnableCommands() As Boolean
            Get
                Return CType(Me("EnableCommands"),Boolean)
            End Get
            Set
                Me("EnableCommands") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property EnableCurrentMood() As Boolean
            Get
                Return CType(Me("EnableCurrentMood"),Boolean)
            End Get
            Set
                Me("EnableCurrentMood") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property EnableLastSaid() As Boolean
            Get
                Return CType(Me("EnableLastSaid"),Boolean)
            End Get
            Set
                Me("EnableLastSaid") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property EnableRepeat() As Boolean
            Get
                Return CType(Me("EnableRepeat"),Boolean)
            End Get
            Set
                Me("EnableRepeat") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property EnableStatusDP() As Boolean
            Get
                Return CType(Me("EnableStatusDP"),Boolean)
            End Get
            Set
                Me("EnableStatusDP") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property EnableTags() As Boolean
            Get
                Return CType(Me("EnableTags"),Boolean)
            End Get
            Set
                Me("EnableTags") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property EnableWordFilter() As Boolean
            Get
                Return CType(Me("EnableWordFilter"),Boolean)
            End Get
            Set
                Me("EnableWordFilter") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property IgnoreUnknownCommands() As Boolean
            Get
                Return CType(Me("IgnoreUnknownCommands"),Boolean)
            End Get
            Set
                Me("IgnoreUnknownCommands") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ResponceInAutoResponder() As String
            Get
                Return CType(Me("ResponceInAutoResponder"),String)
            End Get
            Set
                Me("ResponceInAutoResponder") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property ShowOnLoad() As Boolean
            Get
                Return CType(Me("ShowOnLoad"),Boolean)
            End Get
            Set
                Me("ShowOnLoad") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property statusdpOnline() As Boolean
            Get
                Return CType(Me("statusdpOnline"),Boolean)
            End Get
            Set
                Me("statusdpOnline") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property statusdpAway() As Boolean
            Get
                Return CType(Me("statusdpAway"),Boolean)
            End Get
            Set
                Me("statusdpAway") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property statusdpBrb() As Boolean
            Get
                Return CType(Me("statusdpBrb"),Boolean)
            End Get
            Set
                Me("statusdpBrb") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property statusdpBusy() As Boolean
            Get
                Return CType(Me("statusdpBusy"),Boolean)
            End Get
            Set
                Me("statusdpBusy") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property statusdpLunch() As Boolean
            Get
                Return CType(Me("statusdpLunch"),Boolean)
            End Get
            Set
                Me("statusdpLunch") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property statusdpPhone() As Boolean
            Get
                Return CType(Me("statusdpPhone"),Boolean)
            End Get
            Set
                Me("statusdpPhone") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property WordsInWordFilter() As String
            Get
                Return CType(Me("WordsInWordFilter"),String)
            End Get
            Set
                Me("WordsInWordFilter") = value
            End Set
        End Property
    End Class
End Namespace

Namespace My
    
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute(),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute()>  _
    Friend Module MySettingsProperty
        
        <Global.System.ComponentModel.Design.HelpKeywordAttribute("My.Settings")>  _
        Friend ReadOnly Property Settings() As Global.My.MySettings
            Get
                Return Global.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
