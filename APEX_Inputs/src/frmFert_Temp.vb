''' <summary>
''' Windows form that fills the tblFERTCOM table of DsApexDb when it loads, and writes edited rows
''' back to the database when the navigator's save button is clicked.
''' </summary>
Public Class frmFert_Temp

    Private Sub TblFERTCOMBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TblFERTCOMBindingNavigatorSaveItem.Click
        ' Validate, then EndEdit, so an edit still open in a control reaches the table before
        ' Update sends the changes.
        Me.Validate()
        Me.TblFERTCOMBindingSource.EndEdit()
        Me.TblFERTCOMTableAdapter.Update(Me.DsApexDb.tblFERTCOM)

    End Sub

    Private Sub frmFert_Temp_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.TblFERTCOMTableAdapter.Fill(Me.DsApexDb.tblFERTCOM)

    End Sub

    Private Sub FPTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FPTextBox.TextChanged

    End Sub

    Private Sub FPLabel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
End Class
