Option Explicit On 

#Region "Imports statements"

Imports System.Drawing.Printing
Imports System.Windows.Forms
Imports System.Data
Imports System.Drawing

#End Region

''' <summary>
''' Prints DataGrid to user-configurable printer.
''' </summary>
Public Class DataGridPrint

    Inherits System.Drawing.Printing.PrintDocument

#Region " Class variables "

    ' Used by the PrintDocPage event to determine current page.
    Private mPageCount As Integer = 0

    ' Used to determine number of pages across/down
    Private mPagesHigh As Short = 1
    Private mPagesWide As Short = 1

    ' Used to determine number of rows per page
    Private mRowHeight As Double
    Private mHeaderRowHeight As Double

    ' Used to determine the columns per page.
    Private mColumnRange(,) As Short
    ''' <summary>
    ''' The first page leaves room for the title and headings, but later pages only do so when those
    ''' are set to repeat. The two counts can therefore differ.
    ''' </summary>
    Private mRowsFirstPage As Integer
    Private mRowsPerPage As Integer

    ' Used to determine the rows and columns to print.
    Private mColumnFrom As Short
    Private mColumnTo As Short
    Private mRowFrom As Short
    Private mRowTo As Short

    ' The Windows Forms DataGrid control to print.
    Private mDataGrid As MegaDataGridView

    ' The datasource of the data grid to be printed.
    Private mDataSet As DataSet
    Private mDataTable As DataTable = Nothing
    ' The table index of the datasource. When a data grid
    ' displays a dataset it has only one table; however,
    ' a dataset can have multiple tables in which this
    ' index is significant.
    Private mTableIndex As Integer = 0

    ' Visual aspects of the printout.
    Private dgColumnStyles As GridColumnStylesCollection
    Private mPrintGridLines As Boolean = True
    Private mReportTitle As String
    Private mGridFont As Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
    ''' <summary>
    ''' Held as Object, so the .height reads on it below are late-bound. It must hold a Font.
    ''' </summary>
    Private mTitleFont As Object = New Font("Microsoft Sans Serif", 12, FontStyle.Bold Or FontStyle.Underline)
    Private mHeaderFont As Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
    Private mRepeatColumnHeadings As Boolean = True
    Private mRepeatTitle As Boolean = False
    Private mPrintDate As Boolean = False
    Private mPrintPageNumber As Boolean = False

    ' Operating variables
    Private xScale As Double
    Private yScale As Double
    Private PageWidth As Double
    Private PageHeight As Double
    Private ColCount As Integer
    Private ColHeadings() As String
    Private ColWidths() As Integer
    Private TitleHeight As Double = 0
    Private HorizAlign() As HorizontalAlignment
    Private DataTypes() As System.Type
    ''' <summary>
    ''' Once HeaderFont is set, GridFont stops copying its value into the header font.
    ''' </summary>
    Private HeaderFontSet As Boolean = False

#End Region

#Region "Printer Properties"

    ' The - datasource's table index
    '-------------------------------
    Public WriteOnly Property TableIndex() As Integer
        Set(ByVal Value As Integer)
            ' Read only by the first IsDataThere call, so setting it later has no effect.
            mTableIndex = Value
        End Set
    End Property
    '---------------------------------------
    ' Property: Printer - PrintPageNumber
    '---------------------------------------

    Public Property PrintPageNumber() As Boolean
        Get
            Return mPrintPageNumber
        End Get
        Set(ByVal Value As Boolean)
            mPrintPageNumber = Value
        End Set
    End Property
    '-------------------------------
    ' Property: Printer - PrintDate
    '-------------------------------

    Public Property PrintDate() As Boolean
        Get
            Return mPrintDate
        End Get
        Set(ByVal Value As Boolean)
            mPrintDate = Value
        End Set
    End Property
    '---------------------------------------------
    ' Property: Printer - RepeatTitleAndDateLines
    '---------------------------------------------

    Public Property RepeatTitle() As Boolean
        Get
            Return mRepeatTitle
        End Get
        Set(ByVal Value As Boolean)
            mRepeatTitle = Value
        End Set
    End Property
    '------------------------------------------
    ' Property: Printer - RepeatColumnHeadings
    '------------------------------------------

    Public Property RepeatColumnHeadings() As Boolean
        Get
            Return mRepeatColumnHeadings
        End Get
        Set(ByVal Value As Boolean)
            mRepeatColumnHeadings = Value
        End Set
    End Property
    '---------------------------------
    ' Property: Printer - PrintGridLines
    '---------------------------------

    Public Property PrintGridLines() As Boolean
        Get
            Return mPrintGridLines
        End Get
        Set(ByVal Value As Boolean)
            mPrintGridLines = Value
        End Set
    End Property

    '------------------------------------
    ' Property: Printer - ReportTitle
    '------------------------------------

    Public Property ReportTitle() As String
        Get
            Return mReportTitle
        End Get
        Set(ByVal Value As String)
            mReportTitle = Value
        End Set
    End Property

    '-----------------------------------------------------
    ' Property: Printer - ColumnHeadingFont (Font object)
    '-----------------------------------------------------

    Public Property HeaderFont() As Font
        Get
            Return mHeaderFont
        End Get
        Set(ByVal Value As Font)
            mHeaderFont = Value
            '  Prevents overwriting in GridFont property
            HeaderFontSet = True
        End Set
    End Property

    '--------------------------------------------
    ' Property: Printer - GridFont (Font Object)
    '--------------------------------------------

    Public Property GridFont() As Font
        Get
            Return mGridFont
        End Get
        Set(ByVal Value As Font)
            mGridFont = Value
            If Not HeaderFontSet Then
                mHeaderFont = Value
            End If
        End Set
    End Property

    '-----------------------------------------------------
    ' Property: Printer - TitleFont (VB6 font object)
    '-----------------------------------------------------

    Public Property TitleFont() As Font
        Get
            Return mTitleFont
        End Get
        Set(ByVal Value As Font)
            mTitleFont = Value
        End Set
    End Property

#End Region

#Region " Sub New "

    ''' <summary>
    ''' mDataSet starts as Nothing so the first IsDataThere call loads the table.
    ''' </summary>
    Public Sub New(ByVal GridToPrint As MegaDataGridView)
        MyBase.New()

        '*************************************************************************
        '  The Datagrid object being printed should be visible when contructing a 
        '  new instance of the DataGridPrinter class.
        '*************************************************************************

        mDataGrid = GridToPrint

        '*************************************************************************
        ' Note that the datasource property of the Datagrid may not be a Dataset.
        ' You may have to overload this and take another datatype argument in the 
        ' constructor.
        '*************************************************************************
        mDataSet = Nothing

    End Sub
