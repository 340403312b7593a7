' Tidies the watershed-delineation grids in the grid workspace and then moves them into the raster
' geodatabase. In the first pass, each of ten base names is passed to ws_uniqueFilename, and a
' numeric suffix on the returned name controls the cleanup. When such copies exist, the base grid
' and every lower copy are deleted, and the highest remaining copy is renamed back to the base
' name. A second pass, gated per grid by flags from the first, saves each grid to m_pRGDBWS in GDB
' format, deletes the grid original and rebinds the form's raster fields and layers to the new
' copy. Because both passes delete or rename datasets the form still references, each layer or
' raster field is released first and rebuilt afterwards.
Imports System.Runtime.InteropServices
Imports ESRI.ArcGIS.Carto
Imports ESRI.ArcGIS.DataSourcesRaster
Imports ESRI.ArcGIS.esriSystem
Imports ESRI.ArcGIS.Geodatabase
Imports ESRI.ArcGIS.Display
Imports ESRI.ArcGIS.Framework

Partial Friend Class frmMainSwatApex
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Takes no arguments and works entirely on shared form fields (m_sdemrl, m_sdemgds, m_pFGgds
    ''' and the rest), releasing and reassigning them, so references to those objects taken before
    ''' this call point at released COM objects afterwards.
    ''' </summary>
    Private Sub OnClosingOLD()
        ' One flag per grid, indexed in processing order (0 SourceDEM through 9 Slope); only grids
        ' whose flag is still True are exported in the second pass.
        Dim bMasterDeleted(10) As Boolean

        'Used for deleting layers on close
        Dim i As Integer

        Dim pProgressdlgFact As IProgressDialogFactory
        Dim pStepProg As IProgressDialog2
        Dim pGRDgds As IGeoDataset
        Dim pTrackCancel As ESRI.ArcGIS.esriSystem.ITrackCancel 'CancelTracker

        Dim newgridPath As String
        Dim retStr As String

        ' Same object as m_pGridWS, viewed as a raster workspace so grids can be opened by name to
        ' delete, rename or export them.
        Dim pRWs As IRasterWorkspace = m_pGridWS
        Dim pDS As IDataset
        Dim pDR As IRasterDataset
        Dim pDLyr As IDataLayer2

        Dim mWorkGdbPath As String

        Dim icnt As Integer

        Dim pSaveas As ISaveAs
        Dim pRDS As IRasterDataset

        ' ws_uniqueFilename checks names against this grid workspace path; the geodatabase target
        ' m_pRGDBWS is used only in the export pass.
        mWorkGdbPath = m_pGridWS.PathName

        ' Flags start True and are cleared below only when ws_uniqueFilename returns the bare base
        ' name.
        For i = 0 To 9
            bMasterDeleted(i) = True
        Next

        Cursor.Current = System.Windows.Forms.Cursors.WaitCursor

        pTrackCancel = New CancelTrackerClass
        pProgressdlgFact = New ProgressDialogFactoryClass
        ' The dialog is parented to the application window; with cancel disabled, the tracker is
        ' not polled anywhere in this method.
        pStepProg = pProgressdlgFact.Create(pTrackCancel, m_pApp.hWnd)

        With pStepProg
            .CancelEnabled = False
            .Title = "Watershed Delineation Shutdown"
            .Description = "Cleaning temporary grids ..."
            .Animation = esriProgressAnimationTypes.esriProgressSpiral
        End With

        Try

        ' SourceDEM has nine characters, so the numeric suffix of the returned name is read from
        ' character 10 onward.
        newgridPath = "SourceDEM"
        retStr = ""
        ' retStr goes in empty and is overwritten with the result; only the returned name is used
        ' afterwards.
        retStr = ws_uniqueFilename(mWorkGdbPath, newgridPath, retStr)
        If retStr = "SourceDEM" Then
            bMasterDeleted(0) = False
        End If

        ' For example, a returned name of SourceDEM4 gives Val("4") - 1 = 3, so SourceDem,
        ' SourceDem1 and SourceDem2 are deleted and SourceDem3 is renamed to SourceDem.
        icnt = Val(Mid(retStr, 10)) - 1
        ' A returned name with no suffix or with suffix 1 gives an icnt below 1 here, and the grid
        ' is left as it is.
        If icnt > 0 Then
            ' The layer is removed from the map and disconnected, and both it and the raster field
            ' are released, so no form object still holds the SourceDem grid open while it is
            ' deleted and renamed.
            m_pMap.DeleteLayer(m_sdemrl)
            pDLyr = m_sdemrl
            pDLyr.Disconnect()
            Marshal.ReleaseComObject(m_sdemrl)
            m_sdemrl = Nothing
            Marshal.ReleaseComObject(m_sdemgds)
            m_sdemgds = Nothing
            pDS = pRWs.OpenRasterDataset("SourceDem")
            pDS.Delete()
            Marshal.ReleaseComObject(pDS)
            pDS = Nothing

            ' Deletes the copies numbered 1 to icnt - 1; when icnt is 1, the loop does not run and
            ' only the base grid is deleted before the rename.
            For i = 1 To icnt - 1
                pDS = pRWs.OpenRasterDataset("SourceDem" & i)
                pDS.Delete()
                Marshal.ReleaseComObject(pDS)
                pDS = Nothing
            Next
            ' The highest copy takes over the base name, so the rebuild below and the export pass
            ' find the grid under SourceDem again.
            pDS = pRWs.OpenRasterDataset("SourceDem" & icnt)
            pDS.Rename("SourceDem")
            Marshal.ReleaseComObject(pDS)
            pDS = Nothing
            ' The field and layer are rebuilt from the renamed grid because the objects released
            ' above referred to deleted data; index 0 puts the layer at the top of the map's layer
            ' list.
            m_sdemgds = pRWs.OpenRasterDataset("SourceDem").CreateDefaultRaster
            m_sdemrl = lyr_create(m_pApp, m_sdemgds, "SourceDEM", True, False)
            m_pMap.MoveLayer(m_sdemrl, 0)
        End If

        newgridPath = "Mask"
        retStr = ""
        retStr = ws_uniqueFilename(mWorkGdbPath, newgridPath, retStr)
        If retStr = "Mask" Then
            bMasterDeleted(1) = False
        End If

        ' Mask has four characters, so the suffix starts at character 5; e.g. Mask2 gives icnt 1,
        ' so Mask is deleted and Mask1 is renamed to Mask.
        icnt = Val(Mid(retStr, 5)) - 1
        If icnt > 0 Then
            m_pMap.DeleteLayer(m_maskrl)
            pDLyr = m_maskrl
            pDLyr.Disconnect()
            Marshal.ReleaseComObject(m_maskrl)
            m_maskrl = Nothing

            pDS = pRWs.OpenRasterDataset("Mask")
            pDS.Delete()
            Marshal.ReleaseComObject(pDS)
            pDS = Nothing

            For i = 1 To icnt - 1
                pDS = pRWs.OpenRasterDataset("Mask" & i)
                pDS.Delete()
                Marshal.ReleaseComObject(pDS)
                pDS = Nothing
            Next
            pDS = pRWs.OpenRasterDataset("Mask" & icnt)
            pDS.Rename("Mask")
            Marshal.ReleaseComObject(pDS)
            pDS = Nothing
            ' The reopened Mask dataset is handed straight to lyr_create, and only the layer is
            ' kept in a field; index 1 places it just below the top layer.
            pGRDgds = pRWs.OpenRasterDataset("Mask")
            m_maskrl = lyr_create(m_pApp, pGRDgds, "Mask", True, False)
            m_pMap.MoveLayer(m_maskrl, 1)
        End If

        newgridPath = "FillDem"
        retStr = ""
        retStr = ws_uniqueFilename(mWorkGdbPath, newgridPath, retStr)
        If retStr = "FillDem" Then
            bMasterDeleted(2) = False
        End If

        ' FillDem has seven characters; it has no layer here, so only the m_pFGgds raster
        ' reference has to be released before its grids change.
        icnt = Val(Mid(retStr, 8)) - 1
        If icnt > 0 Then
            Marshal.ReleaseComObject(m_pFGgds)

            m_pFGgds = Nothing

            pDS = pRWs.OpenRasterDataset("FillDem")
            pDS.Delete()
            Marshal.ReleaseComObject(pDS)
            pDS = Nothing

            For i = 1 To icnt - 1
                pDS = pRWs.OpenRasterDataset("FillDem" & i)
                pDS.Delete()
                Marshal.ReleaseComObject(pDS)
                pDS = Nothing
            Next
            pDS = pRWs.OpenRasterDataset("FillDem" & icnt)
            pDS.Rename("FillDem")
            Marshal.ReleaseComObject(pDS)
            pDS = Nothing

            m_pFGgds = pRWs.OpenRasterDataset("FillDem").CreateDefaultRaster

        End If

        newgridPath = "FlowDir"
        retStr = ""
        retStr = ws_uniqueFilename(mWorkGdbPath, newgridPath, retStr)
        If retStr = "FlowDir" Then
            bMasterDeleted(3) = False
        End If

        ' FlowDir follows the FillDem pattern: seven characters, and only m_pFDgds refers to the
        ' grid.
        icnt = Val(Mid(retStr, 8)) - 1
        If icnt > 0 Then

            Marshal.ReleaseComObject(m_pFDgds)

            m_pFDgds = Nothing

            pDS = pRWs.OpenRasterDataset("FlowDir")
            pDS.Delete()
            Marshal.ReleaseComObject(pDS)
            pDS = Nothing

            For i = 1 To icnt - 1
                pDS = pRWs.OpenRasterDataset("FlowDir" & i)
                pDS.Delete()
                Marshal.ReleaseComObject(pDS)
                pDS = Nothing
            Next
            pDS = pRWs.OpenRasterDataset("FlowDir" & icnt)
            pDS.Rename("FlowDir")
            Marshal.ReleaseComObject(pDS)
            pDS = Nothing

            m_pFDgds = pRWs.OpenRasterDataset("FlowDir").CreateDefaultRaster

        End If

        newgridPath = "FlowAcc"
        retStr = ""
        retStr = ws_uniqueFilename(mWorkGdbPath, newgridPath, retStr)
        If retStr = "FlowAcc" Then
            bMasterDeleted(4) = False
        End If

        icnt = Val(Mid(retStr, 8)) - 1
        If icnt > 0 Then

            ' The FlowAcc layer is disconnected and released but not passed to DeleteLayer, and
            ' the layer rebuilt from lyr_create is not moved.
            pDLyr = m_farl
            pDLyr.Disconnect()
            Marshal.ReleaseComObject(m_farl)

            m_farl = Nothing

            Marshal.ReleaseComObject(m_pFAgds)

            m_pFAgds = Nothing

            pDS = pRWs.OpenRasterDataset("FlowAcc")
            pDS.Delete()
            Marshal.ReleaseComObject(pDS)
            pDS = Nothing

            For i = 1 To icnt - 1
                pDS = pRWs.OpenRasterDataset("FlowAcc" & i)
                pDS.Delete()
                Marshal.ReleaseComObject(pDS)
                pDS = Nothing
            Next
            pDS = pRWs.OpenRasterDataset("FlowAcc" & icnt)
            pDS.Rename("FlowAcc")
            Marshal.ReleaseComObject(pDS)
            pDS = Nothing
            m_pFAgds = pRWs.OpenRasterDataset("FlowAcc").CreateDefaultRaster
            m_farl = lyr_create(m_pApp, m_pFAgds, "fac", False, False)

        End If

        newgridPath = "TargetDem"
        retStr = ""
        retStr = ws_uniqueFilename(mWorkGdbPath, newgridPath, retStr)
        If retStr = "TargetDem" Then
            bMasterDeleted(5) = False
        End If

        ' TargetDem has nine characters, so its suffix also starts at character 10; its layer is
        ' handled like FlowAcc's, without a DeleteLayer call.
        icnt = Val(Mid(retStr, 10)) - 1
        If icnt > 0 Then
            pDLyr = m_tdemrl
            pDLyr.Disconnect()
            Marshal.ReleaseComObject(m_tdemrl)
            m_tdemrl = Nothing
            Marshal.ReleaseComObject(m_tdemgds)
            m_tdemgds = Nothing

            pDS = pRWs.OpenRasterDataset("TargetDem")
            pDS.Delete()
            Marshal.ReleaseComObject(pDS)
            pDS = Nothing


            For i = 1 To icnt - 1
                pDS = pRWs.OpenRasterDataset("TargetDem" & i)
                pDS.Delete()
                Marshal.ReleaseComObject(pDS)
                pDS = Nothing
            Next
            pDS = pRWs.OpenRasterDataset("TargetDem" & icnt)
            pDS.Rename("TargetDem")
            Marshal.ReleaseComObject(pDS)
            pDS = Nothing

            m_tdemgds = pRWs.OpenRasterDataset("TargetDem").CreateDefaultRaster

            m_tdemrl = lyr_create(m_pApp, m_tdemgds, "TargetDEM", False, False)

        End If

        newgridPath = "StreamLink"
        retStr = ""
        retStr = ws_uniqueFilename(mWorkGdbPath, newgridPath, retStr)
        If retStr = "StreamLink" Then
            bMasterDeleted(6) = False
        End If


        ' StreamLink has ten characters, so its suffix starts at character 11; only m_pSLgds
        ' refers to the grid.
        icnt = Val(Mid(retStr, 11)) - 1
        If icnt > 0 Then

            Marshal.ReleaseComObject(m_pSLgds)

            m_pSLgds = Nothing

            pDS = pRWs.OpenRasterDataset("StreamLink")
            pDS.Delete()
            Marshal.ReleaseComObject(pDS)
            pDS = Nothing

            For i = 1 To icnt - 1
                pDS = pRWs.OpenRasterDataset("StreamLink" & i)
                pDS.Delete()
                Marshal.ReleaseComObject(pDS)
                pDS = Nothing
            Next
            pDS = pRWs.OpenRasterDataset("StreamLink" & icnt)
            pDS.Rename("StreamLink")
            Marshal.ReleaseComObject(pDS)
            pDS = Nothing

            m_pSLgds = pRWs.OpenRasterDataset("StreamLink").CreateDefaultRaster

        End If

        newgridPath = "Watershed"
        retStr = ""
        retStr = ws_uniqueFilename(mWorkGdbPath, newgridPath, retStr)
        If retStr = "Watershed" Then
            bMasterDeleted(7) = False
        End If

        ' Watershed has nine characters; only m_pWSDGDS refers to the grid, so that field is all
        ' that is released and reopened.
        icnt = Val(Mid(retStr, 10)) - 1
        If icnt > 0 Then
            Marshal.ReleaseComObject(m_pWSDGDS)

            m_pWSDGDS = Nothing

            pDS = pRWs.OpenRasterDataset("Watershed")
            pDS.Delete()
            Marshal.ReleaseComObject(pDS)
            pDS = Nothing


            For i = 1 To icnt - 1
                pDS = pRWs.OpenRasterDataset("Watershed" & i)
                pDS.Delete()
                Marshal.ReleaseComObject(pDS)
                pDS = Nothing
            Next
            pDS = pRWs.OpenRasterDataset("Watershed" & icnt)
            pDS.Rename("Watershed")
            Marshal.ReleaseComObject(pDS)
            pDS = Nothing

            m_pWSDGDS = pRWs.OpenRasterDataset("Watershed").CreateDefaultRaster

        End If

        newgridPath = "ClipDem"
        retStr = ""
        retStr = ws_uniqueFilename(mWorkGdbPath, newgridPath, retStr)
        If retStr = "ClipDem" Then
            bMasterDeleted(8) = False
        End If

        ' ClipDem has seven characters; only m_pClipDEMGDS is released before the deletes and
        ' reassigned after the rename.
        icnt = Val(Mid(retStr, 8)) - 1
        If icnt > 0 Then
            Marshal.ReleaseComObject(m_pClipDEMGDS)

            m_pClipDEMGDS = Nothing

            pDS = pRWs.OpenRasterDataset("ClipDem")
            pDS.Delete()
            Marshal.ReleaseComObject(pDS)
            pDS = Nothing


            For i = 1 To icnt - 1
                pDS = pRWs.OpenRasterDataset("ClipDem" & i)
                pDS.Delete()
                Marshal.ReleaseComObject(pDS)
                pDS = Nothing
            Next
            pDS = pRWs.OpenRasterDataset("ClipDem" & icnt)
            pDS.Rename("ClipDem")
            Marshal.ReleaseComObject(pDS)
            pDS = Nothing
            m_pClipDEMGDS = pRWs.OpenRasterDataset("ClipDem").CreateDefaultRaster
        End If


        newgridPath = "Slope"
        retStr = ""
        retStr = ws_uniqueFilename(mWorkGdbPath, newgridPath, retStr)
        If retStr = "Slope" Then
            bMasterDeleted(9) = False
        End If

        ' Slope has five characters, so its suffix starts at character 6; no field or layer holds
        ' Slope, so its grids are deleted and renamed without releasing anything first.
        icnt = Val(Mid(retStr, 6)) - 1

        If icnt > 0 Then
            pDS = pRWs.OpenRasterDataset("Slope")
            pDS.Delete()
            Marshal.ReleaseComObject(pDS)
            pDS = Nothing


            For i = 1 To icnt - 1
                pDS = pRWs.OpenRasterDataset("Slope" & i)
                pDS.Delete()
                Marshal.ReleaseComObject(pDS)
                pDS = Nothing
            Next
            pDS = pRWs.OpenRasterDataset("Slope" & icnt)
            pDS.Rename("Slope")
            Marshal.ReleaseComObject(pDS)
            pDS = Nothing
        End If

        ' Second pass: each grid still flagged True is copied into the raster geodatabase, and its
        ' grid original is deleted.
        pStepProg.Description = "Exporting grids to raster geodatabase ..."

        If bWshdDone Or Not bWshdDone Then

            ' OpenDEM raster datasets are removed through m_pWS before any grid is exported.
            m_pWS.deleteRasterDatasets("OpenDEM")

            If bMasterDeleted(0) Then
            ' The SourceDEM layer and raster must be released before the grid original can be
            ' deleted after SaveAs.
            m_pMap.DeleteLayer(m_sdemrl)
            pDLyr = m_sdemrl
            pDLyr.Disconnect()
            Marshal.ReleaseComObject(m_sdemrl)
            m_sdemrl = Nothing
            Marshal.ReleaseComObject(m_sdemgds)
            m_sdemgds = Nothing

            pDR = pRWs.OpenRasterDataset("SourceDem")
            pSaveas = pDR
            ' SaveAs writes a copy named SourceDem into m_pRGDBWS in GDB format and returns that
            ' new dataset, which the field and layer are rebuilt from.
            pRDS = pSaveas.SaveAs("SourceDem", m_pRGDBWS, "GDB")
            ' pDS and pDR are the same grid dataset; it is deleted only after SaveAs returns, so
            ' if SaveAs throws, the grid original is not deleted.
            pDS = pDR
            pDS.Delete()
            Marshal.ReleaseComObject(pDS)
            pDS = Nothing
            m_sdemgds = pRDS.CreateDefaultRaster

            m_sdemrl = lyr_create(m_pApp, m_sdemgds, "SourceDEM", True, False)

            ' In this pass SourceDEM goes to the bottom of the layer list (LayerCount - 1) and
            ' Mask just above it (LayerCount - 2), unlike the top placement used in the first
            ' pass.
            m_pMap.MoveLayer(m_sdemrl, m_pMap.LayerCount - 1)

            Marshal.ReleaseComObject(pRDS)
            pRDS = Nothing
            End If

            If bMasterDeleted(1) Then
            m_pMap.DeleteLayer(m_maskrl)
            pDLyr = m_maskrl
            pDLyr.Disconnect()
            Marshal.ReleaseComObject(m_maskrl)
            m_maskrl = Nothing

            pDR = pRWs.OpenRasterDataset("Mask")
            pSaveas = pDR
            pRDS = pSaveas.SaveAs("Mask", m_pRGDBWS, "GDB")
            pDS = pDR
            pDS.Delete()
            Marshal.ReleaseComObject(pDS)
            pDS = Nothing
            ' The Mask layer is built directly from the geodatabase dataset; as before, no raster
            ' field is kept for Mask.
            m_maskrl = lyr_create(m_pApp, pRDS, "Mask", True, False)

            m_pMap.MoveLayer(m_maskrl, m_pMap.LayerCount - 2)

            Marshal.ReleaseComObject(pRDS)
            pRDS = Nothing
            End If

            If bMasterDeleted(2) Then
            ' The Nothing check matters because Marshal.ReleaseComObject throws on a null
            ' argument, and m_pFGgds may be unset when this pass runs.
            If m_pFGgds IsNot Nothing Then Marshal.ReleaseComObject(m_pFGgds)
            m_pFGgds = Nothing
            pDR = pRWs.OpenRasterDataset("FillDem")
            pSaveas = pDR
            pRDS = pSaveas.SaveAs("FillDem", m_pRGDBWS, "GDB")
            pDS = pDR
            pDS.Delete()
            Marshal.ReleaseComObject(pDS)
            pDS = Nothing

            m_pFGgds = pRDS.CreateDefaultRaster

            Marshal.ReleaseComObject(pRDS)
            pRDS = Nothing
            End If
            If bMasterDeleted(3) Then
            If m_pFDgds IsNot Nothing Then Marshal.ReleaseComObject(m_pFDgds)
            m_pFDgds = Nothing
            pDR = pRWs.OpenRasterDataset("FlowDir")
            pSaveas = pDR

            ' Like FillDem, FlowDir keeps only its raster field, which is reassigned from the
            ' geodatabase copy below.
            pRDS = pSaveas.SaveAs("FlowDir", m_pRGDBWS, "GDB")
            pDS = pDR
            pDS.Delete()
            Marshal.ReleaseComObject(pDS)
            pDS = Nothing

            m_pFDgds = pRDS.CreateDefaultRaster
            Marshal.ReleaseComObject(pRDS)
            pRDS = Nothing
            End If

            If bMasterDeleted(4) Then
            ' FlowAcc releases its layer and raster without a Nothing check, so both fields must
            ' be set when this pass reaches them; the same holds for TargetDem below.
            pDLyr = m_farl
            pDLyr.Disconnect()
            Marshal.ReleaseComObject(m_farl)
            m_farl = Nothing
            Marshal.ReleaseComObject(m_pFAgds)
            m_pFAgds = Nothing

            pDR = pRWs.OpenRasterDataset("FlowAcc")
            pSaveas = pDR
            pRDS = pSaveas.SaveAs("FlowAcc", m_pRGDBWS, "GDB")
            pDS = pDR
            pDS.Delete()
            Marshal.ReleaseComObject(pDS)
            pDS = Nothing

            m_pFAgds = pRDS.CreateDefaultRaster
            m_farl = lyr_create(m_pApp, m_pFAgds, "fac", False, False)
            Marshal.ReleaseComObject(pRDS)
            pRDS = Nothing
            End If

            If bMasterDeleted(5) Then
            pDLyr = m_tdemrl
            pDLyr.Disconnect()
            Marshal.ReleaseComObject(m_tdemrl)
            m_tdemrl = Nothing
            Marshal.ReleaseComObject(m_tdemgds)
            m_tdemgds = Nothing

            ' TargetDem follows the FlowAcc steps: release layer and raster, export, delete the
            ' grid, rebuild both from the copy.
            pDR = pRWs.OpenRasterDataset("TargetDem")
            pSaveas = pDR
            pRDS = pSaveas.SaveAs("TargetDem", m_pRGDBWS, "GDB")
            pDS = pDR
            pDS.Delete()
            Marshal.ReleaseComObject(pDS)
            pDS = Nothing
            m_tdemgds = pRDS.CreateDefaultRaster
            m_tdemrl = lyr_create(m_pApp, m_tdemgds, "TargetDEM", False, False)

            Marshal.ReleaseComObject(pRDS)
            pRDS = Nothing
            End If

            If bMasterDeleted(6) Then
            If m_pSLgds IsNot Nothing Then Marshal.ReleaseComObject(m_pSLgds)
            m_pSLgds = Nothing
            pDR = pRWs.OpenRasterDataset("StreamLink")
            pSaveas = pDR

            ' StreamLink, Watershed and ClipDem each keep only a raster field, released with a
            ' Nothing check and reassigned from the geodatabase copy.
            pRDS = pSaveas.SaveAs("StreamLink", m_pRGDBWS, "GDB")
            pDS = pDR
            pDS.Delete()
            Marshal.ReleaseComObject(pDS)
            pDS = Nothing

            m_pSLgds = pRDS.CreateDefaultRaster
            Marshal.ReleaseComObject(pRDS)
            pRDS = Nothing
            End If

            If bMasterDeleted(7) Then
            If m_pWSDGDS IsNot Nothing Then Marshal.ReleaseComObject(m_pWSDGDS)
            m_pWSDGDS = Nothing
            pDR = pRWs.OpenRasterDataset("Watershed")
            pSaveas = pDR
            pRDS = pSaveas.SaveAs("Watershed", m_pRGDBWS, "GDB")
            pDS = pDR
            pDS.Delete()
            Marshal.ReleaseComObject(pDS)
            pDS = Nothing

            m_pWSDGDS = pRDS.CreateDefaultRaster

            Marshal.ReleaseComObject(pRDS)
            pRDS = Nothing
            End If

            If bMasterDeleted(8) Then
            If m_pClipDEMGDS IsNot Nothing Then Marshal.ReleaseComObject(m_pClipDEMGDS)
            m_pClipDEMGDS = Nothing
            pDR = pRWs.OpenRasterDataset("ClipDem")
            pSaveas = pDR

            pRDS = pSaveas.SaveAs("ClipDem", m_pRGDBWS, "GDB")
            pDS = pDR
            pDS.Delete()
            Marshal.ReleaseComObject(pDS)
            pDS = Nothing

            m_pClipDEMGDS = pRDS.CreateDefaultRaster
            Marshal.ReleaseComObject(pRDS)
            pRDS = Nothing
            End If

            If bMasterDeleted(9) Then
            pDR = pRWs.OpenRasterDataset("Slope")
            pSaveas = pDR

            ' The Slope geodatabase copy is not stored in any field; pDS is reassigned to the grid
            ' dataset on the next line before the delete.
            pDS = pSaveas.SaveAs("Slope", m_pRGDBWS, "GDB")
            pDS = pDR
            pDS.Delete()
            Marshal.ReleaseComObject(pDS)
            pDS = Nothing
            End If

        End If

        ' Redraws the view and refreshes the table of contents so the rebuilt layers show; this
        ' runs only if the whole Try body completed.
        m_pMxDoc.ActiveView.Refresh()
        m_pMxDoc.UpdateContents()
        Finally
        ' Runs on success or failure, so the dialog is hidden and the wait cursor restored even if
        ' a grid operation throws.
        pStepProg.HideDialog()
        pTrackCancel = Nothing
        pStepProg = Nothing
        pProgressdlgFact = Nothing

        Cursor.Current = System.Windows.Forms.Cursors.Default
        End Try
    End Sub

End Class
