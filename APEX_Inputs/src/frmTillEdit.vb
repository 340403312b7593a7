Imports System.Data.OleDb

''' <summary>
''' Edits tblTILLCOM through a BindingSource. Ranges and text come from tblTILL_Def, and restore
''' values come from tblTILLCOM_Default. All three tables are loaded over one Jet connection.
''' </summary>
Public Class frmTillEdit

    ''' <summary>
    ''' Created in Load; each table adapter opens and closes it around its own Fill and Update when
    ''' it finds it closed.
    ''' </summary>
    Private cnApexParam As OleDbConnection

    Private dsApexDb As New dsApexDb
    Private daData As dsApexDbTableAdapters.tblTILLCOMTableAdapter
    Private daDef As dsApexDbTableAdapters.tblTILL_DefTableAdapter
    Private daDefault As dsApexDbTableAdapters.tblTILLCOM_DefaultTableAdapter
    Private bsData As BindingSource
    ''' <summary>
    ''' The boxes whose names after "txt" match tblTILLCOM columns. This list drives binding,
    ''' handler wiring, read-only switching and default restore, so txtTNUM and lstTIL, which are
    ''' not in it, are untouched by SetEditMode.
    ''' </summary>
    Private colBoxes As New List(Of TextBox)

    ''' <summary>
    ''' Keyed by the Parameter text of tblTILL_Def, which must equal the box name minus "txt" for
    ''' tooltips and the detail box to find an entry.
    ''' </summary>
    Private htMax As New Hashtable
    Private htMin As New Hashtable
    Private htDescription As New Hashtable
    Private htDef As New Hashtable

    Private Sub frmTillEdit_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        cnApexParam = New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & mGlobals_Input.m_wsnApexGDB)

        daData = New dsApexDbTableAdapters.tblTILLCOMTableAdapter
        daData.Connection = cnApexParam
        ' The binding source is set up before Fill, so the rows appear in the list as the table
        ' fills.
        bsData = New BindingSource(dsApexDb, "tblTILLCOM")
        daData.Fill(dsApexDb.tblTILLCOM)

        Dim drFind() As DataRow
        drFind = dsApexDb.tblTILLCOM.Select("TNUM >= 0", "TNUM ASC")
        ' Rows come back ascending by TNUM, so the last holds the highest; TNUMs 3, 7 and 12 give
        ' a seed of 12. Rows with a null or negative TNUM are filtered out.
        If drFind.Length > 0 Then dsApexDb.tblTILLCOM.Columns("TNUM").AutoIncrementSeed = drFind(drFind.Length - 1)("TNUM")

        lstTIL.DataSource = bsData
        lstTIL.DisplayMember = "TIL"
        ' Binding the list's Text to TIL as well as its DataSource makes picking an entry move
        ' bsData to that row.
        lstTIL.DataBindings.Add("Text", bsData, "TIL")
        txtTNUM.DataBindings.Add("Text", bsData, "TNUM")
        colBoxes.Add(txtPCD)
        colBoxes.Add(txtPRIC)
        colBoxes.Add(txtXLP)
        colBoxes.Add(txtHRY)
        colBoxes.Add(txtHRL)
        colBoxes.Add(txtPWR)
        colBoxes.Add(txtWDT)
        colBoxes.Add(txtSPD)
        colBoxes.Add(txtRC1)
        colBoxes.Add(txtRC2)
        colBoxes.Add(txtXLB)
        colBoxes.Add(txtFCM)
        colBoxes.Add(txtVR1)
        colBoxes.Add(txtVR2)
        colBoxes.Add(txtEFM)
        colBoxes.Add(txtRTI)
        colBoxes.Add(txtEMX)
        colBoxes.Add(txtRR)
        colBoxes.Add(txtTLD)
        colBoxes.Add(txtRHT)
        colBoxes.Add(txtRIN)
        colBoxes.Add(txtDKH)
        colBoxes.Add(txtDKI)
        colBoxes.Add(txtIHC)
        colBoxes.Add(txtHE)
        colBoxes.Add(txtORHI)
        colBoxes.Add(txtFRCP)
        colBoxes.Add(txtFPOP)
        colBoxes.Add(txtEQP)
        colBoxes.Add(txtSTIR)
        colBoxes.Add(txtCFEM)
        For Each txt As TextBox In colBoxes
            ' For example, txtPRIC binds to column PRIC, and the same name fragment is the
            ' hashtable key in the three handlers.
            txt.DataBindings.Add("Text", bsData, txt.Name.Substring(3))
            AddHandler txt.Leave, AddressOf txt_Leave
            AddHandler txt.MouseEnter, AddressOf txt_MouseEnter
            AddHandler txt.DoubleClick, AddressOf txt_DoubleClick
        Next

        daDef = New dsApexDbTableAdapters.tblTILL_DefTableAdapter
        daDef.Connection = cnApexParam
        daDef.Fill(dsApexDb.tblTILL_Def)
        For Each dr As DataRow In dsApexDb.tblTILL_Def.Rows
            ' AddDef ignores a Parameter already seen, so the first tblTILL_Def row for a name
            ' sets its range and text.
            AddDef(dr("Parameter"), dr)
        Next

        daDefault = New dsApexDbTableAdapters.tblTILLCOM_DefaultTableAdapter
        daDefault.Connection = cnApexParam
        daDefault.Fill(dsApexDb.tblTILLCOM_Default)

        SetEditMode(False)

    End Sub

    Private Sub AddDef(ByVal strKey As String, ByVal dr As DataRow)
        ' Hashtable.Add throws on a duplicate key, so this guard is what lets repeated Parameter
        ' rows load.
        If htMax.ContainsKey(strKey) Then Exit Sub
        htMax.Add(strKey, dr("MAX"))
        htMin.Add(strKey, dr("MIN"))
        htDescription.Add(strKey, dr("Description"))
        htDef.Add(strKey, dr("Def"))
    End Sub

    ''' <summary>
    ''' Edit mode locks the list so the current row cannot change mid-edit, and Exit until the
    ''' edits are saved or cancelled.
    ''' </summary>
    Private Sub SetEditMode(ByVal IsEdit As Boolean)
        For Each txt As TextBox In colBoxes
            txt.ReadOnly = Not IsEdit
        Next
        lstTIL.Enabled = Not IsEdit
        cmdCancelEdit.Enabled = IsEdit
        cmdSave.Enabled = IsEdit
        cmdDefault.Enabled = IsEdit
        cmdEdit.Enabled = Not IsEdit
        cmdDelete.Enabled = Not IsEdit
        cmdCancel.Enabled = Not IsEdit
        cmdAdd.Enabled = Not IsEdit
    End Sub

    Private Sub cmdAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAdd.Click
        Dim strNew As String
        Dim drvCurr As DataRowView
        Dim drvWork As DataRowView

        strNew = InputBox("Enter the new Tillage name:", "Tillage Name", "NewTillage")
        ' InputBox returns an empty string when the user presses Cancel, so both Cancel and an
        ' empty name end here.
        If Len(strNew) = 0 Then Exit Sub

        ' The new row copies every column of the current one but the key, which counts on.
        drvCurr = bsData.Current
        ' drvCurr must be read before AddNew, which makes the new row current.
        bsData.AddNew()
        bsData.Position = bsData.Count - 1
        drvWork = bsData.Current
        For Each col As DataColumn In dsApexDb.tblTILLCOM.Columns
            If col.ColumnName <> "TNUM" Then drvWork.Item(col.ColumnName) = drvCurr.Item(col.ColumnName)
        Next
        drvWork("TIL") = strNew
        ' ResetCurrentItem refreshes the bound boxes with the copied values, and EndEdit commits
        ' the row to the table as Added.
        bsData.ResetCurrentItem()
        bsData.EndEdit()
    End Sub

    Private Sub cmdCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        ' The pending edit is committed first so that Update includes it.
        bsData.EndEdit()
        ' Adds, deletes and saved edits reach the database only here.
        daData.Update(dsApexDb.tblTILLCOM)
        mGlobals_Input.frmTillEditForm.Close()
    End Sub

    Private Sub cmdCancelEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancelEdit.Click
        ' Rolls the row back to the values it held when cmdEdit_Click called BeginEdit.
        bsData.CancelEdit()
        SetEditMode(False)
    End Sub

    ''' <summary>
    ''' Puts the values of the default row with the same TIL into the boxes.
    ''' </summary>
    Private Sub cmdDefault_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDefault.Click
        Dim drfind() As DataRow
        ' Doubling single quotes keeps the filter well formed: a name Disk 'A' becomes 'Disk
        ' ''A'''.
        drfind = dsApexDb.tblTILLCOM_Default.Select("TIL = '" & Replace(lstTIL.Text, "'", "''") & "'")
        If drfind.Length >= 1 Then
            For Each txt As TextBox In colBoxes
                ' Only Text is set, so the row takes each value when its binding writes back.
                If dsApexDb.tblTILLCOM_Default.Columns.Contains(txt.Name.Substring(3)) Then txt.Text = drfind(0)(txt.Name.Substring(3)).ToString
            Next
        Else
            MsgBox("The tillage " & lstTIL.Text & " does not exist in the default database.", MsgBoxStyle.Information, "ArcAPEX")
        End If
    End Sub

    Private Sub cmdDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDelete.Click
        Dim drFind() As DataRow
        If MsgBox("Are you sure you want to delete the current Tillage?", MsgBoxStyle.YesNo, "ArcAPEX") = vbYes Then
            bsData.RemoveCurrent()
            drFind = dsApexDb.tblTILLCOM.Select("TNUM >= 0", "TNUM ASC")
            ' Select skips deleted rows, so the seed is recomputed from the rows left: deleting 12
            ' from 3, 7 and 12 gives 7.
            If drFind.Length > 0 Then dsApexDb.tblTILLCOM.Columns("TNUM").AutoIncrementSeed = drFind(drFind.Length - 1)("TNUM")
            bsData.EndEdit()
        End If
    End Sub

    Private Sub cmdEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdEdit.Click
        SetEditMode(True)
        CType(bsData.Current, DataRowView).BeginEdit()
    End Sub

    Private Sub cmdSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSave.Click
        SetEditMode(False)
        ' These bindings use the default update mode, which writes Text to the row during
        ' validation; ValidateChildren therefore pushes the typed values before EndEdit commits
        ' them.
        Me.ValidateChildren()
        bsData.EndEdit()
    End Sub

    Private Sub txt_Leave(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim drv As DataRowView = bsData.Current
        InputValidation_Database(sender, htMax, htMin, drv.Item(sender.Name.Substring(3)))
    End Sub

    Private Sub txt_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim tmpStr As String = sender.Name.Substring(3)
        ' A missing key returns Nothing, which concatenates as empty text, so a box without a
        ' definition row still gets a tooltip.
        ToolTip1.SetToolTip(sender, htDescription(tmpStr) & ": Min " & htMin(tmpStr) & " Max " & htMax(tmpStr) & ". Double-click for Parameter Detail.")
    End Sub

    Private Sub txt_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim tmpStr As String = sender.Name.Substring(3)
        txtDef.Text = tmpStr & ":" & htDef(tmpStr)
    End Sub

End Class
