' Fills the text boxes of an ActiveReports calculation sheet for stay wire strength checks from
' module-level input and result data, with values shown in either SI or CGS units. The constructor
' reads modShityuData's global input and result objects and picks the SI or CGS result set by its
' flag. ReportStart then writes the horizontal wire sheet under the SG and BF wind pressures, the
' vertical wire sheet, and, only for the MON_BothEnds kind, the angle correction section. The
' globals must be set before the report is built, because they are read only in the constructor.
Partial Public Class ARptShityuuKyoudoMon_No4
    Inherits DataDynamics.ActiveReports.ActiveReport3

    ''' <summary>
    ''' These text boxes and the group header are written only in ReportStart; the constructor calls
    ''' InitializeComponent before any field is read.
    ''' </summary>
    Friend WithEvents TextBox71 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtF2ShikiRy As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox73 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox74 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox75 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtF2ShikiSinFai2 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtF2Result As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox78 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox79 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox80 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox81 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox82 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtSf2ShikiF2 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtSf2ShikiTv As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtSf2Result As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtSf2HikakuResult As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox87 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox88 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox89 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox90 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox10 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox13 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox97 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtSfbShikiN As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox15 As DataDynamics.ActiveReports.TextBox

    ''' <summary>
    ''' Fixed at construction, this flag picks the result set and, in ReportStart, the number
    ''' formats and the " [kN]" or " [kgf]" suffix.
    ''' </summary>
    Private ReadOnly _taniSI As Boolean

    ''' <summary>
    ''' Read for its kind (SS) and the SSW and SHW values of the angle correction section.
    ''' </summary>
    Private _shityuuInput As modShityuData.ShityuJoken

    ''' <summary>
    ''' Holds the wind pressures, areas, height, set angles, break loads, wire count and required
    ''' safety factor that are printed on the sheet.
    ''' </summary>
    Private _shityuKyoudoInput As modShityuData.ShityuKyoudoJoken

    ''' <summary>
    ''' Set once in the constructor to either the SI or the CGS global result.
    ''' </summary>
    Private _result As modShityuData.ShityuKekka

    Friend WithEvents txtF1Shiki1 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtF1ShikiHx As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtF1ShikiSinFai1 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtF1Result As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtSf1ShikiF1 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtSf1ShikiTv As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtSf1Result As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtFbShiki1 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtFbShikiHxb As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtFbShikiSinFai1 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtFbResult As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtSfbShikiFb As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtSfbShikiTv As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtSfbResult As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtSf1HikakuResult As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtSfbHikakuResult As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' Hidden in ReportStart unless the kind is MON_BothEnds.
    ''' </summary>
    Friend WithEvents no4_2_RouteShisenRyoutan As DataDynamics.ActiveReports.GroupHeader
    Friend WithEvents txtFai2ShikiS1 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtFai2ShikiH1 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtFai2Result As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtF2Shiki1 As DataDynamics.ActiveReports.TextBox

    ''' <summary>
    ''' taniSI True shows SI values and kN; False shows CGS values and kgf.
    ''' </summary>
    Public Sub New(ByVal taniSI As Boolean)
        MyBase.New()
        InitializeComponent()
        _taniSI = taniSI

        ' The globals are read here, so data filled in after construction does not reach this
        ' report.
        _shityuuInput = modShityuData.g_sShityuJoken
        _shityuKyoudoInput = modShityuData.g_sShityuKyoudJoken
        ' Only the result set changes with the flag; the input objects are the same in both unit
        ' systems.
        If _taniSI Then
            _result = modShityuData.g_sShityuKekkaSI
        Else
            _result = modShityuData.g_sshityukekkaCGS
        End If

    End Sub

    ''' <summary>
    ''' Runs when the report starts, before any section is rendered, so every text box already holds
    ''' its value when it is printed.
    ''' </summary>
    Private Sub ARptShityuuKyoudoMon_No4_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportStart
        ' The SG horizontal block repeats as BF and vertical blocks: formula terms, the computed
        ' tension, the break load, the tension again and the safety factor.
        txtF1ShikiHx.Text = _result.SHX.ToString("0.00")
        '風圧力算出式 
        Dim windPress As String = If(_taniSI, _
                  _shityuKyoudoInput.ShityuSGWindPressSI.ToString("0.00"), _
                  _shityuKyoudoInput.ShityuSGWindPressCGS.ToString("0"))
        ' sf1 = (風圧力)×0.4×（主要部材横架面積）×（主要部材横架高さ）／（2×sinθx）
        txtF1Shiki1.Text = String.Format("{0}×{1}×{2}", windPress, _
                           _shityuKyoudoInput.ShityuYokoJyuhuMenseki.ToString("0.000"), _
                          _shityuKyoudoInput.ShityuHeight.ToString("0.0"))
        ' sinθx
        txtF1ShikiSinFai1.Text = String.Format("sin({0})", _shityuKyoudoInput.ShisenSetKakudoHorizontalDeg.ToString("0.0"))

        ' IIf returns Object, so ToString is needed before concatenation; a tension of 12.3 in SI
        ' shows as "12.30 [kN]". In the break load that follows, the SI value gets three decimals,
        ' while the CGS value is multiplied by 1000.0 and shown with no decimals, so 2.5 becomes
        ' "2500".
        txtF1Result.Text = _result.shisenSGTensionHor.ToString("0.00") &
                            IIf(_taniSI, " [kN]", " [kgf]").ToString
        'sf ≧ sf1 
        '引張力
        txtSf1ShikiTv.Text = IIf(_taniSI, _shityuKyoudoInput.ShisenHorizontal.切断荷重_SI.ToString("0.000"), _
                                 (Convert.ToDouble(_shityuKyoudoInput.ShisenHorizontal.切断荷重_CGS) * 1000.0).
                                   ToString("0")).ToString

        '筋かいの引張力：Sf1
        txtSf1ShikiF1.Text = _result.shisenSGTensionHor.ToString("0.00")
        '安全率１
        txtSf1Result.Text = _result.shisenSGAnritsuHor.ToString("0.00")

        ' The safety factor is shown to two decimals and the required factor to one, so 3.456 and
        ' 2.5 give "sf1(= 3.46 ) > sf(= 2.5 )".
        txtSf1HikakuResult.Text = String.Format("∴　sf1(= {0} ) > sf(= {1} ) ・・・・・ OK", _result.shisenSGAnritsuHor.ToString("0.00"), _shityuKyoudoInput.ShisenAnzenritsu.ToString("0.0"))

        ' The BF block uses the BF wind pressure, SHXB and the BF results, but the same area,
        ' height and horizontal angle as the SG block.
        txtFbShikiHxb.Text = _result.SHXB.ToString("0.00")
        '風圧力算出式 
        Dim windPressBf As String = If(_taniSI, _
                  _shityuKyoudoInput.ShityuBFWindPressSI.ToString("0.00"), _
                  _shityuKyoudoInput.ShityuBFWindPressCGS.ToString("0"))
        '・Bf 主要部材横架面積（屋根面含む)
        ' sfb = (風圧力)×0.4×（主要部材横架面積）×（主要部材横架高さ）／（2×sinθx）
        txtFbShiki1.Text = String.Format("{0}×{1}×{2}", windPressBf, _
                           _shityuKyoudoInput.ShityuYokoJyuhuMenseki.ToString("0.000"), _
                          _shityuKyoudoInput.ShityuHeight.ToString("0.0"))
        ' sinθx
        txtFbShikiSinFai1.Text = String.Format("sin({0})", _shityuKyoudoInput.ShisenSetKakudoHorizontalDeg.ToString("0.0"))

        ' This tension comes from shisenBFTensionHor, which is separate from the SG value and is
        ' not recomputed here.
        txtFbResult.Text = _result.shisenBFTensionHor.ToString("0.00") &
                            IIf(_taniSI, " [kN]", " [kgf]").ToString

        'sf ≧ sfb 

        '引張力
        txtSfbShikiTv.Text = IIf(_taniSI, _shityuKyoudoInput.ShisenHorizontal.切断荷重_SI.ToString("0.000"), _
                                 (Convert.ToDouble(_shityuKyoudoInput.ShisenHorizontal.切断荷重_CGS) * 1000.0).
                                   ToString("0")).ToString
        '注意　n　なので
        txtSfbShikiN.Text = _shityuKyoudoInput.ShisenHorMonShisenJyousuu.ToString("0")
        ' sfb(n = ) ( = )
        txtSfbShikiFb.Text = _result.shisenBFTensionHor.ToString("0.00")
        '安全率１
        txtSfbResult.Text = _result.shisenBFAnritsuHor.ToString("0.00")
        ' The same text as sf1, but built from the BF safety factor.
        txtSfbHikakuResult.Text = String.Format("∴　sfb(= {0} ) > sf(= {1} ) ・・・・・ OK", _result.shisenBFAnritsuHor.ToString("0.00"), _shityuKyoudoInput.ShisenAnzenritsu.ToString("0.0"))

        ' Both branches leave the later vertical block unchanged; the kind only decides whether
        ' the angle correction header is visible.
        If _shityuuInput.SS = ClsShityuKajuSaveFile.ShityuSyubetsu.MON_BothEnds Then
            'セット角度補正
            txtFai2ShikiS1.Text = _shityuuInput.SSW.ToString("0.0")
            txtFai2ShikiH1.Text = _shityuuInput.SHW.ToString("0.0")
            ' The angle is shown already computed from the input, so 35.26 prints as "35.3 [°]".
            txtFai2Result.Text = _shityuKyoudoInput.ShisenSetKakudoVerticalDeg.ToString("0.0") & " [°]"


        Else
            ' Hiding the group header removes that section from the printed sheet; its text boxes
            ' keep their designer text.
            no4_2_RouteShisenRyoutan.Visible = False
        End If

        'sf2 = (風圧力)×0.4×（主要部材洗い面積）×（主要部材高さ）／（2×sinφy)
        'φy
        txtF2ShikiRy.Text = _result.kasagiRyQy.ToString("0.00")
        'Sf2=（風圧力)×0.4X(主要部材洗い面積)X(主要部材高さ）／(2×SinΦy)
        txtF2Shiki1.Text = String.Format("{0}×{1}×{2}", windPress, _
                           _shityuKyoudoInput.ShityuJyuhuMenseki.ToString("0.000"), _
                            _shityuKyoudoInput.ShityuHeight.ToString("0.0"))
        ' The vertical block reuses the SG wind pressure windPress but with ShityuJyuhuMenseki and
        ' the vertical set angle, so it does not follow the BF case.
        txtF2ShikiSinFai2.Text = String.Format("sin({0})", _shityuKyoudoInput.ShisenSetKakudoVerticalDeg.ToString("0.0"))

        ' Ver fields of the result are used here, in place of the Hor fields of the horizontal
        ' blocks.
        txtF2Result.Text = _result.shisenSGTensionVer.ToString("0.00") &
                IIf(_taniSI, " [kN]", " [kgf]").ToString

        'sf ≧ sf2 
        'Tf

        txtSf2ShikiTv.Text = IIf(_taniSI, _shityuKyoudoInput.ShisenVertical.切断荷重_SI.ToString("0.000"), _
                                         (Convert.ToDouble(_shityuKyoudoInput.ShisenVertical.切断荷重_CGS) * 1000.0).
                                           ToString("0")).ToString
        'Sf2(n=1)
        txtSf2ShikiF2.Text = _result.shisenSGTensionVer.ToString("0.00")
        '安全率１
        txtSf2Result.Text = _result.shisenSGAnritsuVer.ToString("0.00")

        ' The required factor ShisenAnzenritsu is the same value printed in all three verdict
        ' lines.
        txtSf2HikakuResult.Text = String.Format("∴　sf2(= {0} ) > sf(= {1} ) ・・・・・ OK", _result.shisenSGAnritsuVer.ToString("0.00"), _shityuKyoudoInput.ShisenAnzenritsu.ToString("0.0"))

    End Sub

End Class
