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
        System.Windows.Forms.Application.Run(form)
    End Sub
End Module
