' Validates one comma-separated input line and loads it into row intLine of gudtSYOHN. Each field
' is matched to the item definitions in gudt項目Data_In by column number. Numeric, zero and byte
' checks then run in that order, and the field is either stored or error markers are written
' through items 190 and 191. The row is then counted in gintOK_Co or gintNG_Co. The numeric check
' must come first because the later checks call CLng on the data.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports System.Text
Imports GrapeCity.ActiveReports

Partial Public Class mFrmH1286MT
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' ファイルデータ単位の処理
    ''' </summary>
    ''' <param name="strData">ファイルデータ</param>
    ''' <param name="intLine">行No</param>
    ''' <returns>True:変換成功、False:変換失敗</returns>
    ''' <remarks></remarks>
    Private Function FncCSV_Data_処理(ByVal strData As String, _
                                ByVal intLine As Integer) As Boolean

        ' Plain Split does no quote handling, so a quoted field that contains a comma becomes two
        ' entries.
        Dim strWork() As String
        Dim i As Integer
        Dim j As Integer

        Dim blnValid As Boolean           '妥当性チェック

        blnValid = True

        'レイアウト配列初期化
        ReDim Preserve gudtSYOHN(intLine)

        'CSVデータ初期化
        SubGobjSyohn_New(intLine)

        '変更元
        strWork = Split(strData, ",")

        'JANコード自動採番
        If gudt項目Data_In(3).intSyohnAuto = 1 Then
            gudtSYOHN(intLine).mlngCD = 0
            ' The company is set on gobjSyohn before FncAuto_JAN_Get runs, so the numbering call
            ' sees gintIni会社.
            With gobjSyohn
                '会社
                .mintKaisya = gintIni会社
                gudtSYOHN(intLine).mlngCD = _
                                       .FncAuto_JAN_Get(gintJAN_Head)
            End With
        End If

        ' Fields are 0-based here, while intColam is 1-based, hence i + 1. The line needs at least
        ' gintInMax_colam fields, or strWork(i) throws IndexOutOfRangeException.
        For i = 0 To gintInMax_colam - 1

            'CSVﾌｧｲﾙ設定値のDataPointerを求める
            For j = 2 To 100
                ' Active items (intFlag = 1) from entries 2 to 100 are scanned. The scan does not
                ' stop at the first match, so two items mapped to the same column each receive
                ' that field.
                If gudt項目Data_In(j).intFlag = 1 Then
                    If gudt項目Data_In(j).intColam = i + 1 Then

                        'Pointer発見

                        '妥当性チェック及びデータセット処理
                        If FncCSV_Data_Check_Main(intLine, _
                                                  j, _
                                                  Trim(strWork(i))) = False Then
                            blnValid = False
                            Exit For
                        End If
                    End If
                End If
            Next
            ' Exit For above leaves only the item loop, so this test is what ends the column loop.
            If blnValid = False Then
                Exit For
            End If
        Next

        'OK/NG件数カウント
        If gudtSYOHN(intLine).mintERR = 0 Then
            ' The OK/NG tally reads the row's mintERR, not blnValid, so it reflects whatever error
            ' state FncCSV_Data_Set recorded for the row.
            gintOK_Co = gintOK_Co + 1
        Else
            gintNG_Co = gintNG_Co + 1
        End If

        Return blnValid

    End Function
    ''' <summary>
    '''     チェック条件が適切かを判断し
    '''     適切でない場合、データのエラー処理を行う
    ''' </summary>
    ''' <param name="intLine">行番号</param>
    ''' <param name="intXml">項目テーブルのポインタ</param>
    ''' <param name="strData">データ</param>
    ''' <returns>True:チェック成功
    '''          False:チェック失敗</returns>
    ''' <remarks></remarks>
    Private Function FncCSV_Data_Check_Main(ByVal intLine As Integer, _
                                            ByVal intXml As Integer, _
                                            ByVal strData As String) As Boolean
        Dim blnreturn As Boolean
        Dim intNumeric As Integer
        Dim intZero As Integer
        Dim intByte As Integer

        Dim strName As String

        ' blnreturn stays True on every path. A failed check is recorded instead by writing "1" to
        ' item 190 and the item name plus (N), (Z) or (B) to item 191, and the field value itself
        ' is not stored.
        blnreturn = True

        strName = Trim(gudt項目Data_In(intXml).strName)

        intNumeric = gudt項目Data_In(intXml).intNumeric
        intZero = gudt項目Data_In(intXml).intZero
        intByte = gudt項目Data_In(intXml).intByte

        ' In VB, = Nothing also matches an empty string. An empty field therefore becomes " " for
        ' text items and "0" for numeric items, and the blank then counts as 1 Shift_JIS byte.
        If strData = Nothing Then
            If intNumeric = 0 Then
                strData = " "
            Else
                strData = "0"
            End If
        End If


        '数値チェック
        If FncNumeric_check(strData, intNumeric) = True Then
            '0チェック
            If FncZero_check(strData, intZero, intNumeric) = True Then
                'バイトチェック
                If FncByte_check(strData, intByte, intNumeric) = True Then
                    'OK 'データセット
                    FncCSV_Data_Set(intLine, intXml, strData)
                Else
                    'Byte NG
                    FncCSV_Data_Set(intLine, 190, "1")
                    FncCSV_Data_Set(intLine, 191, strName & "(B)")
                End If
            Else
                'zero NG
                FncCSV_Data_Set(intLine, 190, "1")
                FncCSV_Data_Set(intLine, 191, strName & "(Z)")
            End If
        Else
            '数値 NG
            FncCSV_Data_Set(intLine, 190, "1")
            FncCSV_Data_Set(intLine, 191, strName & "(N)")
        End If

        Return blnreturn

    End Function
    ''' <summary>
    '''     数値チェック
    ''' </summary>
    ''' <param name="strData">データ</param>
    ''' <param name="intNumeric">0:文字型、1:数値型</param>
    ''' <returns>True:チェック成功
    '''          False:チェック失敗</returns>
    ''' <remarks></remarks>
    Private Function FncNumeric_check(ByVal strData As String, _
                                      ByVal intNumeric As Integer) As Boolean
        Dim blnreturn As Boolean

        blnreturn = True

        ' Text items (intNumeric 0) always pass. Numeric items go through IsNumeric, so "1.5"
        ' passes here.
        If intNumeric = 1 Then
            If IsNumeric(strData) = True Then
                'OK
            Else
                blnreturn = False
            End If
        End If

        Return blnreturn

    End Function
    ''' <summary>
    '''     0チェック
    ''' </summary>
    ''' <param name="strData">データ</param>
    ''' <param name="intZero">0:ゼロOK、1:ゼロ不可</param>
    ''' <param name="intNumeric">0:文字型、1:数値型</param>
    ''' <returns>True:チェック成功
    '''          False:チェック失敗</returns>
    ''' <remarks></remarks>
    Private Function FncZero_check(ByVal strData As String, _
                                     ByVal intZero As Integer, _
                                      ByVal intNumeric As Integer) As Boolean

        Dim blnreturn As Boolean

        blnreturn = True

        ' This runs only after FncNumeric_check has passed, so CLng gets a numeric string. CLng
        ' rounds, so "0.4" becomes 0 and is rejected when intZero is 1.
        If intNumeric = 1 AndAlso intZero = 1 Then
            If CLng(strData) = 0 Then
                blnreturn = False
            End If
        End If

        Return blnreturn
    End Function
    ''' <summary>
    '''     Byteチェック
    ''' </summary>
    ''' <param name="strData">データ</param>
    ''' <param name="intByte">byte数</param>
    ''' <param name="intnumeric">0:文字型、1:数値型</param>
    ''' <returns>True:チェック成功
    '''          False:チェック失敗</returns>
    ''' <remarks></remarks>
    Private Function FncByte_check(ByVal strData As String, _
                                     ByVal intByte As Integer, _
                                     ByVal intnumeric As Integer) As Boolean

        Dim blnreturn As Boolean

        Dim intGetByteCount As Integer
        Dim lngNumer As Long

        blnreturn = True

        If intnumeric = 0 Then
            ' Length is counted in Shift_JIS bytes. With intByte 4, "ABCD" (4 bytes) passes, but
            ' three full-width characters (6 bytes) fail.
            intGetByteCount = Encoding.GetEncoding("Shift_JIS").GetByteCount(strData)
            If intGetByteCount > intByte Then
                blnreturn = False
            End If
        Else
            ' For numeric items intByte acts as a digit count: intByte 5 gives 10^5 - 1 = 99999,
            ' so "100000" fails. Only the upper bound is compared, so negative values pass.
            lngNumer = CLng(10 ^ intByte - 1)
            If CLng(strData) > lngNumer Then
                blnreturn = False
            End If
        End If


        Return blnreturn
    End Function

End Class
