Imports System.IO
Imports System.Reflection

''' <summary>
''' Drives the program in the child process as a user does: keys through the function-key panel,
''' modal dialogs answered from a WinForms timer, message boxes recorded and closed.
''' </summary>
Public Module Ui

    Private ReadOnly mqueAnswers As New Queue(Of KeyValuePair(Of Func(Of Form, Boolean), Action(Of Form)))
    Private WithEvents mtmrAnswer As Timer
    ''' <summary>The text of every message box shown, in order.</summary>
    Public ReadOnly Messages As New List(Of String)

    ''' <summary>The program folder (Application.StartupPath) of this child.</summary>
    Public ReadOnly Property AppDir As String
        Get
            Return Application.StartupPath
        End Get
    End Property

    ''' <summary>Creates and shows the main form as Main does, and lets Load and Shown run.</summary>
    Public Function StartProgram() As mFrmH1286MT
        If mtmrAnswer Is Nothing Then
            mtmrAnswer = New Timer With {.Interval = 100}
            mtmrAnswer.Start()
        End If
        Dim frm As New mFrmH1286MT()
        frm.Show()
        Pump()
        Return frm
    End Function

    Public Sub Pump(Optional ByVal intMs As Integer = 300)
        Dim dtmEnd As DateTime = DateTime.Now.AddMilliseconds(intMs)
        Do While DateTime.Now < dtmEnd
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop
    End Sub

    ''' <summary>Presses key n (1-12) of the panel's first row.</summary>
    Public Sub Key(ByVal frm As Form, ByVal intKey As Integer)
        Panel(frm).cntFkey_Down_Chk(intKey)
        Pump()
    End Sub

    ''' <summary>Presses Shift+Fn: the panel shows its second row while Shift is held.</summary>
    Public Sub ShiftKey(ByVal frm As Form, ByVal intKey As Integer)
        Panel(frm).cntsubFP_Disp(2)
        Panel(frm).cntFkey_Down_Chk(intKey)
        Panel(frm).cntsubFP_Disp(1)
        Pump()
    End Sub

    Public Function Panel(ByVal frm As Form) As cntFkeyPanel.cntFkeyPanel
        Return frm.Controls.OfType(Of cntFkeyPanel.cntFkeyPanel)().First()
    End Function

    ''' <summary>Answers the next form that matches with act.</summary>
    Public Sub Answer(ByVal match As Func(Of Form, Boolean), ByVal act As Action(Of Form))
        mqueAnswers.Enqueue(New KeyValuePair(Of Func(Of Form, Boolean), Action(Of Form))(match, act))
    End Sub

    Public Sub Answer(Of T As Form)(ByVal act As Action(Of T))
        Answer(Function(f) TypeOf f Is T, Sub(f) act(DirectCast(f, T)))
    End Sub

    Private Function IsFileDialog(ByVal frm As Form) As Boolean
        Return frm.GetType().Name = "DialogForm"
    End Function

    ''' <summary>Chooses strFile in the next file dialog.</summary>
    Public Sub AnswerFile(ByVal strFile As String)
        Answer(AddressOf IsFileDialog,
               Sub(f)
                   Dim cmb As ComboBox = AllControls(f).OfType(Of ComboBox)().First(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown AndAlso c.GetType() Is GetType(ComboBox))
                   cmb.Text = strFile
                   DirectCast(f.AcceptButton, Button).PerformClick()
               End Sub)
    End Sub

    ''' <summary>Cancels the next file dialog.</summary>
    Public Sub CancelFile()
        Answer(AddressOf IsFileDialog, Sub(f) DirectCast(f.CancelButton, Button).PerformClick())
    End Sub

    ''' <summary>Every control inside ctl, at any depth.</summary>
    Public Function AllControls(ByVal ctl As Control) As IEnumerable(Of Control)
        Return ctl.Controls.Cast(Of Control)().SelectMany(Function(c) {c}.Concat(AllControls(c)))
    End Function

    Private Sub mtmrAnswer_Tick(sender As Object, e As EventArgs) Handles mtmrAnswer.Tick
        For Each frm As Form In Application.OpenForms.Cast(Of Form)().ToList()
            If Not frm.Visible Then Continue For
            If frm.GetType().Name = "MessageBoxForm" Then
                Messages.Add(CStr(frm.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(frm)))
                frm.Close()
                Exit Sub
            End If
            If mqueAnswers.Count > 0 AndAlso mqueAnswers.Peek().Key(frm) Then
                Dim act As Action(Of Form) = mqueAnswers.Dequeue().Value
                act(frm)
                Exit Sub
            End If
        Next
    End Sub

    ''' <summary>Writes a file in the child's folder and gives its path.</summary>
    Public Function WriteFile(ByVal strName As String, ByVal strText As String) As String
        Dim strFile As String = Path.Combine(AppDir, strName)
        File.WriteAllText(strFile, strText, Text.Encoding.Default)
        Return strFile
    End Function

    ''' <summary>
    ''' One data line of the default input definition (96 columns): a valid product, department 10,
    ''' empty text columns, 0 elsewhere; each "col=value" replaces a column (1-based).
    ''' </summary>
    Public Function ProductRow(ParamArray strSet() As String) As String
        Dim strCol(95) As String
        For i As Integer = 1 To 96
            strCol(i - 1) = If({4, 5, 6, 11, 12, 13, 72}.Contains(i), "", "0")
        Next
        strCol(1) = "4901234567894"
        strCol(3) = "テスト商品"
        strCol(6) = "10"
        For Each strOne As String In strSet
            Dim intEq As Integer = strOne.IndexOf("="c)
            strCol(CInt(strOne.Substring(0, intEq)) - 1) = strOne.Substring(intEq + 1)
        Next
        Return String.Join(",", strCol)
    End Function

    ''' <summary>Writes an input file: a type line, a header line and the rows; gives its path.</summary>
    Public Function ProductFile(ByVal strName As String, ParamArray strRows() As String) As String
        Return WriteFile(strName, "商品CSV" & vbCrLf & "店舗,商品,サブ商品,商品名" & vbCrLf & String.Join(vbCrLf, strRows) & vbCrLf)
    End Function

    ''' <summary>Chooses strFile with F11 and reads it with F10.</summary>
    Public Sub Import(ByVal frm As mFrmH1286MT, ByVal strFile As String)
        AnswerFile(strFile)
        Key(frm, 11)
        Key(frm, 10)
    End Sub

End Module
