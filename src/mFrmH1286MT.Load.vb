' Prepares this form. Load checks common startup and the database, shares one connection and the
' common DB object with the lookup helpers, and copies the XML startup settings and two name-table
' values into globals. Shown runs after Load: it clears the valid-area flags, reads the IN and OUT
' screen definition files, fills the header and function-key bar, and asks for a staff member
' until one is set. It then builds the data table. The enabled states of keys 1 to 24 are saved in
' Fkey so that subFkey_Function can restore the bar later.
Partial Public Class mFrmH1286MT

    Inherits System.Windows.Forms.Form
#Region "変数定義"
#End Region
#Region "  Windows フォーム デザイナで生成されたコード "

#End Region
#Region "Windows フォーム デザイナで必要です。"

    Private Sub mFrmH1286MT_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' ProductVersion comes from the assembly version. This string is shown later in header
        ' slot 2 by the Shown handler.
        gstrVER = "Ver " & ProductVersion
        ' 共通開始
        ControlBox = False
        Text = " "
        SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        '------------ 追加 2012/12/06 -------------------
        gstrAPL_PATH = Application.StartupPath
        '---------------------------------------------
        gobjCommDB.mstrPATH = gstrAPL_PATH
        ' Common startup has to succeed before any database work. The End statement stops the
        ' whole process at once, so no later part of Load runs.
        If gobjCommDB.pfc共通開始(Nothing) = False Then
            MsgBox("プログラム開始できませんでした。強制終了いたします。")
            End
        End If
        ' If the form's connection is closed, the common object opens one and the form adopts it,
        ' and mblnDBOpen records that this form opened it. If the connection is already open, the
        ' form's connection is pushed into the common object instead. Either way both end up
        ' holding the same connection.
        If mcnnMate.State = ConnectionState.Closed Then
            If gobjCommDB.pfcDBOpen() = False Then
                MsgBox("データベースに接続できませんでした。強制終了いたします。")
                End
            End If
            mcnnMate = gobjCommDB.mcnnMate
            '2009/02/13 change end--------------------
            mblnDBOpen = True
        Else
            gobjCommDB.mcnnMate = mcnnMate
            mblnDBOpen = False
        End If

        '2008/12/02 add start--------------------
        gobjTenpo.mcnnMate = gobjCommDB.mcnnMate
        ' Every helper object gets the connection that was settled above. This has to come after
        ' the open/adopt step, or the helpers would hold a connection that was never opened.
        gobjBumon.mcnnMate = gobjCommDB.mcnnMate
        gobjTanto.mcnnMate = gobjCommDB.mcnnMate
        gobjSiire.mcnnMate = gobjCommDB.mcnnMate
        gobjSystm.mcnnMate = gobjCommDB.mcnnMate
        gobjMaker.mcnnMate = gobjCommDB.mcnnMate
        gobjClass.mcnnMate = gobjCommDB.mcnnMate
        gobjHinban.mcnnMate = gobjCommDB.mcnnMate
        gobjSname.mcnnMate = gobjCommDB.mcnnMate
        gobjSyohn.mcnnMate = gobjCommDB.mcnnMate
        gobjSyohnpr.mcnnMate = gobjCommDB.mcnnMate
        gobjLastSiire.mcnnMate = gobjCommDB.mcnnMate

        gFrm店舗選択.mcnnMate = gobjCommDB.mcnnMate
        gobjTenpo.mobjcommDB = gobjCommDB
        gobjBumon.mobjcommDB = gobjCommDB
        gobjTanto.mobjcommDB = gobjCommDB
        gobjSiire.mobjcommDB = gobjCommDB
        gobjSystm.mobjcommDB = gobjCommDB
        gobjMaker.mobjcommDB = gobjCommDB
        gobjClass.mobjcommDB = gobjCommDB
        gobjHinban.mobjcommDB = gobjCommDB
        gobjSname.mobjcommDB = gobjCommDB
        gobjSyohn.mobjcommDB = gobjCommDB
        gobjSyohnpr.mobjcommDB = gobjCommDB
        gobjLastSiire.mobjcommDB = gobjCommDB

        gFrm店舗選択.gobjcommDB = gobjCommDB
        '2008/12/02 add end----------------------

        gobjCommDB.pfcGetSysdate()
        ' pfcGetSysdate must run first, because these two fields are only read from the common
        ' object after that call fills them.
        gintSTART_Date = gobjCommDB.mintSYSDATE
        gintSTART_Time = gobjCommDB.mintSYSDATE_Time

        ' 会社コード
        gintIni会社 = CInt(gobjCommDB.Xml初期設定.Xml会社)
        '  店舗コード
        gintIni店舗 = CInt(gobjCommDB.Xml初期設定.Xml店舗)
        '  店舗名
        gstrIni名称 = gobjCommDB.Xml初期設定.Xml名称
        '  端末コード
        gintIni端末 = CInt(gobjCommDB.Xml初期設定.Xml端末)
        '  端末名称
        gstrIni端末名称 = gobjCommDB.Xml初期設定.Xml端末名称
        '  担当者コード
        glngIni担当者 = CLng(gobjCommDB.Xml初期設定.Xml担当者)
        '  複数起動
        gintIni複数起動 = CInt(gobjCommDB.Xml初期設定.Xml複数起動)
        '  オラクル使用
        gstrIniオラクル = gobjCommDB.Xml初期設定.Xmlオラクル
        'CSV-Read パス
        gstrIniCSV_READ_PATH = gobjCommDB.Xml初期設定.XmlCSV_READ_PATH
        gstrIniCSV_READ_PATHLast = gobjCommDB.Xml初期設定.XmlCSV_READ_PATHLast
        ' CInt, CLng and CBool raise an exception when a setting's text cannot be converted, so
        ' one bad value in the XML file stops Load at that line.
        gintIniCSV_READ_Last = CInt(gobjCommDB.Xml初期設定.XmlCSV_READ_Last)
        'CSV-Write パス
        gstrIniCSV_WRITE_PATH = gobjCommDB.Xml初期設定.XmlCSV_WRITE_PATH
        gstrIniCSV_WRITE_PATHLast = gobjCommDB.Xml初期設定.XmlCSV_WRITE_PATHLast
        gintIniCSV_WRITE_Last = CInt(gobjCommDB.Xml初期設定.XmlCSV_WRITE_Last)
        'EXCEL-Read パス
        gstrIniEXCEL_PATH = gobjCommDB.Xml初期設定.XmlEXCEL_PATH
        'PDF-Read パス
        gstrIniPDF_PATH = gobjCommDB.Xml初期設定.XmlPDF_PATH

        '  処理ＬＯＧ出力パス
        gstrIniLOG_PATH = gobjCommDB.Xml初期設定.XmlLOG_PATH
        '  処理ＬＯＧ出力有無
        gstrIniLOG = gobjCommDB.Xml初期設定.XmlLOG
        '端末種別レベル
        gintIni端末Level = CInt(gobjCommDB.Xml初期設定.Xml端末Level)
        '担当レベル
        gintIni担当Level = CInt(gobjCommDB.Xml初期設定.Xml担当Level)
        '　メンテナンスモード
        gintIniメンテMode = CInt(gobjCommDB.Xml初期設定.XmlメンテMode)
        ' 実行チェック
        gblnIni実行chk = CBool(gobjCommDB.Xml初期設定.Xml実行チェック)
        gintIniSuperPassWord = CInt(gobjCommDB.Xml初期設定.XmlSuperPassWord)
        gintIniPrintNo = CInt(gobjCommDB.Xml初期設定.XmlPrintNo)
        gintIni検索 = CInt(gobjCommDB.Xml初期設定.Xml検索)
        gintIni処理店舗 = CInt(gobjCommDB.Xml初期設定.Xml処理店舗)
        gstrIniプリンター = gobjCommDB.Xml初期設定.Xmlプリンター
        '週開始曜日
        gintIni週開始曜日 = CInt(gobjCommDB.Xml初期設定.Xml週開始曜日)
        '下代表示
        gintIni下代表示 = CInt(gobjCommDB.Xml初期設定.Xml下代表示)
        gintIniTotalPage = CInt(gobjCommDB.Xml初期設定.XmlTotalPage)
        ' Starts at 0 and keeps 0 when the name-table lookup for company, main key 999 and sub key
        ' 32 returns False. Otherwise it takes that row's VALUE1.
        gintInI商品変更履歴 = 0
        With gobjSname
            .mudtSNAME(0).mintKAISYA = gintIni会社
            .mudtSNAME(0).mintMAIN = 999
            .mudtSNAME(0).mlngSUB = 32
            If .fncその他名_get() = True Then
                gintInI商品変更履歴 = CInt(.mudtSNAME(0).mdecVALUE1)
            End If
        End With
        ' Defaults to 0 and keeps it when the lookup fails. Because mlngSUB is assigned twice in a
        ' row, the last assignment (48) is the key actually sent to fncその他名_get.
        gintJAN_Head = 0
        With gobjSname
            .mudtSNAME(0).mintKAISYA = gintIni会社
            .mudtSNAME(0).mintMAIN = 999
            .mudtSNAME(0).mlngSUB = 83
            .mudtSNAME(0).mlngSUB = 48
            If .fncその他名_get() = True Then
                gintJAN_Head = CInt(.mudtSNAME(0).mdecVALUE1)
            End If
        End With

    End Sub

    '2005/07/07 add -------------------------
    Private Sub FrmH1286MT_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        ' The loop covers indices 0 to 80, which is 81 flags. All of them are cleared before the
        ' definition files are read.
        Dim i As Integer
        ' 配列宣言
        For i = 0 To 80
            ' 有効エリア
            gobjSyohn.mbln有効(i) = False
        Next i
        '定義ファイル（IN)読込み
        Call subXml_画面定義_In_Read()
        '定義ファイル（OUT)読込み
        Call subXml_画面定義_Out_Read()
        'コントロールの初期化
        CntHP.mcntHP_Init()
        ' Both bars are initialised before their slots are filled, so the values set below are not
        ' wiped out by the init calls.
        CntFP.mcntFP_Init()
        'コントロール位設定
        CntHP.mcntHP_NAME(0) = gInHeaderTitle
        CntHP.mcntHP_NAME(1) = gstrPGMID
        CntHP.mcntHP_NAME(2) = gstrVER

        CntHP.mcntHP_NAME(3) = "店舗番号:"
        ' The "####0" format prints at least one digit, so a value of 0 shows as "0" and 12 shows
        ' as "12".
        CntHP.mcntHP_NAME(4) = Format(gintIni店舗, "####0")
        CntHP.mcntHP_NAME(5) = "端末番号:"
        CntHP.mcntHP_NAME(6) = Format(gintIni端末, "####0")
        CntHP.mcntHP_NAME(7) = "担当者:"
        CntHP.mcntHP_NAME(8) = Format(glngIni担当者, "####0")

        CntHP.mcntHP_Disp()
        ' Each key gets an enable flag, a key label, a caption and back/fore colours, all indexed
        ' by the same constant. Slot 0 is enabled here but the copy loop below starts at 1, so it
        ' is never saved into Fkey.
        CntFP.mcntFPintF_FUNC(0) = True
        CntFP.mcntFPintF_FUNC(C_終了) = True
        CntFP.mcntFPstrL_NAME(C_終了) = "F1"
        CntFP.mcntFPstrB_NAME(C_終了) = "終了"
        CntFP.mcntFPcolBColor(C_終了) = Color.LightCoral
        CntFP.mcntFPcolFColor(C_終了) = Color.Black
        CntFP.mcntFPintF_FUNC(C_中止) = True
        CntFP.mcntFPstrL_NAME(C_中止) = "F3"
        CntFP.mcntFPstrB_NAME(C_中止) = "中止"
        CntFP.mcntFPcolBColor(C_中止) = Color.LightPink
        CntFP.mcntFPcolFColor(C_中止) = Color.Red
        CntFP.mcntFPintF_FUNC(C_表示) = True
        CntFP.mcntFPstrL_NAME(C_表示) = "F5"
        CntFP.mcntFPstrB_NAME(C_表示) = "ｴﾗｰ表示"
        CntFP.mcntFPcolBColor(C_表示) = gcolBフリー
        CntFP.mcntFPcolFColor(C_表示) = gcolFフリー
        CntFP.mcntFPintF_FUNC(C_印字) = True
        CntFP.mcntFPstrL_NAME(C_印字) = "F6"
        CntFP.mcntFPstrB_NAME(C_印字) = "ｴﾗｰ印字"
        CntFP.mcntFPcolBColor(C_印字) = gcolB新規
        CntFP.mcntFPcolFColor(C_印字) = gcolF新規
        CntFP.mcntFPintF_FUNC(C_ＰＤＦ) = True
        CntFP.mcntFPstrL_NAME(C_ＰＤＦ) = "F7"
        CntFP.mcntFPstrB_NAME(C_ＰＤＦ) = "ｴﾗｰＰＤＦ"
        CntFP.mcntFPcolBColor(C_ＰＤＦ) = gcolB変更
        CntFP.mcntFPcolFColor(C_ＰＤＦ) = gcolF変更
        CntFP.mcntFPintF_FUNC(C_ＣＳＶ) = True
        CntFP.mcntFPstrL_NAME(C_ＣＳＶ) = "F8"
        CntFP.mcntFPstrB_NAME(C_ＣＳＶ) = "ｴﾗｰＣＳＶ"
        CntFP.mcntFPcolBColor(C_ＣＳＶ) = gcolB削除
        CntFP.mcntFPcolFColor(C_ＣＳＶ) = gcolF削除
        CntFP.mcntFPintF_FUNC(C_確認) = True
        CntFP.mcntFPstrL_NAME(C_確認) = "F9"
        CntFP.mcntFPstrB_NAME(C_確認) = "定義確認"
        CntFP.mcntFPcolBColor(C_確認) = gcolB印字
        CntFP.mcntFPcolFColor(C_確認) = gcolF印字
        CntFP.mcntFPintF_FUNC(C_読込) = True
        CntFP.mcntFPstrL_NAME(C_読込) = "F10"
        CntFP.mcntFPstrB_NAME(C_読込) = "読込"
        CntFP.mcntFPcolBColor(C_読込) = Color.LightGray
        CntFP.mcntFPcolFColor(C_読込) = Color.Black
        CntFP.mcntFPintF_FUNC(C_検索) = True
        CntFP.mcntFPstrL_NAME(C_検索) = "F11"
        CntFP.mcntFPstrB_NAME(C_検索) = "検索"
        CntFP.mcntFPcolBColor(C_検索) = Color.LightGray
        CntFP.mcntFPcolFColor(C_検索) = Color.Black
        CntFP.mcntFPintF_FUNC(C_実行) = True
        CntFP.mcntFPstrL_NAME(C_実行) = "F12"
        CntFP.mcntFPstrB_NAME(C_実行) = "実行"
        CntFP.mcntFPcolBColor(C_実行) = Color.WhiteSmoke
        CntFP.mcntFPcolFColor(C_実行) = Color.DarkGreen

        CntFP.mcntFPintF_FUNC(C_担当) = True
        ' Several labels carry a trailing space ("F1 " against "F1"). They are kept exactly as
        ' written.
        CntFP.mcntFPstrL_NAME(C_担当) = "F1 "
        CntFP.mcntFPstrB_NAME(C_担当) = "担当者"
        CntFP.mcntFPcolBColor(C_担当) = Color.LightGray
        CntFP.mcntFPcolFColor(C_担当) = Color.Black

        '変更禁止'2020/09/14 -------------------- ***** ここから *****
        CntFP.mcntFPintF_FUNC(C_In変更) = True
        CntFP.mcntFPstrL_NAME(C_In変更) = "F7 "
        CntFP.mcntFPstrB_NAME(C_In変更) = "ＩＮ変更"
        CntFP.mcntFPcolBColor(C_In変更) = gcolB新規
        CntFP.mcntFPcolFColor(C_In変更) = Color.DarkGreen

        CntFP.mcntFPintF_FUNC(C_In定義) = True
        CntFP.mcntFPstrL_NAME(C_In定義) = "F8 "
        CntFP.mcntFPstrB_NAME(C_In定義) = "ＩＮ定義"
        CntFP.mcntFPcolBColor(C_In定義) = gcolB変更
        CntFP.mcntFPcolFColor(C_In定義) = gcolF変更

        CntFP.mcntFPintF_FUNC(C_Out変更) = True
        CntFP.mcntFPstrL_NAME(C_Out変更) = "F9 "
        CntFP.mcntFPstrB_NAME(C_Out変更) = "Ｏｕｔ変更"
        CntFP.mcntFPcolBColor(C_Out変更) = gcolB削除
        CntFP.mcntFPcolFColor(C_Out変更) = gcolF削除

        CntFP.mcntFPintF_FUNC(C_Out定義) = True
        CntFP.mcntFPstrL_NAME(C_Out定義) = "F10"
        CntFP.mcntFPstrB_NAME(C_Out定義) = "Ｏｕｔ定義"
        CntFP.mcntFPcolBColor(C_Out定義) = gcolB印字
        CntFP.mcntFPcolFColor(C_Out定義) = gcolF印字

        CntFP.mcntFPintF_FUNC(C_設定) = True
        CntFP.mcntFPstrL_NAME(C_設定) = "F5 "
        CntFP.mcntFPstrB_NAME(C_設定) = "設定"
        CntFP.mcntFPcolBColor(C_設定) = Color.LightGray
        CntFP.mcntFPcolFColor(C_設定) = Color.Black
        '変更禁止'2020/09/14 -------------------- ***** ここまで *****

        For i = 1 To 24
            ' Saves the enabled state of keys 1 to 24 so that subFkey_Function can later restore
            ' exactly this set.
            Fkey(i) = CntFP.mcntFPintF_FUNC(i)
        Next
        ' 表示
        CntFP.cntsubFP_Disp(1)
        ' The screen is initialised and the cancel flag cleared before the staff prompt, so the
        ' prompt runs on a reset screen.
        Call sub画面初期化()
        mblnChk_Cancel = False

        subTANTO_Get(False)
        CntHP.mcntHP_NAME(8) = Format(glngIni担当者, "####0")

        ' The condition rereads header slot 8 on every pass, and the body only calls subTANTO_Get.
        ' The loop therefore ends only once that slot holds a positive number. A slot that cannot
        ' be converted to a number makes CLng throw.
        While CLng(CntHP.mcntHP_NAME(8)) <= 0
            subTANTO_Get(False)
        End While
        ' Redraws the header so the final staff number is shown.
        CntHP.mcntHP_Disp()

        ' Both check boxes are ticked before SubDataTable_set runs, so the table is built with
        ' both options on.
        chkNEW.Checked = True
        chkUPDATE.Checked = True

        Call SubDataTable_set()

    End Sub
    '--------------------------------------------
    '//////////////////////
    Private Sub subFkey_Function()
        Dim i As Integer

        '　ファンクションキー
        For i = 1 To 24
            ' Copies the saved states from Fkey back into the bar, undoing any enable changes made
            ' since Shown. The bar is then redrawn with the same argument Shown used.
            CntFP.mcntFPintF_FUNC(i) = Fkey(i)
        Next i
        ' 表示
        CntFP.cntsubFP_Disp(1)
    End Sub
    '/////////////////////
    Private Sub subTextBox_Leave(ByVal sender As Object, ByVal e As System.EventArgs)
        ' This method has no Handles clause, so it runs only for controls that are attached to it
        ' at run time. It keeps the form's ActiveControl in mconCONTROL for later use.
        mconCONTROL = ActiveControl
    End Sub

#End Region


End Class
