' Writes the APEX input files picked in a list box, reading from two Jet databases. Load opens a
' project connection and a parameter connection, which stay open for the life of the form. It also
' takes the monthly weather and wind table names from MasterProgress. OK passes each selected
' entry to a writer routine along with that entry's table names and output file name. Closing the
' form closes both connections, so Load must have run before any writing.
Imports System.Data.OleDb
Public Class frmWriteApexFiles
    ''' <summary>
    ''' Project database connection. It is opened in Load and passed to every writer that reads
    ''' project tables.
    ''' </summary>
    Private cnApexProj As OleDbConnection
    ''' <summary>
    ''' Parameter database connection. It holds the default tables such as tblCROP_Def, which the
    ''' writers receive next to the project tables.
    ''' </summary>
    Private cnApexParam As OleDbConnection
    ''' <summary>
    ''' Project-side weather table, chosen per project in MasterProgress and passed to
    ''' PrintWeatherFiles alongside tblWPM1MO_Def.
    ''' </summary>
    Private m_strWPMTable As String
    ''' <summary>
    ''' Project-side wind table, read together with the weather table and paired with tblWINDMO_Def.
    ''' </summary>
    Private m_strWNDTable As String

    ''' <summary>
    ''' Each selected label is compared with fixed strings to choose a writer and its arguments.
    ''' Every label is tested, so an entry with no matching label, such as a separator, writes
    ''' nothing.
    ''' </summary>
    Private Sub cmdOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOK.Click
        Dim i As Integer
        Dim blnFailed As Boolean = False
        ' An exception is reported for the failing file and the loop moves on to the next selected
        ' file; the completion message below says whether any file failed.
        For i = 0 To lstFiles.SelectedItems.Count - 1
            Try
                If lstFiles.SelectedItems(i) = "Crop" Then
                    ToolStripStatusLabel1.Text = "Status: Writing CROPCOM ..."
                    ' Lets the status label repaint before the writer blocks the UI thread.
                    Application.DoEvents()
                    PrintDatabase(cnApexParam, "tblCROP_Def", "tblCROPCOM", "CROPCOM.DAT", "CNUM")
                End If
                If lstFiles.SelectedItems(i) = "Fertilizer" Then
                    ToolStripStatusLabel1.Text = "Status: Writing FERTCOM ..."
                    Application.DoEvents()
                    PrintDatabase(cnApexParam, "tblFERT_Def", "tblFERTCOM", "FERTCOM.DAT", "FTID")
                End If
                If lstFiles.SelectedItems(i) = "Pesticide" Then
                    ToolStripStatusLabel1.Text = "Status: Writing PESTCOM ..."
                    Application.DoEvents()
                    PrintDatabase(cnApexParam, "tblPEST_Def", "tblPESTCOM", "PESTCOM.DAT", "PESTID")
                End If
                If lstFiles.SelectedItems(i) = "Tillage" Then
                    ToolStripStatusLabel1.Text = "Status: Writing TILLCOM ..."
                    Application.DoEvents()
                    PrintDatabase(cnApexParam, "tblTILL_Def", "tblTILLCOM", "TILLCOM.DAT", "TNUM")
                End If
                If lstFiles.SelectedItems(i) = "Operation Schedules" Then
                    ToolStripStatusLabel1.Text = "Status: Writing OPSCCOM ..."
                    Application.DoEvents()
                    PrintOpscFile(cnApexProj, cnApexParam, "OPSCCOM.DAT")
                End If
                If lstFiles.SelectedItems(i) = "Monthly Weather/Monthly Wind" Then
                    ToolStripStatusLabel1.Text = "Status: Writing WPM10604 ..."
                    Application.DoEvents()
                    ' One call writes both WPM10604.DAT and WIND0604.DAT, so this single entry
                    ' produces two files.
                    PrintWeatherFiles(cnApexParam, cnApexProj, "tblWPM1MO_Def", m_strWPMTable, "tblWINDMO_Def", m_strWNDTable, "WPM10604.DAT", "WIND0604.DAT")
                End If
                If lstFiles.SelectedItems(i) = "APEX Control" Then
                    ToolStripStatusLabel1.Text = "Status: Writing APEXCONT ..."
                    Application.DoEvents()
                    PrintFile(cnApexProj, cnApexParam, "tblAPEXCont_Def", "APEXCont", "APEXCONT.DAT")
                    ' Runs only if APEXCONT.DAT was written without an exception, because a throw
                    ' skips to the Catch.
                    PrintApexCioFile(cnApexProj, m_ApexTxtInOut)
                End If
                If lstFiles.SelectedItems(i) = "APEX Site" Then
                    ToolStripStatusLabel1.Text = "Status: Writing APEXSITE ..."
                    Application.DoEvents()
                    ' Site and Subarea share PrintSitSubFiles and differ only in their definition
                    ' table, project table and output file.
                    PrintSitSubFiles(cnApexProj, cnApexParam, "tblAPEXSITE_Def", "APEXSITE", "SITECOM.DAT")
                End If
                If lstFiles.SelectedItems(i) = "APEX Soils" Then
                    ToolStripStatusLabel1.Text = "Status: Writing SOILCOM ..."
                    Application.DoEvents()
                    PrintSoilFile(cnApexProj, cnApexParam, "tblSOIL_COMP_Def", "APEXSOIL_COMP", "tblSOIL_LAYER_Def", "APEXSOIL_LAYER", "SOILCOM.DAT")
                End If
                If lstFiles.SelectedItems(i) = "APEX Subarea" Then
                    ToolStripStatusLabel1.Text = "Status: Writing SUBAREA ..."
                    Application.DoEvents()
                    PrintSitSubFiles(cnApexProj, cnApexParam, "tblSUBAREA_Def", "SUBAREA", "SUBACOM.DAT")
                End If
                If lstFiles.SelectedItems(i) = "APEX Herd" Then
                    ToolStripStatusLabel1.Text = "Status: Writing HERD01501 ..."
                    Application.DoEvents()
                    PrintFile(cnApexProj, cnApexParam, "tblAPEXHERD_Def", "APEXHERD", "HERD1501.DAT")
                End If
                If lstFiles.SelectedItems(i) = "APEX Print" Then
                    ToolStripStatusLabel1.Text = "Status: Writing PRNT1501 ..."
                    Application.DoEvents()
                    PrintPrntFile(cnApexProj, "tblAPEXPRNT", "PRNT1501.DAT")
                End If
            Catch ex As Exception
                MsgBox(ex.Message, vbInformation, "ArcAPEX")
                blnFailed = True
            End Try
        Next
        ' Clearing the selection means a second OK press writes nothing until entries are picked
        ' again.
        lstFiles.ClearSelected()
        ToolStripStatusLabel1.Text = "Status:"
        Application.DoEvents()
        If blnFailed Then
            MsgBox("APEX file writing completed with errors.", vbExclamation, "ArcAPEX")
        Else
            MsgBox("APEX file writing completed.", vbInformation, "ArcAPEX")
        End If
    End Sub

    ''' <summary>
    ''' Adds to any existing selection and skips separator rows, so those rows are never passed to
    ''' the writers.
    ''' </summary>
    Private Sub cmdSelAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSelAll.Click
        Dim i As Integer
        For i = 0 To lstFiles.Items.Count - 1
            If lstFiles.Items(i) <> "----------------------" Then lstFiles.SetSelected(i, True)
        Next
    End Sub

    Private Sub frmWriteApexFiles_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' These connections are the ones opened in Load and used by every writer on this form.
        cnApexProj.Close()
        cnApexParam.Close()
    End Sub

    Private Sub frmWriteApexFiles_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim cmProj As OleDbCommand
        Dim rsProj As OleDbDataReader
        ' Jet 4.0 provider. Data Source is the path held in the module-level variable, and the
        ' same pattern is used for the parameter database.
        cnApexProj = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & m_wsnOutGDB)
        cnApexProj.Open()
        cnApexParam = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & m_wsnApexGDB)
        cnApexParam.Open()

        cmProj = New OleDbCommand("SELECT * FROM MasterProgress;", cnApexProj)
        rsProj = cmProj.ExecuteReader
        ' Only the first row of MasterProgress supplies the weather and wind table names.
        rsProj.Read()
        m_strWPMTable = rsProj.Item("WPMOption")
        m_strWNDTable = rsProj.Item("WNDOption")
        ' Closing the reader frees the project connection for the commands the writers run on it
        ' later.
        rsProj.Close()
    End Sub

    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        ' Closing the form raises FormClosing, which closes both database connections.
        Me.Close()
    End Sub
End Class
