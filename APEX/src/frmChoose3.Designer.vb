<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmChoose3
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

    Friend WithEvents lblCode As System.Windows.Forms.Label
    Friend WithEvents lstItems As System.Windows.Forms.ListBox
    Friend WithEvents cmdOK3 As System.Windows.Forms.Button
    Friend WithEvents cmdCancel3 As System.Windows.Forms.Button
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lblCode = New System.Windows.Forms.Label
        Me.lstItems = New System.Windows.Forms.ListBox
        Me.cmdOK3 = New System.Windows.Forms.Button
        Me.cmdCancel3 = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'lblCode
        '
        Me.lblCode.Location = New System.Drawing.Point(24, 16)
        Me.lblCode.Name = "lblCode"
        Me.lblCode.Size = New System.Drawing.Size(216, 32)
        Me.lblCode.Text = "Select soil name"
        '
        'lstItems
        '
        Me.lstItems.Location = New System.Drawing.Point(24, 56)
        Me.lstItems.Name = "lstItems"
        Me.lstItems.Size = New System.Drawing.Size(216, 199)
        '
        'cmdOK3
        '
        Me.cmdOK3.Location = New System.Drawing.Point(24, 272)
        Me.cmdOK3.Name = "cmdOK3"
        Me.cmdOK3.Size = New System.Drawing.Size(72, 24)
        Me.cmdOK3.Text = "OK"
        '
        'cmdCancel3
        '
        Me.cmdCancel3.Location = New System.Drawing.Point(168, 272)
        Me.cmdCancel3.Name = "cmdCancel3"
        Me.cmdCancel3.Size = New System.Drawing.Size(72, 24)
        Me.cmdCancel3.Text = "Cancel"
        '
        'frmChoose3
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(264, 309)
        Me.Controls.Add(Me.cmdCancel3)
        Me.Controls.Add(Me.cmdOK3)
        Me.Controls.Add(Me.lstItems)
        Me.Controls.Add(Me.lblCode)
        Me.Name = "frmChoose3"
        Me.Text = "APEX-Soil"
        Me.ResumeLayout(False)

    End Sub

End Class
