Option Strict On
Option Explicit On

Namespace My
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Editors.SettingsDesigner.SettingsSingleFileGenerator", "9.0.0.0"),  _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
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
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("100, 100"),  _
         Global.System.Configuration.SettingsProviderAttribute(GetType(PortableSettingsProvider))>  _
        Public Property WindowLocation() As Global.System.Drawing.Point
            Get
                Return CType(Me("WindowLocation"),Global.System.Drawing.Point)
            End Get
            Set
                Me("WindowLocation") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("260, 350"),  _
         Global.System.Configuration.SettingsProviderAttribute(GetType(PortableSettingsProvider))>  _
        Public Property WindowSize() As Global.System.Drawing.Size
            Get
                Return CType(Me("WindowSize"),Global.System.Drawing.Size)
            End Get
            Set
                Me("WindowSize") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.SettingsManageabilityAttribute(Global.System.Configuration.SettingsManageability.Roaming),  _
         Global.System.Configuration.DefaultSettingValueAttribute("AutoSelect"),  _
         Global.System.Configuration.SettingsProviderAttribute(GetType(PortableSettingsProvider))>  _
        Public Property Culture() As String
            Get
                Return CType(Me("Culture"),String)
            End Get
            Set
                Me("Culture") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.SettingsManageabilityAttribute(Global.System.Configuration.SettingsManageability.Roaming),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True"),  _
         Global.System.Configuration.SettingsProviderAttribute(GetType(PortableSettingsProvider))>  _
        Public Property AlwaysOnTop() As Boolean
            Get
                Return CType(Me("AlwaysOnTop"),Boolean)
            End Get
            Set
                Me("AlwaysOnTop") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.SettingsManageabilityAttribute(Global.System.Configuration.SettingsManageability.Roaming),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True"),  _
         Global.System.Configuration.SettingsProviderAttribute(GetType(PortableSettingsProvider))>  _
        Public Property AutoPaste() As Boolean
            Get
                Return CType(Me("AutoPaste"),Boolean)
            End Get
            Set
                Me("AutoPaste") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.SettingsManageabilityAttribute(Global.System.Configuration.SettingsManageability.Roaming),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False"),  _
         Global.System.Configuration.SettingsProviderAttribute(GetType(PortableSettingsProvider))>  _
        Public Property ConvertRtfToTxt() As Boolean
            Get
                Return CType(Me("ConvertRtfToTxt"),Boolean)
            End Get
            Set
                Me("ConvertRtfToTxt") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.SettingsManageabilityAttribute(Global.System.Configuration.SettingsManageability.Roaming),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False"),  _
         Global.System.Configuration.SettingsProviderAttribute(GetType(PortableSettingsProvider))>  _
        Public Property AskImageName() As Boolean
            Get
                Return CType(Me("AskImageName"),Boolean)
            End Get
            Set
                Me("AskImageName") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.SettingsManageabilityAttribute(Global.System.Configuration.SettingsManageability.Roaming),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True"),  _
         Global.System.Configuration.SettingsProviderAttribute(GetType(PortableSettingsProvider))>  _
        Public Property ShowDimensions() As Boolean
            Get
                Return CType(Me("ShowDimensions"),Boolean)
            End Get
            Set
                Me("ShowDimensions") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.SettingsManageabilityAttribute(Global.System.Configuration.SettingsManageability.Roaming),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True"),  _
         Global.System.Configuration.SettingsProviderAttribute(GetType(PortableSettingsProvider))>  _
        Public Property ShowPreview() As Boolean
            Get
                Return CType(Me("ShowPreview"),Boolean)
            End Get
            Set
                Me("ShowPreview") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.SettingsManageabilityAttribute(Global.System.Configuration.SettingsManageability.Roaming),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True"),  _
         Global.System.Configuration.SettingsProviderAttribute(GetType(PortableSettingsProvider))>  _
        Public Property PreviewHover() As Boolean
            Get
                Return CType(Me("PreviewHover"),Boolean)
            End Get
            Set
                Me("PreviewHover") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.SettingsManageabilityAttribute(Global.System.Configuration.SettingsManageability.Roaming),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False"),  _
         Global.System.Configuration.SettingsProviderAttribute(GetType(PortableSettingsProvider))>  _
        Public Property PreviewResize() As Boolean
            Get
                Return CType(Me("PreviewResize"),Boolean)
            End Get
            Set
                Me("PreviewResize") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.SettingsManageabilityAttribute(Global.System.Configuration.SettingsManageability.Roaming),  _
         Global.System.Configuration.DefaultSettingValueAttribute("4"),  _
         Global.System.Configuration.SettingsProviderAttribute(GetType(PortableSettingsProvider))>  _
        Public Property PreviewMode() As Integer
            Get
                Return CType(Me("PreviewMode"),Integer)
            End Get
            Set
                Me("PreviewMode") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.SettingsManageabilityAttribute(Global.System.Configuration.SettingsManageability.Roaming),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True"),  _
         Global.System.Configuration.SettingsProviderAttribute(GetType(PortableSettingsProvider))>  _
        Public Property ToolTipText() As Boolean
            Get
                Return CType(Me("ToolTipText"),Boolean)
            End Get
            Set
                Me("ToolTipText") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.SettingsManageabilityAttribute(Global.System.Configuration.SettingsManageability.Roaming),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True"),  _
         Global.System.Configuration.SettingsProviderAttribute(GetType(PortableSettingsProvider))>  _
        Public Property AutoSave() As Boolean
            Get
                Return CType(Me("AutoSave"),Boolean)
            End Get
            Set
                Me("AutoSave") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.SettingsManageabilityAttribute(Global.System.Configuration.SettingsManageability.Roaming),  _
         Global.System.Configuration.DefaultSettingValueAttribute("286"),  _
         Global.System.Configuration.SettingsProviderAttribute(GetType(PortableSettingsProvider))>  _
        Public Property SplitterDistance() As Integer
            Get
                Return CType(Me("SplitterDistance"),Integer)
            End Get
            Set
                Me("SplitterDistance") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.SettingsManageabilityAttribute(Global.System.Configuration.SettingsManageability.Roaming),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False"),  _
         Global.System.Configuration.SettingsProviderAttribute(GetType(PortableSettingsProvider))>  _
        Public Property AutoCopy() As Boolean
            Get
                Return CType(Me("AutoCopy"),Boolean)
            End Get
            Set
                Me("AutoCopy") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.SettingsManageabilityAttribute(Global.System.Configuration.SettingsManageability.Roaming),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True"),  _
         Global.System.Configuration.SettingsProviderAttribute(GetType(PortableSettingsProvider))>  _
        Public Property CheckAutomatically() As Boolean
            Get
                Return CType(Me("CheckAutomatically"),Boolean)
            End Get
            Set
                Me("CheckAutomatically") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.SettingsManageabilityAttribute(Global.System.Configuration.SettingsManageability.Roaming),  _
         Global.System.Configuration.DefaultSettingValueAttribute("2008-06-01"),  _
         Global.System.Configuration.SettingsProviderAttribute(GetType(PortableSettingsProvider))>  _
        Public Property LastUpdateCheck() As Date
            Get
                Return CType(Me("LastUpdateCheck"),Date)
            End Get
            Set
                Me("LastUpdateCheck") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.SettingsManageabilityAttribute(Global.System.Configuration.SettingsManageability.Roaming),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0,0,0"),  _
         Global.System.Configuration.SettingsProviderAttribute(GetType(PortableSettingsProvider))>  _
        Public Property SelectedNode() As String
            Get
                Return CType(Me("SelectedNode"),String)
            End Get
            Set
                Me("SelectedNode") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.SettingsManageabilityAttribute(Global.System.Configuration.SettingsManageability.Roaming),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False"),  _
         Global.System.Configuration.SettingsProviderAttribute(GetType(PortableSettingsProvider))>  _
        Public Property ForceUpdate() As Boolean
            Get
                Return CType(Me("ForceUpdate"),Boolean)
            End Get
            Set
                Me("ForceUpdate") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.SettingsManageabilityAttribute(Global.System.Configuration.SettingsManageability.Roaming),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1"),  _
         Global.System.Configuration.SettingsProviderAttribute(GetType(PortableSettingsProvider))>  _
        Public Property ConvertHtml() As Integer
            Get
                Return CType(Me("ConvertHtml"),Integer)
            End Get
            Set
                Me("ConvertHtml") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.SettingsManageabilityAttribute(Global.System.Configuration.SettingsManageability.Roaming),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True"),  _
         Global.System.Configuration.SettingsProviderAttribute(GetType(PortableSettingsProvider))>  _
        Public Property AutoClearClipboard() As Boolean
            Get
                Return CType(Me("AutoClearClipboard"),Boolean)
            End Get
            Set
                Me("AutoClearClipboard") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.SettingsManageabilityAttribute(Global.System.Configuration.SettingsManageability.Roaming),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False"),  _
         Global.System.Configuration.SettingsProviderAttribute(GetType(PortableSettingsProvider))>  _
        Public Property HideWhenMinimized() As Boolean
            Get
                Return CType(Me("HideWhenMinimized"),Boolean)
            End Get
            Set
                Me("HideWhenMinimized") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.SettingsManageabilityAttribute(Global.System.Configuration.SettingsManageability.Roaming),  _
         Global.System.Configuration.DefaultSettingValueAttribute(""),  _
         Global.System.Configuration.SettingsProviderAttribute(GetType(PortableSettingsProvider))>  _
        Public Property AutoPasteCategory() As String
            Get
                Return CType(Me("AutoPasteCategory"),String)
            End Get
            Set
                Me("AutoPasteCategory") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.SettingsManageabilityAttribute(Global.System.Configuration.SettingsManageability.Roaming),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0"),  _
         Global.System.Configuration.SettingsProviderAttribute(GetType(PortableSettingsProvider))>  _
        Public Property CBConvertRtfToTxt() As Integer
            Get
                Return CType(Me("CBConvertRtfToTxt"),Integer)
            End Get
            Set
                Me("CBConvertRtfToTxt") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.SettingsManageabilityAttribute(Global.System.Configuration.SettingsManageability.Roaming),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0"),  _
         Global.System.Configuration.SettingsProviderAttribute(GetType(PortableSettingsProvider))>  _
        Public Property CBConvertHtml() As Integer
            Get
                Return CType(Me("CBConvertHtml"),Integer)
            End Get
            Set
                Me("CBConvertHtml") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.SettingsManageabilityAttribute(Global.System.Configuration.SettingsManageability.Roaming),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0"),  _
         Global.System.Configuration.SettingsProviderAttribute(GetType(PortableSettingsProvider))>  _
        Public Property WindowState() As Integer
            Get
                Return CType(Me("WindowState"),Integer)
            End Get
            Set
                Me("WindowState") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.SettingsManageabilityAttribute(Global.System.Configuration.SettingsManageability.Roaming),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True"),  _
         Global.System.Configuration.SettingsProviderAttribute(GetType(PortableSettingsProvider))>  _
        Public Property PreviewLineNumbers() As Boolean
            Get
                Return CType(Me("PreviewLineNumbers"),Boolean)
            End Get
            Set
                Me("PreviewLineNumbers") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.SettingsManageabilityAttribute(Global.System.Configuration.SettingsManageability.Roaming),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False"),  _
         Global.System.Configuration.SettingsProviderAttribute(GetType(PortableSettingsProvider))>  _
        Public Property PreviewAdjustLineLength() As Boolean
            Get
                Return CType(Me("PreviewAdjustLineLength"),Boolean)
            End Get
            Set
                Me("PreviewAdjustLineLength") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.SettingsManageabilityAttribute(Global.System.Configuration.SettingsManageability.Roaming),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False"),  _
         Global.System.Configuration.SettingsProviderAttribute(GetType(PortableSettingsProvider))>  _
        Public Property PreviewAdjustMaxLines() As Boolean
            Get
                Return CType(Me("PreviewAdjustMaxLines"),Boolean)
            End Get
            Set
                Me("PreviewAdjustMaxLines") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.SettingsManageabilityAttribute(Global.System.Configuration.SettingsManageability.Roaming),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False"),  _
         Global.System.Configuration.SettingsProviderAttribute(GetType(PortableSettingsProvider))>  _
        Public Property PreviewAdjustMaxChar() As Boolean
            Get
                Return CType(Me("PreviewAdjustMaxChar"),Boolean)
            End Get
            Set
                Me("PreviewAdjustMaxChar") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.SettingsManageabilityAttribute(Global.System.Configuration.SettingsManageability.Roaming),  _
         Global.System.Configuration.DefaultSettingValueAttribute("51"),  _
         Global.System.Configuration.SettingsProviderAttribute(GetType(PortableSettingsProvider))>  _
        Public Property PreviewLineLength() As Integer
            Get
                Return CType(Me("PreviewLineLength"),Integer)
            End Get
            Set
                Me("PreviewLineLength") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.SettingsManageabilityAttribute(Global.System.Configuration.SettingsManageability.Roaming),  _
         Global.System.Configuration.DefaultSettingValueAttribute("9"),  _
         Global.System.Configuration.SettingsProviderAttribute(GetType(PortableSettingsProvider))>  _
        Public Property PreviewMaxLines() As Integer
            Get
                Return CType(Me("PreviewMaxLines"),Integer)
            End Get
            Set
                Me("PreviewMaxLines") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.SettingsManageabilityAttribute(Global.System.Configuration.SettingsManageability.Roaming),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1500"),  _
         Global.System.Configuration.SettingsProviderAttribute(GetType(PortableSettingsProvider))>  _
        Public Property PreviewMaxChar() As Integer
            Get
                Return CType(Me("PreviewMaxChar"),Integer)
            End Get
            Set
                Me("PreviewMaxChar") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.SettingsManageabilityAttribute(Global.System.Configuration.SettingsManageability.Roaming),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True"),  _
         Global.System.Configuration.SettingsProviderAttribute(GetType(PortableSettingsProvider))>  _
        Public Property PreviewWordWrap() As Boolean
            Get
                Return CType(Me("PreviewWordWrap"),Boolean)
            End Get
            Set
                Me("PreviewWordWrap") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.SettingsManageabilityAttribute(Global.System.Configuration.SettingsManageability.Roaming),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False"),  _
         Global.System.Configuration.SettingsProviderAttribute(GetType(PortableSettingsProvider))>  _
        Public Property PreviewAdjustMOPWidth() As Boolean
            Get
                Return CType(Me("PreviewAdjustMOPWidth"),Boolean)
            End Get
            Set
                Me("PreviewAdjustMOPWidth") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.SettingsManageabilityAttribute(Global.System.Configuration.SettingsManageability.Roaming),  _
         Global.System.Configuration.DefaultSettingValueAttribute("255"),  _
         Global.System.Configuration.SettingsProviderAttribute(GetType(PortableSettingsProvider))>  _
        Public Property PreviewMOPWidth() As Long
            Get
                Return CType(Me("PreviewMOPWidth"),Long)
            End Get
            Set
                Me("PreviewMOPWidth") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.SettingsManageabilityAttribute(Global.System.Configuration.SettingsManageability.Roaming),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False"),  _
         Global.System.Configuration.SettingsProviderAttribute(GetType(PortableSettingsProvider))>  _
        Public Property CloseToTray() As Boolean
            Get
                Return CType(Me("CloseToTray"),Boolean)
            End Get
            Set
                Me("CloseToTray") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.SettingsManageabilityAttribute(Global.System.Configuration.SettingsManageability.Roaming),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True"),  _
         Global.System.Configuration.SettingsProviderAttribute(GetType(PortableSettingsProvider))>  _
        Public Property TrayPreview() As Boolean
            Get
                Return CType(Me("TrayPreview"),Boolean)
            End Get
            Set
                Me("TrayPreview") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.SettingsManageabilityAttribute(Global.System.Configuration.SettingsManageability.Roaming),  _
         Global.System.Configuration.DefaultSettingValueAttribute("http://localhost:8000/update.txt"),  _
         Global.System.Configuration.SettingsProviderAttribute(GetType(PortableSettingsProvider))>  _
        Public Property UpdateUrl() As String
            Get
                Return CType(Me("UpdateUrl"),String)
            End Get
            Set
                Me("UpdateUrl") = value
            End Set
        End Property
    End Class
End Namespace

Namespace My
    
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute(),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Module MySettingsProperty
        
        <Global.System.ComponentModel.Design.HelpKeywordAttribute("My.Settings")>  _
        Friend ReadOnly Property Settings() As Global.PasteCopy.My.MySettings
            Get
                Return Global.PasteCopy.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
