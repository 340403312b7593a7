Partial Class frmContEdit
    Inherits System.Windows.Forms.Form

    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents cmdSave As System.Windows.Forms.Button
    Friend WithEvents cmdEdit As System.Windows.Forms.Button
    Friend WithEvents cmdCancelEdit As System.Windows.Forms.Button
    Friend WithEvents cmdCancel As System.Windows.Forms.Button
    Friend WithEvents cboIET As System.Windows.Forms.ComboBox
    Friend WithEvents cboLPYR As System.Windows.Forms.ComboBox
    Friend WithEvents txtIGSD As System.Windows.Forms.TextBox
    Friend WithEvents txtIGN As System.Windows.Forms.TextBox
    Friend WithEvents txtNGN As System.Windows.Forms.TextBox
    Friend WithEvents cboIPD As System.Windows.Forms.ComboBox
    Friend WithEvents txtIDA As System.Windows.Forms.TextBox
    Friend WithEvents txtIMO As System.Windows.Forms.TextBox
    Friend WithEvents txtIYR As System.Windows.Forms.TextBox
    Friend WithEvents txtNBYR As System.Windows.Forms.TextBox
    Friend WithEvents cboNUPC As System.Windows.Forms.ComboBox
    Friend WithEvents cboLBP As System.Windows.Forms.ComboBox
    Friend WithEvents cboIERT As System.Windows.Forms.ComboBox
    Friend WithEvents txtMASP As System.Windows.Forms.TextBox
    Friend WithEvents cboINFL As System.Windows.Forms.ComboBox
    Friend WithEvents cboNVCN As System.Windows.Forms.ComboBox
    Friend WithEvents cboIHUS As System.Windows.Forms.ComboBox
    Friend WithEvents cboISTA As System.Windows.Forms.ComboBox
    Friend WithEvents cboITYP As System.Windows.Forms.ComboBox
    Friend WithEvents txtISCN As System.Windows.Forms.TextBox
    Friend WithEvents cboLPD As System.Windows.Forms.TextBox
    Friend WithEvents cboMNUL As System.Windows.Forms.ComboBox
    Friend WithEvents cboIDIR As System.Windows.Forms.ComboBox
    Friend WithEvents txtIGMX As System.Windows.Forms.TextBox
    Friend WithEvents cboISW As System.Windows.Forms.ComboBox
    Friend WithEvents cboICO2 As System.Windows.Forms.ComboBox
    Friend WithEvents cboIHY As System.Windows.Forms.ComboBox
    Friend WithEvents cboNAQ As System.Windows.Forms.ComboBox
    Friend WithEvents txtISLF As System.Windows.Forms.TextBox
    Friend WithEvents txtMSCP As System.Windows.Forms.TextBox
    Friend WithEvents txtGZLO As System.Windows.Forms.TextBox
    Friend WithEvents txtACW As System.Windows.Forms.TextBox
    Friend WithEvents txtDIAM As System.Windows.Forms.TextBox
    Friend WithEvents txtUXP As System.Windows.Forms.TextBox
    Friend WithEvents txtANG As System.Windows.Forms.TextBox
    Friend WithEvents txtFW As System.Windows.Forms.TextBox
End Class
