' Asks which attribute field drives the conversion of the selected polygons into the Land Use/Land
' Soil grid. On load the combo box lists the aliases in the shared arrayFields. OK checks that the
' chosen alias exists in the tables of the shared inputArray, then converts
' mGlobals.pPolygonFeatClass to a raster on that field. That raster is clipped to the watershed
' polygons, saved as a GRID and added to the map. sSelected and bFlag2 carry the outcome back to
' the calling form.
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


Public Class frmChoose0_a_1
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Clears bFlag2 so the caller can tell the dialog was cancelled; sSelected is left as it was.
    ''' </summary>
    Private Sub cmdCancel_Click1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click

        On Error GoTo ErrHandler

        bFlag2 = False

        Me.Hide()
        Me.Close()

        Exit Sub
ErrHandler:
        MsgBox(Err.Description)
    End Sub

    Private Sub cmdOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOK.Click


        On Error GoTo ErrHandler

        Cursor.Current = Cursors.WaitCursor

        bFlag2 = True
        ' sSelected is set before validation, so it holds the choice even when the check below
        ' rejects it.
        sSelected = cmbFields.Text

        Dim j, k, counter As Integer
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
        Dim TabArrayItem As ITable
        Dim FieldsInArrayItem As IFields
        Dim fieldInArrayTableItem As IField
        Dim fieldInArrayTableItemAlias As String
        Dim comment As String

        Dim pStatusBar As IStatusBar
        pStatusBar = m_pApp.StatusBar
        pStatusBar.Message(0) = "Performing conversion..."
        k = 0
        ' k counts matching fields across all tables; three tables each holding the alias once
        ' give k = 3, equal to inputArray.Count, which passes.
        For j = 0 To inputArray.Count - 1
            TabArrayItem = inputArray.Element(j)

            For i = 0 To TabArrayItem.Fields.FieldCount - 1
                fieldInArrayTableItemAlias = TabArrayItem.Fields.Field(i).AliasName
                If fieldInArrayTableItemAlias = sSelected Then
                    k = k + 1
                End If
            Next

        Next

        ' A mismatch stops here with the dialog open, so another field can be picked.
        If (k <> inputArray.Count) Then
            MsgBox("The selected field doesn't exist in all of the tables", vbCritical, "ERROR")
            pStatusBar.Message(0) = ""
            Exit Sub
        End If

        ' The raster comes from the shared polygon feature class, while the clip boundary below is
        ' the watershed feature class opened from the output geodatabase into a local of the same
        ' name.
        pOutRaster = FeatureToGrid(mGlobals.pPolygonFeatClass, cmbFields.Text)
        lpWorkspace = APEX.openAccessWorkspace(m_wsnOutGDB)
        pFWS = lpWorkspace
        pPolygonFeatClass = pFWS.OpenFeatureClass(sWshdShpName)

        pPolyGeoDs = pPolygonFeatClass
        pGeoDSClip = pOutRaster

        pOutRaster = ClipRaster(pOutRaster, pPolyGeoDs)
        ' A Nothing result clears the status bar and leaves the dialog open.
        If pOutRaster Is Nothing Then pStatusBar.Message(0) = "" : Exit Sub

        'Determine output location
        strPath = sTablesLocation                                       'the parent folder/workspace
        pWsF = New RasterWorkspaceFactory
        pRasterWorkspace = pWsF.OpenFromFile(strPath, 0)

        'Save Raster to new file
        pRasBandColl = pOutRaster
        comment = "This file is used for storing the primary Land Use/Land Soil grid"
        ' Deleting first lets SaveAs reuse the sLandName grid name.
        DeleteExistentFile(sTablesLocation, sLandName, "IRasterDataset", comment)
        pRasterDataset = pRasBandColl.SaveAs(sLandName, pRasterWorkspace, "GRID")

        'Add the layer in ArcMap
        pRstLayer = New RasterLayer

        pDataset = pRasterWorkspace.OpenRasterDataset(sLandName)
        pRstLayer.CreateFromDataset(pDataset)

        pMxDoc = m_pApp.Document
        pMxDoc.AddLayer(pRstLayer)

        Me.Hide()
        Me.Close()
        pStatusBar.Message(0) = ""

        ' On success the shared raster and arrays are released here, and again by the calling
        ' form.
        pGeneralRaster = Nothing
        inputArray = Nothing
        arrayFields = Nothing
        Cursor.Current = Cursors.Default

        pStatusBar = Nothing
        Exit Sub
ErrHandler:
        ' Errors only show a message; the cursor is reset and the dialog stays open.
        MsgBox(Err.Description)
        Cursor.Current = Cursors.Default
        pStatusBar = Nothing
    End Sub

    ''' <summary>
    ''' Lists each field alias from arrayFields in array order, so the chosen text can be matched
    ''' against table aliases in cmdOK_Click.
    ''' </summary>
    Private Sub frmChoose0_a_1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load


        On Error GoTo ErrHandler

        Dim field As IField

        cmbFields.Items.Clear()
        For i = 0 To arrayFields.Count - 1
            field = arrayFields.Element(i)
            cmbFields.Items.Add(field.AliasName)
        Next

        Exit Sub
ErrHandler:
        MsgBox(Err.Description)
    End Sub

End Class
