' Stand-in for the MSFlexGrid ActiveX control wrapper (AxMSFlexGridLib.AxMSFlexGrid) on a DataGridView: a
' read-only grid of text cells addressed by row and column, row 0 being the header row the code writes.
' The control's designer state (OcxState) is not in the tree and is ignored; the code writes three columns
' into FlexGridLU and FlexGridSlope without setting Cols, so a new grid has 2 rows and 3 columns.
Namespace Global.AxMSFlexGridLib

    ' The accessor forms get_TextMatrix / set_TextMatrix, which the code calls besides the property
    ' TextMatrix(row, col); a VB class cannot declare both, so they sit in this base class.
    Public Class AxMSFlexGridAccessors
        Inherits UserControl

        Protected ReadOnly grid As New DataGridView

        Public Function get_TextMatrix(ByVal row As Integer, ByVal col As Integer) As String
            Dim v As Object = grid.Rows(row).Cells(col).Value
            Return If(v Is Nothing, "", CStr(v))
        End Function

        Public Sub set_TextMatrix(ByVal row As Integer, ByVal col As Integer, ByVal value As String)
            grid.Rows(row).Cells(col).Value = value
        End Sub
    End Class

    Public Class AxMSFlexGrid
        Inherits AxMSFlexGridAccessors
        Implements System.ComponentModel.ISupportInitialize

        Private m_row, m_col, m_rowSel, m_colSel As Integer

        Public Event DblClick As EventHandler

        Public Sub New()
            grid.Dock = DockStyle.Fill
            grid.ReadOnly = True
            grid.AllowUserToAddRows = False
            grid.AllowUserToDeleteRows = False
            grid.AllowUserToResizeRows = False
            grid.ColumnHeadersVisible = False
            grid.RowHeadersVisible = False
            grid.SelectionMode = DataGridViewSelectionMode.CellSelect
            grid.ColumnCount = 3
            grid.RowCount = 2
            For Each c As DataGridViewColumn In grid.Columns
                c.SortMode = DataGridViewColumnSortMode.NotSortable
            Next
            AddHandler grid.CellMouseDown, Sub(s, e)
                                               If e.RowIndex >= 0 AndAlso e.ColumnIndex >= 0 Then
                                                   Row = e.RowIndex
                                                   Col = e.ColumnIndex
                                               End If
                                           End Sub
            AddHandler grid.CellDoubleClick, Sub(s, e) RaiseEvent DblClick(Me, EventArgs.Empty)
            Controls.Add(grid)
        End Sub

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub

        Public Property OcxState As AxHost.State

        Public Property TextMatrix(ByVal row As Integer, ByVal col As Integer) As String
            Get
                Return get_TextMatrix(row, col)
            End Get
            Set(ByVal value As String)
                set_TextMatrix(row, col, value)
            End Set
        End Property

        Public Property Rows As Integer
            Get
                Return grid.RowCount
            End Get
            Set(ByVal value As Integer)
                grid.RowCount = value
            End Set
        End Property

        Public Property Cols As Integer
            Get
                Return grid.ColumnCount
            End Get
            Set(ByVal value As Integer)
                grid.ColumnCount = value
                For Each c As DataGridViewColumn In grid.Columns
                    c.SortMode = DataGridViewColumnSortMode.NotSortable
                Next
            End Set
        End Property

        ' Setting Row or Col makes it the current cell and collapses the selection to it; RowSel and
        ' ColSel then extend the selection, which CellFontBold and CellAlignment format.
        Public Property Row As Integer
            Get
                Return m_row
            End Get
            Set(ByVal value As Integer)
                m_row = value
                m_rowSel = value
            End Set
        End Property

        Public Property Col As Integer
            Get
                Return m_col
            End Get
            Set(ByVal value As Integer)
                m_col = value
                m_colSel = value
            End Set
        End Property

        Public Property RowSel As Integer
            Get
                Return m_rowSel
            End Get
            Set(ByVal value As Integer)
                m_rowSel = value
            End Set
        End Property

        Public Property ColSel As Integer
            Get
                Return m_colSel
            End Get
            Set(ByVal value As Integer)
                m_colSel = value
            End Set
        End Property

        Public WriteOnly Property CellFontBold As Boolean
            Set(ByVal value As Boolean)
                For Each cell As DataGridViewCell In SelectedRange()
                    cell.Style.Font = New Font(grid.Font, If(value, FontStyle.Bold, FontStyle.Regular))
                Next
            End Set
        End Property

        ' 0-8: left/centre/right by top/centre/bottom, as the flexAlign constants; 9 (general) is left-centre.
        Public WriteOnly Property CellAlignment As Integer
            Set(ByVal value As Integer)
                Dim a() As DataGridViewContentAlignment = {DataGridViewContentAlignment.TopLeft, DataGridViewContentAlignment.MiddleLeft, DataGridViewContentAlignment.BottomLeft,
                    DataGridViewContentAlignment.TopCenter, DataGridViewContentAlignment.MiddleCenter, DataGridViewContentAlignment.BottomCenter,
                    DataGridViewContentAlignment.TopRight, DataGridViewContentAlignment.MiddleRight, DataGridViewContentAlignment.BottomRight,
                    DataGridViewContentAlignment.MiddleLeft}
                For Each cell As DataGridViewCell In SelectedRange()
                    cell.Style.Alignment = a(value)
                Next
            End Set
        End Property

        ' Width in twips, 15 to the pixel.
        Public Sub set_ColWidth(ByVal index As Integer, ByVal value As Integer)
            grid.Columns(index).Width = Math.Max(2, value \ 15)
        End Sub

        ' Empties every cell; the rows and columns stay.
        Public Sub Clear()
            For Each r As DataGridViewRow In grid.Rows
                For Each cell As DataGridViewCell In r.Cells
                    cell.Value = Nothing
                    cell.Style = New DataGridViewCellStyle
                Next
            Next
        End Sub

        ' Adds a row at the end; the text holds the cells separated by tabs.
        Public Sub AddItem(ByVal item As String)
            grid.RowCount += 1
            Dim parts() As String = item.Split(ControlChars.Tab)
            For c As Integer = 0 To Math.Min(parts.Length, grid.ColumnCount) - 1
                set_TextMatrix(grid.RowCount - 1, c, parts(c))
            Next
        End Sub

        Private Iterator Function SelectedRange() As IEnumerable(Of DataGridViewCell)
            For r As Integer = Math.Min(m_row, m_rowSel) To Math.Max(m_row, m_rowSel)
                For c As Integer = Math.Min(m_col, m_colSel) To Math.Max(m_col, m_colSel)
                    Yield grid.Rows(r).Cells(c)
                Next
            Next
        End Function
    End Class
End Namespace
