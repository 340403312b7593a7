' Reclassifies the soils raster from the soils grid on this form, and handles the form's
' attribute-option, unload and clean-up events. Each option button resets the grid to two columns
' and adds the attribute columns that option needs. It also records the choice in sSoilOption and
' clears bReclassLS. The reclassify button then checks the grid, drops any join on the soils layer
' and writes the grid values into the join table under sTablesLocation. It then joins that table
' back to the raster and redraws it. bReclassLS, bReclassLU and bReclassSlope are shared flags,
' and the overlay button is enabled only when all three are True.
Imports VB = Microsoft.VisualBasic
Imports Microsoft.VisualBasic.Compatibility
Imports ESRI.ArcGIS.Carto
Imports ESRI.ArcGIS.ArcMapUI
Imports ESRI.ArcGIS.esriSystem
Imports ESRI.ArcGIS.Geodatabase
Imports ESRI.ArcGIS.DataSourcesFile
Imports ESRI.ArcGIS.DataSourcesGDB
Imports ESRI.ArcGIS.Catalog
Imports ESRI.ArcGIS.Geometry
Imports System.Windows.Forms
Imports System.IO

Partial Friend Class frmLULS
	Inherits System.Windows.Forms.Form


	''' <summary>
	''' Writes the soils grid into the join table and rejoins it to the soils raster. Steps run in a
	''' fixed order: validate, remove the old join, write rows, then join and render. Grid row i
	''' (row 0 is the header) is paired with table row i-1 by GetRow, so grid row 1 maps to object
	''' ID 0. Any runtime error shows its description and exits; frame5 and Frame7 stay disabled in
	''' that case.
	''' </summary>
	Private Sub cmdReclassify2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdReclassify2.Click
		On Error GoTo ErrorHandler

		Dim iRowsSoils As Integer
		Dim iColsSoils As Integer
		Dim strSoilsPath As String
		Dim pRasLay As IRasterLayer
		Dim pRasLayer As IRasterLayer
		Dim pFeatureWorkspace As IFeatureWorkspace
		Dim pFeatureWorkspace2 As IFeatureWorkspace
		Dim pTableLS As ITable
		Dim pTableS As ITable
		Dim pStatusBar As IStatusBar
		Dim pRow As IRow
		Dim pCursor As ICursor
		Dim pCursor2 As ICursor
		Dim pQuery As IQueryFilter
		Dim pTableLayer As ITable
		Dim pcls As IMemoryRelationshipClassFactory
		Dim pRelClass2 As IRelationshipClass
		Dim pDispRC2 As IDisplayRelationshipClass
		Dim pMxDoc As IMxDocument
		Dim pMxDoc2 As IMxDocument
		Dim pMap As IMap
		Dim pTableSrcDT As IDisplayTable
		Dim rowObject As Object

		Dim Row As Integer
		Dim sTest As String
		Dim i As Integer
		Dim iOffset As Integer
		Dim pWorkspace As IWorkspace
		Dim pWorkspaceFactory As IWorkspaceFactory
		Dim pWorkspaceFactory2 As IWorkspaceFactory
		Dim j As Integer

		Dim strDictionary As String

		' Locks the other frames while this reclassification runs; this method does not re-enable
		' them.
		frmLuSoils.frame5.Enabled = False
		frmLuSoils.Frame7.Enabled = False

		iRowsSoils = FlexGridSoils.Rows
		iColsSoils = FlexGridSoils.Cols

		strDictionary = ""

		pMxDoc2 = m_pApp.Document
		pMap = pMxDoc2.FocusMap

		' Reset the ProgressBar
		' This initializes the message, limits, and position of the
		' ProgressBar
		ResetMasterProgress_NewReclass()

		'********************************************************************
		'* Check to see if all the NAME, S5id and INT2 are defined for the
		'* Soils Grid before going any further
		'********************************************************************
		For Row = 1 To iRowsSoils - 1
			' The column count comes from the option handlers: two base columns plus one attribute
			' (3) or two attributes (4). Any other count skips validation entirely.
			Select Case iColsSoils

				'********************************************************************
				'* Check for only NAME definded
				'********************************************************************
				Case 3
					' An empty attribute cell stops the whole run before anything is written.
					If FlexGridSoils.TextMatrix(Row, 2) = "" Then
						MsgBox("The grid value " & FlexGridSoils.TextMatrix(Row, 0) & " has not been defined." & vbCr & "Please define this Grid Value", MsgBoxStyle.Critical, "Undefined Value")
						Exit Sub
					Else
						'************************************************************************
						'* Check for "stmuid" selected
						'* If so verify all the values are compatible with the supplied database
						'* The stmuid is 14 char long: 2 for the state abbreviation and 12 for
						'* the number
						'************************************************************************
						If FlexGridSoils.TextMatrix(0, 2) = "Stmuid" Then
							' Get the state abbreviation for the specific row
							strDictionary = StateDictionary("", VB.Left(FlexGridSoils.TextMatrix(Row, 2), 2))
							' An empty result for the first two characters of the value is treated
							' as an invalid state code for that row.
							If strDictionary = "" Then
								MsgBox("Wrong State Number at row #" & Row, MsgBoxStyle.Critical, "ERROR")
								Exit Sub
							End If
						End If
					End If
				' Two-attribute options (Stmuid+Name, Stmuid+Seqn) need both cells filled; either
				' one empty fails the row.
				Case 4
					'********************************************************************
					'* Check for NAME and S5id both defined
					'* or one only defined
					'********************************************************************
					If FlexGridSoils.TextMatrix(Row, 2) = "" Or FlexGridSoils.TextMatrix(Row, 3) = "" Then
						MsgBox("The grid value " & FlexGridSoils.TextMatrix(Row, 0) & " has not been defined." & vbCr & "Please define this Grid Value", MsgBoxStyle.Critical, "Undefined Value")
						Exit Sub
					Else
						'************************************************************************
						'* Check for "stmuid+seqn" selected
						'* If so verify all the values are compatible with the supplied database
						'* The stmuid is 14 char long: 2 for the state abbreviation and 12 for
						'* the number.
						'* The seqn is 2 char long
						'************************************************************************
						If FlexGridSoils.TextMatrix(0, 2) = "Stmuid" Then
							' Get the state abbreviation for the specific row
							strDictionary = StateDictionary("", VB.Left(FlexGridSoils.TextMatrix(Row, 2), 2))
							If strDictionary = "" Then
								MsgBox("Wrong State Number at row #" & Row, MsgBoxStyle.Critical, "ERROR")
								Exit Sub
							End If
						End If
					End If
			End Select
		Next

		'********************************************************************
		'* Store the path of the soils grid into variable
		'* This is all part of this first tab where the legend has to be valid
		'* on the datagrid before moving on so verifying values and duplication
		'* is part of this tab.
		'********************************************************************
		pMxDoc = m_pApp.Document      ' early binding

		' The label holds the full soils grid path; the layer name to look for is the part after
		' the last backslash.
		strSoilsPath = frmLuSoils.lblSoilsGrid.Text

		' Scans backwards for the last "\". For "a\b\soilgrid" with length 15 and the last "\" at
		' 4, Right takes 11 characters, giving "soilgrid". With no backslash, sTest is never
		' assigned and matches no layer name.
		iOffset = Len(strSoilsPath)
		For i = iOffset To 1 Step -1
			If Mid(strSoilsPath, i, 1) = "\" Then
				sTest = VB.Right(strSoilsPath, (iOffset - i))
				Exit For
			End If
		Next i

		' Takes the first layer named like the soils grid or like sLandSoilLyrName. Both branches
		' remove its join and keep it in pRasLay for the new join below.
		For j = 0 To pMxDoc2.FocusMap.LayerCount - 1
			If pMxDoc2.FocusMap.Layer(j).Name = sTest Then
				pDispRC = pMxDoc2.FocusMap.Layer(j)
				' Passing Nothing as the relationship class removes the join currently displayed
				' on the layer, so the rejoin below starts from a plain raster table.
				pDispRC.DisplayRelationshipClass(Nothing, esriJoinType.esriLeftInnerJoin)
				pMxDoc2.ActiveView.Refresh()
				pMxDoc2.UpdateContents()
				pDispRC = Nothing
				' Clears the shared join objects along with the join, so they no longer describe
				' the layer.
				pRelClass = Nothing
				pMemRelFact = Nothing
				pJoinCVAT2 = Nothing
				pRasLay = pMxDoc2.FocusMap.Layer(j)
				Exit For
			ElseIf pMxDoc2.FocusMap.Layer(j).Name = sLandSoilLyrName Then
				'********************************************************************
				'* Remove join to Fieldop Attribute Table
				'********************************************************************
				pDispRC = pMxDoc2.FocusMap.Layer(j)
				pDispRC.DisplayRelationshipClass(Nothing, esriJoinType.esriLeftInnerJoin)
				pMxDoc2.ActiveView.Refresh()
				pMxDoc2.UpdateContents()
				pDispRC = Nothing
				pRelClass = Nothing
				pMemRelFact = Nothing
				pJoinCVAT2 = Nothing
				pRasLay = pMxDoc2.FocusMap.Layer(j)
				Exit For
			End If
		Next j

		' Change the renderer back to unique values on
		' The Land Use layer that is going to be Reclassed
		ChangeToUVRenderer(pRasLay)
		'****************************************************************************************
		'* SOILS: TablesLocation\FieldOpLU attribute
		'* USERSOIL: Open the role table to be able to change values with the join feature
		'****************************************************************************************
		pWorkspaceFactory = New ShapefileWorkspaceFactory
		' The join table is a dBASE table in the sTablesLocation folder, opened through a
		' shapefile workspace.
		pWorkspace = pWorkspaceFactory.OpenFromFile(sTablesLocation, 0)
		pFeatureWorkspace = pWorkspace
		pTableLS = pFeatureWorkspace.OpenTable(sTableLSJoinName)

		'********************************************************************
		'* Open the usersoil table to check the NOTE fields and the S5ID
		'* fields
		'********************************************************************
		pWorkspaceFactory2 = New AccessWorkspaceFactoryClass
		' usersoil lives in the Access geodatabase at m_wsnApexGDB; it is only read here, to check
		' names.
		pFeatureWorkspace2 = pWorkspaceFactory2.OpenFromFile(m_wsnApexGDB, 0)
		pTableS = pFeatureWorkspace2.OpenTable("usersoil")

		'********************************************************************
		'* Set the status bar
		'********************************************************************
		pStatusBar = m_pApp.StatusBar

		' Name option: the grid value goes into fields 7 and 8 of every row first. Each name is
		' then checked against usersoil.SNAM, so a failed check exits after the table has already
		' been written.
		If optName.Checked = True Then
			'********************************************************************
			'* Check if the field Name was created
			'********************************************************************
			If pTableS.FindField("SNAM") = -1 Then
				MsgBox("The field name 'SNAM' does not exist in the usersoil table. Please correct this and try again.", MsgBoxStyle.Information, "ArcAPEX")
				Exit Sub
			End If

			For i = 1 To iRowsSoils - 1
				pStatusBar.Message(0) = "Reclassify " & i & " of " & iRowsSoils
				pRow = pTableLS.GetRow(i - 1)
				pRow.Value(7) = FlexGridSoils.TextMatrix(i, 2)
				pRow.Value(8) = FlexGridSoils.TextMatrix(i, 2)
				pRow.Store()
			Next i

			For i = 1 To iRowsSoils - 1

				pStatusBar.Message(0) = "Verifying " & i & " of " & iRowsSoils
				pQuery = New QueryFilterClass
				' Single quotes inside the name are doubled so they stay inside the SQL string
				' literal; for example O'Neil becomes 'O''Neil'.
				pQuery.WhereClause = "SNAM= '" & Replace(Trim(FlexGridSoils.TextMatrix(i, 2)), "'", "''") & "'"
				pCursor = pTableS.Search(pQuery, False)
				rowObject = pCursor.NextRow()
				' Only the existence of at least one matching row matters; the row itself is not
				' used.
				If rowObject Is Nothing Then
					MsgBox("The soil name: " & Trim(FlexGridSoils.TextMatrix(i, 2)) & " doesn't exist on the usersoil database." & vbCr & "Please enter the soil in the database", MsgBoxStyle.Critical, "ERROR")
					System.Runtime.InteropServices.Marshal.ReleaseComObject(pCursor)
					pCursor = Nothing
					Exit Sub
				End If
				' Release the object
				pCursor = Nothing
				System.GC.Collect()
			Next i
			pStatusBar.Message(0) = ""
		End If

		' S5id option: the grid value goes into fields 6 and 8, with no lookup against usersoil.
		If optS5id.Checked = True Then
			For i = 1 To iRowsSoils - 1
				pStatusBar.Message(0) = "Reclassify " & i & " of " & iRowsSoils
				pRow = pTableLS.GetRow(i - 1)
				pRow.Value(6) = FlexGridSoils.TextMatrix(i, 2)
				pRow.Value(8) = FlexGridSoils.TextMatrix(i, 2)
				pRow.Store()
			Next i
			pStatusBar.Message(0) = ""
		End If

		' Stmuid option walks the table with a cursor in its own row order, not by object ID. Grid
		' row i is paired with the i-th row returned, so the grid and the table must list the
		' values in the same order.
		If optStmuid.Checked = True Then
			pCursor2 = pTableLS.Search(Nothing, False)
			pRow = pCursor2.NextRow
			i = 1

			Do Until pRow Is Nothing
				pStatusBar.Message(0) = "Reclassify " & i & " of " & iRowsSoils

				'********************************************************************
				'* Get the state abreviation
				'********************************************************************
				strDictionary = StateDictionary("", VB.Left(FlexGridSoils.TextMatrix(i, 2), 2))

				' Field 4 is built from the looked-up state code plus the last three characters of
				' the value, or "W" when they are "000". If the lookup returned X, a value ending
				' in 123 gives X123 and one ending in 000 gives XW.
				If VB.Right(FlexGridSoils.TextMatrix(i, 2), 3) = "000" Then
					pRow.Value(4) = strDictionary & "W"
				Else
					pRow.Value(4) = strDictionary & VB.Right(FlexGridSoils.TextMatrix(i, 2), 3)
				End If
				pRow.Value(3) = FlexGridSoils.TextMatrix(i, 2)
				' Field 8 copies the derived field 4 value for this option.
				pRow.Value(8) = pRow.Value(4)
				pRow.Store()
				pRow = pCursor2.NextRow
				i = i + 1
			Loop
			System.Runtime.InteropServices.Marshal.ReleaseComObject(pCursor2)
			pCursor2 = Nothing
			pStatusBar.Message(0) = ""
		End If

		' Stmuid+Name option: fields 3 and 4 are filled as for Stmuid. The name from grid column 3
		' goes into field 7.
		If optStmuidName.Checked = True Then
			For i = 1 To iRowsSoils - 1
				pStatusBar.Message(0) = "Reclassify " & i & " of " & iRowsSoils
				pRow = pTableLS.GetRow(i - 1)

				'********************************************************************
				'* Get the state abreviation
				'********************************************************************
				strDictionary = StateDictionary("", VB.Left(FlexGridSoils.TextMatrix(i, 2), 2))

				If VB.Right(FlexGridSoils.TextMatrix(i, 2), 3) = "000" Then
					pRow.Value(4) = strDictionary & "W"
				Else
					pRow.Value(4) = strDictionary & VB.Right(FlexGridSoils.TextMatrix(i, 2), 3)
				End If
				pRow.Value(3) = FlexGridSoils.TextMatrix(i, 2)
				pRow.Value(7) = FlexGridSoils.TextMatrix(i, 3)

				'********************************************************************
				'* S5id
				'********************************************************************
				pRow.Value(8) = FlexGridSoils.TextMatrix(i, 3) & "-" & pRow.Value(4)
				pRow.Store()
			Next i
			pStatusBar.Message(0) = ""
		End If

		' Stmuid+Seqn option: fields 3 and 4 as for Stmuid, with the sequence value from grid
		' column 3 in field 5.
		If optStmuidSeqn.Checked = True Then
			For i = 1 To iRowsSoils - 1
				pStatusBar.Message(0) = "Reclassify " & i & " of " & iRowsSoils
				pRow = pTableLS.GetRow(i - 1)

				'********************************************************************
				'* Get the state abreviation
				'********************************************************************
				strDictionary = StateDictionary("", VB.Left(FlexGridSoils.TextMatrix(i, 2), 2))

				If VB.Right(FlexGridSoils.TextMatrix(i, 2), 3) = "000" Then
					pRow.Value(4) = strDictionary & "W"
				Else
					pRow.Value(4) = strDictionary & VB.Right(FlexGridSoils.TextMatrix(i, 2), 3)
				End If
				pRow.Value(3) = FlexGridSoils.TextMatrix(i, 2)
				pRow.Value(5) = FlexGridSoils.TextMatrix(i, 3)

				'********************************************************************
				'* S5id
				'********************************************************************
				pRow.Value(8) = pRow.Value(4) & "-" & FlexGridSoils.TextMatrix(i, 3)
				pRow.Store()
			Next i
			pStatusBar.Message(0) = ""
		End If

		' Memory relationship loop
		pcls = New MemoryRelationshipClassFactory

		' Memory relationship for soils
		pRasLayer = pRasLay
		' The raster's display table supplies the Rowid key that the edited table's ObjectID is
		' matched against.
		pTableSrcDT = pRasLayer
		pTableLayer = pTableSrcDT.DisplayTable
		pcls = New MemoryRelationshipClassFactory
		' One table row can relate to many raster rows. Grid row i was written to object ID i-1,
		' so each raster row of that Rowid picks up the new values.
		pRelClass2 = pcls.Open("LayertoLay", pTableLS, "ObjectID", pTableLayer, "Rowid", "forward", "backward", esriRelCardinality.esriRelCardinalityOneToMany)

		pDispRC2 = pRasLayer
		' A left outer join keeps every raster row in the attribute table, even those with no
		' matching table row.
		pDispRC2.DisplayRelationshipClass(pRelClass2, esriJoinType.esriLeftOuterJoin)

		pMxDoc.UpdateContents()
		pMxDoc.ActiveView.Refresh()

		' Renders the layer by unique values of the joined classes and passes sLandSoilLyrName to
		' the helper as its last argument.
		ChangeRenderToUVRenderer(sTest, "Soil", "Classes", sLandSoilLyrName)

		pMxDoc.UpdateContents()
		pMxDoc.ActiveView.Refresh()

		pTableLS = Nothing

		MsgBox("Soils reclassify completed!", MsgBoxStyle.Information, "ArcAPEX")
		' Marks the soils step done; overlay becomes available only once the land use and slope
		' steps have set their flags too.
		bReclassLS = True
		If bReclassLU = True And bReclassLS = True And bReclassSlope = True Then
			cmdOverlay.Enabled = True
		End If
		pCursor = Nothing
		Exit Sub

ErrorHandler:
		MsgBox(Err.Description)
		Exit Sub

	End Sub

	''' <summary>
	''' Shows the shared land use path g_LUPath in the land use label.
	''' </summary>
	Private Sub Form_Load()
		On Error GoTo ErrorHandler

		frmLuSoils.lblLUGrid.Text = g_LUPath
		Exit Sub
