' Resets the land-use overlay state and opens the land-use data picker, and lists soil field
' values with their area percentages from a joined raster attribute table. cmdOpen1 clears the
' previous join objects and flags, builds unique names for the temporary merge outputs and the
' join table, and removes earlier land-use layers from the focus map. It then shows frmChoose0.
' cmdOK6 finds the soils raster layer named after the file in lblSoilsGrid, reads its display
' table and adds one grid row per table row.
Imports ESRI.ArcGIS

Partial Friend Class frmLULS
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Builds a new form when none exists or the last one was disposed; m_InitializingDefInstance
    ''' is True only while the constructor runs.
    ''' </summary>
    Public Shared Property DefInstance() As frmLULS
        Get
            If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
                m_InitializingDefInstance = True
                m_vb6FormDefInstance = New frmLULS()
                m_InitializingDefInstance = False
            End If
            Return m_vb6FormDefInstance
        End Get
        Set(ByVal value As frmLULS)
            m_vb6FormDefInstance = value
        End Set
    End Property

    Private Sub cmdOpen1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdOpen1.Click
        On Error GoTo error_handler
        pMemRelFact = Nothing
        pRelClass = Nothing
        pDispRC = Nothing
        bFinishedOverlay = False
        ' Takes the text after the last backslash, so "C:\data\lu1" gives "lu1"; with no backslash
        ' InStrRev returns 0 and the whole text is kept.
        Dim sPrevLandName As String = Mid(lblLUGrid.Text, InStrRev(lblLUGrid.Text, "\") + 1)
        sLandName = "LandUse"
        sLandUseLyrName = "ApexLandUseClass"
        sTableLUJoinName = "LUArea"
        sMergesLocation = Environ("TEMP") & "\"
        sMergedGridsName = "MerLUGrids"
        sMergedGridsName = sGetUniqueName(sMergedGridsName, sMergesLocation)
        sWshdShpName = "watershed"
        sMergedShpName = "MerLUShp"
        sMergedShpName = sGetUniqueName(sMergedShpName, sMergesLocation)
        sCaseType = "landuse"

        sLandName = sGetUniqueName(sLandName, sTablesLocation)
        ' The ".dbf" extension is added after the base name is made unique, so the uniqueness
        ' check uses the name without it.
        sTableLUJoinName = sGetUniqueName(sTableLUJoinName, sTablesLocation) + ".dbf"
        sLandUseLyrName = sLandUseLyrName & "(" & sLandName & ")"
        bReclassLU = False

        If Not System.IO.Directory.Exists(m_wsnText) Then
            Dim di As System.IO.DirectoryInfo
            di = System.IO.Directory.CreateDirectory(m_wsnText)
        End If

        Dim pDoc As ArcMapUI.IMxDocument
        Dim pMap As Carto.IMap
        Dim pLayers As Carto.IEnumLayer
        Dim pLayer As Carto.ILayer
        pDoc = m_pApp.Document
        pMap = pDoc.FocusMap
        ' Passing True makes the enumeration recurse into group layers, so nested layers whose
        ' names start with "ApexLandUse" are removed too.
        pLayers = pMap.Layers(Nothing, True)
        pLayers.Reset()
        pLayer = pLayers.Next
        Do Until pLayer Is Nothing
            If Strings.Left(pLayer.Name, 11) = "ApexLandUse" Then
                pMap.DeleteLayer(pLayer)
            End If
            pLayer = pLayers.Next
        Loop

        FlexGridLU.Clear()
        FlexGridLU.Rows = 1
        cmdReclassify.Enabled = False
        Frame2.Enabled = True
        cmdLookUpLU.Enabled = False
        cmdReclassify.Enabled = False
        bFlag2 = False
        pDoc = m_pApp.Document
        pMap = pDoc.FocusMap
        Dim w As Integer
        ' Only top-level layers are checked here, and the loop stops at the first layer named like
        ' the previous land-use file or the current class layer.
        For w = 0 To pDoc.FocusMap.LayerCount - 1
            If pDoc.FocusMap.Layer(w).Name = sPrevLandName Then
                pDispRC = pDoc.FocusMap.Layer(w)
                ' Passing Nothing clears the displayed relationship join before the layer is
                ' deleted.
                pDispRC.DisplayRelationshipClass(Nothing, Geodatabase.esriJoinType.esriLeftOuterJoin)
                pMap.DeleteLayer(pDoc.FocusMap.Layer(w))
                pDoc.ActiveView.Refresh()
                pDoc.UpdateContents()
                Exit For
            ElseIf pDoc.FocusMap.Layer(w).Name = sLandUseLyrName Then
                pDispRC = pDoc.FocusMap.Layer(w)
                pDispRC.DisplayRelationshipClass(Nothing, Geodatabase.esriJoinType.esriLeftOuterJoin)
                pMap.DeleteLayer(pDoc.FocusMap.Layer(w))
                pDoc.ActiveView.Refresh()
                pDoc.UpdateContents()
                Exit For
            End If

        Next

        Call SetEnvironmentToDEM()
        Dim pchoose0 As frmChoose0
        pchoose0 = New frmChoose0
        pchoose0.Text = "Select Land Use Data"
        pchoose0.optView.Text = "Select Land Use layer(s) from the map"
        pchoose0.optDisk.Text = "Load Land Use dataset(s) from disk"
        ' The picker is shown modelessly, so this handler returns at once and the next steps run
        ' from that form.
        pchoose0.Show()

        Exit Sub
error_handler:
        ' Logs the failing line through Erl so the error can be traced to a numbered statement.
        HandleError(True, "cmdOpen1 LUSoilsfunctions.vb " & GetErrorLineNumberString(Erl()), Err.Number, Err.Source, Err.Description, LogMessage, m_ParentHWND, 0, 0, 0)
    End Sub

    Public Sub cmdOK6_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdOK6.Click
        On Error GoTo cmdOKHandler
        FlexGridSoils.Clear()
        FlexGridSoils.Rows = 1
        FlexGridSoils.Cols = 2
        pCSelection2 = cmbGFields2.Text
        Dim i, rn As Integer
        Dim m As Integer
        Dim k As Integer
        Dim z As Integer
        Dim strInput, strTable As String
        Dim pTable As Carto.IDisplayTable
        Dim pRaster2 As Carto.IRasterLayer
        Dim pDoc As ArcMapUI.IMxDocument
        Dim pRow2 As Geodatabase.IRow
        Dim pStr, tempStr, tempStr1 As String
        ' With no field selected, the grid keeps only its cleared header row.
        If pCSelection2 <> "" Then
            With FlexGridSoils
                .set_TextMatrix(0, 0, pCSelection2)
                .set_TextMatrix(0, 1, "Area(%)")
                .Row = 0
                .Col = 0
                .RowSel = 0
                .ColSel = 1
                .CellFontBold = True
                .CellAlignment = 4
                .RowSel = 0
                .ColSel = 0
            End With
        Else
            Exit Sub
        End If
        pDoc = m_pApp.Document
        rn = pDoc.FocusMap.LayerCount
        strInput = Me.lblSoilsGrid.Text
        z = Len(strInput)
        ' Scans backwards for the last backslash; if there is none, strTable stays Nothing and no
        ' layer will match.
        For m = z To 1 Step -1
            If Mid(strInput, m, 1) = "\" Then
                strTable = Strings.Right(strInput, z - m)
                Exit For
            End If
        Next
        ' Every layer is checked, so if several share the name the last one wins.
        For k = 0 To rn - 1
            If pDoc.FocusMap.Layer(k).Name = strTable Then
                pRaster2 = pDoc.FocusMap.Layer(k)
                pTable = pRaster2

            End If

        Next

        ' If no layer matched, pTable is Nothing and this raises an error, which the handler shows
        ' in a message box.
        pJoinCVAT2 = pTable.DisplayTable


        m = pJoinCVAT2.Fields.FieldCount
        i = pJoinCVAT2.RowCount(Nothing)
        Dim sstr As String
        ' Joined field aliases are qualified by table name: a join table "LSArea1.dbf" gives
        ' "LSArea1.Areaper", and a layer "Soils" with field "MUID" gives "soils.vat:MUID".
        tempStr = Strings.Left(sTableLSJoinName, Len(sTableLSJoinName) - 4) & ".Areaper"
        tempStr1 = LCase(strTable) & ".vat:" & pCSelection2
        For k = 0 To i - 1
            ' Rows are fetched by ids 0 to RowCount minus 1.
            pRow2 = pJoinCVAT2.GetRow(k)
            pStr = ""
            For z = 0 To m - 1
                sstr = pRow2.Fields.Field(z).AliasName
                If sstr = tempStr1 Then
                    ' Values are joined with tabs in the table's field order, so each
                    ' tab-separated part fills the next grid column.
                    If pStr = "" Then
                        pStr = pRow2.Value(z)
                    Else
                        pStr = pStr & vbTab & pRow2.Value(z)
                    End If
                ElseIf sstr = tempStr Then
                    If pStr = "" Then
                        pStr = pRow2.Value(z)
                    Else
                        ' The area is rounded to two decimals only when it follows another value;
                        ' as the first value it is used unformatted.
                        pStr = pStr & vbTab & Format(pRow2.Value(z), "0.00")
                    End If

                End If
            Next

            FlexGridSoils.AddItem(pStr)

        Next
        ' Frame7 is enabled only after every row has been listed.
        Me.Frame7.Enabled = True
        Exit Sub
cmdOKHandler:
        MsgBox(Err.Description)
    End Sub


End Class
