''' <summary>
''' Lets the user give each subarea one land use, soil and slope class, then writes the result to
''' the hrus table and a text report. On load it reads project paths from the MasterProgress table
''' of the geodatabase at m_wsnOutGDB, opens an OLE DB connection (cnSwatInput) to that same Access
''' file, and caches the slope and hru_temp tables; every later handler relies on that open
''' connection and on tbHruTemp being filled. In user-defined mode, the subbasin combo, three
''' area-ranked list boxes and the Update button edit hru_temp one subbasin at a time, and tbHruTemp
''' is reloaded after each edit. OK either copies tbHruTemp or computes dominant classes from uncomb
''' areas, then rebuilds hrus and writes the report.
''' </summary>
Public Class frmApexDef
    Inherits System.Windows.Forms.Form

#Region "Public variables"
    Public dsSwat As DataSet
    Public adpSwat As OleDb.OleDbDataAdapter
    ''' <summary>
    ''' cmdSwat and adpSwat are replaced by every query the form runs, so they only ever describe
    ''' the most recent select.
    ''' </summary>
    Public cmdSwat As OleDb.OleDbCommand
    ''' <summary>
    ''' Filled only when OK runs with a dominant option; holds one row per land use/soil/slope
    ''' combination of a subarea with its AREA.
    ''' </summary>
    Public tbUncomb As DataTable
    ''' <summary>
    ''' Working copy of hru_temp, reloaded after each update; it feeds the subbasin combo, the text
    ''' boxes and the user-defined branch of OK.
    ''' </summary>
    Public tbHruTemp As DataTable
    Public tbSlope As DataTable
    Public adpLu As OleDb.OleDbDataAdapter
    Public cmdLu As OleDb.OleDbCommand
    Public tbLu As DataTable
    Public adpEditLu As OleDb.OleDbDataAdapter
    Public cmdEditLu As OleDb.OleDbCommand
    Public tbEditLu As DataTable
    Public adpCrops As OleDb.OleDbDataAdapter
    Public cmdCrops As OleDb.OleDbCommand
    Public tbCrops As DataTable
    Public adpExempt As OleDb.OleDbDataAdapter
    Public cmdExempt As OleDb.OleDbCommand
    Public tbExempt As DataTable
    Public adpNewEx As OleDb.OleDbDataAdapter
    Public cmdNewEx As OleDb.OleDbCommand
    Public tbNewEx As DataTable
