''' <summary>
''' Holds the process-wide state for the H1286MT program: settings grouped as INI values, shared
''' master-data and database objects, screen colours and captions, input and output column
''' definitions, the product record array and the counters used while checking and committing CSV
''' data. Every member is Public in a Module, so any form or class in the project reads and writes
''' the same single copy, and nothing here enforces an order of access. Fields without an
''' initializer start at their type default (0, False or Nothing). The New objects and DataTables
''' are created when the module is first touched.
''' </summary>
Module ModH1286MT_Main

    ''' <summary>
    ''' Declared without New, so both dialogs are Nothing until some caller assigns an instance;
    ''' using them before that throws NullReferenceException.
    ''' </summary>
    Public gobjReadFD As OpenFileDialog     'OpenFileDialog object
    Public gobjWriteFD As SaveFileDialog    'SaveFileDialog object

    'ＩＮＩターゲット
    Public gintIni会社 As Integer
    ''' <summary>
    ''' None of the INI-group fields are assigned in this module; they keep 0, Nothing or False
    ''' until set, so code reading them must run after they are filled.
    ''' </summary>
    Public gintIni店舗 As Integer
    Public gstrIni名称 As String
    Public gintIni端末 As Integer
    Public gstrIni端末名称 As String
    ''' <summary>
    ''' Long, unlike the Integer codes around it, so a staff code here can exceed the Integer limit
    ''' of 2,147,483,647.
    ''' </summary>
    Public glngIni担当者 As Long
    Public gintIni複数起動 As Integer
    Public gstrIniオラクル As String
    Public gstrIniCSV_READ_PATH As String
    ''' <summary>
    ''' The read and write CSV settings each come as a trio: a path, a Last path and an Integer Last
    ''' value, kept side by side for the two directions.
    ''' </summary>
    Public gstrIniCSV_READ_PATHLast As String
    Public gintIniCSV_READ_Last As Integer
    Public gstrIniCSV_WRITE_PATH As String
    Public gstrIniCSV_WRITE_PATHLast As String
    Public gintIniCSV_WRITE_Last As Integer
    Public gstrIniEXCEL_PATH As String
    Public gstrIniPDF_PATH As String
    Public gstrIniLOG_PATH As String
    Public gstrIniLOG As String
    Public gintIni端末Level As Integer
    Public gintIni担当Level As Integer
    Public gintIniメンテMode As Integer
    ''' <summary>
    ''' The only Boolean in the INI group; every other switch here is an Integer.
    ''' </summary>
    Public gblnIni実行chk As Boolean
    Public gintIniSuperPassWord As Integer
    Public gintIniPrintNo As Integer
    Public gintIni検索 As Integer
    Public gintIni処理店舗 As Integer
    Public gstrIniプリンター As String
    Public gintIni週開始曜日 As Integer
    Public gintIni下代表示 As Integer
    Public gintIniTotalPage As Integer

    'データリストビュー項目
    Public Structure 帳票ヘッダー項目
        ''' <summary>
        ''' Thirty separate String fields rather than an array, so code that picks a header by
        ''' number must name mstrHeaderNm1 to mstrHeaderNm30 explicitly; each starts as Nothing.
        ''' </summary>
        Dim mstrHeaderNm1 As String
        Dim mstrHeaderNm2 As String
        Dim mstrHeaderNm3 As String
        Dim mstrHeaderNm4 As String
        Dim mstrHeaderNm5 As String
        Dim mstrHeaderNm6 As String
        Dim mstrHeaderNm7 As String
        Dim mstrHeaderNm8 As String
        Dim mstrHeaderNm9 As String
        Dim mstrHeaderNm10 As String
        Dim mstrHeaderNm11 As String
        Dim mstrHeaderNm12 As String
        Dim mstrHeaderNm13 As String
        Dim mstrHeaderNm14 As String
        Dim mstrHeaderNm15 As String
        Dim mstrHeaderNm16 As String
        Dim mstrHeaderNm17 As String
        Dim mstrHeaderNm18 As String
        Dim mstrHeaderNm19 As String
        Dim mstrHeaderNm20 As String
        Dim mstrHeaderNm21 As String
        Dim mstrHeaderNm22 As String
        Dim mstrHeaderNm23 As String
        Dim mstrHeaderNm24 As String
        Dim mstrHeaderNm25 As String
        Dim mstrHeaderNm26 As String
        Dim mstrHeaderNm27 As String
        Dim mstrHeaderNm28 As String
        Dim mstrHeaderNm29 As String
        Dim mstrHeaderNm30 As String
    End Structure

    ''' <summary>
    ''' A Structure, so it is a value type: assigning an element of gudtSYOHN to a local copies
    ''' every field, and changes to that copy do not reach the array unless written back.
    ''' </summary>
    Public Structure Data
        Dim mintKAISYA As Integer   '会社
        Dim mintTENPO As Integer    '店舗
        Dim mlngCD As Long          'コード
        Dim mlngSCD As Long         '代表商品
        Dim mstrNM As String        '商品名
        Dim mstrKANA As String      '冗長名
        Dim mstrKIKAKU As String    '規格
        Dim mintBUMON As Integer    '部門
        Dim mintMAKER As Integer    'メーカー
        Dim mintCLASS As Integer    '分類
        Dim mintREPOT As Integer    'レポート分類
        Dim mstrHINBAN As String    '品番
        Dim mstrCOLOR As String     'カラー
        Dim mstrSSIZE As String     'サイズ        
        Dim mintURITAX As Integer   '売上税区分
        Dim mintSIRTAX As Integer   '仕入税区分
        Dim mintITAK As Integer     '委託区分
        Dim mintSETKUB As Integer   '設定区分        
        Dim mintNKUBN1 As Integer   'ならし区分1
        Dim mintNKUBN2 As Integer   'ならし区分2
        Dim mintPBAISU As Integer   'ならし倍数
        Dim mintMIX As Integer      '混売区分
        Dim mintTANABAN As Integer  'ロケーション
        Dim mlngTANTO As Long       '担当者コード
        Dim mintSYUKYU As Integer   '集計不要区分        
        ''' <summary>
        ''' Quantities and amounts use Decimal, so sums of these fields avoid the binary rounding
        ''' that Double would add.
        ''' </summary>
        Dim mdecDOSUU As Decimal    '度数
        Dim mdecYOURYOU As Decimal  '容量
        Dim mdecIRISUU As Decimal   '入数
        Dim mintTANI As Integer     '単位
        Dim mdecTEIKA As Decimal    '定価
        Dim mdecIDKIN As Decimal    '移動平均単価
        Dim mintSIIRE As Integer    '仕入先コード
        Dim mdecUKINS As Decimal   '売上金額償却        
        Dim mdecUKIN As Decimal    '売上金額
        Dim mdecDKINS As Decimal   '値引金額償却
        Dim mdecDKIN As Decimal    '値引金額
        Dim mdecTUKINS As Decimal  '当月売上金額償却
        Dim mdecTUKIN As Decimal   '当月売上金額
        Dim mdecTDKINS As Decimal  '当月値引金額償却
        Dim mdecTDKIN As Decimal   '当月値引金額        
        Dim mintSIIRE1 As Integer  '仕入先１
        Dim mdecUKINS1 As Decimal  '売上金額償却１－１
        Dim mdecUKIN1 As Decimal   '売上金額１－１
        Dim mdecDKINS1 As Decimal  '値引金額償却１－１
        Dim mdecDKIN1 As Decimal   '値引金額１－１        
        Dim mintSIIRE2 As Integer  '仕入先２
        Dim mdecUKINS2 As Decimal  '売上金額償却２－１
        Dim mdecUKIN2 As Decimal   '売上金額２－１
        Dim mdecDKINS2 As Decimal  '値引金額償却２－１
        Dim mdecDKIN2 As Decimal   '値引金額２－１        
        Dim mdecKUKIN1 As Decimal  '今回粗利額１        
        Dim mdecKUKIN2 As Decimal  '今回粗利額２        
        Dim mdecKUKIN3 As Decimal  '今回粗利額３        
        ''' <summary>
        ''' Date and time fields are plain Integers, so any encoding stored in them must fit in 32
        ''' bits; the structure itself does not check or convert them.
        ''' </summary>
        Dim mintUDATE As Integer   '更新年月日        
        Dim mintSETDATE As Integer '設定日付        
        Dim mintHENDATE As Integer '変更日付        
        Dim mintDELDATE As Integer   '削除日付        
        Dim mintKOSDATE As Integer  '更新日付        
        Dim mintKOSTIME As Integer  '更新時刻        
        Dim mintTNMTNO As Integer   '登録担当者
        Dim mstrPGMID As String   'プログラムID        
        Dim mintSSDATE As Integer   '作成年月日         
        Dim mintESDATE As Integer   '更新年月日        
        Dim mintCOLONO As Integer   'カラーコード        
        Dim mintSIZENO As Integer   'サイズコード
        Dim mintKISETU As Integer       '季節区分
        Dim mintGENKA As Integer    '原価管理区分
        Dim mintPRES As Integer     'ＰＲ商品区分
        Dim mintKIKAKCD1 As Integer '規格１コード
        Dim mintKIKAKCD2 As Integer '規格２コード
        Dim mintKIKAKCD3 As Integer '規格３コード
        Dim mintKIKAKCD4 As Integer '規格４コード
        Dim mintKIKAKCD5 As Integer '規格５コード
        Dim mintKIKAKCD6 As Integer '規格６コード
        Dim mintHINKUBN1 As Integer '品区分１
        Dim mintHINKUBN2 As Integer '品区分２        
        Dim mdecZKOSU As Decimal    '残数
        Dim mdecZDKEI As Decimal    '残高
        Dim mdecZUKEI As Decimal    '前月末在庫金額                
        Dim mstrOPEN1 As String      '未使用項目(20文字)        
        Dim mintKINKYU As Integer   '緊急区分
        Dim mintKDATE As Integer    '過去の変更日付
        Dim mdecHUkin1 As Decimal   '変動粗利（分類毎）
        Dim mdecHUkin1S As Decimal  '変動粗利償却（分類毎）
        Dim mdecHUkin2 As Decimal   '旧荒利（分類毎）
        Dim mdecHUkin2S As Decimal  '旧荒利償却（分類毎）
        Dim mdecHUkin3 As Decimal   '移動平均（分類毎）
        Dim mdecHUkin3S As Decimal  '移動平均償却（分類毎）
        Dim mdecHUkin4 As Decimal    '店計在庫数（分類毎）
        Dim mdecHUkin4S As Decimal   '店計在庫数償却（分類毎）
        Dim mdecHUkin5 As Decimal   '店計在庫額（分類毎）
        Dim mdecHUkin5S As Decimal  '店計在庫額償却（分類毎）
        Dim mdecHUkin6 As Decimal    '全社移動平均単価（分類毎）
        Dim mdecHUkin6S As Decimal   '全社移動平均単価償却（分類毎）
        Dim mdecHUkin7 As Decimal   '全社ロット原価単価（分類毎）
        Dim mdecHUkin7S As Decimal  '全社ロット原価単価償却（分類毎）
        Dim mdecHUkin8 As Decimal    '分類変更後水準（分類毎）
        Dim mdecHUkin8S As Decimal   '分類変更後水準償却（分類毎）
        Dim mdecHUkin9 As Decimal   '分類変更前水準（分類毎）
        Dim mdecHUkin9S As Decimal  '分類変更前水準償却（分類毎）
        Dim mdecHUkin10 As Decimal   '前年粗利額（分類毎）
        Dim mdecHUkin10S As Decimal  '前年粗利額償却（分類毎）
        Dim mintHTDATE As Integer   '変更担当者
        Dim mintSMDATE As Integer   '作成日
        ''' <summary>
        ''' Each record carries its own error code and error item text, so a checked row keeps its
        ''' failure details alongside its data.
        ''' </summary>
        Dim mintERR As Integer      'エラー
        Dim mstrErr As String       'エラー項目
    End Structure

    ''' <summary>
    ''' One entry per column of an input or output definition; the In and Out arrays below each hold
    ''' 101 of them.
    ''' </summary>
    Public Structure 項目Data
        Dim strDummy As String
        Dim strName As String
        Dim intFlag As Integer
        Dim intColam As Integer
        Dim intCheck As Integer
        Dim intNumeric As Integer
        Dim intZero As Integer
        Dim intByte As Integer
        Dim intSyohnAuto As Integer
    End Structure

    ''' <summary>
    ''' Action codes. All values are distinct, so a single Integer can be compared against them, and
    ''' 2, 4, 14 to 16 and 18 are left unused.
    ''' </summary>
    Public Const C_終了 As Integer = 1
    Public Const C_中止 As Integer = 3
    Public Const C_表示 As Integer = 5
    Public Const C_印字 As Integer = 6
    Public Const C_ＰＤＦ As Integer = 7
    Public Const C_ＣＳＶ As Integer = 8
    Public Const C_確認 As Integer = 9
    Public Const C_読込 As Integer = 10
    Public Const C_検索 As Integer = 11
    Public Const C_実行 As Integer = 12
    Public Const C_担当 As Integer = 13
    Public Const C_In変更 As Integer = 19
    Public Const C_In定義 As Integer = 20
    Public Const C_Out変更 As Integer = 21
    Public Const C_Out定義 As Integer = 22
    ''' <summary>
    ''' Listed last but valued 17, between C_担当 (13) and C_In変更 (19); code that tests numeric ranges
    ''' of these codes must account for it.
    ''' </summary>
    Public Const C_設定 As Integer = 17

    ''' <summary>
    ''' Application name, version and program ID; gstrPGMID matches the suffix of the module name.
    ''' </summary>
    Public gstrName As String = "NNS_MATE"
    Public gstrVER As String = ""
    Public gstrPGMID As String = "H1286MT"

    '共通部品
    Public gobjCommDB As New clsCommDB.mclsCommDB
    ''' <summary>
    ''' Created without a connection string and not opened here, so it stays closed until a caller
    ''' sets ConnectionString and calls Open.
    ''' </summary>
    Public mcnnMate As New Oracle.DataAccess.Client.OracleConnection
    ''' <summary>
    ''' Each helper instance is created once, when the module is first accessed, and is reused by
    ''' every caller.
    ''' </summary>
    Public gobjTenpo As New clsTENPO.mclsTENPO
    Public gobjBumon As New clsBUMON.mclsBUMON
    Public gobjTanto As New clsTANTO.mclsTANTO
    Public gobjSystm As New clsSYSTM.mclsSYSTM
    Public gobjMaker As New clsMAKER.mclsMAKER
    Public gobjClass As New clsCLASS.mclsCLASS
    Public gobjHinban As New clsHINBAN.mclsHINBAN
    Public gobjSname As New clsSNAME.mclsSNAME
    Public gobjSiire As New clsSIIRE.mclsSIIRE
    Public gobjSyohn As New clsSYOHN.mclsSYOHN
    Public gobjSyohnpr As New clsSYOHNPR.mclsSYOHNPR
    Public gobjLastSiire As New ClsLASTSIIRE.mclsLastSiire   '更新処理

    Public gobjPassWord As New cls共通.mFrmPassWord
    Public gobjJan As New cls共通.mClsＪＡＮ管理
    Public gFrm店舗選択 As New Frm店舗選択.mFrm店舗選択
    Public gobj画面 As New cls画面.mcls画面

    'サインイン
    Public gcolFフリー As Drawing.Color = Color.Black
    ''' <summary>
    ''' Fore (F) and back (B) colour pairs for each processing mode. All are opaque because
    ''' three-argument FromArgb sets alpha to 255; for example, new entry uses foreground
    ''' (40,255,40) on background (190,255,190).
    ''' </summary>
    Public gcolF新規 As Drawing.Color = Color.FromArgb(40, 255, 40)
    Public gcolF変更 As Drawing.Color = Color.FromArgb(255, 130, 0)
    Public gcolF削除 As Drawing.Color = Color.FromArgb(255, 0, 130)
    Public gcolF印字 As Drawing.Color = Color.FromArgb(0, 130, 255)
    Public gcolBフリー As Drawing.Color = Color.FromArgb(235, 235, 235)
    Public gcolB新規 As Drawing.Color = Color.FromArgb(190, 255, 190)
    Public gcolB変更 As Drawing.Color = Color.FromArgb(255, 255, 190)
    Public gcolB削除 As Drawing.Color = Color.FromArgb(255, 190, 255)
    Public gcolB印字 As Drawing.Color = Color.FromArgb(190, 255, 255)

    ''' <summary>
    ''' Each non-free mode has a bracketed caption matching one colour pair above.
    ''' </summary>
    Public gstrフリー処理 As String = ""
    Public gstr新規処理 As String = "[ 新規処理 ]"
    Public gstr変更処理 As String = "[ 変更処理 ]"
    Public gstr削除処理 As String = "[ 削除処理 ]"
    Public gstr印字処理 As String = "[ 出力処理 ]"

    'マスター取得
    Public gstrAPL_PATH As String
    ''' <summary>
    ''' Start date and time are Integers, like the date fields in Data.
    ''' </summary>
    Public gintSTART_Date As Integer
    Public gintSTART_Time As Integer
    ''' <summary>
    ''' The DataTables start empty, with no columns; reading them before a caller fills them yields
    ''' zero rows.
    ''' </summary>
    Public gdtbTenpo As New DataTable
    Public gdtbBumon As New DataTable
    Public gdtbMaker As New DataTable
    Public gdtbClass As New DataTable
    Public gdtbSiire As New DataTable
    Public gdtbHinban As New DataTable
    Public gdtbTanto As New DataTable
    Public gdtbSname As New DataTable

    ''' <summary>
    ''' A single current processing-mode value shared by all forms; nothing in this module limits it
    ''' to the C_ constants.
    ''' </summary>
    Public Gint処理区分 As Integer

    '入力定義ファイル項目
    Public gInHeaderTitle As String
    Public gstrInH1286MTTitle As String
    Public gintIn1LineFlag As Integer
    Public gstrIn種別 As String
    Public gintIn2LineFlag As Integer
    Public gintInMax_colam As Integer
    ''' <summary>
    ''' Fixed at 101 entries (indexes 0 to 100); index 101 or higher raises
    ''' IndexOutOfRangeException, so any loop bounded by gintInMax_colam must keep it within that
    ''' range.
    ''' </summary>
    Public gudt項目Data_In(100) As 項目Data
    ''' <summary>
    ''' Five header rows (indexes 0 to 4), each holding up to 30 names.
    ''' </summary>
    Public gudt帳票ヘッダー項目Data_In(4) As 帳票ヘッダー項目     '20180615

    '出力定義ファイル項目
    Public gOutHeaderTitle As String
    Public gstrOutH1286MTTitle As String
    Public gintOut1LineFlag As Integer
    Public gstrOut種別 As String
    Public gintOut2LineFlag As Integer
    Public gintOutMax_colam As Integer
    ''' <summary>
    ''' Same 0 to 100 bound as the input definition, kept separate so input and output layouts can
    ''' differ.
    ''' </summary>
    Public gudt項目Data_Out(100) As 項目Data
    Public gudt帳票ヘッダー項目Data_Out(4) As 帳票ヘッダー項目     '20180615

    '出力ＣＳＶファイル項目
    Public gstrOutCsvName As String
    ''' <summary>
    ''' Boolean flag beside the output CSV name; False until set.
    ''' </summary>
    Public gblnFirstLineOut As Boolean

    '出力項目
    Public gudtSYOHN() As Data      '商品マスター

    '確認リスト変数
    Public gstrCSV_File_Name As String
    ''' <summary>
    ''' These confirmation-list counts start at 0 and are not reset here, so a second run in the
    ''' same session must clear them itself.
    ''' </summary>
    Public gintCSV_File_Co As Integer
    Public gintOK_Co As Integer
    Public gintNG_Co As Integer
    Public gintWrite_Co As Integer

    '確定処理変数
    Public gintTouroku_Co As Integer
    ''' <summary>
    ''' Separate insert and update flags, both False by default.
    ''' </summary>
    Public gblnInsert As Boolean
    Public gblnUpdate As Boolean

    '対象店舗
    Public gintTenpo() As Integer
    Public gintTenpo_max As Integer
    Public gintPrintType As Integer
    Public gstrPrinterNm As String

    ''' <summary>
    ''' Holds a reference to an existing CheckBox rather than creating one, and is Nothing until
    ''' assigned.
    ''' </summary>
    Public gchkSyohnAuto As CheckBox

    'ＪＡＮ管理コード
    Public gintJAN_Head As Integer

    '商品変更履歴用
    Public gintInI商品変更履歴 As Integer
    ''' <summary>
    ''' Standalone _Old fields matching mintSIIRE, mdecDKIN, mdecDKINS, mdecUKIN and mdecUKINS in
    ''' Data; as globals they hold one set of values at a time, not one per record.
    ''' </summary>
    Public gintSIIRE_Old As Integer
    Public gdecDkin_Old As Decimal
    Public gdecDkins_Old As Decimal
    Public gdecUkin_Old As Decimal
    Public gdecUkins_Old As Decimal

    'データリストビューポインタ（仮）
    Public gcntFP As New cntFkeyPanel.cntFkeyPanel
    ''' <summary>
    ''' The four control arrays share the bound 100, so one index can address a label, two check
    ''' boxes and a text box together; elements are Nothing until filled.
    ''' </summary>
    Public glblM(100) As Label                      'ラベルコントロールボックス
    Public gChkT(100) As CheckBox                   'チェックボックスコントロールボックス
    Public gtxtC(100) As NnsTextBox.NnsTextBox      'テキストボックスコントロールボックス
    Public gchkM(100) As CheckBox                   'チェックボックスコントロールボックス

End Module
