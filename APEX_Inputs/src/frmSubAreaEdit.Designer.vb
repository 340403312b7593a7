Partial Class frmSubAreaEdit
    Inherits System.Windows.Forms.Form

    Friend WithEvents lstSNUM As System.Windows.Forms.ListBox
    Friend WithEvents txtSORDER As System.Windows.Forms.TextBox
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents cmdSave As System.Windows.Forms.Button
    Friend WithEvents cmdEdit As System.Windows.Forms.Button
    Friend WithEvents cmdCancelEdit As System.Windows.Forms.Button
    Friend WithEvents cmdCancel As System.Windows.Forms.Button
    Friend WithEvents txtTITLE As System.Windows.Forms.TextBox
    Friend WithEvents txtIPTS As System.Windows.Forms.TextBox
    Friend WithEvents txtISAO As System.Windows.Forms.TextBox
    Friend WithEvents txtSNO As System.Windows.Forms.TextBox
    Friend WithEvents txtSTDO As System.Windows.Forms.TextBox
    Friend WithEvents txtIMW As System.Windows.Forms.TextBox
    Friend WithEvents txtRCHL As System.Windows.Forms.TextBox
    Friend WithEvents txtFFPQ As System.Windows.Forms.TextBox
    Friend WithEvents txtCHN As System.Windows.Forms.TextBox
    Friend WithEvents txtCHS As System.Windows.Forms.TextBox
    Friend WithEvents txtCHD As System.Windows.Forms.TextBox
    Friend WithEvents txtCHL As System.Windows.Forms.TextBox
    Friend WithEvents txtRFPL As System.Windows.Forms.TextBox
    Friend WithEvents txtRFPW As System.Windows.Forms.TextBox
    Friend WithEvents txtRCHK As System.Windows.Forms.TextBox
    Friend WithEvents txtRCHC As System.Windows.Forms.TextBox
    Friend WithEvents txtRCHN As System.Windows.Forms.TextBox
    Friend WithEvents txtRCHS As System.Windows.Forms.TextBox
    Friend WithEvents txtRCTW As System.Windows.Forms.TextBox
    Friend WithEvents txtRCBW As System.Windows.Forms.TextBox
    Friend WithEvents txtRCHD As System.Windows.Forms.TextBox
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents txtPCOF As System.Windows.Forms.TextBox
    Friend WithEvents txtRSBD As System.Windows.Forms.TextBox
    Friend WithEvents txtRSDP As System.Windows.Forms.TextBox
    Friend WithEvents txtRSHC As System.Windows.Forms.TextBox
    Friend WithEvents txtRSYN As System.Windows.Forms.TextBox
    Friend WithEvents txtRSYS As System.Windows.Forms.TextBox
    Friend WithEvents txtRSRR As System.Windows.Forms.TextBox
    Friend WithEvents txtRSV As System.Windows.Forms.TextBox
    Friend WithEvents txtRSVP As System.Windows.Forms.TextBox
End Class
