' 外部の帳票エンジン DataDynamics.ActiveReports.Export.Pdf の代用品 (簡単な stand-in)。
' これは PDF を書かない: Export は文書のページの文字を UTF-8 の平文として指定のファイルに書くだけ。
Namespace DataDynamics.ActiveReports.Export.Pdf

    Public Class PdfExport
        Implements IDisposable

        Public Sub Export(ByVal document As Global.DataDynamics.ActiveReports.Document.Document, ByVal filePath As String)
            System.IO.File.WriteAllText(filePath, document.PlainText(), New System.Text.UTF8Encoding(False))
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub
    End Class

End Namespace
