' Snaps a clicked map point to the nearest feature of a point layer and selects that feature.
' SelectByShape delegates to Snap and then refreshes the focus map. Snap fills a feature cache
' around the point and widens its radius until it finds features. It picks the closest cached
' feature, recovers the layer feature at that location through feat_findSamePoint, and selects it
' by its first field. The global gxe_btnIDClicked decides whether the selection is replaced or
' added to.
Option Strict Off
Option Explicit On

Imports System
Imports ESRI.ArcGIS.Catalog
Imports ESRI.ArcGIS.CatalogUI
Imports ESRI.ArcGIS.Carto
Imports ESRI.ArcGIS.Controls
Imports ESRI.ArcGIS.Framework
Imports ESRI.ArcGIS.Geodatabase
Imports ESRI.ArcGIS.Geometry
Imports ESRI.ArcGIS.ArcMapUI
Imports ESRI.ArcGIS.DataSourcesFile
Imports ESRI.ArcGIS.esriSystem
Imports System.Runtime.InteropServices.Marshal
Imports System.Data.OleDb
Imports System.Math
Imports System.Windows.Forms.FormWindowState
Imports ESRI.ArcGIS.Display

Module mSnapAgent

	''' <summary>
	''' Snap takes Tolerance ByVal, so the radius growth inside Snap never changes the caller's
	''' Tolerance.
	''' </summary>
	Sub SelectByShape(ByRef pApp As IApplication, ByRef pTargetFL As IFeatureLayer, ByRef pPnt As IPoint, ByRef Tolerance As Double, ByRef SizeIncrement As Double, Optional ByRef OnlyOne As Boolean = True)
		Dim pAV As IActiveView
		Dim pMxDoc As IMxDocument
		
		pMxDoc = pApp.Document
		pAV = pMxDoc.FocusMap
		Call Snap(pApp, pTargetFL, pPnt, Tolerance, SizeIncrement, OnlyOne)
		
		pAV.Refresh()
	End Sub
	
	Private Function Snap(ByRef pApp As IApplication, ByRef pTargetFL As IFeatureLayer, ByVal pPoint As IPoint, ByVal Tolerance As Double, ByRef SizeIncrement As Double, Optional ByRef OnlyOne As Boolean = True) As Boolean
        On Error GoTo ErrHandler
		
		
		Dim pApHruFCls As IFeatureClass
		Dim pProxOp As IProximityOperator
		Dim pFCache As IFeatureCache
		Dim feat As IFeature
		Dim pQFilter As IQueryFilter
		Dim pFSlct As IFeatureSelection
		Dim pGeom As IGeometry
		Dim pPoly As ITopologicalOperator
		Dim pTemp As IPoint
		Dim pMxDoc As IMxDocument
		Dim pFeat As IFeature
		Dim pAV As IActiveView
		Dim dist As Double
		Dim minDist As Double
		Dim minDistIdx As Short
		Dim i As Short
		
		pMxDoc = pApp.Document
		pAV = pMxDoc.ActiveView
		pQFilter = New QueryFilter
		
		pFSlct = CType(pTargetFL, IFeatureSelection)
		
		'Check the associated feature class
		'set the feature class for searching
		pGeom = pPoint
		' Distances in the scan below are measured from the clicked point itself.
		pProxOp = pPoint
		' minDistIdx starts at 0 and is replaced by the index of the nearest cached feature.
		minDist = Double.MaxValue
		
		'Check the feature class type
        If pTargetFL.FeatureClass Is Nothing Then
            Exit Function
        End If
		' Only point layers are handled, and every early exit returns False, the Boolean default.
		If pTargetFL.FeatureClass.ShapeType <> esriGeometryType.esriGeometryPoint Then
			Exit Function
		End If
		' With no features the cache could never fill, so the widening loop below would never end.
		If pTargetFL.FeatureClass.FeatureCount(Nothing) = 0 Then
			Exit Function
		End If
		
		pFCache = New FeatureCache
		pFCache.Initialize(pPoint, Tolerance)
		pFCache.AddFeatures(pTargetFL.FeatureClass)
		
		' This is a single wider retry, for example a tolerance of 5 becomes 50.
		If Not pFCache.Contains(pPoint) Then
			pFCache.Initialize(pPoint, Tolerance * 10)
			pFCache.AddFeatures(pTargetFL.FeatureClass)
		End If
		
		'There is no Vertex in the tolerance

		While pFCache.Count <= 0
            ' If the wider retry is also empty, growth restarts from the original tolerance. For
            ' example, with a tolerance of 5 and an increment of 2, the radii tried are 5, 50, 7,
            ' 9 and so on, until a feature is cached.
            Tolerance = Tolerance + SizeIncrement
			pFCache.Initialize(pPoint, Tolerance)
			pFCache.AddFeatures(pTargetFL.FeatureClass)
		End While
		
		' Only a strictly smaller distance replaces the best, so ties keep the earlier cached
		' feature. The first feature always wins against Double.MaxValue.
		For i = 0 To pFCache.Count - 1
			pFeat = pFCache.Feature(i)
			pTemp = pFeat.Shape
			pPoly = pTemp
			pGeom = pPoly.Buffer(0)
			dist = pProxOp.ReturnDistance(pGeom)
			
			If dist < minDist Then
				minDistIdx = i
				minDist = dist
			End If
		Next i
		
		pFeat = pFCache.Feature(minDistIdx)
		pTemp = pFeat.Shape
		pPoly = pTemp
		pGeom = pPoly.Buffer(0)
		' The proximity operator now works from the chosen feature, giving the point on it nearest
		' the click.
		pProxOp = pGeom
        pTemp = pProxOp.ReturnNearestPoint(pPoint, esriSegmentExtension.esriNoExtension)
		
		If Not pTemp Is Nothing Then
			feat = feat_findSamePoint(pTargetFL, pTemp)
			If Not feat Is Nothing Then
				' Str adds a leading space for non-negative numbers, so a first field named
				' OBJECTID with value 12 gives "OBJECTID= 12".
				pQFilter.WhereClause = feat.Fields.Field(0).Name & "=" & Str(feat.Value(0))
                ' Redefine always replaces the selection. Select replaces or adds depending on
                ' OnlyOne. Any other button value selects nothing, yet Snap still returns True.
                If gxe_btnIDClicked = mxeBTN.mxeBTN_redefine Then
                    pFSlct.SelectFeatures(pQFilter, esriSelectionResultEnum.esriSelectionResultNew, True)
                    pAV.Refresh()
                    pMxDoc.UpdateContents()
                ElseIf gxe_btnIDClicked = mxeBTN.mxeBTN_select Then
                    If OnlyOne = True Then
                        pFSlct.SelectFeatures(pQFilter, esriSelectionResultEnum.esriSelectionResultNew, True)
                    Else
                        pFSlct.SelectFeatures(pQFilter, esriSelectionResultEnum.esriSelectionResultAdd, True)
                    End If
                    pAV.Refresh()
                    pMxDoc.UpdateContents()
                End If
			Else
				' If no layer feature matches the snapped location, the selection is left
				' untouched.
				Snap = False
				Exit Function
			End If
		End If
		
		Snap = True
        Exit Function
ErrHandler:
        ' Any runtime error lands here, and Snap returns False after the message.
        MsgBox("Point has not been selected properly.", MsgBoxStyle.Information + MsgBoxStyle.OKOnly, "ArcAPEX")
	End Function
	
End Module
