' Stand-in for the host's object library (ArcObjects), namespace Framework: only what the add-in calls.
Namespace Global.ESRI.ArcGIS.Framework
    Public Interface IApplication
        ReadOnly Property Caption() As Object
        Property CurrentTool() As Global.ESRI.ArcGIS.Framework.ICommandItem
        ReadOnly Property Document() As Global.ESRI.ArcGIS.ArcMapUI.IMxDocument
        Sub NewDocument(Optional a0 As Object = Nothing, Optional a1 As Object = Nothing)
        Sub SaveDocument(Optional a0 As Object = Nothing)
        ReadOnly Property StatusBar() As Global.ESRI.ArcGIS.esriSystem.IStatusBar
        ReadOnly Property Templates() As Object
        ReadOnly Property hWnd() As Object
    End Interface
    Public Interface ICommandBar
        Sub Add(Optional a0 As Object = Nothing)
        Sub Popup(Optional a0 As Object = Nothing, Optional a1 As Object = Nothing)
    End Interface
    Public Interface ICommandBars
        Function Create(Optional a0 As Object = Nothing, Optional a1 As Object = Nothing) As Global.ESRI.ArcGIS.Framework.ICommandBar
        Function Find(Optional a0 As Object = Nothing, Optional a1 As Object = Nothing, Optional a2 As Object = Nothing) As Global.ESRI.ArcGIS.Framework.ICommandItem
    End Interface
    Public Interface ICommandItem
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
        Function Create(Optional a0 As Object = Nothing, Optional a1 As Object = Nothing) As Global.ESRI.ArcGIS.Framework.IProgressDialog2
    End Interface
    Public Interface IRootLevelMenu
    End Interface
    Public Class ProgressDialogFactory
    End Class
    Public Class ProgressDialogFactoryClass
    End Class
    Public Enum esriProgressAnimationTypes
        esriProgressGeneral
        esriProgressSpiral
    End Enum
End Namespace
