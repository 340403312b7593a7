' Lets the user pick a crop from the crop table to fill in a missing land use. On load it reads
' CPNM and CROPNAME from the project's output database through a Jet OLE DB connection and lists
' each row. On OK it takes the leading code from the chosen entry and stores it in the shared
' sMissingLandUse. It also writes the code into column 2 of the selected row of FlexGridLU on the
' land use/soils form, then closes the form.
Imports System.Data.OleDb
Imports System.Data
Imports Scripting
Public Class frmSelMissingLu
    Inherits System.Windows.Forms.Form

    Private Sub frmSelMissingLu_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        ' The connection is held in the shared mGlobals field; the Finally block closes it even if
        ' the query or fill fails.
        mGlobals.cnSwatInput = New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & mGlobals.m_wsnOutGDB)
        Dim cmdSwatInput As OleDb.OleDbCommand
        cnSwatInput.Open()
        Try
        cmdSwatInput = New OleDb.OleDbCommand("SELECT crop.CPNM, crop.CROPNAME FROM crop;", cnSwatInput)
        cmdSwatInput.CommandTimeout = 30
        Dim daSwatInput As New OleDbDataAdapter
        daSwatInput.SelectCommand = cmdSwatInput
        Dim dsSwatInput As New DataSet
        daSwatInput.Fill(dsSwatInput, "tblCrops")
        Dim dtSwatInput As DataTable
        dtSwatInput = dsSwatInput.Tables("tblCrops")
        Dim i As Integer
        With dtSwatInput
            For i = 0 To .Rows.Count - 1
                ' Entries read like "CORN (Corn )" and the OK handler relies on the code leading
                ' the text.
                Me.lstCrops.Items.Add(.Rows(i).Item("CPNM") & " (" & .Rows(i).Item("CROPNAME") & " )")
            Next
        End With
        Finally
            cnSwatInput.Close()
        End Try

    End Sub

    Private Sub lstCrops_SelectedValueChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lstCrops.SelectedValueChanged
        ' OK is enabled once a crop is selected and this handler never disables it again.
        If Me.lstCrops.SelectedItems.Count > 0 Then
            Me.cmdOkOp.Enabled = True
        End If
    End Sub

    Private Sub cmdCancelOp_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdCancelOp.Click
        mGlobals.frmSelMissingLuForm.Close()
    End Sub

    Private Sub cmdOkOp_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdOkOp.Click
        ' Left 4 then Trim: "CORN (Corn )" gives "CORN", while "RNG (Range )" gives "RNG " and
        ' then "RNG"; codes longer than four characters are cut.
        mGlobals.sMissingLandUse = Trim$(Strings.Left(Me.lstCrops.SelectedItem, 4))
        Dim iRow As Integer
        ' The row the user has selected in the grid on the land use/soils form receives the code.
        iRow = mGlobals.frmLuSoils.FlexGridLU.RowSel
        mGlobals.frmLuSoils.FlexGridLU.TextMatrix(iRow, 2) = mGlobals.sMissingLandUse
        mGlobals.frmSelMissingLuForm.Close()
    End Sub
End Class
