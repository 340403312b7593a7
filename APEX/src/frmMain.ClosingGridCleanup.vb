Imports System.IO
Imports System.Runtime.InteropServices
Imports ESRI.ArcGIS
Imports ESRI.ArcGIS.ADF
Imports ESRI.ArcGIS.Framework
Imports ESRI.ArcGIS.ArcMapUI
Imports ESRI.ArcGIS.Catalog
Imports ESRI.ArcGIS.CatalogUI
Imports ESRI.ArcGIS.Controls
Imports ESRI.ArcGIS.Geometry
Imports ESRI.ArcGIS.Geoprocessor
Imports ESRI.ArcGIS.Geodatabase
Imports ESRI.ArcGIS.Geoanalyst
Imports ESRI.ArcGIS.GeoDatabaseUI
Imports ESRI.ArcGIS.Display
Imports ESRI.ArcGIS.Carto
Imports ESRI.ArcGIS.CartoUI
Imports ESRI.ArcGIS.SpatialAnalyst
Imports ESRI.ArcGIS.esriSystem
Imports ESRI.ArcGIS.DataSourcesGDB
Imports ESRI.ArcGIS.DataSourcesRaster
Imports ESRI.ArcGIS.DataManagementTools

Partial Friend Class frmMain
	Inherits System.Windows.Forms.Form
	
    ''' <summary>
    ''' Runs the shutdown cleanup in two passes. For each of ten grid names it first collapses the
    ''' numbered copies into one grid under the plain name. It then copies every grid into the
    ''' raster geodatabase, deletes the grid-folder copy and rebuilds the cached rasters and layers
    ''' that pointed at it. The first failing open, delete, rename or SaveAs ends the sub, but the
    ''' dialog is still hidden and the cursor reset.
    ''' </summary>
    Private Sub OnClosingOLD()
        ' ** This subroutine cleans any grids created as part of this geoprocessing project
        ' ** The intent is to explicity clean the grid layers as they are orphaned until garbage
        ' collection is enabled in this version of APEX
        Dim nIntDirectory As Integer
        Dim n As Integer
        Dim pClipDemLayerMXD As IDataLayer2
        Dim pData As IDataset
        Dim bTestOut(10) As Boolean
        Dim pProgressDialogFactory As IProgressDialogFactory
        Dim pProgressDialog As IProgressDialog2
        Dim pRasterDataset As IRasterDataset
        Dim pRasterWorkspace As IRasterWorkspace
        Dim pSaveAs As ISaveAs
        Dim pGeoDataset As IGeoDataset
        Dim pModRD As IRasterDataset
        Dim pTrackCancel As ITrackCancel
        Dim tempws_newname As String
        ' Every OpenRasterDataset call below reads from the grid folder through this interface.
        ' The geodatabase copies are written to m_pRGDBWS instead.
        pRasterWorkspace = m_pGridWS

        ' ** Set path for .../gridindev
        Dim p_outpath As String = m_pGridWS.PathName

        ' ** Initialize the flag array
        For n = 0 To 9
            bTestOut(n) = True
        Next n

        '** Initial cursor duty to interface progress
        Cursor.Current = Cursors.WaitCursor

        '** Initialize new ProgressorDialog
        pTrackCancel = New CancelTracker
        pProgressDialogFactory = New ProgressDialogFactory
        ' The dialog is owned by the ArcMap main window, so it stays above ArcMap while the grids
        ' are processed.
        pProgressDialog = pProgressDialogFactory.Create(pTrackCancel, m_pApp.hWnd)
        Try
        ' Nothing below polls pTrackCancel, so cancel is disabled rather than offered as a button
        ' that would do nothing.
        pProgressDialog.CancelEnabled = False
        pProgressDialog.Title = "Watershed Delineation Shutdown"
        pProgressDialog.Description = "Cleaning temporary grids ..."
        pProgressDialog.Animation = esriProgressAnimationTypes.esriProgressSpiral

        ' ** Get the suffixed name for sourcedem grids
        tempws_newname = "SourceDEM"
        Dim sStr As String = ""
        ' The code treats the returned name as the plain name plus a suffix one past the highest
        ' numbered copy. The digits start at character 10, one past the 9 letters of "SourceDEM".
        ' With "SourceDEM4", Mid gives "4" and nIntDirectory is 3, so SourceDem3 is kept. If the
        ' plain name comes back, Mid gives "", Val gives 0 and the block below is skipped.
        tempws_newname = ws_uniqueFilename(p_outpath, tempws_newname, sStr)
        ' ** Find out if the grid suffix is high enough for cleanup here
        If tempws_newname = "SourceDEM" Then bTestOut(0) = False
        ' ** Otherwise, get numerical portion of suffix: this would be a numer 2-10
        nIntDirectory = Val(Mid(tempws_newname, 10)) - 1
        ' ** Find out if there is more than one layer to be cleaned
        If nIntDirectory > 0 Then
            ' ** Delete the grid layer from the Map in ArcMap
            m_pMap.DeleteLayer(m_sdemrl)
            ' ** Get the interface for the class of the layer comprising the grid "SourceDEM"
            pClipDemLayerMXD = m_sdemrl
            ' The layer is dropped from the map and disconnected from its data before the grid is
            ' deleted.
            pClipDemLayerMXD.Disconnect()
            ' Setting the field to Nothing after the release keeps later code from calling into a
            ' released COM wrapper, which would throw InvalidComObjectException.
            Marshal.ReleaseComObject(m_sdemrl)
            m_sdemrl = Nothing

            ' ** Release the dataset from memory
            Marshal.ReleaseComObject(m_sdemgds)
            ' The cached raster also reads from the SourceDem grid, so it is released before that
            ' grid is deleted.
            m_sdemgds = Nothing
            ' ** Get the interface for the dataset class of the grid to be deleted
            pData = pRasterWorkspace.OpenRasterDataset(("SourceDem"))
            ' ** Delete the grid from disk
            pData.Delete()
            ' The plain-named grid must be deleted before the rename below can reuse its name.
            Marshal.ReleaseComObject(pData)
            pData = Nothing
            ' ** For all but the highest numbered grid left for that coverage
            For n = 1 To nIntDirectory - 1
                ' This deletes copies 1 to nIntDirectory - 1. With a returned suffix of 2,
                ' nIntDirectory is 1, the loop runs zero times and only SourceDem1 is renamed.
                pData = pRasterWorkspace.OpenRasterDataset(("SourceDem" & n))
                pData.Delete()
                Marshal.ReleaseComObject(pData)
                pData = Nothing
            Next n
            ' ** Get the interface for the highest numbered grid
            pData = pRasterWorkspace.OpenRasterDataset(("SourceDem" & nIntDirectory))
            ' ** Rename the highest numbered grid to a new name without numeric suffix
            pData.Rename("SourceDem")
            ' From here on SourceDem names the newest grid. The raster and layer are rebuilt from
            ' it and the layer is put back at the top of the map.
            Marshal.ReleaseComObject(pData)
            pData = Nothing
            ' ** Retrieve the grid dataset
            m_sdemgds = pRasterWorkspace.OpenRasterDataset("SourceDem").CreateDefaultRaster
            ' ** Create a new grid layer
            m_sdemrl = lyr_create(m_pApp, m_sdemgds, "SourceDEM", True, False)
            ' ** Move the new grid layer to position 0 of the Map Layers in ArcMap environment
            m_pMap.MoveLayer(m_sdemrl, 0)

        End If

        ' ** Get the suffixed name for MASK grids
        tempws_newname = "Mask"
        sStr = ""
        ' For "Mask", the digits start at character 5. With "Mask3", nIntDirectory is 2: Mask1 is
        ' deleted and Mask2 becomes Mask.
        tempws_newname = ws_uniqueFilename(p_outpath, tempws_newname, sStr)
        ' ** Find out if the grid suffix is high enough for cleanup here
        If tempws_newname = "Mask" Then bTestOut(1) = False
        ' ** Otherwise, get numerical portion of suffix: this would be a numer 2-10
        nIntDirectory = Val(Mid(tempws_newname, 5)) - 1

        ' ** Find out if there is more than one layer to be cleaned
        If nIntDirectory > 0 Then
            ' ** Delete the grid layer from the Map in ArcMap
            m_pMap.DeleteLayer(m_maskrl)
            ' ** Get the interface for the class of the layer comprising the grid "Mask"
            pClipDemLayerMXD = m_maskrl
            ' The map layer is removed and disconnected before the Mask grid it shows is deleted.
            pClipDemLayerMXD.Disconnect()
            Marshal.ReleaseComObject(m_maskrl)
            m_maskrl = Nothing

            ' ** Get the interface for the dataset class of the grid to be deleted
            pData = pRasterWorkspace.OpenRasterDataset(("Mask"))
            ' ** Delete the grid from disk
            pData.Delete()
            Marshal.ReleaseComObject(pData)
            pData = Nothing
            ' ** For all but the highest numbered grid left for that coverage
            For n = 1 To nIntDirectory - 1
                pData = pRasterWorkspace.OpenRasterDataset(("Mask" & n))
                pData.Delete()
                Marshal.ReleaseComObject(pData)
                pData = Nothing
            Next n
            ' ** Get the interface for the highest numbered grid
            pData = pRasterWorkspace.OpenRasterDataset(("Mask" & nIntDirectory))
            ' ** Rename the highest numbered grid to a new name without numeric suffix
            pData.Rename("Mask")
            ' The rebuilt Mask layer is made from the dataset itself, not from a default raster,
            ' and is placed at position 1 under SourceDEM.
            Marshal.ReleaseComObject(pData)
            pData = Nothing
            ' ** Retrieve the grid dataset
            pGeoDataset = pRasterWorkspace.OpenRasterDataset("Mask")
            ' ** Create a new grid layer
            m_maskrl = lyr_create(m_pApp, pGeoDataset, "Mask", True, False)
            ' ** Move the new grid layer to position 1 of the Map Layers in ArcMap environment
            m_pMap.MoveLayer(m_maskrl, 1)
            ' ** End cleaning out the Mask
        End If

        ' ** Get the suffixed name for FillDem grids
        tempws_newname = "FillDem"
        sStr = ""
        ' For "FillDem", the digits start at character 8. With "FillDem5", nIntDirectory is 4:
        ' copies 1 to 3 are deleted and FillDem4 is renamed.
        tempws_newname = ws_uniqueFilename(p_outpath, tempws_newname, sStr)
        ' ** Find out if the grid suffix is high enough for cleanup here
        If tempws_newname = "FillDem" Then bTestOut(2) = False
        ' ** Otherwise, get numerical portion of suffix: this would be a numer 2-10
        nIntDirectory = Val(Mid(tempws_newname, 8)) - 1

        ' ** Find out if there is more than one layer to be cleaned
        If nIntDirectory > 0 Then
            ' ** Release the dataset from memory
            Marshal.ReleaseComObject(m_pFGgds)
            ' Only the cached raster is released here. No map layer is removed or rebuilt for
            ' FillDem.
            m_pFGgds = Nothing
            ' ** Get the interface for the dataset class of the grid to be deleted
            pData = pRasterWorkspace.OpenRasterDataset(("FillDem"))
            ' ** Delete the grid from disk
            pData.Delete()
            Marshal.ReleaseComObject(pData)
            pData = Nothing
            ' ** For all but the highest numbered grid left for that coverage
            For n = 1 To nIntDirectory - 1
                pData = pRasterWorkspace.OpenRasterDataset(("FillDem" & n))
                pData.Delete()
                Marshal.ReleaseComObject(pData)
                pData = Nothing
            Next n
            ' ** Get the interface for the highest numbered grid
            pData = pRasterWorkspace.OpenRasterDataset(("FillDem" & nIntDirectory))
            ' ** Rename the highest numbered grid to a new name without numeric suffix
            pData.Rename("FillDem")
            Marshal.ReleaseComObject(pData)
            pData = Nothing
            ' ** Retrieve the grid dataset
            m_pFGgds = pRasterWorkspace.OpenRasterDataset("FillDem").CreateDefaultRaster
        End If

        ' ** Get the suffixed name for FlowDir grids
        tempws_newname = "FlowDir"
        sStr = ""
        ' For "FlowDir", the digits also start at character 8. The same delete-then-rename order
        ' as FillDem follows.
        tempws_newname = ws_uniqueFilename(p_outpath, tempws_newname, sStr)
        ' ** Find out if the grid suffix is high enough for cleanup here
        If tempws_newname = "FlowDir" Then bTestOut(3) = False
        ' ** Otherwise, get numerical portion of suffix: this would be a numer 2-10
        nIntDirectory = Val(Mid(tempws_newname, 8)) - 1

        ' ** Find out if there is more than one layer to be cleaned
        If nIntDirectory > 0 Then
            ' ** Release the dataset from memory
            Marshal.ReleaseComObject(m_pFDgds)
            m_pFDgds = Nothing
            ' ** Get the interface for the dataset class of the grid to be deleted
            pData = pRasterWorkspace.OpenRasterDataset(("FlowDir"))
            ' ** Delete the grid from disk
            pData.Delete()
            Marshal.ReleaseComObject(pData)
            pData = Nothing
            ' ** For all but the highest numbered grid left for that coverage
            For n = 1 To nIntDirectory - 1
                pData = pRasterWorkspace.OpenRasterDataset(("FlowDir" & n))
                pData.Delete()
                Marshal.ReleaseComObject(pData)
                pData = Nothing
            Next n
            ' ** Get the interface for the highest numbered grid
            pData = pRasterWorkspace.OpenRasterDataset(("FlowDir" & nIntDirectory))
            ' ** Rename the highest numbered grid to a new name without numeric suffix
            pData.Rename("FlowDir")
            Marshal.ReleaseComObject(pData)
            pData = Nothing
            ' ** Retrieve the grid dataset
            m_pFDgds = pRasterWorkspace.OpenRasterDataset("FlowDir").CreateDefaultRaster

        End If

        ' ** Get the suffixed name for Facc grids
        tempws_newname = "FlowAcc"
        sStr = ""
        ' For "FlowAcc", the digits start at character 8. Both the layer and the cached raster
        ' read from this grid and are released before the delete.
        tempws_newname = ws_uniqueFilename(p_outpath, tempws_newname, sStr)
        ' ** Find out if the grid suffix is high enough for cleanup here
        If tempws_newname = "FlowAcc" Then bTestOut(4) = False
        ' ** Otherwise, get numerical portion of suffix: this would be a numer 2-10
        nIntDirectory = Val(Mid(tempws_newname, 8)) - 1

        ' ** Find out if there is more than one layer to be cleaned
        If nIntDirectory > 0 Then
            ' ** Get the interface for the class of the layer comprising the grid "FlowAcc"
            pClipDemLayerMXD = m_farl
            ' The FlowAcc layer is disconnected and released, but no DeleteLayer call is made for
            ' it.
            pClipDemLayerMXD.Disconnect()
            Marshal.ReleaseComObject(m_farl)
            m_farl = Nothing

            ' ** Release the dataset from memory
            Marshal.ReleaseComObject(m_pFAgds)
            ' The cached raster is released after the layer, so nothing that was built on the
            ' FlowAcc grid remains when it is deleted.
            m_pFAgds = Nothing

            ' ** Get the interface for the dataset class of the grid to be deleted
            pData = pRasterWorkspace.OpenRasterDataset(("FlowAcc"))
            ' ** Delete the grid from disk
            pData.Delete()
            Marshal.ReleaseComObject(pData)
            pData = Nothing
            ' ** For all but the highest numbered grid left for that coverage
            For n = 1 To nIntDirectory - 1
                pData = pRasterWorkspace.OpenRasterDataset(("FlowAcc" & n))
                pData.Delete()
                Marshal.ReleaseComObject(pData)
                pData = Nothing
            Next n
            ' ** Get the interface for the highest numbered grid
            pData = pRasterWorkspace.OpenRasterDataset(("FlowAcc" & nIntDirectory))
            ' ** Rename the highest numbered grid to a new name without numeric suffix
            pData.Rename("FlowAcc")
            Marshal.ReleaseComObject(pData)
            pData = Nothing
            ' ** Retrieve the grid dataset
            m_pFAgds = pRasterWorkspace.OpenRasterDataset("FlowAcc").CreateDefaultRaster
            ' ** Create a new grid layer
            m_farl = lyr_create(m_pApp, m_pFAgds, "fac", False, False)
        End If

        ' ** Get the suffixed name for target dem grids
        tempws_newname = "TargetDem"
        sStr = ""
        ' For "TargetDem", the digits start at character 10, the same as "SourceDEM".
        tempws_newname = ws_uniqueFilename(p_outpath, tempws_newname, sStr)
        ' ** Find out if the grid suffix is high enough for cleanup here
        If tempws_newname = "TargetDem" Then bTestOut(5) = False
        ' ** Otherwise, get numerical portion of suffix: this would be a numer 2-10
        nIntDirectory = Val(Mid(tempws_newname, 10)) - 1

        ' ** Find out if there is more than one layer to be cleaned
        If nIntDirectory > 0 Then
            ' ** Get the interface for the class of the layer comprising the grid "TargetDem"
            pClipDemLayerMXD = m_tdemrl
            ' The layer is released before its raster, and both are released before the TargetDem
            ' grid is deleted.
            pClipDemLayerMXD.Disconnect()
            Marshal.ReleaseComObject(m_tdemrl)
            m_tdemrl = Nothing

            ' ** Release the dataset from memory
            Marshal.ReleaseComObject(m_tdemgds)
            m_tdemgds = Nothing

            ' ** Get the interface for the dataset class of the grid to be deleted
            pData = pRasterWorkspace.OpenRasterDataset(("TargetDem"))
            ' ** Delete the grid from disk
            pData.Delete()
            Marshal.ReleaseComObject(pData)
            pData = Nothing
            ' ** For all but the highest numbered grid left for that coverage
            For n = 1 To nIntDirectory - 1
                pData = pRasterWorkspace.OpenRasterDataset(("TargetDem" & n))
                pData.Delete()
                Marshal.ReleaseComObject(pData)
                pData = Nothing
            Next n
            ' ** Get the interface for the highest numbered grid
            pData = pRasterWorkspace.OpenRasterDataset(("TargetDem" & nIntDirectory))
            ' ** Rename the highest numbered grid to a new name without numeric suffix
            pData.Rename("TargetDem")
            Marshal.ReleaseComObject(pData)
            pData = Nothing
            ' ** Retrieve the grid dataset
            m_tdemgds = pRasterWorkspace.OpenRasterDataset("TargetDem").CreateDefaultRaster
            ' ** Create a new grid layer
            m_tdemrl = lyr_create(m_pApp, m_tdemgds, "TargetDEM", False, False)
        End If

        ' ** Get the suffixed name for StreamLink grids
        tempws_newname = "StreamLink"
        sStr = ""
        ' For "StreamLink", the digits start at character 11, one past its 10 letters.
        tempws_newname = ws_uniqueFilename(p_outpath, tempws_newname, sStr)
        ' ** Find out if the grid suffix is high enough for cleanup here
        If tempws_newname = "StreamLink" Then bTestOut(6) = False
        ' ** Otherwise, get numerical portion of suffix: this would be a numer 2-10
        nIntDirectory = Val(Mid(tempws_newname, 11)) - 1

        ' ** Find out if there is more than one layer to be cleaned
        If nIntDirectory > 0 Then
            ' ** Release the dataset from memory
            Marshal.ReleaseComObject(m_pSLgds)
            m_pSLgds = Nothing
            ' ** Get the interface for the dataset class of the grid to be deleted
            pData = pRasterWorkspace.OpenRasterDataset(("StreamLink"))
            ' ** Delete the grid from disk
            pData.Delete()
            Marshal.ReleaseComObject(pData)
            pData = Nothing
            ' ** For all but the highest numbered grid left for that coverage
            For n = 1 To nIntDirectory - 1
                pData = pRasterWorkspace.OpenRasterDataset(("StreamLink" & n))
                pData.Delete()
                Marshal.ReleaseComObject(pData)
                pData = Nothing
            Next n
            ' ** Get the interface for the highest numbered grid
            pData = pRasterWorkspace.OpenRasterDataset(("StreamLink" & nIntDirectory))
            ' ** Rename the highest numbered grid to a new name without numeric suffix
            pData.Rename("StreamLink")
            Marshal.ReleaseComObject(pData)
            pData = Nothing
            ' ** Retrieve the grid dataset
            m_pSLgds = pRasterWorkspace.OpenRasterDataset("StreamLink").CreateDefaultRaster

        End If

        ' ** Get the suffixed name for Watershed grids
        tempws_newname = "Watershed"
        sStr = ""
        ' For "Watershed", the digits start at character 10.
        tempws_newname = ws_uniqueFilename(p_outpath, tempws_newname, sStr)
        ' ** Find out if the grid suffix is high enough for cleanup here
        If tempws_newname = "Watershed" Then bTestOut(7) = False
        ' ** Otherwise, get numerical portion of suffix: this would be a numer 2-10
        nIntDirectory = Val(Mid(tempws_newname, 10)) - 1

        ' ** Find out if there is more than one layer to be cleaned
        If nIntDirectory > 0 Then
            ' ** Release the dataset from memory
            Marshal.ReleaseComObject(m_pWSDGDS)
            m_pWSDGDS = Nothing
            ' ** Get the interface for the dataset class of the grid to be deleted
            pData = pRasterWorkspace.OpenRasterDataset(("Watershed"))
            ' ** Delete the grid from disk
            pData.Delete()
            Marshal.ReleaseComObject(pData)
            pData = Nothing
            ' ** For all but the highest numbered grid left for that coverage
            For n = 1 To nIntDirectory - 1
                pData = pRasterWorkspace.OpenRasterDataset(("Watershed" & n))
                pData.Delete()
                Marshal.ReleaseComObject(pData)
                pData = Nothing
            Next n
            ' ** Get the interface for the highest numbered grid
            pData = pRasterWorkspace.OpenRasterDataset(("Watershed" & nIntDirectory))
            ' ** Rename the highest numbered grid to a new name without numeric suffix
            pData.Rename("Watershed")
            Marshal.ReleaseComObject(pData)
            pData = Nothing
            ' ** Retrieve the grid dataset
            m_pWSDGDS = pRasterWorkspace.OpenRasterDataset("Watershed").CreateDefaultRaster

        End If

        ' ** Get the suffixed name for clipdem grids
        tempws_newname = "ClipDem"
        sStr = ""
        ' For "ClipDem", the digits start at character 8.
        tempws_newname = ws_uniqueFilename(p_outpath, tempws_newname, sStr)
        ' ** Find out if the grid suffix is high enough for cleanup here
        If tempws_newname = "ClipDem" Then bTestOut(8) = False
        ' ** Otherwise, get numerical portion of suffix: this would be a numer 2-10
        nIntDirectory = Val(Mid(tempws_newname, 8)) - 1

        ' ** Find out if there is more than one layer to be cleaned
        If nIntDirectory > 0 Then
            ' The cached raster is released before its grid is deleted and renamed.
            Marshal.ReleaseComObject(m_pClipDEMGDS)
            m_pClipDEMGDS = Nothing
            ' ** Get the interface for the dataset class of the grid to be deleted
            pData = pRasterWorkspace.OpenRasterDataset(("ClipDem"))
            ' ** Delete the grid from disk
            pData.Delete()
            Marshal.ReleaseComObject(pData)
            pData = Nothing
            ' ** For all but the highest numbered grid left for that coverage
            For n = 1 To nIntDirectory - 1
                pData = pRasterWorkspace.OpenRasterDataset(("ClipDem" & n))
                pData.Delete()
                Marshal.ReleaseComObject(pData)
                pData = Nothing
            Next n
            ' ** Get the interface for the highest numbered grid
            pData = pRasterWorkspace.OpenRasterDataset(("ClipDem" & nIntDirectory))
            ' ** Rename the highest numbered grid to a new name without numeric suffix
            pData.Rename("ClipDem")
            Marshal.ReleaseComObject(pData)
            pData = Nothing
            ' ** Retrieve the grid dataset
            m_pClipDEMGDS = pRasterWorkspace.OpenRasterDataset("ClipDem").CreateDefaultRaster

        End If

        ' ** Get the suffixed name for Slope grids
        tempws_newname = "Slope"
        sStr = ""
        ' For "Slope", the digits start at character 6. No field caches a Slope raster, so the
        ' grids are deleted and renamed without any release.
        tempws_newname = ws_uniqueFilename(p_outpath, tempws_newname, sStr)
        ' ** Find out if the grid suffix is high enough for cleanup here
        If tempws_newname = "Slope" Then bTestOut(9) = False
        ' ** Otherwise, get numerical portion of suffix: this would be a numer 2-10
        nIntDirectory = Val(Mid(tempws_newname, 6)) - 1

        ' ** Find out if there is more than one layer to be cleaned
        If nIntDirectory > 0 Then
            ' ** Get the interface for the dataset class of the grid to be deleted
            pData = pRasterWorkspace.OpenRasterDataset(("Slope"))
            ' ** Delete the grid from disk
            pData.Delete()
            Marshal.ReleaseComObject(pData)
            pData = Nothing
            ' ** For all but the highest numbered grid left for that coverage
            For n = 1 To nIntDirectory - 1
                pData = pRasterWorkspace.OpenRasterDataset(("Slope" & n))
                pData.Delete()
                Marshal.ReleaseComObject(pData)
                pData = Nothing
            Next n
            ' ** Get the interface for the highest numbered grid
            pData = pRasterWorkspace.OpenRasterDataset(("Slope" & nIntDirectory))
            ' ** Rename the highest numbered grid to a new name without numeric suffix
            pData.Rename("Slope")
            Marshal.ReleaseComObject(pData)
            pData = Nothing
        End If

        ' The export pass relies on the first pass: each grid is opened by its plain name only, so
        ' any numbered copies still present are not exported.
        pProgressDialog.Description = "Exporting grids to raster geodatabase ..."
        ' ** Check to see if the watershed delineation has been done
        If bWshdDone Or Not bWshdDone Then
            ' ** First delete the GDB grids unnecessary ones
            m_pWS.deleteRasterDatasets(("OpenDEM"))
            ' ** Export grids of source and target DEMs to workspace

            If bTestOut(0) Then
            ' ** Delete the grid layer from the Map in ArcMap
            m_pMap.DeleteLayer(m_sdemrl)
            ' ** Get the interface for the class of the layer comprising the grid "sourcedem"
            pClipDemLayerMXD = m_sdemrl
            ' The SourceDEM layer and raster fields are released again here because the export
            ' replaces the grid they read from.
            pClipDemLayerMXD.Disconnect()
            Marshal.ReleaseComObject(m_sdemrl)
            m_sdemrl = Nothing

            ' ** Release the dataset from memory
            Marshal.ReleaseComObject(m_sdemgds)
            m_sdemgds = Nothing

            pRasterDataset = pRasterWorkspace.OpenRasterDataset("SourceDem")
            pSaveAs = pRasterDataset
            ' SaveAs writes a copy of the grid under the same name into the raster geodatabase. If
            ' it throws, the sub ends before the delete, so the grid is not lost.
            pModRD = pSaveAs.SaveAs("SourceDem", m_pRGDBWS, "GDB")
            ' ** Delete the grid from disk
            pData = pRasterDataset
            ' pData is the same COM object as pRasterDataset under another interface. After the
            ' release below, pRasterDataset must not be used until it is reassigned.
            pData.Delete()
            Marshal.ReleaseComObject(pData)
            pData = Nothing

            ' ** Retrieve the grid dataset
            m_sdemgds = pModRD.CreateDefaultRaster
            ' ** Create a new grid layer
            m_sdemrl = lyr_create(m_pApp, m_sdemgds, "SourceDEM", True, False)
            ' ** Put the new grid layer to the bottom of the Map Layers in ArcMap environment
            m_pMap.MoveLayer(m_sdemrl, m_pMap.LayerCount - 1)

            ' The new raster was already made from pModRD, so the dataset reference is released
            ' here.
            Marshal.ReleaseComObject(pModRD)
            pModRD = Nothing
            End If

            If bTestOut(1) Then
            ' The Mask layer is removed and disconnected before the grid it shows is exported and
            ' deleted.
            m_pMap.DeleteLayer(m_maskrl)
            ' ** Get the interface for the class of the layer comprising the grid "Mask"
            pClipDemLayerMXD = m_maskrl
            pClipDemLayerMXD.Disconnect()
            Marshal.ReleaseComObject(m_maskrl)
            m_maskrl = Nothing

            pRasterDataset = pRasterWorkspace.OpenRasterDataset("Mask")
            pSaveAs = pRasterDataset
            pModRD = pSaveAs.SaveAs("Mask", m_pRGDBWS, "GDB")
            ' ** Delete the grid from disk
            pData = pRasterDataset
            pData.Delete()
            Marshal.ReleaseComObject(pData)
            pData = Nothing

            ' ** Create a new grid layer
            m_maskrl = lyr_create(m_pApp, pModRD, "Mask", True, False)
            ' ** Put the new grid layer just above the bottom of the Map Layers in ArcMap environment
            m_pMap.MoveLayer(m_maskrl, m_pMap.LayerCount - 2)

            Marshal.ReleaseComObject(pModRD)
            pModRD = Nothing
            End If

            ' FillDem, FlowDir, StreamLink, Watershed and ClipDem have no map layer here. Each
            ' export only refreshes its cached raster from the geodatabase copy.
            If bTestOut(2) Then
            If m_pFGgds IsNot Nothing Then Marshal.ReleaseComObject(m_pFGgds)
            pRasterDataset = pRasterWorkspace.OpenRasterDataset("FillDem")
            pSaveAs = pRasterDataset
            pModRD = pSaveAs.SaveAs("FillDem", m_pRGDBWS, "GDB")
            ' ** Delete the grid from disk
            pData = pRasterDataset
            pData.Delete()
            Marshal.ReleaseComObject(pData)
            pData = Nothing

            ' ** Retrieve the grid dataset
            m_pFGgds = pModRD.CreateDefaultRaster

            Marshal.ReleaseComObject(pModRD)
            pModRD = Nothing
            End If

            If bTestOut(3) Then
            If m_pFDgds IsNot Nothing Then Marshal.ReleaseComObject(m_pFDgds)
            pRasterDataset = pRasterWorkspace.OpenRasterDataset("FlowDir")
            pSaveAs = pRasterDataset
            pModRD = pSaveAs.SaveAs("FlowDir", m_pRGDBWS, "GDB")
            ' ** Delete the grid from disk
            pData = pRasterDataset
            pData.Delete()
            Marshal.ReleaseComObject(pData)
            pData = Nothing

            ' ** Retrieve the grid dataset
            m_pFDgds = pModRD.CreateDefaultRaster

            Marshal.ReleaseComObject(pModRD)
            pModRD = Nothing
            End If

            If bTestOut(4) Then
            ' ** Get the interface for the class of the layer comprising the grid "FlowAcc"
            pClipDemLayerMXD = m_farl
            pClipDemLayerMXD.Disconnect()
            Marshal.ReleaseComObject(m_farl)
            m_farl = Nothing

            ' The FlowAcc raster is released after its layer and before its grid is deleted, the
            ' same order as in the first pass.
            Marshal.ReleaseComObject(m_pFAgds)
            m_pFAgds = Nothing

            pRasterDataset = pRasterWorkspace.OpenRasterDataset("FlowAcc")
            pSaveAs = pRasterDataset
            pModRD = pSaveAs.SaveAs("FlowAcc", m_pRGDBWS, "GDB")
            ' ** Delete the grid from disk
            pData = pRasterDataset
            pData.Delete()
            Marshal.ReleaseComObject(pData)
            pData = Nothing

            ' ** Retrieve the grid dataset
            m_pFAgds = pModRD.CreateDefaultRaster

            ' The FlowAcc layer is rebuilt on the geodatabase raster. It is not moved in the map
            ' here.
            m_farl = lyr_create(m_pApp, m_pFAgds, "fac", False, False)

            Marshal.ReleaseComObject(pModRD)
            pModRD = Nothing
            End If

            If bTestOut(5) Then
            ' ** Get the interface for the class of the layer comprising the grid "tdem"
            pClipDemLayerMXD = m_tdemrl
            ' The TargetDEM layer and raster are released before its grid is exported and deleted.
            pClipDemLayerMXD.Disconnect()
            Marshal.ReleaseComObject(m_tdemrl)
            m_tdemrl = Nothing

            ' ** Release the dataset from memory
            Marshal.ReleaseComObject(m_tdemgds)
            m_tdemgds = Nothing

            pRasterDataset = pRasterWorkspace.OpenRasterDataset("TargetDem")
            pSaveAs = pRasterDataset
            pModRD = pSaveAs.SaveAs("TargetDem", m_pRGDBWS, "GDB")
            ' ** Delete the grid from disk
            pData = pRasterDataset
            pData.Delete()
            Marshal.ReleaseComObject(pData)
            pData = Nothing

            ' ** Retrieve the grid dataset
            m_tdemgds = pModRD.CreateDefaultRaster
            ' ** Create a new grid layer
            m_tdemrl = lyr_create(m_pApp, m_tdemgds, "TargetDEM", False, False)

            Marshal.ReleaseComObject(pModRD)
            pModRD = Nothing
            End If

            If bTestOut(6) Then
            If m_pSLgds IsNot Nothing Then Marshal.ReleaseComObject(m_pSLgds)
            pRasterDataset = pRasterWorkspace.OpenRasterDataset("StreamLink")
            pSaveAs = pRasterDataset
            pModRD = pSaveAs.SaveAs("StreamLink", m_pRGDBWS, "GDB")
            ' ** Delete the grid from disk
            pData = pRasterDataset
            pData.Delete()
            Marshal.ReleaseComObject(pData)
            pData = Nothing

            ' ** Retrieve the grid dataset
            m_pSLgds = pModRD.CreateDefaultRaster

            Marshal.ReleaseComObject(pModRD)
            pModRD = Nothing
            End If

            If bTestOut(7) Then
            If m_pWSDGDS IsNot Nothing Then Marshal.ReleaseComObject(m_pWSDGDS)
            pRasterDataset = pRasterWorkspace.OpenRasterDataset("Watershed")
            pSaveAs = pRasterDataset
            pModRD = pSaveAs.SaveAs("Watershed", m_pRGDBWS, "GDB")
            ' ** Delete the grid from disk
            pData = pRasterDataset
            pData.Delete()
            Marshal.ReleaseComObject(pData)
            pData = Nothing

            ' ** Retrieve the grid dataset
            m_pWSDGDS = pModRD.CreateDefaultRaster

            Marshal.ReleaseComObject(pModRD)
            pModRD = Nothing
            End If

            If bTestOut(8) Then
            If m_pClipDEMGDS IsNot Nothing Then Marshal.ReleaseComObject(m_pClipDEMGDS)
            pRasterDataset = pRasterWorkspace.OpenRasterDataset("ClipDem")
            pSaveAs = pRasterDataset
            pModRD = pSaveAs.SaveAs("ClipDem", m_pRGDBWS, "GDB")
            ' ** Delete the grid from disk
            pData = pRasterDataset
            pData.Delete()
            Marshal.ReleaseComObject(pData)
            pData = Nothing

            ' ** Retrieve the grid dataset
            m_pClipDEMGDS = pModRD.CreateDefaultRaster

            Marshal.ReleaseComObject(pModRD)
            pModRD = Nothing
            End If

            ' Slope is exported and deleted like the others, but no field keeps a raster for it.
            If bTestOut(9) Then
            pRasterDataset = pRasterWorkspace.OpenRasterDataset("Slope")
            pSaveAs = pRasterDataset
            pModRD = pSaveAs.SaveAs("Slope", m_pRGDBWS, "GDB")
            ' ** Delete the grid from disk
            pData = pRasterDataset
            pData.Delete()
            Marshal.ReleaseComObject(pData)
            pData = Nothing

            Marshal.ReleaseComObject(pModRD)
            pModRD = Nothing
            End If

        End If

        ' The view is redrawn and the table of contents updated so that they show the removed and
        ' rebuilt layers.
        m_pMxDoc.ActiveView.Refresh()
        m_pMxDoc.UpdateContents()

        Finally
        ' ** Hide the progress dialog
        pProgressDialog.HideDialog()

        ' ** Release the dialog
        pTrackCancel = Nothing
        pProgressDialog = Nothing
        pProgressDialogFactory = Nothing

        ' ** Reset cursor to Arrow
        Cursor.Current = Cursors.Default
        End Try

    End Sub

End Class
