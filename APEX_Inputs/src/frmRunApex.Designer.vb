<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmRunApex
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmRunApex))
        Me.cmdOK = New System.Windows.Forms.Button()
        Me.cmdCancel = New System.Windows.Forms.Button()
        Me.txtASTN = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.dgRuns = New System.Windows.Forms.DataGridView()
        Me.ASTN = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ISIT = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IWPN = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IWND = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ISUB = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ISOL = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grpRun = New System.Windows.Forms.GroupBox()
        Me.cmdDel = New System.Windows.Forms.Button()
        Me.cmdAdd = New System.Windows.Forms.Button()
        Me.cboISOL = New System.Windows.Forms.ComboBox()
        Me.cboISUB = New System.Windows.Forms.ComboBox()
        Me.cboIWND = New System.Windows.Forms.ComboBox()
        Me.cboIWPN = New System.Windows.Forms.ComboBox()
        Me.cboISIT = New System.Windows.Forms.ComboBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txtDef = New System.Windows.Forms.TextBox()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.rbDebug = New System.Windows.Forms.RadioButton()
        Me.rbRelease = New System.Windows.Forms.RadioButton()
        CType(Me.dgRuns, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpRun.SuspendLayout()
        Me.SuspendLayout()
        '
        'cmdOK
        '
        Me.cmdOK.Location = New System.Drawing.Point(474, 218)
        Me.cmdOK.Name = "cmdOK"
        Me.cmdOK.Size = New System.Drawing.Size(75, 30)
        Me.cmdOK.TabIndex = 0
        Me.cmdOK.Text = "Run APEX"
        Me.cmdOK.UseVisualStyleBackColor = True
        '
        'cmdCancel
        '
        Me.cmdCancel.Location = New System.Drawing.Point(474, 254)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(75, 30)
        Me.cmdCancel.TabIndex = 1
        Me.cmdCancel.Text = "Exit"
        Me.cmdCancel.UseVisualStyleBackColor = True
        '
        'txtASTN
        '
        Me.txtASTN.Location = New System.Drawing.Point(61, 19)
        Me.txtASTN.Name = "txtASTN"
        Me.txtASTN.Size = New System.Drawing.Size(121, 20)
        Me.txtASTN.TabIndex = 2
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 22)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(42, 13)
        Me.Label1.TabIndex = 8
        Me.Label1.Text = "ASTN: "
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 50)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(33, 13)
        Me.Label2.TabIndex = 9
        Me.Label2.Text = "ISIT: "
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(12, 76)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(42, 13)
        Me.Label3.TabIndex = 10
        Me.Label3.Text = "IWPN: "
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(202, 22)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(43, 13)
        Me.Label4.TabIndex = 11
        Me.Label4.Text = "IWND: "
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(202, 50)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(38, 13)
        Me.Label5.TabIndex = 12
        Me.Label5.Text = "ISUB: "
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(202, 76)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(37, 13)
        Me.Label6.TabIndex = 13
        Me.Label6.Text = "ISOL: "
        '
        'dgRuns
        '
        Me.dgRuns.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgRuns.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ASTN, Me.ISIT, Me.IWPN, Me.IWND, Me.ISUB, Me.ISOL})
        Me.dgRuns.Location = New System.Drawing.Point(12, 33)
        Me.dgRuns.Name = "dgRuns"
        Me.dgRuns.ReadOnly = True
        Me.dgRuns.Size = New System.Drawing.Size(537, 141)
        Me.dgRuns.TabIndex = 14
        '
        'ASTN
        '
        Me.ASTN.HeaderText = "ASTN"
        Me.ASTN.Name = "ASTN"
        Me.ASTN.ReadOnly = True
        Me.ASTN.Width = 120
        '
        'ISIT
        '
        Me.ISIT.HeaderText = "ISIT"
        Me.ISIT.Name = "ISIT"
        Me.ISIT.ReadOnly = True
        Me.ISIT.Width = 70
        '
        'IWPN
        '
        Me.IWPN.HeaderText = "IWPN"
        Me.IWPN.Name = "IWPN"
        Me.IWPN.ReadOnly = True
        Me.IWPN.Width = 70
        '
        'IWND
        '
        Me.IWND.HeaderText = "IWND"
        Me.IWND.Name = "IWND"
        Me.IWND.ReadOnly = True
        Me.IWND.Width = 70
        '
        'ISUB
        '
        Me.ISUB.HeaderText = "ISUB"
        Me.ISUB.Name = "ISUB"
        Me.ISUB.ReadOnly = True
        Me.ISUB.Width = 70
        '
        'ISOL
        '
        Me.ISOL.HeaderText = "ISOL"
        Me.ISOL.Name = "ISOL"
        Me.ISOL.ReadOnly = True
        Me.ISOL.Width = 70
        '
        'grpRun
        '
        Me.grpRun.Controls.Add(Me.cmdDel)
        Me.grpRun.Controls.Add(Me.cmdAdd)
        Me.grpRun.Controls.Add(Me.cboISOL)
        Me.grpRun.Controls.Add(Me.cboISUB)
        Me.grpRun.Controls.Add(Me.Label6)
        Me.grpRun.Controls.Add(Me.cboIWND)
        Me.grpRun.Controls.Add(Me.Label5)
        Me.grpRun.Controls.Add(Me.cboIWPN)
        Me.grpRun.Controls.Add(Me.Label4)
        Me.grpRun.Controls.Add(Me.cboISIT)
        Me.grpRun.Controls.Add(Me.Label3)
        Me.grpRun.Controls.Add(Me.txtASTN)
        Me.grpRun.Controls.Add(Me.Label2)
        Me.grpRun.Controls.Add(Me.Label1)
        Me.grpRun.Location = New System.Drawing.Point(12, 180)
        Me.grpRun.Name = "grpRun"
        Me.grpRun.Size = New System.Drawing.Size(456, 104)
        Me.grpRun.TabIndex = 15
        Me.grpRun.TabStop = False
        Me.grpRun.Text = "Define APEX Run"
        '
        'cmdDel
        '
        Me.cmdDel.Location = New System.Drawing.Point(383, 38)
        Me.cmdDel.Name = "cmdDel"
        Me.cmdDel.Size = New System.Drawing.Size(58, 27)
        Me.cmdDel.TabIndex = 18
        Me.cmdDel.Text = "Delete"
        Me.cmdDel.UseVisualStyleBackColor = True
        '
        'cmdAdd
        '
        Me.cmdAdd.Location = New System.Drawing.Point(383, 76)
        Me.cmdAdd.Name = "cmdAdd"
        Me.cmdAdd.Size = New System.Drawing.Size(58, 23)
        Me.cmdAdd.TabIndex = 17
        Me.cmdAdd.Text = "Add"
        Me.cmdAdd.UseVisualStyleBackColor = True
        '
        'cboISOL
        '
        Me.cboISOL.FormattingEnabled = True
        Me.cboISOL.Location = New System.Drawing.Point(245, 76)
        Me.cboISOL.Name = "cboISOL"
        Me.cboISOL.Size = New System.Drawing.Size(121, 21)
        Me.cboISOL.TabIndex = 16
        '
        'cboISUB
        '
        Me.cboISUB.FormattingEnabled = True
        Me.cboISUB.Location = New System.Drawing.Point(245, 48)
        Me.cboISUB.Name = "cboISUB"
        Me.cboISUB.Size = New System.Drawing.Size(121, 21)
        Me.cboISUB.TabIndex = 3
        '
        'cboIWND
        '
        Me.cboIWND.FormattingEnabled = True
        Me.cboIWND.Location = New System.Drawing.Point(245, 18)
        Me.cboIWND.Name = "cboIWND"
        Me.cboIWND.Size = New System.Drawing.Size(121, 21)
        Me.cboIWND.TabIndex = 2
        '
        'cboIWPN
        '
        Me.cboIWPN.FormattingEnabled = True
        Me.cboIWPN.Location = New System.Drawing.Point(61, 73)
        Me.cboIWPN.Name = "cboIWPN"
        Me.cboIWPN.Size = New System.Drawing.Size(121, 21)
        Me.cboIWPN.TabIndex = 1
        '
        'cboISIT
        '
        Me.cboISIT.FormattingEnabled = True
        Me.cboISIT.Location = New System.Drawing.Point(61, 47)
        Me.cboISIT.Name = "cboISIT"
        Me.cboISIT.Size = New System.Drawing.Size(121, 21)
        Me.cboISIT.TabIndex = 0
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(13, 14)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(63, 13)
        Me.Label7.TabIndex = 16
        Me.Label7.Text = "APEX Runs"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(9, 315)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(85, 13)
        Me.Label8.TabIndex = 66
        Me.Label8.Text = "Parameter Detail"
        '
        'txtDef
        '
        Me.txtDef.Location = New System.Drawing.Point(12, 331)
        Me.txtDef.Multiline = True
        Me.txtDef.Name = "txtDef"
        Me.txtDef.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtDef.Size = New System.Drawing.Size(543, 85)
        Me.txtDef.TabIndex = 65
        '
        'rbDebug
        '
        Me.rbDebug.AutoSize = True
        Me.rbDebug.Location = New System.Drawing.Point(12, 290)
        Me.rbDebug.Name = "rbDebug"
        Me.rbDebug.Size = New System.Drawing.Size(167, 17)
        Me.rbDebug.TabIndex = 67
        Me.rbDebug.Text = "Run APEX Debug Executable"
        Me.rbDebug.UseVisualStyleBackColor = True
        '
        'rbRelease
        '
        Me.rbRelease.AutoSize = True
        Me.rbRelease.Checked = True
        Me.rbRelease.Location = New System.Drawing.Point(185, 290)
        Me.rbRelease.Name = "rbRelease"
        Me.rbRelease.Size = New System.Drawing.Size(174, 17)
        Me.rbRelease.TabIndex = 68
        Me.rbRelease.TabStop = True
        Me.rbRelease.Text = "Run APEX Release Executable"
        Me.rbRelease.UseVisualStyleBackColor = True
        '
        'frmRunApex
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(561, 428)
        Me.Controls.Add(Me.rbRelease)
        Me.Controls.Add(Me.rbDebug)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.txtDef)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.grpRun)
        Me.Controls.Add(Me.dgRuns)
        Me.Controls.Add(Me.cmdCancel)
        Me.Controls.Add(Me.cmdOK)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmRunApex"
        Me.Text = "Run APEX Model"
        CType(Me.dgRuns, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpRun.ResumeLayout(False)
        Me.grpRun.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents cmdOK As System.Windows.Forms.Button
    Friend WithEvents cmdCancel As System.Windows.Forms.Button
    Friend WithEvents txtASTN As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents dgRuns As System.Windows.Forms.DataGridView
    Friend WithEvents ASTN As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ISIT As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IWPN As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IWND As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ISUB As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ISOL As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grpRun As System.Windows.Forms.GroupBox
    Friend WithEvents cboISOL As System.Windows.Forms.ComboBox
    Friend WithEvents cboISUB As System.Windows.Forms.ComboBox
    Friend WithEvents cboIWND As System.Windows.Forms.ComboBox
    Friend WithEvents cboIWPN As System.Windows.Forms.ComboBox
    Friend WithEvents cboISIT As System.Windows.Forms.ComboBox
    Friend WithEvents cmdDel As System.Windows.Forms.Button
    Friend WithEvents cmdAdd As System.Windows.Forms.Button
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txtDef As System.Windows.Forms.TextBox
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents rbDebug As System.Windows.Forms.RadioButton
    Friend WithEvents rbRelease As System.Windows.Forms.RadioButton
End Class
