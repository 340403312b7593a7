Imports System.Collections
Imports System.Math
Imports System.Data.SqlClient
Imports Tools = ESRI.ArcGIS.DataSourcesFile

Partial Public Class frmParmEdit
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The body takes its key from sender, not from the method name. The Handles clause alone
    ''' decides which control triggers it, and every handler below repeats this same body.
    ''' </summary>
    Private Sub txtP33_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtP33.DoubleClick
        ' Substring(3) removes only "txt", so "txtP33" gives "P33", not "33". Renaming a control
        ' away from the "txtP<n>" pattern changes the lookup key. sender is typed Object, so Name
        ' is resolved late, at run time.
        Dim sID As String = sender.Name.Substring(3)
        ' A Hashtable returns Nothing for an absent key, and Nothing concatenates as an empty
        ' string. A parameter with no definition therefore shows just "P33:" instead of raising an
        ' error. htDef itself must be assigned before any double-click, or this line throws.
        txtDef.Text = sID & ":" & htDef(sID)

    End Sub

    ''' <summary>
    ''' This body is the same as txtP33's handler, and each handler keeps its own copy. A change to
    ''' the display format must be made in every handler in this file.
    ''' </summary>
    Private Sub txtP34_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtP34.DoubleClick
        ' For "txtP34", the characters from index 3 onward are "P34", so the leading "P" stays
        ' part of the lookup key.
        Dim sID As String = sender.Name.Substring(3)
        ' The assignment replaces all of txtDef's text, so each double-click overwrites the
        ' previous field's description instead of adding to it.
        txtDef.Text = sID & ":" & htDef(sID)

    End Sub

    Private Sub txtP35_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtP35.DoubleClick
        Dim sID As String = sender.Name.Substring(3)
        ' No space follows the colon. A stored definition "abc" for P35 appears as "P35:abc", so
        ' any spacing must come from the stored text.
        txtDef.Text = sID & ":" & htDef(sID)

    End Sub

    Private Sub txtP36_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtP36.DoubleClick
        Dim sID As String = sender.Name.Substring(3)
        ' htDef is read when the click happens, not cached. An entry added or changed after the
        ' form opens shows on the next double-click without any refresh.
        txtDef.Text = sID & ":" & htDef(sID)

    End Sub

    Private Sub txtP37_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtP37.DoubleClick
        Dim sID As String = sender.Name.Substring(3)
        ' The value from htDef is an Object, and & converts it to text. A number stored under
        ' "P37" would display as its string form after the colon.
        txtDef.Text = sID & ":" & htDef(sID)

    End Sub

    Private Sub txtP38_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtP38.DoubleClick
        ' Substring(3) drops any three leading characters and does not check for "txt". A control
        ' named "tbxP38" would still give "P38", but "textP38" would give "tP38".
        Dim sID As String = sender.Name.Substring(3)
        txtDef.Text = sID & ":" & htDef(sID)

    End Sub

    Private Sub txtP39_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtP39.DoubleClick
        ' sender.Name is late-bound, so this line compiles only while Option Strict is Off. With
        ' it On, sender must first be cast to Control.
        Dim sID As String = sender.Name.Substring(3)
        txtDef.Text = sID & ":" & htDef(sID)

    End Sub

    ''' <summary>
    ''' Single-digit fields are not zero-padded: "txtP4" yields the key "P4". htDef must hold "P4",
    ''' not "P04", for this field to show a description.
    ''' </summary>
    Private Sub txtP4_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtP4.DoubleClick
        Dim sID As String = sender.Name.Substring(3)
        txtDef.Text = sID & ":" & htDef(sID)

    End Sub

    ''' <summary>
    ''' Handlers are ordered by name as text, not by number. That is why txtP4 sits between txtP39
    ''' and txtP40 rather than before txtP33.
    ''' </summary>
    Private Sub txtP40_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtP40.DoubleClick
        Dim sID As String = sender.Name.Substring(3)
        txtDef.Text = sID & ":" & htDef(sID)

    End Sub

    Private Sub txtP41_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtP41.DoubleClick
        Dim sID As String = sender.Name.Substring(3)
        ' The text shown before the colon is exactly the key looked up. If "P41:" appears with
        ' nothing after it, "P41" is the key htDef lacks.
        txtDef.Text = sID & ":" & htDef(sID)

    End Sub

    Private Sub txtP42_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtP42.DoubleClick
        Dim sID As String = sender.Name.Substring(3)
        txtDef.Text = sID & ":" & htDef(sID)

    End Sub

    Private Sub txtP43_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtP43.DoubleClick
        Dim sID As String = sender.Name.Substring(3)
        ' Setting txtDef.Text to a different value raises txtDef's TextChanged event, so any
        ' handler attached to that event runs on each double-click here.
        txtDef.Text = sID & ":" & htDef(sID)

    End Sub

    Private Sub txtP44_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtP44.DoubleClick
        Dim sID As String = sender.Name.Substring(3)
        txtDef.Text = sID & ":" & htDef(sID)

    End Sub

    Private Sub txtP45_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtP45.DoubleClick
        Dim sID As String = sender.Name.Substring(3)
        ' The Handles clause is the only link to txtP45. If that control is removed from the form,
        ' the clause stops this file from compiling until the handler is deleted too.
        txtDef.Text = sID & ":" & htDef(sID)

    End Sub

    Private Sub txtP46_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtP46.DoubleClick
        Dim sID As String = sender.Name.Substring(3)
        txtDef.Text = sID & ":" & htDef(sID)

    End Sub

    Private Sub txtP47_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtP47.DoubleClick
        Dim sID As String = sender.Name.Substring(3)
        txtDef.Text = sID & ":" & htDef(sID)

    End Sub

    Private Sub txtP48_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtP48.DoubleClick
        Dim sID As String = sender.Name.Substring(3)
        txtDef.Text = sID & ":" & htDef(sID)

    End Sub

    Private Sub txtP49_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtP49.DoubleClick
        Dim sID As String = sender.Name.Substring(3)
        txtDef.Text = sID & ":" & htDef(sID)

    End Sub

    ''' <summary>
    ''' Like txtP4, this field gives the unpadded key "P5". By text order it sits between txtP49 and
    ''' txtP50.
    ''' </summary>
    Private Sub txtP5_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtP5.DoubleClick
        Dim sID As String = sender.Name.Substring(3)
        txtDef.Text = sID & ":" & htDef(sID)

    End Sub

    Private Sub txtP50_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtP50.DoubleClick
        Dim sID As String = sender.Name.Substring(3)
        ' Each double-click computes sID afresh in a local variable, so nothing from an earlier
        ' click on another field carries over to this one.
        txtDef.Text = sID & ":" & htDef(sID)

    End Sub

    Private Sub txtP51_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtP51.DoubleClick
        Dim sID As String = sender.Name.Substring(3)
        txtDef.Text = sID & ":" & htDef(sID)

    End Sub

    Private Sub txtP52_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtP52.DoubleClick
        Dim sID As String = sender.Name.Substring(3)
        txtDef.Text = sID & ":" & htDef(sID)

    End Sub

    Private Sub txtP53_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtP53.DoubleClick
        Dim sID As String = sender.Name.Substring(3)
        txtDef.Text = sID & ":" & htDef(sID)

    End Sub

    Private Sub txtP54_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtP54.DoubleClick
        Dim sID As String = sender.Name.Substring(3)
        ' For "txtP54", the display is "P54:" followed by whatever htDef holds under "P54". That
        ' text is the complete result, with no other formatting.
        txtDef.Text = sID & ":" & htDef(sID)

    End Sub

    Private Sub txtP55_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtP55.DoubleClick
        Dim sID As String = sender.Name.Substring(3)
        txtDef.Text = sID & ":" & htDef(sID)

    End Sub

    Private Sub txtP56_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtP56.DoubleClick
        Dim sID As String = sender.Name.Substring(3)
        txtDef.Text = sID & ":" & htDef(sID)

    End Sub

    Private Sub txtP57_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtP57.DoubleClick
        Dim sID As String = sender.Name.Substring(3)
        txtDef.Text = sID & ":" & htDef(sID)

    End Sub

    Private Sub txtP58_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtP58.DoubleClick
        Dim sID As String = sender.Name.Substring(3)
        txtDef.Text = sID & ":" & htDef(sID)

    End Sub

    Private Sub txtP59_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtP59.DoubleClick
        Dim sID As String = sender.Name.Substring(3)
        txtDef.Text = sID & ":" & htDef(sID)

    End Sub

    ''' <summary>
    ''' txtP6 also gives an unpadded key, "P6", and by text order it sits between txtP59 and txtP60.
    ''' </summary>
    Private Sub txtP6_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtP6.DoubleClick
        Dim sID As String = sender.Name.Substring(3)
        txtDef.Text = sID & ":" & htDef(sID)

    End Sub

    Private Sub txtP60_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtP60.DoubleClick
        Dim sID As String = sender.Name.Substring(3)
        txtDef.Text = sID & ":" & htDef(sID)

    End Sub

    Private Sub txtP61_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtP61.DoubleClick
        Dim sID As String = sender.Name.Substring(3)
        txtDef.Text = sID & ":" & htDef(sID)

    End Sub

    Private Sub txtP62_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtP62.DoubleClick
        Dim sID As String = sender.Name.Substring(3)
        ' The key comes only from the control's Name at run time. Renaming txtP62 in the designer
        ' changes the key used here even if the Handles clause is updated to match.
        txtDef.Text = sID & ":" & htDef(sID)

    End Sub

    Private Sub txtP63_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtP63.DoubleClick
        Dim sID As String = sender.Name.Substring(3)
        txtDef.Text = sID & ":" & htDef(sID)

    End Sub

    Private Sub txtP64_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtP64.DoubleClick
        Dim sID As String = sender.Name.Substring(3)
        txtDef.Text = sID & ":" & htDef(sID)

    End Sub

    Private Sub txtP65_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtP65.DoubleClick
        Dim sID As String = sender.Name.Substring(3)
        ' Every handler here reads the shared field htDef and writes the shared control txtDef.
        ' None of them changes htDef, so clicks in any order give the same results.
        txtDef.Text = sID & ":" & htDef(sID)

    End Sub

    Private Sub txtP66_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtP66.DoubleClick
        Dim sID As String = sender.Name.Substring(3)
        txtDef.Text = sID & ":" & htDef(sID)

    End Sub

    Private Sub txtP67_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtP67.DoubleClick
        Dim sID As String = sender.Name.Substring(3)
        ' As the last handler, txtP67 gives "P67". Any further "txtP<n>" field needs its own
        ' handler with this same body, or double-clicking it shows nothing.
        txtDef.Text = sID & ":" & htDef(sID)

    End Sub

End Class
