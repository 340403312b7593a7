' Writes each HRU's share of the overlap area from a raster value attribute table (VAT) into a new
' dBASE table in the given folder, with a layout chosen by mGlobals.sCaseType. For "landuse", each
' VAT row becomes one record holding its key, its area percent and a fixed "No Data" label. For
' "landsoil", the soil attributes for each VAT value are looked up and copied next to the area
' percent. They come either from the tables in mGlobals.AttTablesArray or from a raster layer
' joined in memory to the merged feature class. The sub reads many module globals (cell size,
' overlap area, table names, selected field, conversion layer) that must be set before it is
' called, and every runtime error is routed to HandleError.
Option Strict Off
Option Explicit On

Imports ESRI.ArcGIS.ArcMapUI
Imports ESRI.ArcGIS.Catalog
Imports ESRI.ArcGIS.CatalogUI
Imports ESRI.ArcGIS.DataManagementTools
Imports ESRI.ArcGIS.DataSourcesGDB
Imports ESRI.ArcGIS.DataSourcesFile
Imports ESRI.ArcGIS.Geodatabase
Imports ESRI.ArcGIS.Geometry
Imports ESRI.ArcGIS.Geoprocessor
Imports ESRI.ArcGIS.Carto
Imports ESRI.ArcGIS.esriSystem
Imports ESRI.ArcGIS.SpatialAnalyst
Imports ESRI.ArcGIS.SpatialAnalystTools

Imports Scripting


