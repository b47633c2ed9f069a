Partial Public Class FrmH1286MT_変更
    Inherits System.Windows.Forms.Form

    'この画面のファンクションキー（タブ順にも使う）
    Public Const C_FOut書出 As Integer = 10
    Public Const C_F確定 As Integer = 12

    Public gblnRead_only As Boolean     '参照のみ
    Public gblnIn処理 As Boolean        'True:入力定義、False:出力定義
    Public gblnSetFlag As Boolean       '定義を保存した
    Public mXml画面定義_In As mFrmH1286MT.XmlData
    Public mXml画面定義_Out As mFrmH1286MT.XmlData

    Public Sub New()
        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()
    End Sub

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

End Class