ErrorHandler:
		HandleError(True, "Form_Load LUSoilsfunctions.vb " & GetErrorLineNumberString(Erl()), Err.Number, Err.Source, Err.Description, 4, m_ParentHWND, 0, 0, 0)
		Exit Sub
	End Sub

	''' <summary>
	''' Hides the form instead of letting it unload, so its grids and joins survive until it is
	''' shown again.
	''' </summary>
	Private Sub Form_QueryUnload(ByVal Cancel As Integer, ByVal UnloadMode As Integer)
		On Error GoTo ErrorHandler
		Me.Hide()
		Cancel = True
		Exit Sub
ErrorHandler:
		HandleError(True, "Form_QueryUnload LUSoilsfunctions.vb " & GetErrorLineNumberString(Erl()), Err.Number, Err.Source, Err.Description, 4, m_ParentHWND, 0, 0, 0)
		Exit Sub
	End Sub

	''' <summary>
	''' Deletes the temporary dBASE tables left in sTablesLocation. Each file is deleted only if Dir
	''' finds it, and force is True so read-only files are removed as well.
	''' </summary>
	Private Sub Form_Terminate()
		On Error GoTo Error1
		Dim sFile, sCurFile As String
		Dim fso As New Scripting.FileSystemObject

		'********************************************************************
		'* Constructing the Dstswat file name
		'********************************************************************
		sFile = sTablesLocation & "Dstswat*.dbf"
		' Dir on the wildcard returns the first match or an empty string. DeleteFile with the same
		' wildcard then removes every match.
		sCurFile = Dir(sFile, FileAttribute.Normal)

		If sCurFile <> "" Then
			fso = CreateObject("Scripting.FileSystemObject")
			fso.DeleteFile(sFile, True)
		End If

		sFile = sTablesLocation & "uncomb.dbf"
		sCurFile = Dir(sFile, FileAttribute.Normal)

		If sCurFile <> "" Then
			fso = CreateObject("Scripting.FileSystemObject")
			fso.DeleteFile(sFile, True)
		End If

		sFile = sTablesLocation & "luso.dbf"
		sCurFile = Dir(sFile, FileAttribute.Normal)

		If sCurFile <> "" Then
			fso = CreateObject("Scripting.FileSystemObject")
			fso.DeleteFile(sFile, True)
		End If

		sFile = sTablesLocation & "distr.dbf"
		sCurFile = Dir(sFile, FileAttribute.Normal)

		If sCurFile <> "" Then
			fso = CreateObject("Scripting.FileSystemObject")
			fso.DeleteFile(sFile, True)
		End If
		Exit Sub

