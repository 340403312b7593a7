Partial Class frmSelPtSrc
    Inherits System.Windows.Forms.Form

#Region "Windows Form Designer generated code "

    Public Sub New()
        MyBase.New()
        'This call is required by the Windows Form Designer.
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing Then
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(Disposing)
    End Sub
    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer
    Friend WithEvents cmdOK As System.Windows.Forms.Button
    Friend WithEvents cmdCancel As System.Windows.Forms.Button
    Friend WithEvents cboSubbasin As System.Windows.Forms.ComboBox
    Friend WithEvents lblSelect As System.Windows.Forms.Label
    Friend WithEvents cmdBrowseFile As System.Windows.Forms.Button
    Friend WithEvents lblFile As System.Windows.Forms.Label
    Friend WithEvents txtFileName As System.Windows.Forms.TextBox
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents cboPest As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSelPtSrc))
        Me.cmdOK = New System.Windows.Forms.Button
        Me.cmdCancel = New System.Windows.Forms.Button
        Me.cboSubbasin = New System.Windows.Forms.ComboBox
        Me.lblSelect = New System.Windows.Forms.Label
        Me.cmdBrowseFile = New System.Windows.Forms.Button
        Me.lblFile = New System.Windows.Forms.Label
        Me.txtFileName = New System.Windows.Forms.TextBox
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.cboPest = New System.Windows.Forms.ComboBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'cmdOK
        '
        Me.cmdOK.Enabled = False
        Me.cmdOK.Location = New System.Drawing.Point(144, 151)
        Me.cmdOK.Name = "cmdOK"
        Me.cmdOK.Size = New System.Drawing.Size(64, 33)
        Me.cmdOK.TabIndex = 84
        Me.cmdOK.Text = "OK"
        '
        'cmdCancel
        '
        Me.cmdCancel.Location = New System.Drawing.Point(67, 151)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(71, 33)
        Me.cmdCancel.TabIndex = 83
        Me.cmdCancel.Text = "Exit"
        '
        'cboSubbasin
        '
        Me.cboSubbasin.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboSubbasin.Location = New System.Drawing.Point(8, 24)
        Me.cboSubbasin.Name = "cboSubbasin"
        Me.cboSubbasin.Size = New System.Drawing.Size(176, 21)
        Me.cboSubbasin.TabIndex = 82
        '
        'lblSelect
        '
        Me.lblSelect.Location = New System.Drawing.Point(8, 8)
        Me.lblSelect.Name = "lblSelect"
        Me.lblSelect.Size = New System.Drawing.Size(142, 16)
        Me.lblSelect.TabIndex = 81
        Me.lblSelect.Text = "Select Point Source"
        '
        'cmdBrowseFile
        '
        Me.cmdBrowseFile.Image = CType(resources.GetObject("cmdBrowseFile.Image"), System.Drawing.Image)
        Me.cmdBrowseFile.Location = New System.Drawing.Point(190, 69)
        Me.cmdBrowseFile.Name = "cmdBrowseFile"
        Me.cmdBrowseFile.Size = New System.Drawing.Size(24, 24)
        Me.cmdBrowseFile.TabIndex = 153
        '
        'lblFile
        '
        Me.lblFile.Location = New System.Drawing.Point(8, 54)
        Me.lblFile.Name = "lblFile"
        Me.lblFile.Size = New System.Drawing.Size(200, 16)
        Me.lblFile.TabIndex = 152
        Me.lblFile.Text = "Daily Loading File:"
        '
        'txtFileName
        '
        Me.txtFileName.Location = New System.Drawing.Point(8, 73)
        Me.txtFileName.Name = "txtFileName"
        Me.txtFileName.Size = New System.Drawing.Size(176, 20)
        Me.txtFileName.TabIndex = 151
        '
        'OpenFileDialog1
        '
        '
        'cboPest
        '
        Me.cboPest.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboPest.Location = New System.Drawing.Point(8, 118)
        Me.cboPest.Name = "cboPest"
        Me.cboPest.Size = New System.Drawing.Size(176, 21)
        Me.cboPest.TabIndex = 155
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(8, 102)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(142, 16)
        Me.Label1.TabIndex = 154
        Me.Label1.Text = "Routing Pesticide"
        '
        'frmSelPtSrc
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(226, 209)
        Me.Controls.Add(Me.cboPest)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.cmdBrowseFile)
        Me.Controls.Add(Me.lblFile)
        Me.Controls.Add(Me.txtFileName)
        Me.Controls.Add(Me.cmdOK)
        Me.Controls.Add(Me.cmdCancel)
        Me.Controls.Add(Me.cboSubbasin)
        Me.Controls.Add(Me.lblSelect)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmSelPtSrc"
        Me.Text = "Select Point Source"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
#End Region

End Class
