Partial Public Class ARptShityuuKyoudoA_No3
    Inherits DataDynamics.ActiveReports.ActiveReport3

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        '
        'txtC2SgShityuuHeight2CGS
        '
        Me.txtC2SgShityuuHeight2CGS.Height = 0.1979167!
        Me.txtC2SgShityuuHeight2CGS.Left = 5.550859!
        Me.txtC2SgShityuuHeight2CGS.Name = "txtC2SgShityuuHeight2CGS"
        Me.txtC2SgShityuuHeight2CGS.Style = "text-align: center; white-space: nowrap; vertical-align: middle; "
        Me.txtC2SgShityuuHeight2CGS.Text = "@@@@"
        Me.txtC2SgShityuuHeight2CGS.Top = 1.834371!
        Me.txtC2SgShityuuHeight2CGS.Width = 0.5183825!
        '
        'txtC2SgAShityuuTyoukakuCGS1
        '
        Me.txtC2SgAShityuuTyoukakuCGS1.Height = 0.1979167!
        Me.txtC2SgAShityuuTyoukakuCGS1.Left = 2.132965!
        Me.txtC2SgAShityuuTyoukakuCGS1.Name = "txtC2SgAShityuuTyoukakuCGS1"
        Me.txtC2SgAShityuuTyoukakuCGS1.Style = "text-align: center; white-space: nowrap; vertical-align: bottom; "
        Me.txtC2SgAShityuuTyoukakuCGS1.Text = "@@"
        Me.txtC2SgAShityuuTyoukakuCGS1.Top = 1.511633!
        Me.txtC2SgAShityuuTyoukakuCGS1.Width = 0.2579657!
        '
        'TextBox62
        '
        Me.TextBox62.Height = 0.1979167!
        Me.TextBox62.Left = 1.676138!
        Me.TextBox62.Name = "TextBox62"
        Me.TextBox62.Style = "white-space: nowrap; vertical-align: middle; "
        Me.TextBox62.Text = "2×cos(――)"
        Me.TextBox62.Top = 1.617393!
        Me.TextBox62.Width = 0.8486519!
        '
        'TextBox63
        '
        Me.TextBox63.Height = 0.1979167!
        Me.TextBox63.Left = 2.132965!
        Me.TextBox63.Name = "TextBox63"
        Me.TextBox63.Style = "text-align: center; white-space: nowrap; vertical-align: top; "
        Me.TextBox63.Text = "2"
        Me.TextBox63.Top = 1.721738!
        Me.TextBox63.Width = 0.2579657!
        '
        'TextBox64
        '
        Me.TextBox64.Height = 0.1979167!
        Me.TextBox64.Left = 4.304821!
        Me.TextBox64.Name = "TextBox64"
        Me.TextBox64.Style = "white-space: nowrap; vertical-align: middle; "
        Me.TextBox64.Text = "sin(――)"
        Me.TextBox64.Top = 2.294477!
        Me.TextBox64.Width = 0.7083333!
        '
        'txtC2SgAShityuuTyoukakuCGS2
        '
        Me.txtC2SgAShityuuTyoukakuCGS2.Height = 0.1979167!
        Me.txtC2SgAShityuuTyoukakuCGS2.Left = 4.553312!
        Me.txtC2SgAShityuuTyoukakuCGS2.Name = "txtC2SgAShityuuTyoukakuCGS2"
        Me.txtC2SgAShityuuTyoukakuCGS2.Style = "text-align: center; white-space: nowrap; vertical-align: bottom; "
        Me.txtC2SgAShityuuTyoukakuCGS2.Text = "@@"
        Me.txtC2SgAShityuuTyoukakuCGS2.Top = 2.188717!
        Me.txtC2SgAShityuuTyoukakuCGS2.Width = 0.2579657!
        '
        'TextBox66
        '
        Me.TextBox66.Height = 0.1979167!
        Me.TextBox66.Left = 4.553312!
        Me.TextBox66.Name = "TextBox66"
        Me.TextBox66.Style = "text-align: center; white-space: nowrap; vertical-align: top; "
        Me.TextBox66.Text = "2"
        Me.TextBox66.Top = 2.398823!
        Me.TextBox66.Width = 0.2579657!
        '
        'TextBox43
        '
        Me.TextBox43.Height = 0.1979167!
        Me.TextBox43.Left = 0.3317749!
        Me.TextBox43.Name = "TextBox43"
        Me.TextBox43.Style = "white-space: nowrap; "
        Me.TextBox43.Text = "   ="
        Me.TextBox43.Top = 2.662189!
        Me.TextBox43.Width = 0.3241423!
        '
        'txtC2SgAssyukuKajyuuCGS
        '
        Me.txtC2SgAssyukuKajyuuCGS.Height = 0.1979167!
        Me.txtC2SgAssyukuKajyuuCGS.Left = 0.6559172!
        Me.txtC2SgAssyukuKajyuuCGS.Name = "txtC2SgAssyukuKajyuuCGS"
        Me.txtC2SgAssyukuKajyuuCGS.Style = "white-space: nowrap; "
        Me.txtC2SgAssyukuKajyuuCGS.Text = "@@@@ [kgf]"
        Me.txtC2SgAssyukuKajyuuCGS.Top = 2.662189!
        Me.txtC2SgAssyukuKajyuuCGS.Width = 3.020736!
        '
        'TextBox27
        '
        Me.TextBox27.Height = 0.1979167!
        Me.TextBox27.Left = 0.3317749!
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.Style = "white-space: nowrap; "
        Me.TextBox27.Text = "a) 支柱1本に加わる圧縮荷重"
        Me.TextBox27.Top = 0.1979167!
        Me.TextBox27.Width = 2.052083!
        '
        'TextBox13
        '
        Me.TextBox13.Height = 0.1979167!
        Me.TextBox13.Left = 3.910562!
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Style = "white-space: nowrap; "
        Me.TextBox13.Text = " Vs：作業時の垂直荷重"
        Me.TextBox13.Top = 2.783053!
        Me.TextBox13.Width = 2.273054!
        '
        'TextBox10
        '
        Me.TextBox10.Height = 0.1979167!
        Me.TextBox10.Left = 3.910562!
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Style = "white-space: nowrap; "
        Me.TextBox10.Text = "Wt：支柱の重量"
        Me.TextBox10.Top = 2.9809697!
        Me.TextBox10.Width = 2.273054!
        '
        'TextBox12
        '
        Me.TextBox12.Height = 0.1979167!
        Me.TextBox12.Left = 3.910562!
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Style = "white-space: nowrap; "
        Me.TextBox12.Text = "Pk：支持器(金車等金物)の重量"
        Me.TextBox12.Top = 3.1788864!
        Me.TextBox12.Width = 2.273054!
        '
        'TextBox2
        '
        Me.TextBox2.Height = 0.1979167!
        Me.TextBox2.Left = 3.910562!
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Style = "white-space: nowrap; "
        Me.TextBox2.Text = "Hys：作業時の水平縦荷重"
        Me.TextBox2.Top = 3.3768031!
        Me.TextBox2.Width = 2.273054!
        '
        'TextBox3
        '
        Me.TextBox3.Height = 0.1979167!
        Me.TextBox3.Left = 3.910562!
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Style = "white-space: nowrap; "
        Me.TextBox3.Text = " Hx：作業時の水平横荷重"
        Me.TextBox3.Top = 3.5747198!
        Me.TextBox3.Width = 2.273054!
        '
        'Line1
        '
        Me.Line1.Height = 0.0!
        Me.Line1.Left = 3.822781!
        Me.Line1.LineWeight = 1.0!
        Me.Line1.Name = "Line1"
        Me.Line1.Top = 2.782562!
        Me.Line1.Width = 0.0!
        Me.Line1.X1 = 3.822781!
        Me.Line1.X2 = 3.822781!
        Me.Line1.Y1 = 2.782562!
        Me.Line1.Y2 = 3.7726365!
        '
        'Line2
        '
        Me.Line2.Height = 0.0!
        Me.Line2.Left = 3.818774!
        Me.Line2.LineWeight = 1.0!
        Me.Line2.Name = "Line2"
        Me.Line2.Top = 3.7726365!
        Me.Line2.Width = 0.041667!
        Me.Line2.X1 = 3.818774!
        Me.Line2.X2 = 3.860441!
        Me.Line2.Y1 = 3.7726365!
        Me.Line2.Y2 = 3.7726365!
        '
        'Line3
        '
        Me.Line3.Height = 0.0!
        Me.Line3.Left = 3.818774!
        Me.Line3.LineWeight = 1.0!
        Me.Line3.Name = "Line3"
        Me.Line3.Top = 2.75!
        Me.Line3.Width = 0.041667!
        Me.Line3.X1 = 3.818774!
        Me.Line3.X2 = 3.860441!
        Me.Line3.Y1 = 2.75!
        Me.Line3.Y2 = 2.75!
        '
        'TextBox4
        '
        Me.TextBox4.Height = 0.1979167!
        Me.TextBox4.Left = 0.331775!
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Style = "white-space: nowrap; "
        Me.TextBox4.Text = "b) 支柱1本の圧縮応力"
        Me.TextBox4.Top = 4.606246!
        Me.TextBox4.Width = 2.052083!
        '
        'TextBox5
        '
        Me.TextBox5.Height = 0.1979167!
        Me.TextBox5.Left = 0.331775!
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Style = "white-space: nowrap; "
        Me.TextBox5.Text = "σc = ――― = ――――――――― = "
        Me.TextBox5.Top = 5.003882!
        Me.TextBox5.Width = 2.581189!
        '
        'TextBox7
        '
        Me.TextBox7.Height = 0.1979167!
        Me.TextBox7.Left = 0.6768476!
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Style = "text-align: center; white-space: nowrap; vertical-align: bottom; "
        Me.TextBox7.Text = "ω・C "
        Me.TextBox7.Top = 4.886975!
        Me.TextBox7.Width = 0.3976388!
        '
        'TextBox6
        '
        Me.TextBox6.Height = 0.1979167!
        Me.TextBox6.Left = 0.8317955!
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Style = "text-align: center; white-space: nowrap; vertical-align: top; "
        Me.TextBox6.Text = "A"
        Me.TextBox6.Top = 5.102599!
        Me.TextBox6.Width = 0.1476716!
        '
        'txtScSgZakutsuCGS
        '
        Me.txtScSgZakutsuCGS.Height = 0.1979167!
        Me.txtScSgZakutsuCGS.Left = 1.283618!
        Me.txtScSgZakutsuCGS.Name = "txtScSgZakutsuCGS"
        Me.txtScSgZakutsuCGS.Style = "text-align: center; white-space: nowrap; vertical-align: bottom; "
        Me.txtScSgZakutsuCGS.Text = "@@@@@"
        Me.txtScSgZakutsuCGS.Top = 4.886975!
        Me.txtScSgZakutsuCGS.Width = 0.3897061!
        '
        'TextBox9
        '
        Me.TextBox9.Height = 0.1979167!
        Me.TextBox9.Left = 1.673324!
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Style = "text-align: center; white-space: nowrap; vertical-align: bottom; "
        Me.TextBox9.Text = "×"
        Me.TextBox9.Top = 4.886975!
        Me.TextBox9.Width = 0.1507356!
        '
        'txtScSgAssyukuKajyuuCGS
        '
        Me.txtScSgAssyukuKajyuuCGS.Height = 0.1979167!
        Me.txtScSgAssyukuKajyuuCGS.Left = 1.82406!
        Me.txtScSgAssyukuKajyuuCGS.Name = "txtScSgAssyukuKajyuuCGS"
        Me.txtScSgAssyukuKajyuuCGS.Style = "text-align: center; white-space: nowrap; vertical-align: bottom; "
        Me.txtScSgAssyukuKajyuuCGS.Text = "@@@@@"
        Me.txtScSgAssyukuKajyuuCGS.Top = 4.886975!
        Me.txtScSgAssyukuKajyuuCGS.Width = 0.5674022!
        '
        'txtScSgDanmensekiCGS
        '
        Me.txtScSgDanmensekiCGS.Height = 0.1979167!
        Me.txtScSgDanmensekiCGS.Left = 1.283618!
        Me.txtScSgDanmensekiCGS.Name = "txtScSgDanmensekiCGS"
        Me.txtScSgDanmensekiCGS.Style = "text-align: center; white-space: nowrap; vertical-align: top; "
        Me.txtScSgDanmensekiCGS.Text = "@@@@"
        Me.txtScSgDanmensekiCGS.Top = 5.106504!
        Me.txtScSgDanmensekiCGS.Width = 1.102514!
        '
        'txtScSgResultCGS
        '
        Me.txtScSgResultCGS.Height = 0.1979167!
        Me.txtScSgResultCGS.Left = 2.912964!
        Me.txtScSgResultCGS.Name = "txtScSgResultCGS"
        Me.txtScSgResultCGS.Style = "white-space: nowrap; "
        Me.txtScSgResultCGS.Text = "@@@@ [kgf/cm²]"
        Me.txtScSgResultCGS.Top = 5.003882!
        Me.txtScSgResultCGS.Width = 3.54782!
        '
        'TextBox11
        '
        Me.TextBox11.Height = 0.1979167!
        Me.TextBox11.Left = 1.858166!
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Style = "text-align: center; white-space: nowrap; vertical-align: middle; "
        Me.TextBox11.Text = "×"
        Me.TextBox11.Top = 1.271937!
        Me.TextBox11.Width = 0.1507356!
        '
        'txtC2SgShityuuHeight1CGS
        '
        Me.txtC2SgShityuuHeight1CGS.Height = 0.1968504!
        Me.txtC2SgShityuuHeight1CGS.Left = 2.003418!
        Me.txtC2SgShityuuHeight1CGS.Name = "txtC2SgShityuuHeight1CGS"
        Me.txtC2SgShityuuHeight1CGS.Style = "text-align: center; white-space: nowrap; vertical-align: middle; "
        Me.txtC2SgShityuuHeight1CGS.Text = "@@.@"
        Me.txtC2SgShityuuHeight1CGS.Top = 1.275665!
        Me.txtC2SgShityuuHeight1CGS.Width = 0.3740157!
        '
        'txtShigumaCHikakuResultSG_CGS
        '
        Me.txtShigumaCHikakuResultSG_CGS.Height = 0.1979167!
        Me.txtShigumaCHikakuResultSG_CGS.Left = 0.331775!
        Me.txtShigumaCHikakuResultSG_CGS.Name = "txtShigumaCHikakuResultSG_CGS"
        Me.txtShigumaCHikakuResultSG_CGS.Style = "white-space: nowrap; "
        Me.txtShigumaCHikakuResultSG_CGS.Text = "∴ σc(= {0} ) < σca(= {1} ) ・・・・・ OK"
        Me.txtShigumaCHikakuResultSG_CGS.Top = 5.380967!
        Me.txtShigumaCHikakuResultSG_CGS.Width = 6.061494!
        '
        'TextBox16
        '
        Me.TextBox16.Height = 0.1979167!
        Me.TextBox16.Left = 3.029692!
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Style = "white-space: nowrap; "
        Me.TextBox16.Text = "+ ――――――――――――――――――――――― )"
        Me.TextBox16.Top = 2.110106!
        Me.TextBox16.Width = 3.256065!
        '
        'TextBox17
        '
        Me.TextBox17.Height = 0.1979167!
        Me.TextBox17.Left = 0.1979167!
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Style = "white-space: nowrap; "
        Me.TextBox17.Text = "(1) 作業時"
        Me.TextBox17.Top = 0.0!
        Me.TextBox17.Width = 2.052083!
        '
        'PageBreak2
        '
        Me.PageBreak2.Height = 0.03125!
        Me.PageBreak2.Left = 0.0!
        Me.PageBreak2.Name = "PageBreak2"
        Me.PageBreak2.Size = New System.Drawing.SizeF(6.5!, 0.03125!)
        Me.PageBreak2.Top = 5.614583!
        Me.PageBreak2.Width = 6.5!
        '
        'No3BFShityuuKyoudoSI
        '
        Me.No3BFShityuuKyoudoSI.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.TextBox101, Me.TextBox122, Me.TextBox123, Me.TextBox124, Me.TextBox127, Me.TextBox130, Me.txtM1Shiki1BF_SI, Me.TextBox134, Me.txtM1ResultBF_SI, Me.TextBox138, Me.TextBox139, Me.TextBox141, Me.TextBox142, Me.TextBox143, Me.TextBox144, Me.TextBox145, Me.TextBox146, Me.TextBox147, Me.TextBox148, Me.TextBox149, Me.TextBox150, Me.TextBox151, Me.TextBox152, Me.TextBox153, Me.TextBox154, Me.TextBox155, Me.TextBox156, Me.TextBox157, Me.TextBox158, Me.txtShigumaCbShikiOmegaBF_SI, Me.txtShigumaCbShikiA_BF_SI, Me.txtShigumaCbShikiVsbBF_SI, Me.TextBox162, Me.TextBox163, Me.txtShigumaCbShikiPkBF_SI, Me.TextBox165, Me.TextBox166, Me.txtShigumaCbShikiR1_BF_SI, Me.TextBox168, Me.TextBox169, Me.txtShigumaCbShikiR2_BF_SI, Me.txtShigumaCbShikiHxbBF_SI, Me.TextBox172, Me.txtShigumaCbShiki1BF_SI, Me.TextBox174, Me.txtShigumaCbShikiZ_BF_SI, Me.txtShigumaCbShikiM1_BF_SI, Me.TextBox177, Me.txtShigumaCbResultBF_SI, Me.txtShigumaCbHikakuResultBF_SI})
        Me.No3BFShityuuKyoudoSI.Height = 4.1!
        Me.No3BFShityuuKyoudoSI.Name = "No3BFShityuuKyoudoSI"
        '
        'TextBox101
        '
        Me.TextBox101.Height = 0.1979167!
        Me.TextBox101.Left = 0.1968504!
        Me.TextBox101.Name = "TextBox101"
        Me.TextBox101.Style = "white-space: nowrap; "
        Me.TextBox101.Text = "(2) 暴風時"
        Me.TextBox101.Top = 0.0!
        Me.TextBox101.Width = 2.052083!
        '
        'TextBox122
        '
        Me.TextBox122.Height = 0.1979167!
        Me.TextBox122.Left = 0.3307087!
        Me.TextBox122.Name = "TextBox122"
        Me.TextBox122.Style = "white-space: nowrap; "
        Me.TextBox122.Text = "a) 曲げモーメント"
        Me.TextBox122.Top = 0.1968504!
        Me.TextBox122.Width = 2.052083!
    End Sub

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()
        '
        'TextBox168
        '
        Me.TextBox168.Height = 0.1979167!
        Me.TextBox168.Left = 3.72977!
        Me.TextBox168.Name = "TextBox168"
        Me.TextBox168.Style = "text-align: center; white-space: nowrap; "
        Me.TextBox168.Text = "sin(―――)"
        Me.TextBox168.Top = 3.099978!
        Me.TextBox168.Width = 0.8077073!
        '
        'TextBox169
        '
        Me.TextBox169.Height = 0.1979167!
        Me.TextBox169.Left = 4.046177!
        Me.TextBox169.Name = "TextBox169"
        Me.TextBox169.Style = "text-align: center; white-space: nowrap; vertical-align: top; "
        Me.TextBox169.Text = "2"
        Me.TextBox169.Top = 3.204668!
        Me.TextBox169.Width = 0.3520658!
        '
        'txtShigumaCbShikiR2_BF_SI
        '
        Me.txtShigumaCbShikiR2_BF_SI.Height = 0.1979167!
        Me.txtShigumaCbShikiR2_BF_SI.Left = 4.046177!
        Me.txtShigumaCbShikiR2_BF_SI.Name = "txtShigumaCbShikiR2_BF_SI"
        Me.txtShigumaCbShikiR2_BF_SI.Style = "text-align: center; white-space: nowrap; vertical-align: bottom; "
        Me.txtShigumaCbShikiR2_BF_SI.Text = "@@.@@"
        Me.txtShigumaCbShikiR2_BF_SI.Top = 2.99425!
        Me.txtShigumaCbShikiR2_BF_SI.Width = 0.3520658!
        '
        'txtShigumaCbShikiHxbBF_SI
        '
        Me.txtShigumaCbShikiHxbBF_SI.Height = 0.1979167!
        Me.txtShigumaCbShikiHxbBF_SI.Left = 3.081768!
        Me.txtShigumaCbShikiHxbBF_SI.Name = "txtShigumaCbShikiHxbBF_SI"
        Me.txtShigumaCbShikiHxbBF_SI.Style = "text-align: center; white-space: nowrap; "
        Me.txtShigumaCbShikiHxbBF_SI.Text = "@@@@@.@@"
        Me.txtShigumaCbShikiHxbBF_SI.Top = 2.775496!
        Me.txtShigumaCbShikiHxbBF_SI.Width = 0.5993739!
        '
        'TextBox172
        '
        Me.TextBox172.Height = 0.1979167!
        Me.TextBox172.Left = 3.681142!
        Me.TextBox172.Name = "TextBox172"
        Me.TextBox172.Style = "text-align: center; white-space: nowrap; "
        Me.TextBox172.Text = "+ 2×―――――――――"
        Me.TextBox172.Top = 2.775496!
        Me.TextBox172.Width = 1.53398!
        '
        'txtShigumaCbShiki1BF_SI
        '
        Me.txtShigumaCbShiki1BF_SI.Height = 0.1979167!
        Me.txtShigumaCbShiki1BF_SI.Left = 4.033734!
        Me.txtShigumaCbShiki1BF_SI.Name = "txtShigumaCbShiki1BF_SI"
        Me.txtShigumaCbShiki1BF_SI.Style = "text-align: center; white-space: nowrap; vertical-align: bottom; "
        Me.txtShigumaCbShiki1BF_SI.Text = "@@@×@.@@@×@@.@"
        Me.txtShigumaCbShiki1BF_SI.Top = 2.661291!
        Me.txtShigumaCbShiki1BF_SI.Width = 1.152847!
        '
        'TextBox174
        '
        Me.TextBox174.Height = 0.1979167!
        Me.TextBox174.Left = 4.485123!
        Me.TextBox174.Name = "TextBox174"
        Me.TextBox174.Style = "text-align: center; white-space: nowrap; vertical-align: top; "
        Me.TextBox174.Text = "2"
        Me.TextBox174.Top = 2.861292!
        Me.TextBox174.Width = 0.2644761!
        '
        'txtShigumaCbShikiZ_BF_SI
        '
        Me.txtShigumaCbShikiZ_BF_SI.Height = 0.1979167!
        Me.txtShigumaCbShikiZ_BF_SI.Left = 5.800136!
        Me.txtShigumaCbShikiZ_BF_SI.Name = "txtShigumaCbShikiZ_BF_SI"
        Me.txtShigumaCbShikiZ_BF_SI.Style = "text-align: center; white-space: nowrap; vertical-align: top; "
        Me.txtShigumaCbShikiZ_BF_SI.Text = "@@@"
        Me.txtShigumaCbShikiZ_BF_SI.Top = 3.030968!
        Me.txtShigumaCbShikiZ_BF_SI.Width = 0.6312296!
        '
        'txtShigumaCbShikiM1_BF_SI
        '
        Me.txtShigumaCbShikiM1_BF_SI.Height = 0.1979167!
        Me.txtShigumaCbShikiM1_BF_SI.Left = 5.800136!
        Me.txtShigumaCbShikiM1_BF_SI.Name = "txtShigumaCbShikiM1_BF_SI"
        Me.txtShigumaCbShikiM1_BF_SI.Style = "text-align: center; white-space: nowrap; vertical-align: bottom; "
        Me.txtShigumaCbShikiM1_BF_SI.Text = "@@@@@"
        Me.txtShigumaCbShikiM1_BF_SI.Top = 2.810133!
        Me.txtShigumaCbShikiM1_BF_SI.Width = 0.6341839!
        '
        'TextBox177
        '
        Me.TextBox177.Height = 0.1979167!
        Me.TextBox177.Left = 0.3307087!
        Me.TextBox177.Name = "TextBox177"
        Me.TextBox177.Style = "white-space: nowrap; "
        Me.TextBox177.Text = "     ="
        Me.TextBox177.Top = 3.548935!
        Me.TextBox177.Width = 0.4510809!
        '
        'txtShigumaCbResultBF_SI
        '
        Me.txtShigumaCbResultBF_SI.Height = 0.1979167!
        Me.txtShigumaCbResultBF_SI.Left = 0.7817895!
        Me.txtShigumaCbResultBF_SI.Name = "txtShigumaCbResultBF_SI"
        Me.txtShigumaCbResultBF_SI.Style = "white-space: nowrap; "
        Me.txtShigumaCbResultBF_SI.Text = "@@@@ [N/mm²]"
        Me.txtShigumaCbResultBF_SI.Top = 3.548935!
        Me.txtShigumaCbResultBF_SI.Width = 3.99159!
        '
        'txtShigumaCbHikakuResultBF_SI
        '
        Me.txtShigumaCbHikakuResultBF_SI.Height = 0.1979167!
        Me.txtShigumaCbHikakuResultBF_SI.Left = 0.3307087!
        Me.txtShigumaCbHikakuResultBF_SI.Name = "txtShigumaCbHikakuResultBF_SI"
        Me.txtShigumaCbHikakuResultBF_SI.Style = "white-space: nowrap; "
        Me.txtShigumaCbHikakuResultBF_SI.Text = "∴ σcb(= {0} ) < σca(= {1} ) ・・・・・ OK"
        Me.txtShigumaCbHikakuResultBF_SI.Top = 3.873935!
        Me.txtShigumaCbHikakuResultBF_SI.Width = 6.211497!
        '
        'GroupHeader1
        '
        Me.GroupHeader1.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.TextBox133})
        Me.GroupHeader1.Height = 0.25!
        Me.GroupHeader1.Name = "GroupHeader1"
        '
        'TextBox133
        '
        Me.TextBox133.Height = 0.1979167!
        Me.TextBox133.Left = 0.0!
        Me.TextBox133.Name = "TextBox133"
        Me.TextBox133.Style = "white-space: nowrap; "
        Me.TextBox133.Text = "3.支柱の強度検討"
        Me.TextBox133.Top = 0.0!
        Me.TextBox133.Width = 3.0!
        '
        'No3BF_Hensuu
        '
        Me.No3BF_Hensuu.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.Line4, Me.Line5, Me.Line6, Me.TextBox159})
        Me.No3BF_Hensuu.Height = 0.65!
        Me.No3BF_Hensuu.Name = "No3BF_Hensuu"
        '
        'Line4
        '
        Me.Line4.Height = 0.0!
        Me.Line4.Left = 0.3307087!
        Me.Line4.LineWeight = 1.0!
        Me.Line4.Name = "Line4"
        Me.Line4.Top = 0.05!
        Me.Line4.Width = 6.3!
        Me.Line4.X1 = 0.3307087!
        Me.Line4.X2 = 6.6307087!
        Me.Line4.Y1 = 0.05!
        Me.Line4.Y2 = 0.05!
        '
        'Line5
        '
        Me.Line5.Height = 0.0!
        Me.Line5.Left = 0.3307087!
        Me.Line5.LineWeight = 1.0!
        Me.Line5.Name = "Line5"
        Me.Line5.Top = 0.6!
        Me.Line5.Width = 6.3!
        Me.Line5.X1 = 0.3307087!
        Me.Line5.X2 = 6.6307087!
        Me.Line5.Y1 = 0.6!
        Me.Line5.Y2 = 0.6!
        '
        'Line6
        '
        Me.Line6.Height = 0.0!
        Me.Line6.Left = 0.3307087!
        Me.Line6.LineWeight = 1.0!
        Me.Line6.Name = "Line6"
        Me.Line6.Top = 0.05!
        Me.Line6.Width = 0.0!
        Me.Line6.X1 = 0.3307087!
        Me.Line6.X2 = 0.3307087!
        Me.Line6.Y1 = 0.05!
        Me.Line6.Y2 = 0.6!
        '
        'TextBox159
        '
        Me.TextBox159.Height = 0.1979167!
        Me.TextBox159.Left = 0.4!
        Me.TextBox159.Name = "TextBox159"
        Me.TextBox159.Style = "white-space: nowrap; "
        Me.TextBox159.Text = "Vsb：暴風時の垂直荷重  Hxb：暴風時の水平横荷重  Pwb：暴風時の風圧荷重  M1：曲げモーメント  Z：組立材の断面係数"
        Me.TextBox159.Top = 0.1!
        Me.TextBox159.Width = 6.2!
        '
        'ARptShityuuKyoudoA_No3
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
        Me.Sections.Add(Me.GroupHeader1)
        Me.Sections.Add(Me.No3SGShityuuKyoudoSI)
        Me.Sections.Add(Me.No3SGShityuuKyoudoCGS)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.No3BFShityuuKyoudoCGS)
        Me.Sections.Add(Me.No3BFShityuuKyoudoSI)
        Me.Sections.Add(Me.No3BF_Hensuu)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-style: normal; text-decoration: none; font-weight: normal; color: Black; font-fa" & _
                    "mily: ""ＭＳ 明朝""; ddo-char-set: 204; font-size: 9pt; vertical-align: middle; ", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold; ", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 14pt; font-weight: bold; ", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold; ", "Heading3", "Normal"))
    End Sub
End Class
