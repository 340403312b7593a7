<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmHerdEdit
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
        Me.components = New System.ComponentModel.Container
        Dim DUMPLabel As System.Windows.Forms.Label
        Dim FFEDLabel As System.Windows.Forms.Label
        Dim GZRTLabel As System.Windows.Forms.Label
        Dim I1Label As System.Windows.Forms.Label
        Dim I2Label As System.Windows.Forms.Label
        Dim I3Label As System.Windows.Forms.Label
        Dim I4Label As System.Windows.Forms.Label
        Dim IDMULabel As System.Windows.Forms.Label
        Dim IDONLabel As System.Windows.Forms.Label
        Dim NCOWLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmHerdEdit))
        Dim VURNLabel As System.Windows.Forms.Label
        Me.txtIDON = New System.Windows.Forms.TextBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.lblIDMU = New System.Windows.Forms.Label
        Me.cmdIDMU = New System.Windows.Forms.Button
        Me.txtI4 = New System.Windows.Forms.TextBox
        Me.txtI3 = New System.Windows.Forms.TextBox
        Me.txtI2 = New System.Windows.Forms.TextBox
        Me.txtI1 = New System.Windows.Forms.TextBox
        Me.txtVURN = New System.Windows.Forms.TextBox
        Me.txtDUMP = New System.Windows.Forms.TextBox
        Me.txtGZRT = New System.Windows.Forms.TextBox
        Me.txtFFED = New System.Windows.Forms.TextBox
        Me.txtIDMU = New System.Windows.Forms.TextBox
        Me.txtNCOW = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.cmdSave = New System.Windows.Forms.Button
        Me.cmdEdit = New System.Windows.Forms.Button
        Me.cmdCancelEdit = New System.Windows.Forms.Button
        Me.cmdCancel = New System.Windows.Forms.Button
        Me.cmdAdd = New System.Windows.Forms.Button
        Me.cmdDelete = New System.Windows.Forms.Button
        Me.Label3 = New System.Windows.Forms.Label
        Me.lstID_HD = New System.Windows.Forms.ListBox
        Me.txtOWNER = New System.Windows.Forms.TextBox
        Me.txtID_OWHD = New System.Windows.Forms.TextBox
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.lstID_HD2 = New System.Windows.Forms.ListBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.txtDef = New System.Windows.Forms.TextBox
        IDONLabel = New System.Windows.Forms.Label
        NCOWLabel = New System.Windows.Forms.Label
        IDMULabel = New System.Windows.Forms.Label
        FFEDLabel = New System.Windows.Forms.Label
        GZRTLabel = New System.Windows.Forms.Label
        DUMPLabel = New System.Windows.Forms.Label
        VURNLabel = New System.Windows.Forms.Label
        I1Label = New System.Windows.Forms.Label
        I2Label = New System.Windows.Forms.Label
        I3Label = New System.Windows.Forms.Label
        I4Label = New System.Windows.Forms.Label
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'IDONLabel
        '
        IDONLabel.AutoSize = True
        IDONLabel.Location = New System.Drawing.Point(10, 31)
        IDONLabel.Name = "IDONLabel"
        IDONLabel.Size = New System.Drawing.Size(37, 13)
        IDONLabel.TabIndex = 0
        IDONLabel.Text = "IDON:"
        '
        'NCOWLabel
        '
        NCOWLabel.AutoSize = True
        NCOWLabel.Location = New System.Drawing.Point(3, 57)
        NCOWLabel.Name = "NCOWLabel"
        NCOWLabel.Size = New System.Drawing.Size(44, 13)
        NCOWLabel.TabIndex = 2
        NCOWLabel.Text = "NCOW:"
        '
        'IDMULabel
        '
        IDMULabel.AutoSize = True
        IDMULabel.Location = New System.Drawing.Point(9, 83)
        IDMULabel.Name = "IDMULabel"
        IDMULabel.Size = New System.Drawing.Size(38, 13)
        IDMULabel.TabIndex = 4
        IDMULabel.Text = "IDMU:"
        '
        'FFEDLabel
        '
        FFEDLabel.AutoSize = True
        FFEDLabel.Location = New System.Drawing.Point(10, 109)
        FFEDLabel.Name = "FFEDLabel"
        FFEDLabel.Size = New System.Drawing.Size(37, 13)
        FFEDLabel.TabIndex = 6
        FFEDLabel.Text = "FFED:"
        '
        'GZRTLabel
        '
        GZRTLabel.AutoSize = True
        GZRTLabel.Location = New System.Drawing.Point(7, 135)
        GZRTLabel.Name = "GZRTLabel"
        GZRTLabel.Size = New System.Drawing.Size(40, 13)
        GZRTLabel.TabIndex = 8
        GZRTLabel.Text = "GZRT:"
        '
        'DUMPLabel
        '
        DUMPLabel.AutoSize = True
        DUMPLabel.Location = New System.Drawing.Point(5, 161)
        DUMPLabel.Name = "DUMPLabel"
        DUMPLabel.Size = New System.Drawing.Size(42, 13)
        DUMPLabel.TabIndex = 10
        DUMPLabel.Text = "DUMP:"
        '
        'VURNLabel
        '
        VURNLabel.AutoSize = True
        VURNLabel.Location = New System.Drawing.Point(6, 187)
        VURNLabel.Name = "VURNLabel"
        VURNLabel.Size = New System.Drawing.Size(41, 13)
        VURNLabel.TabIndex = 12
        VURNLabel.Text = "VURN:"
        '
        'I1Label
        '
        I1Label.AutoSize = True
        I1Label.Location = New System.Drawing.Point(195, 112)
        I1Label.Name = "I1Label"
        I1Label.Size = New System.Drawing.Size(19, 13)
        I1Label.TabIndex = 14
        I1Label.Text = "I1:"
        '
        'I2Label
        '
        I2Label.AutoSize = True
        I2Label.Location = New System.Drawing.Point(195, 138)
        I2Label.Name = "I2Label"
        I2Label.Size = New System.Drawing.Size(19, 13)
        I2Label.TabIndex = 16
        I2Label.Text = "I2:"
        '
        'I3Label
        '
        I3Label.AutoSize = True
        I3Label.Location = New System.Drawing.Point(195, 164)
        I3Label.Name = "I3Label"
        I3Label.Size = New System.Drawing.Size(19, 13)
        I3Label.TabIndex = 18
        I3Label.Text = "I3:"
        '
        'I4Label
        '
        I4Label.AutoSize = True
        I4Label.Location = New System.Drawing.Point(195, 190)
        I4Label.Name = "I4Label"
        I4Label.Size = New System.Drawing.Size(19, 13)
        I4Label.TabIndex = 20
        I4Label.Text = "I4:"
        '
        'txtIDON
        '
        Me.txtIDON.Location = New System.Drawing.Point(53, 28)
        Me.txtIDON.Name = "txtIDON"
        Me.txtIDON.Size = New System.Drawing.Size(100, 20)
        Me.txtIDON.TabIndex = 1
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.lblIDMU)
        Me.GroupBox1.Controls.Add(Me.cmdIDMU)
        Me.GroupBox1.Controls.Add(I4Label)
        Me.GroupBox1.Controls.Add(Me.txtI4)
        Me.GroupBox1.Controls.Add(I3Label)
        Me.GroupBox1.Controls.Add(Me.txtI3)
        Me.GroupBox1.Controls.Add(I2Label)
        Me.GroupBox1.Controls.Add(Me.txtI2)
        Me.GroupBox1.Controls.Add(I1Label)
        Me.GroupBox1.Controls.Add(Me.txtI1)
        Me.GroupBox1.Controls.Add(VURNLabel)
        Me.GroupBox1.Controls.Add(Me.txtVURN)
        Me.GroupBox1.Controls.Add(DUMPLabel)
        Me.GroupBox1.Controls.Add(Me.txtDUMP)
        Me.GroupBox1.Controls.Add(GZRTLabel)
        Me.GroupBox1.Controls.Add(Me.txtGZRT)
        Me.GroupBox1.Controls.Add(FFEDLabel)
        Me.GroupBox1.Controls.Add(Me.txtFFED)
        Me.GroupBox1.Controls.Add(IDMULabel)
        Me.GroupBox1.Controls.Add(Me.txtIDMU)
        Me.GroupBox1.Controls.Add(NCOWLabel)
        Me.GroupBox1.Controls.Add(Me.txtNCOW)
        Me.GroupBox1.Controls.Add(IDONLabel)
        Me.GroupBox1.Controls.Add(Me.txtIDON)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 143)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(458, 221)
        Me.GroupBox1.TabIndex = 4
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Herd Data"
        '
        'lblIDMU
        '
        Me.lblIDMU.AutoSize = True
        Me.lblIDMU.Location = New System.Drawing.Point(159, 88)
        Me.lblIDMU.Name = "lblIDMU"
        Me.lblIDMU.Size = New System.Drawing.Size(39, 13)
        Me.lblIDMU.TabIndex = 73
        Me.lblIDMU.Text = "Label7"
        '
        'cmdIDMU
        '
        Me.cmdIDMU.Enabled = False
        Me.cmdIDMU.Location = New System.Drawing.Point(53, 78)
        Me.cmdIDMU.Name = "cmdIDMU"
        Me.cmdIDMU.Size = New System.Drawing.Size(48, 23)
        Me.cmdIDMU.TabIndex = 62
        Me.cmdIDMU.Text = "Select"
        Me.cmdIDMU.UseVisualStyleBackColor = True
        '
        'txtI4
        '
        Me.txtI4.Location = New System.Drawing.Point(220, 187)
        Me.txtI4.Name = "txtI4"
        Me.txtI4.Size = New System.Drawing.Size(100, 20)
        Me.txtI4.TabIndex = 21
        '
        'txtI3
        '
        Me.txtI3.Location = New System.Drawing.Point(220, 161)
        Me.txtI3.Name = "txtI3"
        Me.txtI3.Size = New System.Drawing.Size(100, 20)
        Me.txtI3.TabIndex = 19
        '
        'txtI2
        '
        Me.txtI2.Location = New System.Drawing.Point(220, 135)
        Me.txtI2.Name = "txtI2"
        Me.txtI2.Size = New System.Drawing.Size(100, 20)
        Me.txtI2.TabIndex = 17
        '
        'txtI1
        '
        Me.txtI1.Location = New System.Drawing.Point(220, 109)
        Me.txtI1.Name = "txtI1"
        Me.txtI1.Size = New System.Drawing.Size(100, 20)
        Me.txtI1.TabIndex = 15
        '
        'txtVURN
        '
        Me.txtVURN.Location = New System.Drawing.Point(53, 184)
        Me.txtVURN.Name = "txtVURN"
        Me.txtVURN.Size = New System.Drawing.Size(100, 20)
        Me.txtVURN.TabIndex = 13
        '
        'txtDUMP
        '
        Me.txtDUMP.Location = New System.Drawing.Point(53, 158)
        Me.txtDUMP.Name = "txtDUMP"
        Me.txtDUMP.Size = New System.Drawing.Size(100, 20)
        Me.txtDUMP.TabIndex = 11
        '
        'txtGZRT
        '
        Me.txtGZRT.Location = New System.Drawing.Point(53, 132)
        Me.txtGZRT.Name = "txtGZRT"
        Me.txtGZRT.Size = New System.Drawing.Size(100, 20)
        Me.txtGZRT.TabIndex = 9
        '
        'txtFFED
        '
        Me.txtFFED.Location = New System.Drawing.Point(53, 106)
        Me.txtFFED.Name = "txtFFED"
        Me.txtFFED.Size = New System.Drawing.Size(100, 20)
        Me.txtFFED.TabIndex = 7
        '
        'txtIDMU
        '
        Me.txtIDMU.Location = New System.Drawing.Point(107, 80)
        Me.txtIDMU.Name = "txtIDMU"
        Me.txtIDMU.Size = New System.Drawing.Size(46, 20)
        Me.txtIDMU.TabIndex = 5
        '
        'txtNCOW
        '
        Me.txtNCOW.Location = New System.Drawing.Point(53, 54)
        Me.txtNCOW.Name = "txtNCOW"
        Me.txtNCOW.Size = New System.Drawing.Size(100, 20)
        Me.txtNCOW.TabIndex = 3
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(366, 51)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(64, 13)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "Herd Owner"
        Me.Label1.Visible = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(366, 91)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(70, 13)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = "Herd Number"
        Me.Label2.Visible = False
        '
        'cmdSave
        '
        Me.cmdSave.Enabled = False
        Me.cmdSave.Location = New System.Drawing.Point(476, 295)
        Me.cmdSave.Name = "cmdSave"
        Me.cmdSave.Size = New System.Drawing.Size(81, 31)
        Me.cmdSave.TabIndex = 47
        Me.cmdSave.Text = "Save Edits"
        Me.cmdSave.UseVisualStyleBackColor = True
        '
        'cmdEdit
        '
        Me.cmdEdit.Location = New System.Drawing.Point(476, 219)
        Me.cmdEdit.Name = "cmdEdit"
        Me.cmdEdit.Size = New System.Drawing.Size(81, 31)
        Me.cmdEdit.TabIndex = 46
        Me.cmdEdit.Text = "Edit Herd"
        Me.cmdEdit.UseVisualStyleBackColor = True
        '
        'cmdCancelEdit
        '
        Me.cmdCancelEdit.Enabled = False
        Me.cmdCancelEdit.Location = New System.Drawing.Point(476, 257)
        Me.cmdCancelEdit.Name = "cmdCancelEdit"
        Me.cmdCancelEdit.Size = New System.Drawing.Size(81, 31)
        Me.cmdCancelEdit.TabIndex = 45
        Me.cmdCancelEdit.Text = "Cancel Edits"
        Me.cmdCancelEdit.UseVisualStyleBackColor = True
        '
        'cmdCancel
        '
        Me.cmdCancel.Location = New System.Drawing.Point(476, 335)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(81, 31)
        Me.cmdCancel.TabIndex = 44
        Me.cmdCancel.Text = "Exit"
        Me.cmdCancel.UseVisualStyleBackColor = True
        '
        'cmdAdd
        '
        Me.cmdAdd.Location = New System.Drawing.Point(266, 74)
        Me.cmdAdd.Name = "cmdAdd"
        Me.cmdAdd.Size = New System.Drawing.Size(48, 24)
        Me.cmdAdd.TabIndex = 50
        Me.cmdAdd.Text = "Add"
        Me.cmdAdd.UseVisualStyleBackColor = True
        '
        'cmdDelete
        '
        Me.cmdDelete.Location = New System.Drawing.Point(266, 104)
        Me.cmdDelete.Name = "cmdDelete"
        Me.cmdDelete.Size = New System.Drawing.Size(52, 24)
        Me.cmdDelete.TabIndex = 49
        Me.cmdDelete.Text = "Delete"
        Me.cmdDelete.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(9, 15)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(64, 13)
        Me.Label3.TabIndex = 54
        Me.Label3.Text = "Herd Owner"
        '
        'lstID_HD
        '
        Me.lstID_HD.FormattingEnabled = True
        Me.lstID_HD.Location = New System.Drawing.Point(11, 31)
        Me.lstID_HD.Name = "lstID_HD"
        Me.lstID_HD.Size = New System.Drawing.Size(106, 95)
        Me.lstID_HD.TabIndex = 53
        '
        'txtOWNER
        '
        Me.txtOWNER.Location = New System.Drawing.Point(369, 67)
        Me.txtOWNER.Name = "txtOWNER"
        Me.txtOWNER.Size = New System.Drawing.Size(100, 20)
        Me.txtOWNER.TabIndex = 56
        Me.txtOWNER.Visible = False
        '
        'txtID_OWHD
        '
        Me.txtID_OWHD.Location = New System.Drawing.Point(369, 107)
        Me.txtID_OWHD.Name = "txtID_OWHD"
        Me.txtID_OWHD.Size = New System.Drawing.Size(100, 20)
        Me.txtID_OWHD.TabIndex = 57
        Me.txtID_OWHD.Visible = False
        '
        'lstID_HD2
        '
        Me.lstID_HD2.FormattingEnabled = True
        Me.lstID_HD2.Location = New System.Drawing.Point(140, 31)
        Me.lstID_HD2.Name = "lstID_HD2"
        Me.lstID_HD2.Size = New System.Drawing.Size(120, 95)
        Me.lstID_HD2.TabIndex = 58
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(137, 15)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(70, 13)
        Me.Label4.TabIndex = 59
        Me.Label4.Text = "Herd Number"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(9, 367)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(85, 13)
        Me.Label5.TabIndex = 65
        Me.Label5.Text = "Parameter Detail"
        '
        'txtDef
        '
        Me.txtDef.Location = New System.Drawing.Point(12, 383)
        Me.txtDef.Multiline = True
        Me.txtDef.Name = "txtDef"
        Me.txtDef.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtDef.Size = New System.Drawing.Size(545, 91)
        Me.txtDef.TabIndex = 64
        '
        'frmHerdEdit
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(572, 489)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.txtDef)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.lstID_HD2)
        Me.Controls.Add(Me.txtID_OWHD)
        Me.Controls.Add(Me.txtOWNER)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.lstID_HD)
        Me.Controls.Add(Me.cmdAdd)
        Me.Controls.Add(Me.cmdDelete)
        Me.Controls.Add(Me.cmdSave)
        Me.Controls.Add(Me.cmdEdit)
        Me.Controls.Add(Me.cmdCancelEdit)
        Me.Controls.Add(Me.cmdCancel)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmHerdEdit"
        Me.Text = "Edit APEX Herd Data"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtIDON As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents txtIDMU As System.Windows.Forms.TextBox
    Friend WithEvents txtNCOW As System.Windows.Forms.TextBox
    Friend WithEvents txtI4 As System.Windows.Forms.TextBox
    Friend WithEvents txtI3 As System.Windows.Forms.TextBox
    Friend WithEvents txtI2 As System.Windows.Forms.TextBox
    Friend WithEvents txtI1 As System.Windows.Forms.TextBox
    Friend WithEvents txtVURN As System.Windows.Forms.TextBox
    Friend WithEvents txtDUMP As System.Windows.Forms.TextBox
    Friend WithEvents txtGZRT As System.Windows.Forms.TextBox
    Friend WithEvents txtFFED As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents cmdSave As System.Windows.Forms.Button
    Friend WithEvents cmdEdit As System.Windows.Forms.Button
    Friend WithEvents cmdCancelEdit As System.Windows.Forms.Button
    Friend WithEvents cmdCancel As System.Windows.Forms.Button
    Friend WithEvents cmdAdd As System.Windows.Forms.Button
    Friend WithEvents cmdDelete As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lstID_HD As System.Windows.Forms.ListBox
    Friend WithEvents txtOWNER As System.Windows.Forms.TextBox
    Friend WithEvents txtID_OWHD As System.Windows.Forms.TextBox
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents lstID_HD2 As System.Windows.Forms.ListBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtDef As System.Windows.Forms.TextBox
    Friend WithEvents cmdIDMU As System.Windows.Forms.Button
    Friend WithEvents lblIDMU As System.Windows.Forms.Label
End Class