Error1:
		HandleError(True, "Form_Terminate LUSoilsfunctions.vb " & GetErrorLineNumberString(Erl()), Err.Number, Err.Source, Err.Description, 4, m_ParentHWND, 0, 0, 0)
		Exit Sub
	End Sub

	''' <summary>
	''' Name option: needs the joined table pJoinCVAT2, and does nothing without it. Resetting to
	''' two columns before adding Name gives the grid three columns, the layout the reclassify check
	''' expects.
	''' </summary>
	Private Sub optName_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optName.Click
		On Error GoTo ErrorHandler

		If pJoinCVAT2 Is Nothing Then Exit Sub
		Cursor.Current = System.Windows.Forms.Cursors.WaitCursor
		FlexGridSoils.Cols = 2
		AddColToFlexGrid("Name", pJoinCVAT2)
		cmdLookUpLS.Enabled = True
		cmdReclassify2.Enabled = True
		' Clearing the flag forces reclassification to run again before overlay is enabled.
		bReclassLS = False
		sSoilOption = "name"
		Cursor.Current = System.Windows.Forms.Cursors.Default
		Exit Sub

ErrorHandler:
		MsgBox(Err.Description)
		Exit Sub
	End Sub

	''' <summary>
	''' S5id option: same pattern as Name, with S5id as the single added column.
	''' </summary>
	Private Sub optS5id_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optS5id.Click
		On Error GoTo ErrorHandler

		If pJoinCVAT2 Is Nothing Then Exit Sub
		Cursor.Current = System.Windows.Forms.Cursors.WaitCursor
		FlexGridSoils.Cols = 2
		AddColToFlexGrid("S5id", pJoinCVAT2)
		cmdLookUpLS.Enabled = True
		cmdReclassify2.Enabled = True
		bReclassLS = False
		sSoilOption = "s5id"
		Cursor.Current = System.Windows.Forms.Cursors.Default
		Exit Sub

