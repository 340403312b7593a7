' Stand-in for the host's object library (ArcObjects), namespace Geodatabase: workspaces, workspace factories, names
' and dataset enumerations. It is not the host's library: a plain replacement written from the add-in's calls.
' A personal geodatabase workspace is an SQLite file (".mdb"); shapefile and raster workspaces are folders:
'   <folder>\<name>.shp   a feature class (text form, see FileStore)     <folder>\<name>.dbf  a table (same form)
'   <folder>\<name>\grid.asc  a GRID raster (ASCII grid, see Grid)        <folder>\<name>.asc  a raster file
' In the geodatabase, rasters are rows of the table GDB_Raster (Name, Data = the same ASCII grid text).
Imports System.IO
Imports ESRI.ArcGIS.esriSystem
Imports ESRI.ArcGIS.Geometry

Namespace Global.ESRI.ArcGIS.Geodatabase

    Friend Enum WorkspaceKind
        Gdb
        Shape
        Raster
    End Enum

    Public Class Workspace
        Implements IWorkspace, IFeatureWorkspace, IWorkspaceEdit, IDataset, IRasterWorkspaceEx, Global.ESRI.ArcGIS.DataSourcesRaster.IRasterWorkspace
        Friend ReadOnly PathStr As String
        Friend ReadOnly Kind As WorkspaceKind

        Friend Sub New(ByVal path As String, ByVal kind As WorkspaceKind)
            PathStr = path
            Me.Kind = kind
        End Sub

        Friend ReadOnly Property IsGdb() As Boolean
            Get
                Return Kind = WorkspaceKind.Gdb
            End Get
        End Property

        ''' <summary>
        ''' A path for System.IO and SQLite: "\" becomes "/", and each part that is not there as written is matched
        ''' without case (the add-in's paths and names take Windows' case-blind file system for granted).
        ''' </summary>
        Friend Shared Function Fs(ByVal p As String) As String
            If IO.Path.DirectorySeparatorChar <> "/"c Then Return p
            Dim path As String = p.Replace("\"c, "/"c)
            If Not path.StartsWith("/") Then Return path
            Dim cur As String = "/"
            For Each part As String In path.Split(New Char() {"/"c}, StringSplitOptions.RemoveEmptyEntries)
                Dim nxt As String = IO.Path.Combine(cur, part)
                If Not File.Exists(nxt) AndAlso Not Directory.Exists(nxt) AndAlso Directory.Exists(cur) Then
                    For Each e As String In Directory.GetFileSystemEntries(cur)
                        If String.Equals(IO.Path.GetFileName(e), part, StringComparison.OrdinalIgnoreCase) Then nxt = e : Exit For
                    Next
                End If
                cur = nxt
            Next
            If path.EndsWith("/") Then cur &= "/"
            Return cur
        End Function

        Friend Function FilePath(ByVal fileName As String) As String
            Return Fs(PathStr.TrimEnd("\"c, "/"c) & "\" & fileName)
        End Function

        Friend Shared Function NotFound(ByVal what As String) As Exception
            Return New System.Runtime.InteropServices.COMException(what & " was not found.", -2147217395)
        End Function

        Public ReadOnly Property PathName() As String Implements IWorkspace.PathName
            Get
                Return PathStr
            End Get
        End Property

        ' ---- tables and feature classes
        Private Function BaseName(ByVal name As String) As String
            Dim n As String = name
            For Each ext As String In New String() {".shp", ".dbf"}
                If n.EndsWith(ext, StringComparison.OrdinalIgnoreCase) Then n = n.Substring(0, n.Length - ext.Length)
            Next
            Return n
        End Function

        Private Function OpenDataset(ByVal name As String, ByVal featureClassOnly As Boolean) As Table
            If IsGdb Then
                Dim actual As String = Sql.ActualName(PathStr, name)
                If actual Is Nothing Then Throw NotFound("Table " & name)
                Dim st As New SqliteStore(PathStr, actual)
                If st.ShapeIndex >= 0 Then Return New FeatureClass(Me, actual, st)
                If featureClassOnly Then Throw NotFound("Feature class " & name)
                Return New Table(Me, actual, st)
            End If
            Dim b As String = BaseName(name)
            If File.Exists(FilePath(b & ".shp")) Then
                Return New FeatureClass(Me, b, New FileStore(FilePath(b & ".shp")))
            End If
            If featureClassOnly Then Throw NotFound("Shapefile " & name)
            If File.Exists(FilePath(b & ".dbf")) Then Return New Table(Me, b, New FileStore(FilePath(b & ".dbf")))
            For Each n As String In New String() {name, b & ".txt", b & ".csv"}
                If File.Exists(FilePath(n)) Then Return New Table(Me, n, TextStore(FilePath(n)))
            Next
            Throw NotFound("Table " & name)
        End Function

        ''' <summary>A comma-separated text file with a header line, read as a table.</summary>
        Private Shared Function TextStore(ByVal path As String) As MemoryStore
            Dim st As New MemoryStore()
            Dim lines() As String = File.ReadAllLines(path)
            st.Fields.AddField(Field.Make("OID", esriFieldType.esriFieldTypeOID))
            If lines.Length > 0 Then
                For Each h As String In lines(0).Split(","c)
                    st.Fields.AddField(Field.Make(h.Trim().Trim(""""c), esriFieldType.esriFieldTypeString))
                Next
            End If
            st.Setup(esriGeometryType.esriGeometryNull, "", 0)
            For i As Integer = 1 To lines.Length - 1
                If lines(i).Trim() = "" Then Continue For
                Dim v As New List(Of Object) From {DBNull.Value}
                For Each c As String In lines(i).Split(","c)
                    v.Add(c.Trim().Trim(""""c))
                Next
                st.Load(v.ToArray())
            Next
            Return st
        End Function

        Public Function OpenTable(ByVal Name As String) As ITable Implements IFeatureWorkspace.OpenTable
            Return OpenDataset(Name, False)
        End Function

        Public Function OpenFeatureClass(ByVal Name As String) As IFeatureClass Implements IFeatureWorkspace.OpenFeatureClass
            Return CType(OpenDataset(Name, True), FeatureClass)
        End Function

        Friend Function Exists(ByVal name As String) As Boolean
            If IsGdb Then Return Sql.ActualName(PathStr, name) IsNot Nothing
            Dim b As String = BaseName(name)
            Return File.Exists(FilePath(b & ".shp")) OrElse File.Exists(FilePath(b & ".dbf"))
        End Function

        ''' <summary>
        ''' CLSID, EXTCLSID and ConfigKeyword are ignored in this stub; the host uses them to pick
        ''' the object's class, its extension and its storage settings.
        ''' </summary>
        Public Function CreateTable(ByVal Name As String, ByVal Fields As IFields, ByVal CLSID As UID, ByVal EXTCLSID As UID, ByVal ConfigKeyword As String) As ITable Implements IFeatureWorkspace.CreateTable
            Return Create(Name, Fields, "")
        End Function

        ''' <summary>
        ''' CLSID, EXTCLSID, FeatureType and ConfigKeyword are ignored here, so every new feature
        ''' class is a simple one with the default class, unlike in the host.
        ''' </summary>
        Public Function CreateFeatureClass(ByVal Name As String, ByVal Fields As IFields, ByVal CLSID As UID, ByVal EXTCLSID As UID, ByVal FeatureType As esriFeatureType, ByVal ShapeFieldName As String, ByVal ConfigKeyword As String) As IFeatureClass Implements IFeatureWorkspace.CreateFeatureClass
            Return CType(Create(Name, Fields, If(ShapeFieldName, "Shape")), FeatureClass)
        End Function

        ''' <summary>Creates a table (or a feature class when the fields hold a geometry field).</summary>
        Private Function Create(ByVal name As String, ByVal flds As IFields, ByVal shapeField As String) As Table
            Dim b As String = BaseName(name)
            If Exists(b) Then Throw New System.Runtime.InteropServices.COMException("Dataset " & b & " already exists.", -2147220653)
            Dim hasShape As Boolean = False
            For i As Integer = 0 To flds.FieldCount - 1
                If flds.Field(i) IsNot Nothing AndAlso flds.Field(i).Type = esriFieldType.esriFieldTypeGeometry Then hasShape = True
            Next
            If IsGdb Then
                SqliteStore.Create(PathStr, b, flds, If(hasShape, shapeField, ""))
                Return OpenDataset(b, False)
            End If
            ' folder: object id first, then the fields
            Dim f As New Fields()
            Dim shapeType As esriGeometryType = esriGeometryType.esriGeometryNull
            Dim sr As String = ""
            For i As Integer = 0 To flds.FieldCount - 1
                Dim fl As IField = flds.Field(i)
                If fl Is Nothing OrElse fl.Type = esriFieldType.esriFieldTypeOID Then Continue For
                If fl.Type = esriFieldType.esriFieldTypeGeometry Then
                    shapeType = esriGeometryType.esriGeometryPolygon
                    If fl.GeometryDef IsNot Nothing Then
                        shapeType = fl.GeometryDef.GeometryType
                        sr = SpatialReferenceBase.ToText(fl.GeometryDef.SpatialReference)
                    End If
                End If
                f.AddField(fl)
            Next
            ' the object id of a shapefile is FID, of a dBASE table OID
            Dim n As String = If(hasShape, "FID", "OID")
            Do While f.FindField(n) >= 0
                n &= "_1"
            Loop
            f.List.Insert(0, Field.Make(n, esriFieldType.esriFieldTypeOID))
            Dim path As String = FilePath(b & If(hasShape, ".shp", ".dbf"))
            FileStore.Write(path, f, shapeType, sr, New List(Of Object()))
            Return OpenDataset(b, False)
        End Function

        Friend Sub DeleteDataset(ByVal name As String, ByVal isFeatureClass As Boolean)
            If IsGdb Then
                Using cn As Mono.Data.Sqlite.SqliteConnection = Sql.Open(PathStr)
                    Sql.EnsureMeta(cn)
                    Sql.Exec(cn, "DROP TABLE IF EXISTS " & StoreUtil.Q(name))
                    Sql.Exec(cn, "DELETE FROM GDB_GeomColumns WHERE TableName = @p0 COLLATE NOCASE", name)
                End Using
                Return
            End If
            Dim b As String = BaseName(name)
            For Each ext As String In New String() {".shp", ".shx", ".dbf", ".prj", ".sbn", ".sbx", ".cpg", ".shp.xml"}
                If File.Exists(FilePath(b & ext)) Then File.Delete(FilePath(b & ext))
            Next
        End Sub

        Friend Sub RenameDataset(ByVal oldName As String, ByVal newName As String, ByVal isFeatureClass As Boolean)
            If IsGdb Then
                Using cn As Mono.Data.Sqlite.SqliteConnection = Sql.Open(PathStr)
                    Sql.EnsureMeta(cn)
                    Sql.Exec(cn, "ALTER TABLE " & StoreUtil.Q(oldName) & " RENAME TO " & StoreUtil.Q(newName))
                    Sql.Exec(cn, "UPDATE GDB_GeomColumns SET TableName = @p0 WHERE TableName = @p1 COLLATE NOCASE", newName, oldName)
                End Using
                Return
            End If
            Dim b As String = BaseName(oldName), nb As String = BaseName(newName)
            For Each ext As String In New String() {".shp", ".shx", ".dbf", ".prj"}
                If File.Exists(FilePath(b & ext)) Then File.Move(FilePath(b & ext), FilePath(nb & ext))
            Next
        End Sub

        ' ---- rasters
        Public Function OpenRasterDataset(ByVal Name As String) As IRasterDataset Implements IRasterWorkspaceEx.OpenRasterDataset, Global.ESRI.ArcGIS.DataSourcesRaster.IRasterWorkspace.OpenRasterDataset
            Dim actual As String = RasterStore.Find(Me, Name)
            If actual Is Nothing Then Throw NotFound("Raster dataset " & Name)
            Return New RasterDataset(Me, actual)
        End Function

        ' ---- enumeration
        Friend Function DatasetList(ByVal t As esriDatasetType) As List(Of IDataset)
            Dim l As New List(Of IDataset)
            Dim wantFc As Boolean = t = esriDatasetType.esriDTAny OrElse t = esriDatasetType.esriDTFeatureClass
            Dim wantTable As Boolean = t = esriDatasetType.esriDTAny OrElse t = esriDatasetType.esriDTTable
            Dim wantRaster As Boolean = t = esriDatasetType.esriDTAny OrElse t = esriDatasetType.esriDTRasterDataset
            If IsGdb Then
                If File.Exists(Fs(PathStr)) Then
                    For Each n As String In Sql.TableNames(PathStr)
                        Dim ds As Table = OpenDataset(n, False)
                        If If(TypeOf ds Is FeatureClass, wantFc, wantTable) Then l.Add(ds)
                    Next
                End If
            ElseIf Directory.Exists(Fs(PathStr)) Then
                For Each f As String In Directory.GetFiles(Fs(PathStr))
                    Dim ext As String = IO.Path.GetExtension(f).ToLowerInvariant()
                    If (ext = ".shp" AndAlso wantFc) OrElse (ext = ".dbf" AndAlso wantTable AndAlso Not File.Exists(IO.Path.ChangeExtension(f, ".shp"))) Then
                        Try
                            l.Add(OpenDataset(IO.Path.GetFileNameWithoutExtension(f), False))
                        Catch
                        End Try
                    End If
                Next
            End If
            If wantRaster Then
                For Each n As String In RasterStore.Names(Me)
                    l.Add(New RasterDataset(Me, n))
                Next
            End If
            Return l
        End Function

        Public ReadOnly Property Datasets(ByVal DatasetType As esriDatasetType) As IEnumDataset Implements IWorkspace.Datasets
            Get
                Return New EnumDataset(DatasetList(DatasetType))
            End Get
        End Property

        Public ReadOnly Property DatasetNames(ByVal DatasetType As esriDatasetType) As IEnumDatasetName Implements IWorkspace.DatasetNames
            Get
                Dim l As New List(Of IDatasetName)
                For Each d As IDataset In DatasetList(DatasetType)
                    l.Add(CType(d.FullName, IDatasetName))
                Next
                Return New EnumDatasetName(l)
            End Get
        End Property

        ' ---- editing: every Store writes at once, so an edit session has nothing to do
        Public Sub StartEditing(ByVal withUndoRedo As Boolean) Implements IWorkspaceEdit.StartEditing
            m_Editing = True
        End Sub

        Private m_Editing As Boolean
        Public Function IsBeingEdited() As Boolean Implements IWorkspaceEdit.IsBeingEdited
            Return m_Editing
        End Function

        ''' <summary>
        ''' Empty in this stub. In the host an edit operation groups edits into one undoable step,
        ''' but here every Store has already written its row, so nothing can be undone.
        ''' </summary>
        Public Sub StartEditOperation() Implements IWorkspaceEdit.StartEditOperation
        End Sub

        Public Sub StopEditOperation() Implements IWorkspaceEdit.StopEditOperation
        End Sub

        ''' <summary>
        ''' saveEdits is ignored in this stub. In the host, False discards the session's edits, but
        ''' here those edits were written at each Store and stay.
        ''' </summary>
        Public Sub StopEditing(ByVal saveEdits As Boolean) Implements IWorkspaceEdit.StopEditing
            m_Editing = False
        End Sub

        ' ---- the workspace as a dataset
        Public ReadOnly Property Name() As String Implements IDataset.Name
            Get
                Dim p As String = PathStr.TrimEnd("\"c, "/"c)
                Return p.Substring(p.LastIndexOfAny(New Char() {"\"c, "/"c}) + 1)
            End Get
        End Property

        Public ReadOnly Property Workspace() As IWorkspace Implements IDataset.Workspace
            Get
                Return Me
            End Get
        End Property

        Public ReadOnly Property FullName() As IName Implements IDataset.FullName
            Get
                Return WorkspaceName.ForPath(PathStr, Kind)
            End Get
        End Property

        Public Function CanDelete() As Boolean Implements IDataset.CanDelete
            Return True
        End Function

        Public Sub Delete() Implements IDataset.Delete
            If IsGdb Then
                If File.Exists(Fs(PathStr)) Then File.Delete(Fs(PathStr))
            ElseIf Directory.Exists(Fs(PathStr)) Then
                Directory.Delete(Fs(PathStr), True)
            End If
        End Sub

        Public Sub Rename(ByVal Name As String) Implements IDataset.Rename
            Throw New NotSupportedException("A workspace is not renamed.")
        End Sub
    End Class

    Public Class EnumDataset
        Implements IEnumDataset
        Private ReadOnly m_list As List(Of IDataset)
        Private m_pos As Integer

        Friend Sub New(ByVal list As List(Of IDataset))
            m_list = list
        End Sub

        Public Function [Next]() As IDataset Implements IEnumDataset.Next
            If m_pos >= m_list.Count Then Return Nothing
            m_pos += 1
            Return m_list(m_pos - 1)
        End Function

        Public Sub Reset() Implements IEnumDataset.Reset
            m_pos = 0
        End Sub
    End Class

    Public Class EnumDatasetName
        Implements IEnumDatasetName
        Private ReadOnly m_list As List(Of IDatasetName)
        Private m_pos As Integer

        Friend Sub New(ByVal list As List(Of IDatasetName))
            m_list = list
        End Sub

        Public Function [Next]() As IDatasetName Implements IEnumDatasetName.Next
            If m_pos >= m_list.Count Then Return Nothing
            m_pos += 1
            Return m_list(m_pos - 1)
        End Function

        Public Sub Reset() Implements IEnumDatasetName.Reset
            m_pos = 0
        End Sub
    End Class

    ''' <summary>Names a workspace by its path and its factory's ProgID; Open opens it.</summary>
    Public Class WorkspaceName
        Implements IWorkspaceName, IName
        Private m_path As String = ""
        Private m_progId As String = ""

        Friend Shared Function ForPath(ByVal path As String, ByVal kind As WorkspaceKind) As WorkspaceName
            Dim n As New WorkspaceName()
            n.m_path = path
            n.m_progId = WorkspaceFactoryBase.ProgIdOf(kind)
            Return n
        End Function

        Public Property PathName() As String Implements IWorkspaceName.PathName
            Get
                Return m_path
            End Get
            Set(ByVal value As String)
                m_path = value
            End Set
        End Property

        Public Property WorkspaceFactoryProgID() As String Implements IWorkspaceName.WorkspaceFactoryProgID
            Get
                Return m_progId
            End Get
            Set(ByVal value As String)
                m_progId = value
            End Set
        End Property

        Friend Function Kind() As WorkspaceKind
            Dim p As String = If(m_progId, "").ToLowerInvariant()
            If p.Contains("access") Then Return WorkspaceKind.Gdb
            If p.Contains("raster") Then Return WorkspaceKind.Raster
            If p.Contains("shapefile") Then Return WorkspaceKind.Shape
            If m_path.EndsWith(".mdb", StringComparison.OrdinalIgnoreCase) Then Return WorkspaceKind.Gdb
            Return WorkspaceKind.Shape
        End Function

        Public Function Open() As Object Implements IName.Open
            Return WorkspaceFactoryBase.OpenPath(m_path, Kind())
        End Function
    End Class

    ''' <summary>Names a table, feature class or raster dataset of a workspace; Open opens it.</summary>
    Public Class DatasetName
        Implements IDatasetName, IFeatureClassName, IName
        Private m_name As String = ""
        Private m_ws As IWorkspaceName
        Friend DatasetKind As esriDatasetType = esriDatasetType.esriDTTable
        Private m_featureType As esriFeatureType = esriFeatureType.esriFTSimple
        Private m_shapeField As String = "Shape"
        Private m_shapeType As esriGeometryType = esriGeometryType.esriGeometryPolygon

        Friend Shared Function ForDataset(ByVal ds As IDataset) As DatasetName
            Dim n As New DatasetName()
            n.m_name = ds.Name
            If TypeOf ds Is FeatureClass Then
                n.DatasetKind = esriDatasetType.esriDTFeatureClass
                n.m_shapeType = CType(ds, FeatureClass).ShapeType
            ElseIf TypeOf ds Is IRasterDataset Then
                n.DatasetKind = esriDatasetType.esriDTRasterDataset
            End If
            If ds.Workspace IsNot Nothing Then n.m_ws = CType(ds.Workspace, IDataset).FullName
            Return n
        End Function

        Public Property Name() As String Implements IDatasetName.Name
            Get
                Return m_name
            End Get
            Set(ByVal value As String)
                m_name = value
            End Set
        End Property

        Public Property WorkspaceName() As IWorkspaceName Implements IDatasetName.WorkspaceName
            Get
                Return m_ws
            End Get
            Set(ByVal value As IWorkspaceName)
                m_ws = value
            End Set
        End Property

        ''' <summary>The catalog's category of the dataset ("Shapefile", "dBASE Table", "Personal Geodatabase Table"...).</summary>
        Public ReadOnly Property Category() As String Implements IDatasetName.Category
            Get
                Dim gdb As Boolean = m_ws IsNot Nothing AndAlso CType(m_ws, WorkspaceName).Kind() = WorkspaceKind.Gdb
                Select Case DatasetKind
                    Case esriDatasetType.esriDTFeatureClass : Return If(gdb, "Personal Geodatabase Feature Class", "Shapefile")
                    Case esriDatasetType.esriDTRasterDataset : Return If(gdb, "Personal Geodatabase Raster Dataset", "Raster Dataset")
                    Case Else : Return If(gdb, "Personal Geodatabase Table", "dBASE Table")
                End Select
            End Get
        End Property

        Public Property FeatureType() As esriFeatureType Implements IFeatureClassName.FeatureType
            Get
                Return m_featureType
            End Get
            Set(ByVal value As esriFeatureType)
                m_featureType = value
            End Set
        End Property

        Public Property ShapeFieldName() As String Implements IFeatureClassName.ShapeFieldName
            Get
                Return m_shapeField
            End Get
            Set(ByVal value As String)
                m_shapeField = value
            End Set
        End Property

        Public Property ShapeType() As esriGeometryType Implements IFeatureClassName.ShapeType
            Get
                Return m_shapeType
            End Get
            Set(ByVal value As esriGeometryType)
                m_shapeType = value
            End Set
        End Property

        Public Function Open() As Object Implements IName.Open
            Dim ws As Workspace = CType(CType(m_ws, IName).Open(), Workspace)
            Select Case DatasetKind
                Case esriDatasetType.esriDTRasterDataset : Return ws.OpenRasterDataset(m_name)
                Case esriDatasetType.esriDTFeatureClass : Return ws.OpenFeatureClass(m_name)
                Case Else : Return ws.OpenTable(m_name)
            End Select
        End Function
    End Class

    Public Class FeatureClassName
        Inherits DatasetName
        Public Sub New()
            DatasetKind = esriDatasetType.esriDTFeatureClass
        End Sub
    End Class

    ''' <summary>What the three workspace factories share: open and create by path, connection properties.</summary>
    Public MustInherit Class WorkspaceFactoryBase
        Implements IWorkspaceFactory
        Friend MustOverride Function Kind() As WorkspaceKind

        Friend Shared Function ProgIdOf(ByVal k As WorkspaceKind) As String
            Select Case k
                Case WorkspaceKind.Gdb : Return "esriDataSourcesGDB.AccessWorkspaceFactory"
                Case WorkspaceKind.Raster : Return "esriDataSourcesRaster.RasterWorkspaceFactory"
                Case Else : Return "esriDataSourcesFile.ShapefileWorkspaceFactory"
            End Select
        End Function

        Friend Shared Function OpenPath(ByVal path As String, ByVal k As WorkspaceKind) As Workspace
            If path Is Nothing OrElse path.Trim() = "" Then Throw Workspace.NotFound("Workspace """"")
            If path.TrimEnd("\"c, "/"c).EndsWith(".mdb", StringComparison.OrdinalIgnoreCase) Then k = WorkspaceKind.Gdb : path = path.TrimEnd("\"c, "/"c)
            If k = WorkspaceKind.Gdb Then
                If Not File.Exists(Workspace.Fs(path)) Then Throw Workspace.NotFound("Personal geodatabase " & path)
            ElseIf Not Directory.Exists(Workspace.Fs(path)) Then
                Throw Workspace.NotFound("Folder " & path)
            End If
            Return New Workspace(path, k)
        End Function

        Public Function OpenFromFile(ByVal fileName As String, ByVal hWnd As Integer) As IWorkspace Implements IWorkspaceFactory.OpenFromFile
            Return OpenPath(fileName, Kind())
        End Function

        Public Function ReadConnectionPropertiesFromFile(ByVal fileName As String) As IPropertySet Implements IWorkspaceFactory.ReadConnectionPropertiesFromFile
            Dim ps As New PropertySet()
            ps.SetProperty("DATABASE", fileName)
            Return ps
        End Function

        Public Function Open(ByVal ConnectionProperties As IPropertySet, ByVal hWnd As Integer) As IWorkspace Implements IWorkspaceFactory.Open
            Return OpenPath(CStr(ConnectionProperties.GetProperty("DATABASE")), Kind())
        End Function

        ''' <summary>Makes an empty geodatabase file (name + ".mdb") or a folder.</summary>
        Public Function Create(ByVal parentDirectory As String, ByVal Name As String, ByVal ConnectionProperties As IPropertySet, ByVal hWnd As Integer) As IWorkspaceName Implements IWorkspaceFactory.Create
            Dim p As String = parentDirectory.TrimEnd("\"c, "/"c) & "\" & Name
            If Kind() = WorkspaceKind.Gdb Then
                If Not p.EndsWith(".mdb", StringComparison.OrdinalIgnoreCase) Then p &= ".mdb"
                Using cn As Mono.Data.Sqlite.SqliteConnection = Sql.Open(p)
                    Sql.EnsureMeta(cn)
                End Using
            Else
                Directory.CreateDirectory(Workspace.Fs(p))
            End If
            Return WorkspaceName.ForPath(p, Kind())
        End Function
    End Class
End Namespace

Namespace Global.ESRI.ArcGIS.DataSourcesGDB
    ''' <summary>Personal geodatabases (.mdb files, SQLite here).</summary>
    Public Class AccessWorkspaceFactory
        Inherits Global.ESRI.ArcGIS.Geodatabase.WorkspaceFactoryBase
        Friend Overrides Function Kind() As Global.ESRI.ArcGIS.Geodatabase.WorkspaceKind
            Return Global.ESRI.ArcGIS.Geodatabase.WorkspaceKind.Gdb
        End Function
    End Class

    Public Class AccessWorkspaceFactoryClass
        Inherits AccessWorkspaceFactory
    End Class
End Namespace

Namespace Global.ESRI.ArcGIS.DataSourcesFile
    ''' <summary>Folders of shapefiles and tables.</summary>
    Public Class ShapefileWorkspaceFactory
        Inherits Global.ESRI.ArcGIS.Geodatabase.WorkspaceFactoryBase
        Friend Overrides Function Kind() As Global.ESRI.ArcGIS.Geodatabase.WorkspaceKind
            Return Global.ESRI.ArcGIS.Geodatabase.WorkspaceKind.Shape
        End Function
    End Class

    Public Class ShapefileWorkspaceFactoryClass
        Inherits ShapefileWorkspaceFactory
    End Class
End Namespace

Namespace Global.ESRI.ArcGIS.DataSourcesRaster
    ''' <summary>Folders of GRID rasters.</summary>
    Public Class RasterWorkspaceFactory
        Inherits Global.ESRI.ArcGIS.Geodatabase.WorkspaceFactoryBase
        Friend Overrides Function Kind() As Global.ESRI.ArcGIS.Geodatabase.WorkspaceKind
            Return Global.ESRI.ArcGIS.Geodatabase.WorkspaceKind.Raster
        End Function
    End Class
End Namespace
