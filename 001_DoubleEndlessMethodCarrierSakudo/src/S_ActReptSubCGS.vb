''' <summary>
''' 支柱の荷重検討の小帳票の共通部分 (CGS: S_ActRept_11～16_2、SI: S_ActRept_01～26_2)。
''' 支柱の荷重計算 (ShityuKeisanSI/CGS) が modShityuData に残した値と、計算ファイルの値を
''' 「項目 ・・・ 値 [単位]」の行にして Detail に並べる。kind は主帳票の中の位置 (1～7)。
''' </summary>
Public MustInherit Class S_ActReptSub
    Inherits DataDynamics.ActiveReports.ActiveReport3

    Private WithEvents Detail As New DataDynamics.ActiveReports.Detail With {.Name = "Detail"}
    Private ReadOnly _kind As Integer
    Private ReadOnly _taniSI As Boolean
    Private ReadOnly _result As ShityuKekka
    Private _top As Single

    Protected Sub New(ByVal taniSI As Boolean, ByVal kind As Integer)
        _taniSI = taniSI
        _kind = kind
        If taniSI Then
            _result = g_sShityuKekkaSI
        Else
            _result = g_sshityukekkaCGS
        End If
        Me.Sections.Add(Detail)
    End Sub

    Private Sub S_ActReptSub_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportStart
        Dim kajyuu As String = If(_taniSI, "[kN]", "[kgf]")
        Dim r As ShityuKekka = _result
        Dim kekka As DataRow = DS.Tables("計算結果データ").Rows(If(_taniSI, 1, 0))
        Dim wire As DataTable = DS.Tables("入力ワイヤデータ")
        Detail.Controls.Clear()
        _top = 0
        Select Case _kind
            Case 1
                Midashi(0, "ダブルエンドレス方式　キャリア索道設計計算書")
                Midashi(0, "(支柱の荷重検討)")
                Midashi(0, "索道名：" & DS.Tables("索道名").Rows(0).Item("索道名").ToString)
                Midashi(0, Sengen_Mod.ipBox)
                Midashi(0, "1.設計条件")
                Midashi(1, "(1) 支柱条件")
                Gyou("支柱種別", Choose(g_sShityuJoken.SS, "A型柱(両端柱)", "門型柱(中間柱)", "門型柱(両端柱)"), "")
                Gyou("支柱並び数                m", g_sShityuJoken.SNO.ToString, "")
                Gyou("水平角度                  θ", g_sShityuJoken.SSITA.ToString, "[ °]")
                Gyou("短径間側径間長            S1", g_sShityuJoken.SSW.ToString("0.0"), "[ m ]")
                Gyou("短径間側支持点高低差      h1", g_sShityuJoken.SHW.ToString("0.0"), "[ m ]")
                Gyou("長径間側径間長            S2", g_sShityuJoken.SSO.ToString("0.0"), "[ m ]")
                Gyou("長径間側支持点高低差      h2", g_sShityuJoken.SHO.ToString("0.0"), "[ m ]")
                Midashi(1, "(2) ワイヤ及び離隔検討の結果")
                Gyou("主索の径                  d0", CDbl(wire.Rows(0).Item("径")).ToString("0.0"), "[mm]")
                Gyou("横行索の径                d1", CDbl(wire.Rows(1).Item("径")).ToString("0.0"), "[mm]")
                Gyou("巻上索の径                d2", CDbl(wire.Rows(2).Item("径")).ToString("0.0"), "[mm]")
                Gyou("主索の単位長さ重量        w1", CDbl(kekka.Item("W1M")).ToString("0.0000"), If(_taniSI, "[kN/m]", "[kgf/m]"))
                Gyou("主索の自重                Ws1", CDbl(kekka.Item("WS1")).ToString("0.00"), kajyuu)
                Gyou("中央の荷重                Pc", CDbl(kekka.Item("PCHU")).ToString("0.00"), kajyuu)
                Gyou("径間長                    L", CDbl(kekka.Item("L3")).ToString("0.0"), "[ m ]")
                Gyou("傾斜角                    α", (CDbl(kekka.Item("ARUFA1")) * 180 / Math.PI).ToString("0.0"), "[ °]")
                Gyou("サグ比                    S", CDbl(DS.Tables("設計条件データ").Rows(If(_taniSI, 1, 0)).Item("S")).ToString("0.000"), "")
                Gyou("荷重時のサグ比            Sc", CDbl(kekka.Item("HSCHU")).ToString("0.0000"), "")
                Gyou("主索の最大張力(無負荷時)  T0", CDbl(kekka.Item("TMAX0")).ToString("0.00"), kajyuu)
                Gyou("主索の最大張力(荷重時)    Tc", CDbl(kekka.Item("HCHUTMAX")).ToString("0.00"), kajyuu)
                Gyou("横行索の張力              Tt", CDbl(kekka.Item("OTT")).ToString("0.00"), kajyuu)
                Gyou("巻上索の最大張力          Th", CDbl(kekka.Item("THMAX")).ToString("0.00"), kajyuu)
            Case 2
                Midashi(0, "2.主索の張力")
                Midashi(1, "(1) 作業時")
                Gyou("主索の水平張力  H = (Ws1 + Pc) / (8・Sc)", r.HTTMAX.ToString("0.00"), kajyuu)
                Midashi(1, "(2) 暴風時")
                Gyou("風荷重を含む単位長さ重量        wb", r.WBM.ToString("0.0000"), If(_taniSI, "[kN/m]", "[kgf/m]"))
                Gyou("最大張力(伸びを考えない)        Tb1", r.TB1.ToString("0.00"), kajyuu)
                Gyou("張力増加による伸び  ΔE = (Tb1 - T0) / (A・E)", r.DELEB.ToString("0.000000"), "")
                Gyou("伸びの補正係数                  εb", r.EEB.ToString("0.0000"), "")
                Gyou("水平張力                        Hb", r.HBB.ToString("0.00"), kajyuu)
                Gyou("最大張力                        Tbmax", r.HBTMAX.ToString("0.00"), kajyuu)
            Case 3, 4
                Dim no As Integer = _kind - 2
                Midashi(0, If(_kind = 3, "3.横行索の暴風時張力", "4.巻上索の暴風時張力"))
                Gyou("風荷重を含む単位長さ重量        w" & no & "b", If(_kind = 3, r.WBEM, r.WBMM).ToString("0.0000"), If(_taniSI, "[kN/m]", "[kgf/m]"))
                Gyou("水平張力                        H" & no & "b", If(_kind = 3, r.HBBE, r.HBBM).ToString("0.00"), kajyuu)
                Gyou("最大張力                        T" & no & "bmax", If(_kind = 3, r.HBETMAX, r.HBMTMAX).ToString("0.00"), kajyuu)
            Case 5
                Midashi(0, "5.索に加わる風荷重")
                Gyou("作業時の単位長さ当たり風荷重    σw", r.SSIGW.ToString("0.0000"), If(_taniSI, "[kN/m]", "[kgf/m]"))
                Gyou("径間による低減係数  k = 0.35 + 56 / (S1 + S2)", r.SEK.ToString("0.000"), "")
                Gyou("低減係数 (0.39～0.63 の外は 1)  k'", r.SEK2.ToString("0.000"), "")
                Gyou("暴風時の単位長さ当たり風荷重    σwb", r.SSIGWB.ToString("0.0000"), If(_taniSI, "[kN/m]", "[kgf/m]"))
            Case 6
                Midashi(0, "6.支柱に加わる荷重 (作業時)")
                Midashi(1, "(1) 垂直荷重")
                Gyou("主索による荷重                  Vs1", r.SVS1.ToString("0.00"), kajyuu)
                Gyou("短径間側の索の角度              φ1", r.SFAIS1.ToString("0.00"), "[ °]")
                Gyou("長径間側の索の角度              φ2", r.SFAIS2.ToString("0.00"), "[ °]")
                Gyou("横行索による荷重                Vs2", r.SVS2.ToString("0.00"), kajyuu)
                Gyou("巻上索による荷重                Vs3", r.SVS3.ToString("0.00"), kajyuu)
                Gyou("垂直荷重  Vs = Vs1 + 2・(Vs2 + Vs3)", r.SVS.ToString("0.00"), kajyuu)
                Midashi(1, "(2) 水平縦荷重")
                If g_sShityuJoken.SS = ClsShityuKajuSaveFile.ShityuSyubetsu.MON_Middle Then
                    Gyou("水平縦荷重                      Hys", r.SHYSC.ToString("0.00"), kajyuu)
                Else
                    Gyou("短径間側の支持点の角度          φ11", r.SFAIS11.ToString("0.00"), "[ °]")
                    Gyou("水平縦荷重                      Hys", r.SHYSE.ToString("0.00"), kajyuu)
                End If
                Midashi(1, "(3) 水平横荷重")
                Gyou("索の張力の和                    ΣT", r.SSIGH.ToString("0.00"), kajyuu)
                Gyou("水平横荷重                      Hx", r.SHX.ToString("0.00"), kajyuu)
            Case 7
                Midashi(0, "7.支柱に加わる荷重 (暴風時)")
                Gyou("垂直荷重                        Vsb", r.SVSB.ToString("0.00"), kajyuu)
                Gyou("索の張力の和                    ΣTb", r.SSIGHB.ToString("0.00"), kajyuu)
                Gyou("水平横荷重                      Hxb", r.SHXB.ToString("0.00"), kajyuu)
                Midashi(0, "8.支柱に加わる荷重検討結果")
                Gyou("", "作業時(16m風速)", "暴風時(55m風速)")
                Dim hys As Double = If(g_sShityuJoken.SS = ClsShityuKajuSaveFile.ShityuSyubetsu.MON_Middle, r.SHYSC, r.SHYSE)
                Gyou("垂直荷重      " & kajyuu, "Vs  " & r.SVS.ToString("0.00"), "Vsb  " & r.SVSB.ToString("0.00"))
                Gyou("水平縦荷重    " & kajyuu, "Hys " & hys.ToString("0.00"), "")
                Gyou("水平横荷重    " & kajyuu, "Hx  " & r.SHX.ToString("0.00"), "Hxb  " & r.SHXB.ToString("0.00"))
        End Select
    End Sub

    ''' <summary>見出しの行 (level 0: 章、1: 節)</summary>
    Private Sub Midashi(ByVal level As Integer, ByVal text As String)
        AddText(text, 0.1968504F * level, 6.5F, "")
        _top += 0.1979167F
    End Sub

    ''' <summary>「項目 ・・・ 値 [単位]」の行</summary>
    Private Sub Gyou(ByVal caption As String, ByVal value As String, ByVal tani As String)
        AddText(caption, 0.3937007F, 4.0F, "")
        AddText(value, 4.4F, 1.2F, "text-align: right; ")
        AddText(tani, 5.7F, 1.2F, "")
        _top += 0.1979167F
    End Sub

    Private Sub AddText(ByVal text As String, ByVal left As Single, ByVal width As Single, ByVal style As String)
        Detail.Controls.Add(New DataDynamics.ActiveReports.TextBox With {.Name = "TextBox" & Detail.Controls.Count, .Text = text, .Left = left, _
                                              .Top = _top, .Width = width, .Height = 0.1979167F, .Style = style & "font-size: 9pt; "})
    End Sub

End Class

''' <summary>支柱の荷重検討 1 ページ目 (CGS): 表題と設計条件</summary>
Public Class S_ActRept_11
    Inherits S_ActReptSub
    Public Sub New()
        MyBase.New(False, 1)
    End Sub
