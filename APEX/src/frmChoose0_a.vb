' Lets the user pick raster layers or feature layers from the current ArcMap map and turns the
' pick into one clipped Land Use/Land Soil grid. The option buttons fill and show one of two list
' boxes, and a selection enables the Open button. Its click handler gathers the chosen layers into
' shared module state (inputArray, AttTablesArray, arrayFields, pGeneralRaster). Several raster
' picks are merged first; the raster is then clipped to the watershed polygons, saved as a GRID
' and added to the map. Feature picks are merged when several, then handed to frmChoose0_a_1,
' which reads the same shared arrays.
Option Strict Off
Option Explicit On

Imports System.Windows.Forms
Imports System.Runtime.InteropServices
Imports System.IO

Imports ESRI.ArcGIS.ArcMapUI
Imports ESRI.ArcGIS.Framework
Imports ESRI.ArcGIS.Carto
Imports ESRI.ArcGIS.Catalog
Imports ESRI.ArcGIS.esriSystem

Imports ESRI.ArcGIS.DataSourcesRaster
Imports ESRI.ArcGIS.Controls
Imports ESRI.ArcGIS.Geodatabase
Imports ESRI.ArcGIS.DataSourcesFile
Imports ESRI.ArcGIS.DataManagementTools


Public Class frmChoose0_a
    Inherits System.Windows.Forms.Form



    ''' <summary>
    ''' Takes the raster path or the feature path depending on which list box is visible; either
    ''' path hides and closes the form and clears the shared state unless an early Exit Sub is hit
    ''' first.
    ''' </summary>
    Private Sub cmdOpen3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOpen3.Click
        On Error GoTo ErrHandler
        bFlag2 = True
        ' Slots start at 1 because j and k are incremented before use, so slot 0 stays empty and
        ' more than 50 selections raise an out-of-range error handled by ErrHandler.
        Dim valArray(50) As String
        Dim namArray(50) As String
        Dim i As Integer
        Dim j, k As Integer
        Dim bFileExists As Boolean
        Dim firstTable As ITable
        Dim comment As String


        inputArray = New ESRI.ArcGIS.esriSystem.ArrayClass
        AttTablesArray = New ESRI.ArcGIS.esriSystem.ArrayClass

        j = 0
        k = 0

        Dim vPathArray(50) As String
        If ListBox1.Visible = True Then
            Dim pLayer As ILayer
            Dim pMapLayers As IMap
            Dim iLayerCount As Integer
            Dim pMxDocument As IMxDocument
            Dim pRasterLayer As IRasterLayer
            Dim m As Integer

            Dim sTemp As String
            Dim ok As Boolean

            Dim pOutRaster As IRaster
            Dim pPolygonFeatClass As IFeatureClass
            Dim pFWS As IFeatureWorkspace
            Dim pPolyGeoDs As IGeoDataset, pGeoDSClip As IGeoDataset
            Dim pMxDoc As IMxDocument
            Dim pRasBandColl As IRasterBandCollection
            Dim pDataset As IDataset
            Dim pRasterDataset As IRasterDataset
            Dim pRstLayer As IRasterLayer
            Dim pRasterWorkspace As IRasterWorkspace
            Dim lpWorkspace As IWorkspace, strPath As String
            Dim pWsF As IWorkspaceFactory


            ' Each selected name is compared with every layer of the focus map; j counts
            ' selections while k counts matching layers.
            For i = 0 To ListBox1.SelectedItems.Count - 1
                j = j + 1
                valArray(j) = ListBox1.SelectedItems.Item(i)

                pMxDocument = m_pApp.Document
                pMapLayers = pMxDocument.FocusMap
                iLayerCount = pMapLayers.LayerCount

                If iLayerCount > 0 Then
                    For m = 0 To iLayerCount - 1
                        pLayer = pMapLayers.Layer(m)
                        If pLayer.Name = valArray(j) Then
                            k = k + 1
                            pRasterLayer = pLayer
                            pGeneralRaster = pRasterLayer.Raster
                            bFileExists = CheckVAT(pRasterLayer)
                            ' A raster for which CheckVAT returns False ends the run here, leaving
                            ' the form open and the shared state uncleared.
                            If Not bFileExists Then Exit Sub
                            If sCaseType = "landsoil" Then
                                firstTable = pRasterLayer
                                AttTablesArray.Add(firstTable)
                            End If
                            sTemp = pRasterLayer.FilePath
                            ' The workspace path and the StrFileName value read right after
                            ' strWorkspacePath share index k, so MergeGridsFromView gets folder
                            ' and name pairs that line up; the layer name in valArray(k) is
                            ' overwritten.
                            vPathArray(k) = strWorkspacePath(sTemp)
                            valArray(k) = StrFileName
                        End If
                    Next
                End If

            Next

            arrayFields = CheckAndAddFieldsToArray(inputArray)
            ' Merging runs only when more than one item was selected, so a single grid goes
            ' straight to clipping; Counter must be positive for either step.
            If j > 1 And bFileExists And Counter > 0 And arrayFields.Count > 0 Then
                comment = "This file is used for storing the result of merging grids"
                DeleteExistentFile(sMergesLocation, sMergedGridsName, "IRasterDataset", comment)
                Call MergeGridsFromView(vPathArray, valArray, j)
            End If

            ' Runs whether or not a merge happened, clipping pGeneralRaster as left by the loop or
            ' by MergeGridsFromView.
            If bFileExists And Counter > 0 And arrayFields.Count > 0 Then

                lpWorkspace = APEX.openAccessWorkspace(m_wsnOutGDB)
                pFWS = lpWorkspace
                ' The watershed polygons from the output geodatabase are the clip boundary.
                pPolygonFeatClass = pFWS.OpenFeatureClass(sWshdShpName)
                pPolyGeoDs = pPolygonFeatClass
                pGeoDSClip = pGeneralRaster
                ok = True
                If ok = False Then Exit Sub
                pOutRaster = APEX.ClipRaster(pGeneralRaster, pPolyGeoDs)
                ' A Nothing result ends the run with the form still open.
                If pOutRaster Is Nothing Then Exit Sub

                'Determine output location
                strPath = sTablesLocation                                       'the parent folder/workspace
                pWsF = New RasterWorkspaceFactory
                pRasterWorkspace = pWsF.OpenFromFile(strPath, 0)

                'Save Raster to new file
                pRasBandColl = pOutRaster
                comment = "This file is used for storing the primary Land Use/Land Soil grid"
                ' The old sLandName grid is deleted first so SaveAs can reuse the name.
                DeleteExistentFile(sTablesLocation, sLandName, "IRasterDataset", comment)
                pRasterDataset = pRasBandColl.SaveAs(sLandName, pRasterWorkspace, "GRID")

                'Add the layer in ArcMap
                pRstLayer = New RasterLayer

                pDataset = pRasterWorkspace.OpenRasterDataset(sLandName)
                pRstLayer.CreateFromDataset(pDataset)

                pMxDoc = m_pApp.Document
                pMxDoc.AddLayer(pRstLayer)


            End If


        ElseIf ListBox2.Visible = True Then

            Dim StrFileName As String
            For i = 0 To ListBox2.SelectedItems.Count - 1
                j = j + 1
                valArray(j) = ListBox2.SelectedItems.Item(i)
            Next

            ' inputArray is not filled in this handler, so the field check and merge below depend
            ' on what Shpview places there.
            Call Shpview(valArray, j)

            arrayFields = CheckAndAddFieldsToArray(inputArray)

            If sCaseType = "landsoil" Then
                ' This assigns the same array object, so in the landsoil case both names refer to
                ' one list.
                AttTablesArray = inputArray
            End If
            If arrayFields.Count > 0 And Counter > 0 Then
                If j > 1 Then
                    comment = "This file is used for store the result of merging shapefiles"
                    DeleteExistentFile(sMergesLocation, sMergedShpName, "IFeatureLayer", comment)
                    Call MergeShp(inputArray)

                Else
                End If

                ' Modal; the dialog reads inputArray and arrayFields, builds and saves the grid,
                ' and sets sSelected.
                frmChoose0a1Form = New frmChoose0_a_1
                frmChoose0a1Form.ShowDialog()
                frmChoose0a1Form.Dispose()

                ' An empty sSelected after the dialog leaves this form open with the shared state
                ' kept.
                If sSelected = "" Then Exit Sub
            Else
                ' With no fields or Counter at zero, nothing is merged and the form stays open.
                Exit Sub
            End If

        End If


        Me.Hide()
        Me.Close()


        pGeneralRaster = Nothing
        inputArray = Nothing
        arrayFields = Nothing

        Exit Sub

ErrHandler:
        HandleError(True, "cmdOpen3" & "LUSoilsfunctions.vb " & GetErrorLineNumberString(Erl()), Err.Number, Err.Source, Err.Description, LogLevelConstants.vbLogError, ErrorHandlingConstants.vbAbort)

    End Sub

    Private Sub ListBox1_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListBox1.SelectedValueChanged
        On Error GoTo ErrHandler

        ' Open stays disabled until something in the visible list is selected.
        cmdOpen3.Enabled = True

        Exit Sub

ErrHandler:
        HandleError(True, "ListBox1_Change" & " LUSoilsfunctions.vb " & GetErrorLineNumberString(Erl()), Err.Number, Err.Source, Err.Description, LogLevelConstants.vbLogError, ErrorHandlingConstants.vbAbort)

    End Sub

    Private Sub ListBox2_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListBox2.SelectedValueChanged
        On Error GoTo ErrHandler

        cmdOpen3.Enabled = True

        Exit Sub

ErrHandler:
        HandleError(True, "ListBox2_Change" & " LUSoilsfunctions.vb " & GetErrorLineNumberString(Erl()), Err.Number, Err.Source, Err.Description, LogLevelConstants.vbLogError, ErrorHandlingConstants.vbAbort)

    End Sub

    Private Sub optGrid0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optGrid0.Click

        Dim StrLayerFilter As String

        On Error GoTo ErrHandler

        ' Switching modes disables Open again because the refilled list has no selection yet.
        cmdOpen3.Enabled = False


        ListBox1.Visible = True
        ListBox2.Visible = False

        StrLayerFilter = "IRasterLayer"

        Call AddItemFromView(ListBox1, StrLayerFilter)
        Exit Sub
ErrHandler:
        MsgBox(Err.Description)
    End Sub

    Private Sub optShp0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optShp0.Click
        Dim StrLayerFilter As String

        On Error GoTo ErrHandler

        cmdOpen3.Enabled = False
        ListBox2.Visible = True
        ListBox1.Visible = False

        StrLayerFilter = "IFeatureLayer"

        Call AddItemFromView(ListBox2, StrLayerFilter)

        Exit Sub
ErrHandler:
        MsgBox(Err.Description)

    End Sub


End Class
