<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmWindEdit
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
        Me.lstSTATION = New System.Windows.Forms.ListBox
        Me.lblWID = New System.Windows.Forms.Label
        Me.txtWID = New System.Windows.Forms.TextBox
        Me.lblSTATE = New System.Windows.Forms.Label
        Me.txtSTATE = New System.Windows.Forms.TextBox
        Me.lblLAT = New System.Windows.Forms.Label
        Me.txtLAT = New System.Windows.Forms.TextBox
        Me.lblLON = New System.Windows.Forms.Label
        Me.txtLON = New System.Windows.Forms.TextBox
        Me.lblELEV = New System.Windows.Forms.Label
        Me.txtELEV = New System.Windows.Forms.TextBox
        Me.lblFNAME = New System.Windows.Forms.Label
        Me.txtFNAME = New System.Windows.Forms.TextBox
        Me.cmdAdd = New System.Windows.Forms.Button
        Me.cmdDelete = New System.Windows.Forms.Button
        Me.cmdDefault = New System.Windows.Forms.Button
        Me.cmdEdit = New System.Windows.Forms.Button
        Me.cmdSave = New System.Windows.Forms.Button
        Me.cmdCancelEdit = New System.Windows.Forms.Button
        Me.cmdCancel = New System.Windows.Forms.Button
        Me.Label4 = New System.Windows.Forms.Label
        Me.txtDef = New System.Windows.Forms.TextBox
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.TabPage6 = New System.Windows.Forms.TabPage()
        Me.TabPage7 = New System.Windows.Forms.TabPage()
        Me.TabPage8 = New System.Windows.Forms.TabPage()
        Me.TabPage9 = New System.Windows.Forms.TabPage()
        Me.TabPage10 = New System.Windows.Forms.TabPage()
        Me.TabPage11 = New System.Windows.Forms.TabPage()
        Me.TabPage12 = New System.Windows.Forms.TabPage()
        Me.TabControl1.SuspendLayout()
        Me.SuspendLayout()
        '
        'lstSTATION
        '
        Me.lstSTATION.Location = New System.Drawing.Point(12, 12)
        Me.lstSTATION.Name = "lstSTATION"
        Me.lstSTATION.Size = New System.Drawing.Size(150, 180)
        Me.lstSTATION.TabIndex = 0
        Me.lstSTATION.FormattingEnabled = True
        '
        'lblWID
        '
        Me.lblWID.Location = New System.Drawing.Point(172, 15)
        Me.lblWID.Name = "lblWID"
        Me.lblWID.Size = New System.Drawing.Size(70, 13)
        Me.lblWID.TabIndex = 1
        Me.lblWID.Text = "WID:"
        '
        'txtWID
        '
        Me.txtWID.Location = New System.Drawing.Point(244, 12)
        Me.txtWID.Name = "txtWID"
        Me.txtWID.Size = New System.Drawing.Size(110, 20)
        Me.txtWID.TabIndex = 2
        Me.txtWID.Enabled = False
        '
        'lblSTATE
        '
        Me.lblSTATE.Location = New System.Drawing.Point(372, 15)
        Me.lblSTATE.Name = "lblSTATE"
        Me.lblSTATE.Size = New System.Drawing.Size(70, 13)
        Me.lblSTATE.TabIndex = 3
        Me.lblSTATE.Text = "STATE:"
        '
        'txtSTATE
        '
        Me.txtSTATE.Location = New System.Drawing.Point(444, 12)
        Me.txtSTATE.Name = "txtSTATE"
        Me.txtSTATE.Size = New System.Drawing.Size(110, 20)
        Me.txtSTATE.TabIndex = 4
        '
        'lblLAT
        '
        Me.lblLAT.Location = New System.Drawing.Point(572, 15)
        Me.lblLAT.Name = "lblLAT"
        Me.lblLAT.Size = New System.Drawing.Size(70, 13)
        Me.lblLAT.TabIndex = 5
        Me.lblLAT.Text = "LAT:"
        '
        'txtLAT
        '
        Me.txtLAT.Location = New System.Drawing.Point(644, 12)
        Me.txtLAT.Name = "txtLAT"
        Me.txtLAT.Size = New System.Drawing.Size(110, 20)
        Me.txtLAT.TabIndex = 6
        '
        'lblLON
        '
        Me.lblLON.Location = New System.Drawing.Point(172, 41)
        Me.lblLON.Name = "lblLON"
        Me.lblLON.Size = New System.Drawing.Size(70, 13)
        Me.lblLON.TabIndex = 7
        Me.lblLON.Text = "LON:"
        '
        'txtLON
        '
        Me.txtLON.Location = New System.Drawing.Point(244, 38)
        Me.txtLON.Name = "txtLON"
        Me.txtLON.Size = New System.Drawing.Size(110, 20)
        Me.txtLON.TabIndex = 8
        '
        'lblELEV
        '
        Me.lblELEV.Location = New System.Drawing.Point(372, 41)
        Me.lblELEV.Name = "lblELEV"
        Me.lblELEV.Size = New System.Drawing.Size(70, 13)
        Me.lblELEV.TabIndex = 9
        Me.lblELEV.Text = "ELEV:"
        '
        'txtELEV
        '
        Me.txtELEV.Location = New System.Drawing.Point(444, 38)
        Me.txtELEV.Name = "txtELEV"
        Me.txtELEV.Size = New System.Drawing.Size(110, 20)
        Me.txtELEV.TabIndex = 10
        '
        'lblFNAME
        '
        Me.lblFNAME.Location = New System.Drawing.Point(572, 41)
        Me.lblFNAME.Name = "lblFNAME"
        Me.lblFNAME.Size = New System.Drawing.Size(70, 13)
        Me.lblFNAME.TabIndex = 11
        Me.lblFNAME.Text = "FNAME:"
        '
        'txtFNAME
        '
        Me.txtFNAME.Location = New System.Drawing.Point(644, 38)
        Me.txtFNAME.Name = "txtFNAME"
        Me.txtFNAME.Size = New System.Drawing.Size(110, 20)
        Me.txtFNAME.TabIndex = 12
        '
        'cmdAdd
        '
        Me.cmdAdd.Location = New System.Drawing.Point(12, 590)
        Me.cmdAdd.Name = "cmdAdd"
        Me.cmdAdd.Size = New System.Drawing.Size(80, 28)
        Me.cmdAdd.TabIndex = 13
        Me.cmdAdd.Text = "Add"
        Me.cmdAdd.UseVisualStyleBackColor = True
        '
        'cmdDelete
        '
        Me.cmdDelete.Location = New System.Drawing.Point(96, 590)
        Me.cmdDelete.Name = "cmdDelete"
        Me.cmdDelete.Size = New System.Drawing.Size(80, 28)
        Me.cmdDelete.TabIndex = 14
        Me.cmdDelete.Text = "Delete"
        Me.cmdDelete.UseVisualStyleBackColor = True
        '
        'cmdDefault
        '
        Me.cmdDefault.Location = New System.Drawing.Point(180, 590)
        Me.cmdDefault.Name = "cmdDefault"
        Me.cmdDefault.Size = New System.Drawing.Size(80, 28)
        Me.cmdDefault.TabIndex = 15
        Me.cmdDefault.Text = "Set Default"
        Me.cmdDefault.UseVisualStyleBackColor = True
        '
        'cmdEdit
        '
        Me.cmdEdit.Location = New System.Drawing.Point(264, 590)
        Me.cmdEdit.Name = "cmdEdit"
        Me.cmdEdit.Size = New System.Drawing.Size(80, 28)
        Me.cmdEdit.TabIndex = 16
        Me.cmdEdit.Text = "Edit"
        Me.cmdEdit.UseVisualStyleBackColor = True
        '
        'cmdSave
        '
        Me.cmdSave.Location = New System.Drawing.Point(348, 590)
        Me.cmdSave.Name = "cmdSave"
        Me.cmdSave.Size = New System.Drawing.Size(80, 28)
        Me.cmdSave.TabIndex = 17
        Me.cmdSave.Text = "Save Edits"
        Me.cmdSave.UseVisualStyleBackColor = True
        '
        'cmdCancelEdit
        '
        Me.cmdCancelEdit.Location = New System.Drawing.Point(432, 590)
        Me.cmdCancelEdit.Name = "cmdCancelEdit"
        Me.cmdCancelEdit.Size = New System.Drawing.Size(80, 28)
        Me.cmdCancelEdit.TabIndex = 18
        Me.cmdCancelEdit.Text = "Cancel Edits"
        Me.cmdCancelEdit.UseVisualStyleBackColor = True
        '
        'cmdCancel
        '
        Me.cmdCancel.Location = New System.Drawing.Point(516, 590)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(80, 28)
        Me.cmdCancel.TabIndex = 19
        Me.cmdCancel.Text = "Exit"
        Me.cmdCancel.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(12, 626)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(150, 13)
        Me.Label4.TabIndex = 20
        Me.Label4.Text = "Parameter Detail"
        Me.Label4.AutoSize = True
        '
        'txtDef
        '
        Me.txtDef.Location = New System.Drawing.Point(12, 642)
        Me.txtDef.Name = "txtDef"
        Me.txtDef.Size = New System.Drawing.Size(584, 70)
        Me.txtDef.TabIndex = 21
        Me.txtDef.Multiline = True
        Me.txtDef.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Controls.Add(Me.TabPage6)
        Me.TabControl1.Controls.Add(Me.TabPage7)
        Me.TabControl1.Controls.Add(Me.TabPage8)
        Me.TabControl1.Controls.Add(Me.TabPage9)
        Me.TabControl1.Controls.Add(Me.TabPage10)
        Me.TabControl1.Controls.Add(Me.TabPage11)
        Me.TabControl1.Controls.Add(Me.TabPage12)
        Me.TabControl1.Location = New System.Drawing.Point(3, 206)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(565, 374)
        Me.TabControl1.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(557, 348)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Jan"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'TabPage2
        '
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(674, 348)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Feb"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'TabPage3
        '
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(674, 348)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Mar"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'TabPage4
        '
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(674, 348)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "Apr"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'TabPage5
        '
        Me.TabPage5.Location = New System.Drawing.Point(4, 22)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Size = New System.Drawing.Size(674, 348)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "May"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'TabPage6
        '
        Me.TabPage6.Location = New System.Drawing.Point(4, 22)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Size = New System.Drawing.Size(674, 348)
        Me.TabPage6.TabIndex = 5
        Me.TabPage6.Text = "Jun"
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'TabPage7
        '
        Me.TabPage7.Location = New System.Drawing.Point(4, 22)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Size = New System.Drawing.Size(674, 348)
        Me.TabPage7.TabIndex = 6
        Me.TabPage7.Text = "Jul"
        Me.TabPage7.UseVisualStyleBackColor = True
        '
        'TabPage8
        '
        Me.TabPage8.Location = New System.Drawing.Point(4, 22)
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Size = New System.Drawing.Size(674, 348)
        Me.TabPage8.TabIndex = 7
        Me.TabPage8.Text = "Aug"
        Me.TabPage8.UseVisualStyleBackColor = True
        '
        'TabPage9
        '
        Me.TabPage9.Location = New System.Drawing.Point(4, 22)
        Me.TabPage9.Name = "TabPage9"
        Me.TabPage9.Size = New System.Drawing.Size(674, 348)
        Me.TabPage9.TabIndex = 8
        Me.TabPage9.Text = "Sep"
        Me.TabPage9.UseVisualStyleBackColor = True
        '
        'TabPage10
        '
        Me.TabPage10.Location = New System.Drawing.Point(4, 22)
        Me.TabPage10.Name = "TabPage10"
        Me.TabPage10.Size = New System.Drawing.Size(674, 348)
        Me.TabPage10.TabIndex = 9
        Me.TabPage10.Text = "Oct"
        Me.TabPage10.UseVisualStyleBackColor = True
        '
        'TabPage11
        '
        Me.TabPage11.Location = New System.Drawing.Point(4, 22)
        Me.TabPage11.Name = "TabPage11"
        Me.TabPage11.Size = New System.Drawing.Size(674, 348)
        Me.TabPage11.TabIndex = 10
        Me.TabPage11.Text = "Nov"
        Me.TabPage11.UseVisualStyleBackColor = True
        '
        'TabPage12
        '
        Me.TabPage12.Location = New System.Drawing.Point(4, 22)
        Me.TabPage12.Name = "TabPage12"
        Me.TabPage12.Size = New System.Drawing.Size(674, 348)
        Me.TabPage12.TabIndex = 11
        Me.TabPage12.Text = "Dec"
        Me.TabPage12.UseVisualStyleBackColor = True
        '
        'frmWindEdit
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(780, 720)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.lstSTATION)
        Me.Controls.Add(Me.lblWID)
        Me.Controls.Add(Me.txtWID)
        Me.Controls.Add(Me.lblSTATE)
        Me.Controls.Add(Me.txtSTATE)
        Me.Controls.Add(Me.lblLAT)
        Me.Controls.Add(Me.txtLAT)
        Me.Controls.Add(Me.lblLON)
        Me.Controls.Add(Me.txtLON)
        Me.Controls.Add(Me.lblELEV)
        Me.Controls.Add(Me.txtELEV)
        Me.Controls.Add(Me.lblFNAME)
        Me.Controls.Add(Me.txtFNAME)
        Me.Controls.Add(Me.cmdAdd)
        Me.Controls.Add(Me.cmdDelete)
        Me.Controls.Add(Me.cmdDefault)
        Me.Controls.Add(Me.cmdEdit)
        Me.Controls.Add(Me.cmdSave)
        Me.Controls.Add(Me.cmdCancelEdit)
        Me.Controls.Add(Me.cmdCancel)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.txtDef)
        Me.Name = "frmWindEdit"
        Me.Text = "Edit Wind Database"
        Me.TabControl1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage6 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage7 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage8 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage9 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage10 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage11 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage12 As System.Windows.Forms.TabPage
    Friend WithEvents lstSTATION As System.Windows.Forms.ListBox
    Friend WithEvents lblWID As System.Windows.Forms.Label
    Friend WithEvents txtWID As System.Windows.Forms.TextBox
    Friend WithEvents lblSTATE As System.Windows.Forms.Label
    Friend WithEvents txtSTATE As System.Windows.Forms.TextBox
    Friend WithEvents lblLAT As System.Windows.Forms.Label
    Friend WithEvents txtLAT As System.Windows.Forms.TextBox
    Friend WithEvents lblLON As System.Windows.Forms.Label
    Friend WithEvents txtLON As System.Windows.Forms.TextBox
    Friend WithEvents lblELEV As System.Windows.Forms.Label
    Friend WithEvents txtELEV As System.Windows.Forms.TextBox
    Friend WithEvents lblFNAME As System.Windows.Forms.Label
    Friend WithEvents txtFNAME As System.Windows.Forms.TextBox
    Friend WithEvents cmdAdd As System.Windows.Forms.Button
    Friend WithEvents cmdDelete As System.Windows.Forms.Button
    Friend WithEvents cmdDefault As System.Windows.Forms.Button
    Friend WithEvents cmdEdit As System.Windows.Forms.Button
    Friend WithEvents cmdSave As System.Windows.Forms.Button
    Friend WithEvents cmdCancelEdit As System.Windows.Forms.Button
    Friend WithEvents cmdCancel As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtDef As System.Windows.Forms.TextBox
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
End Class
