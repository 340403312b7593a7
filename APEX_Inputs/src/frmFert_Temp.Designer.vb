<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmFert_Temp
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmFert_Temp))
        Dim FTIDLabel As System.Windows.Forms.Label
        Dim FNLabel As System.Windows.Forms.Label
        Dim FPLabel As System.Windows.Forms.Label
        Dim FKLabel As System.Windows.Forms.Label
        Dim FNOLabel As System.Windows.Forms.Label
        Dim FPOLabel As System.Windows.Forms.Label
        Dim FNH3Label As System.Windows.Forms.Label
        Dim FOCLabel As System.Windows.Forms.Label
        Dim FSLTLabel As System.Windows.Forms.Label
        Dim FCSTLabel As System.Windows.Forms.Label
        Me.DsApexDb = New APEX_Inputs.dsApexDb
        Me.TblFERTCOMBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TblFERTCOMTableAdapter = New APEX_Inputs.dsApexDbTableAdapters.tblFERTCOMTableAdapter
        Me.TblFERTCOMBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton
        Me.TblFERTCOMBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton
        Me.FTIDTextBox = New System.Windows.Forms.TextBox
        Me.FNTextBox = New System.Windows.Forms.TextBox
        Me.FPTextBox = New System.Windows.Forms.TextBox
        Me.FKTextBox = New System.Windows.Forms.TextBox
        Me.FNOTextBox = New System.Windows.Forms.TextBox
        Me.FPOTextBox = New System.Windows.Forms.TextBox
        Me.FNH3TextBox = New System.Windows.Forms.TextBox
        Me.FOCTextBox = New System.Windows.Forms.TextBox
        Me.FSLTTextBox = New System.Windows.Forms.TextBox
        Me.FCSTTextBox = New System.Windows.Forms.TextBox
        FTIDLabel = New System.Windows.Forms.Label
        FNLabel = New System.Windows.Forms.Label
        FPLabel = New System.Windows.Forms.Label
        FKLabel = New System.Windows.Forms.Label
        FNOLabel = New System.Windows.Forms.Label
        FPOLabel = New System.Windows.Forms.Label
        FNH3Label = New System.Windows.Forms.Label
        FOCLabel = New System.Windows.Forms.Label
        FSLTLabel = New System.Windows.Forms.Label
        FCSTLabel = New System.Windows.Forms.Label
        CType(Me.DsApexDb, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblFERTCOMBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblFERTCOMBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TblFERTCOMBindingNavigator.SuspendLayout()
        Me.SuspendLayout()
        '
        'DsApexDb
        '
        Me.DsApexDb.DataSetName = "dsApexDb"
        Me.DsApexDb.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TblFERTCOMBindingSource
        '
        Me.TblFERTCOMBindingSource.DataMember = "tblFERTCOM"
        Me.TblFERTCOMBindingSource.DataSource = Me.DsApexDb
        '
        'TblFERTCOMTableAdapter
        '
        Me.TblFERTCOMTableAdapter.ClearBeforeFill = True
        '
        'TblFERTCOMBindingNavigator
        '
        Me.TblFERTCOMBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.TblFERTCOMBindingNavigator.BindingSource = Me.TblFERTCOMBindingSource
        Me.TblFERTCOMBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.TblFERTCOMBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.TblFERTCOMBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.TblFERTCOMBindingNavigatorSaveItem})
        Me.TblFERTCOMBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.TblFERTCOMBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.TblFERTCOMBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.TblFERTCOMBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.TblFERTCOMBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.TblFERTCOMBindingNavigator.Name = "TblFERTCOMBindingNavigator"
        Me.TblFERTCOMBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.TblFERTCOMBindingNavigator.Size = New System.Drawing.Size(654, 25)
        Me.TblFERTCOMBindingNavigator.TabIndex = 0
        Me.TblFERTCOMBindingNavigator.Text = "BindingNavigator1"
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveFirstItem.Text = "Move first"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMovePreviousItem.Text = "Move previous"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorPositionItem
        '
        Me.BindingNavigatorPositionItem.AccessibleName = "Position"
        Me.BindingNavigatorPositionItem.AutoSize = False
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(50, 23)
        Me.BindingNavigatorPositionItem.Text = "0"
        Me.BindingNavigatorPositionItem.ToolTipText = "Current position"
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(42, 22)
        Me.BindingNavigatorCountItem.Text = "of {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "Total number of items"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem.Image = CType(resources.GetObject("BindingNavigatorMoveNextItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveNextItem.Text = "Move next"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveLastItem.Text = "Move last"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorAddNewItem
        '
        Me.BindingNavigatorAddNewItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorAddNewItem.Image = CType(resources.GetObject("BindingNavigatorAddNewItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        Me.BindingNavigatorAddNewItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorAddNewItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorAddNewItem.Text = "Add new"
        '
        'BindingNavigatorDeleteItem
        '
        Me.BindingNavigatorDeleteItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorDeleteItem.Image = CType(resources.GetObject("BindingNavigatorDeleteItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
        Me.BindingNavigatorDeleteItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorDeleteItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorDeleteItem.Text = "Delete"
        '
        'TblFERTCOMBindingNavigatorSaveItem
        '
        Me.TblFERTCOMBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.TblFERTCOMBindingNavigatorSaveItem.Image = CType(resources.GetObject("TblFERTCOMBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.TblFERTCOMBindingNavigatorSaveItem.Name = "TblFERTCOMBindingNavigatorSaveItem"
        Me.TblFERTCOMBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.TblFERTCOMBindingNavigatorSaveItem.Text = "Save Data"
        '
        'FTIDLabel
        '
        FTIDLabel.AutoSize = True
        FTIDLabel.Location = New System.Drawing.Point(302, 82)
        FTIDLabel.Name = "FTIDLabel"
        FTIDLabel.Size = New System.Drawing.Size(34, 13)
        FTIDLabel.TabIndex = 1
        FTIDLabel.Text = "FTID:"
        '
        'FTIDTextBox
        '
        Me.FTIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblFERTCOMBindingSource, "FTID", True))
        Me.FTIDTextBox.Location = New System.Drawing.Point(342, 79)
        Me.FTIDTextBox.Name = "FTIDTextBox"
        Me.FTIDTextBox.Size = New System.Drawing.Size(100, 20)
        Me.FTIDTextBox.TabIndex = 2
        '
        'FNLabel
        '
        FNLabel.AutoSize = True
        FNLabel.Location = New System.Drawing.Point(312, 108)
        FNLabel.Name = "FNLabel"
        FNLabel.Size = New System.Drawing.Size(24, 13)
        FNLabel.TabIndex = 3
        FNLabel.Text = "FN:"
        '
        'FNTextBox
        '
        Me.FNTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblFERTCOMBindingSource, "FN", True))
        Me.FNTextBox.Location = New System.Drawing.Point(342, 105)
        Me.FNTextBox.Name = "FNTextBox"
        Me.FNTextBox.Size = New System.Drawing.Size(100, 20)
        Me.FNTextBox.TabIndex = 4
        '
        'FPLabel
        '
        FPLabel.AutoSize = True
        FPLabel.Location = New System.Drawing.Point(313, 134)
        FPLabel.Name = "FPLabel"
        FPLabel.Size = New System.Drawing.Size(23, 13)
        FPLabel.TabIndex = 5
        FPLabel.Text = "FP:"
        AddHandler FPLabel.Click, AddressOf Me.FPLabel_Click
        '
        'FPTextBox
        '
        Me.FPTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblFERTCOMBindingSource, "FP", True))
        Me.FPTextBox.Location = New System.Drawing.Point(342, 131)
        Me.FPTextBox.Name = "FPTextBox"
        Me.FPTextBox.Size = New System.Drawing.Size(100, 20)
        Me.FPTextBox.TabIndex = 6
        '
        'FKLabel
        '
        FKLabel.AutoSize = True
        FKLabel.Location = New System.Drawing.Point(313, 160)
        FKLabel.Name = "FKLabel"
        FKLabel.Size = New System.Drawing.Size(23, 13)
        FKLabel.TabIndex = 7
        FKLabel.Text = "FK:"
        '
        'FKTextBox
        '
        Me.FKTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblFERTCOMBindingSource, "FK", True))
        Me.FKTextBox.Location = New System.Drawing.Point(342, 157)
        Me.FKTextBox.Name = "FKTextBox"
        Me.FKTextBox.Size = New System.Drawing.Size(100, 20)
        Me.FKTextBox.TabIndex = 8
        '
        'FNOLabel
        '
        FNOLabel.AutoSize = True
        FNOLabel.Location = New System.Drawing.Point(304, 186)
        FNOLabel.Name = "FNOLabel"
        FNOLabel.Size = New System.Drawing.Size(32, 13)
        FNOLabel.TabIndex = 9
        FNOLabel.Text = "FNO:"
        '
        'FNOTextBox
        '
        Me.FNOTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblFERTCOMBindingSource, "FNO", True))
        Me.FNOTextBox.Location = New System.Drawing.Point(342, 183)
        Me.FNOTextBox.Name = "FNOTextBox"
        Me.FNOTextBox.Size = New System.Drawing.Size(100, 20)
        Me.FNOTextBox.TabIndex = 10
        '
        'FPOLabel
        '
        FPOLabel.AutoSize = True
        FPOLabel.Location = New System.Drawing.Point(305, 212)
        FPOLabel.Name = "FPOLabel"
        FPOLabel.Size = New System.Drawing.Size(31, 13)
        FPOLabel.TabIndex = 11
        FPOLabel.Text = "FPO:"
        '
        'FPOTextBox
        '
        Me.FPOTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblFERTCOMBindingSource, "FPO", True))
        Me.FPOTextBox.Location = New System.Drawing.Point(342, 209)
        Me.FPOTextBox.Name = "FPOTextBox"
        Me.FPOTextBox.Size = New System.Drawing.Size(100, 20)
        Me.FPOTextBox.TabIndex = 12
        '
        'FNH3Label
        '
        FNH3Label.AutoSize = True
        FNH3Label.Location = New System.Drawing.Point(298, 238)
        FNH3Label.Name = "FNH3Label"
        FNH3Label.Size = New System.Drawing.Size(38, 13)
        FNH3Label.TabIndex = 13
        FNH3Label.Text = "FNH3:"
        '
        'FNH3TextBox
        '
        Me.FNH3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblFERTCOMBindingSource, "FNH3", True))
        Me.FNH3TextBox.Location = New System.Drawing.Point(342, 235)
        Me.FNH3TextBox.Name = "FNH3TextBox"
        Me.FNH3TextBox.Size = New System.Drawing.Size(100, 20)
        Me.FNH3TextBox.TabIndex = 14
        '
        'FOCLabel
        '
        FOCLabel.AutoSize = True
        FOCLabel.Location = New System.Drawing.Point(305, 264)
        FOCLabel.Name = "FOCLabel"
        FOCLabel.Size = New System.Drawing.Size(31, 13)
        FOCLabel.TabIndex = 15
        FOCLabel.Text = "FOC:"
        '
        'FOCTextBox
        '
        Me.FOCTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblFERTCOMBindingSource, "FOC", True))
        Me.FOCTextBox.Location = New System.Drawing.Point(342, 261)
        Me.FOCTextBox.Name = "FOCTextBox"
        Me.FOCTextBox.Size = New System.Drawing.Size(100, 20)
        Me.FOCTextBox.TabIndex = 16
        '
        'FSLTLabel
        '
        FSLTLabel.AutoSize = True
        FSLTLabel.Location = New System.Drawing.Point(300, 290)
        FSLTLabel.Name = "FSLTLabel"
        FSLTLabel.Size = New System.Drawing.Size(36, 13)
        FSLTLabel.TabIndex = 17
        FSLTLabel.Text = "FSLT:"
        '
        'FSLTTextBox
        '
        Me.FSLTTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblFERTCOMBindingSource, "FSLT", True))
        Me.FSLTTextBox.Location = New System.Drawing.Point(342, 287)
        Me.FSLTTextBox.Name = "FSLTTextBox"
        Me.FSLTTextBox.Size = New System.Drawing.Size(100, 20)
        Me.FSLTTextBox.TabIndex = 18
        '
        'FCSTLabel
        '
        FCSTLabel.AutoSize = True
        FCSTLabel.Location = New System.Drawing.Point(299, 316)
        FCSTLabel.Name = "FCSTLabel"
        FCSTLabel.Size = New System.Drawing.Size(37, 13)
        FCSTLabel.TabIndex = 19
        FCSTLabel.Text = "FCST:"
        '
        'FCSTTextBox
        '
        Me.FCSTTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblFERTCOMBindingSource, "FCST", True))
        Me.FCSTTextBox.Location = New System.Drawing.Point(342, 313)
        Me.FCSTTextBox.Name = "FCSTTextBox"
        Me.FCSTTextBox.Size = New System.Drawing.Size(100, 20)
        Me.FCSTTextBox.TabIndex = 20
        '
        'frmFert_Temp
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(654, 499)
        Me.Controls.Add(FCSTLabel)
        Me.Controls.Add(Me.FCSTTextBox)
        Me.Controls.Add(FSLTLabel)
        Me.Controls.Add(Me.FSLTTextBox)
        Me.Controls.Add(FOCLabel)
        Me.Controls.Add(Me.FOCTextBox)
        Me.Controls.Add(FNH3Label)
        Me.Controls.Add(Me.FNH3TextBox)
        Me.Controls.Add(FPOLabel)
        Me.Controls.Add(Me.FPOTextBox)
        Me.Controls.Add(FNOLabel)
        Me.Controls.Add(Me.FNOTextBox)
        Me.Controls.Add(FKLabel)
        Me.Controls.Add(Me.FKTextBox)
        Me.Controls.Add(FPLabel)
        Me.Controls.Add(Me.FPTextBox)
        Me.Controls.Add(FNLabel)
        Me.Controls.Add(Me.FNTextBox)
        Me.Controls.Add(FTIDLabel)
        Me.Controls.Add(Me.FTIDTextBox)
        Me.Controls.Add(Me.TblFERTCOMBindingNavigator)
        Me.Name = "frmFert_Temp"
        Me.Text = "frmFert_Temp"
        CType(Me.DsApexDb, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblFERTCOMBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblFERTCOMBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TblFERTCOMBindingNavigator.ResumeLayout(False)
        Me.TblFERTCOMBindingNavigator.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DsApexDb As APEX_Inputs.dsApexDb
    Friend WithEvents TblFERTCOMBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TblFERTCOMTableAdapter As APEX_Inputs.dsApexDbTableAdapters.tblFERTCOMTableAdapter
    Friend WithEvents TblFERTCOMBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorAddNewItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorDeleteItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TblFERTCOMBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents FTIDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents FNTextBox As System.Windows.Forms.TextBox
    Friend WithEvents FPTextBox As System.Windows.Forms.TextBox
    Friend WithEvents FKTextBox As System.Windows.Forms.TextBox
    Friend WithEvents FNOTextBox As System.Windows.Forms.TextBox
    Friend WithEvents FPOTextBox As System.Windows.Forms.TextBox
    Friend WithEvents FNH3TextBox As System.Windows.Forms.TextBox
    Friend WithEvents FOCTextBox As System.Windows.Forms.TextBox
    Friend WithEvents FSLTTextBox As System.Windows.Forms.TextBox
    Friend WithEvents FCSTTextBox As System.Windows.Forms.TextBox
End Class