End Class
''' <summary>2 ページ目 (CGS): 主索の張力</summary>
Public Class S_ActRept_12
    Inherits S_ActReptSub
    Public Sub New()
        MyBase.New(False, 2)
    End Sub
End Class
''' <summary>3 ページ目 (CGS): 横行索の暴風時張力</summary>
Public Class S_ActRept_13
    Inherits S_ActReptSub
    Public Sub New()
        MyBase.New(False, 3)
    End Sub
End Class
''' <summary>3 ページ目 (CGS): 巻上索の暴風時張力</summary>
Public Class S_ActRept_14
    Inherits S_ActReptSub
    Public Sub New()
        MyBase.New(False, 4)
    End Sub
End Class
''' <summary>3 ページ目 (CGS): 索に加わる風荷重</summary>
Public Class S_ActRept_15
    Inherits S_ActReptSub
    Public Sub New()
        MyBase.New(False, 5)
    End Sub
End Class
''' <summary>4 ページ目 (CGS): 支柱に加わる荷重 (作業時)</summary>
Public Class S_ActRept_16_1
    Inherits S_ActReptSub
    Public Sub New()
        MyBase.New(False, 6)
    End Sub
End Class
''' <summary>5 ページ目 (CGS): 支柱に加わる荷重 (暴風時) と検討結果</summary>
Public Class S_ActRept_16_2
    Inherits S_ActReptSub
    Public Sub New()
        MyBase.New(False, 7)
    End Sub
End Class
