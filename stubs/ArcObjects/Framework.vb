' Stand-in for the host's object library (ArcObjects), namespace Framework: only what the add-in calls.
' It is not the host's library: a plain replacement written from the add-in's calls. The application and
' document classes are in ArcMapUI.vb, the command catalog, command items and progress dialog in HostFramework.vb.
Namespace Global.ESRI.ArcGIS.Framework
    Public Interface IApplication
        Property Caption() As String
        Property CurrentTool() As Global.ESRI.ArcGIS.Framework.ICommandItem
        ReadOnly Property Document() As Global.ESRI.ArcGIS.ArcMapUI.IMxDocument
        ''' <summary>Replaces the document by an empty one, or by the layers of the template file when given.</summary>
        Sub NewDocument(ByVal selectTemplate As Boolean, Optional ByVal templatePath As String = "")
        ''' <summary>Opens a map document file (.mxd) as the document.</summary>
        Sub OpenDocument(Optional ByVal path As String = "")
        ''' <summary>Saves the document to its file, or to saveAsPath when given (the document then has that file).</summary>
        Sub SaveDocument(Optional ByVal saveAsPath As String = Nothing)
        ReadOnly Property StatusBar() As Global.ESRI.ArcGIS.esriSystem.IStatusBar
        ReadOnly Property Templates() As Global.ESRI.ArcGIS.Framework.ITemplates
        ReadOnly Property hWnd() As Integer
        ''' <summary>A loaded extension by its ProgId or class id.</summary>
        Function FindExtensionByCLSID(ByVal extensionCLSID As Global.ESRI.ArcGIS.esriSystem.UID) As Global.ESRI.ArcGIS.esriSystem.IExtension
    End Interface
    ''' <summary>The document templates the application knows (paths of .mxd/.mxt files; the first is the normal template).</summary>
    Public Interface ITemplates
        ReadOnly Property Item(ByVal index As Integer) As String
    End Interface
    Public Interface ICommandBar
        Function Add(ByVal identifier As Object, Optional ByVal index As Object = Nothing) As Global.ESRI.ArcGIS.Framework.ICommandItem
        Function Popup(Optional ByVal X As Integer = 0, Optional ByVal Y As Integer = 0) As Global.ESRI.ArcGIS.Framework.ICommandItem
    End Interface
    Public Interface ICommandBars
        Function Create(ByVal name As String, ByVal barType As Global.ESRI.ArcGIS.SystemUI.esriCmdBarType) As Global.ESRI.ArcGIS.Framework.ICommandBar
        ''' <summary>The command, tool or menu named by a UID (ProgId or {GUID}) or a ProgId string; Nothing if none is loaded.</summary>
        Function Find(ByVal identifier As Object, Optional ByVal noRecurse As Boolean = False, Optional ByVal noCreate As Boolean = False) As Global.ESRI.ArcGIS.Framework.ICommandItem
    End Interface
    Public Interface ICommandItem
        ReadOnly Property Caption() As String
        ''' <summary>The add-in's or the host's object behind the item (ICommand, ITool, IMenuDef...).</summary>
        ReadOnly Property Command() As Object
        ''' <summary>Runs the command, or makes the tool the current tool.</summary>
        Sub Execute()
    End Interface
    Public Interface IProgressDialog2
        Property Animation() As Global.ESRI.ArcGIS.Framework.esriProgressAnimationTypes
        Property CancelEnabled() As Boolean
        Property Description() As String
        Sub HideDialog()
        Sub ShowDialog()
        Property Title() As String
    End Interface
    Public Interface IProgressDialogFactory
        Function Create(ByVal trackCancel As Global.ESRI.ArcGIS.esriSystem.ITrackCancel, ByVal hWnd As Integer) As Global.ESRI.ArcGIS.Framework.IProgressDialog2
    End Interface
    Public Interface IRootLevelMenu
    End Interface
    Public Class ProgressDialogFactory
        Implements IProgressDialogFactory
        Public Function Create(ByVal trackCancel As Global.ESRI.ArcGIS.esriSystem.ITrackCancel, ByVal hWnd As Integer) As IProgressDialog2 Implements IProgressDialogFactory.Create
            Return New ProgressDialog(trackCancel)
        End Function
    End Class
    Public Class ProgressDialogFactoryClass
        Inherits ProgressDialogFactory
    End Class
    Public Enum esriProgressAnimationTypes
        esriProgressGeneral
        esriProgressSpiral
    End Enum
End Namespace
