Option Strict Off
Option Explicit On

Imports ESRI.ArcGIS.ADF
Imports ESRI.ArcGIS.Geodatabase
Imports ESRI.ArcGIS.Geometry
Imports ESRI.ArcGIS.CatalogUI
Imports ESRI.ArcGIS.Catalog

Imports ESRI.ArcGIS.DataSourcesFile
Imports ESRI.ArcGIS.DataSourcesGDB
Imports ESRI.ArcGIS.esriSystem
Imports ESRI.ArcGIS.Carto
Imports VB = Microsoft.VisualBasic
Imports System.Math

Imports ESRI.ArcGIS.DataManagementTools
Imports ESRI.ArcGIS.Geoprocessor
Imports ESRI.ArcGIS.SpatialAnalyst
Imports ESRI.ArcGIS.SpatialAnalystTools
Imports ESRI.ArcGIS.ConversionTools
Imports ESRI.ArcGIS.Display
Imports ESRI.ArcGIS.Framework
Imports ESRI.ArcGIS.ArcMapUI

Imports Scripting

Partial Module LUGridShp

    ''' <summary>
    ''' Writes the "pp" table with one row per distinct SUBBASIN that has a TYPE P or D monitoring
    ''' point, setting SUBAREA to that subbasin and PESTID to 0.
    ''' </summary>
    Public Sub setPPdataAPEX()
        ' Erl in the handler reports the last numbered line that ran, so the numbered statements
        ' below let an error name its line.
        On Error GoTo ErrorHandler

        'LUCid Scenario Generated for APEX

        Dim sbrows As Integer

        Dim pFields As IFields
        Dim pFieldsEdit As IFieldsEdit
        Dim pField As IField
        Dim pFieldEdit As IFieldEdit

        Dim pWorksp As IFeatureWorkspace

        Dim pTbl As ITable
        Dim pStepProg As IStepProgressor
        Dim pQfilter As IQueryFilter
        Dim pRow As IRow
        Dim pStatusBar As IStatusBar
        Dim pTableSort As ITableSort
        Dim pFeatureClass As IFeatureClass
        Dim pWorkspaceEdit As IWorkspaceEdit
        Dim pWsf As IWorkspaceFactory
        Dim m_LUdict, m_PSdict As Scripting.Dictionary
        Dim key As Object
        Dim count As Integer

        Dim newTbl As Boolean

        'Add fields
        Dim fieldName As String
        Dim pCursor2 As ICursor
        Dim pTableOut As ITable

4554:   pFields = New Fields
4557:   pFieldsEdit = pFields

4558:   pFieldsEdit.FieldCount = 3

4566:   fieldName = "OID"
4567:   pField = New ESRI.ArcGIS.Geodatabase.Field
4568:   pFieldEdit = pField
4569:   With pFieldEdit
4570:       .Length = 4
4571:       .Precision = 0
4572:       .Scale = 0
4573:       .AliasName = fieldName
4574:       .Name = fieldName
4575:       .Type = ESRI.ArcGIS.Geodatabase.esriFieldType.esriFieldTypeOID
4576:   End With
4577:   pFieldsEdit.Field(0) = pField

4579:   fieldName = "SUBAREA"
4580:   pField = New ESRI.ArcGIS.Geodatabase.Field
4581:   pFieldEdit = pField
4582:   With pFieldEdit
4583:       .Length = 11
4584:       .Precision = 11
4585:       .Scale = 0
4586:       .AliasName = fieldName
4587:       .Name = fieldName
4588:       .Type = ESRI.ArcGIS.Geodatabase.esriFieldType.esriFieldTypeDouble
4589:   End With
4590:   pFieldsEdit.Field(1) = pField

4592:   fieldName = "PESTID"
4593:   pField = New ESRI.ArcGIS.Geodatabase.Field
4594:   pFieldEdit = pField
4595:   With pFieldEdit
4596:       .Length = 12
4597:       .Precision = 11
4598:       .Scale = 3
4599:       .AliasName = fieldName
4600:       .Name = fieldName
4601:       .Type = ESRI.ArcGIS.Geodatabase.esriFieldType.esriFieldTypeDouble
4602:   End With
4603:   pFieldsEdit.Field(2) = pField

        'Create the Output geodatabase
