Partial Public Class ARptNtTowerZakutsuView
    Inherits DataDynamics.ActiveReports.ActiveReport3

    '''<summary>
    '''デザイナーサポートに必要なメソッドです。このメソッドの内容を
    '''コード エディタで変更しないでください。
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Me.txt100.Width = 0.53125!
        Me.txt101.Border.BottomColor = System.Drawing.Color.Black
        Me.txt101.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txt101.Border.LeftColor = System.Drawing.Color.Black
        Me.txt101.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt101.Border.RightColor = System.Drawing.Color.Black
        Me.txt101.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt101.Border.TopColor = System.Drawing.Color.Black
        Me.txt101.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt101.Height = 0.1979167!
        Me.txt101.Left = 1.683932!
        Me.txt101.Name = "txt101"
        Me.txt101.Style = "text-align: center; "
        Me.txt101.Text = "2.36"
        Me.txt101.Top = 4.270834!
        Me.txt101.Width = 0.53125!
        '
        'txt102
        '
        Me.txt102.Border.BottomColor = System.Drawing.Color.Black
        Me.txt102.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txt102.Border.LeftColor = System.Drawing.Color.Black
        Me.txt102.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt102.Border.RightColor = System.Drawing.Color.Black
        Me.txt102.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt102.Border.TopColor = System.Drawing.Color.Black
        Me.txt102.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt102.Height = 0.1979167!
        Me.txt102.Left = 2.215182!
        Me.txt102.Name = "txt102"
        Me.txt102.Style = "text-align: center; "
        Me.txt102.Text = "2.41"
        Me.txt102.Top = 4.270834!
        Me.txt102.Width = 0.53125!
        '
        'txt103
        '
        Me.txt103.Border.BottomColor = System.Drawing.Color.Black
        Me.txt103.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txt103.Border.LeftColor = System.Drawing.Color.Black
        Me.txt103.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt103.Border.RightColor = System.Drawing.Color.Black
        Me.txt103.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt103.Border.TopColor = System.Drawing.Color.Black
        Me.txt103.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt103.Height = 0.1979167!
        Me.txt103.Left = 2.746432!
        Me.txt103.Name = "txt103"
        Me.txt103.Style = "text-align: center; "
        Me.txt103.Text = "2.46"
        Me.txt103.Top = 4.270834!
        Me.txt103.Width = 0.53125!
        '
        'txt104
        '
        Me.txt104.Border.BottomColor = System.Drawing.Color.Black
        Me.txt104.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txt104.Border.LeftColor = System.Drawing.Color.Black
        Me.txt104.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt104.Border.RightColor = System.Drawing.Color.Black
        Me.txt104.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt104.Border.TopColor = System.Drawing.Color.Black
        Me.txt104.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt104.Height = 0.1979167!
        Me.txt104.Left = 3.277682!
        Me.txt104.Name = "txt104"
        Me.txt104.Style = "text-align: center; "
        Me.txt104.Text = "2.51"
        Me.txt104.Top = 4.270834!
        Me.txt104.Width = 0.53125!
        '
        'txt105
        '
        Me.txt105.Border.BottomColor = System.Drawing.Color.Black
        Me.txt105.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txt105.Border.LeftColor = System.Drawing.Color.Black
        Me.txt105.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt105.Border.RightColor = System.Drawing.Color.Black
        Me.txt105.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt105.Border.TopColor = System.Drawing.Color.Black
        Me.txt105.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt105.Height = 0.1979167!
        Me.txt105.Left = 3.808932!
        Me.txt105.Name = "txt105"
        Me.txt105.Style = "text-align: center; "
        Me.txt105.Text = "2.55"
        Me.txt105.Top = 4.270834!
        Me.txt105.Width = 0.53125!
        '
        'txt106
        '
        Me.txt106.Border.BottomColor = System.Drawing.Color.Black
        Me.txt106.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txt106.Border.LeftColor = System.Drawing.Color.Black
        Me.txt106.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt106.Border.RightColor = System.Drawing.Color.Black
        Me.txt106.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt106.Border.TopColor = System.Drawing.Color.Black
        Me.txt106.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt106.Height = 0.1979167!
        Me.txt106.Left = 4.340182!
        Me.txt106.Name = "txt106"
        Me.txt106.Style = "text-align: center; "
        Me.txt106.Text = "2.60"
        Me.txt106.Top = 4.270834!
        Me.txt106.Width = 0.53125!
        '
        'txt107
        '
        Me.txt107.Border.BottomColor = System.Drawing.Color.Black
        Me.txt107.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txt107.Border.LeftColor = System.Drawing.Color.Black
        Me.txt107.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt107.Border.RightColor = System.Drawing.Color.Black
        Me.txt107.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt107.Border.TopColor = System.Drawing.Color.Black
        Me.txt107.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt107.Height = 0.1979167!
        Me.txt107.Left = 4.871432!
        Me.txt107.Name = "txt107"
        Me.txt107.Style = "text-align: center; "
        Me.txt107.Text = "2.65"
        Me.txt107.Top = 4.270834!
        Me.txt107.Width = 0.53125!
        '
        'txt108
        '
        Me.txt108.Border.BottomColor = System.Drawing.Color.Black
        Me.txt108.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txt108.Border.LeftColor = System.Drawing.Color.Black
        Me.txt108.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt108.Border.RightColor = System.Drawing.Color.Black
        Me.txt108.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt108.Border.TopColor = System.Drawing.Color.Black
        Me.txt108.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt108.Height = 0.1979167!
        Me.txt108.Left = 5.402682!
        Me.txt108.Name = "txt108"
        Me.txt108.Style = "text-align: center; "
        Me.txt108.Text = "2.70"
        Me.txt108.Top = 4.270834!
        Me.txt108.Width = 0.53125!
        '
        'TextBox200
        '
        Me.TextBox200.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox200.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox200.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox200.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox200.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox200.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox200.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox200.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox200.Height = 0.1979167!
        Me.TextBox200.Left = 0.6214319!
        Me.TextBox200.Name = "TextBox200"
        Me.TextBox200.Style = "text-align: center; background-color: #E0E0E0; "
        Me.TextBox200.Text = "100"
        Me.TextBox200.Top = 4.270834!
        Me.TextBox200.Width = 0.53125!
        '
        'txt119
        '
        Me.txt119.Border.BottomColor = System.Drawing.Color.Black
        Me.txt119.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txt119.Border.LeftColor = System.Drawing.Color.Black
        Me.txt119.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt119.Border.RightColor = System.Drawing.Color.Black
        Me.txt119.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt119.Border.TopColor = System.Drawing.Color.Black
        Me.txt119.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt119.Height = 0.1979167!
        Me.txt119.Left = 5.933932!
        Me.txt119.Name = "txt119"
        Me.txt119.Style = "text-align: center; "
        Me.txt119.Text = "3.28"
        Me.txt119.Top = 4.468751!
        Me.txt119.Width = 0.53125!
        '
        'txt110
        '
        Me.txt110.Border.BottomColor = System.Drawing.Color.Black
        Me.txt110.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txt110.Border.LeftColor = System.Drawing.Color.Black
        Me.txt110.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt110.Border.RightColor = System.Drawing.Color.Black
        Me.txt110.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt110.Border.TopColor = System.Drawing.Color.Black
        Me.txt110.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt110.Height = 0.1979167!
        Me.txt110.Left = 1.152682!
        Me.txt110.Name = "txt110"
        Me.txt110.Style = "text-align: center; "
        Me.txt110.Text = "2.80"
        Me.txt110.Top = 4.468751!
        Me.txt110.Width = 0.53125!
        '
        'txt111
        '
        Me.txt111.Border.BottomColor = System.Drawing.Color.Black
        Me.txt111.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txt111.Border.LeftColor = System.Drawing.Color.Black
        Me.txt111.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt111.Border.RightColor = System.Drawing.Color.Black
        Me.txt111.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt111.Border.TopColor = System.Drawing.Color.Black
        Me.txt111.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt111.Height = 0.1979167!
        Me.txt111.Left = 1.683932!
        Me.txt111.Name = "txt111"
        Me.txt111.Style = "text-align: center; "
        Me.txt111.Text = "2.85"
        Me.txt111.Top = 4.468751!
        Me.txt111.Width = 0.53125!
        '
        'txt112
        '
        Me.txt112.Border.BottomColor = System.Drawing.Color.Black
        Me.txt112.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txt112.Border.LeftColor = System.Drawing.Color.Black
        Me.txt112.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt112.Border.RightColor = System.Drawing.Color.Black
        Me.txt112.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt112.Border.TopColor = System.Drawing.Color.Black
        Me.txt112.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt112.Height = 0.1979167!
        Me.txt112.Left = 2.215182!
        Me.txt112.Name = "txt112"
        Me.txt112.Style = "text-align: center; "
        Me.txt112.Text = "2.91"
        Me.txt112.Top = 4.468751!
        Me.txt112.Width = 0.53125!
        '
        'txt113
        '
        Me.txt113.Border.BottomColor = System.Drawing.Color.Black
        Me.txt113.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txt113.Border.LeftColor = System.Drawing.Color.Black
        Me.txt113.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt113.Border.RightColor = System.Drawing.Color.Black
        Me.txt113.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt113.Border.TopColor = System.Drawing.Color.Black
        Me.txt113.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt113.Height = 0.1979167!
        Me.txt113.Left = 2.746432!
        Me.txt113.Name = "txt113"
        Me.txt113.Style = "text-align: center; "
        Me.txt113.Text = "2.96"
        Me.txt113.Top = 4.468751!
        Me.txt113.Width = 0.53125!
        '
        'txt114
        '
        Me.txt114.Border.BottomColor = System.Drawing.Color.Black
        Me.txt114.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txt114.Border.LeftColor = System.Drawing.Color.Black
        Me.txt114.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt114.Border.RightColor = System.Drawing.Color.Black
        Me.txt114.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt114.Border.TopColor = System.Drawing.Color.Black
        Me.txt114.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt114.Height = 0.1979167!
        Me.txt114.Left = 3.277682!
        Me.txt114.Name = "txt114"
        Me.txt114.Style = "text-align: center; "
        Me.txt114.Text = "3.01"
        Me.txt114.Top = 4.468751!
        Me.txt114.Width = 0.53125!
        '
        'txt115
        '
        Me.txt115.Border.BottomColor = System.Drawing.Color.Black
        Me.txt115.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txt115.Border.LeftColor = System.Drawing.Color.Black
        Me.txt115.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt115.Border.RightColor = System.Drawing.Color.Black
        Me.txt115.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt115.Border.TopColor = System.Drawing.Color.Black
        Me.txt115.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt115.Height = 0.1979167!
        Me.txt115.Left = 3.808932!
        Me.txt115.Name = "txt115"
        Me.txt115.Style = "text-align: center; "
        Me.txt115.Text = "3.06"
        Me.txt115.Top = 4.468751!
        Me.txt115.Width = 0.53125!
        '
        'txt116
        '
        Me.txt116.Border.BottomColor = System.Drawing.Color.Black
        Me.txt116.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txt116.Border.LeftColor = System.Drawing.Color.Black
        Me.txt116.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt116.Border.RightColor = System.Drawing.Color.Black
        Me.txt116.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt116.Border.TopColor = System.Drawing.Color.Black
        Me.txt116.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt116.Height = 0.1979167!
        Me.txt116.Left = 4.340182!
        Me.txt116.Name = "txt116"
        Me.txt116.Style = "text-align: center; "
        Me.txt116.Text = "3.12"
        Me.txt116.Top = 4.468751!
        Me.txt116.Width = 0.53125!
        '
        'txt117
        '
        Me.txt117.Border.BottomColor = System.Drawing.Color.Black
        Me.txt117.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txt117.Border.LeftColor = System.Drawing.Color.Black
        Me.txt117.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt117.Border.RightColor = System.Drawing.Color.Black
        Me.txt117.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt117.Border.TopColor = System.Drawing.Color.Black
        Me.txt117.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt117.Height = 0.1979167!
        Me.txt117.Left = 4.871432!
        Me.txt117.Name = "txt117"
        Me.txt117.Style = "text-align: center; "
        Me.txt117.Text = "3.17"
        Me.txt117.Top = 4.468751!
        Me.txt117.Width = 0.53125!
        '
        'txt118
        '
        Me.txt118.Border.BottomColor = System.Drawing.Color.Black
        Me.txt118.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txt118.Border.LeftColor = System.Drawing.Color.Black
        Me.txt118.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt118.Border.RightColor = System.Drawing.Color.Black
        Me.txt118.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt118.Border.TopColor = System.Drawing.Color.Black
        Me.txt118.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt118.Height = 0.1979167!
        Me.txt118.Left = 5.402682!
        Me.txt118.Name = "txt118"
        Me.txt118.Style = "text-align: center; "
        Me.txt118.Text = "3.23"
        Me.txt118.Top = 4.468751!
        Me.txt118.Width = 0.53125!
        '
        'TextBox211
        '
        Me.TextBox211.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox211.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox211.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox211.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox211.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox211.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox211.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox211.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox211.Height = 0.1979167!
        Me.TextBox211.Left = 0.6214319!
        Me.TextBox211.Name = "TextBox211"
        Me.TextBox211.Style = "text-align: center; background-color: #E0E0E0; "
        Me.TextBox211.Text = "110"
        Me.TextBox211.Top = 4.468751!
        Me.TextBox211.Width = 0.53125!
        '
        'txt129
        '
        Me.txt129.Border.BottomColor = System.Drawing.Color.Black
        Me.txt129.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txt129.Border.LeftColor = System.Drawing.Color.Black
        Me.txt129.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt129.Border.RightColor = System.Drawing.Color.Black
        Me.txt129.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt129.Border.TopColor = System.Drawing.Color.Black
        Me.txt129.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt129.Height = 0.1979167!
        Me.txt129.Left = 5.933932!
        Me.txt129.Name = "txt129"
        Me.txt129.Style = "text-align: center; "
        Me.txt129.Text = "3.86"
        Me.txt129.Top = 4.666667!
        Me.txt129.Width = 0.53125!
        '
        'txt120
        '
        Me.txt120.Border.BottomColor = System.Drawing.Color.Black
        Me.txt120.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txt120.Border.LeftColor = System.Drawing.Color.Black
        Me.txt120.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt120.Border.RightColor = System.Drawing.Color.Black
        Me.txt120.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt120.Border.TopColor = System.Drawing.Color.Black
        Me.txt120.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt120.Height = 0.1979167!
        Me.txt120.Left = 1.152682!
        Me.txt120.Name = "txt120"
        Me.txt120.Style = "text-align: center; "
        Me.txt120.Text = "3.34"
        Me.txt120.Top = 4.666667!
        Me.txt120.Width = 0.53125!
        '
        'txt121
        '
        Me.txt121.Border.BottomColor = System.Drawing.Color.Black
        Me.txt121.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txt121.Border.LeftColor = System.Drawing.Color.Black
        Me.txt121.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt121.Border.RightColor = System.Drawing.Color.Black
        Me.txt121.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt121.Border.TopColor = System.Drawing.Color.Black
        Me.txt121.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt121.Height = 0.1979167!
        Me.txt121.Left = 1.683932!
        Me.txt121.Name = "txt121"
        Me.txt121.Style = "text-align: center; "
        Me.txt121.Text = "3.39"
        Me.txt121.Top = 4.666667!
        Me.txt121.Width = 0.53125!
        '
        'txt122
        '
        Me.txt122.Border.BottomColor = System.Drawing.Color.Black
        Me.txt122.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txt122.Border.LeftColor = System.Drawing.Color.Black
        Me.txt122.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt122.Border.RightColor = System.Drawing.Color.Black
        Me.txt122.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt122.Border.TopColor = System.Drawing.Color.Black
        Me.txt122.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt122.Height = 0.1979167!
        Me.txt122.Left = 2.215182!
        Me.txt122.Name = "txt122"
        Me.txt122.Style = "text-align: center; "
        Me.txt122.Text = "3.45"
        Me.txt122.Top = 4.666667!
        Me.txt122.Width = 0.53125!
        '
        'txt123
        '
        Me.txt123.Border.BottomColor = System.Drawing.Color.Black
        Me.txt123.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txt123.Border.LeftColor = System.Drawing.Color.Black
        Me.txt123.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt123.Border.RightColor = System.Drawing.Color.Black
        Me.txt123.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt123.Border.TopColor = System.Drawing.Color.Black
        Me.txt123.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt123.Height = 0.1979167!
        Me.txt123.Left = 2.746432!
        Me.txt123.Name = "txt123"
        Me.txt123.Style = "text-align: center; "
        Me.txt123.Text = "3.50"
        Me.txt123.Top = 4.666667!
        Me.txt123.Width = 0.53125!
        '
        'txt124
        '
        Me.txt124.Border.BottomColor = System.Drawing.Color.Black
        Me.txt124.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txt124.Border.LeftColor = System.Drawing.Color.Black
        Me.txt124.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt124.Border.RightColor = System.Drawing.Color.Black
        Me.txt124.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt124.Border.TopColor = System.Drawing.Color.Black
        Me.txt124.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt124.Height = 0.1979167!
        Me.txt124.Left = 3.277682!
        Me.txt124.Name = "txt124"
        Me.txt124.Style = "text-align: center; "
        Me.txt124.Text = "3.56"
        Me.txt124.Top = 4.666667!
        Me.txt124.Width = 0.53125!
        '
        'txt125
        '
        Me.txt125.Border.BottomColor = System.Drawing.Color.Black
        Me.txt125.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txt125.Border.LeftColor = System.Drawing.Color.Black
        Me.txt125.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt125.Border.RightColor = System.Drawing.Color.Black
        Me.txt125.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt125.Border.TopColor = System.Drawing.Color.Black
        Me.txt125.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt125.Height = 0.1979167!
        Me.txt125.Left = 3.808932!
        Me.txt125.Name = "txt125"
        Me.txt125.Style = "text-align: center; "
        Me.txt125.Text = "3.62"
        Me.txt125.Top = 4.666667!
        Me.txt125.Width = 0.53125!
        '
        'txt126
        '
        Me.txt126.Border.BottomColor = System.Drawing.Color.Black
        Me.txt126.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txt126.Border.LeftColor = System.Drawing.Color.Black
        Me.txt126.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt126.Border.RightColor = System.Drawing.Color.Black
        Me.txt126.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt126.Border.TopColor = System.Drawing.Color.Black
        Me.txt126.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt126.Height = 0.1979167!
        Me.txt126.Left = 4.340182!
        Me.txt126.Name = "txt126"
        Me.txt126.Style = "text-align: center; "
        Me.txt126.Text = "3.68"
        Me.txt126.Top = 4.666667!
        Me.txt126.Width = 0.53125!
        '
        'txt127
        '
        Me.txt127.Border.BottomColor = System.Drawing.Color.Black
        Me.txt127.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txt127.Border.LeftColor = System.Drawing.Color.Black
        Me.txt127.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt127.Border.RightColor = System.Drawing.Color.Black
        Me.txt127.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt127.Border.TopColor = System.Drawing.Color.Black
        Me.txt127.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt127.Height = 0.1979167!
        Me.txt127.Left = 4.871432!
        Me.txt127.Name = "txt127"
        Me.txt127.Style = "text-align: center; "
        Me.txt127.Text = "3.74"
        Me.txt127.Top = 4.666667!
        Me.txt127.Width = 0.53125!
        '
        'txt128
        '
        Me.txt128.Border.BottomColor = System.Drawing.Color.Black
        Me.txt128.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txt128.Border.LeftColor = System.Drawing.Color.Black
        Me.txt128.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt128.Border.RightColor = System.Drawing.Color.Black
        Me.txt128.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt128.Border.TopColor = System.Drawing.Color.Black
        Me.txt128.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt128.Height = 0.1979167!
        Me.txt128.Left = 5.402682!
        Me.txt128.Name = "txt128"
        Me.txt128.Style = "text-align: center; "
        Me.txt128.Text = "3.80"
        Me.txt128.Top = 4.666667!
        Me.txt128.Width = 0.53125!
        '
        'TextBox222
        '
        Me.TextBox222.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox222.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox222.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox222.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox222.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox222.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox222.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox222.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox222.Height = 0.1979167!
        Me.TextBox222.Left = 0.6214319!
        Me.TextBox222.Name = "TextBox222"
        Me.TextBox222.Style = "text-align: center; background-color: #E0E0E0; "
        Me.TextBox222.Text = "120"
        Me.TextBox222.Top = 4.666667!
        Me.TextBox222.Width = 0.53125!
        '
        'txt139
        '
        Me.txt139.Border.BottomColor = System.Drawing.Color.Black
        Me.txt139.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txt139.Border.LeftColor = System.Drawing.Color.Black
        Me.txt139.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt139.Border.RightColor = System.Drawing.Color.Black
        Me.txt139.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt139.Border.TopColor = System.Drawing.Color.Black
        Me.txt139.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt139.Height = 0.1979167!
        Me.txt139.Left = 5.933932!
        Me.txt139.Name = "txt139"
        Me.txt139.Style = "text-align: center; "
        Me.txt139.Text = "4.48"
        Me.txt139.Top = 4.864584!
        Me.txt139.Width = 0.53125!
        '
        'txt130
        '
        Me.txt130.Border.BottomColor = System.Drawing.Color.Black
        Me.txt130.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txt130.Border.LeftColor = System.Drawing.Color.Black
        Me.txt130.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt130.Border.RightColor = System.Drawing.Color.Black
        Me.txt130.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt130.Border.TopColor = System.Drawing.Color.Black
        Me.txt130.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt130.Height = 0.1979167!
        Me.txt130.Left = 1.152682!
        Me.txt130.Name = "txt130"
        Me.txt130.Style = "text-align: center; "
        Me.txt130.Text = "3.92"
        Me.txt130.Top = 4.864584!
        Me.txt130.Width = 0.53125!
        '
        'txt131
        '
        Me.txt131.Border.BottomColor = System.Drawing.Color.Black
        Me.txt131.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txt131.Border.LeftColor = System.Drawing.Color.Black
        Me.txt131.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt131.Border.RightColor = System.Drawing.Color.Black
        Me.txt131.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt131.Border.TopColor = System.Drawing.Color.Black
        Me.txt131.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt131.Height = 0.1979167!
        Me.txt131.Left = 1.683932!
        Me.txt131.Name = "txt131"
        Me.txt131.Style = "text-align: center; "
        Me.txt131.Text = "3.98"
        Me.txt131.Top = 4.864584!
        Me.txt131.Width = 0.53125!
        '
        'txt132
        '
        Me.txt132.Border.BottomColor = System.Drawing.Color.Black
        Me.txt132.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txt132.Border.LeftColor = System.Drawing.Color.Black
        Me.txt132.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt132.Border.RightColor = System.Drawing.Color.Black
        Me.txt132.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt132.Border.TopColor = System.Drawing.Color.Black
        Me.txt132.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt132.Height = 0.1979167!
        Me.txt132.Left = 2.215182!
        Me.txt132.Name = "txt132"
        Me.txt132.Style = "text-align: center; "
        Me.txt132.Text = "4.04"
        Me.txt132.Top = 4.864584!
        Me.txt132.Width = 0.53125!
        '
        'txt133
        '
        Me.txt133.Border.BottomColor = System.Drawing.Color.Black
        Me.txt133.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txt133.Border.LeftColor = System.Drawing.Color.Black
        Me.txt133.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt133.Border.RightColor = System.Drawing.Color.Black
        Me.txt133.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt133.Border.TopColor = System.Drawing.Color.Black
        Me.txt133.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt133.Height = 0.1979167!
        Me.txt133.Left = 2.746432!
        Me.txt133.Name = "txt133"
        Me.txt133.Style = "text-align: center; "
        Me.txt133.Text = "4.10"
        Me.txt133.Top = 4.864584!
        Me.txt133.Width = 0.53125!
        '
        'txt134
        '
        Me.txt134.Border.BottomColor = System.Drawing.Color.Black
        Me.txt134.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txt134.Border.LeftColor = System.Drawing.Color.Black
        Me.txt134.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt134.Border.RightColor = System.Drawing.Color.Black
        Me.txt134.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt134.Border.TopColor = System.Drawing.Color.Black
        Me.txt134.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt134.Height = 0.1979167!
        Me.txt134.Left = 3.277682!
        Me.txt134.Name = "txt134"
        Me.txt134.Style = "text-align: center; "
        Me.txt134.Text = "4.16"
        Me.txt134.Top = 4.864584!
        Me.txt134.Width = 0.53125!
        '
        'txt135
        '
        Me.txt135.Border.BottomColor = System.Drawing.Color.Black
        Me.txt135.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txt135.Border.LeftColor = System.Drawing.Color.Black
        Me.txt135.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt135.Border.RightColor = System.Drawing.Color.Black
        Me.txt135.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt135.Border.TopColor = System.Drawing.Color.Black
        Me.txt135.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt135.Height = 0.1979167!
        Me.txt135.Left = 3.808932!
        Me.txt135.Name = "txt135"
        Me.txt135.Style = "text-align: center; "
        Me.txt135.Text = "4.22"
        Me.txt135.Top = 4.864584!
        Me.txt135.Width = 0.53125!
        '
        'txt136
        '
        Me.txt136.Border.BottomColor = System.Drawing.Color.Black
        Me.txt136.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txt136.Border.LeftColor = System.Drawing.Color.Black
        Me.txt136.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt136.Border.RightColor = System.Drawing.Color.Black
        Me.txt136.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt136.Border.TopColor = System.Drawing.Color.Black
        Me.txt136.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt136.Height = 0.1979167!
        Me.txt136.Left = 4.340182!
        Me.txt136.Name = "txt136"
        Me.txt136.Style = "text-align: center; "
        Me.txt136.Text = "4.28"
        Me.txt136.Top = 4.864584!
        Me.txt136.Width = 0.53125!
        '
        'txt137
        '
        Me.txt137.Border.BottomColor = System.Drawing.Color.Black
        Me.txt137.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txt137.Border.LeftColor = System.Drawing.Color.Black
        Me.txt137.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt137.Border.RightColor = System.Drawing.Color.Black
        Me.txt137.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt137.Border.TopColor = System.Drawing.Color.Black
        Me.txt137.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt137.Height = 0.1979167!
        Me.txt137.Left = 4.871432!
        Me.txt137.Name = "txt137"
        Me.txt137.Style = "text-align: center; "
        Me.txt137.Text = "4.35"
        Me.txt137.Top = 4.864584!
        Me.txt137.Width = 0.53125!
        '
        'txt138
        '
        Me.txt138.Border.BottomColor = System.Drawing.Color.Black
        Me.txt138.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txt138.Border.LeftColor = System.Drawing.Color.Black
        Me.txt138.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt138.Border.RightColor = System.Drawing.Color.Black
        Me.txt138.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt138.Border.TopColor = System.Drawing.Color.Black
        Me.txt138.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt138.Height = 0.1979167!
        Me.txt138.Left = 5.402682!
        Me.txt138.Name = "txt138"
        Me.txt138.Style = "text-align: center; "
        Me.txt138.Text = "4.41"
        Me.txt138.Top = 4.864584!
        Me.txt138.Width = 0.53125!
        '
        'TextBox233
        '
        Me.TextBox233.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox233.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox233.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox233.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox233.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox233.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox233.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox233.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox233.Height = 0.1979167!
        Me.TextBox233.Left = 0.6214319!
        Me.TextBox233.Name = "TextBox233"
        Me.TextBox233.Style = "text-align: center; background-color: #E0E0E0; "
        Me.TextBox233.Text = "130"
        Me.TextBox233.Top = 4.864584!
        Me.TextBox233.Width = 0.53125!
        '
        'txt149
        '
        Me.txt149.Border.BottomColor = System.Drawing.Color.Black
        Me.txt149.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txt149.Border.LeftColor = System.Drawing.Color.Black
        Me.txt149.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt149.Border.RightColor = System.Drawing.Color.Black
    End Sub

End Class
