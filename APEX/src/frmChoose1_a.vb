' Lists land cover/plant names with their codes from tblCROPCOM and sends the chosen code back to
' the form that opened it. Load reads the table through Jet OLE DB and fills the list with
' "name-->code" lines sorted by name. OK cuts the code out of each selected line. It writes the
' code into the land-use grid cell at iCellRow, iCellCol, or into the land-use text box of the
' defaults form, whichever of the two is visible.
Option Explicit On
Imports ESRI.ArcGIS.Geodatabase
Imports System
Imports System.Data.OleDb


Public Class frmChoose1_a

    Private Sub cmdCancel3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdCancel3.Click
        On Error GoTo ErrHand
        Me.Close()
        Exit Sub
ErrHand:
        MsgBox(Err.Description)
    End Sub
    Private Sub cmdOK3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdOK3.Click
        On Error GoTo ErrHand
        Dim i, j, k, iPos As Integer
        Dim sValue, sTemp As String
        'load codes and descriptions in listview
        With lstItems
            iPos = .Items.Count
            ' Each selected line writes to the same target, so when several lines are selected the
            ' last one's code is the one kept.
            For i = 0 To .SelectedItems.Count - 1
                sTemp = .SelectedItems.Item(i)
                j = Len(sTemp)
                For k = 1 To j
                    ' The "-->" separator holds one ">". For "Corn-->2" the length is 8 and ">" is
                    ' at 7, so Right takes 8-7=1 character, giving "2".
                    If Mid(sTemp, k, 1) = ">" Then
                        sValue = Strings.Right(sTemp, j - k)
                        ' The code goes to whichever of the two forms is open (the one that opened
                        ' this list; the other may be an earlier, closed one). Visible, not Enabled:
                        ' Mono's modal dialog sets its owner's Enabled to False.
                        If Not (frmLuSoils Is Nothing) Then
                            If frmLuSoils.Visible Then
                                frmLuSoils.FlexGridLU.set_TextMatrix(iCellRow, iCellCol, sValue)
                            End If
                        End If
                        If Not (frmApexDefForm Is Nothing) Then
                            If frmApexDefForm.Visible Then
                                frmApexDefForm.txtLu.Text = sValue
                            End If
                        End If
                    End If
                Next k
            Next i
        End With
        Me.Hide()
        Me.Close()
        Exit Sub
ErrHand:
        MsgBox(Err.Description)
    End Sub

    Private Sub frmChoose1_a_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        On Error GoTo ErrHand
        Dim cmd As New OleDb.OleDbCommand
        Dim conString As String
        conString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & m_wsnApexGDB
        Dim conn As New OleDb.OleDbConnection(conString)
        conn.Open()
        cmd.Connection = conn
        ' Column order matters: field 1 (CROPNAME) is shown before the arrow and field 0 (CPNM)
        ' after it, and OK depends on that layout.
        cmd.CommandText = "SELECT CPNM, CROPNAME FROM tblCROPCOM ORDER BY CROPNAME;"
        Dim dRdr As OleDbDataReader = cmd.ExecuteReader()
        lstItems.Items.Clear()
        Dim item As String
        While dRdr.Read()
            item = dRdr(1) & "-->" & dRdr(0)
            lstItems.Items.Add(item)
        End While
        dRdr.Close()
        conn.Close()
        Exit Sub
ErrHand:
        MsgBox(Err.Description)
        ' An error can leave the reader and the connection open, so both are closed here.
        If Not (dRdr Is Nothing) Then dRdr.Close()
        If Not (conn Is Nothing) Then conn.Close()
    End Sub

End Class
