' Stand-in for the host's object library (ArcObjects), namespace Editor: only what the add-in calls.
Namespace Global.ESRI.ArcGIS.Editor
    Public Class Editor
    End Class
    Public Interface IEditEvents_Event
        Event OnCreateFeature()
        Event OnSelectionChanged()
        Event OnStopEditing()
    End Interface
    Public Delegate Sub IEditEvents_OnCreateFeatureEventHandler()
    Public Delegate Sub IEditEvents_OnSelectionChangedEventHandler()
    Public Delegate Sub IEditEvents_OnStopEditingEventHandler()
    Public Interface IEditLayers
    End Interface
    Public Interface IEditSketch
        Property GeometryType() As Global.ESRI.ArcGIS.Geometry.esriGeometryType
    End Interface
    Public Interface IEditor
        ReadOnly Property HasEdits() As Boolean
        Sub StopEditing(Optional a0 As Object = Nothing)
    End Interface
    Public Enum esriSnapToleranceUnits
        esriSnapToleranceMapUnits
    End Enum
End Namespace
