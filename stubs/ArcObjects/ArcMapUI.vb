' Stand-in for the host's object library (ArcObjects), namespace ArcMapUI: only what the add-in calls.
Namespace Global.ESRI.ArcGIS.ArcMapUI
    Public Delegate Sub IDocumentEvents_OnContextMenuEventHandler()
    Public Delegate Sub IDocumentEvents_OpenDocumentEventHandler()
    Public Interface IMxDocument
        ReadOnly Property ActivatedView() As Global.ESRI.ArcGIS.Carto.IActiveView
        ReadOnly Property ActiveView() As Global.ESRI.ArcGIS.Carto.IActiveView
        Sub AddLayer(Optional a0 As Object = Nothing)
        ReadOnly Property CommandBars() As Global.ESRI.ArcGIS.Framework.ICommandBars
        ReadOnly Property FocusMap() As Global.ESRI.ArcGIS.Carto.IMap
        Property RelativePaths() As Boolean
        Sub UpdateContents()
    End Interface
End Namespace
