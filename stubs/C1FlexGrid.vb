' Stand-in for the C1FlexGrid grid control (C1.Win.C1FlexGrid), which no package registry serves.
' It holds the cells that frmMerge reads and writes and shows them in a WinForms DataGridView. Row 0
' and column 0 are the fixed header row and column; data rows run from 1 to Rows.Count - 1.
Imports System.ComponentModel
Imports System.Windows.Forms

Namespace C1.Win.C1FlexGrid

    Public Enum FocusRectEnum
        Heavy
    End Enum

    Public Enum HighLightEnum
        WithFocus
    End Enum

    Public Enum KeyActionEnum
        MoveAcross
    End Enum

    Public Enum SelectionModeEnum
        Row
    End Enum

    Public Enum SubtotalPositionEnum
        BelowData
    End Enum

    ''' <summary>
    ''' The grid's cell styles; this stand-in draws every cell in the DataGridView's own style.
    ''' </summary>
    Public Class CellStyleCollection

        ''' <summary>
        ''' Takes the style text that the form's resources give, which nothing reads.
        ''' </summary>
        Public Sub New(ByVal strDefinition As String)
        End Sub
    End Class

    ''' <summary>
    ''' One grid row; its default property is the cell in a column.
    ''' </summary>
    Public Class Row
        Private ReadOnly dgvCells As DataGridView
        Private ReadOnly intRow As Integer

        ''' <summary>
        ''' Points at row intIndex of the grid's cells.
        ''' </summary>
        Friend Sub New(ByVal dgvGrid As DataGridView, ByVal intIndex As Integer)
            dgvCells = dgvGrid
            intRow = intIndex
        End Sub

        Default Public Property Item(ByVal col As Integer) As Object
            Get
                Return dgvCells(col, intRow).Value
            End Get
            Set(ByVal value As Object)
                dgvCells(col, intRow).Value = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' The grid's rows, header row included; Count can be set.
    ''' </summary>
    Public Class RowCollection
        Private ReadOnly dgvCells As DataGridView

        ''' <summary>
        ''' Points at the grid's cells.
        ''' </summary>
        Friend Sub New(ByVal dgvGrid As DataGridView)
            dgvCells = dgvGrid
        End Sub

        Public Property Count() As Integer
            Get
                Return dgvCells.RowCount
            End Get
            Set(ByVal value As Integer)
                dgvCells.RowCount = value
            End Set
        End Property

        Default Public ReadOnly Property Item(ByVal row As Integer) As Row
            Get
                Return New Row(dgvCells, row)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' A grid of cells shown in a DataGridView that fills the control.
    ''' </summary>
    Public Class C1FlexGrid
        Inherits Control
        Implements ISupportInitialize

        Private ReadOnly dgvCells As New DataGridView
        Private ReadOnly rowsGrid As RowCollection

        ''' <summary>
        ''' Builds the grid with no rows and no columns.
        ''' </summary>
        Public Sub New()
            With dgvCells
                .Dock = DockStyle.Fill
                .AllowUserToAddRows = False
                .ColumnHeadersVisible = False
                .RowHeadersVisible = False
            End With
            Controls.Add(dgvCells)
            rowsGrid = New RowCollection(dgvCells)
        End Sub

        Public Property FocusRect As FocusRectEnum
        Public Property HighLight As HighLightEnum
        Public Property KeyActionEnter As KeyActionEnum
        Public Property KeyActionTab As KeyActionEnum
        Public Property SelectionMode As SelectionModeEnum
        Public Property SubtotalPosition As SubtotalPositionEnum
        Public Property Styles As CellStyleCollection
        Public Property ExtendLastCol As Boolean

        ''' <summary>
        ''' The column layout; its first number is the column count, header column included.
        ''' </summary>
        Public WriteOnly Property ColumnInfo() As String
            Set(ByVal value As String)
                dgvCells.ColumnCount = CInt(value.Split(","c)(0))
            End Set
        End Property

        ''' <summary>
        ''' False makes the cells read-only.
        ''' </summary>
        Public WriteOnly Property AllowEditing() As Boolean
            Set(ByVal value As Boolean)
                dgvCells.ReadOnly = Not value
            End Set
        End Property

        Public ReadOnly Property Rows() As RowCollection
            Get
                Return rowsGrid
            End Get
        End Property

        ''' <summary>
        ''' The value of the cell at row and col.
        ''' </summary>
        Public Function GetData(ByVal row As Integer, ByVal col As Integer) As Object
            Return rowsGrid(row)(col)
        End Function

        ''' <summary>
        ''' Nothing to hold back while the form sets the grid up.
        ''' </summary>
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        ''' <summary>
        ''' Nothing to apply once the form has set the grid up.
        ''' </summary>
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace
