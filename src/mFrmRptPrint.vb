Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document
Imports GrapeCity.ActiveReports.Export.Pdf
Imports GrapeCity.ActiveReports.Viewer.Win

'****************************************************************************
'*  エラーリスト印刷画面                                                    *
'*  gintPrintType : 1=プレビュー(F1で閉じる) 2=印刷 3=ＰＤＦ書出し            *
'*  列はエラーＣＳＶ(fncCSV_Write_Title/fncCSV_Write_Item)と同じ            *
'****************************************************************************
Public Class mFrmRptPrint
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Function key panel; the constructor places it below the viewer, and the Load handler fills
    ''' and shows it.
    ''' </summary>
    Friend WithEvents CntFP As cntFkeyPanel.cntFkeyPanel
    Friend WithEvents RptViewer As PageViewer

    ''' <summary>
    ''' The error report is built and run in the Load handler, then read again in the Shown handler,
    ''' so it must already hold its finished document before printing or PDF output.
    ''' </summary>
    Private mrptErr As LineReport

    ''' <summary>
    ''' Controls are created and laid out in code. The viewer fills the top 628 pixels and the key
    ''' panel starts at 632, inside the 732-pixel client area.
    ''' </summary>
    Public Sub New()
        CntFP = New cntFkeyPanel.cntFkeyPanel
        RptViewer = New PageViewer
        Me.Text = gInHeaderTitle
        Me.ClientSize = New System.Drawing.Size(1032, 732)
        Me.StartPosition = FormStartPosition.CenterParent
        ' KeyPreview lets the form see function keys before the focused viewer does, so the
        ' KeyDown handler can pass them to the panel.
        Me.KeyPreview = True
        RptViewer.SetBounds(0, 0, 1032, 628)
        CntFP.Location = New System.Drawing.Point(0, 632)
        Me.Controls.Add(RptViewer)
        Me.Controls.Add(CntFP)
    End Sub

    Private Sub mFrmRptPrint_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        '------ファンクションキー
        CntFP.mcntFP_Init()
        ' Only preview mode enables F1 as the close key. Print and PDF modes close themselves in
        ' the Shown handler, so they need no key.
        If gintPrintType = 1 Then
            CntFP.mcntFPintF_FUNC(C_終了) = True
            CntFP.mcntFPstrL_NAME(C_終了) = "F1"
            CntFP.mcntFPstrB_NAME(C_終了) = "終了"
            CntFP.mcntFPcolBColor(C_終了) = Color.LightCoral
            CntFP.mcntFPcolFColor(C_終了) = Color.Black
        End If
        CntFP.cntsubFP_Disp(1)

        '------帳票作成
        mrptErr = New LineReport
        mrptErr.Title = Trim(gInHeaderTitle)
        mrptErr.DataSource = fncErrTable()
        ' Run lays out the pages so the document can be previewed, printed or written to PDF.
        mrptErr.Run()

        If gintPrintType = 1 Then
            RptViewer.Document = mrptErr.Document
        End If
    End Sub

    Private Sub mFrmRptPrint_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        ' Shown fires after Load, so the document is ready here. Modes 2 and 3 output it and close
        ' at once, while mode 1 stays open until F1.
        Select Case gintPrintType
            Case 2          '印刷
                ' The printer is chosen in order: gstrPrinterNm, then gstrIniプリンター, and if both
                ' are blank an empty name is passed.
                If Trim(gstrPrinterNm) <> "" Then
                    mrptErr.Document.Print(Trim(gstrPrinterNm))
                ElseIf Trim(gstrIniプリンター) <> "" Then
                    mrptErr.Document.Print(Trim(gstrIniプリンター))
                Else
                    mrptErr.Document.Print("")      '通常使うプリンター
                End If
                Me.Close()
            Case 3          'ＰＤＦ
                PdfWriter.Write(mrptErr.Document, gobjCommDB.mstrCSV_Write_File_Name)
                Me.Close()
        End Select
    End Sub

    '****************************************************************************
    '*  エラー行の一覧（見出しは帳票ヘッダー、列はエラーＣＳＶと同じ）            *
    '****************************************************************************
    Private Function fncErrTable() As DataTable
        Dim dtbErr As New DataTable
        Dim intI As Integer
        Dim strErr As String

        ' Captions come from the first header entry. TENPO and BUMON are added only when items 2
        ' and 8 are flagged 1; FncItem_Get maps those same numbers to the store and department
        ' fields.
        With gudt帳票ヘッダー項目Data_In(0)
            dtbErr.Columns.Add("LINE").Caption = Trim(.mstrHeaderNm1)
            If gudt項目Data_In(2).intFlag = 1 Then
                dtbErr.Columns.Add("TENPO").Caption = Trim(.mstrHeaderNm2)
            End If
            If gudt項目Data_In(8).intFlag = 1 Then
                dtbErr.Columns.Add("BUMON").Caption = Trim(.mstrHeaderNm3)
            End If
            dtbErr.Columns.Add("CD").Caption = Trim(.mstrHeaderNm4)
            dtbErr.Columns.Add("NM").Caption = Trim(.mstrHeaderNm5)
            dtbErr.Columns.Add("ERR").Caption = Trim(.mstrHeaderNm6)
        End With

        ' Index 0 is skipped, and LINE holds the array index. A row is added only when mintERR is
        ' non-zero, so a run with no errors yields a table with columns and no rows.
        For intI = 1 To gudtSYOHN.Length - 1
            With gudtSYOHN(intI)
                If .mintERR <> 0 Then
                    Dim dtrW As DataRow = dtbErr.NewRow
                    dtrW("LINE") = Format(intI, "#0")       '行番号
                    ' These checks follow the same flags that added the columns, so a row never
                    ' writes to a column that was left out.
                    If dtbErr.Columns.Contains("TENPO") Then
                        dtrW("TENPO") = Format(.mintTENPO, "#0")    '店番
                    End If
                    If dtbErr.Columns.Contains("BUMON") Then
                        dtrW("BUMON") = Format(.mintBUMON, "#0")    '部門番号
                    End If
                    dtrW("CD") = Format(.mlngCD, "#0")      '商品コード
                    dtrW("NM") = .mstrNM                    '商品名漢字１
                    ' エラー内容は " ,商品(…)" の形なので、先頭の空白とカンマを除く
                    strErr = Trim(.mstrErr)
                    If strErr.StartsWith(",") Then
                        strErr = Mid(strErr, 2)
                    End If
                    dtrW("ERR") = strErr                    'エラー内容
                    dtbErr.Rows.Add(dtrW)
                End If
            End With
        Next intI
        Return dtbErr
    End Function

    Private Sub mFrmRptPrint_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode >= Keys.F1 And e.KeyCode <= Keys.F12 Then
            ' Keys.F1 is 112, so subtracting 111 maps F1 to 1 and F12 to 12.
            CntFP.cntFkey_Down_Chk(e.KeyCode - 111)
        End If
    End Sub

    Private Sub CntFP_cntFkey_Down(ByVal e As Integer) Handles CntFP.cntFkey_Down
        ' Only the close key is handled, and it is enabled only in preview mode.
        Select Case e
            Case C_終了
                Me.Close()
        End Select
    End Sub

End Class
