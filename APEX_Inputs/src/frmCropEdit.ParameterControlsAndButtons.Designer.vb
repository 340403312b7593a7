Partial Class frmCropEdit
    Inherits System.Windows.Forms.Form

    Friend WithEvents txtBK2 As System.Windows.Forms.TextBox           'Decline in photosynthetic efficiency--suggested range: 0.5 to 0.75 of BLAI---Crop Block 1 in CROP.DAT'
    Friend WithEvents txtBK3 As System.Windows.Forms.TextBox           'Fraction of growing season when leaf senescence begins--YLAI in PHU table variables-WPS in crop compnt tbl'
    Friend WithEvents txtBW1 As System.Windows.Forms.TextBox           'Shape coefficient-same as RA1 in urban description table'
    Friend WithEvents txtBW2 As System.Windows.Forms.TextBox           'Shape coefficient-same as RA2 in urban description table'
    Friend WithEvents txtBW3 As System.Windows.Forms.TextBox           'Water use efficiency (i.e., maximum amount of biomass produced per unit of evapotranspiration)'
    Friend WithEvents txtIDC As System.Windows.Forms.TextBox           'Land cover/crop classification in OPC table values'
    Friend WithEvents txtFRST1 As System.Windows.Forms.TextBox         'OP1 in OP_LCID table variables'
    Friend WithEvents txtFRST2 As System.Windows.Forms.TextBox         'OP5 in OP_LCID table variables (Runoff CN)'
    Friend WithEvents txtWAVP As System.Windows.Forms.TextBox          'Minimum biomass (kg/ha)--Vs field in Operation Schedule table values '
    Friend WithEvents txtVPTH As System.Windows.Forms.TextBox          'Harvest Stress factor trigger (0-1)** HU value minus HU trigger value in OP value table'
    Friend WithEvents txtVPD2 As System.Windows.Forms.TextBox          'Parameter for standard design heat units **Use HU Base value PhuBse in Crops Table'
    Friend WithEvents txtRWPC1 As System.Windows.Forms.TextBox         'TUBE-Temp for 1/2 maximum dev rate, C'
    Friend WithEvents txtRWPC2 As System.Windows.Forms.TextBox         'TUOPT-Optimal temp for plant growth, C'
    Friend WithEvents txtGMHU As System.Windows.Forms.TextBox          'Maximum potential leaf area index'
    Friend WithEvents txtPPLP1 As System.Windows.Forms.TextBox         'Fraction of growing season leaf area develops / BIOMIX in crop compent table values'
    Friend WithEvents txtPPLP2 As System.Windows.Forms.TextBox         'Fraction of growing season leaf area declines / YLAI in crops compnt tbl also'
    Friend WithEvents txtSTX1 As System.Windows.Forms.TextBox          'Frac plant biom in stem at harvest - depends on crop**similar to THRESH in crmat table values'
    Friend WithEvents txtSTX2 As System.Windows.Forms.TextBox          'Frac plant biomass in leave at harvest - depends on crop**similar LA in crmat table values'
    Friend WithEvents txtBLG1 As System.Windows.Forms.TextBox          'Leaf area index decline rate parameternot in UrbBMP values PlntTemp/ BIOMX in CPNT table'
    Friend WithEvents txtBLG2 As System.Windows.Forms.TextBox          'surface 50% covered by IDC growing surface not in UrbBMP table values / GSI in CPNT table'
    Friend WithEvents txtWUB As System.Windows.Forms.TextBox           'Biomass-energy ratio value **same as WA in UrbBMP table values'
    Friend WithEvents txtFTO As System.Windows.Forms.TextBox           'Potential heat units for tuber initiation---same as HeatBase in UrbBMP table values'
    Friend WithEvents txtFLT As System.Windows.Forms.TextBox           'Minimum LAI below which dormancy occurs in no growth urban areas--use HaleRate field values'
    Friend WithEvents cmdDefault As System.Windows.Forms.Button 'Use Default values for crop ID from CROP.DAT'
    Friend WithEvents cmdSave As System.Windows.Forms.Button    'save changes'
    Friend WithEvents cmdEdit As System.Windows.Forms.Button
    Friend WithEvents cmdCancelEdit As System.Windows.Forms.Button
    Friend WithEvents cmdCancel As System.Windows.Forms.Button
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtDef As System.Windows.Forms.TextBox
    Friend WithEvents txtOPS_NAME As System.Windows.Forms.TextBox
    Friend WithEvents cmdOPS_NAME As System.Windows.Forms.Button
End Class
