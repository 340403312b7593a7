Imports System.Runtime.InteropServices

<ComClass("9C15B6B0-E149-467B-8F8A-B7307BEDFE19", "5D60BD8C-54EB-4053-8D7C-98A2DD46F5D3", "515E1D68-14FC-4B81-8F83-8C3318A41ABE"), _
ProgId("APEX.SelectApexSubs")> _
Partial Public Class SelectApexSubs
    Implements ESRI.ArcGIS.SystemUI.ITool
    Implements ESRI.ArcGIS.SystemUI.ICommand
    ''' <summary>
    ''' Set in OnCreate; OnMouseUp reads the active document from it on every release.
    ''' </summary>
    Dim pApp As ESRI.ArcGIS.Framework.IApplication
    Private m_pFeedbackEnv As ESRI.ArcGIS.Display.NewEnvelopeFeedback
    Private m_bIsMouseDown As Boolean
    Private m_pPoint As ESRI.ArcGIS.Geometry.IPoint
    Private m_pEditLayer As ESRI.ArcGIS.Carto.IFeatureLayer
    Private m_pSelEnv As ESRI.ArcGIS.Carto.ISelectionEnvironment

#Region "Component Category Registration"
    ''' <summary>
    ''' Registering in the MxCommands category lets ArcMap list this tool among its commands.
    ''' </summary>
    <ComRegisterFunction()> Public Shared Sub Reg(ByVal regKey As String)
        ESRI.ArcGIS.ADF.CATIDs.MxCommands.Register(regKey)
    End Sub

    <ComUnregisterFunction()> Public Shared Sub Unreg(ByVal regKey As String)
        ESRI.ArcGIS.ADF.CATIDs.MxCommands.Unregister(regKey)
    End Sub
#End Region

    ''' <summary>
    ''' Not a finalizer; these references are dropped only when this is called explicitly.
    ''' </summary>
    Public Sub Class_Terminate_Renamed()
        m_pFeedbackEnv = Nothing
        m_pPoint = Nothing
        m_pEditLayer = Nothing
        m_pSelEnv = Nothing
    End Sub

#Region "ICommand Implementations"
    Public ReadOnly Property ICommand_Bitmap() As Integer Implements ESRI.ArcGIS.SystemUI.ICommand.Bitmap
        Get

        End Get
    End Property

    Public ReadOnly Property ICommand_Caption() As String Implements ESRI.ArcGIS.SystemUI.ICommand.Caption
        Get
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
            Return False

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
            Return "Selects features in the map by rectangle"

        End Get
    End Property

    Public ReadOnly Property ICommand_Name() As String Implements ESRI.ArcGIS.SystemUI.ICommand.Name
        Get
            Return "Developer Samples_Select"

        End Get
    End Property

    Public ReadOnly Property ICommand_Tooltip() As String Implements ESRI.ArcGIS.SystemUI.ICommand.Tooltip
        Get
            Return "Select Features"

        End Get
    End Property

    Private Sub ICommand_OnClick() Implements ESRI.ArcGIS.SystemUI.ICommand.OnClick

    End Sub

    ''' <summary>
    ''' The hook is kept as the application; mouse release depends on it being set here.
    ''' </summary>
    Private Sub ICommand_OnCreate(ByVal hook As Object) Implements ESRI.ArcGIS.SystemUI.ICommand.OnCreate
        pApp = hook
    End Sub
#End Region

