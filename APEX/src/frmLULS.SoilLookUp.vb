' Fills the soil-code columns of the land-soil grid on frmLuSoils by reading a lookup table the
' user picks: a dBASE table, a comma-separated text file or a personal geodatabase table. Each
' data row of the grid is matched on its class value in column 0, and the matching code is written
' into grid column 2 and, for two-part codes, column 3. Each code is checked for length or range,
' and the first bad one stops the whole lookup. After the soil codes are checked with
' CheckSoilCodes, classes that share a code are merged by reclassifying the land-soil raster. The
' merged grid is saved, added to the map and joined to an area table. The frmLuSoils handlers are
' then called again and the lookup repeats with the same table until no duplicate codes remain.
Option Strict Off
Option Explicit On

Imports ESRI.ArcGIS.Catalog
Imports ESRI.ArcGIS.CatalogUI
Imports ESRI.ArcGIS.Geodatabase
Imports ESRI.ArcGIS.DataSourcesRaster
Imports ESRI.ArcGIS.Carto
Imports ESRI.ArcGIS.GeoAnalyst
Imports ESRI.ArcGIS.DataSourcesGDB
Imports ESRI.ArcGIS.ArcMapUI
Imports ESRI.ArcGIS.DataSourcesFile

Partial Friend Class frmLULS
    Inherits System.Windows.Forms.Form

    'The cmdLookUpLS_Click event procedure gets the ARCVIEW input table with
    'fields LANDSOIL, STMUID.....for assigning soil names for LuSoils
    'OR
    ' imports (reads) the appropriate text file for assigning soil names for Lusoils
    ' Compares each entry with assigned soil name in the FlexGridSoils

    Private Sub cmdLookUpLS_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdLookUpLS.Click
        ' Any runtime error jumps to ErrHand, which closes the last opened text reader and shows
        ' the error text. This handler is briefly replaced by On Error Resume Next around the
        ' VALUE field lookup in the geodatabase branch.
        On Error GoTo ErrHand

        ' pStTable is not declared in this method. It gets a new StandaloneTable on each click,
        ' and its Table is set in the dBASE and text branches.
        pStTable = New StandaloneTable
        Dim f As Integer
        Dim i As Integer
        Dim h As Integer
        ' d drives the outer Do loop. It starts True and is set again after each duplicate scan:
        ' True when some code appears on more than one grid row (the classes are then merged and
        ' the lookup repeats), False when every code is unique, which ends the loop.
        Dim d As Boolean
        Dim iRows As Integer
        Dim numfields As Integer
        Dim s1name As String
        Dim sBaseTable As String
        Dim sObjectFilter As String
        Dim sExt As String
        Dim sFieldName As String
        ' Column positions found by field name in the personal geodatabase branch, or -1 when the
        ' table has no such field.
        Dim iStmuidCol As Integer, iNameCol As Integer, iS5IDCol As Integer
        Dim iSeqnCol As Integer, iValueCol As Integer
        Dim sSoilCode As String
        Dim sCode As String
        Dim iCount As Integer
        ' One remap pair: a grid class value (from) and the class value it is merged into (to).
        Dim iFromValue As Integer, iToValue As Integer
        Dim iLayer As Integer

        ' Closes Visual Basic file number 2 if it is open, so no earlier handle with that number
        ' stays open while this lookup runs.
        FileClose(2)

        'Set the property of GxDialog Class
        Dim pGXDialog As IGxDialog
        Dim pEnumGxObject As IEnumGxObject
        Dim pGxObject As IGxObject
        Dim pGxObjectFilterCollection As IGxObjectFilterCollection
        Dim pGXTableObjectFilter As IGxObjectFilter
        Dim pGDBTableObjectFilter As IGxObjectFilter
        Dim pGxFileFilter As IGxObjectFilter
        Dim b As Boolean
        Dim sw_cursor As ICursor
        Dim pRowsel As IRow
        Dim srOpen As System.IO.StreamReader

        'Objects for merging duplicate soil classes
        Dim pNumberRemap As INumberRemap
        Dim pSortedList As SortedList
        Dim pMxDoc As IMxDocument
        Dim pMap As IMap
        Dim pGeoDataset As IGeoDataset
        Dim pRasterLayer As IRasterLayer
        Dim pReclassOp As IReclassOp
        Dim pRasterDescriptor As IRasterDescriptor
        Dim pOutRaster As IRaster
        Dim pRasterWSFactory As IWorkspaceFactory
        Dim pRasterWorkspace As IRasterWorkspace
        Dim pOutBandCol As IRasterBandCollection
        Dim pRasterDataset As IRasterDataset
        Dim pRaster As IRaster
        Dim pBandCol As IRasterBandCollection
        Dim pBand As IRasterBand
        Dim pAttTable As ITable
        Dim pShpWSFactory As IWorkspaceFactory
        Dim pShpWorkspace As IWorkspace
        Dim pFeatureWorkspace As IFeatureWorkspace
        Dim pJoinTable As ITable

        ' The dialog offers three filters: text files, dBASE tables and personal geodatabase
        ' tables. The Category of the chosen object later selects which reading branch runs.
        pGXDialog = New GxDialog
        pGXTableObjectFilter = New GxFilterTables

        pGxFileFilter = New GxFilterTextFiles
        pGDBTableObjectFilter = New GxFilterPGDBTables
        pGxObjectFilterCollection = pGXDialog

        'Add a custom GxObjectFilter (only interested in Text Table and PGDBTable with * dbf extennsion) to the GxObjectFilterCollection
        pGxObjectFilterCollection.RemoveAllFilters()
        pGxObjectFilterCollection.AddFilter(pGxFileFilter, False)
        ' The True argument makes the dBASE table filter the one selected when the dialog opens.
        pGxObjectFilterCollection.AddFilter(pGXTableObjectFilter, True)
        pGxObjectFilterCollection.AddFilter(pGDBTableObjectFilter, False)

        pGXDialog.Title = "Select the table (*.dbf or *.txt)"

        pGXDialog.ButtonCaption = "Select"

        pGXDialog.AllowMultiSelect = False

        'Set the flag to true so that it remembers the previous location
        pGXDialog.RememberLocation = True

        ' DoModalOpen returns False when the user cancels. The method then ends before the wait
        ' cursor is set, so nothing has been changed.
        b = pGXDialog.DoModalOpen(0, pEnumGxObject)
        If Not b Then Exit Sub

        'Get the full name of the selected object
        sBaseTable = pGXDialog.FinalLocation.FullName
        pEnumGxObject.Reset()
        ' Multi-select is off, so only the first selected object is taken. pGxObject is never
        ' advanced afterwards, so every pass of the loop below reads this same table.
        pGxObject = pEnumGxObject.Next
        sObjectFilter = pGXDialog.ObjectFilter.Name

        'Set Cursor to wait mode
        Cursor.Current = Cursors.WaitCursor

        Dim count As Integer = 0

        Dim s2stmuid As String
        s2stmuid = ""
        d = True
        ' Each pass fills the grid from the table, checks the codes and looks for duplicates. A
        ' pass ends the loop when no code is shared. A pass that merges duplicates rebuilds the
        ' grid through the frmLuSoils handlers and loops back to refill it from the same table.
        Do While d
            If pGxObject Is Nothing Then
                Exit Do
                bFlag2 = False
            End If
            count = count + 1
            'get file or table extension
            sExt = pGxObject.Category
            Select Case sExt

                Case "dBASE Table"

                    ' For dBASE tables, field 0 is never read. Field 1 holds the class value
                    ' matched against grid column 0, field 2 holds the first code, and an optional
                    ' field 3 holds the second code.
                    pStTable.Table = pGxObject.InternalObjectName.Open

                    'Count the rows
                    iRows = frmLuSoils.FlexGridSoils.Rows - 1
                    numfields = pStTable.Table.Fields.FieldCount
                    ' Only tables with 3 or 4 fields are read. With 3 fields s2stmuid stays empty,
                    ' so the second Select below matches nothing. With any other count a message
                    ' is shown but the code goes on, and an empty s1name then falls to the
                    ' "Invalid table" case.
                    Select Case numfields
                        Case 3
                            s1name = pStTable.Table.Fields.Field(2).AliasName
                        Case 4
                            s1name = pStTable.Table.Fields.Field(2).AliasName
                            s2stmuid = pStTable.Table.Fields.Field(3).AliasName
                        Case Else
                            MsgBox("Invalid dimension of table", MsgBoxStyle.Critical, "ERROR")
                    End Select
                    ' The alias of field 2 must equal the header text of grid column 2, ignoring
                    ' case. If it does not, that branch leaves the grid unchanged.
                    Select Case UCase(s1name)
                        Case "STMUID"

                            ' dbf format
                            ' compare STMUID in table with LUSOILS LANDSOILS
                            ' if they are equal then get the stmuid value and put it into Lusoils grid.
                            ' Put it into table column_ 2's row where landsoil of row (r)of table is equal to landsoil's value j

                            If UCase(frmLuSoils.FlexGridSoils.get_TextMatrix(0, 2)) = "STMUID" Then
                                ' For each grid row the whole table is scanned with no early exit,
                                ' so when several table rows carry the same class value, the last
                                ' one wins.
                                For f = 1 To iRows
                                    ' i is an Integer, so the grid text is converted here. Text
                                    ' that is not numeric raises an error that goes to ErrHand.
                                    i = frmLuSoils.FlexGridSoils.get_TextMatrix(f, 0)

                                    For h = 0 To pStTable.Table.RowCount(Nothing) - 1


                                        If pStTable.Table.GetRow(h).Value(1) = i Then
                                            ' STMUID check: a value longer than five characters,
                                            ' or with a numeric value below 5, is rejected. The
                                            ' method stops at the first bad value, and grid rows
                                            ' written before it keep their new codes.
                                            If Len(pStTable.Table.GetRow(h).Value(2)) > 5 _
                                            Or Str(Val(pStTable.Table.GetRow(h).Value(2))) < 5 Then
                                                MsgBox("Wrong format!", MsgBoxStyle.Critical, "ERROR")
                                                Cursor.Current = Cursors.Default
                                                Exit Sub
                                            End If
                                            frmLuSoils.FlexGridSoils.set_TextMatrix(f, 2, pStTable.Table.GetRow(h).Value(2))

                                        End If
                                    Next h
                                Next f
                            Else
                                'invalid table
                            End If

                        Case "S5ID"
                            ' dbf format

                            If UCase(frmLuSoils.FlexGridSoils.get_TextMatrix(0, 2)) = "S5ID" Then
                                For f = 1 To iRows
                                    i = frmLuSoils.FlexGridSoils.get_TextMatrix(f, 0)

                                    For h = 0 To pStTable.Table.RowCount(Nothing) - 1

                                        If pStTable.Table.GetRow(h).Value(1) = i Then
                                            ' An S5ID must be exactly six characters long.
                                            If Len(pStTable.Table.GetRow(h).Value(2)) > 6 _
                                                Or Len(pStTable.Table.GetRow(h).Value(2)) < 6 Then
                                                MsgBox("Wrong format!", MsgBoxStyle.Critical, "ERROR")
                                                Cursor.Current = Cursors.Default
                                                Exit Sub
                                            End If

                                            frmLuSoils.FlexGridSoils.set_TextMatrix(f, 2, pStTable.Table.GetRow(h).Value(2))
                                        End If
                                    Next h
                                Next f
                            Else
                                'invalid table
                            End If

                        Case "NAME"
                            'dbf format

                            If UCase(frmLuSoils.FlexGridSoils.get_TextMatrix(0, 2)) = "NAME" Then
                                For f = 1 To iRows
                                    i = frmLuSoils.FlexGridSoils.get_TextMatrix(f, 0)

                                    For h = 0 To pStTable.Table.RowCount(Nothing) - 1


                                        If pStTable.Table.GetRow(h).Value(1) = i Then
                                            ' A NAME may be at most 30 characters. Column 2 is
                                            ' then widened to 2600 so the longer names fit.
                                            If Len(pStTable.Table.GetRow(h).Value(2)) > 30 Then
                                                MsgBox("Wrong format!", MsgBoxStyle.Critical, "ERROR")
                                                Cursor.Current = Cursors.Default
                                                Exit Sub
                                            End If
                                            frmLuSoils.FlexGridSoils.set_ColWidth(2, 2600)

                                            frmLuSoils.FlexGridSoils.set_TextMatrix(f, 2, pStTable.Table.GetRow(h).Value(2))

                                        End If
                                    Next h
                                Next f

                            Else
                                'invalid table 
                            End If


                        Case Else
                            MsgBox("Invalid table", MsgBoxStyle.Critical, "ERROR")

                    End Select

                    ' The second code column is read only when the table has four fields. Its
                    ' alias must equal the header of grid column 3.
                    Select Case UCase(s2stmuid)
                        Case "SEQN"


                            If UCase(frmLuSoils.FlexGridSoils.get_TextMatrix(0, 3)) = "SEQN" Then

                                For f = 1 To iRows
                                    i = frmLuSoils.FlexGridSoils.get_TextMatrix(f, 0)

                                    For h = 0 To pStTable.Table.RowCount(Nothing) - 1


                                        If pStTable.Table.GetRow(h).Value(1) = i Then
                                            ' SEQN check: a value with more than four characters,
                                            ' or with a numeric value above 21, is rejected.
                                            If Len(pStTable.Table.GetRow(h).Value(3)) > 4 _
                                            Or Str(Val(pStTable.Table.GetRow(h).Value(3))) > 21 Then
                                                MsgBox("Wrong format!", MsgBoxStyle.Critical, "ERROR")
                                                Cursor.Current = Cursors.Default
                                                Exit Sub
                                            End If

                                            frmLuSoils.FlexGridSoils.set_TextMatrix(f, 3, pStTable.Table.GetRow(h).Value(3))
                                        End If
                                    Next h
                                Next f

                            Else
                                'invalid table
                            End If
                        Case "NAME"
                            'dbf format

                            If UCase(frmLuSoils.FlexGridSoils.get_TextMatrix(0, 3)) = "NAME" Then

                                For f = 1 To iRows
                                    i = frmLuSoils.FlexGridSoils.get_TextMatrix(f, 0)

                                    For h = 0 To pStTable.Table.RowCount(Nothing) - 1


                                        If pStTable.Table.GetRow(h).Value(1) = i Then
                                            ' A NAME in the second code column is limited to 30
                                            ' characters, and grid column 3 is widened for it.
                                            If Len(pStTable.Table.GetRow(h).Value(3)) > 30 Then
                                                MsgBox("Wrong format!", MsgBoxStyle.Critical, "ERROR")
                                                Cursor.Current = Cursors.Default
                                                Exit Sub
                                            End If
                                            frmLuSoils.FlexGridSoils.set_ColWidth(3, 2600)

                                            frmLuSoils.FlexGridSoils.set_TextMatrix(f, 3, pStTable.Table.GetRow(h).Value(3))

                                        End If
                                    Next h
                                Next f

                            Else

                            End If

                    End Select

                Case "Text File"
                    'read the text file
                    'find the first comma in the string
                    'if the seqn field is not null then fill flex grid accordingly

                    pStTable.Table = pGxObject.InternalObjectName.Open
                    Dim numtemp As Integer
                    'finds the number of columns from file
                    If pStTable.Table.FindField("Seqn") = -1 Then
                        'GridTable text file does not have column Seqn
                        If pStTable.Table.FindField("Name") = -1 _
                        Or pStTable.Table.FindField("Name") = 1 Then
                            'GridTable text file does not have column Name
                            'GridTable must have column STMUID
                            numtemp = 2

                        Else
                            'GridTable must have both Name and SeqnColumns
                            numtemp = 3
                        End If
                    Else
                        'GridTable have column Seqn
                        numtemp = 3
                    End If


                    'remember that text file can contain up to 3 fields (2 commas)
                    Dim filetable As String
                    Dim rowtp As String
                    Dim comp2rows As String
                    Dim codeFileRow As String
                    Dim s1row2 As String, s2row2 As String, s3row2 As String
                    Dim s2x As String, s3x As String


                    filetable = pGxObject.FullName

                    If numtemp = 2 Then

                        'GridTable will be updated here
                        iRows = frmLuSoils.FlexGridSoils.Rows - 1

                        ' load each Lusign in table and find the soil name 'stmuid' 
                        '
                        For f = 1 To iRows
                            i = frmLuSoils.FlexGridSoils.get_TextMatrix(f, 0)
                            rowtp = UCase(frmLuSoils.FlexGridSoils.get_TextMatrix(0, 2))

                            Dim sr As New System.IO.StreamReader(filetable)
                            srOpen = sr
                            ' The header line is split at its first comma and the quotes are
                            ' removed. For example, "Value","STMUID" gives s1row2 = STMUID, which
                            ' must match the header of grid column 2.
                            codeFileRow = sr.ReadLine()
                            comp2rows = Microsoft.VisualBasic.Left$(codeFileRow, InStr(codeFileRow, ",") - 1)
                            comp2rows = Replace(Trim(comp2rows), """", "")
                            s1row2 = Mid$(codeFileRow, InStr(codeFileRow, ",") + 1)
                            s1row2 = Replace(Trim(s1row2), """", "")

                            '      compare entry with UCase(flexgridsoils) (s1row2)
                            If UCase(s1row2) = rowtp Then
                                'proceed; otherwise exit
                                Do
                                    ' Each data line is split at its first comma into the class
                                    ' value and the code. The loop stops at end of file, which
                                    ' leaves a grid row with no matching line unchanged.
                                    codeFileRow = sr.ReadLine()
                                    If codeFileRow Is Nothing Then Exit Do
                                    s2x = Microsoft.VisualBasic.Left$(codeFileRow, InStr(codeFileRow, ",") - 1)
                                    s2x = Trim(s2x)
                                    s2row2 = Mid$(codeFileRow, InStr(codeFileRow, ",") + 1)
                                    s2row2 = Trim(s2row2)

                                    ' s2x is a string and i is an Integer, so the comparison is
                                    ' numeric. For example, the line "12,TX001" matches the grid
                                    ' row whose value is 12.
                                    If s2x = i Then

                                        Select Case UCase(s1row2)
                                            Case "STMUID"



                                                ' The same STMUID, S5ID and NAME limits as the dBASE
                                                ' branch apply. The reader is closed before leaving
                                                ' so the file is not left open.
                                                If Len(s2row2) > 5 _
                                                    Or Str(Val(s2row2)) < 5 Then

                                                    MsgBox("Wrong format!", MsgBoxStyle.Critical, "ERROR")
                                                    Cursor.Current = Cursors.Default
                                                    sr.Close()
                                                    Exit Sub
                                                End If
                                                frmLuSoils.FlexGridSoils.set_TextMatrix(f, 2, s2row2)
                                            Case "S5ID"

                                                If Len(s2row2) > 6 _
                                                    Or Len(s2row2) < 6 Then
                                                    MsgBox("Wrong format!", MsgBoxStyle.Critical, "ERROR")
                                                    Cursor.Current = Cursors.Default
                                                    sr.Close()
                                                    Exit Sub
                                                End If
                                                frmLuSoils.FlexGridSoils.set_TextMatrix(f, 2, s2row2)
                                            Case "NAME"

                                                If Len(s2row2) > 30 Then

                                                    MsgBox("Wrong format!", MsgBoxStyle.Critical, "ERROR")
                                                    Cursor.Current = Cursors.Default
                                                    sr.Close()
                                                    Exit Sub
                                                End If
                                                frmLuSoils.FlexGridSoils.set_ColWidth(2, 2600)

                                                frmLuSoils.FlexGridSoils.set_TextMatrix(f, 2, s2row2)
                                        End Select
                                        ' The first matching line ends the search for this grid
                                        ' row.
                                        Exit Do

                                    End If

                                Loop Until codeFileRow Is Nothing

                            Else
                                'exit 

                            End If

                            ' Closes the reader before the next grid row opens the file again.
                            sr.Close()
                        Next f

                    ElseIf numtemp = 3 Then
                        'determine if the user change the crosswalk table
                        'check first column both big letters
                        iRows = frmLuSoils.FlexGridSoils.Rows - 1

                        filetable = pGxObject.FullName

                        For f = 1 To iRows

                            i = frmLuSoils.FlexGridSoils.get_TextMatrix(f, 0)

                            ' now load each Lusign in table and find the soil name 'stmuid' and Seqn value
                            Dim sr As New System.IO.StreamReader(filetable)
                            srOpen = sr
                            codeFileRow = sr.ReadLine()
                            comp2rows = Microsoft.VisualBasic.Left$(codeFileRow, InStr(codeFileRow, ",") - 1)
                            comp2rows = Replace(Trim(comp2rows), """", "")
                            ' The middle field is the text between the first and last commas, and
                            ' the third field is the text after the last comma. For example, the
                            ' header "Value,STMUID,Seqn" gives s1row2 = STMUID and s3row2 = Seqn.
                            s1row2 = Mid$(codeFileRow, InStr(codeFileRow, ",") + 1, InStrRev(codeFileRow, ",") - InStr(codeFileRow, ",") - 1)
                            s1row2 = Replace(Trim(s1row2), """", "")

                            s3row2 = Microsoft.VisualBasic.Right$(codeFileRow, Len(codeFileRow) - InStrRev(codeFileRow, ","))
                            s3row2 = Replace(Trim(s3row2), """", "")

                            '      compare entry with UCase(flexgridsoils) (s1row2 and sc3row
                            If UCase(s1row2) = UCase(frmLuSoils.FlexGridSoils.get_TextMatrix(0, 2)) And UCase(s3row2) = UCase(frmLuSoils.FlexGridSoils.get_TextMatrix(0, 3)) Then
                                'proceed; otherwise exit
                                Do
                                    codeFileRow = sr.ReadLine()
                                    If codeFileRow Is Nothing Then Exit Do
                                    s2x = Microsoft.VisualBasic.Left$(codeFileRow, InStr(codeFileRow, ",") - 1)
                                    s2x = Replace(Trim(s2x), """", "")
                                    ' For example, the line "12,TX001,3" gives s2x = 12, s2row2 =
                                    ' TX001 and s3x = 3, which fill columns 2 and 3 of the grid
                                    ' row with value 12.
                                    s2row2 = Mid$(codeFileRow, InStr(codeFileRow, ",") + 1, InStrRev(codeFileRow, ",") - InStr(codeFileRow, ",") - 1)
                                    s2row2 = Replace(Trim(s2row2), """", "")

                                    s3x = Microsoft.VisualBasic.Right$(codeFileRow, Len(codeFileRow) - InStrRev(codeFileRow, ","))
                                    s3x = Replace(Trim(s3x), """", "")

                                    If s2x = i Then
                                        ' The third header chooses the check for the third field:
                                        ' SEQN (at most four characters and not above 21) or NAME
                                        ' (at most 30 characters). In both cases the middle field
                                        ' gets the STMUID limits.
                                        Select Case UCase(s3row2)
                                            Case "SEQN"

                                                If Len(s2row2) > 5 _
                                                    Or Str(Val(s2row2)) < 5 Then
                                                    MsgBox("Wrong format!", MsgBoxStyle.Critical, "ERROR")
                                                    Cursor.Current = Cursors.Default
                                                    sr.Close()
                                                    Exit Sub
                                                End If
                                                If Len(s3x) > 4 Or Val(s3x) > 21 Then
                                                    MsgBox("Wrong format!", MsgBoxStyle.Critical, "ERROR")
                                                    Cursor.Current = Cursors.Default
                                                    sr.Close()
                                                    Exit Sub

                                                End If

                                                frmLuSoils.FlexGridSoils.set_TextMatrix(f, 2, s2row2)
                                                frmLuSoils.FlexGridSoils.set_TextMatrix(f, 3, s3x)

                                            Case "NAME"

                                                If Len(s2row2) > 5 _
                                                    Or Str(Val(s2row2)) < 5 Then
                                                    MsgBox("Wrong format!", MsgBoxStyle.Critical, "ERROR")
                                                    sr.Close()
                                                    Exit Sub
                                                End If
                                                If Len(s3x) > 30 Then
                                                    MsgBox("Wrong format!", MsgBoxStyle.Critical, "ERROR")
                                                    Cursor.Current = Cursors.Default
                                                    sr.Close()
                                                    Exit Sub
                                                End If
                                                frmLuSoils.FlexGridSoils.set_TextMatrix(f, 2, s2row2)
                                                frmLuSoils.FlexGridSoils.set_ColWidth(3, 2600)
                                                frmLuSoils.FlexGridSoils.set_TextMatrix(f, 3, s3x)

                                        End Select
                                        ' The first matching line wins for this grid row.
                                        Exit Do

                                    End If

                                Loop Until codeFileRow Is Nothing

                            Else
                                'exit 

                            End If

                            ' The reader is closed before the file is reopened for the next grid
                            ' row.
                            sr.Close()


                        Next f

                    Else

                        MsgBox("Invalid dimension of table", MsgBoxStyle.Critical, "ERROR")
                    End If
                    'for Access table
                    'It appears you can make no assumptions about the field alias names from Access.
                    'user may either give the same as ArcView or STMUID, S5ID OR NAME
                Case "Personal Geodatabase Table"
                    ' for LUSOILS template assume filed names are value, name, stmuid, s5id, seqn 
                    '
                    pSWTable = pGxObject.InternalObjectName.Open

                    sFieldName = pSWTable.Fields.Field(0).Name

                    iRows = frmLuSoils.FlexGridSoils.Rows - 1

                    numfields = pSWTable.Fields.FieldCount
                    ' When the first field is OBJECTID, the code aliases are taken from fields 2
                    ' and 3; otherwise from fields 1 and 2. For example, the fields OBJECTID,
                    ' VALUE, STMUID, SEQN give s1name = STMUID and s2stmuid = SEQN.
                    If sFieldName = "OBJECTID" Then

                        If numfields = 3 Then
                            s1name = pSWTable.Fields.Field(2).AliasName
                        ElseIf numfields = 4 Then
                            s1name = pSWTable.Fields.Field(2).AliasName
                            s2stmuid = pSWTable.Fields.Field(3).AliasName
                        Else
                            MsgBox("Invalid dimension of table", MsgBoxStyle.Critical, "ERROR")
                        End If

                    ElseIf numfields = 2 Then
                        s1name = pSWTable.Fields.Field(1).AliasName
                    ElseIf numfields = 3 Then
                        s1name = pSWTable.Fields.Field(1).AliasName
                        s2stmuid = pSWTable.Fields.Field(2).AliasName
                    Else
                        MsgBox("Invalid dimension of table", MsgBoxStyle.Critical, "ERROR")
                    End If

                    ' The aliases only choose which case runs. The values themselves are read from
                    ' the columns found here by field name.
                    iStmuidCol = pSWTable.FindField("STMUID")
                    iNameCol = pSWTable.FindField("NAME")
                    iS5IDCol = pSWTable.FindField("S5ID")
                    iSeqnCol = pSWTable.FindField("SEQN")
                    iValueCol = -1
                    ' Errors are ignored only during the VALUE lookup, so iValueCol stays -1 if it
                    ' fails. The name VALUE_ is tried next.
                    On Error Resume Next
                    iValueCol = pSWTable.FindField("VALUE")

                    On Error GoTo ErrHand
                    If iValueCol = -1 Then iValueCol = pSWTable.FindField("VALUE_")

                    'NOTE: this is a conversion table
                    Select Case UCase(s1name)
                        Case "STMUID"


                            If UCase(frmLuSoils.FlexGridSoils.get_TextMatrix(0, 2)) = "STMUID" Then
                                For f = 1 To iRows
                                    ' Each grid row opens a fresh cursor over all rows, because
                                    ' the previous scan may have stopped partway. The previous
                                    ' cursor's COM reference is released first.
                                    If sw_cursor IsNot Nothing Then System.Runtime.InteropServices.Marshal.ReleaseComObject(sw_cursor)
                                    sw_cursor = pSWTable.Search(Nothing, False)
                                    pRowsel = sw_cursor.NextRow
                                    i = frmLuSoils.FlexGridSoils.get_TextMatrix(f, 0)

                                    ' Steps through at most RowCount rows and stops at the first
                                    ' match, so in this branch the first matching table row wins.
                                    For h = 1 To pSWTable.RowCount(Nothing)


                                        If pRowsel.Value(iValueCol) = i Then
                                            If Len(pRowsel.Value(iStmuidCol)) > 5 _
                                            Or Str(Val(pRowsel.Value(iStmuidCol))) < 5 Then
                                                MsgBox("Wrong format!", MsgBoxStyle.Critical, "ERROR")
                                                Cursor.Current = Cursors.Default
                                                Exit Sub
                                            End If
                                            frmLuSoils.FlexGridSoils.set_TextMatrix(f, 2, pRowsel.Value(iStmuidCol))
                                            Exit For
                                        End If
                                        pRowsel = sw_cursor.NextRow
                                    Next h
                                Next f
                            Else
                                'invalid table
                            End If
                        Case "S5ID"
                            ' dbf format

                            If UCase(frmLuSoils.FlexGridSoils.get_TextMatrix(0, 2)) = "S5ID" Then
                                For f = 1 To iRows
                                    If sw_cursor IsNot Nothing Then System.Runtime.InteropServices.Marshal.ReleaseComObject(sw_cursor)
                                    sw_cursor = pSWTable.Search(Nothing, False)
                                    pRowsel = sw_cursor.NextRow
                                    i = frmLuSoils.FlexGridSoils.get_TextMatrix(f, 0)

                                    For h = 1 To pSWTable.RowCount(Nothing)

                                        If pRowsel.Value(iValueCol) = i Then
                                            ' An S5ID must be exactly six characters long, the
                                            ' same rule as in the other branches.
                                            If Len(pRowsel.Value(iS5IDCol)) > 6 _
                                                Or Len(pRowsel.Value(iS5IDCol)) < 6 Then
                                                MsgBox("Wrong format!", MsgBoxStyle.Critical, "ERROR")
                                                Cursor.Current = Cursors.Default
                                                Exit Sub
                                            End If

                                            frmLuSoils.FlexGridSoils.set_TextMatrix(f, 2, pRowsel.Value(iS5IDCol))
                                            Exit For
                                        End If
                                        pRowsel = sw_cursor.NextRow
                                    Next h
                                Next f
                            Else
                                'invalid table
                            End If

                        Case "NAME"
                            'dbf format

                            If UCase(frmLuSoils.FlexGridSoils.get_TextMatrix(0, 2)) = "NAME" Then
                                For f = 1 To iRows
                                    If sw_cursor IsNot Nothing Then System.Runtime.InteropServices.Marshal.ReleaseComObject(sw_cursor)
                                    sw_cursor = pSWTable.Search(Nothing, False)
                                    pRowsel = sw_cursor.NextRow
                                    i = frmLuSoils.FlexGridSoils.get_TextMatrix(f, 0)

                                    For h = 1 To pSWTable.RowCount(Nothing)
                                        If pRowsel.Value(iValueCol) = i Then
                                            ' A NAME may be at most 30 characters long.
                                            If Len(pRowsel.Value(iNameCol)) > 30 Then
                                                MsgBox("Wrong format!", MsgBoxStyle.Critical, "ERROR")
                                                Cursor.Current = Cursors.Default
                                                Exit Sub
                                            End If
                                            frmLuSoils.FlexGridSoils.set_ColWidth(2, 2600)

                                            frmLuSoils.FlexGridSoils.set_TextMatrix(f, 2, pRowsel.Value(iNameCol))
                                            Exit For
                                        End If
                                        pRowsel = sw_cursor.NextRow
                                    Next h
                                Next f

                            Else
                                'invalid table 
                            End If


                        Case Else
                            MsgBox("Invalid table", MsgBoxStyle.Critical, "ERROR")

                    End Select
                    Select Case UCase(s2stmuid)
                        Case "SEQN"

                            If UCase(frmLuSoils.FlexGridSoils.get_TextMatrix(0, 3)) = "SEQN" Then
                                For f = 1 To iRows
                                    If sw_cursor IsNot Nothing Then System.Runtime.InteropServices.Marshal.ReleaseComObject(sw_cursor)
                                    sw_cursor = pSWTable.Search(Nothing, False)
                                    pRowsel = sw_cursor.NextRow
                                    i = frmLuSoils.FlexGridSoils.get_TextMatrix(f, 0)

                                    For h = 1 To pSWTable.RowCount(Nothing)


                                        If pRowsel.Value(iValueCol) = i Then
                                            ' SEQN check: at most four characters and a numeric
                                            ' value not above 21.
                                            If Len(pRowsel.Value(iSeqnCol)) > 4 _
                                            Or Str(Val(pRowsel.Value(iSeqnCol))) > 21 Then
                                                MsgBox("Wrong format!", MsgBoxStyle.Critical, "ERROR")
                                                Cursor.Current = Cursors.Default
                                                Exit Sub
                                            End If

                                            frmLuSoils.FlexGridSoils.set_TextMatrix(f, 3, pRowsel.Value(iSeqnCol))
                                            Exit For
                                        End If
                                        pRowsel = sw_cursor.NextRow
                                    Next h
                                Next f

                            Else
                                'invalid table
                            End If
                        Case "NAME"
                            'dbf format

                            If UCase(frmLuSoils.FlexGridSoils.get_TextMatrix(0, 3)) = "NAME" Then
                                For f = 1 To iRows
                                    If sw_cursor IsNot Nothing Then System.Runtime.InteropServices.Marshal.ReleaseComObject(sw_cursor)
                                    sw_cursor = pSWTable.Search(Nothing, False)
                                    pRowsel = sw_cursor.NextRow
                                    i = frmLuSoils.FlexGridSoils.get_TextMatrix(f, 0)

                                    For h = 1 To pSWTable.RowCount(Nothing)


                                        If pRowsel.Value(iValueCol) = i Then
                                            ' A NAME read into the second code column may be at
                                            ' most 30 characters.
                                            If Len(pRowsel.Value(iNameCol)) > 30 Then
                                                MsgBox("Wrong format!", MsgBoxStyle.Critical, "ERROR")
                                                Cursor.Current = Cursors.Default
                                                Exit Sub
                                            End If
                                            frmLuSoils.FlexGridSoils.set_ColWidth(3, 2600)

                                            frmLuSoils.FlexGridSoils.set_TextMatrix(f, 3, pRowsel.Value(iNameCol))
                                            Exit For
                                        End If
                                        pRowsel = sw_cursor.NextRow
                                    Next h
                                Next f

                            Else

                            End If

                    End Select

            End Select

            'determine the soil code type selected by the user
            If optName.Checked Then
                sSoilCode = "name"
            ElseIf optStmuid.Checked Then
                sSoilCode = "stmuid"
            ElseIf optS5id.Checked Then
                sSoilCode = "s5id"
            ElseIf optStmuidName.Checked Then
                sSoilCode = "stmuid+name"
            ElseIf optStmuidSeqn.Checked Then
                sSoilCode = "stmuid+seqn"
            End If

            ' If CheckSoilCodes returns False, the method ends here with no merge or duplicate
            ' scan.
            If Not CheckSoilCodes(sSoilCode, iRows) Then
                Exit Sub
            End If

            'look for soil codes assigned more than once
            For f = 1 To iRows
                iCount = 0
                If optStmuid.Checked Or optName.Checked Or optS5id.Checked Then
                    sCode = frmLuSoils.FlexGridSoils.get_TextMatrix(f, 2)
                    For h = 1 To iRows
                        If sCode = frmLuSoils.FlexGridSoils.get_TextMatrix(h, 2) Then
                            iCount = iCount + 1
                        End If
                    Next h
                ElseIf optStmuidName.Checked Or optStmuidSeqn.Checked Then
                    ' Two-part codes are joined into one string. For example, TX001 with 3 gives
                    ' TX0013.
                    sCode = frmLuSoils.FlexGridSoils.get_TextMatrix(f, 2) & frmLuSoils.FlexGridSoils.get_TextMatrix(f, 3)
                    For h = 1 To iRows
                        If sCode = frmLuSoils.FlexGridSoils.get_TextMatrix(h, 2) & frmLuSoils.FlexGridSoils.get_TextMatrix(h, 3) Then
                            iCount = iCount + 1
                        End If
                    Next h
                End If
                If iCount > 1 Then
                    d = True
                    Exit For
                End If
                ' d ends False only when the last row is reached with no shared code.
                d = False
            Next f

            If d Then
                'merge the classes that share the same soil code
                pNumberRemap = New NumberRemap
                ' The sorted list is keyed by original class value. SortedList.Add throws on a key
                ' that is already present, so two grid rows with the same value in column 0 would
                ' send control to ErrHand.
                pSortedList = New SortedList(100)
                ' Groups are formed on the same code the duplicate check used: column 2, joined
                ' with column 3 for two-part codes.
                For f = 1 To iRows
                    sCode = frmLuSoils.FlexGridSoils.get_TextMatrix(f, 2)
                    If optStmuidName.Checked Or optStmuidSeqn.Checked Then sCode = sCode & frmLuSoils.FlexGridSoils.get_TextMatrix(f, 3)
                    ' X marks a row already placed in a group. This overwrites column 2, so after
                    ' this loop the grid no longer holds the codes. The first unmarked row of each
                    ' group is mapped to itself.
                    If frmLuSoils.FlexGridSoils.get_TextMatrix(f, 2) <> "X" Then
                        iFromValue = CInt(frmLuSoils.FlexGridSoils.get_TextMatrix(f, 0))
                        iToValue = CInt(frmLuSoils.FlexGridSoils.get_TextMatrix(f, 0))
                        pSortedList.Add(iFromValue, iToValue)
                        frmLuSoils.FlexGridSoils.set_TextMatrix(f, 2, "X")
                        For h = 1 To iRows
                            ' Here & binds tighter than =, and = binds tighter than And. Each
                            ' unmarked row with the same code is mapped to the first row's value.
                            ' For example, the values 1, 2, 3 with the codes A, B, A give 1→1, 2→2
                            ' and 3→1.
                            If sCode = frmLuSoils.FlexGridSoils.get_TextMatrix(h, 2) & If(optStmuidName.Checked Or optStmuidSeqn.Checked, frmLuSoils.FlexGridSoils.get_TextMatrix(h, 3), "") And Not frmLuSoils.FlexGridSoils.get_TextMatrix(h, 2) = "X" Then
                                iFromValue = CInt(frmLuSoils.FlexGridSoils.get_TextMatrix(h, 0))
                                iToValue = CInt(frmLuSoils.FlexGridSoils.get_TextMatrix(f, 0))
                                pSortedList.Add(iFromValue, iToValue)
                                frmLuSoils.FlexGridSoils.set_TextMatrix(h, 2, "X")
                            End If
                        Next h
                    End If
                Next f

                ' The pairs are copied into the NumberRemap in ascending order of the source
                ' value.
                For f = 0 To pSortedList.Count - 1
                    pNumberRemap.MapValue(CDbl(pSortedList.GetKey(f)), CInt(pSortedList(pSortedList.GetKey(f))))
                Next f

                'find the land soil layer in the map
                pMxDoc = m_pApp.Document
                pMap = pMxDoc.FocusMap
                For iLayer = 0 To pMxDoc.FocusMap.LayerCount - 1
                    If pMxDoc.FocusMap.Layer(iLayer).Name = sLandName Then
                        pRasterLayer = pMxDoc.FocusMap.Layer(iLayer)
                        pGeoDataset = pRasterLayer.Raster
                        Exit For
                    End If
                Next iLayer

                'reclassify the raster with the merged values
                pReclassOp = New RasterReclassOp
                pRasterDescriptor = New RasterDescriptor
                ' The reclassification reads the raster's Value field, so the remap keys are the
                ' class values from grid column 0.
                pRasterDescriptor.Create(pGeoDataset, Nothing, "Value")
                pOutRaster = pReclassOp.ReclassByRemap(pRasterDescriptor, pNumberRemap, False)
                ' The old layer is removed from the map before the merged grid is added under a
                ' new name.
                pMap.DeleteLayer(pRasterLayer)

                pRasterWSFactory = New RasterWorkspaceFactory
                pRasterWorkspace = pRasterWSFactory.OpenFromFile(sTablesLocation, 0)
                pOutBandCol = pOutRaster

                ' The base names are reset and then passed to sGetUniqueName for sTablesLocation.
                ' The grid label on frmLuSoils shows the new grid path.
                sLandName = "LandSoils"
                sLandSoilLyrName = "ApexSoilClass"
                sTableLSJoinName = "SoilsArea"
                sLandName = LULSfunctions.sGetUniqueName(sLandName, sTablesLocation)
                sTableLSJoinName = LULSfunctions.sGetUniqueName(sTableLSJoinName, sTablesLocation) & ".dbf"
                sLandSoilLyrName = sLandSoilLyrName & "(" & sLandName & ")"
                frmLuSoils.lblSoilsGrid.Text = sTablesLocation & sLandName
                LULSfunctions.DeleteExistentFile(sTablesLocation, sLandName, "IRasterDataset", "")

                'save the new grid and add it to the map
                pRasterDataset = pOutBandCol.SaveAs(sLandName, pRasterWorkspace, "GRID")
                pRasterLayer = New RasterLayer
                pRasterLayer.CreateFromDataset(pRasterDataset)
                pMxDoc.AddLayer(pRasterLayer)

                ' The attribute table of the saved grid's first band is passed to
                ' CreateOutPutFilesDbase.
                pRaster = pRasterDataset.CreateDefaultRaster
                pBandCol = pRaster
                pBand = pBandCol.Item(0)
                pAttTable = pBand.AttributeTable
                LUGridShp.CreateOutPutFilesDbase(sTablesLocation, pAttTable)

                'join the area table to the new layer
                pShpWSFactory = New ShapefileWorkspaceFactory
                pShpWorkspace = pShpWSFactory.OpenFromFile(sTablesLocation, 0)
                pFeatureWorkspace = pShpWorkspace
                ' sCaseType chooses the table to join: the land-use join table name, or the
                ' land-soil name made unique above. Any other value leaves pJoinTable as Nothing.
                Select Case sCaseType
                    Case "landuse"
                        pJoinTable = pFeatureWorkspace.OpenTable(sTableLUJoinName)
                    Case "landsoil"
                        pJoinTable = pFeatureWorkspace.OpenTable(sTableLSJoinName)
                End Select
                ' The join uses ObjectID, then the table of contents is refreshed.
                LULSfunctions.JoinTables(pRasterLayer, pJoinTable, "ObjectID")
                pMxDoc.UpdateContents()

                ' The frmLuSoils handlers are called with Nothing arguments for OK and for the
                ' chosen code type. The Do loop then runs the lookup again against the grid as
                ' they leave it.
                frmLuSoils.cmdOK6_Click(Nothing, Nothing)
                If optName.Checked Then
                    frmLuSoils.optName_Click(Nothing, Nothing)
                ElseIf optStmuid.Checked Then
                    frmLuSoils.optStmuid_Click(Nothing, Nothing)
                ElseIf optS5id.Checked Then
                    frmLuSoils.optS5id_Click(Nothing, Nothing)
                ElseIf optStmuidName.Checked Then
                    frmLuSoils.optStmuidName_Click(Nothing, Nothing)
                ElseIf optStmuidSeqn.Checked Then
                    frmLuSoils.optStmuidSeqn_Click(Nothing, Nothing)
                End If
            End If

        Loop


        'Release the objects
        pGXDialog = Nothing

        'set cursor back
        Cursor.Current = Cursors.Default

        ' Shows frmLuSoils once the lookup loop has finished.
        frmLuSoils.Show()

        sw_cursor = Nothing
        ' Forces a garbage collection after the cursor reference has been dropped.
        GC.Collect()

        Exit Sub

ErrHand:
        ' Closes the last text reader that was opened, if any, then shows the error description.
        If srOpen IsNot Nothing Then srOpen.Close()
        MsgBox(Err.Description)
    End Sub

End Class
