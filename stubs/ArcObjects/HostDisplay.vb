' Stand-in for the host's object library (ArcObjects), namespace Display: the map's screen display. Nothing is
' drawn: it maps the host's map panel (pixels) to the map's extent and takes points clicked on it.
' It is not the host's library: a plain replacement written from the add-in's calls.
Namespace Global.ESRI.ArcGIS.Display

    Public Class ScreenDisplay
        Implements IScreenDisplay
        Implements IDisplayTransformation
        Private m_control As Control
        Private m_symbol As Object

        ''' <summary>The map's extent (xmin, ymin, xmax, ymax); asked at each conversion.</summary>
        Public Property ExtentSource() As Func(Of Double())

        ''' <summary>The host's map panel; points are taken from its mouse clicks.</summary>
        Public Property Control() As Control
            Get
                Return m_control
            End Get
            Set(ByVal value As Control)
                m_control = value
            End Set
        End Property

        Public ReadOnly Property DisplayTransformation() As IDisplayTransformation Implements IScreenDisplay.DisplayTransformation
            Get
                Return Me
            End Get
        End Property

        ''' <summary>The map coordinates of a pixel of the map panel: the extent fills the panel, y grows upwards.</summary>
        Public Function ToMapXY(ByVal X As Integer, ByVal Y As Integer) As Double()
            Dim ext() As Double = Nothing
            If ExtentSource IsNot Nothing Then ext = ExtentSource.Invoke()
            If ext Is Nothing Then ext = New Double() {0, 0, 1000, 1000}
            Dim w As Integer = 1000, h As Integer = 1000
            If m_control IsNot Nothing AndAlso m_control.ClientSize.Width > 0 AndAlso m_control.ClientSize.Height > 0 Then
                w = m_control.ClientSize.Width
                h = m_control.ClientSize.Height
            End If
            Return New Double() {ext(0) + X * (ext(2) - ext(0)) / w, ext(3) - Y * (ext(3) - ext(1)) / h}
        End Function

        Public Function ToMapPoint(ByVal X As Integer, ByVal Y As Integer) As Global.ESRI.ArcGIS.Geometry.IPoint Implements IDisplayTransformation.ToMapPoint
            Dim xy() As Double = ToMapXY(X, Y)
            Return HostGeometry.MakePoint(xy(0), xy(1))
        End Function

        ''' <summary>True while a rubber band takes points: the host gives the panel's mouse to it, not to the current tool.</summary>
        Public ReadOnly Property Tracking() As Boolean

        ''' <summary>Takes points from the map panel: where the mouse is now, then each click; a double click or right click ends.</summary>
        Public Function TrackPoints() As List(Of Double())
            Dim pts As New List(Of Double())
            If m_control Is Nothing Then Return pts
            ' The press that started the rubber band is its first corner.
            Dim start As Point = m_control.PointToClient(Cursor.Position)
            pts.Add(ToMapXY(start.X, start.Y))
            Dim done As Boolean = False
            Dim down As MouseEventHandler = Sub(s, e)
                                                If e.Button = MouseButtons.Right Then
                                                    done = True
                                                Else
                                                    pts.Add(ToMapXY(e.X, e.Y))
                                                End If
                                            End Sub
            Dim dbl As MouseEventHandler = Sub(s, e) done = True
            AddHandler m_control.MouseDown, down
            AddHandler m_control.MouseDoubleClick, dbl
            _Tracking = True
            Try
                Do While Not done AndAlso Not m_control.IsDisposed
                    System.Windows.Forms.Application.DoEvents()
                    System.Threading.Thread.Sleep(10)
                Loop
            Finally
                _Tracking = False
                RemoveHandler m_control.MouseDown, down
                RemoveHandler m_control.MouseDoubleClick, dbl
            End Try
            Return pts
        End Function

        Public ReadOnly Property hDC() As Integer Implements IScreenDisplay.hDC
            Get
                Return 0
            End Get
        End Property
        Public Sub StartDrawing(ByVal hDC As Integer, ByVal cacheID As Short) Implements IScreenDisplay.StartDrawing
        End Sub
        Public Sub SetSymbol(ByVal symbol As Object) Implements IScreenDisplay.SetSymbol
            m_symbol = symbol
        End Sub
        Public Sub DrawPolygon(ByVal geometry As Global.ESRI.ArcGIS.Geometry.IGeometry) Implements IScreenDisplay.DrawPolygon
        End Sub
        Public Sub FinishDrawing() Implements IScreenDisplay.FinishDrawing
        End Sub
    End Class
End Namespace
