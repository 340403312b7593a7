''' <summary>
''' A picker dialog that writes an item and an operation back into shared fields of frmOpscEditForm.
''' init must run before the form loads, because Load fills lstItems from the list it stores.
''' Picking an item has frmOpscEditForm rebuild strTillArray, which then fills lstOp. OK returns the
''' choice and sets bolOpAdded to True, while Cancel sets it to False.
''' </summary>
Public Class frmPickMgtOp

    Dim strArray As ArrayList
    Dim strParam As String

    Public Sub init(ByVal strList As ArrayList, ByVal strCurrParam As String, ByVal strLabel As String)

        strArray = strList
        strParam = strCurrParam
        lblLabel.Text = strLabel

    End Sub

    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click

        frmOpscEditForm.bolOpAdded = False
        Me.Close()

    End Sub

    Private Sub cmdOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOK.Click

        If lstOp.SelectedItem Is Nothing Then Exit Sub
        frmOpscEditForm.strCurrOp = lstItems.SelectedItem
        ' The number is the text before the first colon; for "12: Cut", InStr gives 3, Left takes
        ' "12" and Val yields 12.
        frmOpscEditForm.intNewOp = Val(Strings.Left(lstOp.SelectedItem, InStr(lstOp.SelectedItem, ":") - 1))
        frmOpscEditForm.bolOpAdded = True
        Me.Close()


    End Sub

    Private Sub frmPickList_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim intCount As Integer

        For intCount = 0 To strArray.Count - 1

            lstItems.Items.Add(strArray.Item(intCount))


        Next intCount

    End Sub

    Private Sub lstItems_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstItems.SelectedValueChanged

        Dim intCount As Integer

        Call frmOpscEditForm.PopTillArray(lstItems.SelectedItem)

        ' Clearing first keeps lstOp to the operations of the current item only.
        lstOp.Items.Clear()
        For intCount = 0 To frmOpscEditForm.strTillArray.Count - 1

            lstOp.Items.Add(frmOpscEditForm.strTillArray.Item(intCount))

        Next intCount

        If lstItems.SelectedItems.Count >= 1 Then
            cmdOK.Enabled = True
        End If

    End Sub


End Class
