Partial Public Class ActiveRptResult_SI
    ' 未完成: 帳票の部品を作る (印刷の課題で書く)
    Private Sub InitializeComponent()
    End Sub
End Class
