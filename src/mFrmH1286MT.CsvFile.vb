' Handles this form's CSV work: exporting the product rows that carry an error, reading in a
' product CSV, and passing the screen's output-definition settings to a change dialog. An export
' goes from subＣＳＶ書出処理 through a shared save dialog on gobjCommDB. It then writes a title line, a
' column-header line and one line per flagged product row, each through pfcCSV_Write_Item. An
' import first picks a file in FncCSV検索処理, and FncCSV_File_Cheak checks the file's type and column
' counts and counts its data lines. FncCSV読込処理 then hands each data line to FncCSV_Data_処理.
' gintIn1LineFlag and gintIn2LineFlag set how many leading lines the check and the reader skip, so
' both must apply the same rule.
Imports H1286MT.ModH1286MT_Main
Imports H1286MT.mFrmH1286MT
Imports GrapeCity.ActiveReports

Imports System.IO
Imports System.Text


Partial Public Class mFrmH1286MT
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Copies each field of mXml画面定義_Out from this form into Frm変更 one at a time, then shows that
    ''' form modally. The copying has to finish before ShowDialog, because the dialog blocks until
    ''' closed. A field added to the definition is not passed on unless a line is added here.
    ''' </summary>
    Private Sub subFrm変更_Out(ByVal Frm変更 As FrmH1286MT_変更)
        '---------------------------------------------------------------------
        '　機能：呼び出し元の変数を呼ばれた変数にコップ
        '　引数：Frm変更 -IN/OUT
        '---------------------------------------------------------------------
        Frm変更.mXml画面定義_Out.Xml名称 = Me.mXml画面定義_Out.Xml名称
        Frm変更.mXml画面定義_Out.Xmlタイトル = Me.mXml画面定義_Out.Xmlタイトル
        Frm変更.mXml画面定義_Out.Xml種別 = Me.mXml画面定義_Out.Xml種別
        Frm変更.mXml画面定義_Out.Xmlヘダー = Me.mXml画面定義_Out.Xmlヘダー
        Frm変更.mXml画面定義_Out.Xml店舗 = Me.mXml画面定義_Out.Xml店舗
        Frm変更.mXml画面定義_Out.Xml商品 = Me.mXml画面定義_Out.Xml商品
        Frm変更.mXml画面定義_Out.Xmlサブ = Me.mXml画面定義_Out.Xmlサブ
        Frm変更.mXml画面定義_Out.Xml漢字 = Me.mXml画面定義_Out.Xml漢字
        Frm変更.mXml画面定義_Out.Xmlカナ = Me.mXml画面定義_Out.Xmlカナ
        Frm変更.mXml画面定義_Out.Xml規格 = Me.mXml画面定義_Out.Xml規格
        Frm変更.mXml画面定義_Out.Xml部門 = Me.mXml画面定義_Out.Xml部門
        Frm変更.mXml画面定義_Out.Xmlメーカー = Me.mXml画面定義_Out.Xmlメーカー
        Frm変更.mXml画面定義_Out.Xmlクラス = Me.mXml画面定義_Out.Xmlクラス
        Frm変更.mXml画面定義_Out.Xmlレポ = Me.mXml画面定義_Out.Xmlレポ
        Frm変更.mXml画面定義_Out.Xml品番 = Me.mXml画面定義_Out.Xml品番
        Frm変更.mXml画面定義_Out.Xmlカラー = Me.mXml画面定義_Out.Xmlカラー
        Frm変更.mXml画面定義_Out.Xmlサイズ = Me.mXml画面定義_Out.Xmlサイズ
        Frm変更.mXml画面定義_Out.Xml税売上 = Me.mXml画面定義_Out.Xml税売上
        Frm変更.mXml画面定義_Out.Xml税仕入 = Me.mXml画面定義_Out.Xml税仕入
        Frm変更.mXml画面定義_Out.Xml委託 = Me.mXml画面定義_Out.Xml委託
        Frm変更.mXml画面定義_Out.Xmlセット = Me.mXml画面定義_Out.Xmlセット
        Frm変更.mXml画面定義_Out.Xml値引1 = Me.mXml画面定義_Out.Xml値引1
        Frm変更.mXml画面定義_Out.Xml値引2 = Me.mXml画面定義_Out.Xml値引2
        Frm変更.mXml画面定義_Out.Xmlポイント = Me.mXml画面定義_Out.Xmlポイント
        Frm変更.mXml画面定義_Out.Xmlミックス = Me.mXml画面定義_Out.Xmlミックス
        Frm変更.mXml画面定義_Out.Xml棚番 = Me.mXml画面定義_Out.Xml棚番
        Frm変更.mXml画面定義_Out.Xml担当者 = Me.mXml画面定義_Out.Xml担当者
        Frm変更.mXml画面定義_Out.Xml酒級 = Me.mXml画面定義_Out.Xml酒級
        Frm変更.mXml画面定義_Out.Xml度数 = Me.mXml画面定義_Out.Xml度数
        Frm変更.mXml画面定義_Out.Xml容量 = Me.mXml画面定義_Out.Xml容量
        Frm変更.mXml画面定義_Out.Xml入り数 = Me.mXml画面定義_Out.Xml入り数
        Frm変更.mXml画面定義_Out.Xml単位 = Me.mXml画面定義_Out.Xml単位
        Frm変更.mXml画面定義_Out.Xml定価 = Me.mXml画面定義_Out.Xml定価
        Frm変更.mXml画面定義_Out.Xml移動平均 = Me.mXml画面定義_Out.Xml移動平均
        Frm変更.mXml画面定義_Out.Xml仕入先 = Me.mXml画面定義_Out.Xml仕入先
        Frm変更.mXml画面定義_Out.Xml売価込 = Me.mXml画面定義_Out.Xml売価込
        Frm変更.mXml画面定義_Out.Xml売価 = Me.mXml画面定義_Out.Xml売価
        Frm変更.mXml画面定義_Out.Xml原価込 = Me.mXml画面定義_Out.Xml原価込
        Frm変更.mXml画面定義_Out.Xml原価 = Me.mXml画面定義_Out.Xml原価
        Frm変更.mXml画面定義_Out.Xml特売価込 = Me.mXml画面定義_Out.Xml特売価込
        Frm変更.mXml画面定義_Out.Xml特売価 = Me.mXml画面定義_Out.Xml特売価
        Frm変更.mXml画面定義_Out.Xml特原価込 = Me.mXml画面定義_Out.Xml特原価込
        Frm変更.mXml画面定義_Out.Xml特原価 = Me.mXml画面定義_Out.Xml特原価
        Frm変更.mXml画面定義_Out.Xml仕入先1 = Me.mXml画面定義_Out.Xml仕入先1
        Frm変更.mXml画面定義_Out.Xml売価1込 = Me.mXml画面定義_Out.Xml売価1込
        Frm変更.mXml画面定義_Out.Xml売価1 = Me.mXml画面定義_Out.Xml売価1
        Frm変更.mXml画面定義_Out.Xml原価1込 = Me.mXml画面定義_Out.Xml原価1込
        Frm変更.mXml画面定義_Out.Xml原価1 = Me.mXml画面定義_Out.Xml原価1
        Frm変更.mXml画面定義_Out.Xml仕入先2 = Me.mXml画面定義_Out.Xml仕入先2
        Frm変更.mXml画面定義_Out.Xml売価2込 = Me.mXml画面定義_Out.Xml売価2込
        Frm変更.mXml画面定義_Out.Xml売価2 = Me.mXml画面定義_Out.Xml売価2
        Frm変更.mXml画面定義_Out.Xml原価2込 = Me.mXml画面定義_Out.Xml原価2込
        Frm変更.mXml画面定義_Out.Xml原価2 = Me.mXml画面定義_Out.Xml原価2
        Frm変更.mXml画面定義_Out.Xml顧客単価1 = Me.mXml画面定義_Out.Xml顧客単価1
        Frm変更.mXml画面定義_Out.Xml顧客単価2 = Me.mXml画面定義_Out.Xml顧客単価2
        Frm変更.mXml画面定義_Out.Xml顧客単価3 = Me.mXml画面定義_Out.Xml顧客単価3
        Frm変更.mXml画面定義_Out.Xml最終売上 = Me.mXml画面定義_Out.Xml最終売上
        Frm変更.mXml画面定義_Out.Xml最初仕入 = Me.mXml画面定義_Out.Xml最初仕入
        Frm変更.mXml画面定義_Out.Xml最終仕入 = Me.mXml画面定義_Out.Xml最終仕入
        Frm変更.mXml画面定義_Out.Xmlカラー番 = Me.mXml画面定義_Out.Xmlカラー番
        Frm変更.mXml画面定義_Out.Xmlサイズ番 = Me.mXml画面定義_Out.Xmlサイズ番
        Frm変更.mXml画面定義_Out.Xml季節 = Me.mXml画面定義_Out.Xml季節
        Frm変更.mXml画面定義_Out.Xml原価金額 = Me.mXml画面定義_Out.Xml原価金額
        Frm変更.mXml画面定義_Out.Xmlプレス = Me.mXml画面定義_Out.Xmlプレス
        Frm変更.mXml画面定義_Out.Xml企画1 = Me.mXml画面定義_Out.Xml企画1
        Frm変更.mXml画面定義_Out.Xml企画2 = Me.mXml画面定義_Out.Xml企画2
        Frm変更.mXml画面定義_Out.Xml企画3 = Me.mXml画面定義_Out.Xml企画3
        Frm変更.mXml画面定義_Out.Xml企画4 = Me.mXml画面定義_Out.Xml企画4
        Frm変更.mXml画面定義_Out.Xml企画5 = Me.mXml画面定義_Out.Xml企画5
        Frm変更.mXml画面定義_Out.Xml企画6 = Me.mXml画面定義_Out.Xml企画6
        Frm変更.mXml画面定義_Out.Xml品番1 = Me.mXml画面定義_Out.Xml品番1
        Frm変更.mXml画面定義_Out.Xml品番2 = Me.mXml画面定義_Out.Xml品番2
        Frm変更.mXml画面定義_Out.Xml在庫数量 = Me.mXml画面定義_Out.Xml在庫数量
        Frm変更.mXml画面定義_Out.Xml在庫下代 = Me.mXml画面定義_Out.Xml在庫下代
        Frm変更.mXml画面定義_Out.Xml在庫上代 = Me.mXml画面定義_Out.Xml在庫上代
        Frm変更.mXml画面定義_Out.Xml自由1 = Me.mXml画面定義_Out.Xml自由1
        Frm変更.mXml画面定義_Out.Xml緊急登録 = Me.mXml画面定義_Out.Xml緊急登録
        Frm変更.mXml画面定義_Out.Xml決済日付 = Me.mXml画面定義_Out.Xml決済日付
        Frm変更.mXml画面定義_Out.Xml顧客売価1 = Me.mXml画面定義_Out.Xml顧客売価1
        Frm変更.mXml画面定義_Out.Xml顧客売価2 = Me.mXml画面定義_Out.Xml顧客売価2
        Frm変更.mXml画面定義_Out.Xml顧客売価3 = Me.mXml画面定義_Out.Xml顧客売価3
        Frm変更.mXml画面定義_Out.Xml顧客売価4 = Me.mXml画面定義_Out.Xml顧客売価4
        Frm変更.mXml画面定義_Out.Xml顧客売価5 = Me.mXml画面定義_Out.Xml顧客売価5
        Frm変更.mXml画面定義_Out.Xml顧客売価6 = Me.mXml画面定義_Out.Xml顧客売価6
        Frm変更.mXml画面定義_Out.Xml顧客売価7 = Me.mXml画面定義_Out.Xml顧客売価7
        Frm変更.mXml画面定義_Out.Xml顧客売価8 = Me.mXml画面定義_Out.Xml顧客売価8
        Frm変更.mXml画面定義_Out.Xml顧客売価9 = Me.mXml画面定義_Out.Xml顧客売価9
        Frm変更.mXml画面定義_Out.Xml顧客売価10 = Me.mXml画面定義_Out.Xml顧客売価10
        Frm変更.mXml画面定義_Out.Xml顧客売価1S = Me.mXml画面定義_Out.Xml顧客売価1S
        Frm変更.mXml画面定義_Out.Xml顧客売価2S = Me.mXml画面定義_Out.Xml顧客売価2S
        Frm変更.mXml画面定義_Out.Xml顧客売価3S = Me.mXml画面定義_Out.Xml顧客売価3S
        Frm変更.mXml画面定義_Out.Xml顧客売価4S = Me.mXml画面定義_Out.Xml顧客売価4S
        Frm変更.mXml画面定義_Out.Xml顧客売価5S = Me.mXml画面定義_Out.Xml顧客売価5S
        Frm変更.mXml画面定義_Out.Xml顧客売価6S = Me.mXml画面定義_Out.Xml顧客売価6S
        Frm変更.mXml画面定義_Out.Xml顧客売価7S = Me.mXml画面定義_Out.Xml顧客売価7S
        Frm変更.mXml画面定義_Out.Xml顧客売価8S = Me.mXml画面定義_Out.Xml顧客売価8S
        Frm変更.mXml画面定義_Out.Xml顧客売価9S = Me.mXml画面定義_Out.Xml顧客売価9S
        Frm変更.mXml画面定義_Out.Xml顧客売価10S = Me.mXml画面定義_Out.Xml顧客売価10S
        Frm変更.mXml画面定義_Out.Xml発売日 = Me.mXml画面定義_Out.Xml発売日
        Frm変更.mXml画面定義_Out.Xml締切日 = Me.mXml画面定義_Out.Xml締切日
        Frm変更.mXml画面定義_Out.Xml帳票ヘッダーA = Me.mXml画面定義_Out.Xml帳票ヘッダーA
        Frm変更.mXml画面定義_Out.Xmlプリンター = Me.mXml画面定義_Out.Xmlプリンター
        Frm変更.ShowDialog()
        ' gblnSetFlag is read only after the modal dialog closes, and only a True value resets the
        ' screen through sub画面初期化; otherwise the current screen stays as it was.
        If (Frm変更.gblnSetFlag = True) Then
            Call sub画面初期化()
        End If
EXIT_FRM変更_Out:
        Exit Sub
    End Sub

    ''' <summary>
    ''' Runs the CSV export: it shows message 26, fills the save-dialog settings on gobjCommDB,
    ''' opens the dialog and then acts on the status it returns. Full-width and half-width spaces
    ''' are both stripped from gInHeaderTitle, so a title "A B" gives the dialog title "ABＣＳＶ書出し"
    ''' and the default name "AB_" plus gstrPGMID plus ".csv".
    ''' </summary>
    Private Sub subＣＳＶ書出処理()
        With gobjCommDB
            If .FncGET_MSG(26, 26) Then
                CntFP.mcntFPstrMsg = .mstrMsg_1
            End If
        End With
        CntFP.cntsubFP_Disp(5)
        'ダイアログに設定するタイトルを決定
        gobjCommDB.mstrCSV_Write_Title = Replace(Replace(gInHeaderTitle, "　", ""), " ", "") & "ＣＳＶ書出し"
        '初期値として表示するパスを設定する
        If gintIniCSV_WRITE_Last = 1 Then
            ' A value of 1 in gintIniCSV_WRITE_Last opens the dialog in the folder of the last
            ' complete export; any other value uses the configured default folder.
            gobjCommDB.mstrCSV_Write_Path = gstrIniCSV_WRITE_PATHLast
        Else
            gobjCommDB.mstrCSV_Write_Path = gstrIniCSV_WRITE_PATH
        End If
        '初期表示するファイル名を設定する
        gobjCommDB.mstrCSV_Write_Name = Replace(Replace(gInHeaderTitle, "　", ""), " ", "") & "_" & gstrPGMID & ".csv"
        'ﾌｧｲﾙフィルター設定
        gobjCommDB.mstrCSV_Write_Filter = "CSVファイル(*.csv)|*.CSV"
        gobjCommDB.mstrCSV_Write_Filter_Chk = ".CSV"
        'ﾌｧｲﾙ選択（共通）
        gobjCommDB.pfcCSV_Write_Main()
        ' Status 0 is a normal close, 1 a cancel and 2 an error; each non-zero case only shows its
        ' message (21, 23, or 20 for any other value) and writes nothing.
        Select Case gobjCommDB.mintCSV_Write_Status
            Case 0          '正常終了
                ' The header step must succeed before any item row is written; a failure in either
                ' step has already shown its own message box, and the remembered folder is then
                ' left unchanged.
                If fncCSV_Write_Head() = False Then
                Else        ''正常終了時は、CSVファイル出力完了メッセージ
                    If fncCSV_Write_Item() = False Then
                    Else
                        With gobjCommDB
                            If .FncGET_MSG(27, 27) Then
                                CntFP.mcntFPstrMsg = .mstrMsg_1
                            End If
                        End With
                        CntFP.cntsubFP_Disp(5)
                        ' Only a fully written export stores its folder for the next dialog.
                        gstrIniCSV_WRITE_PATHLast = gobjCommDB.mstrCSV_Write_Path
                    End If
                End If
            Case 1          '取消し
                With gobjCommDB
                    If .FncGET_MSG(21, 21) Then
                        CntFP.mcntFPstrMsg = .mstrMsg_1
                    End If
                    CntFP.cntsubFP_Disp(5)
                End With
            Case 2          'エラー発生
                With gobjCommDB
                    If .FncGET_MSG(23, 23) Then
                        CntFP.mcntFPstrMsg = .mstrMsg_1
                    End If
                    CntFP.cntsubFP_Disp(5)
                End With
            Case Else
                With gobjCommDB
                    If .FncGET_MSG(20, 20) Then
                        CntFP.mcntFPstrMsg = .mstrMsg_1
                    End If
                    CntFP.cntsubFP_Disp(5)
                End With
        End Select
    End Sub

    ''' <summary>
    ''' Writes the first line, the cleaned title followed by gstrPGMID in parentheses, then the
    ''' column-header line; it returns True only if both writes succeed.
    ''' </summary>
    Private Function fncCSV_Write_Head() As Boolean
        Dim strW As String = ""
        strW = Replace(Replace(gInHeaderTitle, "　", ""), " ", "") & "(" & gstrPGMID & ")" & vbCrLf
        ' This is the only write in the file that passes False as the second argument; every later
        ' line passes True.
        If gobjCommDB.pfcCSV_Write_Item(gstrPGMID, False, strW) = True Then
            If fncCSV_Write_Title() Then
                fncCSV_Write_Head = True
            Else
                fncCSV_Write_Head = False
            End If
        Else
            With gobjCommDB
                If .FncGET_MSG(20, 20) Then
                    MsgBox(.mstrMsg_1)
                End If
            End With
            fncCSV_Write_Head = False
        End If
    End Function

    ''' <summary>
    ''' Builds the column-header line from the names in gudt帳票ヘッダー項目Data_In(0) and writes it; a
    ''' failed write shows message 20 and returns False.
    ''' </summary>
    Private Function fncCSV_Write_Title() As Boolean
        Dim strW As String
        Dim strHeader(7) As String
        With gudt帳票ヘッダー項目Data_In(1)
            strHeader(1) = .mstrHeaderNm1
            strHeader(2) = .mstrHeaderNm2
            strHeader(3) = .mstrHeaderNm3
            strHeader(4) = .mstrHeaderNm4
            strHeader(5) = .mstrHeaderNm5
            strHeader(6) = .mstrHeaderNm6
            strHeader(7) = .mstrHeaderNm7
        End With
        strW = ""
        With gudt帳票ヘッダー項目Data_In(0)
            strW = strW & .mstrHeaderNm1 & ","  'カラム名
            ' The store and department columns are gated by the same flags, gudt項目Data_In(2) and
            ' gudt項目Data_In(8), that fncCSV_Write_Item uses, so headers and data keep their
            ' optional columns in step; changing one condition alone shifts the columns.
            If gudt項目Data_In(2).intFlag = 1 Then
                strW = strW & .mstrHeaderNm2 & ","  'カラム名
            End If
            If gudt項目Data_In(8).intFlag = 1 Then
                strW = strW & .mstrHeaderNm3 & ","  'カラム名
            End If
            strW = strW & .mstrHeaderNm4 & ","  'カラム名
            strW = strW & .mstrHeaderNm5 & "," & ","  'カラム名

            strW = strW & .mstrHeaderNm6 & ","  'カラム名
        End With
        '行の出力
        If gobjCommDB.pfcCSV_Write_Item(gstrPGMID, True, strW) Then
        Else
            With gobjCommDB
                If .FncGET_MSG(20, 20) Then
                    MsgBox(.mstrMsg_1)
                End If
            End With
            Return False
        End If
        Return True
    End Function

    ''' <summary>
    ''' Writes one line for each product row whose mintERR is non-zero, walking gudtSYOHN from index
    ''' 1 and leaving out index 0. The progress maximum counts those rows: an array Length of 4
    ''' gives rows 1 to 3 and a maximum of 3.
    ''' </summary>
    Private Function fncCSV_Write_Item() As Boolean
        Dim strW As String  '
        Dim blnRtn As Boolean

        blnRtn = True
        CntFP.mcntFPintPbar(0) = gudtSYOHN.Length - 1
        CntFP.mcntFPintPbar(1) = 0
        CntFP.cntsubFP_Disp(6)

        Dim intI As Integer = 0
        For intI = 1 To gudtSYOHN.Length - 1
            With gudtSYOHN(intI)
                strW = ""
                If .mintERR <> 0 Then
                    ' The first field is the array index, not a count of written lines, so rows
                    ' without errors leave gaps: if only rows 2 and 5 have errors, the file shows
                    ' 2 and 5.
                    strW = strW & Format(intI, "#0") & ","  '行番号
                    If gudt項目Data_In(2).intFlag = 1 Then
                        strW = strW & Format(.mintTENPO, "#0") & ","  '店番
                    End If
                    If gudt項目Data_In(8).intFlag = 1 Then
                        strW = strW & Format(.mintBUMON, "#0") & ","  '部門番号
                    End If
                    strW = strW & Format(.mlngCD, "#0") & ","   '商品コード
                    strW = strW & .mstrNM & ","  '商品名漢字１
                    strW = strW & .mstrErr & ","  'エラー内容
                    ' A failed write ends the loop at once, returns False and skips the final
                    ' progress update below; lines already written stay in the file.
                    If FncCSV_Write(strW) = False Then
                        blnRtn = False
                        GoTo EXIT_FncCSV_Write_Item
                    End If
                    ' The bar moves only when a row is written, so long runs of rows without
                    ' errors show no progress until the next written row.
                    CntFP.mcntFPintPbar(1) = intI
                    CntFP.cntsubFP_Disp(6)
                End If
            End With
        Next intI
        ' After the For loop, intI is one past the last index, so intI - 1 fills the bar. With no
        ' rows it shows 0. This step is skipped when a write fails.
        CntFP.mcntFPintPbar(1) = intI - 1
        CntFP.cntsubFP_Disp(6)
        Me.CntFP.Refresh()

