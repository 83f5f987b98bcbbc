' Stand-in for the commercial FlexCell grid control, which can't be had here. Only the members
' the five parts use: a UserControl hosting a DataGridView that shows the rows of a
' BindingSource. Row 0 is the header row (column names), column 0 the row-number column, data
' column k is grid column k and row r is the BindingSource's item r-1 in its current sort and
' filter. The DataGridView runs in virtual mode and every read goes to the BindingSource, so the
' grid follows it at once when its DataSource, Sort or Filter change.
Imports System.ComponentModel
Imports System.Drawing.Printing

Public Enum AlignmentEnum
    CenterCenter = 1
    LeftMiddle = 6
End Enum

Public Enum MaskEnum
    None = 0
    Numeric = 1
    TextMixedCase = 3
End Enum

Public Enum ScrollBarsEnum
    Vertical = 2
    Both = 3
End Enum

Public Class Grid
    Inherits UserControl

    Public Class RowColChangeEventArgs
        Inherits EventArgs
        Private ReadOnly mRow As Integer
        Private ReadOnly mCol As Integer

        Public Sub New(ByVal row As Integer, ByVal col As Integer)
            mRow = row
            mCol = col
        End Sub

        Public ReadOnly Property Row() As Integer
            Get
                Return mRow
            End Get
        End Property

        Public ReadOnly Property Col() As Integer
            Get
                Return mCol
            End Get
        End Property
    End Class

    ''' <summary>Raised when the active cell changes by mouse, keyboard or SetFocus, and when the
    ''' bound list is reset with rows under it.</summary>
    Public Event RowColChange(ByVal sender As Object, ByVal e As RowColChangeEventArgs)

    ' Mask and DecimalLength of one data column, kept in the DataGridView column's Tag.
    Friend Class ColumnInfo
        Public Mask As MaskEnum = MaskEnum.None
        Public DecimalLength As Integer
    End Class

    Friend WithEvents View As DataGridView
    Private WithEvents Source As BindingSource
    Private WithEvents Document As PrintDocument
    Private mShape As String = ""
    Private mRow As Integer
    Private mCol As Integer
    ' While set, changes the grid makes itself raise no RowColChange.
    Private mQuiet As Boolean
    Private mLeftCol As Integer = 1
    Private mDisplayFocusRect As Boolean = True
    Private mDisplayRowNumber As Boolean
    Private mScrollBars As ScrollBarsEnum = ScrollBarsEnum.Both
    Private ReadOnly mPageSetup As New PageSetup()
    Private Shared ReadOnly OnMono As Boolean = Type.GetType("Mono.Runtime") IsNot Nothing

    Public Sub New()
        View = New DataGridView()
        View.Dock = DockStyle.Fill
        View.VirtualMode = True
        View.AllowUserToAddRows = False
        View.AllowUserToDeleteRows = False
        View.AllowUserToOrderColumns = False
        View.MultiSelect = False
        View.SelectionMode = DataGridViewSelectionMode.CellSelect
        View.RowHeadersWidth = 50
        View.ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        View.BackgroundColor = SystemColors.Window
        Controls.Add(View)
    End Sub

#Region "Designer properties"
    Public Property CheckedImage() As Bitmap
    Public Property UncheckedImage() As Bitmap

    Public Property DisplayRowNumber() As Boolean
        Get
            Return mDisplayRowNumber
        End Get
        Set(ByVal value As Boolean)
            mDisplayRowNumber = value
            View.Invalidate()
        End Set
    End Property

    Public Property GridColor() As Color
        Get
            Return View.GridColor
        End Get
        Set(ByVal value As Color)
            View.GridColor = value
        End Set
    End Property

    Public Property ScrollBars() As ScrollBarsEnum
        Get
            Return mScrollBars
        End Get
        Set(ByVal value As ScrollBarsEnum)
            mScrollBars = value
            View.ScrollBars = If(value = ScrollBarsEnum.Vertical, Windows.Forms.ScrollBars.Vertical, Windows.Forms.ScrollBars.Both)
        End Set
    End Property
#End Region

