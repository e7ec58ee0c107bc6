Partial Public Class ARptSekkeiJyouken
    Inherits DataDynamics.ActiveReports.ActiveReport3
    
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Me.txtkasagiDanmenseki.Border.BottomColor = System.Drawing.Color.Black
        Me.txtkasagiDanmenseki.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtkasagiDanmenseki.Border.LeftColor = System.Drawing.Color.Black
        Me.txtkasagiDanmenseki.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtkasagiDanmenseki.Border.RightColor = System.Drawing.Color.Black
        Me.txtkasagiDanmenseki.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtkasagiDanmenseki.Border.TopColor = System.Drawing.Color.Black
        Me.txtkasagiDanmenseki.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtkasagiDanmenseki.CanGrow = False
        Me.txtkasagiDanmenseki.Height = 0.1979167!
        Me.txtkasagiDanmenseki.Left = 4.914534!
        Me.txtkasagiDanmenseki.Name = "txtkasagiDanmenseki"
        Me.txtkasagiDanmenseki.Style = "text-align: right; "
        Me.txtkasagiDanmenseki.Text = "@@@@@"
        Me.txtkasagiDanmenseki.Top = 0.7924059!
        Me.txtkasagiDanmenseki.Width = 0.7083333!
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
        Me.TextBox69.Height = 0.1979167!
        Me.TextBox69.Left = 5.622868!
        Me.TextBox69.Name = "TextBox69"
        Me.TextBox69.Style = "text-align: left; "
        Me.TextBox69.Text = "[cm²]"
        Me.TextBox69.Top = 0.7924059!
        Me.TextBox69.Width = 0.7083333!
        '
        'txtKasagiDanmenKeisuuZv
        '
        Me.txtKasagiDanmenKeisuuZv.Border.BottomColor = System.Drawing.Color.Black
        Me.txtKasagiDanmenKeisuuZv.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtKasagiDanmenKeisuuZv.Border.LeftColor = System.Drawing.Color.Black
        Me.txtKasagiDanmenKeisuuZv.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtKasagiDanmenKeisuuZv.Border.RightColor = System.Drawing.Color.Black
        Me.txtKasagiDanmenKeisuuZv.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtKasagiDanmenKeisuuZv.Border.TopColor = System.Drawing.Color.Black
        Me.txtKasagiDanmenKeisuuZv.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtKasagiDanmenKeisuuZv.CanGrow = False
        Me.txtKasagiDanmenKeisuuZv.Height = 0.1979167!
        Me.txtKasagiDanmenKeisuuZv.Left = 4.914534!
        Me.txtKasagiDanmenKeisuuZv.Name = "txtKasagiDanmenKeisuuZv"
        Me.txtKasagiDanmenKeisuuZv.Style = "text-align: right; "
        Me.txtKasagiDanmenKeisuuZv.Text = "@@@@@"
        Me.txtKasagiDanmenKeisuuZv.Top = 0.9903219!
        Me.txtKasagiDanmenKeisuuZv.Width = 0.7083333!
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
        Me.TextBox70.Left = 5.622868!
        Me.TextBox70.Name = "TextBox70"
        Me.TextBox70.Style = "text-align: left; "
        Me.TextBox70.Text = "[cm³]"
        Me.TextBox70.Top = 0.9903219!
        Me.TextBox70.Width = 0.7083333!
        '
        'txtKasagiDanmenKeisuuZy
        '
        Me.txtKasagiDanmenKeisuuZy.Border.BottomColor = System.Drawing.Color.Black
        Me.txtKasagiDanmenKeisuuZy.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtKasagiDanmenKeisuuZy.Border.LeftColor = System.Drawing.Color.Black
        Me.txtKasagiDanmenKeisuuZy.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtKasagiDanmenKeisuuZy.Border.RightColor = System.Drawing.Color.Black
        Me.txtKasagiDanmenKeisuuZy.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtKasagiDanmenKeisuuZy.Border.TopColor = System.Drawing.Color.Black
        Me.txtKasagiDanmenKeisuuZy.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtKasagiDanmenKeisuuZy.CanGrow = False
        Me.txtKasagiDanmenKeisuuZy.Height = 0.1979167!
        Me.txtKasagiDanmenKeisuuZy.Left = 4.914534!
        Me.txtKasagiDanmenKeisuuZy.Name = "txtKasagiDanmenKeisuuZy"
        Me.txtKasagiDanmenKeisuuZy.Style = "text-align: right; "
        Me.txtKasagiDanmenKeisuuZy.Text = "@@@@@"
        Me.txtKasagiDanmenKeisuuZy.Top = 1.188239!
        Me.txtKasagiDanmenKeisuuZy.Width = 0.7083333!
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
        Me.TextBox71.Height = 0.1979167!
        Me.TextBox71.Left = 5.622868!
        Me.TextBox71.Name = "TextBox71"
        Me.TextBox71.Style = "text-align: left; "
        Me.TextBox71.Text = "[cm³]"
        Me.TextBox71.Top = 1.188239!
        Me.TextBox71.Width = 0.7083333!
        '
        'txtKyoyouAssyukuOuryokudo
        '
        Me.txtKyoyouAssyukuOuryokudo.Border.BottomColor = System.Drawing.Color.Black
        Me.txtKyoyouAssyukuOuryokudo.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtKyoyouAssyukuOuryokudo.Border.LeftColor = System.Drawing.Color.Black
        Me.txtKyoyouAssyukuOuryokudo.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtKyoyouAssyukuOuryokudo.Border.RightColor = System.Drawing.Color.Black
        Me.txtKyoyouAssyukuOuryokudo.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtKyoyouAssyukuOuryokudo.Border.TopColor = System.Drawing.Color.Black
        Me.txtKyoyouAssyukuOuryokudo.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtKyoyouAssyukuOuryokudo.CanGrow = False
        Me.txtKyoyouAssyukuOuryokudo.Height = 0.1979167!
        Me.txtKyoyouAssyukuOuryokudo.Left = 4.914534!
        Me.txtKyoyouAssyukuOuryokudo.Name = "txtKyoyouAssyukuOuryokudo"
        Me.txtKyoyouAssyukuOuryokudo.Style = "text-align: right; "
        Me.txtKyoyouAssyukuOuryokudo.Text = "@@@@@"
        Me.txtKyoyouAssyukuOuryokudo.Top = 1.386156!
        Me.txtKyoyouAssyukuOuryokudo.Width = 0.7083333!
        '
        'txtKyoyouAssyukuOuryokudoTani
        '
        Me.txtKyoyouAssyukuOuryokudoTani.Border.BottomColor = System.Drawing.Color.Black
        Me.txtKyoyouAssyukuOuryokudoTani.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtKyoyouAssyukuOuryokudoTani.Border.LeftColor = System.Drawing.Color.Black
        Me.txtKyoyouAssyukuOuryokudoTani.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtKyoyouAssyukuOuryokudoTani.Border.RightColor = System.Drawing.Color.Black
        Me.txtKyoyouAssyukuOuryokudoTani.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtKyoyouAssyukuOuryokudoTani.Border.TopColor = System.Drawing.Color.Black
        Me.txtKyoyouAssyukuOuryokudoTani.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtKyoyouAssyukuOuryokudoTani.CanGrow = False
        Me.txtKyoyouAssyukuOuryokudoTani.Height = 0.1979167!
        Me.txtKyoyouAssyukuOuryokudoTani.Left = 5.622868!
        Me.txtKyoyouAssyukuOuryokudoTani.Name = "txtKyoyouAssyukuOuryokudoTani"
        Me.txtKyoyouAssyukuOuryokudoTani.Style = "text-align: left; "
        Me.txtKyoyouAssyukuOuryokudoTani.Text = "[@@@/@@@]"
        Me.txtKyoyouAssyukuOuryokudoTani.Top = 1.386156!
        Me.txtKyoyouAssyukuOuryokudoTani.Width = 1.041667!
        '
        'txtKyoyouSendanOuryokudo
        '
        Me.txtKyoyouSendanOuryokudo.Border.BottomColor = System.Drawing.Color.Black
        Me.txtKyoyouSendanOuryokudo.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtKyoyouSendanOuryokudo.Border.LeftColor = System.Drawing.Color.Black
        Me.txtKyoyouSendanOuryokudo.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtKyoyouSendanOuryokudo.Border.RightColor = System.Drawing.Color.Black
        Me.txtKyoyouSendanOuryokudo.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtKyoyouSendanOuryokudo.Border.TopColor = System.Drawing.Color.Black
        Me.txtKyoyouSendanOuryokudo.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtKyoyouSendanOuryokudo.CanGrow = False
        Me.txtKyoyouSendanOuryokudo.Height = 0.1979167!
        Me.txtKyoyouSendanOuryokudo.Left = 4.914534!
        Me.txtKyoyouSendanOuryokudo.Name = "txtKyoyouSendanOuryokudo"
        Me.txtKyoyouSendanOuryokudo.Style = "text-align: right; "
        Me.txtKyoyouSendanOuryokudo.Text = "@@@@@"
        Me.txtKyoyouSendanOuryokudo.Top = 1.584073!
        Me.txtKyoyouSendanOuryokudo.Width = 0.7083333!
        '
        'txtKyoyouSendanOuryokudoTani
        '
        Me.txtKyoyouSendanOuryokudoTani.Border.BottomColor = System.Drawing.Color.Black
        Me.txtKyoyouSendanOuryokudoTani.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtKyoyouSendanOuryokudoTani.Border.LeftColor = System.Drawing.Color.Black
        Me.txtKyoyouSendanOuryokudoTani.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtKyoyouSendanOuryokudoTani.Border.RightColor = System.Drawing.Color.Black
        Me.txtKyoyouSendanOuryokudoTani.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtKyoyouSendanOuryokudoTani.Border.TopColor = System.Drawing.Color.Black
        Me.txtKyoyouSendanOuryokudoTani.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtKyoyouSendanOuryokudoTani.CanGrow = False
        Me.txtKyoyouSendanOuryokudoTani.Height = 0.1979167!
        Me.txtKyoyouSendanOuryokudoTani.Left = 5.622868!
        Me.txtKyoyouSendanOuryokudoTani.Name = "txtKyoyouSendanOuryokudoTani"
        Me.txtKyoyouSendanOuryokudoTani.Style = "text-align: left; "
        Me.txtKyoyouSendanOuryokudoTani.Text = "[@@@/@@@]"
        Me.txtKyoyouSendanOuryokudoTani.Top = 1.584073!
        Me.txtKyoyouSendanOuryokudoTani.Width = 1.041667!
        '
        'txtDanmen2HankeiIx
        '
        Me.txtDanmen2HankeiIx.Border.BottomColor = System.Drawing.Color.Black
        Me.txtDanmen2HankeiIx.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDanmen2HankeiIx.Border.LeftColor = System.Drawing.Color.Black
        Me.txtDanmen2HankeiIx.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDanmen2HankeiIx.Border.RightColor = System.Drawing.Color.Black
        Me.txtDanmen2HankeiIx.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDanmen2HankeiIx.Border.TopColor = System.Drawing.Color.Black
        Me.txtDanmen2HankeiIx.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDanmen2HankeiIx.CanGrow = False
        Me.txtDanmen2HankeiIx.Height = 0.1979167!
        Me.txtDanmen2HankeiIx.Left = 4.914534!
        Me.txtDanmen2HankeiIx.Name = "txtDanmen2HankeiIx"
        Me.txtDanmen2HankeiIx.Style = "text-align: right; "
        Me.txtDanmen2HankeiIx.Text = "@@@@@"
        Me.txtDanmen2HankeiIx.Top = 1.781989!
        Me.txtDanmen2HankeiIx.Width = 0.7083333!
        '
        'txtDanmen2HankeiIxTani
        '
        Me.txtDanmen2HankeiIxTani.Border.BottomColor = System.Drawing.Color.Black
        Me.txtDanmen2HankeiIxTani.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDanmen2HankeiIxTani.Border.LeftColor = System.Drawing.Color.Black
        Me.txtDanmen2HankeiIxTani.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDanmen2HankeiIxTani.Border.RightColor = System.Drawing.Color.Black
        Me.txtDanmen2HankeiIxTani.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDanmen2HankeiIxTani.Border.TopColor = System.Drawing.Color.Black
        Me.txtDanmen2HankeiIxTani.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDanmen2HankeiIxTani.CanGrow = False
        Me.txtDanmen2HankeiIxTani.Height = 0.1979167!
        Me.txtDanmen2HankeiIxTani.Left = 5.622868!
        Me.txtDanmen2HankeiIxTani.Name = "txtDanmen2HankeiIxTani"
        Me.txtDanmen2HankeiIxTani.Style = "text-align: left; "
        Me.txtDanmen2HankeiIxTani.Text = "[cm]"
        Me.txtDanmen2HankeiIxTani.Top = 1.781989!
        Me.txtDanmen2HankeiIxTani.Width = 0.7083333!
        '
        'txtDanmen2HankeiIy
        '
        Me.txtDanmen2HankeiIy.Border.BottomColor = System.Drawing.Color.Black
        Me.txtDanmen2HankeiIy.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDanmen2HankeiIy.Border.LeftColor = System.Drawing.Color.Black
        Me.txtDanmen2HankeiIy.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDanmen2HankeiIy.Border.RightColor = System.Drawing.Color.Black
        Me.txtDanmen2HankeiIy.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDanmen2HankeiIy.Border.TopColor = System.Drawing.Color.Black
        Me.txtDanmen2HankeiIy.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDanmen2HankeiIy.CanGrow = False
        Me.txtDanmen2HankeiIy.Height = 0.1979167!
        Me.txtDanmen2HankeiIy.Left = 4.914534!
        Me.txtDanmen2HankeiIy.Name = "txtDanmen2HankeiIy"
        Me.txtDanmen2HankeiIy.Style = "text-align: right; "
        Me.txtDanmen2HankeiIy.Text = "@@@@@"
        Me.txtDanmen2HankeiIy.Top = 1.979906!
        Me.txtDanmen2HankeiIy.Width = 0.7083333!
        '
        'txtDanmen2HankeiIyTani
        '
        Me.txtDanmen2HankeiIyTani.Border.BottomColor = System.Drawing.Color.Black
        Me.txtDanmen2HankeiIyTani.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDanmen2HankeiIyTani.Border.LeftColor = System.Drawing.Color.Black
        Me.txtDanmen2HankeiIyTani.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDanmen2HankeiIyTani.Border.RightColor = System.Drawing.Color.Black
        Me.txtDanmen2HankeiIyTani.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDanmen2HankeiIyTani.Border.TopColor = System.Drawing.Color.Black
        Me.txtDanmen2HankeiIyTani.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDanmen2HankeiIyTani.CanGrow = False
        Me.txtDanmen2HankeiIyTani.Height = 0.1979167!
        Me.txtDanmen2HankeiIyTani.Left = 5.622868!
        Me.txtDanmen2HankeiIyTani.Name = "txtDanmen2HankeiIyTani"
        Me.txtDanmen2HankeiIyTani.Style = "text-align: left; "
        Me.txtDanmen2HankeiIyTani.Text = "[cm]"
        Me.txtDanmen2HankeiIyTani.Top = 1.979906!
        Me.txtDanmen2HankeiIyTani.Width = 0.7083333!
        '
        'GroupHeader3
        '
        Me.GroupHeader3.Height = 0.0!
        Me.GroupHeader3.Name = "GroupHeader3"
        Me.GroupHeader3.Visible = False
        '
        'gfA
        '
        Me.gfA.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.TextBox50, Me.TextBox51, Me.txtShisenSetKakudoVerticalA, Me.TextBox21, Me.TextBox41, Me.txtShisenVerticalA, Me.TextBox52, Me.TextBox56, Me.txtShisenAnzenritsuA, Me.TextBox59, Me.txtAShityuuKakudo, Me.TextBox61, Me.TextBox67, Me.txtShisenSetsudanKajyuVerticalA, Me.txtShisenSetsudanKajyuVerticalATani})
        Me.gfA.Height = 1.5!
        Me.gfA.Name = "gfA"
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
        Me.TextBox50.Left = 0.3937007!
        Me.TextBox50.Name = "TextBox50"
        Me.TextBox50.Style = "white-space: nowrap; "
        Me.TextBox50.Text = "  取付角度               φ  ・・・・・・・・・・・・・・・・・・・・・・・・"
        Me.TextBox50.Top = 1.125!
        Me.TextBox50.Width = 4.520833!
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
        Me.TextBox51.Left = 5.622867!
        Me.TextBox51.Name = "TextBox51"
        Me.TextBox51.Style = "text-align: left; "
        Me.TextBox51.Text = "[ °]"
        Me.TextBox51.Top = 1.125!
        Me.TextBox51.Width = 0.7083333!
        '
        'txtShisenSetKakudoVerticalA
        '
        Me.txtShisenSetKakudoVerticalA.Border.BottomColor = System.Drawing.Color.Black
        Me.txtShisenSetKakudoVerticalA.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtShisenSetKakudoVerticalA.Border.LeftColor = System.Drawing.Color.Black
        Me.txtShisenSetKakudoVerticalA.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtShisenSetKakudoVerticalA.Border.RightColor = System.Drawing.Color.Black
        Me.txtShisenSetKakudoVerticalA.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtShisenSetKakudoVerticalA.Border.TopColor = System.Drawing.Color.Black
        Me.txtShisenSetKakudoVerticalA.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtShisenSetKakudoVerticalA.CanGrow = False
        Me.txtShisenSetKakudoVerticalA.Height = 0.1979167!
        Me.txtShisenSetKakudoVerticalA.Left = 4.914534!
        Me.txtShisenSetKakudoVerticalA.Name = "txtShisenSetKakudoVerticalA"
        Me.txtShisenSetKakudoVerticalA.Style = "text-align: right; "
        Me.txtShisenSetKakudoVerticalA.Text = "@@@@@"
        Me.txtShisenSetKakudoVerticalA.Top = 1.125!
        Me.txtShisenSetKakudoVerticalA.Width = 0.7083333!
        '
        'TextBox21
        '
        Me.TextBox21.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox21.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox21.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox21.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox21.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox21.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox21.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox21.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox21.CanGrow = False
        Me.TextBox21.Height = 0.09436274!
        Me.TextBox21.Left = 2.057916!
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Style = "font-size: 5pt; white-space: nowrap; vertical-align: top; "
        Me.TextBox21.Text = "1"
        Me.TextBox21.Top = 1.218383!
        Me.TextBox21.Width = 0.08333334!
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
        Me.TextBox41.Height = 0.1979167!
        Me.TextBox41.Left = 0.3937007!
        Me.TextBox41.Name = "TextBox41"
        Me.TextBox41.Style = "white-space: nowrap; "
        Me.TextBox41.Text = "* ルート方向の支線 *"
        Me.TextBox41.Top = 0.7291667!
        Me.TextBox41.Width = 1.333333!
        '
        'txtShisenVerticalA
        '
        Me.txtShisenVerticalA.Border.BottomColor = System.Drawing.Color.Black
        Me.txtShisenVerticalA.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtShisenVerticalA.Border.LeftColor = System.Drawing.Color.Black
        Me.txtShisenVerticalA.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtShisenVerticalA.Border.RightColor = System.Drawing.Color.Black
        Me.txtShisenVerticalA.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtShisenVerticalA.Border.TopColor = System.Drawing.Color.Black
        Me.txtShisenVerticalA.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtShisenVerticalA.CanGrow = False
        Me.txtShisenVerticalA.Height = 0.1979167!
        Me.txtShisenVerticalA.Left = 1.727034!
        Me.txtShisenVerticalA.Name = "txtShisenVerticalA"
        Me.txtShisenVerticalA.Style = "text-align: left; "
        Me.txtShisenVerticalA.Text = "@@@@@ワーヤロープ"
        Me.txtShisenVerticalA.Top = 0.7291667!
        Me.txtShisenVerticalA.Width = 4.90625!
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
        Me.TextBox52.Height = 0.1979167!
        Me.TextBox52.Left = 0.1968504!
        Me.TextBox52.Name = "TextBox52"
        Me.TextBox52.Style = "white-space: nowrap; "
        Me.TextBox52.Text = "(3) 支線条件"
        Me.TextBox52.Top = 0.3333333!
        Me.TextBox52.Width = 1.0!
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
        Me.TextBox56.Height = 0.1979167!
        Me.TextBox56.Left = 0.3937007!
        Me.TextBox56.Name = "TextBox56"
        Me.TextBox56.Style = "white-space: nowrap; "
        Me.TextBox56.Text = "安全率                    sf ・・・・・・・・・・・・・・・・・・・・・・・・・・"
        Me.TextBox56.Top = 0.53125!
        Me.TextBox56.Width = 4.520833!
        '
        'txtShisenAnzenritsuA
        '
        Me.txtShisenAnzenritsuA.Border.BottomColor = System.Drawing.Color.Black
        Me.txtShisenAnzenritsuA.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtShisenAnzenritsuA.Border.LeftColor = System.Drawing.Color.Black
        Me.txtShisenAnzenritsuA.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtShisenAnzenritsuA.Border.RightColor = System.Drawing.Color.Black
        Me.txtShisenAnzenritsuA.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtShisenAnzenritsuA.Border.TopColor = System.Drawing.Color.Black
        Me.txtShisenAnzenritsuA.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtShisenAnzenritsuA.CanGrow = False
        Me.txtShisenAnzenritsuA.Height = 0.1979167!
        Me.txtShisenAnzenritsuA.Left = 4.914534!
        Me.txtShisenAnzenritsuA.Name = "txtShisenAnzenritsuA"
        Me.txtShisenAnzenritsuA.Style = "text-align: right; "
        Me.txtShisenAnzenritsuA.Text = "@@@@@"
        Me.txtShisenAnzenritsuA.Top = 0.53125!
        Me.txtShisenAnzenritsuA.Width = 0.7083333!
        '
        'TextBox59
        '
        Me.TextBox59.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox59.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox59.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox59.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox59.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox59.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox59.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox59.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox59.CanGrow = False
        Me.TextBox59.Height = 0.1979167!
        Me.TextBox59.Left = 0.3937007!
        Me.TextBox59.Name = "TextBox59"
        Me.TextBox59.Style = "white-space: nowrap; "
        Me.TextBox59.Text = "A型支柱間の角度            r ・・・・・・・・・・・・・・・・・・・・・・・・・・・・・・・・・・・・・・・・・"
        Me.TextBox59.Top = 0!
        Me.TextBox59.Width = 4.520833!
        '
        'txtAShityuuKakudo
        '
        Me.txtAShityuuKakudo.Border.BottomColor = System.Drawing.Color.Black
        Me.txtAShityuuKakudo.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAShityuuKakudo.Border.LeftColor = System.Drawing.Color.Black
        Me.txtAShityuuKakudo.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAShityuuKakudo.Border.RightColor = System.Drawing.Color.Black
        Me.txtAShityuuKakudo.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAShityuuKakudo.Border.TopColor = System.Drawing.Color.Black
        Me.txtAShityuuKakudo.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAShityuuKakudo.CanGrow = False
        Me.txtAShityuuKakudo.Height = 0.1979167!
        Me.txtAShityuuKakudo.Left = 4.914534!
        Me.txtAShityuuKakudo.Name = "txtAShityuuKakudo"
        Me.txtAShityuuKakudo.Style = "text-align: right; white-space: nowrap; "
        Me.txtAShityuuKakudo.Text = "@@@@@"
        Me.txtAShityuuKakudo.Top = 0!
        Me.txtAShityuuKakudo.Width = 0.7083333!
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
        Me.TextBox61.Left = 5.622868!
        Me.TextBox61.Name = "TextBox61"
        Me.TextBox61.Style = "text-align: left; "
        Me.TextBox61.Text = "[ °]"
        Me.TextBox61.Top = 0!
        Me.TextBox61.Width = 0.7083333!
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
        Me.TextBox67.Left = 0.3937007!
        Me.TextBox67.Name = "TextBox67"
        Me.TextBox67.Style = "white-space: nowrap; "
        Me.TextBox67.Text = "  切断荷重               Ty  ・・・・・・・・・・・・・・・・・・・・・・・・"
        Me.TextBox67.Top = 0.9291663!
        Me.TextBox67.Width = 4.520833!
        '
        'txtShisenSetsudanKajyuVerticalA
        '
        Me.txtShisenSetsudanKajyuVerticalA.Border.BottomColor = System.Drawing.Color.Black
        Me.txtShisenSetsudanKajyuVerticalA.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtShisenSetsudanKajyuVerticalA.Border.LeftColor = System.Drawing.Color.Black
        Me.txtShisenSetsudanKajyuVerticalA.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtShisenSetsudanKajyuVerticalA.Border.RightColor = System.Drawing.Color.Black
        Me.txtShisenSetsudanKajyuVerticalA.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtShisenSetsudanKajyuVerticalA.Border.TopColor = System.Drawing.Color.Black
        Me.txtShisenSetsudanKajyuVerticalA.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtShisenSetsudanKajyuVerticalA.CanGrow = False
    End Sub

End Class
