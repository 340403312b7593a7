' Lets the user browse, add, edit, delete and reset pesticide records of tblPESTCOM, which are
' held in a typed DataSet filled from an Access database. Load fills three tables and binds the
' list, the ID box and six parameter text boxes to one BindingSource. It also caches the limits,
' descriptions and definitions from tblPEST_Def in hashtables keyed by parameter name. Each
' parameter box is named "txt" plus its column name, so its handlers get the column and the
' hashtable key from the control name. Changes reach the database only when cmdCancel runs Update.
Imports System.Data.OleDb

Public Class frmPestEditAlt

    Dim cnApexParam As OleDbConnection
    ''' <summary>
    ''' One typed DataSet holds the pesticide rows, the parameter definitions and the default
    ''' values, so every handler reads and writes the same in-memory tables.
    ''' </summary>
    Dim dsApexDb As New dsApexDb
    Dim daPest As dsApexDbTableAdapters.tblPESTCOMTableAdapter
    Dim daPestDef As dsApexDbTableAdapters.tblPEST_DefTableAdapter
    Dim daPestDefault As dsApexDbTableAdapters.tblPESTCOM_DefaultTableAdapter
    Dim bsPest As BindingSource
    Dim frmLoaded As Boolean = False
    Dim strCurrPest As String
    Const cntBindings As Integer = 8
    ''' <summary>
    ''' The four hashtables are keyed by the Parameter column of tblPEST_Def. For a given parameter
    ''' such as PSOL, that key also matches a tblPESTCOM column and the text box name txtPSOL
    ''' without its first three letters.
    ''' </summary>
    Dim htMax As New Hashtable
    Dim htMin As New Hashtable
    Dim htDescription As New Hashtable
    Dim htDef As New Hashtable

    Dim adpApexGDB As OleDbDataAdapter
    Dim cmdApexGDB As OleDbCommand

    Private Sub frmPestEditAlt_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        '*****************************************************************
        '---------------Open Connection to APEX .mdb---------------------
        '*****************************************************************
        cnApexParam = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & m_wsnApexGDB)


        '*****************************************************
        '------new Pest objects and databinding-----
        '*****************************************************
        daPest = New dsApexDbTableAdapters.tblPESTCOMTableAdapter
        daPest.Connection = cnApexParam
        ' The BindingSource wraps tblPESTCOM before Fill, so the list and text boxes see the rows
        ' as soon as they load and all share one current position.
        bsPest = New BindingSource(dsApexDb, "tblPESTCOM")
        daPest.Fill(dsApexDb.tblPESTCOM)

        ' Reset auto increment seed to max value
        Dim sRows() As DataRow
        sRows = dsApexDb.tblPESTCOM.Select("PESTID >= 0", "PESTID ASC")
        ' The row read here is the highest PESTID, so new rows are numbered after the loaded ones.
        ' Item(0) is taken as PESTID, so PESTID must stay the first column. With no row with
        ' PESTID >= 0, the seed stays as it is.
        If sRows.Length > 0 Then dsApexDb.tblPESTCOM.PESTIDColumn.AutoIncrementSeed = CLng(sRows(sRows.Length - 1).Item(0))

        'Set pest list value and databinding, since DisplayMember is PSTN, databinding on PSTN selects the proper values
        lstPSTN.DataSource = bsPest
        lstPSTN.DisplayMember = "PSTN"
        lstPSTN.DataBindings.Add("Text", bsPest, "PSTN")

        'Set pest data to display available data from Pest table in tblPESTCOM
        txtPestID.DataBindings.Add("Text", bsPest, "PESTID")
        txtPSOL.DataBindings.Add("Text", bsPest, "PSOL")
        txtPHLS.DataBindings.Add("Text", bsPest, "PHLS")
        txtPHLF.DataBindings.Add("Text", bsPest, "PHLF")
        txtPWOF.DataBindings.Add("Text", bsPest, "PWOF")
        txtPKOC.DataBindings.Add("Text", bsPest, "PKOC")
        txtPCST.DataBindings.Add("Text", bsPest, "PCST")

        '*****************************************************
        '------Pest Definitions and description
        '*****************************************************
        daPestDef = New dsApexDbTableAdapters.tblPEST_DefTableAdapter
        daPestDef.Connection = cnApexParam

        'Fill the pest definition information
        daPestDef.Fill(dsApexDb.tblPEST_Def)

        Dim i As Integer
        For i = 0 To dsApexDb.tblPEST_Def.Rows.Count - 1
            ' Hashtable.Add throws on a repeated key, so each Parameter value in tblPEST_Def must
            ' be unique or the form fails to load.
            htMax.Add(dsApexDb.tblPEST_Def.Rows(i)("Parameter"), dsApexDb.tblPEST_Def.Rows(i)("MAX"))
            htMin.Add(dsApexDb.tblPEST_Def.Rows(i)("Parameter"), dsApexDb.tblPEST_Def.Rows(i)("MIN"))
            htDescription.Add(dsApexDb.tblPEST_Def.Rows(i)("Parameter"), dsApexDb.tblPEST_Def.Rows(i)("Description"))
            htDef.Add(dsApexDb.tblPEST_Def.Rows(i)("Parameter"), dsApexDb.tblPEST_Def.Rows(i)("Def"))
        Next


        '*****************************************************
        '------Default Values from APEX Database
        '*****************************************************
        daPestDefault = New dsApexDbTableAdapters.tblPESTCOM_DefaultTableAdapter
        daPestDefault.Connection = cnApexParam
        ' These rows are never bound; cmdDefault_Click only searches them by PSTN to restore
        ' factory values.
        daPestDefault.Fill(dsApexDb.tblPESTCOM_Default)



        '-- Set Form EDIT mode -----------
        Call SetEditMode(False)
        frmLoaded = True

    End Sub

    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click

        ' EndEdit commits any pending row edit before Update, so the last change is also written.
        ' This is also where earlier adds and deletes, which so far exist only in the DataSet,
        ' reach the database.
        bsPest.EndEdit()
        daPest.Update(dsApexDb.tblPESTCOM)

        frmPestEditAltForm.Close()
    End Sub
    Private Sub cmdCancelEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancelEdit.Click
        ' This rolls the current row back to its values from before cmdEdit_Click called
        ' BeginEdit.
        bsPest.CancelEdit()
        Call SetEditMode(False)
    End Sub
    Private Sub cmdDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDelete.Click
        If MsgBox("Are you sure you want to delete the curret pesticide?", MsgBoxStyle.YesNo, "ArcAPEX") = MsgBoxResult.Yes Then
            ' The row is only marked deleted in the DataSet; the delete reaches the database on
            ' the next Update in cmdCancel_Click.
            bsPest.RemoveCurrent()

            ' Reset auto increment seed to max value
            Dim sRows() As DataRow
            sRows = dsApexDb.tblPESTCOM.Select("PESTID >= 0", "PESTID ASC")
            ' After a delete, the seed follows the highest remaining PESTID. With no row left, it
            ' stays as it was.
            If sRows.Length > 0 Then dsApexDb.tblPESTCOM.PESTIDColumn.AutoIncrementSeed = CLng(sRows(sRows.Length - 1).Item(0))

            bsPest.EndEdit()
        End If

    End Sub
    Private Sub cmdAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAdd.Click
        Dim strNewName As String
        strNewName = InputBox("Enter the new pesticide name:", "Pesticide Name", "NewPest")
        If Len(strNewName) = 0 Then Exit Sub

        Dim drvOld As DataRowView
        drvOld = bsPest.Current
        ' The previously current row is kept as a template, so there must be a current row before
        ' Add is pressed.
        bsPest.AddNew()
        ' AddNew appends the new row at the end, so Count - 1 is its position.
        bsPest.Position = bsPest.Count - 1
        Dim drv As DataRowView
        drv = bsPest.Current
        Dim i As Integer
        ' The loop starts at 1 so the new row keeps its own auto-incremented PESTID in column 0
        ' and copies the next seven columns by position. This relies on the column order of
        ' tblPESTCOM.
        For i = 1 To 7
            drv.Item(i) = drvOld.Item(i)
        Next
        ' The copied name is then replaced by the one typed in; an empty or cancelled input box
        ' returned earlier, so no row is added.
        drv.Item("PSTN") = strNewName
        ' This makes the bound controls show the values set directly on the row view.
        bsPest.ResetCurrentItem()

        bsPest.EndEdit()
    End Sub
    ''' <summary>
    ''' The parameter boxes and the action buttons are toggled as opposite sets. Disabling the list
    ''' while editing stops the position from moving away from the row that has BeginEdit open.
    ''' </summary>
    Private Sub SetEditMode(ByVal IsEdit As Boolean)
        txtPSOL.ReadOnly = Not IsEdit
        txtPHLS.ReadOnly = Not IsEdit
        txtPHLF.ReadOnly = Not IsEdit
        txtPWOF.ReadOnly = Not IsEdit
        txtPKOC.ReadOnly = Not IsEdit
        txtPCST.ReadOnly = Not IsEdit
        lstPSTN.Enabled = Not IsEdit

        cmdCancelEdit.Enabled = IsEdit
        cmdSave.Enabled = IsEdit
        cmdDefault.Enabled = IsEdit

        cmdEdit.Enabled = Not IsEdit
        cmdDelete.Enabled = Not IsEdit
        cmdCancel.Enabled = Not IsEdit
        cmdAdd.Enabled = Not IsEdit
    End Sub
    Private Sub cmdEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdEdit.Click
        Call SetEditMode(True)
        ' BeginEdit keeps the row's original values, so cmdCancelEdit_Click can restore them.
        CType(bsPest.Current, DataRowView).BeginEdit()
    End Sub

    Private Sub cmdSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSave.Click
        ' Edit mode is left first. ValidateChildren then makes the bound text boxes push their
        ' text into the row, and EndEdit commits it in the DataSet only.
        Call SetEditMode(False)
        Me.ValidateChildren()
        bsPest.EndEdit()
    End Sub
    Private Sub txtPSOL_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPSOL.Leave
        Dim drv As DataRowView = bsPest.Current
        ' The control name minus the "txt" prefix selects the row column. For example, txtPSOL
        ' gives "PSOL", and htMax and htMin are looked up by the same key. All six Leave handlers
        ' do the same thing for their own box.
        Call ApexInputFunctions.InputValidation_Database(sender, htMax, htMin, drv.Item((sender.Name).Substring(3)))
    End Sub
    Private Sub txtPCST_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPCST.Leave
        Dim drv As DataRowView = bsPest.Current
        Call ApexInputFunctions.InputValidation_Database(sender, htMax, htMin, drv.Item((sender.Name).Substring(3)))
    End Sub
    Private Sub txtPHLF_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPHLF.Leave
        Dim drv As DataRowView = bsPest.Current
        Call ApexInputFunctions.InputValidation_Database(sender, htMax, htMin, drv.Item((sender.Name).Substring(3)))
    End Sub
    Private Sub txtPHLS_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPHLS.Leave
        Dim drv As DataRowView = bsPest.Current
        Call ApexInputFunctions.InputValidation_Database(sender, htMax, htMin, drv.Item((sender.Name).Substring(3)))
    End Sub
    Private Sub txtPKOC_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPKOC.Leave
        Dim drv As DataRowView = bsPest.Current
        Call ApexInputFunctions.InputValidation_Database(sender, htMax, htMin, drv.Item((sender.Name).Substring(3)))
    End Sub
    Private Sub txtPWOF_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPWOF.Leave
        Dim drv As DataRowView = bsPest.Current
        Call ApexInputFunctions.InputValidation_Database(sender, htMax, htMin, drv.Item((sender.Name).Substring(3)))
    End Sub


    Private Sub txtPSOL_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPSOL.MouseEnter
        Dim Param As String
        ' Stripping the three-letter prefix gives the parameter key, such as "PCST" from txtPCST.
        ' A key missing from the hashtables returns Nothing, which joins as empty text, so the
        ' tooltip still shows.
        Param = (sender.Name).Substring(3)
        ToolTip1.SetToolTip(sender, htDescription.Item(Param) & ": Min " & htMin(Param) & " Max " & htMax(Param) & ". Double-click for Parameter Detail.")
    End Sub
    Private Sub txtPCST_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPCST.MouseEnter
        Dim Param As String
        Param = (sender.Name).Substring(3)
        ToolTip1.SetToolTip(sender, htDescription.Item(Param) & ": Min " & htMin(Param) & " Max " & htMax(Param) & ". Double-click for Parameter Detail.")
    End Sub
    Private Sub txtPHLF_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPHLF.MouseEnter
        Dim Param As String
        Param = (sender.Name).Substring(3)
        ToolTip1.SetToolTip(sender, htDescription.Item(Param) & ": Min " & htMin(Param) & " Max " & htMax(Param) & ". Double-click for Parameter Detail.")
    End Sub
    Private Sub txtPHLS_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPHLS.MouseEnter
        Dim Param As String
        Param = (sender.Name).Substring(3)
        ToolTip1.SetToolTip(sender, htDescription.Item(Param) & ": Min " & htMin(Param) & " Max " & htMax(Param) & ". Double-click for Parameter Detail.")
    End Sub
    Private Sub txtPKOC_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPKOC.MouseEnter
        Dim Param As String
        Param = (sender.Name).Substring(3)
        ToolTip1.SetToolTip(sender, htDescription.Item(Param) & ": Min " & htMin(Param) & " Max " & htMax(Param) & ". Double-click for Parameter Detail.")
    End Sub
    Private Sub txtPWOF_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPWOF.MouseEnter
        Dim Param As String
        Param = (sender.Name).Substring(3)
        ToolTip1.SetToolTip(sender, htDescription.Item(Param) & ": Min " & htMin(Param) & " Max " & htMax(Param) & ". Double-click for Parameter Detail.")
    End Sub

    Private Sub txtPSOL_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPSOL.DoubleClick
        Dim Param As String
        Param = (sender.Name).Substring(3)
        ' The definition text box shows the parameter name, a colon and its stored definition, for
        ' example "PHLF:" followed by the Def text.
        txtDef.Text = Param & ":" & htDef.Item(Param)
    End Sub
    Private Sub txtPCST_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPCST.DoubleClick
        Dim Param As String
        Param = (sender.Name).Substring(3)
        txtDef.Text = Param & ":" & htDef.Item(Param)
    End Sub
    Private Sub txtPHLF_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPHLF.DoubleClick
        Dim Param As String
        Param = (sender.Name).Substring(3)
        txtDef.Text = Param & ":" & htDef.Item(Param)
    End Sub
    Private Sub txtPHLS_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPHLS.DoubleClick
        Dim Param As String
        Param = (sender.Name).Substring(3)
        txtDef.Text = Param & ":" & htDef.Item(Param)
    End Sub
    Private Sub txtPKOC_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPKOC.DoubleClick
        Dim Param As String
        Param = (sender.Name).Substring(3)
        txtDef.Text = Param & ":" & htDef.Item(Param)
    End Sub
    Private Sub txtPWOF_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPWOF.DoubleClick
        Dim Param As String
        Param = (sender.Name).Substring(3)
        txtDef.Text = Param & ":" & htDef.Item(Param)
    End Sub

    Private Sub cmdDefault_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDefault.Click
        Dim r() As Data.DataRow
        ' Single quotes in the name are doubled so that a pesticide name with an apostrophe still
        ' forms a valid filter string.
        r = dsApexDb.tblPESTCOM_Default.Select("PSTN = '" & lstPSTN.Text.Replace("'", "''") & "'")
        If r.Length >= 1 Then
            ' Only the first matching default row is used. Values go into the text boxes rather
            ' than the row, so they reach the data only through the binding when the user saves;
            ' Cancel Edit discards them like any other edit.
            txtPSOL.Text = r(0)("PSOL")
            txtPHLS.Text = r(0)("PHLS")
            txtPHLF.Text = r(0)("PHLF")
            txtPWOF.Text = r(0)("PWOF")
            txtPKOC.Text = r(0)("PKOC")
            txtPCST.Text = r(0)("PCST")
        Else
            ' With no default row for the name, nothing is changed, and the user is told so.
            MsgBox("The pesticide " & lstPSTN.Text & " does not exits in the default database.", MsgBoxStyle.Information, "ArcAPEX")
        End If

    End Sub
End Class
