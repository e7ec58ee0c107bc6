' Fills one report page with the formula text and computed values for a strength check, in either
' SI or CGS units. The constructor records the unit flag and takes the input and result objects
' from globals. The ReportStart handler then formats those values into text boxes. In each section
' it fills only the chosen unit system's controls and hides the other system's group header, so
' one layout serves both. The globals must already hold computed results when the report is built.
' The handler itself computes only the a' difference and the smaller of two radii; every other
' number it prints is read as given.
Partial Public Class ARptShityuuKyoudoMon_No3
    Inherits DataDynamics.ActiveReports.ActiveReport3

#Region "デザイナで作成されたコード"

    ''' <summary>
    ''' Designer-created controls. Names ending in SI or CGS belong to that unit system's section
    ''' and are filled only when ReportStart runs with that system selected.
    ''' </summary>
    Friend WithEvents txtOmegaKOmegaKSI As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtOmegaKResultSI As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtOmegaKHxSI As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtOmegaKAkSI As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtOmegaKMvSI As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtOmegaKZvSI As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtOmegaKMySI As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtOmegaKZySI As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtOmegaKHikakuResultSI As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTauKHikakuResultSI As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtOmegaKOmegaKCGS As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtOmegaKResultCGS As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtOmegaKAkCGS As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtOmegaKMvCGS As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtOmegaKZvCGS As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtOmegaKMyCGS As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtOmegaKZyCGS As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtOmegaKHikakuResultCGS As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtOmegaKHxCGS As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' Group header holding the CGS bending-moment line; ReportStart hides it when the SI flag is
    ''' set.
    ''' </summary>
    Friend WithEvents no3_2_MageMomentCGS As DataDynamics.ActiveReports.GroupHeader
    Friend WithEvents txtMvResultCGS As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtMyResultCGS As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' Group header holding the SI bending-moment boxes; ReportStart hides it when the CGS flag is
    ''' set.
    ''' </summary>
    Friend WithEvents no3_2_MageMomentSI As DataDynamics.ActiveReports.GroupHeader
    Friend WithEvents txtMvShiki1_SI As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtMyShiki1_SI As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtMvShikiRv_SI As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtMyShikiRy_SI As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtMvShikiA_SI As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtMyShikiA_SI As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox48 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox54 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox55 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox56 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox57 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtMvResult_SI As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtMyResult_SI As DataDynamics.ActiveReports.TextBox
    '2014/02/12 タスク指摘一覧_No079対応 ADD START
    Friend WithEvents TextBox21 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox22 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox23 As DataDynamics.ActiveReports.TextBox
    '2014/02/12 タスク指摘一覧_No079対応 ADD E N D

#End Region

#Region "インスタンス変数"
    ''' <summary>SI単位ならtrue</summary>
    ''' <remarks></remarks>
    Private ReadOnly _taniSI As Boolean

    ''' <summary>支柱入力項目</summary>
    ''' <remarks></remarks>
    Private _shityuuInput As ShityuJoken

    ''' <summary>支柱強度入力項目</summary>
    ''' <remarks></remarks>
    Private _shityuKyoudoInput As ShityuKyoudoJoken

    ''' <summary>出力結果</summary>
    ''' <remarks></remarks>
    Private _result As ShityuKekka
#End Region

#Region "初期化"
    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    ''' <param name="taniSI">単位系のフラグ</param>
    ''' <remarks></remarks>
    Public Sub New(ByVal taniSI As Boolean)
        ' The ActiveReport3 base constructor runs before the designer code builds the controls
        ' that ReportStart later fills.
        MyBase.New()

        'この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        '単位系のフラグを初期化
        _taniSI = taniSI

        '入力クラスから情報を取得
        _shityuuInput = g_sShityuJoken
        ' Input objects come from globals read at construction, so they must be populated before
        ' the report is created.
        _shityuKyoudoInput = g_sShityuKyoudJoken
        ' The result object is chosen once by unit system, and every result value in ReportStart
        ' comes from it, so SI and CGS results are never mixed on one page.
        If _taniSI Then
            _result = g_sShityuKekkaSI
        Else
            _result = g_sshityukekkaCGS
        End If
    End Sub
