Imports System.Data.OleDb
Imports System.Data.SqlClient
Imports System.Text
Imports GrapeCity.ActiveReports

Imports GrapeCity.ActiveReports.Export.Pdf
Imports clsCommDB.ClsComFnc
Imports System.Drawing.Printing
Imports Oracle.DataAccess.Client
Imports clsCommDB
Imports clsTENPO
Imports clsBUMON
Imports clsTANTO
Imports clsSYSTM
Imports clsMAKER
Imports clsCLASS
Imports clsHINBAN
Imports clsSNAME
Imports clsSIIRE
Imports clsSYOHN
Imports clsSYOHNPR
Imports ClsLASTSIIRE
Imports cls共通処理
Imports cls画面
Imports System.Xml

Imports System.Xml.Serialization
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class mFrmH1286MT
    Inherits System.Windows.Forms.Form

#Region "フィールド"
    '2015/01/05
    Private mblnDBOpen As Boolean
    ''' <summary>
    ''' The upper bound is 24, so this holds 25 flags, indexed 0 through 24.
    ''' </summary>
    Private Fkey(24) As Boolean 'ファンクションキーの状態
    ''' <summary>
    ''' Like the other Boolean fields here, it starts as False until some code assigns it.
    ''' </summary>
    Private mblnChk_Cancel As Boolean   ''Cancelチェック
    Private mblnERR_On As Boolean
    Private mblnFButton_On As Boolean   'Ｆボタン制御
    ''' <summary>
    ''' This control is not added to the form's Controls collection, so it has no parent and never
    ''' shows on screen.
    ''' </summary>
    Private mconCONTROL As New Control

    ''' <summary>
    ''' An Integer starts at 0, so until it is assigned it reads as the general (一般) case in its own
    ''' comment.
    ''' </summary>
    Private mintBumon As Integer    '所属部門(0:一般,1:食品)

    ''' <summary>
    ''' Like mconCONTROL, this label is never added to Me.Controls, so it is not displayed.
    ''' </summary>
    Private mlbl処理区分 As New Label

    '2015/01/14 XML定義取得処理
#Region "XML定義取得処理"
    '画面定義XML用変数
    Public mXml画面定義_In As XmlData
    ''' <summary>
    ''' It has the same XmlData type as the input definition, and the shared serializer handles
    ''' both.
    ''' </summary>
    Public mXml画面定義_Out As XmlData
    ''' <summary>
    ''' The path starts with a backslash and has no drive, so it is shaped to be appended to a
    ''' folder path.
    ''' </summary>
    Public mstr画面定義_InFile As String = "\INI\H1286MT_In_商品CSV取込.xml"
    Public mstr画面定義_OutFile As String = "\INI\H1286MT_Out_商品CSV書出.xml"
    ''' <summary>
    ''' Unlike the two fixed file names above, this field has no initial value and is Nothing until
    ''' assigned.
    ''' </summary>
    Public mstrXml画面定義_File As String
    ''' <summary>
    ''' Shift_JIS stores Japanese characters as two bytes, so byte lengths of text differ from
    ''' character counts.
    ''' </summary>
    Public Shift_JIS As Encoding = Encoding.GetEncoding("Shift_JIS")
    ''' <summary>
    ''' Both definition fields are typed XmlData, so this one serializer fits either file.
    ''' </summary>
    Public serializer As New XmlSerializer(GetType(XmlData))
#End Region

