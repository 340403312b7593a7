' Removes the temporary data that subbasin delineation leaves behind in an ArcGIS session. It
' first releases the form's editor objects and reopens the grid workspace, then runs three phases,
' each only when bolSubParms is True and each with its own progress dialog. The first phase runs
' CleanRaster over the delineation rasters and points the DigitStream layer at the raster
' geodatabase. The second runs DelGrids and drops the form's flow-direction and flow-accumulation
' references. The third sweeps leftover datasets and files from the grid workspace, m_pTempWS and
' the project's Watershed\Temp folder.
Imports ESRI.ArcGIS.Carto
Imports ESRI.ArcGIS.DataSourcesFile
Imports ESRI.ArcGIS.Display
Imports ESRI.ArcGIS.Editor
Imports ESRI.ArcGIS.esriSystem
Imports ESRI.ArcGIS.Framework
Imports ESRI.ArcGIS.Geodatabase

Partial Friend Class frmMain
    Inherits System.Windows.Forms.Form
#Region "Class Level Variables"
#End Region
#Region "1. Data Setup Module"
    Private Sub DatasetCleanUp()
        'Purpose: Clean up Subbasin delineation temp datasets if duplicated
        Dim pDataLayer As IDataLayer2
        Dim pDataset As IDataset
        Dim pProDlg As IProgressDialog2 = Nothing
        Dim pProDlgFac As IProgressDialogFactory
        Dim pStepPro As IStepProgressor
        Dim pRDs As IGeoDataset
        Dim pCT2 As ITrackCancel

        Try
            ' Releases the editor references and clears the active tool before any dataset is
            ' touched. An error here is shown to the user but does not stop the cleanup.
            If Not m_pEditor Is Nothing Then
                System.Runtime.InteropServices.Marshal.ReleaseComObject(m_pEditor)
                m_pEditor = Nothing
            End If
            If Not m_pCEditor Is Nothing Then
                System.Runtime.InteropServices.Marshal.ReleaseComObject(m_pCEditor)
                m_pCEditor = Nothing
            End If
            m_pApp.CurrentTool = Nothing
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information, "ArcAPEX")
        End Try
        ' Forces a collection so that the COM wrappers released above are finalized before
        ' datasets are deleted.
        GC.Collect()

        Dim pFiles() As String
        Dim pDatasets As IEnumDataset
        Dim pWS As IWorkspace
        Dim pFact As IWorkspaceFactory
        Dim pWS2 As IWorkspace
        Dim file As String

        'Check if the grid is being used
        If Not m_pGridWS Is Nothing Then
            System.Runtime.InteropServices.Marshal.ReleaseComObject(m_pGridWS)
            m_pGridWS = Nothing
            m_pGridWS = m_pWS.workspace(SWWorkspace.mxeSWWSType.mxeSWWSTypeRaster)
        End If
        'Delete non-posted rasters in the grid workspace
        Try
            ' Each phase has its own Try, so a failure shows a message, hides that phase's dialog
            ' and lets the next phase still run.
            If bolSubParms = True Then  'For Subbasin delineation
                pCT2 = New CancelTrackerClass
                pProDlgFac = New ProgressDialogFactoryClass
                ' The dialog is parented to the application window, and its cancel button is
                ' turned off, so the cancel tracker is never used to stop the work.
                pProDlg = pProDlgFac.Create(pCT2, m_pApp.hWnd)
                pStepPro = pProDlg
                pStepPro.MinRange = 0
                pStepPro.MaxRange = 11
                pStepPro.Position = 0
                pStepPro.StepValue = 1
                Sleep(1000)
                pProDlg.CancelEnabled = False
                pProDlg.Title = "Watershed Delineation Clean Up"
                pProDlg.Description = "Exporting to Raster GDB ..."
                pProDlg.Animation = esriProgressAnimationTypes.esriProgressSpiral
                ' There are eleven Step calls, one before each raster, so the bar moves from 0 to
                ' the MaxRange of 11.
                pStepPro.Step()
                CleanRaster("SourceDem")
                pStepPro.Step()
                CleanRaster("Mask")
                pStepPro.Step()
                CleanRaster("DigitStream")
                'Raster Feature Classes need to be exported to Geodatabse
                If Not m_dsrl Is Nothing Then
                    m_pMap.DeleteLayer(m_dsrl)
                    pDataLayer = m_dsrl
                    pDataLayer.Disconnect()
                    System.Runtime.InteropServices.Marshal.ReleaseComObject(m_dsrl)
                    m_dsrl = Nothing
                    pRDs = m_pRGDBWS.OpenRasterDataset("DigitStream")
                    m_dsrl = lyr_create(m_pApp, pRDs, "DigitStream", True, False)
                    ' Layer indices count from 0 at the top and are read after lyr_create returns.
                    ' For example, with 5 layers the new layer moves to index 2; with 2 layers it
                    ' moves to index 0.
                    If m_pMap.LayerCount > 2 Then
                        m_pMap.MoveLayer(m_dsrl, m_pMap.LayerCount - 3)
                    Else
                        m_pMap.MoveLayer(m_dsrl, m_pMap.LayerCount - 2)
                    End If
                    ' Only this method's references are released here. The map keeps the layer it
                    ' was given.
                    System.Runtime.InteropServices.Marshal.ReleaseComObject(pRDs)
                    pRDs = Nothing
                    System.Runtime.InteropServices.Marshal.ReleaseComObject(m_dsrl)
                    m_dsrl = Nothing
                End If
                pStepPro.Step()
                CleanRaster("FillDem")
                pStepPro.Step()
                CleanRaster("FlowDir")
                pStepPro.Step()
                CleanRaster("FlowAcc")
                pStepPro.Step()
                CleanRaster("TargetDem")
                pStepPro.Step()
                CleanRaster("StreamLink")
                pStepPro.Step()
                CleanRaster("Watershed")
                pStepPro.Step()
                CleanRaster("ClipDem")
                pStepPro.Step()
                CleanRaster("Slope")
                ' Saves the current document so that the re-pointed DigitStream layer persists.
                m_pApp.SaveDocument(Nothing)
                ' The locals are set to Nothing after hiding, so the Catch and the final check do
                ' not hide this dialog again.
                pProDlg.HideDialog()
                pCT2 = Nothing
                pProDlg = Nothing
                pProDlgFac = Nothing
                pStepPro = Nothing
            End If
        Catch ex As Exception
            If Not pProDlg Is Nothing Then
                pProDlg.HideDialog()
                pCT2 = Nothing
                pProDlg = Nothing
                pProDlgFac = Nothing
                pStepPro = Nothing
            End If
            MsgBox(ex.Message, MsgBoxStyle.Information, "ArcAPEX")
        End Try
        Try
            If bolSubParms = True Then  'For Subbasin delineation
                pCT2 = New CancelTrackerClass
                pProDlgFac = New ProgressDialogFactoryClass
                pProDlg = pProDlgFac.Create(pCT2, m_pApp.hWnd)
                pStepPro = pProDlg
                pStepPro.MinRange = 0
                pStepPro.MaxRange = 11
                pStepPro.Position = 0
                pStepPro.StepValue = 1
                Sleep(1000)
                pProDlg.CancelEnabled = False
                pProDlg.Title = "Watershed Delineation Clean Up"
                pProDlg.Description = "Removing temporary grids ..."
                pProDlg.Animation = esriProgressAnimationTypes.esriProgressSpiral
                pStepPro.Step()
                pStepPro.Step()
                pStepPro.Message = "SourceDEM"
                pStepPro.Step()
                pStepPro.Message = "Mask"
                pStepPro.Step()
                pStepPro.Message = "DigitStream"
                DelGrids("DigitStream")
                pStepPro.Step()
                pStepPro.Message = "FillDem"
                DelGrids("FillDem")
                pStepPro.Step()
                pStepPro.Message = "FlowDir"
                ' FlowDir and FlowAcc are not passed to DelGrids in this phase. Only the form's
                ' dataset references, and for FlowAcc also its layer, are released.
                If Not m_pFDgds Is Nothing Then
                    System.Runtime.InteropServices.Marshal.ReleaseComObject(m_pFDgds)
                    m_pFDgds = Nothing
                End If
                pStepPro.Step()
                pStepPro.Message = "FlowAcc"
                ' Disconnects the flow accumulation layer from its data source before releasing
                ' it, the same way as the DigitStream layer above.
                If Not m_farl Is Nothing Then
                    pDataLayer = m_farl
                    pDataLayer.Disconnect()
                    System.Runtime.InteropServices.Marshal.ReleaseComObject(m_farl)
                    m_farl = Nothing
                End If
                If Not m_pFAgds Is Nothing Then
                    System.Runtime.InteropServices.Marshal.ReleaseComObject(m_pFAgds)
                    m_pFAgds = Nothing
                End If
                pStepPro.Step()
                pStepPro.Message = "TargetDem"
                DelGrids("TargetDem")
                pStepPro.Step()
                pStepPro.Message = "StreamLink"
                DelGrids("StreamLink")
                pStepPro.Step()
                pStepPro.Message = "Watershed"
                DelGrids("Watershed")
                pStepPro.Step()
                pStepPro.Message = "ClipDem"
                DelGrids("ClipDem")
                pStepPro.Step()
                pStepPro.Message = "Slope"
                DelGrids("Slope")
                pProDlg.HideDialog()
                pCT2 = Nothing
                pProDlg = Nothing
                pProDlgFac = Nothing
                pStepPro = Nothing
            End If
        Catch ex As Exception
            If Not pProDlg Is Nothing Then
                pProDlg.HideDialog()
                pCT2 = Nothing
                pProDlg = Nothing
                pProDlgFac = Nothing
                pStepPro = Nothing
            End If
            MsgBox(ex.Message, MsgBoxStyle.Information, "ArcAPEX")
        End Try

        Try
            If bolSubParms = True Then  'For Subbasin delineation
                pCT2 = New CancelTrackerClass
                pProDlgFac = New ProgressDialogFactoryClass
                pProDlg = pProDlgFac.Create(pCT2, m_pApp.hWnd)
                pStepPro = pProDlg
                pStepPro.MinRange = 0
                pStepPro.MaxRange = 11
                pStepPro.Position = 0
                pStepPro.StepValue = 1
                Sleep(1000)
                pProDlg.CancelEnabled = False
                pProDlg.Title = "Watershed Delineation Clean Up"
                pProDlg.Description = "Cleaning Temp folder ..."
                pProDlg.Animation = esriProgressAnimationTypes.esriProgressSpiral
                pStepPro.Step()
                ' Opens the grid workspace's folder through a shapefile factory, so the shapefiles
                ' in it are listed as feature classes. The loop at 240 then sweeps the grid
                ' workspace itself with esriDTAny.
                pWS2 = m_pGridWS
                pFact = New ShapefileWorkspaceFactory
                pWS = pFact.OpenFromFile(pWS2.PathName, 0)
                pDatasets = pWS.Datasets(esriDatasetType.esriDTFeatureClass)
                ' If the first Next throws, it is called once more. A second failure falls through
                ' to the phase's outer Catch.
                Try
                    pDataset = pDatasets.Next
                Catch ex2 As Exception
                    pDataset = pDatasets.Next
                End Try
                ' A failed Delete only moves on to the next dataset, so one dataset that cannot be
                ' removed does not end the sweep.
                Do Until pDataset Is Nothing
                    Try
                        ' Only operate givin feature class names:
                        '   Those are the intermediate data created for the purpose of calculating subbasin parameters by ArcSWAT
                        If Strings.Left(LCase(pDataset.Name), 3) = "sha" Or Strings.Left(LCase(pDataset.Name), 3) = "ras" Or _
                        Strings.Left(LCase(pDataset.Name), 1) = "g" Then pDataset.Delete()
                        pDataset = pDatasets.Next
                    Catch ex2 As Exception
                        pDataset = pDatasets.Next
                    End Try
                Loop

                pDatasets = pWS2.Datasets(esriDatasetType.esriDTAny)
                Try
                    pDataset = pDatasets.Next
                Catch ex2 As Exception
                    pDataset = pDatasets.Next
                End Try
                Do Until pDataset Is Nothing
                    Try
                        ' Only operate givin feature class names:
                        '   Those are the intermediate data created for the purpose of calculating subbasin parameters by ArcSWAT
                        If Strings.Left(LCase(pDataset.Name), 3) = "sha" Or Strings.Left(LCase(pDataset.Name), 3) = "ras" Or _
                        Strings.Left(LCase(pDataset.Name), 1) = "g" Then pDataset.Delete()
                        pDataset = pDatasets.Next
                    Catch ex2 As Exception
                        pDataset = pDatasets.Next
                    End Try
                Loop

                ' Every dataset in m_pTempWS is deleted, with no name filter.
                pDatasets = m_pTempWS.Datasets(esriDatasetType.esriDTAny)
                Try
                    pDataset = pDatasets.Next
                Catch ex2 As Exception
                    pDataset = pDatasets.Next
                End Try
                Do Until pDataset Is Nothing
                    Try
                        pDataset.Delete()
                        pDataset = pDatasets.Next
                    Catch ex2 As Exception
                        pDataset = pDatasets.Next
                    End Try
                Loop

                ' Files are deleted first, then each subdirectory with all its contents. Both
                ' loops share one Try with an empty Catch, so the first failure silently skips
                ' everything left in the folder, including the directories.
                pFiles = System.IO.Directory.GetFiles(m_wsnProject & "\Watershed\Temp")
                Try
                    For Each file In pFiles
                        My.Computer.FileSystem.DeleteFile(file)
                    Next
                    pFiles = System.IO.Directory.GetDirectories(m_wsnProject & "\Watershed\Temp")
                    For Each file In pFiles
                        My.Computer.FileSystem.DeleteDirectory(file, FileIO.DeleteDirectoryOption.DeleteAllContents)
                    Next
                Catch ex3 As Exception
                End Try
                ' Resets the bar to 0 before hiding, unlike the first two phases.
                pStepPro.Position = 0
                pProDlg.HideDialog()
                pCT2 = Nothing
                pProDlg = Nothing
                pProDlgFac = Nothing
                pStepPro = Nothing
            End If
        Catch ex As Exception
            If Not pProDlg Is Nothing Then
                pProDlg.HideDialog()
                pCT2 = Nothing
                pProDlg = Nothing
                pProDlgFac = Nothing
                pStepPro = Nothing
            End If
            MsgBox(ex.Message, MsgBoxStyle.Information, "ArcAPEX")
        End Try

        ' Hides any progress dialog that is still referenced after the three phases, so none is
        ' left open over the application window.
        If Not pProDlg Is Nothing Then
            pProDlg.HideDialog()
            pCT2 = Nothing
            pProDlg = Nothing
            pProDlgFac = Nothing
            pStepPro = Nothing
        End If
    End Sub
#End Region
End Class
