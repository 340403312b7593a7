' Edits the herd rows of the project database's APEXHERD table in a Windows form, and uses a
' parameter database for each field's limits, descriptions and definitions and for the list of
' manure codes. Load opens both Jet connections, fills the herd table, binds two lists and
' thirteen text boxes to one BindingSource, and fills four hashtables keyed by parameter name.
' Edit, Save and Cancel Edit take the current row through BeginEdit, EndEdit and CancelEdit, while
' SetEditMode sets which controls may change it. Add and Delete change rows only in the DataSet;
' cmdCancel_Click holds the form's only call that writes the table back through the table adapter.
' The per-field Leave, MouseEnter and DoubleClick handlers each find their field by dropping the
' first three characters of the control name.
Option Strict Off
Imports System.Data.OleDb
Imports System.Runtime.InteropServices
Imports System.Collections
Public Class frmHerdEdit

    ''' <summary>
    ''' Connection to the project database at m_wsnOutGDB; the herd rows are read from it and
    ''' written back to it.
    ''' </summary>
    Private cnApexProj As OleDb.OleDbConnection
    Private dsApexProjDb As New dsApexProjDb
    ''' <summary>
    ''' Connection to the parameter database at m_wsnApexGDB, the source of tblAPEXHERD_Def and
    ''' tblFERTCOM.
    ''' </summary>
    Private cnApexParam As OleDb.OleDbConnection
    Private dsApexDb As New dsApexDb
    ''' <summary>
    ''' Typed adapter for APEXHERD; Load points its Connection at cnApexProj, so it uses the path in
    ''' m_wsnOutGDB.
    ''' </summary>
    Private daHerd As APEX_Inputs.dsApexProjDbTableAdapters.APEXHERDTableAdapter
    Private daHerdDef As APEX_Inputs.dsApexDbTableAdapters.tblAPEXHERD_DefTableAdapter

    Private tbFertCom As DataTable
    ''' <summary>
    ''' One binding source shared by both lists and every text box, so the whole form has a single
    ''' current row.
    ''' </summary>
    Private bsHerd As BindingSource
    ''' <summary>
    ''' Stays False until the end of Load, so txtIDMU_TextChanged does nothing while the form is
    ''' still being set up.
    ''' </summary>
    Private frmLoaded As Boolean = False
    Private strCurrHerd As String
    Private intCurrRow As Integer
    Private Const cntBindings As Integer = 14
    ''' <summary>
    ''' These four tables are keyed by the Parameter column of tblAPEXHERD_Def. That key must equal
    ''' a control name without its first three characters, e.g. txtNCOW is looked up as NCOW.
    ''' </summary>
    Private htMax As New Hashtable
    Private htMin As New Hashtable
    Private htDescription As New Hashtable
    Private htDef As New Hashtable

    Private adpApexGDB As OleDbDataAdapter
    Private cmdApexGDB As OleDbCommand

    ''' <summary>
    ''' Holds one string of the form code: name for each tblFERTCOM row, in FTID order, for the
    ''' manure pick list.
    ''' </summary>
    Private strFertArray As ArrayList

    Private Sub frmHerdEdit_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim i As Integer
        Dim strFertCode, strFertName As String

        'define variables
        cnApexParam = New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & m_wsnApexGDB)
        ' Neither connection is opened here; the adapters open and close it around each Fill and
        ' Update.
        cnApexProj = New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & m_wsnOutGDB)

        'create a data adapter and bind to data source
        daHerd = New APEX_Inputs.dsApexProjDbTableAdapters.APEXHERDTableAdapter
        daHerd.Connection = cnApexProj
        ' The data member names the herd table inside the typed DataSet that the adapter fills
        ' below.
        bsHerd = New BindingSource(dsApexProjDb, "APEXHerd")

        'load table from database
        daHerd.Fill(dsApexProjDb.APEXHERD)

        'set ID_HD to autoincrement
        Dim sortedRows() As DataRow = dsApexProjDb.APEXHERD.Select("ID_HD >= 0", "ID_HD ASC")
        ' Reads column 0 of the row with the highest ID_HD, so ID_HD must stay the first column.
        ' With an empty table the seed stays as it is.
        If sortedRows.Length > 0 Then dsApexProjDb.APEXHERD.ID_HDColumn.AutoIncrementSeed = CType(sortedRows((sortedRows.Length) - 1)(0), Long)
        'ASSuming not already in database, adding increment of 1

        ' populate the datalists
        lstID_HD.DataSource = bsHerd
        lstID_HD.DisplayMember = "Owner"
        ' Both lists use bsHerd, so selecting in either moves the same current row for every bound
        ' control. Each list's value is bound to the key ID_HD: the texts they show repeat (an owner
        ' with several herds, herd 1 of each owner), and a text would select the first row showing it.
        lstID_HD.ValueMember = "ID_HD"
        lstID_HD.DataBindings.Add("SelectedValue", bsHerd, "ID_HD")

        lstID_HD2.DataSource = bsHerd
        ' The second list shows the herd number within an owner, so together the two lists show
        ' owner and herd for the same row.
        lstID_HD2.DisplayMember = "ID_OWHD"
        lstID_HD2.ValueMember = "ID_HD"
        lstID_HD2.DataBindings.Add("SelectedValue", bsHerd, "ID_HD")

        'bind each textbox
        txtOWNER.DataBindings.Add("Text", bsHerd, "Owner")
        txtID_OWHD.DataBindings.Add("Text", bsHerd, "ID_OWHD")
        txtIDON.DataBindings.Add("Text", bsHerd, "IDON")
        txtNCOW.DataBindings.Add("Text", bsHerd, "NCOW")
        ' Adding this binding raises txtIDMU.TextChanged while tbFertCom is still Nothing; the
        ' frmLoaded flag keeps that handler from reading it.
        txtIDMU.DataBindings.Add("Text", bsHerd, "IDMU")
        txtFFED.DataBindings.Add("Text", bsHerd, "FFED")
        txtGZRT.DataBindings.Add("Text", bsHerd, "GZRT")
        txtDUMP.DataBindings.Add("Text", bsHerd, "DUMP")
        txtVURN.DataBindings.Add("Text", bsHerd, "VURN")
        txtI1.DataBindings.Add("Text", bsHerd, "I1")
        txtI2.DataBindings.Add("Text", bsHerd, "I2")
        txtI3.DataBindings.Add("Text", bsHerd, "I3")
        txtI4.DataBindings.Add("Text", bsHerd, "I4")

        'sort
        bsHerd.Sort = "IDON ASC, ID_OWHD ASC"

        'retrieving and storing max, min, descriptions into dictionary
        daHerdDef = New APEX_Inputs.dsApexDbTableAdapters.tblAPEXHERD_DefTableAdapter
        daHerdDef.Connection = cnApexParam
        daHerdDef.Fill(dsApexDb.tblAPEXHERD_Def)

        ' Hashtable.Add throws if two rows share a Parameter value.
        For i = 0 To dsApexDb.tblAPEXHERD_Def.Rows.Count - 1
            ' Each row gives one entry per table under the same key, with MAX, MIN, Description
            ' and Def stored as read from the database.
            htMax.Add(dsApexDb.tblAPEXHERD_Def.Rows(i)("Parameter"), dsApexDb.tblAPEXHERD_Def.Rows(i)("MAX"))
            htMin.Add(dsApexDb.tblAPEXHERD_Def.Rows(i)("Parameter"), dsApexDb.tblAPEXHERD_Def.Rows(i)("MIN"))
            htDescription.Add(dsApexDb.tblAPEXHERD_Def.Rows(i)("Parameter"), dsApexDb.tblAPEXHERD_Def.Rows(i)("Description"))
            htDef.Add(dsApexDb.tblAPEXHERD_Def.Rows(i)("Parameter"), dsApexDb.tblAPEXHERD_Def.Rows(i)("Def"))
        Next i

        ' A plain data adapter reads this into an untyped table, so FTID and FTNM are reached by
        ' column name.
        cmdApexGDB = New OleDbCommand("Select FTID, FTNM FROM tblFERTCOM ORDER BY FTID;", cnApexParam)
        adpApexGDB = New OleDbDataAdapter()
        adpApexGDB.SelectCommand = cmdApexGDB
        tbFertCom = New DataTable
        adpApexGDB.Fill(tbFertCom)
        strFertArray = New ArrayList

        lblIDMU.Text = ""

        ' Builds the pick-list strings. It also sets the manure label for the row shown first,
        ' because the TextChanged event raised during binding was skipped.
        For i = 0 To tbFertCom.Rows.Count - 1
            strFertCode = tbFertCom.Rows(i).Item("FTID")
            strFertName = tbFertCom.Rows(i).Item("FTNM")
            strFertArray.Add(strFertCode & ": " & strFertName)

            ' The codes are compared as text, so an FTID of 12 matches a box showing 12 but not
            ' one showing 012.
            If strFertCode = txtIDMU.Text Then
                lblIDMU.Text = "(" & strFertName & ")"
            End If
        Next

        ' The form opens in browse mode: fields read-only and the list free to move.
        SetEditMode(False)
        frmLoaded = True
    End Sub

    ''' <summary>
    ''' Switches between browsing (list enabled, fields read-only, Edit, Delete, Add and close
    ''' enabled) and editing (the reverse, plus the manure picker, Save and Cancel Edit). Owner and
    ''' herd number stay read-only in both modes because Add derives them.
    ''' </summary>
    Private Sub SetEditMode(ByVal IsEdit As Boolean)
        ' Disabling the owner list during an edit stops the user from leaving a row that BeginEdit
        ' has opened.
        lstID_HD.Enabled = Not IsEdit

        txtOWNER.ReadOnly = True
        txtID_OWHD.ReadOnly = True

        'set edit mode
        txtIDON.ReadOnly = Not IsEdit
        txtNCOW.ReadOnly = Not IsEdit
        txtIDMU.ReadOnly = Not IsEdit
        txtFFED.ReadOnly = Not IsEdit
        txtGZRT.ReadOnly = Not IsEdit
        txtDUMP.ReadOnly = Not IsEdit
        txtVURN.ReadOnly = Not IsEdit
        txtI1.ReadOnly = Not IsEdit
        txtI2.ReadOnly = Not IsEdit

        txtI2.ReadOnly = Not IsEdit
        txtI3.ReadOnly = Not IsEdit
        txtI4.ReadOnly = Not IsEdit

        cmdIDMU.Enabled = IsEdit
        cmdCancelEdit.Enabled = IsEdit
        cmdSave.Enabled = IsEdit

        cmdEdit.Enabled = Not IsEdit
        cmdDelete.Enabled = Not IsEdit
        cmdCancel.Enabled = Not IsEdit
        cmdAdd.Enabled = Not IsEdit

    End Sub

    ''' <summary>
    ''' EndEdit first commits any open row edit, so Update then writes every added, changed and
    ''' deleted row of APEXHERD to the project database.
    ''' </summary>
    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        bsHerd.EndEdit()

        daHerd.Update(dsApexProjDb.APEXHERD)

        'close form
        frmHerdEditForm.Close()
    End Sub

    ''' <summary>
    ''' Adds a herd by copying the current row, asking for an owner name, and deriving the owner
    ''' number IDON and herd number ID_OWHD from the rows already in the table.
    ''' </summary>
    Private Sub cmdAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAdd.Click
        'get variables
        Dim i, j, k As Integer

        'get the current record
        Dim rv As DataRowView = bsHerd.Current
        ' With no herd in the list there is no record to copy, so Add adds nothing.
        If rv Is Nothing Then Exit Sub

        'add a new record
        bsHerd.AddNew()
        ' AddNew puts the new row at the end of the list, so moving to the last position makes it
        ' Current for the copy below.
        bsHerd.Position = bsHerd.Count - 1

        'copy all information except the owner name and herd owner code number from the previous record to the new record
        Dim rvNew As DataRowView = bsHerd.Current
        ' Columns 1 to 13 are copied and column 0, ID_HD, keeps the value the auto-increment gave
        ' the new row, so the table needs at least 14 columns.
        For j = 1 To 13
            rvNew(j) = rv(j)
        Next

        'set the new row owner (and prepare for a change in the herd owner code number)
        Dim nextOwner As String = InputBox("Enter the new Herd owener name:", "Herd Owner Name")
        ' InputBox returns an empty string on Cancel; the uncommitted new row is then dropped.
        If Len(nextOwner) = 0 Then
            ' CancelEdit on the binding source throws away the row made by AddNew and leaves the
            ' table as it was.
            bsHerd.CancelEdit()
            Exit Sub
        End If
        rvNew("Owner") = nextOwner

        'check to see if there exists a record with the same owner name
        Dim foundRecord() As DataRow
        ' Quotes in the name are doubled for the filter, e.g. O'Neil becomes 'O''Neil'. The new
        ' row is not counted, because it stays detached from the table until EndEdit.
        foundRecord = dsApexProjDb.APEXHERD.Select("OWNER = " & "'" & nextOwner.Replace("'", "''") & "'")
        k = foundRecord.Length()

        'if the owner already exists, assign the herd owner code number of the previous recordto the current row
        'otherwise, increment the herd owner, and set the current herd code number to 1
        Dim ownerCode As Integer
        ' Example: if Smith already owns two herds under IDON 4, then k = 2 and the new row gets
        ' IDON 4 and ID_OWHD 3. If the owner is new and the highest IDON is 7, the row gets IDON 8
        ' and ID_OWHD 1.
        If k > 0 Then
            ' The owner number is taken from the first matching row.
            ownerCode = foundRecord(0)("IDON")
        End If
        If k = 0 Then
            foundRecord = dsApexProjDb.APEXHERD.Select("IDON >= 0", "IDON DESC")
            rvNew("IDON") = foundRecord(0)("IDON") + 1
            rvNew("ID_OWHD") = 1
        Else
            rvNew("IDON") = ownerCode
            rvNew("ID_OWHD") = k + 1
        End If

        'update the binding source
        bsHerd.ResetCurrentItem()
        ' ResetCurrentItem refreshes the bound boxes with the values set directly on the row view.
        ' EndEdit then adds the row to the DataTable, but not yet to the database.
        bsHerd.EndEdit()

    End Sub

    ''' <summary>
    ''' Puts the fields of the row opened by cmdEdit back to the values they had at BeginEdit, then
    ''' returns to browse mode.
    ''' </summary>
    Private Sub cmdCancelEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancelEdit.Click
        bsHerd.CancelEdit()
        SetEditMode(False)
    End Sub

    ''' <summary>
    ''' Removes the current herd from the DataSet after asking the user. A row loaded from the
    ''' database is only marked deleted, and leaves the database at the next Update in
    ''' cmdCancel_Click.
    ''' </summary>
    Private Sub cmdDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDelete.Click
        ' With no herd in the list there is nothing to delete.
        If bsHerd.Current Is Nothing Then Exit Sub
        'define variables

        Dim Result As Object
        Result = MsgBox("Are you sure you want to delete the current herd?", MsgBoxStyle.YesNo, "ArcAPEX")
        ' Any answer other than Yes returns with no change.
        If Result = vbYes Then
            'delete the current entry in the binding source
            bsHerd.RemoveCurrent()

            'set the ID_HD (primary key) to the last autonumbered value
            Dim sortedRows() As DataRow = dsApexProjDb.APEXHERD.Select("ID_HD >= 0", "ID_HD ASC")
            ' Select skips deleted rows, so the seed becomes the largest ID_HD left, e.g. IDs 1, 2
            ' and 5 with 5 deleted give a seed of 2.
            If sortedRows.Length > 0 Then dsApexProjDb.APEXHERD.ID_HDColumn.AutoIncrementSeed = CType(sortedRows((sortedRows.Length) - 1)(0), Long)
            'ASSuming not already in database, adding increment of 1

            'update the binding source
            bsHerd.EndEdit()
        Else
            Exit Sub
        End If
    End Sub

    Private Sub cmdEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdEdit.Click
        ' With no herd in the list there is nothing to edit.
        If bsHerd.Current Is Nothing Then Exit Sub
        SetEditMode(True)
        ' BeginEdit keeps the row's earlier values, so Cancel Edit can restore them; Save ends the
        ' edit.
        CType(bsHerd.Current, DataRowView).BeginEdit()
    End Sub

    ''' <summary>
    ''' Leaves edit mode, runs validation on the child controls so text typed into the boxes reaches
    ''' the row, and then commits the row to the DataTable.
    ''' </summary>
    Private Sub cmdSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSave.Click
        SetEditMode(False)
        Me.ValidateChildren()
        bsHerd.EndEdit()
    End Sub

    Private Sub txtDUMP_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDUMP.Leave
        Dim rView As DataRowView
        rView = bsHerd.Current
        ' With no herd in the list there is no row to check.
        If rView Is Nothing Then Exit Sub

        ' Gives InputValidation_Database the box, the limit tables and the row's stored value for
        ' the matching column; the column name is the control name without txt, so txtDUMP reads
        ' DUMP.
        InputValidation_Database(sender, htMax, htMin, rView.Item(sender.Name.Substring(3)))
    End Sub

    Private Sub txtFFED_Leave(ByVal sender As [Object], ByVal e As System.EventArgs) Handles txtFFED.Leave
        Dim rView As DataRowView
        rView = bsHerd.Current
        If rView Is Nothing Then Exit Sub
        ' Works the same way as the DUMP check, on column FFED.
        InputValidation_Database(sender, htMax, htMin, rView.Item(sender.Name.Substring(3)))
    End Sub

    Private Sub txtGZRT_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtGZRT.Leave
        Dim rView As DataRowView
        rView = bsHerd.Current
        If rView Is Nothing Then Exit Sub
        InputValidation_Database(sender, htMax, htMin, rView.Item(sender.Name.Substring(3)))
    End Sub


    Private Sub txtI1_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtI1.Leave
        Dim rView As DataRowView
        rView = bsHerd.Current
        If rView Is Nothing Then Exit Sub

        ' The column read is I1; a control renamed without matching column and Parameter names
        ' would break this lookup.
        InputValidation_Database(sender, htMax, htMin, rView.Item(sender.Name.Substring(3)))
    End Sub

    Private Sub txtI2_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtI2.Leave
        Dim rView As DataRowView
        rView = bsHerd.Current
        If rView Is Nothing Then Exit Sub

        InputValidation_Database(sender, htMax, htMin, rView.Item(sender.Name.Substring(3)))
    End Sub

    Private Sub txtI3_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtI3.Leave
        Dim rView As DataRowView
        rView = bsHerd.Current
        If rView Is Nothing Then Exit Sub
        InputValidation_Database(sender, htMax, htMin, rView.Item(sender.Name.Substring(3)))
    End Sub

    Private Sub txtI4_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtI4.Leave
        Dim rView As DataRowView
        rView = bsHerd.Current
        If rView Is Nothing Then Exit Sub
        InputValidation_Database(sender, htMax, htMin, rView.Item(sender.Name.Substring(3)))
    End Sub

    ''' <summary>
    ''' This box is always read-only, so this check covers the herd number that Add assigned.
    ''' </summary>
    Private Sub txtID_OWHD_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtID_OWHD.Leave
        Dim rView As DataRowView
        rView = bsHerd.Current
        If rView Is Nothing Then Exit Sub
        InputValidation_Database(sender, htMax, htMin, rView.Item(sender.Name.Substring(3)))
    End Sub

    Private Sub txtIDMU_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtIDMU.Leave
        Dim rView As DataRowView
        rView = bsHerd.Current
        If rView Is Nothing Then Exit Sub
        ' Checks the manure code against its limits; the label beside it is updated separately by
        ' TextChanged.
        InputValidation_Database(sender, htMax, htMin, rView.Item(sender.Name.Substring(3)))
    End Sub

    Private Sub txtIDON_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtIDON.Leave
        Dim rView As DataRowView
        rView = bsHerd.Current
        If rView Is Nothing Then Exit Sub
        ' Checks the owner number, which Add derived and the user may change in edit mode.
        InputValidation_Database(sender, htMax, htMin, rView.Item(sender.Name.Substring(3)))
    End Sub

    Private Sub txtNCOW_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtNCOW.Leave
        Dim rView As DataRowView
        rView = bsHerd.Current
        If rView Is Nothing Then Exit Sub
        InputValidation_Database(sender, htMax, htMin, rView.Item(sender.Name.Substring(3)))
    End Sub

    Private Sub txtVURN_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtVURN.Leave
        Dim rView As DataRowView
        rView = bsHerd.Current
        If rView Is Nothing Then Exit Sub
        ' The VURN check follows the same pattern, on column VURN.
        InputValidation_Database(sender, htMax, htMin, rView.Item(sender.Name.Substring(3)))
    End Sub

    Private Sub txtDUMP_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDUMP.MouseEnter
        ' The tooltip reads the description, minimum and maximum filled in Load. A missing key
        ' gives Nothing, which joins as empty text, so the tip still shows but with blank parts.
        ToolTip1.SetToolTip(sender, htDescription.Item(sender.Name.Substring(3)) & ": Min " & htMin.Item(sender.Name.Substring(3)) & " Max " & htMax.Item(sender.Name.Substring(3)) & ". Double-click for Parameter Detail.")
    End Sub

    Private Sub txtFFED_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFFED.MouseEnter
        ToolTip1.SetToolTip(sender, htDescription.Item(sender.Name.Substring(3)) & ": Min " & htMin.Item(sender.Name.Substring(3)) & " Max " & htMax.Item(sender.Name.Substring(3)) & ". Double-click for Parameter Detail.")
    End Sub

    Private Sub txtGZRT_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtGZRT.MouseEnter
        ToolTip1.SetToolTip(sender, htDescription.Item(sender.Name.Substring(3)) & ": Min " & htMin.Item(sender.Name.Substring(3)) & " Max " & htMax.Item(sender.Name.Substring(3)) & ". Double-click for Parameter Detail.")
    End Sub


    Private Sub txtI1_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtI1.MouseEnter
        ToolTip1.SetToolTip(sender, htDescription.Item(sender.Name.Substring(3)) & ": Min " & htMin.Item(sender.Name.Substring(3)) & " Max " & htMax.Item(sender.Name.Substring(3)) & ". Double-click for Parameter Detail.")
    End Sub

    Private Sub txtI2_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtI2.MouseEnter
        ToolTip1.SetToolTip(sender, htDescription.Item(sender.Name.Substring(3)) & ": Min " & htMin.Item(sender.Name.Substring(3)) & " Max " & htMax.Item(sender.Name.Substring(3)) & ". Double-click for Parameter Detail.")
    End Sub

    Private Sub txtI3_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtI3.MouseEnter
        ToolTip1.SetToolTip(sender, htDescription.Item(sender.Name.Substring(3)) & ": Min " & htMin.Item(sender.Name.Substring(3)) & " Max " & htMax.Item(sender.Name.Substring(3)) & ". Double-click for Parameter Detail.")
    End Sub

    Private Sub txtI4_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtI4.MouseEnter
        ' The I4 tip uses the same lookup, keyed by I4.
        ToolTip1.SetToolTip(sender, htDescription.Item(sender.Name.Substring(3)) & ": Min " & htMin.Item(sender.Name.Substring(3)) & " Max " & htMax.Item(sender.Name.Substring(3)) & ". Double-click for Parameter Detail.")
    End Sub

    Private Sub txtID_OWHD_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtID_OWHD.MouseEnter
        ' The herd-number tip is shown even though the box cannot be edited.
        ToolTip1.SetToolTip(sender, htDescription.Item(sender.Name.Substring(3)) & ": Min " & htMin.Item(sender.Name.Substring(3)) & " Max " & htMax.Item(sender.Name.Substring(3)) & ". Double-click for Parameter Detail.")
    End Sub

    Private Sub txtIDMU_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtIDMU.MouseEnter
        ToolTip1.SetToolTip(sender, htDescription.Item(sender.Name.Substring(3)) & ": Min " & htMin.Item(sender.Name.Substring(3)) & " Max " & htMax.Item(sender.Name.Substring(3)) & ". Double-click for Parameter Detail.")
    End Sub

    Private Sub txtIDON_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtIDON.MouseEnter
        ToolTip1.SetToolTip(sender, htDescription.Item(sender.Name.Substring(3)) & ": Min " & htMin.Item(sender.Name.Substring(3)) & " Max " & htMax.Item(sender.Name.Substring(3)) & ". Double-click for Parameter Detail.")
    End Sub

    Private Sub txtNCOW_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtNCOW.MouseEnter
        ToolTip1.SetToolTip(sender, htDescription.Item(sender.Name.Substring(3)) & ": Min " & htMin.Item(sender.Name.Substring(3)) & " Max " & htMax.Item(sender.Name.Substring(3)) & ". Double-click for Parameter Detail.")
    End Sub

    Private Sub txtOWNER_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtOWNER.MouseEnter
        ' Shows the owner box's tip under the key OWNER; that key must be present in
        ' tblAPEXHERD_Def for the description and limits to appear.
        ToolTip1.SetToolTip(sender, htDescription.Item(sender.Name.Substring(3)) & ": Min " & htMin.Item(sender.Name.Substring(3)) & " Max " & htMax.Item(sender.Name.Substring(3)) & ". Double-click for Parameter Detail.")
    End Sub

    Private Sub txtVURN_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtVURN.MouseEnter
        ToolTip1.SetToolTip(sender, htDescription.Item(sender.Name.Substring(3)) & ": Min " & htMin.Item(sender.Name.Substring(3)) & " Max " & htMax.Item(sender.Name.Substring(3)) & ". Double-click for Parameter Detail.")
    End Sub

    Private Sub txtDUMP_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDUMP.DoubleClick
        ' Shows the field name, a colon and its Def entry in txtDef, e.g. DUMP followed by its
        ' definition text.
        txtDef.Text = sender.Name.Substring(3) & ":" & htDef.Item(sender.Name.Substring(3))
    End Sub

    Private Sub txtFFED_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFFED.DoubleClick
        txtDef.Text = sender.Name.Substring(3) & ":" & htDef.Item(sender.Name.Substring(3))
    End Sub

    Private Sub txtGZRT_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtGZRT.DoubleClick
        txtDef.Text = sender.Name.Substring(3) & ":" & htDef.Item(sender.Name.Substring(3))
    End Sub

    Private Sub txtI1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtI1.DoubleClick
        txtDef.Text = sender.Name.Substring(3) & ":" & htDef.Item(sender.Name.Substring(3))
    End Sub

    Private Sub txtI2_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtI2.DoubleClick
        txtDef.Text = sender.Name.Substring(3) & ":" & htDef.Item(sender.Name.Substring(3))
    End Sub

    Private Sub txtI3_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtI3.DoubleClick
        txtDef.Text = sender.Name.Substring(3) & ":" & htDef.Item(sender.Name.Substring(3))
    End Sub

    Private Sub txtI4_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtI4.DoubleClick
        txtDef.Text = sender.Name.Substring(3) & ":" & htDef.Item(sender.Name.Substring(3))
    End Sub

    Private Sub txtID_OWHD_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtID_OWHD.DoubleClick
        ' Double-click shows the definition in the same way for the read-only herd number.
        txtDef.Text = sender.Name.Substring(3) & ":" & htDef.Item(sender.Name.Substring(3))
    End Sub

    Private Sub txtIDMU_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtIDMU.DoubleClick
        txtDef.Text = sender.Name.Substring(3) & ":" & htDef.Item(sender.Name.Substring(3))
    End Sub

    Private Sub txtIDON_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtIDON.DoubleClick
        txtDef.Text = sender.Name.Substring(3) & ":" & htDef.Item(sender.Name.Substring(3))
    End Sub

    Private Sub txtNCOW_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtNCOW.DoubleClick
        txtDef.Text = sender.Name.Substring(3) & ":" & htDef.Item(sender.Name.Substring(3))
    End Sub

    Private Sub txtOWNER_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtOWNER.DoubleClick
        ' The owner box uses the key OWNER for its definition.
        txtDef.Text = sender.Name.Substring(3) & ":" & htDef.Item(sender.Name.Substring(3))
    End Sub

    Private Sub txtVURN_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtVURN.DoubleClick
        txtDef.Text = sender.Name.Substring(3) & ":" & htDef.Item(sender.Name.Substring(3))
    End Sub

    ''' <summary>
    ''' Opens the pick list as a modal dialog with the code: name strings built in Load, and
    ''' disposes of it when it closes; the button is enabled only in edit mode.
    ''' </summary>
    Private Sub cmdIDMU_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdIDMU.Click
        frmPickListForm = New frmPickList()
        ' Call the init method of the form and passing in the
        ' data source and data member names
        frmPickListForm.init(strFertArray, "IDMU", "Herd Manure")
        frmPickListForm.ShowDialog()
        frmPickListForm.Dispose()
    End Sub

    ''' <summary>
    ''' Clears the label, then shows the manure name for the new code. The scan stops at the first
    ''' matching FTID, and an unknown code leaves the label empty. Until Load finishes, it only
    ''' clears the label.
    ''' </summary>
    Private Sub txtIDMU_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtIDMU.TextChanged
        Dim i As Integer
        Dim strFertCode, strFertName As String

        lblIDMU.Text = ""

        If frmLoaded = True Then
            lblIDMU.Text = ""

            For i = 0 To tbFertCom.Rows.Count - 1
                strFertCode = tbFertCom.Rows(i).Item("FTID")
                strFertName = tbFertCom.Rows(i).Item("FTNM")

                ' This is the same text comparison as in Load, so the label matches what Load
                ' showed for the same code.
                If strFertCode = txtIDMU.Text Then
                    lblIDMU.Text = "(" & strFertName & ")"
                    Exit Sub
                End If

            Next
        End If

    End Sub
End Class
