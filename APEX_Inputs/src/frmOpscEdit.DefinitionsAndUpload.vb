' Shows help for the operation-parameter text boxes and imports operation schedules from files.
' Each help handler drops the three-character control prefix to get a key such as "OPV6", then
' uses it to look up a description, range or definition. cmdUpload_Click parses an .OPC file into
' one new tbOpsccom header row and a run of tbApexOpsc operation rows that share a new OPS_ID. It
' removes those added rows if parsing fails, then rebuilds lstOPS_ID and saves both tables through
' their adapters. The IAUI text handler shows the management name of the matching tbTillCom row
' next to the box.
Imports Microsoft.VisualBasic.DateAndTime
Imports System.Data.OleDb
Imports System.IO
Partial Public Class frmOpscEdit
    Inherits System.Windows.Forms.Form

#Region "Text Boxes"


    ''' <summary>
    ''' The hover tooltip text is rebuilt on every entry. For example, txtOPV6 gives the key "OPV6",
    ''' and the tip becomes its description, then ": Min ", the minimum, " Max ", the maximum, and
    ''' the double-click hint.
    ''' </summary>
    Private Sub txtOPV6_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtOPV6.MouseEnter
        Dim txtbox As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(CType(sender, Control), htDescription(txtbox) & ": Min " & _
            htMin(txtbox) & " Max " & htMax(txtbox) & ". Double-click for Parameter Detail.")
    End Sub

    Private Sub txtOPV7_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtOPV7.MouseEnter
        Dim txtbox As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(CType(sender, Control), htDescription(txtbox) & ": Min " & _
            htMin(txtbox) & " Max " & htMax(txtbox) & ". Double-click for Parameter Detail.")
    End Sub

    Private Sub txtOPV8_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtOPV8.MouseEnter
        Dim txtbox As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(CType(sender, Control), htDescription(txtbox) & ": Min " & _
            htMin(txtbox) & " Max " & htMax(txtbox) & ". Double-click for Parameter Detail.")
    End Sub

    ''' <summary>
    ''' Each double-click handler writes the key, a colon and its htDef entry into txtDef. For
    ''' example, double-clicking txtIAUI shows "IAUI:" followed by that parameter's definition.
    ''' </summary>
    Private Sub txtIAUI_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtIAUI.DoubleClick
        Dim txtbox As String = sender.Name.Substring(3)
        txtDef.Text = txtbox & ":" & htDef(txtbox)
    End Sub

    Private Sub txtIAUF_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtIAUF.DoubleClick
        Dim txtbox As String = sender.Name.Substring(3)
        txtDef.Text = txtbox & ":" & htDef(txtbox)
    End Sub

    Private Sub txtIAMF_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtIAMF.DoubleClick
        Dim txtbox As String = sender.Name.Substring(3)
        txtDef.Text = txtbox & ":" & htDef(txtbox)
    End Sub

    Private Sub txtISPF_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtISPF.DoubleClick
        Dim txtbox As String = sender.Name.Substring(3)
        txtDef.Text = txtbox & ":" & htDef(txtbox)
    End Sub

    Private Sub txtILQF_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtILQF.DoubleClick
        Dim txtbox As String = sender.Name.Substring(3)
        txtDef.Text = txtbox & ":" & htDef(txtbox)
    End Sub

    Private Sub txtIAUL_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtIAUL.DoubleClick
        Dim txtbox As String = sender.Name.Substring(3)
        txtDef.Text = txtbox & ":" & htDef(txtbox)
    End Sub

    Private Sub txtJX1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtJX1.DoubleClick
        Dim txtbox As String = sender.Name.Substring(3)
        txtDef.Text = txtbox & ":" & htDef(txtbox)
    End Sub

    Private Sub txtJX2_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtJX2.DoubleClick
        Dim txtbox As String = sender.Name.Substring(3)
        txtDef.Text = txtbox & ":" & htDef(txtbox)
    End Sub

    Private Sub txtJX3_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtJX3.DoubleClick
        Dim txtbox As String = sender.Name.Substring(3)
        txtDef.Text = txtbox & ":" & htDef(txtbox)
    End Sub

    Private Sub txtJX4_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtJX4.DoubleClick
        Dim txtbox As String = sender.Name.Substring(3)
        txtDef.Text = txtbox & ":" & htDef(txtbox)
    End Sub

    Private Sub txtJX5_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtJX5.DoubleClick
        Dim txtbox As String = sender.Name.Substring(3)
        txtDef.Text = txtbox & ":" & htDef(txtbox)
    End Sub

    Private Sub txtJX6_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtJX6.DoubleClick
        Dim txtbox As String = sender.Name.Substring(3)
        txtDef.Text = txtbox & ":" & htDef(txtbox)
    End Sub

    Private Sub txtJX7_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtJX7.DoubleClick
        Dim txtbox As String = sender.Name.Substring(3)
        txtDef.Text = txtbox & ":" & htDef(txtbox)
    End Sub

    Private Sub txtLUN_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtLUN.DoubleClick
        Dim txtbox As String = sender.Name.Substring(3)
        txtDef.Text = txtbox & ":" & htDef(txtbox)
    End Sub

    Private Sub txtOPV1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtOPV1.DoubleClick
        Dim txtbox As String = sender.Name.Substring(3)
        txtDef.Text = txtbox & ":" & htDef(txtbox)
    End Sub

    Private Sub txtOPV2_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtOPV2.DoubleClick
        Dim txtbox As String = sender.Name.Substring(3)
        txtDef.Text = txtbox & ":" & htDef(txtbox)
    End Sub

    Private Sub txtOPV3_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtOPV3.DoubleClick
        Dim txtbox As String = sender.Name.Substring(3)
        txtDef.Text = txtbox & ":" & htDef(txtbox)
    End Sub

    Private Sub txtOPV4_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtOPV4.DoubleClick
        Dim txtbox As String = sender.Name.Substring(3)
        txtDef.Text = txtbox & ":" & htDef(txtbox)
    End Sub

    Private Sub txtOPV5_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtOPV5.DoubleClick
        Dim txtbox As String = sender.Name.Substring(3)
        txtDef.Text = txtbox & ":" & htDef(txtbox)
    End Sub

    Private Sub txtOPV6_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtOPV6.DoubleClick
        Dim txtbox As String = sender.Name.Substring(3)
        txtDef.Text = txtbox & ":" & htDef(txtbox)
    End Sub

    Private Sub txtOPV7_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtOPV7.DoubleClick
        Dim txtbox As String = sender.Name.Substring(3)
        txtDef.Text = txtbox & ":" & htDef(txtbox)
    End Sub

    Private Sub txtOPV8_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtOPV8.DoubleClick
        Dim txtbox As String = sender.Name.Substring(3)
        txtDef.Text = txtbox & ":" & htDef(txtbox)
    End Sub


    ''' <summary>
    ''' Imports an .OPC file as a new operation schedule. The file's first line is the description,
    ''' the second line holds seven fixed-width header fields, and each later line is one operation
    ''' until a line beginning " 0" or the end of the file.
    ''' </summary>
    Private Sub cmdUpload_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdUpload.Click


        Dim FileName As String
        Dim APEX_Name As String
        Dim APEX_Desc As String
        Dim Operation As String
        Dim Sequence As String
        Dim i As Integer
        Dim j As Integer

        Dim dtr As DataRowView
        Dim OpsID As Integer
        Dim LUN As Integer
        Dim IAUI As Integer

        Dim IAUF As Integer
        Dim IAMF As Integer
        Dim ISPF As Integer
        Dim ILQF As Integer
        Dim IAUL As Integer
        Dim JX1 As Integer
        Dim JX2 As Integer
        Dim JX3 As Integer
        Dim JX4 As Integer
        Dim JX5 As Integer
        Dim JX6 As Integer
        Dim JX7 As Integer
        Dim OPV1 As Integer
        Dim OPV2 As Integer
        Dim OPV3 As Integer
        Dim OPV4 As Integer
        Dim OPV5 As Integer
        Dim OPV6 As Integer
        Dim OPV7 As Integer
        Dim OPV8 As Integer
        Dim OpID As Integer
        Dim IHC As Integer
        Dim rTillCom() As DataRow
        Dim rOpCode() As DataRow
        Dim aflag As Boolean = False
        Dim APEX_SeqName As String
        Dim n As Integer
        Dim InFile As StreamReader

        ' RestoreDirectory is False, so the folder the user browses to may become the process's
        ' current directory after the dialog closes.
        OpenFileDialog1.InitialDirectory = m_wsnProject
        OpenFileDialog1.Filter = "APEX Operation File (*.OPC)|*.opc"
        OpenFileDialog1.RestoreDirectory = False

        If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            FileName = OpenFileDialog1.FileName
            'Get the APEX operation schedule name from the user
            Do While aflag = False
                ' The prompt repeats until the name has at most 8 characters, so "NewOp" (5) is
                ' accepted and "Schedule1" (9) asks again. An empty reply, which is also what
                ' Cancel returns, leaves the method before anything is added.
                APEX_SeqName = InputBox("Enter the new Operation Schedule name (8 character max):", "Operation Schedule Name", "NewOp")
                If APEX_SeqName = "" Then Exit Sub
                If Len(APEX_SeqName) <= 8 Then
                    aflag = True
                Else
                    MsgBox("The operation schedule name must be 8 characters or less.", MsgBoxStyle.Information, "ArcApex")
                End If
            Loop

            'Add segment to the APEX seguence file (OPSCCOM)

            OpsID = tbOpsccom.Rows(tbOpsccom.Rows.Count - 1)("OPS_ID") + 1

            ' OpsID was set above to one more than the OPS_ID of the last row in table order, and
            ' it tags every row added below.
            InFile = New StreamReader(FileName)
            ' If any read, conversion or lookup in this block throws, the Catch removes the rows
            ' added under OpsID and rethrows, so neither table keeps a partial schedule.
            Try
            Operation = InFile.ReadLine()       'reads in Operation Description
            APEX_Desc = Trim(Operation)
            Sequence = InFile.ReadLine()
            ' The second line is read as 4-character columns: 1-4 LUN, 5-8 IAUI, 9-12 IAUF, and so
            ' on up to 25-28 IAUL. CInt throws on a blank or non-numeric field, which sends
            ' control to the Catch.
            LUN = CInt(Mid(Sequence, 1, 4))
            IAUI = CInt(Mid(Sequence, 5, 4))
            IAUF = CInt(Mid(Sequence, 9, 4))
            IAMF = CInt(Mid(Sequence, 13, 4))
            ISPF = CInt(Mid(Sequence, 17, 4))
            ILQF = CInt(Mid(Sequence, 21, 4))
            IAUL = CInt(Mid(Sequence, 25, 4))

            'Adds a new segment (row) to the table
            vueOpsccom = New DataView
            ' AddNew on a view over tbOpsccom creates the header row, and EndEdit commits it to
            ' the table with state Added, which is what the rollback looks for.
            vueOpsccom.Table = tbOpsccom
            vueOpsccom.RowFilter = "OPS_ID >= 0"
            dtr = vueOpsccom.AddNew
            dtr("OPS_ID") = OpsID
            dtr("NAME") = APEX_SeqName
            dtr("DESC") = APEX_Desc
            dtr.EndEdit()

            ' Operation IDs continue from the first column of the row with the highest OPID, so
            ' new rows get i, i+1 and so on.
            rOpCode = tbApexOpsc.Select("OPID >= 0", "OPID DESC")
            i = rOpCode(0)(0) + 1

            ' The third line is the first operation line.
            Sequence = InFile.ReadLine()
            ' The operation list ends at a line whose first two characters are " 0", or at the end
            ' of the file; every line before it becomes one operation row.
            Do While Sequence IsNot Nothing AndAlso Strings.Left(Sequence, 2) <> " 0"      'the next line is not Zero so there are joint operations
                vueEditOp = New DataView
                vueEditOp.Table = tbApexOpsc
                vueEditOp.RowFilter = "OPID >= 0"
                dtr = vueEditOp.AddNew

                dtr("OPID") = i
                dtr("OPS_ID") = OpsID
                dtr("LUN") = LUN
                dtr("IAUI") = IAUI
                dtr("IAUF") = IAUF
                dtr("IAMF") = IAMF
                dtr("ISPF") = ISPF
                dtr("ILQF") = ILQF
                dtr("IAUL") = IAUL
                ' These fields use Val instead of CInt, so a blank or short line gives 0 rather
                ' than an error. The widths are 2, 2, 2, 5, 5, 5, 5, then 9 for OPV1 and 8 for
                ' each later OPV, so OPV2 starts at column 27+9=36 and OPV8 at 84.
                dtr("JX1") = Val(Mid$(Sequence, 1, 2))
                dtr("JX2") = Val(Mid$(Sequence, 3, 2))
                dtr("JX3") = Val(Mid$(Sequence, 5, 2))
                dtr("JX4") = Val(Mid$(Sequence, 7, 5))
                dtr("JX5") = Val(Mid$(Sequence, 12, 5))
                dtr("JX6") = Val(Mid$(Sequence, 17, 5))
                dtr("JX7") = Val(Mid$(Sequence, 22, 5))
                dtr("OPV1") = Val(Mid$(Sequence, 27, 9))
                dtr("OPV2") = Val(Mid$(Sequence, 36, 8))
                dtr("OPV3") = Val(Mid$(Sequence, 44, 8))
                dtr("OPV4") = Val(Mid$(Sequence, 52, 8))
                dtr("OPV5") = Val(Mid$(Sequence, 60, 8))
                dtr("OPV6") = Val(Mid$(Sequence, 68, 8))
                dtr("OPV7") = Val(Mid$(Sequence, 76, 8))
                dtr("OPV8") = Val(Mid$(Sequence, 84, 8))
                ' The JX4 field (columns 7-11) is taken as a tillage number in tbTillCom. That
                ' row's IHC selects the tbOpCode row whose DESC fills DESCR. If either lookup
                ' finds no row, indexing (0) throws and the Catch runs.
                rTillCom = tbTillCom.Select("TNUM = " & Val(Mid$(Sequence, 7, 5)))
                Dim IHCt As Integer = rTillCom(0)("IHC")
                rOpCode = tbOpCode.Select("IHC = " & IHCt)
                dtr("DESCR") = rOpCode(0)("DESC")
                dtr.EndEdit()
                ' IDs stay consecutive because i advances once per stored line.
                i += 1
                Sequence = InFile.ReadLine
            Loop
            Catch
                ' Only rows still in the Added state are deleted. Deleting an Added row removes it
                ' from the table outright, and rows already saved under the same OPS_ID are left
                ' alone. The bare Throw passes the original exception on.
                For Each r As DataRow In tbApexOpsc.Select("OPS_ID = " & OpsID)
                    If r.RowState = DataRowState.Added Then r.Delete()
                Next
                For Each r As DataRow In tbOpsccom.Select("OPS_ID = " & OpsID)
                    If r.RowState = DataRowState.Added Then r.Delete()
                Next
                Throw
            Finally
                ' The reader is closed on both the success path and the failure path.
                InFile.Close()
            End Try

            ' The list is rebuilt from every header row as "OPS_ID:DESC". FindString then does a
            ' case-insensitive prefix search for the new entry, and a result of -1 leaves nothing
            ' selected.
            lstOPS_ID.Items.Clear()
            For i = 0 To tbOpsccom.Rows.Count - 1
                lstOPS_ID.Items.Add(tbOpsccom.Rows(i)(indOPS_ID) & ":" & tbOpsccom.Rows(i)(indDESC))
            Next
            n = lstOPS_ID.FindString(CStr(OpsID) & ":" & APEX_Desc)
            lstOPS_ID.SelectedIndex = n
            ' Both adapters write out the pending added rows, the operation rows first and the
            ' header row second.
            adpApexOpsc.Update(tbApexOpsc)
            adpOpsccom.Update(tbOpsccom)

        End If 'check for user cancelling file upload
    End Sub
