' Fills the printed tower-support calculation report with values already computed elsewhere. The
' constructor stores the SI/CGS choice and takes the input and strength objects from module-level
' variables in modShityuData. ReportStart then formats those values into designer text boxes: the
' section 1 and 2 section properties first, then the section 3 built-up member results. Later text
' boxes reuse earlier formatted text rather than reading the values again.
Imports DoubleEndlessMethodCarrierSakudou.modShityuData

Partial Public Class ARptNtTowerShiyou
    Inherits DataDynamics.ActiveReports.ActiveReport3

#Region "ActiveReport Designer で生成されたコード"
#End Region

    ''' <summary>
    ''' taniSI selects SI units when True and CGS when False. InitializeComponent must run first so
    ''' the designer text boxes exist before ReportStart writes to them.
    ''' </summary>
    Public Sub New(taniSI As Boolean)
        InitializeComponent()
        _taniSI = taniSI
        _shityuuInput = g_sShityuJoken
        _shityuKyoudoInput = g_sShityuKyoudJoken

        ' Keeps the result object that matches the chosen unit system.
        If (_taniSI) Then
            _result = g_sShityuKekkaSI
        Else
            _result = g_sshityukekkaCGS
        End If
    End Sub

    ''' <summary>
    ''' Raised once when the report starts, before any section prints; every value comes from
    ''' _shityuKyoudoInput.
    ''' </summary>
    Private Sub ARptNtTowerShiyou_ReportStart(sender As Object, e As EventArgs) Handles MyBase.ReportStart

        txt1ShityuuHabaResult.Text = _shityuKyoudoInput.ShityuType.ShityuWidth.ToString("0.00") '支柱幅/Ｂの計算結果
        txt1SyuzaiNameResult.Text = _shityuKyoudoInput.ShityuType.Syuzai '主材名/主材の計算結果
        txt1HojyozaiNameResult.Text = _shityuKyoudoInput.ShityuType.Hojyozai '補助材名/補助材の計算結果
        txt1HojyozaiKankakuResult.Text = _shityuKyoudoInput.ShityuType.HojyozaiSpan.ToString("") '補助材間隔/補助材間隔の計算結果

        txt1ShityuuWeightResult.Text = _shityuKyoudoInput.ShityuType.ShityuWeight.ToString() '(参考)材料重量/の計算結果
        txt2DanmensekiResult.Text = _shityuKyoudoInput.ShityuType.SKDanmenseki.ToString("0.000") '断面積の計算結果
        txt2JyuushinIchiResult.Text = _shityuKyoudoInput.ShityuType.SKJyuushinPosition.ToString("0.000") '重心位置/Cの計算結果
        txt2Danmen2MomentResult.Text = _shityuKyoudoInput.ShityuType.SKDanmen2Moment.ToString("0.000") '断面二次モーメント/Ixの計算結果
        txt2Danmen2HankeiResult.Text = _shityuKyoudoInput.ShityuType.SKDanmen2Radius.ToString("0.00") '断面二次半径/xの計算結果
        txt2Shiki1HojyozaiKankaku.Text = _shityuKyoudoInput.ShityuType.HojyozaiSpan.ToString() '(1)の式の移記（補助材間隔）
        txt2Shiki2Danmen2Hankei.Text = _shityuKyoudoInput.ShityuType.SKDanmen2Radius.ToString("0.00") '(2)の式の移記（断面二次半径)
        txt2KozaiHosonagahiResult.Text = _shityuKyoudoInput.NtTowerKozaiHosonagahi.ToString("0.00") '構材細長比λA/λ1Aの計算結果

        ' The designer text for this box must contain the placeholder @@, which is replaced by the
        ' height to one decimal. Once it has been replaced, a second run finds no placeholder and
        ' changes nothing.
        txt3ShityuuHeight.Text = txt3ShityuuHeight.Text.Replace("@@", _shityuKyoudoInput.ShityuHeight.ToString("0.0")) '支柱全長Hの計算結果
        ' Formula transcriptions copy the already formatted text, so each repeated value matches
        ' the result shown earlier, e.g. an area of 12.3456 appears as 12.346 in both places.
        txt3Shiki2Danmenseki.Text = txt2DanmensekiResult.Text '(2)の式の移記（断面積）
        txt3KumitatezaiDanmensekiResult.Text = _shityuKyoudoInput.NtTowerDanmenseki.ToString("0.000") '組立材断面積(cm2)の計算結果
        txt3shiki1ShityuuHaba.Text = txt1ShityuuHabaResult.Text '(1)の式の移記（支柱幅）
        txt3Shiki2JyuushinIchi.Text = txt2JyuushinIchiResult.Text '(2)の式の移記（重心位置）
        txt3ShityuCenterKozaiJyuushinIchiKankakuResult.Text = _shityuKyoudoInput.NtTowerKozaiJyuushinPointSpan.ToString("0.0") '支柱中心から構材重心点の間隔の計算結果
        txt3Shiki2Danmen2Moment.Text = txt2Danmen2MomentResult.Text '(2)の式の移記（断面二次モーメント）
        txt3Shiki2Danmenseki2.Text = txt2DanmensekiResult.Text '(2)式の移記(断面積)
        ' Adds a superscript 2 to mark the spacing as squared in formula (3).
        txt3Shiki3ShityuCenterKozaiJyuushinIchiKankaku.Text = txt3ShityuCenterKozaiJyuushinIchiKankakuResult.Text + "²" '(3)式の移記(支柱中心から構材重心点の間隔)
        txt3Danmen2MomentResult.Text = _shityuKyoudoInput.NtTowerDanmen2Moment.ToString("0") '断面二次モーメント(cm4)の計算結果
        txt3Shiki3Danmen2Moment.Text = txt3Danmen2MomentResult.Text '(3)式の移記(断面二次モーメント)
        txt3Shiki1ShityuuHaba2.Text = txt1ShityuuHabaResult.Text '(1)の式の移記（支柱幅）
        txt3DanmenKeisuuResult.Text = _shityuKyoudoInput.NtTowerDanmenKeisuu.ToString("0") '（参考）組立材断面係数(Zx1)の計算結果
        txt3Shiki3Danmen2Moment2.Text = txt3Shiki3Danmen2Moment.Text '(3)式の移記(断面二次モーメント)
        txt3Shiki3KumitatezaiDanmenseki2.Text = txt3KumitatezaiDanmensekiResult.Text '(3)式の移記(組立材断面積) 
        txt3Danmen2HankeiResult.Text = _shityuKyoudoInput.NtTowerDanmen2Hankei.ToString("0.00") '(参考)組立材断面二次半径(cm)の計算結果
        ' A height of 5 prints as "5.0×10²".
        txt3Shiki3ShityuHeight.Text = _shityuKyoudoInput.ShityuHeight.ToString("0.0") + "×10²" '(3)式の移記(支柱全長)
        txt3Shiki3Danmen2Hankei.Text = txt3Danmen2HankeiResult.Text '(3)式の移記(断面二次半径) 
        txt3KumitatezaiHosonagahi.Text = _shityuKyoudoInput.NtTowerKumitateHosonagahi.ToString("0.00") '（参考）組立材細長比（λ1）の計算結果
        ' Builds formula (4) from the two displayed slenderness ratios, e.g. "45.12" and "30.00"
        ' give "45.12² + 30.00²".
        txt3ShikiKozaiKumitatezaiHosonagahi.Text = String.Format("{0}² + {1}²", txt2KozaiHosonagahiResult.Text, txt3KumitatezaiHosonagahi.Text) '(4)式の移記(組立材細長比（λ１）)
        txt3ToukaHosonagahiResult.Text = _shityuKyoudoInput.NtTowerToukaHosonagahi.ToString("0") '等価細長比(λe)の計算結果
        txt3ZakutsuKeisuuResult.Text = _shityuKyoudoInput.NtTowerZakutsuKeisuu.ToString("0.00") '座屈係数(w)の計算結果
        ' SI shows one decimal in N/mm² and CGS shows a whole number in kgf/cm², so 123.45 prints
        ' as "123.5" or "123".
        If _taniSI Then
            txt3KyoyouAssyukuOuryokudoResult.Text = _shityuKyoudoInput.ShityuType.ShityuPermitCompressOuryokuSI.ToString("0.0") '許容圧縮応力度の計算結果
            txt3KyoyouAssyukuOuryokudoResultTani.Text = "[N/mm²]"
        Else
            txt3KyoyouAssyukuOuryokudoResult.Text = _shityuKyoudoInput.ShityuType.ShityuPermitCompressOuryokuCGS.ToString("0") '許容圧縮応力度の計算結果
            txt3KyoyouAssyukuOuryokudoResultTani.Text = "[kgf/cm²]"
        End If

    End Sub

End Class
