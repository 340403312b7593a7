Partial Class frmChoose0
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    Friend WithEvents cmdOpen2 As System.Windows.Forms.Button
    Friend WithEvents optView As System.Windows.Forms.RadioButton
    Friend WithEvents optDisk As System.Windows.Forms.RadioButton
    Friend WithEvents optStatsgo As System.Windows.Forms.RadioButton
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmChoose0))
        Me.cmdOpen2 = New System.Windows.Forms.Button
        Me.optView = New System.Windows.Forms.RadioButton
        Me.optDisk = New System.Windows.Forms.RadioButton
        Me.optStatsgo = New System.Windows.Forms.RadioButton
        Me.SuspendLayout()
        '
        'cmdOpen2
        '
        Me.cmdOpen2.Location = New System.Drawing.Point(96, 104)
        Me.cmdOpen2.Name = "cmdOpen2"
        Me.cmdOpen2.Size = New System.Drawing.Size(56, 32)
        Me.cmdOpen2.TabIndex = 0
        Me.cmdOpen2.Text = "Open"
        '
        'optView
        '
        Me.optView.Location = New System.Drawing.Point(8, 8)
        Me.optView.Name = "optView"
        Me.optView.Size = New System.Drawing.Size(216, 24)
        Me.optView.TabIndex = 1
        Me.optView.Text = "Select Land Use layer(s) from the map"
        '
        'optDisk
        '
        Me.optDisk.Location = New System.Drawing.Point(8, 40)
        Me.optDisk.Name = "optDisk"
        Me.optDisk.Size = New System.Drawing.Size(216, 24)
        Me.optDisk.TabIndex = 2
        Me.optDisk.Text = "Load Land Use dataset(s) from disk"
        '
        'optStatsgo
        '
        Me.optStatsgo.Location = New System.Drawing.Point(8, 72)
        Me.optStatsgo.Name = "optStatsgo"
        Me.optStatsgo.Size = New System.Drawing.Size(232, 24)
        Me.optStatsgo.TabIndex = 3
        Me.optStatsgo.Text = "Load ArcAPEX US STATSGO from disk"
        Me.optStatsgo.Visible = False
        '
        'frmChoose0
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(256, 150)
        Me.Controls.Add(Me.optStatsgo)
        Me.Controls.Add(Me.optDisk)
        Me.Controls.Add(Me.optView)
        Me.Controls.Add(Me.cmdOpen2)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmChoose0"
        Me.Text = "Select Land Use Data"
        Me.ResumeLayout(False)

    End Sub

End Class
