' Reads the output report definition held in mXml画面定義_Out, where each entry is one comma-separated
' string, and copies it into shared state. Report name, title, type, CSV name and two line flags
' go into globals, one item record goes into each numbered slot of gudt項目Data_Out, and thirty
' header names go into gudt帳票ヘッダー項目Data_Out(0). subOutXml_to_項目Data drives the whole pass,
' splitting each string and handing the parts to subOut各項目定義変換処理 or to the header converter. While
' the slots are filled, gintOutMax_colam collects the largest start column among selected items,
' and each filled slot sets its flag in gobjSyohn.mbln有効. Every field is read by fixed position,
' so each string needs enough parts, and numeric parts wherever CInt is applied.
Option Strict Off
Option Explicit On

Partial Public Class mFrmH1286MT
	Inherits System.Windows.Forms.Form

    '帳票設定項目取得
    Public Sub subOutXml_to_項目Data()

        ' One array is reused for every split below; each Split replaces it, so no field carries
        ' over from one definition string to the next.
        Dim strData() As String

        ' Sets the start column of slot 0 on the input-side item array to a fixed 14 before any
        ' output definition is read; nothing else in this method touches gudt項目Data_In.
        gudt項目Data_In(0).intColam = 14

        strData = Split(mXml画面定義_Out.Xml名称, ",")
        ' Field 0 of each of these four strings is skipped and field 1 is trimmed, so "x, Name ,1"
        ' gives "Name". A string with fewer parts than the highest index read raises
        ' IndexOutOfRangeException.
        gstrOutH1286MTTitle = Trim(strData(1))      '帳票名称

        strData = Split(mXml画面定義_Out.Xmlタイトル, ",")
        gOutHeaderTitle = Trim(strData(1))         '帳票タイトル

        strData = Split(mXml画面定義_Out.Xml種別, ",")
        ' Field 2 goes through CInt, so it must be numeric text such as "1"; blank or non-numeric
        ' text throws InvalidCastException before the type name on the next line is stored.
        gintOut1LineFlag = CInt(strData(2))          '１行目表示フラグ
        gstrOut種別 = Trim(strData(1))             '帳票種別

        strData = Split(mXml画面定義_Out.Xmlヘダー, ",")
        ' Same layout as the type string: field 2 becomes the second-line flag and field 1,
        ' trimmed, becomes the CSV name.
        gintOut2LineFlag = CInt(strData(2))          '２行目表示フラグ
        gstrOutCsvName = Trim(strData(1))      'ＣＳＶ名称

        '帳票タイトル(1)出力項目定義変換処理
        strData = Split(mXml画面定義_Out.Xmlタイトル, ",")
        ' The title string is read a second time, now as a full item record in slot 0, so it must
        ' also carry the eight fields (indices 0 to 7) that subOut各項目定義変換処理 reads.
        Call subOut各項目定義変換処理(strData, 0)
        ' The reset comes after slot 0, so the title's start column never counts toward the
        ' maximum; only slots converted after this line can raise gintOutMax_colam. Moving the
        ' reset below any later call would discard that slot's contribution. Slot 1 is not filled
        ' anywhere in this method.
        gintOutMax_colam = 0

        '店舗(2)出力項目定義変換処理
        strData = Split(mXml画面定義_Out.Xml店舗, ",")
        ' Slots 2 to 74 are converted unconditionally in fixed order, each from its own definition
        ' string. The number passed is the index into both gudt項目Data_Out and gobjSyohn.mbln有効, so
        ' changing it moves the item's data to a different record.
        Call subOut各項目定義変換処理(strData, 2)

        '商品(3)出力項目定義変換処理
        strData = Split(mXml画面定義_Out.Xml商品, ",")
        Call subOut各項目定義変換処理(strData, 3)

        'サブ(4)出力項目定義変換処理
        strData = Split(mXml画面定義_Out.Xmlサブ, ",")
        Call subOut各項目定義変換処理(strData, 4)

        '漢字(5)出力項目定義変換処理
        strData = Split(mXml画面定義_Out.Xml漢字, ",")
        Call subOut各項目定義変換処理(strData, 5)

        'カナ(6)出力項目定義変換処理
        strData = Split(mXml画面定義_Out.Xmlカナ, ",")
        Call subOut各項目定義変換処理(strData, 6)

        '規格(7)出力項目定義変換処理
        strData = Split(mXml画面定義_Out.Xml規格, ",")
        Call subOut各項目定義変換処理(strData, 7)

        '部門(8)出力項目定義変換処理
        strData = Split(mXml画面定義_Out.Xml部門, ",")
        Call subOut各項目定義変換処理(strData, 8)

        'メーカー(9)出力項目定義変換処理
        strData = Split(mXml画面定義_Out.Xmlメーカー, ",")
        Call subOut各項目定義変換処理(strData, 9)

        'クラス(10)出力項目定義変換処理
        strData = Split(mXml画面定義_Out.Xmlクラス, ",")
        Call subOut各項目定義変換処理(strData, 10)

        'レポ(11)出力項目定義変換処理
        strData = Split(mXml画面定義_Out.Xmlレポ, ",")
        Call subOut各項目定義変換処理(strData, 11)

        '品番(12)出力項目定義変換処理
        strData = Split(mXml画面定義_Out.Xml品番, ",")
        Call subOut各項目定義変換処理(strData, 12)

        'カラー(13)出力項目定義変換処理
        strData = Split(mXml画面定義_Out.Xmlカラー, ",")
        Call subOut各項目定義変換処理(strData, 13)

        'サイズ(14)出力項目定義変換処理
        strData = Split(mXml画面定義_Out.Xmlサイズ, ",")
        Call subOut各項目定義変換処理(strData, 14)

        '税売(15)出力項目定義変換処理
        strData = Split(mXml画面定義_Out.Xml税売上, ",")
        Call subOut各項目定義変換処理(strData, 15)

        '税仕(16)出力項目定義変換処理
        strData = Split(mXml画面定義_Out.Xml税仕入, ",")
        Call subOut各項目定義変換処理(strData, 16)

        '委託(17)出力項目定義変換処理
        strData = Split(mXml画面定義_Out.Xml委託, ",")
        Call subOut各項目定義変換処理(strData, 17)

        'セット(18)出力項目定義変換処理
        strData = Split(mXml画面定義_Out.Xmlセット, ",")
        Call subOut各項目定義変換処理(strData, 18)

        '値引１(19)出力項目定義変換処理
        strData = Split(mXml画面定義_Out.Xml値引1, ",")
        Call subOut各項目定義変換処理(strData, 19)

        '値引２(20)出力項目定義変換処理
        strData = Split(mXml画面定義_Out.Xml値引2, ",")
        Call subOut各項目定義変換処理(strData, 20)

        'ポイント(21)出力項目定義変換処理
        strData = Split(mXml画面定義_Out.Xmlポイント, ",")
        Call subOut各項目定義変換処理(strData, 21)

        'ミックス(22)出力項目定義変換処理
        strData = Split(mXml画面定義_Out.Xmlミックス, ",")
        Call subOut各項目定義変換処理(strData, 22)

        '棚番(23)出力項目定義変換処理
        strData = Split(mXml画面定義_Out.Xml棚番, ",")
        Call subOut各項目定義変換処理(strData, 23)

        '担当者(24)出力項目定義変換処理
        strData = Split(mXml画面定義_Out.Xml担当者, ",")
        Call subOut各項目定義変換処理(strData, 24)

        '酒級(25)出力項目定義変換処理
        strData = Split(mXml画面定義_Out.Xml酒級, ",")
        Call subOut各項目定義変換処理(strData, 25)

        '度数(26)出力項目定義変換処理
        strData = Split(mXml画面定義_Out.Xml度数, ",")
        Call subOut各項目定義変換処理(strData, 26)

        '容量(27)出力項目定義変換処理
        strData = Split(mXml画面定義_Out.Xml容量, ",")
        Call subOut各項目定義変換処理(strData, 27)

        '入り数(28)出力項目定義変換処理
        strData = Split(mXml画面定義_Out.Xml入り数, ",")
        Call subOut各項目定義変換処理(strData, 28)

        '単位(29)出力項目定義変換処理
        strData = Split(mXml画面定義_Out.Xml単位, ",")
        Call subOut各項目定義変換処理(strData, 29)

        '定価(30)出力項目定義変換処理
        strData = Split(mXml画面定義_Out.Xml定価, ",")
        Call subOut各項目定義変換処理(strData, 30)

        '移動平均(31)出力項目定義変換処理
        strData = Split(mXml画面定義_Out.Xml移動平均, ",")
        Call subOut各項目定義変換処理(strData, 31)

        '仕入先(32)出力項目定義変換処理
        strData = Split(mXml画面定義_Out.Xml仕入先, ",")
        Call subOut各項目定義変換処理(strData, 32)

        '売単(33)出力項目定義変換処理
        strData = Split(mXml画面定義_Out.Xml売価込, ",")
        ' Several label pairs below share a comment text but read two strings (e.g. Xml売価込 into
        ' 33, Xml売価 into 34); the slot numbers, not the labels, decide where each one lands.
        Call subOut各項目定義変換処理(strData, 33)

        '売単(34)出力項目定義変換処理
        strData = Split(mXml画面定義_Out.Xml売価, ",")
        Call subOut各項目定義変換処理(strData, 34)

        '原単(35)出力項目定義変換処理
        strData = Split(mXml画面定義_Out.Xml原価込, ",")
        Call subOut各項目定義変換処理(strData, 35)

        '原単(36)出力項目定義変換処理
        strData = Split(mXml画面定義_Out.Xml原価, ",")
        Call subOut各項目定義変換処理(strData, 36)

        '特売単(37)出力項目定義変換処理
        strData = Split(mXml画面定義_Out.Xml特売価込, ",")
        Call subOut各項目定義変換処理(strData, 37)

        '特売単(38)出力項目定義変換処理
        strData = Split(mXml画面定義_Out.Xml特売価, ",")
        Call subOut各項目定義変換処理(strData, 38)

        '特原単(39)出力項目定義変換処理
        strData = Split(mXml画面定義_Out.Xml特原価込, ",")
        Call subOut各項目定義変換処理(strData, 39)

        '特原単(40)出力項目定義変換処理
        strData = Split(mXml画面定義_Out.Xml特原価, ",")
        Call subOut各項目定義変換処理(strData, 40)

        '仕１(41)出力項目定義変換処理
        strData = Split(mXml画面定義_Out.Xml仕入先1, ",")
        Call subOut各項目定義変換処理(strData, 41)

        '売単(42)出力項目定義変換処理
        strData = Split(mXml画面定義_Out.Xml売価1込, ",")
        Call subOut各項目定義変換処理(strData, 42)

        '売単(43)出力項目定義変換処理
        strData = Split(mXml画面定義_Out.Xml売価1, ",")
        Call subOut各項目定義変換処理(strData, 43)

        '原単(44)出力項目定義変換処理
        strData = Split(mXml画面定義_Out.Xml原価1込, ",")
        Call subOut各項目定義変換処理(strData, 44)

        '原単(45)出力項目定義変換処理
        strData = Split(mXml画面定義_Out.Xml原価1, ",")
        Call subOut各項目定義変換処理(strData, 45)

        '仕２(46)出力項目定義変換処理
        strData = Split(mXml画面定義_Out.Xml仕入先2, ",")
        Call subOut各項目定義変換処理(strData, 46)

        '売単(47)出力項目定義変換処理
        strData = Split(mXml画面定義_Out.Xml売価2込, ",")
        Call subOut各項目定義変換処理(strData, 47)

        '売単(48)出力項目定義変換処理
        strData = Split(mXml画面定義_Out.Xml売価2, ",")
        Call subOut各項目定義変換処理(strData, 48)

        '原単(49)出力項目定義変換処理
        strData = Split(mXml画面定義_Out.Xml原価2込, ",")
        Call subOut各項目定義変換処理(strData, 49)

        '原単(50)出力項目定義変換処理
        strData = Split(mXml画面定義_Out.Xml原価2, ",")
        Call subOut各項目定義変換処理(strData, 50)

        '顧単１(51)出力項目定義変換処理
        strData = Split(mXml画面定義_Out.Xml顧客単価1, ",")
        Call subOut各項目定義変換処理(strData, 51)

        '顧単２(52)出力項目定義変換処理
        strData = Split(mXml画面定義_Out.Xml顧客単価2, ",")
        Call subOut各項目定義変換処理(strData, 52)

        '顧単３(53)出力項目定義変換処理
        strData = Split(mXml画面定義_Out.Xml顧客単価3, ",")
        Call subOut各項目定義変換処理(strData, 53)

        '最売(54)出力項目定義変換処理
        strData = Split(mXml画面定義_Out.Xml最終売上, ",")
        Call subOut各項目定義変換処理(strData, 54)

        '最仕(55)出力項目定義変換処理
        strData = Split(mXml画面定義_Out.Xml最初仕入, ",")
        Call subOut各項目定義変換処理(strData, 55)

        '最仕(56)出力項目定義変換処理
        strData = Split(mXml画面定義_Out.Xml最終仕入, ",")
        Call subOut各項目定義変換処理(strData, 56)

        'カラー番(57)出力項目定義変換処理
        strData = Split(mXml画面定義_Out.Xmlカラー番, ",")
        Call subOut各項目定義変換処理(strData, 57)

        'サイズ番(58)出力項目定義変換処理
        strData = Split(mXml画面定義_Out.Xmlサイズ番, ",")
        Call subOut各項目定義変換処理(strData, 58)

        '季節(59)出力項目定義変換処理
        strData = Split(mXml画面定義_Out.Xml季節, ",")
        Call subOut各項目定義変換処理(strData, 59)

        '原価金額(60)出力項目定義変換処理
        strData = Split(mXml画面定義_Out.Xml原価金額, ",")
        Call subOut各項目定義変換処理(strData, 60)

        'プレス(61)出力項目定義変換処理
        strData = Split(mXml画面定義_Out.Xmlプレス, ",")
        Call subOut各項目定義変換処理(strData, 61)

        '企画1(62)出力項目定義変換処理
        strData = Split(mXml画面定義_Out.Xml企画1, ",")
        Call subOut各項目定義変換処理(strData, 62)

        '企画2(63)出力項目定義変換処理
        strData = Split(mXml画面定義_Out.Xml企画2, ",")
        Call subOut各項目定義変換処理(strData, 63)

        '企画3(64)出力項目定義変換処理
        strData = Split(mXml画面定義_Out.Xml企画3, ",")
        Call subOut各項目定義変換処理(strData, 64)

        '企画4(65)出力項目定義変換処理
        strData = Split(mXml画面定義_Out.Xml企画4, ",")
        Call subOut各項目定義変換処理(strData, 65)

        '企画5(66)出力項目定義変換処理
        strData = Split(mXml画面定義_Out.Xml企画5, ",")
        Call subOut各項目定義変換処理(strData, 66)

        '企画6(67)出力項目定義変換処理
        strData = Split(mXml画面定義_Out.Xml企画6, ",")
        Call subOut各項目定義変換処理(strData, 67)


        '品番１(68)出力項目定義変換処理
        strData = Split(mXml画面定義_Out.Xml品番1, ",")
        Call subOut各項目定義変換処理(strData, 68)

        '品番２(69)出力項目定義変換処理
        strData = Split(mXml画面定義_Out.Xml品番2, ",")
        Call subOut各項目定義変換処理(strData, 69)

        '在庫数量(70)出力項目定義変換処理
        strData = Split(mXml画面定義_Out.Xml在庫数量, ",")
        Call subOut各項目定義変換処理(strData, 70)

        '在庫下代(71)出力項目定義変換処理
        strData = Split(mXml画面定義_Out.Xml在庫下代, ",")
        Call subOut各項目定義変換処理(strData, 71)

        '在庫上代(72)出力項目定義変換処理
        strData = Split(mXml画面定義_Out.Xml在庫上代, ",")
        Call subOut各項目定義変換処理(strData, 72)

        '自由１(73)出力項目定義変換処理
        strData = Split(mXml画面定義_Out.Xml自由1, ",")
        Call subOut各項目定義変換処理(strData, 73)

        '緊急登録(74)出力項目定義変換処理
        strData = Split(mXml画面定義_Out.Xml緊急登録, ",")
        Call subOut各項目定義変換処理(strData, 74)

        ' When the settlement-date string is absent, slots 75 to 97 are not read from the
        ' definition and subOutXml75_To_97_SET is called instead. In VB, = Nothing on a String is
        ' also True for an empty string, so an empty value takes this branch too.
        If mXml画面定義_Out.Xml決済日付 = Nothing Then
            Call subOutXml75_To_97_SET()
        Else
            '決済日付(75)出力項目定義変換処理
            strData = Split(mXml画面定義_Out.Xml決済日付, ",")
            Call subOut各項目定義変換処理(strData, 75)

            '顧売1(76)出力項目定義変換処理
            If mXml画面定義_Out.Xml顧客売価1 = Nothing Then

            Else
                ' From here on, each optional entry is converted only when its string is
                ' non-empty. A skipped slot keeps whatever gudt項目Data_Out and gobjSyohn.mbln有効
                ' held before and has no effect on gintOutMax_colam.
                strData = Split(mXml画面定義_Out.Xml顧客売価1, ",")
                Call subOut各項目定義変換処理(strData, 76)
            End If

            '顧売2(78)出力項目定義変換処理
            If mXml画面定義_Out.Xml顧客売価2 = Nothing Then

            Else
                strData = Split(mXml画面定義_Out.Xml顧客売価2, ",")
                ' The ten plain customer prices take the even slots 76 to 94 in steps of two,
                ' leaving each odd slot for its S counterpart.
                Call subOut各項目定義変換処理(strData, 78)
            End If

            '顧売3(80)出力項目定義変換処理
            If mXml画面定義_Out.Xml顧客売価3 = Nothing Then

            Else
                strData = Split(mXml画面定義_Out.Xml顧客売価3, ",")
                Call subOut各項目定義変換処理(strData, 80)
            End If

            '顧売4(82)出力項目定義変換処理
            If mXml画面定義_Out.Xml顧客売価4 = Nothing Then

            Else
                strData = Split(mXml画面定義_Out.Xml顧客売価4, ",")
                Call subOut各項目定義変換処理(strData, 82)
            End If

            '顧売5(84)出力項目定義変換処理
            If mXml画面定義_Out.Xml顧客売価5 = Nothing Then

            Else
                strData = Split(mXml画面定義_Out.Xml顧客売価5, ",")
                Call subOut各項目定義変換処理(strData, 84)
            End If


            '顧売6(86)出力項目定義変換処理
            If mXml画面定義_Out.Xml顧客売価6 = Nothing Then

            Else
                strData = Split(mXml画面定義_Out.Xml顧客売価6, ",")
                Call subOut各項目定義変換処理(strData, 86)
            End If

            '顧売7(88)出力項目定義変換処理
            If mXml画面定義_Out.Xml顧客売価7 = Nothing Then

            Else
                strData = Split(mXml画面定義_Out.Xml顧客売価7, ",")
                Call subOut各項目定義変換処理(strData, 88)
            End If

            '顧売8(90)出力項目定義変換処理
            If mXml画面定義_Out.Xml顧客売価8 = Nothing Then

            Else
                strData = Split(mXml画面定義_Out.Xml顧客売価8, ",")
                Call subOut各項目定義変換処理(strData, 90)
            End If

            '顧売9(92)出力項目定義変換処理
            If mXml画面定義_Out.Xml顧客売価9 = Nothing Then

            Else
                strData = Split(mXml画面定義_Out.Xml顧客売価9, ",")
                Call subOut各項目定義変換処理(strData, 92)
            End If

            '顧売10(94)出力項目定義変換処理
            If mXml画面定義_Out.Xml顧客売価10 = Nothing Then

            Else
                strData = Split(mXml画面定義_Out.Xml顧客売価10, ",")
                Call subOut各項目定義変換処理(strData, 94)
            End If

            '顧客売価1S(77)出力項目定義変換処理
            If mXml画面定義_Out.Xml顧客売価1S = Nothing Then

            Else
                ' The S entries are converted after all ten plain ones but fill the odd slots 77
                ' to 95, so each pair ends up side by side in the array even though it is read in
                ' two passes.
                strData = Split(mXml画面定義_Out.Xml顧客売価1S, ",")
                Call subOut各項目定義変換処理(strData, 77)
            End If

            '顧客売価2S(79)出力項目定義変換処理
            If mXml画面定義_Out.Xml顧客売価2S = Nothing Then

            Else
                strData = Split(mXml画面定義_Out.Xml顧客売価2S, ",")
                Call subOut各項目定義変換処理(strData, 79)
            End If

            '顧客売価3S(81)出力項目定義変換処理
            If mXml画面定義_Out.Xml顧客売価3S = Nothing Then

            Else
                strData = Split(mXml画面定義_Out.Xml顧客売価3S, ",")
                Call subOut各項目定義変換処理(strData, 81)
            End If

            '顧客売価4S(83)出力項目定義変換処理
            If mXml画面定義_Out.Xml顧客売価4S = Nothing Then

            Else
                strData = Split(mXml画面定義_Out.Xml顧客売価4S, ",")
                Call subOut各項目定義変換処理(strData, 83)
            End If


            '顧客売価5S(85)出力項目定義変換処理
            If mXml画面定義_Out.Xml顧客売価5S = Nothing Then

            Else
                strData = Split(mXml画面定義_Out.Xml顧客売価5S, ",")
                Call subOut各項目定義変換処理(strData, 85)
            End If

            '顧客売価6S(87)出力項目定義変換処理
            If mXml画面定義_Out.Xml顧客売価6S = Nothing Then

            Else
                strData = Split(mXml画面定義_Out.Xml顧客売価6S, ",")
                Call subOut各項目定義変換処理(strData, 87)
            End If

            '顧客売価7S(89)出力項目定義変換処理
            If mXml画面定義_Out.Xml顧客売価7S = Nothing Then

            Else
                strData = Split(mXml画面定義_Out.Xml顧客売価7S, ",")
                Call subOut各項目定義変換処理(strData, 89)
            End If

            '顧客売価8S(91)出力項目定義変換処理
            If mXml画面定義_Out.Xml顧客売価8S = Nothing Then

            Else
                strData = Split(mXml画面定義_Out.Xml顧客売価8S, ",")
                Call subOut各項目定義変換処理(strData, 91)
            End If

            '顧客売価9S(93)出力項目定義変換処理
            If mXml画面定義_Out.Xml顧客売価9S = Nothing Then

            Else
                strData = Split(mXml画面定義_Out.Xml顧客売価9S, ",")
                Call subOut各項目定義変換処理(strData, 93)
            End If

            '顧客売価10S(95)出力項目定義変換処理
            If mXml画面定義_Out.Xml顧客売価10S = Nothing Then

            Else
                strData = Split(mXml画面定義_Out.Xml顧客売価10S, ",")
                Call subOut各項目定義変換処理(strData, 95)
            End If

            '発売日(96)出力項目定義変換処理
            If mXml画面定義_Out.Xml発売日 = Nothing Then

            Else
                strData = Split(mXml画面定義_Out.Xml発売日, ",")
                ' Slots 96 and 97 close the optional block and, like the others in it, are skipped
                ' when their strings are blank.
                Call subOut各項目定義変換処理(strData, 96)
            End If

            '締切日(97)出力項目定義変換処理
            If mXml画面定義_Out.Xml締切日 = Nothing Then

            Else
                strData = Split(mXml画面定義_Out.Xml締切日, ",")
                Call subOut各項目定義変換処理(strData, 97)
            End If
        End If

        ' Runs on both branches above. The header string must split into at least 31 parts, of
        ' which only indices 1 to 30 are read.
        strData = Split(mXml画面定義_Out.Xml帳票ヘッダーA, ",")
        Call subOut帳票ヘッダー項目定義変換処理(strData, 0)

        ' The printer name is copied as stored, with no Split or Trim, unlike the other values
        ' read here.
        gstrPrinterNm = mXml画面定義_Out.Xmlプリンター

    End Sub

    ''' <summary>
    ''' Copies eight comma-separated fields (indices 0 to 7) into gudt項目Data_Out(intI). Fields 2 to
    ''' 7 go through CInt, so any blank or non-numeric one throws InvalidCastException, and fewer
    ''' than eight parts throws IndexOutOfRangeException; either leaves the record partly written.
    ''' Fields 0 and 1 are stored untrimmed. Besides filling the record, it sets
    ''' gobjSyohn.mbln有効(intI) and may raise gintOutMax_colam, so callers depend on it for those
    ''' shared side effects as well.
    ''' </summary>
    Private Sub subOut各項目定義変換処理(ByVal strData() As String, ByVal intI As Integer)

        With gudt項目Data_Out(intI)
            .strDummy = strData(0)              'ダミー
            .strName = strData(1)               'タイトル
            .intFlag = CInt(strData(2))         '選択フラグ
            ' CBool makes any non-zero flag True, negative ones included. A flag of -1 therefore
            ' marks the slot enabled, yet the > 0 test below leaves it out of the maximum column.
            gobjSyohn.mbln有効(intI) = CBool(.intFlag)

            .intColam = CInt(strData(3))        '開始カラム位置
            .intCheck = CInt(strData(4))        'チェックタイプ
            .intNumeric = CInt(strData(5))      '数値フィールドタイプ
            .intZero = CInt(strData(6))         'ゼロフィールドタイプ
            .intByte = CInt(strData(7))         'Ｂ/Ｙフィールドタイプ
            ' Only selected items (flag above zero) count toward the widest start column. Example:
            ' with the max at 80, flag 1 and column 120 raise it to 120, while the same record
            ' with flag 0 leaves it at 80. An equal column leaves it unchanged.
            If .intFlag > 0 Then                            '追加 -1999-09-10-
                If .intColam > gintOutMax_colam Then        'MAXカラムのカウント
                    gintOutMax_colam = .intColam
                End If
            End If
        End With


    End Sub

    ''' <summary>
    ''' Copies parts 1 to 30 of the header string, untrimmed, into the thirty name fields of
    ''' gudt帳票ヘッダー項目Data_Out(intI). Part 0 is ignored and any parts past 30 are dropped. Fewer than
    ''' 31 parts throws IndexOutOfRangeException part-way, after the earlier names have already been
    ''' overwritten.
    ''' </summary>
    Private Sub subOut帳票ヘッダー項目定義変換処理(ByVal strData() As String, ByVal intI As Integer) '9.09.16=

        With gudt帳票ヘッダー項目Data_Out(intI)
            .mstrHeaderNm1 = strData(1)
            .mstrHeaderNm2 = strData(2)
            .mstrHeaderNm3 = strData(3)
            .mstrHeaderNm4 = strData(4)
            .mstrHeaderNm5 = strData(5)
            .mstrHeaderNm6 = strData(6)
            .mstrHeaderNm7 = strData(7)
            .mstrHeaderNm8 = strData(8)
            .mstrHeaderNm9 = strData(9)
            .mstrHeaderNm10 = strData(10)
            .mstrHeaderNm11 = strData(11)
            .mstrHeaderNm12 = strData(12)
            .mstrHeaderNm13 = strData(13)
            .mstrHeaderNm14 = strData(14)
            .mstrHeaderNm15 = strData(15)
            .mstrHeaderNm16 = strData(16)
            .mstrHeaderNm17 = strData(17)
            .mstrHeaderNm18 = strData(18)
            .mstrHeaderNm19 = strData(19)
            .mstrHeaderNm20 = strData(20)
            .mstrHeaderNm21 = strData(21)
            .mstrHeaderNm22 = strData(22)
            .mstrHeaderNm23 = strData(23)
            .mstrHeaderNm24 = strData(24)
            .mstrHeaderNm25 = strData(25)
            .mstrHeaderNm26 = strData(26)
            .mstrHeaderNm27 = strData(27)
            .mstrHeaderNm28 = strData(28)
            .mstrHeaderNm29 = strData(29)
            .mstrHeaderNm30 = strData(30)

        End With

    End Sub

End Class
