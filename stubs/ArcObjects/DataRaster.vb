' Stand-in for the host's object library (ArcObjects), namespaces Geodatabase and DataSourcesRaster: raster datasets,
' rasters, bands, statistics and value attribute tables. It is not the host's library: a plain replacement written
' from the add-in's calls.
' A raster is a grid of cells (one band) with extent, cell size and NoData, stored as an ASCII grid text:
'   ncols 4 / nrows 3 / xllcorner 0 / yllcorner 0 / cellsize 30 / NODATA_value -9999   (one "key value" per line)
'   optional: "inttype 1" (integer raster), "projection <spatial reference text>"
'   then nrows lines of ncols values, top row first.
' A GRID of a folder workspace is the folder <workspace>\<name> holding grid.asc; a file <workspace>\<name>.asc (or any
' file given by name) is read too. In a personal geodatabase a raster is the row (Name, Data) of table GDB_Raster.
' The value attribute table of an integer raster (Rowid, VALUE, COUNT) is made from the cells; a table with more fields
' (e.g. of a combination of rasters) is kept after the cells in the table text form of FileStore.
Imports System.Globalization
Imports System.IO
Imports ESRI.ArcGIS.Geometry
Imports ESRI.ArcGIS.DataSourcesRaster
Imports ESRI.ArcGIS.Geodatabase

