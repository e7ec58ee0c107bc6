' Fills the text boxes of this report's pillar-and-wire design-conditions section from
' _shityuKyoudoInput, choosing a layout by the pillar kind in _shityuInput.SS. _taniSI picks, for
' each load or stress value, which of the input's two stored figures is shown and which unit label
' goes beside it. Group visibility is changed only for the groups named in each branch.
Option Strict On

Partial Public Class ARptSekkeiJyouken
    Inherits DataDynamics.ActiveReports.ActiveReport3

    ''' <summary>
    ''' Writes display text only and calculates nothing. Each value is formatted with a fixed
    ''' pattern, so the shown precision is set here and not by the input.
    ''' </summary>
    Private Sub ViewShisenKasagiJyouken()

        ' An SS value other than the three listed kinds matches no Case, so every text box and
        ' every group keeps its current text and visibility.
        Select Case _shityuInput.SS
            Case ClsShityuKajuSaveFile.ShityuSyubetsu.A_BothEnds 'A型

                ' This branch hides gfMon and gfKasagi but never sets gfA, so gfA shows only if it
                ' is already visible.
                gfMon.Visible = False
                gfKasagi.Visible = False
                ' The "0" pattern rounds to a whole number, so 44.6 becomes "45".
                txtAShityuuKakudo.Text = _shityuKyoudoInput.NtTowerATyoukakuDeg.ToString("0")
                txtShisenAnzenritsuA.Text = _shityuKyoudoInput.ShisenAnzenritsu.ToString("0.0")
                txtShisenVerticalA.Text = _shityuKyoudoInput.ShisenVertical.WireViewName
                txtShisenSetKakudoVerticalA.Text = _shityuKyoudoInput.ShisenSetKakudoVerticalDeg.ToString("0.0")
                If _taniSI = True Then
                    txtShisenSetsudanKajyuVerticalA.Text = _shityuKyoudoInput.ShisenVertical.切断荷重_SI.ToString("0.000")
                    txtShisenSetsudanKajyuVerticalATani.Text = "[kN]"
                Else
                    txtShisenSetsudanKajyuVerticalA.Text = (Convert.ToDouble(_shityuKyoudoInput.ShisenVertical.切断荷重_CGS) * 1000).ToString()
                    txtShisenSetsudanKajyuVerticalATani.Text = "[kgf]"
                End If

            ' Both MON kinds share one layout. gfA is hidden, but gfMon is not set here, so it
            ' keeps whatever visibility it already has.
            Case ClsShityuKajuSaveFile.ShityuSyubetsu.MON_Middle, ClsShityuKajuSaveFile.ShityuSyubetsu.MON_BothEnds   'MON型
                gfA.Visible = False
                txtShisenAnzenritsuMon.Text = _shityuKyoudoInput.ShisenAnzenritsu.ToString("0.0")
                txtShisenHorizontalMon.Text = _shityuKyoudoInput.ShisenHorizontal.WireViewName
                txtShisenSetKakudoHorizontalMon.Text = _shityuKyoudoInput.ShisenSetKakudoHorizontalDeg.ToString("0.0")
                If _taniSI = True Then
                    txtShisenSetsudanKajyuHorizontalMon.Text = _shityuKyoudoInput.ShisenHorizontal.切断荷重_SI.ToString("0.000")
                    txtShisenSetsudanKajyuHorizontalMonTani.Text = "[kN]"
                Else
                    txtShisenSetsudanKajyuHorizontalMon.Text = (Convert.ToDouble(_shityuKyoudoInput.ShisenHorizontal.切断荷重_CGS) * 1000).ToString()
                    txtShisenSetsudanKajyuHorizontalMonTani.Text = "[kgf]"
                End If

                ' The default ToString prints the count with no fixed pattern.
                txtShisenHorMonShisenJyousuu.Text = _shityuKyoudoInput.ShisenHorMonShisenJyousuu.ToString()

                txtShisenVerticalMon.Text = _shityuKyoudoInput.ShisenVertical.WireViewName
                txtShisenSetKakudoVerticalMon.Text = _shityuKyoudoInput.ShisenSetKakudoVerticalDeg.ToString("0.0")
                If _taniSI = True Then
                    txtShisenSetsudanKajyuVerticalMon.Text = _shityuKyoudoInput.ShisenVertical.切断荷重_SI.ToString("0.000")
                    txtShisenSetsudanKajyuVerticalMonTani.Text = "[kN]"
                Else
                    txtShisenSetsudanKajyuVerticalMon.Text = (Convert.ToDouble(_shityuKyoudoInput.ShisenVertical.切断荷重_CGS) * 1000).ToString()
                    txtShisenSetsudanKajyuVerticalMonTani.Text = "[kgf]"
                End If

                ' gfKasagi is set visible only in this branch, which undoes the hiding done in the
                ' A branch when a report object is reused.
                gfKasagi.Visible = True

                txtKasagi.Text = _shityuKyoudoInput.Kasagi.KasagiViewName
                txtKasagiLength.Text = _shityuKyoudoInput.KasagiAllLength.ToString("0")
                txtKasagiShijitenLength.Text = _shityuKyoudoInput.KasagiShijitenLength.ToString("0")
                txtShijikiSetPoint.Text = _shityuKyoudoInput.KasagiShijikiSetPoint.ToString("0")
                txtKasagiZaishitsu.Text = _shityuKyoudoInput.KasagiZaishitsu
                txtKasagiTaniWeight.Text = _shityuKyoudoInput.Kasagi.UnitWeight.ToString("0.0")
                txtkasagiDanmenseki.Text = _shityuKyoudoInput.Kasagi.CrossSection.ToString("0.00")
                txtKasagiDanmenKeisuuZv.Text = _shityuKyoudoInput.Kasagi.ModulaOfSectionZv.ToString("0")
                txtKasagiDanmenKeisuuZy.Text = _shityuKyoudoInput.Kasagi.ModulaOfSectionZy.ToString("0")
                ' _taniSI is checked twice, once for the compressive value and once for the shear
                ' value. SI values get one decimal (12.34 gives "12.3"), and the others are
                ' rounded to whole numbers.
                If _taniSI = True Then
                    txtKyoyouAssyukuOuryokudo.Text = _shityuKyoudoInput.Kasagi.CompressiveStressSI.ToString("0.0")
                    txtKyoyouAssyukuOuryokudoTani.Text = "[N/mm²]"
                Else
                    txtKyoyouAssyukuOuryokudo.Text = _shityuKyoudoInput.Kasagi.CompressiveStressCGS.ToString("0")
                    txtKyoyouAssyukuOuryokudoTani.Text = "[kgf/cm²]"
                End If
                If _taniSI = True Then
                    txtKyoyouSendanOuryokudo.Text = _shityuKyoudoInput.Kasagi.ShearStressSI.ToString("0.0")
                    txtKyoyouSendanOuryokudoTani.Text = "[N/mm²]"
                Else
                    txtKyoyouSendanOuryokudo.Text = _shityuKyoudoInput.Kasagi.ShearStressCGS.ToString("0")
                    txtKyoyouSendanOuryokudoTani.Text = "[kgf/cm²]"
                End If
                ' Both radius values are printed with two decimals, so 3.456 gives "3.46".
                txtDanmen2HankeiIx.Text = _shityuKyoudoInput.Kasagi.Danmen2RadiusIx.ToString("0.00")
                txtDanmen2HankeiIy.Text = _shityuKyoudoInput.Kasagi.Danmen2RadiusIy.ToString("0.00")
        End Select

    End Sub

End Class
