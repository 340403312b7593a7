' Edits a fertilizer parameter table held in a database opened through Jet OLE DB. On load,
' tblFERTCOM rows fill a typed dataset and are bound through one BindingSource to a name list and
' eleven text boxes. tblFERT_Def supplies per-parameter limits, descriptions and definitions for
' field checks and help text, and tblFERTCOM_Default supplies reference values. Edit, Save and
' Cancel Edit switch read-only mode around BeginEdit, EndEdit and CancelEdit on the current row,
' while Add and Delete change the in-memory table and reseed FTID. Nothing reaches the database
' until cmdCancel runs the adapter's Update and closes the form.
Imports ESRI.ArcGIS.geodatabase
Imports ESRI.ArcGIS.dataSourcesGDB
Imports System.Windows.Forms

Imports System.Collections
Imports System.Data.OleDb
Imports APEX_Inputs.ApexInputFunctions


Public Class frmFertEdit

    ''' <summary>
    ''' One connection shared by all three table adapters; each Fill and the Update open and close
    ''' it as needed.
    ''' </summary>
    Private cnApexParam As OleDbConnection

    ''' <summary>
    ''' In-memory copy of the fertilizer rows, the parameter definitions and the default values;
    ''' every edit on the form lands here first.
    ''' </summary>
    Private dsApexDb As New dsApexDb
    Private daFert As dsApexDbTableAdapters.tblFERTCOMTableAdapter
    Private daFertDef As dsApexDbTableAdapters.tblFERT_DefTableAdapter
    Private daFertDefault As dsApexDbTableAdapters.tblFERTCOM_DefaultTableAdapter
    ''' <summary>
    ''' Single currency manager for tblFERTCOM: the list and all text boxes follow its Position, and
    ''' the button handlers act on its Current row.
    ''' </summary>
    Private bsFert As BindingSource
    Private frmLoaded As Boolean = False
    Private strCurrFert As String
    Private intCurrRow As Integer
    ''' <summary>
    ''' Number of bound controls (the list plus eleven text boxes); cmdAdd copies columns 1 through
    ''' cntBindings - 1 by index, so it relies on the table's first twelve columns matching these
    ''' fields.
    ''' </summary>
    Const cntBindings As Integer = 12

    ''' <summary>
    ''' The four tables below are keyed by the Parameter text of tblFERT_Def, which must equal a
    ''' text box name without its three-letter prefix, e.g. "FNH3" for txtFNH3.
    ''' </summary>
    Private htMax As New Hashtable
    Private htMin As New Hashtable
    Private htDescription As New Hashtable
    Private htDef As New Hashtable

    Private adpApexGDB As OleDbDataAdapter
    Private cmdApexGDB As OleDbCommand


    Private Sub frmFertEdit_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        cnApexParam = New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & mGlobals_Input.m_wsnApexGDB)

        '/////////  Add tblFERTCOM table first

        daFert = New dsApexDbTableAdapters.tblFERTCOMTableAdapter
        daFert.Connection = cnApexParam
        bsFert = New BindingSource(dsApexDb, "tblFertCOM")
        daFert.Fill(dsApexDb.tblFERTCOM)

        Dim i As Integer
        Dim drFind() As DataRow
        ' The rows are sorted ascending, so the last one holds the highest FTID. With none, the
        ' seed stays as it is.
        drFind = dsApexDb.tblFERTCOM.Select("FTID >= " & 0, "FTID ASC")
        ' The (0) reads the row's first column, which this code takes as FTID; cmdAdd likewise
        ' skips index 0 when copying.
        If drFind.Length > 0 Then dsApexDb.tblFERTCOM.FTIDColumn.AutoIncrementSeed = drFind(drFind.Length - 1)(0)

        lstFTNM.DataSource = bsFert
        lstFTNM.DisplayMember = "FTNM"

        ' All bindings use the default Text property, so values move from a box into the row when
        ' the box is validated, not on each keystroke.
        lstFTNM.DataBindings.Add("Text", bsFert, "FTNM")
        txtFTID.DataBindings.Add("Text", bsFert, "FTID")
        txtFN.DataBindings.Add("Text", bsFert, "FN")
        txtFP.DataBindings.Add("Text", bsFert, "FP")
        txtFK.DataBindings.Add("Text", bsFert, "FK")
        txtFNO.DataBindings.Add("Text", bsFert, "FNO")
        txtFPO.DataBindings.Add("Text", bsFert, "FPO")
        txtFNH3.DataBindings.Add("Text", bsFert, "FNH3")
        txtFOC.DataBindings.Add("Text", bsFert, "FOC")
        txtFSLT.DataBindings.Add("Text", bsFert, "FSLT")
        txtFCST.DataBindings.Add("Text", bsFert, "FCST")
        txtFERTNAME.DataBindings.Add("Text", bsFert, "FERTNAME")

        daFertDef = New dsApexDbTableAdapters.tblFERT_DefTableAdapter
        daFertDef.Connection = cnApexParam
        daFertDef.Fill(dsApexDb.tblFERT_Def)
        ' Hashtable.Add throws on a repeated key, so two definition rows with the same Parameter
        ' stop the load here.
        For i = 0 To dsApexDb.tblFERT_Def.Rows.Count - 1
            htMax.Add(dsApexDb.tblFERT_Def.Rows(i)("Parameter"), dsApexDb.tblFERT_Def.Rows(i)("MAX"))
            htMin.Add(dsApexDb.tblFERT_Def.Rows(i)("Parameter"), dsApexDb.tblFERT_Def.Rows(i)("MIN"))
            htDescription.Add(dsApexDb.tblFERT_Def.Rows(i)("Parameter"), dsApexDb.tblFERT_Def.Rows(i)("Description"))
            htDef.Add(dsApexDb.tblFERT_Def.Rows(i)("Parameter"), dsApexDb.tblFERT_Def.Rows(i)("Def"))
        Next i

        daFertDefault = New dsApexDbTableAdapters.tblFERTCOM_DefaultTableAdapter
        daFertDefault.Connection = cnApexParam
        daFertDefault.Fill(dsApexDb.tblFERTCOM_Default)

        ' The integer 0 converts to False, so the form opens in browse (read-only) mode.
        SetEditMode(0)

        frmLoaded = True

    End Sub


    ''' <summary>
    ''' Locks the fields and enables Save, Cancel Edit and Default in edit mode, and does the
    ''' reverse in browse mode; the list is disabled while editing so the current row cannot change
    ''' mid-edit.
    ''' </summary>
    Private Sub SetEditMode(ByVal IsEdit As Boolean)

        txtFTID.ReadOnly = Not IsEdit
        txtFN.ReadOnly = Not IsEdit
        txtFP.ReadOnly = Not IsEdit
        txtFK.ReadOnly = Not IsEdit
        txtFNO.ReadOnly = Not IsEdit
        txtFPO.ReadOnly = Not IsEdit
        txtFNH3.ReadOnly = Not IsEdit
        txtFOC.ReadOnly = Not IsEdit
        txtFSLT.ReadOnly = Not IsEdit
        txtFCST.ReadOnly = Not IsEdit
        txtFERTNAME.ReadOnly = Not IsEdit
        lstFTNM.Enabled = Not IsEdit
        cmdCancelEdit.Enabled = IsEdit
        cmdSave.Enabled = IsEdit
        cmdDefault.Enabled = IsEdit
        cmdEdit.Enabled = Not IsEdit
        cmdDelete.Enabled = Not IsEdit
        cmdCancel.Enabled = Not IsEdit
        cmdAdd.Enabled = Not IsEdit

    End Sub
    Private Sub cmdAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAdd.Click

        Dim strNewType As String
        Dim drvCurr As DataRowView
        Dim drvWork As DataRowView
        Dim intIndex As Integer

        ' InputBox returns an empty string both for an empty entry and for Cancel, so either one
        ' leaves without adding a row.
        strNewType = InputBox("Enter the new Fertilizer name:", "Fertilizer Name", "NewFert")
        If Len(strNewType) = 0 Then Exit Sub

        ' Taken before AddNew, because Current is then moved to the new row. With an empty list
        ' this is Nothing and the copy below fails.
        drvCurr = bsFert.Current

        bsFert.AddNew()
        ' Moves to the appended row so the copy below writes into the new row rather than the one
        ' just read.
        bsFert.Position = bsFert.Count - 1
        drvWork = bsFert.Current

        ' Column 0 is skipped so the new row keeps the FTID generated for it; columns 1 to 11 come
        ' from the row that was current.
        For intIndex = 1 To cntBindings - 1
            drvWork.Item(intIndex) = drvCurr.Item(intIndex)
        Next intIndex
        ' Set after the copy so the entered name replaces the copied one.
        drvWork("FTNM") = strNewType
        ' Refreshes the bound controls, which were showing the new row before its values were
        ' copied in.
        bsFert.ResetCurrentItem()

        ' Commits the new row to tblFERTCOM; it is still only in memory until cmdCancel runs
        ' Update.
        bsFert.EndEdit()

    End Sub

    ''' <summary>
    ''' This close button is also the only place that saves: it commits any pending row edit, then
    ''' Update writes every added, changed and deleted tblFERTCOM row back to the database.
    ''' </summary>
    Private Sub cmdCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        bsFert.EndEdit()
        daFert.Update(dsApexDb.tblFERTCOM)
        mGlobals_Input.frmFertEditForm.Close()
    End Sub
    Private Sub cmdCancelEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancelEdit.Click

        ' Rolls the current row back to its values at the BeginEdit in cmdEdit.
        bsFert.CancelEdit()
        SetEditMode(0)


    End Sub
    Private Sub cmdDefault_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDefault.Click

        Dim drfind() As DataRow

        ' Single quotes are doubled for the filter syntax, so a name like "Farmer's Mix" becomes
        ' FTNM = 'Farmer''s Mix'. Only the first match is used if several defaults share the name.
        drfind = dsApexDb.tblFERTCOM_Default.Select(("FTNM = '" & Replace(lstFTNM.Text, "'", "''") & "'"))
        If drfind.Length >= 1 Then
            ' Writes into the text boxes only; the row takes these values when the boxes are
            ' validated in cmdSave, and Cancel Edit discards them. FTID and FTNM are left
            ' unchanged.
            txtFN.Text = drfind(0)("FN")
            txtFP.Text = drfind(0)("FP")
            txtFK.Text = drfind(0)("FK")
            txtFNO.Text = drfind(0)("FNO")
            txtFPO.Text = drfind(0)("FPO")
            txtFNH3.Text = drfind(0)("FNH3")
            txtFOC.Text = drfind(0)("FOC")
            txtFSLT.Text = drfind(0)("FSLT")
            txtFCST.Text = drfind(0)("FCST")
            txtFERTNAME.Text = drfind(0)("FERTNAME")
        Else
            MsgBox("The fertilizer " & lstFTNM.Text & " does not exits in the default database.", MsgBoxStyle.Information, "ArcAPEX")
        End If

    End Sub

    Private Sub cmdDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDelete.Click

        Dim drFind() As DataRow
        Dim intReply As Integer
        ' MsgBox returns a MsgBoxResult, which is compared here with the vbYes constant.
        intReply = MsgBox("Are you sure you want to delete the curret Fertilizer?", MsgBoxStyle.YesNo, "ArcAPEX")
        If intReply = vbYes Then
            ' A row that came from the database is marked Deleted and removed on the next Update;
            ' Select below skips deleted rows, so the reseed ignores it.
            bsFert.RemoveCurrent()
            ' Reseeds from the highest FTID still present. Deleting the last row leaves drFind
            ' empty, and the seed then stays as it was.
            drFind = dsApexDb.tblFERTCOM.Select(("FTID >= " & 0), "FTID ASC")
            If drFind.Length > 0 Then dsApexDb.tblFERTCOM.FTIDColumn.AutoIncrementSeed = drFind(drFind.Length - 1)(0)
            bsFert.EndEdit()
        End If

    End Sub
    Private Sub cmdEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdEdit.Click

        ' The integer 1 converts to True, unlocking the fields.
        SetEditMode(1)
        ' Marks the start of the edit so cmdCancelEdit can restore the earlier values.
        CType(bsFert.Current, DataRowView).BeginEdit()

    End Sub
    Private Sub cmdSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSave.Click

        SetEditMode(0)
        ' Validation pushes each bound box's text into the row, including values set by
        ' cmdDefault, so it must run before EndEdit commits the row.
        Me.ValidateChildren()
        bsFert.EndEdit()

    End Sub


    ''' <summary>
    ''' The nine Leave handlers below are identical: dropping "txt" from the control name gives the
    ''' column, e.g. "txtFSLT" becomes "FSLT". The row's current value for that column goes to
    ''' InputValidation_Database together with the control and the limit tables.
    ''' </summary>
    Private Sub txtFCST_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFCST.Leave
        Dim temp1 As DataRowView = bsFert.Current
        InputValidation_Database(sender, htMax, htMin, temp1.Item(sender.Name.Substring(3)))
    End Sub
    Private Sub txtFK_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFK.Leave
        Dim temp1 As DataRowView = bsFert.Current
        InputValidation_Database(sender, htMax, htMin, temp1.Item(sender.Name.Substring(3)))
    End Sub
    Private Sub txtFN_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFN.Leave
        Dim temp1 As DataRowView = bsFert.Current
        InputValidation_Database(sender, htMax, htMin, temp1.Item(sender.Name.Substring(3)))
    End Sub
    Private Sub txtFNH3_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFNH3.Leave
        Dim temp1 As DataRowView = bsFert.Current
        InputValidation_Database(sender, htMax, htMin, temp1.Item(sender.Name.Substring(3)))
    End Sub
    Private Sub txtFNO_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFNO.Leave
        Dim temp1 As DataRowView = bsFert.Current
        InputValidation_Database(sender, htMax, htMin, temp1.Item(sender.Name.Substring(3)))
    End Sub
    Private Sub txtFOC_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFOC.Leave
        Dim temp1 As DataRowView = bsFert.Current
        InputValidation_Database(sender, htMax, htMin, temp1.Item(sender.Name.Substring(3)))
    End Sub
    Private Sub txtFP_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFP.Leave
        Dim temp1 As DataRowView = bsFert.Current
        InputValidation_Database(sender, htMax, htMin, temp1.Item(sender.Name.Substring(3)))
    End Sub
    Private Sub txtFPO_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFPO.Leave
        Dim temp1 As DataRowView = bsFert.Current
        InputValidation_Database(sender, htMax, htMin, temp1.Item(sender.Name.Substring(3)))
    End Sub
    Private Sub txtFSLT_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFSLT.Leave
        Dim temp1 As DataRowView = bsFert.Current
        InputValidation_Database(sender, htMax, htMin, temp1.Item(sender.Name.Substring(3)))
    End Sub



    ''' <summary>
    ''' The nine MouseEnter handlers build the same tooltip from the definition tables, e.g. txtFN
    ''' reads key "FN". A key missing from a Hashtable returns Nothing, which joins as empty text.
    ''' </summary>
    Private Sub txtFCST_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFCST.MouseEnter
        Dim tmpStr As String
        tmpStr = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, htDescription(tmpStr) & ": Min " & htMin(tmpStr) & " Max " & htMax(tmpStr) & ". Double-click for Parameter Detail.")
    End Sub
    Private Sub txtFK_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFK.MouseEnter
        Dim tmpStr As String
        tmpStr = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, htDescription(tmpStr) & ": Min " & htMin(tmpStr) & " Max " & htMax(tmpStr) & ". Double-click for Parameter Detail.")
    End Sub
    Private Sub txtFN_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFN.MouseEnter
        Dim tmpStr As String
        tmpStr = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, htDescription(tmpStr) & ": Min " & htMin(tmpStr) & " Max " & htMax(tmpStr) & ". Double-click for Parameter Detail.")
    End Sub
    Private Sub txtFNH3_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFNH3.MouseEnter
        Dim tmpStr As String
        tmpStr = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, htDescription(tmpStr) & ": Min " & htMin(tmpStr) & " Max " & htMax(tmpStr) & ". Double-click for Parameter Detail.")
    End Sub
    Private Sub txtFNO_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFNO.MouseEnter
        Dim tmpStr As String
        tmpStr = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, htDescription(tmpStr) & ": Min " & htMin(tmpStr) & " Max " & htMax(tmpStr) & ". Double-click for Parameter Detail.")
    End Sub
    Private Sub txtFOC_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFOC.MouseEnter
        Dim tmpStr As String
        tmpStr = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, htDescription(tmpStr) & ": Min " & htMin(tmpStr) & " Max " & htMax(tmpStr) & ". Double-click for Parameter Detail.")
    End Sub
    Private Sub txtFP_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFP.MouseEnter
        Dim tmpStr As String
        tmpStr = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, htDescription(tmpStr) & ": Min " & htMin(tmpStr) & " Max " & htMax(tmpStr) & ". Double-click for Parameter Detail.")
    End Sub
    Private Sub txtFPO_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFPO.MouseEnter
        Dim tmpStr As String
        tmpStr = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, htDescription(tmpStr) & ": Min " & htMin(tmpStr) & " Max " & htMax(tmpStr) & ". Double-click for Parameter Detail.")
    End Sub
    Private Sub txtFSLT_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFSLT.MouseEnter
        Dim tmpStr As String
        tmpStr = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, htDescription(tmpStr) & ": Min " & htMin(tmpStr) & " Max " & htMax(tmpStr) & ". Double-click for Parameter Detail.")
    End Sub
    ''' <summary>
    ''' Shows the FERTNAME definition as soon as that box gets focus, in the same "name:definition"
    ''' form the double-click handlers use.
    ''' </summary>
    Private Sub txtFERTNAME_Enter(ByVal sender As Object, ByVal e As EventArgs) Handles txtFERTNAME.Enter
        Dim tmpStr As String
        tmpStr = sender.Name.Substring(3)
        txtDef.Text = tmpStr & ":" & htDef(tmpStr)
    End Sub

    ''' <summary>
    ''' Each double-click handler below writes the parameter name and its Def text to txtDef, e.g.
    ''' "FCST:" followed by the definition of FCST.
    ''' </summary>
    Private Sub txtFCST_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtFCST.DoubleClick
        Dim tmpStr As String
        tmpStr = sender.Name.Substring(3)
        txtDef.Text = tmpStr & ":" & htDef(tmpStr)
    End Sub
    Private Sub txtFK_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtFK.DoubleClick
        Dim tmpStr As String
        tmpStr = sender.Name.Substring(3)
        txtDef.Text = tmpStr & ":" & htDef(tmpStr)
    End Sub
    Private Sub txtFN_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtFN.DoubleClick
        Dim tmpStr As String
        tmpStr = sender.Name.Substring(3)
        txtDef.Text = tmpStr & ":" & htDef(tmpStr)
    End Sub
    Private Sub txtFNH3_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtFNH3.DoubleClick
        Dim tmpStr As String
        tmpStr = sender.Name.Substring(3)
        txtDef.Text = tmpStr & ":" & htDef(tmpStr)
    End Sub
    Private Sub txtFNO_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtFNO.DoubleClick
        Dim tmpStr As String
        tmpStr = sender.Name.Substring(3)
        txtDef.Text = tmpStr & ":" & htDef(tmpStr)
    End Sub
    Private Sub txtFOC_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtFOC.DoubleClick
        Dim tmpStr As String
        tmpStr = sender.Name.Substring(3)
        txtDef.Text = tmpStr & ":" & htDef(tmpStr)
    End Sub
    Private Sub txtFP_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtFP.DoubleClick
        Dim tmpStr As String
        tmpStr = sender.Name.Substring(3)
        txtDef.Text = tmpStr & ":" & htDef(tmpStr)
    End Sub
    Private Sub txtFPO_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtFPO.DoubleClick
        Dim tmpStr As String
        tmpStr = sender.Name.Substring(3)
        txtDef.Text = tmpStr & ":" & htDef(tmpStr)
    End Sub
    Private Sub txtFSLT_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtFSLT.DoubleClick
        Dim tmpStr As String
        tmpStr = sender.Name.Substring(3)
        txtDef.Text = tmpStr & ":" & htDef(tmpStr)
    End Sub
    ''' <summary>
    ''' The FERTNAME box also answers a double-click, repeating what its Enter handler shows.
    ''' </summary>
    Private Sub txtFERTNAME_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtFERTNAME.DoubleClick
        Dim tmpStr As String
        tmpStr = sender.Name.Substring(3)
        txtDef.Text = tmpStr & ":" & htDef(tmpStr)
    End Sub

End Class
