Option Explicit On
Imports System.Data.OleDb

''' <summary>
''' Soil-name picker of the soil grid (frmLULS.FlexGridSoils, column "Name"): lists the soil
''' names (SNAM) of the usersoil table of the APEX parameter database; OK writes the chosen name
''' into the clicked cell (iCellRow2, iCellCol2).
''' </summary>
Public Class frmChoose3

    Private Sub cmdCancel3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdCancel3.Click
        Me.Close()
    End Sub

    Private Sub cmdOK3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdOK3.Click
        On Error GoTo ErrHand
        If Not lstItems.SelectedItem Is Nothing Then
            frmLuSoils.FlexGridSoils.set_TextMatrix(iCellRow2, iCellCol2, CStr(lstItems.SelectedItem))
        End If
        Me.Hide()
        Me.Close()
        Exit Sub
ErrHand:
        MsgBox(Err.Description)
    End Sub

    Private Sub frmChoose3_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        On Error GoTo ErrHand
        Dim conn As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & m_wsnApexGDB)
        conn.Open()
        Dim cmd As New OleDbCommand("SELECT DISTINCT SNAM FROM usersoil ORDER BY SNAM;", conn)
        Dim dRdr As OleDbDataReader = cmd.ExecuteReader()
        lstItems.Items.Clear()
        While dRdr.Read()
            lstItems.Items.Add(dRdr(0) & "")
        End While
        dRdr.Close()
        conn.Close()
        Exit Sub
ErrHand:
        MsgBox(Err.Description)
    End Sub

End Class