#End Region

#Region " PageSetUp "

    Public Sub PageSetUp()

        '*************************************************
        ' Shows default page setup dialog.
        '*************************************************

        Dim PageDialog As Windows.Forms.PageSetupDialog

        ' Create instance of the dialog.
        PageDialog = New System.Windows.Forms.PageSetupDialog()

        ' Set the documents to be printed.
        PageDialog.Document = Me

        '  Initialize dialog's PageSettings property to the default.
        PageDialog.PageSettings = Me.DefaultPageSettings

        ' Initialize dialog's PrinterSettings property to default.
        PageDialog.PrinterSettings = Me.PrinterSettings

        ' Settings are copied back only on OK. Cancel keeps the previous ones.
        If PageDialog.ShowDialog() = DialogResult.OK Then
            PrinterSettings = PageDialog.PrinterSettings
            Me.DefaultPageSettings = PageDialog.PageSettings
        End If

        ' Dispose of the dialog.
        PageDialog.Dispose()
    End Sub
#End Region

#Region " PrintPreview "

    Public Sub PrintPreview()

        '************************************************* 
        ' Show PrintPreview for control.
        '*************************************************

        If Me.IsDataThere Then
            Dim PreviewDialog As Windows.Forms.PrintPreviewDialog

            ' Create instance of dialog.
            PreviewDialog = New System.Windows.Forms.PrintPreviewDialog

            ' Set the document to be previewed.
            PreviewDialog.Document = Me
            ' Preview always switches the document to landscape before the pages are laid out.
            PreviewDialog.Document.DefaultPageSettings.Landscape = True

            ' Invoke dialog.
            PreviewDialog.ShowDialog()

            ' Remove the dialog from memory.

            PreviewDialog.Dispose()
        End If

    End Sub

#End Region

#Region " PrintDataGrid "

    Public Sub PrintDataGrid()

        '* Prints the current dataset bound to the Datagrid

        If Me.IsDataThere Then

            Dim PrintDialog As Windows.Forms.PrintDialog

            ' Create instance of dialog.
            PrintDialog = New System.Windows.Forms.PrintDialog

            ' Set the document to be printed.
            PrintDialog.Document = Me


            ' Initialized state of Print dialog
            PrintDialog.PrinterSettings = PrinterSettings

            If PrintDialog.ShowDialog() = DialogResult.OK Then
                PrinterSettings = PrintDialog.PrinterSettings
                Me.DefaultPageSettings.Landscape = True

                Print()
            End If

            PrintDialog.Dispose()

        End If

    End Sub

