' Validates soil codes typed into the soils grid on frmLuSoils, opens a land-use chooser form, and
' fills this form's land-use grid from a raster layer's joined attribute table. CheckSoilCodes
' collects the distinct codes from the grid, then looks each one up through the shared cnSwatInput
' connection. The database and query depend on the soil option chosen, and the check stops at the
' first code that is not found. cmdOK5_Click finds the map layer named by frmLuSoils.lblLUGrid and
' reads its display table into pJoinCVAT. It matches column aliases built from the chosen field
' name and from sTableLUJoinName, so the join must already exist before it runs.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports ESRI.ArcGIS.Geodatabase
Imports System.Data.OleDb
Imports ESRI.ArcGIS.Geometry
Imports Scripting
Imports System.IO
Imports ESRI.ArcGIS.Carto
Imports ESRI.ArcGIS.esriSystem
Imports ESRI.ArcGIS.DataSourcesGDB
Imports ESRI.ArcGIS.Geoprocessor
Imports ESRI.ArcGIS.esriSystem.IVariantArray
Imports ESRI.ArcGIS.Geoprocessing
Imports ESRI.ArcGIS.DataManagementTools
Imports ESRI.ArcGIS.DataSourcesRaster
Imports System.Collections.Generic
Imports ESRI.ArcGIS.ArcMapUI

