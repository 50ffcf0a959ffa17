' Stand-in for the FlexCell grid control, an outside library that no registry serves.
' A grid that keeps its cells in a table, paints them, selects a whole row on a click and raises
' Click. Row 0 and column 0 are the heading row and column. Only the members PriraLio uses.

Public Enum SelectionModeEnum
    Free
    ByRow
End Enum

Public Enum ScrollBarsEnum
    None
    Horizontal
    Vertical
    Both
End Enum

Public Class Grid
    Inherits UserControl

    Private Const DefaultColumnWidth As Integer = 64
    Private ReadOnly mCells As New List(Of List(Of String))
    Private ReadOnly mWidths As New List(Of Integer)
    Private mExtendLastCol As Boolean
    Private mSelectedRow As Integer = -1

    ''' <summary>
    ''' DisplayFocusRect, ScrollBars, AllowUserSort, TopRow, LeftCol, CheckedImage and
    ''' UncheckedImage are only stored here. Painting, clicks and scrolling never read them, so this
    ''' grid shows no focus rectangle, user sort, set scroll position or check images, as FlexCell
    ''' can.
    ''' </summary>
    Public Property DisplayFocusRect As Boolean = True
    Public Property SelectionMode As SelectionModeEnum = SelectionModeEnum.Free
    Public Property ScrollBars As ScrollBarsEnum = ScrollBarsEnum.Both
    Public Property AllowUserSort As Boolean
    Public Property FixedRows As Integer = 1
    Public Property FixedCols As Integer = 1
    Public Property TopRow As Integer
    Public Property LeftCol As Integer
    Public Property CheckedImage As Bitmap
    Public Property UncheckedImage As Bitmap

    Public Sub New()
        DoubleBuffered = True
        ResizeRedraw = True
        AutoScroll = True
        BackColor = SystemColors.Window
        Cols = 5
        Rows = 10
    End Sub

    Public Property Rows As Integer
        Get
            Return mCells.Count
        End Get
        Set(value As Integer)
            While mCells.Count > value
                mCells.RemoveAt(mCells.Count - 1)
            End While
            While mCells.Count < value
                Dim row As New List(Of String)
                For c As Integer = 1 To mWidths.Count
                    row.Add("")
                Next
                mCells.Add(row)
            End While
            Changed()
        End Set
    End Property

    Public Property Cols As Integer
        Get
            Return mWidths.Count
        End Get
        Set(value As Integer)
            While mWidths.Count > value
                mWidths.RemoveAt(mWidths.Count - 1)
                For Each row As List(Of String) In mCells
                    row.RemoveAt(row.Count - 1)
                Next
            End While
            While mWidths.Count < value
                mWidths.Add(DefaultColumnWidth)
                For Each row As List(Of String) In mCells
                    row.Add("")
                Next
            End While
            Changed()
        End Set
    End Property

    Public Property ExtendLastCol As Boolean
        Get
            Return mExtendLastCol
        End Get
        Set(value As Boolean)
            mExtendLastCol = value
            Changed()
        End Set
    End Property

    Public Shadows Property DefaultFont As Font
        Get
            Return Font
        End Get
        Set(value As Font)
            Font = value
        End Set
    End Property

    Public ReadOnly Property Cell(row As Integer, col As Integer) As Cell
        Get
            Return New Cell(Me, row, col)
        End Get
    End Property

    Public ReadOnly Property Column(col As Integer) As Column
        Get
            Return New Column(Me, col)
        End Get
    End Property

    Public ReadOnly Property Range(firstRow As Integer, firstCol As Integer, lastRow As Integer, lastCol As Integer) As Range
        Get
            Return New Range(Me, firstRow, firstCol, lastRow, lastCol)
        End Get
    End Property

    Public ReadOnly Property Selection As Range
        Get
            Return New Range(Me, mSelectedRow, 0, mSelectedRow, Cols - 1)
        End Get
    End Property

    Friend Function GetText(row As Integer, col As Integer) As String
        If row < 0 OrElse row >= Rows OrElse col < 0 OrElse col >= Cols Then Return ""
        Return mCells(row)(col)
    End Function

    Friend Sub SetText(row As Integer, col As Integer, text As String)
        mCells(row)(col) = If(text, "")
        Invalidate()
    End Sub

    Friend Function GetWidth(col As Integer) As Integer
        Return mWidths(col)
    End Function

    Friend Sub SetWidth(col As Integer, width As Integer)
        mWidths(col) = width
        Changed()
    End Sub

    Private ReadOnly Property RowHeight As Integer
        Get
            Return Font.Height + 4
        End Get
    End Property

    ' The width that column col is painted with: the last one takes what is left when ExtendLastCol.
    Private Function PaintedWidth(col As Integer) As Integer
        If mExtendLastCol AndAlso col = Cols - 1 Then
            Dim used As Integer = 0
            For c As Integer = 0 To Cols - 2
                used += mWidths(c)
            Next
            Return Math.Max(mWidths(col), ClientSize.Width - used)
        End If
        Return mWidths(col)
    End Function

    Private Sub Changed()
        Dim width As Integer = 0
        For Each w As Integer In mWidths
            width += w
        Next
        AutoScrollMinSize = New Size(If(mExtendLastCol, 0, width), Rows * RowHeight)
        Invalidate()
    End Sub

    Protected Overrides Sub OnPaint(e As PaintEventArgs)
        MyBase.OnPaint(e)
        Dim g As Graphics = e.Graphics
        Dim y As Integer = AutoScrollPosition.Y
        For r As Integer = 0 To Rows - 1
            Dim x As Integer = AutoScrollPosition.X
            Dim selected As Boolean = SelectionMode = SelectionModeEnum.ByRow AndAlso r = mSelectedRow AndAlso r >= FixedRows
            For c As Integer = 0 To Cols - 1
                Dim w As Integer = PaintedWidth(c)
                If w > 0 Then
                    Dim box As New Rectangle(x, y, w, RowHeight)
                    Dim fixed As Boolean = r < FixedRows OrElse c < FixedCols
                    Dim back As Color = If(fixed, SystemColors.Control, If(selected, SystemColors.Highlight, BackColor))
                    Dim fore As Color = If(selected AndAlso Not fixed, SystemColors.HighlightText, ForeColor)
                    Using brush As New SolidBrush(back)
                        g.FillRectangle(brush, box)
                    End Using
                    g.DrawRectangle(SystemPens.ControlDark, box.X, box.Y, box.Width - 1, box.Height - 1)
                    TextRenderer.DrawText(g, mCells(r)(c), Font, box, fore, TextFormatFlags.VerticalCenter Or TextFormatFlags.EndEllipsis)
                End If
                x += w
            Next
            y += RowHeight
        Next
    End Sub

    ' A click on a row below the heading selects that row before Click is raised.
    Protected Overrides Sub OnMouseDown(e As MouseEventArgs)
        Dim row As Integer = (e.Y - AutoScrollPosition.Y) \ RowHeight
        If row >= FixedRows AndAlso row < Rows Then
            mSelectedRow = row
            Invalidate()
        End If
        MyBase.OnMouseDown(e)
    End Sub
