Imports System.Diagnostics
Imports System.IO

''' <summary>F5 ｴﾗｰ表示, F6 ｴﾗｰ印字, F7 ｴﾗｰＰＤＦ (JOBS #6-#8) after an import with two error rows and one good row.</summary>
Public Class ReportTests

    '  96 columns of the default input definition: 商品 col 2, 商品名漢字 col 4, 部門 col 7,
    '  メーカー col 8 and 品番 col 11 (checked against the item number master), the rest 0
    Private Shared Function DataLine(ByVal strJan As String, ByVal strName As String, ByVal strBumon As String) As String
        Dim strCol(95) As String
        For i As Integer = 0 To 95
            strCol(i) = "0"
        Next
        strCol(1) = strJan
        strCol(3) = strName
        strCol(6) = strBumon
        strCol(7) = "100"
        strCol(10) = "A-001"
        Return String.Join(",", strCol)
    End Function

    '  imports a file whose rows 1 and 3 are errors (bad check digit, unknown 部門) and row 2 is good
    Private Shared Function ImportWithErrors() As mFrmH1286MT
        Dim frm = StartProgram()
        Dim strFile = WriteFile("in.csv", "種別" & vbCrLf & "見出し" & vbCrLf &
                                DataLine("4901234567890", "不良品一", "10") & vbCrLf &
                                DataLine("4901234567894", "正常品", "20") & vbCrLf &
                                DataLine("4909876543217", "不良品二", "99") & vbCrLf)
        AnswerFile(strFile)
        Key(frm, 11)
        Key(frm, 10)
        Assert.Equal("2", frm.lblNG_Co.Text)
        Assert.Equal("1", frm.lblOK_Co.Text)
        Return frm
    End Function

    Private Shared Sub AssertErrorRows(ByVal strText As String)
        Assert.Contains("不良品一", strText)
        Assert.Contains("不良品二", strText)
        Assert.Contains("4909876543217", strText)
        Assert.DoesNotContain("正常品", strText)
        Assert.DoesNotContain("4901234567894", strText)
    End Sub

    <Fact>
    Public Sub F5_shows_a_line_per_error_row_in_the_viewer()
        Child.Run(Sub()
                      Dim frm = ImportWithErrors()
                      Dim strText As String = Nothing
                      Answer(Of mFrmRptPrint)(Sub(f)
                                                  strText = String.Join(vbLf, f.RptViewer.Document.Pages.SelectMany(Function(p) p.Lines))
                                                  Key(f, 1)
                                              End Sub)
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
