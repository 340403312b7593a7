Partial Class frmSoilsEdit
    Inherits System.Windows.Forms.Form

    Friend WithEvents grpLayer As System.Windows.Forms.GroupBox
    Friend WithEvents lstSNAM As System.Windows.Forms.ListBox
    Friend WithEvents txtSID As System.Windows.Forms.TextBox
    Friend WithEvents txtNLAYER As System.Windows.Forms.TextBox
    Friend WithEvents txtSALB As System.Windows.Forms.TextBox
    Friend WithEvents txtBD As System.Windows.Forms.TextBox
    Friend WithEvents txtZ As System.Windows.Forms.TextBox
    Friend WithEvents cboLAYER As System.Windows.Forms.ComboBox
    Friend WithEvents txtFFC As System.Windows.Forms.TextBox
    Friend WithEvents txtTSLA As System.Windows.Forms.TextBox
    Friend WithEvents txtXIDS As System.Windows.Forms.TextBox
    Friend WithEvents txtRTN1 As System.Windows.Forms.TextBox
    Friend WithEvents txtXIDK As System.Windows.Forms.TextBox
    Friend WithEvents txtZQT As System.Windows.Forms.TextBox
    Friend WithEvents txtZF As System.Windows.Forms.TextBox
    Friend WithEvents txtZTK As System.Windows.Forms.TextBox
    Friend WithEvents txtFBM As System.Windows.Forms.TextBox
    Friend WithEvents txtFHP As System.Windows.Forms.TextBox
    Friend WithEvents grpComp As System.Windows.Forms.GroupBox
    Friend WithEvents txtWOC As System.Windows.Forms.TextBox
    Friend WithEvents txtSMB As System.Windows.Forms.TextBox
    Friend WithEvents txtPH As System.Windows.Forms.TextBox
    Friend WithEvents txtWN As System.Windows.Forms.TextBox
    Friend WithEvents txtSIL As System.Windows.Forms.TextBox
    Friend WithEvents txtSAN As System.Windows.Forms.TextBox
    Friend WithEvents txtFC As System.Windows.Forms.TextBox
    Friend WithEvents txtUW As System.Windows.Forms.TextBox
    Friend WithEvents txtECND As System.Windows.Forms.TextBox
    Friend WithEvents txtEXCK As System.Windows.Forms.TextBox
    Friend WithEvents txtWPO As System.Windows.Forms.TextBox
    Friend WithEvents txtHCL As System.Windows.Forms.TextBox
    Friend WithEvents txtSATC As System.Windows.Forms.TextBox
    Friend WithEvents txtPSP As System.Windows.Forms.TextBox
    Friend WithEvents txtBDD As System.Windows.Forms.TextBox
    Friend WithEvents txtRSD As System.Windows.Forms.TextBox
    Friend WithEvents txtSSF As System.Windows.Forms.TextBox
    Friend WithEvents txtCNDS As System.Windows.Forms.TextBox
    Friend WithEvents txtROK As System.Windows.Forms.TextBox
    Friend WithEvents txtCEC As System.Windows.Forms.TextBox
End Class
