Imports System.IO

''' <summary>Start (JOBS #1), F3 中止, F1 終了, Shift+F1 担当者.</summary>
Public Class StartTests

    <Fact>
    Public Sub Start_shows_the_staff_from_the_master_and_writes_both_definitions()
        Child.Run(Sub()
                      Dim frm = StartProgram()
                      Assert.Equal("山田太郎", frm.CntHP.mcntHP_NAME(9))
                      Assert.Equal("商品CsvToCsvInオリジナル", frm.lblInTiTle.Text)
                      Assert.True(File.Exists(Path.Combine(AppDir, "INI", "H1286MT_In_商品CSV取込.xml")))
                      Assert.True(File.Exists(Path.Combine(AppDir, "INI", "H1286MT_Out_商品CSV書出.xml")))
                      Assert.True(gdtbTanto.Rows.Count = 2)
                  End Sub)
    End Sub

End Class
