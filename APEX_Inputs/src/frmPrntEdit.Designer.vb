<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPrntEdit
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPrntEdit))
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.cmdRmKFL = New System.Windows.Forms.Button
        Me.cmdAddKFL = New System.Windows.Forms.Button
        Me.lstKFL = New System.Windows.Forms.ListBox
        Me.lstOutfile = New System.Windows.Forms.ListBox
        Me.cmdSave = New System.Windows.Forms.Button
        Me.cmdEdit = New System.Windows.Forms.Button
        Me.cmdCancelEdit = New System.Windows.Forms.Button
        Me.cmdCancel = New System.Windows.Forms.Button
        Me.Label5 = New System.Windows.Forms.Label
        Me.txtDef = New System.Windows.Forms.TextBox
        Me.SuspendLayout()
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(215, 22)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(83, 13)
        Me.Label11.TabIndex = 16
        Me.Label11.Text = "KFL: Output File"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(15, 22)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(97, 13)
        Me.Label12.TabIndex = 15
        Me.Label12.Text = "Choose Output File"
        '
        'cmdRmKFL
        '
        Me.cmdRmKFL.Enabled = False
        Me.cmdRmKFL.Location = New System.Drawing.Point(317, 204)
        Me.cmdRmKFL.Name = "cmdRmKFL"
        Me.cmdRmKFL.Size = New System.Drawing.Size(75, 23)
        Me.cmdRmKFL.TabIndex = 14
        Me.cmdRmKFL.Text = "Remove"
        Me.cmdRmKFL.UseVisualStyleBackColor = True
        '
        'cmdAddKFL
        '
        Me.cmdAddKFL.Enabled = False
        Me.cmdAddKFL.Location = New System.Drawing.Point(249, 204)
        Me.cmdAddKFL.Name = "cmdAddKFL"
        Me.cmdAddKFL.Size = New System.Drawing.Size(62, 23)
        Me.cmdAddKFL.TabIndex = 13
        Me.cmdAddKFL.Text = "Add"
        Me.cmdAddKFL.UseVisualStyleBackColor = True
        '
        'lstKFL
        '
        Me.lstKFL.Enabled = False
        Me.lstKFL.FormattingEnabled = True
        Me.lstKFL.Location = New System.Drawing.Point(218, 38)
        Me.lstKFL.Name = "lstKFL"
        Me.lstKFL.Size = New System.Drawing.Size(174, 160)
        Me.lstKFL.TabIndex = 12
        '
        'lstOutfile
        '
        Me.lstOutfile.Enabled = False
        Me.lstOutfile.FormattingEnabled = True
        Me.lstOutfile.Location = New System.Drawing.Point(15, 38)
        Me.lstOutfile.Name = "lstOutfile"
        Me.lstOutfile.Size = New System.Drawing.Size(185, 160)
        Me.lstOutfile.TabIndex = 11
        '
        'cmdSave
        '
        Me.cmdSave.Enabled = False
        Me.cmdSave.Location = New System.Drawing.Point(408, 130)
        Me.cmdSave.Name = "cmdSave"
        Me.cmdSave.Size = New System.Drawing.Size(81, 31)
        Me.cmdSave.TabIndex = 46
        Me.cmdSave.Text = "Save Edits"
        Me.cmdSave.UseVisualStyleBackColor = True
        '
        'cmdEdit
        '
        Me.cmdEdit.Location = New System.Drawing.Point(408, 54)
        Me.cmdEdit.Name = "cmdEdit"
        Me.cmdEdit.Size = New System.Drawing.Size(81, 31)
        Me.cmdEdit.TabIndex = 45
        Me.cmdEdit.Text = "Edit"
        Me.cmdEdit.UseVisualStyleBackColor = True
        '
        'cmdCancelEdit
        '
        Me.cmdCancelEdit.Enabled = False
        Me.cmdCancelEdit.Location = New System.Drawing.Point(408, 92)
        Me.cmdCancelEdit.Name = "cmdCancelEdit"
        Me.cmdCancelEdit.Size = New System.Drawing.Size(81, 31)
        Me.cmdCancelEdit.TabIndex = 44
        Me.cmdCancelEdit.Text = "Cancel Edits"
        Me.cmdCancelEdit.UseVisualStyleBackColor = True
        '
        'cmdCancel
        '
        Me.cmdCancel.Location = New System.Drawing.Point(408, 167)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(81, 31)
        Me.cmdCancel.TabIndex = 43
        Me.cmdCancel.Text = "Exit"
        Me.cmdCancel.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(13, 221)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(85, 13)
        Me.Label5.TabIndex = 64
        Me.Label5.Text = "Parameter Detail"
        '
        'txtDef
        '
        Me.txtDef.Location = New System.Drawing.Point(12, 237)
        Me.txtDef.Multiline = True
        Me.txtDef.Name = "txtDef"
        Me.txtDef.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtDef.Size = New System.Drawing.Size(477, 69)
        Me.txtDef.TabIndex = 63
        '
        'frmPrntEdit
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(506, 325)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.cmdRmKFL)
        Me.Controls.Add(Me.cmdSave)
        Me.Controls.Add(Me.cmdAddKFL)
        Me.Controls.Add(Me.cmdEdit)
        Me.Controls.Add(Me.lstKFL)
        Me.Controls.Add(Me.cmdCancelEdit)
        Me.Controls.Add(Me.lstOutfile)
        Me.Controls.Add(Me.cmdCancel)
        Me.Controls.Add(Me.txtDef)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmPrntEdit"
        Me.Text = "Edit Print File"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents cmdSave As System.Windows.Forms.Button
    Friend WithEvents cmdEdit As System.Windows.Forms.Button
    Friend WithEvents cmdCancelEdit As System.Windows.Forms.Button
    Friend WithEvents cmdCancel As System.Windows.Forms.Button
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents cmdRmKFL As System.Windows.Forms.Button
    Friend WithEvents cmdAddKFL As System.Windows.Forms.Button
    Friend WithEvents lstKFL As System.Windows.Forms.ListBox
    Friend WithEvents lstOutfile As System.Windows.Forms.ListBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtDef As System.Windows.Forms.TextBox
End Class
