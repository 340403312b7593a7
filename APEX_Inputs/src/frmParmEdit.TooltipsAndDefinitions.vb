Option Strict Off
Option Explicit On

Imports ESRI.ArcGIS.DataSourcesGDB
Imports ESRI.ArcGIS.Geodatabase
Imports ESRI.ArcGIS.SystemUI
Imports ESRI.ArcGIS.Framework

Imports System.Data.OleDb 'for reading from oledb
Imports System.Configuration.Install

Partial Public Class frmParmEdit
    Inherits System.Windows.Forms.Form
    'dictionaries

#Region "tooltips"
    ''' <summary>
    ''' Every handler here depends on Option Strict Off, because sender is typed as Object and
    ''' sender.Name is resolved late-bound at run time.
    ''' </summary>
    Private Sub txtP77_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtP77.MouseEnter
        'tooltip hint showing ranges for this parameter
        Dim txt As String = sender.Name.Substring(3)
        ' The key is the control name minus its three-letter "txt" prefix, so "txtP77" looks up
        ' "P77". Renaming a box or changing its prefix breaks the lookup silently, because a
        ' missing Hashtable key gives Nothing rather than an error.
        ToolTip1.SetToolTip(sender, htDescription(txt) & ": Min " & htMin(txt) & " Max " & htMax(txt) & ". Double-click for Parameter Detail.")
    End Sub

    Private Sub txtP78_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtP78.MouseEnter
        'tooltip hint showing ranges for this parameter
        Dim txt As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, htDescription(txt) & ": Min " & htMin(txt) & " Max " & htMax(txt) & ". Double-click for Parameter Detail.")
    End Sub
    Private Sub txtP79_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtP79.MouseEnter
        'tooltip hint showing ranges for this parameter
        Dim txt As String = sender.Name.Substring(3)
        ' The lookup and text here match the other hint handlers, so the same naming rule applies
        ' to whichever control this is attached to.
        ToolTip1.SetToolTip(sender, htDescription(txt) & ": Min " & htMin(txt) & " Max " & htMax(txt) & ". Double-click for Parameter Detail.")
    End Sub
    ''' <summary>
    ''' Adding a parameter box takes a handler like this one plus matching entries in all four
    ''' tables under its stripped name.
    ''' </summary>
    Private Sub txtP8_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtP8.MouseEnter
        'tooltip hint showing ranges for this parameter
        Dim txt As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, htDescription(txt) & ": Min " & htMin(txt) & " Max " & htMax(txt) & ". Double-click for Parameter Detail.")
    End Sub
    Private Sub txtP9_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtP9.MouseEnter
        'tooltip hint showing ranges for this parameter
        Dim txt As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, htDescription(txt) & ": Min " & htMin(txt) & " Max " & htMax(txt) & ". Double-click for Parameter Detail.")
    End Sub
    ''' <summary>
    ''' Names other than the P-numbers follow the same rule, so "txtWAGE" becomes the key "WAGE".
    ''' </summary>
    Private Sub txtWAGE_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtWAGE.MouseEnter
        'tooltip hint showing ranges for this parameter
        Dim txt As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, htDescription(txt) & ": Min " & htMin(txt) & " Max " & htMax(txt) & ". Double-click for Parameter Detail.")
    End Sub
#End Region

#Region "Textbox Default display when double clicked"
    ''' <summary>
    ''' Each double-click handler writes "name:default" into txtDef, for example "COIR:" followed by
    ''' htDef("COIR").
    ''' </summary>
    Private Sub txtCOIR_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCOIR.DoubleClick
        'populate textbox with param name and default value for this parameter
        'Double click action 
        Dim txt As String = sender.Name.Substring(3)
        ' When htDef has no entry for the key, the concatenation treats Nothing as an empty
        ' string, so the box shows "P1:" with no value instead of throwing.
        Me.txtDef.Text = txt & ":" & htDef(txt)
    End Sub
    Private Sub txtCOL_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCOL.DoubleClick
        'populate textbox with param name and default value for this parameter
        'Double click action 
        Dim txt As String = sender.Name.Substring(3)
        Me.txtDef.Text = txt & ":" & htDef(txt)
    End Sub
    Private Sub txtFULP_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFULP.DoubleClick
        'populate textbox with param name and default value for this parameter
        'Double click action 
        Dim txt As String = sender.Name.Substring(3)
        Me.txtDef.Text = txt & ":" & htDef(txt)
    End Sub
    ''' <summary>
    ''' Substring(3) assumes the control name has at least three characters, and any shorter name
    ''' would throw here.
    ''' </summary>
    Private Sub txtP1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtP1.DoubleClick
        'populate textbox with param name and default value for this parameter
        'Double click action 
        Dim txt As String = sender.Name.Substring(3)
        Me.txtDef.Text = txt & ":" & htDef(txt)
    End Sub
    ''' <summary>
    ''' Keys are matched as exact strings, so "P10" and "P1" are separate entries even though one
    ''' starts with the other.
    ''' </summary>
    Private Sub txtP10_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtP10.DoubleClick
        'populate textbox with param name and default value for this parameter
        'Double click action 
        Dim txt As String = sender.Name.Substring(3)
        Me.txtDef.Text = txt & ":" & htDef(txt)
    End Sub
    Private Sub txtP11_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtP11.DoubleClick
        'populate textbox with param name and default value for this parameter
        'Double click action 
        Dim txt As String = sender.Name.Substring(3)
        Me.txtDef.Text = txt & ":" & htDef(txt)
    End Sub
    Private Sub txtP12_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtP12.DoubleClick
        'populate textbox with param name and default value for this parameter
        'Double click action 
        Dim txt As String = sender.Name.Substring(3)
        Me.txtDef.Text = txt & ":" & htDef(txt)
    End Sub
    Private Sub txtP13_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtP13.DoubleClick
        'populate textbox with param name and default value for this parameter
        'Double click action
        Dim txt As String = sender.Name.Substring(3)
        Me.txtDef.Text = txt & ":" & htDef(txt)
    End Sub
    Private Sub txtP14_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtP14.DoubleClick
        'populate textbox with param name and default value for this parameter
        'Double click action
        Dim txt As String = sender.Name.Substring(3)
        Me.txtDef.Text = txt & ":" & htDef(txt)
    End Sub
    Private Sub txtP15_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtP15.DoubleClick
        'populate textbox with param name and default value for this parameter
        'Double click action
        Dim txt As String = sender.Name.Substring(3)
        Me.txtDef.Text = txt & ":" & htDef(txt)
    End Sub
    Private Sub txtP16_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtP16.DoubleClick
        'populate textbox with param name and default value for this parameter
        'Double click action
        Dim txt As String = sender.Name.Substring(3)
        Me.txtDef.Text = txt & ":" & htDef(txt)
    End Sub
    Private Sub txtP17_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtP17.DoubleClick
        'populate textbox with param name and default value for this parameter
        'Double click action
        Dim txt As String = sender.Name.Substring(3)
        Me.txtDef.Text = txt & ":" & htDef(txt)
    End Sub
    Private Sub txtP18_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtP18.DoubleClick
        'populate textbox with param name and default value for this parameter
        'Double click action
        Dim txt As String = sender.Name.Substring(3)
        Me.txtDef.Text = txt & ":" & htDef(txt)
    End Sub
    Private Sub txtP19_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtP19.DoubleClick
        'populate textbox with param name and default value for this parameter
        'Double click action
        Dim txt As String = sender.Name.Substring(3)
        Me.txtDef.Text = txt & ":" & htDef(txt)
    End Sub
    ''' <summary>
    ''' The handlers appear in string order (P19 before P2), which has no effect on behavior, since
    ''' each Handles clause binds its own control.
    ''' </summary>
    Private Sub txtP2_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtP2.DoubleClick
        'populate textbox with param name and default value for this parameter
        'Double click action
        Dim txt As String = sender.Name.Substring(3)
        Me.txtDef.Text = txt & ":" & htDef(txt)
    End Sub
    Private Sub txtP20_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtP20.DoubleClick
        'populate textbox with param name and default value for this parameter
        'Double click action
        Dim txt As String = sender.Name.Substring(3)
        Me.txtDef.Text = txt & ":" & htDef(txt)
    End Sub
    Private Sub txtP21_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtP21.DoubleClick
        'populate textbox with param name and default value for this parameter
        'Double click action
        Dim txt As String = sender.Name.Substring(3)
        Me.txtDef.Text = txt & ":" & htDef(txt)
    End Sub
    Private Sub txtP22_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtP22.DoubleClick
        'populate textbox with param name and default value for this parameter
        'Double click action
        Dim txt As String = sender.Name.Substring(3)
        Me.txtDef.Text = txt & ":" & htDef(txt)
    End Sub
    Private Sub txtP23_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtP23.DoubleClick
        'populate textbox with param name and default value for this parameter
        'Double click action
        Dim txt As String = sender.Name.Substring(3)
        Me.txtDef.Text = txt & ":" & htDef(txt)
    End Sub
    Private Sub txtP24_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtP24.DoubleClick
        'populate textbox with param name and default value for this parameter
        'Double click action
        Dim txt As String = sender.Name.Substring(3)
        Me.txtDef.Text = txt & ":" & htDef(txt)
    End Sub
    Private Sub txtP25_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtP25.DoubleClick
        'populate textbox with param name and default value for this parameter
        'Double click action
        Dim txt As String = sender.Name.Substring(3)
        Me.txtDef.Text = txt & ":" & htDef(txt)
    End Sub
    Private Sub txtP26_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtP26.DoubleClick
        'populate textbox with param name and default value for this parameter
        'Double click action
        Dim txt As String = sender.Name.Substring(3)
        Me.txtDef.Text = txt & ":" & htDef(txt)
    End Sub
    Private Sub txtP27_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtP27.DoubleClick
        'populate textbox with param name and default value for this parameter
        'Double click action
        Dim txt As String = sender.Name.Substring(3)
        Me.txtDef.Text = txt & ":" & htDef(txt)
    End Sub
    Private Sub txtP28_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtP28.DoubleClick
        'populate textbox with param name and default value for this parameter
        'Double click action
        Dim txt As String = sender.Name.Substring(3)
        Me.txtDef.Text = txt & ":" & htDef(txt)
    End Sub
    Private Sub txtP29_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtP29.DoubleClick
        'populate textbox with param name and default value for this parameter
        'Double click action
        Dim txt As String = sender.Name.Substring(3)
        Me.txtDef.Text = txt & ":" & htDef(txt)
    End Sub
    Private Sub txtP3_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtP3.DoubleClick
        'populate textbox with param name and default value for this parameter
        'Double click action
        Dim txt As String = sender.Name.Substring(3)
        Me.txtDef.Text = txt & ":" & htDef(txt)
    End Sub
    Private Sub txtP30_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtP30.DoubleClick
        'populate textbox with param name and default value for this parameter
        'Double click action
        Dim txt As String = sender.Name.Substring(3)
        Me.txtDef.Text = txt & ":" & htDef(txt)
    End Sub
    Private Sub txtP31_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtP31.DoubleClick
        'populate textbox with param name and default value for this parameter
        'Double click action
        Dim txt As String = sender.Name.Substring(3)
        Me.txtDef.Text = txt & ":" & htDef(txt)
    End Sub
    Private Sub txtP32_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtP32.DoubleClick
        'populate textbox with param name and default value for this parameter
        'Double click action
        Dim txt As String = sender.Name.Substring(3)
        Me.txtDef.Text = txt & ":" & htDef(txt)
    End Sub
#End Region

End Class
