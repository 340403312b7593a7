Partial Class frmSubAreaEdit
    Inherits System.Windows.Forms.Form

    Friend WithEvents txtRSAP As System.Windows.Forms.TextBox
    Friend WithEvents txtRSEP As System.Windows.Forms.TextBox
    Friend WithEvents txtRSVE As System.Windows.Forms.TextBox
    Friend WithEvents txtRSAE As System.Windows.Forms.TextBox
    Friend WithEvents txtRSEE As System.Windows.Forms.TextBox
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents cboIFD As System.Windows.Forms.ComboBox
    Friend WithEvents cboIRR As System.Windows.Forms.ComboBox
    Friend WithEvents cboNIRR As System.Windows.Forms.ComboBox
    Friend WithEvents txtIRI As System.Windows.Forms.TextBox
    Friend WithEvents txtARMX As System.Windows.Forms.TextBox
    Friend WithEvents txtARMN As System.Windows.Forms.TextBox
    Friend WithEvents txtVIMX As System.Windows.Forms.TextBox
    Friend WithEvents txtEFI As System.Windows.Forms.TextBox
    Friend WithEvents txtBIR As System.Windows.Forms.TextBox
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents cboLM As System.Windows.Forms.ComboBox
    Friend WithEvents txtIFA As System.Windows.Forms.TextBox
    Friend WithEvents txtFDSF As System.Windows.Forms.TextBox
    Friend WithEvents txtDRT As System.Windows.Forms.TextBox
    Friend WithEvents txtFMX As System.Windows.Forms.TextBox
    Friend WithEvents txtFNP4 As System.Windows.Forms.TextBox
    Friend WithEvents txtBFT As System.Windows.Forms.TextBox
    Friend WithEvents TabPage6 As System.Windows.Forms.TabPage
    Friend WithEvents txtFNP5 As System.Windows.Forms.TextBox
    Friend WithEvents txtFNP2 As System.Windows.Forms.TextBox
    Friend WithEvents txtSFLG As System.Windows.Forms.TextBox
    Friend WithEvents txtSOLQ As System.Windows.Forms.TextBox
    Friend WithEvents txtDDLG As System.Windows.Forms.TextBox
    Friend WithEvents txtCOWW As System.Windows.Forms.TextBox
    Friend WithEvents txtVLGN As System.Windows.Forms.TextBox
    Friend WithEvents txtDALG As System.Windows.Forms.TextBox
    Friend WithEvents txtPEC As System.Windows.Forms.TextBox
    Friend WithEvents TabPage7 As System.Windows.Forms.TabPage
    Friend WithEvents dgHerds As System.Windows.Forms.DataGridView
    Friend WithEvents cmdDelHerd As System.Windows.Forms.Button
    Friend WithEvents cmdAddHerd As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lstHerds As System.Windows.Forms.ListBox
    Friend WithEvents cboIFLS As System.Windows.Forms.ComboBox
    Friend WithEvents cboNVCN As System.Windows.Forms.ComboBox
    Friend WithEvents txtIDR As System.Windows.Forms.TextBox
End Class
