' Fills a formula-sheet report for the column strength checks with the numbers behind each
' formula, in either SI or CGS units. The constructor takes the unit flag and copies the shared
' input record and one result record from modShityuData, and the flag decides which result record
' is used. When the report starts, SagyoujiResult writes the working-condition sections and
' BouhuujiResult writes the windproof sections. Each branch hides the block laid out for the other
' unit system, so only one set of fields prints.
Imports Gslsn08.Sys

Partial Public Class ARptShityuuKyoudoMon_No5
    Inherits DataDynamics.ActiveReports.ActiveReport3

    ''' <summary>
    ''' taniSI selects SI (True) or CGS (False) for every value and unit label, and it must be
    ''' supplied here because ReportStart reads the fields set below.
    ''' </summary>
    Public Sub New(ByVal taniSI As Boolean)

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        _taniSI = taniSI
        _shityuuInput = modShityuData.g_sShityuJoken
        _shityuKyoudoInput = modShityuData.g_sShityuKyoudJoken
        ' There is one result record per unit system, and the flag picks whose numbers are
        ' printed, while both modes read the same input record.
        If _taniSI Then
            _result = modShityuData.g_sShityuKekkaSI
        Else
            _result = modShityuData.g_sshityukekkaCGS
        End If

    End Sub

    ''' <summary>
    ''' Runs once as rendering begins; the two calls write separate text boxes and visibility flags,
    ''' so either order gives the same page.
    ''' </summary>
    Private Sub ARptShityuuKyoudoMon_No5_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.ReportStart
        Call SagyoujiResult()
        Call BouhuujiResult()

    End Sub

    '作業時のテキスト設定
    Private Sub SagyoujiResult()

        txtF2DashShikiRySG.Text = _result.kasagiRyQy.ToString("0.00")
        ' The vertical angle is printed inside sin(...) with one decimal, so 12.34 degrees shows
        ' as "sin(12.3)".
        txtF2DashShikiFai2SG.Text = String.Format("sin({0})", _shityuKyoudoInput.ShisenSetKakudoVerticalDeg.ToString("0.0"))
        ' IIf returns Object, hence the ToString call before the unit label is joined to the
        ' value.
        txtF2DashResultSG.Text = _result.shisenSGTensionVerNonWindPress.ToString("0.00") + IIf(_taniSI, " [kN]", " [kgf]").ToString

        '１次設計：３）支柱軸力の計算
        If _taniSI = True Then


            Dim shityuWeightSI As Double
            Dim kasagi_UnitWeight_SI As Double
            Dim siclTPkSI As Double

            With _shityuKyoudoInput

                ' In SI mode the weights from the input record are passed to ConvertSn.TaniTrans
                ' as Decimal and converted back to Double for display, whereas the CGS branch
                ' prints the same inputs without conversion.
                shityuWeightSI = CDbl(ConvertSn.TaniTrans(CDec(.ShityuType.ShityuWeight), ConvertSn.TaniTrans_Type.Metoric))
                siclTPkSI = CDbl(ConvertSn.TaniTrans(CDec(.ShityuShijikiWeight), ConvertSn.TaniTrans_Type.Metoric))
                kasagi_UnitWeight_SI = CDbl(ConvertSn.TaniTrans(.Kasagi.UnitWeight, ConvertSn.TaniTrans_Type.Metoric))

                Me.txtC2ShikiRvSG_SI.Text = _result.kasagiRvQv.ToString("0.00")
                Me.txtC2ShikiWtSG_SI.Text = shityuWeightSI.ToString("0.00")
                Me.txtC2ShikiH_SG_SI.Text = .ShityuHeight.ToString("0.0")
                Me.txtC2ShikiWkSG_SI.Text = kasagi_UnitWeight_SI.ToString("0.00")
                Me.txtC2ShikiL_SG_SI.Text = .KasagiAllLength.ToString("0")
                Me.txtC2ShikiPkSG_SI.Text = siclTPkSI.ToString("0.00")
                Me.txtC2ShikiF1SG_SI.Text = _result.shisenSGTensionHor.ToString("0.00")
                Me.txtC2ShikiCosFai1SG_SI.Text = String.Format("cos({0})", .ShisenSetKakudoHorizontalDeg.ToString("0.0"))
                Me.txtC2ShikiF2SG_SI.Text = _result.shisenSGTensionVerNonWindPress.ToString("0.00")
                Me.txtC2ShikiCosFai2SG_SI.Text = String.Format("cos({0})", .ShisenSetKakudoVerticalDeg.ToString("0.0"))
                ' The label is fixed to kN because this branch runs only when taniSI is True.
                Me.txtC2ResultSG_SI.Text = _result.shityuuSGAssyukuKajyuu.ToString("0.00") + " [kN]"

            End With

            ' Only the SI block of section 1a was filled, so the CGS block is hidden; the Else
            ' branch does the reverse.
            Me.no5_1a_AssyukukajyuuCGS.Visible = False

        Else

            With _shityuKyoudoInput

                Me.txtC2ShikiRvSG_CGS.Text = _result.kasagiRvQv.ToString("0.00")
                ' CGS weights are shown as whole numbers, so 45.6 prints as "46", while the unit
                ' weight keeps one decimal.
                Me.txtC2ShikiWtSG_CGS.Text = .ShityuType.ShityuWeight.ToString("0")
                Me.txtC2ShikiH_SG_CGS.Text = .ShityuHeight.ToString("0.0")
                Me.txtC2ShikiWkSG_CGS.Text = .Kasagi.UnitWeight.ToString("0.0")
                Me.txtC2ShikiL_SG_CGS.Text = .KasagiAllLength.ToString("0")
                Me.txtC2ShikiPkSG_CGS.Text = .ShityuShijikiWeight.ToString("0")
                Me.txtC2ShikiF1SG_CGS.Text = _result.shisenSGTensionHor.ToString("0.00")
                Me.txtC2ShikiCosFai1SG_CGS.Text = String.Format("cos({0})", .ShisenSetKakudoHorizontalDeg.ToString("0.0"))
                Me.txtC2ShikiF2SG_CGS.Text = _result.shisenSGTensionVerNonWindPress.ToString("0.00")
                Me.txtC2ShikiCosFai2SG_CGS.Text = String.Format("cos({0})", .ShisenSetKakudoVerticalDeg.ToString("0.0"))
                Me.txtC2ResultSG_CGS.Text = _result.shityuuSGAssyukuKajyuu.ToString("0.00") + " [kgf]"

            End With

            Me.no5_1a_AssyukukajyuuSI.Visible = False

        End If

        '１次設計：４）支柱の圧縮応力度σc2の計算
        If _taniSI = True Then


            With _shityuKyoudoInput

                ' The coefficient and the compressive load are shown as a product string, so 1.25
                ' and 30 give "1.25×30.00". The stress itself is taken ready-made from the result
                ' record and is not computed from these displayed values.
                Me.txtShigumaCShiki1SG_SI.Text = String.Format("{0}×{1}", .NtTowerZakutsuKeisuu.ToString("0.00"), _result.shityuuSGAssyukuKajyuu.ToString("0.00"))
                Me.txtShigumaCShikiA_SG_SI.Text = .NtTowerDanmenseki.ToString("0.000")
                Me.txtShigumaCResultSG_SI.Text = _result.shityuuSGAssyukuOuryoku.ToString("0.00") + " [N/mm²]"
                Me.txtShigumaCHikakuResultSG_SI.Text = String.Format("∴ σc(= {0} ) < σca(= {1} ) ・・・・・ OK", _result.shityuuSGAssyukuOuryoku.ToString("0.00"), .ShityuType.ShityuPermitCompressOuryokuSI.ToString("0.0"))

            End With


            Me.no5_1b_AssyukuOuryokudoCGS.Visible = False

        Else


            With _shityuKyoudoInput

                Me.txtShigumaCShiki1SG_CGS.Text = String.Format("{0}×{1}", .NtTowerZakutsuKeisuu.ToString("0.00"), _result.shityuuSGAssyukuKajyuu.ToString("0.00"))
                Me.txtShigumaCShikiA_SG_CGS.Text = .NtTowerDanmenseki.ToString("0.000")
                ' CGS stress is rounded to one decimal and the allowable stress to a whole number,
                ' compared with two and one decimals in SI.
                Me.txtShigumaCResultSG_CGS.Text = _result.shityuuSGAssyukuOuryoku.ToString("0.0") + " [kgf/cm²]"
                Me.txtShigumaCHikakuResultSG_CGS.Text = String.Format("∴ σc(= {0} ) < σca(= {1} ) ・・・・・ OK", _result.shityuuSGAssyukuOuryoku.ToString("0.0"), .ShityuType.ShityuPermitCompressOuryokuCGS.ToString("0"))

            End With

            Me.no5_1b_AssyukuOuryokudoSI.Visible = False

        End If
    End Sub

    '防風時のテキスト設定
    Private Sub BouhuujiResult()


        Dim sVsbTeigi As String = ""

        ' Chooses the symbol shown in the Rvb definition. It is "a'" when the set point is smaller
        ' than the large set point, for example 300 against 500, and "a" otherwise, including when
        ' the two are equal.
        If _shityuKyoudoInput.KasagiShijikiSetPoint < _shityuKyoudoInput.KasagiShijikiSetPointLarge Then
            sVsbTeigi = "a'"
        Else
            sVsbTeigi = "a"
        End If

        Me.txtADashShikiBF.Text = String.Format("{0} - {1}", _shityuKyoudoInput.KasagiShijitenLength.ToString("0"), _shityuKyoudoInput.KasagiShijikiSetPoint.ToString("0"))
        ' This difference is computed here, not read from the result record; for example, 2000 and
        ' 300 print as "2000 - 300" and "1700".
        Me.txtADashResultBF.Text = (_shityuKyoudoInput.KasagiShijitenLength - _shityuKyoudoInput.KasagiShijikiSetPoint).ToString("0")
        Me.txtRvbTeigiShiki.Text = String.Format("{0}・Vsb", sVsbTeigi)
        ' The multiplier always shows KasagiShijikiSetPointLarge, whichever symbol was chosen
        ' above.
        Me.txtRvbShiki1BF.Text = String.Format("{0}×{1}", _shityuKyoudoInput.KasagiShijikiSetPointLarge.ToString("0"), _result.SVSB.ToString("0.00"))
        Me.txtRvbShikiLkBF.Text = _shityuKyoudoInput.KasagiShijitenLength.ToString("0")
        ' Here the unit goes through the format string and appears as "[kN]" or "[kgf]" after the
        ' value.
        Me.txtRvbResultBF.Text = String.Format("{0} [{1}]", _result.shityuuBFSuityokuKajyuu.ToString("0.00"), IIf(_taniSI, "kN", "kgf").ToString())


        If _taniSI = True Then

            With _shityuKyoudoInput

                ' The height is formatted first and then "²" is appended as text, so 4.5 shows as
                ' "4.5²".
                Me.txtM1Shiki1BF_SI.Text = String.Format("{0}×{1}×{2}", .ShityuBFWindPressSI.ToString("0.00"), .ShityuYokoJyuhuMenseki.ToString("0.000"), .ShityuHeight.ToString("0.0") + "²")
                Me.txtM1ResultBF_SI.Text = _result.shityuuBFMageMoment.ToString("0.00") + " [kN・m]"
            End With

            Me.no5_2b_MageMomentBF_CGS.Visible = False

        Else

            With _shityuKyoudoInput

                Me.txtM1Shiki1BF_CGS.Text = String.Format("{0}×{1}×{2}", .ShityuBFWindPressCGS.ToString("0"), .ShityuYokoJyuhuMenseki.ToString("0.000"), .ShityuHeight.ToString("0.0") + "²")
                Me.txtM1ResultBF_CGS.Text = _result.shityuuBFMageMoment.ToString("0.00") + " [kgf・cm]"
            End With

            Me.no5_2b_MageMomentBF_SI.Visible = False

        End If

        ' The SI conversions of the unit weight and the support weight are repeated here because
        ' the locals in SagyoujiResult are out of scope.
        If _taniSI Then

            Dim kasagi_UnitWeight_SI As Double
            Dim siclTPkSI As Double

            With _shityuKyoudoInput

                kasagi_UnitWeight_SI = CDbl(ConvertSn.TaniTrans(.Kasagi.UnitWeight, ConvertSn.TaniTrans_Type.Metoric))
                siclTPkSI = CDbl(ConvertSn.TaniTrans(CDec(.ShityuShijikiWeight), ConvertSn.TaniTrans_Type.Metoric))

                Me.txtShigumaCbShikiOmegaBF_SI.Text = .NtTowerZakutsuKeisuu.ToString("0.00")
                Me.txtShigumaCbShikiA_BF_SI.Text = .NtTowerDanmenseki.ToString("0.000")
                Me.txtShigumaCbShikiRvbBF_SI.Text = _result.shityuuBFSuityokuKajyuu.ToString("0.00")    '単位がkN
                Me.txtShigumaCbShikiFbBF_SI.Text = _result.shisenBFTensionHor.ToString("0.00")
                Me.txtShigumaCbShikiCosFai1BF_SI.Text = String.Format("cos({0})", .ShisenSetKakudoHorizontalDeg.ToString("0.0"))
                ' Unit weight times total length is shown as a product string, using the converted
                ' unit weight in SI and the input value unchanged in CGS.
                Me.txtShigumaCbShiki1BF_SI.Text = String.Format("{0}×{1}", kasagi_UnitWeight_SI.ToString("0.00"), .KasagiAllLength.ToString("0"))
                Me.txtShigumaCbShikiPkBF_SI.Text = siclTPkSI.ToString("0.00")
                Me.txtShigumaCbShikiM1BF_SI.Text = _result.shityuuBFMageMoment.ToString("0.00")
                ' The section modulus is printed as a whole number in both unit systems.
                Me.txtShigumaCbShikiZ_BF_SI.Text = .NtTowerDanmenKeisuu.ToString("0")
                Me.txtShigumaCbResultBF_SI.Text = _result.shityuuBFAssyukuOuryoku.ToString("0.00") + " [N/mm²]"
                Me.txtShigumaCbHikakuResultBF_SI.Text = String.Format("∴ σcb(= {0} ) < σca(= {1} ) ・・・・・ OK", _result.shityuuBFAssyukuOuryoku.ToString("0.00"), .ShityuType.ShityuPermitCompressOuryokuSI.ToString("0.0"))

            End With

            Me.no5_2c_AssyukuOuryokudoBF_CGS.Visible = False

        Else

            With _shityuKyoudoInput

                Me.txtShigumaCbShikiOmegaBF_CGS.Text = .NtTowerZakutsuKeisuu.ToString("0.00")
                Me.txtShigumaCbShikiA_BF_CGS.Text = .NtTowerDanmenseki.ToString("0.000")
                Me.txtShigumaCbShikiRvbBF_CGS.Text = _result.shityuuBFSuityokuKajyuu.ToString("0.00")
                Me.txtShigumaCbShikiFbBF_CGS.Text = _result.shisenBFTensionHor.ToString("0.00")
                Me.txtShigumaCbShikiCosFai1BF_CGS.Text = String.Format("cos({0})", .ShisenSetKakudoHorizontalDeg.ToString("0.0"))
                Me.txtShigumaCbShiki1BF_CGS.Text = String.Format("{0}×{1}", .Kasagi.UnitWeight.ToString("0.0"), .KasagiAllLength.ToString("0"))
                Me.txtShigumaCbShikiPkBF_CGS.Text = .ShityuShijikiWeight.ToString("0")
                Me.txtShigumaCbShikiM1BF_CGS.Text = _result.shityuuBFMageMoment.ToString("0.00")
                Me.txtShigumaCbShikiZ_BF_CGS.Text = .NtTowerDanmenKeisuu.ToString("0")
                Me.txtShigumaCbResultBF_CGS.Text = _result.shityuuBFAssyukuOuryoku.ToString("0.0") + " [kgf/cm²]"
                Me.txtShigumaCbHikakuResultBF_CGS.Text = String.Format("∴ σcb(= {0} ) < σca(= {1} ) ・・・・・ OK", _result.shityuuBFAssyukuOuryoku.ToString("0.0"), .ShityuType.ShityuPermitCompressOuryokuCGS.ToString("0"))

            End With

            Me.no5_2c_AssyukuOuryokudoBF_SI.Visible = False

        End If


    End Sub

End Class
