' Collects a project directory, an output geodatabase name, a raster geodatabase name and an
' optional APEX geodatabase, then builds the project from them. Each browse handler picks a shared
' start folder (the typed project path, else the last browse location if it still exists, else the
' temp directory), opens a dialog and writes the result back into the text boxes. OK checks the
' three required fields, calls SetupDirStruct, saves the map document with relative paths and
' records the output database in the per-user registry. Help is offered through one reused
' context-menu item that opens a shared help window at a named destination. The FileSystemObject
' is created in Load and released in Closed, so the browse handlers depend on Load having run.
Option Strict Off
Option Explicit On
Imports ESRI.ArcGIS.ArcMapUI
Imports ESRI.ArcGIS.Framework
Imports ESRI.ArcGIS.esriSystem
Imports ESRI.ArcGIS.Geodatabase
Imports ESRI.ArcGIS.DataSourcesFile
Imports ESRI.ArcGIS.DataSourcesGDB
Imports VB = Microsoft.VisualBasic
Imports System.Runtime.InteropServices.Marshal
Imports stdole

Partial Friend Class frmProjectSetUp
    Inherits System.Windows.Forms.Form
    '******************************************************************************************
    'FILENAME:          frmProjectSetUp.frm
    'FORM:              frmProjectSetUp
    'VERSION/CHANGES:   1.0
    'Purpose: Form to set up the APEX project directory/geodatabase
    '******************************************************************************************
    Private m_strFCN As String
    ''' <summary>
    ''' Created in frmProjectSetUp_Load and set to Nothing in Closed; every browse handler calls
    ''' FolderExists on it.
    ''' </summary>
    Private FSO As Scripting.FileSystemObject

#Region "Upgrade Support"
    Private Shared m_vb6FormDefInstance As frmProjectSetUp
    Private Shared m_InitializingDefInstance As Boolean
	''' <summary>
	''' Lazily returns one shared form, making a new one when none exists or the last one was
	''' disposed; the flag tells the constructor that this getter is the caller.
	''' </summary>
	Public Shared Property DefInstance() As frmProjectSetUp
		Get
			If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
				m_InitializingDefInstance = True
				m_vb6FormDefInstance = New frmProjectSetUp
				m_InitializingDefInstance = False
			End If
			DefInstance = m_vb6FormDefInstance
		End Get
		Set(ByVal Value As frmProjectSetUp)
			m_vb6FormDefInstance = Value
		End Set
	End Property
