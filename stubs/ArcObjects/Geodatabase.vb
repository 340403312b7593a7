' Stand-in for the host's object library (ArcObjects), namespace Geodatabase: only what the add-in calls.
' It is not the host's library: a plain replacement written from the add-in's calls; the classes are in Data*.vb.
Namespace Global.ESRI.ArcGIS.Geodatabase
    Public Interface ICursor
        Function NextRow() As IRow
    End Interface
    Public Interface IDataStatistics
        Property Cursor() As ICursor
        Property Field() As String
        ReadOnly Property UniqueValues() As System.Collections.IEnumerator
    End Interface
    Public Interface IDataset
        Function CanDelete() As Boolean
        Sub Delete()
        ReadOnly Property FullName() As Global.ESRI.ArcGIS.esriSystem.IName
        ReadOnly Property Name() As String
        Sub Rename(ByVal Name As String)
        ReadOnly Property Workspace() As IWorkspace
    End Interface
    Public Interface IDatasetName
        ReadOnly Property Category() As String
        Property Name() As String
        Property WorkspaceName() As IWorkspaceName
    End Interface
    Public Interface IEnumDataset
        Function [Next]() As IDataset
        Sub Reset()
    End Interface
    Public Interface IEnumDatasetName
        Function [Next]() As IDatasetName
        Sub Reset()
    End Interface
    Public Interface IFeature
        Inherits IObject
        Property Shape() As Global.ESRI.ArcGIS.Geometry.IGeometry
        ReadOnly Property ShapeCopy() As Global.ESRI.ArcGIS.Geometry.IGeometry
    End Interface
    Public Interface IClass
        ReadOnly Property Fields() As IFields
        Function FindField(ByVal Name As String) As Integer
        Sub AddField(ByVal Field As IField)
    End Interface
    ''' <summary>
    ''' Here IFeatureClass extends IClass directly, whereas in the host it extends IObjectClass,
    ''' which in turn extends IClass.
    ''' </summary>
    Public Interface IFeatureClass
        Inherits IClass
        ReadOnly Property AliasName() As String
        Function CreateFeature() As IFeature
        Function Search(ByVal filter As IQueryFilter, ByVal Recycling As Boolean) As IFeatureCursor
        Function Update(ByVal filter As IQueryFilter, ByVal Recycling As Boolean) As IFeatureCursor
        Function [Select](ByVal QueryFilter As IQueryFilter, ByVal selType As esriSelectionType, ByVal selOption As esriSelectionOption, ByVal selectionContainer As IWorkspace) As ISelectionSet
        ReadOnly Property ShapeType() As Global.ESRI.ArcGIS.Geometry.esriGeometryType
        ReadOnly Property ShapeFieldName() As String
        Function FeatureCount(ByVal filter As IQueryFilter) As Integer
    End Interface
    Public Interface IFeatureClassName
        Property FeatureType() As esriFeatureType
        Property ShapeFieldName() As String
        Property ShapeType() As Global.ESRI.ArcGIS.Geometry.esriGeometryType
    End Interface
    Public Interface IFeatureCursor
        Function NextFeature() As IFeature
        Sub UpdateFeature(ByVal [Object] As IFeature)
        Sub DeleteFeature()
    End Interface
    Public Interface IFeatureDataset
    End Interface
    Public Interface IFeatureEdit
    End Interface
    Public Interface IFeatureWorkspace
        Function CreateTable(ByVal Name As String, ByVal Fields As IFields, ByVal CLSID As Global.ESRI.ArcGIS.esriSystem.UID, ByVal EXTCLSID As Global.ESRI.ArcGIS.esriSystem.UID, ByVal ConfigKeyword As String) As ITable
        Function CreateFeatureClass(ByVal Name As String, ByVal Fields As IFields, ByVal CLSID As Global.ESRI.ArcGIS.esriSystem.UID, ByVal EXTCLSID As Global.ESRI.ArcGIS.esriSystem.UID, ByVal FeatureType As esriFeatureType, ByVal ShapeFieldName As String, ByVal ConfigKeyword As String) As IFeatureClass
        Function OpenFeatureClass(ByVal Name As String) As IFeatureClass
        Function OpenTable(ByVal Name As String) As ITable
    End Interface
    Public Interface IField
        ReadOnly Property AliasName() As String
        ReadOnly Property Name() As String
        ReadOnly Property Type() As esriFieldType
        ReadOnly Property Length() As Integer
        ReadOnly Property GeometryDef() As IGeometryDef
    End Interface
    Public Interface IGeometryDef
        ReadOnly Property GeometryType() As Global.ESRI.ArcGIS.Geometry.esriGeometryType
        ReadOnly Property SpatialReference() As Global.ESRI.ArcGIS.Geometry.ISpatialReference
    End Interface
    Public Interface IGeometryDefEdit
        WriteOnly Property GeometryType_2() As Global.ESRI.ArcGIS.Geometry.esriGeometryType
        WriteOnly Property SpatialReference_2() As Global.ESRI.ArcGIS.Geometry.ISpatialReference
    End Interface
    Public Interface IFieldEdit
        Property AliasName() As String
        WriteOnly Property AliasName_2() As String
        Property Length() As Integer
        WriteOnly Property Length_2() As Integer
        Property Name() As String
        WriteOnly Property Name_2() As String
        Property Precision() As Integer
        WriteOnly Property Precision_2() As Integer
        Property Scale() As Integer
        WriteOnly Property Scale_2() As Integer
        Property Type() As esriFieldType
        WriteOnly Property Type_2() As esriFieldType
        WriteOnly Property IsNullable_2() As Boolean
        WriteOnly Property GeometryDef_2() As IGeometryDef
    End Interface
    Public Interface IFields
        ReadOnly Property Field(ByVal Index As Integer) As IField
        ReadOnly Property FieldCount() As Integer
        Function FindField(ByVal Name As String) As Integer
    End Interface
    Public Interface IFieldsEdit
        Sub AddField(ByVal Field As IField)
        Property Field(ByVal Index As Integer) As IField
        Property FieldCount() As Integer
        WriteOnly Property FieldCount_2() As Integer
        WriteOnly Property Field_2(ByVal Index As Integer) As IField
    End Interface
    Public Interface IGeoDataset
        ReadOnly Property Extent() As Global.ESRI.ArcGIS.Geometry.IEnvelope
        ReadOnly Property SpatialReference() As Global.ESRI.ArcGIS.Geometry.ISpatialReference
    End Interface
    Public Interface IMemoryRelationshipClassFactory
        Function Open(ByVal Name As String, ByVal OriginForeignClass As Object, ByVal OriginPrimaryKey As String, ByVal DestinationForeignClass As Object, ByVal OriginForeignKey As String, ByVal ForwardLabel As String, ByVal BackwardLabel As String, ByVal Cardinality As esriRelCardinality) As IRelationshipClass
    End Interface
    ''' <summary>
    ''' Here IObject adds nothing to IRow, whereas the host's IObject also has a Class property.
    ''' </summary>
    Public Interface IObject
        Inherits IRow
    End Interface
    Public Interface IPnt
        Property X() As Double
        Property Y() As Double
    End Interface
    Public Interface IQueryFilter
        Property SubFields() As String
        Property WhereClause() As String
    End Interface
    Public Interface IRaster
        Property ResampleMethod() As rstResamplingTypes
    End Interface
    Public Interface IRasterDataset
        Function CreateDefaultRaster() As IRaster
    End Interface
    Public Interface IRasterWorkspaceEx
        Function OpenRasterDataset(ByVal Name As String) As IRasterDataset
    End Interface
    Public Interface IRelationshipClass
    End Interface
    ''' <summary>
    ''' Here IRow does not extend IRowBuffer and declares Fields and Value itself, whereas in the
    ''' host IRow extends IRowBuffer and gets those two members from it.
    ''' </summary>
    Public Interface IRow
        Sub Delete()
        ReadOnly Property Fields() As IFields
        Sub Store()
        Property Value(ByVal Index As Integer) As Object
    End Interface
    ''' <summary>
    ''' IRowBuffer declares no members here, unlike the host's IRowBuffer, which holds Value and
    ''' Fields.
    ''' </summary>
    Public Interface IRowBuffer
    End Interface
    Public Interface ISaveAs
        Function SaveAs(ByVal Name As String, ByVal Workspace As IWorkspace, ByVal Format As String) As IDataset
    End Interface
    Public Interface ISelectionSet
        ReadOnly Property Count() As Integer
        Sub Refresh()
        Sub Search(ByVal QueryFilter As IQueryFilter, ByVal Recycling As Boolean, ByRef Cursor As ICursor)
        Function [Select](ByVal QueryFilter As IQueryFilter, ByVal selType As esriSelectionType, ByVal selOption As esriSelectionOption, ByVal selectionContainer As IWorkspace) As ISelectionSet
    End Interface
    Public Interface ISpatialFilter
        Inherits IQueryFilter
        Property Geometry() As Global.ESRI.ArcGIS.Geometry.IGeometry
        Property GeometryField() As String
        Property SpatialRel() As esriSpatialRelEnum
    End Interface
    Public Interface ITable
        Inherits IClass
        Function CreateRow() As IRow
        Function GetRow(ByVal OID As Integer) As IRow
        Function RowCount(ByVal QueryFilter As IQueryFilter) As Integer
        Function Search(ByVal QueryFilter As IQueryFilter, ByVal Recycling As Boolean) As ICursor
        Function [Select](ByVal QueryFilter As IQueryFilter, ByVal selType As esriSelectionType, ByVal selOption As esriSelectionOption, ByVal selectionContainer As IWorkspace) As ISelectionSet
    End Interface
    Public Interface ITableSort
        Property Table() As ITable
        Property Fields() As String
        Property QueryFilter() As IQueryFilter
        Property Ascending(ByVal Field As String) As Boolean
        Sub Sort(ByVal TrackCancel As Global.ESRI.ArcGIS.esriSystem.ITrackCancel)
        ReadOnly Property Rows() As ICursor
    End Interface
    Public Interface IWorkspace
        ReadOnly Property DatasetNames(ByVal DatasetType As esriDatasetType) As IEnumDatasetName
        ReadOnly Property Datasets(ByVal DatasetType As esriDatasetType) As IEnumDataset
        ReadOnly Property PathName() As String
    End Interface
    Public Interface IWorkspaceEdit
        Sub StartEditOperation()
        Sub StartEditing(ByVal withUndoRedo As Boolean)
        Sub StopEditOperation()
        Sub StopEditing(ByVal saveEdits As Boolean)
        Function IsBeingEdited() As Boolean
    End Interface
    Public Interface IWorkspaceFactory
        Function Open(ByVal ConnectionProperties As Global.ESRI.ArcGIS.esriSystem.IPropertySet, ByVal hWnd As Integer) As IWorkspace
        Function OpenFromFile(ByVal fileName As String, ByVal hWnd As Integer) As IWorkspace
        Function ReadConnectionPropertiesFromFile(ByVal fileName As String) As Global.ESRI.ArcGIS.esriSystem.IPropertySet
        Function Create(ByVal parentDirectory As String, ByVal Name As String, ByVal ConnectionProperties As Global.ESRI.ArcGIS.esriSystem.IPropertySet, ByVal hWnd As Integer) As IWorkspaceName
    End Interface
    Public Interface IWorkspaceName
        Property PathName() As String
        Property WorkspaceFactoryProgID() As String
    End Interface
    Public Enum esriDatasetType
        esriDTAny = 1
        esriDTFeatureDataset = 4
        esriDTFeatureClass = 5
        esriDTTable = 10
        esriDTRasterDataset = 12
    End Enum
    ''' <summary>
    ''' Only esriFTSimple is declared here, whereas the host's enum also has other feature types
    ''' such as esriFTAnnotation.
    ''' </summary>
    Public Enum esriFeatureType
        esriFTSimple = 1
    End Enum
    Public Enum esriFieldType
        esriFieldTypeSmallInteger = 0
        esriFieldTypeInteger = 1
        esriFieldTypeSingle = 2
        esriFieldTypeDouble = 3
        esriFieldTypeString = 4
        esriFieldTypeDate = 5
        esriFieldTypeOID = 6
        esriFieldTypeGeometry = 7
        esriFieldTypeBlob = 8
    End Enum
    Public Enum esriJoinType
        esriLeftOuterJoin = 0
        esriLeftInnerJoin = 1
    End Enum
    Public Enum esriRelCardinality
        esriRelCardinalityOneToOne = 1
        esriRelCardinalityOneToMany = 2
    End Enum
    Public Enum esriSelectionOption
        esriSelectionOptionNormal = 1
        esriSelectionOptionOnlyOne = 2
    End Enum
    Public Enum esriSelectionType
        esriSelectionTypeIDSet = 1
        esriSelectionTypeHybrid = 3
    End Enum
    Public Enum esriSpatialRelEnum
        esriSpatialRelIntersects = 1
        esriSpatialRelWithin = 7
    End Enum
    ''' <summary>
    ''' Only nearest neighbour is declared here, whereas the host's enum also has bilinear and cubic
    ''' resampling.
    ''' </summary>
    Public Enum rstResamplingTypes
        rstResamplingNearestNeighbor
    End Enum
End Namespace
