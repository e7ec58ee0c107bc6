Partial Public Class ARptSekkeiJyouken
    Inherits DataDynamics.ActiveReports.ActiveReport3

#Region "Windows フォーム デザイナで生成されたコード"

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Me.txtShityuuType.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtShityuuType.Border.RightColor = System.Drawing.Color.Black
        Me.txtShityuuType.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtShityuuType.Border.TopColor = System.Drawing.Color.Black
        Me.txtShityuuType.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtShityuuType.CanGrow = False
        Me.txtShityuuType.Height = 0.1979167!
        Me.txtShityuuType.Left = 4.914534!
        Me.txtShityuuType.Name = "txtShityuuType"
        Me.txtShityuuType.Style = "text-align: center; "
        Me.txtShityuuType.Text = "@@@@@"
        Me.txtShityuuType.Top = 2.189583!
        Me.txtShityuuType.Width = 1.4375!
        '
        'txtShityuuHeight
        '
        Me.txtShityuuHeight.Border.BottomColor = System.Drawing.Color.Black
        Me.txtShityuuHeight.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtShityuuHeight.Border.LeftColor = System.Drawing.Color.Black
        Me.txtShityuuHeight.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtShityuuHeight.Border.RightColor = System.Drawing.Color.Black
        Me.txtShityuuHeight.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtShityuuHeight.Border.TopColor = System.Drawing.Color.Black
        Me.txtShityuuHeight.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtShityuuHeight.CanGrow = False
        Me.txtShityuuHeight.Height = 0.1979167!
        Me.txtShityuuHeight.Left = 4.914534!
        Me.txtShityuuHeight.Name = "txtShityuuHeight"
        Me.txtShityuuHeight.Style = "text-align: right; "
        Me.txtShityuuHeight.Text = "@@@@@"
        Me.txtShityuuHeight.Top = 2.3875!
        Me.txtShityuuHeight.Width = 0.7083333!
        '
        'txtJyuhuuMenseki
        '
        Me.txtJyuhuuMenseki.Border.BottomColor = System.Drawing.Color.Black
        Me.txtJyuhuuMenseki.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtJyuhuuMenseki.Border.LeftColor = System.Drawing.Color.Black
        Me.txtJyuhuuMenseki.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtJyuhuuMenseki.Border.RightColor = System.Drawing.Color.Black
        Me.txtJyuhuuMenseki.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtJyuhuuMenseki.Border.TopColor = System.Drawing.Color.Black
        Me.txtJyuhuuMenseki.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtJyuhuuMenseki.CanGrow = False
        Me.txtJyuhuuMenseki.Height = 0.1979167!
        Me.txtJyuhuuMenseki.Left = 4.914534!
        Me.txtJyuhuuMenseki.Name = "txtJyuhuuMenseki"
        Me.txtJyuhuuMenseki.Style = "text-align: right; "
        Me.txtJyuhuuMenseki.Text = "@@@@@"
        Me.txtJyuhuuMenseki.Top = 2.585417!
        Me.txtJyuhuuMenseki.Width = 0.7083333!
        '
        'txtYokoJyuhuuMenseki
        '
        Me.txtYokoJyuhuuMenseki.Border.BottomColor = System.Drawing.Color.Black
        Me.txtYokoJyuhuuMenseki.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtYokoJyuhuuMenseki.Border.LeftColor = System.Drawing.Color.Black
        Me.txtYokoJyuhuuMenseki.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtYokoJyuhuuMenseki.Border.RightColor = System.Drawing.Color.Black
        Me.txtYokoJyuhuuMenseki.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtYokoJyuhuuMenseki.Border.TopColor = System.Drawing.Color.Black
        Me.txtYokoJyuhuuMenseki.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtYokoJyuhuuMenseki.CanGrow = False
        Me.txtYokoJyuhuuMenseki.Height = 0.1979167!
        Me.txtYokoJyuhuuMenseki.Left = 4.914534!
        Me.txtYokoJyuhuuMenseki.Name = "txtYokoJyuhuuMenseki"
        Me.txtYokoJyuhuuMenseki.Style = "text-align: right; "
        Me.txtYokoJyuhuuMenseki.Text = "@@@@@"
        Me.txtYokoJyuhuuMenseki.Top = 2.783333!
        Me.txtYokoJyuhuuMenseki.Width = 0.7083333!
        '
        'txtWindPressSG
        '
        Me.txtWindPressSG.Border.BottomColor = System.Drawing.Color.Black
        Me.txtWindPressSG.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtWindPressSG.Border.LeftColor = System.Drawing.Color.Black
        Me.txtWindPressSG.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtWindPressSG.Border.RightColor = System.Drawing.Color.Black
        Me.txtWindPressSG.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtWindPressSG.Border.TopColor = System.Drawing.Color.Black
        Me.txtWindPressSG.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtWindPressSG.CanGrow = False
        Me.txtWindPressSG.Height = 0.1979167!
        Me.txtWindPressSG.Left = 4.914534!
        Me.txtWindPressSG.Name = "txtWindPressSG"
        Me.txtWindPressSG.Style = "text-align: right; "
        Me.txtWindPressSG.Text = "@@@@@"
        Me.txtWindPressSG.Top = 2.98125!
        Me.txtWindPressSG.Width = 0.7083333!
        '
        'txtShijikiWeight
        '
        Me.txtShijikiWeight.Border.BottomColor = System.Drawing.Color.Black
        Me.txtShijikiWeight.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtShijikiWeight.Border.LeftColor = System.Drawing.Color.Black
        Me.txtShijikiWeight.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtShijikiWeight.Border.RightColor = System.Drawing.Color.Black
        Me.txtShijikiWeight.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtShijikiWeight.Border.TopColor = System.Drawing.Color.Black
        Me.txtShijikiWeight.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtShijikiWeight.CanGrow = False
        Me.txtShijikiWeight.Height = 0.1979167!
        Me.txtShijikiWeight.Left = 4.914534!
        Me.txtShijikiWeight.Name = "txtShijikiWeight"
        Me.txtShijikiWeight.Style = "text-align: right; "
        Me.txtShijikiWeight.Text = "@@@@@"
        Me.txtShijikiWeight.Top = 3.377084!
        Me.txtShijikiWeight.Width = 0.7083333!
        '
        'TextBox23
        '
        Me.TextBox23.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox23.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox23.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox23.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox23.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox23.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox23.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox23.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox23.CanGrow = False
        Me.TextBox23.Height = 0.1979167!
        Me.TextBox23.Left = 5.622868!
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Style = "text-align: left; "
        Me.TextBox23.Text = "[ m ]"
        Me.TextBox23.Top = 0.4791667!
        Me.TextBox23.Width = 0.7083333!
        '
        'TextBox24
        '
        Me.TextBox24.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox24.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox24.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox24.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox24.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox24.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox24.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox24.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox24.CanGrow = False
        Me.TextBox24.Height = 0.1979167!
        Me.TextBox24.Left = 5.622868!
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Style = "text-align: left; "
        Me.TextBox24.Text = "[ m ]"
        Me.TextBox24.Top = 0.6770833!
        Me.TextBox24.Width = 0.7083333!
        '
        'TextBox33
        '
        Me.TextBox33.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox33.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox33.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox33.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox33.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox33.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox33.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox33.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox33.CanGrow = False
        Me.TextBox33.Height = 0.1979167!
        Me.TextBox33.Left = 5.622868!
        Me.TextBox33.Name = "TextBox33"
        Me.TextBox33.Style = "text-align: left; "
        Me.TextBox33.Text = "[ m ]"
        Me.TextBox33.Top = 0.875!
        Me.TextBox33.Width = 0.7083333!
        '
        'TextBox34
        '
        Me.TextBox34.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox34.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox34.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox34.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox34.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox34.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox34.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox34.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox34.CanGrow = False
        Me.TextBox34.Height = 0.1979167!
        Me.TextBox34.Left = 5.622868!
        Me.TextBox34.Name = "TextBox34"
        Me.TextBox34.Style = "text-align: left; "
        Me.TextBox34.Text = "[ m ]"
        Me.TextBox34.Top = 1.072917!
        Me.TextBox34.Width = 0.7083333!
        '
        'TextBox35
        '
        Me.TextBox35.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox35.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox35.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox35.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox35.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox35.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox35.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox35.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox35.CanGrow = False
        Me.TextBox35.Height = 0.1979167!
        Me.TextBox35.Left = 5.622868!
        Me.TextBox35.Name = "TextBox35"
        Me.TextBox35.Style = "text-align: left; "
        Me.TextBox35.Text = "[ °]"
        Me.TextBox35.Top = 1.270833!
        Me.TextBox35.Width = 0.7083333!
        '
        'TextBox36
        '
        Me.TextBox36.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox36.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox36.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox36.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox36.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox36.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox36.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox36.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox36.CanGrow = False
        Me.TextBox36.Height = 0.1979167!
        Me.TextBox36.Left = 5.622868!
        Me.TextBox36.Name = "TextBox36"
        Me.TextBox36.Style = "text-align: left; "
        Me.TextBox36.Text = "[ m ]"
        Me.TextBox36.Top = 2.3875!
        Me.TextBox36.Width = 0.7083333!
        '
        'TextBox37
        '
        Me.TextBox37.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox37.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox37.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox37.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox37.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox37.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox37.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox37.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox37.CanGrow = False
        Me.TextBox37.Height = 0.1979167!
        Me.TextBox37.Left = 5.622868!
        Me.TextBox37.Name = "TextBox37"
        Me.TextBox37.Style = "text-align: left; "
        Me.TextBox37.Text = "[m²/m]"
        Me.TextBox37.Top = 2.585417!
        Me.TextBox37.Width = 0.7083333!
        '
        'TextBox38
        '
        Me.TextBox38.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox38.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox38.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox38.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox38.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox38.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox38.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox38.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox38.CanGrow = False
        Me.TextBox38.Height = 0.1979167!
        Me.TextBox38.Left = 5.622868!
        Me.TextBox38.Name = "TextBox38"
        Me.TextBox38.Style = "text-align: left; "
        Me.TextBox38.Text = "[m²/m]"
        Me.TextBox38.Top = 2.783333!
        Me.TextBox38.Width = 0.7083333!
        '
        'txtWindPressSGTani
        '
        Me.txtWindPressSGTani.Border.BottomColor = System.Drawing.Color.Black
        Me.txtWindPressSGTani.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtWindPressSGTani.Border.LeftColor = System.Drawing.Color.Black
        Me.txtWindPressSGTani.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtWindPressSGTani.Border.RightColor = System.Drawing.Color.Black
        Me.txtWindPressSGTani.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtWindPressSGTani.Border.TopColor = System.Drawing.Color.Black
        Me.txtWindPressSGTani.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtWindPressSGTani.CanGrow = False
        Me.txtWindPressSGTani.Height = 0.1979167!
        Me.txtWindPressSGTani.Left = 5.622868!
        Me.txtWindPressSGTani.Name = "txtWindPressSGTani"
        Me.txtWindPressSGTani.Style = "text-align: left; "
        Me.txtWindPressSGTani.Text = "[@1/m²]"
        Me.txtWindPressSGTani.Top = 2.98125!
        Me.txtWindPressSGTani.Width = 0.7083333!
        '
        'TextBox40
        '
        Me.TextBox40.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox40.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox40.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox40.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox40.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox40.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox40.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox40.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox40.CanGrow = False
        Me.TextBox40.Height = 0.1979167!
        Me.TextBox40.Left = 5.622868!
        Me.TextBox40.Name = "TextBox40"
        Me.TextBox40.Style = "text-align: left; "
        Me.TextBox40.Text = "[ kg]"
        Me.TextBox40.Top = 3.377084!
        Me.TextBox40.Width = 0.7083333!
        '
        'TextBox2
        '
        Me.TextBox2.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox2.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox2.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox2.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox2.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox2.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox2.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox2.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox2.CanGrow = False
        Me.TextBox2.Height = 0.08662282!
        Me.TextBox2.Left = 2.15625!
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Style = "font-size: 5pt; white-space: nowrap; vertical-align: top; "
        Me.TextBox2.Text = "1"
        Me.TextBox2.Top = 0.5677083!
        Me.TextBox2.Width = 0.08333334!
        '
        'TextBox3
        '
        Me.TextBox3.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox3.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox3.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox3.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox3.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox3.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox3.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox3.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox3.CanGrow = False
        Me.TextBox3.Height = 0.08662282!
        Me.TextBox3.Left = 2.151042!
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Style = "font-size: 5pt; white-space: nowrap; vertical-align: top; "
        Me.TextBox3.Text = "1"
        Me.TextBox3.Top = 0.7520833!
        Me.TextBox3.Width = 0.08333334!
        '
        'TextBox39
        '
        Me.TextBox39.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox39.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox39.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox39.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox39.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox39.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox39.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox39.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox39.CanGrow = False
        Me.TextBox39.Height = 0.08662282!
        Me.TextBox39.Left = 2.15625!
        Me.TextBox39.Name = "TextBox39"
        Me.TextBox39.Style = "font-size: 5pt; white-space: nowrap; vertical-align: top; "
        Me.TextBox39.Text = "2"
        Me.TextBox39.Top = 0.9520831!
        Me.TextBox39.Width = 0.08333334!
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
        Me.TextBox49.Height = 0.08662282!
        Me.TextBox49.Left = 2.151042!
        Me.TextBox49.Name = "TextBox49"
        Me.TextBox49.Style = "font-size: 5pt; white-space: nowrap; vertical-align: top; "
        Me.TextBox49.Text = "2"
        Me.TextBox49.Top = 1.152083!
        Me.TextBox49.Width = 0.08333334!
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
        Me.TextBox60.Left = 0.3937007!
        Me.TextBox60.Name = "TextBox60"
        Me.TextBox60.Style = "white-space: nowrap; "
        Me.TextBox60.Text = "暴風時の風圧荷重         Pwb ・・・・・・・・・・・・・・・・・・・・・・・・・・・・・・・・・・・"
        Me.TextBox60.Top = 3.179167!
        Me.TextBox60.Width = 4.520833!
        '
        'txtWindPressBF
        '
        Me.txtWindPressBF.Border.BottomColor = System.Drawing.Color.Black
        Me.txtWindPressBF.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtWindPressBF.Border.LeftColor = System.Drawing.Color.Black
        Me.txtWindPressBF.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtWindPressBF.Border.RightColor = System.Drawing.Color.Black
        Me.txtWindPressBF.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtWindPressBF.Border.TopColor = System.Drawing.Color.Black
        Me.txtWindPressBF.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtWindPressBF.CanGrow = False
        Me.txtWindPressBF.Height = 0.1979167!
        Me.txtWindPressBF.Left = 4.914534!
        Me.txtWindPressBF.Name = "txtWindPressBF"
        Me.txtWindPressBF.Style = "text-align: right; "
        Me.txtWindPressBF.Text = "@@@@@"
        Me.txtWindPressBF.Top = 3.179167!
        Me.txtWindPressBF.Width = 0.7083333!
        '
        'txtWindPressBFTani
        '
        Me.txtWindPressBFTani.Border.BottomColor = System.Drawing.Color.Black
        Me.txtWindPressBFTani.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtWindPressBFTani.Border.LeftColor = System.Drawing.Color.Black
        Me.txtWindPressBFTani.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtWindPressBFTani.Border.RightColor = System.Drawing.Color.Black
        Me.txtWindPressBFTani.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtWindPressBFTani.Border.TopColor = System.Drawing.Color.Black
        Me.txtWindPressBFTani.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtWindPressBFTani.CanGrow = False
        Me.txtWindPressBFTani.Height = 0.1979167!
        Me.txtWindPressBFTani.Left = 5.622868!
        Me.txtWindPressBFTani.Name = "txtWindPressBFTani"
        Me.txtWindPressBFTani.Style = "text-align: left; "
        Me.txtWindPressBFTani.Text = "[@1/m²]"
        Me.txtWindPressBFTani.Top = 3.179167!
        Me.txtWindPressBFTani.Width = 0.7083333!
        '
        'GroupHeader1
        '
        Me.GroupHeader1.Height = 0!
        Me.GroupHeader1.Name = "GroupHeader1"
        Me.GroupHeader1.Visible = False
        '
        'gfMon
        '
        Me.gfMon.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.txtShisenHor, Me.txtShisenHorizontalMon, Me.TextBox22, Me.txtShisenSetKakudoHorizontalMon, Me.TextBox42, Me.TextBox53, Me.TextBox54, Me.txtShisenSetKakudoVerticalMon, Me.TextBox55, Me.txtShisenVerticalMon, Me.TextBox57, Me.TextBox58, Me.TextBox18, Me.TextBox20, Me.txtShisenAnzenritsuMon, Me.TextBox62, Me.txtShisenHorMonShisenJyousuu, Me.TextBox27, Me.TextBox72, Me.txtShisenSetsudanKajyuHorizontalMon, Me.txtShisenSetsudanKajyuHorizontalMonTani, Me.TextBox74, Me.txtShisenSetsudanKajyuVerticalMonTani, Me.txtShisenSetsudanKajyuVerticalMon})
        Me.gfMon.Height = 2.145833!
        Me.gfMon.Name = "gfMon"
        Me.gfMon.Tag = "門型(中間)用 ※ただのメモ"
        '
        'txtShisenHor
        '
        Me.txtShisenHor.Border.BottomColor = System.Drawing.Color.Black
        Me.txtShisenHor.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtShisenHor.Border.LeftColor = System.Drawing.Color.Black
        Me.txtShisenHor.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtShisenHor.Border.RightColor = System.Drawing.Color.Black
        Me.txtShisenHor.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtShisenHor.Border.TopColor = System.Drawing.Color.Black
        Me.txtShisenHor.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtShisenHor.CanGrow = False
        Me.txtShisenHor.Height = 0.1979167!
        Me.txtShisenHor.Left = 0.3937007!
        Me.txtShisenHor.Name = "txtShisenHor"
        Me.txtShisenHor.Style = "white-space: nowrap; "
        Me.txtShisenHor.Text = "* ルート直角方向の支線 *"
        Me.txtShisenHor.Top = 0.541667!
        Me.txtShisenHor.Width = 1.625!
        '
        'txtShisenHorizontalMon
        '
        Me.txtShisenHorizontalMon.Border.BottomColor = System.Drawing.Color.Black
        Me.txtShisenHorizontalMon.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtShisenHorizontalMon.Border.LeftColor = System.Drawing.Color.Black
        Me.txtShisenHorizontalMon.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtShisenHorizontalMon.Border.RightColor = System.Drawing.Color.Black
        Me.txtShisenHorizontalMon.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtShisenHorizontalMon.Border.TopColor = System.Drawing.Color.Black
        Me.txtShisenHorizontalMon.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtShisenHorizontalMon.CanGrow = False
        Me.txtShisenHorizontalMon.Height = 0.1979167!
        Me.txtShisenHorizontalMon.Left = 2.018701!
        Me.txtShisenHorizontalMon.Name = "txtShisenHorizontalMon"
        Me.txtShisenHorizontalMon.Style = "text-align: left; "
        Me.txtShisenHorizontalMon.Text = "@@@@@ワーヤロープ"
        Me.txtShisenHorizontalMon.Top = 0.541667!
        Me.txtShisenHorizontalMon.Width = 4.572917!
        '
        'TextBox22
        '
        Me.TextBox22.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox22.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox22.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox22.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox22.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox22.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox22.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox22.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox22.CanGrow = False
        Me.TextBox22.Height = 0.1979167!
        Me.TextBox22.Left = 0.3937007!
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Style = "white-space: nowrap; "
        Me.TextBox22.Text = "  取付角度               φ  ・・・・・・・・・・・・・・・・・・・・・・・・・・・・・"
        Me.TextBox22.Top = 0.9375003!
        Me.TextBox22.Width = 4.520833!
        '
        'txtShisenSetKakudoHorizontalMon
        '
        Me.txtShisenSetKakudoHorizontalMon.Border.BottomColor = System.Drawing.Color.Black
        Me.txtShisenSetKakudoHorizontalMon.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtShisenSetKakudoHorizontalMon.Border.LeftColor = System.Drawing.Color.Black
        Me.txtShisenSetKakudoHorizontalMon.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtShisenSetKakudoHorizontalMon.Border.RightColor = System.Drawing.Color.Black
        Me.txtShisenSetKakudoHorizontalMon.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtShisenSetKakudoHorizontalMon.Border.TopColor = System.Drawing.Color.Black
        Me.txtShisenSetKakudoHorizontalMon.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtShisenSetKakudoHorizontalMon.CanGrow = False
        Me.txtShisenSetKakudoHorizontalMon.Height = 0.1979167!
        Me.txtShisenSetKakudoHorizontalMon.Left = 4.914534!
        Me.txtShisenSetKakudoHorizontalMon.Name = "txtShisenSetKakudoHorizontalMon"
        Me.txtShisenSetKakudoHorizontalMon.Style = "text-align: right; "
        Me.txtShisenSetKakudoHorizontalMon.Text = "@@@@@"
        Me.txtShisenSetKakudoHorizontalMon.Top = 0.9375003!
        Me.txtShisenSetKakudoHorizontalMon.Width = 0.7083333!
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
        Me.TextBox42.Height = 0.1979167!
        Me.TextBox42.Left = 5.622868!
        Me.TextBox42.Name = "TextBox42"
        Me.TextBox42.Style = "text-align: left; "
        Me.TextBox42.Text = "[ °]"
        Me.TextBox42.Top = 0.9375003!
        Me.TextBox42.Width = 0.7083333!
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
        Me.TextBox53.Height = 0.1979167!
        Me.TextBox53.Left = 0.3937007!
        Me.TextBox53.Name = "TextBox53"
        Me.TextBox53.Style = "white-space: nowrap; "
        Me.TextBox53.Text = "  取付角度               φ  ・・・・・・・・・・・・・・・・・・・・・・・・"
        Me.TextBox53.Top = 1.729167!
        Me.TextBox53.Width = 4.520833!
        '
        'TextBox54
        '
        Me.TextBox54.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox54.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox54.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox54.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox54.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox54.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox54.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox54.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox54.CanGrow = False
        Me.TextBox54.Height = 0.1979167!
        Me.TextBox54.Left = 5.622867!
        Me.TextBox54.Name = "TextBox54"
        Me.TextBox54.Style = "text-align: left; "
        Me.TextBox54.Text = "[ °]"
        Me.TextBox54.Top = 1.729167!
        Me.TextBox54.Width = 0.7083333!
        '
        'txtShisenSetKakudoVerticalMon
        '
        Me.txtShisenSetKakudoVerticalMon.Border.BottomColor = System.Drawing.Color.Black
        Me.txtShisenSetKakudoVerticalMon.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtShisenSetKakudoVerticalMon.Border.LeftColor = System.Drawing.Color.Black
        Me.txtShisenSetKakudoVerticalMon.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtShisenSetKakudoVerticalMon.Border.RightColor = System.Drawing.Color.Black
        Me.txtShisenSetKakudoVerticalMon.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtShisenSetKakudoVerticalMon.Border.TopColor = System.Drawing.Color.Black
        Me.txtShisenSetKakudoVerticalMon.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtShisenSetKakudoVerticalMon.CanGrow = False
        Me.txtShisenSetKakudoVerticalMon.Height = 0.1979167!
        Me.txtShisenSetKakudoVerticalMon.Left = 4.914534!
        Me.txtShisenSetKakudoVerticalMon.Name = "txtShisenSetKakudoVerticalMon"
        Me.txtShisenSetKakudoVerticalMon.Style = "text-align: right; "
        Me.txtShisenSetKakudoVerticalMon.Text = "@@@@@"
        Me.txtShisenSetKakudoVerticalMon.Top = 1.729167!
        Me.txtShisenSetKakudoVerticalMon.Width = 0.7083333!
        '
        'TextBox55
        '
        Me.TextBox55.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox55.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox55.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox55.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox55.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox55.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox55.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox55.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox55.CanGrow = False
        Me.TextBox55.Height = 0.1979167!
        Me.TextBox55.Left = 0.3937007!
        Me.TextBox55.Name = "TextBox55"
        Me.TextBox55.Style = "white-space: nowrap; "
        Me.TextBox55.Text = "*   ルート方向の支線   *"
        Me.TextBox55.Top = 1.333334!
        Me.TextBox55.Width = 1.625!
        '
        'txtShisenVerticalMon
        '
        Me.txtShisenVerticalMon.Border.BottomColor = System.Drawing.Color.Black
        Me.txtShisenVerticalMon.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtShisenVerticalMon.Border.LeftColor = System.Drawing.Color.Black
        Me.txtShisenVerticalMon.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtShisenVerticalMon.Border.RightColor = System.Drawing.Color.Black
        Me.txtShisenVerticalMon.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtShisenVerticalMon.Border.TopColor = System.Drawing.Color.Black
        Me.txtShisenVerticalMon.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtShisenVerticalMon.CanGrow = False
        Me.txtShisenVerticalMon.Height = 0.1979167!
        Me.txtShisenVerticalMon.Left = 2.018701!
        Me.txtShisenVerticalMon.Name = "txtShisenVerticalMon"
        Me.txtShisenVerticalMon.Style = "text-align: left; "
        Me.txtShisenVerticalMon.Text = "@@@@@ワーヤロープ"
        Me.txtShisenVerticalMon.Top = 1.333334!
        Me.txtShisenVerticalMon.Width = 4.572917!
        '
        'TextBox57
        '
        Me.TextBox57.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox57.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox57.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox57.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox57.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox57.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox57.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox57.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox57.CanGrow = False
        Me.TextBox57.Height = 0.09436274!
        Me.TextBox57.Left = 2.060367!
        Me.TextBox57.Name = "TextBox57"
        Me.TextBox57.Style = "font-size: 5pt; white-space: nowrap; vertical-align: top; "
        Me.TextBox57.Text = "1"
        Me.TextBox57.Top = 1.022917!
        Me.TextBox57.Width = 0.08333334!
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
        Me.TextBox58.Height = 0.09436274!
        Me.TextBox58.Left = 2.060367!
        Me.TextBox58.Name = "TextBox58"
        Me.TextBox58.Style = "font-size: 5pt; white-space: nowrap; vertical-align: top; "
        Me.TextBox58.Text = "2"
        Me.TextBox58.Top = 1.827696!
        Me.TextBox58.Width = 0.08333334!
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
        Me.TextBox18.Text = "(3) 支線条件"
        Me.TextBox18.Top = 0.1458333!
        Me.TextBox18.Width = 1!
        '
        'TextBox20
        '
        Me.TextBox20.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox20.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox20.Border.LeftColor = System.Drawing.Color.Black
    End Sub

#End Region

End Class
