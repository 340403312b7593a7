<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmHelpMain
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Public WithEvents ASPDF_WD As AxPdfViewerLib.AxPdfViewer
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.ASPDF_WD = New AxPdfViewerLib.AxPdfViewer
        CType(Me.ASPDF_WD, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ASPDF_WD
        '
        Me.ASPDF_WD.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ASPDF_WD.Name = "ASPDF_WD"
        '
        'frmHelpMain
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(640, 560)
        Me.Controls.Add(Me.ASPDF_WD)
        Me.Name = "frmHelpMain"
        Me.Text = "ArcAPEX Help"
        CType(Me.ASPDF_WD, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
