''' <summary>
''' Saves the Default scenario folder under a user-chosen name, and imports .SAO and .RCH text files
''' from its TxtInOut folder into the sub and rch tables of a fresh APEXOutput.mdb, which it then
''' writes back out as the combined output.sub and output.rch files. The form-level connection
''' cnApexProj is opened on m_wsnOutGDB at load, read once per import for the IPD value in APEXCONT,
''' and closed when the form closes. For each matching file, ReadSubFile or ReadRchFile reshapes its
''' body lines into a fixed-width outputSub.txt or outputRch.txt. The import then loads that file
''' through the Jet text driver into its table and deletes it before the next file reuses the name.
''' WriteOutputSub and WriteOutputRch run last and print one padded line per table row, sorted by
''' YEAR, TIME and SAID.
''' </summary>
Public Class frmApexOutput
    ''' <summary>
    ''' Opened in frmApexOutput_Load and closed in FormClosing; cmdImport_Click reads APEXCONT
    ''' through it, so an import needs the form to have loaded.
    ''' </summary>
    Private cnApexProj As OleDb.OleDbConnection

    Private Sub cmdSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSave.Click
        Dim strName As String

        strName = txtName.Text
        ' An empty name returns silently, with no message.
        If strName = "" Then
            Exit Sub
        End If

        ' Choosing Yes deletes the whole existing scenario folder before the copy. The Default
        ' scenario is the copy's source, so its own name is refused.
        If My.Computer.FileSystem.DirectoryExists(m_wsnProject & "\Scenarios\" & strName) = True Then
            ' OrElse skips the prompt when the name is default in any letter case, so that name is
            ' refused without asking.
            If LCase(strName) = "default" OrElse MsgBox("The APEX Run, " & strName & " already exists. Do want to overwrite it?", MsgBoxStyle.YesNo, "ArcAPEX") _
               = MsgBoxResult.No Then
                MsgBox("Please select a different name.", MsgBoxStyle.Information, "ArcAPEX")
                Exit Sub
            Else
                My.Computer.FileSystem.DeleteDirectory(m_wsnProject & "\Scenarios\" & strName, _
                 FileIO.DeleteDirectoryOption.DeleteAllContents)
            End If
        End If

        Cursor.Current = Cursors.WaitCursor

        ' Overwrite is True, so files from Default replace same-named files; when the user chose
        ' to overwrite, the target folder was already deleted above.
        My.Computer.FileSystem.CopyDirectory(m_wsnProject & "\Scenarios\Default", m_wsnProject & "\Scenarios\" & strName, True)

        ' The database at m_wsnOutGDB goes into the new scenario's TablesIn folder under the name
        ' FileName returns for it; this CopyFile call has no overwrite flag, so it throws if that
        ' file already came over with the folder copy.
        My.Computer.FileSystem.CopyFile(m_wsnOutGDB, m_wsnProject & "\Scenarios\" & strName & "\TablesIn\" & _
            FileName(m_wsnOutGDB, False))

        Cursor.Current = Cursors.Default

        MsgBox("APEXRun Successfully Saved as " & m_wsnProject & "\Scenarios\" & strName, MsgBoxStyle.Information, "ArcAPEX")

    End Sub

    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click

        ' Closes the form held in mGlobals_Input.frmApexOutputForm rather than Me.
        mGlobals_Input.frmApexOutputForm.Close()

    End Sub

    Private Sub cmdImport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdImport.Click
        Dim cmd As OleDb.OleDbCommand
        Dim cmdIns As OleDb.OleDbCommand
        Dim dr As OleDb.OleDbDataReader
        Dim collFiles As IList
        Dim i As Integer
        Dim intSUBCnt As Integer
        Dim intRCHCnt As Integer
        Dim intIPD As Integer
        ' The Jet text driver treats the TxtInOut folder as a database in which each text file is
        ' a table, read as fixed-width columns under the folder's schema.ini; this is what lets
        ' outputSub.txt and outputRch.txt be queried by name below.
        Dim cn As OleDb.OleDbConnection = New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & _
                    m_wsnProject & "\Scenarios\Default\TxtInOut\;" & _
                    "Extended Properties='text;HDR=Yes;FMT=Fixed'")

        cn.Open()

        ' Each import starts from a fresh copy of the template in strAppPath\Databases rather than
        ' from earlier results.
        If My.Computer.FileSystem.FileExists(m_wsnProject & "\Scenarios\Default\TablesOut\APEXOutput.mdb") = True Then
            My.Computer.FileSystem.DeleteFile(m_wsnProject & "\Scenarios\Default\TablesOut\APEXOutput.mdb")
        End If

        My.Computer.FileSystem.CopyFile(strAppPath & "Databases\APEXOutput.mdb", m_wsnProject & _
            "\Scenarios\Default\TablesOut\APEXOutput.mdb")

        ' schema.ini is overwritten every time, so the text driver always reads the temporary
        ' files with the template's column layout.
        My.Computer.FileSystem.CopyFile(strAppPath & "Databases\schema.ini", m_wsnProject & _
            "\Scenarios\Default\TxtInOut\schema.ini", True)

        Cursor.Current = Cursors.WaitCursor

        ' GetFiles returns full paths and searches only the top folder.
        collFiles = My.Computer.FileSystem.GetFiles(m_wsnProject & "\Scenarios\Default\TxtInOut")

        cmd = New OleDb.OleDbCommand("SELECT * FROM APEXCONT;", cnApexProj)

        dr = cmd.ExecuteReader
        dr.Read()
        ' Only the first APEXCONT row is read. Its IPD value picks the column layout in both Read
        ' methods and the field written in both Write methods, splitting at IPD <= 2.
        intIPD = dr("IPD")

        ' Each counter decides whether a file's rows create its table (count 0) or are appended to
        ' it.
        intSUBCnt = 0
        intRCHCnt = 0

        For i = 0 To collFiles.Count - 1

            ' Both checkboxes are tested for every file, so a single pass handles .SAO and .RCH
            ' files together.
            If chkSAO.Checked = True AndAlso (Strings.Right(collFiles(i), 4) = ".SAO" And collFiles(i) <> "output.sub") Then
                Dim strFileSpec As String

                strFileSpec = collFiles(i)

                ' ReadSubFile must finish first, because it writes outputSub.txt, the table the
                ' next query reads.
                ReadSubFile(strFileSpec, intIPD)

                If intSUBCnt = 0 Then
                    ' SELECT INTO creates table sub in the external database from the columns the
                    ' text driver finds in outputSub.txt; later files use INSERT INTO so their
                    ' rows are added under those same columns.
                    cmdIns = New OleDb.OleDbCommand("SELECT * INTO sub IN '" & _
                    m_wsnProject & "\Scenarios\Default\TablesOut\APEXOutput.mdb' " & _
                    "FROM outputSub.txt;", cn)
                    cmdIns.ExecuteNonQuery()
                Else
                    cmdIns = New OleDb.OleDbCommand("INSERT INTO sub IN '" & _
                    m_wsnProject & "\Scenarios\Default\TablesOut\APEXOutput.mdb' " & _
                    "SELECT * FROM outputSub.txt;", cn)
                    cmdIns.ExecuteNonQuery()
                End If
                ' Every .SAO file reuses this temporary name, so it is removed once loaded;
                ' without this, the next file's rows could not be told from the previous file's.
                My.Computer.FileSystem.DeleteFile(m_wsnProject & "\Scenarios\Default\TxtInOut\outputSub.txt")
                intSUBCnt = intSUBCnt + 1
            End If

            If chkRch.Checked = True AndAlso (Strings.Right(collFiles(i), 4) = ".RCH" And collFiles(i) <> "output.rch") Then
                Dim strFileSpec As String

                strFileSpec = collFiles(i)

                ReadRchFile(strFileSpec, intIPD)

                If intRCHCnt = 0 Then
                    ' Same create-then-append sequence as for .SAO files, with outputRch.txt
                    ' feeding table rch.
                    cmdIns = New OleDb.OleDbCommand("SELECT * INTO rch IN '" & _
                    m_wsnProject & "\Scenarios\Default\TablesOut\APEXOutput.mdb' " & _
                    "FROM outputRch.txt;", cn)
                    cmdIns.ExecuteNonQuery()
                Else
                    cmdIns = New OleDb.OleDbCommand("INSERT INTO rch IN '" & _
                    m_wsnProject & "\Scenarios\Default\TablesOut\APEXOutput.mdb' " & _
                    "SELECT * FROM outputRch.txt;", cn)
                    cmdIns.ExecuteNonQuery()
                End If
                My.Computer.FileSystem.DeleteFile(m_wsnProject & "\Scenarios\Default\TxtInOut\outputRch.txt")
                intRCHCnt = intRCHCnt + 1
            End If

        Next i

        ' Runs after the loop, so output.sub is built from every file loaded in this import.
        If chkSAO.Checked = True Then
            Call WriteOutputSub(intIPD)
        End If

        If chkRch.Checked = True Then
            Call WriteOutputRch(intIPD)
        End If

        cn.Close()

        MsgBox("Import of APEX files complete.", MsgBoxStyle.Information, "ArcAPEX")


    End Sub

    ''' <summary>
    ''' Turns one .SAO file into outputSub.txt. It skips the first nine lines and reshapes each
    ''' later line into a year, a nine-character field, a five-character field and the remaining
    ''' text, dropping lines that start with " AVEAN".
    ''' </summary>
    Public Sub ReadSubFile(ByVal strSubFile As String, ByVal intIPD As Integer)
        Dim intCnt As Integer
        Dim srFile As IO.StreamReader
        Dim swFile As IO.StreamWriter
        Dim strVar As String
        Dim strFile As String
        Dim strLine As String
        Dim strYear As String
        Dim strMonth As String
        Dim strId As String

        Dim strSUB As String

        ' This keeps the path up to and including its last dot, e.g.
        ' "D:\P\Scenarios\Default\TxtInOut\s1.SAO" gives "D:\P\Scenarios\Default\TxtInOut\s1.".
        strSUB = Strings.Left(strSubFile, InStrRev(strSubFile, "."))

        ' strFile is used below as a bare name ending in the dot. RenameFile takes only a new
        ' name, and the reader joins that name to the TxtInOut folder, so the source file must
        ' live in TxtInOut.
        strFile = ApexInputFunctions.FileName(strSUB, False)

        ' The source keeps the .txt extension until the final rename restores .SAO; an exception
        ' in between leaves it named .txt.
        My.Computer.FileSystem.RenameFile(strSubFile, strFile & "txt")

        srFile = New IO.StreamReader(m_wsnProject & "\Scenarios\Default\TxtInOut\" & strFile & "txt")

        swFile = IO.File.CreateText(m_wsnProject & "\Scenarios\Default\TxtInOut\outputSub.txt")

        intCnt = 0

        ' The first line is read before the loop and each next one at its end, so an empty file
        ' leaves strLine Nothing, writes nothing and still ends the loop.
        strLine = srFile.ReadLine
        Do
            intCnt = intCnt + 1


            ' The first nine lines of the file are skipped by count, so a file shorter than ten
            ' lines produces an empty outputSub.txt.
            If intCnt >= 10 Then

                ' Both branches give the same widths: a 4-character year, a space, a 9-character
                ' field, a 5-character field, then everything from column 25. For IPD <= 2, the
                ' five characters at columns 20-24 move into the 9-character field with four
                ' leading spaces, and the third field is a constant 0; for example "   12" there
                ' becomes "       12" followed by "    0".
                If intIPD <= 2 Then
                    strYear = Mid(strLine, 7, 4)
                    strMonth = "    " & Mid(strLine, 20, 5)
                    strId = "    0"
                    ' The length is the line length minus 24, so a processed line shorter than 24
                    ' characters gives a negative length, which Mid rejects with an exception.
                    strVar = Mid(strLine, 25, strLine.Length - 24)
                Else
                    strYear = Mid(strLine, 7, 4)
                    strMonth = Mid(strLine, 11, 9)
                    strId = Mid(strLine, 20, 5)
                    strVar = Mid(strLine, 25, strLine.Length - 24)
                End If

                ' The prefix test runs after the fields are cut, so these lines must also satisfy
                ' the length rule above.
                If Strings.Left(strLine, 6) <> " AVEAN" Then
                    swFile.WriteLine(strYear & " " & strMonth & strId & strVar)
                End If
            End If


            strLine = srFile.ReadLine()
        Loop Until strLine Is Nothing

        srFile.Close()
        swFile.Close()

        ' Runs only after both streams are closed, because the reader holds the file open until
        ' then.
        My.Computer.FileSystem.RenameFile(m_wsnProject & "\Scenarios\Default\TxtInOut\" & _
            strFile & "txt", strFile & "SAO")

    End Sub
    ''' <summary>
    ''' Rebuilds output.sub from every row of table sub, printing a fixed eight-line header and a
    ''' column title line before the data.
    ''' </summary>
    Private Sub WriteOutputSub(ByVal intIPD As Integer)
        Dim cnApex As OleDb.OleDbConnection
        Dim cmd As OleDb.OleDbCommand
        Dim dr As OleDb.OleDbDataReader
        Dim str As String
        Dim i As Integer

        cnApex = New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & _
                m_wsnProject & "\Scenarios\Default\TablesOut\APEXOutput.mdb")
        cnApex.Open()

        cmd = New OleDb.OleDbCommand("SELECT * FROM sub ORDER BY YEAR, TIME, SAID;", cnApex)
        dr = cmd.ExecuteReader

        ' File number 1 is fixed, and WriteOutputRch uses the same number; cmdImport_Click calls
        ' the two one after the other, and each closes the file before returning.
        FileOpen(1, m_wsnProject & "\Scenarios\Default\TxtInOut\output.sub", OpenMode.Output)

        str = ""
        PrintLine(1, str)
        str = "APEX0604"
        PrintLine(1, str)
        str = ""
        PrintLine(1, str)
        str = "COMBINED SITES"
        PrintLine(1, str)
        str = "COMBINED SUBS"
        PrintLine(1, str)
        str = ""
        PrintLine(1, str)
        str = ""
        PrintLine(1, str)
        str = ""
        PrintLine(1, str)
        str = "      SAID     GIS  TIME  WSAha     PRCPmm    SNOFmm    SNOMmm    IRGAmm     PETmm      ETmm      SWmm     PRKmm    DPRKmm    QSURmm     SSFmm    RSSFmm    WYLDmm      CN-      TMXc      TMNc      TMPc     SRADmjm2  MUSLt/ha  RUS2t/ha   FNOkgha  FNMNkgha  FNMAkgha   FPOkgha   FPLkgha  NFIXkgha    DNkgha    YNkgha   YPOkgha    QNkgha    QPkgha   YPMkgha  SSFNkgha  RSFNkgha PCTI200um PCTI10um  PCTI2um   PCTO200um PCTO10um  PCTO2um   YLDGt/ha  YLDFt/ha   HUI-      LAI-       RDm       RWt/ha  BIOMt/ha   STLt/ha  CPHTm      STDt/ha  STDLt/ha    WSd       SNd       SPd       TSd      SATd      REGd        CPNM-  YLDGt/ha  YLDFt/ha   HUI-      LAI-       RDm       RWt/ha  BIOMt/ha   STLt/ha  CPHTm      STDt/ha  STDLt/ha    WSd       SNd       SPd       TSd      SATd      REGd        CPNM-  YLDGt/ha  YLDFt/ha   HUI-      LAI-       RDm       RWt/ha  BIOMt/ha   STLt/ha  CPHTm      STDt/ha  STDLt/ha    WSd       SNd       SPd       TSd      SATd      REGd        CPNM-  YLDGt/ha  YLDFt/ha   HUI-      LAI-       RDm       RWt/ha  BIOMt/ha   STLt/ha  CPHTm      STDt/ha  STDLt/ha    WSd       SNd       SPd       TSd      SATd      REGd        CPNM-  YLDGt/ha  YLDFt/ha   HUI-      LAI-       RDm       RWt/ha  BIOMt/ha   STLt/ha  CPHTm      STDt/ha  STDLt/ha    WSd       SNd       SPd       TSd      SATd      REGd        CPNM-"""
        PrintLine(1, str)
        str = ""

        ' Each row is "BIGSUB", then field 0 at width 4, a constant 0 at width 9, then field 1
        ' (IPD <= 2) or field 2 (otherwise) at width 5, then every field from index 3 at width 10,
        ' each through StringRight.
        While dr.Read
            str = "BIGSUB"

            str = str & StringRight(CStr(dr(0)), 4)
            str = str & StringRight("0", 9)

            If intIPD <= 2 Then
                str = str & StringRight(CStr(dr(1)), 5)
            Else
                str = str & StringRight(CStr(dr(2)), 5)
            End If

            For i = 3 To dr.FieldCount - 1
                ' Null fields are written as -999.00, so every column still gets a value.
                If IsDBNull(dr(i)) = True Then
                    str = str & StringRight("-999.00", 10)
                Else
                    str = str & StringRight(CStr(dr(i)), 10)
                End If
            Next

            PrintLine(1, str)
        End While
        FileClose(1)
        dr.Close()
        cnApex.Close()

    End Sub

    ''' <summary>
    ''' Does the same as ReadSubFile for a .RCH file, writing outputRch.txt with shifted columns.
    ''' The year is five characters from columns 6-10, the third field is six characters, and the
    ''' rest starts at column 26; dropped lines start with "AVEAN" with no leading space.
    ''' </summary>
    Public Sub ReadRchFile(ByVal strRchFile As String, ByVal intIPD As Integer)
        Dim intCnt As Integer
        Dim srFile As IO.StreamReader
        Dim swFile As IO.StreamWriter
        Dim strVar As String
        Dim strFile As String
        Dim strLine As String
        Dim strYear As String
        Dim strMonth As String
        Dim strId As String
        Dim strRCH As String

        strRCH = Strings.Left(strRchFile, InStrRev(strRchFile, "."))

        strFile = ApexInputFunctions.FileName(strRCH, False)

        My.Computer.FileSystem.RenameFile(strRchFile, strFile & "txt")

        srFile = New IO.StreamReader(m_wsnProject & "\Scenarios\Default\TxtInOut\" & strFile & "txt")

        swFile = IO.File.CreateText(m_wsnProject & "\Scenarios\Default\TxtInOut\outputRch.txt")

        intCnt = 0

        strLine = srFile.ReadLine
        Do
            intCnt = intCnt + 1

            If intCnt >= 10 Then

                ' For IPD <= 2, columns 20-25 move into the 9-character field with three leading
                ' spaces, and the third field is a constant 0 padded to six characters.
                If intIPD <= 2 Then
                    strYear = Mid(strLine, 6, 5)
                    strMonth = "   " & Mid(strLine, 20, 6)
                    strId = "     0"
                    strVar = Mid(strLine, 26, strLine.Length - 25)
                Else
                    strYear = Mid(strLine, 6, 5)
                    strMonth = Mid(strLine, 11, 9)
                    strId = Mid(strLine, 20, 6)
                    strVar = Mid(strLine, 26, strLine.Length - 25)
                End If

                If Strings.Left(strLine, 5) <> "AVEAN" Then
                    swFile.WriteLine(strYear & " " & strMonth & strId & strVar)
                End If

            End If

            strLine = srFile.ReadLine()
        Loop Until strLine Is Nothing

        srFile.Close()
        swFile.Close()

        ' Restores the .RCH extension once both streams are closed.
        My.Computer.FileSystem.RenameFile(m_wsnProject & "\Scenarios\Default\TxtInOut\" & _
            strFile & "txt", strFile & "RCH")

    End Sub

    ''' <summary>
    ''' Unlike WriteOutputSub, this method does not replace null fields: CStr on a DBNull throws,
    ''' and the Catch reports it.
    ''' </summary>
    Private Sub WriteOutputRch(ByVal intIPD As Integer)
        Dim cnApex As OleDb.OleDbConnection
        Dim cmd As OleDb.OleDbCommand
        Dim dr As OleDb.OleDbDataReader
        Dim str As String
        Dim intCol As Integer
        Dim intCntrow As Integer

        cnApex = New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & _
                m_wsnProject & "\Scenarios\Default\TablesOut\APEXOutput.mdb")
        cnApex.Open()

        cmd = New OleDb.OleDbCommand("SELECT * FROM rch ORDER BY YEAR, TIME, SAID;", cnApex)
        dr = cmd.ExecuteReader

        FileOpen(1, m_wsnProject & "\Scenarios\Default\TxtInOut\output.rch", OpenMode.Output)

        str = ""
        PrintLine(1, str)
        str = "APEX0604"
        PrintLine(1, str)
        str = ""
        PrintLine(1, str)
        str = "COMBINED SITES"
        PrintLine(1, str)
        str = "COMBINED SUBS"
        PrintLine(1, str)
        str = ""
        PrintLine(1, str)
        str = ""
        PrintLine(1, str)
        str = ""
        PrintLine(1, str)
        str = "      RCID      GIS  TIME   WSAha        QIm3/s      QOm3/s      ETm3/s     FPFm3/s      YIt         YOt         CYppm     YONIkg      YONOkg      YOPIkg      YOPOkg      NO3Ikg      NO3Okg      NH4Ikg      NH4Okg      NO2Ikg      NO2Okg       QPIkg       QPOkg      ALGI-       ALGO-       BODI-       BODO-       DO2I-       DO2O-       QPSIg       QPSOg       YPSIg       YPSOg       RPSTg       VPSTg       DPSTg       WYLIm3/s    WYLOm3/s    PCTI200um   PCTI10um    PCTI2um     PCTO200um   PCTO10um    PCTO2um"
        PrintLine(1, str)
        str = ""

        intCntrow = 0
        ' On any error, the message gives the count of rows started and the last column index
        ' reached. Finally still closes the file, so the rows printed before the failure stay in
        ' output.rch.
        Try
            While dr.Read
                intCntrow = intCntrow + 1
                ' Each row is "REACH", then field 0 at width 5, a constant 0 at width 9, then
                ' field 1 or field 2 (chosen by IPD) at width 6, then each field from index 3 at
                ' width 12.
                str = "REACH"

                str = str & StringRight(CStr(dr(0)), 5)
                str = str & StringRight("0", 9)

                If intIPD <= 2 Then
                    str = str & StringRight(CStr(dr(1)), 6)
                Else
                    str = str & StringRight(CStr(dr(2)), 6)
                End If

                For intCol = 3 To dr.FieldCount - 1
                    str = str & StringRight(CStr(dr(intCol)), 12)
                Next

                PrintLine(1, str)
            End While
        Catch ex As Exception
            MsgBox("Error reading RCH Table row: " & CStr(intCntrow) & " and field: " & CStr(intCol) & ".")
        Finally
            FileClose(1)
            dr.Close()
            cnApex.Close()
        End Try

    End Sub

    Private Sub frmApexOutput_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        ' Releases the connection opened in Load; it is open for the form's whole lifetime.
        cnApexProj.Close()

    End Sub



    Private Sub frmApexOutput_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load


        ' m_wsnOutGDB is opened as a Jet database, the same file cmdSave_Click later copies into a
        ' scenario's TablesIn folder.
        cnApexProj = New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & _
                    m_wsnOutGDB)
        cnApexProj.Open()

    End Sub
End Class