#Region "Binding"
    ''' <summary>The BindingSource whose rows the grid shows.</summary>
    Public Property DataSource() As BindingSource
        Get
            Return Source
        End Get
        Set(ByVal value As BindingSource)
            Source = value
            SyncView()
        End Set
    End Property

    ' The bound columns as the BindingSource now has them.
    Private Function Fields() As PropertyDescriptorCollection
        If Source Is Nothing OrElse Source.DataSource Is Nothing Then Return PropertyDescriptorCollection.Empty
        Return Source.GetItemProperties(Nothing)
    End Function

    Private Function RowCount() As Integer
        If Source Is Nothing OrElse Source.DataSource Is Nothing Then Return 0
        Return Source.Count
    End Function

    ' Brings the DataGridView in line with the BindingSource: its columns when the shape
    ' changed (which drops the old column settings), its row count and the active cell.
    Friend Sub SyncView()
        Dim fieldList As PropertyDescriptorCollection = Fields()
        Dim names As New System.Text.StringBuilder()
        For Each field As PropertyDescriptor In fieldList
            names.Append(field.Name).Append(ControlChars.Tab)
        Next
        Dim count As Integer = RowCount()
        Dim quiet As Boolean = mQuiet
        mQuiet = True
        Try
            If names.ToString() <> mShape OrElse View.Columns.Count <> fieldList.Count Then
                View.RowCount = 0
                View.Columns.Clear()
                For Each field As PropertyDescriptor In fieldList
                    Dim column As New DataGridViewTextBoxColumn()
                    column.Name = field.Name
                    column.HeaderText = field.Name
                    column.ValueType = GetType(String)
                    column.SortMode = DataGridViewColumnSortMode.NotSortable
                    column.Tag = New ColumnInfo()
                    View.Columns.Add(column)
                Next
                mShape = names.ToString()
            End If
            If View.Columns.Count = 0 Then count = 0
            If View.RowCount <> count Then View.RowCount = count
            If count = 0 Then
                mRow = 0
            Else
                mRow = Math.Max(1, Math.Min(mRow, count))
            End If
            mCol = Math.Max(1, Math.Min(mCol, View.Columns.Count))
            ShowActiveCell()
        Finally
            mQuiet = quiet
        End Try
        View.Invalidate()
    End Sub

    Private Sub Source_ListChanged(ByVal sender As Object, ByVal e As ListChangedEventArgs) Handles Source.ListChanged
        If e.ListChangedType = ListChangedType.ItemChanged AndAlso e.NewIndex >= 0 AndAlso e.NewIndex < View.Rows.Count Then
            View.InvalidateRow(e.NewIndex)
        Else
            SyncView()
            ' A reset list (a new Fill, DataSource, Filter or Sort) may put another record under
            ' the active cell, which the grid then shows as the active cell again.
            If e.ListChangedType = ListChangedType.Reset AndAlso Not mQuiet AndAlso mRow >= 1 Then
                RaiseEvent RowColChange(Me, New RowColChangeEventArgs(mRow, mCol))
            End If
        End If
    End Sub

    Private Sub Source_DataSourceChanged(ByVal sender As Object, ByVal e As EventArgs) Handles Source.DataSourceChanged
        SyncView()
    End Sub

    ' A move of the BindingSource's position (e.g. by a BindingNavigator) moves the active row.
    Private Sub Source_PositionChanged(ByVal sender As Object, ByVal e As EventArgs) Handles Source.PositionChanged
        If mQuiet OrElse Source.Position < 0 OrElse Source.Position + 1 = mRow Then Exit Sub
        SyncView()
        If Source.Position + 1 <= RowCount() Then SetActive(Source.Position + 1, mCol)
    End Sub

    Public ReadOnly Property Cols() As Integer
        Get
            Return Fields().Count + 1
        End Get
    End Property

    ' The text a cell shows: column names in row 0, row numbers in column 0, "" for Null, and
    ' Numeric columns with their DecimalLength digits after the point.
    Friend Function CellText(ByVal row As Integer, ByVal col As Integer) As String
        Dim fieldList As PropertyDescriptorCollection = Fields()
        If row < 0 OrElse col < 0 OrElse col > fieldList.Count OrElse row > RowCount() Then Return ""
        If row = 0 Then
            If col = 0 Then Return ""
            Return fieldList(col - 1).Name
        End If
        If col = 0 Then Return CStr(row)
        Dim value As Object = fieldList(col - 1).GetValue(Source.List(row - 1))
        If value Is Nothing OrElse IsDBNull(value) Then Return ""
        Dim info As ColumnInfo = Nothing
        If col <= View.Columns.Count Then info = CType(View.Columns(col - 1).Tag, ColumnInfo)
        If info IsNot Nothing AndAlso info.Mask = MaskEnum.Numeric AndAlso info.DecimalLength > 0 AndAlso TypeOf value Is IFormattable AndAlso IsNumeric(value) Then
            Return CType(value, IFormattable).ToString("F" & info.DecimalLength, Nothing)
        End If
        Return Convert.ToString(value)
    End Function

    Private Sub View_CellValueNeeded(ByVal sender As Object, ByVal e As DataGridViewCellValueEventArgs) Handles View.CellValueNeeded
        e.Value = CellText(e.RowIndex + 1, e.ColumnIndex + 1)
    End Sub

    ' An in-cell edit (Locked False) goes to the bound row; an empty text stores Null.
    Private Sub View_CellValuePushed(ByVal sender As Object, ByVal e As DataGridViewCellValueEventArgs) Handles View.CellValuePushed
        Dim fieldList As PropertyDescriptorCollection = Fields()
        If e.RowIndex >= RowCount() OrElse e.ColumnIndex >= fieldList.Count Then Exit Sub
        Dim field As PropertyDescriptor = fieldList(e.ColumnIndex)
        Dim text As String = Convert.ToString(e.Value)
        Try
            Dim type As Type = If(Nullable.GetUnderlyingType(field.PropertyType), field.PropertyType)
            If text = "" Then
                field.SetValue(Source.List(e.RowIndex), DBNull.Value)
            Else
                field.SetValue(Source.List(e.RowIndex), Convert.ChangeType(text, type))
            End If
        Catch ex As Exception
            ' A value the column refuses (not of its type, or against its constraints) leaves
            ' the row as it was.
        End Try
    End Sub

    ''' <summary>Commits an in-cell edit and the bound row's pending edit.</summary>
    Public Sub EndCurrentEdit()
        View.EndEdit()
        If Source IsNot Nothing Then Source.EndEdit()
    End Sub

    Public Overrides Sub Refresh()
        SyncView()
        MyBase.Refresh()
    End Sub
