Partial Public Class ARptShityuuKyoudoMon_No5
    Inherits DataDynamics.ActiveReports.ActiveReport3

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Me.txtM1ResultBF_CGS.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtM1ResultBF_CGS.CanGrow = False
        Me.txtM1ResultBF_CGS.Height = 0.1979167!
        Me.txtM1ResultBF_CGS.Left = 3.730505!
        Me.txtM1ResultBF_CGS.Name = "txtM1ResultBF_CGS"
        Me.txtM1ResultBF_CGS.Style = "text-align: left; white-space: nowrap; "
        Me.txtM1ResultBF_CGS.Text = "@@@ [kgf・cm]"
        Me.txtM1ResultBF_CGS.Top = 0.3979167!
        Me.txtM1ResultBF_CGS.Width = 2.872685!
        '
        'GroupFooter7
        '
        Me.GroupFooter7.Height = 0.0!
        Me.GroupFooter7.Name = "GroupFooter7"
        Me.GroupFooter7.Visible = False
        '
        'no5_2b_MageMomentBF_SI
        '
        Me.no5_2b_MageMomentBF_SI.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.TextBox111, Me.TextBox112, Me.TextBox113, Me.TextBox114, Me.TextBox115, Me.txtM1Shiki1BF_SI, Me.TextBox117, Me.txtM1ResultBF_SI})
        Me.no5_2b_MageMomentBF_SI.Height = 0.8564814!
        Me.no5_2b_MageMomentBF_SI.Name = "no5_2b_MageMomentBF_SI"
        '
        'TextBox111
        '
        Me.TextBox111.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox111.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox111.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox111.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox111.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox111.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox111.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox111.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox111.CanGrow = False
        Me.TextBox111.Height = 0.1979167!
        Me.TextBox111.Left = 0.3937008!
        Me.TextBox111.Name = "TextBox111"
        Me.TextBox111.Style = "white-space: nowrap; "
        Me.TextBox111.Text = "b) 曲げモーメント"
        Me.TextBox111.Top = 0.0!
        Me.TextBox111.Width = 2.295138!
        '
        'TextBox112
        '
        Me.TextBox112.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox112.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox112.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox112.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox112.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox112.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox112.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox112.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox112.CanGrow = False
        Me.TextBox112.Height = 0.1979167!
        Me.TextBox112.Left = 0.3937008!
        Me.TextBox112.Name = "TextBox112"
        Me.TextBox112.Style = "white-space: nowrap; "
        Me.TextBox112.Text = "M  = ――――――― = ――――――――――― ="
        Me.TextBox112.Top = 0.3979167!
        Me.TextBox112.Width = 2.972221!
        '
        'TextBox113
        '
        Me.TextBox113.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox113.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox113.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox113.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox113.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox113.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox113.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox113.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox113.CanGrow = False
        Me.TextBox113.Height = 0.08662282!
        Me.TextBox113.Left = 0.4770342!
        Me.TextBox113.Name = "TextBox113"
        Me.TextBox113.Style = "font-size: 5pt; white-space: nowrap; vertical-align: top; "
        Me.TextBox113.Text = "1"
        Me.TextBox113.Top = 0.4708333!
        Me.TextBox113.Width = 0.08333334!
        '
        'TextBox114
        '
        Me.TextBox114.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox114.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox114.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox114.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox114.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox114.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox114.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox114.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox114.CanGrow = False
        Me.TextBox114.Height = 0.1979167!
        Me.TextBox114.Left = 0.7258766!
        Me.TextBox114.Name = "TextBox114"
        Me.TextBox114.Style = "text-align: center; white-space: nowrap; vertical-align: bottom; "
        Me.TextBox114.Text = "Pwb・Ax・h²"
        Me.TextBox114.Top = 0.2787038!
        Me.TextBox114.Width = 0.8667763!
        '
        'TextBox115
        '
        Me.TextBox115.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox115.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox115.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox115.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox115.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox115.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox115.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox115.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox115.CanGrow = False
        Me.TextBox115.Height = 0.1979167!
        Me.TextBox115.Left = 0.7258766!
        Me.TextBox115.Name = "TextBox115"
        Me.TextBox115.Style = "text-align: center; white-space: nowrap; vertical-align: top; "
        Me.TextBox115.Text = "8"
        Me.TextBox115.Top = 0.5078707!
        Me.TextBox115.Width = 0.8667763!
        '
        'txtM1Shiki1BF_SI
        '
        Me.txtM1Shiki1BF_SI.Border.BottomColor = System.Drawing.Color.Black
        Me.txtM1Shiki1BF_SI.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtM1Shiki1BF_SI.Border.LeftColor = System.Drawing.Color.Black
        Me.txtM1Shiki1BF_SI.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtM1Shiki1BF_SI.Border.RightColor = System.Drawing.Color.Black
        Me.txtM1Shiki1BF_SI.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtM1Shiki1BF_SI.Border.TopColor = System.Drawing.Color.Black
        Me.txtM1Shiki1BF_SI.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtM1Shiki1BF_SI.CanGrow = False
        Me.txtM1Shiki1BF_SI.Height = 0.1979167!
        Me.txtM1Shiki1BF_SI.Left = 1.788377!
        Me.txtM1Shiki1BF_SI.Name = "txtM1Shiki1BF_SI"
        Me.txtM1Shiki1BF_SI.Style = "text-align: center; white-space: nowrap; vertical-align: bottom; "
        Me.txtM1Shiki1BF_SI.Text = "@@@@×@@@@.@@×@@.@"
        Me.txtM1Shiki1BF_SI.Top = 0.2787038!
        Me.txtM1Shiki1BF_SI.Width = 1.358674!
        '
        'TextBox117
        '
        Me.TextBox117.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox117.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox117.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox117.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox117.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox117.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox117.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox117.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox117.CanGrow = False
        Me.TextBox117.Height = 0.1979167!
        Me.TextBox117.Left = 1.788377!
        Me.TextBox117.Name = "TextBox117"
        Me.TextBox117.Style = "text-align: center; white-space: nowrap; vertical-align: top; "
        Me.TextBox117.Text = "8"
        Me.TextBox117.Top = 0.5078707!
        Me.TextBox117.Width = 1.358674!
        '
        'txtM1ResultBF_SI
        '
        Me.txtM1ResultBF_SI.Border.BottomColor = System.Drawing.Color.Black
        Me.txtM1ResultBF_SI.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtM1ResultBF_SI.Border.LeftColor = System.Drawing.Color.Black
        Me.txtM1ResultBF_SI.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtM1ResultBF_SI.Border.RightColor = System.Drawing.Color.Black
        Me.txtM1ResultBF_SI.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtM1ResultBF_SI.Border.TopColor = System.Drawing.Color.Black
        Me.txtM1ResultBF_SI.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtM1ResultBF_SI.CanGrow = False
        Me.txtM1ResultBF_SI.Height = 0.1979167!
        Me.txtM1ResultBF_SI.Left = 3.365922!
        Me.txtM1ResultBF_SI.Name = "txtM1ResultBF_SI"
        Me.txtM1ResultBF_SI.Style = "text-align: left; white-space: nowrap; "
        Me.txtM1ResultBF_SI.Text = "@@@ [kN・m]"
        Me.txtM1ResultBF_SI.Top = 0.3979167!
        Me.txtM1ResultBF_SI.Width = 2.872685!
        '
        'GroupFooter8
        '
        Me.GroupFooter8.Height = 0.0!
        Me.GroupFooter8.Name = "GroupFooter8"
        Me.GroupFooter8.Visible = False
        '
        'no5_2c_AssyukuOuryokudoBF_CGS
        '
        Me.no5_2c_AssyukuOuryokudoBF_CGS.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.TextBox110, Me.TextBox119, Me.TextBox120, Me.TextBox121, Me.TextBox122, Me.TextBox123, Me.TextBox124, Me.TextBox125, Me.TextBox126, Me.TextBox127, Me.txtShigumaCbResultBF_CGS, Me.txtShigumaCbHikakuResultBF_CGS, Me.TextBox130, Me.TextBox131, Me.txtShigumaCbShikiRvbBF_CGS, Me.TextBox133, Me.txtShigumaCbShikiFbBF_CGS, Me.TextBox135, Me.txtShigumaCbShikiCosFai1BF_CGS, Me.TextBox137, Me.txtShigumaCbShiki1BF_CGS, Me.TextBox139, Me.txtShigumaCbShikiM1BF_CGS, Me.txtShigumaCbShikiZ_BF_CGS, Me.txtShigumaCbShikiOmegaBF_CGS, Me.txtShigumaCbShikiA_BF_CGS, Me.TextBox33, Me.TextBox35, Me.TextBox48, Me.txtShigumaCbShikiPkBF_CGS})
        Me.no5_2c_AssyukuOuryokudoBF_CGS.Height = 1.950231!
        Me.no5_2c_AssyukuOuryokudoBF_CGS.Name = "no5_2c_AssyukuOuryokudoBF_CGS"
        '
        'TextBox110
        '
        Me.TextBox110.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox110.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox110.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox110.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox110.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox110.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox110.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox110.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox110.CanGrow = False
        Me.TextBox110.Height = 0.1979167!
        Me.TextBox110.Left = 0.3937008!
        Me.TextBox110.Name = "TextBox110"
        Me.TextBox110.Style = "white-space: nowrap; "
        Me.TextBox110.Text = "c) 圧縮応力度の検討"
        Me.TextBox110.Top = 0.0!
        Me.TextBox110.Width = 2.295138!
        '
        'TextBox119
        '
        Me.TextBox119.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox119.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox119.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox119.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox119.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox119.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox119.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox119.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox119.CanGrow = False
        Me.TextBox119.Height = 0.1979167!
        Me.TextBox119.Left = 0.3937008!
        Me.TextBox119.Name = "TextBox119"
        Me.TextBox119.Style = "white-space: nowrap; "
        Me.TextBox119.Text = "σcb = ――・(Rvb + Fb・cosφ + ―――――――― ) + ――"
        Me.TextBox119.Top = 0.3979167!
        Me.TextBox119.Width = 4.317708!
        '
        'TextBox120
        '
        Me.TextBox120.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox120.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox120.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox120.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox120.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox120.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox120.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox120.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox120.CanGrow = False
        Me.TextBox120.Height = 0.1979167!
        Me.TextBox120.Left = 0.8670803!
        Me.TextBox120.Name = "TextBox120"
        Me.TextBox120.Style = "text-align: center; white-space: nowrap; vertical-align: bottom; "
        Me.TextBox120.Text = "ω"
        Me.TextBox120.Top = 0.2810185!
        Me.TextBox120.Width = 0.2186282!
        '
        'TextBox121
        '
        Me.TextBox121.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox121.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox121.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox121.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox121.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox121.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox121.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox121.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox121.CanGrow = False
        Me.TextBox121.Height = 0.1979167!
        Me.TextBox121.Left = 0.8670803!
        Me.TextBox121.Name = "TextBox121"
        Me.TextBox121.Style = "text-align: center; white-space: nowrap; vertical-align: top; "
        Me.TextBox121.Text = "A"
        Me.TextBox121.Top = 0.4997687!
        Me.TextBox121.Width = 0.2186282!
        '
        'TextBox122
        '
        Me.TextBox122.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox122.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox122.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox122.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox122.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox122.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox122.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox122.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox122.CanGrow = False
        Me.TextBox122.Height = 0.08662282!
        Me.TextBox122.Left = 2.191154!
        Me.TextBox122.Name = "TextBox122"
        Me.TextBox122.Style = "font-size: 5pt; white-space: nowrap; vertical-align: top; "
        Me.TextBox122.Text = "1"
        Me.TextBox122.Top = 0.4856483!
        Me.TextBox122.Width = 0.08333334!
        '
        'TextBox123
        '
        Me.TextBox123.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox123.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox123.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox123.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox123.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox123.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox123.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox123.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox123.CanGrow = False
        Me.TextBox123.Height = 0.1979167!
        Me.TextBox123.Left = 2.416848!
        Me.TextBox123.Name = "TextBox123"
        Me.TextBox123.Style = "text-align: center; white-space: nowrap; vertical-align: bottom; "
        Me.TextBox123.Text = "Wk・L・10  + Pk"
        Me.TextBox123.Top = 0.2810185!
        Me.TextBox123.Width = 0.9962612!
        '
        'TextBox124
        '
        Me.TextBox124.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox124.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox124.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox124.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox124.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox124.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox124.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox124.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox124.CanGrow = False
        Me.TextBox124.Height = 0.1979167!
        Me.TextBox124.Left = 2.416848!
        Me.TextBox124.Name = "TextBox124"
        Me.TextBox124.Style = "text-align: center; white-space: nowrap; vertical-align: top; "
        Me.TextBox124.Text = "m"
        Me.TextBox124.Top = 0.4997687!
        Me.TextBox124.Width = 0.9962612!
        '
        'TextBox125
        '
        Me.TextBox125.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox125.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox125.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox125.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox125.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox125.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox125.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox125.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox125.CanGrow = False
        Me.TextBox125.Height = 0.1979167!
        Me.TextBox125.Left = 3.733979!
        Me.TextBox125.Name = "TextBox125"
        Me.TextBox125.Style = "text-align: center; white-space: nowrap; vertical-align: top; "
        Me.TextBox125.Text = "Z"
        Me.TextBox125.Top = 0.4983803!
        Me.TextBox125.Width = 0.2186282!
        '
        'TextBox126
        '
        Me.TextBox126.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox126.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox126.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox126.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox126.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox126.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox126.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox126.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox126.CanGrow = False
        Me.TextBox126.Height = 0.1979167!
        Me.TextBox126.Left = 3.733979!
        Me.TextBox126.Name = "TextBox126"
        Me.TextBox126.Style = "text-align: center; white-space: nowrap; vertical-align: bottom; "
        Me.TextBox126.Text = "M"
        Me.TextBox126.Top = 0.2796299!
        Me.TextBox126.Width = 0.1549708!
        '
        'TextBox127
        '
        Me.TextBox127.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox127.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox127.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox127.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox127.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox127.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox127.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox127.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox127.CanGrow = False
        Me.TextBox127.Height = 0.08662282!
        Me.TextBox127.Left = 3.857822!
        Me.TextBox127.Name = "TextBox127"
        Me.TextBox127.Style = "font-size: 5pt; white-space: nowrap; vertical-align: top; "
        Me.TextBox127.Text = "1"
        Me.TextBox127.Top = 0.3903267!
        Me.TextBox127.Width = 0.08333334!
        '
        'txtShigumaCbResultBF_CGS
        '
        Me.txtShigumaCbResultBF_CGS.Border.BottomColor = System.Drawing.Color.Black
        Me.txtShigumaCbResultBF_CGS.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtShigumaCbResultBF_CGS.Border.LeftColor = System.Drawing.Color.Black
        Me.txtShigumaCbResultBF_CGS.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtShigumaCbResultBF_CGS.Border.RightColor = System.Drawing.Color.Black
        Me.txtShigumaCbResultBF_CGS.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtShigumaCbResultBF_CGS.Border.TopColor = System.Drawing.Color.Black
        Me.txtShigumaCbResultBF_CGS.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtShigumaCbResultBF_CGS.CanGrow = False
        Me.txtShigumaCbResultBF_CGS.Height = 0.1979167!
        Me.txtShigumaCbResultBF_CGS.Left = 0.8254128!
        Me.txtShigumaCbResultBF_CGS.Name = "txtShigumaCbResultBF_CGS"
        Me.txtShigumaCbResultBF_CGS.Style = "text-align: left; white-space: nowrap; "
        Me.txtShigumaCbResultBF_CGS.Text = "@@@ [kgf/cm²]"
        Me.txtShigumaCbResultBF_CGS.Top = 1.339584!
        Me.txtShigumaCbResultBF_CGS.Width = 2.872685!
        '
        'txtShigumaCbHikakuResultBF_CGS
        '
        Me.txtShigumaCbHikakuResultBF_CGS.Border.BottomColor = System.Drawing.Color.Black
        Me.txtShigumaCbHikakuResultBF_CGS.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtShigumaCbHikakuResultBF_CGS.Border.LeftColor = System.Drawing.Color.Black
        Me.txtShigumaCbHikakuResultBF_CGS.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtShigumaCbHikakuResultBF_CGS.Border.RightColor = System.Drawing.Color.Black
        Me.txtShigumaCbHikakuResultBF_CGS.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtShigumaCbHikakuResultBF_CGS.Border.TopColor = System.Drawing.Color.Black
        Me.txtShigumaCbHikakuResultBF_CGS.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtShigumaCbHikakuResultBF_CGS.CanGrow = False
        Me.txtShigumaCbHikakuResultBF_CGS.Height = 0.1979167!
        Me.txtShigumaCbHikakuResultBF_CGS.Left = 0.3937008!
        Me.txtShigumaCbHikakuResultBF_CGS.Name = "txtShigumaCbHikakuResultBF_CGS"
        Me.txtShigumaCbHikakuResultBF_CGS.Style = "white-space: nowrap; "
        Me.txtShigumaCbHikakuResultBF_CGS.Text = "∴ σcb(= {0} ) < σca(= {1} ) ・・・・・ OK"
        Me.txtShigumaCbHikakuResultBF_CGS.Top = 1.65!
        Me.txtShigumaCbHikakuResultBF_CGS.Width = 6.061494!
        '
        'TextBox130
        '
        Me.TextBox130.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox130.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox130.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox130.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox130.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox130.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox130.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox130.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox130.CanGrow = False
        Me.TextBox130.Height = 0.1979167!
        Me.TextBox130.Left = 0.3937008!
        Me.TextBox130.Name = "TextBox130"
        Me.TextBox130.Style = "white-space: nowrap; "
        Me.TextBox130.Text = "     = ――――×("
        Me.TextBox130.Top = 0.9416667!
        Me.TextBox130.Width = 1.21092!
        '
        'TextBox131
        '
        Me.TextBox131.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox131.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox131.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox131.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox131.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox131.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox131.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox131.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox131.CanGrow = False
        Me.TextBox131.Height = 0.1979167!
        Me.TextBox131.Left = 0.3937008!
        Me.TextBox131.Name = "TextBox131"
        Me.TextBox131.Style = "white-space: nowrap; "
        Me.TextBox131.Text = "     ="
        Me.TextBox131.Top = 1.339584!
        Me.TextBox131.Width = 0.4317121!
        '
        'txtShigumaCbShikiRvbBF_CGS
        '
        Me.txtShigumaCbShikiRvbBF_CGS.Border.BottomColor = System.Drawing.Color.Black
        Me.txtShigumaCbShikiRvbBF_CGS.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtShigumaCbShikiRvbBF_CGS.Border.LeftColor = System.Drawing.Color.Black
        Me.txtShigumaCbShikiRvbBF_CGS.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtShigumaCbShikiRvbBF_CGS.Border.RightColor = System.Drawing.Color.Black
        Me.txtShigumaCbShikiRvbBF_CGS.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtShigumaCbShikiRvbBF_CGS.Border.TopColor = System.Drawing.Color.Black
        Me.txtShigumaCbShikiRvbBF_CGS.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtShigumaCbShikiRvbBF_CGS.CanGrow = False
        Me.txtShigumaCbShikiRvbBF_CGS.Height = 0.1979167!
        Me.txtShigumaCbShikiRvbBF_CGS.Left = 1.599718!
        Me.txtShigumaCbShikiRvbBF_CGS.Name = "txtShigumaCbShikiRvbBF_CGS"
        Me.txtShigumaCbShikiRvbBF_CGS.Style = "text-align: center; white-space: nowrap; "
        Me.txtShigumaCbShikiRvbBF_CGS.Text = "@@@@@@"
        Me.txtShigumaCbShikiRvbBF_CGS.Top = 0.9416667!
        Me.txtShigumaCbShikiRvbBF_CGS.Width = 0.5358787!
        '
        'TextBox133
        '
        Me.TextBox133.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox133.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox133.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox133.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox133.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox133.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox133.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox133.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox133.CanGrow = False
        Me.TextBox133.Height = 0.1979167!
        Me.TextBox133.Left = 2.135596!
        Me.TextBox133.Name = "TextBox133"
        Me.TextBox133.Style = "text-align: center; white-space: nowrap; "
        Me.TextBox133.Text = "+"
        Me.TextBox133.Top = 0.9416667!
        Me.TextBox133.Width = 0.1307862!
        '
        'txtShigumaCbShikiFbBF_CGS
        '
        Me.txtShigumaCbShikiFbBF_CGS.Border.BottomColor = System.Drawing.Color.Black
        Me.txtShigumaCbShikiFbBF_CGS.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtShigumaCbShikiFbBF_CGS.Border.LeftColor = System.Drawing.Color.Black
        Me.txtShigumaCbShikiFbBF_CGS.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtShigumaCbShikiFbBF_CGS.Border.RightColor = System.Drawing.Color.Black
        Me.txtShigumaCbShikiFbBF_CGS.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtShigumaCbShikiFbBF_CGS.Border.TopColor = System.Drawing.Color.Black
        Me.txtShigumaCbShikiFbBF_CGS.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtShigumaCbShikiFbBF_CGS.CanGrow = False
        Me.txtShigumaCbShikiFbBF_CGS.Height = 0.1979167!
        Me.txtShigumaCbShikiFbBF_CGS.Left = 2.266383!
        Me.txtShigumaCbShikiFbBF_CGS.Name = "txtShigumaCbShikiFbBF_CGS"
        Me.txtShigumaCbShikiFbBF_CGS.Style = "text-align: center; white-space: nowrap; "
        Me.txtShigumaCbShikiFbBF_CGS.Text = "@@@@@@"
        Me.txtShigumaCbShikiFbBF_CGS.Top = 0.9416667!
        Me.txtShigumaCbShikiFbBF_CGS.Width = 0.5358787!
        '
        'TextBox135
        '
        Me.TextBox135.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox135.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox135.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox135.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox135.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox135.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox135.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox135.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox135.CanGrow = False
        Me.TextBox135.Height = 0.1979167!
        Me.TextBox135.Left = 2.802261!
        Me.TextBox135.Name = "TextBox135"
        Me.TextBox135.Style = "text-align: center; white-space: nowrap; "
        Me.TextBox135.Text = "×"
        Me.TextBox135.Top = 0.9416667!
        Me.TextBox135.Width = 0.1307862!
        '
        'txtShigumaCbShikiCosFai1BF_CGS
        '
        Me.txtShigumaCbShikiCosFai1BF_CGS.Border.BottomColor = System.Drawing.Color.Black
        Me.txtShigumaCbShikiCosFai1BF_CGS.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtShigumaCbShikiCosFai1BF_CGS.Border.LeftColor = System.Drawing.Color.Black
        Me.txtShigumaCbShikiCosFai1BF_CGS.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtShigumaCbShikiCosFai1BF_CGS.Border.RightColor = System.Drawing.Color.Black
        Me.txtShigumaCbShikiCosFai1BF_CGS.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtShigumaCbShikiCosFai1BF_CGS.Border.TopColor = System.Drawing.Color.Black
        Me.txtShigumaCbShikiCosFai1BF_CGS.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtShigumaCbShikiCosFai1BF_CGS.CanGrow = False
        Me.txtShigumaCbShikiCosFai1BF_CGS.Height = 0.1979167!
        Me.txtShigumaCbShikiCosFai1BF_CGS.Left = 2.933048!
        Me.txtShigumaCbShikiCosFai1BF_CGS.Name = "txtShigumaCbShikiCosFai1BF_CGS"
        Me.txtShigumaCbShikiCosFai1BF_CGS.Style = "text-align: center; white-space: nowrap; "
        Me.txtShigumaCbShikiCosFai1BF_CGS.Text = "cos(@@.@)"
        Me.txtShigumaCbShikiCosFai1BF_CGS.Top = 0.9416667!
        Me.txtShigumaCbShikiCosFai1BF_CGS.Width = 0.6574065!
        '
        'TextBox137
        '
        Me.TextBox137.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox137.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox137.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox137.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox137.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox137.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox137.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox137.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox137.CanGrow = False
        Me.TextBox137.Height = 0.1979167!
        Me.TextBox137.Left = 3.590455!
        Me.TextBox137.Name = "TextBox137"
        Me.TextBox137.Style = "text-align: left; white-space: nowrap; "
        Me.TextBox137.Text = "+ ――――――――――――― ) + ――――――"
        Me.TextBox137.Top = 0.9416667!
        Me.TextBox137.Width = 3.431566!
        '
        'txtShigumaCbShiki1BF_CGS
        '
        Me.txtShigumaCbShiki1BF_CGS.Border.BottomColor = System.Drawing.Color.Black
        Me.txtShigumaCbShiki1BF_CGS.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtShigumaCbShiki1BF_CGS.Border.LeftColor = System.Drawing.Color.Black
        Me.txtShigumaCbShiki1BF_CGS.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtShigumaCbShiki1BF_CGS.Border.RightColor = System.Drawing.Color.Black
        Me.txtShigumaCbShiki1BF_CGS.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtShigumaCbShiki1BF_CGS.Border.TopColor = System.Drawing.Color.Black
        Me.txtShigumaCbShiki1BF_CGS.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtShigumaCbShiki1BF_CGS.CanGrow = False
        Me.txtShigumaCbShiki1BF_CGS.Height = 0.1979167!
        Me.txtShigumaCbShiki1BF_CGS.Left = 3.717773!
        Me.txtShigumaCbShiki1BF_CGS.Name = "txtShigumaCbShiki1BF_CGS"
        Me.txtShigumaCbShiki1BF_CGS.Style = "text-align: center; white-space: nowrap; vertical-align: bottom; "
        Me.txtShigumaCbShiki1BF_CGS.Text = "@@@.@×@@@"
        Me.txtShigumaCbShiki1BF_CGS.Top = 0.8256953!
        Me.txtShigumaCbShiki1BF_CGS.Width = 0.7683967!
        '
        'TextBox139
        '
        Me.TextBox139.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox139.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox139.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox139.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox139.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox139.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox139.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox139.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox139.CanGrow = False
        Me.TextBox139.Height = 0.1979167!
        Me.TextBox139.Left = 3.717773!
        Me.TextBox139.Name = "TextBox139"
        Me.TextBox139.Style = "text-align: center; white-space: nowrap; vertical-align: top; "
        Me.TextBox139.Text = "2"
        Me.TextBox139.Top = 1.044446!
        Me.TextBox139.Width = 1.634282!
        '
        'txtShigumaCbShikiM1BF_CGS
        '
        Me.txtShigumaCbShikiM1BF_CGS.Border.BottomColor = System.Drawing.Color.Black
        Me.txtShigumaCbShikiM1BF_CGS.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtShigumaCbShikiM1BF_CGS.Border.LeftColor = System.Drawing.Color.Black
        Me.txtShigumaCbShikiM1BF_CGS.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtShigumaCbShikiM1BF_CGS.Border.RightColor = System.Drawing.Color.Black
        Me.txtShigumaCbShikiM1BF_CGS.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtShigumaCbShikiM1BF_CGS.Border.TopColor = System.Drawing.Color.Black
        Me.txtShigumaCbShikiM1BF_CGS.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtShigumaCbShikiM1BF_CGS.CanGrow = False
        Me.txtShigumaCbShikiM1BF_CGS.Height = 0.1979167!
        Me.txtShigumaCbShikiM1BF_CGS.Left = 5.680737!
        Me.txtShigumaCbShikiM1BF_CGS.Name = "txtShigumaCbShikiM1BF_CGS"
        Me.txtShigumaCbShikiM1BF_CGS.Style = "text-align: center; white-space: nowrap; vertical-align: bottom; "
        Me.txtShigumaCbShikiM1BF_CGS.Text = "@@@@"
        Me.txtShigumaCbShikiM1BF_CGS.Top = 0.8185198!
        Me.txtShigumaCbShikiM1BF_CGS.Width = 0.7302022!
        '
        'txtShigumaCbShikiZ_BF_CGS
        '
        Me.txtShigumaCbShikiZ_BF_CGS.Border.BottomColor = System.Drawing.Color.Black
        Me.txtShigumaCbShikiZ_BF_CGS.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtShigumaCbShikiZ_BF_CGS.Border.LeftColor = System.Drawing.Color.Black
        Me.txtShigumaCbShikiZ_BF_CGS.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtShigumaCbShikiZ_BF_CGS.Border.RightColor = System.Drawing.Color.Black
        Me.txtShigumaCbShikiZ_BF_CGS.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtShigumaCbShikiZ_BF_CGS.Border.TopColor = System.Drawing.Color.Black
        Me.txtShigumaCbShikiZ_BF_CGS.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtShigumaCbShikiZ_BF_CGS.CanGrow = False
        Me.txtShigumaCbShikiZ_BF_CGS.Height = 0.1979167!
        Me.txtShigumaCbShikiZ_BF_CGS.Left = 5.680737!
        Me.txtShigumaCbShikiZ_BF_CGS.Name = "txtShigumaCbShikiZ_BF_CGS"
        Me.txtShigumaCbShikiZ_BF_CGS.Style = "text-align: center; white-space: nowrap; vertical-align: top; "
        Me.txtShigumaCbShikiZ_BF_CGS.Text = "@@@@"
        Me.txtShigumaCbShikiZ_BF_CGS.Top = 1.03727!
        Me.txtShigumaCbShikiZ_BF_CGS.Width = 0.7302022!
        '
        'txtShigumaCbShikiOmegaBF_CGS
        '
        Me.txtShigumaCbShikiOmegaBF_CGS.Border.BottomColor = System.Drawing.Color.Black
        Me.txtShigumaCbShikiOmegaBF_CGS.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtShigumaCbShikiOmegaBF_CGS.Border.LeftColor = System.Drawing.Color.Black
        Me.txtShigumaCbShikiOmegaBF_CGS.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtShigumaCbShikiOmegaBF_CGS.Border.RightColor = System.Drawing.Color.Black
        Me.txtShigumaCbShikiOmegaBF_CGS.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtShigumaCbShikiOmegaBF_CGS.Border.TopColor = System.Drawing.Color.Black
        Me.txtShigumaCbShikiOmegaBF_CGS.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtShigumaCbShikiOmegaBF_CGS.CanGrow = False
        Me.txtShigumaCbShikiOmegaBF_CGS.Height = 0.1979167!
        Me.txtShigumaCbShikiOmegaBF_CGS.Left = 0.8345586!
        Me.txtShigumaCbShikiOmegaBF_CGS.Name = "txtShigumaCbShikiOmegaBF_CGS"
        Me.txtShigumaCbShikiOmegaBF_CGS.Style = "text-align: center; white-space: nowrap; vertical-align: bottom; "
        Me.txtShigumaCbShikiOmegaBF_CGS.Text = "@@@@"
        Me.txtShigumaCbShikiOmegaBF_CGS.Top = 0.8214061!
        Me.txtShigumaCbShikiOmegaBF_CGS.Width = 0.50798!
        '
        'txtShigumaCbShikiA_BF_CGS
        '
        Me.txtShigumaCbShikiA_BF_CGS.Border.BottomColor = System.Drawing.Color.Black
    End Sub

End Class
