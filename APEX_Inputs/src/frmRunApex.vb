' Builds and launches an APEX model run from data in the project and parameter databases. Load
' opens both OleDb connections, which stay open until the form closes, and fills the pickers, the
' run grid and the parameter help tables. OK writes the control files APEXFILE.DAT and APEXRUN.DAT
' into m_ApexTxtInOut, along with the point-source files from PrintPsoFiles and WritePP_Apex. It
' then runs the chosen APEX executable through runapex.bat and sets bApexRun from the exit code.
' Add and Delete edit the grid rows that become APEXRUN.DAT lines, and the MouseEnter handlers
' show parameter limits and defaults.
Imports System.Data.OleDb
Public Class frmRunApex
    ''' <summary>
    ''' cnApexProj reads the project tables and cnApexParam reads the parameter definitions. Both
    ''' are opened in Load and closed in FormClosing.
    ''' </summary>
    Dim cnApexProj As OleDbConnection
    Dim cnApexParam As OleDbConnection

    Dim htISIT As Hashtable
    Dim htISUB As Hashtable
    Dim tbSIT As DataTable
    ''' <summary>
    ''' The row order of tbSIT and tbSUB sets the 1-based ISIT and ISUB numbers that cmdOK writes,
    ''' so neither table may be refilled or sorted between Load and OK.
    ''' </summary>
    Dim tbSUB As DataTable
    Dim tbApexRun As DataTable
    Dim adp As OleDbDataAdapter
    ''' <summary>
    ''' These four tables are keyed by the Parameter column of tblAPEXRUN_Def and read by the
    ''' MouseEnter handlers.
    ''' </summary>
    Dim htMax As New Hashtable
    Dim htMin As New Hashtable
    Dim htDescription As New Hashtable
    Dim htDef As New Hashtable


    Private Sub frmRunApex_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        cnApexProj.Close()
        cnApexParam.Close()
    End Sub

    Private Sub frmRunApex_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        cnApexProj = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" + m_wsnOutGDB)
        cnApexProj.Open()
        cnApexParam = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" + m_wsnApexGDB)
        cnApexParam.Open()

        'Populate Sub Weather Combo Boxes
        Dim myCmd As New OleDbCommand("SELECT  * FROM SubWeather;", cnApexProj)
        Dim MyDataReader As OleDbDataReader = myCmd.ExecuteReader()
        ' "None" is listed first in each weather picker, and cmdAdd turns it into 0. Each distinct
        ' ID from SubWeather is added only once, because the reader yields repeated values.
        cboIWPN.Items.Add("None")
        cboIWND.Items.Add("None")
        cboISOL.Items.Add("None")
        While MyDataReader.Read()
            If Not cboIWPN.Items.Contains(MyDataReader("WpmID")) Then
                cboIWPN.Items.Add(MyDataReader("WpmID"))
            End If
            If Not cboIWND.Items.Contains(MyDataReader("WindID")) Then
                cboIWND.Items.Add(MyDataReader("WindID"))
            End If
            If Not cboISOL.Items.Contains(MyDataReader("WDayID")) Then
                cboISOL.Items.Add(MyDataReader("WDayID"))
            End If
        End While

        'Populate the cboISIT combo box
        adp = New OleDbDataAdapter()
        ' GROUP BY gives one row per SITE_ID and Cmt2 pair. The pickers show Cmt2, and OK maps the
        ' chosen text back to a row position.
        myCmd = New OleDbCommand("SELECT SITE_ID, Cmt2 FROM APEXSITE GROUP BY SITE_ID, Cmt2;", cnApexProj)
        adp = New OleDbDataAdapter()
        adp.SelectCommand = myCmd
        tbSIT = New DataTable
        adp.Fill(tbSIT)

        For I = 0 To tbSIT.Rows.Count - 1
            cboISIT.Items.Add(tbSIT.Rows(I)("Cmt2"))
        Next

        'Populate the cboISUB combo box
        myCmd = New OleDbCommand("SELECT  SUBFILE FROM SUBAREA GROUP BY SUBFILE;", cnApexProj)
        adp = New OleDbDataAdapter()
        adp.SelectCommand = myCmd
        tbSUB = New DataTable
        adp.Fill(tbSUB)

        For I = 0 To tbSUB.Rows.Count - 1
            cboISUB.Items.Add(tbSUB.Rows(I)("SUBFILE"))
        Next

        'Populate the Apex Run Grid
        Dim ISTE As Integer
        Dim Cmt2 As String
        Dim SUBFILE As String
        For I = 0 To tbSIT.Rows.Count - 1
            ISTE = tbSIT.Rows(I)("SITE_ID")
            Cmt2 = tbSIT.Rows(I)("Cmt2")
            SUBFILE = tbSUB.Rows(I)("SUBFILE")
            dgRuns.Rows.Add("SITE" & ISTE, Cmt2, "0", "0", SUBFILE, "0")
        Next

        'Retrieve Parameter Definitions
        myCmd = New OleDbCommand("SELECT  * FROM tblAPEXRUN_Def;", cnApexParam)
        adp = New OleDbDataAdapter()
        adp.SelectCommand = myCmd
        tbApexRun = New DataTable
        adp.Fill(tbApexRun)

        ' Hashtable.Add throws on a repeated key, so each Parameter value in tblAPEXRUN_Def must
        ' be unique or Load fails here.
        For I = 0 To tbApexRun.Rows.Count - 1
            htMax.Add(tbApexRun.Rows(I)("Parameter"), tbApexRun.Rows(I)("MAX"))
            htMin.Add(tbApexRun.Rows(I)("Parameter"), tbApexRun.Rows(I)("MIN"))
            htDescription.Add(tbApexRun.Rows(I)("Parameter"), tbApexRun.Rows(I)("Description"))
            htDef.Add(tbApexRun.Rows(I)("Parameter"), tbApexRun.Rows(I)("Def"))
        Next
        'Populate default APEX Run name
        txtASTN.Text = "MyApexRun1"
    End Sub

    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' bApexRun is cleared first, so it becomes True only after a run that finishes with exit code
    ''' 0.
    ''' </summary>
    Private Sub cmdOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOK.Click
        'Run APEX
        bApexRun = False
        ' Copy Files
        FileCopy(strAppPath + "Databases\TR55COM.DAT", m_ApexTxtInOut + "\TR55COM.DAT")
        FileCopy(strAppPath + "Databases\PARM1501.DAT", m_ApexTxtInOut + "\PARM1501.DAT")
        FileCopy(strAppPath + "Databases\PRNT1501.DAT", m_ApexTxtInOut + "\PRNT1501.DAT")
        FileCopy(strAppPath + "Databases\MLRN1501.DAT", m_ApexTxtInOut + "\MLRN1501.DAT")
        FileCopy(strAppPath + "Databases\APEXDIM.DAT", m_ApexTxtInOut + "\APEXDIM.DAT")
        PrintPsoFiles(cnApexProj)
        'These files are duplicated in the fpm-APEX tables therefore check if this files exist before overwriting.
        If My.Computer.FileSystem.FileExists(m_ApexTxtInOut + "\PSOCOM.DAT") Then
        Else
            FileCopy(strAppPath + "Databases\PSOCOM.DAT", m_ApexTxtInOut + "\PSOCOM.DAT")
        End If
        If My.Computer.FileSystem.FileExists(m_ApexTxtInOut + "\WDLSTCOM.DAT") Then
        Else
            FileCopy(strAppPath + "Databases\WDLSTCOM.DAT", m_ApexTxtInOut + "\WDLSTCOM.DAT")
        End If

        ' Create APEXFILE.DAT
        FileOpen(1, m_ApexTxtInOut + "\APEXFILE.DAT", OpenMode.Output)
        Dim WriteTxt As String = " FSITE    SITECOM.DAT"
        PrintLine(1, WriteTxt)
        WriteTxt = " FSUBA    SUBACOM.DAT"
        PrintLine(1, WriteTxt)
        WriteTxt = " FWPM     WPM10604.DAT"
        PrintLine(1, WriteTxt)
        WriteTxt = " FWIND    WIND0604.DAT"
        PrintLine(1, WriteTxt)
        WriteTxt = " FCROP    CROPCOM.DAT"
        PrintLine(1, WriteTxt)
        WriteTxt = " FTILL    TILLCOM.DAT"
        PrintLine(1, WriteTxt)
        WriteTxt = " FPEST    PESTCOM.DAT"
        PrintLine(1, WriteTxt)
        WriteTxt = " FFERT    FERTCOM.DAT"
        PrintLine(1, WriteTxt)
        WriteTxt = " FSOIL    SOILCOM.DAT"
        PrintLine(1, WriteTxt)
        WriteTxt = " FOPSC    OPSCCOM.DAT"
        PrintLine(1, WriteTxt)
        WriteTxt = " FTR55    TR55COM.DAT"
        PrintLine(1, WriteTxt)
        WriteTxt = " FPARM    PARM1501.DAT"
        PrintLine(1, WriteTxt)
        WriteTxt = " FMLRN    MLRN1501.DAT"
        PrintLine(1, WriteTxt)
        WriteTxt = " FPRNT    PRNT1501.DAT"
        PrintLine(1, WriteTxt)
        WriteTxt = " FHERD    HERD1501.DAT"
        PrintLine(1, WriteTxt)
        WriteTxt = " FWLST    WDLSTCOM.DAT"
        PrintLine(1, WriteTxt)
        WriteTxt = " FPSO     PSOCOM.DAT"
        PrintLine(1, WriteTxt)
        WriteTxt = " FRFD     RFDTLST.DAT"
        PrintLine(1, WriteTxt)
        FileClose(1)

        ' Create APEXRUN.DAT
        FileOpen(1, m_ApexTxtInOut + "\APEXRUN.DAT", OpenMode.Output)
        Dim ISIT As Integer
        Dim ISUB As Integer
        Dim foundRows() As DataRow
        ' RowCount - 2 leaves out the grid's last row, which is its blank new-entry row when user
        ' row adding is on. Columns are 0 run name, 1 site Cmt2, 2 IWPN, 3 IWND, 4 SUBFILE and 5
        ' ISOL.
        For I = 0 To dgRuns.RowCount - 2
            ' Single quotes are doubled so the DataTable.Select filter stays valid. ISIT is the
            ' 1-based position of the first matching site. If the picked text matches the third
            ' tbSIT row, IndexOf returns 2 and ISIT is 3.
            foundRows = tbSIT.Select("Cmt2 = '" & Replace(CStr(dgRuns.Rows(I).Cells(1).Value), "'", "''") & "'")
            ISIT = tbSIT.Rows.IndexOf(foundRows(0)) + 1
            foundRows = tbSUB.Select("SUBFILE = '" & Replace(CStr(dgRuns.Rows(I).Cells(4).Value), "'", "''") & "'")
            ISUB = tbSUB.Rows.IndexOf(foundRows(0)) + 1
            ' The run name is written in a 10-wide column and each number in a 7-wide column,
            ' which lines up with the terminator row below.
            WriteTxt = StringLeft(dgRuns.Rows(I).Cells(0).Value, 10)
            WriteTxt = WriteTxt + StringRight(ISIT, 7)
            WriteTxt = WriteTxt + StringRight(dgRuns.Rows(I).Cells(2).Value, 7)
            WriteTxt = WriteTxt + StringRight(dgRuns.Rows(I).Cells(3).Value, 7)
            WriteTxt = WriteTxt + StringRight(ISUB, 7)
            WriteTxt = WriteTxt + StringRight(dgRuns.Rows(I).Cells(5).Value, 7)
            WriteTxt = WriteTxt + StringRight("0", 7)
            PrintLine(1, WriteTxt)
        Next
        ' A row of X's and zeroes marks the end of the run list.
        WriteTxt = "XXXXXXXXXX      0      0      0      0      0"
        PrintLine(1, WriteTxt)
        FileClose(1)

        ' Run APEX
        If System.IO.File.Exists(strAppPath + "\APEX.exe") = True Then
            System.IO.File.Delete(strAppPath + "\APEX.exe")
        End If
        If rbDebug.Checked Then
            System.IO.File.Copy(strAppPath + "\APEX1501_debug32.exe", strAppPath + "\APEX.exe")
        Else
            System.IO.File.Copy(strAppPath + "\APEX1501_rel32.exe", strAppPath + "\APEX.exe")
        End If

        ' The batch file runs in m_ApexTxtInOut, where all the .DAT files were written. The
        ' executable path is quoted so spaces in strAppPath survive. WaitForExit blocks this form
        ' until APEX ends.
        Dim myProcess As Process = New Process()
        myProcess.StartInfo.CreateNoWindow = False
        myProcess.StartInfo.WorkingDirectory = m_ApexTxtInOut
        myProcess.StartInfo.FileName = strAppPath + "\runapex.bat"
        myProcess.StartInfo.Arguments = Chr(34) + strAppPath + "\APEX.exe" + Chr(34)
        myProcess.Start()
        myProcess.WaitForExit()
        Dim ExitCode As Integer = myProcess.ExitCode
        If ExitCode = 0 Then
            MsgBox("APEX run successful.", vbInformation, "ArcAPEX")
            bApexRun = True
        Else
            MsgBox("APEX run NOT successful.", vbInformation, "ArcAPEX")
        End If

        Cursor.Current = Cursors.Default

    End Sub

    ''' <summary>
    ''' Adds one grid row that OK will write as an APEXRUN.DAT line. A run name is required. Site
    ''' and subarea are stored as text and resolved to positions later.
    ''' </summary>
    Private Sub cmdAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAdd.Click

        If txtASTN.Text = "" Then
            MsgBox("You must define a Run Name (ASTN).", vbInformation, "ArcAPEX")
            Exit Sub
        End If

        Dim IWPN As Integer
        Dim IWND As Integer
        Dim ISOL As Integer


        ' "None" maps to 0. Any other text goes through CInt, which throws if the user types a
        ' value that is not numeric.
        If cboIWPN.Text = "None" Then
            IWPN = 0
        Else
            IWPN = CInt(cboIWPN.Text)
        End If

        If cboIWND.Text = "None" Then
            IWND = 0
        Else
            IWND = CInt(cboIWND.Text)
        End If

        If cboISOL.Text = "None" Then
            ISOL = 0
        Else
            ISOL = CInt(cboISOL.Text)
        End If

        dgRuns.Rows.Add(txtASTN.Text, cboISIT.Text, IWPN, IWND, cboISUB.Text, ISOL)

    End Sub

    ''' <summary>
    ''' Removes the row that has the focus.
    ''' </summary>
    Private Sub cmdDel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDel.Click
        dgRuns.Rows.RemoveAt(dgRuns.CurrentRow.Index)
    End Sub

    ''' <summary>
    ''' The control name minus its three-letter prefix is the parameter key, so txtASTN looks up
    ''' "ASTN". A missing key gives Nothing, which concatenates as empty text.
    ''' </summary>
    Private Sub txtASTN_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtASTN.MouseEnter
        Dim Parameter As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, htDescription(Parameter) & ": Min " & htMin(Parameter) & " Max " & htMax(Parameter))
        txtDef.Text = (Parameter + ":") & htDef(Parameter)
    End Sub

    Private Sub cboISIT_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboISIT.MouseEnter
        Dim Parameter As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, htDescription(Parameter) & ": Min " & htMin(Parameter) & " Max " & htMax(Parameter))
        txtDef.Text = (Parameter + ":") & htDef(Parameter)

    End Sub
    Private Sub cboISOL_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboISOL.MouseEnter
        Dim Parameter As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, htDescription(Parameter) & ": Min " & htMin(Parameter) & " Max " & htMax(Parameter))
        txtDef.Text = (Parameter + ":") & htDef(Parameter)

    End Sub

    Private Sub cboISUB_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboISUB.MouseEnter
        Dim Parameter As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, htDescription(Parameter) & ": Min " & htMin(Parameter) & " Max " & htMax(Parameter))
        txtDef.Text = (Parameter + ":") & htDef(Parameter)

    End Sub

    Private Sub cboIWND_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboIWND.MouseEnter
        Dim Parameter As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, htDescription(Parameter) & ": Min " & htMin(Parameter) & " Max " & htMax(Parameter))
        txtDef.Text = (Parameter + ":") & htDef(Parameter)

    End Sub


    Private Sub cboIWPN_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboIWPN.MouseEnter
        Dim Parameter As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, htDescription(Parameter) & ": Min " & htMin(Parameter) & " Max " & htMax(Parameter))
        txtDef.Text = (Parameter + ":") & htDef(Parameter)

    End Sub

    ''' <summary>
    ''' Writes PSOCOM.DAT, then reads the simulation period from APEXCONT and has WritePP_Apex write
    ''' one .PSO file per listed point source.
    ''' </summary>
    Public Sub PrintPsoFiles(ByRef cnApexProj As OleDb.OleDbConnection)

        Dim psoFile As String = ""

        If My.Computer.FileSystem.FileExists(m_ApexTxtInOut + "\PSOCOM.DAT") Then
            My.Computer.FileSystem.DeleteFile(m_ApexTxtInOut + "\PSOCOM.DAT")
        End If

        FileOpen(1, m_ApexTxtInOut + "\PSOCOM.DAT", OpenMode.Output)

        ' Only subareas with IPTS above zero have point sources. They are listed in ascending IPTS
        ' order, and the same rows drive WritePP_Apex.
        Dim myCmd As New OleDb.OleDbCommand("SELECT IPTS, PESTID FROM SUBAREA INNER JOIN pp ON SUBAREA.SNUM = pp.SUBAREA WHERE IPTS > 0 ORDER BY IPTS ASC;", cnApexProj)
        Dim adp As New OleDb.OleDbDataAdapter(myCmd)
        Dim tbPp As New DataTable
        adp.Fill(tbPp)

        For I = 0 To tbPp.Rows.Count - 1
            ' Each line holds the IPTS number and its file name. IPTS 12 gives "    12 12p.PSO",
            ' the same name WritePP_Apex builds.
            psoFile = "    " & tbPp.Rows(I)("IPTS") & " " & tbPp.Rows(I)("IPTS") & "p" & ".PSO"
            PrintLine(1, psoFile)
        Next

        FileClose(1)

        'Retrieve model start and stop dates
        myCmd = New OleDb.OleDbCommand("SELECT * FROM APEXCONT;", cnApexProj)
        adp = New OleDb.OleDbDataAdapter(myCmd)
        Dim tbApexCont As New DataTable
        adp.Fill(tbApexCont)
        ' Only the first APEXCONT row is used. The end date is the start month and day NBYR years
        ' later, so a start year Y with NBYR 10 ends on the same month and day in Y+10.
        ' DateTime.Parse reads the text in the current culture's date order.
        Dim nbyr As Integer = CInt(tbApexCont.Rows(0)("NBYR"))
        Dim iyr As Integer = CInt(tbApexCont.Rows(0)("IYR"))
        Dim imo As Integer = CInt(tbApexCont.Rows(0)("IMO"))
        Dim ida As Integer = CInt(tbApexCont.Rows(0)("IDA"))
        Dim theDates As DateTime = DateTime.Parse(CStr(imo) + "/" + CStr(ida) + "/" + CStr(iyr))
        Dim theDatef As DateTime = DateTime.Parse(CStr(imo) + "/" + CStr(ida) + "/" + CStr(iyr + nbyr))

        WritePP_Apex(cnApexProj, tbPp, theDates, theDatef)

    End Sub


    ''' <summary>
    ''' Loads MonitoringPoint and TimeSeries in full, then filters in memory for each point source.
    ''' </summary>
    Public Sub WritePP_Apex(ByRef cnAPEX As OleDb.OleDbConnection, ByRef tbPp As DataTable, ByRef theDates As DateTime, ByRef theDatef As DateTime)
        GC.Collect()

        Dim myCmd As OleDb.OleDbCommand
        Dim adp As OleDb.OleDbDataAdapter
        Dim I As Integer
        Dim J As Integer
        Dim K As Integer
        Dim sRow() As DataRow
        Dim PSOFile As String
        Dim tbMp As DataTable
        Dim tbTs As DataTable
        Dim sRowTs() As DataRow

        Dim HydroID As Integer
        Dim ISUB As Integer
        Dim PESTID As Integer
        Dim NumRows As Integer
        Dim theDate As DateTime


        Dim PrintTxt As String

        Try

            myCmd = New OleDb.OleDbCommand("SELECT * FROM MonitoringPoint;", cnAPEX)
            myCmd.CommandTimeout = 30
            adp = New OleDb.OleDbDataAdapter()
            adp.SelectCommand = myCmd
            tbMp = New DataTable
            adp.Fill(tbMp)

            myCmd = New OleDb.OleDbCommand("SELECT * FROM TimeSeries;", cnAPEX)
            myCmd.CommandTimeout = 30
            adp.SelectCommand = myCmd
            tbTs = New DataTable
            adp.Fill(tbTs)

            For J = 0 To tbPp.Rows.Count - 1
                ISUB = CInt(tbPp.Rows(J)("IPTS"))
                PESTID = CInt(tbPp.Rows(J)("PESTID"))
                PSOFile = m_ApexTxtInOut + "\" + Trim(Str(ISUB)) + "p" + ".PSO"

                ' Select the Appropriate Monitoring Pointp (HydroID) from the table tbMp
                sRow = tbMp.Select("SUBBASIN = " + CStr(ISUB) + " AND (Type = 'P' OR Type = 'D')")
                HydroID = CInt(sRow(0)("HydroID"))

                'Select the appropriate time period and reach (HydroID) from the table tbTs
                sRowTs = tbTs.Select("FeatureID = " + CStr(HydroID) + " AND TsDateTime >= #" + theDates.ToString + "# AND TsDateTime <= #" + theDatef.ToString + "#", "TsDateTime, TsTypeID")

                FileOpen(1, PSOFile, OpenMode.Output)
                ' Str puts a leading space before a positive number, which is why the file name
                ' above trims it. Four blank lines follow the title before the column header.
                PrintTxt = DateTime.Today.ToString + " .PSO file Daily Record Subbasin " + Str(ISUB) + "in ArcAPEX  interface"
                PrintLine(1, PrintTxt)
                PrintLine(1, "")
                PrintLine(1, "")
                PrintLine(1, "")
                PrintLine(1, "")
                PrintTxt = ""
                ' The header names 18 constituent columns of 11 characters each, after day-of-year
                ' and year fields that are 4 and 5 characters wide.
                PrintTxt = StringRight("DAY", 4) + StringRight("YEAR", 5) + "   "
                PrintTxt = PrintTxt + " " + StringRight("FLOCNST", 11)
                PrintTxt = PrintTxt + " " + StringRight("SEDCNST", 11)
                PrintTxt = PrintTxt + " " + StringRight("ORGNCNST", 11)
                PrintTxt = PrintTxt + " " + StringRight("ORGPCNST", 11)
                PrintTxt = PrintTxt + " " + StringRight("NO3CNST", 11)
                PrintTxt = PrintTxt + " " + StringRight("NH3CNST", 11)
                PrintTxt = PrintTxt + " " + StringRight("NO2CNST", 11)
                PrintTxt = PrintTxt + " " + StringRight("MINPCNST", 11)
                PrintTxt = PrintTxt + " " + StringRight("CBODCNST", 11)
                PrintTxt = PrintTxt + " " + StringRight("DISOXCNST", 11)
                PrintTxt = PrintTxt + " " + StringRight("CHLACNST", 11)
                PrintTxt = PrintTxt + " " + StringRight("SOLPSTCNST", 11)
                PrintTxt = PrintTxt + " " + StringRight("SRBPSTCNST", 11)
                PrintTxt = PrintTxt + " " + StringRight("BACTPCNST", 11)
                PrintTxt = PrintTxt + " " + StringRight("BACTLPCNST", 11)
                PrintTxt = PrintTxt + " " + StringRight("CMTL1CNST", 11)
                PrintTxt = PrintTxt + " " + StringRight("CMTL2CNST", 11)
                PrintTxt = PrintTxt + " " + StringRight("CMTL3CNST", 11)
                PrintLine(1, PrintTxt)

                NumRows = 0
                ' A point source with no time series rows in the period keeps the header alone.
                If sRowTs.Length = 0 Then FileClose(1) : Continue For
                ' Each data line begins with the day of year and the four-digit year of its first
                ' value.
                theDate = CType(sRowTs(0)("TSDateTime"), DateTime)
                PrintTxt = StringRight(Format(theDate.DayOfYear, "##0"), 4) + _
                           StringRight(Format(DateAndTime.Year(CDate(sRowTs(0)("TSDateTime"))), "0000"), 5) + "   "

                For K = 0 To sRowTs.Length - 1
                    ' Values are grouped 18 per line, one for each header column. After 18 values,
                    ' the line is closed with PESTID and a new line starts at the date of the
                    ' current row. With 36 rows this gives two full lines; with 20 rows it gives
                    ' 18 values, then 2.
                    If NumRows = 18 Then
                        PrintTxt = PrintTxt + "  " + CStr(PESTID)
                        PrintLine(1, PrintTxt)
                        NumRows = 0
                        theDate = CType(sRowTs(K)("TSDateTime"), DateTime)
                        PrintTxt = StringRight(Format(theDate.DayOfYear, "##0"), 4) + _
                                   StringRight(Format(DateAndTime.Year(CDate(sRowTs(K)("TSDateTime"))), "0000"), 5) + "   "
                    End If
                    NumRows = NumRows + 1
                    PrintTxt = PrintTxt + " " + Format(sRowTs(K)("TSValue"), "#.00000E+00")
                Next K
                ' This writes the last group, which may hold fewer than 18 values, and closes it
                ' with PESTID.
                PrintTxt = PrintTxt + "  " + CStr(PESTID)
                PrintLine(1, PrintTxt)

                FileClose(1)
                GC.Collect()
            Next J
        Catch ex As Exception
            FileClose(1)
            MsgBox(ex.Message, MsgBoxStyle.Information, "ArcAPEX")
        End Try
    End Sub


End Class
