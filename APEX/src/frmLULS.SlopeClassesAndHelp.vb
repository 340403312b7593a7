' Manages the land-use/soils form's slope tab, its soil-grid cell editing and its context help.
' Load reads the first MasterProgress row to build project paths in shared fields, shows slope
' raster statistics and opens an OLE DB connection that Closing closes. Choosing a class count
' rebuilds the slope class grid, whose row index equals the class number. cmdAdd moves class
' boundaries in that grid. Reclassify copies the grid into a SlopeRemap table, reclassifies the
' slope raster through it, saves and joins a new layer, then enables overlay once two other
' reclass flags are also set.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data.OleDb
Imports Scripting
Imports ESRI.ArcGIS.esriSystem
Imports ESRI.ArcGIS.DataSourcesRaster
Imports ESRI.ArcGIS.DataSourcesGDB
Imports ESRI.ArcGIS.DataSourcesFile
Imports ESRI.ArcGIS.ArcMapUI
Imports ESRI.ArcGIS.Geodatabase
Imports ESRI.ArcGIS.Geometry
Imports ESRI.ArcGIS.Carto
Imports ESRI.ArcGIS.GeoAnalyst

Partial Friend Class frmLULS
	Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Double-click edits only soil grid columns 2 and 3, and the header text in row 0 decides
    ''' which rule applies. A rejected value shows "Wrong format!" and leaves the cell unchanged.
    ''' </summary>
    Private Sub FlexGridSoils_DblClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles FlexGridSoils.DblClick
        Dim sInput As String
        Dim selectcol As String
        ' Any runtime error in the edit, including a failed grid access, ends up as a plain
        ' message box at ErrHandler.
        On Error GoTo ErrHandler
3861:   iCellRow2 = FlexGridSoils.Row
3862:   iCellCol2 = FlexGridSoils.Col
3865:   If iCellCol2 = 2 Or iCellCol2 = 3 Then
            ' Validation follows the column's header text, not its index, so renaming a header
            ' changes which rule runs.
            selectcol = FlexGridSoils.get_TextMatrix(0, iCellCol2)
            If selectcol = "Name" Then
3869:           If iCellCol2 = 2 Then
3870:               frmChoose3Form = New frmChoose3
                    ' The dialog is modal, and this branch writes nothing to the grid itself.
                    frmChoose3Form.ShowDialog()
3872:
                Else
3873:               sInput = InputBox("Input Soil Name (maximum 30 characters)", "Define Name String")
3875:               sInput = UCase(sInput)
3876:               If Len(sInput) > 30 Then
3877:                   MsgBox("Wrong format!", 0 + 16, "ERROR")
                        ' Only length is checked for names, so an empty or cancelled input passes
                        ' and is written to the cell.
                        Exit Sub
                    End If
3880:               FlexGridSoils.set_TextMatrix(iCellRow2, iCellCol2, sInput)
3881:
3874:
                End If
            ElseIf selectcol = "Stmuid" Then
3885:           sInput = InputBox("Enter 2 digit State numeric code and " + vbCr + "3 digit State STATSGO polygon (MUID) number", "Define Stmuid number")
3886:           If Len(sInput) > 5 Or Len(Str(Val(sInput))) < 5 Then
3887:               MsgBox("Wrong format!", 0 + 16, "ERROR")
                    ' Str adds a leading space to positive numbers, so "12345" becomes " 12345"
                    ' (length 6) and passes. "abc" has Val 0 and becomes " 0" (length 2), so it is
                    ' rejected.
                    Exit Sub
                End If
3890:           FlexGridSoils.set_TextMatrix(iCellRow2, iCellCol2, sInput)
3891:
            ElseIf selectcol = "Seqn" Then
3894:           sInput = InputBox("Enter Sequence number (4 digit maximum)", "Define Seqn number")
3895:           If Len(sInput) > 4 Then
3896:               MsgBox("Wrong format!", 0 + 16, "ERROR")
                    ' Seqn only has a 4-character cap, so non-digit text and empty input are still
                    ' accepted.
                    Exit Sub
                End If
3899:           FlexGridSoils.set_TextMatrix(iCellRow2, iCellCol2, sInput)
3900:
            ElseIf selectcol = "S5id" Then
3903:           sInput = InputBox("Enter Soils 5 ID (6 character alphanumeric code)", "Define S5id string")
3904:           If Len(sInput) > 6 Or Len(sInput) < 6 Then
3905:               MsgBox("Wrong format!", 0 + 16, "ERROR")
                    ' S5id must be exactly 6 characters. Any content is allowed.
                    Exit Sub
                End If