#End Region 'Upgrade Support 
    Public Sub New()
        MyBase.New()
        ' A new form becomes the default instance only when DefInstance is building it, or when
        ' its type declares the assembly entry point; the empty Catch covers assemblies without an
        ' entry point, such as a library, where EntryPoint is Nothing.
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
        ' Load is wired here rather than with Handles, and that handler is what creates FSO.
        AddHandler Load, AddressOf frmProjectSetUp_Load
    End Sub

    Private Sub cmdBrowseOpenPath_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdBrowseOpenPath.Click
        Dim lngFolderName As Integer
        If txtOpenPath.Text <> "" Then
            gm_startBrowseLoc = txtOpenPath.Text
        Else
            If FSO.FolderExists(GetLastBrowseLocation) = True Then
                gm_startBrowseLoc = GetLastBrowseLocation()
            Else
                gm_startBrowseLoc = GetTempDirectory
            End If
        End If

        ' Assigning the path fires txtOpenPath_TextChanged, which overwrites txtOutGDB with a name
        ' built from the new folder.
        txtOpenPath.Text = Dialogs_BrowseForBasicFolder_Path(gm_startBrowseLoc, lngFolderName)
    End Sub

    Private Sub cmdBrowseOutGDB_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdBrowseOutGDB.Click
        Dim blnReturn As Boolean
        Dim lngDatatype As mshDATATYPE_OPENLAYER

        If txtOpenPath.Text <> "" Then
            gm_startBrowseLoc = txtOpenPath.Text
        Else
            If FSO.FolderExists(GetLastBrowseLocation) = True Then
                gm_startBrowseLoc = GetLastBrowseLocation()
            Else
                gm_startBrowseLoc = GetTempDirectory
            End If
        End If

        lngDatatype = mshDATATYPE_OPENLAYER.eGDB_mshDATATYPE_OPENLAYER
        ' The chosen item is read back from gm_startBrowseLoc after the call, and it is only used
        ' when the dialog returns True.
        blnReturn = Dialogs_BrowseToPickData(gm_startBrowseLoc, lngDatatype)
        If blnReturn = True Then
            txtOutGDB.Text = FileName(gm_startBrowseLoc, False)

        End If
    End Sub

    Private Sub cmdBrowseRasterGDB_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdBrowseRasterGDB.Click
        Dim blnReturn As Boolean
        Dim lngDatatype As mshDATATYPE_OPENLAYER
        If txtOpenPath.Text <> "" Then
            gm_startBrowseLoc = txtOpenPath.Text
        Else
            If FSO.FolderExists(GetLastBrowseLocation) = True Then
                gm_startBrowseLoc = GetLastBrowseLocation()
            Else
                gm_startBrowseLoc = GetTempDirectory
            End If
        End If

        lngDatatype = mshDATATYPE_OPENLAYER.eGDB_mshDATATYPE_OPENLAYER
        blnReturn = Dialogs_BrowseToPickData(gm_startBrowseLoc, lngDatatype)

        If blnReturn = True Then
            ' Picking the raster database also moves the project directory to its folder, and that
            ' change regenerates txtOutGDB through TextChanged, discarding any earlier output
            ' name.
            txtRasterGDB.Text = FileName(gm_startBrowseLoc, False)
            txtOpenPath.Text = FileDir(gm_startBrowseLoc)
        End If
        frmProjectNewForm.txtAPEXGDB.Focus()
    End Sub

    Private Sub cmdBrowseSwatGDB_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdBrowseSwatGDB.Click
        Dim blnReturn As Boolean
        Dim lngDatatype As mshDATATYPE_OPENLAYER
        If txtOpenPath.Text <> "" Then
            gm_startBrowseLoc = txtOpenPath.Text
        Else
            If FSO.FolderExists(GetLastBrowseLocation) = True Then
                gm_startBrowseLoc = GetLastBrowseLocation()
            Else
                gm_startBrowseLoc = GetTempDirectory
            End If
        End If

        lngDatatype = mshDATATYPE_OPENLAYER.eGDB_mshDATATYPE_OPENLAYER
        blnReturn = Dialogs_BrowseToPickData(gm_startBrowseLoc, lngDatatype)
        If blnReturn = True Then
            ' Unlike the other two browse handlers, this stores the full path rather than just the
            ' name.
            txtAPEXGDB.Text = gm_startBrowseLoc
        End If
    End Sub

    Private Sub cmdCancel_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdCancel.Click

        On Error GoTo Error_Handler
        frmProjectNewForm.Close()
        ' Clears the project-setup dirty flag in the shared dictionary once the dialog is closed.
        saveVariantToDictionary(gxdic, mxePST.ePST_dirtyProjectSetup, False)
        Exit Sub

