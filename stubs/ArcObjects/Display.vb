' Stand-in for the host's object library (ArcObjects), namespace Display: only what the add-in calls.
Namespace Global.ESRI.ArcGIS.Display
    Public Class CancelTracker
    End Class
    Public Interface IDisplayTransformation
        Function ToMapPoint(Optional a0 As Object = Nothing, Optional a1 As Object = Nothing) As Global.ESRI.ArcGIS.Geometry.IPoint
    End Interface
    Public Interface IMoveGeometryFeedback
    End Interface
    Public Interface INewEnvelopeFeedback
        Property Display() As Global.ESRI.ArcGIS.Display.IScreenDisplay
        Sub MoveTo(Optional a0 As Object = Nothing)
        Sub Start(Optional a0 As Object = Nothing)
        ReadOnly Property [Stop]() As Global.ESRI.ArcGIS.Geometry.IEnvelope
    End Interface
    Public Interface IRgbColor
        Property Red() As Integer
    End Interface
    Public Interface IRubberBand
        Function TrackNew(Optional a0 As Object = Nothing, Optional a1 As Object = Nothing) As Global.ESRI.ArcGIS.Geometry.IPolygon
    End Interface
    Public Interface IScreenDisplay
        ReadOnly Property DisplayTransformation() As Global.ESRI.ArcGIS.Display.IDisplayTransformation
        Sub DrawPolygon(Optional a0 As Object = Nothing)
        Sub FinishDrawing()
        Sub SetSymbol(Optional a0 As Object = Nothing)
        Sub StartDrawing(Optional a0 As Object = Nothing, Optional a1 As Object = Nothing)
        ReadOnly Property hDC() As Object
    End Interface
    Public Interface ISimpleFillSymbol
        Property Color() As Global.ESRI.ArcGIS.Display.IRgbColor
    End Interface
    Public Class NewEnvelopeFeedback
        Public Property Display() As Global.ESRI.ArcGIS.Display.IScreenDisplay
            Get
                Return Nothing
            End Get
            Set(value As Global.ESRI.ArcGIS.Display.IScreenDisplay)
            End Set
        End Property
        Public Sub MoveTo(Optional a0 As Object = Nothing)
        End Sub
        Public Sub Start(Optional a0 As Object = Nothing)
        End Sub
        Public Property [Stop]() As Global.ESRI.ArcGIS.Geometry.IEnvelope
            Get
                Return Nothing
            End Get
            Set(value As Global.ESRI.ArcGIS.Geometry.IEnvelope)
            End Set
        End Property
    End Class
    Public Class RgbColor
    End Class
    Public Class RubberPolygon
    End Class
    Public Class SimpleFillSymbol
    End Class
    Public Enum esriScreenCache
        esriNoScreenCache
    End Enum
End Namespace
