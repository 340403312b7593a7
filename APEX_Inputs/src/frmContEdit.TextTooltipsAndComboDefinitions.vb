Imports System.Data.OleDb
Imports System.Collections.Specialized.StringCollection
Imports System.Collections.Specialized.StringDictionary
Imports ESRI.ArcGIS.Geodatabase
Imports ESRI.ArcGIS.Framework
Imports ESRI.ArcGIS.DataSourcesGDB
Partial Public Class frmContEdit
    Inherits System.Windows.Forms.Form

#Region "Control Paramters"
#End Region

#Region "Growth"
#End Region

#Region "Management"
#End Region

#Region "Mower/Harvester/Chopper"
#End Region

#Region "Pesticide"
#End Region

#Region "Fertilizer"
#End Region

#Region "Irrigation"
#End Region

#Region "Harvest"
#End Region

#Region "Tillage"
#End Region

#Region "FireGrazing"
#End Region

#Region "Dyanamic Management Parameters"
#End Region

#Region "Plant Species"
#End Region

#Region "Operation Info"

    ''' <summary>
    ''' Each handler is wired by its Handles clause to a single control's MouseEnter, so every
    ''' parameter box needs its own copy of this body. A change to the tooltip wording or the
    ''' definition format has to be repeated in each handler below to keep the boxes consistent.
    ''' </summary>
    Private Sub txtIYR_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtIYR.MouseEnter
        ' The first three characters are the "txt" prefix, so txtNBYR gives the key "NBYR" and
        ' txtPCO0 gives "PCO0". A renamed control must still be a three-letter prefix followed by
        ' the exact table key, or the lookup will miss. Name is resolved at run time because
        ' sender is typed as Object.
        Dim sKey As String = sender.Name.Substring(3)

        ' A key missing from a table returns Nothing, and & turns that into an empty string. The
        ' tip then reads "Min  Max ." with blanks instead of raising an error. Because the text is
        ' built on each entry, it reflects the table contents at that moment.
        ToolTip1.SetToolTip(sender, htDescription(sKey) & ": Min " & htMin(sKey) & " Max " & htMax(sKey) & ". Double-click for Parameter Detail.")
        ' With no definition stored for the key, only "IYR:" appears.
        txtDef.Text = sKey & ":" & htDef(sKey)
    End Sub

    ''' <summary>
    ''' Same lookup as txtIYR_MouseEnter; the key here is "MASP".
    ''' </summary>
    Private Sub txtMASP_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtMASP.MouseEnter
        ' For this control Substring(3) turns "txtMASP" into "MASP". That key must match the one
        ' stored in htDescription, htMin, htMax and htDef, or all four lookups come back empty.
        Dim sKey As String = sender.Name.Substring(3)
        ' SetToolTip replaces any text the tooltip already held for this control, so each mouse
        ' entry overwrites the previous tip. No earlier text is kept between entries.
        ToolTip1.SetToolTip(sender, htDescription(sKey) & ": Min " & htMin(sKey) & " Max " & htMax(sKey) & ". Double-click for Parameter Detail.")
        ' Every handler in this region writes to the same txtDef box. It therefore shows the
        ' definition of whichever control was entered or double-clicked last.
        txtDef.Text = sKey & ":" & htDef(sKey)
    End Sub

    ''' <summary>
    ''' Same lookup as txtIYR_MouseEnter with the key "MSCP". If the tables held a description D, a
    ''' minimum 0 and a maximum 1, the tip would read "D: Min 0 Max 1. Double-click for Parameter
    ''' Detail.".
    ''' </summary>
    Private Sub txtMSCP_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtMSCP.MouseEnter
        ' Object declares no Name member, so this line compiles only with Option Strict Off. The
        ' property is found by late binding when the event fires.
        Dim sKey As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, htDescription(sKey) & ": Min " & htMin(sKey) & " Max " & htMax(sKey) & ". Double-click for Parameter Detail.")
        txtDef.Text = sKey & ":" & htDef(sKey)
    End Sub

    ''' <summary>
    ''' Same lookup as txtIYR_MouseEnter with the key "NBYR".
    ''' </summary>
    Private Sub txtNBYR_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtNBYR.MouseEnter
        Dim sKey As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, htDescription(sKey) & ": Min " & htMin(sKey) & " Max " & htMax(sKey) & ". Double-click for Parameter Detail.")
        txtDef.Text = sKey & ":" & htDef(sKey)
    End Sub

    ''' <summary>
    ''' Same lookup with the key "NGN". Substring(3) keeps everything after the prefix, whatever its
    ''' length, so three-letter keys work as well as four-letter ones.
    ''' </summary>
    Private Sub txtNGN_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtNGN.MouseEnter
        Dim sKey As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, htDescription(sKey) & ": Min " & htMin(sKey) & " Max " & htMax(sKey) & ". Double-click for Parameter Detail.")
        txtDef.Text = sKey & ":" & htDef(sKey)
    End Sub

    ''' <summary>
    ''' Same lookup with the key "PCO0". The trailing digit is part of the key, so the table entries
    ''' must include it exactly.
    ''' </summary>
    Private Sub txtPCO0_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPCO0.MouseEnter
        Dim sKey As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, htDescription(sKey) & ": Min " & htMin(sKey) & " Max " & htMax(sKey) & ". Double-click for Parameter Detail.")
        txtDef.Text = sKey & ":" & htDef(sKey)
    End Sub

    ''' <summary>
    ''' Same lookup as txtIYR_MouseEnter with the key "PSTX".
    ''' </summary>
    Private Sub txtPSTX_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPSTX.MouseEnter
        Dim sKey As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, htDescription(sKey) & ": Min " & htMin(sKey) & " Max " & htMax(sKey) & ". Double-click for Parameter Detail.")
        txtDef.Text = sKey & ":" & htDef(sKey)
    End Sub

    ''' <summary>
    ''' Same lookup as txtIYR_MouseEnter with the key "QCF".
    ''' </summary>
    Private Sub txtQCF_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtQCF.MouseEnter
        Dim sKey As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, htDescription(sKey) & ": Min " & htMin(sKey) & " Max " & htMax(sKey) & ". Double-click for Parameter Detail.")
        txtDef.Text = sKey & ":" & htDef(sKey)
    End Sub

    ''' <summary>
    ''' Same lookup with the key "QG", the shortest key in this region. It still works because only
    ''' the three prefix characters are dropped.
    ''' </summary>
    Private Sub txtQG_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtQG.MouseEnter
        Dim sKey As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, htDescription(sKey) & ": Min " & htMin(sKey) & " Max " & htMax(sKey) & ". Double-click for Parameter Detail.")
        txtDef.Text = sKey & ":" & htDef(sKey)
    End Sub

    ''' <summary>
    ''' Same lookup as txtIYR_MouseEnter with the key "QTH".
    ''' </summary>
    Private Sub txtQTH_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtQTH.MouseEnter
        Dim sKey As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, htDescription(sKey) & ": Min " & htMin(sKey) & " Max " & htMax(sKey) & ". Double-click for Parameter Detail.")
        txtDef.Text = sKey & ":" & htDef(sKey)
    End Sub

    ''' <summary>
    ''' Same lookup with the key "RCN0". It differs from the "RCO0" key of the last text box by one
    ''' letter, so a slip in either control name sends the lookup to the wrong entry or to none.
    ''' </summary>
    Private Sub txtRCN0_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtRCN0.MouseEnter
        Dim sKey As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, htDescription(sKey) & ": Min " & htMin(sKey) & " Max " & htMax(sKey) & ". Double-click for Parameter Detail.")
        txtDef.Text = sKey & ":" & htDef(sKey)
    End Sub

    ''' <summary>
    ''' Same lookup as txtIYR_MouseEnter with the key "RFPO".
    ''' </summary>
    Private Sub txtRFPO_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtRFPO.MouseEnter
        Dim sKey As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, htDescription(sKey) & ": Min " & htMin(sKey) & " Max " & htMax(sKey) & ". Double-click for Parameter Detail.")
        txtDef.Text = sKey & ":" & htDef(sKey)
    End Sub

    ''' <summary>
    ''' Same lookup as txtIYR_MouseEnter with the key "RFTO".
    ''' </summary>
    Private Sub txtRFTO_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtRFTO.MouseEnter
        Dim sKey As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, htDescription(sKey) & ": Min " & htMin(sKey) & " Max " & htMax(sKey) & ". Double-click for Parameter Detail.")
        txtDef.Text = sKey & ":" & htDef(sKey)
    End Sub

    ''' <summary>
    ''' Same lookup as txtIYR_MouseEnter with the key "RTNO".
    ''' </summary>
    Private Sub txtRTNO_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtRTNO.MouseEnter
        Dim sKey As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, htDescription(sKey) & ": Min " & htMin(sKey) & " Max " & htMax(sKey) & ". Double-click for Parameter Detail.")
        txtDef.Text = sKey & ":" & htDef(sKey)
    End Sub

    ''' <summary>
    ''' Same lookup as txtIYR_MouseEnter with the key "SATO".
    ''' </summary>
    Private Sub txtSATO_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSATO.MouseEnter
        Dim sKey As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, htDescription(sKey) & ": Min " & htMin(sKey) & " Max " & htMax(sKey) & ". Double-click for Parameter Detail.")
        txtDef.Text = sKey & ":" & htDef(sKey)
    End Sub

    ''' <summary>
    ''' Same lookup as txtIYR_MouseEnter with the key "STND".
    ''' </summary>
    Private Sub txtSTND_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSTND.MouseEnter
        Dim sKey As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, htDescription(sKey) & ": Min " & htMin(sKey) & " Max " & htMax(sKey) & ". Double-click for Parameter Detail.")
        txtDef.Text = sKey & ":" & htDef(sKey)
    End Sub

    ''' <summary>
    ''' Same lookup as txtIYR_MouseEnter with the key "UXP".
    ''' </summary>
    Private Sub txtUXP_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtUXP.MouseEnter
        Dim sKey As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, htDescription(sKey) & ": Min " & htMin(sKey) & " Max " & htMax(sKey) & ". Double-click for Parameter Detail.")
        txtDef.Text = sKey & ":" & htDef(sKey)
    End Sub

    ''' <summary>
    ''' Same lookup as txtIYR_MouseEnter with the key "YWI".
    ''' </summary>
    Private Sub txtYWI_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtYWI.MouseEnter
        Dim sKey As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, htDescription(sKey) & ": Min " & htMin(sKey) & " Max " & htMax(sKey) & ". Double-click for Parameter Detail.")
        txtDef.Text = sKey & ":" & htDef(sKey)
    End Sub

    ''' <summary>
    ''' Same lookup with the key "RCO0", the last text box in this region. Its min and max come from
    ''' htMin and htMax like all the others, so a missing entry only blanks that part of the tip.
    ''' </summary>
    Private Sub txtRCO0_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtRCO0.MouseEnter
        Dim sKey As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, htDescription(sKey) & ": Min " & htMin(sKey) & " Max " & htMax(sKey) & ". Double-click for Parameter Detail.")
        txtDef.Text = sKey & ":" & htDef(sKey)
    End Sub

    ''' <summary>
    ''' This handler responds to DoubleClick rather than MouseEnter. Hovering over the drop-down
    ''' list changes nothing, and the definition appears only when the user double-clicks it.
    ''' </summary>
    Private Sub cboICO2_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboICO2.DoubleClick
        ' "cbo" is also three characters, so cboICO2 gives the key "ICO2", the same scheme as the
        ' text boxes.
        Dim sKey As String = sender.Name.Substring(3)
        ' The drop-down lists only update the definition box and set no tooltip. A missing key
        ' leaves just "ICO2:".
        txtDef.Text = sKey & ":" & htDef(sKey)

    End Sub

    ''' <summary>
    ''' Same lookup as cboICO2_DoubleClick; the key here is "IDIR".
    ''' </summary>
    Private Sub cboIDIR_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboIDIR.DoubleClick
        ' Substring(3) turns "cboIDIR" into "IDIR". Only htDef is read, so this key needs no
        ' description or range entries.
        Dim sKey As String = sender.Name.Substring(3)
        ' This overwrites whatever a text-box hover last put in txtDef.
        txtDef.Text = sKey & ":" & htDef(sKey)

    End Sub

    ''' <summary>
    ''' Same lookup as cboICO2_DoubleClick; the key here is "IERT".
    ''' </summary>
    Private Sub cboIERT_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboIERT.DoubleClick
        ' Same lookup with the key "IERT". Like the other two drop-down handlers, it reads only
        ' htDef and sets no tooltip.
        Dim sKey As String = sender.Name.Substring(3)
        ' A key with no definition leaves just "IERT:" in the box, and no error is raised.
        txtDef.Text = sKey & ":" & htDef(sKey)

    End Sub

#End Region

#Region "Plant Harvest Info"
#End Region

#Region "Plant Residue Info"
#End Region

#Region "Plant Growth Info"
#End Region

#Region "Plant Nitrogen Info"
#End Region

#Region "Plant Phosphorus Info"
#End Region

#Region "Plant Micro Nutrient Info"
#End Region


#Region "Ag Chemicals"
#End Region

#Region "Atmospheric Deposition"
#End Region

End Class