#End Region

#Region "Cells, columns and the active cell"
    Public Function Cell(ByVal row As Integer, ByVal col As Integer) As Global.FlexCell.Cell
        Return New Global.FlexCell.Cell(Me, row, col)
    End Function

    Public Function Column(ByVal index As Integer) As Global.FlexCell.Column
        SyncView()
        Return New Global.FlexCell.Column(Me, index)
    End Function

    Public ReadOnly Property ActiveCell() As Global.FlexCell.Cell
        Get
            Return New Global.FlexCell.Cell(Me, mRow, mCol)
        End Get
    End Property

    ''' <summary>The leftmost data column shown; a hidden column stands for the next shown one.</summary>
    Public Property LeftCol() As Integer
        Get
            Return mLeftCol
        End Get
        Set(ByVal value As Integer)
            mLeftCol = value
            For i As Integer = Math.Max(value, 1) - 1 To View.Columns.Count - 1
                If View.Columns(i).Visible Then
                    View.FirstDisplayedScrollingColumnIndex = i
                    Exit For
                End If
            Next
        End Set
    End Property

    ''' <summary>True: read-only (cells can still be selected and double-clicked).</summary>
    Public Property Locked() As Boolean
        Get
            Return View.ReadOnly
        End Get
        Set(ByVal value As Boolean)
            View.ReadOnly = value
        End Set
    End Property

    Public Property DisplayFocusRect() As Boolean
        Get
            Return mDisplayFocusRect
        End Get
        Set(ByVal value As Boolean)
            mDisplayFocusRect = value
            View.Invalidate()
        End Set
    End Property

    ' Makes (row, col) the active cell even when its column is hidden: the DataGridView's
    ' current cell then sits in the row's first shown column. Moves the BindingSource's position
    ' along and, when asked, raises RowColChange.
    Friend Sub SetActive(ByVal row As Integer, ByVal col As Integer, Optional ByVal raise As Boolean = True)
        mRow = row
        mCol = col
        Dim quiet As Boolean = mQuiet
        mQuiet = True
        Try
            ShowActiveCell()
            If Source IsNot Nothing AndAlso row >= 1 AndAlso row <= RowCount() Then Source.Position = row - 1
        Finally
            mQuiet = quiet
        End Try
        If raise Then RaiseEvent RowColChange(Me, New RowColChangeEventArgs(row, col))
    End Sub

    Private Sub ShowActiveCell()
        If mRow < 1 OrElse mRow > View.Rows.Count Then Exit Sub
        Dim index As Integer = -1
        If mCol >= 1 AndAlso mCol <= View.Columns.Count AndAlso View.Columns(mCol - 1).Visible Then
            index = mCol - 1
        Else
            For i As Integer = 0 To View.Columns.Count - 1
                If View.Columns(i).Visible Then
                    index = i
                    Exit For
                End If
            Next
        End If
        If index < 0 Then Exit Sub
        Dim target As DataGridViewCell = View.Rows(mRow - 1).Cells(index)
        If View.CurrentCell IsNot target Then View.CurrentCell = target
        If Not View.Rows(mRow - 1).Displayed AndAlso View.DisplayedRowCount(False) > 0 Then
            View.FirstDisplayedScrollingRowIndex = mRow - 1
        End If
    End Sub

    ' Hiding a column can move the DataGridView's current cell; that is no change of the active cell.
    Friend Sub SetColumnVisible(ByVal column As DataGridViewColumn, ByVal visible As Boolean)
        Dim quiet As Boolean = mQuiet
        mQuiet = True
        Try
            column.Visible = visible
            ShowActiveCell()
        Finally
            mQuiet = quiet
        End Try
    End Sub

    Private Sub View_CurrentCellChanged(ByVal sender As Object, ByVal e As EventArgs) Handles View.CurrentCellChanged
        If mQuiet OrElse View.CurrentCell Is Nothing Then Exit Sub
        Dim row As Integer = View.CurrentCell.RowIndex + 1
        Dim col As Integer = View.CurrentCell.ColumnIndex + 1
        If row <> mRow OrElse col <> mCol Then SetActive(row, col)
    End Sub

    ' A double-clicked cell becomes the active cell before DoubleClick is raised.
    Private Sub View_CellDoubleClick(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs) Handles View.CellDoubleClick
        If e.RowIndex < 0 OrElse e.ColumnIndex < 0 Then Exit Sub
        If e.RowIndex + 1 <> mRow OrElse e.ColumnIndex + 1 <> mCol Then SetActive(e.RowIndex + 1, e.ColumnIndex + 1)
        OnDoubleClick(EventArgs.Empty)
    End Sub

    ' Header cells show their text with the alignment set through Cell(0, c).Alignment, row
    ' headers the row number (no current-row mark), and with DisplayFocusRect False the current
    ' cell has no focus rectangle.
    Private Sub View_CellPainting(ByVal sender As Object, ByVal e As DataGridViewCellPaintingEventArgs) Handles View.CellPainting
        Dim text As String = Nothing
        Dim flags As TextFormatFlags = TextFormatFlags.VerticalCenter Or TextFormatFlags.SingleLine Or TextFormatFlags.EndEllipsis Or TextFormatFlags.NoPrefix
        If e.RowIndex < 0 AndAlso e.ColumnIndex >= 0 Then
            text = View.Columns(e.ColumnIndex).HeaderText
            If View.Columns(e.ColumnIndex).HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter Then flags = flags Or TextFormatFlags.HorizontalCenter
        ElseIf e.RowIndex >= 0 AndAlso e.ColumnIndex < 0 Then
            text = If(mDisplayRowNumber, CStr(e.RowIndex + 1), "")
        ElseIf e.RowIndex >= 0 AndAlso Not mDisplayFocusRect Then
            e.Paint(e.ClipBounds, e.PaintParts And Not DataGridViewPaintParts.Focus)
            e.Handled = True
        End If
        If text Is Nothing Then Exit Sub
        e.Paint(e.ClipBounds, DataGridViewPaintParts.Background Or DataGridViewPaintParts.Border)
        Dim box As Rectangle = e.CellBounds
        box.Inflate(-3, 0)
        TextRenderer.DrawText(e.Graphics, text, If(e.CellStyle.Font, Font), box, View.ColumnHeadersDefaultCellStyle.ForeColor, flags)
        e.Handled = True
    End Sub

    ' Numeric columns take only digits, the point, the minus sign and control keys.
    Private Sub View_EditingControlShowing(ByVal sender As Object, ByVal e As DataGridViewEditingControlShowingEventArgs) Handles View.EditingControlShowing
        RemoveHandler e.Control.KeyPress, AddressOf Editor_KeyPress
        AddHandler e.Control.KeyPress, AddressOf Editor_KeyPress
    End Sub

    Private Sub Editor_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs)
        If View.CurrentCell Is Nothing Then Exit Sub
        Dim info As ColumnInfo = CType(View.Columns(View.CurrentCell.ColumnIndex).Tag, ColumnInfo)
        If info.Mask = MaskEnum.Numeric AndAlso Not (Char.IsDigit(e.KeyChar) OrElse Char.IsControl(e.KeyChar) OrElse e.KeyChar = "."c OrElse e.KeyChar = "-"c) Then
            e.Handled = True
        End If
    End Sub
