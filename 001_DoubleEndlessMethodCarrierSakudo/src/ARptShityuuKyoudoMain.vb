' Builds the strength-check report for the support pillar, with a header, subreports chosen by
' pillar kind and a wait dialog that tracks printing progress. ReportStart fills the header,
' assigns the subreports and sets pageCountAll. PageStart and PageEnd then use m_nowPage against
' that total to show, update and close the dialog. ReportEnd disposes any dlgWait forms that are
' still open.
Imports Gslsn08.Sys

'''<summary>
'''ARptShityuuKyoudoMain の概要の説明です。
'''</summary>
Partial Public Class ARptShityuuKyoudoMain
    Inherits DataDynamics.ActiveReports.ActiveReport3

    Public Sub New(ByVal taniSI As Boolean)
        MyBase.New()

        ' この呼び出しは ActiveX Designer で必要です。
        InitializeComponent()

        ' The unit flag is kept so ReportStart can pass it to the subreports whose constructors
        ' take it.
        Me._taniSI = taniSI

    End Sub

    Private ReadOnly _taniSI As Boolean

    '印字した用紙枚数を取得するメンバー
    Private m_nowPage As Integer = 1
    '印刷前の待機ダイアログクラス
    Private m_waitDlg As dlgWait
    'レポート出力項目定数
    Private Const RPT_NAME As String = "支柱の強度検討"
    '総印刷枚数（レポート名称毎に要値設定）
    Private pageCountAll As Integer = 0

    Private Sub ARptMain_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.ReportStart


        'タイトル項目に値をセットします
        txtTime.Text = ConvertSn.DateTimeJpn()

        '索道名
        txtSakudouName.Text = Sengen_Mod.DS.Tables("索道名").Rows(0).Item("索道名").ToString

        txtTyuusyaku.Text = Sengen_Mod.ipBox

        'サブレポートの中身をセット
        sRptSekkeiJyouken.Report = New ARptSekkeiJyouken(_taniSI)

        sRptNTTowerShiyou.Report = New ARptNtTowerShiyou(_taniSI)

        ' When SS matches none of these cases, sRptShityuuKyoudo gets no report here.
        Select Case g_sShityuJoken.SS
            Case ClsShityuKajuSaveFile.ShityuSyubetsu.A_BothEnds
                sRptShityuuKyoudo.Report = New ARptShityuuKyoudoA(_taniSI)

            Case ClsShityuKajuSaveFile.ShityuSyubetsu.MON_Middle, _
             ClsShityuKajuSaveFile.ShityuSyubetsu.MON_BothEnds
                sRptShityuuKyoudo.Report = New ARptShityuuKyoudoMon(_taniSI)

        End Select

        sRptNTTowerZakutsuView.Report = New ARptNtTowerZakutsuView

        ' pageCountAll must match what this layout prints. A_BothEnds drops the kasagi subreport
        ' and its page break, which gives 5 pages instead of 7.
        If g_sShityuJoken.SS = ClsShityuKajuSaveFile.ShityuSyubetsu.A_BothEnds Then

            '笠木出力しない 2012.09.24
            sRptKasagiZakutsuView.Visible = False
            PageBreak4.Enabled = False

            pageCountAll = 5
        Else
            sRptKasagiZakutsuView.Report = New ARptKasagiZakutsuView
            pageCountAll = 7
        End If

    End Sub

    Private Sub ActiveRpt_PageStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.PageStart
        '初回の時にダイアログを生成、表示
        If m_nowPage = 1 Then
            m_waitDlg = New dlgWait(pageCountAll)
            m_waitDlg.FreeText = RPT_NAME
            m_waitDlg.Show()
        End If

        ' m_waitDlg only exists after a page-1 PageStart, so this call needs that first pass.
        m_waitDlg.NowCount(m_nowPage.ToString)
    End Sub

    Private Sub ActiveRpt_PageEnd(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.PageEnd
        '終了時にダイアログを消す
        If m_nowPage = pageCountAll Then
            m_waitDlg.CloseDlg()
        End If
        m_nowPage += 1
    End Sub

    Private Sub ARptShityuuKyoudoMain_ReportEnd(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.ReportEnd

        '過去に生成されたダイアログを消す
        Dim arF As New ArrayList
        ' Forms are collected first and disposed afterwards, because disposing removes a form from
        ' OpenForms, which would change the collection during enumeration.
        For Each frm As Form In Application.OpenForms
            If TypeOf frm Is dlgWait Then
                arF.Add(frm)
            End If
        Next

        If arF.Count <> 0 Then
            For i As Integer = 0 To arF.Count - 1
                CType(arF(i), Form).Dispose()
            Next
        End If
    End Sub
End Class
