Imports System.IO


Public Class StartTests

    <Fact>
    Public Sub Start_shows_the_staff_from_the_master_and_writes_both_definitions()
        Child.Run(Sub()
                      Dim frm = StartProgram()
                      ' Slot 9 of mcntHP_NAME holds the staff name and slot 8 the staff code, as
                      ' the Shift+F1 test also relies on.
                      Assert.Equal("山田太郎", frm.CntHP.mcntHP_NAME(9))
                      Assert.Equal("商品CsvToCsvInオリジナル", frm.lblInTiTle.Text)
                      Assert.True(File.Exists(Path.Combine(AppDir, "INI", "H1286MT_In_商品CSV取込.xml")))
                      Assert.True(File.Exists(Path.Combine(AppDir, "INI", "H1286MT_Out_商品CSV書出.xml")))
                      ' The staff master is expected to hold exactly two rows.
                      Assert.True(gdtbTanto.Rows.Count = 2)
                  End Sub)
    End Sub

    <Fact>
    Public Sub F3_resets_the_screen_and_the_keys()
        Child.Run(Sub()
                      Dim frm = StartProgram()
                      ' One ProductRow gives a read count of 1 after F11, so a blank count after
                      ' F3 proves the screen was reset.
                      AnswerFile(ProductFile("in.csv", ProductRow()))
                      Key(frm, 11)
                      Assert.Equal("1", frm.lblRead_Co.Text)
                      Key(frm, 3)
                      Assert.Equal("", frm.txtCSV_File.Text)
                      Assert.Equal("", frm.lblRead_Co.Text)
                      ' After F3, key 10 (read) is disabled and key 11 (choose file) is enabled,
                      ' so a file must be chosen again before reading.
                      Assert.False(Panel(frm).mcntFPintF_FUNC(10))
                      Assert.True(Panel(frm).mcntFPintF_FUNC(11))
                  End Sub)
    End Sub

    <Fact>
    Public Sub F1_closes_and_saves_staff_level_and_last_folders_to_the_settings()
        Child.Run(Sub()
                      Dim frm = StartProgram()
                      Dim strIn = ProductFile("in.csv", ProductRow())
                      AnswerFile(strIn)
                      Key(frm, 11)
                      Key(frm, 1)
                      ' Either closing or hiding the form is accepted as the result of F1.
                      Assert.True(frm.IsDisposed OrElse Not frm.Visible)
                      ' The settings are read back from AppDir. The chosen staff, its level and
                      ' the folder of in.csv are expected in the saved settings.
                      Dim objIni As New clsCommDB.mclsCommDB With {.mstrPATH = AppDir}
                      Assert.True(objIni.pfc共通開始(Nothing))
                      Assert.Equal("00001", objIni.Xml初期設定.Xml担当者)
                      Assert.Equal("1", objIni.Xml初期設定.Xml担当Level)
                      Assert.Equal(Path.GetDirectoryName(strIn), objIni.Xml初期設定.XmlCSV_READ_PATHLast)
                  End Sub)
    End Sub

    <Fact>
    Public Sub ShiftF1_changes_the_staff_after_the_right_password()
        Child.Run(Sub()
                      Dim frm = StartProgram()
                      ' Two rounds are queued, each picking the second master entry and then
                      ' typing a password: "1111" first, then "1234".
                      For Each strPass In {"1111", "1234"}
                          ' The password is copied so each queued answer types the value from its
                          ' own round.
                          Dim strOne = strPass
                          Answer(Of frmMASTER_GET.mfrmMASTER_GET)(Sub(f)
                                                                      f.lstMaster.SelectedIndex = 1
                                                                      f.btnOK.PerformClick()
                                                                  End Sub)
                          Answer(Of cls共通.mFrmPassWord)(Sub(f)
                                                             f.txtPassWord.Text = strOne
                                                             f.btnOK.PerformClick()
                                                         End Sub)
                      Next
                      ' One Shift+F1 is expected to use all four answers. The wrong password
                      ' produces the single recorded message, and the second round changes the
                      ' staff to 00002 with level 5.
                      ShiftKey(frm, 1)
                      Assert.Equal({"パスワードが違います。担当者入力できません"}, Messages)
                      Assert.Equal("00002", frm.CntHP.mcntHP_NAME(8))
                      Assert.Equal("佐藤花子", frm.CntHP.mcntHP_NAME(9))
                      Assert.Equal(5, gintIni担当Level)
                  End Sub)
    End Sub

    <Fact>
    Public Sub Store_picker_shows_the_chosen_store_names()
        Child.Run(Sub()
                      Dim frm = StartProgram()
                      Answer(Of Frm店舗選択.mFrm店舗選択)(Sub(f)
                                                           f.clbTenpo.SetItemChecked(0, True)
                                                           f.clbTenpo.SetItemChecked(2, True)
                                                           f.btnOK.PerformClick()
                                                       End Sub)
                      ' Label has no PerformClick, so the protected OnClick is invoked through
                      ' reflection to open the store picker.
                      GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(frm.lblTenpo, {EventArgs.Empty})
                      ' Items 0 and 2 are expected as names each followed by a comma, including
                      ' the last one.
                      Assert.Equal("本店,港町店,", frm.lblTenpoNM.Text)
                      Key(frm, 3)
                      ' F3 must clear every store's selection flag, not just the label text.
                      Assert.False(gFrm店舗選択.mudtTENPO_SET.Any(Function(t) t.blnTSEL))
                  End Sub)
    End Sub

End Class
