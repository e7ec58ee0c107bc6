' Validates numeric text against an inclusive range whose bounds arrive as strings. One overload
' works on a TextBox and one on a plain string. Both treat empty input as valid and silently
' return False when a bound cannot be parsed. Otherwise, on bad input they show a message box and
' return False. The int flag picks Integer or Decimal parsing for the input and both bounds alike.
Imports Gslsn08.Win.Forms

Namespace Sys
Public Class Check

    Private Sub New()
    End Sub

    ''' <summary>入力値が規定の範囲の値かチェックする
    ''' </summary>
    ''' <param name="textBox">検査対象のテキストボックス
    ''' </param>
    ''' <param name="scpStart">入力値の規定範囲の始まり
    ''' </param>
    ''' <param name="scpEnd">入力値の規定範囲の終わり
    ''' </param>
    ''' <param name="int">TRUE:入力値は正の整数
    ''' </param>
    ''' <param name="del">入力値の規定外の際、入力値の削除を行う場合True
    ''' </param>
    ''' <returns>TRUE：規定範囲内
    ''' </returns>
    Public Overloads Shared Function CheckValueScope(ByRef textBox As TextBox, ByVal scpStart As String, ByVal scpEnd As String, Optional ByVal int As Boolean = False, Optional ByVal del As Boolean = False) As Boolean

        ' Empty or Nothing text counts as in range, so a blank field passes without any message.
        If String.IsNullOrEmpty(textBox.Text) Then Return True


        ' With int set, the input and both bounds are parsed as Integer, so an entry such as
        ' "12.5" fails the parse and is reported as out of range.
        If int Then 'int = True Or 規定が入力されていない場合

            ' A bound that does not parse makes the method return False with no message and no
            ' focus change, so nothing is shown to the user.
            Dim s, e As Integer

            '変換できない場合、false。
            If Integer.TryParse(scpStart, s) = False OrElse Integer.TryParse(scpEnd, e) = False Then Return False

            'セッティングより、10～20を入力可能と設定した場合
            ' 数値として読めない入力 (「-」だけなど) も範囲外として扱う
            Dim v As Integer
            ' Bounds are inclusive: with "10" and "20", both 10 and 20 pass, 25 fails because v >
            ' e, and 9 fails because s > v.
            If Integer.TryParse(textBox.Text, v) = False OrElse s > v OrElse v > e Then
                MessageBoxCust.Show("入力値が範囲外です。" & Environment.NewLine & _
                                    "【入力可能範囲:" & scpStart.ToString & "～" & scpEnd & "】", _
                                    "入力値の規定オーバー", MessageBoxButtons.OK, MessageBoxIcon.Information)

                ' Clearing happens before Focus and SelectAll, so with del the field is left
                ' empty; without it the rejected value stays selected for overtyping.
                If del = True Then textBox.Clear()

                textBox.Focus()
                textBox.SelectAll()
                Return False

            End If

        ElseIf int = False Then
            ' The same checks as the Integer path, but "12.5" now parses, so fractional bounds
            ' such as "0.5" to "1.5" work.
            Dim s, e As Decimal

            '変換できない場合、false。
            If Decimal.TryParse(scpStart, s) = False OrElse Decimal.TryParse(scpEnd, e) = False Then Return False

            'セッティングより、10～20を入力可能と設定した場合
            ' 数値として読めない入力 (「-」だけなど) も範囲外として扱う
            Dim v As Decimal
            If Decimal.TryParse(textBox.Text, v) = False OrElse s > v OrElse v > e Then
                MessageBoxCust.Show("入力値が範囲外です。" & Environment.NewLine & _
                                    "【入力可能範囲:" & scpStart.ToString & "～" & scpEnd & "】", _
                                    "入力値の規定オーバー", MessageBoxButtons.OK, MessageBoxIcon.Information)

                If del = True Then textBox.Clear()

                textBox.Focus()
                textBox.SelectAll()
                Return False

            End If
        End If

        Return True

    End Function

    ''' <summary>指定の文字列が「指定範囲内」ならTRUE以外はFALSE
    ''' </summary>
    ''' <param name="str">検査対象の文字列</param>
    ''' <param name="scpStart">検査の開始範囲</param>
    ''' <param name="scpEnd">検査の終了範囲</param>
    ''' <param name="int">正の整数によることを指定する</param>
    Public Overloads Shared Function CheckValueScope(ByRef str As String, ByVal scpStart As String, ByVal scpEnd As String, Optional ByVal int As Boolean = False) As Boolean

        ' Unlike the TextBox overload, a non-numeric input gets its own error box before the
        ' bounds are parsed, and the caller's string is never assigned despite ByRef.
        If String.IsNullOrEmpty(str) Then Return True

        If int Then
            Dim s, e, a As Integer

            'int = True なのに、入力値が数値でない場合。
            If Integer.TryParse(str, a) = False Then
                ' A value like "12.5" or "abc" stops here with an error icon, so the bound strings
                ' are not even looked at.
                MessageBoxCust.Show("正の整数のみ入力してください。", "値が正の整数ではありません。", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Return False
            End If
            '検査範囲が数値でない場合
            If Integer.TryParse(scpStart, s) = False OrElse Integer.TryParse(scpEnd, e) = False Then Return False

            '検査範囲のエラー
            If s > Integer.Parse(str) OrElse Integer.Parse(str) > e Then
                MessageBoxCust.Show("入力値が範囲外です。" & Environment.NewLine & _
                                    "【入力可能範囲:" & scpStart & "～" & scpEnd & "】", _
                                    "入力値の規定オーバー", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Return False
            End If

        ElseIf int = False Then
            Dim s, e, a As Decimal

            '文字列が数値でない場合。
            If Decimal.TryParse(str, a) = False Then
                MessageBoxCust.Show("数値のみ入力してください。", "値が数値ではありません。", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Return False
            End If

            '検査範囲が数値でない場合
            If Decimal.TryParse(scpStart, s) = False OrElse Decimal.TryParse(scpEnd, e) = False Then Return False

            '検査範囲のエラー
            If s > Decimal.Parse(str) OrElse Decimal.Parse(str) > e Then
                MessageBoxCust.Show("入力値が範囲外です。" & Environment.NewLine & _
                                    "【入力可能範囲:" & String.Format(scpStart, "0.00") _
                                    & "～" & String.Format(scpEnd, "0.00") & "】", _
                                    "入力値の規定オーバー", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Return False
            End If
        End If

        Return True

    End Function

    ''' <summary>文字の超過バイトを計算します
    ''' </summary>
    Public Shared Function OverByteCount(ByVal MaxByte As Integer, ByVal NowByte As Integer) As Single

        ' Returns half the bytes beyond the limit: MaxByte 10 and NowByte 15 give 2.5; at or under
        ' the limit the result is 0.
        If MaxByte < NowByte Then
            Return (NowByte - MaxByte) / 2.0F
        Else
            Return 0.0F
        End If

    End Function

End Class
End Namespace
