' A form that edits the KFL entries of the project's print table, tblAPEXPRNT. On load it opens
' two Jet connections. From the parameter database it reads lookup tables into DataTables and into
' hashtables that map names to descriptions. From the project database it loads the print rows,
' ordered by ID, into tbApexPrnt. Add and Remove change only that in-memory table and rebuild
' lstKFL from its KFL rows. Save replaces every stored row with the in-memory rows in one
' transaction, and Cancel Edit reloads them from the database.
Imports System.Data.OleDb

Public Class frmPrntEdit
    Dim cnApexProj As OleDbConnection
    Dim adpApexProj As OleDbDataAdapter
    Dim cmdApexPrnt As OleDbCommand
    Dim cbApexPrnt As OleDbCommandBuilder
    Dim tbApexPrnt As DataTable

    Dim cnApexParam As OleDbConnection
    Dim adpApexParam As OleDbDataAdapter
    Dim cmdApexParam As OleDbCommand
    Dim tbOutputVar As DataTable
    Dim tbConcVar As DataTable
    Dim tbStateVar As DataTable
    Dim tbOutFiles As DataTable
    Dim htOutputVar As Hashtable
    Dim htConcVar As Hashtable
    Dim htStateVar As Hashtable
    Dim htOutFiles As Hashtable

    Dim pRows As DataRow()
    Dim intMaxID As Integer

    Private Sub frmPrntEdit_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

        'Open the apex parameters
        cnApexParam = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & m_wsnApexGDB)
        cnApexParam.Open()

        'SetUp connection
        cnApexProj = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & m_wsnOutGDB)
        cnApexProj.Open()

        'Bring in output variables
        cmdApexParam = New OleDbCommand("SELECT * FROM tblAPEXOutputVar;", cnApexParam)

        'Establish the dataAdapter and fill the table
        adpApexParam = New OleDbDataAdapter()
        adpApexParam.SelectCommand = cmdApexParam
        tbOutputVar = New DataTable()
        adpApexParam.Fill(tbOutputVar)

        htOutputVar = New Hashtable
        For i = 0 To tbOutputVar.Rows.Count - 1
            ' Hashtable.Add throws on a repeated key, so VarName must be unique within each lookup
            ' table.
            htOutputVar.Add(tbOutputVar.Rows(i).Item("VarName"), tbOutputVar.Rows(i).Item("VarDesc"))
        Next


        'Bring in concentration variables
        cmdApexParam = New OleDbCommand("SELECT * FROM tblAPEXConcVar;", cnApexParam)

        'Establish the dataAdapter and fill the table
        adpApexParam = New OleDbDataAdapter()
        adpApexParam.SelectCommand = cmdApexParam
        tbConcVar = New DataTable()
        adpApexParam.Fill(tbConcVar)

        htConcVar = New Hashtable
        For i = 0 To tbConcVar.Rows.Count - 1
            htConcVar.Add(tbConcVar.Rows(i).Item("VarName"), tbConcVar.Rows(i).Item("VarDesc"))
        Next

        'Bring in state variables
        cmdApexParam = New OleDbCommand("SELECT * FROM tblAPEXStateVar;", cnApexParam)

        'Establish the dataAdapter and fill the table
        adpApexParam = New OleDbDataAdapter()
        adpApexParam.SelectCommand = cmdApexParam
        tbStateVar = New DataTable()
        adpApexParam.Fill(tbStateVar)

        htStateVar = New Hashtable
        For i = 0 To tbStateVar.Rows.Count - 1
            htStateVar.Add(tbStateVar.Rows(i).Item("VarName"), tbStateVar.Rows(i).Item("VarDesc"))
        Next

        'Bring in Output Files
        cmdApexParam = New OleDbCommand("SELECT * FROM tblAPEXOutFiles;", cnApexParam)

        'Establish the dataAdapter and fill the table
        adpApexParam = New OleDbDataAdapter()
        adpApexParam.SelectCommand = cmdApexParam
        tbOutFiles = New DataTable()
        adpApexParam.Fill(tbOutFiles)

        htOutFiles = New Hashtable
        For i = 0 To tbOutFiles.Rows.Count - 1
            ' The key is FileName, so the output-file list and the description box can look up
            ' FileDesc from a selected item.
            htOutFiles.Add(tbOutFiles.Rows(i).Item("FileName"), tbOutFiles.Rows(i).Item("FileDesc"))
        Next

        'Bring in the PRNT FILE
        cmdApexPrnt = New OleDbCommand("SELECT * FROM tblAPEXPRNT ORDER BY ID;", cnApexProj)

        'Establish the dataAdapter and fill the table
        adpApexProj = New OleDbDataAdapter()
        adpApexProj.SelectCommand = cmdApexPrnt
        tbApexPrnt = New DataTable
        tbApexPrnt.TableName = "ApexPrnt"
        adpApexProj.Fill(tbApexPrnt)

        For i = 0 To tbOutFiles.Rows.Count - 1
            ' The second column is listed here, and later code treats each selected item as a
            ' FileName, so that column is expected to hold FileName.
            lstOutfile.Items.Add(tbOutFiles.Rows(i).Item(1))
        Next

        'Fill in the KFL List Box
        pRows = tbApexPrnt.Select("PARM = 'KFL'")
        For i = 0 To pRows.Length - 1
            lstKFL.Items.Add(pRows(i).Item("VarName"))
        Next

        'Set the next ID
        intMaxID = tbApexPrnt.Rows(tbApexPrnt.Rows.Count - 1).Item("ID")

    End Sub


    Private Sub cmdAddKFL_Click(ByVal sender As System.Object, _
                                ByVal e As System.EventArgs) _
                                Handles cmdAddKFL.Click

        Dim strVariable As String
        Dim i As Integer
        Dim strFileNum As Integer
        Dim drv As DataView

        ' The value stored as the KFL VarName is the selected output file's name.
        strVariable = lstOutfile.SelectedItem

        'Check to see if the variable already exist
        For i = 0 To lstKFL.Items.Count - 1
            If lstKFL.Items(i) = strVariable Then
                MsgBox("The varriable: " & strVariable & " already exists.", MsgBoxStyle.Information, "ArcAPEX")
                Exit Sub
            End If
        Next

        'Get file number
        pRows = tbOutFiles.Select("FileName = '" & strVariable & "'")
        ' FileNum becomes the VarNum of the new row.
        strFileNum = pRows(0).Item("FileNum")

        'Get Max ID
        drv = New DataView
        drv.Table = tbApexPrnt
        drv.Sort = "ID DESC"
        intMaxID = drv(0).Item("ID") + 1

        'Create new row
        tbApexPrnt.Rows.Add(intMaxID, "KFL", strFileNum, strVariable)

        'Refresh the file
        pRows = tbApexPrnt.Select("PARM = 'KFL'")
        lstKFL.Items.Clear()
        For i = 0 To pRows.Length - 1
            lstKFL.Items.Add(pRows(i).Item("VarName"))
        Next


    End Sub

    Private Sub cmdRmKFL_Click(ByVal sender As System.Object, _
                                ByVal e As System.EventArgs) _
                                Handles cmdRmKFL.Click

        Dim strVariable As String
        Dim i As Integer
        strVariable = lstKFL.SelectedItem
        pRows = tbApexPrnt.Select("PARM = 'KFL' AND VarName = '" & strVariable & "'")

        ' Rows.Remove takes the row out of the collection instead of marking it Deleted, so the
        ' loop in Save never writes it.
        tbApexPrnt.Rows.Remove(pRows(0))

        'Refresh the file
        pRows = tbApexPrnt.Select("PARM = 'KFL'")
        lstKFL.Items.Clear()
        For i = 0 To pRows.Length - 1
            lstKFL.Items.Add(pRows(i).Item("VarName"))
        Next

        ' The list was just rebuilt and has no selection, so Remove is disabled until the user
        ' picks an item again.
        cmdRmKFL.Enabled = False

    End Sub


    Private Sub lstOutfile_SelectedValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstOutfile.SelectedValueChanged

        'Check to see if add should be enabled
        If lstOutfile.SelectedItems.Count > 0 Then
            cmdAddKFL.Enabled = True
        Else
            cmdAddKFL.Enabled = False
        End If

        'Update the text box
        txtDef.Text = lstOutfile.SelectedItem & ": " & htOutFiles(lstOutfile.SelectedItem)


    End Sub

    Private Sub lstKFL_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstKFL.SelectedValueChanged

        'Check to see if remove should be enabled
        If lstKFL.SelectedItems.Count > 0 Then
            cmdRmKFL.Enabled = True
        End If

    End Sub
    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click

        ' FormClosed closes both connections again when Me.Close runs, and closing an already
        ' closed OleDbConnection is allowed.
        cnApexParam.Close()
        cnApexProj.Close()

        Me.Close()

    End Sub
    Private Sub frmPrntEdit_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Both checks guard against Nothing, since the form can close before Load has assigned the
        ' connections.
        If cnApexParam IsNot Nothing Then cnApexParam.Close()
        If cnApexProj IsNot Nothing Then cnApexProj.Close()
    End Sub
    Private Sub cmdEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdEdit.Click
        'Turn on edits and Save
        lstOutfile.Enabled = True
        lstKFL.Enabled = True
        ' Add and Remove start enabled only if the lists already hold a selection.
        cmdAddKFL.Enabled = lstOutfile.SelectedItems.Count > 0
        cmdRmKFL.Enabled = lstKFL.SelectedItems.Count > 0
        cmdCancelEdit.Enabled = True
        cmdSave.Enabled = True

        'TURN OFF EDIT
        cmdEdit.Enabled = False


    End Sub
    Private Sub cmdCancelEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancelEdit.Click

        Dim i As Integer

        ' Clearing first discards pending edits and keeps Fill from adding the stored rows a
        ' second time.
        tbApexPrnt.Clear()
        adpApexProj.Fill(tbApexPrnt)


        'Fill in the KFL List Box
        lstKFL.Items.Clear()
        pRows = tbApexPrnt.Select("PARM = 'KFL'")
        For i = 0 To pRows.Length - 1
            lstKFL.Items.Add(pRows(i).Item("VarName"))
        Next

        'Turn off edits and Save
        cmdRmKFL.Enabled = False
        cmdAddKFL.Enabled = False
        lstOutfile.Enabled = False
        lstKFL.Enabled = False
        cmdCancelEdit.Enabled = False
        cmdSave.Enabled = False

        'Turn Edit Back ON
        cmdEdit.Enabled = True

    End Sub
    Private Sub cmdSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSave.Click


        Dim cmdCommand As OleDbCommand
        Dim intID, intVarNum As Integer
        Dim strPARM As String

        'Save All the Data
        Dim strCommand As String = ""

        ' Every stored row is deleted and then re-inserted. The transaction ensures a failed
        ' insert rolls back the delete instead of leaving the table empty.
        Dim trans As OleDbTransaction = cnApexProj.BeginTransaction()
        Try
        cmdCommand = New OleDbCommand("DELETE * FROM tblAPEXPRNT;", cnApexProj, trans)
        cmdCommand.ExecuteNonQuery()


        'Loop through the rows of the print table to push changes
        cmdCommand = New OleDbCommand(strCommand, cnApexProj, trans)
        For a = 0 To tbApexPrnt.Rows.Count - 1
            'Setup the parameters for the insert
            intID = tbApexPrnt.Rows(a).Item("ID")
            strPARM = tbApexPrnt.Rows(a).Item("PARM")
            intVarNum = tbApexPrnt.Rows(a).Item("VarNum")
            Dim strVariable As String = tbApexPrnt.Rows(a).Item("VarName")

            'Create an insert statement
            strCommand = "INSERT INTO tblAPEXPRNT (ID, PARM, VarNum, VarName) VALUES (?, ?, ?, ?);"

            'Add to the database
            cmdCommand.CommandText = strCommand
            cmdCommand.Parameters.Clear()
            cmdCommand.Parameters.AddWithValue("@ID", intID)
            cmdCommand.Parameters.AddWithValue("@PARM", strPARM)
            cmdCommand.Parameters.AddWithValue("@VarNum", intVarNum)
            cmdCommand.Parameters.AddWithValue("@VarName", strVariable)
            cmdCommand.ExecuteNonQuery()

        Next
        trans.Commit()
        Catch
            ' After the rollback the exception is rethrown, so the refresh and the button reset
            ' below are skipped and the in-memory edits remain.
            trans.Rollback()
            Throw
        End Try

        'Refresh Data
        tbApexPrnt.Clear()
        ' The reload picks up the rows exactly as the database now stores them.
        adpApexProj.Fill(tbApexPrnt)

        'Turn off edits and Save
        cmdRmKFL.Enabled = False
        cmdAddKFL.Enabled = False
        lstOutfile.Enabled = False
        lstKFL.Enabled = False
        cmdCancelEdit.Enabled = False
        cmdSave.Enabled = False

        'Turn Edit Back ON
        cmdEdit.Enabled = True

    End Sub
    Private Sub cmdPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        'Write the file
        PrintPrntFile(cnApexProj, "tblAPEXPRNT", "PRNT1501.DAT")

        MsgBox("DONE", MsgBoxStyle.Information, "ArcApex")


    End Sub


End Class
