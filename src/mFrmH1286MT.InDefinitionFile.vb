' Loads the screen-definition XML that drives the product CSV import form, writing a default
' definition first when no file is found. It also clears single entries of the gudtSYOHN product
' record array. subXml_画面定義_In_Read picks the file path, reads it through Shift_JIS and the shared
' serializer into mXml画面定義_In, then passes it to subInXml_to_項目Data to fill the form's per-item
' work definitions. When the file is missing, subInXML_NoFile fills every field of mXml画面定義_In
' with a comma-separated default row and serializes it to that same path before the same hand-off,
' so later loads find a file. A failure during loading or the hand-off is reported through
' FncGET_MSG(90, 90) and closes the form.
Imports System.Data.OleDb
Imports System.Text
Imports GrapeCity.ActiveReports.Viewer.Win
Imports GrapeCity.ActiveReports.Export.Pdf

Imports System.Xml
Imports System.Xml.Serialization
Imports System.IO


'''============================================================================
'''<summary>
'''商品CSV取込処理
'''</summary>
'''============================================================================
Partial Public Class mFrmH1286MT
    Inherits System.Windows.Forms.Form

    '****************************************************************************
    '*  画面定義XML読込処理                                                     *
    '****************************************************************************
    Private Sub subXml_画面定義_In_Read()

        ' With system type 1, a definition file in the CSV read folder takes priority over the
        ' application folder. Every other type reads only the application-folder file, named by
        ' mstr画面定義_InFile.
        If gobjCommDB.gintSYS_TYPE = 1 Then
            ' The override file name is fixed here, so changing mstr画面定義_InFile does not affect
            ' this lookup.
            mstrXml画面定義_File = gstrIniCSV_READ_PATH & "\H1286MT_In_商品CSV取込.Xml"
            ' When the override is absent, the path falls back to the application-folder file.
            ' That fallback path is also where subInXML_NoFile writes its sample, never the CSV
            ' read folder.
            If File.Exists(mstrXml画面定義_File) = False Then
                mstrXml画面定義_File = gstrAPL_PATH & mstr画面定義_InFile
            End If
        Else
            ' This is the same path the type-1 branch falls back to, so both branches generate the
            ' sample in the same place.
            mstrXml画面定義_File = gstrAPL_PATH & mstr画面定義_InFile
        End If

        ' This existence check chooses between loading and generating. In the generating branch,
        ' the path tested here becomes the output path.
        If File.Exists(mstrXml画面定義_File) = True Then
            ' The reader and the writer in subInXML_NoFile both use Shift_JIS, so a generated file
            ' reads back with the same encoding it was written in.
            Dim sr As New System.IO.StreamReader(mstrXml画面定義_File, Shift_JIS)

            ' The Try also covers subInXml_to_項目Data, so an error while filling the work
            ' definitions ends the form just like an unreadable or malformed XML file.
            Try
                'XMLファイルの読み込み
                mXml画面定義_In = serializer.Deserialize(sr)
                ' The reader is closed before the hand-off, so the file is released while the work
                ' definitions are filled. The Catch closes it again, which a StreamReader accepts.
                sr.Close()

                'フォーム毎のワーク定義に格納
                subInXml_to_項目Data()
            Catch ex As Exception
                With gobjCommDB
                    ' The text shown is whatever FncGET_MSG places in mstrMsg_1 for codes 90 and
                    ' 90. When it returns False, no message appears, but the reader and the form
                    ' are still closed.
                    If .FncGET_MSG(90, 90) = True Then
                        MsgBox(.mstrMsg_1)
                    End If
                End With
                sr.Close()
                ' Closing the form stops the screen instead of continuing after the failed load.
                Me.Close()
            End Try
        Else
            '指定された物がない場合なら、スキーマファイル作ってサンプル設定する
            subInXML_NoFile()

            'フォーム毎のワーク定義に格納
            subInXml_to_項目Data()
        End If
    End Sub

    '指定された物がない場合なら、スキーマファイル作ってサンプル設定する
    Private Sub subInXML_NoFile()

        '項目NO= 0 "項目名","項目タイトル","型区分","属性(日付等の区分)","Check区分","必須区分","アクセス名","テーブル名","ﾌｨｰﾙﾄﾞ名"

        mXml画面定義_In.Xml名称 = "Dummy,   商品CsvToCsvInオリジナル,Flag,col,Check,Num,Zero,Byte,,"
        ' Every row assigned here follows the Xml名称 row above: a Dummy lead, a padded title, six
        ' fixed-width numbers that row labels Flag, col, Check, Num, Zero and Byte, and two empty
        ' trailing fields. The assignments rely on mXml画面定義_In already referring to an instance.
        mXml画面定義_In.Xmlタイトル = "Dummy,   商品 Csv_To_Csv 処理,0001,014,00000,000,0000,0000,,"

        ' The 種別 and ヘダー rows carry col 000, unlike the item rows that follow. This row's title is
        ' only full-width spaces.
        mXml画面定義_In.Xml種別 = "Dummy,                       　　,0001,000,00000,000,0000,0000,,"
        '  出力項目 Data
        mXml画面定義_In.Xmlヘダー = "Dummy,                     商品,0001,000,00000,000,0000,0000,,"
        ' Item rows start here. Their col values run from 001 to 096 in declaration order with no
        ' gaps. The 店舗 row is the only one with Flag 0000. Under the title labels, it reads Flag
        ' 0000, col 001, Check 00001, Num 001, Zero 0001, Byte 0005.
        mXml画面定義_In.Xml店舗 = "Dummy,                       店舗,0000,001,00001,001,0001,0005,,"
        ' Zero is 0001 only on the 店舗, 商品 and 部門 rows, and 0000 on every other item row.
        mXml画面定義_In.Xml商品 = "Dummy,                       商品,0001,002,00001,001,0001,0014,,"
        mXml画面定義_In.Xmlサブ = "Dummy,                   サブ商品,0001,003,00000,001,0000,0014,,"
        ' Byte differs from row to row. For example, it is 0050 for 商品名漢字, 0032 for 商品名カナ and 0016
        ' for 商品名規格.
        mXml画面定義_In.Xml漢字 = "Dummy,                 商品名漢字,0001,004,00000,000,0000,0050,,"
        mXml画面定義_In.Xmlカナ = "Dummy,                 商品名カナ,0001,005,00000,000,0000,0032,,"
        mXml画面定義_In.Xml規格 = "Dummy,                 商品名規格,0001,006,00000,000,0000,0016,,"
        mXml画面定義_In.Xml部門 = "Dummy,                       部門,0001,007,00001,001,0001,0004,,"
        mXml画面定義_In.Xmlメーカー = "Dummy,               メーカー,0001,008,00001,001,0000,0009,,"
        mXml画面定義_In.Xmlクラス = "Dummy,                   クラス,0001,009,00001,001,0000,0004,,"
        mXml画面定義_In.Xmlレポ = "Dummy,                   レポート,0001,010,00000,001,0000,0004,,"
        mXml画面定義_In.Xml品番 = "Dummy,                       品番,0001,011,00001,000,0000,0015,,"
        mXml画面定義_In.Xmlカラー = "Dummy,                 カラー名,0001,012,00000,000,0000,0010,,"
        mXml画面定義_In.Xmlサイズ = "Dummy,                 ザイズ名,0001,013,00000,000,0000,0010,,"
        mXml画面定義_In.Xml税売上 = "Dummy,                 税(売上),0001,014,00000,001,0000,0001,,"
        mXml画面定義_In.Xml税仕入 = "Dummy,                 税(仕入),0001,015,00000,001,0000,0001,,"
        mXml画面定義_In.Xml委託 = "Dummy,                   委託区分,0001,016,00000,001,0000,0001,,"
        mXml画面定義_In.Xmlセット = "Dummy,                 セット物,0001,017,00000,001,0000,0001,,"
        mXml画面定義_In.Xml値引1 = "Dummy,                    値引１,0001,018,00000,001,0000,0001,,"
        mXml画面定義_In.Xml値引2 = "Dummy,                    値引２,0001,019,00000,001,0000,0001,,"
        mXml画面定義_In.Xmlポイント = "Dummy,           ポイント倍数,0001,020,00000,001,0000,0002,,"
        mXml画面定義_In.Xmlミックス = "Dummy,           ミックマッチ,0001,021,00000,001,0000,0003,,"
        mXml画面定義_In.Xml棚番 = "Dummy,                     棚番号,0001,022,00000,001,0000,0008,,"
        mXml画面定義_In.Xml担当者 = "Dummy,                   担当者,0001,023,00001,001,0000,0005,,"
        mXml画面定義_In.Xml酒級 = "Dummy,                       酒級,0001,024,00001,001,0000,0002,,"
        mXml画面定義_In.Xml度数 = "Dummy,                       度数,0001,025,00001,001,0000,0002,,"
        mXml画面定義_In.Xml容量 = "Dummy,                       容量,0001,026,00000,001,0000,0008,,"
        mXml画面定義_In.Xml入り数 = "Dummy,                   入り数,0001,027,00000,001,0000,0011,,"
        mXml画面定義_In.Xml単位 = "Dummy,                       単位,0001,028,00000,001,0000,0002,,"
        mXml画面定義_In.Xml定価 = "Dummy,                       定価,0001,029,00000,001,0000,0011,,"
        mXml画面定義_In.Xml移動平均 = "Dummy,           移動平均原価,0001,030,00000,001,0000,0011,,"
        mXml画面定義_In.Xml仕入先 = "Dummy,                   仕入先,0001,031,00000,001,0000,0006,,"
        mXml画面定義_In.Xml売価込 = "Dummy,               売価(税込),0001,032,00000,001,0000,0011,,"
        mXml画面定義_In.Xml売価 = "Dummy,                 売価(税抜),0001,033,00000,001,0000,0011,,"
        mXml画面定義_In.Xml原価込 = "Dummy,               原価(税込),0001,034,00000,001,0000,0011,,"
        mXml画面定義_In.Xml原価 = "Dummy,                 原価(税抜),0001,035,00000,001,0000,0011,,"
        mXml画面定義_In.Xml特売価込 = "Dummy,         特売売価(税込),0001,036,00000,001,0000,0011,,"
        mXml画面定義_In.Xml特売価 = "Dummy,           特売売価(税抜),0001,037,00000,001,0000,0011,,"
        mXml画面定義_In.Xml特原価込 = "Dummy,         特売原価(税込),0001,038,00000,001,0000,0011,,"
        mXml画面定義_In.Xml特原価 = "Dummy,           特売原価(税抜),0001,039,00000,001,0000,0011,,"
        mXml画面定義_In.Xml仕入先1 = "Dummy,                 仕入先1,0001,040,00000,001,0000,0006,,"
        mXml画面定義_In.Xml売価1込 = "Dummy,             売価1(税込),0001,041,00000,001,0000,0011,,"
        mXml画面定義_In.Xml売価1 = "Dummy,               売価1(税抜),0001,042,00000,001,0000,0011,,"
        mXml画面定義_In.Xml原価1込 = "Dummy,             原価1(税込),0001,043,00000,001,0000,0011,,"
        mXml画面定義_In.Xml原価1 = "Dummy,               原価1(税抜),0001,044,00000,001,0000,0011,,"
        mXml画面定義_In.Xml仕入先2 = "Dummy,                 仕入先2,0001,045,00000,001,0000,0006,,"
        mXml画面定義_In.Xml売価2込 = "Dummy,             売価2(税込),0001,046,00000,001,0000,0011,,"
        mXml画面定義_In.Xml売価2 = "Dummy,               売価2(税抜),0001,047,00000,001,0000,0011,,"
        mXml画面定義_In.Xml原価2込 = "Dummy,             原価2(税込),0001,048,00000,001,0000,0011,,"
        mXml画面定義_In.Xml原価2 = "Dummy,               原価2(税抜),0001,049,00000,001,0000,0011,,"
        mXml画面定義_In.Xml顧客単価1 = "Dummy,             顧客単価1,0001,050,00000,001,0000,0011,,"
        mXml画面定義_In.Xml顧客単価2 = "Dummy,             顧客単価2,0001,051,00000,001,0000,0011,,"
        ' The padding here mixes a full-width space with half-width ones, as in the 発売日 and 締切日
        ' rows. Trimming only half-width spaces would leave that character in the title.
        mXml画面定義_In.Xml顧客単価3 = "Dummy,  　         顧客単価3,0001,052,00000,001,0000,0011,,"
        mXml画面定義_In.Xml最終売上 = "Dummy,               最終売上,0001,053,00000,001,0000,0008,,"
        mXml画面定義_In.Xml最初仕入 = "Dummy,               最初仕入,0001,054,00000,001,0000,0008,,"
        mXml画面定義_In.Xml最終仕入 = "Dummy,               最終仕入,0001,055,00000,001,0000,0008,,"
        mXml画面定義_In.Xmlカラー番 = "Dummy,               カラー番,0001,056,00001,001,0000,0004,,"
        mXml画面定義_In.Xmlサイズ番 = "Dummy,               サイズ番,0001,057,00001,001,0000,0004,,"
        mXml画面定義_In.Xml季節 = "Dummy,                       季節,0001,058,00001,001,0000,0002,,"
        mXml画面定義_In.Xml原価金額 = "Dummy,               原価金額,0001,059,00000,001,0000,0009,,"
        mXml画面定義_In.Xmlプレス = "Dummy,                   プレス,0001,060,00000,001,0000,0009,,"
        mXml画面定義_In.Xml企画1 = "Dummy,                     企画1,0001,061,00001,001,0000,0003,,"
        mXml画面定義_In.Xml企画2 = "Dummy,                     企画2,0001,062,00001,001,0000,0003,,"
        mXml画面定義_In.Xml企画3 = "Dummy,                     企画3,0001,063,00001,001,0000,0003,,"
        mXml画面定義_In.Xml企画4 = "Dummy,                     企画4,0001,064,00001,001,0000,0003,,"
        mXml画面定義_In.Xml企画5 = "Dummy,                     企画5,0001,065,00001,001,0000,0003,,"
        mXml画面定義_In.Xml企画6 = "Dummy,                     企画6,0001,066,00001,001,0000,0003,,"
        mXml画面定義_In.Xml品番1 = "Dummy,                     品番1,0001,067,00001,001,0000,0003,,"
        mXml画面定義_In.Xml品番2 = "Dummy,                     品番2,0001,068,00001,001,0000,0003,,"
        mXml画面定義_In.Xml在庫数量 = "Dummy,               在庫数量,0001,069,00000,001,0000,0011,,"
        mXml画面定義_In.Xml在庫下代 = "Dummy,               在庫下代,0001,070,00000,001,0000,0011,,"
        mXml画面定義_In.Xml在庫上代 = "Dummy,               在庫上代,0001,071,00000,001,0000,0011,,"
        mXml画面定義_In.Xml自由1 = "Dummy,                     自由1,0001,072,00000,000,0000,0010,,"
        mXml画面定義_In.Xml緊急登録 = "Dummy,               緊急登録,0001,073,00000,001,0000,0001,,"
        mXml画面定義_In.Xml決済日付 = "Dummy,               決済日付,0001,074,00000,001,0000,0008,,"
        ' The 顧客売価 rows come in 抜き/込み pairs per price number on consecutive col values. For
        ' example, 顧客売価1 uses 075 and 076, and 顧客売価10 ends at 094.
        mXml画面定義_In.Xml顧客売価1 = "Dummy,      顧客売価1(抜き),0001,075,00000,001,0000,0008,,"
        mXml画面定義_In.Xml顧客売価1S = "Dummy,     顧客売価1(込み),0001,076,00000,001,0000,0008,,"
        mXml画面定義_In.Xml顧客売価2 = "Dummy,      顧客売価2(抜き),0001,077,00000,001,0000,0008,,"
        mXml画面定義_In.Xml顧客売価2S = "Dummy,     顧客売価2(込み),0001,078,00000,001,0000,0008,,"
        mXml画面定義_In.Xml顧客売価3 = "Dummy,      顧客売価3(抜き),0001,079,00000,001,0000,0008,,"
        mXml画面定義_In.Xml顧客売価3S = "Dummy,     顧客売価3(込み),0001,080,00000,001,0000,0008,,"
        mXml画面定義_In.Xml顧客売価4 = "Dummy,      顧客売価4(抜き),0001,081,00000,001,0000,0008,,"
        mXml画面定義_In.Xml顧客売価4S = "Dummy,     顧客売価4(込み),0001,082,00000,001,0000,0008,,"
        mXml画面定義_In.Xml顧客売価5 = "Dummy,      顧客売価5(抜き),0001,083,00000,001,0000,0008,,"
        mXml画面定義_In.Xml顧客売価5S = "Dummy,     顧客売価5(込み),0001,084,00000,001,0000,0008,,"
        mXml画面定義_In.Xml顧客売価6 = "Dummy,      顧客売価6(抜き),0001,085,00000,001,0000,0008,,"
        mXml画面定義_In.Xml顧客売価6S = "Dummy,     顧客売価6(込み),0001,086,00000,001,0000,0008,,"
        mXml画面定義_In.Xml顧客売価7 = "Dummy,      顧客売価7(抜き),0001,087,00000,001,0000,0008,,"
        mXml画面定義_In.Xml顧客売価7S = "Dummy,     顧客売価7(込み),0001,088,00000,001,0000,0008,,"
        mXml画面定義_In.Xml顧客売価8 = "Dummy,      顧客売価8(抜き),0001,089,00000,001,0000,0008,,"
        mXml画面定義_In.Xml顧客売価8S = "Dummy,     顧客売価8(込み),0001,090,00000,001,0000,0008,,"
        mXml画面定義_In.Xml顧客売価9 = "Dummy,      顧客売価9(抜き),0001,091,00000,001,0000,0008,,"
        mXml画面定義_In.Xml顧客売価9S = "Dummy,     顧客売価9(込み),0001,092,00000,001,0000,0008,,"
        mXml画面定義_In.Xml顧客売価10 = "Dummy,    顧客売価10(抜き),0001,093,00000,001,0000,0008,,"
        mXml画面定義_In.Xml顧客売価10S = "Dummy,   顧客売価10(込み),0001,094,00000,001,0000,0008,,"
        ' 発売日 and 締切日 close the item list at col 095 and 096, both with Byte 0008.
        mXml画面定義_In.Xml発売日 = "Dummy,      　           発売日,0001,095,00000,001,0000,0008,,"
        mXml画面定義_In.Xml締切日 = "Dummy,               　　締切日,0001,096,00000,001,0000,0008,,"

        ' The report header row has a Dummy lead, then the headings ライン, 店舗, 部門, 商品 and 商品名称. Next
        ' is an error column whose heading spells out the letter codes N, Z, B and C, followed by
        ' empty columns.
        mXml画面定義_In.Xml帳票ヘッダーA = "Dummy,ライン," &
                                         "店舗," &
                                         "部門," &
                                         "商品," &
                                         "商品名称," &
                                         "エラー内容 (No)=NULL(N)=Numeric(Z)=Zero(B)=Byte(C)=MFCheck" &
                                         ",,,,,,,,,,,,,,,,,,,,,,,,,,"

        mXml画面定義_In.Xmlプリンター = ""

        ' Passing False overwrites any file at mstrXml画面定義_File. No Try surrounds this write, and
        ' the caller's Else branch does not catch it either, so an I/O error propagates out of
        ' subXml_画面定義_In_Read.
        Dim sw As New System.IO.StreamWriter(mstrXml画面定義_File, False, Shift_JIS)
        'XMLファイルに書き込む
        serializer.Serialize(sw, mXml画面定義_In)
        ' Closing flushes the serialized XML to disk, so the next call to subXml_画面定義_In_Read
        ' takes the load branch. For this call, the caller uses the values already held in
        ' mXml画面定義_In without reading them back.
        sw.Close()
    End Sub


    '****************************************************************************
    '*  商品マスタレコードの初期化処理                                          *
    '*  【引数】     intLine     (I ) : インデックス                            *
    '****************************************************************************
    Private Sub SubGobjSyohn_New(ByVal intLine As Integer)
        ' intLine must fall within gudtSYOHN's bounds. Each assignment in this With block writes
        ' into that indexed slot only and leaves other entries unchanged.
        With gudtSYOHN(intLine)
            .mintKAISYA = 0
            .mintTENPO = 0
            .mlngCD = 0
            .mlngSCD = 0
            ' The name, kana and spec strings become empty, while numeric and decimal fields
            ' become 0. This lets a reused slot start blank before new CSV values are stored.
            .mstrNM = ""
            .mstrKANA = ""
            .mstrKIKAKU = ""
            .mintBUMON = 0
            .mintMAKER = 0
            .mintCLASS = 0
            .mintREPOT = 0
            .mstrHINBAN = ""
            .mstrCOLOR = ""
            .mstrSSIZE = ""
            .mintURITAX = 0
            .mintSIRTAX = 0
            .mintITAK = 0
            .mintSETKUB = 0
            .mintNKUBN1 = 0
            .mintNKUBN2 = 0
            .mintPBAISU = 0
            .mintMIX = 0
            .mintTANABAN = 0
            .mlngTANTO = 0
            .mintSYUKYU = 0
            .mdecDOSUU = 0
            .mdecYOURYOU = 0
            .mdecIRISUU = 0
            .mintTANI = 0
            .mdecTEIKA = 0
            .mdecIDKIN = 0
            .mintSIIRE = 0
            .mdecUKINS = 0
            .mdecUKIN = 0
            .mdecDKINS = 0
            .mdecDKIN = 0
            .mdecTUKINS = 0
            .mdecTUKIN = 0
            .mdecTDKINS = 0
            .mdecTDKIN = 0
            .mintSIIRE1 = 0
            .mdecUKINS1 = 0
            .mdecUKIN1 = 0
            .mdecDKINS1 = 0
            .mdecDKIN1 = 0
            .mintSIIRE2 = 0
            .mdecUKINS2 = 0
            .mdecUKIN2 = 0
            .mdecDKINS2 = 0
            .mdecDKIN2 = 0
            .mdecKUKIN1 = 0
            .mdecKUKIN2 = 0
            .mdecKUKIN3 = 0
            .mintUDATE = 0
            .mintSETDATE = 0
            .mintHENDATE = 0
            .mintDELDATE = 0
            .mintKOSDATE = 0
            .mintKOSTIME = 0
            .mintTNMTNO = 0
            .mstrPGMID = ""
            .mintSSDATE = 0
            .mintESDATE = 0
            .mintCOLONO = 0
            .mintSIZENO = 0
            .mintKISETU = 0
            .mintGENKA = 0
            .mintPRES = 0
            .mintKIKAKCD1 = 0
            .mintKIKAKCD2 = 0
            .mintKIKAKCD3 = 0
            .mintKIKAKCD4 = 0
            .mintKIKAKCD5 = 0
            .mintKIKAKCD6 = 0
            .mintHINKUBN1 = 0
            .mintHINKUBN2 = 0
            .mdecZKOSU = 0
            .mdecZDKEI = 0
            .mdecZUKEI = 0
            ' mstrOPEN1 gets a single space rather than an empty string, the same as mstrErr at
            ' the end.
            .mstrOPEN1 = " "
            .mintKINKYU = 0
            .mintKDATE = 0
            .mdecHUkin1 = 0
            .mdecHUkin1S = 0
            .mdecHUkin2 = 0
            .mdecHUkin2S = 0
            .mdecHUkin3 = 0
            .mdecHUkin3S = 0
            .mdecHUkin4 = 0
            .mdecHUkin4S = 0
            .mdecHUkin5 = 0
            .mdecHUkin5S = 0
            .mdecHUkin6 = 0
            .mdecHUkin6S = 0
            .mdecHUkin7 = 0
            .mdecHUkin7S = 0
            .mdecHUkin8 = 0
            .mdecHUkin8S = 0
            .mdecHUkin9 = 0
            .mdecHUkin9S = 0
            .mdecHUkin10 = 0
            .mdecHUkin10S = 0
            .mintHTDATE = 0
            .mintSMDATE = 0
            ' The error flag and error text are reset together, so a reused slot carries no error
            ' state from the record it held before.
            .mintERR = 0
            .mstrErr = " "
        End With
    End Sub

End Class