#End Region

#Region " Sub GetColCount "

    Private Function GetColCount() As Integer

        '*************************************************************************************
        '* In contrast to the Access code I populate arrays of column headings and widths so
        '* that the architecture can remain constant if the underlying dataset changes.
        '*************************************************************************************

        Dim I As Integer
        Dim upperBound As Integer = mDataTable.Columns.Count - 1
        ' HorizAlign is only sized here, so every entry stays Left (0) and AdjustAlignment returns
        ' an offset of 0.
        ReDim ColHeadings(upperBound), ColWidths(upperBound), HorizAlign(upperBound), _
              DataTypes(upperBound)
        Try
            For I = 0 To upperBound
                ColWidths(I) = mDataGrid.Columns(I).Width
                If ColWidths(I) > 0 Then
                    'DateTime columns generally have zero standard width and aren't shown in the report
                    ColHeadings(I) = mDataGrid.Columns(I).HeaderText
                End If
            Next
        Catch argOutRangeExp As ArgumentOutOfRangeException
            upperBound = I - 1
        Catch exp As Exception
        End Try

        Return upperBound

    End Function
#End Region

#Region "Sub IsDataThere"

    ''' <summary>
    ''' The first call binds to frmMain.DsCustomers and the table at mTableIndex. Later calls only
    ''' check whether that table was found, so a missing dataset or an out-of-range index gives
    ''' False on every call.
    ''' </summary>
    Private Function IsDataThere() As Boolean

        '* Checks to see if there actually is data in the dataset bound to the datagrid.
        Dim returnValue As Boolean = False

        If mDataSet Is Nothing Then
            Try
                mDataSet = frmMain.DsCustomers
                Try
                    If mTableIndex < mDataSet.Tables.Count Then
                        mDataTable = mDataSet.Tables.Item(mTableIndex)
                        returnValue = True
                    End If
                Catch exp As Exception
                    ' Eat it - benign
                End Try
            Catch exp As Exception
                ' Eat it - benign
            End Try
        Else
            If mDataTable IsNot Nothing Then
                returnValue = True
            End If
        End If

        Return returnValue

    End Function


#End Region

#Region "Sub CalcPageCols"

    '-------------------------------
    ' Sub: Calculate page and cols
    '-------------------------------

    Private Sub CalcPageCols()

        '*****************************************************************************
        '* Column calc needs to follow the Access 97/2000 level of functionality
        '*****************************************************************************

        Dim pageRow As Short
        Dim rowPage As Short

        ' Pages run across the column bands first, then down. With 3 bands, page 5 gives Int(5/3)
        ' = 1 and 5 Mod 3 = 2, which is band 2 of page row 2. Page 6 gives 2 and 0, which maps to
        ' band 3 of page row 2.
        pageRow = CShort(Int(mPageCount / mPagesWide))
        rowPage = CShort(mPageCount Mod mPagesWide)

        If rowPage = 0 Then
            rowPage = mPagesWide
        Else
            pageRow += 1
        End If

        ' mColumnRange is indexed from 1, and row 0 is unused.
        mColumnFrom = mColumnRange(rowPage, 0)
        mColumnTo = mColumnRange(rowPage, 1)

        If pageRow = 1 Then
            mRowFrom = 0
            mRowTo = CShort(mRowsFirstPage - 1)
        Else
            ' For example, with 54 rows on the first page and 58 after, page row 3 covers rows 112
            ' to 169. Row indices are Short, so CShort throws OverflowException past row 32,767.
            mRowFrom = CShort((pageRow - 2) * mRowsPerPage + _
                                   mRowsFirstPage)
            mRowTo = CShort(mRowFrom + mRowsPerPage - 1)
        End If

        ' The last page row is clamped to the table's last row.
        If mRowTo > mDataTable.Rows.Count - 1 Then
            mRowTo = CShort(mDataTable.Rows.Count - 1)
        End If

    End Sub

#End Region

#Region " PrintDocPage "

    ''' <summary>
    ''' The layout is worked out once per job on the first call, and then each call draws one page.
    ''' All geometry is in printer device pixels. Y and yOrigin track the horizontal position, and
    ''' xOrigin tracks the vertical one.
    ''' </summary>
    Private Sub PrintDocPage(ByVal Sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles MyBase.PrintPage

        '*********************************************************
        '* The Printpage event handler contains the main printing 
        '* routine.
        '*********************************************************

        Dim Col As Integer
        Dim RowRegion As Region
        Dim RowRect As Rectangle

        ' Set the unit of measurement for this graphics object 
        ' to pixels.
        e.Graphics.PageUnit = GraphicsUnit.Pixel

        ' When do things that only need to be done once?
        If mPageCount = 0 Then


            '****************************************************************************
            '* Get data from dataset on its first call to print - get its count
            '* Get column details on the dataset
            '****************************************************************************

            ColCount = GetColCount()

            '*****************************************************************************************
            '* Code here reverses the screen functions for evaluating the number of twips in an inch
            '*****************************************************************************************


            Dim formGraphics As System.Drawing.Graphics
            Dim formObj As System.Windows.Forms.Form
            formObj = New System.Windows.Forms.Form
            formGraphics = formObj.CreateGraphics()
            ' Grid widths are in screen pixels, and this scales them to printer pixels. For
            ' example, a 600 dpi printer over a 96 dpi screen gives 6.25, so a 100-pixel column
            ' prints 625 pixels wide.
            xScale = e.Graphics.DpiX / formGraphics.DpiX
            yScale = e.Graphics.DpiY / formGraphics.DpiY

            Dim First() As Short = New Short(1) {}
            Dim Last() As Short = New Short(1) {}

            mPagesWide = 1
            mPagesHigh = 1

            With DefaultPageSettings
                ' PaperSize and Margins are in hundredths of an inch. For example, 850 x 1100
                ' paper with 100 margins leaves 650 x 900, which at 600 dpi is 3900 x 5400 pixels.
                PageHeight = .PaperSize.Height _
                               - (.Margins.Top + .Margins.Bottom)
                PageWidth = .PaperSize.Width _
                               - (.Margins.Left + .Margins.Right)
                PageHeight = PageHeight / 100 * e.Graphics.DpiY
                PageWidth = PageWidth / 100 * e.Graphics.DpiX
            End With

            ' PaperSize is given in portrait, so landscape swaps the printable width and height
            ' along with the DPI pair used for scaling.
            If DefaultPageSettings.Landscape Then
                Dim temp As Double = PageHeight
                PageHeight = PageWidth
                PageWidth = temp
                xScale = e.Graphics.DpiY / formGraphics.DpiX
                yScale = e.Graphics.DpiX / formGraphics.DpiY

            End If
            formGraphics.Dispose()
            formObj.Dispose()

            ' Initialize the values

            First(1) = 0

            '****************************************************************************
            ' Calculate number of columns and pages.
            '****************************************************************************

            Dim runWidth As Double
            Dim W As Double

            ' ColCount is an upper index, so the loop is inclusive. Visible columns are packed
            ' greedily, and one that would reach the page width starts the next band. For example,
            ' scaled widths 1500, 1500, 1500 on a 3900-pixel page: the first two fit in 3000, and
            ' the third starts band 2. A column wider than the page still gets a band of its own.
            For Col = 0 To ColCount
                If ColWidths(Col) > 0 Then
                    W = ColWidths(Col) * xScale
                    If runWidth + W < PageWidth Then
                        runWidth += W
                        Last(mPagesWide) = CShort(Col)
                    Else
                        mPagesWide += 1
                        runWidth = W
                        ReDim Preserve First(mPagesWide), Last(mPagesWide)
                        First(mPagesWide) = CShort(Col)
                        Last(mPagesWide) = CShort(Col)
                    End If

                End If
            Next Col

            ' Row 0 stays unused so band numbers from CalcPageCols index it directly.
            ReDim mColumnRange(mPagesWide, 1)

            For Col = 1 To mPagesWide
                mColumnRange(Col, 0) = First(Col)
                mColumnRange(Col, 1) = Last(Col)
            Next Col

            '****************************************************************************
            ' Calculate number of rows on page and the number of pages
            '****************************************************************************

            'Column widths on Access reports are in characters, not so .NET

            mRowHeight = mGridFont.Height * yScale * 1.2
            ' Rows are 1.2 times the scaled font height. For example, a 13-pixel font at scale
            ' 6.25 gives 97.5.
            mHeaderRowHeight = mHeaderFont.Height * yScale * 1.2

            ' Nothing compares as an empty string, so only a non-empty title reserves space.
            If mReportTitle > "" Then
                TitleHeight = mTitleFont.height * yScale * 1.5
            Else
                TitleHeight = 0
            End If

            Dim pageHeightLong As Double = PageHeight - TitleHeight
            If mDataGrid.ColumnHeadersVisible Then pageHeightLong -= mHeaderRowHeight
            ' \ rounds both Doubles to Long before dividing, so 5302.5 \ 97.5 becomes 5302 \ 98 =
            ' 54.
            mRowsFirstPage = CInt(pageHeightLong \ mRowHeight)

            pageHeightLong = PageHeight
            If mRepeatTitle Then pageHeightLong -= TitleHeight
            If mRepeatColumnHeadings And mDataGrid.ColumnHeadersVisible Then pageHeightLong -= mHeaderRowHeight

            mRowsPerPage = CInt(pageHeightLong \ mRowHeight)

            ' Calculate the number of pages
            Dim remainder As Integer = mDataTable.Rows.Count
            ' An empty table still gives one page high, so the title and headings print. For
            ' example, with 100 rows at 54 and then 58 per page, 46 remain after page row 1,
            ' giving 2 page rows.
            mPagesHigh = 1
            Do While remainder > 0
                If mPagesHigh = 1 Then
                    remainder -= mRowsFirstPage
                Else
                    remainder = remainder - mRowsPerPage
                End If
                If remainder > 0 Then
                    mPagesHigh += 1
                End If
            Loop

        End If


        ' Counted before CalcPageCols, which expects page numbers from 1.
        mPageCount += 1
        CalcPageCols()

        ' Margins are converted from hundredths of an inch to device pixels. xOrigin moves down
        ' the page as the title, headings and rows are drawn.
        Dim xOrigin As Double

        If DefaultPageSettings.Landscape Then
            xOrigin = DefaultPageSettings.Margins.Left / 100 * e.Graphics.DpiX
        Else
            xOrigin = DefaultPageSettings.Margins.Top / 100 * e.Graphics.DpiY
        End If

        Dim yOrigin As Double

        If DefaultPageSettings.Landscape Then
            yOrigin = DefaultPageSettings.Margins.Bottom / 100 * e.Graphics.DpiY
        Else
            yOrigin = DefaultPageSettings.Margins.Left / 100 * e.Graphics.DpiX
        End If

        Dim Y As Double = yOrigin
        Dim L As Integer
        Dim TitleLeft As Double
        'print the title on the first page, or repeated when required
        If mReportTitle > "" Then
            ' Printed on page 1, and with RepeatTitle on every page of the first column band.
            If mPageCount = 1 Or _
               (mRepeatTitle = True And mColumnFrom = 0) Then
                L = CInt(e.Graphics.MeasureString(mReportTitle, mTitleFont).Width)
                ' Centred in the printable width, and clamped to 0 when the title is wider. For
                ' example, a 5400 width with an 1800 title gives 1800.
                TitleLeft = (PageWidth - L) / 2
                If TitleLeft < 0 Then TitleLeft = 0
                e.Graphics.DrawString(mReportTitle, _
                                       mTitleFont, _
                                       Brushes.Black, _
                                       yOrigin + TitleLeft, _
                                       xOrigin)
            End If

            If mRepeatTitle Or mRowFrom = 0 Then
                xOrigin += mTitleFont.height * yScale * 1.5
            End If

        End If

        'print the column headings on the first page, or repeated when required
        If ((mRowFrom = 0) Or mRepeatColumnHeadings) And mDataGrid.ColumnHeadersVisible Then
            Y = yOrigin
            For Col = mColumnFrom To mColumnTo
                If ColWidths(Col) > 0 Then
                    RowRect = New Rectangle( _
                                CInt(Y), _
                                CInt(xOrigin), _
                                CInt(ColWidths(Col) * xScale), _
                                CInt(mHeaderRowHeight))
                    RowRegion = New Region(RowRect)
                    ' Clipping to the cell cuts off text that is wider than its column.
                    e.Graphics.Clip = RowRegion
                    RowRegion.Dispose()
                    If Col = mColumnTo Then
                        ' DrawRectangle covers one pixel past the width, so the last cell is
                        ' narrowed to keep its right border inside the clip. Inner edges are drawn
                        ' by the next cell's left border.
                        RowRect.Width -= 1
                    End If
                    e.Graphics.FillRectangle( _
                        Brushes.LightGray, _
                        RowRect)

                    If mPrintGridLines Then
                        e.Graphics.DrawRectangle( _
                            Pens.DarkGray, RowRect)
                    End If
                End If

                Dim OffsetX As Double = AdjustAlignment( _
                       ColHeadings(Col), _
                       RowRect.Width, _
                       e.Graphics, _
                       HorizAlign(Col), _
                       mHeaderFont)

                e.Graphics.DrawString(ColHeadings(Col), _
                                       mHeaderFont, _
                                       Brushes.Black, _
                                       Y + OffsetX, _
                                       xOrigin)
                ' Advances by the unshaved scaled width, so the next cell shares this one's edge.
                Y += ColWidths(Col) * xScale
            Next Col

            xOrigin += mHeaderRowHeight
        End If

        ' Print the rows

        Dim currRow As DataRow
        For Row As Integer = mRowFrom To mRowTo
            Y = yOrigin

            currRow = mDataTable.Rows(Row)

            For Col = mColumnFrom To mColumnTo
                If ColWidths(Col) > 0 Then
                    RowRect = New Rectangle( _
                                CInt(Y), _
                                CInt(xOrigin), _
                                CInt(ColWidths(Col) * xScale), _
                                CInt(mRowHeight))
                    RowRegion = New Region(RowRect)
                    e.Graphics.Clip = RowRegion
                    RowRegion.Dispose()
                    If Col = mColumnTo Then
                        RowRect.Width -= 1
                        'only shave off of the bottom row, so as not to restrict title and col headings
                    End If
                    ' The same applies to the bottom border on the page's last row.
                    If Row = mRowTo Then
                        RowRect.Height -= 1
                    End If

                    If mPrintGridLines Then
                        e.Graphics.DrawRectangle( _
                            Pens.LightGray, RowRect)
                    End If

                    ' A deleted row keeps its cell outline but no text. Reading its values would
                    ' throw DeletedRowInaccessibleException.
                    If currRow.RowState <> DataRowState.Deleted Then
                        Dim OffsetX As Double = AdjustAlignment( _
                               currRow(Col).ToString, _
                               RowRect.Width, _
                               e.Graphics, _
                               HorizAlign(Col), _
                               mGridFont)
                        ' currRow(Col) reads the table column at the grid's column index.
                        e.Graphics.DrawString(currRow(Col).ToString, _
                                               mGridFont, _
                                               Brushes.Black, _
                                               Y + OffsetX, _
                                               xOrigin)
                    End If

                    Y += ColWidths(Col) * xScale
                End If
            Next Col

            xOrigin += mRowHeight
        Next Row

        ' The job ends after bands across times page rows, for example 3 x 2 = 6 pages.
        If mPageCount >= (mPagesHigh * mPagesWide) Then

            e.HasMorePages = False

        Else

            e.HasMorePages = True

        End If


    End Sub

#End Region

#Region " BeginDocPrint "

    ''' <summary>
    ''' Resetting here makes each preview or print recompute the layout from page 1.
    ''' </summary>
    Private Sub BeginDocPrint(ByVal Sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles MyBase.BeginPrint

        '*************************************************************************************
        '* Resets the page count at the start of each print job
        '*************************************************************************************

        mPageCount = 0

    End Sub

#End Region
    ''' <summary>
    ''' Returns the offset of the text from the cell's left edge. Right alignment takes the slack
    ''' and Center takes half of it. Text wider than the cell gives 0 and is clipped on the right.
    ''' For example, a 600-pixel cell with 250-pixel text gives 350 right and 175 centre.
    ''' </summary>
    Private Function AdjustAlignment(ByVal PrintString As String, _
                                     ByVal PrintWidth As Integer, _
                                     ByVal GraphicObject As Graphics, _
                                     ByVal HorizAlignment As HorizontalAlignment, _
                                     ByVal PrintFont As Font) As Double

        '*************************************************************************************
        '* Adjust alignment of text by evaluating the width of the text and subtracting that
        '* from the width of the column in which it is placed. This is then returned as an
        '* X Offset to be used in printing the text
        '*************************************************************************************

        Dim xOffset As Double = 0

        Select Case HorizAlignment
            Case HorizontalAlignment.Left
            Case Else
                xOffset = GraphicObject.MeasureString( _
                              PrintString, _
                              PrintFont).Width
                xOffset = PrintWidth - xOffset
                If xOffset < 0 Then
                    xOffset = 0
                End If

                If HorizAlignment = HorizontalAlignment.Center Then
                    ' \ rounds to Long first, so 351.6 becomes 352 \ 2 = 176.
                    xOffset = xOffset \ 2
                End If
        End Select

        Return xOffset

    End Function
End Class