#End Region

    Private m_ParentHWND As Integer
    Private m_strHelpItem As String
    ''' <summary>
    ''' Added to ContextMenu1 during Load, so the help entry exists only after the form has loaded.
    ''' </summary>
    Private m_HelpItem As New MenuItem
    Private m_HelpItemLoc As String

    Public Sub New()
        InitializeComponent()
        ' cmdOk_Click has no Handles clause, so this is the only place it is wired to the OK
        ' button.
        AddHandler cmdOk.Click, AddressOf cmdOk_Click
    End Sub

    Private Sub cmdCancel_Click(ByVal sender As System.Object, _
        ByVal e As System.EventArgs) Handles cmdCancel.Click
        'Unload the dialog box.
        Me.Close()
    End Sub

    Private Sub frmApexDef_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim pWksp As ESRI.ArcGIS.Geodatabase.IWorkspace
        Dim pFWksp As ESRI.ArcGIS.Geodatabase.IFeatureWorkspace
        Dim pTbl As ESRI.ArcGIS.Geodatabase.ITable
        Dim obj As System.Object
        Dim pCursor As ESRI.ArcGIS.Geodatabase.ICursor
        Dim pRow As ESRI.ArcGIS.Geodatabase.IRow
        m_HelpItem.Text = "Help"
        ContextMenu1.MenuItems.Add(m_HelpItem)
        AddHandler m_HelpItem.Click, New EventHandler(AddressOf Me.m_HelpItem_Click)

        ' The same Access file is opened here as a geodatabase and below through the Jet provider,
        ' so m_wsnOutGDB must point to an Access database.
        pWksp = LULSfunctions.openAccessWorkspace(m_wsnOutGDB)
        pFWksp = pWksp
        pTbl = pFWksp.OpenTable("MasterProgress")
        pCursor = pTbl.Search(Nothing, False)
        ' Only the first row of MasterProgress is read; the table is expected to hold at least one
        ' row.
        pRow = pCursor.NextRow
        m_wsnProject = LULSfunctions.FileDir(m_wsnOutGDB)
        lNumberOfLUClasses = pRow.Value(pRow.Fields.FindField("NumLuClasses"))
        ' RasterGDB is stored relative to the project folder, while ApexGDB is used exactly as
        ' stored.
        m_wsnRasGDB = m_wsnProject & "\" & pRow.Value(pRow.Fields.FindField("RasterGDB"))
        m_wsnApexGDB = pRow.Value(pRow.Fields.FindField("ApexGDB"))

        m_wsnGrid = m_wsnProject & "\Watershed\Grid"
        m_wsnText = m_wsnProject & "\Watershed\text"
        m_wsnTextInOut = m_wsnProject & "\Scenarios\Default\TxtInOut"
        sTablesLocation = m_wsnGrid & "\"

        'Check for table FullHru
        On Error Resume Next
        obj = pFWksp.OpenTable("FullHru")
        If Not obj Is Nothing Then
            bFullHru = True
        Else
            bFullHru = False
        End If
        obj = Nothing
        On Error GoTo 0

        ' The connection is left open after Load because the selection, update and OK handlers all
        ' run commands on it.
        cnSwatInput = New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & m_wsnOutGDB)
        cnSwatInput.Open()

        cmdSwat = New OleDb.OleDbCommand("SELECT * FROM slope;", cnSwatInput)
        cmdSwat.CommandTimeout = 30
        adpSwat = New OleDb.OleDbDataAdapter
        adpSwat.SelectCommand = cmdSwat
        tbSlope = New DataTable
        adpSwat.Fill(tbSlope)

        cmdSwat = New OleDb.OleDbCommand("SELECT * FROM hru_temp ;", cnSwatInput)
        cmdSwat.CommandTimeout = 30
        adpSwat = New OleDb.OleDbDataAdapter
        adpSwat.SelectCommand = cmdSwat
        dsSwat = New DataSet
        adpSwat.Fill(dsSwat, "tblHruTemp")
        tbHruTemp = dsSwat.Tables("tblHruTemp")

        pCursor = Nothing
        pRow = Nothing
        pTbl = Nothing
        pFWksp = Nothing
        pWksp = Nothing
        ' The COM references to the cursor, row, table and workspace are cleared before collecting
        ' so the geodatabase objects can be released.
        System.GC.Collect()
    End Sub

    Private Sub m_HelpItem_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        ' A new help window is created when none exists or when the current one has noclose set to
        ' False; otherwise the existing window is reused and brought forward.
        If helpwin Is Nothing Then
            helpwin = New frmHelpMain
        ElseIf helpwin.noclose = False Then
            helpwin = New frmHelpMain
        End If
        helpwin.BringToFront()
        helpwin.Show()
        ' Jumps the help document to the named destination held in m_HelpItemLoc.
        helpwin.ASPDF_WD.setNamedDest(m_HelpItemLoc)
    End Sub

    Private Sub optUser_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optUser.CheckedChanged
        If optUser.Checked Then
            ' OK stays disabled in user-defined mode until Update has written at least one change.
            cmdOk.Enabled = False
            grpUserDef.Enabled = True

            cboSub.Items.Clear()
            ' One combo entry is added per hru_temp row, so a subbasin listed in several rows
            ' appears several times.
            For i = 0 To tbHruTemp.Rows.Count - 1
                cboSub.Items.Add(tbHruTemp.Rows(i).Item("SUBBASIN"))
            Next
        Else
            cmdOk.Enabled = True
            grpUserDef.Enabled = False
        End If
    End Sub

    Private Sub cboSub_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboSub.SelectedValueChanged
        Dim ii As Integer
        Dim rowReaches() As DataRow
        Dim tbLuTmp As DataTable

        ' Only the first hru_temp row that matches the selected subbasin is shown in the text
        ' boxes.
        ii = cboSub.SelectedItem

        'Look for the selected subbasin in the tblHruTemp table.
        rowReaches = tbHruTemp.Select("SUBBASIN = " & ii)

        'Display the selected subbasin's information from the tblHruTemp table.
        txtLu.Text = rowReaches(0).Item("LANDUSE")
        txtSoil.Text = rowReaches(0).Item("SOIL")
        txtSlp.Text = rowReaches(0).Item("SLP")

        'Load the GIS land use listbox.
        cmdSwat = New OleDb.OleDbCommand("SELECT Left([uncomb],InStr([uncomb],'_')-1) AS Lu, Sum([AREA]) AS SumOfAREA " & _
            "FROM uncomb " & _
            "WHERE SUBBASIN = " & ii & " " & _
            "GROUP BY Left([uncomb],InStr([uncomb],'_')-1) " & _
            "ORDER BY Sum([AREA]) DESC;", cnSwatInput)
        cmdSwat.CommandTimeout = 30
        adpSwat = New OleDb.OleDbDataAdapter
        adpSwat.SelectCommand = cmdSwat
        tbLuTmp = New DataTable
        adpSwat.Fill(tbLuTmp)
        lstLandUse.Items.Clear()
        For i = 0 To tbLuTmp.Rows.Count - 1
            lstLandUse.Items.Add(tbLuTmp.Rows(i).Item(0) & ":" & tbLuTmp.Rows(i).Item(1) & " ha")
        Next
        ' This entry is added only to the land use list; choosing it opens the frmChoose1 dialog
        ' instead of copying a value.
        lstLandUse.Items.Add("Choose Other")

        'Load the GIS slope listbox.
        cmdSwat = New OleDb.OleDbCommand("SELECT Right([uncomb], Len([uncomb]) - InStr(InStr([uncomb], '_')+1, [uncomb], '_')) AS Slp, " & _
            "Sum(uncomb.AREA) AS SumOfAREA " & _
            "FROM uncomb " & _
            "WHERE uncomb.SUBBASIN = " & ii & " " & _
            "GROUP BY Right([uncomb], Len([uncomb]) - InStr(InStr([uncomb], '_')+1, [uncomb], '_')) " & _
            "ORDER BY Sum(uncomb.AREA) DESC;", cnSwatInput)
        cmdSwat.CommandTimeout = 30
        adpSwat = New OleDb.OleDbDataAdapter
        adpSwat.SelectCommand = cmdSwat
        tbLuTmp = New DataTable
        adpSwat.Fill(tbLuTmp)
        lstSlope.Items.Clear()
        For i = 0 To tbLuTmp.Rows.Count - 1
            lstSlope.Items.Add(tbLuTmp.Rows(i).Item(0) & ":" & tbLuTmp.Rows(i).Item(1) & " ha")
        Next

        'Load the GIS soil listbox.
        cmdSwat = New OleDb.OleDbCommand("SELECT Mid([uncomb], InStr([uncomb], '_') + 1, " & _
            "Len([uncomb]) - Len(Left([uncomb],InStr([uncomb],'_')-1)) - Len(Right([uncomb], Len([uncomb]) - InStr(InStr([uncomb], '_')+1, [uncomb], '_'))) - 2) AS Soil, " & _
            "Sum(uncomb.AREA) AS SumOfAREA " & _
            "FROM uncomb " & _
            "WHERE uncomb.SUBBASIN = " & ii & " " & _
            "GROUP BY Mid([uncomb], InStr([uncomb], '_') + 1, " & _
            "Len([uncomb]) - Len(Left([uncomb],InStr([uncomb],'_')-1)) - Len(Right([uncomb], Len([uncomb]) - InStr(InStr([uncomb], '_')+1, [uncomb], '_'))) - 2) " & _
            "ORDER BY Sum(uncomb.AREA) DESC;", cnSwatInput)
        cmdSwat.CommandTimeout = 30
        adpSwat = New OleDb.OleDbDataAdapter
        adpSwat.SelectCommand = cmdSwat
        tbLuTmp = New DataTable
        adpSwat.Fill(tbLuTmp)
        lstSoils.Items.Clear()
        For i = 0 To tbLuTmp.Rows.Count - 1
            ' Each entry reads "name:area ha"; the list handlers below rely on the colon to pull
            ' the name back out.
            lstSoils.Items.Add(tbLuTmp.Rows(i).Item(0) & ":" & tbLuTmp.Rows(i).Item(1) & " ha")
        Next

        'Disable the OK button until an update has been made to the subbasin's
        'definition.
        cmdOk.Enabled = False
    End Sub


    Private Sub lstLandUse_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstLandUse.SelectedValueChanged
        'Specify the subbasin's new landuse based on the selection drom the
        'listbox.
        Dim strLine As String
        Dim strWord As String

        If lstLandUse.SelectedItem Is Nothing Then Exit Sub

        If lstLandUse.SelectedItem <> "Choose Other" Then
            strLine = lstLandUse.SelectedItem
            ' Keeps the text before the first colon, e.g. "AGRL:12.5 ha" gives "AGRL".
            strWord = Microsoft.VisualBasic.Left(strLine, InStr(strLine, ":") - 1)
            txtLu.Text = strWord
        Else
            'Allow the user to choose one of the currently defined land use
            'combinations as the selected subarea's new land use combination.
            frmChoose1Form = New frmChoose1
            ' The dialog is shown modally and disposed once it closes; txtLu is not changed by
            ' this handler in that case.
            frmChoose1Form.ShowDialog()
            frmChoose1Form.Dispose()
        End If
    End Sub

    Private Sub lstSoils_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstSoils.SelectedValueChanged
        'Specify the subbasin's new soil based on the selection drom the
        'listbox.
        Dim strLine As String
        Dim strWord As String

        If lstSoils.SelectedItem Is Nothing Then Exit Sub

        If lstSoils.SelectedItem <> "Choose Other" Then
            strLine = lstSoils.SelectedItem
            strWord = Microsoft.VisualBasic.Left(strLine, InStr(strLine, ":") - 1)
            txtSoil.Text = strWord
        End If
    End Sub

    Private Sub lstSlope_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstSlope.SelectedValueChanged
        'Specify the subbasin's new slope based on the selection drom the 
        'listbox.
        Dim strLine As String
        Dim strWord As String
        If lstSlope.SelectedItem Is Nothing Then Exit Sub
        strLine = lstSlope.SelectedItem
        ' The slope list has no "Choose Other" entry, so every selected item is split at its
        ' colon.
        strWord = Microsoft.VisualBasic.Left(strLine, InStr(strLine, ":") - 1)
        txtSlp.Text = strWord

    End Sub

    Private Sub cmdUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdUpdate.Click
        'Update a record in the hru_temp table with the SWAT land use setups
        'information.  The modifications in the hru_temp table will be applied 
        'to the tables in the SWAT input database when the user clicks the OK
        'button.
        Dim cmd As System.Data.OleDb.OleDbCommand
        Dim sql As String
        Dim x As Integer

        'Update the selected user-defined subbasin with its new definition.
        cmd = New System.Data.OleDb.OleDbCommand(sql, cnSwatInput)
        If cboSub.SelectedItem Is Nothing Then Exit Sub
        x = cboSub.SelectedItem
        sql = "UPDATE hru_temp SET LANDUSE = ?, SOIL = ?, SLP = ? " & _
        "WHERE SUBBASIN = " & x & ";"
        cmd.CommandText = sql
        ' OLE DB binds the ? placeholders by position, so these three values must be added in the
        ' same order as LANDUSE, SOIL, SLP in the SQL.
        cmd.Parameters.AddWithValue("@LANDUSE", txtLu.Text)
        cmd.Parameters.AddWithValue("@SOIL", txtSoil.Text)
        cmd.Parameters.AddWithValue("@SLP", txtSlp.Text)
        cmd.ExecuteNonQuery()

        'Refresh the hru_temp table after it has been updated.
        cmdSwat = New OleDb.OleDbCommand("SELECT * FROM hru_temp ;", cnSwatInput)
        cmdSwat.CommandTimeout = 30
        adpSwat = New OleDb.OleDbDataAdapter
        adpSwat.SelectCommand = cmdSwat
        dsSwat = New DataSet
        adpSwat.Fill(dsSwat, "tblHruTemp")
        tbHruTemp = dsSwat.Tables("tblHruTemp")

        MsgBox("Subarea successfully updated.", vbInformation, "ArcAPEX")

        'Enable the OK button.
        cmdOk.Enabled = True
    End Sub

    Private Sub cmdTable_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        'Temporary procedure just to make the table.
        cmdSwat = New OleDb.OleDbCommand("CREATE TABLE temp (ID TEXT(5))", cnSwatInput)
        cmdSwat.ExecuteNonQuery()
    End Sub


    ''' <summary>
    ''' Applies the subarea definition option: each subarea gets one land use, soil and slope
    ''' class - the dominant combination of uncomb (optDom2), the dominant land use, soil and slope
    ''' taken one by one (optDominant) or the user-defined hru_temp rows (optUser). They are
    ''' written to hru_temp and to the hrus table the input step reads, and listed in the final
    ''' subarea report (Watershed\text\SubareaLandUseSoilsReport.txt).
    ''' </summary>
    Private Sub cmdOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim tbDef As New DataTable
        Dim row As DataRow
        Dim cmd As OleDb.OleDbCommand
        Dim k As Integer
        tbDef.Columns.Add("SUBBASIN", GetType(Integer))
        tbDef.Columns.Add("LANDUSE", GetType(String))
        tbDef.Columns.Add("SOIL", GetType(String))
        tbDef.Columns.Add("SLP", GetType(String))

        If optUser.Checked Then
            For Each row In tbHruTemp.Rows
                ' Appending an empty string turns DBNull fields into empty text, so the report and
                ' the inserts never receive null from this branch.
                tbDef.Rows.Add(row.Item("SUBBASIN"), row.Item("LANDUSE") & "", row.Item("SOIL") & "", row.Item("SLP") & "")
            Next
        Else
            'Areas of the land use/soil/slope combinations ("LU_SOIL_SLP") of each subarea.
            cmdSwat = New OleDb.OleDbCommand("SELECT SUBBASIN, uncomb, AREA FROM uncomb;", cnSwatInput)
            adpSwat = New OleDb.OleDbDataAdapter
            adpSwat.SelectCommand = cmdSwat
            tbUncomb = New DataTable
            adpSwat.Fill(tbUncomb)
            ' For each subarea, which is kept in ascending order, four totals are held: index 0 by
            ' land use, 1 by soil, 2 by slope and 3 by the whole combination.
            Dim subs As New SortedDictionary(Of Integer, Dictionary(Of String, Double)())
            For Each row In tbUncomb.Rows
                ' With a limit of 3, anything after the second underscore stays in the slope part,
                ' so "A_B_C_D" splits as A, B and "C_D"; names with fewer than two underscores are
                ' skipped.
                Dim parts() As String = Split(row.Item("uncomb") & "", "_", 3)
                If UBound(parts) < 2 Then Continue For
                Dim iSub As Integer = CInt(row.Item("SUBBASIN"))
                If Not subs.ContainsKey(iSub) Then subs(iSub) = New Dictionary(Of String, Double)() {New Dictionary(Of String, Double), New Dictionary(Of String, Double), New Dictionary(Of String, Double), New Dictionary(Of String, Double)}
                Dim dArea As Double = CDbl(row.Item("AREA"))
                Dim keys() As String = {parts(0), parts(1), parts(2), row.Item("uncomb") & ""}
                For k = 0 To 3
                    If subs(iSub)(k).ContainsKey(keys(k)) Then subs(iSub)(k)(keys(k)) += dArea Else subs(iSub)(k)(keys(k)) = dArea
                Next
            Next
            For Each iSub As Integer In subs.Keys
                Dim dom(3) As String
                For k = 0 To 3
                    ' Starting at -1 with a strict comparison, the first key enumerated wins any
                    ' tie at the largest area.
                    Dim dMax As Double = -1
                    For Each kv As KeyValuePair(Of String, Double) In subs(iSub)(k)
                        If kv.Value > dMax Then dMax = kv.Value : dom(k) = kv.Key
                    Next
                Next
                ' optDom2 takes the single combination with the largest area. Example: A_S1_0-5 =
                ' 10, B_S2_0-5 = 8, B_S1_5-10 = 7 gives A/S1/0-5, whereas the per-class branch
                ' gives B (15), S1 (17), 0-5 (18): a combination that may not occur in the
                ' subarea.
                If optDom2.Checked Then
                    Dim parts() As String = Split(dom(3), "_", 3)
                    tbDef.Rows.Add(iSub, parts(0), parts(1), parts(2))
                Else
                    tbDef.Rows.Add(iSub, dom(0), dom(1), dom(2))
                End If
            Next
        End If

        Try
            ' The drop fails when hrus does not exist yet; the exception is ignored so a first run
            ' still reaches the CREATE.
            cmd = New OleDb.OleDbCommand("DROP TABLE hrus;", cnSwatInput)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        cmd = New OleDb.OleDbCommand("CREATE TABLE hrus (SUBBASIN INTEGER, LANDUSE TEXT(50), SOIL TEXT(50), SLP TEXT(50));", cnSwatInput)
        cmd.ExecuteNonQuery()
        ' The report is overwritten on each run, and its rows follow tbDef order, which is
        ' ascending by subarea in the dominant modes.
        Dim sw As New System.IO.StreamWriter(m_wsnText & "\SubareaLandUseSoilsReport.txt")
        sw.WriteLine("Final Subarea Distribution")
        sw.WriteLine()
        sw.WriteLine(String.Format("{0,-10}{1,-20}{2,-30}{3,-12}", "Subarea", "Land Use", "Soil", "Slope"))
        For Each row In tbDef.Rows
            ' Parameters are again bound by position, matching the column list of the INSERT.
            cmd = New OleDb.OleDbCommand("INSERT INTO hrus (SUBBASIN, LANDUSE, SOIL, SLP) VALUES (?, ?, ?, ?);", cnSwatInput)
            cmd.Parameters.AddWithValue("@SUBBASIN", row.Item("SUBBASIN"))
            cmd.Parameters.AddWithValue("@LANDUSE", row.Item("LANDUSE"))
            cmd.Parameters.AddWithValue("@SOIL", row.Item("SOIL"))
            cmd.Parameters.AddWithValue("@SLP", row.Item("SLP"))
            cmd.ExecuteNonQuery()
            ' In user-defined mode hru_temp already holds these values, because they were read
            ' from it, so only the dominant modes write them back.
            If Not optUser.Checked Then
                cmd = New OleDb.OleDbCommand("UPDATE hru_temp SET LANDUSE = ?, SOIL = ?, SLP = ? WHERE SUBBASIN = ?;", cnSwatInput)
                cmd.Parameters.AddWithValue("@LANDUSE", row.Item("LANDUSE"))
                cmd.Parameters.AddWithValue("@SOIL", row.Item("SOIL"))
                cmd.Parameters.AddWithValue("@SLP", row.Item("SLP"))
                cmd.Parameters.AddWithValue("@SUBBASIN", row.Item("SUBBASIN"))
                cmd.ExecuteNonQuery()
            End If
            ' Column widths of 10, 20, 30 and 12 characters match the header line, with each value
            ' left-aligned.
            sw.WriteLine(String.Format("{0,-10}{1,-20}{2,-30}{3,-12}", row.Item("SUBBASIN"), row.Item("LANDUSE"), row.Item("SOIL"), row.Item("SLP")))
        Next
        sw.Close()

        MsgBox("Subareas defined.", MsgBoxStyle.Information, "ArcAPEX")
        Me.Close()
    End Sub
End Class
