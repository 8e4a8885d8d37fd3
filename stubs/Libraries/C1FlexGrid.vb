' Stand-in for ComponentOne's C1.Win.C1FlexGrid, built on the Windows Forms DataGridView.
' Only the types and members that SMSengine_cliente uses. Unbound, row 0 and column 0 are the fixed
' header cells (Item(0, c) is a column caption, Item(r, 0) a row header); bound through DataSource it
' shows the list and moves its BindingSource's Position with the current row.
Imports System.Text.RegularExpressions

Namespace C1.Win.C1FlexGrid

    Public Enum AllowMergingEnum
        None
        FixedOnly
    End Enum

    Public Enum VisualStyle
        Custom
        Office2007Blue
    End Enum

    Public Enum TextDirectionEnum
        Normal
        Up
        Down
    End Enum

    Public Enum TextAlignEnum
        LeftTop
        LeftCenter
        LeftBottom
        CenterTop
        CenterCenter
        CenterBottom
        RightTop
        RightCenter
        RightBottom
        GeneralTop
        GeneralCenter
        GeneralBottom
    End Enum

    Public Class CellStyle
        Public Property Name As String
        Public Property Font As Font
        Public Property ForeColor As Color
        Public Property BackColor As Color
        Public Property Format As String
        Public Property TextAlign As TextAlignEnum
        Public Property TextDirection As TextDirectionEnum
        Public Property WordWrap As Boolean

        ''' <summary>
        ''' TextDirection is never applied, so text always runs horizontally here, unlike
        ''' C1FlexGrid, which turns it for Up and Down.
        ''' </summary>
        Friend Sub ApplyTo(target As DataGridViewCellStyle)
            If Font IsNot Nothing Then target.Font = Font
            If Not ForeColor.IsEmpty Then target.ForeColor = ForeColor
            If Not BackColor.IsEmpty Then target.BackColor = BackColor
            If Format IsNot Nothing Then target.Format = Format
            target.WrapMode = If(WordWrap, DataGridViewTriState.True, DataGridViewTriState.NotSet)
            Dim name As String = TextAlign.ToString().Replace("General", "Left")
            Dim horizontal As String = Regex.Match(name, "^(Left|Center|Right)").Value
            target.Alignment = CType([Enum].Parse(GetType(DataGridViewContentAlignment), name.Substring(horizontal.Length).Replace("Center", "Middle") & horizontal), DataGridViewContentAlignment)
        End Sub
    End Class

    Public Class CellStyleCollection
        ''' <summary>
        ''' Changes to this style never reach the header cells in this stub, unlike Styles.Fixed in
        ''' C1FlexGrid, which formats the fixed cells.
        ''' </summary>
        Public ReadOnly Property Fixed As New CellStyle With {.Name = "Fixed"}

        Public Function Add(name As String) As CellStyle
            ' The new style is returned but not kept in the collection here, unlike C1FlexGrid,
            ' where Styles.Add adds it so that it can be found again by name.
            Return New CellStyle With {.Name = name}
        End Function
    End Class

    ''' <summary>A grid row; index 0 below Rows.Fixed is the header.</summary>
    Public Class Row
        Private ReadOnly grid As C1FlexGrid
        Private ReadOnly index As Integer
        Private _style As CellStyle

        Friend Sub New(grid As C1FlexGrid, index As Integer)
            Me.grid = grid
            Me.index = index
        End Sub

        Private ReadOnly Property View As DataGridViewRow
            Get
                Return If(index < grid.Rows.Fixed, Nothing, grid.ViewRow(index - grid.Rows.Fixed))
            End Get
        End Property

        Public Property Height As Integer
            Get
                Return If(View Is Nothing, grid.ColumnHeadersHeight, View.Height)
            End Get
            Set(value As Integer)
                ' A height of 1 or less, -1 included, is ignored here, so the row keeps its
                ' current height. In C1FlexGrid, -1 returns the row to the default size, and fixed
                ' rows can be resized too.
                If View IsNot Nothing AndAlso value > 1 Then View.Height = value
            End Set
        End Property

        Public Property Visible As Boolean
            Get
                Return If(View Is Nothing, grid.ColumnHeadersVisible, View.Visible)
            End Get
            Set(value As Boolean)
                If View IsNot Nothing Then View.Visible = value
            End Set
        End Property

        Public Property Style As CellStyle
            Get
                Return _style
            End Get
            Set(value As CellStyle)
                _style = value
                ' The style is copied into the row's cell style when assigned, so later changes to
                ' the same CellStyle do not show, unlike C1FlexGrid, where a row keeps drawing
                ' with the style it refers to.
                If value IsNot Nothing AndAlso View IsNot Nothing Then value.ApplyTo(View.DefaultCellStyle)
            End Set
        End Property
    End Class

    ''' <summary>A grid column; index 0 below Cols.Fixed is the row header.</summary>
    Public Class Column
        Private ReadOnly grid As C1FlexGrid
        Private ReadOnly index As Integer
        Private _style As CellStyle

        Friend Sub New(grid As C1FlexGrid, index As Integer)
            Me.grid = grid
            Me.index = index
        End Sub

        Private ReadOnly Property View As DataGridViewColumn
            Get
                Return If(index < grid.Cols.Fixed, Nothing, grid.Columns(index - grid.Cols.Fixed))
            End Get
        End Property

        Public Property Caption As String
            Get
                Return If(View Is Nothing, String.Empty, View.HeaderText)
            End Get
            Set(value As String)
                If View IsNot Nothing Then View.HeaderText = value
            End Set
        End Property

        Public Property Width As Integer
            Get
                Return If(View Is Nothing, grid.RowHeadersWidth, View.Width)
            End Get
            Set(value As Integer)
                ' As with rows, a width of 1 or less, -1 included, is ignored rather than
                ' restoring the default width.
                If View IsNot Nothing AndAlso value > 1 Then View.Width = value
            End Set
        End Property

        Public Property Visible As Boolean
            Get
                Return If(View Is Nothing, grid.RowHeadersVisible, View.Visible)
            End Get
            Set(value As Boolean)
                If View IsNot Nothing Then View.Visible = value
            End Set
        End Property

        Public Property Style As CellStyle
            Get
                Return _style
            End Get
            Set(value As CellStyle)
                _style = value
                If value IsNot Nothing AndAlso View IsNot Nothing Then value.ApplyTo(View.DefaultCellStyle)
            End Set
        End Property
    End Class

    Public Class RowCollection
        Private ReadOnly grid As C1FlexGrid
        Private _fixed As Integer = 1

        Friend Sub New(grid As C1FlexGrid)
            Me.grid = grid
        End Sub

        Default Public ReadOnly Property Item(index As Integer) As Row
            Get
                Return New Row(grid, index)
            End Get
        End Property

        Public Property Count As Integer
            Get
                Return grid.RowCount + _fixed
            End Get
            Set(value As Integer)
                If grid.DataSource Is Nothing Then grid.RowCount = Math.Max(0, value - _fixed)
            End Set
        End Property

        Public Property Fixed As Integer
            Get
                Return _fixed
            End Get
            Set(value As Integer)
                ' Only the index offset changes in this stub: the DataGridView's column headers
                ' stay shown whatever the value, while in C1FlexGrid Rows.Fixed = 0 leaves no
                ' header row.
                _fixed = value
            End Set
        End Property

        Public Property DefaultSize As Integer
            Get
                Return grid.RowTemplate.Height
            End Get
            Set(value As Integer)
                If value > 1 Then grid.RowTemplate.Height = value
            End Set
        End Property
    End Class

    Public Class ColumnCollection
        Private ReadOnly grid As C1FlexGrid
        Private _fixed As Integer = 1
        Private _defaultSize As Integer = 75

        Friend Sub New(grid As C1FlexGrid)
            Me.grid = grid
        End Sub

        Default Public ReadOnly Property Item(index As Integer) As Column
            Get
                Return New Column(grid, index)
            End Get
        End Property

        Public Property Count As Integer
            Get
                Return grid.ColumnCount + _fixed
            End Get
            Set(value As Integer)
                If grid.DataSource IsNot Nothing Then Return
                Dim wanted As Integer = Math.Max(0, value - _fixed)
                ' Mono keeps painting from the column scrolled to, even once it is removed: scroll back first.
                If grid.ColumnCount > wanted AndAlso grid.RowCount > 0 Then grid.CurrentCell = DirectCast(grid, DataGridView)(0, 0)
                Do While grid.ColumnCount > wanted
                    grid.Columns.RemoveAt(grid.ColumnCount - 1)
                Loop
                Do While grid.ColumnCount < wanted
                    grid.Columns.Add(New DataGridViewTextBoxColumn With {.Width = _defaultSize, .SortMode = DataGridViewColumnSortMode.NotSortable})
                Loop
            End Set
        End Property

        Public Property Fixed As Integer
            Get
                Return _fixed
            End Get
            Set(value As Integer)
                _fixed = value
                grid.RowHeadersVisible = value > 0
            End Set
        End Property

        Public Property DefaultSize As Integer
            Get
                Return _defaultSize
            End Get
            Set(value As Integer)
                If value > 1 Then _defaultSize = value
            End Set
        End Property
    End Class

    Public Class C1FlexGrid
        Inherits DataGridView
        Private ReadOnly _rows As RowCollection
        Private ReadOnly _cols As ColumnCollection
        Private _columnInfo As String

        Public Sub New()
            AllowUserToAddRows = False
            AllowUserToDeleteRows = False
            _rows = New RowCollection(Me)
            _cols = New ColumnCollection(Me)
            _cols.Count = 10
            _rows.Count = 50
            AddHandler CurrentCellChanged, AddressOf MoveBindingPosition
        End Sub

        Friend ReadOnly Property ViewRow(index As Integer) As DataGridViewRow
            Get
                Return MyBase.Rows(index)
            End Get
        End Property

        Public Shadows ReadOnly Property Rows As RowCollection
            Get
                Return _rows
            End Get
        End Property

        Public ReadOnly Property Cols As ColumnCollection
            Get
                Return _cols
            End Get
        End Property

        Public ReadOnly Property Styles As New CellStyleCollection()
        Public Property AllowEditing As Boolean
            Get
                Return Not [ReadOnly]
            End Get
            Set(value As Boolean)
                [ReadOnly] = Not value
            End Set
        End Property
        Public Property AllowFiltering As Boolean
        Public Property AllowMerging As AllowMergingEnum
        Public Property AutoResize As Boolean
        Public Shadows Property BorderStyle As Util.BaseControls.BorderStyleEnum
        ''' <summary>
        ''' These settings are only stored here and change nothing on screen; in C1FlexGrid, for
        ''' example, ExtendLastCol stretches the last column to the grid's width.
        ''' </summary>
        Public Property ExtendLastCol As Boolean
        Public Property StyleInfo As String
        Public Property VisualStyle As VisualStyle

        ''' <summary>"count,fixed,..,Columns:N{Width:w;Caption:"text";}" followed by tab-separated columns.</summary>
        Public Property ColumnInfo As String
            Get
                Return _columnInfo
            End Get
            Set(value As String)
                _columnInfo = value
                If value Is Nothing Then Return
                Dim fields() As String = value.Split(","c)
                Cols.Fixed = CInt(fields(1))
                Cols.Count = CInt(fields(0))
                ' Only Width and Caption are taken from each column entry; other column properties
                ' that C1FlexGrid reads from this string, such as Name or TextAlign, are ignored
                ' here.
                For Each m As Match In Regex.Matches(value, "(\d+)\{([^\t]*)\}")
                    Dim col As Column = Cols(CInt(m.Groups(1).Value))
                    Dim width As Match = Regex.Match(m.Groups(2).Value, "Width:(\d+)")
                    If width.Success Then col.Width = CInt(width.Groups(1).Value)
                    Dim caption As Match = Regex.Match(m.Groups(2).Value, "Caption:""([^""]*)""")
                    If caption.Success Then col.Caption = caption.Groups(1).Value
                Next
            End Set
        End Property

        Default Public Property Item(row As Integer, col As Integer) As Object
            Get
                If row < Rows.Fixed Then Return If(col < Cols.Fixed, Nothing, Columns(col - Cols.Fixed).HeaderText)
                If col < Cols.Fixed Then Return MyBase.Rows(row - Rows.Fixed).HeaderCell.Value
                Return MyBase.Rows(row - Rows.Fixed).Cells(col - Cols.Fixed).Value
            End Get
            Set(value As Object)
                If row < Rows.Fixed Then
                    If col >= Cols.Fixed Then Columns(col - Cols.Fixed).HeaderText = If(value Is Nothing, String.Empty, value.ToString())
                ElseIf col < Cols.Fixed Then
                    MyBase.Rows(row - Rows.Fixed).HeaderCell.Value = If(value Is Nothing, Nothing, value.ToString())
                Else
                    MyBase.Rows(row - Rows.Fixed).Cells(col - Cols.Fixed).Value = value
                End If
            End Set
        End Property

        ''' <summary>Bound, the grid shows the list's own columns.</summary>
        Public Shadows Property DataSource As Object
            Get
                Return MyBase.DataSource
            End Get
            Set(value As Object)
                RowCount = 0
                Columns.Clear()
                MyBase.DataSource = value
            End Set
        End Property

        ''' <summary>No cell has a style of its own here.</summary>
        Public Function GetCellStyle(row As Integer, col As Integer) As CellStyle
            Return Nothing
        End Function

        ''' <summary>Empties every cell, the fixed header cells included.</summary>
        Public Sub Clear()
            For Each column As DataGridViewColumn In Columns
                column.HeaderText = String.Empty
            Next
            For Each r As DataGridViewRow In MyBase.Rows
                r.HeaderCell.Value = Nothing
                For Each c As DataGridViewCell In r.Cells
                    c.Value = Nothing
                Next
            Next
        End Sub

        Public Sub AutoSizeCol(col As Integer)
            If col >= Cols.Fixed AndAlso col < Cols.Count Then AutoResizeColumn(col - Cols.Fixed, DataGridViewAutoSizeColumnMode.AllCells)
        End Sub

        Private Sub MoveBindingPosition(sender As Object, e As EventArgs)
            Dim source As BindingSource = TryCast(DataSource, BindingSource)
            If source IsNot Nothing AndAlso CurrentCell IsNot Nothing AndAlso CurrentCell.RowIndex < source.Count Then
                source.Position = CurrentCell.RowIndex
            End If
        End Sub
    End Class

End Namespace

Namespace C1.Win.C1FlexGrid.Util.BaseControls
    Public Enum BorderStyleEnum
        None
        FixedSingle
    End Enum
End Namespace
