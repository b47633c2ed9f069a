' Maps one CSV field of an imported row onto the product work record gudtSYOHN(intLine) and
' validates it along the way. The caller passes the row index, the column's item number and the
' raw text. The item number chooses which record member gets the trimmed text, and the definition
' table gudt項目Data_In supplies the item name used in messages and the flag that turns master
' lookups on. A failed check never stops the import: it sets the row's mintERR and appends a
' fragment to mstrErr, so the caller reads those members once all columns of the row are
' processed.
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document

Partial Public Class mFrmH1286MT
    Inherits System.Windows.Forms.Form
#Region "Fnc CSVデータ項目セット処理"
    '********************************************************************************
    '*  処理概要･･･ＣＳＶデータのセット処理（項目別処理）                          *
    '*  引き数　について次に示す。                                                  *
    '*        intLine : 取込行                                                      *
    '*        intXml  : 項目番号                                                    *
    '*        strData : 読込データ                                                  *
    '*  返り値　：　正常     -> True                                                 *
    '********************************************************************************
    Private Function FncCSV_Data_Set(ByVal intLine As Integer, ByVal intXml As Integer, ByVal strData As String) As Boolean

        ' Stays True on every path; problems are reported only through the row's mintERR and
        ' mstrErr members, never through this return value.
        Dim blnRtn As Boolean = True                                     '関数戻り値

        ' Item name from the definition table; it heads each error fragment and stays empty for
        ' item numbers 190 and above.
        Dim strW As String = ""
        ' Check flag from the definition table; only the value 1 turns on the master lookups
        ' below.
        Dim intChk As Integer = 0

        ' Reset so that the control items 190 and 191, which skip the table read, see a flag of 0
        ' and run no lookup.
        intChk = 0
        ' The definition table is read only for item numbers below 190, so the control items never
        ' index it.
        If intXml < 190 Then
            strW = Trim(gudt項目Data_In(intXml).strName)
            intChk = gudt項目Data_In(intXml).intCheck
        End If

        ' Every assignment goes to the row chosen by intLine, so gudtSYOHN must already hold that
        ' index. Error members build up across calls for the same line, so one row can collect
        ' several fragments.
        With gudtSYOHN(intLine)
            '==================================================
            '   ＣＳＶデータ取込用領域場セット
            '==================================================
            Select Case intXml
                Case 2              '店舗
                    ' The fragment appends the stored value after the item name. For example,
                    ' store 12 under item name X gives ",X(12)", and the result starts with a
                    ' comma even when mstrErr was empty.
                    .mintTENPO = Trim(strData)
                    ' The store lookup runs only when the definition flag is 1; with any other
                    ' flag the value is kept without a check.
                    If intChk = 1 Then
                        If FncTenpo_Check(.mintTENPO) = False Then
                            .mintERR = 1
                            .mstrErr = .mstrErr & "," & strW & "(" & .mintTENPO & ")"
                        End If
                    End If
                Case 3              'ＣＤ
                    .mlngCD = Trim(strData)
                    ' The code is loaded into the shared gobjJan input before fncＪＡＮ_Chk runs, so
                    ' the order of these two steps matters. This JAN check ignores intChk and runs
                    ' on every call.
                    gobjJan.mlngInJAN = .mlngCD
                    'ＪＡＮチェック
                    If gobjJan.fncＪＡＮ_Chk = False Then
                        .mintERR = 1
                        .mstrErr = .mstrErr & "," & strW & "(" & .mlngCD & ")"
                    End If
                Case 4              'ＳＣＤ
                    .mlngSCD = Trim(strData)
                    ' Reuses the shared gobjJan input and overwrites the code left there by item
                    ' 3, so gobjJan holds whichever code was set last.
                    gobjJan.mlngInJAN = .mlngSCD
                    'ＪＡＮチェック
                    If gobjJan.fncＪＡＮ_Chk = False Then
                        .mintERR = 1
                        .mstrErr = .mstrErr & "," & strW & "(" & .mlngSCD & ")"
                    End If
                Case 5              '商品名
                    ' Name, kana and spec text are stored as trimmed text with no validation.
                    .mstrNM = Trim(strData)
                Case 6              'カナ
                    .mstrKANA = Trim(strData)
                Case 7              '規格
                    .mstrKIKAKU = Trim(strData)
                Case 8              '部門
                    .mintBUMON = Trim(strData)
                    If intChk = 1 Then
                        ' Department lookup, on the same flag-controlled pattern as the store
                        ' check.
                        If FncBumon_Check(.mintBUMON) = False Then
                            .mintERR = 1
                            .mstrErr = .mstrErr & "," & strW & "(" & .mintBUMON & ")"
                        End If
                    End If
                Case 9              'ＭＫ
                    .mintMAKER = Trim(strData)
                    If intChk = 1 Then
                        ' Maker lookup. Item 12 later reads the maker value stored here.
                        If FncMaker_Check(.mintMAKER) = False Then
                            .mintERR = 1
                            .mstrErr = .mstrErr & "," & strW & "(" & .mintMAKER & ")"
                        End If
                    End If
                Case 10             'ＣＬＡＳＳ
                    .mintCLASS = Trim(strData)
                    If intChk = 1 Then
                        If FncClass_Check(.mintCLASS) = False Then
                            .mintERR = 1
                            .mstrErr = .mstrErr & "," & strW & "(" & .mintCLASS & ")"
                        End If
                    End If
                Case 11             '個別
                    .mintREPOT = Trim(strData)
                Case 12             '品番
                    .mstrHINBAN = Trim(strData)
                    If intChk = 1 Then
                        ' The part-number check is keyed by maker too and reads .mintMAKER, which
                        ' item 9 sets. If item 12 arrives before item 9 for this row, the check
                        ' uses whatever maker value the row already held.
                        If FncHinban_Check(.mintMAKER, .mstrHINBAN) = False Then
                            .mintERR = 1
                            .mstrErr = .mstrErr & "," & strW & "(" & .mstrHINBAN & ")"
                        End If
                    End If
                Case 13             'ｶﾗｰ
                    .mstrCOLOR = Trim(strData)
                Case 14             'サイズ
                    .mstrSSIZE = Trim(strData)
                Case 15             '売上消費税率
                    .mintURITAX = Trim(strData)
                    ' Accepts only the codes 0, 1, 2 and 9, whatever intChk is. A value of 3, for
                    ' instance, fails and appends the item name followed by "(C)" rather than the
                    ' value.
                    If .mintURITAX = 0 Or .mintURITAX = 1 _
                            Or .mintURITAX = 2 Or .mintURITAX = 9 Then
                    Else
                        .mintERR = 1
                        .mstrErr = .mstrErr & "," & strW & "(C)"
                    End If
                Case 16             '仕入消費税率
                    .mintSIRTAX = Trim(strData)
                    ' Uses the same fixed code set as the sales tax item and also runs without
                    ' regard to intChk.
                    If .mintSIRTAX = 0 Or .mintSIRTAX = 1 _
                            Or .mintSIRTAX = 2 Or .mintSIRTAX = 9 Then
                    Else
                        .mintERR = 1
                        .mstrErr = .mstrErr & "," & strW & "(C)"
                    End If
                Case 17             '委託区分
                    .mintITAK = Trim(strData)
                Case 18             '値設定区分
                    .mintSETKUB = Trim(strData)
                    ' Only 0 or 1 passes, again with no check of the definition flag.
                    If .mintSETKUB = 0 Or .mintSETKUB = 1 Then
                    Else
                        .mintERR = 1
                        .mstrErr = .mstrErr & "," & strW & "(C)"
                    End If
                Case 19             'Ｎ区分1
                    .mintNKUBN1 = Trim(strData)
                Case 20             'Ｎ区分2
                    .mintNKUBN2 = Trim(strData)
                Case 21             'パック倍数
                    .mintPBAISU = Trim(strData)
                Case 22             '混在
                    .mintMIX = Trim(strData)
                Case 23             '短期品番区分
                    .mintTANABAN = Trim(strData)
                Case 24             '担当者
                    .mlngTANTO = Trim(strData)
                    If intChk = 1 Then
                        ' Staff lookup, run only when the definition flag is 1.
                        If FncTanto_Check(.mlngTANTO) = False Then
                            .mintERR = 1
                            .mstrErr = .mstrErr & "," & strW & "(" & .mlngTANTO & ")"
                        End If
                    End If
                Case 25             '出庫区分
                    .mintSYUKYU = Trim(strData)
                    If intChk = 1 Then
                        ' FncSName_Check takes a table code as its first argument and the value as
                        ' its second; this item uses table code 21.
                        If FncSName_Check(21, .mintSYUKYU) = False Then
                            .mintERR = 1
                            .mstrErr = .mstrErr & "," & strW & "(" & .mintSYUKYU & ")"
                        End If
                    End If
                Case 26             '同数
                    ' Quantities and amounts such as this one are stored with no range check
                    ' unless a lookup follows in the same Case.
                    .mdecDOSUU = Trim(strData)
                Case 27             '容量
                    .mdecYOURYOU = Trim(strData)
                    If intChk = 1 Then
                        ' The value is converted with CType to Integer before the lookup. VB
                        ' rounds half to even here, so 2.5 is looked up as 2 and 3.5 as 4, while
                        ' the error fragment shows the unconverted value.
                        If FncSName_Check(17, CType(.mdecYOURYOU, Integer)) = False Then
                            .mintERR = 1
                            .mstrErr = .mstrErr & "," & strW & "(" & .mdecYOURYOU & ")"
                        End If
                    End If
                Case 28             '入数
                    .mdecIRISUU = Trim(strData)
                Case 29             '単位
                    .mintTANI = Trim(strData)
                Case 30             '定価
                    .mdecTEIKA = Trim(strData)
                Case 31             '移動金額
                    .mdecIDKIN = Trim(strData)
                Case 32             '仕入区分
                    .mintSIIRE = Trim(strData)
                    If intChk = 1 Then
                        ' FncSiire_Check also serves items 41 and 46, which carry the same kind of
                        ' classification in other members.
                        If FncSiire_Check(.mintSIIRE) = False Then
                            .mintERR = 1
                            .mstrErr = .mstrErr & "," & strW & "(" & .mintSIIRE & ")"
                        End If
                    End If
                Case 33             '旧売上数
                    .mdecUKINS = Trim(strData)
                Case 34             '旧売上
                    .mdecUKIN = Trim(strData)
                Case 35             '旧粗利数
                    .mdecDKINS = Trim(strData)
                Case 36             '旧粗利額
                    .mdecDKIN = Trim(strData)
                Case 37             '売上数
                    .mdecTUKINS = Trim(strData)
                Case 38             '売上
                    .mdecTUKIN = Trim(strData)
                Case 39             '粗利数
                    .mdecTDKINS = Trim(strData)
                Case 40             '粗利額
                    .mdecTDKIN = Trim(strData)
                Case 41             '1前仕入区分
                    .mintSIIRE1 = Trim(strData)
                    If intChk = 1 Then
                        If FncSiire_Check(.mintSIIRE1) = False Then
                            .mintERR = 1
                            .mstrErr = .mstrErr & "," & strW & "(" & .mintSIIRE1 & ")"
                        End If
                    End If
                Case 42             '1前売上数
                    .mdecUKINS1 = Trim(strData)
                Case 43             '1前売上
                    .mdecUKIN1 = Trim(strData)
                Case 44             '1前粗利数
                    .mdecDKINS1 = Trim(strData)
                Case 45             '1前粗利額
                    .mdecDKIN1 = Trim(strData)
                Case 46             '2前仕入区分
                    .mintSIIRE2 = Trim(strData)
                    If intChk = 1 Then
                        If FncSiire_Check(.mintSIIRE2) = False Then
                            .mintERR = 1
                            .mstrErr = .mstrErr & "," & strW & "(" & .mintSIIRE2 & ")"
                        End If
                    End If
                Case 47             '2前売上数
                    .mdecUKINS2 = Trim(strData)
                Case 48             '2前売上
                    .mdecUKIN2 = Trim(strData)
                Case 49             '2前粗利数
                    .mdecDKINS2 = Trim(strData)
                Case 50             '2前粗利額
                    .mdecDKIN2 = Trim(strData)
                Case 51             '1月前在庫金額
                    .mdecKUKIN1 = Trim(strData)
                Case 52             '2月前在庫金額
                    .mdecKUKIN2 = Trim(strData)
                Case 53             '3月前在庫金額
                    .mdecKUKIN3 = Trim(strData)
                Case 54             '売上ランクアップ日付
                    .mintUDATE = Trim(strData)
                    If intChk = 1 Then
                        ' Date items append "(DATE)" instead of the value, so the message names
                        ' the field but not the rejected date.
                        If FncDate_Check(.mintUDATE) = False Then
                            .mintERR = 1
                            .mstrErr = .mstrErr & "," & strW & "(DATE)"
                        End If
                    End If
                Case 55             '特売店蒯E始日
                    .mintSSDATE = Trim(strData)
                    If intChk = 1 Then
                        If FncDate_Check(.mintSSDATE) = False Then
                            .mintERR = 1
                            .mstrErr = .mstrErr & "," & strW & "(DATE)"
                        End If
                    End If
                Case 56             '特売店蒯E終日
                    .mintESDATE = Trim(strData)
                    If intChk = 1 Then
                        If FncDate_Check(.mintESDATE) = False Then
                            .mintERR = 1
                            .mstrErr = .mstrErr & "," & strW & "(DATE)"
                        End If
                    End If
                Case 57             '色番号
                    .mintCOLONO = Trim(strData)
                    If intChk = 1 Then
                        ' Color numbers are checked against table code 8 and size numbers against
                        ' table code 6.
                        If FncSName_Check(8, .mintCOLONO) = False Then
                            .mintERR = 1
                            .mstrErr = .mstrErr & "," & strW & "(" & .mintCOLONO & ")"
                        End If
                    End If
                Case 58             'サイズNo
                    .mintSIZENO = Trim(strData)
                    If intChk = 1 Then
                        If FncSName_Check(6, .mintSIZENO) = False Then
                            .mintERR = 1
                            .mstrErr = .mstrErr & "," & strW & "(" & .mintSIZENO & ")"
                        End If
                    End If
                Case 59             '季節
                    .mintKISETU = Trim(strData)
                    If intChk = 1 Then
                        ' Season values are checked against table code 3.
                        If FncSName_Check(3, .mintKISETU) = False Then
                            .mintERR = 1
                            .mstrErr = .mstrErr & "," & strW & "(" & .mintKISETU & ")"
                        End If
                    End If
                Case 60             '原価設定区分
                    .mintGENKA = Trim(strData)
                Case 61             'プレゼント管理
                    .mintPRES = Trim(strData)
                Case 62             '企画コード1
                    .mintKIKAKCD1 = Trim(strData)
                    If intChk = 1 Then
                        ' The six planning codes, items 62 to 67, are checked against table codes
                        ' 61 to 66 in the same order.
                        If FncSName_Check(61, .mintKIKAKCD1) = False Then
                            .mintERR = 1
                            .mstrErr = .mstrErr & "," & strW & "(" & .mintKIKAKCD1 & ")"
                        End If
                    End If
                Case 63             '企画コード2
                    .mintKIKAKCD2 = Trim(strData)
                    If intChk = 1 Then
                        If FncSName_Check(62, .mintKIKAKCD2) = False Then
                            .mintERR = 1
                            .mstrErr = .mstrErr & "," & strW & "(" & .mintKIKAKCD2 & ")"
                        End If
                    End If
                Case 64             '企画コード3
                    .mintKIKAKCD3 = Trim(strData)
                    If intChk = 1 Then
                        If FncSName_Check(63, .mintKIKAKCD3) = False Then
                            .mintERR = 1
                            .mstrErr = .mstrErr & "," & strW & "(" & .mintKIKAKCD3 & ")"
                        End If
                    End If
                Case 65             '企画コード4
                    .mintKIKAKCD4 = Trim(strData)
                    If intChk = 1 Then
                        If FncSName_Check(64, .mintKIKAKCD4) = False Then
                            .mintERR = 1
                            .mstrErr = .mstrErr & "," & strW & "(" & .mintKIKAKCD4 & ")"
                        End If
                    End If
                Case 66             '企画コード5
                    .mintKIKAKCD5 = Trim(strData)
                    If intChk = 1 Then
                        If FncSName_Check(65, .mintKIKAKCD5) = False Then
                            .mintERR = 1
                            .mstrErr = .mstrErr & "," & strW & "(" & .mintKIKAKCD5 & ")"
                        End If
                    End If
                Case 67             '企画コード6
                    .mintKIKAKCD6 = Trim(strData)
                    If intChk = 1 Then
                        If FncSName_Check(66, .mintKIKAKCD6) = False Then
                            .mintERR = 1
                            .mstrErr = .mstrErr & "," & strW & "(" & .mintKIKAKCD6 & ")"
                        End If
                    End If
                Case 68             '表示品区分1
                    .mintHINKUBN1 = Trim(strData)
                Case 69             '表示品区分2
                    .mintHINKUBN2 = Trim(strData)
                    If intChk = 1 Then
                        ' The first display-item class, set by item 68, is passed as the table
                        ' code, so the second class is checked against the table chosen by the
                        ' first. Item 68 must already be stored for this row.
                        If FncSName_Check(.mintHINKUBN1, .mintHINKUBN2) = False Then
                            .mintERR = 1
                            .mstrErr = .mstrErr & "," & strW & "(" & .mintHINKUBN2 & ")"
                        End If
                    End If
                Case 70             '事務用個数
                    .mdecZKOSU = Trim(strData)
                Case 71             '事務用単価
                    .mdecZDKEI = Trim(strData)
                Case 72             '事務用売価額
                    .mdecZUKEI = Trim(strData)
                Case 73             '発注開始日
                    ' This date is kept as text and gets no FncDate_Check, unlike the other date
                    ' items.
                    .mstrOPEN1 = Trim(strData)
                Case 74             '緊急区分
                    .mintKINKYU = Trim(strData)
                    ' The emergency class accepts 0 through 4 only, and this check runs on every
                    ' call.
                    If .mintKINKYU = 0 Or .mintKINKYU = 1 _
                            Or .mintKINKYU = 2 Or .mintKINKYU = 3 _
                            Or .mintKINKYU = 4 Then
                    Else
                        .mintERR = 1
                        .mstrErr = .mstrErr & "," & strW & "(C)"
                    End If
                Case 75             '緊急発動日
                    .mintKDATE = Trim(strData)
                    If intChk = 1 Then
                        If FncDate_Check(.mintKDATE) = False Then
                            ' This date, and items 96 and 97, set mintERR to 9 where the other
                            ' checks set 1. The message fragment is built the same way.
                            .mintERR = 9
                            .mstrErr = .mstrErr & "," & strW & "(DATE)"
                        End If
                    End If
                Case 76             '補充金額1（個数）
                    ' Items 76 to 95 alternate between an amount member and its S-suffixed partner
                    ' across ten slots, and all are stored with no checks.
                    .mdecHUkin1 = Trim(strData)
                Case 77             '補充金額1（個数）
                    .mdecHUkin1S = Trim(strData)
                Case 78             '補充金額2（個数）
                    .mdecHUkin2 = Trim(strData)
                Case 79             '補充金額2（個数）
                    .mdecHUkin2S = Trim(strData)
                Case 80             '補充金額3（個数）
                    .mdecHUkin3 = Trim(strData)
                Case 81             '補充金額3（個数）
                    .mdecHUkin3S = Trim(strData)
                Case 82             '補充金額4（個数）
                    .mdecHUkin4 = Trim(strData)
                Case 83             '補充金額4（個数）
                    .mdecHUkin4S = Trim(strData)
                Case 84             '補充金額5（個数）
                    .mdecHUkin5 = Trim(strData)
                Case 85             '補充金額5（個数）
                    .mdecHUkin5S = Trim(strData)
                Case 86             '補充金額6（個数）
                    .mdecHUkin6 = Trim(strData)
                Case 87             '補充金額6（個数）
                    .mdecHUkin6S = Trim(strData)
                Case 88             '補充金額7（個数）
                    .mdecHUkin7 = Trim(strData)
                Case 89             '補充金額7（個数)
                    .mdecHUkin7S = Trim(strData)
                Case 90             '補充金額8（個数）
                    .mdecHUkin8 = Trim(strData)
                Case 91             '補充金額8（個数）
                    .mdecHUkin8S = Trim(strData)
                Case 92             '補充金額9（個数）
                    .mdecHUkin9 = Trim(strData)
                Case 93             '補充金額9（個数)
                    .mdecHUkin9S = Trim(strData)
                Case 94             '補充金額10（個数）
                    .mdecHUkin10 = Trim(strData)
                Case 95             '補充金額10（個数）
                    .mdecHUkin10S = Trim(strData)
                Case 96             '補充対象日付
                    .mintHTDATE = Trim(strData)
                    If intChk = 1 Then
                        ' The replenishment target date follows the same rule as item 75: a
                        ' failure sets 9 and appends "(DATE)".
                        If FncDate_Check(.mintHTDATE) = False Then
                            .mintERR = 9
                            .mstrErr = .mstrErr & "," & strW & "(DATE)"
                        End If
                    End If
                Case 97             '終売日
                    .mintSMDATE = Trim(strData)
                    If intChk = 1 Then
                        ' The end-of-sale date follows the same error-code-9 rule as items 75 and
                        ' 96.
                        If FncDate_Check(.mintSMDATE) = False Then
                            .mintERR = 9
                            .mstrErr = .mstrErr & "," & strW & "(DATE)"
                        End If
                    End If

                ' Item 190 sets error 1 on the row but adds no message text and leaves all data
                ' members unchanged.
                Case 190            ' エラー項目
                    '(F/P)エラーが存在する場合はエラー情報を残して処理を抜けます。
                    .mintERR = 1
                ' Item 191 appends the raw, untrimmed strData after a comma, so a caller can pass
                ' a ready-made message. No item name comes before it, because strW is empty for
                ' this item number.
                Case 191
                    .mstrErr = .mstrErr & "," & strData
            End Select

        End With

        ' Callers get True whatever was recorded on the row, so they must read mintERR and mstrErr
        ' to learn the outcome.
        Return blnRtn

    End Function
#End Region


End Class
