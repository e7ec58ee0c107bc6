Partial Public Class ARptShityuuKyoudoA_No3
    ' 未完成 (支柱の帳票の課題で書く)
    Private Sub InitializeComponentPart6()
    End Sub
    Private Sub InitializeComponentPart8()
    End Sub
End Class
