' Shared helpers and global state for the APEX add-in: form instances, global variables, Win32
' window placement, type-code enums and utility routines for tables, raster extents, progress
' dialogs and file deletion. StepProgressor and ProgressDialog work as a pair. The first builds a
' cancelable step progressor parented to m_pApp's window, and the second casts that same object to
' a progress dialog, sets its text and shows it. SetExtent moves each edge of a source envelope
' onto a raster's cell grid, allowing a margin. TSTypeIsExit and SetExtent use On Error handling,
' so their failures come back as False or Nothing rather than as exceptions.
Option Strict Off
Option Explicit On

Imports ESRI.ArcGIS.Carto
Imports ESRI.ArcGIS.Framework
Imports ESRI.ArcGIS.ArcMapUI
Imports ESRI.ArcGIS.esriSystem
Imports ESRI.ArcGIS.Catalog
Imports ESRI.ArcGIS.CatalogUI
Imports ESRI.ArcGIS.ADF
Imports ESRI.ArcGIS.Geodatabase
Imports ESRI.ArcGIS.Geometry
Imports ESRI.ArcGIS.Display
Imports ESRI.ArcGIS.DataSourcesGDB
Imports ESRI.ArcGIS.DataSourcesRaster
Imports ESRI.ArcGIS.DataSourcesFile

Imports System.IO
Imports System.Security.Permissions
Imports Scripting

