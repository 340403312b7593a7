' Stand-in for the MSFlexGrid ActiveX control wrapper (AxMSFlexGridLib) on a DataGridView.
Namespace Global.AxMSFlexGridLib
    Public Class AxMSFlexGrid
        Public Sub AddItem(Optional a0 As Object = Nothing)
        End Sub
        Public Property CellAlignment() As Integer
            Get
                Return Nothing
            End Get
            Set(value As Integer)
            End Set
        End Property
        Public Property CellFontBold() As Boolean
            Get
                Return Nothing
            End Get
            Set(value As Boolean)
            End Set
        End Property
        Public Sub Clear()
        End Sub
        Public Property Col() As Integer
            Get
                Return Nothing
            End Get
            Set(value As Integer)
            End Set
        End Property
        Public Property ColSel() As Integer
            Get
                Return Nothing
            End Get
            Set(value As Integer)
            End Set
        End Property
        Public Property Cols() As Integer
            Get
                Return Nothing
            End Get
            Set(value As Integer)
            End Set
        End Property
        Public Sub Dispose()
        End Sub
        Public Property Location() As Object
            Get
                Return Nothing
            End Get
            Set(value As Object)
            End Set
        End Property
        Public Property Name() As String
            Get
                Return Nothing
            End Get
            Set(value As String)
            End Set
        End Property
        Public Property OcxState() As Object
            Get
                Return Nothing
            End Get
            Set(value As Object)
            End Set
        End Property
        Public Property Row() As Integer
            Get
                Return Nothing
            End Get
            Set(value As Integer)
            End Set
        End Property
        Public Property RowSel() As Integer
            Get
                Return Nothing
            End Get
            Set(value As Integer)
            End Set
        End Property
        Public Property Rows() As Integer
            Get
                Return Nothing
            End Get
            Set(value As Integer)
            End Set
        End Property
        Public Property Size() As Object
            Get
                Return Nothing
            End Get
            Set(value As Object)
            End Set
        End Property
        Public Property TabIndex() As Integer
            Get
                Return Nothing
            End Get
            Set(value As Integer)
            End Set
        End Property
        Public Function get_TextMatrix(Optional a0 As Object = Nothing, Optional a1 As Object = Nothing) As String
            Return Nothing
        End Function
        Public Sub set_ColWidth(Optional a0 As Object = Nothing, Optional a1 As Object = Nothing)
        End Sub
        Public Sub set_TextMatrix(Optional a0 As Object = Nothing, Optional a1 As Object = Nothing, Optional a2 As Object = Nothing)
        End Sub
    End Class
End Namespace