#End Region

    ''' <summary>
    ''' Runs only once frmLoaded is True. The label is cleared first, so text with no match leaves
    ''' it blank. Only tbTillCom rows with IHC 8 are checked, and each one's TNUM is compared as a
    ''' string. For example, the text "12" matches TNUM 12 with an empty EQP and a TIL of "Plow",
    ''' and shows "(Plow)". If several rows match, the last one wins.
    ''' </summary>
    Private Sub txtIAUI_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtIAUI.TextChanged
        If frmLoaded = True Then
            Dim MgtName As String
            Dim TillID As String
            lblIAUI.Text = ""
            For i As Integer = 0 To tbTillCom.Rows.Count - 1
                If tbTillCom.Rows(i)("IHC") = 8 Then
                    TillID = CStr(tbTillCom.Rows(i)("TNUM"))
                    ' The EQP name is preferred, and TIL is used only when EQP is empty.
                    If tbTillCom.Rows(i)("EQP").ToString() <> "" Then
                        MgtName = tbTillCom.Rows(i)("EQP")
                    Else
                        MgtName = tbTillCom.Rows(i)("TIL")
                    End If
                    If TillID = txtIAUI.Text Then
                        lblIAUI.Text = "(" & MgtName & ")"
                    End If
                End If
            Next i
        End If
    End Sub
End Class
