' Holds the state shared by the inputs tool. There is one field per dialog form, which the
' commands set when they open a form. Project paths and progress flags are filled by ReadProject
' from the user registry and the project's MasterProgress table. Commands call ReadProject before
' building a form or deciding whether they are enabled, so these values reflect the project at
' that moment.
Imports System.Reflection

Friend Module mGlobals_Input
    '**Main inputs tool module with the following global variables

#Region "Class module variables"
    ''' <summary>
    ''' Each field holds the latest instance of its form, and the commands replace it on every
    ''' click.
    ''' </summary>
    Public frmWeatherForm As frmWeather
    Public frmAccessTableForm As frmAccessTable
    Public frmWriteDefaultsForm As frmWriteDefaults
    Public frmPestEditAltForm As frmPestEditAlt
    Public frmFertEditForm As frmFertEdit
    Public frmTillEditForm As frmTillEdit
    Public frmCropEditForm As frmCropEdit
    Public frmWeatherEditForm As frmWeatherEdit
    Public frmWindEditForm As frmWindEdit
    Public frmContEditForm As frmContEdit
    Public frmSiteEditForm As frmSiteEdit
    Public frmSubAreaEditForm As frmSubAreaEdit
    Public frmPickListForm As frmPickList
    Public frmHerdEditForm As frmHerdEdit
    Public frmOpscEditForm As frmOpscEdit
    Public frmPickMgtOpForm As frmPickMgtOp
    Public frmSoilsEditForm As frmSoilsEdit
    Public frmSelectDatabaseForm As frmSelectDatabase
    Public frmWriteApexFilesForm As frmWriteApexFiles
    Public frmRunApexForm As frmRunApex
    Public frmPrntEditForm As frmPrntEdit
    Public frmUsrSoilEditForm As frmUsrSoilEdit
    Public frmApexOutputForm As frmApexOutput
    Public frmSetDefaultSimForm As frmSetDefaultSim
    Public frmParmEditForm As frmParmEdit
    Public frmSelPtSrcForm As frmSelPtSrc

#End Region

#Region "Project variables"
    Public bDoneWeather As Boolean
    Public bDoneModelSetup As Boolean
    Public strAppPath As String
    Public m_wsnProject As String
    Public m_wsnOutGDB As String
    Public m_wsnRasGDB As String
    Public m_wsnApexGDB As String
    Public m_ProjectTemp As String
    Public m_ApexTxtInOut As String
    Public m_wsnSoilsGDB As String
    Public m_strModel As String = "APEX"
    ''' <summary>
    ''' This flag is only initialised here; ReadProject leaves it unchanged.
    ''' </summary>
    Public bApexRun As Boolean = False
    Public bProjectSetup As Boolean = False

#End Region

#Region "File path and general output variables"
    Public sSoilOption As String
    Public htSwatOutSub As Hashtable
    Public htReaches As Hashtable
    Public htOutlets As SortedDictionary(Of Integer, Hashtable)

#End Region

    ''' <summary>
    ''' Takes over the project that the project set-up made current: the program folder and the
    ''' project database from the user registry (ApexAppPath, ApexProjDB) while the project key names
    ''' an open project, then the paths and done-flags of its MasterProgress row and part 1's soil option.
    ''' </summary>
    Public Sub ReadProject()
        Dim strKey As String = ""
        strAppPath = System.Windows.Forms.Application.UserAppDataRegistry.GetValue("ApexAppPath", "")
        m_wsnOutGDB = System.Windows.Forms.Application.UserAppDataRegistry.GetValue("ApexProjDB", "")
        Try
            ' RegRead through WScript.Shell throws when the value is missing. The empty Catch
            ' keeps strKey empty, so the check below exits.
            strKey = CreateObject("WScript.Shell").RegRead("HKEY_CURRENT_USER\Software\ArcGISAPEX\CurrentProject")
        Catch
        End Try
        ' The flags are cleared before the early exit, so a missing project reports nothing done,
        ' while the path variables keep their previous values.
        bDoneWeather = False
        bDoneModelSetup = False
        If strKey = "" Or Not IO.File.Exists(m_wsnOutGDB) Then Exit Sub
        Dim tb As New DataTable
        Dim da As New OleDb.OleDbDataAdapter("SELECT * FROM MasterProgress;", New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & m_wsnOutGDB))
        da.Fill(tb)
        m_wsnProject = FileDir(m_wsnOutGDB)
        ' Only the first MasterProgress row is read, and that row must exist. RasterGDB is joined
        ' to the project folder, while ApexGDB is used as stored. Appending an empty string turns
        ' a DBNull into an empty string.
        m_wsnRasGDB = m_wsnProject & "\" & tb.Rows(0)("RasterGDB")
        m_wsnApexGDB = tb.Rows(0)("ApexGDB") & ""
        ' No separator is added here, so ApexAppPath must end in a backslash for this path to be
        ' valid.
        m_wsnSoilsGDB = strAppPath & "Databases\SWAT_US_Soils.mdb"
        m_ProjectTemp = m_wsnProject & "\Temp"
        m_ApexTxtInOut = m_wsnProject & "\Scenarios\Default\TxtInOut"
        ' Val of "1" or "1.0" gives 1 and sets the flag to True. An empty field or a DBNull
        ' becomes "" and then 0, which gives False.
        bDoneWeather = Val(tb.Rows(0)("DoneWeather") & "") = 1
        bDoneModelSetup = Val(tb.Rows(0)("DoneModelSetup") & "") = 1
        sSoilOption = tb.Rows(0)("SoilOption") & ""
    End Sub
End Module
