' Lets the user pick subbasins of the "SWAT Subbasins" map layer, either from a list or with a map
' tool. On load the form finds that layer and fills the list from each feature's field at index 2.
' Picking list items rebuilds the layer's selection by GRIDCODE. The Select button stops any edit
' session, leaves that layer as the only selectable feature layer, minimizes both forms and hands
' control to the "APEX.SelectApexSubs" tool. OK re-enables the main form's option buttons and
' closes.
Imports ESRI.ArcGIS.Geodatabase
Imports ESRI.ArcGIS.Carto
Imports ESRI.ArcGIS.esriSystem
Imports ESRI.ArcGIS.Controls
Imports ESRI.ArcGIS.ArcMapUI
Imports ESRI.ArcGIS.Framework

Public Class frmSelSubbasins
    ''' <summary>
    ''' Set only in Load, to the first feature layer named exactly "SWAT Subbasins"; it stays
    ''' Nothing when no such layer is in the focus map.
    ''' </summary>
    Private m_pFLayer As IFeatureLayer
    Private m_pEditor As ESRI.ArcGIS.Editor.IEditor

    Private Sub frmSelSubbasins_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim pFeatLayer As IFeatureLayer
        Dim pEnumLayer As IEnumLayer
        Dim fsubbasin As IFeature
        Dim iSub As Integer
        Dim pFSelection As IFeatureSelection
        Dim pCursor As IFeatureCursor

        'get the layer
        pEnumLayer = m_pMxDoc.FocusMap.Layers(Nothing, True)

        pEnumLayer.Reset()

        Dim pLayer As ILayer = pEnumLayer.Next
        While pLayer IsNot Nothing
            ' The name test is an exact, case-sensitive match, and Exit While keeps the first
            ' matching layer.
            If TypeOf pLayer Is IFeatureLayer And pLayer.Name = "SWAT Subbasins" Then
                m_pFLayer = pLayer
                m_pFLayer.Selectable = True
                Exit While
            End If
            pLayer = pEnumLayer.Next
        End While

        If m_pFLayer Is Nothing Then
            Exit Sub
        End If

        ' fill list with the subbasins.
        iSub = 2

        ' A Nothing filter returns every feature, and each value is read at once, before the
        ' recycling cursor moves on.
        pCursor = m_pFLayer.Search(Nothing, True)
        fsubbasin = pCursor.NextFeature
        lstSubs.Items.Clear()
        Do Until fsubbasin Is Nothing
            ' iSub is a field index, so the list shows the third field of each feature.
            lstSubs.Items.Add(fsubbasin.Value(iSub))
            fsubbasin = pCursor.NextFeature
        Loop


    End Sub


    Private Sub lstSubs_SelectedValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstSubs.SelectedValueChanged
        Dim i As Integer
        Dim iSub As Integer
        Dim pQFilter As IQueryFilter = New QueryFilter
        Dim pFSelection As IFeatureSelection

        pFSelection = m_pFLayer
        ' Clearing first makes the selection match only the items picked now; each picked item
        ' then adds its features, so picking 3 and 7 runs "GRIDCODE = 3" and then "GRIDCODE = 7"
        ' and keeps both.
        pFSelection.Clear()

        For i = 0 To lstSubs.SelectedItems.Count - 1
            ' The list item is converted implicitly to Integer to build the where clause.
            iSub = lstSubs.SelectedItems(i)
            pQFilter.WhereClause = "GRIDCODE = " & iSub
            pFSelection.SelectFeatures(pQFilter, ESRI.ArcGIS.Carto.esriSelectionResultEnum.esriSelectionResultAdd, False)
        Next i

        m_pActView.Refresh()

    End Sub

    Private Sub cmdSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSelect.Click
        On Error GoTo L0

        Dim pEnumLayer As IEnumLayer

        If Not m_pEditor Is Nothing Then
            ' Passing True saves any pending edits before selection starts.
            m_pEditor.StopEditing(True)
        End If

        'make all layers in map not selectable except the subbasins
        pEnumLayer = m_pMap.Layers(Nothing, True)
        pEnumLayer.Reset()

        Dim pLayer As ILayer = pEnumLayer.Next

        While Not pLayer Is Nothing
            If TypeOf pLayer Is IFeatureLayer Then
                ' Every other feature layer is made unselectable, so the map tool can pick only
                ' subbasins.
                If pLayer.Name <> "SWAT Subbasins" Then
                    Dim pFeatureLayer As IFeatureLayer = pLayer
                    pFeatureLayer.Selectable = False
                Else
                    Dim pFeatureLayer As IFeatureLayer = pLayer
                    pFeatureLayer.Selectable = True
                End If
            End If
            pLayer = pEnumLayer.Next
        End While

        frmMainSwatApexForm.WindowState = FormWindowState.Minimized
        frmSelSubbasinsForm.WindowState = FormWindowState.Minimized

        ActivateTool("APEX.SelectApexSubs")

        frmSelSubbasinsForm.lstSubs.ClearSelected()

        Exit Sub
' Any error in the steps above is shown in a message box, and the handler then exits.
L0:
        MsgBox(Err.Description, , "Select")
        Exit Sub
    End Sub

    Private Sub ActivateTool(ByRef value As String)
        Dim pCommandItem As ICommandItem
        Dim pUID As IUID

        'Set application in "select features" mode with correct tool

        pUID = New UID
        ' The current tool is cleared before the new tool is assigned.
        m_pApp.CurrentTool = Nothing


        pUID.Value = value
        ' The command is looked up by the identifier string passed in.
        pCommandItem = m_pApp.Document.CommandBars.Find(pUID, False, False) 'myUID should not be the GUID of a button also being used in a toolbar already.
        m_pApp.CurrentTool = pCommandItem
        pCommandItem = Nothing
        pUID = Nothing
    End Sub

    Private Sub cmdOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOK.Click
        'allow user to change subbasin
        frmMainSwatApexForm.optCurr.Enabled = True
        frmMainSwatApexForm.optNew.Enabled = True
        Me.Close()
    End Sub
End Class