#End Region

    ''' <summary>
    ''' Field initializers, including the Shift_JIS encoding and serializer, run before this body,
    ''' so a failure there stops the form before any control exists.
    ''' </summary>
    Public Sub New()
        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()
        ' InitializeComponentコールの後で初期化を追加します。

    End Sub

    ' メイン エントリ ポイントです。
    <STAThread()> _
    Public Shared Sub Main()
        ' Blocks until this form closes and ends the program when it returns.
        Application.Run(New mFrmH1286MT())
    End Sub

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' When disposing is False the call comes from the finalizer, so other managed objects may
        ' already be finalized and are left alone.
        If disposing AndAlso components IsNot Nothing Then
            ' InitializeComponent never assigns components, so it stays Nothing and this line is
            ' skipped unless other code fills the container.
            components.Dispose()
        End If
        ' Runs even when disposing is False, so base cleanup always happens.
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.CntFP = New cntFkeyPanel.cntFkeyPanel()
        Me.lblMemo1 = New System.Windows.Forms.Label()
        Me.CntHP = New cntHaedPanel.cntHeadPanel()
        Me.txtCSV_File = New System.Windows.Forms.TextBox()
        Me.lblInTiTle = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.lblTenpo = New System.Windows.Forms.Label()
        Me.lblTenpoNM = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.chkUPDATE = New System.Windows.Forms.CheckBox()
        Me.chkNEW = New System.Windows.Forms.CheckBox()
        Me.lblIn種別 = New System.Windows.Forms.Label()
        Me.lblInヘッド = New System.Windows.Forms.Label()
        Me.lblRead_Co = New System.Windows.Forms.Label()
        Me.lblOK_Co = New System.Windows.Forms.Label()
        Me.lblNG_Co = New System.Windows.Forms.Label()
        Me.lblSyori_Co = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lblTouroku_Co = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.lblOutヘッド = New System.Windows.Forms.Label()
        Me.lblOut種別 = New System.Windows.Forms.Label()
        Me.lblOutTitle = New System.Windows.Forms.Label()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'CntFP
        '
        Me.CntFP.Location = New System.Drawing.Point(0, 616)
        Me.CntFP.Name = "CntFP"
        Me.CntFP.Size = New System.Drawing.Size(1012, 100)
        Me.CntFP.TabIndex = 0
        Me.CntFP.TabStop = False
        '
        'lblMemo1
        '
        Me.lblMemo1.BackColor = System.Drawing.Color.Transparent
        Me.lblMemo1.Font = New System.Drawing.Font("MS UI Gothic", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMemo1.ForeColor = System.Drawing.Color.Blue
        Me.lblMemo1.Location = New System.Drawing.Point(8, 592)
        Me.lblMemo1.Name = "lblMemo1"
        Me.lblMemo1.Size = New System.Drawing.Size(996, 24)
        Me.lblMemo1.TabIndex = 0
        Me.lblMemo1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CntHP
        '
        Me.CntHP.Location = New System.Drawing.Point(0, -4)
        Me.CntHP.Name = "CntHP"
        Me.CntHP.Size = New System.Drawing.Size(1012, 96)
        Me.CntHP.TabIndex = 0
        Me.CntHP.TabStop = False
        '
        'txtCSV_File
        '
        Me.txtCSV_File.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtCSV_File.Location = New System.Drawing.Point(52, 176)
        Me.txtCSV_File.Name = "txtCSV_File"
        Me.txtCSV_File.ReadOnly = True
        Me.txtCSV_File.Size = New System.Drawing.Size(896, 26)
        Me.txtCSV_File.TabIndex = 1
        '
        'lblInTiTle
        '
        Me.lblInTiTle.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblInTiTle.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInTiTle.ForeColor = System.Drawing.Color.ForestGreen
        Me.lblInTiTle.Location = New System.Drawing.Point(176, 148)
        Me.lblInTiTle.Name = "lblInTiTle"
        Me.lblInTiTle.Size = New System.Drawing.Size(480, 28)
        Me.lblInTiTle.TabIndex = 2
        Me.lblInTiTle.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.Location = New System.Drawing.Point(110, 286)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(124, 28)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "データ件数 : "
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label3
        '
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label3.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.Location = New System.Drawing.Point(360, 286)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(124, 28)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "正常件数 : "
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label4
        '
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label4.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4.Location = New System.Drawing.Point(360, 314)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(124, 28)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "エラー件数 : "
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblTenpo
        '
        Me.lblTenpo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTenpo.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTenpo.Location = New System.Drawing.Point(108, 390)
        Me.lblTenpo.Name = "lblTenpo"
        Me.lblTenpo.Size = New System.Drawing.Size(124, 28)
        Me.lblTenpo.TabIndex = 9
        Me.lblTenpo.Text = "対象店舗 : "
        Me.lblTenpo.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblTenpo.Visible = False
        '
        'lblTenpoNM
        '
        Me.lblTenpoNM.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblTenpoNM.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTenpoNM.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTenpoNM.Location = New System.Drawing.Point(234, 390)
        Me.lblTenpoNM.Name = "lblTenpoNM"
        Me.lblTenpoNM.Size = New System.Drawing.Size(626, 100)
        Me.lblTenpoNM.TabIndex = 10
        Me.lblTenpoNM.Text = "対象店舗"
        Me.lblTenpoNM.Visible = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.chkUPDATE)
        Me.GroupBox1.Controls.Add(Me.chkNEW)
        Me.GroupBox1.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(104, 516)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(756, 64)
        Me.GroupBox1.TabIndex = 11
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "　更新条件"
        Me.GroupBox1.Visible = False
        '
        'chkUPDATE
        '
        Me.chkUPDATE.AutoSize = True
        Me.chkUPDATE.Location = New System.Drawing.Point(448, 24)
        Me.chkUPDATE.Name = "chkUPDATE"
        Me.chkUPDATE.Size = New System.Drawing.Size(270, 23)
        Me.chkUPDATE.TabIndex = 1
        Me.chkUPDATE.Text = " 　変更のデーターを対象とします"
        Me.chkUPDATE.UseVisualStyleBackColor = True
        '
        'chkNEW
        '
        Me.chkNEW.AutoSize = True
        Me.chkNEW.Location = New System.Drawing.Point(132, 24)
        Me.chkNEW.Name = "chkNEW"
        Me.chkNEW.Size = New System.Drawing.Size(270, 23)
        Me.chkNEW.TabIndex = 0
        Me.chkNEW.Text = " 　新規のデーターを対象とします"
        Me.chkNEW.UseVisualStyleBackColor = True
        '
        'lblIn種別
        '
        Me.lblIn種別.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblIn種別.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblIn種別.ForeColor = System.Drawing.Color.ForestGreen
        Me.lblIn種別.Location = New System.Drawing.Point(660, 136)
        Me.lblIn種別.Name = "lblIn種別"
        Me.lblIn種別.Size = New System.Drawing.Size(288, 20)
        Me.lblIn種別.TabIndex = 12
        Me.lblIn種別.Text = "商品CSVファイル"
        Me.lblIn種別.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblInヘッド
        '
        Me.lblInヘッド.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblInヘッド.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInヘッド.ForeColor = System.Drawing.Color.ForestGreen
        Me.lblInヘッド.Location = New System.Drawing.Point(660, 156)
        Me.lblInヘッド.Name = "lblInヘッド"
        Me.lblInヘッド.Size = New System.Drawing.Size(288, 20)
        Me.lblInヘッド.TabIndex = 13
        Me.lblInヘッド.Text = "商品CSVファイル"
        Me.lblInヘッド.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblRead_Co
        '
        Me.lblRead_Co.BackColor = System.Drawing.Color.White
        Me.lblRead_Co.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblRead_Co.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblRead_Co.ForeColor = System.Drawing.Color.Black
        Me.lblRead_Co.Location = New System.Drawing.Point(234, 286)
        Me.lblRead_Co.Name = "lblRead_Co"
        Me.lblRead_Co.Size = New System.Drawing.Size(124, 28)
        Me.lblRead_Co.TabIndex = 14
        Me.lblRead_Co.Text = "0 "
        Me.lblRead_Co.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblOK_Co
        '
        Me.lblOK_Co.BackColor = System.Drawing.Color.White
        Me.lblOK_Co.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblOK_Co.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblOK_Co.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblOK_Co.Location = New System.Drawing.Point(484, 286)
        Me.lblOK_Co.Name = "lblOK_Co"
        Me.lblOK_Co.Size = New System.Drawing.Size(124, 28)
        Me.lblOK_Co.TabIndex = 15
        Me.lblOK_Co.Text = "0 "
        Me.lblOK_Co.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblNG_Co
        '
        Me.lblNG_Co.BackColor = System.Drawing.Color.White
        Me.lblNG_Co.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblNG_Co.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNG_Co.ForeColor = System.Drawing.Color.Red
        Me.lblNG_Co.Location = New System.Drawing.Point(484, 314)
        Me.lblNG_Co.Name = "lblNG_Co"
        Me.lblNG_Co.Size = New System.Drawing.Size(124, 28)
        Me.lblNG_Co.TabIndex = 16
        Me.lblNG_Co.Text = "0 "
        Me.lblNG_Co.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSyori_Co
        '
        Me.lblSyori_Co.BackColor = System.Drawing.Color.White
        Me.lblSyori_Co.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSyori_Co.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSyori_Co.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblSyori_Co.Location = New System.Drawing.Point(734, 286)
        Me.lblSyori_Co.Name = "lblSyori_Co"
        Me.lblSyori_Co.Size = New System.Drawing.Size(124, 28)
        Me.lblSyori_Co.TabIndex = 18
        Me.lblSyori_Co.Text = "0 "
        Me.lblSyori_Co.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label6
        '
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label6.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label6.Location = New System.Drawing.Point(610, 286)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(124, 28)
        Me.Label6.TabIndex = 17
        Me.Label6.Text = "処理件数 : "
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1
        '
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label1.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.Location = New System.Drawing.Point(52, 148)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(124, 28)
        Me.Label1.TabIndex = 19
        Me.Label1.Text = "読込ファイル :"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblTouroku_Co
        '
        Me.lblTouroku_Co.BackColor = System.Drawing.Color.White
        Me.lblTouroku_Co.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTouroku_Co.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTouroku_Co.ForeColor = System.Drawing.Color.Blue
        Me.lblTouroku_Co.Location = New System.Drawing.Point(734, 314)
        Me.lblTouroku_Co.Name = "lblTouroku_Co"
        Me.lblTouroku_Co.Size = New System.Drawing.Size(124, 28)
        Me.lblTouroku_Co.TabIndex = 21
        Me.lblTouroku_Co.Text = "0 "
        Me.lblTouroku_Co.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label7
        '
        Me.Label7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label7.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label7.Location = New System.Drawing.Point(610, 314)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(124, 28)
        Me.Label7.TabIndex = 20
        Me.Label7.Text = "登録件数 : "
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label5
        '
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label5.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label5.Location = New System.Drawing.Point(52, 226)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(124, 28)
        Me.Label5.TabIndex = 25
        Me.Label5.Text = "書出ファイル :"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblOutヘッド
        '
        Me.lblOutヘッド.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblOutヘッド.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblOutヘッド.ForeColor = System.Drawing.Color.Blue
        Me.lblOutヘッド.Location = New System.Drawing.Point(660, 234)
        Me.lblOutヘッド.Name = "lblOutヘッド"
        Me.lblOutヘッド.Size = New System.Drawing.Size(288, 20)
        Me.lblOutヘッド.TabIndex = 24
        Me.lblOutヘッド.Text = "商品CSVファイル"
        Me.lblOutヘッド.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblOut種別
        '
        Me.lblOut種別.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblOut種別.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblOut種別.ForeColor = System.Drawing.Color.Blue
        Me.lblOut種別.Location = New System.Drawing.Point(660, 214)
        Me.lblOut種別.Name = "lblOut種別"
        Me.lblOut種別.Size = New System.Drawing.Size(288, 20)
        Me.lblOut種別.TabIndex = 23
        Me.lblOut種別.Text = "商品CSVファイル"
        Me.lblOut種別.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblOutTitle
        '
        Me.lblOutTitle.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblOutTitle.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblOutTitle.ForeColor = System.Drawing.Color.Blue
        Me.lblOutTitle.Location = New System.Drawing.Point(176, 226)
        Me.lblOutTitle.Name = "lblOutTitle"
        Me.lblOutTitle.Size = New System.Drawing.Size(480, 28)
        Me.lblOutTitle.TabIndex = 22
        Me.lblOutTitle.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'mFrmH1286MT
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1013, 713)
        Me.ControlBox = False
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.lblOutヘッド)
        Me.Controls.Add(Me.lblOut種別)
        Me.Controls.Add(Me.lblOutTitle)
        Me.Controls.Add(Me.lblTouroku_Co)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblSyori_Co)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.lblNG_Co)
        Me.Controls.Add(Me.lblOK_Co)
        Me.Controls.Add(Me.lblRead_Co)
        Me.Controls.Add(Me.lblInヘッド)
        Me.Controls.Add(Me.lblIn種別)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.lblTenpoNM)
        Me.Controls.Add(Me.lblTenpo)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.lblInTiTle)
        Me.Controls.Add(Me.txtCSV_File)
        Me.Controls.Add(Me.CntHP)
        Me.Controls.Add(Me.lblMemo1)
        Me.Controls.Add(Me.CntFP)
        Me.KeyPreview = True
        Me.Name = "mFrmH1286MT"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Tag = ""
        Me.Text = "H1286MT商品CsvToCsv"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    ''' <summary>
    ''' WithEvents lets handlers bind with Handles clauses, so renaming one of these fields breaks
    ''' any clause that names it.
    ''' </summary>
    Friend WithEvents CntFP As cntFkeyPanel.cntFkeyPanel
    Friend WithEvents lblMemo1 As System.Windows.Forms.Label
    ''' <summary>
    ''' The Y position of -4 puts the header panel's top edge slightly above the client area.
    ''' </summary>
    Friend WithEvents CntHP As cntHaedPanel.cntHeadPanel
    ''' <summary>
    ''' ReadOnly stops the user from typing a path, so only code can set the text.
    ''' </summary>
    Friend WithEvents txtCSV_File As System.Windows.Forms.TextBox
    Friend WithEvents lblInTiTle As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    ''' <summary>
    ''' This label and lblTenpoNM start hidden and show only if code sets Visible to True.
    ''' </summary>
    Friend WithEvents lblTenpo As System.Windows.Forms.Label
    Friend WithEvents lblTenpoNM As System.Windows.Forms.Label
    ''' <summary>
    ''' The group box starts hidden, which hides chkNEW and chkUPDATE with it; both start unchecked.
    ''' </summary>
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents chkUPDATE As System.Windows.Forms.CheckBox
    Friend WithEvents chkNEW As System.Windows.Forms.CheckBox
    Friend WithEvents lblIn種別 As System.Windows.Forms.Label
    Friend WithEvents lblInヘッド As System.Windows.Forms.Label
    ''' <summary>
    ''' This and the other count labels start as "0 " and are right-aligned against their borders.
    ''' </summary>
    Friend WithEvents lblRead_Co As System.Windows.Forms.Label
    Friend WithEvents lblOK_Co As System.Windows.Forms.Label
    Friend WithEvents lblNG_Co As System.Windows.Forms.Label
    Friend WithEvents lblSyori_Co As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lblTouroku_Co As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents lblOutヘッド As System.Windows.Forms.Label
    Friend WithEvents lblOut種別 As System.Windows.Forms.Label
    ''' <summary>
    ''' Like lblInTiTle, this title label has no design-time text and stays blank until code sets
    ''' it.
    ''' </summary>
    Friend WithEvents lblOutTitle As System.Windows.Forms.Label
End Class
