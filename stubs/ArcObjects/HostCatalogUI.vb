' Stand-in for the host's object library (ArcObjects), namespace CatalogUI: the catalog dialog as a WinForms picker.
' Its filters choose the picker: raster datasets and coverages are folders (FolderBrowserDialog); shapefiles,
' dBASE and text files are files; personal geodatabase tables and feature classes are a .mdb file and then a table
' in it. Where folder and file kinds stand among the filters, a list of the filters' names comes first. The picked
' items come back as catalog objects whose names open their datasets.
' It is not the host's library: a plain replacement written from the add-in's calls.
Imports ESRI.ArcGIS.Catalog
Imports ESRI.ArcGIS.Geodatabase

Namespace Global.ESRI.ArcGIS.CatalogUI

    Public Class GxDialog
        Implements IGxDialog, IGxObjectFilterCollection
        Private ReadOnly m_filters As New List(Of IGxObjectFilter)
        Private m_filter As IGxObjectFilter
        Private m_final As GxObject
        Private Shared s_lastFolder As String = ""

        Public Property AllowMultiSelect() As Boolean Implements IGxDialog.AllowMultiSelect
        ''' <summary>
        ''' The caption is stored but never shown, because the WinForms pickers keep their own
        ''' button text. The host dialog puts this caption on its open button.
        ''' </summary>
        Public Property ButtonCaption() As String Implements IGxDialog.ButtonCaption
        ''' <summary>
        ''' The value is stored but never read. Once anything has been picked, the picker starts in
        ''' the shared last folder whether or not this is set.
        ''' </summary>
        Public Property RememberLocation() As Boolean Implements IGxDialog.RememberLocation
        Public Property Title() As String Implements IGxDialog.Title

        Public Property ObjectFilter() As IGxObjectFilter Implements IGxDialog.ObjectFilter
            Get
                Return m_filter
            End Get
            Set(ByVal value As IGxObjectFilter)
                m_filter = value
            End Set
        End Property

        Public ReadOnly Property FinalLocation() As IGxObject Implements IGxDialog.FinalLocation
            Get
                Return m_final
            End Get
        End Property

        Public Sub AddFilter(ByVal filter As IGxObjectFilter, ByVal defaultFilter As Boolean)
            If defaultFilter Then m_filters.Insert(0, filter) Else m_filters.Add(filter)
            If defaultFilter OrElse m_filter Is Nothing Then m_filter = filter
        End Sub

        Private Sub IGxObjectFilterCollection_AddFilter(Optional ByVal filter As Object = Nothing, Optional ByVal defaultFilter As Object = Nothing) Implements IGxObjectFilterCollection.AddFilter
            AddFilter(CType(filter, IGxObjectFilter), CBool(If(defaultFilter, False)))
        End Sub

        Public Sub RemoveAllFilters() Implements IGxObjectFilterCollection.RemoveAllFilters
            m_filters.Clear()
            m_filter = Nothing
        End Sub

        ''' <summary>The kind of item a filter lets through, from its class: Raster, Coverage, PGDBTable, PGDBFeature, Shapefile, dBASE, Text, Table.</summary>
        Friend Shared Function KindOf(ByVal filter As Object) As String
            If filter Is Nothing Then Return "Table"
            Dim n As String = filter.GetType().Name
            If n.Contains("Raster") Then Return "Raster"
            If n.Contains("Coverage") Then Return "Coverage"
            If n.Contains("PGDBTables") Then Return "PGDBTable"
            If n.Contains("PGDBFeature") Then Return "PGDBFeature"
            If n.Contains("FeatureClasses") Then Return "Shapefile"
            If n.Contains("dBASE") Then Return "dBASE"
            If n.Contains("Text") Then Return "Text"
            Return "Table"
        End Function

        ''' <summary>Rasters and coverages are picked as folders, the other kinds as files.</summary>
        Private Shared Function IsFolderKind(ByVal kind As String) As Boolean
            Return kind = "Raster" OrElse kind = "Coverage"
        End Function

        Private Shared Function FileFilterOf(ByVal kind As String) As String
            Select Case kind
                Case "Shapefile" : Return "Shapefiles (*.shp)|*.shp"
                Case "dBASE" : Return "dBASE files (*.dbf)|*.dbf"
                Case "Text" : Return "Text files (*.txt;*.csv;*.tab)|*.txt;*.csv;*.tab"
                Case "Table" : Return "Tables (*.dbf;*.txt;*.csv)|*.dbf;*.txt;*.csv"
                Case "PGDBTable", "PGDBFeature" : Return "Personal geodatabases (*.mdb)|*.mdb"
            End Select
            Return "All files (*.*)|*.*"
        End Function

        ''' <summary>Shows the picker; True and the picked items when the person picked something.</summary>
        Public Function DoModalOpen(ByVal parentWindow As Integer, ByRef selection As IEnumGxObject) As Boolean Implements IGxDialog.DoModalOpen
            ' The parentWindow argument is ignored, so the pickers and lists are shown without
            ' that window as their owner. The host dialog uses the window as its parent.
            Dim filters As New List(Of IGxObjectFilter)(m_filters)
            If filters.Count = 0 AndAlso m_filter IsNot Nothing Then filters.Add(m_filter)
            Dim picked As New List(Of GxObject)
            ' On cancel the selection is empty and the final location is where the dialog started.
            selection = New GxObjectEnum(picked)
            m_final = New GxObject(If(s_lastFolder <> "", s_lastFolder, Environment.CurrentDirectory), "Folder")
            Dim kind As String = KindOf(m_filter)
            ' Rasters and coverages are folders, the other kinds files: where the filters hold both, the person first
            ' picks the kind to show, as in the host dialog's list of types.
            If filters.Exists(Function(f) IsFolderKind(KindOf(f))) AndAlso filters.Exists(Function(f) Not IsFolderKind(KindOf(f))) Then
                Dim n As Integer = PickFromList(If(Title, ""), filters.Select(Function(f) f.Name))
                If n < 0 Then Return False
                m_filter = filters(n)
                kind = KindOf(m_filter)
            End If
            If IsFolderKind(kind) Then
                Using dlg As New FolderBrowserDialog()
                    dlg.Description = If(Title, "")
                    If s_lastFolder <> "" Then dlg.SelectedPath = s_lastFolder
                    If dlg.ShowDialog() <> DialogResult.OK Then Return False
                    picked.Add(New GxObject(dlg.SelectedPath, kind))
                End Using
            Else
                Using dlg As New OpenFileDialog()
                    dlg.Title = If(Title, "")
                    dlg.Multiselect = AllowMultiSelect
                    Dim parts As New List(Of String)
                    Dim kinds As New List(Of String)
                    For Each f As IGxObjectFilter In filters
                        Dim k As String = KindOf(f)
                        If IsFolderKind(k) Then Continue For
                        parts.Add(FileFilterOf(k))
                        kinds.Add(k)
                    Next
                    If parts.Count = 0 Then parts.Add(FileFilterOf(kind)) : kinds.Add(kind)
                    dlg.Filter = String.Join("|", parts)
                    dlg.FilterIndex = kinds.IndexOf(kind) + 1
                    If s_lastFolder <> "" Then dlg.InitialDirectory = s_lastFolder
                    If dlg.ShowDialog() <> DialogResult.OK Then Return False
                    kind = kinds(Math.Max(0, Math.Min(kinds.Count - 1, dlg.FilterIndex - 1)))
                    For Each f As IGxObjectFilter In filters
                        If KindOf(f) = kind Then m_filter = f : Exit For
                    Next
                    For Each fn As String In dlg.FileNames
                        If kind = "PGDBTable" OrElse kind = "PGDBFeature" Then
                            Dim t As String = PickTable(fn, kind)
                            If t = "" Then Return False
                            picked.Add(New GxObject(fn & "\" & t, kind))
                        Else
                            picked.Add(New GxObject(fn, kind))
                        End If
                    Next
                End Using
            End If
            If picked.Count = 0 Then Return False
            m_final = picked(0).ParentObject
            s_lastFolder = m_final.FullName.Replace("\", "/")
            selection = New GxObjectEnum(picked)
            Return True
        End Function

        ''' <summary>Lets the person pick a table or feature class of a personal geodatabase.</summary>
        Private Shared Function PickTable(ByVal mdb As String, ByVal kind As String) As String
            Dim names As New List(Of String)
            Try
                Dim ws As IWorkspace = HostData.FactoryFor(mdb, "T").OpenFromFile(mdb, 0)
                Dim dsType As String = If(kind = "PGDBFeature", "esriDTFeatureClass", "esriDTTable")
                Dim en As Object = HostGeometry.CallInterface(ws, "IWorkspace", "get_DatasetNames", [Enum].Parse(GetType(esriDatasetType), dsType))
                Dim dn As Object = HostGeometry.CallInterface(en, "IEnumDatasetName", "Next")
                Do Until dn Is Nothing
                    names.Add(CStr(HostGeometry.CallInterface(dn, "IDatasetName", "get_Name")))
                    dn = HostGeometry.CallInterface(en, "IEnumDatasetName", "Next")
                Loop
            Catch ex As Exception
            End Try
            Dim n As Integer = PickFromList(IO.Path.GetFileName(mdb.Replace("\", "/")), names)
            Return If(n < 0, "", names(n))
        End Function

        ''' <summary>Lets the person pick one of a list by name; its index, or -1.</summary>
        Private Shared Function PickFromList(ByVal caption As String, ByVal names As IEnumerable(Of String)) As Integer
            Using f As New Form(), lb As New ListBox(), ok As New Button()
                f.Text = caption
                f.ClientSize = New Size(300, 320)
                f.StartPosition = FormStartPosition.CenterScreen
                lb.SetBounds(8, 8, 284, 270)
                lb.Items.AddRange(names.ToArray())
                ok.Text = "OK"
                ok.SetBounds(212, 286, 80, 26)
                ok.DialogResult = DialogResult.OK
                f.AcceptButton = ok
                f.Controls.AddRange(New Control() {lb, ok})
                AddHandler lb.DoubleClick, Sub() f.DialogResult = DialogResult.OK
                If f.ShowDialog() <> DialogResult.OK Then Return -1
                Return lb.SelectedIndex
            End Using
        End Function
    End Class

    ''' <summary>An item of the catalog: a folder, a file, or a table in a personal geodatabase (path\table).</summary>
    Public Class GxObject
        Implements IGxObject, IGxDataset
        Private ReadOnly m_path As String
        Private ReadOnly m_kind As String

        Public Sub New(ByVal path As String, ByVal kind As String)
            m_path = path.Replace("/", "\").TrimEnd("\"c)
            m_kind = kind
        End Sub

        Public ReadOnly Property FullName() As String Implements IGxObject.FullName
            Get
                Return m_path
            End Get
        End Property
        Public ReadOnly Property Name() As String Implements IGxObject.Name
            Get
                Dim i As Integer = m_path.LastIndexOf("\"c)
                Return If(i < 0, m_path, m_path.Substring(i + 1))
            End Get
        End Property
        Public ReadOnly Property BaseName() As String Implements IGxObject.BaseName
            Get
                Dim n As String = Name
                If m_kind = "Folder" OrElse m_kind = "Raster" OrElse m_kind = "Coverage" OrElse m_kind.StartsWith("PGDB") Then Return n
                Dim i As Integer = n.LastIndexOf("."c)
                Return If(i <= 0, n, n.Substring(0, i))
            End Get
        End Property
        Public ReadOnly Property Category() As String Implements IGxObject.Category
            Get
                Select Case m_kind
                    Case "Raster" : Return "Raster Dataset"
                    Case "Coverage" : Return "Coverage"
                    Case "Shapefile" : Return "Shapefile"
                    Case "dBASE" : Return "dBASE Table"
                    Case "Text" : Return "Text File"
                    Case "PGDBTable" : Return "Personal Geodatabase Table"
                    Case "PGDBFeature" : Return "Personal Geodatabase Feature Class"
                    Case "Table" : Return If(m_path.EndsWith(".dbf", StringComparison.OrdinalIgnoreCase), "dBASE Table", "Text File")
                End Select
                Return "Folder"
            End Get
        End Property
        Friend ReadOnly Property ParentObject() As GxObject
            Get
                Dim i As Integer = m_path.LastIndexOf("\"c)
                Return New GxObject(If(i < 0, ".", m_path.Substring(0, i)), If(m_kind.StartsWith("PGDB"), "PGDB", "Folder"))
            End Get
        End Property
        Public ReadOnly Property Parent() As IGxObject Implements IGxObject.Parent
            Get
                Return ParentObject
            End Get
        End Property
        ''' <summary>A name whose Open gives the item's dataset (raster dataset, feature class or table).</summary>
        Public ReadOnly Property InternalObjectName() As Global.ESRI.ArcGIS.esriSystem.IName Implements IGxObject.InternalObjectName
            Get
                Return New GxName(Me)
            End Get
        End Property
        Public ReadOnly Property Dataset() As IDataset Implements IGxDataset.Dataset
            Get
                Return TryCast(InternalObjectName.Open(), IDataset)
            End Get
        End Property
        Public ReadOnly Property DatasetName() As IDatasetName Implements IGxDataset.DatasetName
            Get
                Dim ds As IDataset = Dataset
                If ds Is Nothing Then Return Nothing
                Return CType(CObj(ds.FullName), IDatasetName)
            End Get
        End Property

        Friend Function OpenDataset() As Object
            Dim folder As String = ParentObject.FullName
            Select Case m_kind
                Case "Raster"
                    Return HostData.OpenRasterDataset(folder, Name)
                Case "Shapefile", "Coverage"
                    Dim fws As IFeatureWorkspace = CType(HostData.FactoryFor(folder, "F").OpenFromFile(folder, 0), IFeatureWorkspace)
                    Return fws.OpenFeatureClass(BaseName)
                Case "PGDBFeature"
                    Dim fws As IFeatureWorkspace = CType(HostData.FactoryFor(folder, "F").OpenFromFile(folder, 0), IFeatureWorkspace)
                    Return fws.OpenFeatureClass(Name)
                Case "PGDBTable"
                    Dim fws As IFeatureWorkspace = CType(HostData.FactoryFor(folder, "T").OpenFromFile(folder, 0), IFeatureWorkspace)
                    Return fws.OpenTable(Name)
                Case "dBASE", "Table"
                    Dim fws As IFeatureWorkspace = CType(HostData.FactoryFor(folder, "T").OpenFromFile(folder, 0), IFeatureWorkspace)
                    Return fws.OpenTable(BaseName)
            End Select
            Return Nothing
        End Function
    End Class

    Public Class GxName
        Implements Global.ESRI.ArcGIS.esriSystem.IName
        Private ReadOnly m_obj As GxObject
        Public Sub New(ByVal obj As GxObject)
            m_obj = obj
        End Sub
        Public Function Open() As Object Implements Global.ESRI.ArcGIS.esriSystem.IName.Open
            Return m_obj.OpenDataset()
        End Function
    End Class

    Public Class GxObjectEnum
        Implements IEnumGxObject
        Private ReadOnly m_items As List(Of GxObject)
        Private m_pos As Integer
        Public Sub New(ByVal items As List(Of GxObject))
            m_items = items
        End Sub
        Private ReadOnly Property IEnumGxObject_Next() As IGxObject Implements IEnumGxObject.Next
            Get
                Return [Next]()
            End Get
        End Property
        Public Function [Next]() As IGxObject
            If m_pos >= m_items.Count Then Return Nothing
            m_pos += 1
            Return m_items(m_pos - 1)
        End Function
        Public Sub Reset() Implements IEnumGxObject.Reset
            m_pos = 0
        End Sub
    End Class
End Namespace
