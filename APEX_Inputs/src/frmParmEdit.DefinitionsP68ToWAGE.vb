Option Strict Off
Option Explicit On 

Partial Public Class frmParmEdit
    Inherits System.Windows.Forms.Form

    Private Sub txtP68_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtP68.DoubleClick
        ' Late binding is allowed under Option Strict Off, so any sender exposing Name works. The
        ' first three characters are dropped, e.g. "txtP68" gives "P68". Each field must be named
        ' with a three-character prefix followed by its exact key in htDef.
        Dim name As String = sender.Name.Substring(3)
        ' A Hashtable returns Nothing for a missing key, so an unknown code shows only "P68:"
        ' rather than throwing.
        txtDef.Text = name & ":" & htDef.Item(name)

    End Sub

    ''' <summary>
    ''' Each double-click overwrites all of txtDef, so only the last parameter clicked is shown.
    ''' "txtP69" gives "P69:" followed by its htDef entry.
    ''' </summary>
    Private Sub txtP69_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtP69.DoubleClick
        Dim name As String = sender.Name.Substring(3)
        txtDef.Text = name & ":" & htDef.Item(name)

    End Sub

    ''' <summary>
    ''' "txtP7" gives the key "P7", which the Hashtable matches exactly, so it never picks up the
    ''' entries for "P70" to "P79".
    ''' </summary>
    Private Sub txtP7_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtP7.DoubleClick
        Dim name As String = sender.Name.Substring(3)
        ' htDef.Item(name) is the same lookup as htDef(name), since Item is the Hashtable's
        ' default property.
        txtDef.Text = name & ":" & htDef.Item(name)

    End Sub

    Private Sub txtP70_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtP70.DoubleClick
        Dim name As String = sender.Name.Substring(3)
        ' The stored value is turned into text by & at run time. A value of 0.5 under P70 shows as
        ' "P70:0.5", using the decimal separator of the current culture.
        txtDef.Text = name & ":" & htDef.Item(name)

    End Sub

    Private Sub txtP71_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtP71.DoubleClick
        Dim name As String = sender.Name.Substring(3)
        ' There is no space after the colon, so the box reads "P71:" run straight into the value.
        txtDef.Text = name & ":" & htDef.Item(name)

    End Sub

    Private Sub txtP72_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtP72.DoubleClick
        Dim name As String = sender.Name.Substring(3)
        txtDef.Text = name & ":" & htDef.Item(name)

    End Sub

    Private Sub txtP73_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtP73.DoubleClick
        Dim name As String = sender.Name.Substring(3)
        txtDef.Text = name & ":" & htDef.Item(name)

    End Sub

    Private Sub txtP74_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtP74.DoubleClick
        Dim name As String = sender.Name.Substring(3)
        txtDef.Text = name & ":" & htDef.Item(name)

    End Sub

    Private Sub txtP75_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtP75.DoubleClick
        Dim name As String = sender.Name.Substring(3)
        txtDef.Text = name & ":" & htDef.Item(name)

    End Sub

    Private Sub txtP76_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtP76.DoubleClick
        Dim name As String = sender.Name.Substring(3)
        txtDef.Text = name & ":" & htDef.Item(name)

    End Sub

    Private Sub txtP77_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtP77.DoubleClick
        Dim name As String = sender.Name.Substring(3)
        txtDef.Text = name & ":" & htDef.Item(name)

    End Sub

    ''' <summary>
    ''' Reads only htDef, so a parameter that has ranges but no default entry still shows just
    ''' "P78:".
    ''' </summary>
    Private Sub txtP78_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtP78.DoubleClick
        Dim name As String = sender.Name.Substring(3)
        txtDef.Text = name & ":" & htDef.Item(name)

    End Sub

    ''' <summary>
    ''' An entry whose value is Nothing looks the same as a missing key: the text stops at the
    ''' colon.
    ''' </summary>
    Private Sub txtP79_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtP79.DoubleClick
        Dim name As String = sender.Name.Substring(3)
        txtDef.Text = name & ":" & htDef.Item(name)

    End Sub

    ''' <summary>
    ''' Single-digit names work the same way: "txtP8" gives "P8".
    ''' </summary>
    Private Sub txtP8_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtP8.DoubleClick
        Dim name As String = sender.Name.Substring(3)
        txtDef.Text = name & ":" & htDef.Item(name)

    End Sub

    ''' <summary>
    ''' "txtP9" gives "P9". This handler runs only for txtP9, since its Handles clause names that
    ''' one control.
    ''' </summary>
    Private Sub txtP9_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtP9.DoubleClick
        Dim name As String = sender.Name.Substring(3)
        txtDef.Text = name & ":" & htDef.Item(name)

    End Sub

    ''' <summary>
    ''' Non-numbered parameters follow the same rule: "txtWAGE" looks up the key "WAGE".
    ''' </summary>
    Private Sub txtWAGE_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtWAGE.DoubleClick
        ' Only three characters are removed, so the four-letter suffix stays whole and the box
        ' reads "WAGE:" plus its default.
        Dim name As String = sender.Name.Substring(3)
        txtDef.Text = name & ":" & htDef.Item(name)

    End Sub


End Class
