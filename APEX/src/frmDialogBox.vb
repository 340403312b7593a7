Option Strict Off
Option Explicit On
Imports ESRI.ArcGIS.esriSystem
Imports ESRI.ArcGIS.Carto
Imports ESRI.ArcGIS.ArcMapUI

''' <summary>
''' Option dialog of the delineation forms and the select tool, set up by dialogBoxSetting:
''' where to load a dataset from (gxe_loadDataSelected), which feature layer of the map to use
''' (gx_pArryFLs, gx_pSelLayer), or what selected points become (gxe_redefineSelected). Cancel
''' leaves no choice.
''' </summary>
Public Class frmDialogBox

    ''' <summary>
    ''' Backing field of DefInstance; it holds the one shared dialog.
    ''' </summary>
    Private Shared m_vb6FormDefInstance As frmDialogBox
    Public Shared Property DefInstance() As frmDialogBox
        Get
            ' A missing or disposed dialog is replaced with a new one, so callers always get a
            ' usable form. A Nothing assigned through the setter is also replaced on the next
            ' read.
            If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
                m_vb6FormDefInstance = New frmDialogBox
            End If
            DefInstance = m_vb6FormDefInstance
        End Get
        Set(ByVal Value As frmDialogBox)
            m_vb6FormDefInstance = Value
        End Set
    End Property

    ''' <summary>
    ''' Remembers which question Setup asked, so cmdOK_Click maps the chosen index to the matching
    ''' global.
    ''' </summary>
    Private m_eDlg As mxeDlg
    ''' <summary>
    ''' Kept in step with lstItems in layer mode: entry i is the layer listed at index i, so OK can
    ''' use the selected index directly.
    ''' </summary>
    Private m_pLayers As New System.Collections.Generic.List(Of ILayer)

    ''' <summary>Fills the dialog for the question asked and clears the answer of the last one.</summary>
    Friend Sub Setup(ByVal eDlg As mxeDlg, ByVal strMsg As String, ByVal strCaption As String, ByVal eListBox As mxeListBox)
        m_eDlg = eDlg
        lblMsg.Text = strMsg
        Me.Text = strCaption
        lstItems.SelectionMode = System.Windows.Forms.SelectionMode.One
        lstItems.Items.Clear()
        m_pLayers.Clear()
        ' Each case first resets its own answer to none or Nothing. A cancelled or closed dialog
        ' therefore leaves no choice, not the previous answer.
        Select Case eDlg
            Case mxeDlg.mxeDlg_openDataset
                gxe_loadDataSelected = mxeDataLoad.mxeDataLoad_none
                lstItems.Items.Add("Load from disk")
                lstItems.Items.Add("Select from map")
            Case mxeDlg.mxeDlg_showFeatLyrs
                gx_pArryFLs = Nothing
                gx_pSelLayer = Nothing
                Dim pMap As IMap = CType(m_pApp.Document, IMxDocument).FocusMap
                Dim i As Integer
                ' Only feature layers are added, and each is added to both lists, so the indexes
                ' stay aligned.
                For i = 0 To pMap.LayerCount - 1
                    If TypeOf pMap.Layer(i) Is IFeatureLayer Then
                        m_pLayers.Add(pMap.Layer(i))
                        lstItems.Items.Add(pMap.Layer(i).Name)
                    End If
                Next
            Case mxeDlg.mxeDlg_redefine
                gxe_redefineSelected = mxeRedefine.mxeRedefine_none
                lstItems.Items.Add("Inlet")
                lstItems.Items.Add("Outlet")
        End Select
        ' Preselects the first entry, so OK without a click takes the first option. An empty list
        ' leaves SelectedIndex at -1.
        If lstItems.Items.Count > 0 Then lstItems.SelectedIndex = 0
    End Sub

    Private Sub cmdOK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdOK.Click
        Dim i As Integer = lstItems.SelectedIndex
        ' With no selection (index -1), OK still returns OK, but the answers stay as Setup reset
        ' them.
        If i >= 0 Then
            Select Case m_eDlg
                Case mxeDlg.mxeDlg_openDataset
                    ' Index 0 is "Load from disk"; index 1 is "Select from map".
                    If i = 0 Then gxe_loadDataSelected = mxeDataLoad.mxeDataLoad_disk Else gxe_loadDataSelected = mxeDataLoad.mxeDataLoad_TOC
                Case mxeDlg.mxeDlg_showFeatLyrs
                    gx_pSelLayer = m_pLayers(i)
                    gx_pArryFLs = New ESRI.ArcGIS.esriSystem.Array
                    gx_pArryFLs.Add(m_pLayers(i))
                Case mxeDlg.mxeDlg_redefine
                    If i = 0 Then gxe_redefineSelected = mxeRedefine.mxeRedefine_Inlet Else gxe_redefineSelected = mxeRedefine.mxeRedefine_Outlet
            End Select
        End If
        ' Setting DialogResult closes a form shown with ShowDialog and returns this value to the
        ' caller.
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
    End Sub

    Private Sub cmdCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
    End Sub

End Class
