''' <summary>
''' A型支柱の強度検討結果 (未完成: 支柱の帳票の課題で書く)
''' </summary>
Public Class ARptShityuuKyoudoA
    Inherits DataDynamics.ActiveReports.ActiveReport3

    Public Sub New(ByVal taniSI As Boolean)
    End Sub
End Class
