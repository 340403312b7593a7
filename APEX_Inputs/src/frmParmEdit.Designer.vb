Partial Class frmParmEdit
    Inherits System.Windows.Forms.Form

    Friend WithEvents txtP23 As System.Windows.Forms.TextBox
    Friend WithEvents txtP22 As System.Windows.Forms.TextBox
    Friend WithEvents txtP21 As System.Windows.Forms.TextBox
    Friend WithEvents txtP20 As System.Windows.Forms.TextBox
    Friend WithEvents txtP19 As System.Windows.Forms.TextBox
    Friend WithEvents txtP18 As System.Windows.Forms.TextBox
    Friend WithEvents txtP17 As System.Windows.Forms.TextBox
    Friend WithEvents txtP16 As System.Windows.Forms.TextBox
    Friend WithEvents txtP45 As System.Windows.Forms.TextBox
    Friend WithEvents txtP44 As System.Windows.Forms.TextBox
    Friend WithEvents txtP43 As System.Windows.Forms.TextBox
    Friend WithEvents txtP42 As System.Windows.Forms.TextBox
    Friend WithEvents txtP41 As System.Windows.Forms.TextBox
    Friend WithEvents txtP78 As System.Windows.Forms.TextBox
    Friend WithEvents txtP77 As System.Windows.Forms.TextBox
    Friend WithEvents txtP76 As System.Windows.Forms.TextBox
    Friend WithEvents txtP75 As System.Windows.Forms.TextBox
    Friend WithEvents txtP74 As System.Windows.Forms.TextBox
    Friend WithEvents txtP73 As System.Windows.Forms.TextBox
    Friend WithEvents txtP72 As System.Windows.Forms.TextBox
    Friend WithEvents txtP71 As System.Windows.Forms.TextBox
    Friend WithEvents txtP70 As System.Windows.Forms.TextBox
    Friend WithEvents txtP69 As System.Windows.Forms.TextBox
    Friend WithEvents txtP68 As System.Windows.Forms.TextBox
    Friend WithEvents txtP67 As System.Windows.Forms.TextBox
    Friend WithEvents txtP66 As System.Windows.Forms.TextBox
    Friend WithEvents txtP65 As System.Windows.Forms.TextBox
    Friend WithEvents txtP64 As System.Windows.Forms.TextBox
    Friend WithEvents txtP63 As System.Windows.Forms.TextBox
    Friend WithEvents txtP62 As System.Windows.Forms.TextBox
    Friend WithEvents txtP61 As System.Windows.Forms.TextBox
    Friend WithEvents txtP60 As System.Windows.Forms.TextBox
    Friend WithEvents txtP59 As System.Windows.Forms.TextBox
    Friend WithEvents txtP58 As System.Windows.Forms.TextBox
    Friend WithEvents txtP57 As System.Windows.Forms.TextBox
    Friend WithEvents txtP56 As System.Windows.Forms.TextBox
    Friend WithEvents txtP55 As System.Windows.Forms.TextBox
End Class
