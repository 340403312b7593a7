' Stand-in for the host's object library (ArcObjects), namespace ArcMapUI: the application and its map document.
' A map document file (.mxd) is a small text file: a first line naming the format, then one line per layer,
' top layer first: kind (F feature, R raster, T table) <TAB> layer name <TAB> workspace path <TAB> dataset name.
' It is not the host's library: a plain replacement written from the add-in's calls. Nothing is drawn.
Imports ESRI.ArcGIS.esriSystem
Imports ESRI.ArcGIS.Framework
Imports ESRI.ArcGIS.Carto

Namespace Global.ESRI.ArcGIS.ArcMapUI

    ''' <summary>The host application: one document, the status bar, the current tool, the loaded add-ins and extensions.</summary>
    Public Class MxApplication
        Implements IApplication
        Private ReadOnly m_catalog As CommandCatalog
        Private ReadOnly m_doc As MxDocument
        Private ReadOnly m_status As New Global.ESRI.ArcGIS.Framework.StatusBar()
        Private ReadOnly m_templates As Templates
        Private ReadOnly m_extensions As New List(Of IExtension)
        Private m_tool As ICommandItem
        Private m_caption As String = "Untitled - ArcMap"

        ''' <summary>The window handle of the host's main window (0 without a window).</summary>
        Public Property WindowHandle() As Integer
        ''' <summary>When True, saving an untitled document asks the person for a file.</summary>
        Public Property PromptForFiles() As Boolean = True

        Public Event CurrentToolChanged As EventHandler
        Public Event CaptionChanged As EventHandler

        ''' <param name="normalTemplate">Path of the normal template (Templates.Item(0)); it may not exist: the new document is then empty.</param>
        Public Sub New(Optional ByVal normalTemplate As String = "")
            m_catalog = New CommandCatalog(Me)
            m_templates = New Templates(normalTemplate)
            m_doc = New MxDocument(Me)
            AddExtension(New Global.ESRI.ArcGIS.Editor.Editor())
        End Sub

        Public ReadOnly Property Catalog() As CommandCatalog
            Get
                Return m_catalog
            End Get
        End Property
        Public ReadOnly Property MxDocument() As MxDocument
            Get
                Return m_doc
            End Get
        End Property
        Public ReadOnly Property HostStatusBar() As Global.ESRI.ArcGIS.Framework.StatusBar
            Get
                Return m_status
            End Get
        End Property
        Public ReadOnly Property Extensions() As IList(Of IExtension)
            Get
                Return m_extensions.AsReadOnly()
            End Get
        End Property

        ''' <summary>Starts an extension with this application and keeps it.</summary>
        Public Sub AddExtension(ByVal ext As IExtension)
            m_extensions.Add(ext)
            ext.Startup(CType(Me, Object))
        End Sub

        ''' <summary>Shuts the extensions down, last started first; the raster analysis defaults end with them.</summary>
        Public Sub ShutdownExtensions()
            For i As Integer = m_extensions.Count - 1 To 0 Step -1
                m_extensions(i).Shutdown()
            Next
            m_extensions.Clear()
            Global.ESRI.ArcGIS.GeoAnalyst.RasterAnalysisBase.ClearDefaults()
        End Sub

        Public Property Caption() As String Implements IApplication.Caption
            Get
                Return m_caption
            End Get
            Set(ByVal value As String)
                m_caption = value
                RaiseEvent CaptionChanged(Me, EventArgs.Empty)
            End Set
        End Property

        Public Property CurrentTool() As ICommandItem Implements IApplication.CurrentTool
            Get
                Return m_tool
            End Get
            Set(ByVal value As ICommandItem)
                If m_tool Is value Then Return
                If m_tool IsNot Nothing AndAlso TypeOf m_tool.Command Is Global.ESRI.ArcGIS.SystemUI.ITool Then
                    CType(m_tool.Command, Global.ESRI.ArcGIS.SystemUI.ITool).Deactivate()
                End If
                m_tool = value
                RaiseEvent CurrentToolChanged(Me, EventArgs.Empty)
            End Set
        End Property

        Public ReadOnly Property Document() As IMxDocument Implements IApplication.Document
            Get
                Return m_doc
            End Get
        End Property

        ''' <summary>
        ''' The selectTemplate argument is ignored here, whereas the host shows its new-document
        ''' dialog when it is True. A new document here raises only ContentsChanged, not the host's
        ''' NewDocument event.
        ''' </summary>
        Public Sub NewDocument(ByVal selectTemplate As Boolean, Optional ByVal templatePath As String = "") Implements IApplication.NewDocument
            CurrentTool = Nothing
            m_doc.Clear()
            If Not String.IsNullOrEmpty(templatePath) AndAlso IO.File.Exists(templatePath) Then m_doc.ReadLayers(templatePath)
            Caption = "Untitled - ArcMap"
            m_doc.UpdateContents()
        End Sub

        ''' <summary>
        ''' With no path, the host always shows its open dialog. Here, setting PromptForFiles to
        ''' False makes the call return without opening anything, and SaveDocument does the same for
        ''' an untitled document.
        ''' </summary>
        Public Sub OpenDocument(Optional ByVal path As String = "") Implements IApplication.OpenDocument
            If String.IsNullOrEmpty(path) Then
                If Not PromptForFiles Then Return
                Using dlg As New OpenFileDialog()
                    dlg.Filter = "ArcMap Documents (*.mxd)|*.mxd|All files (*.*)|*.*"
                    If dlg.ShowDialog() <> DialogResult.OK Then Return
                    path = dlg.FileName
                End Using
            End If
            CurrentTool = Nothing
            m_doc.Clear()
            m_doc.ReadLayers(path)
            m_doc.FilePath = path
            Caption = IO.Path.GetFileName(path.Replace("\", "/")) & " - ArcMap"
            m_doc.OnOpened()
        End Sub

        Public Sub SaveDocument(Optional ByVal saveAsPath As String = Nothing) Implements IApplication.SaveDocument
            Dim path As String = saveAsPath
            If String.IsNullOrEmpty(path) Then path = m_doc.FilePath
            If String.IsNullOrEmpty(path) Then
                If Not PromptForFiles Then Return
                Using dlg As New SaveFileDialog()
                    dlg.Filter = "ArcMap Documents (*.mxd)|*.mxd"
                    If dlg.ShowDialog() <> DialogResult.OK Then Return
                    path = dlg.FileName
                End Using
            End If
            m_doc.WriteLayers(path)
            m_doc.FilePath = path
            Caption = IO.Path.GetFileName(path.Replace("\", "/")) & " - ArcMap"
        End Sub

        Public ReadOnly Property StatusBar() As IStatusBar Implements IApplication.StatusBar
            Get
                Return m_status
            End Get
        End Property

        Public ReadOnly Property Templates() As ITemplates Implements IApplication.Templates
            Get
                Return m_templates
            End Get
        End Property

        Public ReadOnly Property hWnd() As Integer Implements IApplication.hWnd
            Get
                Return WindowHandle
            End Get
        End Property

        Public Function FindExtensionByCLSID(ByVal extensionCLSID As UID) As IExtension Implements IApplication.FindExtensionByCLSID
            If extensionCLSID Is Nothing Then Return Nothing
            Dim obj As Object = m_catalog.GetObject(CStr(extensionCLSID.Value))
            If TypeOf obj Is IExtension AndAlso m_extensions.Contains(CType(obj, IExtension)) Then Return CType(obj, IExtension)
            Return Nothing
        End Function
    End Class

    ''' <summary>The map document: one map (the table of contents), its file and its command bars.</summary>
    Public Class MxDocument
        Implements IMxDocument
        Implements IDocumentEvents_Event
        Private Const FileHeader As String = "ArcMap document (stand-in): kind, layer name, workspace, dataset"
        Private ReadOnly m_app As MxApplication
        Private ReadOnly m_map As Map
        Private ReadOnly m_bars As Global.ESRI.ArcGIS.Framework.CommandBars
        Private m_relative As Boolean

        ''' <summary>The file the document was opened from or saved to ("" while untitled).</summary>
        Public Property FilePath() As String = ""

        Public Event ContentsChanged As EventHandler
        Public Event OpenDocument As IDocumentEvents_OpenDocumentEventHandler Implements IDocumentEvents_Event.OpenDocument

        Friend Sub New(ByVal app As MxApplication)
            m_app = app
            m_map = New Map()
            m_bars = New Global.ESRI.ArcGIS.Framework.CommandBars(app.Catalog)
        End Sub

        Public ReadOnly Property Map() As Map
            Get
                Return m_map
            End Get
        End Property

        ''' <summary>
        ''' Both views are the one map here, as there is no page layout, whereas in the host
        ''' ActiveView is the page layout while layout view is shown.
        ''' </summary>
        Public ReadOnly Property ActivatedView() As IActiveView Implements IMxDocument.ActivatedView
            Get
                Return m_map
            End Get
        End Property
        Public ReadOnly Property ActiveView() As IActiveView Implements IMxDocument.ActiveView
            Get
                Return m_map
            End Get
        End Property
        Public ReadOnly Property FocusMap() As IMap Implements IMxDocument.FocusMap
            Get
                Return m_map
            End Get
        End Property
        Public Sub AddLayer(ByVal layer As ILayer) Implements IMxDocument.AddLayer
            m_map.AddLayer(layer)
        End Sub
        Public ReadOnly Property CommandBars() As Global.ESRI.ArcGIS.Framework.ICommandBars Implements IMxDocument.CommandBars
            Get
                Return m_bars
            End Get
        End Property
        Public Property RelativePaths() As Boolean Implements IMxDocument.RelativePaths
            Get
                Return m_relative
            End Get
            Set(ByVal value As Boolean)
                m_relative = value
            End Set
        End Property
        Public Sub UpdateContents() Implements IMxDocument.UpdateContents
            RaiseEvent ContentsChanged(Me, EventArgs.Empty)
        End Sub

        Friend Sub OnOpened()
            UpdateContents()
            RaiseEvent OpenDocument()
        End Sub

        Friend Sub Clear()
            m_map.ClearLayers()
            FilePath = ""
        End Sub

        ''' <summary>Adds the layers listed in a document file to the map, keeping their order.</summary>
        Friend Sub ReadLayers(ByVal path As String)
            Dim file As String = path.Replace("\", "/")
            Dim folder As String = IO.Path.GetDirectoryName(IO.Path.GetFullPath(file))
            Dim layers As New List(Of ILayer)
            For Each line As String In IO.File.ReadAllLines(file)
                Dim f() As String = line.Split(ControlChars.Tab)
                If f.Length < 4 OrElse line = FileHeader Then Continue For
                Dim ws As String = f(2)
                If ws <> "" AndAlso Not IO.Path.IsPathRooted(ws.Replace("\", "/")) AndAlso Not ws.Contains(":") Then ws = IO.Path.Combine(folder, ws)
                Dim lyr As ILayer = Nothing
                Try
                    lyr = HostData.OpenLayer(f(0), f(1), ws, f(3))
                Catch
                    lyr = Nothing
                End Try
                ' A layer whose data is gone stays in the list, as the host shows a broken layer, but has no data.
                If lyr Is Nothing Then lyr = HostData.BrokenLayer(f(0), f(1))
                layers.Add(lyr)
            Next
            For i As Integer = layers.Count - 1 To 0 Step -1
                m_map.AddLayer(layers(i))
            Next
        End Sub

        ''' <summary>Writes the map's layers to a document file; with RelativePaths, paths below its folder are relative.</summary>
        Friend Sub WriteLayers(ByVal path As String)
            Dim file As String = path.Replace("\", "/")
            Dim folder As String = IO.Path.GetDirectoryName(IO.Path.GetFullPath(file))
            Dim dir As String = IO.Path.GetDirectoryName(file)
            If dir <> "" Then IO.Directory.CreateDirectory(dir)
            Dim lines As New List(Of String) From {FileHeader}
            For i As Integer = 0 To m_map.LayerCount - 1
                Dim src() As String = HostData.LayerSource(m_map.Layer(i))
                Dim ws As String = src(2)
                If m_relative AndAlso ws <> "" Then
                    Dim full As String = IO.Path.GetFullPath(ws.Replace("\", "/"))
                    If full = folder Then
                        ws = "."
                    ElseIf full.StartsWith(folder & "/") Then
                        ws = full.Substring(folder.Length + 1)
                    End If
                End If
                lines.Add(src(0) & ControlChars.Tab & src(1) & ControlChars.Tab & ws & ControlChars.Tab & src(3))
            Next
            IO.File.WriteAllLines(file, lines)
        End Sub
    End Class
End Namespace
