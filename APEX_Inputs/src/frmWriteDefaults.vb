' Builds default model input tables in the project's output Access database and writes them out as
' .DAT files; the form's checkboxes choose which stages run. On load the form opens three Jet
' connections (output project, parameter library, soils), keeps them in fields, and closes them
' when the form closes. CreateTableStruct builds each table from a definition table in the
' parameter database and inserts one row of defaults. That row is then updated with values derived
' from project tables such as Reach, Watershed, SubWeather and hrus. Stages run in a fixed order,
' and later ones read earlier output: SUBAREA joins hrus to APEXSOIL_COMP, and the site and
' subarea stages share outlet groupings held in htReaches and htOutlets.
Option Strict Off
Imports System.Data.OleDb
Public Class frmWriteDefaults

    ''' <summary>
    ''' Opened in the Load handler and closed in FormClosing. cnAPexProj points at the output
    ''' project database and is where every generated table is created. cnApexParam holds the
    ''' definition and default tables. cnSoils is opened only when the soils database file exists.
    ''' </summary>
    Dim cnSoils, cnApexParam, cnAPexProj As OleDbConnection
    ''' <summary>
    ''' Set from MasterProgress.SwatIntegrate at load. When True, outlets are renumbered through
    ''' each reach's SwatOutSub value before they become site IDs and subarea file numbers.
    ''' </summary>
    Dim bolIsSwat As Boolean
    ''' <summary>
    ''' First row of MasterProgress, read at load only to decide bolIsSwat.
    ''' </summary>
    Dim tbMProg As DataTable

    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        Me.Close()
    End Sub

    Private Sub cmdOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOK.Click
        ' Stages are tested top to bottom in one pass, so several checked boxes run in dependency
        ' order. Each finished stage unchecks itself and enables the checkbox of the next stage,
        ' which lets the user move forward one stage per click.
        If chkCont.Checked = True Then
            ToolStripStatusLabel1.Text = "Status: Writing APEXCONT ..."
            ' Lets the status label repaint before the long database and file work blocks the UI
            ' thread.
            Application.DoEvents()
            WriteApexCont(cnAPexProj)
            PrintFile(cnAPexProj, cnApexParam, "tblAPEXCont_Def", "APEXCONT", "APEXCONT.DAT")
            ' Also writes the control-in/out file, using the APEXCONT table just written and the
            ' text in m_ApexTxtInOut.
            PrintApexCioFile(cnAPexProj, m_ApexTxtInOut)
            chkCont.Checked = False
            chkSite.Enabled = True
        End If
        If chkSite.Checked = True Then
            ToolStripStatusLabel1.Text = "Status: Writing SITECOM ..."
            Application.DoEvents()
            WriteApexSite(cnAPexProj)
            ' PrintSitSubFiles is shared with the subarea stage below; only the definition table,
            ' source table and output name differ.
            PrintSitSubFiles(cnAPexProj, cnApexParam, "tblAPEXSITE_Def", "APEXSITE", "SITECOM.DAT")
            chkSite.Checked = False
            chkSoil.Enabled = True
        End If
        If chkSoil.Checked = True Then
            ToolStripStatusLabel1.Text = "Status: Writing SOILCOM ..."
            Application.DoEvents()
            ' WriteSoils fills two tables, component and layer, so the print call receives both
            ' definitions.
            WriteSoils()
            PrintSoilFile(cnAPexProj, cnApexParam, "tblSOIL_COMP_Def", "APEXSOIL_COMP", "tblSOIL_LAYER_Def", "APEXSOIL_LAYER", "SOILCOM.DAT")
            chkSoil.Checked = False
            chkSub.Enabled = True
        End If
        If chkSub.Checked = True Then
            ToolStripStatusLabel1.Text = "Status: Writing SUBACOM ..."
            Application.DoEvents()
            WriteSubArea()
            PrintSitSubFiles(cnAPexProj, cnApexParam, "tblSUBAREA_Def", "SUBAREA", "SUBACOM.DAT")
            chkSub.Checked = False
            chkOps.Enabled = True
        End If
        If chkOps.Checked = True Then
            ToolStripStatusLabel1.Text = "Status: Writing OPSCCOM.DAT ..."
            Application.DoEvents()
            ' Has no table-building step here; operations are printed straight from the project
            ' and parameter databases.
            PrintOpscFile(cnAPexProj, cnApexParam, "OPSCCOM.DAT")
            chkOps.Checked = False
            chkHerd.Enabled = True
        End If
        If chkHerd.Checked = True Then
            ToolStripStatusLabel1.Text = "Status: Writing APEXHERD ..."
            Application.DoEvents()
            WriteHerd()
            PrintFile(cnAPexProj, cnApexParam, "tblAPEXHERD_Def", "APEXHERD", "HERD1501.DAT")
            chkHerd.Checked = False
            ' Finishing the herd stage checks the print box, so the print file is always written
            ' in the same click.
            chkPrnt.Checked = True
        End If
        If chkPrnt.Checked = True Then
            ToolStripStatusLabel1.Text = "Status: Writing APEXPRNT ..."
            Application.DoEvents()
            WritePrnt()
            PrintPrntFile(cnAPexProj, "tblAPEXPRNT", "PRNT1501.DAT")
            chkPrnt.Checked = False
            ' Completing the print stage marks the whole model setup as done, both in the
            ' bDoneWeather flag and in MasterProgress.DoneModelSetup.
            bDoneWeather = True
            Dim cmdU As New OleDbCommand("UPDATE MasterProgress SET DoneModelSetup = 1", cnAPexProj)
            cmdU.ExecuteNonQuery()
        End If

        ToolStripStatusLabel1.Text = "Status:"
        Application.DoEvents()
        MsgBox("Done")
    End Sub

    ''' <summary>
    ''' Replaces tblAPEXPRNT in the output database with a copy of the tblAPEXPRNT_Default rows from
    ''' the parameter database. The copy uses Jet's "INSERT INTO ... IN 'path'" form, so a single
    ''' statement run on the parameter connection writes into the other file.
    ''' </summary>
    Sub WritePrnt()
        Dim cn1, cnPlanner As OleDbConnection
        Dim cmd As OleDbCommand
        Dim strSQL_Insert As String = ""
        Dim dr As OleDbDataReader

        cnPlanner = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & m_wsnOutGDB)
        cnPlanner.Open()
        cmd = New OleDbCommand(strSQL_Insert, cnPlanner)

        ' An existing table is emptied rather than dropped, so its structure is kept. Otherwise it
        ' is created with the four columns the default table is expected to supply.
        If AccessTableExists(m_wsnOutGDB, "tblAPEXPRNT") = True Then
            strSQL_Insert = "DELETE * FROM  tblAPEXPRNT"
            cmd.CommandText = strSQL_Insert
            cmd.ExecuteNonQuery()
        Else
            strSQL_Insert = "CREATE TABLE tblAPEXPRNT (ID Long PRIMARY KEY, PARM Text(8), VarNum Long, VarName Text(8));"
            cmd.CommandText = strSQL_Insert
            cmd.ExecuteNonQuery()
        End If
        cmd.Dispose()
        ' The output-database connection is closed before the cross-database insert opens the
        ' parameter database.
        cnPlanner.Close()
        cnPlanner.Dispose()

        cn1 = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & m_wsnApexGDB)
        cn1.Open()
        strSQL_Insert = ""
        cmd = New OleDbCommand(strSQL_Insert, cn1)
        ' SELECT * maps columns by position, so tblAPEXPRNT_Default must list ID, PARM, VarNum and
        ' VarName in this order.
        strSQL_Insert = "INSERT INTO tblAPEXPRNT IN '" & m_wsnOutGDB & "' SELECT tblAPEXPRNT_Default.* FROM tblAPEXPRNT_Default;"
        cmd.CommandText = strSQL_Insert
        cmd.ExecuteNonQuery()
        cmd.Dispose()
        cn1.Close()
        cn1.Dispose()

    End Sub
    ''' <summary>
    ''' Builds APEXRUN from tblAPEXRUN_Def and inserts one row of defaults through its own
    ''' connection to the output database.
    ''' </summary>
    Sub WriteApexRun()
        Dim cnWatershed As OleDbConnection
        Dim cmdCreateTable As OleDbCommand
        Dim strSQL_Create, strSQL_InsertDefault, strSQL_InsertParamList, strSQL_InsertParamDefault As String

        strSQL_InsertParamList = ""
        strSQL_InsertParamDefault = ""
        strSQL_Create = ""

        CreateTableStruct("tblAPEXRUN_Def", "APEXRUN", strSQL_InsertParamList, strSQL_InsertParamDefault)

        cnWatershed = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & m_wsnOutGDB)
        cnWatershed.Open()
        strSQL_InsertDefault = "INSERT INTO APEXRUN (" & strSQL_InsertParamList & ") VALUES (" & strSQL_InsertParamDefault & ");"
        cmdCreateTable = New OleDbCommand(strSQL_InsertDefault, cnWatershed)
        cmdCreateTable.ExecuteNonQuery()
        cnWatershed.Close()

    End Sub

    ''' <summary>
    ''' Drops and recreates strTableName in the output database from the rows of strTableDef. Each
    ''' row gives Parameter, DataType, Required and Default. The two ByRef strings are appended to,
    ''' so callers pass them empty and get back a column list and a matching value list for a single
    ''' INSERT. Example rows (ID, Long, Key, NA), (NAME, Text(8), Yes, abc), (X, Double, Yes, 0.5)
    ''' give "CREATE TABLE T(ID Long PRIMARY KEY, NAME Text(8), X Double);", the list "NAME, X" and
    ''' the values "'abc', 0.5".
    ''' </summary>
    Sub CreateTableStruct(ByVal strTableDef As String, ByVal strTableName As String, ByRef strSQL_InsertParamList As String, ByRef strSQL_InsertParamDefault As String)
        Dim cmdCreateTable As OleDbCommand
        Dim cmdTableDef As OleDbCommand
        Dim rdrTableDef As OleDbDataReader
        Dim strIPValue, strSQL_Create As String
        ' The existence check reads the file at m_wsnOutGDB, while the drop runs on cnAPexProj,
        ' which the Load handler opens on that same file.
        If AccessTableExists(m_wsnOutGDB, strTableName) = True Then
            cmdCreateTable = New OleDbCommand("DROP TABLE " & strTableName, cnAPexProj)
            cmdCreateTable.ExecuteNonQuery()
        End If
        strIPValue = ""
        ' Only the soil layer definition is read ordered by ID, so its column order is fixed by
        ' ID. The other definitions come back in the order the provider returns.
        If strTableDef = "tblSOIL_LAYER_Def" Then
            cmdTableDef = New OleDbCommand("SELECT * FROM " & strTableDef & " ORDER BY ID;", cnApexParam)
        Else
            cmdTableDef = New OleDbCommand("SELECT * FROM " & strTableDef & ";", cnApexParam)
        End If

        rdrTableDef = cmdTableDef.ExecuteReader
        strSQL_Create = "CREATE TABLE " & strTableName & "("
        'loop through the table definitions and build the create command
        While rdrTableDef.Read
            ' "Key" rows become the primary key and "Omit" rows get no column. Any other Required
            ' value makes a plain column.
            If rdrTableDef.Item("Required") = "Key" Then
                strSQL_Create = strSQL_Create & rdrTableDef.Item("Parameter") & " " & rdrTableDef.Item("DataType") & " PRIMARY KEY, "
            ElseIf rdrTableDef.Item("Required") <> "Omit" Then
                strSQL_Create = strSQL_Create & rdrTableDef.Item("Parameter") & " " & rdrTableDef.Item("DataType") & ", "
            End If

        End While
        rdrTableDef.Close()

        ' The same command is executed a second time for the insert lists. A row whose Default is
        ' "NA" gets no value, so its column is left to the database default or Null.
        rdrTableDef = cmdTableDef.ExecuteReader
        Do While rdrTableDef.Read
            If rdrTableDef.Item("Default") <> "NA" Then
                strSQL_InsertParamList = strSQL_InsertParamList & rdrTableDef.Item("Parameter") & ", "
                ' Any DataType starting with "Text" has its default wrapped in single quotes.
                ' Other defaults are pasted into the SQL as they stand.
                If Strings.Left(rdrTableDef.Item("DataType"), 4) = "Text" Then
                    strSQL_InsertParamDefault = strSQL_InsertParamDefault & "'" & rdrTableDef.Item("Default") & "', "
                Else
                    strSQL_InsertParamDefault = strSQL_InsertParamDefault & rdrTableDef.Item("Default") & ", "
                End If
            End If
        Loop
        rdrTableDef.Close()

        ' Each list ends with ", ", and these lines cut those two characters. The definition
        ' therefore needs at least one kept column and at least one non-NA default; otherwise
        ' Strings.Left gets a negative length and throws.
        strSQL_Create = Strings.Left(strSQL_Create, Len(strSQL_Create) - 2)
        strSQL_InsertParamList = Strings.Left(strSQL_InsertParamList, Len(strSQL_InsertParamList) - 2)
        strSQL_InsertParamDefault = Strings.Left(strSQL_InsertParamDefault, Len(strSQL_InsertParamDefault) - 2)

        strSQL_Create = strSQL_Create & ");"
        cmdCreateTable = New OleDbCommand(strSQL_Create, cnAPexProj)
        cmdCreateTable.ExecuteNonQuery()

    End Sub
    ''' <summary>
    ''' Writes the single APEXCONT row: schema defaults first, then the run start date and length
    ''' taken from the weather settings.
    ''' </summary>
    Sub WriteApexCont(ByRef cn As OleDbConnection)
        Dim cmdCreateTable, cmdUser, cmdSubW As OleDbCommand
        Dim rdrUser, rdrSubW As OleDbDataReader
        Dim strSQL_Create, strSQL_InsertDefault, strSQL_InsertParamList, strSQL_InsertParamDefault As String
        Dim intIYR, intIMO, intIDA, intNBY As Integer
        strSQL_InsertParamList = ""
        strSQL_InsertParamDefault = ""
        strSQL_Create = ""

        CreateTableStruct("tblAPEXCONT_Def", "APEXCONT", strSQL_InsertParamList, strSQL_InsertParamDefault)
        'insert the default parameters
        strSQL_InsertDefault = "INSERT INTO APEXCONT (" & strSQL_InsertParamList & ") VALUES (" & strSQL_InsertParamDefault & ");"
        'create the insert command object

        cmdCreateTable = New OleDbCommand(strSQL_InsertDefault, cn)
        'execute command
        cmdCreateTable.ExecuteNonQuery()

        ' tblUserDly is opened only when it exists, and only its first row is read. It supplies
        ' the dates used when the weather source is neither "0" nor "-1".
        If AccessTableExists2(cn, "tblUserDly") Then
            cmdUser = New OleDbCommand("SELECT * FROM tblUserDly;", cn)
            rdrUser = cmdUser.ExecuteReader
            rdrUser.Read()
        End If

        cmdSubW = New OleDbCommand("SELECT * FROM SubWeather;", cn)
        rdrSubW = cmdSubW.ExecuteReader
        ' Only the first SubWeather row is read; its NGN value decides the date source for the
        ' whole run.
        rdrSubW.Read()
        Dim strNGN As String = rdrSubW.Item("NGN")

        ' NGN "0" or "-1" gives a fixed 30-year run from 1 January 1971. Otherwise STYR, STMO,
        ' STDY and ENYR come from tblUserDly: STYR 1990 and ENYR 2010 give IYR 1990 and NBYR 20.
        If strNGN = "0" Or strNGN = "-1" Then
            intIYR = 1971
            intIMO = 1
            intIDA = 1
            intNBY = 30
        Else
            intIYR = rdrUser.Item("STYR")
            intIMO = rdrUser.Item("STMO")
            intIDA = rdrUser.Item("STDY")
            intNBY = rdrUser.Item("ENYR") - intIYR
        End If
        'need to fill in required run parameters
        cmdCreateTable.CommandText = "UPDATE APEXCONT SET NBYR = " & intNBY & ", IYR = " & intIYR & _
        ", IMO = " & intIMO & ", IDA = " & intIDA & ", NGN = ?;"
        ' OleDb binds "?" placeholders by position, not name, so this single parameter fills the
        ' NGN placeholder.
        cmdCreateTable.Parameters.AddWithValue("@NGN", strNGN)
        cmdCreateTable.ExecuteNonQuery()

        If Not (rdrUser Is Nothing) Then
            rdrUser.Close()
        End If
        rdrSubW.Close()
    End Sub

    ''' <summary>
    ''' Groups subbasins by the outlet they drain to. For each outlet it inserts one APEXSITE row
    ''' keyed by the outlet number, with area-weighted latitude, longitude and elevation over that
    ''' outlet's subbasins. The groupings are left in htReaches, htOutlets and htSwatOutSub for
    ''' WriteSubArea.
    ''' </summary>
    Sub WriteApexSite(ByRef cn As OleDbConnection)
        Dim cmdCreateTable, cmd, cmdPar As OleDbCommand
        Dim da As OleDbDataAdapter
        Dim tbReach, tbWatershed, tbWeath, tbStPt, tbSoils, tbParm, tbOpsc, tbLU As DataTable
        Dim strSQL_Create, strSQL_InsertDefault, strSQL_InsertParamList, strSQL_InsertParamDefault, strSQL_Insert As String
        Dim sDescription As String
        Dim rIdx, iRSub, i, iSub, iSubR, iOutLet, j As Integer
        Dim dblSubArea As Double
        Dim htSub As Hashtable
        Dim clctn As Object
        Dim dict As Object
        Dim SSLat, SSLong, SSElev, dblArea As Double
        Dim strSit_Cmt1 As String
        Dim strSit_Cmt2 As String
        Dim strSit_Cmt3 As String
        Dim sExtension As String
        strSQL_InsertParamList = ""
        strSQL_InsertParamDefault = ""
        strSQL_Create = ""
        Dim strSQL_InsertSite As String
        Dim rowUnit() As System.Data.DataRow

        CreateTableStruct("tblAPEXSITE_Def", "APEXSITE", strSQL_InsertParamList, strSQL_InsertParamDefault)
        'retrieve data from reach
        cmdPar = New OleDbCommand("SELECT * FROM Reach;", cnAPexProj)
        cmdPar.CommandTimeout = 30
        da = New OleDbDataAdapter
        da.SelectCommand = cmdPar
        tbReach = New DataTable
        ' Reach supplies each Subbasin's downstream neighbour in SubbasinR; 0 marks a subbasin
        ' that drains out of the network.
        da.Fill(tbReach)

        Dim el As Object
        htReaches = New Hashtable
        htSwatOutSub = New Hashtable
        ' A SortedDictionary makes outlets come out in ascending subbasin order, which fixes the
        ' order of the site rows inserted below.
        htOutlets = New SortedDictionary(Of Integer, Hashtable)

        'fill the reaches htReaches collection and the nested outlet ht
        For i = 0 To tbReach.Rows.Count - 1
            ' Each subbasin with SubbasinR = 0 starts its own group. Subbasin numbers must be
            ' unique in Reach, or the Hashtable.Add calls throw.
            If tbReach.Rows(i).Item("SubbasinR") = 0 Then
                If bolIsSwat = True Then
                    htOutlets.Add(tbReach.Rows(i).Item("Subbasin"), New Hashtable())
                    htSwatOutSub.Add(tbReach.Rows(i).Item("Subbasin"), tbReach.Rows(i).Item("SwatOutSub"))
                Else
                    htOutlets.Add(tbReach.Rows(i).Item("Subbasin"), New Hashtable())
                End If
            End If
            htReaches.Add(tbReach.Rows(i).Item("Subbasin"), tbReach.Rows(i).Item("SubbasinR"))
        Next

        For Each el In htOutlets
            iOutLet = el.key
            'add outlet to hash table
            htOutlets(iOutLet).Add(iOutLet, htReaches(iOutLet))
            ' Walks downstream from every subbasin until it reaches the outlet or a 0. Example
            ' with 1→2, 2→3, 3→0: for subbasin 1, 2 is not outlet 3, so the walk steps to 2, finds
            ' 3, and adds 1 to outlet 3's group.
            For Each kvp As Object In htReaches
                dict = kvp
                clctn = (dict)
                iSub = clctn.key
                iSubR = clctn.Value
                Do While iSubR <> 0
                    If iSubR = iOutLet Then
                        htOutlets(iOutLet).Add(dict.key, dict.value)
                        Exit Do
                    End If
                    iSub = iSubR
                    iSubR = htReaches(iSub)
                Loop
            Next
        Next

        For Each el In htOutlets
            dblArea = 0
            SSLat = 0
            SSLong = 0
            SSElev = 0
            iOutLet = el.key
            If bolIsSwat = True Then
                ' In SWAT mode, the outlet key is replaced by its SwatOutSub number before it is
                ' used as SITE_ID and in the comment fields.
                iOutLet = htSwatOutSub.Item(iOutLet)
            End If
            htSub = New Hashtable
            ' The new Hashtable is replaced at once by the group built above; it is never filled.
            htSub = el.value
            cmdPar = New OleDbCommand("SELECT * FROM Watershed;", cn)
            cmdPar.CommandTimeout = 30
            da = New OleDbDataAdapter
            da.SelectCommand = cmdPar
            tbWatershed = New DataTable
            da.Fill(tbWatershed)

            ' First pass totals the group's area, which the second pass uses as the divisor for
            ' the weights.
            For i = 0 To tbWatershed.Rows.Count - 1
                If htSub.ContainsKey(tbWatershed.Rows(i).Item("Subbasin")) Then
                    dblArea = dblArea + tbWatershed.Rows(i).Item("Area")
                End If
            Next

            For i = 0 To tbWatershed.Rows.Count - 1
                If htSub.ContainsKey(tbWatershed.Rows(i).Item("Subbasin")) Then
                    ' Each term is weighted by the subbasin's share of the total area. Areas 30
                    ' and 10 with latitudes 40 and 44 give 40×0.75 + 44×0.25 = 41.
                    SSLat = SSLat + (tbWatershed.Rows(i).Item("Area") * tbWatershed.Rows(i).Item("Lat")) / dblArea
                    SSLong = SSLong + (tbWatershed.Rows(i).Item("Area") * tbWatershed.Rows(i).Item("Long_")) / dblArea
                    SSElev = SSElev + (tbWatershed.Rows(i).Item("Area") * tbWatershed.Rows(i).Item("Elev")) / dblArea
                End If
            Next

            'insert outlet to the sites table - the default parameters
            strSQL_InsertSite = "INSERT INTO APEXSITE ( SITE_ID, " & strSQL_InsertParamList & ") VALUES ( " & iOutLet & ", " & strSQL_InsertParamDefault & ");"

            'create the insert command object

            cmdCreateTable = New OleDbCommand(strSQL_InsertSite, cn)
            'execute command
            cmdCreateTable.ExecuteNonQuery()

            ' Str puts a leading space before positive numbers, so outlet 5 gives length 2 and
            ' "SIT0005.SIT". The branches pad the number to four digits after "SIT".
            Select Case Len(Str(iOutLet))
                Case 1
                    sExtension = "SIT0000" & iOutLet & ".SIT"
                    sDescription = "SIT0000" & iOutLet
                Case 2
                    sExtension = "SIT000" & iOutLet & ".SIT"
                    sDescription = "SIT0000" & iOutLet
                Case 3
                    sExtension = "SIT00" & iOutLet & ".SIT"
                    sDescription = "SIT0000" & iOutLet
                Case 4
                    sExtension = "SIT0" & iOutLet & ".SIT"
                    sDescription = "SIT0000" & iOutLet
                Case 5
                    sExtension = "SIT" & iOutLet & ".SIT"
                    sDescription = "SIT0000" & iOutLet
            End Select
            strSit_Cmt3 = "Outlet " & iOutLet
            'need to fill in required run parameters
            cmdCreateTable.CommandText = "UPDATE APEXSITE SET YLAT = " & SSLat & ", YLOG = " & SSLong & ", ELEV = " & _
            SSElev & ", Cmt1 = '" & sDescription & "', Cmt2 = '" & sExtension & "', Cmt3 = '" & strSit_Cmt3 & "' WHERE SITE_ID = " & iOutLet & ";"

            cmdCreateTable.ExecuteNonQuery()
        Next

    End Sub

    ''' <summary>
    ''' Builds the SUBAREA table, one row per subbasin per outlet. For each outlet it runs
    ''' WriteApsubldmInput and then ReadSubAreaFile on Temp\SUB_&lt;outlet&gt;.SUB to get each
    ''' subbasin's order, area sign, channel length and reach length. It then adds channel, reach,
    ''' soil, operation and weather indexes from the project and parameter tables.
    ''' </summary>
    Sub WriteSubArea()
        Dim rv As Integer

        ' The helper executable is copied into the project's Temp folder next to the SUB files
        ' read below.
        FileCopy(strAppPath & "\Databases\APSUB\APSUBLDM.EXE", m_wsnProject & "\Temp\APSUBLDM.EXE")
        Dim cmdPar As OleDbCommand
        Dim da As OleDbDataAdapter
        Dim i, m1, m2, iRSub, iSubHRU, intTmp, intRows, iSubArea, A, iSub, iSubR As Integer
        Dim dblSubArea As Double
        Dim cmdCreateTable As OleDbCommand
        Dim strSQL_Create, strSQL_InsertDefault, strSQL_InsertParamList, strSQL_InsertParamDefault, strSQL_Insert As String
        Dim tbItems As DataTable
        Dim elt As Object
        Dim clctn As Object
        Dim dict As Object
        Dim htSub As Hashtable
        Dim iOutLet As Integer

        Dim sekv, CHL, sdel1 As Double
        Dim RCTW, RCHD, RCHS, RCHL As Double
        Dim WashOfCoe, CropYearLength, IFShad As Integer
        Dim EMU, RFV1, RFV2 As Double
        Dim SWAT_Min, Frac_Flo, FixedRtnPer As Double
        Dim nPer  ' counters

        Dim CHS, CHD As Double
        Dim XCT, YCT As Double   'watershed coordinates
        Dim sdel2, Sll, Slo As Double     'slopes
        Dim Subnum, HRUS As Integer
        Dim Sarea, WSA As Double
        Dim INPS, IOPS, IWTH, IPTS, IHUS As Integer
        Dim iLUgrp, iYrCount, iYr, iSeq As Integer

        Dim tblW As DataTable
        Dim tblR As DataTable
        Dim tblStPt As DataTable
        Dim tblWeath As DataTable

        Dim tblHRU, tblOpsc, tblLU As DataTable
        Dim strLU As String
        Dim strXLabel As String
        Dim sFs As DataRow()
        Dim sFiles, sFiles2, sFiles3 As DataRow()
        Dim rowUnit, rowOps, rowLU As DataRow()
        Dim sFolder As String
        Dim bMultiDist, bExist As Boolean
        Dim rIDx As Integer
        Dim WDAYID As Integer = 0

        'retrieve data from reach
        cmdPar = New OleDbCommand("SELECT * FROM Reach;", cnAPexProj)
        cmdPar.CommandTimeout = 30
        da = New OleDbDataAdapter
        da.SelectCommand = cmdPar
        tblR = New DataTable
        da.Fill(tblR)

        'fill htReaches and the outlets if they have not been filled yet
        If htReaches Is Nothing Then

            htReaches = New Hashtable
            htOutlets = New SortedDictionary(Of Integer, Hashtable)


            For i = 0 To tblR.Rows.Count - 1
                If tblR.Rows(i).Item("SubbasinR") = 0 Then

                    If bolIsSwat = True Then
                        htOutlets.Add(tblR.Rows(i).Item("Subbasin"), New Hashtable())
                        htSwatOutSub.Add(tblR.Rows(i).Item("Subbasin"), tblR.Rows(i).Item("SwatOutSub"))
                    Else
                        htOutlets.Add(tblR.Rows(i).Item("Subbasin"), New Hashtable())
                    End If

                End If
                htReaches.Add(tblR.Rows(i).Item("Subbasin"), tblR.Rows(i).Item("SubbasinR"))

            Next

            For Each elt In htOutlets
                iOutLet = elt.key
                'add outlet to nested hash table
                htOutlets(iOutLet).Add(iOutLet, htReaches(iOutLet))
                For Each kvp As Object In htReaches
                    dict = kvp
                    clctn = (dict)
                    iSub = clctn.key
                    iSubR = clctn.Value
                    Do While iSubR <> 0
                        If iSubR = iOutLet Then
                            htOutlets(iOutLet).Add(dict.key, dict.value)
                            Exit Do
                        End If
                        iSub = iSubR
                        iSubR = htReaches(iSub)
                    Loop
                Next
            Next
        End If

        strSQL_InsertParamList = ""
        strSQL_InsertParamDefault = ""
        strSQL_Create = ""

        CreateTableStruct("tblSUBAREA_Def", "SUBAREA", strSQL_InsertParamList, strSQL_InsertParamDefault)

        For Each elt In htOutlets
            iOutLet = elt.key
            If bolIsSwat = True Then
                iOutLet = htSwatOutSub.Item(iOutLet)
            End If
            htSub = New Hashtable
            htSub = elt.value

            WriteApsubldmInput(iOutLet, htSub)

            Dim htXinKv As SortedList
            Dim htXI As SortedList
            Dim htXmkv As SortedList
            Dim htChl As SortedList
            Dim htRchl As SortedList

            htXinKv = New SortedList
            htXI = New SortedList
            htXmkv = New SortedList
            htChl = New SortedList
            htRchl = New SortedList

            ' The five SortedLists are filled under the same keys, so one key gives all five
            ' values for a subbasin.
            ReadSubAreaFile(htXinKv, htXI, htXmkv, htChl, htRchl, m_wsnProject & "\Temp\SUB_" & iOutLet & ".SUB")

            cmdPar = New OleDbCommand("SELECT * FROM Watershed;", cnAPexProj)
            cmdPar.CommandTimeout = 30
            da = New OleDbDataAdapter
            da.SelectCommand = cmdPar
            tblW = New DataTable
            da.Fill(tblW)

            'retrieve data from reach
            cmdPar = New OleDbCommand("SELECT * FROM Reach;", cnAPexProj)
            cmdPar.CommandTimeout = 30
            da = New OleDbDataAdapter
            da.SelectCommand = cmdPar
            tblR = New DataTable
            da.Fill(tblR)

            'retrieve data from monitoring point
            cmdPar = New OleDbCommand("SELECT Subbasin FROM MonitoringPoint WHERE Type = 'P' OR Type = 'D';", cnAPexProj)
            cmdPar.CommandTimeout = 30
            da = New OleDbDataAdapter
            da.SelectCommand = cmdPar
            tblStPt = New DataTable
            da.Fill(tblStPt)

            'retrieve data from weather
            cmdPar = New OleDbCommand("SELECT * FROM SubWeather;", cnAPexProj)
            cmdPar.CommandTimeout = 30
            da = New OleDbDataAdapter
            da.SelectCommand = cmdPar
            tblWeath = New DataTable
            da.Fill(tblWeath)

            'retrieve data from HRUs 
            strSQL_Insert = "SELECT hrus.SUBBASIN, hrus.SOIL, hrus.LANDUSE, APEXSOIL_COMP.SID" & _
                " FROM hrus INNER JOIN APEXSOIL_COMP ON hrus.SOIL = APEXSOIL_COMP.SNAM;"
            cmdPar = New OleDbCommand(strSQL_Insert, cnAPexProj)

            cmdPar.CommandTimeout = 30
            da = New OleDbDataAdapter

            da.SelectCommand = cmdPar
            tblHRU = New DataTable
            da.Fill(tblHRU)
            'get operations from params
            cmdPar = New OleDbCommand("SELECT tblOPSCCOM.OPS_ID, tblOPSCCOM.NAME, tblAPEXOPSC.LUN" & _
                " FROM tblOPSCCOM INNER JOIN tblAPEXOPSC ON tblOPSCCOM.OPS_ID = tblAPEXOPSC.OPS_ID;", cnApexParam)

            cmdPar.CommandTimeout = 30
            da = New OleDbDataAdapter

            da.SelectCommand = cmdPar
            tblOpsc = New DataTable
            da.Fill(tblOpsc)

            'retrieve land use table
            cmdPar = New OleDbCommand("SELECT tblCROPCOM.CPNM, tblCROPCOM.OPS_NAME FROM tblCROPCOM;", cnApexParam)
            cmdPar.CommandTimeout = 30
            da = New OleDbDataAdapter
            da.SelectCommand = cmdPar
            tblLU = New DataTable
            da.Fill(tblLU)

            ' This label from the output database file name survives only when no case below
            ' matches. Because Str adds a leading space, that happens for outlets of five or more
            ' digits.
            strXLabel = FileName(m_wsnOutGDB, False)
            strXLabel = Strings.Left(Strings.Left(strXLabel, InStr(strXLabel, ".mdb") - 1), 8) & ".SUB"
            Select Case Len(Str(iOutLet))
                Case 1
                    ' Outlet 7 gives Str " 7", length 2, and "SUB0007.SUB"; the number is padded
                    ' to four digits after "SUB".
                    strXLabel = "SUB0000" & iOutLet & ".SUB"
                Case 2
                    strXLabel = "SUB000" & iOutLet & ".SUB"
                Case 3
                    strXLabel = "SUB00" & iOutLet & ".SUB"
                Case 4
                    strXLabel = "SUB0" & iOutLet & ".SUB"
                Case 5
                    strXLabel = "SUB" & iOutLet & ".SUB"
            End Select


            cmdCreateTable = New OleDbCommand(strSQL_Create, cnAPexProj)

            ' Keys come out in sorted order, so SUBAREA rows are inserted in the order the SUB
            ' file's keys sort.
            For Each el As Object In htXinKv.Keys
                Subnum = htXinKv.Item(el)
                HRUS = htXI.Item(el)
                Sarea = htXmkv.Item(el)
                CHL = htChl.Item(el)
                RCHL = htRchl.Item(el)

                ' Each lookup uses only the first matching row, so Watershed, Reach, SubWeather
                ' and the hrus join need at least one row for every subbasin number.
                sFs = tblW.Select("Subbasin = " & Subnum)
                sFiles = tblR.Select("Subbasin = " & Subnum)
                sFiles2 = tblStPt.Select("Subbasin = " & Subnum)
                sFiles3 = tblWeath.Select("Subbasin = " & Subnum)

                rowUnit = tblHRU.Select("Subbasin = " & Subnum)

                rowOps = tblOpsc.Select("NAME = '" & rowUnit(0).Item("LANDUSE") & "'")
                ' The magnitude comes from the Watershed Area and the sign from the value read
                ' from the SUB file. A result under 0.01 in magnitude is raised to 0.01 with the
                ' same sign: -0.004 becomes -0.01.
                Sarea = sFs(0).Item("Area") * (Sarea / Math.Abs(Sarea))
                If Math.Abs(Sarea) < 0.01 Then
                    Sarea = 0.01 * (Sarea / Math.Abs(Sarea))
                End If

                strLU = rowUnit(0).Item("LANDUSE")
                ' The land use is mapped through tblCROPCOM to an operation schedule name, then to
                ' its OPS_ID. A land use missing from tblCROPCOM falls back to the "BERM"
                ' schedule.
                rowLU = tblLU.Select("CPNM = '" & rowUnit(0).Item("LANDUSE") & "'")
                If rowLU.Length > 0 Then
                    sFolder = rowLU(0).Item("OPS_NAME")
                    rowOps = tblOpsc.Select("NAME = '" & sFolder & "'")
                Else
                    rowOps = tblOpsc.Select("NAME = '" & "BERM" & "'")
                End If

                strSQL_InsertDefault = "INSERT INTO SUBAREA (SNUM, " & strSQL_InsertParamList & ") VALUES (" & Subnum & ", " & _
                strSQL_InsertParamDefault & ");"

                cmdCreateTable.CommandText = strSQL_InsertDefault
                cmdCreateTable.ExecuteNonQuery()

                ' The subbasin's own weather station index is used only for NGN values other than
                ' "0" and "-1"; otherwise IWTH is 0.
                If sFiles3(0).Item("NGN") <> "0" And sFiles3(0).Item("NGN") <> "-1" Then
                    WDAYID = sFiles3(0).Item("WDAYID")
                Else
                    WDAYID = 0

                End If

                ' A subbasin that has a point or diffuse monitoring point ('P' or 'D') gets its
                ' own number as IPTS; any other subbasin gets 0.
                If sFiles2.Length > 0 Then
                    IPTS = sFiles2(0).Item("Subbasin")
                Else
                    IPTS = 0
                End If

                ' Percent slopes (Csl, Slo1, Slo2) are divided by 100 inside the SQL, so 2.5 is
                ' stored as 0.025.
                cmdCreateTable.CommandText = "UPDATE SUBAREA SET " & _
                    "SUBFILE = ?, " & _
                    "SORDER = " & HRUS & ", " & _
                    "WSA = " & Sarea & ", " & _
                    "INPS = " & rowUnit(0).Item("SID") & ", " & _
                    "IOPS = " & rowOps(0).Item("OPS_ID") & ", " & _
                    "IWTH = " & WDAYID & ", " & _
                    "IPTS = " & IPTS & ", " & _
                    "CHL = " & CHL & ", " & _
                    "CHD = " & sFs(0).Item("Dep1") & ", " & _
                    "CHS = " & sFs(0).Item("Csl") & "/100, " & _
                    "SPLG = " & sFs(0).Item("Sll") & ", " & _
                    "SLP = " & sFs(0).Item("Slo1") & "/100, " & _
                    "XCT = " & sFs(0).Item("Long_") & ", " & _
                    "YCT = " & sFs(0).Item("Lat") & ", " & _
                    "RCHD = " & sFiles(0).Item("Dep2") & ", " & _
                    "RCTW = " & sFiles(0).Item("Wid2") & ", " & _
                    "RCHS = " & sFiles(0).Item("Slo2") & "/100, " & _
                    "RCHL = " & RCHL & ", " & _
                    "LANDUSE = ? " & _
                    "WHERE SNUM = " & Subnum & ";"
                ' These two parameters must be added in the order their "?" marks appear, SUBFILE
                ' then LANDUSE, because OleDb binds by position.
                cmdCreateTable.Parameters.AddWithValue("@SUBFILE", strXLabel)
                cmdCreateTable.Parameters.AddWithValue("@LANDUSE", strLU)

                cmdCreateTable.ExecuteNonQuery()
                ' The command object is reused for every subbasin, so the parameters are cleared
                ' to stop them piling up on the next update.
                cmdCreateTable.Parameters.Clear()


            Next
        Next


    End Sub

    ''' <summary>
    ''' Recreates APEXHERD and inserts a single row of defaults from tblAPEXHERD_Def.
    ''' </summary>
    Sub WriteHerd()
        Dim cmdCreateTable As OleDbCommand
        Dim strSQL_Create, strSQL_InsertDefault, strSQL_InsertParamList, strSQL_InsertParamDefault As String

        strSQL_InsertParamList = ""
        strSQL_InsertParamDefault = ""
        strSQL_Create = ""

        CreateTableStruct("tblAPEXHERD_Def", "APEXHERD", strSQL_InsertParamList, strSQL_InsertParamDefault)
        'insert the default parameters
        strSQL_InsertDefault = "INSERT INTO APEXHERD (" & strSQL_InsertParamList & ") VALUES (" & strSQL_InsertParamDefault & ");"
        'create the insert command object

        cmdCreateTable = New OleDbCommand(strSQL_InsertDefault, cnAPexProj)
        'execute command
        cmdCreateTable.ExecuteNonQuery()
    End Sub

    ''' <summary>
    ''' Recreates APEXPARM and inserts a single row of defaults from tblAPEXPARM_Def.
    ''' </summary>
    Sub WriteParam()
        Dim cmdCreateTable As OleDbCommand
        Dim strSQL_Create, strSQL_InsertDefault, strSQL_InsertParamList, strSQL_InsertParamDefault As String

        strSQL_InsertParamList = ""
        strSQL_InsertParamDefault = ""
        strSQL_Create = ""

        CreateTableStruct("tblAPEXPARM_Def", "APEXPARM", strSQL_InsertParamList, strSQL_InsertParamDefault)
        'insert the default parameters
        strSQL_InsertDefault = "INSERT INTO APEXPARM (" & strSQL_InsertParamList & ") VALUES (" & strSQL_InsertParamDefault & ");"
        'create the insert command object

        cmdCreateTable = New OleDbCommand(strSQL_InsertDefault, cnAPexProj)
        'execute command
        cmdCreateTable.ExecuteNonQuery()
    End Sub

    ''' <summary>
    ''' Builds APEXSOIL_COMP with one row per distinct hrus.SOIL, and APEXSOIL_LAYER with one row
    ''' per layer. Soil properties come from a lookup table that depends on sSoilOption: usersoil in
    ''' the parameter database for "name", or a per-prefix MUIDs table in the soils database for the
    ''' stmuid options.
    ''' </summary>
    Sub WriteSoils()
        Dim cmdSoils, cmdWriteSoil, cmdSoilLayers, cmdC As OleDbCommand
        Dim da, da1 As OleDbDataAdapter
        Dim ds, ds2, ds3 As DataSet
        Dim rdrSoils, rdrMu As OleDbDataReader
        Dim tblS, tblSL As DataTable
        Dim SoilComp, strSQL, strTmp As String
        ' if the option soil COMP == Name then we need to create soil layers using the soilname
        Dim rowUnit() As System.Data.DataRow

        Dim strSQL_InsertDefault, strSQL_InsertParamList, strSQL_InsertParamDefault, strLayerParamList, strLayerParamDefault As String
        Dim strSoilCompParamList, strSoilCompParamDefault As String
        Dim SQL_InsertLayer As String
        Dim strSQL_Select As String
        Dim cmdPar As OleDbCommand
        Dim tblMUSTM As DataTable
        Dim idx1, idx2, iID, iRows, iRows2, iLayers, i, j As Integer
        Dim SoilNum, MUID, sSeq, sDescription, sExtension, sSoil, strMuidSeq As String
        Dim dblPer As Double
        Dim strTable As String
        strSQL_InsertParamList = ""
        strSQL_InsertParamDefault = ""
        strSoilCompParamList = ""
        strSoilCompParamDefault = ""
        strLayerParamList = ""
        strLayerParamDefault = ""

        ' The three stmuid options read from the soils database, so that file must exist; without
        ' it the method stops before any table is recreated.
        If sSoilOption = "stmuid" Or sSoilOption = "stmuid+seqn" Or sSoilOption = "stmuid+name" Then
            ' make sure soils database exists
            If My.Computer.FileSystem.FileExists(m_wsnSoilsGDB) = False Then
                MsgBox("The database: " & m_wsnSoilsGDB & " is not found. Please obtain the US Soils database and place in the proper ArcAPEX database folder.", vbInformation, "ArcAPEX")
                Exit Sub
            End If
        End If

        CreateTableStruct("tblSOIL_COMP_Def", "APEXSOIL_COMP", strSoilCompParamList, strSoilCompParamDefault)

        CreateTableStruct("tblSOIL_LAYER_Def", "APEXSOIL_LAYER", strLayerParamList, strLayerParamDefault)

        cmdSoils = New OleDbCommand
        ' GROUP BY gives each soil once. Sorting by SOIL keeps codes with the same two-character
        ' prefix together, so each MUIDs table below is loaded once per run of that prefix.
        cmdSoils.CommandText = "SELECT SOIL FROM hrus GROUP BY SOIL ORDER BY SOIL;"
        da = New OleDbDataAdapter(cmdSoils.CommandText, cnAPexProj)
        tblS = New DataTable
        da.Fill(tblS)
        cmdC = New OleDbCommand
        cmdC.Connection = cnSoils

        GC.Collect()

        sSoil = ""
        iID = 0
        ' SID is the 1-based position in the sorted list. The hrus-to-APEXSOIL_COMP join in
        ' WriteSubArea turns it into each subarea's INPS.
        For iRows = 1 To tblS.Rows.Count
            SoilNum = tblS.Rows(iRows - 1).Item(0)
            strSQL_InsertDefault = "INSERT INTO APEXSOIL_COMP (SID, SNAM, " & strSoilCompParamList & ") VALUES (" & iRows & ", ?, " & _
                strSoilCompParamDefault & ");"
            cmdWriteSoil = New OleDbCommand(strSQL_InsertDefault, cnAPexProj)
            cmdWriteSoil.Parameters.AddWithValue("@SNAM", SoilNum)
            cmdWriteSoil.ExecuteNonQuery()

            If sSoilOption = "name" Then
                ' For the "name" option, the whole usersoil table is loaded once, on the first
                ' soil, and reused for all others.
                If iRows = 1 Then
                    tblSL = New DataTable
                    cmdC.CommandText = "SELECT * FROM usersoil;"
                    da1 = New OleDbDataAdapter(cmdC.CommandText, cnApexParam)
                    da1.Fill(tblSL)
                End If
            Else
                ' The table name is the first letter of the code in upper case plus the second in
                ' lower case: "TX123" reads table "TxMUIDs".
                If sSoil <> (UCase(Strings.Left(SoilNum, 1)) & LCase(Mid(SoilNum, 2, 1))) Then
                    sSoil = UCase(Strings.Left(SoilNum, 1)) & LCase(Mid(SoilNum, 2, 1))
                    strTable = sSoil & "MUIDs"
                    tblSL = New DataTable
                    cmdC.CommandText = "SELECT * FROM " & strTable & ";"
                    da1 = New OleDbDataAdapter(cmdC.CommandText, cnSoils)
                    da1.Fill(tblSL)
                End If
            End If

            Select Case sSoilOption
                Case "stmuid"
                    strTmp = "MUID = '" & SoilNum & "' AND SEQN = 1"
                    rowUnit = tblSL.Select(strTmp)  'Select by MUID where sequence =1
                Case "stmuid+seqn"
                    ' Codes in the form MUID-sequence are split at the first "-": "TX001-2" looks
                    ' up MUID "TX001" with SEQN 2. Val turns the sequence text into a number.
                    MUID = Strings.Left(SoilNum, InStr(SoilNum, "-") - 1)
                    sSeq = Mid(SoilNum, InStr(SoilNum, "-") + 1)
                    strTmp = "MUID = '" & MUID & "' AND SEQN = " & Val(sSeq)
                    rowUnit = tblSL.Select(strTmp)   'Select by Muid where sequence number
                Case "stmuid+name"
                    ' The text after the first "-" is matched against the soil name: "TX001-Abc"
                    ' looks up MUID "TX001" and SNAM "Abc".
                    MUID = Strings.Left(SoilNum, InStr(SoilNum, "-") - 1)
                    sDescription = Mid(SoilNum, InStr(SoilNum, "-") + 1)
                    strTmp = "MUID = '" & MUID & "' AND SNAM = '" & sDescription & "'"
                    rowUnit = tblSL.Select(strTmp)  'Select by Muid where soil name
                Case "name"
                    strTmp = "SNAM = '" & SoilNum & "'"
                    rowUnit = tblSL.Select(strTmp)  'Select soil name
            End Select

            ' Only the first matching row is used. A soil with no match leaves rowUnit empty and
            ' throws here.
            iLayers = rowUnit(0).Item("NLAYERS")

            cmdWriteSoil.Parameters.Clear()
            cmdWriteSoil.CommandText = "UPDATE APEXSOIL_COMP SET NLAYER = " & iLayers & ", " & _
               "SALB = " & rowUnit(0).Item("SOL_ALB1") & ", " & _
               "HSG = ? " & _
               "WHERE SNAM = ?;"
            ' HSG and SNAM are bound in the order of their "?" marks. ToString turns a null HYDGRP
            ' into an empty string.
            cmdWriteSoil.Parameters.AddWithValue("@HSG", rowUnit(0).Item("HYDGRP").ToString())
            cmdWriteSoil.Parameters.AddWithValue("@SNAM", SoilNum)
            cmdWriteSoil.ExecuteNonQuery()

            ' Layer columns in the lookup row are numbered from 1 (SOL_Z1, SAND1, …), matching
            ' LAYER i. SLID comes from iID, which starts at 0 and keeps counting across all soils,
            ' so every layer row gets a distinct key.
            For i = 1 To iLayers
                SQL_InsertLayer = "INSERT INTO APEXSOIL_LAYER (SLID, SID, LAYER," & strLayerParamList & ") VALUES (" & iID & ", " & iRows & ", " & i & ", " & _
                 strLayerParamDefault & ");"
                cmdWriteSoil = New OleDbCommand(SQL_InsertLayer, cnAPexProj)
                cmdWriteSoil.ExecuteNonQuery()

                cmdWriteSoil.CommandText = "UPDATE APEXSOIL_LAYER SET " & _
                    "Z = " & rowUnit(0).Item("SOL_Z" & i) / 1000 & ", " & _
                    "BD = " & rowUnit(0).Item("SOL_BD" & i) & ", " & _
                    "SAN = " & rowUnit(0).Item("SAND" & i) & ", " & _
                    "SIL = " & rowUnit(0).Item("SILT" & i) & ", " & _
                    "WOC = " & rowUnit(0).Item("SOL_CBN" & i) & ", " & _
                    "ROK = " & rowUnit(0).Item("ROCK" & i) & ", " & _
                    "SATC = " & rowUnit(0).Item("SOL_K" & i) & ", " & _
                    "ECND = " & rowUnit(0).Item("SOL_EC" & i) & " " & _
                    "WHERE SLID = " & iID & ";"
                cmdWriteSoil.ExecuteNonQuery()
                iID = iID + 1

            Next

        Next

    End Sub

    ''' <summary>
    ''' Closes the three connections opened in the Load handler. cnSoils exists even when its file
    ''' was missing, because it is created before the existence check.
    ''' </summary>
    Private Sub frmWriteDefaults_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        cnAPexProj.Close()
        cnApexParam.Close()
        cnSoils.Close()

    End Sub

    Private Sub frmWriteDefaults_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim lISTbOX1 As New System.Windows.Forms.ListBox
        Dim rv, i As Integer
        Dim cmdPar As OleDbCommand
        Dim da As OleDbDataAdapter

        ' Enables stages whose preceding tables are already in the output database, so work from
        ' an earlier session can resume. A SUBAREA table enables both operations and herd.
        ListAccessTables(lISTbOX1, m_wsnOutGDB)
        For i = 0 To lISTbOX1.Items.Count - 1
            If lISTbOX1.Items.Item(i) = "APEXCONT" Then
                chkSite.Enabled = True
            End If
            If lISTbOX1.Items.Item(i) = "APEXSITE" Then
                chkSoil.Enabled = True
            End If
            If lISTbOX1.Items.Item(i) = "APEXSOIL_COMP" Then
                chkSub.Enabled = True
            End If
            If lISTbOX1.Items.Item(i) = "SUBAREA" Then
                chkOps.Enabled = True
            End If
            If lISTbOX1.Items.Item(i) = "SUBAREA" Then
                chkHerd.Enabled = True
            End If

        Next
        cnAPexProj = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & m_wsnOutGDB)
        cnAPexProj.Open()

        cnApexParam = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & m_wsnApexGDB)
        cnApexParam.Open()

        cnSoils = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & m_wsnSoilsGDB)
        ' The soils connection is opened only when its file exists; WriteSoils checks the file
        ' again before using it.
        If My.Computer.FileSystem.FileExists(m_wsnSoilsGDB) Then
            cnSoils.Open()
        End If

        cmdPar = New OleDbCommand("SELECT * FROM MasterProgress;", cnAPexProj)
        cmdPar.CommandTimeout = 30
        da = New OleDbDataAdapter
        da.SelectCommand = cmdPar
        tbMProg = New DataTable
        da.Fill(tbMProg)

        ' Only the first MasterProgress row is read. A SwatIntegrate of 1 switches the site and
        ' subarea stages to SwatOutSub numbering.
        If tbMProg.Rows(0).Item("SwatIntegrate") = 1 Then
            bolIsSwat = True
        Else
            bolIsSwat = False
        End If
    End Sub

    ''' <summary>
    ''' Checks every stage box, including chkParam; the OK handler then runs all the stages it
    ''' handles in one pass.
    ''' </summary>
    Private Sub cmdSelAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSelAll.Click
        chkCont.Checked = True
        chkSite.Checked = True
        chkSoil.Checked = True
        chkSub.Checked = True
        chkOps.Checked = True
        chkHerd.Checked = True
        chkPrnt.Checked = True
        chkParam.Checked = True
    End Sub
End Class
