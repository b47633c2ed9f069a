'*******************************************************************************
'*  Stand-ins for the company's common parts (cls共通): the JAN code check and   *
'*  the password dialog.                                                        *
'*******************************************************************************
Namespace cls共通

    Public Class mClsＪＡＮ管理

        Public mlngInJAN As Long

        ''' <summary>Modulus-10 check digit of a code body, weights 3 and 1 from the right.</summary>
        Public Shared Function CheckDigit(ByVal strBody As String) As Integer
            Dim intSum As Integer = 0
            For i As Integer = 0 To strBody.Length - 1
                Dim intDigit As Integer = AscW(strBody(strBody.Length - 1 - i)) - AscW("0"c)
                intSum += intDigit * If(i Mod 2 = 0, 3, 1)
            Next
            Return (10 - intSum Mod 10) Mod 10
        End Function

        ''' <summary>0 passes (nothing entered); an 8- or 13-digit code passes when its last digit is its check digit.</summary>
        Public Function fncＪＡＮ_Chk() As Boolean
            If mlngInJAN = 0 Then Return True
            Dim strJAN As String = mlngInJAN.ToString()
            If mlngInJAN < 0 OrElse (strJAN.Length <> 8 AndAlso strJAN.Length <> 13) Then Return False
            Return CheckDigit(strJAN.Substring(0, strJAN.Length - 1)) = AscW(strJAN(strJAN.Length - 1)) - AscW("0"c)
        End Function

    End Class

    ''' <summary>Asks for a staff password (a number) into mintPassWord.</summary>
    Public Class mFrmPassWord
        Inherits Form

        Public mintPassWord As Integer

        Friend WithEvents txtPassWord As New TextBox
        Friend WithEvents btnOK As New Button
        Friend WithEvents btnCancel As New Button

        Public Sub New()
            Text = "パスワード"
            FormBorderStyle = FormBorderStyle.FixedDialog
            StartPosition = FormStartPosition.CenterScreen
            ClientSize = New Size(260, 90)
            Dim lbl As New Label With {.Text = "パスワード :", .Bounds = New Rectangle(10, 14, 80, 20)}
            txtPassWord.SetBounds(94, 12, 150, 20)
            txtPassWord.UseSystemPasswordChar = True
            btnOK.Text = "OK"
            btnOK.SetBounds(94, 50, 70, 28)
            btnCancel.Text = "取消"
            btnCancel.SetBounds(174, 50, 70, 28)
            btnCancel.DialogResult = DialogResult.Cancel
            Controls.AddRange(New Control() {lbl, txtPassWord, btnOK, btnCancel})
            AcceptButton = btnOK
            CancelButton = btnCancel
        End Sub

        Private Sub mFrmPassWord_VisibleChanged(sender As Object, e As EventArgs) Handles Me.VisibleChanged
            If Not Visible Then Exit Sub
            mintPassWord = 0
            txtPassWord.Text = ""
            txtPassWord.Focus()
        End Sub

        Private Sub btnOK_Click(sender As Object, e As EventArgs) Handles btnOK.Click
            mintPassWord = CInt(Val(txtPassWord.Text))
            DialogResult = DialogResult.OK
        End Sub

    End Class

End Namespace
