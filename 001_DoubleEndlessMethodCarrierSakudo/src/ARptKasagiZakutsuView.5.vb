Partial Public Class ARptKasagiZakutsuView
    Inherits DataDynamics.ActiveReports.ActiveReport3


    'メモ：以下のプロシージャは ActiveReports デザイナで必要です。
    'デザイナを使って変更できます。コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()
        Me.txt148.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt148.Height = 0.1979167!
        Me.txt148.Left = 5.402682!
        Me.txt148.Name = "txt148"
        Me.txt148.Style = "text-align: center; "
        Me.txt148.Text = "3.83"
        Me.txt148.Top = 5.260417!
        Me.txt148.Width = 0.53125!
        '
        'txt150
        '
        Me.txt150.Border.BottomColor = System.Drawing.Color.Black
        Me.txt150.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txt150.Border.LeftColor = System.Drawing.Color.Black
        Me.txt150.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt150.Border.RightColor = System.Drawing.Color.Black
        Me.txt150.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt150.Border.TopColor = System.Drawing.Color.Black
        Me.txt150.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt150.Height = 0.1979167!
        Me.txt150.Left = 1.152682!
        Me.txt150.Name = "txt150"
        Me.txt150.Style = "text-align: center; "
        Me.txt150.Text = "3.93"
        Me.txt150.Top = 5.458333!
        Me.txt150.Width = 0.53125!
        '
        'txt159
        '
        Me.txt159.Border.BottomColor = System.Drawing.Color.Black
        Me.txt159.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txt159.Border.LeftColor = System.Drawing.Color.Black
        Me.txt159.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt159.Border.RightColor = System.Drawing.Color.Black
        Me.txt159.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt159.Border.TopColor = System.Drawing.Color.Black
        Me.txt159.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt159.Height = 0.1979167!
        Me.txt159.Left = 5.933932!
        Me.txt159.Name = "txt159"
        Me.txt159.Style = "text-align: center; "
        Me.txt159.Text = "4.42"
        Me.txt159.Top = 5.458333!
        Me.txt159.Width = 0.53125!
        '
        'txt151
        '
        Me.txt151.Border.BottomColor = System.Drawing.Color.Black
        Me.txt151.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txt151.Border.LeftColor = System.Drawing.Color.Black
        Me.txt151.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt151.Border.RightColor = System.Drawing.Color.Black
        Me.txt151.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt151.Border.TopColor = System.Drawing.Color.Black
        Me.txt151.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt151.Height = 0.1979167!
        Me.txt151.Left = 1.683932!
        Me.txt151.Name = "txt151"
        Me.txt151.Style = "text-align: center; "
        Me.txt151.Text = "3.98"
        Me.txt151.Top = 5.458333!
        Me.txt151.Width = 0.53125!
        '
        'txt152
        '
        Me.txt152.Border.BottomColor = System.Drawing.Color.Black
        Me.txt152.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txt152.Border.LeftColor = System.Drawing.Color.Black
        Me.txt152.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt152.Border.RightColor = System.Drawing.Color.Black
        Me.txt152.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt152.Border.TopColor = System.Drawing.Color.Black
        Me.txt152.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt152.Height = 0.1979167!
        Me.txt152.Left = 2.215182!
        Me.txt152.Name = "txt152"
        Me.txt152.Style = "text-align: center; "
        Me.txt152.Text = "4.03"
        Me.txt152.Top = 5.458333!
        Me.txt152.Width = 0.53125!
        '
        'txt153
        '
        Me.txt153.Border.BottomColor = System.Drawing.Color.Black
        Me.txt153.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txt153.Border.LeftColor = System.Drawing.Color.Black
        Me.txt153.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt153.Border.RightColor = System.Drawing.Color.Black
        Me.txt153.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt153.Border.TopColor = System.Drawing.Color.Black
        Me.txt153.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt153.Height = 0.1979167!
        Me.txt153.Left = 2.746432!
        Me.txt153.Name = "txt153"
        Me.txt153.Style = "text-align: center; "
        Me.txt153.Text = "4.09"
        Me.txt153.Top = 5.458333!
        Me.txt153.Width = 0.53125!
        '
        'txt154
        '
        Me.txt154.Border.BottomColor = System.Drawing.Color.Black
        Me.txt154.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txt154.Border.LeftColor = System.Drawing.Color.Black
        Me.txt154.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt154.Border.RightColor = System.Drawing.Color.Black
        Me.txt154.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt154.Border.TopColor = System.Drawing.Color.Black
        Me.txt154.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt154.Height = 0.1979167!
        Me.txt154.Left = 3.277682!
        Me.txt154.Name = "txt154"
        Me.txt154.Style = "text-align: center; "
        Me.txt154.Text = "4.14"
        Me.txt154.Top = 5.458333!
        Me.txt154.Width = 0.53125!
        '
        'txt155
        '
        Me.txt155.Border.BottomColor = System.Drawing.Color.Black
        Me.txt155.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txt155.Border.LeftColor = System.Drawing.Color.Black
        Me.txt155.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt155.Border.RightColor = System.Drawing.Color.Black
        Me.txt155.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt155.Border.TopColor = System.Drawing.Color.Black
        Me.txt155.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt155.Height = 0.1979167!
        Me.txt155.Left = 3.808932!
        Me.txt155.Name = "txt155"
        Me.txt155.Style = "text-align: center; "
        Me.txt155.Text = "4.20"
        Me.txt155.Top = 5.458333!
        Me.txt155.Width = 0.53125!
        '
        'txt156
        '
        Me.txt156.Border.BottomColor = System.Drawing.Color.Black
        Me.txt156.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txt156.Border.LeftColor = System.Drawing.Color.Black
        Me.txt156.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt156.Border.RightColor = System.Drawing.Color.Black
        Me.txt156.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt156.Border.TopColor = System.Drawing.Color.Black
        Me.txt156.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt156.Height = 0.1979167!
        Me.txt156.Left = 4.340182!
        Me.txt156.Name = "txt156"
        Me.txt156.Style = "text-align: center; "
        Me.txt156.Text = "4.25"
        Me.txt156.Top = 5.458333!
        Me.txt156.Width = 0.53125!
        '
        'txt157
        '
        Me.txt157.Border.BottomColor = System.Drawing.Color.Black
        Me.txt157.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txt157.Border.LeftColor = System.Drawing.Color.Black
        Me.txt157.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt157.Border.RightColor = System.Drawing.Color.Black
        Me.txt157.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt157.Border.TopColor = System.Drawing.Color.Black
        Me.txt157.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt157.Height = 0.1979167!
        Me.txt157.Left = 4.871432!
        Me.txt157.Name = "txt157"
        Me.txt157.Style = "text-align: center; "
        Me.txt157.Text = "4.30"
        Me.txt157.Top = 5.458333!
        Me.txt157.Width = 0.53125!
        '
        'txt158
        '
        Me.txt158.Border.BottomColor = System.Drawing.Color.Black
        Me.txt158.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txt158.Border.LeftColor = System.Drawing.Color.Black
        Me.txt158.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt158.Border.RightColor = System.Drawing.Color.Black
        Me.txt158.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt158.Border.TopColor = System.Drawing.Color.Black
        Me.txt158.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt158.Height = 0.1979167!
        Me.txt158.Left = 5.402682!
        Me.txt158.Name = "txt158"
        Me.txt158.Style = "text-align: center; "
        Me.txt158.Text = "4.36"
        Me.txt158.Top = 5.458333!
        Me.txt158.Width = 0.53125!
        '
        'txt160
        '
        Me.txt160.Border.BottomColor = System.Drawing.Color.Black
        Me.txt160.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txt160.Border.LeftColor = System.Drawing.Color.Black
        Me.txt160.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt160.Border.RightColor = System.Drawing.Color.Black
        Me.txt160.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt160.Border.TopColor = System.Drawing.Color.Black
        Me.txt160.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt160.Height = 0.1979167!
        Me.txt160.Left = 1.152682!
        Me.txt160.Name = "txt160"
        Me.txt160.Style = "text-align: center; "
        Me.txt160.Text = "4.47"
        Me.txt160.Top = 5.656249!
        Me.txt160.Width = 0.53125!
        '
        'txt169
        '
        Me.txt169.Border.BottomColor = System.Drawing.Color.Black
        Me.txt169.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txt169.Border.LeftColor = System.Drawing.Color.Black
        Me.txt169.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt169.Border.RightColor = System.Drawing.Color.Black
        Me.txt169.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt169.Border.TopColor = System.Drawing.Color.Black
        Me.txt169.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt169.Height = 0.1979167!
        Me.txt169.Left = 5.933932!
        Me.txt169.Name = "txt169"
        Me.txt169.Style = "text-align: center; "
        Me.txt169.Text = "4.99"
        Me.txt169.Top = 5.656249!
        Me.txt169.Width = 0.53125!
        '
        'txt161
        '
        Me.txt161.Border.BottomColor = System.Drawing.Color.Black
        Me.txt161.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txt161.Border.LeftColor = System.Drawing.Color.Black
        Me.txt161.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt161.Border.RightColor = System.Drawing.Color.Black
        Me.txt161.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt161.Border.TopColor = System.Drawing.Color.Black
        Me.txt161.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt161.Height = 0.1979167!
        Me.txt161.Left = 1.683932!
        Me.txt161.Name = "txt161"
        Me.txt161.Style = "text-align: center; "
        Me.txt161.Text = "4.53"
        Me.txt161.Top = 5.656249!
        Me.txt161.Width = 0.53125!
        '
        'txt162
        '
        Me.txt162.Border.BottomColor = System.Drawing.Color.Black
        Me.txt162.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txt162.Border.LeftColor = System.Drawing.Color.Black
        Me.txt162.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt162.Border.RightColor = System.Drawing.Color.Black
        Me.txt162.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt162.Border.TopColor = System.Drawing.Color.Black
        Me.txt162.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt162.Height = 0.1979167!
        Me.txt162.Left = 2.215182!
        Me.txt162.Name = "txt162"
        Me.txt162.Style = "text-align: center; "
        Me.txt162.Text = "4.58"
        Me.txt162.Top = 5.656249!
        Me.txt162.Width = 0.53125!
        '
        'txt163
        '
        Me.txt163.Border.BottomColor = System.Drawing.Color.Black
        Me.txt163.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txt163.Border.LeftColor = System.Drawing.Color.Black
        Me.txt163.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt163.Border.RightColor = System.Drawing.Color.Black
        Me.txt163.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt163.Border.TopColor = System.Drawing.Color.Black
        Me.txt163.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt163.Height = 0.1979167!
        Me.txt163.Left = 2.746432!
        Me.txt163.Name = "txt163"
        Me.txt163.Style = "text-align: center; "
        Me.txt163.Text = "4.64"
        Me.txt163.Top = 5.656249!
        Me.txt163.Width = 0.53125!
        '
        'txt164
        '
        Me.txt164.Border.BottomColor = System.Drawing.Color.Black
        Me.txt164.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txt164.Border.LeftColor = System.Drawing.Color.Black
        Me.txt164.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt164.Border.RightColor = System.Drawing.Color.Black
        Me.txt164.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt164.Border.TopColor = System.Drawing.Color.Black
        Me.txt164.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt164.Height = 0.1979167!
        Me.txt164.Left = 3.277682!
        Me.txt164.Name = "txt164"
        Me.txt164.Style = "text-align: center; "
        Me.txt164.Text = "4.70"
        Me.txt164.Top = 5.656249!
        Me.txt164.Width = 0.53125!
        '
        'txt165
        '
        Me.txt165.Border.BottomColor = System.Drawing.Color.Black
        Me.txt165.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txt165.Border.LeftColor = System.Drawing.Color.Black
        Me.txt165.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt165.Border.RightColor = System.Drawing.Color.Black
        Me.txt165.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt165.Border.TopColor = System.Drawing.Color.Black
        Me.txt165.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt165.Height = 0.1979167!
        Me.txt165.Left = 3.808932!
        Me.txt165.Name = "txt165"
        Me.txt165.Style = "text-align: center; "
        Me.txt165.Text = "4.75"
        Me.txt165.Top = 5.656249!
        Me.txt165.Width = 0.53125!
        '
        'txt166
        '
        Me.txt166.Border.BottomColor = System.Drawing.Color.Black
        Me.txt166.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txt166.Border.LeftColor = System.Drawing.Color.Black
        Me.txt166.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt166.Border.RightColor = System.Drawing.Color.Black
        Me.txt166.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt166.Border.TopColor = System.Drawing.Color.Black
        Me.txt166.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt166.Height = 0.1979167!
        Me.txt166.Left = 4.340182!
        Me.txt166.Name = "txt166"
        Me.txt166.Style = "text-align: center; "
        Me.txt166.Text = "4.81"
        Me.txt166.Top = 5.656249!
        Me.txt166.Width = 0.53125!
        '
        'txt167
        '
        Me.txt167.Border.BottomColor = System.Drawing.Color.Black
        Me.txt167.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txt167.Border.LeftColor = System.Drawing.Color.Black
        Me.txt167.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt167.Border.RightColor = System.Drawing.Color.Black
        Me.txt167.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt167.Border.TopColor = System.Drawing.Color.Black
        Me.txt167.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt167.Height = 0.1979167!
        Me.txt167.Left = 4.871432!
        Me.txt167.Name = "txt167"
        Me.txt167.Style = "text-align: center; "
        Me.txt167.Text = "4.87"
        Me.txt167.Top = 5.656249!
        Me.txt167.Width = 0.53125!
        '
        'txt168
        '
        Me.txt168.Border.BottomColor = System.Drawing.Color.Black
        Me.txt168.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txt168.Border.LeftColor = System.Drawing.Color.Black
        Me.txt168.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt168.Border.RightColor = System.Drawing.Color.Black
        Me.txt168.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt168.Border.TopColor = System.Drawing.Color.Black
        Me.txt168.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt168.Height = 0.1979167!
        Me.txt168.Left = 5.402682!
        Me.txt168.Name = "txt168"
        Me.txt168.Style = "text-align: center; "
        Me.txt168.Text = "4.93"
        Me.txt168.Top = 5.656249!
        Me.txt168.Width = 0.53125!
        '
        'txt170
        '
        Me.txt170.Border.BottomColor = System.Drawing.Color.Black
        Me.txt170.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txt170.Border.LeftColor = System.Drawing.Color.Black
        Me.txt170.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt170.Border.RightColor = System.Drawing.Color.Black
        Me.txt170.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt170.Border.TopColor = System.Drawing.Color.Black
        Me.txt170.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt170.Height = 0.1979167!
        Me.txt170.Left = 1.152682!
        Me.txt170.Name = "txt170"
        Me.txt170.Style = "text-align: center; "
        Me.txt170.Text = "5.05"
        Me.txt170.Top = 5.854166!
        Me.txt170.Width = 0.53125!
        '
        'txt179
        '
        Me.txt179.Border.BottomColor = System.Drawing.Color.Black
        Me.txt179.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txt179.Border.LeftColor = System.Drawing.Color.Black
        Me.txt179.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt179.Border.RightColor = System.Drawing.Color.Black
        Me.txt179.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt179.Border.TopColor = System.Drawing.Color.Black
        Me.txt179.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt179.Height = 0.1979167!
        Me.txt179.Left = 5.933932!
        Me.txt179.Name = "txt179"
        Me.txt179.Style = "text-align: center; "
        Me.txt179.Text = "5.60"
        Me.txt179.Top = 5.854166!
        Me.txt179.Width = 0.53125!
        '
        'txt171
        '
        Me.txt171.Border.BottomColor = System.Drawing.Color.Black
        Me.txt171.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txt171.Border.LeftColor = System.Drawing.Color.Black
        Me.txt171.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt171.Border.RightColor = System.Drawing.Color.Black
        Me.txt171.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt171.Border.TopColor = System.Drawing.Color.Black
        Me.txt171.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt171.Height = 0.1979167!
        Me.txt171.Left = 1.683932!
        Me.txt171.Name = "txt171"
        Me.txt171.Style = "text-align: center; "
        Me.txt171.Text = "5.11"
        Me.txt171.Top = 5.854166!
        Me.txt171.Width = 0.53125!
        '
        'txt172
        '
        Me.txt172.Border.BottomColor = System.Drawing.Color.Black
        Me.txt172.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txt172.Border.LeftColor = System.Drawing.Color.Black
        Me.txt172.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt172.Border.RightColor = System.Drawing.Color.Black
        Me.txt172.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt172.Border.TopColor = System.Drawing.Color.Black
        Me.txt172.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt172.Height = 0.1979167!
        Me.txt172.Left = 2.215182!
        Me.txt172.Name = "txt172"
        Me.txt172.Style = "text-align: center; "
        Me.txt172.Text = "5.17"
        Me.txt172.Top = 5.854166!
        Me.txt172.Width = 0.53125!
        '
        'txt173
        '
        Me.txt173.Border.BottomColor = System.Drawing.Color.Black
        Me.txt173.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txt173.Border.LeftColor = System.Drawing.Color.Black
        Me.txt173.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt173.Border.RightColor = System.Drawing.Color.Black
        Me.txt173.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt173.Border.TopColor = System.Drawing.Color.Black
        Me.txt173.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt173.Height = 0.1979167!
        Me.txt173.Left = 2.746432!
        Me.txt173.Name = "txt173"
        Me.txt173.Style = "text-align: center; "
        Me.txt173.Text = "5.23"
        Me.txt173.Top = 5.854166!
        Me.txt173.Width = 0.53125!
        '
        'txt174
        '
        Me.txt174.Border.BottomColor = System.Drawing.Color.Black
        Me.txt174.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txt174.Border.LeftColor = System.Drawing.Color.Black
        Me.txt174.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt174.Border.RightColor = System.Drawing.Color.Black
        Me.txt174.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt174.Border.TopColor = System.Drawing.Color.Black
        Me.txt174.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt174.Height = 0.1979167!
        Me.txt174.Left = 3.277682!
        Me.txt174.Name = "txt174"
        Me.txt174.Style = "text-align: center; "
        Me.txt174.Text = "5.29"
        Me.txt174.Top = 5.854166!
        Me.txt174.Width = 0.53125!
        '
        'txt175
        '
        Me.txt175.Border.BottomColor = System.Drawing.Color.Black
        Me.txt175.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txt175.Border.LeftColor = System.Drawing.Color.Black
        Me.txt175.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt175.Border.RightColor = System.Drawing.Color.Black
        Me.txt175.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt175.Border.TopColor = System.Drawing.Color.Black
        Me.txt175.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt175.Height = 0.1979167!
        Me.txt175.Left = 3.808932!
        Me.txt175.Name = "txt175"
        Me.txt175.Style = "text-align: center; "
        Me.txt175.Text = "5.35"
        Me.txt175.Top = 5.854166!
        Me.txt175.Width = 0.53125!
        '
        'txt176
        '
        Me.txt176.Border.BottomColor = System.Drawing.Color.Black
        Me.txt176.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txt176.Border.LeftColor = System.Drawing.Color.Black
        Me.txt176.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt176.Border.RightColor = System.Drawing.Color.Black
        Me.txt176.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt176.Border.TopColor = System.Drawing.Color.Black
        Me.txt176.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt176.Height = 0.1979167!
        Me.txt176.Left = 4.340182!
        Me.txt176.Name = "txt176"
        Me.txt176.Style = "text-align: center; "
        Me.txt176.Text = "5.41"
        Me.txt176.Top = 5.854166!
        Me.txt176.Width = 0.53125!
        '
        'txt177
        '
        Me.txt177.Border.BottomColor = System.Drawing.Color.Black
        Me.txt177.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txt177.Border.LeftColor = System.Drawing.Color.Black
        Me.txt177.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt177.Border.RightColor = System.Drawing.Color.Black
        Me.txt177.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt177.Border.TopColor = System.Drawing.Color.Black
        Me.txt177.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt177.Height = 0.1979167!
        Me.txt177.Left = 4.871432!
        Me.txt177.Name = "txt177"
        Me.txt177.Style = "text-align: center; "
        Me.txt177.Text = "5.47"
        Me.txt177.Top = 5.854166!
        Me.txt177.Width = 0.53125!
        '
        'txt178
        '
        Me.txt178.Border.BottomColor = System.Drawing.Color.Black
        Me.txt178.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txt178.Border.LeftColor = System.Drawing.Color.Black
        Me.txt178.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt178.Border.RightColor = System.Drawing.Color.Black
        Me.txt178.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt178.Border.TopColor = System.Drawing.Color.Black
        Me.txt178.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt178.Height = 0.1979167!
        Me.txt178.Left = 5.402682!
        Me.txt178.Name = "txt178"
        Me.txt178.Style = "text-align: center; "
        Me.txt178.Text = "5.53"
        Me.txt178.Top = 5.854166!
        Me.txt178.Width = 0.53125!
        '
        'txt180
        '
        Me.txt180.Border.BottomColor = System.Drawing.Color.Black
        Me.txt180.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txt180.Border.LeftColor = System.Drawing.Color.Black
        Me.txt180.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt180.Border.RightColor = System.Drawing.Color.Black
        Me.txt180.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt180.Border.TopColor = System.Drawing.Color.Black
        Me.txt180.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt180.Height = 0.1979167!
        Me.txt180.Left = 1.152682!
        Me.txt180.Name = "txt180"
        Me.txt180.Style = "text-align: center; "
        Me.txt180.Text = "5.66"
        Me.txt180.Top = 6.052082!
        Me.txt180.Width = 0.53125!
        '
        'txt189
        '
        Me.txt189.Border.BottomColor = System.Drawing.Color.Black
        Me.txt189.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txt189.Border.LeftColor = System.Drawing.Color.Black
        Me.txt189.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt189.Border.RightColor = System.Drawing.Color.Black
        Me.txt189.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt189.Border.TopColor = System.Drawing.Color.Black
        Me.txt189.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt189.Height = 0.1979167!
        Me.txt189.Left = 5.933932!
        Me.txt189.Name = "txt189"
        Me.txt189.Style = "text-align: center; "
        Me.txt189.Text = "6.24"
        Me.txt189.Top = 6.052082!
        Me.txt189.Width = 0.53125!
        '
        'txt181
        '
        Me.txt181.Border.BottomColor = System.Drawing.Color.Black
        Me.txt181.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txt181.Border.LeftColor = System.Drawing.Color.Black
        Me.txt181.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt181.Border.RightColor = System.Drawing.Color.Black
        Me.txt181.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt181.Border.TopColor = System.Drawing.Color.Black
        Me.txt181.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt181.Height = 0.1979167!
        Me.txt181.Left = 1.683932!
        Me.txt181.Name = "txt181"
        Me.txt181.Style = "text-align: center; "
        Me.txt181.Text = "5.72"
        Me.txt181.Top = 6.052082!
        Me.txt181.Width = 0.53125!
        '
        'txt182
        '
        Me.txt182.Border.BottomColor = System.Drawing.Color.Black
        Me.txt182.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txt182.Border.LeftColor = System.Drawing.Color.Black
        Me.txt182.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt182.Border.RightColor = System.Drawing.Color.Black
        Me.txt182.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt182.Border.TopColor = System.Drawing.Color.Black
        Me.txt182.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt182.Height = 0.1979167!
        Me.txt182.Left = 2.215182!
        Me.txt182.Name = "txt182"
        Me.txt182.Style = "text-align: center; "
        Me.txt182.Text = "5.78"
        Me.txt182.Top = 6.052082!
        Me.txt182.Width = 0.53125!
        '
        'txt183
        '
        Me.txt183.Border.BottomColor = System.Drawing.Color.Black
        Me.txt183.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txt183.Border.LeftColor = System.Drawing.Color.Black
        Me.txt183.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt183.Border.RightColor = System.Drawing.Color.Black
        Me.txt183.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt183.Border.TopColor = System.Drawing.Color.Black
        Me.txt183.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt183.Height = 0.1979167!
        Me.txt183.Left = 2.746432!
        Me.txt183.Name = "txt183"
        Me.txt183.Style = "text-align: center; "
        Me.txt183.Text = "5.85"
        Me.txt183.Top = 6.052082!
        Me.txt183.Width = 0.53125!
        '
        'txt184
        '
        Me.txt184.Border.BottomColor = System.Drawing.Color.Black
        Me.txt184.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txt184.Border.LeftColor = System.Drawing.Color.Black
        Me.txt184.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt184.Border.RightColor = System.Drawing.Color.Black
        Me.txt184.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt184.Border.TopColor = System.Drawing.Color.Black
        Me.txt184.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt184.Height = 0.1979167!
        Me.txt184.Left = 3.277682!
        Me.txt184.Name = "txt184"
        Me.txt184.Style = "text-align: center; "
        Me.txt184.Text = "5.91"
        Me.txt184.Top = 6.052082!
        Me.txt184.Width = 0.53125!
        '
        'txt185
        '
        Me.txt185.Border.BottomColor = System.Drawing.Color.Black
        Me.txt185.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txt185.Border.LeftColor = System.Drawing.Color.Black
        Me.txt185.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt185.Border.RightColor = System.Drawing.Color.Black
        Me.txt185.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt185.Border.TopColor = System.Drawing.Color.Black
        Me.txt185.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt185.Height = 0.1979167!
        Me.txt185.Left = 3.808932!
        Me.txt185.Name = "txt185"
        Me.txt185.Style = "text-align: center; "
        Me.txt185.Text = "5.98"
        Me.txt185.Top = 6.052082!
        Me.txt185.Width = 0.53125!
        '
        'txt186
        '
        Me.txt186.Border.BottomColor = System.Drawing.Color.Black
        Me.txt186.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txt186.Border.LeftColor = System.Drawing.Color.Black
        Me.txt186.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt186.Border.RightColor = System.Drawing.Color.Black
        Me.txt186.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt186.Border.TopColor = System.Drawing.Color.Black
        Me.txt186.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt186.Height = 0.1979167!
        Me.txt186.Left = 4.340182!
        Me.txt186.Name = "txt186"
        Me.txt186.Style = "text-align: center; "
        Me.txt186.Text = "6.04"
        Me.txt186.Top = 6.052082!
        Me.txt186.Width = 0.53125!
        '
        'txt187
        '
        Me.txt187.Border.BottomColor = System.Drawing.Color.Black
        Me.txt187.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txt187.Border.LeftColor = System.Drawing.Color.Black
        Me.txt187.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt187.Border.RightColor = System.Drawing.Color.Black
        Me.txt187.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt187.Border.TopColor = System.Drawing.Color.Black
        Me.txt187.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt187.Height = 0.1979167!
        Me.txt187.Left = 4.871432!
        Me.txt187.Name = "txt187"
        Me.txt187.Style = "text-align: center; "
        Me.txt187.Text = "6.11"
        Me.txt187.Top = 6.052082!
        Me.txt187.Width = 0.53125!
        '
        'txt188
        '
        Me.txt188.Border.BottomColor = System.Drawing.Color.Black
        Me.txt188.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txt188.Border.LeftColor = System.Drawing.Color.Black
        Me.txt188.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt188.Border.RightColor = System.Drawing.Color.Black
        Me.txt188.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt188.Border.TopColor = System.Drawing.Color.Black
        Me.txt188.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt188.Height = 0.1979167!
        Me.txt188.Left = 5.402682!
        Me.txt188.Name = "txt188"
        Me.txt188.Style = "text-align: center; "
        Me.txt188.Text = "6.17"
        Me.txt188.Top = 6.052082!
        Me.txt188.Width = 0.53125!
        '
        'txt190
        '
        Me.txt190.Border.BottomColor = System.Drawing.Color.Black
        Me.txt190.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txt190.Border.LeftColor = System.Drawing.Color.Black
        Me.txt190.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt190.Border.RightColor = System.Drawing.Color.Black
        Me.txt190.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt190.Border.TopColor = System.Drawing.Color.Black
        Me.txt190.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt190.Height = 0.1979167!
        Me.txt190.Left = 1.152682!
        Me.txt190.Name = "txt190"
        Me.txt190.Style = "text-align: center; "
        Me.txt190.Text = "6.30"
        Me.txt190.Top = 6.249999!
        Me.txt190.Width = 0.53125!
        '
        'txt199
        '
        Me.txt199.Border.BottomColor = System.Drawing.Color.Black
        Me.txt199.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txt199.Border.LeftColor = System.Drawing.Color.Black
        Me.txt199.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt199.Border.RightColor = System.Drawing.Color.Black
        Me.txt199.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt199.Border.TopColor = System.Drawing.Color.Black
        Me.txt199.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt199.Height = 0.1979167!
        Me.txt199.Left = 5.933932!
        Me.txt199.Name = "txt199"
        Me.txt199.Style = "text-align: center; "
        Me.txt199.Text = "6.92"
        Me.txt199.Top = 6.249999!
        Me.txt199.Width = 0.53125!
        '
        'txt191
        '
        Me.txt191.Border.BottomColor = System.Drawing.Color.Black
        Me.txt191.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txt191.Border.LeftColor = System.Drawing.Color.Black
        Me.txt191.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
    End Sub

End Class
