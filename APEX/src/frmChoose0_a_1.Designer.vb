<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmChoose0_a_1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents cmbFields As System.Windows.Forms.ComboBox
    Public WithEvents c As System.Windows.Forms.GroupBox
    Friend WithEvents cmdOK As System.Windows.Forms.Button
    Friend WithEvents cmdCancel As System.Windows.Forms.Button
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmChoose0_a_1))
        Me.cmbFields = New System.Windows.Forms.ComboBox
        Me.c = New System.Windows.Forms.GroupBox
        Me.cmdOK = New System.Windows.Forms.Button
        Me.cmdCancel = New System.Windows.Forms.Button
        Me.c.SuspendLayout()
        Me.SuspendLayout()
        '
        'cmbFields
        '
        Me.cmbFields.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbFields.Location = New System.Drawing.Point(8, 24)
        Me.cmbFields.Name = "cmbFields"
        Me.cmbFields.Size = New System.Drawing.Size(160, 22)
        Me.cmbFields.TabIndex = 0
        '
        'c
        '
        Me.c.BackColor = System.Drawing.SystemColors.Control
        Me.c.Controls.Add(Me.cmbFields)
        Me.c.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c.ForeColor = System.Drawing.SystemColors.ControlText
        Me.c.Location = New System.Drawing.Point(8, 16)
        Me.c.Name = "c"
        Me.c.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.c.Size = New System.Drawing.Size(208, 64)
        Me.c.TabIndex = 28
        Me.c.TabStop = False
        Me.c.Text = "Pick field grid code values:"
        '
        'cmdOK
        '
        Me.cmdOK.Location = New System.Drawing.Point(232, 24)
        Me.cmdOK.Name = "cmdOK"
        Me.cmdOK.Size = New System.Drawing.Size(80, 23)
        Me.cmdOK.TabIndex = 29
        Me.cmdOK.Text = "OK"
        '
        'cmdCancel
        '
        Me.cmdCancel.Location = New System.Drawing.Point(232, 56)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(80, 24)
        Me.cmdCancel.TabIndex = 30
        Me.cmdCancel.Text = "Cancel"
        '
        'frmChoose0_a_1
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(328, 93)
        Me.Controls.Add(Me.cmdCancel)
        Me.Controls.Add(Me.cmdOK)
        Me.Controls.Add(Me.c)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmChoose0_a_1"
        Me.Text = "Land Use/Soils Grid Code"
        Me.c.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
