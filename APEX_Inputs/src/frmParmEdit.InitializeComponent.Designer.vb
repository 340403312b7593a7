Partial Class frmParmEdit

    ''' <summary>
    ''' Creates the declared controls, each named as its field, in a plain layout.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim P1Label As System.Windows.Forms.Label
        Dim P2Label As System.Windows.Forms.Label
        Dim P3Label As System.Windows.Forms.Label
        Dim P4Label As System.Windows.Forms.Label
        Dim P5Label As System.Windows.Forms.Label
        Dim P6Label As System.Windows.Forms.Label
        Dim P7Label As System.Windows.Forms.Label
        Dim P8Label As System.Windows.Forms.Label
        Dim P9Label As System.Windows.Forms.Label
        Dim P10Label As System.Windows.Forms.Label
        Dim P11Label As System.Windows.Forms.Label
        Dim P12Label As System.Windows.Forms.Label
        Dim P13Label As System.Windows.Forms.Label
        Dim P14Label As System.Windows.Forms.Label
        Dim P15Label As System.Windows.Forms.Label
        Dim P16Label As System.Windows.Forms.Label
        Dim P17Label As System.Windows.Forms.Label
        Dim P18Label As System.Windows.Forms.Label
        Dim P19Label As System.Windows.Forms.Label
        Dim P20Label As System.Windows.Forms.Label
        Dim P21Label As System.Windows.Forms.Label
        Dim P22Label As System.Windows.Forms.Label
        Dim P23Label As System.Windows.Forms.Label
        Dim P24Label As System.Windows.Forms.Label
        Dim P25Label As System.Windows.Forms.Label
        Dim P26Label As System.Windows.Forms.Label
        Dim P27Label As System.Windows.Forms.Label
        Dim P28Label As System.Windows.Forms.Label
        Dim P29Label As System.Windows.Forms.Label
        Dim P30Label As System.Windows.Forms.Label
        Dim P31Label As System.Windows.Forms.Label
        Dim P32Label As System.Windows.Forms.Label
        Dim P33Label As System.Windows.Forms.Label
        Dim P34Label As System.Windows.Forms.Label
        Dim P35Label As System.Windows.Forms.Label
        Dim P36Label As System.Windows.Forms.Label
        Dim P37Label As System.Windows.Forms.Label
        Dim P38Label As System.Windows.Forms.Label
        Dim P39Label As System.Windows.Forms.Label
        Dim P40Label As System.Windows.Forms.Label
        Dim P41Label As System.Windows.Forms.Label
        Dim P42Label As System.Windows.Forms.Label
        Dim P43Label As System.Windows.Forms.Label
        Dim P44Label As System.Windows.Forms.Label
        Dim P45Label As System.Windows.Forms.Label
        Dim P46Label As System.Windows.Forms.Label
        Dim P47Label As System.Windows.Forms.Label
        Dim P48Label As System.Windows.Forms.Label
        Dim P49Label As System.Windows.Forms.Label
        Dim P50Label As System.Windows.Forms.Label
        Dim P51Label As System.Windows.Forms.Label
        Dim P52Label As System.Windows.Forms.Label
        Dim P53Label As System.Windows.Forms.Label
        Dim P54Label As System.Windows.Forms.Label
        Dim P55Label As System.Windows.Forms.Label
        Dim P56Label As System.Windows.Forms.Label
        Dim P57Label As System.Windows.Forms.Label
        Dim P58Label As System.Windows.Forms.Label
        Dim P59Label As System.Windows.Forms.Label
        Dim P60Label As System.Windows.Forms.Label
        Dim P61Label As System.Windows.Forms.Label
        Dim P62Label As System.Windows.Forms.Label
        Dim P63Label As System.Windows.Forms.Label
        Dim P64Label As System.Windows.Forms.Label
        Dim P65Label As System.Windows.Forms.Label
        Dim P66Label As System.Windows.Forms.Label
        Dim P67Label As System.Windows.Forms.Label
        Dim P68Label As System.Windows.Forms.Label
        Dim P69Label As System.Windows.Forms.Label
        Dim P70Label As System.Windows.Forms.Label
        Dim P71Label As System.Windows.Forms.Label
        Dim P72Label As System.Windows.Forms.Label
        Dim P73Label As System.Windows.Forms.Label
        Dim P74Label As System.Windows.Forms.Label
        Dim P75Label As System.Windows.Forms.Label
        Dim P76Label As System.Windows.Forms.Label
        Dim P77Label As System.Windows.Forms.Label
        Dim P78Label As System.Windows.Forms.Label
        Dim P79Label As System.Windows.Forms.Label
        Dim COIRLabel As System.Windows.Forms.Label
        Dim COLLabel As System.Windows.Forms.Label
        Dim FULPLabel As System.Windows.Forms.Label
        Dim WAGELabel As System.Windows.Forms.Label
        Me.txtP1 = New System.Windows.Forms.TextBox
        Me.txtP2 = New System.Windows.Forms.TextBox
        Me.txtP3 = New System.Windows.Forms.TextBox
        Me.txtP4 = New System.Windows.Forms.TextBox
        Me.txtP5 = New System.Windows.Forms.TextBox
        Me.txtP6 = New System.Windows.Forms.TextBox
        Me.txtP7 = New System.Windows.Forms.TextBox
        Me.txtP8 = New System.Windows.Forms.TextBox
        Me.txtP9 = New System.Windows.Forms.TextBox
        Me.txtP10 = New System.Windows.Forms.TextBox
        Me.txtP11 = New System.Windows.Forms.TextBox
        Me.txtP12 = New System.Windows.Forms.TextBox
        Me.txtP13 = New System.Windows.Forms.TextBox
        Me.txtP14 = New System.Windows.Forms.TextBox
        Me.txtP15 = New System.Windows.Forms.TextBox
        Me.txtP16 = New System.Windows.Forms.TextBox
        Me.txtP17 = New System.Windows.Forms.TextBox
        Me.txtP18 = New System.Windows.Forms.TextBox
        Me.txtP19 = New System.Windows.Forms.TextBox
        Me.txtP20 = New System.Windows.Forms.TextBox
        Me.txtP21 = New System.Windows.Forms.TextBox
        Me.txtP22 = New System.Windows.Forms.TextBox
        Me.txtP23 = New System.Windows.Forms.TextBox
        Me.txtP24 = New System.Windows.Forms.TextBox
        Me.txtP25 = New System.Windows.Forms.TextBox
        Me.txtP26 = New System.Windows.Forms.TextBox
        Me.txtP27 = New System.Windows.Forms.TextBox
        Me.txtP28 = New System.Windows.Forms.TextBox
        Me.txtP29 = New System.Windows.Forms.TextBox
        Me.txtP30 = New System.Windows.Forms.TextBox
        Me.txtP31 = New System.Windows.Forms.TextBox
        Me.txtP32 = New System.Windows.Forms.TextBox
        Me.txtP33 = New System.Windows.Forms.TextBox
        Me.txtP34 = New System.Windows.Forms.TextBox
        Me.txtP35 = New System.Windows.Forms.TextBox
        Me.txtP36 = New System.Windows.Forms.TextBox
        Me.txtP37 = New System.Windows.Forms.TextBox
        Me.txtP38 = New System.Windows.Forms.TextBox
        Me.txtP39 = New System.Windows.Forms.TextBox
        Me.txtP40 = New System.Windows.Forms.TextBox
        Me.txtP41 = New System.Windows.Forms.TextBox
        Me.txtP42 = New System.Windows.Forms.TextBox
        Me.txtP43 = New System.Windows.Forms.TextBox
        Me.txtP44 = New System.Windows.Forms.TextBox
        Me.txtP45 = New System.Windows.Forms.TextBox
        Me.txtP46 = New System.Windows.Forms.TextBox
        Me.txtP47 = New System.Windows.Forms.TextBox
        Me.txtP48 = New System.Windows.Forms.TextBox
        Me.txtP49 = New System.Windows.Forms.TextBox
        Me.txtP50 = New System.Windows.Forms.TextBox
        Me.txtP51 = New System.Windows.Forms.TextBox
        Me.txtP52 = New System.Windows.Forms.TextBox
        Me.txtP53 = New System.Windows.Forms.TextBox
        Me.txtP54 = New System.Windows.Forms.TextBox
        Me.txtP55 = New System.Windows.Forms.TextBox
        Me.txtP56 = New System.Windows.Forms.TextBox
        Me.txtP57 = New System.Windows.Forms.TextBox
        Me.txtP58 = New System.Windows.Forms.TextBox
        Me.txtP59 = New System.Windows.Forms.TextBox
        Me.txtP60 = New System.Windows.Forms.TextBox
        Me.txtP61 = New System.Windows.Forms.TextBox
        Me.txtP62 = New System.Windows.Forms.TextBox
        Me.txtP63 = New System.Windows.Forms.TextBox
        Me.txtP64 = New System.Windows.Forms.TextBox
        Me.txtP65 = New System.Windows.Forms.TextBox
        Me.txtP66 = New System.Windows.Forms.TextBox
        Me.txtP67 = New System.Windows.Forms.TextBox
        Me.txtP68 = New System.Windows.Forms.TextBox
        Me.txtP69 = New System.Windows.Forms.TextBox
        Me.txtP70 = New System.Windows.Forms.TextBox
        Me.txtP71 = New System.Windows.Forms.TextBox
        Me.txtP72 = New System.Windows.Forms.TextBox
        Me.txtP73 = New System.Windows.Forms.TextBox
        Me.txtP74 = New System.Windows.Forms.TextBox
        Me.txtP75 = New System.Windows.Forms.TextBox
        Me.txtP76 = New System.Windows.Forms.TextBox
        Me.txtP77 = New System.Windows.Forms.TextBox
        Me.txtP78 = New System.Windows.Forms.TextBox
        Me.txtP79 = New System.Windows.Forms.TextBox
        Me.txtCOIR = New System.Windows.Forms.TextBox
        Me.txtCOL = New System.Windows.Forms.TextBox
        Me.txtFULP = New System.Windows.Forms.TextBox
        Me.txtWAGE = New System.Windows.Forms.TextBox
        Me.tp1 = New System.Windows.Forms.TabPage
        Me.tp2 = New System.Windows.Forms.TabPage
        Me.tp3 = New System.Windows.Forms.TabPage
        Me.tbParm = New System.Windows.Forms.TabControl
        Me.cmdEdit = New System.Windows.Forms.Button
        Me.cmdSave = New System.Windows.Forms.Button
        Me.cmdCancelEdit = New System.Windows.Forms.Button
        Me.cmdCancel = New System.Windows.Forms.Button
        Me.Label5 = New System.Windows.Forms.Label
        Me.txtDef = New System.Windows.Forms.TextBox
        Me.DsApexProjDb = New APEX_Inputs.dsApexProjDb
        Me.bsParm = New System.Windows.Forms.BindingSource(Me.components)
        Me.APEXPARMTableAdapter = New APEX_Inputs.dsApexProjDbTableAdapters.APEXPARMTableAdapter
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        P1Label = New System.Windows.Forms.Label
        P2Label = New System.Windows.Forms.Label
        P3Label = New System.Windows.Forms.Label
        P4Label = New System.Windows.Forms.Label
        P5Label = New System.Windows.Forms.Label
        P6Label = New System.Windows.Forms.Label
        P7Label = New System.Windows.Forms.Label
        P8Label = New System.Windows.Forms.Label
        P9Label = New System.Windows.Forms.Label
        P10Label = New System.Windows.Forms.Label
        P11Label = New System.Windows.Forms.Label
        P12Label = New System.Windows.Forms.Label
        P13Label = New System.Windows.Forms.Label
        P14Label = New System.Windows.Forms.Label
        P15Label = New System.Windows.Forms.Label
        P16Label = New System.Windows.Forms.Label
        P17Label = New System.Windows.Forms.Label
        P18Label = New System.Windows.Forms.Label
        P19Label = New System.Windows.Forms.Label
        P20Label = New System.Windows.Forms.Label
        P21Label = New System.Windows.Forms.Label
        P22Label = New System.Windows.Forms.Label
        P23Label = New System.Windows.Forms.Label
        P24Label = New System.Windows.Forms.Label
        P25Label = New System.Windows.Forms.Label
        P26Label = New System.Windows.Forms.Label
        P27Label = New System.Windows.Forms.Label
        P28Label = New System.Windows.Forms.Label
        P29Label = New System.Windows.Forms.Label
        P30Label = New System.Windows.Forms.Label
        P31Label = New System.Windows.Forms.Label
        P32Label = New System.Windows.Forms.Label
        P33Label = New System.Windows.Forms.Label
        P34Label = New System.Windows.Forms.Label
        P35Label = New System.Windows.Forms.Label
        P36Label = New System.Windows.Forms.Label
        P37Label = New System.Windows.Forms.Label
        P38Label = New System.Windows.Forms.Label
        P39Label = New System.Windows.Forms.Label
        P40Label = New System.Windows.Forms.Label
        P41Label = New System.Windows.Forms.Label
        P42Label = New System.Windows.Forms.Label
        P43Label = New System.Windows.Forms.Label
        P44Label = New System.Windows.Forms.Label
        P45Label = New System.Windows.Forms.Label
        P46Label = New System.Windows.Forms.Label
        P47Label = New System.Windows.Forms.Label
        P48Label = New System.Windows.Forms.Label
        P49Label = New System.Windows.Forms.Label
        P50Label = New System.Windows.Forms.Label
        P51Label = New System.Windows.Forms.Label
        P52Label = New System.Windows.Forms.Label
        P53Label = New System.Windows.Forms.Label
        P54Label = New System.Windows.Forms.Label
        P55Label = New System.Windows.Forms.Label
        P56Label = New System.Windows.Forms.Label
        P57Label = New System.Windows.Forms.Label
        P58Label = New System.Windows.Forms.Label
        P59Label = New System.Windows.Forms.Label
        P60Label = New System.Windows.Forms.Label
        P61Label = New System.Windows.Forms.Label
        P62Label = New System.Windows.Forms.Label
        P63Label = New System.Windows.Forms.Label
        P64Label = New System.Windows.Forms.Label
        P65Label = New System.Windows.Forms.Label
        P66Label = New System.Windows.Forms.Label
        P67Label = New System.Windows.Forms.Label
        P68Label = New System.Windows.Forms.Label
        P69Label = New System.Windows.Forms.Label
        P70Label = New System.Windows.Forms.Label
        P71Label = New System.Windows.Forms.Label
        P72Label = New System.Windows.Forms.Label
        P73Label = New System.Windows.Forms.Label
        P74Label = New System.Windows.Forms.Label
        P75Label = New System.Windows.Forms.Label
        P76Label = New System.Windows.Forms.Label
        P77Label = New System.Windows.Forms.Label
        P78Label = New System.Windows.Forms.Label
        P79Label = New System.Windows.Forms.Label
        COIRLabel = New System.Windows.Forms.Label
        COLLabel = New System.Windows.Forms.Label
        FULPLabel = New System.Windows.Forms.Label
        WAGELabel = New System.Windows.Forms.Label
        CType(Me.DsApexProjDb, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsParm, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'P1Label
        '
        P1Label.Location = New System.Drawing.Point(8, 11)
        P1Label.Name = "P1Label"
        P1Label.Size = New System.Drawing.Size(70, 13)
        P1Label.TabIndex = 0
        P1Label.Text = "P1:"
        P1Label.AutoSize = False
        '
        'txtP1
        '
        Me.txtP1.Location = New System.Drawing.Point(80, 8)
        Me.txtP1.Name = "txtP1"
        Me.txtP1.Size = New System.Drawing.Size(100, 20)
        Me.txtP1.TabIndex = 1
        '
        'P2Label
        '
        P2Label.Location = New System.Drawing.Point(198, 11)
        P2Label.Name = "P2Label"
        P2Label.Size = New System.Drawing.Size(70, 13)
        P2Label.TabIndex = 2
        P2Label.Text = "P2:"
        P2Label.AutoSize = False
        '
        'txtP2
        '
        Me.txtP2.Location = New System.Drawing.Point(270, 8)
        Me.txtP2.Name = "txtP2"
        Me.txtP2.Size = New System.Drawing.Size(100, 20)
        Me.txtP2.TabIndex = 3
        '
        'P3Label
        '
        P3Label.Location = New System.Drawing.Point(388, 11)
        P3Label.Name = "P3Label"
        P3Label.Size = New System.Drawing.Size(70, 13)
        P3Label.TabIndex = 4
        P3Label.Text = "P3:"
        P3Label.AutoSize = False
        '
        'txtP3
        '
        Me.txtP3.Location = New System.Drawing.Point(460, 8)
        Me.txtP3.Name = "txtP3"
        Me.txtP3.Size = New System.Drawing.Size(100, 20)
        Me.txtP3.TabIndex = 5
        '
        'P4Label
        '
        P4Label.Location = New System.Drawing.Point(578, 11)
        P4Label.Name = "P4Label"
        P4Label.Size = New System.Drawing.Size(70, 13)
        P4Label.TabIndex = 6
        P4Label.Text = "P4:"
        P4Label.AutoSize = False
        '
        'txtP4
        '
        Me.txtP4.Location = New System.Drawing.Point(650, 8)
        Me.txtP4.Name = "txtP4"
        Me.txtP4.Size = New System.Drawing.Size(100, 20)
        Me.txtP4.TabIndex = 7
        '
        'P5Label
        '
        P5Label.Location = New System.Drawing.Point(8, 37)
        P5Label.Name = "P5Label"
        P5Label.Size = New System.Drawing.Size(70, 13)
        P5Label.TabIndex = 8
        P5Label.Text = "P5:"
        P5Label.AutoSize = False
        '
        'txtP5
        '
        Me.txtP5.Location = New System.Drawing.Point(80, 34)
        Me.txtP5.Name = "txtP5"
        Me.txtP5.Size = New System.Drawing.Size(100, 20)
        Me.txtP5.TabIndex = 9
        '
        'P6Label
        '
        P6Label.Location = New System.Drawing.Point(198, 37)
        P6Label.Name = "P6Label"
        P6Label.Size = New System.Drawing.Size(70, 13)
        P6Label.TabIndex = 10
        P6Label.Text = "P6:"
        P6Label.AutoSize = False
        '
        'txtP6
        '
        Me.txtP6.Location = New System.Drawing.Point(270, 34)
        Me.txtP6.Name = "txtP6"
        Me.txtP6.Size = New System.Drawing.Size(100, 20)
        Me.txtP6.TabIndex = 11
        '
        'P7Label
        '
        P7Label.Location = New System.Drawing.Point(388, 37)
        P7Label.Name = "P7Label"
        P7Label.Size = New System.Drawing.Size(70, 13)
        P7Label.TabIndex = 12
        P7Label.Text = "P7:"
        P7Label.AutoSize = False
        '
        'txtP7
        '
        Me.txtP7.Location = New System.Drawing.Point(460, 34)
        Me.txtP7.Name = "txtP7"
        Me.txtP7.Size = New System.Drawing.Size(100, 20)
        Me.txtP7.TabIndex = 13
        '
        'P8Label
        '
        P8Label.Location = New System.Drawing.Point(578, 37)
        P8Label.Name = "P8Label"
        P8Label.Size = New System.Drawing.Size(70, 13)
        P8Label.TabIndex = 14
        P8Label.Text = "P8:"
        P8Label.AutoSize = False
        '
        'txtP8
        '
        Me.txtP8.Location = New System.Drawing.Point(650, 34)
        Me.txtP8.Name = "txtP8"
        Me.txtP8.Size = New System.Drawing.Size(100, 20)
        Me.txtP8.TabIndex = 15
        '
        'P9Label
        '
        P9Label.Location = New System.Drawing.Point(8, 63)
        P9Label.Name = "P9Label"
        P9Label.Size = New System.Drawing.Size(70, 13)
        P9Label.TabIndex = 16
        P9Label.Text = "P9:"
        P9Label.AutoSize = False
        '
        'txtP9
        '
        Me.txtP9.Location = New System.Drawing.Point(80, 60)
        Me.txtP9.Name = "txtP9"
        Me.txtP9.Size = New System.Drawing.Size(100, 20)
        Me.txtP9.TabIndex = 17
        '
        'P10Label
        '
        P10Label.Location = New System.Drawing.Point(198, 63)
        P10Label.Name = "P10Label"
        P10Label.Size = New System.Drawing.Size(70, 13)
        P10Label.TabIndex = 18
        P10Label.Text = "P10:"
        P10Label.AutoSize = False
        '
        'txtP10
        '
        Me.txtP10.Location = New System.Drawing.Point(270, 60)
        Me.txtP10.Name = "txtP10"
        Me.txtP10.Size = New System.Drawing.Size(100, 20)
        Me.txtP10.TabIndex = 19
        '
        'P11Label
        '
        P11Label.Location = New System.Drawing.Point(388, 63)
        P11Label.Name = "P11Label"
        P11Label.Size = New System.Drawing.Size(70, 13)
        P11Label.TabIndex = 20
        P11Label.Text = "P11:"
        P11Label.AutoSize = False
        '
        'txtP11
        '
        Me.txtP11.Location = New System.Drawing.Point(460, 60)
        Me.txtP11.Name = "txtP11"
        Me.txtP11.Size = New System.Drawing.Size(100, 20)
        Me.txtP11.TabIndex = 21
        '
        'P12Label
        '
        P12Label.Location = New System.Drawing.Point(578, 63)
        P12Label.Name = "P12Label"
        P12Label.Size = New System.Drawing.Size(70, 13)
        P12Label.TabIndex = 22
        P12Label.Text = "P12:"
        P12Label.AutoSize = False
        '
        'txtP12
        '
        Me.txtP12.Location = New System.Drawing.Point(650, 60)
        Me.txtP12.Name = "txtP12"
        Me.txtP12.Size = New System.Drawing.Size(100, 20)
        Me.txtP12.TabIndex = 23
        '
        'P13Label
        '
        P13Label.Location = New System.Drawing.Point(8, 89)
        P13Label.Name = "P13Label"
        P13Label.Size = New System.Drawing.Size(70, 13)
        P13Label.TabIndex = 24
        P13Label.Text = "P13:"
        P13Label.AutoSize = False
        '
        'txtP13
        '
        Me.txtP13.Location = New System.Drawing.Point(80, 86)
        Me.txtP13.Name = "txtP13"
        Me.txtP13.Size = New System.Drawing.Size(100, 20)
        Me.txtP13.TabIndex = 25
        '
        'P14Label
        '
        P14Label.Location = New System.Drawing.Point(198, 89)
        P14Label.Name = "P14Label"
        P14Label.Size = New System.Drawing.Size(70, 13)
        P14Label.TabIndex = 26
        P14Label.Text = "P14:"
        P14Label.AutoSize = False
        '
        'txtP14
        '
        Me.txtP14.Location = New System.Drawing.Point(270, 86)
        Me.txtP14.Name = "txtP14"
        Me.txtP14.Size = New System.Drawing.Size(100, 20)
        Me.txtP14.TabIndex = 27
        '
        'P15Label
        '
        P15Label.Location = New System.Drawing.Point(388, 89)
        P15Label.Name = "P15Label"
        P15Label.Size = New System.Drawing.Size(70, 13)
        P15Label.TabIndex = 28
        P15Label.Text = "P15:"
        P15Label.AutoSize = False
        '
        'txtP15
        '
        Me.txtP15.Location = New System.Drawing.Point(460, 86)
        Me.txtP15.Name = "txtP15"
        Me.txtP15.Size = New System.Drawing.Size(100, 20)
        Me.txtP15.TabIndex = 29
        '
        'P16Label
        '
        P16Label.Location = New System.Drawing.Point(578, 89)
        P16Label.Name = "P16Label"
        P16Label.Size = New System.Drawing.Size(70, 13)
        P16Label.TabIndex = 30
        P16Label.Text = "P16:"
        P16Label.AutoSize = False
        '
        'txtP16
        '
        Me.txtP16.Location = New System.Drawing.Point(650, 86)
        Me.txtP16.Name = "txtP16"
        Me.txtP16.Size = New System.Drawing.Size(100, 20)
        Me.txtP16.TabIndex = 31
        '
        'P17Label
        '
        P17Label.Location = New System.Drawing.Point(8, 115)
        P17Label.Name = "P17Label"
        P17Label.Size = New System.Drawing.Size(70, 13)
        P17Label.TabIndex = 32
        P17Label.Text = "P17:"
        P17Label.AutoSize = False
        '
        'txtP17
        '
        Me.txtP17.Location = New System.Drawing.Point(80, 112)
        Me.txtP17.Name = "txtP17"
        Me.txtP17.Size = New System.Drawing.Size(100, 20)
        Me.txtP17.TabIndex = 33
        '
        'P18Label
        '
        P18Label.Location = New System.Drawing.Point(198, 115)
        P18Label.Name = "P18Label"
        P18Label.Size = New System.Drawing.Size(70, 13)
        P18Label.TabIndex = 34
        P18Label.Text = "P18:"
        P18Label.AutoSize = False
        '
        'txtP18
        '
        Me.txtP18.Location = New System.Drawing.Point(270, 112)
        Me.txtP18.Name = "txtP18"
        Me.txtP18.Size = New System.Drawing.Size(100, 20)
        Me.txtP18.TabIndex = 35
        '
        'P19Label
        '
        P19Label.Location = New System.Drawing.Point(388, 115)
        P19Label.Name = "P19Label"
        P19Label.Size = New System.Drawing.Size(70, 13)
        P19Label.TabIndex = 36
        P19Label.Text = "P19:"
        P19Label.AutoSize = False
        '
        'txtP19
        '
        Me.txtP19.Location = New System.Drawing.Point(460, 112)
        Me.txtP19.Name = "txtP19"
        Me.txtP19.Size = New System.Drawing.Size(100, 20)
        Me.txtP19.TabIndex = 37
        '
        'P20Label
        '
        P20Label.Location = New System.Drawing.Point(578, 115)
        P20Label.Name = "P20Label"
        P20Label.Size = New System.Drawing.Size(70, 13)
        P20Label.TabIndex = 38
        P20Label.Text = "P20:"
        P20Label.AutoSize = False
        '
        'txtP20
        '
        Me.txtP20.Location = New System.Drawing.Point(650, 112)
        Me.txtP20.Name = "txtP20"
        Me.txtP20.Size = New System.Drawing.Size(100, 20)
        Me.txtP20.TabIndex = 39
        '
        'P21Label
        '
        P21Label.Location = New System.Drawing.Point(8, 141)
        P21Label.Name = "P21Label"
        P21Label.Size = New System.Drawing.Size(70, 13)
        P21Label.TabIndex = 40
        P21Label.Text = "P21:"
        P21Label.AutoSize = False
        '
        'txtP21
        '
        Me.txtP21.Location = New System.Drawing.Point(80, 138)
        Me.txtP21.Name = "txtP21"
        Me.txtP21.Size = New System.Drawing.Size(100, 20)
        Me.txtP21.TabIndex = 41
        '
        'P22Label
        '
        P22Label.Location = New System.Drawing.Point(198, 141)
        P22Label.Name = "P22Label"
        P22Label.Size = New System.Drawing.Size(70, 13)
        P22Label.TabIndex = 42
        P22Label.Text = "P22:"
        P22Label.AutoSize = False
        '
        'txtP22
        '
        Me.txtP22.Location = New System.Drawing.Point(270, 138)
        Me.txtP22.Name = "txtP22"
        Me.txtP22.Size = New System.Drawing.Size(100, 20)
        Me.txtP22.TabIndex = 43
        '
        'P23Label
        '
        P23Label.Location = New System.Drawing.Point(388, 141)
        P23Label.Name = "P23Label"
        P23Label.Size = New System.Drawing.Size(70, 13)
        P23Label.TabIndex = 44
        P23Label.Text = "P23:"
        P23Label.AutoSize = False
        '
        'txtP23
        '
        Me.txtP23.Location = New System.Drawing.Point(460, 138)
        Me.txtP23.Name = "txtP23"
        Me.txtP23.Size = New System.Drawing.Size(100, 20)
        Me.txtP23.TabIndex = 45
        '
        'P24Label
        '
        P24Label.Location = New System.Drawing.Point(578, 141)
        P24Label.Name = "P24Label"
        P24Label.Size = New System.Drawing.Size(70, 13)
        P24Label.TabIndex = 46
        P24Label.Text = "P24:"
        P24Label.AutoSize = False
        '
        'txtP24
        '
        Me.txtP24.Location = New System.Drawing.Point(650, 138)
        Me.txtP24.Name = "txtP24"
        Me.txtP24.Size = New System.Drawing.Size(100, 20)
        Me.txtP24.TabIndex = 47
        '
        'P25Label
        '
        P25Label.Location = New System.Drawing.Point(8, 167)
        P25Label.Name = "P25Label"
        P25Label.Size = New System.Drawing.Size(70, 13)
        P25Label.TabIndex = 48
        P25Label.Text = "P25:"
        P25Label.AutoSize = False
        '
        'txtP25
        '
        Me.txtP25.Location = New System.Drawing.Point(80, 164)
        Me.txtP25.Name = "txtP25"
        Me.txtP25.Size = New System.Drawing.Size(100, 20)
        Me.txtP25.TabIndex = 49
        '
        'P26Label
        '
        P26Label.Location = New System.Drawing.Point(198, 167)
        P26Label.Name = "P26Label"
        P26Label.Size = New System.Drawing.Size(70, 13)
        P26Label.TabIndex = 50
        P26Label.Text = "P26:"
        P26Label.AutoSize = False
        '
        'txtP26
        '
        Me.txtP26.Location = New System.Drawing.Point(270, 164)
        Me.txtP26.Name = "txtP26"
        Me.txtP26.Size = New System.Drawing.Size(100, 20)
        Me.txtP26.TabIndex = 51
        '
        'P27Label
        '
        P27Label.Location = New System.Drawing.Point(388, 167)
        P27Label.Name = "P27Label"
        P27Label.Size = New System.Drawing.Size(70, 13)
        P27Label.TabIndex = 52
        P27Label.Text = "P27:"
        P27Label.AutoSize = False
        '
        'txtP27
        '
        Me.txtP27.Location = New System.Drawing.Point(460, 164)
        Me.txtP27.Name = "txtP27"
        Me.txtP27.Size = New System.Drawing.Size(100, 20)
        Me.txtP27.TabIndex = 53
        '
        'P28Label
        '
        P28Label.Location = New System.Drawing.Point(578, 167)
        P28Label.Name = "P28Label"
        P28Label.Size = New System.Drawing.Size(70, 13)
        P28Label.TabIndex = 54
        P28Label.Text = "P28:"
        P28Label.AutoSize = False
        '
        'txtP28
        '
        Me.txtP28.Location = New System.Drawing.Point(650, 164)
        Me.txtP28.Name = "txtP28"
        Me.txtP28.Size = New System.Drawing.Size(100, 20)
        Me.txtP28.TabIndex = 55
        '
        'P29Label
        '
        P29Label.Location = New System.Drawing.Point(8, 11)
        P29Label.Name = "P29Label"
        P29Label.Size = New System.Drawing.Size(70, 13)
        P29Label.TabIndex = 56
        P29Label.Text = "P29:"
        P29Label.AutoSize = False
        '
        'txtP29
        '
        Me.txtP29.Location = New System.Drawing.Point(80, 8)
        Me.txtP29.Name = "txtP29"
        Me.txtP29.Size = New System.Drawing.Size(100, 20)
        Me.txtP29.TabIndex = 57
        '
        'P30Label
        '
        P30Label.Location = New System.Drawing.Point(198, 11)
        P30Label.Name = "P30Label"
        P30Label.Size = New System.Drawing.Size(70, 13)
        P30Label.TabIndex = 58
        P30Label.Text = "P30:"
        P30Label.AutoSize = False
        '
        'txtP30
        '
        Me.txtP30.Location = New System.Drawing.Point(270, 8)
        Me.txtP30.Name = "txtP30"
        Me.txtP30.Size = New System.Drawing.Size(100, 20)
        Me.txtP30.TabIndex = 59
        '
        'P31Label
        '
        P31Label.Location = New System.Drawing.Point(388, 11)
        P31Label.Name = "P31Label"
        P31Label.Size = New System.Drawing.Size(70, 13)
        P31Label.TabIndex = 60
        P31Label.Text = "P31:"
        P31Label.AutoSize = False
        '
        'txtP31
        '
        Me.txtP31.Location = New System.Drawing.Point(460, 8)
        Me.txtP31.Name = "txtP31"
        Me.txtP31.Size = New System.Drawing.Size(100, 20)
        Me.txtP31.TabIndex = 61
        '
        'P32Label
        '
        P32Label.Location = New System.Drawing.Point(578, 11)
        P32Label.Name = "P32Label"
        P32Label.Size = New System.Drawing.Size(70, 13)
        P32Label.TabIndex = 62
        P32Label.Text = "P32:"
        P32Label.AutoSize = False
        '
        'txtP32
        '
        Me.txtP32.Location = New System.Drawing.Point(650, 8)
        Me.txtP32.Name = "txtP32"
        Me.txtP32.Size = New System.Drawing.Size(100, 20)
        Me.txtP32.TabIndex = 63
        '
        'P33Label
        '
        P33Label.Location = New System.Drawing.Point(8, 37)
        P33Label.Name = "P33Label"
        P33Label.Size = New System.Drawing.Size(70, 13)
        P33Label.TabIndex = 64
        P33Label.Text = "P33:"
        P33Label.AutoSize = False
        '
        'txtP33
        '
        Me.txtP33.Location = New System.Drawing.Point(80, 34)
        Me.txtP33.Name = "txtP33"
        Me.txtP33.Size = New System.Drawing.Size(100, 20)
        Me.txtP33.TabIndex = 65
        '
        'P34Label
        '
        P34Label.Location = New System.Drawing.Point(198, 37)
        P34Label.Name = "P34Label"
        P34Label.Size = New System.Drawing.Size(70, 13)
        P34Label.TabIndex = 66
        P34Label.Text = "P34:"
        P34Label.AutoSize = False
        '
        'txtP34
        '
        Me.txtP34.Location = New System.Drawing.Point(270, 34)
        Me.txtP34.Name = "txtP34"
        Me.txtP34.Size = New System.Drawing.Size(100, 20)
        Me.txtP34.TabIndex = 67
        '
        'P35Label
        '
        P35Label.Location = New System.Drawing.Point(388, 37)
        P35Label.Name = "P35Label"
        P35Label.Size = New System.Drawing.Size(70, 13)
        P35Label.TabIndex = 68
        P35Label.Text = "P35:"
        P35Label.AutoSize = False
        '
        'txtP35
        '
        Me.txtP35.Location = New System.Drawing.Point(460, 34)
        Me.txtP35.Name = "txtP35"
        Me.txtP35.Size = New System.Drawing.Size(100, 20)
        Me.txtP35.TabIndex = 69
        '
        'P36Label
        '
        P36Label.Location = New System.Drawing.Point(578, 37)
        P36Label.Name = "P36Label"
        P36Label.Size = New System.Drawing.Size(70, 13)
        P36Label.TabIndex = 70
        P36Label.Text = "P36:"
        P36Label.AutoSize = False
        '
        'txtP36
        '
        Me.txtP36.Location = New System.Drawing.Point(650, 34)
        Me.txtP36.Name = "txtP36"
        Me.txtP36.Size = New System.Drawing.Size(100, 20)
        Me.txtP36.TabIndex = 71
        '
        'P37Label
        '
        P37Label.Location = New System.Drawing.Point(8, 63)
        P37Label.Name = "P37Label"
        P37Label.Size = New System.Drawing.Size(70, 13)
        P37Label.TabIndex = 72
        P37Label.Text = "P37:"
        P37Label.AutoSize = False
        '
        'txtP37
        '
        Me.txtP37.Location = New System.Drawing.Point(80, 60)
        Me.txtP37.Name = "txtP37"
        Me.txtP37.Size = New System.Drawing.Size(100, 20)
        Me.txtP37.TabIndex = 73
        '
        'P38Label
        '
        P38Label.Location = New System.Drawing.Point(198, 63)
        P38Label.Name = "P38Label"
        P38Label.Size = New System.Drawing.Size(70, 13)
        P38Label.TabIndex = 74
        P38Label.Text = "P38:"
        P38Label.AutoSize = False
        '
        'txtP38
        '
        Me.txtP38.Location = New System.Drawing.Point(270, 60)
        Me.txtP38.Name = "txtP38"
        Me.txtP38.Size = New System.Drawing.Size(100, 20)
        Me.txtP38.TabIndex = 75
        '
        'P39Label
        '
        P39Label.Location = New System.Drawing.Point(388, 63)
        P39Label.Name = "P39Label"
        P39Label.Size = New System.Drawing.Size(70, 13)
        P39Label.TabIndex = 76
        P39Label.Text = "P39:"
        P39Label.AutoSize = False
        '
        'txtP39
        '
        Me.txtP39.Location = New System.Drawing.Point(460, 60)
        Me.txtP39.Name = "txtP39"
        Me.txtP39.Size = New System.Drawing.Size(100, 20)
        Me.txtP39.TabIndex = 77
        '
        'P40Label
        '
        P40Label.Location = New System.Drawing.Point(578, 63)
        P40Label.Name = "P40Label"
        P40Label.Size = New System.Drawing.Size(70, 13)
        P40Label.TabIndex = 78
        P40Label.Text = "P40:"
        P40Label.AutoSize = False
        '
        'txtP40
        '
        Me.txtP40.Location = New System.Drawing.Point(650, 60)
        Me.txtP40.Name = "txtP40"
        Me.txtP40.Size = New System.Drawing.Size(100, 20)
        Me.txtP40.TabIndex = 79
        '
        'P41Label
        '
        P41Label.Location = New System.Drawing.Point(8, 89)
        P41Label.Name = "P41Label"
        P41Label.Size = New System.Drawing.Size(70, 13)
        P41Label.TabIndex = 80
        P41Label.Text = "P41:"
        P41Label.AutoSize = False
        '
        'txtP41
        '
        Me.txtP41.Location = New System.Drawing.Point(80, 86)
        Me.txtP41.Name = "txtP41"
        Me.txtP41.Size = New System.Drawing.Size(100, 20)
        Me.txtP41.TabIndex = 81
        '
        'P42Label
        '
        P42Label.Location = New System.Drawing.Point(198, 89)
        P42Label.Name = "P42Label"
        P42Label.Size = New System.Drawing.Size(70, 13)
        P42Label.TabIndex = 82
        P42Label.Text = "P42:"
        P42Label.AutoSize = False
        '
        'txtP42
        '
        Me.txtP42.Location = New System.Drawing.Point(270, 86)
        Me.txtP42.Name = "txtP42"
        Me.txtP42.Size = New System.Drawing.Size(100, 20)
        Me.txtP42.TabIndex = 83
        '
        'P43Label
        '
        P43Label.Location = New System.Drawing.Point(388, 89)
        P43Label.Name = "P43Label"
        P43Label.Size = New System.Drawing.Size(70, 13)
        P43Label.TabIndex = 84
        P43Label.Text = "P43:"
        P43Label.AutoSize = False
        '
        'txtP43
        '
        Me.txtP43.Location = New System.Drawing.Point(460, 86)
        Me.txtP43.Name = "txtP43"
        Me.txtP43.Size = New System.Drawing.Size(100, 20)
        Me.txtP43.TabIndex = 85
        '
        'P44Label
        '
        P44Label.Location = New System.Drawing.Point(578, 89)
        P44Label.Name = "P44Label"
        P44Label.Size = New System.Drawing.Size(70, 13)
        P44Label.TabIndex = 86
        P44Label.Text = "P44:"
        P44Label.AutoSize = False
        '
        'txtP44
        '
        Me.txtP44.Location = New System.Drawing.Point(650, 86)
        Me.txtP44.Name = "txtP44"
        Me.txtP44.Size = New System.Drawing.Size(100, 20)
        Me.txtP44.TabIndex = 87
        '
        'P45Label
        '
        P45Label.Location = New System.Drawing.Point(8, 115)
        P45Label.Name = "P45Label"
        P45Label.Size = New System.Drawing.Size(70, 13)
        P45Label.TabIndex = 88
        P45Label.Text = "P45:"
        P45Label.AutoSize = False
        '
        'txtP45
        '
        Me.txtP45.Location = New System.Drawing.Point(80, 112)
        Me.txtP45.Name = "txtP45"
        Me.txtP45.Size = New System.Drawing.Size(100, 20)
        Me.txtP45.TabIndex = 89
        '
        'P46Label
        '
        P46Label.Location = New System.Drawing.Point(198, 115)
        P46Label.Name = "P46Label"
        P46Label.Size = New System.Drawing.Size(70, 13)
        P46Label.TabIndex = 90
        P46Label.Text = "P46:"
        P46Label.AutoSize = False
        '
        'txtP46
        '
        Me.txtP46.Location = New System.Drawing.Point(270, 112)
        Me.txtP46.Name = "txtP46"
        Me.txtP46.Size = New System.Drawing.Size(100, 20)
        Me.txtP46.TabIndex = 91
        '
        'P47Label
        '
        P47Label.Location = New System.Drawing.Point(388, 115)
        P47Label.Name = "P47Label"
        P47Label.Size = New System.Drawing.Size(70, 13)
        P47Label.TabIndex = 92
        P47Label.Text = "P47:"
        P47Label.AutoSize = False
        '
        'txtP47
        '
        Me.txtP47.Location = New System.Drawing.Point(460, 112)
        Me.txtP47.Name = "txtP47"
        Me.txtP47.Size = New System.Drawing.Size(100, 20)
        Me.txtP47.TabIndex = 93
        '
        'P48Label
        '
        P48Label.Location = New System.Drawing.Point(578, 115)
        P48Label.Name = "P48Label"
        P48Label.Size = New System.Drawing.Size(70, 13)
        P48Label.TabIndex = 94
        P48Label.Text = "P48:"
        P48Label.AutoSize = False
        '
        'txtP48
        '
        Me.txtP48.Location = New System.Drawing.Point(650, 112)
        Me.txtP48.Name = "txtP48"
        Me.txtP48.Size = New System.Drawing.Size(100, 20)
        Me.txtP48.TabIndex = 95
        '
        'P49Label
        '
        P49Label.Location = New System.Drawing.Point(8, 141)
        P49Label.Name = "P49Label"
        P49Label.Size = New System.Drawing.Size(70, 13)
        P49Label.TabIndex = 96
        P49Label.Text = "P49:"
        P49Label.AutoSize = False
        '
        'txtP49
        '
        Me.txtP49.Location = New System.Drawing.Point(80, 138)
        Me.txtP49.Name = "txtP49"
        Me.txtP49.Size = New System.Drawing.Size(100, 20)
        Me.txtP49.TabIndex = 97
        '
        'P50Label
        '
        P50Label.Location = New System.Drawing.Point(198, 141)
        P50Label.Name = "P50Label"
        P50Label.Size = New System.Drawing.Size(70, 13)
        P50Label.TabIndex = 98
        P50Label.Text = "P50:"
        P50Label.AutoSize = False
        '
        'txtP50
        '
        Me.txtP50.Location = New System.Drawing.Point(270, 138)
        Me.txtP50.Name = "txtP50"
        Me.txtP50.Size = New System.Drawing.Size(100, 20)
        Me.txtP50.TabIndex = 99
        '
        'P51Label
        '
        P51Label.Location = New System.Drawing.Point(388, 141)
        P51Label.Name = "P51Label"
        P51Label.Size = New System.Drawing.Size(70, 13)
        P51Label.TabIndex = 100
        P51Label.Text = "P51:"
        P51Label.AutoSize = False
        '
        'txtP51
        '
        Me.txtP51.Location = New System.Drawing.Point(460, 138)
        Me.txtP51.Name = "txtP51"
        Me.txtP51.Size = New System.Drawing.Size(100, 20)
        Me.txtP51.TabIndex = 101
        '
        'P52Label
        '
        P52Label.Location = New System.Drawing.Point(578, 141)
        P52Label.Name = "P52Label"
        P52Label.Size = New System.Drawing.Size(70, 13)
        P52Label.TabIndex = 102
        P52Label.Text = "P52:"
        P52Label.AutoSize = False
        '
        'txtP52
        '
        Me.txtP52.Location = New System.Drawing.Point(650, 138)
        Me.txtP52.Name = "txtP52"
        Me.txtP52.Size = New System.Drawing.Size(100, 20)
        Me.txtP52.TabIndex = 103
        '
        'P53Label
        '
        P53Label.Location = New System.Drawing.Point(8, 167)
        P53Label.Name = "P53Label"
        P53Label.Size = New System.Drawing.Size(70, 13)
        P53Label.TabIndex = 104
        P53Label.Text = "P53:"
        P53Label.AutoSize = False
        '
        'txtP53
        '
        Me.txtP53.Location = New System.Drawing.Point(80, 164)
        Me.txtP53.Name = "txtP53"
        Me.txtP53.Size = New System.Drawing.Size(100, 20)
        Me.txtP53.TabIndex = 105
        '
        'P54Label
        '
        P54Label.Location = New System.Drawing.Point(198, 167)
        P54Label.Name = "P54Label"
        P54Label.Size = New System.Drawing.Size(70, 13)
        P54Label.TabIndex = 106
        P54Label.Text = "P54:"
        P54Label.AutoSize = False
        '
        'txtP54
        '
        Me.txtP54.Location = New System.Drawing.Point(270, 164)
        Me.txtP54.Name = "txtP54"
        Me.txtP54.Size = New System.Drawing.Size(100, 20)
        Me.txtP54.TabIndex = 107
        '
        'P55Label
        '
        P55Label.Location = New System.Drawing.Point(388, 167)
        P55Label.Name = "P55Label"
        P55Label.Size = New System.Drawing.Size(70, 13)
        P55Label.TabIndex = 108
        P55Label.Text = "P55:"
        P55Label.AutoSize = False
        '
        'txtP55
        '
        Me.txtP55.Location = New System.Drawing.Point(460, 164)
        Me.txtP55.Name = "txtP55"
        Me.txtP55.Size = New System.Drawing.Size(100, 20)
        Me.txtP55.TabIndex = 109
        '
        'P56Label
        '
        P56Label.Location = New System.Drawing.Point(578, 167)
        P56Label.Name = "P56Label"
        P56Label.Size = New System.Drawing.Size(70, 13)
        P56Label.TabIndex = 110
        P56Label.Text = "P56:"
        P56Label.AutoSize = False
        '
        'txtP56
        '
        Me.txtP56.Location = New System.Drawing.Point(650, 164)
        Me.txtP56.Name = "txtP56"
        Me.txtP56.Size = New System.Drawing.Size(100, 20)
        Me.txtP56.TabIndex = 111
        '
        'P57Label
        '
        P57Label.Location = New System.Drawing.Point(8, 11)
        P57Label.Name = "P57Label"
        P57Label.Size = New System.Drawing.Size(70, 13)
        P57Label.TabIndex = 112
        P57Label.Text = "P57:"
        P57Label.AutoSize = False
        '
        'txtP57
        '
        Me.txtP57.Location = New System.Drawing.Point(80, 8)
        Me.txtP57.Name = "txtP57"
        Me.txtP57.Size = New System.Drawing.Size(100, 20)
        Me.txtP57.TabIndex = 113
        '
        'P58Label
        '
        P58Label.Location = New System.Drawing.Point(198, 11)
        P58Label.Name = "P58Label"
        P58Label.Size = New System.Drawing.Size(70, 13)
        P58Label.TabIndex = 114
        P58Label.Text = "P58:"
        P58Label.AutoSize = False
        '
        'txtP58
        '
        Me.txtP58.Location = New System.Drawing.Point(270, 8)
        Me.txtP58.Name = "txtP58"
        Me.txtP58.Size = New System.Drawing.Size(100, 20)
        Me.txtP58.TabIndex = 115
        '
        'P59Label
        '
        P59Label.Location = New System.Drawing.Point(388, 11)
        P59Label.Name = "P59Label"
        P59Label.Size = New System.Drawing.Size(70, 13)
        P59Label.TabIndex = 116
        P59Label.Text = "P59:"
        P59Label.AutoSize = False
        '
        'txtP59
        '
        Me.txtP59.Location = New System.Drawing.Point(460, 8)
        Me.txtP59.Name = "txtP59"
        Me.txtP59.Size = New System.Drawing.Size(100, 20)
        Me.txtP59.TabIndex = 117
        '
        'P60Label
        '
        P60Label.Location = New System.Drawing.Point(578, 11)
        P60Label.Name = "P60Label"
        P60Label.Size = New System.Drawing.Size(70, 13)
        P60Label.TabIndex = 118
        P60Label.Text = "P60:"
        P60Label.AutoSize = False
        '
        'txtP60
        '
        Me.txtP60.Location = New System.Drawing.Point(650, 8)
        Me.txtP60.Name = "txtP60"
        Me.txtP60.Size = New System.Drawing.Size(100, 20)
        Me.txtP60.TabIndex = 119
        '
        'P61Label
        '
        P61Label.Location = New System.Drawing.Point(8, 37)
        P61Label.Name = "P61Label"
        P61Label.Size = New System.Drawing.Size(70, 13)
        P61Label.TabIndex = 120
        P61Label.Text = "P61:"
        P61Label.AutoSize = False
        '
        'txtP61
        '
        Me.txtP61.Location = New System.Drawing.Point(80, 34)
        Me.txtP61.Name = "txtP61"
        Me.txtP61.Size = New System.Drawing.Size(100, 20)
        Me.txtP61.TabIndex = 121
        '
        'P62Label
        '
        P62Label.Location = New System.Drawing.Point(198, 37)
        P62Label.Name = "P62Label"
        P62Label.Size = New System.Drawing.Size(70, 13)
        P62Label.TabIndex = 122
        P62Label.Text = "P62:"
        P62Label.AutoSize = False
        '
        'txtP62
        '
        Me.txtP62.Location = New System.Drawing.Point(270, 34)
        Me.txtP62.Name = "txtP62"
        Me.txtP62.Size = New System.Drawing.Size(100, 20)
        Me.txtP62.TabIndex = 123
        '
        'P63Label
        '
        P63Label.Location = New System.Drawing.Point(388, 37)
        P63Label.Name = "P63Label"
        P63Label.Size = New System.Drawing.Size(70, 13)
        P63Label.TabIndex = 124
        P63Label.Text = "P63:"
        P63Label.AutoSize = False
        '
        'txtP63
        '
        Me.txtP63.Location = New System.Drawing.Point(460, 34)
        Me.txtP63.Name = "txtP63"
        Me.txtP63.Size = New System.Drawing.Size(100, 20)
        Me.txtP63.TabIndex = 125
        '
        'P64Label
        '
        P64Label.Location = New System.Drawing.Point(578, 37)
        P64Label.Name = "P64Label"
        P64Label.Size = New System.Drawing.Size(70, 13)
        P64Label.TabIndex = 126
        P64Label.Text = "P64:"
        P64Label.AutoSize = False
        '
        'txtP64
        '
        Me.txtP64.Location = New System.Drawing.Point(650, 34)
        Me.txtP64.Name = "txtP64"
        Me.txtP64.Size = New System.Drawing.Size(100, 20)
        Me.txtP64.TabIndex = 127
        '
        'P65Label
        '
        P65Label.Location = New System.Drawing.Point(8, 63)
        P65Label.Name = "P65Label"
        P65Label.Size = New System.Drawing.Size(70, 13)
        P65Label.TabIndex = 128
        P65Label.Text = "P65:"
        P65Label.AutoSize = False
        '
        'txtP65
        '
        Me.txtP65.Location = New System.Drawing.Point(80, 60)
        Me.txtP65.Name = "txtP65"
        Me.txtP65.Size = New System.Drawing.Size(100, 20)
        Me.txtP65.TabIndex = 129
        '
        'P66Label
        '
        P66Label.Location = New System.Drawing.Point(198, 63)
        P66Label.Name = "P66Label"
        P66Label.Size = New System.Drawing.Size(70, 13)
        P66Label.TabIndex = 130
        P66Label.Text = "P66:"
        P66Label.AutoSize = False
        '
        'txtP66
        '
        Me.txtP66.Location = New System.Drawing.Point(270, 60)
        Me.txtP66.Name = "txtP66"
        Me.txtP66.Size = New System.Drawing.Size(100, 20)
        Me.txtP66.TabIndex = 131
        '
        'P67Label
        '
        P67Label.Location = New System.Drawing.Point(388, 63)
        P67Label.Name = "P67Label"
        P67Label.Size = New System.Drawing.Size(70, 13)
        P67Label.TabIndex = 132
        P67Label.Text = "P67:"
        P67Label.AutoSize = False
        '
        'txtP67
        '
        Me.txtP67.Location = New System.Drawing.Point(460, 60)
        Me.txtP67.Name = "txtP67"
        Me.txtP67.Size = New System.Drawing.Size(100, 20)
        Me.txtP67.TabIndex = 133
        '
        'P68Label
        '
        P68Label.Location = New System.Drawing.Point(578, 63)
        P68Label.Name = "P68Label"
        P68Label.Size = New System.Drawing.Size(70, 13)
        P68Label.TabIndex = 134
        P68Label.Text = "P68:"
        P68Label.AutoSize = False
        '
        'txtP68
        '
        Me.txtP68.Location = New System.Drawing.Point(650, 60)
        Me.txtP68.Name = "txtP68"
        Me.txtP68.Size = New System.Drawing.Size(100, 20)
        Me.txtP68.TabIndex = 135
        '
        'P69Label
        '
        P69Label.Location = New System.Drawing.Point(8, 89)
        P69Label.Name = "P69Label"
        P69Label.Size = New System.Drawing.Size(70, 13)
        P69Label.TabIndex = 136
        P69Label.Text = "P69:"
        P69Label.AutoSize = False
        '
        'txtP69
        '
        Me.txtP69.Location = New System.Drawing.Point(80, 86)
        Me.txtP69.Name = "txtP69"
        Me.txtP69.Size = New System.Drawing.Size(100, 20)
        Me.txtP69.TabIndex = 137
        '
        'P70Label
        '
        P70Label.Location = New System.Drawing.Point(198, 89)
        P70Label.Name = "P70Label"
        P70Label.Size = New System.Drawing.Size(70, 13)
        P70Label.TabIndex = 138
        P70Label.Text = "P70:"
        P70Label.AutoSize = False
        '
        'txtP70
        '
        Me.txtP70.Location = New System.Drawing.Point(270, 86)
        Me.txtP70.Name = "txtP70"
        Me.txtP70.Size = New System.Drawing.Size(100, 20)
        Me.txtP70.TabIndex = 139
        '
        'P71Label
        '
        P71Label.Location = New System.Drawing.Point(388, 89)
        P71Label.Name = "P71Label"
        P71Label.Size = New System.Drawing.Size(70, 13)
        P71Label.TabIndex = 140
        P71Label.Text = "P71:"
        P71Label.AutoSize = False
        '
        'txtP71
        '
        Me.txtP71.Location = New System.Drawing.Point(460, 86)
        Me.txtP71.Name = "txtP71"
        Me.txtP71.Size = New System.Drawing.Size(100, 20)
        Me.txtP71.TabIndex = 141
        '
        'P72Label
        '
        P72Label.Location = New System.Drawing.Point(578, 89)
        P72Label.Name = "P72Label"
        P72Label.Size = New System.Drawing.Size(70, 13)
        P72Label.TabIndex = 142
        P72Label.Text = "P72:"
        P72Label.AutoSize = False
        '
        'txtP72
        '
        Me.txtP72.Location = New System.Drawing.Point(650, 86)
        Me.txtP72.Name = "txtP72"
        Me.txtP72.Size = New System.Drawing.Size(100, 20)
        Me.txtP72.TabIndex = 143
        '
        'P73Label
        '
        P73Label.Location = New System.Drawing.Point(8, 115)
        P73Label.Name = "P73Label"
        P73Label.Size = New System.Drawing.Size(70, 13)
        P73Label.TabIndex = 144
        P73Label.Text = "P73:"
        P73Label.AutoSize = False
        '
        'txtP73
        '
        Me.txtP73.Location = New System.Drawing.Point(80, 112)
        Me.txtP73.Name = "txtP73"
        Me.txtP73.Size = New System.Drawing.Size(100, 20)
        Me.txtP73.TabIndex = 145
        '
        'P74Label
        '
        P74Label.Location = New System.Drawing.Point(198, 115)
        P74Label.Name = "P74Label"
        P74Label.Size = New System.Drawing.Size(70, 13)
        P74Label.TabIndex = 146
        P74Label.Text = "P74:"
        P74Label.AutoSize = False
        '
        'txtP74
        '
        Me.txtP74.Location = New System.Drawing.Point(270, 112)
        Me.txtP74.Name = "txtP74"
        Me.txtP74.Size = New System.Drawing.Size(100, 20)
        Me.txtP74.TabIndex = 147
        '
        'P75Label
        '
        P75Label.Location = New System.Drawing.Point(388, 115)
        P75Label.Name = "P75Label"
        P75Label.Size = New System.Drawing.Size(70, 13)
        P75Label.TabIndex = 148
        P75Label.Text = "P75:"
        P75Label.AutoSize = False
        '
        'txtP75
        '
        Me.txtP75.Location = New System.Drawing.Point(460, 112)
        Me.txtP75.Name = "txtP75"
        Me.txtP75.Size = New System.Drawing.Size(100, 20)
        Me.txtP75.TabIndex = 149
        '
        'P76Label
        '
        P76Label.Location = New System.Drawing.Point(578, 115)
        P76Label.Name = "P76Label"
        P76Label.Size = New System.Drawing.Size(70, 13)
        P76Label.TabIndex = 150
        P76Label.Text = "P76:"
        P76Label.AutoSize = False
        '
        'txtP76
        '
        Me.txtP76.Location = New System.Drawing.Point(650, 112)
        Me.txtP76.Name = "txtP76"
        Me.txtP76.Size = New System.Drawing.Size(100, 20)
        Me.txtP76.TabIndex = 151
        '
        'P77Label
        '
        P77Label.Location = New System.Drawing.Point(8, 141)
        P77Label.Name = "P77Label"
        P77Label.Size = New System.Drawing.Size(70, 13)
        P77Label.TabIndex = 152
        P77Label.Text = "P77:"
        P77Label.AutoSize = False
        '
        'txtP77
        '
        Me.txtP77.Location = New System.Drawing.Point(80, 138)
        Me.txtP77.Name = "txtP77"
        Me.txtP77.Size = New System.Drawing.Size(100, 20)
        Me.txtP77.TabIndex = 153
        '
        'P78Label
        '
        P78Label.Location = New System.Drawing.Point(198, 141)
        P78Label.Name = "P78Label"
        P78Label.Size = New System.Drawing.Size(70, 13)
        P78Label.TabIndex = 154
        P78Label.Text = "P78:"
        P78Label.AutoSize = False
        '
        'txtP78
        '
        Me.txtP78.Location = New System.Drawing.Point(270, 138)
        Me.txtP78.Name = "txtP78"
        Me.txtP78.Size = New System.Drawing.Size(100, 20)
        Me.txtP78.TabIndex = 155
        '
        'P79Label
        '
        P79Label.Location = New System.Drawing.Point(388, 141)
        P79Label.Name = "P79Label"
        P79Label.Size = New System.Drawing.Size(70, 13)
        P79Label.TabIndex = 156
        P79Label.Text = "P79:"
        P79Label.AutoSize = False
        '
        'txtP79
        '
        Me.txtP79.Location = New System.Drawing.Point(460, 138)
        Me.txtP79.Name = "txtP79"
        Me.txtP79.Size = New System.Drawing.Size(100, 20)
        Me.txtP79.TabIndex = 157
        '
        'COIRLabel
        '
        COIRLabel.Location = New System.Drawing.Point(578, 141)
        COIRLabel.Name = "COIRLabel"
        COIRLabel.Size = New System.Drawing.Size(70, 13)
        COIRLabel.TabIndex = 158
        COIRLabel.Text = "COIR:"
        COIRLabel.AutoSize = False
        '
        'txtCOIR
        '
        Me.txtCOIR.Location = New System.Drawing.Point(650, 138)
        Me.txtCOIR.Name = "txtCOIR"
        Me.txtCOIR.Size = New System.Drawing.Size(100, 20)
        Me.txtCOIR.TabIndex = 159
        '
        'COLLabel
        '
        COLLabel.Location = New System.Drawing.Point(8, 167)
        COLLabel.Name = "COLLabel"
        COLLabel.Size = New System.Drawing.Size(70, 13)
        COLLabel.TabIndex = 160
        COLLabel.Text = "COL:"
        COLLabel.AutoSize = False
        '
        'txtCOL
        '
        Me.txtCOL.Location = New System.Drawing.Point(80, 164)
        Me.txtCOL.Name = "txtCOL"
        Me.txtCOL.Size = New System.Drawing.Size(100, 20)
        Me.txtCOL.TabIndex = 161
        '
        'FULPLabel
        '
        FULPLabel.Location = New System.Drawing.Point(198, 167)
        FULPLabel.Name = "FULPLabel"
        FULPLabel.Size = New System.Drawing.Size(70, 13)
        FULPLabel.TabIndex = 162
        FULPLabel.Text = "FULP:"
        FULPLabel.AutoSize = False
        '
        'txtFULP
        '
        Me.txtFULP.Location = New System.Drawing.Point(270, 164)
        Me.txtFULP.Name = "txtFULP"
        Me.txtFULP.Size = New System.Drawing.Size(100, 20)
        Me.txtFULP.TabIndex = 163
        '
        'WAGELabel
        '
        WAGELabel.Location = New System.Drawing.Point(388, 167)
        WAGELabel.Name = "WAGELabel"
        WAGELabel.Size = New System.Drawing.Size(70, 13)
        WAGELabel.TabIndex = 164
        WAGELabel.Text = "WAGE:"
        WAGELabel.AutoSize = False
        '
        'txtWAGE
        '
        Me.txtWAGE.Location = New System.Drawing.Point(460, 164)
        Me.txtWAGE.Name = "txtWAGE"
        Me.txtWAGE.Size = New System.Drawing.Size(100, 20)
        Me.txtWAGE.TabIndex = 165
        '
        'tp1
        '
        Me.tp1.Location = New System.Drawing.Point(4, 22)
        Me.tp1.Name = "tp1"
        Me.tp1.Size = New System.Drawing.Size(782, 206)
        Me.tp1.TabIndex = 166
        Me.tp1.Text = "Parameters 1"
        Me.tp1.UseVisualStyleBackColor = True
        '
        'tp2
        '
        Me.tp2.Location = New System.Drawing.Point(4, 22)
        Me.tp2.Name = "tp2"
        Me.tp2.Size = New System.Drawing.Size(782, 206)
        Me.tp2.TabIndex = 167
        Me.tp2.Text = "Parameters 2"
        Me.tp2.UseVisualStyleBackColor = True
        '
        'tp3
        '
        Me.tp3.Location = New System.Drawing.Point(4, 22)
        Me.tp3.Name = "tp3"
        Me.tp3.Size = New System.Drawing.Size(782, 206)
        Me.tp3.TabIndex = 168
        Me.tp3.Text = "Parameters 3"
        Me.tp3.UseVisualStyleBackColor = True
        '
        'tbParm
        '
        Me.tbParm.Location = New System.Drawing.Point(10, 10)
        Me.tbParm.Name = "tbParm"
        Me.tbParm.Size = New System.Drawing.Size(790, 232)
        Me.tbParm.TabIndex = 169
        '
        'cmdEdit
        '
        Me.cmdEdit.Location = New System.Drawing.Point(10, 252)
        Me.cmdEdit.Name = "cmdEdit"
        Me.cmdEdit.Size = New System.Drawing.Size(90, 28)
        Me.cmdEdit.TabIndex = 170
        Me.cmdEdit.Text = "Edit"
        Me.cmdEdit.UseVisualStyleBackColor = True
        '
        'cmdSave
        '
        Me.cmdSave.Location = New System.Drawing.Point(106, 252)
        Me.cmdSave.Name = "cmdSave"
        Me.cmdSave.Size = New System.Drawing.Size(90, 28)
        Me.cmdSave.TabIndex = 171
        Me.cmdSave.Text = "Save Edits"
        Me.cmdSave.UseVisualStyleBackColor = True
        '
        'cmdCancelEdit
        '
        Me.cmdCancelEdit.Location = New System.Drawing.Point(202, 252)
        Me.cmdCancelEdit.Name = "cmdCancelEdit"
        Me.cmdCancelEdit.Size = New System.Drawing.Size(90, 28)
        Me.cmdCancelEdit.TabIndex = 172
        Me.cmdCancelEdit.Text = "Cancel Edits"
        Me.cmdCancelEdit.UseVisualStyleBackColor = True
        '
        'cmdCancel
        '
        Me.cmdCancel.Location = New System.Drawing.Point(298, 252)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(90, 28)
        Me.cmdCancel.TabIndex = 173
        Me.cmdCancel.Text = "Exit"
        Me.cmdCancel.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(10, 288)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(150, 13)
        Me.Label5.TabIndex = 174
        Me.Label5.Text = "Parameter Detail"
        Me.Label5.AutoSize = True
        '
        'txtDef
        '
        Me.txtDef.Location = New System.Drawing.Point(10, 304)
        Me.txtDef.Name = "txtDef"
        Me.txtDef.Size = New System.Drawing.Size(790, 70)
        Me.txtDef.TabIndex = 175
        Me.txtDef.Multiline = True
        Me.txtDef.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtDef.ReadOnly = True
        Me.tp1.Controls.Add(P1Label)
        Me.tp1.Controls.Add(Me.txtP1)
        Me.tp1.Controls.Add(P2Label)
        Me.tp1.Controls.Add(Me.txtP2)
        Me.tp1.Controls.Add(P3Label)
        Me.tp1.Controls.Add(Me.txtP3)
        Me.tp1.Controls.Add(P4Label)
        Me.tp1.Controls.Add(Me.txtP4)
        Me.tp1.Controls.Add(P5Label)
        Me.tp1.Controls.Add(Me.txtP5)
        Me.tp1.Controls.Add(P6Label)
        Me.tp1.Controls.Add(Me.txtP6)
        Me.tp1.Controls.Add(P7Label)
        Me.tp1.Controls.Add(Me.txtP7)
        Me.tp1.Controls.Add(P8Label)
        Me.tp1.Controls.Add(Me.txtP8)
        Me.tp1.Controls.Add(P9Label)
        Me.tp1.Controls.Add(Me.txtP9)
        Me.tp1.Controls.Add(P10Label)
        Me.tp1.Controls.Add(Me.txtP10)
        Me.tp1.Controls.Add(P11Label)
        Me.tp1.Controls.Add(Me.txtP11)
        Me.tp1.Controls.Add(P12Label)
        Me.tp1.Controls.Add(Me.txtP12)
        Me.tp1.Controls.Add(P13Label)
        Me.tp1.Controls.Add(Me.txtP13)
        Me.tp1.Controls.Add(P14Label)
        Me.tp1.Controls.Add(Me.txtP14)
        Me.tp1.Controls.Add(P15Label)
        Me.tp1.Controls.Add(Me.txtP15)
        Me.tp1.Controls.Add(P16Label)
        Me.tp1.Controls.Add(Me.txtP16)
        Me.tp1.Controls.Add(P17Label)
        Me.tp1.Controls.Add(Me.txtP17)
        Me.tp1.Controls.Add(P18Label)
        Me.tp1.Controls.Add(Me.txtP18)
        Me.tp1.Controls.Add(P19Label)
        Me.tp1.Controls.Add(Me.txtP19)
        Me.tp1.Controls.Add(P20Label)
        Me.tp1.Controls.Add(Me.txtP20)
        Me.tp1.Controls.Add(P21Label)
        Me.tp1.Controls.Add(Me.txtP21)
        Me.tp1.Controls.Add(P22Label)
        Me.tp1.Controls.Add(Me.txtP22)
        Me.tp1.Controls.Add(P23Label)
        Me.tp1.Controls.Add(Me.txtP23)
        Me.tp1.Controls.Add(P24Label)
        Me.tp1.Controls.Add(Me.txtP24)
        Me.tp1.Controls.Add(P25Label)
        Me.tp1.Controls.Add(Me.txtP25)
        Me.tp1.Controls.Add(P26Label)
        Me.tp1.Controls.Add(Me.txtP26)
        Me.tp1.Controls.Add(P27Label)
        Me.tp1.Controls.Add(Me.txtP27)
        Me.tp1.Controls.Add(P28Label)
        Me.tp1.Controls.Add(Me.txtP28)
        Me.tp2.Controls.Add(P29Label)
        Me.tp2.Controls.Add(Me.txtP29)
        Me.tp2.Controls.Add(P30Label)
        Me.tp2.Controls.Add(Me.txtP30)
        Me.tp2.Controls.Add(P31Label)
        Me.tp2.Controls.Add(Me.txtP31)
        Me.tp2.Controls.Add(P32Label)
        Me.tp2.Controls.Add(Me.txtP32)
        Me.tp2.Controls.Add(P33Label)
        Me.tp2.Controls.Add(Me.txtP33)
        Me.tp2.Controls.Add(P34Label)
        Me.tp2.Controls.Add(Me.txtP34)
        Me.tp2.Controls.Add(P35Label)
        Me.tp2.Controls.Add(Me.txtP35)
        Me.tp2.Controls.Add(P36Label)
        Me.tp2.Controls.Add(Me.txtP36)
        Me.tp2.Controls.Add(P37Label)
        Me.tp2.Controls.Add(Me.txtP37)
        Me.tp2.Controls.Add(P38Label)
        Me.tp2.Controls.Add(Me.txtP38)
        Me.tp2.Controls.Add(P39Label)
        Me.tp2.Controls.Add(Me.txtP39)
        Me.tp2.Controls.Add(P40Label)
        Me.tp2.Controls.Add(Me.txtP40)
        Me.tp2.Controls.Add(P41Label)
        Me.tp2.Controls.Add(Me.txtP41)
        Me.tp2.Controls.Add(P42Label)
        Me.tp2.Controls.Add(Me.txtP42)
        Me.tp2.Controls.Add(P43Label)
        Me.tp2.Controls.Add(Me.txtP43)
        Me.tp2.Controls.Add(P44Label)
        Me.tp2.Controls.Add(Me.txtP44)
        Me.tp2.Controls.Add(P45Label)
        Me.tp2.Controls.Add(Me.txtP45)
        Me.tp2.Controls.Add(P46Label)
        Me.tp2.Controls.Add(Me.txtP46)
        Me.tp2.Controls.Add(P47Label)
        Me.tp2.Controls.Add(Me.txtP47)
        Me.tp2.Controls.Add(P48Label)
        Me.tp2.Controls.Add(Me.txtP48)
        Me.tp2.Controls.Add(P49Label)
        Me.tp2.Controls.Add(Me.txtP49)
        Me.tp2.Controls.Add(P50Label)
        Me.tp2.Controls.Add(Me.txtP50)
        Me.tp2.Controls.Add(P51Label)
        Me.tp2.Controls.Add(Me.txtP51)
        Me.tp2.Controls.Add(P52Label)
        Me.tp2.Controls.Add(Me.txtP52)
        Me.tp2.Controls.Add(P53Label)
        Me.tp2.Controls.Add(Me.txtP53)
        Me.tp2.Controls.Add(P54Label)
        Me.tp2.Controls.Add(Me.txtP54)
        Me.tp2.Controls.Add(P55Label)
        Me.tp2.Controls.Add(Me.txtP55)
        Me.tp2.Controls.Add(P56Label)
        Me.tp2.Controls.Add(Me.txtP56)
        Me.tp3.Controls.Add(P57Label)
        Me.tp3.Controls.Add(Me.txtP57)
        Me.tp3.Controls.Add(P58Label)
        Me.tp3.Controls.Add(Me.txtP58)
        Me.tp3.Controls.Add(P59Label)
        Me.tp3.Controls.Add(Me.txtP59)
        Me.tp3.Controls.Add(P60Label)
        Me.tp3.Controls.Add(Me.txtP60)
        Me.tp3.Controls.Add(P61Label)
        Me.tp3.Controls.Add(Me.txtP61)
        Me.tp3.Controls.Add(P62Label)
        Me.tp3.Controls.Add(Me.txtP62)
        Me.tp3.Controls.Add(P63Label)
        Me.tp3.Controls.Add(Me.txtP63)
        Me.tp3.Controls.Add(P64Label)
        Me.tp3.Controls.Add(Me.txtP64)
        Me.tp3.Controls.Add(P65Label)
        Me.tp3.Controls.Add(Me.txtP65)
        Me.tp3.Controls.Add(P66Label)
        Me.tp3.Controls.Add(Me.txtP66)
        Me.tp3.Controls.Add(P67Label)
        Me.tp3.Controls.Add(Me.txtP67)
        Me.tp3.Controls.Add(P68Label)
        Me.tp3.Controls.Add(Me.txtP68)
        Me.tp3.Controls.Add(P69Label)
        Me.tp3.Controls.Add(Me.txtP69)
        Me.tp3.Controls.Add(P70Label)
        Me.tp3.Controls.Add(Me.txtP70)
        Me.tp3.Controls.Add(P71Label)
        Me.tp3.Controls.Add(Me.txtP71)
        Me.tp3.Controls.Add(P72Label)
        Me.tp3.Controls.Add(Me.txtP72)
        Me.tp3.Controls.Add(P73Label)
        Me.tp3.Controls.Add(Me.txtP73)
        Me.tp3.Controls.Add(P74Label)
        Me.tp3.Controls.Add(Me.txtP74)
        Me.tp3.Controls.Add(P75Label)
        Me.tp3.Controls.Add(Me.txtP75)
        Me.tp3.Controls.Add(P76Label)
        Me.tp3.Controls.Add(Me.txtP76)
        Me.tp3.Controls.Add(P77Label)
        Me.tp3.Controls.Add(Me.txtP77)
        Me.tp3.Controls.Add(P78Label)
        Me.tp3.Controls.Add(Me.txtP78)
        Me.tp3.Controls.Add(P79Label)
        Me.tp3.Controls.Add(Me.txtP79)
        Me.tp3.Controls.Add(COIRLabel)
        Me.tp3.Controls.Add(Me.txtCOIR)
        Me.tp3.Controls.Add(COLLabel)
        Me.tp3.Controls.Add(Me.txtCOL)
        Me.tp3.Controls.Add(FULPLabel)
        Me.tp3.Controls.Add(Me.txtFULP)
        Me.tp3.Controls.Add(WAGELabel)
        Me.tp3.Controls.Add(Me.txtWAGE)
        Me.tbParm.Controls.Add(Me.tp1)
        Me.tbParm.Controls.Add(Me.tp2)
        Me.tbParm.Controls.Add(Me.tp3)
        '
        'frmParmEdit
        '
        'DsApexProjDb
        '
        Me.DsApexProjDb.DataSetName = "dsApexProjDb"
        '
        'bsParm
        '
        Me.bsParm.DataMember = "APEXPARM"
        Me.bsParm.DataSource = Me.DsApexProjDb
        '
        'APEXPARMTableAdapter
        '
        Me.APEXPARMTableAdapter.ClearBeforeFill = True
        Me.txtP1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsParm, "P1", True))
        Me.txtP2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsParm, "P2", True))
        Me.txtP3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsParm, "P3", True))
        Me.txtP4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsParm, "P4", True))
        Me.txtP5.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsParm, "P5", True))
        Me.txtP6.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsParm, "P6", True))
        Me.txtP7.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsParm, "P7", True))
        Me.txtP8.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsParm, "P8", True))
        Me.txtP9.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsParm, "P9", True))
        Me.txtP10.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsParm, "P10", True))
        Me.txtP11.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsParm, "P11", True))
        Me.txtP12.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsParm, "P12", True))
        Me.txtP13.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsParm, "P13", True))
        Me.txtP14.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsParm, "P14", True))
        Me.txtP15.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsParm, "P15", True))
        Me.txtP16.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsParm, "P16", True))
        Me.txtP17.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsParm, "P17", True))
        Me.txtP18.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsParm, "P18", True))
        Me.txtP19.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsParm, "P19", True))
        Me.txtP20.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsParm, "P20", True))
        Me.txtP21.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsParm, "P21", True))
        Me.txtP22.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsParm, "P22", True))
        Me.txtP23.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsParm, "P23", True))
        Me.txtP24.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsParm, "P24", True))
        Me.txtP25.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsParm, "P25", True))
        Me.txtP26.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsParm, "P26", True))
        Me.txtP27.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsParm, "P27", True))
        Me.txtP28.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsParm, "P28", True))
        Me.txtP29.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsParm, "P29", True))
        Me.txtP30.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsParm, "P30", True))
        Me.txtP31.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsParm, "P31", True))
        Me.txtP32.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsParm, "P32", True))
        Me.txtP33.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsParm, "P33", True))
        Me.txtP34.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsParm, "P34", True))
        Me.txtP35.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsParm, "P35", True))
        Me.txtP36.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsParm, "P36", True))
        Me.txtP37.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsParm, "P37", True))
        Me.txtP38.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsParm, "P38", True))
        Me.txtP39.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsParm, "P39", True))
        Me.txtP40.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsParm, "P40", True))
        Me.txtP41.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsParm, "P41", True))
        Me.txtP42.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsParm, "P42", True))
        Me.txtP43.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsParm, "P43", True))
        Me.txtP44.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsParm, "P44", True))
        Me.txtP45.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsParm, "P45", True))
        Me.txtP46.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsParm, "P46", True))
        Me.txtP47.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsParm, "P47", True))
        Me.txtP48.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsParm, "P48", True))
        Me.txtP49.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsParm, "P49", True))
        Me.txtP50.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsParm, "P50", True))
        Me.txtP51.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsParm, "P51", True))
        Me.txtP52.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsParm, "P52", True))
        Me.txtP53.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsParm, "P53", True))
        Me.txtP54.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsParm, "P54", True))
        Me.txtP55.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsParm, "P55", True))
        Me.txtP56.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsParm, "P56", True))
        Me.txtP57.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsParm, "P57", True))
        Me.txtP58.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsParm, "P58", True))
        Me.txtP59.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsParm, "P59", True))
        Me.txtP60.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsParm, "P60", True))
        Me.txtP61.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsParm, "P61", True))
        Me.txtP62.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsParm, "P62", True))
        Me.txtP63.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsParm, "P63", True))
        Me.txtP64.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsParm, "P64", True))
        Me.txtP65.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsParm, "P65", True))
        Me.txtP66.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsParm, "P66", True))
        Me.txtP67.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsParm, "P67", True))
        Me.txtP68.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsParm, "P68", True))
        Me.txtP69.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsParm, "P69", True))
        Me.txtP70.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsParm, "P70", True))
        Me.txtP71.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsParm, "P71", True))
        Me.txtP72.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsParm, "P72", True))
        Me.txtP73.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsParm, "P73", True))
        Me.txtP74.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsParm, "P74", True))
        Me.txtP75.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsParm, "P75", True))
        Me.txtP76.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsParm, "P76", True))
        Me.txtP77.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsParm, "P77", True))
        Me.txtP78.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsParm, "P78", True))
        Me.txtP79.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsParm, "P79", True))
        Me.txtCOIR.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsParm, "COIR", True))
        Me.txtCOL.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsParm, "COL", True))
        Me.txtFULP.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsParm, "FULP", True))
        Me.txtWAGE.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsParm, "WAGE", True))
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(810, 392)
        Me.Controls.Add(Me.tbParm)
        Me.Controls.Add(Me.cmdEdit)
        Me.Controls.Add(Me.cmdSave)
        Me.Controls.Add(Me.cmdCancelEdit)
        Me.Controls.Add(Me.cmdCancel)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.txtDef)
        Me.Name = "frmParmEdit"
        Me.Text = "Edit APEX Parameters"
        CType(Me.DsApexProjDb, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsParm, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
