' Loads a user-supplied stream polyline dataset into the watershed workflow, and keeps the form's
' right-click help menu pointed at the help section for the area under the mouse. The stream
' handler first clears earlier land use layers, progress and outlet counts, and removes any
' existing Reach layer. It then asks through a modal dialog whether to read from disk or from the
' map's table of contents. It checks the chosen feature class's projection and field layout,
' exports it to the project file geodatabase, and adds the copy as the symbolized "Reach" layer.
' Each MouseEnter handler rewrites the one shared help item's caption and the named destination in
' m_HelpItemLoc, and m_HelpItem_Click opens that destination, so the last area hovered decides
' which section is shown.
Option Strict Off
Option Explicit On
Imports ESRI.ArcGIS.ADF.CATIDs
Imports ESRI.ArcGIS.Framework
Imports ESRI.ArcGIS.ArcMapUI
Imports ESRI.ArcGIS.esriSystem
Imports ESRI.ArcGIS.Geodatabase
Imports ESRI.ArcGIS.Geometry
Imports ESRI.ArcGIS.Controls
Imports ESRI.ArcGIS.Display
Imports ESRI.ArcGIS.Catalog
Imports ESRI.ArcGIS.CatalogUI
Imports ESRI.ArcGIS.Carto
Imports ESRI.ArcGIS.SystemUI
Imports VB6 = Microsoft.VisualBasic.Compatibility.VB6

