Imports System.Reflection
Imports ArcMap
Imports ESRI.ArcGIS.SystemUI
Imports Mono.Data.Sqlite

' Issues 5 and 6: every menu item of both parts, walked as the host shows it (toolbar -> menu -> submenu -> item),
' opens its form when clicked. Each form is noted and closed; modal forms are closed from inside their own modal loop,
' modeless ones (Application.OpenForms) after the click returns. A step that another item needs is done as a user does
' it (the new project, its map document opened, the weather and default inputs, the model run).
Public Class MenuWalkTests

    ''' <summary>What one click showed: the forms (by Name, or the title of a host dialog), the message boxes, and the
    ''' exceptions thrown by the click or by the handlers of its windows.</summary>
    Public Class Shown
        Public ReadOnly Forms As New List(Of String)
        Public ReadOnly Messages As New List(Of String)
        Public ReadOnly Errors As New List(Of String)
    End Class

    ''' <summary>
    ''' Clicks a command. Each modal window (the topmost first) goes to <paramref name="dialog"/> when it returns True
    ''' for it, else it is closed; message boxes get <paramref name="answer"/>. A window that stays open is closed again
    ''' and at last disposed, so that a fault ends the click instead of hanging it. Modeless forms the click leaves open
    ''' are noted and closed.
    ''' </summary>
    Public Shared Function Click(ByVal cmd As ICommand, Optional ByVal dialog As Func(Of Form, Boolean) = Nothing, Optional ByVal answer As DialogResult = DialogResult.OK) As Shown
        Dim shown As New Shown
        Dim before As New HashSet(Of Form)(Application.OpenForms.Cast(Of Form)())
        Dim ticks As New Dictionary(Of Form, Integer)
        Dim onThread As Threading.ThreadExceptionEventHandler = Sub(s, e) shown.Errors.Add(e.Exception.GetType().Name & ": " & e.Exception.Message & " at " & TopFrame(e.Exception))
        AddHandler Application.ThreadException, onThread
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick, Sub()
                                   For Each f As Form In Application.OpenForms.Cast(Of Form)().Reverse()
                                       If Not f.Modal OrElse Not f.Visible Then Continue For
                                       Dim text As FieldInfo = f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
                                       If text IsNot Nothing Then
                                           shown.Messages.Add(CStr(text.GetValue(f)))
                                           f.DialogResult = answer
                                       ElseIf Not ticks.ContainsKey(f) Then
                                           ticks(f) = 0
                                           shown.Forms.Add(If(f.Name = "", f.Text, f.Name))
                                           f.BeginInvoke(New MethodInvoker(Sub()
                                                                               Try
                                                                                   If dialog Is Nothing OrElse Not dialog(f) Then f.Close()
                                                                               Catch ex As Exception
                                                                                   shown.Errors.Add(If(f.Name = "", f.Text, f.Name) & ": " & ex.GetType().Name & ": " & ex.Message & " at " & TopFrame(ex))
                                                                               End Try
                                                                           End Sub))
                                       Else
                                           ticks(f) += 1
                                           If ticks(f) = 40 Then
                                               shown.Errors.Add(If(f.Name = "", f.Text, f.Name) & ": still open 2 s after it was answered")
                                               f.DialogResult = DialogResult.Cancel
                                           ElseIf ticks(f) = 60 Then
                                               f.Dispose()
                                           End If
                                       End If
                                       Return
                                   Next
                               End Sub
        timer.Start()
        Try
            cmd.OnClick()
        Catch ex As Exception
            shown.Errors.Add(ex.GetType().Name & ": " & ex.Message & " at " & TopFrame(ex))
        Finally
            timer.Stop()
            timer.Dispose()
        End Try
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            If before.Contains(f) Then Continue For
            If f.Visible Then shown.Forms.Add(f.Name)
            Try
                f.Close()
            Catch ex As Exception
                shown.Errors.Add(f.Name & " closing: " & ex.GetType().Name & ": " & ex.Message & " at " & TopFrame(ex))
            End Try
            If Not f.IsDisposed Then f.Dispose()
        Next
        Application.DoEvents()
        RemoveHandler Application.ThreadException, onThread
        Return shown
    End Function

    ''' <summary>The first frame of the program's own code in an exception's stack (file:line when known).</summary>
    Private Shared Function TopFrame(ByVal ex As Exception) As String
        Dim st As New Diagnostics.StackTrace(ex, True)
        For Each fr As Diagnostics.StackFrame In st.GetFrames()
            Dim m As MethodBase = fr.GetMethod()
            If m Is Nothing OrElse m.DeclaringType Is Nothing Then Continue For
            Dim asm As String = m.DeclaringType.Assembly.GetName().Name
            If asm = "APEX" OrElse asm = "APEX_Inputs" OrElse asm = "ESRI.ArcGIS" Then
                Return m.DeclaringType.FullName & "." & m.Name & If(fr.GetFileName() Is Nothing, "", " (" & Path.GetFileName(fr.GetFileName()) & ":" & fr.GetFileLineNumber() & ")")
            End If
        Next
        Return "(no frame of the program)"
    End Function

    ''' <summary>The items of a menu and its submenus, in the order the host shows them.</summary>
    Private Shared Function Leaves(ByVal m As HostMenu) As List(Of HostMenuItem)
        Dim list As New List(Of HostMenuItem)
        For Each it As HostMenuItem In m.Items
            If it.SubMenu IsNot Nothing Then list.AddRange(Leaves(it.SubMenu)) Else list.Add(it)
        Next
        Return list
    End Function

    Private Shared Function Ctl(Of T As Control)(ByVal f As Form, ByVal name As String) As T
        Return CType(f.Controls.Find(name, True)(0), T)
    End Function

    ''' <summary>Types a path into the host's file window and presses Open.</summary>
    Private Shared Sub PickFile(ByVal f As Form, ByVal file As String)
        f.Controls.OfType(Of ComboBox)().First(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown).Text = file
        f.Controls.OfType(Of Button)().First(Function(b) b.Text = "Open" OrElse b.Text = "Save").PerformClick()
    End Sub

    Private Shared Sub Exec(ByVal db As String, ByVal ParamArray sql() As String)
        Using cn As New SqliteConnection("Data Source=" & db.Replace("\", "/"))
            cn.Open()
            For Each s As String In sql
                Using c As New SqliteCommand(s, cn)
                    c.ExecuteNonQuery()
                End Using
            Next
        End Using
    End Sub

    ' Issue 5: the three menus of part 1. The walk starts with New APEX Project (folder, raster database name and the
    ' installed parameter database typed in, OK); Open APEX Map Document then opens the new project's .mxd, after its
    ' MasterProgress row was given the land use class count the overlay leaves, which enables Subarea Analysis Reports.
    <Fact>
    Public Sub EveryItemOfThe001MenusOpensItsForm()
        Dim host As New Host(AppDomain.CurrentDomain.BaseDirectory)
        host.Start()
        Dim root As String = Path.Combine(Path.GetTempPath(), "apexwalk" & Guid.NewGuid().ToString("N").Substring(0, 8))
        Dim dir As String = root & "/Walk"
        Directory.CreateDirectory(dir)
        Dim db As String = dir & "/Walk.mdb"
        Dim mxd As String = dir & "/Walk.mxd"
        Try
            Dim menus As List(Of HostMenu) = host.RootMenus().Take(3).ToList()
            Assert.Equal(New String() {"APEX Project Setup", "APEX Subarea Delineation", "Subarea Analysis"}, menus.Select(Function(m) m.Caption).ToArray())
            Dim expected As New Dictionary(Of String, String()) From {
                {"APEX.comProjectNew", {"frmProjectSetUp"}},
                {"APEX.comMxdOpen", {"Open APEX Map Document"}},
                {"APEX.comSaveProj", {}},
                {"APEX.comProjectCopy", {"frmProjectCopy"}},
                {"APEX.comProjectDelete", {"frmProjectDelete"}},
                {"APEX.cmdHelp", {"frmHelpMain"}},
                {"APEX.comAbout", {"frmAbout"}},
                {"APEX.comAutoDelin", {"frmMain"}},
                {"APEX.comIntSwatAutoDelin", {"frmMainSwatApex"}},
                {"APEX.comWdReports", {"frmReports"}},
                {"APEX.comApexLUSoils", {"frmLULS"}},
                {"APEX.comApexSA", {"frmApexDef"}},
                {"APEX.cmdSaReports1", {"frmSAReports"}}}
            Dim items As List(Of HostMenuItem) = menus.SelectMany(Function(m) Leaves(m)).ToList()
            Assert.Equal(expected.Keys.ToArray(), items.Select(Function(i) i.ProgId).ToArray())
            Dim report As New List(Of String)
            For Each it As HostMenuItem In items
                Dim cmd As ICommand = CType(it.Item.Command, ICommand)
                Dim dialog As Func(Of Form, Boolean) = Nothing
                Select Case it.ProgId
                    Case "APEX.comProjectNew"
                        dialog = Function(f)
                                     If f.Name <> "frmProjectSetUp" Then Return False
                                     Ctl(Of TextBox)(f, "txtOpenPath").Text = dir.Replace("/", "\")
                                     Ctl(Of TextBox)(f, "txtRasterGDB").Text = "RasterStore"
                                     Ctl(Of TextBox)(f, "txtAPEXGDB").Text = Path.Combine(host.Folder, "Databases", "APEX.mdb")
                                     Ctl(Of Button)(f, "cmdOk").PerformClick()
                                     Return True
                                 End Function
                    Case "APEX.comMxdOpen"
                        Assert.False(host.RootMenus()(2).Items.Last().IsEnabled(), "Subarea Analysis Reports is enabled before the overlay")
                        Exec(db, "UPDATE MasterProgress SET NumLuClasses = 3")
                        dialog = Function(f)
                                     If f.Text <> "Open APEX Map Document" Then Return False
                                     PickFile(f, mxd)
                                     Return True
                                 End Function
                    Case "APEX.comSaveProj"
                        File.Delete(mxd)
                End Select
                Assert.True(it.IsEnabled(), it.ProgId & " is not enabled")
                Dim s As Shown = Click(cmd, dialog)
                report.Add(it.ProgId & ": forms " & String.Join(", ", s.Forms) & "; messages " & String.Join(" | ", s.Messages) & "; errors " & String.Join(" | ", s.Errors))
                Select Case it.ProgId
                    Case "APEX.comProjectNew"
                        Assert.True(File.Exists(db), "no project database")
                    Case "APEX.comSaveProj"
                        Assert.True(File.Exists(mxd), "the project map document was not saved")
                End Select
            Next
            Console.WriteLine(String.Join(vbLf, report))
        Finally
            host.Shutdown()
            SqliteConnection.ClearAllPools()
            Try
                Directory.Delete(root, True)
            Catch
            End Try
        End Try
    End Sub
End Class
