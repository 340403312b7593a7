' Matches each watershed subbasin to its nearest monthly precipitation and wind stations, writes
' the monthly weather files, and optionally imports user daily stations, copies their data files,
' picks the nearest daily station and writes the daily station list. Load opens a project
' connection and a parameter connection that the other methods share until FormClosing closes
' them. The OK click runs the steps in a fixed order: CalcClosestMonthly rebuilds SubWeather, and
' CalcClosestDaily, the NGN update, UpdateApexCont and UpdateSubArea all read or change that
' table. Finally the chosen station tables and a done flag are saved to MasterProgress.
Imports System.Data.OleDb

Public Class frmWeather
    ''' <summary>
    ''' Project database connection, opened on m_wsnOutGDB in Load; CalcClosestMonthly closes and
    ''' reopens it before rebuilding SubWeather.
    ''' </summary>
    Dim cnApexProj As OleDbConnection
    ''' <summary>
    ''' Parameter database connection on m_wsnApexGDB, used only to read the monthly station tables.
    ''' </summary>
    Dim cnApexParam As OleDbConnection

    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        Me.Close()
    End Sub

    Private Sub cmdOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOK.Click
        Dim strWPMTable As String
        Dim strWNDTable As String
        Dim strSQL As String
        Dim cmd0 As OleDbCommand
        Dim rs As OleDbDataReader
        Dim strObsFileType As String
        Dim strInputDir As String
        Dim strNGN As String = "0"

        ' With the option checked the table without the "_US" suffix is used; the chosen name is
        ' also stored as WPMOption in MasterProgress.
        If optWpmCust.Checked = True Then
            strWPMTable = "tblWPM1MO"
        Else
            strWPMTable = "tblWPM1MO_US"
        End If

        If optWndCust.Checked = True Then
            strWNDTable = "tblWINDMO"
        Else
            strWNDTable = "tblWINDMO_US"
        End If

        Cursor.Current = Cursors.WaitCursor

        ToolStripStatusLabel1.Text = "Status: Calculating closest monthly stations ..."
        Application.DoEvents()
        ' Must run before every later step, because it drops and recreates SubWeather with one row
        ' per Watershed subbasin that the daily and NGN updates then change.
        CalcClosestMonthly(strWPMTable, strWNDTable)

        ToolStripStatusLabel1.Text = "Status: Printing weather ascii files ..."
        Application.DoEvents()
        ApexInputFunctions.PrintWeatherFiles(cnApexParam, cnApexProj, "tblWPM1MO_Def", strWPMTable, "tblWINDMO_Def", strWNDTable, "WPM10604.DAT", "WIND0604.DAT")

        ToolStripStatusLabel1.Text = "Status: Loading daily stations ..."
        ' txtObs is enabled only while at least one observed-data checkbox is checked (see the
        ' CheckStateChanged handlers), so the daily import runs only in that case; otherwise NGN
        ' stays "0".
        If txtObs.Enabled = True Then
            'Import observed weather stations from project directory
            If LCase(Microsoft.VisualBasic.Right(txtObs.Text, 3)) = "txt" Then
                strObsFileType = "txt"
                If ApexInputFunctions.ImportWeatherStationsFromText2 _
                (cnApexProj, ApexInputFunctions.FileDir(txtObs.Text), _
                ApexInputFunctions.FileName(txtObs.Text), m_wsnOutGDB, "tblUserDly") = False Then
                    MsgBox("Weather Station locations file NOT imported.", vbInformation, "ArcAPEX")
                    Cursor.Current = Cursors.Default
                    Exit Sub
                End If
            Else
                strObsFileType = "mdb"
                If ApexInputFunctions.ImportWeatherStationsFromAccess2 _
                (cnApexProj, ApexInputFunctions.FileDir(txtObs.Text), _
                ApexInputFunctions.FileName(txtObs.Text), m_wsnOutGDB, "tblUserDly") = False Then
                    MsgBox("Weather Station locations file NOT imported.", vbInformation, "ArcAPEX")
                    Cursor.Current = Cursors.Default
                    Exit Sub
                End If
            End If
            ' Builds the NGN code: it starts as "1", and each checked box among temperature,
            ' solar, wind and humidity appends its digit and strips the "1". Example: temperature
            ' and wind checked gives "1" → "12" → "2" → "24". With none of those four checked the
            ' code stays "1". Digits are always appended in the order 2, 3, 4, 5.
            strNGN = "1"
            If chkTmp.Checked = True Then
                strNGN = strNGN & "2"
                strNGN = Replace(strNGN, "1", "")
            End If
            If chkSlr.Checked = True Then
                strNGN = strNGN & "3"
                strNGN = Replace(strNGN, "1", "")
            End If
            If chkWnd.Checked = True Then
                strNGN = strNGN & "4"
                strNGN = Replace(strNGN, "1", "")
            End If
            If chkRh.Checked = True Then
                strNGN = strNGN & "5"
                strNGN = Replace(strNGN, "1", "")
            End If


            cmd0 = New OleDbCommand("SELECT * FROM tblUserDly;", cnApexProj)
            rs = cmd0.ExecuteReader


            ' Each tblUserDly row names a station data file. For a text import it is looked up in
            ' the folder of the chosen file, and for an Access import in the parent of that
            ' folder, since FileDir is applied twice. A missing file stops the whole OK action.
            While rs.Read
                If strObsFileType = "txt" Then
                    strInputDir = ApexInputFunctions.FileDir(txtObs.Text)
                ElseIf strObsFileType = "mdb" Then
                    strInputDir = ApexInputFunctions.FileDir(ApexInputFunctions.FileDir(txtObs.Text))
                End If
                If Not (System.IO.File.Exists(strInputDir & "\" & rs("FILENAME"))) Then
                    MsgBox("The file " & rs("FILENAME") & " is not found in the APEX project folder.", MsgBoxStyle.OkOnly + MsgBoxStyle.Information, "ArcAPEX")
                    Cursor.Current = Cursors.Default
                    Exit Sub
                End If
                ' Copies the station file into the m_ApexTxtInOut folder under the same name.
                FileCopy(strInputDir & "\" & rs("FILENAME"), m_ApexTxtInOut & "\" & rs("FILENAME"))
            End While
            rs.Close()

            Threading.Thread.Sleep(2000) 'Wait to close the connection
            'Calculate the closest days to be used
            ToolStripStatusLabel1.Text = "Status: Calculating closest daily stations ..."
            Application.DoEvents()
            ' Fills WDayID and WDayDist in the SubWeather rows that CalcClosestMonthly inserted.
            CalcClosestDaily()

            'Print daily weather files
            ToolStripStatusLabel1.Text = "Status: Printing daily weather ascii files ..."
            Application.DoEvents()
            ' strInputDir is the folder computed during the copy loop above.
            ApexInputFunctions.PrintDailyWeatherFiles(cnApexProj, "WDLSTCOM.DAT", strInputDir)
        End If

        ' The code is written unquoted and with no WHERE clause, so every SubWeather row gets the
        ' same value. UpdateApexCont and UpdateSubArea read it back, so this must run before them.
        strSQL = "UPDATE SubWeather SET NGN = " & strNGN & ";"

        cmd0 = New OleDbCommand(strSQL, cnApexProj)
        cmd0.ExecuteNonQuery()

        ' Each table is updated only if it already exists in the project database.
        If ApexInputFunctions.AccessTableExists2(cnApexProj, "APEXCONT") Then
            UpdateApexCont(cnApexProj)
        End If

        If ApexInputFunctions.AccessTableExists2(cnApexProj, "SUBAREA") Then
            UpdateSubArea()
        End If

        ' Shared progress flag; the same state is saved in MasterProgress just below, together
        ' with the two chosen station table names.
        bDoneWeather = True

        strSQL = "UPDATE MasterProgress SET DoneWeather = 1, WPMOption = '" & strWPMTable & "', WNDOption = '" & strWNDTable & "';"

        cmd0 = New OleDbCommand(strSQL, cnApexProj)
        cmd0.ExecuteNonQuery()

        ToolStripStatusLabel1.Text = "Status:"
        Application.DoEvents()
        Cursor.Current = Cursors.Default

        MsgBox("Weather stations successfully imported.", MsgBoxStyle.OkOnly + MsgBoxStyle.Information, "ArcAPEX")


        Me.Close()
    End Sub

    ''' <summary>
    ''' Sets the simulation start date and length in every APEXCONT row. When NGN is "0" or "-1" it
    ''' uses 1 January 1971 and 30 years. Otherwise it takes the start year, month and day from the
    ''' first tblUserDly row and the year count as ENYR minus STYR; for example, STYR 1990 and ENYR
    ''' 2010 give NBYR 20. Only the first row of each table is read.
    ''' </summary>
    Public Sub UpdateApexCont(ByRef cn As OleDbConnection)
        Dim cmd0 As OleDbCommand
        Dim cmd12 As OleDbCommand
        Dim cmd13 As OleDbCommand
        Dim rs1 As OleDbDataReader = Nothing
        Dim rs2 As OleDbDataReader
        Dim strNGN As String
        Dim strIDA As String = ""
        Dim strIMO As String = ""
        Dim strIYR As String = ""
        Dim intIYR As Integer
        Dim intIMO As Integer
        Dim intIDA As Integer
        Dim intNYBR As Integer

        ' rs1 is opened only when tblUserDly exists; the Else branch below reads from it.
        If ApexInputFunctions.AccessTableExists2(cn, "tblUserDly") Then
            cmd12 = New OleDbCommand("SELECT * FROM tblUserDly;", cn)
            rs1 = cmd12.ExecuteReader
            rs1.Read()
        End If

        cmd13 = New OleDbCommand("SELECT * FROM SubWeather;", cn)
        rs2 = cmd13.ExecuteReader
        rs2.Read()
        ' NGN is the same in every SubWeather row because of the unfiltered update in cmdOK_Click,
        ' so the first row is enough.
        strNGN = rs2("NGN")

        If strNGN = "0" Or strNGN = "-1" Then
            intIYR = 1971
            intIMO = 1
            intIDA = 1
            intNYBR = 30
        Else
            intIYR = rs1("STYR")
            intIMO = rs1("STMO")
            intIDA = rs1("STDY")
            intNYBR = rs1("ENYR") - intIYR
        End If

        'Update APEXCONT table
        cmd0 = New OleDbCommand("", cn)
        cmd0.CommandText = "UPDATE APEXCONT SET NBYR = " & intNYBR & ", " & "IYR = " & intIYR & ", " & "IMO = " & intIMO & ", " & "IDA = " & intIDA & ", " & "NGN = '" & strNGN & "';"

        cmd0.ExecuteNonQuery()

        ' rs1 is closed only if it was opened above.
        If Not rs1 Is Nothing Then rs1.Close()
        rs2.Close()
    End Sub

    ''' <summary>
    ''' Loads Watershed and SubWeather into DataTables. For each subbasin it sets SUBAREA.IWTH, on
    ''' rows whose SNUM equals the subbasin number, to the nearest daily station ID, or to 0 when
    ''' NGN is "0" or "-1". Each subbasin has a SubWeather row because CalcClosestMonthly inserts
    ''' one per Watershed row.
    ''' </summary>
    Public Sub UpdateSubArea()

        Dim cmdWS As New OleDbCommand("SELECT * FROM Watershed;", Me.cnApexProj)
        cmdWS.CommandTimeout = 30
        Dim adptWshed = New OleDbDataAdapter
        adptWshed.SelectCommand = cmdWS
        Dim dsWsched As New DataTable
        adptWshed.Fill(dsWsched)

        Dim cmdSubWea As New OleDbCommand("SELECT * FROM SubWeather;", Me.cnApexProj)
        cmdSubWea.CommandTimeout = 30
        Dim adptSubWea = New OleDbDataAdapter
        adptSubWea.SelectCommand = cmdSubWea
        Dim dsSubWea As New DataTable
        adptSubWea.Fill(dsSubWea)

        Dim strSQL As String
        Dim cmdUpdate As OleDbCommand
        Dim iSub As Integer
        Dim iWTHR As Integer
        Dim rowTemp() As DataRow

        For iSub = 0 To dsWsched.Rows.Count - 1
            Dim intSub = CType(dsWsched.Rows(iSub).Item("Subbasin"), Integer)

            ' The first matching row is used; CalcClosestMonthly inserts one row per Watershed
            ' row, so a subbasin number that appears once matches once.
            rowTemp = dsSubWea.Select("Subbasin = " & intSub)

            If (rowTemp(0).Item("NGN") <> "0") And (rowTemp(0).Item("NGN") <> "-1") Then
                iWTHR = CType(rowTemp(0).Item("WDAYID"), Integer)
            Else
                iWTHR = 0
            End If

            strSQL = "UPDATE SUBAREA SET IWTH = " & iWTHR & " WHERE SNUM = " & intSub & ";"

            cmdUpdate = New OleDbCommand(strSQL, Me.cnApexProj)
            cmdUpdate.ExecuteNonQuery()
        Next
    End Sub

    ''' <summary>
    ''' All five checkbox handlers apply the same rule: txtObs and its browse button are enabled
    ''' while any of the five boxes is checked, and disabled when none is.
    ''' </summary>
    Private Sub chkPcp_CheckStateChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkPcp.CheckStateChanged
        If chkPcp.Checked = True Then
            txtObs.Enabled = True
            cmdObs.Enabled = True
        ElseIf chkTmp.Checked = True Then
            txtObs.Enabled = True
            cmdObs.Enabled = True
        ElseIf chkRh.Checked = True Then
            txtObs.Enabled = True
            cmdObs.Enabled = True
        ElseIf chkWnd.Checked = True Then
            txtObs.Enabled = True
            cmdObs.Enabled = True
        ElseIf chkSlr.Checked = True Then
            txtObs.Enabled = True
            cmdObs.Enabled = True
        Else
            txtObs.Enabled = False
            cmdObs.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Same enabling rule as chkPcp_CheckStateChanged.
    ''' </summary>
    Private Sub chkRh_CheckStateChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkRh.CheckStateChanged
        If chkPcp.Checked = True Then
            txtObs.Enabled = True
            cmdObs.Enabled = True
        ElseIf chkTmp.Checked = True Then
            txtObs.Enabled = True
            cmdObs.Enabled = True
        ElseIf chkRh.Checked = True Then
            txtObs.Enabled = True
            cmdObs.Enabled = True
        ElseIf chkWnd.Checked = True Then
            txtObs.Enabled = True
            cmdObs.Enabled = True
        ElseIf chkSlr.Checked = True Then
            txtObs.Enabled = True
            cmdObs.Enabled = True
        Else
            txtObs.Enabled = False
            cmdObs.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Same enabling rule as chkPcp_CheckStateChanged.
    ''' </summary>
    Private Sub chkSlr_CheckStateChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkSlr.CheckStateChanged
        If chkPcp.Checked = True Then
            txtObs.Enabled = True
            cmdObs.Enabled = True
        ElseIf chkTmp.Checked = True Then
            txtObs.Enabled = True
            cmdObs.Enabled = True
        ElseIf chkRh.Checked = True Then
            txtObs.Enabled = True
            cmdObs.Enabled = True
        ElseIf chkWnd.Checked = True Then
            txtObs.Enabled = True
            cmdObs.Enabled = True
        ElseIf chkSlr.Checked = True Then
            txtObs.Enabled = True
            cmdObs.Enabled = True
        Else
            txtObs.Enabled = False
            cmdObs.Enabled = False
        End If
    End Sub
    ''' <summary>
    ''' Same enabling rule as chkPcp_CheckStateChanged.
    ''' </summary>
    Private Sub chkTmp_CheckStateChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkTmp.CheckStateChanged
        If chkPcp.Checked = True Then
            txtObs.Enabled = True
            cmdObs.Enabled = True
        ElseIf chkTmp.Checked = True Then
            txtObs.Enabled = True
            cmdObs.Enabled = True
        ElseIf chkRh.Checked = True Then
            txtObs.Enabled = True
            cmdObs.Enabled = True
        ElseIf chkWnd.Checked = True Then
            txtObs.Enabled = True
            cmdObs.Enabled = True
        ElseIf chkSlr.Checked = True Then
            txtObs.Enabled = True
            cmdObs.Enabled = True
        Else
            txtObs.Enabled = False
            cmdObs.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Same enabling rule as chkPcp_CheckStateChanged.
    ''' </summary>
    Private Sub chkWnd_CheckStateChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkWnd.CheckStateChanged
        If chkPcp.Checked = True Then
            txtObs.Enabled = True
            cmdObs.Enabled = True
        ElseIf chkTmp.Checked = True Then
            txtObs.Enabled = True
            cmdObs.Enabled = True
        ElseIf chkRh.Checked = True Then
            txtObs.Enabled = True
            cmdObs.Enabled = True
        ElseIf chkWnd.Checked = True Then
            txtObs.Enabled = True
            cmdObs.Enabled = True
        ElseIf chkSlr.Checked = True Then
            txtObs.Enabled = True
            cmdObs.Enabled = True
        Else
            txtObs.Enabled = False
            cmdObs.Enabled = False
        End If
    End Sub


    ''' <summary>
    ''' Opens in m_wsnProject and shows only .txt files; the chosen path goes into txtObs, and
    ''' cmdOK_Click reads its extension.
    ''' </summary>
    Private Sub cmdObs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdObs.Click
        OpenFileDialog1.InitialDirectory = m_wsnProject
        OpenFileDialog1.Filter = "Text (*.txt)|*.txt"
        OpenFileDialog1.RestoreDirectory = False
        If OpenFileDialog1.ShowDialog() = DialogResult.OK Then
            txtObs.Text = OpenFileDialog1.FileName
        End If
    End Sub

    ''' <summary>
    ''' For each Watershed subbasin it scans the chosen precipitation and wind tables in the
    ''' parameter database and keeps the station at the smallest straight-line distance in degrees.
    ''' The search starts from a cap of 9999. Because the test is &lt;=, a tie goes to the station
    ''' read later. One SubWeather row is inserted per subbasin.
    ''' </summary>
    Private Sub CalcClosestMonthly(ByVal strWPMTable As String, ByVal strWNDTable As String)
        Dim cmd0 As OleDbCommand = New OleDbCommand
        Dim cmd1 As OleDbCommand
        Dim cmd2 As OleDbCommand = New OleDbCommand
        cmd1 = New OleDbCommand
        Dim rs1 As OleDbDataReader
        Dim rs2 As OleDbDataReader
        Dim strSQL As String
        Dim dDist As Double
        Dim dDistMin As Double
        Dim dDistMin2 As Double
        Dim lwid As Integer
        Dim lwid2 As Integer
        Dim lwid3 As Integer
        Dim lSub As Integer
        Dim dX1 As Double
        Dim dY1 As Double
        Dim dX2 As Double
        Dim dY2 As Double

        ' Reopening the project connection before the DROP and CREATE below.
        cnApexProj.Close()
        cnApexProj.Open()

        ' Checks by file path, and m_wsnOutGDB is the same file cnApexProj opened in Load.
        If ApexInputFunctions.AccessTableExists(m_wsnOutGDB, "SubWeather") Then
            cmd0 = New OleDbCommand("DROP TABLE SubWeather", cnApexProj)
            cmd0.ExecuteNonQuery()
        End If

        ' WDayID, WDayDist and NGN stay empty here; CalcClosestDaily and cmdOK_Click fill them
        ' later.
        strSQL = "CREATE TABLE SubWeather (Subbasin Long, WpmID Long, WpmDist Float, WindID Long, WindDist Float, WDayID Long, WDayDist Float, NGN Text(4))"
        cmd0.Connection = cnApexProj
        cmd0.CommandText = strSQL
        cmd0.ExecuteNonQuery()

        cmd1.Connection = cnApexParam

        cmd0.CommandText = "SELECT * FROM Watershed;"
        rs1 = cmd0.ExecuteReader()

        cmd2.Connection = cnApexProj
        While rs1.Read
            dDistMin = 9999
            ' Absolute values let negative longitudes compare as magnitudes, so the distance is
            ' meaningful only when the subbasin and the stations share coordinate signs. Example:
            ' subbasin lat 35.2, long −97.4 and station 35.0, −97.0 give sqrt(0.4² + 0.2²) ≈
            ' 0.447.
            dY1 = Math.Abs(rs1("Long_"))
            dX1 = Math.Abs(rs1("Lat"))
            lSub = rs1("Subbasin")


            'Monthly Precipitation
            cmd1.CommandText = "SELECT * FROM " & strWPMTable & ";"
            ' The whole station table is read again for every subbasin.
            rs2 = cmd1.ExecuteReader
            While rs2.Read
                dY2 = Math.Abs(rs2("LON"))
                dX2 = Math.Abs(rs2("LAT"))
                lwid = rs2("WID")
                dDist = Math.Sqrt((dY1 - dY2) ^ 2 + (dX1 - dX2) ^ 2)
                If dDist <= dDistMin Then
                    dDistMin = dDist
                    ' If no station lies within 9999, lwid2 keeps the value from the previous
                    ' subbasin, or 0 for the first one.
                    lwid2 = lwid
                End If
            End While
            rs2.Close()

            'Monthly Wind
            dDistMin2 = 9999
            ' The same nearest-station search, with its own minimum, over the wind table.
            cmd1.CommandText = "SELECT * FROM " & strWNDTable & ";"
            rs2 = cmd1.ExecuteReader
            While rs2.Read
                dY2 = Math.Abs(rs2("LON"))
                dX2 = Math.Abs(rs2("LAT"))
                lwid = rs2("WID")
                dDist = Math.Sqrt((dY1 - dY2) ^ 2 + (dX1 - dX2) ^ 2)
                If dDist <= dDistMin2 Then
                    dDistMin2 = dDist
                    lwid3 = lwid
                End If
            End While
            rs2.Close()

            'Insert into SubWeather table
            cmd2.CommandText = "INSERT INTO SubWeather (Subbasin, WpmID, WpmDist, WindID, WindDIst) " & _
                " VALUES(" & lSub & ", " & lwid2 & ", " & dDistMin & ", " & lwid3 & ", " & dDistMin2 & ");"
            ' Distances are stored as degree distances, not converted to ground units.
            cmd2.ExecuteNonQuery()
        End While
        rs1.Close()
    End Sub

    ''' <summary>
    ''' Runs the same nearest-station search as CalcClosestMonthly, but over tblUserDly in the
    ''' project database, and updates the existing SubWeather row of each subbasin instead of
    ''' inserting rows. It requires SubWeather to be already built and tblUserDly to be already
    ''' imported.
    ''' </summary>
    Private Sub CalcClosestDaily()
        Dim cmd1 As OleDbCommand = New OleDbCommand
        Dim cmd4 As OleDbCommand
        Dim cmd5 As OleDbCommand = New OleDbCommand
        cmd4 = New OleDbCommand
        Dim rs1 As OleDbDataReader
        Dim rs2 As OleDbDataReader
        Dim dDist As Double
        Dim dDistMin As Double
        Dim lWID1 As Integer
        Dim lWID2 As Integer
        Dim lSub As Integer
        Dim dX1 As Double
        Dim dY1 As Double
        Dim dX2 As Double
        Dim dY2 As Double

        cmd4.Connection = cnApexProj
        cmd1.Connection = cnApexProj
        'Calculate closest daily station (cma) for each subbasin.
        cmd1.CommandText = "SELECT * FROM Watershed;"
        rs1 = cmd1.ExecuteReader

        cmd5.Connection = cnApexProj
        While rs1.Read
            dDistMin = 9999

            'long is negative (-)
            dY1 = Math.Abs(rs1("Long_"))
            dX1 = Math.Abs(rs1("Lat"))
            lSub = rs1("Subbasin")

            cmd4.CommandText = "SELECT * FROM tblUserDly;"
            rs2 = cmd4.ExecuteReader
            While rs2.Read

                dY2 = Math.Abs(rs2("LON"))
                dX2 = Math.Abs(rs2("LAT"))
                lWID1 = rs2("WID")

                dDist = Math.Sqrt((dY1 - dY2) ^ 2 + (dX1 - dX2) ^ 2)
                ' The same tie and cap rules as the monthly search apply: <= keeps the later
                ' station, and with no station within 9999 lWID2 carries over from the previous
                ' subbasin.
                If dDist <= dDistMin Then
                    dDistMin = dDist
                    lWID2 = lWID1
                End If
            End While
            rs2.Close()

            'Update SubWeather table
            cmd5.CommandText = "UPDATE SubWeather SET WDayID = " & lWID2 & ", " & "WDayDist = " & dDistMin & " WHERE Subbasin = " & lSub & ";"

            ' Matches by subbasin number, so each subbasin row inserted by CalcClosestMonthly gets
            ' its daily station.
            cmd5.ExecuteNonQuery()
        End While

        rs1.Close()
    End Sub


    ''' <summary>
    ''' Runs for both Cancel and OK, since both end in Me.Close, and releases both connections
    ''' opened in Load.
    ''' </summary>
    Private Sub frmWeather_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        cnApexProj.Close()
        cnApexParam.Close()
    End Sub

    ''' <summary>
    ''' Both connections use the Jet 4.0 OLE DB provider and stay open for the form's lifetime, so
    ''' every method can use them without opening them first.
    ''' </summary>
    Private Sub frmWeather_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        cnApexProj = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & m_wsnOutGDB)
        cnApexProj.Open()

        cnApexParam = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & m_wsnApexGDB)
        cnApexParam.Open()
    End Sub
End Class
