Partial Class frmProjectSetUp
#Region "Windows Form Designer generated code "
	Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(Disposing)
	End Sub
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	Public ToolTip1 As System.Windows.Forms.ToolTip
	Public WithEvents txtRasterGDB As System.Windows.Forms.TextBox
	Public WithEvents cmdBrowseRasterGDB As System.Windows.Forms.Button
	Public WithEvents lblRasterGDB As System.Windows.Forms.Label
	Public WithEvents fraRasterGDB As System.Windows.Forms.GroupBox
	Public WithEvents cmdBrowseSwatGDB As System.Windows.Forms.Button
	Public WithEvents txtAPEXGDB As System.Windows.Forms.TextBox
	Public WithEvents lblSWATGDB As System.Windows.Forms.Label
	Public WithEvents fraSWATGDB As System.Windows.Forms.GroupBox
	Public WithEvents cmdBrowseOpenPath As System.Windows.Forms.Button
	Public WithEvents txtOpenPath As System.Windows.Forms.TextBox
	Public WithEvents fraOpenPath As System.Windows.Forms.GroupBox
	Public WithEvents cmdBrowseOutGDB As System.Windows.Forms.Button
	Public WithEvents txtOutGDB As System.Windows.Forms.TextBox
	Public WithEvents lblOutGDB As System.Windows.Forms.Label
	Public WithEvents fraOutGDB As System.Windows.Forms.GroupBox
	Public WithEvents cmdCancel As System.Windows.Forms.Button
	Public WithEvents cmdOk As System.Windows.Forms.Button
    Friend WithEvents ContextMenu1 As System.Windows.Forms.ContextMenu

    'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmProjectSetUp))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.cmdBrowseRasterGDB = New System.Windows.Forms.Button
        Me.cmdBrowseSwatGDB = New System.Windows.Forms.Button
        Me.cmdBrowseOpenPath = New System.Windows.Forms.Button
        Me.txtOpenPath = New System.Windows.Forms.TextBox
        Me.cmdBrowseOutGDB = New System.Windows.Forms.Button
        Me.fraRasterGDB = New System.Windows.Forms.GroupBox
        Me.txtRasterGDB = New System.Windows.Forms.TextBox
        Me.lblRasterGDB = New System.Windows.Forms.Label
        Me.fraSWATGDB = New System.Windows.Forms.GroupBox
        Me.txtAPEXGDB = New System.Windows.Forms.TextBox
        Me.lblSWATGDB = New System.Windows.Forms.Label
        Me.fraOpenPath = New System.Windows.Forms.GroupBox
        Me.fraOutGDB = New System.Windows.Forms.GroupBox
        Me.txtOutGDB = New System.Windows.Forms.TextBox
        Me.lblOutGDB = New System.Windows.Forms.Label
        Me.cmdCancel = New System.Windows.Forms.Button
        Me.cmdOk = New System.Windows.Forms.Button
        Me.ContextMenu1 = New System.Windows.Forms.ContextMenu
        Me.fraRasterGDB.SuspendLayout()
        Me.fraSWATGDB.SuspendLayout()
        Me.fraOpenPath.SuspendLayout()
        Me.fraOutGDB.SuspendLayout()
        Me.SuspendLayout()
        '
        'cmdBrowseRasterGDB
        '
        Me.cmdBrowseRasterGDB.BackColor = System.Drawing.SystemColors.Control
        Me.cmdBrowseRasterGDB.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdBrowseRasterGDB.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdBrowseRasterGDB.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdBrowseRasterGDB.Image = CType(resources.GetObject("cmdBrowseRasterGDB.Image"), System.Drawing.Image)
        Me.cmdBrowseRasterGDB.Location = New System.Drawing.Point(402, 32)
        Me.cmdBrowseRasterGDB.Name = "cmdBrowseRasterGDB"
        Me.cmdBrowseRasterGDB.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdBrowseRasterGDB.Size = New System.Drawing.Size(25, 20)
        Me.cmdBrowseRasterGDB.TabIndex = 7
        Me.cmdBrowseRasterGDB.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ToolTip1.SetToolTip(Me.cmdBrowseRasterGDB, "Open file")
        Me.cmdBrowseRasterGDB.UseVisualStyleBackColor = False
        '
        'cmdBrowseSwatGDB
        '
        Me.cmdBrowseSwatGDB.BackColor = System.Drawing.SystemColors.Control
        Me.cmdBrowseSwatGDB.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdBrowseSwatGDB.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdBrowseSwatGDB.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdBrowseSwatGDB.Image = CType(resources.GetObject("cmdBrowseSwatGDB.Image"), System.Drawing.Image)
        Me.cmdBrowseSwatGDB.Location = New System.Drawing.Point(312, 32)
        Me.cmdBrowseSwatGDB.Name = "cmdBrowseSwatGDB"
        Me.cmdBrowseSwatGDB.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdBrowseSwatGDB.Size = New System.Drawing.Size(25, 20)
        Me.cmdBrowseSwatGDB.TabIndex = 9
        Me.cmdBrowseSwatGDB.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ToolTip1.SetToolTip(Me.cmdBrowseSwatGDB, "Open file")
        Me.cmdBrowseSwatGDB.UseVisualStyleBackColor = False
        '
        'cmdBrowseOpenPath
        '
        Me.cmdBrowseOpenPath.BackColor = System.Drawing.SystemColors.Control
        Me.cmdBrowseOpenPath.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdBrowseOpenPath.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdBrowseOpenPath.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdBrowseOpenPath.Image = CType(resources.GetObject("cmdBrowseOpenPath.Image"), System.Drawing.Image)
        Me.cmdBrowseOpenPath.Location = New System.Drawing.Point(400, 16)
        Me.cmdBrowseOpenPath.Name = "cmdBrowseOpenPath"
        Me.cmdBrowseOpenPath.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdBrowseOpenPath.Size = New System.Drawing.Size(25, 20)
        Me.cmdBrowseOpenPath.TabIndex = 3
        Me.cmdBrowseOpenPath.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ToolTip1.SetToolTip(Me.cmdBrowseOpenPath, "Open file")
        Me.cmdBrowseOpenPath.UseVisualStyleBackColor = False
        '
        'txtOpenPath
        '
        Me.txtOpenPath.AcceptsReturn = True
        Me.txtOpenPath.BackColor = System.Drawing.SystemColors.Window
        Me.txtOpenPath.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtOpenPath.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtOpenPath.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtOpenPath.Location = New System.Drawing.Point(8, 16)
        Me.txtOpenPath.MaxLength = 0
        Me.txtOpenPath.Name = "txtOpenPath"
        Me.txtOpenPath.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtOpenPath.Size = New System.Drawing.Size(377, 20)
        Me.txtOpenPath.TabIndex = 2
        Me.ToolTip1.SetToolTip(Me.txtOpenPath, "A directory in which you have write access to store intermediate and output files.")
        '
        'cmdBrowseOutGDB
        '
        Me.cmdBrowseOutGDB.BackColor = System.Drawing.SystemColors.Control
        Me.cmdBrowseOutGDB.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdBrowseOutGDB.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdBrowseOutGDB.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdBrowseOutGDB.Image = CType(resources.GetObject("cmdBrowseOutGDB.Image"), System.Drawing.Image)
        Me.cmdBrowseOutGDB.Location = New System.Drawing.Point(400, 32)
        Me.cmdBrowseOutGDB.Name = "cmdBrowseOutGDB"
        Me.cmdBrowseOutGDB.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdBrowseOutGDB.Size = New System.Drawing.Size(25, 20)
        Me.cmdBrowseOutGDB.TabIndex = 5
        Me.cmdBrowseOutGDB.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ToolTip1.SetToolTip(Me.cmdBrowseOutGDB, "Open file")
        Me.cmdBrowseOutGDB.UseVisualStyleBackColor = False
        '
        'fraRasterGDB
        '
        Me.fraRasterGDB.BackColor = System.Drawing.SystemColors.Control
        Me.fraRasterGDB.Controls.Add(Me.txtRasterGDB)
        Me.fraRasterGDB.Controls.Add(Me.cmdBrowseRasterGDB)
        Me.fraRasterGDB.Controls.Add(Me.lblRasterGDB)
        Me.fraRasterGDB.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraRasterGDB.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraRasterGDB.Location = New System.Drawing.Point(16, 160)
        Me.fraRasterGDB.Name = "fraRasterGDB"
        Me.fraRasterGDB.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraRasterGDB.Size = New System.Drawing.Size(433, 65)
        Me.fraRasterGDB.TabIndex = 17
        Me.fraRasterGDB.TabStop = False
        Me.fraRasterGDB.Text = "APEX Raster Storage"
        '
        'txtRasterGDB
        '
        Me.txtRasterGDB.AcceptsReturn = True
        Me.txtRasterGDB.BackColor = System.Drawing.SystemColors.Window
        Me.txtRasterGDB.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtRasterGDB.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRasterGDB.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtRasterGDB.Location = New System.Drawing.Point(8, 32)
        Me.txtRasterGDB.MaxLength = 0
        Me.txtRasterGDB.Name = "txtRasterGDB"
        Me.txtRasterGDB.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtRasterGDB.Size = New System.Drawing.Size(377, 20)
        Me.txtRasterGDB.TabIndex = 6
        '
        'lblRasterGDB
        '
        Me.lblRasterGDB.BackColor = System.Drawing.SystemColors.Control
        Me.lblRasterGDB.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblRasterGDB.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRasterGDB.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblRasterGDB.Location = New System.Drawing.Point(8, 16)
        Me.lblRasterGDB.Name = "lblRasterGDB"
        Me.lblRasterGDB.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblRasterGDB.Size = New System.Drawing.Size(209, 17)
        Me.lblRasterGDB.TabIndex = 18
        Me.lblRasterGDB.Text = "Personal Geodatabase Name (*.mdb)"
        '
        'fraSWATGDB
        '
        Me.fraSWATGDB.BackColor = System.Drawing.SystemColors.Control
        Me.fraSWATGDB.Controls.Add(Me.cmdBrowseSwatGDB)
        Me.fraSWATGDB.Controls.Add(Me.txtAPEXGDB)
        Me.fraSWATGDB.Controls.Add(Me.lblSWATGDB)
        Me.fraSWATGDB.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraSWATGDB.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraSWATGDB.Location = New System.Drawing.Point(16, 240)
        Me.fraSWATGDB.Name = "fraSWATGDB"
        Me.fraSWATGDB.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraSWATGDB.Size = New System.Drawing.Size(353, 65)
        Me.fraSWATGDB.TabIndex = 15
        Me.fraSWATGDB.TabStop = False
        Me.fraSWATGDB.Text = "APEX Parameter Geodatabase"
        '
        'txtAPEXGDB
        '
        Me.txtAPEXGDB.AcceptsReturn = True
        Me.txtAPEXGDB.BackColor = System.Drawing.SystemColors.Window
        Me.txtAPEXGDB.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtAPEXGDB.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAPEXGDB.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtAPEXGDB.Location = New System.Drawing.Point(8, 32)
        Me.txtAPEXGDB.MaxLength = 0
        Me.txtAPEXGDB.Name = "txtAPEXGDB"
        Me.txtAPEXGDB.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtAPEXGDB.Size = New System.Drawing.Size(289, 20)
        Me.txtAPEXGDB.TabIndex = 8
        '
        'lblSWATGDB
        '
        Me.lblSWATGDB.BackColor = System.Drawing.SystemColors.Control
        Me.lblSWATGDB.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblSWATGDB.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSWATGDB.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSWATGDB.Location = New System.Drawing.Point(8, 16)
        Me.lblSWATGDB.Name = "lblSWATGDB"
        Me.lblSWATGDB.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSWATGDB.Size = New System.Drawing.Size(209, 17)
        Me.lblSWATGDB.TabIndex = 16
        Me.lblSWATGDB.Text = "Personal Geodatabase Name (*.mdb)"
        '
        'fraOpenPath
        '
        Me.fraOpenPath.BackColor = System.Drawing.SystemColors.Control
        Me.fraOpenPath.Controls.Add(Me.cmdBrowseOpenPath)
        Me.fraOpenPath.Controls.Add(Me.txtOpenPath)
        Me.fraOpenPath.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraOpenPath.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraOpenPath.Location = New System.Drawing.Point(16, 16)
        Me.fraOpenPath.Name = "fraOpenPath"
        Me.fraOpenPath.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraOpenPath.Size = New System.Drawing.Size(433, 49)
        Me.fraOpenPath.TabIndex = 14
        Me.fraOpenPath.TabStop = False
        Me.fraOpenPath.Text = "APEX Project Directory"
        '
        'fraOutGDB
        '
        Me.fraOutGDB.BackColor = System.Drawing.SystemColors.Control
        Me.fraOutGDB.Controls.Add(Me.cmdBrowseOutGDB)
        Me.fraOutGDB.Controls.Add(Me.txtOutGDB)
        Me.fraOutGDB.Controls.Add(Me.lblOutGDB)
        Me.fraOutGDB.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraOutGDB.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraOutGDB.Location = New System.Drawing.Point(16, 80)
        Me.fraOutGDB.Name = "fraOutGDB"
        Me.fraOutGDB.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraOutGDB.Size = New System.Drawing.Size(433, 65)
        Me.fraOutGDB.TabIndex = 12
        Me.fraOutGDB.TabStop = False
        Me.fraOutGDB.Text = "APEX Project Geodatabase"
        '
        'txtOutGDB
        '
        Me.txtOutGDB.AcceptsReturn = True
        Me.txtOutGDB.BackColor = System.Drawing.SystemColors.Window
        Me.txtOutGDB.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtOutGDB.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtOutGDB.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtOutGDB.Location = New System.Drawing.Point(8, 32)
        Me.txtOutGDB.MaxLength = 0
        Me.txtOutGDB.Name = "txtOutGDB"
        Me.txtOutGDB.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtOutGDB.Size = New System.Drawing.Size(377, 20)
        Me.txtOutGDB.TabIndex = 4
        '
        'lblOutGDB
        '
        Me.lblOutGDB.BackColor = System.Drawing.SystemColors.Control
        Me.lblOutGDB.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblOutGDB.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOutGDB.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblOutGDB.Location = New System.Drawing.Point(8, 16)
        Me.lblOutGDB.Name = "lblOutGDB"
        Me.lblOutGDB.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblOutGDB.Size = New System.Drawing.Size(209, 17)
        Me.lblOutGDB.TabIndex = 13
        Me.lblOutGDB.Text = "Personal Geodatabase Name (*.mdb)"
        '
        'cmdCancel
        '
        Me.cmdCancel.BackColor = System.Drawing.SystemColors.Control
        Me.cmdCancel.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdCancel.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCancel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdCancel.Location = New System.Drawing.Point(376, 280)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdCancel.Size = New System.Drawing.Size(73, 25)
        Me.cmdCancel.TabIndex = 11
        Me.cmdCancel.Text = "Cancel"
        Me.cmdCancel.UseVisualStyleBackColor = False
        '
        'cmdOk
        '
        Me.cmdOk.BackColor = System.Drawing.SystemColors.Control
        Me.cmdOk.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdOk.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdOk.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdOk.Location = New System.Drawing.Point(376, 248)
        Me.cmdOk.Name = "cmdOk"
        Me.cmdOk.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdOk.Size = New System.Drawing.Size(73, 25)
        Me.cmdOk.TabIndex = 10
        Me.cmdOk.Text = "OK"
        Me.cmdOk.UseVisualStyleBackColor = False
        '
        'frmProjectSetUp
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(468, 327)
        Me.ContextMenu = Me.ContextMenu1
        Me.Controls.Add(Me.fraRasterGDB)
        Me.Controls.Add(Me.fraSWATGDB)
        Me.Controls.Add(Me.fraOpenPath)
        Me.Controls.Add(Me.fraOutGDB)
        Me.Controls.Add(Me.cmdCancel)
        Me.Controls.Add(Me.cmdOk)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(306, 252)
        Me.MaximizeBox = False
        Me.Name = "frmProjectSetUp"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "APEX Project Setup"
        Me.fraRasterGDB.ResumeLayout(False)
        Me.fraRasterGDB.PerformLayout()
        Me.fraSWATGDB.ResumeLayout(False)
        Me.fraSWATGDB.PerformLayout()
        Me.fraOpenPath.ResumeLayout(False)
        Me.fraOpenPath.PerformLayout()
        Me.fraOutGDB.ResumeLayout(False)
        Me.fraOutGDB.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
#End Region
End Class
