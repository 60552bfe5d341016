Option Strict On
Option Explicit On

Namespace My

    <Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Editors.SettingsDesigner.SettingsSingleFileGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings()), MySettings)

#Region "My.Settings Auto-Save Functionality"
        Private Shared addedHandler As Boolean

        Private Shared addedHandlerLockObject As New Object

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
        Private Shared Sub AutoSaveSettings(sender As Global.System.Object, e As Global.System.EventArgs)
            If My.Application.SaveMySettingsOnExit Then
                My.Settings.Save()
            End If
        End Sub
#End Region

        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                If Not addedHandler Then
                    SyncLock addedHandlerLockObject
                        If Not addedHandler Then
                            AddHandler My.Application.Shutdown, AddressOf AutoSaveSettings
                            addedHandler = True
                        End If
                    End SyncLock
                End If
                Return defaultInstance
            End Get
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute(""),  _
         Global.System.Diagnostics.DebuggerHiddenAttribute()> _
        Public Property accConnectionString() As String
            Get
                Return CType(Me("accConnectionString"), String)
            End Get
            Set
                Me("accConnectionString") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute(""),  _
         Global.System.Diagnostics.DebuggerHiddenAttribute()> _
        Public Property sqlCnnString() As String
            Get
                Return CType(Me("sqlCnnString"), String)
            End Get
            Set
                Me("sqlCnnString") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("False"),  _
         Global.System.Diagnostics.DebuggerHiddenAttribute()> _
        Public Property Authorized() As Boolean
            Get
                Return CType(Me("Authorized"), Boolean)
            End Get
            Set
                Me("Authorized") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("0"),  _
         Global.System.Diagnostics.DebuggerHiddenAttribute()> _
        Public Property UnconnectLogTimes() As Integer
            Get
                Return CType(Me("UnconnectLogTimes"), Integer)
            End Get
            Set
                Me("UnconnectLogTimes") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("True"),  _
         Global.System.Diagnostics.DebuggerHiddenAttribute()> _
        Public Property FirstUse() As Boolean
            Get
                Return CType(Me("FirstUse"), Boolean)
            End Get
            Set
                Me("FirstUse") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Diagnostics.DebuggerHiddenAttribute()> _
        Public Property JFEDate() As Date
            Get
                Return CType(Me("JFEDate"), Date)
            End Get
            Set
                Me("JFEDate") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("0"),  _
         Global.System.Diagnostics.DebuggerHiddenAttribute()> _
        Public Property NotesVersion() As Integer
            Get
                Return CType(Me("NotesVersion"), Integer)
            End Get
            Set
                Me("NotesVersion") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute(""),  _
         Global.System.Diagnostics.DebuggerHiddenAttribute()> _
        Public Property Notes() As String
            Get
                Return CType(Me("Notes"), String)
            End Get
            Set
                Me("Notes") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("0"),  _
         Global.System.Diagnostics.DebuggerHiddenAttribute()> _
        Public Property version() As Long
            Get
                Return CType(Me("version"), Long)
            End Get
            Set
                Me("version") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute(""),  _
         Global.System.Diagnostics.DebuggerHiddenAttribute()> _
        Public Property HDID() As String
            Get
                Return CType(Me("HDID"), String)
            End Get
            Set
                Me("HDID") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("<?xml version=""1.0"" encoding=""utf-16""?>"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"<ArrayOfString xmlns:xsi=""http://www.w3.org/2001/XMLSchema-instance"" xmlns:xsd=""http://www.w3.org/2001/XMLSchema"" />"),  _
         Global.System.Diagnostics.DebuggerHiddenAttribute()> _
        Public Property UsedAccFile() As Global.System.Collections.Specialized.StringCollection
            Get
                Return CType(Me("UsedAccFile"), Global.System.Collections.Specialized.StringCollection)
            End Get
            Set
                Me("UsedAccFile") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("http://localhost:8080/update/version.txt"),  _
         Global.System.Diagnostics.DebuggerHiddenAttribute()> _
        Public Property UpdateUrl() As String
            Get
                Return CType(Me("UpdateUrl"), String)
            End Get
            Set
                Me("UpdateUrl") = value
            End Set
        End Property
    End Class

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute()> _
    Friend Module MySettingsProperty

        <Global.System.ComponentModel.Design.HelpKeywordAttribute("My.Settings")> _
        Friend ReadOnly Property Settings() As Global.garlatec.My.MySettings
            Get
                Return Global.garlatec.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
