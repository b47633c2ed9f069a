Imports System.IO

''' <summary>Shift+F5 設定.</summary>
Public Class SettingsTests

    <Fact>
    Public Sub ShiftF5_sets_where_the_next_save_dialog_starts_and_F1_saves_it()
        Child.Run(Sub()
                      Dim frm = StartProgram()
                      ' The first round types a path and then cancels, so nothing should change.
                      ' The expected values are an empty path and a last-folder flag of 1.
                      Answer(Of FrmH1286MT_設定)(Sub(f)
                                                   f.txtWRITE_PATH.Text = "/tmp/キャンセル"
                                                   f.btnCancel.PerformClick()
                                               End Sub)
                      ShiftKey(frm, 5)
                      Assert.Equal("", gstrIniCSV_WRITE_PATH)
                      Assert.Equal(1, gintIniCSV_WRITE_Last)

                      Dim strDir = Path.Combine(AppDir, "書出")
                      ' The second round sets a folder under AppDir, unchecks the last-folder box
                      ' and accepts with OK.
                      Answer(Of FrmH1286MT_設定)(Sub(f)
                                                   f.txtWRITE_PATH.Text = strDir
                                                   f.chkWRITE_Last.Checked = False
                                                   f.btnOK.PerformClick()
                                               End Sub)
                      ShiftKey(frm, 5)
                      Import(frm, ProductFile("in.csv", ProductRow()))
                      ' The save dialog opened by F12 is cancelled, because the test only needs
                      ' the folder the program offered, which is kept in mstrCSV_Write_Path.
                      CancelFile()
                      Key(frm, 12)
                      Assert.Equal(strDir, gobjCommDB.mstrCSV_Write_Path)
                      Key(frm, 1)
                      ' A fresh settings object read from AppDir after F1 shows the folder was
                      ' persisted. "0" matches the unchecked box.
                      Dim objIni As New clsCommDB.mclsCommDB With {.mstrPATH = AppDir}
                      objIni.pfc共通開始(Nothing)
                      Assert.Equal(strDir, objIni.Xml初期設定.XmlCSV_WRITE_PATH)
                      Assert.Equal("0", objIni.Xml初期設定.XmlCSV_WRITE_Last)
                  End Sub)
    End Sub

End Class
