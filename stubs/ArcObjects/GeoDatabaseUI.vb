' Stand-in for the host's object library (ArcObjects), namespace GeoDatabaseUI: only what the add-in calls.
' It is not the host's library: a plain replacement written from the add-in's calls.
Namespace Global.ESRI.ArcGIS.GeoDatabaseUI
    ''' <summary>Copies the features of a feature class (by its name) to a new feature class (by its name).</summary>
    Public Class ExportOperation
        Implements IExportOperation

        Public Sub ExportFeatureClass(ByVal inputDatasetName As Global.ESRI.ArcGIS.Geodatabase.IDatasetName, ByVal queryFilter As Global.ESRI.ArcGIS.Geodatabase.IQueryFilter, ByVal selectionSet As Global.ESRI.ArcGIS.Geodatabase.ISelectionSet, ByVal outputGeometryDef As Global.ESRI.ArcGIS.Geodatabase.IGeometryDef, ByVal outputFeatureClassName As Global.ESRI.ArcGIS.Geodatabase.IFeatureClassName, ByVal hWnd As Integer) Implements IExportOperation.ExportFeatureClass
            Dim src As Global.ESRI.ArcGIS.Geodatabase.FeatureClass = CType(CType(inputDatasetName, Global.ESRI.ArcGIS.esriSystem.IName).Open(), Global.ESRI.ArcGIS.Geodatabase.FeatureClass)
            Dim outName As Global.ESRI.ArcGIS.Geodatabase.IDatasetName = CType(outputFeatureClassName, Global.ESRI.ArcGIS.Geodatabase.IDatasetName)
            Dim ws As Global.ESRI.ArcGIS.Geodatabase.Workspace = CType(CType(outName.WorkspaceName, Global.ESRI.ArcGIS.esriSystem.IName).Open(), Global.ESRI.ArcGIS.Geodatabase.Workspace)
            Global.ESRI.ArcGIS.Geodatabase.GpTools.CopyFeatures(src, queryFilter, ws, outName.Name, False)
        End Sub
    End Class
    Public Interface IExportOperation
        Sub ExportFeatureClass(ByVal inputDatasetName As Global.ESRI.ArcGIS.Geodatabase.IDatasetName, ByVal queryFilter As Global.ESRI.ArcGIS.Geodatabase.IQueryFilter, ByVal selectionSet As Global.ESRI.ArcGIS.Geodatabase.ISelectionSet, ByVal outputGeometryDef As Global.ESRI.ArcGIS.Geodatabase.IGeometryDef, ByVal outputFeatureClassName As Global.ESRI.ArcGIS.Geodatabase.IFeatureClassName, ByVal hWnd As Integer)
    End Interface
End Namespace