Partial Friend Class frmMainSwatApex
	Inherits System.Windows.Forms.Form
    ' Help Global Code


    Private Sub cmdOpenSt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOpenSt.Click
        ' Any runtime error jumps to EH, which passes it to ErrHandler; the many Exit Sub lines
        ' after a validation message leave without going through that path.
        On Error GoTo EH
        Dim strLayerName As String
        Dim lpLayers As IEnumLayer
        Dim pLayer As ILayer
        Dim pEnumGx As IEnumGxObject
        Dim pGxObj As IGxObject
        Dim pGxDs As IGxDataset
        Dim pGxDlg As IGxDialog
        Dim pGxFilter As IGxObjectFilter
        Dim pFC As IFeatureClass
        Dim pFL As IFeatureLayer
        Dim pGeo As IGeoDataset
        Dim pSS As ISelectionSet
        Dim pDs As IDataset
        Dim deswGDB As IFeatureClass

        System.GC.Collect() 'MAKE SURE UNUSED MEMORY IS RELEASED

        ' The Reach layer is only looked for when a path from an earlier load is still in the
        ' box.
        If Me.txtUserSt.Text <> "" Then
            strLayerName = "Reach"
        End If


        ' Layers tied to the grid folder and the file geodatabase workspaces are removed, and the
        ' master progress is reset against the output geodatabase, so results from an earlier run
        ' are not left mixed with the new reach data.
        Call mSWMain.RemoveLuLayers(m_pMxDoc, mAGUtil.ws_openWorkspace(m_pWS.wsn(SWWorkspace.mxeSWDir.mxeSWDirGrid), mAGUtil.mxeWSType.mxeWSTypeRaster), mAGUtil.ws_openWorkspace(m_pWS.wsn(SWWorkspace.mxeSWDir.mxeSWDirFGDB), mAGUtil.mxeWSType.mxeWSTypeFGDB))
        Call mSWMain.ResetMasterProgress_NewReclass(mGlobals.m_wsnOutGDB)


        bWshdDone = False 'this is global - so that coords after locating reservoirs dont change elevations
        EnableProcedure(True, True, True, False, False, False, False, False, False, False, False)


        ' The outlet and subbasin counts kept in gxdic are zeroed and their labels cleared,
        ' because outlets and subbasins built from earlier streams no longer fit the streams about
        ' to be loaded.
        saveVariantToDictionary(gxdic, mxePST.ePST_ntmNumOutlets, 0)
        saveVariantToDictionary(gxdic, mxePST.ePST_ntmNumSubs, 0)

        lblOutlets.Text = "Number of Outlets: "
        lblSubs.Text = "Number of Subbasins: "

        ' With a null UID every layer type is returned, and the True argument makes the
        ' enumeration walk into group layers as well.
        lpLayers = m_pMap.Layers(Nothing, True)  'include invisible layers

        lpLayers.Reset()
        pLayer = lpLayers.Next
        ' Each layer whose name equals strLayerName is deleted, so reloading does not leave two
        ' Reach layers in the map.
        Do Until pLayer Is Nothing
            If pLayer.Name = strLayerName Then
                m_pMap.DeleteLayer(pLayer)
            End If
            pLayer = lpLayers.Next
        Loop

        ' The main form stays hidden while the option dialog is modal.
        frmMainSwatApexForm.Hide()
        ' The shared frmDialogBox is set up for a single choice between load sources, and the
        ' user's answer comes back in gxe_loadDataSelected, which is tested below.
        Call dialogBoxSetting(mxeDlg.mxeDlg_openDataset, "Open User Streams", "Select Option", mxeListBox.mxeListBox_selectSingle)
        VB6.ShowForm(frmDialogBox.DefInstance, VB6.FormShowConstants.Modal, Me)
        frmMainSwatApexForm.Show()

        ' Disk opens a catalog browse dialog, and TOC lists feature layers already in the map. Any
        ' other value skips both branches and falls through to the state updates at the end.
        If gxe_loadDataSelected = mxeDataLoad.mxeDataLoad_disk Then
            pGxDlg = New GxDialog
            ' The filter limits browsing to polyline feature classes, so only line data can be
            ' picked as streams.
            pGxFilter = New GxFilterPolylineFeatureClasses
            pGxDlg.ObjectFilter = pGxFilter

            ' DoModalOpen fills pEnumGx with the picked items, and only the first one is used.
            pGxDlg.DoModalOpen(frmMainSwatApexForm.Handle.ToInt32, pEnumGx)

            pGxObj = pEnumGx.Next
            ' Cancelling the browse dialog leaves the enumeration empty, so the form is shown
            ' again and nothing is changed.
            If pGxObj Is Nothing Then
                frmMainSwatApexForm.Show()
                Exit Sub
            End If
            pGxDs = pGxObj
            pFC = pGxDs.Dataset
            pGeo = pFC
            ' A dataset with an undefined coordinate system is rejected before any field checks
            ' run.
            If TypeOf pGeo.SpatialReference Is ESRI.ArcGIS.Geometry.IUnknownCoordinateSystem Then
                MsgBox("Dataset projection not defined ... must define projection.", MsgBoxStyle.Information, "ArcAPEX")
                Exit Sub
            Else
                ' The layout is fixed: at most 8 fields, with ARCID, GRID_CODE, FROM_NODE,
                ' TO_NODE, Subbasin and SubbasinR at positions 2 through 7, each an integer field.
                ' For example, OBJECTID, Shape and then those six fields give a count of 8 and
                ' pass. A ninth field, or FROM_NODE and TO_NODE swapped, makes the handler exit
                ' with a message.
                If pFC.Fields.FieldCount > 8 Then
                    MsgBox("Your watershed dataset has extra fields. Please correct the dataset to contain only the fields specified in the user manual (a 'Shape' field and unique identifier field are allowed as well).", MsgBoxStyle.Information, "ArcAPEX")
                    Exit Sub
                End If
                ' FindField returns -1 for a missing name, so an absent field also fails this
                ' position test.
                If pFC.FindField("ARCID") <> 2 Then
                    MsgBox("Invalid dataset. User stream dataset must have a field 'ARCID' in field position 2. See ArcAPEX Example Inputs for proper format.", MsgBoxStyle.Information, "ArcAPEX")
                    Exit Sub
                Else
                    ' Only esriFieldTypeInteger passes here, so a field with the right name and
                    ' position but of type short, double or string is still rejected.
                    If pFC.Fields.Field(pFC.Fields.FindField("ARCID")).Type <> esriFieldType.esriFieldTypeInteger Then
                        MsgBox("Invalid dataset. User watershed dataset field 'ARCID' must be of type 'integer'.", MsgBoxStyle.Information, "ArcAPEX")
                        Exit Sub
                    End If
                End If
                If pFC.FindField("GRID_CODE") <> 3 Then
                    MsgBox("Invalid dataset. User stream dataset must have a field 'GRID_CODE' in field position 3. See ArcAPEX Example Inputs for proper format.", MsgBoxStyle.Information, "ArcAPEX")
                    Exit Sub
                Else
                    If pFC.Fields.Field(pFC.Fields.FindField("GRID_CODE")).Type <> esriFieldType.esriFieldTypeInteger Then
                        MsgBox("Invalid dataset. User watershed dataset field 'GRID_CODE' must be of type 'integer'.", MsgBoxStyle.Information, "ArcAPEX")
                        Exit Sub
                    End If
                End If
                If pFC.FindField("FROM_NODE") <> 4 Then
                    MsgBox("Invalid dataset. User stream dataset must have a field 'FROM_NODE' in field position 4. See ArcAPEX Example Inputs for proper format.", MsgBoxStyle.Information, "ArcAPEX")
                    Exit Sub
                Else
                    If pFC.Fields.Field(pFC.Fields.FindField("FROM_NODE")).Type <> esriFieldType.esriFieldTypeInteger Then
                        MsgBox("Invalid dataset. User watershed dataset field 'FROM_NODE' must be of type 'integer'.", MsgBoxStyle.Information, "ArcAPEX")
                        Exit Sub
                    End If
                End If
                If pFC.FindField("TO_NODE") <> 5 Then
                    MsgBox("Invalid dataset. User stream dataset must have a field 'TO_NODE' in field position 5. See ArcAPEX Example Inputs for proper format.", MsgBoxStyle.Information, "ArcAPEX")
                    Exit Sub
                Else
                    If pFC.Fields.Field(pFC.Fields.FindField("TO_NODE")).Type <> esriFieldType.esriFieldTypeInteger Then
                        MsgBox("Invalid dataset. User watershed dataset field 'TO_NODE' must be of type 'integer'.", MsgBoxStyle.Information, "ArcAPEX")
                        Exit Sub
                    End If
                End If
                If pFC.FindField("Subbasin") <> 6 Then
                    MsgBox("Invalid dataset. User stream dataset must have a field 'Subbasin' in field position 6. See ArcAPEX Example Inputs for proper format.", MsgBoxStyle.Information, "ArcAPEX")
                    Exit Sub
                Else
                    If pFC.Fields.Field(pFC.Fields.FindField("Subbasin")).Type <> esriFieldType.esriFieldTypeInteger Then
                        MsgBox("Invalid dataset. User watershed dataset field 'Subbasin' must be of type 'integer'.", MsgBoxStyle.Information, "ArcAPEX")
                        Exit Sub
                    End If
                End If
                If pFC.FindField("SubbasinR") <> 7 Then
                    MsgBox("Invalid dataset. User stream dataset must have a field 'SubbasinR' in field position 7. See ArcAPEX Example Inputs for proper format.", MsgBoxStyle.Information, "ArcAPEX")
                    Exit Sub
                Else
                    If pFC.Fields.Field(pFC.Fields.FindField("SubbasinR")).Type <> esriFieldType.esriFieldTypeInteger Then
                        MsgBox("Invalid dataset. User watershed dataset field 'SubbasinR' must be of type 'integer'.", MsgBoxStyle.Information, "ArcAPEX")
                        Exit Sub
                    End If
                End If
            End If
            pGeo = pFC
            ' The selection set built here, with an empty filter string, is passed to export2mdb
            ' below to say which features to copy.
            pSS = sel_fselset(pGeo, Nothing, esriSelectionResultEnum.esriSelectionResultNew, False, "", Nothing)
            pFC = pGeo

            ' The user's data is copied into the project file geodatabase under the WDFREACH
            ' dataset name, and the layer is built from that copy, not from the source.
            deswGDB = m_pWS.export2mdb(pFC, SWWorkspace.mxeSWDir.mxeSWDirFGDB, SWWorkspace.mxeSWDSN.mxeSWDSN_WDFREACH, pSS, False)
            pFL = m_pWS.createlayer(deswGDB, SWWorkspace.mxeSWDSN.mxeSWDSN_WDFREACH, True)
            ' m_pHEFL keeps the new layer for the rest of the form, and the name "Reach" is what
            ' lets the removal loop above find it on a later load.
            m_pHEFL = pFL
            m_pHEFL.Name = "Reach"
            ' Reach.lyr, found under the application path, supplies the symbology, keyed on the
            ' "Type" field.
            Call Rend_ApplyLyrFile(m_pApp, m_pHEFL, "Type", strAppPath & "LayerFiles\Reach.lyr")
            ' The source path is shown in txtUserSt and saved into gxdic at the end, and a
            ' non-empty box is what sets strLayerName on the next run.
            txtUserSt.Text = pGxDs.DatasetName.WorkspaceName.PathName & "\" & pGxDs.DatasetName.Name
            pGxDlg = Nothing
            pEnumGx = Nothing
            pGxFilter = Nothing
            frmMainSwatApexForm.Show()
        ElseIf gxe_loadDataSelected = mxeDataLoad.mxeDataLoad_TOC Then
            ' The dialog lists the map's feature layers for a single choice, and the chosen layer
            ' comes back as element 0 of gx_pArryFLs.
            Call dialogBoxSetting(mxeDlg.mxeDlg_showFeatLyrs, "Select User Streams Layer", "Select User Streams Layer", mxeListBox.mxeListBox_selectSingle)
            frmDialogBox.DefInstance.ShowDialog()
            ' With no layer chosen, nothing is exported, so the handler ends.
            If gx_pArryFLs Is Nothing Then
                Exit Sub
            Else
                pFL = gx_pArryFLs.Element(0)
                pFC = pFL.FeatureClass
                pGeo = pFC
                If TypeOf pGeo.SpatialReference Is ESRI.ArcGIS.Geometry.IUnknownCoordinateSystem Then
                    MsgBox("Dataset projection not defined ... must define projection.", MsgBoxStyle.Information, "ArcAPEX")
                    Exit Sub
                Else
                    ' The same projection and field-position rules as the disk branch apply, so
                    ' the two load sources accept exactly the same layouts.
                    If pFC.Fields.FieldCount > 8 Then
                        MsgBox("Your watershed dataset has extra fields. Please correct the dataset to contain only the fields specified in the user manual (a 'Shape' field and unique identifier field are allowed as well).", MsgBoxStyle.Information, "ArcAPEX")
                        Exit Sub
                    End If
                    If pFC.FindField("ARCID") <> 2 Then
                        MsgBox("Invalid dataset. User stream dataset must have a field 'ARCID' in field position 2. See ArcAPEX Example Inputs for proper format.", MsgBoxStyle.Information, "ArcAPEX")
                        Exit Sub
                    Else
                        If pFC.Fields.Field(pFC.Fields.FindField("ARCID")).Type <> esriFieldType.esriFieldTypeInteger Then
                            MsgBox("Invalid dataset. User watershed dataset field 'ARCID' must be of type 'integer'.", MsgBoxStyle.Information, "ArcAPEX")
                            Exit Sub
                        End If
                    End If
                    If pFC.FindField("GRID_CODE") <> 3 Then
                        MsgBox("Invalid dataset. User stream dataset must have a field 'GRID_CODE' in field position 3. See ArcAPEX Example Inputs for proper format.", MsgBoxStyle.Information, "ArcAPEX")
                        Exit Sub
                    Else
                        If pFC.Fields.Field(pFC.Fields.FindField("GRID_CODE")).Type <> esriFieldType.esriFieldTypeInteger Then
                            MsgBox("Invalid dataset. User watershed dataset field 'GRID_CODE' must be of type 'integer'.", MsgBoxStyle.Information, "ArcAPEX")
                            Exit Sub
                        End If
                    End If
                    If pFC.FindField("FROM_NODE") <> 4 Then
                        MsgBox("Invalid dataset. User stream dataset must have a field 'FROM_NODE' in field position 4. See ArcAPEX Example Inputs for proper format.", MsgBoxStyle.Information, "ArcAPEX")
                        Exit Sub
                    Else
                        If pFC.Fields.Field(pFC.Fields.FindField("FROM_NODE")).Type <> esriFieldType.esriFieldTypeInteger Then
                            MsgBox("Invalid dataset. User watershed dataset field 'FROM_NODE' must be of type 'integer'.", MsgBoxStyle.Information, "ArcAPEX")
                            Exit Sub
                        End If
                    End If
                    If pFC.FindField("TO_NODE") <> 5 Then
                        MsgBox("Invalid dataset. User stream dataset must have a field 'TO_NODE' in field position 5. See ArcAPEX Example Inputs for proper format.", MsgBoxStyle.Information, "ArcAPEX")
                        Exit Sub
                    Else
                        If pFC.Fields.Field(pFC.Fields.FindField("TO_NODE")).Type <> esriFieldType.esriFieldTypeInteger Then
                            MsgBox("Invalid dataset. User watershed dataset field 'TO_NODE' must be of type 'integer'.", MsgBoxStyle.Information, "ArcAPEX")
                            Exit Sub
                        End If
                    End If
                    If pFC.FindField("Subbasin") <> 6 Then
                        MsgBox("Invalid dataset. User stream dataset must have a field 'Subbasin' in field position 6. See ArcAPEX Example Inputs for proper format.", MsgBoxStyle.Information, "ArcAPEX")
                        Exit Sub
                    Else
                        If pFC.Fields.Field(pFC.Fields.FindField("Subbasin")).Type <> esriFieldType.esriFieldTypeInteger Then
                            MsgBox("Invalid dataset. User watershed dataset field 'Subbasin' must be of type 'integer'.", MsgBoxStyle.Information, "ArcAPEX")
                            Exit Sub
                        End If
                    End If
                    If pFC.FindField("SubbasinR") <> 7 Then
                        MsgBox("Invalid dataset. User stream dataset must have a field 'SubbasinR' in field position 7. See ArcAPEX Example Inputs for proper format.", MsgBoxStyle.Information, "ArcAPEX")
                        Exit Sub
                    Else
                        If pFC.Fields.Field(pFC.Fields.FindField("SubbasinR")).Type <> esriFieldType.esriFieldTypeInteger Then
                            MsgBox("Invalid dataset. User watershed dataset field 'SubbasinR' must be of type 'integer'.", MsgBoxStyle.Information, "ArcAPEX")
                            Exit Sub
                        End If
                    End If
                End If
                pGeo = pFC
                pSS = sel_fselset(pGeo, Nothing, esriSelectionResultEnum.esriSelectionResultNew, False, "", Nothing)
                pFC = pGeo

                deswGDB = m_pWS.export2mdb(pFC, SWWorkspace.mxeSWDir.mxeSWDirFGDB, SWWorkspace.mxeSWDSN.mxeSWDSN_WDFREACH, pSS, False)

                ' A map layer has no catalog object, so the displayed path is built from
                ' IDataset's workspace path and dataset name.
                pDs = pFC
                txtUserSt.Text = pDs.Workspace.PathName & "\" & pDs.Name

                pFL = m_pWS.createlayer(deswGDB, SWWorkspace.mxeSWDSN.mxeSWDSN_WDFREACH, True)
                m_pHEFL = pFL
                m_pHEFL.Name = "Reach"
                Call Rend_ApplyLyrFile(m_pApp, m_pHEFL, "Type", strAppPath & "LayerFiles\Reach.lyr")
                ' The layer held in gx_pSelLayer is removed from the map once the exported Reach
                ' copy has been added.
                m_pMap.DeleteLayer(gx_pSelLayer)

            End If
            frmMainSwatApexForm.Show()

        End If


        ' Records mxeBTN_flowdirAcc in gxe_btnIDClicked for later code that reads which step was
        ' last taken.
        gxe_btnIDClicked = mxeBTN.mxeBTN_flowdirAcc
        ' The view and the table of contents are refreshed so the deleted and added layers show
        ' up.
        m_pActView.Refresh()
        m_pMxDoc.UpdateContents()

        ' Only a load that gets this far stores the path under ePST_txtUsersStreams and enables
        ' cmdStream; every early exit leaves both as they were.
        saveVariantToDictionary(gxdic, mxePST.ePST_txtUsersStreams, txtUserSt.Text)
        cmdStream.Enabled = True

        Exit Sub