#Region "ITool Implementations"
    Private Function ITool_Deactivate() As Boolean Implements ESRI.ArcGIS.SystemUI.ITool.Deactivate
        ' Returning True lets the user switch to another tool at any time.
        ITool_Deactivate = True

    End Function

    Private Function ITool_OnContextMenu(ByVal X As Integer, ByVal Y As Integer) As Boolean Implements ESRI.ArcGIS.SystemUI.ITool.OnContextMenu

    End Function

    Private Sub ITool_OnDblClick() Implements ESRI.ArcGIS.SystemUI.ITool.OnDblClick

    End Sub

    Private Sub ITool_OnKeyDown(ByVal KeyCode As Integer, ByVal Shift As Integer) Implements ESRI.ArcGIS.SystemUI.ITool.OnKeyDown

    End Sub

    Private Sub ITool_OnKeyUp(ByVal KeyCode As Integer, ByVal Shift As Integer) Implements ESRI.ArcGIS.SystemUI.ITool.OnKeyUp

    End Sub

    Private Sub ITool_OnMouseDown(ByVal Button As Integer, ByVal Shift As Integer, ByVal X As Integer, ByVal Y As Integer) Implements ESRI.ArcGIS.SystemUI.ITool.OnMouseDown

        Dim pFLayer As ESRI.ArcGIS.Carto.IFeatureLayer
        Dim pLayer As ESRI.ArcGIS.Carto.ILayer

        'Get Polygon Layer
        Dim pEnumLayer As ESRI.ArcGIS.Carto.IEnumLayer

        ' A fresh environment on each press, so the combination method set on release never
        ' carries over.
        m_pSelEnv = New ESRI.ArcGIS.Carto.SelectionEnvironment

        ' Needs mGlobals.m_pMxDoc and m_pActView set beforehand; this class assigns them only on
        ' mouse release. Nothing with True walks every layer, including those inside group layers.
        pEnumLayer = mGlobals.m_pMxDoc.FocusMap.Layers(Nothing, True)
        pEnumLayer.Reset()

        pLayer = pEnumLayer.Next
        Do While Not pLayer Is Nothing
            If TypeOf pLayer Is ESRI.ArcGIS.Carto.IFeatureLayer Then
                ' Exact name match; the first such feature layer wins. Making it selectable lets
                ' SelectByShape pick it.
                If pLayer.Name = "SWAT Subbasins" Then
                    pFLayer = pLayer
                    pFLayer.Selectable = True
                    Exit Do
                End If
            End If
            pLayer = pEnumLayer.Next
        Loop
        ' Without the layer no press is recorded, so moves draw nothing and m_pEditLayer keeps its
        ' earlier value.
        If pFLayer Is Nothing Then Exit Sub

        'Set this to Edit Layer
        m_pEditLayer = pFLayer

        ' Press point in map units; it seeds the rubber band and is the click point if no drag
        ' follows.
        m_pPoint = mGlobals.m_pActView.ScreenDisplay.DisplayTransformation.ToMapPoint(X, Y)

        m_bIsMouseDown = True

        ' The feedback is created only on the first move, so Nothing at release means a plain
        ' click.
        m_pFeedbackEnv = Nothing    'init to nothing

    End Sub

    Private Sub ITool_OnMouseMove(ByVal Button As Integer, ByVal Shift As Integer, ByVal X As Integer, ByVal Y As Integer) Implements ESRI.ArcGIS.SystemUI.ITool.OnMouseMove
        On Error GoTo ErrorHandler

        ' Ignore moves unless a press on the subbasin layer was recorded.
        If m_bIsMouseDown = False Then Exit Sub

        If m_pFeedbackEnv Is Nothing Then
            ' Created on the first move so it starts from the press point before m_pPoint is
            ' overwritten below.
            m_pFeedbackEnv = New ESRI.ArcGIS.Display.NewEnvelopeFeedback                'Add references to esriDisplay and esriSystem libraries
            m_pFeedbackEnv.Display = mGlobals.m_pActView.ScreenDisplay
            m_pFeedbackEnv.Start(m_pPoint)                                        'Start the rubber band geometry at the mouse-down point
        End If

        'Return rubber band geometry to current mouse point
        m_pPoint = mGlobals.m_pActView.ScreenDisplay.DisplayTransformation.ToMapPoint(X, Y)
        ' From here m_pPoint is the last drag point, not the press point.
        m_pFeedbackEnv.MoveTo(m_pPoint)

        Exit Sub
