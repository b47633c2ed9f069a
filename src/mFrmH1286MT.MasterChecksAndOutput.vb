' Builds in-memory lookup tables for the master codes, checks entered codes and dates against
' them, lets the user pick stores, and writes the validated product rows to a CSV file.
' SubDataTable_set must run once before any check: each table gets its key columns and is then
' filled through its gobj object, and Rows.Find needs that primary key. sub実行処理 asks gobjCommDB
' for an output file, then writes the title lines and then the data lines. The title and data
' lines use the same mapping of items to output columns in gudt項目Data_Out, so fields line up under
' their titles. gblnFirstLineOut carries the first-line state from the title writer to the data
' writer.
Imports System.IO

Partial Public Class mFrmH1286MT
    Inherits System.Windows.Forms.Form

    '///  項目名称設定処理
    Private Sub subOutXml75_To_97_SET()
        ' Builds one definition string for each item index from 75 to 97, splits it on commas and
        ' passes the fields with the index to subOut各項目定義変換処理. Each string splits into 10
        ' elements: "Dummy", the padded item name, six fixed numeric fields, and two empty fields
        ' from the trailing ",,".
        Dim i As Integer
        Dim sWork As String = ""
        Dim sBuff() As String

        For i = 75 To 97

            Select Case i
                Case 75 : sWork = "Dummy," _
                & "               決済日付,0000,000,00000,001,0000,0008,,"
                Case 76 : sWork = "Dummy," _
                & "       顧客売価1(抜き),0000,000,00000,001,0000,0008,,"
                Case 77 : sWork = "Dummy," _
                & "      顧客売価1(込み),0000,000,00000,001,0000,0008,,"
                Case 78 : sWork = "Dummy," _
                & "       顧客売価2(抜き),0000,000,00000,001,0000,0008,,"
                Case 79 : sWork = "Dummy," _
                & "      顧客売価2(込み),0000,000,00000,001,0000,0008,,"
                Case 80 : sWork = "Dummy," _
                & "       顧客売価3(抜き),0000,000,00000,001,0000,0008,,"
                Case 81 : sWork = "Dummy," _
                & "      顧客売価3(込み),0000,000,00000,001,0000,0008,,"
                Case 82 : sWork = "Dummy," _
                & "       顧客売価4(抜き),0000,000,00000,001,0000,0008,,"
                Case 83 : sWork = "Dummy," _
                & "      顧客売価4(込み),0000,000,00000,001,0000,0008,,"
                Case 84 : sWork = "Dummy," _
                & "       顧客売価5(抜き),0000,000,00000,001,0000,0008,,"
                Case 85 : sWork = "Dummy," _
                & "      顧客売価5(込み),0000,000,00000,001,0000,0008,,"
                Case 86 : sWork = "Dummy," _
                & "       顧客売価6(抜き),0000,000,00000,001,0000,0008,,"
                Case 87 : sWork = "Dummy," _
                & "      顧客売価6(込み),0000,000,00000,001,0000,0008,,"
                Case 88 : sWork = "Dummy," _
                & "       顧客売価7(抜き),0000,000,00000,001,0000,0008,,"
                Case 89 : sWork = "Dummy," _
                & "      顧客売価7(込み),0000,000,00000,001,0000,0008,,"
                Case 90 : sWork = "Dummy," _
                & "       顧客売価8(抜き),0000,000,00000,001,0000,0008,,"
                Case 91 : sWork = "Dummy," _
                & "      顧客売価8(込み),0000,000,00000,001,0000,0008,,"
                Case 92 : sWork = "Dummy," _
                & "       顧客売価9(抜き),0000,000,00000,001,0000,0008,,"
                Case 93 : sWork = "Dummy," _
                & "      顧客売価9(込み),0000,000,00000,001,0000,0008,,"
                Case 94 : sWork = "Dummy," _
                & "     顧客売価10(抜き),0000,000,00000,001,0000,0008,,"
                Case 95 : sWork = "Dummy," _
                & "    顧客売価10(込み),0000,000,00000,001,0000,0008,,"
                Case 96 : sWork = "Dummy," _
                & "                   発売日,0000,000,00000,001,0000,0008,,"
                Case 97 : sWork = "Dummy," _
                & "               　　締切日,0000,000,00000,001,0000,0008,,"
            End Select

            ' sWork is reassigned on every pass only because each index from 75 to 97 has a Case.
            ' If the loop range grew past the cases, the previous index's string would be split
            ' again.
            sBuff = Split(sWork, ",")


            ' The padding in the item name is not removed here.
            Call subOut各項目定義変換処理(sBuff, i)

        Next

    End Sub
    '/// <summary>
    '/// データテーブル設定
    '/// </summary>
    Private Sub SubDataTable_set()

        ' Call this once only. Each routine adds columns to a shared table, and adding a column
        ' name that already exists throws. Every Fnc*_Check below depends on these tables having
        ' their primary keys.
        Call SubDataTable_Tenpo()   '// 店舗
        Call SubDataTable_bumon()   '// 部門
        Call SubDataTable_maker()   '// メーカー
        Call SubDataTable_Class()   '// クラス
        Call SubDataTable_Siire()   '// 仕入先
        Call SubDataTable_Hinban()  '// 品番
        Call SubDataTable_Tanto()   '// 担当者
        Call SubDataTable_Sname()   '// 商品名

    End Sub
    '/// <summary>
    '/// データテーブル設定　（店舗）
    '/// </summary>
    Private Sub SubDataTable_Tenpo()

        ' The key is set before the fill so Rows.Find can search by CD. Loaded rows with a
        ' duplicate CD would break the unique constraint of the key.
        Dim column(0) As DataColumn

        column(0) = gdtbTenpo.Columns.Add("CD", GetType(Int32))
        gdtbTenpo.PrimaryKey = column

        With gobjTenpo
            ' The company code from the ini settings is set on the lookup object before the table
            ' is filled.
            .mintKAISYA = gintIni会社

            Call .fncSQL_DataTable_Index_Get(gdtbTenpo)

        End With


    End Sub
    '/// <summary>
    '/// データテーブル設定　（部門）
    '/// </summary>
    Private Sub SubDataTable_bumon()

        Dim column(0) As DataColumn

        ' Same pattern as the store table: an Int32 CD key, then the company code, then the fill.
        column(0) = gdtbBumon.Columns.Add("CD", GetType(Int32))
        gdtbBumon.PrimaryKey = column

        With gobjBumon
            .mintKaisya = gintIni会社

            Call .fncSQL_DataTable_Index_Get(gdtbBumon)

        End With

    End Sub
    '/// <summary>
    '/// データテーブル設定　（メーカー）
    '/// </summary>
    Private Sub SubDataTable_maker()

        Dim column(0) As DataColumn

        ' Same single Int32 CD key, so FncMaker_Check can look up the maker code directly.
        column(0) = gdtbMaker.Columns.Add("CD", GetType(Int32))
        gdtbMaker.PrimaryKey = column
        With gobjMaker
            .mintKaisya = gintIni会社
            Call .fncSQL_DataTable_Index_Get(gdtbMaker)
        End With

    End Sub
    '/// <summary>
    '/// データテーブル設定　（クラス）
    '/// </summary>
    Private Sub SubDataTable_Class()

        Dim column(0) As DataColumn

        ' Same single Int32 CD key layout, searched by FncClass_Check.
        column(0) = gdtbClass.Columns.Add("CD", GetType(Int32))
        gdtbClass.PrimaryKey = column

        With gobjClass
            .mintKaisya = gintIni会社
            Call .fncSQL_DataTable_Index_Get(gdtbClass)
        End With

    End Sub
    '/// <summary>
    '/// データテーブル設定　（仕入れ先）
    '/// </summary>
    Private Sub SubDataTable_Siire()

        Dim column(0) As DataColumn

        ' Same single Int32 CD key layout, searched by FncSiire_Check.
        column(0) = gdtbSiire.Columns.Add("CD", GetType(Int32))
        gdtbSiire.PrimaryKey = column

        With gobjSiire
            .mintKAISYA = gintIni会社
            Call .fncSQL_DataTable_Index_Get(gdtbSiire)
        End With

    End Sub
    '/// <summary>
    '/// データテーブル設定　（品番）
    '/// </summary>
    Private Sub SubDataTable_Hinban()

        ' Composite key of MAKER then HINBAN. FncHinban_Check must pass its search values in this
        ' same order and with these types.
        Dim column(1) As DataColumn

        column(0) = gdtbHinban.Columns.Add("MAKER", GetType(Int32))
        column(1) = gdtbHinban.Columns.Add("HINBAN", GetType(String))
        gdtbHinban.PrimaryKey = column

        With gobjHinban
            .mintKAISYA = gintIni会社
            Call .fncSQL_DataTable_Index_Get(gdtbHinban)
        End With

    End Sub
    '/// <summary>
    '/// データテーブル設定　（担当者）
    '/// </summary>
    Private Sub SubDataTable_Tanto()

        Dim column(0) As DataColumn

        ' This key is Int64, unlike the other code tables, to match the Long parameter of
        ' FncTanto_Check.
        column(0) = gdtbTanto.Columns.Add("CD", GetType(Int64))
        gdtbTanto.PrimaryKey = column

        With gobjTanto
            .mintKAISYA = gintIni会社
            Call .fncSQL_DataTable_Index_Get(gdtbTanto)
        End With

    End Sub
    '/// <summary>
    '/// データテーブル設定　（商品名）
    '/// </summary>
    Private Sub SubDataTable_Sname()

        Dim column(1) As DataColumn

        ' Composite key of Main then Sub, matching the order in which FncSName_Check fills its
        ' search array.
        column(0) = gdtbSname.Columns.Add("Main", GetType(Int32))
        column(1) = gdtbSname.Columns.Add("Sub", GetType(Int32))
        gdtbSname.PrimaryKey = column

        With gobjSname
            .mintKaisya = gintIni会社
            Call .fncSQL_DataTable_Index_Get(gdtbSname)
        End With

    End Sub
    '/// <summary>
    '/// データテーブル存在チェック　（店舗）
    '/// </summary>
    Private Function FncTenpo_Check(intCD As Integer) As Boolean

        Dim drwRes As DataRow
        Dim vntFind(0) As Object

        ' The result defaults to True, so a zero code counts as not entered and passes. Only a
        ' nonzero code missing from the table returns False. For example, 0 gives True, and 15
        ' gives False when no row has CD 15.
        FncTenpo_Check = True

        If intCD = 0 Then
        Else

            vntFind(0) = intCD
            ' Find takes an object array whose values match the primary key columns in order. The
            ' Integer is boxed into the single CD slot.
            drwRes = gdtbTenpo.Rows.Find(vntFind)

            If drwRes Is Nothing Then
                FncTenpo_Check = False
            Else

                Return True

            End If

        End If

    End Function
    '/// <summary>
    '/// データテーブル存在チェック　（部門）
    '/// </summary>
    Private Function FncBumon_Check(intCD As Integer) As Boolean

        Dim drwRes As DataRow
        Dim vntFind(0) As Object

        ' Same rule as FncTenpo_Check: zero passes, and any other value must exist in the
        ' department table.
        FncBumon_Check = True

        If intCD = 0 Then
        Else

            vntFind(0) = intCD
            drwRes = gdtbBumon.Rows.Find(vntFind)

            If drwRes Is Nothing Then
                FncBumon_Check = False
            Else

                Return True

            End If

        End If

    End Function
    '/// <summary>
    '/// データテーブル存在チェック　（メーカー）
    '/// </summary>
    Private Function FncMaker_Check(intCD As Integer) As Boolean

        Dim drwRes As DataRow
        Dim vntFind(0) As Object

        ' Zero passes; any other maker code must exist in the maker table.
        FncMaker_Check = True

        If intCD = 0 Then
        Else

            vntFind(0) = intCD
            drwRes = gdtbMaker.Rows.Find(vntFind)

            If drwRes Is Nothing Then
                FncMaker_Check = False
            Else

                Return True

            End If

        End If

    End Function
    '/// <summary>
    '/// データテーブル存在チェック　（クラス）
    '/// </summary>
    Private Function FncClass_Check(intCD As Integer) As Boolean

        Dim drwRes As DataRow
        Dim vntFind(0) As Object

        ' Zero passes; any other class code must exist in the class table.
        FncClass_Check = True

        If intCD = 0 Then
        Else

            vntFind(0) = intCD
            drwRes = gdtbClass.Rows.Find(vntFind)

            If drwRes Is Nothing Then
                FncClass_Check = False
            Else

                Return True

            End If

        End If

    End Function
    '/// <summary>
    '/// データテーブル存在チェック　（仕入先）
    '/// </summary>
    Private Function FncSiire_Check(intCD As Integer) As Boolean

        Dim drwRes As DataRow
        Dim vntFind(0) As Object

        ' Zero passes; any other supplier code must exist in the supplier table.
        FncSiire_Check = True

        If intCD = 0 Then
        Else

            vntFind(0) = intCD
            drwRes = gdtbSiire.Rows.Find(vntFind)

            If drwRes Is Nothing Then
                FncSiire_Check = False
            Else

                Return True

            End If

        End If

    End Function
    '/// <summary>
    '/// データテーブル存在チェック　（品番）
    '/// </summary>
    Private Function FncHinban_Check(intMaker As Integer, strHinban As String) As Boolean

        Dim drwRes As DataRow
        Dim vntFind(1) As Object

        FncHinban_Check = True

        ' A blank or space-only item number passes whatever the maker is. A maker of 0 with a
        ' non-blank item number is still looked up.
        If Trim(strHinban) = "" Then
        Else

            vntFind(0) = intMaker
            ' The item number is trimmed before the lookup, so " A1 " is searched as "A1" under
            ' the given maker.
            vntFind(1) = Trim(strHinban)
            drwRes = gdtbHinban.Rows.Find(vntFind)

            If drwRes Is Nothing Then
                FncHinban_Check = False
            Else

                Return True

            End If

        End If

    End Function
    '/// <summary>
    '/// データテーブル存在チェック　（担当者）
    '/// </summary>
    Private Function FncTanto_Check(lngCD As Long) As Boolean

        Dim drwRes As DataRow
        Dim vntFind(0) As Object

        FncTanto_Check = True

        ' Zero passes. The Long value is boxed for the Int64 key column.
        If lngCD = 0 Then
        Else

            vntFind(0) = lngCD
            drwRes = gdtbTanto.Rows.Find(vntFind)

            If drwRes Is Nothing Then
                FncTanto_Check = False
            Else

                Return True

            End If

        End If

    End Function
    '/// <summary>
    '/// データテーブル存在チェック　（商品名）
    '/// </summary>
    Private Function FncSName_Check(intMain As Integer, intSub As Integer) As Boolean

        Dim drwRes As DataRow
        Dim vntFind(1) As Object

        FncSName_Check = True

        ' Only a zero sub code skips the lookup. Main 5 with Sub 0 returns True unchecked, while
        ' Main 0 with Sub 3 is still searched for as the pair (0, 3).
        If intSub = 0 Then
        Else

            vntFind(0) = intMain
            vntFind(1) = intSub
            drwRes = gdtbSname.Rows.Find(vntFind)

            If drwRes Is Nothing Then
                FncSName_Check = False
            Else

                Return True

            End If

        End If

    End Function
    '/// <summary>
    '/// 日付項目チェック
    '/// </summary>
    Private Function FncDate_Check(intdate As Integer) As Boolean

        FncDate_Check = True

        If intdate = 0 Then
        Else

            ' The number is formatted with slashes between its digit groups, and IsDate decides
            ' whether the result is valid. A seven-digit value such as 1234567 becomes
            ' "0123/45/67", which is rejected because of month 45. Zero is treated as not entered
            ' and passes.
            If IsDate(Format(intdate, "0000/00/00")) Then
            Else
                '/// 入力エラー有りの場合
                Return False
            End If

        End If


    End Function
    '******************************************
    '     'クリックイベント
    '******************************************
    '// 店舗項目
    Private Sub lblTenpo_Click(sender As System.Object, e As System.EventArgs) Handles lblTenpo.Click

        Dim s As Integer
        Dim sMsg As String

        Dim objFrm As Frm店舗選択.mFrm店舗選択

        ' gFrm店舗選択 is a shared form instance. Setting objFrm to Nothing at the end only drops this
        ' local reference, so the form keeps its selection state between calls.
        objFrm = gFrm店舗選択

        objFrm.gobjcommDB = gobjCommDB
        objFrm.mint店舗選択 = 10    '// グループ＋店舗
        objFrm.mintGroup_S = 0      '// Ｓグループ
        objFrm.mintTenpo_E = 99999  '// Ｅ店舗
        objFrm.gobjcommDB.mbln起動終了No_Log = True

        objFrm.ShowDialog()
        If objFrm.mblnOutFlag = True Then

            sMsg = ""
            ' Joins the names of the selected stores, each followed by a comma. For example,
            ' stores A and C selected give "A,C,", and no selection clears the label to "". The
            ' label is left unchanged when the dialog returns without mblnOutFlag set.
            For s = 0 To objFrm.mintTenpo_Max - 1
                If objFrm.mudtTENPO_SET(s).blnTSEL = True Then
                    sMsg = sMsg & "" & Trim(objFrm.mudtTENPO_SET(s).strTNM) & ","
                End If
            Next

            '/// 変更有りの場合
            Me.lblTenpoNM.Text = sMsg

        End If

        'メモリ解放
        objFrm = Nothing

    End Sub
    '/// <summary>
    '/// MouseClickイベント
    '/// </summary>
    Private Sub subTextBox_MouseClick(sender As Object, e As System.Windows.Forms.MouseEventArgs)

        ' This method has no Handles clause, so it runs only for text boxes it is attached to with
        ' AddHandler.
        DirectCast(sender, TextBox).SelectAll()           ' マウスのクリックでテキスト内容を全て選択する

    End Sub
    '/// <summary>
    '/// PDF書出し
    '/// </summary>
    '/// <remarks></remarks>
    Private Function FncPDFFile_Out() As Integer

        Dim iRC As Integer

        With gobjCommDB
            ' Full-width and half-width spaces are removed from the header title. The result is
            ' used for the dialog title and for the default file name, built as title + "_" +
            ' program ID + ".PDF".
            .mstrCSV_Write_Title = Replace(Replace(gInHeaderTitle, "　", ""), " ", "") & "ＰＤＦ書出し"
            .mstrCSV_Write_Path = gstrIniPDF_PATH
            .mstrCSV_Write_Name = Replace(Replace(gInHeaderTitle, "　", ""), " ", "") & "_" & _
                                            gstrPGMID & ".PDF"
            .mstrCSV_Write_Filter = "PDFファイル(*.pdf)|*.PDF"
            .mstrCSV_Write_Filter_Chk = ".PDF"
            Call .pfcCSV_Write_Main()
        End With

        ' pfcCSV_Write_Main leaves its outcome in mintCSV_Write_Status. Status 0, 1, 2 and any
        ' other value each select a different message, and the status is returned to the caller.
        ' When FncGET_MSG returns False, the previous text in mcntFPstrMsg is displayed again.
        iRC = gobjCommDB.mintCSV_Write_Status

        Select Case iRC

            Case 0
                With gobjCommDB
                    If .FncGET_MSG(29, 29) = True Then    ' 29=起動終了
                        Me.CntFP.mcntFPstrMsg = .mstrMsg_1
                    End If
                End With
                Call CntFP.cntsubFP_Disp(5)

            Case 1
                With gobjCommDB
                    If .FncGET_MSG(21, 21) = True Then     ' 21=キャンセル
                        Me.CntFP.mcntFPstrMsg = .mstrMsg_1
                    End If
                End With
                Call CntFP.cntsubFP_Disp(5)

            Case 2
                With gobjCommDB
                    If .FncGET_MSG(22, 22) = True Then     ' 22=該当データ無し
                        Me.CntFP.mcntFPstrMsg = .mstrMsg_1
                    End If
                End With
                Call CntFP.cntsubFP_Disp(5)

            Case Else
                With gobjCommDB
                    If .FncGET_MSG(20, 20) = True Then     ' 20=該当データエラー
                        Me.CntFP.mcntFPstrMsg = .mstrMsg_1
                    End If
                End With
                Call CntFP.cntsubFP_Disp(5)

        End Select

        Return (iRC)

    End Function
    '/// <summary>
    '/// 実行処理
    '/// </summary>
    Private Sub sub実行処理()

        Dim iRC As Integer

        With gobjCommDB
            ' The start message is shown before the file dialog opens, so it is visible even if
            ' the user then cancels.
            If .FncGET_MSG(26, 26) = True Then   ' 26=実行開始
                Me.CntFP.mcntFPstrMsg = .mstrMsg_1
            End If
        End With

        Call CntFP.cntsubFP_Disp(5)

        With gobjCommDB
            .mstrCSV_Write_Title = Replace(Replace(gOutHeaderTitle, "　", ""), " ", "") & "ＣＳＶ書出し"

            ' When the ini flag is 1, the dialog starts in the folder used last time; otherwise it
            ' starts in the configured CSV folder.
            If gintIniCSV_WRITE_Last = 1 Then   '// 前回出力フォルダ？
                .mstrCSV_Write_Path = gstrIniCSV_WRITE_PATHLast
            Else
                .mstrCSV_Write_Path = gstrIniCSV_WRITE_PATH
            End If

            .mstrCSV_Write_Name = gstrOutCsvName
            .mstrCSV_Write_Filter = "CSVファイル(*.csv)|*.CSV"
            .mstrCSV_Write_Filter_Chk = ".CSV"

            Call .pfcCSV_Write_Main()
        End With

        iRC = gobjCommDB.mintCSV_Write_Status

        Select Case iRC

            ' Data lines are written only after the title step succeeds. Status 2 here maps to
            ' message 23, unlike the PDF path, which maps status 2 to message 22.
            Case 0
                '***********
                '   処理
                '***********
                If Fnc実行CSV_Write_Head() = True Then

                    If Fnc実行CSV_Write_Item() = True Then

                        With gobjCommDB
                            If .FncGET_MSG(27, 27) = True Then   ' 27=実行終了
                                Me.CntFP.mcntFPstrMsg = .mstrMsg_1
                            End If
                        End With

                        Call CntFP.cntsubFP_Disp(5)

                        ' The last folder is remembered only after the title and data lines have
                        ' all been written. A cancelled or failed run keeps the previous folder.
                        gstrIniCSV_WRITE_PATHLast = gobjCommDB.mstrCSV_Write_Path

                        ' Fkey(C_実行) is turned off after a successful run, and subFkey_Function
                        ' applies the new key state.
                        Fkey(C_実行) = False
                        Call subFkey_Function()

                    End If

                End If

            Case 1
                With gobjCommDB
                    If .FncGET_MSG(21, 21) = True Then     ' 21=キャンセル
                        Me.CntFP.mcntFPstrMsg = .mstrMsg_1
                    End If
                End With
                Call CntFP.cntsubFP_Disp(5)

            Case 2
                With gobjCommDB
                    If .FncGET_MSG(23, 23) = True Then    ' 23=出力済
                        Me.CntFP.mcntFPstrMsg = .mstrMsg_1
                    End If
                End With
                Call CntFP.cntsubFP_Disp(5)

            Case Else
                With gobjCommDB
                    If .FncGET_MSG(20, 20) = True Then     ' 20=該当データエラー
                        Me.CntFP.mcntFPstrMsg = .mstrMsg_1
                    End If
                End With
                Call CntFP.cntsubFP_Disp(5)

        End Select


    End Sub
    '/// <summary>
    '/// 実行処理　ＣＳＶ書込み（HEADER部）
    '/// </summary>
    Private Function Fnc実行CSV_Write_Head() As Boolean

        Dim rtn As Boolean

        rtn = True

        ' gblnFirstLineOut tells pfcCSV_Write_Item whether a line has already been written. Title
        ' lines are added only when the target file does not exist yet. For an existing file the
        ' flag is set to True at once, so data is appended without titles.
        gblnFirstLineOut = False

        If File.Exists(gobjCommDB.mstrCSV_Write_File_Name) = False Then

            Dim bufWork As String

            If gintOut1LineFlag = 1 Then    '// 項目タイトル（１行目）出力有の場合

                ' The first title line is gstrOut種別 followed by a comma.
                bufWork = gstrOut種別 & ","

                If gobjCommDB.pfcCSV_Write_Item(gstrPGMID, gblnFirstLineOut, bufWork) = True Then
                Else
                    rtn = False
                End If

                ' The flag is set to True even when the write failed, but rtn is then False, so
                ' the second title line and all data lines are skipped.
                gblnFirstLineOut = True

            End If

            If rtn = True Then

                If gintOut2LineFlag = 1 Then    '// 項目タイトル（２行目）出力有の場合

                    bufWork = FncHeaderTitle_Get()

                    If gobjCommDB.pfcCSV_Write_Item(gstrPGMID, gblnFirstLineOut, bufWork) = True Then
                    Else
                        rtn = False
                    End If

                    gblnFirstLineOut = True

                End If
            End If

        Else
            gblnFirstLineOut = True
        End If

        Return (rtn)

    End Function
    '/// <summary>
    '/// ヘッダーカラム項目返し処理
    '/// </summary>
    Private Function FncHeaderTitle_Get() As String

        Dim bufWork As String
        Dim i As Integer
        Dim j As Integer
        Dim k As Boolean

        bufWork = ""
        ' For each output column from 1 to gintOutMax_colam, takes the first item j from 2 to 97
        ' mapped to that column. A column with no item gets an empty field, and every field,
        ' including the last, ends with a comma. Example: with 3 columns, item 5 in column 1 and
        ' item 40 in column 3, the line is "name5,,name40,". When two items share a column, only
        ' the lower j is used.
        For i = 1 To gintOutMax_colam

            k = False

            For j = 2 To 97

                If gudt項目Data_Out(j).intColam = i Then

                    bufWork = bufWork & Trim(gudt項目Data_Out(j).strName) & ","
                    k = True
                    Exit For

                End If

            Next

            If k = False Then
                bufWork = bufWork & ","
            End If

        Next

        FncHeaderTitle_Get = bufWork


    End Function
    '/// <summary>
    '/// 実行処理　ＣＳＶ書込み（ITEM部）
    '/// </summary>
    Private Function Fnc実行CSV_Write_Item() As Boolean

        Dim rtn As Boolean
        Dim intMax_rec As Integer
        Dim intI As Integer


        rtn = True

        ' The record count is taken from the text of the lblRead_Co label. gudtSYOHN is read from
        ' index 1 up to that count.
        intMax_rec = CInt(Me.lblRead_Co.Text)

        gintWrite_Co = 0
        gintTouroku_Co = 0

        For intI = 1 To intMax_rec


            ' Rows with a nonzero mintERR are skipped and are not counted in either total.
            If gudtSYOHN(intI).mintERR = 0 Then
                gintWrite_Co = gintWrite_Co + 1
                ' The first failed write stops the loop. Rows already written stay in the file.
                If Fnc実行Write_Item_main(intI) = True Then

                    gintTouroku_Co = gintTouroku_Co + 1

                Else
                    rtn = False
                    Exit For
                End If

            End If

            ' The labels are refreshed whenever a counter is a multiple of 100. Before the first
            ' write the counters are 0, so the labels refresh on every row until then.
            If gintWrite_Co Mod 100 = 0 Then
                Me.lblSyori_Co.Text = Format(gintWrite_Co, "#,##0")
                Me.lblSyori_Co.Refresh()
            End If

            If gintTouroku_Co Mod 100 = 0 Then
                Me.lblTouroku_Co.Text = Format(gintTouroku_Co, "#,##0")
                Me.lblTouroku_Co.Refresh()
            End If

        Next

        If rtn = True Then

            ' The final totals are set here because the every-100 refresh misses the last partial
            ' block. For example, with 250 rows the label shows 200 until this point. The screen
            ' is reset only on success.
            Me.lblSyori_Co.Text = Format(gintWrite_Co, "#,##0")
            Me.lblTouroku_Co.Text = Format(gintTouroku_Co, "#,##0")
            MsgBox("実行処理を終了しました。")

            Call sub画面初期化()
        Else
            MsgBox("実行中にエラーが発生しました。")
        End If

        Return (rtn)

    End Function
    '/// <summary>
    '/// 実行処理　ＣＳＶ書込み（ITEM部）メイン
    '/// </summary>
    Private Function Fnc実行Write_Item_main(intI As Integer) As Boolean

        Dim bufWork As String


        bufWork = ""

        ' FncLine_Item_Get supplies the line. The flag is set to True after the first successful
        ' write, so later lines are written as continuation lines.
        bufWork = FncLine_Item_Get(intI)

        If gobjCommDB.pfcCSV_Write_Item(gstrPGMID, gblnFirstLineOut, bufWork) = True Then
            gblnFirstLineOut = True
            Return True
        Else
            With gobjCommDB
                ' A failure shows message 20 here. The caller Fnc実行CSV_Write_Item then shows its
                ' own error box as well, so the user sees two dialogs.
                If .FncGET_MSG(20, 20) = True Then
                    Call MsgBox(.mstrMsg_1)
                End If
            End With
            Return False
        End If

    End Function
    '/// <summary>
    '/// カラム項目返し処理
    '/// </summary>
    Private Function FncLine_Item_Get(intLine As Integer) As String

        Dim bufWork As String
        Dim i As Integer
        Dim j As Integer
        Dim k As Boolean

        bufWork = ""
        ' Uses the same column-to-item search as FncHeaderTitle_Get, so each value lands under its
        ' title. The value comes from FncItem_Get for the row and the item index, and unmapped
        ' columns get empty fields.
        For i = 1 To gintOutMax_colam

            k = False

            For j = 2 To 97

                If gudt項目Data_Out(j).intColam = i Then

                    bufWork = bufWork & FncItem_Get(intLine, j) & ","
                    k = True
                    Exit For

                End If

            Next

            If k = False Then
                bufWork = bufWork & ","
            End If

        Next

        FncLine_Item_Get = bufWork

    End Function

End Class
