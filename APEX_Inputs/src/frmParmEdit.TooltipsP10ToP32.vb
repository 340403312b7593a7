Imports ESRI.ArcGIS.Geodatabase
Imports ESRI.ArcGIS.Framework

Partial Public Class frmParmEdit
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The handlers from here on differ only in the event they handle. The key comes from sender,
    ''' not a fixed string, so the body works for any box. A new box needs entries in all three
    ''' tables and a Handles clause for its MouseEnter.
    ''' </summary>
    Private Sub txtP10_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtP10.MouseEnter
        ' The three-character "txt" prefix is dropped, so "txtP10" gives "P10", the key shared by
        ' htDescription, htMin and htMax. A box renamed away from the "txt" plus key pattern
        ' breaks all three lookups. sender is typed Object, so Name is bound late and only
        ' compiles with Option Strict Off.
        Dim strControlName As String = sender.Name.Substring(3)
        ' A key missing from a table gives Nothing, which & turns into an empty string, so the tip
        ' still shows with blanks instead of failing. A table that is itself Nothing throws here,
        ' so the tables must be filled before the pointer can reach a box. The text is set again
        ' on every entry, so table changes show the next time the pointer enters.
        ToolTip1.SetToolTip(sender, htDescription(strControlName) & ": Min " & htMin(strControlName) & " Max " & htMax(strControlName) & ". Double-click for Parameter Detail.")
    End Sub
    ''' <summary>
    ''' Same body as txtP10_MouseEnter; only the handled box differs.
    ''' </summary>
    Private Sub txtP11_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtP11.MouseEnter
        ' For this handler the key is "P11". Substring(3) keeps every character after the third,
        ' so keys of any length work. A sender whose Name is shorter than three characters would
        ' throw ArgumentOutOfRangeException.
        Dim strControlName As String = sender.Name.Substring(3)
        ' Worked example: if the tables hold "Example", 0 and 1 under "P11", the tip reads
        ' "Example: Min 0 Max 1. Double-click for Parameter Detail." The & operator converts
        ' numbers using the current culture, so a minimum of 0.5 can show as "0,5" on a machine
        ' set to use comma decimals.
        ToolTip1.SetToolTip(sender, htDescription(strControlName) & ": Min " & htMin(strControlName) & " Max " & htMax(strControlName) & ". Double-click for Parameter Detail.")
    End Sub
    ''' <summary>
    ''' The Handles clause is the only thing tying this method to txtP12. Without it the method
    ''' still compiles but never runs, and the box gets no tip from this file.
    ''' </summary>
    Private Sub txtP12_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtP12.MouseEnter
        ' "txtP12" gives the key "P12". The lookup uses the control's Name, not its Text, so
        ' typing in the box never changes which parameter is described.
        Dim strControlName As String = sender.Name.Substring(3)
        ' SetToolTip takes a Control, but sender is typed Object. With Option Strict Off it is
        ' converted at run time, and a non-Control sender would throw InvalidCastException. Here
        ' sender is always the box named in Handles, so the conversion succeeds.
        ToolTip1.SetToolTip(sender, htDescription(strControlName) & ": Min " & htMin(strControlName) & " Max " & htMax(strControlName) & ". Double-click for Parameter Detail.")
    End Sub
    Private Sub txtP13_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtP13.MouseEnter
        Dim strControlName As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, htDescription(strControlName) & ": Min " & htMin(strControlName) & " Max " & htMax(strControlName) & ". Double-click for Parameter Detail.")
    End Sub
    Private Sub txtP14_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtP14.MouseEnter
        Dim strControlName As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, htDescription(strControlName) & ": Min " & htMin(strControlName) & " Max " & htMax(strControlName) & ". Double-click for Parameter Detail.")
    End Sub
    ''' <summary>
    ''' The key is "P15". Each table is read once per entry by the same key, so all three values in
    ''' one tip always belong to one parameter.
    ''' </summary>
    Private Sub txtP15_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtP15.MouseEnter
        ' Taking the key from sender keeps the right tip even if this body is copied into another
        ' handler without editing it.
        Dim strControlName As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, htDescription(strControlName) & ": Min " & htMin(strControlName) & " Max " & htMax(strControlName) & ". Double-click for Parameter Detail.")
    End Sub
    Private Sub txtP16_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtP16.MouseEnter
        Dim strControlName As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, htDescription(strControlName) & ": Min " & htMin(strControlName) & " Max " & htMax(strControlName) & ". Double-click for Parameter Detail.")
    End Sub
    Private Sub txtP17_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtP17.MouseEnter
        Dim strControlName As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, htDescription(strControlName) & ": Min " & htMin(strControlName) & " Max " & htMax(strControlName) & ". Double-click for Parameter Detail.")
    End Sub
    ''' <summary>
    ''' The key is "P18". If only some tables have the key, the tip still shows with a gap. For
    ''' example, a description "Example" and a max of 5 with no min entry gives "Example: Min  Max
    ''' 5. ..." with two spaces where the min would be.
    ''' </summary>
    Private Sub txtP18_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtP18.MouseEnter
        Dim strControlName As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, htDescription(strControlName) & ": Min " & htMin(strControlName) & " Max " & htMax(strControlName) & ". Double-click for Parameter Detail.")
    End Sub
    Private Sub txtP19_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtP19.MouseEnter
        Dim strControlName As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, htDescription(strControlName) & ": Min " & htMin(strControlName) & " Max " & htMax(strControlName) & ". Double-click for Parameter Detail.")
    End Sub
    ''' <summary>
    ''' This box has a one-digit key. "txtP2" gives "P2", so the tables must use "P2", not a
    ''' zero-padded "P02".
    ''' </summary>
    Private Sub txtP2_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtP2.MouseEnter
        Dim strControlName As String = sender.Name.Substring(3)
        ' Apart from the key length, the steps are the same as in the two-digit handlers.
        ToolTip1.SetToolTip(sender, htDescription(strControlName) & ": Min " & htMin(strControlName) & " Max " & htMax(strControlName) & ". Double-click for Parameter Detail.")
    End Sub
    Private Sub txtP21_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtP21.MouseEnter
        Dim strControlName As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, htDescription(strControlName) & ": Min " & htMin(strControlName) & " Max " & htMax(strControlName) & ". Double-click for Parameter Detail.")
    End Sub
    Private Sub txtP22_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtP22.MouseEnter
        Dim strControlName As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, htDescription(strControlName) & ": Min " & htMin(strControlName) & " Max " & htMax(strControlName) & ". Double-click for Parameter Detail.")
    End Sub
    Private Sub txtP23_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtP23.MouseEnter
        Dim strControlName As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, htDescription(strControlName) & ": Min " & htMin(strControlName) & " Max " & htMax(strControlName) & ". Double-click for Parameter Detail.")
    End Sub
    ''' <summary>
    ''' The key is "P24". Calling SetToolTip again for the same control replaces its earlier text
    ''' rather than adding a second tip, so repeated entries never pile up text.
    ''' </summary>
    Private Sub txtP24_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtP24.MouseEnter
        Dim strControlName As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, htDescription(strControlName) & ": Min " & htMin(strControlName) & " Max " & htMax(strControlName) & ". Double-click for Parameter Detail.")
    End Sub
    Private Sub txtP25_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtP25.MouseEnter
        Dim strControlName As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, htDescription(strControlName) & ": Min " & htMin(strControlName) & " Max " & htMax(strControlName) & ". Double-click for Parameter Detail.")
    End Sub
    Private Sub txtP26_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtP26.MouseEnter
        Dim strControlName As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, htDescription(strControlName) & ": Min " & htMin(strControlName) & " Max " & htMax(strControlName) & ". Double-click for Parameter Detail.")
    End Sub
    Private Sub txtP27_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtP27.MouseEnter
        Dim strControlName As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, htDescription(strControlName) & ": Min " & htMin(strControlName) & " Max " & htMax(strControlName) & ". Double-click for Parameter Detail.")
    End Sub
    ''' <summary>
    ''' The key is "P28". The text is rebuilt on each MouseEnter, so a change to htMin or htMax
    ''' shows the next time the pointer enters the box, even while the form stays open.
    ''' </summary>
    Private Sub txtP28_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtP28.MouseEnter
        Dim strControlName As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, htDescription(strControlName) & ": Min " & htMin(strControlName) & " Max " & htMax(strControlName) & ". Double-click for Parameter Detail.")
    End Sub
    Private Sub txtP29_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtP29.MouseEnter
        Dim strControlName As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, htDescription(strControlName) & ": Min " & htMin(strControlName) & " Max " & htMax(strControlName) & ". Double-click for Parameter Detail.")
    End Sub
    ''' <summary>
    ''' This is another one-digit key. "txtP3" gives "P3", so "P3" and "P30" are separate entries,
    ''' and both must exist for both boxes to show full tips.
    ''' </summary>
    Private Sub txtP3_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtP3.MouseEnter
        ' The key comes from the control's Name at run time. If the designer renames the box to
        ' something like "textP3", the key becomes "tP3" and every lookup comes back empty.
        Dim strControlName As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, htDescription(strControlName) & ": Min " & htMin(strControlName) & " Max " & htMax(strControlName) & ". Double-click for Parameter Detail.")
    End Sub
    ''' <summary>
    ''' The key is "P30". Its handler is separate from txtP3's, so each box sets only its own tip.
    ''' </summary>
    Private Sub txtP30_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtP30.MouseEnter
        Dim strControlName As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, htDescription(strControlName) & ": Min " & htMin(strControlName) & " Max " & htMax(strControlName) & ". Double-click for Parameter Detail.")
    End Sub
    Private Sub txtP31_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtP31.MouseEnter
        Dim strControlName As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, htDescription(strControlName) & ": Min " & htMin(strControlName) & " Max " & htMax(strControlName) & ". Double-click for Parameter Detail.")
    End Sub
    ''' <summary>
    ''' This is the last handler in the file. Its key is "P32", the highest parameter number this
    ''' file handles.
    ''' </summary>
    Private Sub txtP32_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtP32.MouseEnter
        ' Substring(3) on "txtP32" gives "P32". The count is 3 because "txt" has three characters,
        ' so a different prefix length would need a different count here and in every other
        ' handler.
        Dim strControlName As String = sender.Name.Substring(3)
        ' The trailing sentence is fixed text and takes nothing from the tables. Only the
        ' description, min and max vary from box to box.
        ToolTip1.SetToolTip(sender, htDescription(strControlName) & ": Min " & htMin(strControlName) & " Max " & htMax(strControlName) & ". Double-click for Parameter Detail.")
    End Sub

End Class
