Option Strict On
Option Explicit On


Namespace My

    <Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Editors.SettingsDesigner.SettingsSingleFileGenerator", "10.0.0.0"), _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings), MySettings)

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

        <Global.System.Configuration.UserScopedSetting(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property username() As String
            Get
                Return CType(Me("username"), String)
            End Get
            Set(ByVal value As String)
                Me("username") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSetting(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property password() As String
            Get
                Return CType(Me("password"), String)
            End Get
            Set(ByVal value As String)
                Me("password") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSetting(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property checkbox13() As Boolean
            Get
                Return CType(Me("checkbox13"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("checkbox13") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSetting(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property checkbox19() As Boolean
            Get
                Return CType(Me("checkbox19"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("checkbox19") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSetting(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property checkbox14() As Boolean
            Get
                Return CType(Me("checkbox14"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("checkbox14") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSetting(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property checkbox15() As Boolean
            Get
                Return CType(Me("checkbox15"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("checkbox15") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSetting(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property checkbox16() As Boolean
            Get
                Return CType(Me("checkbox16"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("checkbox16") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSetting(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property checkbox17() As Boolean
            Get
                Return CType(Me("checkbox17"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("checkbox17") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSetting(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property checkbox18() As Boolean
            Get
                Return CType(Me("checkbox18"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("checkbox18") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSetting(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property checkbox20() As Boolean
            Get
                Return CType(Me("checkbox20"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("checkbox20") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSetting(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property checkbox21() As Boolean
            Get
                Return CType(Me("checkbox21"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("checkbox21") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSetting(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property checkbox22() As Boolean
            Get
                Return CType(Me("checkbox22"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("checkbox22") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSetting(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property checkbox23() As Boolean
            Get
                Return CType(Me("checkbox23"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("checkbox23") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSetting(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property checkbox24() As Boolean
            Get
                Return CType(Me("checkbox24"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("checkbox24") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSetting(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property checkbox11() As Boolean
            Get
                Return CType(Me("checkbox11"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("checkbox11") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSetting(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property checkbox12() As Boolean
            Get
                Return CType(Me("checkbox12"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("checkbox12") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSetting(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("C:\Program Files\ChromeKiosk\ChromeKiosk.exe")> _
        Public Property ZalsarixStandard() As String
            Get
                Return CType(Me("ZalsarixStandard"), String)
            End Get
            Set(ByVal value As String)
                Me("ZalsarixStandard") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSetting(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("C:\Program Files\Zalsarix Desktop Lock\Zalsarix Desktop Lock.exe")> _
        Public Property ZalsarixDesktopLock() As String
            Get
                Return CType(Me("ZalsarixDesktopLock"), String)
            End Get
            Set(ByVal value As String)
                Me("ZalsarixDesktopLock") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSetting(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property OSKYES() As Boolean
            Get
                Return CType(Me("OSKYES"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("OSKYES") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSetting(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("Enable Zalsarix Standard Auto Start")> _
        Public Property ZalsarixStandardButtonConfig() As String
            Get
                Return CType(Me("ZalsarixStandardButtonConfig"), String)
            End Get
            Set(ByVal value As String)
                Me("ZalsarixStandardButtonConfig") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSetting(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("Enable Zalsarix Desktop Lock Auto Start")> _
        Public Property ZalsarixDesktopLockButtonConfig() As String
            Get
                Return CType(Me("ZalsarixDesktopLockButtonConfig"), String)
            End Get
            Set(ByVal value As String)
                Me("ZalsarixDesktopLockButtonConfig") = value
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
        Friend ReadOnly Property Settings() As Global.DrariLix.My.MySettings
            Get
                Return Global.DrariLix.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
