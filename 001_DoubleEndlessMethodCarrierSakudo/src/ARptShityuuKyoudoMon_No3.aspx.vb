Partial Public Class ARptShityuuKyoudoMon_No3
    Inherits DataDynamics.ActiveReports.ActiveReport3

#Region "InitializeComponent"
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        '
        'TextBox68
        '
        Me.TextBox68.Top = 0.5424048!
        Me.TextBox68.Width = 1.646991!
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
        Me.TextBox69.Left = 0.9770339!
        Me.TextBox69.Name = "TextBox69"
        Me.TextBox69.Style = "text-align: center; white-space: nowrap; vertical-align: bottom; "
        Me.TextBox69.Text = "Lk"
        Me.TextBox69.Top = 0.4291666!
        Me.TextBox69.Width = 0.263097!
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
        Me.TextBox70.Left = 0.9770339!
        Me.TextBox70.Name = "TextBox70"
        Me.TextBox70.Style = "text-align: center; white-space: nowrap; vertical-align: top; "
        Me.TextBox70.Text = "rk"
        Me.TextBox70.Top = 0.6270835!
        Me.TextBox70.Width = 0.263097!
        '
        'txtHosonagahiRkSI
        '
        Me.txtHosonagahiRkSI.Border.BottomColor = System.Drawing.Color.Black
        Me.txtHosonagahiRkSI.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtHosonagahiRkSI.Border.LeftColor = System.Drawing.Color.Black
        Me.txtHosonagahiRkSI.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtHosonagahiRkSI.Border.RightColor = System.Drawing.Color.Black
        Me.txtHosonagahiRkSI.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtHosonagahiRkSI.Border.TopColor = System.Drawing.Color.Black
        Me.txtHosonagahiRkSI.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtHosonagahiRkSI.CanGrow = False
        Me.txtHosonagahiRkSI.Height = 0.1979167!
        Me.txtHosonagahiRkSI.Left = 1.442312!
        Me.txtHosonagahiRkSI.Name = "txtHosonagahiRkSI"
        Me.txtHosonagahiRkSI.Style = "text-align: center; white-space: nowrap; vertical-align: top; "
        Me.txtHosonagahiRkSI.Text = "@@@@"
        Me.txtHosonagahiRkSI.Top = 0.6270835!
        Me.txtHosonagahiRkSI.Width = 0.5871711!
        '
        'txtHosonagahiLkSI
        '
        Me.txtHosonagahiLkSI.Border.BottomColor = System.Drawing.Color.Black
        Me.txtHosonagahiLkSI.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtHosonagahiLkSI.Border.LeftColor = System.Drawing.Color.Black
        Me.txtHosonagahiLkSI.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtHosonagahiLkSI.Border.RightColor = System.Drawing.Color.Black
        Me.txtHosonagahiLkSI.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtHosonagahiLkSI.Border.TopColor = System.Drawing.Color.Black
        Me.txtHosonagahiLkSI.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtHosonagahiLkSI.CanGrow = False
        Me.txtHosonagahiLkSI.Height = 0.1979167!
        Me.txtHosonagahiLkSI.Left = 1.442312!
        Me.txtHosonagahiLkSI.Name = "txtHosonagahiLkSI"
        Me.txtHosonagahiLkSI.Style = "text-align: center; white-space: nowrap; vertical-align: bottom; "
        Me.txtHosonagahiLkSI.Text = "@@@@"
        Me.txtHosonagahiLkSI.Top = 0.4291666!
        Me.txtHosonagahiLkSI.Width = 0.5871711!
        '
        'txtHosonagahiResultSI
        '
        Me.txtHosonagahiResultSI.Border.BottomColor = System.Drawing.Color.Black
        Me.txtHosonagahiResultSI.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtHosonagahiResultSI.Border.LeftColor = System.Drawing.Color.Black
        Me.txtHosonagahiResultSI.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtHosonagahiResultSI.Border.RightColor = System.Drawing.Color.Black
        Me.txtHosonagahiResultSI.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtHosonagahiResultSI.Border.TopColor = System.Drawing.Color.Black
        Me.txtHosonagahiResultSI.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtHosonagahiResultSI.CanGrow = False
        Me.txtHosonagahiResultSI.Height = 0.1979167!
        Me.txtHosonagahiResultSI.Left = 2.237542!
        Me.txtHosonagahiResultSI.Name = "txtHosonagahiResultSI"
        Me.txtHosonagahiResultSI.Style = "white-space: nowrap; "
        Me.txtHosonagahiResultSI.Text = "@@@@"
        Me.txtHosonagahiResultSI.Top = 0.5424048!
        Me.txtHosonagahiResultSI.Width = 0.7152779!
        '
        'txtZakutsuResultSI
        '
        Me.txtZakutsuResultSI.Border.BottomColor = System.Drawing.Color.Black
        Me.txtZakutsuResultSI.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtZakutsuResultSI.Border.LeftColor = System.Drawing.Color.Black
        Me.txtZakutsuResultSI.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtZakutsuResultSI.Border.RightColor = System.Drawing.Color.Black
        Me.txtZakutsuResultSI.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtZakutsuResultSI.Border.TopColor = System.Drawing.Color.Black
        Me.txtZakutsuResultSI.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtZakutsuResultSI.CanGrow = False
        Me.txtZakutsuResultSI.Height = 0.1979167!
        Me.txtZakutsuResultSI.Left = 0.3937008!
        Me.txtZakutsuResultSI.Name = "txtZakutsuResultSI"
        Me.txtZakutsuResultSI.Style = "white-space: nowrap; "
        Me.txtZakutsuResultSI.Text = "細長比λk( = {0} )より、座屈係数ωk( = {1} )  ※クレーン構造規格より"
        Me.txtZakutsuResultSI.Top = 0.8778214!
        Me.txtZakutsuResultSI.Width = 6.403934!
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
        Me.TextBox75.Left = 0.3937008!
        Me.TextBox75.Name = "TextBox75"
        Me.TextBox75.Style = "white-space: nowrap; "
        Me.TextBox75.Text = "σk = ωk・―― + ( ―― + ―― )"
        Me.TextBox75.Top = 1.275738!
        Me.TextBox75.Width = 2.254629!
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
        Me.TextBox76.Height = 0.1979167!
        Me.TextBox76.Left = 1.104348!
        Me.TextBox76.Name = "TextBox76"
        Me.TextBox76.Style = "text-align: center; white-space: nowrap; vertical-align: bottom; "
        Me.TextBox76.Text = "Hx"
        Me.TextBox76.Top = 1.173149!
        Me.TextBox76.Width = 0.2457359!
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
        Me.TextBox77.Left = 1.104348!
        Me.TextBox77.Name = "TextBox77"
        Me.TextBox77.Style = "text-align: center; white-space: nowrap; vertical-align: top; "
        Me.TextBox77.Text = "Ak"
        Me.TextBox77.Top = 1.371066!
        Me.TextBox77.Width = 0.2457359!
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
        Me.TextBox78.Height = 0.1979167!
        Me.TextBox78.Left = 1.630969!
        Me.TextBox78.Name = "TextBox78"
        Me.TextBox78.Style = "text-align: left; white-space: nowrap; vertical-align: bottom; "
        Me.TextBox78.Text = " Mv     My"
        Me.TextBox78.Top = 1.173149!
        Me.TextBox78.Width = 0.754995!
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
        Me.TextBox79.Left = 1.630969!
        Me.TextBox79.Name = "TextBox79"
        Me.TextBox79.Style = "text-align: left; white-space: nowrap; vertical-align: top; "
        Me.TextBox79.Text = " Zv     Zy"
        Me.TextBox79.Top = 1.371066!
        Me.TextBox79.Width = 0.754995!
        '
        'txtOmegaKOmegaKSI
        '
        Me.txtOmegaKOmegaKSI.Border.BottomColor = System.Drawing.Color.Black
        Me.txtOmegaKOmegaKSI.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtOmegaKOmegaKSI.Border.LeftColor = System.Drawing.Color.Black
        Me.txtOmegaKOmegaKSI.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtOmegaKOmegaKSI.Border.RightColor = System.Drawing.Color.Black
        Me.txtOmegaKOmegaKSI.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtOmegaKOmegaKSI.Border.TopColor = System.Drawing.Color.Black
        Me.txtOmegaKOmegaKSI.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtOmegaKOmegaKSI.CanGrow = False
        Me.txtOmegaKOmegaKSI.Height = 0.1979167!
        Me.txtOmegaKOmegaKSI.Left = 0.7834063!
        Me.txtOmegaKOmegaKSI.Name = "txtOmegaKOmegaKSI"
        Me.txtOmegaKOmegaKSI.Style = "text-align: center; white-space: nowrap; "
        Me.txtOmegaKOmegaKSI.Text = "@@.@@"
        Me.txtOmegaKOmegaKSI.Top = 1.713238!
        Me.txtOmegaKOmegaKSI.Width = 0.3804465!
        '
        'txtOmegaKResultSI
        '
        Me.txtOmegaKResultSI.Border.BottomColor = System.Drawing.Color.Black
        Me.txtOmegaKResultSI.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtOmegaKResultSI.Border.LeftColor = System.Drawing.Color.Black
        Me.txtOmegaKResultSI.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtOmegaKResultSI.Border.RightColor = System.Drawing.Color.Black
        Me.txtOmegaKResultSI.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtOmegaKResultSI.Border.TopColor = System.Drawing.Color.Black
        Me.txtOmegaKResultSI.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtOmegaKResultSI.CanGrow = False
        Me.txtOmegaKResultSI.Height = 0.1979167!
        Me.txtOmegaKResultSI.Left = 4.307779!
        Me.txtOmegaKResultSI.Name = "txtOmegaKResultSI"
        Me.txtOmegaKResultSI.Style = "white-space: nowrap; "
        Me.txtOmegaKResultSI.Text = "{0} [N/mm²]"
        Me.txtOmegaKResultSI.Top = 1.713238!
        Me.txtOmegaKResultSI.Width = 2.109953!
        '
        'txtOmegaKHxSI
        '
        Me.txtOmegaKHxSI.Border.BottomColor = System.Drawing.Color.Black
        Me.txtOmegaKHxSI.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtOmegaKHxSI.Border.LeftColor = System.Drawing.Color.Black
        Me.txtOmegaKHxSI.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtOmegaKHxSI.Border.RightColor = System.Drawing.Color.Black
        Me.txtOmegaKHxSI.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtOmegaKHxSI.Border.TopColor = System.Drawing.Color.Black
        Me.txtOmegaKHxSI.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtOmegaKHxSI.CanGrow = False
        Me.txtOmegaKHxSI.Height = 0.1979167!
        Me.txtOmegaKHxSI.Left = 1.370553!
        Me.txtOmegaKHxSI.Name = "txtOmegaKHxSI"
        Me.txtOmegaKHxSI.Style = "text-align: center; white-space: nowrap; vertical-align: bottom; "
        Me.txtOmegaKHxSI.Text = "@@@@"
        Me.txtOmegaKHxSI.Top = 1.605599!
        Me.txtOmegaKHxSI.Width = 0.4887914!
        '
        'txtOmegaKAkSI
        '
        Me.txtOmegaKAkSI.Border.BottomColor = System.Drawing.Color.Black
        Me.txtOmegaKAkSI.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtOmegaKAkSI.Border.LeftColor = System.Drawing.Color.Black
        Me.txtOmegaKAkSI.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtOmegaKAkSI.Border.RightColor = System.Drawing.Color.Black
        Me.txtOmegaKAkSI.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtOmegaKAkSI.Border.TopColor = System.Drawing.Color.Black
        Me.txtOmegaKAkSI.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtOmegaKAkSI.CanGrow = False
        Me.txtOmegaKAkSI.Height = 0.1979167!
        Me.txtOmegaKAkSI.Left = 1.370553!
        Me.txtOmegaKAkSI.Name = "txtOmegaKAkSI"
        Me.txtOmegaKAkSI.Style = "text-align: center; white-space: nowrap; vertical-align: top; "
        Me.txtOmegaKAkSI.Text = "@@@@"
        Me.txtOmegaKAkSI.Top = 1.803516!
        Me.txtOmegaKAkSI.Width = 0.4887914!
        '
        'txtOmegaKMvSI
        '
        Me.txtOmegaKMvSI.Border.BottomColor = System.Drawing.Color.Black
        Me.txtOmegaKMvSI.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtOmegaKMvSI.Border.LeftColor = System.Drawing.Color.Black
        Me.txtOmegaKMvSI.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtOmegaKMvSI.Border.RightColor = System.Drawing.Color.Black
        Me.txtOmegaKMvSI.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtOmegaKMvSI.Border.TopColor = System.Drawing.Color.Black
        Me.txtOmegaKMvSI.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtOmegaKMvSI.CanGrow = False
        Me.txtOmegaKMvSI.Height = 0.1979167!
        Me.txtOmegaKMvSI.Left = 2.493239!
        Me.txtOmegaKMvSI.Name = "txtOmegaKMvSI"
        Me.txtOmegaKMvSI.Style = "text-align: center; white-space: nowrap; vertical-align: bottom; "
        Me.txtOmegaKMvSI.Text = "@@@@"
        Me.txtOmegaKMvSI.Top = 1.605599!
        Me.txtOmegaKMvSI.Width = 0.4887914!
        '
        'txtOmegaKZvSI
        '
        Me.txtOmegaKZvSI.Border.BottomColor = System.Drawing.Color.Black
        Me.txtOmegaKZvSI.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtOmegaKZvSI.Border.LeftColor = System.Drawing.Color.Black
        Me.txtOmegaKZvSI.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtOmegaKZvSI.Border.RightColor = System.Drawing.Color.Black
        Me.txtOmegaKZvSI.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtOmegaKZvSI.Border.TopColor = System.Drawing.Color.Black
        Me.txtOmegaKZvSI.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtOmegaKZvSI.CanGrow = False
        Me.txtOmegaKZvSI.Height = 0.1979167!
        Me.txtOmegaKZvSI.Left = 2.493239!
        Me.txtOmegaKZvSI.Name = "txtOmegaKZvSI"
        Me.txtOmegaKZvSI.Style = "text-align: center; white-space: nowrap; vertical-align: top; "
        Me.txtOmegaKZvSI.Text = "@@@@"
        Me.txtOmegaKZvSI.Top = 1.803516!
        Me.txtOmegaKZvSI.Width = 0.4887914!
        '
        'txtOmegaKMySI
        '
        Me.txtOmegaKMySI.Border.BottomColor = System.Drawing.Color.Black
        Me.txtOmegaKMySI.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtOmegaKMySI.Border.LeftColor = System.Drawing.Color.Black
        Me.txtOmegaKMySI.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtOmegaKMySI.Border.RightColor = System.Drawing.Color.Black
        Me.txtOmegaKMySI.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtOmegaKMySI.Border.TopColor = System.Drawing.Color.Black
        Me.txtOmegaKMySI.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtOmegaKMySI.CanGrow = False
        Me.txtOmegaKMySI.Height = 0.1979167!
        Me.txtOmegaKMySI.Left = 3.181896!
        Me.txtOmegaKMySI.Name = "txtOmegaKMySI"
        Me.txtOmegaKMySI.Style = "text-align: center; white-space: nowrap; vertical-align: bottom; "
        Me.txtOmegaKMySI.Text = "@@@@"
        Me.txtOmegaKMySI.Top = 1.605599!
        Me.txtOmegaKMySI.Width = 0.4887914!
        '
        'txtOmegaKZySI
        '
        Me.txtOmegaKZySI.Border.BottomColor = System.Drawing.Color.Black
        Me.txtOmegaKZySI.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtOmegaKZySI.Border.LeftColor = System.Drawing.Color.Black
        Me.txtOmegaKZySI.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtOmegaKZySI.Border.RightColor = System.Drawing.Color.Black
        Me.txtOmegaKZySI.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtOmegaKZySI.Border.TopColor = System.Drawing.Color.Black
        Me.txtOmegaKZySI.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtOmegaKZySI.CanGrow = False
        Me.txtOmegaKZySI.Height = 0.1979167!
        Me.txtOmegaKZySI.Left = 3.181896!
        Me.txtOmegaKZySI.Name = "txtOmegaKZySI"
        Me.txtOmegaKZySI.Style = "text-align: center; white-space: nowrap; vertical-align: top; "
        Me.txtOmegaKZySI.Text = "@@@@"
        Me.txtOmegaKZySI.Top = 1.803516!
        Me.txtOmegaKZySI.Width = 0.4887914!
        '
        'txtOmegaKHikakuResultSI
        '
        Me.txtOmegaKHikakuResultSI.Border.BottomColor = System.Drawing.Color.Black
        Me.txtOmegaKHikakuResultSI.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtOmegaKHikakuResultSI.Border.LeftColor = System.Drawing.Color.Black
        Me.txtOmegaKHikakuResultSI.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtOmegaKHikakuResultSI.Border.RightColor = System.Drawing.Color.Black
        Me.txtOmegaKHikakuResultSI.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtOmegaKHikakuResultSI.Border.TopColor = System.Drawing.Color.Black
        Me.txtOmegaKHikakuResultSI.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtOmegaKHikakuResultSI.CanGrow = False
        Me.txtOmegaKHikakuResultSI.Height = 0.1979167!
        Me.txtOmegaKHikakuResultSI.Left = 0.3937008!
        Me.txtOmegaKHikakuResultSI.Name = "txtOmegaKHikakuResultSI"
        Me.txtOmegaKHikakuResultSI.Style = "white-space: nowrap; "
        Me.txtOmegaKHikakuResultSI.Text = "∴ σk( = {0} [N/mm²] ) < σka( = {1} [N/mm²]) ・・・・・ OK"
        Me.txtOmegaKHikakuResultSI.Top = 2.100739!
        Me.txtOmegaKHikakuResultSI.Width = 6.502315!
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
        Me.TextBox6.Left = 1.163853!
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Style = "white-space: nowrap; "
        Me.TextBox6.Text = "× ―――― ×10 + ( ―――― + ―――― )×10³ ="
        Me.TextBox6.Top = 1.713238!
        Me.TextBox6.Width = 3.143926!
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
        Me.TextBox10.Height = 0.1979167!
        Me.TextBox10.Left = 0.6419303!
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Style = "white-space: nowrap; "
        Me.TextBox10.Text = "="
        Me.TextBox10.Top = 1.713238!
        Me.TextBox10.Width = 0.1414759!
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
        Me.TextBox18.Height = 0.1979167!
        Me.TextBox18.Left = 3.599018!
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Style = ""
        Me.TextBox18.Text = "rk：(ix、iy)における最小値"
        Me.TextBox18.Top = 2.395898!
        Me.TextBox18.Width = 2.348039!
        '
        'TextBox19
        '
        Me.TextBox19.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox19.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox19.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox19.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox19.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox19.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox19.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox19.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox19.Height = 0.1979167!
        Me.TextBox19.Left = 3.599018!
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Style = ""
        Me.TextBox19.Text = "Hx：作業時の水平横荷重"
        Me.TextBox19.Top = 2.593814!
        Me.TextBox19.Width = 2.348039!
        '
        'Line23
        '
        Me.Line23.Border.BottomColor = System.Drawing.Color.Black
        Me.Line23.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line23.Border.LeftColor = System.Drawing.Color.Black
        Me.Line23.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line23.Border.RightColor = System.Drawing.Color.Black
        Me.Line23.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line23.Border.TopColor = System.Drawing.Color.Black
        Me.Line23.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line23.Height = 0.4032149!
        Me.Line23.Left = 3.545097!
        Me.Line23.LineWeight = 1.0!
        Me.Line23.Name = "Line23"
        Me.Line23.Top = 2.398349!
        Me.Line23.Width = 0.0!
        Me.Line23.X1 = 3.545097!
        Me.Line23.X2 = 3.545097!
        Me.Line23.Y1 = 2.398349!
        Me.Line23.Y2 = 2.801564!
        '
        'Line24
        '
        Me.Line24.Border.BottomColor = System.Drawing.Color.Black
        Me.Line24.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line24.Border.LeftColor = System.Drawing.Color.Black
        Me.Line24.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line24.Border.RightColor = System.Drawing.Color.Black
        Me.Line24.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line24.Border.TopColor = System.Drawing.Color.Black
        Me.Line24.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line24.Height = 0.0275588!
        Me.Line24.Left = 3.54321!
        Me.Line24.LineWeight = 1.0!
        Me.Line24.Name = "Line24"
        Me.Line24.Top = 2.37243!
        Me.Line24.Width = 0.02362299!
        Me.Line24.X1 = 3.54321!
        Me.Line24.X2 = 3.566833!
        Me.Line24.Y1 = 2.399989!
        Me.Line24.Y2 = 2.37243!
        '
        'Line25
        '
        Me.Line25.Border.BottomColor = System.Drawing.Color.Black
        Me.Line25.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line25.Border.LeftColor = System.Drawing.Color.Black
        Me.Line25.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line25.Border.RightColor = System.Drawing.Color.Black
        Me.Line25.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line25.Border.TopColor = System.Drawing.Color.Black
        Me.Line25.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line25.Height = 0.0272789!
        Me.Line25.Left = 3.546!
        Me.Line25.LineWeight = 1.0!
        Me.Line25.Name = "Line25"
        Me.Line25.Top = 2.797907!
        Me.Line25.Width = 0.02083302!
        Me.Line25.X1 = 3.566833!
        Me.Line25.X2 = 3.546!
        Me.Line25.Y1 = 2.825186!
        Me.Line25.Y2 = 2.797907!
        '
        'GroupFooter5
        '
        Me.GroupFooter5.Height = 0.0!
        Me.GroupFooter5.Name = "GroupFooter5"
        Me.GroupFooter5.Visible = False
        '
        'no3_2_MageMomentCGS
        '
        Me.no3_2_MageMomentCGS.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.TextBox20, Me.txtMvResultCGS, Me.txtMyResultCGS})
        Me.no3_2_MageMomentCGS.Height = 0.8854167!
        Me.no3_2_MageMomentCGS.Name = "no3_2_MageMomentCGS"
        '
        'TextBox20
        '
        Me.TextBox20.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox20.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox20.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox20.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox20.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox20.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox20.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox20.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox20.CanGrow = False
        Me.TextBox20.Height = 0.1979167!
        Me.TextBox20.Left = 0.1968504!
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Style = "white-space: nowrap; "
        Me.TextBox20.Text = "(2) 曲げモーメント"
        Me.TextBox20.Top = 0.0!
        Me.TextBox20.Width = 1.90625!
        '
        'txtMvResultCGS
        '
        Me.txtMvResultCGS.Border.BottomColor = System.Drawing.Color.Black
        Me.txtMvResultCGS.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtMvResultCGS.Border.LeftColor = System.Drawing.Color.Black
        Me.txtMvResultCGS.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtMvResultCGS.Border.RightColor = System.Drawing.Color.Black
        Me.txtMvResultCGS.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtMvResultCGS.Border.TopColor = System.Drawing.Color.Black
        Me.txtMvResultCGS.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtMvResultCGS.CanGrow = False
        Me.txtMvResultCGS.Height = 0.1979167!
        Me.txtMvResultCGS.Left = 0.3937007!
        Me.txtMvResultCGS.Name = "txtMvResultCGS"
        Me.txtMvResultCGS.Style = "white-space: nowrap; "
        Me.txtMvResultCGS.Text = "Mv = Rv・{0} = {1}×{2} = {3} [{4}]"
        Me.txtMvResultCGS.Top = 0.2729168!
        Me.txtMvResultCGS.Width = 5.333333!
        '
        'txtMyResultCGS
        '
        Me.txtMyResultCGS.Border.BottomColor = System.Drawing.Color.Black
        Me.txtMyResultCGS.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtMyResultCGS.Border.LeftColor = System.Drawing.Color.Black
        Me.txtMyResultCGS.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtMyResultCGS.Border.RightColor = System.Drawing.Color.Black
        Me.txtMyResultCGS.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtMyResultCGS.Border.TopColor = System.Drawing.Color.Black
        Me.txtMyResultCGS.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtMyResultCGS.CanGrow = False
        Me.txtMyResultCGS.Height = 0.1979167!
        Me.txtMyResultCGS.Left = 0.3937007!
        Me.txtMyResultCGS.Name = "txtMyResultCGS"
        Me.txtMyResultCGS.Style = "white-space: nowrap; "
        Me.txtMyResultCGS.Text = "My = Ry・{0} = {1}×{2} = {3} [{4}]"
        Me.txtMyResultCGS.Top = 0.4708328!
        Me.txtMyResultCGS.Width = 5.333333!
        '
        'GroupFooter6
        '
        Me.GroupFooter6.Height = 0.0!
        Me.GroupFooter6.Name = "GroupFooter6"
        Me.GroupFooter6.Visible = False
        '
        'no3_2_MageMomentSI
        '
        Me.no3_2_MageMomentSI.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.TextBox29, Me.txtMvShiki1_SI, Me.txtMyShiki1_SI, Me.txtMvShikiRv_SI, Me.txtMyShikiRy_SI, Me.TextBox37, Me.TextBox38, Me.txtMvShikiA_SI, Me.txtMyShikiA_SI, Me.TextBox45, Me.TextBox46, Me.TextBox47, Me.TextBox48, Me.TextBox54, Me.TextBox55, Me.TextBox56, Me.TextBox57, Me.txtMvResult_SI, Me.txtMyResult_SI})
        Me.no3_2_MageMomentSI.Height = 0.8552631!
        Me.no3_2_MageMomentSI.Name = "no3_2_MageMomentSI"
        '
        'TextBox29
        '
        Me.TextBox29.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox29.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox29.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox29.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox29.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox29.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox29.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox29.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox29.CanGrow = False
        Me.TextBox29.Height = 0.1979167!
        Me.TextBox29.Left = 0.1968504!
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.Style = "white-space: nowrap; "
        Me.TextBox29.Text = "(2) 曲げモーメント"
        Me.TextBox29.Top = 0.0!
        Me.TextBox29.Width = 1.90625!
        '
        'txtMvShiki1_SI
        '
        Me.txtMvShiki1_SI.Border.BottomColor = System.Drawing.Color.Black
        Me.txtMvShiki1_SI.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtMvShiki1_SI.Border.LeftColor = System.Drawing.Color.Black
        Me.txtMvShiki1_SI.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtMvShiki1_SI.Border.RightColor = System.Drawing.Color.Black
        Me.txtMvShiki1_SI.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtMvShiki1_SI.Border.TopColor = System.Drawing.Color.Black
        Me.txtMvShiki1_SI.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtMvShiki1_SI.CanGrow = False
        Me.txtMvShiki1_SI.Height = 0.1979167!
        Me.txtMvShiki1_SI.Left = 0.3937007!
        Me.txtMvShiki1_SI.Name = "txtMvShiki1_SI"
        Me.txtMvShiki1_SI.Style = "white-space: nowrap; "
        Me.txtMvShiki1_SI.Text = "Mv = Rv・{0} ="
        Me.txtMvShiki1_SI.Top = 0.2749995!
        Me.txtMvShiki1_SI.Width = 0.9479163!
        '
        'txtMyShiki1_SI
        '
        Me.txtMyShiki1_SI.Border.BottomColor = System.Drawing.Color.Black
        Me.txtMyShiki1_SI.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtMyShiki1_SI.Border.LeftColor = System.Drawing.Color.Black
        Me.txtMyShiki1_SI.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtMyShiki1_SI.Border.RightColor = System.Drawing.Color.Black
        Me.txtMyShiki1_SI.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtMyShiki1_SI.Border.TopColor = System.Drawing.Color.Black
        Me.txtMyShiki1_SI.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtMyShiki1_SI.CanGrow = False
        Me.txtMyShiki1_SI.Height = 0.1979167!
        Me.txtMyShiki1_SI.Left = 0.3937007!
        Me.txtMyShiki1_SI.Name = "txtMyShiki1_SI"
        Me.txtMyShiki1_SI.Style = "white-space: nowrap; "
        Me.txtMyShiki1_SI.Text = "My = Ry・{0} ="
        Me.txtMyShiki1_SI.Top = 0.4729155!
        Me.txtMyShiki1_SI.Width = 0.9479163!
        '
        'txtMvShikiRv_SI
        '
        Me.txtMvShikiRv_SI.Border.BottomColor = System.Drawing.Color.Black
        Me.txtMvShikiRv_SI.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtMvShikiRv_SI.Border.LeftColor = System.Drawing.Color.Black
        Me.txtMvShikiRv_SI.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtMvShikiRv_SI.Border.RightColor = System.Drawing.Color.Black
        Me.txtMvShikiRv_SI.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtMvShikiRv_SI.Border.TopColor = System.Drawing.Color.Black
        Me.txtMvShikiRv_SI.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtMvShikiRv_SI.CanGrow = False
        Me.txtMvShikiRv_SI.Height = 0.1979167!
        Me.txtMvShikiRv_SI.Left = 1.341617!
        Me.txtMvShikiRv_SI.Name = "txtMvShikiRv_SI"
        Me.txtMvShikiRv_SI.Style = "text-align: center; white-space: nowrap; "
        Me.txtMvShikiRv_SI.Text = "@@@@"
        Me.txtMvShikiRv_SI.Top = 0.2749995!
        Me.txtMvShikiRv_SI.Width = 0.5416663!
        '
        'txtMyShikiRy_SI
        '
        Me.txtMyShikiRy_SI.Border.BottomColor = System.Drawing.Color.Black
        Me.txtMyShikiRy_SI.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtMyShikiRy_SI.Border.LeftColor = System.Drawing.Color.Black
        Me.txtMyShikiRy_SI.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtMyShikiRy_SI.Border.RightColor = System.Drawing.Color.Black
        Me.txtMyShikiRy_SI.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtMyShikiRy_SI.Border.TopColor = System.Drawing.Color.Black
        Me.txtMyShikiRy_SI.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtMyShikiRy_SI.CanGrow = False
        Me.txtMyShikiRy_SI.Height = 0.1979167!
        Me.txtMyShikiRy_SI.Left = 1.341617!
        Me.txtMyShikiRy_SI.Name = "txtMyShikiRy_SI"
        Me.txtMyShikiRy_SI.Style = "text-align: center; white-space: nowrap; "
        Me.txtMyShikiRy_SI.Text = "@@@@"
        Me.txtMyShikiRy_SI.Top = 0.4729155!
        Me.txtMyShikiRy_SI.Width = 0.5416663!
        '
        'TextBox37
        '
        Me.TextBox37.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox37.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox37.Border.LeftColor = System.Drawing.Color.Black
    End Sub
#End Region

End Class
