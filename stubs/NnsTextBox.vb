'*******************************************************************************
'*  Stand-in for the company's NnsTextBox control library (not available here). *
'*  A TextBox carrying the Nns properties the designers set: digits only in the *
'*  number modes, read-only in the Readonly mode, NnsMaxByte as the length      *
'*  limit in Shift_JIS bytes.                                                   *
'*******************************************************************************
Imports System.Text

Namespace NnsTextBox

    Public Class NnsTextBox
        Inherits TextBox

        Public Enum CHAR_MODE
            NO
            NUMBER
            [Readonly]
            全角
        End Enum

        Public Enum USE_MODE
            KEEP_SIGN
            NNS
            NUMBER_ONLY
            数字
            通常
        End Enum

        Private mintCharMode As CHAR_MODE = CHAR_MODE.NO

        Public Property NnsMode As USE_MODE = USE_MODE.通常
        Public Property NnsDecimal As Integer
        Public Property NnsDefault As String = ""
        Public Property NnsErrValue As Boolean
        Public Property NnsExitCheck As Boolean
        Public Property NnsFormat As String = ""
        Public Property NnsMaxByte As Integer
        Public Property NnsMaxValue As Decimal
        Public Property NnsMinValue As Decimal
        Public Property NnsMsg As String = ""
        Public Property NnsNextFocus As Boolean
        Public Property NnsOnlyChar As String = ""
        Public Property NnsSelAll As Boolean
        Public Property Nnsﾏｲﾅｽ As Boolean

        Public Property NnsCharMode As CHAR_MODE
            Get
                Return mintCharMode
            End Get
            Set(value As CHAR_MODE)
                mintCharMode = value
                Me.ReadOnly = (value = CHAR_MODE.Readonly)
            End Set
        End Property

        Private ReadOnly Property NumberOnly As Boolean
            Get
                Return mintCharMode = CHAR_MODE.NUMBER OrElse NnsMode = USE_MODE.NUMBER_ONLY OrElse NnsMode = USE_MODE.数字
            End Get
        End Property

        Protected Overrides Sub OnKeyPress(e As KeyPressEventArgs)
            If Not Char.IsControl(e.KeyChar) Then
                If NumberOnly AndAlso Not Char.IsDigit(e.KeyChar) Then
                    e.Handled = True
                ElseIf NnsMaxByte > 0 Then
                    Dim strNew As String = Text.Remove(SelectionStart, SelectionLength).Insert(SelectionStart, e.KeyChar)
                    If Encoding.GetEncoding("Shift_JIS").GetByteCount(strNew) > NnsMaxByte Then e.Handled = True
                End If
            End If
            MyBase.OnKeyPress(e)
        End Sub

        Protected Overrides Sub OnEnter(e As EventArgs)
            MyBase.OnEnter(e)
            If NnsSelAll Then SelectAll()
        End Sub

    End Class

End Namespace
