' 外部の帳票エンジン DataDynamics.ActiveReports.Document の代用品 (簡単な stand-in、エンジンの再現ではない)。
' 文書はページの並びで、各ページはそのページでコントロールが持っていた文字を順に持つだけ。
Namespace DataDynamics.ActiveReports.Document

    Public Enum PageOrientation
        Portrait
        Landscape
    End Enum

    ''' <summary>1 ページ分の文字</summary>
    Public Class Page
        Public ReadOnly Property Texts As New List(Of String)
    End Class

    Public Class Document
        Public Property Name As String
        ''' <summary>ページの並び (Pages.AddRange(他の文書.Pages) で文書をつなぐ)</summary>
        Public ReadOnly Property Pages As New List(Of Page)

        Public Sub New(ByVal name As String)
            Me.Name = name
        End Sub

        ''' <summary>ビューアと出力で使う平文 (ページごとに見出し行と文字を 1 行ずつ)</summary>
        Friend Function PlainText() As String
            Dim sb As New System.Text.StringBuilder
            For i As Integer = 0 To Pages.Count - 1
                sb.AppendLine("---- " & (i + 1) & " / " & Pages.Count & " ----")
                For Each t As String In Pages(i).Texts
                    sb.AppendLine(t)
                Next
            Next
            Return sb.ToString()
        End Function
    End Class

End Namespace