#End Region

#Region "帳票イベント処理"
    ''' <summary>
    ''' レポートが開始します。
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub ARptShityuuKyoudoMon_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportStart
        '2016/08/31 タスク.農作業_座屈応力度の係数対応 ADD START
        Dim a As Decimal
        '2016/08/31 タスク.農作業_座屈応力度の係数対応 ADD E N D

        'a'[mm]
        With _shityuKyoudoInput
            ' Writes the subtraction as text. For example, a length of 1500 and a set point of 100
            ' give "1500 - 100".
            txtADashShiki.Text = String.Format( _
                                   "{0} - {1}", _
                                   .KasagiShijitenLength.ToString("0"), _
                                   .KasagiShijikiSetPoint.ToString("0"))
            ' Computed here rather than read from the result object; the same inputs give "1400".
            ' Format "0" rounds, so fractional inputs are shown rounded.
            txtADashResult.Text = (.KasagiShijitenLength - .KasagiShijikiSetPoint).ToString("0")
        End With

        'σk、τkの計算基準長a'
        'a'=1400mm以下(2)式を用いる
        Dim aDash As String = ""
        ' Every later formula uses the label "a'" when the set point is below the large set point,
        ' and "a" otherwise, including when the two are equal. For example, 100 against 200 gives
        ' "a'". In both cases the number printed beside this label below is
        ' KasagiShijikiSetPointLarge.
        If _shityuKyoudoInput.KasagiShijikiSetPoint < _shityuKyoudoInput.KasagiShijikiSetPointLarge Then
            aDash = "a'"
        Else
            aDash = "a"
        End If

        With _result
            '-圧縮材
            txtRvQvTeigiShiki.Text = String.Format("{0}・Vs", aDash) '[・Vs]

            ' Numerator text is the large set point times SVS. For example, 200 and 3.456 give
            ' "200×3.46". The Rv value shown with it is read from the result, not recomputed from
            ' these parts.
            txtRvQvShikiBunshi.Text = _
                String.Format( _
                    "{0}×{1}", _
                    _shityuKyoudoInput.KasagiShijikiSetPointLarge.ToString("0"), _
                    .SVS.ToString("0.00"))

            ' The denominator is the same length used in the a' subtraction above.
            txtRvQvShikiBunbo.Text = _
              _shityuKyoudoInput.KasagiShijitenLength.ToString("0")

            ' IIf returns Object, hence the ToString call. The unit follows the flag, so 12.3
            ' under SI shows "12.30 [kN]".
            txtRvQvResult.Text = .kasagiRvQv.ToString("0.00") & _
                IIf(_taniSI, " [kN]", " [kgf]").ToString

            '-引張り材
            txtRyQyTeigiShiki.Text = String.Format("{0}・Hys", aDash) '[・Hys]

            ' SHYSE is used for the both-ends type and SHYSC for the middle type. For any other SS
            ' value neither branch runs, and the numerator box keeps its designer text.
            If _shityuuInput.SS = ClsShityuKajuSaveFile.ShityuSyubetsu.MON_BothEnds Then
                txtRyQyShikiBunshi.Text = _
                    String.Format( _
                        "{0}×{1}", _
                        _shityuKyoudoInput.KasagiShijikiSetPointLarge.ToString("0"), _
                        .SHYSE.ToString("0.00"))
            ElseIf _shityuuInput.SS = ClsShityuKajuSaveFile.ShityuSyubetsu.MON_Middle Then
                txtRyQyShikiBunshi.Text = _
                    String.Format( _
                        "{0}×{1}", _
                        _shityuKyoudoInput.KasagiShijikiSetPointLarge.ToString("0"), _
                        .SHYSC.ToString("0.00"))
            End If

            txtRyQyShikiBunbo.Text = _
              _shityuKyoudoInput.KasagiShijitenLength.ToString("0")

            ' Same unit rule as Rv, applied to the Ry result.
            txtRyQyResult.Text = .kasagiRyQy.ToString("0.00") & _
                IIf(_taniSI, " [kN]", " [kgf]").ToString
        End With

        ' In the bending-moment section, SI splits the formula across separate boxes while CGS
        ' builds the whole line as one string.
        If _taniSI Then '単位系がSI
            no3_2_MageMomentCGS.Visible = False

            'Mv・My
            txtMvShiki1_SI.Text = String.Format("Mv = Rv・{0} =", aDash)
            ' Rv, the factor and Mv are read separately; Mv is not recalculated from the two shown
            ' parts.
            txtMvShikiRv_SI.Text = _result.kasagiRvQv.ToString("0.00")
            txtMvShikiA_SI.Text = _shityuKyoudoInput.KasagiShijikiSetPointLarge.ToString("0")
            txtMvResult_SI.Text = _result.kasagiMageMomentMv.ToString("0.00") & " [kN・m]"

            txtMyShiki1_SI.Text = String.Format("My = Ry・{0} =", aDash)
            txtMyShikiRy_SI.Text = _result.kasagiRyQy.ToString("0.00")
            txtMyShikiA_SI.Text = _shityuKyoudoInput.KasagiShijikiSetPointLarge.ToString("0")
            txtMyResult_SI.Text = _result.kasagiMageMomentMy.ToString("0.00") & " [kN・m]"
        Else '単位系がCGS
            no3_2_MageMomentSI.Visible = False

            'Mv・My
            txtMvResultCGS.Text = String.Format("Mv = Rv・{0} = {1}×{2} = {3} [{4}]" _
                                            , aDash _
                                            , _result.kasagiRvQv.ToString("0.00") _
                                            , _shityuKyoudoInput.KasagiShijikiSetPointLarge.ToString("0") _
                                            , _result.kasagiMageMomentMv.ToString("0.00") _
                                            , "kgf・cm")

            ' Same pattern as Mv. For example, Ry 5.5, a large set point of 200 and My 1100 give
            ' "My = Ry・a = 5.50×200 = 1100.00 [kgf・cm]".
            txtMyResultCGS.Text = String.Format("My = Ry・{0} = {1}×{2} = {3} [{4}]" _
                                            , aDash _
                                            , _result.kasagiRyQy.ToString("0.00") _
                                            , _shityuKyoudoInput.KasagiShijikiSetPointLarge.ToString("0") _
                                            , _result.kasagiMageMomentMy.ToString("0.00") _
                                            , "kgf・cm")
        End If

        '断面に対する設断応力度検討
        If _taniSI Then '単位系がSI
            ' In the shear section, the numerator text lists Rv and Ry squared and the denominator
            ' is the cross section. The stress and its allowed value come from the result and
            ' input objects.
            no3_3_SendanOuryokudoKentouCGS.Visible = False

            'τk
            txtTauKShikiBunshiSI.Text = String.Format( _
                                "{0}² + {1}²" _
                                , _result.kasagiRvQv.ToString("0.00") _
                                , _result.kasagiRyQy.ToString("0.00"))

            ' The cross section is printed with two decimals in both unit systems.
            txtTauKShikiBunboSI.Text = _shityuKyoudoInput.Kasagi.CrossSection.ToString("0.00")

            txtTauKResultSI.Text = String.Format( _
                                "{0} [N/mm²]", _
                                _result.kasagiSendanOuryoku.ToString("0.00"))

            ' SI prints the shear stress with two decimals and the allowed value with one.
            txtTauKHikakuResultSI.Text = String.Format( _
                                            "∴ τk( = {0} [N/mm²] ) < τta( = {1} [N/mm²]) ・・・・・ OK" _
                                            , _result.kasagiSendanOuryoku.ToString("0.00") _
                                            , _shityuKyoudoInput.Kasagi.ShearStressSI.ToString("0.0"))
        Else '単位系がCGS
            no3_3_SendanOuryokudoKentouSI.Visible = False

            'τk
            txtTauKShikiBunshiCGS.Text = String.Format( _
                                       "{0}² + {1}²" _
                                       , _result.kasagiRvQv.ToString("0.00") _
                                       , _result.kasagiRyQy.ToString("0.00"))

            txtTauKShikiBunboCGS.Text = _shityuKyoudoInput.Kasagi.CrossSection.ToString("0.00")

            ' CGS prints the shear stress with one decimal, one fewer than SI, and its allowed
            ' value below as a whole number.
            txtTauKResultCGS.Text = String.Format( _
                                "{0} [kgf/cm²]", _
                                _result.kasagiSendanOuryoku.ToString("0.0"))

            txtTauKHikakuResultCGS.Text = String.Format("∴ τk( = {0} [kgf/cm²] ) < τta( = {1} [kgf/cm²]) ・・・・・ OK" _
                                            , _result.kasagiSendanOuryoku.ToString("0.0") _
                                            , _shityuKyoudoInput.Kasagi.ShearStressCGS.ToString("0"))
        End If

        '2016/08/31 タスク.農作業_座屈応力度の係数対応 ADD START
        If _shityuKyoudoInput.Kasagi.Danmen2RadiusIx > _shityuKyoudoInput.Kasagi.Danmen2RadiusIy Then
            ' a takes the smaller of Danmen2RadiusIx and Danmen2RadiusIy, and Ix when they are
            ' equal. For example, Ix 4.2 and Iy 2.8 give 2.80 in the Rk box.
            a = _shityuKyoudoInput.Kasagi.Danmen2RadiusIy
        Else
            a = _shityuKyoudoInput.Kasagi.Danmen2RadiusIx
        End If
        '2016/08/31 タスク.農作業_座屈応力度の係数対応 ADD E N D

        '圧縮応力度検討(座屈応力度に対する安全率1.5)
        If _taniSI Then '単位系がSI
            ' a is set before this unit branch, so both branches print the same radius.
            ' Slenderness and the buckling coefficient are read from the input rather than derived
            ' from Lk and a here.
            no3_4_AssyukuOuryokudoKentouCGS.Visible = False

            '細長比(λk)・座屈係数(ωk)の選定
            txtHosonagahiLkSI.Text = _shityuKyoudoInput.KasagiShijitenLength.ToString("0")
            '2016/08/31 タスク.農作業_座屈応力度の係数対応 CHG START
            txtHosonagahiRkSI.Text = a.ToString("0.00")
            '2016/08/31 タスク.農作業_座屈応力度の係数対応 CHG E N D
            txtHosonagahiResultSI.Text = _shityuKyoudoInput.KasagiHosongahi.ToString("0")

            ' For example, slenderness 120 and coefficient 2.5 give "細長比λk( = 120 )より、座屈係数ωk( =
            ' 2.50 )".
            txtZakutsuResultSI.Text = String.Format( _
                                        "細長比λk( = {0} )より、座屈係数ωk( = {1} )  ※クレーン構造規格より" _
                                        , _shityuKyoudoInput.KasagiHosongahi.ToString("0") _
                                        , _shityuKyoudoInput.KasagiZakutsuKeisuu.ToString("0.00"))

            '周荷重に対する設計
            'Hx・Ak
            txtOmegaKHxSI.Text = _result.SHX.ToString("0.00")
            ' Ak is the same cross section shown as the shear denominator.
            txtOmegaKAkSI.Text = _shityuKyoudoInput.Kasagi.CrossSection.ToString("0.00")

            'Mv・Zv
            txtOmegaKMvSI.Text = _result.kasagiMageMomentMv.ToString("0.00")
            ' Section moduli are rounded to whole numbers in both unit systems.
            txtOmegaKZvSI.Text = _shityuKyoudoInput.Kasagi.ModulaOfSectionZv.ToString("0")

            'My・Zy
            txtOmegaKMySI.Text = _result.kasagiMageMomentMy.ToString("0.00")
            txtOmegaKZySI.Text = _shityuKyoudoInput.Kasagi.ModulaOfSectionZy.ToString("0")

            'ωk
            txtOmegaKOmegaKSI.Text = _shityuKyoudoInput.KasagiZakutsuKeisuu.ToString("0.00")

            'σk・σka=Sy/1.5の比較
            txtOmegaKResultSI.Text = String.Format( _
                                                "{0} [N/mm²]", _
                                                _result.kasagiAssyukuOuryoku.ToString("0.00"))

            ' The SI compressive stress has two decimals, and the allowed value from the input has
            ' one.
            txtOmegaKHikakuResultSI.Text = String.Format( _
                                                "∴ σk( = {0} [N/mm²] ) < σka( = {1} [N/mm²]) ・・・・・ OK" _
                                                , _result.kasagiAssyukuOuryoku.ToString("0.00") _
                                                , _shityuKyoudoInput.Kasagi.CompressiveStressSI.ToString("0.0"))
        Else '単位系がCGS
            ' The CGS branch reads the same input and result fields as SI; only unit text and
            ' decimal places differ.
            no3_4_AssyukuOuryokudoKentouSI.Visible = False

            '細長比(λk)・座屈係数(ωk)の選定
            txtHosonagahiLkCGS.Text = _shityuKyoudoInput.KasagiShijitenLength.ToString("0")
            '2016/08/31 タスク.農作業_座屈応力度の係数対応 CHG START
            txtHosonagahiRkCGS.Text = a.ToString("0.00")
            '2016/08/31 タスク.農作業_座屈応力度の係数対応 CHG E N D
            txtHosonagahiResultCGS.Text = _shityuKyoudoInput.KasagiHosongahi.ToString("0")

            ' Same text as the SI line, so slenderness and coefficient look identical in both
            ' systems.
            txtZakutsuResultCGS.Text = String.Format( _
                                        "細長比λk( = {0} )より、座屈係数ωk( = {1} )  ※クレーン構造規格より" _
                                        , _shityuKyoudoInput.KasagiHosongahi.ToString("0") _
                                        , _shityuKyoudoInput.KasagiZakutsuKeisuu.ToString("0.00"))

            '周荷重に対する設計
            'Hx・Ak
            txtOmegaKHxCGS.Text = _result.SHX.ToString("0.00")
            ' Ak uses the same cross section shown as the CGS shear denominator.
            txtOmegaKAkCGS.Text = _shityuKyoudoInput.Kasagi.CrossSection.ToString("0.00")

            'Mv・Zv
            txtOmegaKMvCGS.Text = _result.kasagiMageMomentMv.ToString("0.00")
            txtOmegaKZvCGS.Text = _shityuKyoudoInput.Kasagi.ModulaOfSectionZv.ToString("0")

            'My・Zy
            txtOmegaKMyCGS.Text = _result.kasagiMageMomentMy.ToString("0.00")
            txtOmegaKZyCGS.Text = _shityuKyoudoInput.Kasagi.ModulaOfSectionZy.ToString("0")

            'ωk
            txtOmegaKOmegaKCGS.Text = _shityuKyoudoInput.KasagiZakutsuKeisuu.ToString("0.00")

            'σk・σka=Sy/1.5の比較
            txtOmegaKResultCGS.Text = String.Format("{0} [kgf/cm²]", _result.kasagiAssyukuOuryoku.ToString("0.0"))

            ' CGS shows the stress with one decimal and the allowed CompressiveStressCGS as a
            ' whole number.
            txtOmegaKHikakuResultCGS.Text = String.Format("∴ σk( = {0} [kgf/cm²] ) < σka( = {1} [kgf/cm²]) ・・・・・ OK" _
                                            , _result.kasagiAssyukuOuryoku.ToString("0.0") _
                                            , _shityuKyoudoInput.Kasagi.CompressiveStressCGS.ToString("0"))
        End If
    End Sub
#End Region

End Class