3908:           FlexGridSoils.set_TextMatrix(iCellRow2, iCellCol2, sInput)
3909:
3911:
            End If
3914:
        End If
        ' Keeps the normal path from falling through into the error handler.
        Exit Sub
ErrHandler:
3917:   MsgBox(Err.Description)
    End Sub
    ''' <summary>
    ''' Load needs the output geodatabase to exist, and it fills the path fields used by reclassify
    ''' and by other code through shared fields.
    ''' </summary>
    Private Sub frmLULS_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' The same help item object is reused by every MouseEnter handler, so its Click handler is
        ' attached only once, here.
        m_HelpItem.Text = "Help"
        ContextMenu1.MenuItems.Add(m_HelpItem)
        AddHandler m_HelpItem.Click, AddressOf m_HelpItem_Click

        Dim pFSO As Scripting.FileSystemObject
        Dim pMasterProgressCur As ESRI.ArcGIS.Geodatabase.ICursor
        Dim pMastProgressFWork As ESRI.ArcGIS.Geodatabase.IFeatureWorkspace
        Dim pMastProgressAccessTab As ESRI.ArcGIS.Geodatabase.ITable
        Dim pMasterProgressRasterStats As ESRI.ArcGIS.DataSourcesRaster.IRasterStatistics
        Dim pMasterProgressRasterBand As ESRI.ArcGIS.DataSourcesRaster.IRasterBand
        Dim pMasterProgressRBColl As ESRI.ArcGIS.DataSourcesRaster.IRasterBandCollection
        Dim pMastProgressRow As ESRI.ArcGIS.Geodatabase.IRow

        Dim sTables As String
        Dim bFlag As Boolean = False
        Dim pMasterProgressRasterDs As ESRI.ArcGIS.Geodatabase.IRasterDataset
        Dim sTitle As String
        Dim sRasGDB As String

        ' The FileSystemObject is used only to test that the output geodatabase file exists.
        pFSO = CreateObject("Scripting.FileSystemObject")
        '*** check project is set up; if not quit
        If pFSO.FileExists(m_wsnOutGDB) = False Then
            MsgBox("Project is not setup... " + vbCrLf + "Set up the project first...")
            Exit Sub
        End If
        ' Every later path (raster GDB, Grid, text, TxtInOut) is built from this project folder.
        m_wsnProject = FileDir(m_wsnOutGDB)
        '*** open MasterProgress table in myOutputgdb.mdb
        sTables = m_wsnOutGDB
        '*** non-shape case
        sTitle = FileName(sTables, bFlag)
        ' Only the first MasterProgress row is read. There is no error handler here, so a missing
        ' table, row or field aborts Load.
        pMastProgressFWork = openAccessWorkspace(m_wsnOutGDB)
        pMastProgressAccessTab = pMastProgressFWork.OpenTable("MasterProgress")
        pMasterProgressCur = pMastProgressAccessTab.Search(Nothing, False)
        pMastProgressRow = pMasterProgressCur.NextRow
        ' RasterGDB is stored relative to the project folder, while ApexGDB is used exactly as
        ' stored.
        sRasGDB = CStr(pMastProgressRow.Value(pMastProgressRow.Fields.FindField("RasterGDB")))
        m_wsnRasGDB = m_wsnProject & "\" & sRasGDB
        m_wsnApexGDB = CStr(pMastProgressRow.Value(pMastProgressRow.Fields.FindField("ApexGDB")))
        ' The code assumes a fixed Watershed/Scenarios folder layout under the project.
        m_wsnGrid = m_wsnProject + "\Watershed\Grid"
        m_wsnText = m_wsnProject + "\Watershed\text"
        m_wsnTextInOut = m_wsnProject & "\Scenarios\Default\TxtInOut"
        ' The trailing backslash matters because reclassify uses this as the output folder for the
        ' saved GRID and for unique-name checks.
        sTablesLocation = m_wsnGrid & "\"
        pMasterProgressCur = Nothing
        pMastProgressRow = Nothing
        pMastProgressAccessTab = Nothing
        pMastProgressFWork = Nothing
        ' ".mdb" is appended because m_wsnRasGDB is kept without an extension.
        pMasterProgressRasterDs = OpenGDBRasterDataset(m_wsnRasGDB + ".mdb", "Slope")
        pMasterProgressRBColl = pMasterProgressRasterDs
        ' Statistics come from band 0 of the slope raster.
        pMasterProgressRasterBand = pMasterProgressRBColl.Item(0)
        pMasterProgressRasterStats = pMasterProgressRasterBand.Statistics
        ' The minimum shows two decimals and the others show one. With "##.0", a value below 1
        ' such as 0.4 shows as ".4".
        lblMin.Text = Format(pMasterProgressRasterStats.Minimum, "0.00")
        lblMax.Text = Format(pMasterProgressRasterStats.Maximum, "##.0")
        lblMen.Text = Format(pMasterProgressRasterStats.Mean, "##.0")
        lblMed.Text = Format(pMasterProgressRasterStats.Median, "##.0")
        ' The connection stays open for the form's lifetime and is closed in the Closing handler.
        cnSwatInput = New System.Data.OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & m_wsnOutGDB)
        cnSwatInput.Open()
    End Sub
    ''' <summary>
    ''' In single-class mode the class editor is disabled, and reclassify writes one catch-all range
    ''' instead of reading the grid.
    ''' </summary>
    Private Sub optSingle_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optSingle.Click
        If optSingle.Checked Then
            grpSlopeClass.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Reclassify reads the grid only when this option is checked.
    ''' </summary>
    Private Sub optMulti_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optMulti.Click
        If optMulti.Checked Then
            grpSlopeClass.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' No Handles clause is attached. The body matches the cboClasses handler's grid rebuild apart
    ''' from the final Refresh.
    ''' </summary>
    Private Sub cmdSlpClassOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim iSlopeClass As Integer
        Dim FlexGridSlopeText As String

        ' Clear wipes all cell text, and Rows = 1 keeps only the header, so AddItem puts class k
        ' at row k. cmdAdd and reclassify index rows by class number.
        FlexGridSlope.Clear()
        FlexGridSlope.Rows = 1

        With FlexGridSlope
            .set_TextMatrix(0, 0, "Class")
            .set_TextMatrix(0, 1, " > Lower Limit")
            .set_TextMatrix(0, 2, "<= Upper Limit")
            ' Selecting row 0, columns 0 to 2, applies bold and centring to all three header cells
            ' at once. The selection then collapses back to one cell.
            .Row = 0
            .Col = 0
            .RowSel = 0
            .ColSel = 2
            .CellFontBold = True
            .CellAlignment = 4
            .RowSel = 0
            .ColSel = 0
            .set_ColWidth(0, 900)
            .set_ColWidth(1, 1400)
            .set_ColWidth(2, 1400)
        End With

        cboClass.Items.Clear()
        cboClass.Text = ""
        txtUpLimit.Text = ""

        ' cboClasses.Text is converted implicitly, so empty or non-numeric text raises a
        ' conversion error. Both branches give every class lower 0 and upper 9999. For example, 3
        ' classes add " 1 0 9999", " 2 0 9999" and " 3 0 9999".
        For iSlopeClass = 1 To cboClasses.Text
            If iSlopeClass = Val(cboClasses.Text) Then
                FlexGridSlopeText = Str(iSlopeClass) & vbTab & "0" & vbTab & "9999"
            Else
                FlexGridSlopeText = Str(iSlopeClass) & vbTab & "0" & vbTab & "9999"
            End If
            FlexGridSlope.AddItem(FlexGridSlopeText)
        Next iSlopeClass

        ' Only classes 1 to N-1 are offered, because setting class k's upper limit also sets class
        ' k+1's lower limit. The last class keeps upper 9999. For example, N = 4 lists 1, 2 and 3.
        For iSlopeClass = 1 To cboClasses.Text - 1
            cboClass.Items.Add(iSlopeClass)
        Next iSlopeClass
    End Sub

    ''' <summary>
    ''' Picking a new class count discards all boundaries entered so far and rebuilds the default
    ''' grid.
    ''' </summary>
    Private Sub cboClasses_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboClasses.SelectedValueChanged
        Dim iSlopeClass As Integer
        Dim FlexGridSlopeText As String

        FlexGridSlope.Clear()
        FlexGridSlope.Rows = 1

        With FlexGridSlope
            .set_TextMatrix(0, 0, "Class")
            .set_TextMatrix(0, 1, " > Lower Limit")
            .set_TextMatrix(0, 2, "<= Upper Limit")
            .Row = 0
            .Col = 0
            .RowSel = 0
            .ColSel = 2
            .CellFontBold = True
            .CellAlignment = 4
            .RowSel = 0
            .ColSel = 0
            .set_ColWidth(0, 900)
            .set_ColWidth(1, 1400)
            .set_ColWidth(2, 1400)

        End With

        cboClass.Items.Clear()
        cboClass.Text = ""
        txtUpLimit.Text = ""

        ' Grid row k again holds class k, with default limits 0 to 9999.
        For iSlopeClass = 1 To cboClasses.Text
            If iSlopeClass = Val(cboClasses.Text) Then
                FlexGridSlopeText = Str(iSlopeClass) & vbTab & "0" & vbTab & "9999"
            Else
                FlexGridSlopeText = Str(iSlopeClass) & vbTab & "0" & vbTab & "9999"
            End If
            FlexGridSlope.AddItem(FlexGridSlopeText)
        Next iSlopeClass

        ' The last class cannot be picked, so its upper limit stays open-ended.
        For iSlopeClass = 1 To cboClasses.Text - 1
            cboClass.Items.Add(iSlopeClass)
        Next iSlopeClass

        cboClasses.Refresh()
    End Sub

    ''' <summary>
    ''' Sets the boundary between class k (from cboClass) and class k+1 in the grid. Class k's upper
    ''' limit and class k+1's lower limit are kept equal.
    ''' </summary>
    Private Sub cmdAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAdd.Click
        If cboClass.Text = "" Or txtUpLimit.Text = "" Then
            MsgBox("You must select a current slope class and enter an upper limit value.", vbInformation + vbOKOnly, "ArcAPEX")
            Exit Sub
        End If
        ' Class k's row is k, so the previous class's upper limit is in row k-1, column 2. For
        ' example, entering 5 for class 2 when class 1's upper is 8 is rejected. An equal value is
        ' allowed.
        If Val(cboClass.Text) > 1 Then
            If Val(txtUpLimit.Text) < Val(FlexGridSlope.get_TextMatrix(Val(cboClass.Text) - 1, 2)) Then
                MsgBox("The upper slope limit entered is less than the upper limit for the previous class ... please correct.", vbInformation + vbOKOnly, "ArcAPEX")
                Exit Sub
            End If
        End If
        ' The next class is checked only when k < N-1. Its upper limit is still 9999 until set, so
        ' first-time entries in increasing order pass. For example, with N = 4 and k = 2, the
        ' value is compared with row 3.
        If Val(cboClass.Text) < Val(cboClasses.Text) - 1 And Val(txtUpLimit.Text) > Val(FlexGridSlope.get_TextMatrix(Val(cboClass.Text) + 1, 2)) Then
            MsgBox("The upper slope limit entered is higher than the upper limit for the next class ... please correct.", vbInformation + vbOKOnly, "ArcAPEX")
            Exit Sub
        End If

        ' For example, k = 1 with 5 gives row 1 "0 to 5" and row 2 "5 to 9999". The Else branch is
        ' reached only when typed text equals the class count, since the list stops at N-1.
        If Val(cboClass.Text) < Val(cboClasses.Text) Then
            ' set the upper limit for the current class
            FlexGridSlope.set_TextMatrix((Val(cboClass.Text)), 2, txtUpLimit.Text)
            ' set the lower limit for the new class
            FlexGridSlope.set_TextMatrix((Val(cboClass.Text) + 1), 1, txtUpLimit.Text)
        Else
            ' Only the last class's upper limit changes, and no following row is touched.
            FlexGridSlope.set_TextMatrix((Val(cboClass.Text)), 2, txtUpLimit.Text)
        End If

    End Sub

    ''' <summary>
    ''' Add is enabled only with a limit typed. cmdAdd still checks that a class is chosen.
    ''' </summary>
    Private Sub txtUpLimit_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtUpLimit.TextChanged
        If txtUpLimit.Text <> "" Then
            cmdAdd.Enabled = True
        Else
            cmdAdd.Enabled = False
        End If
    End Sub
    ''' <summary>
    ''' Builds SlopeRemap from the class grid and reclassifies Slope inside ClipDem's extent and
    ''' mask. It then saves the result as a uniquely named GRID, adds it as a layer joined to
    ''' SlopeRemap for labels, and marks slope as done.
    ''' </summary>
    Private Sub cmdReclassSlp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdReclassSlp.Click

        Dim iSlopeClass As Integer
        Dim resultRasterDs2 As ESRI.ArcGIS.Geodatabase.IRasterDataset
        Dim sNewName As String
        Dim type_fld, field1, field2, field3, field4 As ESRI.ArcGIS.Geodatabase.IField
        Dim type_flds As ESRI.ArcGIS.Geodatabase.IFields
        Dim type_fldedt, field1_edt, field2_edt, field3_edt, field4_edt As ESRI.ArcGIS.Geodatabase.IFieldEdit
        Dim type_flds_edt As ESRI.ArcGIS.Geodatabase.IFieldsEdit
        Dim pLayer As ESRI.ArcGIS.Carto.ILayer
        Dim pLayers As ESRI.ArcGIS.Carto.IEnumLayer
        Dim pMap As ESRI.ArcGIS.Carto.IMap
        Dim pFeatureWorkspace As ESRI.ArcGIS.Geodatabase.IFeatureWorkspace
        Dim pRasterAnalysisEnv As ESRI.ArcGIS.GeoAnalyst.IRasterAnalysisEnvironment
        Dim pRasterReclassOp As ESRI.ArcGIS.GeoAnalyst.IReclassOp
        Dim pMasterProgressRel As ESRI.ArcGIS.Geodatabase.IRelationshipClass
        Dim pFocalMask As ESRI.ArcGIS.Geodatabase.IRaster
        Dim pLayerRasDs As ESRI.ArcGIS.Geodatabase.IDataset
        Dim pRasterLayer As ESRI.ArcGIS.Carto.IRasterLayer
        Dim pMasterProgressRalBndClctn As ESRI.ArcGIS.DataSourcesRaster.IRasterBandCollection
        Dim pMemRelFact As ESRI.ArcGIS.Geodatabase.IMemoryRelationshipClassFactory
        Dim pMasterProgressRasWork As ESRI.ArcGIS.DataSourcesRaster.IRasterWorkspace
        Dim pLSRowBuff As ESRI.ArcGIS.Geodatabase.IRow
        Dim pResultGeoDs As ESRI.ArcGIS.Geodatabase.IGeoDataset
        Dim pResultGeoRas As ESRI.ArcGIS.Geodatabase.IRaster
        Dim pAGDSlopeRas, pAGDClipRaster As ESRI.ArcGIS.Geodatabase.IRasterDataset
        Dim pGDBWorkspaceFact, pRasterWorkspaceFact As ESRI.ArcGIS.Geodatabase.IWorkspaceFactory
        Dim pDisplayRelClass As ESRI.ArcGIS.Carto.IDisplayRelationshipClass
        Dim pDisplayTable As ESRI.ArcGIS.Carto.IDisplayTable
        Dim pTempTable As ESRI.ArcGIS.Geodatabase.ITable
        Dim pMxDoc As ESRI.ArcGIS.ArcMapUI.IMxDocument
        Dim pSlopeRemapTable As ESRI.ArcGIS.Geodatabase.ITable
        Dim outPath As String
        Dim outName As String
        Dim sFilter As String

        pMxDoc = m_pApp.Document

        '*** delete any previous created slope layers
        pMap = pMxDoc.FocusMap
        ' Layers are enumerated recursively so grouped layers are included. Any name starting with
        ' "LandSlope", the prefix given to the new layer below, is removed, so reruns leave a
        ' single slope layer.
        pLayers = pMap.Layers(Nothing, True)
        pLayers.Reset()
        pLayer = pLayers.Next
        While Not pLayer Is Nothing
            If (Strings.Left(pLayer.Name, 9) = "LandSlope") Then
                pMap.DeleteLayer(pLayer)
            End If
            pLayer = pLayers.Next
        End While

        ' The wait cursor is reset to default only on the success path at the end.
        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor


        '*** re-set Master Progress table
        ResetMasterProgress_NewReclass()

        '*** To create a new table with orig slope and reclass slope
        type_flds = New ESRI.ArcGIS.Geodatabase.FieldsClass
        ' The field positions are OID 0, SlopeLo 1, SlopeHi 2, SlopeClass 3 and SlopeName 4. The
        ' row writes below use positions 1 to 4, so they depend on this order.
        type_flds_edt = type_flds
        type_flds_edt.FieldCount = 5

        '*** OID field
        Dim OID_Str As String = "OID"
        '*** instantiate a new field
        type_fld = New ESRI.ArcGIS.Geodatabase.FieldClass
        '*** QI the esriField to IFieldEdit and use the put_X methods

        With type_fld
            ' This is the object-ID field. The class rows never set it.
            type_fldedt = type_fld
            type_fldedt.Length = 4
            type_fldedt.Precision = 0
            type_fldedt.Scale = 0
            type_fldedt.AliasName = OID_Str
            type_fldedt.Name = OID_Str
            type_fldedt.Type = ESRI.ArcGIS.Geodatabase.esriFieldType.esriFieldTypeOID
        End With

        type_flds_edt.Field(0) = type_fld

        '*** create new fields
        Dim field1Str As String = "SlopeLo"

        '*** instantiate a new field
        field1 = New ESRI.ArcGIS.Geodatabase.FieldClass
        '*** QI the esriField to IFieldEdit and use the put_X methods
        With field1
            ' The slope lower bound is stored as a double, so grid text such as "5" is converted
            ' on assignment.
            field1_edt = field1
            field1_edt.Length = 11
            field1_edt.Precision = 11
            field1_edt.Scale = 0
            field1_edt.AliasName = field1Str
            field1_edt.Name = field1Str
            field1_edt.Type = ESRI.ArcGIS.Geodatabase.esriFieldType.esriFieldTypeDouble
        End With
        type_flds_edt.Field(1) = field1

        '*** create new fields
        Dim field2Str As String = "SlopeHi"

        '*** instantiate a new field
        field2 = New ESRI.ArcGIS.Geodatabase.FieldClass
        '*** QI the esriField to IFieldEdit and use the put_X methods
        With field2
            ' The upper bound, paired with SlopeLo, forms each reclass range.
            field2_edt = field2
            field2_edt.Length = 11
            field2_edt.Precision = 11
            field2_edt.Scale = 0
            field2_edt.AliasName = field2Str
            field2_edt.Name = field2Str
            field2_edt.Type = ESRI.ArcGIS.Geodatabase.esriFieldType.esriFieldTypeDouble
        End With
        type_flds_edt.Field(2) = field2

        ''*** create new fields
        Dim field3Str As String = "SlopeClass"

        '*** instantiate a new field
        field3 = New ESRI.ArcGIS.Geodatabase.FieldClass
        '*** QI the esriField to IFieldEdit and use the put_X methods
        With field3
            ' SlopeClass is the output cell value of the reclass and is also the join key to the
            ' raster's Value field.
            field3_edt = field3
            field3_edt.Length = 11
            field3_edt.Precision = 11
            field3_edt.Scale = 0
            field3_edt.AliasName = field3Str
            field3_edt.Name = field3Str
            field3_edt.Type = ESRI.ArcGIS.Geodatabase.esriFieldType.esriFieldTypeDouble
        End With
        type_flds_edt.Field(3) = field3

        ''*** create new fields
        Dim field4Str As String = "SlopeName"

        '*** instantiate a new field
        field4 = New ESRI.ArcGIS.Geodatabase.FieldClass
        '*** QI the esriField to IFieldEdit and use the put_X methods
        With field4
            ' The 12-character width matches the length check on the generated class name below.
            field4_edt = field4
            field4_edt.Length = 12
            field4_edt.AliasName = field4Str
            field4_edt.Name = field4Str
            field4_edt.Type = ESRI.ArcGIS.Geodatabase.esriFieldType.esriFieldTypeString
        End With
        type_flds_edt.Field(4) = field4


        '*** call function to create new, empty table etc.
        pGDBWorkspaceFact = New ESRI.ArcGIS.DataSourcesGDB.AccessWorkspaceFactory
        ' SlopeRemap is created in the output geodatabase, not in the raster geodatabase.
        pFeatureWorkspace = pGDBWorkspaceFact.OpenFromFile(m_wsnOutGDB, 0)

        pSlopeRemapTable = CreatePGDBTable(pFeatureWorkspace, "SlopeRemap", type_flds)


        ' In multi-class mode, one row is written per class from grid rows 1 to N.
        If optMulti.Checked Then
            '*** if single class radio button not selected populate Slope Remap Table
            For iSlopeClass = 1 To Val(cboClasses.Text)

                pLSRowBuff = pSlopeRemapTable.CreateRow
                pLSRowBuff.Value(1) = FlexGridSlope.get_TextMatrix(iSlopeClass, 1)
                pLSRowBuff.Value(2) = FlexGridSlope.get_TextMatrix(iSlopeClass, 2)
                ' The last class is given cell value 999 instead of its number. For example, N = 3
                ' yields class values 1, 2 and 999.
                If iSlopeClass = Val(cboClasses.Text) Then
                    pLSRowBuff.Value(3) = 999
                Else
                    pLSRowBuff.Value(3) = FlexGridSlope.get_TextMatrix(iSlopeClass, 0)
                End If
                ' The name is "lower-upper" built from the stored values. For example, 0 and 9999
                ' give "0-9999" (6 characters).
                outName = pLSRowBuff.Value(1) & "-" & pLSRowBuff.Value(2)

                ' A name over 12 characters stops the whole reclass before any raster work. Rows
                ' stored for earlier classes stay in the table.
                If Len(outName) > 12 Then
                    MsgBox("You slope class name, '" & outName & "' is too long. Reduce the precision in your slope range bounds so that your slope class name is <= 12 characetrs.", vbInformation + vbOKOnly, "ArcAPEX")
                    pSlopeRemapTable = Nothing
                    Exit Sub
                Else
                    pLSRowBuff.Value(4) = pLSRowBuff.Value(1) & "-" & pLSRowBuff.Value(2)
                    pLSRowBuff.Store()
                End If

            Next
        Else
            '*** if single class radio button.
            pLSRowBuff = pSlopeRemapTable.CreateRow
            ' The single class spans 0 to 999999999 with cell value 1 and the label "0-9999".
            pLSRowBuff.Value(1) = 0
            pLSRowBuff.Value(2) = 999999999
            pLSRowBuff.Value(3) = 1
            pLSRowBuff.Value(4) = "0-9999"
            pLSRowBuff.Store()
        End If

        '*** reclass slope 
        pRasterReclassOp = New ESRI.ArcGIS.GeoAnalyst.RasterReclassOp
        '*** open slope grid and clipdem
        pAGDSlopeRas = OpenGDBRasterDataset(m_wsnRasGDB + ".mdb", "Slope")
        pAGDClipRaster = OpenGDBRasterDataset(m_wsnRasGDB + ".mdb", "ClipDem")

        ' The reclass operation doubles as its analysis environment. Extent and mask come from
        ' ClipDem, so cells outside the clipped DEM become NoData, and cell size follows the slope
        ' raster.
        pRasterAnalysisEnv = pRasterReclassOp
        pFocalMask = pAGDClipRaster.CreateDefaultRaster
        pRasterAnalysisEnv.SetExtent(ESRI.ArcGIS.GeoAnalyst.esriRasterEnvSettingEnum.esriRasterEnvValue, pAGDClipRaster, pAGDClipRaster)
        pRasterAnalysisEnv.Mask = pFocalMask
        pRasterAnalysisEnv.SetCellSize(ESRI.ArcGIS.GeoAnalyst.esriRasterEnvSettingEnum.esriRasterEnvValue, pAGDSlopeRas)

        '*** reclass slope grid
        pResultGeoDs = pRasterReclassOp.Reclass(pAGDSlopeRas, pSlopeRemapTable, "SlopeLo", "SlopeHi", "SlopeClass", False)
        ' The environment is restored right after the operation so these settings do not carry
        ' over.
        pRasterAnalysisEnv.RestoreToPreviousDefaultEnvironment()

        outName = "LandSlope"
        ' The unique name is checked against the Grid folder, which is also the folder the raster
        ' workspace opens.
        sNewName = sGetUniqueName(outName, sTablesLocation)
        outPath = sTablesLocation

        pRasterWorkspaceFact = New ESRI.ArcGIS.DataSourcesRaster.RasterWorkspaceFactory
        pMasterProgressRasWork = pRasterWorkspaceFact.OpenFromFile(outPath, 0)

        pResultGeoRas = pResultGeoDs

        pMasterProgressRalBndClctn = pResultGeoRas
        '*** save LULS grid gdb raster file
        sFilter = "This file is used for the reclassed slope grid"
        ' Any existing dataset with that name is removed first so SaveAs can write the GRID.
        DeleteExistentFile(sTablesLocation, sNewName, "IRasterDataset", sFilter)
        resultRasterDs2 = pMasterProgressRalBndClctn.SaveAs(sNewName, pMasterProgressRasWork, "GRID")

        pRasterLayer = New ESRI.ArcGIS.Carto.RasterLayer
        pLayerRasDs = pMasterProgressRasWork.OpenRasterDataset(sNewName)
        pRasterLayer.CreateFromDataset(pLayerRasDs)
        ' The "LandSlope" prefix lets the next run find and remove this layer.
        sLandSlopeLyrName = "LandSlope" & "(" & sNewName & ")"
        pRasterLayer.Name = sLandSlopeLyrName
        pMxDoc = m_pApp.Document
        pMxDoc.AddLayer(pRasterLayer)
        ChangeToUVRenderer(pRasterLayer)
        '*** join the slope layer to the SlopeRemap table.
        pMemRelFact = New ESRI.ArcGIS.Geodatabase.MemoryRelationshipClassFactory
        pDisplayTable = pRasterLayer
        pTempTable = pDisplayTable.DisplayTable
        pMemRelFact = New ESRI.ArcGIS.Geodatabase.MemoryRelationshipClassFactory
        ' SlopeRemap.SlopeClass is related one-to-many to the raster table's Value field, so each
        ' class value picks up its SlopeName.
        pMasterProgressRel = pMemRelFact.Open("LayertoLay", pSlopeRemapTable, "SlopeClass", pTempTable, "Value", "forward", "backward", ESRI.ArcGIS.Geodatabase.esriRelCardinality.esriRelCardinalityOneToMany)
        pDisplayRelClass = pRasterLayer
        ' A left outer join keeps raster values that have no matching SlopeRemap row.
        pDisplayRelClass.DisplayRelationshipClass(pMasterProgressRel, ESRI.ArcGIS.Geodatabase.esriJoinType.esriLeftOuterJoin)

        ' Renders unique values of the joined SlopeName field, qualified by its table name.
        Call ChangeRenderToUVRenderer("SlopeRemap", "SlopeRemap.SlopeName", "Slope(%)", sLandSlopeLyrName)
        pMxDoc.UpdateContents()
        pMxDoc.ActiveView.Refresh()

        pSlopeRemapTable = Nothing
        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
        MsgBox("Slope reclassify completed!", MsgBoxStyle.Information, "ArcAPEX")
        ' Overlay becomes available only after all three reclass steps have succeeded, in any
        ' order.
        bReclassSlope = True
        If bReclassLU And bReclassLS And bReclassSlope Then
            cmdOverlay.Enabled = True
        End If

    End Sub
    ''' <summary>
    ''' A new help window is created when none exists or when the current one has noclose cleared.
    ''' It then opens at the section last set by a MouseEnter handler.
    ''' </summary>
    Private Sub m_HelpItem_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        If helpwin Is Nothing Then
            helpwin = New frmHelpMain
        Else
            If Not helpwin.noclose Then helpwin = New frmHelpMain
        End If
        helpwin.BringToFront()
        helpwin.Show()
        helpwin.ASPDF_WD.setNamedDest(m_HelpItemLoc)

    End Sub

    ''' <summary>
    ''' Each MouseEnter handler clears the menu and re-adds the shared help item with a new caption
    ''' and section. The Click handler attached in Load stays in place.
    ''' </summary>
    Private Sub TabLandUse_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabLandUse.MouseEnter
        ContextMenu1.MenuItems.Clear()

        m_strHelpItem = "Get Help: Land Use"
        m_HelpItem.Text = m_strHelpItem
        m_HelpItemLoc = "SECTION_06_01_02"

        ContextMenu1.MenuItems.Add(m_HelpItem)

    End Sub

    ''' <summary>
    ''' Points help at the soil data section.
    ''' </summary>
    Private Sub TabSoilData_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabSoilData.MouseEnter
        ContextMenu1.MenuItems.Clear()

        m_strHelpItem = "Get Help: Soil Data"
        m_HelpItem.Text = m_strHelpItem
        m_HelpItemLoc = "SECTION_06_01_03"

        ContextMenu1.MenuItems.Add(m_HelpItem)
    End Sub

    ''' <summary>
    ''' Points help at the slope section.
    ''' </summary>
    Private Sub TabSlope_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabSlope.MouseEnter
        ContextMenu1.MenuItems.Clear()

        m_strHelpItem = "Get Help: Slope"
        m_HelpItem.Text = m_strHelpItem
        m_HelpItemLoc = "SECTION_06_01_04"

        ContextMenu1.MenuItems.Add(m_HelpItem)
    End Sub

    ''' <summary>
    ''' Entering the form itself gives the general land use/soils help section.
    ''' </summary>
    Private Sub frmLULS_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.MouseEnter
        ContextMenu1.MenuItems.Clear()

        m_strHelpItem = "Get Help: General Land Use / Soils Help"
        m_HelpItem.Text = m_strHelpItem
        m_HelpItemLoc = "SECTION_06_01_05"

        ContextMenu1.MenuItems.Add(m_HelpItem)
    End Sub

    ''' <summary>
    ''' Clearing noclose before Close lets the help window shut. The connection opened in Load is
    ''' closed, and the three grids are disposed.
    ''' </summary>
    Private Sub frmLULS_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        SSTabl1.SelectTab("TabSlope")
        If Not (helpwin Is Nothing) Then
            helpwin.noclose = False
            helpwin.Close()
        End If
        cnSwatInput.Close()

        FlexGridLU.Dispose()
        FlexGridSoils.Dispose()
        FlexGridSlope.Dispose()
    End Sub
    ''' <summary>
    ''' Close raises the Closing handler, which does the cleanup.
    ''' </summary>
    Private Sub cmdClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClose.Click
        SSTabl1.SelectTab("TabSlope")
        Me.Close()
    End Sub
End Class
