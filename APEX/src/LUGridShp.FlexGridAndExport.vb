' Adds a field of a joined table as a new column of the soils grid, and exports one point feature
' class from an Access workspace to a shapefile. AddColToFlexGrid widens the grid by one column
' and styles its header cell. It then copies each row's value for that field into the column below
' the header. ExportFc looks up a feature class by name, describes the output shapefile and passes
' both names to an export operation. Both report any error in a message box and then stop.
Imports System
Imports System.Math
Imports ESRI.ArcGIS
Imports ESRI.ArcGIS.Carto
Imports ESRI.ArcGIS.DataSourcesGDB
Imports ESRI.ArcGIS.DataSourcesFile
Imports ESRI.ArcGIS.DataSourcesRaster
Imports ESRI.ArcGIS.Controls
Imports ESRI.ArcGIS.ArcMapUI
Imports ESRI.ArcGIS.CatalogUI
Imports ESRI.ArcGIS.Catalog
Imports ESRI.ArcGIS.SpatialAnalyst
Imports ESRI.ArcGIS.SpatialAnalystTools
Imports ESRI.ArcGIS.Geoprocessor
Imports ESRI.ArcGIS.Geodatabase
Imports ESRI.ArcGIS.GeoDatabaseUI
Imports ESRI.ArcGIS.Geometry
Imports ESRI.ArcGIS.ADF

Partial Module LUGridShp

    Public Sub AddColToFlexGrid(ByVal sColName As String, ByVal pJoinedVat As ITable)
        On Error GoTo ErrHand1

        Dim i As Integer
        Dim iNewCol As Integer
        Dim value As Object
        Dim iFld As Integer
        Dim numrows As Integer
        ' Cols is a count, so the new column's index is iNewCol - 1. For example, 5 columns become
        ' 6 and the header goes into column index 5.
        iNewCol = mGlobals.frmLuSoils.FlexGridSoils.Cols + 1
        With mGlobals.frmLuSoils.FlexGridSoils
            .Cols = iNewCol
            .TextMatrix(0, iNewCol - 1) = sColName

            ' Selecting only the header cell makes the following bold and alignment settings apply
            ' to that cell alone. Resetting Row and Col afterwards moves the selection back to the
            ' top-left cell.
            .Row = 0			'Select cell
            .Col = iNewCol - 1
            .RowSel = 0
            .ColSel = iNewCol - 1

            .CellFontBold = True			'Make it bold
            .CellAlignment = 4
            .Row = 0			'Unselect cell
            .Col = 0
        End With
        iFld = pJoinedVat.FindField(sColName)
        numrows = pJoinedVat.RowCount(Nothing)

        ' Grid row 0 holds the headers, so table index i goes into grid row i + 1, and null values
        ' show as empty text. If an error stops the loop, the rows already written stay filled.
        For i = 0 To numrows - 1
            value = pJoinedVat.GetRow(i).Value(iFld)
            If IsDBNull(value) Then
                mGlobals.frmLuSoils.FlexGridSoils.TextMatrix(i + 1, iNewCol - 1) = ""
            Else
                mGlobals.frmLuSoils.FlexGridSoils.TextMatrix(i + 1, iNewCol - 1) = pJoinedVat.GetRow(i).Value(iFld) & ""
            End If
        Next
        Exit Sub
ErrHand1:
        MsgBox(Err.Description)
    End Sub


    Public Sub ExportFc()
        On Error GoTo ErrHand1
        Dim pAccessFact As IWorkspaceFactory
        Dim pAccessWorkspace As IWorkspace
        Dim pDatasets As IEnumDatasetName
        Dim pDatasetName As IDatasetName = Nothing
        Dim pDSName As IDatasetName
        Dim pExportOp As IExportOperation
        Dim pFeatClsName As IFeatureClassName
        Dim pWorkspaceName As IWorkspaceName
        pAccessFact = New AccessWorkspaceFactory
        pAccessWorkspace = pAccessFact.OpenFromFile("c:\esri\samplemaps\joshuatreenp\joshuatree.mdb", 0)
        'List Feature Classes 
        pDatasets = pAccessWorkspace.DatasetNames(esriDatasetType.esriDTFeatureClass)
        pDatasetName = pDatasets.Next()
        ' The loop stops at the first dataset named Campgrounds. If no dataset matches,
        ' pDatasetName ends as Nothing and the sub returns without exporting.
        Do Until pDatasetName Is Nothing
            If pDatasetName.Name = "Campgrounds" Then Exit Do
            pDatasetName = pDatasets.Next
        Loop
        If pDatasetName Is Nothing OrElse pDatasetName.Name = "" Then Exit Sub
        '
        ' Set up export dataset.
        '
        pFeatClsName = New FeatureClassName
        ' The same object serves as both the dataset name and the feature class name, so the Name
        ' and WorkspaceName set through pDSName describe the same output as the shape settings
        ' below.
        pDSName = pFeatClsName
        pDSName.Name = "Export1"
        pWorkspaceName = New WorkspaceName
        pWorkspaceName.PathName = "c:\temp"
        pWorkspaceName.WorkspaceFactoryProgID = "esriDataSourcesFile.shapefileworkspacefactory.1"
        pDSName.WorkspaceName = pWorkspaceName
        pFeatClsName.FeatureType = esriFeatureType.esriFTSimple
        pFeatClsName.ShapeType = esriGeometryType.esriGeometryPoint
        pFeatClsName.ShapeFieldName = "Shape"
        '
        '       Execute the export.
        pExportOp = New ExportOperation
        ' The output is a simple point shapefile named Export1, placed in the shapefile workspace
        ' given above.
        pExportOp.ExportFeatureClass(pDatasetName, Nothing, Nothing, Nothing, pDSName, 0)
        Exit Sub
ErrHand1:
        MsgBox(Err.Description)
    End Sub
End Module
