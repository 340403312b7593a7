Partial Class frmSubAreaEdit
    Inherits System.Windows.Forms.Form

    Friend WithEvents txtRFPK As System.Windows.Forms.TextBox
    Friend WithEvents txtGWMX As System.Windows.Forms.TextBox
    Friend WithEvents txtRFTT As System.Windows.Forms.TextBox
    Friend WithEvents txtIRRW As System.Windows.Forms.TextBox
    Friend WithEvents txtIRRS As System.Windows.Forms.TextBox
    Friend WithEvents lblIDF3 As System.Windows.Forms.Label
    Friend WithEvents cmdIDF3 As System.Windows.Forms.Button
    Friend WithEvents txtIDF3 As System.Windows.Forms.TextBox
    Friend WithEvents lblIDF6 As System.Windows.Forms.Label
    Friend WithEvents cmdIDF6 As System.Windows.Forms.Button
    Friend WithEvents txtIDF6 As System.Windows.Forms.TextBox
    Friend WithEvents Geometry As System.Windows.Forms.TabPage
    Friend WithEvents txtSAT1 As System.Windows.Forms.TextBox
    Friend WithEvents txtUPN As System.Windows.Forms.TextBox
    Friend WithEvents txtSPLG As System.Windows.Forms.TextBox
    Friend WithEvents txtSLP As System.Windows.Forms.TextBox
    Friend WithEvents txtSAEL As System.Windows.Forms.TextBox
    Friend WithEvents txtWSA As System.Windows.Forms.TextBox
    Friend WithEvents txtYCT As System.Windows.Forms.TextBox
    Friend WithEvents txtXCT As System.Windows.Forms.TextBox
    Friend WithEvents txtFW As System.Windows.Forms.TextBox
    Friend WithEvents txtANGL As System.Windows.Forms.TextBox
    Friend WithEvents txtFL As System.Windows.Forms.TextBox
    Friend WithEvents txtAZM As System.Windows.Forms.TextBox
End Class
