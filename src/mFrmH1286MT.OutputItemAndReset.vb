' Turns one row of the global gudtSYOHN data into text, one field at a time, by item number, and
' resets the form's labels, counters, store selection, function keys and progress bar. It also
' declares XmlData, a structure of string settings. FncItem_Get reads only gudtSYOHN and keeps no
' state of its own. sub画面初期化 reads the global In and Out titles, flags and type strings, and
' writes them to the screen. Neither method calls the other.
Option Strict Off
Option Explicit On

Imports System.Data.OleDb
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Export.Pdf
Imports cntFkeyPanel
Imports cntHaedPanel
Imports H1286MT.ModH1286MT_Main

Partial Public Class mFrmH1286MT
    Inherits System.Windows.Forms.Form

    '----------------------------------------------------------------------------------------------------
    '   項目セット
    '   <in>    IntLine :行数
    '           intJ:項目数
    '   <brt>   STRING  :項目内容
    '----------------------------------------------------------------------------------------------------
    Private Function FncItem_Get(ByVal intLine As Integer, ByVal intJ As Integer) As String
        ' The result starts as an empty string, so any item number with no Case, such as 0, 1 or
        ' 98 and above, returns "" rather than raising an error. intLine is used directly as the
        ' index into gudtSYOHN with no range check here, so the caller must pass a valid row.
        FncItem_Get = ""

        ' Item numbers run without gaps from 2 to 97, one field each. Numeric fields use the "0"
        ' pattern (whole number, no grouping, so 1234 gives "1234"). Amounts with cents use "0.00"
        ' (always two decimals). Text fields use Trim.
        Select Case intJ
            Case 2
                FncItem_Get = Format(gudtSYOHN(intLine).mintTENPO, "0")
            Case 3
                FncItem_Get = Format(gudtSYOHN(intLine).mlngCD, "0")
            Case 4
                FncItem_Get = Format(gudtSYOHN(intLine).mlngSCD, "0")
            Case 5
                ' Trim removes leading and trailing spaces, so padding on stored text never
                ' reaches the output; a field of only spaces becomes "".
                FncItem_Get = Trim(gudtSYOHN(intLine).mstrNM)
            Case 6
                FncItem_Get = Trim(gudtSYOHN(intLine).mstrKANA)
            Case 7
                FncItem_Get = Trim(gudtSYOHN(intLine).mstrKIKAKU)
            Case 8
                FncItem_Get = Format(gudtSYOHN(intLine).mintBUMON, "0")
            Case 9
                FncItem_Get = Format(gudtSYOHN(intLine).mintMAKER, "0")
            Case 10
                FncItem_Get = Format(gudtSYOHN(intLine).mintCLASS, "0")
            Case 11
                FncItem_Get = Format(gudtSYOHN(intLine).mintREPOT, "0")
            Case 12
                FncItem_Get = Trim(gudtSYOHN(intLine).mstrHINBAN)
            Case 13
                FncItem_Get = Trim(gudtSYOHN(intLine).mstrCOLOR)
            Case 14
                FncItem_Get = Trim(gudtSYOHN(intLine).mstrSSIZE)
            Case 15
                FncItem_Get = Format(gudtSYOHN(intLine).mintURITAX, "0")
            Case 16
                FncItem_Get = Format(gudtSYOHN(intLine).mintSIRTAX, "0")
            Case 17
                FncItem_Get = Format(gudtSYOHN(intLine).mintITAK, "0")
            Case 18
                FncItem_Get = Format(gudtSYOHN(intLine).mintSETKUB, "0")
            Case 19
                FncItem_Get = Format(gudtSYOHN(intLine).mintNKUBN1, "0")
            Case 20
                FncItem_Get = Format(gudtSYOHN(intLine).mintNKUBN2, "0")
            Case 21
                FncItem_Get = Format(gudtSYOHN(intLine).mintPBAISU, "0")
            Case 22
                FncItem_Get = Format(gudtSYOHN(intLine).mintMIX, "0")
            Case 23
                FncItem_Get = Format(gudtSYOHN(intLine).mintTANABAN, "0")
            Case 24
                ' The value goes through CInt before formatting, so anything outside the Integer
                ' range raises OverflowException instead of producing text.
                FncItem_Get = Format(CInt(gudtSYOHN(intLine).mlngTANTO), "0")
            Case 25
                FncItem_Get = Format(gudtSYOHN(intLine).mintSYUKYU, "0")
            Case 26
                ' Format with "0" on a decimal rounds to a whole number rather than cutting off
                ' the fraction, so 12.6 gives "13"; only items that use "0.00" keep cents.
                FncItem_Get = Format(gudtSYOHN(intLine).mdecDOSUU, "0")
            Case 27
                ' "0.00" always writes exactly two decimals, padding and rounding as needed, so
                ' 1.5 becomes "1.50" and 0 becomes "0.00".
                FncItem_Get = Format(gudtSYOHN(intLine).mdecYOURYOU, "0.00")
            Case 28
                FncItem_Get = Format(gudtSYOHN(intLine).mdecIRISUU, "0")
            Case 29
                FncItem_Get = Format(gudtSYOHN(intLine).mintTANI, "0")
            Case 30
                ' CInt rounds first, and it rounds halves to the even number (100.5 gives "100",
                ' 101.5 gives "102"). This can differ by one from items that rely on Format alone.
                ' Values above the Integer range overflow.
                FncItem_Get = Format(CInt(gudtSYOHN(intLine).mdecTEIKA), "0")
            Case 31
                FncItem_Get = Format(gudtSYOHN(intLine).mdecIDKIN, "0.00")
            Case 32
                FncItem_Get = Format(gudtSYOHN(intLine).mintSIIRE, "0")
            Case 33
                FncItem_Get = Format(gudtSYOHN(intLine).mdecUKINS, "0")
            Case 34
                FncItem_Get = Format(gudtSYOHN(intLine).mdecUKIN, "0")
            Case 35
                FncItem_Get = Format(gudtSYOHN(intLine).mdecDKINS, "0.00")
            Case 36
                FncItem_Get = Format(gudtSYOHN(intLine).mdecDKIN, "0.00")
            Case 37
                FncItem_Get = Format(gudtSYOHN(intLine).mdecTUKINS, "0")
            Case 38
                FncItem_Get = Format(gudtSYOHN(intLine).mdecTUKIN, "0")
            Case 39
                FncItem_Get = Format(gudtSYOHN(intLine).mdecTDKINS, "0.00")
            Case 40
                FncItem_Get = Format(gudtSYOHN(intLine).mdecTDKIN, "0.00")
            Case 41
                FncItem_Get = Format(gudtSYOHN(intLine).mintSIIRE1, "0")
            Case 42
                ' Items 42, 43, 47, 48 and 51 to 53 also pass through CInt, so they share the
                ' half-to-even rounding and the Integer overflow limit of item 30.
                FncItem_Get = Format(CInt(gudtSYOHN(intLine).mdecUKINS1), "0")
            Case 43
                FncItem_Get = Format(CInt(gudtSYOHN(intLine).mdecUKIN1), "0")
            Case 44
                FncItem_Get = Format(gudtSYOHN(intLine).mdecDKINS1, "0.00")
            Case 45
                FncItem_Get = Format(gudtSYOHN(intLine).mdecDKIN1, "0.00")
            Case 46
                FncItem_Get = Format(gudtSYOHN(intLine).mintSIIRE2, "0")
            Case 47
                FncItem_Get = Format(CInt(gudtSYOHN(intLine).mdecUKINS2), "0")
            Case 48
                FncItem_Get = Format(CInt(gudtSYOHN(intLine).mdecUKIN2), "0")
            Case 49
                FncItem_Get = Format(gudtSYOHN(intLine).mdecDKINS2, "0.00")
            Case 50
                FncItem_Get = Format(gudtSYOHN(intLine).mdecDKIN2, "0.00")
            Case 51
                FncItem_Get = Format(CInt(gudtSYOHN(intLine).mdecKUKIN1), "0")
            Case 52
                FncItem_Get = Format(CInt(gudtSYOHN(intLine).mdecKUKIN2), "0")
            Case 53
                FncItem_Get = Format(CInt(gudtSYOHN(intLine).mdecKUKIN3), "0")
            Case 54
                FncItem_Get = Format(gudtSYOHN(intLine).mintUDATE, "0")
            Case 55
                FncItem_Get = Format(gudtSYOHN(intLine).mintSSDATE, "0")
            Case 56
                FncItem_Get = Format(gudtSYOHN(intLine).mintESDATE, "0")
            Case 57
                FncItem_Get = Format(gudtSYOHN(intLine).mintCOLONO, "0")
            Case 58
                FncItem_Get = Format(gudtSYOHN(intLine).mintSIZENO, "0")
            Case 59
                FncItem_Get = Format(gudtSYOHN(intLine).mintKISETU, "0")
            Case 60
                FncItem_Get = Format(gudtSYOHN(intLine).mintGENKA, "0")
            Case 61
                FncItem_Get = Format(gudtSYOHN(intLine).mintPRES, "0")
            Case 62
                FncItem_Get = Format(gudtSYOHN(intLine).mintKIKAKCD1, "0")
            Case 63
                FncItem_Get = Format(gudtSYOHN(intLine).mintKIKAKCD2, "0")
            Case 64
                FncItem_Get = Format(gudtSYOHN(intLine).mintKIKAKCD3, "0")
            Case 65
                FncItem_Get = Format(gudtSYOHN(intLine).mintKIKAKCD4, "0")
            Case 66
                FncItem_Get = Format(gudtSYOHN(intLine).mintKIKAKCD5, "0")
            Case 67
                FncItem_Get = Format(gudtSYOHN(intLine).mintKIKAKCD6, "0")
            Case 68
                FncItem_Get = Format(gudtSYOHN(intLine).mintHINKUBN1, "0")
            Case 69
                FncItem_Get = Format(gudtSYOHN(intLine).mintHINKUBN2, "0")
            Case 70
                ' CLng is used here instead of CInt, so values up to the Long range are accepted
                ' before formatting, with the same half-to-even rounding.
                FncItem_Get = Format(CLng(gudtSYOHN(intLine).mdecZKOSU), "0")
            Case 71
                FncItem_Get = Format(gudtSYOHN(intLine).mdecZDKEI, "0.00")
            Case 72
                FncItem_Get = Format(gudtSYOHN(intLine).mdecZUKEI, "0")
            Case 73
                FncItem_Get = Trim(gudtSYOHN(intLine).mstrOPEN1)
            Case 74
                FncItem_Get = Format(gudtSYOHN(intLine).mintKINKYU, "0")
            Case 75
                FncItem_Get = Format(gudtSYOHN(intLine).mintKDATE, "0")
            Case 76
                ' Items 76 to 95 come in pairs for k = 1 to 10. Item 74 + 2k is mdecHUkin k and
                ' item 75 + 2k is its S variant; for example, k = 3 gives items 80 and 81. All
                ' twenty are formatted with two decimals.
                FncItem_Get = Format(gudtSYOHN(intLine).mdecHUkin1, "0.00")
            Case 77
                FncItem_Get = Format(gudtSYOHN(intLine).mdecHUkin1S, "0.00")
            Case 78
                FncItem_Get = Format(gudtSYOHN(intLine).mdecHUkin2, "0.00")
            Case 79
                FncItem_Get = Format(gudtSYOHN(intLine).mdecHUkin2S, "0.00")
            Case 80
                FncItem_Get = Format(gudtSYOHN(intLine).mdecHUkin3, "0.00")
            Case 81
                FncItem_Get = Format(gudtSYOHN(intLine).mdecHUkin3S, "0.00")
            Case 82
                FncItem_Get = Format(gudtSYOHN(intLine).mdecHUkin4, "0.00")
            Case 83
                FncItem_Get = Format(gudtSYOHN(intLine).mdecHUkin4S, "0.00")
            Case 84
                FncItem_Get = Format(gudtSYOHN(intLine).mdecHUkin5, "0.00")
            Case 85
                FncItem_Get = Format(gudtSYOHN(intLine).mdecHUkin5S, "0.00")
            Case 86
                FncItem_Get = Format(gudtSYOHN(intLine).mdecHUkin6, "0.00")
            Case 87
                FncItem_Get = Format(gudtSYOHN(intLine).mdecHUkin6S, "0.00")
            Case 88
                FncItem_Get = Format(gudtSYOHN(intLine).mdecHUkin7, "0.00")
            Case 89
                FncItem_Get = Format(gudtSYOHN(intLine).mdecHUkin7S, "0.00")
            Case 90
                FncItem_Get = Format(gudtSYOHN(intLine).mdecHUkin8, "0.00")
            Case 91
                FncItem_Get = Format(gudtSYOHN(intLine).mdecHUkin8S, "0.00")
            Case 92
                FncItem_Get = Format(gudtSYOHN(intLine).mdecHUkin9, "0.00")
            Case 93
                FncItem_Get = Format(gudtSYOHN(intLine).mdecHUkin9S, "0.00")
            Case 94
                FncItem_Get = Format(gudtSYOHN(intLine).mdecHUkin10, "0.00")
            Case 95
                FncItem_Get = Format(gudtSYOHN(intLine).mdecHUkin10S, "0.00")
            Case 96
                FncItem_Get = Format(gudtSYOHN(intLine).mintHTDATE, "0")
            Case 97
                ' Item 97 is the highest number handled; the Select has no Case Else, so the
                ' default "" set at the top stays for anything beyond it.
                FncItem_Get = Format(gudtSYOHN(intLine).mintSMDATE, "0")
        End Select

    End Function

    '----------------------------------------------------------------------------------------------------
    '   画面初期化（ラベル、ファンクションキー、状態設定）
    '
    '----------------------------------------------------------------------------------------------------
    Public Sub sub画面初期化()
        'LABEL
        lblInTiTle.Text = Trim(gstrInH1286MTTitle)
        ' A flag counts as set only when it equals exactly 1; 0 or any other value shows the "no
        ' line" message.
        If gintIn1LineFlag = 1 Then
            ' An empty type string shows the shorter message without a type; otherwise the type
            ' text is joined into the sentence as it is, untrimmed.
            If gstrIn種別 = "" Then
                lblIn種別.Text = "種別の行があります。"
            Else
                lblIn種別.Text = "種別の行があります。種別は : " & gstrIn種別 & " です。 "
            End If
        Else
            lblIn種別.Text = "種別の行はありません。"
        End If
        ' The head-line label depends only on its own flag and is set whatever the type-line
        ' result was.
        If gintIn2LineFlag = 1 Then
            lblInヘッド.Text = "ヘッドの行があります。"
        Else
            lblInヘッド.Text = "ヘッドの行はありません。"
        End If
        ' The Out labels repeat the In logic exactly, but with the Out title, flags and type
        ' string, so the two sides can show different states.
        lblOutTitle.Text = Trim(gstrOutH1286MTTitle)
        If gintOut1LineFlag = 1 Then
            If gstrOut種別 = "" Then
                lblOut種別.Text = "種別の行があります。"
            Else
                lblOut種別.Text = "種別の行があります。種別は : " & gstrOut種別 & " です。 "
            End If
        Else
            lblOut種別.Text = "種別の行はありません。"
        End If
        If gintOut2LineFlag = 1 Then
            lblOutヘッド.Text = "ヘッドの行があります。"
        Else
            lblOutヘッド.Text = "ヘッドの行はありません。"
        End If

        ' The file name and every count and store label are blanked, so nothing from an earlier
        ' run stays on screen after a reset.
        txtCSV_File.Text = ""
        lblRead_Co.Text = ""
        lblOK_Co.Text = ""
        lblNG_Co.Text = ""
        lblTenpoNM.Text = ""
        lblSyori_Co.Text = ""
        lblTouroku_Co.Text = ""

        '店舗選択の設定
        gFrm店舗選択.mstr名称 = "対象店舗自由"
        ' mstr名称 on the shared gFrm店舗選択 form is assigned before subProc_Ｇ全解除 is called on it.
        gFrm店舗選択.subProc_Ｇ全解除()

        'ファンクションキーの設定
        Fkey(C_終了) = True : Fkey(C_中止) = True : Fkey(C_表示) = False : Fkey(C_印字) = False
        Fkey(C_ＰＤＦ) = False : Fkey(C_ＣＳＶ) = False : Fkey(C_読込) = False : Fkey(C_確認) = False
        Fkey(C_検索) = True : Fkey(C_実行) = False : Fkey(C_担当) = True
        Fkey(C_設定) = True : Fkey(C_In変更) = True : Fkey(C_In定義) = True : Fkey(C_Out変更) = True : Fkey(C_Out定義) = True
        subFkey_Function()

        'プログレスバーの設定
        CntFP.mcntFPstrMsg = ""
        ' The message is cleared before the display call with 5. Both progress values are then
        ' zeroed before the display call with 6, so that second call sees zeroes.
        CntFP.cntsubFP_Disp(5)      'プログレスバー
        CntFP.mcntFPintPbar(0) = 0
        CntFP.mcntFPintPbar(1) = 0
        CntFP.cntsubFP_Disp(6)      'プログレスバー

    End Sub

    '----------------------------------------------------
    'XMLファイルの構造定義
    '----------------------------------------------------
    Public Structure XmlData
        '出力項目・属性名
        Dim Xml名称 As String
        ''' <summary>
        ''' The title, type and header settings sit beside the name as plain strings; every field in
        ''' XmlData is String, so any numeric or flag setting read into it stays text until
        ''' converted.
        ''' </summary>
        Dim Xmlタイトル As String
        Dim Xml種別 As String
        Dim Xmlヘダー As String

        '添付ファイルの出力項目（共通項目）
        Dim Xml店舗 As String
        ''' <summary>
        ''' Counting Xml店舗 above, the 96 fields from Xml店舗 through Xml締切日 match in count the items 2
        ''' to 97 that FncItem_Get can return.
        ''' </summary>
        Dim Xml商品 As String
        Dim Xmlサブ As String
        Dim Xml漢字 As String
        Dim Xmlカナ As String
        Dim Xml規格 As String
        Dim Xml部門 As String
        Dim Xmlメーカー As String
        Dim Xmlクラス As String
        Dim Xmlレポ As String
        Dim Xml品番 As String
        Dim Xmlカラー As String
        Dim Xmlサイズ As String
        Dim Xml税売上 As String
        Dim Xml税仕入 As String
        Dim Xml委託 As String
        Dim Xmlセット As String
        Dim Xml値引1 As String
        Dim Xml値引2 As String
        Dim Xmlポイント As String
        Dim Xmlミックス As String
        Dim Xml棚番 As String
        Dim Xml担当者 As String
        Dim Xml酒級 As String
        Dim Xml度数 As String
        Dim Xml容量 As String
        Dim Xml入り数 As String
        Dim Xml単位 As String
        Dim Xml定価 As String
        Dim Xml移動平均 As String
        Dim Xml仕入先 As String
        Dim Xml売価込 As String
        Dim Xml売価 As String
        Dim Xml原価込 As String
        Dim Xml原価 As String
        Dim Xml特売価込 As String
        Dim Xml特売価 As String
        Dim Xml特原価込 As String
        Dim Xml特原価 As String
        Dim Xml仕入先1 As String
        Dim Xml売価1込 As String
        Dim Xml売価1 As String
        Dim Xml原価1込 As String
        Dim Xml原価1 As String
        Dim Xml仕入先2 As String
        Dim Xml売価2込 As String
        Dim Xml売価2 As String
        Dim Xml原価2込 As String
        Dim Xml原価2 As String
        Dim Xml顧客単価1 As String
        Dim Xml顧客単価2 As String
        Dim Xml顧客単価3 As String
        Dim Xml最終売上 As String
        Dim Xml最初仕入 As String
        Dim Xml最終仕入 As String
        Dim Xmlカラー番 As String
        Dim Xmlサイズ番 As String
        Dim Xml季節 As String
        Dim Xml原価金額 As String
        Dim Xmlプレス As String
        Dim Xml企画1 As String
        Dim Xml企画2 As String
        Dim Xml企画3 As String
        Dim Xml企画4 As String
        Dim Xml企画5 As String
        Dim Xml企画6 As String
        Dim Xml品番1 As String
        Dim Xml品番2 As String
        Dim Xml在庫数量 As String
        Dim Xml在庫下代 As String
        Dim Xml在庫上代 As String
        Dim Xml自由1 As String
        Dim Xml緊急登録 As String
        Dim Xml決済日付 As String
        Dim Xml顧客売価1 As String
        Dim Xml顧客売価2 As String
        Dim Xml顧客売価3 As String
        Dim Xml顧客売価4 As String
        Dim Xml顧客売価5 As String
        Dim Xml顧客売価6 As String
        Dim Xml顧客売価7 As String
        Dim Xml顧客売価8 As String
        Dim Xml顧客売価9 As String
        Dim Xml顧客売価10 As String
        Dim Xml顧客売価1S As String
        Dim Xml顧客売価2S As String
        Dim Xml顧客売価3S As String
        Dim Xml顧客売価4S As String
        Dim Xml顧客売価5S As String
        Dim Xml顧客売価6S As String
        Dim Xml顧客売価7S As String
        Dim Xml顧客売価8S As String
        Dim Xml顧客売価9S As String
        Dim Xml顧客売価10S As String
        Dim Xml発売日 As String
        Dim Xml締切日 As String
        ''' <summary>
        ''' These last two fields fall outside that count of 96 and have no matching item number in
        ''' FncItem_Get.
        ''' </summary>
        Dim Xml帳票ヘッダーA As String
        Dim Xmlプリンター As String
    End Structure

End Class
