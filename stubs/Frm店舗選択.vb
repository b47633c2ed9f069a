'*******************************************************************************
'*  Stand-in for the company's store picker (Frm店舗選択): the company's stores  *
'*  with check marks; OK hands the marks back in mudtTENPO_SET.                 *
'*******************************************************************************
Imports Oracle.DataAccess.Client

Namespace Frm店舗選択

    Public Class mFrm店舗選択
        Inherits Form

        Public Structure udtTENPO_SET
            Dim intTCD As Integer
            Dim strTNM As String
            Dim blnTSEL As Boolean
        End Structure

        Public mcnnMate As OracleConnection
        Public gobjcommDB As clsCommDB.mclsCommDB
        Public mstr名称 As String = ""
        Public mint店舗選択 As Integer
        Public mintGroup_S As Integer
        Public mintTenpo_E As Integer
        Public mblnOutFlag As Boolean
        Public mintTenpo_Max As Integer
        Public mudtTENPO_SET() As udtTENPO_SET = New udtTENPO_SET() {}

        Friend WithEvents clbTenpo As New CheckedListBox
        Friend WithEvents btnOK As New Button
        Friend WithEvents btnCancel As New Button

        Public Sub New()
            FormBorderStyle = FormBorderStyle.FixedDialog
            StartPosition = FormStartPosition.CenterScreen
            ClientSize = New Size(360, 400)
            clbTenpo.SetBounds(10, 10, 340, 340)
            clbTenpo.CheckOnClick = True
            btnOK.Text = "OK"
            btnOK.SetBounds(190, 360, 75, 30)
            btnCancel.Text = "取消"
            btnCancel.SetBounds(275, 360, 75, 30)
            btnCancel.DialogResult = DialogResult.Cancel
            Controls.AddRange(New Control() {clbTenpo, btnOK, btnCancel})
            AcceptButton = btnOK
            CancelButton = btnCancel
        End Sub

        ''' <summary>Clears every mark.</summary>
        Public Sub subProc_Ｇ全解除()
            For s As Integer = 0 To mudtTENPO_SET.Length - 1
                mudtTENPO_SET(s).blnTSEL = False
            Next
        End Sub

        Private Sub mFrm店舗選択_Load(sender As Object, e As EventArgs) Handles Me.Load
            Text = mstr名称
            mblnOutFlag = False
            Dim intKaisya As Integer = CInt(Val(gobjcommDB.Xml初期設定.Xml会社))
            Dim lstTenpo As New List(Of udtTENPO_SET)
            ' The stores come from the Tables DataSet of this stub's connection, which Oracle's
            ' OracleConnection does not have.
            For Each drw As DataRow In mcnnMate.Tables.Tables("TENPO").Rows
                Dim intCD As Integer = CInt(drw("CD"))
                If CInt(drw("KAISYA")) <> intKaisya OrElse intCD < mintGroup_S OrElse intCD > mintTenpo_E Then Continue For
                Dim udt As New udtTENPO_SET With {.intTCD = intCD, .strTNM = CStr(drw("NAME"))}
                udt.blnTSEL = mudtTENPO_SET.Any(Function(u) u.intTCD = intCD AndAlso u.blnTSEL)
                lstTenpo.Add(udt)
            Next
            mudtTENPO_SET = lstTenpo.ToArray()
            mintTenpo_Max = mudtTENPO_SET.Length
            clbTenpo.Items.Clear()
            For Each udt As udtTENPO_SET In mudtTENPO_SET
                clbTenpo.Items.Add(Format(udt.intTCD, "0000") & "  " & udt.strTNM, udt.blnTSEL)
            Next
        End Sub

        Private Sub btnOK_Click(sender As Object, e As EventArgs) Handles btnOK.Click
            For s As Integer = 0 To mudtTENPO_SET.Length - 1
                mudtTENPO_SET(s).blnTSEL = clbTenpo.GetItemChecked(s)
            Next
            mintTenpo_Max = mudtTENPO_SET.Length
            mblnOutFlag = True
            DialogResult = DialogResult.OK
        End Sub

    End Class

End Namespace
