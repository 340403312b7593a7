<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmWeather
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmWeather))
        Me.grpWGen = New System.Windows.Forms.GroupBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.RadioButton5 = New System.Windows.Forms.RadioButton()
        Me.RadioButton6 = New System.Windows.Forms.RadioButton()
        Me.optWndCust = New System.Windows.Forms.RadioButton()
        Me.optWndUS = New System.Windows.Forms.RadioButton()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.RadioButton3 = New System.Windows.Forms.RadioButton()
        Me.RadioButton4 = New System.Windows.Forms.RadioButton()
        Me.optWpmCust = New System.Windows.Forms.RadioButton()
        Me.optWpmUS = New System.Windows.Forms.RadioButton()
        Me.grpObsData = New System.Windows.Forms.GroupBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.chkPcp = New System.Windows.Forms.CheckBox()
        Me.chkTmp = New System.Windows.Forms.CheckBox()
        Me.chkSlr = New System.Windows.Forms.CheckBox()
        Me.chkRh = New System.Windows.Forms.CheckBox()
        Me.chkWnd = New System.Windows.Forms.CheckBox()
        Me.cmdObs = New System.Windows.Forms.Button()
        Me.txtObs = New System.Windows.Forms.TextBox()
        Me.cmdOK = New System.Windows.Forms.Button()
        Me.cmdCancel = New System.Windows.Forms.Button()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.grpWGen.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.grpObsData.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'grpWGen
        '
        Me.grpWGen.Controls.Add(Me.GroupBox3)
        Me.grpWGen.Controls.Add(Me.GroupBox1)
        Me.grpWGen.Location = New System.Drawing.Point(12, 12)
        Me.grpWGen.Name = "grpWGen"
        Me.grpWGen.Size = New System.Drawing.Size(421, 105)
        Me.grpWGen.TabIndex = 0
        Me.grpWGen.TabStop = False
        Me.grpWGen.Text = "Weather Generator Data"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.GroupBox4)
        Me.GroupBox3.Controls.Add(Me.optWndCust)
        Me.GroupBox3.Controls.Add(Me.optWndUS)
        Me.GroupBox3.Location = New System.Drawing.Point(210, 19)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(182, 74)
        Me.GroupBox3.TabIndex = 3
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Monthly Wind Statistics"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.RadioButton5)
        Me.GroupBox4.Controls.Add(Me.RadioButton6)
        Me.GroupBox4.Location = New System.Drawing.Point(188, 0)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(182, 132)
        Me.GroupBox4.TabIndex = 3
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Weather Statistics"
        '
        'RadioButton5
        '
        Me.RadioButton5.AutoSize = True
        Me.RadioButton5.Location = New System.Drawing.Point(4, 80)
        Me.RadioButton5.Name = "RadioButton5"
        Me.RadioButton5.Size = New System.Drawing.Size(109, 17)
        Me.RadioButton5.TabIndex = 1
        Me.RadioButton5.TabStop = True
        Me.RadioButton5.Text = "Custom Database"
        Me.RadioButton5.UseVisualStyleBackColor = True
        '
        'RadioButton6
        '
        Me.RadioButton6.AutoSize = True
        Me.RadioButton6.Location = New System.Drawing.Point(4, 57)
        Me.RadioButton6.Name = "RadioButton6"
        Me.RadioButton6.Size = New System.Drawing.Size(89, 17)
        Me.RadioButton6.TabIndex = 0
        Me.RadioButton6.TabStop = True
        Me.RadioButton6.Text = "US Database"
        Me.RadioButton6.UseVisualStyleBackColor = True
        '
        'optWndCust
        '
        Me.optWndCust.AutoSize = True
        Me.optWndCust.Location = New System.Drawing.Point(6, 42)
        Me.optWndCust.Name = "optWndCust"
        Me.optWndCust.Size = New System.Drawing.Size(109, 17)
        Me.optWndCust.TabIndex = 1
        Me.optWndCust.Text = "Custom Database"
        Me.optWndCust.UseVisualStyleBackColor = True
        '
        'optWndUS
        '
        Me.optWndUS.AutoSize = True
        Me.optWndUS.Checked = True
        Me.optWndUS.Location = New System.Drawing.Point(6, 19)
        Me.optWndUS.Name = "optWndUS"
        Me.optWndUS.Size = New System.Drawing.Size(89, 17)
        Me.optWndUS.TabIndex = 0
        Me.optWndUS.TabStop = True
        Me.optWndUS.Text = "US Database"
        Me.optWndUS.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.GroupBox2)
        Me.GroupBox1.Controls.Add(Me.optWpmCust)
        Me.GroupBox1.Controls.Add(Me.optWpmUS)
        Me.GroupBox1.Location = New System.Drawing.Point(16, 19)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(182, 74)
        Me.GroupBox1.TabIndex = 2
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Monthly Weather Statistics"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.RadioButton3)
        Me.GroupBox2.Controls.Add(Me.RadioButton4)
        Me.GroupBox2.Location = New System.Drawing.Point(188, 0)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(182, 132)
        Me.GroupBox2.TabIndex = 3
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Weather Statistics"
        '
        'RadioButton3
        '
        Me.RadioButton3.AutoSize = True
        Me.RadioButton3.Location = New System.Drawing.Point(4, 80)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(109, 17)
        Me.RadioButton3.TabIndex = 1
        Me.RadioButton3.TabStop = True
        Me.RadioButton3.Text = "Custom Database"
        Me.RadioButton3.UseVisualStyleBackColor = True
        '
        'RadioButton4
        '
        Me.RadioButton4.AutoSize = True
        Me.RadioButton4.Location = New System.Drawing.Point(4, 57)
        Me.RadioButton4.Name = "RadioButton4"
        Me.RadioButton4.Size = New System.Drawing.Size(89, 17)
        Me.RadioButton4.TabIndex = 0
        Me.RadioButton4.TabStop = True
        Me.RadioButton4.Text = "US Database"
        Me.RadioButton4.UseVisualStyleBackColor = True
        '
        'optWpmCust
        '
        Me.optWpmCust.AutoSize = True
        Me.optWpmCust.Location = New System.Drawing.Point(6, 42)
        Me.optWpmCust.Name = "optWpmCust"
        Me.optWpmCust.Size = New System.Drawing.Size(109, 17)
        Me.optWpmCust.TabIndex = 1
        Me.optWpmCust.Text = "Custom Database"
        Me.optWpmCust.UseVisualStyleBackColor = True
        '
        'optWpmUS
        '
        Me.optWpmUS.AutoSize = True
        Me.optWpmUS.Checked = True
        Me.optWpmUS.Location = New System.Drawing.Point(6, 19)
        Me.optWpmUS.Name = "optWpmUS"
        Me.optWpmUS.Size = New System.Drawing.Size(89, 17)
        Me.optWpmUS.TabIndex = 0
        Me.optWpmUS.TabStop = True
        Me.optWpmUS.Text = "US Database"
        Me.optWpmUS.UseVisualStyleBackColor = True
        '
        'grpObsData
        '
        Me.grpObsData.Controls.Add(Me.Label2)
        Me.grpObsData.Controls.Add(Me.GroupBox5)
        Me.grpObsData.Controls.Add(Me.cmdObs)
        Me.grpObsData.Controls.Add(Me.txtObs)
        Me.grpObsData.Location = New System.Drawing.Point(12, 123)
        Me.grpObsData.Name = "grpObsData"
        Me.grpObsData.Size = New System.Drawing.Size(421, 164)
        Me.grpObsData.TabIndex = 1
        Me.grpObsData.TabStop = False
        Me.grpObsData.Text = "Observed Weather Data"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(8, 129)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(88, 16)
        Me.Label2.TabIndex = 16
        Me.Label2.Text = "Locations Table:"
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.chkPcp)
        Me.GroupBox5.Controls.Add(Me.chkTmp)
        Me.GroupBox5.Controls.Add(Me.chkSlr)
        Me.GroupBox5.Controls.Add(Me.chkRh)
        Me.GroupBox5.Controls.Add(Me.chkWnd)
        Me.GroupBox5.Location = New System.Drawing.Point(11, 24)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(380, 91)
        Me.GroupBox5.TabIndex = 15
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Choose Observed Inputs"
        '
        'chkPcp
        '
        Me.chkPcp.AutoSize = True
        Me.chkPcp.Location = New System.Drawing.Point(11, 19)
        Me.chkPcp.Name = "chkPcp"
        Me.chkPcp.Size = New System.Drawing.Size(133, 17)
        Me.chkPcp.TabIndex = 0
        Me.chkPcp.Text = "Observed Precipitation"
        Me.chkPcp.UseVisualStyleBackColor = True
        '
        'chkTmp
        '
        Me.chkTmp.AutoSize = True
        Me.chkTmp.Location = New System.Drawing.Point(11, 42)
        Me.chkTmp.Name = "chkTmp"
        Me.chkTmp.Size = New System.Drawing.Size(135, 17)
        Me.chkTmp.TabIndex = 1
        Me.chkTmp.Text = "Observed Temperature"
        Me.chkTmp.UseVisualStyleBackColor = True
        '
        'chkSlr
        '
        Me.chkSlr.AutoSize = True
        Me.chkSlr.Location = New System.Drawing.Point(205, 42)
        Me.chkSlr.Name = "chkSlr"
        Me.chkSlr.Size = New System.Drawing.Size(147, 17)
        Me.chkSlr.TabIndex = 4
        Me.chkSlr.Text = "Observed Solar Radiation"
        Me.chkSlr.UseVisualStyleBackColor = True
        '
        'chkRh
        '
        Me.chkRh.AutoSize = True
        Me.chkRh.Location = New System.Drawing.Point(11, 65)
        Me.chkRh.Name = "chkRh"
        Me.chkRh.Size = New System.Drawing.Size(157, 17)
        Me.chkRh.TabIndex = 2
        Me.chkRh.Text = "Observed Relative Humidity"
        Me.chkRh.UseVisualStyleBackColor = True
        '
        'chkWnd
        '
        Me.chkWnd.AutoSize = True
        Me.chkWnd.Location = New System.Drawing.Point(205, 19)
        Me.chkWnd.Name = "chkWnd"
        Me.chkWnd.Size = New System.Drawing.Size(134, 17)
        Me.chkWnd.TabIndex = 3
        Me.chkWnd.Text = "Observed Wind Speed"
        Me.chkWnd.UseVisualStyleBackColor = True
        '
        'cmdObs
        '
        Me.cmdObs.Enabled = False
        Me.cmdObs.Image = CType(resources.GetObject("cmdObs.Image"), System.Drawing.Image)
        Me.cmdObs.Location = New System.Drawing.Point(359, 122)
        Me.cmdObs.Name = "cmdObs"
        Me.cmdObs.Size = New System.Drawing.Size(24, 24)
        Me.cmdObs.TabIndex = 14
        '
        'txtObs
        '
        Me.txtObs.Enabled = False
        Me.txtObs.Location = New System.Drawing.Point(102, 126)
        Me.txtObs.Name = "txtObs"
        Me.txtObs.Size = New System.Drawing.Size(248, 20)
        Me.txtObs.TabIndex = 13
        '
        'cmdOK
        '
        Me.cmdOK.Location = New System.Drawing.Point(356, 293)
        Me.cmdOK.Name = "cmdOK"
        Me.cmdOK.Size = New System.Drawing.Size(77, 43)
        Me.cmdOK.TabIndex = 2
        Me.cmdOK.Text = "OK"
        Me.cmdOK.UseVisualStyleBackColor = True
        '
        'cmdCancel
        '
        Me.cmdCancel.Location = New System.Drawing.Point(273, 293)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(77, 43)
        Me.cmdCancel.TabIndex = 3
        Me.cmdCancel.Text = "Exit"
        Me.cmdCancel.UseVisualStyleBackColor = True
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 347)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(442, 22)
        Me.StatusStrip1.TabIndex = 4
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(45, 17)
        Me.ToolStripStatusLabel1.Text = "Status: "
        '
        'frmWeather
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(442, 369)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.cmdCancel)
        Me.Controls.Add(Me.cmdOK)
        Me.Controls.Add(Me.grpObsData)
        Me.Controls.Add(Me.grpWGen)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmWeather"
        Me.Text = "Define Weather Inputs"
        Me.grpWGen.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.grpObsData.ResumeLayout(False)
        Me.grpObsData.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents grpWGen As System.Windows.Forms.GroupBox
    Friend WithEvents grpObsData As System.Windows.Forms.GroupBox
    Friend WithEvents cmdOK As System.Windows.Forms.Button
    Friend WithEvents cmdCancel As System.Windows.Forms.Button
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton5 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton6 As System.Windows.Forms.RadioButton
    Friend WithEvents optWndCust As System.Windows.Forms.RadioButton
    Friend WithEvents optWndUS As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton3 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton4 As System.Windows.Forms.RadioButton
    Friend WithEvents optWpmCust As System.Windows.Forms.RadioButton
    Friend WithEvents optWpmUS As System.Windows.Forms.RadioButton
    Friend WithEvents chkWnd As System.Windows.Forms.CheckBox
    Friend WithEvents chkRh As System.Windows.Forms.CheckBox
    Friend WithEvents chkTmp As System.Windows.Forms.CheckBox
    Friend WithEvents chkPcp As System.Windows.Forms.CheckBox
    Friend WithEvents chkSlr As System.Windows.Forms.CheckBox
    Friend WithEvents cmdObs As System.Windows.Forms.Button
    Friend WithEvents txtObs As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
End Class
