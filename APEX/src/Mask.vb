' Provides a map tool for drawing a single polygon on the focus map and saving it as a new mask
' shapefile. ICommand_OnCreate stores the application hook, which ITool_OnMouseDown needs.
' Clicking the toolbar button only activates the tool; the work starts on the next mouse press in
' the map. That press creates a shapefile in the project's shape directory and tracks the polygon
' with a rubber band. The polygon is then stored as a feature, and the new layer is added to the
' map and handed to frmMask and frmMainForm. Finally the tool deactivates itself, so each
' activation produces at most one mask.
Imports Microsoft.VisualBasic.Compatibility
Imports System
Imports System.Runtime.InteropServices
Imports ESRI.ArcGIS.Framework
Imports ESRI.ArcGIS.SystemUI
Imports ESRI.ArcGIS.Carto
Imports ESRI.ArcGIS.Geodatabase
Imports ESRI.ArcGIS.esriSystem
Imports ESRI.ArcGIS.Geometry
Imports ESRI.ArcGIS.Display
Imports ESRI.ArcGIS.DataSourcesFile
Imports ESRI.ArcGIS.ArcMapUI
Imports System.Windows.Forms
<ComClass("d7bec81b-fc65-4fd7-921c-670050bcd409", "0a714814-af5b-415e-9264-450d1aeecf27", "c0fd59b6-bf22-412e-9a18-47a5a92fd0e1")> _
<ProgId("APEX.Mask")> _
Public Class Mask
    Implements ESRI.ArcGIS.SystemUI.ITool
    Implements ESRI.ArcGIS.SystemUI.ICommand

    Public Sub New()

    End Sub

    ''' <summary>
    ''' Adds the class to ArcMap's command category, so it is listed among the available commands.
    ''' Unreg removes it again.
    ''' </summary>
    <ComRegisterFunctionAttribute()> _
    Public Shared Sub Reg(ByVal regKey As String)
        ESRI.ArcGIS.ADF.CATIDs.MxCommands.Register(regKey)

    End Sub
    <ComUnregisterFunctionAttribute()> _
    Public Shared Sub Unreg(ByVal regKey As String)
        ESRI.ArcGIS.ADF.CATIDs.MxCommands.Unregister(regKey)

    End Sub

    ''' <summary>
    ''' Set only in ICommand_OnCreate and read in OnMouseDown and DeactivateTool, so ArcMap must
    ''' call OnCreate before the tool is used.
    ''' </summary>
    Private m_App As IApplication
#Region "ICommand Implementations"


    Public ReadOnly Property ICommand_Bitmap() As Integer Implements ESRI.ArcGIS.SystemUI.ICommand.Bitmap
        Get

        End Get
    End Property

    Public ReadOnly Property ICommand_Caption() As String Implements ESRI.ArcGIS.SystemUI.ICommand.Caption
        Get
            ' COMMAND_CAPTION, declared at the end of the class, holds the same "Draw Polygon"
            ' text that Name returns.
            Return COMMAND_CAPTION
        End Get
    End Property

    Public ReadOnly Property ICommand_Category() As String Implements ESRI.ArcGIS.SystemUI.ICommand.Category
        Get
            Return "APEX"
        End Get
    End Property

    Public ReadOnly Property ICommand_Checked() As Boolean Implements ESRI.ArcGIS.SystemUI.ICommand.Checked
        Get

        End Get
    End Property

    Public ReadOnly Property ICommand_Enabled() As Boolean Implements ESRI.ArcGIS.SystemUI.ICommand.Enabled
        Get
            Return True
        End Get
    End Property

    Public ReadOnly Property ICommand_HelpContextID() As Integer Implements ESRI.ArcGIS.SystemUI.ICommand.HelpContextID
        Get

        End Get
    End Property

    Public ReadOnly Property ICommand_HelpFile() As String Implements ESRI.ArcGIS.SystemUI.ICommand.HelpFile
        Get

        End Get
    End Property

    Public ReadOnly Property ICommand_Message() As String Implements ESRI.ArcGIS.SystemUI.ICommand.Message
        Get

        End Get
    End Property

    Public ReadOnly Property ICommand_Name() As String Implements ESRI.ArcGIS.SystemUI.ICommand.Name
        Get
            Return "Draw Polygon"
        End Get
    End Property

    Public ReadOnly Property ICommand_Tooltip() As String Implements ESRI.ArcGIS.SystemUI.ICommand.Tooltip
        Get

        End Get
    End Property

    ''' <summary>
    ''' Nothing happens here. When the button is clicked, ArcMap makes the tool current, and the
    ''' drawing is driven by ITool_OnMouseDown.
    ''' </summary>
    Public Sub ICommand_OnClick() Implements ESRI.ArcGIS.SystemUI.ICommand.OnClick

    End Sub

    Public Sub ICommand_OnCreate(ByVal hook As Object) Implements ESRI.ArcGIS.SystemUI.ICommand.OnCreate
        ' The hook is the ArcMap application, assigned from Object through late binding.
        m_App = hook


    End Sub

