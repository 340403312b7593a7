Option Strict Off
Option Explicit On

Imports System
Imports ESRI.ArcGIS.ArcMapUI
Imports ESRI.ArcGIS.Carto
Imports ESRI.ArcGIS.Geodatabase
Imports ESRI.ArcGIS.Framework
Imports ESRI.ArcGIS.GeoAnalyst
Imports ESRI.ArcGIS.Geometry
Imports ESRI.ArcGIS.Geoprocessor
Imports ESRI.ArcGIS.SpatialAnalyst
Imports ESRI.ArcGIS.DataManagementTools
Imports System.Data.OleDb
Imports System.Math
Imports System.Object
Imports ESRI.ArcGIS.esriSystem
Imports ESRI.ArcGIS.ConversionTools

Module mApexFunctions

    ''' <summary>
    ''' Stores sGDBPath as the value CurrentProject under HKCU\Software\ArcGISAPEX. The path has no
    ''' trailing backslash, so WScript.Shell writes a value rather than a key. Any failure returns
    ''' False instead of raising.
    ''' </summary>
    Public Function WriteProjectKey(ByRef sGDBPath As String) As Boolean
        'Write current APEX Project key
        On Error GoTo errHand

        Dim pReg As Object

        pReg = CreateObject("WScript.Shell")

        pReg.RegWrite("HKEY_CURRENT_USER\Software\ArcGISAPEX\CurrentProject", sGDBPath)

        WriteProjectKey = True

        Exit Function
errHand:
        WriteProjectKey = False
    End Function

    ''' <summary>
    ''' Returns "ERR" when the value is missing or unreadable, so a stored path that is literally
    ''' "ERR" cannot be told apart from a failure.
    ''' </summary>
    Public Function ReadProjectKey() As String
        On Error GoTo HANDLE

        Dim pReg As Object

        pReg = CreateObject("WScript.Shell")

        ReadProjectKey = CStr(pReg.RegRead("HKEY_CURRENT_USER\Software\ArcGISAPEX\CurrentProject"))

        Exit Function

HANDLE:
        ReadProjectKey = "ERR"
    End Function

    'Create a SUB field based on snapped results between APEX and Swat
    Public Sub CreateSWATSub(ByRef pApRchFLayer As IFeatureLayer, ByRef pSwatSubFL As IFeatureLayer)

        'Create field: SwatOutSub
        mAGUtil.Table_AddField(pApRchFLayer.FeatureClass, "SwatOutSub", True, esriFieldType.esriFieldTypeInteger, 5, 0, 0)

        ' The field must exist before this call, because SetApexSwatGridCode looks it up by name
        ' and writes through its index.
        Call SetApexSwatGridCode(pSwatSubFL, pApRchFLayer, 0, "SwatOutSub")

    End Sub


    ''' <summary>
    ''' For each reach, samples a point near its start and copies GRIDCODE from the source polygon
    ''' containing that point. Reaches with a nonzero SubbasinR get 0 instead. Reaches whose point
    ''' lies in no polygon are left unchanged.
    ''' </summary>
    Public Sub SetApexSwatGridCode(ByRef pSrceGridCodeFL As IFeatureLayer, ByRef pTargetFL As IFeatureLayer, ByRef dDistance As Double, Optional ByRef sFieldName As String = "SwatOutSub")
        ' Description: This function reads the stream intersects of the wshd bndry and
        '            : adds the grid code value into the Apex_RCH.
        '            : 'To snap all points that have grid code '1'(tail stream grid code)
        Dim pRchCursor As IFeatureCursor
        Dim pSpFlt As ISpatialFilter
        Dim pPnt As IPoint
        Dim pFeat2Cur As IFeatureCursor
        Dim pRchFeature As IFeature
        Dim pFeat2 As IFeature
        Dim lFldIdx1, lFldIdx2 As Integer
        Dim pPline As IPolyline
        Dim pSFltr As ISpatialFilter
    
        ' Field indexes come from the first feature, so the layer must hold at least one feature.
        ' FindField returns -1 for a missing field, and writing to index -1 fails.
        pRchCursor = pTargetFL.Search(Nothing, False)
        pRchFeature = pRchCursor.NextFeature
        lFldIdx1 = pRchFeature.Fields.FindField(sFieldName)
        lFldIdx2 = pRchFeature.Fields.FindField("SubbasinR")
        While Not pRchFeature Is Nothing
            pPnt = New PointClass
            pPline = pRchFeature.Shape
            ' The distance is a ratio of the reach length. For example, 0.02 on a 500 m reach
            ' gives the point 10 m from its start.
            pPline.QueryPoint(ESRI.ArcGIS.Geometry.esriSegmentExtension.esriExtendTangents, 0.02, True, pPnt)
            pSpFlt = New SpatialFilter
            With pSpFlt
                .Geometry = pPnt
                .GeometryField = "SHAPE"
                .SpatialRel = ESRI.ArcGIS.Geodatabase.esriSpatialRelEnum.esriSpatialRelWithin
            End With
            pFeat2Cur = pSrceGridCodeFL.Search(pSpFlt, False)
            pFeat2 = pFeat2Cur.NextFeature
            If Not pFeat2 Is Nothing Then
                If pRchFeature.Value(lFldIdx2) <> 0 Then
                    pRchFeature.Value(lFldIdx1) = 0
                Else
                    pRchFeature.Value(lFldIdx1) = pFeat2.Value(pFeat2.Fields.FindField("GRIDCODE"))
                End If
                pRchFeature.Store()
            End If
            pRchFeature = pRchCursor.NextFeature
            ' Dropping the cursor and collecting on every pass lets its COM object be released
            ' before the next search opens another.
            pFeat2Cur = Nothing
            GC.Collect()
        End While
        pRchFeature = Nothing
        pRchCursor = Nothing
        pFeat2 = Nothing
        pSpFlt = Nothing
        GC.Collect()
    End Sub
    ''' <summary>
    ''' Reads only the first MasterProgress row. It returns the RasterGDB value when DoneWSDDel is
    ''' 1, and "" otherwise. On any error, including an empty table, it shows the message and
    ''' returns "".
    ''' </summary>
    Public Function CheckSWATProjectStatus(ByRef pFWs As IFeatureWorkspace) As String
        ' check progress.dbf table DoneWSDDel field. if 1 then dem was delineated with final version of watershed.shp
        ' it might contain many features of which the avg.z is used. If it constains one feat then that one is taken
        'If not, then downloaded dem or grid is user (if available). if not available, an error msg asks user for DEM location

        ' Return null for the RasterGDB if still working in the WSD.mdb
        ' Otherwise (if Done.WSD =1), return RasterGDB field value
        ' 04/01/2006 Bug fix. Instead of from RIVERS (stream) take the value from RasterGDB field of MasterProgress,
        'not from the string


        Dim inRasterGDBRw As Boolean
        Dim retVal As String
        Dim tbl As ITable
        Dim pCur As ICursor
        Dim pBufRw As IRow
        Dim sRasterGdb As String
        sRasterGDB = ""
        Try
            tbl = pFWs.OpenTable("MasterProgress")
            pCur = tbl.Search(Nothing, False)
            pBufRw = pCur.NextRow
            If pBufRw.Value(tbl.FindField("DoneWSDDel")) = 1 Then
                inRasterGDBRw = True
                sRasterGDB = CStr(pBufRw.Value(tbl.FindField("RasterGDB")))

            End If

        Catch ex As Exception
            MsgBox(ex.ToString, MsgBoxStyle.Information, "ArcAPEX")
        Finally
            If pCur IsNot Nothing Then System.Runtime.InteropServices.Marshal.ReleaseComObject(pCur)
        End Try
        Return sRasterGdb
    End Function
    ''' <summary>
    ''' Stream cells take pSrcDem lowered by 1000, and cells where the stream raster is NoData keep
    ''' pDEMGDS. For example, a stream cell at 250 becomes -750. On error it returns Nothing after
    ''' the message.
    ''' </summary>
    Public Function BurnDem(ByRef pApp As IApplication, ByRef pSrcDem As IGeoDataset, ByRef pDEMGDS As IGeoDataset, ByRef pStreamRL As IRasterLayer) As IRasterLayer

        'This was a function taken origninally from SWAT 2005 Read Data Module. For SWAT 2009 Model project,
        'dem Grid became a global variable so an extra parameter should have been added to the function which was
        'not done since there was no time available for a regression test. However, this function is not called anywhere now.
        On Error GoTo Handler:
        Dim pCondOp As IConditionalOp
        Dim pStreamLGDS As IGeoDataset
        Dim pNewSrcDem As IGeoDataset
        Dim pBurnedDemGDS As IGeoDataset
        Dim pDemBurn As IRasterLayer
        Dim pRstMakerOp As IRasterMakerOp
        Dim pMathSuppOp As IMathSupportOp
        Dim pMathLocalOp As ILogicalOp

        pCondOp = New RasterConditionalOp
        pRstMakerOp = New RasterMakerOp
        pMathSuppOp = New RasterMathSupportOp
        pMathLocalOp = New RasterMathOps


        pNewSrcDem = pMathSuppOp.Minus(pSrcDem, pRstMakerOp.MakeConstant(1000, True))
        pBurnedDemGDS = pCondOp.Con(pMathLocalOp.IsNull(pStreamRL.Raster), pDEMGDS, pNewSrcDem)

        pDemBurn = mAGUtil.lyr_create(pApp, pBurnedDemGDS, "BurnedDem", False, True)
        ' Returning here keeps a successful run from falling through into the handler.
        Return pDemBurn
Handler:
        ErrHandler(Err.Number, Err.Description, "mSWFlow", "BurnStreams", gxerl)
    End Function

End Module
