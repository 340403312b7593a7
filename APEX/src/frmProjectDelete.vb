' Gives ArcMap a dialog that deletes an APEX project after the user picks its folder and its
' project geodatabase. The dialog refuses to delete the project that is currently open, compared
' by the key from ReadProjectKey. Deletion goes in three steps. First it reads the raster
' geodatabase name from the project's MasterProgress table. Then it empties and deletes the
' project geodatabase through ArcObjects, and finally it removes the project's side files and
' folder tree with a FileSystemObject. The FileSystemObject field is created only in Load, so both
' browse handlers depend on Load having run first.
Imports ESRI.ArcGIS.esriSystem
Imports ESRI.ArcGIS.Geodatabase
Imports ESRI.ArcGIS.Carto
Imports ESRI.ArcGIS.DataSourcesFile
Imports ESRI.ArcGIS.DataSourcesGDB
Imports ESRI.ArcGIS.ArcMapUI
Imports ESRI.ArcGIS.Framework

Friend Class frmProjectDelete
    Inherits System.Windows.Forms.Form

    Private Shared m_vb6FormDefInstance As frmProjectDelete
    ''' <summary>
    ''' Set only while DefInstance is building a new form, so that the constructor registers that
    ''' instance as the default.
    ''' </summary>
    Private Shared m_InitializingDefInstance As Boolean
    Private m_pApp As IApplication
    Dim FSO As Scripting.FileSystemObject
    Const c_sModuleFileName As String = "C:\Program Files\Microsoft Visual Studio\VB98\frmProjectDelete.frm"
    Dim m_ParentHWND As Integer
    Dim m_strHelpItem As String = ""
    Dim m_HelpItem As New MenuItem
    Dim m_HelpItemLoc As String = ""

    Public Sub New()
        MyBase.New()
        If m_vb6FormDefInstance Is Nothing Then
            If m_InitializingDefInstance Then
                m_vb6FormDefInstance = Me
            Else
                Try
                    'For the start-up form, the first instance created is the default instance.
                    If System.Reflection.Assembly.GetExecutingAssembly.EntryPoint.DeclaringType Is Me.GetType Then
                        m_vb6FormDefInstance = Me
                    End If
                Catch
                End Try
            End If
        End If
        'This call is required by the Windows Form Designer.
        InitializeComponent()
        AddHandler MyBase.Load, AddressOf frmProjectDelete_Load
    End Sub

    ''' <summary>
    ''' Creates the shared default form on first use, and again whenever the previous one has been
    ''' disposed.
    ''' </summary>
    Public Shared Property DefInstance() As frmProjectDelete
        Get
            If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
                m_InitializingDefInstance = True
                m_vb6FormDefInstance = New frmProjectDelete()
                m_InitializingDefInstance = False
            End If
            DefInstance = m_vb6FormDefInstance
        End Get
        Set(ByVal Value As frmProjectDelete)
            m_vb6FormDefInstance = Value
        End Set
    End Property

    ''' <summary>
    ''' The browse starts from the typed project folder if there is one, otherwise the last browse
    ''' location if it still exists, otherwise the temp directory. The chosen folder is read back
    ''' from gm_startBrowseLoc, and a cancelled dialog leaves the text box unchanged.
    ''' </summary>
    Private Sub cmdBrowsePrjDir_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdBrowsePrjDir.Click

        Dim iType As Integer
        If txtPrjDir.Text <> "" Then
            gm_startBrowseLoc = txtPrjDir.Text
        ElseIf FSO.FolderExists(GetLastBrowseLocation()) = True Then
            gm_startBrowseLoc = GetLastBrowseLocation()
        Else
            gm_startBrowseLoc = GetTempDirectory()
        End If

        If Dialogs_BrowseForBasicFolder(gm_startBrowseLoc, iType) Then
            txtPrjDir.Text = gm_startBrowseLoc
        Else
            Exit Sub
        End If

    End Sub

    ''' <summary>
    ''' Must be called before the form is used for ArcMap work, since m_pApp is only ever set here.
    ''' </summary>
    Public Sub init(ByRef pApp As IApplication)

        On Error GoTo L0

        m_pApp = pApp
        Exit Sub
