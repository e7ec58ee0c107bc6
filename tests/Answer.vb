''' <summary>
''' テストの途中で開くモーダルのダイアログ (メッセージボックスなど) に、利用者のように答える。
''' Windows Forms のタイマーが開いたダイアログを見つけ、指定の答えのボタンを押す。
''' </summary>
Public Class Answer
    Implements IDisposable

    ''' <summary>
    ''' A Windows Forms timer ticks on the UI thread, and a modal dialog's message loop keeps
    ''' pumping, so Tick runs every 100 ms while a dialog blocks the test.
    ''' </summary>
    Private ReadOnly _timer As New Timer With {.Interval = 100}
    ''' <summary>
    ''' Each answered dialog takes one entry. Once the queue is empty, further dialogs are left
    ''' open.
    ''' </summary>
    Private ReadOnly _answers As New Queue(Of Object)
    ''' <summary>答えたダイアログの本文 (メッセージボックスの文言) とタイトル</summary>
    Public ReadOnly Seen As New List(Of String)
    ''' <summary>ダイアログを見つけたときに、答える前に呼ぶ処理 (入力欄を埋めるなど)</summary>
    Public Fill As Action(Of Form)

    ''' <param name="answers">順に使う答え: DialogResult (そのボタンを押す) または String (その文字のボタンを押す)</param>
    Public Sub New(ParamArray answers() As Object)
        For Each a In answers
            _answers.Enqueue(a)
        Next
        AddHandler _timer.Tick, AddressOf Tick
        _timer.Start()
    End Sub

    Private Sub Tick(sender As Object, e As EventArgs)
        ' 重なったダイアログには、いちばん上 (最後に開いたもの) から答える
        For Each f As Form In Application.OpenForms.Cast(Of Form).Reverse().ToList()
            If Not f.Modal OrElse Not f.Visible OrElse _answers.Count = 0 Then Continue For
            ' Each entry is "title:texts", which is why tests split on ":" or use
            ' StartsWith("title:").
            Seen.Add(f.Text & ":" & String.Join(" ", Texts(f)))
            If Fill IsNot Nothing Then Fill(f)
            Dim want As Object = _answers.Dequeue()
            ' A String answer matches the first button whose text contains it. A DialogResult
            ' answer matches by the button's DialogResult.
            Dim btn As Button = Buttons(f).FirstOrDefault(Function(b) If(TypeOf want Is String, b.Text.Contains(CStr(want)), b.DialogResult = CType(want, DialogResult)))
            If btn IsNot Nothing Then
                ' 押したボタンが次のダイアログを開いても答えられるよう、タイマーの処理を終えてから押す
                f.BeginInvoke(New MethodInvoker(AddressOf btn.PerformClick))
            ElseIf TypeOf want Is DialogResult Then
                ' When no button matches, setting DialogResult closes a modal form. A String
                ' answer with no matching button is consumed without any action.
                f.DialogResult = CType(want, DialogResult)
            End If
            ' Only one dialog is answered per tick, so a dialog opened by the click is handled on
            ' a later tick.
            Return
        Next
    End Sub

    Private Shared Function Controls(c As Control) As IEnumerable(Of Control)
        ' The flattening is recursive and depth-first, with each control listed before its
        ' children.
        Return c.Controls.Cast(Of Control).SelectMany(Function(x) New Control() {x}.Concat(Controls(x)))
    End Function

    Private Shared Function Buttons(f As Form) As IEnumerable(Of Button)
        Return Controls(f).OfType(Of Button)()
    End Function

    Private Shared Function Texts(f As Form) As IEnumerable(Of String)
        Return Controls(f).Where(Function(c) TypeOf c IsNot Button).Select(Function(c) c.Text).Concat(New String() {MessageText(f)})
    End Function

    ' Mono のメッセージボックスは本文をコントロールでなく自分で描くので、フィールドから読む
    Private Shared Function MessageText(f As Form) As String
        Dim fi = f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        ' Outside Mono the field does not exist, and the body text is then "".
        Return If(fi Is Nothing, "", CStr(fi.GetValue(f)))
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Disposing the timer stops Tick, so dialogs opened after the Using block are not
        ' answered.
        _timer.Dispose()
    End Sub
End Class
