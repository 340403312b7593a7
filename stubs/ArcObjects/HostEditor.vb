' Stand-in for the host's object library (ArcObjects), namespace Editor: the editor extension and its edit tools.
' It is not the host's library: a plain replacement written from the add-in's calls. Nothing is drawn.
Imports ESRI.ArcGIS.esriSystem
Imports ESRI.ArcGIS.Framework
Imports ESRI.ArcGIS.SystemUI
Imports ESRI.ArcGIS.Carto
Imports ESRI.ArcGIS.Geodatabase
Imports ESRI.ArcGIS.Geometry

Namespace Global.ESRI.ArcGIS.Editor

    ''' <summary>
    ''' The editor: an edit session on one workspace, the layer new features go to (the sketch layer) and the edit
    ''' events. Its tools are registered with the application as esriEditor.SketchTool, esriEditor.PointFeatureTool,
    ''' esriEditor.EditTool, the delete command {FBF8C3FB-0480-11D2-8D21-080009EE4E51} and esriEditor.StopEditingCommand.
    ''' </summary>
    Public Class Editor
        Implements IEditor, IEditSketch, IEditLayers, IEditEvents_Event, IExtension, ISnapEnvironment
        Private m_app As IApplication
        Private m_ws As IWorkspace
        Private m_state As esriEditState = esriEditState.esriStateNotEditing
        Private m_layer As IFeatureLayer
        Private m_geomType As esriGeometryType
        Private m_hasEdits As Boolean
        Private m_map As Map

        Public Event OnCreateFeature As IEditEvents_OnCreateFeatureEventHandler Implements IEditEvents_Event.OnCreateFeature
        Public Event OnSelectionChanged As IEditEvents_OnSelectionChangedEventHandler Implements IEditEvents_Event.OnSelectionChanged
        Public Event OnStopEditing As IEditEvents_OnStopEditingEventHandler Implements IEditEvents_Event.OnStopEditing

        ' Snapping settings (ISnapEnvironment): a new point moves to the nearest feature of an agent's feature class
        ' within the tolerance (map units).
        Private ReadOnly m_snapAgents As New List(Of IFeatureSnapAgent)
        Public Sub AddSnapAgent(ByVal snapAgent As IFeatureSnapAgent) Implements ISnapEnvironment.AddSnapAgent
            m_snapAgents.Add(snapAgent)
        End Sub
        Public Sub ClearSnapAgents() Implements ISnapEnvironment.ClearSnapAgents
            m_snapAgents.Clear()
        End Sub
        Public Property SnapTolerance() As Double Implements ISnapEnvironment.SnapTolerance
        ''' <summary>
        ''' SnapToleranceUnits is only stored here: SnapPoint always treats SnapTolerance as a
        ''' distance in map units, whereas the host also honors a tolerance given in pixels.
        ''' </summary>
        Public Property SnapToleranceUnits() As esriSnapToleranceUnits Implements ISnapEnvironment.SnapToleranceUnits

        ''' <summary>The point snapped to the nearest feature of the snap agents within the tolerance, else the point.</summary>
        Friend Function SnapPoint(ByVal point As IPoint) As IPoint
            Dim best As IPoint = point
            Dim bestD As Double = SnapTolerance
            For Each agent As IFeatureSnapAgent In m_snapAgents
                If agent.FeatureClass Is Nothing Then Continue For
                Dim cur As IFeatureCursor = agent.FeatureClass.Search(Nothing, False)
                Dim f As IFeature = cur.NextFeature
                Do Until f Is Nothing
                    Dim prox As IProximityOperator = TryCast(f.Shape, IProximityOperator)
                    If prox IsNot Nothing Then
                        Dim np As IPoint = prox.ReturnNearestPoint(point, esriSegmentExtension.esriNoExtension)
                        Dim d As Double = Math.Sqrt((np.X - point.X) ^ 2 + (np.Y - point.Y) ^ 2)
                        If d <= bestD Then
                            best = np
                            bestD = d
                        End If
                    End If
                    f = cur.NextFeature
                Loop
            Next
            Return best
        End Function

        Public ReadOnly Property Name() As String Implements IExtension.Name
            Get
                Return "ESRI Object Editor"
            End Get
        End Property

        Public Sub Startup(ByRef initializationData As Object) Implements IExtension.Startup
            m_app = CType(initializationData, IApplication)
            Dim mx As Global.ESRI.ArcGIS.ArcMapUI.MxApplication = TryCast(m_app, Global.ESRI.ArcGIS.ArcMapUI.MxApplication)
            If mx Is Nothing Then Return
            mx.Catalog.Register("esriEditor.Editor", Me)
            mx.Catalog.Register("esriEditor.SketchTool", New SketchTool(Me, "Sketch Tool"))
            mx.Catalog.Register("esriEditor.PointFeatureTool", New SketchTool(Me, "Point"))
            mx.Catalog.Register("esriEditor.EditTool", New EditTool(Me))
            mx.Catalog.Register("{FBF8C3FB-0480-11D2-8D21-080009EE4E51}", New DeleteCommand(Me))
            mx.Catalog.Register("esriEditor.StopEditingCommand", New StopEditingCommand(Me))
        End Sub

        Public Sub Shutdown() Implements IExtension.Shutdown
            m_app = Nothing
        End Sub

        Friend ReadOnly Property App() As IApplication
            Get
                Return m_app
            End Get
        End Property

        Public ReadOnly Property EditState() As esriEditState Implements IEditor.EditState
            Get
                Return m_state
            End Get
        End Property

        Public ReadOnly Property EditWorkspace() As IWorkspace Implements IEditor.EditWorkspace
            Get
                Return m_ws
            End Get
        End Property

        Public ReadOnly Property HasEdits() As Boolean Implements IEditor.HasEdits
            Get
                Return m_hasEdits
            End Get
        End Property

        Public ReadOnly Property Map() As IMap
            Get
                If m_app Is Nothing Then Return Nothing
                Return m_app.Document.FocusMap
            End Get
        End Property

        ''' <summary>Starts an edit session on the workspace (its own edit session too, when it has one).</summary>
        Public Sub StartEditing(ByVal workspace As IWorkspace) Implements IEditor.StartEditing
            m_ws = workspace
            m_hasEdits = False
            m_state = esriEditState.esriStateEditing
            If TypeOf workspace Is IWorkspaceEdit Then CType(workspace, IWorkspaceEdit).StartEditing(True)
            m_map = TryCast(Map, Map)
            If m_map IsNot Nothing Then AddHandler m_map.SelectionChanged, AddressOf MapSelectionChanged
        End Sub

        ''' <summary>Ends the edit session, keeping or dropping its edits, then raises OnStopEditing.</summary>
        Public Sub StopEditing(ByVal saveChanges As Boolean) Implements IEditor.StopEditing
            If m_state = esriEditState.esriStateNotEditing Then Return
            If TypeOf m_ws Is IWorkspaceEdit Then CType(m_ws, IWorkspaceEdit).StopEditing(saveChanges)
            m_state = esriEditState.esriStateNotEditing
            If m_map IsNot Nothing Then RemoveHandler m_map.SelectionChanged, AddressOf MapSelectionChanged
            m_map = Nothing
            m_hasEdits = False
            RaiseEvent OnStopEditing(saveChanges)
        End Sub

        Private Sub MapSelectionChanged(ByVal sender As Object, ByVal e As EventArgs)
            If m_state = esriEditState.esriStateEditing Then RaiseEvent OnSelectionChanged()
        End Sub

        Public Property GeometryType() As esriGeometryType Implements IEditSketch.GeometryType
            Get
                Return m_geomType
            End Get
            Set(ByVal value As esriGeometryType)
                m_geomType = value
            End Set
        End Property

        Public ReadOnly Property CurrentLayer() As IFeatureLayer
            Get
                Return m_layer
            End Get
        End Property

        Public Sub SetCurrentLayer(ByVal layer As IFeatureLayer, ByVal subtype As Integer) Implements IEditLayers.SetCurrentLayer
            ' This stub ignores the subtype argument; the host's SetCurrentLayer also makes it the
            ' current subtype that new features get.
            m_layer = layer
        End Sub

        ''' <summary>Adds a point feature at map coordinates to the current layer and raises OnCreateFeature.</summary>
        Friend Sub CreatePointFeature(ByVal point As IPoint)
            If m_state <> esriEditState.esriStateEditing OrElse m_layer Is Nothing OrElse m_layer.FeatureClass Is Nothing Then Return
            Dim f As IFeature = m_layer.FeatureClass.CreateFeature
            f.Shape = CType(SnapPoint(point), IGeometry)
            f.Store()
            m_hasEdits = True
            RaiseEvent OnCreateFeature(CType(f, IObject))
            If m_app IsNot Nothing Then m_app.Document.ActiveView.Refresh()
        End Sub

        ''' <summary>Deletes the selected features of the current layer.</summary>
        Friend Sub DeleteSelected()
            Dim fl As FeatureLayer = TryCast(m_layer, FeatureLayer)
            If m_state <> esriEditState.esriStateEditing OrElse fl Is Nothing OrElse fl.FeatureClass Is Nothing Then Return
            Dim ids As New HashSet(Of Integer)(fl.SelectedIds)
            Dim doomed As New List(Of IFeature)
            Dim cur As IFeatureCursor = fl.FeatureClass.Search(Nothing, False)
            Dim f As IFeature = cur.NextFeature
            Do Until f Is Nothing
                If ids.Contains(HostData.ObjectId(f)) Then doomed.Add(f)
                f = cur.NextFeature
            Loop
            For Each d As IFeature In doomed
                d.Delete()
                m_hasEdits = True
            Next
            fl.Clear()
            RaiseEvent OnSelectionChanged()
        End Sub
    End Class

    ''' <summary>Base of the editor's own commands: plain ICommand members.</summary>
    Public MustInherit Class EditorCommand
        Implements ICommand
        Protected ReadOnly m_editor As Editor
        Private ReadOnly m_caption As String
        Protected Sub New(ByVal editor As Editor, ByVal caption As String)
            m_editor = editor
            m_caption = caption
        End Sub
        Public ReadOnly Property Bitmap() As Integer Implements ICommand.Bitmap
            Get
                Return 0
            End Get
        End Property
        Public ReadOnly Property Caption() As String Implements ICommand.Caption
            Get
                Return m_caption
            End Get
        End Property
        Public ReadOnly Property Category() As String Implements ICommand.Category
            Get
                Return "Editor"
            End Get
        End Property
        Public ReadOnly Property Checked() As Boolean Implements ICommand.Checked
            Get
                Return False
            End Get
        End Property
        Public Overridable ReadOnly Property Enabled() As Boolean Implements ICommand.Enabled
            Get
                Return m_editor.EditState = esriEditState.esriStateEditing
            End Get
        End Property
        Public ReadOnly Property HelpContextID() As Integer Implements ICommand.HelpContextID
            Get
                Return 0
            End Get
        End Property
        Public ReadOnly Property HelpFile() As String Implements ICommand.HelpFile
            Get
                Return ""
            End Get
        End Property
        Public ReadOnly Property Message() As String Implements ICommand.Message
            Get
                Return m_caption
            End Get
        End Property
        Public ReadOnly Property Name() As String Implements ICommand.Name
            Get
                Return "Editor_" & m_caption.Replace(" ", "")
            End Get
        End Property
        Public ReadOnly Property Tooltip() As String Implements ICommand.Tooltip
            Get
                Return m_caption
            End Get
        End Property
        Public Overridable Sub OnClick() Implements ICommand.OnClick
        End Sub
        Public Sub OnCreate(ByVal hook As Object) Implements ICommand.OnCreate
        End Sub
    End Class

    ''' <summary>Base of the editor's tools: the mouse events the map panel forwards.</summary>
    Public MustInherit Class EditorTool
        Inherits EditorCommand
        Implements ITool
        Protected Sub New(ByVal editor As Editor, ByVal caption As String)
            MyBase.New(editor, caption)
        End Sub
        Public ReadOnly Property Cursor() As Integer Implements ITool.Cursor
            Get
                Return 0
            End Get
        End Property
        Public Function Deactivate() As Boolean Implements ITool.Deactivate
            Return True
        End Function
        Public Function OnContextMenu(ByVal X As Integer, ByVal Y As Integer) As Boolean Implements ITool.OnContextMenu
            Return False
        End Function
        Public Sub OnDblClick() Implements ITool.OnDblClick
        End Sub
        Public Sub OnKeyDown(ByVal KeyCode As Integer, ByVal Shift As Integer) Implements ITool.OnKeyDown
        End Sub
        Public Sub OnKeyUp(ByVal KeyCode As Integer, ByVal Shift As Integer) Implements ITool.OnKeyUp
        End Sub
        Public MustOverride Sub OnMouseDown(ByVal Button As Integer, ByVal Shift As Integer, ByVal X As Integer, ByVal Y As Integer) Implements ITool.OnMouseDown
        Public Sub OnMouseMove(ByVal Button As Integer, ByVal Shift As Integer, ByVal X As Integer, ByVal Y As Integer) Implements ITool.OnMouseMove
        End Sub
        Public Sub OnMouseUp(ByVal Button As Integer, ByVal Shift As Integer, ByVal X As Integer, ByVal Y As Integer) Implements ITool.OnMouseUp
        End Sub
        Public Sub Refresh(ByVal hDC As Integer) Implements ITool.Refresh
        End Sub
        Protected Function MapPoint(ByVal X As Integer, ByVal Y As Integer) As IPoint
            Return m_editor.App.Document.ActiveView.ScreenDisplay.DisplayTransformation.ToMapPoint(X, Y)
        End Function
    End Class

    ''' <summary>Adds a point feature to the sketch layer where the map panel is clicked.</summary>
    Public Class SketchTool
        Inherits EditorTool
        Public Sub New(ByVal editor As Editor, ByVal caption As String)
            MyBase.New(editor, caption)
        End Sub
        Public Overrides Sub OnMouseDown(ByVal Button As Integer, ByVal Shift As Integer, ByVal X As Integer, ByVal Y As Integer)
            If Button <> 1 Then Return
            m_editor.CreatePointFeature(MapPoint(X, Y))
        End Sub
    End Class

    ''' <summary>Selects the features at the clicked place (a few pixels around it) in the selectable layers.</summary>
    Public Class EditTool
        Inherits EditorTool
        Public Sub New(ByVal editor As Editor)
            MyBase.New(editor, "Edit Tool")
        End Sub
        Public Overrides Sub OnMouseDown(ByVal Button As Integer, ByVal Shift As Integer, ByVal X As Integer, ByVal Y As Integer)
            If Button <> 1 Then Return
            Dim a As IPoint = MapPoint(X - 3, Y + 3)
            Dim b As IPoint = MapPoint(X + 3, Y - 3)
            Dim env As IEnvelope = HostGeometry.MakeEnvelope(a.X, a.Y, b.X, b.Y)
            Dim selEnv As New SelectionEnvironment()
            selEnv.CombinationMethod = If(Shift = 1, esriSelectionResultEnum.esriSelectionResultAdd, esriSelectionResultEnum.esriSelectionResultNew)
            m_editor.App.Document.FocusMap.SelectByShape(CType(env, IGeometry), selEnv, False)
        End Sub
    End Class

    ''' <summary>Deletes the selected features of the sketch layer.</summary>
    Public Class DeleteCommand
        Inherits EditorCommand
        Public Sub New(ByVal editor As Editor)
            MyBase.New(editor, "Delete")
        End Sub
        Public Overrides Sub OnClick()
            m_editor.DeleteSelected()
        End Sub
    End Class

    ''' <summary>Stop Editing (the host's Editor menu): asks whether to save the edits when there are any; Cancel goes on editing.</summary>
    Public Class StopEditingCommand
        Inherits EditorCommand
        Public Sub New(ByVal editor As Editor)
            MyBase.New(editor, "Stop Editing")
        End Sub
        Public Overrides Sub OnClick()
            Dim answer As DialogResult = DialogResult.No
            If m_editor.HasEdits Then answer = MessageBox.Show("Do you want to save your edits?", "Save", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question)
            If answer <> DialogResult.Cancel Then m_editor.StopEditing(answer = DialogResult.Yes)
        End Sub
    End Class
End Namespace
