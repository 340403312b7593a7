' Stand-in for the simulation engine (APEX1501_rel32.exe / APEX1501_debug32.exe, which frmRunApex copies to APEX.exe
' and starts through runapex.bat in the TxtInOut folder). A plain monthly water balance, not the real engine:
' - reads APEXFILE.DAT (" <key> <file>" per line) and APEXRUN.DAT (per run: name in columns 1-10, then ISIT, IWPN,
'   IWND, ISUB, ISOL in 7-column fields, up to the "XXXXXXXXXX" line) in the working folder, APEXCONT.DAT, and the
'   files named by FSITE, FSUBA and FWPM: the site and subarea list files, the subarea file of each run and the
'   monthly weather file;
' - per run writes <name>.SAO (subareas) and <name>.RCH (reaches) in the layout frmApexOutput reads (9 header
'   lines, then fixed columns; see WriteSao/WriteRch), one line per subarea and year (IPD <= 2) or month (IPD > 2);
' - exit code 0 when done, 1 with a message when an input file is missing, 2 when an input can't be read.
' Runoff is the curve-number runoff of the month's rain and snow melt falling on its wet days in storms of
' exponentially distributed depth, on a soil-water bucket; flows are the water yield over the subarea's area,
' routed down the subareas in the order of the subarea file (a subarea with negative area takes in what the
' subareas before it let out and have not yet handed on).
Imports System.Globalization