ErrorHandler:
		MsgBox(Err.Description)
		Exit Sub
	End Sub

	''' <summary>
	''' Stmuid option: adds one column, whose header "Stmuid" turns on the state-code check during
	''' reclassify.
	''' </summary>
	Public Sub optStmuid_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optStmuid.Click
		On Error GoTo ErrorHandler

		If pJoinCVAT2 Is Nothing Then Exit Sub

		Cursor.Current = System.Windows.Forms.Cursors.WaitCursor
		FlexGridSoils.Cols = 2
		AddColToFlexGrid("Stmuid", pJoinCVAT2)
		cmdLookUpLS.Enabled = True
		cmdReclassify2.Enabled = True
		bReclassLS = False
		sSoilOption = "stmuid"
		Cursor.Current = System.Windows.Forms.Cursors.Default
		Exit Sub

ErrorHandler:
		HandleError(True, "optStmuid_Click LUSoilsfunctions.vb " & GetErrorLineNumberString(Erl()), Err.Number, Err.Source, Err.Description, 4, m_ParentHWND, 0, 0, 0)
		Exit Sub
	End Sub

	''' <summary>
	''' Stmuid+Name option: adds two columns for a four-column grid. Stmuid is added first so it
	''' lands in column 2, where the state-code check reads it.
	''' </summary>
	Private Sub optStmuidName_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optStmuidName.Click
		On Error GoTo ErrorHandler

		If pJoinCVAT2 Is Nothing Then Exit Sub
		Cursor.Current = System.Windows.Forms.Cursors.WaitCursor
		FlexGridSoils.Cols = 2

		AddColToFlexGrid("Stmuid", pJoinCVAT2)
		AddColToFlexGrid("Name", pJoinCVAT2)

		cmdLookUpLS.Enabled = True
		cmdReclassify2.Enabled = True
		bReclassLS = False
		sSoilOption = "stmuid+name"
		Cursor.Current = System.Windows.Forms.Cursors.Default
		Exit Sub

