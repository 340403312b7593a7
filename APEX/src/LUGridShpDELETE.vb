' Clips a land use or soils raster to the watershed boundary and judges how much of the watershed
' it covers, and sets up the default raster analysis environment from the watershed grid.
' SetEnvironmentToDEM stores the averaged cell size and the squared unit factor in mGlobals.
' ClipRaster uses both of them to turn cell counts into areas, so its figures depend on
' SetEnvironmentToDEM having run first. ClipRaster returns the clipped raster, or Nothing when
' coverage is too low, and shows a message box with the overlap figures.
Option Strict Off
Option Explicit On 

Imports System
Imports ESRI.ArcGIS.Geodatabase
Imports ESRI.ArcGIS.DataSourcesGDB
Imports ESRI.ArcGIS.Geometry
Imports ESRI.ArcGIS.Geoprocessor
Imports ESRI.ArcGIS.DataManagementTools
Imports ESRI.ArcGIS.CatalogUI
Imports ESRI.ArcGIS.Catalog
Imports ESRI.ArcGIS.Framework
Imports ESRI.ArcGIS.SpatialAnalystTools
Imports ESRI.ArcGIS.ArcMapUI
Imports ESRI.ArcGIS.Display
Imports ESRI.ArcGIS.Carto
Imports ESRI.ArcGIS.SystemUI
Imports ESRI.ArcGIS.DataSourcesRaster
Imports ESRI.ArcGIS.Controls
Imports ESRI.ArcGIS.SpatialAnalyst
Imports ESRI.ArcGIS.GeoAnalyst
Imports ESRI.ArcGIS.ADF
Imports ESRI.ArcGIS.Editor
Imports ESRI.ArcGIS.esriSystem
Imports System.Math
Imports System.Windows


