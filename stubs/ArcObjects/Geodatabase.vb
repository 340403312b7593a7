' Stand-in for the host's object library (ArcObjects), namespace Geodatabase: only what the add-in calls.
Namespace Global.ESRI.ArcGIS.Geodatabase
    Public Class DataStatistics
    End Class
    Public Class FeatureClassName
    End Class
    Public Class Field
    End Class
    Public Class FieldClass
    End Class
    Public Class Fields
    End Class
    Public Class FieldsClass
    End Class
    Public Interface ICursor
        ReadOnly Property NextRow() As Global.ESRI.ArcGIS.Geodatabase.IRow
    End Interface
    Public Interface IDataStatistics
        Property Cursor() As Global.ESRI.ArcGIS.Geodatabase.ICursor
        Property Field() As String
        ReadOnly Property UniqueValues() As Object
    End Interface
    Public Interface IDataset
        ReadOnly Property CanDelete() As Boolean
        Sub Delete()
        ReadOnly Property FullName() As Global.ESRI.ArcGIS.esriSystem.IName
        ReadOnly Property Name() As String
        Sub Rename(Optional a0 As Object = Nothing)
        ReadOnly Property Workspace() As Global.ESRI.ArcGIS.Geodatabase.IWorkspace
    End Interface
    Public Interface IDatasetName
        ReadOnly Property Category() As String
        Property Name() As String
        Property WorkspaceName() As Global.ESRI.ArcGIS.Geodatabase.IWorkspaceName
    End Interface
    Public Interface IEnumDataset
        ReadOnly Property [Next]() As Global.ESRI.ArcGIS.Geodatabase.IDataset
    End Interface
    Public Interface IEnumDatasetName
        ReadOnly Property [Next]() As Global.ESRI.ArcGIS.Geodatabase.IDatasetName
    End Interface
    Public Interface IFeature
        Sub Delete()
        ReadOnly Property Fields() As Global.ESRI.ArcGIS.Geodatabase.IFields
        Property Shape() As Global.ESRI.ArcGIS.Geometry.IGeometry
        ReadOnly Property ShapeCopy() As Global.ESRI.ArcGIS.Geometry.IGeometry
        Sub Store()
        Property Value(Optional a0 As Object = Nothing) As String
    End Interface
    Public Interface IFeatureClass
        ReadOnly Property AliasName() As String
        ReadOnly Property CreateFeature() As Global.ESRI.ArcGIS.Geodatabase.IFeature
        ReadOnly Property Fields() As Global.ESRI.ArcGIS.Geodatabase.IFields
        Function FindField(Optional a0 As Object = Nothing) As Integer
        Function Search(Optional a0 As Object = Nothing, Optional a1 As Object = Nothing) As Global.ESRI.ArcGIS.Geodatabase.IFeatureCursor
        ReadOnly Property ShapeType() As Global.ESRI.ArcGIS.Geometry.esriGeometryType
    End Interface
    Public Interface IFeatureClassName
        Property FeatureType() As Global.ESRI.ArcGIS.Geodatabase.esriFeatureType
        Property ShapeFieldName() As String
        Property ShapeType() As Global.ESRI.ArcGIS.Geometry.esriGeometryType
    End Interface
    Public Interface IFeatureCursor
        ReadOnly Property NextFeature() As Global.ESRI.ArcGIS.Geodatabase.IFeature
    End Interface
    Public Interface IFeatureDataset
    End Interface
    Public Interface IFeatureEdit
    End Interface
    Public Interface IFeatureWorkspace
        Function CreateTable(Optional a0 As Object = Nothing, Optional a1 As Object = Nothing, Optional a2 As Object = Nothing, Optional a3 As Object = Nothing, Optional a4 As Object = Nothing) As Global.ESRI.ArcGIS.Geodatabase.ITable
        Function OpenFeatureClass(Optional a0 As Object = Nothing) As Global.ESRI.ArcGIS.Geodatabase.IFeatureClass
        Function OpenTable(Optional a0 As Object = Nothing) As Global.ESRI.ArcGIS.Geodatabase.ITable
    End Interface
    Public Interface IField
        ReadOnly Property AliasName() As String
        ReadOnly Property Name() As String
        ReadOnly Property Type() As Global.ESRI.ArcGIS.Geodatabase.esriFieldType
    End Interface
    Public Interface IFieldEdit
        Property AliasName() As String
        Property AliasName_2() As String
        Property Length() As Integer
        Property Length_2() As Integer
        Property Name() As String
        Property Name_2() As String
        Property Precision() As Integer
        Property Precision_2() As Integer
        Property Scale() As Integer
        Property Scale_2() As Integer
        Property Type() As Global.ESRI.ArcGIS.Geodatabase.esriFieldType
        Property Type_2() As Global.ESRI.ArcGIS.Geodatabase.esriFieldType
    End Interface
    Public Interface IFields
        Function Field(Optional a0 As Object = Nothing) As Global.ESRI.ArcGIS.Geodatabase.IField
        ReadOnly Property FieldCount() As Integer
        Function FindField(Optional a0 As Object = Nothing) As Integer
    End Interface
    Public Interface IFieldsEdit
        Sub AddField(Optional a0 As Object = Nothing)
        Property Field(Optional a0 As Object = Nothing) As Global.ESRI.ArcGIS.Geodatabase.IField
        Property FieldCount() As Integer
        Property FieldCount_2() As Integer
        Property Field_2(Optional a0 As Object = Nothing) As Global.ESRI.ArcGIS.Geodatabase.IField
    End Interface
    Public Interface IGeoDataset
        ReadOnly Property Extent() As Global.ESRI.ArcGIS.Geometry.IEnvelope
        ReadOnly Property SpatialReference() As Global.ESRI.ArcGIS.Geometry.ISpatialReference
    End Interface
    Public Interface IMemoryRelationshipClassFactory
        Function Open(Optional a0 As Object = Nothing, Optional a1 As Object = Nothing, Optional a2 As Object = Nothing, Optional a3 As Object = Nothing, Optional a4 As Object = Nothing, Optional a5 As Object = Nothing, Optional a6 As Object = Nothing, Optional a7 As Object = Nothing) As Global.ESRI.ArcGIS.Geodatabase.IRelationshipClass
    End Interface
    Public Interface IObject
        Sub Delete()
        ReadOnly Property Fields() As Global.ESRI.ArcGIS.Geodatabase.IFields
        Sub Store()
        Property Value(Optional a0 As Object = Nothing) As String
    End Interface
    Public Interface IPnt
        ReadOnly Property X() As Short
        ReadOnly Property Y() As Short
    End Interface
    Public Interface IQueryFilter
        Property SubFields() As String
        Property WhereClause() As String
    End Interface
    Public Interface IRaster
        Property ResampleMethod() As Global.ESRI.ArcGIS.Geodatabase.rstResamplingTypes
    End Interface
    Public Interface IRasterDataset
        ReadOnly Property CreateDefaultRaster() As Global.ESRI.ArcGIS.Geodatabase.IRaster
    End Interface
    Public Interface IRasterWorkspaceEx
        Function OpenRasterDataset(Optional a0 As Object = Nothing) As Global.ESRI.ArcGIS.Geodatabase.IRasterDataset
    End Interface
    Public Interface IRelationshipClass
    End Interface
    Public Interface IRow
        Sub Delete()
        ReadOnly Property Fields() As Global.ESRI.ArcGIS.Geodatabase.IFields
        Sub Store()
        Property Value(Optional a0 As Object = Nothing) As Integer
    End Interface
    Public Interface IRowBuffer
    End Interface
    Public Interface ISaveAs
        Function SaveAs(Optional a0 As Object = Nothing, Optional a1 As Object = Nothing, Optional a2 As Object = Nothing) As Global.ESRI.ArcGIS.Geodatabase.IRasterDataset
    End Interface
    Public Interface ISelectionSet
        ReadOnly Property Count() As Integer
        Sub Refresh()
        Sub Search(Optional a0 As Object = Nothing, Optional a1 As Object = Nothing, Optional a2 As Object = Nothing)
        Function [Select](Optional a0 As Object = Nothing, Optional a1 As Object = Nothing, Optional a2 As Object = Nothing, Optional a3 As Object = Nothing) As Global.ESRI.ArcGIS.Geodatabase.ISelectionSet
    End Interface
    Public Interface ISpatialFilter
        Property Geometry() As Global.ESRI.ArcGIS.Geometry.IGeometry
        Property GeometryField() As String
        Property SpatialRel() As Global.ESRI.ArcGIS.Geodatabase.esriSpatialRelEnum
        Property WhereClause() As String
    End Interface
    Public Interface ITable
        ReadOnly Property CreateRow() As Global.ESRI.ArcGIS.Geodatabase.IRow
        ReadOnly Property Fields() As Global.ESRI.ArcGIS.Geodatabase.IFields
        Function FindField(Optional a0 As Object = Nothing) As Integer
        Function GetRow(Optional a0 As Object = Nothing) As Global.ESRI.ArcGIS.Geodatabase.IRow
        Function RowCount(Optional a0 As Object = Nothing) As Integer
        Function Search(Optional a0 As Object = Nothing, Optional a1 As Object = Nothing) As Global.ESRI.ArcGIS.Geodatabase.ICursor
    End Interface
    Public Interface ITableSort
        ReadOnly Property Rows() As Global.ESRI.ArcGIS.Geodatabase.ICursor
    End Interface
    Public Interface IWorkspace
        Function DatasetNames(Optional a0 As Object = Nothing) As Global.ESRI.ArcGIS.Geodatabase.IEnumDatasetName
        Function Datasets(Optional a0 As Object = Nothing) As Global.ESRI.ArcGIS.Geodatabase.IEnumDataset
        ReadOnly Property PathName() As String
    End Interface
    Public Interface IWorkspaceEdit
        Sub StartEditOperation()
        Sub StartEditing(Optional a0 As Object = Nothing)
        Sub StopEditOperation()
        Sub StopEditing(Optional a0 As Object = Nothing)
    End Interface
    Public Interface IWorkspaceFactory
        Function Open(Optional a0 As Object = Nothing, Optional a1 As Object = Nothing) As Global.ESRI.ArcGIS.Geodatabase.IWorkspace
        Function OpenFromFile(Optional a0 As Object = Nothing, Optional a1 As Object = Nothing) As Global.ESRI.ArcGIS.Geodatabase.IWorkspace
        Function ReadConnectionPropertiesFromFile(Optional a0 As Object = Nothing) As Global.ESRI.ArcGIS.esriSystem.IPropertySet
    End Interface
    Public Interface IWorkspaceName
        Property PathName() As String
        Property WorkspaceFactoryProgID() As String
    End Interface
    Public Class MemoryRelationshipClassFactory
    End Class
    Public Class MemoryRelationshipClassFactoryClass
    End Class
    Public Class QueryFilter
    End Class
    Public Class QueryFilterClass
    End Class
    Public Class SpatialFilter
    End Class
    Public Class WorkspaceName
    End Class
    Public Enum esriDatasetType
        esriDTAny
        esriDTFeatureClass
        esriDTFeatureDataset
        esriDTTable
    End Enum
    Public Enum esriFeatureType
        esriFTSimple
    End Enum
    Public Enum esriFieldType
        esriFieldTypeDouble
        esriFieldTypeInteger
        esriFieldTypeOID
        esriFieldTypeSingle
        esriFieldTypeString
    End Enum
    Public Enum esriJoinType
        esriLeftInnerJoin
        esriLeftOuterJoin
    End Enum
    Public Enum esriRelCardinality
        esriRelCardinalityOneToMany
    End Enum
    Public Enum esriSelectionOption
        esriSelectionOptionNormal
    End Enum
    Public Enum esriSelectionType
        esriSelectionTypeHybrid
    End Enum
    Public Enum esriSpatialRelEnum
        esriSpatialRelIntersects
        esriSpatialRelWithin
    End Enum
    Public Enum rstResamplingTypes
        rstResamplingNearestNeighbor
    End Enum
End Namespace
