Imports System.Diagnostics
Imports System.IO

''' <summary>F5 ｴﾗｰ表示, F6 ｴﾗｰ印字, F7 ｴﾗｰＰＤＦ after an import with two error rows and one good row.</summary>
Public Class ReportTests

    '  imports a file whose rows 1 and 3 are errors (bad check digit, unknown 部門) and row 2 is good
    Private Shared Function ImportWithErrors() As mFrmH1286MT
        ' Row 1 changes only column 2, the product code, from the default 4901234567894 to
        ' 4901234567890. Row 3 changes that code and column 7, the department, to 99. Row 2 keeps
        ' the default code and moves the department from 10 to 20.
        Dim frm = StartProgram()
        Import(frm, ProductFile("in.csv",
                                ProductRow("2=4901234567890", "4=不良品一"),
                                ProductRow("4=正常品", "7=20"),
                                ProductRow("2=4909876543217", "4=不良品二", "7=99")))
        ' These counts confirm the import has finished before any report key is pressed, so a
        ' later report failure points at the report and not at the import.
        Assert.Equal("2", frm.lblNG_Co.Text)
        Assert.Equal("1", frm.lblOK_Co.Text)
        Return frm
    End Function

    Private Shared Sub AssertErrorRows(ByVal strText As String)
        Assert.Contains("不良品一", strText)
        Assert.Contains("不良品二", strText)
        Assert.Contains("4909876543217", strText)
        Assert.DoesNotContain("正常品", strText)
        ' Only row 2 uses the default code 4901234567894, so its absence shows the good row was
        ' left out. Row 1's code ends in 0 and does not contain this string.
        Assert.DoesNotContain("4901234567894", strText)
    End Sub

    <Fact>
    Public Sub F5_shows_a_line_per_error_row_in_the_viewer()
        Child.Run(Sub()
                      Dim frm = ImportWithErrors()
                      Dim strText As String = Nothing
                      ' The answer is queued before F5 is pressed because the Ui timer handles the
                      ' viewer while Key is still running. The handler copies the text, then
                      ' presses the viewer's F1.
                      Answer(Of mFrmRptPrint)(Sub(f)
                                                  ' Lines from every page are joined, so rows that
                                                  ' fall on a later page are still checked.
                                                  strText = String.Join(vbLf, f.RptViewer.Document.Pages.SelectMany(Function(p) p.Lines))
                                                  Key(f, 1)
                                              End Sub)
                      ' strText is filled only by the queued answer, so it can be asserted only
                      ' after Key returns.
                      Key(frm, 5)
                      AssertErrorRows(strText)
                  End Sub)
    End Sub

    <Fact>
    Public Sub F6_spools_the_error_rows_to_the_printer()
        Child.Run(Sub()
                      Dim frm = ImportWithErrors()
                      Key(frm, 6)
                      Dim strFiles = Directory.GetFiles(Path.Combine(AppDir, "spool"))
                      ' Exactly one spooled file is expected, so a repeated print job fails the
                      ' test.
                      Assert.Single(strFiles)
                      AssertErrorRows(File.ReadAllText(strFiles(0)))
                  End Sub)
    End Sub

    <Fact>
    Public Sub F7_writes_the_error_rows_to_a_PDF()
        Child.Run(Sub()
                      Dim frm = ImportWithErrors()
                      Dim strPdf = Path.Combine(AppDir, "err.pdf")
                      AnswerFile(strPdf)
                      Key(frm, 7)
                      Assert.True(File.Exists(strPdf))
                      ' With "-layout" and "-", pdftotext writes the page text to standard output.
                      ' It is read as UTF-8 so the Japanese names compare correctly. ReadToEnd
                      ' comes before WaitForExit so a full output pipe cannot stall the child
                      ' process.
                      Dim psi As New ProcessStartInfo("pdftotext", "-layout """ & strPdf & """ -")
                      psi.UseShellExecute = False
                      psi.RedirectStandardOutput = True
                      psi.StandardOutputEncoding = Text.Encoding.UTF8
                      Using prc = Process.Start(psi)
                          AssertErrorRows(prc.StandardOutput.ReadToEnd())
                          prc.WaitForExit()
                      End Using
                  End Sub)
    End Sub

End Class
