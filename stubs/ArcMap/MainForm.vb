' Stand-in for the host program (the map application): its window. A File menu (new, open, save the map document),
' an Editor menu (the editor's Stop Editing), the add-ins' toolbar as a menu bar, the layer list (table of contents),
' a map panel that draws nothing but passes its mouse events to the current tool, a status bar, and the Customize list
' of every command by category.
Imports ESRI.ArcGIS.Framework
Imports ESRI.ArcGIS.SystemUI
Imports ESRI.ArcGIS.Carto

Public Class MainForm
    Inherits Form
    Private ReadOnly m_host As Host
    Private ReadOnly m_menu As New MenuStrip()
    Private ReadOnly m_toolbar As New MenuStrip()
    Private ReadOnly m_split As New SplitContainer()
    Private ReadOnly m_toc As New ListBox()
    Private ReadOnly m_map As New Panel()
    Private ReadOnly m_status As New StatusStrip()
    Private ReadOnly m_msg As New ToolStripStatusLabel()
    Private ReadOnly m_tool As New ToolStripStatusLabel()
    Private ReadOnly m_xy As New ToolStripStatusLabel()
    Private ReadOnly m_progress As New ToolStripProgressBar()

    Public Sub New(ByVal host As Host)
        m_host = host
        Text = host.Application.Caption
        ClientSize = New Size(1000, 700)
        m_split.Dock = DockStyle.Fill
        m_split.FixedPanel = FixedPanel.Panel1
        m_toc.Dock = DockStyle.Fill
        m_toc.IntegralHeight = False
        m_map.Dock = DockStyle.Fill
        m_map.BackColor = Color.White
        m_map.BorderStyle = BorderStyle.FixedSingle
        m_split.Panel1.Controls.Add(m_toc)
        m_split.Panel2.Controls.Add(m_map)
        m_msg.Spring = True
        m_msg.TextAlign = ContentAlignment.MiddleLeft
        m_progress.Visible = False
        m_status.Items.AddRange(New ToolStripItem() {m_msg, m_progress, m_tool, m_xy})
        m_toolbar.Dock = DockStyle.Top
        m_menu.Dock = DockStyle.Top
        Controls.Add(m_split)
        Controls.Add(m_toolbar)
        Controls.Add(m_menu)
        Controls.Add(m_status)
        MainMenuStrip = m_menu

        Dim app = host.Application
        app.MxDocument.Map.HostDisplay.Control = m_map
        AddHandler app.CaptionChanged, Sub() Text = app.Caption
        AddHandler app.CurrentToolChanged, Sub() m_tool.Text = If(app.CurrentTool Is Nothing, "", "Tool: " & app.CurrentTool.Caption)
        AddHandler app.MxDocument.ContentsChanged, Sub() RefreshLayers()
        AddHandler app.MxDocument.Map.LayersChanged, Sub() RefreshLayers()
        AddHandler app.HostStatusBar.Changed, Sub() ShowStatus()
        AddHandler m_map.MouseDown, AddressOf MapMouseDown
        AddHandler m_map.MouseMove, AddressOf MapMouseMove
        AddHandler m_map.MouseUp, AddressOf MapMouseUp
        AddHandler m_map.DoubleClick, Sub() WithTool(Sub(t) t.OnDblClick())
        KeyPreview = True
        AddHandler KeyDown, Sub(s, e) WithTool(Sub(t) t.OnKeyDown(e.KeyValue, ShiftOf(e.Modifiers)))
        AddHandler KeyUp, Sub(s, e) WithTool(Sub(t) t.OnKeyUp(e.KeyValue, ShiftOf(e.Modifiers)))
    End Sub

    ''' <summary>Builds the File menu, the Editor menu, the Customize entry and the toolbar's menus.</summary>
    Public Sub BuildMenus()
        m_menu.Items.Clear()
        Dim file As New ToolStripMenuItem("File")
        ' New opens a document from the first template without asking, whereas ArcMap first shows
        ' its New Document dialog so the user can pick a template.
        file.DropDownItems.Add("New", Nothing, Sub() Guard(Sub() m_host.Application.NewDocument(False, m_host.Application.Templates.Item(0))))
        file.DropDownItems.Add("Open...", Nothing, Sub() Guard(Sub() m_host.Application.OpenDocument()))
        file.DropDownItems.Add("Save", Nothing, Sub() Guard(Sub() m_host.Application.SaveDocument()))
        file.DropDownItems.Add("Save As...", Nothing, Sub() Guard(AddressOf SaveAs))
        file.DropDownItems.Add(New ToolStripSeparator())
        file.DropDownItems.Add("Exit", Nothing, Sub() Close())
        m_menu.Items.Add(file)
        m_menu.Items.Add(MakeItem(New HostMenuItem With {.SubMenu = m_host.EditorMenu}))
        Dim tools As New ToolStripMenuItem("Tools")
        tools.DropDownItems.Add("Customize...", Nothing, Sub() ShowCustomize())
        m_menu.Items.Add(tools)

        m_toolbar.Items.Clear()
        Dim tb As HostMenu = m_host.Toolbar
        If tb Is Nothing Then
            m_toolbar.Items.Add(New ToolStripLabel("(toolbar " & Host.ToolbarProgId & " not loaded)"))
        Else
            m_toolbar.Items.Add(New ToolStripLabel(tb.Caption & ":"))
            For Each it As HostMenuItem In tb.Items
                m_toolbar.Items.Add(MakeItem(it))
            Next
        End If
        If m_host.Errors.Count > 0 Then m_msg.Text = String.Join("; ", m_host.Errors)
    End Sub

    Private Function MakeItem(ByVal it As HostMenuItem) As ToolStripMenuItem
        Dim mi As New ToolStripMenuItem(SafeCaption(it))
        mi.Tag = it
        If it.LoadError IsNot Nothing Then mi.ToolTipText = it.ProgId & ": " & it.LoadError
        If it.SubMenu IsNot Nothing Then
            For Each child As HostMenuItem In it.SubMenu.Items
                If child.Group AndAlso mi.DropDownItems.Count > 0 Then mi.DropDownItems.Add(New ToolStripSeparator())
                mi.DropDownItems.Add(MakeItem(child))
            Next
            ' Enabled is asked each time the menu opens, as the host does.
            AddHandler mi.DropDownOpening, Sub()
                                               For Each sub1 As ToolStripItem In mi.DropDownItems
                                                   Dim h As HostMenuItem = TryCast(sub1.Tag, HostMenuItem)
                                                   If h IsNot Nothing Then sub1.Enabled = h.IsEnabled()
                                               Next
                                           End Sub
        Else
            ' Enabled of an item that sits outside any drop-down menu is read only here, once,
            ' when the bar is built. ArcMap keeps asking each command for Enabled while it runs,
            ' so this item stays greyed out or live even after a flag such as bProjectSetup
            ' changes.
            mi.Enabled = it.IsEnabled()
            AddHandler mi.Click, Sub() RunItem(it.Item)
        End If
        Return mi
    End Function

    Private Shared Function SafeCaption(ByVal it As HostMenuItem) As String
        Try
            Return If(it.Caption, it.ProgId)
        Catch
            Return it.ProgId
        End Try
    End Function

    Private Sub RunItem(ByVal item As CommandItem)
        If item Is Nothing Then Return
        Guard(Sub() item.Execute())
    End Sub

    Private Sub Guard(ByVal action As Action)
        Try
            action()
        Catch ex As Exception
            MessageBox.Show(Me, ex.ToString(), "ArcMap", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub SaveAs()
        Using dlg As New SaveFileDialog()
            dlg.Filter = "ArcMap Documents (*.mxd)|*.mxd"
            If dlg.ShowDialog(Me) = DialogResult.OK Then m_host.Application.SaveDocument(dlg.FileName)
        End Using
    End Sub

    Private Sub RefreshLayers()
        If InvokeRequired Then
            BeginInvoke(New Action(AddressOf RefreshLayers))
            Return
        End If
        Dim map As IMap = m_host.Application.Document.FocusMap
        m_toc.BeginUpdate()
        m_toc.Items.Clear()
        For i As Integer = 0 To map.LayerCount - 1
            Dim lyr As ILayer = map.Layer(i)
            Dim kind As String = If(TypeOf lyr Is IRasterLayer, "raster", If(TypeOf lyr Is IFeatureLayer, "features", "layer"))
            m_toc.Items.Add(lyr.Name & "  (" & kind & ")")
        Next
        m_toc.EndUpdate()
    End Sub

    Private Sub ShowStatus()
        Dim sb = m_host.Application.HostStatusBar
        m_msg.Text = sb.Message(0)
        Dim p = sb.Progress
        m_progress.Visible = p.Visible
        If p.Visible Then
            m_progress.Minimum = Math.Min(p.MinRange, p.MaxRange)
            m_progress.Maximum = Math.Max(p.MinRange, p.MaxRange)
            m_progress.Value = Math.Max(m_progress.Minimum, Math.Min(m_progress.Maximum, p.Position))
            If p.Message <> "" Then m_msg.Text = p.Message
        End If
        m_status.Refresh()
    End Sub

    Private Sub WithTool(ByVal action As Action(Of ITool))
        Dim item As ICommandItem = m_host.Application.CurrentTool
        If item Is Nothing OrElse Not TypeOf item.Command Is ITool OrElse m_host.Application.MxDocument.Map.HostDisplay.Tracking Then Return
        Guard(Sub() action(CType(item.Command, ITool)))
    End Sub

    Private Shared Function ButtonOf(ByVal b As MouseButtons) As Integer
        Select Case b
            Case MouseButtons.Left : Return 1
            Case MouseButtons.Right : Return 2
            Case MouseButtons.Middle : Return 4
        End Select
        Return 0
    End Function

    Private Shared Function ShiftOf(ByVal k As Keys) As Integer
        Dim s As Integer = 0
        If (k And Keys.Shift) = Keys.Shift Then s = s Or 1
        If (k And Keys.Control) = Keys.Control Then s = s Or 2
        If (k And Keys.Alt) = Keys.Alt Then s = s Or 4
        Return s
    End Function

    Private Sub MapMouseDown(ByVal sender As Object, ByVal e As MouseEventArgs)
        Dim shift As Integer = ShiftOf(Control.ModifierKeys)
        If e.Button = MouseButtons.Right Then
            WithTool(Sub(t) t.OnContextMenu(e.X, e.Y))
            Return
        End If
        WithTool(Sub(t) t.OnMouseDown(ButtonOf(e.Button), shift, e.X, e.Y))
    End Sub

    Private Sub MapMouseMove(ByVal sender As Object, ByVal e As MouseEventArgs)
        Dim xy() As Double = m_host.Application.MxDocument.Map.HostDisplay.ToMapXY(e.X, e.Y)
        m_xy.Text = String.Format(Globalization.CultureInfo.InvariantCulture, "{0:0.###}, {1:0.###}", xy(0), xy(1))
        WithTool(Sub(t) t.OnMouseMove(ButtonOf(e.Button), ShiftOf(Control.ModifierKeys), e.X, e.Y))
    End Sub

    Private Sub MapMouseUp(ByVal sender As Object, ByVal e As MouseEventArgs)
        If e.Button = MouseButtons.Right Then Return
        WithTool(Sub(t) t.OnMouseUp(ButtonOf(e.Button), ShiftOf(Control.ModifierKeys), e.X, e.Y))
    End Sub

    ''' <summary>The Customize list: every command of the add-ins by category; Run clicks the one picked.</summary>
    Private Sub ShowCustomize()
        Using f As New Form(), lv As New ListView(), run As New Button()
            f.Text = "Customize"
            f.ClientSize = New Size(640, 480)
            f.StartPosition = FormStartPosition.CenterParent
            lv.View = View.Details
            lv.FullRowSelect = True
            lv.Columns.Add("Command", 280)
            lv.Columns.Add("ProgId", 300)
            lv.SetBounds(8, 8, 624, 428)
            lv.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
            For Each kv In m_host.CommandsByCategory()
                Dim g As New ListViewGroup(kv.Key, kv.Key)
                lv.Groups.Add(g)
                For Each item As CommandItem In kv.Value
                    Dim cap As String
                    Try
                        cap = item.Caption
                    Catch
                        cap = item.ID
                    End Try
                    Dim lvi As New ListViewItem(New String() {cap, item.ID}, g)
                    lvi.Tag = item
                    lv.Items.Add(lvi)
                Next
            Next
            ' ArcMap's Customize dialog places commands on toolbars and menus and has no way to
            ' run them. This list instead runs the command picked, by a click on Run or a double
            ' click on a row, after checking its Enabled.
            run.Text = "Run"
            run.SetBounds(552, 444, 80, 28)
            run.Anchor = AnchorStyles.Bottom Or AnchorStyles.Right
            Dim picked As CommandItem = Nothing
            AddHandler run.Click, Sub()
                                      If lv.SelectedItems.Count = 0 Then Return
                                      picked = CType(lv.SelectedItems(0).Tag, CommandItem)
                                      f.DialogResult = DialogResult.OK
                                  End Sub
            AddHandler lv.DoubleClick, Sub() run.PerformClick()
            f.Controls.AddRange(New Control() {lv, run})
            If f.ShowDialog(Me) = DialogResult.OK AndAlso picked IsNot Nothing Then
                If TypeOf picked.Command Is ICommand AndAlso Not TryEnabled(picked) Then
                    MessageBox.Show(Me, picked.Caption & " is not enabled now.", "Customize")
                    Return
                End If
                RunItem(picked)
            End If
        End Using
    End Sub

    Private Shared Function TryEnabled(ByVal item As CommandItem) As Boolean
        Try
            Return CType(item.Command, ICommand).Enabled
        Catch
            Return False
        End Try
    End Function

    Protected Overrides Sub OnLoad(ByVal e As EventArgs)
        MyBase.OnLoad(e)
        m_split.SplitterDistance = 240
    End Sub

    Protected Overrides Sub OnFormClosed(ByVal e As FormClosedEventArgs)
        Try
            m_host.Shutdown()
        Catch
        End Try
        MyBase.OnFormClosed(e)
    End Sub
End Class
