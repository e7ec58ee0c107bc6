' 外部の帳票エンジンの DDCssLib の代用品: 呼び出し側が使う StyleSheetRule だけを持つ簡単な stand-in。
Namespace DDCssLib

    ''' <summary>スタイルシートの規則 (CSS 文字列・名前・親の名前を持つだけ)</summary>
    Public Class StyleSheetRule
        Public ReadOnly Css As String
        Public ReadOnly Name As String
        Public ReadOnly Parent As String

        Public Sub New(ByVal css As String, ByVal name As String)
            Me.New(css, name, Nothing)
        End Sub

        Public Sub New(ByVal css As String, ByVal name As String, ByVal parent As String)
            Me.Css = css : Me.Name = name : Me.Parent = parent
        End Sub
    End Class

End Namespace