ErrorHandler:
		MsgBox(Err.Description)
		Exit Sub
	End Sub

	''' <summary>
	''' Stmuid+Seqn option: same four-column layout, with Seqn in column 3.
	''' </summary>
	Private Sub optStmuidSeqn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optStmuidSeqn.Click
		On Error GoTo ErrorHandler

		If pJoinCVAT2 Is Nothing Then Exit Sub

		Cursor.Current = System.Windows.Forms.Cursors.WaitCursor
		FlexGridSoils.Cols = 2

		'********************************************************************
		'* We only need the 2 fields STMUID (String) and SEQN String
		'* to link to the Usersoil database
		'********************************************************************
		AddColToFlexGrid("Stmuid", pJoinCVAT2)
		AddColToFlexGrid("Seqn", pJoinCVAT2)

		cmdLookUpLS.Enabled = True
		cmdReclassify2.Enabled = True
		bReclassLS = False
		sSoilOption = "stmuid+seqn"
		Cursor.Current = System.Windows.Forms.Cursors.Default
		Exit Sub

ErrorHandler:
		MsgBox(Err.Description)
		Exit Sub
	End Sub

	''' <summary>
	''' Double-clicking the third grid column opens frmChoose1 modally. The clicked cell is kept in
	''' the form-level iCellRow and iCellCol before the dialog is shown.
	''' </summary>
	Private Sub FlexGridLU_DblClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FlexGridLU.DblClick
		On Error GoTo Err_Renamed

		iCellRow = FlexGridLU.Row
		iCellCol = FlexGridLU.Col
		If iCellCol = 2 Then
			frmChoose1Form = New frmChoose1
			frmChoose1Form.ShowDialog()
			' Disposes the dialog once it closes, so each double-click gets a new instance.
			frmChoose1Form.Dispose()
		End If
		Exit Sub

Err_Renamed:
		MsgBox(Err.Description)
		Exit Sub
	End Sub
End Class
