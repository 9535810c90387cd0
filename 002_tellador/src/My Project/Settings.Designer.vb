Option Strict On
Option Explicit On

Namespace My

    <Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Editors.SettingsDesigner.SettingsSingleFileGenerator", "9.0.0.0"),  _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings), MySettings)

#Region "My.Settings Auto-Save Functionality"
        Private Shared addedHandler As Boolean

        Private Shared addedHandlerLockObject As New Object

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
        Private Shared Sub AutoSaveSettings(ByVal sender As Global.System.Object, ByVal e As Global.System.EventArgs)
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
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property adraxUsrDBDir() As String
            Get
                Return CType(Me("adraxUsrDBDir"), String)
            End Get
            Set
                Me("adraxUsrDBDir") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("adraxusr.mdb")>  _
        Public Property adraxUsrDBName() As String
            Get
                Return CType(Me("adraxUsrDBName"), String)
            End Get
            Set
                Me("adraxUsrDBName") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property garriMexDbDir() As String
            Get
                Return CType(Me("garriMexDbDir"), String)
            End Get
            Set
                Me("garriMexDbDir") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property HerstellerNr() As String
            Get
                Return CType(Me("HerstellerNr"), String)
            End Get
            Set
                Me("HerstellerNr") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property PrintOrgModel() As String
            Get
                Return CType(Me("PrintOrgModel"), String)
            End Get
            Set
                Me("PrintOrgModel") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property PrintRegisterNr() As String
            Get
                Return CType(Me("PrintRegisterNr"), String)
            End Get
            Set
                Me("PrintRegisterNr") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property PrintAdrIdCheck() As String
            Get
                Return CType(Me("PrintAdrIdCheck"), String)
            End Get
            Set
                Me("PrintAdrIdCheck") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property PrintNameCheck() As String
            Get
                Return CType(Me("PrintNameCheck"), String)
            End Get
            Set
                Me("PrintNameCheck") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property SortVorderseitenDescCheck() As String
            Get
                Return CType(Me("SortVorderseitenDescCheck"), String)
            End Get
            Set
                Me("SortVorderseitenDescCheck") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property PrintDuplexCheck() As String
            Get
                Return CType(Me("PrintDuplexCheck"), String)
            End Get
            Set
                Me("PrintDuplexCheck") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property PrintFootTimestampCheck() As String
            Get
                Return CType(Me("PrintFootTimestampCheck"), String)
            End Get
            Set
                Me("PrintFootTimestampCheck") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property PrintFootFontCheck() As String
            Get
                Return CType(Me("PrintFootFontCheck"), String)
            End Get
            Set
                Me("PrintFootFontCheck") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("-1")>  _
        Public Property DuplexModus() As String
            Get
                Return CType(Me("DuplexModus"), String)
            End Get
            Set
                Me("DuplexModus") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property PrintFootDateOnly() As String
            Get
                Return CType(Me("PrintFootDateOnly"), String)
            End Get
            Set
                Me("PrintFootDateOnly") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property PrintFootDateTime() As String
            Get
                Return CType(Me("PrintFootDateTime"), String)
            End Get
            Set
                Me("PrintFootDateTime") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("Arial, 8pt")>  _
        Public Property Font() As Global.System.Drawing.Font
            Get
                Return CType(Me("Font"), Global.System.Drawing.Font)
            End Get
            Set
                Me("Font") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("Black")>  _
        Public Property Color() As Global.System.Drawing.Color
            Get
                Return CType(Me("Color"), Global.System.Drawing.Color)
            End Get
            Set
                Me("Color") = value
            End Set
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.ConnectionString),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=adraxusr.mdb")>  _
        Public ReadOnly Property adraxUsrConnectionString() As String
            Get
                Return CType(Me("adraxUsrConnectionString"), String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.ConnectionString),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=garrimex.mdb")>  _
        Public ReadOnly Property garriMexConnectionString() As String
            Get
                Return CType(Me("garriMexConnectionString"), String)
            End Get
        End Property
    End Class
End Namespace

Namespace My

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute(),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute()>  _
    Friend Module MySettingsProperty

        <Global.System.ComponentModel.Design.HelpKeywordAttribute("My.Settings")>  _
        Friend ReadOnly Property Settings() As Global.tellador.My.MySettings
            Get
                Return Global.tellador.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
