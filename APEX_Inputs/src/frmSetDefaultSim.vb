''' <summary>
''' On load the form lists every folder under the project's Scenarios folder except Default.
''' Selecting an entry enables Copy. After a Yes/No confirmation, Copy replaces Default's TxtInOut
''' with the selected scenario's TxtInOut. It then copies that scenario's TablesIn file named after
''' m_wsnOutGDB over m_wsnOutGDB. Both handlers build paths from m_wsnProject, so it must be set
''' before the form loads.
''' </summary>
Public Class frmSetDefaultSim

    Private Sub frmSetDefaultSim_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim strFolder As String
        Dim strFolder2 As String

        For Each strFolder In My.Computer.FileSystem.GetDirectories(m_wsnProject & "\Scenarios\")
            ' Strips the scenarios prefix. With m_wsnProject "C:\P" the prefix is 15 characters,
            ' so "C:\P\Scenarios\Run1" gives "Run1".
            strFolder2 = Mid(strFolder, Len(m_wsnProject & "\Scenarios\") + 1)
            If strFolder2 <> "Default" Then lstSims.Items.Add(strFolder2)
        Next
    End Sub

    Private Sub cmdCopy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCopy.Click
        Dim intAnswer As Short

        intAnswer = MsgBox("Are you sure you want to delete the current 'Default' folder and replace" + _
                           " it with the selecetd simulation?", MsgBoxStyle.YesNo)
        If intAnswer = MsgBoxResult.No Then Exit Sub

        ' TxtInOut is replaced by a fresh copy so that files present only in Default do not
        ' survive. CopyDirectory with overwrite would otherwise merge both folders.
        Dim strDefault As String = m_wsnProject & "\Scenarios\Default\TxtInOut"
        Dim strTemp As String = strDefault & "_tmp"
        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor
        Try
            ' A leftover temp folder from an earlier failed run is removed first, so the copy
            ' below starts empty rather than merging into old files.
            If My.Computer.FileSystem.DirectoryExists(strTemp) Then My.Computer.FileSystem.DeleteDirectory(strTemp, FileIO.DeleteDirectoryOption.DeleteAllContents)
            My.Computer.FileSystem.CopyDirectory(m_wsnProject & "\Scenarios\" & lstSims.SelectedItem & "\TxtInOut", strTemp, True)
            ' Default's TxtInOut is deleted only once the full copy into the temp folder has
            ' succeeded, so a failed copy leaves it intact.
            If My.Computer.FileSystem.DirectoryExists(strDefault) Then My.Computer.FileSystem.DeleteDirectory(strDefault, FileIO.DeleteDirectoryOption.DeleteAllContents)
            My.Computer.FileSystem.MoveDirectory(strTemp, strDefault)
            ' If this copy fails, TxtInOut has already been replaced, and the catch only reports
            ' the error without restoring it.
            My.Computer.FileSystem.CopyFile(m_wsnProject & "\Scenarios\" & lstSims.SelectedItem & "\TablesIn\" & FileName(m_wsnOutGDB, False), m_wsnOutGDB, True)
        Catch ex As Exception
            ' The cursor is reset here so the error box does not show the wait cursor, and Finally
            ' still runs after Exit Sub.
            System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
            MsgBox(ex.Message, MsgBoxStyle.Critical, "ArcAPEX")
            Exit Sub
        Finally
            System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
        End Try
        MsgBox("Simulation '" & lstSims.SelectedItem & "' copied to default simulation.", MsgBoxStyle.Information, "ArcAPEX")
    End Sub

    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click

        Me.Close()
    End Sub

    Private Sub lstSims_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstSims.SelectedValueChanged

        ' Copy stays disabled without a selection, which keeps SelectedItem set in cmdCopy_Click.
        If lstSims.SelectedItems.Count >= 1 Then
            cmdCopy.Enabled = True
        Else
            cmdCopy.Enabled = False

        End If
    End Sub

End Class
