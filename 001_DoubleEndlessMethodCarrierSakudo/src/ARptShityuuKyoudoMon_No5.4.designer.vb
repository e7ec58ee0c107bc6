Partial Public Class ARptShityuuKyoudoMon_No5
    Inherits DataDynamics.ActiveReports.ActiveReport3

    Private WithEvents txtC2ShikiH_SG_SI As DataDynamics.ActiveReports.TextBox
    Private WithEvents TextBox88 As DataDynamics.ActiveReports.TextBox
    Private WithEvents TextBox89 As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtC2ShikiWkSG_SI As DataDynamics.ActiveReports.TextBox
    Private WithEvents TextBox91 As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtC2ShikiL_SG_SI As DataDynamics.ActiveReports.TextBox
    Private WithEvents TextBox93 As DataDynamics.ActiveReports.TextBox
    Private WithEvents TextBox94 As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtC2ShikiPkSG_SI As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtC2ShikiF1SG_SI As DataDynamics.ActiveReports.TextBox
    Private WithEvents TextBox97 As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtC2ShikiCosFai1SG_SI As DataDynamics.ActiveReports.TextBox
    Private WithEvents TextBox99 As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtC2ShikiF2SG_SI As DataDynamics.ActiveReports.TextBox
    Private WithEvents TextBox101 As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtC2ShikiCosFai2SG_SI As DataDynamics.ActiveReports.TextBox
    Private WithEvents TextBox103 As DataDynamics.ActiveReports.TextBox
    Private WithEvents TextBox104 As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtC2ResultSG_SI As DataDynamics.ActiveReports.TextBox
    Private WithEvents TextBox14 As DataDynamics.ActiveReports.TextBox
    Private WithEvents TextBox16 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Line20 As DataDynamics.ActiveReports.Line
    Private WithEvents Line21 As DataDynamics.ActiveReports.Line
    Private WithEvents Line22 As DataDynamics.ActiveReports.Line
    Private WithEvents TextBox11 As DataDynamics.ActiveReports.TextBox
    Private WithEvents TextBox13 As DataDynamics.ActiveReports.TextBox
    Private WithEvents TextBox15 As DataDynamics.ActiveReports.TextBox
    Private WithEvents TextBox4 As DataDynamics.ActiveReports.TextBox
    Private WithEvents TextBox23 As DataDynamics.ActiveReports.TextBox
    Private WithEvents TextBox5 As DataDynamics.ActiveReports.TextBox
    Private WithEvents TextBox24 As DataDynamics.ActiveReports.TextBox
    Private WithEvents TextBox6 As DataDynamics.ActiveReports.TextBox
    Private WithEvents TextBox7 As DataDynamics.ActiveReports.TextBox
    Private WithEvents TextBox8 As DataDynamics.ActiveReports.TextBox
    Private WithEvents TextBox9 As DataDynamics.ActiveReports.TextBox
    Private WithEvents TextBox10 As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtShigumaCShiki1SG_CGS As DataDynamics.ActiveReports.TextBox

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Me.txtC2ShikiH_SG_SI.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtC2ShikiH_SG_SI.CanGrow = False
        Me.txtC2ShikiH_SG_SI.Height = 0.1979167!
        Me.txtC2ShikiH_SG_SI.Left = 2.043322!
        Me.txtC2ShikiH_SG_SI.Name = "txtC2ShikiH_SG_SI"
        Me.txtC2ShikiH_SG_SI.Style = "text-align: center; white-space: nowrap; "
        Me.txtC2ShikiH_SG_SI.Text = "@@.@"
        Me.txtC2ShikiH_SG_SI.Top = 0.6853272!
        Me.txtC2ShikiH_SG_SI.Width = 0.3449055!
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
        Me.TextBox88.Left = 2.386125!
        Me.TextBox88.Name = "TextBox88"
        Me.TextBox88.Style = "text-align: left; white-space: nowrap; "
        Me.TextBox88.Text = "+ ――――――――――――――"
        Me.TextBox88.Top = 0.6834334!
        Me.TextBox88.Width = 2.044716!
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
        Me.TextBox89.Height = 0.1805556!
        Me.TextBox89.Left = 2.542375!
        Me.TextBox89.Name = "TextBox89"
        Me.TextBox89.Style = "text-align: center; white-space: nowrap; vertical-align: top; "
        Me.TextBox89.Text = "2"
        Me.TextBox89.Top = 0.7929044!
        Me.TextBox89.Width = 1.698282!
        '
        'txtC2ShikiWkSG_SI
        '
        Me.txtC2ShikiWkSG_SI.Border.BottomColor = System.Drawing.Color.Black
        Me.txtC2ShikiWkSG_SI.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtC2ShikiWkSG_SI.Border.LeftColor = System.Drawing.Color.Black
        Me.txtC2ShikiWkSG_SI.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtC2ShikiWkSG_SI.Border.RightColor = System.Drawing.Color.Black
        Me.txtC2ShikiWkSG_SI.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtC2ShikiWkSG_SI.Border.TopColor = System.Drawing.Color.Black
        Me.txtC2ShikiWkSG_SI.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtC2ShikiWkSG_SI.CanGrow = False
        Me.txtC2ShikiWkSG_SI.Height = 0.1968504!
        Me.txtC2ShikiWkSG_SI.Left = 2.542375!
        Me.txtC2ShikiWkSG_SI.Name = "txtC2ShikiWkSG_SI"
        Me.txtC2ShikiWkSG_SI.Style = "text-align: center; white-space: nowrap; vertical-align: bottom; "
        Me.txtC2ShikiWkSG_SI.Text = "@@@"
        Me.txtC2ShikiWkSG_SI.Top = 0.5949861!
        Me.txtC2ShikiWkSG_SI.Width = 0.4055118!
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
        Me.TextBox91.CanGrow = False
        Me.TextBox91.Height = 0.1979167!
        Me.TextBox91.Left = 2.94389!
        Me.TextBox91.Name = "TextBox91"
        Me.TextBox91.Style = "text-align: center; white-space: nowrap; vertical-align: bottom; "
        Me.TextBox91.Text = "×"
        Me.TextBox91.Top = 0.59082!
        Me.TextBox91.Width = 0.1365722!
        '
        'txtC2ShikiL_SG_SI
        '
        Me.txtC2ShikiL_SG_SI.Border.BottomColor = System.Drawing.Color.Black
        Me.txtC2ShikiL_SG_SI.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtC2ShikiL_SG_SI.Border.LeftColor = System.Drawing.Color.Black
        Me.txtC2ShikiL_SG_SI.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtC2ShikiL_SG_SI.Border.RightColor = System.Drawing.Color.Black
        Me.txtC2ShikiL_SG_SI.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtC2ShikiL_SG_SI.Border.TopColor = System.Drawing.Color.Black
        Me.txtC2ShikiL_SG_SI.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtC2ShikiL_SG_SI.CanGrow = False
        Me.txtC2ShikiL_SG_SI.Height = 0.1979167!
        Me.txtC2ShikiL_SG_SI.Left = 3.081201!
        Me.txtC2ShikiL_SG_SI.Name = "txtC2ShikiL_SG_SI"
        Me.txtC2ShikiL_SG_SI.Style = "text-align: center; white-space: nowrap; vertical-align: bottom; "
        Me.txtC2ShikiL_SG_SI.Text = "@@@"
        Me.txtC2ShikiL_SG_SI.Top = 0.5927134!
        Me.txtC2ShikiL_SG_SI.Width = 0.2786176!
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
        Me.TextBox93.Left = 3.364344!
        Me.TextBox93.Name = "TextBox93"
        Me.TextBox93.Style = "text-align: left; white-space: nowrap; vertical-align: bottom; "
        Me.TextBox93.Text = "×10  +"
        Me.TextBox93.Top = 0.5966915!
        Me.TextBox93.Width = 0.4727464!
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
        Me.TextBox94.Height = 0.1140673!
        Me.TextBox94.Left = 3.625603!
        Me.TextBox94.Name = "TextBox94"
        Me.TextBox94.Style = "ddo-char-set: 128; text-align: left; font-size: 3.75pt; white-space: nowrap; vertical-align: bottom; "
        Me.TextBox94.Text = "-2"
        Me.TextBox94.Top = 0.619828!
        Me.TextBox94.Width = 0.1127449!
        '
        'txtC2ShikiPkSG_SI
        '
        Me.txtC2ShikiPkSG_SI.Border.BottomColor = System.Drawing.Color.Black
        Me.txtC2ShikiPkSG_SI.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtC2ShikiPkSG_SI.Border.LeftColor = System.Drawing.Color.Black
        Me.txtC2ShikiPkSG_SI.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtC2ShikiPkSG_SI.Border.RightColor = System.Drawing.Color.Black
        Me.txtC2ShikiPkSG_SI.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtC2ShikiPkSG_SI.Border.TopColor = System.Drawing.Color.Black
        Me.txtC2ShikiPkSG_SI.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtC2ShikiPkSG_SI.CanGrow = False
        Me.txtC2ShikiPkSG_SI.Height = 0.1968504!
        Me.txtC2ShikiPkSG_SI.Left = 3.837091!
        Me.txtC2ShikiPkSG_SI.Name = "txtC2ShikiPkSG_SI"
        Me.txtC2ShikiPkSG_SI.Style = "text-align: center; white-space: nowrap; vertical-align: bottom; "
        Me.txtC2ShikiPkSG_SI.Text = "@@@"
        Me.txtC2ShikiPkSG_SI.Top = 0.5949861!
        Me.txtC2ShikiPkSG_SI.Width = 0.4055118!
        '
        'txtC2ShikiF1SG_SI
        '
        Me.txtC2ShikiF1SG_SI.Border.BottomColor = System.Drawing.Color.Black
        Me.txtC2ShikiF1SG_SI.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtC2ShikiF1SG_SI.Border.LeftColor = System.Drawing.Color.Black
        Me.txtC2ShikiF1SG_SI.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtC2ShikiF1SG_SI.Border.RightColor = System.Drawing.Color.Black
        Me.txtC2ShikiF1SG_SI.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtC2ShikiF1SG_SI.Border.TopColor = System.Drawing.Color.Black
        Me.txtC2ShikiF1SG_SI.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtC2ShikiF1SG_SI.CanGrow = False
        Me.txtC2ShikiF1SG_SI.Height = 0.1979167!
        Me.txtC2ShikiF1SG_SI.Left = 3.049951!
        Me.txtC2ShikiF1SG_SI.Name = "txtC2ShikiF1SG_SI"
        Me.txtC2ShikiF1SG_SI.Style = "text-align: center; white-space: nowrap; "
        Me.txtC2ShikiF1SG_SI.Text = "@@.@"
        Me.txtC2ShikiF1SG_SI.Top = 1.041388!
        Me.txtC2ShikiF1SG_SI.Width = 0.5248297!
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
        Me.TextBox97.Left = 3.574781!
        Me.TextBox97.Name = "TextBox97"
        Me.TextBox97.Style = "text-align: center; white-space: nowrap; "
        Me.TextBox97.Text = "×"
        Me.TextBox97.Top = 1.041388!
        Me.TextBox97.Width = 0.141307!
        '
        'txtC2ShikiCosFai1SG_SI
        '
        Me.txtC2ShikiCosFai1SG_SI.Border.BottomColor = System.Drawing.Color.Black
        Me.txtC2ShikiCosFai1SG_SI.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtC2ShikiCosFai1SG_SI.Border.LeftColor = System.Drawing.Color.Black
        Me.txtC2ShikiCosFai1SG_SI.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtC2ShikiCosFai1SG_SI.Border.RightColor = System.Drawing.Color.Black
        Me.txtC2ShikiCosFai1SG_SI.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtC2ShikiCosFai1SG_SI.Border.TopColor = System.Drawing.Color.Black
        Me.txtC2ShikiCosFai1SG_SI.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtC2ShikiCosFai1SG_SI.CanGrow = False
        Me.txtC2ShikiCosFai1SG_SI.Height = 0.1979167!
        Me.txtC2ShikiCosFai1SG_SI.Left = 3.716089!
        Me.txtC2ShikiCosFai1SG_SI.Name = "txtC2ShikiCosFai1SG_SI"
        Me.txtC2ShikiCosFai1SG_SI.Style = "text-align: center; white-space: nowrap; "
        Me.txtC2ShikiCosFai1SG_SI.Text = "cos(@@.@)"
        Me.txtC2ShikiCosFai1SG_SI.Top = 1.041388!
        Me.txtC2ShikiCosFai1SG_SI.Width = 0.6384661!
        '
        'TextBox99
        '
        Me.TextBox99.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox99.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox99.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox99.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox99.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox99.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox99.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox99.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox99.CanGrow = False
        Me.TextBox99.Height = 0.1979167!
        Me.TextBox99.Left = 4.354555!
        Me.TextBox99.Name = "TextBox99"
        Me.TextBox99.Style = "text-align: center; white-space: nowrap; "
        Me.TextBox99.Text = "+"
        Me.TextBox99.Top = 1.041388!
        Me.TextBox99.Width = 0.141307!
        '
        'txtC2ShikiF2SG_SI
        '
        Me.txtC2ShikiF2SG_SI.Border.BottomColor = System.Drawing.Color.Black
        Me.txtC2ShikiF2SG_SI.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtC2ShikiF2SG_SI.Border.LeftColor = System.Drawing.Color.Black
        Me.txtC2ShikiF2SG_SI.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtC2ShikiF2SG_SI.Border.RightColor = System.Drawing.Color.Black
        Me.txtC2ShikiF2SG_SI.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtC2ShikiF2SG_SI.Border.TopColor = System.Drawing.Color.Black
        Me.txtC2ShikiF2SG_SI.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtC2ShikiF2SG_SI.CanGrow = False
        Me.txtC2ShikiF2SG_SI.Height = 0.1979167!
        Me.txtC2ShikiF2SG_SI.Left = 4.495861!
        Me.txtC2ShikiF2SG_SI.Name = "txtC2ShikiF2SG_SI"
        Me.txtC2ShikiF2SG_SI.Style = "text-align: center; white-space: nowrap; "
        Me.txtC2ShikiF2SG_SI.Text = "@@.@"
        Me.txtC2ShikiF2SG_SI.Top = 1.041388!
        Me.txtC2ShikiF2SG_SI.Width = 0.5248297!
        '
        'TextBox101
        '
        Me.TextBox101.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox101.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox101.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox101.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox101.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox101.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox101.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox101.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox101.CanGrow = False
        Me.TextBox101.Height = 0.1979167!
        Me.TextBox101.Left = 5.02069!
        Me.TextBox101.Name = "TextBox101"
        Me.TextBox101.Style = "text-align: center; white-space: nowrap; "
        Me.TextBox101.Text = "×"
        Me.TextBox101.Top = 1.041388!
        Me.TextBox101.Width = 0.141307!
        '
        'txtC2ShikiCosFai2SG_SI
        '
        Me.txtC2ShikiCosFai2SG_SI.Border.BottomColor = System.Drawing.Color.Black
        Me.txtC2ShikiCosFai2SG_SI.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtC2ShikiCosFai2SG_SI.Border.LeftColor = System.Drawing.Color.Black
        Me.txtC2ShikiCosFai2SG_SI.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtC2ShikiCosFai2SG_SI.Border.RightColor = System.Drawing.Color.Black
        Me.txtC2ShikiCosFai2SG_SI.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtC2ShikiCosFai2SG_SI.Border.TopColor = System.Drawing.Color.Black
        Me.txtC2ShikiCosFai2SG_SI.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtC2ShikiCosFai2SG_SI.CanGrow = False
        Me.txtC2ShikiCosFai2SG_SI.Height = 0.1979167!
        Me.txtC2ShikiCosFai2SG_SI.Left = 5.161997!
        Me.txtC2ShikiCosFai2SG_SI.Name = "txtC2ShikiCosFai2SG_SI"
        Me.txtC2ShikiCosFai2SG_SI.Style = "text-align: center; white-space: nowrap; "
        Me.txtC2ShikiCosFai2SG_SI.Text = "cos(@@.@)"
        Me.txtC2ShikiCosFai2SG_SI.Top = 1.041388!
        Me.txtC2ShikiCosFai2SG_SI.Width = 0.6384661!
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
        Me.TextBox103.Left = 2.908644!
        Me.TextBox103.Name = "TextBox103"
        Me.TextBox103.Style = "text-align: center; white-space: nowrap; "
        Me.TextBox103.Text = "+"
        Me.TextBox103.Top = 1.041388!
        Me.TextBox103.Width = 0.141307!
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
        Me.TextBox104.Left = 0.3937008!
        Me.TextBox104.Name = "TextBox104"
        Me.TextBox104.Style = "white-space: nowrap; "
        Me.TextBox104.Text = "   = "
        Me.TextBox104.Top = 1.299722!
        Me.TextBox104.Width = 0.2833525!
        '
        'txtC2ResultSG_SI
        '
        Me.txtC2ResultSG_SI.Border.BottomColor = System.Drawing.Color.Black
        Me.txtC2ResultSG_SI.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtC2ResultSG_SI.Border.LeftColor = System.Drawing.Color.Black
        Me.txtC2ResultSG_SI.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtC2ResultSG_SI.Border.RightColor = System.Drawing.Color.Black
        Me.txtC2ResultSG_SI.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtC2ResultSG_SI.Border.TopColor = System.Drawing.Color.Black
        Me.txtC2ResultSG_SI.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtC2ResultSG_SI.CanGrow = False
        Me.txtC2ResultSG_SI.Height = 0.1979167!
        Me.txtC2ResultSG_SI.Left = 0.6749508!
        Me.txtC2ResultSG_SI.Name = "txtC2ResultSG_SI"
        Me.txtC2ResultSG_SI.Style = "text-align: left; white-space: nowrap; "
        Me.txtC2ResultSG_SI.Text = "@@ [kN]"
        Me.txtC2ResultSG_SI.Top = 1.299722!
        Me.txtC2ResultSG_SI.Width = 3.048504!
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
        Me.TextBox14.Height = 0.1979167!
        Me.TextBox14.Left = 3.901797!
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Style = ""
        Me.TextBox14.Text = "Wt'：支柱の単位重量"
        Me.TextBox14.Top = 1.650273!
        Me.TextBox14.Width = 2.317401!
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
        Me.TextBox16.Height = 0.1979167!
        Me.TextBox16.Left = 3.901797!
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Style = ""
        Me.TextBox16.Text = "Wk'：笠木の単位重量"
        Me.TextBox16.Top = 2.046106!
        Me.TextBox16.Width = 2.317401!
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
        Me.Line20.Height = 1.181922!
        Me.Line20.Left = 3.847877!
        Me.Line20.LineWeight = 1.0!
        Me.Line20.Name = "Line20"
        Me.Line20.Top = 1.652724!
        Me.Line20.Width = 9.536743E-07!
        Me.Line20.X1 = 3.847877!
        Me.Line20.X2 = 3.847878!
        Me.Line20.Y1 = 1.652724!
        Me.Line20.Y2 = 2.834646!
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
        Me.Line21.Height = 0.02756!
        Me.Line21.Left = 3.84599!
        Me.Line21.LineWeight = 1.0!
        Me.Line21.Name = "Line21"
        Me.Line21.Top = 1.626805!
        Me.Line21.Width = 0.02362394!
        Me.Line21.X1 = 3.84599!
        Me.Line21.X2 = 3.869614!
        Me.Line21.Y1 = 1.654365!
        Me.Line21.Y2 = 1.626805!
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
        Me.Line22.Height = 0.02728009!
        Me.Line22.Left = 3.848781!
        Me.Line22.LineWeight = 1.0!
        Me.Line22.Name = "Line22"
        Me.Line22.Top = 2.843948!
        Me.Line22.Width = 0.02083278!
        Me.Line22.X1 = 3.869614!
        Me.Line22.X2 = 3.848781!
        Me.Line22.Y1 = 2.871228!
        Me.Line22.Y2 = 2.843948!
        '
        'TextBox11
        '
        Me.TextBox11.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox11.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox11.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox11.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox11.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox11.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox11.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox11.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox11.Height = 0.1979167!
        Me.TextBox11.Left = 3.901797!
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Style = ""
        Me.TextBox11.Text = "Pk'：支持器(金車等金物)の重量"
        Me.TextBox11.Top = 2.44131!
        Me.TextBox11.Width = 2.317401!
        '
        'TextBox13
        '
        Me.TextBox13.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox13.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox13.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox13.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox13.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox13.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox13.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox13.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox13.Height = 0.1979167!
        Me.TextBox13.Left = 3.901797!
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Style = ""
        Me.TextBox13.Text = "    (Wt' = Wt×9.81×10  )"
        Me.TextBox13.Top = 1.838709!
        Me.TextBox13.Width = 2.317401!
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
        Me.TextBox15.CanGrow = False
        Me.TextBox15.Height = 0.1140673!
        Me.TextBox15.Left = 5.357833!
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Style = "ddo-char-set: 128; text-align: left; font-size: 3.75pt; white-space: nowrap; vertical-align: bottom; "
        Me.TextBox15.Text = "-3"
        Me.TextBox15.Top = 1.82944!
        Me.TextBox15.Width = 0.1127449!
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
        Me.TextBox4.Height = 0.1979167!
        Me.TextBox4.Left = 3.901797!
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Style = ""
        Me.TextBox4.Text = "    (Wk' = Wk×9.81×10  )"
        Me.TextBox4.Top = 2.243394!
        Me.TextBox4.Width = 2.317401!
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
        Me.TextBox23.Height = 0.1140673!
        Me.TextBox23.Left = 5.357833!
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Style = "ddo-char-set: 128; text-align: left; font-size: 3.75pt; white-space: nowrap; vertical-align: bottom; "
        Me.TextBox23.Text = "-3"
        Me.TextBox23.Top = 2.225273!
        Me.TextBox23.Width = 0.1127449!
        '
        'TextBox5
        '
        Me.TextBox5.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox5.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox5.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox5.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox5.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox5.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox5.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox5.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox5.Height = 0.1979167!
        Me.TextBox5.Left = 3.901797!
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Style = ""
        Me.TextBox5.Text = "    (Pk' = Pk×9.81×10  )"
        Me.TextBox5.Top = 2.638596!
        Me.TextBox5.Width = 2.317401!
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
        Me.TextBox24.Height = 0.1140673!
        Me.TextBox24.Left = 5.357833!
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Style = "ddo-char-set: 128; text-align: left; font-size: 3.75pt; white-space: nowrap; vertical-align: bottom; "
        Me.TextBox24.Text = "-3"
        Me.TextBox24.Top = 2.620476!
        Me.TextBox24.Width = 0.1127449!
        '
        'GroupFooter3
        '
        Me.GroupFooter3.Height = 0.0!
        Me.GroupFooter3.Name = "GroupFooter3"
        Me.GroupFooter3.Visible = False
        '
        'no5_1b_AssyukuOuryokudoCGS
        '
        Me.no5_1b_AssyukuOuryokudoCGS.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.TextBox6, Me.TextBox7, Me.TextBox8, Me.TextBox9, Me.TextBox10, Me.txtShigumaCShiki1SG_CGS, Me.txtShigumaCShikiA_SG_CGS, Me.txtShigumaCResultSG_CGS, Me.txtShigumaCHikakuResultSG_CGS})
        Me.no5_1b_AssyukuOuryokudoCGS.Height = 1.18421!
        Me.no5_1b_AssyukuOuryokudoCGS.Name = "no5_1b_AssyukuOuryokudoCGS"
        '
        'TextBox6
        '
        Me.TextBox6.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox6.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox6.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox6.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox6.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox6.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox6.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox6.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox6.CanGrow = False
        Me.TextBox6.Height = 0.1979167!
        Me.TextBox6.Left = 0.3937008!
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Style = "white-space: nowrap; "
        Me.TextBox6.Text = "b) 圧縮応力度の検討"
        Me.TextBox6.Top = 0.0!
        Me.TextBox6.Width = 2.295138!
        '
        'TextBox7
        '
        Me.TextBox7.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox7.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox7.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox7.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox7.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox7.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox7.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox7.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox7.CanGrow = False
        Me.TextBox7.Height = 0.1979167!
        Me.TextBox7.Left = 0.3937008!
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Style = "white-space: nowrap; "
        Me.TextBox7.Text = "σc = ―――― = ―――――――― ="
        Me.TextBox7.Top = 0.4187501!
        Me.TextBox7.Width = 2.266507!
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
        Me.TextBox8.Left = 0.7906308!
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Style = "text-align: center; white-space: nowrap; vertical-align: bottom; "
        Me.TextBox8.Text = "ω・C"
        Me.TextBox8.Top = 0.3019737!
        Me.TextBox8.Width = 0.4245249!
        '
        'TextBox9
        '
        Me.TextBox9.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox9.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox9.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox9.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox9.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox9.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox9.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox9.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox9.CanGrow = False
        Me.TextBox9.Height = 0.1979167!
        Me.TextBox9.Left = 0.7906308!
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Style = "text-align: center; white-space: nowrap; vertical-align: top; "
        Me.TextBox9.Text = "A"
        Me.TextBox9.Top = 0.5311409!
        Me.TextBox9.Width = 0.4848319!
        '
        'TextBox10
        '
        Me.TextBox10.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox10.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox10.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox10.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox10.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox10.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox10.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox10.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox10.CanGrow = False
        Me.TextBox10.Height = 0.08662282!
        Me.TextBox10.Left = 1.161245!
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Style = "font-size: 5pt; white-space: nowrap; vertical-align: top; "
        Me.TextBox10.Text = "2"
        Me.TextBox10.Top = 0.3995615!
        Me.TextBox10.Width = 0.08333334!
        '
        'txtShigumaCShiki1SG_CGS
        '
        Me.txtShigumaCShiki1SG_CGS.Border.BottomColor = System.Drawing.Color.Black
        Me.txtShigumaCShiki1SG_CGS.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtShigumaCShiki1SG_CGS.Border.LeftColor = System.Drawing.Color.Black
        Me.txtShigumaCShiki1SG_CGS.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtShigumaCShiki1SG_CGS.Border.RightColor = System.Drawing.Color.Black
        Me.txtShigumaCShiki1SG_CGS.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtShigumaCShiki1SG_CGS.Border.TopColor = System.Drawing.Color.Black
        Me.txtShigumaCShiki1SG_CGS.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtShigumaCShiki1SG_CGS.CanGrow = False
        Me.txtShigumaCShiki1SG_CGS.Height = 0.1968504!
        Me.txtShigumaCShiki1SG_CGS.Left = 1.45346!
    End Sub
End Class