#End Region

#Region "ITool Implementations"


    Public ReadOnly Property ITool_Cursor() As Integer Implements ESRI.ArcGIS.SystemUI.ITool.Cursor
        Get

        End Get
    End Property

    Public Function ITool_Deactivate() As Boolean Implements ESRI.ArcGIS.SystemUI.ITool.Deactivate
        ' Returning True lets ArcMap switch to another tool whenever asked, including the switch
        ' made by DeactivateTool.
        ITool_Deactivate = True
        Exit Function

    End Function

    Public Function ITool_OnContextMenu(ByVal X As Integer, ByVal Y As Integer) As Boolean Implements ESRI.ArcGIS.SystemUI.ITool.OnContextMenu
        ' Exits with the default False, which tells ArcMap the tool did not handle the context
        ' menu.
        Exit Function

    End Function

    Public Sub ITool_OnDblClick() Implements ESRI.ArcGIS.SystemUI.ITool.OnDblClick

    End Sub

    Public Sub ITool_OnKeyDown(ByVal KeyCode As Integer, ByVal Shift As Integer) Implements ESRI.ArcGIS.SystemUI.ITool.OnKeyDown

    End Sub

    Public Sub ITool_OnKeyUp(ByVal KeyCode As Integer, ByVal Shift As Integer) Implements ESRI.ArcGIS.SystemUI.ITool.OnKeyUp

    End Sub

    Private Sub ITool_OnMouseDown(ByVal Button As Integer, ByVal Shift As Integer, ByVal X As Integer, ByVal Y As Integer) Implements ESRI.ArcGIS.SystemUI.ITool.OnMouseDown
        ' Any runtime error below jumps to ErrHand, which reports the error number and text
        ' through ErrHandler together with "mask", "ITool" and gxerl.
        On Error GoTo ErrHand

        Dim pMxDoc As IMxDocument
        Dim pActiveView As IActiveView
        Dim pPolygon As IPolygon


        pMxDoc = m_App.Document
        ' The focus map serves both as the active view, for its screen display, and as the map
        ' that receives the layer.
        pActiveView = pMxDoc.FocusMap
        Dim pMap As IMap
        pMap = pMxDoc.FocusMap


        'Create a new rubber band object that can track a polygon.
        Dim pScreenDisp As IScreenDisplay
        pScreenDisp = pActiveView.ScreenDisplay
        Dim pRubberPolygon As IRubberBand
        pRubberPolygon = New RubberPolygon

        Dim shapeDir As String
        Dim shapefileName As String
        ' The shapefile directory comes from the project workspace held by frmMainForm.
        ' ws_uniqueFilename derives a name from the prefix "mask" within that directory, and that
        ' same name is used for both the shapefile and the layer.
        shapeDir = frmMainForm.SwatWorkspace.wsn(SWWorkspace.mxeSWDir.mxeSWDirShape)
        shapefileName = ws_uniqueFilename(shapeDir, "mask", "")
        Dim pWorkspace As IWorkspace
        Dim pWorkspaceFactory As IWorkspaceFactory
        pWorkspaceFactory = New ShapefileWorkspaceFactory
        ' Opens the directory as a shapefile workspace. The 0 passed as the second argument is the
        ' parent window handle for any dialog.
        pWorkspace = pWorkspaceFactory.OpenFromFile(shapeDir, 0)
        Dim pFeatureClass As IFeatureClass
        Dim pFeature As IFeature

        Dim pFeatureLayer As IFeatureLayer
        pFeatureLayer = New FeatureLayer

        With pMap
            ' The shapefile is created before the user draws and takes the map's spatial
            ' reference, so the stored polygon uses the map's coordinates. The remaining two
            ' arguments are passed as Nothing.
            pFeatureClass = ws_createShapefile3(pWorkspace, shapefileName, esriGeometryType.esriGeometryPolygon, .SpatialReference, Nothing, Nothing)
        End With

        Dim pFillSym As ISimpleFillSymbol
        pFillSym = New SimpleFillSymbol
        Dim pRGB As IRgbColor
        pRGB = New RgbColor
        ' Only the red component is set. The same symbol is used both while tracking and for the
        ' redraw below.
        pRGB.Red = 255
        pFillSym.Color = pRGB
        ' TrackNew blocks while it follows the mouse and returns the finished polygon, or Nothing
        ' when no polygon results.
        pPolygon = pRubberPolygon.TrackNew(pScreenDisp, pFillSym)
        If pPolygon Is Nothing Then
            ' No polygon was drawn, so the empty mask shapefile is removed again.
            CType(pFeatureClass, IDataset).Delete()
            Exit Sub
        End If
        With pScreenDisp
            ' StartDrawing and FinishDrawing must bracket the symbol and draw calls. Passing
            ' esriNoScreenCache draws straight to the window rather than to a cache.
            .StartDrawing(pScreenDisp.hDC, ESRI.ArcGIS.Display.esriScreenCache.esriNoScreenCache)
            .SetSymbol((pFillSym))
            .DrawPolygon((pPolygon))
            .FinishDrawing()
        End With

        'Get the geometry object from the rubber band and add it to the shapefile.
        pFeature = pFeatureClass.CreateFeature
        pFeature.Shape = pPolygon
        ' Store writes the feature into the shapefile. Without this call the polygon would not be
        ' saved.
        pFeature.Store()
        pFeatureLayer.FeatureClass = pFeatureClass
        pFeatureLayer.Name = shapefileName
        pMap.AddLayer(pFeatureLayer)
        ' The layer is handed to frmMask before Show, so the form already has it when it opens.
        frmMask.DefInstance.MaskFeatureLayer = pFeatureLayer
        pMxDoc.ActiveView.Refresh()
        ' The main form's mask box receives the layer's full data source name, as given by
        ' lyr_dataSource.
        frmMainForm.txtMask.Text = lyr_dataSource(pFeatureLayer, mxeDTNameType.mxeDTNameTypeFullName)
        frmMask.DefInstance.Show()
        ' Ends the tool after one polygon. To draw another mask, the user has to select the tool
        ' again.
        DeactivateTool()

        pMxDoc = Nothing
        pMap = Nothing
        pActiveView = Nothing
        pScreenDisp = Nothing
        pRubberPolygon = Nothing
        pFillSym = Nothing
        pRGB = Nothing
        pPolygon = Nothing
        pWorkspace = Nothing
        pWorkspaceFactory = Nothing
        pFeatureLayer = Nothing
        pFeatureClass = Nothing
        pFeature = Nothing
        ' Keeps the success path from falling through into the error handler.
        Exit Sub
ErrHand:
        ErrHandler(Err.Number, Err.Description, "mask", "ITool", gxerl)
    End Sub

    Private Sub ITool_OnMouseMove(ByVal Button As Integer, ByVal Shift As Integer, ByVal X As Integer, ByVal Y As Integer) Implements ESRI.ArcGIS.SystemUI.ITool.OnMouseMove

    End Sub

    Private Sub ITool_OnMouseUp(ByVal Button As Integer, ByVal Shift As Integer, ByVal X As Integer, ByVal Y As Integer) Implements ESRI.ArcGIS.SystemUI.ITool.OnMouseUp

    End Sub

    Private Sub ITool_Refresh(ByVal hDC As Integer) Implements ESRI.ArcGIS.SystemUI.ITool.Refresh

    End Sub

    Private Sub DeactivateTool()
        ' Clearing CurrentTool leaves ArcMap with no active tool. This relies on ITool_Deactivate
        ' returning True.
        m_App.CurrentTool = Nothing

    End Sub

#End Region


    Private Const COMMAND_CAPTION As String = "Draw Polygon"
End Class
