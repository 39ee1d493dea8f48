' Stand-in for Infragistics.Win.UltraWinGrid, part of a third-party control library that no package
' registry serves. Only the members the program calls are here, built on a DataGridView: the grid shows
' its bound table, raises InitializeLayout and InitializeRow, sizes columns and rows from the layout,
' draws cell background images and lets a draw filter paint a cell's back colour.

Imports System.Collections.ObjectModel
Imports System.Drawing.Drawing2D

Namespace Global.Infragistics.Win.UltraWinGrid

    ''' <summary>
    ''' InitializeLayout is raised only when the bound columns differ from the last layout, and
    ''' InitializeRow only once per row. The library also raises InitializeRow again when a row's
    ''' values change, which this stub never does.
    ''' </summary>
    Public Class UltraGrid
        Inherits DataGridView

        Private mLayout As UltraGridLayout
        Private mRowHeight As Integer
        Private mDrawFilter As IUIElementDrawFilter

        Public Event InitializeLayout(ByVal sender As Object, ByVal e As InitializeLayoutEventArgs)
        Public Event InitializeRow(ByVal sender As Object, ByVal e As InitializeRowEventArgs)

        Public Sub New()
            MyBase.New()
            Me.AllowUserToAddRows = False
        End Sub

        Public Property DrawFilter() As IUIElementDrawFilter
            Get
                Return mDrawFilter
            End Get
            Set(ByVal value As IUIElementDrawFilter)
                mDrawFilter = value
                Me.Invalidate()
            End Set
        End Property

        Protected Overrides Sub OnDataBindingComplete(ByVal e As DataGridViewBindingCompleteEventArgs)
            MyBase.OnDataBindingComplete(e)
            If Me.Columns.Count = 0 Then Return
            ' A new set of columns gets a new layout, and every row is initialized again for it.
            If mLayout Is Nothing OrElse mLayout.Bands(0).Columns.Count <> Me.Columns.Count _
                OrElse mLayout.Bands(0).Columns(0).GridColumn IsNot Me.Columns(0) Then
                mLayout = New UltraGridLayout(Me)
                RaiseEvent InitializeLayout(Me, New InitializeLayoutEventArgs(mLayout))
                mRowHeight = 0
                For Each lColumn As UltraGridColumn In mLayout.Bands(0).Columns
                    Dim lInfo As RowLayoutColumnInfo = lColumn.RowLayoutColumnInfo
                    ' The preferred sizes are applied whether or not row-layout mode is on, while
                    ' the library uses them only in row-layout mode. Rows and headers only grow to
                    ' them here and never shrink.
                    Dim lWidth As Integer = Math.Max(lInfo.PreferredCellSize.Width, lInfo.PreferredLabelSize.Width)
                    If lWidth > 0 Then lColumn.GridColumn.Width = lWidth
                    mRowHeight = Math.Max(mRowHeight, lInfo.PreferredCellSize.Height)
                    If lInfo.PreferredLabelSize.Height > Me.ColumnHeadersHeight Then Me.ColumnHeadersHeight = lInfo.PreferredLabelSize.Height
                Next
                For Each lRow As DataGridViewRow In Me.Rows
                    lRow.Tag = Nothing
                Next
            End If
            For Each lRow As DataGridViewRow In Me.Rows
                GetGridRow(lRow)
            Next
        End Sub

        ' Rows are initialized when the grid binds and, for rows the table gets later, when they are first painted.
        Private Function GetGridRow(ByVal row As DataGridViewRow) As UltraGridRow
            If row.Tag Is Nothing AndAlso mLayout IsNot Nothing AndAlso Not row.IsNewRow Then
                Dim lGridRow As New UltraGridRow(mLayout.Bands(0), row)
                row.Tag = lGridRow
                If mRowHeight > row.Height Then row.Height = mRowHeight
                RaiseEvent InitializeRow(Me, New InitializeRowEventArgs(lGridRow))
            End If
            Return TryCast(row.Tag, UltraGridRow)
        End Function

        Protected Overrides Sub OnCellPainting(ByVal e As DataGridViewCellPaintingEventArgs)
            MyBase.OnCellPainting(e)
            If e.Handled OrElse e.RowIndex < 0 Then Return
            Dim lRow As UltraGridRow = GetGridRow(Me.Rows(e.RowIndex))
            If lRow Is Nothing OrElse e.ColumnIndex < 0 Then Return
            Dim lCell As UltraGridCell = lRow.Cells(e.ColumnIndex)
            Dim lBounds As Rectangle = e.CellBounds
            Dim lBackParts As DataGridViewPaintParts = DataGridViewPaintParts.Background Or DataGridViewPaintParts.SelectionBackground
            Dim lBackDone As Boolean = False

            ' Only the BeforeDrawBackColor phase of each cell reaches the draw filter, while the
            ' library offers the filter every phase of every element it draws.
            If mDrawFilter IsNot Nothing Then
                Dim lBackColor As Color = e.CellStyle.BackColor
                If (e.State And DataGridViewElementStates.Selected) <> 0 Then lBackColor = e.CellStyle.SelectionBackColor
                Using lBrush As New SolidBrush(lBackColor)
                    Dim lParams As New UIElementDrawParams(New TextUIElementBase(lCell, lBounds), e.Graphics, lBrush)
                    If (mDrawFilter.GetPhasesToFilter(lParams) And DrawPhase.BeforeDrawBackColor) <> 0 Then
                        Dim lState As GraphicsState = e.Graphics.Save()
                        e.Graphics.SetClip(lBounds, CombineMode.Intersect)
                        lBackDone = mDrawFilter.DrawElement(DrawPhase.BeforeDrawBackColor, lParams)
                        e.Graphics.Restore(lState)
                    End If
                End Using
            End If
            If Not lBackDone Then e.Paint(e.ClipBounds, e.PaintParts And lBackParts)

            Dim lImage As Image = lCell.Appearance.ImageBackground
            If lImage IsNot Nothing Then
                ' The image fills the cell inside its grid lines.
                Dim lArea As New Rectangle(lBounds.X, lBounds.Y, lBounds.Width - 1, lBounds.Height - 1)
                Dim lState As GraphicsState = e.Graphics.Save()
                e.Graphics.SetClip(lArea, CombineMode.Intersect)
                ' The style is read from the column's CellAppearance even when the image comes
                ' from the cell's own Appearance. Every style except Stretched centers the image
                ' at its own size, so Tiled does not tile as it does in the library.
                Select Case lCell.Column.CellAppearance.ImageBackgroundStyle
                    Case ImageBackgroundStyle.Stretched
                        e.Graphics.DrawImage(lImage, lArea)
                    Case Else
                        e.Graphics.DrawImage(lImage, lArea.X + (lArea.Width - lImage.Width) \ 2, _
                            lArea.Y + (lArea.Height - lImage.Height) \ 2, lImage.Width, lImage.Height)
                End Select
                e.Graphics.Restore(lState)
            End If

            e.Paint(e.ClipBounds, e.PaintParts And Not lBackParts)
            e.Handled = True
        End Sub
    End Class

    Public Class InitializeLayoutEventArgs
        Inherits EventArgs

        Private mLayout As UltraGridLayout

        Friend Sub New(ByVal layout As UltraGridLayout)
            mLayout = layout
        End Sub

        Public ReadOnly Property Layout() As UltraGridLayout
            Get
                Return mLayout
            End Get
        End Property
    End Class

    Public Class InitializeRowEventArgs
        Inherits EventArgs

        Private mRow As UltraGridRow

        Friend Sub New(ByVal row As UltraGridRow)
            mRow = row
        End Sub

        Public ReadOnly Property Row() As UltraGridRow
            Get
                Return mRow
            End Get
        End Property
    End Class

    ''' <summary>The grid's layout: one band holding a column for each column of the bound table.</summary>
    Public Class UltraGridLayout
        Private mBands() As UltraGridBand

        Friend Sub New(ByVal grid As DataGridView)
            ' Only one band is built, from the bound table's own columns; the library also builds
            ' child bands for related tables.
            mBands = New UltraGridBand() {New UltraGridBand(grid)}
        End Sub

        Public ReadOnly Property Bands() As UltraGridBand()
            Get
                Return mBands
            End Get
        End Property
    End Class

    Public Class UltraGridBand
        Private mColumns As New ColumnsCollection

        Friend Sub New(ByVal grid As DataGridView)
            For Each lColumn As DataGridViewColumn In grid.Columns
                mColumns.Add(New UltraGridColumn(lColumn))
            Next
        End Sub

        Public ReadOnly Property Columns() As ColumnsCollection
            Get
                Return mColumns
            End Get
        End Property
    End Class

    ''' <summary>Columns by position or by key (case-insensitive).</summary>
    Public Class ColumnsCollection
        Inherits KeyedCollection(Of String, UltraGridColumn)

        Friend Sub New()
            MyBase.New(StringComparer.OrdinalIgnoreCase)
        End Sub

        Protected Overrides Function GetKeyForItem(ByVal item As UltraGridColumn) As String
            Return item.Key
        End Function
    End Class

    Public Class UltraGridColumn
        Private mColumn As DataGridViewColumn
        Private mCellAppearance As New GridAppearance
        Private mRowLayoutColumnInfo As New RowLayoutColumnInfo

        Friend Sub New(ByVal column As DataGridViewColumn)
            mColumn = column
        End Sub

        Friend ReadOnly Property GridColumn() As DataGridViewColumn
            Get
                Return mColumn
            End Get
        End Property

        Public ReadOnly Property Key() As String
            Get
                Return mColumn.Name
            End Get
        End Property

        Public ReadOnly Property CellAppearance() As GridAppearance
            Get
                Return mCellAppearance
            End Get
        End Property

        Public ReadOnly Property RowLayoutColumnInfo() As RowLayoutColumnInfo
            Get
                Return mRowLayoutColumnInfo
            End Get
        End Property
    End Class

    ''' <summary>Preferred sizes of a column's cells and header; the grid applies them after InitializeLayout.</summary>
    Public Class RowLayoutColumnInfo
        Private mPreferredCellSize As Size
        Private mPreferredLabelSize As Size

        Public Property PreferredCellSize() As Size
            Get
                Return mPreferredCellSize
            End Get
            Set(ByVal value As Size)
                mPreferredCellSize = value
            End Set
        End Property

        Public Property PreferredLabelSize() As Size
            Get
                Return mPreferredLabelSize
            End Get
            Set(ByVal value As Size)
                mPreferredLabelSize = value
            End Set
        End Property
    End Class

    ''' <summary>How a cell or a column's cells look: a background image and how it fills the cell.</summary>
    Public Class GridAppearance
        Private mImageBackground As Image
        Private mImageBackgroundStyle As ImageBackgroundStyle

        Public Property ImageBackground() As Image
            Get
                Return mImageBackground
            End Get
            Set(ByVal value As Image)
                mImageBackground = value
            End Set
        End Property

        Public Property ImageBackgroundStyle() As ImageBackgroundStyle
            Get
                Return mImageBackgroundStyle
            End Get
            Set(ByVal value As ImageBackgroundStyle)
                mImageBackgroundStyle = value
            End Set
        End Property
    End Class

    Public Class UltraGridRow
        Private mCells As New CellsCollection

        Friend Sub New(ByVal band As UltraGridBand, ByVal row As DataGridViewRow)
            For Each lColumn As UltraGridColumn In band.Columns
                mCells.Add(New UltraGridCell(lColumn, row.Cells(lColumn.GridColumn.Index)))
            Next
        End Sub

        Public ReadOnly Property Cells() As CellsCollection
            Get
                Return mCells
            End Get
        End Property
    End Class

    ''' <summary>A row's cells by position or by column key (case-insensitive).</summary>
    Public Class CellsCollection
        Inherits KeyedCollection(Of String, UltraGridCell)

        Friend Sub New()
            MyBase.New(StringComparer.OrdinalIgnoreCase)
        End Sub

        Protected Overrides Function GetKeyForItem(ByVal item As UltraGridCell) As String
            Return item.Column.Key
        End Function
    End Class

    Public Class UltraGridCell
        Private mColumn As UltraGridColumn
        Private mCell As DataGridViewCell
        Private mAppearance As New GridAppearance

        Friend Sub New(ByVal column As UltraGridColumn, ByVal cell As DataGridViewCell)
            mColumn = column
            mCell = cell
        End Sub

        Public ReadOnly Property Column() As UltraGridColumn
            Get
                Return mColumn
            End Get
        End Property

        Public ReadOnly Property Value() As Object
            Get
                Return mCell.Value
            End Get
        End Property

        Public ReadOnly Property Appearance() As GridAppearance
            Get
                Return mAppearance
            End Get
        End Property
    End Class

End Namespace
