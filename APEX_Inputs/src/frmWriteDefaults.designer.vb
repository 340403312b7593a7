<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmWriteDefaults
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmWriteDefaults))
        Me.cmdCancel = New System.Windows.Forms.Button
        Me.cmdOK = New System.Windows.Forms.Button
        Me.cmdSelAll = New System.Windows.Forms.Button
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel
        Me.chkCont = New System.Windows.Forms.CheckBox
        Me.chkSite = New System.Windows.Forms.CheckBox
        Me.chkSoil = New System.Windows.Forms.CheckBox
        Me.chkSub = New System.Windows.Forms.CheckBox
        Me.chkOps = New System.Windows.Forms.CheckBox
        Me.chkHerd = New System.Windows.Forms.CheckBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.chkParam = New System.Windows.Forms.CheckBox
        Me.chkPrnt = New System.Windows.Forms.CheckBox
        Me.StatusStrip1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'cmdCancel
        '
        Me.cmdCancel.Location = New System.Drawing.Point(170, 169)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(75, 28)
        Me.cmdCancel.TabIndex = 2
        Me.cmdCancel.Text = "Exit"
        Me.cmdCancel.UseVisualStyleBackColor = True
        '
        'cmdOK
        '
        Me.cmdOK.Location = New System.Drawing.Point(170, 135)
        Me.cmdOK.Name = "cmdOK"
        Me.cmdOK.Size = New System.Drawing.Size(75, 28)
        Me.cmdOK.TabIndex = 3
        Me.cmdOK.Text = "OK"
        Me.cmdOK.UseVisualStyleBackColor = True
        '
        'cmdSelAll
        '
        Me.cmdSelAll.Location = New System.Drawing.Point(170, 102)
        Me.cmdSelAll.Name = "cmdSelAll"
        Me.cmdSelAll.Size = New System.Drawing.Size(75, 28)
        Me.cmdSelAll.TabIndex = 4
        Me.cmdSelAll.Text = "Select All"
        Me.cmdSelAll.UseVisualStyleBackColor = True
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 206)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(254, 22)
        Me.StatusStrip1.TabIndex = 5
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(45, 17)
        Me.ToolStripStatusLabel1.Text = "Status: "
        '
        'chkCont
        '
        Me.chkCont.AutoSize = True
        Me.chkCont.Location = New System.Drawing.Point(15, 21)
        Me.chkCont.Name = "chkCont"
        Me.chkCont.Size = New System.Drawing.Size(84, 17)
        Me.chkCont.TabIndex = 6
        Me.chkCont.Text = "APEXCONT"
        Me.chkCont.UseVisualStyleBackColor = True
        '
        'chkSite
        '
        Me.chkSite.AutoSize = True
        Me.chkSite.Enabled = False
        Me.chkSite.Location = New System.Drawing.Point(15, 40)
        Me.chkSite.Name = "chkSite"
        Me.chkSite.Size = New System.Drawing.Size(74, 17)
        Me.chkSite.TabIndex = 7
        Me.chkSite.Text = "SITECOM"
        Me.chkSite.UseVisualStyleBackColor = True
        '
        'chkSoil
        '
        Me.chkSoil.AutoSize = True
        Me.chkSoil.Enabled = False
        Me.chkSoil.Location = New System.Drawing.Point(15, 59)
        Me.chkSoil.Name = "chkSoil"
        Me.chkSoil.Size = New System.Drawing.Size(74, 17)
        Me.chkSoil.TabIndex = 8
        Me.chkSoil.Text = "SOILCOM"
        Me.chkSoil.UseVisualStyleBackColor = True
        '
        'chkSub
        '
        Me.chkSub.AutoSize = True
        Me.chkSub.Enabled = False
        Me.chkSub.Location = New System.Drawing.Point(15, 78)
        Me.chkSub.Name = "chkSub"
        Me.chkSub.Size = New System.Drawing.Size(79, 17)
        Me.chkSub.TabIndex = 9
        Me.chkSub.Text = "SUBACOM"
        Me.chkSub.UseVisualStyleBackColor = True
        '
        'chkOps
        '
        Me.chkOps.AutoSize = True
        Me.chkOps.Enabled = False
        Me.chkOps.Location = New System.Drawing.Point(15, 97)
        Me.chkOps.Name = "chkOps"
        Me.chkOps.Size = New System.Drawing.Size(79, 17)
        Me.chkOps.TabIndex = 10
        Me.chkOps.Text = "OPSCCOM"
        Me.chkOps.UseVisualStyleBackColor = True
        '
        'chkHerd
        '
        Me.chkHerd.AutoSize = True
        Me.chkHerd.Enabled = False
        Me.chkHerd.Location = New System.Drawing.Point(15, 116)
        Me.chkHerd.Name = "chkHerd"
        Me.chkHerd.Size = New System.Drawing.Size(85, 17)
        Me.chkHerd.TabIndex = 11
        Me.chkHerd.Text = "APEXHERD"
        Me.chkHerd.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.chkParam)
        Me.GroupBox1.Controls.Add(Me.chkPrnt)
        Me.GroupBox1.Controls.Add(Me.chkCont)
        Me.GroupBox1.Controls.Add(Me.chkHerd)
        Me.GroupBox1.Controls.Add(Me.chkSite)
        Me.GroupBox1.Controls.Add(Me.chkOps)
        Me.GroupBox1.Controls.Add(Me.chkSoil)
        Me.GroupBox1.Controls.Add(Me.chkSub)
        Me.GroupBox1.Location = New System.Drawing.Point(6, 17)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(158, 180)
        Me.GroupBox1.TabIndex = 12
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Choose Input Files to Write"
        '
        'chkParam
        '
        Me.chkParam.AutoSize = True
        Me.chkParam.Enabled = False
        Me.chkParam.Location = New System.Drawing.Point(15, 153)
        Me.chkParam.Name = "chkParam"
        Me.chkParam.Size = New System.Drawing.Size(92, 17)
        Me.chkParam.TabIndex = 13
        Me.chkParam.Text = "APEXPARAM"
        Me.chkParam.UseVisualStyleBackColor = True
        Me.chkParam.Visible = False
        '
        'chkPrnt
        '
        Me.chkPrnt.AutoSize = True
        Me.chkPrnt.Location = New System.Drawing.Point(15, 134)
        Me.chkPrnt.Name = "chkPrnt"
        Me.chkPrnt.Size = New System.Drawing.Size(84, 17)
        Me.chkPrnt.TabIndex = 12
        Me.chkPrnt.Text = "APEXPRNT"
        Me.chkPrnt.UseVisualStyleBackColor = True
        '
        'frmWriteDefaults
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(254, 228)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.cmdSelAll)
        Me.Controls.Add(Me.cmdOK)
        Me.Controls.Add(Me.cmdCancel)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmWriteDefaults"
        Me.Text = "Write Default Inputs"
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents cmdCancel As System.Windows.Forms.Button
    Friend WithEvents cmdOK As System.Windows.Forms.Button
    Friend WithEvents cmdSelAll As System.Windows.Forms.Button
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents chkCont As System.Windows.Forms.CheckBox
    Friend WithEvents chkSite As System.Windows.Forms.CheckBox
    Friend WithEvents chkSoil As System.Windows.Forms.CheckBox
    Friend WithEvents chkSub As System.Windows.Forms.CheckBox
    Friend WithEvents chkOps As System.Windows.Forms.CheckBox
    Friend WithEvents chkHerd As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents chkPrnt As System.Windows.Forms.CheckBox
    Friend WithEvents chkParam As System.Windows.Forms.CheckBox
End Class
