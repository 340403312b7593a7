Partial Class frmSubAreaEdit
    Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
    Friend WithEvents txtIAPL As System.Windows.Forms.TextBox
    Friend WithEvents txtIOW As System.Windows.Forms.TextBox
    Friend WithEvents txtIOPS As System.Windows.Forms.TextBox
    Friend WithEvents cmdIOW As System.Windows.Forms.Button
    Friend WithEvents cmdIOPS As System.Windows.Forms.Button
    Friend WithEvents cmdIWTH As System.Windows.Forms.Button
    Friend WithEvents txtIWTH As System.Windows.Forms.TextBox
    Friend WithEvents txtLUNS As System.Windows.Forms.TextBox
    Friend WithEvents cmdLUNS As System.Windows.Forms.Button
    Friend WithEvents cmdII As System.Windows.Forms.Button
    Friend WithEvents txtII As System.Windows.Forms.TextBox
    Friend WithEvents cmdIDF4 As System.Windows.Forms.Button
    Friend WithEvents txtIDF4 As System.Windows.Forms.TextBox
    Friend WithEvents cmdIDF5 As System.Windows.Forms.Button
    Friend WithEvents txtIDF5 As System.Windows.Forms.TextBox
    Friend WithEvents cmdIDF2 As System.Windows.Forms.Button
    Friend WithEvents cmdIDF1 As System.Windows.Forms.Button
    Friend WithEvents txtIDF2 As System.Windows.Forms.TextBox
    Friend WithEvents txtIDF1 As System.Windows.Forms.TextBox
    Friend WithEvents txtDef As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents HerdID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GrazingLimit As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents txtSNAM As System.Windows.Forms.TextBox
    Friend WithEvents txtINPS As System.Windows.Forms.TextBox
    Friend WithEvents lblIOPS As System.Windows.Forms.Label
    Friend WithEvents cboSite As System.Windows.Forms.ComboBox
    Friend WithEvents lblIWTH As System.Windows.Forms.Label
    Friend WithEvents lblLUNS As System.Windows.Forms.Label
    Friend WithEvents lblIDF5 As System.Windows.Forms.Label
    Friend WithEvents lblIDF4 As System.Windows.Forms.Label
    Friend WithEvents lblIDF2 As System.Windows.Forms.Label
    Friend WithEvents lblIDF1 As System.Windows.Forms.Label
    Friend WithEvents txtLANDUSE As System.Windows.Forms.TextBox
    Friend WithEvents TabPage8 As TabPage
    Friend WithEvents optSelSub As RadioButton
    Friend WithEvents optCurrSub As RadioButton
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents grpSelSubs As GroupBox
    Friend WithEvents lstSelSubs As System.Windows.Forms.ListBox
    Friend WithEvents optSub As System.Windows.Forms.RadioButton
    Friend WithEvents optLu As System.Windows.Forms.RadioButton
    Friend WithEvents txtBCOF As TextBox
    Friend WithEvents txtURBF As TextBox
    Friend WithEvents txtBFFL As TextBox
    Friend WithEvents txtFPS1 As TextBox
    Friend WithEvents txtWTMN As TextBox
    Friend WithEvents txtWTMX As TextBox
    Friend WithEvents txtWTBL As TextBox
    Friend WithEvents txtGWST As TextBox
#End Region
End Class
