Imports System.Runtime.InteropServices
Imports System.Windows.Forms
Imports ESRI.ArcGIS.ADF.CATIDs
Imports ESRI.ArcGIS.Catalog
Imports ESRI.ArcGIS.CatalogUI
Imports ESRI.ArcGIS.Carto
Imports ESRI.ArcGIS.Framework
Imports ESRI.ArcGIS.SystemUI
Imports ESRI.ArcGIS.ArcMapUI
Imports ESRI.ArcGIS.Geodatabase
Imports ESRI.ArcGIS.Geometry
Imports ESRI.ArcGIS.Controls
Imports ESRI.ArcGIS.Display
Imports ESRI.ArcGIS.esriSystem
Imports ESRI.ArcGIS.GeoAnalyst
Imports ESRI.ArcGIS.SpatialAnalyst

''' <summary>
''' Tool that picks monitoring points by click or rectangle. The ProgId and the ComClass GUIDs
''' identify the registered COM component, so changing them changes how the application finds the
''' tool.
''' </summary>
<ProgId("APEX.Select_Renamed"), _
    ComClass("1301F1E2-E05C-4D1B-8707-B3E98BF76C13", "FD87374B-5B71-4344-A652-6B5E369F5B79", "29EB906F-BF95-4FF2-A7ED-AD794B38D6B8")> _
Public Class Select_Renamed
	Implements ESRI.ArcGIS.SystemUI.ITool
    Implements ESRI.ArcGIS.SystemUI.ICommand
#Region "Class Constants"
    'this class implements the Select Tool command provided by ESRI
    'the code has been modified to use snapping instead of selecting features
    'only the required methods for managing the command are been implemented

    Private Const COMMAND_CAPTION As String = "Select Feature"

#End Region
#Region "Class wide variables"
    'wide private variables to executes the tool
    Private m_pApp As IApplication
    Private m_pFeedbackEnv As INewEnvelopeFeedback 'tracker feeedback to acquire geometry by dragging mouse on the screen

    'needed to snap mouse positione in coordinates and loccking to feature in layer
    Private m_pPoint As IPoint
    Private m_pEditLayer As IFeatureLayer 'layer that will be snapped

    Private m_pSelEnv As ISelectionEnvironment

    'mouse events
    Private m_bIsMouseDown As Boolean
#End Region

#Region "Subs and Functions"
    ''' <summary>
    ''' Runs during COM registration to add the class to the ArcMap command category.
    ''' </summary>
    <ComRegisterFunction()> _
    Public Shared Sub Reg(ByVal regKey As String)

        'Register the COM component with ArcGIS Component Category
        MxCommands.Register(regKey)

    End Sub

    <ComUnregisterFunction()> _
    Public Shared Sub Unreg(ByVal regKey As String)

        'Unregister the COM component with ArcGIS Component Category
        MxCommands.Unregister(regKey)

    End Sub
    Public Sub Class_Terminate_Renamed()
        'Subroutine used to distroy the wide variables

        ''clean up our selection environment object
        m_pApp = Nothing
        m_pFeedbackEnv = Nothing


        'needed to projecte mouse positions in screen coordinates
        m_pPoint = Nothing
        'layer used to snap points that has to be projected from screen to ground coordinates
        m_pEditLayer = Nothing


        m_pSelEnv = Nothing
    End Sub
#End Region

#Region "ICommand implementations"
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
            ICommand_Checked = False
        End Get
    End Property

    Public ReadOnly Property ICommand_Enabled() As Boolean Implements ESRI.ArcGIS.SystemUI.ICommand.Enabled
        Get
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
            ICommand_Message = "Selects features in the map by rectangle"
        End Get
    End Property

    Public ReadOnly Property ICommand_Name() As String Implements ESRI.ArcGIS.SystemUI.ICommand.Name
        Get

            ICommand_Name = "Developer Samples_Select"
        End Get
    End Property

    Public ReadOnly Property ICommand_Tooltip() As String Implements ESRI.ArcGIS.SystemUI.ICommand.Tooltip
        Get
            ICommand_Tooltip = "Select Features"
        End Get
    End Property

    Private Sub ICommand_OnClick() Implements ESRI.ArcGIS.SystemUI.ICommand.OnClick


    End Sub

    Private Sub ICommand_OnCreate(ByVal hook As Object) Implements ESRI.ArcGIS.SystemUI.ICommand.OnCreate
        'bagging the Application object,
        m_pApp = hook


    End Sub

#End Region

