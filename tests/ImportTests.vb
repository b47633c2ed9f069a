''' <summary>F11 検索 and F10 読込: the file checks and the row checks.</summary>
Public Class ImportTests

    <Fact>
    Public Sub F11_counts_the_rows_and_F10_marks_each_bad_row()
        Child.Run(Sub()
                      Dim frm = StartProgram()
                      Dim strFile = ProductFile("in.csv",
                                                ProductRow(),
                                                ProductRow("2=ABC"),
                                                ProductRow("2=4901234567890"),
                                                ProductRow("7=99"),
                                                ProductRow("4=" & New String("あ"c, 26)),
                                                ProductRow("14=5"))
                      AnswerFile(strFile)
                      Key(frm, 11)
                      Assert.Equal("6", frm.lblRead_Co.Text)
                      Assert.True(Panel(frm).mcntFPintF_FUNC(10))
                      Key(frm, 10)
                      Assert.Equal("1", frm.lblOK_Co.Text)
                      Assert.Equal("5", frm.lblNG_Co.Text)
                      Assert.Equal(0, gudtSYOHN(1).mintERR)
                      Assert.Equal({" ,商品(N)", " ,商品(4901234567890)", " ,部門(99)", " ,商品名漢字(B)", " ,税(売上)(C)"},
                                   {gudtSYOHN(2).mstrErr, gudtSYOHN(3).mstrErr, gudtSYOHN(4).mstrErr, gudtSYOHN(5).mstrErr, gudtSYOHN(6).mstrErr})
                      Assert.All({2, 3, 4, 5, 6}, Sub(i) Assert.Equal(1, gudtSYOHN(i).mintERR))
                      Assert.True(Panel(frm).mcntFPintF_FUNC(12))
                      Assert.True(Panel(frm).mcntFPintF_FUNC(5))
                  End Sub)
    End Sub

    <Fact>
    Public Sub F11_refuses_short_rows_and_another_type_and_counts_without_the_heading_lines()
        Child.Run(Sub()
                      Dim frm = StartProgram()
                      Import(frm, ProductFile("short.csv", ProductRow(), "1,2,3"))
                      Assert.Contains("カラムが : 3 カラムしかありません。", Messages.Last())
                      Assert.Equal("", frm.txtCSV_File.Text)
                      Assert.False(Panel(frm).mcntFPintF_FUNC(10))

                      gstrIn種別 = "別種別"
                      AnswerFile(ProductFile("type.csv", ProductRow()))
                      Key(frm, 11)
                      Assert.Equal("ファイルの種別が違います。", Messages.Last())
                      Assert.Equal("", frm.lblRead_Co.Text)

                      gstrIn種別 = "商品CSV"
                      gintIn2LineFlag = 0
                      AnswerFile(WriteFile("one.csv", "商品CSV" & vbCrLf & ProductRow() & vbCrLf & ProductRow()))
                      Key(frm, 11)
                      Assert.Equal("2", frm.lblRead_Co.Text)
                  End Sub)
    End Sub

    <Fact>
    Public Sub F10_checks_zero_dates_and_other_names()
        Child.Run(Sub()
                      Dim frm = StartProgram()
                      gudt項目Data_In(54).intCheck = 1
                      gudt項目Data_In(75).intCheck = 1
                      Import(frm, ProductFile("rules.csv",
                                              ProductRow("7=0"),
                                              ProductRow("53=20241301"),
                                              ProductRow("74=20240230"),
                                              ProductRow("53=20241231", "58=9"),
                                              ProductRow("58=2", "8=100", "11=A-002")))
                      Assert.Equal(" ,部門(Z)", gudtSYOHN(1).mstrErr)
                      Assert.Equal(" ,最終売上(DATE)", gudtSYOHN(2).mstrErr)
                      Assert.Equal(9, gudtSYOHN(3).mintERR)
                      Assert.Equal(" ,季節(9)", gudtSYOHN(4).mstrErr)
                      Assert.Equal(0, gudtSYOHN(5).mintERR)
                  End Sub)
    End Sub

    <Fact>
    Public Sub F10_numbers_new_product_codes_when_auto_numbering_is_on()
        Child.Run(Sub()
                      Dim frm = StartProgram()
                      gudt項目Data_In(3).intSyohnAuto = 1
                      gudt項目Data_In(3).intFlag = 0
                      Import(frm, ProductFile("auto.csv", ProductRow(), ProductRow()))
                      Assert.Equal("2", frm.lblOK_Co.Text)
                      Assert.Equal(2000000000022, gudtSYOHN(1).mlngCD)
                      Assert.Equal(2000000000039, gudtSYOHN(2).mlngCD)
                  End Sub)
    End Sub

End Class
