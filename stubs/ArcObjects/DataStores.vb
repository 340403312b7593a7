' Stand-in for the host's object library (ArcObjects), namespace Geodatabase: where the rows of a table live.
' It is not the host's library: a plain replacement written from the add-in's calls.
' - SqliteStore: a table of a personal geodatabase (.mdb = SQLite file, Mono.Data.Sqlite). Columns are plain SQLite
'   types (INTEGER, DOUBLE, TEXT); a feature class has OBJECTID INTEGER PRIMARY KEY and a TEXT column Shape holding the
'   geometry as text (POINT (x y), MULTIPOINT (...), MULTILINESTRING ((...)), POLYGON ((ring), (ring))). The table
'   GDB_GeomColumns (TableName, FieldName, ShapeType, SRText) names the feature classes and their shape type and
'   spatial reference text. Tables without an INTEGER PRIMARY KEY use SQLite's rowid as object id. Doubles are declared
'   DOUBLE, not REAL, which Mono.Data.Sqlite reads back in single precision.
' - FileStore: a table or shapefile of a folder workspace, a text file of this stand-in's own form (see FileStore).
' - MemoryStore: rows in memory (attribute tables of rasters, joins, results).
' Every row handed out is an array of the field values plus one last slot: the row's key (rowid / position id).
Imports System.Globalization
Imports System.IO
Imports Mono.Data.Sqlite
Imports ESRI.ArcGIS.Geometry

