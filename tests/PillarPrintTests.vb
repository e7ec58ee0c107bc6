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
    Private Shared Sub LoadCal()
        DSset()
        DS.Tables("索道名").Columns.Add("索道名")
        DS.Tables("索道名").Rows.Add("テスト索道")
        Dim kekka = DS.Tables("計算結果データ")
        For Each c In {"WS1", "PCHU", "HSCHU", "W1M", "L3", "ARUFA1", "TMAX0", "OTT", "THMAX", "HCHUTMAX", "W23N"}
            kekka.Columns.Add(c, GetType(Double))
        Next
        kekka.Rows.Add(300, 200, 0.05, 1.0, 300, 0.1, 2000, 500, 400, 1500, 0.5)
        kekka.Rows.Add(2.94, 1.96, 0.05, 0.0098, 300, 0.1, 19.6, 4.9, 3.92, 14.7, 0.0049)
        DS.Tables("設計条件データ").Columns.Add("S", GetType(Double))
        DS.Tables("設計条件データ").Rows.Add(0.05)
        DS.Tables("設計条件データ").Rows.Add(0.05)
        Dim wire = DS.Tables("入力ワイヤデータ")
        For Each c In {"径", "計算断面積", "弾性係数_SI", "弾性係数_CGS", "単位重量_SI", "単位重量_CGS"}
            wire.Columns.Add(c, GetType(Double))
        Next
        wire.Rows.Add(16, 60, 98, 10000, 1.0, 1.0)
        wire.Rows.Add(10, 40, 98, 10000, 0.4, 0.4)
        wire.Rows.Add(10, 40, 98, 10000, 0.4, 0.4)
        wire.Rows.Add(8, 25, 98, 10000, 0.25, 0.25)
        Dim path = System.IO.Path.GetTempFileName()
        Using f As New FileStream(path, FileMode.Create)
            Call New BinaryFormatter().Serialize(f, DS)
        End Using
        Assert.True(CalFileImport(path))
        File.Delete(path)
    End Sub

    ' 支柱の入力 (SI 入力) を InputDataCollect の通りに詰め、Calculation と CheckZakutsu の通りに計算する
    Private Shared Sub Calc(ByVal ss As Syubetsu, ByVal kyoudo As Boolean)
        LoadCal()
        Dim m As New dsDataMainte
        Dim tower = m.NTTower.AddNTTowerRow("NT-40", 40, "L-40×40×5", "L-30×30×3", 40, 45, 20, 140, 1400, 5, 2.5, 10, 1.4, "NT-40 (40cm)", 2, 0.6, 50)
        Dim wireV = m.WireData.AddWireDataRow("B種", 2, 12, 1, 55, 100, 10.2, 0.5, "B種：12mm")
        Dim material = m.Material.AddMaterialRow("SS400")
        Dim kasagi = m.Kasagi.AddKasagiRow("H-150", 10, 10, 200, 200, 140, 1400, 80, 800, "H-150 (SS400)", 3, 3.5, material.ID)
        g_sShityuJoken = New ShityuJoken With {.SSITA = 2, .SSW = 100, .SSO = 120, .SHW = 5, .SHO = 6, .SNO = 1, .SS = ss}
        Dim k As New ShityuKyoudoJoken With {.ShityuType = tower, .ShityuHeight = 8, .ShityuJyuhuMenseki = 0.3D, .ShityuYokoJyuhuMenseki = 0.3D,
            .ShityuSGWindPressSI = 0.49D, .ShityuBFWindPressSI = 1.96D, .ShityuShijikiWeight = 20, .ShisenAnzenritsu = 2.5D, .ShisenVertical = wireV}
        k.ShityuSGWindPressCGS = Gslsn08.Sys.ConvertSn.TaniTrans(k.ShityuSGWindPressSI, Gslsn08.Sys.ConvertSn.TaniTrans_Type.NewtonPerSquareMeters_Kgf52)
        k.ShityuBFWindPressCGS = Gslsn08.Sys.ConvertSn.TaniTrans(k.ShityuBFWindPressSI, Gslsn08.Sys.ConvertSn.TaniTrans_Type.NewtonPerSquareMeters_Kgf52)
        If ss = Syubetsu.A_BothEnds Then
            k.NtTowerATyoukakuDeg = 30
            k.ShisenSetKakudoVerticalRad = CDec(Math.Atan(g_sShityuJoken.SSW / g_sShityuJoken.SHW))
            k.ShisenSetKakudoVerticalDeg = Convert.ToDecimal((k.ShisenSetKakudoVerticalRad * 180 / Math.PI).ToString("0.0"))
        Else
            k.Kasagi = kasagi : k.KasagiZaishitsu = "SS400"
            k.KasagiAllLength = 300 : k.KasagiShijitenLength = 250 : k.KasagiShijikiSetPoint = 100 : k.KasagiShijikiSetPointLarge = 150
            k.ShisenSetKakudoVerticalDeg = 45 : k.ShisenSetKakudoVerticalRad = 45 * Math.PI / 180
            k.ShisenHorizontal = wireV : k.ShisenSetKakudoHorizontalDeg = 45 : k.ShisenSetKakudoHorizontalRad = 45 * Math.PI / 180
            k.ShisenHorMonShisenJyousuu = 2
        End If
        g_sShityuKyoudJoken = k
        ShityuKeisanSI()
        ShityuKeisanCGS()
        PINF_setCalcFin(calcType.SHITU, True)
        PINF_setCalcFin(calcType.SHITUKYOUDO, False)
        If Not kyoudo Then Return
        NtTowerZakutsuKeisuuList()
        CalcKumitatezaiSeinou()
        If ss <> Syubetsu.A_BothEnds Then
            KasagiZakutsuKeisuuList()
            g_sShityuKyoudJoken.KasagiHosongahi = Convert.ToInt32((g_sShityuKyoudJoken.KasagiShijitenLength / 3D).ToString("0"))
            g_sShityuKyoudJoken.KasagiZakutsuKeisuu = ZakutsuKeisuu(g_sShityuKyoudJoken.KasagiHosongahi, ZakutsuType.Kasagi)
        End If
        ShityuKyoudoKeisan()
        PINF_setCalcFin(calcType.SHITUKYOUDO, True)
    End Sub

    <Fact>
    Public Sub Scratch()
        Calc(Syubetsu.A_BothEnds, True)
        For Each t In {True, False}
            Dim r As DataDynamics.ActiveReports.ActiveReport3 = If(t, New S_ActReptMainSI, CType(New S_ActReptMainCGS, DataDynamics.ActiveReports.ActiveReport3))
            r.Run()
            Console.WriteLine(String.Join(vbLf, r.Document.Pages.Select(Function(p, i) "---- " & i & vbLf & String.Join(" | ", p.Texts))))
        Next
        Console.WriteLine(g_sShityuKekkaSI.IsAllResult(True) & " " & g_sShityuKekkaSI.IsAllResult(False))
    End Sub

End Class
