' Copies an APEX project to a new folder and points the copy at its new location. The user picks a
' source project database and a destination folder, and the copy handler checks for name clashes.
' It then copies every subfolder and every non-.ldb file beside the source database, opens the
' copied database and rewrites WorkDir in the first MasterProgress row. Both browse handlers use
' the shared gm_startBrowseLoc as the dialog's starting place and read the user's choice back from
' it. A single help menu item is added on load, retargeted on mouse enter, and opens a shared help
' window that is closed along with this form.
Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Imports System.Math
Imports System.IO
Imports System.ComponentModel
Imports Microsoft.VisualBasic.Compatibility

Imports ESRI.ArcGIS.Catalog
Imports ESRI.ArcGIS.CatalogUI
Imports ESRI.ArcGIS.SpatialAnalyst
Imports ESRI.ArcGIS.DataSourcesFile
Imports ESRI.ArcGIS.ADF
Imports ESRI.ArcGIS.Geometry
Imports ESRI.ArcGIS.Geodatabase
Imports ESRI.ArcGIS.Geoprocessor
Imports ESRI.ArcGIS.Framework
Imports ESRI.ArcGIS.SystemUI
Imports ESRI.ArcGIS.ArcMapUI
Imports ESRI.ArcGIS.esriSystem
Imports ESRI.ArcGIS.DataSourcesGDB
Friend Class frmProjectCopy
	Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Set by init; its window handle is used when opening the copied database and when reporting
    ''' errors, so init must run before either.
    ''' </summary>
    Dim m_pApp As IApplication
    Dim m_strHelpItem As String = ""
    ''' <summary>
    ''' One menu item is reused: Load adds it, and MouseEnter clears the menu and re-adds it so it
    ''' appears only once.
    ''' </summary>
    Dim m_HelpItem As New MenuItem
    ''' <summary>
    ''' Named destination in the help document, set on mouse enter and passed to the help viewer on
    ''' click.
    ''' </summary>
    Dim m_HelpItemLoc As String = ""

#Region "Upgrade Support "
    Private Shared m_vb6FormDefInstance As frmProjectCopy
    Private Shared m_InitializingDefInstance As Boolean
    ''' <summary>
    ''' Lazily creates the form on first access, or again after the previous instance has been
    ''' disposed, so a closed form is replaced by a fresh one.
    ''' </summary>
    Public Shared Property DefInstance() As frmProjectCopy
        Get
            If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
                m_InitializingDefInstance = True
                m_vb6FormDefInstance = New frmProjectCopy()
                m_InitializingDefInstance = False
            End If
            DefInstance = m_vb6FormDefInstance
        End Get
        Set(ByVal Value As frmProjectCopy)
            m_vb6FormDefInstance = Value
        End Set
    End Property
#End Region

    ''' <summary>
    ''' Stores the host application for later window-handle use; an error is reported through
    ''' HandleError.
    ''' </summary>
    Sub init(ByRef pApp As ESRI.ArcGIS.Framework.IApplication)
        On Error GoTo Errorhandler

        m_pApp = pApp
        Exit Sub
