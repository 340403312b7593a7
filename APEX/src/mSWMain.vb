Option Strict Off
Option Explicit On
Imports ESRI.ArcGIS.esriSystem
Imports ESRI.ArcGIS.Framework
Imports ESRI.ArcGIS.ArcMapUI
Imports ESRI.ArcGIS.Carto
Imports ESRI.ArcGIS.Geodatabase
Imports ESRI.ArcGIS.DataSourcesGDB
Imports System.Data.OleDb

''' <summary>
''' Project set-up and project state: the folder tree and databases of a new project, the
''' project paths read back from its MasterProgress row, and the resets when earlier steps are
''' redone.
''' </summary>
Module mSWMain

    ''' <summary>
    ''' Makes a new project in strPrjDir: the folder tree, the project database strOutGDB with its
    ''' MasterProgress row, the raster database strRasGDB; sets the project paths and writes the
    ''' project key. False (with a message) when the folder is not given or the project exists.
    ''' </summary>
    Public Function SetupDirStruct(ByVal pApp As IApplication, ByVal strPrjDir As String, ByVal strOutGDB As String, ByVal strRasGDB As String, ByVal strApexGDB As String) As Boolean
        Try
            If Trim(strPrjDir) = "" Then
                MsgBox("Please specify the project directory.", MsgBoxStyle.Critical, "ArcAPEX")
                Return False
            End If
            If Right(strPrjDir, 1) = "\" Then strPrjDir = Left(strPrjDir, Len(strPrjDir) - 1)
            If LCase(Right(strOutGDB, 4)) <> ".mdb" Then strOutGDB = strOutGDB & ".mdb"
            If LCase(Right(strRasGDB, 4)) = ".mdb" Then strRasGDB = Left(strRasGDB, Len(strRasGDB) - 4)
            If System.IO.File.Exists(strPrjDir & "\" & strOutGDB) Then
                MsgBox("A project database " & strPrjDir & "\" & strOutGDB & " already exists." & vbCrLf & "Please choose another project directory or name.", MsgBoxStyle.Critical, "ArcAPEX")
                Return False
            End If

            Dim strFolder As String
            For Each strFolder In New String() {"", "\Watershed", "\Watershed\Grid", "\Watershed\Shapes", "\Watershed\Tables", "\Watershed\text", "\Watershed\Temp", "\Temp", "\Scenarios", "\Scenarios\Default", "\Scenarios\Default\Scen", "\Scenarios\Default\TablesIn", "\Scenarios\Default\TablesOut", "\Scenarios\Default\TxtInOut"}
                System.IO.Directory.CreateDirectory(strPrjDir & strFolder)
            Next

            Dim pWSF As IWorkspaceFactory = New AccessWorkspaceFactory
            pWSF.Create(strPrjDir, strOutGDB, Nothing, 0)
            If Not System.IO.File.Exists(strPrjDir & "\" & strRasGDB & ".mdb") Then pWSF.Create(strPrjDir, strRasGDB & ".mdb", Nothing, 0)

            Dim pFWS As IFeatureWorkspace = pWSF.OpenFromFile(strPrjDir & "\" & strOutGDB, 0)
            Dim pFields As IFields = New Fields
            Dim pFieldsEdit As IFieldsEdit = pFields
            Dim pField As IField
            Dim pFieldEdit As IFieldEdit
            Dim strName As String
            pField = New Field
            pFieldEdit = pField
            pFieldEdit.Name_2 = "OBJECTID"
            pFieldEdit.Type_2 = esriFieldType.esriFieldTypeOID
            pFieldsEdit.AddField(pField)
            For Each strName In New String() {"WorkDir", "RasterGDB", "ApexGDB", "WPMOption", "WNDOption", "SoilOption"}
                pField = New Field
                pFieldEdit = pField
                pFieldEdit.Name_2 = strName
                pFieldEdit.Type_2 = esriFieldType.esriFieldTypeString
                pFieldEdit.Length_2 = 255
                pFieldsEdit.AddField(pField)
            Next
            For Each strName In New String() {"NumLuClasses", "DoneWSDDel", "SwatIntegrate", "DoneWeather", "DoneModelSetup"}
                pField = New Field
                pFieldEdit = pField
                pFieldEdit.Name_2 = strName
                pFieldEdit.Type_2 = esriFieldType.esriFieldTypeInteger
                pFieldsEdit.AddField(pField)
            Next
            Dim pTable As ITable = CreatePGDBTable(pFWS, "MasterProgress", pFields)
            Dim pRow As IRow = pTable.CreateRow
            pRow.Value(pTable.FindField("WorkDir")) = strPrjDir
            pRow.Value(pTable.FindField("RasterGDB")) = strRasGDB
            pRow.Value(pTable.FindField("ApexGDB")) = strApexGDB
            pRow.Value(pTable.FindField("WPMOption")) = ""
            pRow.Value(pTable.FindField("WNDOption")) = ""
            pRow.Value(pTable.FindField("SoilOption")) = ""
            For Each strName In New String() {"NumLuClasses", "DoneWSDDel", "SwatIntegrate", "DoneWeather", "DoneModelSetup"}
                pRow.Value(pTable.FindField(strName)) = 0
            Next
            pRow.Store()

            ' The point-source loadings (frmSelPtSrc) are kept in TimeSeries, by series type (TSType).
            If Not TSTypeIsExit(strPrjDir & "\" & strOutGDB) Then
                pFields = New Fields
                pFieldsEdit = pFields
                CreateSeriesTable(pFieldsEdit, "TSTypeID", 4, esriFieldType.esriFieldTypeInteger)
                CreatePGDBTable(pFWS, "TSType", pFields)
                pFields = New Fields
                pFieldsEdit = pFields
                CreateSeriesTable(pFieldsEdit, "FeatureID", 4, esriFieldType.esriFieldTypeInteger)
                CreateSeriesTable(pFieldsEdit, "TSTypeID", 4, esriFieldType.esriFieldTypeInteger)
                CreateSeriesTable(pFieldsEdit, "TSDateTime", 8, esriFieldType.esriFieldTypeDate)
                CreateSeriesTable(pFieldsEdit, "TSValue", 8, esriFieldType.esriFieldTypeDouble)
                CreatePGDBTable(pFWS, "TimeSeries", pFields)
            End If

            Return OpenProject(strPrjDir & "\" & strOutGDB)
        Catch ex As Exception
            MsgBox("Project setup failed: " & ex.Message, MsgBoxStyle.Critical, "ArcAPEX")
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Makes the project of a project database current: sets the project paths from its
    ''' MasterProgress row and writes the project key. False when it is not a project database.
    ''' </summary>
    Public Function OpenProject(ByVal strOutGDB As String) As Boolean
        If Not System.IO.File.Exists(strOutGDB) Then Return False
        Dim pFWS As IFeatureWorkspace = openAccessWorkspace(strOutGDB)
        Dim pTable As ITable = pFWS.OpenTable("MasterProgress")
        Dim pRow As IRow = pTable.Search(Nothing, False).NextRow
        If pRow Is Nothing Then Return False
        m_wsnOutGDB = strOutGDB
        m_wsnProject = FileDir(strOutGDB)
        m_wsnRasGDB = m_wsnProject & "\" & CStr(pRow.Value(pTable.FindField("RasterGDB")))
        m_wsnApexGDB = CStr(pRow.Value(pTable.FindField("ApexGDB")) & "")
        lNumberOfLUClasses = Val(pRow.Value(pTable.FindField("NumLuClasses")) & "")
        m_wsnGrid = m_wsnProject & "\Watershed\Grid"
        m_wsnText = m_wsnProject & "\Watershed\text"
        m_wsnTextInOut = m_wsnProject & "\Scenarios\Default\TxtInOut"
        sTablesLocation = m_wsnGrid & "\"
        WriteProjectKey(m_wsnOutGDB)
        System.Windows.Forms.Application.UserAppDataRegistry.SetValue("ApexProjDB", m_wsnOutGDB)
        Return True
    End Function

    ''' <summary>
    ''' A new land use, soil or slope classification, or new streams, make the overlay and the
    ''' model inputs built on it out of date: their flags in MasterProgress are cleared.
    ''' </summary>
    Public Sub ResetMasterProgress_NewReclass(Optional ByVal strOutGDB As String = "")
        If strOutGDB = "" Then strOutGDB = m_wsnOutGDB
        If Not System.IO.File.Exists(strOutGDB) Then Exit Sub
        Dim cn As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & strOutGDB)
        cn.Open()
        Dim cmd As New OleDbCommand("UPDATE MasterProgress SET NumLuClasses = 0, DoneModelSetup = 0", cn)
        cmd.ExecuteNonQuery()
        cn.Close()
        lNumberOfLUClasses = 0
        bFinishedOverlay = False
    End Sub

    ''' <summary>
    ''' Removes the land use, soil and slope class layers from the map and their grids from the
    ''' project's grid and database workspaces.
    ''' </summary>
    Public Sub RemoveLuLayers(ByVal pMxDoc As IMxDocument, ByVal pRasterWS As IWorkspace, ByVal pFGDBWS As IWorkspace)
        Dim prefixes() As String = {"ApexLandUseClass", "ApexSoilClass", "LandUse", "LandSoils", "LandSlope"}
        Dim strPrefix As String
        Dim i As Integer
        For i = pMxDoc.FocusMap.LayerCount - 1 To 0 Step -1
            Dim pLayer As ILayer = pMxDoc.FocusMap.Layer(i)
            For Each strPrefix In prefixes
                If Left(pLayer.Name, Len(strPrefix)) = strPrefix Then
                    pMxDoc.FocusMap.DeleteLayer(pLayer)
                    Exit For
                End If
            Next
        Next
        Dim pWS As IWorkspace
        For Each pWS In New IWorkspace() {pRasterWS, pFGDBWS}
            If Not pWS Is Nothing Then
                Dim pEnum As IEnumDataset = pWS.Datasets(esriDatasetType.esriDTRasterDataset)
                Dim pDS As IDataset = pEnum.Next
                Do Until pDS Is Nothing
                    For Each strPrefix In New String() {"LandUse", "LandSoils", "LandSlope"}
                        If Left(pDS.Name, Len(strPrefix)) = strPrefix And pDS.CanDelete Then
                            pDS.Delete()
                            Exit For
                        End If
                    Next
                    pDS = pEnum.Next
                Loop
            End If
        Next
        pMxDoc.UpdateContents()
    End Sub

End Module
