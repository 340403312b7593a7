' Provides an ArcMap tool for sketching a mask polygon in a single mouse press. On the press it
' tracks a rubber-band polygon, draws it in red and stores it as a feature in a new polygon
' shapefile in the project's shape folder. It then adds the shapefile as a layer and passes that
' layer to frmMask and its data source to frmMainForm.txtMask. OnCreate must run first, because
' m_App supplies the document and is also used to clear the current tool. After each polygon the
' tool removes itself as the current tool, so the user must pick it again for another mask.
Imports ESRI.ArcGIS.ADF.BaseClasses
Imports ESRI.ArcGIS.ADF.CATIDs
Imports ESRI.ArcGIS.SystemUI
Imports ESRI.ArcGIS.Framework
Imports ESRI.ArcGIS.Geometry
Imports ESRI.ArcGIS.esriSystem
Imports ESRI.ArcGIS.Carto
Imports ESRI.ArcGIS.Display
Imports ESRI.ArcGIS.Geodatabase
Imports System.Runtime.InteropServices

<Guid("E7A26DCD-9C94-46FD-A760-AB5B81558029")> _
<ComClass("E7A26DCD-9C94-46FD-A760-AB5B81558029", "3B20EFEE-2B08-4890-AC3B-450C0AF7D576", "183A5009-901D-4366-A7AC-17E00C2F7B4F")> _
<ProgId("SWAT_WD.Mask")> _
Public Class Mask
    Implements ESRI.ArcGIS.SystemUI.ICommand
    Implements ESRI.ArcGIS.SystemUI.ITool

    ''' <summary>
    ''' Set in OnCreate, and read by OnMouseDown and DeactivateTool.
    ''' </summary>
    Private m_App As IApplication

#Region "COM Registration Function(s)"
    ''' <summary>
    ''' Registration in the MxCommands category lets ArcMap list the tool in its Customize dialog.
    ''' </summary>
    <ComRegisterFunction()> _
    Public Shared Sub Reg(ByVal regKey As String)
        MxCommands.Register(regKey)
    End Sub
    <ComUnregisterFunction()> _
    Public Shared Sub Unreg(ByVal regKey As String)
        MxCommands.Unregister(regKey)
    End Sub

#End Region

