''' <summary>
''' NTタワーの参考図 (メンテナンス画面の記号の説明)。
''' </summary>
Public Class FrmNtTowerSankouzu

    '=========================================================
    '機能：自身のインスタンスを取得
    '=========================================================
    Public Shared ReadOnly Property IstFrmNtTowerSankouzu() As FrmNtTowerSankouzu
        Get
            For Each obj As Form In Application.OpenForms
                If TypeOf obj Is FrmNtTowerSankouzu Then
                    Return CType(obj, FrmNtTowerSankouzu)
                End If
            Next
            Return Nothing
        End Get
    End Property

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click

        Me.Close()

    End Sub
End Class
