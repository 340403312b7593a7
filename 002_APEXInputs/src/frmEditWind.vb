''' <summary>
''' Controls come from InitializeComponent; tab index 0 to 11 is Jan to Dec.
''' </summary>
Public Class frmEditWind

End Class