Namespace Global.ESRI.ArcGIS.Geodatabase

    Friend MustInherit Class TableStore
        Friend Fields As New Fields()
        Friend OidIndex As Integer = -1
        Friend ShapeIndex As Integer = -1
        Friend ShapeType As esriGeometryType = esriGeometryType.esriGeometryNull
        Friend SrText As String = ""

        ''' <summary>Copies of the rows that meet the where clause ("" = all).</summary>
        Friend MustOverride Function Query(ByVal where As String) As List(Of Object())
        ''' <summary>Adds a row; returns its key (= its object id).</summary>
        Friend MustOverride Function Insert(ByVal values() As Object) As Integer
        Friend MustOverride Sub Update(ByVal values() As Object)
        Friend MustOverride Sub DeleteKey(ByVal key As Integer)
        Friend MustOverride Sub AddField(ByVal f As IField)

        Friend Overridable Sub Renamed(ByVal newName As String)
        End Sub

        ''' <summary>Finds the object id and shape fields among the fields.</summary>
        Friend Sub FindSpecial()
            OidIndex = -1 : ShapeIndex = -1
            For i As Integer = 0 To Fields.FieldCount - 1
                If Fields.Field(i).Type = esriFieldType.esriFieldTypeOID AndAlso OidIndex < 0 Then OidIndex = i
                If Fields.Field(i).Type = esriFieldType.esriFieldTypeGeometry AndAlso ShapeIndex < 0 Then ShapeIndex = i
            Next
        End Sub

        ''' <summary>Gives the shape field the shape type and spatial reference (so that copying the fields keeps them).</summary>
        Friend Sub DescribeShape()
            If ShapeIndex < 0 OrElse Not TypeOf Fields.Field(ShapeIndex) Is Field Then Return
            Dim gd As New GeometryDef()
            gd.GeometryType_2 = ShapeType
            gd.SpatialReference_2 = SpatialReferenceBase.FromText(SrText)
            CType(Fields.Field(ShapeIndex), Field).GeometryDef_2 = gd
        End Sub

        Friend Sub Delete(ByVal oid As Integer)
            Dim v() As Object = GetByOid(oid)
            If v IsNot Nothing Then DeleteKey(CInt(v(v.Length - 1)))
        End Sub

        Friend Overridable Function GetByOid(ByVal oid As Integer) As Object()
            For Each r As Object() In Query("")
                If CInt(If(OidIndex >= 0, r(OidIndex), r(r.Length - 1))) = oid Then Return r
            Next
            Return Nothing
        End Function
    End Class

    Friend Module StoreUtil
        ''' <summary>Orders numbers as numbers, the rest as text; nulls first.</summary>
        Friend Function CompareValues(ByVal a As Object, ByVal b As Object) As Integer
            Dim an As Boolean = a Is Nothing OrElse IsDBNull(a), bn As Boolean = b Is Nothing OrElse IsDBNull(b)
            If an OrElse bn Then Return If(an, 0, 1) - If(bn, 0, 1)
            Dim da, db As Double
            If IsNum(a, da) AndAlso IsNum(b, db) Then Return da.CompareTo(db)
            Return String.Compare(Convert.ToString(a, CultureInfo.InvariantCulture), Convert.ToString(b, CultureInfo.InvariantCulture), StringComparison.OrdinalIgnoreCase)
        End Function

        Friend Function IsNum(ByVal v As Object, ByRef d As Double) As Boolean
            If TypeOf v Is String OrElse TypeOf v Is Boolean OrElse v Is Nothing OrElse IsDBNull(v) Then Return False
            Try
                d = Convert.ToDouble(v, CultureInfo.InvariantCulture)
                Return True
            Catch
                Return False
            End Try
        End Function

        ''' <summary>A join key: numbers by value (3 = 3.0), text as is.</summary>
        Friend Function KeyOf(ByVal v As Object) As String
            If v Is Nothing OrElse IsDBNull(v) Then Return ChrW(0)
            Dim d As Double
            If IsNum(v, d) Then Return d.ToString("R", CultureInfo.InvariantCulture)
            If TypeOf v Is String AndAlso Double.TryParse(CStr(v), NumberStyles.Float, CultureInfo.InvariantCulture, d) Then Return d.ToString("R", CultureInfo.InvariantCulture)
            Return CStr(v)
        End Function

        ''' <summary>Field type from a declared column type (SQLite's or Jet's type names).</summary>
        Friend Function TypeOfDecl(ByVal decl As String) As esriFieldType
            Dim d As String = If(decl, "").ToUpperInvariant()
            For Each k As String In New String() {"INT", "LONG", "SHORT", "BYTE", "BIT", "BOOL", "YESNO", "COUNTER", "AUTOINCREMENT"}
                If d.Contains(k) Then Return esriFieldType.esriFieldTypeInteger
            Next
            If d.Contains("CHAR") OrElse d.Contains("CLOB") OrElse d.Contains("TEXT") OrElse d.Contains("MEMO") OrElse d.Contains("STRING") Then Return esriFieldType.esriFieldTypeString
            If d.Contains("DATE") OrElse d.Contains("TIME") Then Return esriFieldType.esriFieldTypeDate
            If d.Contains("BLOB") Then Return esriFieldType.esriFieldTypeBlob
            If d = "" Then Return esriFieldType.esriFieldTypeString
            Return esriFieldType.esriFieldTypeDouble
        End Function

        Friend Function DeclOfType(ByVal t As esriFieldType) As String
            Select Case t
                Case esriFieldType.esriFieldTypeSmallInteger, esriFieldType.esriFieldTypeInteger, esriFieldType.esriFieldTypeOID : Return "INTEGER"
                Case esriFieldType.esriFieldTypeSingle, esriFieldType.esriFieldTypeDouble : Return "DOUBLE"
                Case esriFieldType.esriFieldTypeBlob : Return "BLOB"
                Case esriFieldType.esriFieldTypeDate : Return "DATETIME"
                Case Else : Return "TEXT"
            End Select
        End Function

        ''' <summary>A value read from storage, in the field's type (geometry from its text).</summary>
        Friend Function FromStorage(ByVal v As Object, ByVal t As esriFieldType, ByVal srText As String) As Object
            If v Is Nothing OrElse IsDBNull(v) Then Return DBNull.Value
            Select Case t
                Case esriFieldType.esriFieldTypeGeometry
                    Dim g As GeometryBase = If(TypeOf v Is GeometryBase, CType(v, GeometryBase), GeoUtil.FromText(v))
                    If g IsNot Nothing AndAlso g.SpatialReference Is Nothing AndAlso srText <> "" Then g.SpatialReference = SpatialReferenceBase.FromText(srText)
                    If g Is Nothing Then Return DBNull.Value
                    Return g
                Case esriFieldType.esriFieldTypeSmallInteger, esriFieldType.esriFieldTypeInteger, esriFieldType.esriFieldTypeOID
                    Dim d As Double
                    If TypeOf v Is String Then
                        If Not Double.TryParse(CStr(v), NumberStyles.Float, CultureInfo.InvariantCulture, d) Then Return v
                    ElseIf Not IsNum(v, d) Then
                        Return v
                    End If
                    If d >= Integer.MinValue AndAlso d <= Integer.MaxValue AndAlso d = Math.Floor(d) Then Return CInt(d)
                    Return d
                Case esriFieldType.esriFieldTypeSingle, esriFieldType.esriFieldTypeDouble
                    Dim d As Double
                    If TypeOf v Is String Then
                        If Double.TryParse(CStr(v), NumberStyles.Float, CultureInfo.InvariantCulture, d) Then Return d
                        Return v
                    End If
                    If IsNum(v, d) Then Return d
                    Return v
                Case esriFieldType.esriFieldTypeString
                    If TypeOf v Is String Then Return v
                    Return Convert.ToString(v, CultureInfo.InvariantCulture)
                Case Else
                    Return v
            End Select
        End Function

        ''' <summary>A value as it is written to storage (geometry as text, booleans as 0/-1).</summary>
        Friend Function ToStorage(ByVal v As Object, ByVal t As esriFieldType) As Object
            If v Is Nothing OrElse IsDBNull(v) Then Return DBNull.Value
            If TypeOf v Is GeometryBase Then Return GeoUtil.ToText(v)
            If TypeOf v Is Boolean Then Return If(CBool(v), -1, 0)
            Select Case t
                Case esriFieldType.esriFieldTypeSmallInteger, esriFieldType.esriFieldTypeInteger, esriFieldType.esriFieldTypeOID
                    Dim d As Double
                    If TypeOf v Is String Then
                        If CStr(v).Trim() = "" Then Return DBNull.Value
                        If Double.TryParse(CStr(v), NumberStyles.Float, CultureInfo.InvariantCulture, d) Then Return CLng(Math.Round(d))
                        Return v
                    End If
                    If IsNum(v, d) Then Return CLng(Math.Round(d))
                Case esriFieldType.esriFieldTypeSingle, esriFieldType.esriFieldTypeDouble
                    Dim d As Double
                    If TypeOf v Is String Then
                        If CStr(v).Trim() = "" Then Return DBNull.Value
                        If Double.TryParse(CStr(v), NumberStyles.Float, CultureInfo.InvariantCulture, d) Then Return d
                        Return v
                    End If
                    If IsNum(v, d) Then Return d
                Case esriFieldType.esriFieldTypeString
                    If TypeOf v Is Double OrElse TypeOf v Is Single Then Return Convert.ToString(v, CultureInfo.InvariantCulture)
                    Return Convert.ToString(v)
            End Select
            Return v
        End Function

        Friend Function Q(ByVal name As String) As String
            Return "[" & name.Replace("]", "]]") & "]"
        End Function

        ''' <summary>A where clause for SQLite or DataTable.Select: "field" quoting becomes [field].</summary>
        Friend Function Where(ByVal w As String) As String
            If w Is Nothing Then Return ""
            Return System.Text.RegularExpressions.Regex.Replace(w, """([^""]*)""", "[$1]")
        End Function
    End Module

    ''' <summary>Opens the SQLite file of a personal geodatabase.</summary>
    Friend Module Sql
        ''' <summary>The file path for SQLite (see Workspace.Fs).</summary>
        Friend Function SqlitePath(ByVal p As String) As String
            Return Workspace.Fs(p)
        End Function

        Friend Function Open(ByVal dbPath As String) As SqliteConnection
            Dim cn As New SqliteConnection("Data Source=" & SqlitePath(dbPath))
            cn.Open()
            Using cmd As New SqliteCommand("PRAGMA synchronous = OFF", cn)
                cmd.ExecuteNonQuery()
            End Using
            Return cn
        End Function

        Friend Function Exec(ByVal dbPath As String, ByVal text As String, ByVal ParamArray args() As Object) As Integer
            Using cn As SqliteConnection = Open(dbPath)
                Return Exec(cn, text, args)
            End Using
        End Function

        Friend Function Exec(ByVal cn As SqliteConnection, ByVal text As String, ByVal ParamArray args() As Object) As Integer
            Using cmd As SqliteCommand = Command(cn, text, args)
                Return cmd.ExecuteNonQuery()
            End Using
        End Function

        Friend Function Command(ByVal cn As SqliteConnection, ByVal text As String, ByVal args() As Object) As SqliteCommand
            Dim cmd As New SqliteCommand(text, cn)
            For i As Integer = 0 To args.Length - 1
                cmd.Parameters.AddWithValue("@p" & i, If(args(i), DBNull.Value))
            Next
            Return cmd
        End Function

        Friend Function Scalar(ByVal dbPath As String, ByVal text As String, ByVal ParamArray args() As Object) As Object
            Using cn As SqliteConnection = Open(dbPath)
                Using cmd As SqliteCommand = Command(cn, text, args)
                    Return cmd.ExecuteScalar()
                End Using
            End Using
        End Function

        ''' <summary>The metadata tables of this stand-in's geodatabase (feature classes, rasters).</summary>
        Friend Sub EnsureMeta(ByVal cn As SqliteConnection)
            Exec(cn, "CREATE TABLE IF NOT EXISTS GDB_GeomColumns (TableName TEXT PRIMARY KEY, FieldName TEXT, ShapeType INTEGER, SRText TEXT)")
            Exec(cn, "CREATE TABLE IF NOT EXISTS GDB_Raster (Name TEXT PRIMARY KEY, Data TEXT)")
        End Sub

        ''' <summary>The user tables of the file (not the sqlite_ and GDB_ ones).</summary>
        Friend Function TableNames(ByVal dbPath As String) As List(Of String)
            Dim l As New List(Of String)
            Using cn As SqliteConnection = Open(dbPath)
                Using cmd As New SqliteCommand("SELECT name FROM sqlite_master WHERE type IN ('table','view') ORDER BY name", cn)
                    Using rd As SqliteDataReader = cmd.ExecuteReader()
                        While rd.Read()
                            Dim n As String = rd.GetString(0)
                            If n.StartsWith("sqlite_", StringComparison.OrdinalIgnoreCase) OrElse n.StartsWith("GDB_", StringComparison.OrdinalIgnoreCase) Then Continue While
                            l.Add(n)
                        End While
                    End Using
                End Using
            End Using
            Return l
        End Function

        ''' <summary>The table's name as stored (names match without case); Nothing when there is none.</summary>
        Friend Function ActualName(ByVal dbPath As String, ByVal name As String) As String
            For Each n As String In TableNames(dbPath)
                If String.Equals(n, name, StringComparison.OrdinalIgnoreCase) Then Return n
            Next
            Return Nothing
        End Function

        ''' <summary>Shape field, shape type and spatial reference text of a feature class; Nothing for a plain table.</summary>
        Friend Function GeomInfo(ByVal dbPath As String, ByVal name As String) As Object()
            Using cn As SqliteConnection = Open(dbPath)
                EnsureMeta(cn)
                Using cmd As SqliteCommand = Command(cn, "SELECT FieldName, ShapeType, SRText FROM GDB_GeomColumns WHERE TableName = @p0 COLLATE NOCASE", New Object() {name})
                    Using rd As SqliteDataReader = cmd.ExecuteReader()
                        If Not rd.Read() Then Return Nothing
                        Return New Object() {rd.GetString(0), CInt(rd.GetInt64(1)), If(rd.IsDBNull(2), "", rd.GetString(2))}
                    End Using
                End Using
            End Using
        End Function
    End Module

    Friend Class SqliteStore
        Inherits TableStore
        Private ReadOnly m_db As String
        Private m_name As String
        Private m_hasPk As Boolean

        Friend Sub New(ByVal dbPath As String, ByVal name As String)
            m_db = dbPath
            m_name = name
            Dim geo() As Object = GeomInfo(dbPath, name)
            Using cn As SqliteConnection = Sql.Open(dbPath)
                Using cmd As New SqliteCommand("PRAGMA table_info(" & Q(name) & ")", cn)
                    Using rd As SqliteDataReader = cmd.ExecuteReader()
                        While rd.Read()
                            Dim col As String = rd.GetString(1)
                            Dim decl As String = If(rd.IsDBNull(2), "", rd.GetString(2))
                            Dim pk As Boolean = Convert.ToInt64(rd.GetValue(5)) = 1 AndAlso decl.ToUpperInvariant() = "INTEGER"
                            Dim t As esriFieldType = StoreUtil.TypeOfDecl(decl)
                            If pk Then t = esriFieldType.esriFieldTypeOID : m_hasPk = True
                            If geo IsNot Nothing AndAlso String.Equals(col, CStr(geo(0)), StringComparison.OrdinalIgnoreCase) Then t = esriFieldType.esriFieldTypeGeometry
                            Fields.AddField(Field.Make(col, t))
                        End While
                    End Using
                End Using
            End Using
            If geo IsNot Nothing Then
                ShapeType = CType(geo(1), esriGeometryType)
                SrText = CStr(geo(2))
            End If
            FindSpecial()
            DescribeShape()
        End Sub

        Friend Overrides Sub Renamed(ByVal newName As String)
            m_name = newName
        End Sub

        Private Function Read(ByVal text As String, ByVal args() As Object) As List(Of Object())
            Dim l As New List(Of Object())
            Dim n As Integer = Fields.FieldCount
            Using cn As SqliteConnection = Sql.Open(m_db)
                Using cmd As SqliteCommand = Command(cn, text, args)
                    Using rd As SqliteDataReader = cmd.ExecuteReader()
                        While rd.Read()
                            Dim v(n) As Object
                            For i As Integer = 0 To n - 1
                                v(i) = StoreUtil.FromStorage(rd.GetValue(i + 1), Fields.Field(i).Type, SrText)
                            Next
                            v(n) = CInt(rd.GetInt64(0))
                            l.Add(v)
                        End While
                    End Using
                End Using
            End Using
            Return l
        End Function

        Private Function Columns() As String
            Dim c As New List(Of String)
            For i As Integer = 0 To Fields.FieldCount - 1
                c.Add(Q(Fields.Field(i).Name))
            Next
            Return String.Join(", ", c)
        End Function

        Friend Overrides Function Query(ByVal where As String) As List(Of Object())
            Dim w As String = StoreUtil.Where(where)
            Return Read("SELECT rowid, " & Columns() & " FROM " & Q(m_name) & If(w.Trim() = "", "", " WHERE " & w) & " ORDER BY rowid", New Object() {})
        End Function

        Friend Overrides Function GetByOid(ByVal oid As Integer) As Object()
            Dim l As List(Of Object()) = Read("SELECT rowid, " & Columns() & " FROM " & Q(m_name) & " WHERE rowid = @p0", New Object() {oid})
            If l.Count = 0 Then Return Nothing
            Return l(0)
        End Function

        Friend Overrides Function Insert(ByVal values() As Object) As Integer
            Dim cols As New List(Of String), ps As New List(Of String), args As New List(Of Object)
            For i As Integer = 0 To Fields.FieldCount - 1
                If i = OidIndex Then Continue For
                cols.Add(Q(Fields.Field(i).Name))
                ps.Add("@p" & args.Count)
                args.Add(StoreUtil.ToStorage(values(i), Fields.Field(i).Type))
            Next
            Using cn As SqliteConnection = Sql.Open(m_db)
                If cols.Count = 0 Then
                    Exec(cn, "INSERT INTO " & Q(m_name) & " DEFAULT VALUES")
                Else
                    Exec(cn, "INSERT INTO " & Q(m_name) & " (" & String.Join(", ", cols) & ") VALUES (" & String.Join(", ", ps) & ")", args.ToArray())
                End If
                Using cmd As New SqliteCommand("SELECT last_insert_rowid()", cn)
                    Return CInt(CLng(cmd.ExecuteScalar()))
                End Using
            End Using
        End Function

        Friend Overrides Sub Update(ByVal values() As Object)
            Dim sets As New List(Of String), args As New List(Of Object)
            For i As Integer = 0 To Fields.FieldCount - 1
                If i = OidIndex Then Continue For
                sets.Add(Q(Fields.Field(i).Name) & " = @p" & args.Count)
                args.Add(StoreUtil.ToStorage(values(i), Fields.Field(i).Type))
            Next
            If sets.Count = 0 Then Return
            args.Add(values(values.Length - 1))
            Sql.Exec(m_db, "UPDATE " & Q(m_name) & " SET " & String.Join(", ", sets) & " WHERE rowid = @p" & (args.Count - 1), args.ToArray())
        End Sub

        Friend Overrides Sub DeleteKey(ByVal key As Integer)
            Sql.Exec(m_db, "DELETE FROM " & Q(m_name) & " WHERE rowid = @p0", key)
        End Sub

        Friend Overrides Sub AddField(ByVal f As IField)
            Sql.Exec(m_db, "ALTER TABLE " & Q(m_name) & " ADD COLUMN " & Q(f.Name) & " " & StoreUtil.DeclOfType(f.Type))
            Fields.AddField(Field.Make(f.Name, f.Type, f.Length))
        End Sub

        ''' <summary>Creates the SQL table for the fields, with OBJECTID INTEGER PRIMARY KEY first as the object id.</summary>
        Friend Shared Sub Create(ByVal dbPath As String, ByVal name As String, ByVal flds As IFields, ByVal shapeField As String)
            Dim cols As New List(Of String)
            Dim shapeType As esriGeometryType = esriGeometryType.esriGeometryNull
            Dim sr As String = ""
            For i As Integer = 0 To flds.FieldCount - 1
                Dim f As IField = flds.Field(i)
                If f Is Nothing Then Continue For
                If f.Type = esriFieldType.esriFieldTypeOID Then
                    Continue For
                ElseIf f.Type = esriFieldType.esriFieldTypeGeometry Then
                    shapeField = f.Name
                    cols.Add(Q(f.Name) & " TEXT")
                    If f.GeometryDef IsNot Nothing Then
                        shapeType = f.GeometryDef.GeometryType
                        sr = SpatialReferenceBase.ToText(f.GeometryDef.SpatialReference)
                    End If
                Else
                    cols.Add(Q(f.Name) & " " & StoreUtil.DeclOfType(f.Type))
                End If
            Next
            ' the object id of a geodatabase table is OBJECTID, whatever the given fields call theirs
            Dim oid As String = "OBJECTID"
            Do While flds.FindField(oid) >= 0 AndAlso flds.Field(flds.FindField(oid)).Type <> esriFieldType.esriFieldTypeOID
                oid &= "_1"
            Loop
            cols.Insert(0, Q(oid) & " INTEGER PRIMARY KEY")
            Using cn As SqliteConnection = Sql.Open(dbPath)
                EnsureMeta(cn)
                Exec(cn, "CREATE TABLE " & Q(name) & " (" & String.Join(", ", cols) & ")")
                If shapeField <> "" Then
                    If shapeType = esriGeometryType.esriGeometryNull Then shapeType = esriGeometryType.esriGeometryPolygon
                    Exec(cn, "INSERT OR REPLACE INTO GDB_GeomColumns (TableName, FieldName, ShapeType, SRText) VALUES (@p0, @p1, @p2, @p3)", name, shapeField, CInt(shapeType), sr)
                End If
            End Using
        End Sub
    End Class

    ''' <summary>Rows kept in memory; where clauses are evaluated by DataTable.Select.</summary>
    Friend Class MemoryStore
        Inherits TableStore
        Friend Rows As New List(Of Object())
        Protected NextKey As Integer

        ''' <summary>Sets the shape type, spatial reference and first object id after the fields are set.</summary>
        Friend Sub Setup(ByVal shapeType As esriGeometryType, ByVal srText As String, ByVal firstOid As Integer)
            Me.ShapeType = shapeType
            Me.SrText = If(srText, "")
            NextKey = firstOid
            FindSpecial()
            DescribeShape()
        End Sub

        ''' <summary>Appends a row of field values (its object id is given one when it has none).</summary>
        Friend Sub Load(ByVal fieldValues() As Object)
            Dim n As Integer = Fields.FieldCount
            Dim v(n) As Object
            For i As Integer = 0 To n - 1
                v(i) = If(i < fieldValues.Length, StoreUtil.FromStorage(fieldValues(i), Fields.Field(i).Type, SrText), DBNull.Value)
            Next
            If OidIndex >= 0 AndAlso TypeOf v(OidIndex) Is Integer Then
                v(n) = CInt(v(OidIndex))
                NextKey = Math.Max(NextKey, CInt(v(n)) + 1)
            Else
                v(n) = NextKey
                If OidIndex >= 0 Then v(OidIndex) = NextKey
                NextKey += 1
            End If
            Rows.Add(v)
        End Sub

        Friend Overrides Function Query(ByVal where As String) As List(Of Object())
            Dim l As New List(Of Object())
            If where Is Nothing OrElse where.Trim() = "" Then
                For Each r As Object() In Rows
                    l.Add(CType(r.Clone(), Object()))
                Next
                Return l
            End If
            Dim dt As New System.Data.DataTable()
            dt.Locale = CultureInfo.InvariantCulture
            For i As Integer = 0 To Fields.FieldCount - 1
                Dim ty As Type = GetType(Object)
                Select Case Fields.Field(i).Type
                    Case esriFieldType.esriFieldTypeSmallInteger, esriFieldType.esriFieldTypeInteger, esriFieldType.esriFieldTypeOID, esriFieldType.esriFieldTypeSingle, esriFieldType.esriFieldTypeDouble
                        ty = GetType(Double)
                    Case esriFieldType.esriFieldTypeString
                        ty = GetType(String)
                End Select
                dt.Columns.Add(Fields.Field(i).Name, ty)
            Next
            dt.Columns.Add("__row", GetType(Integer))
            For k As Integer = 0 To Rows.Count - 1
                Dim dr As System.Data.DataRow = dt.NewRow()
                For i As Integer = 0 To Fields.FieldCount - 1
                    Try
                        dr(i) = If(Rows(k)(i), DBNull.Value)
                    Catch
                        dr(i) = DBNull.Value
                    End Try
                Next
                dr(Fields.FieldCount) = k
                dt.Rows.Add(dr)
            Next
            For Each dr As System.Data.DataRow In dt.Select(StoreUtil.Where(where))
                l.Add(CType(Rows(CInt(dr(Fields.FieldCount))).Clone(), Object()))
            Next
            Return l
        End Function

        Friend Overrides Function Insert(ByVal values() As Object) As Integer
            Dim v() As Object = CType(values.Clone(), Object())
            ReDim Preserve v(Fields.FieldCount)
            v(Fields.FieldCount) = NextKey
            If OidIndex >= 0 Then v(OidIndex) = NextKey
            NextKey += 1
            Rows.Add(v)
            Changed()
            Return CInt(v(Fields.FieldCount))
        End Function

        Private Function IndexOfKey(ByVal key As Object) As Integer
            For i As Integer = 0 To Rows.Count - 1
                If CInt(Rows(i)(Rows(i).Length - 1)) = CInt(key) Then Return i
            Next
            Return -1
        End Function

        Friend Overrides Sub Update(ByVal values() As Object)
            Dim i As Integer = IndexOfKey(values(values.Length - 1))
            If i < 0 Then Return
            Dim v(Fields.FieldCount) As Object
            For k As Integer = 0 To Fields.FieldCount - 1
                v(k) = StoreUtil.FromStorage(StoreUtil.ToStorage(values(k), Fields.Field(k).Type), Fields.Field(k).Type, SrText)
                If TypeOf values(k) Is GeometryBase Then v(k) = CType(values(k), GeometryBase).Copy()
            Next
            v(Fields.FieldCount) = values(values.Length - 1)
            Rows(i) = v
            Changed()
        End Sub

        Friend Overrides Sub DeleteKey(ByVal key As Integer)
            Dim i As Integer = IndexOfKey(key)
            If i >= 0 Then Rows.RemoveAt(i) : Changed()
        End Sub

        Friend Overrides Sub AddField(ByVal f As IField)
            Dim n As Integer = Fields.FieldCount
            Fields.AddField(Field.Make(f.Name, f.Type, f.Length))
            For i As Integer = 0 To Rows.Count - 1
                Dim v(n + 1) As Object
                Array.Copy(Rows(i), v, n)
                v(n) = DBNull.Value
                v(n + 1) = Rows(i)(n)
                Rows(i) = v
            Next
            FindSpecial()
            Changed()
        End Sub

        ''' <summary>Called after every change (a file store writes itself out).</summary>
        Protected Overridable Sub Changed()
        End Sub
    End Class

    ''' <summary>
    ''' A table or shapefile of a folder workspace: a text file ("name.shp" for a feature class, "name.dbf" for a
    ''' table) of this stand-in's own form:
    '''   #STANDIN-TABLE
    '''   #SHAPE &lt;esriGeometryType number, 0 = none&gt;
    '''   #SR &lt;spatial reference text&gt;
    '''   #FIELDS name:type:length TAB name:type:length ...   (type = esriFieldType number)
    '''   one line per row: the values separated by TAB (\N = null; \\, \t, \n escaped; numbers invariant; shapes as text)
    ''' Object ids start at 0 (FID / OID). A real dBase file (.dbf) is read as a table too.
    ''' </summary>
    Friend Class FileStore
        Inherits MemoryStore
        Private m_path As String

        Friend Sub New(ByVal path As String)
            m_path = path
            Dim fs As New FileStream(path, FileMode.Open, FileAccess.Read, FileShare.ReadWrite)
            Dim first As Integer = fs.ReadByte()
            fs.Close()
            If first <> AscW("#"c) Then
                ReadDbf(path)
                Return
            End If
            ParseLines(File.ReadAllLines(path), 0)
        End Sub

        Private Sub New()
        End Sub

        ''' <summary>A table in this form held in memory (the attribute table kept with a raster's cells).</summary>
        Friend Shared Function FromLines(ByVal lines() As String, ByVal start As Integer) As MemoryStore
            Dim st As New FileStore()
            st.ParseLines(lines, start)
            Return st
        End Function

        Private Sub ParseLines(ByVal lines() As String, ByVal start As Integer)
            Dim shape As Integer = 0
            Dim sr As String = ""
            Dim k As Integer = start
            Do While k < lines.Length AndAlso lines(k).StartsWith("#")
                Dim l As String = lines(k)
                If l.StartsWith("#SHAPE ") Then shape = CInt(l.Substring(7).Trim())
                If l.StartsWith("#SR ") Then sr = l.Substring(4)
                If l.StartsWith("#FIELDS") Then
                    For Each fdef As String In l.Substring(7).Trim().Split(ControlChars.Tab)
                        If fdef = "" Then Continue For
                        Dim p() As String = fdef.Split(":"c)
                        Fields.AddField(Field.Make(Unescape(p(0)), CType(CInt(p(1)), esriFieldType), If(p.Length > 2, CInt(p(2)), 0)))
                    Next
                End If
                k += 1
            Loop
            Setup(CType(shape, esriGeometryType), sr, 0)
            For i As Integer = k To lines.Length - 1
                If lines(i) = "" AndAlso Fields.FieldCount > 1 Then Continue For
                Dim parts() As String = lines(i).Split(ControlChars.Tab)
                Dim v(Fields.FieldCount - 1) As Object
                For j As Integer = 0 To v.Length - 1
                    If j >= parts.Length OrElse parts(j) = "\N" Then
                        v(j) = DBNull.Value
                    Else
                        v(j) = Unescape(parts(j))
                    End If
                Next
                Load(v)
            Next
        End Sub

        Friend Overrides Sub Renamed(ByVal newName As String)
            m_path = IO.Path.Combine(IO.Path.GetDirectoryName(m_path), newName & IO.Path.GetExtension(m_path))
        End Sub

        Private Shared Function Escape(ByVal s As String) As String
            Return s.Replace("\", "\\").Replace(vbTab, "\t").Replace(vbCr, "\r").Replace(vbLf, "\n")
        End Function

        Private Shared Function Unescape(ByVal s As String) As String
            If s.IndexOf("\"c) < 0 Then Return s
            Dim sb As New System.Text.StringBuilder()
            Dim i As Integer = 0
            Do While i < s.Length
                If s(i) = "\"c AndAlso i + 1 < s.Length Then
                    Select Case s(i + 1)
                        Case "t"c : sb.Append(vbTab)
                        Case "n"c : sb.Append(vbLf)
                        Case "r"c : sb.Append(vbCr)
                        Case Else : sb.Append(s(i + 1))
                    End Select
                    i += 2
                Else
                    sb.Append(s(i))
                    i += 1
                End If
            Loop
            Return sb.ToString()
        End Function

        Protected Overrides Sub Changed()
            If m_path Is Nothing Then Return
            Write(m_path, Fields, ShapeType, SrText, Rows)
        End Sub

        Friend Shared Sub Write(ByVal path As String, ByVal flds As Fields, ByVal shapeType As esriGeometryType, ByVal sr As String, ByVal rows As List(Of Object()))
            File.WriteAllText(path, ToText(flds, shapeType, sr, rows))
        End Sub

        Friend Shared Function ToText(ByVal flds As Fields, ByVal shapeType As esriGeometryType, ByVal sr As String, ByVal rows As List(Of Object())) As String
            Dim sb As New System.Text.StringBuilder()
            sb.Append("#STANDIN-TABLE").Append(vbLf)
            sb.Append("#SHAPE ").Append(CInt(shapeType)).Append(vbLf)
            sb.Append("#SR ").Append(If(sr, "").Replace(vbLf, " ").Replace(vbCr, " ")).Append(vbLf)
            Dim defs As New List(Of String)
            For i As Integer = 0 To flds.FieldCount - 1
                defs.Add(Escape(flds.Field(i).Name).Replace(":", "_") & ":" & CInt(flds.Field(i).Type) & ":" & flds.Field(i).Length)
            Next
            sb.Append("#FIELDS ").Append(String.Join(vbTab, defs)).Append(vbLf)
            For Each r As Object() In rows
                Dim vals As New List(Of String)
                For i As Integer = 0 To flds.FieldCount - 1
                    Dim v As Object = StoreUtil.ToStorage(r(i), flds.Field(i).Type)
                    If v Is Nothing OrElse IsDBNull(v) Then
                        vals.Add("\N")
                    Else
                        vals.Add(Escape(Convert.ToString(v, CultureInfo.InvariantCulture)))
                    End If
                Next
                sb.Append(String.Join(vbTab, vals)).Append(vbLf)
            Next
            Return sb.ToString()
        End Function

        ''' <summary>A dBase III/IV file: header, 32-byte field descriptors up to 0x0D, fixed-length records.</summary>
        Private Sub ReadDbf(ByVal path As String)
            Dim b() As Byte = File.ReadAllBytes(path)
            Dim nrec As Integer = BitConverter.ToInt32(b, 4)
            Dim hlen As Integer = BitConverter.ToInt16(b, 8)
            Dim rlen As Integer = BitConverter.ToInt16(b, 10)
            Dim defs As New List(Of Object())
            Fields.AddField(Field.Make("OID", esriFieldType.esriFieldTypeOID))
            Dim p As Integer = 32
            Do While p + 32 <= hlen AndAlso b(p) <> &HD
                Dim name As String = System.Text.Encoding.ASCII.GetString(b, p, 11).TrimEnd(ChrW(0), " "c)
                Dim t As Char = ChrW(b(p + 11))
                Dim len As Integer = b(p + 16), dec As Integer = b(p + 17)
                Dim ft As esriFieldType = esriFieldType.esriFieldTypeString
                ' Only N and F fields become numbers here, and every other dBase type is read as
                ' text, so date (D) and logical (L) fields come back as strings, whereas ArcGIS
                ' reads a dBase D field as a date.
                If t = "N"c OrElse t = "F"c Then ft = If(dec = 0, esriFieldType.esriFieldTypeInteger, esriFieldType.esriFieldTypeDouble)
                Fields.AddField(Field.Make(name, ft, len))
                defs.Add(New Object() {len})
                p += 32
            Loop
            Setup(esriGeometryType.esriGeometryNull, "", 0)
            For r As Integer = 0 To nrec - 1
                Dim o As Integer = hlen + r * rlen
                If o + rlen > b.Length Then Exit For
                If b(o) = AscW("*"c) Then Continue For
                Dim v(Fields.FieldCount - 1) As Object
                v(0) = DBNull.Value
                Dim q As Integer = o + 1
                For j As Integer = 0 To defs.Count - 1
                    Dim len As Integer = CInt(defs(j)(0))
                    ' Values are decoded with the system's default encoding. The header's
                    ' code-page byte and any .cpg file beside the table are never consulted,
                    ' whereas ArcGIS uses them to choose the encoding.
                    Dim s As String = System.Text.Encoding.Default.GetString(b, q, len).Trim()
                    v(j + 1) = If(s = "", CObj(DBNull.Value), s)
                    q += len
                Next
                Load(v)
            Next
            ' Clearing the path makes Changed skip writing, so inserts, updates, deletes and added
            ' fields on a real dBase file stay in memory and never reach the file, whereas ArcGIS
            ' writes such edits to the .dbf.
            m_path = Nothing
        End Sub
    End Class
End Namespace
