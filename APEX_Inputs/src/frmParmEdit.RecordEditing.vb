' Shows the APEXPARM record of a project database for viewing and editing, and checks each edited
' value against range tables built from a separate parameter definition database. Load opens both
' Jet connections, fills the project's APEXPARM table and the definition table, and builds four
' hashtables keyed by parameter name. It then leaves every field read-only. Edit unlocks the
' fields, Save commits the pending edit and writes it back, and Cancel Edit discards it. Each
' field's Leave handler passes that field and its bound value to InputValidation_Database.
Imports System.Data.OleDb
Imports ESRI.ArcGIS.Geodatabase
Imports System.Math


Partial Public Class frmParmEdit
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Loading must run before any editing, because it builds the range and default tables that the
    ''' Leave handlers pass on. frmLoaded is set only after the data, the lookup tables and the
    ''' read-only state are all in place.
    ''' </summary>
    Private Sub frmParmEdit_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' connect to parameter db
        cnApexParam = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & m_wsnApexGDB)

        ' open the apex project database connection
        cnApexProj = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & m_wsnOutGDB)

        ' refresh the apex project database
        APEXPARMTableAdapter.Connection = cnApexProj
        ' The adapter must be given cnApexProj before Fill, so that rows come from the project
        ' database at m_wsnOutGDB and later Updates go back to it.
        APEXPARMTableAdapter.Fill(DsApexProjDb.APEXPARM)

        'load the APEXPARM field info from the apexparm definition table
        daParmDef = New dsApexDbTableAdapters.tblAPEXPARM_DefTableAdapter
        ' The definitions come from the parameter database at m_wsnApexGDB, not from the project
        ' database, so both connections are needed at once.
        daParmDef.Connection = cnApexParam
        daParmDef.Fill(Me.dsApexDb.tblAPEXPARM_Def)

        ' get the parameter definitions
        Dim i As Integer
        ' Each definition row adds its Parameter value as one key to four parallel tables, so that
        ' htMax, htMin, htDescription and htDef share the same keys. For example, a row whose
        ' Parameter is X and whose MAX is 5 gives htMax(X) = 5.
        For I = 0 To Me.dsApexDb.tblAPEXPARM_Def.Rows.Count - 1

            ' Hashtable.Add throws ArgumentException for a key that is already present. A
            ' Parameter value that repeats in the definition table, or a rerun of this loop on
            ' tables that are already filled, therefore stops the load at this point.
            htMax.Add(Me.dsApexDb.tblAPEXPARM_Def.Rows.Item(I).Item("Parameter"), Me.dsApexDb.tblAPEXPARM_Def.Rows.Item(I).Item("MAX"))
            htMin.Add(Me.dsApexDb.tblAPEXPARM_Def.Rows.Item(I).Item("Parameter"), Me.dsApexDb.tblAPEXPARM_Def.Rows.Item(I).Item("MIN"))
            htDescription.Add(Me.dsApexDb.tblAPEXPARM_Def.Rows.Item(I).Item("Parameter"), Me.dsApexDb.tblAPEXPARM_Def.Rows.Item(I).Item("Description"))
            htDef.Add(Me.dsApexDb.tblAPEXPARM_Def.Rows.Item(I).Item("Parameter"), Me.dsApexDb.tblAPEXPARM_Def.Rows.Item(I).Item("Def"))
        Next

        ' set controls states
        SetEditMode(False)

        ' set the form loaded switch to true
        frmLoaded = True

    End Sub

    ''' <summary>
    ''' The form is locked again first. EndEdit then pushes the value still held by the bound
    ''' controls into the DataTable, and only then does Update write the changed rows to the project
    ''' database. If Update ran before EndEdit, the last edit would not be saved.
    ''' </summary>
    Private Sub cmdSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSave.Click

        'set the control states
        SetEditMode(False)

        ' update the binding source
        bsParm.EndEdit()

        ' update the database
        APEXPARMTableAdapter.Update(DsApexProjDb.APEXPARM)

    End Sub
    ''' <summary>
    ''' CancelEdit reverts only the current uncommitted edit of the bound row; rows already written
    ''' by Save stay as they are.
    ''' </summary>
    Private Sub cmdCancelEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancelEdit.Click

        ' cancel the binding source edit
        bsParm.CancelEdit()

        'set the control states
        SetEditMode(False)


    End Sub
    ''' <summary>
    ''' This closes the form through the frmParmEditForm reference, not through Me.
    ''' </summary>
    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click

        ' close the form
        frmParmEditForm.Close()

    End Sub

    ''' <summary>
    ''' One switch drives the whole form. In edit mode all 83 parameter textboxes become writable,
    ''' and outside it they are read-only.
    ''' </summary>
    Private Sub SetEditMode(ByVal IsEdit As Boolean)

        ' enable read properties of all textbox controls
        txtP1.ReadOnly = Not IsEdit
        txtP2.ReadOnly = Not IsEdit
        txtP3.ReadOnly = Not IsEdit
        txtP4.ReadOnly = Not IsEdit
        txtP5.ReadOnly = Not IsEdit
        txtP6.ReadOnly = Not IsEdit
        txtP7.ReadOnly = Not IsEdit
        txtP8.ReadOnly = Not IsEdit
        txtP9.ReadOnly = Not IsEdit
        txtP10.ReadOnly = Not IsEdit
        txtP11.ReadOnly = Not IsEdit
        txtP12.ReadOnly = Not IsEdit
        txtP13.ReadOnly = Not IsEdit
        txtP14.ReadOnly = Not IsEdit
        txtP15.ReadOnly = Not IsEdit
        txtP16.ReadOnly = Not IsEdit
        txtP17.ReadOnly = Not IsEdit
        txtP18.ReadOnly = Not IsEdit
        txtP19.ReadOnly = Not IsEdit
        txtP20.ReadOnly = Not IsEdit
        txtP21.ReadOnly = Not IsEdit
        txtP22.ReadOnly = Not IsEdit
        txtP23.ReadOnly = Not IsEdit
        txtP24.ReadOnly = Not IsEdit
        txtP25.ReadOnly = Not IsEdit
        txtP26.ReadOnly = Not IsEdit
        txtP27.ReadOnly = Not IsEdit
        txtP28.ReadOnly = Not IsEdit
        txtP29.ReadOnly = Not IsEdit
        txtP30.ReadOnly = Not IsEdit
        txtP31.ReadOnly = Not IsEdit
        txtP32.ReadOnly = Not IsEdit
        txtP33.ReadOnly = Not IsEdit
        txtP34.ReadOnly = Not IsEdit
        txtP35.ReadOnly = Not IsEdit
        txtP36.ReadOnly = Not IsEdit
        txtP37.ReadOnly = Not IsEdit
        txtP38.ReadOnly = Not IsEdit
        txtP39.ReadOnly = Not IsEdit
        txtP40.ReadOnly = Not IsEdit
        txtP41.ReadOnly = Not IsEdit
        txtP42.ReadOnly = Not IsEdit
        txtP43.ReadOnly = Not IsEdit
        txtP44.ReadOnly = Not IsEdit
        txtP45.ReadOnly = Not IsEdit
        txtP46.ReadOnly = Not IsEdit
        txtP47.ReadOnly = Not IsEdit
        txtP48.ReadOnly = Not IsEdit
        txtP49.ReadOnly = Not IsEdit
        txtP50.ReadOnly = Not IsEdit
        txtP51.ReadOnly = Not IsEdit
        txtP52.ReadOnly = Not IsEdit
        txtP53.ReadOnly = Not IsEdit
        txtP54.ReadOnly = Not IsEdit
        txtP55.ReadOnly = Not IsEdit
        txtP56.ReadOnly = Not IsEdit
        txtP57.ReadOnly = Not IsEdit
        txtP58.ReadOnly = Not IsEdit
        txtP59.ReadOnly = Not IsEdit
        txtP60.ReadOnly = Not IsEdit
        txtP61.ReadOnly = Not IsEdit
        txtP62.ReadOnly = Not IsEdit
        txtP63.ReadOnly = Not IsEdit
        txtP64.ReadOnly = Not IsEdit
        txtP65.ReadOnly = Not IsEdit
        txtP66.ReadOnly = Not IsEdit
        txtP67.ReadOnly = Not IsEdit
        txtP68.ReadOnly = Not IsEdit
        txtP69.ReadOnly = Not IsEdit
        txtP70.ReadOnly = Not IsEdit
        txtP71.ReadOnly = Not IsEdit
        txtP72.ReadOnly = Not IsEdit
        txtP73.ReadOnly = Not IsEdit
        txtP74.ReadOnly = Not IsEdit
        txtP75.ReadOnly = Not IsEdit
        txtP76.ReadOnly = Not IsEdit
        txtP77.ReadOnly = Not IsEdit
        txtP78.ReadOnly = Not IsEdit
        txtP79.ReadOnly = Not IsEdit
        txtCOIR.ReadOnly = Not IsEdit
        txtCOL.ReadOnly = Not IsEdit
        txtFULP.ReadOnly = Not IsEdit
        txtWAGE.ReadOnly = Not IsEdit

        ' set the buttons
        cmdCancelEdit.Enabled = IsEdit
        ' Save and Cancel Edit are offered only while editing, and Edit and Cancel only while not
        ' editing. The form therefore cannot be closed with Cancel, or edited again, until the
        ' pending edit is saved or discarded.
        cmdSave.Enabled = IsEdit
        cmdEdit.Enabled = Not IsEdit
        cmdCancel.Enabled = Not IsEdit


    End Sub

    Private Sub cmdEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdEdit.Click

        'set the control states
        SetEditMode(True)

    End Sub


    ''' <summary>
    ''' The Leave handlers all follow one pattern: read the row the binding source is on, derive the
    ''' column name from the control's name, and validate.
    ''' </summary>
    Private Sub txtCOIR_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCOIR.Leave

        Dim curRow As DataRowView
        ' This needs bsParm to have a current row; when the bound list is empty, Current returns
        ' Nothing and curRow.Item fails.
        curRow = bsParm.Current()

        ' Substring(3) drops the three-character prefix of the control's name, so txtCOIR maps to
        ' column COIR and txtP12 to column P12. Sender is late-bound here, and a control renamed
        ' away from this prefix pattern would look up the wrong column.
        InputValidation_Database(sender, htMax, htMin, curRow.Item(sender.Name.Substring(3)))

    End Sub

    Private Sub txtCOL_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCOL.Leave

        Dim curRow As DataRowView
        curRow = bsParm.Current()

        InputValidation_Database(sender, htMax, htMin, curRow.Item(sender.Name.Substring(3)))

    End Sub

    Private Sub txtFULP_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtFULP.Leave

        Dim curRow As DataRowView
        curRow = bsParm.Current()

        InputValidation_Database(sender, htMax, htMin, curRow.Item(sender.Name.Substring(3)))

    End Sub

    Private Sub txtP1_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtP1.Leave

        Dim curRow As DataRowView
        curRow = bsParm.Current()

        InputValidation_Database(sender, htMax, htMin, curRow.Item(sender.Name.Substring(3)))

    End Sub

    Private Sub txtP10_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtP10.Leave

        Dim curRow As DataRowView
        curRow = bsParm.Current()

        InputValidation_Database(sender, htMax, htMin, curRow.Item(sender.Name.Substring(3)))

    End Sub

    Private Sub txtP11_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtP11.Leave

        Dim curRow As DataRowView
        curRow = bsParm.Current()

        InputValidation_Database(sender, htMax, htMin, curRow.Item(sender.Name.Substring(3)))

    End Sub

    Private Sub txtP12_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtP12.Leave

        Dim curRow As DataRowView
        curRow = bsParm.Current()

        InputValidation_Database(sender, htMax, htMin, curRow.Item(sender.Name.Substring(3)))

    End Sub

    Private Sub txtP13_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtP13.Leave

        Dim curRow As DataRowView
        curRow = bsParm.Current()

        InputValidation_Database(sender, htMax, htMin, curRow.Item(sender.Name.Substring(3)))

    End Sub

    Private Sub txtP14_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtP14.Leave

        Dim curRow As DataRowView
        curRow = bsParm.Current()

        InputValidation_Database(sender, htMax, htMin, curRow.Item(sender.Name.Substring(3)))

    End Sub

    Private Sub txtP15_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtP15.Leave

        Dim curRow As DataRowView
        curRow = bsParm.Current()

        InputValidation_Database(sender, htMax, htMin, curRow.Item(sender.Name.Substring(3)))

    End Sub

End Class
