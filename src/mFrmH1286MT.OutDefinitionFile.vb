' Builds and loads the output screen definition for the product CSV export. Each field is a
' comma-separated record whose label and six codes, headed Flag, col, Check, Num, Zero and Byte in
' the name record, describe one output item. subXml_画面定義_Out_Read picks the definition file path,
' deserializes it into mXml画面定義_Out with the shared serializer and Shift_JIS, then passes it to
' subOutXml_to_項目Data. When no file exists, subOutXML_NoFile fills mXml画面定義_Out with built-in
' defaults and saves them to that same path before the conversion runs, so a later run reads the
' saved file. subInXml75_To_97_SET separately feeds fixed records for item numbers 75 to 97
' through subIn各項目定義変換処理.
Imports cntFkeyPanel
Imports cntHaedPanel
Imports System.Xml.Serialization
Imports System.IO
Imports System.Text

Partial Public Class mFrmH1286MT
    Inherits System.Windows.Forms.Form

    ''****************************************
    ''　共通処理
    ''****************************************

    ''****************************************
    ''　XML画面定義 パス共通（実行ファイルと同じパスに設定）
    ''****************************************

    ''****************************************
    ''　XML固有処理
    ''****************************************

    Private Sub subInXml75_To_97_SET()

        Dim I As Integer
        Dim strWork As String = ""
        ' Holds the pieces of one record after splitting; every Split call replaces it, so nothing
        ' carries over from one item number to the next.
        Dim strRec() As String

        ''マスター情報出力用
        For I = 75 To 97

            ' Every value from 75 to 97 has a case, so strWork is always replaced before the
            ' split; these records carry 0000 and 000 in the Flag and col positions, unlike the
            ' defaults in subOutXML_NoFile.
            Select Case I
                Case 75 : strWork = "Dummy,               決済日付,0000,000,00000,001,0000,0008,,"
                Case 76 : strWork = "Dummy,       顧客売価1(抜き),0000,000,00000,001,0000,0008,,"
                Case 77 : strWork = "Dummy,      顧客売価1(込み),0000,000,00000,001,0000,0008,,"
                Case 78 : strWork = "Dummy,       顧客売価2(抜き),0000,000,00000,001,0000,0008,,"
                Case 79 : strWork = "Dummy,      顧客売価2(込み),0000,000,00000,001,0000,0008,,"
                Case 80 : strWork = "Dummy,       顧客売価3(抜き),0000,000,00000,001,0000,0008,,"
                Case 81 : strWork = "Dummy,      顧客売価3(込み),0000,000,00000,001,0000,0008,,"
                Case 82 : strWork = "Dummy,       顧客売価4(抜き),0000,000,00000,001,0000,0008,,"
                Case 83 : strWork = "Dummy,      顧客売価4(込み),0000,000,00000,001,0000,0008,,"
                Case 84 : strWork = "Dummy,       顧客売価5(抜き),0000,000,00000,001,0000,0008,,"
                Case 85 : strWork = "Dummy,      顧客売価5(込み),0000,000,00000,001,0000,0008,,"
                Case 86 : strWork = "Dummy,       顧客売価6(抜き),0000,000,00000,001,0000,0008,,"
                Case 87 : strWork = "Dummy,      顧客売価6(込み),0000,000,00000,001,0000,0008,,"
                Case 88 : strWork = "Dummy,       顧客売価7(抜き),0000,000,00000,001,0000,0008,,"
                Case 89 : strWork = "Dummy,      顧客売価7(込み),0000,000,00000,001,0000,0008,,"
                Case 90 : strWork = "Dummy,       顧客売価8(抜き),0000,000,00000,001,0000,0008,,"
                Case 91 : strWork = "Dummy,      顧客売価8(込み),0000,000,00000,001,0000,0008,,"
                Case 92 : strWork = "Dummy,       顧客売価9(抜き),0000,000,00000,001,0000,0008,,"
                Case 93 : strWork = "Dummy,      顧客売価9(込み),0000,000,00000,001,0000,0008,,"
                Case 94 : strWork = "Dummy,     顧客売価10(抜き),0000,000,00000,001,0000,0008,,"
                Case 95 : strWork = "Dummy,    顧客売価10(込み),0000,000,00000,001,0000,0008,,"
                Case 96 : strWork = "Dummy,                   発売日,0000,000,00000,001,0000,0008,,"
                Case 97 : strWork = "Dummy,               　　締切日,0000,000,00000,001,0000,0008,,"
            End Select

            ' Split does not trim, so the label keeps its padding; for I = 75 the result has ten
            ' elements: "Dummy", the padded label, the six codes 0000, 000, 00000, 001, 0000 and
            ' 0008, and two empty strings from the trailing commas.
            strRec = Split(strWork, ",")

            Call subIn各項目定義変換処理(strRec, I)

        Next

    End Sub
    ''' <summary>
    ''' XML画面定義をXMLファイルから読込
    ''' </summary>
    Private Sub subXml_画面定義_Out_Read()

        ' Only when gintSYS_TYPE is 1 is the CSV read folder checked first; every other value goes
        ' straight to the application path.
        If (gobjCommDB.gintSYS_TYPE = 1) Then

            ' The path is kept in the form-level field because the read below and the default save
            ' in subOutXML_NoFile both use it.
            mstrXml画面定義_File = gstrIniCSV_READ_PATH & "\H1286MT_Out_商品CSV書出.Xml"

            If (System.IO.File.Exists(mstrXml画面定義_File) = False) Then

                ' This is the fallback when the folder copy is missing, so a default file written
                ' later lands in the application path, not in the CSV read folder.
                mstrXml画面定義_File = gstrAPL_PATH & mstr画面定義_OutFile

            End If

        Else

            mstrXml画面定義_File = gstrAPL_PATH & mstr画面定義_OutFile

        End If

        ' The existence check decides between loading saved settings and generating defaults; a
        ' file that exists but cannot be read goes to the Catch, not to the defaults.
        If System.IO.File.Exists(mstrXml画面定義_File) Then

            '' XMLファイルから読み込み
            Dim sr As StreamReader
            ' Reads with Shift_JIS, the same encoding subOutXML_NoFile writes with, so the
            ' Japanese labels keep their characters when the file is saved and loaded again.
            sr = New StreamReader(mstrXml画面定義_File, Shift_JIS)
            Try
                ' The assignment replaces the whole definition object with the one the file holds,
                ' so the built-in defaults play no part on this path.
                mXml画面定義_Out = serializer.Deserialize(sr)
                ' The reader is closed before the conversion, so the file is not held open while
                ' subOutXml_to_項目Data builds the items.
                sr.Close()

                ' This call sits inside the Try, so an exception raised during conversion is
                ' reported with the same read-failure message as an unreadable file.
                Call subOutXml_to_項目Data()

            Catch ex As Exception

                ''パラメータ情報(XML)が読込めませんでした[F:mstrXml画面定義_File]
                With gobjCommDB
                    ' The message text is looked up by the pair 90, 90; when the lookup returns
                    ' False nothing is shown, but the form still closes below.
                    If .FncGET_MSG(90, 90) = True Then
                        MsgBox(.mstrMsg_1)
                    End If
                End With

                ' The reader may already have been closed above if the failure came from the
                ' conversion. Closing a StreamReader twice does not throw.
                sr.Close()

                ' Closing the form stops the screen from running without a usable output
                ' definition.
                Me.Close()

            End Try

        Else

            '' XMLファイル無の場合、初期値を設定

            Call subOutXML_NoFile()

            ' Runs after the defaults have been saved, so the items are built from the same values
            ' that are now on disk.
            Call subOutXml_to_項目Data()

        End If

    End Sub

    ''' <summary>
    ''' Sets every definition field of mXml画面定義_Out to a built-in default record and saves the
    ''' result as XML to mstrXml画面定義_File; it only assigns properties, so mXml画面定義_Out must already
    ''' refer to an object.
    ''' </summary>
    Private Sub subOutXML_NoFile()

        ' The name record doubles as the heading row: its six code positions read Flag, col,
        ' Check, Num, Zero and Byte, and the numbers in the records below line up with them.
        mXml画面定義_Out.Xml名称 = _
                      "Dummy,   商品CsvToCsvOutオリジナル,Flag,col,Check,Num,Zero,Byte,,"

        mXml画面定義_Out.Xmlタイトル = _
                      "Dummy,   商品CsvToCsv 出力,0001,014,00000,000,0000,0000,,"
        mXml画面定義_Out.Xml種別 = _
                      "Dummy,                           ,0001,000,00000,000,0000,0000,,"
        mXml画面定義_Out.Xmlヘダー = _
                      "Dummy,             商品CsvToCsv,0001,000,00000,000,0000,0000,,"
        ' As an example of the layout, 店舗 has Flag 0001, col 001, Check 00001, Num 001, Zero 0001
        ' and Byte 0005; from here the col value rises by one per item, reaching 096 for 締切日.
        mXml画面定義_Out.Xml店舗 = _
                      "Dummy,                       店舗,0001,001,00001,001,0001,0005,,"
        mXml画面定義_Out.Xml商品 = _
                      "Dummy,                       商品,0001,002,00001,001,0001,0014,,"
        mXml画面定義_Out.Xmlサブ = _
                      "Dummy,                   サブ商品,0001,003,00000,001,0000,0014,,"
        mXml画面定義_Out.Xml漢字 = _
                      "Dummy,                 商品名漢字,0001,004,00000,000,0000,0050,,"
        mXml画面定義_Out.Xmlカナ = _
                      "Dummy,                 商品名カナ,0001,005,00000,000,0000,0032,,"
        mXml画面定義_Out.Xml規格 = _
                      "Dummy,                 商品名規格,0001,006,00000,000,0000,0016,,"
        mXml画面定義_Out.Xml部門 = _
                      "Dummy,                       部門,0001,007,00001,001,0001,0004,,"
        mXml画面定義_Out.Xmlメーカー = _
                      "Dummy,               メーカー,0001,008,00001,001,0000,0009,,"
        mXml画面定義_Out.Xmlクラス = _
                      "Dummy,                   クラス,0001,009,00001,001,0000,0004,,"
        mXml画面定義_Out.Xmlレポ = _
                      "Dummy,                   レポート,0001,010,00000,001,0000,0004,,"
        mXml画面定義_Out.Xml品番 = _
                      "Dummy,                       品番,0001,011,00001,000,0000,0015,,"
        '----------------------------------------------
        mXml画面定義_Out.Xmlカラー = _
                      "Dummy,                 カラー名,0001,012,00000,000,0000,0010,,"
        mXml画面定義_Out.Xmlサイズ = _
                      "Dummy,                 ザイズ名,0001,013,00000,000,0000,0010,,"
        mXml画面定義_Out.Xml税売上 = _
                      "Dummy,                 税(売上),0001,014,00000,001,0000,0001,,"
        mXml画面定義_Out.Xml税仕入 = _
                      "Dummy,                 税(仕入),0001,015,00000,001,0000,0001,,"
        mXml画面定義_Out.Xml委託 = _
                      "Dummy,                   委託区分,0001,016,00000,001,0000,0001,,"
        mXml画面定義_Out.Xmlセット = _
                      "Dummy,                 セット物,0001,017,00000,001,0000,0001,,"
        mXml画面定義_Out.Xml値引1 = _
                      "Dummy,                    値引１,0001,018,00000,001,0000,0001,,"
        mXml画面定義_Out.Xml値引2 = _
                      "Dummy,                    値引２,0001,019,00000,001,0000,0001,,"
        mXml画面定義_Out.Xmlポイント = _
                      "Dummy,           ポイント倍数,0001,020,00000,001,0000,0002,,"
        mXml画面定義_Out.Xmlミックス = _
                      "Dummy,           ミックマッチ,0001,021,00000,001,0000,0003,,"
        mXml画面定義_Out.Xml棚番 = _
                      "Dummy,                     棚番号,0001,022,00000,001,0000,0008,,"
        mXml画面定義_Out.Xml担当者 = _
                      "Dummy,                   担当者,0001,023,00001,001,0000,0005,,"
        mXml画面定義_Out.Xml酒級 = _
                      "Dummy,                       酒級,0001,024,00001,001,0000,0002,,"
        mXml画面定義_Out.Xml度数 = _
                      "Dummy,                       度数,0001,025,00001,001,0000,0002,,"
        mXml画面定義_Out.Xml容量 = _
                      "Dummy,                       容量,0001,026,00000,001,0000,0008,,"
        mXml画面定義_Out.Xml入り数 = _
                      "Dummy,                   入り数,0001,027,00000,001,0000,0011,,"
        mXml画面定義_Out.Xml単位 = _
                      "Dummy,                       単位,0001,028,00000,001,0000,0002,,"
        mXml画面定義_Out.Xml定価 = _
                      "Dummy,                       定価,0001,029,00000,001,0000,0011,,"
        '----------------------------------------------
        mXml画面定義_Out.Xml移動平均 = _
                      "Dummy,           移動平均原価,0001,030,00000,001,0000,0011,,"
        mXml画面定義_Out.Xml仕入先 = _
                      "Dummy,                   仕入先,0001,031,00000,001,0000,0006,,"
        mXml画面定義_Out.Xml売価込 = _
                      "Dummy,               売価(税込),0001,032,00000,001,0000,0011,,"
        mXml画面定義_Out.Xml売価 = _
                      "Dummy,                 売価(税抜),0001,033,00000,001,0000,0011,,"
        mXml画面定義_Out.Xml原価込 = _
                      "Dummy,               原価(税込),0001,034,00000,001,0000,0011,,"
        mXml画面定義_Out.Xml原価 = _
                      "Dummy,                 原価(税抜),0001,035,00000,001,0000,0011,,"
        mXml画面定義_Out.Xml特売価込 = _
                      "Dummy,         特売売価(税込),0001,036,00000,001,0000,0011,,"
        mXml画面定義_Out.Xml特売価 = _
                      "Dummy,           特売売価(税抜),0001,037,00000,001,0000,0011,,"
        mXml画面定義_Out.Xml特原価込 = _
                      "Dummy,         特売原価(税込),0001,038,00000,001,0000,0011,,"
        mXml画面定義_Out.Xml特原価 = _
                      "Dummy,           特売原価(税抜),0001,039,00000,001,0000,0011,,"
        '----------------------------------------------
        mXml画面定義_Out.Xml仕入先1 = _
                      "Dummy,                 仕入先1,0001,040,00000,001,0000,0006,,"
        mXml画面定義_Out.Xml売価1込 = _
                      "Dummy,             売価1(税込),0001,041,00000,001,0000,0011,,"
        mXml画面定義_Out.Xml売価1 = _
                      "Dummy,               売価1(税抜),0001,042,00000,001,0000,0011,,"
        mXml画面定義_Out.Xml原価1込 = _
                      "Dummy,             原価1(税込),0001,043,00000,001,0000,0011,,"
        mXml画面定義_Out.Xml原価1 = _
                      "Dummy,               原価1(税抜),0001,044,00000,001,0000,0011,,"
        '----------------------------------------------
        mXml画面定義_Out.Xml仕入先2 = _
                      "Dummy,                 仕入先2,0001,045,00000,001,0000,0006,,"
        mXml画面定義_Out.Xml売価2込 = _
                      "Dummy,             売価2(税込),0001,046,00000,001,0000,0011,,"
        mXml画面定義_Out.Xml売価2 = _
                      "Dummy,               売価2(税抜),0001,047,00000,001,0000,0011,,"
        mXml画面定義_Out.Xml原価2込 = _
                      "Dummy,             原価2(税込),0001,048,00000,001,0000,0011,,"
        mXml画面定義_Out.Xml原価2 = _
                      "Dummy,               原価2(税抜),0001,049,00000,001,0000,0011,,"
        '----------------------------------------------
        mXml画面定義_Out.Xml顧客単価1 = _
                      "Dummy,             顧客単価1,0001,050,00000,001,0000,0011,,"
        mXml画面定義_Out.Xml顧客単価2 = _
                      "Dummy,             顧客単価2,0001,051,00000,001,0000,0011,,"
        mXml画面定義_Out.Xml顧客単価3 = _
                      "Dummy,  　         顧客単価3,0001,052,00000,001,0000,0011,,"
        mXml画面定義_Out.Xml最終売上 = _
                      "Dummy,               最終売上,0001,053,00000,001,0000,0008,,"
        mXml画面定義_Out.Xml最初仕入 = _
                      "Dummy,               最初仕入,0001,054,00000,001,0000,0008,,"
        mXml画面定義_Out.Xml最終仕入 = _
                      "Dummy,               最終仕入,0001,055,00000,001,0000,0008,,"
        mXml画面定義_Out.Xmlカラー番 = _
                      "Dummy,               カラー番,0001,056,00001,001,0000,0004,,"
        mXml画面定義_Out.Xmlサイズ番 = _
                      "Dummy,               サイズ番,0001,057,00001,001,0000,0004,,"
        mXml画面定義_Out.Xml季節 = _
                      "Dummy,                       季節,0001,058,00001,001,0000,0002,,"
        mXml画面定義_Out.Xml原価金額 = _
                      "Dummy,               原価金額,0001,059,00000,001,0000,0009,,"
        '----------------------------------------------
        mXml画面定義_Out.Xmlプレス = _
                      "Dummy,                   プレス,0001,060,00000,001,0000,0009,,"
        mXml画面定義_Out.Xml企画1 = _
                      "Dummy,                     企画1,0001,061,00001,001,0000,0003,,"
        mXml画面定義_Out.Xml企画2 = _
                      "Dummy,                     企画2,0001,062,00001,001,0000,0003,,"
        mXml画面定義_Out.Xml企画3 = _
                      "Dummy,                     企画3,0001,063,00001,001,0000,0003,,"
        mXml画面定義_Out.Xml企画4 = _
                      "Dummy,                     企画4,0001,064,00001,001,0000,0003,,"
        mXml画面定義_Out.Xml企画5 = _
                      "Dummy,                     企画5,0001,065,00001,001,0000,0003,,"
        mXml画面定義_Out.Xml企画6 = _
                      "Dummy,                     企画6,0001,066,00001,001,0000,0003,,"
        mXml画面定義_Out.Xml品番1 = _
                      "Dummy,                     品番1,0001,067,00001,001,0000,0003,,"
        mXml画面定義_Out.Xml品番2 = _
                      "Dummy,                     品番2,0001,068,00001,001,0000,0003,,"
        mXml画面定義_Out.Xml在庫数量 = _
                      "Dummy,               在庫数量,0001,069,00000,001,0000,0011,,"
        mXml画面定義_Out.Xml在庫下代 = _
                      "Dummy,               在庫下代,0001,070,00000,001,0000,0011,,"
        mXml画面定義_Out.Xml在庫上代 = _
                      "Dummy,               在庫上代,0001,071,00000,001,0000,0011,,"
        mXml画面定義_Out.Xml自由1 = _
                      "Dummy,                     自由1,0001,072,00000,000,0000,0010,,"
        mXml画面定義_Out.Xml緊急登録 = _
                      "Dummy,               緊急登録,0001,073,00000,001,0000,0001,,"
        '----------------------------------------------

        mXml画面定義_Out.Xml決済日付 = _
                      "Dummy,               決済日付,0001,074,00000,001,0000,0008,,"
        ' The customer price pairs here, with 決済日付 just above and 発売日 and 締切日 below, have the same
        ' labels in the same order as the fixed records in subInXml75_To_97_SET, but they use Flag
        ' 0001 and col numbers 074 to 096.
        mXml画面定義_Out.Xml顧客売価1 = _
                      "Dummy,      顧客売価1(抜き),0001,075,00000,001,0000,0008,,"
        mXml画面定義_Out.Xml顧客売価1S = _
                      "Dummy,     顧客売価1(込み),0001,076,00000,001,0000,0008,,"
        mXml画面定義_Out.Xml顧客売価2 = _
                      "Dummy,      顧客売価2(抜き),0001,077,00000,001,0000,0008,,"
        mXml画面定義_Out.Xml顧客売価2S = _
                      "Dummy,     顧客売価2(込み),0001,078,00000,001,0000,0008,,"
        mXml画面定義_Out.Xml顧客売価3 = _
                      "Dummy,      顧客売価3(抜き),0001,079,00000,001,0000,0008,,"
        mXml画面定義_Out.Xml顧客売価3S = _
                      "Dummy,     顧客売価3(込み),0001,080,00000,001,0000,0008,,"
        mXml画面定義_Out.Xml顧客売価4 = _
                      "Dummy,      顧客売価4(抜き),0001,081,00000,001,0000,0008,,"
        mXml画面定義_Out.Xml顧客売価4S = _
                      "Dummy,     顧客売価4(込み),0001,082,00000,001,0000,0008,,"
        mXml画面定義_Out.Xml顧客売価5 = _
                      "Dummy,      顧客売価5(抜き),0001,083,00000,001,0000,0008,,"
        mXml画面定義_Out.Xml顧客売価5S = _
                      "Dummy,     顧客売価5(込み),0001,084,00000,001,0000,0008,,"
        mXml画面定義_Out.Xml顧客売価6 = _
                      "Dummy,      顧客売価6(抜き),0001,085,00000,001,0000,0008,,"
        mXml画面定義_Out.Xml顧客売価6S = _
                      "Dummy,     顧客売価6(込み),0001,086,00000,001,0000,0008,,"
        mXml画面定義_Out.Xml顧客売価7 = _
                      "Dummy,      顧客売価7(抜き),0001,087,00000,001,0000,0008,,"
        mXml画面定義_Out.Xml顧客売価7S = _
                      "Dummy,     顧客売価7(込み),0001,088,00000,001,0000,0008,,"
        mXml画面定義_Out.Xml顧客売価8 = _
                      "Dummy,      顧客売価8(抜き),0001,089,00000,001,0000,0008,,"
        mXml画面定義_Out.Xml顧客売価8S = _
                      "Dummy,     顧客売価8(込み),0001,090,00000,001,0000,0008,,"
        mXml画面定義_Out.Xml顧客売価9 = _
                      "Dummy,      顧客売価9(抜き),0001,091,00000,001,0000,0008,,"
        mXml画面定義_Out.Xml顧客売価9S = _
                      "Dummy,     顧客売価9(込み),0001,092,00000,001,0000,0008,,"
        mXml画面定義_Out.Xml顧客売価10 = _
                      "Dummy,    顧客売価10(抜き),0001,093,00000,001,0000,0008,,"
        mXml画面定義_Out.Xml顧客売価10S = _
                      "Dummy,   顧客売価10(込み),0001,094,00000,001,0000,0008,,"
        mXml画面定義_Out.Xml発売日 = _
                      "Dummy,      　           発売日,0001,095,00000,001,0000,0008,,"
        mXml画面定義_Out.Xml締切日 = _
                      "Dummy,               　　締切日,0001,096,00000,001,0000,0008,,"

        '----------------------------------------------

        mXml画面定義_Out.Xml帳票ヘッダーA = _
                      "Dummy,ライン,店舗,部門,商品,商品名称,エラー内容 " & _
                      "(No)=NULL" & "(N)=Numeric" & "(Z)=Zero" & "(B)=Byte" & "(C)=MFCheck" & _
                      ",,,,,,,,,,,,,,,,,,,,,,,,,,"


        ' Unlike the item records, the printer entry has no Dummy, label and code fields.
        mXml画面定義_Out.Xmlプリンター = ""


        '' XMLファイルへ保存 
        Dim sw As StreamWriter
        ' Passing False overwrites any file already at that path instead of appending, so the
        ' saved XML holds only this one definition.
        sw = New StreamWriter(mstrXml画面定義_File, False, Shift_JIS)
        ' The serializer used for reading also does the writing, so subXml_画面定義_Out_Read can load
        ' the saved file on the next run.
        serializer.Serialize(sw, mXml画面定義_Out)
        ' Closing flushes the buffered XML to the file before control returns to the caller, which
        ' then runs subOutXml_to_項目Data.
        sw.Close()

    End Sub

End Class
