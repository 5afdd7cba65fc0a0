Imports System.Drawing.Printing
Imports System.Reflection

''' <summary>
''' Form4, the bill of Cust-0015, as Sub Main starts it with the argument Form4, on the PDF printer.
''' </summary>
Public Class Form4Tests
    ''' <summary>
    ''' The wording is kept exactly as the form shows it, because the assertions compare whole
    ''' strings.
    ''' </summary>
    Private Const Question As String = "Do you want to Print This Customer Insformation?"

    ''' <summary>
    ''' One checkout of Cust-0015 in room 101, a Deluxe room at price ID 1, gives the bill one row
    ''' to draw.
    ''' </summary>
    Public Sub New()
        NewDatabase()
        Execute("INSERT INTO hotelname (name, street, phone, email) VALUES (?, ?, ?, ?)", "Grand Hotel", "5 Harbour Road", "Tel 555-0100", "desk@grand.example")
        Execute("INSERT INTO TblCustomer (CusID, CusName, Address, PassportNo) VALUES (?, ?, ?, ?)", "Cust-0015", "Ann Lee", "1 Main St", "P123")
        Execute("INSERT INTO tblPrice (ID, RoomType, UnitPrice) VALUES (1, ?, ?)", "Deluxe", "80")
        Execute("INSERT INTO TblRooms (ID, RoomNo, PID, Floor) VALUES (1, 101, 1, ?)", "First")
        Execute("INSERT INTO TblCheckOut (CheckOutNo, CheckInDate, CheckOutDate, CusID, RoomNo, Staying, charges) VALUES (1, ?, ?, ?, 101, 3, ?)", New Date(2026, 12, 1), New Date(2026, 12, 4), "Cust-0015", "55")
    End Sub

    Private Function Field(ByVal form As Form4, ByVal name As String) As Object
        ' Reads a private instance field by name. If no field has that name, GetField returns
        ' Nothing and GetValue throws.
        Return GetType(Form4).GetField(name, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(form)
    End Function

    ''' <summary>
    ''' Whether the page shows this text at this place, as drawing it alone on a blank page does
    ''' (its last rows of pixels left out, where the bill rules a line under some values).
    ''' </summary>
    Private Function Shows(ByVal page As Bitmap, ByVal text As String, ByVal x As Integer, ByVal y As Integer, ByVal font As Font) As Boolean
        Using expected As New Bitmap(page.Width, page.Height), g As Graphics = Graphics.FromImage(expected)
            g.Clear(Color.White)
            g.DrawString(text, font, Brushes.Black, x, y)
            Dim size As SizeF = g.MeasureString(text, font)
            For px As Integer = x To x + CInt(size.Width) - 1
                ' The rows run from y to y + Height - 4 inclusive, so the bottom three rows are
                ' skipped; for a measured height of 15 that checks rows y to y + 11. Any stray
                ' pixel inside the box fails the match, pixels outside it are never checked, and a
                ' box reaching past the page makes GetPixel throw.
                For py As Integer = y To y + CInt(size.Height) - 4
                    If page.GetPixel(px, py).ToArgb() <> expected.GetPixel(px, py).ToArgb() Then Return False
                Next
            Next
            Return True
        End Using
    End Function

    <Fact>
    Public Sub OkPreviewsThePageOfTheHotelAndTheGuest()
        Dim form As New Form4()
        ' Show runs Load, which asks the question. On OK the preview dialog follows, with PrintDoc
        ' set as its document.
        Assert.Equal(New String() {Question, "PrintPreviewDialog"}, Answering(AddressOf form.Show, "OK"))
        Assert.Same(form.PrintDoc, form.PrintPreviewD.Document)

        Dim preview As New PreviewPrintController()
        ' A PreviewPrintController renders the pages into images instead of sending them to a
        ' printer, so Print yields bitmaps that can be inspected.
        form.PrintDoc.PrintController = preview
        form.PrintDoc.Print()
        Dim pages As PreviewPageInfo() = preview.GetPreviewPageInfo()
        Assert.Single(pages)
        Dim page As Bitmap = CType(pages(0).Image, Bitmap)
        Dim bold As New Font("Microsoft Sans Serif", 11.25, FontStyle.Bold)
        Dim plain As New Font("Microsoft Sans Serif", 9.25)
        Assert.True(Shows(page, "Grand Hotel", 50, 25, bold))
        Assert.True(Shows(page, "5 Harbour Road", 50, 45, plain))
        Assert.True(Shows(page, "Tel 555-0100", 50, 65, plain))
        Assert.True(Shows(page, "desk@grand.example", 50, 85, plain))
        Assert.True(Shows(page, "Cust-0015", 600, 25, plain))
        Assert.True(Shows(page, "Deluxe", 600, 50, plain))
        Assert.True(Shows(page, "101", 600, 75, plain))
        ' CStr formats the date in the current culture, the same way the bill is expected to draw
        ' it.
        Assert.True(Shows(page, CStr(New Date(2026, 12, 1)), 600, 100, plain))
        Assert.True(Shows(page, CStr(New Date(2026, 12, 4)), 600, 125, plain))
        Assert.True(Shows(page, "Ann Lee", 150, 105, plain))
        Assert.True(Shows(page, "1 Main St", 150, 130, plain))
        ' A near miss must fail, which shows that Shows really compares the text and does not pass
        ' on any drawing.
        Assert.False(Shows(page, "Ann Lea", 150, 105, plain))
        form.Close()
    End Sub

    <Fact>
    Public Sub CancelLeavesTheFormOpenWithoutAPreview()
        Dim form As New Form4()
        Assert.Equal(New String() {Question}, Answering(AddressOf form.Show, "Cancel"))
        Assert.True(form.Visible)
        ' On Cancel no preview is set up, so the dialog's Document stays Nothing and the form
        ' stays open.
        Assert.Null(form.PrintPreviewD.Document)
        form.Close()
    End Sub

    <Fact>
    Public Sub PrintInitTakesThePageSizeAndResolutionFromThePrinter()
        Dim form As New Form4()
        form.printInit()
        Dim settings As PageSettings = form.PrintDoc.DefaultPageSettings
        Assert.Equal(form.PrintD.PrinterSettings.PrinterName, form.PrintDoc.PrinterSettings.PrinterName)
        Assert.Equal(96.0, Field(form, "screenDpiX"))
        ' PaperSize is in hundredths of an inch, so multiplying by 96/100 gives pixels at 96 dpi;
        ' for example, a width of 850 gives 816. Dividing PrinterResolution by 25.4 gives dots per
        ' millimetre, so 600 gives about 23.62.
        Assert.Equal(CInt(settings.PaperSize.Width * 96 / 100), Field(form, "pageWidth"))
        Assert.Equal(CInt(settings.PaperSize.Height * 96 / 100), Field(form, "pageHeight"))
        Assert.Equal(CSng(settings.PrinterResolution.X / 25.4), Field(form, "printerDpiX"))
        Assert.Equal(CSng(settings.PrinterResolution.Y / 25.4), Field(form, "printerDpiY"))
        form.Dispose()
    End Sub
End Class