End Class

Public Class Cell
    Private ReadOnly mGrid As Grid
    Private ReadOnly mRow As Integer
    Private ReadOnly mCol As Integer

    Friend Sub New(grid As Grid, row As Integer, col As Integer)
        mGrid = grid
        mRow = row
        mCol = col
    End Sub

    Public Property Text As String
        Get
            Return mGrid.GetText(mRow, mCol)
        End Get
        Set(value As String)
            mGrid.SetText(mRow, mCol, value)
        End Set
    End Property
End Class

Public Class Column
    Private ReadOnly mGrid As Grid
    Private ReadOnly mCol As Integer

    Friend Sub New(grid As Grid, col As Integer)
        mGrid = grid
        mCol = col
    End Sub

    ' A width of 0 hides the column.
    Public Property Width As Integer
        Get
            Return mGrid.GetWidth(mCol)
        End Get
        Set(value As Integer)
            mGrid.SetWidth(mCol, value)
        End Set
    End Property
End Class

Public Class Range
    Private ReadOnly mGrid As Grid
    Private ReadOnly mFirstRow As Integer
    Private ReadOnly mFirstCol As Integer
    Private ReadOnly mLastRow As Integer
    Private ReadOnly mLastCol As Integer

    Friend Sub New(grid As Grid, firstRow As Integer, firstCol As Integer, lastRow As Integer, lastCol As Integer)
        mGrid = grid
        mFirstRow = firstRow
        mFirstCol = firstCol
        mLastRow = lastRow
        mLastCol = lastCol
    End Sub

    Public ReadOnly Property FirstRow As Integer
        Get
            Return mFirstRow
        End Get
    End Property

    Public Sub ClearAll()
        For r As Integer = mFirstRow To mLastRow
            For c As Integer = mFirstCol To mLastCol
                mGrid.SetText(r, c, "")
            Next
        Next
    End Sub
End Class
