'*******************************************************************************
'*  Stand-in for the company's function-key panel control (cntFkeyPanel).       *
'*  Twelve key buttons (keys 1-12, or 13-24 while the second row shows), a      *
'*  message line and a progress bar.                                            *
'*******************************************************************************
Namespace cntFkeyPanel

    Public Class cntFkeyPanel
        Inherits UserControl

        Public mcntFPintF_FUNC(24) As Boolean
        Public mcntFPstrL_NAME(24) As String
        Public mcntFPstrB_NAME(24) As String
        Public mcntFPcolBColor(24) As Color
        Public mcntFPcolFColor(24) As Color
        Public mcntFPstrMsg As String = ""
        Public mcntFPintPbar(1) As Integer

        Public Event cntFkey_Down(ByVal e As Integer)
        Public Event cntFkey_Mouse(ByVal e As Boolean, ByVal intI As Integer)

        Private mbtnKey(12) As Button
        Private mlblMsg As New Label
        Private mpgbBar As New ProgressBar
        Private mintRow As Integer = 1

        Public Sub New()
            Size = New Size(1012, 100)
            mlblMsg.SetBounds(4, 2, 1004, 22)
            mlblMsg.TextAlign = ContentAlignment.MiddleCenter
            mpgbBar.SetBounds(4, 26, 1004, 14)
            Controls.Add(mlblMsg)
            Controls.Add(mpgbBar)
            For i As Integer = 1 To 12
                Dim btn As New Button
                btn.SetBounds(4 + (i - 1) * 84, 44, 82, 52)
                btn.Tag = i
                btn.TabStop = False
                AddHandler btn.Click, Sub(sender, e) cntFkey_Down_Chk(CInt(DirectCast(sender, Button).Tag))
                AddHandler btn.MouseEnter, Sub(sender, e) RaiseEvent cntFkey_Mouse(True, KeyNo(CInt(DirectCast(sender, Button).Tag)))
                AddHandler btn.MouseLeave, Sub(sender, e) RaiseEvent cntFkey_Mouse(False, KeyNo(CInt(DirectCast(sender, Button).Tag)))
                mbtnKey(i) = btn
                Controls.Add(btn)
            Next
            mcntFP_Init()
        End Sub

        '  key number of button n in the row now shown
        Private Function KeyNo(ByVal n As Integer) As Integer
            Return If(mintRow = 2, n + 12, n)
        End Function

        Public Sub mcntFP_Init()
            For i As Integer = 0 To 24
                mcntFPintF_FUNC(i) = False
                mcntFPstrL_NAME(i) = ""
                mcntFPstrB_NAME(i) = ""
                mcntFPcolBColor(i) = SystemColors.Control
                mcntFPcolFColor(i) = SystemColors.ControlText
            Next
            mcntFPstrMsg = ""
            mcntFPintPbar(0) = 0
            mcntFPintPbar(1) = 0
        End Sub

        ''' <summary>1: keys 1-12, 2: keys 13-24, 5: the message line, 6: the progress bar.</summary>
        Public Sub cntsubFP_Disp(ByVal intMode As Integer)
            Select Case intMode
                Case 1, 2
                    mintRow = intMode
                    For i As Integer = 1 To 12
                        Dim k As Integer = KeyNo(i)
                        mbtnKey(i).Text = mcntFPstrL_NAME(k) & vbCrLf & mcntFPstrB_NAME(k)
                        mbtnKey(i).BackColor = mcntFPcolBColor(k)
                        mbtnKey(i).ForeColor = mcntFPcolFColor(k)
                        mbtnKey(i).Enabled = mcntFPintF_FUNC(k)
                    Next
                Case 5
                    mlblMsg.Text = mcntFPstrMsg
                Case 6
                    mpgbBar.Maximum = Math.Max(mcntFPintPbar(0), 0)
                    mpgbBar.Value = Math.Min(Math.Max(mcntFPintPbar(1), 0), mpgbBar.Maximum)
            End Select
        End Sub

        Public Sub cntsubFP_Focus(ByVal intKey As Integer)
            mbtnKey((intKey - 1) Mod 12 + 1).Focus()
        End Sub

        ''' <summary>Raises cntFkey_Down for key n of the row shown, when that key is enabled.</summary>
        Public Sub cntFkey_Down_Chk(ByVal intKey As Integer)
            If intKey < 1 OrElse intKey > 24 Then Exit Sub
            If intKey <= 12 Then intKey = KeyNo(intKey)
            If mcntFPintF_FUNC(intKey) Then RaiseEvent cntFkey_Down(intKey)
        End Sub

    End Class

End Namespace
