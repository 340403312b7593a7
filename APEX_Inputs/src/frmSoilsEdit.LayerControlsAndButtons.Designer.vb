Partial Class frmSoilsEdit
    Inherits System.Windows.Forms.Form

    Friend WithEvents txtCAC As System.Windows.Forms.TextBox
    Friend WithEvents txtWLMN As System.Windows.Forms.TextBox
    Friend WithEvents txtWLSN As System.Windows.Forms.TextBox
    Friend WithEvents txtWHPC As System.Windows.Forms.TextBox
    Friend WithEvents txtWHSC As System.Windows.Forms.TextBox
    Friend WithEvents txtWBMC As System.Windows.Forms.TextBox
    Friend WithEvents txtWLSLNC As System.Windows.Forms.TextBox
    Friend WithEvents txtWLSLC As System.Windows.Forms.TextBox
    Friend WithEvents txtWLMC As System.Windows.Forms.TextBox
    Friend WithEvents txtWLSC As System.Windows.Forms.TextBox
    Friend WithEvents txtWLSL As System.Windows.Forms.TextBox
    Friend WithEvents txtWLM As System.Windows.Forms.TextBox
    Friend WithEvents txtWLS As System.Windows.Forms.TextBox
    Friend WithEvents txtCPRH As System.Windows.Forms.TextBox
    Friend WithEvents txtCPRV As System.Windows.Forms.TextBox
    Friend WithEvents txtST As System.Windows.Forms.TextBox
    Friend WithEvents txtSTFR As System.Windows.Forms.TextBox
    Friend WithEvents txtWHPN As System.Windows.Forms.TextBox
    Friend WithEvents txtWHSN As System.Windows.Forms.TextBox
    Friend WithEvents txtWBMN As System.Windows.Forms.TextBox
    Friend WithEvents cmdSave As System.Windows.Forms.Button
    Friend WithEvents cmdEdit As System.Windows.Forms.Button
    Friend WithEvents cmdCancelEdit As System.Windows.Forms.Button
    Friend WithEvents cmdCancel As System.Windows.Forms.Button
    Friend WithEvents txtDef As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents cboHSG As System.Windows.Forms.ComboBox
    Friend WithEvents txtCGN2O As System.Windows.Forms.TextBox
    Friend WithEvents txtCGCO2 As System.Windows.Forms.TextBox
    Friend WithEvents txtCGO2 As System.Windows.Forms.TextBox
    Friend WithEvents txtASHZ As System.Windows.Forms.TextBox
    Friend WithEvents txtSULF As System.Windows.Forms.TextBox
    Friend WithEvents txtFE26 As System.Windows.Forms.TextBox
End Class