#End Region

#Region "Printing"
    Public ReadOnly Property PageSetup() As PageSetup
        Get
            Return mPageSetup
        End Get
    End Property

    Private Function PrintDocument() As PrintDocument
        If Document Is Nothing Then
            Document = New PrintDocument()
            Document.DocumentName = Name
        End If
        Return Document
    End Function

    ' Puts the PageSetup's orientation and margins (inches) on the document's page settings.
    Private Sub ApplyPageSetup()
        Dim settings As PageSettings = PrintDocument().DefaultPageSettings
        settings.Landscape = mPageSetup.Landscape
        settings.Margins = New Margins(CInt(mPageSetup.LeftMargin * 100), CInt(mPageSetup.RightMargin * 100), CInt(mPageSetup.TopMargin * 100), CInt(mPageSetup.BottomMargin * 100))
    End Sub

    ''' <summary>Shows the page setup dialog; settings confirmed with OK change the PageSetup.</summary>
    Public Function ShowPageSetupDialog() As DialogResult
        ApplyPageSetup()
        Using dialog As New PageSetupDialog()
            dialog.Document = PrintDocument()
            Dim result As DialogResult = dialog.ShowDialog(Me)
            If result = DialogResult.OK Then
                Dim settings As PageSettings = PrintDocument().DefaultPageSettings
                mPageSetup.Landscape = settings.Landscape
                mPageSetup.LeftMargin = settings.Margins.Left / 100.0F
                mPageSetup.RightMargin = settings.Margins.Right / 100.0F
                mPageSetup.TopMargin = settings.Margins.Top / 100.0F
                mPageSetup.BottomMargin = settings.Margins.Bottom / 100.0F
            End If
            Return result
        End Using
    End Function

    ''' <summary>Shows the grid's pages in a print preview window.</summary>
    Public Sub PrintPreview()
        ApplyPageSetup()
        Using dialog As New PrintPreviewDialog()
            dialog.Document = PrintDocument()
            dialog.Width = 800
            dialog.Height = 600
            dialog.ShowDialog(Me)
        End Using
    End Sub

    ''' <summary>Prints the grid's pages on the default printer.</summary>
    Public Sub Print()
        ApplyPageSetup()
        ' Mono's preview leaves its own controller on the document, which prints nothing.
        PrintDocument().PrintController = New StandardPrintController()
        PrintDocument().Print()
    End Sub

    ' What a print shows, taken when it begins: the shown columns (the row-number column when
    ' row numbers are displayed) with their widths, and the row and header heights, all in
    ' hundredths of an inch; the pages as (first column, last column, first row, last row)
    ' once the first page tells the paper size.
    Private mPrintCols As List(Of Integer)
    Private mPrintWidths As List(Of Single)
    Private mPrintRows As Integer
    Private mRowHeight As Single
    Private mHeaderHeight As Single
    Private mPages As List(Of Integer())
    Private mPage As Integer

    Private Sub Document_BeginPrint(ByVal sender As Object, ByVal e As PrintEventArgs) Handles Document.BeginPrint
        SyncView()
        View.EndEdit()
        Dim dpi As Single = 96
        Using g As Graphics = View.CreateGraphics()
            dpi = g.DpiX
        End Using
        mPrintCols = New List(Of Integer)
        mPrintWidths = New List(Of Single)
        If mDisplayRowNumber AndAlso View.RowHeadersVisible Then
            mPrintCols.Add(0)
            mPrintWidths.Add(View.RowHeadersWidth * 100 / dpi)
        End If
        For i As Integer = 0 To View.Columns.Count - 1
            If View.Columns(i).Visible Then
                mPrintCols.Add(i + 1)
                mPrintWidths.Add(View.Columns(i).Width * 100 / dpi)
            End If
        Next
        mPrintRows = RowCount()
        mRowHeight = View.RowTemplate.Height * 100 / dpi
        mHeaderHeight = Math.Max(View.ColumnHeadersHeight, View.RowTemplate.Height) * 100 / dpi
        mPages = Nothing
        mPage = 0
    End Sub

    ' Mono's preview draws every page portrait; a landscape page is previewed on paper turned
    ' round instead.
    Private Sub Document_QueryPageSettings(ByVal sender As Object, ByVal e As QueryPageSettingsEventArgs) Handles Document.QueryPageSettings
        If Not OnMono OrElse Not Document.PrintController.IsPreview OrElse Not e.PageSettings.Landscape Then Exit Sub
        Dim turned As PageSettings = CType(e.PageSettings.Clone(), PageSettings)
        turned.Landscape = False
        turned.PaperSize = New PaperSize("Landscape", e.PageSettings.PaperSize.Height, e.PageSettings.PaperSize.Width)
        e.PageSettings = turned
    End Sub

    Private Sub Document_PrintPage(ByVal sender As Object, ByVal e As PrintPageEventArgs) Handles Document.PrintPage
        Dim zoom As Single = If(mPageSetup.Zoom > 0, mPageSetup.Zoom / 100.0F, 1.0F)
        Dim page As Rectangle = e.PageBounds
        ' Mono gives a landscape page portrait bounds.
        If e.PageSettings.Landscape AndAlso page.Width < page.Height Then page = New Rectangle(0, 0, page.Height, page.Width)
        Dim left As Single = mPageSetup.LeftMargin * 100
        Dim top As Single = mPageSetup.TopMargin * 100
        ' The room inside the margins, in unzoomed hundredths of an inch.
        Dim roomWidth As Single = (page.Width - left - mPageSetup.RightMargin * 100) / zoom
        Dim roomHeight As Single = (page.Height - top - mPageSetup.BottomMargin * 100) / zoom
        If mPages Is Nothing Then
            ' Columns are split into bands that fit across a page, rows into runs that fit
            ' down it; pages go down the rows of a band, then on to the next band.
            Dim perPage As Integer = Math.Max(1, CInt(Math.Floor((roomHeight - mHeaderHeight) / mRowHeight)))
            mPages = New List(Of Integer())
            Dim first As Integer = 0
            Do
                Dim last As Integer = first
                Dim width As Single = If(first < mPrintCols.Count, mPrintWidths(first), 0)
                While last + 1 < mPrintCols.Count AndAlso width + mPrintWidths(last + 1) <= roomWidth
                    last += 1
                    width += mPrintWidths(last)
                End While
                Dim firstRow As Integer = 1
                Do
                    mPages.Add(New Integer() {first, last, firstRow, Math.Min(firstRow + perPage - 1, mPrintRows)})
                    firstRow += perPage
                Loop While firstRow <= mPrintRows
                first = last + 1
            Loop While first < mPrintCols.Count
        End If

        Dim band() As Integer = mPages(mPage)
        Dim bandWidth As Single = 0
        For i As Integer = band(0) To Math.Min(band(1), mPrintCols.Count - 1)
            bandWidth += mPrintWidths(i)
        Next
        Dim blockHeight As Single = mHeaderHeight + Math.Max(0, band(3) - band(2) + 1) * mRowHeight
        Dim x0 As Single = left
        Dim y0 As Single = top
        If mPageSetup.CenterHorizontally Then x0 += Math.Max(0, roomWidth - bandWidth) * zoom / 2
        If mPageSetup.CenterVertically Then y0 += Math.Max(0, roomHeight - blockHeight) * zoom / 2

        ' Everything is placed in hundredths of an inch times zoom times unit. Mono's printing
        ' (not its preview) places text as if those were points and draws fonts a third too big,
        ' so there the page unit is the point and fonts are made three quarters as big.
        Dim g As Graphics = e.Graphics
        Dim unit As Single = 1
        Dim fontScale As Single = zoom
        If OnMono AndAlso Not Document.PrintController.IsPreview Then
            g.PageUnit = GraphicsUnit.Point
            unit = 0.72F
            fontScale = zoom * 0.75F
        End If
        Dim scale As Single = zoom * unit
        Using format As New StringFormat(StringFormatFlags.NoWrap), _
              printFont As New Font(Font.FontFamily, Font.Size * fontScale, Font.Style), _
              pen As New Pen(View.GridColor), _
              headerBrush As New SolidBrush(Color.FromArgb(230, 230, 230))
            format.LineAlignment = StringAlignment.Center
            format.Trimming = StringTrimming.EllipsisCharacter
            Dim x As Single = 0
            For i As Integer = band(0) To Math.Min(band(1), mPrintCols.Count - 1)
                Dim col As Integer = mPrintCols(i)
                Dim w As Single = mPrintWidths(i)
                format.Alignment = StringAlignment.Near
                If col > 0 AndAlso View.Columns(col - 1).HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter Then format.Alignment = StringAlignment.Center
                For row As Integer = band(2) - 1 To band(3)
                    ' Row band(2) - 1 stands for the header row.
                    Dim y As Single = If(row < band(2), 0, mHeaderHeight + (row - band(2)) * mRowHeight)
                    Dim h As Single = If(row < band(2), mHeaderHeight, mRowHeight)
                    Dim box As New RectangleF(x0 * unit + x * scale, y0 * unit + y * scale, w * scale, h * scale)
                    If row < band(2) OrElse col = 0 Then g.FillRectangle(headerBrush, box)
                    g.DrawString(CellText(If(row < band(2), 0, row), col), printFont, Brushes.Black, RectangleF.Inflate(box, -2 * scale, 0), format)
                    If mPageSetup.PrintGridLines Then g.DrawRectangle(pen, box.X, box.Y, box.Width, box.Height)
                    format.Alignment = StringAlignment.Near
                Next
                x += w
            Next
        End Using
        mPage += 1
        e.HasMorePages = mPage < mPages.Count
    End Sub
#End Region
End Class

''' <summary>A cell of a Grid; also what Grid.ActiveCell returns.</summary>
Public Class Cell
    Private ReadOnly mGrid As Grid
    Private ReadOnly mRow As Integer
    Private ReadOnly mCol As Integer

    Friend Sub New(ByVal grid As Grid, ByVal row As Integer, ByVal col As Integer)
        mGrid = grid
        mRow = row
        mCol = col
    End Sub

    Public ReadOnly Property Row() As Integer
        Get
            Return mRow
        End Get
    End Property

    Public ReadOnly Property Col() As Integer
        Get
            Return mCol
        End Get
    End Property

    ''' <summary>The text the cell shows ("" for Null).</summary>
    Public ReadOnly Property Text() As String
        Get
            Return mGrid.CellText(mRow, mCol)
        End Get
    End Property

    Public Property Alignment() As AlignmentEnum
        Get
            Return If(Style() IsNot Nothing AndAlso Style().Alignment = DataGridViewContentAlignment.MiddleCenter, AlignmentEnum.CenterCenter, AlignmentEnum.LeftMiddle)
        End Get
        Set(ByVal value As AlignmentEnum)
            If Style() Is Nothing Then Exit Property
            Style().Alignment = If(value = AlignmentEnum.CenterCenter, DataGridViewContentAlignment.MiddleCenter, DataGridViewContentAlignment.MiddleLeft)
        End Set
    End Property

    ' Row 0 is styled by its column's header cell, other rows by the DataGridView cell.
    Private Function Style() As DataGridViewCellStyle
        mGrid.SyncView()
        Dim view As DataGridView = mGrid.View
        If mCol < 1 OrElse mCol > view.Columns.Count OrElse mRow < 0 OrElse mRow > view.Rows.Count Then Return Nothing
        If mRow = 0 Then Return view.Columns(mCol - 1).HeaderCell.Style
        Return view.Rows(mRow - 1).Cells(mCol - 1).Style
    End Function

    ''' <summary>Makes the cell active, scrolls to it and raises RowColChange.</summary>
    Public Sub SetFocus()
        mGrid.SyncView()
        mGrid.SetActive(mRow, mCol)
    End Sub
