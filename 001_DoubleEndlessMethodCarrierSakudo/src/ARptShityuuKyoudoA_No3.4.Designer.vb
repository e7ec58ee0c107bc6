Partial Public Class ARptShityuuKyoudoA_No3
    Inherits DataDynamics.ActiveReports.ActiveReport3

    'メモ: 以下のプロシージャは ActiveReports デザイナーで必要です。
    'ActiveReports デザイナーを使用して変更できます。
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Me.TextBox94.Left = 3.910562!
        Me.TextBox94.Name = "TextBox94"
        Me.TextBox94.Style = "white-space: nowrap; "
        Me.TextBox94.Text = "Pk'：支持器(金車等金物)の重量"
        Me.TextBox94.Top = 3.376802!
        Me.TextBox94.Width = 2.273054!
        '
        'TextBox95
        '
        Me.TextBox95.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox95.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox95.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox95.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox95.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox95.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox95.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox95.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox95.CanGrow = False
        Me.TextBox95.Height = 0.1979167!
        Me.TextBox95.Left = 3.910562!
        Me.TextBox95.Name = "TextBox95"
        Me.TextBox95.Style = "white-space: nowrap; "
        Me.TextBox95.Text = "Hys：作業時の水平縦荷重"
        Me.TextBox95.Top = 3.772635!
        Me.TextBox95.Width = 2.273054!
        '
        'TextBox97
        '
        Me.TextBox97.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox97.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox97.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox97.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox97.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox97.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox97.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox97.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox97.CanGrow = False
        Me.TextBox97.Height = 0.1979167!
        Me.TextBox97.Left = 3.910562!
        Me.TextBox97.Name = "TextBox97"
        Me.TextBox97.Style = "white-space: nowrap; "
        Me.TextBox97.Text = " Hx：作業時の水平横荷重"
        Me.TextBox97.Top = 3.970551!
        Me.TextBox97.Width = 2.273054!
        '
        'TextBox58
        '
        Me.TextBox58.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox58.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox58.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox58.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox58.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox58.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox58.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox58.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox58.CanGrow = False
        Me.TextBox58.Height = 0.1979167!
        Me.TextBox58.Left = 3.910562!
        Me.TextBox58.Name = "TextBox58"
        Me.TextBox58.Style = "white-space: nowrap; "
        Me.TextBox58.Text = "     (Wt' = Wt×9.81×10  )"
        Me.TextBox58.Top = 3.178887!
        Me.TextBox58.Width = 2.525247!
        '
        'TextBox67
        '
        Me.TextBox67.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox67.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox67.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox67.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox67.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox67.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox67.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox67.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox67.CanGrow = False
        Me.TextBox67.Height = 0.1979167!
        Me.TextBox67.Left = 3.910562!
        Me.TextBox67.Name = "TextBox67"
        Me.TextBox67.Style = "white-space: nowrap; "
        Me.TextBox67.Text = "     (Pk' = Pk×9.81×10  )"
        Me.TextBox67.Top = 3.574719!
        Me.TextBox67.Width = 2.273054!
        '
        'TextBox69
        '
        Me.TextBox69.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox69.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox69.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox69.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox69.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox69.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox69.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox69.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox69.CanGrow = False
        Me.TextBox69.Height = 0.1121324!
        Me.TextBox69.Left = 5.415201!
        Me.TextBox69.Name = "TextBox69"
        Me.TextBox69.Style = "font-size: 5pt; white-space: nowrap; vertical-align: top; "
        Me.TextBox69.Text = "-3"
        Me.TextBox69.Top = 3.193964!
        Me.TextBox69.Width = 0.1357392!
        '
        'TextBox71
        '
        Me.TextBox71.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox71.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox71.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox71.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox71.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox71.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox71.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox71.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox71.CanGrow = False
        Me.TextBox71.Height = 0.1121324!
        Me.TextBox71.Left = 5.415201!
        Me.TextBox71.Name = "TextBox71"
        Me.TextBox71.Style = "font-size: 5pt; white-space: nowrap; vertical-align: top; "
        Me.TextBox71.Text = "-3"
        Me.TextBox71.Top = 3.589426!
        Me.TextBox71.Width = 0.1357392!
        '
        'TextBox61
        '
        Me.TextBox61.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox61.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox61.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox61.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox61.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox61.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox61.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox61.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox61.CanGrow = False
        Me.TextBox61.Height = 0.1979167!
        Me.TextBox61.Left = 0.331775!
        Me.TextBox61.Name = "TextBox61"
        Me.TextBox61.Style = "white-space: nowrap; "
        Me.TextBox61.Text = "b) 支柱1本の圧縮応力"
        Me.TextBox61.Top = 4.606246!
        Me.TextBox61.Width = 2.052083!
        '
        'TextBox65
        '
        Me.TextBox65.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox65.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox65.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox65.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox65.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox65.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox65.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox65.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox65.CanGrow = False
        Me.TextBox65.Height = 0.1979167!
        Me.TextBox65.Left = 0.331775!
        Me.TextBox65.Name = "TextBox65"
        Me.TextBox65.Style = "white-space: nowrap; "
        Me.TextBox65.Text = "σ  = ――― = ――――――――― ×10 = "
        Me.TextBox65.Top = 5.003882!
        Me.TextBox65.Width = 2.581189!
        '
        'TextBox72
        '
        Me.TextBox72.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox72.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox72.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox72.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox72.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox72.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox72.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox72.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox72.CanGrow = False
        Me.TextBox72.Height = 0.1121324!
        Me.TextBox72.Left = 0.4216392!
        Me.TextBox72.Name = "TextBox72"
        Me.TextBox72.Style = "font-size: 5pt; white-space: nowrap; vertical-align: top; "
        Me.TextBox72.Text = "c"
        Me.TextBox72.Top = 5.085411!
        Me.TextBox72.Width = 0.08639709!
        '
        'TextBox73
        '
        Me.TextBox73.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox73.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox73.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox73.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox73.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox73.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox73.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox73.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox73.CanGrow = False
        Me.TextBox73.Height = 0.1979167!
        Me.TextBox73.Left = 0.6768476!
        Me.TextBox73.Name = "TextBox73"
        Me.TextBox73.Style = "text-align: center; white-space: nowrap; vertical-align: bottom; "
        Me.TextBox73.Text = "ω・C "
        Me.TextBox73.Top = 4.886975!
        Me.TextBox73.Width = 0.3976388!
        '
        'TextBox78
        '
        Me.TextBox78.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox78.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox78.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox78.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox78.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox78.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox78.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox78.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox78.CanGrow = False
        Me.TextBox78.Height = 0.1121324!
        Me.TextBox78.Left = 1.042732!
        Me.TextBox78.Name = "TextBox78"
        Me.TextBox78.Style = "font-size: 5pt; white-space: nowrap; vertical-align: top; "
        Me.TextBox78.Text = "2"
        Me.TextBox78.Top = 4.991661!
        Me.TextBox78.Width = 0.08639709!
        '
        'TextBox80
        '
        Me.TextBox80.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox80.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox80.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox80.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox80.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox80.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox80.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox80.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox80.CanGrow = False
        Me.TextBox80.Height = 0.1979167!
        Me.TextBox80.Left = 0.8317955!
        Me.TextBox80.Name = "TextBox80"
        Me.TextBox80.Style = "text-align: center; white-space: nowrap; vertical-align: top; "
        Me.TextBox80.Text = "A"
        Me.TextBox80.Top = 5.102599!
        Me.TextBox80.Width = 0.1476716!
        '
        'txtScSgZakutsuSI
        '
        Me.txtScSgZakutsuSI.Border.BottomColor = System.Drawing.Color.Black
        Me.txtScSgZakutsuSI.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtScSgZakutsuSI.Border.LeftColor = System.Drawing.Color.Black
        Me.txtScSgZakutsuSI.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtScSgZakutsuSI.Border.RightColor = System.Drawing.Color.Black
        Me.txtScSgZakutsuSI.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtScSgZakutsuSI.Border.TopColor = System.Drawing.Color.Black
        Me.txtScSgZakutsuSI.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtScSgZakutsuSI.CanGrow = False
        Me.txtScSgZakutsuSI.Height = 0.1979167!
        Me.txtScSgZakutsuSI.Left = 1.283618!
        Me.txtScSgZakutsuSI.Name = "txtScSgZakutsuSI"
        Me.txtScSgZakutsuSI.Style = "text-align: center; white-space: nowrap; vertical-align: bottom; "
        Me.txtScSgZakutsuSI.Text = "@@@@@"
        Me.txtScSgZakutsuSI.Top = 4.886975!
        Me.txtScSgZakutsuSI.Width = 0.3897061!
        '
        'TextBox83
        '
        Me.TextBox83.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox83.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox83.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox83.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox83.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox83.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox83.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox83.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox83.CanGrow = False
        Me.TextBox83.Height = 0.1979167!
        Me.TextBox83.Left = 1.673324!
        Me.TextBox83.Name = "TextBox83"
        Me.TextBox83.Style = "text-align: center; white-space: nowrap; vertical-align: bottom; "
        Me.TextBox83.Text = "×"
        Me.TextBox83.Top = 4.886975!
        Me.TextBox83.Width = 0.1507356!
        '
        'txtScSgAssyukuKajyuuSI
        '
        Me.txtScSgAssyukuKajyuuSI.Border.BottomColor = System.Drawing.Color.Black
        Me.txtScSgAssyukuKajyuuSI.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtScSgAssyukuKajyuuSI.Border.LeftColor = System.Drawing.Color.Black
        Me.txtScSgAssyukuKajyuuSI.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtScSgAssyukuKajyuuSI.Border.RightColor = System.Drawing.Color.Black
        Me.txtScSgAssyukuKajyuuSI.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtScSgAssyukuKajyuuSI.Border.TopColor = System.Drawing.Color.Black
        Me.txtScSgAssyukuKajyuuSI.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtScSgAssyukuKajyuuSI.CanGrow = False
        Me.txtScSgAssyukuKajyuuSI.Height = 0.1979167!
        Me.txtScSgAssyukuKajyuuSI.Left = 1.82406!
        Me.txtScSgAssyukuKajyuuSI.Name = "txtScSgAssyukuKajyuuSI"
        Me.txtScSgAssyukuKajyuuSI.Style = "text-align: center; white-space: nowrap; vertical-align: bottom; "
        Me.txtScSgAssyukuKajyuuSI.Text = "@@@@@"
        Me.txtScSgAssyukuKajyuuSI.Top = 4.886975!
        Me.txtScSgAssyukuKajyuuSI.Width = 0.5674022!
        '
        'txtScSgDanmensekiSI
        '
        Me.txtScSgDanmensekiSI.Border.BottomColor = System.Drawing.Color.Black
        Me.txtScSgDanmensekiSI.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtScSgDanmensekiSI.Border.LeftColor = System.Drawing.Color.Black
        Me.txtScSgDanmensekiSI.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtScSgDanmensekiSI.Border.RightColor = System.Drawing.Color.Black
        Me.txtScSgDanmensekiSI.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtScSgDanmensekiSI.Border.TopColor = System.Drawing.Color.Black
        Me.txtScSgDanmensekiSI.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtScSgDanmensekiSI.CanGrow = False
        Me.txtScSgDanmensekiSI.Height = 0.1979167!
        Me.txtScSgDanmensekiSI.Left = 1.283618!
        Me.txtScSgDanmensekiSI.Name = "txtScSgDanmensekiSI"
        Me.txtScSgDanmensekiSI.Style = "text-align: center; white-space: nowrap; vertical-align: top; "
        Me.txtScSgDanmensekiSI.Text = "@@@@"
        Me.txtScSgDanmensekiSI.Top = 5.106504!
        Me.txtScSgDanmensekiSI.Width = 1.102514!
        '
        'txtScSgResultSI
        '
        Me.txtScSgResultSI.Border.BottomColor = System.Drawing.Color.Black
        Me.txtScSgResultSI.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtScSgResultSI.Border.LeftColor = System.Drawing.Color.Black
        Me.txtScSgResultSI.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtScSgResultSI.Border.RightColor = System.Drawing.Color.Black
        Me.txtScSgResultSI.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtScSgResultSI.Border.TopColor = System.Drawing.Color.Black
        Me.txtScSgResultSI.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtScSgResultSI.CanGrow = False
        Me.txtScSgResultSI.Height = 0.1979167!
        Me.txtScSgResultSI.Left = 2.912964!
        Me.txtScSgResultSI.Name = "txtScSgResultSI"
        Me.txtScSgResultSI.Style = "white-space: nowrap; "
        Me.txtScSgResultSI.Text = "@@@@ [N/mm²]"
        Me.txtScSgResultSI.Top = 5.003882!
        Me.txtScSgResultSI.Width = 3.54782!
        '
        'TextBox8
        '
        Me.TextBox8.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox8.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox8.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox8.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox8.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox8.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox8.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox8.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox8.CanGrow = False
        Me.TextBox8.Height = 0.1979167!
        Me.TextBox8.Left = 1.858166!
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Style = "text-align: center; white-space: nowrap; vertical-align: middle; "
        Me.TextBox8.Text = "×"
        Me.TextBox8.Top = 1.271937!
        Me.TextBox8.Width = 0.1507356!
        '
        'txtC2SgShityuuHeight1SI
        '
        Me.txtC2SgShityuuHeight1SI.Border.BottomColor = System.Drawing.Color.Black
        Me.txtC2SgShityuuHeight1SI.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtC2SgShityuuHeight1SI.Border.LeftColor = System.Drawing.Color.Black
        Me.txtC2SgShityuuHeight1SI.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtC2SgShityuuHeight1SI.Border.RightColor = System.Drawing.Color.Black
        Me.txtC2SgShityuuHeight1SI.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtC2SgShityuuHeight1SI.Border.TopColor = System.Drawing.Color.Black
        Me.txtC2SgShityuuHeight1SI.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtC2SgShityuuHeight1SI.CanGrow = False
        Me.txtC2SgShityuuHeight1SI.Height = 0.1968504!
        Me.txtC2SgShityuuHeight1SI.Left = 2.003418!
        Me.txtC2SgShityuuHeight1SI.Name = "txtC2SgShityuuHeight1SI"
        Me.txtC2SgShityuuHeight1SI.Style = "text-align: center; white-space: nowrap; vertical-align: middle; "
        Me.txtC2SgShityuuHeight1SI.Text = "@@.@"
        Me.txtC2SgShityuuHeight1SI.Top = 1.275665!
        Me.txtC2SgShityuuHeight1SI.Width = 0.3740157!
        '
        'txtShigumaCHikakuResultSG_SI
        '
        Me.txtShigumaCHikakuResultSG_SI.Border.BottomColor = System.Drawing.Color.Black
        Me.txtShigumaCHikakuResultSG_SI.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtShigumaCHikakuResultSG_SI.Border.LeftColor = System.Drawing.Color.Black
        Me.txtShigumaCHikakuResultSG_SI.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtShigumaCHikakuResultSG_SI.Border.RightColor = System.Drawing.Color.Black
        Me.txtShigumaCHikakuResultSG_SI.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtShigumaCHikakuResultSG_SI.Border.TopColor = System.Drawing.Color.Black
        Me.txtShigumaCHikakuResultSG_SI.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtShigumaCHikakuResultSG_SI.CanGrow = False
        Me.txtShigumaCHikakuResultSG_SI.Height = 0.1979167!
        Me.txtShigumaCHikakuResultSG_SI.Left = 0.331775!
        Me.txtShigumaCHikakuResultSG_SI.Name = "txtShigumaCHikakuResultSG_SI"
        Me.txtShigumaCHikakuResultSG_SI.Style = "white-space: nowrap; "
        Me.txtShigumaCHikakuResultSG_SI.Text = "∴ σc(= {0} ) < σca(= {1} ) ・・・・・ OK"
        Me.txtShigumaCHikakuResultSG_SI.Top = 5.380967!
        Me.txtShigumaCHikakuResultSG_SI.Width = 6.061494!
        '
        'TextBox14
        '
        Me.TextBox14.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox14.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox14.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox14.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox14.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox14.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox14.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox14.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox14.CanGrow = False
        Me.TextBox14.Height = 0.1979167!
        Me.TextBox14.Left = 3.029692!
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Style = "white-space: nowrap; "
        Me.TextBox14.Text = "+ ――――――――――――――――――――――― )"
        Me.TextBox14.Top = 2.110106!
        Me.TextBox14.Width = 3.256065!
        '
        'TextBox15
        '
        Me.TextBox15.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox15.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox15.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox15.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox15.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox15.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox15.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox15.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox15.Height = 0.1979167!
        Me.TextBox15.Left = 0.1979167!
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Style = "white-space: nowrap; "
        Me.TextBox15.Text = "(1) 作業時"
        Me.TextBox15.Top = 0!
        Me.TextBox15.Width = 2.052083!
        '
        'PageBreak1
        '
        Me.PageBreak1.Border.BottomColor = System.Drawing.Color.Black
        Me.PageBreak1.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.PageBreak1.Border.LeftColor = System.Drawing.Color.Black
        Me.PageBreak1.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.PageBreak1.Border.RightColor = System.Drawing.Color.Black
        Me.PageBreak1.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.PageBreak1.Border.TopColor = System.Drawing.Color.Black
        Me.PageBreak1.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.PageBreak1.Height = 0.03125!
        Me.PageBreak1.Left = 0.0!
        Me.PageBreak1.Name = "PageBreak1"
        Me.PageBreak1.Size = New System.Drawing.SizeF(6.5!, 0.03125!)
        Me.PageBreak1.Top = 5.614583!
        Me.PageBreak1.Width = 6.5!
        '
        'No3BFShityuuKyoudoCGS
        '
        Me.No3BFShityuuKyoudoCGS.CanShrink = True
        Me.No3BFShityuuKyoudoCGS.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.TextBox18, Me.TextBox82, Me.TextBox87, Me.TextBox90, Me.TextBox96, Me.TextBox98, Me.txtM1Shiki1BF_CGS, Me.TextBox100, Me.txtM1ResultBF_CGS, Me.TextBox102, Me.TextBox103, Me.TextBox104, Me.TextBox105, Me.TextBox106, Me.TextBox107, Me.TextBox108, Me.TextBox109, Me.TextBox110, Me.TextBox111, Me.TextBox112, Me.TextBox113, Me.TextBox114, Me.TextBox115, Me.TextBox116, Me.TextBox117, Me.TextBox118, Me.TextBox119, Me.TextBox120, Me.TextBox121, Me.txtShigumaCbShikiOmegaBF_CGS, Me.txtShigumaCbShikiA_BF_CGS, Me.txtShigumaCbShikiVsbBF_CGS, Me.TextBox125, Me.TextBox126, Me.txtShigumaCbShikiPkBF_CGS, Me.TextBox128, Me.TextBox129, Me.txtShigumaCbShikiR1_BF_CGS, Me.TextBox131, Me.TextBox132, Me.txtShigumaCbShikiR2_BF_CGS, Me.txtShigumaCbShikiHxbBF_CGS, Me.TextBox135, Me.txtShigumaCbShiki1BF_CGS, Me.TextBox137, Me.txtShigumaCbShikiZ_BF_CGS, Me.txtShigumaCbShikiM1_BF_CGS, Me.TextBox140, Me.txtShigumaCbResultBF_CGS, Me.txtShigumaCbHikakuResultBF_CGS})
        Me.No3BFShityuuKyoudoCGS.Height = 4.388889!
        Me.No3BFShityuuKyoudoCGS.Name = "No3BFShityuuKyoudoCGS"
        '
        'TextBox18
        '
        Me.TextBox18.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox18.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox18.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox18.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox18.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox18.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox18.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox18.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox18.CanGrow = False
        Me.TextBox18.Height = 0.1979167!
        Me.TextBox18.Left = 0.1968504!
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Style = "white-space: nowrap; "
        Me.TextBox18.Text = "(2) 暴風時"
        Me.TextBox18.Top = 0!
        Me.TextBox18.Width = 2.052083!
        '
        'TextBox82
        '
        Me.TextBox82.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox82.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox82.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox82.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox82.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox82.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox82.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox82.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox82.CanGrow = False
        Me.TextBox82.Height = 0.1979167!
        Me.TextBox82.Left = 0.3307087!
        Me.TextBox82.Name = "TextBox82"
        Me.TextBox82.Style = "white-space: nowrap; "
        Me.TextBox82.Text = "a) 曲げモーメント"
        Me.TextBox82.Top = 0.1968504!
        Me.TextBox82.Width = 2.052083!
        '
        'TextBox87
        '
        Me.TextBox87.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox87.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox87.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox87.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox87.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox87.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox87.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox87.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox87.CanGrow = False
        Me.TextBox87.Height = 0.1979167!
        Me.TextBox87.Left = 0.3307087!
        Me.TextBox87.Name = "TextBox87"
        Me.TextBox87.Style = "white-space: nowrap; "
        Me.TextBox87.Text = "M  = ―――――― ・10² = ―――――――――――― × 10² ="
        Me.TextBox87.Top = 0.667684!
        Me.TextBox87.Width = 3.758228!
        '
        'TextBox90
        '
        Me.TextBox90.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox90.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox90.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox90.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox90.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox90.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox90.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox90.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox90.CanGrow = False
        Me.TextBox90.Height = 0.1121324!
        Me.TextBox90.Left = 0.4076348!
        Me.TextBox90.Name = "TextBox90"
        Me.TextBox90.Style = "font-size: 5pt; white-space: nowrap; vertical-align: top; "
        Me.TextBox90.Text = "1"
        Me.TextBox90.Top = 0.7415249!
        Me.TextBox90.Width = 0.08639709!
        '
        'TextBox96
        '
        Me.TextBox96.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox96.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox96.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox96.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox96.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox96.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox96.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox96.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox96.CanGrow = False
        Me.TextBox96.Height = 0.1979167!
        Me.TextBox96.Left = 0.6588337!
        Me.TextBox96.Name = "TextBox96"
        Me.TextBox96.Style = "text-align: center; white-space: nowrap; vertical-align: bottom; "
        Me.TextBox96.Text = "Pwb・Ax・h²"
        Me.TextBox96.Top = 0.5478922!
        Me.TextBox96.Width = 0.7622221!
        '
        'TextBox98
        '
        Me.TextBox98.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox98.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox98.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox98.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox98.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox98.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox98.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox98.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox98.CanGrow = False
        Me.TextBox98.Height = 0.1979167!
        Me.TextBox98.Left = 0.6588337!
        Me.TextBox98.Name = "TextBox98"
        Me.TextBox98.Style = "text-align: center; white-space: nowrap; vertical-align: top; "
        Me.TextBox98.Text = "8"
        Me.TextBox98.Top = 0.7687259!
        Me.TextBox98.Width = 0.7592677!
        '
        'txtM1Shiki1BF_CGS
        '
        Me.txtM1Shiki1BF_CGS.Border.BottomColor = System.Drawing.Color.Black
        Me.txtM1Shiki1BF_CGS.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtM1Shiki1BF_CGS.Border.LeftColor = System.Drawing.Color.Black
        Me.txtM1Shiki1BF_CGS.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtM1Shiki1BF_CGS.Border.RightColor = System.Drawing.Color.Black
        Me.txtM1Shiki1BF_CGS.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtM1Shiki1BF_CGS.Border.TopColor = System.Drawing.Color.Black
        Me.txtM1Shiki1BF_CGS.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtM1Shiki1BF_CGS.CanGrow = False
        Me.txtM1Shiki1BF_CGS.Height = 0.1979167!
        Me.txtM1Shiki1BF_CGS.Left = 1.972636!
        Me.txtM1Shiki1BF_CGS.Name = "txtM1Shiki1BF_CGS"
        Me.txtM1Shiki1BF_CGS.Style = "text-align: center; white-space: nowrap; vertical-align: bottom; "
        Me.txtM1Shiki1BF_CGS.Text = "@@.@ × @.@@@ × @@.@²"
        Me.txtM1Shiki1BF_CGS.Top = 0.5478922!
        Me.txtM1Shiki1BF_CGS.Width = 1.51092!
        '
        'TextBox100
        '
        Me.TextBox100.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox100.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox100.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox100.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox100.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox100.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox100.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox100.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox100.CanGrow = False
        Me.TextBox100.Height = 0.1979167!
        Me.TextBox100.Left = 1.972636!
        Me.TextBox100.Name = "TextBox100"
        Me.TextBox100.Style = "text-align: center; white-space: nowrap; vertical-align: top; "
        Me.TextBox100.Text = "8"
        Me.TextBox100.Top = 0.7687259!
        Me.TextBox100.Width = 1.507966!
        '
        'txtM1ResultBF_CGS
        '
        Me.txtM1ResultBF_CGS.Border.BottomColor = System.Drawing.Color.Black
        Me.txtM1ResultBF_CGS.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtM1ResultBF_CGS.Border.LeftColor = System.Drawing.Color.Black
        Me.txtM1ResultBF_CGS.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtM1ResultBF_CGS.Border.RightColor = System.Drawing.Color.Black
        Me.txtM1ResultBF_CGS.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtM1ResultBF_CGS.Border.TopColor = System.Drawing.Color.Black
        Me.txtM1ResultBF_CGS.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtM1ResultBF_CGS.CanGrow = False
        Me.txtM1ResultBF_CGS.Height = 0.1979167!
        Me.txtM1ResultBF_CGS.Left = 4.088936!
        Me.txtM1ResultBF_CGS.Name = "txtM1ResultBF_CGS"
        Me.txtM1ResultBF_CGS.Style = "white-space: nowrap; "
        Me.txtM1ResultBF_CGS.Text = "@@@ [kgf・cm]"
        Me.txtM1ResultBF_CGS.Top = 0.667684!
        Me.txtM1ResultBF_CGS.Width = 2.773853!
        '
        'TextBox102
        '
        Me.TextBox102.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox102.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox102.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox102.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox102.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox102.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox102.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox102.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox102.CanGrow = False
        Me.TextBox102.Height = 0.1979167!
        Me.TextBox102.Left = 0.3307087!
        Me.TextBox102.Name = "TextBox102"
        Me.TextBox102.Style = "white-space: nowrap; "
        Me.TextBox102.Text = "b) 圧縮応力度の検討"
        Me.TextBox102.Top = 1.469766!
        Me.TextBox102.Width = 2.052083!
        '
        'TextBox103
        '
        Me.TextBox103.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox103.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox103.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox103.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox103.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox103.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox103.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox103.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox103.CanGrow = False
        Me.TextBox103.Height = 0.1979167!
        Me.TextBox103.Left = 0.3307087!
        Me.TextBox103.Name = "TextBox103"
        Me.TextBox103.Style = "white-space: nowrap; "
        Me.TextBox103.Text = "σcb = ――・( ―――――― + ――――――――――― ) + ――"
        Me.TextBox103.Top = 2.086434!
        Me.TextBox103.Width = 4.023853!
        '
        'TextBox104
        '
        Me.TextBox104.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox104.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox104.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox104.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox104.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox104.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox104.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox104.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox104.CanGrow = False
        Me.TextBox104.Height = 0.1979167!
        Me.TextBox104.Left = 0.8059691!
        Me.TextBox104.Name = "TextBox104"
        Me.TextBox104.Style = "text-align: center; white-space: nowrap; vertical-align: bottom; "
        Me.TextBox104.Text = "ω"
        Me.TextBox104.Top = 1.972632!
        Me.TextBox104.Width = 0.1958158!
        '
        'TextBox105
        '
        Me.TextBox105.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox105.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
    End Sub

End Class
