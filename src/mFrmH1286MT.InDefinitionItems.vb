' Reads the input screen definition held in mXml画面定義_In, where each entry is a comma-separated
' string, and copies its fields into the global item table gudt項目Data_In, the report header table
' gudt帳票ヘッダー項目Data_In and several title, flag and printer globals. subInXml_to_項目Data sets the
' order: it takes the titles and line flags first, then passes each item string with a fixed table
' index to subIn各項目定義変換処理. That routine stores eight fields per item, mirrors the enabled flag
' into gobjSyohn.mbln有効 and raises gintInMax_colam to the largest column of any enabled item. The
' report header string goes to subIn帳票ヘッダー項目定義変換処理, which copies thirty names. Because every index
' is hard-coded, the global tables must already accept indexes 0 to 97 and header slot 0 before
' this runs.
Option Explicit On
Option Strict On

Imports GrapeCity.ActiveReports


Partial Public Class mFrmH1286MT
    Inherits System.Windows.Forms.Form


#Region "画面用変数"
    ' ＸＭＬ定義

#End Region

#Region "XML RW関数"

    ''' <summary>
    ''' Fills the item table from the screen definition in a fixed sequence. Slot 0 holds the title
    ''' entry, slots 2 through 74 hold the fixed items, and slots 75 through 97 hold the optional
    ''' ones. Slot 1 is never written here. The column maximum is reset only after slot 0 is filled,
    ''' so it counts items from slot 2 onward.
    ''' </summary>
    Public Sub subInXml_to_項目Data()

        Dim strXml As String()

        gudt項目Data_In(0).intColam = 14

        ' Field 1 of the split string is the value used and is trimmed. A string with fewer than
        ' two comma-separated fields makes strXml(1) throw IndexOutOfRangeException.
        strXml = Split(mXml画面定義_In.Xml名称, ",")
        gstrInH1286MTTitle = Trim(strXml(1))

        ' Only field 1 of the title string is kept here. The same string is parsed again below as
        ' the full definition for item slot 0.
        strXml = Split(mXml画面定義_In.Xmlタイトル, ",")
        gInHeaderTitle = Trim(strXml(1))

        ' Field 2 goes through CInt, so a non-numeric value throws InvalidCastException before
        ' gstrIn種別 is set from field 1.
        strXml = Split(mXml画面定義_In.Xml種別, ",")
        gintIn1LineFlag = CInt(strXml(2))
        gstrIn種別 = Trim(strXml(1))

        ' From the header string, only the integer in field 2 is used.
        strXml = Split(mXml画面定義_In.Xmlヘダー, ",")
        gintIn2LineFlag = CInt(strXml(2))

        ' The title entry is stored in slot 0 by the general item converter, so it must have at
        ' least eight fields with numeric values in fields 2 to 7.
        strXml = Split(mXml画面定義_In.Xmlタイトル, ",")
        subIn各項目定義変換処理(strXml, 0)

        ' The reset comes after slot 0 so the title's column does not count toward the maximum.
        ' Example: enabled items at columns 3, 12 and 7 plus a disabled item at column 20 leave
        ' gintInMax_colam at 12.
        gintInMax_colam = 0

        ' Each fixed entry goes to the next slot in order, from store at 2 to emergency
        ' registration at 74. Every one of these entries must exist and have eight fields, because
        ' none is checked for Nothing.
        strXml = Split(mXml画面定義_In.Xml店舗, ",")
        subIn各項目定義変換処理(strXml, 2)

        strXml = Split(mXml画面定義_In.Xml商品, ",")
        subIn各項目定義変換処理(strXml, 3)

        strXml = Split(mXml画面定義_In.Xmlサブ, ",")
        subIn各項目定義変換処理(strXml, 4)

        strXml = Split(mXml画面定義_In.Xml漢字, ",")
        subIn各項目定義変換処理(strXml, 5)

        strXml = Split(mXml画面定義_In.Xmlカナ, ",")
        subIn各項目定義変換処理(strXml, 6)

        strXml = Split(mXml画面定義_In.Xml規格, ",")
        subIn各項目定義変換処理(strXml, 7)

        strXml = Split(mXml画面定義_In.Xml部門, ",")
        subIn各項目定義変換処理(strXml, 8)

        strXml = Split(mXml画面定義_In.Xmlメーカー, ",")
        subIn各項目定義変換処理(strXml, 9)

        strXml = Split(mXml画面定義_In.Xmlクラス, ",")
        subIn各項目定義変換処理(strXml, 10)

        strXml = Split(mXml画面定義_In.Xmlレポ, ",")
        subIn各項目定義変換処理(strXml, 11)

        strXml = Split(mXml画面定義_In.Xml品番, ",")
        subIn各項目定義変換処理(strXml, 12)

        strXml = Split(mXml画面定義_In.Xmlカラー, ",")
        subIn各項目定義変換処理(strXml, 13)

        strXml = Split(mXml画面定義_In.Xmlサイズ, ",")
        subIn各項目定義変換処理(strXml, 14)

        strXml = Split(mXml画面定義_In.Xml税売上, ",")
        subIn各項目定義変換処理(strXml, 15)

        strXml = Split(mXml画面定義_In.Xml税仕入, ",")
        subIn各項目定義変換処理(strXml, 16)

        strXml = Split(mXml画面定義_In.Xml委託, ",")
        subIn各項目定義変換処理(strXml, 17)

        strXml = Split(mXml画面定義_In.Xmlセット, ",")
        subIn各項目定義変換処理(strXml, 18)

        strXml = Split(mXml画面定義_In.Xml値引1, ",")
        subIn各項目定義変換処理(strXml, 19)

        strXml = Split(mXml画面定義_In.Xml値引2, ",")
        subIn各項目定義変換処理(strXml, 20)

        strXml = Split(mXml画面定義_In.Xmlポイント, ",")
        subIn各項目定義変換処理(strXml, 21)

        strXml = Split(mXml画面定義_In.Xmlミックス, ",")
        subIn各項目定義変換処理(strXml, 22)

        strXml = Split(mXml画面定義_In.Xml棚番, ",")
        subIn各項目定義変換処理(strXml, 23)

        strXml = Split(mXml画面定義_In.Xml担当者, ",")
        subIn各項目定義変換処理(strXml, 24)

        strXml = Split(mXml画面定義_In.Xml酒級, ",")
        subIn各項目定義変換処理(strXml, 25)

        strXml = Split(mXml画面定義_In.Xml度数, ",")
        subIn各項目定義変換処理(strXml, 26)

        strXml = Split(mXml画面定義_In.Xml容量, ",")
        subIn各項目定義変換処理(strXml, 27)

        strXml = Split(mXml画面定義_In.Xml入り数, ",")
        subIn各項目定義変換処理(strXml, 28)

        strXml = Split(mXml画面定義_In.Xml単位, ",")
        subIn各項目定義変換処理(strXml, 29)

        strXml = Split(mXml画面定義_In.Xml定価, ",")
        subIn各項目定義変換処理(strXml, 30)

        strXml = Split(mXml画面定義_In.Xml移動平均, ",")
        subIn各項目定義変換処理(strXml, 31)

        strXml = Split(mXml画面定義_In.Xml仕入先, ",")
        subIn各項目定義変換処理(strXml, 32)

        strXml = Split(mXml画面定義_In.Xml売価込, ",")
        subIn各項目定義変換処理(strXml, 33)

        strXml = Split(mXml画面定義_In.Xml売価, ",")
        subIn各項目定義変換処理(strXml, 34)

        strXml = Split(mXml画面定義_In.Xml原価込, ",")
        subIn各項目定義変換処理(strXml, 35)

        strXml = Split(mXml画面定義_In.Xml原価, ",")
        subIn各項目定義変換処理(strXml, 36)

        strXml = Split(mXml画面定義_In.Xml特売価込, ",")
        subIn各項目定義変換処理(strXml, 37)

        strXml = Split(mXml画面定義_In.Xml特売価, ",")
        subIn各項目定義変換処理(strXml, 38)

        strXml = Split(mXml画面定義_In.Xml特原価込, ",")
        subIn各項目定義変換処理(strXml, 39)

        strXml = Split(mXml画面定義_In.Xml特原価, ",")
        subIn各項目定義変換処理(strXml, 40)

        strXml = Split(mXml画面定義_In.Xml仕入先1, ",")
        subIn各項目定義変換処理(strXml, 41)

        strXml = Split(mXml画面定義_In.Xml売価1込, ",")
        subIn各項目定義変換処理(strXml, 42)

        strXml = Split(mXml画面定義_In.Xml売価1, ",")
        subIn各項目定義変換処理(strXml, 43)

        strXml = Split(mXml画面定義_In.Xml原価1込, ",")
        subIn各項目定義変換処理(strXml, 44)

        strXml = Split(mXml画面定義_In.Xml原価1, ",")
        subIn各項目定義変換処理(strXml, 45)

        strXml = Split(mXml画面定義_In.Xml仕入先2, ",")
        subIn各項目定義変換処理(strXml, 46)

        strXml = Split(mXml画面定義_In.Xml売価2込, ",")
        subIn各項目定義変換処理(strXml, 47)

        strXml = Split(mXml画面定義_In.Xml売価2, ",")
        subIn各項目定義変換処理(strXml, 48)

        strXml = Split(mXml画面定義_In.Xml原価2込, ",")
        subIn各項目定義変換処理(strXml, 49)

        strXml = Split(mXml画面定義_In.Xml原価2, ",")
        subIn各項目定義変換処理(strXml, 50)

        strXml = Split(mXml画面定義_In.Xml顧客単価1, ",")
        subIn各項目定義変換処理(strXml, 51)

        strXml = Split(mXml画面定義_In.Xml顧客単価2, ",")
        subIn各項目定義変換処理(strXml, 52)

        strXml = Split(mXml画面定義_In.Xml顧客単価3, ",")
        subIn各項目定義変換処理(strXml, 53)

        strXml = Split(mXml画面定義_In.Xml最終売上, ",")
        subIn各項目定義変換処理(strXml, 54)

        strXml = Split(mXml画面定義_In.Xml最初仕入, ",")
        subIn各項目定義変換処理(strXml, 55)

        strXml = Split(mXml画面定義_In.Xml最終仕入, ",")
        subIn各項目定義変換処理(strXml, 56)

        strXml = Split(mXml画面定義_In.Xmlカラー番, ",")
        subIn各項目定義変換処理(strXml, 57)

        strXml = Split(mXml画面定義_In.Xmlサイズ番, ",")
        subIn各項目定義変換処理(strXml, 58)

        strXml = Split(mXml画面定義_In.Xml季節, ",")
        subIn各項目定義変換処理(strXml, 59)

        strXml = Split(mXml画面定義_In.Xml原価金額, ",")
        subIn各項目定義変換処理(strXml, 60)

        strXml = Split(mXml画面定義_In.Xmlプレス, ",")
        subIn各項目定義変換処理(strXml, 61)

        strXml = Split(mXml画面定義_In.Xml企画1, ",")
        subIn各項目定義変換処理(strXml, 62)

        strXml = Split(mXml画面定義_In.Xml企画2, ",")
        subIn各項目定義変換処理(strXml, 63)

        strXml = Split(mXml画面定義_In.Xml企画3, ",")
        subIn各項目定義変換処理(strXml, 64)

        strXml = Split(mXml画面定義_In.Xml企画4, ",")
        subIn各項目定義変換処理(strXml, 65)

        strXml = Split(mXml画面定義_In.Xml企画5, ",")
        subIn各項目定義変換処理(strXml, 66)

        strXml = Split(mXml画面定義_In.Xml企画6, ",")
        subIn各項目定義変換処理(strXml, 67)

        strXml = Split(mXml画面定義_In.Xml品番1, ",")
        subIn各項目定義変換処理(strXml, 68)

        strXml = Split(mXml画面定義_In.Xml品番2, ",")
        subIn各項目定義変換処理(strXml, 69)

        strXml = Split(mXml画面定義_In.Xml在庫数量, ",")
        subIn各項目定義変換処理(strXml, 70)

        strXml = Split(mXml画面定義_In.Xml在庫下代, ",")
        subIn各項目定義変換処理(strXml, 71)

        strXml = Split(mXml画面定義_In.Xml在庫上代, ",")
        subIn各項目定義変換処理(strXml, 72)

        strXml = Split(mXml画面定義_In.Xml自由1, ",")
        subIn各項目定義変換処理(strXml, 73)

        strXml = Split(mXml画面定義_In.Xml緊急登録, ",")
        subIn各項目定義変換処理(strXml, 74)

        ' In Visual Basic, comparing a String to Nothing is also true for an empty string. So when
        ' the settlement-date entry is absent or empty, slots 75 to 97 are handed to
        ' subInXml75_To_97_SET as a whole. Otherwise each optional entry is checked on its own.
        If mXml画面定義_In.Xml決済日付 = Nothing Then
            subInXml75_To_97_SET()
        Else

            strXml = Split(mXml画面定義_In.Xml決済日付, ",")
            subIn各項目定義変換処理(strXml, 75)

            ' Each optional entry is converted only when present, so a missing one leaves its slot
            ' as it was. Customer price N goes to slot 74 + 2N: entry 1 to slot 76 and entry 10 to
            ' slot 94.
            If mXml画面定義_In.Xml顧客売価1 = Nothing Then
            Else
                strXml = Split(mXml画面定義_In.Xml顧客売価1, ",")
                subIn各項目定義変換処理(strXml, 76)
            End If


            If mXml画面定義_In.Xml顧客売価2 = Nothing Then
            Else
                strXml = Split(mXml画面定義_In.Xml顧客売価2, ",")
                subIn各項目定義変換処理(strXml, 78)
            End If

            If mXml画面定義_In.Xml顧客売価3 = Nothing Then
            Else
                strXml = Split(mXml画面定義_In.Xml顧客売価3, ",")
                subIn各項目定義変換処理(strXml, 80)
            End If

            If mXml画面定義_In.Xml顧客売価4 = Nothing Then
            Else
                strXml = Split(mXml画面定義_In.Xml顧客売価4, ",")
                subIn各項目定義変換処理(strXml, 82)
            End If

            If mXml画面定義_In.Xml顧客売価5 = Nothing Then
            Else
                strXml = Split(mXml画面定義_In.Xml顧客売価5, ",")
                subIn各項目定義変換処理(strXml, 84)
            End If


            If mXml画面定義_In.Xml顧客売価6 = Nothing Then
            Else
                strXml = Split(mXml画面定義_In.Xml顧客売価6, ",")
                subIn各項目定義変換処理(strXml, 86)
            End If

            If mXml画面定義_In.Xml顧客売価7 = Nothing Then
            Else
                strXml = Split(mXml画面定義_In.Xml顧客売価7, ",")
                subIn各項目定義変換処理(strXml, 88)
            End If

            If mXml画面定義_In.Xml顧客売価8 = Nothing Then
            Else
                strXml = Split(mXml画面定義_In.Xml顧客売価8, ",")
                subIn各項目定義変換処理(strXml, 90)
            End If

            If mXml画面定義_In.Xml顧客売価9 = Nothing Then
            Else
                strXml = Split(mXml画面定義_In.Xml顧客売価9, ",")
                subIn各項目定義変換処理(strXml, 92)
            End If

            If mXml画面定義_In.Xml顧客売価10 = Nothing Then
            Else
                strXml = Split(mXml画面定義_In.Xml顧客売価10, ",")
                subIn各項目定義変換処理(strXml, 94)
            End If

            ' The S variant of customer price N goes to the odd slot right after its plain entry,
            ' 75 + 2N: 1S to slot 77 and 10S to slot 95. Running these after the plain entries
            ' does not affect the result, because every slot is different and the column maximum
            ' does not depend on order.
            If mXml画面定義_In.Xml顧客売価1S = Nothing Then
            Else
                strXml = Split(mXml画面定義_In.Xml顧客売価1S, ",")
                subIn各項目定義変換処理(strXml, 77)
            End If

            If mXml画面定義_In.Xml顧客売価2S = Nothing Then
            Else
                strXml = Split(mXml画面定義_In.Xml顧客売価2S, ",")
                subIn各項目定義変換処理(strXml, 79)
            End If

            If mXml画面定義_In.Xml顧客売価3S = Nothing Then
            Else
                strXml = Split(mXml画面定義_In.Xml顧客売価3S, ",")
                subIn各項目定義変換処理(strXml, 81)
            End If

            If mXml画面定義_In.Xml顧客売価4S = Nothing Then
            Else
                strXml = Split(mXml画面定義_In.Xml顧客売価4S, ",")
                subIn各項目定義変換処理(strXml, 83)
            End If

            If mXml画面定義_In.Xml顧客売価5S = Nothing Then
            Else
                strXml = Split(mXml画面定義_In.Xml顧客売価5S, ",")
                subIn各項目定義変換処理(strXml, 85)
            End If

            If mXml画面定義_In.Xml顧客売価6S = Nothing Then
            Else
                strXml = Split(mXml画面定義_In.Xml顧客売価6S, ",")
                subIn各項目定義変換処理(strXml, 87)
            End If
            If mXml画面定義_In.Xml顧客売価7S = Nothing Then
            Else
                strXml = Split(mXml画面定義_In.Xml顧客売価7S, ",")
                subIn各項目定義変換処理(strXml, 89)
            End If

            If mXml画面定義_In.Xml顧客売価8S = Nothing Then
            Else
                strXml = Split(mXml画面定義_In.Xml顧客売価8S, ",")
                subIn各項目定義変換処理(strXml, 91)
            End If

            If mXml画面定義_In.Xml顧客売価9S = Nothing Then
            Else
                strXml = Split(mXml画面定義_In.Xml顧客売価9S, ",")
                subIn各項目定義変換処理(strXml, 93)
            End If

            If mXml画面定義_In.Xml顧客売価10S = Nothing Then
            Else
                strXml = Split(mXml画面定義_In.Xml顧客売価10S, ",")

                subIn各項目定義変換処理(strXml, 95)
            End If

            ' The release date fills slot 96 and the closing date fills slot 97, which are the
            ' last slots this method writes.
            If mXml画面定義_In.Xml発売日 = Nothing Then
            Else
                strXml = Split(mXml画面定義_In.Xml発売日, ",")

                subIn各項目定義変換処理(strXml, 96)
            End If

            If mXml画面定義_In.Xml締切日 = Nothing Then
            Else
                strXml = Split(mXml画面定義_In.Xml締切日, ",")

                subIn各項目定義変換処理(strXml, 97)
            End If


        End If

        ' The report header entry fills header slot 0. Its field 0 is ignored, and fields 1 to 30
        ' are required.
        strXml = Split(mXml画面定義_In.Xml帳票ヘッダーA, ",")
        subIn帳票ヘッダー項目定義変換処理(strXml, 0)

        ' The printer name is copied as a whole string without splitting or trimming.
        gstrPrinterNm = mXml画面定義_In.Xmlプリンター
    End Sub

    ''' <summary>
    ''' Stores one comma-separated item definition in slot intI. Field 0 goes to strDummy, 1 to the
    ''' name (untrimmed), 2 to the enable flag, 3 to the column, 4 to the check value, 5 to the
    ''' numeric value, 6 to the zero value and 7 to the byte count. Fewer than eight fields throws
    ''' IndexOutOfRangeException. A non-numeric value in fields 2 to 7 throws InvalidCastException,
    ''' and any fields already written to the slot stay changed.
    ''' </summary>
    Private Sub subIn各項目定義変換処理(ByVal strData() As String, ByVal intI As Integer)

        gudt項目Data_In(intI).strDummy = strData(0)
        gudt項目Data_In(intI).strName = strData(1)
        gudt項目Data_In(intI).intFlag = CInt(strData(2))
        ' Any non-zero flag enables the item in gobjSyohn, negative values included. The column
        ' maximum below, however, only considers flags greater than zero.
        gobjSyohn.mbln有効(intI) = If(gudt項目Data_In(intI).intFlag = 0, False, True)

        gudt項目Data_In(intI).intColam = CInt(strData(3))
        gudt項目Data_In(intI).intCheck = CInt(strData(4))
        gudt項目Data_In(intI).intNumeric = CInt(strData(5))
        gudt項目Data_In(intI).intZero = CInt(strData(6))
        gudt項目Data_In(intI).intByte = CInt(strData(7))

        ' Example: with gintInMax_colam at 9, an item with flag 1 and column 15 raises it to 15.
        ' The same item with flag 0 or -1 leaves it at 9.
        If gudt項目Data_In(intI).intFlag > 0 Then
            If gudt項目Data_In(intI).intColam > gintInMax_colam Then
                gintInMax_colam = gudt項目Data_In(intI).intColam
            End If

        End If
    End Sub
    ''' <summary>
    ''' Copies header names from fields 1 to 30 into mstrHeaderNm1 through mstrHeaderNm30 of slot
    ''' intI. Field 0 is skipped and nothing is trimmed. A string with fewer than 31 fields throws
    ''' IndexOutOfRangeException partway through, leaving the names assigned before that point in
    ''' place.
    ''' </summary>
    Private Sub subIn帳票ヘッダー項目定義変換処理(ByVal strData() As String, ByVal intI As Integer)

        gudt帳票ヘッダー項目Data_In(intI).mstrHeaderNm1 = strData(1)
        gudt帳票ヘッダー項目Data_In(intI).mstrHeaderNm2 = strData(2)
        gudt帳票ヘッダー項目Data_In(intI).mstrHeaderNm3 = strData(3)
        gudt帳票ヘッダー項目Data_In(intI).mstrHeaderNm4 = strData(4)
        gudt帳票ヘッダー項目Data_In(intI).mstrHeaderNm5 = strData(5)
        gudt帳票ヘッダー項目Data_In(intI).mstrHeaderNm6 = strData(6)
        gudt帳票ヘッダー項目Data_In(intI).mstrHeaderNm7 = strData(7)
        gudt帳票ヘッダー項目Data_In(intI).mstrHeaderNm8 = strData(8)
        gudt帳票ヘッダー項目Data_In(intI).mstrHeaderNm9 = strData(9)
        gudt帳票ヘッダー項目Data_In(intI).mstrHeaderNm10 = strData(10)

        gudt帳票ヘッダー項目Data_In(intI).mstrHeaderNm11 = strData(11)
        gudt帳票ヘッダー項目Data_In(intI).mstrHeaderNm12 = strData(12)
        gudt帳票ヘッダー項目Data_In(intI).mstrHeaderNm13 = strData(13)
        gudt帳票ヘッダー項目Data_In(intI).mstrHeaderNm14 = strData(14)
        gudt帳票ヘッダー項目Data_In(intI).mstrHeaderNm15 = strData(15)
        gudt帳票ヘッダー項目Data_In(intI).mstrHeaderNm16 = strData(16)
        gudt帳票ヘッダー項目Data_In(intI).mstrHeaderNm17 = strData(17)
        gudt帳票ヘッダー項目Data_In(intI).mstrHeaderNm18 = strData(18)
        gudt帳票ヘッダー項目Data_In(intI).mstrHeaderNm19 = strData(19)
        gudt帳票ヘッダー項目Data_In(intI).mstrHeaderNm20 = strData(20)

        gudt帳票ヘッダー項目Data_In(intI).mstrHeaderNm21 = strData(21)
        gudt帳票ヘッダー項目Data_In(intI).mstrHeaderNm22 = strData(22)
        gudt帳票ヘッダー項目Data_In(intI).mstrHeaderNm23 = strData(23)
        gudt帳票ヘッダー項目Data_In(intI).mstrHeaderNm24 = strData(24)
        gudt帳票ヘッダー項目Data_In(intI).mstrHeaderNm25 = strData(25)
        gudt帳票ヘッダー項目Data_In(intI).mstrHeaderNm26 = strData(26)
        gudt帳票ヘッダー項目Data_In(intI).mstrHeaderNm27 = strData(27)
        gudt帳票ヘッダー項目Data_In(intI).mstrHeaderNm28 = strData(28)
        gudt帳票ヘッダー項目Data_In(intI).mstrHeaderNm29 = strData(29)
        gudt帳票ヘッダー項目Data_In(intI).mstrHeaderNm30 = strData(30)
    End Sub

#End Region

End Class
