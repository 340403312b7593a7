' Stand-in for the host's object library (ArcObjects), namespace Editor: only what the add-in calls.
' It is not the host's library: a plain replacement written from the add-in's calls. The editor (HostEditor.vb) is
' an extension of the application named "ESRI Object Editor": an edit session on a workspace, a target (sketch)
' layer, the host's edit tools (esriEditor.SketchTool / PointFeatureTool add a point feature where the map panel is
' clicked; esriEditor.EditTool selects features there) and the edit events.
Namespace Global.ESRI.ArcGIS.Editor
    Public Interface IEditEvents_Event
        Event OnCreateFeature As IEditEvents_OnCreateFeatureEventHandler
        Event OnSelectionChanged As IEditEvents_OnSelectionChangedEventHandler
        Event OnStopEditing As IEditEvents_OnStopEditingEventHandler
    End Interface
    Public Delegate Sub IEditEvents_OnCreateFeatureEventHandler(ByVal obj As Global.ESRI.ArcGIS.Geodatabase.IObject)
    ''' <summary>The snapping settings of the editor: the agents, the tolerance and its units.</summary>
    Public Interface ISnapEnvironment
        Sub AddSnapAgent(ByVal snapAgent As IFeatureSnapAgent)
        Sub ClearSnapAgents()
        Property SnapTolerance() As Double
        Property SnapToleranceUnits() As esriSnapToleranceUnits
    End Interface
    ''' <summary>Snapping to a part (e.g. the boundary) of the features of a feature class.</summary>
    Public Interface IFeatureSnapAgent
        Property FeatureClass() As Global.ESRI.ArcGIS.Geodatabase.IFeatureClass
        Property HitType() As Global.ESRI.ArcGIS.Geometry.esriGeometryHitPartType
    End Interface
    Public Class FeatureSnap
        Implements IFeatureSnapAgent
        Public Property FeatureClass() As Global.ESRI.ArcGIS.Geodatabase.IFeatureClass Implements IFeatureSnapAgent.FeatureClass
        Public Property HitType() As Global.ESRI.ArcGIS.Geometry.esriGeometryHitPartType Implements IFeatureSnapAgent.HitType
    End Class
    Public Delegate Sub IEditEvents_OnSelectionChangedEventHandler()
    Public Delegate Sub IEditEvents_OnStopEditingEventHandler(ByVal save As Boolean)
    Public Interface IEditLayers
        Sub SetCurrentLayer(ByVal layer As Global.ESRI.ArcGIS.Carto.IFeatureLayer, ByVal subtype As Integer)
    End Interface
    Public Interface IEditSketch
        Property GeometryType() As Global.ESRI.ArcGIS.Geometry.esriGeometryType
    End Interface
    Public Interface IEditor
        ReadOnly Property EditState() As esriEditState
        ReadOnly Property EditWorkspace() As Global.ESRI.ArcGIS.Geodatabase.IWorkspace
        ReadOnly Property HasEdits() As Boolean
        Sub StartEditing(ByVal workspace As Global.ESRI.ArcGIS.Geodatabase.IWorkspace)
        Sub StopEditing(ByVal saveChanges As Boolean)
    End Interface
    Public Enum esriEditState
        esriStateNotEditing = 0
        esriStateEditing = 1
    End Enum
    Public Enum esriSnapToleranceUnits
        esriSnapToleranceMapUnits
    End Enum
End Namespace
