' Stand-in for notepad.exe, the text viewer the report buttons start with a file as argument (001 frmReports,
' frmSAReports: Process.Start("notepad.exe", file)): a window with a read-only text box showing the file.
' Built as NotepadViewer.exe and started by notepad.sh, which the build installs as notepad.exe.
' Exit code 1 with a message when the file can't be read.
Module Notepad

    Function Main(ByVal args() As String) As Integer
        Dim strFile As String = String.Join(" ", args).Trim(""""c)
        Dim strText As String
        Try
            strText = File.ReadAllText(strFile)
        Catch ex As Exception
            MessageBox.Show("Cannot open " & strFile & ": " & ex.Message, "Notepad")
            Return 1
        End Try

        Dim frm As New Form
        frm.Text = Path.GetFileName(strFile) & " - Notepad"
        frm.Size = New Size(800, 600)
        Dim txt As New TextBox
        txt.Multiline = True
        txt.ReadOnly = True
        txt.ScrollBars = ScrollBars.Both
        txt.WordWrap = False
        txt.Font = New Font(FontFamily.GenericMonospace, 9)
        txt.Dock = DockStyle.Fill
        txt.Text = strText.Replace(vbCrLf, vbLf).Replace(vbLf, vbCrLf)
        txt.Select(0, 0)
        frm.Controls.Add(txt)
        Application.Run(frm)
        Return 0
    End Function

End Module