Partial Friend Class frmLULS
    Inherits System.Windows.Forms.Form

    Private Function CheckSoilCodes(ByVal sSoilOption As String, ByVal numRows As Integer) As Boolean
        Dim sLayer As String
        Dim sExpression As String
        Dim daSoils As OleDbDataAdapter
        Dim soilsTable As OleDbCommand

        Dim nameSeqDictionary As Scripting.Dictionary
        Dim soilSeq As Integer
        Dim soilKey As Object
        Dim seqLen As Integer
        Dim itm As Integer
        Dim sSoil As String
        Dim sTableType As String
        Dim sMUID As String
        Dim stState As String
        Dim sTableName As String
        Dim dsSoils As DataTable
        Dim pStatusBar As IStatusBar
        Dim errorNumb As Integer = 0
        nameSeqDictionary = New Scripting.Dictionary
        ' Binary comparison makes keys case-sensitive, so codes differing only in case are each
        ' queried, while exact repeats across grid rows are queried only once.
        nameSeqDictionary.CompareMode = Scripting.CompareMethod.BinaryCompare
        Try
            soilsTable = New OleDbCommand("Select * FROM SOIL;", cnSwatInput)

            'Set message to notify user that process has started
            pStatusBar = m_pApp.StatusBar
            ' The status bar is reset at the end of the Try block, which is reached only when
            ' every key passes.
            pStatusBar.Message(0) = "Checking soil codes in database ..."

            ' An option matching none of these cases skips all checks, and the function returns
            ' True.
            Select Case sSoilOption

                Case Is = "stmuid"
                    ' Reads rows 1 through numRows of the soils grid, leaving row 0 out; column 2
                    ' holds the soil code.
                    For itm = 1 To numRows
                        ' The first two characters pass through StateDictionary, and its result
                        ' replaces them, e.g. cell "ab1234" with a result of "CD" gives key
                        ' "CD1234".
                        stState = StateDictionary("", VB.Left(frmLuSoils.FlexGridSoils.get_TextMatrix(itm, 2), 2))
                        sSoil = stState & Mid(frmLuSoils.FlexGridSoils.get_TextMatrix(itm, 2), 3)
                        If nameSeqDictionary.Exists(sSoil) = False Then
                            nameSeqDictionary.Add(sSoil, 0)
                        End If
                    Next itm
                    ' Each branch reopens the shared cnSwatInput on its own database, replacing
                    ' whatever connection the field held before.
                    sLayer = strAppPath & "\Databases\SWAT_US_Soils.mdb"
                    cnSwatInput = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & sLayer)
                    cnSwatInput.Open()
                    For Each soilKey In nameSeqDictionary.Keys
                        ' The key's first two characters pick the per-state table, e.g. key
                        ' "CD1234" is looked up in table "CDMUIDs".
                        stState = VB.Left(soilKey, 2)
                        sTableName = stState & "MUIDs"
                        ' A key that still starts with digits has no state table to query, so it
                        ' is reported as missing without running a query.
                        If IsNumeric(stState) Then
                            MsgBox("The soil '" & soilKey & "' does not exist in the US Soils database. Correct problem and try again.", MsgBoxStyle.Information, "ArcAPEX")
                            cnSwatInput.Close()
                            Return (False)
                        End If
                        ' Only the row with sequence 1 is matched, so a map unit counts as present
                        ' if its first component exists.
                        sExpression = "MUID = ?" & " AND SEQN = 1"
                        ' The table name is concatenated into the SQL text because identifiers
                        ' cannot be passed as parameters; only the values use placeholders.
                        soilsTable = New OleDbCommand("SELECT MUID FROM " & sTableName & " WHERE " & sExpression & ";", cnSwatInput)
                        ' OleDb binds "?" placeholders by position, not by name, so parameters
                        ' must be added in the same order the placeholders appear.
                        soilsTable.Parameters.AddWithValue("MUID", CStr(soilKey))
                        daSoils = New OleDbDataAdapter()
                        daSoils.SelectCommand = soilsTable
                        dsSoils = New DataTable
                        daSoils.Fill(dsSoils)
                        ' An empty result means the code is absent; the connection is closed
                        ' before returning False.
                        If dsSoils.Rows.Count < 1 Then
                            MsgBox("The soil '" & soilKey & "' does not exist in the US Soils database. Correct problem and try again.", MsgBoxStyle.Information, "ArcAPEX")
                            cnSwatInput.Close()
                            Return (False)
                        End If
                    Next

                Case Is = "s5id"
                    For itm = 1 To numRows
                        ' In this option the grid code is used exactly as typed, and its own first
                        ' two characters name the state table.
                        stState = VB.Left(frmLuSoils.FlexGridSoils.get_TextMatrix(itm, 2), 2)
                        sSoil = frmLuSoils.FlexGridSoils.get_TextMatrix(itm, 2)
                        If nameSeqDictionary.Exists(sSoil) = False Then
                            nameSeqDictionary.Add(sSoil, 0)
                        End If
                    Next itm
                    sLayer = strAppPath & "\Databases\SWAT_US_Soils.mdb"
                    cnSwatInput = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & sLayer)
                    cnSwatInput.Open()
                    For Each soilKey In nameSeqDictionary.Keys
                        stState = VB.Left(soilKey, 2)
                        sTableName = stState & "MUIDs"
                        If IsNumeric(stState) Then
                            MsgBox("The soil '" & soilKey & "' does not exist in the US Soils database. Correct problem and try again.", MsgBoxStyle.Information, "ArcAPEX")
                            cnSwatInput.Close()
                            Return (False)
                        End If
                        ' Here the match is on S5ID rather than MUID, and no sequence number is
                        ' involved.
                        sExpression = "S5ID = ?"
                        soilsTable = New OleDbCommand("SELECT MUID FROM " & sTableName & " WHERE " & sExpression & ";", cnSwatInput)
                        soilsTable.Parameters.AddWithValue("S5ID", CStr(soilKey))
                        daSoils = New OleDbDataAdapter()
                        daSoils.SelectCommand = soilsTable
                        dsSoils = New DataTable
                        daSoils.Fill(dsSoils)
                        If dsSoils.Rows.Count < 1 Then
                            MsgBox("The soil '" & soilKey & "' does not exist in the US Soils database. Correct problem and try again.", MsgBoxStyle.Information, "ArcAPEX")
                            cnSwatInput.Close()
                            Return (False)
                        End If
                    Next

                Case Is = "stmuid+seqn"
                    For itm = 1 To numRows
                        stState = StateDictionary("", VB.Left(frmLuSoils.FlexGridSoils.get_TextMatrix(itm, 2), 2))
                        ' The key joins the converted map unit code and the sequence from column 3
                        ' with a dash, e.g. "CD1234" and "2" give "CD1234-2".
                        sSoil = stState & Mid(frmLuSoils.FlexGridSoils.get_TextMatrix(itm, 2), 3) & "-" & frmLuSoils.FlexGridSoils.get_TextMatrix(itm, 3)
                        If nameSeqDictionary.Exists(sSoil) = False Then
                            nameSeqDictionary.Add(sSoil, 0)
                        End If
                    Next itm
                    sLayer = strAppPath & "\Databases\SWAT_US_Soils.mdb"
                    cnSwatInput = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & sLayer)
                    cnSwatInput.Open()
                    For Each soilKey In nameSeqDictionary.Keys
                        seqLen = Len(soilKey)
                        ' Splits at the first dash from the left: for "CD1234-2" (length 8) the
                        ' dash is at 7, so sMUID is "CD1234" and the right 1 character "2" becomes
                        ' soilSeq 2.
                        For itm = 1 To seqLen
                            If Mid(soilKey, itm, 1) = "-" Then
                                sMUID = VB.Left(soilKey, itm - 1)
                                sTableType = VB.Right(soilKey, seqLen - itm)
                                ' Val returns 0 for text that does not start with a number, so a
                                ' non-numeric sequence is queried as SEQN 0.
                                soilSeq = CInt(Val(sTableType))
                                Exit For
                            End If
                        Next itm
                        stState = VB.Left(soilKey, 2)
                        sTableName = stState & "MUIDs"
                        If IsNumeric(stState) Then
                            MsgBox("The soil '" & soilKey & "' does not exist in the US Soils database. Correct problem and try again.", MsgBoxStyle.Information, "ArcAPEX")
                            cnSwatInput.Close()
                            Return (False)
                        End If
                        ' MUID and SEQN must both match for the key to count as found.
                        sExpression = "MUID = ?" & " AND SEQN = ?"
                        soilsTable = New OleDbCommand("SELECT MUID, SEQN FROM " & sTableName & " WHERE " & sExpression & ";", cnSwatInput)
                        soilsTable.Parameters.AddWithValue("MUID", sMUID)
                        soilsTable.Parameters.AddWithValue("SEQN", soilSeq)
                        daSoils = New OleDbDataAdapter()
                        daSoils.SelectCommand = soilsTable
                        dsSoils = New DataTable
                        daSoils.Fill(dsSoils)
                        If dsSoils.Rows.Count < 1 Then
                            MsgBox("The soil '" & soilKey & "' does not exist in the US Soils database. Correct problem and try again.", MsgBoxStyle.Information, "ArcAPEX")
                            cnSwatInput.Close()
                            Return (False)
                        End If
                    Next

                Case Is = "stmuid+name"
                    For itm = 1 To numRows
                        stState = StateDictionary("", VB.Left(frmLuSoils.FlexGridSoils.get_TextMatrix(itm, 2), 2))
                        ' Column 3 holds a soil name here, joined to the converted map unit code
                        ' with a dash.
                        sSoil = stState & Mid(frmLuSoils.FlexGridSoils.get_TextMatrix(itm, 2), 3) & "-" & frmLuSoils.FlexGridSoils.get_TextMatrix(itm, 3)
                        If nameSeqDictionary.Exists(sSoil) = False Then
                            nameSeqDictionary.Add(sSoil, 0)
                        End If
                    Next itm
                    sLayer = strAppPath & "\Databases\SWAT_US_Soils.mdb"
                    cnSwatInput = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & sLayer)
                    cnSwatInput.Open()
                    For Each soilKey In nameSeqDictionary.Keys
                        seqLen = Len(soilKey)
                        ' Scans from the right, so the split is at the last dash: "CD1234-LOAM"
                        ' (length 11) has its dash at 7, giving sMUID "CD1234" and name "LOAM".
                        For itm = seqLen To 1 Step -1
                            If Mid(soilKey, itm, 1) = "-" Then
                                sMUID = VB.Left(soilKey, itm - 1)
                                sSoil = VB.Right(soilKey, seqLen - itm)
                                Exit For
                            End If
                        Next itm
                        stState = VB.Left(soilKey, 2)
                        sTableName = stState & "MUIDs"
                        If IsNumeric(stState) Then
                            MsgBox("The soil '" & soilKey & "' does not exist in the US Soils database. Correct problem and try again.", MsgBoxStyle.Information, "ArcAPEX")
                            cnSwatInput.Close()
                            Return (False)
                        End If
                        ' Matches the name against SNAM within the map unit's rows.
                        sExpression = "MUID = ?" & " AND SNAM = ?"
                        soilsTable = New OleDbCommand("SELECT MUID, SEQN FROM " & sTableName & " WHERE " & sExpression & ";", cnSwatInput)
                        soilsTable.Parameters.AddWithValue("MUID", sMUID)
                        soilsTable.Parameters.AddWithValue("SNAM", sSoil)
                        daSoils = New OleDbDataAdapter()
                        daSoils.SelectCommand = soilsTable
                        dsSoils = New DataTable
                        daSoils.Fill(dsSoils)
                        If dsSoils.Rows.Count < 1 Then
                            MsgBox("The soil '" & soilKey & "' does not exist in the US Soils database. Correct problem and try again.", MsgBoxStyle.Information, "ArcAPEX")
                            cnSwatInput.Close()
                            Return (False)
                        End If
                    Next

                Case Is = "name"
                    ' Names are checked against the usersoil table of the project database in
                    ' m_wsnApexGDB, not the US soils database.
                    cnSwatInput = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & m_wsnApexGDB)
                    cnSwatInput.Open()
                    ' Names from column 2 are collected as typed, with no state conversion.
                    For itm = 1 To numRows
                        sSoil = frmLuSoils.FlexGridSoils.get_TextMatrix(itm, 2)
                        If nameSeqDictionary.Exists(sSoil) = False Then
                            nameSeqDictionary.Add(sSoil, 0)
                        End If
                    Next itm
                    For Each soilKey In nameSeqDictionary.Keys
                        sSoil = soilKey
                        sExpression = "SNAM = ?"
                        soilsTable = New OleDbCommand("SELECT SNAM FROM usersoil WHERE " & sExpression & ";", cnSwatInput)
                        soilsTable.Parameters.AddWithValue("SNAM", CStr(soilKey))
                        daSoils = New OleDbDataAdapter()
                        daSoils.SelectCommand = soilsTable
                        dsSoils = New DataTable
                        daSoils.Fill(dsSoils)
                        If dsSoils.Rows.Count < 1 Then
                            MsgBox("The soil '" & soilKey & "' does not exist in the usersoils database. Correct problem and try again.", MsgBoxStyle.Information, "ArcAPEX")
                            cnSwatInput.Close()
                            Return (False)
                        End If
                    Next
            End Select

            pStatusBar.Message(0) = ""

        Catch ex As Exception
            ' sSoil holds whichever value was last assigned, which is a grid code or a split-off
            ' name depending on the option.
            MsgBox("Error: " & ex.Message & " : " & sSoil)
            cnSwatInput.Close()
            Return (False)
        End Try
        ' Reached only after every key was found, or when the option matched no case.
        cnSwatInput.Close()
        Return (True)
    End Function

    Private Sub cmdLookUpLU_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdLookUpLU.Click
        On Error GoTo errorHandler

        ' Closes file number 2, which the existing comment identifies as the land use file, before
        ' a new lookup begins.
        FileClose(2)  'land use file

        ' Clears the reclassification flag so that later steps start from the looked-up state.
        bReclassLU = False

        Dim frmLUCode1 As New frmChoose2
        ' Show is modeless, so the handler returns at once while the chooser form stays open.
        frmLUCode1.Show()
        Exit Sub
