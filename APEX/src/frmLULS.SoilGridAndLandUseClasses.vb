Option Strict Off
Option Explicit On

Imports ESRI.ArcGIS.ArcMapUI
Imports ESRI.ArcGIS.Carto
Imports ESRI.ArcGIS.DataSourcesGDB
Imports ESRI.ArcGIS.DataSourcesRaster
Imports ESRI.ArcGIS.esriSystem
Imports ESRI.ArcGIS.Geodatabase
Imports ESRI.ArcGIS.DataSourcesFile
Partial Class frmLULS
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Starts a new land-soil overlay run. It clears joins and layers left by an earlier run,
    ''' resets the soils grid and options, and opens the soils data chooser.
    ''' </summary>
    Private Sub cmdOpen4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOpen4.Click
        On Error GoTo errHandler

        'code taken from "Land-Soil-Slope Overlay"

        '****** Destroy the relationship Factory, and the relationship class
        pMemRelFact = Nothing
        pRelClass = Nothing
        pDispRC = Nothing

        bFinishedOverlay = False

        '***** Develop some unique strings ************
        'these strings are altered for final names if for some reason they come back as a duplicate of something
        'already on the disk.
        Dim sPrevLandName As String = Mid(lblSoilsGrid.Text, InStrRev(lblSoilsGrid.Text, "\") + 1)
        sLandName = "LandSoils"

        sLandSoilLyrName = "ApexSoilClass"
        sTableLSJoinName = "SoilsArea"

        ' The trailing backslash matters because the merge names below are checked for uniqueness
        ' against this folder path.
        sMergesLocation = Environ("TEMP") & "\"
        sMergedGridsName = "MerLSGrids"
        sMergedGridsName = sGetUniqueName(sMergedGridsName, sMergesLocation)

        sWshdShpName = "watershed"
        sMergedShpName = "MerLSShp"
        sMergedShpName = sGetUniqueName(sMergedShpName, sMergesLocation)

        '****** Set temporary Flags for enabling and disabling
        sCaseType = "landsoil"
        bReclassLS = False
        bTransFeatGrid = False

        ' The layer name built next embeds sLandName, so sLandName must be made unique first.
        sLandName = sGetUniqueName(sLandName, sTablesLocation)
        ' The uniqueness check runs on the bare name, and ".dbf" is added only afterwards.
        sTableLSJoinName = sGetUniqueName(sTableLSJoinName, sTablesLocation) & ".dbf"

        'add unique name to original layer join name
        sLandSoilLyrName = sLandSoilLyrName & "(" & sLandName & ")"


        '****** Holds the landsoil display relationship class join ****
        Dim v1 As IRasterLayer
        Dim pLR, pWshdLSLR As IRasterLayer
        Dim pLyr As ILayer
        Dim m_pMxDocument As ESRI.ArcGIS.ArcMapUI.IMxDocument = m_pApp.Document
        Dim pMap As ESRI.ArcGIS.Carto.IMap
        pMap = m_pMxDocument.FocusMap

        '******* MAKE SURE ALL DISPLAY RELATE LAYERS ARE DELETED FROM PREVIOUS RUN********
        Dim pEnumLayer As IEnumLayer
        ' Passing True walks layers inside group layers too, so nested overlay layers are also
        ' removed.
        pEnumLayer = pMap.Layers(Nothing, True)
        pEnumLayer.Reset()
        pLyr = pEnumLayer.Next
        Do Until pLyr Is Nothing
            ' This eight-character prefix matches layers named from sLandSoilLyrName, such as
            ' "ApexSoilClass(LandSoils)".
            If Microsoft.VisualBasic.Left(pLyr.Name, 8) = "ApexSoil" Then
                pMap.DeleteLayer(pLyr)
            End If

            pLyr = pEnumLayer.Next
        Loop

        'This should prevent the problem of missing control boxes default values

        FlexGridSoils.Clear() 'clears flexgrid
        ' This leaves only the header row, in two columns, for the next soils listing.
        FlexGridSoils.Rows = 1
        FlexGridSoils.Cols = 2

        optName.Checked = False
        optS5id.Checked = False
        optStmuid.Checked = False
        optStmuidName.Checked = False
        optStmuidSeqn.Checked = False
        Frame7.Enabled = False
        frame5.Enabled = True
        cmdLookUpLS.Enabled = False
        cmdReclassify2.Enabled = False
        'END OF DEFAULT VALUES FOR OVERLAYBOX

        bFlag2 = False

        'remove the joins of the layers from a previous run
        Dim intI As Integer
        Dim ap_pDocument As ESRI.ArcGIS.ArcMapUI.IMxDocument
        Dim ap_pMap As ESRI.ArcGIS.Carto.IMap
        ap_pDocument = m_pApp.Document
        ap_pMap = ap_pDocument.FocusMap
        ' Exit For stops the loop after the first match, because deleting a layer shifts the
        ' indexes of the rest. Only one earlier layer is removed per click.
        For intI = 0 To ap_pDocument.FocusMap.LayerCount - 1
            If ap_pDocument.FocusMap.Layer(intI).Name = sPrevLandName Then
                pDispRC = ap_pDocument.FocusMap.Layer(intI)
                ' Passing Nothing removes the layer's display join before the layer is deleted.
                pDispRC.DisplayRelationshipClass(Nothing, esriJoinType.esriLeftInnerJoin)
                'Now delete the layer in memory just created
                ap_pMap.DeleteLayer(ap_pDocument.FocusMap.Layer(intI))
                ap_pDocument.ActiveView.Refresh()
                ap_pDocument.UpdateContents()
                Exit For
            ElseIf ap_pDocument.FocusMap.Layer(intI).Name = sLandSoilLyrName Then
                pDispRC = ap_pDocument.FocusMap.Layer(intI)
                pDispRC.DisplayRelationshipClass(Nothing, esriJoinType.esriLeftInnerJoin)
                'Now delete the layer in memory just created
                ap_pMap.DeleteLayer(ap_pDocument.FocusMap.Layer(intI))
                ap_pDocument.ActiveView.Refresh()
                ap_pDocument.UpdateContents()
                Exit For
            End If
        Next


        SetEnvironmentToDEM()

        Dim f As New frmChoose0

        f.Text = "Select Soils Data"
        f.optView.Text = "Select Soils layer(s) from the map"
        f.optDisk.Text = "Load Soils dataset(s) from disk"
        Dim FSO As Scripting.FileSystemObject = New Scripting.FileSystemObjectClass
        ' The STATSGO option is offered only when this database file exists under the application
        ' folder.
        If FSO.FileExists(strAppPath & "\Databases\SWAT_US_Soils.mdb") Then
            f.optStatsgo.Visible = True
        End If

        ' Show is non-modal, so this method returns at once and frmChoose0 carries the soils
        ' choice on from here.
        f.Show()

        Exit Sub
errHandler:
        MsgBox(Err.Description)
    End Sub

    ''' <summary>
    ''' Checks that every land use row has a class, writes the classes to the lookup table, joins
    ''' that table to the land use grid and redraws the grid by class.
    ''' </summary>
    Private Sub cmdReclassify_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdReclassify.Click
        Dim vRaster As IRasterLayer
        Dim luLayerName As String
        Dim frameCtr As Integer

        On Error GoTo errHandler
        frmLuSoils.Frame2.Enabled = False

        Dim intLCnt, intI As Integer, rCnt As Integer, filepath As String

        intLCnt = FlexGridLU.Rows

        ' Row 0 is the header, so checking starts at row 1. Column 2 holds the chosen class.
        For intI = 1 To intLCnt - 1
            'this will decide whether everything in the col I want has entries or not

            If FlexGridLU.get_TextMatrix(intI, 2) = "" Then
                MsgBox("The grid value " & FlexGridLU.get_TextMatrix(intI, 0) & " has not been defined." _
                           & vbCr & "Please define this Grid Value", MsgBoxStyle.Critical, "Undefined Value")
                Exit Sub
            End If
            ' "NOCL" counts as a filled cell but means not classified, so it is rejected as well.
            If FlexGridLU.get_TextMatrix(intI, 2) = "NOCL" Then
                MsgBox("""NOCL"" in row#" & intI & " represents ""Not Classified""." _
                           & " Please replace this land use class.", MsgBoxStyle.Information, "SWAT Land Use")
                Exit Sub
            End If
        Next
        'now that all lu types have been entered then we can move on.

        ResetMasterProgress_NewReclass()

        Dim v1 As IRasterLayer
        Dim pLR, pWshdLSLR As IRasterLayer
        Dim pLyr As ILayer
        Dim m_pMxDocument As ESRI.ArcGIS.ArcMapUI.IMxDocument = m_pApp.Document
        Dim pMap As ESRI.ArcGIS.Carto.IMap
        pMap = m_pMxDocument.FocusMap

        'code here to determine name of LU Grid

        Dim lulname2 As String


        lulname2 = frmLuSoils.lblLUGrid.Text

        Dim intJ, luNameLen As Integer
        luNameLen = Len(lulname2) 'this should get the length of lu Grid name

        'need to find where the "\" is  need to find from the end moving toward the beginning

        For intJ = luNameLen To 1 Step -1
            If Mid(lulname2, intJ, 1) = "\" Then
                luLayerName = Strings.Right(lulname2, luNameLen - intJ)
                Exit For
            End If
        Next

        Dim pMxDoc As IMxDocument = m_pApp.Document

        Dim sTblStrName As String
        filepath = sTablesLocation
        sTblStrName = filepath & sTableLUJoinName

        Dim pDispTable As ESRI.ArcGIS.Carto.IDisplayTable
        Dim pTblVTab As ESRI.ArcGIS.Carto.ITableWindow
        Dim pDocument As IMxDocument

        Dim vMap As IMap
        Dim vMemRelFact As IMemoryRelationshipClassFactory
        Dim pRowBuffer As ESRI.ArcGIS.Geodatabase.IRowBuffer
        Dim pRow As ESRI.ArcGIS.Geodatabase.IRow
        Dim pTabCurs As ESRI.ArcGIS.Geodatabase.ITable
        Dim pDispTabCurs As ESRI.ArcGIS.Geodatabase.ITable
        Dim WS_Fact As IWorkspaceFactory

        Dim gname As String
        Dim strLUCodes(intLCnt - 1) As String
        Dim strLUNames(intLCnt - 1) As String
        Dim strLUValues(intLCnt - 1) As String
        'look for the grid that matches the name
        'need to first get layer references

        For intI = 0 To m_pMxDocument.FocusMap.LayerCount - 1
            If m_pMxDocument.FocusMap.Layer(intI).Name = luLayerName Then
                pDispRC = m_pMxDocument.FocusMap.Layer(intI)
                vRaster = m_pMxDocument.FocusMap.Layer(intI)
                pDispRC.DisplayRelationshipClass(Nothing, esriJoinType.esriLeftInnerJoin)
                m_pMxDocument.ActiveView.Refresh()
                m_pMxDocument.UpdateContents()
                'now set all to nothing again
                pDispRC = Nothing
                pRelClass = Nothing
                pMemRelFact = Nothing
                pJoinCVAT = Nothing
            ElseIf m_pMxDocument.FocusMap.Layer(intI).Name = sLandUseLyrName Then
                pDispRC = m_pMxDocument.FocusMap.Layer(intI)
                vRaster = m_pMxDocument.FocusMap.Layer(intI)
                pDispRC.DisplayRelationshipClass(Nothing, esriJoinType.esriLeftInnerJoin)
                m_pMxDocument.ActiveView.Refresh()
                m_pMxDocument.UpdateContents()
                'now set all to nothing again
                pDispRC = Nothing
                pRelClass = Nothing
                pMemRelFact = Nothing
                pJoinCVAT = Nothing
            End If
        Next

        pMxDoc.UpdateContents()
        pMxDoc.ActiveView.Refresh()
        'With the vRaster grid identified, we now
        'change the renderer to something that shows the right categories.


        ChangeToUVRenderer(vRaster)


        Dim v_t_pDocument As ESRI.ArcGIS.ArcMapUI.IMxDocument
        Dim v_t_pMap As ESRI.ArcGIS.Carto.IMap

        'updates the land use values in the landuse table
        Dim fWorkspace As IFeatureWorkspace
        Dim vDispTab As IDisplayTable
        Dim vTable As ITable
        Dim vWS As IWorkspace

        WS_Fact = New ShapefileWorkspaceFactoryClass
        vWS = WS_Fact.OpenFromFile(sTablesLocation, 0)
        fWorkspace = vWS
        vTable = fWorkspace.OpenTable(sTableLUJoinName)

        ' GetRow takes an ObjectID, so this relies on the table's IDs running from 0 to RowCount-1
        ' in the same order as the grid rows. Table row intI takes grid row intI+1 because grid
        ' row 0 is the header.
        For intI = 0 To vTable.RowCount(Nothing) - 1 'loop through each row of VAT
            Dim vROW As IRow
            vROW = vTable.GetRow(intI)
            ' Field index 3 receives the class from grid column 2.
            vROW.Value(3) = FlexGridLU.get_TextMatrix(intI + 1, 2)
            vROW.Store()
        Next
        pMxDoc.UpdateContents()
        pMxDoc.ActiveView.Refresh()

        Dim pDispProxyTab, pSoilsTab2 As IDisplayTable
        Dim pRelClass2 As IRelationshipClass

        Dim newWorkspace As IFeatureWorkspace
        Dim vDispTable As IDisplayTable
        Dim vTable2 As ITable
        Dim vWS2 As IWorkspace
        Dim WorkFact As IWorkspaceFactory
        Dim pDispRelClass, m_pDispRelClass As IDisplayRelationshipClass


        ' get the source layer reference then get the display table and assign it to vTable2

        vMemRelFact = New MemoryRelationshipClassFactoryClass
        pDispProxyTab = vRaster
        vTable2 = pDispProxyTab.DisplayTable
        ' Only the factory made here is used for the Open call below.
        vMemRelFact = New MemoryRelationshipClassFactoryClass

        ' Links the table's ObjectID to the raster table's Rowid, one table row to many raster
        ' rows.
        pRelClass2 = vMemRelFact.Open("LayertoLay", vTable, "ObjectID", vTable2, "Rowid", "forward", "backward", esriRelCardinality.esriRelCardinalityOneToMany)

        'Now produce the relationship

        m_pDispRelClass = vRaster
        ' A left outer join keeps every raster row, even those with no matching table row.
        m_pDispRelClass.DisplayRelationshipClass(pRelClass2, esriJoinType.esriLeftOuterJoin)

        pMxDoc.UpdateContents()
        pMxDoc.ActiveView.Refresh()

        'Now use renderer and layer name to reclass.

        ChangeRenderToUVRenderer(luLayerName, "LUSwat", "Classes", sLandUseLyrName)

        pMxDoc.UpdateContents()
        pMxDoc.ActiveView.Refresh()


        bReclassLU = True


        MsgBox("Land use reclassify completed!", MsgBoxStyle.Information, "ArcAPEX")

        ' Overlay is enabled only once land use, soils and slope have all been reclassified in
        ' this session.
        If bReclassLU And bReclassLS And bReclassSlope Then cmdOverlay.Enabled = True

        Exit Sub

errHandler:
        MsgBox(Err.Description & " in cmdReclassify " & Err.Erl, MsgBoxStyle.Exclamation, "ArcAPEX")
    End Sub

End Class