Error_Handler:
        MsgBox(Err.Description, MsgBoxStyle.OkOnly, "Error Number: " & CStr(Err.Number))
        Exit Sub
    End Sub

    Private Sub cmdOK_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdOk.Click
        ' Only these three fields are required; the APEX geodatabase may be left blank.
        If txtOpenPath.Text = vbNullString Or txtOutGDB.Text = vbNullString Or txtRasterGDB.Text = vbNullString Then
            MsgBox("Please specify project directory, spatial output database," & vbCrLf & "and raster storage database names.", MsgBoxStyle.Critical, "ArcAPEX")
        Else
            frmProjectNewForm.Hide()

            Dim strOutProjectFile As String
            ' Left keeps text up to and including the dot of ".mdb", so "Basin1.mdb" becomes
            ' "Basin1.mxd" in the project directory. If the name has no ".mdb", the whole name
            ' is kept, so "Basin1" becomes "Basin1.mxd".
            strOutProjectFile = txtOpenPath.Text & "\" & IIf(InStrRev(txtOutGDB.Text, ".mdb") > 0, VB.Left(txtOutGDB.Text, InStrRev(txtOutGDB.Text, ".mdb")), txtOutGDB.Text & ".") & "mxd"
            ' On failure the dialog is shown again with its entries intact so the user can correct
            ' them.
            If SetupDirStruct(m_pApp, txtOpenPath.Text, txtOutGDB.Text, txtRasterGDB.Text, txtAPEXGDB.Text) = False Then
                frmProjectNewForm.Show()
                Exit Sub
            End If

            m_pMxDoc = m_pApp.Document

            ' Set before saving so the .mxd written next to the project stores its data paths
            ' relative to its own location.
            m_pMxDoc.RelativePaths = True
            m_pApp.SaveDocument(strOutProjectFile)
            MsgBox("Project setup is done.", MsgBoxStyle.Information, "ArcAPEX")
            frmProjectNewForm.Close()
            bolSwatAutoSelected = True
            bolApexAutoSelected = True
            ' Written only after the document has been saved, so the registry value reflects a
            ' completed setup.
            System.Windows.Forms.Application.UserAppDataRegistry.SetValue("ApexProjDB", m_wsnOutGDB)
        End If
    End Sub

    Private Sub frmProjectSetUp_Activated(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Activated
        On Error GoTo Error_Handler
        Exit Sub
Error_Handler:
        Call ErrHandler(-1, "Form_Activate APEX " & GetErrorLineNumberString(Erl), Err.Number, Err.Source, Err.Description)
    End Sub

    Private Sub frmProjectSetUp_Closing(ByVal eventSender As System.Object, ByVal eventArgs As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        ' The incoming Cancel value is copied and restored at Exit_Handler, so this handler never
        ' cancels the close itself.
        Dim Cancel As Short = eventArgs.Cancel

        On Error GoTo Error_Handler
        If Not helpwin Is Nothing Then
            ' noclose is cleared before closing; m_HelpItem_Click also checks noclose to decide
            ' whether to reuse this window.
            helpwin.noclose = False
            helpwin.Close()
        End If
        GoTo Exit_Handler

Error_Handler:
        Call ErrHandler(Err.Number, Err.Description, "frmMain", "From_QueryUnload", Nothing)

Exit_Handler:
        eventArgs.Cancel = Cancel
    End Sub
    Private Sub frmProjectSetUp_Closed(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Closed
        FSO = Nothing
        m_strFCN = ""
    End Sub
    Private Sub txtOutGDB_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles txtOutGDB.KeyDown
        Dim KeyCode As Short = eventArgs.KeyCode
        Dim Shift As Short = eventArgs.KeyData \ &H10000

        On Error GoTo Error_Handler

        ' Pressing Enter in the output name runs the same validation and setup as the OK button.
        If KeyCode = System.Windows.Forms.Keys.Enter Then
            cmdOK_Click(cmdOk, New System.EventArgs())
        End If
        Exit Sub

Error_Handler:
        Call ErrHandler(-1, "txtOutGDB_KeyDown APEX " & GetErrorLineNumberString(Erl), Err.Number, Err.Source, Err.Description)
    End Sub

    Private Sub txtOpenPath_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtOpenPath.TextChanged
        ' Takes the text after the last backslash and adds ".mdb": "C:\Work\Basin1" has its last
        ' backslash at 8 and length 14, so the right 6 characters give "Basin1.mdb"; with no
        ' backslash the whole text is used.
        txtOutGDB.Text = VB.Right(Me.txtOpenPath.Text, Len(txtOpenPath.Text) - InStrRev(txtOpenPath.Text, "\")) & ".mdb"
    End Sub

    Dim m_strHelpItem As String = ""
    Dim m_HelpItem As New MenuItem()
    Dim m_HelpItemLoc As String = ""
    ''' <summary>
    ''' Closes any open command help form, creates a new help window unless the current one has
    ''' noclose set, then jumps to the named destination chosen in MouseEnter.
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

    Private Sub frmProjectSetUp_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.MouseEnter
        ' Clearing first keeps the single shared item from being added twice when the mouse
        ' re-enters the form.
        ContextMenu1.MenuItems.Clear()

        m_strHelpItem = "Get Help: Create New Project"
        m_HelpItem.Text = m_strHelpItem
        m_HelpItemLoc = "SECTION_04_02_01"
        ContextMenu1.MenuItems.Add(m_HelpItem)
    End Sub

    Private Sub frmProjectSetUp_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
        FSO = New Scripting.FileSystemObject
        m_HelpItem.Text = "Help"
        ContextMenu1.MenuItems.Add(m_HelpItem)
        ' The Click handler is attached once here; later Clear and Add calls in MouseEnter reuse
        ' the same item, so the handler is not duplicated.
        AddHandler m_HelpItem.Click, AddressOf Me.m_HelpItem_Click
    End Sub
End Class
