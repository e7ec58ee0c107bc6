' Computes forces and angles for a wire-supported structure in SI and CGS variants, then checks
' stresses and tension ratios against allowable values. ShityuKeisanSI and ShityuKeisanCGS read
' the DataSet tables in DS and the conditions in g_sShityuJoken. They fill g_sShityuKekkaSI and
' g_sshityukekkaCGS. ShityuKyoudoKeisan then runs the Kasagi, Shisen and Shityuu checks. These
' read those results and g_sShityuKyoudJoken, and they write stresses, ratios and pass flags back
' into the same two result globals. CalcKumitatezaiSeinou fills the NtTower section values and
' coefficient that the Shityuu checks divide by, so it must run before ShityuKyoudoKeisan, as must
' both load routines. The ZakutsuKeisuu coefficients come from two lookup tables that are built on
' first use and then cached.
Option Explicit On

Imports Gslsn08.Sys

Module modShityuKeisan
    ''' <summary>
    ''' Selects which lookup table ZakutsuKeisuu reads. The numeric values are only compared, never
    ''' used as indexes.
    ''' </summary>
    Enum ZakutsuType
        Kasagi = 0
        NtTower = 10
    End Enum

    ''' <summary>
    ''' Built by NtTowerZakutsuKeisuuList on first use and kept for the rest of the run. Nothing
    ''' means the table is not built yet.
    ''' </summary>
    Private _dtNtTowerZakutsuKeisuu As DataTable
    ''' <summary>
    ''' Built by KasagiZakutsuKeisuuList on first use and cached the same way as the NtTower table.
    ''' </summary>
    Private _dtKasagiZakutsuKeisuu As DataTable

    ''' <summary>
    ''' Fills g_sShityuKekkaSI from the second row (index 1) of the result and condition tables,
    ''' from wire rows 0 to 2 of 入力ワイヤデータ, and from g_sShityuJoken. Each step reads fields that
    ''' earlier steps set. HTTMAX feeds SVS1 and both angles, the angles feed SVS2, SVS3, SHYSE and
    ''' SHYSC, and HBB, HBBE and HBBM feed SVSB and SSIGHB. Moving an assignment above its inputs
    ''' would read values left over from an earlier run.
    ''' </summary>
    Public Sub ShityuKeisanSI()
        ' Both tables need at least two rows here. The CGS routine reads row 0 of the same tables.
        Dim kekkaRow As DataRow = DS.Tables("計算結果データ").Rows(1)
        Dim jokenRow As DataRow = DS.Tables("設計条件データ").Rows(1)

        g_sShityuKekkaSI.HTTMAX = (kekkaRow.Item("WS1") + kekkaRow.Item("PCHU")) / (8 * kekkaRow.Item("HSCHU"))

        ' WBM is the root sum of squares of W1M and a term proportional to 径 of wire row 0 (scaled
        ' by 2.35 and 0.001). For example, 0.3 and 0.4 give 0.5.
        g_sShityuKekkaSI.WBM = CDbl(Math.Sqrt(CDbl((kekkaRow.Item("W1M") ^ 2 +
                                                    (2.35 * DS.Tables("入力ワイヤデータ").Rows(0).Item("径") * 0.001) ^ 2))))
        ' TB1 = WBM·L3·sqrt(1+(4S+tan α)²)/(8S·cos α), with α = ARUFA1. Math.Tan and Math.Cos take
        ' radians, so ARUFA1 is used as radians throughout. S must be non-zero, and cos α must not
        ' be zero.
        g_sShityuKekkaSI.TB1 = (g_sShityuKekkaSI.WBM * kekkaRow.Item("L3") * Math.Sqrt(1 + (4 * jokenRow.Item("S") +
                                                        Math.Tan(kekkaRow.Item("ARUFA1"))) ^ 2)) /
                                                            (8 * jokenRow.Item("S") *
                                                        Math.Cos(kekkaRow.Item("ARUFA1")))
        ' DELEB is TB1 minus the stored TMAX0, divided by 計算断面積 × 弾性係数_SI of wire row 0. It is
        ' negative when TB1 is below TMAX0.
        g_sShityuKekkaSI.DELEB = (g_sShityuKekkaSI.TB1 - kekkaRow.Item("TMAX0")) /
                                    (DS.Tables("入力ワイヤデータ").Rows(0).Item("計算断面積") *
                                        DS.Tables("入力ワイヤデータ").Rows(0).Item("弾性係数_SI"))
        ' EEB = (1 + sqrt(1 + (1 + 3/(8S²cos⁴α))·DELEB))/2, so DELEB = 0 gives exactly 1. If the
        ' value under the root turns negative, Math.Sqrt returns NaN. That NaN then flows into
        ' HBB, HBTMAX, SVSB, SSIGHB and SHXB.
        g_sShityuKekkaSI.EEB = (1 + Math.Sqrt(1 + (1 + 3 / (8 * jokenRow.Item("S") ^ 2 * Math.Cos(kekkaRow.Item("ARUFA1")) ^ 4)) * g_sShityuKekkaSI.DELEB)) / 2
        ' HBB divides by EEB. When EEB is 1, HBB has the same form as HBBE and HBBM, which use a
        ' fixed 1 in that place.
        g_sShityuKekkaSI.HBB =
           (g_sShityuKekkaSI.WBM * kekkaRow.Item("L3")) / (8 * jokenRow.Item("S") * g_sShityuKekkaSI.EEB *
           Math.Cos(kekkaRow.Item("ARUFA1")))
        ' The factor sqrt(1+(4S+tan α)²) turns HBB into HBTMAX. With S = 0.05 and α = 0 it is
        ' sqrt(1.04) ≈ 1.0198.
        g_sShityuKekkaSI.HBTMAX = g_sShityuKekkaSI.HBB *
       Math.Sqrt(1 + (4 * jokenRow.Item("S") + Math.Tan(kekkaRow.Item("ARUFA1"))) ^ 2)

        '支柱用++++++++++++++++++++++++++++++++++
        g_sShityuKekkaSI.WBEM =
            CDbl(Math.Sqrt(CDbl((HENKAN * DS.Tables("入力ワイヤデータ").Rows(1).Item("単位重量_SI") * 0.001) ^ 2 +
                                                    (2.35 * DS.Tables("入力ワイヤデータ").Rows(1).Item("径") * 0.001) ^ 2)))
        ' WBEM (the block just above) uses the same root-sum-of-squares form as WBM, but on wire
        ' row 1. It uses HENKAN × 単位重量_SI × 0.001 where WBM uses W1M. HBBE then applies the HBB
        ' formula with 1 in place of EEB, and HBETMAX applies the same maximum factor as HBTMAX.
        g_sShityuKekkaSI.HBBE =
           (g_sShityuKekkaSI.WBEM * kekkaRow.Item("L3")) / (8 * jokenRow.Item("S") * 1 *
           Math.Cos(kekkaRow.Item("ARUFA1")))
        g_sShityuKekkaSI.HBETMAX = g_sShityuKekkaSI.HBBE *
       Math.Sqrt(1 + (4 * jokenRow.Item("S") + Math.Tan(kekkaRow.Item("ARUFA1"))) ^ 2)

        ' Wire row 2 repeats the row-1 steps, giving WBMM, HBBM and HBMTMAX. Later formulas only
        ' use HBBE and HBBM together, as 2·(HBBE + HBBM).
        g_sShityuKekkaSI.WBMM =
            CDbl(Math.Sqrt(CDbl((HENKAN * DS.Tables("入力ワイヤデータ").Rows(2).Item("単位重量_SI") * 0.001) ^ 2 +
                                                    (2.35 * DS.Tables("入力ワイヤデータ").Rows(2).Item("径") * 0.001) ^ 2)))

        g_sShityuKekkaSI.HBBM =
          (g_sShityuKekkaSI.WBMM * kekkaRow.Item("L3")) / (8 * jokenRow.Item("S") * 1 *
          Math.Cos(kekkaRow.Item("ARUFA1")))
        ' The SVS1 sum below adds three terms: half of PCHU, half of (SSW + SSO)·W1M, and HTTMAX
        ' times the slope sum SHW/SSW + SHO/SSO. SSW and SSO must therefore be non-zero.
        g_sShityuKekkaSI.HBMTMAX = g_sShityuKekkaSI.HBBM *
       Math.Sqrt(1 + (4 * jokenRow.Item("S") + Math.Tan(kekkaRow.Item("ArUFA1"))) ^ 2)
        '++++++++++++++++++++++++++++++++++++++++++++++++++
        g_sShityuKekkaSI.SVS1 =
            kekkaRow.Item("PCHU") * 1 / 2 _
            + ((g_sShityuJoken.SSW + g_sShityuJoken.SSO) * kekkaRow.Item("W1M")) / 2 _
            + ((g_sShityuJoken.SHW / g_sShityuJoken.SSW + g_sShityuJoken.SHO / g_sShityuJoken.SSO) * g_sShityuKekkaSI.HTTMAX)


        ' SFAIS1 and SFAIS2 are stored in degrees: Math.Atan returns radians, and multiplying by
        ' 180/π converts them. Side 1 multiplies PCHU by 0, so only side 2 includes PCHU. Example:
        ' SSW·W1M/(2·HTTMAX) = 0.5 and SHW/SSW = 0.5 give Atan(1) = 45°.
        g_sShityuKekkaSI.SFAIS1 =
            Math.Atan((kekkaRow.Item("PCHU") * 0 +
                      g_sShityuJoken.SSW * kekkaRow.Item("W1M")) / (2 * g_sShityuKekkaSI.HTTMAX) +
                      (g_sShityuJoken.SHW / g_sShityuJoken.SSW)) * 180 / 3.1415926535897936
        g_sShityuKekkaSI.SFAIS2 =
            Math.Atan((kekkaRow.Item("PCHU") * 1 +
                      g_sShityuJoken.SSO * kekkaRow.Item("W1M")) / (2 * g_sShityuKekkaSI.HTTMAX) +
                      (g_sShityuJoken.SHO / g_sShityuJoken.SSO)) * 180 / 3.1415926535897936

        ' The degree angles are converted back to radians for Math.Sin. With both angles at 45°
        ' the sine sum is about 1.414, so SVS2 ≈ 1.414·OTT, and SVS3 does the same with THMAX.
        g_sShityuKekkaSI.SVS2 =
            kekkaRow.Item("OTT") * (Math.Sin(g_sShityuKekkaSI.SFAIS1 * 3.1415926535897936 / 180) +
                                               Math.Sin(g_sShityuKekkaSI.SFAIS2 * 3.1415926535897936 / 180))

        g_sShityuKekkaSI.SVS3 =
            kekkaRow.Item("THMAX") * (Math.Sin(g_sShityuKekkaSI.SFAIS1 * 3.1415926535897936 / 180) +
                                               Math.Sin(g_sShityuKekkaSI.SFAIS2 * 3.1415926535897936 / 180))

        ' SVS counts SVS2 + SVS3 twice. This is the same 2·(…) weighting used later in SSIGH,
        ' SSIGW and SSIGHB.
        g_sShityuKekkaSI.SVS =
            g_sShityuKekkaSI.SVS1 + 2 * (g_sShityuKekkaSI.SVS2 + g_sShityuKekkaSI.SVS3)

        ' SVSB follows the SVS1 shape but uses W1M + W23N as the load per length. It uses HBB +
        ' 2·(HBBE + HBBM) in place of HTTMAX, and it has no PCHU or angle terms.
        g_sShityuKekkaSI.SVSB = (g_sShityuJoken.SSW + g_sShityuJoken.SSO) * (kekkaRow.Item("W1M") + kekkaRow.Item("W23N")) / 2 +
                                    ((g_sShityuJoken.SHW / g_sShityuJoken.SSW + g_sShityuJoken.SHO / g_sShityuJoken.SSO) * (g_sShityuKekkaSI.HBB + 2 * (g_sShityuKekkaSI.HBBE + g_sShityuKekkaSI.HBBM)))
        ' Only the output for the current kind is written: SHYSE for the two BothEnds kinds, SHYSC
        ' for MON_Middle. Any other SS value leaves both fields as they were. The strength checks
        ' later read SHYSE or SHYSC according to the same kind.
        Select Case g_sShityuJoken.SS
            Case ClsShityuKajuSaveFile.ShityuSyubetsu.A_BothEnds, ClsShityuKajuSaveFile.ShityuSyubetsu.MON_BothEnds
                ' SFAIS11 is the angle of the slope SHW/SSW alone, without the load term that
                ' SFAIS1 adds.
                g_sShityuKekkaSI.SFAIS11 =
                    Math.Atan(CDbl((g_sShityuJoken.SHW / g_sShityuJoken.SSW))) * 180 / 3.1415926535897936
                ' SHYSE is HCHUTMAX times the absolute difference between the cosines of SFAIS2
                ' and SFAIS11. It is zero when the two angles are equal.
                g_sShityuKekkaSI.SHYSE =
                    kekkaRow.Item("HCHUTMAX") * Math.Abs(Math.Cos(g_sShityuKekkaSI.SFAIS2 * 3.1415926535897936 / 180) - Math.Cos(g_sShityuKekkaSI.SFAIS11 * 3.1415926535897936 / 180))
            Case ClsShityuKajuSaveFile.ShityuSyubetsu.MON_Middle
                ' Math.Sqrt of a square is an absolute value. SHYSC is therefore 20% of SVS1 plus
                ' (OTT + THMAX)·|cos SFAIS1 − cos SFAIS2|.
                g_sShityuKekkaSI.SHYSC =
                    (0.2 * g_sShityuKekkaSI.SVS1) + (kekkaRow.Item("OTT") + kekkaRow.Item("THMAX")) *
                                                    (Math.Sqrt((Math.Cos(g_sShityuKekkaSI.SFAIS1 * 3.1415926535897936 / 180) - Math.Cos(g_sShityuKekkaSI.SFAIS2 * 3.1415926535897936 / 180)) ^ 2))
        End Select
        ' SSIGH and SSIGW are the two inputs to SHX. SSIGW takes 径 of wire row 0 plus twice the 径
        ' of rows 1 and 2, scaled by 0.199 and 0.001.
        g_sShityuKekkaSI.SSIGH =
            g_sShityuKekkaSI.HTTMAX + 2 * (kekkaRow.Item("OTT") + kekkaRow.Item("THMAX"))
        g_sShityuKekkaSI.SSIGW =
            0.199 * (DS.Tables("入力ワイヤデータ").Rows(0).Item("径") + 2 * (DS.Tables("入力ワイヤデータ").Rows(1).Item("径") +
                       DS.Tables("入力ワイヤデータ").Rows(2).Item("径"))) * 0.001
        ' SSITA is halved and converted from degrees to radians. SSITA = 0 removes the first term,
        ' leaving SHX = (SSW + SSO)/2 · SSIGW.
        g_sShityuKekkaSI.SHX = 2 * g_sShityuKekkaSI.SSIGH * Math.Sin(g_sShityuJoken.SSITA / 2 * 3.1415926535897936 / 180) +
                (g_sShityuJoken.SSW + g_sShityuJoken.SSO) / 2 * g_sShityuKekkaSI.SSIGW

        ' SSIGHB is the same horizontal sum that appears inside SVSB. The B values feed the Bouhuu
        ' checks, while HTTMAX, OTT and THMAX feed the Sagyou checks.
        g_sShityuKekkaSI.SSIGHB =
            g_sShityuKekkaSI.HBB + 2 * (g_sShityuKekkaSI.HBBE + g_sShityuKekkaSI.HBBM)

        ' SEK2 uses SEK only inside 0.39 to 0.63 and falls back to 1 outside that range. Examples:
        ' SSW + SSO = 250 gives 0.574, which is used; 200 gives exactly 0.63, still used; 100
        ' gives 0.91, so 1; 2000 gives 0.378, so 1.
        g_sShityuKekkaSI.SEK = 0.35 + 56 / (g_sShityuJoken.SSW + g_sShityuJoken.SSO)
        If g_sShityuKekkaSI.SEK < 0.39 Or g_sShityuKekkaSI.SEK > 0.63 Then
            g_sShityuKekkaSI.SEK2 = 1
        Else
            g_sShityuKekkaSI.SEK2 = g_sShityuKekkaSI.SEK
        End If
        ' SSIGWB weights the same 径 sum as SSIGW, but by 2.35·SEK2 instead of 0.199. SHXB then
        ' mirrors SHX using SSIGHB and SSIGWB.
        g_sShityuKekkaSI.SSIGWB =
           2.35 * g_sShityuKekkaSI.SEK2 * (DS.Tables("入力ワイヤデータ").Rows(0).Item("径") + 2 * (DS.Tables("入力ワイヤデータ").Rows(1).Item("径") + DS.Tables("入力ワイヤデータ").Rows(2).Item("径"))) * 0.001
        g_sShityuKekkaSI.SHXB = 2 * g_sShityuKekkaSI.SSIGHB * Math.Sin(g_sShityuJoken.SSITA / 2 * 3.1415926535897936 / 180) +
                (g_sShityuJoken.SSW + g_sShityuJoken.SSO) / 2 * g_sShityuKekkaSI.SSIGWB

    End Sub

    ''' <summary>
    ''' Fills g_sshityukekkaCGS with the same formula sequence as ShityuKeisanSI, line for line. It
    ''' reads row 0 of the result and condition tables, 弾性係数_CGS and 単位重量_CGS. It uses the
    ''' coefficients 239.63…, 240 and 20.3 where the SI routine uses 2.35 and 0.199. The two
    ''' routines share only DS and g_sShityuJoken and write separate globals, so either may run
    ''' first. A formula changed in one has a counterpart at the same place in the other.
    ''' </summary>
    Public Sub ShityuKeisanCGS()
        Dim kekkaRow As DataRow = DS.Tables("計算結果データ").Rows(0)
        Dim jokenRow As DataRow = DS.Tables("設計条件データ").Rows(0)

        g_sshityukekkaCGS.HTTMAX = (kekkaRow.Item("WS1") + kekkaRow.Item("PCHU")) / (8 * kekkaRow.Item("HSCHU"))

        g_sshityukekkaCGS.WBM =
            CDbl(Math.Sqrt(CDbl((kekkaRow.Item("W1M") ^ 2 +
                                                       (239.63331004981316 * DS.Tables("入力ワイヤデータ").Rows(0).Item("径") * 0.001) ^ 2))))

        g_sshityukekkaCGS.TB1 = (g_sshityukekkaCGS.WBM * kekkaRow.Item("L3") * Math.Sqrt(1 + (4 * jokenRow.Item("S") +
                                                        Math.Tan(kekkaRow.Item("ARUFA1"))) ^ 2)) /
                                                            (8 * jokenRow.Item("S") *
                                                        Math.Cos(kekkaRow.Item("ARUFA1")))
        g_sshityukekkaCGS.DELEB = (g_sshityukekkaCGS.TB1 - kekkaRow.Item("TMAX0")) /
                                    (DS.Tables("入力ワイヤデータ").Rows(0).Item("計算断面積") *
                                       DS.Tables("入力ワイヤデータ").Rows(0).Item("弾性係数_CGS"))
        g_sshityukekkaCGS.EEB = (1 + Math.Sqrt(1 + (1 + 3 / (8 * jokenRow.Item("S") ^ 2 * Math.Cos(kekkaRow.Item("ARUFA1")) ^ 4)) * g_sshityukekkaCGS.DELEB)) / 2
        g_sshityukekkaCGS.HBB =
             (g_sshityukekkaCGS.WBM * kekkaRow.Item("L3")) / (8 * jokenRow.Item("S") * g_sshityukekkaCGS.EEB *
             Math.Cos(kekkaRow.Item("ARUFA1")))
        g_sshityukekkaCGS.HBTMAX = g_sshityukekkaCGS.HBB *
       Math.Sqrt(1 + (4 * jokenRow.Item("S") + Math.Tan(kekkaRow.Item("ARUFA1"))) ^ 2)

        '++++++++++++++++支柱用++++++++++++++++++++++++++++++++++
        g_sshityukekkaCGS.WBEM =
            CDbl(Math.Sqrt(CDbl((DS.Tables("入力ワイヤデータ").Rows(1).Item("単位重量_CGS") ^ 2 +
                                                      (240 * DS.Tables("入力ワイヤデータ").Rows(1).Item("径") * 0.001) ^ 2))))
        ' WBEM (above) and WBMM square 単位重量_CGS directly, with no HENKAN or 0.001 scaling as in
        ' the SI routine. HBBE and HBBM again use 1 in place of EEB.
        g_sshityukekkaCGS.HBBE =
         (g_sshityukekkaCGS.WBEM * kekkaRow.Item("L3")) / (8 * jokenRow.Item("S") * 1 *
           Math.Cos(kekkaRow.Item("ARUFA1")))
        g_sshityukekkaCGS.HBETMAX = g_sshityukekkaCGS.HBBE *
       Math.Sqrt(1 + (4 * jokenRow.Item("S") + Math.Tan(kekkaRow.Item("ARUFA1"))) ^ 2)

        g_sshityukekkaCGS.WBMM =
            CDbl(Math.Sqrt(CDbl((DS.Tables("入力ワイヤデータ").Rows(2).Item("単位重量_CGS") ^ 2 +
                                                       (240 * DS.Tables("入力ワイヤデータ").Rows(2).Item("径") * 0.001) ^ 2))))

        g_sshityukekkaCGS.HBBM =
          (g_sshityukekkaCGS.WBMM * kekkaRow.Item("L3")) / (8 * jokenRow.Item("S") * 1 *
          Math.Cos(kekkaRow.Item("ARUFA1")))
        g_sshityukekkaCGS.HBMTMAX = g_sshityukekkaCGS.HBBM *
       Math.Sqrt(1 + (4 * jokenRow.Item("S") + Math.Tan(kekkaRow.Item("ArUFA1"))) ^ 2)
        '+++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++
        g_sshityukekkaCGS.SVS1 =
                        kekkaRow.Item("PCHU") * 1 / 2 _
                        + ((g_sShityuJoken.SSW + g_sShityuJoken.SSO) * kekkaRow.Item("W1M")) / 2 _
                        + ((g_sShityuJoken.SHW / g_sShityuJoken.SSW + g_sShityuJoken.SHO / g_sShityuJoken.SSO) * g_sshityukekkaCGS.HTTMAX)


        ' SVS1 (above) and the two angle formulas match the SI versions exactly. The CGS angles
        ' differ from the SI angles only through the W1M, PCHU and HTTMAX values read from row 0.
        g_sshityukekkaCGS.SFAIS1 =
            Math.Atan((kekkaRow.Item("PCHU") * 0 +
                      g_sShityuJoken.SSW * kekkaRow.Item("W1M")) / (2 * g_sshityukekkaCGS.HTTMAX) +
                      (g_sShityuJoken.SHW / g_sShityuJoken.SSW)) * 180 / 3.1415926535897936
        g_sshityukekkaCGS.SFAIS2 =
            Math.Atan((kekkaRow.Item("PCHU") * 1 +
                      g_sShityuJoken.SSO * kekkaRow.Item("W1M")) / (2 * g_sshityukekkaCGS.HTTMAX) +
                      (g_sShityuJoken.SHO / g_sShityuJoken.SSO)) * 180 / 3.1415926535897936

        g_sshityukekkaCGS.SVS2 =
            kekkaRow.Item("OTT") * (Math.Sin(g_sshityukekkaCGS.SFAIS1 * 3.1415926535897936 / 180) +
                                               Math.Sin(g_sshityukekkaCGS.SFAIS2 * 3.1415926535897936 / 180))

        g_sshityukekkaCGS.SVS3 =
            kekkaRow.Item("THMAX") * (Math.Sin(g_sshityukekkaCGS.SFAIS1 * 3.1415926535897936 / 180) +
                                               Math.Sin(g_sshityukekkaCGS.SFAIS2 * 3.1415926535897936 / 180))

        g_sshityukekkaCGS.SVS =
            g_sshityukekkaCGS.SVS1 + 2 * (g_sshityukekkaCGS.SVS2 + g_sshityukekkaCGS.SVS3)

        g_sshityukekkaCGS.SVSB = (g_sShityuJoken.SSW + g_sShityuJoken.SSO) * (kekkaRow.Item("W1M") + kekkaRow.Item("W23N")) / 2 +
                                    ((g_sShityuJoken.SHW / g_sShityuJoken.SSW + g_sShityuJoken.SHO / g_sShityuJoken.SSO) * (g_sshityukekkaCGS.HBB + 2 * (g_sshityukekkaCGS.HBBE + g_sshityukekkaCGS.HBBM)))
        Select Case g_sShityuJoken.SS
            Case ClsShityuKajuSaveFile.ShityuSyubetsu.A_BothEnds, ClsShityuKajuSaveFile.ShityuSyubetsu.MON_BothEnds
                g_sshityukekkaCGS.SFAIS11 =
                    Math.Atan(CDbl((g_sShityuJoken.SHW / g_sShityuJoken.SSW))) * 180 / 3.1415926535897936
                g_sshityukekkaCGS.SHYSE =
                    kekkaRow.Item("HCHUTMAX") * Math.Abs(Math.Cos(g_sshityukekkaCGS.SFAIS2 * 3.1415926535897936 / 180) - Math.Cos(g_sshityukekkaCGS.SFAIS11 * 3.1415926535897936 / 180))
            Case ClsShityuKajuSaveFile.ShityuSyubetsu.MON_Middle
                g_sshityukekkaCGS.SHYSC =
                    (0.2 * g_sshityukekkaCGS.SVS1) + (kekkaRow.Item("OTT") + kekkaRow.Item("THMAX")) *
                                                    (Math.Sqrt((Math.Cos(g_sshityukekkaCGS.SFAIS1 * 3.1415926535897936 / 180) - Math.Cos(g_sshityukekkaCGS.SFAIS2 * 3.1415926535897936 / 180)) ^ 2))
        End Select
        g_sshityukekkaCGS.SSIGH =
            g_sshityukekkaCGS.HTTMAX + 2 * (kekkaRow.Item("OTT") + kekkaRow.Item("THMAX"))
        g_sshityukekkaCGS.SSIGW =
            20.3 * (DS.Tables("入力ワイヤデータ").Rows(0).Item("径") + 2 * (DS.Tables("入力ワイヤデータ").Rows(1).Item("径") +
                        DS.Tables("入力ワイヤデータ").Rows(2).Item("径"))) * 0.001
        g_sshityukekkaCGS.SHX = 2 * g_sshityukekkaCGS.SSIGH * Math.Sin(g_sShityuJoken.SSITA / 2 * 3.1415926535897936 / 180) +
                (g_sShityuJoken.SSW + g_sShityuJoken.SSO) / 2 * g_sshityukekkaCGS.SSIGW

        g_sshityukekkaCGS.SSIGHB =
            g_sshityukekkaCGS.HBB + 2 * (g_sshityukekkaCGS.HBBE + g_sshityukekkaCGS.HBBM)

        g_sshityukekkaCGS.SEK = 0.35 + 56 / (g_sShityuJoken.SSW + g_sShityuJoken.SSO)
        If g_sshityukekkaCGS.SEK < 0.39 Or g_sshityukekkaCGS.SEK > 0.63 Then
            g_sshityukekkaCGS.SEK2 = 1
        Else
            g_sshityukekkaCGS.SEK2 = g_sshityukekkaCGS.SEK
        End If
        ' SSIGWB here uses 240·SEK2 as its coefficient. SEK and SEK2 are computed exactly as in
        ' the SI routine.
        g_sshityukekkaCGS.SSIGWB =
            240 * g_sshityukekkaCGS.SEK2 * (DS.Tables("入力ワイヤデータ").Rows(0).Item("径") + 2 * (DS.Tables("入力ワイヤデータ").Rows(1).Item("径") + DS.Tables("入力ワイヤデータ").Rows(2).Item("径"))) * 0.001
        g_sshityukekkaCGS.SHXB = 2 * g_sshityukekkaCGS.SSIGHB * Math.Sin(g_sShityuJoken.SSITA / 2 * 3.1415926535897936 / 180) +
                (g_sShityuJoken.SSW + g_sShityuJoken.SSO) / 2 * g_sshityukekkaCGS.SSIGWB
    End Sub

    ''' <summary>
    ''' Runs the strength checks in an order the later ones depend on. CalcKasagiKyoudo writes
    ''' kasagiRvQv and kasagiRyQy. CalcShisenKyoudoSagyou reads kasagiRyQy and writes
    ''' shisenSGTensionHor and shisenSGTensionVerNonWindPress; CalcShityuuKyoudoSagyou reads
    ''' kasagiRvQv and both of those tensions. CalcShisenKyoudoBouhuu writes shisenBFTensionHor,
    ''' which CalcShityuuKyoudoBouhuu reads. Those reads happen only in the MON branches.
    ''' </summary>
    Public Sub ShityuKyoudoKeisan()
        Select Case g_sShityuJoken.SS
            ' A_BothEnds gets no Kasagi check. Its later branches use SHYSE directly instead of
            ' kasagiRyQy.
            Case ClsShityuKajuSaveFile.ShityuSyubetsu.MON_Middle, ClsShityuKajuSaveFile.ShityuSyubetsu.MON_BothEnds
                CalcKasagiKyoudo()
        End Select
        CalcShisenKyoudoSagyou()
        CalcShisenKyoudoBouhuu()
        CalcShityuuKyoudoSagyou()
        CalcShityuuKyoudoBouhuu()
    End Sub

    ''' <summary>
    ''' Builds the NtTower table on the first call and returns the cached instance afterwards. The
    ''' row index is the tens count of the ratio and the column is its units digit, so 57 is found
    ''' in row 5, column "7".
    ''' </summary>
    Public Function NtTowerZakutsuKeisuuList() As DataTable
        If _dtNtTowerZakutsuKeisuu Is Nothing Then
            _dtNtTowerZakutsuKeisuu = New DataTable

            ' Columns "0" to "9" are Decimal, so the numeric literals below are converted when
            ' each row is inserted.
            For i = 0 To 9
                _dtNtTowerZakutsuKeisuu.Columns.Add(CStr(i), GetType(Decimal))
            Next

            ' Two empty rows fill indexes 0 and 1 so that the 20–29 row lands at index 2. Their
            ' cells are DBNull. ZakutsuKeisuu never reads them, because ratios below 20 return 1
            ' first.
            _dtNtTowerZakutsuKeisuu.Rows.Add()
            _dtNtTowerZakutsuKeisuu.Rows.Add()
            '20 - 29
            _dtNtTowerZakutsuKeisuu.Rows.Add(1, 1, 1, 1, 1, 1, 1, 1, 1, 1)
            '30 - 39
            _dtNtTowerZakutsuKeisuu.Rows.Add(1, 1, 1, 1, 1, 1.01, 1.01, 1.02, 1.02, 1.03)
            '40 - 49
            _dtNtTowerZakutsuKeisuu.Rows.Add(1.03, 1.04, 1.04, 1.05, 1.06, 1.06, 1.07, 1.08, 1.08, 1.09)
            '50 - 59
            _dtNtTowerZakutsuKeisuu.Rows.Add(1.1, 1.11, 1.12, 1.13, 1.13, 1.14, 1.15, 1.16, 1.17, 1.18)
            '60 - 69
            _dtNtTowerZakutsuKeisuu.Rows.Add(1.19, 1.2, 1.22, 1.23, 1.24, 1.25, 1.27, 1.28, 1.29, 1.31)
            '70 - 79
            _dtNtTowerZakutsuKeisuu.Rows.Add(1.32, 1.34, 1.35, 1.37, 1.38, 1.4, 1.42, 1.43, 1.45, 1.47)
            '80 - 89
            _dtNtTowerZakutsuKeisuu.Rows.Add(1.49, 1.52, 1.56, 1.6, 1.63, 1.67, 1.71, 1.75, 1.79, 1.84)
            '90 - 99
            _dtNtTowerZakutsuKeisuu.Rows.Add(1.88, 1.92, 1.96, 2, 2.05, 2.09, 2.14, 2.18, 2.22, 2.27)
            '100 - 109
            _dtNtTowerZakutsuKeisuu.Rows.Add(2.32, 2.36, 2.41, 2.46, 2.51, 2.55, 2.6, 2.65, 2.7, 2.75)
            '110 - 119
            _dtNtTowerZakutsuKeisuu.Rows.Add(2.8, 2.85, 2.91, 2.96, 3.01, 3.06, 3.12, 3.17, 3.23, 3.28)
            '120 - 129
            _dtNtTowerZakutsuKeisuu.Rows.Add(3.34, 3.39, 3.45, 3.5, 3.56, 3.62, 3.68, 3.74, 3.8, 3.86)
            '130 - 139
            _dtNtTowerZakutsuKeisuu.Rows.Add(3.92, 3.98, 4.04, 4.1, 4.16, 4.22, 4.28, 4.35, 4.41, 4.48)
            '140 - 149
            _dtNtTowerZakutsuKeisuu.Rows.Add(4.54, 4.61, 4.67, 4.74, 4.8, 4.87, 4.94, 5.01, 5.07, 5.14)
            '150 - 159
            _dtNtTowerZakutsuKeisuu.Rows.Add(5.21, 5.28, 5.35, 5.42, 5.49, 5.57, 5.64, 5.71, 5.78, 5.86)
            '160 - 169
            _dtNtTowerZakutsuKeisuu.Rows.Add(5.93, 6.01, 6.08, 6.16, 6.23, 6.31, 6.38, 6.46, 6.54, 6.62)
            '170 - 179
            _dtNtTowerZakutsuKeisuu.Rows.Add(6.7, 6.77, 6.85, 6.93, 7.01, 7.09, 7.18, 7.26, 7.34, 7.42)
            '180 - 189
            _dtNtTowerZakutsuKeisuu.Rows.Add(7.51, 7.59, 7.67, 7.76, 7.84, 7.93, 8.01, 8.1, 8.19, 8.28)
            '190 - 199
            _dtNtTowerZakutsuKeisuu.Rows.Add(8.36, 8.45, 8.54, 8.63, 8.72, 8.81, 8.9, 8.99, 9.08, 9.17)
            '200
            _dtNtTowerZakutsuKeisuu.Rows.Add(9.27)

            ' The last row, index 20, sets only column "0" for 200. A ratio of 200 has units digit
            ' 0, so the other DBNull cells of that row are never read.
            Return _dtNtTowerZakutsuKeisuu
        Else
            Return _dtNtTowerZakutsuKeisuu
        End If
    End Function

    ''' <summary>
    ''' Same layout, empty rows and caching as NtTowerZakutsuKeisuuList, with its own values. For 57
    ''' this table gives 1.22, where the NtTower table gives 1.16.
    ''' </summary>
    Public Function KasagiZakutsuKeisuuList() As DataTable
        If _dtKasagiZakutsuKeisuu Is Nothing Then
            _dtKasagiZakutsuKeisuu = New DataTable

            For i = 0 To 9
                _dtKasagiZakutsuKeisuu.Columns.Add(CStr(i), GetType(Decimal))
            Next

            _dtKasagiZakutsuKeisuu.Rows.Add()
            _dtKasagiZakutsuKeisuu.Rows.Add()
            '20 - 29
            _dtKasagiZakutsuKeisuu.Rows.Add(1, 1, 1, 1, 1.01, 1.01, 1.01, 1.02, 1.02, 1.03)
            '30 - 39
            _dtKasagiZakutsuKeisuu.Rows.Add(1.03, 1.04, 1.04, 1.05, 1.05, 1.06, 1.06, 1.07, 1.08, 1.08)
            '40 - 49
            _dtKasagiZakutsuKeisuu.Rows.Add(1.09, 1.1, 1.1, 1.11, 1.12, 1.12, 1.13, 1.14, 1.14, 1.15)
            '50 - 59
            _dtKasagiZakutsuKeisuu.Rows.Add(1.16, 1.17, 1.18, 1.19, 1.19, 1.2, 1.21, 1.22, 1.23, 1.24)
            '60 - 69
            _dtKasagiZakutsuKeisuu.Rows.Add(1.25, 1.26, 1.27, 1.28, 1.29, 1.31, 1.32, 1.33, 1.34, 1.35)
            '70 - 79
            _dtKasagiZakutsuKeisuu.Rows.Add(1.37, 1.38, 1.39, 1.41, 1.42, 1.43, 1.45, 1.46, 1.48, 1.49)
            '80 - 89
            _dtKasagiZakutsuKeisuu.Rows.Add(1.51, 1.52, 1.54, 1.55, 1.57, 1.59, 1.6, 1.62, 1.64, 1.66)
            '90 - 99
            _dtKasagiZakutsuKeisuu.Rows.Add(1.68, 1.69, 1.71, 1.73, 1.75, 1.77, 1.79, 1.81, 1.83, 1.85)
            '100 - 109
            _dtKasagiZakutsuKeisuu.Rows.Add(1.87, 1.89, 1.91, 1.94, 1.96, 1.98, 2, 2.03, 2.05, 2.07)
            '110 - 119
            _dtKasagiZakutsuKeisuu.Rows.Add(2.11, 2.15, 2.19, 2.23, 2.27, 2.31, 2.35, 2.39, 2.43, 2.47)
            '120 - 129
            _dtKasagiZakutsuKeisuu.Rows.Add(2.51, 2.56, 2.6, 2.64, 2.69, 2.73, 2.77, 2.82, 2.86, 2.91)
            '130 - 139
            _dtKasagiZakutsuKeisuu.Rows.Add(2.95, 3, 3.04, 3.09, 3.14, 3.18, 3.23, 3.28, 3.33, 3.37)
            '140 - 149
            _dtKasagiZakutsuKeisuu.Rows.Add(3.42, 3.47, 3.52, 3.57, 3.62, 3.67, 3.72, 3.77, 3.83, 3.88)
            '150 - 159
            _dtKasagiZakutsuKeisuu.Rows.Add(3.93, 3.98, 4.03, 4.09, 4.14, 4.2, 4.25, 4.3, 4.36, 4.42)
            '160 - 169
            _dtKasagiZakutsuKeisuu.Rows.Add(4.47, 4.53, 4.58, 4.64, 4.7, 4.75, 4.81, 4.87, 4.93, 4.99)
            '170 - 179
            _dtKasagiZakutsuKeisuu.Rows.Add(5.05, 5.11, 5.17, 5.23, 5.29, 5.35, 5.41, 5.47, 5.53, 5.6)
            '180 - 189
            _dtKasagiZakutsuKeisuu.Rows.Add(5.66, 5.72, 5.78, 5.85, 5.91, 5.98, 6.04, 6.11, 6.17, 6.24)
            '190 - 199
            _dtKasagiZakutsuKeisuu.Rows.Add(6.3, 6.37, 6.44, 6.51, 6.57, 6.64, 6.71, 6.78, 6.85, 6.92)
            '200
            _dtKasagiZakutsuKeisuu.Rows.Add(6.99)

            Return _dtKasagiZakutsuKeisuu
        Else
            Return _dtKasagiZakutsuKeisuu
        End If
    End Function

    ''' <summary>
    ''' Returns 1 for ratios 0 to 19 and the table value for 20 to 200. It returns −1 for negative
    ''' ratios, for ratios above 200 and for a type other than the two enum members. The table for
    ''' the requested type is built here if it is still Nothing.
    ''' </summary>
    Public ReadOnly Property ZakutsuKeisuu(ByVal hosonagahi As Integer, ByVal type As ZakutsuType) As Decimal
        Get
            Dim ketasuu, amari As Integer
            ketasuu = 0
            amari = 0

            If type = ZakutsuType.Kasagi Then
                If _dtKasagiZakutsuKeisuu Is Nothing Then
                    KasagiZakutsuKeisuuList()
                End If
            ElseIf type = ZakutsuType.NtTower Then
                If _dtNtTowerZakutsuKeisuu Is Nothing Then
                    NtTowerZakutsuKeisuuList()
                End If
            Else
                Return -1
            End If

            Select Case hosonagahi
                Case 0 To 19
                    Return 1
                Case 20 To 200
                    ' amari is the last decimal digit, read from the string form, and ketasuu is
                    ' the remaining tens count. For example, 57 gives amari 7 and ketasuu (57 −
                    ' 7)/10 = 5, so NtTower returns row 5, column 7 = 1.16. A ratio of 200 gives
                    ' row 20, column 0 = 9.27.
                    amari = Convert.ToInt32(hosonagahi.ToString().Chars(hosonagahi.ToString.Length - 1).ToString())
                    ketasuu = Convert.ToInt32((hosonagahi - amari) / 10)

                    If type = ZakutsuType.Kasagi Then
                        ' Item with an Integer reads by column position. That position matches the
                        ' column name here, because the columns were added in order from 0 to 9.
                        Return Convert.ToDecimal(_dtKasagiZakutsuKeisuu.Rows(ketasuu).Item(amari))
                    ElseIf type = ZakutsuType.NtTower Then
                        Return Convert.ToDecimal(_dtNtTowerZakutsuKeisuu.Rows(ketasuu).Item(amari))
                    End If
                Case Else
                    Return -1
            End Select
        End Get
    End Property

    ''' <summary>
    ''' Derives the NtTower section values from joken.ShityuType and writes them into
    ''' g_sShityuKyoudJoken. The Shityuu checks later read NtTowerAHalfTyoukakuRad,
    ''' NtTowerDanmenseki, NtTowerDanmenKeisuu and NtTowerZakutsuKeisuu. All work is done on the
    ''' local joken and assigned back at the end, so that assignment must stay after every update.
    ''' </summary>
    Public Sub CalcKumitatezaiSeinou()
        Dim joken = g_sShityuKyoudJoken
        Dim shityuType = joken.ShityuType
        With joken
            .NtTowerATyoukakuRad = .NtTowerATyoukakuDeg * Math.PI / 180
            ' The half angle in degrees is rounded to one decimal through the "0.0" format; 35°
            ' gives 17.5. The radian value on the next line is computed from the unrounded angle.
            .NtTowerAHalfTyoukakuDeg = CDec((.NtTowerATyoukakuDeg / 2).ToString("0.0"))
            .NtTowerAHalfTyoukakuRad = .NtTowerATyoukakuDeg / 2 * Math.PI / 180
            ' The area is four times the member area. The second moment adds each member's own
            ' moment to area × distance², the parallel-axis rule, where the distance is
            ' ShityuWidth/2 − SKJyuushinPosition.
            .NtTowerDanmenseki = CDbl(4 * shityuType.SKDanmenseki)
            .NtTowerKozaiJyuushinPointSpan = CDbl(shityuType.ShityuWidth / 2 - shityuType.SKJyuushinPosition)
            .NtTowerDanmen2Moment = CDbl(4 * (shityuType.SKDanmen2Moment + shityuType.SKDanmenseki * (.NtTowerKozaiJyuushinPointSpan ^ 2)))
            .NtTowerDanmenKeisuu = CDbl(2 * .NtTowerDanmen2Moment / shityuType.ShityuWidth)
            .NtTowerDanmen2Hankei = Math.Sqrt(.NtTowerDanmen2Moment / .NtTowerDanmenseki)
            .NtTowerKozaiHosonagahi = CDbl(shityuType.HojyozaiSpan / shityuType.SKDanmen2Radius)

            '追加計算
            .NtTowerKumitateHosonagahi = CDbl(.ShityuHeight * 100) / .NtTowerDanmen2Hankei
            ' The member ratio (HojyozaiSpan / SKDanmen2Radius) and the assembly ratio
            ' (ShityuHeight·100 / radius) are combined as a root sum of squares and rounded to a
            ' whole number through the "0" format. For example, 30 and 40 give 50, so
            ' NtTowerZakutsuKeisuu is 1.1. A combined ratio above 200 stores −1.
            .NtTowerToukaHosonagahi = CInt(CDbl(Math.Sqrt(CDbl(.NtTowerKozaiHosonagahi ^ 2 + .NtTowerKumitateHosonagahi ^ 2))).ToString("0"))
            .NtTowerZakutsuKeisuu = ZakutsuKeisuu(.NtTowerToukaHosonagahi, ZakutsuType.NtTower)
        End With
        g_sShityuKyoudJoken = joken

    End Sub

    ''' <summary>
    ''' Kasagi checks, reached only for the MON kinds because ShityuKyoudoKeisan filters the call.
    ''' The reactions scale SVS and SHYSE/SHYSC by KasagiShijikiSetPointLarge /
    ''' KasagiShijitenLength; 150 and 300 give half of SVS. Each Result flag is true only when the
    ''' stress is strictly below the allowable SI or CGS value.
    ''' </summary>
    Private Sub CalcKasagiKyoudo()
        Dim kekkao = g_sShityuKekkaSI, kekkap = g_sshityukekkaCGS
        Dim joken = g_sShityuJoken
        With g_sShityuKyoudJoken
            kekkao.kasagiRvQv = (.KasagiShijikiSetPointLarge * kekkao.SVS) / .KasagiShijitenLength
            ' SHYSE pairs with MON_BothEnds and SHYSC with MON_Middle. These are the same kinds
            ' for which the load routines filled each field.
            If joken.SS = ClsShityuKajuSaveFile.ShityuSyubetsu.MON_BothEnds Then
                kekkao.kasagiRyQy = (.KasagiShijikiSetPointLarge * kekkao.SHYSE) / .KasagiShijitenLength
            ElseIf joken.SS = ClsShityuKajuSaveFile.ShityuSyubetsu.MON_Middle Then
                kekkao.kasagiRyQy = (.KasagiShijikiSetPointLarge * kekkao.SHYSC) / .KasagiShijitenLength
            End If


            kekkap.kasagiRvQv = (.KasagiShijikiSetPointLarge * kekkap.SVS) / .KasagiShijitenLength
            If joken.SS = ClsShityuKajuSaveFile.ShityuSyubetsu.MON_BothEnds Then
                kekkap.kasagiRyQy = (.KasagiShijikiSetPointLarge * kekkap.SHYSE) / .KasagiShijitenLength
            ElseIf joken.SS = ClsShityuKajuSaveFile.ShityuSyubetsu.MON_Middle Then
                kekkap.kasagiRyQy = (.KasagiShijikiSetPointLarge * kekkap.SHYSC) / .KasagiShijitenLength
            End If




            ' The SI moment scales KasagiShijikiSetPointLarge by 1/100, while the CGS moment uses
            ' it unscaled.
            kekkao.kasagiMageMomentMv = kekkao.kasagiRvQv * (.KasagiShijikiSetPointLarge / 100)
            kekkao.kasagiMageMomentMy = kekkao.kasagiRyQy * (.KasagiShijikiSetPointLarge / 100)

            kekkap.kasagiMageMomentMv = kekkap.kasagiRvQv * .KasagiShijikiSetPointLarge
            kekkap.kasagiMageMomentMy = kekkap.kasagiRyQy * .KasagiShijikiSetPointLarge


            ' Shear stress is the resultant of the two reactions divided by the cross section. The
            ' SI value is also multiplied by 10.
            kekkao.kasagiSendanOuryoku = CDbl(Math.Sqrt(kekkao.kasagiRvQv ^ 2 + kekkao.kasagiRyQy ^ 2) / .Kasagi.CrossSection * 10)
            kekkao.kasagiSendanOuryokuResult = kekkao.kasagiSendanOuryoku < CDbl(.Kasagi.ShearStressSI)
            kekkap.kasagiSendanOuryoku = CDbl(Math.Sqrt(kekkap.kasagiRvQv ^ 2 + kekkap.kasagiRyQy ^ 2) / .Kasagi.CrossSection)
            kekkap.kasagiSendanOuryokuResult = kekkap.kasagiSendanOuryoku < CDbl(.Kasagi.ShearStressCGS)

            '応力度計算
            Dim compressKajyu, mageMoment1, compressKajyu1, mageMoment2 As Double


            ' compressKajyu (declared above) applies the KasagiZakutsuKeisuu held in
            ' g_sShityuKyoudJoken to SHX over the cross section. Bending adds Mv/Zv + My/Zy. The
            ' SI block uses the factors 10 and 1000; the CGS block below uses neither.
            compressKajyu = CDbl(.KasagiZakutsuKeisuu * (kekkao.SHX / .Kasagi.CrossSection) * 10)
            mageMoment1 = (kekkao.kasagiMageMomentMv / .Kasagi.ModulaOfSectionZv + kekkao.kasagiMageMomentMy / .Kasagi.ModulaOfSectionZy) * 1000
            kekkao.kasagiAssyukuOuryoku = CDbl(compressKajyu + mageMoment1)
            kekkao.kasagiAssyukuOuryokuResult = kekkao.kasagiAssyukuOuryoku < CDbl(.Kasagi.CompressiveStressSI)


            '++++++++++++++++++++CGS++++++++++++++++++++++++++++++++++
            compressKajyu1 = CDbl(.KasagiZakutsuKeisuu * (kekkap.SHX / .Kasagi.CrossSection))
            mageMoment2 = CDbl(kekkap.kasagiMageMomentMv / .Kasagi.ModulaOfSectionZv + kekkap.kasagiMageMomentMy / .Kasagi.ModulaOfSectionZy)
            kekkap.kasagiAssyukuOuryoku = compressKajyu1 + mageMoment2
            kekkap.kasagiAssyukuOuryokuResult = kekkap.kasagiAssyukuOuryoku < CDbl(.Kasagi.CompressiveStressCGS)
        End With
        ' Writing both locals back here is what makes the new kasagi fields visible to the checks
        ' that follow.
        g_sShityuKekkaSI = kekkao
        g_sshityukekkaCGS = kekkap
    End Sub

    ''' <summary>
    ''' Checks the Shisen tension for the Sagyou case. For A_BothEnds only the vertical direction is
    ''' checked, based on SHYSE. For the MON kinds, horizontal (from SHX) and vertical (from
    ''' kasagiRyQy) are both checked. Tension = (side force + wind pressure × area × ShityuHeight) /
    ''' sin(set angle), so a 30° angle doubles the numerator.
    ''' </summary>
    Private Sub CalcShisenKyoudoSagyou()
        Dim kekkao = g_sShityuKekkaSI, kekkap = g_sshityukekkaCGS
        With g_sShityuKyoudJoken
            Dim shisenV = .ShisenVertical
            Select Case g_sShityuJoken.SS
                Case ClsShityuKajuSaveFile.ShityuSyubetsu.A_BothEnds
                    kekkao.shisenSGTensionVer = (kekkao.SHYSE + (.ShityuSGWindPressSI * .ShityuJyuhuMenseki * .ShityuHeight)) / Math.Sin(.ShisenSetKakudoVerticalRad)
                    kekkap.shisenSGTensionVer = (kekkap.SHYSE + (.ShityuSGWindPressCGS * .ShityuJyuhuMenseki * .ShityuHeight)) / Math.Sin(.ShisenSetKakudoVerticalRad)

                    ' The ratio 切断荷重 / tension goes through MathSn.MyRoundDown with 2. It passes
                    ' only when it is strictly above ShisenAnzenritsu. The CGS 切断荷重 is multiplied
                    ' by 1000 before dividing.
                    kekkao.shisenSGAnritsuVer = MathSn.MyRoundDown(CDbl(shisenV.切断荷重_SI) / kekkao.shisenSGTensionVer, 2, False, "")
                    kekkao.shisenSGVerResult = kekkao.shisenSGAnritsuVer > CDbl(.ShisenAnzenritsu)
                    kekkap.shisenSGAnritsuVer = MathSn.MyRoundDown(CDbl(shisenV.切断荷重_CGS * 1000) / kekkap.shisenSGTensionVer, 2, False, "")
                    kekkap.shisenSGVerResult = kekkap.shisenSGAnritsuVer > CDbl(.ShisenAnzenritsu)
                Case ClsShityuKajuSaveFile.ShityuSyubetsu.MON_Middle, ClsShityuKajuSaveFile.ShityuSyubetsu.MON_BothEnds
                    Dim shisenH = .ShisenHorizontal
                    kekkao.shisenSGTensionHor = (kekkao.SHX + .ShityuSGWindPressSI * .ShityuYokoJyuhuMenseki * .ShityuHeight) / Math.Sin(.ShisenSetKakudoHorizontalRad)
                    kekkap.shisenSGTensionHor = (kekkap.SHX + .ShityuSGWindPressCGS * .ShityuYokoJyuhuMenseki * .ShityuHeight) / Math.Sin(.ShisenSetKakudoHorizontalRad)

                    kekkao.shisenSGAnritsuHor = MathSn.MyRoundDown(CDbl(shisenH.切断荷重_SI) / kekkao.shisenSGTensionHor, 2, False, "")
                    kekkao.shisenSGHorResult = kekkao.shisenSGAnritsuHor > CDbl(.ShisenAnzenritsu)
                    kekkap.shisenSGAnritsuHor = MathSn.MyRoundDown(CDbl(shisenH.切断荷重_CGS * 1000) / kekkap.shisenSGTensionHor, 2, False, "")
                    kekkap.shisenSGHorResult = kekkap.shisenSGAnritsuHor > CDbl(.ShisenAnzenritsu)

                    kekkao.shisenSGTensionVer = (kekkao.kasagiRyQy + .ShityuSGWindPressSI * .ShityuJyuhuMenseki * .ShityuHeight) / Math.Sin(.ShisenSetKakudoVerticalRad)
                    ' The no-wind variant is kept for CalcShityuuKyoudoSagyou, which adds its
                    ' vertical component to the Shityuu load.
                    kekkao.shisenSGTensionVerNonWindPress = kekkao.kasagiRyQy / Math.Sin(.ShisenSetKakudoVerticalRad)
                    kekkap.shisenSGTensionVer = (kekkap.kasagiRyQy + .ShityuSGWindPressCGS * .ShityuJyuhuMenseki * .ShityuHeight) / Math.Sin(.ShisenSetKakudoVerticalRad)
                    kekkap.shisenSGTensionVerNonWindPress = kekkap.kasagiRyQy / Math.Sin(.ShisenSetKakudoVerticalRad)

                    kekkao.shisenSGAnritsuVer = MathSn.MyRoundDown(CDbl(shisenV.切断荷重_SI) / kekkao.shisenSGTensionVer, 2, False, "")
                    kekkao.shisenSGVerResult = kekkao.shisenSGAnritsuVer > CDbl(.ShisenAnzenritsu)
                    kekkap.shisenSGAnritsuVer = MathSn.MyRoundDown(CDbl(shisenV.切断荷重_CGS * 1000) / kekkap.shisenSGTensionVer, 2, False, "")
                    kekkap.shisenSGVerResult = kekkap.shisenSGAnritsuVer > CDbl(.ShisenAnzenritsu)
            End Select
        End With
        g_sShityuKekkaSI = kekkao
        g_sshityukekkaCGS = kekkap
    End Sub

    ''' <summary>
    ''' A_BothEnds leaves every BF field unchanged. For the MON kinds, the horizontal BF tension
    ''' uses SHXB and the BF wind pressures. The capacity is 切断荷重 times ShisenHorMonShisenJyousuu,
    ''' so a count of 2 doubles the ratio compared with one wire.
    ''' </summary>
    Private Sub CalcShisenKyoudoBouhuu()
        Dim kekkao = g_sShityuKekkaSI, kekkap = g_sshityukekkaCGS
        With g_sShityuKyoudJoken
            Select Case g_sShityuJoken.SS
                Case ClsShityuKajuSaveFile.ShityuSyubetsu.A_BothEnds
                Case ClsShityuKajuSaveFile.ShityuSyubetsu.MON_Middle, ClsShityuKajuSaveFile.ShityuSyubetsu.MON_BothEnds
                    Dim shisenH = .ShisenHorizontal
                    kekkao.shisenBFTensionHor = (kekkao.SHXB + .ShityuBFWindPressSI * .ShityuYokoJyuhuMenseki * .ShityuHeight) / Math.Sin(.ShisenSetKakudoHorizontalRad)
                    kekkap.shisenBFTensionHor = (kekkap.SHXB + .ShityuBFWindPressCGS * .ShityuYokoJyuhuMenseki * .ShityuHeight) / Math.Sin(.ShisenSetKakudoHorizontalRad)

                    kekkao.shisenBFAnritsuHor = MathSn.MyRoundDown(CDbl(shisenH.切断荷重_SI * .ShisenHorMonShisenJyousuu) / kekkao.shisenBFTensionHor, 2, False, "")
                    kekkao.shisenBFHorResult = kekkao.shisenBFAnritsuHor > CDbl(.ShisenAnzenritsu)
                    kekkap.shisenBFAnritsuHor = MathSn.MyRoundDown(CDbl(shisenH.切断荷重_CGS * 1000 * .ShisenHorMonShisenJyousuu) / kekkap.shisenBFTensionHor, 2, False, "")
                    kekkap.shisenBFHorResult = kekkap.shisenBFAnritsuHor > CDbl(.ShisenAnzenritsu)
            End Select
        End With
        g_sShityuKekkaSI = kekkao
        g_sshityukekkaCGS = kekkap
    End Sub

    ''' <summary>
    ''' Axial load and stress on the NtTower for the Sagyou case. The stress goes through
    ''' MathSn.MyRoundDown with 2 digits for SI and 1 for CGS, then must be strictly below
    ''' ShityuPermitCompressOuryokuSI or ShityuPermitCompressOuryokuCGS.
    ''' </summary>
    Private Sub CalcShityuuKyoudoSagyou()
        Dim shijikiWeight_SI, up, across1, shityuWeight_SI, up2, across2 As Double
        Dim shityuuStBunKajyuu1_CGS, shityuuStKajyuu2_CGS, complessOuryoku1_CGS, KUDOUKAJYUU2_CGS As Double

        Dim kekkao = g_sShityuKekkaSI, kekkap = g_sshityukekkaCGS
        With g_sShityuKyoudJoken
            Dim shityuType = .ShityuType

            Select Case g_sShityuJoken.SS
                Case ClsShityuKajuSaveFile.ShityuSyubetsu.A_BothEnds
                    ' The SI branch converts ShityuWeight and ShityuShijikiWeight with kgf_to_Kw.
                    ' The CGS lines use the stored values.
                    shityuWeight_SI = CDbl(ConvertSn.TaniTrans(CDec(shityuType.ShityuWeight), ConvertSn.TaniTrans_Type.kgf_to_Kw))
                    shijikiWeight_SI = CDbl(ConvertSn.TaniTrans(CDec(.ShityuShijikiWeight), ConvertSn.TaniTrans_Type.kgf_to_Kw))
                    ' The vertical part, which includes SHYSE / tan of the Shisen angle, is
                    ' divided by 2·cos(half tower angle). The horizontal part is divided by
                    ' sin(half angle). With a 60° half angle, 2·cos is exactly 1.
                    up = (kekkao.SVS + shityuWeight_SI * .ShityuHeight + shijikiWeight_SI + kekkao.SHYSE / Math.Tan(.ShisenSetKakudoVerticalRad)) / (2 * Math.Cos(.NtTowerAHalfTyoukakuRad))
                    across1 = (kekkao.SHX + .ShityuSGWindPressSI * .ShityuYokoJyuhuMenseki * .ShityuHeight) / Math.Sin(.NtTowerAHalfTyoukakuRad)
                    kekkao.shityuuSGAssyukuKajyuu = up + across1

                    up2 = (kekkap.SVS + shityuType.ShityuWeight * .ShityuHeight + .ShityuShijikiWeight + kekkap.SHYSE / Math.Tan(.ShisenSetKakudoVerticalRad)) / (2 * Math.Cos(.NtTowerAHalfTyoukakuRad))
                    across2 = (kekkap.SHX + .ShityuSGWindPressCGS * .ShityuYokoJyuhuMenseki * .ShityuHeight) / Math.Sin(.NtTowerAHalfTyoukakuRad)
                    kekkap.shityuuSGAssyukuKajyuu = up2 + across2

                    ' The SI stress multiplies by 1000 and divides the area by 100, a net factor
                    ' of 10. The CGS line divides by the area alone.
                    kekkao.shityuuSGAssyukuOuryoku = CDbl(.NtTowerZakutsuKeisuu * kekkao.shityuuSGAssyukuKajyuu * 1000 / (.NtTowerDanmenseki * 100))
                    kekkap.shityuuSGAssyukuOuryoku = CDbl(.NtTowerZakutsuKeisuu * kekkap.shityuuSGAssyukuKajyuu / .NtTowerDanmenseki)
                    kekkao.shityuuSGResult = MathSn.MyRoundDown(kekkao.shityuuSGAssyukuOuryoku, 2, False, "") < CDbl(shityuType.ShityuPermitCompressOuryokuSI)
                    kekkap.shityuuSGResult = MathSn.MyRoundDown(kekkap.shityuuSGAssyukuOuryoku, 1, False, "") < shityuType.ShityuPermitCompressOuryokuCGS
                Case ClsShityuKajuSaveFile.ShityuSyubetsu.MON_Middle, ClsShityuKajuSaveFile.ShityuSyubetsu.MON_BothEnds
                    ' complessOuryoku1_CGS holds ShityuWeight × ShityuHeight, which the next line
                    ' converts for SI with kgf_to_Kw.
                    complessOuryoku1_CGS = CDbl(.ShityuType.ShityuWeight * .ShityuHeight)
                    KUDOUKAJYUU2_CGS = ConvertSn.TaniTrans(complessOuryoku1_CGS, ConvertSn.TaniTrans_Type.kgf_to_Kw)
                    ' The Kasagi weight is UnitWeight × KasagiAllLength/100 plus the support
                    ' weight, and only half of it enters the load. The vertical Shisen term uses
                    ' the no-wind tension; the horizontal term uses the Sagyou tension, which
                    ' includes wind.
                    shityuuStBunKajyuu1_CGS = .Kasagi.UnitWeight * (.KasagiAllLength / 100) + .ShityuShijikiWeight
                    shityuuStKajyuu2_CGS = ConvertSn.TaniTrans(shityuuStBunKajyuu1_CGS, ConvertSn.TaniTrans_Type.kgf_to_Kw)
                    kekkao.shityuuSGAssyukuKajyuu = kekkao.kasagiRvQv + KUDOUKAJYUU2_CGS + shityuuStKajyuu2_CGS / 2 + kekkao.shisenSGTensionVerNonWindPress * Math.Cos(.ShisenSetKakudoVerticalRad) + kekkao.shisenSGTensionHor * Math.Cos(.ShisenSetKakudoHorizontalRad)
                    kekkap.shityuuSGAssyukuKajyuu = kekkap.kasagiRvQv + complessOuryoku1_CGS + shityuuStBunKajyuu1_CGS / 2 + kekkap.shisenSGTensionVerNonWindPress * Math.Cos(.ShisenSetKakudoVerticalRad) + kekkap.shisenSGTensionHor * Math.Cos(.ShisenSetKakudoHorizontalRad)
                    ' ·10 here gives the same net SI scaling as the 1000/(area·100) form in the
                    ' A_BothEnds branch.
                    kekkao.shityuuSGAssyukuOuryoku = .NtTowerZakutsuKeisuu * kekkao.shityuuSGAssyukuKajyuu / (.NtTowerDanmenseki) * 10
                    kekkap.shityuuSGAssyukuOuryoku = .NtTowerZakutsuKeisuu * kekkap.shityuuSGAssyukuKajyuu / .NtTowerDanmenseki
                    kekkao.shityuuSGResult = MathSn.MyRoundDown(kekkao.shityuuSGAssyukuOuryoku, 2, False, "") < CDbl(shityuType.ShityuPermitCompressOuryokuSI)
                    kekkap.shityuuSGResult = MathSn.MyRoundDown(kekkap.shityuuSGAssyukuOuryoku, 1, False, "") < shityuType.ShityuPermitCompressOuryokuCGS

            End Select
        End With
        g_sShityuKekkaSI = kekkao
        g_sshityukekkaCGS = kekkap
    End Sub

    ''' <summary>
    ''' NtTower stress for the Bouhuu case. It adds an axial term, coefficient × load / area, to a
    ''' bending term, moment / NtTowerDanmenKeisuu. Pass flags use the same rounding and strict
    ''' comparison as the Sagyou check.
    ''' </summary>
    Private Sub CalcShityuuKyoudoBouhuu()
        Dim shijikiWeight_SI, kudouKajyuu1_SI, shisenN1, assyukuOuryoku_SI, kudouKajyuu1_CGS, shisenN2, assyukuOuryoku_CGS As Double
        Dim shityuuKajyuu1_CGS_kgf, shityuuKajyuu1_CGS_kw As Double
        Dim doutyou1, kudouKajyuu2_SI, sudeFuhuMoment_SI As Double
        Dim doutyou1_CGS, kudouKajyuu2_CGS, sudeFuhuMoment_CGS As Double

        Dim kekkao = g_sShityuKekkaSI, kekkap = g_sshityukekkaCGS

        With g_sShityuKyoudJoken
            Dim shityuType = .ShityuType

            Select Case g_sShityuJoken.SS
                Case ClsShityuKajuSaveFile.ShityuSyubetsu.A_BothEnds
                    ' The moment is BF pressure × YokoJyuhuMenseki × ShityuHeight²/8;
                    ' pressure·area = 1 and a height of 4 give 2. The CGS moment is multiplied by
                    ' 100.
                    kekkao.shityuuBFMageMoment = (CDbl(.ShityuBFWindPressSI * .ShityuYokoJyuhuMenseki)) * (CDbl(.ShityuHeight) ^ 2) / 8
                    kekkap.shityuuBFMageMoment = (CDbl(.ShityuBFWindPressCGS * .ShityuYokoJyuhuMenseki)) * (CDbl(.ShityuHeight) ^ 2) / 8 * 100
                    '++++++++++++++++++++++++++++++++++++++'
                    shijikiWeight_SI = CDbl(ConvertSn.TaniTrans(CDec(.ShityuShijikiWeight), ConvertSn.TaniTrans_Type.kgf_to_N))
                    ' The support weight (converted above with kgf_to_N) is added as half its
                    ' value, and SVSB is scaled by 1000 beside it. The horizontal term uses SHXB
                    ' with BF wind, divided by sin(half angle).
                    kudouKajyuu1_SI = (kekkao.SVSB * 1000 + shijikiWeight_SI / 2) / (2 * Math.Cos(.NtTowerAHalfTyoukakuRad))
                    shisenN1 = (kekkao.SHXB + .ShityuBFWindPressSI * .ShityuYokoJyuhuMenseki * .ShityuHeight) / Math.Sin(.NtTowerAHalfTyoukakuRad) * 1000
                    assyukuOuryoku_SI = .NtTowerZakutsuKeisuu * (kudouKajyuu1_SI + shisenN1) / (.NtTowerDanmenseki * 100) + kekkao.shityuuBFMageMoment * 1000 / (.NtTowerDanmenKeisuu)
                    kekkao.shityuuBFAssyukuOuryoku = assyukuOuryoku_SI
                    '++++++++++++++++++++++++++++++++++++++'

                    kudouKajyuu1_CGS = (kekkap.SVSB + .ShityuShijikiWeight / 2) / (2 * Math.Cos(.NtTowerAHalfTyoukakuRad))
                    shisenN2 = (kekkap.SHXB + .ShityuBFWindPressCGS * .ShityuYokoJyuhuMenseki * .ShityuHeight) / Math.Sin(.NtTowerAHalfTyoukakuRad)
                    assyukuOuryoku_CGS = .NtTowerZakutsuKeisuu * (kudouKajyuu1_CGS + shisenN2) / .NtTowerDanmenseki + kekkap.shityuuBFMageMoment / .NtTowerDanmenKeisuu
                    kekkap.shityuuBFAssyukuOuryoku = assyukuOuryoku_CGS
                    kekkao.shityuuBFResult = MathSn.MyRoundDown(kekkao.shityuuBFAssyukuOuryoku, 2, False, "") < CDbl(shityuType.ShityuPermitCompressOuryokuSI)
                    kekkap.shityuuBFResult = MathSn.MyRoundDown(kekkap.shityuuBFAssyukuOuryoku, 1, False, "") < shityuType.ShityuPermitCompressOuryokuCGS
                Case ClsShityuKajuSaveFile.ShityuSyubetsu.MON_Middle, ClsShityuKajuSaveFile.ShityuSyubetsu.MON_BothEnds
                    ' The vertical load applies the Kasagi reaction ratio to SVSB instead of SVS.
                    kekkao.shityuuBFSuityokuKajyuu = (.KasagiShijikiSetPointLarge * kekkao.SVSB) / .KasagiShijitenLength
                    kekkap.shityuuBFSuityokuKajyuu = (.KasagiShijikiSetPointLarge * kekkap.SVSB) / .KasagiShijitenLength


                    kekkao.shityuuBFMageMoment = (CDbl(.ShityuBFWindPressSI * .ShityuYokoJyuhuMenseki)) * (CDbl(.ShityuHeight) ^ 2) / 8
                    kekkap.shityuuBFMageMoment = (CDbl(.ShityuBFWindPressCGS * .ShityuYokoJyuhuMenseki)) * (CDbl(.ShityuHeight) ^ 2) / 8
                    kekkap.shityuuBFMageMoment = kekkap.shityuuBFMageMoment * 100

                    ' The Kasagi weight is UnitWeight × KasagiAllLength × 0.01 plus the support
                    ' weight, the same sum as in the Sagyou MON branch. Half of it is added to
                    ' each load.
                    shityuuKajyuu1_CGS_kgf = CDbl(.Kasagi.UnitWeight * .KasagiAllLength) * 0.01 + .ShityuShijikiWeight
                    shityuuKajyuu1_CGS_kw = ConvertSn.TaniTrans(shityuuKajyuu1_CGS_kgf, ConvertSn.TaniTrans_Type.kgf_to_Kw)
                    doutyou1 = CDbl(.NtTowerZakutsuKeisuu / .NtTowerDanmenseki)
                    kudouKajyuu2_SI = kekkao.shityuuBFSuityokuKajyuu + kekkao.shisenBFTensionHor * Math.Cos(.ShisenSetKakudoHorizontalRad) + shityuuKajyuu1_CGS_kw / 2
                    sudeFuhuMoment_SI = (kekkao.shityuuBFMageMoment * 1000 / (.NtTowerDanmenKeisuu))
                    ' The SI axial term is scaled by 10 before the moment term, which is itself
                    ' scaled by 1000, is added.
                    kekkao.shityuuBFAssyukuOuryoku = (doutyou1 * kudouKajyuu2_SI * 10) + sudeFuhuMoment_SI

                    doutyou1_CGS = CDbl(.NtTowerZakutsuKeisuu / .NtTowerDanmenseki)
                    kudouKajyuu2_CGS = kekkap.shityuuBFSuityokuKajyuu + kekkap.shisenBFTensionHor * Math.Cos(.ShisenSetKakudoHorizontalRad) + (shityuuKajyuu1_CGS_kgf / 2)
                    sudeFuhuMoment_CGS = (kekkap.shityuuBFMageMoment / (.NtTowerDanmenKeisuu))
                    kekkap.shityuuBFAssyukuOuryoku = (doutyou1_CGS * kudouKajyuu2_CGS) + sudeFuhuMoment_CGS
                    kekkao.shityuuBFResult = MathSn.MyRoundDown(kekkao.shityuuBFAssyukuOuryoku, 2, False, "") < CDbl(shityuType.ShityuPermitCompressOuryokuSI)
                    kekkap.shityuuBFResult = MathSn.MyRoundDown(kekkap.shityuuBFAssyukuOuryoku, 1, False, "") < shityuType.ShityuPermitCompressOuryokuCGS
            End Select
        End With
        ' Both results are written back together at the end, as in the other checks.
        g_sShityuKekkaSI = kekkao
        g_sshityukekkaCGS = kekkap
    End Sub

End Module
