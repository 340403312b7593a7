' Stand-in for the host program (the map application): its logic without the window, so that a test can drive it.
' It loads the add-in assemblies beside it, finds their classes by ProgId (case-insensitive), starts their extension
' and reads their toolbar and menus (IToolBarDef / IMenuDef, nested) into a tree of items, and its own Editor menu.
Imports System.Reflection
Imports ESRI.ArcGIS.esriSystem
Imports ESRI.ArcGIS.Framework
Imports ESRI.ArcGIS.SystemUI
Imports ESRI.ArcGIS.ArcMapUI

''' <summary>What a menu or toolbar says of one of its items.</summary>
Public Class ItemDef
    Implements IItemDef
    Public Property ID() As String Implements IItemDef.ID
    Public Property Group() As Boolean Implements IItemDef.Group
End Class

''' <summary>One item of a menu: a command, a tool or a submenu.</summary>
Public Class HostMenuItem
    Public Property ProgId() As String
    ''' <summary>True when a separator comes before the item.</summary>
    Public Property Group() As Boolean
    ''' <summary>The loaded item; Nothing when no class of the add-ins has the ProgId.</summary>
    Public Property Item() As CommandItem
    ''' <summary>The submenu, when the item is a menu.</summary>
    Public Property SubMenu() As HostMenu
    ''' <summary>Why the item could not be created, when it could not.</summary>
    Public Property LoadError() As String

    Public ReadOnly Property Caption() As String
        Get
            If SubMenu IsNot Nothing Then Return SubMenu.Caption
            If Item IsNot Nothing Then Return Item.Caption
            Return ProgId
        End Get
    End Property

    ''' <summary>The command's Enabled, asked now (False when it has no command or Enabled fails).</summary>
    Public Function IsEnabled() As Boolean
        If SubMenu IsNot Nothing Then Return True
        If Item Is Nothing Then Return False
        Dim cmd As ICommand = TryCast(Item.Command, ICommand)
        If cmd Is Nothing Then Return False
        Try
            Return cmd.Enabled
        Catch
            Return False
        End Try
    End Function
End Class

''' <summary>A toolbar or menu of the add-ins with its items.</summary>
Public Class HostMenu
    Public Property ProgId() As String
    Public Property Caption() As String
    Public Property Name() As String
    Public ReadOnly Property Items() As New List(Of HostMenuItem)
End Class

