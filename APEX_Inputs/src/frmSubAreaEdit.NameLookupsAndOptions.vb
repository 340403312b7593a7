' Event handlers on the subarea edit form that turn typed codes into readable descriptions by
' scanning in-memory lookup tables (operations, land use, weather stations, fertilizers, soils),
' narrow the subarea binding to the chosen site, and fill the selection list by subarea number or
' land use. Most text handlers check frmLoaded first, so nothing is looked up while the form is
' still loading its values. The site handler sets the shared strSubFile and the bsSubArea filter.
' The fertilizer pick-list buttons open a modal list with the field code they serve.
Imports ESRI.ArcGIS
Imports ESRI.ArcGIS.DataSourcesGDB
Imports ESRI.ArcGIS.Geodatabase
Imports System.Data
Imports ESRI.ArcGIS.Framework
Imports System.Collections
Imports System.Windows
Imports System.Math


Partial Public Class frmSubAreaEdit
    Inherits System.Windows.Forms.Form



    ''' <summary>
    ''' The first three characters of the control name are dropped to get the key, so txtFW gives
    ''' "FW" and the box shows "FW:" followed by the htDef entry for "FW".
    ''' </summary>
    Private Sub txtFW_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFW.DoubleClick
        Dim sSender As String = sender.Name.Substring(3)
        txtDef.Text = sSender & ":" & htDef.Item(sSender)

    End Sub
    ''' <summary>
    ''' Same lookup as the FW handler, so txtANGL looks up and shows "ANGL".
    ''' </summary>
    Private Sub txtANGL_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtANGL.DoubleClick
        Dim sSender As String = sender.Name.Substring(3)
        txtDef.Text = sSender & ":" & htDef.Item(sSender)

    End Sub
    ''' <summary>
    ''' The first row whose OPS_ID equals the typed text sets the label, and the loop stops there.
    ''' </summary>
    Private Sub txtIOPS_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtIOPS.TextChanged
        If frmLoaded = True Then
            For i As Integer = 0 To tbOpsccom.Rows.Count - 1
                If tbOpsccom.Rows(i)("OPS_ID") = txtIOPS.Text Then
                    lblIOPS.Text = "(" & tbOpsccom.Rows(i)("DESC") & ")"
                    Exit For
                End If
            Next
        End If
    End Sub
    ''' <summary>
    ''' Each row's description is built before the ID is compared, because the label text comes from
    ''' that row.
    ''' </summary>
    Private Sub txtLUNS_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtLUNS.TextChanged
        If frmLoaded = True Then
            Dim strCond As String
            Dim strCover As String
            Dim strLanduse As String
            Dim strLuID As String
            Dim strDesc As String
            For i As Integer = 0 To tbLuHydGrp.Rows.Count - 1
                strLuID = tbLuHydGrp.Rows(i)("LandUseID")
                strLanduse = tbLuHydGrp.Rows(i)("LandUse")
                strCover = tbLuHydGrp.Rows(i)("Cover")
                strCond = tbLuHydGrp.Rows(i)("Condition")
                ' "NA" parts are left out, so LandUse "Pasture", Cover "NA", Condition "Good"
                ' gives "(Pasture, Good)".
                strDesc = strLanduse
                If strCover <> "NA" Then
                    strDesc = strDesc & ", " & strCover
                End If
                If strCond <> "NA" Then
                    strDesc = strDesc & ", " & strCond
                End If
                ' The label is cleared on every row that does not match and the loop stops on a
                ' match, so the label stays empty when no LandUseID equals the text.
                If strLuID = txtLUNS.Text Then
                    lblLUNS.Text = "(" & strDesc & ")"
                    Exit For
                Else
                    lblLUNS.Text = ""
                End If
            Next
        End If
    End Sub
    Private Sub txtIWTH_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtIWTH.TextChanged
        If frmLoaded = True Then
            Dim strFilename As String
            Dim strWID As String
            ' The loop does not stop on a match, so if two rows share a WID the later row's
            ' FileName is the one shown.
            For i As Integer = 0 To tbStations.Rows.Count - 1
                strWID = tbStations.Rows(i)("WID")
                strFilename = tbStations.Rows(i)("FileName")
                If strWID = txtIWTH.Text Then
                    lblIWTH.Text = "(" & strFilename & ")"
                End If
            Next
        End If
    End Sub
    Private Sub txtIDF1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtIDF1.TextChanged
        If frmLoaded = True Then
            Dim strFTID As String
            Dim strFTNM As String
            ' The label is cleared first so a code with no match shows nothing; the loop does not
            ' stop early, so the last row with a matching FTID decides the name.
            lblIDF1.Text = ""
            For i As Integer = 0 To tbFertCom.Rows.Count - 1
                strFTID = tbFertCom.Rows(i)("FTID")
                strFTNM = tbFertCom.Rows(i)("FTNM")
                If strFTID = txtIDF1.Text Then
                    lblIDF1.Text = "(" & strFTNM & ")"
                End If
            Next
        End If
    End Sub
    Private Sub txtIDF2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtIDF2.TextChanged
        If frmLoaded = True Then
            Dim strFTID As String
            Dim strFTNM As String
            ' Same clear-then-scan lookup as IDF1, against the same fertilizer table.
            lblIDF2.Text = ""
            For i As Integer = 0 To tbFertCom.Rows.Count - 1
                strFTID = tbFertCom.Rows(i)("FTID")
                strFTNM = tbFertCom.Rows(i)("FTNM")
                If strFTID = txtIDF2.Text Then
                    lblIDF2.Text = "(" & strFTNM & ")"
                End If
            Next
        End If
    End Sub
    Private Sub txtIDF4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtIDF4.TextChanged
        If frmLoaded = True Then
            Dim strFTID As String
            Dim strFTNM As String
            ' Same clear-then-scan lookup as IDF1, against the same fertilizer table.
            lblIDF4.Text = ""
            For i As Integer = 0 To tbFertCom.Rows.Count - 1
                strFTID = tbFertCom.Rows(i)("FTID")
                strFTNM = tbFertCom.Rows(i)("FTNM")
                If strFTID = txtIDF4.Text Then
                    lblIDF4.Text = "(" & strFTNM & ")"
                End If
            Next
        End If
    End Sub
    Private Sub txtIDF5_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtIDF5.TextChanged
        If frmLoaded = True Then
            Dim strFTID As String
            Dim strFTNM As String
            ' Same clear-then-scan lookup as IDF1, against the same fertilizer table.
            lblIDF5.Text = ""
            For i As Integer = 0 To tbFertCom.Rows.Count - 1
                strFTID = tbFertCom.Rows(i)("FTID")
                strFTNM = tbFertCom.Rows(i)("FTNM")
                If strFTID = txtIDF5.Text Then
                    lblIDF5.Text = "(" & strFTNM & ")"
                End If
            Next
        End If
    End Sub
    Private Sub cboSite_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboSite.SelectedValueChanged
        ' When a site is selected set the filter for the subarea binding source to just that sites subareas
        If frmLoaded = True Then
            Dim SITE_ID As Integer
            Dim aRows() As DataRow
            ' The site is found by its Cmt3 text, and apostrophes are doubled for the Select
            ' expression, so Site A's becomes 'Site A''s'. The code expects at least one APEXSITE
            ' row to match, and only the first match is used.
            aRows = dsApexProjDb.APEXSITE.Select("Cmt3 = '" & CStr(cboSite.SelectedItem).Replace("'", "''") & "'")
            SITE_ID = aRows(0)("SITE_ID")
            ' The file name is built from the site number as Write Default Inputs names it, so
            ' SITE_ID 3 gives "SUB0003.SUB". Only subareas stored under that file remain visible in
            ' bsSubArea.
            strSubFile = "SUB" & Format(SITE_ID, "0000") & ".SUB"
            bsSubArea.Filter = "SUBFILE = '" & strSubFile & "'"

        End If

    End Sub

    ''' <summary>
    ''' TryParse keeps non-numeric text out of the filter, so a partly typed or blank value leaves
    ''' the soil name as it was.
    ''' </summary>
    Private Sub txtINPS_TextChanged1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtINPS.TextChanged
        Dim intSID As Integer
        If frmLoaded = True AndAlso Integer.TryParse(txtINPS.Text, intSID) Then
            Dim aRows() As DataRow
            ' The integer goes into the filter unquoted; when several soils share the SID, the
            ' first row's SNAM is used.
            aRows = tbSoilComp.Select("SID = " & intSID)
            If aRows.Length > 0 Then
                txtSNAM.Text = aRows(0)("SNAM")
            End If
        End If
    End Sub

    ''' <summary>
    ''' The list is rebuilt from the whole SUBAREA table, not from the site-filtered bsSubArea, so
    ''' subareas of every site appear, one entry per row.
    ''' </summary>
    Private Sub optSub_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optSub.CheckedChanged
        If optSub.Checked = True Then
            lstSelSubs.Items.Clear()
            lstSelSubs.Enabled = True
            For i As Integer = 0 To dsApexProjDb.SUBAREA.Rows.Count - 1
                lstSelSubs.Items.Add(dsApexProjDb.SUBAREA.Rows(i)("SNUM"))
            Next
        End If
    End Sub

    ''' <summary>
    ''' Land uses are listed once each; Items.Contains skips values already added, so five rows of
    ''' the same land use give one entry.
    ''' </summary>
    Private Sub optLu_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optLu.CheckedChanged
        If optLu.Checked = True Then
            lstSelSubs.Items.Clear()
            lstSelSubs.Enabled = True
            For i As Integer = 0 To dsApexProjDb.SUBAREA.Rows.Count - 1
                If lstSelSubs.Items.Contains(dsApexProjDb.SUBAREA.Rows(i)("LANDUSE")) = False Then
                    lstSelSubs.Items.Add(dsApexProjDb.SUBAREA.Rows(i)("LANDUSE"))
                End If
            Next

        End If

    End Sub

    Private Sub optSelSub_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optSelSub.CheckedChanged
        ' Checking or Unchecking this box enables/disables the group box controls
        If optSelSub.Checked = True Then
            grpSelSubs.Enabled = True
        Else
            grpSelSubs.Enabled = False
        End If

    End Sub

    Private Sub txtIDF3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtIDF3.TextChanged
        If frmLoaded = True Then
            Dim strFTID As String
            Dim strFTNM As String
            ' Same clear-then-scan lookup as IDF1, against the same fertilizer table.
            lblIDF3.Text = ""
            For i As Integer = 0 To tbFertCom.Rows.Count - 1
                strFTID = tbFertCom.Rows(i)("FTID")
                strFTNM = tbFertCom.Rows(i)("FTNM")
                If strFTID = txtIDF3.Text Then
                    lblIDF3.Text = "(" & strFTNM & ")"
                End If
            Next
        End If
    End Sub
    Private Sub txtIDF6_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtIDF6.TextChanged
        If frmLoaded = True Then
            Dim strFTID As String
            Dim strFTNM As String
            ' Same clear-then-scan lookup as IDF1, against the same fertilizer table.
            lblIDF6.Text = ""
            For i As Integer = 0 To tbFertCom.Rows.Count - 1
                strFTID = tbFertCom.Rows(i)("FTID")
                strFTNM = tbFertCom.Rows(i)("FTNM")
                If strFTID = txtIDF6.Text Then
                    lblIDF6.Text = "(" & strFTNM & ")"
                End If
            Next
        End If
    End Sub
    ''' <summary>
    ''' A new pick list is made for each click and shown modally. It is given the fertilizer array,
    ''' the field code "IDF3" and a title, and is disposed once the dialog closes.
    ''' </summary>
    Private Sub cmdIDF3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdIDF3.Click
        frmPickListForm = New frmPickList()
        frmPickListForm.init(strFertArray, "IDF3", "Commercial Fertilizer")
        frmPickListForm.ShowDialog()
        frmPickListForm.Dispose()

    End Sub
    ''' <summary>
    ''' Same pattern as the IDF3 button, with field code "IDF6".
    ''' </summary>
    Private Sub cmdIDF6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdIDF6.Click
        frmPickListForm = New frmPickList()
        frmPickListForm.init(strFertArray, "IDF6", "Commercial Fertilizer")
        frmPickListForm.ShowDialog()
        frmPickListForm.Dispose()
    End Sub

End Class
