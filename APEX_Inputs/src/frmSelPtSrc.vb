''' <summary>
''' Lets the user pick a point-source subarea, assign it a pesticide, and load a daily loading file
''' into the project's time series. On load, the form opens the project database, lists the SUBAREA
''' values from the table named by mType, and fills the pesticide list from the parameter database's
''' tblPESTCOM. Browsing stores the file path, folder and table name in shared fields. OK then
''' writes the chosen PESTID into table pp and calls LoadPPData, which reads that file and replaces
''' the subarea's monitoring-point series. The project connection stays open across these steps and
''' is closed on cancel or when the form closes.
''' </summary>
Public Class frmSelPtSrc
    Private cnApexParam As System.Data.OleDb.OleDbConnection
    Private adpPtSrcInput As System.Data.OleDb.OleDbDataAdapter
    Private cbPtSrcInput As System.Data.OleDb.OleDbCommandBuilder
    Private cmdPtSrcInput As System.Data.OleDb.OleDbCommand
    Private cmdApexGDB As System.Data.OleDb.OleDbCommand
    Private adpApexGDB As System.Data.OleDb.OleDbDataAdapter
    Private tbPestCom As DataTable
    Private tbPtSrc As DataTable
    ''' <summary>
    ''' SUBAREA chosen when OK is pressed; LoadPPData uses it to find the monitoring point, so it
    ''' must be set before that call.
    ''' </summary>
    Private valCurrPtSrc As Integer
    ''' <summary>
    ''' The caller must set these before the form loads: mType names the table listed on load and
    ''' chooses the point types in LoadPPData, and mLabelText becomes the prompt label.
    ''' </summary>
    Public mLabelText, mType As String

    ''' <summary>
    ''' Set by cmdBrowseFile_Click and read by LoadPPData; they keep their last values if a later
    ''' browse is cancelled.
    ''' </summary>
    Dim strFileName, strFolderName, strTableName As String

    Dim cnAPexProj As System.Data.OleDb.OleDbConnection

    Private Sub frmSelPtSrc_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim intIndex As Integer

        ' This connection stays open while the dialog is open and is closed when the dialog
        ' closes.
        cnAPexProj = New System.Data.OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & m_wsnOutGDB)
        cnAPexProj.Open()
        ' Every row of the mType table is read, and its SUBAREA column fills the subbasin list in
        ' row order.
        cmdPtSrcInput = New System.Data.OleDb.OleDbCommand("SELECT * FROM " & mType & ";", cnAPexProj)
        cmdPtSrcInput.CommandTimeout = 30

        adpPtSrcInput = New System.Data.OleDb.OleDbDataAdapter
        adpPtSrcInput.SelectCommand = cmdPtSrcInput
        tbPtSrc = New System.Data.DataTable
        adpPtSrcInput.Fill(tbPtSrc)
        cboSubbasin.Items.Clear()
        For intIndex = 0 To tbPtSrc.Rows.Count - 1
            cboSubbasin.Items.Add(tbPtSrc.Rows(intIndex)("SUBAREA"))
        Next intIndex
        lblSelect.Text = mLabelText
        If tbPtSrc.Rows.Count < 1 Then
            MsgBox("There are no point sources in the watershed.", MsgBoxStyle.Information, "ArcAPEX")
        End If

        'Load Routing Pesticide Combo Box
        cnApexParam = New System.Data.OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & m_wsnApexGDB)
        ' The parameter database is open only long enough to fill tbPestCom; later pesticide
        ' lookups use that table in memory.
        cnApexParam.Open()
        cmdApexGDB = New System.Data.OleDb.OleDbCommand("Select PESTID, PSTN FROM tblPESTCOM ORDER BY PSTN;", cnApexParam)
        adpApexGDB = New OleDb.OleDbDataAdapter
        adpApexGDB.SelectCommand = cmdApexGDB
        tbPestCom = New DataTable
        adpApexGDB.Fill(tbPestCom)
        cnApexParam.Close()
        cboPest.Items.Clear()
        ' "None" is always the first entry, and cmdOK_Click maps it to PESTID 1.
        cboPest.Items.Add("None")
        For i = 0 To tbPestCom.Rows.Count - 1
            cboPest.Items.Add(tbPestCom.Rows(i)("PSTN"))
        Next
    End Sub

    Private Sub cmdOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOK.Click
        Dim strPest As String
        Dim dataRow() As DataRow
        Dim iReplace As Integer
        ' The selected SUBAREA value is converted to Integer and then concatenated into the SQL
        ' statements below.
        valCurrPtSrc = cboSubbasin.SelectedItem
        Try
            'Update point source pesticide table.
            If cboPest.SelectedItem <> "None" And cboPest.SelectedItem <> "" Then
                strPest = cboPest.SelectedItem
                ' Finds the pesticide by its display name and takes the PESTID of the first
                ' matching row.
                dataRow = tbPestCom.Select("PSTN = '" & strPest & "'")
                iReplace = dataRow(0).Item("PESTID")
                cmdApexGDB = New OleDb.OleDbCommand("UPDATE pp SET PESTID = " & iReplace & " WHERE SUBAREA = " & valCurrPtSrc & ";", cnAPexProj)
                cmdApexGDB.ExecuteNonQuery()
            Else
                cmdApexGDB = New OleDb.OleDbCommand("UPDATE pp SET PESTID = 1 WHERE SUBAREA = " & valCurrPtSrc & ";", cnAPexProj)
                cmdApexGDB.ExecuteNonQuery()
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information, "ArcAPEX")
            ' A failed update returns here, so no time series is loaded.
            Exit Sub
        End Try

        Call LoadPPData()
    End Sub

    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        cnAPexProj.Close()
        System.Windows.Forms.Form.ActiveForm.Close()
    End Sub

    Private Sub frmSelPtSrc_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        If cnAPexProj IsNot Nothing Then
            cnAPexProj.Close()
        End If
    End Sub

    Private Sub cboSubbasin_SelectedValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboSubbasin.SelectedValueChanged
        ' OK is enabled only while a subarea is shown in the list.
        If cboSubbasin.Text <> "" Then
            cmdOK.Enabled = True
        Else
            cmdOK.Enabled = False
        End If
    End Sub

    Private Sub frmSelPtSrc_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated
        ' The "no point sources" message from Load appears first; the form then closes itself as
        ' soon as it is shown.
        If tbPtSrc.Rows.Count < 1 Then
            cnAPexProj.Close()
            System.Windows.Forms.Form.ActiveForm.Close()
        End If

    End Sub

    Private Sub cmdBrowseFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdBrowseFile.Click
        OpenFileDialog1.Filter = "txt files (*.txt)|*.txt|dBase files (*.dbf)|*.dbf"
        OpenFileDialog1.FilterIndex = 3
        OpenFileDialog1.RestoreDirectory = False
        OpenFileDialog1.Title = "Open Daily Loading File"
        If OpenFileDialog1.ShowDialog() = System.Windows.Forms.DialogResult.OK Then     'Find File Name
            ' Forward slashes are turned into backslashes so the InStrRev splits below work.
            strFileName = OpenFileDialog1.FileName.Replace("/", "\")
        End If
        ' Keeps everything up to and including the last backslash, e.g. C:\data\load.txt gives
        ' C:\data\.
        strFolderName = Microsoft.VisualBasic.Left(strFileName, InStrRev(strFileName, "\"))     'Find Folder Name
        ' For Access files, the table inside the database must be typed in, and the text box shows
        ' it as if it were a subfolder.
        If Microsoft.VisualBasic.Right(strFileName, 3) = "mdb" Then
            strTableName = InputBox("Enter Access Table Name: ", "Table Name")
            txtFileName.Text = strFileName + "\" + strTableName
        Else
            ' For dBase and text files, the folder is the database and the file name is the table,
            ' e.g. load.txt.
            strTableName = Microsoft.VisualBasic.Right(strFileName, Len(strFileName) - InStrRev(strFileName, "\"))      'Find Tabel name
            txtFileName.Text = strFileName
        End If


    End Sub


    ''' <summary>
    ''' Reads the chosen loading file and replaces the TimeSeries rows of the monitoring point for
    ''' valCurrPtSrc. It relies on strFileName, strFolderName and strTableName from browsing and on
    ''' the open project connection.
    ''' </summary>
    Private Sub LoadPPData()
        Dim SourceConnection As System.Data.OleDb.OleDbConnection
        Dim adpAccess As System.Data.OleDb.OleDbDataAdapter
        Dim cmdExcel As System.Data.OleDb.OleDbCommand
        Dim cmdAccess As System.Data.OleDb.OleDbCommand
        Dim TempDate As Date
        Dim columnIndex, timeSeriesType As Integer
        Dim daExcel As System.Data.OleDb.OleDbCommand
        Dim dataRowIndex As Integer
        Dim dtExcel As System.Data.DataTable
        Dim dsExcel As System.Data.DataSet
        Dim strSQL As String
        Dim intHydroID As Integer

        ' This one command on the project connection runs both the delete and every insert below.
        daExcel = New System.Data.OleDb.OleDbCommand(strSQL, cnAPexProj)
        System.Windows.Forms.Cursor.Current = Cursors.WaitCursor
        Try
            ' The provider is chosen from the file extension. dBase and text sources open the
            ' folder, while Access opens the file itself.
            If LCase(Microsoft.VisualBasic.Right(strFileName, 3)) = "dbf" Then
                SourceConnection = New System.Data.OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & strFolderName & ";Extended Properties=dBase IV")

            ElseIf LCase(Microsoft.VisualBasic.Right(strFileName, 3)) = "txt" Then
                ' HDR=Yes makes the first line of the text file supply column names, so it must
                ' contain a DATE column.
                SourceConnection = New System.Data.OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & strFolderName & ";Extended Properties=" & Chr(34) & "text;HDR=Yes;FMT=Delimited" & Chr(34))

            ElseIf LCase(Microsoft.VisualBasic.Right(strFileName, 3)) = "mdb" Then
                SourceConnection = New System.Data.OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & strFileName)
            End If

            cmdAccess = New System.Data.OleDb.OleDbCommand("SELECT * FROM " & strTableName & ";", SourceConnection)       'find Table name
            cmdAccess.CommandTimeout = 30
            adpAccess = New System.Data.OleDb.OleDbDataAdapter
            adpAccess.SelectCommand = cmdAccess
            dsExcel = New System.Data.DataSet
            adpAccess.Fill(dsExcel, "tblTs")
            dtExcel = dsExcel.Tables("tblTs")

            ' When mType is "pp", monitoring points of type P or D are searched; otherwise type W
            ' or I.
            If mType = "pp" Then
                cmdExcel = New System.Data.OleDb.OleDbCommand("SELECT * FROM MonitoringPoint WHERE SUBBASIN = " & valCurrPtSrc & " AND (Type = 'P' OR Type = 'D');", cnAPexProj)
                cmdExcel.CommandTimeout = 30
            Else
                cmdExcel = New System.Data.OleDb.OleDbCommand("SELECT * FROM MonitoringPoint WHERE SUBBASIN = " & valCurrPtSrc & " AND (Type = 'W' OR Type = 'I');", cnAPexProj)
                cmdExcel.CommandTimeout = 30
            End If
            ' The adapter is reused with this new select command and keeps it after the call.
            adpPtSrcInput.SelectCommand = cmdExcel
            Dim dtTemp As New DataTable
            adpPtSrcInput.Fill(dtTemp)
            ' Only the first matching point's HydroID is used. If there is no match, Rows(0)
            ' throws, and the Catch shows the message.
            intHydroID = dtTemp.Rows(0).Item("HydroID")

            ' Existing rows for this feature are cleared first, so loading again replaces the
            ' series instead of adding to it.
            strSQL = "DELETE FeatureID FROM TimeSeries WHERE FeatureID = " & intHydroID & ";"
            daExcel.CommandText = strSQL
            daExcel.ExecuteNonQuery()

            For dataRowIndex = 0 To dtExcel.Rows.Count - 1
                TempDate = dtExcel.Rows(dataRowIndex).Item("DATE")

                ' Value columns are taken by position directly after DATE, not by name.
                columnIndex = dtExcel.Columns.IndexOf("DATE")
                timeSeriesType = 1

                Do
                    columnIndex = columnIndex + 1

                    strSQL = "INSERT INTO TimeSeries (FeatureID, TSTypeID, TSDateTime, TSValue) Values(?, ?, ?, ?);"
                    daExcel.CommandText = strSQL
                    ' OleDb binds the ? markers by position, so the parameters are cleared and
                    ' added again in column order for each insert.
                    daExcel.Parameters.Clear()
                    daExcel.Parameters.AddWithValue("@FeatureID", intHydroID)
                    daExcel.Parameters.AddWithValue("@TSTypeID", timeSeriesType)
                    daExcel.Parameters.AddWithValue("@TSDateTime", CStr(TempDate))
                    ' An empty cell is stored as 0 rather than skipped.
                    If dtExcel.Rows(dataRowIndex).Item(columnIndex) IsNot DBNull.Value Then
                        daExcel.Parameters.AddWithValue("@TSValue", dtExcel.Rows(dataRowIndex).Item(columnIndex))
                    Else
                        daExcel.Parameters.AddWithValue("@TSValue", 0)
                    End If

                    daExcel.ExecuteNonQuery()

                    ' TSTypeID runs 1, 3, …, 35, which makes 18 inserts per row. With DATE in
                    ' column 0, columns 1 to 18 map to types 1 to 35.
                    timeSeriesType = timeSeriesType + 2
                Loop While timeSeriesType <= 36
            Next
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information, "ArcAPEX")
            Exit Sub
        Finally
            ' This also runs after the Exit Sub in Catch, so the source connection and cursor are
            ' restored on failure too.
            If SourceConnection IsNot Nothing AndAlso SourceConnection.State = ConnectionState.Open Then
                SourceConnection.Close()
            End If
            'Close Cursor
            System.Windows.Forms.Cursor.Current = Cursors.Default
        End Try
        ' Reached only when every row was inserted without error.
        MsgBox("Point source loading complete.", MsgBoxStyle.Information, "ArcAPEX")


    End Sub

End Class
