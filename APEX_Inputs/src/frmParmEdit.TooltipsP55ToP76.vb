Imports System.Data.OleDb
Imports Microsoft.VisualBasic
Imports System.Collections



Partial Public Class frmParmEdit
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Every handler below has this same body and differs only in the control it handles. A new
    ''' field needs its own handler, or its control added to a Handles clause here.
    ''' </summary>
    Private Sub txtP55_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtP55.MouseEnter
        ' sender is typed as Object, so .Name is resolved by late binding and needs Option Strict
        ' Off. Substring(3) assumes a three-character prefix, so "txtP55" gives "P55". A control
        ' name shorter than three characters throws, and renaming a control changes the key it
        ' looks up.
        Dim ParmName As String = sender.Name.Substring(3)
        ' The text is rebuilt on every entry, so values placed in the tables after the form loads
        ' still appear. This method only sets the tip; the double-click it mentions is not handled
        ' here.
        ToolTip1.SetToolTip(sender, htDescription(ParmName) & ": Min " & htMin(ParmName) & " Max " & htMax(ParmName) & ". Double-click for Parameter Detail.")
    End Sub

    ''' <summary>
    ''' The Handles clause ties this method to txtP56 alone. txtP56 must stay a WithEvents control
    ''' on the form, because a Handles clause that names a missing control does not compile.
    ''' </summary>
    Private Sub txtP56_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtP56.MouseEnter
        ' Dropping the first three characters of "txtP56" leaves "P56", the one key used in all
        ' three table lookups on the next line.
        Dim ParmName As String = sender.Name.Substring(3)
        ' With a description "Sample", a min of 0 and a max of 10, this sets "Sample: Min 0 Max
        ' 10. Double-click for Parameter Detail." on txtP56. Each & turns its operand into a
        ' string, and a Nothing operand becomes an empty string.
        ToolTip1.SetToolTip(sender, htDescription(ParmName) & ": Min " & htMin(ParmName) & " Max " & htMax(ParmName) & ". Double-click for Parameter Detail.")
    End Sub

    Private Sub txtP57_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtP57.MouseEnter
        Dim ParmName As String = sender.Name.Substring(3)
        ' ToolTip1 holds one text per control, so this call replaces the earlier tip for txtP57
        ' rather than adding a second one.
        ToolTip1.SetToolTip(sender, htDescription(ParmName) & ": Min " & htMin(ParmName) & " Max " & htMax(ParmName) & ". Double-click for Parameter Detail.")
    End Sub

    Private Sub txtP58_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtP58.MouseEnter
        Dim ParmName As String = sender.Name.Substring(3)
        ' sender goes straight to SetToolTip, which takes a Control. With Option Strict Off the
        ' Object is converted at run time, which works here because the only sender is txtP58.
        ToolTip1.SetToolTip(sender, htDescription(ParmName) & ": Min " & htMin(ParmName) & " Max " & htMax(ParmName) & ". Double-click for Parameter Detail.")
    End Sub

    Private Sub txtP59_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtP59.MouseEnter
        ' The key comes from sender, not from a hard-coded name. That lets this line be copied
        ' unchanged into a new handler; only the method name and its Handles clause need to
        ' change.
        Dim ParmName As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, htDescription(ParmName) & ": Min " & htMin(ParmName) & " Max " & htMax(ParmName) & ". Double-click for Parameter Detail.")
    End Sub

    ''' <summary>
    ''' Single-digit names are not zero-padded. "txtP6" gives the key "P6", so the tables must hold
    ''' "P6", not "P06".
    ''' </summary>
    Private Sub txtP6_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtP6.MouseEnter
        Dim ParmName As String = sender.Name.Substring(3)
        ' If the tables hold numbers, & formats them under the current culture. A fractional min
        ' or max may then show a comma as its decimal separator on some systems.
        ToolTip1.SetToolTip(sender, htDescription(ParmName) & ": Min " & htMin(ParmName) & " Max " & htMax(ParmName) & ". Double-click for Parameter Detail.")
    End Sub

    Private Sub txtP60_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtP60.MouseEnter
        Dim ParmName As String = sender.Name.Substring(3)
        ' "P60" and "P6" are different keys, so each needs its own entries in htDescription, htMin
        ' and htMax.
        ToolTip1.SetToolTip(sender, htDescription(ParmName) & ": Min " & htMin(ParmName) & " Max " & htMax(ParmName) & ". Double-click for Parameter Detail.")
    End Sub

    Private Sub txtP61_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtP61.MouseEnter
        Dim ParmName As String = sender.Name.Substring(3)
        ' Nothing is cached. Each time the pointer enters txtP61, this line does three fresh table
        ' reads and builds a new string.
        ToolTip1.SetToolTip(sender, htDescription(ParmName) & ": Min " & htMin(ParmName) & " Max " & htMax(ParmName) & ". Double-click for Parameter Detail.")
    End Sub

    Private Sub txtP62_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtP62.MouseEnter
        Dim ParmName As String = sender.Name.Substring(3)
        ' ParmName is used as it stands, with no trimming or change of case. The table keys must
        ' match the control name after its first three characters exactly, here "P62".
        ToolTip1.SetToolTip(sender, htDescription(ParmName) & ": Min " & htMin(ParmName) & " Max " & htMax(ParmName) & ". Double-click for Parameter Detail.")
    End Sub

    Private Sub txtP63_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtP63.MouseEnter
        Dim ParmName As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, htDescription(ParmName) & ": Min " & htMin(ParmName) & " Max " & htMax(ParmName) & ". Double-click for Parameter Detail.")
    End Sub

    Private Sub txtP64_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtP64.MouseEnter
        Dim ParmName As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, htDescription(ParmName) & ": Min " & htMin(ParmName) & " Max " & htMax(ParmName) & ". Double-click for Parameter Detail.")
    End Sub

    Private Sub txtP65_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtP65.MouseEnter
        Dim ParmName As String = sender.Name.Substring(3)
        ' MouseEnter fires once each time the pointer crosses into the text box, not while it
        ' moves inside it. So the text is rebuilt once per entry.
        ToolTip1.SetToolTip(sender, htDescription(ParmName) & ": Min " & htMin(ParmName) & " Max " & htMax(ParmName) & ". Double-click for Parameter Detail.")
    End Sub

    Private Sub txtP66_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtP66.MouseEnter
        Dim ParmName As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, htDescription(ParmName) & ": Min " & htMin(ParmName) & " Max " & htMax(ParmName) & ". Double-click for Parameter Detail.")
    End Sub

    Private Sub txtP67_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtP67.MouseEnter
        Dim ParmName As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, htDescription(ParmName) & ": Min " & htMin(ParmName) & " Max " & htMax(ParmName) & ". Double-click for Parameter Detail.")
    End Sub

    Private Sub txtP68_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtP68.MouseEnter
        Dim ParmName As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, htDescription(ParmName) & ": Min " & htMin(ParmName) & " Max " & htMax(ParmName) & ". Double-click for Parameter Detail.")
    End Sub

    Private Sub txtP69_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtP69.MouseEnter
        Dim ParmName As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, htDescription(ParmName) & ": Min " & htMin(ParmName) & " Max " & htMax(ParmName) & ". Double-click for Parameter Detail.")
    End Sub

    ''' <summary>
    ''' Like txtP6, this looks up "P7". Keys are plain strings, so their order has no bearing on the
    ''' lookup.
    ''' </summary>
    Private Sub txtP7_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtP7.MouseEnter
        Dim ParmName As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, htDescription(ParmName) & ": Min " & htMin(ParmName) & " Max " & htMax(ParmName) & ". Double-click for Parameter Detail.")
    End Sub

    Private Sub txtP70_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtP70.MouseEnter
        ' The key is right only if the prefix is exactly three characters. A control renamed to
        ' "txbxP70" would look up "xP70" instead of "P70".
        Dim ParmName As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, htDescription(ParmName) & ": Min " & htMin(ParmName) & " Max " & htMax(ParmName) & ". Double-click for Parameter Detail.")
    End Sub

    Private Sub txtP71_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtP71.MouseEnter
        Dim ParmName As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, htDescription(ParmName) & ": Min " & htMin(ParmName) & " Max " & htMax(ParmName) & ". Double-click for Parameter Detail.")
    End Sub

    Private Sub txtP72_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtP72.MouseEnter
        Dim ParmName As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, htDescription(ParmName) & ": Min " & htMin(ParmName) & " Max " & htMax(ParmName) & ". Double-click for Parameter Detail.")
    End Sub

    Private Sub txtP73_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtP73.MouseEnter
        ' e is never read. MouseEnter passes a plain EventArgs with no data, and the parameter is
        ' there only to match the event's signature.
        Dim ParmName As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, htDescription(ParmName) & ": Min " & htMin(ParmName) & " Max " & htMax(ParmName) & ". Double-click for Parameter Detail.")
    End Sub

    Private Sub txtP74_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtP74.MouseEnter
        Dim ParmName As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, htDescription(ParmName) & ": Min " & htMin(ParmName) & " Max " & htMax(ParmName) & ". Double-click for Parameter Detail.")
    End Sub

    Private Sub txtP75_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtP75.MouseEnter
        Dim ParmName As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, htDescription(ParmName) & ": Min " & htMin(ParmName) & " Max " & htMax(ParmName) & ". Double-click for Parameter Detail.")
    End Sub

    ''' <summary>
    ''' The handlers here cover txtP55 to txtP76 plus txtP6 and txtP7. Any other text box gets no
    ''' tip from them.
    ''' </summary>
    Private Sub txtP76_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtP76.MouseEnter
        Dim ParmName As String = sender.Name.Substring(3)
        ' No exception from a lookup or from SetToolTip is caught, so any error here escapes the
        ' MouseEnter handler.
        ToolTip1.SetToolTip(sender, htDescription(ParmName) & ": Min " & htMin(ParmName) & " Max " & htMax(ParmName) & ". Double-click for Parameter Detail.")
    End Sub

End Class
