Namespace My

    <Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Editors.SettingsDesigner.SettingsSingleFileGenerator", "11.0.0.0"), _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings()), MySettings)

#Region "My.Settings Auto-Save Functionality"
#If _MyType = "WindowsForms" Then
        Private Shared addedHandler As Boolean

        Private Shared addedHandlerLockObject As New Object

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
        Private Shared Sub AutoSaveSettings(ByVal sender As Global.System.Object, ByVal e As Global.System.EventArgs)
            If My.Application.SaveMySettingsOnExit Then
                My.Settings.Save()
            End If
        End Sub
#End If
#End Region

        Public Shared ReadOnly Property [Default]() As MySettings
            Get

#If _MyType = "WindowsForms" Then
                If Not addedHandler Then
                    SyncLock addedHandlerLockObject
                        If Not addedHandler Then
                            AddHandler My.Application.Shutdown, AddressOf AutoSaveSettings
                            addedHandler = True
                        End If
                    End SyncLock
                End If
#End If
                Return defaultInstance
            End Get
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("0")> _
        Public Property Highscore_SSP() As Integer
            Get
                Return CType(Me("Highscore_SSP"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("Highscore_SSP") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("0")> _
        Public Property PreviousScore_SSP() As Integer
            Get
                Return CType(Me("PreviousScore_SSP"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("PreviousScore_SSP") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("0")> _
        Public Property TotalScore_SSP() As Integer
            Get
                Return CType(Me("TotalScore_SSP"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("TotalScore_SSP") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("0")> _
        Public Property Highscore_SSPC() As Integer
            Get
                Return CType(Me("Highscore_SSPC"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("Highscore_SSPC") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("0")> _
        Public Property PreviousScore_SSPC() As Integer
            Get
                Return CType(Me("PreviousScore_SSPC"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("PreviousScore_SSPC") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("0")> _
        Public Property TotalScore_SSPC() As Integer
            Get
                Return CType(Me("TotalScore_SSPC"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("TotalScore_SSPC") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("0")> _
        Public Property P1Highscore_STPB() As Integer
            Get
                Return CType(Me("P1Highscore_STPB"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("P1Highscore_STPB") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("0")> _
        Public Property P2Highscore_STPB() As Integer
            Get
                Return CType(Me("P2Highscore_STPB"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("P2Highscore_STPB") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("0")> _
        Public Property P1PreviousScore_STPB() As Integer
            Get
                Return CType(Me("P1PreviousScore_STPB"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("P1PreviousScore_STPB") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("0")> _
        Public Property P2PreviousScore_STPB() As Integer
            Get
                Return CType(Me("P2PreviousScore_STPB"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("P2PreviousScore_STPB") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("0")> _
        Public Property P1Highscore_STPC() As Integer
            Get
                Return CType(Me("P1Highscore_STPC"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("P1Highscore_STPC") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("0")> _
        Public Property P2Highscore_STPC() As Integer
            Get
                Return CType(Me("P2Highscore_STPC"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("P2Highscore_STPC") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("0")> _
        Public Property P1PreviousScore_STPC() As Integer
            Get
                Return CType(Me("P1PreviousScore_STPC"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("P1PreviousScore_STPC") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("0")> _
        Public Property P2PreviousScore_STPC() As Integer
            Get
                Return CType(Me("P2PreviousScore_STPC"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("P2PreviousScore_STPC") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("0")> _
        Public Property P1Highscore_LC() As Integer
            Get
                Return CType(Me("P1Highscore_LC"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("P1Highscore_LC") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("0")> _
        Public Property P2Highscore_LC() As Integer
            Get
                Return CType(Me("P2Highscore_LC"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("P2Highscore_LC") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("0")> _
        Public Property P1PreviousScore_LC() As Integer
            Get
                Return CType(Me("P1PreviousScore_LC"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("P1PreviousScore_LC") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("0")> _
        Public Property P2PreviousScore_LC() As Integer
            Get
                Return CType(Me("P2PreviousScore_LC"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("P2PreviousScore_LC") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("0")> _
        Public Property COOPHighscore_STPC() As Integer
            Get
                Return CType(Me("COOPHighscore_STPC"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("COOPHighscore_STPC") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("0")> _
        Public Property COOPreviousScore_STPC() As Integer
            Get
                Return CType(Me("COOPreviousScore_STPC"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("COOPreviousScore_STPC") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property Name_SSP() As String
            Get
                Return CType(Me("Name_SSP"), String)
            End Get
            Set(ByVal value As String)
                Me("Name_SSP") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property Name_SSPC() As String
            Get
                Return CType(Me("Name_SSPC"), String)
            End Get
            Set(ByVal value As String)
                Me("Name_SSPC") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property DateLastPlayed_SSP() As String
            Get
                Return CType(Me("DateLastPlayed_SSP"), String)
            End Get
            Set(ByVal value As String)
                Me("DateLastPlayed_SSP") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property DateLastPlayed_SSPC() As String
            Get
                Return CType(Me("DateLastPlayed_SSPC"), String)
            End Get
            Set(ByVal value As String)
                Me("DateLastPlayed_SSPC") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property DateLastPlayed_STPB() As String
            Get
                Return CType(Me("DateLastPlayed_STPB"), String)
            End Get
            Set(ByVal value As String)
                Me("DateLastPlayed_STPB") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property DateLastPlayed_STPC() As String
            Get
                Return CType(Me("DateLastPlayed_STPC"), String)
            End Get
            Set(ByVal value As String)
                Me("DateLastPlayed_STPC") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property DateLastPlayed_LC() As String
            Get
                Return CType(Me("DateLastPlayed_LC"), String)
            End Get
            Set(ByVal value As String)
                Me("DateLastPlayed_LC") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property DateLastPlayed_SpaceInvadeX() As String
            Get
                Return CType(Me("DateLastPlayed_SpaceInvadeX"), String)
            End Get
            Set(ByVal value As String)
                Me("DateLastPlayed_SpaceInvadeX") = value
            End Set
        End Property
    End Class
End Namespace

Namespace My

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute()> _
    Friend Module MySettingsProperty

        <Global.System.ComponentModel.Design.HelpKeywordAttribute("My.Settings")> _
        Friend ReadOnly Property Settings() As Global.TheBigGame.My.MySettings
            Get
                Return Global.TheBigGame.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
