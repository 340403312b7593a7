Partial Class frmMainSwatApex
    Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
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
    Public WithEvents txtDemPath As System.Windows.Forms.TextBox
    Public WithEvents cmdOpenDem As System.Windows.Forms.Button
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
    Friend WithEvents optNew As System.Windows.Forms.RadioButton
    Friend WithEvents optCurr As System.Windows.Forms.RadioButton
    Public WithEvents cmdOpenSWAT As System.Windows.Forms.Button
    Public WithEvents txtSwatProject As System.Windows.Forms.TextBox
    Public WithEvents chkSubbasinMask As System.Windows.Forms.CheckBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents ContextMenu1 As System.Windows.Forms.ContextMenu
#End Region 
End Class
