Partial Public Class FrmWireSakuRikakuJoken

    ''' <summary>入力をすべて消去する (未完成: ワイヤ検討の課題で書く)</summary>
    Public Sub ControlValueClear()
    End Sub

    ''' <summary>保存した入力を読み込む (未完成)</summary>
    Private Sub LoadSetting()
    End Sub

    ''' <summary>入力を保存する (未完成)</summary>
    Private Sub SaveSetting(ByVal save As Boolean)
    End Sub

End Class
