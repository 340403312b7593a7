Option Strict Off
Option Explicit On
Imports ESRI.ArcGIS.CatalogUI
Imports ESRI.ArcGIS.Catalog
Imports VB = Microsoft.VisualBasic
Imports VB6 = Microsoft.VisualBasic.Compatibility.VB6
Imports System.IO
Imports ESRI.ArcGIS.DataSourcesGDB
Imports ESRI.ArcGIS.ArcMapUI
Imports ESRI.ArcGIS.Geoprocessor
Imports ESRI.ArcGIS.Geodatabase

Partial Friend Class frmMain
    Inherits System.Windows.Forms.Form

    Private Sub cmdOpenSt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOpenSt.Click
        On Error GoTo ErrorHandler
        Dim pStm As ESRI.ArcGIS.Geodatabase.IFeatureClass
        Dim pTstLayer As ESRI.ArcGIS.Carto.IFeatureLayer
        Dim pGDs As ESRI.ArcGIS.Geodatabase.IGeoDataset
        Dim pGxDialog As ESRI.ArcGIS.CatalogUI.IGxDialog
        Dim gxObjFilter As ESRI.ArcGIS.Catalog.IGxObjectFilter
        Dim pGxDs As ESRI.ArcGIS.Catalog.IGxDataset
        Dim pGxO As ESRI.ArcGIS.Catalog.IGxObject
        Dim pEnumGx As ESRI.ArcGIS.Catalog.IEnumGxObject
        Dim pFC As ESRI.ArcGIS.Geodatabase.IFeatureClass
        Dim pLyr As String
        Dim pDSName As ESRI.ArcGIS.Geodatabase.IDatasetName
        Dim pDS As ESRI.ArcGIS.Geodatabase.IDataset
        Dim strFCItm As String
        Dim pDSName2 As ESRI.ArcGIS.Geodatabase.IDatasetName
        Dim pDS2 As ESRI.ArcGIS.Geodatabase.IDataset
        Dim strFCItm2 As String
        Dim pEL As ESRI.ArcGIS.Carto.IEnumLayer
        Dim pTempLayer As ESRI.ArcGIS.Carto.ILayer
        System.GC.Collect()
        'Delete the User Watershed Layer if it exists
        'Applies only if the stream was loaded from disk
        If txtUserSt.Text <> "" Then
            ' When the box is empty, pLyr stays Nothing, which VB compares as an empty string, so
            ' the loop below then matches only layers with an empty name.
            pLyr = "Reach"
        End If
        ' Layers and progress are reset before the user picks a dataset, so cancelling the dialog
        ' later still leaves earlier results cleared.
        Call RemoveLuLayers(m_pMxDoc, ws_openWorkspace(m_pWS.wsn(SWWorkspace.mxeSWDir.mxeSWDirGrid), mAGUtil.mxeWSType.mxeWSTypeRaster), ws_openWorkspace(m_pWS.wsn(SWWorkspace.mxeSWDir.mxeSWDirFGDB), mAGUtil.mxeWSType.mxeWSTypeFGDB))
        Call ResetMasterProgress_NewReclass(m_wsnOutGDB)

        bWshdDone = False
        Call EnableProcedure(True, True, True, False, False, False, False, False, False, False, False)
        ' Outlet and sub-area counts are stored as 0 and the labels are blanked because a new
        ' stream network invalidates them.
        saveVariantToDictionary(gxdic, mxePST.ePST_ntmNumOutlets, 0)
        saveVariantToDictionary(gxdic, mxePST.ePST_ntmNumSubs, 0)
        lblOutlets.Text = "Number of Outlets: "
        lblSubs.Text = "Number of Sub-areas: "
        'NOT GOOD DELETE THIS LAYER
        pEL = m_pMap.Layers(Nothing, True)
        pEL.Reset()
        pTempLayer = pEL.Next
        Do Until pTempLayer Is Nothing
            If pTempLayer.Name = pLyr Then
                m_pMap.DeleteLayer(pTempLayer)
                'Remove the user watershed layer from the TOC
            End If
            pTempLayer = pEL.Next
        Loop
        ' The main form stays hidden while the option dialog is modal. The choice it records is
        ' read from gxe_loadDataSelected below.
        frmMainForm.Hide()
        Call dialogBoxSetting(mxeDlg.mxeDlg_openDataset, "Open User Streams", "Select Option", mxeListBox.mxeListBox_selectSingle)
        VB6.ShowForm(frmDialogBox.DefInstance, 1, Me)
        frmMainForm.Show()

        'User has selected to open a layer from disk.
        If gxe_loadDataSelected = mxeDataLoad.mxeDataLoad_disk Then
            'Instantiate a geoDialog and add to application
            pGxDialog = New GxDialog
            'Add an object filter - for now all we are concerned with is featureclasses
            gxObjFilter = New GxFilterPolylineFeatureClasses
            ' Restricting the filter to polyline feature classes keeps point and polygon data out
            ' of the browser.
            pGxDialog.ObjectFilter = gxObjFilter
            'Show the dialog and allow user to choose a polyline feature class.
            pGxDialog.DoModalOpen(frmMainForm.Handle.ToInt32, pEnumGx)
            ' An empty enumeration means the user cancelled the browser.
            pGxO = pEnumGx.Next
            'Get out of subroutine if user cancels
            If pGxO Is Nothing Then
                frmMainForm.Show()
                Exit Sub
            End If
            pGxDs = pGxO
            pFC = pGxDs.Dataset
            pGDs = pFC
            'Get out of subroutine if projection not defined
            If TypeOf pGDs.SpatialReference Is ESRI.ArcGIS.Geometry.IUnknownCoordinateSystem Then
                Call MsgBox("Dataset projection not defined ... must define projection.", MsgBoxStyle.OkOnly Or MsgBoxStyle.Information, "ArcAPEX")
                Exit Sub
            End If
            ' Eight fields means indices 0 through 7: 0 and 1 hold the two fields the message
            ' allows, and ARCID through SubbasinR fill 2 through 7. One more field gives a count
            ' of 9 and is rejected.
            If pFC.Fields.FieldCount > 8 Then
                Call MsgBox("Your watershed dataset has extra fields. Please correct the dataset to contain only the fields specified in the user manual (a 'Shape' field and unique identifier field are allowed as well).", MsgBoxStyle.OkOnly Or MsgBoxStyle.Information, "ArcAPEX")
                Exit Sub
            End If
            ' FindField returns -1 for a missing field, so an absent field and a misplaced field
            ' both fail this position test.
            If pFC.FindField("ARCID") <> 2 Then
                Call MsgBox("Invalid dataset. User stream dataset must have a field 'ARCID' in field position 2. See ArcAPEX Example Inputs for proper format.", MsgBoxStyle.OkOnly Or MsgBoxStyle.Information, "ArcAPEX")
                Exit Sub
            Else
                ' esriFieldTypeInteger is the long integer type, so short integer, double and text
                ' fields are all rejected here.
                If pFC.Fields.Field(pFC.Fields.FindField("ARCID")).Type <> ESRI.ArcGIS.Geodatabase.esriFieldType.esriFieldTypeInteger Then
                    Call MsgBox("Invalid dataset. User watershed dataset field 'ARCID' must be of type 'integer'.", MsgBoxStyle.OkOnly Or MsgBoxStyle.Information, "ArcAPEX")
                    Exit Sub
                End If
            End If
            ' GRID_CODE must sit directly after ARCID at index 3.
            If pFC.FindField("GRID_CODE") <> 3 Then
                Call MsgBox("Invalid dataset. User stream dataset must have a field 'GRID_CODE' in field position 3. See ArcAPEX Example Inputs for proper format.", MsgBoxStyle.OkOnly Or MsgBoxStyle.Information, "ArcAPEX")
                Exit Sub
            Else
                If pFC.Fields.Field(pFC.Fields.FindField("GRID_CODE")).Type <> ESRI.ArcGIS.Geodatabase.esriFieldType.esriFieldTypeInteger Then
                    Call MsgBox("Invalid dataset. User watershed dataset field 'GRID_CODE' must be of type 'integer'.", MsgBoxStyle.OkOnly Or MsgBoxStyle.Information, "ArcAPEX")
                    Exit Sub
                End If
            End If
            If pFC.FindField("FROM_NODE") <> 4 Then
                Call MsgBox("Invalid dataset. User stream dataset must have a field 'FROM_NODE' in field position 4. See ArcAPEX Example Inputs for proper format.", MsgBoxStyle.OkOnly Or MsgBoxStyle.Information, "ArcAPEX")
                Exit Sub
            Else
                If pFC.Fields.Field(pFC.Fields.FindField("FROM_NODE")).Type <> ESRI.ArcGIS.Geodatabase.esriFieldType.esriFieldTypeInteger Then
                    Call MsgBox("Invalid dataset. User watershed dataset field 'FROM_NODE' must be of type 'integer'.", MsgBoxStyle.OkOnly Or MsgBoxStyle.Information, "ArcAPEX")
                    Exit Sub
                End If
            End If
            If pFC.FindField("TO_NODE") <> 5 Then
                Call MsgBox("Invalid dataset. User stream dataset must have a field 'TO_NODE' in field position 5. See ArcAPEX Example Inputs for proper format.", MsgBoxStyle.OkOnly Or MsgBoxStyle.Information, "ArcAPEX")
                Exit Sub
            Else
                If pFC.Fields.Field(pFC.Fields.FindField("TO_NODE")).Type <> ESRI.ArcGIS.Geodatabase.esriFieldType.esriFieldTypeInteger Then
                    Call MsgBox("Invalid dataset. User watershed dataset field 'TO_NODE' must be of type 'integer'.", MsgBoxStyle.OkOnly Or MsgBoxStyle.Information, "ArcAPEX")
                    Exit Sub
                End If
            End If
            If pFC.FindField("Subbasin") <> 6 Then
                Call MsgBox("Invalid dataset. User stream dataset must have a field 'Subbasin' in field position 6. See ArcAPEX Example Inputs for proper format.", MsgBoxStyle.OkOnly Or MsgBoxStyle.Information, "ArcAPEX")
                Exit Sub
            Else
                If pFC.Fields.Field(pFC.Fields.FindField("Subbasin")).Type <> ESRI.ArcGIS.Geodatabase.esriFieldType.esriFieldTypeInteger Then
                    Call MsgBox("Invalid dataset. User watershed dataset field 'Subbasin' must be of type 'integer'.", MsgBoxStyle.OkOnly Or MsgBoxStyle.Information, "ArcAPEX")
                    Exit Sub
                End If
            End If
            If pFC.FindField("SubbasinR") <> 7 Then
                Call MsgBox("Invalid dataset. User stream dataset must have a field 'SubbasinR' in field position 7. See ArcAPEX Example Inputs for proper format.", MsgBoxStyle.OkOnly Or MsgBoxStyle.Information, "ArcAPEX")
                Exit Sub
            Else
                If pFC.Fields.Field(pFC.Fields.FindField("SubbasinR")).Type <> ESRI.ArcGIS.Geodatabase.esriFieldType.esriFieldTypeInteger Then
                    Call MsgBox("Invalid dataset. User watershed dataset field 'SubbasinR' must be of type 'integer'.", MsgBoxStyle.OkOnly Or MsgBoxStyle.Information, "ArcAPEX")
                    Exit Sub
                End If
            End If
            ' The full dataset name gives the workspace path needed to build the source path for
            ' the copy.
            pDS = pFC
            pDSName = pDS.FullName
            ' The dataset name of a shapefile has no extension, so ".shp" is appended. A
            ' geodatabase feature class path is just workspace path and name.
            If pDSName.Category = "Shapefile Feature Class" Then
                strFCItm = pDSName.WorkspaceName.PathName & "\" & pDSName.Name & ".shp"
            Else
                strFCItm = pDSName.WorkspaceName.PathName & "\" & pDSName.Name
            End If

            ' The copy is always written as WDREACH in m_wsnOutGDB. A failed copy ends the load
            ' before any layer is created.
            If FeatureClass2FeatureClass(strFCItm, m_wsnOutGDB, "WDREACH") = False Then
                Exit Sub
            End If

            ' The layer is built on the copy in the file geodatabase, not on the source, so later
            ' steps never write to the user's data.
            pStm = m_pWS.opends(SWWorkspace.mxeSWDir.mxeSWDirFGDB, SWWorkspace.mxeSWDSN.mxeSWDSN_WDFREACH, SWWorkspace.mxeSWWSType.mxeSWWSTypeFGDB, ESRI.ArcGIS.Geodatabase.esriDatasetType.esriDTFeatureClass)
            'Pass the catalog item selected from disk
            'The layer was copied to geodatabase and now add from that location
            m_pHEFL = m_pWS.createlayer(pStm, SWWorkspace.mxeSWDSN.mxeSWDSN_WDFREACH, True)
            ' The layer is renamed from its dataset name so it shows as Reach in the table of
            ' contents.
            m_pHEFL.Name = "Reach"
            Call Rend_ApplyLyrFile(m_pApp, m_pHEFL, "Type", strAppPath & "LayerFiles\Reach.lyr")

            ' The box records the source path, not the copy. It is persisted at the end, and a
            ' non-empty value triggers the Reach layer removal on the next load.
            txtUserSt.Text = pGxDs.DatasetName.WorkspaceName.PathName & "\" & pGxDs.DatasetName.Name
            pGxDialog = Nothing
            pEnumGx = Nothing
            gxObjFilter = Nothing
            frmMainForm.Show()
        ElseIf gxe_loadDataSelected = mxeDataLoad.mxeDataLoad_TOC Then
            Call dialogBoxSetting(mxeDlg.mxeDlg_showFeatLyrs, "Select User Streams Layer", "Select User Streams Layer", mxeListBox.mxeListBox_selectSingle)
            frmDialogBox.DefInstance.ShowDialog()
            ' Only the first element is used, because the selection dialog is set to single
            ' select.
            If gx_pArryFLs Is Nothing = False Then
                pTstLayer = gx_pArryFLs.Element(0)
                pStm = pTstLayer.FeatureClass
                pGDs = pStm
                'Get out of subroutine if projection not defined
                If TypeOf pGDs.SpatialReference Is ESRI.ArcGIS.Geometry.IUnknownCoordinateSystem Then
                    Call MsgBox("Dataset projection not defined ... must define projection.", MsgBoxStyle.OkOnly Or MsgBoxStyle.Information, "ArcAPEX")
                    Exit Sub
                End If
                If pStm.Fields.FieldCount > 8 Then
                    Call MsgBox("Your watershed dataset has extra fields. Please correct the dataset to contain only the fields specified in the user manual (a 'Shape' field and unique identifier field are allowed as well).", MsgBoxStyle.OkOnly Or MsgBoxStyle.Information, "ArcAPEX")
                    Exit Sub
                End If
                ' These checks repeat the disk branch rule for rule; a change to the required
                ' fields must be made in both places.
                If pStm.FindField("ARCID") <> 2 Then
                    Call MsgBox("Invalid dataset. User stream dataset must have a field 'ARCID' in field position 2. See ArcAPEX Example Inputs for proper format.", MsgBoxStyle.OkOnly Or MsgBoxStyle.Information, "ArcAPEX")
                    Exit Sub
                Else
                    If pStm.Fields.Field(pStm.Fields.FindField("ARCID")).Type <> ESRI.ArcGIS.Geodatabase.esriFieldType.esriFieldTypeInteger Then
                        Call MsgBox("Invalid dataset. User watershed dataset field 'ARCID' must be of type 'integer'.", MsgBoxStyle.OkOnly Or MsgBoxStyle.Information, "ArcAPEX")
                        Exit Sub
                    End If
                End If
                If pStm.FindField("GRID_CODE") <> 3 Then
                    Call MsgBox("Invalid dataset. User stream dataset must have a field 'GRID_CODE' in field position 3. See ArcAPEX Example Inputs for proper format.", MsgBoxStyle.OkOnly Or MsgBoxStyle.Information, "ArcAPEX")
                    Exit Sub
                Else
                    If pStm.Fields.Field(pStm.Fields.FindField("GRID_CODE")).Type <> ESRI.ArcGIS.Geodatabase.esriFieldType.esriFieldTypeInteger Then
                        Call MsgBox("Invalid dataset. User watershed dataset field 'GRID_CODE' must be of type 'integer'.", MsgBoxStyle.OkOnly Or MsgBoxStyle.Information, "ArcAPEX")
                        Exit Sub
                    End If
                End If
                If pStm.FindField("FROM_NODE") <> 4 Then
                    Call MsgBox("Invalid dataset. User stream dataset must have a field 'FROM_NODE' in field position 4. See ArcAPEX Example Inputs for proper format.", MsgBoxStyle.OkOnly Or MsgBoxStyle.Information, "ArcAPEX")
                    Exit Sub
                Else
                    If pStm.Fields.Field(pStm.Fields.FindField("FROM_NODE")).Type <> ESRI.ArcGIS.Geodatabase.esriFieldType.esriFieldTypeInteger Then
                        Call MsgBox("Invalid dataset. User watershed dataset field 'FROM_NODE' must be of type 'integer'.", MsgBoxStyle.OkOnly Or MsgBoxStyle.Information, "ArcAPEX")
                        Exit Sub
                    End If
                End If
                If pStm.FindField("TO_NODE") <> 5 Then
                    Call MsgBox("Invalid dataset. User stream dataset must have a field 'TO_NODE' in field position 5. See ArcAPEX Example Inputs for proper format.", MsgBoxStyle.OkOnly Or MsgBoxStyle.Information, "ArcAPEX")
                    Exit Sub
                Else
                    If pStm.Fields.Field(pStm.Fields.FindField("TO_NODE")).Type <> ESRI.ArcGIS.Geodatabase.esriFieldType.esriFieldTypeInteger Then
                        Call MsgBox("Invalid dataset. User watershed dataset field 'TO_NODE' must be of type 'integer'.", MsgBoxStyle.OkOnly Or MsgBoxStyle.Information, "ArcAPEX")
                        Exit Sub
                    End If
                End If
                If pStm.FindField("Subbasin") <> 6 Then
                    Call MsgBox("Invalid dataset. User stream dataset must have a field 'Subbasin' in field position 6. See ArcAPEX Example Inputs for proper format.", MsgBoxStyle.OkOnly Or MsgBoxStyle.Information, "ArcAPEX")
                    Exit Sub
                Else
                    If pStm.Fields.Field(pStm.Fields.FindField("Subbasin")).Type <> ESRI.ArcGIS.Geodatabase.esriFieldType.esriFieldTypeInteger Then
                        Call MsgBox("Invalid dataset. User watershed dataset field 'Subbasin' must be of type 'integer'.", MsgBoxStyle.OkOnly Or MsgBoxStyle.Information, "ArcAPEX")
                        Exit Sub
                    End If
                End If
                If pStm.FindField("SubbasinR") <> 7 Then
                    Call MsgBox("Invalid dataset. User stream dataset must have a field 'SubbasinR' in field position 7. See ArcAPEX Example Inputs for proper format.", MsgBoxStyle.OkOnly Or MsgBoxStyle.Information, "ArcAPEX")
                    Exit Sub
                Else
                    If pStm.Fields.Field(pStm.Fields.FindField("SubbasinR")).Type <> ESRI.ArcGIS.Geodatabase.esriFieldType.esriFieldTypeInteger Then
                        Call MsgBox("Invalid dataset. User watershed dataset field 'SubbasinR' must be of type 'integer'.", MsgBoxStyle.OkOnly Or MsgBoxStyle.Information, "ArcAPEX")
                        Exit Sub
                    End If
                End If
                pDS2 = pStm
                pDSName2 = pDS2.FullName
                If pDSName2.Category = "Shapefile Feature Class" Then
                    strFCItm2 = pDSName2.WorkspaceName.PathName & "\" & pDSName2.Name & ".shp"
                Else
                    strFCItm2 = pDSName2.WorkspaceName.PathName & "\" & pDSName2.Name
                End If

                ' The map layer's source is copied into the same WDREACH target as a disk
                ' selection.
                If FeatureClass2FeatureClass(strFCItm2, m_wsnOutGDB, "WDREACH") = False Then
                    Exit Sub
                End If

                pStm = m_pWS.opends(SWWorkspace.mxeSWDir.mxeSWDirFGDB, SWWorkspace.mxeSWDSN.mxeSWDSN_WDFREACH, SWWorkspace.mxeSWWSType.mxeSWWSTypeFGDB, ESRI.ArcGIS.Geodatabase.esriDatasetType.esriDTFeatureClass)
                'Pass the catalog item selected from disk
                'The layer was copied to geodatabase and now add from that location
                txtUserSt.Text = pDS2.Workspace.PathName & "\" & pDS2.Name
                m_pHEFL = m_pWS.createlayer(pStm, SWWorkspace.mxeSWDSN.mxeSWDSN_WDFREACH, True)
                m_pHEFL.Name = "Reach"
                Call Rend_ApplyLyrFile(m_pApp, m_pHEFL, "Type", strAppPath & "LayerFiles\Reach.lyr")
                ' DeleteLayer only removes gx_pSelLayer from the map; its data on disk is left as
                ' it was, and the Reach copy remains.
                m_pMap.DeleteLayer(gx_pSelLayer)
            Else
                Exit Sub
            End If
            frmMainForm.Show()
        End If
        gxe_btnIDClicked = mxeBTN.mxeBTN_flowdirAcc
        ' The view is refreshed and the table of contents updated so the new Reach layer and the
        ' removed layers show at once.
        m_pActView.Refresh()
        m_pMxDoc.UpdateContents()
        ' The stored value is the source path shown in the box, so it survives a reload of the
        ' project.
        saveVariantToDictionary(gxdic, mxePST.ePST_txtUsersStreams, txtUserSt.Text)
        ' cmdStream is enabled only when the handler runs to this point; every early exit leaves
        ' it as it was.
        cmdStream.Enabled = True
        Exit Sub
