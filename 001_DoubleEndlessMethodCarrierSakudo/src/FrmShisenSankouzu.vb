''' <summary>
''' 門型支柱支線の参考図 (図は空の仮置き)
''' </summary>
Public Class FrmShisenSankouzu
    Inherits FrmKasagiSankouzu

    Public Sub New()
        ' Reuses the base layout and close button; only the title differs.
        MyBase.New("門型支柱支線参考図")
    End Sub

    '=========================================================
    '機能：自身のインスタンスを取得
    '=========================================================
    Public Shared ReadOnly Property IstFrmShisenSankouzu() As FrmShisenSankouzu
        Get
            ' Returns Nothing when no such form is open.
            Return Application.OpenForms.OfType(Of FrmShisenSankouzu).FirstOrDefault()
        End Get
    End Property

End Class
