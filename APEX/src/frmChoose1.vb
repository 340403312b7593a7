' Lets the user choose a land cover database and then opens the land cover/plant code chooser.
' Load fills the combo box, and picking an entry enables OK. OK opens the crop table from the APEX
' geodatabase into the shared pSWTable and sets the shared sort field, description and code
' values. It then shows frmChoose1_a modally and closes.
Imports ESRI.ArcGIS

Public Class frmChoose1
    Private Sub cmbLCDBF_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbLCDBF.SelectedValueChanged
        On Error GoTo ErrHand
        ' OK is enabled here, when a value is picked in the combo box.
        cmdOK2.Enabled = True
        Exit Sub
ErrHand:
        MsgBox(Err.Description)
    End Sub

    Private Sub cmdCancel2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdCancel2.Click
        On Error GoTo ErrHand
        cmbLCDBF.Items.Clear()
        Me.Close()
        Exit Sub
ErrHand:
        MsgBox(Err.Description)
    End Sub

    Private Sub cmdOK2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdOK2.Click
        On Error GoTo ErrHand
        Dim pSWS As Geodatabase.IFeatureWorkspace
        Dim pSWF As Geodatabase.IWorkspaceFactory
        Dim sMDB As String
        sMDB = frmChoose1Form.cmbLCDBF.Text
        ' The table name is always tblCROPCOM, whatever the combo box holds.
        sMDB = "tblCROPCOM"

        frmChoose1aForm = New frmChoose1_a

        pSWF = New DataSourcesGDB.AccessWorkspaceFactory
        pSWS = pSWF.OpenFromFile(m_wsnApexGDB, 0)
        pSWTable = pSWS.OpenTable(sMDB)

        frmChoose1aForm.Text = "APEX-Land Cover/Plant"
        frmChoose1aForm.lblCode.Text = "Select land cover/plant code"
        sSortField = "CROPNAME"
        lDescrip = 59
        lCode = 1
        ' ShowDialog blocks until the chooser closes, so Dispose and this form's close run only
        ' after the user picks a code or cancels.
        frmChoose1aForm.ShowDialog()
        frmChoose1aForm.Dispose()
        Me.Hide()
        Me.Close()
        Exit Sub
ErrHand:
        MsgBox(Err.Description)
    End Sub

    Private Sub frmChoose1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        On Error GoTo ErrHand
        cmbLCDBF.Items.Add("crop")
        Exit Sub
ErrHand:
        MsgBox(Err.Description)
    End Sub
End Class
