' Fills a design-conditions report from the support-column input records. The constructor stores a
' unit flag and takes the two global input records into fields, and the ReportStart handler then
' writes their values into the report's text boxes. Every view method reads those fields, so the
' constructor must have set them first. The unit flag changes only how wind pressures are printed
' and labelled.
Partial Public Class ARptSekkeiJyouken
	Inherits DataDynamics.ActiveReports.ActiveReport3

    Public Sub New(ByVal taniSI As Boolean)
        MyBase.New()

        'この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' The flag picks SI or CGS wind pressure output in ViewShityuuJyouken.
        _taniSI = taniSI

        '支柱入力の読み込み
        _shityuInput = g_sShityuJoken
        _shityuKyoudoInput = g_sShityuKyoudJoken
    End Sub

    '設計条件
    Private Sub ARptSekkeiJyouken_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.ReportStart
        '帳票（設計条件）へ出力
        Call ViewSekkeiJyouken()
        Call ViewShityuuJyouken()
        Call ViewShisenKasagiJyouken()
    End Sub

    '帳票（設計条件）へ出力
    Private Sub ViewSekkeiJyouken()
        ' Lengths print with one decimal, so 12.34 gives "12.3"; the angle below prints as a whole
        ' number.
        txtShortSpanLength.Text = _shityuInput.SSW.ToString("0.0")
        txtShortShijitenSa.Text = _shityuInput.SHW.ToString("0.0")
        txtLongSpanLength.Text = _shityuInput.SSO.ToString("0.0")
        txtLongShijitenSa.Text = _shityuInput.SHO.ToString("0.0")
        txtSuiheiKakudo.Text = _shityuInput.SSITA.ToString("0")
    End Sub

    '共同支柱条件の出力
    Private Sub ViewShityuuJyouken()
        txtShityuNo.Text = _shityuInput.SNO.ToString
        '支柱種別
        Select Case _shityuInput.SS
            Case ClsShityuKajuSaveFile.ShityuSyubetsu.A_BothEnds
                txtShityuSyubetsu.Text = "A型柱(両端柱)"
            Case ClsShityuKajuSaveFile.ShityuSyubetsu.MON_Middle
                txtShityuSyubetsu.Text = "門型柱(中間柱)"
            Case ClsShityuKajuSaveFile.ShityuSyubetsu.MON_BothEnds
                txtShityuSyubetsu.Text = "門型柱(両端柱)"
        End Select
        Me.txtShityuuType.Text = _shityuKyoudoInput.ShityuType.NtTowerViewName
        txtShityuuHeight.Text = _shityuKyoudoInput.ShityuHeight.ToString("0.0")
        txtJyuhuuMenseki.Text = _shityuKyoudoInput.ShityuJyuhuMenseki.ToString("0.000")
        txtYokoJyuhuuMenseki.Text = _shityuKyoudoInput.ShityuYokoJyuhuMenseki.ToString("0.000")

        ' SI prints two decimals in kN/m², so 1.234 gives "1.23"; otherwise a whole number in
        ' kgf/m².
        If _taniSI Then
            txtWindPressSG.Text = _shityuKyoudoInput.ShityuSGWindPressSI.ToString("0.00")
            txtWindPressSGTani.Text = "[kN/m²]"

            txtWindPressBF.Text = _shityuKyoudoInput.ShityuBFWindPressSI.ToString("0.00")
            txtWindPressBFTani.Text = "[kN/m²]"
        Else
            txtWindPressSG.Text = _shityuKyoudoInput.ShityuSGWindPressCGS.ToString("0")
            txtWindPressSGTani.Text = "[kgf/m²]"

            txtWindPressBF.Text = _shityuKyoudoInput.ShityuBFWindPressCGS.ToString("0")
            txtWindPressBFTani.Text = "[kgf/m²]"
        End If

        txtShijikiWeight.Text = _shityuKyoudoInput.ShityuShijikiWeight.ToString("0")
    End Sub
End Class