#Region "ITool implementations"
    ''' <summary>
    ''' Returning True lets the application switch away from this tool.
    ''' </summary>
    Private Function ITool_Deactivate() As Boolean Implements ESRI.ArcGIS.SystemUI.ITool.Deactivate
        ITool_Deactivate = True

        DeactivateTool()
    End Function

    Public ReadOnly Property ITool_Cursor() As Integer Implements ESRI.ArcGIS.SystemUI.ITool.Cursor
        Get
        End Get
    End Property

    'interface to manage mouse events
    Private Function ITool_OnContextMenu(ByVal X As Integer, ByVal Y As Integer) As Boolean Implements ESRI.ArcGIS.SystemUI.ITool.OnContextMenu

    End Function

    Private Sub ITool_OnDblClick() Implements ESRI.ArcGIS.SystemUI.ITool.OnDblClick

    End Sub

    Private Sub ITool_OnKeyDown(ByVal KeyCode As Integer, ByVal Shift As Integer) Implements ESRI.ArcGIS.SystemUI.ITool.OnKeyDown

    End Sub

    Private Sub ITool_OnKeyUp(ByVal KeyCode As Integer, ByVal Shift As Integer) Implements ESRI.ArcGIS.SystemUI.ITool.OnKeyUp

    End Sub
    ''' <summary>
    ''' Records the start point and the target layer on every press. OnMouseUp relies on
    ''' m_pEditLayer and m_pSelEnv being set here first.
    ''' </summary>
    Private Sub ITool_OnMouseDown(ByVal Button As Integer, ByVal Shift As Integer, ByVal X As Integer, ByVal Y As Integer) Implements ESRI.ArcGIS.SystemUI.ITool.OnMouseDown
        'handles mouse down events for the command
        'all ITool objects can control mouse up/down events on the map

        Dim pDoc As IMxDocument
        Dim pActView As IActiveView

        pDoc = m_pApp.Document
        pActView = pDoc.FocusMap

        'create the Selection Environment and pass to the ESRI base class
        m_pSelEnv = New SelectionEnvironment
        ' The layer comes from whichever main form exists, and frmMainForm is checked first.
        If Not frmMainForm Is Nothing Then
            m_pEditLayer = frmMainForm.MonitoringPoint
        Else
            m_pEditLayer = frmMainSwatApexForm.MonitoringPoint
        End If

        m_pPoint = pActView.ScreenDisplay.DisplayTransformation.ToMapPoint(X, Y)
        m_bIsMouseDown = True
        ' Nothing here marks a plain click. If the mouse never moves before release, OnMouseUp
        ' finds no feedback and takes the point selection path instead of the rectangle path.
        m_pFeedbackEnv = Nothing


    End Sub

    ''' <summary>
    ''' Draws the rubber-band rectangle only while the button is held. The feedback object is
    ''' created on the first move, which is what switches OnMouseUp into rectangle mode.
    ''' </summary>
    Private Sub ITool_OnMouseMove(ByVal Button As Integer, ByVal Shift As Integer, ByVal X As Integer, ByVal Y As Integer) Implements ESRI.ArcGIS.SystemUI.ITool.OnMouseMove
        'handles mouse move events for the command


        On Error GoTo PROC_ERR

        'if mouse is not down exit
        If m_bIsMouseDown = False Then
            Exit Sub
        End If
        Dim pDoc As IMxDocument
        Dim pActView As IActiveView


        pDoc = m_pApp.Document
        pActView = pDoc.FocusMap

        'bag the NewEnvelopeFeedback object
        If m_pFeedbackEnv Is Nothing Then
            m_pFeedbackEnv = New NewEnvelopeFeedback
            m_pFeedbackEnv.Display = pActView.ScreenDisplay

            ' The envelope must start from the mouse-down point stored in m_pPoint, before
            ' m_pPoint is overwritten with the current position below.
            m_pFeedbackEnv.Start(m_pPoint)
        End If

        ' Fencing logic : get points and correct size to fit
        m_pPoint = pActView.ScreenDisplay.DisplayTransformation.ToMapPoint(X, Y)

        m_pFeedbackEnv.MoveTo(m_pPoint)

        pDoc = Nothing
        pActView = Nothing

        Exit Sub
PROC_ERR:
        MsgBox("An error has occured within the Zoom Out Tool" & vbCr & vbCr & _
                "Error Details : " & Err.Description, MsgBoxStyle.Exclamation, "Error")

    End Sub

    ''' <summary>
    ''' Handles only the left button (Button = 1). A rectangle drag selects by envelope, a click
    ''' snaps to the nearest point. The rest then depends on which main form button started the
    ''' tool.
    ''' </summary>
    Private Sub ITool_OnMouseUp(ByVal Button As Integer, ByVal Shift As Integer, ByVal X As Integer, ByVal Y As Integer) Implements ESRI.ArcGIS.SystemUI.ITool.OnMouseUp

        'handles mouse up events for the command

        On Error GoTo PROC_ERR

        Dim pActView As IActiveView
        Dim pDoc As IMxDocument
        Dim pEnv As IEnvelope

        Dim pArr As IArray

        Dim Type00 As String
        Dim newtype As String


        'get the left mouse button


        If Button <> 1 Then

            Exit Sub
        End If

        pArr = New ESRI.ArcGIS.esriSystem.Array



        Dim pFeatSel As IFeatureSelection
        pFeatSel = m_pEditLayer


        pDoc = m_pApp.Document
        pActView = pDoc.FocusMap


        'Standard rectangle selection (no Shift)

        If Shift = 0 Then
            ' Redraws the selection phase before a new non-additive selection, so the previous
            ' highlight is not left on screen.
            pActView.PartialRefresh(esriViewDrawPhase.esriViewGeoSelection, Nothing, Nothing)
        End If

        'Additive rectangle selection (Shift)
        If Not m_pFeedbackEnv Is Nothing Then
            'we are in rectangle selection mode

            'return the shape dragged and try to get the geometry 
            pEnv = m_pFeedbackEnv.Stop()
            ' Without Shift the rectangle replaces the current selection. With any Shift state it
            ' adds to it.
            If Shift = 0 Then
                'replace selection set
                m_pSelEnv.CombinationMethod = esriSelectionResultEnum.esriSelectionResultNew
            Else
                'combine with existing selection
                m_pSelEnv.CombinationMethod = esriSelectionResultEnum.esriSelectionResultAdd
            End If

            pDoc.FocusMap.SelectByShape(pEnv, m_pSelEnv, False)

            'refresh active view after select operation
            pActView.Refresh()

            'Reset not allowing more than one selected
            sel_QueryGetOnlyOneFeatureLayerSelected(m_pApp, m_pEditLayer.Name)

            pActView.PartialRefresh(esriViewDrawPhase.esriViewGeoSelection, Nothing, Nothing)

        Else
            'we are in point selection mode

            'first get the layer selected

            If Shift = 1 Then
                'additive selection
                pActView.PartialRefresh(esriViewDrawPhase.esriViewGeography, Nothing, Nothing)
            Else
                pFeatSel.Clear()
            End If

            Dim xyFound As Boolean

            ' xyFound is False only for a Shift-click (Shift = 1). Every other click passes True.
            If Shift = 1 Then
                xyFound = False
            Else
                xyFound = True
            End If


            'select by snapping
            Dim dSearch As Double
            Dim dSearchX As Double
            If Not frmMainForm Is Nothing Then
                ' The DEM cell size is used as the snapping tolerance in both directions. For
                ' example, a cell size of 30 passes 30 for X and 30 for Y.
                dSearch = frmMainForm.DemCellSize()
            Else
                dSearch = frmMainSwatApexForm.DemCellSize()
            End If
            dSearchX = dSearch
            SelectByShape(m_pApp, m_pEditLayer, m_pPoint, dSearchX, dSearch, xyFound)

            'clear the selection from the active view as we return from select
            pActView.Refresh()

            'get the selection in the focused map
            pFeatSel = m_pEditLayer

            'get result of selection by pPoint
            'take only the first object (there is not the rectangle of selection as in selection by shape, but only a pPoint)
            If pFeatSel.SelectionSet.Count = 0 Then
                'If selection set is empty we do not resize the window

                m_pFeedbackEnv = Nothing
                m_bIsMouseDown = False


                MsgBox("None is selected", MsgBoxStyle.Exclamation, "ArcAPEX")

                'disable "Delineate" button
                If Not (frmMainSwatApexForm Is Nothing) Then
                    frmMainSwatApexForm.cmdDelineateWatershed.Enabled = False
                    frmMainSwatApexForm.cmdUndo.Enabled = False
                Else
                    frmMainForm.cmdDelineateWatershed.Enabled = False

                    frmMainForm.cmdUndo.Enabled = False
                End If

                Exit Sub

            End If
        End If

        pFeatSel.SelectionSet.Refresh()

        'refresh active view after select operation
        If Shift = 0 Then
            pActView.PartialRefresh(esriViewDrawPhase.esriViewGeoSelection, m_pEditLayer, Nothing)
        End If
        Dim cur As ICursor
        Dim featCur As IFeatureCursor



        ' Segmen of code that redefi the outlet

        If gxe_btnIDClicked = mxeBTN.mxeBTN_redefine Then
            Dim pSelSet As ISelectionSet

            pSelSet = pFeatSel.SelectionSet
            pSelSet.Search(Nothing, False, cur)
            featCur = cur
            ' Check if one only
            Dim row00 As IRow
            Dim choice As Integer

            row00 = featCur.NextFeature

            Dim idxType As Integer
            ' The field index is taken from the first row and reused for every row in the loop
            ' further down, which holds because all rows come from the one monitoring point layer.
            If Not row00 Is Nothing Then
                idxType = row00.Fields.FindField("Type")
                Type00 = row00.Value(idxType) 'e.g. "L"
            End If
            Marshal.ReleaseComObject(cur)


            '-1- Check if unique selection
            If pSelSet.Count = 1 Then
                '-2- Check if the type is redefinable
                If Type00 = "L" Or Type00 = "O" Or Type00 = "T" Or Type00 = "M" Then
                    choice = MsgBox("Switch to Inlet of discharging Watershed", MsgBoxStyle.OkCancel, "Redefine Subbasin Outlet")
                    ' redefinition
                    If choice = vbCancel Then
                        pActView.Refresh()

                        m_pFeedbackEnv = Nothing
                        m_bIsMouseDown = False

                        'make fearure not selected
                        pFeatSel.Clear()
                        Exit Sub
                    End If
                    ' newtype
                    newtype = "W"

                    '
                ElseIf Type00 = "P" Or Type00 = "D" Or Type00 = "S" Then
                    ' Point sources (P, D) and permit compliance locations (S) cannot be
                    ' redefined, so the tool stops with no change.
                    Dim names As String
                    If Type00 = "P" Or Type00 = "D" Then
                        names = "Point source of discharge"
                    Else
                        names = "Permit Compliance System"
                    End If
                    MsgBox("Not possible to redefine this type of location", MsgBoxStyle.Critical, names)
                    pFeatSel.Clear()
                    pActView.Refresh()
                    m_pFeedbackEnv = Nothing
                    m_bIsMouseDown = False
                    Exit Sub
                ElseIf Type00 = "I" Or Type00 = "W" Then
                    choice = MsgBox("Switch to Subbasin Outlet", MsgBoxStyle.OkCancel, "Inlet of discharging watershed")
                    ' redefinition
                    If choice = vbCancel Then
                        pActView.Refresh()

                        m_pFeedbackEnv = Nothing
                        m_bIsMouseDown = False

                        'make fearure not selected
                        pFeatSel.Clear()
                        Exit Sub
                    End If
                    ' newtype
                    newtype = "T"
                    '
                End If
            ElseIf pSelSet.Count > 1 Then
                'Ask the user if he/she wants to switch all the location to Inlet or Outlet
                Dim dlgType As mxeDlg
                dlgType = mxeDlg.mxeDlg_redefine
                Dim Msg, Caption As String
                Dim ListBoxType As mxeListBox
                Msg = "Redefine location"
                Caption = "Switch all the selected locations to:"
                ListBoxType = mxeListBox.mxeListBox_selectSingle
                dialogBoxSetting(dlgType, Msg, Caption, ListBoxType)
                frmDialogBox.DefInstance.ShowDialog()
                'If user canceled the command
                If gxe_redefineSelected = mxeRedefine.mxeRedefine_Inlet Then
                    newtype = "W"
                ElseIf gxe_redefineSelected = mxeRedefine.mxeRedefine_Outlet Then
                    newtype = "T"
                Else
                    pFeatSel.Clear()
                    If Not frmMainForm Is Nothing Then
                        frmMainForm.WindowState = FormWindowState.Normal
                    Else
                        frmMainSwatApexForm.WindowState = FormWindowState.Normal

                    End If
                    Exit Sub
                End If
            Else
                MsgBox("None is selected", MsgBoxStyle.Exclamation, "ArcAPEX")

                pActView.Refresh()

                m_pFeedbackEnv = Nothing
                m_bIsMouseDown = False
                Exit Sub
            End If


               'Modify attribute table 
            Dim alertWindow As Boolean
            alertWindow = False

            ' The first cursor was already advanced by NextFeature to read the Type index, so a
            ' fresh cursor is opened to start again at the first row and update every selected
            ' row, including that one.
            pSelSet.Search(Nothing, False, cur)
            featCur = cur


            Dim feat11 As IRow
            feat11 = featCur.NextFeature

            ' Even when the user chose a new type for many points, P, D and S rows are skipped and
            ' only flagged. A single message after the loop reports them, rather than one per row.
            While Not feat11 Is Nothing

                Type00 = feat11.Value(idxType) 'e.g. "L"
                If Type00 = "P" Or Type00 = "D" Or Type00 = "S" Then

                    alertWindow = True
                Else
                    feat11.Value(idxType) = newtype
                    ' Each row is stored as soon as its Type is changed.
                    feat11.Store()
                End If

                feat11 = featCur.NextFeature
            End While
            Marshal.ReleaseComObject(cur)

            If alertWindow = True Then
                MsgBox("At least one of the selected location was not redefined" & Chr(13) & "Permit Compliance System or Point source of discharge", MsgBoxStyle.Exclamation, "ArcAPEX")
            End If



            'make fearure not selected
            pFeatSel.Clear()

            'Change the Symbology
            Rend_ApplyLyrFile(m_pApp, m_pEditLayer, "Type", strAppPath & "LayerFiles\MonitoringPoint.lyr")

            pDoc.UpdateContents()



        ElseIf gxe_btnIDClicked = mxeBTN.mxeBTN_select Then
            Dim pSelSet As ISelectionSet

            pSelSet = pFeatSel.SelectionSet
            pSelSet.Search(Nothing, False, cur)
            featCur = cur
            Dim name11 As IRow
            name11 = featCur.NextFeature
            Dim idxType As Integer
            idxType = name11.Fields.FindField("Type")
            Type00 = name11.Value(idxType)
            While Not name11 Is Nothing
                Type00 = name11.Value(idxType)
                If Type00 = "P" Or Type00 = "D" Or Type00 = "I" Or Type00 = "W" Then
                    MsgBox("At least one of the selected points is an " & _
                    "inlet or point source. Please select again.", _
                       MsgBoxStyle.Information, "ArcAPEX")
                    pFeatSel.Clear()
                    pActView.Refresh()
                    Marshal.ReleaseComObject(cur)
                    Exit Sub
                End If
                name11 = featCur.NextFeature
            End While
            Marshal.ReleaseComObject(cur)
            If Not frmMainSwatApexForm Is Nothing Then
                frmMainSwatApexForm.cmdDelineateWatershed.Enabled = True
                frmMainSwatApexForm.cmdUndo.Enabled = True
            Else
                frmMainForm.cmdDelineateWatershed.Enabled = True
                frmMainForm.cmdUndo.Enabled = True

            End If

            ' The count reported is the size of the selection set that passed the type checks
            ' above.
            MsgBox(pSelSet.Count & " outlets selected.", MsgBoxStyle.Information, "ArcAPEX")

        End If


        pActView.Refresh()


        m_pFeedbackEnv = Nothing
        m_bIsMouseDown = False

        ' With Shift held the tool stays active so more points can be added. Otherwise the tool is
        ' deactivated and the main form window is restored.
        If Shift <> 0 Then
            Exit Sub
        Else

            DeactivateTool()

            If Not frmMainForm Is Nothing Then
                frmMainForm.WindowState = FormWindowState.Normal
            Else
                frmMainSwatApexForm.WindowState = FormWindowState.Normal


            End If

        End If


        Exit Sub

' Any error resets the drag state, clears the selection and disables Delineate and Undo, so those
' buttons cannot act on a partial or failed selection.
PROC_ERR:
        m_pFeedbackEnv = Nothing
        m_bIsMouseDown = False
        pActView.PartialRefresh(esriViewDrawPhase.esriViewGeoSelection, m_pEditLayer, Nothing)
        pFeatSel.Clear()
        pActView.Refresh()
        DeactivateTool()
        MsgBox("Select point again", MsgBoxStyle.Exclamation, "ArcAPEX")

        If Not (frmMainSwatApexForm Is Nothing) Then
            frmMainSwatApexForm.cmdDelineateWatershed.Enabled = False
            frmMainSwatApexForm.cmdUndo.Enabled = False
        Else
            frmMainForm.cmdDelineateWatershed.Enabled = False
            frmMainForm.cmdUndo.Enabled = False
        End If


    End Sub

    Private Sub ITool_Refresh(ByVal hDC As Integer) Implements ESRI.ArcGIS.SystemUI.ITool.Refresh

    End Sub

#End Region
    Private Sub DeactivateTool()



    End Sub
End Class
