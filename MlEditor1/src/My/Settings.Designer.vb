Namespace My
    
    <Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Editors.SettingsDesigner.SettingsSingleFileGenerator", "9.0.0.0"),  _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase
        
        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings()),MySettings)
        
#Region "My.Settings 自動保存機能"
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
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Normal")>  _
        Public Property MainForm_WindowState() As Global.System.Windows.Forms.FormWindowState
            Get
                Return CType(Me("MainForm_WindowState"),Global.System.Windows.Forms.FormWindowState)
            End Get
            Set
                Me("MainForm_WindowState") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property SplashForm_Visible() As Boolean
            Get
                Return CType(Me("SplashForm_Visible"),Boolean)
            End Get
            Set
                Me("SplashForm_Visible") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property MainForm_CreateNewAtStartup() As Boolean
            Get
                Return CType(Me("MainForm_CreateNewAtStartup"),Boolean)
            End Get
            Set
                Me("MainForm_CreateNewAtStartup") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("null")>  _
        Public Property MainForm_ToolStripPanel_gbImagePath() As String
            Get
                Return CType(Me("MainForm_ToolStripPanel_gbImagePath"),String)
            End Get
            Set
                Me("MainForm_ToolStripPanel_gbImagePath") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("null")>  _
        Public Property MainForm_StatusStrip_bgImagePath() As String
            Get
                Return CType(Me("MainForm_StatusStrip_bgImagePath"),String)
            End Get
            Set
                Me("MainForm_StatusStrip_bgImagePath") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Stretch")>  _
        Public Property MainForm_ToolStripPanel_bgLayout() As Global.System.Windows.Forms.ImageLayout
            Get
                Return CType(Me("MainForm_ToolStripPanel_bgLayout"),Global.System.Windows.Forms.ImageLayout)
            End Get
            Set
                Me("MainForm_ToolStripPanel_bgLayout") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Stretch")>  _
        Public Property MainForm_StatusStrip_bgLayout() As Global.System.Windows.Forms.ImageLayout
            Get
                Return CType(Me("MainForm_StatusStrip_bgLayout"),Global.System.Windows.Forms.ImageLayout)
            End Get
            Set
                Me("MainForm_StatusStrip_bgLayout") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("System")>  _
        Public Property MainForm_ObjectsRenderMode() As Global.System.Windows.Forms.ToolStripRenderMode
            Get
                Return CType(Me("MainForm_ObjectsRenderMode"),Global.System.Windows.Forms.ToolStripRenderMode)
            End Get
            Set
                Me("MainForm_ObjectsRenderMode") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property System_EnableNetworkComponents() As Boolean
            Get
                Return CType(Me("System_EnableNetworkComponents"),Boolean)
            End Get
            Set
                Me("System_EnableNetworkComponents") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property DockWindows_LogWindowShow() As Boolean
            Get
                Return CType(Me("DockWindows_LogWindowShow"),Boolean)
            End Get
            Set
                Me("DockWindows_LogWindowShow") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property DockWindows_ErrorWindowShow() As Boolean
            Get
                Return CType(Me("DockWindows_ErrorWindowShow"),Boolean)
            End Get
            Set
                Me("DockWindows_ErrorWindowShow") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property DockWindows_PropertyWindowShow() As Boolean
            Get
                Return CType(Me("DockWindows_PropertyWindowShow"),Boolean)
            End Get
            Set
                Me("DockWindows_PropertyWindowShow") = value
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
        Friend ReadOnly Property Settings() As Global.MlEditor1.My.MySettings
            Get
                Return Global.MlEditor1.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
