Option Strict On
Option Explicit On

Namespace My

    <Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Editors.SettingsDesigner.SettingsSingleFileGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings()),MySettings)

#Region "My.Settings Auto-Save Functionality"
#If _MyType = "WindowsForms" Then
        Private Shared addedHandler As Boolean

        Private Shared addedHandlerLockObject As New Object

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
        Private Shared Sub AutoSaveSettings(sender As Global.System.Object, e As Global.System.EventArgs)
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

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("C:\xHelpMarkup Projects")>  _
        Public Property ProjectBaseFolder() As Global.System.String
            Get
                Return CType(Me("ProjectBaseFolder"),Global.System.String)
            End Get
            Set
                Me("ProjectBaseFolder") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("MyHelpProject")>  _
        Public Property ProjectName() As Global.System.String
            Get
                Return CType(Me("ProjectName"),Global.System.String)
            End Get
            Set
                Me("ProjectName") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Information")>  _
        Public Property ApplicationLogLevel() As Global.System.String
            Get
                Return CType(Me("ApplicationLogLevel"),Global.System.String)
            End Get
            Set
                Me("ApplicationLogLevel") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property XmlSchemaFile() As Global.System.String
            Get
                Return CType(Me("XmlSchemaFile"),Global.System.String)
            End Get
            Set
                Me("XmlSchemaFile") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property TemplateBaseFolder() As Global.System.String
            Get
                Return CType(Me("TemplateBaseFolder"),Global.System.String)
            End Get
            Set
                Me("TemplateBaseFolder") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property CompilerFileName() As Global.System.String
            Get
                Return CType(Me("CompilerFileName"),Global.System.String)
            End Get
            Set
                Me("CompilerFileName") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property CheckInternetConnectionAtStart() As Global.System.Boolean
            Get
                Return CType(Me("CheckInternetConnectionAtStart"),Global.System.Boolean)
            End Get
            Set
                Me("CheckInternetConnectionAtStart") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property ShowTaskPaneMainAtStart() As Global.System.Boolean
            Get
                Return CType(Me("ShowTaskPaneMainAtStart"),Global.System.Boolean)
            End Get
            Set
                Me("ShowTaskPaneMainAtStart") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property ListEnvironmentVariables() As Global.System.Boolean
            Get
                Return CType(Me("ListEnvironmentVariables"),Global.System.Boolean)
            End Get
            Set
                Me("ListEnvironmentVariables") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property ExtendedUser() As Global.System.Boolean
            Get
                Return CType(Me("ExtendedUser"),Global.System.Boolean)
            End Get
            Set
                Me("ExtendedUser") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property ShowWelcomeDialog() As Global.System.Boolean
            Get
                Return CType(Me("ShowWelcomeDialog"),Global.System.Boolean)
            End Get
            Set
                Me("ShowWelcomeDialog") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("800, 600")>  _
        Public Property MainFormSize() As Global.System.Drawing.Size
            Get
                Return CType(Me("MainFormSize"),Global.System.Drawing.Size)
            End Get
            Set
                Me("MainFormSize") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("50, 50")>  _
        Public Property MainFormLocation() As Global.System.Drawing.Point
            Get
                Return CType(Me("MainFormLocation"),Global.System.Drawing.Point)
            End Get
            Set
                Me("MainFormLocation") = value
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
        Friend ReadOnly Property Settings() As Global.xHelpMarkup.My.MySettings
            Get
                Return Global.xHelpMarkup.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
