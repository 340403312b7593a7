Option Strict Off
Option Explicit On

''' <summary>Small window telling that the delineation data are being closed (mGlobals.frmCloseProgressForm).</summary>
Public Class frmCloseProgress
End Class
