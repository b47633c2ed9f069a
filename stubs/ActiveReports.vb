'*******************************************************************************
'*  Stand-in for the report engine (GrapeCity ActiveReports) that the program    *
'*  imports: a report that lays a DataTable out as text lines on pages, the      *
'*  pages it makes, a viewer control that shows them, a PDF writer (PDFsharp     *
'*  with the IPA Gothic font) and a printer stand-in: no printer exists here,    *
'*  so each printed page is written as a text file to the spool folder           *
'*  (Application.StartupPath\spool\<printer>_<yyyyMMddHHmmssfff>_<page>.txt).     *
'*  Only what the error-list print form (mFrmRptPrint) calls.                    *
'*******************************************************************************
Imports System.IO
Imports System.Text
Imports GrapeCity.ActiveReports.Document
Imports PdfSharp.Drawing
Imports PdfSharp.Fonts
Imports PdfSharp.Pdf

Namespace GrapeCity.ActiveReports

    ''' <summary>A list report: a title, the data source's column captions as headings, one line per row.</summary>
    Public Class LineReport
        Public Title As String = ""
        Public DataSource As DataTable
        Public LinesPerPage As Integer = 30
        Public ReadOnly Document As New ReportDocument

        '  width of a text in half-width places (a full-width character takes two)
        Friend Shared Function Width(ByVal strText As String) As Integer
            Return Encoding.GetEncoding("Shift_JIS").GetByteCount(strText)
        End Function

        Private Shared Function Pad(ByVal strText As String, ByVal intWidth As Integer) As String
            Return strText & New String(" "c, Math.Max(intWidth - Width(strText), 0))
        End Function

        ''' <summary>Lays the data source out as pages of Document.</summary>
        Public Sub Run()
            Dim intCols As Integer = DataSource.Columns.Count
            Dim intW(intCols - 1) As Integer
            For c As Integer = 0 To intCols - 1
                intW(c) = Width(DataSource.Columns(c).Caption)
                For Each row As DataRow In DataSource.Rows
                    intW(c) = Math.Max(intW(c), Width(CStr(row(c))))
                Next
            Next
            Dim lstLines As New List(Of String)
            For Each row As DataRow In DataSource.Rows
                lstLines.Add(FormatLine(intW, Function(c) CStr(row(c))))
            Next
            Dim strHead As String = FormatLine(intW, Function(c) DataSource.Columns(c).Caption)
            Dim intPages As Integer = Math.Max(1, CInt(Math.Ceiling(lstLines.Count / LinesPerPage)))
            Dim strDate As String = DateTime.Now.ToString("yyyy/MM/dd HH:mm")
            Document.Pages.Clear()
            For p As Integer = 0 To intPages - 1
                Dim pg As New ReportPage
                pg.Lines.Add(Title)
                pg.Lines.Add(strDate & "  " & (p + 1) & " / " & intPages)
                pg.Lines.Add("")
                pg.Lines.Add(strHead)
                pg.Lines.Add(New String("-"c, Width(strHead)))
                pg.Lines.AddRange(lstLines.Skip(p * LinesPerPage).Take(LinesPerPage))
                Document.Pages.Add(pg)
            Next
        End Sub

        Private Function FormatLine(ByVal intW() As Integer, ByVal fncText As Func(Of Integer, String)) As String
            Dim sb As New StringBuilder
            For c As Integer = 0 To intW.Length - 1
                sb.Append(If(c = intW.Length - 1, fncText(c), Pad(fncText(c), intW(c)) & "  "))
            Next
            Return sb.ToString()
        End Function
    End Class

End Namespace

