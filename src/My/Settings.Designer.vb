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
         Global.System.Configuration.DefaultSettingValueAttribute("100, 100")> _
        Public Property savedWindowLocation() As Global.System.Drawing.Point
            Get
                Return CType(Me("savedWindowLocation"), Global.System.Drawing.Point)
            End Get
            Set(ByVal value As Global.System.Drawing.Point)
                Me("savedWindowLocation") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSetting(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property savedTooltips() As Boolean
            Get
                Return CType(Me("savedTooltips"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("savedTooltips") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSetting(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("0")> _
        Public Property savedTireType() As Integer
            Get
                Return CType(Me("savedTireType"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("savedTireType") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSetting(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("0")> _
        Public Property savedTireWidth() As Integer
            Get
                Return CType(Me("savedTireWidth"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("savedTireWidth") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSetting(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("0")> _
        Public Property savedTireAspect() As Integer
            Get
                Return CType(Me("savedTireAspect"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("savedTireAspect") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSetting(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("0")> _
        Public Property savedTireConstruction() As Integer
            Get
                Return CType(Me("savedTireConstruction"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("savedTireConstruction") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSetting(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("0")> _
        Public Property savedRimDiameter() As Integer
            Get
                Return CType(Me("savedRimDiameter"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("savedRimDiameter") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSetting(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("0")> _
        Public Property savedTireLoad() As Integer
            Get
                Return CType(Me("savedTireLoad"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("savedTireLoad") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSetting(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("0")> _
        Public Property savedTireSpeed() As Integer
            Get
                Return CType(Me("savedTireSpeed"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("savedTireSpeed") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSetting(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("0")> _
        Public Property savedTireConditions() As Integer
            Get
                Return CType(Me("savedTireConditions"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("savedTireConditions") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSetting(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property savedTireDOT() As String
            Get
                Return CType(Me("savedTireDOT"), String)
            End Get
            Set(ByVal value As String)
                Me("savedTireDOT") = value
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
        Friend ReadOnly Property Settings() As Global.TireCodes.My.MySettings
            Get
                Return Global.TireCodes.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
