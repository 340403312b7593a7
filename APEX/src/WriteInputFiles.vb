Option Strict Off
Option Explicit On

''' <summary>
''' Text files of the reservoir, lake water-quality and point-source tables, written into the
''' project's TxtInOut folder: one line per row, the columns in table order, each right-aligned
''' in 12 characters.
''' </summary>
Module WriteInputFiles

    ''' <summary>Writes the reservoir table (res) to RES.DAT.</summary>
    Public Sub PrintResFile(ByVal tbl As System.Data.DataTable)
        PrintTable(tbl, "RES.DAT")
    End Sub

    ''' <summary>Writes the lake water-quality values of the reservoir table to LWQ.DAT.</summary>
    Public Sub PrintLwqFile(ByVal tbl As System.Data.DataTable)
        PrintTable(tbl, "LWQ.DAT")
    End Sub

    ''' <summary>
    ''' Writes the default point-source file of a subbasin, &lt;subbasin&gt;p.dat, from its row of
    ''' the pp table, or of ppi for an inlet (the point type in sPointType).
    ''' </summary>
    Public Sub PrintPpDatFileDefault(ByVal intSubbasin As Integer)
        Dim cn As New System.Data.OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & m_wsnOutGDB)
        cn.Open()
        Dim cmd As New System.Data.OleDb.OleDbCommand("SELECT * FROM " & IIf(sPointType = "INLET", "ppi", "pp") & " WHERE SUBBASIN = ?", cn)
        cmd.Parameters.AddWithValue("SUBBASIN", intSubbasin)
        Dim tbl As New System.Data.DataTable
        Dim da As New System.Data.OleDb.OleDbDataAdapter(cmd)
        da.Fill(tbl)
        cn.Close()
        Dim sw As New System.IO.StreamWriter(m_wsnTextInOut & "\" & Format(intSubbasin, "00000") & "p.dat")
        sw.WriteLine(sPointType & " " & intSubbasin)
        WriteRows(sw, tbl)
        sw.Close()
    End Sub

    Private Sub PrintTable(ByVal tbl As System.Data.DataTable, ByVal strFile As String)
        Dim sw As New System.IO.StreamWriter(m_wsnTextInOut & "\" & strFile)
        WriteRows(sw, tbl)
        sw.Close()
    End Sub

    Private Sub WriteRows(ByVal sw As System.IO.StreamWriter, ByVal tbl As System.Data.DataTable)
        Dim row As System.Data.DataRow
        Dim i As Integer
        For Each row In tbl.Rows
            Dim sb As New System.Text.StringBuilder
            For i = 0 To tbl.Columns.Count - 1
                sb.Append(Right(Space(12) & CStr(row(i) & ""), 12))
            Next
            sw.WriteLine(sb.ToString)
        Next
    End Sub

End Module
