<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmApexDef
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

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmApexDef))
        Me.optDom2 = New System.Windows.Forms.RadioButton()
        Me.optDominant = New System.Windows.Forms.RadioButton()
        Me.optUser = New System.Windows.Forms.RadioButton()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.grpUserDef = New System.Windows.Forms.GroupBox()
        Me.txtSlp = New System.Windows.Forms.TextBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.txtSoil = New System.Windows.Forms.TextBox()
        Me.lstSlope = New System.Windows.Forms.ListBox()
        Me.txtLu = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lstSoils = New System.Windows.Forms.ListBox()
        Me.cmdUpdate = New System.Windows.Forms.Button()
        Me.cboSub = New System.Windows.Forms.ComboBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.lstLandUse = New System.Windows.Forms.ListBox()
        Me.Subbasin = New System.Windows.Forms.Label()
        Me.cmdCancel = New System.Windows.Forms.Button()
        Me.cmdOk = New System.Windows.Forms.Button()
        Me.ContextMenu1 = New System.Windows.Forms.ContextMenu()
        Me.GroupBox1.SuspendLayout()
        Me.grpUserDef.SuspendLayout()
        Me.SuspendLayout()
        '
        'optDom2
        '
        Me.optDom2.AutoSize = True
        Me.optDom2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optDom2.Location = New System.Drawing.Point(6, 40)
        Me.optDom2.Name = "optDom2"
        Me.optDom2.Size = New System.Drawing.Size(234, 17)
        Me.optDom2.TabIndex = 0
        Me.optDom2.TabStop = True
        Me.optDom2.Text = "Dominant Land Use/Soil/Slope Combination"
        Me.optDom2.UseVisualStyleBackColor = True
        '
        'optDominant
        '
        Me.optDominant.AutoSize = True
        Me.optDominant.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optDominant.Location = New System.Drawing.Point(6, 22)
        Me.optDominant.Name = "optDominant"
        Me.optDominant.Size = New System.Drawing.Size(271, 17)
        Me.optDominant.TabIndex = 1
        Me.optDominant.TabStop = True
        Me.optDominant.Text = "Dominant Land Use, Dominant Soil, Dominant Slope"
        Me.optDominant.UseVisualStyleBackColor = True
        '
        'optUser
        '
        Me.optUser.AutoSize = True
        Me.optUser.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optUser.Location = New System.Drawing.Point(6, 59)
        Me.optUser.Name = "optUser"
        Me.optUser.Size = New System.Drawing.Size(87, 17)
        Me.optUser.TabIndex = 2
        Me.optUser.TabStop = True
        Me.optUser.Text = "User Defined"
        Me.optUser.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.optDom2)
        Me.GroupBox1.Controls.Add(Me.optUser)
        Me.GroupBox1.Controls.Add(Me.optDominant)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(367, 86)
        Me.GroupBox1.TabIndex = 3
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Subarea Definition Options"
        '
        'grpUserDef
        '
        Me.grpUserDef.Controls.Add(Me.txtSlp)
        Me.grpUserDef.Controls.Add(Me.Label26)
        Me.grpUserDef.Controls.Add(Me.txtSoil)
        Me.grpUserDef.Controls.Add(Me.lstSlope)
        Me.grpUserDef.Controls.Add(Me.txtLu)
        Me.grpUserDef.Controls.Add(Me.Label3)
        Me.grpUserDef.Controls.Add(Me.Label2)
        Me.grpUserDef.Controls.Add(Me.Label9)
        Me.grpUserDef.Controls.Add(Me.Label1)
        Me.grpUserDef.Controls.Add(Me.lstSoils)
        Me.grpUserDef.Controls.Add(Me.cmdUpdate)
        Me.grpUserDef.Controls.Add(Me.cboSub)
        Me.grpUserDef.Controls.Add(Me.Label8)
        Me.grpUserDef.Controls.Add(Me.lstLandUse)
        Me.grpUserDef.Controls.Add(Me.Subbasin)
        Me.grpUserDef.Enabled = False
        Me.grpUserDef.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpUserDef.Location = New System.Drawing.Point(14, 112)
        Me.grpUserDef.Name = "grpUserDef"
        Me.grpUserDef.Size = New System.Drawing.Size(365, 272)
        Me.grpUserDef.TabIndex = 4
        Me.grpUserDef.TabStop = False
        Me.grpUserDef.Text = "User-Defined Subarea"
        '
        'txtSlp
        '
        Me.txtSlp.Location = New System.Drawing.Point(248, 74)
        Me.txtSlp.Name = "txtSlp"
        Me.txtSlp.ReadOnly = True
        Me.txtSlp.Size = New System.Drawing.Size(103, 20)
        Me.txtSlp.TabIndex = 43
        '
        'Label26
        '
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(245, 112)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(85, 13)
        Me.Label26.TabIndex = 31
        Me.Label26.Text = "GIS Slope Data"
        '
        'txtSoil
        '
        Me.txtSoil.Location = New System.Drawing.Point(125, 74)
        Me.txtSoil.Name = "txtSoil"
        Me.txtSoil.ReadOnly = True
        Me.txtSoil.Size = New System.Drawing.Size(103, 20)
        Me.txtSoil.TabIndex = 42
        '
        'lstSlope
        '
        Me.lstSlope.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstSlope.Location = New System.Drawing.Point(248, 129)
        Me.lstSlope.Name = "lstSlope"
        Me.lstSlope.SelectionMode = System.Windows.Forms.SelectionMode.MultiExtended
        Me.lstSlope.Size = New System.Drawing.Size(103, 95)
        Me.lstSlope.TabIndex = 30
        '
        'txtLu
        '
        Me.txtLu.Location = New System.Drawing.Point(9, 74)
        Me.txtLu.Name = "txtLu"
        Me.txtLu.ReadOnly = True
        Me.txtLu.Size = New System.Drawing.Size(103, 20)
        Me.txtLu.TabIndex = 41
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(245, 59)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(72, 16)
        Me.Label3.TabIndex = 40
        Me.Label3.Text = "Slope"
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(122, 59)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(72, 15)
        Me.Label2.TabIndex = 39
        Me.Label2.Text = "Soils"
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(125, 113)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(87, 12)
        Me.Label9.TabIndex = 29
        Me.Label9.Text = "GIS Soils Data"
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(6, 59)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(72, 12)
        Me.Label1.TabIndex = 38
        Me.Label1.Text = "Land Use"
        '
        'lstSoils
        '
        Me.lstSoils.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstSoils.Location = New System.Drawing.Point(125, 129)
        Me.lstSoils.Name = "lstSoils"
        Me.lstSoils.SelectionMode = System.Windows.Forms.SelectionMode.MultiExtended
        Me.lstSoils.Size = New System.Drawing.Size(103, 95)
        Me.lstSoils.TabIndex = 27
        '
        'cmdUpdate
        '
        Me.cmdUpdate.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdUpdate.Location = New System.Drawing.Point(240, 230)
        Me.cmdUpdate.Name = "cmdUpdate"
        Me.cmdUpdate.Size = New System.Drawing.Size(111, 33)
        Me.cmdUpdate.TabIndex = 37
        Me.cmdUpdate.Text = "Update Subarea"
        '
        'cboSub
        '
        Me.cboSub.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboSub.Items.AddRange(New Object() {"1", "2"})
        Me.cboSub.Location = New System.Drawing.Point(9, 34)
        Me.cboSub.Name = "cboSub"
        Me.cboSub.Size = New System.Drawing.Size(104, 21)
        Me.cboSub.TabIndex = 2
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(6, 112)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(106, 14)
        Me.Label8.TabIndex = 28
        Me.Label8.Text = "GIS Land Use Data"
        '
        'lstLandUse
        '
        Me.lstLandUse.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstLandUse.Location = New System.Drawing.Point(8, 129)
        Me.lstLandUse.Name = "lstLandUse"
        Me.lstLandUse.SelectionMode = System.Windows.Forms.SelectionMode.MultiExtended
        Me.lstLandUse.Size = New System.Drawing.Size(104, 95)
        Me.lstLandUse.TabIndex = 26
        '
        'Subbasin
        '
        Me.Subbasin.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Subbasin.Location = New System.Drawing.Point(6, 16)
        Me.Subbasin.Name = "Subbasin"
        Me.Subbasin.Size = New System.Drawing.Size(88, 16)
        Me.Subbasin.TabIndex = 3
        Me.Subbasin.Text = "Subarea"
        '
        'cmdCancel
        '
        Me.cmdCancel.Location = New System.Drawing.Point(229, 390)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(72, 32)
        Me.cmdCancel.TabIndex = 37
        Me.cmdCancel.Text = "Exit"
        '
        'cmdOk
        '
        Me.cmdOk.Location = New System.Drawing.Point(307, 390)
        Me.cmdOk.Name = "cmdOk"
        Me.cmdOk.Size = New System.Drawing.Size(72, 32)
        Me.cmdOk.TabIndex = 36
        Me.cmdOk.Text = "OK"
        '
        'frmApexDef
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(394, 432)
        Me.Controls.Add(Me.cmdCancel)
        Me.Controls.Add(Me.cmdOk)
        Me.Controls.Add(Me.grpUserDef)
        Me.Controls.Add(Me.GroupBox1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmApexDef"
        Me.Text = "APEX Subarea Definition"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.grpUserDef.ResumeLayout(False)
        Me.grpUserDef.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents optDom2 As System.Windows.Forms.RadioButton
    Friend WithEvents optDominant As System.Windows.Forms.RadioButton
    Friend WithEvents optUser As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents grpUserDef As System.Windows.Forms.GroupBox
    Friend WithEvents cboSub As System.Windows.Forms.ComboBox
    Friend WithEvents Subbasin As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents lstSlope As System.Windows.Forms.ListBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents lstLandUse As System.Windows.Forms.ListBox
    Friend WithEvents lstSoils As System.Windows.Forms.ListBox
    Friend WithEvents cmdCancel As System.Windows.Forms.Button
    Friend WithEvents cmdOk As System.Windows.Forms.Button
    Friend WithEvents cmdUpdate As System.Windows.Forms.Button
    Friend WithEvents ContextMenu1 As System.Windows.Forms.ContextMenu
    Friend WithEvents txtLu As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtSlp As System.Windows.Forms.TextBox
    Friend WithEvents txtSoil As System.Windows.Forms.TextBox
End Class
