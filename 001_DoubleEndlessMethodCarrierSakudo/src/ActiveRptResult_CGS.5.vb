' Fills a cable calculation report's group footer with formula lines and their numbers each time
' ActiveReports formats that section. Every value is read, never computed, from row 0 of
' Sengen_Mod.WireRikakuResult and Sengen_Mod.SekkeiJokendt and from rows 0 to 3 of
' Sengen_Mod.cmbWiredt. Those shared tables must therefore be filled before the report runs, and
' the wire table needs at least four rows or the row indexer throws. Each equation is rebuilt as
' text from separately formatted operands and a separately formatted result, so the printed terms
' may not recombine exactly to the printed result. The same steps are laid out twice, once from
' columns ending in SAKU and once from columns ending in CHU, followed by the further rope checks,
' a power figure and two subreports.
Imports DataDynamics.ActiveReports
Imports DataDynamics.ActiveReports.Document

Partial Public Class ActiveRptResult_CGS
    Inherits DataDynamics.ActiveReports.ActiveReport3


    ''' <summary>
    ''' Runs on the Format event of GroupFooter1, which ActiveReports raises before laying out the
    ''' section, so every label set here shows on that footer. Each call reads row 0 of the tables
    ''' again and overwrites all labels. Item returns Object, so the arithmetic and Format calls
    ''' below are late-bound.
    ''' </summary>
    Private Sub GroupFooter1_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles GroupFooter1.Format
        ' NO1, L3 and ARUFA go through String.Format with no format string, so they print with
        ' their stored type's default text rather than rounded. The raw NO1 is reused in Kentou3
        ' and kenNo.
        MaxKeikan.Text = String.Format("∴最大径間・・・・・No.{0}　　ℓ0 = {1} (m)　　α = {2} (°)", _
                                       Sengen_Mod.WireRikakuResult.Rows(0).Item("NO1"), _
                                       Sengen_Mod.WireRikakuResult.Rows(0).Item("L3"), _
                                       Sengen_Mod.WireRikakuResult.Rows(0).Item("ARUFA"))
        Kentou3.Text = "主索の最大張力は最大径間の上部支持点に生じる。故にNo." & _
                       Sengen_Mod.WireRikakuResult.Rows(0).Item("NO1") & _
                       "径間について検討を行う。"
        ' ARUFA1 is held in radians and turned into degrees by × 180 / π before formatting; for
        ' example 0.5236 gives 30.0. The "###0.0#" pattern shows one or two decimals: 125.5 prints
        ' "125.5" and 125.456 prints "125.46".
        a_i_ℓ.Text = Format(Sengen_Mod.WireRikakuResult.Rows(0).Item("L3"), "###0.0#") + " × sec(" + _
                      Format(Sengen_Mod.WireRikakuResult.Rows(0).Item("ARUFA1") * 180 / 3.14159265358979323846D, "##0.0") + _
                      ")  = " + Format(Sengen_Mod.WireRikakuResult.Rows(0).Item("L4"), "###0.0") + " (m) (α ：仰角)"

        ' Leading # placeholders neither pad nor cut integer digits, so "###0.000" and "#0.000"
        ' give the same text, e.g. 0.1 prints "0.100". Only the digits after the point differ
        ' between the patterns used in this method.
        a_i_β1.Text = Format(Sengen_Mod.SekkeiJokendt.Rows(0).Item("S"), "###0.000")

        a_i_β2.Text = Format(Sengen_Mod.WireRikakuResult.Rows(0).Item("ARUFA1") * 180 / 3.14159265358979323846D, "##0.0")
        a_i_β3.Text = Format(Sengen_Mod.WireRikakuResult.Rows(0).Item("BETA"), "##0.0##")

        ' Each term is rounded on its own, so the line need not multiply out exactly. With BETA
        ' 1.0004, L4 200.04 and L5 200.12, "#0.0##" drops BETA's trailing digits and the line
        ' prints "1.0 × 200.0 = 200.1 (m)".
        a_i_L.Text = Format(Sengen_Mod.WireRikakuResult.Rows(0).Item("BETA"), "#0.0##") + " × " + _
                     Format(Sengen_Mod.WireRikakuResult.Rows(0).Item("L4"), "##0.0") + " = " + _
                     Format(Sengen_Mod.WireRikakuResult.Rows(0).Item("L5"), "###0.0") + " (m)"

        ' Row 0 of cmbWiredt is the rope whose cut load, SF2 and the 主索安全 threshold form the first
        ' safety check further down.
        a_ii_W01.Text = Format(Sengen_Mod.cmbWiredt.Rows(0).Item("単位重量_CGS"), "#0.0000") + "  (kg/m)"

        a_iii_w1.Text = Format(Sengen_Mod.WireRikakuResult.Rows(0).Item("W1M"), "#####0.0000")
        ' Continues the expression begun by a_iii_w1: W1M × L5 = WS1. WS1 also feeds the FAI0
        ' product below.
        a_iii_w2.Text = " × " + Format(Sengen_Mod.WireRikakuResult.Rows(0).Item("L5"), "##0.0") + " = " + _
                        Format(Sengen_Mod.WireRikakuResult.Rows(0).Item("WS1"), "#####0.00") + "(kg)"

        ' Only the text of the φ expression is built here from S and α in degrees. FAI0 itself is
        ' read from the results table and is not evaluated from this string.
        iv_φ01.Text = "1 + ( 4 ×" + Format(Sengen_Mod.SekkeiJokendt.Rows(0).Item("S"), "#0.000") + " + tan(" + _
                      Format(Sengen_Mod.WireRikakuResult.Rows(0).Item("ARUFA1") * 180 / 3.14159265358979323846D, "##0.0") + "))"

        iv_φ02.Text = "8 × " + Format(Sengen_Mod.SekkeiJokendt.Rows(0).Item("S"), "#0.000")

        iv_φ03.Text = Format(Sengen_Mod.WireRikakuResult.Rows(0).Item("FAI0"), "##0.00")

        ' FAI0 × WS1 = TMAX0. The same FAI0 column is the multiplier again for TWSAKU and TWCHU.
        a_iv_t01.Text = Format(Sengen_Mod.WireRikakuResult.Rows(0).Item("FAI0"), "##0.00") + " × " + _
                        Format(Sengen_Mod.WireRikakuResult.Rows(0).Item("WS1"), "#####0.00") + " = " + _
                        Format(Sengen_Mod.WireRikakuResult.Rows(0).Item("TMAX0"), "#####0.00") + " (kgf)"

        b_i_w1.Text = Format(Sengen_Mod.WireRikakuResult.Rows(0).Item("W1M"), "####0.000")
        b_i_w2.Text = Format(Sengen_Mod.cmbWiredt.Rows(0).Item("径"), "##0.0#")
        b_i_w3.Text = Format(Sengen_Mod.WireRikakuResult.Rows(0).Item("WWSAKU"), "#####0.00")

        ' The value 20.3 is literal text in W_Pw, Pw_Coment, w2_Pw and ww_pw2, not read from any
        ' table. Changing it means editing all four, and doing so does not change any result read
        ' from WireRikakuResult.
        W_Pw.Text = "20.3"
        Pw_Coment.Text = "Pw ：風圧荷重 20.3"

        W_WIN.Text = Format(Sengen_Mod.WireRikakuResult.Rows(0).Item("W1M"), "####0.0000")

        W_kei.Text = Format(Sengen_Mod.cmbWiredt.Rows(0).Item("径"), "##0.0#")

        w2_Pw.Text = "20.3"

        b_ii_w21.Text = Format(Sengen_Mod.WireRikakuResult.Rows(0).Item("WWCHU"), "#####0.00")

        ' P1N, P9N and P8N print as whole numbers, while W23N keeps three decimals.
        c_i_p1.Text = "{" + Format(Sengen_Mod.WireRikakuResult.Rows(0).Item("P1N"), "####0") + _
                      "  +  " + Format(Sengen_Mod.WireRikakuResult.Rows(0).Item("P9N"), "#####0") + _
                      "  +  " + Format(Sengen_Mod.WireRikakuResult.Rows(0).Item("P8N"), "#####0") + _
                      "  +  " + Format(Sengen_Mod.WireRikakuResult.Rows(0).Item("W23N"), "#####0.000")


        ' Together with the next labels, this lays out the load expression from LK1, WP1N, Ar, Ah
        ' and D23N. The combined value PSAKU appears in c_i_p6.
        c_i_p2.Text = Format(Sengen_Mod.WireRikakuResult.Rows(0).Item("LK1"), "##0.0")

        c_i_p3.Text = Format(Sengen_Mod.WireRikakuResult.Rows(0).Item("WP1N"), "#####0.00") + " + " + _
                      Format(Sengen_Mod.SekkeiJokendt.Rows(0).Item("Ar"), "##0.00")

        c_i_p4.Text = Format(Sengen_Mod.SekkeiJokendt.Rows(0).Item("Ah"), "#####0.00") + " + " + _
                      Format(Sengen_Mod.WireRikakuResult.Rows(0).Item("D23N"), "#####0.000")

        c_i_p5.Text = Format(Sengen_Mod.WireRikakuResult.Rows(0).Item("LK1"), "##0.0")

        c_i_p6.Text = Format(Sengen_Mod.WireRikakuResult.Rows(0).Item("PSAKU"), "#####0.00") & "  (kgf)"

        'c_i_p1nだけ違う。単位を追加
        c_i_p1n.Text = Format(Sengen_Mod.WireRikakuResult.Rows(0).Item("P1N"), "##0") & "  (kgf)"
        c_i_p9n.Text = Format(Sengen_Mod.WireRikakuResult.Rows(0).Item("P9N"), "##0") & "  (kg)"
        c_i_p8n.Text = Format(Sengen_Mod.WireRikakuResult.Rows(0).Item("P8N"), "##0") & "  (kg)"

        ' Rows 1 and 2 of cmbWiredt go through Sys.MathSn.MyRoundDown with 3 before the "#0.0000"
        ' pattern. wc_w later formats the same two unit weights directly.
        Wc_wo.Text = Format(Sys.MathSn.MyRoundDown(Sengen_Mod.cmbWiredt.Rows(1).Item("単位重量_CGS"), 3), "#0.0000")
        Wc_wm.Text = Format(Sys.MathSn.MyRoundDown(Sengen_Mod.cmbWiredt.Rows(2).Item("単位重量_CGS"), 3), "#0.0000")

        c_i_w23n.Text = Format(Sengen_Mod.WireRikakuResult.Rows(0).Item("W23N"), "####0.000") + "  (kgf/m)"

        ' "####.0" has no 0 before the point, so a value under 1 prints without a leading zero:
        ' 0.5 gives ".5". The other L5 labels use "##0.0" and give "0.5".
        Lk_l.Text = Format(Sengen_Mod.WireRikakuResult.Rows(0).Item("L5"), "####.0")

        c_i_Lk1.Text = Format(Sengen_Mod.WireRikakuResult.Rows(0).Item("LK1"), "##0.0") & "  (m)"

        Ap_po.Text = Format(Sengen_Mod.WireRikakuResult.Rows(0).Item("P1N"), "#####0")

        c_i_wp1n.Text = Format(Sengen_Mod.WireRikakuResult.Rows(0).Item("WP1N"), "#####0.0#")

        c_i_Ar.Text = Format(Sengen_Mod.SekkeiJokendt.Rows(0).Item("Ar"), "##0.00")

        c_i_AH.Text = Format(Sengen_Mod.SekkeiJokendt.Rows(0).Item("Ah"), "##0.00")

        ' Takes the diameters of the same two rows as Wc_wo and Wc_wm, passes them through
        ' MyRoundDown with 1 and shows exactly one decimal.
        ww_do.Text = Format(Sys.MathSn.MyRoundDown(Sengen_Mod.cmbWiredt.Rows(1).Item("径"), 1), "0.0")
        ww_dm.Text = Format(Sys.MathSn.MyRoundDown(Sengen_Mod.cmbWiredt.Rows(2).Item("径"), 1), "0.0")

        c_i_D23N.Text = Format(Sengen_Mod.WireRikakuResult.Rows(0).Item("D23N"), "####0.000") + "  (kgf/m)"

        ww_pw2.Text = "20.3"

        ' The P_ labels repeat values already shown above as a symbol legend. They use different
        ' numbers of leading # but the same decimals, so the text matches the earlier labels.
        P_I.Text = Format(Sengen_Mod.WireRikakuResult.Rows(0).Item("IDK"), "0.00")
        P_Po.Text = Format(Sengen_Mod.WireRikakuResult.Rows(0).Item("P1N"), "#####0")
        P_Pr.Text = Format(Sengen_Mod.WireRikakuResult.Rows(0).Item("P9N"), "######0")
        P_Pc.Text = Format(Sengen_Mod.WireRikakuResult.Rows(0).Item("P8N"), "#####0")
        P_Wc.Text = Format(Sengen_Mod.WireRikakuResult.Rows(0).Item("W23N"), "#####0.000")
        P_Lk1.Text = Format(Sengen_Mod.WireRikakuResult.Rows(0).Item("LK1"), "###0.0")
        P_Ap.Text = Format(Sengen_Mod.WireRikakuResult.Rows(0).Item("WP1N"), "####0.0#")
        P_Ar.Text = Format(Sengen_Mod.SekkeiJokendt.Rows(0).Item("Ar"), "##0.00")
        P_Ah.Text = Format(Sengen_Mod.SekkeiJokendt.Rows(0).Item("Ah"), "######0.00")
        P_Ww.Text = Format(Sengen_Mod.WireRikakuResult.Rows(0).Item("D23N"), "#####0.000")
        P_lk2.Text = Format(Sengen_Mod.WireRikakuResult.Rows(0).Item("LK1"), "##0.0")

        ' PCHU is the load of the CHU steps. It is shown again in n_PCHU, t1_tchu and T1_hchutmax.
        c_ii_pchu.Text = Format(Sengen_Mod.WireRikakuResult.Rows(0).Item("PCHU"), "######0.00")

        I_uv.Text = Format(Sengen_Mod.SekkeiJokendt.Rows(0).Item("uv"), "#####0.00")

        c_i_idk.Text = Format(Sengen_Mod.WireRikakuResult.Rows(0).Item("IDK"), "##0.0#") + " (動荷重係数) "

        ' Start of the SAKU steps. WWSAKU × L5 gives WSSAKU; WSSAKU × FAI0 gives TWSAKU; PSAKU and
        ' WSSAKU lead to NSAKU, then ZSAKU, then S × ZSAKU = SSAKU, then MSAKU; finally (WSSAKU +
        ' PSAKU) × MSAKU gives TMAX1.
        a_2_wwsaku.Text = Format(Sengen_Mod.WireRikakuResult.Rows(0).Item("WWSAKU"), "###0.00")
        a_2_l5.Text = Format(Sengen_Mod.WireRikakuResult.Rows(0).Item("L5"), "##0.0")
        a_2_wssaku.Text = Format(Sengen_Mod.WireRikakuResult.Rows(0).Item("WSSAKU"), "######0.0#") & "  (kgf)"
        b_2_wssaku.Text = Format(Sengen_Mod.WireRikakuResult.Rows(0).Item("WSSAKU"), "######0.0#")
        b_2_faio.Text = Format(Sengen_Mod.WireRikakuResult.Rows(0).Item("FAI0"), "#0.00")
        b_2_twsaku.Text = Format(Sengen_Mod.WireRikakuResult.Rows(0).Item("TWSAKU"), "######0.0#") & "  (kgf)"
        c_2_psaku.Text = Format(Sengen_Mod.WireRikakuResult.Rows(0).Item("PSAKU"), "######0.0#")
        c_2_wssaku.Text = Format(Sengen_Mod.WireRikakuResult.Rows(0).Item("WSSAKU"), "#####0.0#")
        c_2_nsaku.Text = Format(Sengen_Mod.WireRikakuResult.Rows(0).Item("NSAKU"), "######0.0#")
        ' "1 + NSAKU" is written only as text for the Z expression. ZSAKU itself is read two lines
        ' further on.
        d_2_nsaku3.Text = "1 + " + Format(Sengen_Mod.WireRikakuResult.Rows(0).Item("NSAKU"), "#####0.0#")
        d_2_nsaku1.Text = Format(Sengen_Mod.WireRikakuResult.Rows(0).Item("NSAKU"), "#####0.0#")
        d_2_nsaku2.Text = Format(Sengen_Mod.WireRikakuResult.Rows(0).Item("NSAKU"), "#####0.0#")
        d_2_zsaku.Text = Format(Sengen_Mod.WireRikakuResult.Rows(0).Item("ZSAKU"), "#####0.000")

        ' S × ZSAKU = SSAKU. "#####0.0###" shows one to four decimals, e.g. 0.0525 prints "0.0525"
        ' and 0.05 prints "0.05".
        e_2_s1.Text = Format(Sengen_Mod.SekkeiJokendt.Rows(0).Item("S"), "#####0.000") + " × " + _
                      Format(Sengen_Mod.WireRikakuResult.Rows(0).Item("ZSAKU"), "#####0.000") + " = " + _
                      Format(Sengen_Mod.WireRikakuResult.Rows(0).Item("SSAKU"), "#####0.0###")

        f_2_ssaku1.Text = Format(Sengen_Mod.WireRikakuResult.Rows(0).Item("SSAKU"), "#0.0###")

        f_2_arufa1.Text = Format(Sengen_Mod.WireRikakuResult.Rows(0).Item("ARUFA1") * 180 / 3.14159265358979323846D, "##0.0")

        f_2_ssaku2.Text = "8 × " + Format(Sengen_Mod.WireRikakuResult.Rows(0).Item("SSAKU"), "#0.0###")

        f_2_ssaku3.Text = Format(Sengen_Mod.WireRikakuResult.Rows(0).Item("MSAKU"), "#0.00")

        ' Sums WSSAKU and PSAKU and multiplies by MSAKU to reach TMAX1, the value that starts the
        ' next fraction.
        g_2_t1.Text = "(" + Format(Sengen_Mod.WireRikakuResult.Rows(0).Item("WSSAKU"), "#0.0#") + " + " + _
                      Format(Sengen_Mod.WireRikakuResult.Rows(0).Item("PSAKU"), "#0.00") + ") × " + _
                       Format(Sengen_Mod.WireRikakuResult.Rows(0).Item("MSAKU"), "#0.00") + " = " + _
                      Format(Sengen_Mod.WireRikakuResult.Rows(0).Item("TMAX1"), "##0.0#") + "  (kgf)"

        ' The numerator TMAX1 − TWSAKU and the denominator 計算断面積 × 弾性係数_CGS of wire row 0 are two
        ' separate labels. Their quotient is DELE, read from the table rather than divided here.
        h_i_Bunshi.Text = Format(Sengen_Mod.WireRikakuResult.Rows(0).Item("TMAX1"), "######0.0#") + " - " + _
                          Format(Sengen_Mod.WireRikakuResult.Rows(0).Item("TWSAKU"), "######0.0#")

        h_i_Bunbo.Text = Format(Sengen_Mod.cmbWiredt.Rows(0).Item("計算断面積"), "###0.00") + " × " + _
                         Format(Sengen_Mod.cmbWiredt.Rows(0).Item("弾性係数_CGS"), "#####0")


        ' DELE is shown with exactly five decimals here. h_i_dele uses "#0.0####", which drops
        ' trailing zeros, so 0.00120 prints "0.0012".
        h_i_dele2.Text = Format(Sengen_Mod.WireRikakuResult.Rows(0).Item("DELE"), "####0.00000")

        h_i_s2.Text = Format(Sengen_Mod.SekkeiJokendt.Rows(0).Item("S"), "#0.000")

        h_i_arufa1.Text = Format(Sengen_Mod.WireRikakuResult.Rows(0).Item("ARUFA1") * 180 / 3.14159265358979323846D, "##0.0")

        h_i_dele.Text = Format(Sengen_Mod.WireRikakuResult.Rows(0).Item("DELE"), "#0.0####")

        h_i_ee.Text = Format(Sengen_Mod.WireRikakuResult.Rows(0).Item("EE"), "#0.000")

        ' L0 from the design conditions, L3 and L6 from the results are the inputs shown for the
        ' ED expression.
        ii_2_dl1.Text = Format(Sengen_Mod.SekkeiJokendt.Rows(0).Item("L0"), "#0.00")

        ii_2_l3.Text = Format(Sengen_Mod.WireRikakuResult.Rows(0).Item("L3"), "##0.0")

        ii_2_l6.Text = Format(Sengen_Mod.WireRikakuResult.Rows(0).Item("L6"), "0.00000")

        ii_2_s2.Text = Format(Sengen_Mod.SekkeiJokendt.Rows(0).Item("S"), "#0.000")

        ii_2_arufa1.Text = Format(Sengen_Mod.WireRikakuResult.Rows(0).Item("ARUFA1") * 180 / 3.14159265358979323846D, "##0.0")

        ii_1_l61.Text = Format(Sengen_Mod.WireRikakuResult.Rows(0).Item("L6"), "#0.00000")

        ' Builds the text "( 1 - L6)" that appears as a denominator. No subtraction is performed.
        ii_1_l62.Text = "( 1 - " + Format(Sengen_Mod.WireRikakuResult.Rows(0).Item("L6"), "#0.00000") + ")"

        ii_2_ED.Text = Format(Sengen_Mod.WireRikakuResult.Rows(0).Item("ED"), "##0.000")


        iii_2_s2.Text = Format(Sengen_Mod.SekkeiJokendt.Rows(0).Item("S"), "#0.000")

        iii_2_arufa1.Text = Format(Sengen_Mod.WireRikakuResult.Rows(0).Item("ARUFA1") * 180 / 3.14159265358979323846D, "##0.0")

        ' The t column prints with no decimals under "###0".
        iii_2_c1.Text = Format(Sengen_Mod.SekkeiJokendt.Rows(0).Item("t"), "###0")

        iii_2_ET.Text = Format(Sengen_Mod.WireRikakuResult.Rows(0).Item("ET"), "#0.000")

        ' EE × ED × ET = E0. The CHU steps reuse the same ED and ET columns and differ only in
        ' EECHU.
        iv_ε.Text = Format(Sengen_Mod.WireRikakuResult.Rows(0).Item("EE"), "#0.000") & " × " & _
                    Format(Sengen_Mod.WireRikakuResult.Rows(0).Item("ED"), "##0.000") & " × " & _
                    Format(Sengen_Mod.WireRikakuResult.Rows(0).Item("ET"), "#0.000") & " = " & _
                    Format(Sengen_Mod.WireRikakuResult.Rows(0).Item("E0"), "##0.000")

        ' S × ZSAKU × E0 = HSSAKU. The following labels take HSSAKU through HMSAKU to HSAKUTMAX.
        i_s1.Text = Format(Sengen_Mod.SekkeiJokendt.Rows(0).Item("S"), "#0.000") + " × " + _
                    Format(Sengen_Mod.WireRikakuResult.Rows(0).Item("ZSAKU"), "#####0.000") + " × " + _
                    Format(Sengen_Mod.WireRikakuResult.Rows(0).Item("E0"), "####0.000") + " = " + _
                    Format(Sengen_Mod.WireRikakuResult.Rows(0).Item("HSSAKU"), "######0.0000")

        φ1_hssaku1.Text = Format(Sengen_Mod.WireRikakuResult.Rows(0).Item("HSSAKU"), "######0.0000")


        φ1_arufa.Text = Format(Sengen_Mod.WireRikakuResult.Rows(0).Item("ARUFA1") * 180 / 3.14159265358979323846D, "##0.0")

        φ1_hssaku2.Text = 8 & " × " & Format(Sengen_Mod.WireRikakuResult.Rows(0).Item("HSSAKU"), "######0.0000")

        φ1_hmsaku.Text = Format(Sengen_Mod.WireRikakuResult.Rows(0).Item("HMSAKU"), "######0.00")

        ' (WSSAKU + PSAKU) × HMSAKU = HSAKUTMAX, the tension used in the first safety check.
        i_T1.Text = "(" + Format(Sengen_Mod.WireRikakuResult.Rows(0).Item("WSSAKU"), "#####0.0#") + " + " + _
            Format(Sengen_Mod.WireRikakuResult.Rows(0).Item("PSAKU"), "#####0.00") + " ) × " + _
            Format(Sengen_Mod.WireRikakuResult.Rows(0).Item("HMSAKU"), "#####0.00") + " = " + _
            Format(Sengen_Mod.WireRikakuResult.Rows(0).Item("HSAKUTMAX"), "######0.00") + " (kgf)"

        ' The first safety check pairs wire row 0's 切断荷重_CGS with HSAKUTMAX and SF2. SF2 is read
        ' from the table, not divided here.
        sf_ta.Text = Format(Sengen_Mod.cmbWiredt.Rows(0).Item("切断荷重_CGS"), "#######0")
        sf_hsakutmax.Text = Format(Sengen_Mod.WireRikakuResult.Rows(0).Item("HSAKUTMAX"), "0.00")
        sf_sf2.Text = Format(Sengen_Mod.WireRikakuResult.Rows(0).Item("SF2"), "##0.0")

        ' The text always ends in "O.K" after the 主索安全 threshold. This method never compares SF2
        ' with that threshold. lblNiAnzen, lblMakiAnzen and lblOuAnzen follow the same pattern.
        lblSyuAnzen.Text = " ＞ " & Format(Sengen_Mod.SekkeiJokendt.Rows(0).Item("主索安全"), "##0.0") & " ・・・・・・・・・O.K"

        ' Start of the CHU steps. WWCHU × L5 gives WSCHU; WSCHU × FAI0 gives TWCHU; PCHU and WSCHU
        ' lead to NCHU, ZCHU, S × ZCHU = SCHU and MCHU; (WSCHU + PCHU) × MCHU gives TCHU.
        W_W2.Text = Format(Sengen_Mod.WireRikakuResult.Rows(0).Item("WWCHU"), "#####0.00")

        C_W_L5.Text = Format(Sengen_Mod.WireRikakuResult.Rows(0).Item("L5"), "##0.0")


        w_wschu.Text = Format(Sengen_Mod.WireRikakuResult.Rows(0).Item("WSCHU"), "######0.0#") & " (kgf)"

        T0_twchu.Text = Format(Sengen_Mod.WireRikakuResult.Rows(0).Item("WSCHU"), "#####0.0#") + " × " + _
                        Format(Sengen_Mod.WireRikakuResult.Rows(0).Item("FAI0"), "#0.00") + " = " + _
                        Format(Sengen_Mod.WireRikakuResult.Rows(0).Item("TWCHU"), "######0.0#") & " (kgf)"

        n_PCHU.Text = Format(Sengen_Mod.WireRikakuResult.Rows(0).Item("PCHU"), "######0.0#")

        n_WSCHU.Text = Format(Sengen_Mod.WireRikakuResult.Rows(0).Item("WSCHU"), "#####0.0#")

        n_nchu.Text = Format(Sengen_Mod.WireRikakuResult.Rows(0).Item("NCHU"), "######0.00")

        Z1_NCHU1.Text = Format(Sengen_Mod.WireRikakuResult.Rows(0).Item("NCHU"), "#####0.0#")
        Z1_NCHU2.Text = Format(Sengen_Mod.WireRikakuResult.Rows(0).Item("NCHU"), "#####0.0#")

        Z1_NCHU3.Text = "1 + " + Format(Sengen_Mod.WireRikakuResult.Rows(0).Item("NCHU"), "#####0.0#")

        z1_zchu.Text = Format(Sengen_Mod.WireRikakuResult.Rows(0).Item("ZCHU"), "######0.0##")


        s1_schu.Text = Format(Sengen_Mod.SekkeiJokendt.Rows(0).Item("S"), "#0.000") + " × " + _
                       Format(Sengen_Mod.WireRikakuResult.Rows(0).Item("ZCHU"), "######0.0##") + " = " + _
                       Format(Sengen_Mod.WireRikakuResult.Rows(0).Item("SCHU"), "######0.0###")

        φ_8S1.Text = "8 × " + Format(Sengen_Mod.WireRikakuResult.Rows(0).Item("SCHU"), "#####0.0###")

        φ_SCHU.Text = Format(Sengen_Mod.WireRikakuResult.Rows(0).Item("SCHU"), "#####0.0###")

        φ_ARUFA.Text = Format(Sengen_Mod.WireRikakuResult.Rows(0).Item("ARUFA1") * 180 / 3.14159265358979323846D, "##0.0")

        φ1_mchu.Text = Format(Sengen_Mod.WireRikakuResult.Rows(0).Item("MCHU"), "#######0.00")
        t1_tchu.Text = "( " + Format(Sengen_Mod.WireRikakuResult.Rows(0).Item("WSCHU"), "######0.0#") + " + " + _
                       Format(Sengen_Mod.WireRikakuResult.Rows(0).Item("PCHU"), "######0.00") + ") × " + _
                       Format(Sengen_Mod.WireRikakuResult.Rows(0).Item("MCHU"), "######0.00") + " = " + _
                       Format(Sengen_Mod.WireRikakuResult.Rows(0).Item("TCHU"), "#######0.00") + " (kgf)"

        ' Has the same fraction shape as the SAKU version: TCHU − TWCHU over area × modulus of
        ' wire row 0. The result is DELECHU.
        d_Bunshi.Text = Format(Sengen_Mod.WireRikakuResult.Rows(0).Item("TCHU"), "######0.0#") + " - " + _
                        Format(Sengen_Mod.WireRikakuResult.Rows(0).Item("TWCHU"), "######0.0#")

        d_Bunbo.Text = Format(Sengen_Mod.cmbWiredt.Rows(0).Item("計算断面積"), "##0.00") + " × " + _
                       Format(Sengen_Mod.cmbWiredt.Rows(0).Item("弾性係数_CGS"), "######0")

        H_e_delechu.Text = Format(Sengen_Mod.WireRikakuResult.Rows(0).Item("DELECHU"), "##0.00000")
        e_S.Text = Format(Sengen_Mod.SekkeiJokendt.Rows(0).Item("S"), "#0.000")
        e_arufa1.Text = Format(Sengen_Mod.WireRikakuResult.Rows(0).Item("ARUFA1") * 180 / 3.14159265358979323846D, "##0.0")
        e_DELECHU.Text = Format(Sengen_Mod.WireRikakuResult.Rows(0).Item("DELECHU"), "####0.00000")

        εe_eechu.Text = Format(Sengen_Mod.WireRikakuResult.Rows(0).Item("EECHU"), "####0.000")

        ' The ED block is repeated for the CHU steps from the same L0, L3 and L6 columns, so it
        ' prints the same numbers as the SAKU block.
        DD_LL0.Text = Format(Sengen_Mod.SekkeiJokendt.Rows(0).Item("L0"), "#0.00")
        DD_L0.Text = Format(Sengen_Mod.WireRikakuResult.Rows(0).Item("L3"), "##0.0")
        d_l6.Text = Format(Sengen_Mod.WireRikakuResult.Rows(0).Item("L6"), "#0.00000")
        ED_Bunbo.Text = "( 1 - " + Format(Sengen_Mod.WireRikakuResult.Rows(0).Item("L6"), "#0.00000") + ")"

        ED_S.Text = Format(Sengen_Mod.SekkeiJokendt.Rows(0).Item("S"), "#0.000")

        ' From here on, degrees are computed with the Double constant Math.PI instead of the
        ' Decimal literal used earlier.
        ED_α.Text = Format(Sengen_Mod.WireRikakuResult.Rows(0).Item("ARUFA1") * 180 / Math.PI, "##0.0")

        ED_L6.Text = "× " + Format(Sengen_Mod.WireRikakuResult.Rows(0).Item("L6"), "#0.00000")

        εd_ED.Text = Format(Sengen_Mod.WireRikakuResult.Rows(0).Item("ED"), "###0.000")

        ET_S.Text = Format(Sengen_Mod.SekkeiJokendt.Rows(0).Item("S"), "#0.000")


        ET_ARUFA.Text = Format(Sengen_Mod.WireRikakuResult.Rows(0).Item("ARUFA1") * 180 / Math.PI, "##0.0")

        ET_C1.Text = Format(Sengen_Mod.SekkeiJokendt.Rows(0).Item("t"), "###0")

        εt_ET.Text = Format(Sengen_Mod.WireRikakuResult.Rows(0).Item("ET"), "#0.000")

        εt_edchu.Text = Format(Sengen_Mod.WireRikakuResult.Rows(0).Item("EECHU"), "#0.000") + " × " + _
                        Format(Sengen_Mod.WireRikakuResult.Rows(0).Item("ED"), "#0.000") + " × " + _
                         Format(Sengen_Mod.WireRikakuResult.Rows(0).Item("ET"), "#0.000") + " = " + _
                         Format(Sengen_Mod.WireRikakuResult.Rows(0).Item("E0CHU"), "##0.000")


        ' S × ZCHU × E0CHU = HSCHU. HMCHU follows, and then (WSCHU + PCHU) × HMCHU = HCHUTMAX.
        s_hschu.Text = Format(Sengen_Mod.SekkeiJokendt.Rows(0).Item("S"), "#0.000") + " × " + _
                       Format(Sengen_Mod.WireRikakuResult.Rows(0).Item("ZCHU"), "##0.0##") + " × " + _
                       Format(Sengen_Mod.WireRikakuResult.Rows(0).Item("E0CHU"), "##0.000") + " = " + _
                       Format(Sengen_Mod.WireRikakuResult.Rows(0).Item("HSCHU"), "#0.0000")

        φ1_Bunbo.Text = "8 × " + Format(Sengen_Mod.WireRikakuResult.Rows(0).Item("HSCHU"), "####0.0000")

        φ_HSCHU.Text = Format(Sengen_Mod.WireRikakuResult.Rows(0).Item("HSCHU"), "####0.0000")

        φ_arufa1.Text = Format(Sengen_Mod.WireRikakuResult.Rows(0).Item("ARUFA1") * 180 / Math.PI, "##0.0")

        s_hmchu.Text = Format(Sengen_Mod.WireRikakuResult.Rows(0).Item("HMCHU"), "####0.00")

        T1_hchutmax.Text = "(" + Format(Sengen_Mod.WireRikakuResult.Rows(0).Item("WSCHU"), "####0.0#") + " + " + _
                           Format(Sengen_Mod.WireRikakuResult.Rows(0).Item("PCHU"), "####0.00") + " ) × " + _
                           Format(Sengen_Mod.WireRikakuResult.Rows(0).Item("HMCHU"), "####0.00") + " = " + _
                           Format(Sengen_Mod.WireRikakuResult.Rows(0).Item("HCHUTMAX"), "#####0.00") + " (kgf) "

        ' Prefixes the raw NO1 with "NO." without any format pattern, as in MaxKeikan.
        kenNo.Text = "NO." & Sengen_Mod.WireRikakuResult.Rows(0).Item("NO1")

        ' PT1, WS11 and N1 are separate columns from the PSAKU, WSSAKU and NSAKU shown later in
        ' c_n_p, c_n_w and c_n_n.
        n_p.Text = Format(Sengen_Mod.WireRikakuResult.Rows(0).Item("PT1"), "#####0.00")
        n_w.Text = Format(Sengen_Mod.WireRikakuResult.Rows(0).Item("WS11"), "####0.0#")
        n_n.Text = Format(Sengen_Mod.WireRikakuResult.Rows(0).Item("N1"), "####0.00")

        ' A new subreport instance is assigned on every Format call, so nothing carries over from
        ' an earlier footer pass.
        Me.SubReport1.Report = New ActiveRptSenkeiCal
        Me.SubReport2.Report = New ActiveRptRikakuCal


        w_wwsaku.Text = Format(Sengen_Mod.WireRikakuResult.Rows(0).Item("WWSAKU"), "###0.00")
        w_l5.Text = Format(Sengen_Mod.WireRikakuResult.Rows(0).Item("L5"), "###0.0")
        w_wssaku.Text = Format(Sengen_Mod.WireRikakuResult.Rows(0).Item("WSSAKU"), "#####0.0#") & "  (kgf)"
        ' Shows the unit weights of wire rows 1 and 2 as a text sum. W23N on the next label is the
        ' stored result.
        wc_w.Text = Format(Sengen_Mod.cmbWiredt.Rows(1).Item("単位重量_CGS"), "#0.0000") + " + " + _
                    Format(Sengen_Mod.cmbWiredt.Rows(2).Item("単位重量_CGS"), "#0.0000")

        wc_w23n.Text = Format(Sengen_Mod.WireRikakuResult.Rows(0).Item("W23N"), "####0.000") & "  (kg/m) "

        c_n_p.Text = Format(Sengen_Mod.WireRikakuResult.Rows(0).Item("PSAKU"), "####0.00")
        c_n_w.Text = Format(Sengen_Mod.WireRikakuResult.Rows(0).Item("WSSAKU"), "####0.00")
        c_n_n.Text = Format(Sengen_Mod.WireRikakuResult.Rows(0).Item("NSAKU"), "####0.00")

        ' ARUFA1 in degrees, S and NSAKU are the inputs shown for OTANS. OSITA below is printed as
        ' stored with "(°)" and gets no radian conversion.
        tanθ_arufa1.Text = Format(Sengen_Mod.WireRikakuResult.Rows(0).Item("ARUFA1") * 180 / Math.PI, "##0.0")
        tanθ_s2.Text = Format(Sengen_Mod.SekkeiJokendt.Rows(0).Item("S"), "#0.000")
        tanθ_nsaku.Text = Format(Sengen_Mod.WireRikakuResult.Rows(0).Item("NSAKU"), "#0.0#")
        tanθ_otans.Text = Format(Sengen_Mod.WireRikakuResult.Rows(0).Item("OTANS"), "#0.000")

        θ_osita.Text = Format(Sengen_Mod.WireRikakuResult.Rows(0).Item("OSITA"), "#0.0") & "(°)"


        ' P1N, P8N, P9N, W23N and L5 lead to OPT. OPT and OSITA then lead to OTP.
        Pt_p1n.Text = Format(Sengen_Mod.WireRikakuResult.Rows(0).Item("P1N"), "######0")
        Pt_p8n.Text = Format(Sengen_Mod.WireRikakuResult.Rows(0).Item("P8N"), "######0")
        Pt_p9n.Text = Format(Sengen_Mod.WireRikakuResult.Rows(0).Item("P9N"), "######0")
        Pt_w23n.Text = Format(Sengen_Mod.WireRikakuResult.Rows(0).Item("W23N"), "#######0.000")
        Pt_l5.Text = Format(Sengen_Mod.WireRikakuResult.Rows(0).Item("L5"), "##0.0")
        Pt_opt.Text = Format(Sengen_Mod.WireRikakuResult.Rows(0).Item("OPT"), "#######0.0") & "  (kgf)"
        Tp_opt.Text = Format(Sengen_Mod.WireRikakuResult.Rows(0).Item("OPT"), "#######0.0")
        Tp_osita.Text = Format(Sengen_Mod.WireRikakuResult.Rows(0).Item("OSITA"), "########0.0")
        Tp_Tp.Text = Format(Sengen_Mod.WireRikakuResult.Rows(0).Item("OTP"), "#######0.0") & "  (kgf)"
        ' "0.05 × 1 ×" is literal text. OTU is read from the results and is not multiplied here.
        Tu_Tu.Text = "0.05 × 1 × " + Format(Sengen_Mod.WireRikakuResult.Rows(0).Item("OPT"), "#######0.0") + " = " + Format(Sengen_Mod.WireRikakuResult.Rows(0).Item("OTU"), "#######0.0#") & "  (kgf)"

        ' The 1.2 factor is literal text. OFT is the stored result of 1.2 × S × L3.
        ft_ft.Text = "1.2 × " + Format(Sengen_Mod.SekkeiJokendt.Rows(0).Item("S"), "##0.000") + " × " + Format(Sengen_Mod.WireRikakuResult.Rows(0).Item("L3"), "##0.0#") + " = " + Format(Sengen_Mod.WireRikakuResult.Rows(0).Item("OFT"), "#######0.0#") & "  (m)"

        ' The Tq and Th lines use wire row 1's unit weight: with L3 and OFT it gives OTQ, and with
        ' ht it gives OHT.
        Tq_w1.Text = Format(Sengen_Mod.cmbWiredt.Rows(1).Item("単位重量_CGS"), "#0.0000")
        Tq_l3.Text = Format(Sengen_Mod.WireRikakuResult.Rows(0).Item("L3"), "#0.0#")
        Tq_oft.Text = Format(Sengen_Mod.WireRikakuResult.Rows(0).Item("OFT"), "#######0.0#")
        Tq_otq.Text = Format(Sengen_Mod.WireRikakuResult.Rows(0).Item("OTQ"), "#######0.0#") & "  (kgf)"

        Th_w1.Text = Format(Sengen_Mod.cmbWiredt.Rows(1).Item("単位重量_CGS"), "###0.0000")
        Th_ht.Text = Format(Sengen_Mod.SekkeiJokendt.Rows(0).Item("ht"), "###0.00")
        Th_oht.Text = Format(Sengen_Mod.WireRikakuResult.Rows(0).Item("OHT"), "#####0.0#") & "  (kgf)"

        ' OTP + OTU + OTQ + OHT = OTT. Every operand is already a string, so & and + both
        ' concatenate here.
        Tt_Tt.Text = Format(Sengen_Mod.WireRikakuResult.Rows(0).Item("OTP"), "#####0.0") & " + " + _
                 Format(Sengen_Mod.WireRikakuResult.Rows(0).Item("OTU"), "#####0.0#") & " + " + _
                 Format(Sengen_Mod.WireRikakuResult.Rows(0).Item("OTQ"), "#####0.0#") & " + " + _
                 Format(Sengen_Mod.WireRikakuResult.Rows(0).Item("OHT"), "#####0.0#") & " = " + _
                 Format(Sengen_Mod.WireRikakuResult.Rows(0).Item("OTT"), "#####0.0") & "  (kgf)"

        ' (P1N + P9N) over N × K gives TNMAX.
        T_Bunshi.Text = Format(Sengen_Mod.WireRikakuResult.Rows(0).Item("P1N"), "####0") & " + " + _
                        Format(Sengen_Mod.WireRikakuResult.Rows(0).Item("P9N"), "######0")

        T_Bunbo.Text = Format(Sengen_Mod.SekkeiJokendt.Rows(0).Item("N"), "######0") & " × " + _
                       Format(Sengen_Mod.WireRikakuResult.Rows(0).Item("K"), "#####0.0##")

        T_T.Text = Format(Sengen_Mod.WireRikakuResult.Rows(0).Item("TNMAX"), "#######0.00") & "  (kgf)"

        ' The safety check for wire row 3 uses its cut load, TNMAX, SF6 and the 荷上安全 threshold.
        SF_TA3.Text = Format(Sengen_Mod.cmbWiredt.Rows(3).Item("切断荷重_CGS"), "#########0")
        SF_TNMAX.Text = Format(Sengen_Mod.WireRikakuResult.Rows(0).Item("TNMAX"), "######0.00")
        SF6.Text = Format(Sengen_Mod.WireRikakuResult.Rows(0).Item("SF6"), "#0.0")
        lblNiAnzen.Text = " ＞ " & Format(Sengen_Mod.SekkeiJokendt.Rows(0).Item("荷上安全"), "##0.0") & " ・・・・・・・・・O.K"

        Td_TNMAX.Text = Format(Sengen_Mod.WireRikakuResult.Rows(0).Item("TNMAX"), "#######0.00")
        Td_GEN.Text = Format(Sengen_Mod.SekkeiJokendt.Rows(0).Item("I"), "###0.00")
        Td_METD.Text = Format(Sengen_Mod.WireRikakuResult.Rows(0).Item("METD"), "######0.0") & "  (kgf)"

        ' OTQ + METD + OHT = THMAX, checked next against wire row 2.
        Tb_Tb.Text = Format(Sengen_Mod.WireRikakuResult.Rows(0).Item("OTQ"), "#####0.0#") + " + " + _
                            Format(Sengen_Mod.WireRikakuResult.Rows(0).Item("METD"), "######0.0#") + " + " + _
                            Format(Sengen_Mod.WireRikakuResult.Rows(0).Item("OHT"), "######0.0#") + " = " + _
                            Format(Sengen_Mod.WireRikakuResult.Rows(0).Item("THMAX"), "######0.0#") + "  (kgf)"

        ' The safety check for wire row 2 uses its cut load, THMAX, SF5 and the 巻上安全 threshold.
        SF_TA2.Text = Format(Sengen_Mod.cmbWiredt.Rows(2).Item("切断荷重_CGS"), "######0")
        SF_THMAX.Text = Format(Sengen_Mod.WireRikakuResult.Rows(0).Item("THMAX"), "#####0.00")
        SF5.Text = Format(Sengen_Mod.WireRikakuResult.Rows(0).Item("SF5"), "#0.0")

        lblMakiAnzen.Text = " ＞ " & Format(Sengen_Mod.SekkeiJokendt.Rows(0).Item("巻上安全"), "##0.0") & " ・・・・・・・・・O.K"

        ' キャレージの方向 picks the sign of METD in the Tt' line: 1 shows OTT − METD and 2 shows OTT +
        ' METD. Either way TSMAX1 is read as stored. Any other value matches no Case, so Coment_7,
        ' ttlblShiki and ttlblShiki2 keep whatever text they already hold.
        Select Case (Sengen_Mod.SekkeiJokendt.Rows(0).Item("キャレージの方向"))

            Case 1

                ' Direction 1 text: the drum side faces the low support, so Td is subtracted.
                Coment_7.Text = "キャレージの巻きドラム側は低支持点方向に取り付けてあるので、横行エンドレス索の張力Tt'は"
                ttlblShiki.Text = "Tt' = Tt - Td ="
                ttlblShiki2.Text = Format(Sengen_Mod.WireRikakuResult.Rows(0).Item("OTT"), "#####0.0") & " - " + _
                                   Format(Sengen_Mod.WireRikakuResult.Rows(0).Item("METD"), "#####0.0#") & " = " + _
                                   Format(Sengen_Mod.WireRikakuResult.Rows(0).Item("TSMAX1"), "#####0.00") & "  (kgf)"

            Case 2

                ' Direction 2 text: the drum side faces the high support, so Td is added.
                Coment_7.Text = "キャレージの巻きドラム側は高支持点方向に取り付けてあるので、横行エンドレス索の張力Tt'は"
                ttlblShiki.Text = "Tt' = Tt + Td ="
                ttlblShiki2.Text = Format(Sengen_Mod.WireRikakuResult.Rows(0).Item("OTT"), "#####0.0") & " + " + _
                                   Format(Sengen_Mod.WireRikakuResult.Rows(0).Item("METD"), "#####0.0#") & " = " + _
                                   Format(Sengen_Mod.WireRikakuResult.Rows(0).Item("TSMAX1"), "#####0.00") & "  (kgf)"

        End Select

        ' The safety check for wire row 1 uses its cut load, the TSMAX1 shown in the Tt' line, SF4
        ' and the 横行安全 threshold.
        SF_TA1.Text = Format(Sengen_Mod.cmbWiredt.Rows(1).Item("切断荷重_CGS"), "#######0")
        SF_TSMAX1.Text = Format(Sengen_Mod.WireRikakuResult.Rows(0).Item("TSMAX1"), "#####0.00")
        SF4.Text = Format(Sengen_Mod.WireRikakuResult.Rows(0).Item("SF4"), "#0.0")


        lblOuAnzen.Text = " ＞ " & Format(Sengen_Mod.SekkeiJokendt.Rows(0).Item("横行安全"), "##0.0") & " ・・・・・・・・・O.K"

        ' (OTT − OTQ) × v. v prints as a whole number.
        Ps_Bunshi.Text = "(" + Format(Sengen_Mod.WireRikakuResult.Rows(0).Item("OTT"), "#####0.0") + " - " + _
            Format(Sengen_Mod.WireRikakuResult.Rows(0).Item("OTQ"), "#####0.00") + ") ×" + _
            Format(Sengen_Mod.SekkeiJokendt.Rows(0).Item("v"), "##0")

        Ps_Bunbo.Text = "75 × 60 × " + Format(Convert.ToDouble(Sengen_Mod.SekkeiJokendt.Rows(0).Item("η")) / 100.0, "#####0.00")

        ' PS is read from the results with two decimals and the unit (ps).
        Ps_Ps.Text = Format(Sengen_Mod.WireRikakuResult.Rows(0).Item("PS"), "#####0.00") & "  (ps)"

    End Sub


End Class
