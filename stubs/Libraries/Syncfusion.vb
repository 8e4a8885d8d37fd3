' Stand-ins for Syncfusion's Syncfusion.WinForms.DataGrid (SfDataGrid and its columns),
' Syncfusion.WinForms.Controls (SfButton) and Syncfusion.Windows.Forms(.Tools) (TabControlAdv,
' TabPageAdv, MultiColumnComboBox, MetroColorTable), built on plain Windows Forms.
' Only the types and members that SMSengine_cliente uses.
Imports System.Collections.ObjectModel
Imports System.ComponentModel
Imports Syncfusion.WinForms.DataGrid.Enums

Namespace Syncfusion.WinForms.DataGrid.Enums
    ''' <summary>
    ''' The controls here derive from their Windows Forms counterparts and keep most added settings
    ''' as plain properties that change nothing on screen; each GridColumn wraps a
    ''' DataGridViewColumn, which GridColumnCollection inserts into the grid's own Columns at the
    ''' same index.
    ''' </summary>
    Public Enum AutoSizeColumnsMode
        None
        AllCells
        Cells
        Fill
        LastColumnFill
    End Enum
End Namespace

Namespace Syncfusion.WinForms.DataGrid

    Public Class HeaderStyleInfo
        Public Property FilterIconColor As Color
    End Class

    Public Class DataGridStyleInfo
        Public ReadOnly Property HeaderStyle As New HeaderStyleInfo()
    End Class

    ''' <summary>A column that shows the field named by MappingName.</summary>
    Public MustInherit Class GridColumn
        Friend ReadOnly View As DataGridViewColumn

        Protected Sub New(view As DataGridViewColumn)
            Me.View = view
            view.SortMode = DataGridViewColumnSortMode.Automatic
        End Sub

        Public Property MappingName As String
            Get
                Return View.DataPropertyName
            End Get
            Set(value As String)
                View.DataPropertyName = value
                View.Name = value
            End Set
        End Property

        Public Property HeaderText As String
            Get
                Return View.HeaderText
            End Get
            Set(value As String)
                View.HeaderText = value
            End Set
        End Property

        Public Property Visible As Boolean
            Get
                Return View.Visible
            End Get
            Set(value As Boolean)
                View.Visible = value
            End Set
        End Property

        Public Property Width As Double
            Get
                Return View.Width
            End Get
            Set(value As Double)
                View.Width = CInt(value)
            End Set
        End Property

        Public Property AllowEditing As Boolean
            Get
                Return Not View.ReadOnly
            End Get
            Set(value As Boolean)
                View.ReadOnly = Not value
            End Set
        End Property

        Public Property AutoSizeColumnsMode As AutoSizeColumnsMode
        Public Property AllowFiltering As Boolean
        Public Property AllowResizing As Boolean
        Public Property ShowHeaderToolTip As Boolean
        Public Property ShowToolTip As Boolean
        Public ReadOnly Property HeaderStyle As New HeaderStyleInfo()
    End Class

    Public Class GridTextColumn
        Inherits GridColumn
        Public Sub New()
            MyBase.New(New DataGridViewTextBoxColumn())
        End Sub
    End Class

    Public Class GridNumericColumn
        Inherits GridColumn
        Public Sub New()
            MyBase.New(New DataGridViewTextBoxColumn())
        End Sub

        Public Property Format As String
            Get
                Return View.DefaultCellStyle.Format
            End Get
            Set(value As String)
                View.DefaultCellStyle.Format = value
            End Set
        End Property
    End Class

    Public Class GridDateTimeColumn
        Inherits GridColumn
        Public Sub New()
            MyBase.New(New DataGridViewTextBoxColumn())
        End Sub

        Public Property MaxDateTime As Date

        Public Property Format As String
            Get
                Return View.DefaultCellStyle.Format
            End Get
            Set(value As String)
                View.DefaultCellStyle.Format = value
            End Set
        End Property
    End Class

    Public Class GridCheckBoxColumn
        Inherits GridColumn
        Public Sub New()
            MyBase.New(New DataGridViewCheckBoxColumn())
        End Sub
    End Class

    Public Class GridColumnCollection
        Inherits Collection(Of GridColumn)
        Private ReadOnly grid As SfDataGrid

        Friend Sub New(grid As SfDataGrid)
            Me.grid = grid
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, item As GridColumn)
            MyBase.InsertItem(index, item)
            ' Only insertion is mirrored: removing or replacing a column leaves its
            ' DataGridViewColumn in the grid, unlike SfDataGrid.
            grid.ViewColumns.Insert(index, item.View)
        End Sub
    End Class

    ''' <summary>A read-only grid bound through DataSource and DataMember; CurrentItem is the current row's DataRowView.</summary>
    Public Class SfDataGrid
        Inherits DataGridView

        Public Sub New()
            AutoGenerateColumns = False
            AllowUserToAddRows = False
            AllowUserToDeleteRows = False
            [ReadOnly] = True
            SelectionMode = DataGridViewSelectionMode.FullRowSelect
            RowHeadersVisible = False
            Columns = New GridColumnCollection(Me)
        End Sub

        Public Shadows ReadOnly Property Columns As GridColumnCollection
        Public ReadOnly Property Style As New DataGridStyleInfo()
        Public Property AllowFiltering As Boolean
        Public Property PreviewRowHeight As Integer
        Public Property ShowHeaderToolTip As Boolean
        Public Property ShowToolTip As Boolean

        Friend ReadOnly Property ViewColumns As DataGridViewColumnCollection
            Get
                Return MyBase.Columns
            End Get
        End Property

        Public Shadows Property AutoSizeColumnsMode As AutoSizeColumnsMode
            Get
                Return If(MyBase.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill, AutoSizeColumnsMode.Fill, AutoSizeColumnsMode.None)
            End Get
            Set(value As AutoSizeColumnsMode)
                ' Only Fill is carried over; AllCells, Cells and LastColumnFill act as None here,
                ' unlike SfDataGrid, which sizes columns to their content or lets the last column
                ' fill.
                MyBase.AutoSizeColumnsMode = If(value = AutoSizeColumnsMode.Fill, DataGridViewAutoSizeColumnsMode.Fill, DataGridViewAutoSizeColumnsMode.None)
            End Set
        End Property

        Public Property AllowResizingColumns As Boolean
            Get
                Return AllowUserToResizeColumns
            End Get
            Set(value As Boolean)
                AllowUserToResizeColumns = value
            End Set
        End Property

        Public ReadOnly Property CurrentItem As Object
            Get
                Return If(CurrentRow Is Nothing, Nothing, CurrentRow.DataBoundItem)
            End Get
        End Property
    End Class

