Partial Class frmContEdit
    Inherits System.Windows.Forms.Form

    Friend WithEvents txtFL As System.Windows.Forms.TextBox
    Friend WithEvents txtSATO As System.Windows.Forms.TextBox
    Friend WithEvents txtRFPO As System.Windows.Forms.TextBox
    Friend WithEvents txtRFTO As System.Windows.Forms.TextBox
    Friend WithEvents txtGWSO As System.Windows.Forms.TextBox
    Friend WithEvents txtFPSC As System.Windows.Forms.TextBox
    Friend WithEvents txtFCW As System.Windows.Forms.TextBox
    Friend WithEvents txtBWD As System.Windows.Forms.TextBox
    Friend WithEvents txtCHSO As System.Windows.Forms.TextBox
    Friend WithEvents txtQCF As System.Windows.Forms.TextBox
    Friend WithEvents txtQG As System.Windows.Forms.TextBox
    Friend WithEvents txtEXPK As System.Windows.Forms.TextBox
    Friend WithEvents txtBTA As System.Windows.Forms.TextBox
    Friend WithEvents txtYWI As System.Windows.Forms.TextBox
    Friend WithEvents txtPSTX As System.Windows.Forms.TextBox
    Friend WithEvents txtCQN As System.Windows.Forms.TextBox
    Friend WithEvents txtCSLT As System.Windows.Forms.TextBox
    Friend WithEvents txtPCO0 As System.Windows.Forms.TextBox
    Friend WithEvents txtSTND As System.Windows.Forms.TextBox
    Friend WithEvents txtQTH As System.Windows.Forms.TextBox
    Friend WithEvents txtDTHY As System.Windows.Forms.TextBox
    Friend WithEvents txtBYCT As System.Windows.Forms.TextBox
    Friend WithEvents txtBXCT As System.Windows.Forms.TextBox
    Friend WithEvents txtRTNO As System.Windows.Forms.TextBox
    Friend WithEvents txtDZDN As System.Windows.Forms.TextBox
    Friend WithEvents txtCPH0 As System.Windows.Forms.TextBox
    Friend WithEvents txtCPV0 As System.Windows.Forms.TextBox
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents txtDef As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtRCO0 As System.Windows.Forms.TextBox
    Friend WithEvents cboDRV As System.Windows.Forms.ComboBox
    Friend WithEvents txtISAP As System.Windows.Forms.TextBox
    Friend WithEvents txtCO20 As System.Windows.Forms.TextBox
    Friend WithEvents txtRCN0 As System.Windows.Forms.TextBox
    Friend WithEvents txtIMW As System.Windows.Forms.TextBox
    Friend WithEvents cboIHRD As System.Windows.Forms.ComboBox
    Friend WithEvents cboIPAT As System.Windows.Forms.ComboBox
    Friend WithEvents txtIAZM As System.Windows.Forms.TextBox
End Class