Namespace GrapeCity.ActiveReports.Document

    Public Class ReportPage
        Public ReadOnly Lines As New List(Of String)
    End Class

    Public Class ReportDocument
        Public ReadOnly Pages As New List(Of ReportPage)

        ''' <summary>Prints on the named printer (empty: the default one); here each page goes to the spool folder.</summary>
        Public Sub Print(ByVal strPrinter As String)
            If String.IsNullOrEmpty(strPrinter) Then strPrinter = "Default"
            Dim strDir As String = Path.Combine(Application.StartupPath, "spool")
            Directory.CreateDirectory(strDir)
            For Each ch As Char In Path.GetInvalidFileNameChars()
                strPrinter = strPrinter.Replace(ch, "_"c)
            Next
            Dim strStamp As String = DateTime.Now.ToString("yyyyMMddHHmmssfff")
            For p As Integer = 0 To Pages.Count - 1
                File.WriteAllLines(Path.Combine(strDir, strPrinter & "_" & strStamp & "_" & (p + 1).ToString("000") & ".txt"),
                                   Pages(p).Lines, Encoding.UTF8)
            Next
        End Sub
    End Class

End Namespace

Namespace GrapeCity.ActiveReports.Export.Pdf

    ''' <summary>Writes a document's pages to a PDF file (A4 landscape, IPA Gothic).</summary>
    Public Class PdfWriter

        Public Shared Sub Write(ByVal doc As ReportDocument, ByVal strFile As String)
            If GlobalFontSettings.FontResolver Is Nothing Then GlobalFontSettings.FontResolver = New IpaFontResolver
            Dim fnt As New XFont("IPAGothic", 10, XFontStyleEx.Regular, New XPdfFontOptions(PdfFontEncoding.Unicode))
            Using pdf As New PdfDocument
                For Each pg As ReportPage In doc.Pages
                    Dim pdfPage As PdfPage = pdf.AddPage()
                    pdfPage.Size = PdfSharp.PageSize.A4
                    pdfPage.Orientation = PdfSharp.PageOrientation.Landscape
                    Using gfx As XGraphics = XGraphics.FromPdfPage(pdfPage)
                        For i As Integer = 0 To pg.Lines.Count - 1
                            gfx.DrawString(pg.Lines(i), fnt, XBrushes.Black, 36, 36 + i * 14, XStringFormats.TopLeft)
                        Next
                    End Using
                Next
                pdf.Save(strFile)
            End Using
        End Sub

        '  every family is drawn with the IPA Gothic font file of Debian's fonts-ipafont-gothic
        Private Class IpaFontResolver
            Implements IFontResolver

            Public Function ResolveTypeface(familyName As String, bold As Boolean, italic As Boolean) As FontResolverInfo Implements IFontResolver.ResolveTypeface
                Return New FontResolverInfo("IPAGothic")
            End Function

            Public Function GetFont(faceName As String) As Byte() Implements IFontResolver.GetFont
                Return File.ReadAllBytes("/usr/share/fonts/opentype/ipafont-gothic/ipag.ttf")
            End Function
        End Class

    End Class

End Namespace

Namespace GrapeCity.ActiveReports.Viewer.Win

    ''' <summary>Shows a document's pages one at a time, with buttons to turn them.</summary>
    Public Class PageViewer
        Inherits UserControl

        Private mdoc As ReportDocument
        Private mintPage As Integer
        Private ReadOnly mtxtPage As New TextBox
        Private ReadOnly mlblPage As New Label
        Private ReadOnly mbtnPrev As New Button
        Private ReadOnly mbtnNext As New Button

        Public Sub New()
            Dim pnlBar As New Panel With {.Dock = DockStyle.Top, .Height = 32}
            mbtnPrev.SetBounds(4, 4, 40, 24)
            mbtnPrev.Text = "<"
            mbtnNext.SetBounds(48, 4, 40, 24)
            mbtnNext.Text = ">"
            mlblPage.SetBounds(96, 8, 200, 20)
            pnlBar.Controls.AddRange(New Control() {mbtnPrev, mbtnNext, mlblPage})
            mtxtPage.Multiline = True
            mtxtPage.ReadOnly = True
            mtxtPage.TabStop = False
            mtxtPage.WordWrap = False
            mtxtPage.ScrollBars = ScrollBars.Both
            mtxtPage.BackColor = Color.White
            mtxtPage.Font = New Font("IPAGothic", 10)
            mtxtPage.Dock = DockStyle.Fill
            AddHandler mbtnPrev.Click, Sub() ShowPage(mintPage - 1)
            AddHandler mbtnNext.Click, Sub() ShowPage(mintPage + 1)
            Controls.Add(mtxtPage)
            Controls.Add(pnlBar)
        End Sub

        Public Property Document As ReportDocument
            Get
                Return mdoc
            End Get
            Set(value As ReportDocument)
                mdoc = value
                ShowPage(0)
            End Set
        End Property

        Private Sub ShowPage(ByVal intPage As Integer)
            If mdoc Is Nothing OrElse intPage < 0 OrElse intPage >= mdoc.Pages.Count Then Exit Sub
            mintPage = intPage
            mtxtPage.Lines = mdoc.Pages(intPage).Lines.ToArray()
            mlblPage.Text = (intPage + 1) & " / " & mdoc.Pages.Count
        End Sub
    End Class

End Namespace