Partial Module LUGridShp
	'------------------------------------------------------------------------------


	Public Sub CreateOutPutFilesDbase(ByVal sPathName As String, ByVal pVat As ITable)
			'
			' This subroutine writes the results to dBASE tables in the study area
			' specified by the user in a format that can be read by the APEX computer model
			'
			'---------------------------------- DECLARATIONS ----------------------------------
			' 
			Dim bFlag As Boolean
			Dim htSEQN As System.Collections.Hashtable
			Dim dblAPEXareaper As Double
			Dim sPointName As String
			Dim i As Integer
			Dim k As Integer
			Dim ic As ICursor
			
			Dim pFields As IFields
			Dim pFieldEdit As IFieldEdit
			Dim pFieldsEdit As IFieldsEdit
			Dim pField As IField
			Dim pFWorkspace As IFeatureWorkspace
			Dim pRow As IRow
			Dim pTable As ITable
			Dim pWSF As IWorkspaceFactory
			Dim iHRU As Integer
			Dim iVal As Integer
			Dim iSTMUID As Integer
			Dim iMUID As Integer
			Dim iSEQN As Integer
			Dim iS5ID As Integer
			Dim iName As Integer
			Dim iNumFields As Integer
			Dim iNumRows As Integer
			Dim iCount As Integer
			Dim iCountTable As Integer
			Dim iFieldCount As Integer
			Dim iIndex As Integer
			Dim pTableLayer As ITable
			Dim pCursor As ICursor
			Dim pRowBuff1 As IRow
			Dim pCatRow As IRow
			Dim pFilter13 As IQueryFilter
			Dim pCRow As IRow
			Dim sArea As String
			Dim sMUID As String
			Dim sSEQN As String
			Dim sS5ID As String
			Dim sNAME As String
			Dim sFieldName As String
			Dim iZ As Integer
			Dim pDisplayTable As IDisplayTable
			Dim pRasterLayer As IRasterLayer
			Dim pTab As ITable
			Dim htSoilNAME As Hashtable
			Dim vname As Object
			Dim bHT As Hashtable
			Dim sTemp As String
			Dim sCaseType As String
			Dim sLUName As String
			
			
			'
			On Error GoTo ErrorHandler
			
			' The VAT row count sets the progress range and the bound of the GetRow loops below.
			' GetRow takes an object ID, so those loops expect the VAT's IDs to run from 0 to
			' count-1.
			iFieldCount = pVat.RowCount(Nothing)
			
			Dim pStatusBar As IStatusBar = m_pApp.StatusBar
			Dim pProgressBar As IStepProgressor = pStatusBar.ProgressBar
			pProgressBar.MinRange = 0
			pProgressBar.MaxRange = iFieldCount
			pProgressBar.StepValue = 1
			
			' Only "landuse" and "landsoil" are handled; any other case type leaves the Select
			' without creating a table and the sub exits normally.
			sCaseType = mGlobals.sCaseType
			Select Case sCaseType
				Case "landuse"
					'Writing shapefile/feature class file
					
					pFields = New Fields
					pFieldsEdit = CType(pFields, IFieldsEdit)
					' The field count is fixed first because the three fields are then placed by
					' position 0 to 2.
					pFieldsEdit.FieldCount = 3
					
					sFieldName = "ObjectID"
					pField = New Field
					pFieldEdit = CType(pField, IFieldEdit)
					With pFieldEdit
						.Length = 4
						.Precision = 0
						.Scale = 0
						.AliasName = sFieldName
						.Name = sFieldName
						.Type = esriFieldType.esriFieldTypeInteger
					End With
					pFieldsEdit.Field(0) = pField
					
					sFieldName = "Areaper"
					pField = New Field
					pFieldEdit = CType(pField, IFieldEdit)
					With pFieldEdit
						.Length = 8
						.Precision = 7
						.Scale = 3
						.AliasName = sFieldName
						.Name = sFieldName
						' Areaper is a Single field, so the Double percent computed below is
						' narrowed when it is stored.
						.Type = esriFieldType.esriFieldTypeSingle
					End With
					pFieldsEdit.Field(1) = pField
					
					sFieldName = "LUSwat"
					pField = New Field
					pFieldEdit = CType(pField, IFieldEdit)
					With pFieldEdit
						.Length = 8
						.AliasName = sFieldName
						.Name = sFieldName
						.Type = esriFieldType.esriFieldTypeString
					End With
					pFieldsEdit.Field(2) = pField
					
					' A shapefile workspace opened on a folder writes stand-alone tables as dBASE
					' files in that folder.
					pWSF = New ShapefileWorkspaceFactory
					pFWorkspace = CType(pWSF.OpenFromFile(sPathName, 0), IFeatureWorkspace)
					pTable = pFWorkspace.CreateTable(mGlobals.sTableLUJoinName, pFields, Nothing, Nothing, "")
					
					'Now read the records from the grid
					For i = 0 To iFieldCount - 1
						pProgressBar.Position = i
						pProgressBar.Message = "Reading record " & Str(i) & " of " & Str(iFieldCount)
						pProgressBar.Step()
						pProgressBar.Show()
						pRow = pTable.CreateRow
						pCatRow = pVat.GetRow(i)
						
						' Row values are written at indexes 1 to 3 while the field list above was
						' filled at 0 to 2, so these indexes follow the created table's own field
						' order rather than the positions set above. VAT column 0 is copied as the
						' record key.
						pRow.Value(1) = pCatRow.Value(0)
						iNumRows = CInt(pCatRow.Value(2))
						' VAT column 2 is a cell count, multiplied by one cell's area and taken as
						' a percent of mGlobals.dOverlapArea, scaled by dblAreaFactor. For
						' example, a factor of 1, 50 cells and a cell size of 30 give 50 * 900 =
						' 45000, and an overlap area of 900000 gives 5.
						dblAPEXareaper = (dblAreaFactor * iNumRows * (mGlobals.dDEMCellSize) ^ 2) / mGlobals.dOverlapArea * 100
						
						pRow.Value(2) = dblAPEXareaper
						' The landuse table has no label source here, so every record gets the
						' same text.
						pRow.Value(3) = "No Data"
						pRow.Store()
					Next
					pProgressBar.Hide()
					
				Case "landsoil"
					
					'Writing shapefile/feature class file
					
					sPointName = sPathName & (mGlobals.sTableLSJoinName)
					
					'get data
					Dim pWSF3 As IWorkspaceFactory
					Dim pFWorkspace3 As IFeatureWorkspace
					Dim pTable3 As ITable
					
					' These are set once and not cleared per record, so a column missing from a
					' later lookup keeps the value from the previous record.
					sLUName = ""
					sMUID = ""
					sSEQN = ""
					sS5ID = ""
					sNAME = ""
					
					Dim pFields3 As IFields
					Dim pFieldsEdit3 As IFieldsEdit
					Dim pField3 As IField
					Dim pFieldEdit3 As IFieldEdit
					
					pFields3 = New Fields
					pFieldsEdit3 = CType(pFields3, IFieldsEdit)
					' The fields are key, area percent, five soil text fields and Soil, which is
					' always filled with "No Data".
					pFieldsEdit3.FieldCount = 8
					
					sFieldName = "ObjectID"
					pField3 = New Field
					pFieldEdit3 = CType(pField3, IFieldEdit)
					With pFieldEdit3
						.Length = 4
						.Precision = 0
						.Scale = 0
						.AliasName = sFieldName
						.Name = sFieldName
						.Type = esriFieldType.esriFieldTypeInteger
					End With
					pFieldsEdit3.Field(0) = pField3
					
					sFieldName = "Areaper"
					pField3 = New Field
					pFieldEdit3 = CType(pField3, IFieldEdit)
					With pFieldEdit3
						.Length = 8
						.Precision = 7
						.Scale = 3
						.AliasName = sFieldName
						.Name = sFieldName
						.Type = esriFieldType.esriFieldTypeSingle
					End With
					pFieldsEdit3.Field(1) = pField3
					
					sFieldName = "Stmuid"
					pField3 = New Field
					pFieldEdit3 = CType(pField3, IFieldEdit)
					With pFieldEdit3
						.Length = 20
						.AliasName = sFieldName
						.Name = sFieldName
						.Type = esriFieldType.esriFieldTypeString
					End With
					pFieldsEdit3.Field(2) = pField3
					
					sFieldName = "Muid"
					pField3 = New Field
					pFieldEdit3 = CType(pField3, IFieldEdit)
					With pFieldEdit3
						.Length = 20
						.AliasName = sFieldName
						.Name = sFieldName
						.Type = esriFieldType.esriFieldTypeString
					End With
					pFieldsEdit3.Field(3) = pField3
					
					sFieldName = "Seqn"
					pField3 = New Field
					pFieldEdit3 = CType(pField3, IFieldEdit)
					With pFieldEdit3
						.Length = 8
						.AliasName = sFieldName
						.Name = sFieldName
						.Type = esriFieldType.esriFieldTypeString
					End With
					pFieldsEdit3.Field(4) = pField3
					
					sFieldName = "S5id"
					pField3 = New Field
					pFieldEdit3 = CType(pField3, IFieldEdit)
					With pFieldEdit3
						.Length = 20
						.AliasName = sFieldName
						.Name = sFieldName
						.Type = esriFieldType.esriFieldTypeString
					End With
					pFieldsEdit3.Field(5) = pField3
					
					sFieldName = "Name"
					pField3 = New Field
					pFieldEdit3 = CType(pField3, IFieldEdit)
					With pFieldEdit3
						.Length = 36
						.AliasName = sFieldName
						.Name = sFieldName
						.Type = esriFieldType.esriFieldTypeString
					End With
					pFieldsEdit3.Field(6) = pField3
					
					sFieldName = "Soil"
					pField3 = New Field
					pFieldEdit3 = CType(pField3, IFieldEdit)
					With pFieldEdit3
						.Length = 36
						.AliasName = sFieldName
						.Name = sFieldName
						.Type = esriFieldType.esriFieldTypeString
					End With
					pFieldsEdit3.Field(7) = pField3
					
					pWSF3 = New ShapefileWorkspaceFactory
					pFWorkspace3 = CType(pWSF3.OpenFromFile(sPathName, 0), IFeatureWorkspace)
					pTable3 = pFWorkspace3.CreateTable(mGlobals.sTableLSJoinName, pFields3, Nothing, Nothing, "")
					
					' bFlag becomes True only when bTransFeatGrid is set and the last attribute
					' table has exactly four fields. The branch that uses pTableLayer therefore
					' never runs without the join below.
					If mGlobals.bTransFeatGrid Then
						bFlag = False
						Dim countAttFields As Integer
						Dim pCountTable As ITable
						countAttFields = mGlobals.AttTablesArray.Count
						'Has the graphic Muid for SWAT HU analysis been added to the Att table
						pCountTable = CType(mGlobals.AttTablesArray.Element(countAttFields - 1), ITable)
						If pCountTable.Fields.FieldCount = 4 Then
							bFlag = True
						End If
					End If
					
					If mGlobals.bTransFeatGrid Then
						Dim pMemRelQueryTable As IMemoryRelationshipClassFactory
						pMemRelQueryTable = New MemoryRelationshipClassFactory
						pRasterLayer = mGlobals.pConversionLayer
						pDisplayTable = pRasterLayer
						pTab = pDisplayTable.DisplayTable
						
						mGlobals.pMemRelFact = New MemoryRelationshipClassFactory
						
						'Step 2a. Open memory relate for HYDAmerge (pMergeFClass) and conversionlayer raster
						Dim pMemRelClass As IRelationshipClass
						' The relate links the merged feature class and the conversion raster's
						' display table on the same field, mGlobals.sSelected, one to many.
						pMemRelClass = pMemRelQueryTable.Open("LayertoLayer", mGlobals.pMergeFClass, mGlobals.sSelected, pTab, mGlobals.sSelected, "forward", "backward", esriRelCardinality.esriRelCardinalityOneToMany)
						
						'Join memory relate to conversionlayer raster
						Dim pJoinMemRelToLayer As IDisplayRelationshipClass
						pJoinMemRelToLayer = pRasterLayer
						' A left outer join keeps every raster row, even one with no matching
						' feature, and adds the feature fields to the layer's table that is read
						' below.
						pJoinMemRelToLayer.DisplayRelationshipClass(pMemRelClass, esriJoinType.esriLeftOuterJoin)
						
						' The joined conversion layer is read as a table, so its field list
						' includes the joined feature attributes searched by alias below.
						pTableLayer = CType(mGlobals.pConversionLayer, ITable)
					End If
					
					Dim pSetDispFilt As IQueryFilter
					Dim pSetDispCount As ITable
					
					'bFlag means UMUID has been inserted in the SO Att table - joined polygon layer in RPT scenario
					
					If bFlag Then 'Att table in SO has been joined with FC in RPT scenario
						For i = 0 To iFieldCount - 1
							pProgressBar.Position = i
							pProgressBar.Message = "Reading record " & Str(i) & " of " & Str(iFieldCount)
							pProgressBar.Step()
							pProgressBar.Show()
							
							pCatRow = pVat.GetRow(i)
							
							iHRU = CInt(pCatRow.Value(0))
							iNumRows = CInt(pCatRow.Value(2)) 'num of fc used to convert this HRU
							iVal = CInt(pCatRow.Value(1))
							
							'Iterate through the FC Att table (SO table) for values matching the VAT value
							pSetDispCount = pTableLayer
							
							iCount = pSetDispCount.RowCount(Nothing)
							iNumFields = pSetDispCount.Fields.FieldCount
							iIndex = pSetDispCount.FindField("value")
							iSTMUID = pSetDispCount.FindField(mGlobals.sSelected)
							pSetDispFilt = New QueryFilter
							pSetDispFilt.WhereClause = "VALUE = " & iVal
							pCursor = pSetDispCount.Search(pSetDispFilt, False)
							pCRow = pCursor.NextRow
							' The cursor is released right after the first row is fetched; pCRow
							' stays a separate row object and is still read afterwards.
							System.Runtime.InteropServices.Marshal.ReleaseComObject(pCursor)
							For iZ = 0 To iNumFields - 1
								' Aliases are matched as substrings, so the order of tests
								' matters: "STMUID" must be tested before "MUID" because it
								' contains it. Joined aliases with table prefixes still match.
								sArea = CStr(UCase(CStr(pCRow.Fields.Field(iZ).AliasName)))
								If InStr(sArea, "STMUID") <> 0 Then
									sLUName = CStr(pCRow.Value(iZ) & "")
								ElseIf InStr(sArea, "MUID") <> 0 Then
									sMUID = CStr(pCRow.Value(iZ) & "")
									' A five-character MUID such as "AB123" becomes
									' StateDictionary("AB", "1") & "123". A three-character one
									' ending in "W" becomes that lookup plus "000". Either result
									' replaces any STMUID value read earlier in the same row.
									If Len(sMUID) = 5 Then 'Retain state code
										sLUName = CStr(StateDictionary(Left(sMUID, 2), "1") & Right(sMUID, 3) & "")
									ElseIf Len(sMUID) = 3 Then
										If UCase(Right(sMUID, 1)) = "W" Then 'water bodies have a combination of first 2 numbers from state + 'W'
											sLUName = CStr(StateDictionary(Left(sMUID, 2), "1") & "000")
										End If
									End If
								ElseIf InStr(sArea, "SEQN") <> 0 Then
									sSEQN = CStr(pCRow.Value(iZ) & "")
								ElseIf InStr(sArea, "SEQ") <> 0 Then
									sSEQN = CStr(pCRow.Value(iZ) & "")
								ElseIf InStr(sArea, "SEQNUM") <> 0 Then
									sSEQN = CStr(pCRow.Value(iZ) & "")
								ElseIf InStr(sArea, "S5ID") <> 0 Then
									sS5ID = CStr(pCRow.Value(iZ) & "")
								ElseIf InStr(sArea, "NAME") <> 0 Then
									sNAME = CStr(pCRow.Value(iZ) & "")
								ElseIf InStr(sArea, "COMPNAME") <> 0 Then
									sNAME = CStr(pCRow.Value(iZ) & "")
								End If
							Next iZ
							
							' This uses the same area-percent formula as the landuse case, applied
							' to this VAT row's cell count.
							dblAPEXareaper = (dblAreaFactor * iNumRows * (mGlobals.dDEMCellSize) ^ 2) / mGlobals.dOverlapArea * 100
							
							pRowBuff1 = pTable3.CreateRow
							
							pRowBuff1.Value(1) = iHRU
							pRowBuff1.Value(2) = dblAPEXareaper
							pRowBuff1.Value(3) = sLUName
							pRowBuff1.Value(4) = sMUID
							pRowBuff1.Value(5) = sSEQN
							pRowBuff1.Value(6) = sS5ID
							pRowBuff1.Value(7) = sNAME
							pRowBuff1.Value(8) = "No Data"
							pRowBuff1.Store()
							
						Next i
						pProgressBar.Hide()
						
					Else
						'No Attribute table in FC...sufficient for SSRUN and Grid scenario
						iCountTable = mGlobals.AttTablesArray.Count
						
						' A single attribute table is read once into hashtables keyed by its value
						' column, and the VAT is then resolved by lookup instead of one query per
						' row.
						If iCountTable = 1 Then
							'Case of only landuse x soil categories grid in GSSURGO area
							pSetDispCount = CType(mGlobals.AttTablesArray.Element(0), ITable)
							
							iCount = pSetDispCount.RowCount(Nothing)
							iNumFields = pSetDispCount.Fields.FieldCount
							iIndex = pSetDispCount.FindField("value")
							sTemp = "VALUE"
							' When there is no "value" column, the selected field is used as the
							' key column instead.
							If iIndex = -1 Then
								iIndex = pSetDispCount.FindField(mGlobals.sSelected)
								sTemp = mGlobals.sSelected
							End If
							
							Dim iLenCRow As Integer
							iLenCRow = 0
							' htGridStmuid and htGridMuid are not local to this sub, so the
							' lookups rebuilt here stay available after it returns.
							htGridStmuid = New Hashtable
							iMUID = 0
							htGridMuid = New Hashtable
							iSEQN = 0
							htSEQN = New Hashtable
							vname = New Hashtable
							iS5ID = 0
							htSoilNAME = New Hashtable
							iName = 0
							bHT = New Hashtable
							pCursor = pSetDispCount.Search(Nothing, False)
							pCRow = pCursor.NextRow
							' Only the first row is scanned to find column positions, and aliases
							' must match exactly here. A position of 0 is treated below as "column
							' absent", so a matching column at index 0 is never loaded.
							If Not pCRow Is Nothing Then
								For iZ = 0 To iNumFields - 1
									sArea = CStr(UCase(CStr(pCRow.Fields.Field(iZ).AliasName)))
									If sArea = "STMUID" Then
										sLUName = CStr(pCRow.Value(iZ) & "")
										iLenCRow = iZ
									ElseIf sArea = "MUID" Then
										sMUID = CStr(pCRow.Value(iZ) & "")
										iMUID = iZ
										If Len(sMUID) = 5 Then 'Retain state code
											sLUName = CStr(StateDictionary(Left(sMUID, 2), "1") & Right(sMUID, 3) & "")
										ElseIf Len(sMUID) = 3 Then
											If UCase(Right(sMUID, 1)) = "W" Then 'water bodies have a combination of first 2 numbers from state + 'W'
												sLUName = CStr(StateDictionary(Left(sMUID, 2), "1") & "000")
											End If
										End If
									ElseIf sArea = "SEQN" Then
										sSEQN = CStr(pCRow.Value(iZ) & "")
										iSEQN = iZ
									ElseIf sArea = "SEQ" Then
										sSEQN = CStr(pCRow.Value(iZ) & "")
										iSEQN = iZ
									ElseIf sArea = "SEQNUM" Then
										sSEQN = CStr(pCRow.Value(iZ) & "")
										iSEQN = iZ
									ElseIf sArea = "S5ID" Then
										sS5ID = CStr(pCRow.Value(iZ) & "")
										iS5ID = iZ
									ElseIf sArea = "NAME" Then
										sNAME = CStr(pCRow.Value(iZ) & "")
										iName = iZ
									ElseIf sArea = "COMPNAME" Then
										sNAME = CStr(pCRow.Value(iZ) & "")
										iName = iZ
									End If
								Next iZ
							End If
							
							' Hashtable.Add raises an error on a repeated key, so a duplicate key
							' value in the attribute table ends the run through ErrorHandler.
							Do While Not pCRow Is Nothing
								If iLenCRow > 0 Then
									htGridStmuid.Add(pCRow.Value(iIndex), pCRow.Value(iLenCRow) & "")
								End If
								If iMUID > 0 Then
									sMUID = CStr(pCRow.Value(iMUID) & "")
									htGridMuid.Add(pCRow.Value(iIndex), sMUID)
									' Missing STMUID entries read as empty strings. The derived
									' state code then overrides them for five-character MUIDs and
									' three-character MUIDs ending in "W". Setting Item adds the
									' key if it is not there yet.
									sLUName = CStr(htGridStmuid.Item(pCRow.Value(iIndex)) & "")
									If Len(sMUID) = 5 Then
										sLUName = CStr(StateDictionary(Left(sMUID, 2), "1") & Right(sMUID, 3) & "")
									ElseIf Len(sMUID) = 3 Then
										If UCase(Right(sMUID, 1)) = "W" Then 'water bodies have a combination of first 2 numbers from state + 'W'
											sLUName = CStr(StateDictionary(Left(sMUID, 2), "1") & "000")
										End If
									End If
									htGridStmuid.Item(pCRow.Value(iIndex)) = sLUName
								End If
								If iSEQN > 0 Then
									htSEQN.Add(pCRow.Value(iIndex), pCRow.Value(iSEQN) & "")
								End If
								If iS5ID > 0 Then
									htSoilNAME.Add(pCRow.Value(iIndex), pCRow.Value(iS5ID) & "")
								End If
								If iName > 0 Then
									bHT.Add(pCRow.Value(iIndex), pCRow.Value(iName) & "")
								End If
								pCRow = pCursor.NextRow
							Loop
							
							' The VAT is now walked with a cursor instead of by object ID, and i
							' only drives the progress display.
							ic = pVat.Search(Nothing, False)
							pRow = ic.NextRow
							i = 0
							Do While Not pRow Is Nothing
								pProgressBar.Position = i
								pProgressBar.Message = "Reading record " & Str(i) & " of " & Str(iFieldCount)
								pProgressBar.Step()
								pProgressBar.Show()
								
								iHRU = CInt(pRow.Value(0))
								iNumRows = CInt(pRow.Value(2)) 'num of fc used to convert this HRU
								iVal = CInt(pRow.Value(1))
								If iLenCRow > 0 Then
									' Lookups use a boxed Integer, which matches only keys stored
									' as Integer with the same value. A missing key gives Nothing,
									' which CStr turns into an empty string.
									sLUName = CStr(htGridStmuid.Item(CInt(iVal)))
								End If
								If iMUID > 0 Then
									sMUID = CStr(htGridMuid.Item(CInt(iVal)))
									sLUName = CStr(htGridStmuid.Item(CInt(iVal)))
								End If
								If iSEQN > 0 Then
									sSEQN = CStr(htSEQN.Item(CInt(iVal)))
								End If
								If iS5ID > 0 Then
									sS5ID = CStr(htSoilNAME.Item(CInt(iVal)))
								End If
								If iName > 0 Then
									sNAME = CStr(bHT.Item(CInt(iVal)))
								End If
								' This uses the same area-percent formula, applied to this VAT
								' row's cell count.
								dblAPEXareaper = (dblAreaFactor * iNumRows * (mGlobals.dDEMCellSize) ^ 2) / mGlobals.dOverlapArea * 100
								
								pRowBuff1 = pTable3.CreateRow
								
								pRowBuff1.Value(1) = iHRU
								pRowBuff1.Value(2) = dblAPEXareaper
								pRowBuff1.Value(3) = sLUName
								pRowBuff1.Value(4) = sMUID
								pRowBuff1.Value(5) = sSEQN
								pRowBuff1.Value(6) = sS5ID
								pRowBuff1.Value(7) = sNAME
								pRowBuff1.Value(8) = "No Data"
								pRowBuff1.Store()
								
								i = i + 1
								pRow = ic.NextRow
							Loop
						Else 'Case of multiple grids with landuse or landsoil
							
							' With several attribute tables, every table is queried for each VAT
							' row, which costs one search per table per row.
							For i = 0 To iFieldCount - 1
								pProgressBar.Position = i
								pProgressBar.Message = "Reading record " & Str(i) & " of " & Str(iFieldCount)
								pProgressBar.Step()
								pProgressBar.Show()
								
								pCatRow = pVat.GetRow(i)
								
								iHRU = CInt(pCatRow.Value(0))
								iNumRows = CInt(pCatRow.Value(2)) 'num of fc used to convert this HRU
								iVal = CInt(pCatRow.Value(1))
								
								' Tables are tried in array order, and the first one with a
								' matching key supplies the record before Exit For. Later tables
								' are not consulted for that row.
								For k = 0 To iCountTable - 1
									pSetDispCount = CType(mGlobals.AttTablesArray.Element(k), ITable)
									iCount = pSetDispCount.RowCount(Nothing)
									iNumFields = pSetDispCount.Fields.FieldCount
									iIndex = pSetDispCount.FindField("value")
									sTemp = "VALUE"
									If iIndex = -1 Then
										iIndex = pSetDispCount.FindField(mGlobals.sSelected)
										sTemp = mGlobals.sSelected
									End If
									pFilter13 = New QueryFilter
									' The key column name picked above forms the filter, so a VAT
									' value of 7 gives "VALUE = 7" or "<sSelected> = 7".
									pFilter13.WhereClause = sTemp & " = " & iVal
									pCursor = pSetDispCount.Search(pFilter13, False)
									pCRow = pCursor.NextRow
									System.Runtime.InteropServices.Marshal.ReleaseComObject(pCursor)
									' A VAT value found in no table produces no output record, so
									' the output can have fewer rows than the VAT.
									If Not pCRow Is Nothing Then
										For iZ = 0 To iNumFields - 1
											sArea = CStr(UCase(CStr(pCRow.Fields.Field(iZ).AliasName)))
											If sArea = "STMUID" Then
												sLUName = CStr(pCRow.Value(iZ) & "")
											ElseIf sArea = "MUID" Then
												sMUID = CStr(pCRow.Value(iZ) & "")
												If Len(sMUID) = 5 Then 'Retain state code
													sLUName = CStr(StateDictionary(Left(sMUID, 2), "1") & Right(sMUID, 3) & "")
												ElseIf Len(sMUID) = 3 Then
													If UCase(Right(sMUID, 1)) = "W" Then 'water bodies have a combination of first 2 numbers from state + 'W'
														sLUName = CStr(StateDictionary(Left(sMUID, 2), "1") & "000")
													End If
												End If
											ElseIf sArea = "SEQN" Then
												sSEQN = CStr(pCRow.Value(iZ) & "")
											ElseIf sArea = "SEQ" Then
												sSEQN = CStr(pCRow.Value(iZ) & "")
											ElseIf sArea = "SEQNUM" Then
												sSEQN = CStr(pCRow.Value(iZ) & "")
											ElseIf sArea = "S5ID" Then
												sS5ID = CStr(pCRow.Value(iZ) & "")
											ElseIf sArea = "NAME" Then
												sNAME = CStr(pCRow.Value(iZ) & "")
											ElseIf sArea = "COMPNAME" Then
												sNAME = CStr(pCRow.Value(iZ) & "")
											End If
										Next iZ
										' The area percent is computed only for matched rows,
										' using the same formula as the other branches.
										dblAPEXareaper = (dblAreaFactor * iNumRows * (mGlobals.dDEMCellSize) ^ 2) / mGlobals.dOverlapArea * 100

										pRowBuff1 = pTable3.CreateRow

										pRowBuff1.Value(1) = iHRU
										pRowBuff1.Value(2) = dblAPEXareaper
										pRowBuff1.Value(3) = sLUName
										pRowBuff1.Value(4) = sMUID
										pRowBuff1.Value(5) = sSEQN
										pRowBuff1.Value(6) = sS5ID
										pRowBuff1.Value(7) = sNAME
										pRowBuff1.Value(8) = "No Data"
										pRowBuff1.Store()
										
										Exit For
										
									End If
								Next k
								
							Next i
						End If '...iCountTable = 1?
						' The progress bar is hidden once for both non-joined paths. Clearing
						' pCursor drops this sub's reference to the last search cursor.
						pProgressBar.Hide()
						pCursor = Nothing
					End If
			End Select
			
			Exit Sub
ErrorHandler: 
			' Any failure, including a missing field, a duplicate key or a failed table creation,
			' is reported with the routine name and the Erl line. Rows already stored stay in the
			' new table.
			HandleError(True, "CreateOutputFilesDbase " & "LUGridShp.vb " & GetErrorLineNumberString(Erl), Err.Number, Err.Source, Err.Description, 4, 0, 0, 0, 0)
		End Sub
		
	End Module