Errorhandler:
        HandleError(True, "init frmprojectcopy.frm", Err.Number, Err.Source, Err.Description, 4, m_pApp.hWnd, 0, 0, 0)
    End Sub
	''' <summary>
	''' The dialog starts at the source path if one is entered, otherwise at the last browse
	''' location if that folder exists, otherwise at the temp directory. The text box is updated
	''' only when the dialog returns True, taking the pick from gm_startBrowseLoc.
	''' </summary>
	Private Sub cmdBrowseDestinationGDB_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdBrowseDestinationGDB.Click
        Dim FC As Scripting.FileSystemObject = New Scripting.FileSystemObjectClass

        If txtSourceGDB.Text <> "" Then
            gm_startBrowseLoc = txtSourceGDB.Text
        Else
            If FC.FolderExists(GetLastBrowseLocation) Then
                gm_startBrowseLoc = GetLastBrowseLocation()
            Else
                gm_startBrowseLoc = GetTempDirectory()
            End If
        End If

        If Dialogs_BrowseForBasicFolder(gm_startBrowseLoc, 0) Then
            txtDestinationGDB.Text = gm_startBrowseLoc
        End If


	End Sub
    ''' <summary>
    ''' Uses the same starting-place rule as the destination browse, but the dialog picks a
    ''' geodatabase data item rather than a plain folder.
    ''' </summary>
    Private Sub cmdBrowseSourceGDB_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdBrowseSourceGDB.Click
        Dim FC As Scripting.FileSystemObject = New Scripting.FileSystemObjectClass
        If txtSourceGDB.Text <> "" Then
            gm_startBrowseLoc = txtSourceGDB.Text
        Else
            If FC.FolderExists(GetLastBrowseLocation) Then
                gm_startBrowseLoc = GetLastBrowseLocation()
            Else
                gm_startBrowseLoc = GetTempDirectory()
            End If
        End If

        If Dialogs_BrowseToPickData(gm_startBrowseLoc, mshDATATYPE_OPENLAYER.eGDB_mshDATATYPE_OPENLAYER) Then
            txtSourceGDB.Text = gm_startBrowseLoc
        End If

    End Sub
    ''' <summary>
    ''' Runs all clash checks first and leaves with a message on the first one hit, so nothing is
    ''' copied unless every check passes.
    ''' </summary>
    Private Sub cmdCopy_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdCopy.Click
        Dim FC As Scripting.FileSystemObject = New Scripting.FileSystemObjectClass

        ' The source must be an existing file, the project database itself, not its folder.
        If Not FC.FileExists(txtSourceGDB.Text) Then
            MsgBox("The Source Project entered is invalid or does not exist.", , "Please Choose another Source Project")
            Exit Sub
        ElseIf FC.FileExists(txtDestinationGDB.Text & "\" & FileName(txtSourceGDB.Text, False)) Then
            MsgBox("The Destination Project entered already exists.", , "Please Choose another Destination Project")
            Exit Sub
        Else
            Dim SDestFolder As String = txtDestinationGDB.Text
            If FC.FolderExists(SDestFolder & "\Watershed") Then
                MsgBox("The destination directory entered already contains a ""Watershed"" folder." & vbCrLf & _
                       "Copying a APEX Project to the chosen directory would overwrite this folder." & vbCrLf & _
                       "Please choose a new destination directory for the Project copy.", MsgBoxStyle.Critical, "Please Choose another Destination location")
                Exit Sub
            ElseIf FC.FolderExists(SDestFolder & "\Scenarios") Then
                MsgBox("The destination directory entered already contains a ""Scenarios"" folder." & vbCrLf & _
                       "Copying a APEX Project to the chosen directory would overwrite this folder." & vbCrLf & _
                       "Please choose a new destination directory for the Project copy.", MsgBoxStyle.Critical, "Please Choose another Destination location")
                Exit Sub
            End If

            ' Every file beside the source database is checked against both a file and a folder of
            ' the same name in the destination. Lock files ending in .ldb are skipped because they
            ' are not copied. For example, proj.ldb already in the destination does not block the
            ' copy, but proj.mdb does.
            Dim ChkFile As Scripting.File
            For Each ChkFile In FC.GetFolder(FileDir(txtSourceGDB.Text)).Files
                If LCase(VB.Right(ChkFile.Name, 4)) <> ".ldb" AndAlso (FC.FileExists(SDestFolder & "\" & ChkFile.Name) Or FC.FolderExists(SDestFolder & "\" & ChkFile.Name)) Then
                    MsgBox("The destination directory entered already contains """ & ChkFile.Name & """." & vbCrLf & _
                           "Please choose a new destination directory for the Project copy.", MsgBoxStyle.Critical, "Please Choose another Destination location")
                    Exit Sub
                End If
            Next

            ' The wait cursor is shown only after all checks pass; it is reset just before the
            ' completion message.
            System.Windows.Forms.Cursor.Current = Windows.Forms.Cursors.WaitCursor

            Dim ASFolder As Scripting.Folder = FC.GetFolder(FileDir(txtSourceGDB.Text))
            Dim SFolders As Scripting.Folders = ASFolder.SubFolders
            Dim ASFolders As Scripting.Folder
            For Each ASFolders In SFolders
                ' With the overwrite flag False, an existing target file makes the copy fail rather
                ' than be replaced; an existing folder is copied into. Watershed, Scenarios and the
                ' project's own files are checked before copying starts.
                FC.CopyFolder(FileDir(txtSourceGDB.Text) & "\" & ASFolders.Name, SDestFolder & "\" & ASFolders.Name, False)
            Next

            Dim ASFiles As Scripting.File
            Dim SFiles As Scripting.Files = ASFolder.Files
            For Each ASFiles In SFiles
                If LCase(VB.Right(ASFiles.Name, 4)) <> ".ldb" Then
                    FC.CopyFile(FileDir(txtSourceGDB.Text) & "\" & ASFiles.Name, SDestFolder & "\" & ASFiles.Name, False)
                End If
            Next

            Dim wNAME As IWorkspaceName = New WorkspaceName
            Dim wsName2 As IWorkspaceName = New WorkspaceName
            wNAME.WorkspaceFactoryProgID = "esriDataSourcesGDB.AccessWorkspaceFactory"
            wNAME.PathName = txtSourceGDB.Text
            wsName2.WorkspaceFactoryProgID = "esriDataSourcesGDB.AccessWorkspaceFactory"
            ' The destination path is the destination folder, a backslash, and the source
            ' database's file name. This matches the file copied in the loop above.
            wsName2.PathName = (txtDestinationGDB.Text & "\" & FileName(txtSourceGDB.Text, False))

            Dim pFact As IWorkspaceFactory = New ESRI.ArcGIS.DataSourcesGDB.AccessWorkspaceFactory
            ' Opens the copy, so the source project's own WorkDir is left unchanged.
            Dim pFW As IFeatureWorkspace = pFact.OpenFromFile(wsName2.PathName, m_pApp.hWnd)
            Dim pTable As ITable = pFW.OpenTable("MasterProgress")
            ' A non-recycling cursor gives a row object that stays usable after the cursor is
            ' released. Only the first row returned is edited.
            Dim pCursor As ICursor = pTable.Search(Nothing, False)
            Dim DestRow As IRow = pCursor.NextRow
            pCursor = Nothing

            ' WorkDir is pointed at the destination folder so the copied project refers to its own
            ' files rather than the source's.
            DestRow.Value(pTable.FindField("WorkDir")) = SDestFolder
            Dim sRaster As String = DestRow.Value(pTable.FindField("RasterGDB"))
            If (UCase(Microsoft.VisualBasic.Right(sRaster, 3))) <> "MDB" Then
                sRaster = sRaster & ".mdb"
            End If

            ' Writes the edited WorkDir back to the copied database.
            DestRow.Store()
            pTable = Nothing

            System.Windows.Forms.Cursor.Current = Windows.Forms.Cursors.Default
            MsgBox("Project Copy Completed!", MsgBoxStyle.Information, "ArcAPEX")

            ' Clearing these references and forcing a collection lets the runtime release the COM
            ' wrappers that hold the copied database open.
            wNAME = Nothing
            wsName2 = Nothing
            pFact = Nothing
            DestRow = Nothing
            pTable = Nothing
            pFW = Nothing
            FC = Nothing

            GC.Collect()

            frmProjectCopyForm.Close()

        End If

    End Sub

	''' <summary>
	''' Adds the help item to the context menu and pre-fills the source with the current project key
	''' file when that file exists.
	''' </summary>
	Private Sub frmProjectCopy_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        Dim FC As Scripting.FileSystemObject = New Scripting.FileSystemObjectClass

        m_HelpItem.Text = "Help"
        ContextMenu1.MenuItems.Add(m_HelpItem)
        AddHandler m_HelpItem.Click, AddressOf Me.m_HelpItem_Click


        Dim sKeyfile As String
        sKeyfile = ReadProjectKey()
        If FC.FileExists(sKeyfile) Then txtSourceGDB.Text = sKeyfile

    End Sub

	Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        frmProjectCopyForm.Close()
	End Sub

    ''' <summary>
    ''' Closes the command help form, then reuses the shared help window only when its noclose flag
    ''' is set; otherwise it makes a new one. It then jumps to the section chosen on mouse enter.
    ''' </summary>
    Private Sub m_HelpItem_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        If Not frmHelpFormCmd Is Nothing Then frmHelpFormCmd.Close()
        If helpwin Is Nothing Then
            helpwin = New frmHelpMain
        ElseIf Not helpwin.noclose Then
            helpwin = New frmHelpMain
        End If

        helpwin.BringToFront()
        helpwin.Show()

        helpwin.ASPDF_WD.setNamedDest(m_HelpItemLoc)


    End Sub


    ''' <summary>
    ''' Rebuilds the context menu on hover so the help item is labelled for this form and targets
    ''' its section.
    ''' </summary>
    Private Sub frmProjectCopy_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.MouseEnter
        ContextMenu1.MenuItems.Clear()
        m_strHelpItem = "Get Help: Copy Project"
        m_HelpItem.Text = m_strHelpItem
        m_HelpItemLoc = "SECTION_04_02_04"
        ContextMenu1.MenuItems.Add(m_HelpItem)

    End Sub

    ''' <summary>
    ''' Clears noclose before closing, so the shared help window closes with this form instead of
    ''' being kept for reuse.
    ''' </summary>
    Private Sub frmProjectCopy_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        If Not helpwin Is Nothing Then
            helpwin.noclose = False
            helpwin.Close()
        End If
    End Sub

End Class
