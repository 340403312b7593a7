<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmChoose0_a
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

    Friend WithEvents optShp0 As System.Windows.Forms.RadioButton
    Friend WithEvents optGrid0 As System.Windows.Forms.RadioButton
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents ListBox2 As System.Windows.Forms.ListBox
    Friend WithEvents cmdOpen3 As System.Windows.Forms.Button
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmChoose0_a))
        Me.optShp0 = New System.Windows.Forms.RadioButton
        Me.optGrid0 = New System.Windows.Forms.RadioButton
        Me.ListBox1 = New System.Windows.Forms.ListBox
        Me.ListBox2 = New System.Windows.Forms.ListBox
        Me.cmdOpen3 = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'optShp0
        '
        Me.optShp0.Location = New System.Drawing.Point(168, 16)
        Me.optShp0.Name = "optShp0"
        Me.optShp0.Size = New System.Drawing.Size(160, 24)
        Me.optShp0.TabIndex = 0
        Me.optShp0.Text = "Shapefile or Feature Class"
        '
        'optGrid0
        '
        Me.optGrid0.Location = New System.Drawing.Point(8, 16)
        Me.optGrid0.Name = "optGrid0"
        Me.optGrid0.TabIndex = 1
        Me.optGrid0.Text = "Grid"
        '
        'ListBox1
        '
        Me.ListBox1.Location = New System.Drawing.Point(8, 48)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.SelectionMode = System.Windows.Forms.SelectionMode.MultiSimple
        Me.ListBox1.Size = New System.Drawing.Size(144, 121)
        Me.ListBox1.TabIndex = 2
        '
        'ListBox2
        '
        Me.ListBox2.Location = New System.Drawing.Point(168, 48)
        Me.ListBox2.Name = "ListBox2"
        Me.ListBox2.SelectionMode = System.Windows.Forms.SelectionMode.MultiSimple
        Me.ListBox2.Size = New System.Drawing.Size(152, 121)
        Me.ListBox2.TabIndex = 3
        '
        'cmdOpen3
        '
        Me.cmdOpen3.Enabled = False
        Me.cmdOpen3.Location = New System.Drawing.Point(128, 176)
        Me.cmdOpen3.Name = "cmdOpen3"
        Me.cmdOpen3.Size = New System.Drawing.Size(64, 32)
        Me.cmdOpen3.TabIndex = 4
        Me.cmdOpen3.Text = "Open"
        '
        'frmChoose0_a
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(328, 213)
        Me.Controls.Add(Me.cmdOpen3)
        Me.Controls.Add(Me.ListBox2)
        Me.Controls.Add(Me.ListBox1)
        Me.Controls.Add(Me.optGrid0)
        Me.Controls.Add(Me.optShp0)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmChoose0_a"
        Me.Text = "Select layer(s) from map"
        Me.ResumeLayout(False)

    End Sub

End Class