L0:
        HandleError(True, "init " & c_sModuleFileName & " ", Err.Number, Err.Source, Err.Description, 4, m_ParentHWND, 0, 0, 0)
    End Sub

    ''' <summary>
    ''' This browse also starts from the project folder text rather than the geodatabase text, and
    ''' it only offers geodatabase data.
    ''' </summary>
    Private Sub cmdBrowseOutGDB_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdBrowseOutGDB.Click

        If txtPrjDir.Text <> "" Then
            gm_startBrowseLoc = txtPrjDir.Text
        ElseIf FSO.FolderExists(GetLastBrowseLocation()) = True Then
            gm_startBrowseLoc = GetLastBrowseLocation()
        Else
            gm_startBrowseLoc = GetTempDirectory()
        End If

        If Dialogs_BrowseToPickData(gm_startBrowseLoc, mshDATATYPE_OPENLAYER.eGDB_mshDATATYPE_OPENLAYER) Then
            txtOutGDB.Text = gm_startBrowseLoc
        Else
            Exit Sub
        End If

    End Sub

    Private Sub cmdCancel_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdCancel.Click

        On Error GoTo ERRORHANDLER
        Me.Close()
        Me.Hide()
        Exit Sub
ERRORHANDLER:
        MsgBox(Err.Description, , "Error Number: " & Err.Number)

    End Sub

    ''' <summary>
    ''' A local FileSystemObject shadows the field here, so deletion works even if the field is
    ''' unset.
    ''' </summary>
    Private Sub cmdOK_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdOk.Click

        Dim FSO As New Scripting.FileSystemObject

        ' A geodatabase box shorter than ".mdb" names no project database and is not compared.
        If ReadProjectKey() <> "" And ReadProjectKey() <> "ERR" And Len(txtOutGDB.Text) >= 4 Then
            ' Dropping the last four characters from both paths compares them without their
            ' ".mdb". For example, "C:\P\a.mdb" and "C:\P\a.mdb" both become "C:\P\a", so the
            ' dialog stops here.
            If Microsoft.VisualBasic.Left(txtOutGDB.Text, Len(txtOutGDB.Text) - 4) = Microsoft.VisualBasic.Left(ReadProjectKey(), Len(ReadProjectKey()) - 4) Then
                MsgBox("The project you have selcted is already open. Please choose a different project.", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "ArcAPEX")
                Exit Sub
            End If
        End If

        ' From here on, any failure jumps to the permissions message, whatever its real cause, and
        ' Me.Close is skipped, so the form stays open.
        On Error GoTo L0

        ' With an empty project folder, nothing on disk is removed and no deletion is reported.
        If txtPrjDir.Text <> "" Then

            Dim prjPath, watPath, scePath, tempPath, gridPath, shpPath, tabPath, txtPath, outPath, inPath, defPath, txtInOutPath As String


            Dim GDBpath As String
            Dim scenPath, ldbPath As String

            prjPath = txtPrjDir.Text
            watPath = prjPath & "\Watershed"
            tempPath = prjPath & "\Temp"
            gridPath = watPath & "\Grid"
            shpPath = watPath & "\Shapes"
            tabPath = watPath & "\Tables"
            txtPath = watPath & "\text"
            scePath = prjPath & "\Scenarios"
            defPath = scePath & "\Default"
            scenPath = defPath & "\Scen"
            inPath = defPath & "\TablesIn"
            outPath = defPath & "\TablesOut"
            txtInOutPath = defPath & "\TxtInOut"
            Dim v As System.Object
            ' Only the file name of the chosen geodatabase is kept and joined onto the project
            ' folder. For example, "D:\Other\Proj1.mdb" gives InStrRev 9 and length 18, so Right
            ' takes 9 characters, "Proj1.mdb".
            v = prjPath & "\" & Microsoft.VisualBasic.Right(txtOutGDB.Text, Len(txtOutGDB.Text) - InStrRev(txtOutGDB.Text, "\"))

            Dim writePermission As New System.Security.Permissions.FileIOPermission(Security.Permissions.FileIOPermissionAccess.AllAccess, CStr(v))
            ' The assert covers only the geodatabase path in v and is reverted once the
            ' MasterProgress read is done.
            writePermission.Assert()
            Dim workspaceFactory3 As IWorkspaceFactory
            workspaceFactory3 = New AccessWorkspaceFactory
            Dim featureWorkspace3 As IFeatureWorkspace = workspaceFactory3.OpenFromFile(CStr(v), 0)
            Dim paramTab As ITable = featureWorkspace3.OpenTable("MasterProgress")

            Dim paramRow As IRow
            ' Only the first row of MasterProgress is read, and its RasterGDB value names the
            ' second database inside the project folder.
            paramRow = paramTab.Search(Nothing, False).NextRow
            GDBpath = paramRow.Value(paramTab.FindField("RasterGDB"))
            GDBpath = prjPath & "\" & GDBpath & ".mdb"
            ldbPath = Microsoft.VisualBasic.Left(GDBpath, Len(GDBpath) - 3) & "idb"
            paramRow = Nothing
            paramTab = Nothing
            featureWorkspace3 = Nothing
            System.Security.CodeAccessPermission.RevertAssert()

            writePermission = New System.Security.Permissions.FileIOPermission(Security.Permissions.FileIOPermissionAccess.AllAccess, CStr(v))
            writePermission.Assert()
            ' The database is reopened with the same factory, so its contents can be deleted once
            ' the parameter read is finished.
            Dim AWorkspace As IWorkspace = workspaceFactory3.OpenFromFile(CStr(v), 0)

            Dim AEnumDS As IEnumDataset = AWorkspace.Datasets(esriDatasetType.esriDTFeatureClass)
            Dim AGeoDS As IDataset

            ' Each loop deletes datasets until Next returns Nothing. Feature classes, feature
            ' datasets and tables are all removed before the workspace itself is deleted.
            Do
                AGeoDS = AEnumDS.Next
                If Not AGeoDS Is Nothing Then
                    AGeoDS.Delete()
                End If
            Loop Until AGeoDS Is Nothing

            AEnumDS = AWorkspace.Datasets(esriDatasetType.esriDTFeatureDataset)
            Do
                AGeoDS = AEnumDS.Next
                If Not AGeoDS Is Nothing Then
                    AGeoDS.Delete()
                End If
            Loop Until AGeoDS Is Nothing

            AEnumDS = AWorkspace.Datasets(esriDatasetType.esriDTTable)
            Do
                AGeoDS = AEnumDS.Next
                If Not AGeoDS Is Nothing Then
                    AGeoDS.Delete()
                End If
            Loop Until AGeoDS Is Nothing

            Dim GDB As IDataset
            GDB = AWorkspace
            ' The workspace is deleted only if it reports that it can be; otherwise its emptied
            ' file is left in place.
            If GDB.CanDelete = True Then
                GDB.Delete()
            End If
            workspaceFactory3 = Nothing
            System.Security.CodeAccessPermission.RevertAssert()

            If FSO.FileExists(prjPath & "\" & Microsoft.VisualBasic.Left(txtOutGDB.Text, Len(txtOutGDB.Text) - 3) & ".ldb") = True Then
                FSO.DeleteFile(prjPath & "\" & Microsoft.VisualBasic.Left(txtOutGDB.Text, Len(txtOutGDB.Text) - 3) & ".ldb")
            End If

            Dim v2migwspath As String
            ' Cutting v just after the dot of ".mdb" and appending "mxd" gives the matching map
            ' document. For example, "...\Proj1.mdb" becomes "...\Proj1.mxd".
            v2migwspath = Microsoft.VisualBasic.Left(v, InStrRev(v, ".mdb")) & "mxd"
            If FSO.FileExists(v2migwspath) = True Then
                FSO.DeleteFile(v2migwspath, True)
            End If

            ' Nested folders are removed before their parents: Watershed's subfolders before
            ' Watershed, and Scen, TablesIn, TablesOut and TxtInOut before Default and then
            ' Scenarios. Each removal is guarded, so a folder that is already gone is skipped.
            If FSO.FolderExists(gridPath) = True Then
                DeleteFolder((gridPath))
            End If
            If FSO.FolderExists(shpPath) = True Then
                DeleteFolder((shpPath))
            End If
            If FSO.FolderExists(tabPath) = True Then
                DeleteFolder((tabPath))
            End If
            If FSO.FolderExists(txtPath) = True Then
                DeleteFolder((txtPath))
            End If
            If FSO.FolderExists(watPath) = True Then
                DeleteFolder((watPath))
            End If
            If FSO.FolderExists(scenPath) = True Then
                DeleteFolder((scenPath))
            End If
            If FSO.FolderExists(inPath) = True Then
                DeleteFolder((inPath))
            End If
            If FSO.FolderExists(outPath) = True Then
                DeleteFolder((outPath))
            End If
            If FSO.FolderExists(txtInOutPath) = True Then
                DeleteFolder((txtInOutPath))
            End If
            If FSO.FolderExists(defPath) = True Then
                DeleteFolder((defPath))
            End If
            If FSO.FolderExists(scePath) = True Then
                DeleteFolder((scePath))
            End If
            ' The raster geodatabase path comes from the MasterProgress row read earlier, which
            ' was captured before the project database was deleted.
            If FSO.FileExists(GDBpath) = True Then
                DeleteFile((GDBpath))
            End If
            If FSO.FolderExists(ldbPath) = True Then
                DeleteFolder((ldbPath))
            End If
            If FSO.FolderExists(tempPath) = True Then
                DeleteFolder((tempPath))
            End If
            MsgBox("Project Deleted!", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "ArcAPEX")
        End If
        ' The form closes after the user clicks OK, including when the project folder was empty
        ' and nothing was deleted.
        Me.Close()
        Exit Sub
L0:
        MsgBox("You do not have proper permissions to delete this APEX project.", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "ArcAPEX")

    End Sub

    ''' <summary>
    ''' The form closes; the help window opened from it is closed with it.
    ''' </summary>
    Private Sub frmProjectDelete_Closing(ByVal eventSender As System.Object, ByVal eventArgs As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        ' Cancel is copied at entry and written back at exit, so this handler never changes
        ' whether the form closes.
        Dim Cancel As Short = eventArgs.Cancel

        On Error GoTo ERRORHANDLER

        If Not helpwin Is Nothing Then
            ' noclose is cleared before the help window's Close call is made.
            helpwin.noclose = False
            helpwin.Close()
        End If
        GoTo EventExitSub
ERRORHANDLER:
        ErrHandler(Err.Number, Err.Description, "frmMain", "From_QueryUnload", Nothing)
EventExitSub:
        eventArgs.Cancel = Cancel

    End Sub

    ''' <summary>
    ''' Releasing the FileSystemObject here means a reused instance gets a new one only when Load
    ''' runs again.
    ''' </summary>
    Private Sub frmProjectDelete_Closed(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Closed

        FSO = Nothing
        m_pApp = Nothing
    End Sub


    ''' <summary>
    ''' Any open form-command help window is closed first. The main help window is reused only while
    ''' its noclose flag is True; otherwise a new one is created. It then jumps to the named
    ''' destination stored in m_HelpItemLoc.
    ''' </summary>
    Private Sub m_HelpItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If Not frmHelpFormCmd Is Nothing Then
            frmHelpFormCmd.Close()
        End If
        If helpwin Is Nothing Then
            helpwin = New frmHelpMain
        Else
            If helpwin.noclose = False Then
                helpwin = New frmHelpMain
            End If
        End If
        helpwin.BringToFront()
        helpwin.Show()
        helpwin.ASPDF_WD.setNamedDest(m_HelpItemLoc)
    End Sub

    ''' <summary>
    ''' Each time the mouse enters, the context menu is reset to the single delete-project help
    ''' entry, and its target section is set.
    ''' </summary>
    Private Sub frmProjectDelete_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.MouseEnter
        ContextMenu1.MenuItems.Clear()
        m_strHelpItem = "Get Help: Delete Project"
        m_HelpItem.Text = m_strHelpItem
        m_HelpItemLoc = "SECTION_04_02_05"
        ContextMenu1.MenuItems.Add(m_HelpItem)
    End Sub


    ''' <summary>
    ''' Load is wired in the constructor, not through Handles. The help click handler is attached
    ''' here once per load, and the item is shown as "Help" until the mouse enters the form.
    ''' </summary>
    Private Sub frmProjectDelete_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
        FSO = New Scripting.FileSystemObject
        m_HelpItem.Text = "Help"
        ContextMenu1.MenuItems.Add(m_HelpItem)
        AddHandler m_HelpItem.Click, AddressOf Me.m_HelpItem_Click
    End Sub
End Class
