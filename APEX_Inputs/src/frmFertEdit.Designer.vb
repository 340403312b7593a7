<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmFertEdit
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
        Dim FCSTLabel As System.Windows.Forms.Label
        Dim FSLTLabel As System.Windows.Forms.Label
        Dim FOCLabel As System.Windows.Forms.Label
        Dim FNH3Label As System.Windows.Forms.Label
        Dim FPOLabel As System.Windows.Forms.Label
        Dim FNOLabel As System.Windows.Forms.Label
        Dim FKLabel As System.Windows.Forms.Label
        Dim FPLabel As System.Windows.Forms.Label
        Dim FNLabel As System.Windows.Forms.Label
        Dim FTIDLabel As System.Windows.Forms.Label
        Dim Label1 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmFertEdit))
        Me.txtFCST = New System.Windows.Forms.TextBox
        Me.txtFSLT = New System.Windows.Forms.TextBox
        Me.txtFOC = New System.Windows.Forms.TextBox
        Me.txtFNH3 = New System.Windows.Forms.TextBox
        Me.txtFPO = New System.Windows.Forms.TextBox
        Me.txtFNO = New System.Windows.Forms.TextBox
        Me.txtFK = New System.Windows.Forms.TextBox
        Me.txtFP = New System.Windows.Forms.TextBox
        Me.txtFN = New System.Windows.Forms.TextBox
        Me.txtFTID = New System.Windows.Forms.TextBox
        Me.lstFTNM = New System.Windows.Forms.ListBox
        Me.cmdAdd = New System.Windows.Forms.Button
        Me.cmdDelete = New System.Windows.Forms.Button
        Me.cmdDefault = New System.Windows.Forms.Button
        Me.cmdSave = New System.Windows.Forms.Button
        Me.cmdEdit = New System.Windows.Forms.Button
        Me.cmdCancelEdit = New System.Windows.Forms.Button
        Me.cmdCancel = New System.Windows.Forms.Button
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Label2 = New System.Windows.Forms.Label
        Me.txtDef = New System.Windows.Forms.TextBox
        Me.txtFERTNAME = New System.Windows.Forms.TextBox
        FCSTLabel = New System.Windows.Forms.Label
        FSLTLabel = New System.Windows.Forms.Label
        FOCLabel = New System.Windows.Forms.Label
        FNH3Label = New System.Windows.Forms.Label
        FPOLabel = New System.Windows.Forms.Label
        FNOLabel = New System.Windows.Forms.Label
        FKLabel = New System.Windows.Forms.Label
        FPLabel = New System.Windows.Forms.Label
        FNLabel = New System.Windows.Forms.Label
        FTIDLabel = New System.Windows.Forms.Label
        Label1 = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'FCSTLabel
        '
        FCSTLabel.AutoSize = True
        FCSTLabel.Location = New System.Drawing.Point(163, 248)
        FCSTLabel.Name = "FCSTLabel"
        FCSTLabel.Size = New System.Drawing.Size(37, 13)
        FCSTLabel.TabIndex = 39
        FCSTLabel.Text = "FCST:"
        '
        'FSLTLabel
        '
        FSLTLabel.AutoSize = True
        FSLTLabel.Location = New System.Drawing.Point(164, 222)
        FSLTLabel.Name = "FSLTLabel"
        FSLTLabel.Size = New System.Drawing.Size(36, 13)
        FSLTLabel.TabIndex = 37
        FSLTLabel.Text = "FSLT:"
        '
        'FOCLabel
        '
        FOCLabel.AutoSize = True
        FOCLabel.Location = New System.Drawing.Point(169, 196)
        FOCLabel.Name = "FOCLabel"
        FOCLabel.Size = New System.Drawing.Size(31, 13)
        FOCLabel.TabIndex = 35
        FOCLabel.Text = "FOC:"
        '
        'FNH3Label
        '
        FNH3Label.AutoSize = True
        FNH3Label.Location = New System.Drawing.Point(162, 170)
        FNH3Label.Name = "FNH3Label"
        FNH3Label.Size = New System.Drawing.Size(38, 13)
        FNH3Label.TabIndex = 33
        FNH3Label.Text = "FNH3:"
        '
        'FPOLabel
        '
        FPOLabel.AutoSize = True
        FPOLabel.Location = New System.Drawing.Point(169, 144)
        FPOLabel.Name = "FPOLabel"
        FPOLabel.Size = New System.Drawing.Size(31, 13)
        FPOLabel.TabIndex = 31
        FPOLabel.Text = "FPO:"
        '
        'FNOLabel
        '
        FNOLabel.AutoSize = True
        FNOLabel.Location = New System.Drawing.Point(168, 118)
        FNOLabel.Name = "FNOLabel"
        FNOLabel.Size = New System.Drawing.Size(32, 13)
        FNOLabel.TabIndex = 29
        FNOLabel.Text = "FNO:"
        '
        'FKLabel
        '
        FKLabel.AutoSize = True
        FKLabel.Location = New System.Drawing.Point(177, 92)
        FKLabel.Name = "FKLabel"
        FKLabel.Size = New System.Drawing.Size(23, 13)
        FKLabel.TabIndex = 27
        FKLabel.Text = "FK:"
        '
        'FPLabel
        '
        FPLabel.AutoSize = True
        FPLabel.Location = New System.Drawing.Point(177, 66)
        FPLabel.Name = "FPLabel"
        FPLabel.Size = New System.Drawing.Size(23, 13)
        FPLabel.TabIndex = 25
        FPLabel.Text = "FP:"
        '
        'FNLabel
        '
        FNLabel.AutoSize = True
        FNLabel.Location = New System.Drawing.Point(176, 40)
        FNLabel.Name = "FNLabel"
        FNLabel.Size = New System.Drawing.Size(24, 13)
        FNLabel.TabIndex = 23
        FNLabel.Text = "FN:"
        '
        'FTIDLabel
        '
        FTIDLabel.AutoSize = True
        FTIDLabel.Location = New System.Drawing.Point(166, 14)
        FTIDLabel.Name = "FTIDLabel"
        FTIDLabel.Size = New System.Drawing.Size(34, 13)
        FTIDLabel.TabIndex = 21
        FTIDLabel.Text = "FTID:"
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.Location = New System.Drawing.Point(11, 14)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(45, 13)
        Label1.TabIndex = 49
        Label1.Text = "Fertilizer"
        '
        'txtFCST
        '
        Me.txtFCST.Location = New System.Drawing.Point(206, 245)
        Me.txtFCST.Name = "txtFCST"
        Me.txtFCST.Size = New System.Drawing.Size(100, 20)
        Me.txtFCST.TabIndex = 40
        '
        'txtFSLT
        '
        Me.txtFSLT.Location = New System.Drawing.Point(206, 219)
        Me.txtFSLT.Name = "txtFSLT"
        Me.txtFSLT.Size = New System.Drawing.Size(100, 20)
        Me.txtFSLT.TabIndex = 38
        '
        'txtFOC
        '
        Me.txtFOC.Location = New System.Drawing.Point(206, 193)
        Me.txtFOC.Name = "txtFOC"
        Me.txtFOC.Size = New System.Drawing.Size(100, 20)
        Me.txtFOC.TabIndex = 36
        '
        'txtFNH3
        '
        Me.txtFNH3.Location = New System.Drawing.Point(206, 167)
        Me.txtFNH3.Name = "txtFNH3"
        Me.txtFNH3.Size = New System.Drawing.Size(100, 20)
        Me.txtFNH3.TabIndex = 34
        '
        'txtFPO
        '
        Me.txtFPO.Location = New System.Drawing.Point(206, 141)
        Me.txtFPO.Name = "txtFPO"
        Me.txtFPO.Size = New System.Drawing.Size(100, 20)
        Me.txtFPO.TabIndex = 32
        '
        'txtFNO
        '
        Me.txtFNO.Location = New System.Drawing.Point(206, 115)
        Me.txtFNO.Name = "txtFNO"
        Me.txtFNO.Size = New System.Drawing.Size(100, 20)
        Me.txtFNO.TabIndex = 30
        '
        'txtFK
        '
        Me.txtFK.Location = New System.Drawing.Point(206, 89)
        Me.txtFK.Name = "txtFK"
        Me.txtFK.Size = New System.Drawing.Size(100, 20)
        Me.txtFK.TabIndex = 28
        '
        'txtFP
        '
        Me.txtFP.Location = New System.Drawing.Point(206, 63)
        Me.txtFP.Name = "txtFP"
        Me.txtFP.Size = New System.Drawing.Size(100, 20)
        Me.txtFP.TabIndex = 26
        '
        'txtFN
        '
        Me.txtFN.Location = New System.Drawing.Point(206, 37)
        Me.txtFN.Name = "txtFN"
        Me.txtFN.Size = New System.Drawing.Size(100, 20)
        Me.txtFN.TabIndex = 24
        '
        'txtFTID
        '
        Me.txtFTID.Enabled = False
        Me.txtFTID.Location = New System.Drawing.Point(206, 11)
        Me.txtFTID.Name = "txtFTID"
        Me.txtFTID.Size = New System.Drawing.Size(100, 20)
        Me.txtFTID.TabIndex = 22
        '
        'lstFTNM
        '
        Me.lstFTNM.FormattingEnabled = True
        Me.lstFTNM.Location = New System.Drawing.Point(12, 39)
        Me.lstFTNM.Name = "lstFTNM"
        Me.lstFTNM.Size = New System.Drawing.Size(138, 160)
        Me.lstFTNM.TabIndex = 41
        '
        'cmdAdd
        '
        Me.cmdAdd.Location = New System.Drawing.Point(12, 234)
        Me.cmdAdd.Name = "cmdAdd"
        Me.cmdAdd.Size = New System.Drawing.Size(64, 31)
        Me.cmdAdd.TabIndex = 43
        Me.cmdAdd.Text = "Add"
        Me.cmdAdd.UseVisualStyleBackColor = True
        '
        'cmdDelete
        '
        Me.cmdDelete.Location = New System.Drawing.Point(86, 234)
        Me.cmdDelete.Name = "cmdDelete"
        Me.cmdDelete.Size = New System.Drawing.Size(64, 31)
        Me.cmdDelete.TabIndex = 42
        Me.cmdDelete.Text = "Delete"
        Me.cmdDelete.UseVisualStyleBackColor = True
        '
        'cmdDefault
        '
        Me.cmdDefault.Enabled = False
        Me.cmdDefault.Location = New System.Drawing.Point(318, 197)
        Me.cmdDefault.Name = "cmdDefault"
        Me.cmdDefault.Size = New System.Drawing.Size(81, 31)
        Me.cmdDefault.TabIndex = 48
        Me.cmdDefault.Text = "Set Default"
        Me.cmdDefault.UseVisualStyleBackColor = True
        '
        'cmdSave
        '
        Me.cmdSave.Enabled = False
        Me.cmdSave.Location = New System.Drawing.Point(318, 159)
        Me.cmdSave.Name = "cmdSave"
        Me.cmdSave.Size = New System.Drawing.Size(81, 31)
        Me.cmdSave.TabIndex = 47
        Me.cmdSave.Text = "Save Edits"
        Me.cmdSave.UseVisualStyleBackColor = True
        '
        'cmdEdit
        '
        Me.cmdEdit.Location = New System.Drawing.Point(318, 83)
        Me.cmdEdit.Name = "cmdEdit"
        Me.cmdEdit.Size = New System.Drawing.Size(81, 31)
        Me.cmdEdit.TabIndex = 46
        Me.cmdEdit.Text = "Edit Fertilizer"
        Me.cmdEdit.UseVisualStyleBackColor = True
        '
        'cmdCancelEdit
        '
        Me.cmdCancelEdit.Enabled = False
        Me.cmdCancelEdit.Location = New System.Drawing.Point(318, 121)
        Me.cmdCancelEdit.Name = "cmdCancelEdit"
        Me.cmdCancelEdit.Size = New System.Drawing.Size(81, 31)
        Me.cmdCancelEdit.TabIndex = 45
        Me.cmdCancelEdit.Text = "Cancel Edits"
        Me.cmdCancelEdit.UseVisualStyleBackColor = True
        '
        'cmdCancel
        '
        Me.cmdCancel.Location = New System.Drawing.Point(318, 236)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(81, 31)
        Me.cmdCancel.TabIndex = 44
        Me.cmdCancel.Text = "Exit"
        Me.cmdCancel.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(11, 273)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(85, 13)
        Me.Label2.TabIndex = 150
        Me.Label2.Text = "Parameter Detail"
        '
        'txtDef
        '
        Me.txtDef.Location = New System.Drawing.Point(12, 289)
        Me.txtDef.Multiline = True
        Me.txtDef.Name = "txtDef"
        Me.txtDef.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtDef.Size = New System.Drawing.Size(387, 113)
        Me.txtDef.TabIndex = 149
        '
        'txtFERTNAME
        '
        Me.txtFERTNAME.Location = New System.Drawing.Point(12, 208)
        Me.txtFERTNAME.Name = "txtFERTNAME"
        Me.txtFERTNAME.Size = New System.Drawing.Size(138, 20)
        Me.txtFERTNAME.TabIndex = 151
        '
        'frmFertEdit
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(411, 414)
        Me.Controls.Add(Me.txtFERTNAME)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.txtDef)
        Me.Controls.Add(Label1)
        Me.Controls.Add(Me.cmdDefault)
        Me.Controls.Add(Me.cmdSave)
        Me.Controls.Add(Me.cmdEdit)
        Me.Controls.Add(Me.cmdCancelEdit)
        Me.Controls.Add(Me.cmdCancel)
        Me.Controls.Add(Me.cmdAdd)
        Me.Controls.Add(Me.cmdDelete)
        Me.Controls.Add(Me.lstFTNM)
        Me.Controls.Add(FCSTLabel)
        Me.Controls.Add(Me.txtFCST)
        Me.Controls.Add(FSLTLabel)
        Me.Controls.Add(Me.txtFSLT)
        Me.Controls.Add(FOCLabel)
        Me.Controls.Add(Me.txtFOC)
        Me.Controls.Add(FNH3Label)
        Me.Controls.Add(Me.txtFNH3)
        Me.Controls.Add(FPOLabel)
        Me.Controls.Add(Me.txtFPO)
        Me.Controls.Add(FNOLabel)
        Me.Controls.Add(Me.txtFNO)
        Me.Controls.Add(FKLabel)
        Me.Controls.Add(Me.txtFK)
        Me.Controls.Add(FPLabel)
        Me.Controls.Add(Me.txtFP)
        Me.Controls.Add(FNLabel)
        Me.Controls.Add(Me.txtFN)
        Me.Controls.Add(FTIDLabel)
        Me.Controls.Add(Me.txtFTID)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmFertEdit"
        Me.Text = "Edit Fertilizer Database"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtFCST As System.Windows.Forms.TextBox
    Friend WithEvents txtFSLT As System.Windows.Forms.TextBox
    Friend WithEvents txtFOC As System.Windows.Forms.TextBox
    Friend WithEvents txtFNH3 As System.Windows.Forms.TextBox
    Friend WithEvents txtFPO As System.Windows.Forms.TextBox
    Friend WithEvents txtFNO As System.Windows.Forms.TextBox
    Friend WithEvents txtFK As System.Windows.Forms.TextBox
    Friend WithEvents txtFP As System.Windows.Forms.TextBox
    Friend WithEvents txtFN As System.Windows.Forms.TextBox
    Friend WithEvents txtFTID As System.Windows.Forms.TextBox
    Friend WithEvents lstFTNM As System.Windows.Forms.ListBox
    Friend WithEvents cmdAdd As System.Windows.Forms.Button
    Friend WithEvents cmdDelete As System.Windows.Forms.Button
    Friend WithEvents cmdDefault As System.Windows.Forms.Button
    Friend WithEvents cmdSave As System.Windows.Forms.Button
    Friend WithEvents cmdEdit As System.Windows.Forms.Button
    Friend WithEvents cmdCancelEdit As System.Windows.Forms.Button
    Friend WithEvents cmdCancel As System.Windows.Forms.Button
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtDef As System.Windows.Forms.TextBox
    Friend WithEvents txtFERTNAME As System.Windows.Forms.TextBox
End Class