#Region "Overriden Class Methods"

    Public ReadOnly Property ICommand_Bitmap() As Integer Implements ESRI.ArcGIS.SystemUI.ICommand.Bitmap
        Get

        End Get
    End Property
    Public ReadOnly Property ICommand_Caption() As String Implements ESRI.ArcGIS.SystemUI.ICommand.Caption
        Get
            ICommand_Caption = COMMAND_CAPTION
        End Get
    End Property
    Public ReadOnly Property ICommand_Category() As String Implements ESRI.ArcGIS.SystemUI.ICommand.Category
        Get
            ICommand_Category = "APEX"
        End Get
    End Property
    Public ReadOnly Property ICommand_Checked() As Boolean Implements ESRI.ArcGIS.SystemUI.ICommand.Checked
        Get

        End Get
    End Property
    Public ReadOnly Property ICommand_Enabled() As Boolean Implements ESRI.ArcGIS.SystemUI.ICommand.Enabled
        Get
            ' The tool is always available, whether or not a map has layers.
            ICommand_Enabled = True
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

            ICommand_Name = "Draw Polygon"

        End Get
    End Property
    Public Sub ICommand_OnClick() Implements ESRI.ArcGIS.SystemUI.ICommand.OnClick

    End Sub
    ''' <summary>
    ''' hook is the IApplication that ArcMap passes in, and the implicit conversion fails if any
    ''' other object arrives.
    ''' </summary>
    Public Sub ICommand_OnCreate(ByVal hook As Object) Implements ESRI.ArcGIS.SystemUI.ICommand.OnCreate
        m_App = hook
    End Sub
    Public ReadOnly Property ICommand_Tooltip() As String Implements ESRI.ArcGIS.SystemUI.ICommand.Tooltip
        Get

        End Get
    End Property
    Public ReadOnly Property ITool_Cursor() As Integer Implements ESRI.ArcGIS.SystemUI.ITool.Cursor
        Get
            ITool_Cursor = frmMainForm.ImageList1.Images.Item(3)
        End Get
    End Property
    ''' <summary>
    ''' Returning True lets ArcMap switch to another tool at any time.
    ''' </summary>
    Public Function ITool_Deactivate() As Boolean Implements ESRI.ArcGIS.SystemUI.ITool.Deactivate
        Return True
    End Function
    Public Function ITool_OnContextMenu(ByVal X As Integer, ByVal Y As Integer) As Boolean Implements ESRI.ArcGIS.SystemUI.ITool.OnContextMenu

    End Function
    Public Sub ITool_OnDblClick() Implements ESRI.ArcGIS.SystemUI.ITool.OnDblClick

    End Sub
    Public Sub ITool_OnKeyDown(ByVal KeyCode As Integer, ByVal Shift As Integer) Implements ESRI.ArcGIS.SystemUI.ITool.OnKeyDown

    End Sub
    Public Sub ITool_OnKeyUp(ByVal KeyCode As Integer, ByVal Shift As Integer) Implements ESRI.ArcGIS.SystemUI.ITool.OnKeyUp

    End Sub
    ''' <summary>
    ''' All the work happens on one press. TrackNew then follows the mouse itself until the polygon
    ''' is finished, so Button, X and Y of the press are not used.
    ''' </summary>
    Private Sub ITool_OnMouseDown(ByVal Button As Integer, ByVal Shift As Integer, ByVal X As Integer, ByVal Y As Integer) Implements ESRI.ArcGIS.SystemUI.ITool.OnMouseDown
        ' A failure jumps straight to the handler and skips the rest, DeactivateTool included, so
        ' the tool then stays current.
        On Error GoTo ErrHandler

        Dim pMxDoc As ESRI.ArcGIS.ArcMapUI.IMxDocument = m_App.Document
        Dim pActiveView As IActiveView = pMxDoc.FocusMap
        ' Despite its name, pPoint holds the polygon returned by TrackNew.
        Dim pPoint As IPolygon
        Dim pMap As IMap = pMxDoc.FocusMap

        'Get the screen display
        Dim pDisp As IScreenDisplay = pActiveView.ScreenDisplay

        Dim pFeat As IFeature

        'Instantiate a new RubberPolygon
        Dim pRubberEnvelope As IRubberBand = New RubberPolygon

        'Create a new simple fill symbol
        Dim pSimplefillSymbol As ISimpleFillSymbol
        Dim pFillColor As IRgbColor

        Dim pWorkspaceFactory As IWorkspaceFactory
        Dim pWorkspace As IWorkspace
        Dim pMaskFLayer As IFeatureLayer
        Dim pMaskFClass As IFeatureClass

        With frmMainForm.SwatWorkspace
            ' The shapefile goes into the project's shape folder, taken from the main form's
            ' workspace.
            Dim strShpWksp As String = .wsn(SWWorkspace.mxeSWDir.mxeSWDirShape)

            Dim strShpName As String
            ' ws_uniqueFilename is called with the base "mask", and the same name is then used for
            ' both the shapefile and the layer.
            strShpName = ws_uniqueFilename(strShpWksp, "mask", "")
            pWorkspaceFactory = New ESRI.ArcGIS.DataSourcesFile.ShapefileWorkspaceFactory
            ' The shape folder is opened as a shapefile workspace, which ws_createShapefile3 needs
            ' as its target.
            pWorkspace = pWorkspaceFactory.OpenFromFile(strShpWksp, 0)

            pMaskFLayer = New FeatureLayer
            ' The shapefile is created before tracking starts, using the map's spatial reference
            ' so that the stored coordinates match the sketched ones.
            pMaskFClass = ws_createShapefile3(pWorkspace, strShpName, esriGeometryType.esriGeometryPolygon, pMap.SpatialReference, Nothing, Nothing)

            pSimplefillSymbol = New SimpleFillSymbol
            ' Only Red is set on the new color, so the fill comes out as pure red (255, 0, 0).
            pFillColor = New RgbColor
            pFillColor.Red = 255
            pSimplefillSymbol.Color = pFillColor

            'Track the rubber polygon using the screen display
            pPoint = pRubberEnvelope.TrackNew(pDisp, pSimplefillSymbol)

            ' The finished polygon is painted straight onto the screen with the same symbol and no
            ' cache, before the layer itself exists.
            With pDisp
                '-- Prepare the display for drawing
                .StartDrawing(.hDC, ESRI.ArcGIS.Display.esriScreenCache.esriNoScreenCache)

                .SetSymbol(pSimplefillSymbol)

                '-- Draw the selection geometry
                .DrawPolygon(pPoint)

                '-- Finish drawing
                .FinishDrawing()
            End With

            ' One feature takes the tracked polygon as its shape, and Store writes it into the
            ' shapefile.
            pFeat = pMaskFClass.CreateFeature
            pFeat.Shape = pPoint
            pFeat.Store()

            ' The layer is bound to the new feature class and named after the shapefile before it
            ' joins the focus map.
            pMaskFLayer.FeatureClass = pMaskFClass
            pMaskFLayer.Name = strShpName
            pMap.AddLayer(pMaskFLayer)
            ' frmMask receives the layer before it is shown. The refresh repaints the map with the
            ' new layer, and txtMask receives the layer's full data source name.
            frmMask.DefInstance.MaskFeatureLayer = pMaskFLayer
            pMxDoc.ActiveView.Refresh()
            frmMainForm.txtMask.Text = lyr_dataSource(pMaskFLayer, mAGUtil.mxeDTNameType.mxeDTNameTypeFullName)
            frmMask.DefInstance.Show()

            'Calling procedure to deactivate the tool
            Call DeactivateTool()
        End With

        ' Clearing the references happens only on the normal path; on the error path the garbage
        ' collector releases them.
        pMxDoc = Nothing
        pMap = Nothing
        pActiveView = Nothing
        pDisp = Nothing
        pRubberEnvelope = Nothing
        pSimplefillSymbol = Nothing
        pFillColor = Nothing
        pPoint = Nothing
        pWorkspace = Nothing
        pWorkspaceFactory = Nothing
        pMaskFLayer = Nothing
        pMaskFClass = Nothing
        pFeat = Nothing

Exit Sub
ErrHandler:
        ' The shared handler receives the error number and description, the labels "mask" and
        ' "ITool", and gxerl.
        Call ErrHandler(Err.Number, Err.Description, "mask", "ITool", gxerl)
    End Sub
    Private Sub ITool_OnMouseMove(ByVal Button As Integer, ByVal Shift As Integer, ByVal X As Integer, ByVal Y As Integer) Implements ESRI.ArcGIS.SystemUI.ITool.OnMouseMove

    End Sub
    Private Sub ITool_OnMouseUp(ByVal Button As Integer, ByVal Shift As Integer, ByVal X As Integer, ByVal Y As Integer) Implements ESRI.ArcGIS.SystemUI.ITool.OnMouseUp

    End Sub
    Private Sub ITool_Refresh(ByVal hDC As Integer) Implements ESRI.ArcGIS.SystemUI.ITool.Refresh

    End Sub

#End Region

#Region "User defined functions and methods"

    ''' <summary>
    ''' Clearing CurrentTool ends this tool, so a later press on the map does not create another
    ''' mask shapefile.
    ''' </summary>
    Private Sub DeactivateTool()
        'Deactivate the tool by setting the current tool to nothing
        m_App.CurrentTool = Nothing
    End Sub

#End Region

End Class