Module mCommon

    Public Const COMMAND_CATEGORY As String = "APEX"
    Public Const THIS_PROJECT As String = "APEX"

    Public frmProjectNewForm As frmProjectSetUp
    Public frmAboutForm As frmAbout

    Public frmHelpFormCmd As frmHelpMain

    Public gx_vPointID As Object
    Public gx_ErrorLine As String
    Public gxdic As Scripting.IDictionary
    Public gm_startBrowseLoc As String

    ''' <summary>
    ''' TopMost uses this Win32 call with the constants below to change only a window's z-order.
    ''' </summary>
    Public Declare Function SetWindowPos Lib "user32" (ByVal hwnd As Int32, ByVal hWndInsertAfter As Int32, ByVal X As Int32, ByVal Y As Int32, ByVal cx As Int32, ByVal cy As Int32, ByVal wFlags As Int32) As Int32
    ''' <summary>
    ''' Blocks the calling thread, so calling it on the UI thread also freezes any windows that
    ''' thread owns for the whole duration.
    ''' </summary>
    Public Sub Sleep(ByVal dwMilliseconds As Integer)
        System.Threading.Thread.Sleep(dwMilliseconds)
    End Sub

    Public Const HWND_TOPMOST As Short = -1
    ''' <summary>
    ''' SWP_NOSIZE + SWP_NOMOVE equals 3, which tells SetWindowPos to ignore the x, y, cx and cy
    ''' arguments.
    ''' </summary>
    Public Const SWP_NOSIZE As Short = &H1
    Public Const SWP_NOMOVE As Short = &H2
    Public Const HWND_NOTOPMOST As Short = -2

    ''' <summary>
    ''' The three enums use separate numeric ranges (90s, 300s and 60s), so their values never
    ''' overlap.
    ''' </summary>
    Public Enum mshDATATYPE_WORKSPACE 'INTEGER
        eRASTER_mshDATATYPE_WORKSPACE = 90
        eSHAPE_mshDATATYPE_WORKSPACE = 91
        eARCINFO_mshDATATYPE_WORKSPACE = 92
        eTABLE_mshDATATYPE_WORKSPACE = 93
        eSDE_mshDATATYPE_WORKSPACE = 94
    End Enum

    Public Enum mshWS_PROGIDTYPE 'INTEGER
        eAccessworkspacefactory = 300
        eShapeFileWorkspaceFactory = 301
    End Enum

    Public Enum mshDATATYPE_OPENLAYER 'INTEGER
        ePOINT_mshDATATYPE_OPENLAYER = 60
        eLINE_mshDATATYPE_OPENLAYER = 61
        ePOLY_mshDATATYPE_OPENLAYER = 62
        eRASTER_mshDATATYPE_OPENLAYER = 63
        eSHAPE_mshDATATYPE_OPENLAYER = 64
        eTIN_mshDATATYPE_OPENLAYER = 65
        eALL_mshDATATYPE_OPENLAYER = 66
        eGDB_mshDATATYPE_OPENLAYER = 67
    End Enum

    ''' <summary>
    ''' Returns True when the workspace that ws_OpenAccessDatabase opens contains a table named
    ''' TSType. Under On Error Resume Next, a workspace that fails to open or a missing table leaves
    ''' myTable as Nothing, so the result is False rather than an error.
    ''' </summary>
    Function TSTypeIsExit(ByRef sDatabaseName As String) As Boolean
        On Error Resume Next
        Dim pWorkspace As IFeatureWorkspace

        ' The extra parentheses pass a copy of the string, so the callee cannot change the
        ' caller's variable even though the parameter is ByRef.
        pWorkspace = ws_OpenAccessDatabase((sDatabaseName))
        Dim myTable As ITable
        myTable = pWorkspace.OpenTable("TSType")

        If Not (myTable Is Nothing) Then
            TSTypeIsExit = True
        Else
            TSTypeIsExit = False
        End If

    End Function

    ''' <summary>
    ''' Removes any existing entry before adding, so a duplicate key replaces the old value instead
    ''' of making Add raise an error.
    ''' </summary>
    Public Sub saveVariantToDictionary(ByRef pDict As Scripting.IDictionary, ByRef vKey As Object, ByRef vValue As Object)
        If pDict.Exists(vKey) Then
            pDict.Remove(vKey)
        End If

        pDict.Add(vKey, vValue)
    End Sub
    ''' <summary>
    ''' Raises the form above all non-topmost windows without moving or resizing it. It is declared
    ''' as a Function but assigns no result, so callers receive Nothing.
    ''' </summary>
    Function TopMost(ByRef f As System.Windows.Forms.Form)
        SetWindowPos(f.Handle.ToInt32, HWND_TOPMOST, 0, 0, 0, 0, SWP_NOSIZE + SWP_NOMOVE)
    End Function

    ''' <summary>
    ''' Returns a copy of pSrceExtent with each edge moved onto a cell boundary of the first band of
    ''' pTargetR, counted in whole cells inward from the raster's own edge. On error it calls
    ''' ErrHandler and returns Nothing.
    ''' </summary>
    Function SetExtent(ByRef pSrceExtent As IEnvelope, ByRef pTargetR As IRaster, ByRef dblMargin As Double) As IEnvelope
        On Error GoTo L0
        Dim LeafE As IEnvelope
        LeafE = New Envelope
        Dim lcn As Integer
        Dim pR As IRasterBand
        Dim pRBC As IRasterBandCollection
        Dim pRProp As IRasterProps
        pRBC = pTargetR
        pR = pRBC.Item(0)
        pRProp = pR
        ' These four lines simplify to the source extent's own values, and the loops below
        ' overwrite every edge.
        LeafE.XMin = pRProp.Extent.XMin + (pSrceExtent.XMin - pRProp.Extent.XMin)
        LeafE.YMin = pRProp.Extent.YMin + (pSrceExtent.YMin - pRProp.Extent.YMin)
        LeafE.XMax = pRProp.Extent.XMax + (pSrceExtent.XMax - pRProp.Extent.XMax)
        LeafE.YMax = pRProp.Extent.YMax + (pSrceExtent.YMax - pRProp.Extent.YMax)
        'calculate    
        lcn = 0
        ' Steps in whole cells from the raster edge until it is no farther out than the source
        ' edge plus margin. lcn is an Integer, so the step count may exceed 32767.
        Do While (pRProp.Extent.XMax - pRProp.MeanCellSize.X * lcn) > (pSrceExtent.XMax + dblMargin)
            lcn = lcn + 1
        Loop
        ' Example: raster XMax 1000, cell size 30, source XMax 900 and margin 10 give lcn 3 and
        ' XMax 910. With margin 0 and source XMax 905, lcn becomes 4 and XMax 880, which is inside
        ' the source edge. If the source edge plus the margin already lies beyond the raster edge,
        ' lcn stays 0 and the raster edge is kept.
        LeafE.XMax = pRProp.Extent.XMax - pRProp.MeanCellSize.X * lcn
        lcn = 0
        ' The minimum edges mirror this from the other side, stepping inward until the grid line
        ' is no longer below the source edge minus the margin.
        Do While (pRProp.Extent.XMin + pRProp.MeanCellSize.X * lcn) < (pSrceExtent.XMin - dblMargin)
            lcn = lcn + 1
        Loop
        LeafE.XMin = pRProp.Extent.XMin + pRProp.MeanCellSize.X * lcn
        lcn = 0
        ' The Y edges use MeanCellSize.Y, so cells that are not square snap independently on each
        ' axis.
        Do While (pRProp.Extent.YMax - pRProp.MeanCellSize.Y * lcn) > (pSrceExtent.YMax + dblMargin)
            lcn = lcn + 1
        Loop
        LeafE.YMax = pRProp.Extent.YMax - pRProp.MeanCellSize.Y * lcn
        lcn = 0
        Do While (pRProp.Extent.YMin + pRProp.MeanCellSize.Y * lcn) < (pSrceExtent.YMin - dblMargin)
            lcn = lcn + 1
        Loop
        LeafE.YMin = pRProp.Extent.YMin + pRProp.MeanCellSize.Y * lcn
        pR = Nothing
        pRBC = Nothing
        pRProp = Nothing
        SetExtent = LeafE
        Exit Function
L0:
        ErrHandler(Err.Number, Err.Description, "mcommon", "setExtent", Nothing)
    End Function

    ''' <summary>
    ''' Builds a progressor whose cancel tracker lets the user cancel by clicking and checks for
    ''' cancellation every 5000 ms. The caller supplies the range and step, then passes the result
    ''' to ProgressDialog to display it.
    ''' </summary>
    Public Function StepProgressor(ByRef minRange As Integer, ByRef maxRange As Integer, ByRef stepValue As Integer) As ESRI.ArcGIS.esriSystem.IStepProgressor

        'Create a new cancel tracker
        Dim pCancel As ITrackCancel
        pCancel = New CancelTracker
        'Set the properties of the cancel tracker
        With pCancel
            .CancelOnClick = True
            .CheckTime = 5000
        End With

        'Default minRange = 1, maxRange = 100, stepvalue = 1
        Dim pProgressDialogFactory As ESRI.ArcGIS.Framework.IProgressDialogFactory
        pProgressDialogFactory = New ESRI.ArcGIS.Framework.ProgressDialogFactory
        Dim pStepProgressor As ESRI.ArcGIS.esriSystem.IStepProgressor
        ' m_pApp must already be set, because its hWnd becomes the parent window of the dialog.
        pStepProgressor = pProgressDialogFactory.Create(pCancel, m_pApp.hWnd)
        With pStepProgressor
            .MinRange = minRange
            .MaxRange = maxRange
            .StepValue = stepValue
        End With

        Dim pStepProg As ESRI.ArcGIS.esriSystem.IStepProgressor
        pStepProg = pStepProgressor

        StepProgressor = pStepProg

    End Function

    ''' <summary>
    ''' Expects a progressor made by the progress dialog factory, because it casts that same object
    ''' to IProgressDialog2. The title and description are set before the dialog is shown.
    ''' </summary>
    Public Function ProgressDialog(ByRef Title As String, ByRef Descrip As String, ByRef pStepProg As ESRI.ArcGIS.esriSystem.IStepProgressor) As ESRI.ArcGIS.Framework.IProgressDialog2
        Dim pProgD As ESRI.ArcGIS.Framework.IProgressDialog2
        pProgD = pStepProg
        With pProgD
            .Title = Title
            .Description = Descrip
        End With
        ProgressDialog = pProgD
        pProgD.ShowDialog()
        pStepProg.Show()
    End Function

    ''' <summary>
    ''' Appends one new field with the given name, type and length to pFieldsEdit. Creating a table
    ''' from the collection is left to the caller.
    ''' </summary>
    Public Sub CreateSeriesTable(ByRef pFieldsEdit As IFieldsEdit, _
                             ByRef sFieldName As String, _
                             ByRef lLength As Integer, _
                             ByRef eFieldType As ESRI.ArcGIS.Geodatabase.esriFieldType)

        Dim pFieldEdit As IFieldEdit
        Dim pField As IField

        pField = New Field
        pFieldEdit = pField

        With pFieldEdit
            .Length = lLength
            .Name = sFieldName
            .Type = eFieldType
        End With
        pFieldsEdit.AddField(pField)

    End Sub
    ''' <summary>
    ''' Asserts full file access for the path before deleting, so partially trusted callers higher
    ''' up the stack do not block the FileSystemObject call. A missing folder raises an error to the
    ''' caller.
    ''' </summary>
    Public Sub DeleteFolder(ByVal filename As String)

        Dim fso As New FileSystemObject

        Dim fp As FileIOPermission
        fp = New FileIOPermission(Security.Permissions.FileIOPermissionAccess.AllAccess, filename)
        fp.Assert()

        fso.DeleteFolder(filename, False)
    End Sub
    ''' <summary>
    ''' Uses the same permission assert as DeleteFolder, scoped to this single path.
    ''' </summary>
    Public Sub DeleteFile(ByVal filename As String)

        Dim fso As New FileSystemObject

        Dim fp As FileIOPermission
        fp = New FileIOPermission(Security.Permissions.FileIOPermissionAccess.AllAccess, filename)
        fp.Assert()

        fso.DeleteFile(filename, False) 'If it is set to "True", the file will be deleted compulsorily; if it is set to "False", and if a file is a readoly file, the file will not be deleted.
    End Sub

End Module
