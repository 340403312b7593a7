''' <summary>
''' Form type of the shared field frmAccessTableForm in mGlobals_Input, which nothing opens.
''' </summary>
Public Class frmAccessTable
    Inherits System.Windows.Forms.Form

End Class