EH:
        ' The labels "WatershedDelineation" and "cmdOpenWS" and the gxerl value go to ErrHandler
        ' along with the error number and description.
        ErrHandler(Err.Number, Err.Description, "WatershedDelineation", "cmdOpenWS", gxerl)
    End Sub

    ' HELP CODE
    Private Sub m_HelpItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        ' A new help window is made when none exists or when its noclose flag is False; otherwise
        ' the open window is reused and only brought forward.
        If helpwin Is Nothing Then
            helpwin = New frmHelpMain
        ElseIf helpwin.noclose = False Then
            helpwin = New frmHelpMain
        End If

        helpwin.BringToFront()
        helpwin.Show()

        ' ASPDF_WD is moved to the named destination held in m_HelpItemLoc, which was set by the
        ' last MouseEnter handler; after hovering grpPreDef, for example, it is
        ' "SECTION_05_03_02".
        helpwin.ASPDF_WD.setNamedDest(m_HelpItemLoc)

    End Sub

    ''' <summary>
    ''' Each MouseEnter handler clears ContextMenu1 before adding the shared m_HelpItem, so the menu
    ''' holds at most one entry, and that entry carries only the last caption and section.
    ''' </summary>
    Private Sub frmDemSetup_MouseEnter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles frmDemSetup.MouseEnter
        Me.ContextMenu1.MenuItems.Clear()
        m_strHelpItem = "Get Help: DEM Setup"
        m_HelpItem.Text = m_strHelpItem
        m_HelpItemLoc = "SECTION_05_02"
        Me.ContextMenu1.MenuItems.Add(m_HelpItem)
    End Sub

    ''' <summary>
    ''' Entering the form itself selects the general section, which any group's own handler replaces
    ''' once the mouse moves into that group.
    ''' </summary>
    Private Sub frmMain_MouseEnter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Me.MouseEnter
        Me.ContextMenu1.MenuItems.Clear()
        m_strHelpItem = "Get Help: Watershed Delineation General Help"
        m_HelpItem.Text = m_strHelpItem
        m_HelpItemLoc = "SECTION_05_01"
        Me.ContextMenu1.MenuItems.Add(m_HelpItem)
    End Sub

    Private Sub frmStreamDefinition_MouseEnter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles frmStreamDefinition.MouseEnter
        Me.ContextMenu1.MenuItems.Clear()
        m_strHelpItem = "Get Help: Stream Definition Help"
        m_HelpItem.Text = m_strHelpItem
        m_HelpItemLoc = "SECTION_05_03"
        Me.ContextMenu1.MenuItems.Add(m_HelpItem)
    End Sub

    ''' <summary>
    ''' grpDemBased and grpPreDef sit inside stream definition, so their sections are the
    ''' subsections 05_03_01 and 05_03_02 under that group's 05_03.
    ''' </summary>
    Private Sub Frame6_MouseEnter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles grpDemBased.MouseEnter
        Me.ContextMenu1.MenuItems.Clear()
        m_strHelpItem = "Get Help: Stream Definition Help - Threshold"
        m_HelpItem.Text = m_strHelpItem
        m_HelpItemLoc = "SECTION_05_03_01"
        Me.ContextMenu1.MenuItems.Add(m_HelpItem)
    End Sub

    Private Sub Frame7_MouseEnter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles grpPreDef.MouseEnter
        Me.ContextMenu1.MenuItems.Clear()
        m_strHelpItem = "Get Help: Stream Definition Help - Pre-defined Watersheds"
        m_HelpItem.Text = m_strHelpItem
        m_HelpItemLoc = "SECTION_05_03_02"
        Me.ContextMenu1.MenuItems.Add(m_HelpItem)
    End Sub

    Private Sub frmOutletDefinition_MouseEnter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles frmOutletDefinition.MouseEnter
        Me.ContextMenu1.MenuItems.Clear()
        m_strHelpItem = "Get Help: Outlet Definition"
        m_HelpItem.Text = m_strHelpItem
        m_HelpItemLoc = "SECTION_05_04"
        Me.ContextMenu1.MenuItems.Add(m_HelpItem)
    End Sub

    Private Sub frmMainWatershed_MouseEnter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles frmMainWatershed.MouseEnter
        Me.ContextMenu1.MenuItems.Clear()
        m_strHelpItem = "Get Help: Watershed Outlets"
        m_HelpItem.Text = m_strHelpItem
        m_HelpItemLoc = "SECTION_05_05"
        Me.ContextMenu1.MenuItems.Add(m_HelpItem)
    End Sub

    ''' <summary>
    ''' The calculate-parameters group maps to section 05_06, the last of the sections set in this
    ''' form.
    ''' </summary>
    Private Sub frmCalculateParam_MouseEnter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles frmCalculateParam.MouseEnter
        Me.ContextMenu1.MenuItems.Clear()
        m_strHelpItem = "Get Help: Calculate Subbasin Parameters"
        m_HelpItem.Text = m_strHelpItem
        m_HelpItemLoc = "SECTION_05_06"
        Me.ContextMenu1.MenuItems.Add(m_HelpItem)
    End Sub
End Class
