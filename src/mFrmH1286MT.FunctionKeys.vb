' Turns keyboard input and function-panel key events into the form's actions: opening report, PDF,
' settings and definition dialogs, and driving a CSV search, read and execute sequence. KeyDown
' maps F1–F24 to panel key numbers, and the panel raises cntFkey_Down back into the dispatcher
' here. The dispatcher enables or disables keys through the shared Fkey array and then applies
' them with subFkey_Function. The operator is chosen through a master lookup dialog and
' subTANTO_Get, which share the mblnChk_Cancel and mblnERR_On flags. On close, the operator and
' last CSV paths are copied into the settings object and the shared global objects are released.
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Export.Pdf
Imports GrapeCity.ActiveReports.Extensibility

Partial Public Class mFrmH1286MT
    Inherits System.Windows.Forms.Form

    '------DBオープン状態フラグ
    '------ＦＫｅｙON OFF 用配列
    '------担当者入力用

    '項目Xml データ


    Private Sub FrmH1286MT_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        '------無処理キー定義 キーコードはKeyDown イベントの KeyEventArgs で調べられる
        If e.KeyCode = System.Windows.Forms.Keys.ShiftKey Then
            ' Holding Shift switches the function panel to display mode 2, and KeyUp switches it
            ' back to mode 1 when Shift is released.
            CntFP.cntsubFP_Disp(2)
        ElseIf e.KeyCode >= Keys.F1 And e.KeyCode <= Keys.F24 Then
            ' Keys.F1 has the value 112, so subtracting 111 gives panel key numbers 1 to 24; for
            ' example, F5 (116) becomes key 5.
            CntFP.cntFkey_Down_Chk(e.KeyCode - 111)
        ElseIf e.KeyCode = Keys.Home Then

        End If
 
    End Sub

    Private Sub subForcus実行(ByVal intTabIndex As Integer)
    End Sub

    ''' <summary>
    ''' Marking every key-up as handled also applies to keys other than Shift, which is what
    ''' silences the beep described below.
    ''' </summary>
    Private Sub FrmH1286MT_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp

        If e.KeyCode = System.Windows.Forms.Keys.ShiftKey Then
            CntFP.cntsubFP_Disp(1)
        End If

        '------タブフォーカス処理時の自動 BEEP 音の消去
        e.Handled = True
    End Sub


    Private Sub CntFP_cntFkey_Mouse(ByVal e As Boolean, ByVal intI As Integer) Handles CntFP.cntFkey_Mouse
    End Sub

    ''' <summary>
    ''' Receives the panel key number, either from a mouse click on the panel or from KeyDown
    ''' through cntFkey_Down_Chk, and runs the matching action; numbers that match no constant fall
    ''' through and do nothing.
    ''' </summary>
    Private Sub CntFP_cntFkey_Down(ByVal e As Integer) Handles CntFP.cntFkey_Down
        Dim intRC As Integer

        Select Case e
            Case C_終了
                Me.Close()

            Case C_中止
                sub画面初期化()
            Case C_表示
                Dim FrmRptPrint As mFrmRptPrint
                FrmRptPrint = New mFrmRptPrint
                ' The global print type is set before the dialog is shown, so the dialog starts in
                ' the mode chosen by the key: 1 for display here, 2 for print and 3 for PDF below.
                gintPrintType = 1
                FrmRptPrint.ShowDialog()
                FrmRptPrint.Dispose()
                FrmRptPrint = Nothing
            Case C_印字
                Dim FrmRptPrint As mFrmRptPrint
                FrmRptPrint = New mFrmRptPrint
                gintPrintType = 2
                With gobjCommDB
                    ' A message is copied to the panel only when FncGET_MSG returns True;
                    ' otherwise the panel keeps showing whatever message it already had.
                    If .FncGET_MSG(24, 24) Then
                        CntFP.mcntFPstrMsg = .mstrMsg_1
                    End If
                End With
                CntFP.cntsubFP_Disp(5)
                ' Refresh repaints the panel immediately, so the message appears before the modal
                ' print dialog blocks the UI thread.
                CntFP.Refresh()
                FrmRptPrint.ShowDialog()
                FrmRptPrint.Dispose()
                FrmRptPrint = Nothing
                With gobjCommDB
                    ' A second message replaces the first once the print dialog has closed.
                    If .FncGET_MSG(25, 25) Then
                        CntFP.mcntFPstrMsg = .mstrMsg_1
                    End If
                End With
                CntFP.cntsubFP_Disp(5)
            Case C_ＰＤＦ
                Dim FrmRptPrint As mFrmRptPrint
                FrmRptPrint = New mFrmRptPrint
                With gobjCommDB
                    If .FncGET_MSG(28, 28) Then
                        CntFP.mcntFPstrMsg = .mstrMsg_1
                    End If
                End With
                CntFP.cntsubFP_Disp(5)

                ' The PDF print dialog opens only when FncPDFFile_Out returns 0.
                intRC = FncPDFFile_Out()
                If intRC = 0 Then
                    gintPrintType = 3
                    FrmRptPrint.ShowDialog()
                    FrmRptPrint.Dispose()
                    FrmRptPrint = Nothing
                End If
            ' Export goes through subＣＳＶ書出処理; unlike the other output keys, it does not use the
            ' report dialog.
            Case C_ＣＳＶ
                subＣＳＶ書出処理()
            Case C_検索
                ' If the search fails, the screen is reset and the method returns, so the key
                ' states below are set only after a successful search.
                If FncCSV検索処理() = False Then
                    sub画面初期化()
                    Exit Sub
                End If
                txtCSV_File.Text = gstrCSV_File_Name
                lblRead_Co.Text = Format(gintCSV_File_Co, "#,##0")

                ' After a search, only Exit, Cancel and Read stay enabled, and focus moves to
                ' Read, which forces the order search, then read, then execute.
                Fkey(C_終了) = True
                Fkey(C_中止) = True
                Fkey(C_表示) = False
                Fkey(C_印字) = False
                Fkey(C_ＰＤＦ) = False
                Fkey(C_ＣＳＶ) = False
                Fkey(C_読込) = True
                Fkey(C_検索) = False
                Fkey(C_実行) = False
                Fkey(C_担当) = False
                Fkey(C_In変更) = False
                Fkey(C_In定義) = False
                Fkey(C_Out変更) = False
                Fkey(C_Out定義) = False
                Fkey(C_設定) = False

                subFkey_Function()
                CntFP.cntsubFP_Focus(C_読込)

            Case C_読込
                ' The file name stored by the search is passed to the read, so Read depends on a
                ' successful search having run first.
                If FncCSV読込処理(gstrCSV_File_Name) = False Then
                    sub画面初期化()
                    Exit Sub
                End If
                lblOK_Co.Text = Format(gintOK_Co, "#0")
                lblNG_Co.Text = Format(gintNG_Co, "#0")
                Fkey(C_終了) = True
                Fkey(C_中止) = True
                ' The output keys are enabled only when rows failed; for example, with OK=120 and
                ' NG=0 display, print, PDF and CSV stay off, Execute is on, and focus moves to
                ' Execute.
                If gintNG_Co = 0 Then
                    Fkey(C_表示) = False
                    Fkey(C_印字) = False
                    Fkey(C_ＰＤＦ) = False
                    Fkey(C_ＣＳＶ) = False
                Else
                    Fkey(C_表示) = True
                    Fkey(C_印字) = True
                    Fkey(C_ＰＤＦ) = True
                    Fkey(C_ＣＳＶ) = True
                End If
                Fkey(C_読込) = False
                Fkey(C_検索) = False
                ' Execute is enabled only when at least one row passed the read, so an all-NG file
                ' can be reported but not executed.
                If gintOK_Co = 0 Then
                    Fkey(C_実行) = False
                Else
                    Fkey(C_実行) = True
                End If
                Fkey(C_担当) = False
                Fkey(C_In変更) = False
                Fkey(C_In定義) = False
                Fkey(C_Out変更) = False
                Fkey(C_Out定義) = False
                Fkey(C_設定) = False

                subFkey_Function()
                CntFP.cntsubFP_Focus(C_実行)

            Case C_実行
                sub実行処理()

            Case C_担当
                ' The cancel flag is set before the lookup opens, so the operator routine does
                ' nothing unless the lookup later returns a selection.
                mblnChk_Cancel = True
                subHome_Key_Down(0)

            Case C_設定
                Dim Frm As FrmH1286MT_設定

                Frm = New FrmH1286MT_設定
                Frm.ShowDialog()
                Frm = Nothing
                CntFP.cntsubFP_Disp(1)

            Case C_In変更
                Dim Frm As FrmH1286MT_変更

                Frm = New FrmH1286MT_変更
                ' The Change and Definition keys open the same dialog and differ only in the
                ' read-only flag; gblnIn処理 and the copy routine pick the input or output
                ' definition.
                Frm.gblnRead_only = False
                Frm.gblnIn処理 = True
                subFrm変更_In(Frm)
                Frm.Dispose()
                Frm = Nothing
                CntFP.cntsubFP_Disp(1)

            Case C_In定義
                Dim Frm As FrmH1286MT_変更

                Frm = New FrmH1286MT_変更
                Frm.gblnRead_only = True
                Frm.gblnIn処理 = True
                subFrm変更_In(Frm)
                Frm.Dispose()
                Frm = Nothing
                CntFP.cntsubFP_Disp(1)

            Case C_Out変更
                Dim Frm As FrmH1286MT_変更

                Frm = New FrmH1286MT_変更
                Frm.gblnRead_only = False
                Frm.gblnIn処理 = False
                subFrm変更_Out(Frm)
                Frm.Dispose()
                Frm = Nothing
                CntFP.cntsubFP_Disp(1)

            Case C_Out定義
                Dim Frm As FrmH1286MT_変更

                Frm = New FrmH1286MT_変更
                Frm.gblnRead_only = True
                Frm.gblnIn処理 = False
                subFrm変更_Out(Frm)
                Frm.Dispose()
                Frm = Nothing
                CntFP.cntsubFP_Disp(1)
        End Select
        ' e is passed ByVal, so this assignment changes only the local copy.
        e = 0
    End Sub
    Private Sub sub処理区分画面設定()

    End Sub

    ''' <summary>
    ''' Opens the master lookup for the master number stored in intColam of gudt項目Data_In(intTag),
    ''' passing the shared DB object, its connection and the company code, with both range
    ''' conditions turned off.
    ''' </summary>
    Private Sub subHome_Key_Down(ByVal intTag As Integer)
        '-------マスターメンテナンス画面をＯＰＥＮ
        Dim Frm As frmMASTER_GET.mfrmMASTER_GET
        Dim intMaster As Integer

        ' intTag is an index into gudt項目Data_In; the operator key always passes 0.
        intMaster = gudt項目Data_In(intTag).intColam
        Frm = New frmMASTER_GET.mfrmMASTER_GET()
        With Frm
            .mobjCmn = gobjCommDB
            .mcnnMate = gobjCommDB.mcnnMate
            .mblnInCond1_Flag = False
            .mstrInCond1_Name = ""
            .mlngInCond1_From = 0
            .mlngInCond1_To = 0
            .mblnInCond2_Flag = False
            .mstrInCond2_Name = ""
            .mlngInCond2_From = 0
            .mlngInCond2_To = 0
            .mintInMaster = intMaster
            .mintInKaisya = gintIni会社

            ' The flag stays True while the dialog is open; it is cleared only when master 14
            ' returns a selection.
            mblnChk_Cancel = True
            Select Case .mintInMaster
            End Select
            ' The dialog is 500 tall with one range condition and 525 with two; with neither
            ' condition its height is left unchanged.
            If .mblnInCond1_Flag Then
                .Height = 500
                If .mblnInCond2_Flag Then
                    .Height = 525
                End If
            End If
            .ShowDialog()

            ' mblnOutFlag is read after the modal dialog closes and shows that a row was chosen.
            If .mblnOutFlag Then
                Select Case .mintInMaster
                    Case 14
                        ' The chosen code is written as four digits and later read back as a
                        ' number by subTANTO_Get, which rewrites it as five digits; for example,
                        ' 123 becomes "0123" and then "00123".
                        CntHP.mcntHP_NAME(8) = Format(.mlngOutCD, "0000")
                        mblnChk_Cancel = False
                        ' The password check is requested here, so choosing an operator that has a
                        ' password always prompts for it.
                        subTANTO_Get(True)
                        ' Focus moves to the next tab-stop control after the active one, wrapping
                        ' around at the end.
                        Call Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
                        subFkey_Function()

                    Case 25
                End Select
            Else
                ' On cancel, the function keys are reapplied only for tag 0.
                If intTag = 0 Then
                    subFkey_Function()
                End If
            End If
        End With
        Frm = Nothing

    End Sub

    ''' <summary>
    '''担当者入力時の処理
    ''' </summary>
    ''' <param name="blnCheck">パスワードチェック処理を行うかどうか</param>
    Private Sub subTANTO_Get(ByVal blnCheck As Boolean)
        ' Looks up the operator code held in name slot 8 for the current company; the lookup runs
        ' only when mblnChk_Cancel is False.
        Dim blnFOUND As Boolean
        Dim lngTANTO As Long

        ' The error flag starts as True and is cleared only by subTANTO_OK, so every failed or
        ' skipped path leaves the operator marked as in error.
        mblnERR_On = True
        If mblnChk_Cancel = False Then
            lngTANTO = CntHP.mcntHP_NAME(8)

            gobjTanto.mintKAISYA = gintIni会社
            gobjTanto.mlngCD = lngTANTO
            blnFOUND = gobjTanto.fncTANTO_Check()

            If blnFOUND Then
                If blnCheck = False Then
                    subTANTO_OK(lngTANTO)
                ElseIf gobjTanto.mintPassWord = 0 Then
                    subTANTO_OK(lngTANTO)
                Else
                    ' The shared password dialog is shown modally, and the number it holds
                    ' afterwards is compared with the operator's stored password.
                    gobjPassWord.ShowDialog()
                    If gobjTanto.mintPassWord = gobjPassWord.mintPassWord Then
                        subTANTO_OK(lngTANTO)
                    Else
                        MsgBox("パスワードが違います。担当者入力できません")
                        mblnERR_On = True
                        ' After a wrong password or an unknown code, the lookup is reopened, which
                        ' can call this routine again, so the operator keeps being asked until a
                        ' valid entry is made or the lookup is cancelled.
                        subHome_Key_Down(0)
                    End If
                End If
            Else
                CntHP.mcntHP_NAME(9) = "担当者未登録"
                mblnERR_On = True
                subHome_Key_Down(0)
            End If
        End If
        ' The header is redrawn and the cancel flag is cleared on every path, including when the
        ' lookup was skipped.
        CntHP.mcntHP_Disp()
        mblnChk_Cancel = False
    End Sub
    Private Sub subTANTO_OK(ByVal lngTANTO As Long)
        ' The code is shown as five digits (42 becomes "00042"), and the code and level are kept
        ' in globals that are saved to the settings when the form closes.
        CntHP.mcntHP_NAME(8) = Format(lngTANTO, "00000")
        CntHP.mcntHP_NAME(9) = gobjTanto.mstrTANTO_Name
        glngIni担当者 = lngTANTO
        gintIni担当Level = gobjTanto.mintLevel
        mblnERR_On = False
    End Sub


    Private Sub mFrmH1286MT_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' The operator, level and last CSV read and write paths are copied into the settings
        ' object before the common shutdown routine is called.
        gobjCommDB.Xml初期設定.Xml担当者 = Format(glngIni担当者, "00000")
        gobjCommDB.Xml初期設定.Xml担当Level = Format(gintIni担当Level, "0")
        gobjCommDB.Xml初期設定.XmlCSV_WRITE_PATHLast = gstrIniCSV_WRITE_PATHLast
        gobjCommDB.Xml初期設定.XmlCSV_READ_PATHLast = gstrIniCSV_READ_PATHLast

        '----共通処理の終了
        gobjCommDB.psb共通終了()

        'DBが開いていたらクローズ
        If mblnDBOpen = True Then gobjCommDB.mcnnMate.Close()

        'クラスの開放
        gobjCommDB = Nothing
        ' These shared globals are cleared after the common shutdown, because psb共通終了 is called
        ' through gobjCommDB.
        gobjTenpo = Nothing
        gobjBumon = Nothing
        gobjTanto = Nothing
        gobjSiire = Nothing
        gobjSystm = Nothing
        gobjMaker = Nothing
        gobjClass = Nothing
        gobjHinban = Nothing
        gobjSname = Nothing
        gobjSyohn = Nothing
        gobjPassWord = Nothing
        gobjJan = Nothing
        gFrm店舗選択 = Nothing

    End Sub

    ''' <summary>
    ''' Copies the form's input screen definition into the dialog one field at a time, then shows
    ''' the dialog modally; if the dialog sets gblnSetFlag, this form is re-initialised so it picks
    ''' up the new definition.
    ''' </summary>
    Private Sub subFrm変更_In(ByVal Frm変更 As FrmH1286MT_変更)

        Frm変更.mXml画面定義_IN.Xml名称 = mXml画面定義_In.Xml名称
        Frm変更.mXml画面定義_IN.Xmlタイトル = mXml画面定義_In.Xmlタイトル
        Frm変更.mXml画面定義_IN.Xml種別 = mXml画面定義_In.Xml種別
        Frm変更.mXml画面定義_IN.Xmlヘダー = mXml画面定義_In.Xmlヘダー
        Frm変更.mXml画面定義_IN.Xml店舗 = mXml画面定義_In.Xml店舗
        Frm変更.mXml画面定義_IN.Xml商品 = mXml画面定義_In.Xml商品
        Frm変更.mXml画面定義_IN.Xmlサブ = mXml画面定義_In.Xmlサブ
        Frm変更.mXml画面定義_IN.Xml漢字 = mXml画面定義_In.Xml漢字
        Frm変更.mXml画面定義_IN.Xmlカナ = mXml画面定義_In.Xmlカナ
        Frm変更.mXml画面定義_IN.Xml規格 = mXml画面定義_In.Xml規格
        Frm変更.mXml画面定義_IN.Xml部門 = mXml画面定義_In.Xml部門
        Frm変更.mXml画面定義_IN.Xmlメーカー = mXml画面定義_In.Xmlメーカー
        Frm変更.mXml画面定義_IN.Xmlクラス = mXml画面定義_In.Xmlクラス
        Frm変更.mXml画面定義_IN.Xmlレポ = mXml画面定義_In.Xmlレポ
        Frm変更.mXml画面定義_IN.Xml品番 = mXml画面定義_In.Xml品番
        Frm変更.mXml画面定義_IN.Xmlカラー = mXml画面定義_In.Xmlカラー
        Frm変更.mXml画面定義_IN.Xmlサイズ = mXml画面定義_In.Xmlサイズ
        Frm変更.mXml画面定義_IN.Xml税売上 = mXml画面定義_In.Xml税売上
        Frm変更.mXml画面定義_IN.Xml税仕入 = mXml画面定義_In.Xml税仕入
        Frm変更.mXml画面定義_IN.Xml委託 = mXml画面定義_In.Xml委託
        Frm変更.mXml画面定義_IN.Xmlセット = mXml画面定義_In.Xmlセット
        Frm変更.mXml画面定義_IN.Xml値引1 = mXml画面定義_In.Xml値引1
        Frm変更.mXml画面定義_IN.Xml値引2 = mXml画面定義_In.Xml値引2
        Frm変更.mXml画面定義_IN.Xmlポイント = mXml画面定義_In.Xmlポイント
        Frm変更.mXml画面定義_IN.Xmlミックス = mXml画面定義_In.Xmlミックス
        Frm変更.mXml画面定義_IN.Xml棚番 = mXml画面定義_In.Xml棚番
        Frm変更.mXml画面定義_IN.Xml担当者 = mXml画面定義_In.Xml担当者
        Frm変更.mXml画面定義_IN.Xml酒級 = mXml画面定義_In.Xml酒級
        Frm変更.mXml画面定義_IN.Xml度数 = mXml画面定義_In.Xml度数
        Frm変更.mXml画面定義_IN.Xml容量 = mXml画面定義_In.Xml容量
        Frm変更.mXml画面定義_IN.Xml入り数 = mXml画面定義_In.Xml入り数
        Frm変更.mXml画面定義_IN.Xml単位 = mXml画面定義_In.Xml単位
        Frm変更.mXml画面定義_IN.Xml定価 = mXml画面定義_In.Xml定価
        Frm変更.mXml画面定義_IN.Xml移動平均 = mXml画面定義_In.Xml移動平均
        Frm変更.mXml画面定義_IN.Xml仕入先 = mXml画面定義_In.Xml仕入先
        Frm変更.mXml画面定義_IN.Xml売価込 = mXml画面定義_In.Xml売価込
        Frm変更.mXml画面定義_IN.Xml売価 = mXml画面定義_In.Xml売価
        Frm変更.mXml画面定義_IN.Xml原価込 = mXml画面定義_In.Xml原価込
        Frm変更.mXml画面定義_IN.Xml原価 = mXml画面定義_In.Xml原価
        Frm変更.mXml画面定義_IN.Xml特売価込 = mXml画面定義_In.Xml特売価込
        Frm変更.mXml画面定義_IN.Xml特売価 = mXml画面定義_In.Xml特売価
        Frm変更.mXml画面定義_IN.Xml特原価込 = mXml画面定義_In.Xml特原価込
        Frm変更.mXml画面定義_IN.Xml特原価 = mXml画面定義_In.Xml特原価
        Frm変更.mXml画面定義_IN.Xml仕入先1 = mXml画面定義_In.Xml仕入先1
        Frm変更.mXml画面定義_IN.Xml売価1込 = mXml画面定義_In.Xml売価1込
        Frm変更.mXml画面定義_IN.Xml売価1 = mXml画面定義_In.Xml売価1
        Frm変更.mXml画面定義_IN.Xml原価1込 = mXml画面定義_In.Xml原価1込
        Frm変更.mXml画面定義_IN.Xml原価1 = mXml画面定義_In.Xml原価1
        Frm変更.mXml画面定義_IN.Xml仕入先2 = mXml画面定義_In.Xml仕入先2
        Frm変更.mXml画面定義_IN.Xml売価2込 = mXml画面定義_In.Xml売価2込
        Frm変更.mXml画面定義_IN.Xml売価2 = mXml画面定義_In.Xml売価2
        Frm変更.mXml画面定義_IN.Xml原価2込 = mXml画面定義_In.Xml原価2込
        Frm変更.mXml画面定義_IN.Xml原価2 = mXml画面定義_In.Xml原価2
        Frm変更.mXml画面定義_IN.Xml顧客単価1 = mXml画面定義_In.Xml顧客単価1
        Frm変更.mXml画面定義_IN.Xml顧客単価2 = mXml画面定義_In.Xml顧客単価2
        Frm変更.mXml画面定義_IN.Xml顧客単価3 = mXml画面定義_In.Xml顧客単価3
        Frm変更.mXml画面定義_IN.Xml最終売上 = mXml画面定義_In.Xml最終売上
        Frm変更.mXml画面定義_IN.Xml最初仕入 = mXml画面定義_In.Xml最初仕入
        Frm変更.mXml画面定義_IN.Xml最終仕入 = mXml画面定義_In.Xml最終仕入
        Frm変更.mXml画面定義_IN.Xmlカラー番 = mXml画面定義_In.Xmlカラー番
        Frm変更.mXml画面定義_IN.Xmlサイズ番 = mXml画面定義_In.Xmlサイズ番
        Frm変更.mXml画面定義_IN.Xml季節 = mXml画面定義_In.Xml季節
        Frm変更.mXml画面定義_IN.Xml原価金額 = mXml画面定義_In.Xml原価金額
        Frm変更.mXml画面定義_IN.Xmlプレス = mXml画面定義_In.Xmlプレス
        Frm変更.mXml画面定義_IN.Xml企画1 = mXml画面定義_In.Xml企画1
        Frm変更.mXml画面定義_IN.Xml企画2 = mXml画面定義_In.Xml企画2
        Frm変更.mXml画面定義_IN.Xml企画3 = mXml画面定義_In.Xml企画3
        Frm変更.mXml画面定義_IN.Xml企画4 = mXml画面定義_In.Xml企画4
        Frm変更.mXml画面定義_IN.Xml企画5 = mXml画面定義_In.Xml企画5
        Frm変更.mXml画面定義_IN.Xml企画6 = mXml画面定義_In.Xml企画6
        Frm変更.mXml画面定義_IN.Xml品番1 = mXml画面定義_In.Xml品番1
        Frm変更.mXml画面定義_IN.Xml品番2 = mXml画面定義_In.Xml品番2
        Frm変更.mXml画面定義_IN.Xml在庫数量 = mXml画面定義_In.Xml在庫数量
        Frm変更.mXml画面定義_IN.Xml在庫下代 = mXml画面定義_In.Xml在庫下代
        Frm変更.mXml画面定義_IN.Xml在庫上代 = mXml画面定義_In.Xml在庫上代
        Frm変更.mXml画面定義_IN.Xml自由1 = mXml画面定義_In.Xml自由1
        Frm変更.mXml画面定義_IN.Xml緊急登録 = mXml画面定義_In.Xml緊急登録
        Frm変更.mXml画面定義_IN.Xml決済日付 = mXml画面定義_In.Xml決済日付
        Frm変更.mXml画面定義_IN.Xml顧客売価1 = mXml画面定義_In.Xml顧客売価1
        Frm変更.mXml画面定義_IN.Xml顧客売価2 = mXml画面定義_In.Xml顧客売価2
        Frm変更.mXml画面定義_IN.Xml顧客売価3 = mXml画面定義_In.Xml顧客売価3
        Frm変更.mXml画面定義_IN.Xml顧客売価4 = mXml画面定義_In.Xml顧客売価4
        Frm変更.mXml画面定義_IN.Xml顧客売価5 = mXml画面定義_In.Xml顧客売価5
        Frm変更.mXml画面定義_IN.Xml顧客売価6 = mXml画面定義_In.Xml顧客売価6
        Frm変更.mXml画面定義_IN.Xml顧客売価7 = mXml画面定義_In.Xml顧客売価7
        Frm変更.mXml画面定義_IN.Xml顧客売価8 = mXml画面定義_In.Xml顧客売価8
        Frm変更.mXml画面定義_IN.Xml顧客売価9 = mXml画面定義_In.Xml顧客売価9
        Frm変更.mXml画面定義_IN.Xml顧客売価10 = mXml画面定義_In.Xml顧客売価10
        Frm変更.mXml画面定義_IN.Xml顧客売価1S = mXml画面定義_In.Xml顧客売価1S
        Frm変更.mXml画面定義_IN.Xml顧客売価2S = mXml画面定義_In.Xml顧客売価2S
        Frm変更.mXml画面定義_IN.Xml顧客売価3S = mXml画面定義_In.Xml顧客売価3S
        Frm変更.mXml画面定義_IN.Xml顧客売価4S = mXml画面定義_In.Xml顧客売価4S
        Frm変更.mXml画面定義_IN.Xml顧客売価5S = mXml画面定義_In.Xml顧客売価5S
        Frm変更.mXml画面定義_IN.Xml顧客売価6S = mXml画面定義_In.Xml顧客売価6S
        Frm変更.mXml画面定義_IN.Xml顧客売価7S = mXml画面定義_In.Xml顧客売価7S
        Frm変更.mXml画面定義_IN.Xml顧客売価8S = mXml画面定義_In.Xml顧客売価8S
        Frm変更.mXml画面定義_IN.Xml顧客売価9S = mXml画面定義_In.Xml顧客売価9S
        Frm変更.mXml画面定義_IN.Xml顧客売価10S = mXml画面定義_In.Xml顧客売価10S
        Frm変更.mXml画面定義_IN.Xml発売日 = mXml画面定義_In.Xml発売日
        Frm変更.mXml画面定義_IN.Xml締切日 = mXml画面定義_In.Xml締切日
        Frm変更.mXml画面定義_IN.Xml帳票ヘッダーA = mXml画面定義_In.Xml帳票ヘッダーA
        Frm変更.mXml画面定義_IN.Xmlプリンター = mXml画面定義_In.Xmlプリンター
        ' ShowDialog blocks until the dialog closes, so gblnSetFlag is read only after the user
        ' has finished with it.
        Frm変更.ShowDialog()
        If Frm変更.gblnSetFlag Then
            sub画面初期化()

        End If

    End Sub

End Class
