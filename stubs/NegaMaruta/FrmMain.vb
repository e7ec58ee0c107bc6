' 別プログラムの根枷丸太基礎計算フォーム NegaMaruta.FrmMain の代替 (簡易な代用品)。
' FrmMaruta が継承して使うコントロールとメンバーだけを置く。丸太の計算そのものは元のプログラムにあり、
' ここでは再現しない: calc() は入力された全荷重Ｔを確かめてメッセージ欄に示すだけ。
Public Class FrmMain
    Inherits Form

    Public rdoTaniCgs As New RadioButton With {.Text = "CGS単位", .Location = New Point(12, 36), .AutoSize = True}
    Public rdoTaniSI As New RadioButton With {.Text = "SI単位", .Location = New Point(100, 36), .AutoSize = True}
    Public WithEvents txtNegaKajyuu As New TextBox With {.Location = New Point(160, 70), .Width = 80}
    Public rtxtMessage As New RichTextBox With {.Location = New Point(12, 110), .Size = New Size(560, 300)}
    Public btnAutoInput As New Button With {.Visible = False}
    Public tsmVersion As New ToolStripMenuItem("バージョン情報(&A)...")
    Public ヘルプHToolStripMenuItem As New ToolStripMenuItem("ヘルプ(&H)")

    ''' <param name="standAlone">単独で起動されたか (FrmMaruta からは False)</param>
    Public Sub New(ByVal standAlone As Boolean)
        Dim menu As New MenuStrip()
        ヘルプHToolStripMenuItem.DropDownItems.AddRange(New ToolStripItem() { _
            New ToolStripMenuItem("目次(&C)"), New ToolStripSeparator(), New ToolStripSeparator(), tsmVersion})
        menu.Items.Add(ヘルプHToolStripMenuItem)
        Controls.AddRange(New Control() {rdoTaniCgs, rdoTaniSI, New Label With {.Text = "全荷重Ｔ", .Location = New Point(12, 73)}, _
                                         txtNegaKajyuu, rtxtMessage, btnAutoInput, menu})
        MainMenuStrip = menu
    End Sub

    ''' <summary>計算 (代用品: 全荷重Ｔの入力を確かめて示す)</summary>
    Public Sub calc()
        Dim t As Decimal
        If Decimal.TryParse(txtNegaKajyuu.Text, t) Then
            rtxtMessage.Text = "根枷に加わる全荷重Ｔ = " & t.ToString() & If(rdoTaniCgs.Checked, " kgf", " kN")
        Else
            MessageBox.Show("全荷重Ｔを入力してください。", "未入力", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End If
    End Sub
End Class
