'****************************************************************
'*  STAND-IN for GrapeCity.ActiveReports (section report engine, viewer, PDF export), which
'*  cannot be had here. A plain renderer written from H2803KC's callers only: a SectionReport
'*  lays out its page header and one detail per data row onto pages of text boxes (A4, 100 dpi),
'*  the Viewer paints those pages, and PdfExport writes each page as an image through PDFsharp.
'****************************************************************
Imports System.ComponentModel
Imports System.Drawing
Imports System.IO
Imports System.Windows.Forms
Imports PdfSharp.Drawing
Imports PdfSharp.Pdf

Namespace GrapeCity.ActiveReports

    Public Class Printer
        Public Property Landscape As Boolean
    End Class

    ''' <summary>A text box of a section; on a page its Location is the position on the page.</summary>
    Public Class TextBox
        Public Property Text As String = ""
        Public Property DataField As String = ""
        ''' <summary>
        ''' In this stub Location and Size are whole pixels at 100 dpi, whereas ActiveReports places
        ''' section report controls in inches.
        ''' </summary>
        Public Property Location As Point
        Public Property Size As Size
        Public Property Font As Font
        Public Property Alignment As StringAlignment = StringAlignment.Near
        Public Property Border As Boolean
    End Class

    Public Class Section
        Public Property Height As Integer
        Public ReadOnly Property Controls As New List(Of TextBox)
    End Class

    Public Class Page
        Public Property Width As Integer
        Public Property Height As Integer
        Public ReadOnly Property Items As New List(Of TextBox)

        Public Sub Draw(g As Graphics)
            g.Clear(Color.White)
            Using sf As New StringFormat With {.LineAlignment = StringAlignment.Center, .Trimming = StringTrimming.EllipsisCharacter}
                For Each objItem As TextBox In Items
                    Dim rect As New Rectangle(objItem.Location, objItem.Size)
                    sf.Alignment = objItem.Alignment
                    Dim objFont As Font = If(objItem.Font, SystemFonts.DefaultFont)
                    g.DrawString(objItem.Text, objFont, Brushes.Black, rect, sf)
                    If objItem.Border Then g.DrawRectangle(Pens.Gray, rect)
                Next
            End Using
        End Sub

        Public Function ToBitmap(sngScale As Single) As Bitmap
            Dim bmp As New Bitmap(CInt(Width * sngScale), CInt(Height * sngScale))
            Using g As Graphics = Graphics.FromImage(bmp)
                g.ScaleTransform(sngScale, sngScale)
                g.TextRenderingHint = Text.TextRenderingHint.AntiAlias
                Draw(g)
            End Using
            Return bmp
        End Function
    End Class

    Public Class SectionDocument
        Public ReadOnly Property Printer As New Printer
        Public ReadOnly Property Pages As New List(Of Page)
    End Class

    Public Class SectionReport
        Inherits Component

        Private Const PAGE_LONG As Integer = 1169       ' A4 at 100 dpi
        Private Const PAGE_SHORT As Integer = 827
        Private Const MARGIN As Integer = 40

        Public ReadOnly Property Document As New SectionDocument
        Public ReadOnly Property PageHeader As New Section
        Public ReadOnly Property Detail As New Section
        Public Property DataSource As DataTable

        ''' <summary>Lays the page header and one detail per data row out onto Document.Pages.</summary>
        Public Sub Run()
            Document.Pages.Clear()
            Dim intW As Integer = If(Document.Printer.Landscape, PAGE_LONG, PAGE_SHORT)
            Dim intH As Integer = If(Document.Printer.Landscape, PAGE_SHORT, PAGE_LONG)
            Dim objPage As Page = Nothing
            Dim intY As Integer = 0
            Dim subNewPage = Sub()
                                 objPage = New Page With {.Width = intW, .Height = intH}
                                 Document.Pages.Add(objPage)
                                 subPlace(objPage, PageHeader, MARGIN, Nothing)
                                 intY = MARGIN + PageHeader.Height
                             End Sub
            subNewPage()
            ' With no DataSource this stub prints only the page header, while ActiveReports prints
            ' the detail section once for a report without data.
            If DataSource Is Nothing Then Return
            For Each drw As DataRow In DataSource.Rows
                If intY + Detail.Height > intH - MARGIN Then subNewPage()
                subPlace(objPage, Detail, intY, drw)
                intY += Detail.Height
            Next
        End Sub

        Private Shared Sub subPlace(objPage As Page, objSection As Section, intY As Integer, drw As DataRow)
            For Each objBox As TextBox In objSection.Controls
                Dim strText As String = objBox.Text
                If drw IsNot Nothing AndAlso objBox.DataField <> "" Then strText = drw(objBox.DataField).ToString()
                objPage.Items.Add(New TextBox With {
                    .Text = strText, .Font = objBox.Font, .Alignment = objBox.Alignment, .Border = objBox.Border,
                    .Size = objBox.Size, .Location = New Point(MARGIN + objBox.Location.X, intY + objBox.Location.Y)})
            Next
        End Sub
    End Class

    ''' <summary>Shows the document's pages one under another, scrolled vertically.</summary>
    Public Class Viewer
        Inherits ScrollableControl

        Private Const GAP As Integer = 10
        Private mobjDocument As SectionDocument

        Public Sub New()
            AutoScroll = True
            BackColor = SystemColors.AppWorkspace
            SetStyle(ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.UserPaint, True)
        End Sub

        Public Property Document As SectionDocument
            Get
                Return mobjDocument
            End Get
            Set(value As SectionDocument)
                mobjDocument = value
                Invalidate()
            End Set
        End Property

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            e.Graphics.Clear(BackColor)
            If mobjDocument Is Nothing Then Return
            Dim intY As Integer = GAP
            Dim intW As Integer = 0
            For Each objPage As Page In mobjDocument.Pages
                Dim state = e.Graphics.Save()
                e.Graphics.TranslateTransform(GAP + AutoScrollPosition.X, intY + AutoScrollPosition.Y)
                e.Graphics.SetClip(New Rectangle(0, 0, objPage.Width, objPage.Height))
                objPage.Draw(e.Graphics)
                e.Graphics.Restore(state)
                intY += objPage.Height + GAP
                intW = Math.Max(intW, objPage.Width + GAP * 2)
            Next
            If AutoScrollMinSize <> New Size(intW, intY) Then AutoScrollMinSize = New Size(intW, intY)
        End Sub
    End Class

    ''' <summary>Writes a document's pages to a PDF file, one page image per PDF page.</summary>
    Public Class PdfExport
        Inherits Component

        Private Const SCALE As Single = 2.0F

        ''' <summary>
        ''' This stub turns each page into a bitmap placed as a picture, so the PDF has no
        ''' selectable text, unlike the ActiveReports PDF export, which writes the text itself.
        ''' </summary>
        Public Sub Export(objDocument As SectionDocument, strFilePath As String)
            Using pdf As New PdfDocument
                For Each objPage As Page In objDocument.Pages
                    Dim pdfPage As PdfPage = pdf.AddPage()
                    pdfPage.Width = XUnit.FromPoint(objPage.Width * 0.72)
                    pdfPage.Height = XUnit.FromPoint(objPage.Height * 0.72)
                    Using bmp As Bitmap = objPage.ToBitmap(SCALE), ms As New MemoryStream
                        bmp.Save(ms, Imaging.ImageFormat.Png)
                        ms.Position = 0
                        Using gfx As XGraphics = XGraphics.FromPdfPage(pdfPage), img As XImage = XImage.FromStream(ms)
                            gfx.DrawImage(img, 0, 0, pdfPage.Width.Point, pdfPage.Height.Point)
                        End Using
                    End Using
                Next
                pdf.Save(strFilePath)
            End Using
        End Sub
    End Class

End Namespace
