<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPestEditAlt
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
        Dim PCSTLabel As System.Windows.Forms.Label
        Dim PKOCLabel As System.Windows.Forms.Label
        Dim PWOFLabel As System.Windows.Forms.Label
        Dim PHLFLabel As System.Windows.Forms.Label
        Dim PHLSLabel As System.Windows.Forms.Label
        Dim Label1 As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Dim Label3 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPestEditAlt))
        Me.txtPSOL = New System.Windows.Forms.TextBox
        Me.lstPSTN = New System.Windows.Forms.ListBox
        Me.txtPKOC = New System.Windows.Forms.TextBox
        Me.txtPWOF = New System.Windows.Forms.TextBox
        Me.txtPHLF = New System.Windows.Forms.TextBox
        Me.txtPHLS = New System.Windows.Forms.TextBox
        Me.cmdCancel = New System.Windows.Forms.Button
        Me.txtPCST = New System.Windows.Forms.TextBox
        Me.cmdCancelEdit = New System.Windows.Forms.Button
        Me.cmdDelete = New System.Windows.Forms.Button
        Me.cmdAdd = New System.Windows.Forms.Button
        Me.cmdEdit = New System.Windows.Forms.Button
        Me.cmdSave = New System.Windows.Forms.Button
        Me.txtPestID = New System.Windows.Forms.TextBox
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.cmdDefault = New System.Windows.Forms.Button
        Me.Label4 = New System.Windows.Forms.Label
        Me.txtDef = New System.Windows.Forms.TextBox
        PCSTLabel = New System.Windows.Forms.Label
        PKOCLabel = New System.Windows.Forms.Label
        PWOFLabel = New System.Windows.Forms.Label
        PHLFLabel = New System.Windows.Forms.Label
        PHLSLabel = New System.Windows.Forms.Label
        Label1 = New System.Windows.Forms.Label
        Label2 = New System.Windows.Forms.Label
        Label3 = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'PCSTLabel
        '
        PCSTLabel.AutoSize = True
        PCSTLabel.Location = New System.Drawing.Point(160, 173)
        PCSTLabel.Name = "PCSTLabel"
        PCSTLabel.Size = New System.Drawing.Size(38, 13)
        PCSTLabel.TabIndex = 24
        PCSTLabel.Text = "PCST:"
        '
        'PKOCLabel
        '
        PKOCLabel.AutoSize = True
        PKOCLabel.Location = New System.Drawing.Point(159, 147)
        PKOCLabel.Name = "PKOCLabel"
        PKOCLabel.Size = New System.Drawing.Size(39, 13)
        PKOCLabel.TabIndex = 22
        PKOCLabel.Text = "PKOC:"
        '
        'PWOFLabel
        '
        PWOFLabel.AutoSize = True
        PWOFLabel.Location = New System.Drawing.Point(156, 121)
        PWOFLabel.Name = "PWOFLabel"
        PWOFLabel.Size = New System.Drawing.Size(42, 13)
        PWOFLabel.TabIndex = 20
        PWOFLabel.Text = "PWOF:"
        '
        'PHLFLabel
        '
        PHLFLabel.AutoSize = True
        PHLFLabel.Location = New System.Drawing.Point(161, 95)
        PHLFLabel.Name = "PHLFLabel"
        PHLFLabel.Size = New System.Drawing.Size(37, 13)
        PHLFLabel.TabIndex = 18
        PHLFLabel.Text = "PHLF:"
        '
        'PHLSLabel
        '
        PHLSLabel.AutoSize = True
        PHLSLabel.Location = New System.Drawing.Point(160, 69)
        PHLSLabel.Name = "PHLSLabel"
        PHLSLabel.Size = New System.Drawing.Size(38, 13)
        PHLSLabel.TabIndex = 16
        PHLSLabel.Text = "PHLS:"
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.Location = New System.Drawing.Point(161, 42)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(38, 13)
        Label1.TabIndex = 26
        Label1.Text = "PSOL:"
        '
        'Label2
        '
        Label2.AutoSize = True
        Label2.Location = New System.Drawing.Point(156, 12)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(49, 13)
        Label2.TabIndex = 33
        Label2.Text = "PESTID:"
        '
        'Label3
        '
        Label3.AutoSize = True
        Label3.Location = New System.Drawing.Point(12, 9)
        Label3.Name = "Label3"
        Label3.Size = New System.Drawing.Size(81, 13)
        Label3.TabIndex = 37
        Label3.Text = "Pesticide Name"
        '
        'txtPSOL
        '
        Me.txtPSOL.Location = New System.Drawing.Point(204, 35)
        Me.txtPSOL.Name = "txtPSOL"
        Me.txtPSOL.Size = New System.Drawing.Size(100, 20)
        Me.txtPSOL.TabIndex = 0
        '
        'lstPSTN
        '
        Me.lstPSTN.FormattingEnabled = True
        Me.lstPSTN.Location = New System.Drawing.Point(12, 38)
        Me.lstPSTN.Name = "lstPSTN"
        Me.lstPSTN.Size = New System.Drawing.Size(138, 121)
        Me.lstPSTN.TabIndex = 1
        '
        'txtPKOC
        '
        Me.txtPKOC.Location = New System.Drawing.Point(204, 144)
        Me.txtPKOC.Name = "txtPKOC"
        Me.txtPKOC.Size = New System.Drawing.Size(100, 20)
        Me.txtPKOC.TabIndex = 23
        '
        'txtPWOF
        '
        Me.txtPWOF.Location = New System.Drawing.Point(204, 118)
        Me.txtPWOF.Name = "txtPWOF"
        Me.txtPWOF.Size = New System.Drawing.Size(100, 20)
        Me.txtPWOF.TabIndex = 21
        '
        'txtPHLF
        '
        Me.txtPHLF.Location = New System.Drawing.Point(204, 92)
        Me.txtPHLF.Name = "txtPHLF"
        Me.txtPHLF.Size = New System.Drawing.Size(100, 20)
        Me.txtPHLF.TabIndex = 19
        '
        'txtPHLS
        '
        Me.txtPHLS.Location = New System.Drawing.Point(204, 66)
        Me.txtPHLS.Name = "txtPHLS"
        Me.txtPHLS.Size = New System.Drawing.Size(100, 20)
        Me.txtPHLS.TabIndex = 17
        '
        'cmdCancel
        '
        Me.cmdCancel.Location = New System.Drawing.Point(334, 162)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(81, 31)
        Me.cmdCancel.TabIndex = 27
        Me.cmdCancel.Text = "Exit"
        Me.cmdCancel.UseVisualStyleBackColor = True
        '
        'txtPCST
        '
        Me.txtPCST.Location = New System.Drawing.Point(204, 173)
        Me.txtPCST.Name = "txtPCST"
        Me.txtPCST.Size = New System.Drawing.Size(100, 20)
        Me.txtPCST.TabIndex = 28
        '
        'cmdCancelEdit
        '
        Me.cmdCancelEdit.Enabled = False
        Me.cmdCancelEdit.Location = New System.Drawing.Point(334, 47)
        Me.cmdCancelEdit.Name = "cmdCancelEdit"
        Me.cmdCancelEdit.Size = New System.Drawing.Size(81, 31)
        Me.cmdCancelEdit.TabIndex = 29
        Me.cmdCancelEdit.Text = "Cancel Edits"
        Me.cmdCancelEdit.UseVisualStyleBackColor = True
        '
        'cmdDelete
        '
        Me.cmdDelete.Location = New System.Drawing.Point(86, 164)
        Me.cmdDelete.Name = "cmdDelete"
        Me.cmdDelete.Size = New System.Drawing.Size(64, 31)
        Me.cmdDelete.TabIndex = 30
        Me.cmdDelete.Text = "Delete"
        Me.cmdDelete.UseVisualStyleBackColor = True
        '
        'cmdAdd
        '
        Me.cmdAdd.Location = New System.Drawing.Point(12, 164)
        Me.cmdAdd.Name = "cmdAdd"
        Me.cmdAdd.Size = New System.Drawing.Size(64, 31)
        Me.cmdAdd.TabIndex = 31
        Me.cmdAdd.Text = "Add"
        Me.cmdAdd.UseVisualStyleBackColor = True
        '
        'cmdEdit
        '
        Me.cmdEdit.Location = New System.Drawing.Point(334, 9)
        Me.cmdEdit.Name = "cmdEdit"
        Me.cmdEdit.Size = New System.Drawing.Size(81, 31)
        Me.cmdEdit.TabIndex = 34
        Me.cmdEdit.Text = "Edit Pesticide"
        Me.cmdEdit.UseVisualStyleBackColor = True
        '
        'cmdSave
        '
        Me.cmdSave.Enabled = False
        Me.cmdSave.Location = New System.Drawing.Point(334, 85)
        Me.cmdSave.Name = "cmdSave"
        Me.cmdSave.Size = New System.Drawing.Size(81, 31)
        Me.cmdSave.TabIndex = 35
        Me.cmdSave.Text = "Save Edits"
        Me.cmdSave.UseVisualStyleBackColor = True
        '
        'txtPestID
        '
        Me.txtPestID.Location = New System.Drawing.Point(204, 9)
        Me.txtPestID.Name = "txtPestID"
        Me.txtPestID.ReadOnly = True
        Me.txtPestID.Size = New System.Drawing.Size(100, 20)
        Me.txtPestID.TabIndex = 36
        '
        'cmdDefault
        '
        Me.cmdDefault.Enabled = False
        Me.cmdDefault.Location = New System.Drawing.Point(334, 123)
        Me.cmdDefault.Name = "cmdDefault"
        Me.cmdDefault.Size = New System.Drawing.Size(81, 31)
        Me.cmdDefault.TabIndex = 38
        Me.cmdDefault.Text = "Set Default"
        Me.cmdDefault.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(12, 207)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(85, 13)
        Me.Label4.TabIndex = 152
        Me.Label4.Text = "Parameter Detail"
        '
        'txtDef
        '
        Me.txtDef.Location = New System.Drawing.Point(13, 223)
        Me.txtDef.Multiline = True
        Me.txtDef.Name = "txtDef"
        Me.txtDef.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtDef.Size = New System.Drawing.Size(402, 113)
        Me.txtDef.TabIndex = 151
        '
        'frmPestEditAlt
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(429, 355)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.txtDef)
        Me.Controls.Add(Me.cmdDefault)
        Me.Controls.Add(Label3)
        Me.Controls.Add(Me.txtPestID)
        Me.Controls.Add(Me.cmdSave)
        Me.Controls.Add(Me.cmdEdit)
        Me.Controls.Add(Label2)
        Me.Controls.Add(Me.cmdAdd)
        Me.Controls.Add(Me.cmdDelete)
        Me.Controls.Add(Me.cmdCancelEdit)
        Me.Controls.Add(Me.txtPCST)
        Me.Controls.Add(Me.cmdCancel)
        Me.Controls.Add(Label1)
        Me.Controls.Add(PCSTLabel)
        Me.Controls.Add(PKOCLabel)
        Me.Controls.Add(Me.txtPKOC)
        Me.Controls.Add(PWOFLabel)
        Me.Controls.Add(Me.txtPWOF)
        Me.Controls.Add(PHLFLabel)
        Me.Controls.Add(Me.txtPHLF)
        Me.Controls.Add(PHLSLabel)
        Me.Controls.Add(Me.txtPHLS)
        Me.Controls.Add(Me.lstPSTN)
        Me.Controls.Add(Me.txtPSOL)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmPestEditAlt"
        Me.Text = "Edit Pesitcide Database"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtPSOL As System.Windows.Forms.TextBox
    Friend WithEvents lstPSTN As System.Windows.Forms.ListBox
    Friend WithEvents txtPKOC As System.Windows.Forms.TextBox
    Friend WithEvents txtPWOF As System.Windows.Forms.TextBox
    Friend WithEvents txtPHLF As System.Windows.Forms.TextBox
    Friend WithEvents txtPHLS As System.Windows.Forms.TextBox
    Friend WithEvents cmdCancel As System.Windows.Forms.Button
    Friend WithEvents txtPCST As System.Windows.Forms.TextBox
    Friend WithEvents cmdCancelEdit As System.Windows.Forms.Button
    Friend WithEvents cmdDelete As System.Windows.Forms.Button
    Friend WithEvents cmdAdd As System.Windows.Forms.Button
    Friend WithEvents cmdEdit As System.Windows.Forms.Button
    Friend WithEvents cmdSave As System.Windows.Forms.Button
    Friend WithEvents txtPestID As System.Windows.Forms.TextBox
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents cmdDefault As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtDef As System.Windows.Forms.TextBox
End Class
