Partial Public Class ARptShityuuKyoudoA_No3
    Inherits DataDynamics.ActiveReports.ActiveReport3

    '注意: 以下のプロシージャは Designer に必要です。
    'Windows Form デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        '
        'TextBox49
        '
        Me.TextBox49.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox49.CanGrow = False
        Me.TextBox49.Height = 0.1979167!
        Me.TextBox49.Left = 3.094974!
        Me.TextBox49.Name = "TextBox49"
        Me.TextBox49.Style = "text-align: center; white-space: nowrap; vertical-align: bottom; "
        Me.TextBox49.Text = "ｒ"
        Me.TextBox49.Top = 0.7369445!
        Me.TextBox49.Width = 0.1476716!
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
        Me.TextBox50.Height = 0.1979167!
        Me.TextBox50.Left = 3.094974!
        Me.TextBox50.Name = "TextBox50"
        Me.TextBox50.Style = "text-align: center; white-space: nowrap; vertical-align: top; "
        Me.TextBox50.Text = "2"
        Me.TextBox50.Top = 0.9470498!
        Me.TextBox50.Width = 0.1476716!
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
        Me.TextBox51.Height = 0.1979167!
        Me.TextBox51.Left = 0.3317749!
        Me.TextBox51.Name = "TextBox51"
        Me.TextBox51.Style = "white-space: nowrap; "
        Me.TextBox51.Text = "   = ―――――――――――――――――――――――――"
        Me.TextBox51.Top = 1.420522!
        Me.TextBox51.Width = 4.041321!
        '
        'TextBox56
        '
        Me.TextBox56.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox56.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox56.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox56.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox56.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox56.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox56.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox56.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox56.CanGrow = False
        Me.TextBox56.Height = 0.1121324!
        Me.TextBox56.Left = 0.408701!
        Me.TextBox56.Name = "TextBox56"
        Me.TextBox56.Style = "font-size: 5pt; white-space: nowrap; vertical-align: top; "
        Me.TextBox56.Text = "2"
        Me.TextBox56.Top = 0.7943633!
        Me.TextBox56.Width = 0.08639709!
        '
        'txtC2SgSuityokuKajyuuSI
        '
        Me.txtC2SgSuityokuKajyuuSI.Border.BottomColor = System.Drawing.Color.Black
        Me.txtC2SgSuityokuKajyuuSI.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtC2SgSuityokuKajyuuSI.Border.LeftColor = System.Drawing.Color.Black
        Me.txtC2SgSuityokuKajyuuSI.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtC2SgSuityokuKajyuuSI.Border.RightColor = System.Drawing.Color.Black
        Me.txtC2SgSuityokuKajyuuSI.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtC2SgSuityokuKajyuuSI.Border.TopColor = System.Drawing.Color.Black
        Me.txtC2SgSuityokuKajyuuSI.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtC2SgSuityokuKajyuuSI.CanGrow = False
        Me.txtC2SgSuityokuKajyuuSI.Height = 0.1979167!
        Me.txtC2SgSuityokuKajyuuSI.Left = 0.6654412!
        Me.txtC2SgSuityokuKajyuuSI.Name = "txtC2SgSuityokuKajyuuSI"
        Me.txtC2SgSuityokuKajyuuSI.Style = "text-align: center; white-space: nowrap; vertical-align: middle; "
        Me.txtC2SgSuityokuKajyuuSI.Text = "@@@@@@"
        Me.txtC2SgSuityokuKajyuuSI.Top = 1.271937!
        Me.txtC2SgSuityokuKajyuuSI.Width = 0.5183825!
        '
        'TextBox60
        '
        Me.TextBox60.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox60.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox60.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox60.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox60.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox60.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox60.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox60.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox60.CanGrow = False
        Me.TextBox60.Height = 0.1979167!
        Me.TextBox60.Left = 1.183824!
        Me.TextBox60.Name = "TextBox60"
        Me.TextBox60.Style = "text-align: center; white-space: nowrap; vertical-align: middle; "
        Me.TextBox60.Text = "+"
        Me.TextBox60.Top = 1.271937!
        Me.TextBox60.Width = 0.1507356!
        '
        'txtC2SgShityuWeightSI
        '
        Me.txtC2SgShityuWeightSI.Border.BottomColor = System.Drawing.Color.Black
        Me.txtC2SgShityuWeightSI.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtC2SgShityuWeightSI.Border.LeftColor = System.Drawing.Color.Black
        Me.txtC2SgShityuWeightSI.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtC2SgShityuWeightSI.Border.RightColor = System.Drawing.Color.Black
        Me.txtC2SgShityuWeightSI.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtC2SgShityuWeightSI.Border.TopColor = System.Drawing.Color.Black
        Me.txtC2SgShityuWeightSI.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtC2SgShityuWeightSI.CanGrow = False
        Me.txtC2SgShityuWeightSI.Height = 0.1979167!
        Me.txtC2SgShityuWeightSI.Left = 1.334559!
        Me.txtC2SgShityuWeightSI.Name = "txtC2SgShityuWeightSI"
        Me.txtC2SgShityuWeightSI.Style = "text-align: center; white-space: nowrap; vertical-align: middle; "
        Me.txtC2SgShityuWeightSI.Text = "@@@@@@"
        Me.txtC2SgShityuWeightSI.Top = 1.271937!
        Me.txtC2SgShityuWeightSI.Width = 0.5183825!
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
        Me.TextBox68.Height = 0.1979167!
        Me.TextBox68.Left = 2.373776!
        Me.TextBox68.Name = "TextBox68"
        Me.TextBox68.Style = "text-align: center; white-space: nowrap; vertical-align: middle; "
        Me.TextBox68.Text = "+"
        Me.TextBox68.Top = 1.271937!
        Me.TextBox68.Width = 0.1507356!
        '
        'txtC2SgShijikiWeightSI
        '
        Me.txtC2SgShijikiWeightSI.Border.BottomColor = System.Drawing.Color.Black
        Me.txtC2SgShijikiWeightSI.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtC2SgShijikiWeightSI.Border.LeftColor = System.Drawing.Color.Black
        Me.txtC2SgShijikiWeightSI.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtC2SgShijikiWeightSI.Border.RightColor = System.Drawing.Color.Black
        Me.txtC2SgShijikiWeightSI.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtC2SgShijikiWeightSI.Border.TopColor = System.Drawing.Color.Black
        Me.txtC2SgShijikiWeightSI.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtC2SgShijikiWeightSI.CanGrow = False
        Me.txtC2SgShijikiWeightSI.Height = 0.1979167!
        Me.txtC2SgShijikiWeightSI.Left = 2.524512!
        Me.txtC2SgShijikiWeightSI.Name = "txtC2SgShijikiWeightSI"
        Me.txtC2SgShijikiWeightSI.Style = "text-align: center; white-space: nowrap; vertical-align: middle; "
        Me.txtC2SgShijikiWeightSI.Text = "@@@@@"
        Me.txtC2SgShijikiWeightSI.Top = 1.271937!
        Me.txtC2SgShijikiWeightSI.Width = 0.3897061!
        '
        'TextBox70
        '
        Me.TextBox70.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox70.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox70.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox70.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox70.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox70.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox70.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox70.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox70.CanGrow = False
        Me.TextBox70.Height = 0.1979167!
        Me.TextBox70.Left = 2.914217!
        Me.TextBox70.Name = "TextBox70"
        Me.TextBox70.Style = "text-align: left; white-space: nowrap; vertical-align: middle; "
        Me.TextBox70.Text = " + ―――――"
        Me.TextBox70.Top = 1.271938!
        Me.TextBox70.Width = 0.8799021!
        '
        'txtC2SgTateKajyuuSI
        '
        Me.txtC2SgTateKajyuuSI.Border.BottomColor = System.Drawing.Color.Black
        Me.txtC2SgTateKajyuuSI.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtC2SgTateKajyuuSI.Border.LeftColor = System.Drawing.Color.Black
        Me.txtC2SgTateKajyuuSI.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtC2SgTateKajyuuSI.Border.RightColor = System.Drawing.Color.Black
        Me.txtC2SgTateKajyuuSI.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtC2SgTateKajyuuSI.Border.TopColor = System.Drawing.Color.Black
        Me.txtC2SgTateKajyuuSI.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtC2SgTateKajyuuSI.CanGrow = False
        Me.txtC2SgTateKajyuuSI.Height = 0.1979167!
        Me.txtC2SgTateKajyuuSI.Left = 3.138149!
        Me.txtC2SgTateKajyuuSI.Name = "txtC2SgTateKajyuuSI"
        Me.txtC2SgTateKajyuuSI.Style = "text-align: center; white-space: nowrap; vertical-align: bottom; "
        Me.txtC2SgTateKajyuuSI.Text = "@@@@@@"
        Me.txtC2SgTateKajyuuSI.Top = 1.157288!
        Me.txtC2SgTateKajyuuSI.Width = 0.6041666!
        '
        'txtC2SgTyoukakuSI
        '
        Me.txtC2SgTyoukakuSI.Border.BottomColor = System.Drawing.Color.Black
        Me.txtC2SgTyoukakuSI.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtC2SgTyoukakuSI.Border.LeftColor = System.Drawing.Color.Black
        Me.txtC2SgTyoukakuSI.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtC2SgTyoukakuSI.Border.RightColor = System.Drawing.Color.Black
        Me.txtC2SgTyoukakuSI.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtC2SgTyoukakuSI.Border.TopColor = System.Drawing.Color.Black
        Me.txtC2SgTyoukakuSI.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtC2SgTyoukakuSI.CanGrow = False
        Me.txtC2SgTyoukakuSI.Height = 0.1979167!
        Me.txtC2SgTyoukakuSI.Left = 3.117316!
        Me.txtC2SgTyoukakuSI.Name = "txtC2SgTyoukakuSI"
        Me.txtC2SgTyoukakuSI.Style = "text-align: center; white-space: nowrap; vertical-align: top; "
        Me.txtC2SgTyoukakuSI.Text = "tan(@@)"
        Me.txtC2SgTyoukakuSI.Top = 1.367704!
        Me.txtC2SgTyoukakuSI.Width = 0.6041666!
        '
        'txtC2SgYokoKajyuuSI
        '
        Me.txtC2SgYokoKajyuuSI.Border.BottomColor = System.Drawing.Color.Black
        Me.txtC2SgYokoKajyuuSI.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtC2SgYokoKajyuuSI.Border.LeftColor = System.Drawing.Color.Black
        Me.txtC2SgYokoKajyuuSI.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtC2SgYokoKajyuuSI.Border.RightColor = System.Drawing.Color.Black
        Me.txtC2SgYokoKajyuuSI.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtC2SgYokoKajyuuSI.Border.TopColor = System.Drawing.Color.Black
        Me.txtC2SgYokoKajyuuSI.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtC2SgYokoKajyuuSI.CanGrow = False
        Me.txtC2SgYokoKajyuuSI.Height = 0.1979167!
        Me.txtC2SgYokoKajyuuSI.Left = 3.155026!
        Me.txtC2SgYokoKajyuuSI.Name = "txtC2SgYokoKajyuuSI"
        Me.txtC2SgYokoKajyuuSI.Style = "text-align: center; white-space: nowrap; vertical-align: middle; "
        Me.txtC2SgYokoKajyuuSI.Text = "@@@@@@"
        Me.txtC2SgYokoKajyuuSI.Top = 1.949021!
        Me.txtC2SgYokoKajyuuSI.Width = 0.5183825!
        '
        'TextBox74
        '
        Me.TextBox74.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox74.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox74.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox74.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox74.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox74.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox74.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox74.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox74.CanGrow = False
        Me.TextBox74.Height = 0.1979167!
        Me.TextBox74.Left = 3.673408!
        Me.TextBox74.Name = "TextBox74"
        Me.TextBox74.Style = "text-align: center; white-space: nowrap; vertical-align: middle; "
        Me.TextBox74.Text = "+"
        Me.TextBox74.Top = 1.949021!
        Me.TextBox74.Width = 0.1507356!
        '
        'TextBox75
        '
        Me.TextBox75.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox75.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox75.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox75.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox75.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox75.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox75.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox75.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox75.CanGrow = False
        Me.TextBox75.Height = 0.1979167!
        Me.TextBox75.Left = 3.824144!
        Me.TextBox75.Name = "TextBox75"
        Me.TextBox75.Style = "text-align: center; white-space: nowrap; vertical-align: middle; "
        Me.TextBox75.Text = "2"
        Me.TextBox75.Top = 1.949021!
        Me.TextBox75.Width = 0.156863!
        '
        'TextBox76
        '
        Me.TextBox76.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox76.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox76.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox76.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox76.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox76.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox76.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox76.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox76.CanGrow = False
        Me.TextBox76.Height = 0.2040441!
        Me.TextBox76.Left = 3.977943!
        Me.TextBox76.Name = "TextBox76"
        Me.TextBox76.Style = "text-align: left; white-space: nowrap; vertical-align: middle; "
        Me.TextBox76.Text = " × ―――――――――――――――"
        Me.TextBox76.Top = 1.949021!
        Me.TextBox76.Width = 2.099265!
        '
        'TextBox77
        '
        Me.TextBox77.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox77.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox77.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox77.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox77.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox77.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox77.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox77.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox77.CanGrow = False
        Me.TextBox77.Height = 0.1979167!
        Me.TextBox77.Left = 4.816793!
        Me.TextBox77.Name = "TextBox77"
        Me.TextBox77.Style = "text-align: center; white-space: nowrap; vertical-align: top; "
        Me.TextBox77.Text = "2"
        Me.TextBox77.Top = 2.040431!
        Me.TextBox77.Width = 0.6194853!
        '
        'txtC2SgWindPressSI
        '
        Me.txtC2SgWindPressSI.Border.BottomColor = System.Drawing.Color.Black
        Me.txtC2SgWindPressSI.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtC2SgWindPressSI.Border.LeftColor = System.Drawing.Color.Black
        Me.txtC2SgWindPressSI.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtC2SgWindPressSI.Border.RightColor = System.Drawing.Color.Black
        Me.txtC2SgWindPressSI.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtC2SgWindPressSI.Border.TopColor = System.Drawing.Color.Black
        Me.txtC2SgWindPressSI.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtC2SgWindPressSI.CanGrow = False
        Me.txtC2SgWindPressSI.Height = 0.1979167!
        Me.txtC2SgWindPressSI.Left = 4.212626!
        Me.txtC2SgWindPressSI.Name = "txtC2SgWindPressSI"
        Me.txtC2SgWindPressSI.Style = "text-align: center; white-space: nowrap; vertical-align: middle; "
        Me.txtC2SgWindPressSI.Text = "@@@@@@"
        Me.txtC2SgWindPressSI.Top = 1.834371!
        Me.txtC2SgWindPressSI.Width = 0.5183825!
        '
        'TextBox79
        '
        Me.TextBox79.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox79.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox79.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox79.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox79.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox79.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox79.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox79.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox79.CanGrow = False
        Me.TextBox79.Height = 0.1979167!
        Me.TextBox79.Left = 4.731003!
        Me.TextBox79.Name = "TextBox79"
        Me.TextBox79.Style = "text-align: center; white-space: nowrap; vertical-align: middle; "
        Me.TextBox79.Text = "×"
        Me.TextBox79.Top = 1.834371!
        Me.TextBox79.Width = 0.1507356!
        '
        'txtC2SgYokoJyuhuuMensekiSI
        '
        Me.txtC2SgYokoJyuhuuMensekiSI.Border.BottomColor = System.Drawing.Color.Black
        Me.txtC2SgYokoJyuhuuMensekiSI.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtC2SgYokoJyuhuuMensekiSI.Border.LeftColor = System.Drawing.Color.Black
        Me.txtC2SgYokoJyuhuuMensekiSI.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtC2SgYokoJyuhuuMensekiSI.Border.RightColor = System.Drawing.Color.Black
        Me.txtC2SgYokoJyuhuuMensekiSI.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtC2SgYokoJyuhuuMensekiSI.Border.TopColor = System.Drawing.Color.Black
        Me.txtC2SgYokoJyuhuuMensekiSI.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtC2SgYokoJyuhuuMensekiSI.CanGrow = False
        Me.txtC2SgYokoJyuhuuMensekiSI.Height = 0.1979167!
        Me.txtC2SgYokoJyuhuuMensekiSI.Left = 4.881744!
        Me.txtC2SgYokoJyuhuuMensekiSI.Name = "txtC2SgYokoJyuhuuMensekiSI"
        Me.txtC2SgYokoJyuhuuMensekiSI.Style = "text-align: center; white-space: nowrap; vertical-align: middle; "
        Me.txtC2SgYokoJyuhuuMensekiSI.Text = "@@@@@@"
        Me.txtC2SgYokoJyuhuuMensekiSI.Top = 1.834371!
        Me.txtC2SgYokoJyuhuuMensekiSI.Width = 0.5183825!
        '
        'TextBox81
        '
        Me.TextBox81.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox81.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox81.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox81.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox81.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox81.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox81.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox81.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox81.CanGrow = False
        Me.TextBox81.Height = 0.1979167!
        Me.TextBox81.Left = 5.400126!
        Me.TextBox81.Name = "TextBox81"
        Me.TextBox81.Style = "text-align: center; white-space: nowrap; vertical-align: middle; "
        Me.TextBox81.Text = "×"
        Me.TextBox81.Top = 1.834371!
        Me.TextBox81.Width = 0.1507356!
        '
        'txtC2SgShityuuHeight2SI
        '
        Me.txtC2SgShityuuHeight2SI.Border.BottomColor = System.Drawing.Color.Black
        Me.txtC2SgShityuuHeight2SI.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtC2SgShityuuHeight2SI.Border.LeftColor = System.Drawing.Color.Black
        Me.txtC2SgShityuuHeight2SI.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtC2SgShityuuHeight2SI.Border.RightColor = System.Drawing.Color.Black
        Me.txtC2SgShityuuHeight2SI.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtC2SgShityuuHeight2SI.Border.TopColor = System.Drawing.Color.Black
        Me.txtC2SgShityuuHeight2SI.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtC2SgShityuuHeight2SI.CanGrow = False
        Me.txtC2SgShityuuHeight2SI.Height = 0.1979167!
        Me.txtC2SgShityuuHeight2SI.Left = 5.550859!
        Me.txtC2SgShityuuHeight2SI.Name = "txtC2SgShityuuHeight2SI"
        Me.txtC2SgShityuuHeight2SI.Style = "text-align: center; white-space: nowrap; vertical-align: middle; "
        Me.txtC2SgShityuuHeight2SI.Text = "@@@@"
        Me.txtC2SgShityuuHeight2SI.Top = 1.834371!
        Me.txtC2SgShityuuHeight2SI.Width = 0.5183825!
        '
        'txtC2SgAShityuuTyoukakuSI1
        '
        Me.txtC2SgAShityuuTyoukakuSI1.Border.BottomColor = System.Drawing.Color.Black
        Me.txtC2SgAShityuuTyoukakuSI1.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtC2SgAShityuuTyoukakuSI1.Border.LeftColor = System.Drawing.Color.Black
        Me.txtC2SgAShityuuTyoukakuSI1.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtC2SgAShityuuTyoukakuSI1.Border.RightColor = System.Drawing.Color.Black
        Me.txtC2SgAShityuuTyoukakuSI1.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtC2SgAShityuuTyoukakuSI1.Border.TopColor = System.Drawing.Color.Black
        Me.txtC2SgAShityuuTyoukakuSI1.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtC2SgAShityuuTyoukakuSI1.CanGrow = False
        Me.txtC2SgAShityuuTyoukakuSI1.Height = 0.1979167!
        Me.txtC2SgAShityuuTyoukakuSI1.Left = 2.132965!
        Me.txtC2SgAShityuuTyoukakuSI1.Name = "txtC2SgAShityuuTyoukakuSI1"
        Me.txtC2SgAShityuuTyoukakuSI1.Style = "text-align: center; white-space: nowrap; vertical-align: bottom; "
        Me.txtC2SgAShityuuTyoukakuSI1.Text = "@@"
        Me.txtC2SgAShityuuTyoukakuSI1.Top = 1.511633!
        Me.txtC2SgAShityuuTyoukakuSI1.Width = 0.2579657!
        '
        'TextBox84
        '
        Me.TextBox84.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox84.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox84.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox84.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox84.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox84.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox84.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox84.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox84.CanGrow = False
        Me.TextBox84.Height = 0.1979167!
        Me.TextBox84.Left = 1.676138!
        Me.TextBox84.Name = "TextBox84"
        Me.TextBox84.Style = "white-space: nowrap; vertical-align: middle; "
        Me.TextBox84.Text = "2×cos(――)"
        Me.TextBox84.Top = 1.617393!
        Me.TextBox84.Width = 0.8486519!
        '
        'TextBox85
        '
        Me.TextBox85.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox85.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox85.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox85.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox85.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox85.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox85.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox85.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox85.CanGrow = False
        Me.TextBox85.Height = 0.1979167!
        Me.TextBox85.Left = 2.132965!
        Me.TextBox85.Name = "TextBox85"
        Me.TextBox85.Style = "text-align: center; white-space: nowrap; vertical-align: top; "
        Me.TextBox85.Text = "2"
        Me.TextBox85.Top = 1.721738!
        Me.TextBox85.Width = 0.2579657!
        '
        'TextBox86
        '
        Me.TextBox86.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox86.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox86.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox86.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox86.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox86.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox86.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox86.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox86.CanGrow = False
        Me.TextBox86.Height = 0.1979167!
        Me.TextBox86.Left = 4.304821!
        Me.TextBox86.Name = "TextBox86"
        Me.TextBox86.Style = "white-space: nowrap; vertical-align: middle; "
        Me.TextBox86.Text = "sin(――)"
        Me.TextBox86.Top = 2.294477!
        Me.TextBox86.Width = 0.7083333!
        '
        'txtC2SgAShityuuTyoukakuSI2
        '
        Me.txtC2SgAShityuuTyoukakuSI2.Border.BottomColor = System.Drawing.Color.Black
        Me.txtC2SgAShityuuTyoukakuSI2.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtC2SgAShityuuTyoukakuSI2.Border.LeftColor = System.Drawing.Color.Black
        Me.txtC2SgAShityuuTyoukakuSI2.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtC2SgAShityuuTyoukakuSI2.Border.RightColor = System.Drawing.Color.Black
        Me.txtC2SgAShityuuTyoukakuSI2.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtC2SgAShityuuTyoukakuSI2.Border.TopColor = System.Drawing.Color.Black
        Me.txtC2SgAShityuuTyoukakuSI2.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtC2SgAShityuuTyoukakuSI2.CanGrow = False
        Me.txtC2SgAShityuuTyoukakuSI2.Height = 0.1979167!
        Me.txtC2SgAShityuuTyoukakuSI2.Left = 4.553312!
        Me.txtC2SgAShityuuTyoukakuSI2.Name = "txtC2SgAShityuuTyoukakuSI2"
        Me.txtC2SgAShityuuTyoukakuSI2.Style = "text-align: center; white-space: nowrap; vertical-align: bottom; "
        Me.txtC2SgAShityuuTyoukakuSI2.Text = "@@"
        Me.txtC2SgAShityuuTyoukakuSI2.Top = 2.188717!
        Me.txtC2SgAShityuuTyoukakuSI2.Width = 0.2579657!
        '
        'TextBox88
        '
        Me.TextBox88.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox88.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox88.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox88.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox88.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox88.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox88.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox88.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox88.CanGrow = False
        Me.TextBox88.Height = 0.1979167!
        Me.TextBox88.Left = 4.553312!
        Me.TextBox88.Name = "TextBox88"
        Me.TextBox88.Style = "text-align: center; white-space: nowrap; vertical-align: top; "
        Me.TextBox88.Text = "2"
        Me.TextBox88.Top = 2.398823!
        Me.TextBox88.Width = 0.2579657!
        '
        'TextBox89
        '
        Me.TextBox89.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox89.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox89.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox89.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox89.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox89.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox89.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox89.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox89.CanGrow = False
        Me.TextBox89.Height = 0.1979167!
        Me.TextBox89.Left = 0.3317749!
        Me.TextBox89.Name = "TextBox89"
        Me.TextBox89.Style = "white-space: nowrap; "
        Me.TextBox89.Text = "   ="
        Me.TextBox89.Top = 2.662189!
        Me.TextBox89.Width = 0.3241423!
        '
        'txtC2SgAssyukuKajyuuSI
        '
        Me.txtC2SgAssyukuKajyuuSI.Border.BottomColor = System.Drawing.Color.Black
        Me.txtC2SgAssyukuKajyuuSI.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtC2SgAssyukuKajyuuSI.Border.LeftColor = System.Drawing.Color.Black
        Me.txtC2SgAssyukuKajyuuSI.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtC2SgAssyukuKajyuuSI.Border.RightColor = System.Drawing.Color.Black
        Me.txtC2SgAssyukuKajyuuSI.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtC2SgAssyukuKajyuuSI.Border.TopColor = System.Drawing.Color.Black
        Me.txtC2SgAssyukuKajyuuSI.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtC2SgAssyukuKajyuuSI.CanGrow = False
        Me.txtC2SgAssyukuKajyuuSI.Height = 0.1979167!
        Me.txtC2SgAssyukuKajyuuSI.Left = 0.6559172!
        Me.txtC2SgAssyukuKajyuuSI.Name = "txtC2SgAssyukuKajyuuSI"
        Me.txtC2SgAssyukuKajyuuSI.Style = "white-space: nowrap; "
        Me.txtC2SgAssyukuKajyuuSI.Text = "@@@@ [kN]"
        Me.txtC2SgAssyukuKajyuuSI.Top = 2.662189!
        Me.txtC2SgAssyukuKajyuuSI.Width = 3.020736!
        '
        'TextBox91
        '
        Me.TextBox91.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox91.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox91.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox91.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox91.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox91.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox91.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox91.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox91.Height = 0.1979167!
        Me.TextBox91.Left = 0.3317749!
        Me.TextBox91.Name = "TextBox91"
        Me.TextBox91.Style = "white-space: nowrap; "
        Me.TextBox91.Text = "a) 支柱1本に加わる圧縮荷重"
        Me.TextBox91.Top = 0.1979167!
        Me.TextBox91.Width = 2.052083!
        '
        'TextBox92
        '
        Me.TextBox92.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox92.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox92.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox92.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox92.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox92.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox92.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox92.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox92.CanGrow = False
        Me.TextBox92.Height = 0.1979167!
        Me.TextBox92.Left = 3.910562!
        Me.TextBox92.Name = "TextBox92"
        Me.TextBox92.Style = "white-space: nowrap; "
        Me.TextBox92.Text = " Vs：作業時の垂直荷重"
        Me.TextBox92.Top = 2.783053!
        Me.TextBox92.Width = 2.273054!
        '
        'TextBox93
        '
        Me.TextBox93.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox93.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox93.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox93.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox93.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox93.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox93.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox93.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox93.CanGrow = False
        Me.TextBox93.Height = 0.1979167!
        Me.TextBox93.Left = 3.910562!
        Me.TextBox93.Name = "TextBox93"
        Me.TextBox93.Style = "white-space: nowrap; "
        Me.TextBox93.Text = "Wt'：支柱の重量"
        Me.TextBox93.Top = 2.98097!
        Me.TextBox93.Width = 2.525247!
        '
        'Line7
        '
        Me.Line7.Border.BottomColor = System.Drawing.Color.Black
        Me.Line7.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line7.Border.LeftColor = System.Drawing.Color.Black
        Me.Line7.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line7.Border.RightColor = System.Drawing.Color.Black
        Me.Line7.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line7.Border.TopColor = System.Drawing.Color.Black
        Me.Line7.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line7.Height = 1.404363!
        Me.Line7.Left = 3.822781!
        Me.Line7.LineWeight = 1.0!
        Me.Line7.Name = "Line7"
        Me.Line7.Top = 2.782562!
        Me.Line7.Width = 0.0!
        Me.Line7.X1 = 3.822781!
        Me.Line7.X2 = 3.822781!
        Me.Line7.Y1 = 2.782562!
        Me.Line7.Y2 = 4.186925!
        '
        'Line8
        '
        Me.Line8.Border.BottomColor = System.Drawing.Color.Black
        Me.Line8.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line8.Border.LeftColor = System.Drawing.Color.Black
        Me.Line8.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line8.Border.RightColor = System.Drawing.Color.Black
        Me.Line8.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line8.Border.TopColor = System.Drawing.Color.Black
        Me.Line8.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line8.Height = 0.03525496!
        Me.Line8.Left = 3.818774!
        Me.Line8.LineWeight = 1.0!
        Me.Line8.Name = "Line8"
        Me.Line8.Top = 4.187211!
        Me.Line8.Width = 0.04166698!
        Me.Line8.X1 = 3.860441!
        Me.Line8.X2 = 3.818774!
        Me.Line8.Y1 = 4.222466!
        Me.Line8.Y2 = 4.187211!
        '
        'Line9
        '
        Me.Line9.Border.BottomColor = System.Drawing.Color.Black
        Me.Line9.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line9.Border.LeftColor = System.Drawing.Color.Black
        Me.Line9.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line9.Border.RightColor = System.Drawing.Color.Black
        Me.Line9.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line9.Border.TopColor = System.Drawing.Color.Black
        Me.Line9.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line9.Height = 0.03063989!
        Me.Line9.Left = 3.818774!
        Me.Line9.LineWeight = 1.0!
        Me.Line9.Name = "Line9"
        Me.Line9.Top = 2.75!
        Me.Line9.Width = 0.04166698!
        Me.Line9.X1 = 3.860441!
        Me.Line9.X2 = 3.818774!
        Me.Line9.Y1 = 2.75!
        Me.Line9.Y2 = 2.78064!
        '
        'TextBox94
        '
        Me.TextBox94.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox94.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox94.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox94.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox94.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox94.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox94.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox94.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox94.CanGrow = False
        Me.TextBox94.Height = 0.1979167!
    End Sub

End Class