Module Model

    Private ReadOnly inv As CultureInfo = CultureInfo.InvariantCulture

    ' Where the fields this stand-in reads sit in the files the input writers make from the *_Def tables
    ' (Line is counted from the first line of the file or subarea block, columns from 1).
    Private Const CONT_LINE As Integer = 1          ' APEXCONT.DAT line 1: NBYR IYR IMO IDA IPD side by side
    Private Const SUB_BLOCK_LINES As Integer = 12   ' lines per subarea in a subarea file
    Private Const SNUM_LINE As Integer = 1, SNUM_COLMIN As Integer = 1, SNUM_COLMAX As Integer = 8
    Private Const WSA_LINE As Integer = 4, WSA_COLMIN As Integer = 1, WSA_COLMAX As Integer = 8
    ' Monthly weather file: per station, header lines (the station id WID in columns 1-8 of the first, else the first
    ' whole number on them) and then one line of 12 monthly values per variable, in the order of tblWPM1MO: OBMX,
    ' OBMN, SDTMX, SDTMN, RMO, RST2, RST3, PRW1, PRW2, DAYP, WI, OBSL, RH, UAV.
    Private Const WID_COLMIN As Integer = 1, WID_COLMAX As Integer = 8
    Private Const W_OBMX As Integer = 0, W_OBMN As Integer = 1, W_SDTMX As Integer = 2, W_SDTMN As Integer = 3
    Private Const W_RMO As Integer = 4, W_PRW1 As Integer = 7, W_PRW2 As Integer = 8, W_DAYP As Integer = 9, W_OBSL As Integer = 11

    Private Const CN2 As Double = 75        ' curve number of every subarea
    Private Const SWMAX As Double = 150     ' plant-available water held by the soil, mm
    Private Const MELT As Double = 4.5      ' snow melt, mm per degree C and day

    Private Class Station
        Public WID As Integer
        Public Rows As New List(Of Double())
    End Class

    Private Class Period
        Public Year, Time, Seconds As Integer
        Public V(17) As Double   ' PRCP SNOF SNOM IRGA PET ET SW PRK DPRK QSUR SSF RSSF WYLD CN TMX TMN TMP SRAD
    End Class

    Private Class InputError
        Inherits Exception
        Public Code As Integer
        Public Sub New(ByVal iCode As Integer, ByVal strMessage As String)
            MyBase.New(strMessage)
            Code = iCode
        End Sub
    End Class

    Function Main() As Integer
        Try
            Return Run()
        Catch ex As InputError
            Console.Error.WriteLine("APEX: " & ex.Message)
            Return ex.Code
        End Try
    End Function

    Private Function Run() As Integer
        Dim htFiles As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
        For Each strLine As String In ReadLines("APEXFILE.DAT")
            Dim f() As String = Fields(strLine)
            If f.Length >= 2 Then htFiles(f(0)) = f(1)
        Next

        Dim strCont() As String = ReadLines("APEXCONT.DAT")
        Dim c() As String = Fields(If(strCont.Length >= CONT_LINE, strCont(CONT_LINE - 1), ""))
        Dim NBYR As Integer = 0, IYR As Integer = 0, IPD As Integer = 0
        ' NBYR IYR IMO IDA IPD: the first whole number followed by a four-digit year.
        For k As Integer = 0 To c.Length - 5
            If Integer.TryParse(c(k), NBYR) AndAlso Integer.TryParse(c(k + 1), IYR) AndAlso IYR >= 1000 AndAlso IYR <= 9999 _
                AndAlso Integer.TryParse(c(k + 4), IPD) AndAlso NBYR >= 1 Then Exit For
            NBYR = 0
        Next
        If NBYR < 1 Then Throw New InputError(2, "APEXCONT.DAT line " & CONT_LINE & " holds no NBYR IYR IMO IDA IPD")

        Dim lstSites As List(Of String()) = ReadList(FileOf(htFiles, "FSITE"))
        Dim lstSubs As List(Of String()) = ReadList(FileOf(htFiles, "FSUBA"))
        Dim lstStations As List(Of Station) = ReadWeather(FileOf(htFiles, "FWPM"))

        Dim nRuns As Integer = 0
        For Each strLine As String In ReadLines("APEXRUN.DAT")
            If strLine.Trim() = "" Then Continue For
            Dim strName As String = Left(strLine, 10).Trim()
            If strName = "XXXXXXXXXX" Then Exit For
            Dim ISIT, IWPN, ISUB As Integer
            If strLine.Length < 38 OrElse Not Integer.TryParse(Mid(strLine, 11, 7), ISIT) _
                OrElse Not Integer.TryParse(Mid(strLine, 18, 7), IWPN) OrElse Not Integer.TryParse(Mid(strLine, 32, 7), ISUB) Then
                Throw New InputError(2, "APEXRUN.DAT line is not <name(10)><ISIT(7)><IWPN(7)><IWND(7)><ISUB(7)><ISOL(7)>: " & strLine)
            End If
            Dim strSite As String = ListEntry(lstSites, ISIT, "site", FileOf(htFiles, "FSITE"))
            If Not File.Exists(strSite) Then Throw New InputError(1, "site file " & strSite & " not found")
            Dim strSub As String = ListEntry(lstSubs, ISUB, "subarea", FileOf(htFiles, "FSUBA"))
            Dim lstArea As List(Of Double()) = ReadSubareas(strSub)
            Dim w As Double()() = Weather(lstStations, IWPN)

            Dim lstPer As List(Of Period) = Simulate(w, NBYR, IYR, IPD, IWPN)
            WriteSao(strName & ".SAO", strName, strSite, strSub, IWPN, lstArea, lstPer, NBYR)
            WriteRch(strName & ".RCH", strName, strSite, strSub, IWPN, lstArea, lstPer, NBYR)
            Console.WriteLine("APEX: run " & strName & ": " & lstArea.Count & " subareas, " & NBYR & " years from " & IYR & _
                " -> " & strName & ".SAO, " & strName & ".RCH")
            nRuns += 1
        Next
        If nRuns = 0 Then Throw New InputError(2, "APEXRUN.DAT holds no run")
        Return 0
    End Function

    Private Function ReadLines(ByVal strFile As String) As String()
        If Not File.Exists(strFile) Then
            Throw New InputError(1, "input file " & strFile & " not found in " & Directory.GetCurrentDirectory())
        End If
        Return File.ReadAllLines(strFile)
    End Function

    Private Function Fields(ByVal strLine As String) As String()
        Return strLine.Split(New Char() {" "c, Chr(9)}, StringSplitOptions.RemoveEmptyEntries)
    End Function

    Private Function FileOf(ByVal htFiles As Dictionary(Of String, String), ByVal strKey As String) As String
        If Not htFiles.ContainsKey(strKey) Then Throw New InputError(2, "APEXFILE.DAT names no " & strKey & " file")
        Return htFiles(strKey)
    End Function

    ' List file (SITECOM.DAT, SUBACOM.DAT): per line a number and a file name.
    Private Function ReadList(ByVal strFile As String) As List(Of String())
        Dim lst As New List(Of String())
        For Each strLine As String In ReadLines(strFile)
            Dim f() As String = Fields(strLine)
            Dim strName As String = f.FirstOrDefault(Function(s) s.Contains("."))
            If strName IsNot Nothing Then lst.Add(New String() {If(f(0) = strName, "", f(0)), strName})
        Next
        Return lst
    End Function

    ' The entry whose number is n, else the n-th entry.
    Private Function ListEntry(ByVal lst As List(Of String()), ByVal n As Integer, ByVal strWhat As String, ByVal strFile As String) As String
        For Each e As String() In lst
            If e(0) = CStr(n) Then Return e(1)
        Next
        If n >= 1 AndAlso n <= lst.Count Then Return lst(n - 1)(1)
        Throw New InputError(2, strFile & " lists no " & strWhat & " file " & n)
    End Function

    ' Subarea file: per subarea SNUM and the signed area WSA (ha), in routing order.
    Private Function ReadSubareas(ByVal strFile As String) As List(Of Double())
        Dim strLines() As String = ReadLines(strFile)
        Dim lst As New List(Of Double())
        Dim i As Integer = 0
        Do While i + Math.Max(SNUM_LINE, WSA_LINE) <= strLines.Length
            If strLines(i).Trim() = "" Then
                i += 1
                Continue Do
            End If
            Dim dblSnum, dblWsa As Double
            If Not FieldAt(strLines(i + SNUM_LINE - 1), SNUM_COLMIN, SNUM_COLMAX, dblSnum) _
                OrElse Not FieldAt(strLines(i + WSA_LINE - 1), WSA_COLMIN, WSA_COLMAX, dblWsa) Then
                Throw New InputError(2, strFile & ": no SNUM (line " & SNUM_LINE & ") or WSA (line " & WSA_LINE & ") in the subarea starting at line " & (i + 1))
            End If
            lst.Add(New Double() {dblSnum, dblWsa})
            i += SUB_BLOCK_LINES
        Loop
        If lst.Count = 0 Then Throw New InputError(2, strFile & " holds no subarea")
        Return lst
    End Function

    ' The number in the columns given, else the first number on the line.
    Private Function FieldAt(ByVal strLine As String, ByVal iColMin As Integer, ByVal iColMax As Integer, ByRef dblValue As Double) As Boolean
        If Double.TryParse(Mid(strLine, iColMin, iColMax - iColMin + 1), NumberStyles.Float, inv, dblValue) Then Return True
        Dim f() As String = Fields(strLine)
        Return f.Length > 0 AndAlso Double.TryParse(f(0), NumberStyles.Float, inv, dblValue)
    End Function

    ' Monthly weather file: stations, each with its rows of 12 monthly values.
    Private Function ReadWeather(ByVal strFile As String) As List(Of Station)
        Dim lst As New List(Of Station)
        Dim st As Station = Nothing
        For Each strLine As String In ReadLines(strFile)
            Dim f() As String = Fields(strLine)
            Dim v(11) As Double
            ' 12 values apart, or 12 fields of equal width that touch.
            Dim w As Integer = strLine.TrimEnd().Length \ 12
            If f.Length < 12 AndAlso w > 0 AndAlso strLine.TrimEnd().Length = 12 * w Then
                f = Enumerable.Range(0, 12).Select(Function(m) strLine.Substring(m * w, w).Trim()).ToArray()
            End If
            Dim bRow As Boolean = f.Length = 12
            For m As Integer = 0 To 11
                If bRow Then bRow = Double.TryParse(f(m), NumberStyles.Float, inv, v(m))
            Next
            If bRow Then
                If st Is Nothing Then
                    st = New Station
                    lst.Add(st)
                End If
                st.Rows.Add(v)
            ElseIf f.Length > 0 Then
                If st IsNot Nothing AndAlso st.Rows.Count > 0 Then st = Nothing
                If st Is Nothing Then
                    st = New Station
                    lst.Add(st)
                End If
                If st.WID = 0 AndAlso Not Integer.TryParse(Mid(strLine, WID_COLMIN, WID_COLMAX - WID_COLMIN + 1), st.WID) Then
                    For Each s As String In f
                        If Integer.TryParse(s, st.WID) Then Exit For
                    Next
                End If
            End If
        Next
        lst.RemoveAll(Function(s) s.Rows.Count <= W_OBSL)
        If lst.Count = 0 Then Throw New InputError(2, strFile & " holds no station with monthly rows OBMX ... OBSL")
        Return lst
    End Function

    ' The station IWPN, or with IWPN 0 the mean of all stations in the file.
    Private Function Weather(ByVal lst As List(Of Station), ByVal IWPN As Integer) As Double()()
        Dim lstUse As List(Of Station) = lst
        If IWPN <> 0 Then
            lstUse = lst.Where(Function(s) s.WID = IWPN).ToList()
            If lstUse.Count = 0 Then Throw New InputError(2, "the weather file holds no station " & IWPN)
        End If
        Dim w(W_OBSL)() As Double
        For r As Integer = 0 To W_OBSL
            w(r) = New Double(11) {}
            For m As Integer = 0 To 11
                For Each s As Station In lstUse
                    w(r)(m) += s.Rows(r)(m) / lstUse.Count
                Next
            Next
        Next
        Return w
    End Function

    Private Function Simulate(ByVal w As Double()(), ByVal NBYR As Integer, ByVal IYR As Integer, ByVal IPD As Integer, ByVal IWPN As Integer) As List(Of Period)
        Dim lst As New List(Of Period)
        Dim S As Double = 25.4 * (1000 / CN2 - 10)
        Dim SW As Double = SWMAX / 2
        Dim SNO As Double = 0
        Dim p As Period = Nothing
        For y As Integer = IYR To IYR + NBYR - 1
            Dim rnd As New Random(IWPN * 7919 + y)
            For m As Integer = 1 To 12
                Dim days As Integer = DateTime.DaysInMonth(y, m)
                Dim PRCP As Double = w(W_RMO)(m - 1) * (0.5 + rnd.NextDouble())
                Dim TMX As Double = w(W_OBMX)(m - 1) + w(W_SDTMX)(m - 1) * (rnd.NextDouble() - 0.5)
                Dim TMN As Double = Math.Min(TMX, w(W_OBMN)(m - 1) + w(W_SDTMN)(m - 1) * (rnd.NextDouble() - 0.5))
                Dim TMP As Double = (TMX + TMN) / 2
                Dim SRAD As Double = w(W_OBSL)(m - 1)
                If SRAD <= 0 Then SRAD = 0.16 * Math.Sqrt(TMX - TMN) * 30
                Dim PET As Double = days * Math.Max(0, 0.0135 * (TMP + 17.8) * SRAD / 2.45)
                Dim SNOF As Double = 0, SNOM As Double = 0, WATER As Double = 0
                If TMP <= 0 Then
                    SNOF = PRCP
                    SNO += PRCP
                Else
                    SNOM = Math.Min(SNO, MELT * TMP * days)
                    SNO -= SNOM
                    WATER = PRCP + SNOM
                End If
                ' Wet days: DAYP, else from the wet-day probabilities, else one storm.
                Dim wet As Double = w(W_DAYP)(m - 1)
                If wet <= 0 AndAlso w(W_PRW1)(m - 1) > 0 Then wet = days * w(W_PRW1)(m - 1) / (1 + w(W_PRW1)(m - 1) - w(W_PRW2)(m - 1))
                wet = Math.Min(Math.Max(wet, 1), days)
                ' Storms of exponentially distributed depth around the mean, taken at ten quantiles.
                Dim QSUR As Double = 0
                For q As Integer = 0 To 9
                    Dim storm As Double = -WATER / wet * Math.Log(1 - (q + 0.5) / 10)
                    If storm > 0.2 * S Then QSUR += wet / 10 * (storm - 0.2 * S) ^ 2 / (storm + 0.8 * S)
                Next
                QSUR = Math.Min(QSUR, WATER)
                SW += WATER - QSUR
                Dim ET As Double = Math.Min(PET, SW)
                SW -= ET
                Dim PRK As Double = Math.Max(SW - SWMAX, 0)
                SW -= PRK

                If p Is Nothing OrElse IPD > 2 OrElse m = 1 Then
                    p = New Period
                    p.Year = y
                    p.Time = If(IPD > 2, m, y)
                    lst.Add(p)
                End If
                Dim v() As Double = {PRCP, SNOF, SNOM, 0, PET, ET, SW, PRK, PRK, QSUR, 0, 0, QSUR + PRK, CN2, TMX, TMN, TMP, SRAD}
                For k As Integer = 0 To 17
                    Select Case k
                        Case 6, 13 : p.V(k) = v(k)                       ' state: value at the end
                        Case 14, 15, 16, 17 : p.V(k) += v(k) * days       ' means, weighted by days
                        Case Else : p.V(k) += v(k)                       ' sums
                    End Select
                Next
                p.Seconds += days * 86400
            Next
        Next
        For Each p In lst
            For k As Integer = 14 To 17
                p.V(k) = p.V(k) * 86400 / p.Seconds
            Next
        Next
        Return lst
    End Function

    Private Function R(ByVal o As Object, ByVal w As Integer) As String
        Return CStr(o).PadLeft(w)
    End Function

    Private Function F(ByVal x As Double, ByVal w As Integer, ByVal strFmt As String) As String
        Return x.ToString(strFmt, inv).PadLeft(w)
    End Function

    Private Sub Header(ByVal sw As StreamWriter, ByVal strKind As String, ByVal strName As String, ByVal strSite As String, ByVal strSub As String, ByVal IWPN As Integer, ByVal lstPer As List(Of Period))
        sw.WriteLine("APEX stand-in " & strKind & " output " & DateTime.Now.ToString("yyyy-MM-dd HH:mm", inv))
        sw.WriteLine("RUN " & strName)
        sw.WriteLine("SITE " & strSite & "  SUBAREAS " & strSub)
        sw.WriteLine("WEATHER STATION " & If(IWPN = 0, "mean of all", CStr(IWPN)))
        sw.WriteLine("YEARS " & lstPer(0).Year & " - " & lstPer(lstPer.Count - 1).Year)
        sw.WriteLine("")
        sw.WriteLine("")
        sw.WriteLine("")
    End Sub

    ' <name>.SAO: 9 header lines, then per period and subarea: columns 1-6 blank (" AVEAN" on the average annual
    ' lines at the end), 7-10 SAID (subarea number), 11-19 YEAR, 20-24 TIME (the year with IPD <= 2, the month with
    ' IPD > 2), then 19 values of 10 columns from column 25: WSAha PRCPmm SNOFmm SNOMmm IRGAmm PETmm ETmm SWmm
    ' PRKmm DPRKmm QSURmm SSFmm RSSFmm WYLDmm CN TMXc TMNc TMPc SRADmjm2 (2 decimals).
    Private Sub WriteSao(ByVal strFile As String, ByVal strName As String, ByVal strSite As String, ByVal strSub As String, ByVal IWPN As Integer, ByVal lstArea As List(Of Double()), ByVal lstPer As List(Of Period), ByVal NBYR As Integer)
        Dim strNames() As String = {"WSAha", "PRCPmm", "SNOFmm", "SNOMmm", "IRGAmm", "PETmm", "ETmm", "SWmm", "PRKmm", "DPRKmm", "QSURmm", "SSFmm", "RSSFmm", "WYLDmm", "CN", "TMXc", "TMNc", "TMPc", "SRADmjm2"}
        Using sw As New StreamWriter(strFile)
            Header(sw, "SUBAREA", strName, strSite, strSub, IWPN, lstPer)
            sw.WriteLine(Space(6) & R("SAID", 4) & R("YEAR", 9) & R("TIME", 5) & String.Join("", strNames.Select(Function(s) R(s, 10))))
            For Each p As Period In lstPer
                For Each a As Double() In lstArea
                    sw.WriteLine(Space(6) & SaoValues(a, p.Year, p.Time, p.V, 1))
                Next
            Next
            For Each a As Double() In lstArea
                Dim v(17) As Double
                For Each p As Period In lstPer
                    For k As Integer = 0 To 17
                        v(k) += p.V(k) / lstPer.Count
                    Next
                Next
                sw.WriteLine(" AVEAN" & SaoValues(a, NBYR, 0, v, lstPer.Count / NBYR))
            Next
        End Using
    End Sub

    Private Function SaoValues(ByVal a As Double(), ByVal iYear As Integer, ByVal iTime As Integer, ByVal v As Double(), ByVal dblPerYear As Double) As String
        Dim s As String = R(CInt(a(0)), 4) & R(iYear, 9) & R(iTime, 5) & F(Math.Abs(a(1)), 10, "0.00")
        For k As Integer = 0 To 17
            ' Sums are shown per year on the average annual lines; states and means stay as they are.
            s &= F(If(k = 6 OrElse k >= 13, v(k), v(k) * dblPerYear), 10, "0.00")
        Next
        Return s
    End Function

    ' <name>.RCH: 9 header lines, then per period and subarea (its reach): columns 1-5 blank ("AVEAN" on the average
    ' annual lines at the end), 6-10 SAID (subarea number), 11-19 YEAR, 20-25 TIME (as in .SAO), then 5 values of
    ' 12 columns from column 26: WSAha (area drained) QIm3s (inflow) QOm3s (outflow) ETm3s FPFm3s (5 decimals).
    Private Sub WriteRch(ByVal strFile As String, ByVal strName As String, ByVal strSite As String, ByVal strSub As String, ByVal IWPN As Integer, ByVal lstArea As List(Of Double()), ByVal lstPer As List(Of Period), ByVal NBYR As Integer)
        Dim strNames() As String = {"WSAha", "QIm3s", "QOm3s", "ETm3s", "FPFm3s"}
        Dim avg(lstArea.Count - 1)() As Double
        Using sw As New StreamWriter(strFile)
            Header(sw, "REACH", strName, strSite, strSub, IWPN, lstPer)
            sw.WriteLine(Space(5) & R("SAID", 5) & R("YEAR", 9) & R("TIME", 6) & String.Join("", strNames.Select(Function(s) R(s, 12))))
            For Each p As Period In lstPer
                Dim dblPoolQ As Double = 0, dblPoolA As Double = 0
                For i As Integer = 0 To lstArea.Count - 1
                    Dim a As Double() = lstArea(i)
                    Dim dblQ As Double = p.V(12) * Math.Abs(a(1)) * 10 / p.Seconds   ' mm over ha -> m3/s
                    Dim QI As Double = If(a(1) < 0, dblPoolQ, 0)
                    Dim WSA As Double = If(a(1) < 0, dblPoolA, 0) + Math.Abs(a(1))
                    Dim QO As Double = QI + dblQ
                    If a(1) < 0 Then
                        dblPoolQ = QO
                        dblPoolA = WSA
                    Else
                        dblPoolQ += QO
                        dblPoolA += WSA
                    End If
                    Dim v() As Double = {WSA, QI, QO, 0, 0}
                    If avg(i) Is Nothing Then avg(i) = New Double(4) {}
                    For k As Integer = 0 To 4
                        avg(i)(k) += v(k) / lstPer.Count
                    Next
                    sw.WriteLine(Space(5) & RchValues(a, p.Year, p.Time, v))
                Next
            Next
            For i As Integer = 0 To lstArea.Count - 1
                sw.WriteLine("AVEAN" & RchValues(lstArea(i), NBYR, 0, avg(i)))
            Next
        End Using
    End Sub

    Private Function RchValues(ByVal a As Double(), ByVal iYear As Integer, ByVal iTime As Integer, ByVal v As Double()) As String
        Return R(CInt(a(0)), 5) & R(iYear, 9) & R(iTime, 6) & String.Join("", v.Select(Function(x) F(x, 12, "0.00000")))
    End Function

End Module
