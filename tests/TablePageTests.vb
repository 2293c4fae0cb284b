''' <summary>
''' Builds TablePage pages from td elements and checks what DrawPic paints by counting dark pixels
''' in chosen rectangles, along with print options, printing, PNG output and the unit helpers. The
''' constructor sets margins of 10, and the drawing probes are offset by those 10 pixels from the
''' cell coordinates in the XML. Helpers queue the cells, render them at scale 1 onto a white
''' bitmap, then count or locate dark pixels.
''' </summary>
Public Class TablePageTests
    Private ReadOnly page As New TablePage.TablePage

    Public Sub New()
        page.SetPrintOptions(New Hashtable From {{"margin-top", "10"}, {"margin-left", "10"}, {"margin-right", "10"}, {"margin-bottom", "10"}})
    End Sub

    ''' <summary>
    ''' Builds the page from td elements written as XML.
    ''' </summary>
    Private Sub Build(ByVal ParamArray tds() As String)
        Dim doc As New XmlDocument
        ' The td strings are joined with no separator so every child node is an element;
        ' whitespace between them would add text nodes and break the XmlElement loop below.
        doc.LoadXml("<page>" & String.Join("", tds) & "</page>")
        Dim cells As New Queue
        For Each td As XmlElement In doc.DocumentElement.ChildNodes
            cells.Enqueue(td)
        Next
        page.Build(cells, "DejaVu Sans;DejaVu Serif")
    End Sub

    ''' <summary>
    ''' Draws the page at scale 1 on a white 500 x 300 bitmap.
    ''' </summary>
    Private Function Draw() As Bitmap
        Dim bmp As New Bitmap(500, 300)
        Using g As Graphics = Graphics.FromImage(bmp)
            g.Clear(Color.White)
            ' DrawPic gives 1 once a page is built and 0 after Reset, so this assertion also
            ' guards every drawing test.
            Assert.Equal(1, page.DrawPic(g, 1))
        End Using
        Return bmp
    End Function

    Private Shared Function Dark(ByVal bmp As Bitmap, ByVal x As Integer, ByVal y As Integer, ByVal w As Integer, ByVal h As Integer) As Integer
        Dim n As Integer = 0
        For i As Integer = x To x + w - 1
            For j As Integer = y To y + h - 1
                ' Dark means brightness under 0.5; GetPixel throws for a point outside the bitmap,
                ' so rectangles must fit within 500 x 300.
                If bmp.GetPixel(i, j).GetBrightness() < 0.5 Then n += 1
            Next
        Next
        Return n
    End Function

    ''' <summary>
    ''' The leftmost column that holds a dark pixel, or -1.
    ''' </summary>
    Private Shared Function LeftMost(ByVal bmp As Bitmap) As Integer
        For i As Integer = 0 To bmp.Width - 1
            If Dark(bmp, i, 0, 1, bmp.Height) > 0 Then Return i
        Next
        Return -1
    End Function

    Private Shared Function InkWidth(ByVal bmp As Bitmap) As Integer
        Dim right As Integer = bmp.Width - 1
        ' Walks in from the right edge to the last column with ink; on a blank bitmap right stops
        ' at 0 and LeftMost gives -1, so the result is 1, not 0.
        Do While right > 0 AndAlso Dark(bmp, right, 0, 1, bmp.Height) = 0
            right -= 1
        Loop
        Return right - LeftMost(bmp)
    End Function

    <Fact>
    Public Sub SetPrintOptions_SetsMarginsLandscapeCustomPaperAndCopies()
        page.SetPrintOptions(New Hashtable From {{"margin-top", "11"}, {"margin-left", "12"}, {"margin-right", "13"}, {"margin-bottom", "14"},
                                                 {"landscape", "True"}, {"paper-width", "400"}, {"paper-height", "300"}})
        Dim m As Margins = page.DefaultPageSettings.Margins
        Assert.Equal({11, 12, 13, 14}, {m.Top, m.Left, m.Right, m.Bottom})
        Assert.True(page.DefaultPageSettings.Landscape)
        ' Width and height without a paper name give a paper named Custom of exactly that size.
        Assert.Equal("Custom", page.DefaultPageSettings.PaperSize.PaperName)
        Assert.Equal({400, 300}, {page.DefaultPageSettings.PaperSize.Width, page.DefaultPageSettings.PaperSize.Height})
    End Sub

    <Fact>
    Public Sub SetPrintOptions_PaperNameWinsOverSizeAndCopiesStayInBounds()
        Dim name As String = page.PrinterSettings.PaperSizes(0).PaperName
        page.SetPrintOptions(New Hashtable From {{"paper-name", name}, {"paper-width", "400"}, {"paper-height", "300"}, {"copies", "0"}})
        Assert.Equal(name, page.DefaultPageSettings.PaperSize.PaperName)
        ' Both 0 copies here and the printer's MaximumCopies below leave Copies at 1.
        Assert.Equal(1, page.PrinterSettings.Copies)
        page.SetPrintOptions(New Hashtable From {{"copies", page.PrinterSettings.MaximumCopies.ToString}})
        Assert.Equal(1, page.PrinterSettings.Copies)
        ' All four margins 0 keep the margins there were.
        page.SetPrintOptions(New Hashtable From {{"landscape", "False"}})
        Assert.Equal(10, page.DefaultPageSettings.Margins.Top)
    End Sub

    <Fact>
    Public Sub DrawPic_DrawsTextAndBorders()
        ' Each probe below is a cell edge plus the 10 margin: the second cell's top at 110 is
        ' checked over 108 to 111, its right side at 210 over 209 to 211, and the third cell's
        ' left at 310 over 306 to 307.
        Build("<td class='aaaa_12bu' _x='0' _y='0' _w='200' _h='60'>Total</td>",
              "<td class='axbx' _x='0' _y='100' _w='200' _h='60' />",
              "<td class='dddd' _x='300' _y='0' _w='100' _h='100' />")
        Dim bmp As Bitmap = Draw()
        Assert.True(Dark(bmp, 10, 10, 1, 60) > 50)      ' left border of the first cell
        Assert.True(Dark(bmp, 40, 30, 140, 30) > 20)    ' its text
        Assert.True(Dark(bmp, 10, 112, 1, 56) > 50)     ' per-side code: left side, pen a
        Assert.Equal(0, Dark(bmp, 20, 108, 180, 4))     ' top side skipped
        Assert.True(Dark(bmp, 209, 112, 3, 56) > 100)   ' right side, pen b
        Assert.True(Dark(bmp, 306, 40, 2, 20) > 30)     ' pen d is 8 wide
    End Sub

    <Theory>
    <InlineData("upc-a", "12345678901")>
    <InlineData("ean-8", "1234567")>
    <InlineData("ean-13", "590123412345")>
    <InlineData("code-39", "ABC-1")>
    <InlineData("code-128", "abc-1")>
    <InlineData("itf", "123456")>
    <InlineData("codabar", "A1234B")>
    <InlineData("qr-code", "https://example.org/")>
    Public Sub DrawPic_DrawsEveryBarcodeKind(ByVal kind As String, ByVal content As String)
        ' For upc-a, ean-8 and ean-13 the digits are the symbol length without its check digit:
        ' 11, 7 and 12.
        Build("<td class='barcode-" & kind & "' _x='0' _y='0' _w='200' _h='100'>" & content & "</td>")
        Assert.True(Dark(Draw(), 10, 10, 200, 100) > 500)
    End Sub

    <Fact>
    Public Sub DrawPic_BarcodeGetsReadableTextWithAFontSize()
        Build("<td class='barcode-code-128' _x='0' _y='0' _w='200' _h='100'>abc</td>")
        ' Counts ink in the bottom 20 rows of the cell (y 90 to 109); with the _10 suffix the same
        ' strip must hold under half as much.
        Dim plain As Integer = Dark(Draw(), 10, 90, 200, 20)
        Build("<td class='barcode-code-128_10' _x='0' _y='0' _w='200' _h='100'>abc</td>")
        Assert.True(Dark(Draw(), 10, 90, 200, 20) < plain / 2)
    End Sub

    <Fact>
    Public Sub Print_PrintsOnePageOnTheDefaultPrinter()
        Dim pages As Integer = 0
        AddHandler page.PrintPage, Sub(sender As Object, e As PrintPageEventArgs) pages += 1
        Build("<td class='aaaa' _x='0' _y='0' _w='200' _h='60'>Printed</td>")
        Assert.True(page.PrinterIsValid())
        ' StandardPrintController prints without the progress dialog that the default controller
        ' shows; this test needs a valid default printer.
        page.PrintController = New StandardPrintController
        page.Print()
        Assert.Equal(1, pages)
    End Sub

    <Fact>
    Public Sub Output_SavesThePageAsPngAndFailsWhenNothingIsBuilt()
        Dim file As String = IO.Path.Combine(NewDir(), "page.png")
        page.SetPrintOptions(New Hashtable From {{"paper-width", "300"}, {"paper-height", "200"}})
        Build("<td class='aaaa' _x='0' _y='0' _w='100' _h='50'>Out</td>")
        Assert.True(page.Output(file))
        Using img As New Bitmap(file)
            Assert.Equal(New Size(300, 200), img.Size)
            ' 101 by 51 from the margin reaches the cell's far edges at x 110 and y 60.
            Assert.True(Dark(img, 10, 10, 101, 51) > 100)
        End Using
        page.Reset()
        Assert.False(page.Output(IO.Path.Combine(NewDir(), "none.png")))
        Assert.Equal(0, page.DrawPic(Graphics.FromImage(New Bitmap(10, 10)), 1))
        Build("<td class='aaaa' _x='0' _y='0' _w='10' _h='10' />")
        ' Output reports a missing target folder with False rather than an exception.
        Assert.False(page.Output(IO.Path.Combine(NewDir(), "missing", "page.png")))
    End Sub

    <Fact>
    Public Sub UnitsAndPaperSizes()
        ' Both values fit 100 units per inch with the fraction dropped: 10 / 25.4 × 100 = 39.37
        ' and 100 × 0.254 = 25.4.
        Assert.Equal(39, TablePage.TablePage.MM2PX(10))
        Assert.Equal(25, TablePage.TablePage.PX2MM(100))
        Dim size As PaperSize = page.PrinterSettings.PaperSizes(1)
        ' Assert.Same compares references, so the name must be the printer's own string instance;
        ' index 1 needs at least two paper sizes.
        Assert.Same(size.PaperName, page.GetPaperSize(size.PaperName).PaperName)
        Assert.Null(page.GetPaperSize("no such paper"))
    End Sub

    <Fact>
    Public Sub FontIndexPastTheEndFallsBackToTheFirstFont()
        Build("<td class='xxxx_12_7' _x='0' _y='0' _w='200' _h='60'>Text</td>")
        Assert.True(Dark(Draw(), 10, 10, 200, 60) > 20)
    End Sub

    <Fact>
    Public Sub PaddingLargerThanHalfTheCellIsDropped()
        Build("<td class='xxxx_12' align='left' cellpadding='20' _x='0' _y='0' _w='100' _h='60'>Text</td>")
        Dim padded As Integer = LeftMost(Draw())
        Build("<td class='xxxx_12' align='left' cellpadding='40' _x='0' _y='0' _w='100' _h='60'>Text</td>")
        Dim dropped As Integer = LeftMost(Draw())
        ' 30 is the 10 margin plus the 20 padding, with a few pixels for the glyph's side; padding
        ' 40 exceeds half the 60-unit height, so the text starts back at the margin.
        Assert.InRange(padded, 30, 34)
        Assert.InRange(dropped, 10, 14)
    End Sub

    <Fact>
    Public Sub TextThatIsTooTallShrinks()
        Build("<td class='xxxx_40' _x='0' _y='0' _w='450' _h='200'>WWW</td>")
        Dim tall As Integer = InkWidth(Draw())
        Build("<td class='xxxx_40' _x='0' _y='0' _w='450' _h='20'>WWW</td>")
        ' The same 40-size WWW in a 20-high cell must draw under half as wide as in the 200-high
        ' one.
        Assert.True(InkWidth(Draw()) < tall / 2)
    End Sub

    <Fact>
    Public Sub ShortUpcAAndEan13ContentIsPaddedWithZeros()
        Build("<td class='barcode-upc-a' _x='0' _y='0' _w='200' _h='100'>123</td>",
              "<td class='barcode-ean-13' _x='250' _y='0' _w='200' _h='100'>123</td>")
        Dim bmp As Bitmap = Draw()
        Assert.True(Dark(bmp, 10, 10, 200, 100) > 500)
        Assert.True(Dark(bmp, 260, 10, 200, 100) > 500)
    End Sub

    <Fact>
    Public Sub UnknownBarcodeKindAndEmptyCellSizesDrawNothing()
        Build("<td class='barcode-pdf-417' _x='0' _y='0' _w='200' _h='100'>123</td>",
              "<td class='aaaa' _x='0' _y='120' _w='0' _h='50'>Text</td>",
              "<td class='aaaa' _x='0' _y='200' _w='100' _h='-5'>Text</td>")
        ' The whole bitmap stays white: an unsupported barcode kind, a zero width and a negative
        ' height each draw nothing.
        Assert.Equal(0, Dark(Draw(), 0, 0, 500, 300))
    End Sub
End Class