''' <summary>The host program's logic: the application, the add-ins, the extensions, the toolbar.</summary>
Public Class Host
    ''' <summary>The add-in assemblies the host loads from its folder, in this order.</summary>
    Public Shared ReadOnly AddInFiles() As String = {"APEX.dll", "APEX_Inputs.dll"}
    ''' <summary>The extension and the toolbar the host starts and shows.</summary>
    Public Const ExtensionProgId As String = "APEX.Extension"
    Public Const ToolbarProgId As String = "APEX.Toolbar"
    ''' <summary>The editor's command on the host's own Editor menu.</summary>
    Public Const StopEditingProgId As String = "esriEditor.StopEditingCommand"

    Private ReadOnly m_app As MxApplication
    Private ReadOnly m_folder As String
    Private ReadOnly m_loaded As New List(Of String)
    Private ReadOnly m_errors As New List(Of String)
    Private m_toolbar As HostMenu
    Private m_editorMenu As HostMenu

    ''' <param name="folder">Folder of the add-ins; the host program's own folder when not given.</param>
    Public Sub New(Optional ByVal folder As String = Nothing)
        If String.IsNullOrEmpty(folder) Then folder = IO.Path.GetDirectoryName(Assembly.GetExecutingAssembly().Location)
        m_folder = folder
        m_app = New MxApplication(IO.Path.Combine(folder, "Normal.mxt"))
    End Sub

    Public ReadOnly Property Application() As MxApplication
        Get
            Return m_app
        End Get
    End Property
    Public ReadOnly Property Folder() As String
        Get
            Return m_folder
        End Get
    End Property
    ''' <summary>The add-in files that were loaded.</summary>
    Public ReadOnly Property LoadedAssemblies() As IList(Of String)
        Get
            Return m_loaded
        End Get
    End Property
    ''' <summary>What went wrong while loading and starting (one line each).</summary>
    Public ReadOnly Property Errors() As IList(Of String)
        Get
            Return m_errors
        End Get
    End Property

    ''' <summary>Loads the add-ins, starts the extension and reads the toolbar: what the host does at start.</summary>
    Public Sub Start()
        LoadAddIns()
        StartExtension()
        m_toolbar = ReadToolbar(ToolbarProgId)
        m_editorMenu = New HostMenu With {.Caption = "Editor", .Name = "Editor"}
        m_editorMenu.Items.Add(ReadItem(New ItemDef With {.ID = StopEditingProgId}, 1))
    End Sub

    Public Sub LoadAddIns()
        For Each f As String In AddInFiles
            Dim path As String = IO.Path.Combine(m_folder, f)
            If Not IO.File.Exists(path) Then
                m_errors.Add(f & ": not found in " & m_folder)
                Continue For
            End If
            Try
                m_app.Catalog.LoadAssembly(path)
                m_loaded.Add(f)
            Catch ex As Exception
                m_errors.Add(f & ": " & ex.Message)
            End Try
        Next
    End Sub

    ''' <summary>Creates the add-ins' extension and calls its Startup with the application.</summary>
    Public Function StartExtension(Optional ByVal progId As String = ExtensionProgId) As IExtension
        Try
            Dim ext As IExtension = TryCast(m_app.Catalog.GetObject(progId), IExtension)
            If ext Is Nothing Then
                m_errors.Add(progId & ": no extension")
                Return Nothing
            End If
            m_app.AddExtension(ext)
            Return ext
        Catch ex As Exception
            m_errors.Add(progId & ": " & ex.ToString())
            Return Nothing
        End Try
    End Function

    ''' <summary>The object of a class of the add-ins (or of the host) by ProgId, created once; Nothing when none.</summary>
    Public Function FindCommand(ByVal progId As String) As Object
        Return m_app.Catalog.GetObject(progId)
    End Function

    ''' <summary>The toolbar read at Start.</summary>
    Public ReadOnly Property Toolbar() As HostMenu
        Get
            Return m_toolbar
        End Get
    End Property

    ''' <summary>The host's Editor menu (Stop Editing), read at Start.</summary>
    Public ReadOnly Property EditorMenu() As HostMenu
        Get
            Return m_editorMenu
        End Get
    End Property

    ''' <summary>The root menus of the toolbar, in its order.</summary>
    Public Function RootMenus() As List(Of HostMenu)
        Dim list As New List(Of HostMenu)
        If m_toolbar Is Nothing Then Return list
        For Each it As HostMenuItem In m_toolbar.Items
            If it.SubMenu IsNot Nothing Then list.Add(it.SubMenu)
        Next
        Return list
    End Function

    ''' <summary>Reads a toolbar (IToolBarDef) and its menus.</summary>
    Public Function ReadToolbar(ByVal progId As String) As HostMenu
        Dim obj As Object
        Try
            obj = m_app.Catalog.GetObject(progId)
        Catch ex As Exception
            m_errors.Add(progId & ": " & ex.Message)
            Return Nothing
        End Try
        Dim bar As IToolBarDef = TryCast(obj, IToolBarDef)
        If bar Is Nothing Then
            m_errors.Add(progId & ": no toolbar")
            Return Nothing
        End If
        Dim m As New HostMenu With {.ProgId = progId, .Caption = bar.Caption, .Name = bar.Name}
        For pos As Integer = 0 To bar.ItemCount - 1
            Dim d As New ItemDef()
            bar.GetItemInfo(pos, d)
            m.Items.Add(ReadItem(d, 0))
        Next
        Return m
    End Function

    Private Function ReadItem(ByVal d As ItemDef, ByVal depth As Integer) As HostMenuItem
        Dim it As New HostMenuItem With {.ProgId = d.ID, .Group = d.Group}
        Try
            it.Item = m_app.Catalog.GetItem(d.ID)
            If it.Item Is Nothing Then it.LoadError = "no class has this ProgId"
        Catch ex As Exception
            it.LoadError = If(ex.InnerException, ex).Message
            m_errors.Add(d.ID & ": " & it.LoadError)
        End Try
        If it.Item IsNot Nothing AndAlso TypeOf it.Item.Command Is IMenuDef AndAlso depth < 8 Then
            Dim md As IMenuDef = CType(it.Item.Command, IMenuDef)
            Dim sm As New HostMenu With {.ProgId = d.ID, .Caption = md.Caption, .Name = md.Name}
            For pos As Integer = 0 To md.ItemCount - 1
                Dim sd As New ItemDef()
                md.GetItemInfo(pos, sd)
                If String.IsNullOrEmpty(sd.ID) Then Continue For
                sm.Items.Add(ReadItem(sd, depth + 1))
            Next
            it.SubMenu = sm
        End If
        Return it
    End Function

    ''' <summary>Every command class of the add-ins (and of the host), by category then caption, as the customize list shows them.</summary>
    Public Function CommandsByCategory() As SortedDictionary(Of String, List(Of CommandItem))
        Dim result As New SortedDictionary(Of String, List(Of CommandItem))(StringComparer.OrdinalIgnoreCase)
        Dim seen As New HashSet(Of Object)
        For Each id As String In m_app.Catalog.ProgIds
            Dim t As Type = m_app.Catalog.FindType(id)
            If t IsNot Nothing AndAlso Not GetType(ICommand).IsAssignableFrom(t) Then Continue For
            Dim item As CommandItem
            Try
                item = m_app.Catalog.GetItem(id)
            Catch ex As Exception
                Continue For
            End Try
            If item Is Nothing OrElse Not TypeOf item.Command Is ICommand OrElse seen.Contains(item.Command) Then Continue For
            seen.Add(item.Command)
            Dim cat As String = ""
            Try
                cat = item.Category
            Catch
            End Try
            If String.IsNullOrEmpty(cat) Then cat = "(no category)"
            If Not result.ContainsKey(cat) Then result(cat) = New List(Of CommandItem)
            result(cat).Add(item)
        Next
        Return result
    End Function

    ''' <summary>Shuts the extensions down, as the host does when it closes.</summary>
    Public Sub Shutdown()
        m_app.CurrentTool = Nothing
        m_app.ShutdownExtensions()
    End Sub
End Class
