Partial Public Class frmParmEdit
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Every MouseEnter handler below has the same body and differs only in its Handles clause. A
    ''' change to the tooltip format has to be made in each one.
    ''' </summary>
    Private Sub txtP33_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtP33.MouseEnter
        ' sender is typed Object, so .Name is late-bound and resolved at runtime. This only
        ' compiles with Option Strict Off. Dropping the first three characters turns "txtP33" into
        ' the key "P33".
        Dim v As String = sender.Name.Substring(3)
        ' The text is rebuilt on every mouse entry, so edits to the tables after the form loads
        ' still show up on the next hover. Min and Max are concatenated as stored, with no
        ' formatting.
        ToolTip1.SetToolTip(sender, htDescription(v) & ": Min " & htMin(v) & " Max " & htMax(v) & ". Double-click for Parameter Detail.")
    End Sub
    ''' <summary>
    ''' This handler is wired only to txtP34 through its Handles clause, so sender is always that
    ''' box and the key it derives is "P34", whatever the method name says.
    ''' </summary>
    Private Sub txtP34_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtP34.MouseEnter
        ' Two-digit names are six characters long, so Substring(3) leaves exactly three: "txtP34"
        ' yields "P34", the same key shape as the other two-digit boxes here.
        Dim v As String = sender.Name.Substring(3)
        ' For P34, if htMin held 0 and htMax held 100, the tip would read the description followed
        ' by ": Min 0 Max 100. Double-click for Parameter Detail."
        ToolTip1.SetToolTip(sender, htDescription(v) & ": Min " & htMin(v) & " Max " & htMax(v) & ". Double-click for Parameter Detail.")
    End Sub
    Private Sub txtP35_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtP35.MouseEnter
        Dim v As String = sender.Name.Substring(3)
        ' SetToolTip on a control that already has tip text replaces that text, so repeated hovers
        ' over txtP35 keep one current tip rather than adding entries to ToolTip1.
        ToolTip1.SetToolTip(sender, htDescription(v) & ": Min " & htMin(v) & " Max " & htMax(v) & ". Double-click for Parameter Detail.")
    End Sub
    Private Sub txtP36_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtP36.MouseEnter
        ' The key comes only from sender and not from anything tied to this handler, so the text
        ' shown depends solely on which box raised the event.
        Dim v As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, htDescription(v) & ": Min " & htMin(v) & " Max " & htMax(v) & ". Double-click for Parameter Detail.")
    End Sub
    Private Sub txtP37_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtP37.MouseEnter
        Dim v As String = sender.Name.Substring(3)
        ' ToolTip1 is one component shared by every box in this file, and it keeps a separate text
        ' for each control, so setting the tip for txtP37 leaves the other boxes' tips unchanged.
        ToolTip1.SetToolTip(sender, htDescription(v) & ": Min " & htMin(v) & " Max " & htMax(v) & ". Double-click for Parameter Detail.")
    End Sub
    Private Sub txtP38_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtP38.MouseEnter
        ' sender is passed as Object to SetToolTip, which takes a Control, so the conversion
        ' happens at runtime. That succeeds here because the Handles clause only ever supplies
        ' txtP38.
        Dim v As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, htDescription(v) & ": Min " & htMin(v) & " Max " & htMax(v) & ". Double-click for Parameter Detail.")
    End Sub
    Private Sub txtP39_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtP39.MouseEnter
        Dim v As String = sender.Name.Substring(3)
        ' The & operator turns numeric values into text using the current culture, so a stored
        ' limit such as 0.5 can appear as "0,5" on a machine set to a comma decimal separator.
        ToolTip1.SetToolTip(sender, htDescription(v) & ": Min " & htMin(v) & " Max " & htMax(v) & ". Double-click for Parameter Detail.")
    End Sub
    ''' <summary>
    ''' Single-digit names work the same way: "txtP4" becomes "P4". Any box named outside the "txt"
    ''' + key pattern would look up the wrong key. A name shorter than three characters would make
    ''' Substring throw.
    ''' </summary>
    Private Sub txtP4_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtP4.MouseEnter
        Dim v As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, htDescription(v) & ": Min " & htMin(v) & " Max " & htMax(v) & ". Double-click for Parameter Detail.")
    End Sub
    ''' <summary>
    ''' The methods are sorted by name as text, which places P4 between P39 and P40. Their order has
    ''' no effect, because each runs only for its own box.
    ''' </summary>
    Private Sub txtP40_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtP40.MouseEnter
        Dim v As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, htDescription(v) & ": Min " & htMin(v) & " Max " & htMax(v) & ". Double-click for Parameter Detail.")
    End Sub
    Private Sub txtP41_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtP41.MouseEnter
        Dim v As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, htDescription(v) & ": Min " & htMin(v) & " Max " & htMax(v) & ". Double-click for Parameter Detail.")
    End Sub
    Private Sub txtP42_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtP42.MouseEnter
        Dim v As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, htDescription(v) & ": Min " & htMin(v) & " Max " & htMax(v) & ". Double-click for Parameter Detail.")
    End Sub
    Private Sub txtP43_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtP43.MouseEnter
        ' Substring counts from zero, so Substring(3) starts at the fourth character. For "txtP43"
        ' that character is "P", and the result is "P43".
        Dim v As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, htDescription(v) & ": Min " & htMin(v) & " Max " & htMax(v) & ". Double-click for Parameter Detail.")
    End Sub
    Private Sub txtP44_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtP44.MouseEnter
        Dim v As String = sender.Name.Substring(3)
        ' The closing ". Double-click for Parameter Detail." is fixed text. It is the same for
        ' every box and does not vary with the key.
        ToolTip1.SetToolTip(sender, htDescription(v) & ": Min " & htMin(v) & " Max " & htMax(v) & ". Double-click for Parameter Detail.")
    End Sub
    Private Sub txtP45_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtP45.MouseEnter
        Dim v As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, htDescription(v) & ": Min " & htMin(v) & " Max " & htMax(v) & ". Double-click for Parameter Detail.")
    End Sub
    Private Sub txtP46_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtP46.MouseEnter
        Dim v As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, htDescription(v) & ": Min " & htMin(v) & " Max " & htMax(v) & ". Double-click for Parameter Detail.")
    End Sub
    Private Sub txtP47_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtP47.MouseEnter
        Dim v As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, htDescription(v) & ": Min " & htMin(v) & " Max " & htMax(v) & ". Double-click for Parameter Detail.")
    End Sub
    Private Sub txtP48_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtP48.MouseEnter
        ' MouseEnter fires once each time the pointer enters txtP48, so the three lookups and the
        ' concatenation run once per entry, not continuously while the pointer stays over the box.
        Dim v As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, htDescription(v) & ": Min " & htMin(v) & " Max " & htMax(v) & ". Double-click for Parameter Detail.")
    End Sub
    Private Sub txtP49_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtP49.MouseEnter
        Dim v As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, htDescription(v) & ": Min " & htMin(v) & " Max " & htMax(v) & ". Double-click for Parameter Detail.")
    End Sub
    ''' <summary>
    ''' "txtP5" gives "P5", which must be present as a key in all three tables for the tooltip to
    ''' show its description and limits.
    ''' </summary>
    Private Sub txtP5_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtP5.MouseEnter
        Dim v As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, htDescription(v) & ": Min " & htMin(v) & " Max " & htMax(v) & ". Double-click for Parameter Detail.")
    End Sub
    Private Sub txtP50_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtP50.MouseEnter
        ' For "txtP50", Substring(3) gives "P50". The trailing zero is kept, so this key is
        ' distinct from "P5", the key txtP5 produces.
        Dim v As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, htDescription(v) & ": Min " & htMin(v) & " Max " & htMax(v) & ". Double-click for Parameter Detail.")
    End Sub
    Private Sub txtP51_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtP51.MouseEnter
        Dim v As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, htDescription(v) & ": Min " & htMin(v) & " Max " & htMax(v) & ". Double-click for Parameter Detail.")
    End Sub
    Private Sub txtP52_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtP52.MouseEnter
        ' The same key v is used for all three lookups, so description, Min and Max in one tip
        ' always refer to the same parameter entry.
        Dim v As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, htDescription(v) & ": Min " & htMin(v) & " Max " & htMax(v) & ". Double-click for Parameter Detail.")
    End Sub
    Private Sub txtP53_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtP53.MouseEnter
        Dim v As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, htDescription(v) & ": Min " & htMin(v) & " Max " & htMax(v) & ". Double-click for Parameter Detail.")
    End Sub
    Private Sub txtP54_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtP54.MouseEnter
        ' "txtP54" yields "P54". Across this file each key from P33 to P54, plus P4 and P5, is
        ' produced by exactly one handler.
        Dim v As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, htDescription(v) & ": Min " & htMin(v) & " Max " & htMax(v) & ". Double-click for Parameter Detail.")
    End Sub
End Class
