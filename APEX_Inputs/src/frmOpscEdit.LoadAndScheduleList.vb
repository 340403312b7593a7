Imports System.Data.OleDb
Partial Public Class frmOpscEdit
    Inherits System.Windows.Forms.Form

    Private Sub frmOpscEdit_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Neither connection is opened here. OleDbDataAdapter.Fill opens a closed connection and
        ' closes it again after each read.
        cnApexParam = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & m_wsnApexGDB)
        cnApexProj = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & m_wsnOutGDB)

        'populate lstOps with options in tblOPSCCOM
        'set up for access to the tblOPSCCOM
        cmdOpsccom = New OleDbCommand("Select * FROM tblOPSCCOM ORDER BY OPS_ID;", cnApexParam)
        adpOpsccom = New OleDbDataAdapter
        adpOpsccom.SelectCommand = cmdOpsccom
        tbOpsccom = New DataTable("OPSCCOM")
        adpOpsccom.Fill(tbOpsccom)
        ' The command builder generates the insert, update and delete commands from this SELECT.
        ' Brackets quote column names such as DESC, which is an SQL keyword and would otherwise
        ' break the generated statements.
        cbOpsccom = New OleDbCommandBuilder(adpOpsccom)
        cbOpsccom.QuotePrefix = "["
        cbOpsccom.QuoteSuffix = "]"
        ' IndexOf returns -1 for a missing column, and the loop below then fails on Item(-1).
        indOPS_ID = tbOpsccom.Columns.IndexOf("OPS_ID")
        indNAME = tbOpsccom.Columns.IndexOf("NAME")
        indDESC = tbOpsccom.Columns.IndexOf("DESC")


        Dim iCnt As Integer
        For iCnt = 0 To tbOpsccom.Rows.Count - 1
            lstOPS_ID.Items.Add(tbOpsccom.Rows(iCnt).Item(indOPS_ID) & ":" & _
              tbOpsccom.Rows(iCnt).Item(indDESC))
        Next iCnt

        '----------------------------------------------------------------------------------
        'set up for access to the tblAPEXOPSC
        cmdApexOpsc = New OleDbCommand("Select * FROM tblAPEXOPSC ORDER BY OPS_ID, JX1, JX2, JX3;", cnApexParam)
        adpApexOpsc = New OleDbDataAdapter
        adpApexOpsc.SelectCommand = cmdApexOpsc
        tbApexOpsc = New DataTable("Opsc")
        adpApexOpsc.Fill(tbApexOpsc)
        cbApexOpsc = New OleDbCommandBuilder(adpApexOpsc)

        '-----------------------------------------------------------------------------------
        'set up for access to the tblLuHydGrpLookup in APEXParm
        cmdApexGDB = New OleDbCommand("Select * FROM tblLuHydGrpLookup ORDER BY LandUseID;", cnApexParam)
        adpApexGDB = New OleDbDataAdapter
        adpApexGDB.SelectCommand = cmdApexGDB
        tbLuHydGrp = New DataTable
        adpApexGDB.Fill(tbLuHydGrp)

        'populate array of landuses from Landuse Hydrologic Group table
        strLunsArray = New System.Collections.ArrayList
        Dim iCount As Integer
        Dim strLanduseID, strLanduse, strCover, strCondition, strVal As String
        For iCount = 0 To tbLuHydGrp.Rows.Count - 1
            ' Assigning a DBNull field to a String throws, so LandUseID, LandUse, Cover and
            ' Condition must all be non-null for the form to load.
            strLanduseID = tbLuHydGrp.Rows(iCount).Item("LandUseID")
            strLanduse = tbLuHydGrp.Rows(iCount).Item("LandUse")
            strCover = tbLuHydGrp.Rows(iCount).Item("Cover")
            strCondition = tbLuHydGrp.Rows(iCount).Item("Condition")

            strVal = strLanduseID & ": " & strLanduse
            ' "NA" marks an absent cover or condition, which is left out. For example ID 3,
            ' LandUse "Pasture", Cover "NA", Condition "Good" gives "3: Pasture, Good".
            If strCover <> "NA" Then strVal = strVal & ", " & strCover
            If strCondition <> "NA" Then strVal = strVal & ", " & strCondition
            strLunsArray.Add(strVal)

            'loop through landuse table and find landuses with LANDUSEID matching lun
            'on input parameter form and display information in label below lun drop down
            strVal = strLanduse
            If strCover <> "NA" Then strVal = strVal & ", " & strCover
            If strCondition <> "NA" Then strVal = strVal & ", " & strCondition
            ' This is a string comparison, so txtLUN must hold the ID exactly as stored; "03" does
            ' not match "3".
            If strLanduseID = txtLUN.Text Then lblLUN.Text = "(" & strVal & ")"
        Next iCount


        '----------------------------------------------------------------------------------
        'set up for access to the tblOPSC_Def in APEXparm.mdb and get definitions for each parameters
        'hashtables are created for the maximum, minimum, description and default values, and
        'keyed into using the parameter.
        Dim iCt As Integer
        ' The shared adpApexGDB is replaced for each lookup table, so only the last table read
        ' stays attached to it. tbOpsccom and tbApexOpsc keep their own adapters and command
        ' builders.
        cmdApexGDB = New OleDbCommand("Select * FROM tblOPSC_Def;", cnApexParam)
        adpApexGDB = New OleDbDataAdapter
        adpApexGDB.SelectCommand = cmdApexGDB
        tbOpscDef = New DataTable
        adpApexGDB.Fill(tbOpscDef)

        'populate hashtables for min, max, description, def from tbOpscDef table
        For iCt = 0 To tbOpscDef.Rows.Count - 1
            'key max hashtable on parameter
            htMax.Add(tbOpscDef.Rows(iCt).Item("Parameter"), tbOpscDef.Rows(iCt).Item("MAX"))
            'key min hashtable on parameter
            htMin.Add(tbOpscDef.Rows(iCt).Item("Parameter"), tbOpscDef.Rows(iCt).Item("MIN"))
            'key description hashtable on parameter
            htDescription.Add(tbOpscDef.Rows(iCt).Item("Parameter"), tbOpscDef.Rows(iCt).Item("Description"))
            'key def hashtable on parameter
            htDef.Add(tbOpscDef.Rows(iCt).Item("Parameter"), tbOpscDef.Rows(iCt).Item("Def"))
        Next iCt

        '------------------------------------------------------------------------------------
        'set up for access to the tblCropCom in APEXparm.mdb
        cmdApexGDB = New OleDbCommand("Select CNUM, CPNM, CROPNAME FROM tblCROPCOM ORDER BY CROPNAME;", cnApexParam)
        adpApexGDB = New OleDbDataAdapter
        adpApexGDB.SelectCommand = cmdApexGDB
        tbCropCom = New DataTable
        adpApexGDB.Fill(tbCropCom)

        htCrops = New Hashtable

        'populate array of Crops from the tblCROPCOM table
        strCropArray = New System.Collections.ArrayList
        Dim iCount2 As Integer
        Dim strCPnm, strCropName As String
        For iCount2 = 0 To tbCropCom.Rows.Count - 1
            strCPnm = tbCropCom.Rows(iCount2).Item("CNUM")
            ' When CROPNAME is null, the name falls back to CPNM. The list is ordered by CROPNAME,
            ' not by crop number.
            If tbCropCom.Rows(iCount2).Item("CROPNAME") IsNot System.DBNull.Value Then
                strCropName = tbCropCom.Rows(iCount2).Item("CROPNAME")
            Else
                strCropName = tbCropCom.Rows(iCount2).Item("CPNM")
            End If
            strCropArray.Add(strCPnm & ": " & strCropName)
            ' Keys are Integers, so lookups must use CInt values; a String key will not match. A
            ' repeated CNUM throws here.
            htCrops.Add(CInt(strCPnm), strCropName)
        Next iCount2

        '------------------------------------------------------------------------------------
        'set up for access to the tblFertCom in APEXparm.mdb
        cmdApexGDB = New OleDbCommand("Select FTID, FTNM FROM tblFERTCOM ORDER BY FTID;", cnApexParam)
        adpApexGDB = New OleDbDataAdapter
        adpApexGDB.SelectCommand = cmdApexGDB
        tbFertCom = New DataTable
        adpApexGDB.Fill(tbFertCom)

        'populate array of fertilizers from the tblFERTCOM table
        strFertArray = New System.Collections.ArrayList
        Dim iCount4 As Integer
        Dim strFTID, strFTNM As String
        For iCount4 = 0 To tbFertCom.Rows.Count - 1
            strFTID = tbFertCom.Rows(iCount4).Item("FTID")
            strFTNM = tbFertCom.Rows(iCount4).Item("FTNM")

            strFertArray.Add(strFTID & ": " & strFTNM)
        Next iCount4

        '------------------------------------------------------------------------------------
        'set up for access to the tblPestCom in APEXparm.mdb
        cmdApexGDB = New OleDbCommand("Select PESTID, PSTN FROM tblPESTCOM ORDER BY PESTID;", cnApexParam)
        adpApexGDB = New OleDbDataAdapter
        adpApexGDB.SelectCommand = cmdApexGDB
        tbPestCom = New DataTable
        adpApexGDB.Fill(tbPestCom)

        'populate array of Pesticides from the tblPESTCOM table
        strPestArray = New System.Collections.ArrayList
        Dim iCount5 As Integer
        Dim strPestID, strPSTN As String
        For iCount5 = 0 To tbPestCom.Rows.Count - 1
            strPestID = tbPestCom.Rows(iCount5).Item("PESTID")
            strPSTN = tbPestCom.Rows(iCount5).Item("PSTN")

            strPestArray.Add(strPestID & ": " & strPSTN)
        Next iCount5

        '------------------------------------------------------------------------------------
        'set up for access to the tblTillcom in APEXparm.mdb
        cmdApexGDB = New OleDbCommand("Select * FROM tblTILLCOM ORDER BY TNUM;", cnApexParam)
        adpApexGDB = New OleDbDataAdapter
        adpApexGDB.SelectCommand = cmdApexGDB
        tbTillCom = New DataTable
        adpApexGDB.Fill(tbTillCom)

        'populate array of Irrigation from the tblTILLCOM table
        strIrrArray = New System.Collections.ArrayList
        Dim iCount8 As Integer
        Dim strTNUM, strEQP As String
        For iCount8 = 0 To tbTillCom.Rows.Count - 1
            ' Only rows with IHC 8 go into this list, and only rows with IHC 4 go into the tractor
            ' list below. Both lists keep the TNUM order of the query.
            If tbTillCom.Rows(iCount8).Item("IHC") = 8 Then
                strTNUM = tbTillCom.Rows(iCount8).Item("TNUM")
                ' An empty EQP falls back to the TIL name.
                If tbTillCom.Rows(iCount8).Item("EQP").ToString() <> "" Then
                    strEQP = tbTillCom.Rows(iCount8).Item("EQP")
                Else
                    strEQP = tbTillCom.Rows(iCount8).Item("TIL")
                End If
                strIrrArray.Add(strTNUM & ": " & strEQP)
            End If
        Next iCount8

        'populate array of Tractors from the tblTILLCOM table
        strTractorArray = New System.Collections.ArrayList
        Dim iCount9 As Integer
        For iCount9 = 0 To tbTillCom.Rows.Count - 1
            If tbTillCom.Rows(iCount9).Item("IHC") = 4 Then
                strTNUM = tbTillCom.Rows(iCount9).Item("TNUM")
                If tbTillCom.Rows(iCount9).Item("EQP").ToString() <> "" Then
                    strEQP = tbTillCom.Rows(iCount9).Item("EQP")
                Else
                    strEQP = tbTillCom.Rows(iCount9).Item("TIL")
                End If
                strTractorArray.Add(strTNUM & ": " & strEQP)
            End If
        Next iCount9

        '------------------------------------------------------------------------------------
        'set up for access to the tblOpCodeLookup in APEXparm.mdb
        cmdApexGDB = New OleDbCommand("Select * FROM tblOpCodeLookup;", cnApexParam)
        adpApexGDB = New OleDbDataAdapter
        adpApexGDB.SelectCommand = cmdApexGDB
        tbOpCode = New DataTable
        adpApexGDB.Fill(tbOpCode)


        ' This is set only after every table, hashtable and list has been filled.
        frmLoaded = True
    End Sub

    Private Sub lstOPS_ID_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstOPS_ID.SelectedValueChanged
        Dim inOPS_ID, x As Integer
        ' The ID is the text before the first colon of an "OPS_ID:DESC" item built in Load, e.g.
        ' "12:Corn" gives 12. This assumes an item is selected and contains a colon; otherwise
        ' Left gets a negative length.
        inOPS_ID = Strings.Left(lstOPS_ID.SelectedItem, InStr(lstOPS_ID.SelectedItem, ":") - 1)
        'remove existing ops
        Do While dgOps.Rows.Count > 1
            dgOps.Rows.Clear()
        Loop
        'filter on OPSID
        vueCurrOps = New DataView
        vueCurrOps.Table = tbApexOpsc
        ' inOPS_ID is an Integer, so the filter needs no quoting. The whole of tblAPEXOPSC was
        ' loaded once in Load and is filtered in memory, so changing the selection does not query
        ' the database again.
        vueCurrOps.RowFilter = "OPS_ID = " & inOPS_ID
        vueCurrOps.Sort = "JX1 ASC, JX2 ASC, JX3 ASC"
        For x = 0 To vueCurrOps.Count - 1
            ' The argument order must match the grid's column order: JX1, DESCR, JX2, JX3, OPID.
            dgOps.Rows.Add(vueCurrOps.Item(x).Item("JX1"), vueCurrOps.Item(x).Item("DESCR"), _
            vueCurrOps.Item(x).Item("JX2"), vueCurrOps.Item(x).Item("JX3"), vueCurrOps.Item(x).Item("OPID"))
        Next x


    End Sub

End Class
