Partial Class frmCropEdit
    Inherits System.Windows.Forms.Form

    Friend WithEvents cmdAdd As System.Windows.Forms.Button
    Friend WithEvents cmdDelete As System.Windows.Forms.Button
    Friend WithEvents lstCROPNAME As System.Windows.Forms.ListBox
    Friend WithEvents txtCNUM As System.Windows.Forms.TextBox
    Friend WithEvents txtCPNM As System.Windows.Forms.TextBox
    Friend WithEvents txtWA As System.Windows.Forms.TextBox
    Friend WithEvents txtHI As System.Windows.Forms.TextBox
    Friend WithEvents txtTOP As System.Windows.Forms.TextBox
    Friend WithEvents txtTBS As System.Windows.Forms.TextBox
    Friend WithEvents txtDMLA As System.Windows.Forms.TextBox
    Friend WithEvents txtDLAI As System.Windows.Forms.TextBox
    Friend WithEvents txtDLAP1 As System.Windows.Forms.TextBox
    Friend WithEvents txtDLAP2 As System.Windows.Forms.TextBox
    Friend WithEvents txtRLAD As System.Windows.Forms.TextBox
    Friend WithEvents txtRBMD As System.Windows.Forms.TextBox
    Friend WithEvents txtALT As System.Windows.Forms.TextBox
    Friend WithEvents txtGSI As System.Windows.Forms.TextBox
    Friend WithEvents txtCAF As System.Windows.Forms.TextBox
    Friend WithEvents txtSDW As System.Windows.Forms.TextBox
    Friend WithEvents txtHMX As System.Windows.Forms.TextBox
    Friend WithEvents txtRDMX As System.Windows.Forms.TextBox
    Friend WithEvents txtWAC2 As System.Windows.Forms.TextBox
    Friend WithEvents txtCNY As System.Windows.Forms.TextBox
    Friend WithEvents txtCPY As System.Windows.Forms.TextBox
    Friend WithEvents txtCKY As System.Windows.Forms.TextBox
    Friend WithEvents txtWSYF As System.Windows.Forms.TextBox
    Friend WithEvents txtPST As System.Windows.Forms.TextBox
    Friend WithEvents txtCOSD As System.Windows.Forms.TextBox
    Friend WithEvents txtPRYG As System.Windows.Forms.TextBox
    Friend WithEvents txtPRYF As System.Windows.Forms.TextBox
    Friend WithEvents txtWCY As System.Windows.Forms.TextBox
    Friend WithEvents txtBN1 As System.Windows.Forms.TextBox
    Friend WithEvents txtBN2 As System.Windows.Forms.TextBox
    Friend WithEvents txtBN3 As System.Windows.Forms.TextBox
    Friend WithEvents txtBP1 As System.Windows.Forms.TextBox
    Friend WithEvents txtBP2 As System.Windows.Forms.TextBox
    Friend WithEvents txtBP3 As System.Windows.Forms.TextBox
    Friend WithEvents txtBK1 As System.Windows.Forms.TextBox
End Class
