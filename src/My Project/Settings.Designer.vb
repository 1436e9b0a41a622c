Option Strict On
Option Explicit On

Namespace My

    'The default station choices cb1 to cb29 that Station Options (Form1) stores and Radio reads.
    <Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute()> _
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings()), MySettings)

#Region "My.Settings Auto-Save Functionality"
#If _MyType = "WindowsForms" Then
        Private Shared addedHandler As Boolean

        Private Shared addedHandlerLockObject As New Object

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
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
         Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property cb1() As Boolean
            Get
                Return CType(Me("cb1"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("cb1") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property cb2() As Boolean
            Get
                Return CType(Me("cb2"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("cb2") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property cb3() As Boolean
            Get
                Return CType(Me("cb3"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("cb3") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property cb4() As Boolean
            Get
                Return CType(Me("cb4"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("cb4") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property cb5() As Boolean
            Get
                Return CType(Me("cb5"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("cb5") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property cb6() As Boolean
            Get
                Return CType(Me("cb6"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("cb6") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property cb7() As Boolean
            Get
                Return CType(Me("cb7"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("cb7") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property cb8() As Boolean
            Get
                Return CType(Me("cb8"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("cb8") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property cb9() As Boolean
            Get
                Return CType(Me("cb9"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("cb9") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property cb10() As Boolean
            Get
                Return CType(Me("cb10"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("cb10") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property cb11() As Boolean
            Get
                Return CType(Me("cb11"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("cb11") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property cb12() As Boolean
            Get
                Return CType(Me("cb12"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("cb12") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property cb13() As Boolean
            Get
                Return CType(Me("cb13"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("cb13") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property cb14() As Boolean
            Get
                Return CType(Me("cb14"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("cb14") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property cb15() As Boolean
            Get
                Return CType(Me("cb15"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("cb15") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property cb16() As Boolean
            Get
                Return CType(Me("cb16"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("cb16") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property cb17() As Boolean
            Get
                Return CType(Me("cb17"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("cb17") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property cb18() As Boolean
            Get
                Return CType(Me("cb18"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("cb18") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property cb19() As Boolean
            Get
                Return CType(Me("cb19"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("cb19") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property cb20() As Boolean
            Get
                Return CType(Me("cb20"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("cb20") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property cb21() As Boolean
            Get
                Return CType(Me("cb21"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("cb21") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property cb22() As Boolean
            Get
                Return CType(Me("cb22"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("cb22") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property cb23() As Boolean
            Get
                Return CType(Me("cb23"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("cb23") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property cb24() As Boolean
            Get
                Return CType(Me("cb24"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("cb24") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property cb25() As Boolean
            Get
                Return CType(Me("cb25"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("cb25") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property cb26() As Boolean
            Get
                Return CType(Me("cb26"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("cb26") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property cb27() As Boolean
            Get
                Return CType(Me("cb27"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("cb27") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property cb28() As Boolean
            Get
                Return CType(Me("cb28"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("cb28") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property cb29() As Boolean
            Get
                Return CType(Me("cb29"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("cb29") = value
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
        Friend ReadOnly Property Settings() As Global.Radio_App.My.MySettings
            Get
                Return Global.Radio_App.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
