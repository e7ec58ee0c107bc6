' Fills the text boxes of the report's group footer when it formats, turning stored results into
' printed formula lines. Values come from three tables: WireRikakuResult, SekkeiJokendt and
' cmbWiredt. Almost nothing is calculated here; the only arithmetic is radian-to-degree
' conversion, ×1000 scaling, the η/100 ratio and the Sys.MathSn.MyRoundDown calls. So each "a × b
' = c" line prints its operands and its result from separate stored columns. Row 1 of
' WireRikakuResult and SekkeiJokendt drives nearly every box. Two subreports are attached partway
' through, and the carriage direction picks the sign of one tension formula.
Option Strict Off
Option Explicit On

Imports DataDynamics.ActiveReports
Imports DataDynamics.ActiveReports.Document

Partial Public Class ActiveRptResult_SI
   Inherits ActiveReport3

   ''' <summary>
   ''' Handles the Format event of GroupFooter1. Rows are read by fixed index: WireRikakuResult and
   ''' SekkeiJokendt need at least two rows, and cmbWiredt at least four (index 3 is read near the
   ''' end). Boxes are set top to bottom, so an indexing failure leaves the boxes after it unset.
   ''' </summary>
   Private Sub GroupFooter1_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles GroupFooter1.Format
      '                   ○最大径間の主索頂角と長さの計算

      MaxKeikan.Text = String.Format("∴最大径間・・・・・No.{0}　　ℓ0 = {1} (m)　　α = {2} (°)", WireRikakuResult.Rows(0).Item("NO1"), WireRikakuResult.Rows(0).Item("L3"), WireRikakuResult.Rows(0).Item("ARUFA"))
      ' The headline above reads row 0 of WireRikakuResult, but the span number in this sentence
      ' comes from row 1. Every later box also reads row 1, so the whole check that follows
      ' describes that row.
      Kentou3.Text = "主索の最大張力は最大径間の上部支持点に生じる。故にNo." & WireRikakuResult.Rows(1).Item("NO1") & "径間について検討を行う。"

      ' 1. 最大張力の計算 ************************************************************************************

      ' (1) 主索の頂角及び中間長

      a_i_ℓ.Text = Format(WireRikakuResult.Rows(1).Item("L3"), "###0.0#") & " × sec(" & Format((WireRikakuResult.Rows(1).Item("ARUFA1") * 180) / 3.14159265358979323846D, "##0.0") & ")  = " & Format(WireRikakuResult.Rows(1).Item("L4"), "###0.0") & "　(m)　(α ：仰角)"
      ' S is formatted with three fixed decimals. For example, 0.1 prints as "0.100"; the same S
      ' value reappears later in several boxes with the same pattern.
      a_i_β1.Text = Format(SekkeiJokendt.Rows(1).Item("S"), "###0.000")
      ' ARUFA1 holds the angle in radians, and multiplying by 180/π gives degrees for display. For
      ' example, 0.2618 × 180 / 3.14159… ≈ 15.0, shown with one decimal. The same conversion is
      ' repeated inline for every angle box below.
      a_i_β2.Text = Format((WireRikakuResult.Rows(1).Item("ARUFA1") * 180) / 3.14159265358979323846D, "##0.0")
      ' "##0.0##" always prints at least one decimal and at most three. For example, 1.05 prints
      ' as "1.05" and 1.0 as "1.0".
      a_i_β3.Text = Format(WireRikakuResult.Rows(1).Item("BETA"), "##0.0##")
      ' This box shows BETA × L4 = L5 as text. L5 is read from its own column, not multiplied
      ' here, so the printed product can differ from the rounded operands in the last digit.
      a_i_L.Text = Format(WireRikakuResult.Rows(1).Item("BETA"), "#0.0##") & " × " & Format(WireRikakuResult.Rows(1).Item("L4"), "##0.0") & " = " & Format(WireRikakuResult.Rows(1).Item("L5"), "###0.0") & " (m)"

      ' (2)主索の自重
      a_ii_W01.Text = "9.81 × " & Format(cmbWiredt.Rows(0)("単位重量_CGS"), "#0.0000")
      ' W1M is scaled by 1000 before printing. For example, a stored 0.0215 prints as "21.5".
      a_ii_W02.Text = Format(WireRikakuResult.Rows(1).Item("W1M") * 1000.0, "###0.0")

      '  (3) 主索部分の重量
      a_iii_w1.Text = Format(WireRikakuResult.Rows(1).Item("W1M") * 1000.0, "##0.0")
      ' The displayed product W1M·1000 × L5 = WS1 takes WS1 from the table. This box only supplies
      ' the multiplication tail, and a_iii_w1 supplies the first factor.
      a_iii_w2.Text = " × " & Format(WireRikakuResult.Rows(1).Item("L5"), "##0.0") & " = " & Format(WireRikakuResult.Rows(1).Item("WS1"), "#0.00") & "(kN)"

      '  (4) 動荷重係数
      iv_φ01.Text = "1 + ( 4 ×" & Format(SekkeiJokendt.Rows(1).Item("S"), "#0.000") & " + tan(" & Format((WireRikakuResult.Rows(1).Item("ARUFA1") * 180) / 3.14159265358979323846D, "##0.0") & "))"
      ' iv_φ01 and iv_φ02 carry the numerator and denominator texts of the FAI0 expression. The
      ' result box then shows FAI0 itself with two decimals.
      iv_φ02.Text = "8 × " & Format(SekkeiJokendt.Rows(1).Item("S"), "#0.000")
      iv_φ03.Text = Format(WireRikakuResult.Rows(1).Item("FAI0"), "##0.00")

      '  (5) 主索の張力
      a_iv_t01.Text = Format(WireRikakuResult.Rows(1).Item("FAI0"), "##0.00") & " × " & Format(WireRikakuResult.Rows(1).Item("WS1"), "##0.00") & " = " & Format(WireRikakuResult.Rows(1).Item("TMAX0"), "##0.00") & " (kN)"

      ' 2.安全荷重の計算  ******************************************************************************

      ' (1) 主索にかかる荷重
      b_i_w1.Text = "(" & Format(WireRikakuResult.Rows(1).Item("W1M") * 1000.0, "##0.0") & " × "
      ' The rope diameter of cmbWiredt row 0 prints with one or two decimals. For example, 12
      ' prints as "12.0" and 12.55 as "12.55".
      b_i_w2.Text = Format(cmbWiredt.Rows(0)("径"), "##0.0#")
      ' WWSAKU is scaled ×1000 like W1M, and "###0.0" keeps exactly one decimal.
      b_i_w3.Text = Format(WireRikakuResult.Rows(1).Item("WWSAKU") * 1000.0, "###0.0")
      W_WIN.Text = Format(WireRikakuResult.Rows(1).Item("W1M") * 1000.0, "##0.0")
      W_kei.Text = Format(cmbWiredt.Rows(0)("径"), "##0.0#")
      ' WWCHU uses the same ×1000 scaling; it is printed again in W_W2 with the same pattern.
      b_ii_w21.Text = Format(WireRikakuResult.Rows(1).Item("WWCHU") * 1000.0, "###0.0")

      '  (2) キャレージにかかる荷重
      c_i_p1.Text = "{" & Format(WireRikakuResult.Rows(1).Item("P1N"), "#0.0") & " + " & Format(WireRikakuResult.Rows(1).Item("P9N"), "#0.0#") & " + " & Format(WireRikakuResult.Rows(1).Item("P8N"), "#0.0#") & " + " & Format(WireRikakuResult.Rows(1).Item("W23N") * 1000.0, "#0.0#")
      ' LK1 appears in several boxes (c_i_p2, c_i_p5, c_i_Lk1, P_Lk1, P_lk2), each formatted
      ' "##0.0", so all copies match.
      c_i_p2.Text = Format(WireRikakuResult.Rows(1).Item("LK1"), "##0.0")
      ' Ar comes from the design row 1, while WP1N comes from the result row. The two are only
      ' joined as text with " + ".
      c_i_p3.Text = Format(WireRikakuResult.Rows(1).Item("WP1N"), "#0.0#") & " + " & Format(SekkeiJokendt.Rows(1).Item("Ar"), "##0.0#")
      c_i_p4.Text = Format(SekkeiJokendt.Rows(1).Item("Ah"), "##0.00") & " + " & Format(WireRikakuResult.Rows(1).Item("D23N") * 1000.0, "##0.00")
      c_i_p5.Text = Format(WireRikakuResult.Rows(1).Item("LK1"), "##0.0")
      ' PSAKU is the loading result that the tension lines below reuse. It prints with two fixed
      ' decimals here and in c_n_p.
      c_i_p6.Text = Format(WireRikakuResult.Rows(1).Item("PSAKU"), "##0.00")

      '  (3)各荷重の計算
      Po_p1.Text = Format(SekkeiJokendt.Rows(0).Item("P1"), "###0")
      c_i_p1n.Text = Format(WireRikakuResult.Rows(1).Item("P1N"), "##0.0") & "  (kN)"

      Pr_P3.Text = Format(SekkeiJokendt.Rows(0).Item("P3"), "##0")
      ' Extra leading "#" placeholders do not change the output. "##0.0#" and "#0.0#" print the
      ' same string for any value, so the differing patterns across boxes are equivalent.
      c_i_p9n.Text = Format(WireRikakuResult.Rows(1).Item("P9N"), "##0.0#") & "  (kN)"

      Pc_p2.Text = Format(SekkeiJokendt.Rows(0).Item("P2"), "###0")
      c_i_p8n.Text = Format(WireRikakuResult.Rows(1).Item("P8N"), "##0.0#") & "  (kN)"

      ' The unit weights of rows 1 and 2 pass through Sys.MathSn.MyRoundDown(…, 3) here. wc_w, Tq_w1 and
      ' Th_w1 format the same weights directly, so one weight can print with different last digits
      ' on the same page.
      Wc_wo.Text = Format(Sys.MathSn.MyRoundDown(cmbWiredt.Rows(1)("単位重量_CGS"), 3), "#0.0000")
      Wc_wm.Text = Format(Sys.MathSn.MyRoundDown(cmbWiredt.Rows(2)("単位重量_CGS"), 3), "#0.0000")
      ' W23N is scaled ×1000 and shown with one or two decimals. It is repeated in P_Wc, wc_w23n
      ' and Pt_w23n, the last of these with two fixed decimals.
      c_i_w23n.Text = Format(WireRikakuResult.Rows(1).Item("W23N") * 1000.0, "##0.0#")

      ' "####.0" has no mandatory integer digit, so a value below 1 prints without a leading zero.
      ' For example, 0.5 prints as ".5" rather than "0.5".
      Lk_l.Text = Format(WireRikakuResult.Rows(1).Item("L5"), "####.0")
      c_i_Lk1.Text = Format(WireRikakuResult.Rows(1).Item("LK1"), "##0.0") & "  (m)"

      Ap_po.Text = Format(WireRikakuResult.Rows(1).Item("P1N"), "#0.0")
      c_i_wp1n.Text = Format(WireRikakuResult.Rows(1).Item("WP1N"), "##0.0#")
      c_i_Ar.Text = Format(SekkeiJokendt.Rows(1).Item("Ar"), "##0.00")

      c_i_AH.Text = Format(SekkeiJokendt.Rows(1).Item("Ah"), "##0.00")
      ' The rope diameters of rows 1 and 2 pass through Sys.MathSn.MyRoundDown(…, 1) and always print with
      ' exactly one decimal.
      ww_do.Text = Format(Sys.MathSn.MyRoundDown(cmbWiredt.Rows(1)("径"), 1), "0.0")

      ww_dm.Text = Format(Sys.MathSn.MyRoundDown(cmbWiredt.Rows(2)("径"), 1), "0.0")
      c_i_D23N.Text = Format(WireRikakuResult.Rows(1).Item("D23N") * 1000.0, "##0.0#")

      ' The P_ boxes repeat the loading inputs shown above, for the substituted form of the load
      ' formula. Each uses the same scaling as its first appearance, and P_I shows IDK with two
      ' fixed decimals.
      P_I.Text = Format(WireRikakuResult.Rows(1).Item("IDK"), "0.00")
      P_Po.Text = Format(WireRikakuResult.Rows(1).Item("P1N"), "#0.0")
      P_Pr.Text = Format(WireRikakuResult.Rows(1).Item("P9N"), "##0.0#")
      P_Pc.Text = Format(WireRikakuResult.Rows(1).Item("P8N"), "#0.0#")
      P_Wc.Text = Format(WireRikakuResult.Rows(1).Item("W23N") * 1000.0, "##0.0#")
      P_Lk1.Text = Format(WireRikakuResult.Rows(1).Item("LK1"), "##0.0")
      P_Ap.Text = Format(WireRikakuResult.Rows(1).Item("WP1N"), "#0.0#")
      P_Ar.Text = Format(SekkeiJokendt.Rows(1).Item("Ar"), "##0.00")
      P_Ah.Text = Format(SekkeiJokendt.Rows(1).Item("Ah"), "##0.00")
      P_Ww.Text = Format(WireRikakuResult.Rows(1).Item("D23N") * 1000.0, "##0.0#")
      P_lk2.Text = Format(WireRikakuResult.Rows(1).Item("LK1"), "##0.0")

      c_ii_pchu.Text = Format(WireRikakuResult.Rows(1).Item("PCHU"), "##0.00")

      '   (4)動過重係数と主索の張力
      I_uv.Text = Format(SekkeiJokendt.Rows(1).Item("uv"), "#####0.00")
      ' IDK prints here with one or two decimals ("#0.0#"), while P_I above shows two fixed
      ' decimals. For example, 1.3 shows as "1.3" here and "1.30" in P_I.
      c_i_idk.Text = Format(WireRikakuResult.Rows(1).Item("IDK"), "#0.0#") & " (動荷重係数) "
      a_2_wwsaku.Text = Format(WireRikakuResult.Rows(1).Item("WWSAKU") * 1000.0, "###0.0")
      a_2_l5.Text = Format(WireRikakuResult.Rows(1).Item("L5"), "##0.0")
      a_2_wssaku.Text = Format(WireRikakuResult.Rows(1).Item("WSSAKU"), "#0.0#") & "  (kN)"
      b_2_wssaku.Text = Format(WireRikakuResult.Rows(1).Item("WSSAKU"), "##0.0#")
      b_2_faio.Text = Format(WireRikakuResult.Rows(1).Item("FAI0"), "#0.00")
      b_2_twsaku.Text = Format(WireRikakuResult.Rows(1).Item("TWSAKU"), "#0.0#") & "  (kN)"
      c_2_psaku.Text = Format(WireRikakuResult.Rows(1).Item("PSAKU"), "##0.0#")
      c_2_wssaku.Text = Format(WireRikakuResult.Rows(1).Item("WSSAKU"), "#0.0#")
      ' NSAKU is printed four times: here with two fixed decimals, and in the three d_2 boxes with
      ' one or two decimals.
      c_2_nsaku.Text = Format(WireRikakuResult.Rows(1).Item("NSAKU"), "##0.00")
      d_2_nsaku3.Text = "1 + " & Format(WireRikakuResult.Rows(1).Item("NSAKU"), "#0.0#")
      d_2_nsaku1.Text = Format(WireRikakuResult.Rows(1).Item("NSAKU"), "#0.0#")
      d_2_nsaku2.Text = Format(WireRikakuResult.Rows(1).Item("NSAKU"), "#0.0#")
      d_2_zsaku.Text = Format(WireRikakuResult.Rows(1).Item("ZSAKU"), "#0.000")
      ' "#0.0###" shows one to four decimals. For example, 0.05 prints as "0.05" and 0.123456 as
      ' "0.1235".
      e_2_s1.Text = Format(SekkeiJokendt.Rows(1).Item("S"), "#0.000") & " × " & Format(WireRikakuResult.Rows(1).Item("ZSAKU"), "#0.000") & " = " & Format(WireRikakuResult.Rows(1).Item("SSAKU"), "#0.0###")
      f_2_ssaku1.Text = Format(WireRikakuResult.Rows(1).Item("SSAKU"), "#0.0###")
      ' This conversion uses System.Math.PI, while other angle boxes use written π literals.
      ' Rounded to one decimal, the printed degrees match.
      f_2_arufa1.Text = Format((WireRikakuResult.Rows(1).Item("ARUFA1") * 180) / System.Math.PI, "##0.0")
      f_2_ssaku2.Text = "8 × " & Format(WireRikakuResult.Rows(1).Item("SSAKU"), "#0.0###")
      f_2_ssaku3.Text = Format(WireRikakuResult.Rows(1).Item("MSAKU"), "#0.00")
      ' The tension line prints (WSSAKU + PSAKU) × MSAKU = TMAX1. TMAX1 is the stored result, and
      ' it is reused as the first term of h_i_Bunshi.
      g_2_t1.Text = "(" & Format(WireRikakuResult.Rows(1).Item("WSSAKU"), "#0.0#") & " + " & Format(WireRikakuResult.Rows(1).Item("PSAKU"), "#0.00") & ") × " & Format(WireRikakuResult.Rows(1).Item("MSAKU"), "#0.00") & " = " & Format(WireRikakuResult.Rows(1).Item("TMAX1"), "##0.0#") & "  (kN)"

      '  (5) 主索の切断荷重
      h_i_Bunshi.Text = Format(WireRikakuResult.Rows(1).Item("TMAX1"), "##0.0#") & " - " & Format(WireRikakuResult.Rows(1).Item("TWSAKU"), "##0.0#")
      ' The denominator is the section area times the modulus from cmbWiredt row 0, the same row
      ' used for the main rope diameter and weight.
      h_i_Bunbo.Text = Format(cmbWiredt.Rows(0)("計算断面積"), "##0.00") & " × " & Format(cmbWiredt.Rows(0)("弾性係数_SI"), "#0.00")
      ' DELE is shown twice: here with five fixed decimals and in h_i_dele with one to five
      ' decimals. For example, 0.0012 prints as "0.00120" here and "0.0012" there.
      h_i_dele2.Text = Format(WireRikakuResult.Rows(1).Item("DELE"), "#0.00000")
      h_i_s2.Text = Format(SekkeiJokendt.Rows(1).Item("S"), "#0.000")
      h_i_arufa1.Text = Format((WireRikakuResult.Rows(1).Item("ARUFA1") * 180) / System.Math.PI, "##0.0")
      h_i_dele.Text = Format(WireRikakuResult.Rows(1).Item("DELE"), "#0.0####")
      h_i_ee.Text = Format(WireRikakuResult.Rows(1).Item("EE"), "#0.000")
      ii_2_dl1.Text = Format(SekkeiJokendt.Rows(1).Item("L0"), "#0.00")
      ii_2_l3.Text = Format(WireRikakuResult.Rows(1).Item("L3"), "##0.0")
      ii_2_l6.Text = Format(WireRikakuResult.Rows(1).Item("L6"), "0.00000")

      ii_2_s2.Text = Format(SekkeiJokendt.Rows(1).Item("S"), "#0.000")
      ii_2_arufa1.Text = Format((WireRikakuResult.Rows(1).Item("ARUFA1") * 180) / System.Math.PI, "##0.0")

      ii_1_l61.Text = Format(WireRikakuResult.Rows(1).Item("L6"), "#0.00000")
      ii_1_l62.Text = "( 1 - " & Format(WireRikakuResult.Rows(1).Item("L6"), "#0.00000") & ")"
      ii_2_ED.Text = Format(WireRikakuResult.Rows(1).Item("ED"), "##0.000")
      iii_2_s2.Text = Format(SekkeiJokendt.Rows(1).Item("S"), "#0.000")
      iii_2_arufa1.Text = Format((WireRikakuResult.Rows(1).Item("ARUFA1") * 180) / System.Math.PI, "##0.0")
      ' The design value t is shown as a whole number; "###0" rounds any fraction.
      iii_2_c1.Text = Format(SekkeiJokendt.Rows(1).Item("t"), "###0")
      iii_2_ET.Text = Format(WireRikakuResult.Rows(1).Item("ET"), "#0.000")
      ' Shows EE × ED × ET = E0 with each factor rounded to three decimals. E0 is read rather than
      ' multiplied, so the shown factors need not multiply exactly to the shown result.
      iv_ε.Text = Format(WireRikakuResult.Rows(1).Item("EE"), "#0.000") & " × " & Format(WireRikakuResult.Rows(1).Item("ED"), "##0.000") & " × " & Format(WireRikakuResult.Rows(1).Item("ET"), "#0.000") & " = " & Format(WireRikakuResult.Rows(1).Item("E0"), "##0.000")
      ' HSSAKU is likewise taken from the table, after S, ZSAKU and E0 are printed as its factors.
      i_s1.Text = Format(SekkeiJokendt.Rows(1).Item("S"), "#0.000") & " × " & Format(WireRikakuResult.Rows(1).Item("ZSAKU"), "#0.000") & " × " & Format(WireRikakuResult.Rows(1).Item("E0"), "##0.000") & " = " & Format(WireRikakuResult.Rows(1).Item("HSSAKU"), "##0.0000")
      φ1_hssaku1.Text = Format(WireRikakuResult.Rows(1).Item("HSSAKU"), "##0.0000")
      φ1_arufa.Text = Format((WireRikakuResult.Rows(1).Item("ARUFA1") * 180) / 3.14159265358979323846D, "##0.0")
      φ1_hssaku2.Text = 8 & " × " & Format(WireRikakuResult.Rows(1).Item("HSSAKU"), "##0.0000")
      φ1_hmsaku.Text = Format(WireRikakuResult.Rows(1).Item("HMSAKU"), "##0.00")
      ' This line matches g_2_t1 but uses HMSAKU and HSAKUTMAX. HSAKUTMAX then goes into the
      ' breaking-load comparison with sf_ta.
      i_T1.Text = "(" & Format(WireRikakuResult.Rows(1).Item("WSSAKU"), "#0.0#") & " + " & Format(WireRikakuResult.Rows(1).Item("PSAKU"), "#0.00") & " ) × " & Format(WireRikakuResult.Rows(1).Item("HMSAKU"), "#0.00") & " = " & Format(WireRikakuResult.Rows(1).Item("HSAKUTMAX"), "##0.00") & " (kN)"
      ' The breaking load from cmbWiredt row 0 pairs with HSAKUTMAX and SF2. Later checks pair row
      ' 3 with TNMAX/SF6, row 2 with THMAX/SF5 and row 1 with TSMAX1/SF4.
      sf_ta.Text = Format(cmbWiredt.Rows(0)("切断荷重_SI"), "##0.000")
      sf_hsakutmax.Text = Format(WireRikakuResult.Rows(1).Item("HSAKUTMAX"), "##0.00")
      sf_sf2.Text = Format(WireRikakuResult.Rows(1).Item("SF2"), "##0.0")
      ' The label prints the required factor from 主索安全 after "＞" and fixed "O.K" text. This
      ' handler does not compare SF2 with that value.
      lblSyuAnzen.Text = " ＞ " & Format(SekkeiJokendt.Rows(1).Item("主索安全"), "##0.0") & " ・・・・・・・・・O.K"

      '    (1)「ガセットおよびイコライザーを含む荷重」Wc,tchuの計算
      W_W2.Text = Format(WireRikakuResult.Rows(1).Item("WWCHU") * 1000.0, "###0.0")
      C_W_L5.Text = Format(WireRikakuResult.Rows(1).Item("L5"), "##0.0")
      w_wschu.Text = Format(WireRikakuResult.Rows(1).Item("WSCHU"), "##0.0#") & " (kN)"
      ' TWCHU is the stored product of WSCHU and FAI0. It becomes the subtracted term in d_Bunshi.
      T0_twchu.Text = Format(WireRikakuResult.Rows(1).Item("WSCHU"), "##0.0#") & " × " & Format(WireRikakuResult.Rows(1).Item("FAI0"), "#0.00") & " = " & Format(WireRikakuResult.Rows(1).Item("TWCHU"), "##0.0#") & " (kN)"
      '    (2)主、中主索の過荷重状態の張力
      n_PCHU.Text = Format(WireRikakuResult.Rows(1).Item("PCHU"), "##0.0#")
      n_WSCHU.Text = Format(WireRikakuResult.Rows(1).Item("WSCHU"), "#0.0#")

      n_nchu.Text = Format(WireRikakuResult.Rows(1).Item("NCHU"), "##0.00")
      Z1_NCHU1.Text = Format(WireRikakuResult.Rows(1).Item("NCHU"), "#0.0#")
      Z1_NCHU2.Text = Format(WireRikakuResult.Rows(1).Item("NCHU"), "#0.0#")
      Z1_NCHU3.Text = "1 + " & Format(WireRikakuResult.Rows(1).Item("NCHU"), "#0.0#")
      ' ZCHU prints with one to three decimals, the same pattern used in s1_schu and s_hschu, so
      ' all three copies agree.
      z1_zchu.Text = Format(WireRikakuResult.Rows(1).Item("ZCHU"), "##0.0##")
      s1_schu.Text = Format(SekkeiJokendt.Rows(1).Item("S"), "#0.000") & " × " & Format(WireRikakuResult.Rows(1).Item("ZCHU"), "##0.0##") & " = " & Format(WireRikakuResult.Rows(1).Item("SCHU"), "##0.0###")
      φ_8S1.Text = "8 × " & Format(WireRikakuResult.Rows(1).Item("SCHU"), "#0.0###")
      φ_SCHU.Text = Format(WireRikakuResult.Rows(1).Item("SCHU"), "#0.0###")
      φ_ARUFA.Text = Format((WireRikakuResult.Rows(1).Item("ARUFA1") * 180) / 3.14159265358979323846D, "##0.0")
      φ1_mchu.Text = Format(WireRikakuResult.Rows(1).Item("MCHU"), "##0.00")
      ' TCHU prints with one decimal ("###0.0"), while its operands keep two decimals.
      t1_tchu.Text = "( " & Format(WireRikakuResult.Rows(1).Item("WSCHU"), "#0.0#") & " + " & Format(WireRikakuResult.Rows(1).Item("PCHU"), "#0.00") & ") × " & Format(WireRikakuResult.Rows(1).Item("MCHU"), "#0.00") & " = " & Format(WireRikakuResult.Rows(1).Item("TCHU"), "###0.0") & " (kN)"

      '    3主索の切断荷重
      d_Bunshi.Text = Format(WireRikakuResult.Rows(1).Item("TCHU"), "##0.0") & " - " & Format(WireRikakuResult.Rows(1).Item("TWCHU"), "##0.0#")
      ' The d_Bunbo text is the same as h_i_Bunbo, because both read cmbWiredt row 0.
      d_Bunbo.Text = Format(cmbWiredt.Rows(0)("計算断面積"), "##0.00") & " × " & Format(cmbWiredt.Rows(0)("弾性係数_SI"), "#0.00")
      H_e_delechu.Text = Format(WireRikakuResult.Rows(1).Item("DELECHU"), "##0.00000")
      e_S.Text = Format(SekkeiJokendt.Rows(1).Item("S"), "#0.000")
      e_arufa1.Text = Format((WireRikakuResult.Rows(1).Item("ARUFA1") * 180) / 3.14159265358979323846D, "##0.0")
      e_DELECHU.Text = Format(WireRikakuResult.Rows(1).Item("DELECHU"), "##0.00000")
      εe_eechu.Text = Format(WireRikakuResult.Rows(1).Item("EECHU"), "##0.000")

      DD_LL0.Text = Format(SekkeiJokendt.Rows(1).Item("L0"), "#0.00")
      DD_L0.Text = Format(WireRikakuResult.Rows(1).Item("L3"), "##0.0")
      d_l6.Text = Format(WireRikakuResult.Rows(1).Item("L6"), "#0.00000")
      ED_Bunbo.Text = "( 1 - " & Format(WireRikakuResult.Rows(1).Item("L6"), "#0.00000") & ")"
      ED_S.Text = Format(SekkeiJokendt.Rows(1).Item("S"), "#0.000")
      ' This π literal has no type suffix, so it is a Double. The degree value still prints with
      ' one decimal, like the other boxes.
      ED_α.Text = Format((WireRikakuResult.Rows(1).Item("ARUFA1") * 180) / 3.14159265358979323846264338327, "##0.0")
      ED_L6.Text = "× " & Format(WireRikakuResult.Rows(1).Item("L6"), "#0.00000")
      εd_ED.Text = Format(WireRikakuResult.Rows(1).Item("ED"), "#0.000")

      ET_S.Text = Format(SekkeiJokendt.Rows(1).Item("S"), "#0.000")
      ET_ARUFA.Text = Format((WireRikakuResult.Rows(1).Item("ARUFA1") * 180) / 3.14159265358979323846264338327, "##0.0")
      ET_C1.Text = Format(SekkeiJokendt.Rows(1).Item("t"), "###0")
      εt_ET.Text = Format(WireRikakuResult.Rows(1).Item("ET"), "#0.000")

      εt_edchu.Text = Format(WireRikakuResult.Rows(1).Item("EECHU"), "#0.000") & " × " & Format(WireRikakuResult.Rows(1).Item("ED"), "#0.000") & " × " & Format(WireRikakuResult.Rows(1).Item("ET"), "#0.000") & " = " & Format(WireRikakuResult.Rows(1).Item("E0CHU"), "##0.000")
      ' HSCHU prints with four fixed decimals here and in the φ boxes that follow, so the fraction
      ' and its result match.
      s_hschu.Text = Format(SekkeiJokendt.Rows(1).Item("S"), "#0.000") & " × " & Format(WireRikakuResult.Rows(1).Item("ZCHU"), "##0.0##") & " × " & Format(WireRikakuResult.Rows(1).Item("E0CHU"), "##0.000") & " = " & Format(WireRikakuResult.Rows(1).Item("HSCHU"), "#0.0000")
      φ1_Bunbo.Text = "8 × " & Format(WireRikakuResult.Rows(1).Item("HSCHU"), "#0.0000")
      φ_HSCHU.Text = Format(WireRikakuResult.Rows(1).Item("HSCHU"), "#0.0000")
      φ_arufa1.Text = Format((WireRikakuResult.Rows(1).Item("ARUFA1") * 180) / 3.14159265358979323846264338327, "##0.0")
      s_hmchu.Text = Format(WireRikakuResult.Rows(1).Item("HMCHU"), "#0.00")
      ' HCHUTMAX closes this block. kenNo then repeats the span number from WireRikakuResult row
      ' 1, as Kentou3 does.
      T1_hchutmax.Text = "(" & Format(WireRikakuResult.Rows(1).Item("WSCHU"), "##0.0#") & " + " & Format(WireRikakuResult.Rows(1).Item("PCHU"), "#0.00") & " ) × " & Format(WireRikakuResult.Rows(1).Item("HMCHU"), "#0.00") & " = " & Format(WireRikakuResult.Rows(1).Item("HCHUTMAX"), "##0.0") & " (kN) "
      kenNo.Text = "NO." & WireRikakuResult.Rows(1).Item("NO1")

      'p & wの計算 ****************************************************************
      n_p.Text = Format(WireRikakuResult.Rows(1).Item("PT1"), "##0.00")
      n_w.Text = Format(WireRikakuResult.Rows(1).Item("WS11"), "#0.0#")

      ' PT1, WS11 and N1 are shown alone without a formula; each keeps two fixed or one-to-two
      ' decimals.
      n_n.Text = Format(WireRikakuResult.Rows(1).Item("N1"), "##0.00")

      '※サブレポート設定****************************************************************************
      Dim CalReportSenkei As New ActiveRptSenkeiCal
      ' A new ActiveRptSenkeiCal and a new ActiveRptRikakuCal are built each time the handler
      ' runs, and they are assigned to the two subreport controls.
      SubReport1.Report = CalReportSenkei
      Dim CalReportRikakuo As New ActiveRptRikakuCal
      SubReport2.Report = CalReportRikakuo
      '****************************************************************************↑

      w_wwsaku.Text = Format(WireRikakuResult.Rows(1).Item("WWSAKU") * 1000.0, "##0.0")
      w_l5.Text = Format(WireRikakuResult.Rows(1).Item("L5"), "##0.0")
      w_wssaku.Text = Format(WireRikakuResult.Rows(1).Item("WSSAKU"), "#0.0#") & "  (kN)"


      ' Both unit weights are joined as a sum expression, and wc_w23n shows the stored result W23N
      ' ×1000 beside it.
      wc_w.Text = Format(cmbWiredt.Rows(1)("単位重量_CGS"), "#0.0000") & " + " & Format(cmbWiredt.Rows(2)("単位重量_CGS"), "#0.0000")
      wc_w23n.Text = Format(WireRikakuResult.Rows(1).Item("W23N") * 1000.0, "#0.0#")
      c_n_p.Text = Format(WireRikakuResult.Rows(1).Item("PSAKU"), "##0.00")
      c_n_w.Text = Format(WireRikakuResult.Rows(1).Item("WSSAKU"), "#0.00")
      c_n_n.Text = Format(WireRikakuResult.Rows(1).Item("NSAKU"), "##0.00")
      tanθ_arufa1.Text = Format((WireRikakuResult.Rows(1).Item("ARUFA1") * 180) / 3.14159265358979323846264338327, "##0.0")

      tanθ_s2.Text = Format(SekkeiJokendt.Rows(1).Item("S"), "#0.000")
      tanθ_nsaku.Text = Format(WireRikakuResult.Rows(1).Item("NSAKU"), "#0.0#")
      ' OTANS and OSITA are read as they are stored. OSITA is printed directly with a degree sign,
      ' with no radian conversion, unlike the ARUFA1 boxes.
      tanθ_otans.Text = Format(WireRikakuResult.Rows(1).Item("OTANS"), "#0.000")
      θ_osita.Text = Format(WireRikakuResult.Rows(1).Item("OSITA"), "#0.0") & "(°)"
      Pt_p1n.Text = Format(WireRikakuResult.Rows(1).Item("P1N"), "#0.0")

      Pt_p8n.Text = Format(WireRikakuResult.Rows(1).Item("P8N"), "#0.00")
      Pt_p9n.Text = Format(WireRikakuResult.Rows(1).Item("P9N"), "#0.00")
      Pt_w23n.Text = Format(WireRikakuResult.Rows(1).Item("W23N") * 1000.0, "##0.00")
      Pt_l5.Text = Format(WireRikakuResult.Rows(1).Item("L5"), "##0.0")
      ' OPT closes the sum of P1N, P8N, P9N, W23N and L5 shown in the Pt_ boxes, and it feeds
      ' Tp_opt and Tu_Tu.
      Pt_opt.Text = Format(WireRikakuResult.Rows(1).Item("OPT"), "#0.0") & "  (kN)"

      Tp_opt.Text = Format(WireRikakuResult.Rows(1).Item("OPT"), "#0.0")
      Tp_osita.Text = Format(WireRikakuResult.Rows(1).Item("OSITA"), "##0.0")
      Tp_Tp.Text = Format(WireRikakuResult.Rows(1).Item("OTP"), "#0.0") & "  (kN)"

      ' The factors 0.05 and 1 are literal text. OTU comes from the table and is not computed from
      ' them here.
      Tu_Tu.Text = "0.05 × 1 × " & Format(WireRikakuResult.Rows(1).Item("OPT"), "#0.0") & " = " & Format(WireRikakuResult.Rows(1).Item("OTU"), "#0.0#") & "  (kN)"

      ' The same holds for 1.2 × S × L3 = OFT: only S and L3 are substituted, and OFT is read.
      ft_ft.Text = "1.2 × " & Format(SekkeiJokendt.Rows(1).Item("S"), "#0.000") & " × " & Format(WireRikakuResult.Rows(1).Item("L3"), "#0.0#") & " = " & Format(WireRikakuResult.Rows(1).Item("OFT"), "#0.0#") & "  (m)"
      Tq_w1.Text = Format(cmbWiredt.Rows(1)("単位重量_CGS"), "#0.0000")
      Tq_l3.Text = Format(WireRikakuResult.Rows(1).Item("L3"), "#0.0#")
      Tq_oft.Text = Format(WireRikakuResult.Rows(1).Item("OFT"), "#0.0#")
      Tq_otq.Text = Format(WireRikakuResult.Rows(1).Item("OTQ"), "#0.0#") & "  (kN)"

      Th_w1.Text = Format(cmbWiredt.Rows(1)("単位重量_CGS"), "#0.0000")
      Th_ht.Text = Format(SekkeiJokendt.Rows(1).Item("ht"), "#0.00")
      Th_oht.Text = Format(WireRikakuResult.Rows(1).Item("OHT"), "#0.0#") & "  (kN)"

      ' Tt lists OTP, OTU, OTQ and OHT and ends with OTT. OTT is reused in Tt1_Tt1 and Ps_Bunshi.
      Tt_Tt.Text = Format(WireRikakuResult.Rows(1).Item("OTP"), "#0.0") & " + " & Format(WireRikakuResult.Rows(1).Item("OTU"), "#0.0#") & " + " & Format(WireRikakuResult.Rows(1).Item("OTQ"), "#0.0#") & " + " & Format(WireRikakuResult.Rows(1).Item("OHT"), "#0.0#") & " = " & Format(WireRikakuResult.Rows(1).Item("OTT"), "#0.0") & "  (kN)"
      T_Bunshi.Text = Format(WireRikakuResult.Rows(1).Item("P1N"), "##0.0") & " + " & Format(WireRikakuResult.Rows(1).Item("P9N"), "#0.00")
      ' N prints as a whole number ("#0"), so 2.6 would print as "3". K shows one to three
      ' decimals.
      T_Bunbo.Text = Format(SekkeiJokendt.Rows(1).Item("N"), "#0") & " × " & Format(WireRikakuResult.Rows(1).Item("K"), "#0.0##")
      T_T.Text = Format(WireRikakuResult.Rows(1).Item("TNMAX"), "#0.00") & "  (kN)"
      ' As with lblSyuAnzen, the verdict text here is fixed and shows only the required value from
      ' 荷上安全.
      lblNiAnzen.Text = " ＞ " & Format(SekkeiJokendt.Rows(1).Item("荷上安全"), "##0.0") & " ・・・・・・・・・O.K"


      SF_TA3.Text = Format(cmbWiredt.Rows(3)("切断荷重_SI"), "#0.000")
      SF_TNMAX.Text = Format(WireRikakuResult.Rows(1).Item("TNMAX"), "#0.00")
      SF6.Text = Format(WireRikakuResult.Rows(1).Item("SF6"), "#0.0")

      Td_TNMAX.Text = Format(WireRikakuResult.Rows(1).Item("TNMAX"), "#0.00")
      Td_GEN.Text = Format(SekkeiJokendt.Rows(1).Item("I"), "#0.00")
      ' METD is read as a result; Td_TNMAX and Td_GEN only display the inputs. METD appears again
      ' in Tb_Tb and Tt1_Tt1.
      Td_METD.Text = Format(WireRikakuResult.Rows(1).Item("METD"), "#0.00") & "  (kN)"

      ' Tb lists OTQ + METD + OHT and ends with the stored THMAX, which then pairs with cmbWiredt
      ' row 2 in SF5.
      Tb_Tb.Text = Format(WireRikakuResult.Rows(1).Item("OTQ"), "#0.0#") & " + " & Format(WireRikakuResult.Rows(1).Item("METD"), "##0.0") & " + " & Format(WireRikakuResult.Rows(1).Item("OHT"), "#0.0#") & " = " & Format(WireRikakuResult.Rows(1).Item("THMAX"), "#0.0#") & "  (kN)"


      SF_TA2.Text = Format(cmbWiredt.Rows(2)("切断荷重_SI"), "#0.000")
      SF_THMAX.Text = Format(WireRikakuResult.Rows(1).Item("THMAX"), "#0.00")
      SF5.Text = Format(WireRikakuResult.Rows(1).Item("SF5"), "#0.0")
      lblMakiAnzen.Text = " ＞ " & Format(SekkeiJokendt.Rows(1).Item("巻上安全"), "##0.0") & " ・・・・・・・・・O.K"

      ' 巻き上げドラム方向により場合わけ
      Select Case SekkeiJokendt.Rows(1).Item("キャレージの方向")
         ' For value 1, the formula subtracts METD from OTT. For example, OTT 20.0 and METD 3.0
         ' print "20.0 - 3.0 = " followed by the stored TSMAX1.
         Case 1
            Coment_7.Text = "キャレージの巻きドラム側は低支持点方向に取り付けてあるので、横行エンドレス索の張力Tt'は"
            ttShiki1.Text = "Tt' = Tt - Td ="
            Tt1_Tt1.Text = Format(WireRikakuResult.Rows(1).Item("OTT"), "#0.0") & " - " & Format(WireRikakuResult.Rows(1).Item("METD"), "#0.0") & " = " & Format(WireRikakuResult.Rows(1).Item("TSMAX1"), "#0.00") & "  (kN)"
         ' For value 2, the sign becomes "+". Any other value matches neither case, so Coment_7,
         ' ttShiki1 and Tt1_Tt1 keep whatever text they already had.
         Case 2
            Coment_7.Text = "キャレージの巻きドラム側は高支持点方向に取り付けてあるので、横行エンドレス索の張力Tt'は"
            ttShiki1.Text = "Tt' = Tt + Td ="
            Tt1_Tt1.Text = Format(WireRikakuResult.Rows(1).Item("OTT"), "#0.0") & " + " & Format(WireRikakuResult.Rows(1).Item("METD"), "#0.0") & " = " & Format(WireRikakuResult.Rows(1).Item("TSMAX1"), "#0.00") & "  (kN)"
      End Select

      ' cmbWiredt row 1 supplies the breaking load for this check, so TSMAX1 and SF4 are read
      ' after the direction branch above.
      SF_TA1.Text = Format(cmbWiredt.Rows(1)("切断荷重_SI"), "#0.000")
      SF_TSMAX1.Text = Format(WireRikakuResult.Rows(1).Item("TSMAX1"), "#0.00")
      SF4.Text = Format(WireRikakuResult.Rows(1).Item("SF4"), "#0.0")
      lblOuAnzen.Text = " ＞ " & Format(SekkeiJokendt.Rows(1).Item("横行安全"), "##0.0") & " ・・・・・・・・・O.K"


      ' v is printed as a whole number after (OTT − OTQ); both tension values come from the table.
      Ps_Bunshi.Text = "(" & Format(WireRikakuResult.Rows(1).Item("OTT"), "#0.0") & " - " & Format(WireRikakuResult.Rows(1).Item("OTQ"), "#0.00") & ") ×" & Format(SekkeiJokendt.Rows(1).Item("v"), "##0")

      ' η is divided by 100 and converted to Double for the ratio. For example, η = 85 prints as
      ' "0.85".
      Ps_Bunbo.Text = "60 × " & Format(Convert.ToDouble(SekkeiJokendt.Rows(1).Item("η") / 100), "##0.00")
      ' PS, the stored result, closes the sheet; it is shown with two decimals and the kW label.
      Ps_Ps.Text = Format(WireRikakuResult.Rows(1).Item("PS"), "##0.00") & "  (kW)"

   End Sub
End Class
