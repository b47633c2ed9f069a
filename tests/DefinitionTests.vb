' Tests for the four Shift-key definition screens. Each test runs inside Child.Run, so it gets its
' own copy of the test folder and any INI file a test rewrites cannot reach another test. Each
' test starts the program and queues what to do on the change form FrmH1286MT_変更 before pressing
' the Shift key that opens it. It then checks the saved XML, the module tables gudt項目Data_In,
' gintInMax_colam and gintOutMax_colam, and how later F11 reading, F10 checking and F12 writing
' follow the new definition.
Imports System.IO
Imports System.Text

''' <summary>Shift+F7 ＩＮ変更, Shift+F8 ＩＮ定義, Shift+F9 Ｏｕｔ変更, Shift+F10 Ｏｕｔ定義.</summary>
Public Class DefinitionTests

    <Fact>
    Public Sub ShiftF7_moves_an_item_switches_its_check_and_the_type_row_and_F10_reads_the_new_column()
        Child.Run(Sub()
                      Dim frm = StartProgram()
                      Answer(Of FrmH1286MT_変更)(Sub(f)
                                                     ' Item 8 (部門) moves to column 97, past column 96,
                                                     ' the highest one a product row fills (締切日). Its
                                                     ' master check and the type row are switched off,
                                                     ' and F12 of the change form saves all three.
                                                     f.TxtC08.Text = "97"
                                                     f.ChkM08.Checked = False
                                                     f.ChkSyobetu.Checked = False
                                                     f.CntFP.cntFkey_Down_Chk(12)
                                                 End Sub)
                      ShiftKey(frm, 7)

                      Dim udtXml As mFrmH1286MT.XmlData
                      Using sr As New StreamReader(Path.Combine(AppDir, "INI", "H1286MT_In_商品CSV取込.xml"), Encoding.GetEncoding("Shift_JIS"))
                          udtXml = frm.serializer.Deserialize(sr)
                      End Using
                      ' The definition line stores the column zero-padded to three places, so 97
                      ' appears as 097 in the fourth field.
                      Assert.Equal("Dummy,                       部門,0001,097,00000,001,0001,0004,,", udtXml.Xml部門)
                      ' With the type row switched off, the third field of the type line reads
                      ' 0000.
                      Assert.Equal("0000", Split(udtXml.Xml種別, ",")(2))
                      Assert.Equal(97, gudt項目Data_In(8).intColam)
                      Assert.Equal(0, gudt項目Data_In(8).intCheck)
                      Assert.Equal(0, gintIn1LineFlag)
                      Assert.Equal("種別の行はありません。", frm.lblIn種別.Text)

                      ' no type line now; 部門 99 is no department of the master, but its check is off
                      AnswerFile(WriteFile("in.csv", "見出し" & vbCrLf & ProductRow("7=") & ",99" & vbCrLf))
                      ' F11 reads the answered file and F10 checks it. The trailing ,99 sits in
                      ' column 97, the new column of 部門. Only a heading line comes before the row,
                      ' since the type line is now off.
                      Key(frm, 11)
                      Key(frm, 10)
                      Assert.Equal(99, gudtSYOHN(1).mintBUMON)
                      Assert.True(gudtSYOHN(1).mintERR = 0, gudtSYOHN(1).mstrErr)
                      Assert.Equal(1, gintOK_Co)
                  End Sub)
    End Sub

    <Fact>
    Public Sub ShiftF8_shows_the_saved_input_definition_and_changes_nothing()
        Child.Run(Sub()
                      Dim frm = StartProgram()
                      ' Shift+F7 first saves column 20 for 部門, so the Shift+F8 view must show that
                      ' saved value rather than a default.
                      Answer(Of FrmH1286MT_変更)(Sub(f)
                                                     f.TxtC08.Text = "20"
                                                     f.CntFP.cntFkey_Down_Chk(12)
                                                 End Sub)
                      ShiftKey(frm, 7)

                      Dim strName As String = "", strCol As String = "", strMode As String = ""
                      ' The flags start True, so the asserts below fail both when the answer never
                      ' runs and when any control is left editable.
                      Dim blnEdit As Boolean = True, blnSet As Boolean = True
                      Answer(Of FrmH1286MT_変更)(Sub(f)
                                                     strName = f.lblM08.Text
                                                     strCol = f.TxtC08.Text
                                                     strMode = f.lbl処理区分.Text
                                                     blnEdit = f.ChkT08.Enabled OrElse Not f.TxtC08.ReadOnly OrElse f.ChkM08.Enabled OrElse
                                                               f.ChkSyobetu.Enabled OrElse f.ChkHeder.Enabled OrElse f.chkSyohnAuto.Enabled
                                                     ' Entering 30 and pressing F12 on the read-only view
                                                     ' must leave gblnSetFlag false and the stored column
                                                     ' at 20. F1 then closes the form.
                                                     f.TxtC08.Text = "30"
                                                     f.CntFP.cntFkey_Down_Chk(12)
                                                     blnSet = f.gblnSetFlag
                                                     f.CntFP.cntFkey_Down_Chk(1)
                                                 End Sub)
                      ShiftKey(frm, 8)
                      Assert.Equal("部門", strName)
                      Assert.Equal("20", strCol)
                      Assert.Equal(gstr印字処理, strMode)
                      Assert.False(blnEdit)
                      Assert.False(blnSet)
                      Assert.Equal(20, gudt項目Data_In(8).intColam)
                  End Sub)
    End Sub

    <Fact>
    Public Sub ShiftF9_moves_an_output_column_and_F12_writes_the_item_there()
        Child.Run(Sub()
                      Dim frm = StartProgram()
                      Answer(Of FrmH1286MT_変更)(Sub(f)
                                                     ' The output column of item 5 (商品名漢字, column 4 by
                                                     ' default, as the Shift+F10 test reads) moves to 97.
                                                     ' The highest output column follows it to 97.
                                                     f.TxtC05.Text = "97"
                                                     f.CntFP.cntFkey_Down_Chk(12)
                                                 End Sub)
                      ShiftKey(frm, 9)
                      Assert.Equal(97, gintOutMax_colam)

                      AnswerFile(ProductFile("in.csv", ProductRow("4=のり塩")))
                      Key(frm, 11)
                      Key(frm, 10)
                      Dim strOut As String = Path.Combine(AppDir, "out.csv")
                      AnswerFile(strOut)
                      Key(frm, 12)
                      Assert.Contains("実行処理を終了しました。", Messages)
                      Dim strLines() As String = File.ReadAllLines(strOut, Encoding.Default)
                      Assert.Equal("商品名漢字", Split(strLines(1), ",")(96))
                      Assert.Equal("のり塩", Split(strLines(2), ",")(96))
                      Assert.Equal("", Split(strLines(2), ",")(3))
                  End Sub)
    End Sub

    <Fact>
    Public Sub ShiftF10_shows_the_output_definition_read_only()
        Child.Run(Sub()
                      Dim frm = StartProgram()
                      Dim strName As String = "", strCol As String = "", strMode As String = ""
                      ' Each flag starts True, so its assert fails if the answer never runs.
                      Dim blnEdit As Boolean = True, blnF12 As Boolean = True, blnAuto As Boolean = True
                      Answer(Of FrmH1286MT_変更)(Sub(f)
                                                     strName = f.lblM05.Text
                                                     strCol = f.TxtC05.Text
                                                     strMode = f.lbl処理区分.Text
                                                     blnEdit = f.ChkT05.Enabled OrElse Not f.TxtC05.ReadOnly
                                                     blnF12 = f.CntFP.mcntFPintF_FUNC(12)
                                                     blnAuto = f.chkSyohnAuto.Visible
                                                     f.CntFP.cntFkey_Down_Chk(1)
                                                 End Sub)
                      ShiftKey(frm, 10)
                      Assert.Equal("商品名漢字", strName)
                      Assert.Equal("4", strCol)
                      Assert.Equal(gstr印字処理, strMode)
                      Assert.False(blnEdit)
                      Assert.False(blnF12)
                      Assert.False(blnAuto)
                      ' After F1 no change form may remain open, so the view closes without saving
                      ' anything.
                      Assert.Empty(Application.OpenForms.OfType(Of FrmH1286MT_変更)())
                  End Sub)
    End Sub

    <Fact>
    Public Sub An_item_switched_off_leaves_the_highest_column_and_the_row_check()
        Child.Run(Sub()
                      Dim frm = StartProgram()
                      ' Keeping only 95 fields of a product row leaves column 96 (締切日) missing,
                      ' and F11 reports that the row has only 95 columns.
                      Dim strFile As String = ProductFile("in.csv", String.Join(",", ProductRow().Split(","c).Take(95)))
                      AnswerFile(strFile)
                      Key(frm, 11)
                      Assert.Contains(Messages, Function(m) m.Contains("95 カラムしかありません"))

                      ' 締切日 holds column 96, the highest
                      Answer(Of FrmH1286MT_変更)(Sub(f)
                                                     f.ChkT97.Checked = False
                                                     f.CntFP.cntFkey_Down_Chk(12)
                                                 End Sub)
                      ' With item 97 (締切日) switched off, the highest input column drops from 96 to
                      ' 95. The same 95-field file then reads one line.
                      ShiftKey(frm, 7)
                      Assert.Equal(95, gintInMax_colam)
                      AnswerFile(strFile)
                      Key(frm, 11)
                      Assert.Equal("1", frm.lblRead_Co.Text)
                  End Sub)
    End Sub

    <Fact>
    Public Sub SyohnAuto_on_makes_F10_number_the_product_codes()
        Child.Run(Sub()
                      Dim frm = StartProgram()
                      ' no column for 商品: the code comes from the numbering (JAN head 20)
                      Answer(Of FrmH1286MT_変更)(Sub(f)
                                                     ' Column 0 gives 商品 no source column. With numbering
                                                     ' on, intSyohnAuto becomes 1 and F10 makes the codes
                                                     ' itself.
                                                     f.chkSyohnAuto.Checked = True
                                                     f.TxtC03.Text = "0"
                                                     f.CntFP.cntFkey_Down_Chk(12)
                                                 End Sub)
                      ShiftKey(frm, 7)
                      Assert.Equal(1, gudt項目Data_In(3).intSyohnAuto)

                      AnswerFile(ProductFile("in.csv", ProductRow("2="), ProductRow("2=")))
                      Key(frm, 11)
                      Key(frm, 10)
                      ' Each code is a 13-digit JAN beginning 20 with a modulus-10 check digit,
                      ' weights 3 and 1 from the right. Body 200000000002 sums 2×3 + 2×1 = 8, so
                      ' the check digit is (10 − 8) mod 10 = 2. Body 200000000003 sums 9 + 2 = 11,
                      ' so it gets 9.
                      Assert.Equal(2000000000022L, gudtSYOHN(1).mlngCD)
                      Assert.Equal(2000000000039L, gudtSYOHN(2).mlngCD)
                      Assert.Equal(2, gintOK_Co)
                  End Sub)
    End Sub

End Class
