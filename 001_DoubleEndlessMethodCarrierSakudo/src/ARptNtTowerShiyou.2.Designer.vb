Partial Public Class ARptNtTowerShiyou
    Inherits DataDynamics.ActiveReports.ActiveReport3

    'メモ: 以下のプロシージャは ActiveReports デザイナで必要です。
    'ActiveReports デザイナを使用して変更できます。
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.PageHeader = New DataDynamics.ActiveReports.PageHeader
        Me.Detail = New DataDynamics.ActiveReports.Detail
        Me.TextBox1 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox2 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox3 = New DataDynamics.ActiveReports.TextBox
        Me.txt1ShityuuHabaResult = New DataDynamics.ActiveReports.TextBox
        Me.TextBox76 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox4 = New DataDynamics.ActiveReports.TextBox
        Me.txt1SyuzaiNameResult = New DataDynamics.ActiveReports.TextBox
        Me.TextBox5 = New DataDynamics.ActiveReports.TextBox
        Me.txt1HojyozaiNameResult = New DataDynamics.ActiveReports.TextBox
        Me.TextBox6 = New DataDynamics.ActiveReports.TextBox
        Me.txt1HojyozaiKankakuResult = New DataDynamics.ActiveReports.TextBox
        Me.TextBox80 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox7 = New DataDynamics.ActiveReports.TextBox
        Me.txt1ShityuuWeightResult = New DataDynamics.ActiveReports.TextBox
        Me.TextBox82 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox8 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox9 = New DataDynamics.ActiveReports.TextBox
        Me.txt2DanmensekiResult = New DataDynamics.ActiveReports.TextBox
        Me.TextBox84 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox10 = New DataDynamics.ActiveReports.TextBox
        Me.txt2JyuushinIchiResult = New DataDynamics.ActiveReports.TextBox
        Me.TextBox86 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox11 = New DataDynamics.ActiveReports.TextBox
        Me.txt2Danmen2MomentResult = New DataDynamics.ActiveReports.TextBox
        Me.TextBox88 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox12 = New DataDynamics.ActiveReports.TextBox
        Me.txt2Danmen2HankeiResult = New DataDynamics.ActiveReports.TextBox
        Me.TextBox91 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox13 = New DataDynamics.ActiveReports.TextBox
        Me.txt2Shiki1HojyozaiKankaku = New DataDynamics.ActiveReports.TextBox
        Me.TextBox89 = New DataDynamics.ActiveReports.TextBox
        Me.txt2Shiki2Danmen2Hankei = New DataDynamics.ActiveReports.TextBox
        Me.TextBox14 = New DataDynamics.ActiveReports.TextBox
        Me.txt2KozaiHosonagahiResult = New DataDynamics.ActiveReports.TextBox
        Me.TextBox16 = New DataDynamics.ActiveReports.TextBox
        Me.txt3ShityuuHeight = New DataDynamics.ActiveReports.TextBox
        Me.TextBox17 = New DataDynamics.ActiveReports.TextBox
        Me.txt3Shiki2Danmenseki = New DataDynamics.ActiveReports.TextBox
        Me.TextBox31 = New DataDynamics.ActiveReports.TextBox
        Me.txt3KumitatezaiDanmensekiResult = New DataDynamics.ActiveReports.TextBox
        Me.TextBox33 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox18 = New DataDynamics.ActiveReports.TextBox
        Me.txt3shiki1ShityuuHaba = New DataDynamics.ActiveReports.TextBox
        Me.TextBox34 = New DataDynamics.ActiveReports.TextBox
        Me.txt3Shiki2JyuushinIchi = New DataDynamics.ActiveReports.TextBox
        Me.TextBox39 = New DataDynamics.ActiveReports.TextBox
        Me.txt3ShityuCenterKozaiJyuushinIchiKankakuResult = New DataDynamics.ActiveReports.TextBox
        Me.TextBox35 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox19 = New DataDynamics.ActiveReports.TextBox
        Me.txt3Shiki2Danmen2Moment = New DataDynamics.ActiveReports.TextBox
        Me.TextBox41 = New DataDynamics.ActiveReports.TextBox
        Me.txt3Shiki2Danmenseki2 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox43 = New DataDynamics.ActiveReports.TextBox
        Me.txt3Shiki3ShityuCenterKozaiJyuushinIchiKankaku = New DataDynamics.ActiveReports.TextBox
        Me.TextBox45 = New DataDynamics.ActiveReports.TextBox
        Me.txt3Danmen2MomentResult = New DataDynamics.ActiveReports.TextBox
        Me.TextBox36 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox20 = New DataDynamics.ActiveReports.TextBox
        Me.txt3Shiki3Danmen2Moment = New DataDynamics.ActiveReports.TextBox
        Me.TextBox47 = New DataDynamics.ActiveReports.TextBox
        Me.txt3Shiki1ShityuuHaba2 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox48 = New DataDynamics.ActiveReports.TextBox
        Me.txt3DanmenKeisuuResult = New DataDynamics.ActiveReports.TextBox
        Me.TextBox50 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox21 = New DataDynamics.ActiveReports.TextBox
        Me.txt3Shiki3Danmen2Moment2 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox51 = New DataDynamics.ActiveReports.TextBox
        Me.txt3Shiki3KumitatezaiDanmenseki2 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox52 = New DataDynamics.ActiveReports.TextBox
        Me.txt3Danmen2HankeiResult = New DataDynamics.ActiveReports.TextBox
        Me.TextBox53 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox22 = New DataDynamics.ActiveReports.TextBox
        Me.txt3Shiki3ShityuHeight = New DataDynamics.ActiveReports.TextBox
        Me.TextBox57 = New DataDynamics.ActiveReports.TextBox
        Me.txt3Shiki3Danmen2Hankei = New DataDynamics.ActiveReports.TextBox
        Me.TextBox58 = New DataDynamics.ActiveReports.TextBox
        Me.txt3KumitatezaiHosonagahi = New DataDynamics.ActiveReports.TextBox
        Me.TextBox23 = New DataDynamics.ActiveReports.TextBox
        Me.txt3ShikiKozaiKumitatezaiHosonagahi = New DataDynamics.ActiveReports.TextBox
        Me.TextBox59 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox70 = New DataDynamics.ActiveReports.TextBox
        Me.txt3ToukaHosonagahiResult = New DataDynamics.ActiveReports.TextBox
        Me.TextBox24 = New DataDynamics.ActiveReports.TextBox
        Me.txt3ZakutsuKeisuuResult = New DataDynamics.ActiveReports.TextBox
        Me.TextBox63 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox64 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox25 = New DataDynamics.ActiveReports.TextBox
        Me.txt3KyoyouAssyukuOuryokudoResult = New DataDynamics.ActiveReports.TextBox
        Me.txt3KyoyouAssyukuOuryokudoResultTani = New DataDynamics.ActiveReports.TextBox
        Me.TextBox26 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox65 = New DataDynamics.ActiveReports.TextBox
        Me.Line1 = New DataDynamics.ActiveReports.Line
        Me.Line2 = New DataDynamics.ActiveReports.Line
        Me.Line3 = New DataDynamics.ActiveReports.Line
        Me.Line4 = New DataDynamics.ActiveReports.Line
        Me.Line5 = New DataDynamics.ActiveReports.Line
        Me.Line6 = New DataDynamics.ActiveReports.Line
        Me.Line7 = New DataDynamics.ActiveReports.Line
        Me.Line8 = New DataDynamics.ActiveReports.Line
        Me.Line9 = New DataDynamics.ActiveReports.Line
        Me.Line10 = New DataDynamics.ActiveReports.Line
        Me.Line11 = New DataDynamics.ActiveReports.Line
        Me.Line12 = New DataDynamics.ActiveReports.Line
        Me.Line13 = New DataDynamics.ActiveReports.Line
        Me.Line14 = New DataDynamics.ActiveReports.Line
        Me.Line15 = New DataDynamics.ActiveReports.Line
        Me.Line16 = New DataDynamics.ActiveReports.Line
        Me.PageFooter = New DataDynamics.ActiveReports.PageFooter
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader
        '
        Me.PageHeader.Height = 0.0!
        Me.PageHeader.Name = "PageHeader"
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.TextBox1, Me.TextBox2, Me.TextBox3, Me.txt1ShityuuHabaResult, Me.TextBox76, Me.TextBox4, Me.txt1SyuzaiNameResult, Me.TextBox5, Me.txt1HojyozaiNameResult, Me.TextBox6, Me.txt1HojyozaiKankakuResult, Me.TextBox80, Me.TextBox7, Me.txt1ShityuuWeightResult, Me.TextBox82, Me.TextBox8, Me.TextBox9, Me.txt2DanmensekiResult, Me.TextBox84, Me.TextBox10, Me.txt2JyuushinIchiResult, Me.TextBox86, Me.TextBox11, Me.txt2Danmen2MomentResult, Me.TextBox88, Me.TextBox12, Me.txt2Danmen2HankeiResult, Me.TextBox91, Me.TextBox13, Me.txt2Shiki1HojyozaiKankaku, Me.TextBox89, Me.txt2Shiki2Danmen2Hankei, Me.TextBox14, Me.txt2KozaiHosonagahiResult, Me.TextBox16, Me.txt3ShityuuHeight, Me.TextBox17, Me.txt3Shiki2Danmenseki, Me.TextBox31, Me.txt3KumitatezaiDanmensekiResult, Me.TextBox33, Me.TextBox18, Me.txt3shiki1ShityuuHaba, Me.TextBox34, Me.txt3Shiki2JyuushinIchi, Me.TextBox39, Me.txt3ShityuCenterKozaiJyuushinIchiKankakuResult, Me.TextBox35, Me.TextBox19, Me.txt3Shiki2Danmen2Moment, Me.TextBox41, Me.txt3Shiki2Danmenseki2, Me.TextBox43, Me.txt3Shiki3ShityuCenterKozaiJyuushinIchiKankaku, Me.TextBox45, Me.txt3Danmen2MomentResult, Me.TextBox36, Me.TextBox20, Me.txt3Shiki3Danmen2Moment, Me.TextBox47, Me.txt3Shiki1ShityuuHaba2, Me.TextBox48, Me.txt3DanmenKeisuuResult, Me.TextBox50, Me.TextBox21, Me.txt3Shiki3Danmen2Moment2, Me.TextBox51, Me.txt3Shiki3KumitatezaiDanmenseki2, Me.TextBox52, Me.txt3Danmen2HankeiResult, Me.TextBox53, Me.TextBox22, Me.txt3Shiki3ShityuHeight, Me.TextBox57, Me.txt3Shiki3Danmen2Hankei, Me.TextBox58, Me.txt3KumitatezaiHosonagahi, Me.TextBox23, Me.txt3ShikiKozaiKumitatezaiHosonagahi, Me.TextBox59, Me.TextBox70, Me.txt3ToukaHosonagahiResult, Me.TextBox24, Me.txt3ZakutsuKeisuuResult, Me.TextBox63, Me.TextBox64, Me.TextBox25, Me.txt3KyoyouAssyukuOuryokudoResult, Me.txt3KyoyouAssyukuOuryokudoResultTani, Me.TextBox26, Me.TextBox65, Me.Line1, Me.Line2, Me.Line3, Me.Line4, Me.Line5, Me.Line6, Me.Line7, Me.Line8, Me.Line9, Me.Line10, Me.Line11, Me.Line12, Me.Line13, Me.Line14, Me.Line15, Me.Line16})
        Me.Detail.Height = 5.1458342!
        Me.Detail.Name = "Detail"
        '
        'TextBox1
        '
        Me.TextBox1.Height = 0.1979167!
        Me.TextBox1.Left = 0.0!
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Style = "font-size: 9pt; "
        Me.TextBox1.Text = "2.NTタワーの仕様"
        Me.TextBox1.Top = 0.0!
        Me.TextBox1.Width = 3.0!
        '
        'TextBox2
        '
        Me.TextBox2.Height = 0.1979167!
        Me.TextBox2.Left = 0.1968504!
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Style = "font-size: 9pt; "
        Me.TextBox2.Text = "(1) NTタワーの寸法"
        Me.TextBox2.Top = 0.1979167!
        Me.TextBox2.Width = 3.0!
        '
        'TextBox3
        '
        Me.TextBox3.Height = 0.1979167!
        Me.TextBox3.Left = 0.3937007!
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Style = "font-size: 9pt; "
        Me.TextBox3.Text = "支柱幅                     B ・・・・・・・・・・・・・・"
        Me.TextBox3.Top = 0.3958334!
        Me.TextBox3.Width = 4.5208333!
        '
        'txt1ShityuuHabaResult
        '
        Me.txt1ShityuuHabaResult.Height = 0.1979167!
        Me.txt1ShityuuHabaResult.Left = 4.914534!
        Me.txt1ShityuuHabaResult.Name = "txt1ShityuuHabaResult"
        Me.txt1ShityuuHabaResult.Style = "text-align: right; font-size: 9pt; "
        Me.txt1ShityuuHabaResult.Text = "@@@@@"
        Me.txt1ShityuuHabaResult.Top = 0.3958334!
        Me.txt1ShityuuHabaResult.Width = 0.7!
        '
        'TextBox76
        '
        Me.TextBox76.Height = 0.1979167!
        Me.TextBox76.Left = 5.622868!
        Me.TextBox76.Name = "TextBox76"
        Me.TextBox76.Style = "font-size: 9pt; "
        Me.TextBox76.Text = "[cm]"
        Me.TextBox76.Top = 0.3958334!
        Me.TextBox76.Width = 0.6!
        '
        'TextBox4
        '
        Me.TextBox4.Height = 0.1979167!
        Me.TextBox4.Left = 0.3937007!
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Style = "font-size: 9pt; "
        Me.TextBox4.Text = "主材                         ・・・・・・・・・・・・・・"
        Me.TextBox4.Top = 0.5937501!
        Me.TextBox4.Width = 4.5208333!
        '
        'txt1SyuzaiNameResult
        '
        Me.txt1SyuzaiNameResult.Height = 0.1979167!
        Me.txt1SyuzaiNameResult.Left = 4.914534!
        Me.txt1SyuzaiNameResult.Name = "txt1SyuzaiNameResult"
        Me.txt1SyuzaiNameResult.Style = "font-size: 9pt; "
        Me.txt1SyuzaiNameResult.Text = "@@@@@"
        Me.txt1SyuzaiNameResult.Top = 0.5937501!
        Me.txt1SyuzaiNameResult.Width = 1.3!
        '
        'TextBox5
        '
        Me.TextBox5.Height = 0.1979167!
        Me.TextBox5.Left = 0.3937007!
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Style = "font-size: 9pt; "
        Me.TextBox5.Text = "補助材                       ・・・・・・・・・・・・・・"
        Me.TextBox5.Top = 0.7916668!
        Me.TextBox5.Width = 4.5208333!
        '
        'txt1HojyozaiNameResult
        '
        Me.txt1HojyozaiNameResult.Height = 0.1979167!
        Me.txt1HojyozaiNameResult.Left = 4.914534!
        Me.txt1HojyozaiNameResult.Name = "txt1HojyozaiNameResult"
        Me.txt1HojyozaiNameResult.Style = "font-size: 9pt; "
        Me.txt1HojyozaiNameResult.Text = "@@@@@"
        Me.txt1HojyozaiNameResult.Top = 0.7916668!
        Me.txt1HojyozaiNameResult.Width = 1.3!
        '
        'TextBox6
        '
        Me.TextBox6.Height = 0.1979167!
        Me.TextBox6.Left = 0.3937007!
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Style = "font-size: 9pt; "
        Me.TextBox6.Text = "補助材間隔                 ℓ ・・・・・・・・・・・・・・"
        Me.TextBox6.Top = 0.9895835!
        Me.TextBox6.Width = 4.5208333!
        '
        'txt1HojyozaiKankakuResult
        '
        Me.txt1HojyozaiKankakuResult.Height = 0.1979167!
        Me.txt1HojyozaiKankakuResult.Left = 4.914534!
        Me.txt1HojyozaiKankakuResult.Name = "txt1HojyozaiKankakuResult"
        Me.txt1HojyozaiKankakuResult.Style = "text-align: right; font-size: 9pt; "
        Me.txt1HojyozaiKankakuResult.Text = "@@@@@"
        Me.txt1HojyozaiKankakuResult.Top = 0.9895835!
        Me.txt1HojyozaiKankakuResult.Width = 0.7!
        '
        'TextBox80
        '
        Me.TextBox80.Height = 0.1979167!
        Me.TextBox80.Left = 5.622868!
        Me.TextBox80.Name = "TextBox80"
        Me.TextBox80.Style = "font-size: 9pt; "
        Me.TextBox80.Text = "[cm]"
        Me.TextBox80.Top = 0.9895835!
        Me.TextBox80.Width = 0.6!
        '
        'TextBox7
        '
        Me.TextBox7.Height = 0.1979167!
        Me.TextBox7.Left = 0.3937007!
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Style = "font-size: 9pt; "
        Me.TextBox7.Text = "(参考)材料重量             Wt ・・・・・・・・・・・・・・"
        Me.TextBox7.Top = 1.1875002!
        Me.TextBox7.Width = 4.5208333!
        '
        'txt1ShityuuWeightResult
        '
        Me.txt1ShityuuWeightResult.Height = 0.1979167!
        Me.txt1ShityuuWeightResult.Left = 4.914534!
        Me.txt1ShityuuWeightResult.Name = "txt1ShityuuWeightResult"
        Me.txt1ShityuuWeightResult.Style = "text-align: right; font-size: 9pt; "
        Me.txt1ShityuuWeightResult.Text = "@@@@@"
        Me.txt1ShityuuWeightResult.Top = 1.1875002!
        Me.txt1ShityuuWeightResult.Width = 0.7!
        '
        'TextBox82
        '
        Me.TextBox82.Height = 0.1979167!
        Me.TextBox82.Left = 5.622868!
        Me.TextBox82.Name = "TextBox82"
        Me.TextBox82.Style = "font-size: 9pt; "
        Me.TextBox82.Text = "[kg/m]"
        Me.TextBox82.Top = 1.1875002!
        Me.TextBox82.Width = 0.6!
        '
        'TextBox8
        '
        Me.TextBox8.Height = 0.1979167!
        Me.TextBox8.Left = 0.1968504!
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Style = "font-size: 9pt; "
        Me.TextBox8.Text = "(2) 構材(主材1本)の性能"
        Me.TextBox8.Top = 1.3854169!
        Me.TextBox8.Width = 3.0!
        '
        'TextBox9
        '
        Me.TextBox9.Height = 0.1979167!
        Me.TextBox9.Left = 0.3937007!
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Style = "font-size: 9pt; "
        Me.TextBox9.Text = "断面積                     a ・・・・・・・・・・・・・・"
        Me.TextBox9.Top = 1.5833336!
        Me.TextBox9.Width = 4.5208333!
        '
        'txt2DanmensekiResult
        '
        Me.txt2DanmensekiResult.Height = 0.1979167!
        Me.txt2DanmensekiResult.Left = 4.914534!
        Me.txt2DanmensekiResult.Name = "txt2DanmensekiResult"
        Me.txt2DanmensekiResult.Style = "text-align: right; font-size: 9pt; "
        Me.txt2DanmensekiResult.Text = "@@@@@"
        Me.txt2DanmensekiResult.Top = 1.5833336!
        Me.txt2DanmensekiResult.Width = 0.7!
        '
        'TextBox84
        '
        Me.TextBox84.Height = 0.1979167!
        Me.TextBox84.Left = 5.622868!
        Me.TextBox84.Name = "TextBox84"
        Me.TextBox84.Style = "font-size: 9pt; "
        Me.TextBox84.Text = "[cm²]"
        Me.TextBox84.Top = 1.5833336!
        Me.TextBox84.Width = 0.6!
        '
        'TextBox10
        '
        Me.TextBox10.Height = 0.1979167!
        Me.TextBox10.Left = 0.3937007!
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Style = "font-size: 9pt; "
        Me.TextBox10.Text = "重心位置                   C ・・・・・・・・・・・・・・"
        Me.TextBox10.Top = 1.7812503!
        Me.TextBox10.Width = 4.5208333!
        '
        'txt2JyuushinIchiResult
        '
        Me.txt2JyuushinIchiResult.Height = 0.1979167!
        Me.txt2JyuushinIchiResult.Left = 4.914534!
        Me.txt2JyuushinIchiResult.Name = "txt2JyuushinIchiResult"
        Me.txt2JyuushinIchiResult.Style = "text-align: right; font-size: 9pt; "
        Me.txt2JyuushinIchiResult.Text = "@@@@@"
        Me.txt2JyuushinIchiResult.Top = 1.7812503!
        Me.txt2JyuushinIchiResult.Width = 0.7!
        '
        'TextBox86
        '
        Me.TextBox86.Height = 0.1979167!
        Me.TextBox86.Left = 5.622868!
        Me.TextBox86.Name = "TextBox86"
        Me.TextBox86.Style = "font-size: 9pt; "
        Me.TextBox86.Text = "[cm]"
        Me.TextBox86.Top = 1.7812503!
        Me.TextBox86.Width = 0.6!
        '
        'TextBox11
        '
        Me.TextBox11.Height = 0.1979167!
        Me.TextBox11.Left = 0.3937007!
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Style = "font-size: 9pt; "
        Me.TextBox11.Text = "断面二次モーメント         Ix ・・・・・・・・・・・・・・"
        Me.TextBox11.Top = 1.979167!
        Me.TextBox11.Width = 4.5208333!
        '
        'txt2Danmen2MomentResult
        '
        Me.txt2Danmen2MomentResult.Height = 0.1979167!
        Me.txt2Danmen2MomentResult.Left = 4.914534!
        Me.txt2Danmen2MomentResult.Name = "txt2Danmen2MomentResult"
        Me.txt2Danmen2MomentResult.Style = "text-align: right; font-size: 9pt; "
        Me.txt2Danmen2MomentResult.Text = "@@@@@"
        Me.txt2Danmen2MomentResult.Top = 1.979167!
        Me.txt2Danmen2MomentResult.Width = 0.7!
        '
        'TextBox88
        '
        Me.TextBox88.Height = 0.1979167!
        Me.TextBox88.Left = 5.622868!
        Me.TextBox88.Name = "TextBox88"
        Me.TextBox88.Style = "font-size: 9pt; "
        Me.TextBox88.Text = "[cm⁴]"
        Me.TextBox88.Top = 1.979167!
        Me.TextBox88.Width = 0.6!
        '
        'TextBox12
        '
        Me.TextBox12.Height = 0.1979167!
        Me.TextBox12.Left = 0.3937007!
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Style = "font-size: 9pt; "
        Me.TextBox12.Text = "断面二次半径               ix ・・・・・・・・・・・・・・"
        Me.TextBox12.Top = 2.1770837!
        Me.TextBox12.Width = 4.5208333!
        '
        'txt2Danmen2HankeiResult
        '
        Me.txt2Danmen2HankeiResult.Height = 0.1979167!
        Me.txt2Danmen2HankeiResult.Left = 4.914534!
        Me.txt2Danmen2HankeiResult.Name = "txt2Danmen2HankeiResult"
        Me.txt2Danmen2HankeiResult.Style = "text-align: right; font-size: 9pt; "
        Me.txt2Danmen2HankeiResult.Text = "@@@@@"
        Me.txt2Danmen2HankeiResult.Top = 2.1770837!
        Me.txt2Danmen2HankeiResult.Width = 0.7!
        '
        'TextBox91
        '
        Me.TextBox91.Height = 0.1979167!
        Me.TextBox91.Left = 5.622868!
        Me.TextBox91.Name = "TextBox91"
        Me.TextBox91.Style = "font-size: 9pt; "
        Me.TextBox91.Text = "[cm]"
        Me.TextBox91.Top = 2.1770837!
        Me.TextBox91.Width = 0.6!
        '
        'TextBox13
        '
        Me.TextBox13.Height = 0.1979167!
        Me.TextBox13.Left = 0.3937007!
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Style = "font-size: 9pt; "
        Me.TextBox13.Text = "構材細長比   λA = ℓ / ix ="
        Me.TextBox13.Top = 2.3750004!
        Me.TextBox13.Width = 2.2!
        '
        'txt2Shiki1HojyozaiKankaku
        '
        Me.txt2Shiki1HojyozaiKankaku.Height = 0.1979167!
        Me.txt2Shiki1HojyozaiKankaku.Left = 2.6!
        Me.txt2Shiki1HojyozaiKankaku.Name = "txt2Shiki1HojyozaiKankaku"
        Me.txt2Shiki1HojyozaiKankaku.Style = "text-align: right; font-size: 9pt; "
        Me.txt2Shiki1HojyozaiKankaku.Text = "@@"
        Me.txt2Shiki1HojyozaiKankaku.Top = 2.3750004!
        Me.txt2Shiki1HojyozaiKankaku.Width = 0.5!
        '
        'TextBox89
        '
        Me.TextBox89.Height = 0.1979167!
        Me.TextBox89.Left = 3.1!
        Me.TextBox89.Name = "TextBox89"
        Me.TextBox89.Style = "font-size: 9pt; "
        Me.TextBox89.Text = "/"
        Me.TextBox89.Top = 2.3750004!
        Me.TextBox89.Width = 0.2!
        '
        'txt2Shiki2Danmen2Hankei
        '
        Me.txt2Shiki2Danmen2Hankei.Height = 0.1979167!
        Me.txt2Shiki2Danmen2Hankei.Left = 3.3!
        Me.txt2Shiki2Danmen2Hankei.Name = "txt2Shiki2Danmen2Hankei"
        Me.txt2Shiki2Danmen2Hankei.Style = "font-size: 9pt; "
        Me.txt2Shiki2Danmen2Hankei.Text = "@@"
        Me.txt2Shiki2Danmen2Hankei.Top = 2.3750004!
        Me.txt2Shiki2Danmen2Hankei.Width = 0.5!
        '
        'TextBox14
        '
        Me.TextBox14.Height = 0.1979167!
        Me.TextBox14.Left = 3.8!
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Style = "font-size: 9pt; "
        Me.TextBox14.Text = "="
        Me.TextBox14.Top = 2.3750004!
        Me.TextBox14.Width = 0.2!
        '
        'txt2KozaiHosonagahiResult
        '
        Me.txt2KozaiHosonagahiResult.Height = 0.1979167!
        Me.txt2KozaiHosonagahiResult.Left = 4.914534!
        Me.txt2KozaiHosonagahiResult.Name = "txt2KozaiHosonagahiResult"
        Me.txt2KozaiHosonagahiResult.Style = "text-align: right; font-size: 9pt; "
        Me.txt2KozaiHosonagahiResult.Text = "@@@@@"
        Me.txt2KozaiHosonagahiResult.Top = 2.3750004!
        Me.txt2KozaiHosonagahiResult.Width = 0.7!
        '
        'TextBox16
        '
        Me.TextBox16.Height = 0.1979167!
        Me.TextBox16.Left = 0.1968504!
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Style = "font-size: 9pt; "
        Me.TextBox16.Text = "(3) 組立材(NTタワー)の性能"
        Me.TextBox16.Top = 2.5729171!
        Me.TextBox16.Width = 3.0!
        '
        'txt3ShityuuHeight
        '
        Me.txt3ShityuuHeight.Height = 0.1979167!
        Me.txt3ShityuuHeight.Left = 3.3!
        Me.txt3ShityuuHeight.Name = "txt3ShityuuHeight"
        Me.txt3ShityuuHeight.Style = "font-size: 9pt; "
        Me.txt3ShityuuHeight.Text = "支柱全長 H = @@ [m]"
        Me.txt3ShityuuHeight.Top = 2.5729171!
        Me.txt3ShityuuHeight.Width = 2.5!
        '
        'TextBox17
        '
        Me.TextBox17.Height = 0.1979167!
        Me.TextBox17.Left = 0.3937007!
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Style = "font-size: 9pt; "
        Me.TextBox17.Text = "断面積       A = 4 × a = 4 ×"
        Me.TextBox17.Top = 2.7708338!
        Me.TextBox17.Width = 2.2!
        '
        'txt3Shiki2Danmenseki
        '
        Me.txt3Shiki2Danmenseki.Height = 0.1979167!
        Me.txt3Shiki2Danmenseki.Left = 2.6!
        Me.txt3Shiki2Danmenseki.Name = "txt3Shiki2Danmenseki"
        Me.txt3Shiki2Danmenseki.Style = "text-align: right; font-size: 9pt; "
        Me.txt3Shiki2Danmenseki.Text = "@@"
        Me.txt3Shiki2Danmenseki.Top = 2.7708338!
        Me.txt3Shiki2Danmenseki.Width = 0.6!
        '
        'TextBox31
        '
        Me.TextBox31.Height = 0.1979167!
        Me.TextBox31.Left = 3.8!
        Me.TextBox31.Name = "TextBox31"
        Me.TextBox31.Style = "font-size: 9pt; "
        Me.TextBox31.Text = "="
        Me.TextBox31.Top = 2.7708338!
        Me.TextBox31.Width = 0.2!
        '
        'txt3KumitatezaiDanmensekiResult
        '
        Me.txt3KumitatezaiDanmensekiResult.Height = 0.1979167!
        Me.txt3KumitatezaiDanmensekiResult.Left = 4.914534!
        Me.txt3KumitatezaiDanmensekiResult.Name = "txt3KumitatezaiDanmensekiResult"
        Me.txt3KumitatezaiDanmensekiResult.Style = "text-align: right; font-size: 9pt; "
        Me.txt3KumitatezaiDanmensekiResult.Text = "@@@@@"
        Me.txt3KumitatezaiDanmensekiResult.Top = 2.7708338!
        Me.txt3KumitatezaiDanmensekiResult.Width = 0.7!
        '
        'TextBox33
        '
        Me.TextBox33.Height = 0.1979167!
        Me.TextBox33.Left = 5.622868!
        Me.TextBox33.Name = "TextBox33"
        Me.TextBox33.Style = "font-size: 9pt; "
        Me.TextBox33.Text = "[cm²]"
        Me.TextBox33.Top = 2.7708338!
        Me.TextBox33.Width = 0.6!
        '
        'TextBox18
        '
        Me.TextBox18.Height = 0.1979167!
        Me.TextBox18.Left = 0.3937007!
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Style = "font-size: 9pt; "
        Me.TextBox18.Text = "構材重心までの間隔 e = B/2 − C ="
        Me.TextBox18.Top = 2.9687505!
        Me.TextBox18.Width = 2.2!
        '
        'txt3shiki1ShityuuHaba
        '
        Me.txt3shiki1ShityuuHaba.Height = 0.1979167!
        Me.txt3shiki1ShityuuHaba.Left = 2.6!
        Me.txt3shiki1ShityuuHaba.Name = "txt3shiki1ShityuuHaba"
        Me.txt3shiki1ShityuuHaba.Style = "text-align: right; font-size: 9pt; "
        Me.txt3shiki1ShityuuHaba.Text = "@@"
        Me.txt3shiki1ShityuuHaba.Top = 2.9687505!
        Me.txt3shiki1ShityuuHaba.Width = 0.5!
        '
        'TextBox34
        '
        Me.TextBox34.Height = 0.1979167!
        Me.TextBox34.Left = 3.1!
        Me.TextBox34.Name = "TextBox34"
        Me.TextBox34.Style = "font-size: 9pt; "
        Me.TextBox34.Text = "/ 2 −"
        Me.TextBox34.Top = 2.9687505!
        Me.TextBox34.Width = 0.5!
        '
        'txt3Shiki2JyuushinIchi
        '
        Me.txt3Shiki2JyuushinIchi.Height = 0.1979167!
        Me.txt3Shiki2JyuushinIchi.Left = 3.6!
        Me.txt3Shiki2JyuushinIchi.Name = "txt3Shiki2JyuushinIchi"
        Me.txt3Shiki2JyuushinIchi.Style = "font-size: 9pt; "
        Me.txt3Shiki2JyuushinIchi.Text = "@@"
        Me.txt3Shiki2JyuushinIchi.Top = 2.9687505!
        Me.txt3Shiki2JyuushinIchi.Width = 0.5!
        '
        'TextBox39
        '
        Me.TextBox39.Height = 0.1979167!
        Me.TextBox39.Left = 4.1!
        Me.TextBox39.Name = "TextBox39"
        Me.TextBox39.Style = "font-size: 9pt; "
        Me.TextBox39.Text = "="
        Me.TextBox39.Top = 2.9687505!
        Me.TextBox39.Width = 0.2!
        '
        'txt3ShityuCenterKozaiJyuushinIchiKankakuResult
        '
        Me.txt3ShityuCenterKozaiJyuushinIchiKankakuResult.Height = 0.1979167!
        Me.txt3ShityuCenterKozaiJyuushinIchiKankakuResult.Left = 4.914534!
        Me.txt3ShityuCenterKozaiJyuushinIchiKankakuResult.Name = "txt3ShityuCenterKozaiJyuushinIchiKankakuResult"
        Me.txt3ShityuCenterKozaiJyuushinIchiKankakuResult.Style = "text-align: right; font-size: 9pt; "
        Me.txt3ShityuCenterKozaiJyuushinIchiKankakuResult.Text = "@@@@@"
        Me.txt3ShityuCenterKozaiJyuushinIchiKankakuResult.Top = 2.9687505!
        Me.txt3ShityuCenterKozaiJyuushinIchiKankakuResult.Width = 0.7!
        '
        'TextBox35
        '
        Me.TextBox35.Height = 0.1979167!
        Me.TextBox35.Left = 5.622868!
        Me.TextBox35.Name = "TextBox35"
        Me.TextBox35.Style = "font-size: 9pt; "
        Me.TextBox35.Text = "[cm]"
        Me.TextBox35.Top = 2.9687505!
        Me.TextBox35.Width = 0.6!
        '
        'TextBox19
        '
        Me.TextBox19.Height = 0.1979167!
        Me.TextBox19.Left = 0.3937007!
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Style = "font-size: 9pt; "
        Me.TextBox19.Text = "断面二次モーメント I = 4×(Ix + a×e²) = 4×("
        Me.TextBox19.Top = 3.1666672!
        Me.TextBox19.Width = 2.2!
        '
        'txt3Shiki2Danmen2Moment
        '
        Me.txt3Shiki2Danmen2Moment.Height = 0.1979167!
        Me.txt3Shiki2Danmen2Moment.Left = 2.6!
        Me.txt3Shiki2Danmen2Moment.Name = "txt3Shiki2Danmen2Moment"
        Me.txt3Shiki2Danmen2Moment.Style = "text-align: right; font-size: 9pt; "
        Me.txt3Shiki2Danmen2Moment.Text = "@@"
        Me.txt3Shiki2Danmen2Moment.Top = 3.1666672!
        Me.txt3Shiki2Danmen2Moment.Width = 0.5!
        '
        'TextBox41
        '
        Me.TextBox41.Height = 0.1979167!
        Me.TextBox41.Left = 3.1!
        Me.TextBox41.Name = "TextBox41"
        Me.TextBox41.Style = "font-size: 9pt; "
        Me.TextBox41.Text = "+"
        Me.TextBox41.Top = 3.1666672!
        Me.TextBox41.Width = 0.2!
        '
        'txt3Shiki2Danmenseki2
        '
        Me.txt3Shiki2Danmenseki2.Height = 0.1979167!
        Me.txt3Shiki2Danmenseki2.Left = 3.3!
        Me.txt3Shiki2Danmenseki2.Name = "txt3Shiki2Danmenseki2"
        Me.txt3Shiki2Danmenseki2.Style = "font-size: 9pt; "
        Me.txt3Shiki2Danmenseki2.Text = "@@"
        Me.txt3Shiki2Danmenseki2.Top = 3.1666672!
        Me.txt3Shiki2Danmenseki2.Width = 0.5!
        '
        'TextBox43
        '
        Me.TextBox43.Height = 0.1979167!
        Me.TextBox43.Left = 3.8!
        Me.TextBox43.Name = "TextBox43"
        Me.TextBox43.Style = "font-size: 9pt; "
        Me.TextBox43.Text = "×"
        Me.TextBox43.Top = 3.1666672!
        Me.TextBox43.Width = 0.2!
        '
        'txt3Shiki3ShityuCenterKozaiJyuushinIchiKankaku
        '
        Me.txt3Shiki3ShityuCenterKozaiJyuushinIchiKankaku.Height = 0.1979167!
        Me.txt3Shiki3ShityuCenterKozaiJyuushinIchiKankaku.Left = 4.0!
        Me.txt3Shiki3ShityuCenterKozaiJyuushinIchiKankaku.Name = "txt3Shiki3ShityuCenterKozaiJyuushinIchiKankaku"
        Me.txt3Shiki3ShityuCenterKozaiJyuushinIchiKankaku.Style = "font-size: 9pt; "
        Me.txt3Shiki3ShityuCenterKozaiJyuushinIchiKankaku.Text = "@@"
        Me.txt3Shiki3ShityuCenterKozaiJyuushinIchiKankaku.Top = 3.1666672!
        Me.txt3Shiki3ShityuCenterKozaiJyuushinIchiKankaku.Width = 0.6!
        '
        'TextBox45
        '
        Me.TextBox45.Height = 0.1979167!
        Me.TextBox45.Left = 4.6!
        Me.TextBox45.Name = "TextBox45"
        Me.TextBox45.Style = "font-size: 9pt; "
        Me.TextBox45.Text = ") ="
        Me.TextBox45.Top = 3.1666672!
        Me.TextBox45.Width = 0.3!
        '
        'txt3Danmen2MomentResult
        '
        Me.txt3Danmen2MomentResult.Height = 0.1979167!
        Me.txt3Danmen2MomentResult.Left = 4.914534!
        Me.txt3Danmen2MomentResult.Name = "txt3Danmen2MomentResult"
        Me.txt3Danmen2MomentResult.Style = "text-align: right; font-size: 9pt; "
        Me.txt3Danmen2MomentResult.Text = "@@@@@"
        Me.txt3Danmen2MomentResult.Top = 3.1666672!
        Me.txt3Danmen2MomentResult.Width = 0.7!
        '
        'TextBox36
        '
        Me.TextBox36.Height = 0.1979167!
        Me.TextBox36.Left = 5.622868!
        Me.TextBox36.Name = "TextBox36"
        Me.TextBox36.Style = "font-size: 9pt; "
        Me.TextBox36.Text = "[cm⁴]"
        Me.TextBox36.Top = 3.1666672!
        Me.TextBox36.Width = 0.6!
        '
        'TextBox20
        '
        Me.TextBox20.Height = 0.1979167!
        Me.TextBox20.Left = 0.3937007!
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Style = "font-size: 9pt; "
        Me.TextBox20.Text = "(参考)断面係数 Z = 2 × I / B = 2 ×"
        Me.TextBox20.Top = 3.3645839!
        Me.TextBox20.Width = 2.2!
        '
        'txt3Shiki3Danmen2Moment
        '
        Me.txt3Shiki3Danmen2Moment.Height = 0.1979167!
        Me.txt3Shiki3Danmen2Moment.Left = 2.6!
        Me.txt3Shiki3Danmen2Moment.Name = "txt3Shiki3Danmen2Moment"
        Me.txt3Shiki3Danmen2Moment.Style = "text-align: right; font-size: 9pt; "
        Me.txt3Shiki3Danmen2Moment.Text = "@@"
        Me.txt3Shiki3Danmen2Moment.Top = 3.3645839!
        Me.txt3Shiki3Danmen2Moment.Width = 0.5!
        '
        'TextBox47
        '
        Me.TextBox47.Height = 0.1979167!
        Me.TextBox47.Left = 3.1!
        Me.TextBox47.Name = "TextBox47"
        Me.TextBox47.Style = "font-size: 9pt; "
        Me.TextBox47.Text = "/"
        Me.TextBox47.Top = 3.3645839!
        Me.TextBox47.Width = 0.2!
        '
        'txt3Shiki1ShityuuHaba2
        '
        Me.txt3Shiki1ShityuuHaba2.Height = 0.1979167!
        Me.txt3Shiki1ShityuuHaba2.Left = 3.3!
        Me.txt3Shiki1ShityuuHaba2.Name = "txt3Shiki1ShityuuHaba2"
        Me.txt3Shiki1ShityuuHaba2.Style = "font-size: 9pt; "
        Me.txt3Shiki1ShityuuHaba2.Text = "@@"
        Me.txt3Shiki1ShityuuHaba2.Top = 3.3645839!
        Me.txt3Shiki1ShityuuHaba2.Width = 0.5!
        '
        'TextBox48
        '
        Me.TextBox48.Height = 0.1979167!
        Me.TextBox48.Left = 3.8!
        Me.TextBox48.Name = "TextBox48"
        Me.TextBox48.Style = "font-size: 9pt; "
        Me.TextBox48.Text = "="
        Me.TextBox48.Top = 3.3645839!
        Me.TextBox48.Width = 0.2!
        '
        'txt3DanmenKeisuuResult
        '
        Me.txt3DanmenKeisuuResult.Height = 0.1979167!
        Me.txt3DanmenKeisuuResult.Left = 4.914534!
        Me.txt3DanmenKeisuuResult.Name = "txt3DanmenKeisuuResult"
        Me.txt3DanmenKeisuuResult.Style = "text-align: right; font-size: 9pt; "
        Me.txt3DanmenKeisuuResult.Text = "@@@@@"
        Me.txt3DanmenKeisuuResult.Top = 3.3645839!
        Me.txt3DanmenKeisuuResult.Width = 0.7!
        '
        'TextBox50
        '
        Me.TextBox50.Height = 0.1979167!
        Me.TextBox50.Left = 5.622868!
        Me.TextBox50.Name = "TextBox50"
        Me.TextBox50.Style = "font-size: 9pt; "
        Me.TextBox50.Text = "[cm³]"
        Me.TextBox50.Top = 3.3645839!
        Me.TextBox50.Width = 0.6!
        '
        'TextBox21
        '
        Me.TextBox21.Height = 0.1979167!
        Me.TextBox21.Left = 0.3937007!
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Style = "font-size: 9pt; "
        Me.TextBox21.Text = "(参考)断面二次半径 i = √(I / A) = √("
        Me.TextBox21.Top = 3.5625006!
        Me.TextBox21.Width = 2.2!
        '
        'txt3Shiki3Danmen2Moment2
        '
        Me.txt3Shiki3Danmen2Moment2.Height = 0.1979167!
        Me.txt3Shiki3Danmen2Moment2.Left = 2.6!
        Me.txt3Shiki3Danmen2Moment2.Name = "txt3Shiki3Danmen2Moment2"
        Me.txt3Shiki3Danmen2Moment2.Style = "text-align: right; font-size: 9pt; "
        Me.txt3Shiki3Danmen2Moment2.Text = "@@"
        Me.txt3Shiki3Danmen2Moment2.Top = 3.5625006!
        Me.txt3Shiki3Danmen2Moment2.Width = 0.5!
        '
        'TextBox51
        '
        Me.TextBox51.Height = 0.1979167!
        Me.TextBox51.Left = 3.1!
        Me.TextBox51.Name = "TextBox51"
        Me.TextBox51.Style = "font-size: 9pt; "
        Me.TextBox51.Text = "/"
        Me.TextBox51.Top = 3.5625006!
        Me.TextBox51.Width = 0.2!
        '
        'txt3Shiki3KumitatezaiDanmenseki2
        '
        Me.txt3Shiki3KumitatezaiDanmenseki2.Height = 0.1979167!
        Me.txt3Shiki3KumitatezaiDanmenseki2.Left = 3.3!
        Me.txt3Shiki3KumitatezaiDanmenseki2.Name = "txt3Shiki3KumitatezaiDanmenseki2"
        Me.txt3Shiki3KumitatezaiDanmenseki2.Style = "font-size: 9pt; "
        Me.txt3Shiki3KumitatezaiDanmenseki2.Text = "@@"
        Me.txt3Shiki3KumitatezaiDanmenseki2.Top = 3.5625006!
        Me.txt3Shiki3KumitatezaiDanmenseki2.Width = 0.5!
        '
        'TextBox52
        '
        Me.TextBox52.Height = 0.1979167!
        Me.TextBox52.Left = 3.8!
        Me.TextBox52.Name = "TextBox52"
        Me.TextBox52.Style = "font-size: 9pt; "
        Me.TextBox52.Text = ") ="
        Me.TextBox52.Top = 3.5625006!
        Me.TextBox52.Width = 0.3!
        '
        'txt3Danmen2HankeiResult
        '
        Me.txt3Danmen2HankeiResult.Height = 0.1979167!
        Me.txt3Danmen2HankeiResult.Left = 4.914534!
        Me.txt3Danmen2HankeiResult.Name = "txt3Danmen2HankeiResult"
        Me.txt3Danmen2HankeiResult.Style = "text-align: right; font-size: 9pt; "
        Me.txt3Danmen2HankeiResult.Text = "@@@@@"
        Me.txt3Danmen2HankeiResult.Top = 3.5625006!
        Me.txt3Danmen2HankeiResult.Width = 0.7!
        '
        'TextBox53
        '
        Me.TextBox53.Height = 0.1979167!
        Me.TextBox53.Left = 5.622868!
        Me.TextBox53.Name = "TextBox53"
        Me.TextBox53.Style = "font-size: 9pt; "
        Me.TextBox53.Text = "[cm]"
        Me.TextBox53.Top = 3.5625006!
        Me.TextBox53.Width = 0.6!
        '
        'TextBox22
        '
        Me.TextBox22.Height = 0.1979167!
        Me.TextBox22.Left = 0.3937007!
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Style = "font-size: 9pt; "
        Me.TextBox22.Text = "(参考)組立材細長比 λ1 = H / i ="
        Me.TextBox22.Top = 3.7604173!
        Me.TextBox22.Width = 2.2!
        '
        'txt3Shiki3ShityuHeight
        '
        Me.txt3Shiki3ShityuHeight.Height = 0.1979167!
        Me.txt3Shiki3ShityuHeight.Left = 2.6!
        Me.txt3Shiki3ShityuHeight.Name = "txt3Shiki3ShityuHeight"
        Me.txt3Shiki3ShityuHeight.Style = "text-align: right; font-size: 9pt; "
        Me.txt3Shiki3ShityuHeight.Text = "@@"
        Me.txt3Shiki3ShityuHeight.Top = 3.7604173!
        Me.txt3Shiki3ShityuHeight.Width = 0.7!
        '
        'TextBox57
        '
        Me.TextBox57.Height = 0.1979167!
        Me.TextBox57.Left = 3.3!
        Me.TextBox57.Name = "TextBox57"
        Me.TextBox57.Style = "font-size: 9pt; "
        Me.TextBox57.Text = "/"
        Me.TextBox57.Top = 3.7604173!
        Me.TextBox57.Width = 0.2!
        '
        'txt3Shiki3Danmen2Hankei
        '
        Me.txt3Shiki3Danmen2Hankei.Height = 0.1979167!
        Me.txt3Shiki3Danmen2Hankei.Left = 3.5!
        Me.txt3Shiki3Danmen2Hankei.Name = "txt3Shiki3Danmen2Hankei"
        Me.txt3Shiki3Danmen2Hankei.Style = "font-size: 9pt; "
        Me.txt3Shiki3Danmen2Hankei.Text = "@@"
        Me.txt3Shiki3Danmen2Hankei.Top = 3.7604173!
        Me.txt3Shiki3Danmen2Hankei.Width = 0.5!
        '
        'TextBox58
        '
        Me.TextBox58.Height = 0.1979167!
        Me.TextBox58.Left = 4.0!
        Me.TextBox58.Name = "TextBox58"
        Me.TextBox58.Style = "font-size: 9pt; "
        Me.TextBox58.Text = "="
        Me.TextBox58.Top = 3.7604173!
        Me.TextBox58.Width = 0.2!
        '
        'txt3KumitatezaiHosonagahi
        '
        Me.txt3KumitatezaiHosonagahi.Height = 0.1979167!
        Me.txt3KumitatezaiHosonagahi.Left = 4.914534!
        Me.txt3KumitatezaiHosonagahi.Name = "txt3KumitatezaiHosonagahi"
        Me.txt3KumitatezaiHosonagahi.Style = "text-align: right; font-size: 9pt; "
        Me.txt3KumitatezaiHosonagahi.Text = "@@@@@"
        Me.txt3KumitatezaiHosonagahi.Top = 3.7604173!
        Me.txt3KumitatezaiHosonagahi.Width = 0.7!
        '
        'TextBox23
        '
        Me.TextBox23.Height = 0.1979167!
        Me.TextBox23.Left = 0.3937007!
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Style = "font-size: 9pt; "
        Me.TextBox23.Text = "等価細長比   λe = √(λA² + λ1²) = √("
        Me.TextBox23.Top = 3.958334!
        Me.TextBox23.Width = 2.2!
        '
        'txt3ShikiKozaiKumitatezaiHosonagahi
        '
        Me.txt3ShikiKozaiKumitatezaiHosonagahi.Height = 0.1979167!
        Me.txt3ShikiKozaiKumitatezaiHosonagahi.Left = 2.6!
        Me.txt3ShikiKozaiKumitatezaiHosonagahi.Name = "txt3ShikiKozaiKumitatezaiHosonagahi"
        Me.txt3ShikiKozaiKumitatezaiHosonagahi.Style = "text-align: right; font-size: 9pt; "
        Me.txt3ShikiKozaiKumitatezaiHosonagahi.Text = "@@"
        Me.txt3ShikiKozaiKumitatezaiHosonagahi.Top = 3.958334!
        Me.txt3ShikiKozaiKumitatezaiHosonagahi.Width = 1.5!
        '
        'TextBox59
        '
        Me.TextBox59.Height = 0.1979167!
        Me.TextBox59.Left = 4.1!
        Me.TextBox59.Name = "TextBox59"
        Me.TextBox59.Style = "font-size: 9pt; "
        Me.TextBox59.Text = ")"
        Me.TextBox59.Top = 3.958334!
        Me.TextBox59.Width = 0.2!
        '
        'TextBox70
        '
        Me.TextBox70.Height = 0.1979167!
        Me.TextBox70.Left = 4.3!
        Me.TextBox70.Name = "TextBox70"
        Me.TextBox70.Style = "font-size: 9pt; "
        Me.TextBox70.Text = "≒"
        Me.TextBox70.Top = 3.958334!
        Me.TextBox70.Width = 0.3!
        '
        'txt3ToukaHosonagahiResult
        '
        Me.txt3ToukaHosonagahiResult.Height = 0.1979167!
        Me.txt3ToukaHosonagahiResult.Left = 4.914534!
        Me.txt3ToukaHosonagahiResult.Name = "txt3ToukaHosonagahiResult"
        Me.txt3ToukaHosonagahiResult.Style = "text-align: right; font-size: 9pt; "
        Me.txt3ToukaHosonagahiResult.Text = "@@@@@"
        Me.txt3ToukaHosonagahiResult.Top = 3.958334!
        Me.txt3ToukaHosonagahiResult.Width = 0.7!
        '
        'TextBox24
        '
        Me.TextBox24.Height = 0.1979167!
        Me.TextBox24.Left = 0.3937007!
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Style = "font-size: 9pt; "
        Me.TextBox24.Text = "座屈係数                   ω ・・・・・・・・・・・・・・"
        Me.TextBox24.Top = 4.1562507!
        Me.TextBox24.Width = 4.5208333!
        '
        'txt3ZakutsuKeisuuResult
        '
        Me.txt3ZakutsuKeisuuResult.Height = 0.1979167!
        Me.txt3ZakutsuKeisuuResult.Left = 4.914534!
        Me.txt3ZakutsuKeisuuResult.Name = "txt3ZakutsuKeisuuResult"
        Me.txt3ZakutsuKeisuuResult.Style = "text-align: right; font-size: 9pt; "
        Me.txt3ZakutsuKeisuuResult.Text = "@@@@@"
        Me.txt3ZakutsuKeisuuResult.Top = 4.1562507!
        Me.txt3ZakutsuKeisuuResult.Width = 0.7!
        '
        'TextBox63
        '
        Me.TextBox63.Height = 0.1979167!
        Me.TextBox63.Left = 5.622868!
        Me.TextBox63.Name = "TextBox63"
        Me.TextBox63.Style = "font-size: 9pt; "
        Me.TextBox63.Text = "[ － ]"
        Me.TextBox63.Top = 4.1562507!
        Me.TextBox63.Width = 0.6!
        '
        'TextBox64
        '
        Me.TextBox64.Height = 0.1979167!
        Me.TextBox64.Left = 0.3937007!
        Me.TextBox64.Name = "TextBox64"
        Me.TextBox64.Style = "font-size: 9pt; "
        Me.TextBox64.Text = "ω は等価細長比 λe (小数点以下四捨五入) から NTタワーの座屈係数一覧表で求める。"
        Me.TextBox64.Top = 4.3541674!
        Me.TextBox64.Width = 5.0!
        '
        'TextBox25
        '
        Me.TextBox25.Height = 0.1979167!
        Me.TextBox25.Left = 0.3937007!
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.Style = "font-size: 9pt; "
        Me.TextBox25.Text = "許容圧縮応力度             σca ・・・・・・・・・・・・・・"
        Me.TextBox25.Top = 4.5520841!
        Me.TextBox25.Width = 4.5208333!
        '
        'txt3KyoyouAssyukuOuryokudoResult
        '
        Me.txt3KyoyouAssyukuOuryokudoResult.Height = 0.1979167!
        Me.txt3KyoyouAssyukuOuryokudoResult.Left = 4.914534!
        Me.txt3KyoyouAssyukuOuryokudoResult.Name = "txt3KyoyouAssyukuOuryokudoResult"
        Me.txt3KyoyouAssyukuOuryokudoResult.Style = "text-align: right; font-size: 9pt; "
        Me.txt3KyoyouAssyukuOuryokudoResult.Text = "@@@@@"
        Me.txt3KyoyouAssyukuOuryokudoResult.Top = 4.5520841!
        Me.txt3KyoyouAssyukuOuryokudoResult.Width = 0.7!
        '
        'txt3KyoyouAssyukuOuryokudoResultTani
        '
        Me.txt3KyoyouAssyukuOuryokudoResultTani.Height = 0.1979167!
        Me.txt3KyoyouAssyukuOuryokudoResultTani.Left = 5.622868!
        Me.txt3KyoyouAssyukuOuryokudoResultTani.Name = "txt3KyoyouAssyukuOuryokudoResultTani"
        Me.txt3KyoyouAssyukuOuryokudoResultTani.Style = "font-size: 9pt; "
        Me.txt3KyoyouAssyukuOuryokudoResultTani.Text = "[@@@/@@@]"
        Me.txt3KyoyouAssyukuOuryokudoResultTani.Top = 4.5520841!
        Me.txt3KyoyouAssyukuOuryokudoResultTani.Width = 0.8!
        '
        'TextBox26
        '
        Me.TextBox26.Height = 0.1979167!
        Me.TextBox26.Left = 0.3937007!
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.Style = "font-size: 9pt; "
        Me.TextBox26.Text = "B、ℓ、Wt、a、C、Ix、ix、σca は NTタワーのデータによる。"
        Me.TextBox26.Top = 4.7500008!
        Me.TextBox26.Width = 5.0!
        '
        'TextBox65
        '
        Me.TextBox65.Height = 0.1979167!
        Me.TextBox65.Left = 0.3937007!
        Me.TextBox65.Name = "TextBox65"
        Me.TextBox65.Style = "font-size: 9pt; "
        Me.TextBox65.Text = "H は支柱の長さ (入力値) による。"
        Me.TextBox65.Top = 4.9479175!
        Me.TextBox65.Width = 5.0!
        '
        'Line1
        '
        Me.Line1.Height = 0.0!
        Me.Line1.Left = 0.3937007!
        Me.Line1.LineWeight = 1.0!
        Me.Line1.Name = "Line1"
        Me.Line1.Top = 0.3858334!
        Me.Line1.Width = 6.3!
        Me.Line1.X1 = 0.3937007!
        Me.Line1.X2 = 6.6937007!
        Me.Line1.Y1 = 0.3858334!
        Me.Line1.Y2 = 0.3858334!
        '
        'Line2
        '
        Me.Line2.Height = 0.0!
        Me.Line2.Left = 0.3937007!
        Me.Line2.LineWeight = 1.0!
        Me.Line2.Name = "Line2"
        Me.Line2.Top = 0.5837501!
        Me.Line2.Width = 6.3!
        Me.Line2.X1 = 0.3937007!
        Me.Line2.X2 = 6.6937007!
        Me.Line2.Y1 = 0.5837501!
        Me.Line2.Y2 = 0.5837501!
        '
        'Line3
        '
        Me.Line3.Height = 0.0!
        Me.Line3.Left = 0.3937007!
        Me.Line3.LineWeight = 1.0!
        Me.Line3.Name = "Line3"
        Me.Line3.Top = 0.7816668!
        Me.Line3.Width = 6.3!
        Me.Line3.X1 = 0.3937007!
        Me.Line3.X2 = 6.6937007!
        Me.Line3.Y1 = 0.7816668!
        Me.Line3.Y2 = 0.7816668!
        '
        'Line4
        '
        Me.Line4.Height = 0.0!
        Me.Line4.Left = 0.3937007!
        Me.Line4.LineWeight = 1.0!
        Me.Line4.Name = "Line4"
        Me.Line4.Top = 0.9795835!
        Me.Line4.Width = 6.3!
        Me.Line4.X1 = 0.3937007!
        Me.Line4.X2 = 6.6937007!
        Me.Line4.Y1 = 0.9795835!
        Me.Line4.Y2 = 0.9795835!
        '
        'Line5
        '
        Me.Line5.Height = 0.0!
        Me.Line5.Left = 0.3937007!
        Me.Line5.LineWeight = 1.0!
        Me.Line5.Name = "Line5"
        Me.Line5.Top = 1.1775002!
        Me.Line5.Width = 6.3!
        Me.Line5.X1 = 0.3937007!
        Me.Line5.X2 = 6.6937007!
        Me.Line5.Y1 = 1.1775002!
        Me.Line5.Y2 = 1.1775002!
        '
        'Line6
        '
        Me.Line6.Height = 0.0!
        Me.Line6.Left = 0.3937007!
        Me.Line6.LineWeight = 1.0!
        Me.Line6.Name = "Line6"
        Me.Line6.Top = 1.3754169!
        Me.Line6.Width = 6.3!
        Me.Line6.X1 = 0.3937007!
        Me.Line6.X2 = 6.6937007!
        Me.Line6.Y1 = 1.3754169!
        Me.Line6.Y2 = 1.3754169!
        '
        'Line7
        '
        Me.Line7.Height = 0.0!
        Me.Line7.Left = 0.3937007!
        Me.Line7.LineWeight = 1.0!
        Me.Line7.Name = "Line7"
        Me.Line7.Top = 1.5733336!
        Me.Line7.Width = 6.3!
        Me.Line7.X1 = 0.3937007!
        Me.Line7.X2 = 6.6937007!
        Me.Line7.Y1 = 1.5733336!
        Me.Line7.Y2 = 1.5733336!
        '
        'Line8
        '
        Me.Line8.Height = 0.0!
        Me.Line8.Left = 0.3937007!
        Me.Line8.LineWeight = 1.0!
        Me.Line8.Name = "Line8"
        Me.Line8.Top = 1.7712503!
        Me.Line8.Width = 6.3!
        Me.Line8.X1 = 0.3937007!
        Me.Line8.X2 = 6.6937007!
        Me.Line8.Y1 = 1.7712503!
        Me.Line8.Y2 = 1.7712503!
        '
        'Line9
        '
        Me.Line9.Height = 0.0!
        Me.Line9.Left = 0.3937007!
        Me.Line9.LineWeight = 1.0!
        Me.Line9.Name = "Line9"
        Me.Line9.Top = 1.969167!
        Me.Line9.Width = 6.3!
        Me.Line9.X1 = 0.3937007!
        Me.Line9.X2 = 6.6937007!
        Me.Line9.Y1 = 1.969167!
        Me.Line9.Y2 = 1.969167!
        '
        'Line10
        '
        Me.Line10.Height = 0.0!
        Me.Line10.Left = 0.3937007!
        Me.Line10.LineWeight = 1.0!
        Me.Line10.Name = "Line10"
        Me.Line10.Top = 2.1670837!
        Me.Line10.Width = 6.3!
        Me.Line10.X1 = 0.3937007!
        Me.Line10.X2 = 6.6937007!
        Me.Line10.Y1 = 2.1670837!
        Me.Line10.Y2 = 2.1670837!
        '
        'Line11
        '
        Me.Line11.Height = 0.0!
        Me.Line11.Left = 0.3937007!
        Me.Line11.LineWeight = 1.0!
        Me.Line11.Name = "Line11"
        Me.Line11.Top = 2.3650004!
        Me.Line11.Width = 6.3!
        Me.Line11.X1 = 0.3937007!
        Me.Line11.X2 = 6.6937007!
        Me.Line11.Y1 = 2.3650004!
        Me.Line11.Y2 = 2.3650004!
        '
        'Line12
        '
        Me.Line12.Height = 0.0!
        Me.Line12.Left = 0.3937007!
        Me.Line12.LineWeight = 1.0!
        Me.Line12.Name = "Line12"
        Me.Line12.Top = 2.5629171!
        Me.Line12.Width = 6.3!
        Me.Line12.X1 = 0.3937007!
        Me.Line12.X2 = 6.6937007!
        Me.Line12.Y1 = 2.5629171!
        Me.Line12.Y2 = 2.5629171!
        '
        'Line13
        '
        Me.Line13.Height = 0.0!
        Me.Line13.Left = 0.3937007!
        Me.Line13.LineWeight = 1.0!
        Me.Line13.Name = "Line13"
        Me.Line13.Top = 2.7608338!
        Me.Line13.Width = 6.3!
        Me.Line13.X1 = 0.3937007!
        Me.Line13.X2 = 6.6937007!
        Me.Line13.Y1 = 2.7608338!
        Me.Line13.Y2 = 2.7608338!
        '
        'Line14
        '
        Me.Line14.Height = 0.0!
        Me.Line14.Left = 0.3937007!
        Me.Line14.LineWeight = 1.0!
        Me.Line14.Name = "Line14"
        Me.Line14.Top = 2.9587505!
        Me.Line14.Width = 6.3!
        Me.Line14.X1 = 0.3937007!
        Me.Line14.X2 = 6.6937007!
        Me.Line14.Y1 = 2.9587505!
        Me.Line14.Y2 = 2.9587505!
        '
        'Line15
        '
        Me.Line15.Height = 0.0!
        Me.Line15.Left = 0.3937007!
        Me.Line15.LineWeight = 1.0!
        Me.Line15.Name = "Line15"
        Me.Line15.Top = 3.1566672!
        Me.Line15.Width = 6.3!
        Me.Line15.X1 = 0.3937007!
        Me.Line15.X2 = 6.6937007!
        Me.Line15.Y1 = 3.1566672!
        Me.Line15.Y2 = 3.1566672!
        '
        'Line16
        '
        Me.Line16.Height = 0.0!
        Me.Line16.Left = 0.3937007!
        Me.Line16.LineWeight = 1.0!
        Me.Line16.Name = "Line16"
        Me.Line16.Top = 3.3545839!
        Me.Line16.Width = 6.3!
        Me.Line16.X1 = 0.3937007!
        Me.Line16.X2 = 6.6937007!
        Me.Line16.Y1 = 3.3545839!
        Me.Line16.Y2 = 3.3545839!
        '
        'PageFooter
        '
        Me.PageFooter.Height = 0.0!
        Me.PageFooter.Name = "PageFooter"
        '
        'ARptNtTowerShiyou
        '
        Me.MasterReport = False
        Me.PageSettings.DefaultPaperSize = False
        Me.PageSettings.Margins.Bottom = 0.3937008!
        Me.PageSettings.Margins.Left = 0.3937008!
        Me.PageSettings.Margins.Right = 0.3937008!
        Me.PageSettings.Margins.Top = 0.3937008!
        Me.PageSettings.Orientation = DataDynamics.ActiveReports.Document.PageOrientation.Portrait
        Me.PageSettings.PaperHeight = 11.69291!
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.PageSettings.PaperWidth = 8.267716!
        Me.PrintWidth = 7.086614!
        Me.ScriptLanguage = "VB.NET"
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.PageFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-style: normal; text-decoration: none; font-weight: normal; color: Black; font-fa" & _
                    "mily: ""ＭＳ 明朝""; ddo-char-set: 204; font-size: 9pt; vertical-align: middle; ", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold; ", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 14pt; font-weight: bold; ", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold; ", "Heading3", "Normal"))
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
End Class
