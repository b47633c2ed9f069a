'*******************************************************************************
'*  Stand-in for the company's master picker (frmMASTER_GET): lists the codes   *
'*  and names of master mintInMaster (14 = staff) for company mintInKaisya,     *
'*  within the code ranges of the conditions that are set.                      *
'*******************************************************************************
Imports Oracle.DataAccess.Client

Namespace frmMASTER_GET

    Public Class mfrmMASTER_GET
        Inherits Form

        Public mobjCmn As Object
        Public mcnnMate As OracleConnection
        Public mblnInCond1_Flag As Boolean
        Public mstrInCond1_Name As String = ""
        Public mlngInCond1_From As Long
        Public mlngInCond1_To As Long
        Public mblnInCond2_Flag As Boolean
        Public mstrInCond2_Name As String = ""
        Public mlngInCond2_From As Long
        Public mlngInCond2_To As Long
        Public mintInMaster As Integer
        Public mintInKaisya As Integer
        Public mblnOutFlag As Boolean
        Public mlngOutCD As Long

        Friend WithEvents lstMaster As New ListBox
        Friend WithEvents btnOK As New Button
        Friend WithEvents btnCancel As New Button
        Private mlngCD As New List(Of Long)

        Public Sub New()
            Text = "マスター検索"
            FormBorderStyle = FormBorderStyle.FixedDialog
            StartPosition = FormStartPosition.CenterScreen
            ClientSize = New Size(360, 400)
            lstMaster.SetBounds(10, 10, 340, 340)
            lstMaster.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
            btnOK.Text = "選択"
            btnOK.SetBounds(190, 360, 75, 30)
            btnOK.Anchor = AnchorStyles.Bottom Or AnchorStyles.Right
            btnCancel.Text = "取消"
            btnCancel.SetBounds(275, 360, 75, 30)
            btnCancel.Anchor = AnchorStyles.Bottom Or AnchorStyles.Right
            btnCancel.DialogResult = DialogResult.Cancel
            Controls.AddRange(New Control() {lstMaster, btnOK, btnCancel})
            AcceptButton = btnOK
            CancelButton = btnCancel
        End Sub

        Private Shared Function MasterTable(ByVal intMaster As Integer) As String
            Select Case intMaster
                Case 14 : Return "TANTO"
                Case Else : Return ""
            End Select
        End Function

        Private Sub mfrmMASTER_GET_Load(sender As Object, e As EventArgs) Handles Me.Load
            mblnOutFlag = False
            mlngCD.Clear()
            lstMaster.Items.Clear()
            Dim dtb As DataTable = mcnnMate.Tables.Tables(MasterTable(mintInMaster))
            If dtb Is Nothing Then Exit Sub
            For Each drw As DataRow In dtb.Rows
                Dim lngCD As Long = CLng(drw("CD"))
                If CInt(drw("KAISYA")) <> mintInKaisya Then Continue For
                If mblnInCond1_Flag AndAlso (lngCD < mlngInCond1_From OrElse lngCD > mlngInCond1_To) Then Continue For
                If mblnInCond2_Flag AndAlso (lngCD < mlngInCond2_From OrElse lngCD > mlngInCond2_To) Then Continue For
                mlngCD.Add(lngCD)
                lstMaster.Items.Add(Format(lngCD, "00000") & "  " & CStr(drw("NAME")))
            Next
            If lstMaster.Items.Count > 0 Then lstMaster.SelectedIndex = 0
        End Sub

        Private Sub btnOK_Click(sender As Object, e As EventArgs) Handles btnOK.Click, lstMaster.DoubleClick
            If lstMaster.SelectedIndex < 0 Then Exit Sub
            mlngOutCD = mlngCD(lstMaster.SelectedIndex)
            mblnOutFlag = True
            DialogResult = DialogResult.OK
        End Sub

    End Class

End Namespace
