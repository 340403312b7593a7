Option Strict Off
Option Explicit On
Imports ESRI.ArcGIS.esriSystem
Imports ESRI.ArcGIS.Carto
Imports ESRI.ArcGIS.ArcMapUI
Imports ESRI.ArcGIS.Geometry
Imports ESRI.ArcGIS.Editor

''' <summary>
''' Mask dialog shown by the mask drawing tool (APEX.Mask) with the new mask polygon layer: Edit
''' starts an editing session on the polygon's vertices (SWEditor shows this form again when it
''' ends), OK takes the layer as the mask of the delineation, Cancel removes it.
''' </summary>
Public Class frmMask

    Private Shared m_vb6FormDefInstance As frmMask
    Public Shared Property DefInstance() As frmMask
        Get
            If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
                m_vb6FormDefInstance = New frmMask
            End If
            DefInstance = m_vb6FormDefInstance
        End Get
        Set(ByVal Value As frmMask)
            m_vb6FormDefInstance = Value
        End Set
    End Property

    Public MaskFeatureLayer As IFeatureLayer
    Public Editor As SWEditor

    Private Sub cmdEdit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdEdit.Click
        Dim pEditor As IEditor
        Dim pUID As New UID
        gxe_btnIDClicked = mxeBTN.mxeBTN_editVertex
        pEditor = Editor_GetEditor(m_pApp)
        If Not Editor_StartEditing(MaskFeatureLayer, esriGeometryType.esriGeometryPolygon, pEditor, m_pApp) Then Exit Sub
        Editor = New SWEditor
        Editor.init(m_pApp) = pEditor
        Editor.EditType = SWEditor.mxEDITTYPE.eEditVertex_mxEDITTYPE
        pUID.Value = "esriEditor.EditTool"
        Editor_ExecuteTool(m_pApp, pUID)
        Me.Hide()
    End Sub

    Private Sub cmdOK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdOK.Click
        If Not MaskFeatureLayer Is Nothing Then
            frmMainForm.txtMask.Text = lyr_dataSource(MaskFeatureLayer, mxeDTNameType.mxeDTNameTypeFullName)
            frmMainForm.chkMask.Checked = True
        End If
        Me.Hide()
        frmMainForm.WindowState = System.Windows.Forms.FormWindowState.Normal
        frmMainForm.Show()
    End Sub

    Private Sub cmdCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        If Not MaskFeatureLayer Is Nothing Then
            CType(m_pApp.Document, IMxDocument).FocusMap.DeleteLayer(MaskFeatureLayer)
            MaskFeatureLayer = Nothing
            frmMainForm.txtMask.Text = ""
        End If
        Me.Hide()
        frmMainForm.WindowState = System.Windows.Forms.FormWindowState.Normal
        frmMainForm.Show()
    End Sub

End Class
