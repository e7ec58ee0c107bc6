Partial Public Class ARptShityuuKyoudoMon_No5
    Inherits DataDynamics.ActiveReports.ActiveReport3

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Me.txtC2ShikiWtSG_CGS.Left = 1.45336!
        Me.txtC2ShikiWtSG_CGS.Name = "txtC2ShikiWtSG_CGS"
        Me.txtC2ShikiWtSG_CGS.Style = "text-align: center; white-space: nowrap; "
        Me.txtC2ShikiWtSG_CGS.Text = "@@@@@@"
        Me.txtC2ShikiWtSG_CGS.Top = 0.6870318!
        Me.txtC2ShikiWtSG_CGS.Width = 0.4490722!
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
        Me.TextBox51.Left = 1.906011!
        Me.TextBox51.Name = "TextBox51"
        Me.TextBox51.Style = "text-align: center; white-space: nowrap; "
        Me.TextBox51.Text = "×"
        Me.TextBox51.Top = 0.6834334!
        Me.TextBox51.Width = 0.1365722!
        '
        'txtC2ShikiH_SG_CGS
        '
        Me.txtC2ShikiH_SG_CGS.Border.BottomColor = System.Drawing.Color.Black
        Me.txtC2ShikiH_SG_CGS.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtC2ShikiH_SG_CGS.Border.LeftColor = System.Drawing.Color.Black
        Me.txtC2ShikiH_SG_CGS.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtC2ShikiH_SG_CGS.Border.RightColor = System.Drawing.Color.Black
        Me.txtC2ShikiH_SG_CGS.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtC2ShikiH_SG_CGS.Border.TopColor = System.Drawing.Color.Black
        Me.txtC2ShikiH_SG_CGS.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtC2ShikiH_SG_CGS.CanGrow = False
        Me.txtC2ShikiH_SG_CGS.Height = 0.1979167!
        Me.txtC2ShikiH_SG_CGS.Left = 2.043322!
        Me.txtC2ShikiH_SG_CGS.Name = "txtC2ShikiH_SG_CGS"
        Me.txtC2ShikiH_SG_CGS.Style = "text-align: center; white-space: nowrap; "
        Me.txtC2ShikiH_SG_CGS.Text = "@@.@"
        Me.txtC2ShikiH_SG_CGS.Top = 0.6853272!
        Me.txtC2ShikiH_SG_CGS.Width = 0.3449055!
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
        Me.TextBox53.Left = 2.386125!
        Me.TextBox53.Name = "TextBox53"
        Me.TextBox53.Style = "text-align: left; white-space: nowrap; "
        Me.TextBox53.Text = "+ ――――――――――――――"
        Me.TextBox53.Top = 0.6834334!
        Me.TextBox53.Width = 2.044716!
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
        Me.TextBox55.Height = 0.1805556!
        Me.TextBox55.Left = 2.542375!
        Me.TextBox55.Name = "TextBox55"
        Me.TextBox55.Style = "text-align: center; white-space: nowrap; vertical-align: top; "
        Me.TextBox55.Text = "2"
        Me.TextBox55.Top = 0.7929044!
        Me.TextBox55.Width = 1.698282!
        '
        'txtC2ShikiWkSG_CGS
        '
        Me.txtC2ShikiWkSG_CGS.Border.BottomColor = System.Drawing.Color.Black
        Me.txtC2ShikiWkSG_CGS.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtC2ShikiWkSG_CGS.Border.LeftColor = System.Drawing.Color.Black
        Me.txtC2ShikiWkSG_CGS.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtC2ShikiWkSG_CGS.Border.RightColor = System.Drawing.Color.Black
        Me.txtC2ShikiWkSG_CGS.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtC2ShikiWkSG_CGS.Border.TopColor = System.Drawing.Color.Black
        Me.txtC2ShikiWkSG_CGS.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtC2ShikiWkSG_CGS.CanGrow = False
        Me.txtC2ShikiWkSG_CGS.Height = 0.1968504!
        Me.txtC2ShikiWkSG_CGS.Left = 2.542375!
        Me.txtC2ShikiWkSG_CGS.Name = "txtC2ShikiWkSG_CGS"
        Me.txtC2ShikiWkSG_CGS.Style = "text-align: center; white-space: nowrap; vertical-align: bottom; "
        Me.txtC2ShikiWkSG_CGS.Text = "@@@"
        Me.txtC2ShikiWkSG_CGS.Top = 0.5949861!
        Me.txtC2ShikiWkSG_CGS.Width = 0.4055118!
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
        Me.TextBox57.Height = 0.1979167!
        Me.TextBox57.Left = 2.94389!
        Me.TextBox57.Name = "TextBox57"
        Me.TextBox57.Style = "text-align: center; white-space: nowrap; vertical-align: bottom; "
        Me.TextBox57.Text = "×"
        Me.TextBox57.Top = 0.59082!
        Me.TextBox57.Width = 0.1365722!
        '
        'txtC2ShikiL_SG_CGS
        '
        Me.txtC2ShikiL_SG_CGS.Border.BottomColor = System.Drawing.Color.Black
        Me.txtC2ShikiL_SG_CGS.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtC2ShikiL_SG_CGS.Border.LeftColor = System.Drawing.Color.Black
        Me.txtC2ShikiL_SG_CGS.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtC2ShikiL_SG_CGS.Border.RightColor = System.Drawing.Color.Black
        Me.txtC2ShikiL_SG_CGS.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtC2ShikiL_SG_CGS.Border.TopColor = System.Drawing.Color.Black
        Me.txtC2ShikiL_SG_CGS.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtC2ShikiL_SG_CGS.CanGrow = False
        Me.txtC2ShikiL_SG_CGS.Height = 0.1979167!
        Me.txtC2ShikiL_SG_CGS.Left = 3.081201!
        Me.txtC2ShikiL_SG_CGS.Name = "txtC2ShikiL_SG_CGS"
        Me.txtC2ShikiL_SG_CGS.Style = "text-align: center; white-space: nowrap; vertical-align: bottom; "
        Me.txtC2ShikiL_SG_CGS.Text = "@@@"
        Me.txtC2ShikiL_SG_CGS.Top = 0.5927134!
        Me.txtC2ShikiL_SG_CGS.Width = 0.2786176!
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
        Me.TextBox59.Left = 3.364344!
        Me.TextBox59.Name = "TextBox59"
        Me.TextBox59.Style = "text-align: left; white-space: nowrap; vertical-align: bottom; "
        Me.TextBox59.Text = "×10  +"
        Me.TextBox59.Top = 0.5966915!
        Me.TextBox59.Width = 0.4727464!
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
        Me.TextBox60.Height = 0.1140673!
        Me.TextBox60.Left = 3.625603!
        Me.TextBox60.Name = "TextBox60"
        Me.TextBox60.Style = "ddo-char-set: 128; text-align: left; font-size: 3.75pt; white-space: nowrap; ver" & _
            "tical-align: bottom; "
        Me.TextBox60.Text = "-2"
        Me.TextBox60.Top = 0.619828!
        Me.TextBox60.Width = 0.1127449!
        '
        'txtC2ShikiPkSG_CGS
        '
        Me.txtC2ShikiPkSG_CGS.Border.BottomColor = System.Drawing.Color.Black
        Me.txtC2ShikiPkSG_CGS.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtC2ShikiPkSG_CGS.Border.LeftColor = System.Drawing.Color.Black
        Me.txtC2ShikiPkSG_CGS.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtC2ShikiPkSG_CGS.Border.RightColor = System.Drawing.Color.Black
        Me.txtC2ShikiPkSG_CGS.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtC2ShikiPkSG_CGS.Border.TopColor = System.Drawing.Color.Black
        Me.txtC2ShikiPkSG_CGS.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtC2ShikiPkSG_CGS.CanGrow = False
        Me.txtC2ShikiPkSG_CGS.Height = 0.1968504!
        Me.txtC2ShikiPkSG_CGS.Left = 3.837091!
        Me.txtC2ShikiPkSG_CGS.Name = "txtC2ShikiPkSG_CGS"
        Me.txtC2ShikiPkSG_CGS.Style = "text-align: center; white-space: nowrap; vertical-align: bottom; "
        Me.txtC2ShikiPkSG_CGS.Text = "@@@"
        Me.txtC2ShikiPkSG_CGS.Top = 0.5949861!
        Me.txtC2ShikiPkSG_CGS.Width = 0.4055118!
        '
        'txtC2ShikiF1SG_CGS
        '
        Me.txtC2ShikiF1SG_CGS.Border.BottomColor = System.Drawing.Color.Black
        Me.txtC2ShikiF1SG_CGS.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtC2ShikiF1SG_CGS.Border.LeftColor = System.Drawing.Color.Black
        Me.txtC2ShikiF1SG_CGS.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtC2ShikiF1SG_CGS.Border.RightColor = System.Drawing.Color.Black
        Me.txtC2ShikiF1SG_CGS.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtC2ShikiF1SG_CGS.Border.TopColor = System.Drawing.Color.Black
        Me.txtC2ShikiF1SG_CGS.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtC2ShikiF1SG_CGS.CanGrow = False
        Me.txtC2ShikiF1SG_CGS.Height = 0.1979167!
        Me.txtC2ShikiF1SG_CGS.Left = 3.049951!
        Me.txtC2ShikiF1SG_CGS.Name = "txtC2ShikiF1SG_CGS"
        Me.txtC2ShikiF1SG_CGS.Style = "text-align: center; white-space: nowrap; "
        Me.txtC2ShikiF1SG_CGS.Text = "@@.@"
        Me.txtC2ShikiF1SG_CGS.Top = 1.041388!
        Me.txtC2ShikiF1SG_CGS.Width = 0.5248297!
        '
        'TextBox63
        '
        Me.TextBox63.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox63.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox63.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox63.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox63.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox63.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox63.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox63.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox63.CanGrow = False
        Me.TextBox63.Height = 0.1979167!
        Me.TextBox63.Left = 3.574781!
        Me.TextBox63.Name = "TextBox63"
        Me.TextBox63.Style = "text-align: center; white-space: nowrap; "
        Me.TextBox63.Text = "×"
        Me.TextBox63.Top = 1.041388!
        Me.TextBox63.Width = 0.141307!
        '
        'txtC2ShikiCosFai1SG_CGS
        '
        Me.txtC2ShikiCosFai1SG_CGS.Border.BottomColor = System.Drawing.Color.Black
        Me.txtC2ShikiCosFai1SG_CGS.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtC2ShikiCosFai1SG_CGS.Border.LeftColor = System.Drawing.Color.Black
        Me.txtC2ShikiCosFai1SG_CGS.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtC2ShikiCosFai1SG_CGS.Border.RightColor = System.Drawing.Color.Black
        Me.txtC2ShikiCosFai1SG_CGS.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtC2ShikiCosFai1SG_CGS.Border.TopColor = System.Drawing.Color.Black
        Me.txtC2ShikiCosFai1SG_CGS.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtC2ShikiCosFai1SG_CGS.CanGrow = False
        Me.txtC2ShikiCosFai1SG_CGS.Height = 0.1979167!
        Me.txtC2ShikiCosFai1SG_CGS.Left = 3.716089!
        Me.txtC2ShikiCosFai1SG_CGS.Name = "txtC2ShikiCosFai1SG_CGS"
        Me.txtC2ShikiCosFai1SG_CGS.Style = "text-align: center; white-space: nowrap; "
        Me.txtC2ShikiCosFai1SG_CGS.Text = "cos(@@.@)"
        Me.txtC2ShikiCosFai1SG_CGS.Top = 1.041388!
        Me.txtC2ShikiCosFai1SG_CGS.Width = 0.6384661!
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
        Me.TextBox65.Left = 4.354555!
        Me.TextBox65.Name = "TextBox65"
        Me.TextBox65.Style = "text-align: center; white-space: nowrap; "
        Me.TextBox65.Text = "+"
        Me.TextBox65.Top = 1.041388!
        Me.TextBox65.Width = 0.141307!
        '
        'txtC2ShikiF2SG_CGS
        '
        Me.txtC2ShikiF2SG_CGS.Border.BottomColor = System.Drawing.Color.Black
        Me.txtC2ShikiF2SG_CGS.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtC2ShikiF2SG_CGS.Border.LeftColor = System.Drawing.Color.Black
        Me.txtC2ShikiF2SG_CGS.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtC2ShikiF2SG_CGS.Border.RightColor = System.Drawing.Color.Black
        Me.txtC2ShikiF2SG_CGS.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtC2ShikiF2SG_CGS.Border.TopColor = System.Drawing.Color.Black
        Me.txtC2ShikiF2SG_CGS.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtC2ShikiF2SG_CGS.CanGrow = False
        Me.txtC2ShikiF2SG_CGS.Height = 0.1979167!
        Me.txtC2ShikiF2SG_CGS.Left = 4.495861!
        Me.txtC2ShikiF2SG_CGS.Name = "txtC2ShikiF2SG_CGS"
        Me.txtC2ShikiF2SG_CGS.Style = "text-align: center; white-space: nowrap; "
        Me.txtC2ShikiF2SG_CGS.Text = "@@.@"
        Me.txtC2ShikiF2SG_CGS.Top = 1.041388!
        Me.txtC2ShikiF2SG_CGS.Width = 0.5248297!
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
        Me.TextBox68.Left = 5.02069!
        Me.TextBox68.Name = "TextBox68"
        Me.TextBox68.Style = "text-align: center; white-space: nowrap; "
        Me.TextBox68.Text = "×"
        Me.TextBox68.Top = 1.041388!
        Me.TextBox68.Width = 0.141307!
        '
        'txtC2ShikiCosFai2SG_CGS
        '
        Me.txtC2ShikiCosFai2SG_CGS.Border.BottomColor = System.Drawing.Color.Black
        Me.txtC2ShikiCosFai2SG_CGS.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtC2ShikiCosFai2SG_CGS.Border.LeftColor = System.Drawing.Color.Black
        Me.txtC2ShikiCosFai2SG_CGS.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtC2ShikiCosFai2SG_CGS.Border.RightColor = System.Drawing.Color.Black
        Me.txtC2ShikiCosFai2SG_CGS.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtC2ShikiCosFai2SG_CGS.Border.TopColor = System.Drawing.Color.Black
        Me.txtC2ShikiCosFai2SG_CGS.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtC2ShikiCosFai2SG_CGS.CanGrow = False
        Me.txtC2ShikiCosFai2SG_CGS.Height = 0.1979167!
        Me.txtC2ShikiCosFai2SG_CGS.Left = 5.161997!
        Me.txtC2ShikiCosFai2SG_CGS.Name = "txtC2ShikiCosFai2SG_CGS"
        Me.txtC2ShikiCosFai2SG_CGS.Style = "text-align: center; white-space: nowrap; "
        Me.txtC2ShikiCosFai2SG_CGS.Text = "cos(@@.@)"
        Me.txtC2ShikiCosFai2SG_CGS.Top = 1.041388!
        Me.txtC2ShikiCosFai2SG_CGS.Width = 0.6384661!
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
        Me.TextBox70.Left = 2.908644!
        Me.TextBox70.Name = "TextBox70"
        Me.TextBox70.Style = "text-align: center; white-space: nowrap; "
        Me.TextBox70.Text = "+"
        Me.TextBox70.Top = 1.041388!
        Me.TextBox70.Width = 0.141307!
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
        Me.TextBox71.Left = 0.3937008!
        Me.TextBox71.Name = "TextBox71"
        Me.TextBox71.Style = "white-space: nowrap; "
        Me.TextBox71.Text = "   = "
        Me.TextBox71.Top = 1.299722!
        Me.TextBox71.Width = 0.2833525!
        '
        'txtC2ResultSG_CGS
        '
        Me.txtC2ResultSG_CGS.Border.BottomColor = System.Drawing.Color.Black
        Me.txtC2ResultSG_CGS.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtC2ResultSG_CGS.Border.LeftColor = System.Drawing.Color.Black
        Me.txtC2ResultSG_CGS.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtC2ResultSG_CGS.Border.RightColor = System.Drawing.Color.Black
        Me.txtC2ResultSG_CGS.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtC2ResultSG_CGS.Border.TopColor = System.Drawing.Color.Black
        Me.txtC2ResultSG_CGS.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtC2ResultSG_CGS.CanGrow = False
        Me.txtC2ResultSG_CGS.Height = 0.1979167!
        Me.txtC2ResultSG_CGS.Left = 0.6749508!
        Me.txtC2ResultSG_CGS.Name = "txtC2ResultSG_CGS"
        Me.txtC2ResultSG_CGS.Style = "text-align: left; white-space: nowrap; "
        Me.txtC2ResultSG_CGS.Text = "@@ [kgf]"
        Me.txtC2ResultSG_CGS.Top = 1.299722!
        Me.txtC2ResultSG_CGS.Width = 3.048504!
        '
        'GroupFooter2
        '
        Me.GroupFooter2.Height = 0!
        Me.GroupFooter2.Name = "GroupFooter2"
        Me.GroupFooter2.Visible = False
        '
        'no5_1a_AssyukukajyuuSI
        '
        Me.no5_1a_AssyukukajyuuSI.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.TextBox73, Me.TextBox74, Me.TextBox75, Me.TextBox76, Me.TextBox77, Me.TextBox78, Me.TextBox79, Me.TextBox80, Me.TextBox81, Me.TextBox82, Me.txtC2ShikiRvSG_SI, Me.TextBox84, Me.txtC2ShikiWtSG_SI, Me.TextBox86, Me.txtC2ShikiH_SG_SI, Me.TextBox88, Me.TextBox89, Me.txtC2ShikiWkSG_SI, Me.TextBox91, Me.txtC2ShikiL_SG_SI, Me.TextBox93, Me.TextBox94, Me.txtC2ShikiPkSG_SI, Me.txtC2ShikiF1SG_SI, Me.TextBox97, Me.txtC2ShikiCosFai1SG_SI, Me.TextBox99, Me.txtC2ShikiF2SG_SI, Me.TextBox101, Me.txtC2ShikiCosFai2SG_SI, Me.TextBox103, Me.TextBox104, Me.txtC2ResultSG_SI, Me.TextBox14, Me.TextBox16, Me.Line20, Me.Line21, Me.Line22, Me.TextBox11, Me.TextBox13, Me.TextBox15, Me.TextBox4, Me.TextBox23, Me.TextBox5, Me.TextBox24})
        Me.no5_1a_AssyukukajyuuSI.Height = 3.002451!
        Me.no5_1a_AssyukukajyuuSI.Name = "no5_1a_AssyukukajyuuSI"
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
        Me.TextBox73.Left = 0.3937008!
        Me.TextBox73.Name = "TextBox73"
        Me.TextBox73.Style = "white-space: nowrap; "
        Me.TextBox73.Text = "C  = Rv + Wt'・h + ――――――――― + F ・cosφ  + F '・cosφ"
        Me.TextBox73.Top = 0.1393043!
        Me.TextBox73.Width = 4.443637!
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
        Me.TextBox74.Left = 1.59046!
        Me.TextBox74.Name = "TextBox74"
        Me.TextBox74.Style = "text-align: center; white-space: nowrap; vertical-align: bottom; "
        Me.TextBox74.Text = "Wk'・L・10  + Pk'"
        Me.TextBox74.Top = 0.04439694!
        Me.TextBox74.Width = 1.124344!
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
        Me.TextBox75.Left = 1.600877!
        Me.TextBox75.Name = "TextBox75"
        Me.TextBox75.Style = "text-align: center; white-space: nowrap; vertical-align: top; "
        Me.TextBox75.Text = "m"
        Me.TextBox75.Top = 0.2423139!
        Me.TextBox75.Width = 1.124344!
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
        Me.TextBox76.Height = 0.1140673!
        Me.TextBox76.Left = 2.252498!
        Me.TextBox76.Name = "TextBox76"
        Me.TextBox76.Style = "ddo-char-set: 128; text-align: left; font-size: 3.75pt; white-space: nowrap; ver" & _
            "tical-align: bottom; "
        Me.TextBox76.Text = "-2"
        Me.TextBox76.Top = 0.05481355!
        Me.TextBox76.Width = 0.1127449!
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
        Me.TextBox77.Height = 0.08662282!
        Me.TextBox77.Left = 2.9562!
        Me.TextBox77.Name = "TextBox77"
        Me.TextBox77.Style = "font-size: 5pt; white-space: nowrap; vertical-align: top; "
        Me.TextBox77.Text = "1"
        Me.TextBox77.Top = 0.213147!
        Me.TextBox77.Width = 0.08333334!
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
        Me.TextBox78.Height = 0.08662282!
        Me.TextBox78.Left = 3.7687!
        Me.TextBox78.Name = "TextBox78"
        Me.TextBox78.Style = "font-size: 5pt; white-space: nowrap; vertical-align: top; "
        Me.TextBox78.Text = "2"
        Me.TextBox78.Top = 0.213147!
        Me.TextBox78.Width = 0.08333334!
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
        Me.TextBox79.Height = 0.08662282!
        Me.TextBox79.Left = 3.422635!
        Me.TextBox79.Name = "TextBox79"
        Me.TextBox79.Style = "font-size: 5pt; white-space: nowrap; vertical-align: top; "
        Me.TextBox79.Text = "1"
        Me.TextBox79.Top = 0.2235636!
        Me.TextBox79.Width = 0.08333334!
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
        Me.TextBox80.Height = 0.08662282!
        Me.TextBox80.Left = 4.312682!
        Me.TextBox80.Name = "TextBox80"
        Me.TextBox80.Style = "font-size: 5pt; white-space: nowrap; vertical-align: top; "
        Me.TextBox80.Text = "2"
        Me.TextBox80.Top = 0.2235636!
        Me.TextBox80.Width = 0.08333334!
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
        Me.TextBox81.Height = 0.08662282!
        Me.TextBox81.Left = 0.4666176!
        Me.TextBox81.Name = "TextBox81"
        Me.TextBox81.Style = "font-size: 5pt; white-space: nowrap; vertical-align: top; "
        Me.TextBox81.Text = "2"
        Me.TextBox81.Top = 0.2143035!
        Me.TextBox81.Width = 0.08333334!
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
        Me.TextBox82.Left = 0.3937008!
        Me.TextBox82.Name = "TextBox82"
        Me.TextBox82.Style = "white-space: nowrap; "
        Me.TextBox82.Text = "   = "
        Me.TextBox82.Top = 0.6830544!
        Me.TextBox82.Width = 0.2833525!
        '
        'txtC2ShikiRvSG_SI
        '
        Me.txtC2ShikiRvSG_SI.Border.BottomColor = System.Drawing.Color.Black
        Me.txtC2ShikiRvSG_SI.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtC2ShikiRvSG_SI.Border.LeftColor = System.Drawing.Color.Black
        Me.txtC2ShikiRvSG_SI.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtC2ShikiRvSG_SI.Border.RightColor = System.Drawing.Color.Black
        Me.txtC2ShikiRvSG_SI.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtC2ShikiRvSG_SI.Border.TopColor = System.Drawing.Color.Black
        Me.txtC2ShikiRvSG_SI.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtC2ShikiRvSG_SI.CanGrow = False
        Me.txtC2ShikiRvSG_SI.Height = 0.1979167!
        Me.txtC2ShikiRvSG_SI.Left = 0.6749508!
        Me.txtC2ShikiRvSG_SI.Name = "txtC2ShikiRvSG_SI"
        Me.txtC2ShikiRvSG_SI.Style = "text-align: center; white-space: nowrap; "
        Me.txtC2ShikiRvSG_SI.Text = "@@@@@@@@"
        Me.txtC2ShikiRvSG_SI.Top = 0.6830544!
        Me.txtC2ShikiRvSG_SI.Width = 0.6479358!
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
        Me.TextBox84.Left = 1.325519!
        Me.TextBox84.Name = "TextBox84"
        Me.TextBox84.Style = "text-align: center; white-space: nowrap; "
        Me.TextBox84.Text = "+"
        Me.TextBox84.Top = 0.6832439!
        Me.TextBox84.Width = 0.1365722!
        '
        'txtC2ShikiWtSG_SI
        '
        Me.txtC2ShikiWtSG_SI.Border.BottomColor = System.Drawing.Color.Black
        Me.txtC2ShikiWtSG_SI.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtC2ShikiWtSG_SI.Border.LeftColor = System.Drawing.Color.Black
        Me.txtC2ShikiWtSG_SI.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtC2ShikiWtSG_SI.Border.RightColor = System.Drawing.Color.Black
        Me.txtC2ShikiWtSG_SI.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtC2ShikiWtSG_SI.Border.TopColor = System.Drawing.Color.Black
        Me.txtC2ShikiWtSG_SI.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtC2ShikiWtSG_SI.CanGrow = False
        Me.txtC2ShikiWtSG_SI.Height = 0.1979167!
        Me.txtC2ShikiWtSG_SI.Left = 1.45336!
        Me.txtC2ShikiWtSG_SI.Name = "txtC2ShikiWtSG_SI"
        Me.txtC2ShikiWtSG_SI.Style = "text-align: center; white-space: nowrap; "
        Me.txtC2ShikiWtSG_SI.Text = "@@@@@@"
        Me.txtC2ShikiWtSG_SI.Top = 0.6870318!
        Me.txtC2ShikiWtSG_SI.Width = 0.4490722!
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
        Me.TextBox86.Left = 1.906011!
        Me.TextBox86.Name = "TextBox86"
        Me.TextBox86.Style = "text-align: center; white-space: nowrap; "
        Me.TextBox86.Text = "×"
        Me.TextBox86.Top = 0.6834334!
        Me.TextBox86.Width = 0.1365722!
        '
        'txtC2ShikiH_SG_SI
        '
        Me.txtC2ShikiH_SG_SI.Border.BottomColor = System.Drawing.Color.Black
        Me.txtC2ShikiH_SG_SI.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtC2ShikiH_SG_SI.Border.LeftColor = System.Drawing.Color.Black
        Me.txtC2ShikiH_SG_SI.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtC2ShikiH_SG_SI.Border.RightColor = System.Drawing.Color.Black
        Me.txtC2ShikiH_SG_SI.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtC2ShikiH_SG_SI.Border.TopColor = System.Drawing.Color.Black
    End Sub

End Class