Partial Module LUGridShp

	''' <summary>
	''' Returns the mask-clipped raster only when sCaseType is "landuse" or "landsoil" and overlap
	''' is at least 95%. Returns Nothing when there is no overlap, when overlap is below 95%, or
	''' when sCaseType is any other value, and sets mGlobals.dArea and dOverlapArea as side effects.
	''' </summary>
	Function ClipRaster(ByVal pRaster As IRaster, ByVal pMask As IGeoDataset) As IRaster
		On Error GoTo Err_ClipRaster
		Dim pFrameRes As Double
		Dim percent As Double
		Dim dTotalCells As Double


		' The message does not end the function, so a Nothing mask still reaches the extraction
		' call below.
		If pMask Is Nothing Then
			MsgBox("there is no watershed boundary", MsgBoxStyle.Critical, "ERROR")
		End If

		' Nearest neighbour keeps the class codes of a categorical raster unchanged if the raster
		' is resampled.
		pRaster.ResampleMethod = rstResamplingTypes.rstResamplingNearestNeighbor


		Dim pExtractionOp As IExtractionOp = New RasterExtractionOp
		Dim pClipGeodataset As IGeoDataset
		Dim pIsNullGeoDs As IGeoDataset
		Dim pOutputRaster As IRaster
		Dim pFeatureClass As IFeatureClass

		pClipGeodataset = pExtractionOp.Raster(pRaster, pMask)

		Dim pRasIsNull As ILogicalOp = New RasterMathOps
		' The IsNull raster holds 1 where the clip is NoData and 0 where it has data, so its
		' attribute table has at most the values 0 and 1.
		pIsNullGeoDs = pRasIsNull.IsNull(pClipGeodataset)

		' This assignment from IGeoDataset to IRaster relies on Option Strict Off to cast at run
		' time.
		pOutputRaster = pIsNullGeoDs

		Dim pRasLayer As IRasterLayer = New RasterLayer
		pRasLayer.CreateFromRaster(pOutputRaster)

		pFeatureClass = pMask

		mGlobals.dArea = LULSfunctions.dFeatureClassArea(pFeatureClass)

		Dim nTotalRows As Double, nTotalCols As Double
		Dim val As Integer
		Dim iFieldval As Integer, iFieldcount As Integer	   'indexes of the fields

		nTotalRows = pRasLayer.RowCount                     'total rows of the watershed grid
		nTotalCols = pRasLayer.ColumnCount                  'total columns of the watershed grid
		' The frame cell count covers both data cells and NoData cells of the clipped extent.
		dTotalCells = nTotalRows * nTotalCols


		Dim pTable As ITable = pRasLayer
		Dim pRow As IRow
		iFieldval = pTable.FindField("value")          'find the index of the "value" field
		iFieldcount = pTable.FindField("count")        'find the index of the "Count" field

		' Only the first table row is read. When it is value 0, its count gives the overlap.
		' Otherwise no data cell was listed first, and pFrameRes is the NoData area.
		pRow = pTable.GetRow(0)
		val = CInt(pRow.Value(iFieldval))
		If val = 0 Then
			' For example, with cell size 30, area factor 1, a 100 by 100 frame and a value-0
			' count of 6000: overlap is 6000*900 = 5,400,000 and pFrameRes is 9,000,000 -
			' 5,400,000 = 3,600,000.
			mGlobals.dOverlapArea = pRow.Value(iFieldcount) * mGlobals.dblAreaFactor * mGlobals.dDEMCellSize ^ 2
			pFrameRes = dTotalCells * mGlobals.dDEMCellSize ^ 2 * mGlobals.dblAreaFactor - mGlobals.dOverlapArea
			' dArea is scaled by 10000 before dividing. With the numbers above and dArea 600,
			' percent is 5,400,000/6,000,000*100 = 90.
			percent = mGlobals.dOverlapArea / (mGlobals.dArea * 10000.0#) * 100.0#
		Else
			pFrameRes = pRow.Value(iFieldcount) * mGlobals.dDEMCellSize ^ 2 * mGlobals.dblAreaFactor
		End If

		' The NoData area equals the whole frame only when every cell is NoData. The comparison is
		' exact floating point.
		If pFrameRes = mGlobals.dblAreaFactor * dTotalCells * mGlobals.dDEMCellSize ^ 2 Then
			MsgBox("There is no overlap with the watershed grid", MsgBoxStyle.Information, "ArcAPEX")
			ClipRaster = Nothing
			Exit Function
		End If


		' If the first row was value 1 but did not fill the frame, percent is still 0 and falls in
		' the under-95 branch. The thresholds are: under 95 is rejected, 95 up to 99.9 is accepted
		' with a coverage warning, and 99.9 or more is accepted.
		Select Case mGlobals.sCaseType
			Case "landuse"
				If percent < 95.0# Then
					ClipRaster = Nothing
					MsgBox("The percentage of overlap between the land use dataset and the watershed is only: " & Format(percent, "0.00") & "%" & vbCr & "You must have greater than 95% overlap to continue.", MsgBoxStyle.Information, "Info")
				ElseIf percent >= 95.0# And percent < 99.9 Then
					ClipRaster = pClipGeodataset
					MsgBox("The landuse data have been succesfully loaded and clipped to" & vbCr & "the watershed boundary." & vbCr & vbCr & "CLIP DATA" & vbCr & "Overlap area (in map units): " & mGlobals.dOverlapArea & vbCr & "Percentage of overlap: " & Format(percent, "0.00") & "%" & vbCr & "NoData area (in map units): " & pFrameRes & vbCr & vbCr & "Overlap of < 100% may result in some subbasins without any land use data overlap. This will result in a failure of the data overlay process. Please go back and ensure that all of your subbasins are covered by your land use dataset before proceeding.", MsgBoxStyle.Information, "ArcAPEX")
				Else
					ClipRaster = pClipGeodataset
					MsgBox("The landuse data have been succesfully loaded and clipped to" & vbCr & "the watershed boundary." & vbCr & vbCr & "CLIP DATA" & vbCr & "Overlap area (in map units): " & mGlobals.dOverlapArea & vbCr & "Percentage of overlap: " & Format(percent, "0.00") & "%" & vbCr & "NoData area (in map units): " & pFrameRes, MsgBoxStyle.Information, "Info")
				End If
			Case "landsoil"
				If percent < 95.0# Then
					ClipRaster = Nothing
					MsgBox("The percentage of overlap between the soils dataset and the watershed is only: " & Format(percent, "0.00") & "%" & vbCr & "You must have greater than 95% overlap to continue.", MsgBoxStyle.Information, "Info")
				ElseIf percent >= 95.0# And percent < 99.9 Then
					ClipRaster = pClipGeodataset
					MsgBox("The soils data have been succesfully loaded and clipped to" & vbCr & "the watershed boundary." & vbCr & vbCr & "CLIP DATA" & vbCr & "Overlap area (in map units): " & mGlobals.dOverlapArea & vbCr & "Percentage of overlap: " & Format(percent, "0.00") & "%" & vbCr & "NoData area (in map units): " & pFrameRes & vbCr & vbCr & "Overlap of < 100% may result in some subbasins without any soils data overlap. This will result in a failure of the data overlay process. Please go back and ensure that all of your subbasins are covered by your soils dataset before proceeding.", MsgBoxStyle.Information, "ArcAPEX")
				Else
					ClipRaster = pClipGeodataset
					MsgBox("The soils data have been succesfully loaded and clipped to" & vbCr & "the watershed boundary." & vbCr & vbCr & "CLIP DATA" & vbCr & "Overlap area (in map units): " & mGlobals.dOverlapArea & vbCr & "Percentage of overlap: " & Format(percent, "0.00") & "%" & vbCr & "NoData area (in map units): " & pFrameRes, MsgBoxStyle.Information, "Info")
				End If
		End Select

		System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor


		Exit Function

' The function returns whatever it had been assigned, which is Nothing if the error came before
' the Select Case.
Err_ClipRaster:
		MsgBox(Err.Description)
		Exit Function
	End Function


	''' <summary>
	''' Builds a RasterAnalysis environment from the watershed grid in the raster personal
	''' geodatabase and makes it the default for later raster operations. It also sets dDEMCellSize,
	''' dblXYFactor and dblAreaFactor.
	''' </summary>
	Sub SetEnvironmentToDEM()

		On Error GoTo Err_SetEnvironmentToDEM
		Dim outFC As IDataset
		Dim pFeatureWorkspace As IFeatureWorkspace
		Dim pFWorkspace As IWorkspace
		Dim pGeoDS As IGeoDataset
		Dim dCellsize As IPnt

		Dim m_strWorkspace As String
		Dim wsnWorkspaceFactory As IWorkspaceFactory
		Dim wsnRasWksEx As IRasterWorkspaceEx

		Dim pWsnRasDS As IRasterDataset
		Dim pWsnRasLayer As IRasterLayer
		Dim pTempRasterGeoDS As IGeoDataset
		Dim pRasterProps As IRasterProps

		' Any earlier environment is reset before a new one replaces it below.
		If mGlobals.pRasAnEnv Is Nothing Then
		Else
			mGlobals.pRasAnEnv.Reset()
		End If


		' Get the DEM to make the watershed grid

		m_strWorkspace = m_wsnRasGDB & ".mdb"
		' The path is m_wsnRasGDB plus ".mdb", opened as an Access personal geodatabase, and the
		' raster opened from it is named by m_wsnWshdGrid.
		wsnWorkspaceFactory = New AccessWorkspaceFactory
		wsnRasWksEx = wsnWorkspaceFactory.OpenFromFile(m_strWorkspace, 0)
		pWsnRasDS = wsnRasWksEx.OpenRasterDataset(m_wsnWshdGrid)

		pWsnRasLayer = New RasterLayer
		pWsnRasLayer.CreateFromDataset(pWsnRasDS)
		pTempRasterGeoDS = pWsnRasLayer.Raster

		mGlobals.pRasAnEnv = New RasterAnalysisClass
		mGlobals.pRasAnEnv.Reset()
		pRasterProps = pTempRasterGeoDS

		' ----------------------------------------------------------------------------
		' sets the raster cell size of the new dei raster to be made

        'Get the average celll size of the watershed grid
        dCellsize = pRasterProps.MeanCellSize
		' X and Y mean cell sizes are averaged into one square size, so 30 and 31 give 30.5.
		' ClipRaster squares this value to get cell area.
		pRasAnEnv.SetCellSize(ESRI.ArcGIS.GeoAnalyst.esriRasterEnvSettingEnum.esriRasterEnvValue, (dCellsize.X + dCellsize.Y) / 2)
		mGlobals.dDEMCellSize = (dCellsize.X + dCellsize.Y) / 2


		' Get the X/Y Unit conversion factors
		mGlobals.dblXYFactor = LULSfunctions.unit_XYFactor(pWsnRasDS)
		' The area factor is the square of the linear factor, so a linear factor of 2 gives an
		' area factor of 4. ClipRaster multiplies cell counts by this value.
		mGlobals.dblAreaFactor = mGlobals.dblXYFactor ^ 2

		' Set the output grid frame to be the same as the Raster  file (Must have a minimum size to
		' work otherwise there is as problem w/ the watershed frame being too small.) So this method will
		' be used for the moment. Other methods to resolve this issue will be examined later.
		' ----------------------------------------------------------------------------
		' sets the coordinate system frame borders for both processes
		' ----------------------------------------------------------------------------

		pFWorkspace = openAccessWorkspace(m_wsnOutGDB)


		pFeatureWorkspace = pFWorkspace
		'------------------------------------
		' Get Property Bounds
		'------------------------------------
		pGeoDS = CType(outFC, IGeoDataset)
		'------------------------------------
		mGlobals.pRasAnEnv.SetExtent(esriRasterEnvSettingEnum.esriRasterEnvValue, pTempRasterGeoDS.Extent)

		' Outputs take the watershed grid's extent and spatial reference, so later rasters line up
		' with it.
		mGlobals.pRasAnEnv.OutSpatialReference = pTempRasterGeoDS.SpatialReference

		' ----------------------------------------------------------------------------
		mGlobals.pRasAnEnv.SetAsNewDefaultEnvironment()
		' ----------------------------------------------------------------------------

		Exit Sub
Err_SetEnvironmentToDEM:
		' Erl supplies the numbered line where the error was raised, and this goes into the report
		' text.
		LuErrorHandling.HandleError(True, "setenvironment LUGridShp.vb " & GetErrorLineNumberString(Erl), Err.Number, Err.Source, Err.Description, 4, m_ParentHWND, 0, 0, 0)
		Exit Sub
	End Sub
End Module