ErrorHandler:
        Call ErrHandler(Err.Number, Err.Description, "WatershedDelineation", "cmdOpenWS", gxerl)

    End Sub
    ''' <summary>
    ''' An existing help window is reused only while its noclose is True; otherwise a new
    ''' frmHelpMain replaces the reference.
    ''' </summary>
    Private Sub m_HelpItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        'Need to call Help Dialog
        If helpwin Is Nothing Then
            'Help form hasn't been instantiated yet
            'Instantiate the form
            helpwin = New frmHelpMain
        ElseIf helpwin.noclose = False Then
            'Help form is open, but capability to close is on
            'Instantiate the form
            helpwin = New frmHelpMain
        End If
        helpwin.BringToFront()


        helpwin.Show()
        ' The page is always set to 1 after the form is shown, whichever panel supplied the help
        ' item.
        helpwin.ASPDF_WD.setCurrentPage(1)

    End Sub

    ''' <summary>
    ''' Each panel handler clears the menu and adds the one shared m_HelpItem, so the menu holds
    ''' exactly one item, labelled for the panel entered last.
    ''' </summary>
    Private Sub frmDemSetup_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles frmDemSetup.MouseEnter

        'Clear the context menu strip that members use on frmMain
        ContextMenu1.MenuItems.Clear()

        'Assign the help menu item and location to the variables
        'used to create the dynamic menu items
        m_strHelpItem = "Get Help: DEM Setup"
        m_HelpItem.Text = m_strHelpItem
        m_HelpItemLoc = "SECTION_05_02"

        'Add the Menu Items to the menu
        ContextMenu1.MenuItems.Add(m_HelpItem)

    End Sub

    Private Sub frmMain_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.MouseEnter

        'Clear the context menu strip that members use on frmMain
        ContextMenu1.MenuItems.Clear()

        'Assign the help menu item and location to the variables
        'used to create the dynamic menu items
        m_strHelpItem = "Get Help: Watershed Delineation General Help"
        m_HelpItem.Text = m_strHelpItem
        m_HelpItemLoc = "SECTION_05_01"

        'Add the Menu Items to the menu
        ContextMenu1.MenuItems.Add(m_HelpItem)

    End Sub
    Private Sub frmStreamDefinition_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles frmStreamDefinition.MouseEnter

        'Clear the context menu strip that members use on frmStreamDefinition
        ContextMenu1.MenuItems.Clear()

        'Assign the help menu item and location to the variables
        'used to create the dynamic menu items
        m_strHelpItem = "Get Help: Stream Definition Help"
        m_HelpItem.Text = m_strHelpItem
        m_HelpItemLoc = "SECTION_05_03"

        'Add the Menu Items to the menu
        ContextMenu1.MenuItems.Add(m_HelpItem)
    End Sub

    ''' <summary>
    ''' Nested panels use a sub-section key under their parent, for example SECTION_05_03_01 under
    ''' SECTION_05_03.
    ''' </summary>
    Private Sub Frame6_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles grpDemBased.MouseEnter

        'Clear the context menu strip that members use on frmMain
        ContextMenu1.MenuItems.Clear()

        'Assign the help menu item and location to the variables
        'used to create the dynamic menu items
        m_strHelpItem = "Get Help: Stream Definition Help - Threshold"
        m_HelpItem.Text = m_strHelpItem
        m_HelpItemLoc = "SECTION_05_03_01"

        'Add the Menu Items to the menu
        ContextMenu1.MenuItems.Add(m_HelpItem)
    End Sub

    Private Sub Frame7_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles grpPreDef.MouseEnter

        'Clear the context menu strip that members use on frmMain
        ContextMenu1.MenuItems.Clear()

        'Assign the help menu item and location to the variables
        'used to create the dynamic menu items
        m_strHelpItem = "Get Help: Stream Definition Help - Pre-defined Watersheds"
        m_HelpItem.Text = m_strHelpItem
        m_HelpItemLoc = "SECTION_05_03_02"

        'Add the Menu Items to the menu
        ContextMenu1.MenuItems.Add(m_HelpItem)
    End Sub

    Private Sub frmOutletDefinition_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles frmOutletDefinition.MouseEnter

        'Clear the context menu strip that members use on frmMain
        ContextMenu1.MenuItems.Clear()

        'Assign the help menu item and location to the variables
        'used to create the dynamic menu items
        m_strHelpItem = "Get Help: Outlet Definition"
        m_HelpItem.Text = m_strHelpItem
        m_HelpItemLoc = "SECTION_05_04"

        'Add the Menu Items to the menu
        ContextMenu1.MenuItems.Add(m_HelpItem)

    End Sub

    Private Sub frmMainWatershed_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles frmMainWatershed.MouseEnter

        'Clear the context menu strip that members use on frmMain
        ContextMenu1.MenuItems.Clear()

        'Assign the help menu item and location to the variables
        'used to create the dynamic menu items
        m_strHelpItem = "Get Help: Watershed Outlets"
        m_HelpItem.Text = m_strHelpItem
        m_HelpItemLoc = "SECTION_05_05"

        'Add the Menu Items to the menu
        ContextMenu1.MenuItems.Add(m_HelpItem)

    End Sub

    Private Sub frmCalculateParam_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles frmCalculateParam.MouseEnter
        'Clear the context menu strip that members use on frmMain
        ContextMenu1.MenuItems.Clear()

        'Assign the help menu item and location to the variables
        'used to create the dynamic menu items
        m_strHelpItem = "Get Help: Calculate Subbasin Parameters"
        m_HelpItem.Text = m_strHelpItem
        m_HelpItemLoc = "SECTION_05_06"

        'Add the Menu Items to the menu
        ContextMenu1.MenuItems.Add(m_HelpItem)

    End Sub


End Class
