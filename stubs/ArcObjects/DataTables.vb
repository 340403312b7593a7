' Stand-in for the host's object library (ArcObjects), namespace Geodatabase: fields, filters, tables, feature
' classes, rows, cursors, selection sets, statistics, table sorting and memory relationship classes (joins).
' It is not the host's library: a plain replacement written from the add-in's calls.
' A table keeps its rows in a store (DataStores.vb): an SQL table of a personal geodatabase (SQLite file), a text
' file of a folder workspace, or memory. Where clauses go to SQLite as they are, or to DataTable.Select for the
' others; spatial filters are tested on the rows found (GeoUtil: envelope, point in polygon, crossings).
Imports System.Globalization
Imports ESRI.ArcGIS.Geometry

Namespace Global.ESRI.ArcGIS.Geodatabase

    ''' <summary>
    ''' Each table keeps its rows in a store as arrays of values by field index. QueryRows runs the
    ''' where clause in that store and then applies any spatial test to the rows found. Cursors,
    ''' selection sets, sorts, statistics and joins all work on the lists of arrays that QueryRows
    ''' or the store returns.
    ''' </summary>
    Public Class Field
        Implements IField, IFieldEdit
        Private m_name As String = ""
        Private m_alias As String = ""
        Private m_type As esriFieldType = esriFieldType.esriFieldTypeString
        Private m_length As Integer
        Private m_precision As Integer
        Private m_scale As Integer
        Private m_geomDef As IGeometryDef

        Public Property Name() As String Implements IField.Name, IFieldEdit.Name
            Get
                Return m_name
            End Get
            Set(ByVal value As String)
                m_name = value
            End Set
        End Property

        Public WriteOnly Property Name_2() As String Implements IFieldEdit.Name_2
            Set(ByVal value As String)
                m_name = value
            End Set
        End Property

        ''' <summary>The alias, or the name when no alias was given.</summary>
        Public Property AliasName() As String Implements IField.AliasName, IFieldEdit.AliasName
            Get
                Return If(String.IsNullOrEmpty(m_alias), m_name, m_alias)
            End Get
            Set(ByVal value As String)
                m_alias = value
            End Set
        End Property

        Public WriteOnly Property AliasName_2() As String Implements IFieldEdit.AliasName_2
            Set(ByVal value As String)
                m_alias = value
            End Set
        End Property

        Public Property Type() As esriFieldType Implements IField.Type, IFieldEdit.Type
            Get
                Return m_type
            End Get
            Set(ByVal value As esriFieldType)
                m_type = value
            End Set
        End Property

        Public WriteOnly Property Type_2() As esriFieldType Implements IFieldEdit.Type_2
            Set(ByVal value As esriFieldType)
                m_type = value
            End Set
        End Property

        Public Property Length() As Integer Implements IField.Length, IFieldEdit.Length
            Get
                Return m_length
            End Get
            Set(ByVal value As Integer)
                m_length = value
            End Set
        End Property

        Public WriteOnly Property Length_2() As Integer Implements IFieldEdit.Length_2
            Set(ByVal value As Integer)
                m_length = value
            End Set
        End Property

        Public Property Precision() As Integer Implements IFieldEdit.Precision
            Get
                Return m_precision
            End Get
            Set(ByVal value As Integer)
                m_precision = value
            End Set
        End Property

        Public WriteOnly Property Precision_2() As Integer Implements IFieldEdit.Precision_2
            Set(ByVal value As Integer)
                m_precision = value
            End Set
        End Property

        Public Property Scale() As Integer Implements IFieldEdit.Scale
            Get
                Return m_scale
            End Get
            Set(ByVal value As Integer)
                m_scale = value
            End Set
        End Property

        Public WriteOnly Property Scale_2() As Integer Implements IFieldEdit.Scale_2
            Set(ByVal value As Integer)
                m_scale = value
            End Set
        End Property

        ''' <summary>
        ''' IsNullable_2 ignores the value it is given, unlike ArcObjects, where it sets whether the
        ''' field accepts nulls.
        ''' </summary>
        Public WriteOnly Property IsNullable_2() As Boolean Implements IFieldEdit.IsNullable_2
            Set(ByVal value As Boolean)
            End Set
        End Property

        Public ReadOnly Property GeometryDef() As IGeometryDef Implements IField.GeometryDef
            Get
                Return m_geomDef
            End Get
        End Property

        Public WriteOnly Property GeometryDef_2() As IGeometryDef Implements IFieldEdit.GeometryDef_2
            Set(ByVal value As IGeometryDef)
                m_geomDef = value
            End Set
        End Property

        Friend Shared Function Make(ByVal name As String, ByVal type As esriFieldType, Optional ByVal length As Integer = 0) As Field
            Dim f As New Field()
            f.m_name = name
            f.m_type = type
            f.m_length = length
            Return f
        End Function
    End Class

    Public Class FieldClass
        Inherits Field
    End Class

    Public Class GeometryDef
        Implements IGeometryDef, IGeometryDefEdit
        Private m_type As esriGeometryType = esriGeometryType.esriGeometryPolygon
        Private m_sr As ISpatialReference

        Public ReadOnly Property GeometryType() As esriGeometryType Implements IGeometryDef.GeometryType
            Get
                Return m_type
            End Get
        End Property

        Public WriteOnly Property GeometryType_2() As esriGeometryType Implements IGeometryDefEdit.GeometryType_2
            Set(ByVal value As esriGeometryType)
                m_type = value
            End Set
        End Property

        Public ReadOnly Property SpatialReference() As ISpatialReference Implements IGeometryDef.SpatialReference
            Get
                Return m_sr
            End Get
        End Property

        Public WriteOnly Property SpatialReference_2() As ISpatialReference Implements IGeometryDefEdit.SpatialReference_2
            Set(ByVal value As ISpatialReference)
                m_sr = value
            End Set
        End Property
    End Class

    Public Class Fields
        Implements IFields, IFieldsEdit
        Friend ReadOnly List As New List(Of IField)

        Public ReadOnly Property FieldCount() As Integer Implements IFields.FieldCount
            Get
                Return List.Count
            End Get
        End Property

        Private Property FieldCountEdit() As Integer Implements IFieldsEdit.FieldCount
            Get
                Return List.Count
            End Get
            Set(ByVal value As Integer)
                Do While List.Count < value
                    List.Add(Nothing)
                Loop
                If List.Count > value Then List.RemoveRange(value, List.Count - value)
            End Set
        End Property

        Public WriteOnly Property FieldCount_2() As Integer Implements IFieldsEdit.FieldCount_2
            Set(ByVal value As Integer)
                FieldCountEdit = value
            End Set
        End Property

        Public ReadOnly Property Field(ByVal Index As Integer) As IField Implements IFields.Field
            Get
                Return List(Index)
            End Get
        End Property

        Private Property FieldEdit(ByVal Index As Integer) As IField Implements IFieldsEdit.Field
            Get
                Return List(Index)
            End Get
            Set(ByVal value As IField)
                If Index >= List.Count Then FieldCountEdit = Index + 1
                List(Index) = value
            End Set
        End Property

        Public WriteOnly Property Field_2(ByVal Index As Integer) As IField Implements IFieldsEdit.Field_2
            Set(ByVal value As IField)
                FieldEdit(Index) = value
            End Set
        End Property

        Public Sub AddField(ByVal Field As IField) Implements IFieldsEdit.AddField
            List.Add(Field)
        End Sub

        ''' <summary>Index of the field by name, without case; a joined table's "table.field" also answers to "field".</summary>
        Public Function FindField(ByVal Name As String) As Integer Implements IFields.FindField
            If Name Is Nothing Then Return -1
            For i As Integer = 0 To List.Count - 1
                If List(i) IsNot Nothing AndAlso String.Equals(List(i).Name, Name, StringComparison.OrdinalIgnoreCase) Then Return i
            Next
            For i As Integer = 0 To List.Count - 1
                If List(i) IsNot Nothing AndAlso List(i).Name.EndsWith("." & Name, StringComparison.OrdinalIgnoreCase) Then Return i
            Next
            Return -1
        End Function
    End Class

    Public Class FieldsClass
        Inherits Fields
    End Class

    Public Class QueryFilter
        Implements IQueryFilter
        Private m_sub As String = "*"
        Private m_where As String = ""

        Public Property SubFields() As String Implements IQueryFilter.SubFields
            Get
                Return m_sub
            End Get
            Set(ByVal value As String)
                m_sub = value
            End Set
        End Property

        Public Property WhereClause() As String Implements IQueryFilter.WhereClause
            Get
                Return m_where
            End Get
            Set(ByVal value As String)
                m_where = If(value, "")
            End Set
        End Property
    End Class

    Public Class QueryFilterClass
        Inherits QueryFilter
    End Class

    Public Class SpatialFilter
        Inherits QueryFilter
        Implements ISpatialFilter
        Private m_geom As IGeometry
        Private m_field As String = ""
        Private m_rel As esriSpatialRelEnum = esriSpatialRelEnum.esriSpatialRelIntersects

        Public Property Geometry() As IGeometry Implements ISpatialFilter.Geometry
            Get
                Return m_geom
            End Get
            Set(ByVal value As IGeometry)
                m_geom = value
            End Set
        End Property

        Public Property GeometryField() As String Implements ISpatialFilter.GeometryField
            Get
                Return m_field
            End Get
            Set(ByVal value As String)
                m_field = value
            End Set
        End Property

        Public Property SpatialRel() As esriSpatialRelEnum Implements ISpatialFilter.SpatialRel
            Get
                Return m_rel
            End Get
            Set(ByVal value As esriSpatialRelEnum)
                m_rel = value
            End Set
        End Property
    End Class

    ''' <summary>A table: its rows live in a store; Delete/Rename go through its workspace.</summary>
    Public Class Table
        Implements ITable, IDataset
        Friend Store As TableStore
        Friend Ws As Workspace
        Friend TableName As String

        Friend Sub New(ByVal ws As Workspace, ByVal name As String, ByVal store As TableStore)
            Me.Ws = ws
            Me.TableName = name
            Me.Store = store
        End Sub

        Public ReadOnly Property Fields() As IFields Implements IClass.Fields
            Get
                Return Store.Fields
            End Get
        End Property

        Public Function FindField(ByVal Name As String) As Integer Implements IClass.FindField
            Return Store.Fields.FindField(Name)
        End Function

        Public Sub AddField(ByVal Field As IField) Implements IClass.AddField
            If Store.Fields.FindField(Field.Name) >= 0 Then Throw New ArgumentException("Field " & Field.Name & " already exists.")
            Store.AddField(Field)
        End Sub

        ''' <summary>The rows (values by field index) that meet the filter's where clause and spatial test.</summary>
        Friend Function QueryRows(ByVal filter As IQueryFilter) As List(Of Object())
            Dim where As String = ""
            If filter IsNot Nothing Then where = filter.WhereClause
            ' Every field comes back whatever SubFields names, unlike ArcObjects, which fetches
            ' only the listed subfields. The filter's GeometryField is not read either; the
            ' store's one shape column is always used.
            Dim rows As List(Of Object()) = Store.Query(where)
            Dim sf As ISpatialFilter = TryCast(filter, ISpatialFilter)
            If sf IsNot Nothing AndAlso sf.Geometry IsNot Nothing AndAlso Store.ShapeIndex >= 0 Then
                Dim g As GeometryBase = CType(sf.Geometry, GeometryBase)
                Dim keep As New List(Of Object())
                For Each r As Object() In rows
                    Dim s As GeometryBase = TryCast(r(Store.ShapeIndex), GeometryBase)
                    If s Is Nothing Then Continue For
                    Dim ok As Boolean
                    ' Only Within is told apart from the others. Every other relation, such as
                    ' Contains or Touches, is tested here as an intersection, unlike ArcObjects,
                    ' which checks each relation by its own rule.
                    Select Case sf.SpatialRel
                        Case esriSpatialRelEnum.esriSpatialRelWithin : ok = GeoUtil.Within(g, s)
                        Case Else : ok = GeoUtil.Intersects(s, g)
                    End Select
                    If ok Then keep.Add(r)
                Next
                rows = keep
            End If
            Return rows
        End Function

        Friend Function OidOf(ByVal values() As Object) As Integer
            If Store.OidIndex < 0 Then Return -1
            Return CInt(values(Store.OidIndex))
        End Function

        Public Function CreateRow() As IRow Implements ITable.CreateRow
            Dim values(Store.Fields.FieldCount) As Object
            For i As Integer = 0 To values.Length - 1
                values(i) = DBNull.Value
            Next
            Dim oid As Integer = Store.Insert(values)
            values(values.Length - 1) = oid
            If Store.OidIndex >= 0 Then values(Store.OidIndex) = oid
            Return New Row(Me, values)
        End Function

        Public Function GetRow(ByVal OID As Integer) As IRow Implements ITable.GetRow
            Dim v() As Object = Store.GetByOid(OID)
            If v Is Nothing Then Throw New System.Runtime.InteropServices.COMException("The row (" & OID & ") was not found in " & TableName & ".", -2147219118)
            Return New Row(Me, v)
        End Function

        Public Function RowCount(ByVal QueryFilter As IQueryFilter) As Integer Implements ITable.RowCount
            Return QueryRows(QueryFilter).Count
        End Function

        ''' <summary>
        ''' Recycling is ignored, and each NextRow gives a new Row object, whereas a recycling
        ''' cursor in ArcObjects reuses one row object. The rows are all found when the cursor is
        ''' made, so later edits to the table do not show in it.
        ''' </summary>
        Public Function Search(ByVal QueryFilter As IQueryFilter, ByVal Recycling As Boolean) As ICursor Implements ITable.Search
            Return New RowCursor(Me, QueryRows(QueryFilter))
        End Function

        ''' <summary>
        ''' The selection type and container are ignored. The set always holds its object ids in
        ''' memory, whichever type is asked for.
        ''' </summary>
        Public Function [Select](ByVal QueryFilter As IQueryFilter, ByVal selType As esriSelectionType, ByVal selOption As esriSelectionOption, ByVal selectionContainer As IWorkspace) As ISelectionSet Implements ITable.Select
            Dim ids As New List(Of Integer)
            For Each r As Object() In QueryRows(QueryFilter)
                ids.Add(OidOf(r))
                If selOption = esriSelectionOption.esriSelectionOptionOnlyOne Then Exit For
            Next
            Return New SelectionSet(Me, ids)
        End Function

        ' ---- IDataset
        Public ReadOnly Property Name() As String Implements IDataset.Name
            Get
                Return TableName
            End Get
        End Property

        Public ReadOnly Property Workspace() As IWorkspace Implements IDataset.Workspace
            Get
                Return Ws
            End Get
        End Property

        Public ReadOnly Property FullName() As Global.ESRI.ArcGIS.esriSystem.IName Implements IDataset.FullName
            Get
                Return DatasetName.ForDataset(Me)
            End Get
        End Property

        Public Function CanDelete() As Boolean Implements IDataset.CanDelete
            Return Ws IsNot Nothing
        End Function

        Public Sub Delete() Implements IDataset.Delete
            Ws.DeleteDataset(TableName, TypeOf Me Is FeatureClass)
        End Sub

        Public Sub Rename(ByVal Name As String) Implements IDataset.Rename
            Ws.RenameDataset(TableName, Name, TypeOf Me Is FeatureClass)
            TableName = Name
            Store.Renamed(Name)
        End Sub
    End Class

    ''' <summary>A table whose rows have a shape (one geometry type and spatial reference).</summary>
    Public Class FeatureClass
        Inherits Table
        Implements IFeatureClass, IGeoDataset

        Friend Sub New(ByVal ws As Workspace, ByVal name As String, ByVal store As TableStore)
            MyBase.New(ws, name, store)
        End Sub

        Public ReadOnly Property AliasName() As String Implements IFeatureClass.AliasName
            Get
                Return TableName
            End Get
        End Property

        Public Function CreateFeature() As IFeature Implements IFeatureClass.CreateFeature
            Return CType(CreateRow(), IFeature)
        End Function

        Public Function SearchFeatures(ByVal filter As IQueryFilter, ByVal Recycling As Boolean) As IFeatureCursor Implements IFeatureClass.Search
            Return New RowCursor(Me, QueryRows(filter))
        End Function

        Public Function Update(ByVal filter As IQueryFilter, ByVal Recycling As Boolean) As IFeatureCursor Implements IFeatureClass.Update
            Return New RowCursor(Me, QueryRows(filter))
        End Function

        Public ReadOnly Property ShapeType() As esriGeometryType Implements IFeatureClass.ShapeType
            Get
                Return Store.ShapeType
            End Get
        End Property

        Public ReadOnly Property ShapeFieldName() As String Implements IFeatureClass.ShapeFieldName
            Get
                If Store.ShapeIndex < 0 Then Return ""
                Return Store.Fields.Field(Store.ShapeIndex).Name
            End Get
        End Property

        Private Function SelectFeatures(ByVal QueryFilter As IQueryFilter, ByVal selType As esriSelectionType, ByVal selOption As esriSelectionOption, ByVal selectionContainer As IWorkspace) As ISelectionSet Implements IFeatureClass.Select
            Return [Select](QueryFilter, selType, selOption, selectionContainer)
        End Function

        Public Function FeatureCount(ByVal filter As IQueryFilter) As Integer Implements IFeatureClass.FeatureCount
            Return RowCount(filter)
        End Function

        ''' <summary>The union of the shapes' envelopes.</summary>
        Public ReadOnly Property Extent() As IEnvelope Implements IGeoDataset.Extent
            Get
                Dim e() As Double = Nothing
                For Each r As Object() In Store.Query("")
                    Dim g As GeometryBase = TryCast(r(Store.ShapeIndex), GeometryBase)
                    If g Is Nothing Then Continue For
                    Dim b() As Double = GeoUtil.Bounds(g)
                    If b Is Nothing Then Continue For
                    If e Is Nothing Then e = b Else e = New Double() {Math.Min(e(0), b(0)), Math.Min(e(1), b(1)), Math.Max(e(2), b(2)), Math.Max(e(3), b(3))}
                Next
                Dim env As New Envelope()
                If e IsNot Nothing Then env.PutCoords(e(0), e(1), e(2), e(3))
                env.SpatialReference = SpatialReference
                Return env
            End Get
        End Property

        Public ReadOnly Property SpatialReference() As ISpatialReference Implements IGeoDataset.SpatialReference
            Get
                Return SpatialReferenceBase.FromText(Store.SrText)
            End Get
        End Property
    End Class

    ''' <summary>A row or feature: its values by field index; Store writes them to the table's store.</summary>
    Public Class Row
        Implements IFeature, IRowBuffer
        Friend T As Table
        Friend Values() As Object

        Friend Sub New(ByVal t As Table, ByVal values() As Object)
            Me.T = t
            Me.Values = values
        End Sub

        Public ReadOnly Property Fields() As IFields Implements IRow.Fields
            Get
                Return T.Store.Fields
            End Get
        End Property

        Public Property Value(ByVal Index As Integer) As Object Implements IRow.Value
            Get
                Dim v As Object = Values(Index)
                If v Is Nothing Then Return DBNull.Value
                Return v
            End Get
            Set(ByVal v As Object)
                If Index = T.Store.OidIndex Then Return
                Values(Index) = If(v, DBNull.Value)
            End Set
        End Property

        Public ReadOnly Property OID() As Integer
            Get
                Return T.OidOf(Values)
            End Get
        End Property

        Public ReadOnly Property Table() As ITable
            Get
                Return T
            End Get
        End Property

        Public Sub Store() Implements IRow.Store
            T.Store.Update(Values)
        End Sub

        Public Sub Delete() Implements IRow.Delete
            T.Store.Delete(OID)
        End Sub

        Public Property Shape() As IGeometry Implements IFeature.Shape
            Get
                If T.Store.ShapeIndex < 0 Then Return Nothing
                Return TryCast(Values(T.Store.ShapeIndex), IGeometry)
            End Get
            Set(ByVal value As IGeometry)
                If T.Store.ShapeIndex >= 0 Then Values(T.Store.ShapeIndex) = value
            End Set
        End Property

        ''' <summary>A copy of the shape, in the feature class's reference when the shape was given none.</summary>
        Public ReadOnly Property ShapeCopy() As IGeometry Implements IFeature.ShapeCopy
            Get
                Dim g As GeometryBase = TryCast(Shape, GeometryBase)
                If g Is Nothing Then Return Nothing
                g = g.Copy()
                If g.SpatialReference Is Nothing AndAlso T.Store.SrText <> "" Then g.SpatialReference = SpatialReferenceBase.FromText(T.Store.SrText)
                Return g
            End Get
        End Property
    End Class

    ''' <summary>A cursor over rows found; as an update cursor it stores or deletes the row it is on.</summary>
    Public Class RowCursor
        Implements ICursor, IFeatureCursor
        Private ReadOnly m_t As Table
        Private ReadOnly m_rows As List(Of Object())
        Private m_pos As Integer
        Private m_current As Row

        Friend Sub New(ByVal t As Table, ByVal rows As List(Of Object()))
            m_t = t
            m_rows = rows
        End Sub

        Public Function NextRow() As IRow Implements ICursor.NextRow
            If m_pos >= m_rows.Count Then m_current = Nothing : Return Nothing
            m_current = New Row(m_t, m_rows(m_pos))
            m_pos += 1
            Return m_current
        End Function

        Public Function NextFeature() As IFeature Implements IFeatureCursor.NextFeature
            Return CType(NextRow(), IFeature)
        End Function

        Public Sub UpdateFeature(ByVal [Object] As IFeature) Implements IFeatureCursor.UpdateFeature
            [Object].Store()
        End Sub

        Public Sub DeleteFeature() Implements IFeatureCursor.DeleteFeature
            If m_current IsNot Nothing Then m_current.Delete()
        End Sub
    End Class

    ''' <summary>Rows of a table picked by object id.</summary>
    Public Class SelectionSet
        Implements ISelectionSet
        Private ReadOnly m_t As Table
        Private ReadOnly m_ids As HashSet(Of Integer)

        Public Sub New(ByVal t As ITable, ByVal ids As IEnumerable(Of Integer))
            m_t = CType(t, Table)
            m_ids = New HashSet(Of Integer)(ids)
        End Sub

        Public ReadOnly Property Count() As Integer Implements ISelectionSet.Count
            Get
                Return m_ids.Count
            End Get
        End Property

        ''' <summary>
        ''' Refresh does nothing, unlike ArcObjects, where it brings the set up to date with the
        ''' table. The ids of rows deleted since the selection was made therefore still count in
        ''' Count.
        ''' </summary>
        Public Sub Refresh() Implements ISelectionSet.Refresh
        End Sub

        Private Function Matching(ByVal filter As IQueryFilter) As List(Of Object())
            Dim l As New List(Of Object())
            For Each r As Object() In m_t.QueryRows(filter)
                If m_ids.Contains(m_t.OidOf(r)) Then l.Add(r)
            Next
            Return l
        End Function

        Public Sub Search(ByVal QueryFilter As IQueryFilter, ByVal Recycling As Boolean, ByRef Cursor As ICursor) Implements ISelectionSet.Search
            Cursor = New RowCursor(m_t, Matching(QueryFilter))
        End Sub

        Public Function [Select](ByVal QueryFilter As IQueryFilter, ByVal selType As esriSelectionType, ByVal selOption As esriSelectionOption, ByVal selectionContainer As IWorkspace) As ISelectionSet Implements ISelectionSet.Select
            Dim ids As New List(Of Integer)
            For Each r As Object() In Matching(QueryFilter)
                ids.Add(m_t.OidOf(r))
                If selOption = esriSelectionOption.esriSelectionOptionOnlyOne Then Exit For
            Next
            Return New SelectionSet(m_t, ids)
        End Function
    End Class

    ''' <summary>The distinct values of one field over the rows of a cursor, in ascending order.</summary>
    Public Class DataStatistics
        Implements IDataStatistics
        Private m_cursor As ICursor
        Private m_field As String = ""

        Public Property Cursor() As ICursor Implements IDataStatistics.Cursor
            Get
                Return m_cursor
            End Get
            Set(ByVal value As ICursor)
                m_cursor = value
            End Set
        End Property

        Public Property Field() As String Implements IDataStatistics.Field
            Get
                Return m_field
            End Get
            Set(ByVal value As String)
                m_field = value
            End Set
        End Property

        Public ReadOnly Property UniqueValues() As IEnumerator Implements IDataStatistics.UniqueValues
            Get
                Dim vals As New List(Of Object)
                Dim r As IRow = m_cursor.NextRow()
                Do Until r Is Nothing
                    Dim v As Object = r.Value(r.Fields.FindField(m_field))
                    If Not IsDBNull(v) AndAlso Not vals.Contains(v) Then vals.Add(v)
                    r = m_cursor.NextRow()
                Loop
                vals.Sort(AddressOf StoreUtil.CompareValues)
                Return New ValueEnum(vals)
            End Get
        End Property

        ''' <summary>The host's enumerator of values: Current is Nothing before the first and after the last value.</summary>
        Private Class ValueEnum
            Implements IEnumerator
            Private ReadOnly m_vals As List(Of Object)
            Private m_i As Integer = -1
            Public Sub New(ByVal vals As List(Of Object))
                m_vals = vals
            End Sub
            Public ReadOnly Property Current() As Object Implements IEnumerator.Current
                Get
                    If m_i < 0 OrElse m_i >= m_vals.Count Then Return Nothing
                    Return m_vals(m_i)
                End Get
            End Property
            Public Function MoveNext() As Boolean Implements IEnumerator.MoveNext
                If m_i < m_vals.Count Then m_i += 1
                Return m_i < m_vals.Count
            End Function
            Public Sub Reset() Implements IEnumerator.Reset
                m_i = -1
            End Sub
        End Class
    End Class

    ''' <summary>The rows of a table that meet a filter, sorted on one or more fields.</summary>
    Public Class TableSort
        Implements ITableSort
        Private m_table As ITable
        Private m_fields As String = ""
        Private m_filter As IQueryFilter
        Private ReadOnly m_asc As New Dictionary(Of String, Boolean)(StringComparer.OrdinalIgnoreCase)
        Private m_rows As List(Of Object())

        Public Property Table() As ITable Implements ITableSort.Table
            Get
                Return m_table
            End Get
            Set(ByVal value As ITable)
                m_table = value
            End Set
        End Property

        Public Property Fields() As String Implements ITableSort.Fields
            Get
                Return m_fields
            End Get
            Set(ByVal value As String)
                m_fields = value
            End Set
        End Property

        Public Property QueryFilter() As IQueryFilter Implements ITableSort.QueryFilter
            Get
                Return m_filter
            End Get
            Set(ByVal value As IQueryFilter)
                m_filter = value
            End Set
        End Property

        Public Property Ascending(ByVal Field As String) As Boolean Implements ITableSort.Ascending
            Get
                Return Not m_asc.ContainsKey(Field) OrElse m_asc(Field)
            End Get
            Set(ByVal value As Boolean)
                m_asc(Field) = value
            End Set
        End Property

        Public Sub Sort(ByVal TrackCancel As Global.ESRI.ArcGIS.esriSystem.ITrackCancel) Implements ITableSort.Sort
            Dim t As Table = CType(m_table, Table)
            m_rows = t.QueryRows(m_filter)
            Dim keys As New List(Of Integer), asc As New List(Of Boolean)
            For Each f As String In m_fields.Split(","c)
                If f.Trim() = "" Then Continue For
                keys.Add(t.FindField(f.Trim()))
                asc.Add(Ascending(f.Trim()))
            Next
            Dim idx As New List(Of Integer)(Enumerable.Range(0, m_rows.Count))
            Dim rows As List(Of Object()) = m_rows
            idx.Sort(Function(a As Integer, b As Integer)
                         For k As Integer = 0 To keys.Count - 1
                             If keys(k) < 0 Then Continue For
                             Dim c As Integer = StoreUtil.CompareValues(rows(a)(keys(k)), rows(b)(keys(k)))
                             If c <> 0 Then Return If(asc(k), c, -c)
                         Next
                         Return a.CompareTo(b)
                     End Function)
            m_rows = idx.Select(Function(i) rows(i)).ToList()
        End Sub

        Public ReadOnly Property Rows() As ICursor Implements ITableSort.Rows
            Get
                If m_rows Is Nothing Then Sort(Nothing)
                Return New RowCursor(CType(m_table, Table), New List(Of Object())(m_rows))
            End Get
        End Property
    End Class

    ''' <summary>
    ''' A join held in memory: each row of the destination table with the origin row whose primary key equals the
    ''' destination's foreign key. As a table it has the destination's fields then the origin's, named "table.field".
    ''' </summary>
    Public Class MemoryRelationshipClass
        Inherits Table
        Implements IRelationshipClass
        Private ReadOnly m_origin As Table, m_dest As Table
        Private ReadOnly m_pk As String, m_fk As String

        Friend Sub New(ByVal name As String, ByVal origin As Table, ByVal pk As String, ByVal dest As Table, ByVal fk As String)
            MyBase.New(Nothing, name, New MemoryStore())
            m_origin = origin : m_dest = dest : m_pk = pk : m_fk = fk
            Dim st As MemoryStore = CType(Store, MemoryStore)
            For Each part As Table In New Table() {dest, origin}
                For i As Integer = 0 To part.Store.Fields.FieldCount - 1
                    Dim f As IField = part.Store.Fields.Field(i)
                    Dim t As esriFieldType = f.Type
                    If t = esriFieldType.esriFieldTypeOID AndAlso part IsNot dest Then t = esriFieldType.esriFieldTypeInteger
                    Dim jf As Field = Field.Make(part.TableName & "." & f.Name, t, f.Length)
                    ' The fields of a raster's attribute table (Rowid, VALUE, COUNT) show as "<grid>.vat:<field>".
                    If part Is dest AndAlso part.Store.Fields.FieldCount > 0 AndAlso part.Store.Fields.Field(0).Name = "Rowid" Then jf.AliasName = LCase(part.TableName) & ".vat:" & f.Name
                    st.Fields.AddField(jf)
                Next
            Next
            st.Setup(esriGeometryType.esriGeometryNull, "", 0)
            ' The joined rows are copied once, here, when the join is opened. Later edits to
            ' either table do not show in it, unlike ArcObjects, where a memory relationship class
            ' reads the tables' current rows.
            Fill()
        End Sub

        Private Sub Fill()
            Dim st As MemoryStore = CType(Store, MemoryStore)
            Dim pki As Integer = m_origin.FindField(m_pk), fki As Integer = m_dest.FindField(m_fk)
            Dim byKey As New Dictionary(Of String, Object())
            For Each o As Object() In m_origin.Store.Query("")
                Dim k As String = StoreUtil.KeyOf(o(pki))
                If Not byKey.ContainsKey(k) Then byKey(k) = o
            Next
            Dim nd As Integer = m_dest.Store.Fields.FieldCount, no As Integer = m_origin.Store.Fields.FieldCount
            For Each d As Object() In m_dest.Store.Query("")
                Dim v(nd + no - 1) As Object
                Array.Copy(d, v, nd)
                Dim o() As Object = Nothing
                If byKey.TryGetValue(StoreUtil.KeyOf(d(fki)), o) Then
                    Array.Copy(o, 0, v, nd, no)
                Else
                    For i As Integer = nd To nd + no - 1
                        v(i) = DBNull.Value
                    Next
                End If
                st.Load(v)
            Next
        End Sub

    End Class

    Public Class MemoryRelationshipClassFactory
        Implements IMemoryRelationshipClassFactory

        ''' <summary>
        ''' ForwardLabel, BackwardLabel and Cardinality are ignored. Unlike an ArcObjects
        ''' relationship class, the object returned is itself a table that holds the joined rows.
        ''' </summary>
        Public Function Open(ByVal Name As String, ByVal OriginForeignClass As Object, ByVal OriginPrimaryKey As String, ByVal DestinationForeignClass As Object, ByVal OriginForeignKey As String, ByVal ForwardLabel As String, ByVal BackwardLabel As String, ByVal Cardinality As esriRelCardinality) As IRelationshipClass Implements IMemoryRelationshipClassFactory.Open
            Return New MemoryRelationshipClass(Name, CType(OriginForeignClass, Table), OriginPrimaryKey, CType(DestinationForeignClass, Table), OriginForeignKey)
        End Function
    End Class

    Public Class MemoryRelationshipClassFactoryClass
        Inherits MemoryRelationshipClassFactory
    End Class
End Namespace
