Partial Class frmMain
    Inherits System.Windows.Forms.Form

    Public WithEvents lblThresholdCellNum As System.Windows.Forms.Label
    Public WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents Label8 As System.Windows.Forms.Label
    Public WithEvents grpDemBased As System.Windows.Forms.GroupBox
    Public WithEvents cmdStream As System.Windows.Forms.Button
    Public WithEvents Label3 As System.Windows.Forms.Label
    Public WithEvents Frame5 As System.Windows.Forms.GroupBox
    Public WithEvents frmStreamDefinition As System.Windows.Forms.GroupBox
    Public WithEvents cmdFlowDirAndAcc As System.Windows.Forms.Button
    Public WithEvents Label10 As System.Windows.Forms.Label
    Public WithEvents Frame4 As System.Windows.Forms.GroupBox
    Public WithEvents cmdMapInfo As System.Windows.Forms.Button
    Public WithEvents Label9 As System.Windows.Forms.Label
    Public WithEvents cmdOpenBurnIn As System.Windows.Forms.Button
    Public WithEvents cmdOpenMask As System.Windows.Forms.Button
    Public WithEvents txtDemPath As System.Windows.Forms.TextBox
    Public WithEvents cmdOpenDem As System.Windows.Forms.Button
    Public WithEvents txtMask As System.Windows.Forms.TextBox
    Public WithEvents txtBurnIn As System.Windows.Forms.TextBox
    Public WithEvents chkBurnIn As System.Windows.Forms.CheckBox
    Public WithEvents chkMask As System.Windows.Forms.CheckBox
    Public WithEvents frmDemSetup As System.Windows.Forms.GroupBox
    Public WithEvents ImageList1 As System.Windows.Forms.ImageList
    Public WithEvents cmdMinimize As System.Windows.Forms.Button
    Public WithEvents cmdExit As System.Windows.Forms.Button
    Public WithEvents optStreamDef As Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray
    Public WithEvents optInlet As System.Windows.Forms.RadioButton
    Public WithEvents optOutlet As System.Windows.Forms.RadioButton
    Public WithEvents optPntSource As System.Windows.Forms.RadioButton
    Friend WithEvents lblSubs As System.Windows.Forms.Label
    Friend WithEvents lblOutlets As System.Windows.Forms.Label
    Public WithEvents lblArea As System.Windows.Forms.Label
    Public WithEvents cmdOpenSt As System.Windows.Forms.Button
    Public WithEvents cmdOpenWs As System.Windows.Forms.Button
    Public WithEvents txtUserWs As System.Windows.Forms.TextBox
    Public WithEvents txtUserSt As System.Windows.Forms.TextBox
    Public WithEvents R As System.Windows.Forms.GroupBox
    Public WithEvents cmdResvRemove As System.Windows.Forms.Button
    Friend WithEvents chkTopoRpt As System.Windows.Forms.CheckBox
    Friend WithEvents chkSkipLongPath As System.Windows.Forms.CheckBox
    Friend WithEvents chkSkipStrCheck As System.Windows.Forms.CheckBox
    Public WithEvents chkAllPntSrc As System.Windows.Forms.CheckBox
    Public WithEvents Label1 As System.Windows.Forms.Label
End Class
