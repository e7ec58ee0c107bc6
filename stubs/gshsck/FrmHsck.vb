' 使用許可 (HASP キー) 確認ライブラリ gshsck の代替。
' この機械にキーはないので、確認は必ず失敗する: 拒否を知らせて閉じ、IstFrmHaspCheck は Nothing のまま。
Public Class FrmHsck
    Inherits Form

    ''' <summary>確認に通ったときの確認画面 (通ることはない)</summary>
    Public Shared IstFrmHaspCheck As FrmHsck

    Public Sub New(ByVal guid As String)
        Text = "使用許可の確認"
    End Sub

    Protected Overrides Sub OnLoad(ByVal e As EventArgs)
        MyBase.OnLoad(e)
        MessageBox.Show("使用許可キーが見つかりません。", Text, MessageBoxButtons.OK, MessageBoxIcon.Stop)
        Close()
    End Sub
End Class
