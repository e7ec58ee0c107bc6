' Fills a printable calculation sheet for a support column's joint strength, in three parts: an SG
' axial-load step, an SG axial-stress check, and a BF bending-plus-axial check. The constructor
' takes the unit flag and binds the shared input object and the matching SI or CGS result object
' from globals. ReportStart then shows one of two parallel layouts and calls the three fill
' routines for that unit system. Each fill routine only formats values already computed elsewhere
' into text boxes, so the globals must hold finished results before the report is built.
Imports Gslsn08

Partial Public Class ARptShityuuKyoudoA_No3
    Inherits DataDynamics.ActiveReports.ActiveReport3

    ''' <summary>
    ''' taniSI True selects SI units; the one flag decides both which global result object is bound
    ''' here and which layout ReportStart shows, so the two stay consistent.
    ''' </summary>
    Public Sub New(ByVal taniSI As Boolean)
        MyBase.New()

        'このコール は、デザイナで必要です。
        InitializeComponent()

        ' The flag is kept in a field because ReportStart, raised later by the report engine,
        ' needs it to pick the layout and fill routines.
        Me._taniSI = taniSI
        ' The input object is the same for both unit systems; unit-specific inputs such as wind
        ' pressure and allowable stress are read through separate SI and CGS properties on it.
        Me._shityuKyoudoInput = g_sShityuKyoudJoken                              '全鉛直支柱共同計算入力クラス
        ' Only the result object differs by unit, and the SI fill routines print its values
        ' without conversion, so this choice must match the flag.
        If Me._taniSI = True Then
            Me._result = g_sShityuKekkaSI                                       '支柱単体結果クラス
        Else
            Me._result = g_sshityukekkaCGS                                      '支柱単体結果クラス
        End If

    End Sub

    ''' <summary>
    ''' All text is filled here when rendering starts rather than in the constructor.
    ''' </summary>
    Private Sub ARptShityuuKyoudoA_No3_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.ReportStart

        ' Both layouts sit in the report side by side; one SG and one BF section is hidden and the
        ' other shown, and only the visible set's text boxes are filled, leaving the hidden set
        ' untouched.
        If Me._taniSI = True Then
            Me.No3SGShityuuKyoudoCGS.Visible = False
            Me.No3SGShityuuKyoudoSI.Visible = True
            Me.No3BFShityuuKyoudoCGS.Visible = False
            Me.No3BFShityuuKyoudoSI.Visible = True

            '単位：SIの表示
            Call ViewSG_AssyukuKajyuuSI()
            Call ViewSG_AyyukuOuryokuResultSI()
            Call ViewBF_AssyukuOuryokuResultSI()
        Else
            Me.No3SGShityuuKyoudoCGS.Visible = True
            Me.No3SGShityuuKyoudoSI.Visible = False
            Me.No3BFShityuuKyoudoCGS.Visible = True
            Me.No3BFShityuuKyoudoSI.Visible = False

            '単位：CGSの表示
            Call ViewSG_AssyukuKajyuuCGS()
            Call ViewSG_AyyukuOuryokuResultCGS()
            Call ViewBF_AssyukuOuryokuResultCGS()
        End If
    End Sub

#Region "SG 軸加重の計算式　表示クラス　CGS単位"

    '-------------------------------------------------------------
    '　機能：SG 軸加重の計算式　表示クラス　CGS単位
    '-------------------------------------------------------------
    Private Sub ViewSG_AssyukuKajyuuCGS()

        ' In the CGS path every value is printed as stored, with no unit conversion of input
        ' weights, lengths or angles.
        Me.txtC2SgSuityokuKajyuuCGS.Text = _result.SVS.ToString("0.00")                                                                '垂直荷重
        Me.txtC2SgShityuWeightCGS.Text = Me._shityuKyoudoInput.ShityuType.ShityuWeight.ToString("0.0")                                 '支柱重量
        Me.txtC2SgShityuuHeight1CGS.Text = Me._shityuKyoudoInput.ShityuHeight.ToString("0.0")                                          '支柱の長さ
        ' ToString without a pattern prints the weight in general form, so 12.5 shows as 12.5 and
        ' 12 as 12, unlike the fixed decimals used around it.
        Me.txtC2SgShijikiWeightCGS.Text = Me._shityuKyoudoInput.ShityuShijikiWeight.ToString                                           '指揮荷重
        Me.txtC2SgTateKajyuuCGS.Text = _result.SHYSE.ToString("0.00")                                                                   '縦荷重

        ' The angle is wrapped in literal tan(...) text so the sheet shows the formula term, e.g.
        ' 30 becomes tan(30.0); no tangent is computed here.
        Me.txtC2SgTyoukakuCGS.Text = String.Format("tan({0})", Me._shityuKyoudoInput.ShisenSetKakudoVerticalDeg.ToString("0.0"))             '支線(ブレース)取付角度
        Me.txtC2SgYokoKajyuuCGS.Text = Me._result.SHX.ToString("0.00")                                                       '横荷重
        Me.txtC2SgWindPressCGS.Text = Me._shityuKyoudoInput.ShityuSGWindPressCGS.ToString("0")                         '風圧力
        Me.txtC2SgYokoJyuhuuMensekiCGS.Text = Me._shityuKyoudoInput.ShityuYokoJyuhuMenseki.ToString("0.000")           '横受風面積
        Me.txtC2SgShityuuHeight2CGS.Text = Me._shityuKyoudoInput.ShityuHeight.ToString("0.0")                           '支柱の長さ
        ' The same spread angle fills two boxes, each rounded to whole degrees, e.g. 45.6 shows as
        ' 46.
        Me.txtC2SgAShityuuTyoukakuCGS1.Text = Me._shityuKyoudoInput.NtTowerATyoukakuDeg.ToString("0")                                 'A種支柱の張角
        Me.txtC2SgAShityuuTyoukakuCGS2.Text = Me._shityuKyoudoInput.NtTowerATyoukakuDeg.ToString("0")                                 'A種支柱の張角
        ' The unit label is appended to the formatted value, giving for example 1234.50 [kgf].
        Me.txtC2SgAssyukuKajyuuCGS.Text = Me._result.shityuuSGAssyukuKajyuu.ToString("0.00") + " [kgf]"                     '軸荷重
    End Sub
#End Region
    '-------------------------------------------------------------
    '　機能：SG 軸加重の計算式　表示クラス　SI単位
    '-------------------------------------------------------------
#Region "SG 軸加重の計算式　表示クラス　SI単位"
    ''' <summary>
    ''' Fills the same fields as the CGS routine, but result values come from the SI result object
    ''' and are printed as they are; only the two input weights are converted.
    ''' </summary>
    Private Sub ViewSG_AssyukuKajyuuSI()
        ' Input weights are held in kgf; the CGS routine prints them unchanged. For SI they are
        ' converted to kN (Wt×9.81×10⁻³, as the legend shows) before formatting.
        Dim shityuWeightSI As String = Sys.ConvertSn.TaniTrans(Me._shityuKyoudoInput.ShityuType.ShityuWeight, Sys.ConvertSn.TaniTrans_Type.KgfSI_N).ToString("0.00")   '支柱重量
        ' Both converted weights get two decimals, whereas the CGS routine shows one decimal for
        ' column weight and leaves the support weight unformatted.
        Dim shijikiWeight1SI As String = Sys.ConvertSn.TaniTrans(Me._shityuKyoudoInput.ShityuShijikiWeight, Sys.ConvertSn.TaniTrans_Type.KgfSI_N).ToString("0.00")  '指揮荷重

        Me.txtC2SgSuityokuKajyuuSI.Text = Me._result.SVS.ToString("0.00")                     '垂直荷重
        Me.txtC2SgShityuWeightSI.Text = shityuWeightSI                                        '支柱重量
        Me.txtC2SgShityuuHeight1SI.Text = Me._shityuKyoudoInput.ShityuHeight.ToString("0.0")               '支柱の長さ
        Me.txtC2SgShijikiWeightSI.Text = shijikiWeight1SI                                                    '指揮荷重
        Me.txtC2SgTateKajyuuSI.Text = Me._result.SHYSE.ToString("0.00")                                                  '縦荷重

        Me.txtC2SgTyoukakuSI.Text = String.Format("tan({0})", Me._shityuKyoudoInput.ShisenSetKakudoVerticalDeg.ToString("0.0"))  '支線(ブレース)取付角度
        Me.txtC2SgYokoKajyuuSI.Text = Me._result.SHX.ToString("0.00")                         '横荷重
        ' Wind pressure reads the separate SI input property and shows two decimals, where CGS
        ' shows a whole number.
        Me.txtC2SgWindPressSI.Text = Me._shityuKyoudoInput.ShityuSGWindPressSI.ToString("0.00")                '風圧力
        Me.txtC2SgYokoJyuhuuMensekiSI.Text = Me._shityuKyoudoInput.ShityuYokoJyuhuMenseki.ToString("0.000")            '横受風面積
        Me.txtC2SgShityuuHeight2SI.Text = Me._shityuKyoudoInput.ShityuHeight.ToString("0.0")                 '支柱の長さ
        Me.txtC2SgAShityuuTyoukakuSI1.Text = Me._shityuKyoudoInput.NtTowerATyoukakuDeg.ToString("0")                 'A種支柱の張角
        Me.txtC2SgAShityuuTyoukakuSI2.Text = Me._shityuKyoudoInput.NtTowerATyoukakuDeg.ToString("0")                 'A種支柱の張角

        Me.txtC2SgAssyukuKajyuuSI.Text = Me._result.shityuuSGAssyukuKajyuu.ToString("0.00") + " [kN]"                            '軸荷重
    End Sub
#End Region

#Region "SG 軸加重応力の計算式　表示クラス　CGS単位"

    '-------------------------------------------------------------
    '　機能：SG 軸加重応力の計算式　表示クラス　CGS単位
    '-------------------------------------------------------------
    Private Sub ViewSG_AyyukuOuryokuResultCGS()
        ' The check prints ω, the axial load Pc and the cross-section area beside the computed σc
        ' so the reader can follow formula 9-9.
        Me.txtScSgZakutsuCGS.Text = Me._shityuKyoudoInput.NtTowerZakutsuKeisuu.ToString("0.00")							'座屈係数: ω
        Me.txtScSgAssyukuKajyuuCGS.Text = _result.shityuuSGAssyukuKajyuu.ToString("0.00")							        '軸荷重: Pc
        Me.txtScSgDanmensekiCGS.Text = Me._shityuKyoudoInput.NtTowerDanmenseki.ToString("0.000")								    '断面積
        ' Allowable stress is formatted without a pattern, so it keeps all its digits; the BF
        ' section formats the same property with 0, so 1400.4 prints as 1400.4 here but 1400
        ' there.
        Dim ShityuPermitCompressOuryoku As String = Me._shityuKyoudoInput.ShityuType.ShityuPermitCompressOuryokuCGS.ToString  '圧縮応力度

        Me.txtScSgResultCGS.Text = _result.shityuuSGAssyukuOuryoku.ToString("0.0") + " [kgf/cm²]"                                     '式　9-9　軸圧縮応力度: σc
        ' The verdict sentence is fixed text with the two values inserted; nothing in this routine
        ' compares them.
        Me.txtShigumaCHikakuResultSG_CGS.Text = String.Format("∴ σc(= {0} ) < σca(= {1} ) ・・・・・ OK", _
           _result.shityuuSGAssyukuOuryoku.ToString("0.0"), ShityuPermitCompressOuryoku) '式　9-10
    End Sub
#End Region
#Region "SG 軸加重応力の計算式　表示クラス　SI単位"
    '-------------------------------------------------------------
    '　機能：SG 軸加重応力の計算式　表示クラス　SI単位
    '-------------------------------------------------------------
    Private Sub ViewSG_AyyukuOuryokuResultSI()
        ' Mirrors the CGS stress routine; ω, Pc and area use the same formats, and the SI result
        ' is printed unconverted.
        Me.txtScSgZakutsuSI.Text = Me._shityuKyoudoInput.NtTowerZakutsuKeisuu.ToString("0.00")										'座屈係数: ω
        Me.txtScSgAssyukuKajyuuSI.Text = _result.shityuuSGAssyukuKajyuu.ToString("0.00")															'軸荷重: Pc

        Me.txtScSgDanmensekiSI.Text = Me._shityuKyoudoInput.NtTowerDanmenseki.ToString("0.000")										    '断面積
        ' Read from the SI allowable-stress property without a pattern, while the SI BF check
        ' formats the same property with 0.0.
        Dim ShityuPermitCompressOuryoku As String = Me._shityuKyoudoInput.ShityuType.ShityuPermitCompressOuryokuSI.ToString
        ' σc gets two decimals here against one in CGS, e.g. 85.237 shows as 85.24 [N/mm²].
        Me.txtScSgResultSI.Text = _result.shityuuSGAssyukuOuryoku.ToString("0.00") + " [N/mm²]"                                               '式　9-9　軸圧縮応力度: σc
        Me.txtShigumaCHikakuResultSG_SI.Text = String.Format("∴ σc(= {0} ) < σca(= {1} ) ・・・・・ OK", _
                       _result.shityuuSGAssyukuOuryoku.ToString("0.00"), ShityuPermitCompressOuryoku)                                          '式　9-10
    End Sub
#End Region

#Region "BF 軸加重の計算式　表示クラス　CGS単位"
    '-------------------------------------------------------------
    '　機能：BF 軸加重の計算式　表示クラス　CGS単位
    '-------------------------------------------------------------
    Private Sub ViewBF_AssyukuOuryokuResultCGS()
        ' The M1 formula is rendered as text p×A×h²; wind pressure 100, area 0.25 and length 5
        ' read 100×0.250×5.0². M1 itself comes from the result object, not from this string.
        Me.txtM1Shiki1BF_CGS.Text = String.Format("{0}×{1}×{2}²", Me._shityuKyoudoInput.ShityuBFWindPressCGS.ToString("0"), _
                 Me._shityuKyoudoInput.ShityuYokoJyuhuMenseki.ToString("0.000"), _
                 Me._shityuKyoudoInput.ShityuHeight.ToString("0.0"))                              '式　9-11　曲げモーメント: M1
        Me.txtM1ResultBF_CGS.Text = _result.shityuuBFMageMoment.ToString("0.00") + " [kgf・cm]"                 '式　9-11　曲げモーメント: M1
        Me.txtShigumaCbShikiOmegaBF_CGS.Text = Me._shityuKyoudoInput.NtTowerZakutsuKeisuu.ToString("0.00")			 '座屈係数: ω
        Me.txtShigumaCbShikiA_BF_CGS.Text = Me._shityuKyoudoInput.NtTowerDanmenseki.ToString("0.000")			'断面積
        Me.txtShigumaCbShikiVsbBF_CGS.Text = _result.SVSB.ToString("0.00")									'		垂直荷重
        ' Support weight is rounded to whole units here, while the SG CGS section prints it
        ' unformatted.
        Me.txtShigumaCbShikiPkBF_CGS.Text = Me._shityuKyoudoInput.ShityuShijikiWeight.ToString("0")						'指揮荷重
        Me.txtShigumaCbShikiR1_BF_CGS.Text = Me._shityuKyoudoInput.NtTowerATyoukakuDeg.ToString("0")						'		tanR1
        Me.txtShigumaCbShikiHxbBF_CGS.Text = _result.SHXB.ToString("0.00")                              '  横荷重
        ' Same three inputs as the M1 line but without the square, as this term appears in the σcb
        ' expression.
        Me.txtShigumaCbShiki1BF_CGS.Text = String.Format("{0}×{1}×{2}", Me._shityuKyoudoInput.ShityuBFWindPressCGS.ToString("0"), _
                  Me._shityuKyoudoInput.ShityuYokoJyuhuMenseki.ToString("0.000"), Me._shityuKyoudoInput.ShityuHeight.ToString("0.0")) '風圧力 × 横受風面積 × 支柱の長さ
        Me.txtShigumaCbShikiR2_BF_CGS.Text = Me._shityuKyoudoInput.NtTowerATyoukakuDeg.ToString("0")							'		tanR2
        Me.txtShigumaCbShikiM1_BF_CGS.Text = Me._result.shityuuBFMageMoment.ToString("0.00")		      '曲げモーメント
        ' Section modulus is rounded to an integer, so any fraction is lost on the sheet.
        Me.txtShigumaCbShikiZ_BF_CGS.Text = Me._shityuKyoudoInput.NtTowerDanmenKeisuu.ToString("0") '断面係数
        Me.txtShigumaCbResultBF_CGS.Text = Me._result.shityuuBFAssyukuOuryoku.ToString("0.0") + " [kgf/cm²]"     ' 軸圧縮応力度: σcb

        ' In this sentence the allowable stress is rounded to whole units while σcb keeps one
        ' decimal.
        Me.txtShigumaCbHikakuResultBF_CGS.Text = String.Format("∴ σcb(= {0} ) < σca(= {1} ) ・・・・・ OK", _
                                                Me._result.shityuuBFAssyukuOuryoku.ToString("0.0"), _
                                               Me._shityuKyoudoInput.ShityuType.ShityuPermitCompressOuryokuCGS.ToString("0"))

    End Sub
#End Region
#Region "BF 軸加重の計算式　表示クラス　SI単位"
    '-------------------------------------------------------------
    '　機能：BF 軸加重の計算式　表示クラス　SI単位
    '-------------------------------------------------------------
    Private Sub ViewBF_AssyukuOuryokuResultSI()
        ' This uses the same kgf-to-kN conversion as the SG weight, so the BF and SG sections show
        ' the same converted weight.
        Dim shijikiWeightTon As Double = CDbl(Sys.ConvertSn.TaniTrans(Me._shityuKyoudoInput.ShityuShijikiWeight, Sys.ConvertSn.TaniTrans_Type.KgfSI_N))

        ' SI wind pressure uses two decimals in both BF formula strings, against whole numbers in
        ' CGS.
        Me.txtM1Shiki1BF_SI.Text = String.Format("{0}×{1}×{2}²", Me._shityuKyoudoInput.ShityuBFWindPressSI.ToString("0.00"), _
                Me._shityuKyoudoInput.ShityuYokoJyuhuMenseki.ToString("0.000"), _
                Me._shityuKyoudoInput.ShityuHeight.ToString("0.0"))                                               '式　9-11　曲げモーメント: M1
        ' M1 is printed from the SI result object with the label [kN・m] and no conversion here.
        Me.txtM1ResultBF_SI.Text = _result.shityuuBFMageMoment.ToString("0.00") + " [kN・m]"                 '式　9-11　曲げモーメント: M1

        Me.txtShigumaCbShikiOmegaBF_SI.Text = Me._shityuKyoudoInput.NtTowerZakutsuKeisuu.ToString("0.00")			 '座屈係数: ω
        Me.txtShigumaCbShikiA_BF_SI.Text = Me._shityuKyoudoInput.NtTowerDanmenseki.ToString("0.000")			'断面積
        Me.txtShigumaCbShikiVsbBF_SI.Text = _result.SVSB.ToString("0.00")								'		垂直荷重
        ' The converted weight from the top of the routine is shown with two decimals; the
        ' unconverted input is not used on the SI sheet.
        Me.txtShigumaCbShikiPkBF_SI.Text = shijikiWeightTon.ToString("0.00")							'指揮荷重
        Me.txtShigumaCbShikiR1_BF_SI.Text = Me._shityuKyoudoInput.NtTowerATyoukakuDeg.ToString("0")						'		tanR1
        Me.txtShigumaCbShikiHxbBF_SI.Text = _result.SHXB.ToString("0.00")                              '  横荷重
        Me.txtShigumaCbShiki1BF_SI.Text = String.Format("{0}×{1}×{2}", Me._shityuKyoudoInput.ShityuBFWindPressSI.ToString("0.00"), _
                  Me._shityuKyoudoInput.ShityuYokoJyuhuMenseki.ToString("0.000"), Me._shityuKyoudoInput.ShityuHeight.ToString("0.0")) '風圧力 × 横受風面積 × 支柱の長さ
        Me.txtShigumaCbShikiR2_BF_SI.Text = Me._shityuKyoudoInput.NtTowerATyoukakuDeg.ToString("0")							'		tanR2
        Me.txtShigumaCbShikiM1_BF_SI.Text = Me._result.shityuuBFMageMoment.ToString("0.00")		      '曲げモーメント
        Me.txtShigumaCbShikiZ_BF_SI.Text = Me._shityuKyoudoInput.NtTowerDanmenKeisuu.ToString("0") '断面係数

        Me.txtShigumaCbResultBF_SI.Text = Me._result.shityuuBFAssyukuOuryoku.ToString("0.00") + " [N/mm²]"     ' 軸圧縮応力度: σcb

        ' Allowable stress is shown with one decimal here, while σcb has two, e.g. 85.24 against
        ' 140.0.
        Me.txtShigumaCbHikakuResultBF_SI.Text = String.Format("∴ σcb(= {0} ) < σca(= {1} ) ・・・・・ OK", _
                                                Me._result.shityuuBFAssyukuOuryoku.ToString("0.00"), _
                                               Me._shityuKyoudoInput.ShityuType.ShityuPermitCompressOuryokuSI.ToString("0.0"))

    End Sub
#End Region

End Class
