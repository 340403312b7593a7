' Stand-in for the host program (the map application): its start. Argument: a map document (.mxd) to open.
Module Program
    Sub Main(ByVal args() As String)
        System.Windows.Forms.Application.EnableVisualStyles()
        Dim host As New Host()
        Dim form As New MainForm(host)
        host.Application.WindowHandle = CInt(form.Handle.ToInt64() And Integer.MaxValue)
        host.Start()
        form.BuildMenus()
        If args.Length > 0 Then host.Application.OpenDocument(args(0))
        ' An error that leaves a window's event is shown, as the host does, and the session goes on.
        AddHandler System.Windows.Forms.Application.ThreadException, Sub(s, e) MessageBox.Show(e.Exception.ToString(), "ArcMap", MessageBoxButtons.OK, MessageBoxIcon.Error)
        ' Mono's WinForms drops an open modal window's context when a dialog opened above it closes; every window shown
        ' from it afterwards is then sent back behind it (the land use window's second data source could not be reached).
        ' The host sets it again once the modal window is enabled again.
        Dim context As Reflection.FieldInfo = GetType(Form).GetField("context", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        If context IsNot Nothing Then AddHandler System.Windows.Forms.Application.Idle, Sub()
                                                                                        For Each f As Form In System.Windows.Forms.Application.OpenForms
                                                                                            If f.Modal AndAlso f.Enabled AndAlso context.GetValue(f) Is Nothing Then context.SetValue(f, New ApplicationContext())
                                                                                        Next
                                                                                    End Sub
        System.Windows.Forms.Application.Run(form)
    End Sub
End Module
