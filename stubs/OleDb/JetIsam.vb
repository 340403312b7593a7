' Stand-in for the Jet text and dBase drivers ("Extended Properties=text;..." and "dBase IV", with a folder as
' the Data Source): the file a statement names is read into a table of the connection's in-memory SQLite
' database under the name the statement uses. Text files follow schema.ini in the folder when it has a
' section for them (ColNameHeader, Format=FixedLength/Delimited(x)/TabDelimited/CSVDelimited, ColN=name type
' [Width n]); otherwise HDR and FMT of the connection string apply and the column types are taken from the
' values. Part of the Jet OLE DB stand-in (OleDb.vb).
Imports System.Globalization
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Friend NotInheritable Class JetIsam

        ' The file is read again for every statement that names it, since it may have been rewritten.
        Public Shared Function Load(ByVal cn As OleDbConnection, ByVal token As String) As String
            Dim name As String = token.TrimStart("["c).TrimEnd("]"c)
            Dim path As String = FindFile(cn.IsamFolder, name, If(cn.IsamKind = "dbase", ".dbf", ".txt"))
            If path Is Nothing Then Throw New InvalidOperationException("The Microsoft Jet database engine could not find the object '" & name & "'.")
            Dim cols As New List(Of String)
            Dim types As New List(Of String)
            Dim rows As New List(Of Object())
            If cn.IsamKind = "dbase" Then
                ReadDbf(path, cols, types, rows)
            Else
                ReadText(path, cn, cols, types, rows)
            End If

            Dim q As String = Quote(name)
            Dim defs As New List(Of String)
            For i As Integer = 0 To cols.Count - 1
                defs.Add(Quote(cols(i)) & " " & types(i))
            Next
            Using tr As SqliteTransaction = cn.Sqlite.BeginTransaction()
                Using c As New SqliteCommand("DROP TABLE IF EXISTS " & q, cn.Sqlite, tr)
                    c.ExecuteNonQuery()
                    c.CommandText = "CREATE TABLE " & q & " (" & String.Join(", ", defs) & ")"
                    c.ExecuteNonQuery()
                    c.CommandText = "INSERT INTO " & q & " VALUES (" & String.Join(", ", Enumerable.Repeat("?", cols.Count)) & ")"
                    For Each r As Object() In rows
                        c.Parameters.Clear()
                        For Each v As Object In r
                            c.Parameters.Add(New SqliteParameter With {.Value = v})
                        Next
                        c.ExecuteNonQuery()
                    Next
                End Using
                tr.Commit()
            End Using
            Return q
        End Function

        Private Shared Function Quote(ByVal s As String) As String
            Return """" & s.Replace("""", """""") & """"
        End Function

        ' Jet writes '#' for the '.' of a file name; the extension may be left out.
        Private Shared Function FindFile(ByVal folder As String, ByVal name As String, ByVal ext As String) As String
            Dim wanted() As String = {name, name.Replace("#"c, "."c), name & ext}
            For Each f As String In Global.System.IO.Directory.GetFiles(folder)
                Dim fn As String = Global.System.IO.Path.GetFileName(f)
                For Each w As String In wanted
                    If String.Equals(fn, w, StringComparison.OrdinalIgnoreCase) Then Return f
                Next
            Next
            Return Nothing
        End Function

        Private Shared Sub ReadText(ByVal path As String, ByVal cn As OleDbConnection, ByVal cols As List(Of String), ByVal types As List(Of String), ByVal rows As List(Of Object()))
            Dim header As Boolean = cn.IsamHeader
            Dim format As String = cn.IsamFormat
            Dim widths As New List(Of Integer)
            Dim iniTypes As New List(Of String)

            ' schema.ini: the section named after the file.
            Dim ini As String = FindFile(Global.System.IO.Path.GetDirectoryName(path), "schema.ini", "")
            If ini IsNot Nothing Then
                Dim inSection As Boolean = False
                For Each raw As String In Global.System.IO.File.ReadAllLines(ini)
                    Dim line As String = raw.Trim()
                    If line.StartsWith("[") Then
                        inSection = String.Equals(line.Trim("["c, "]"c).Trim(), Global.System.IO.Path.GetFileName(path), StringComparison.OrdinalIgnoreCase)
                        Continue For
                    End If
                    Dim eq As Integer = line.IndexOf("="c)
                    If Not inSection OrElse eq < 0 Then Continue For
                    Dim key As String = line.Substring(0, eq).Trim()
                    Dim value As String = line.Substring(eq + 1).Trim()
                    ' Only the ColNameHeader, Format and ColN keys are read. Jet's other
                    ' schema.ini keys, such as CharacterSet, DateTimeFormat, DecimalSymbol,
                    ' TextDelimiter and MaxScanRows, are ignored here, so dates always follow the
                    ' current culture, numbers the invariant one, and the double quote is always
                    ' the text delimiter.
                    If key.Equals("ColNameHeader", StringComparison.OrdinalIgnoreCase) Then
                        header = value.Equals("True", StringComparison.OrdinalIgnoreCase)
                    ElseIf key.Equals("Format", StringComparison.OrdinalIgnoreCase) Then
                        format = value
                    ElseIf key.StartsWith("Col", StringComparison.OrdinalIgnoreCase) AndAlso IsNumeric(key.Substring(3)) Then
                        ' ColN=name type [Width n]; a name with spaces is in double quotes.
                        Dim cname As String
                        Dim rest As String
                        If value.StartsWith("""") Then
                            Dim e As Integer = value.IndexOf(""""c, 1)
                            cname = value.Substring(1, e - 1)
                            rest = value.Substring(e + 1).Trim()
                        Else
                            Dim sp As Integer = value.IndexOf(" "c)
                            cname = If(sp < 0, value, value.Substring(0, sp))
                            rest = If(sp < 0, "", value.Substring(sp + 1).Trim())
                        End If
                        Dim words() As String = rest.Split(New Char() {" "c, ChrW(9)}, StringSplitOptions.RemoveEmptyEntries)
                        cols.Add(cname)
                        iniTypes.Add(If(words.Length > 0, IniType(words(0)), "Text"))
                        Dim w As Integer = 0
                        For k As Integer = 0 To words.Length - 2
                            If words(k).Equals("Width", StringComparison.OrdinalIgnoreCase) Then w = CInt(words(k + 1))
                        Next
                        widths.Add(w)
                    End If
                Next
            End If

            Dim lines As New List(Of String)
            For Each l As String In Global.System.IO.File.ReadAllLines(path)
                If l.Trim() <> "" Then lines.Add(l)
            Next
            Dim fixedWidth As Boolean = format.StartsWith("Fixed", StringComparison.OrdinalIgnoreCase)
            Dim delim As Char = ","c
            If format.Equals("TabDelimited", StringComparison.OrdinalIgnoreCase) Then
                delim = ChrW(9)
            ElseIf format.StartsWith("Delimited(", StringComparison.OrdinalIgnoreCase) AndAlso format.Length > 11 Then
                delim = format(10)
            End If
            If fixedWidth AndAlso (cols.Count = 0 OrElse widths.Contains(0)) Then Throw New InvalidOperationException("A fixed-width text file needs its columns and widths in schema.ini: " & path)

            Dim texts As New List(Of String())
            For Each l As String In lines
                If fixedWidth Then
                    Dim v(cols.Count - 1) As String
                    Dim start As Integer = 0
                    For k As Integer = 0 To cols.Count - 1
                        v(k) = If(start < l.Length, l.Substring(start, Math.Min(widths(k), l.Length - start)).Trim(), "")
                        start += widths(k)
                    Next
                    texts.Add(v)
                Else
                    texts.Add(SplitDelimited(l, delim))
                End If
            Next
            If header AndAlso texts.Count > 0 Then
                If cols.Count = 0 Then cols.AddRange(texts(0))
                texts.RemoveAt(0)
            End If
            If cols.Count = 0 Then
                Dim n As Integer = 0
                For Each t As String() In texts
                    n = Math.Max(n, t.Length)
                Next
                For k As Integer = 1 To n
                    cols.Add("F" & k)
                Next
            End If

            For k As Integer = 0 To cols.Count - 1
                If k < iniTypes.Count Then
                    types.Add(iniTypes(k))
                Else
                    types.Add(GuessType(texts, k))
                End If
            Next
            For Each t As String() In texts
                Dim r(cols.Count - 1) As Object
                For k As Integer = 0 To cols.Count - 1
                    r(k) = Convert(If(k < t.Length, t(k), ""), types(k))
                Next
                rows.Add(r)
            Next
        End Sub

        Private Shared Function SplitDelimited(ByVal line As String, ByVal delim As Char) As String()
            Dim result As New List(Of String)
            Dim sb As New Global.System.Text.StringBuilder
            Dim quoted As Boolean = False
            For i As Integer = 0 To line.Length - 1
                Dim ch As Char = line(i)
                If ch = """"c Then
                    If quoted AndAlso i + 1 < line.Length AndAlso line(i + 1) = """"c Then
                        sb.Append(ch)
                        i += 1
                    Else
                        quoted = Not quoted
                    End If
                ElseIf ch = delim AndAlso Not quoted Then
                    result.Add(sb.ToString())
                    sb.Clear()
                Else
                    sb.Append(ch)
                End If
            Next
            result.Add(sb.ToString())
            Return result.ToArray()
        End Function

        Private Shared Function IniType(ByVal t As String) As String
            Select Case t.ToLowerInvariant()
                ' Every whole-number kind becomes one Long type, and Currency and Decimal become
                ' Double, where Jet keeps separate field types; any other name, Memo and Char
                ' included, gives Text.
                Case "byte", "short", "integer", "long" : Return "Long"
                Case "single", "double", "float", "currency", "decimal" : Return "Double"
                Case "date", "datetime" : Return "DateTime"
                Case "bit" : Return "YesNo"
                Case Else : Return "Text"
            End Select
        End Function

        ''' <summary>
        ''' Every row is scanned, not only the first rows that Jet samples (MaxScanRows). A column
        ''' is Long only if every non-empty value parses as Long; otherwise the first of Double and
        ''' DateTime that fits them all is taken, else Text.
        ''' </summary>
        Private Shared Function GuessType(ByVal texts As List(Of String()), ByVal k As Integer) As String
            Dim candidates As New List(Of String) From {"Long", "Double", "DateTime"}
            Dim any As Boolean = False
            For Each t As String() In texts
                If k >= t.Length OrElse t(k).Trim() = "" Then Continue For
                any = True
                For Each c As String In candidates.ToArray()
                    If TypeOf Convert(t(k), c) Is DBNull Then candidates.Remove(c)
                Next
            Next
            If Not any OrElse candidates.Count = 0 Then Return "Text"
            Return candidates(0)
        End Function

        ' A value that does not fit its column's type is Null, as in Jet.
        Private Shared Function Convert(ByVal s As String, ByVal type As String) As Object
            Dim t As String = s.Trim()
            If t = "" Then Return DBNull.Value
            Select Case type
                Case "Long"
                    Dim l As Long
                    If Long.TryParse(t, NumberStyles.Integer, CultureInfo.InvariantCulture, l) Then Return l
                Case "Double"
                    Dim d As Double
                    If Double.TryParse(t, NumberStyles.Float Or NumberStyles.AllowThousands, CultureInfo.InvariantCulture, d) Then Return d
                Case "DateTime"
                    Dim dt As DateTime
                    If DateTime.TryParse(t, CultureInfo.CurrentCulture, DateTimeStyles.None, dt) Then Return dt
                Case "YesNo"
                    Select Case t.ToLowerInvariant()
                        Case "true", "yes", "1", "-1" : Return True
                        Case "false", "no", "0" : Return False
                    End Select
                Case Else
                    Return s
            End Select
            Return DBNull.Value
        End Function

        ' dBase III/IV table: header, 32-byte field descriptors up to 0x0D, fixed-length records.
        Private Shared Sub ReadDbf(ByVal path As String, ByVal cols As List(Of String), ByVal types As List(Of String), ByVal rows As List(Of Object()))
            Dim b() As Byte = Global.System.IO.File.ReadAllBytes(path)
            Dim enc As Global.System.Text.Encoding = Global.System.Text.Encoding.GetEncoding(28591)
            Dim count As Integer = BitConverter.ToInt32(b, 4)
            Dim headerLength As Integer = BitConverter.ToUInt16(b, 8)
            Dim recordLength As Integer = BitConverter.ToUInt16(b, 10)
            Dim kinds As New List(Of Char)
            Dim lengths As New List(Of Integer)
            Dim decimals As New List(Of Integer)
            Dim pos As Integer = 32
            While pos < b.Length AndAlso b(pos) <> &HD
                cols.Add(enc.GetString(b, pos, 11).Split(ChrW(0))(0).Trim())
                kinds.Add(Char.ToUpperInvariant(ChrW(b(pos + 11))))
                lengths.Add(b(pos + 16))
                decimals.Add(b(pos + 17))
                pos += 32
            End While
            For Each k As Char In kinds
                Select Case k
                    Case "N"c, "F"c : types.Add("Double")
                    Case "D"c : types.Add("DateTime")
                    Case "L"c : types.Add("YesNo")
                    Case Else : types.Add("Text")
                End Select
            Next
            For r As Integer = 0 To count - 1
                Dim off As Integer = headerLength + r * recordLength
                If off + recordLength > b.Length Then Exit For
                If b(off) = AscW("*"c) Then Continue For
                Dim p As Integer = off + 1
                Dim v(cols.Count - 1) As Object
                For k As Integer = 0 To cols.Count - 1
                    Dim s As String = enc.GetString(b, p, lengths(k))
                    p += lengths(k)
                    Select Case kinds(k)
                        Case "D"c
                            Dim dt As DateTime
                            v(k) = If(DateTime.TryParseExact(s.Trim(), "yyyyMMdd", CultureInfo.InvariantCulture, DateTimeStyles.None, dt), CObj(dt), DBNull.Value)
                        Case "L"c
                            Select Case s.Trim().ToUpperInvariant()
                                Case "T", "Y" : v(k) = True
                                Case "F", "N" : v(k) = False
                                Case Else : v(k) = DBNull.Value
                            End Select
                        ' A memo field is always Null here, whereas Jet reads its text from the
                        ' table's .dbt memo file.
                        Case "M"c
                            v(k) = DBNull.Value
                        Case Else
                            v(k) = Convert(s, types(k))
                            If TypeOf v(k) Is String Then v(k) = CStr(v(k)).TrimEnd()
                    End Select
                Next
                rows.Add(v)
            Next
        End Sub
    End Class
End Namespace