End Class

''' <summary>A column of a Grid; column 0 is the row-number column.</summary>
Public Class Column
    Private ReadOnly mGrid As Grid
    Private ReadOnly mIndex As Integer

    Friend Sub New(ByVal grid As Grid, ByVal index As Integer)
        mGrid = grid
        mIndex = index
    End Sub

    Private Function DataColumn() As DataGridViewColumn
        Return mGrid.View.Columns(mIndex - 1)
    End Function

    Private Function Info() As Grid.ColumnInfo
        Return CType(DataColumn().Tag, Grid.ColumnInfo)
    End Function

    ''' <summary>Width in pixels.</summary>
    Public Property Width() As Integer
        Get
            If mIndex = 0 Then Return mGrid.View.RowHeadersWidth
            Return DataColumn().Width
        End Get
        Set(ByVal value As Integer)
            If mIndex = 0 Then
                mGrid.View.RowHeadersWidth = value
            Else
                DataColumn().Width = value
            End If
        End Set
    End Property

    Public Property Visible() As Boolean
        Get
            If mIndex = 0 Then Return mGrid.View.RowHeadersVisible
            Return DataColumn().Visible
        End Get
        Set(ByVal value As Boolean)
            If mIndex = 0 Then
                mGrid.View.RowHeadersVisible = value
            Else
                mGrid.SetColumnVisible(DataColumn(), value)
            End If
        End Set
    End Property

    Public Property Mask() As MaskEnum
        Get
            Return Info().Mask
        End Get
        Set(ByVal value As MaskEnum)
            Info().Mask = value
            mGrid.View.InvalidateColumn(mIndex - 1)
        End Set
    End Property

    ''' <summary>Digits shown after the point in a Numeric column.</summary>
    Public Property DecimalLength() As Integer
        Get
            Return Info().DecimalLength
        End Get
        Set(ByVal value As Integer)
            Info().DecimalLength = value
            mGrid.View.InvalidateColumn(mIndex - 1)
        End Set
    End Property
End Class

''' <summary>Page layout for Grid.Print and Grid.PrintPreview; margins in inches, Zoom in percent.</summary>
Public Class PageSetup
    Public Property TopMargin() As Single = 1
    Public Property BottomMargin() As Single = 1
    Public Property LeftMargin() As Single = 1
    Public Property RightMargin() As Single = 1
    Public Property PrintGridLines() As Boolean = True
    Public Property CenterHorizontally() As Boolean
    Public Property CenterVertically() As Boolean
    Public Property Landscape() As Boolean
    Public Property Zoom() As Integer = 100
End Class
