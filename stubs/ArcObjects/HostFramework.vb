' Stand-in for the host's object library (ArcObjects), namespace Framework: the host's command catalog (classes of
' the loaded add-ins found by ProgId), command items and bars, templates, status bar and progress dialog.
' It is not the host's library: a plain replacement written from the add-in's calls.
Imports System.Reflection
Imports System.Runtime.InteropServices
Imports ESRI.ArcGIS.esriSystem
Imports ESRI.ArcGIS.SystemUI

Namespace Global.ESRI.ArcGIS.Framework

    ''' <summary>
    ''' The classes the host can create by ProgId (case-insensitive) or class id: those of the loaded add-in
    ''' assemblies, plus objects the host registers itself (the editor's tools). Each is created once, and a command
    ''' gets OnCreate(application) when it is created.
    ''' </summary>
    Public Class CommandCatalog
        Private ReadOnly m_app As IApplication
        Private ReadOnly m_types As New Dictionary(Of String, Type)(StringComparer.OrdinalIgnoreCase)
        Private ReadOnly m_ids As New List(Of String)
        Private ReadOnly m_objects As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)
        Private ReadOnly m_items As New Dictionary(Of String, CommandItem)(StringComparer.OrdinalIgnoreCase)

        Public Sub New(ByVal app As IApplication)
            m_app = app
        End Sub

        ''' <summary>Loads an add-in assembly and registers each of its classes that has a ProgId.</summary>
        Public Function LoadAssembly(ByVal path As String) As Assembly
            Dim asm As Assembly = Assembly.LoadFrom(path)
            Dim types() As Type
            Try
                types = asm.GetTypes()
            Catch ex As ReflectionTypeLoadException
                types = ex.Types
            End Try
            For Each t As Type In types
                If t Is Nothing OrElse Not t.IsClass OrElse t.IsAbstract Then Continue For
                Dim pid As ProgIdAttribute = CType(Attribute.GetCustomAttribute(t, GetType(ProgIdAttribute)), ProgIdAttribute)
                If pid Is Nothing Then Continue For
                If Not m_types.ContainsKey(pid.Value) Then m_ids.Add(pid.Value)
                m_types(pid.Value) = t
                Dim cc As ComClassAttribute = CType(Attribute.GetCustomAttribute(t, GetType(ComClassAttribute)), ComClassAttribute)
                If cc IsNot Nothing AndAlso Not String.IsNullOrEmpty(cc.ClassID) Then m_types("{" & cc.ClassID.Trim("{"c, "}"c) & "}") = t
                Dim g As GuidAttribute = CType(Attribute.GetCustomAttribute(t, GetType(GuidAttribute)), GuidAttribute)
                If g IsNot Nothing Then m_types("{" & g.Value.Trim("{"c, "}"c) & "}") = t
            Next
            Return asm
        End Function

        ''' <summary>Registers an object the host itself provides under an id (ProgId or {GUID}).</summary>
        Public Sub Register(ByVal id As String, ByVal obj As Object)
            If Not m_objects.ContainsKey(id) AndAlso Not m_types.ContainsKey(id) Then m_ids.Add(id)
            m_objects(id) = obj
        End Sub

        ''' <summary>The ProgIds of every registered class and object, in load order.</summary>
        Public ReadOnly Property ProgIds() As IList(Of String)
            Get
                Return m_ids.AsReadOnly()
            End Get
        End Property

        Public Function FindType(ByVal id As String) As Type
            Dim t As Type = Nothing
            m_types.TryGetValue(Normalize(id), t)
            Return t
        End Function

        ''' <summary>The one object for an id, created on first use; Nothing when no class has that id.</summary>
        Public Function GetObject(ByVal id As String) As Object
            id = Normalize(id)
            If id = "" Then Return Nothing
            Dim obj As Object = Nothing
            If m_objects.TryGetValue(id, obj) Then Return obj
            Dim t As Type = FindType(id)
            If t Is Nothing Then Return Nothing
            ' The same class under its ProgId and its class id is one object.
            For Each k As KeyValuePair(Of String, Type) In m_types
                If k.Value Is t AndAlso m_objects.TryGetValue(k.Key, obj) Then
                    m_objects(id) = obj
                    Return obj
                End If
            Next
            obj = Activator.CreateInstance(t)
            m_objects(id) = obj
            If TypeOf obj Is ICommand Then CType(obj, ICommand).OnCreate(m_app)
            Return obj
        End Function

        ''' <summary>The command item for an id (a UID, its Value, or a ProgId string); Nothing when none.</summary>
        Public Function GetItem(ByVal identifier As Object) As CommandItem
            Dim id As String
            If TypeOf identifier Is IUID Then
                id = CStr(CType(identifier, IUID).Value)
            Else
                id = CStr(identifier)
            End If
            id = Normalize(id)
            If id = "" Then Return Nothing
            Dim item As CommandItem = Nothing
            If m_items.TryGetValue(id, item) Then Return item
            Dim obj As Object = GetObject(id)
            If obj Is Nothing Then Return Nothing
            For Each existing As CommandItem In m_items.Values
                If existing.Command Is obj Then
                    m_items(id) = existing
                    Return existing
                End If
            Next
            item = New CommandItem(m_app, id, obj)
            m_items(id) = item
            Return item
        End Function

        ' "{GUID}:1" names the first command of a multi-item class; the class is the same.
        Private Shared Function Normalize(ByVal id As String) As String
            If id Is Nothing Then Return ""
            id = id.Trim()
            If id.StartsWith("{") AndAlso id.Contains("}:") Then id = id.Substring(0, id.IndexOf("}:") + 1)
            Return id
        End Function
    End Class

    ''' <summary>A command, tool or menu as the host holds it.</summary>
    Public Class CommandItem
        Implements ICommandItem
        Private ReadOnly m_app As IApplication
        Private ReadOnly m_id As String
        Private ReadOnly m_obj As Object

        Public Sub New(ByVal app As IApplication, ByVal id As String, ByVal obj As Object)
            m_app = app
            m_id = id
            m_obj = obj
        End Sub
        Public ReadOnly Property ID() As String
            Get
                Return m_id
            End Get
        End Property
        Public ReadOnly Property Caption() As String Implements ICommandItem.Caption
            Get
                If TypeOf m_obj Is ICommand Then Return CType(m_obj, ICommand).Caption
                If TypeOf m_obj Is IMenuDef Then Return CType(m_obj, IMenuDef).Caption
                If TypeOf m_obj Is IToolBarDef Then Return CType(m_obj, IToolBarDef).Caption
                Return m_id
            End Get
        End Property
        Public ReadOnly Property Category() As String
            Get
                If TypeOf m_obj Is ICommand Then Return CType(m_obj, ICommand).Category
                Return ""
            End Get
        End Property
        Public ReadOnly Property Name() As String
            Get
                If TypeOf m_obj Is ICommand Then Return CType(m_obj, ICommand).Name
                If TypeOf m_obj Is IMenuDef Then Return CType(m_obj, IMenuDef).Name
                Return m_id
            End Get
        End Property
        Public ReadOnly Property Command() As Object Implements ICommandItem.Command
            Get
                Return m_obj
            End Get
        End Property
        Public Sub Execute() Implements ICommandItem.Execute
            If TypeOf m_obj Is ITool Then
                ' A tool is clicked, then it is the current tool.
                If TypeOf m_obj Is ICommand Then CType(m_obj, ICommand).OnClick()
                m_app.CurrentTool = Me
            ElseIf TypeOf m_obj Is ICommand Then
                CType(m_obj, ICommand).OnClick()
            End If
        End Sub
    End Class

    ''' <summary>The document's command bars: finds loaded items and makes shortcut menus.</summary>
    Public Class CommandBars
        Implements ICommandBars
        Private ReadOnly m_catalog As CommandCatalog
        Public Sub New(ByVal catalog As CommandCatalog)
            m_catalog = catalog
        End Sub
        ''' <summary>
        ''' barType is ignored here: every bar this stub makes is a shortcut-menu CommandBar whose
        ''' items appear only through Popup, whereas the host's Create makes a toolbar, a menu or a
        ''' shortcut menu according to the type asked for.
        ''' </summary>
        Public Function Create(ByVal name As String, ByVal barType As esriCmdBarType) As ICommandBar Implements ICommandBars.Create
            Return New CommandBar(m_catalog, name)
        End Function
        Public Function Find(ByVal identifier As Object, Optional ByVal noRecurse As Boolean = False, Optional ByVal noCreate As Boolean = False) As ICommandItem Implements ICommandBars.Find
            Return m_catalog.GetItem(identifier)
        End Function
    End Class

    ''' <summary>A shortcut menu of loaded items; Popup shows it at the mouse and runs the item picked.</summary>
    Public Class CommandBar
        Implements ICommandBar
        Private ReadOnly m_catalog As CommandCatalog
        Private ReadOnly m_name As String
        Private ReadOnly m_items As New List(Of CommandItem)
        Public Sub New(ByVal catalog As CommandCatalog, ByVal name As String)
            m_catalog = catalog
            m_name = name
        End Sub
        Public ReadOnly Property Items() As IList(Of CommandItem)
            Get
                Return m_items
            End Get
        End Property
        ''' <summary>
        ''' index is ignored in this stub: every item is appended to the end of the list, whereas
        ''' the host's Add inserts the item at the given position.
        ''' </summary>
        Public Function Add(ByVal identifier As Object, Optional ByVal index As Object = Nothing) As ICommandItem Implements ICommandBar.Add
            Dim item As CommandItem = m_catalog.GetItem(identifier)
            ' An id no loaded class answers to gives no item, as the host shows no button for it.
            If item IsNot Nothing Then m_items.Add(item)
            Return item
        End Function
        ''' <summary>
        ''' X and Y are ignored in this stub: the menu always opens at the mouse pointer, whereas
        ''' the host's Popup places it at the given screen coordinates.
        ''' </summary>
        Public Function Popup(Optional ByVal X As Integer = 0, Optional ByVal Y As Integer = 0) As ICommandItem Implements ICommandBar.Popup
            If m_items.Count = 0 Then Return Nothing
            Dim picked As CommandItem = Nothing
            Using menu As New ContextMenuStrip()
                For Each item As CommandItem In m_items
                    Dim it As CommandItem = item
                    Dim mi As New ToolStripMenuItem(it.Caption)
                    If TypeOf it.Command Is ICommand Then mi.Enabled = CType(it.Command, ICommand).Enabled
                    AddHandler mi.Click, Sub() picked = it
                    menu.Items.Add(mi)
                Next
                Dim closed As Boolean = False
                AddHandler menu.Closed, Sub() closed = True
                menu.Show(Cursor.Position)
                Do While Not closed
                    System.Windows.Forms.Application.DoEvents()
                    System.Threading.Thread.Sleep(10)
                Loop
                System.Windows.Forms.Application.DoEvents()
            End Using
            If picked IsNot Nothing Then picked.Execute()
            Return picked
        End Function
    End Class

    ''' <summary>The templates: the first is the normal template (Normal.mxt beside the host, which may be absent: an empty document).</summary>
    Public Class Templates
        Implements ITemplates
        Private ReadOnly m_paths As New List(Of String)
        Public Sub New(ByVal ParamArray paths() As String)
            m_paths.AddRange(paths)
        End Sub
        Public ReadOnly Property Item(ByVal index As Integer) As String Implements ITemplates.Item
            Get
                Return m_paths(index)
            End Get
        End Property
    End Class

    ''' <summary>The status bar: message panes and a step progressor; the host window shows what is set.</summary>
    Public Class StatusBar
        Implements IStatusBar
        Private ReadOnly m_messages As New Dictionary(Of Integer, String)
        Private ReadOnly m_bar As New StatusProgressor(Me)
        Public Event Changed As EventHandler
        Public Property Message(ByVal index As Integer) As String Implements IStatusBar.Message
            Get
                Dim s As String = Nothing
                m_messages.TryGetValue(index, s)
                Return If(s, "")
            End Get
            Set(ByVal value As String)
                m_messages(index) = value
                OnChanged()
            End Set
        End Property
        Public ReadOnly Property ProgressBar() As IStepProgressor Implements IStatusBar.ProgressBar
            Get
                Return m_bar
            End Get
        End Property
        Public ReadOnly Property Progress() As StatusProgressor
            Get
                Return m_bar
            End Get
        End Property
        Friend Sub OnChanged()
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub
    End Class

    ''' <summary>The status bar's progressor: range, position and message, visible between Show and Hide.</summary>
    Public Class StatusProgressor
        Implements IStepProgressor
        Private ReadOnly m_owner As StatusBar
        Private m_min, m_max, m_pos As Integer
        Private m_step As Integer = 1
        Private m_msg As String = ""
        Private m_visible As Boolean
        Friend Sub New(ByVal owner As StatusBar)
            m_owner = owner
            m_max = 100
        End Sub
        Public ReadOnly Property Visible() As Boolean
            Get
                Return m_visible
            End Get
        End Property
        Public Sub Hide() Implements IStepProgressor.Hide
            m_visible = False
            m_owner.OnChanged()
        End Sub
        Public Sub Show() Implements IStepProgressor.Show
            m_visible = True
            m_owner.OnChanged()
        End Sub
        Public Property MaxRange() As Integer Implements IStepProgressor.MaxRange
            Get
                Return m_max
            End Get
            Set(ByVal value As Integer)
                m_max = value
            End Set
        End Property
        Public Property MinRange() As Integer Implements IStepProgressor.MinRange
            Get
                Return m_min
            End Get
            Set(ByVal value As Integer)
                m_min = value
            End Set
        End Property
        Public Property Message() As String Implements IStepProgressor.Message
            Get
                Return m_msg
            End Get
            Set(ByVal value As String)
                m_msg = value
                m_owner.OnChanged()
            End Set
        End Property
        Public Property Position() As Integer Implements IStepProgressor.Position
            Get
                Return m_pos
            End Get
            Set(ByVal value As Integer)
                m_pos = value
                m_owner.OnChanged()
            End Set
        End Property
        Public Property StepValue() As Integer Implements IStepProgressor.StepValue
            Get
                Return m_step
            End Get
            Set(ByVal value As Integer)
                m_step = value
            End Set
        End Property
        Public Sub [Step]() Implements IStepProgressor.Step
            Position = Math.Min(m_max, m_pos + m_step)
        End Sub
    End Class

    ''' <summary>
    ''' A progress window: title, description, message, a bar over MinRange..MaxRange and a Cancel button when
    ''' CancelEnabled. It shows on ShowDialog/Show (or the first Step) and closes on HideDialog/Hide.
    ''' </summary>
    Public Class ProgressDialog
        Inherits Form
        Implements IProgressDialog2
        Implements IStepProgressor
        Private ReadOnly m_cancel As ITrackCancel
        Private ReadOnly m_desc As New Label()
        Private ReadOnly m_msg As New Label()
        Private ReadOnly m_bar As New ProgressBar()
        Private ReadOnly m_btnCancel As New Button()
        Private m_step As Integer = 1
        Private m_anim As esriProgressAnimationTypes

        Public Sub New(ByVal trackCancel As ITrackCancel)
            m_cancel = trackCancel
            Text = ""
            FormBorderStyle = FormBorderStyle.FixedDialog
            StartPosition = FormStartPosition.CenterScreen
            ClientSize = New Size(380, 120)
            ShowInTaskbar = False
            TopMost = True
            m_desc.SetBounds(10, 8, 360, 20)
            m_msg.SetBounds(10, 30, 360, 20)
            m_bar.SetBounds(10, 55, 360, 20)
            m_bar.Minimum = 0
            m_bar.Maximum = 100
            m_btnCancel.Text = "Cancel"
            m_btnCancel.SetBounds(290, 85, 80, 26)
            m_btnCancel.Visible = False
            AddHandler m_btnCancel.Click, AddressOf CancelClicked
            Controls.AddRange(New Control() {m_desc, m_msg, m_bar, m_btnCancel})
        End Sub

        ''' <summary>True once the person pressed Cancel.</summary>
        Public ReadOnly Property Cancelled() As Boolean
            Get
                Return TypeOf m_cancel Is Global.ESRI.ArcGIS.Display.CancelTracker AndAlso CType(m_cancel, Global.ESRI.ArcGIS.Display.CancelTracker).Cancelled
            End Get
        End Property

        Private Sub CancelClicked(ByVal sender As Object, ByVal e As EventArgs)
            If TypeOf m_cancel Is Global.ESRI.ArcGIS.Display.CancelTracker Then CType(m_cancel, Global.ESRI.ArcGIS.Display.CancelTracker).Cancel()
        End Sub

        Private Sub ShowNow()
            If IsDisposed Then Return
            If Not Visible Then MyBase.Show()
            Refresh()
        End Sub

        ''' <summary>
        ''' In this stub the value is only stored and the window shows no animation, whereas the
        ''' host's progress dialog plays the chosen animation.
        ''' </summary>
        Public Property Animation() As esriProgressAnimationTypes Implements IProgressDialog2.Animation
            Get
                Return m_anim
            End Get
            Set(ByVal value As esriProgressAnimationTypes)
                m_anim = value
            End Set
        End Property
        Public Property CancelEnabled() As Boolean Implements IProgressDialog2.CancelEnabled
            Get
                Return m_btnCancel.Visible
            End Get
            Set(ByVal value As Boolean)
                m_btnCancel.Visible = value
            End Set
        End Property
        Public Property Description() As String Implements IProgressDialog2.Description
            Get
                Return m_desc.Text
            End Get
            Set(ByVal value As String)
                m_desc.Text = value
                If Visible Then Refresh()
            End Set
        End Property
        Public Property Title() As String Implements IProgressDialog2.Title
            Get
                Return Text
            End Get
            Set(ByVal value As String)
                Text = value
            End Set
        End Property
        Public Sub HideDialog() Implements IProgressDialog2.HideDialog
            ' The window is done with once hidden: closing it releases it.
            If Not IsDisposed AndAlso Visible Then Close()
        End Sub
        Public Overloads Sub ShowDialog() Implements IProgressDialog2.ShowDialog
            ShowNow()
        End Sub
        Public Overloads Sub Hide() Implements IStepProgressor.Hide
            HideDialog()
        End Sub
        Public Overloads Sub Show() Implements IStepProgressor.Show
            ShowNow()
        End Sub
        Public Property MaxRange() As Integer Implements IStepProgressor.MaxRange
            Get
                Return m_bar.Maximum
            End Get
            Set(ByVal value As Integer)
                If value < m_bar.Minimum Then m_bar.Minimum = value
                m_bar.Maximum = value
            End Set
        End Property
        Public Property MinRange() As Integer Implements IStepProgressor.MinRange
            Get
                Return m_bar.Minimum
            End Get
            Set(ByVal value As Integer)
                If value > m_bar.Maximum Then m_bar.Maximum = value
                m_bar.Minimum = value
            End Set
        End Property
        Public Property Message() As String Implements IStepProgressor.Message
            Get
                Return m_msg.Text
            End Get
            Set(ByVal value As String)
                m_msg.Text = value
                If Visible Then Refresh()
            End Set
        End Property
        Public Property Position() As Integer Implements IStepProgressor.Position
            Get
                Return m_bar.Value
            End Get
            Set(ByVal value As Integer)
                m_bar.Value = Math.Max(m_bar.Minimum, Math.Min(m_bar.Maximum, value))
                If Visible Then Refresh()
            End Set
        End Property
        Public Property StepValue() As Integer Implements IStepProgressor.StepValue
            Get
                Return m_step
            End Get
            Set(ByVal value As Integer)
                m_step = value
            End Set
        End Property
        Public Sub [Step]() Implements IStepProgressor.Step
            Position = m_bar.Value + m_step
            ShowNow()
        End Sub
    End Class
End Namespace