ErrorHandler:
        MsgBox("An error has occured within the Zoom Out Tool" & vbCr & vbCr & "Error Details : " & Err.Description, MsgBoxStyle.Exclamation + MsgBoxStyle.OKOnly, "Error")

    End Sub

    Private Sub ITool_OnMouseUp(ByVal Button As Integer, ByVal Shift As Integer, ByVal X As Integer, ByVal Y As Integer) Implements ESRI.ArcGIS.SystemUI.ITool.OnMouseUp

        On Error GoTo Label1
        'Perform auto-select only HUC12s selected by mouse
        Dim pEnv As ESRI.ArcGIS.Geometry.IEnvelope
        Dim pFeature As ESRI.ArcGIS.Geodatabase.IFeature
        Dim pFeatSel As ESRI.ArcGIS.Carto.IFeatureSelection
        Dim pFeatCursor As ESRI.ArcGIS.Geodatabase.IFeatureCursor
        Dim pFeatLayer As ESRI.ArcGIS.Carto.IFeatureLayer
        Dim pPubArray As ESRI.ArcGIS.esriSystem.IArray
        Dim index As Integer

        ' Only the left button selects; other buttons reset the press state and return.
        If Button = 1 Then
            pPubArray = New ESRI.ArcGIS.esriSystem.Array
            pFeatSel = m_pEditLayer
            ' Refreshed on each release so later handlers, including OnMouseDown, see the current
            ' document.
            mGlobals.m_pMxDoc = pApp.Document
            mGlobals.m_pActView = mGlobals.m_pMxDoc.FocusMap

            'Check to see if user is simply clicking in on a single HUC12
            If Shift = 0 Then
                mGlobals.m_pActView.PartialRefresh(ESRI.ArcGIS.Carto.esriViewDrawPhase.esriViewGeoSelection, Nothing, Nothing)
            End If

            If Not m_pFeedbackEnv Is Nothing Then
                pEnv = m_pFeedbackEnv.Stop          'Return the current geometry and clear 'rubber band'

                ' Shift 0 means no modifier key; any other value, including Ctrl alone, adds to
                ' the existing selection.
                If Shift = 0 Then
                    'Use 'esriSelectionResultNew' for simple mouse-over selection
                    m_pSelEnv.CombinationMethod = ESRI.ArcGIS.Carto.esriSelectionResultEnum.esriSelectionResultNew
                    ' SelectByShape works on every selectable layer in the focus map, not only the
                    ' subbasin layer.
                    Call mGlobals.m_pMxDoc.FocusMap.SelectByShape(pEnv, m_pSelEnv, False)   'To select features contained in to exact shape (and not by shape 'Envelope'), use 'True' for last option
                Else
                    'Use 'esriSelectionResultAdd' for SHIFT to add to existing selection
                    m_pSelEnv.CombinationMethod = ESRI.ArcGIS.Carto.esriSelectionResultEnum.esriSelectionResultAdd
                    Call mGlobals.m_pMxDoc.FocusMap.SelectByShape(pEnv, m_pSelEnv, False)   'To select features contained in to exact shape (and not by shape 'Envelope'), use 'True' for last option
                End If

                mGlobals.m_pActView.Refresh()

                'Determine which layer(s) to search based on Source Data List selections
                sel_QueryGetOnlyOneFeatureLayerSelected(pApp, m_pEditLayer.Name)

                mGlobals.m_pActView.PartialRefresh(ESRI.ArcGIS.Carto.esriViewDrawPhase.esriViewGeoSelection, Nothing, Nothing)
            Else
                'Single mouse-click selection
                'Shift click is 'Add' to selection
                If Shift <> 0 Then
                    mGlobals.m_pActView.PartialRefresh(ESRI.ArcGIS.Carto.esriViewDrawPhase.esriViewGeography, Nothing, Nothing)     'Redraw map, so selected features are highlighted
                Else
                    'If Shift is not used, clear the current selections
                    pFeatSel.Clear()
                End If
                If Shift = 0 Then
                    m_pSelEnv.CombinationMethod = ESRI.ArcGIS.Carto.esriSelectionResultEnum.esriSelectionResultNew
                    Call mGlobals.m_pMxDoc.FocusMap.SelectByShape(m_pPoint, m_pSelEnv, False)   'To select features contained in to exact shape (and not by shape 'Envelope'), use 'True' for last option
                Else
                    m_pSelEnv.CombinationMethod = ESRI.ArcGIS.Carto.esriSelectionResultEnum.esriSelectionResultAdd
                    Call mGlobals.m_pMxDoc.FocusMap.SelectByShape(m_pPoint, m_pSelEnv, False)   'To select features contained in to exact shape (and not by shape 'Envelope'), use 'True' for last option
                End If

                mGlobals.m_pActView.Refresh()

                'Determine which layer(s) to search based on Source Data List selections
                pFeatSel = m_pEditLayer
                ' Only the click path checks for an empty result; it resets the press state and
                ' skips the list update.
                If pFeatSel.SelectionSet.Count = 0 Then

                    m_pFeedbackEnv = Nothing        'Reset Envelope feedback to nothing
                    m_bIsMouseDown = False
                    MsgBox("None is selected", MsgBoxStyle.OKOnly + MsgBoxStyle.Exclamation, "ArcAPEX")
                    frmSelSubbasinsForm.WindowState = FormWindowState.Normal
                    Exit Sub
                End If
            End If

            pFeatSel.SelectionSet.Refresh()


            If Shift = 0 Then
                mGlobals.m_pActView.PartialRefresh(ESRI.ArcGIS.Carto.esriViewDrawPhase.esriViewGeoSelection, m_pEditLayer, Nothing)           'Redraw map, so selected features are highlighted
            End If

            mGlobals.m_pActView.Refresh()

            m_pFeedbackEnv = Nothing    'Reset Envelope feedback to nothing
            m_bIsMouseDown = False
        Else
            m_pFeedbackEnv = Nothing
            m_bIsMouseDown = False
            Exit Sub
        End If

        ' An empty query with recycling off returns every selected feature as its own object.
        pFeatSel.SelectionSet.Search(Nothing, False, pFeatCursor)
        pFeature = pFeatCursor.NextFeature

        Do Until pFeature Is Nothing
            ' The field at position 2 must equal the list items in type and value; a miss gives
            ' -1, SetSelected throws, and the handler below clears the selection.
            index = frmSelSubbasinsForm.lstSubs.Items.IndexOf(pFeature.Value(2))
            ' Items are only set, never cleared, so list picks from earlier selections stay
            ' selected.
            frmSelSubbasinsForm.lstSubs.SetSelected(index, True)
            pFeature = pFeatCursor.NextFeature
        Loop
        Marshal.ReleaseComObject(pFeatCursor)

        If Shift = 0 Then
        End If

        frmMainSwatApexForm.WindowState = FormWindowState.Normal
        frmSelSubbasinsForm.WindowState = FormWindowState.Normal
        Exit Sub

' Any error above lands here: the press state is reset and the subbasin layer's selection is
' cleared.
Label1:
        m_pFeedbackEnv = Nothing                                        'Reset Envelope feedback to nothing
        m_bIsMouseDown = False
        mGlobals.m_pActView.PartialRefresh(ESRI.ArcGIS.Carto.esriViewDrawPhase.esriViewGeoSelection, m_pEditLayer, Nothing)
        If Not pFeatSel Is Nothing Then pFeatSel.Clear()
        mGlobals.m_pActView.Refresh()
        MsgBox("Select subbasins again", MsgBoxStyle.OKOnly + MsgBoxStyle.Exclamation, "ArcAPEX")

    End Sub

    Public ReadOnly Property ITool_Cursor() As Integer Implements ESRI.ArcGIS.SystemUI.ITool.Cursor
        Get
            ITool_Cursor = 1
        End Get
    End Property

    Private Sub ITool_Refresh(ByVal hDC As Integer) Implements ESRI.ArcGIS.SystemUI.ITool.Refresh

    End Sub
#End Region

    Private Const COMMAND_CAPTION As String = "Select Features"
End Class
