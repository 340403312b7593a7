Imports System.Data.OleDb
Imports System.Globalization
Imports System.IO

''' <summary>
''' Helpers shared by the input forms: range checks of edited values against the *_Def tables,
''' path and table look-ups, fixed-width text helpers, and the writers that lay the rows of a
''' table out as the model's fixed-format input files in the TxtInOut folder. A *_Def row gives
''' each column its place: Line (line of the record), ColMin and ColMax (first and last character,
''' 1-based), Dec (decimals) and DataType (Text... is left-justified, numbers right-justified).
''' A Def row whose Parameter is no column of the table but X_01..X_12 are (monthly values), and
''' the layer table of a soil, repeat the field to the right, one field width per month or layer.
''' </summary>
Public Module ApexInputFunctions

#Region "Validation"
    ''' <summary>
    ''' On leaving a box, checks its number against the Min and Max of its parameter (the control
    ''' name without its three-letter prefix). An entry that is no number or out of range is
    ''' reported and the value held before the edit is put back.
    ''' </summary>
    Public Sub InputValidation_Database(ByVal ctl As Object, ByVal htMax As Hashtable, ByVal htMin As Hashtable, ByVal oldValue As Object)
        If Not InRange(ctl, htMax, htMin) Then
            If IsDBNull(oldValue) OrElse oldValue Is Nothing Then
                ctl.Text = ""
            Else
                ctl.Text = CStr(oldValue)
            End If
        End If
    End Sub

    ''' <summary>
    ''' The same check for the user soil editor.
    ''' </summary>
    Public Sub InpuValidation_DatabaseLeave(ByVal ctl As Object, ByVal htMax As Hashtable, ByVal htMin As Hashtable, ByVal oldValue As Object)
        InputValidation_Database(ctl, htMax, htMin, oldValue)
    End Sub

    ''' <summary>
    ''' Checks a box whose old value is not at hand (the caller passes its whole table): an entry out
    ''' of range is reported and the box keeps the focus for a new entry.
    ''' </summary>
    Public Sub InpuValidation_Leave(ByVal ctl As Object, ByVal htMax As Hashtable, ByVal htMin As Hashtable, ByVal tb As DataTable)
        If Not InRange(ctl, htMax, htMin) Then
            ctl.Focus()
        End If
    End Sub

    Private Function InRange(ByVal ctl As Object, ByVal htMax As Hashtable, ByVal htMin As Hashtable) As Boolean
        Dim strKey As String = ctl.Name.Substring(3)
        Dim dblValue As Double
        ' A parameter with no range in the Def table is not checked.
        If Not IsNumeric(htMax(strKey)) And Not IsNumeric(htMin(strKey)) Then Return True
        If Not Double.TryParse(ctl.Text, NumberStyles.Float, CultureInfo.InvariantCulture, dblValue) Then
            MsgBox(strKey & ": " & ctl.Text & " is not a number.", MsgBoxStyle.Information, "ArcAPEX")
            Return False
        End If
        If (IsNumeric(htMin(strKey)) AndAlso dblValue < CDbl(htMin(strKey))) Or (IsNumeric(htMax(strKey)) AndAlso dblValue > CDbl(htMax(strKey))) Then
            MsgBox(strKey & " must be between " & htMin(strKey) & " and " & htMax(strKey) & ".", MsgBoxStyle.Information, "ArcAPEX")
            Return False
        End If
        Return True
    End Function
#End Region

#Region "Paths, tables and text"
    ''' <summary>
    ''' Folder part of a path, without the closing "\" (or "/", as Mono gives paths from file
    ''' dialogs and file lists); "" for a name without a folder.
    ''' </summary>
    Public Function FileDir(ByVal strPath As String) As String
        Return Strings.Left(strPath, Math.Max(Math.Max(InStrRev(strPath, "\"), InStrRev(strPath, "/")) - 1, 0))
    End Function

    ''' <summary>
    ''' Name part of a path after its last "\" (or "/"); bRemoveExt True drops the extension.
    ''' </summary>
    Public Function FileName(ByVal strPath As String, Optional ByVal bRemoveExt As Boolean = False) As String
        Dim strName As String = Mid(strPath, Math.Max(InStrRev(strPath, "\"), InStrRev(strPath, "/")) + 1)
        If bRemoveExt And InStrRev(strName, ".") > 0 Then strName = Strings.Left(strName, InStrRev(strName, ".") - 1)
        Return strName
    End Function

    Public Function AccessTableExists(ByVal strDb As String, ByVal strTable As String) As Boolean
        Dim cn As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & strDb)
        cn.Open()
        AccessTableExists = AccessTableExists2(cn, strTable)
        cn.Close()
    End Function

    Public Function AccessTableExists2(ByVal cn As OleDbConnection, ByVal strTable As String) As Boolean
        For Each dr As DataRow In TableList(cn).Rows
            If LCase(dr("TABLE_NAME")) = LCase(strTable) Then Return True
        Next
        Return False
    End Function

    ''' <summary>
    ''' Adds the name of every table of the database to the list box.
    ''' </summary>
    Public Sub ListAccessTables(ByVal lst As ListBox, ByVal strDb As String)
        Dim cn As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & strDb)
        cn.Open()
        For Each dr As DataRow In TableList(cn).Rows
            lst.Items.Add(dr("TABLE_NAME"))
        Next
        cn.Close()
    End Sub

    Private Function TableList(ByVal cn As OleDbConnection) As DataTable
        Return cn.GetOleDbSchemaTable(OleDbSchemaGuid.Tables, New Object() {Nothing, Nothing, Nothing, "TABLE"})
    End Function

    ''' <summary>
    ''' The value right-justified in a field of the given width.
    ''' </summary>
    Public Function StringRight(ByVal value As Object, ByVal intWidth As Integer) As String
        Return Strings.Right(Space(intWidth) & CStr(value), intWidth)
    End Function

    ''' <summary>
    ''' The value left-justified in a field of the given width.
    ''' </summary>
    Public Function StringLeft(ByVal value As Object, ByVal intWidth As Integer) As String
        Return Strings.Left(CStr(value) & Space(intWidth), intWidth)
    End Function
#End Region

#Region "Fixed-format writers"
    Private Function GetTable(ByVal cn As OleDbConnection, ByVal strSQL As String) As DataTable
        Dim da As New OleDbDataAdapter(strSQL, cn)
        GetTable = New DataTable
        da.Fill(GetTable)
    End Function

    Private Function GetDef(ByVal cnParam As OleDbConnection, ByVal strDef As String) As DataTable
        Return GetTable(cnParam, "SELECT * FROM " & strDef & ";")
    End Function

    ''' <summary>
    ''' One field as the Def row gives it: numbers with Dec decimals right-justified, text
    ''' left-justified, blank when the value is null.
    ''' </summary>
    Private Function FormatField(ByVal value As Object, ByVal drDef As DataRow, ByVal intWidth As Integer) As String
        Dim intDec As Integer = 0
        If IsDBNull(value) OrElse value Is Nothing Then Return Space(intWidth)
        If Strings.Left(UCase(drDef("DataType").ToString), 4) = "TEXT" Or Not IsNumeric(value) Then
            Return StringLeft(CStr(value).Trim, intWidth)
        End If
        If IsNumeric(drDef("Dec")) Then intDec = CInt(drDef("Dec"))
        Dim strValue As String = CDbl(value).ToString("F" & intDec, CultureInfo.InvariantCulture)
        ' Fewer decimals before the field is overrun.
        Do While Len(strValue) > intWidth And intDec > 0
            intDec = intDec - 1
            strValue = CDbl(value).ToString("F" & intDec, CultureInfo.InvariantCulture)
        Loop
        Return StringRight(strValue, Math.Max(intWidth, Len(strValue)))
    End Function

    Private Sub PutField(ByVal htLines As SortedList, ByVal intLine As Integer, ByVal intCol As Integer, ByVal strField As String)
        Dim strLine As String = ""
        If htLines.ContainsKey(intLine) Then strLine = htLines(intLine)
        If Len(strLine) < intCol - 1 + Len(strField) Then strLine = strLine & Space(intCol - 1 + Len(strField) - Len(strLine))
        htLines(intLine) = Strings.Left(strLine, intCol - 1) & strField & Mid(strLine, intCol + Len(strField))
    End Sub

    ''' <summary>
    ''' Lays one row out on the lines its Def table gives. Layer rows (intRepeat > 0) move each field
    ''' right by one field width per layer.
    ''' </summary>
    Private Sub LayRow(ByVal htLines As SortedList, ByVal dr As DataRow, ByVal tbDef As DataTable, Optional ByVal intRepeat As Integer = 0)
        Dim intWidth, intLine, intCol, m As Integer
        Dim strPar As String
        For Each drDef As DataRow In tbDef.Rows
            If Not IsNumeric(drDef("Line")) OrElse Not IsNumeric(drDef("ColMin")) OrElse Not IsNumeric(drDef("ColMax")) Then Continue For
            intLine = CInt(drDef("Line"))
            intCol = CInt(drDef("ColMin"))
            intWidth = CInt(drDef("ColMax")) - intCol + 1
            If intLine <= 0 Or intWidth <= 0 Then Continue For
            strPar = drDef("Parameter").ToString
            If dr.Table.Columns.Contains(strPar) Then
                PutField(htLines, intLine, intCol + intRepeat * intWidth, FormatField(dr(strPar), drDef, intWidth))
            ElseIf dr.Table.Columns.Contains(strPar & "_01") Then
                For m = 1 To 12
                    If dr.Table.Columns.Contains(strPar & "_" & Format(m, "00")) Then
                        PutField(htLines, intLine, intCol + (m - 1) * intWidth, FormatField(dr(strPar & "_" & Format(m, "00")), drDef, intWidth))
                    End If
                Next
            End If
        Next
    End Sub

    ''' <summary>
    ''' The lines of one record, from the first to the last Line of the Def table; a line with no
    ''' field stays blank.
    ''' </summary>
    Private Sub WriteLines(ByVal sw As StreamWriter, ByVal htLines As SortedList, ByVal tbDef As DataTable)
        Dim intFirst As Integer = Integer.MaxValue
        Dim intLast As Integer = 0
        For Each drDef As DataRow In tbDef.Rows
            If IsNumeric(drDef("Line")) AndAlso CInt(drDef("Line")) > 0 Then
                intFirst = Math.Min(intFirst, CInt(drDef("Line")))
                intLast = Math.Max(intLast, CInt(drDef("Line")))
            End If
        Next
        For i As Integer = intFirst To intLast
            If htLines.ContainsKey(i) Then sw.WriteLine(CStr(htLines(i)).TrimEnd) Else sw.WriteLine("")
        Next
    End Sub

    Private Sub WriteRecords(ByVal sw As StreamWriter, ByVal rows As IEnumerable, ByVal tbDef As DataTable)
        For Each dr As DataRow In rows
            Dim htLines As New SortedList
            LayRow(htLines, dr, tbDef)
            WriteLines(sw, htLines, tbDef)
        Next
    End Sub

    ''' <summary>
    ''' Writes every row of a project table (APEXCONT, APEXHERD) as the named file in TxtInOut.
    ''' </summary>
    Public Sub PrintFile(ByVal cnProj As OleDbConnection, ByVal cnParam As OleDbConnection, ByVal strDef As String, ByVal strTable As String, ByVal strFile As String)
        Dim tbDef As DataTable = GetDef(cnParam, strDef)
        Dim tb As DataTable = GetTable(cnProj, "SELECT * FROM " & strTable & ";")
        Dim sw As New StreamWriter(m_ApexTxtInOut & "\" & strFile, False)
        WriteRecords(sw, tb.Rows, tbDef)
        sw.Close()
    End Sub

    ''' <summary>
    ''' Writes the model's list of input files, APEXFILE.DAT, in the TxtInOut folder.
    ''' </summary>
    Public Sub PrintApexCioFile(ByVal cnProj As OleDbConnection, ByVal strTxtInOut As String)
        Dim sw As New StreamWriter(strTxtInOut & "\APEXFILE.DAT", False)
        Dim strFiles() As String = {"FSITE", "SITECOM.DAT", "FSUBA", "SUBACOM.DAT", "FWPM", "WPM10604.DAT", "FWIND", "WIND0604.DAT", _
            "FCROP", "CROPCOM.DAT", "FTILL", "TILLCOM.DAT", "FPEST", "PESTCOM.DAT", "FFERT", "FERTCOM.DAT", "FSOIL", "SOILCOM.DAT", _
            "FOPSC", "OPSCCOM.DAT", "FTR55", "TR55COM.DAT", "FPARM", "PARM1501.DAT", "FMLRN", "MLRN1501.DAT", "FPRNT", "PRNT1501.DAT", _
            "FHERD", "HERD1501.DAT", "FWLST", "WDLSTCOM.DAT", "FPSO", "PSOCOM.DAT", "FRFD", "RFDTLST.DAT"}
        For i As Integer = 0 To strFiles.Length - 1 Step 2
            sw.WriteLine(" " & StringLeft(strFiles(i), 8) & " " & strFiles(i + 1))
        Next
        sw.Close()
    End Sub

    ''' <summary>
    ''' Writes the list file (number and file name per line) and the files it names: one per
    ''' APEXSITE row (file name in Cmt2, in SITE_ID order), or one per SUBAREA.SUBFILE holding its
    ''' subareas in table order.
    ''' </summary>
    Public Sub PrintSitSubFiles(ByVal cnProj As OleDbConnection, ByVal cnParam As OleDbConnection, ByVal strDef As String, ByVal strTable As String, ByVal strListFile As String)
        Dim tbDef As DataTable = GetDef(cnParam, strDef)
        Dim tb As DataTable = GetTable(cnProj, "SELECT * FROM " & strTable & ";")
        Dim swList As New StreamWriter(m_ApexTxtInOut & "\" & strListFile, False)
        Dim sw As StreamWriter
        Dim n As Integer = 0
        If tb.Columns.Contains("SUBFILE") Then
            For Each drFile As DataRow In GetTable(cnProj, "SELECT SUBFILE FROM " & strTable & " GROUP BY SUBFILE;").Rows
                n = n + 1
                swList.WriteLine(StringRight(n, 5) & " " & drFile("SUBFILE"))
                sw = New StreamWriter(m_ApexTxtInOut & "\" & drFile("SUBFILE"), False)
                WriteRecords(sw, tb.Select("SUBFILE = '" & Replace(drFile("SUBFILE"), "'", "''") & "'"), tbDef)
                sw.Close()
            Next
        Else
            For Each dr As DataRow In tb.Select("", "SITE_ID ASC")
                n = n + 1
                swList.WriteLine(StringRight(n, 5) & " " & dr("Cmt2"))
                sw = New StreamWriter(m_ApexTxtInOut & "\" & dr("Cmt2"), False)
                WriteRecords(sw, New DataRow() {dr}, tbDef)
                sw.Close()
            Next
        End If
        swList.Close()
    End Sub

    ''' <summary>
    ''' Writes the soil list file and one file per APEXSOIL_COMP row (SOL0001.SOL for SID 1): the
    ''' soil's own lines, then its layers side by side in LAYER order.
    ''' </summary>
    Public Sub PrintSoilFile(ByVal cnProj As OleDbConnection, ByVal cnParam As OleDbConnection, ByVal strCompDef As String, ByVal strCompTable As String, ByVal strLayerDef As String, ByVal strLayerTable As String, ByVal strListFile As String)
        Dim tbCompDef As DataTable = GetDef(cnParam, strCompDef)
        Dim tbLayerDef As DataTable = GetDef(cnParam, strLayerDef)
        Dim tbComp As DataTable = GetTable(cnProj, "SELECT * FROM " & strCompTable & " ORDER BY SID;")
        Dim tbLayer As DataTable = GetTable(cnProj, "SELECT * FROM " & strLayerTable & ";")
        Dim swList As New StreamWriter(m_ApexTxtInOut & "\" & strListFile, False)
        Dim sw As StreamWriter
        Dim strFile As String
        Dim i As Integer
        For Each dr As DataRow In tbComp.Rows
            strFile = "SOL" & Format(dr("SID"), "0000") & ".SOL"
            swList.WriteLine(StringRight(dr("SID"), 5) & " " & strFile)
            sw = New StreamWriter(m_ApexTxtInOut & "\" & strFile, False)
            Dim htLines As New SortedList
            LayRow(htLines, dr, tbCompDef)
            WriteLines(sw, htLines, tbCompDef)
            htLines = New SortedList
            i = 0
            For Each drLayer As DataRow In tbLayer.Select("SID = " & dr("SID"), "LAYER ASC")
                LayRow(htLines, drLayer, tbLayerDef, i)
                i = i + 1
            Next
            WriteLines(sw, htLines, tbLayerDef)
            sw.Close()
        Next
        swList.Close()
    End Sub

    ''' <summary>
    ''' Writes the operation schedule list file and one NAME.OPC file per schedule in the layout the
    ''' operation editor uploads: description; LUN, IAUI, IAUF, IAMF, ISPF, ILQF, IAUL in 4-character
    ''' fields; one line per operation (JX1-JX3 2 wide, JX4-JX7 5 wide, OPV1 9 wide, OPV2-OPV8 8 wide);
    ''' closed by " 0".
    ''' </summary>
    Public Sub PrintOpscFile(ByVal cnProj As OleDbConnection, ByVal cnParam As OleDbConnection, ByVal strListFile As String)
        Dim tbOpsc As DataTable = GetTable(cnParam, "SELECT * FROM tblOPSCCOM ORDER BY OPS_ID;")
        Dim tbOps As DataTable = GetTable(cnParam, "SELECT * FROM tblAPEXOPSC ORDER BY OPID;")
        Dim swList As New StreamWriter(m_ApexTxtInOut & "\" & strListFile, False)
        Dim sw As StreamWriter
        Dim rowOps() As DataRow
        Dim strLine As String
        Dim i As Integer
        For Each dr As DataRow In tbOpsc.Rows
            swList.WriteLine(StringRight(dr("OPS_ID"), 5) & " " & Trim(dr("NAME")) & ".OPC")
            sw = New StreamWriter(m_ApexTxtInOut & "\" & Trim(dr("NAME")) & ".OPC", False)
            sw.WriteLine(dr("DESC").ToString)
            rowOps = tbOps.Select("OPS_ID = " & dr("OPS_ID"), "OPID ASC")
            strLine = ""
            If rowOps.Length > 0 Then
                For Each strCol As String In New String() {"LUN", "IAUI", "IAUF", "IAMF", "ISPF", "ILQF", "IAUL"}
                    strLine = strLine & StringRight(Val(rowOps(0)(strCol).ToString), 4)
                Next
            End If
            sw.WriteLine(strLine)
            For Each drOp As DataRow In rowOps
                strLine = ""
                For i = 1 To 3
                    strLine = strLine & StringRight(Val(drOp("JX" & i).ToString), 2)
                Next
                For i = 4 To 7
                    strLine = strLine & StringRight(Val(drOp("JX" & i).ToString), 5)
                Next
                strLine = strLine & StringRight(Val(drOp("OPV1").ToString).ToString("F2", CultureInfo.InvariantCulture), 9)
                For i = 2 To 8
                    strLine = strLine & StringRight(Val(drOp("OPV" & i).ToString).ToString("F2", CultureInfo.InvariantCulture), 8)
                Next
                sw.WriteLine(strLine)
            Next
            sw.WriteLine(" 0")
            sw.Close()
        Next
        swList.Close()
    End Sub

    ''' <summary>
    ''' Writes the print file: for each PARM group of the table, in ID order, its VarNum values 20 to
    ''' a line in 4-character fields.
    ''' </summary>
    Public Sub PrintPrntFile(ByVal cnProj As OleDbConnection, ByVal strTable As String, ByVal strFile As String)
        Dim tb As DataTable = GetTable(cnProj, "SELECT * FROM " & strTable & " ORDER BY ID;")
        Dim sw As New StreamWriter(m_ApexTxtInOut & "\" & strFile, False)
        Dim colParm As New ArrayList
        Dim strLine As String
        Dim n As Integer
        For Each dr As DataRow In tb.Rows
            If Not colParm.Contains(dr("PARM").ToString) Then colParm.Add(dr("PARM").ToString)
        Next
        For Each strParm As String In colParm
            strLine = ""
            n = 0
            For Each dr As DataRow In tb.Select("PARM = '" & strParm & "'", "ID ASC")
                strLine = strLine & StringRight(dr("VarNum"), 4)
                n = n + 1
                If n Mod 20 = 0 Then
                    sw.WriteLine(strLine)
                    strLine = ""
                End If
            Next
            If strLine <> "" Then sw.WriteLine(strLine)
        Next
        sw.Close()
    End Sub

    ''' <summary>
    ''' Writes a whole reference table (crop, fertilizer, pesticide, tillage) in key order.
    ''' </summary>
    Public Sub PrintDatabase(ByVal cnParam As OleDbConnection, ByVal strDef As String, ByVal strTable As String, ByVal strFile As String, ByVal strKey As String)
        Dim tbDef As DataTable = GetDef(cnParam, strDef)
        Dim tb As DataTable = GetTable(cnParam, "SELECT * FROM " & strTable & " ORDER BY " & strKey & ";")
        Dim sw As New StreamWriter(m_ApexTxtInOut & "\" & strFile, False)
        WriteRecords(sw, tb.Rows, tbDef)
        sw.Close()
    End Sub

    ''' <summary>
    ''' Writes the monthly weather and wind station files for the stations SubWeather names (WpmID,
    ''' WindID), in WID order.
    ''' </summary>
    Public Sub PrintWeatherFiles(ByVal cnParam As OleDbConnection, ByVal cnProj As OleDbConnection, ByVal strWpmDef As String, ByVal strWpmTable As String, ByVal strWindDef As String, ByVal strWindTable As String, ByVal strWpmFile As String, ByVal strWindFile As String)
        Dim tbSubW As DataTable = GetTable(cnProj, "SELECT * FROM SubWeather;")
        PrintStations(cnParam, tbSubW, "WpmID", strWpmDef, strWpmTable, strWpmFile)
        PrintStations(cnParam, tbSubW, "WindID", strWindDef, strWindTable, strWindFile)
    End Sub

    Private Sub PrintStations(ByVal cnParam As OleDbConnection, ByVal tbSubW As DataTable, ByVal strIdCol As String, ByVal strDef As String, ByVal strTable As String, ByVal strFile As String)
        Dim tbDef As DataTable = GetDef(cnParam, strDef)
        Dim tb As DataTable = GetTable(cnParam, "SELECT * FROM " & strTable & " ORDER BY WID;")
        Dim sw As New StreamWriter(m_ApexTxtInOut & "\" & strFile, False)
        For Each dr As DataRow In tb.Rows
            If tbSubW.Select(strIdCol & " = " & dr("WID")).Length > 0 Then WriteRecords(sw, New DataRow() {dr}, tbDef)
        Next
        sw.Close()
    End Sub

    ''' <summary>
    ''' Writes the daily weather list file from tblUserDly: station number, file name, latitude and
    ''' longitude.
    ''' </summary>
    Public Sub PrintDailyWeatherFiles(ByVal cnProj As OleDbConnection, ByVal strListFile As String, ByVal strInputDir As String)
        Dim tb As DataTable = GetTable(cnProj, "SELECT * FROM tblUserDly ORDER BY WID;")
        Dim sw As New StreamWriter(m_ApexTxtInOut & "\" & strListFile, False)
        For Each dr As DataRow In tb.Rows
            sw.WriteLine(StringRight(dr("WID"), 5) & "   " & StringLeft(Trim(dr("FILENAME")), 20) & _
                StringRight(CDbl(dr("LAT")).ToString("F3", CultureInfo.InvariantCulture), 10) & _
                StringRight(CDbl(dr("LON")).ToString("F3", CultureInfo.InvariantCulture), 10))
        Next
        sw.Close()
    End Sub
#End Region

#Region "Weather station import"
    ''' <summary>
    ''' Replaces the project table with the stations of a delimited text file (header row) in
    ''' strDir. False when the import fails.
    ''' </summary>
    Public Function ImportWeatherStationsFromText2(ByVal cnProj As OleDbConnection, ByVal strDir As String, ByVal strFile As String, ByVal strProjDb As String, ByVal strTable As String) As Boolean
        Return ImportStations(cnProj, "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & strDir & "\;Extended Properties=""text;HDR=Yes;FMT=Delimited""", strFile, strProjDb, strTable)
    End Function

    ''' <summary>
    ''' Replaces the project table with the stations of table strFile in the database strDir.
    ''' </summary>
    Public Function ImportWeatherStationsFromAccess2(ByVal cnProj As OleDbConnection, ByVal strDir As String, ByVal strFile As String, ByVal strProjDb As String, ByVal strTable As String) As Boolean
        Return ImportStations(cnProj, "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & strDir, strFile, strProjDb, strTable)
    End Function

    Private Function ImportStations(ByVal cnProj As OleDbConnection, ByVal strSource As String, ByVal strFile As String, ByVal strProjDb As String, ByVal strTable As String) As Boolean
        Dim cn As OleDbConnection = Nothing
        Try
            If AccessTableExists2(cnProj, strTable) Then
                Dim cmdDrop As New OleDbCommand("DROP TABLE " & strTable & ";", cnProj)
                cmdDrop.ExecuteNonQuery()
            End If
            cn = New OleDbConnection(strSource)
            cn.Open()
            Dim cmd As New OleDbCommand("SELECT * INTO " & strTable & " IN '" & strProjDb & "' FROM [" & strFile & "];", cn)
            cmd.ExecuteNonQuery()
            Return True
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information, "ArcAPEX")
            Return False
        Finally
            If Not cn Is Nothing Then cn.Close()
        End Try
    End Function
#End Region

#Region "Subarea routing"
    ''' <summary>
    ''' Writes Temp\APSUBLDM.DAT for one outlet (line 1 the outlet; then per subbasin: subbasin,
    ''' downstream subbasin (0 at the outlet), area, channel length Len1 of Watershed, reach length
    ''' Len2 of Reach) and runs Temp\APSUBLDM.EXE there, which writes Temp\SUB_&lt;outlet&gt;.SUB.
    ''' </summary>
    Public Sub WriteApsubldmInput(ByVal intOutlet As Integer, ByVal htSub As Hashtable)
        Dim cn As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & m_wsnOutGDB)
        cn.Open()
        Dim tbW As DataTable = GetTable(cn, "SELECT * FROM Watershed;")
        Dim tbR As DataTable = GetTable(cn, "SELECT * FROM Reach;")
        cn.Close()
        Dim keys As New ArrayList(htSub.Keys)
        keys.Sort()
        Dim sw As New StreamWriter(m_wsnProject & "\Temp\APSUBLDM.DAT", False)
        sw.WriteLine(intOutlet)
        For Each iSub As Object In keys
            Dim drW() As DataRow = tbW.Select("Subbasin = " & iSub)
            Dim drR() As DataRow = tbR.Select("Subbasin = " & iSub)
            Dim iDown As Integer = 0
            If Not htSub(iSub) Is Nothing AndAlso CInt(iSub) <> intOutlet Then iDown = htSub(iSub)
            sw.WriteLine(iSub & " " & iDown & " " & CDbl(drW(0)("Area")).ToString(CultureInfo.InvariantCulture) & " " & _
                CDbl(drW(0)("Len1")).ToString(CultureInfo.InvariantCulture) & " " & CDbl(drR(0)("Len2")).ToString(CultureInfo.InvariantCulture))
        Next
        sw.Close()

        Dim myProcess As New Process()
        ' The project paths are kept with "\"; the program's name goes out in the system's own form.
        myProcess.StartInfo.FileName = (m_wsnProject & "\Temp\APSUBLDM.EXE").Replace("\"c, Path.DirectorySeparatorChar)
        myProcess.StartInfo.WorkingDirectory = m_wsnProject & "\Temp"
        myProcess.StartInfo.UseShellExecute = False
        myProcess.Start()
        myProcess.WaitForExit()
    End Sub

    ''' <summary>
    ''' Reads SUB_&lt;outlet&gt;.SUB: per line order, subbasin, hru, signed area, chl, rchl, keyed by
    ''' order.
    ''' </summary>
    Public Sub ReadSubAreaFile(ByVal htXinKv As SortedList, ByVal htXI As SortedList, ByVal htXmkv As SortedList, ByVal htChl As SortedList, ByVal htRchl As SortedList, ByVal strFile As String)
        Dim strParts() As String
        Dim intOrder As Integer
        For Each strLine As String In File.ReadAllLines(strFile)
            strParts = strLine.Split(New Char() {" "c, ControlChars.Tab}, StringSplitOptions.RemoveEmptyEntries)
            If strParts.Length < 6 Then Continue For
            intOrder = CInt(strParts(0))
            htXinKv(intOrder) = CInt(strParts(1))
            htXI(intOrder) = CInt(strParts(2))
            htXmkv(intOrder) = Double.Parse(strParts(3), CultureInfo.InvariantCulture)
            htChl(intOrder) = Double.Parse(strParts(4), CultureInfo.InvariantCulture)
            htRchl(intOrder) = Double.Parse(strParts(5), CultureInfo.InvariantCulture)
        Next
    End Sub
#End Region

End Module
