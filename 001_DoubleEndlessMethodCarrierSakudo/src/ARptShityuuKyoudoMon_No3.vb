Partial Public Class ARptShityuuKyoudoMon_No3
    Inherits DataDynamics.ActiveReports.ActiveReport3

#Region "デザイナで設定した変数"
    Private TextBox79 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' Line14 to Line16 form a tick, a rising stroke and a bar. X1, Y1, X2 and Y2 must agree with
    ''' Left, Top, Width and Height.
    ''' </summary>
    Private Line14 As DataDynamics.ActiveReports.Line
    ''' <summary>
    ''' Line15 starts at Line14's end (Y 0.4580954) and stops at Line16's start (X 1.770765, Y
    ''' 0.3041667), so moving one endpoint means moving its neighbour too.
    ''' </summary>
    Private Line15 As DataDynamics.ActiveReports.Line
    ''' <summary>
    ''' Line16 has zero height, so Y1, Y2 and Top all stay 0.3041667, and Width is X2 minus X1
    ''' (2.952756 − 1.770765 = 1.181991).
    ''' </summary>
    Private Line16 As DataDynamics.ActiveReports.Line
    Private TextBox4 As DataDynamics.ActiveReports.TextBox
    Private TextBox6 As DataDynamics.ActiveReports.TextBox
    Private TextBox10 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' TextBox14 and TextBox16 share Left 3.604533 and sit one row height apart (1.966363 +
    ''' 0.1979167 = 2.16428).
    ''' </summary>
    Private TextBox14 As DataDynamics.ActiveReports.TextBox
    Private TextBox16 As DataDynamics.ActiveReports.TextBox
    Private TextBox18 As DataDynamics.ActiveReports.TextBox
    Private TextBox19 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' Line20 to Line22 form a bracket left of the legend in TextBox14 and TextBox16, so move them
    ''' together.
    ''' </summary>
    Private Line20 As DataDynamics.ActiveReports.Line
    Private Line21 As DataDynamics.ActiveReports.Line
    Private Line22 As DataDynamics.ActiveReports.Line
    ''' <summary>
    ''' Line23 to Line25 take the same place in the SI section's control list as Line20 to Line22 do
    ''' in the CGS list.
    ''' </summary>
    Private Line23 As DataDynamics.ActiveReports.Line
    Private Line24 As DataDynamics.ActiveReports.Line
    Private Line25 As DataDynamics.ActiveReports.Line
#End Region

    <DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Me.Line14.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line14.Border.RightColor = System.Drawing.Color.Black
        Me.Line14.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line14.Border.TopColor = System.Drawing.Color.Black
        Me.Line14.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line14.Height = 0.05355981F
        Me.Line14.Left = 1.716534F
        Me.Line14.LineWeight = 1.0F
        Me.Line14.Name = "Line14"
        Me.Line14.Top = 0.4045356F
        Me.Line14.Width = 0.02362204F
        Me.Line14.X1 = 1.716534F
        Me.Line14.X2 = 1.740156F
        Me.Line14.Y1 = 0.4045356F
        Me.Line14.Y2 = 0.4580954F
        '
        'Line15
        '
        Me.Line15.Border.BottomColor = System.Drawing.Color.Black
        Me.Line15.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line15.Border.LeftColor = System.Drawing.Color.Black
        Me.Line15.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line15.Border.RightColor = System.Drawing.Color.Black
        Me.Line15.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line15.Border.TopColor = System.Drawing.Color.Black
        Me.Line15.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line15.Height = 0.1539287F
        Me.Line15.Left = 1.740157F
        Me.Line15.LineWeight = 1.0F
        Me.Line15.Name = "Line15"
        Me.Line15.Top = 0.3041667F
        Me.Line15.Width = 0.03060794F
        Me.Line15.X1 = 1.740157F
        Me.Line15.X2 = 1.770765F
        Me.Line15.Y1 = 0.4580954F
        Me.Line15.Y2 = 0.3041667F
        '
        'Line16
        '
        Me.Line16.Border.BottomColor = System.Drawing.Color.Black
        Me.Line16.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line16.Border.LeftColor = System.Drawing.Color.Black
        Me.Line16.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line16.Border.RightColor = System.Drawing.Color.Black
        Me.Line16.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line16.Border.TopColor = System.Drawing.Color.Black
        Me.Line16.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line16.Height = 0.0F
        Me.Line16.Left = 1.770765F
        Me.Line16.LineWeight = 1.0F
        Me.Line16.Name = "Line16"
        Me.Line16.Top = 0.3041667F
        Me.Line16.Width = 1.181991F
        Me.Line16.X1 = 1.770765F
        Me.Line16.X2 = 2.952756F
        Me.Line16.Y1 = 0.3041667F
        Me.Line16.Y2 = 0.3041667F
        '
        'GroupFooter3
        '
        Me.GroupFooter3.Height = 0.0F
        Me.GroupFooter3.Name = "GroupFooter3"
        Me.GroupFooter3.Visible = False
        '
        'no3_4_AssyukuOuryokudoKentouCGS
        '
        Me.no3_4_AssyukuOuryokudoKentouCGS.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.TextBox32, Me.TextBox41, Me.TextBox42, Me.TextBox43, Me.TextBox44, Me.txtHosonagahiRkCGS, Me.txtHosonagahiLkCGS, Me.txtHosonagahiResultCGS, Me.txtZakutsuResultCGS, Me.TextBox49, Me.TextBox50, Me.TextBox51, Me.TextBox52, Me.TextBox53, Me.txtOmegaKOmegaKCGS, Me.txtOmegaKResultCGS, Me.txtOmegaKHxCGS, Me.txtOmegaKAkCGS, Me.txtOmegaKMvCGS, Me.txtOmegaKZvCGS, Me.txtOmegaKMyCGS, Me.txtOmegaKZyCGS, Me.txtOmegaKHikakuResultCGS, Me.TextBox4, Me.TextBox14, Me.TextBox16, Me.Line20, Me.Line21, Me.Line22})
        Me.no3_4_AssyukuOuryokudoKentouCGS.Height = 2.5F
        Me.no3_4_AssyukuOuryokudoKentouCGS.Name = "no3_4_AssyukuOuryokudoKentouCGS"
        '
        'TextBox32
        '
        Me.TextBox32.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox32.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox32.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox32.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox32.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox32.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox32.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox32.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox32.CanGrow = False
        Me.TextBox32.Height = 0.1979167F
        Me.TextBox32.Left = 0.1968504F
        Me.TextBox32.Name = "TextBox32"
        Me.TextBox32.Style = "white-space: nowrap; "
        Me.TextBox32.Text = "(4) 圧縮応力度の検討"
        Me.TextBox32.Top = 0.0F
        Me.TextBox32.Width = 1.90625F
        '
        'TextBox41
        '
        Me.TextBox41.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox41.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox41.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox41.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox41.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox41.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox41.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox41.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox41.CanGrow = False
        Me.TextBox41.Height = 0.1979167F
        Me.TextBox41.Left = 0.3937008F
        Me.TextBox41.Name = "TextBox41"
        Me.TextBox41.Style = "white-space: nowrap; "
        Me.TextBox41.Text = "細長比"
        Me.TextBox41.Top = 0.1979167F
        Me.TextBox41.Width = 0.7962964F
        '
        'TextBox42
        '
        Me.TextBox42.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox42.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox42.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox42.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox42.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox42.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox42.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox42.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox42.CanGrow = False
        Me.TextBox42.Height = 0.1979167F
        Me.TextBox42.Left = 0.5905512F
        Me.TextBox42.Name = "TextBox42"
        Me.TextBox42.Style = "white-space: nowrap; "
        Me.TextBox42.Text = "λk = ―― = ――――― ="
        Me.TextBox42.Top = 0.5424048F
        Me.TextBox42.Width = 1.646991F
        '
        'TextBox43
        '
        Me.TextBox43.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox43.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox43.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox43.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox43.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox43.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox43.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox43.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox43.CanGrow = False
        Me.TextBox43.Height = 0.1979167F
        Me.TextBox43.Left = 0.9770339F
        Me.TextBox43.Name = "TextBox43"
        Me.TextBox43.Style = "text-align: center; white-space: nowrap; vertical-align: bottom; "
        Me.TextBox43.Text = "Lk"
        Me.TextBox43.Top = 0.4291666F
        Me.TextBox43.Width = 0.263097F
        '
        'TextBox44
        '
        Me.TextBox44.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox44.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox44.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox44.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox44.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox44.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox44.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox44.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox44.CanGrow = False
        Me.TextBox44.Height = 0.1979167F
        Me.TextBox44.Left = 0.9770339F
        Me.TextBox44.Name = "TextBox44"
        Me.TextBox44.Style = "text-align: center; white-space: nowrap; vertical-align: top; "
        Me.TextBox44.Text = "rk"
        Me.TextBox44.Top = 0.6270835F
        Me.TextBox44.Width = 0.263097F
        '
        'txtHosonagahiRkCGS
        '
        Me.txtHosonagahiRkCGS.Border.BottomColor = System.Drawing.Color.Black
        Me.txtHosonagahiRkCGS.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtHosonagahiRkCGS.Border.LeftColor = System.Drawing.Color.Black
        Me.txtHosonagahiRkCGS.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtHosonagahiRkCGS.Border.RightColor = System.Drawing.Color.Black
        Me.txtHosonagahiRkCGS.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtHosonagahiRkCGS.Border.TopColor = System.Drawing.Color.Black
        Me.txtHosonagahiRkCGS.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtHosonagahiRkCGS.CanGrow = False
        Me.txtHosonagahiRkCGS.Height = 0.1979167F
        Me.txtHosonagahiRkCGS.Left = 1.442312F
        Me.txtHosonagahiRkCGS.Name = "txtHosonagahiRkCGS"
        Me.txtHosonagahiRkCGS.Style = "text-align: center; white-space: nowrap; vertical-align: top; "
        Me.txtHosonagahiRkCGS.Text = "@@@@"
        Me.txtHosonagahiRkCGS.Top = 0.6270835F
        Me.txtHosonagahiRkCGS.Width = 0.5871711F
        '
        'txtHosonagahiLkCGS
        '
        Me.txtHosonagahiLkCGS.Border.BottomColor = System.Drawing.Color.Black
        Me.txtHosonagahiLkCGS.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtHosonagahiLkCGS.Border.LeftColor = System.Drawing.Color.Black
        Me.txtHosonagahiLkCGS.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtHosonagahiLkCGS.Border.RightColor = System.Drawing.Color.Black
        Me.txtHosonagahiLkCGS.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtHosonagahiLkCGS.Border.TopColor = System.Drawing.Color.Black
        Me.txtHosonagahiLkCGS.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtHosonagahiLkCGS.CanGrow = False
        Me.txtHosonagahiLkCGS.Height = 0.1979167F
        Me.txtHosonagahiLkCGS.Left = 1.442312F
        Me.txtHosonagahiLkCGS.Name = "txtHosonagahiLkCGS"
        Me.txtHosonagahiLkCGS.Style = "text-align: center; white-space: nowrap; vertical-align: bottom; "
        Me.txtHosonagahiLkCGS.Text = "@@@@"
        Me.txtHosonagahiLkCGS.Top = 0.4291666F
        Me.txtHosonagahiLkCGS.Width = 0.5871711F
        '
        'txtHosonagahiResultCGS
        '
        Me.txtHosonagahiResultCGS.Border.BottomColor = System.Drawing.Color.Black
        Me.txtHosonagahiResultCGS.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtHosonagahiResultCGS.Border.LeftColor = System.Drawing.Color.Black
        Me.txtHosonagahiResultCGS.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtHosonagahiResultCGS.Border.RightColor = System.Drawing.Color.Black
        Me.txtHosonagahiResultCGS.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtHosonagahiResultCGS.Border.TopColor = System.Drawing.Color.Black
        Me.txtHosonagahiResultCGS.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtHosonagahiResultCGS.CanGrow = False
        Me.txtHosonagahiResultCGS.Height = 0.1979167F
        Me.txtHosonagahiResultCGS.Left = 2.237542F
        Me.txtHosonagahiResultCGS.Name = "txtHosonagahiResultCGS"
        Me.txtHosonagahiResultCGS.Style = "white-space: nowrap; "
        Me.txtHosonagahiResultCGS.Text = "@@@@"
        Me.txtHosonagahiResultCGS.Top = 0.5424048F
        Me.txtHosonagahiResultCGS.Width = 0.7152779F
        '
        'txtZakutsuResultCGS
        '
        Me.txtZakutsuResultCGS.Border.BottomColor = System.Drawing.Color.Black
        Me.txtZakutsuResultCGS.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtZakutsuResultCGS.Border.LeftColor = System.Drawing.Color.Black
        Me.txtZakutsuResultCGS.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtZakutsuResultCGS.Border.RightColor = System.Drawing.Color.Black
        Me.txtZakutsuResultCGS.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtZakutsuResultCGS.Border.TopColor = System.Drawing.Color.Black
        Me.txtZakutsuResultCGS.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtZakutsuResultCGS.CanGrow = False
        Me.txtZakutsuResultCGS.Height = 0.1979167F
        Me.txtZakutsuResultCGS.Left = 0.3937008F
        Me.txtZakutsuResultCGS.Name = "txtZakutsuResultCGS"
        Me.txtZakutsuResultCGS.Style = "white-space: nowrap; "
        Me.txtZakutsuResultCGS.Text = "細長比λk( = {0} )より、座屈係数ωk( = {1} )  ※クレーン構造規格より"
        Me.txtZakutsuResultCGS.Top = 0.8778214F
        Me.txtZakutsuResultCGS.Width = 6.403934F
        '
        'TextBox49
        '
        Me.TextBox49.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox49.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox49.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox49.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox49.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox49.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox49.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox49.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox49.CanGrow = False
        Me.TextBox49.Height = 0.1979167F
        Me.TextBox49.Left = 0.3937008F
        Me.TextBox49.Name = "TextBox49"
        Me.TextBox49.Style = "white-space: nowrap; "
        Me.TextBox49.Text = "σk = ωk・―― + ( ―― + ―― ) ="
        Me.TextBox49.Top = 1.275738F
        Me.TextBox49.Width = 2.254629F
        '
        'TextBox50
        '
        Me.TextBox50.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox50.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox50.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox50.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox50.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox50.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox50.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox50.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox50.CanGrow = False
        Me.TextBox50.Height = 0.1979167F
        Me.TextBox50.Left = 1.104348F
        Me.TextBox50.Name = "TextBox50"
        Me.TextBox50.Style = "text-align: center; white-space: nowrap; vertical-align: bottom; "
        Me.TextBox50.Text = "Hx"
        Me.TextBox50.Top = 1.173149F
        Me.TextBox50.Width = 0.2457359F
        '
        'TextBox51
        '
        Me.TextBox51.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox51.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox51.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox51.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox51.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox51.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox51.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox51.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox51.CanGrow = False
        Me.TextBox51.Height = 0.1979167F
        Me.TextBox51.Left = 1.104348F
        Me.TextBox51.Name = "TextBox51"
        Me.TextBox51.Style = "text-align: center; white-space: nowrap; vertical-align: top; "
        Me.TextBox51.Text = "Ak"
        Me.TextBox51.Top = 1.371066F
        Me.TextBox51.Width = 0.2457359F
        '
        'TextBox52
        '
        Me.TextBox52.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox52.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox52.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox52.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox52.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox52.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox52.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox52.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox52.CanGrow = False
        Me.TextBox52.Height = 0.1979167F
        Me.TextBox52.Left = 1.630969F
        Me.TextBox52.Name = "TextBox52"
        Me.TextBox52.Style = "text-align: left; white-space: nowrap; vertical-align: bottom; "
        Me.TextBox52.Text = " Mv     My"
        Me.TextBox52.Top = 1.173149F
        Me.TextBox52.Width = 0.754995F
        '
        'TextBox53
        '
        Me.TextBox53.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox53.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox53.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox53.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox53.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox53.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox53.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox53.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox53.CanGrow = False
        Me.TextBox53.Height = 0.1979167F
        Me.TextBox53.Left = 1.630969F
        Me.TextBox53.Name = "TextBox53"
        Me.TextBox53.Style = "text-align: left; white-space: nowrap; vertical-align: top; "
        Me.TextBox53.Text = " Zv     Zy"
        Me.TextBox53.Top = 1.371066F
        Me.TextBox53.Width = 0.754995F
        '
        'txtOmegaKOmegaKCGS
        '
        Me.txtOmegaKOmegaKCGS.Border.BottomColor = System.Drawing.Color.Black
        Me.txtOmegaKOmegaKCGS.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtOmegaKOmegaKCGS.Border.LeftColor = System.Drawing.Color.Black
        Me.txtOmegaKOmegaKCGS.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtOmegaKOmegaKCGS.Border.RightColor = System.Drawing.Color.Black
        Me.txtOmegaKOmegaKCGS.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtOmegaKOmegaKCGS.Border.TopColor = System.Drawing.Color.Black
        Me.txtOmegaKOmegaKCGS.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtOmegaKOmegaKCGS.CanGrow = False
        Me.txtOmegaKOmegaKCGS.Height = 0.1979167F
        Me.txtOmegaKOmegaKCGS.Left = 2.64833F
        Me.txtOmegaKOmegaKCGS.Name = "txtOmegaKOmegaKCGS"
        Me.txtOmegaKOmegaKCGS.Style = "text-align: center; white-space: nowrap; "
        Me.txtOmegaKOmegaKCGS.Text = "@@.@@"
        Me.txtOmegaKOmegaKCGS.Top = 1.275738F
        Me.txtOmegaKOmegaKCGS.Width = 0.3663182F
        '
        'txtOmegaKResultCGS
        '
        Me.txtOmegaKResultCGS.Border.BottomColor = System.Drawing.Color.Black
        Me.txtOmegaKResultCGS.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtOmegaKResultCGS.Border.LeftColor = System.Drawing.Color.Black
        Me.txtOmegaKResultCGS.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtOmegaKResultCGS.Border.RightColor = System.Drawing.Color.Black
        Me.txtOmegaKResultCGS.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtOmegaKResultCGS.Border.TopColor = System.Drawing.Color.Black
        Me.txtOmegaKResultCGS.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtOmegaKResultCGS.CanGrow = False
        Me.txtOmegaKResultCGS.Height = 0.1979167F
        Me.txtOmegaKResultCGS.Left = 5.765873F
        Me.txtOmegaKResultCGS.Name = "txtOmegaKResultCGS"
        Me.txtOmegaKResultCGS.Style = "white-space: nowrap; "
        Me.txtOmegaKResultCGS.Text = "{0} [kgf/cm²]"
        Me.txtOmegaKResultCGS.Top = 1.275738F
        Me.txtOmegaKResultCGS.Width = 1.268057F
        '
        'txtOmegaKHxCGS
        '
        Me.txtOmegaKHxCGS.Border.BottomColor = System.Drawing.Color.Black
        Me.txtOmegaKHxCGS.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtOmegaKHxCGS.Border.LeftColor = System.Drawing.Color.Black
        Me.txtOmegaKHxCGS.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtOmegaKHxCGS.Border.RightColor = System.Drawing.Color.Black
        Me.txtOmegaKHxCGS.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtOmegaKHxCGS.Border.TopColor = System.Drawing.Color.Black
        Me.txtOmegaKHxCGS.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtOmegaKHxCGS.CanGrow = False
        Me.txtOmegaKHxCGS.Height = 0.1979167F
        Me.txtOmegaKHxCGS.Left = 3.22009F
        Me.txtOmegaKHxCGS.Name = "txtOmegaKHxCGS"
        Me.txtOmegaKHxCGS.Style = "text-align: center; white-space: nowrap; vertical-align: bottom; "
        Me.txtOmegaKHxCGS.Text = "@@@@"
        Me.txtOmegaKHxCGS.Top = 1.178516F
        Me.txtOmegaKHxCGS.Width = 0.4887914F
        '
        'txtOmegaKAkCGS
        '
        Me.txtOmegaKAkCGS.Border.BottomColor = System.Drawing.Color.Black
        Me.txtOmegaKAkCGS.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtOmegaKAkCGS.Border.LeftColor = System.Drawing.Color.Black
        Me.txtOmegaKAkCGS.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtOmegaKAkCGS.Border.RightColor = System.Drawing.Color.Black
        Me.txtOmegaKAkCGS.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtOmegaKAkCGS.Border.TopColor = System.Drawing.Color.Black
        Me.txtOmegaKAkCGS.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtOmegaKAkCGS.CanGrow = False
        Me.txtOmegaKAkCGS.Height = 0.1979167F
        Me.txtOmegaKAkCGS.Left = 3.22009F
        Me.txtOmegaKAkCGS.Name = "txtOmegaKAkCGS"
        Me.txtOmegaKAkCGS.Style = "text-align: center; white-space: nowrap; vertical-align: top; "
        Me.txtOmegaKAkCGS.Text = "@@@@"
        Me.txtOmegaKAkCGS.Top = 1.376433F
        Me.txtOmegaKAkCGS.Width = 0.4887914F
        '
        'txtOmegaKMvCGS
        '
        Me.txtOmegaKMvCGS.Border.BottomColor = System.Drawing.Color.Black
        Me.txtOmegaKMvCGS.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtOmegaKMvCGS.Border.LeftColor = System.Drawing.Color.Black
        Me.txtOmegaKMvCGS.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtOmegaKMvCGS.Border.RightColor = System.Drawing.Color.Black
        Me.txtOmegaKMvCGS.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtOmegaKMvCGS.Border.TopColor = System.Drawing.Color.Black
        Me.txtOmegaKMvCGS.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtOmegaKMvCGS.CanGrow = False
        Me.txtOmegaKMvCGS.Height = 0.1979167F
        Me.txtOmegaKMvCGS.Left = 3.999025F
        Me.txtOmegaKMvCGS.Name = "txtOmegaKMvCGS"
        Me.txtOmegaKMvCGS.Style = "text-align: center; white-space: nowrap; vertical-align: bottom; "
        Me.txtOmegaKMvCGS.Text = "@@@@"
        Me.txtOmegaKMvCGS.Top = 1.178516F
        Me.txtOmegaKMvCGS.Width = 0.66423F
        '
        'txtOmegaKZvCGS
        '
        Me.txtOmegaKZvCGS.Border.BottomColor = System.Drawing.Color.Black
        Me.txtOmegaKZvCGS.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtOmegaKZvCGS.Border.LeftColor = System.Drawing.Color.Black
        Me.txtOmegaKZvCGS.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtOmegaKZvCGS.Border.RightColor = System.Drawing.Color.Black
        Me.txtOmegaKZvCGS.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtOmegaKZvCGS.Border.TopColor = System.Drawing.Color.Black
        Me.txtOmegaKZvCGS.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtOmegaKZvCGS.CanGrow = False
        Me.txtOmegaKZvCGS.Height = 0.1979167F
        Me.txtOmegaKZvCGS.Left = 3.999025F
        Me.txtOmegaKZvCGS.Name = "txtOmegaKZvCGS"
        Me.txtOmegaKZvCGS.Style = "text-align: center; white-space: nowrap; vertical-align: top; "
        Me.txtOmegaKZvCGS.Text = "@@@@"
        Me.txtOmegaKZvCGS.Top = 1.376433F
        Me.txtOmegaKZvCGS.Width = 0.66423F
        '
        'txtOmegaKMyCGS
        '
        Me.txtOmegaKMyCGS.Border.BottomColor = System.Drawing.Color.Black
        Me.txtOmegaKMyCGS.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtOmegaKMyCGS.Border.LeftColor = System.Drawing.Color.Black
        Me.txtOmegaKMyCGS.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtOmegaKMyCGS.Border.RightColor = System.Drawing.Color.Black
        Me.txtOmegaKMyCGS.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtOmegaKMyCGS.Border.TopColor = System.Drawing.Color.Black
        Me.txtOmegaKMyCGS.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtOmegaKMyCGS.CanGrow = False
        Me.txtOmegaKMyCGS.Height = 0.1979167F
        Me.txtOmegaKMyCGS.Left = 4.812684F
        Me.txtOmegaKMyCGS.Name = "txtOmegaKMyCGS"
        Me.txtOmegaKMyCGS.Style = "text-align: center; white-space: nowrap; vertical-align: bottom; "
        Me.txtOmegaKMyCGS.Text = "@@@@"
        Me.txtOmegaKMyCGS.Top = 1.178516F
        Me.txtOmegaKMyCGS.Width = 0.66423F
        '
        'txtOmegaKZyCGS
        '
        Me.txtOmegaKZyCGS.Border.BottomColor = System.Drawing.Color.Black
        Me.txtOmegaKZyCGS.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtOmegaKZyCGS.Border.LeftColor = System.Drawing.Color.Black
        Me.txtOmegaKZyCGS.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtOmegaKZyCGS.Border.RightColor = System.Drawing.Color.Black
        Me.txtOmegaKZyCGS.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtOmegaKZyCGS.Border.TopColor = System.Drawing.Color.Black
        Me.txtOmegaKZyCGS.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtOmegaKZyCGS.CanGrow = False
        Me.txtOmegaKZyCGS.Height = 0.1979167F
        Me.txtOmegaKZyCGS.Left = 4.812684F
        Me.txtOmegaKZyCGS.Name = "txtOmegaKZyCGS"
        Me.txtOmegaKZyCGS.Style = "text-align: center; white-space: nowrap; vertical-align: top; "
        Me.txtOmegaKZyCGS.Text = "@@@@"
        Me.txtOmegaKZyCGS.Top = 1.376433F
        Me.txtOmegaKZyCGS.Width = 0.66423F
        '
        'txtOmegaKHikakuResultCGS
        '
        Me.txtOmegaKHikakuResultCGS.Border.BottomColor = System.Drawing.Color.Black
        Me.txtOmegaKHikakuResultCGS.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtOmegaKHikakuResultCGS.Border.LeftColor = System.Drawing.Color.Black
        Me.txtOmegaKHikakuResultCGS.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtOmegaKHikakuResultCGS.Border.RightColor = System.Drawing.Color.Black
        Me.txtOmegaKHikakuResultCGS.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtOmegaKHikakuResultCGS.Border.TopColor = System.Drawing.Color.Black
        Me.txtOmegaKHikakuResultCGS.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtOmegaKHikakuResultCGS.CanGrow = False
        Me.txtOmegaKHikakuResultCGS.Height = 0.1979167F
        Me.txtOmegaKHikakuResultCGS.Left = 0.3937008F
        Me.txtOmegaKHikakuResultCGS.Name = "txtOmegaKHikakuResultCGS"
        Me.txtOmegaKHikakuResultCGS.Style = "white-space: nowrap; "
        Me.txtOmegaKHikakuResultCGS.Text = "∴ σk( = {0} [kgf/cm²] ) < σka( = {1} [kgf/cm²]) ・・・・・ OK"
        Me.txtOmegaKHikakuResultCGS.Top = 1.673655F
        Me.txtOmegaKHikakuResultCGS.Width = 6.502315F
        '
        'TextBox4
        '
        Me.TextBox4.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox4.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox4.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox4.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox4.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox4.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox4.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox4.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox4.CanGrow = False
        Me.TextBox4.Height = 0.1979167F
        Me.TextBox4.Left = 3.014648F
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Style = "white-space: nowrap; "
        Me.TextBox4.Text = "× ―――― + ( ――――― + ――――― ) ="
        Me.TextBox4.Top = 1.275738F
        Me.TextBox4.Width = 2.749896F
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
        Me.TextBox14.Height = 0.1979167F
        Me.TextBox14.Left = 3.604533F
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Style = ""
        Me.TextBox14.Text = "rk：(ix、iy)における最小値"
        Me.TextBox14.Top = 1.966363F
        Me.TextBox14.Width = 2.348039F
        '
        'TextBox16
        '
        Me.TextBox16.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox16.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox16.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox16.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox16.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox16.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox16.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox16.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox16.Height = 0.1979167F
        Me.TextBox16.Left = 3.604533F
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Style = ""
        Me.TextBox16.Text = "Hx：作業時の水平横荷重"
        Me.TextBox16.Top = 2.16428F
        Me.TextBox16.Width = 2.348039F
        '
        'Line20
        '
        Me.Line20.Border.BottomColor = System.Drawing.Color.Black
        Me.Line20.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line20.Border.LeftColor = System.Drawing.Color.Black
        Me.Line20.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line20.Border.RightColor = System.Drawing.Color.Black
        Me.Line20.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line20.Border.TopColor = System.Drawing.Color.Black
        Me.Line20.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line20.Height = 0.4032151F
        Me.Line20.Left = 3.550611F
        Me.Line20.LineWeight = 1.0F
        Me.Line20.Name = "Line20"
        Me.Line20.Top = 1.968814F
        Me.Line20.Width = 9.536743E-07F
        Me.Line20.X1 = 3.550611F
        Me.Line20.X2 = 3.550612F
        Me.Line20.Y1 = 1.968814F
        Me.Line20.Y2 = 2.372029F
        '
        'Line21
        '
        Me.Line21.Border.BottomColor = System.Drawing.Color.Black
        Me.Line21.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line21.Border.LeftColor = System.Drawing.Color.Black
        Me.Line21.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line21.Border.RightColor = System.Drawing.Color.Black
        Me.Line21.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line21.Border.TopColor = System.Drawing.Color.Black
        Me.Line21.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line21.Height = 0.02756F
        Me.Line21.Left = 3.548725F
        Me.Line21.LineWeight = 1.0F
        Me.Line21.Name = "Line21"
        Me.Line21.Top = 1.942895F
        Me.Line21.Width = 0.02362323F
        Me.Line21.X1 = 3.548725F
        Me.Line21.X2 = 3.572348F
        Me.Line21.Y1 = 1.970455F
        Me.Line21.Y2 = 1.942895F
        '
        'Line22
        '
        Me.Line22.Border.BottomColor = System.Drawing.Color.Black
        Me.Line22.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line22.Border.LeftColor = System.Drawing.Color.Black
        Me.Line22.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line22.Border.RightColor = System.Drawing.Color.Black
        Me.Line22.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line22.Border.TopColor = System.Drawing.Color.Black
        Me.Line22.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line22.Height = 0.02728105F
        Me.Line22.Left = 3.551515F
        Me.Line22.LineWeight = 1.0F
        Me.Line22.Name = "Line22"
        Me.Line22.Top = 2.368371F
        Me.Line22.Width = 0.02083302F
        Me.Line22.X1 = 3.572348F
        Me.Line22.X2 = 3.551515F
        Me.Line22.Y1 = 2.395652F
        Me.Line22.Y2 = 2.368371F
        '
        'GroupFooter4
        '
        Me.GroupFooter4.Height = 0.0F
        Me.GroupFooter4.Name = "GroupFooter4"
        Me.GroupFooter4.Visible = False
        '
        'no3_4_AssyukuOuryokudoKentouSI
        '
        Me.no3_4_AssyukuOuryokudoKentouSI.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.TextBox66, Me.TextBox67, Me.TextBox68, Me.TextBox69, Me.TextBox70, Me.txtHosonagahiRkSI, Me.txtHosonagahiLkSI, Me.txtHosonagahiResultSI, Me.txtZakutsuResultSI, Me.TextBox75, Me.TextBox76, Me.TextBox77, Me.TextBox78, Me.TextBox79, Me.txtOmegaKOmegaKSI, Me.txtOmegaKResultSI, Me.txtOmegaKHxSI, Me.txtOmegaKAkSI, Me.txtOmegaKMvSI, Me.txtOmegaKZvSI, Me.txtOmegaKMySI, Me.txtOmegaKZySI, Me.txtOmegaKHikakuResultSI, Me.TextBox6, Me.TextBox10, Me.TextBox18, Me.TextBox19, Me.Line23, Me.Line24, Me.Line25})
        Me.no3_4_AssyukuOuryokudoKentouSI.Height = 2.941176F
        Me.no3_4_AssyukuOuryokudoKentouSI.Name = "no3_4_AssyukuOuryokudoKentouSI"
        '
        'TextBox66
        '
        Me.TextBox66.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox66.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox66.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox66.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox66.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox66.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox66.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox66.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox66.CanGrow = False
        Me.TextBox66.Height = 0.1979167F
        Me.TextBox66.Left = 0.1968504F
        Me.TextBox66.Name = "TextBox66"
        Me.TextBox66.Style = "white-space: nowrap; "
        Me.TextBox66.Text = "(4) 圧縮応力度の検討"
        Me.TextBox66.Top = 0.0F
        Me.TextBox66.Width = 1.90625F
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
        Me.TextBox67.Height = 0.1979167F
        Me.TextBox67.Left = 0.3937008F
        Me.TextBox67.Name = "TextBox67"
        Me.TextBox67.Style = "white-space: nowrap; "
        Me.TextBox67.Text = "細長比"
        Me.TextBox67.Top = 0.1979167F
        Me.TextBox67.Width = 0.7962964F
        '
        'TextBox68
        '
        Me.TextBox68.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox68.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox68.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox68.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox68.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox68.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox68.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox68.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox68.CanGrow = False
        Me.TextBox68.Height = 0.1979167F
        Me.TextBox68.Left = 0.5905512F
        Me.TextBox68.Name = "TextBox68"
        Me.TextBox68.Style = "white-space: nowrap; "
        Me.TextBox68.Text = "λk = ―― = ――――― ="
    End Sub

End Class
