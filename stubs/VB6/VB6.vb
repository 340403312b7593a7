' Stand-in for the VB6 compatibility library (Microsoft.VisualBasic.Compatibility.VB6), which is not on this machine:
' only the members the add-in calls.
Namespace Global.Microsoft.VisualBasic.Compatibility.VB6

    Public Enum FormShowConstants
        Modal = 1
    End Enum

    Public Module Support
        Public Sub ShowForm(ByVal Form As Form, Optional ByVal Modal As Integer = 0, Optional ByVal OwnerForm As Object = Nothing)
            If Modal = FormShowConstants.Modal Then
                Form.ShowDialog(TryCast(OwnerForm, IWin32Window))
            Else
                Form.Show(TryCast(OwnerForm, IWin32Window))
            End If
        End Sub

        Public Function GetItemString(ByVal LB As Object, ByVal Index As Integer) As String
            Dim item As Object = LB.Items(Index)
            Return If(item Is Nothing, "", item.ToString())
        End Function
    End Module

    ' A control array of radio buttons: the index of each button is set by the designer code.
    Public Class RadioButtonArray
        Inherits System.ComponentModel.Component
        Implements System.ComponentModel.ISupportInitialize

        Private ReadOnly indexes As New Dictionary(Of RadioButton, Short)
        Public Event CheckedChanged As EventHandler

        Public Sub New(ByVal Container As System.ComponentModel.IContainer)
            Container.Add(Me)
        End Sub

        ' The designer brackets its SetIndex calls with these.
        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub

        Public Sub SetIndex(ByVal o As RadioButton, ByVal Index As Short)
            If Not indexes.ContainsKey(o) Then AddHandler o.CheckedChanged, AddressOf OnCheckedChanged
            indexes(o) = Index
        End Sub

        Public Function GetIndex(ByVal o As RadioButton) As Short
            Return indexes(o)
        End Function

        Default Public ReadOnly Property Item(ByVal Index As Short) As RadioButton
            Get
                Return indexes.First(Function(p) p.Value = Index).Key
            End Get
        End Property

        Private Sub OnCheckedChanged(ByVal sender As Object, ByVal e As EventArgs)
            RaiseEvent CheckedChanged(sender, e)
        End Sub
    End Class
End Namespace
