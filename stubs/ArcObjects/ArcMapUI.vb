' Stand-in for the host's object library (ArcObjects), namespace ArcMapUI: only what the add-in calls.
' It is not the host's library: a plain replacement written from the add-in's calls. The application (MxApplication)
' and the document (MxDocument, a map document file = a small text file listing the layers) are in HostArcMapUI.vb.
Namespace Global.ESRI.ArcGIS.ArcMapUI
    Public Delegate Sub IDocumentEvents_OnContextMenuEventHandler(ByVal X As Integer, ByVal Y As Integer)
    Public Delegate Sub IDocumentEvents_OpenDocumentEventHandler()
    Public Interface IDocumentEvents_Event
        Event OpenDocument As IDocumentEvents_OpenDocumentEventHandler
    End Interface
    Public Interface IMxDocument
        ReadOnly Property ActivatedView() As Global.ESRI.ArcGIS.Carto.IActiveView
        ReadOnly Property ActiveView() As Global.ESRI.ArcGIS.Carto.IActiveView
        Sub AddLayer(ByVal layer As Global.ESRI.ArcGIS.Carto.ILayer)
        ReadOnly Property CommandBars() As Global.ESRI.ArcGIS.Framework.ICommandBars
        ReadOnly Property FocusMap() As Global.ESRI.ArcGIS.Carto.IMap
        Property RelativePaths() As Boolean
        Sub UpdateContents()
    End Interface
End Namespace