Namespace Global.ESRI.ArcGIS.Geodatabase

    ''' <summary>The cells of a raster. NoData cells hold NaN; row 0 is the top row.</summary>
    Friend Class Grid
        Friend NCols As Integer, NRows As Integer
        Friend XMin As Double, YMin As Double, Cell As Double = 1
        Friend NoData As Double = -9999
        Friend V() As Double
        Friend IsInt As Boolean
        Friend Sr As String = ""
        Friend IsConst As Boolean
        Friend Vat As Table

        Friend ReadOnly Property XMax() As Double
            Get
                Return XMin + NCols * Cell
            End Get
        End Property

        Friend ReadOnly Property YMax() As Double
            Get
                Return YMin + NRows * Cell
            End Get
        End Property

        Friend Function CX(ByVal c As Integer) As Double
            Return XMin + (c + 0.5) * Cell
        End Function

        Friend Function CY(ByVal r As Integer) As Double
            Return YMax - (r + 0.5) * Cell
        End Function

        Friend Function Item(ByVal r As Integer, ByVal c As Integer) As Double
            If r < 0 OrElse c < 0 OrElse r >= NRows OrElse c >= NCols Then Return Double.NaN
            Return V(r * NCols + c)
        End Function

        ''' <summary>The cell value at a map point (NaN outside or NoData); a constant raster has its value everywhere.</summary>
        Friend Function At(ByVal x As Double, ByVal y As Double) As Double
            If IsConst Then Return V(0)
            Dim c As Integer = CInt(Math.Floor((x - XMin) / Cell)), r As Integer = CInt(Math.Floor((YMax - y) / Cell))
            Return Item(r, c)
        End Function

        ''' <summary>A grid of the same size and place, all NoData.</summary>
        Friend Function Blank(ByVal isInt As Boolean) As Grid
            Dim g As New Grid()
            g.NCols = NCols : g.NRows = NRows : g.XMin = XMin : g.YMin = YMin : g.Cell = Cell : g.Sr = Sr
            g.IsInt = isInt
            ReDim g.V(NCols * NRows - 1)
            For i As Integer = 0 To g.V.Length - 1
                g.V(i) = Double.NaN
            Next
            Return g
        End Function

        Friend Shared Function Constant(ByVal value As Double, ByVal isInt As Boolean) As Grid
            Dim g As New Grid()
            g.NCols = 1 : g.NRows = 1 : g.IsConst = True : g.IsInt = isInt
            g.V = New Double() {value}
            Return g
        End Function

        Friend Shared Function Parse(ByVal text As String) As Grid
            Dim g As New Grid()
            Dim lines() As String = text.Replace(vbCr, "").Split(ControlChars.Lf)
            Dim k As Integer = 0
            Dim centre As Boolean = False
            Do While k < lines.Length
                Dim l As String = lines(k).Trim()
                If l = "" Then k += 1 : Continue Do
                If Not Char.IsLetter(l(0)) Then Exit Do
                Dim sp As Integer = l.IndexOfAny(New Char() {" "c, ControlChars.Tab})
                Dim key As String = If(sp < 0, l, l.Substring(0, sp)).ToLowerInvariant()
                Dim val As String = If(sp < 0, "", l.Substring(sp + 1).Trim())
                Select Case key
                    Case "ncols" : g.NCols = CInt(val)
                    Case "nrows" : g.NRows = CInt(val)
                    Case "xllcorner" : g.XMin = Num(val)
                    Case "yllcorner" : g.YMin = Num(val)
                    Case "xllcenter" : g.XMin = Num(val) : centre = True
                    Case "yllcenter" : g.YMin = Num(val) : centre = True
                    Case "cellsize" : g.Cell = Num(val)
                    Case "nodata_value" : g.NoData = Num(val)
                    Case "inttype" : g.IsInt = val <> "0"
                    Case "projection" : g.Sr = val
                End Select
                k += 1
            Loop
            If centre Then g.XMin -= g.Cell / 2 : g.YMin -= g.Cell / 2
            ReDim g.V(g.NCols * g.NRows - 1)
            Dim n As Integer = 0
            Dim allInt As Boolean = True
            Do While k < lines.Length AndAlso n < g.V.Length
                For Each t As String In lines(k).Split(New Char() {" "c, ControlChars.Tab, ","c}, StringSplitOptions.RemoveEmptyEntries)
                    If n >= g.V.Length Then Exit For
                    Dim d As Double = Num(t)
                    If d = g.NoData Then
                        g.V(n) = Double.NaN
                    Else
                        g.V(n) = d
                        If d <> Math.Floor(d) OrElse t.Contains(".") Then allInt = False
                    End If
                    n += 1
                Next
                k += 1
            Loop
            For i As Integer = n To g.V.Length - 1
                g.V(i) = Double.NaN
            Next
            ' an attribute table with more than VALUE and COUNT follows the cells (see ToText)
            Do While k < lines.Length
                If lines(k).StartsWith("#STANDIN-TABLE") Then g.Vat = New Table(Nothing, "VAT", FileStore.FromLines(lines, k)) : Exit Do
                k += 1
            Loop
            If Not text.ToLowerInvariant().Contains("inttype") Then g.IsInt = allInt
            Return g
        End Function

        Private Shared Function Num(ByVal s As String) As Double
            Return Double.Parse(s, NumberStyles.Float, CultureInfo.InvariantCulture)
        End Function

        Friend Function ToText() As String
            Dim sb As New System.Text.StringBuilder()
            Dim ic As CultureInfo = CultureInfo.InvariantCulture
            sb.Append("ncols ").Append(NCols).Append(vbLf)
            sb.Append("nrows ").Append(NRows).Append(vbLf)
            sb.Append("xllcorner ").Append(XMin.ToString("R", ic)).Append(vbLf)
            sb.Append("yllcorner ").Append(YMin.ToString("R", ic)).Append(vbLf)
            sb.Append("cellsize ").Append(Cell.ToString("R", ic)).Append(vbLf)
            sb.Append("NODATA_value ").Append(NoData.ToString("R", ic)).Append(vbLf)
            sb.Append("inttype ").Append(If(IsInt, "1", "0")).Append(vbLf)
            If Sr <> "" Then sb.Append("projection ").Append(Sr.Replace(vbLf, " ").Replace(vbCr, " ")).Append(vbLf)
            For r As Integer = 0 To NRows - 1
                For c As Integer = 0 To NCols - 1
                    If c > 0 Then sb.Append(" "c)
                    Dim d As Double = V(r * NCols + c)
                    If Double.IsNaN(d) Then
                        sb.Append(NoData.ToString("R", ic))
                    ElseIf IsInt Then
                        sb.Append(Math.Round(d).ToString("R", ic))
                    Else
                        sb.Append(d.ToString("R", ic))
                    End If
                Next
                sb.Append(vbLf)
            Next
            If Vat IsNot Nothing AndAlso Vat.Store.Fields.FieldCount > 3 AndAlso TypeOf Vat.Store Is MemoryStore Then
                sb.Append(FileStore.ToText(Vat.Store.Fields, esriGeometryType.esriGeometryNull, "", CType(Vat.Store, MemoryStore).Rows))
            End If
            Return sb.ToString()
        End Function

        ''' <summary>Cells that hold data.</summary>
        Friend Function Values() As List(Of Double)
            Dim l As New List(Of Double)
            For Each d As Double In V
                If Not Double.IsNaN(d) Then l.Add(d)
            Next
            Return l
        End Function

        ''' <summary>The value attribute table: one row per distinct value (Rowid, VALUE, COUNT); Nothing for a float raster.</summary>
        Friend Function AttributeTable(ByVal name As String) As Table
            If Not IsInt Then Return Nothing
            If Vat IsNot Nothing Then Return Vat
            Dim counts As New SortedDictionary(Of Integer, Integer)
            For Each d As Double In V
                If Double.IsNaN(d) Then Continue For
                Dim k As Integer = CInt(Math.Round(d))
                Dim n As Integer = 0
                counts.TryGetValue(k, n)
                counts(k) = n + 1
            Next
            Dim st As New MemoryStore()
            st.Fields.AddField(Field.Make("Rowid", esriFieldType.esriFieldTypeOID))
            st.Fields.AddField(Field.Make("VALUE", esriFieldType.esriFieldTypeInteger))
            st.Fields.AddField(Field.Make("COUNT", esriFieldType.esriFieldTypeInteger))
            st.Setup(esriGeometryType.esriGeometryNull, "", 0)
            For Each kv As KeyValuePair(Of Integer, Integer) In counts
                st.Load(New Object() {DBNull.Value, kv.Key, kv.Value})
            Next
            Vat = New Table(Nothing, name, st)
            Return Vat
        End Function
    End Class

    ''' <summary>Where the rasters of a workspace are kept (see the file header).</summary>
    Friend Module RasterStore
        Private Function FolderFile(ByVal ws As Workspace, ByVal name As String) As String
            Dim d As String = ws.FilePath(name)
            If Directory.Exists(d) AndAlso File.Exists(d & "/grid.asc") Then Return d & "/grid.asc"
            If Directory.Exists(d) AndAlso File.Exists(d & "\grid.asc") Then Return d & "\grid.asc"
            If File.Exists(d) Then Return d
            If File.Exists(d & ".asc") Then Return d & ".asc"
            Return Nothing
        End Function

        ''' <summary>The raster's name as stored; Nothing when the workspace has none of that name.</summary>
        Friend Function Find(ByVal ws As Workspace, ByVal name As String) As String
            If ws.IsGdb Then
                Dim o As Object
                Using cn As Mono.Data.Sqlite.SqliteConnection = Sql.Open(ws.PathStr)
                    Sql.EnsureMeta(cn)
                    Using cmd As Mono.Data.Sqlite.SqliteCommand = Sql.Command(cn, "SELECT Name FROM GDB_Raster WHERE Name = @p0 COLLATE NOCASE", New Object() {name})
                        o = cmd.ExecuteScalar()
                    End Using
                End Using
                If o Is Nothing OrElse IsDBNull(o) Then Return Nothing
                Return CStr(o)
            End If
            If FolderFile(ws, name) Is Nothing Then Return Nothing
            Return name
        End Function

        Friend Function Names(ByVal ws As Workspace) As List(Of String)
            Dim l As New List(Of String)
            If ws.IsGdb Then
                If Not File.Exists(Workspace.Fs(ws.PathStr)) Then Return l
                Using cn As Mono.Data.Sqlite.SqliteConnection = Sql.Open(ws.PathStr)
                    Sql.EnsureMeta(cn)
                    Using cmd As New Mono.Data.Sqlite.SqliteCommand("SELECT Name FROM GDB_Raster ORDER BY Name", cn)
                        Using rd As Mono.Data.Sqlite.SqliteDataReader = cmd.ExecuteReader()
                            While rd.Read()
                                l.Add(rd.GetString(0))
                            End While
                        End Using
                    End Using
                End Using
                Return l
            End If
            Dim root As String = Workspace.Fs(ws.PathStr)
            If Not Directory.Exists(root) Then Return l
            For Each d As String In Directory.GetDirectories(root)
                If File.Exists(Path.Combine(d, "grid.asc")) Then l.Add(Path.GetFileName(d))
            Next
            For Each f As String In Directory.GetFiles(root, "*.asc")
                l.Add(Path.GetFileName(f))
            Next
            Return l
        End Function

        Friend Function Read(ByVal ws As Workspace, ByVal name As String) As Grid
            If ws.IsGdb Then
                Dim o As Object = Sql.Scalar(ws.PathStr, "SELECT Data FROM GDB_Raster WHERE Name = @p0 COLLATE NOCASE", name)
                If o Is Nothing OrElse IsDBNull(o) Then Throw Workspace.NotFound("Raster dataset " & name)
                Return Grid.Parse(CStr(o))
            End If
            Dim f As String = FolderFile(ws, name)
            If f Is Nothing Then Throw Workspace.NotFound("Raster dataset " & name)
            Return Grid.Parse(File.ReadAllText(f))
        End Function

        Friend Sub Write(ByVal ws As Workspace, ByVal name As String, ByVal g As Grid)
            If ws.IsGdb Then
                Using cn As Mono.Data.Sqlite.SqliteConnection = Sql.Open(ws.PathStr)
                    Sql.EnsureMeta(cn)
                    Sql.Exec(cn, "DELETE FROM GDB_Raster WHERE Name = @p0 COLLATE NOCASE", name)
                    Sql.Exec(cn, "INSERT INTO GDB_Raster (Name, Data) VALUES (@p0, @p1)", name, g.ToText())
                End Using
                Return
            End If
            Dim d As String = ws.FilePath(name)
            If name.EndsWith(".asc", StringComparison.OrdinalIgnoreCase) Then
                File.WriteAllText(d, g.ToText())
                Return
            End If
            Directory.CreateDirectory(d)
            File.WriteAllText(Path.Combine(d, "grid.asc"), g.ToText())
        End Sub

        Friend Sub Delete(ByVal ws As Workspace, ByVal name As String)
            If ws.IsGdb Then
                Using cn As Mono.Data.Sqlite.SqliteConnection = Sql.Open(ws.PathStr)
                    Sql.EnsureMeta(cn)
                    Sql.Exec(cn, "DELETE FROM GDB_Raster WHERE Name = @p0 COLLATE NOCASE", name)
                End Using
                Return
            End If
            Dim d As String = ws.FilePath(name)
            If Directory.Exists(d) Then
                Directory.Delete(d, True)
            ElseIf File.Exists(d) Then
                File.Delete(d)
            ElseIf File.Exists(d & ".asc") Then
                File.Delete(d & ".asc")
            End If
        End Sub

        Friend Sub Rename(ByVal ws As Workspace, ByVal name As String, ByVal newName As String)
            If ws.IsGdb Then
                Sql.Exec(ws.PathStr, "UPDATE GDB_Raster SET Name = @p0 WHERE Name = @p1 COLLATE NOCASE", newName, name)
                Return
            End If
            Dim d As String = ws.FilePath(name)
            If Directory.Exists(d) Then
                Directory.Move(d, ws.FilePath(newName))
            ElseIf File.Exists(d) Then
                File.Move(d, ws.FilePath(newName))
            End If
        End Sub

        Friend Function Envelope(ByVal g As Grid) As IEnvelope
            Dim e As New Envelope()
            If Not g.IsConst Then e.PutCoords(g.XMin, g.YMin, g.XMax, g.YMax)
            e.SpatialReference = SpatialReferenceBase.FromText(g.Sr)
            Return e
        End Function
    End Module

    ''' <summary>A raster dataset of a workspace (or of memory when Ws is Nothing).</summary>
    Public Class RasterDataset
        Implements IRasterDataset, IDataset, IGeoDataset, ISaveAs, IRasterBandCollection
        Friend Ws As Workspace
        Friend DsName As String
        Private m_grid As Grid

        Friend Sub New(ByVal ws As Workspace, ByVal name As String)
            Me.Ws = ws
            DsName = name
        End Sub

        Friend Sub New(ByVal g As Grid)
            m_grid = g
            DsName = "temp"
        End Sub

        Friend Function Grid() As Grid
            If m_grid Is Nothing Then m_grid = RasterStore.Read(Ws, DsName)
            Return m_grid
        End Function

        Public Function CreateDefaultRaster() As IRaster Implements IRasterDataset.CreateDefaultRaster
            Return New Raster(Grid(), Me)
        End Function

        Public ReadOnly Property Name() As String Implements IDataset.Name
            Get
                Return DsName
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
            If Ws IsNot Nothing Then RasterStore.Delete(Ws, DsName)
        End Sub

        Public Sub Rename(ByVal Name As String) Implements IDataset.Rename
            If Ws IsNot Nothing Then RasterStore.Rename(Ws, DsName, Name)
            DsName = Name
        End Sub

        Public ReadOnly Property Extent() As IEnvelope Implements IGeoDataset.Extent
            Get
                Return RasterStore.Envelope(Grid())
            End Get
        End Property

        Public ReadOnly Property SpatialReference() As ISpatialReference Implements IGeoDataset.SpatialReference
            Get
                Return SpatialReferenceBase.FromText(Grid().Sr)
            End Get
        End Property

        ''' <summary>Writes the cells under the name into the workspace (GRID folder or geodatabase; the format follows the workspace).</summary>
        Public Function SaveAs(ByVal Name As String, ByVal Workspace As IWorkspace, ByVal Format As String) As IDataset Implements ISaveAs.SaveAs, IRasterBandCollection.SaveAs
            ' Format is ignored: the cells are always written as the ASCII grid text of this stub,
            ' a GRID folder or a GDB_Raster row, whereas ArcObjects writes the raster in the
            ' format named (for example GRID, TIFF or IMAGINE Image).
            Return Raster.SaveGrid(Grid(), Name, Workspace)
        End Function

        Public ReadOnly Property Count() As Integer Implements IRasterBandCollection.Count
            Get
                Return 1
            End Get
        End Property

        ''' <summary>
        ''' Index is ignored and Count is fixed at 1, so every call returns a band over the one
        ''' grid; in ArcObjects a multiband raster dataset has one band per index.
        ''' </summary>
        Public Function Item(ByVal Index As Integer) As IRasterBand Implements IRasterBandCollection.Item
            Return New RasterBand(Grid(), Me)
        End Function

        Public Sub AppendBands(ByVal Bands As IRasterBandCollection) Implements IRasterBandCollection.AppendBands
            Throw New NotSupportedException("Bands are appended to a raster, not to a raster dataset.")
        End Sub
    End Class

End Namespace

Namespace Global.ESRI.ArcGIS.DataSourcesRaster
    ''' <summary>A raster: one or more bands of cells (New Raster starts empty for AppendBands).</summary>
    Public Class Raster
        Implements IRaster, IGeoDataset, IRasterProps, IRasterBandCollection
        Friend ReadOnly Bands As New List(Of Grid)
        Friend Source As RasterDataset
        Private m_resample As rstResamplingTypes

        Public Sub New()
        End Sub

        Friend Sub New(ByVal g As Grid, ByVal src As RasterDataset)
            Bands.Add(g)
            Source = src
        End Sub

        Friend Function Grid() As Grid
            If Bands.Count = 0 Then Throw New InvalidOperationException("The raster has no band.")
            Return Bands(0)
        End Function

        Friend Shared Function SaveGrid(ByVal g As Grid, ByVal name As String, ByVal ws As IWorkspace) As IDataset
            Dim w As Workspace = CType(ws, Workspace)
            RasterStore.Write(w, name, g)
            Return New RasterDataset(w, RasterStore.Find(w, name))
        End Function

        ''' <summary>
        ''' The method is only stored: neither SaveAs nor Merge here reads it, so no output is
        ''' resampled by it, whereas in ArcObjects it chooses how cells are resampled when the
        ''' raster is resampled.
        ''' </summary>
        Public Property ResampleMethod() As rstResamplingTypes Implements IRaster.ResampleMethod
            Get
                Return m_resample
            End Get
            Set(ByVal value As rstResamplingTypes)
                m_resample = value
            End Set
        End Property

        Public ReadOnly Property Extent() As IEnvelope Implements IGeoDataset.Extent, IRasterProps.Extent
            Get
                Return RasterStore.Envelope(Grid())
            End Get
        End Property

        Public ReadOnly Property SpatialReference() As ISpatialReference Implements IGeoDataset.SpatialReference, IRasterProps.SpatialReference
            Get
                Return SpatialReferenceBase.FromText(Grid().Sr)
            End Get
        End Property

        Public ReadOnly Property Height() As Integer Implements IRasterProps.Height
            Get
                Return Grid().NRows
            End Get
        End Property

        Public ReadOnly Property Width() As Integer Implements IRasterProps.Width
            Get
                Return Grid().NCols
            End Get
        End Property

        Public ReadOnly Property IsInteger() As Boolean Implements IRasterProps.IsInteger
            Get
                Return Grid().IsInt
            End Get
        End Property

        Public Function MeanCellSize() As IPnt Implements IRasterProps.MeanCellSize
            Return New Pnt(Grid().Cell, Grid().Cell)
        End Function

        Public ReadOnly Property Count() As Integer Implements IRasterBandCollection.Count
            Get
                Return Bands.Count
            End Get
        End Property

        Public Function Item(ByVal Index As Integer) As IRasterBand Implements IRasterBandCollection.Item
            Return New RasterBand(Bands(Index), If(Index = 0, Source, Nothing))
        End Function

        ''' <summary>Adds the bands of a raster or raster dataset.</summary>
        Public Sub AppendBands(ByVal Bands As IRasterBandCollection) Implements IRasterBandCollection.AppendBands
            If TypeOf Bands Is Raster Then
                Me.Bands.AddRange(CType(Bands, Raster).Bands)
            Else
                Me.Bands.Add(CType(Bands, RasterDataset).Grid())
            End If
        End Sub

        ''' <summary>
        ''' Only the first band is written, and Format is ignored, so a raster built with
        ''' AppendBands loses its other bands; ArcObjects saves every band of the collection in the
        ''' requested format.
        ''' </summary>
        Public Function SaveAs(ByVal Name As String, ByVal Workspace As IWorkspace, ByVal Format As String) As IDataset Implements IRasterBandCollection.SaveAs
            Return SaveGrid(Grid(), Name, Workspace)
        End Function
    End Class

End Namespace

Namespace Global.ESRI.ArcGIS.Geodatabase
    Public Class Pnt
        Implements IPnt
        Private m_x As Double, m_y As Double

        Public Sub New()
        End Sub

        Friend Sub New(ByVal x As Double, ByVal y As Double)
            m_x = x : m_y = y
        End Sub

        Public Property X() As Double Implements IPnt.X
            Get
                Return m_x
            End Get
            Set(ByVal value As Double)
                m_x = value
            End Set
        End Property

        Public Property Y() As Double Implements IPnt.Y
            Get
                Return m_y
            End Get
            Set(ByVal value As Double)
                m_y = value
            End Set
        End Property
    End Class

    ''' <summary>A band of a raster: its attribute table, statistics and properties.</summary>
    Public Class RasterBand
        Implements IRasterBand, IRasterProps
        Private ReadOnly m_grid As Grid
        Private ReadOnly m_ds As RasterDataset

        Friend Sub New(ByVal g As Grid, ByVal ds As RasterDataset)
            m_grid = g
            m_ds = ds
        End Sub

        Public ReadOnly Property AttributeTable() As ITable Implements IRasterBand.AttributeTable
            Get
                Return m_grid.AttributeTable(If(m_ds Is Nothing, "VAT", m_ds.DsName))
            End Get
        End Property

        Public Sub HasTable(ByRef HasTable As Boolean) Implements IRasterBand.HasTable
            HasTable = m_grid.IsInt
        End Sub

        Public ReadOnly Property Statistics() As IRasterStatistics Implements IRasterBand.Statistics
            Get
                Return New RasterStatistics(m_grid.Values())
            End Get
        End Property

        Public ReadOnly Property RasterDataset() As IRasterDataset Implements IRasterBand.RasterDataset
            Get
                If m_ds IsNot Nothing Then Return m_ds
                Return New RasterDataset(m_grid)
            End Get
        End Property

        Public ReadOnly Property Extent() As IEnvelope Implements IRasterProps.Extent
            Get
                Return RasterStore.Envelope(m_grid)
            End Get
        End Property

        Public ReadOnly Property Height() As Integer Implements IRasterProps.Height
            Get
                Return m_grid.NRows
            End Get
        End Property

        Public ReadOnly Property Width() As Integer Implements IRasterProps.Width
            Get
                Return m_grid.NCols
            End Get
        End Property

        Public ReadOnly Property IsInteger() As Boolean Implements IRasterProps.IsInteger
            Get
                Return m_grid.IsInt
            End Get
        End Property

        Public Function MeanCellSize() As IPnt Implements IRasterProps.MeanCellSize
            Return New Pnt(m_grid.Cell, m_grid.Cell)
        End Function

        Public ReadOnly Property SpatialReference() As ISpatialReference Implements IRasterProps.SpatialReference
            Get
                Return SpatialReferenceBase.FromText(m_grid.Sr)
            End Get
        End Property

    End Class

    Public Class RasterStatistics
        Implements IRasterStatistics
        Private ReadOnly m_v As List(Of Double)

        Friend Sub New(ByVal values As List(Of Double))
            m_v = values
            m_v.Sort()
        End Sub

        Public ReadOnly Property Minimum() As Double Implements IRasterStatistics.Minimum
            Get
                Return If(m_v.Count = 0, 0, m_v(0))
            End Get
        End Property

        Public ReadOnly Property Maximum() As Double Implements IRasterStatistics.Maximum
            Get
                Return If(m_v.Count = 0, 0, m_v(m_v.Count - 1))
            End Get
        End Property

        Public ReadOnly Property Mean() As Double Implements IRasterStatistics.Mean
            Get
                Return If(m_v.Count = 0, 0, m_v.Average())
            End Get
        End Property

        Public ReadOnly Property Median() As Double Implements IRasterStatistics.Median
            Get
                If m_v.Count = 0 Then Return 0
                Return m_v(m_v.Count \ 2)
            End Get
        End Property

    End Class
