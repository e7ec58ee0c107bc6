Imports Xunit
Imports System.IO
Imports System.Runtime.Serialization.Formatters.Binary
Imports DoubleEndlessMethodCarrierSakudou
Imports Syubetsu = DoubleEndlessMethodCarrierSakudou.ClsShityuKajuSaveFile.ShityuSyubetsu

''' <summary>
''' 支柱の荷重・強度検討の印刷と一括印刷。ワイヤ側の計算結果を .cal に保存して読み込み、支柱の入力を
''' FrmShityuuInput の InputDataCollect と同じに詰めて、プログラムの計算 (modShityuKeisan) を通してから印刷する。
''' </summary>
Public Class PillarPrintTests

    ' ワイヤ及び離隔検討が .cal に残す表のうち、支柱の計算と帳票が読む列 (行 0: CGS、行 1: SI)
    ' ワイヤ及び離隔検討の合格する入力を計算した DS (登録される .cal と同じもの) を支柱の計算に使う
    Private Shared Sub LoadCal()
        Dim f = WireTests.OpenNew()
        WireTests.Fill(f, 6, "300")
        f.btnNext.PerformClick()
        ' FrmWireKekka1 and FrmWireRikakuKentouMenu1 are disposed through their names, so no wire
        ' forms remain open when the pillar forms are shown.
        FrmWireKekka1.Dispose()
        f.Dispose()
        FrmWireRikakuKentouMenu1.Dispose()
    End Sub

    ' 支柱の入力 (SI 入力) を InputDataCollect の通りに詰め、Calculation と CheckZakutsu の通りに計算する
    Private Shared Sub Calc(ByVal ss As Syubetsu, ByVal kyoudo As Boolean)
        ' Each Calc reloads the wire results, so the tests do not depend on the order they run in.
        LoadCal()
        ' The master rows are built in a fresh in-memory dsDataMainte, so no database file is
        ' needed.
        Dim m As New dsDataMainte
        Dim tower = m.NTTower.AddNTTowerRow("NT-40", 40, "L-40×40×5", "L-30×30×3", 40, 45, 20, 140, 1400, 5, 2.5, 10, 1.4, "NT-40 (40cm)", 2, 0.6, 50)
        Dim wireV = m.WireData.AddWireDataRow("B種", 2, 12, 1, 55, 100, 10.2, 0.5, "B種：12mm")
        Dim material = m.Material.AddMaterialRow("SS400")
        Dim kasagi = m.Kasagi.AddKasagiRow("H-150", 10, 10, 200, 200, 140, 1400, 80, 800, "H-150 (SS400)", 3, 3.5, material.ID)
        g_sShityuJoken = New ShityuJoken With {.SSITA = 2, .SSW = 100, .SSO = 120, .SHW = 5, .SHO = 6, .SNO = 1, .SS = ss}
        Dim k As New ShityuKyoudoJoken With {.ShityuType = tower, .ShityuHeight = 8, .ShityuJyuhuMenseki = 0.3D, .ShityuYokoJyuhuMenseki = 0.3D,
            .ShityuSGWindPressSI = 0.49D, .ShityuBFWindPressSI = 1.96D, .ShityuShijikiWeight = 20, .ShisenAnzenritsu = 2.5D, .ShisenVertical = wireV}
        ' Only the SI wind pressures are given, and the CGS values are derived from them with
        ' TaniTrans.
        k.ShityuSGWindPressCGS = Gslsn08.Sys.ConvertSn.TaniTrans(k.ShityuSGWindPressSI, Gslsn08.Sys.ConvertSn.TaniTrans_Type.NewtonPerSquareMeters_Kgf52)
        k.ShityuBFWindPressCGS = Gslsn08.Sys.ConvertSn.TaniTrans(k.ShityuBFWindPressSI, Gslsn08.Sys.ConvertSn.TaniTrans_Type.NewtonPerSquareMeters_Kgf52)
        If ss = Syubetsu.A_BothEnds Then
            ' The heavier weights feed the SI page checks: 30 × 9.81 × 10⁻³ = 0.2943 prints as
            ' 0.29, and 60 × 9.81 × 10⁻³ = 0.5886 as 0.59.
            tower.ShityuWeight = 30 : k.ShityuShijikiWeight = 60
            k.NtTowerATyoukakuDeg = 30
            ' atan(SSW / SHW) = atan(100 / 5) ≈ 1.5208 rad, which is 87.14° and is stored as 87.1
            ' after formatting with "0.0".
            k.ShisenSetKakudoVerticalRad = CDec(Math.Atan(g_sShityuJoken.SSW / g_sShityuJoken.SHW))
            k.ShisenSetKakudoVerticalDeg = Convert.ToDecimal((k.ShisenSetKakudoVerticalRad * 180 / Math.PI).ToString("0.0"))
        Else
            ' The other types use the kasagi and a horizontal guy line, both at 45°.
            k.Kasagi = kasagi : k.KasagiZaishitsu = "SS400"
            k.KasagiAllLength = 300 : k.KasagiShijitenLength = 250 : k.KasagiShijikiSetPoint = 100 : k.KasagiShijikiSetPointLarge = 150
            k.ShisenSetKakudoVerticalDeg = 45 : k.ShisenSetKakudoVerticalRad = 45 * Math.PI / 180
            k.ShisenHorizontal = wireV : k.ShisenSetKakudoHorizontalDeg = 45 : k.ShisenSetKakudoHorizontalRad = 45 * Math.PI / 180
            k.ShisenHorMonShisenJyousuu = 2
        End If
        g_sShityuKyoudJoken = k
        ' Both unit systems are computed so that either kN or kgf can be printed.
        ShityuKeisanSI()
        ShityuKeisanCGS()
        ' The strength flag is reset to False so a True left by an earlier test cannot leak in. It
        ' is set True only after the strength calculation.
        PINF_setCalcFin(calcType.SHITU, True)
        PINF_setCalcFin(calcType.SHITUKYOUDO, False)
        ' Without kyoudo the strength flag stays False, which the print tests read as load-only.
        If Not kyoudo Then Return
        NtTowerZakutsuKeisuuList()
        CalcKumitatezaiSeinou()
        If ss <> Syubetsu.A_BothEnds Then
            KasagiZakutsuKeisuuList()
            ' ToString("0") rounds before the Int32 conversion. For example, if the smaller radius
            ' is 3, then 250 / 3 = 83.33 is stored as 83.
            g_sShityuKyoudJoken.KasagiHosongahi = Convert.ToInt32((k.KasagiShijitenLength / Math.Min(kasagi.Danmen2RadiusIx, kasagi.Danmen2RadiusIy)).ToString("0"))
            g_sShityuKyoudJoken.KasagiZakutsuKeisuu = ZakutsuKeisuu(g_sShityuKyoudJoken.KasagiHosongahi, ZakutsuType.Kasagi)
        End If
        ShityuKyoudoKeisan()
        PINF_setCalcFin(calcType.SHITUKYOUDO, True)
    End Sub

    ' 結果画面の印刷 → 注釈 (単位を選ぶ) → 印刷プレビュー。プレビューの文書を読んで閉じる。
    Private Shared Function PrintFrom(ByVal f As FrmShityuuKajyuuResult, ByVal cgs As Boolean) As DataDynamics.ActiveReports.Document.Document
        ' The answers press "印刷" on the annotation dialog and then Cancel on the preview. The
        ' preview's document is captured in Fill before Cancel closes it.
        Dim doc As DataDynamics.ActiveReports.Document.Document = Nothing
        f.Show()
        Application.DoEvents()
        Using a As New Answer("印刷", DialogResult.Cancel)
            a.Fill = Sub(d)
                         ' In a single-line If, both statements after Then depend on the
                         ' condition. A cgs value of True selects kgf.
                         If TypeOf d Is dlgTyuusyaku Then CType(d, dlgTyuusyaku).txtTyuusyaku.Text = "注釈のテスト" : CType(d, dlgTyuusyaku).rdoKgf.Checked = cgs
                         If TypeOf d Is FrmActRpt Then doc = CType(d, FrmActRpt).Viewer1.Document
                     End Sub
            Btn(f, "btnPrint").PerformClick()
        End Using
        f.Close()
        Return doc
    End Function

    ' 画面のボタン (フォームの中で保護されたものも) を名前で探す
    Private Shared Function Btn(ByVal f As Control, ByVal name As String) As Button
        Return CType(f.Controls.Find(name, True)(0), Button)
    End Function

    Private Shared Function Texts(ByVal doc As DataDynamics.ActiveReports.Document.Document) As String
        ' All page texts are joined with line feeds, so Contains finds a fragment on any page.
        Return String.Join(vbLf, doc.Pages.SelectMany(Function(p) p.Texts))
    End Function

    <Fact>
    Public Sub 門型の支柱の印刷は荷重と強度の検討を選んだ単位で出す()
        Calc(Syubetsu.MON_Middle, True)
        Dim r = g_sShityuKekkaSI
        Dim doc = PrintFrom(New FrmShityuuKyoudoResultMon(True), False)
        Dim all = Texts(doc)
        ' The first five pages are the load check. The strength check follows from page 5, where
        ' the typed annotation appears, and the gate type's seven strength pages include the
        ' kasagi check.
        Assert.Equal(5 + 7, doc.Pages.Count)
        Assert.Contains("(支柱の荷重検討)", doc.Pages(0).Texts)
        Assert.Contains("注釈のテスト", doc.Pages(5).Texts)
        Assert.Contains("3.笠木の強度検討", doc.Pages(7).Texts)
        Assert.Contains("Vs  " & r.SVS.ToString("0.00"), all)
        Assert.Contains("Hys " & r.SHYSC.ToString("0.00"), all)
        Assert.Contains(r.shityuuSGAssyukuOuryoku.ToString("0.00") & " [N/mm²]", all)
        Assert.Contains(String.Format("∴　sf1(= {0} ) > sf(= 2.5 ) ・・・・・ OK", r.shisenSGAnritsuHor.ToString("0.00")), all)
        ' With cgs False only SI units appear, so no kgf text may be present.
        Assert.Contains("[kN]", all)
        Assert.DoesNotContain("[kgf]", all)
    End Sub

    <Fact>
    Public Sub A型の支柱の印刷は支線の安全率までCGS単位で出しSI単位では重量をkNで出す()
        Calc(Syubetsu.A_BothEnds, True)
        Dim r = g_sshityukekkaCGS
        Dim doc = PrintFrom(New FrmShityuuKyoudoResultA(True), True)
        Dim all = Texts(doc)
        ' Type A has five strength pages, with no kasagi pages.
        Assert.Equal(5 + 5, doc.Pages.Count)
        Assert.Contains("Vs  " & r.SVS.ToString("0.00"), all)
        Assert.Contains(r.shityuuSGAssyukuKajyuu.ToString("0.00") & " [kgf]", all)
        Assert.Contains(r.shityuuBFAssyukuOuryoku.ToString("0.0") & " [kgf/cm²]", all)
        Assert.Contains(String.Format("∴　sf1(= {0} ) > sf(= 2.5 ) ・・・・・ OK", r.shisenSGAnritsuVer.ToString("0.00")), all)
        Assert.DoesNotContain("[kN]", all)
        ' SI の軸荷重の頁: 支柱重量 30 kg/m と指揮荷重 60 kg は kN (×9.81×10⁻³) で、暴風時の Pk も同じ
        Dim si = PrintFrom(New FrmShityuuKyoudoResultA(True), False)
        ' The page is located by a literal fragment of its formula text.
        Dim sagyou = si.Pages.First(Function(p) p.Texts.Contains("     (Wt' = Wt×9.81×10  )")).Texts
        Assert.Contains("0.29", sagyou)
        Assert.Contains("0.59", sagyou)
        Assert.Contains("0.59", si.Pages.First(Function(p) p.Texts.Contains("Vsb + ――")).Texts)
    End Sub

    <Fact>
    Public Sub 強度検討をしないと荷重検討だけを印刷する()
        Calc(Syubetsu.MON_BothEnds, False)
        Dim doc = PrintFrom(New FrmShityuuKajyuuResult(False), False)
        Assert.Equal(5, doc.Pages.Count)
        Assert.Contains("Hys " & g_sShityuKekkaSI.SHYSE.ToString("0.00"), Texts(doc))
    End Sub

    <Fact>
    Public Sub 座屈係数一覧表は計算した細長比の欄に色を付ける()
        Calc(Syubetsu.MON_Middle, True)
        ' The main report is run directly, without the result form, so its buckling-table
        ' subreports can be inspected.
        Dim main As New ARptShityuuKyoudoMain(True)
        main.Run()
        For Each t In {Tuple.Create(main.sRptNTTowerZakutsuView.Report, g_sShityuKyoudJoken.NtTowerToukaHosonagahi),
                       Tuple.Create(main.sRptKasagiZakutsuView.Report, g_sShityuKyoudJoken.KasagiHosongahi)}
            Dim cells = t.Item1.Sections.OfType(Of DataDynamics.ActiveReports.Detail)().First().Controls.OfType(Of DataDynamics.ActiveReports.TextBox)()
            ' Exactly one detail text box must be yellow, the one named "txt" followed by the
            ' computed slenderness.
            Assert.Equal({"txt" & t.Item2}, cells.Where(Function(c) c.BackColor = Color.Yellow).Select(Function(c) c.Name))
        Next
    End Sub

    <Fact>
    Public Sub 結果画面の一括印刷はワイヤの頁の後に支柱の荷重と強度の頁を並べる()
        Calc(Syubetsu.A_BothEnds, True)
        Dim doc As DataDynamics.ActiveReports.Document.Document = Nothing
        Dim ticks As String = ""
        Using f As New FrmShityuuKyoudoResultA(True)
            f.Show()
            Application.DoEvents()
            ' Three dialogs are answered in turn: "印刷" on FrmAllPrint after Fill ticks both boxes,
            ' "印刷" on the next dialog, and Cancel on the preview.
            Using a As New Answer("印刷", "印刷", DialogResult.Cancel)
                a.Fill = Sub(d)
                             If TypeOf d Is FrmAllPrint Then
                                 Dim ap = CType(d, FrmAllPrint)
                                 ' The state is recorded before the boxes are ticked, showing both
                                 ' items enabled, kN selected and the pillar item labelled for
                                 ' both checks.
                                 ticks = String.Join(",", ap.chkWire.Enabled, ap.chkShityu.Enabled, ap.rdoKn.Checked, ap.chkShityu.Text)
                                 ap.chkWire.Checked = True : ap.chkShityu.Checked = True
                             End If
                             If TypeOf d Is FrmActRpt Then doc = CType(d, FrmActRpt).Viewer1.Document
                         End Sub
                Btn(f, "btnAllPrint").PerformClick()
                Assert.Equal(3, a.Seen.Count)
            End Using
        End Using
        Assert.Equal("True,True,True,支柱の荷重及び、強度検討", ticks)
        Dim wire As New ActiveRptResult_SI
        wire.Run()
        Dim n = wire.Document.Pages.Count
        ' The combined document is the wire report's n pages followed by five load pages and five
        ' strength pages. The loop below checks that the wire pages are identical.
        Assert.Equal(n + 5 + 5, doc.Pages.Count)
        For i = 0 To n - 1
            Assert.Equal(wire.Document.Pages(i).Texts, doc.Pages(i).Texts)
        Next
        Assert.Contains("(支柱の荷重検討)", doc.Pages(n).Texts)
        Assert.Contains("(支柱及び支線の強度検討)", doc.Pages(n + 5).Texts)
        Assert.Contains("Vs  " & g_sShityuKekkaSI.SVS.ToString("0.00"), Texts(doc))
    End Sub

    <Fact>
    Public Sub 一括印刷は単位か項目を選ばないと断る()
        Calc(Syubetsu.MON_Middle, False)
        ' 支柱だけを計算した (ワイヤは計算していない) ときは、ワイヤを選べない
        modPrintFin.PINF_setCalcFin(modPrintFin.calcType.WIRE, False)
        Using f As New FrmAllPrint(False), a As New Answer(DialogResult.OK, DialogResult.OK)
            f.Show()
            Application.DoEvents()
            Assert.False(f.chkWire.Enabled)
            Assert.Equal("支柱の荷重計算", f.chkShityu.Text)
            ' The first click has an item but no kgf unit and gets the unit message. The second
            ' has kgf but no item and gets the item message. The form stays open after both.
            f.rdoKgf.Checked = False
            f.chkShityu.Checked = True
            f.btnPrint.PerformClick()
            f.rdoKgf.Checked = True
            f.chkShityu.Checked = False
            f.btnPrint.PerformClick()
            Assert.False(f.IsDisposed)
            Assert.Equal({"単位未選択:印刷する単位を選択してください。", "印刷項目未選択:印刷する項目を選択してください。"}, a.Seen)
        End Using
    End Sub

End Class
