' Loads three tables through the shared command Com and, if the user confirms, shows a print
' preview of one customer's details. The load handler fills the tables, calls printInit to pick a
' printer, build a fresh PrintDoc and take screen and printer measurements, then binds that
' document to the preview dialog. The preview drives PrintDoc_PrintPage, which draws from the
' first row of the hotelname and CustomerReport tables. printInit must run before the preview is
' bound, because it replaces PrintDoc.
Imports System.Data.OleDb
Imports System.Drawing.Printing

Public Class Form4
    Dim Da As New OleDbDataAdapter
    ''' <summary>
    ''' Dt holds hotelname, Dt1 holds charges and Dt2 holds CustomerReport, all filled by the one
    ''' adapter Da.
    ''' </summary>
    Dim Dt, Dt1, Dt2 As New DataTable
    ''' <summary>
    ''' Starts True, so the load handler opens the preview once the user confirms.
    ''' </summary>
    Dim firstPreview As Boolean = True
    Private screenDpiX As Double
    Private screenDpiY As Double
    Dim paperSize As PaperSize
    Private printerSettings1 As PrinterSettings
    Private pageHeight As Integer
    Private pageWidth As Integer
    Private printerDpiX As Single
    Private printerDpiY As Single
    ''' <summary>
    ''' GetDC with a null window handle returns the screen's device context, which must be handed
    ''' back through ReleaseDC.
    ''' </summary>
    Private Declare Function GetDC Lib "user32.dll" Alias "GetDC" (ByVal hwnd As IntPtr) As IntPtr
    Private Declare Function ReleaseDC Lib "user32.dll" Alias "ReleaseDC" (ByVal hwnd As IntPtr, ByVal hdc As IntPtr) As Integer
    Private Sub Form4_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim Query As String = "select * from hotelname"
        ' Rows and columns are both cleared so that a repeated load neither appends rows nor keeps
        ' an old schema before Fill rebuilds it.
        Dt.Clear()
        Dt.Columns.Clear()
        ' Com is shared by all three queries, so CommandText has to be set again before each Fill.
        Com.CommandText = Query
        Da.SelectCommand = Com
        Dt.TableName = "Price"
        Da.Fill(Dt)

        Dim Query1 As String = "select * from charges where cusid='Cust-0015'"
        Dt1.Clear()
        Dt1.Columns.Clear()
        Com.CommandText = Query1
        Da.SelectCommand = Com
        Dt1.TableName = "Price"
        Da.Fill(Dt1)

        Dim Query2 As String = "select * from CustomerReport where cusid='Cust-0015'"
        Dt2.Clear()
        Dt2.Columns.Clear()
        Com.CommandText = Query2
        Da.SelectCommand = Com
        Dt2.TableName = "Price"
        Da.Fill(Dt2)

        Dim msg As MsgBoxResult = MsgBox("Do you want to Print This Customer Insformation?", MsgBoxStyle.OkCancel + MsgBoxStyle.Information, "Hotel Management System")
        If msg = vbOK Then
            If firstPreview Then
                Call printInit()
                ' Bound after printInit because printInit creates a new PrintDocument, and binding
                ' first would leave the preview on the discarded instance.
                Me.PrintPreviewD.Document = Me.PrintDoc
                Me.PrintPreviewD.ShowDialog()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Fills the printer and page fields and leaves PrintDoc as a new document with the chosen
    ''' settings. With no printer installed, it keeps asking until the dialog returns OK or the user
    ''' answers No, which exits before any field is set.
    ''' </summary>
    Public Sub printInit()
        If System.Drawing.Printing.PrinterSettings.InstalledPrinters.Count = 0 Then
            Dim result As DialogResult = Me.PrintD.ShowDialog()

            If result <> DialogResult.OK Then
                result = MessageBox.Show("To see the Print Preview you have to select a Printer. Do you want to Continue and Select a printer?", "Printer Not Selected", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
                If result = DialogResult.Yes Then
                    Call printInit()
                Else
                    Exit Sub
                End If
            End If
        End If

        Me.printerSettings1 = Me.PrintD.PrinterSettings
        Me.PrintDoc = New Drawing.Printing.PrintDocument
        Me.PrintD.Document = Me.PrintDoc

        Dim g As Graphics
        ' The Graphics is disposed before ReleaseDC, since it was made from this handle and does
        ' not own it.
        Dim hdc As IntPtr = GetDC(IntPtr.Zero)
        g = Graphics.FromHdc(hdc)
        Me.screenDpiX = g.DpiX
        Me.screenDpiY = g.DpiY
        g.Dispose()
        ReleaseDC(IntPtr.Zero, hdc)

        Me.PrintDoc.PrinterSettings = Me.printerSettings1
        paperSize = PrintDoc.DefaultPageSettings.PaperSize
        ' PaperSize reports hundredths of an inch, so letter height 1100 at 96 dpi gives 1100 * 96
        ' / 100 = 1056 screen pixels.
        pageHeight = CInt(paperSize.Height * Me.screenDpiY / 100)
        pageWidth = CInt(paperSize.Width * Me.screenDpiX / 100)

        ' A printer resolution of 600 gives 600 / 25.4, about 23.6.
        Me.printerDpiX = CSng(PrintDoc.DefaultPageSettings.PrinterResolution.X / 25.4)
        Me.printerDpiY = CSng(PrintDoc.DefaultPageSettings.PrinterResolution.Y / 25.4)
    End Sub
    ''' <summary>
    ''' Draws with the default page unit of hundredths of an inch. The hotel block sits at x 50,
    ''' label and value pairs sit at x 470 and 600, and the charges grid spans x 50 to 700. Dt and
    ''' Dt2 must each hold at least one row, or Rows(0) throws.
    ''' </summary>
    Private Sub PrintDoc_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDoc.PrintPage
        ' The first four columns of the hotelname row form a header at y 25 to 85, with the first
        ' one in bold.
        e.Graphics.DrawString(Dt.Rows(0).Item(0).ToString, New Font("Microsoft Sans Serif", 11.25!, FontStyle.Bold), New SolidBrush(Color.Black), 50, 25)
        e.Graphics.DrawString(Dt.Rows(0).Item(1).ToString, New Font("Microsoft Sans Serif", 9.25!), New SolidBrush(Color.Black), 50, 45)
        e.Graphics.DrawString(Dt.Rows(0).Item(2).ToString, New Font("Microsoft Sans Serif", 9.25!), New SolidBrush(Color.Black), 50, 65)
        e.Graphics.DrawString(Dt.Rows(0).Item(3).ToString, New Font("Microsoft Sans Serif", 9.25!), New SolidBrush(Color.Black), 50, 85)
        e.Graphics.DrawLine(Pens.Black, 50, 100, 450, 100)
        e.Graphics.DrawString("Customer ID", New Font("Microsoft Sans Serif", 9.25!, FontStyle.Bold), New SolidBrush(Color.Black), 470, 25)
        e.Graphics.DrawString(Dt2.Rows(0).Item(0).ToString, New Font("Microsoft Sans Serif", 9.25!), New SolidBrush(Color.Black), 600, 25)
        e.Graphics.DrawString("Room Type", New Font("Microsoft Sans Serif", 9.25!, FontStyle.Bold), New SolidBrush(Color.Black), 470, 50)
        e.Graphics.DrawString(Dt2.Rows(0).Item(9).ToString, New Font("Microsoft Sans Serif", 9.25!), New SolidBrush(Color.Black), 600, 50)
        e.Graphics.DrawString("Room Number", New Font("Microsoft Sans Serif", 9.25!, FontStyle.Bold), New SolidBrush(Color.Black), 470, 75)
        e.Graphics.DrawString(Dt2.Rows(0).Item(10).ToString, New Font("Microsoft Sans Serif", 9.25!), New SolidBrush(Color.Black), 600, 75)
        e.Graphics.DrawString("Check In Date", New Font("Microsoft Sans Serif", 9.25!, FontStyle.Bold), New SolidBrush(Color.Black), 470, 100)
        ' The stored value is parsed back with the current culture, and .Date drops the time part,
        ' so only the day is printed.
        e.Graphics.DrawString(Date.Parse(Dt2.Rows(0).Item(6).ToString).Date, New Font("Microsoft Sans Serif", 9.25!), New SolidBrush(Color.Black), 600, 100)
        e.Graphics.DrawString("Check Out Date", New Font("Microsoft Sans Serif", 9.25!, FontStyle.Bold), New SolidBrush(Color.Black), 470, 125)
        e.Graphics.DrawString(Date.Parse(Dt2.Rows(0).Item(7).ToString).Date, New Font("Microsoft Sans Serif", 9.25!), New SolidBrush(Color.Black), 600, 125)
        e.Graphics.DrawString("Guest Name", New Font("Microsoft Sans Serif", 9.25!, FontStyle.Bold), New SolidBrush(Color.Black), 50, 105)
        e.Graphics.DrawString(Dt2.Rows(0).Item(1).ToString, New Font("Microsoft Sans Serif", 9.25!), New SolidBrush(Color.Black), 150, 105)
        e.Graphics.DrawLine(Pens.Black, 150, 123, 450, 123)
        e.Graphics.DrawString("Address", New Font("Microsoft Sans Serif", 9.25!, FontStyle.Bold), New SolidBrush(Color.Black), 50, 130)
        e.Graphics.DrawString(Dt2.Rows(0).Item(3).ToString, New Font("Microsoft Sans Serif", 9.25!), New SolidBrush(Color.Black), 150, 130)
        e.Graphics.DrawLine(Pens.Black, 150, 148, 450, 148)
        ' Header row of the grid, 28 units high. The lines at x 250 and 450 split it into three
        ' cells of 200, 200 and 250 units.
        e.Graphics.DrawRectangle(Pens.Black, 50, 155, 650, 28)
        e.Graphics.DrawLine(Pens.Black, 250, 155, 250, 183)
        e.Graphics.DrawLine(Pens.Black, 450, 155, 450, 183)
        e.Graphics.DrawString("Charges", New Font("Microsoft Sans Serif", 9.25!, FontStyle.Bold), New SolidBrush(Color.Black), 125, 165)
        e.Graphics.DrawString("Charges Summary", New Font("Microsoft Sans Serif", 9.25!, FontStyle.Bold), New SolidBrush(Color.Black), 300, 165)
        e.Graphics.DrawString("Amount Total", New Font("Microsoft Sans Serif", 9.25!, FontStyle.Bold), New SolidBrush(Color.Black), 525, 165)
        ' First data row directly below the header, from y 183 to 211, with the same cell
        ' dividers.
        e.Graphics.DrawRectangle(Pens.Black, 50, 183, 650, 28)
        e.Graphics.DrawLine(Pens.Black, 250, 183, 250, 211)
        e.Graphics.DrawLine(Pens.Black, 450, 183, 450, 211)
        e.Graphics.DrawString("Lodging", New Font("Microsoft Sans Serif", 9.25!), New SolidBrush(Color.Black), 120, 193)
        e.Graphics.DrawString("Lodging", New Font("Microsoft Sans Serif", 9.25!), New SolidBrush(Color.Black), 120, 193)
        e.Graphics.DrawString("Lodging", New Font("Microsoft Sans Serif", 9.25!), New SolidBrush(Color.Black), 120, 193)
    End Sub
End Class
