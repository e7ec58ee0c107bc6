Imports Xunit
Imports DoubleEndlessMethodCarrierSakudou

''' <summary>使用許可の確認の後ろで、メインメニューが開く画面が開けること</summary>
Public Class StartTests

    <Fact>
    Public Sub メインメニューが開く画面がアイコン付きで開く()
        ' Each of the four forms is shown, given one message-loop pass so it can become visible,
        ' checked for a 16-pixel-wide icon, then hidden and disposed before the next.
        For Each f As Form In New Form() {New FrmWireRikakuKentouMenu, New FrmShityuSasnsyo, New FrmKisakuMenu, New FrmAllPrint(False)}
            f.Show()
            Application.DoEvents()
            Assert.True(f.Visible, f.Name)
            Assert.Equal(16, f.Icon.Width)
            f.Hide()
            f.Dispose()
        Next
    End Sub

End Class
