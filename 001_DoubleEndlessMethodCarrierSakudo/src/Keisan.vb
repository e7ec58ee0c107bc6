''' <summary>
''' Computes a chain of figures for the longest span, each in two rows (row 0 CGS, row 1 SI), and
''' tests four ratios of a 切断荷重 to a computed load against limits in SekkeiJokendt. It also fills a
''' 20-point profile table pair, one clearance row per KenKeidt entry, and a final PS figure. Inputs
''' come from the shared tables Keidt, SekkeiJokendt, cmbWiredt and KenKeidt and the counts
''' intSakudoSu and intRikakuSu. Outputs go to WireRikakuResult, sWireSenkeiKekkadt_CGS/SI and
''' sWireRikakuKekkadt_CGS/SI, which are reset and rebuilt column by column on every call. Each
''' formula reads columns filled earlier, so steps cannot be reordered freely, and cmbWiredt rows 0
''' to 3 must all exist.
''' </summary>
Module Keisan
    ''' <summary>
    ''' Returns 0 until a check fails or the run ends: 1 when SF2 fails, 2 when a clearance C1 is
    ''' negative, 4 for SF6, 5 for SF5, 3 for SF4, and 6 when every check passes. The checks run in
    ''' that order. The L6 exit and the error handler return 0. Each early exit leaves later
    ''' columns and tables unbuilt, so callers must read the return code before reading results. Row
    ''' 0 of every result holds the CGS figures and row 1 the SI figures.
    ''' </summary>
    Public Function WireKeisanKekka(ByRef strMsg As String) As Integer
        ' Any runtime error jumps to the handler, including a Decimal column that cannot hold an
        ' infinite or NaN result. The handler returns 0 with the error text in strMsg.
        On Error GoTo DoubleEndlessPlus_WireKeisanKekka_Error
        ' The wait cursor is set back to the default on every exit below, including the error
        ' handler.
        Windows.Forms.Cursor.Current = Cursors.WaitCursor

        Dim i As Integer = 0
        ' Starting at 0 means the L6 exit, which only sets strMsg, returns 0.
        WireKeisanKekka = 0
        ' Reset drops every column and row left by the previous call, so each Columns.Add below
        ' starts fresh; without it the first Add would fail on a duplicate column name.
        WireRikakuResult.Reset()
        ' Both rows must exist before any column is added, because every assignment indexes
        ' Rows(0) and Rows(1). A column added later starts as DBNull in both rows until assigned.
        WireRikakuResult.Rows.Add()
        WireRikakuResult.Rows.Add()

        ' NO1 holds the 1-based number of the chosen span; it starts at span 1 and the search loop
        ' may overwrite it.
        WireRikakuResult.Columns.Add("NO1", GetType(System.Decimal))
        WireRikakuResult.Rows(0)("NO1") = 1
        WireRikakuResult.Rows(1)("NO1") = 1

        WireRikakuResult.Columns.Add("L3", GetType(System.Decimal))
        ' Span 1 seeds the search. Both unit rows take the same Keidt values, so L3 and ARUFA do
        ' not differ between rows.
        WireRikakuResult.Rows(0)("L3") = Keidt.Rows(0)("径間長L")
        WireRikakuResult.Rows(1)("L3") = Keidt.Rows(0)("径間長L")
        WireRikakuResult.Columns.Add("ARUFA", GetType(System.Decimal))
        WireRikakuResult.Rows(0)("ARUFA") = Keidt.Rows(0)("仰角α")
        WireRikakuResult.Rows(1)("ARUFA") = Keidt.Rows(0)("仰角α")

        ' With a single span the search is skipped and span 1 stays chosen. Keidt needs at least
        ' intSakudoSu rows.
        If intSakudoSu <> 1 Then
            For i = 1 To intSakudoSu - 1 Step 1

                ' A strict greater-than keeps the earliest span on ties. Example: lengths 80, 120,
                ' 120 select span 2 (NO1 = 2), and that span's angle replaces ARUFA.
                If Keidt.Rows(i)("径間長L") > WireRikakuResult.Rows(0)("L3") Then
                    WireRikakuResult.Rows(0)("L3") = Keidt.Rows(i)("径間長L")
                    WireRikakuResult.Rows(1)("L3") = Keidt.Rows(i)("径間長L")
                    WireRikakuResult.Rows(0)("ARUFA") = Keidt.Rows(i)("仰角α")
                    WireRikakuResult.Rows(1)("ARUFA") = Keidt.Rows(i)("仰角α")
                    WireRikakuResult.Rows(0)("NO1") = i + 1
                    WireRikakuResult.Rows(1)("NO1") = i + 1
                End If
            Next i
        End If


        WireRikakuResult.Columns.Add("ARUFA1", GetType(System.Decimal))
        ' Degrees to radians with the sign dropped, so a negative angle gives the same results as
        ' a positive one from here on. Example: ARUFA = -30 gives 0.5236.
        WireRikakuResult.Rows(0)("ARUFA1") = Math.Abs(WireRikakuResult.Rows(0)("ARUFA") * Math.PI / 180)
        WireRikakuResult.Rows(1)("ARUFA1") = Math.Abs(WireRikakuResult.Rows(1)("ARUFA") * Math.PI / 180)


        WireRikakuResult.Columns.Add("L4", GetType(System.Decimal))
        ' Length along the incline. Example: L3 = 100 and ARUFA1 = 0.5236 (30°) give 100 / 0.8660
        ' = 115.47.
        WireRikakuResult.Rows(0)("L4") = WireRikakuResult.Rows(0)("L3") / Math.Cos(WireRikakuResult.Rows(0)("ARUFA1"))
        WireRikakuResult.Rows(1)("L4") = WireRikakuResult.Rows(1)("L3") / Math.Cos(WireRikakuResult.Rows(1)("ARUFA1"))


        WireRikakuResult.Columns.Add("BETA", GetType(System.Decimal))
        ' BETA = 1 + (8/3)·S²·cos⁴α, with S read from the matching unit row of SekkeiJokendt.
        ' Example: S = 0.05, α = 0 gives 1 + 2.6667 × 0.0025 = 1.00667.
        WireRikakuResult.Rows(0)("BETA") = 1 + 16 / 6 * SekkeiJokendt.Rows(0)("S") ^ 2 * Math.Cos(WireRikakuResult.Rows(0)("ARUFA1")) ^ 4
        WireRikakuResult.Rows(1)("BETA") = 1 + 16 / 6 * SekkeiJokendt.Rows(1)("S") ^ 2 * Math.Cos(WireRikakuResult.Rows(1)("ARUFA1")) ^ 4

        WireRikakuResult.Columns.Add("L5", GetType(System.Decimal))
        ' L5 = BETA × L4; it feeds WS1, LK1, WSSAKU, WSCHU, WS11 and OPT.
        WireRikakuResult.Rows(0)("L5") = WireRikakuResult.Rows(0)("BETA") * WireRikakuResult.Rows(0)("L4")
        WireRikakuResult.Rows(1)("L5") = WireRikakuResult.Rows(1)("BETA") * WireRikakuResult.Rows(1)("L4")


        WireRikakuResult.Columns.Add("W1M", GetType(System.Decimal))
        ' cmbWiredt row 0 supplies W1M here and also the 計算断面積, 弾性係数 and 切断荷重 used for DELE and
        ' SF2.
        WireRikakuResult.Rows(0)("W1M") = cmbWiredt.Rows(0)("単位重量_CGS") 'W1i
        WireRikakuResult.Rows(1)("W1M") = cmbWiredt.Rows(0)("単位重量_SI")
        WireRikakuResult.Columns.Add("WS1", GetType(System.Decimal))
        ' WS1 = unit weight × L5, the weight over the whole length.
        WireRikakuResult.Rows(0)("WS1") = WireRikakuResult.Rows(0)("W1M") * WireRikakuResult.Rows(0)("L5")
        WireRikakuResult.Rows(1)("WS1") = WireRikakuResult.Rows(1)("W1M") * WireRikakuResult.Rows(1)("L5")

        WireRikakuResult.Columns.Add("FAI0", GetType(System.Decimal))
        ' FAI0 = √(1 + (4S + tan α)²) / (8S). TMAX0, TWSAKU and TWCHU all multiply a weight by it.
        ' Example: S = 0.05, α = 0 gives √1.04 / 0.4 = 2.5495.
        WireRikakuResult.Rows(0)("FAI0") = (Math.Sqrt(1 + (4 * SekkeiJokendt.Rows(0)("S") + Math.Tan(WireRikakuResult.Rows(0)("ARUFA1"))) ^ 2) / 8 / SekkeiJokendt.Rows(0)("S"))
        WireRikakuResult.Rows(1)("FAI0") = (Math.Sqrt(1 + (4 * SekkeiJokendt.Rows(1)("S") + Math.Tan(WireRikakuResult.Rows(1)("ARUFA1"))) ^ 2) / 8 / SekkeiJokendt.Rows(1)("S"))

        WireRikakuResult.Columns.Add("TMAX0", GetType(System.Decimal))
        ' TMAX0 = FAI0 × WS1; T1 later subtracts it from TMAX1.
        WireRikakuResult.Rows(0)("TMAX0") = WireRikakuResult.Rows(0)("FAI0") * WireRikakuResult.Rows(0)("WS1")
        WireRikakuResult.Rows(1)("TMAX0") = WireRikakuResult.Rows(1)("FAI0") * WireRikakuResult.Rows(1)("WS1")

        WireRikakuResult.Columns.Add("WWSAKU", GetType(System.Decimal))
        ' Resultant √(W1M² + (c·径·0.001)²) of the unit weight and a term proportional to 径, with c
        ' = 20.292352638260773 in the CGS row and 0.199 in the SI row.
        WireRikakuResult.Rows(0)("WWSAKU") = Math.Sqrt((WireRikakuResult.Rows(0)("W1M") ^ 2) + (20.292352638260773 * cmbWiredt.Rows(0)("径") * 0.001) ^ 2)
        WireRikakuResult.Rows(1)("WWSAKU") = Math.Sqrt((WireRikakuResult.Rows(1)("W1M") ^ 2) + (0.199 * cmbWiredt.Rows(0)("径") * 0.001) ^ 2)
        WireRikakuResult.Columns.Add("WWCHU", GetType(System.Decimal))
        ' Same resultant as WWSAKU with the weight raised by 5% (1.05 × W1M); only the WSCHU
        ' branch uses it.
        WireRikakuResult.Rows(0)("WWCHU") = Math.Sqrt((1.05 * WireRikakuResult.Rows(0)("W1M")) ^ 2 + (20.292352638260773 * cmbWiredt.Rows(0)("径") * 0.001) ^ 2)
        WireRikakuResult.Rows(1)("WWCHU") = Math.Sqrt((1.05 * WireRikakuResult.Rows(1)("W1M")) ^ 2 + (0.199 * cmbWiredt.Rows(0)("径") * 0.001) ^ 2)


        WireRikakuResult.Columns.Add("P1N", GetType(System.Decimal))
        ' P1N copies P1 per unit row, so the two rows may hold independently entered figures.
        WireRikakuResult.Rows(0)("P1N") = SekkeiJokendt.Rows(0)("P1")
        WireRikakuResult.Rows(1)("P1N") = SekkeiJokendt.Rows(1)("P1")

        WireRikakuResult.Columns.Add("P9N", GetType(System.Decimal))
        ' P9N is filled from P3 and P8N from P2. PCHU later applies IDK to P1N + P9N but only 1.05
        ' to P8N, so swapping these two sources changes PCHU.
        WireRikakuResult.Rows(0)("P9N") = SekkeiJokendt.Rows(0)("P3")
        WireRikakuResult.Rows(1)("P9N") = SekkeiJokendt.Rows(1)("P3")

        WireRikakuResult.Columns.Add("P8N", GetType(System.Decimal))
        WireRikakuResult.Rows(0)("P8N") = SekkeiJokendt.Rows(0)("P2")
        WireRikakuResult.Rows(1)("P8N") = SekkeiJokendt.Rows(1)("P2")

        WireRikakuResult.Columns.Add("W23N", GetType(System.Decimal))
        ' W23N sums the unit weights of cmbWiredt rows 1 and 2; the same two rows give the 径 sum
        ' in D23N.
        WireRikakuResult.Rows(0)("W23N") = cmbWiredt.Rows(1)("単位重量_CGS") + cmbWiredt.Rows(2)("単位重量_CGS")
        WireRikakuResult.Rows(1)("W23N") = cmbWiredt.Rows(1)("単位重量_SI") + cmbWiredt.Rows(2)("単位重量_SI")

        WireRikakuResult.Columns.Add("LK1", GetType(System.Decimal))
        ' LK1 is half of L5 and scales W23N and D23N inside PSAKU and PCHU.
        WireRikakuResult.Rows(0)("LK1") = WireRikakuResult.Rows(0)("L5") / 2
        WireRikakuResult.Rows(1)("LK1") = WireRikakuResult.Rows(1)("L5") / 2


        WireRikakuResult.Columns.Add("WP1N", GetType(System.Decimal))
        ' The scale differs per row: CGS multiplies P1 by 0.001, SI by 0.1. Example: P1N = 500
        ' gives 0.5 and 50.
        WireRikakuResult.Rows(0)("WP1N") = WireRikakuResult.Rows(0)("P1N") * 0.001
        WireRikakuResult.Rows(1)("WP1N") = WireRikakuResult.Rows(1)("P1N") * 0.1

        WireRikakuResult.Columns.Add("D23N", GetType(System.Decimal))
        ' Same per-row constants as WWSAKU, applied to the summed 径 of rows 1 and 2.
        WireRikakuResult.Rows(0)("D23N") = 20.292352638260773 * (cmbWiredt.Rows(1)("径") + cmbWiredt.Rows(2)("径")) * 0.001
        WireRikakuResult.Rows(1)("D23N") = 0.199 * (cmbWiredt.Rows(1)("径") + cmbWiredt.Rows(2)("径")) * 0.001

        WireRikakuResult.Columns.Add("PSAKU", GetType(System.Decimal))
        ' PSAKU = √(V² + H²). V adds P1N, P9N, P8N and W23N·LK1; H = 16.9·(WP1N + Ar) + 22·Ah +
        ' D23N·LK1 here. The SI row uses 0.166 and 0.216 instead, so each row is computed from its
        ' own inputs, not converted from the other.
        WireRikakuResult.Rows(0)("PSAKU") = Math.Sqrt((WireRikakuResult.Rows(0)("P1N") + WireRikakuResult.Rows(0)("P9N") + WireRikakuResult.Rows(0)("P8N") + WireRikakuResult.Rows(0)("W23N") * WireRikakuResult.Rows(0)("LK1")) ^ 2 + (16.9 * (WireRikakuResult.Rows(0)("WP1N") + SekkeiJokendt.Rows(0)("Ar")) + 22 * SekkeiJokendt.Rows(0)("Ah") + WireRikakuResult.Rows(0)("D23N") * WireRikakuResult.Rows(0)("LK1")) ^ 2)
        WireRikakuResult.Rows(1)("PSAKU") = Math.Sqrt((WireRikakuResult.Rows(1)("P1N") + WireRikakuResult.Rows(1)("P9N") + WireRikakuResult.Rows(1)("P8N") + WireRikakuResult.Rows(1)("W23N") * WireRikakuResult.Rows(1)("LK1")) ^ 2 + (0.166 * (WireRikakuResult.Rows(1)("WP1N") + SekkeiJokendt.Rows(1)("Ar")) + 0.216 * SekkeiJokendt.Rows(1)("Ah") + WireRikakuResult.Rows(1)("D23N") * WireRikakuResult.Rows(1)("LK1")) ^ 2)

        WireRikakuResult.Columns.Add("IDK", GetType(System.Decimal))
        ' IDK = 1.05 × (1 + 0.6·uv/60). Example: uv = 60 gives 1.68 and uv = 0 gives 1.05.
        WireRikakuResult.Rows(0)("IDK") = 1.05 * (1 + 0.6 * (SekkeiJokendt.Rows(0)("uv") / 60))
        WireRikakuResult.Rows(1)("IDK") = 1.05 * (1 + 0.6 * (SekkeiJokendt.Rows(1)("uv") / 60))

        WireRikakuResult.Columns.Add("PCHU", GetType(System.Decimal))
        ' Built like PSAKU except the vertical part: IDK multiplies P1N + P9N and 1.05 multiplies
        ' P8N + W23N·LK1. Example: IDK = 1.68, P1N + P9N = 10 and P8N + W23N·LK1 = 4 give V = 16.8
        ' + 4.2 = 21.
        WireRikakuResult.Rows(0)("PCHU") = Math.Sqrt((WireRikakuResult.Rows(0)("IDK") * (WireRikakuResult.Rows(0)("P1N") + WireRikakuResult.Rows(0)("P9N")) + 1.05 * (WireRikakuResult.Rows(0)("P8N") + WireRikakuResult.Rows(0)("W23N") * WireRikakuResult.Rows(0)("LK1"))) ^ 2 + (16.9 * (WireRikakuResult.Rows(0)("WP1N") + SekkeiJokendt.Rows(0)("Ar")) + 22 * SekkeiJokendt.Rows(0)("Ah") + WireRikakuResult.Rows(0)("D23N") * WireRikakuResult.Rows(0)("LK1")) ^ 2)
        WireRikakuResult.Rows(1)("PCHU") = Math.Sqrt((WireRikakuResult.Rows(1)("IDK") * (WireRikakuResult.Rows(1)("P1N") + WireRikakuResult.Rows(1)("P9N")) + 1.05 * (WireRikakuResult.Rows(1)("P8N") + WireRikakuResult.Rows(1)("W23N") * WireRikakuResult.Rows(1)("LK1"))) ^ 2 + (0.166 * (WireRikakuResult.Rows(1)("WP1N") + SekkeiJokendt.Rows(1)("Ar")) + 0.216 * SekkeiJokendt.Rows(1)("Ah") + WireRikakuResult.Rows(1)("D23N") * WireRikakuResult.Rows(1)("LK1")) ^ 2)

        WireRikakuResult.Columns.Add("WSSAKU", GetType(System.Decimal))
        ' WSSAKU = WWSAKU × L5, the resultant weight over the whole length.
        WireRikakuResult.Rows(0)("WSSAKU") = WireRikakuResult.Rows(0)("WWSAKU") * WireRikakuResult.Rows(0)("L5")
        WireRikakuResult.Rows(1)("WSSAKU") = WireRikakuResult.Rows(1)("WWSAKU") * WireRikakuResult.Rows(1)("L5")

        WireRikakuResult.Columns.Add("TWSAKU", GetType(System.Decimal))
        ' TWSAKU = WSSAKU × FAI0; DELE subtracts it from TMAX1.
        WireRikakuResult.Rows(0)("TWSAKU") = WireRikakuResult.Rows(0)("WSSAKU") * WireRikakuResult.Rows(0)("FAI0")
        WireRikakuResult.Rows(1)("TWSAKU") = WireRikakuResult.Rows(1)("WSSAKU") * WireRikakuResult.Rows(1)("FAI0")

        WireRikakuResult.Columns.Add("NSAKU", GetType(System.Decimal))
        ' NSAKU is the ratio of PSAKU to WSSAKU; it drives ZSAKU and later OTANS.
        WireRikakuResult.Rows(0)("NSAKU") = WireRikakuResult.Rows(0)("PSAKU") / WireRikakuResult.Rows(0)("WSSAKU")
        WireRikakuResult.Rows(1)("NSAKU") = WireRikakuResult.Rows(1)("PSAKU") / WireRikakuResult.Rows(1)("WSSAKU")

        WireRikakuResult.Columns.Add("ZSAKU", GetType(System.Decimal))
        ' ZSAKU = (1 + n) / √(1 + 3n + 3n²). Example: n = 0 gives 1 and n = 1 gives 2 / √7 =
        ' 0.756; as n grows the value tends to 1/√3 ≈ 0.577.
        WireRikakuResult.Rows(0)("ZSAKU") = (1 + WireRikakuResult.Rows(0)("NSAKU")) / Math.Sqrt(1 + (3 * WireRikakuResult.Rows(0)("NSAKU")) + (3 * WireRikakuResult.Rows(0)("NSAKU") ^ 2))
        WireRikakuResult.Rows(1)("ZSAKU") = (1 + WireRikakuResult.Rows(1)("NSAKU")) / Math.Sqrt(1 + (3 * WireRikakuResult.Rows(1)("NSAKU")) + (3 * WireRikakuResult.Rows(1)("NSAKU") ^ 2))

        WireRikakuResult.Columns.Add("SSAKU", GetType(System.Decimal))
        ' SSAKU = S × ZSAKU.
        WireRikakuResult.Rows(0)("SSAKU") = SekkeiJokendt.Rows(0)("S") * WireRikakuResult.Rows(0)("ZSAKU")
        WireRikakuResult.Rows(1)("SSAKU") = SekkeiJokendt.Rows(1)("S") * WireRikakuResult.Rows(1)("ZSAKU")

        WireRikakuResult.Columns.Add("MSAKU", GetType(System.Decimal))
        ' Same form as FAI0 with SSAKU in place of S.
        WireRikakuResult.Rows(0)("MSAKU") = Math.Sqrt(1 + (4 * WireRikakuResult.Rows(0)("SSAKU") + Math.Tan(WireRikakuResult.Rows(0)("ARUFA1"))) ^ 2) / (8 * WireRikakuResult.Rows(0)("SSAKU"))
        WireRikakuResult.Rows(1)("MSAKU") = Math.Sqrt(1 + (4 * WireRikakuResult.Rows(1)("SSAKU") + Math.Tan(WireRikakuResult.Rows(1)("ARUFA1"))) ^ 2) / (8 * WireRikakuResult.Rows(1)("SSAKU"))


        WireRikakuResult.Columns.Add("TMAX1", GetType(System.Decimal))
        ' TMAX1 = (WSSAKU + PSAKU) × MSAKU; it feeds DELE and T1.
        WireRikakuResult.Rows(0)("TMAX1") = (WireRikakuResult.Rows(0)("WSSAKU") + WireRikakuResult.Rows(0)("PSAKU")) * WireRikakuResult.Rows(0)("MSAKU")
        WireRikakuResult.Rows(1)("TMAX1") = (WireRikakuResult.Rows(1)("WSSAKU") + WireRikakuResult.Rows(1)("PSAKU")) * WireRikakuResult.Rows(1)("MSAKU")

        WireRikakuResult.Columns.Add("DELE", GetType(System.Decimal))
        ' DELE = (TMAX1 − TWSAKU) / (計算断面積 × 弾性係数). Both rows share 計算断面積 and take their own 弾性係数
        ' column.
        WireRikakuResult.Rows(0)("DELE") = (WireRikakuResult.Rows(0)("TMAX1") - WireRikakuResult.Rows(0)("TWSAKU")) / (cmbWiredt.Rows(0)("計算断面積") * cmbWiredt.Rows(0)("弾性係数_CGS"))
        WireRikakuResult.Rows(1)("DELE") = (WireRikakuResult.Rows(1)("TMAX1") - WireRikakuResult.Rows(1)("TWSAKU")) / (cmbWiredt.Rows(0)("計算断面積") * cmbWiredt.Rows(0)("弾性係数_SI"))

        WireRikakuResult.Columns.Add("Z2", GetType(System.Decimal))
        ' Z2 = 3 / (8·S²·cos⁴α). Example: S = 0.05, α = 0 gives 3 / 0.02 = 150.
        WireRikakuResult.Rows(0)("Z2") = 3 / (8 * SekkeiJokendt.Rows(0)("S") ^ 2 * Math.Cos(WireRikakuResult.Rows(0)("ARUFA1")) ^ 4)
        WireRikakuResult.Rows(1)("Z2") = 3 / (8 * SekkeiJokendt.Rows(1)("S") ^ 2 * Math.Cos(WireRikakuResult.Rows(1)("ARUFA1")) ^ 4)

        WireRikakuResult.Columns.Add("EE", GetType(System.Decimal))
        ' EE = (1 + √(1 + (1 + Z2)·DELE)) / 2; DELE = 0 gives exactly 1. Example: Z2 = 150, DELE =
        ' 0.0004 gives (1 + √1.0604) / 2 = 1.01488.
        WireRikakuResult.Rows(0)("EE") = (1 + Math.Sqrt(1 + (1 + (WireRikakuResult.Rows(0)("Z2"))) * WireRikakuResult.Rows(0)("DELE"))) / 2
        WireRikakuResult.Rows(1)("EE") = (1 + Math.Sqrt(1 + (1 + (WireRikakuResult.Rows(1)("Z2"))) * WireRikakuResult.Rows(1)("DELE"))) / 2

        WireRikakuResult.Columns.Add("L6", GetType(System.Decimal))
        ' L6 = L0 / L3. Example: L0 = 2, L3 = 100 gives 0.02.
        WireRikakuResult.Rows(0)("L6") = (SekkeiJokendt.Rows(0)("L0") / WireRikakuResult.Rows(0)("L3"))
        WireRikakuResult.Rows(1)("L6") = (SekkeiJokendt.Rows(1)("L0") / WireRikakuResult.Rows(1)("L3"))

        '主索最低高さ判定追加
        If WireRikakuResult.Rows(1)("L6") >= 1 Then
            ' Only the SI row's L6 is tested. L6 ≥ 1 would make the 1 − L6 divisor in ED zero or
            ' negative. The return stays 0 here, so the caller gets the same code as for an error,
            ' with strMsg set in both cases.
            strMsg = "離隔計算を続行できません。径間減少量L0を再検討して下さい。"
            Windows.Forms.Cursor.Current = Cursors.Default
            Exit Function
        End If

        WireRikakuResult.Columns.Add("ED", GetType(System.Decimal))
        ' ED = √((1 + Z2·L6) / (1 − L6)). Example: Z2 = 150, L6 = 0.02 gives √(4 / 0.98) = 2.0203.
        WireRikakuResult.Rows(0)("ED") = Math.Sqrt((1 + (WireRikakuResult.Rows(0)("Z2") * WireRikakuResult.Rows(0)("L6"))) / (1 - WireRikakuResult.Rows(0)("L6")))
        WireRikakuResult.Rows(1)("ED") = Math.Sqrt((1 + (WireRikakuResult.Rows(1)("Z2") * WireRikakuResult.Rows(1)("L6"))) / (1 - WireRikakuResult.Rows(1)("L6")))

        WireRikakuResult.Columns.Add("ET", GetType(System.Decimal))
        ' ET = 1 + Z2/2 × 11e-6, without the t factor that ET_2 uses. Example: Z2 = 150 gives
        ' 1.000825.
        WireRikakuResult.Rows(0)("ET") = 1 + (WireRikakuResult.Rows(0)("Z2") / 2) * 11 * 0.000001
        WireRikakuResult.Rows(1)("ET") = 1 + (WireRikakuResult.Rows(1)("Z2") / 2) * 11 * 0.000001


        WireRikakuResult.Columns.Add("E0", GetType(System.Decimal))
        ' E0 is the product of the three factors; it scales both the profile (FF1) and the
        ' clearance figure (FF3). Example: 1.01488 × 2.0203 × 1.000825 ≈ 2.052.
        WireRikakuResult.Rows(0)("E0") = WireRikakuResult.Rows(0)("EE") * WireRikakuResult.Rows(0)("ED") * WireRikakuResult.Rows(0)("ET")
        WireRikakuResult.Rows(1)("E0") = WireRikakuResult.Rows(1)("EE") * WireRikakuResult.Rows(1)("ED") * WireRikakuResult.Rows(1)("ET")

        WireRikakuResult.Columns.Add("HSSAKU", GetType(System.Decimal))
        ' HSSAKU = SSAKU × E0, so MSAKU and HMSAKU differ only through E0.
        WireRikakuResult.Rows(0)("HSSAKU") = SekkeiJokendt.Rows(0)("S") * WireRikakuResult.Rows(0)("ZSAKU") * WireRikakuResult.Rows(0)("E0")
        WireRikakuResult.Rows(1)("HSSAKU") = SekkeiJokendt.Rows(1)("S") * WireRikakuResult.Rows(1)("ZSAKU") * WireRikakuResult.Rows(1)("E0")

        WireRikakuResult.Columns.Add("HMSAKU", GetType(System.Decimal))
        ' Same form as MSAKU with HSSAKU.
        WireRikakuResult.Rows(0)("HMSAKU") = Math.Sqrt(1 + (4 * WireRikakuResult.Rows(0)("HSSAKU") + Math.Tan(WireRikakuResult.Rows(0)("ARUFA1"))) ^ 2) / (8 * WireRikakuResult.Rows(0)("HSSAKU"))
        WireRikakuResult.Rows(1)("HMSAKU") = Math.Sqrt(1 + (4 * WireRikakuResult.Rows(1)("HSSAKU") + Math.Tan(WireRikakuResult.Rows(1)("ARUFA1"))) ^ 2) / (8 * WireRikakuResult.Rows(1)("HSSAKU"))

        WireRikakuResult.Columns.Add("HSAKUTMAX", GetType(System.Decimal))
        ' HSAKUTMAX is the divisor of SF2.
        WireRikakuResult.Rows(0)("HSAKUTMAX") = (WireRikakuResult.Rows(0)("WSSAKU") + WireRikakuResult.Rows(0)("PSAKU")) * WireRikakuResult.Rows(0)("HMSAKU")
        WireRikakuResult.Rows(1)("HSAKUTMAX") = (WireRikakuResult.Rows(1)("WSSAKU") + WireRikakuResult.Rows(1)("PSAKU")) * WireRikakuResult.Rows(1)("HMSAKU")


        '主索安全率計算追加キャレージ運転時
        WireRikakuResult.Columns.Add("T2", GetType(System.Decimal))
        ' T2 holds the same 切断荷重 that SF2 divides, so the result table shows it next to SF2.
        WireRikakuResult.Rows(0)("T2") = cmbWiredt.Rows(0)("切断荷重_CGS")
        WireRikakuResult.Rows(1)("T2") = cmbWiredt.Rows(0)("切断荷重_SI")

        WireRikakuResult.Columns.Add("SF2", GetType(System.Decimal))
        ' SF2 = 切断荷重 of cmbWiredt row 0 / HSAKUTMAX, per unit row.
        WireRikakuResult.Rows(0)("SF2") = cmbWiredt.Rows(0)("切断荷重_CGS") / WireRikakuResult.Rows(0)("HSAKUTMAX")
        WireRikakuResult.Rows(1)("SF2") = cmbWiredt.Rows(0)("切断荷重_SI") / WireRikakuResult.Rows(1)("HSAKUTMAX")

        '主索安全追加
        If WireRikakuResult.Rows(1)("SF2") <= SekkeiJokendt.Rows(0)("主索安全") Then
            ' The SI row is compared with the limit in SekkeiJokendt row 0, and equality also
            ' fails. On this exit, WSCHU and every later column and table stay absent.
            WireKeisanKekka = 1
            Windows.Forms.Cursor.Current = Cursors.Default
            Exit Function
        End If


        WireRikakuResult.Columns.Add("WSCHU", GetType(System.Decimal))
        ' This branch repeats the PSAKU chain with the 1.05-weighted WWCHU and with PCHU, reusing
        ' FAI0, Z2 and L6.
        WireRikakuResult.Rows(0)("WSCHU") = WireRikakuResult.Rows(0)("WWCHU") * WireRikakuResult.Rows(0)("L5")
        WireRikakuResult.Rows(1)("WSCHU") = WireRikakuResult.Rows(1)("WWCHU") * WireRikakuResult.Rows(1)("L5")

        WireRikakuResult.Columns.Add("TWCHU", GetType(System.Decimal))
        ' TWCHU = WSCHU × FAI0; DELECHU subtracts it from TCHU.
        WireRikakuResult.Rows(0)("TWCHU") = WireRikakuResult.Rows(0)("WSCHU") * WireRikakuResult.Rows(0)("FAI0")
        WireRikakuResult.Rows(1)("TWCHU") = WireRikakuResult.Rows(1)("WSCHU") * WireRikakuResult.Rows(1)("FAI0")

        WireRikakuResult.Columns.Add("NCHU", GetType(System.Decimal))
        ' NCHU = PCHU / WSCHU, the counterpart of NSAKU.
        WireRikakuResult.Rows(0)("NCHU") = WireRikakuResult.Rows(0)("PCHU") / WireRikakuResult.Rows(0)("WSCHU")
        WireRikakuResult.Rows(1)("NCHU") = WireRikakuResult.Rows(1)("PCHU") / WireRikakuResult.Rows(1)("WSCHU")

        WireRikakuResult.Columns.Add("ZCHU", GetType(System.Decimal))
        ' Same Z formula as ZSAKU, now with NCHU.
        WireRikakuResult.Rows(0)("ZCHU") = (1 + WireRikakuResult.Rows(0)("NCHU")) / Math.Sqrt(1 + (3 * WireRikakuResult.Rows(0)("NCHU")) + (3 * WireRikakuResult.Rows(0)("NCHU") ^ 2))
        WireRikakuResult.Rows(1)("ZCHU") = (1 + WireRikakuResult.Rows(1)("NCHU")) / Math.Sqrt(1 + (3 * WireRikakuResult.Rows(1)("NCHU")) + (3 * WireRikakuResult.Rows(1)("NCHU") ^ 2))

        WireRikakuResult.Columns.Add("SCHU", GetType(System.Decimal))
        WireRikakuResult.Rows(0)("SCHU") = SekkeiJokendt.Rows(0)("S") * WireRikakuResult.Rows(0)("ZCHU")
        WireRikakuResult.Rows(1)("SCHU") = SekkeiJokendt.Rows(1)("S") * WireRikakuResult.Rows(1)("ZCHU")

        WireRikakuResult.Columns.Add("MCHU", GetType(System.Decimal))
        ' Same form as MSAKU with SCHU.
        WireRikakuResult.Rows(0)("MCHU") = Math.Sqrt(1 + (4 * WireRikakuResult.Rows(0)("SCHU") + Math.Tan(WireRikakuResult.Rows(0)("ARUFA1"))) ^ 2) / (8 * WireRikakuResult.Rows(0)("SCHU"))
        WireRikakuResult.Rows(1)("MCHU") = Math.Sqrt(1 + (4 * WireRikakuResult.Rows(1)("SCHU") + Math.Tan(WireRikakuResult.Rows(1)("ARUFA1"))) ^ 2) / (8 * WireRikakuResult.Rows(1)("SCHU"))

        WireRikakuResult.Columns.Add("TCHU", GetType(System.Decimal))
        WireRikakuResult.Rows(0)("TCHU") = (WireRikakuResult.Rows(0)("WSCHU") + WireRikakuResult.Rows(0)("PCHU")) * WireRikakuResult.Rows(0)("MCHU")
        WireRikakuResult.Rows(1)("TCHU") = (WireRikakuResult.Rows(1)("WSCHU") + WireRikakuResult.Rows(1)("PCHU")) * WireRikakuResult.Rows(1)("MCHU")

        WireRikakuResult.Columns.Add("DELECHU", GetType(System.Decimal))
        ' Same form as DELE with TCHU and TWCHU.
        WireRikakuResult.Rows(0)("DELECHU") = (WireRikakuResult.Rows(0)("TCHU") - WireRikakuResult.Rows(0)("TWCHU")) / (cmbWiredt.Rows(0)("計算断面積") * cmbWiredt.Rows(0)("弾性係数_CGS"))
        WireRikakuResult.Rows(1)("DELECHU") = (WireRikakuResult.Rows(1)("TCHU") - WireRikakuResult.Rows(1)("TWCHU")) / (cmbWiredt.Rows(0)("計算断面積") * cmbWiredt.Rows(0)("弾性係数_SI"))

        WireRikakuResult.Columns.Add("EECHU", GetType(System.Decimal))
        ' Same form as EE with DELECHU.
        WireRikakuResult.Rows(0)("EECHU") = (1 + Math.Sqrt(1 + (1 + (WireRikakuResult.Rows(0)("Z2"))) * WireRikakuResult.Rows(0)("DELECHU"))) / 2
        WireRikakuResult.Rows(1)("EECHU") = (1 + Math.Sqrt(1 + (1 + (WireRikakuResult.Rows(1)("Z2"))) * WireRikakuResult.Rows(1)("DELECHU"))) / 2

        WireRikakuResult.Rows(0)("ED") = Math.Sqrt((1 + WireRikakuResult.Rows(0)("Z2") * WireRikakuResult.Rows(0)("L6")) / (1 - WireRikakuResult.Rows(0)("L6")))
        WireRikakuResult.Rows(1)("ED") = Math.Sqrt((1 + WireRikakuResult.Rows(1)("Z2") * WireRikakuResult.Rows(1)("L6")) / (1 - WireRikakuResult.Rows(1)("L6")))


        WireRikakuResult.Rows(0)("ET") = 1 + (WireRikakuResult.Rows(0)("Z2") / 2) * 11 * 0.000001
        WireRikakuResult.Rows(1)("ET") = 1 + (WireRikakuResult.Rows(1)("Z2") / 2) * 11 * 0.000001

        WireRikakuResult.Columns.Add("E0CHU", GetType(System.Decimal))
        ' E0CHU multiplies EECHU by the same ED and ET that E0 uses.
        WireRikakuResult.Rows(0)("E0CHU") = WireRikakuResult.Rows(0)("EECHU") * WireRikakuResult.Rows(0)("ED") * WireRikakuResult.Rows(0)("ET")
        WireRikakuResult.Rows(1)("E0CHU") = WireRikakuResult.Rows(1)("EECHU") * WireRikakuResult.Rows(1)("ED") * WireRikakuResult.Rows(1)("ET")

        WireRikakuResult.Columns.Add("HSCHU", GetType(System.Decimal))
        ' HSCHU = S × ZCHU × E0CHU, the counterpart of HSSAKU.
        WireRikakuResult.Rows(0)("HSCHU") = SekkeiJokendt.Rows(0)("S") * WireRikakuResult.Rows(0)("ZCHU") * WireRikakuResult.Rows(0)("E0CHU")
        WireRikakuResult.Rows(1)("HSCHU") = SekkeiJokendt.Rows(1)("S") * WireRikakuResult.Rows(1)("ZCHU") * WireRikakuResult.Rows(1)("E0CHU")

        WireRikakuResult.Columns.Add("HMCHU", GetType(System.Decimal))
        WireRikakuResult.Rows(0)("HMCHU") = Math.Sqrt(1 + (4 * WireRikakuResult.Rows(0)("HSCHU") + Math.Tan(WireRikakuResult.Rows(0)("ARUFA1"))) ^ 2) / (8 * WireRikakuResult.Rows(0)("HSCHU"))
        WireRikakuResult.Rows(1)("HMCHU") = Math.Sqrt(1 + (4 * WireRikakuResult.Rows(1)("HSCHU") + Math.Tan(WireRikakuResult.Rows(1)("ARUFA1"))) ^ 2) / (8 * WireRikakuResult.Rows(1)("HSCHU"))

        WireRikakuResult.Columns.Add("HCHUTMAX", GetType(System.Decimal))
        ' HCHUTMAX = (WSCHU + PCHU) × HMCHU, mirroring HSAKUTMAX.
        WireRikakuResult.Rows(0)("HCHUTMAX") = (WireRikakuResult.Rows(0)("WSCHU") + WireRikakuResult.Rows(0)("PCHU")) * WireRikakuResult.Rows(0)("HMCHU")
        WireRikakuResult.Rows(1)("HCHUTMAX") = (WireRikakuResult.Rows(1)("WSCHU") + WireRikakuResult.Rows(1)("PCHU")) * WireRikakuResult.Rows(1)("HMCHU")


        WireRikakuResult.Columns.Add("WS11", GetType(System.Decimal)) 'v110
        ' WS11 uses the bare unit weight, not WWSAKU. Since WWSAKU ≥ W1M, WS11 ≤ WSSAKU, so N1 is
        ' never below NSAKU for positive figures.
        WireRikakuResult.Rows(0)("WS11") = cmbWiredt.Rows(0)("単位重量_CGS") * WireRikakuResult.Rows(0)("L5")
        WireRikakuResult.Rows(1)("WS11") = cmbWiredt.Rows(0)("単位重量_SI") * WireRikakuResult.Rows(1)("L5")

        WireRikakuResult.Columns.Add("PT1", GetType(System.Decimal)) 'v110
        ' PT1 copies PSAKU.
        WireRikakuResult.Rows(0)("PT1") = WireRikakuResult.Rows(0)("PSAKU")
        WireRikakuResult.Rows(1)("PT1") = WireRikakuResult.Rows(1)("PSAKU")

        WireRikakuResult.Columns.Add("N1", GetType(System.Decimal)) 'v110
        ' N1 = PT1 / WS11; it drives V1 in the profile table and V2 in the clearance table.
        WireRikakuResult.Rows(0)("N1") = WireRikakuResult.Rows(0)("PT1") / WireRikakuResult.Rows(0)("WS11")
        WireRikakuResult.Rows(1)("N1") = WireRikakuResult.Rows(1)("PT1") / WireRikakuResult.Rows(1)("WS11")

        WireRikakuResult.Columns.Add("Z2_2", GetType(System.Decimal)) 'v110
        ' Same formula as Z2, kept in its own column.
        WireRikakuResult.Rows(0)("Z2_2") = 3 / (8 * SekkeiJokendt.Rows(0)("S") ^ 2 * Math.Cos(WireRikakuResult.Rows(0)("ARUFA1")) ^ 4)
        WireRikakuResult.Rows(1)("Z2_2") = 3 / (8 * SekkeiJokendt.Rows(1)("S") ^ 2 * Math.Cos(WireRikakuResult.Rows(1)("ARUFA1")) ^ 4)

        WireRikakuResult.Columns.Add("L6_2", GetType(System.Decimal)) 'v110
        ' Same as L6; the SI row is already known to be below 1 from the earlier check.
        WireRikakuResult.Rows(0)("L6_2") = (SekkeiJokendt.Rows(0)("L0") / WireRikakuResult.Rows(0)("L3"))
        WireRikakuResult.Rows(1)("L6_2") = (SekkeiJokendt.Rows(1)("L0") / WireRikakuResult.Rows(1)("L3"))

        WireRikakuResult.Columns.Add("ED_2", GetType(System.Decimal)) 'v110
        WireRikakuResult.Rows(0)("ED_2") = Math.Sqrt((1 + (WireRikakuResult.Rows(0)("Z2_2") * WireRikakuResult.Rows(0)("L6_2"))) / (1 - WireRikakuResult.Rows(0)("L6_2")))
        WireRikakuResult.Rows(1)("ED_2") = Math.Sqrt((1 + (WireRikakuResult.Rows(1)("Z2_2") * WireRikakuResult.Rows(1)("L6_2"))) / (1 - WireRikakuResult.Rows(1)("L6_2")))

        WireRikakuResult.Columns.Add("T1", GetType(System.Decimal))
        ' T1 = TMAX1 − TMAX0; DELE_2 divides it where DELE used TMAX1 − TWSAKU.
        WireRikakuResult.Rows(0)("T1") = WireRikakuResult.Rows(0)("TMAX1") - WireRikakuResult.Rows(0)("TMAX0")
        WireRikakuResult.Rows(1)("T1") = WireRikakuResult.Rows(1)("TMAX1") - WireRikakuResult.Rows(1)("TMAX0")

        WireRikakuResult.Columns.Add("DELE_2", GetType(System.Decimal))
        ' Same stiffness divisor as DELE, with T1 as the numerator.
        WireRikakuResult.Rows(0)("DELE_2") = WireRikakuResult.Rows(0)("T1") / (cmbWiredt.Rows(0)("計算断面積") * cmbWiredt.Rows(0)("弾性係数_CGS"))
        WireRikakuResult.Rows(1)("DELE_2") = WireRikakuResult.Rows(1)("T1") / (cmbWiredt.Rows(0)("計算断面積") * cmbWiredt.Rows(0)("弾性係数_SI"))

        WireRikakuResult.Columns.Add("EE_2", GetType(System.Decimal)) 'v110
        ' Same form as EE with Z2_2 and DELE_2.
        WireRikakuResult.Rows(0)("EE_2") = (1 + Math.Sqrt(1 + (1 + WireRikakuResult.Rows(0)("Z2_2")) * WireRikakuResult.Rows(0)("DELE_2"))) / 2
        WireRikakuResult.Rows(1)("EE_2") = (1 + Math.Sqrt(1 + (1 + WireRikakuResult.Rows(1)("Z2_2")) * WireRikakuResult.Rows(1)("DELE_2"))) / 2

        WireRikakuResult.Columns.Add("ET_2", GetType(System.Decimal)) 'v110
        ' ET_2 scales by SekkeiJokendt t. Example: Z2_2 = 150, t = 20 gives 1 + 75 × 20 × 11e-6 =
        ' 1.0165.
        WireRikakuResult.Rows(0)("ET_2") = 1 + (WireRikakuResult.Rows(0)("Z2_2") / 2 * SekkeiJokendt.Rows(0)("t") * 11 * 0.000001)
        WireRikakuResult.Rows(1)("ET_2") = 1 + WireRikakuResult.Rows(1)("Z2_2") / 2 * SekkeiJokendt.Rows(1)("t") * 11 * 0.000001

        WireRikakuResult.Columns.Add("E0_2", GetType(System.Decimal)) 'v110
        ' E0_2 adds each factor's excess over 1 instead of multiplying. Example: ED_2 = 2.0203,
        ' EE_2 = 1.01488, ET_2 = 1.0165 give 1 + 1.0203 + 0.01488 + 0.0165 = 2.0517.
        WireRikakuResult.Rows(0)("E0_2") = (1 + (WireRikakuResult.Rows(0)("ED_2") - 1) + (WireRikakuResult.Rows(0)("EE_2") - 1) + (WireRikakuResult.Rows(0)("ET_2") - 1))
        WireRikakuResult.Rows(1)("E0_2") = (1 + (WireRikakuResult.Rows(1)("ED_2") - 1) + (WireRikakuResult.Rows(1)("EE_2") - 1) + (WireRikakuResult.Rows(1)("ET_2") - 1))

        WireRikakuResult.Columns.Add("HOS", GetType(System.Decimal)) 'v110
        ' HOS = S × E0_2. The tables below scale by E0, not E0_2.
        WireRikakuResult.Rows(0)("HOS") = SekkeiJokendt.Rows(0)("S") * WireRikakuResult.Rows(0)("E0_2")
        WireRikakuResult.Rows(1)("HOS") = SekkeiJokendt.Rows(1)("S") * WireRikakuResult.Rows(1)("E0_2")


        ' Both profile tables are cleared and get the same seven columns; the CGS table reads
        ' WireRikakuResult row 0 and the SI table reads row 1.
        sWireSenkeiKekkadt_CGS.Reset()
        sWireSenkeiKekkadt_SI.Reset()

        sWireSenkeiKekkadt_CGS.Columns.Add("K1", GetType(System.Decimal))
        sWireSenkeiKekkadt_SI.Columns.Add("K1", GetType(System.Decimal))

        sWireSenkeiKekkadt_CGS.Columns.Add("X1", GetType(System.Decimal))
        sWireSenkeiKekkadt_SI.Columns.Add("X1", GetType(System.Decimal))

        sWireSenkeiKekkadt_CGS.Columns.Add("M1", GetType(System.Decimal))
        sWireSenkeiKekkadt_SI.Columns.Add("M1", GetType(System.Decimal))

        sWireSenkeiKekkadt_CGS.Columns.Add("FX", GetType(System.Decimal))
        sWireSenkeiKekkadt_SI.Columns.Add("FX", GetType(System.Decimal))


        sWireSenkeiKekkadt_CGS.Columns.Add("V1", GetType(System.Decimal))
        sWireSenkeiKekkadt_SI.Columns.Add("V1", GetType(System.Decimal))

        sWireSenkeiKekkadt_CGS.Columns.Add("FF", GetType(System.Decimal))
        sWireSenkeiKekkadt_SI.Columns.Add("FF", GetType(System.Decimal))

        '20071022追加
        '新規追加 横行台車速度一定 20071030
        sWireSenkeiKekkadt_CGS.Columns.Add("FF1", GetType(System.Decimal))
        sWireSenkeiKekkadt_SI.Columns.Add("FF1", GetType(System.Decimal))

        ' Twenty stations at K1 = 0.05, 0.10 … 1.00 of L3; K1 = 0 is not included. Each row is
        ' added before it is filled at index i − 1.
        For i = 1 To 20
            sWireSenkeiKekkadt_CGS.Rows.Add()
            sWireSenkeiKekkadt_SI.Rows.Add()

            ' VB's / yields a Double, so i / 20 is fractional, not truncated.
            sWireSenkeiKekkadt_CGS.Rows(i - 1)("K1") = i / 20
            sWireSenkeiKekkadt_SI.Rows(i - 1)("K1") = i / 20

            sWireSenkeiKekkadt_CGS.Rows(i - 1)("X1") = WireRikakuResult.Rows(0)("L3") * sWireSenkeiKekkadt_CGS.Rows(i - 1)("K1")
            sWireSenkeiKekkadt_SI.Rows(i - 1)("X1") = WireRikakuResult.Rows(1)("L3") * sWireSenkeiKekkadt_SI.Rows(i - 1)("K1")

            ' M1 = 4(K − K²): 0.19 at K = 0.05, 1 at K = 0.5 and 0 at K = 1.
            sWireSenkeiKekkadt_CGS.Rows(i - 1)("M1") = 4 * (sWireSenkeiKekkadt_CGS.Rows(i - 1)("K1") - sWireSenkeiKekkadt_CGS.Rows(i - 1)("K1") ^ 2)
            sWireSenkeiKekkadt_SI.Rows(i - 1)("M1") = 4 * (sWireSenkeiKekkadt_SI.Rows(i - 1)("K1") - sWireSenkeiKekkadt_SI.Rows(i - 1)("K1") ^ 2)

            ' FX = S·L3·M1. Example: S = 0.05, L3 = 100, K1 = 0.5 gives 5.
            sWireSenkeiKekkadt_CGS.Rows(i - 1)("FX") = SekkeiJokendt.Rows(0)("S") * WireRikakuResult.Rows(0)("L3") * sWireSenkeiKekkadt_CGS.Rows(i - 1)("M1")
            sWireSenkeiKekkadt_SI.Rows(i - 1)("FX") = SekkeiJokendt.Rows(1)("S") * WireRikakuResult.Rows(1)("L3") * sWireSenkeiKekkadt_SI.Rows(i - 1)("M1")

            ' V1 = (1 + 2·N1) / √(1 + 3(N1 + N1²)·M1). Example: N1 = 1 gives 3 / √7 = 1.134 at K1
            ' = 0.5 (M1 = 1) and 3 at K1 = 1 (M1 = 0).
            sWireSenkeiKekkadt_CGS.Rows(i - 1)("V1") = (1 + 2 * WireRikakuResult.Rows(0)("N1")) / Math.Sqrt(1 + (3 * (WireRikakuResult.Rows(0)("N1") + WireRikakuResult.Rows(0)("N1") ^ 2) * sWireSenkeiKekkadt_CGS.Rows(i - 1)("M1")))
            sWireSenkeiKekkadt_SI.Rows(i - 1)("V1") = (1 + 2 * WireRikakuResult.Rows(1)("N1")) / Math.Sqrt(1 + (3 * (WireRikakuResult.Rows(1)("N1") + WireRikakuResult.Rows(1)("N1") ^ 2) * sWireSenkeiKekkadt_SI.Rows(i - 1)("M1")))

            ' FF = V1 × FX.
            sWireSenkeiKekkadt_CGS.Rows(i - 1)("FF") = sWireSenkeiKekkadt_CGS.Rows(i - 1)("V1") * sWireSenkeiKekkadt_CGS.Rows(i - 1)("FX")
            sWireSenkeiKekkadt_SI.Rows(i - 1)("FF") = sWireSenkeiKekkadt_SI.Rows(i - 1)("V1") * sWireSenkeiKekkadt_SI.Rows(i - 1)("FX")

            '新規追加 横行台車速度一定 20071030
            sWireSenkeiKekkadt_CGS.Rows(i - 1)("FF1") = sWireSenkeiKekkadt_CGS.Rows(i - 1)("FF") * WireRikakuResult.Rows(0)("E0")
            sWireSenkeiKekkadt_SI.Rows(i - 1)("FF1") = sWireSenkeiKekkadt_SI.Rows(i - 1)("FF") * WireRikakuResult.Rows(1)("E0")

        Next i

        ' Both clearance tables are cleared on every call, even when intRikakuSu is 0.
        sWireRikakuKekkadt_CGS.Reset()
        sWireRikakuKekkadt_SI.Reset()

        sWireRikakuKekkadt_CGS.Columns.Add("K2", GetType(System.Decimal))
        sWireRikakuKekkadt_SI.Columns.Add("K2", GetType(System.Decimal))

        sWireRikakuKekkadt_CGS.Columns.Add("M2", GetType(System.Decimal))
        sWireRikakuKekkadt_SI.Columns.Add("M2", GetType(System.Decimal))


        sWireRikakuKekkadt_CGS.Columns.Add("FX2", GetType(System.Decimal))
        sWireRikakuKekkadt_SI.Columns.Add("FX2", GetType(System.Decimal))

        sWireRikakuKekkadt_CGS.Columns.Add("V2", GetType(System.Decimal))
        sWireRikakuKekkadt_SI.Columns.Add("V2", GetType(System.Decimal))

        sWireRikakuKekkadt_CGS.Columns.Add("FF2", GetType(System.Decimal))
        sWireRikakuKekkadt_SI.Columns.Add("FF2", GetType(System.Decimal))

        '2008/02/05追加
        sWireRikakuKekkadt_CGS.Columns.Add("FF3", GetType(System.Decimal))
        sWireRikakuKekkadt_SI.Columns.Add("FF3", GetType(System.Decimal))

        sWireRikakuKekkadt_CGS.Columns.Add("C1", GetType(System.Decimal))
        sWireRikakuKekkadt_SI.Columns.Add("C1", GetType(System.Decimal))


        ' With intRikakuSu = 0 the tables keep their columns and get no rows. Otherwise KenKeidt
        ' needs at least intRikakuSu rows.
        If intRikakuSu <> 0 Then
            For i = 1 To intRikakuSu
                sWireRikakuKekkadt_CGS.Rows.Add()
                sWireRikakuKekkadt_SI.Rows.Add()


                ' KNO is a 1-based span number, hence the − 1. K2 divides LS by that span's own
                ' 径間長L, not by L3, while N1 and E0 still come from the chosen span. Example: LS =
                ' 30 on a 120 span gives K2 = 0.25.
                sWireRikakuKekkadt_CGS.Rows(i - 1)("K2") = KenKeidt.Rows(i - 1)("LS") / Keidt.Rows(KenKeidt.Rows(i - 1)("KNO") - 1)("径間長L")
                sWireRikakuKekkadt_SI.Rows(i - 1)("K2") = KenKeidt.Rows(i - 1)("LS") / Keidt.Rows(KenKeidt.Rows(i - 1)("KNO") - 1)("径間長L")

                ' Same parabola as M1. Example: K2 = 0.25 gives 0.75.
                sWireRikakuKekkadt_CGS.Rows(i - 1)("M2") = 4 * (sWireRikakuKekkadt_CGS.Rows(i - 1)("K2") - sWireRikakuKekkadt_CGS.Rows(i - 1)("K2") ^ 2)
                sWireRikakuKekkadt_SI.Rows(i - 1)("M2") = 4 * (sWireRikakuKekkadt_SI.Rows(i - 1)("K2") - sWireRikakuKekkadt_SI.Rows(i - 1)("K2") ^ 2)

                ' FX2 = 径間長L of span KNO × S × M2, so each row uses its own span length.
                sWireRikakuKekkadt_CGS.Rows(i - 1)("FX2") = Keidt.Rows(KenKeidt.Rows(i - 1)("KNO") - 1)("径間長L") * SekkeiJokendt.Rows(0)("S") * sWireRikakuKekkadt_CGS.Rows(i - 1)("M2")
                sWireRikakuKekkadt_SI.Rows(i - 1)("FX2") = Keidt.Rows(KenKeidt.Rows(i - 1)("KNO") - 1)("径間長L") * SekkeiJokendt.Rows(1)("S") * sWireRikakuKekkadt_SI.Rows(i - 1)("M2")

                ' Same form as V1, with M2.
                sWireRikakuKekkadt_CGS.Rows(i - 1)("V2") = (1 + 2 * WireRikakuResult.Rows(0)("N1")) / Math.Sqrt(1 + (3 * (WireRikakuResult.Rows(0)("N1") + WireRikakuResult.Rows(0)("N1") ^ 2) * sWireRikakuKekkadt_CGS.Rows(i - 1)("M2")))
                sWireRikakuKekkadt_SI.Rows(i - 1)("V2") = (1 + 2 * WireRikakuResult.Rows(1)("N1")) / Math.Sqrt(1 + (3 * (WireRikakuResult.Rows(1)("N1") + WireRikakuResult.Rows(1)("N1") ^ 2) * sWireRikakuKekkadt_SI.Rows(i - 1)("M2")))

                sWireRikakuKekkadt_CGS.Rows(i - 1)("FF2") = sWireRikakuKekkadt_CGS.Rows(i - 1)("V2") * sWireRikakuKekkadt_CGS.Rows(i - 1)("FX2")
                sWireRikakuKekkadt_SI.Rows(i - 1)("FF2") = sWireRikakuKekkadt_SI.Rows(i - 1)("V2") * sWireRikakuKekkadt_SI.Rows(i - 1)("FX2")

                ' FF3 = E0 × FF2, matching FF1 in the profile table.
                sWireRikakuKekkadt_CGS.Rows(i - 1)("FF3") = WireRikakuResult.Rows(0)("E0") * sWireRikakuKekkadt_CGS.Rows(i - 1)("FF2")
                sWireRikakuKekkadt_SI.Rows(i - 1)("FF3") = WireRikakuResult.Rows(1)("E0") * sWireRikakuKekkadt_SI.Rows(i - 1)("FF2")

                ' C1 = HS2 + tan(α)·LS − HS1 − FF3, with that span's signed angle, so a negative α
                ' lowers the first term. Example: HS2 = 10, α = 0, HS1 = 2 and FF3 = 5 give 3.
                ' Both rows share the KenKeidt figures and differ only in FF3.
                sWireRikakuKekkadt_CGS.Rows(i - 1)("C1") = (KenKeidt.Rows(i - 1)("HS2") + Math.Tan(Keidt.Rows(CInt(KenKeidt.Rows(i - 1)("KNO")) - 1)("仰角α") * Math.PI / 180) * KenKeidt.Rows(i - 1)("LS")) - KenKeidt.Rows(i - 1)("HS1") - sWireRikakuKekkadt_CGS.Rows(i - 1)("FF3")
                sWireRikakuKekkadt_SI.Rows(i - 1)("C1") = (KenKeidt.Rows(i - 1)("HS2") + Math.Tan(Keidt.Rows(CInt(KenKeidt.Rows(i - 1)("KNO")) - 1)("仰角α") * Math.PI / 180) * KenKeidt.Rows(i - 1)("LS")) - KenKeidt.Rows(i - 1)("HS1") - sWireRikakuKekkadt_SI.Rows(i - 1)("FF3")

                ' Only the CGS row's C1 is tested. The first negative row ends the run: later rows
                ' are never added and the columns from OTANS on stay absent.
                If sWireRikakuKekkadt_CGS.Rows(i - 1)("C1") < 0 Then
                    WireKeisanKekka = 2
                    Windows.Forms.Cursor.Current = Cursors.Default
                    Exit Function
                End If

            Next i

        End If

        WireRikakuResult.Rows(0)("WSSAKU") = WireRikakuResult.Rows(0)("WWSAKU") * WireRikakuResult.Rows(0)("L5")
        WireRikakuResult.Rows(1)("WSSAKU") = WireRikakuResult.Rows(1)("WWSAKU") * WireRikakuResult.Rows(1)("L5")

        WireRikakuResult.Rows(0)("W23N") = cmbWiredt.Rows(1)("単位重量_CGS") + cmbWiredt.Rows(2)("単位重量_CGS")
        WireRikakuResult.Rows(1)("W23N") = cmbWiredt.Rows(1)("単位重量_SI") + cmbWiredt.Rows(2)("単位重量_SI")
        WireRikakuResult.Rows(0)("NSAKU") = WireRikakuResult.Rows(0)("PSAKU") / WireRikakuResult.Rows(0)("WSSAKU")
        WireRikakuResult.Rows(1)("NSAKU") = WireRikakuResult.Rows(1)("PSAKU") / WireRikakuResult.Rows(1)("WSSAKU")
        ' OTANS = tan α + 4S(1 + NSAKU). Example: α = 0, S = 0.05 and NSAKU = 1 give 0.4.
        WireRikakuResult.Columns.Add("OTANS", GetType(System.Decimal))
        WireRikakuResult.Rows(0)("OTANS") = Math.Tan(WireRikakuResult.Rows(0)("ARUFA1")) + 4 * SekkeiJokendt.Rows(0)("S") * (1 + (WireRikakuResult.Rows(0)("NSAKU")))
        WireRikakuResult.Rows(1)("OTANS") = Math.Tan(WireRikakuResult.Rows(1)("ARUFA1")) + 4 * SekkeiJokendt.Rows(1)("S") * (1 + (WireRikakuResult.Rows(1)("NSAKU")))
        WireRikakuResult.Columns.Add("OSITA", GetType(System.Decimal))
        ' Atan returns radians; the value is stored in degrees and converted back for OTP.
        ' Example: 0.4 gives 21.80°.
        WireRikakuResult.Rows(0)("OSITA") = Math.Atan(WireRikakuResult.Rows(0)("OTANS")) * 180 / Math.PI
        WireRikakuResult.Rows(1)("OSITA") = Math.Atan(WireRikakuResult.Rows(1)("OTANS")) * 180 / Math.PI

        WireRikakuResult.Columns.Add("OPT", GetType(System.Decimal))
        ' OPT adds the point loads and half of W23N × L5, which equals W23N × LK1.
        WireRikakuResult.Rows(0)("OPT") = WireRikakuResult.Rows(0)("P1N") + WireRikakuResult.Rows(0)("P8N") + WireRikakuResult.Rows(0)("P9N") + WireRikakuResult.Rows(0)("W23N") * WireRikakuResult.Rows(0)("L5") / 2
        WireRikakuResult.Rows(1)("OPT") = WireRikakuResult.Rows(1)("P1N") + WireRikakuResult.Rows(1)("P8N") + WireRikakuResult.Rows(1)("P9N") + WireRikakuResult.Rows(1)("W23N") * WireRikakuResult.Rows(1)("L5") / 2
        WireRikakuResult.Columns.Add("OTP", GetType(System.Decimal))
        ' OTP = OPT × sin(OSITA). Example: OPT = 10 and 21.80° give 3.714.
        WireRikakuResult.Rows(0)("OTP") = WireRikakuResult.Rows(0)("OPT") * Math.Sin(WireRikakuResult.Rows(0)("OSITA") * Math.PI / 180)
        WireRikakuResult.Rows(1)("OTP") = WireRikakuResult.Rows(1)("OPT") * Math.Sin(WireRikakuResult.Rows(1)("OSITA") * Math.PI / 180)

        WireRikakuResult.Columns.Add("OTU", GetType(System.Decimal))
        ' OTU is 5% of OPT.
        WireRikakuResult.Rows(0)("OTU") = 0.05 * WireRikakuResult.Rows(0)("OPT")
        WireRikakuResult.Rows(1)("OTU") = (0.05 * WireRikakuResult.Rows(1)("OPT"))
        WireRikakuResult.Columns.Add("OFT", GetType(System.Decimal))
        ' OFT = 1.2·S·L3. Example: S = 0.05, L3 = 100 gives 6.
        WireRikakuResult.Rows(0)("OFT") = 1.2 * SekkeiJokendt.Rows(0)("S") * WireRikakuResult.Rows(0)("L3")
        WireRikakuResult.Rows(1)("OFT") = 1.2 * SekkeiJokendt.Rows(1)("S") * WireRikakuResult.Rows(1)("L3")
        WireRikakuResult.Columns.Add("OTQ", GetType(System.Decimal))
        ' OTQ = w·L3² / (8·OFT), with w from cmbWiredt row 1. Example: w = 1, L3 = 100, OFT = 6
        ' gives 10000 / 48 = 208.33.
        WireRikakuResult.Rows(0)("OTQ") = cmbWiredt.Rows(1)("単位重量_CGS") * WireRikakuResult.Rows(0)("L3") ^ 2 / (8 * WireRikakuResult.Rows(0)("OFT"))
        WireRikakuResult.Rows(1)("OTQ") = cmbWiredt.Rows(1)("単位重量_SI") * WireRikakuResult.Rows(1)("L3") ^ 2 / (8 * WireRikakuResult.Rows(1)("OFT"))
        WireRikakuResult.Columns.Add("OHT", GetType(System.Decimal))
        ' OHT = unit weight of cmbWiredt row 1 × ht.
        WireRikakuResult.Rows(0)("OHT") = cmbWiredt.Rows(1)("単位重量_CGS") * SekkeiJokendt.Rows(0)("ht")
        WireRikakuResult.Rows(1)("OHT") = cmbWiredt.Rows(1)("単位重量_SI") * SekkeiJokendt.Rows(1)("ht")
        WireRikakuResult.Columns.Add("OTT", GetType(System.Decimal))
        ' OTT is the sum of four terms; TSMAX1 and PS both start from it.
        WireRikakuResult.Rows(0)("OTT") = WireRikakuResult.Rows(0)("OTP") + WireRikakuResult.Rows(0)("OTU") + WireRikakuResult.Rows(0)("OTQ") + WireRikakuResult.Rows(0)("OHT")
        WireRikakuResult.Rows(1)("OTT") = WireRikakuResult.Rows(1)("OTP") + WireRikakuResult.Rows(1)("OTU") + WireRikakuResult.Rows(1)("OTQ") + WireRikakuResult.Rows(1)("OHT")

        WireRikakuResult.Columns.Add("K", GetType(System.Decimal))
        ' K is chosen from SekkeiJokendt row 0's N for both rows: 1 gives 1, 2 gives 0.98, 3 gives
        ' 0.922, and any other value, including 0 or 4 and more, gives 0.904.
        Select Case SekkeiJokendt.Rows(0)("N")
            Case 1
                WireRikakuResult.Rows(1)("K") = 1
                WireRikakuResult.Rows(0)("K") = 1
            Case 2
                WireRikakuResult.Rows(1)("K") = 0.98
                WireRikakuResult.Rows(0)("K") = 0.98
            Case 3
                WireRikakuResult.Rows(1)("K") = 0.922
                WireRikakuResult.Rows(0)("K") = 0.922
            Case Else
                WireRikakuResult.Rows(1)("K") = 0.904
                WireRikakuResult.Rows(0)("K") = 0.904
        End Select

        WireRikakuResult.Columns.Add("TNMAX", GetType(System.Decimal))
        ' TNMAX = (P1N + P9N) / (N·K), with N read from the matching unit row. Example: P1N + P9N
        ' = 19.6 and N = 2 give 19.6 / 1.96 = 10.
        WireRikakuResult.Rows(0)("TNMAX") = (WireRikakuResult.Rows(0)("P1N") + WireRikakuResult.Rows(0)("P9N")) / (SekkeiJokendt.Rows(0)("N") * WireRikakuResult.Rows(0)("K"))
        WireRikakuResult.Rows(1)("TNMAX") = (WireRikakuResult.Rows(1)("P1N") + WireRikakuResult.Rows(1)("P9N")) / (SekkeiJokendt.Rows(1)("N") * WireRikakuResult.Rows(1)("K"))

        WireRikakuResult.Columns.Add("T5", GetType(System.Decimal))
        ' T5 comes from cmbWiredt row 3, the fourth row the module requires.
        WireRikakuResult.Rows(0)("T5") = cmbWiredt.Rows(3)("切断荷重_CGS")
        WireRikakuResult.Rows(1)("T5") = cmbWiredt.Rows(3)("切断荷重_SI")

        WireRikakuResult.Columns.Add("SF6", GetType(System.Decimal))
        ' SF6 = 切断荷重 of row 3 / TNMAX, per unit row.
        WireRikakuResult.Rows(0)("SF6") = cmbWiredt.Rows(3)("切断荷重_CGS") / WireRikakuResult.Rows(0)("TNMAX")
        WireRikakuResult.Rows(1)("SF6") = cmbWiredt.Rows(3)("切断荷重_SI") / WireRikakuResult.Rows(1)("TNMAX")

        '荷上安全追加 2008/02/18
        If WireRikakuResult.Rows(1)("SF6") <= SekkeiJokendt.Rows(0)("荷上安全") Then
            ' The SI row is tested against 荷上安全. On this exit METD and every later column stay
            ' absent.
            WireKeisanKekka = 4
            Windows.Forms.Cursor.Current = Cursors.Default
            Exit Function
        End If


        WireRikakuResult.Columns.Add("METD", GetType(System.Decimal))
        ' METD = TNMAX / I; THMAX adds it, and TSMAX1 adds or subtracts it.
        WireRikakuResult.Rows(0)("METD") = WireRikakuResult.Rows(0)("TNMAX") / SekkeiJokendt.Rows(0)("I")
        WireRikakuResult.Rows(1)("METD") = WireRikakuResult.Rows(1)("TNMAX") / SekkeiJokendt.Rows(1)("I")
        WireRikakuResult.Columns.Add("THMAX", GetType(System.Decimal))
        ' THMAX = OTQ + METD + OHT.
        WireRikakuResult.Rows(0)("THMAX") = WireRikakuResult.Rows(0)("OTQ") + WireRikakuResult.Rows(0)("METD") + WireRikakuResult.Rows(0)("OHT")
        WireRikakuResult.Rows(1)("THMAX") = WireRikakuResult.Rows(1)("OTQ") + WireRikakuResult.Rows(1)("METD") + WireRikakuResult.Rows(1)("OHT")
        WireRikakuResult.Columns.Add("T4", GetType(System.Decimal))
        ' T4 holds the 切断荷重 of cmbWiredt row 2, the same figure SF5 divides.
        WireRikakuResult.Rows(0)("T4") = cmbWiredt.Rows(2)("切断荷重_CGS")
        WireRikakuResult.Rows(1)("T4") = cmbWiredt.Rows(2)("切断荷重_SI")
        WireRikakuResult.Columns.Add("SF5", GetType(System.Decimal))
        ' SF5 = 切断荷重 of row 2 / THMAX.
        WireRikakuResult.Rows(0)("SF5") = cmbWiredt.Rows(2)("切断荷重_CGS") / WireRikakuResult.Rows(0)("THMAX")
        WireRikakuResult.Rows(1)("SF5") = cmbWiredt.Rows(2)("切断荷重_SI") / WireRikakuResult.Rows(1)("THMAX")

        '巻上安全追加 2008/02/18
        If WireRikakuResult.Rows(0)("SF5") <= SekkeiJokendt.Rows(0)("巻上安全") Then
            ' This test reads the CGS row (row 0), while the SF2, SF6 and SF4 tests read the SI
            ' row.
            WireKeisanKekka = 5
            Windows.Forms.Cursor.Current = Cursors.Default
            Exit Function
        End If

        ' Both columns are added before the Select, so they exist even when no Case assigns them.
        WireRikakuResult.Columns.Add("TSMAX1", GetType(System.Decimal))
        WireRikakuResult.Columns.Add("SF4", GetType(System.Decimal))

        ' Direction 1 subtracts METD from OTT and direction 2 adds it; any other value leaves
        ' TSMAX1 and SF4 as DBNull. Example: OTT = 300 and METD = 5 give 295 or 305.
        Select Case SekkeiJokendt.Rows(0)("キャレージの方向")
            Case 1
                '20071022追加
                WireRikakuResult.Rows(0)("TSMAX1") = WireRikakuResult.Rows(0)("OTT") - WireRikakuResult.Rows(0)("METD")
                WireRikakuResult.Rows(1)("TSMAX1") = WireRikakuResult.Rows(1)("OTT") - WireRikakuResult.Rows(1)("METD")
                WireRikakuResult.Rows(0)("SF4") = cmbWiredt.Rows(1)("切断荷重_CGS") / WireRikakuResult.Rows(0)("TSMAX1")
                WireRikakuResult.Rows(1)("SF4") = cmbWiredt.Rows(1)("切断荷重_SI") / WireRikakuResult.Rows(1)("TSMAX1")
            Case 2
                WireRikakuResult.Rows(0)("TSMAX1") = WireRikakuResult.Rows(0)("OTT") + WireRikakuResult.Rows(0)("METD")
                WireRikakuResult.Rows(1)("TSMAX1") = WireRikakuResult.Rows(1)("OTT") + WireRikakuResult.Rows(1)("METD")
                WireRikakuResult.Rows(0)("SF4") = cmbWiredt.Rows(1)("切断荷重_CGS") / WireRikakuResult.Rows(0)("TSMAX1")
                WireRikakuResult.Rows(1)("SF4") = cmbWiredt.Rows(1)("切断荷重_SI") / WireRikakuResult.Rows(1)("TSMAX1")

            Case Else
        End Select

        WireRikakuResult.Columns.Add("T3", GetType(System.Decimal))
        ' T3 holds the 切断荷重 of cmbWiredt row 1, the same figure SF4 divides.
        WireRikakuResult.Rows(0)("T3") = cmbWiredt.Rows(1)("切断荷重_CGS")
        WireRikakuResult.Rows(1)("T3") = cmbWiredt.Rows(1)("切断荷重_SI")
        ' Unlike the earlier tests, this one does not exit. Codes 3 and 6 both go on to fill PS,
        ' so only the return value differs.
        If WireRikakuResult.Rows(1)("SF4") <= SekkeiJokendt.Rows(0)("横行安全") Then
            WireKeisanKekka = 3
        Else

            WireKeisanKekka = 6


        End If
        WireRikakuResult.Columns.Add("PS", GetType(System.Decimal))
        ' η is a percentage. Example for the SI row: OTT - OTQ = 10, v = 30 and η = 80 give 300 /
        ' 48 = 6.25.
        WireRikakuResult.Rows(0)("PS") = (WireRikakuResult.Rows(0)("OTT") - WireRikakuResult.Rows(0)("OTQ")) * SekkeiJokendt.Rows(0)("v") / (4500 * System.Convert.ToDouble(SekkeiJokendt.Rows(0)("η")) / 100)
        WireRikakuResult.Rows(1)("PS") = (WireRikakuResult.Rows(1)("OTT") - WireRikakuResult.Rows(1)("OTQ")) * SekkeiJokendt.Rows(1)("v") / (60 * System.Convert.ToDouble(SekkeiJokendt.Rows(1)("η")) / 100)
        Windows.Forms.Cursor.Current = Cursors.Default

        ' On the normal path this keeps control out of the handler, which would otherwise reset
        ' the return to 0 and overwrite strMsg.
        Exit Function

' Reached only through On Error. Any code already set, such as 3 or 6 before PS fails, is replaced
' by 0.
DoubleEndlessPlus_WireKeisanKekka_Error:
        Windows.Forms.Cursor.Current = Cursors.Default
        WireKeisanKekka = 0
        ' Err.Description carries the runtime error text back to the caller through the ByRef
        ' strMsg.
        strMsg = Err.Description
    End Function

End Module
