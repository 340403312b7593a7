<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSiteEdit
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
        Dim SITE_IDLabel As System.Windows.Forms.Label
        Dim YLATLabel As System.Windows.Forms.Label
        Dim YLOGLabel As System.Windows.Forms.Label
        Dim ELEVLabel As System.Windows.Forms.Label
        Dim APMLabel As System.Windows.Forms.Label
        Dim CO2XLabel As System.Windows.Forms.Label
        Dim CQNXLabel As System.Windows.Forms.Label
        Dim RFNXLabel As System.Windows.Forms.Label
        Dim UPRLabel As System.Windows.Forms.Label
        Dim UNRLabel As System.Windows.Forms.Label
        Dim FPSO1Label As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Dim Label3 As System.Windows.Forms.Label
        Dim BCHLLabel As System.Windows.Forms.Label
        Dim FIR0Label As System.Windows.Forms.Label
        Dim GWSPLabel As System.Windows.Forms.Label
        Dim BCHSLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSiteEdit))
        Me.txtYLAT = New System.Windows.Forms.TextBox
        Me.txtYLOG = New System.Windows.Forms.TextBox
        Me.txtELEV = New System.Windows.Forms.TextBox
        Me.txtAPM = New System.Windows.Forms.TextBox
        Me.txtCO2X = New System.Windows.Forms.TextBox
        Me.txtCQNX = New System.Windows.Forms.TextBox
        Me.txtRFNX = New System.Windows.Forms.TextBox
        Me.txtUPR = New System.Windows.Forms.TextBox
        Me.txtUNR = New System.Windows.Forms.TextBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.txtFPSO1 = New System.Windows.Forms.TextBox
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.dgWeather = New System.Windows.Forms.DataGridView
        Me.StationID = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.StationName = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Fraction = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.cmdDelSta = New System.Windows.Forms.Button
        Me.cmdAddSta = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.lstStations = New System.Windows.Forms.ListBox
        Me.cmdSave = New System.Windows.Forms.Button
        Me.cmdEdit = New System.Windows.Forms.Button
        Me.cmdCancelEdit = New System.Windows.Forms.Button
        Me.cmdCancel = New System.Windows.Forms.Button
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Label5 = New System.Windows.Forms.Label
        Me.txtDef = New System.Windows.Forms.TextBox
        Me.lstSITE_ID = New System.Windows.Forms.ListBox
        Me.txtCmt2 = New System.Windows.Forms.TextBox
        Me.txtCMT3 = New System.Windows.Forms.TextBox
        Me.txtFIR0 = New System.Windows.Forms.TextBox
        Me.txtBCHL = New System.Windows.Forms.TextBox
        Me.txtGWSP = New System.Windows.Forms.TextBox
        Me.txtBCHS = New System.Windows.Forms.TextBox
        SITE_IDLabel = New System.Windows.Forms.Label
        YLATLabel = New System.Windows.Forms.Label
        YLOGLabel = New System.Windows.Forms.Label
        ELEVLabel = New System.Windows.Forms.Label
        APMLabel = New System.Windows.Forms.Label
        CO2XLabel = New System.Windows.Forms.Label
        CQNXLabel = New System.Windows.Forms.Label
        RFNXLabel = New System.Windows.Forms.Label
        UPRLabel = New System.Windows.Forms.Label
        UNRLabel = New System.Windows.Forms.Label
        FPSO1Label = New System.Windows.Forms.Label
        Label2 = New System.Windows.Forms.Label
        Label3 = New System.Windows.Forms.Label
        BCHLLabel = New System.Windows.Forms.Label
        FIR0Label = New System.Windows.Forms.Label
        GWSPLabel = New System.Windows.Forms.Label
        BCHSLabel = New System.Windows.Forms.Label
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.dgWeather, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'SITE_IDLabel
        '
        SITE_IDLabel.AutoSize = True
        SITE_IDLabel.Location = New System.Drawing.Point(9, 15)
        SITE_IDLabel.Name = "SITE_IDLabel"
        SITE_IDLabel.Size = New System.Drawing.Size(48, 13)
        SITE_IDLabel.TabIndex = 1
        SITE_IDLabel.Text = "SITE ID:"
        '
        'YLATLabel
        '
        YLATLabel.AutoSize = True
        YLATLabel.Location = New System.Drawing.Point(9, 55)
        YLATLabel.Name = "YLATLabel"
        YLATLabel.Size = New System.Drawing.Size(37, 13)
        YLATLabel.TabIndex = 3
        YLATLabel.Text = "YLAT:"
        '
        'YLOGLabel
        '
        YLOGLabel.AutoSize = True
        YLOGLabel.Location = New System.Drawing.Point(7, 29)
        YLOGLabel.Name = "YLOGLabel"
        YLOGLabel.Size = New System.Drawing.Size(39, 13)
        YLOGLabel.TabIndex = 5
        YLOGLabel.Text = "YLOG:"
        '
        'ELEVLabel
        '
        ELEVLabel.AutoSize = True
        ELEVLabel.Location = New System.Drawing.Point(9, 81)
        ELEVLabel.Name = "ELEVLabel"
        ELEVLabel.Size = New System.Drawing.Size(37, 13)
        ELEVLabel.TabIndex = 7
        ELEVLabel.Text = "ELEV:"
        '
        'APMLabel
        '
        APMLabel.AutoSize = True
        APMLabel.Location = New System.Drawing.Point(19, 22)
        APMLabel.Name = "APMLabel"
        APMLabel.Size = New System.Drawing.Size(33, 13)
        APMLabel.TabIndex = 9
        APMLabel.Text = "APM:"
        '
        'CO2XLabel
        '
        CO2XLabel.AutoSize = True
        CO2XLabel.Location = New System.Drawing.Point(163, 22)
        CO2XLabel.Name = "CO2XLabel"
        CO2XLabel.Size = New System.Drawing.Size(38, 13)
        CO2XLabel.TabIndex = 11
        CO2XLabel.Text = "CO2X:"
        '
        'CQNXLabel
        '
        CQNXLabel.AutoSize = True
        CQNXLabel.Location = New System.Drawing.Point(324, 22)
        CQNXLabel.Name = "CQNXLabel"
        CQNXLabel.Size = New System.Drawing.Size(40, 13)
        CQNXLabel.TabIndex = 13
        CQNXLabel.Text = "CQNX:"
        '
        'RFNXLabel
        '
        RFNXLabel.AutoSize = True
        RFNXLabel.Location = New System.Drawing.Point(13, 48)
        RFNXLabel.Name = "RFNXLabel"
        RFNXLabel.Size = New System.Drawing.Size(39, 13)
        RFNXLabel.TabIndex = 15
        RFNXLabel.Text = "RFNX:"
        '
        'UPRLabel
        '
        UPRLabel.AutoSize = True
        UPRLabel.Location = New System.Drawing.Point(168, 48)
        UPRLabel.Name = "UPRLabel"
        UPRLabel.Size = New System.Drawing.Size(33, 13)
        UPRLabel.TabIndex = 17
        UPRLabel.Text = "UPR:"
        '
        'UNRLabel
        '
        UNRLabel.AutoSize = True
        UNRLabel.Location = New System.Drawing.Point(330, 48)
        UNRLabel.Name = "UNRLabel"
        UNRLabel.Size = New System.Drawing.Size(34, 13)
        UNRLabel.TabIndex = 19
        UNRLabel.Text = "UNR:"
        '
        'FPSO1Label
        '
        FPSO1Label.AutoSize = True
        FPSO1Label.Location = New System.Drawing.Point(167, 101)
        FPSO1Label.Name = "FPSO1Label"
        FPSO1Label.Size = New System.Drawing.Size(44, 13)
        FPSO1Label.TabIndex = 20
        FPSO1Label.Text = "FPSO1:"
        '
        'Label2
        '
        Label2.AutoSize = True
        Label2.Location = New System.Drawing.Point(213, 51)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(53, 13)
        Label2.TabIndex = 66
        Label2.Text = "SITE File:"
        '
        'Label3
        '
        Label3.AutoSize = True
        Label3.Location = New System.Drawing.Point(9, 100)
        Label3.Name = "Label3"
        Label3.Size = New System.Drawing.Size(90, 13)
        Label3.TabIndex = 68
        Label3.Text = "SITE Description:"
        '
        'txtYLAT
        '
        Me.txtYLAT.Location = New System.Drawing.Point(52, 52)
        Me.txtYLAT.Name = "txtYLAT"
        Me.txtYLAT.Size = New System.Drawing.Size(100, 20)
        Me.txtYLAT.TabIndex = 4
        '
        'txtYLOG
        '
        Me.txtYLOG.Location = New System.Drawing.Point(52, 26)
        Me.txtYLOG.Name = "txtYLOG"
        Me.txtYLOG.Size = New System.Drawing.Size(100, 20)
        Me.txtYLOG.TabIndex = 6
        '
        'txtELEV
        '
        Me.txtELEV.Location = New System.Drawing.Point(52, 78)
        Me.txtELEV.Name = "txtELEV"
        Me.txtELEV.Size = New System.Drawing.Size(100, 20)
        Me.txtELEV.TabIndex = 8
        '
        'txtAPM
        '
        Me.txtAPM.Location = New System.Drawing.Point(54, 19)
        Me.txtAPM.Name = "txtAPM"
        Me.txtAPM.Size = New System.Drawing.Size(100, 20)
        Me.txtAPM.TabIndex = 10
        '
        'txtCO2X
        '
        Me.txtCO2X.Location = New System.Drawing.Point(207, 19)
        Me.txtCO2X.Name = "txtCO2X"
        Me.txtCO2X.Size = New System.Drawing.Size(100, 20)
        Me.txtCO2X.TabIndex = 12
        '
        'txtCQNX
        '
        Me.txtCQNX.Location = New System.Drawing.Point(370, 19)
        Me.txtCQNX.Name = "txtCQNX"
        Me.txtCQNX.Size = New System.Drawing.Size(100, 20)
        Me.txtCQNX.TabIndex = 14
        '
        'txtRFNX
        '
        Me.txtRFNX.Location = New System.Drawing.Point(54, 45)
        Me.txtRFNX.Name = "txtRFNX"
        Me.txtRFNX.Size = New System.Drawing.Size(100, 20)
        Me.txtRFNX.TabIndex = 16
        '
        'txtUPR
        '
        Me.txtUPR.Location = New System.Drawing.Point(207, 45)
        Me.txtUPR.Name = "txtUPR"
        Me.txtUPR.Size = New System.Drawing.Size(100, 20)
        Me.txtUPR.TabIndex = 18
        '
        'txtUNR
        '
        Me.txtUNR.Location = New System.Drawing.Point(370, 45)
        Me.txtUNR.Name = "txtUNR"
        Me.txtUNR.Size = New System.Drawing.Size(100, 20)
        Me.txtUNR.TabIndex = 20
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.txtELEV)
        Me.GroupBox1.Controls.Add(ELEVLabel)
        Me.GroupBox1.Controls.Add(Me.txtYLOG)
        Me.GroupBox1.Controls.Add(YLOGLabel)
        Me.GroupBox1.Controls.Add(Me.txtYLAT)
        Me.GroupBox1.Controls.Add(YLATLabel)
        Me.GroupBox1.Location = New System.Drawing.Point(319, 15)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(182, 106)
        Me.GroupBox1.TabIndex = 21
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Location Data"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(BCHSLabel)
        Me.GroupBox2.Controls.Add(Me.txtBCHS)
        Me.GroupBox2.Controls.Add(BCHLLabel)
        Me.GroupBox2.Controls.Add(Me.txtFIR0)
        Me.GroupBox2.Controls.Add(Me.txtBCHL)
        Me.GroupBox2.Controls.Add(FIR0Label)
        Me.GroupBox2.Controls.Add(GWSPLabel)
        Me.GroupBox2.Controls.Add(Me.txtGWSP)
        Me.GroupBox2.Controls.Add(FPSO1Label)
        Me.GroupBox2.Controls.Add(Me.txtFPSO1)
        Me.GroupBox2.Controls.Add(Me.txtAPM)
        Me.GroupBox2.Controls.Add(APMLabel)
        Me.GroupBox2.Controls.Add(UNRLabel)
        Me.GroupBox2.Controls.Add(Me.txtRFNX)
        Me.GroupBox2.Controls.Add(Me.txtUNR)
        Me.GroupBox2.Controls.Add(RFNXLabel)
        Me.GroupBox2.Controls.Add(UPRLabel)
        Me.GroupBox2.Controls.Add(Me.txtCO2X)
        Me.GroupBox2.Controls.Add(Me.txtUPR)
        Me.GroupBox2.Controls.Add(CO2XLabel)
        Me.GroupBox2.Controls.Add(CQNXLabel)
        Me.GroupBox2.Controls.Add(Me.txtCQNX)
        Me.GroupBox2.Location = New System.Drawing.Point(6, 127)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(495, 129)
        Me.GroupBox2.TabIndex = 22
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Watershed Data"
        '
        'txtFPSO1
        '
        Me.txtFPSO1.Location = New System.Drawing.Point(217, 98)
        Me.txtFPSO1.Name = "txtFPSO1"
        Me.txtFPSO1.Size = New System.Drawing.Size(253, 20)
        Me.txtFPSO1.TabIndex = 21
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.dgWeather)
        Me.GroupBox3.Controls.Add(Me.cmdDelSta)
        Me.GroupBox3.Controls.Add(Me.cmdAddSta)
        Me.GroupBox3.Controls.Add(Me.Label1)
        Me.GroupBox3.Controls.Add(Me.lstStations)
        Me.GroupBox3.Location = New System.Drawing.Point(6, 263)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(495, 216)
        Me.GroupBox3.TabIndex = 23
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Spatially Distributed Weather Stations"
        '
        'dgWeather
        '
        Me.dgWeather.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgWeather.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.StationID, Me.StationName, Me.Fraction})
        Me.dgWeather.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnEnter
        Me.dgWeather.Location = New System.Drawing.Point(156, 28)
        Me.dgWeather.Name = "dgWeather"
        Me.dgWeather.Size = New System.Drawing.Size(324, 170)
        Me.dgWeather.TabIndex = 4
        '
        'StationID
        '
        Me.StationID.HeaderText = "Station ID"
        Me.StationID.Name = "StationID"
        Me.StationID.ReadOnly = True
        Me.StationID.Width = 70
        '
        'StationName
        '
        Me.StationName.HeaderText = "Station Name"
        Me.StationName.Name = "StationName"
        Me.StationName.ReadOnly = True
        Me.StationName.Width = 140
        '
        'Fraction
        '
        Me.Fraction.HeaderText = "Watershed Fraction"
        Me.Fraction.Name = "Fraction"
        Me.Fraction.Width = 70
        '
        'cmdDelSta
        '
        Me.cmdDelSta.Enabled = False
        Me.cmdDelSta.Location = New System.Drawing.Point(74, 174)
        Me.cmdDelSta.Name = "cmdDelSta"
        Me.cmdDelSta.Size = New System.Drawing.Size(61, 23)
        Me.cmdDelSta.TabIndex = 3
        Me.cmdDelSta.Text = "Delete"
        Me.cmdDelSta.UseVisualStyleBackColor = True
        '
        'cmdAddSta
        '
        Me.cmdAddSta.Enabled = False
        Me.cmdAddSta.Location = New System.Drawing.Point(18, 174)
        Me.cmdAddSta.Name = "cmdAddSta"
        Me.cmdAddSta.Size = New System.Drawing.Size(50, 23)
        Me.cmdAddSta.TabIndex = 2
        Me.cmdAddSta.Text = "Add"
        Me.cmdAddSta.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(18, 28)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(88, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Choose a Station"
        '
        'lstStations
        '
        Me.lstStations.FormattingEnabled = True
        Me.lstStations.Location = New System.Drawing.Point(18, 47)
        Me.lstStations.Name = "lstStations"
        Me.lstStations.Size = New System.Drawing.Size(120, 121)
        Me.lstStations.TabIndex = 0
        '
        'cmdSave
        '
        Me.cmdSave.Enabled = False
        Me.cmdSave.Location = New System.Drawing.Point(516, 410)
        Me.cmdSave.Name = "cmdSave"
        Me.cmdSave.Size = New System.Drawing.Size(81, 31)
        Me.cmdSave.TabIndex = 47
        Me.cmdSave.Text = "Save Edits"
        Me.cmdSave.UseVisualStyleBackColor = True
        '
        'cmdEdit
        '
        Me.cmdEdit.Location = New System.Drawing.Point(516, 334)
        Me.cmdEdit.Name = "cmdEdit"
        Me.cmdEdit.Size = New System.Drawing.Size(81, 31)
        Me.cmdEdit.TabIndex = 46
        Me.cmdEdit.Text = "Edit Site"
        Me.cmdEdit.UseVisualStyleBackColor = True
        '
        'cmdCancelEdit
        '
        Me.cmdCancelEdit.Enabled = False
        Me.cmdCancelEdit.Location = New System.Drawing.Point(516, 372)
        Me.cmdCancelEdit.Name = "cmdCancelEdit"
        Me.cmdCancelEdit.Size = New System.Drawing.Size(81, 31)
        Me.cmdCancelEdit.TabIndex = 45
        Me.cmdCancelEdit.Text = "Cancel Edits"
        Me.cmdCancelEdit.UseVisualStyleBackColor = True
        '
        'cmdCancel
        '
        Me.cmdCancel.Location = New System.Drawing.Point(516, 448)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(81, 31)
        Me.cmdCancel.TabIndex = 44
        Me.cmdCancel.Text = "Exit"
        Me.cmdCancel.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(3, 483)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(85, 13)
        Me.Label5.TabIndex = 63
        Me.Label5.Text = "Parameter Detail"
        '
        'txtDef
        '
        Me.txtDef.Location = New System.Drawing.Point(6, 499)
        Me.txtDef.Multiline = True
        Me.txtDef.Name = "txtDef"
        Me.txtDef.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtDef.Size = New System.Drawing.Size(591, 91)
        Me.txtDef.TabIndex = 62
        '
        'lstSITE_ID
        '
        Me.lstSITE_ID.FormattingEnabled = True
        Me.lstSITE_ID.Location = New System.Drawing.Point(12, 31)
        Me.lstSITE_ID.Name = "lstSITE_ID"
        Me.lstSITE_ID.Size = New System.Drawing.Size(129, 56)
        Me.lstSITE_ID.TabIndex = 64
        '
        'txtCmt2
        '
        Me.txtCmt2.Enabled = False
        Me.txtCmt2.Location = New System.Drawing.Point(213, 67)
        Me.txtCmt2.Name = "txtCmt2"
        Me.txtCmt2.Size = New System.Drawing.Size(100, 20)
        Me.txtCmt2.TabIndex = 65
        '
        'txtCMT3
        '
        Me.txtCMT3.Location = New System.Drawing.Point(102, 97)
        Me.txtCMT3.Name = "txtCMT3"
        Me.txtCMT3.Size = New System.Drawing.Size(211, 20)
        Me.txtCMT3.TabIndex = 67
        '
        'BCHLLabel
        '
        BCHLLabel.AutoSize = True
        BCHLLabel.Location = New System.Drawing.Point(330, 74)
        BCHLLabel.Name = "BCHLLabel"
        BCHLLabel.Size = New System.Drawing.Size(38, 13)
        BCHLLabel.TabIndex = 26
        BCHLLabel.Text = "BCHL:"
        '
        'txtFIR0
        '
        Me.txtFIR0.Location = New System.Drawing.Point(54, 71)
        Me.txtFIR0.Name = "txtFIR0"
        Me.txtFIR0.Size = New System.Drawing.Size(100, 20)
        Me.txtFIR0.TabIndex = 23
        '
        'txtBCHL
        '
        Me.txtBCHL.Location = New System.Drawing.Point(370, 71)
        Me.txtBCHL.Name = "txtBCHL"
        Me.txtBCHL.Size = New System.Drawing.Size(100, 20)
        Me.txtBCHL.TabIndex = 27
        '
        'FIR0Label
        '
        FIR0Label.AutoSize = True
        FIR0Label.Location = New System.Drawing.Point(18, 74)
        FIR0Label.Name = "FIR0Label"
        FIR0Label.Size = New System.Drawing.Size(33, 13)
        FIR0Label.TabIndex = 22
        FIR0Label.Text = "FIR0:"
        '
        'GWSPLabel
        '
        GWSPLabel.AutoSize = True
        GWSPLabel.Location = New System.Drawing.Point(163, 74)
        GWSPLabel.Name = "GWSPLabel"
        GWSPLabel.Size = New System.Drawing.Size(43, 13)
        GWSPLabel.TabIndex = 24
        GWSPLabel.Text = "GWSP:"
        '
        'txtGWSP
        '
        Me.txtGWSP.Location = New System.Drawing.Point(207, 71)
        Me.txtGWSP.Name = "txtGWSP"
        Me.txtGWSP.Size = New System.Drawing.Size(100, 20)
        Me.txtGWSP.TabIndex = 25
        '
        'BCHSLabel
        '
        BCHSLabel.AutoSize = True
        BCHSLabel.Location = New System.Drawing.Point(14, 101)
        BCHSLabel.Name = "BCHSLabel"
        BCHSLabel.Size = New System.Drawing.Size(39, 13)
        BCHSLabel.TabIndex = 28
        BCHSLabel.Text = "BCHS:"
        '
        'txtBCHS
        '
        Me.txtBCHS.Location = New System.Drawing.Point(54, 98)
        Me.txtBCHS.Name = "txtBCHS"
        Me.txtBCHS.Size = New System.Drawing.Size(100, 20)
        Me.txtBCHS.TabIndex = 29
        '
        'frmSiteEdit
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(614, 597)
        Me.Controls.Add(Label3)
        Me.Controls.Add(Me.txtCMT3)
        Me.Controls.Add(Label2)
        Me.Controls.Add(Me.txtCmt2)
        Me.Controls.Add(Me.lstSITE_ID)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.txtDef)
        Me.Controls.Add(Me.cmdSave)
        Me.Controls.Add(Me.cmdEdit)
        Me.Controls.Add(Me.cmdCancelEdit)
        Me.Controls.Add(Me.cmdCancel)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(SITE_IDLabel)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmSiteEdit"
        Me.Text = "Edit Site File"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.dgWeather, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtYLAT As System.Windows.Forms.TextBox
    Friend WithEvents txtYLOG As System.Windows.Forms.TextBox
    Friend WithEvents txtELEV As System.Windows.Forms.TextBox
    Friend WithEvents txtAPM As System.Windows.Forms.TextBox
    Friend WithEvents txtCO2X As System.Windows.Forms.TextBox
    Friend WithEvents txtCQNX As System.Windows.Forms.TextBox
    Friend WithEvents txtRFNX As System.Windows.Forms.TextBox
    Friend WithEvents txtUPR As System.Windows.Forms.TextBox
    Friend WithEvents txtUNR As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents txtFPSO1 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents cmdSave As System.Windows.Forms.Button
    Friend WithEvents cmdEdit As System.Windows.Forms.Button
    Friend WithEvents cmdCancelEdit As System.Windows.Forms.Button
    Friend WithEvents cmdCancel As System.Windows.Forms.Button
    Friend WithEvents cmdDelSta As System.Windows.Forms.Button
    Friend WithEvents cmdAddSta As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lstStations As System.Windows.Forms.ListBox
    Friend WithEvents dgWeather As System.Windows.Forms.DataGridView
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtDef As System.Windows.Forms.TextBox
    Friend WithEvents lstSITE_ID As System.Windows.Forms.ListBox
    Friend WithEvents txtCmt2 As System.Windows.Forms.TextBox
    Friend WithEvents txtCMT3 As System.Windows.Forms.TextBox
    Friend WithEvents StationID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StationName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Fraction As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents txtFIR0 As System.Windows.Forms.TextBox
    Friend WithEvents txtBCHL As System.Windows.Forms.TextBox
    Friend WithEvents txtGWSP As System.Windows.Forms.TextBox
    Friend WithEvents txtBCHS As System.Windows.Forms.TextBox
End Class
