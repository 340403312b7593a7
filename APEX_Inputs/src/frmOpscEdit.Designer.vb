Partial Class frmOpscEdit
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim XCTLabel As System.Windows.Forms.Label
        Dim SLPLabel As System.Windows.Forms.Label
        Dim RCTWLabel As System.Windows.Forms.Label
        Dim RCHDLabel As System.Windows.Forms.Label
        Dim RCHLLabel As System.Windows.Forms.Label
        Dim FFPQLabel As System.Windows.Forms.Label
        Dim UPNLabel As System.Windows.Forms.Label
        Dim SPLGLabel As System.Windows.Forms.Label
        Dim Label3 As System.Windows.Forms.Label
        Dim Label4 As System.Windows.Forms.Label
        Dim Label5 As System.Windows.Forms.Label
        Dim Label6 As System.Windows.Forms.Label
        Dim Label7 As System.Windows.Forms.Label
        Dim Label8 As System.Windows.Forms.Label
        Dim Label9 As System.Windows.Forms.Label
        Dim Label10 As System.Windows.Forms.Label
        Dim Label11 As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Dim Label12 As System.Windows.Forms.Label
        Dim Label13 As System.Windows.Forms.Label
        Dim Label14 As System.Windows.Forms.Label
        Dim Label15 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmOpscEdit))
        Me.lstOPS_ID = New System.Windows.Forms.ListBox()
        Me.dgOps = New System.Windows.Forms.DataGridView()
        Me.Year = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Operation = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Month = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Day = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OPID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cmdEditOp = New System.Windows.Forms.Button()
        Me.cmdDelOp = New System.Windows.Forms.Button()
        Me.cmdDelYear = New System.Windows.Forms.Button()
        Me.cmdAddOp = New System.Windows.Forms.Button()
        Me.cmdAddYear = New System.Windows.Forms.Button()
        Me.cmdAdd = New System.Windows.Forms.Button()
        Me.cmdDelete = New System.Windows.Forms.Button()
        Me.grpOpParams = New System.Windows.Forms.GroupBox()
        Me.lblLUN = New System.Windows.Forms.Label()
        Me.lblJX7 = New System.Windows.Forms.Label()
        Me.lblJX6 = New System.Windows.Forms.Label()
        Me.lblJX5 = New System.Windows.Forms.Label()
        Me.lblJX4 = New System.Windows.Forms.Label()
        Me.lblIAUL = New System.Windows.Forms.Label()
        Me.lblILQF = New System.Windows.Forms.Label()
        Me.lblISPF = New System.Windows.Forms.Label()
        Me.lblIAMF = New System.Windows.Forms.Label()
        Me.lblIAUF = New System.Windows.Forms.Label()
        Me.lblIAUI = New System.Windows.Forms.Label()
        Me.cmdIAUL = New System.Windows.Forms.Button()
        Me.txtIAUL = New System.Windows.Forms.TextBox()
        Me.cmdILQF = New System.Windows.Forms.Button()
        Me.txtILQF = New System.Windows.Forms.TextBox()
        Me.cmdCancelOp = New System.Windows.Forms.Button()
        Me.cmdOkOp = New System.Windows.Forms.Button()
        Me.cmdISPF = New System.Windows.Forms.Button()
        Me.txtISPF = New System.Windows.Forms.TextBox()
        Me.cmdIAMF = New System.Windows.Forms.Button()
        Me.txtIAMF = New System.Windows.Forms.TextBox()
        Me.cmdIAUF = New System.Windows.Forms.Button()
        Me.txtIAUF = New System.Windows.Forms.TextBox()
        Me.txtJX3 = New System.Windows.Forms.TextBox()
        Me.txtJX2 = New System.Windows.Forms.TextBox()
        Me.txtOPV8 = New System.Windows.Forms.TextBox()
        Me.txtJX1 = New System.Windows.Forms.TextBox()
        Me.txtOPV7 = New System.Windows.Forms.TextBox()
        Me.txtOPV6 = New System.Windows.Forms.TextBox()
        Me.txtOPV5 = New System.Windows.Forms.TextBox()
        Me.txtOPV4 = New System.Windows.Forms.TextBox()
        Me.txtOPV3 = New System.Windows.Forms.TextBox()
        Me.txtOPV2 = New System.Windows.Forms.TextBox()
        Me.txtOPV1 = New System.Windows.Forms.TextBox()
        Me.cmdJX7 = New System.Windows.Forms.Button()
        Me.txtJX7 = New System.Windows.Forms.TextBox()
        Me.cmdJX6 = New System.Windows.Forms.Button()
        Me.txtJX6 = New System.Windows.Forms.TextBox()
        Me.cmdJX5 = New System.Windows.Forms.Button()
        Me.txtJX5 = New System.Windows.Forms.TextBox()
        Me.cmdJX4 = New System.Windows.Forms.Button()
        Me.txtJX4 = New System.Windows.Forms.TextBox()
        Me.cmdIAUI = New System.Windows.Forms.Button()
        Me.txtIAUI = New System.Windows.Forms.TextBox()
        Me.cmdLUN = New System.Windows.Forms.Button()
        Me.txtLUN = New System.Windows.Forms.TextBox()
        Me.grpMgtOps = New System.Windows.Forms.GroupBox()
        Me.grpOps = New System.Windows.Forms.GroupBox()
        Me.cmdUpload = New System.Windows.Forms.Button()
        Me.cmdCancelEdits = New System.Windows.Forms.Button()
        Me.cmdSave = New System.Windows.Forms.Button()
        Me.cmdEdit = New System.Windows.Forms.Button()
        Me.txtDef = New System.Windows.Forms.TextBox()
        Me.cmdCancel = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.lblCrop = New System.Windows.Forms.Label()
        Label3 = New System.Windows.Forms.Label()
        Label4 = New System.Windows.Forms.Label()
        Label5 = New System.Windows.Forms.Label()
        Label6 = New System.Windows.Forms.Label()
        Label7 = New System.Windows.Forms.Label()
        Label8 = New System.Windows.Forms.Label()
        RCHDLabel = New System.Windows.Forms.Label()
        RCHLLabel = New System.Windows.Forms.Label()
        FFPQLabel = New System.Windows.Forms.Label()
        UPNLabel = New System.Windows.Forms.Label()
        SPLGLabel = New System.Windows.Forms.Label()
        Label9 = New System.Windows.Forms.Label()
        Label10 = New System.Windows.Forms.Label()
        Label11 = New System.Windows.Forms.Label()
        RCTWLabel = New System.Windows.Forms.Label()
        SLPLabel = New System.Windows.Forms.Label()
        XCTLabel = New System.Windows.Forms.Label()
        Label2 = New System.Windows.Forms.Label()
        Label12 = New System.Windows.Forms.Label()
        Label13 = New System.Windows.Forms.Label()
        Label14 = New System.Windows.Forms.Label()
        Label15 = New System.Windows.Forms.Label()
        CType(Me.dgOps, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpOpParams.SuspendLayout()
        Me.grpMgtOps.SuspendLayout()
        Me.grpOps.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label3
        '
        Label3.AutoSize = True
        Label3.Location = New System.Drawing.Point(8, 57)
        Label3.Name = "Label3"
        Label3.Size = New System.Drawing.Size(32, 13)
        Label3.TabIndex = 127
        Label3.Text = "LUN:"
        '
        'Label4
        '
        Label4.AutoSize = True
        Label4.Location = New System.Drawing.Point(8, 85)
        Label4.Name = "Label4"
        Label4.Size = New System.Drawing.Size(31, 13)
        Label4.TabIndex = 130
        Label4.Text = "IAUI:"
        '
        'Label5
        '
        Label5.AutoSize = True
        Label5.Location = New System.Drawing.Point(294, 28)
        Label5.Name = "Label5"
        Label5.Size = New System.Drawing.Size(28, 13)
        Label5.TabIndex = 133
        Label5.Text = "JX4:"
        '
        'Label6
        '
        Label6.AutoSize = True
        Label6.Location = New System.Drawing.Point(294, 56)
        Label6.Name = "Label6"
        Label6.Size = New System.Drawing.Size(28, 13)
        Label6.TabIndex = 136
        Label6.Text = "JX5:"
        '
        'Label7
        '
        Label7.AutoSize = True
        Label7.Location = New System.Drawing.Point(294, 85)
        Label7.Name = "Label7"
        Label7.Size = New System.Drawing.Size(28, 13)
        Label7.TabIndex = 139
        Label7.Text = "JX6:"
        '
        'Label8
        '
        Label8.AutoSize = True
        Label8.Location = New System.Drawing.Point(294, 114)
        Label8.Name = "Label8"
        Label8.Size = New System.Drawing.Size(28, 13)
        Label8.TabIndex = 150
        Label8.Text = "JX7:"
        '
        'RCHDLabel
        '
        RCHDLabel.AutoSize = True
        RCHDLabel.Location = New System.Drawing.Point(399, 194)
        RCHDLabel.Name = "RCHDLabel"
        RCHDLabel.Size = New System.Drawing.Size(38, 13)
        RCHDLabel.TabIndex = 161
        RCHDLabel.Text = "OPV6:"
        '
        'RCHLLabel
        '
        RCHLLabel.AutoSize = True
        RCHLLabel.Location = New System.Drawing.Point(399, 168)
        RCHLLabel.Name = "RCHLLabel"
        RCHLLabel.Size = New System.Drawing.Size(38, 13)
        RCHLLabel.TabIndex = 159
        RCHLLabel.Text = "OPV5:"
        '
        'FFPQLabel
        '
        FFPQLabel.AutoSize = True
        FFPQLabel.Location = New System.Drawing.Point(399, 141)
        FFPQLabel.Name = "FFPQLabel"
        FFPQLabel.Size = New System.Drawing.Size(38, 13)
        FFPQLabel.TabIndex = 157
        FFPQLabel.Text = "OPV4:"
        '
        'UPNLabel
        '
        UPNLabel.AutoSize = True
        UPNLabel.Location = New System.Drawing.Point(284, 194)
        UPNLabel.Name = "UPNLabel"
        UPNLabel.Size = New System.Drawing.Size(38, 13)
        UPNLabel.TabIndex = 155
        UPNLabel.Text = "OPV3:"
        '
        'SPLGLabel
        '
        SPLGLabel.AutoSize = True
        SPLGLabel.Location = New System.Drawing.Point(284, 168)
        SPLGLabel.Name = "SPLGLabel"
        SPLGLabel.Size = New System.Drawing.Size(38, 13)
        SPLGLabel.TabIndex = 153
        SPLGLabel.Text = "OPV2:"
        '
        'Label9
        '
        Label9.AutoSize = True
        Label9.Location = New System.Drawing.Point(284, 142)
        Label9.Name = "Label9"
        Label9.Size = New System.Drawing.Size(38, 13)
        Label9.TabIndex = 152
        Label9.Text = "OPV1:"
        '
        'Label10
        '
        Label10.AutoSize = True
        Label10.Location = New System.Drawing.Point(511, 169)
        Label10.Name = "Label10"
        Label10.Size = New System.Drawing.Size(38, 13)
        Label10.TabIndex = 165
        Label10.Text = "OPV8:"
        '
        'Label11
        '
        Label11.AutoSize = True
        Label11.Location = New System.Drawing.Point(511, 141)
        Label11.Name = "Label11"
        Label11.Size = New System.Drawing.Size(38, 13)
        Label11.TabIndex = 164
        Label11.Text = "OPV7:"
        '
        'RCTWLabel
        '
        RCTWLabel.AutoSize = True
        RCTWLabel.Location = New System.Drawing.Point(190, 28)
        RCTWLabel.Name = "RCTWLabel"
        RCTWLabel.Size = New System.Drawing.Size(29, 13)
        RCTWLabel.TabIndex = 152
        RCTWLabel.Text = "Day:"
        '
        'SLPLabel
        '
        SLPLabel.AutoSize = True
        SLPLabel.Location = New System.Drawing.Point(97, 29)
        SLPLabel.Name = "SLPLabel"
        SLPLabel.Size = New System.Drawing.Size(40, 13)
        SLPLabel.TabIndex = 151
        SLPLabel.Text = "Month:"
        '
        'XCTLabel
        '
        XCTLabel.AutoSize = True
        XCTLabel.Location = New System.Drawing.Point(12, 28)
        XCTLabel.Name = "XCTLabel"
        XCTLabel.Size = New System.Drawing.Size(32, 13)
        XCTLabel.TabIndex = 149
        XCTLabel.Text = "Year:"
        '
        'Label2
        '
        Label2.AutoSize = True
        Label2.Location = New System.Drawing.Point(9, 114)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(34, 13)
        Label2.TabIndex = 171
        Label2.Text = "IAUF:"
        '
        'Label12
        '
        Label12.AutoSize = True
        Label12.Location = New System.Drawing.Point(9, 143)
        Label12.Name = "Label12"
        Label12.Size = New System.Drawing.Size(35, 13)
        Label12.TabIndex = 174
        Label12.Text = "IAMF:"
        '
        'Label13
        '
        Label13.AutoSize = True
        Label13.Location = New System.Drawing.Point(9, 172)
        Label13.Name = "Label13"
        Label13.Size = New System.Drawing.Size(33, 13)
        Label13.TabIndex = 177
        Label13.Text = "ISPF:"
        '
        'Label14
        '
        Label14.AutoSize = True
        Label14.Location = New System.Drawing.Point(9, 200)
        Label14.Name = "Label14"
        Label14.Size = New System.Drawing.Size(33, 13)
        Label14.TabIndex = 180
        Label14.Text = "ILQF:"
        '
        'Label15
        '
        Label15.AutoSize = True
        Label15.Location = New System.Drawing.Point(9, 230)
        Label15.Name = "Label15"
        Label15.Size = New System.Drawing.Size(34, 13)
        Label15.TabIndex = 183
        Label15.Text = "IAUL:"
        '
        'lstOPS_ID
        '
        Me.lstOPS_ID.FormattingEnabled = True
        Me.lstOPS_ID.Location = New System.Drawing.Point(15, 19)
        Me.lstOPS_ID.Name = "lstOPS_ID"
        Me.lstOPS_ID.Size = New System.Drawing.Size(219, 186)
        Me.lstOPS_ID.TabIndex = 0
        '
        'dgOps
        '
        Me.dgOps.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgOps.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Year, Me.Operation, Me.Month, Me.Day, Me.OPID})
        Me.dgOps.Location = New System.Drawing.Point(15, 19)
        Me.dgOps.Name = "dgOps"
        Me.dgOps.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.dgOps.Size = New System.Drawing.Size(325, 186)
        Me.dgOps.TabIndex = 2
        '
        'Year
        '
        Me.Year.HeaderText = "Year"
        Me.Year.Name = "Year"
        Me.Year.ReadOnly = True
        Me.Year.Width = 40
        '
        'Operation
        '
        Me.Operation.HeaderText = "Operation"
        Me.Operation.Name = "Operation"
        Me.Operation.ReadOnly = True
        Me.Operation.Width = 160
        '
        'Month
        '
        Me.Month.HeaderText = "Month"
        Me.Month.Name = "Month"
        Me.Month.ReadOnly = True
        Me.Month.Width = 40
        '
        'Day
        '
        Me.Day.HeaderText = "Day"
        Me.Day.Name = "Day"
        Me.Day.ReadOnly = True
        Me.Day.Width = 40
        '
        'OPID
        '
        Me.OPID.HeaderText = "OPID"
        Me.OPID.Name = "OPID"
        Me.OPID.ReadOnly = True
        Me.OPID.Visible = False
        Me.OPID.Width = 5
        '
        'cmdEditOp
        '
        Me.cmdEditOp.Location = New System.Drawing.Point(121, 212)
        Me.cmdEditOp.Name = "cmdEditOp"
        Me.cmdEditOp.Size = New System.Drawing.Size(100, 23)
        Me.cmdEditOp.TabIndex = 63
        Me.cmdEditOp.Text = "Edit Operation"
        '
        'cmdDelOp
        '
        Me.cmdDelOp.Location = New System.Drawing.Point(227, 212)
        Me.cmdDelOp.Name = "cmdDelOp"
        Me.cmdDelOp.Size = New System.Drawing.Size(100, 23)
        Me.cmdDelOp.TabIndex = 62
        Me.cmdDelOp.Text = "Delete Operation"
        '
        'cmdDelYear
        '
        Me.cmdDelYear.Location = New System.Drawing.Point(121, 241)
        Me.cmdDelYear.Name = "cmdDelYear"
        Me.cmdDelYear.Size = New System.Drawing.Size(100, 23)
        Me.cmdDelYear.TabIndex = 61
        Me.cmdDelYear.Text = "Delete Year"
        '
        'cmdAddOp
        '
        Me.cmdAddOp.Location = New System.Drawing.Point(15, 212)
        Me.cmdAddOp.Name = "cmdAddOp"
        Me.cmdAddOp.Size = New System.Drawing.Size(100, 23)
        Me.cmdAddOp.TabIndex = 60
        Me.cmdAddOp.Text = "Add Operation"
        '
        'cmdAddYear
        '
        Me.cmdAddYear.Location = New System.Drawing.Point(15, 241)
        Me.cmdAddYear.Name = "cmdAddYear"
        Me.cmdAddYear.Size = New System.Drawing.Size(100, 23)
        Me.cmdAddYear.TabIndex = 59
        Me.cmdAddYear.Text = "Add Year"
        '
        'cmdAdd
        '
        Me.cmdAdd.Location = New System.Drawing.Point(15, 211)
        Me.cmdAdd.Name = "cmdAdd"
        Me.cmdAdd.Size = New System.Drawing.Size(48, 24)
        Me.cmdAdd.TabIndex = 65
        Me.cmdAdd.Text = "Add"
        Me.cmdAdd.UseVisualStyleBackColor = True
        '
        'cmdDelete
        '
        Me.cmdDelete.Location = New System.Drawing.Point(123, 211)
        Me.cmdDelete.Name = "cmdDelete"
        Me.cmdDelete.Size = New System.Drawing.Size(52, 24)
        Me.cmdDelete.TabIndex = 64
        Me.cmdDelete.Text = "Delete"
        Me.cmdDelete.UseVisualStyleBackColor = True
        '
        'grpOpParams
        '
        Me.grpOpParams.Controls.Add(Me.lblLUN)
        Me.grpOpParams.Controls.Add(Me.lblJX7)
        Me.grpOpParams.Controls.Add(Me.lblJX6)
        Me.grpOpParams.Controls.Add(Me.lblJX5)
        Me.grpOpParams.Controls.Add(Me.lblJX4)
        Me.grpOpParams.Controls.Add(Me.lblIAUL)
        Me.grpOpParams.Controls.Add(Me.lblILQF)
        Me.grpOpParams.Controls.Add(Me.lblISPF)
        Me.grpOpParams.Controls.Add(Me.lblIAMF)
        Me.grpOpParams.Controls.Add(Me.lblIAUF)
        Me.grpOpParams.Controls.Add(Me.lblIAUI)
        Me.grpOpParams.Controls.Add(Me.cmdIAUL)
        Me.grpOpParams.Controls.Add(Label15)
        Me.grpOpParams.Controls.Add(Me.txtIAUL)
        Me.grpOpParams.Controls.Add(Me.cmdILQF)
        Me.grpOpParams.Controls.Add(Label14)
        Me.grpOpParams.Controls.Add(Me.txtILQF)
        Me.grpOpParams.Controls.Add(Me.cmdCancelOp)
        Me.grpOpParams.Controls.Add(Me.cmdOkOp)
        Me.grpOpParams.Controls.Add(Me.cmdISPF)
        Me.grpOpParams.Controls.Add(Label13)
        Me.grpOpParams.Controls.Add(Me.txtISPF)
        Me.grpOpParams.Controls.Add(Me.cmdIAMF)
        Me.grpOpParams.Controls.Add(Label12)
        Me.grpOpParams.Controls.Add(Me.txtIAMF)
        Me.grpOpParams.Controls.Add(Me.cmdIAUF)
        Me.grpOpParams.Controls.Add(Label2)
        Me.grpOpParams.Controls.Add(Me.txtIAUF)
        Me.grpOpParams.Controls.Add(Me.txtJX3)
        Me.grpOpParams.Controls.Add(Me.txtJX2)
        Me.grpOpParams.Controls.Add(Label10)
        Me.grpOpParams.Controls.Add(Me.txtOPV8)
        Me.grpOpParams.Controls.Add(RCTWLabel)
        Me.grpOpParams.Controls.Add(Label11)
        Me.grpOpParams.Controls.Add(SLPLabel)
        Me.grpOpParams.Controls.Add(Me.txtJX1)
        Me.grpOpParams.Controls.Add(Me.txtOPV7)
        Me.grpOpParams.Controls.Add(XCTLabel)
        Me.grpOpParams.Controls.Add(RCHDLabel)
        Me.grpOpParams.Controls.Add(Me.txtOPV6)
        Me.grpOpParams.Controls.Add(RCHLLabel)
        Me.grpOpParams.Controls.Add(Me.txtOPV5)
        Me.grpOpParams.Controls.Add(FFPQLabel)
        Me.grpOpParams.Controls.Add(Me.txtOPV4)
        Me.grpOpParams.Controls.Add(UPNLabel)
        Me.grpOpParams.Controls.Add(Me.txtOPV3)
        Me.grpOpParams.Controls.Add(SPLGLabel)
        Me.grpOpParams.Controls.Add(Me.txtOPV2)
        Me.grpOpParams.Controls.Add(Label9)
        Me.grpOpParams.Controls.Add(Me.txtOPV1)
        Me.grpOpParams.Controls.Add(Me.cmdJX7)
        Me.grpOpParams.Controls.Add(Label8)
        Me.grpOpParams.Controls.Add(Me.txtJX7)
        Me.grpOpParams.Controls.Add(Me.cmdJX6)
        Me.grpOpParams.Controls.Add(Label7)
        Me.grpOpParams.Controls.Add(Me.txtJX6)
        Me.grpOpParams.Controls.Add(Me.cmdJX5)
        Me.grpOpParams.Controls.Add(Label6)
        Me.grpOpParams.Controls.Add(Me.txtJX5)
        Me.grpOpParams.Controls.Add(Me.cmdJX4)
        Me.grpOpParams.Controls.Add(Label5)
        Me.grpOpParams.Controls.Add(Me.txtJX4)
        Me.grpOpParams.Controls.Add(Me.cmdIAUI)
        Me.grpOpParams.Controls.Add(Label4)
        Me.grpOpParams.Controls.Add(Me.txtIAUI)
        Me.grpOpParams.Controls.Add(Me.cmdLUN)
        Me.grpOpParams.Controls.Add(Label3)
        Me.grpOpParams.Controls.Add(Me.txtLUN)
        Me.grpOpParams.Enabled = False
        Me.grpOpParams.Location = New System.Drawing.Point(12, 291)
        Me.grpOpParams.Name = "grpOpParams"
        Me.grpOpParams.Size = New System.Drawing.Size(623, 260)
        Me.grpOpParams.TabIndex = 66
        Me.grpOpParams.TabStop = False
        Me.grpOpParams.Text = "Operation Parameters"
        '
        'lblLUN
        '
        Me.lblLUN.AutoSize = True
        Me.lblLUN.Location = New System.Drawing.Point(145, 58)
        Me.lblLUN.MaximumSize = New System.Drawing.Size(142, 13)
        Me.lblLUN.Name = "lblLUN"
        Me.lblLUN.Size = New System.Drawing.Size(29, 13)
        Me.lblLUN.TabIndex = 185
        Me.lblLUN.Text = "LUN"
        '
        'lblJX7
        '
        Me.lblJX7.AutoSize = True
        Me.lblJX7.Location = New System.Drawing.Point(424, 113)
        Me.lblJX7.MaximumSize = New System.Drawing.Size(182, 13)
        Me.lblJX7.Name = "lblJX7"
        Me.lblJX7.Size = New System.Drawing.Size(25, 13)
        Me.lblJX7.TabIndex = 195
        Me.lblJX7.Text = "JX7"
        '
        'lblJX6
        '
        Me.lblJX6.AutoSize = True
        Me.lblJX6.Location = New System.Drawing.Point(424, 84)
        Me.lblJX6.MaximumSize = New System.Drawing.Size(182, 13)
        Me.lblJX6.Name = "lblJX6"
        Me.lblJX6.Size = New System.Drawing.Size(25, 13)
        Me.lblJX6.TabIndex = 194
        Me.lblJX6.Text = "JX6"
        '
        'lblJX5
        '
        Me.lblJX5.AutoSize = True
        Me.lblJX5.Location = New System.Drawing.Point(424, 56)
        Me.lblJX5.MaximumSize = New System.Drawing.Size(182, 13)
        Me.lblJX5.Name = "lblJX5"
        Me.lblJX5.Size = New System.Drawing.Size(25, 13)
        Me.lblJX5.TabIndex = 193
        Me.lblJX5.Text = "JX5"
        '
        'lblJX4
        '
        Me.lblJX4.AutoSize = True
        Me.lblJX4.Location = New System.Drawing.Point(424, 28)
        Me.lblJX4.MaximumSize = New System.Drawing.Size(182, 13)
        Me.lblJX4.Name = "lblJX4"
        Me.lblJX4.Size = New System.Drawing.Size(25, 13)
        Me.lblJX4.TabIndex = 192
        Me.lblJX4.Text = "JX4"
        '
        'lblIAUL
        '
        Me.lblIAUL.AutoSize = True
        Me.lblIAUL.Location = New System.Drawing.Point(145, 230)
        Me.lblIAUL.MaximumSize = New System.Drawing.Size(142, 13)
        Me.lblIAUL.Name = "lblIAUL"
        Me.lblIAUL.Size = New System.Drawing.Size(31, 13)
        Me.lblIAUL.TabIndex = 191
        Me.lblIAUL.Text = "IAUL"
        '
        'lblILQF
        '
        Me.lblILQF.AutoSize = True
        Me.lblILQF.Location = New System.Drawing.Point(145, 200)
        Me.lblILQF.MaximumSize = New System.Drawing.Size(142, 13)
        Me.lblILQF.Name = "lblILQF"
        Me.lblILQF.Size = New System.Drawing.Size(30, 13)
        Me.lblILQF.TabIndex = 190
        Me.lblILQF.Text = "ILQF"
        '
        'lblISPF
        '
        Me.lblISPF.AutoSize = True
        Me.lblISPF.Location = New System.Drawing.Point(145, 172)
        Me.lblISPF.MaximumSize = New System.Drawing.Size(142, 13)
        Me.lblISPF.Name = "lblISPF"
        Me.lblISPF.Size = New System.Drawing.Size(30, 13)
        Me.lblISPF.TabIndex = 189
        Me.lblISPF.Text = "ISPF"
        '
        'lblIAMF
        '
        Me.lblIAMF.AutoSize = True
        Me.lblIAMF.Location = New System.Drawing.Point(145, 143)
        Me.lblIAMF.MaximumSize = New System.Drawing.Size(142, 13)
        Me.lblIAMF.Name = "lblIAMF"
        Me.lblIAMF.Size = New System.Drawing.Size(32, 13)
        Me.lblIAMF.TabIndex = 188
        Me.lblIAMF.Text = "IAMF"
        '
        'lblIAUF
        '
        Me.lblIAUF.AutoSize = True
        Me.lblIAUF.Location = New System.Drawing.Point(145, 114)
        Me.lblIAUF.MaximumSize = New System.Drawing.Size(142, 13)
        Me.lblIAUF.Name = "lblIAUF"
        Me.lblIAUF.Size = New System.Drawing.Size(31, 13)
        Me.lblIAUF.TabIndex = 187
        Me.lblIAUF.Text = "IAUF"
        '
        'lblIAUI
        '
        Me.lblIAUI.AutoSize = True
        Me.lblIAUI.Location = New System.Drawing.Point(145, 86)
        Me.lblIAUI.MaximumSize = New System.Drawing.Size(142, 13)
        Me.lblIAUI.Name = "lblIAUI"
        Me.lblIAUI.Size = New System.Drawing.Size(28, 13)
        Me.lblIAUI.TabIndex = 186
        Me.lblIAUI.Text = "IAUI"
        '
        'cmdIAUL
        '
        Me.cmdIAUL.Location = New System.Drawing.Point(44, 226)
        Me.cmdIAUL.Name = "cmdIAUL"
        Me.cmdIAUL.Size = New System.Drawing.Size(54, 23)
        Me.cmdIAUL.TabIndex = 184
        Me.cmdIAUL.Text = "Select"
        Me.cmdIAUL.UseVisualStyleBackColor = True
        '
        'txtIAUL
        '
        Me.txtIAUL.Location = New System.Drawing.Point(102, 226)
        Me.txtIAUL.Name = "txtIAUL"
        Me.txtIAUL.Size = New System.Drawing.Size(40, 20)
        Me.txtIAUL.TabIndex = 182
        '
        'cmdILQF
        '
        Me.cmdILQF.Location = New System.Drawing.Point(44, 196)
        Me.cmdILQF.Name = "cmdILQF"
        Me.cmdILQF.Size = New System.Drawing.Size(54, 23)
        Me.cmdILQF.TabIndex = 181
        Me.cmdILQF.Text = "Select"
        Me.cmdILQF.UseVisualStyleBackColor = True
        '
        'txtILQF
        '
        Me.txtILQF.Location = New System.Drawing.Point(102, 196)
        Me.txtILQF.Name = "txtILQF"
        Me.txtILQF.Size = New System.Drawing.Size(40, 20)
        Me.txtILQF.TabIndex = 179
        '
        'cmdCancelOp
        '
        Me.cmdCancelOp.Location = New System.Drawing.Point(511, 219)
        Me.cmdCancelOp.Name = "cmdCancelOp"
        Me.cmdCancelOp.Size = New System.Drawing.Size(56, 32)
        Me.cmdCancelOp.TabIndex = 113
        Me.cmdCancelOp.Text = "Cancel"
        '
        'cmdOkOp
        '
        Me.cmdOkOp.Location = New System.Drawing.Point(573, 219)
        Me.cmdOkOp.Name = "cmdOkOp"
        Me.cmdOkOp.Size = New System.Drawing.Size(40, 32)
        Me.cmdOkOp.TabIndex = 114
        Me.cmdOkOp.Text = "OK"
        '
        'cmdISPF
        '
        Me.cmdISPF.Location = New System.Drawing.Point(44, 168)
        Me.cmdISPF.Name = "cmdISPF"
        Me.cmdISPF.Size = New System.Drawing.Size(54, 23)
        Me.cmdISPF.TabIndex = 178
        Me.cmdISPF.Text = "Select"
        Me.cmdISPF.UseVisualStyleBackColor = True
        '
        'txtISPF
        '
        Me.txtISPF.Location = New System.Drawing.Point(102, 168)
        Me.txtISPF.Name = "txtISPF"
        Me.txtISPF.Size = New System.Drawing.Size(40, 20)
        Me.txtISPF.TabIndex = 176
        '
        'cmdIAMF
        '
        Me.cmdIAMF.Location = New System.Drawing.Point(44, 139)
        Me.cmdIAMF.Name = "cmdIAMF"
        Me.cmdIAMF.Size = New System.Drawing.Size(54, 23)
        Me.cmdIAMF.TabIndex = 175
        Me.cmdIAMF.Text = "Select"
        Me.cmdIAMF.UseVisualStyleBackColor = True
        '
        'txtIAMF
        '
        Me.txtIAMF.Location = New System.Drawing.Point(102, 139)
        Me.txtIAMF.Name = "txtIAMF"
        Me.txtIAMF.Size = New System.Drawing.Size(40, 20)
        Me.txtIAMF.TabIndex = 173
        '
        'cmdIAUF
        '
        Me.cmdIAUF.Location = New System.Drawing.Point(44, 110)
        Me.cmdIAUF.Name = "cmdIAUF"
        Me.cmdIAUF.Size = New System.Drawing.Size(54, 23)
        Me.cmdIAUF.TabIndex = 172
        Me.cmdIAUF.Text = "Select"
        Me.cmdIAUF.UseVisualStyleBackColor = True
        '
        'txtIAUF
        '
        Me.txtIAUF.Location = New System.Drawing.Point(102, 110)
        Me.txtIAUF.Name = "txtIAUF"
        Me.txtIAUF.Size = New System.Drawing.Size(40, 20)
        Me.txtIAUF.TabIndex = 170
        '
        'txtJX3
        '
        Me.txtJX3.Location = New System.Drawing.Point(218, 26)
        Me.txtJX3.Name = "txtJX3"
        Me.txtJX3.Size = New System.Drawing.Size(47, 20)
        Me.txtJX3.TabIndex = 169
        '
        'txtJX2
        '
        Me.txtJX2.Location = New System.Drawing.Point(137, 25)
        Me.txtJX2.Name = "txtJX2"
        Me.txtJX2.Size = New System.Drawing.Size(47, 20)
        Me.txtJX2.TabIndex = 168
        '
        'txtOPV8
        '
        Me.txtOPV8.Location = New System.Drawing.Point(550, 166)
        Me.txtOPV8.Name = "txtOPV8"
        Me.txtOPV8.Size = New System.Drawing.Size(63, 20)
        Me.txtOPV8.TabIndex = 167
        '
        'txtJX1
        '
        Me.txtJX1.Location = New System.Drawing.Point(44, 25)
        Me.txtJX1.Name = "txtJX1"
        Me.txtJX1.ReadOnly = True
        Me.txtJX1.Size = New System.Drawing.Size(47, 20)
        Me.txtJX1.TabIndex = 150
        '
        'txtOPV7
        '
        Me.txtOPV7.Location = New System.Drawing.Point(550, 138)
        Me.txtOPV7.Name = "txtOPV7"
        Me.txtOPV7.Size = New System.Drawing.Size(63, 20)
        Me.txtOPV7.TabIndex = 166
        '
        'txtOPV6
        '
        Me.txtOPV6.Location = New System.Drawing.Point(438, 191)
        Me.txtOPV6.Name = "txtOPV6"
        Me.txtOPV6.Size = New System.Drawing.Size(63, 20)
        Me.txtOPV6.TabIndex = 163
        '
        'txtOPV5
        '
        Me.txtOPV5.Location = New System.Drawing.Point(438, 165)
        Me.txtOPV5.Name = "txtOPV5"
        Me.txtOPV5.Size = New System.Drawing.Size(63, 20)
        Me.txtOPV5.TabIndex = 162
        '
        'txtOPV4
        '
        Me.txtOPV4.Location = New System.Drawing.Point(438, 138)
        Me.txtOPV4.Name = "txtOPV4"
        Me.txtOPV4.Size = New System.Drawing.Size(63, 20)
        Me.txtOPV4.TabIndex = 160
        '
        'txtOPV3
        '
        Me.txtOPV3.Location = New System.Drawing.Point(323, 191)
        Me.txtOPV3.Name = "txtOPV3"
        Me.txtOPV3.Size = New System.Drawing.Size(63, 20)
        Me.txtOPV3.TabIndex = 158
        '
        'txtOPV2
        '
        Me.txtOPV2.Location = New System.Drawing.Point(323, 165)
        Me.txtOPV2.Name = "txtOPV2"
        Me.txtOPV2.Size = New System.Drawing.Size(63, 20)
        Me.txtOPV2.TabIndex = 156
        '
        'txtOPV1
        '
        Me.txtOPV1.Location = New System.Drawing.Point(323, 139)
        Me.txtOPV1.Name = "txtOPV1"
        Me.txtOPV1.Size = New System.Drawing.Size(63, 20)
        Me.txtOPV1.TabIndex = 154
        '
        'cmdJX7
        '
        Me.cmdJX7.Location = New System.Drawing.Point(323, 109)
        Me.cmdJX7.Name = "cmdJX7"
        Me.cmdJX7.Size = New System.Drawing.Size(54, 23)
        Me.cmdJX7.TabIndex = 151
        Me.cmdJX7.Text = "Select"
        Me.cmdJX7.UseVisualStyleBackColor = True
        '
        'txtJX7
        '
        Me.txtJX7.Location = New System.Drawing.Point(381, 110)
        Me.txtJX7.Name = "txtJX7"
        Me.txtJX7.Size = New System.Drawing.Size(40, 20)
        Me.txtJX7.TabIndex = 149
        '
        'cmdJX6
        '
        Me.cmdJX6.Location = New System.Drawing.Point(323, 81)
        Me.cmdJX6.Name = "cmdJX6"
        Me.cmdJX6.Size = New System.Drawing.Size(54, 23)
        Me.cmdJX6.TabIndex = 140
        Me.cmdJX6.Text = "Select"
        Me.cmdJX6.UseVisualStyleBackColor = True
        '
        'txtJX6
        '
        Me.txtJX6.Location = New System.Drawing.Point(381, 81)
        Me.txtJX6.Name = "txtJX6"
        Me.txtJX6.Size = New System.Drawing.Size(40, 20)
        Me.txtJX6.TabIndex = 138
        '
        'cmdJX5
        '
        Me.cmdJX5.Location = New System.Drawing.Point(323, 52)
        Me.cmdJX5.Name = "cmdJX5"
        Me.cmdJX5.Size = New System.Drawing.Size(54, 23)
        Me.cmdJX5.TabIndex = 137
        Me.cmdJX5.Text = "Select"
        Me.cmdJX5.UseVisualStyleBackColor = True
        '
        'txtJX5
        '
        Me.txtJX5.Location = New System.Drawing.Point(381, 51)
        Me.txtJX5.Name = "txtJX5"
        Me.txtJX5.Size = New System.Drawing.Size(40, 20)
        Me.txtJX5.TabIndex = 135
        '
        'cmdJX4
        '
        Me.cmdJX4.Location = New System.Drawing.Point(323, 24)
        Me.cmdJX4.Name = "cmdJX4"
        Me.cmdJX4.Size = New System.Drawing.Size(54, 23)
        Me.cmdJX4.TabIndex = 134
        Me.cmdJX4.Text = "Select"
        Me.cmdJX4.UseVisualStyleBackColor = True
        '
        'txtJX4
        '
        Me.txtJX4.Location = New System.Drawing.Point(381, 24)
        Me.txtJX4.Name = "txtJX4"
        Me.txtJX4.Size = New System.Drawing.Size(40, 20)
        Me.txtJX4.TabIndex = 132
        '
        'cmdIAUI
        '
        Me.cmdIAUI.Location = New System.Drawing.Point(43, 81)
        Me.cmdIAUI.Name = "cmdIAUI"
        Me.cmdIAUI.Size = New System.Drawing.Size(54, 23)
        Me.cmdIAUI.TabIndex = 131
        Me.cmdIAUI.Text = "Select"
        Me.cmdIAUI.UseVisualStyleBackColor = True
        '
        'txtIAUI
        '
        Me.txtIAUI.Location = New System.Drawing.Point(101, 81)
        Me.txtIAUI.Name = "txtIAUI"
        Me.txtIAUI.Size = New System.Drawing.Size(40, 20)
        Me.txtIAUI.TabIndex = 129
        '
        'cmdLUN
        '
        Me.cmdLUN.Location = New System.Drawing.Point(44, 53)
        Me.cmdLUN.Name = "cmdLUN"
        Me.cmdLUN.Size = New System.Drawing.Size(52, 23)
        Me.cmdLUN.TabIndex = 128
        Me.cmdLUN.Text = "Select"
        Me.cmdLUN.UseVisualStyleBackColor = True
        '
        'txtLUN
        '
        Me.txtLUN.Location = New System.Drawing.Point(101, 53)
        Me.txtLUN.Name = "txtLUN"
        Me.txtLUN.Size = New System.Drawing.Size(40, 20)
        Me.txtLUN.TabIndex = 126
        '
        'grpMgtOps
        '
        Me.grpMgtOps.Controls.Add(Me.lblCrop)
        Me.grpMgtOps.Controls.Add(Me.dgOps)
        Me.grpMgtOps.Controls.Add(Me.cmdAddYear)
        Me.grpMgtOps.Controls.Add(Me.cmdDelYear)
        Me.grpMgtOps.Controls.Add(Me.cmdAddOp)
        Me.grpMgtOps.Controls.Add(Me.cmdEditOp)
        Me.grpMgtOps.Controls.Add(Me.cmdDelOp)
        Me.grpMgtOps.Enabled = False
        Me.grpMgtOps.Location = New System.Drawing.Point(281, 12)
        Me.grpMgtOps.Name = "grpMgtOps"
        Me.grpMgtOps.Size = New System.Drawing.Size(354, 273)
        Me.grpMgtOps.TabIndex = 67
        Me.grpMgtOps.TabStop = False
        Me.grpMgtOps.Text = "Management Operations"
        '
        'grpOps
        '
        Me.grpOps.Controls.Add(Me.cmdUpload)
        Me.grpOps.Controls.Add(Me.cmdCancelEdits)
        Me.grpOps.Controls.Add(Me.cmdSave)
        Me.grpOps.Controls.Add(Me.cmdEdit)
        Me.grpOps.Controls.Add(Me.lstOPS_ID)
        Me.grpOps.Controls.Add(Me.cmdDelete)
        Me.grpOps.Controls.Add(Me.cmdAdd)
        Me.grpOps.Location = New System.Drawing.Point(12, 12)
        Me.grpOps.Name = "grpOps"
        Me.grpOps.Size = New System.Drawing.Size(253, 273)
        Me.grpOps.TabIndex = 68
        Me.grpOps.TabStop = False
        Me.grpOps.Text = "Operation Schedules"
        '
        'cmdUpload
        '
        Me.cmdUpload.Location = New System.Drawing.Point(181, 211)
        Me.cmdUpload.Name = "cmdUpload"
        Me.cmdUpload.Size = New System.Drawing.Size(61, 24)
        Me.cmdUpload.TabIndex = 72
        Me.cmdUpload.Text = "Upload"
        Me.cmdUpload.UseVisualStyleBackColor = True
        '
        'cmdCancelEdits
        '
        Me.cmdCancelEdits.Enabled = False
        Me.cmdCancelEdits.Location = New System.Drawing.Point(95, 238)
        Me.cmdCancelEdits.Name = "cmdCancelEdits"
        Me.cmdCancelEdits.Size = New System.Drawing.Size(80, 24)
        Me.cmdCancelEdits.TabIndex = 71
        Me.cmdCancelEdits.Text = "Cancel Edits"
        Me.cmdCancelEdits.UseVisualStyleBackColor = True
        '
        'cmdSave
        '
        Me.cmdSave.Enabled = False
        Me.cmdSave.Location = New System.Drawing.Point(15, 238)
        Me.cmdSave.Name = "cmdSave"
        Me.cmdSave.Size = New System.Drawing.Size(70, 24)
        Me.cmdSave.TabIndex = 70
        Me.cmdSave.Text = "Save Edits"
        Me.cmdSave.UseVisualStyleBackColor = True
        '
        'cmdEdit
        '
        Me.cmdEdit.Location = New System.Drawing.Point(69, 211)
        Me.cmdEdit.Name = "cmdEdit"
        Me.cmdEdit.Size = New System.Drawing.Size(48, 24)
        Me.cmdEdit.TabIndex = 69
        Me.cmdEdit.Text = "Edit"
        Me.cmdEdit.UseVisualStyleBackColor = True
        '
        'txtDef
        '
        Me.txtDef.Location = New System.Drawing.Point(15, 570)
        Me.txtDef.Multiline = True
        Me.txtDef.Name = "txtDef"
        Me.txtDef.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtDef.Size = New System.Drawing.Size(564, 87)
        Me.txtDef.TabIndex = 69
        '
        'cmdCancel
        '
        Me.cmdCancel.Location = New System.Drawing.Point(583, 625)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(52, 32)
        Me.cmdCancel.TabIndex = 114
        Me.cmdCancel.Text = "Exit"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 554)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(85, 13)
        Me.Label1.TabIndex = 115
        Me.Label1.Text = "Parameter Detail"
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'lblCrop
        '
        Me.lblCrop.AutoSize = True
        Me.lblCrop.Location = New System.Drawing.Point(227, 251)
        Me.lblCrop.MaximumSize = New System.Drawing.Size(182, 13)
        Me.lblCrop.Name = "lblCrop"
        Me.lblCrop.Size = New System.Drawing.Size(35, 13)
        Me.lblCrop.TabIndex = 193
        Me.lblCrop.Text = "Crop: "
        '
        'frmOpscEdit
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(645, 662)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.cmdCancel)
        Me.Controls.Add(Me.txtDef)
        Me.Controls.Add(Me.grpOps)
        Me.Controls.Add(Me.grpMgtOps)
        Me.Controls.Add(Me.grpOpParams)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmOpscEdit"
        Me.Text = "Edit Operation Schedules"
        CType(Me.dgOps, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpOpParams.ResumeLayout(False)
        Me.grpOpParams.PerformLayout()
        Me.grpMgtOps.ResumeLayout(False)
        Me.grpMgtOps.PerformLayout()
        Me.grpOps.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
