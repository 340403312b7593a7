' Stand-in for the host's object library (ArcObjects), namespace Display: only what the add-in calls.
' It is not the host's library: a plain replacement written from the add-in's calls. Nothing is drawn; the screen
' display maps the host's map panel (pixels) to map coordinates and lets a rubber band take points from it.
Namespace Global.ESRI.ArcGIS.Display
    ''' <summary>Remembers whether the person pressed Cancel on a progress dialog.</summary>
    Public Class CancelTracker
        Implements Global.ESRI.ArcGIS.esriSystem.ITrackCancel
        Private m_cancelOnClick As Boolean
        Private m_checkTime As Integer
        Private m_cancelled As Boolean
        Public Property CancelOnClick() As Boolean Implements Global.ESRI.ArcGIS.esriSystem.ITrackCancel.CancelOnClick
            Get
                Return m_cancelOnClick
            End Get
            Set(ByVal value As Boolean)
                m_cancelOnClick = value
            End Set
        End Property
        ''' <summary>
        ''' CheckTime is only stored and nothing in this stub reads it, whereas in ArcObjects it
        ''' sets how many milliseconds pass between checks for a cancel.
        ''' </summary>
        Public Property CheckTime() As Integer Implements Global.ESRI.ArcGIS.esriSystem.ITrackCancel.CheckTime
            Get
                Return m_checkTime
            End Get
            Set(ByVal value As Integer)
                m_checkTime = value
            End Set
        End Property
        Public ReadOnly Property Cancelled() As Boolean
            Get
                Return m_cancelled
            End Get
        End Property
        Public Sub Cancel()
            m_cancelled = True
        End Sub
    End Class
    Public Class CancelTrackerClass
        Inherits CancelTracker
    End Class
    Public Interface IDisplayTransformation
        Function ToMapPoint(ByVal X As Integer, ByVal Y As Integer) As Global.ESRI.ArcGIS.Geometry.IPoint
    End Interface
    Public Interface IMoveGeometryFeedback
    End Interface
    Public Interface INewEnvelopeFeedback
        Property Display() As Global.ESRI.ArcGIS.Display.IScreenDisplay
        Sub MoveTo(ByVal point As Global.ESRI.ArcGIS.Geometry.IPoint)
        Sub Start(ByVal point As Global.ESRI.ArcGIS.Geometry.IPoint)
        Function [Stop]() As Global.ESRI.ArcGIS.Geometry.IEnvelope
    End Interface
    Public Interface IRgbColor
        Property Red() As Integer
    End Interface
    Public Interface IRubberBand
        Function TrackNew(ByVal display As Global.ESRI.ArcGIS.Display.IScreenDisplay, ByVal symbol As Object) As Global.ESRI.ArcGIS.Geometry.IGeometry
    End Interface
    Public Interface IScreenDisplay
        ReadOnly Property DisplayTransformation() As Global.ESRI.ArcGIS.Display.IDisplayTransformation
        Sub DrawPolygon(ByVal geometry As Global.ESRI.ArcGIS.Geometry.IGeometry)
        Sub FinishDrawing()
        Sub SetSymbol(ByVal symbol As Object)
        Sub StartDrawing(ByVal hDC As Integer, ByVal cacheID As Short)
        ReadOnly Property hDC() As Integer
    End Interface
    Public Interface ISimpleFillSymbol
        Property Color() As Global.ESRI.ArcGIS.Display.IRgbColor
    End Interface
    ''' <summary>The envelope between the point where a drag started and the last point it moved to.</summary>
    Public Class NewEnvelopeFeedback
        Implements INewEnvelopeFeedback
        Private m_display As IScreenDisplay
        Private m_x0, m_y0, m_x1, m_y1 As Double
        ''' <summary>
        ''' Start, MoveTo and Stop never use this display, while the ArcObjects feedback draws the
        ''' growing rectangle on it and needs it set before Start.
        ''' </summary>
        Public Property Display() As IScreenDisplay Implements INewEnvelopeFeedback.Display
            Get
                Return m_display
            End Get
            Set(ByVal value As IScreenDisplay)
                m_display = value
            End Set
        End Property
        Public Sub Start(ByVal point As Global.ESRI.ArcGIS.Geometry.IPoint) Implements INewEnvelopeFeedback.Start
            m_x0 = point.X : m_y0 = point.Y
            m_x1 = m_x0 : m_y1 = m_y0
        End Sub
        Public Sub MoveTo(ByVal point As Global.ESRI.ArcGIS.Geometry.IPoint) Implements INewEnvelopeFeedback.MoveTo
            m_x1 = point.X : m_y1 = point.Y
        End Sub
        Public Function [Stop]() As Global.ESRI.ArcGIS.Geometry.IEnvelope Implements INewEnvelopeFeedback.Stop
            Return HostGeometry.MakeEnvelope(Math.Min(m_x0, m_x1), Math.Min(m_y0, m_y1), Math.Max(m_x0, m_x1), Math.Max(m_y0, m_y1))
        End Function
    End Class
    Public Class RgbColor
        Implements IRgbColor
        Private m_red As Integer
        Public Property Red() As Integer Implements IRgbColor.Red
            Get
                Return m_red
            End Get
            Set(ByVal value As Integer)
                m_red = value
            End Set
        End Property
    End Class
    ''' <summary>Takes a polygon from the person: each click on the map panel adds a corner, a double click ends it.</summary>
    Public Class RubberPolygon
        Implements IRubberBand
        ''' <summary>
        ''' The symbol argument is ignored here, whereas ArcObjects draws the rubber band with it,
        ''' or with a default symbol when it is Nothing.
        ''' </summary>
        Public Function TrackNew(ByVal display As IScreenDisplay, ByVal symbol As Object) As Global.ESRI.ArcGIS.Geometry.IGeometry Implements IRubberBand.TrackNew
            Dim sd As ScreenDisplay = TryCast(display, ScreenDisplay)
            If sd Is Nothing Then Return Nothing
            Dim pts As List(Of Double()) = sd.TrackPoints()
            If pts.Count < 3 Then Return Nothing
            Return HostGeometry.MakePolygon(pts)
        End Function
    End Class
    Public Class SimpleFillSymbol
        Implements ISimpleFillSymbol
        Private m_color As IRgbColor
        Public Property Color() As IRgbColor Implements ISimpleFillSymbol.Color
            Get
                Return m_color
            End Get
            Set(ByVal value As IRgbColor)
                m_color = value
            End Set
        End Property
    End Class
    Public Enum esriScreenCache
        esriNoScreenCache
    End Enum
End Namespace