EXIT_FncCSV_Write_Item:
        Return blnRtn

    End Function

    ''' <summary>
    ''' Appends one line through pfcCSV_Write_Item and shows message 20 in a message box when that
    ''' call returns False.
    ''' </summary>
    Private Function FncCSV_Write(ByVal strData As String) As Boolean
        Dim blnRet As Boolean = True
        If gobjCommDB.pfcCSV_Write_Item(gstrPGMID, True, strData) Then
            '出力はＯＫ
        Else
            With gobjCommDB
                If .FncGET_MSG(20, 20) Then
                    MsgBox(.mstrMsg_1)
                End If
            End With
            blnRet = False
        End If
        Return blnRet
    End Function

    ''' <summary>
    ''' Before any file dialog opens, item definition 3 must allow a product code, either by
    ''' intSyohnAuto equal to 1 or by intColam above 0; otherwise the method shows a message and
    ''' returns False.
    ''' </summary>
    Private Function FncCSV検索処理() As Boolean
        '---------------------------------------------------------------------
        '　機能：ファイル名取得処理
        '---------------------------------------------------------------------
        Dim blnRet As Boolean = True

        If (gudt項目Data_In(3).intSyohnAuto = 1) Then
            blnRet = FncCSV検索処理_Go()
        ElseIf (gudt項目Data_In(3).intColam > 0) Then
            blnRet = FncCSV検索処理_Go()
        Else
            MsgBox("商品コードが設定できません。定義を確認してください。")
            blnRet = False
        End If
        FncCSV検索処理 = blnRet
    End Function

    ''' <summary>
    ''' Fills the open-dialog settings on gobjCommDB in the same way as the export, runs
    ''' pfcCSV_READ_Main and, on a normal close, validates the chosen file.
    ''' </summary>
    Private Function FncCSV検索処理_Go() As Boolean
        Dim blnRet As Boolean = True
        With gobjCommDB
            .mstrCSV_Read_Title = Replace(Replace(gInHeaderTitle, "　", ""), " ", "") & "ＣＳＶ書出し"
            '初期値として表示するパスを設定する
            If gintIniCSV_READ_Last = 1 Then
                .mstrCSV_Read_Path = gstrIniCSV_READ_PATHLast
            Else
                .mstrCSV_Read_Path = gstrIniCSV_READ_PATH
            End If
            .mstrCSV_Read_File_Name = "*.CSV"
            .mstrCSV_Raed_Name = "*.CSV"
            ' With gintSYS_TYPE equal to 1, mstrCSV_Raed_Name gets a fixed file name instead of
            ' the wildcard.
            If (.gintSYS_TYPE = 1) Then
                .mstrCSV_Raed_Name = "商品CSV取込_H1286MT_IN_.csv"
            End If

            .mstrCSV_Read_File_Name = Replace(Replace(gInHeaderTitle, "　", ""), " ", "") & "_" & gstrPGMID & ".csv"
            .pfcCSV_READ_Main()

            Select Case .mintCSV_Read_Status
                Case 0          '正常終了
                    ' The file named by mstrCSV_Read_File_Name after the dialog returns is
                    ' checked, and the folder is remembered even when that check fails.
                    blnRet = FncCSV_File_Cheak(.mstrCSV_Read_File_Name)
                    gstrIniCSV_READ_PATHLast = .mstrCSV_Read_Path
                Case 1          '取消し
                    With gobjCommDB
                        If .FncGET_MSG(21, 21) Then
                            Me.CntFP.mcntFPstrMsg = .mstrMsg_1
                        End If
                    End With
                    Me.CntFP.cntsubFP_Disp(5)
                    blnRet = False
                    GoTo EXIT_fncCSV検索処理_Go
                Case 2          'エラー発生
                    With gobjCommDB
                        If .FncGET_MSG(22, 22) Then
                            Me.CntFP.mcntFPstrMsg = .mstrMsg_1
                        End If
                    End With
                    Me.CntFP.cntsubFP_Disp(5)
                    blnRet = False
                    GoTo EXIT_fncCSV検索処理_Go
                ' Status 3 ends with False and shows no message.
                Case 3          'ファイル一覧取得
                    blnRet = False
                    GoTo EXIT_fncCSV検索処理_Go
            End Select
        End With
EXIT_fncCSV検索処理_Go:
        Return blnRet
    End Function

    ''' <summary>
    ''' Reads the whole file once to check it before import, stopping at the first bad line. On
    ''' success it stores the file name in gstrCSV_File_Name and the number of data lines in
    ''' gintCSV_File_Co.
    ''' </summary>
    Private Function FncCSV_File_Cheak(ByVal strFile As String) As Boolean
        Dim blnRet As Boolean
        Dim strRead As String
        Dim resultArray() As String
        Dim reader As New System.IO.StreamReader(strFile, Encoding.Default)

        blnRet = True
        Dim intLine As Integer

        intLine = 0
        Do While reader.Peek <> -1
            intLine = intLine + 1
            strRead = reader.ReadLine()
            ' The split is on every comma, so a column count is the number of raw comma-separated
            ' fields, one more than the commas in the line.
            resultArray = Split(strRead, ",")
            If gintIn1LineFlag > 0 And intLine = 1 And gstrIn種別 <> "" Then
                If Trim(resultArray(0)) <> Trim(gstrIn種別) Then
                    MsgBox("ファイルの種別が違います。")
                    blnRet = False
                    Exit Do
                End If
            End If
            If intLine = 1 Then
                If gintIn1LineFlag <= 0 And gintIn2LineFlag <= 0 Then
                    If resultArray.Length < gintInMax_colam Then
                        MsgBox("ファイルフォーマットエラーがありました" & vbCrLf & vbCrLf & "行番号 : " & Format(intLine, "#0") & vbCrLf & "カラムが : " & Format((resultArray.Length), "#0") & " カラムしかありません。")
                        blnRet = False
                        Exit Do
                    End If
                End If
            End If
            If intLine = 2 Then
                If gintIn1LineFlag <= 0 Or gintIn2LineFlag <= 0 Then
                    If resultArray.Length < gintInMax_colam Then
                        MsgBox("ファイルフォーマットエラーがありました" & vbCrLf & vbCrLf & "行番号 : " & Format(intLine, "#0") & vbCrLf & "カラムが : " & Format((resultArray.Length), "#0") & " カラムしかありません。")
                        blnRet = False
                        Exit Do
                    End If
                End If
            End If
            If intLine > 2 Then
                If resultArray.Length < gintInMax_colam Then
                    MsgBox("ファイルフォーマットエラーがありました" & vbCrLf & vbCrLf & "行番号 : " & Format(intLine, "#0") & vbCrLf & "カラムが : " & Format((resultArray.Length), "#0") & " カラムしかありません。")
                    blnRet = False
                    Exit Do
                End If
            End If
        Loop
        reader.Close()
        ' One line is taken off the count for each flag that is set: 5 lines with both flags set
        ' leave 3 data lines, while a single line with one flag set leaves 0 and fails.
        If blnRet = True Then
            gstrCSV_File_Name = strFile
            If gintIn1LineFlag > 0 Then
                intLine = intLine - 1
            End If
            If gintIn2LineFlag > 0 Then
                intLine = intLine - 1
            End If
            If intLine < 1 Then
                MsgBox("有効なデーターがありません。")
                blnRet = False
            Else
                gintCSV_File_Co = intLine
            End If
        End If
        Return blnRet
    End Function

    ''' <summary>
    ''' Reads the checked file again and passes each data line, numbered from 1, to FncCSV_Data_処理.
    ''' It stops at the first line that call rejects and resets the OK and NG counters at the start.
    ''' </summary>
    Private Function FncCSV読込処理(ByVal strFile As String) As Boolean
        Dim blnRet As Boolean
        Dim strRead As String
        Dim reader As New System.IO.StreamReader(strFile, Encoding.Default)

        gintOK_Co = 0
        gintNG_Co = 0
        blnRet = True
        Dim intLine As Integer
        Dim intRow As Integer

        intLine = 0
        intRow = 0
        'データープール作成処理
        ReDim gudtSYOHN(0)
        ' lblRead_Co must hold a whole number, since CInt throws on text that is not numeric.
        CntFP.mcntFPintPbar(0) = CInt(Trim(lblRead_Co.Text))
        CntFP.mcntFPintPbar(1) = 0
        CntFP.cntsubFP_Disp(6)
        Do While reader.Peek <> -1
            strRead = reader.ReadLine()

            intLine = intLine + 1
            If intLine = 1 Then
                If gintIn1LineFlag > 0 Or gintIn2LineFlag > 0 Then

                Else
                    intRow = intRow + 1
                    If FncCSV_Data_処理(strRead, intRow) = False Then
                        blnRet = False
                        GoTo EXIT_FncCSV読込処理
                    End If
                End If
            End If
            If intLine = 2 Then
                If gintIn1LineFlag > 0 And gintIn2LineFlag > 0 Then

                Else
                    intRow = intRow + 1
                    If FncCSV_Data_処理(strRead, intRow) = False Then
                        blnRet = False
                        GoTo EXIT_FncCSV読込処理
                    End If
                End If
            End If
            If intLine > 2 Then
                intRow = intRow + 1
                If FncCSV_Data_処理(strRead, intRow) = False Then
                    blnRet = False
                    GoTo EXIT_FncCSV読込処理
                End If
            End If
            If intLine Mod 100 = 0 Then
                lblOK_Co.Text = Format(gintOK_Co, "#,##0")
                lblNG_Co.Text = Format(gintNG_Co, "#,##0")
                lblOK_Co.Refresh()
                lblNG_Co.Refresh()
            End If
            CntFP.mcntFPintPbar(1) = intRow
            CntFP.cntsubFP_Disp(6)
        Loop

' Both the normal end and a rejected line reach this label, so the reader is closed either way;
' gintOK_Co and gintNG_Co keep the counts reached so far.
EXIT_FncCSV読込処理:
        reader.Close()
        Return blnRet

    End Function
End Class
