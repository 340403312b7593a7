Partial Class frmMapInfo
#Region "Windows Form Designer generated code "
    Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing Then
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(Disposing)
    End Sub

    Private components As System.ComponentModel.IContainer
    Public ToolTip1 As System.Windows.Forms.ToolTip
    Public WithEvents lstGetInfoList As System.Windows.Forms.ListBox
    Public WithEvents Frame3 As System.Windows.Forms.GroupBox
    Public WithEvents cmdCancel As System.Windows.Forms.Button
    Public WithEvents cmdOk As System.Windows.Forms.Button
    Public WithEvents Frame2 As System.Windows.Forms.GroupBox
    Public WithEvents txtCellsize As System.Windows.Forms.TextBox
    Public WithEvents txtCellArea As System.Windows.Forms.TextBox
    Public WithEvents cboZUnit As System.Windows.Forms.ComboBox
    Public WithEvents cboXYUnit As System.Windows.Forms.ComboBox
    Public WithEvents Label7 As System.Windows.Forms.Label
    Public WithEvents lblCellsize As System.Windows.Forms.Label
    Public WithEvents Label5 As System.Windows.Forms.Label
    Public WithEvents Label3 As System.Windows.Forms.Label
    Public WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents Frame1 As System.Windows.Forms.GroupBox

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmMapInfo))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
        Me.Frame3 = New System.Windows.Forms.GroupBox
        Me.lstGetInfoList = New System.Windows.Forms.ListBox
        Me.cmdCancel = New System.Windows.Forms.Button
        Me.cmdOk = New System.Windows.Forms.Button
        Me.Frame1 = New System.Windows.Forms.GroupBox
        Me.Frame2 = New System.Windows.Forms.GroupBox
        Me.txtCellsize = New System.Windows.Forms.TextBox
        Me.txtCellArea = New System.Windows.Forms.TextBox
        Me.cboZUnit = New System.Windows.Forms.ComboBox
        Me.cboXYUnit = New System.Windows.Forms.ComboBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.lblCellsize = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Frame3.SuspendLayout()
        Me.Frame1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Frame3
        '
        Me.Frame3.BackColor = System.Drawing.SystemColors.Control
        Me.Frame3.Controls.Add(Me.lstGetInfoList)
        Me.Frame3.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame3.Location = New System.Drawing.Point(246, 10)
        Me.Frame3.Name = "Frame3"
        Me.Frame3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame3.Size = New System.Drawing.Size(449, 287)
        Me.Frame3.TabIndex = 9
        Me.Frame3.TabStop = False
        Me.Frame3.Text = "Spatial Reference"
        '
        'lstGetInfoList
        '
        Me.lstGetInfoList.ItemHeight = 16
        Me.lstGetInfoList.Location = New System.Drawing.Point(11, 31)
        Me.lstGetInfoList.Name = "lstGetInfoList"
        Me.lstGetInfoList.Size = New System.Drawing.Size(429, 228)
        Me.lstGetInfoList.TabIndex = 15
        '
        'cmdCancel
        '
        Me.cmdCancel.BackColor = System.Drawing.SystemColors.Control
        Me.cmdCancel.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdCancel.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCancel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdCancel.Location = New System.Drawing.Point(605, 305)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdCancel.Size = New System.Drawing.Size(87, 31)
        Me.cmdCancel.TabIndex = 7
        Me.cmdCancel.Text = "Cancel"
        '
        'cmdOk
        '
        Me.cmdOk.BackColor = System.Drawing.SystemColors.Control
        Me.cmdOk.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdOk.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdOk.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdOk.Location = New System.Drawing.Point(512, 305)
        Me.cmdOk.Name = "cmdOk"
        Me.cmdOk.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdOk.Size = New System.Drawing.Size(88, 31)
        Me.cmdOk.TabIndex = 6
        Me.cmdOk.Text = "OK"
        '
        'Frame1
        '
        Me.Frame1.BackColor = System.Drawing.SystemColors.Control
        Me.Frame1.Controls.Add(Me.Frame2)
        Me.Frame1.Controls.Add(Me.txtCellsize)
        Me.Frame1.Controls.Add(Me.txtCellArea)
        Me.Frame1.Controls.Add(Me.cboZUnit)
        Me.Frame1.Controls.Add(Me.cboXYUnit)
        Me.Frame1.Controls.Add(Me.Label7)
        Me.Frame1.Controls.Add(Me.lblCellsize)
        Me.Frame1.Controls.Add(Me.Label5)
        Me.Frame1.Controls.Add(Me.Label3)
        Me.Frame1.Controls.Add(Me.Label2)
        Me.Frame1.Controls.Add(Me.Label1)
        Me.Frame1.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame1.Location = New System.Drawing.Point(10, 10)
        Me.Frame1.Name = "Frame1"
        Me.Frame1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame1.Size = New System.Drawing.Size(226, 326)
        Me.Frame1.TabIndex = 0
        Me.Frame1.TabStop = False
        Me.Frame1.Text = "Units"
        '
        'Frame2
        '
        Me.Frame2.BackColor = System.Drawing.SystemColors.Control
        Me.Frame2.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame2.Location = New System.Drawing.Point(10, 148)
        Me.Frame2.Name = "Frame2"
        Me.Frame2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame2.Size = New System.Drawing.Size(196, 11)
        Me.Frame2.TabIndex = 14
        Me.Frame2.TabStop = False
        '
        'txtCellsize
        '
        Me.txtCellsize.AcceptsReturn = True
        Me.txtCellsize.AutoSize = False
        Me.txtCellsize.BackColor = System.Drawing.SystemColors.Window
        Me.txtCellsize.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtCellsize.Enabled = False
        Me.txtCellsize.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCellsize.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtCellsize.Location = New System.Drawing.Point(10, 187)
        Me.txtCellsize.MaxLength = 0
        Me.txtCellsize.Name = "txtCellsize"
        Me.txtCellsize.ReadOnly = True
        Me.txtCellsize.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtCellsize.Size = New System.Drawing.Size(163, 23)
        Me.txtCellsize.TabIndex = 12
        Me.txtCellsize.Text = "undefined"
        Me.txtCellsize.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtCellArea
        '
        Me.txtCellArea.AcceptsReturn = True
        Me.txtCellArea.AutoSize = False
        Me.txtCellArea.BackColor = System.Drawing.SystemColors.Window
        Me.txtCellArea.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtCellArea.Enabled = False
        Me.txtCellArea.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCellArea.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtCellArea.Location = New System.Drawing.Point(10, 246)
        Me.txtCellArea.MaxLength = 0
        Me.txtCellArea.Name = "txtCellArea"
        Me.txtCellArea.ReadOnly = True
        Me.txtCellArea.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtCellArea.Size = New System.Drawing.Size(163, 24)
        Me.txtCellArea.TabIndex = 11
        Me.txtCellArea.Text = "undefined"
        Me.txtCellArea.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'cboZUnit
        '
        Me.cboZUnit.BackColor = System.Drawing.SystemColors.Window
        Me.cboZUnit.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboZUnit.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboZUnit.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboZUnit.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboZUnit.Items.AddRange(New Object() {"meter", "feet", "centimeter", "inches", "yards"})
        Me.cboZUnit.Location = New System.Drawing.Point(10, 108)
        Me.cboZUnit.Name = "cboZUnit"
        Me.cboZUnit.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cboZUnit.Size = New System.Drawing.Size(176, 24)
        Me.cboZUnit.TabIndex = 4
        '
        'cboXYUnit
        '
        Me.cboXYUnit.BackColor = System.Drawing.SystemColors.Window
        Me.cboXYUnit.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboXYUnit.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboXYUnit.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboXYUnit.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboXYUnit.Items.AddRange(New Object() {"meter", "feet", "yard", "kilometer", "mile"})
        Me.cboXYUnit.Location = New System.Drawing.Point(10, 49)
        Me.cboXYUnit.Name = "cboXYUnit"
        Me.cboXYUnit.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cboXYUnit.Size = New System.Drawing.Size(176, 24)
        Me.cboXYUnit.TabIndex = 3
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.SystemColors.Control
        Me.Label7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label7.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7.Location = New System.Drawing.Point(173, 188)
        Me.Label7.Name = "Label7"
        Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label7.Size = New System.Drawing.Size(29, 22)
        Me.Label7.TabIndex = 13
        Me.Label7.Text = "[m]"
        '
        'lblCellsize
        '
        Me.lblCellsize.BackColor = System.Drawing.SystemColors.Control
        Me.lblCellsize.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblCellsize.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCellsize.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblCellsize.Location = New System.Drawing.Point(10, 167)
        Me.lblCellsize.Name = "lblCellsize"
        Me.lblCellsize.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblCellsize.Size = New System.Drawing.Size(67, 21)
        Me.lblCellsize.TabIndex = 10
        Me.lblCellsize.Text = "Cell Size:"
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.SystemColors.Control
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label5.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.Location = New System.Drawing.Point(173, 247)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label5.Size = New System.Drawing.Size(30, 23)
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "[ha]"
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.SystemColors.Control
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.Location = New System.Drawing.Point(10, 226)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(68, 21)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "Cell Area: "
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.SystemColors.Control
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(10, 89)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(58, 21)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Z Unit:"
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.SystemColors.Control
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(10, 30)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(68, 20)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "X-Y Unit:"
        '
        'frmMapInfo
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(6, 16)
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(708, 343)
        Me.Controls.Add(Me.Frame3)
        Me.Controls.Add(Me.cmdCancel)
        Me.Controls.Add(Me.cmdOk)
        Me.Controls.Add(Me.Frame1)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(364, 356)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmMapInfo"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "DEM Properties"
        Me.Frame3.ResumeLayout(False)
        Me.Frame1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
#End Region 
End Class