End Namespace

Namespace Syncfusion.WinForms.Controls

    Public Class ButtonStyleInfo
        Public Property BackColor As Color
        Public Property ForeColor As Color
    End Class

    Public Class SfButton
        Inherits Button
        ''' <summary>
        ''' Style colors are stored only and never reach the button's BackColor or ForeColor, unlike
        ''' SfButton, which paints with them.
        ''' </summary>
        Public ReadOnly Property Style As New ButtonStyleInfo()
    End Class

End Namespace

Namespace Syncfusion.Windows.Forms

    Public Enum VisualStyle
        [Default]
        Metro
    End Enum

    Public Class MetroColorTable
    End Class

End Namespace

Namespace Syncfusion.Windows.Forms.Tools

    Public Class TabRendererDockingWhidbey
    End Class

    Public Class TabControlAdv
        Inherits TabControl
        Implements ISupportInitialize

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

        Public Property ActiveTabFont As Font
        Public Property BeforeTouchSize As Size
        Public Property TabPanelBackColor As Color
        Public Property TabStyle As Type
        Public Property ThemeName As String
    End Class

    Public Class TabPageAdv
        Inherits TabPage
        Public Property Image As Image
        Public Property ImageSize As Size
        Public Property ShowCloseButton As Boolean
        Public Property ThemesEnabled As Boolean
    End Class

    ''' <summary>A drop-down list bound through DataSource, DisplayMember and ValueMember.</summary>
    Public Class MultiColumnComboBox
        Inherits ComboBox
        Implements ISupportInitialize

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

        ''' <summary>
        ''' Only the DisplayMember field shows in the list and these settings change nothing, unlike
        ''' MultiColumnComboBox, whose drop-down is a grid of several columns that can be filtered.
        ''' </summary>
        Public Property AllowFiltering As Boolean
        Public Property AllowNewText As Boolean
        Public Property AlphaBlendSelectionColor As Color
        Public Property BeforeTouchSize As Size
        Public Property Border3DStyle As Border3DStyle
        Public Property Filter As Object
        Public Property MetroColor As Color
        Public Property ScrollMetroColorTable As MetroColorTable
        Public Property Style As VisualStyle
        Public Property ThemeName As String
    End Class

End Namespace