4834:   pWsf = New ESRI.ArcGIS.DataSourcesGDB.AccessWorkspaceFactoryClass
4835:   pWorksp = pWsf.OpenFromFile(m_wsnOutGDB, 0)

4839:   pTableOut = CreatePGDBTable(pWorksp, "pp", pFields)

        '*****************************Subarea pp data****************************

        'Open MonitoringPoint
5128:   pFeatureClass = pWorksp.OpenFeatureClass("MonitoringPoint")

5130:   pTbl = pFeatureClass

5135:   pQfilter = New QueryFilter
5136:   pQfilter.WhereClause = "TYPE= 'P' or TYPE= 'D'"

5138:   sbrows = pTbl.RowCount(pQfilter)

5144:   m_LUdict = New Scripting.Dictionary
5145:   m_LUdict.CompareMode = Scripting.CompareMethod.BinaryCompare

5148:   m_PSdict = New Scripting.Dictionary
5149:   m_LUdict.CompareMode = Scripting.CompareMethod.BinaryCompare

5153:   pTableSort = LULSfunctions.pSortedTable(pTbl, "SUBBASIN", True, False, pQfilter)

5155:   pCursor2 = pTableSort.Rows

5160:   newTbl = False
5162:   pRow = pCursor2.NextRow
5163:   Do While Not pRow Is Nothing

5164:       If Not m_LUdict.Exists(pRow.Value(pRow.Fields.FindField("SUBBASIN"))) Then
5165:           m_LUdict.Add(pRow.Value(pRow.Fields.FindField("SUBBASIN")), "PS")
5166:           newTbl = True
5168:       End If

5169:       If Not m_PSdict.Exists(pRow.Value(pRow.Fields.FindField("HydroID"))) Then
5170:           m_PSdict.Add(pRow.Value(pRow.Fields.FindField("HydroID")), pRow.Value(pRow.Fields.FindField("SUBBASIN")))
5171:       End If
5173:       pRow = pCursor2.NextRow
5174:   Loop
        System.Runtime.InteropServices.Marshal.ReleaseComObject(pCursor2)
        pCursor2 = Nothing

5178:   If Not newTbl Then Exit Sub

        'Instantiate the StatusBar and Step progress
5186:   pStatusBar = m_pApp.StatusBar
5188:   pStepProg = pStatusBar.ProgressBar

        Dim val As Integer
5191:   val = 1

5195:   pStepProg.MinRange = 0
5196:   pStepProg.MaxRange = m_LUdict.Count
5197:   pStepProg.StepValue = val
5198:   pStepProg.Message = "Building pp Table..."

5202:   pWorkspaceEdit = pWorksp
5204:   pWorkspaceEdit.StartEditing(True)
5205:   pWorkspaceEdit.StartEditOperation()

5210:   count = 0

5215:   For Each key In m_LUdict.Keys
5216:       count = count + 1

            'set the Progress Bar parameters
5218:       pStepProg.Position = count
5219:       pStepProg.Message = "Building pp Table Subbasin # " & count & " of " & m_LUdict.Count
5220:       pStepProg.Step()
5221:       pStepProg.Show()

5223:       pRow = pTableOut.CreateRow
5224:       With pRow
5225:           .Value(1) = key
5226:           .Value(2) = 0.0
5247:           .Store()
5248:       End With
5249:   Next

5289:   pWorkspaceEdit.StopEditOperation()
5290:   pWorkspaceEdit.StopEditing(True)
5291:   pStepProg.Hide()

        Exit Sub

ErrorHandler:
        ' HandleError runs before the cleanup below, so the edit session is still open while the
        ' message is shown.
        HandleError(True, "setPPdataAPEX" & "LUGridShp.vb " & GetErrorLineNumberString(Erl()), Err.Number, Err.Source, Err.Description, 4, m_ParentHWND)

5316:   If Not pWorkspaceEdit Is Nothing AndAlso pWorkspaceEdit.IsBeingEdited() Then
5317:       pWorkspaceEdit.StopEditOperation()
5318:       pWorkspaceEdit.StopEditing(False)
        End If
5319:   If Not pStepProg Is Nothing Then pStepProg.Hide()
5320:   Cursor.Current = Cursors.Default
        ' The cursor is released and collected here so that its COM object is freed.
        pCursor2 = Nothing
        ' The forced collection lets the released COM wrappers be reclaimed before control
        ' returns.
        GC.Collect()
    End Sub

End Module
