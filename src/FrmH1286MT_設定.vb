'''============================================================================
'''<summary>
'''設定画面（この端末のＣＳＶ読込・書出、ＰＤＦのフォルダとプリンター）
'''</summary>
'''============================================================================
Public Class FrmH1286MT_設定
    Inherits System.Windows.Forms.Form

    Friend WithEvents txtREAD_PATH As TextBox
    Friend WithEvents chkREAD_Last As CheckBox
    Friend WithEvents txtWRITE_PATH As TextBox
    Friend WithEvents chkWRITE_Last As CheckBox
    Friend WithEvents txtPDF_PATH As TextBox
    Friend WithEvents txtPrinter As TextBox
    Friend WithEvents btnOK As Button
    Friend WithEvents btnCancel As Button

    ''' <summary>
    ''' Controls are created in code; each label row sits 56 pixels below the previous one to line
    ''' up with its text box at y 12, 68, 124 and 180.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub InitializeComponent()
        Dim strLabel() As String = {"ＣＳＶ読込フォルダ :", "ＣＳＶ書出フォルダ :", "ＰＤＦフォルダ :", "プリンター :"}
        Dim intI As Integer

        Me.txtREAD_PATH = New TextBox()
        Me.chkREAD_Last = New CheckBox()
        Me.txtWRITE_PATH = New TextBox()
        Me.chkWRITE_Last = New CheckBox()
        Me.txtPDF_PATH = New TextBox()
        Me.txtPrinter = New TextBox()
        Me.btnOK = New Button()
        Me.btnCancel = New Button()
        For intI = 0 To 3
            Me.Controls.Add(New Label With {.Text = strLabel(intI), .TextAlign = ContentAlignment.MiddleRight,
                                            .Bounds = New Rectangle(8, 12 + intI * 56, 150, 22)})
        Next
        Me.txtREAD_PATH.Bounds = New Rectangle(160, 12, 420, 22)
        Me.chkREAD_Last.Bounds = New Rectangle(160, 36, 420, 20)
        Me.chkREAD_Last.Text = "前回のフォルダから開く"
        Me.txtWRITE_PATH.Bounds = New Rectangle(160, 68, 420, 22)
        Me.chkWRITE_Last.Bounds = New Rectangle(160, 92, 420, 20)
        Me.chkWRITE_Last.Text = "前回のフォルダから開く"
        Me.txtPDF_PATH.Bounds = New Rectangle(160, 124, 420, 22)
        Me.txtPrinter.Bounds = New Rectangle(160, 180, 420, 22)
        Me.btnOK.Bounds = New Rectangle(400, 224, 86, 30)
        Me.btnOK.Text = "ＯＫ"
        Me.btnCancel.Bounds = New Rectangle(494, 224, 86, 30)
        Me.btnCancel.Text = "取消"
        Me.btnCancel.DialogResult = DialogResult.Cancel
        Me.Controls.AddRange(New Control() {Me.txtREAD_PATH, Me.chkREAD_Last, Me.txtWRITE_PATH, Me.chkWRITE_Last,
                                            Me.txtPDF_PATH, Me.txtPrinter, Me.btnOK, Me.btnCancel})
        Me.AcceptButton = Me.btnOK
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New Size(596, 266)
        Me.FormBorderStyle = FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.StartPosition = FormStartPosition.CenterScreen
        Me.Text = gstrPGMID & " 設定"
    End Sub

    ''' <summary>
    ''' Shows the current globals; each Last setting is stored as 1 or 0 and ticks its box only when
    ''' 1.
    ''' </summary>
    Private Sub FrmH1286MT_設定_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        txtREAD_PATH.Text = gstrIniCSV_READ_PATH
        chkREAD_Last.Checked = (gintIniCSV_READ_Last = 1)
        txtWRITE_PATH.Text = gstrIniCSV_WRITE_PATH
        chkWRITE_Last.Checked = (gintIniCSV_WRITE_Last = 1)
        txtPDF_PATH.Text = gstrIniPDF_PATH
        txtPrinter.Text = gstrIniプリンター
    End Sub

    ''' <summary>
    ''' Updates the globals and the in-memory Xml初期設定 together, with the Last flags as the text 1 or
    ''' 0; this handler writes no file, and Cancel changes nothing.
    ''' </summary>
    Private Sub btnOK_Click(sender As Object, e As EventArgs) Handles btnOK.Click
        gstrIniCSV_READ_PATH = txtREAD_PATH.Text
        gintIniCSV_READ_Last = If(chkREAD_Last.Checked, 1, 0)
        gstrIniCSV_WRITE_PATH = txtWRITE_PATH.Text
        gintIniCSV_WRITE_Last = If(chkWRITE_Last.Checked, 1, 0)
        gstrIniPDF_PATH = txtPDF_PATH.Text
        gstrIniプリンター = txtPrinter.Text
        With gobjCommDB.Xml初期設定
            .XmlCSV_READ_PATH = gstrIniCSV_READ_PATH
            .XmlCSV_READ_Last = Format(gintIniCSV_READ_Last, "0")
            .XmlCSV_WRITE_PATH = gstrIniCSV_WRITE_PATH
            .XmlCSV_WRITE_Last = Format(gintIniCSV_WRITE_Last, "0")
            .XmlPDF_PATH = gstrIniPDF_PATH
            .Xmlプリンター = gstrIniプリンター
        End With
        ' Setting DialogResult closes a form shown with ShowDialog and tells the caller that OK
        ' was chosen.
        Me.DialogResult = DialogResult.OK
    End Sub

End Class
