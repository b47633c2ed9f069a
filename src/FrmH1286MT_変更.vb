Imports System.IO

'''============================================================================
'''<summary>
'''入力・出力定義の変更／参照画面（ＩＮ変更・ＩＮ定義・Ｏｕｔ変更・Ｏｕｔ定義）
'''</summary>
'''============================================================================
Partial Public Class FrmH1286MT_変更
    Inherits System.Windows.Forms.Form

    'この画面のファンクションキー（タブ順にも使う）
    Public Const C_FOut書出 As Integer = 10
    ''' <summary>
    ''' Key number as produced in KeyDown: F12 is key code 123, and minus 111 gives 12, which
    ''' CntFP_cntFkey_Down matches to run sub確定処理.
    ''' </summary>
    Public Const C_F確定 As Integer = 12

    ''' <summary>
    ''' Must be set before the form loads, because Load uses it to pick the label, to decide whether
    ''' F12 is registered and to lock every row and header input.
    ''' </summary>
    Public gblnRead_only As Boolean     '参照のみ
    ''' <summary>
    ''' Chooses which definition Load shows and, in sub確定処理, which file is written and which work
    ''' data on the main form is rebuilt.
    ''' </summary>
    Public gblnIn処理 As Boolean        'True:入力定義、False:出力定義
    ''' <summary>
    ''' Set to True only at the end of a completed save and never cleared here, so the caller can
    ''' read it after the form closes to learn whether anything was written.
    ''' </summary>
    Public gblnSetFlag As Boolean       '定義を保存した
    ''' <summary>
    ''' Only the definition picked by gblnIn処理 is read, and after a save it is replaced by the
    ''' edited copy, which is also handed to the main form.
    ''' </summary>
    Public mXml画面定義_In As mFrmH1286MT.XmlData
    Public mXml画面定義_Out As mFrmH1286MT.XmlData

    Public Sub New()
        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()
    End Sub

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Fills the header and keys, binds the control arrays by name, shows the chosen definition row
    ''' by row, then locks inputs in read-only mode; the arrays must be bound before any row is
    ''' filled.
    ''' </summary>
    Private Sub FrmH1286MT_変更_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim i As Integer
        Dim udtXml As mFrmH1286MT.XmlData
        Dim strW As String = ""
        Dim strData() As String

        'ヘッダー（メイン画面と同じ）
        CntHP.mcntHP_Init()
        CntHP.mcntHP_NAME(0) = gInHeaderTitle
        CntHP.mcntHP_NAME(1) = gstrPGMID
        CntHP.mcntHP_NAME(2) = gstrVER
        CntHP.mcntHP_NAME(3) = "店舗番号:"
        CntHP.mcntHP_NAME(4) = Format(gintIni店舗, "####0")
        CntHP.mcntHP_NAME(5) = "端末番号:"
        CntHP.mcntHP_NAME(6) = Format(gintIni端末, "####0")
        CntHP.mcntHP_NAME(7) = "担当者:"
        ' The ####0 formats above print no leading zeros, while the staff number is padded to five
        ' digits, so staff 42 shows as 00042.
        CntHP.mcntHP_NAME(8) = Format(glngIni担当者, "00000")
        CntHP.mcntHP_NAME(9) = gobjTanto.mstrTANTO_Name
        CntHP.mcntHP_Disp()

        '処理区分（変更：変更処理、参照：出力処理）
        If gblnRead_only Then
            lbl処理区分.Text = gstr印字処理
            lbl処理区分.ForeColor = gcolF印字
            lbl処理区分.BackColor = gcolB印字
        Else
            lbl処理区分.Text = gstr変更処理
            lbl処理区分.ForeColor = gcolF変更
            lbl処理区分.BackColor = gcolB変更
        End If

        'ファンクションキー（F1 終了、変更の時だけ F12 確定）
        CntFP.mcntFP_Init()
        CntFP.mcntFPintF_FUNC(0) = True
        CntFP.mcntFPintF_FUNC(C_終了) = True
        CntFP.mcntFPstrL_NAME(C_終了) = "F1"
        CntFP.mcntFPstrB_NAME(C_終了) = "終了"
        CntFP.mcntFPcolBColor(C_終了) = Color.LightCoral
        CntFP.mcntFPcolFColor(C_終了) = Color.Black
        If gblnRead_only = False Then
            CntFP.mcntFPintF_FUNC(C_F確定) = True
            CntFP.mcntFPstrL_NAME(C_F確定) = "F12"
            CntFP.mcntFPstrB_NAME(C_F確定) = "確定"
            CntFP.mcntFPcolBColor(C_F確定) = Color.WhiteSmoke
            CntFP.mcntFPcolFColor(C_F確定) = Color.DarkGreen
        End If
        CntFP.cntsubFP_Disp(1)

        'コントロール配列（ChkM28 はデザイナーでは CheckBox28 の名前）
        For i = 1 To 100
            ' Names are built from the index: i = 7 gives lblM07, and i = 100 gives lblM100
            ' because the 00 format only sets a minimum width. The lookup searches only this
            ' form's own Controls collection.
            glblM(i) = Controls("lblM" & Format(i, "00"))
            gChkT(i) = Controls("ChkT" & Format(i, "00"))
            gtxtC(i) = Controls("TxtC" & Format(i, "00"))
            gchkM(i) = Controls("ChkM" & Format(i, "00"))
        Next
        ' The lookup for ChkM28 cannot find this box because its designer name differs, so slot 28
        ' is set to the field directly after the loop.
        gchkM(28) = CheckBox28
        gchkSyohnAuto = chkSyohnAuto

        '定義の表示
        If gblnIn処理 Then
            udtXml = mXml画面定義_In
            ' Only the input definition carries this flag, read from the work entry of item 3; the
            ' output screen hides the box instead.
            gchkSyohnAuto.Checked = (gudt項目Data_In(3).intSyohnAuto = 1)
        Else
            udtXml = mXml画面定義_Out
            gchkSyohnAuto.Visible = False
            lblSyohnAuto.Visible = False
        End If
        ' Each definition string is comma separated: index 1 holds the display text and index 2 a
        ' numeric flag, so 名称 needs at least two fields and 種別 and ヘダー at least three, or the
        ' index throws.
        strData = Split(udtXml.Xml名称, ",")
        txtName.Text = Trim(strData(1))
        strData = Split(udtXml.Xml種別, ",")
        txtSyubetu_Nm.Text = Trim(strData(1))
        ' The flag is stored as zero-padded text: CInt of 0001 gives 1 and ticks the box, 0000
        ' leaves it clear, and non-numeric text makes CInt throw.
        ChkSyobetu.Checked = (CInt(strData(2)) = 1)
        strData = Split(udtXml.Xmlヘダー, ",")
        ChkHeder.Checked = (CInt(strData(2)) = 1)
        ' 項目番号 2～97 の行（定義の無い項目の行は隠す）
        For i = 2 To 97
            sub項目Xml(udtXml, i, strW, False)
            ' VB string comparison treats Nothing as empty, so a missing definition hides the row
            ' just as an empty one does.
            If strW = "" Then
                glblM(i).Visible = False
                gChkT(i).Visible = False
                gtxtC(i).Visible = False
                gchkM(i).Visible = False
            Else
                ' Row fields are 1 the label, 2 the target flag, 3 the CSV column and 4 the check
                ' flag; later fields are not shown. A column stored as 005 displays as 5.
                strData = Split(strW, ",")
                glblM(i).Text = Trim(strData(1))
                gChkT(i).Checked = (CInt(strData(2)) = 1)
                gtxtC(i).Text = Format(CInt(strData(3)), "0")
                gchkM(i).Checked = (CInt(strData(4)) = 1)
            End If
        Next

        '参照のみ
        If gblnRead_only Then
            For i = 1 To 100
                gChkT(i).Enabled = False
                gtxtC(i).ReadOnly = True
                gchkM(i).Enabled = False
            Next
            txtName.ReadOnly = True
            txtSyubetu_Nm.ReadOnly = True
            ChkSyobetu.Enabled = False
            ChkHeder.Enabled = False
            gchkSyohnAuto.Enabled = False
        End If
    End Sub

    Private Sub FrmH1286MT_変更_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' Keys.F1 は 112 なので 111 を引くとキー番号（F1 が 1、F12 が 12）
        If e.KeyCode >= Keys.F1 And e.KeyCode <= Keys.F12 Then
            CntFP.cntFkey_Down_Chk(e.KeyCode - 111)
        End If
    End Sub

    ''' <summary>
    ''' Only end and confirm are acted on; any other key number, including C_FOut書出, falls through
    ''' with no effect.
    ''' </summary>
    Private Sub CntFP_cntFkey_Down(ByVal e As Integer) Handles CntFP.cntFkey_Down
        Select Case e
            Case C_終了
                ' Closing here saves nothing and leaves gblnSetFlag unchanged.
                Me.Close()
            Case C_F確定
                sub確定処理()
        End Select
    End Sub

    ''' <summary>
    ''' 画面の対象・列・ＭＦﾁｪｯｸ、名称、種別行、ヘッダー行から定義文字列を作り直し、メイン画面の
    ''' 読む定義ファイルに書いて、メイン画面のワーク定義（gudt項目Data_In/_Out 等）も作り直す。
    ''' </summary>
    Private Sub sub確定処理()
        Dim i As Integer
        Dim udtXml As mFrmH1286MT.XmlData
        Dim strW As String = ""
        Dim strFile As String
        Dim strReadFile As String
        Dim frmMain As mFrmH1286MT

        ' Edits go into udtXml and are copied back to the fields and the main form only after the
        ' file is written.
        If gblnIn処理 Then
            udtXml = mXml画面定義_In
        Else
            udtXml = mXml画面定義_Out
        End If

        ' Text is stored as typed, untrimmed; because the string is rebuilt with Join, a comma in
        ' the text becomes an extra field on the next Split and shifts the later fields.
        udtXml.Xml名称 = fnc定義置換(udtXml.Xml名称, 1, txtName.Text)
        udtXml.Xml種別 = fnc定義置換(udtXml.Xml種別, 1, txtSyubetu_Nm.Text)
        ' Flags are written as four-digit text, 0001 or 0000, which Load reads back through CInt.
        udtXml.Xml種別 = fnc定義置換(udtXml.Xml種別, 2, Format(If(ChkSyobetu.Checked, 1, 0), "0000"))
        udtXml.Xmlヘダー = fnc定義置換(udtXml.Xmlヘダー, 2, Format(If(ChkHeder.Checked, 1, 0), "0000"))
        ' Flag, col, Check だけを置き換える（名称、Num、Zero、Byte はそのまま）
        For i = 2 To 97
            sub項目Xml(udtXml, i, strW, False)
            ' Rows with no definition are skipped, so hidden rows never gain a definition from
            ' this screen.
            If strW <> "" Then
                strW = fnc定義置換(strW, 2, Format(If(gChkT(i).Checked, 1, 0), "0000"))
                ' Val reads the leading number and CInt rounds half to even, so 7 saves as 007,
                ' 12.5 as 012, 5a as 005 and empty or abc as 000; 1234 stays 1234 since 000 is
                ' only a minimum width.
                strW = fnc定義置換(strW, 3, Format(CInt(Val(gtxtC(i).Text)), "000"))
                ' The check flag uses five digits, unlike the four-digit target flag, so a ticked
                ' box saves as 00001.
                strW = fnc定義置換(strW, 4, Format(If(gchkM(i).Checked, 1, 0), "00000"))
                ' The write goes through the ByRef chain into udtXml, so the replaced string is
                ' what gets serialized.
                sub項目Xml(udtXml, i, strW, True)
            End If
        Next

        ' メイン画面（一つだけ）
        frmMain = Application.OpenForms.OfType(Of mFrmH1286MT)().First()

        ' 定義ファイル（メイン画面が読むのと同じパス）
        If gblnIn処理 Then
            strReadFile = "\H1286MT_In_商品CSV取込.Xml"
            strFile = gstrAPL_PATH & frmMain.mstr画面定義_InFile
        Else
            strReadFile = "\H1286MT_Out_商品CSV書出.Xml"
            strFile = gstrAPL_PATH & frmMain.mstr画面定義_OutFile
        End If
        ' When gintSYS_TYPE is 1 and the fixed-name file exists in the CSV read folder, that file
        ' is overwritten instead of the main form's own definition path; the leading backslash in
        ' strReadFile joins a folder setting that has no trailing separator.
        If gobjCommDB.gintSYS_TYPE = 1 AndAlso File.Exists(gstrIniCSV_READ_PATH & strReadFile) Then
            strFile = gstrIniCSV_READ_PATH & strReadFile
        End If
        ' Append is False, so any existing file is replaced; encoding and serializer come from the
        ' main form so the file matches the format it reads.
        Dim sw As New StreamWriter(strFile, False, frmMain.Shift_JIS)
        frmMain.serializer.Serialize(sw, udtXml)
        sw.Close()

        ' メイン画面の定義とワーク定義の作り直し
        If gblnIn処理 Then
            ' The main form must hold the new definition before subInXml_to_項目Data runs, since
            ' that routine rebuilds the work data from it.
            mXml画面定義_In = udtXml
            frmMain.mXml画面定義_In = udtXml
            frmMain.subInXml_to_項目Data()
            ' Set after the rebuild and not part of udtXml, so this flag lives only in the
            ' in-memory work data and is never written to the file.
            gudt項目Data_In(3).intSyohnAuto = If(gchkSyohnAuto.Checked, 1, 0)
        Else
            mXml画面定義_Out = udtXml
            frmMain.mXml画面定義_Out = udtXml
            frmMain.subOutXml_to_項目Data()
        End If

        ' Reached only when the write and rebuild did not throw, so True means the file was
        ' replaced.
        gblnSetFlag = True
        Me.Close()
    End Sub

    ''' <summary>
    ''' 定義文字列（カンマ区切り）の intI 番目を strSet に置き換えて返す。
    ''' </summary>
    Private Function fnc定義置換(ByVal strXml As String, ByVal intI As Integer, ByVal strSet As String) As String
        Dim strData() As String

        strData = Split(strXml, ",")
        strData(intI) = strSet
        Return Join(strData, ",")
    End Function

    ''' <summary>
    ''' 項目番号 intI（2～97、gudt項目Data_In/_Out の添字）の定義文字列を strData に読む
    ''' （blnSet = False）か、strData で置き換える（blnSet = True）。番号と項目の対応は
    ''' subInXml_to_項目Data・subOutXml_to_項目Data と同じ。
    ''' </summary>
    Private Sub sub項目Xml(ByRef udtXml As mFrmH1286MT.XmlData, ByVal intI As Integer, ByRef strData As String, ByVal blnSet As Boolean)
        Select Case intI
            Case 2 : subXml読書(udtXml.Xml店舗, strData, blnSet)
            Case 3 : subXml読書(udtXml.Xml商品, strData, blnSet)
            Case 4 : subXml読書(udtXml.Xmlサブ, strData, blnSet)
            Case 5 : subXml読書(udtXml.Xml漢字, strData, blnSet)
            Case 6 : subXml読書(udtXml.Xmlカナ, strData, blnSet)
            Case 7 : subXml読書(udtXml.Xml規格, strData, blnSet)
            Case 8 : subXml読書(udtXml.Xml部門, strData, blnSet)
            Case 9 : subXml読書(udtXml.Xmlメーカー, strData, blnSet)
            Case 10 : subXml読書(udtXml.Xmlクラス, strData, blnSet)
            Case 11 : subXml読書(udtXml.Xmlレポ, strData, blnSet)
            Case 12 : subXml読書(udtXml.Xml品番, strData, blnSet)
            Case 13 : subXml読書(udtXml.Xmlカラー, strData, blnSet)
            Case 14 : subXml読書(udtXml.Xmlサイズ, strData, blnSet)
            Case 15 : subXml読書(udtXml.Xml税売上, strData, blnSet)
            Case 16 : subXml読書(udtXml.Xml税仕入, strData, blnSet)
            Case 17 : subXml読書(udtXml.Xml委託, strData, blnSet)
            Case 18 : subXml読書(udtXml.Xmlセット, strData, blnSet)
            Case 19 : subXml読書(udtXml.Xml値引1, strData, blnSet)
            Case 20 : subXml読書(udtXml.Xml値引2, strData, blnSet)
            Case 21 : subXml読書(udtXml.Xmlポイント, strData, blnSet)
            Case 22 : subXml読書(udtXml.Xmlミックス, strData, blnSet)
            Case 23 : subXml読書(udtXml.Xml棚番, strData, blnSet)
            Case 24 : subXml読書(udtXml.Xml担当者, strData, blnSet)
            Case 25 : subXml読書(udtXml.Xml酒級, strData, blnSet)
            Case 26 : subXml読書(udtXml.Xml度数, strData, blnSet)
            Case 27 : subXml読書(udtXml.Xml容量, strData, blnSet)
            Case 28 : subXml読書(udtXml.Xml入り数, strData, blnSet)
            Case 29 : subXml読書(udtXml.Xml単位, strData, blnSet)
            Case 30 : subXml読書(udtXml.Xml定価, strData, blnSet)
            Case 31 : subXml読書(udtXml.Xml移動平均, strData, blnSet)
            Case 32 : subXml読書(udtXml.Xml仕入先, strData, blnSet)
            Case 33 : subXml読書(udtXml.Xml売価込, strData, blnSet)
            Case 34 : subXml読書(udtXml.Xml売価, strData, blnSet)
            Case 35 : subXml読書(udtXml.Xml原価込, strData, blnSet)
            Case 36 : subXml読書(udtXml.Xml原価, strData, blnSet)
            Case 37 : subXml読書(udtXml.Xml特売価込, strData, blnSet)
            Case 38 : subXml読書(udtXml.Xml特売価, strData, blnSet)
            Case 39 : subXml読書(udtXml.Xml特原価込, strData, blnSet)
            Case 40 : subXml読書(udtXml.Xml特原価, strData, blnSet)
            Case 41 : subXml読書(udtXml.Xml仕入先1, strData, blnSet)
            Case 42 : subXml読書(udtXml.Xml売価1込, strData, blnSet)
            Case 43 : subXml読書(udtXml.Xml売価1, strData, blnSet)
            Case 44 : subXml読書(udtXml.Xml原価1込, strData, blnSet)
            Case 45 : subXml読書(udtXml.Xml原価1, strData, blnSet)
            Case 46 : subXml読書(udtXml.Xml仕入先2, strData, blnSet)
            Case 47 : subXml読書(udtXml.Xml売価2込, strData, blnSet)
            Case 48 : subXml読書(udtXml.Xml売価2, strData, blnSet)
            Case 49 : subXml読書(udtXml.Xml原価2込, strData, blnSet)
            Case 50 : subXml読書(udtXml.Xml原価2, strData, blnSet)
            Case 51 : subXml読書(udtXml.Xml顧客単価1, strData, blnSet)
            Case 52 : subXml読書(udtXml.Xml顧客単価2, strData, blnSet)
            Case 53 : subXml読書(udtXml.Xml顧客単価3, strData, blnSet)
            Case 54 : subXml読書(udtXml.Xml最終売上, strData, blnSet)
            Case 55 : subXml読書(udtXml.Xml最初仕入, strData, blnSet)
            Case 56 : subXml読書(udtXml.Xml最終仕入, strData, blnSet)
            Case 57 : subXml読書(udtXml.Xmlカラー番, strData, blnSet)
            Case 58 : subXml読書(udtXml.Xmlサイズ番, strData, blnSet)
            Case 59 : subXml読書(udtXml.Xml季節, strData, blnSet)
            Case 60 : subXml読書(udtXml.Xml原価金額, strData, blnSet)
            Case 61 : subXml読書(udtXml.Xmlプレス, strData, blnSet)
            Case 62 : subXml読書(udtXml.Xml企画1, strData, blnSet)
            Case 63 : subXml読書(udtXml.Xml企画2, strData, blnSet)
            Case 64 : subXml読書(udtXml.Xml企画3, strData, blnSet)
            Case 65 : subXml読書(udtXml.Xml企画4, strData, blnSet)
            Case 66 : subXml読書(udtXml.Xml企画5, strData, blnSet)
            Case 67 : subXml読書(udtXml.Xml企画6, strData, blnSet)
            Case 68 : subXml読書(udtXml.Xml品番1, strData, blnSet)
            Case 69 : subXml読書(udtXml.Xml品番2, strData, blnSet)
            Case 70 : subXml読書(udtXml.Xml在庫数量, strData, blnSet)
            Case 71 : subXml読書(udtXml.Xml在庫下代, strData, blnSet)
            Case 72 : subXml読書(udtXml.Xml在庫上代, strData, blnSet)
            Case 73 : subXml読書(udtXml.Xml自由1, strData, blnSet)
            Case 74 : subXml読書(udtXml.Xml緊急登録, strData, blnSet)
            Case 75 : subXml読書(udtXml.Xml決済日付, strData, blnSet)
            Case 76 : subXml読書(udtXml.Xml顧客売価1, strData, blnSet)
            Case 77 : subXml読書(udtXml.Xml顧客売価1S, strData, blnSet)
            Case 78 : subXml読書(udtXml.Xml顧客売価2, strData, blnSet)
            Case 79 : subXml読書(udtXml.Xml顧客売価2S, strData, blnSet)
            Case 80 : subXml読書(udtXml.Xml顧客売価3, strData, blnSet)
            Case 81 : subXml読書(udtXml.Xml顧客売価3S, strData, blnSet)
            Case 82 : subXml読書(udtXml.Xml顧客売価4, strData, blnSet)
            Case 83 : subXml読書(udtXml.Xml顧客売価4S, strData, blnSet)
            Case 84 : subXml読書(udtXml.Xml顧客売価5, strData, blnSet)
            Case 85 : subXml読書(udtXml.Xml顧客売価5S, strData, blnSet)
            Case 86 : subXml読書(udtXml.Xml顧客売価6, strData, blnSet)
            Case 87 : subXml読書(udtXml.Xml顧客売価6S, strData, blnSet)
            Case 88 : subXml読書(udtXml.Xml顧客売価7, strData, blnSet)
            Case 89 : subXml読書(udtXml.Xml顧客売価7S, strData, blnSet)
            Case 90 : subXml読書(udtXml.Xml顧客売価8, strData, blnSet)
            Case 91 : subXml読書(udtXml.Xml顧客売価8S, strData, blnSet)
            Case 92 : subXml読書(udtXml.Xml顧客売価9, strData, blnSet)
            Case 93 : subXml読書(udtXml.Xml顧客売価9S, strData, blnSet)
            Case 94 : subXml読書(udtXml.Xml顧客売価10, strData, blnSet)
            Case 95 : subXml読書(udtXml.Xml顧客売価10S, strData, blnSet)
            Case 96 : subXml読書(udtXml.Xml発売日, strData, blnSet)
            Case 97 : subXml読書(udtXml.Xml締切日, strData, blnSet)
        End Select
    End Sub

    ''' <summary>
    ''' Both strings are ByRef, so passing a definition field lets one routine both read and replace
    ''' it, with blnSet picking the direction.
    ''' </summary>
    Private Sub subXml読書(ByRef strXml As String, ByRef strData As String, ByVal blnSet As Boolean)
        If blnSet Then
            strXml = strData
        Else
            strData = strXml
        End If
    End Sub

End Class