errorHandler:
        MsgBox(Err.Description)
    End Sub

    Public Sub cmdOK5_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdOK5.Click
        Dim pRasterCVATDisplay As IDisplayTable
        Dim aj, itmVAT As Integer
        Dim pLayer As IRasterLayer
        Dim pMxDoc As IMxDocument
        Dim i, j, pB, pI, pF, pRecordCount As Integer
        Dim pRow As IRow
        Dim sApex, sAreaField, sFinal, tempname, tmpName As String

        On Error GoTo errorHandler
        ' Choosing a field resets the grid to a single header row and re-enables the lookup and
        ' reclassify buttons.
        bReclassLU = False
        FlexGridLU.Clear()
        FlexGridLU.Rows = 1
        Me.cmdLookUpLU.Enabled = True
        Me.cmdReclassify.Enabled = True
        pCSelection = cmbGFields.Text
        ' An empty field name leaves the grid cleared, with no header, and stops here.
        If pCSelection <> "" Then
            With FlexGridLU
                .set_TextMatrix(0, 0, pCSelection)
                .set_TextMatrix(0, 1, "Area(%)")
                .set_TextMatrix(0, 2, "LandUseApex")
                .Row = 0
                .Col = 0
                ' Selecting row 0 from column 0 to 2 lets the bold font and alignment apply to the
                ' whole header in one step.
                .RowSel = 0
                .ColSel = 2
                .CellFontBold = True
                .CellAlignment = 4
                ' Collapses the selection back to the single top-left cell after the header is
                ' formatted.
                .RowSel = 0
                .ColSel = 0
                .set_ColWidth(2, 1600)
            End With
        Else
            Exit Sub
        End If
        'Select join layer, then join layer name
        '********************************************
        pMxDoc = CType(m_pApp.Document, IMxDocument)
        itmVAT = pMxDoc.FocusMap.LayerCount
        tempname = frmLuSoils.lblLUGrid.Text
        pB = Len(tempname)
        ' Keeps the text after the last backslash as the layer name, e.g. "dir\lugrid" gives
        ' "lugrid".
        For j = pB To 1 Step -1
            If Mid(tempname, j, 1) = "\" Then
                tmpName = VB.Right(tempname, pB - j)
                Exit For
            End If
        Next j
        ' The loop does not stop early, so the last layer with that name is used; if none matches,
        ' pRasterCVATDisplay stays Nothing and the next line raises an error caught by the
        ' handler.
        For i = 0 To itmVAT - 1
            If pMxDoc.FocusMap.Layer(i).Name = tmpName Then
                pLayer = pMxDoc.FocusMap.Layer(i)
                pRasterCVATDisplay = pLayer
            End If
        Next i
        'Select the Grid CVAT and get relevant fields
        pJoinCVAT = pRasterCVATDisplay.DisplayTable
        pF = pJoinCVAT.Fields.FieldCount
        pRecordCount = pJoinCVAT.RowCount(Nothing)
        ' Drops the last four characters of the join table name, e.g. "lujoin.dbf" becomes
        ' "lujoin.Areaper", to match the joined area column's alias.
        sAreaField = VB.Left(sTableLUJoinName, Len(sTableLUJoinName) - 4) & ".Areaper"
        ' Builds the alias of the chosen field in the raster's own table, e.g. layer "LUGrid" and
        ' field "VALUE" give "lugrid.vat:VALUE"; the layer part is lowercased.
        sApex = LCase(tmpName) & ".vat" & ":" & pCSelection
        ' Rows are fetched by passing the values 0 through the row count minus 1 to GetRow.
        For aj = 0 To pRecordCount - 1
            pRow = pJoinCVAT.GetRow(aj)
            sFinal = ""
            For pI = 0 To pF - 1
                ' Values are appended in the order their fields occur in the table, so
                ' code-then-area column order holds only when the chosen field precedes the area
                ' field.
                Select Case pRow.Fields.Field(pI).AliasName

                    Case Is = sApex
                        ' The first value found starts the line without a leading tab.
                        If sFinal = "" Then
                            sFinal = pRow.Value(pI)
                        Else
                            sFinal = sFinal & vbTab & pRow.Value(pI)
                        End If

                    Case Is = sAreaField
                        If sFinal = "" Then
                            sFinal = pRow.Value(pI)
                        Else
                            ' The area is shown with two decimals only when it is not the first
                            ' value; as the first value it is written unformatted.
                            sFinal = sFinal & vbTab & Format(pRow.Value(pI), "0.00")
                        End If
                End Select
            Next pI
            ' Tabs split the line into grid cells; only two values are built, so the LandUseApex
            ' column is left empty by this loop.
            Me.FlexGridLU.AddItem(sFinal)
        Next aj

        Exit Sub
errorHandler:
        ' Any failure, including a missing layer or join column, only shows the error text, and
        ' the grid keeps whatever rows were already added.
        MsgBox(Err.Description)
    End Sub

End Class
