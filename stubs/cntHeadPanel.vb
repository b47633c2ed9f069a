'*******************************************************************************
'*  Stand-in for the company's header panel control (cntHaedPanel): title,      *
'*  program, version, store, terminal, staff code and name.                     *
'*******************************************************************************
Namespace cntHaedPanel

    Public Class cntHeadPanel
        Inherits UserControl

        Public mcntHP_NAME(9) As String

        Private mlblName(9) As Label

        Public Sub New()
            Size = New Size(1012, 96)
            Dim intX() As Integer = {8, 700, 800, 8, 100, 200, 292, 400, 480, 560}
            Dim intY() As Integer = {8, 8, 8, 60, 60, 60, 60, 60, 60, 60}
            Dim intW() As Integer = {680, 96, 200, 90, 90, 90, 100, 78, 78, 300}
            For i As Integer = 0 To 9
                mlblName(i) = New Label
                mlblName(i).SetBounds(intX(i), intY(i), intW(i), If(i = 0, 40, 24))
                If i = 0 Then mlblName(i).Font = New Font(Font.FontFamily, 18, FontStyle.Bold)
                Controls.Add(mlblName(i))
            Next
            mcntHP_Init()
        End Sub

        Public Sub mcntHP_Init()
            For i As Integer = 0 To 9
                mcntHP_NAME(i) = ""
            Next
        End Sub

        Public Sub mcntHP_Disp()
            For i As Integer = 0 To 9
                mlblName(i).Text = mcntHP_NAME(i)
            Next
        End Sub

    End Class

End Namespace