End Namespace

Namespace Global.ESRI.ArcGIS.DataSourcesRaster
    ''' <summary>Merges (mosaics) bands into one grid of the given cell size: the first band with data at a cell wins.</summary>
    Public Class RasterGeometryProc
        Implements IRasterGeometryProc

        ''' <summary>
        ''' Format is ignored and the output is the ASCII grid text of this stub, whereas ArcObjects
        ''' writes the merged raster in the named format.
        ''' </summary>
        Public Function Merge(ByVal outName As String, ByVal outWorkspace As Global.ESRI.ArcGIS.Geodatabase.IWorkspace, ByVal Format As String, ByVal cellSize As Double, ByVal SpatialReference As Global.ESRI.ArcGIS.Geometry.ISpatialReference, ByVal Raster As Object) As Global.ESRI.ArcGIS.Geodatabase.IRasterDataset Implements IRasterGeometryProc.Merge
            Dim src As Raster = CType(Raster, Raster)
            Dim g As Global.ESRI.ArcGIS.Geodatabase.Grid = Global.ESRI.ArcGIS.Geodatabase.RasterOps.Mosaic(src.Bands, cellSize)
            If SpatialReference IsNot Nothing Then g.Sr = Global.ESRI.ArcGIS.Geometry.SpatialReferenceBase.ToText(SpatialReference)
            Return CType(Global.ESRI.ArcGIS.DataSourcesRaster.Raster.SaveGrid(g, outName, outWorkspace), Global.ESRI.ArcGIS.Geodatabase.IRasterDataset)
        End Function
    End Class
End Namespace
