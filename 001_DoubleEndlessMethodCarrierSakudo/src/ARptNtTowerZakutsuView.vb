Imports DataDynamics.ActiveReports
Imports DataDynamics.ActiveReports.Document

Partial Public Class ARptNtTowerZakutsuView
    Inherits DataDynamics.ActiveReports.ActiveReport3

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Me.TextBox6.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox6.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox6.Height = 0.1979167!
        Me.TextBox6.Left = 2.215182!
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Style = "text-align: center; background-color: #E0E0E0; "
        Me.TextBox6.Text = "2"
        Me.TextBox6.Top = 0.9062501!
        Me.TextBox6.Width = 0.53125!
        '
        'TextBox7
        '
        Me.TextBox7.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox7.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox7.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox7.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox7.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox7.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox7.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox7.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox7.Height = 0.1979167!
        Me.TextBox7.Left = 2.746432!
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Style = "text-align: center; background-color: #E0E0E0; "
        Me.TextBox7.Text = "3"
        Me.TextBox7.Top = 0.9062501!
        Me.TextBox7.Width = 0.53125!
        '
        'TextBox8
        '
        Me.TextBox8.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox8.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox8.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox8.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox8.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox8.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox8.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox8.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox8.Height = 0.1979167!
        Me.TextBox8.Left = 3.277682!
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Style = "text-align: center; background-color: #E0E0E0; "
        Me.TextBox8.Text = "4"
        Me.TextBox8.Top = 0.9062501!
        Me.TextBox8.Width = 0.53125!
        '
        'TextBox9
        '
        Me.TextBox9.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox9.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox9.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox9.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox9.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox9.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox9.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox9.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox9.Height = 0.1979167!
        Me.TextBox9.Left = 3.808932!
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Style = "text-align: center; background-color: #E0E0E0; "
        Me.TextBox9.Text = "5"
        Me.TextBox9.Top = 0.9062501!
        Me.TextBox9.Width = 0.53125!
        '
        'TextBox10
        '
        Me.TextBox10.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox10.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox10.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox10.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox10.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox10.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox10.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox10.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox10.Height = 0.1979167!
        Me.TextBox10.Left = 4.340182!
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Style = "text-align: center; background-color: #E0E0E0; "
        Me.TextBox10.Text = "6"
        Me.TextBox10.Top = 0.9062501!
        Me.TextBox10.Width = 0.53125!
        '
        'TextBox11
        '
        Me.TextBox11.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox11.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox11.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox11.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox11.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox11.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox11.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox11.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox11.Height = 0.1979167!
        Me.TextBox11.Left = 4.871432!
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Style = "text-align: center; background-color: #E0E0E0; "
        Me.TextBox11.Text = "7"
        Me.TextBox11.Top = 0.9062501!
        Me.TextBox11.Width = 0.53125!
        '
        'TextBox12
        '
        Me.TextBox12.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox12.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox12.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox12.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox12.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox12.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox12.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox12.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox12.Height = 0.1979167!
        Me.TextBox12.Left = 5.402682!
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Style = "text-align: center; background-color: #E0E0E0; "
        Me.TextBox12.Text = "8"
        Me.TextBox12.Top = 0.9062501!
        Me.TextBox12.Width = 0.53125!
        '
        'TextBox13
        '
        Me.TextBox13.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox13.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox13.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox13.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox13.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox13.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox13.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox13.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox13.Height = 0.1979167!
        Me.TextBox13.Left = 5.933932!
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Style = "text-align: center; background-color: #E0E0E0; "
        Me.TextBox13.Text = "9"
        Me.TextBox13.Top = 0.9062501!
        Me.TextBox13.Width = 0.53125!
        '
        'TextBox14
        '
        Me.TextBox14.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox14.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox14.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox14.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox14.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox14.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox14.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox14.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox14.Height = 0.1979167!
        Me.TextBox14.Left = 5.933932!
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Style = "text-align: center; "
        Me.TextBox14.Text = "1.04"
        Me.TextBox14.Top = 1.104167!
        Me.TextBox14.Width = 0.53125!
        '
        'TextBox15
        '
        Me.TextBox15.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox15.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox15.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox15.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox15.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox15.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox15.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox15.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox15.Height = 0.1979167!
        Me.TextBox15.Left = 1.152682!
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Style = "text-align: center; "
        Me.TextBox15.Text = "1.00"
        Me.TextBox15.Top = 1.104167!
        Me.TextBox15.Width = 0.53125!
        '
        'TextBox16
        '
        Me.TextBox16.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox16.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox16.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox16.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox16.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox16.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox16.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox16.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox16.Height = 0.1979167!
        Me.TextBox16.Left = 1.683932!
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Style = "text-align: center; "
        Me.TextBox16.Text = "1.00"
        Me.TextBox16.Top = 1.104167!
        Me.TextBox16.Width = 0.53125!
        '
        'TextBox17
        '
        Me.TextBox17.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox17.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox17.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox17.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox17.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox17.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox17.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox17.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox17.Height = 0.1979167!
        Me.TextBox17.Left = 2.215182!
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Style = "text-align: center; "
        Me.TextBox17.Text = "1.00"
        Me.TextBox17.Top = 1.104167!
        Me.TextBox17.Width = 0.53125!
        '
        'TextBox18
        '
        Me.TextBox18.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox18.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox18.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox18.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox18.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox18.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox18.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox18.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox18.Height = 0.1979167!
        Me.TextBox18.Left = 2.746432!
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Style = "text-align: center; "
        Me.TextBox18.Text = "1.01"
        Me.TextBox18.Top = 1.104167!
        Me.TextBox18.Width = 0.53125!
        '
        'TextBox19
        '
        Me.TextBox19.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox19.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox19.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox19.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox19.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox19.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox19.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox19.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox19.Height = 0.1979167!
        Me.TextBox19.Left = 3.277682!
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Style = "text-align: center; "
        Me.TextBox19.Text = "1.01"
        Me.TextBox19.Top = 1.104167!
        Me.TextBox19.Width = 0.53125!
        '
        'TextBox20
        '
        Me.TextBox20.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox20.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox20.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox20.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox20.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox20.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox20.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox20.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox20.Height = 0.1979167!
        Me.TextBox20.Left = 3.808932!
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Style = "text-align: center; "
        Me.TextBox20.Text = "1.02"
        Me.TextBox20.Top = 1.104167!
        Me.TextBox20.Width = 0.53125!
        '
        'TextBox21
        '
        Me.TextBox21.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox21.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox21.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox21.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox21.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox21.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox21.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox21.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox21.Height = 0.1979167!
        Me.TextBox21.Left = 4.340182!
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Style = "text-align: center; "
        Me.TextBox21.Text = "1.02"
        Me.TextBox21.Top = 1.104167!
        Me.TextBox21.Width = 0.53125!
        '
        'TextBox22
        '
        Me.TextBox22.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox22.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox22.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox22.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox22.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox22.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox22.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox22.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox22.Height = 0.1979167!
        Me.TextBox22.Left = 4.871432!
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Style = "text-align: center; "
        Me.TextBox22.Text = "1.03"
        Me.TextBox22.Top = 1.104167!
        Me.TextBox22.Width = 0.53125!
        '
        'TextBox23
        '
        Me.TextBox23.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox23.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox23.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox23.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox23.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox23.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox23.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox23.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox23.Height = 0.1979167!
        Me.TextBox23.Left = 5.402682!
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Style = "text-align: center; "
        Me.TextBox23.Text = "1.03"
        Me.TextBox23.Top = 1.104167!
        Me.TextBox23.Width = 0.53125!
        '
        'TextBox24
        '
        Me.TextBox24.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox24.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox24.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox24.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox24.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox24.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox24.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox24.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox24.Height = 0.3937008!
        Me.TextBox24.Left = 0.6214319!
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Style = "text-align: center; background-color: #E0E0E0; "
        Me.TextBox24.Text = "20"
        Me.TextBox24.Top = 1.104167!
        Me.TextBox24.Width = 0.5314961!
        '
        'txt29
        '
        Me.txt29.Border.BottomColor = System.Drawing.Color.Black
        Me.txt29.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txt29.Border.LeftColor = System.Drawing.Color.Black
        Me.txt29.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt29.Border.RightColor = System.Drawing.Color.Black
        Me.txt29.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt29.Border.TopColor = System.Drawing.Color.Black
        Me.txt29.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt29.Height = 0.1979167!
        Me.txt29.Left = 5.933932!
        Me.txt29.Name = "txt29"
        Me.txt29.Style = "text-align: center; "
        Me.txt29.Text = "1.00"
        Me.txt29.Top = 1.302083!
        Me.txt29.Width = 0.53125!
        '
        'txt20
        '
        Me.txt20.Border.BottomColor = System.Drawing.Color.Black
        Me.txt20.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txt20.Border.LeftColor = System.Drawing.Color.Black
        Me.txt20.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt20.Border.RightColor = System.Drawing.Color.Black
        Me.txt20.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt20.Border.TopColor = System.Drawing.Color.Black
        Me.txt20.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt20.Height = 0.1979167!
        Me.txt20.Left = 1.152682!
        Me.txt20.Name = "txt20"
        Me.txt20.Style = "text-align: center; "
        Me.txt20.Text = "1.00"
        Me.txt20.Top = 1.302083!
        Me.txt20.Width = 0.53125!
        '
        'txt21
        '
        Me.txt21.Border.BottomColor = System.Drawing.Color.Black
        Me.txt21.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txt21.Border.LeftColor = System.Drawing.Color.Black
        Me.txt21.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt21.Border.RightColor = System.Drawing.Color.Black
        Me.txt21.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt21.Border.TopColor = System.Drawing.Color.Black
        Me.txt21.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt21.Height = 0.1979167!
        Me.txt21.Left = 1.683932!
        Me.txt21.Name = "txt21"
        Me.txt21.Style = "text-align: center; "
        Me.txt21.Text = "1.00"
        Me.txt21.Top = 1.302083!
        Me.txt21.Width = 0.53125!
        '
        'txt22
        '
        Me.txt22.Border.BottomColor = System.Drawing.Color.Black
        Me.txt22.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txt22.Border.LeftColor = System.Drawing.Color.Black
        Me.txt22.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt22.Border.RightColor = System.Drawing.Color.Black
        Me.txt22.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt22.Border.TopColor = System.Drawing.Color.Black
        Me.txt22.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt22.Height = 0.1979167!
        Me.txt22.Left = 2.215182!
        Me.txt22.Name = "txt22"
        Me.txt22.Style = "text-align: center; "
        Me.txt22.Text = "1.00"
        Me.txt22.Top = 1.302083!
        Me.txt22.Width = 0.53125!
        '
        'txt23
        '
        Me.txt23.Border.BottomColor = System.Drawing.Color.Black
        Me.txt23.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txt23.Border.LeftColor = System.Drawing.Color.Black
        Me.txt23.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt23.Border.RightColor = System.Drawing.Color.Black
        Me.txt23.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt23.Border.TopColor = System.Drawing.Color.Black
        Me.txt23.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt23.Height = 0.1979167!
        Me.txt23.Left = 2.746432!
        Me.txt23.Name = "txt23"
        Me.txt23.Style = "text-align: center; "
        Me.txt23.Text = "1.00"
        Me.txt23.Top = 1.302083!
        Me.txt23.Width = 0.53125!
        '
        'txt24
        '
        Me.txt24.Border.BottomColor = System.Drawing.Color.Black
        Me.txt24.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txt24.Border.LeftColor = System.Drawing.Color.Black
        Me.txt24.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt24.Border.RightColor = System.Drawing.Color.Black
        Me.txt24.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt24.Border.TopColor = System.Drawing.Color.Black
        Me.txt24.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt24.Height = 0.1979167!
        Me.txt24.Left = 3.277682!
        Me.txt24.Name = "txt24"
        Me.txt24.Style = "text-align: center; "
        Me.txt24.Text = "1.00"
        Me.txt24.Top = 1.302083!
        Me.txt24.Width = 0.53125!
        '
        'txt25
        '
        Me.txt25.Border.BottomColor = System.Drawing.Color.Black
        Me.txt25.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txt25.Border.LeftColor = System.Drawing.Color.Black
        Me.txt25.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt25.Border.RightColor = System.Drawing.Color.Black
        Me.txt25.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt25.Border.TopColor = System.Drawing.Color.Black
        Me.txt25.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt25.Height = 0.1979167!
        Me.txt25.Left = 3.808932!
        Me.txt25.Name = "txt25"
        Me.txt25.Style = "text-align: center; "
        Me.txt25.Text = "1.00"
        Me.txt25.Top = 1.302083!
        Me.txt25.Width = 0.53125!
        '
        'txt26
        '
        Me.txt26.Border.BottomColor = System.Drawing.Color.Black
        Me.txt26.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txt26.Border.LeftColor = System.Drawing.Color.Black
        Me.txt26.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt26.Border.RightColor = System.Drawing.Color.Black
        Me.txt26.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt26.Border.TopColor = System.Drawing.Color.Black
        Me.txt26.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt26.Height = 0.1979167!
        Me.txt26.Left = 4.340182!
        Me.txt26.Name = "txt26"
        Me.txt26.Style = "text-align: center; "
        Me.txt26.Text = "1.00"
        Me.txt26.Top = 1.302083!
        Me.txt26.Width = 0.53125!
        '
        'txt27
        '
        Me.txt27.Border.BottomColor = System.Drawing.Color.Black
        Me.txt27.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txt27.Border.LeftColor = System.Drawing.Color.Black
        Me.txt27.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt27.Border.RightColor = System.Drawing.Color.Black
        Me.txt27.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt27.Border.TopColor = System.Drawing.Color.Black
        Me.txt27.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt27.Height = 0.1979167!
        Me.txt27.Left = 4.871432!
        Me.txt27.Name = "txt27"
        Me.txt27.Style = "text-align: center; "
        Me.txt27.Text = "1.00"
        Me.txt27.Top = 1.302083!
        Me.txt27.Width = 0.53125!
        '
        'txt28
        '
        Me.txt28.Border.BottomColor = System.Drawing.Color.Black
        Me.txt28.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txt28.Border.LeftColor = System.Drawing.Color.Black
        Me.txt28.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt28.Border.RightColor = System.Drawing.Color.Black
        Me.txt28.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt28.Border.TopColor = System.Drawing.Color.Black
        Me.txt28.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt28.Height = 0.1979167!
        Me.txt28.Left = 5.402682!
        Me.txt28.Name = "txt28"
        Me.txt28.Style = "text-align: center; "
        Me.txt28.Text = "1.00"
        Me.txt28.Top = 1.302083!
        Me.txt28.Width = 0.53125!
        '
        'TextBox36
        '
        Me.TextBox36.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox36.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox36.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox36.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox36.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox36.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox36.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox36.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox36.Height = 0.1979167!
        Me.TextBox36.Left = 5.933932!
        Me.TextBox36.Name = "TextBox36"
        Me.TextBox36.Style = "text-align: center; "
        Me.TextBox36.Text = "1.10"
        Me.TextBox36.Top = 1.5!
        Me.TextBox36.Width = 0.53125!
        '
        'TextBox37
        '
        Me.TextBox37.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox37.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox37.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox37.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox37.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox37.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox37.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox37.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox37.Height = 0.1979167!
        Me.TextBox37.Left = 1.152682!
        Me.TextBox37.Name = "TextBox37"
        Me.TextBox37.Style = "text-align: center; "
        Me.TextBox37.Text = "1.04"
        Me.TextBox37.Top = 1.5!
        Me.TextBox37.Width = 0.53125!
        '
        'TextBox38
        '
        Me.TextBox38.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox38.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox38.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox38.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox38.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox38.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox38.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox38.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox38.Height = 0.1979167!
        Me.TextBox38.Left = 1.683932!
        Me.TextBox38.Name = "TextBox38"
        Me.TextBox38.Style = "text-align: center; "
        Me.TextBox38.Text = "1.05"
        Me.TextBox38.Top = 1.5!
        Me.TextBox38.Width = 0.53125!
        '
        'TextBox39
        '
        Me.TextBox39.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox39.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox39.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox39.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox39.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox39.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox39.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox39.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox39.Height = 0.1979167!
        Me.TextBox39.Left = 2.215182!
        Me.TextBox39.Name = "TextBox39"
        Me.TextBox39.Style = "text-align: center; "
        Me.TextBox39.Text = "1.05"
        Me.TextBox39.Top = 1.5!
        Me.TextBox39.Width = 0.53125!
        '
        'TextBox40
        '
        Me.TextBox40.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox40.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox40.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox40.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox40.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox40.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox40.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox40.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox40.Height = 0.1979167!
        Me.TextBox40.Left = 2.746432!
        Me.TextBox40.Name = "TextBox40"
        Me.TextBox40.Style = "text-align: center; "
        Me.TextBox40.Text = "1.06"
        Me.TextBox40.Top = 1.5!
        Me.TextBox40.Width = 0.53125!
        '
        'TextBox41
        '
        Me.TextBox41.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox41.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox41.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox41.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox41.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox41.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox41.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox41.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox41.Height = 0.1979167!
        Me.TextBox41.Left = 3.277682!
        Me.TextBox41.Name = "TextBox41"
        Me.TextBox41.Style = "text-align: center; "
        Me.TextBox41.Text = "1.07"
        Me.TextBox41.Top = 1.5!
        Me.TextBox41.Width = 0.53125!
        '
        'TextBox42
        '
        Me.TextBox42.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox42.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox42.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox42.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox42.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox42.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox42.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox42.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox42.Height = 0.1979167!
        Me.TextBox42.Left = 3.808932!
        Me.TextBox42.Name = "TextBox42"
        Me.TextBox42.Style = "text-align: center; "
        Me.TextBox42.Text = "1.07"
        Me.TextBox42.Top = 1.5!
        Me.TextBox42.Width = 0.53125!
        '
        'TextBox43
        '
        Me.TextBox43.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox43.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox43.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox43.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox43.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox43.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox43.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox43.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox43.Height = 0.1979167!
        Me.TextBox43.Left = 4.340182!
        Me.TextBox43.Name = "TextBox43"
        Me.TextBox43.Style = "text-align: center; "
        Me.TextBox43.Text = "1.08"
        Me.TextBox43.Top = 1.5!
        Me.TextBox43.Width = 0.53125!
        '
        'TextBox44
        '
        Me.TextBox44.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox44.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox44.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox44.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox44.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox44.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox44.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox44.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox44.Height = 0.1979167!
        Me.TextBox44.Left = 4.871432!
        Me.TextBox44.Name = "TextBox44"
        Me.TextBox44.Style = "text-align: center; "
        Me.TextBox44.Text = "1.09"
        Me.TextBox44.Top = 1.5!
        Me.TextBox44.Width = 0.53125!
        '
        'TextBox45
        '
        Me.TextBox45.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox45.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox45.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox45.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox45.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox45.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox45.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox45.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox45.Height = 0.1979167!
        Me.TextBox45.Left = 5.402682!
        Me.TextBox45.Name = "TextBox45"
        Me.TextBox45.Style = "text-align: center; "
        Me.TextBox45.Text = "1.09"
        Me.TextBox45.Top = 1.5!
        Me.TextBox45.Width = 0.53125!
        '
        'TextBox46
        '
        Me.TextBox46.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox46.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox46.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox46.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox46.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox46.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox46.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox46.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox46.Height = 0.3937008!
        Me.TextBox46.Left = 0.6214319!
        Me.TextBox46.Name = "TextBox46"
        Me.TextBox46.Style = "text-align: center; background-color: #E0E0E0; "
        Me.TextBox46.Text = "30"
        Me.TextBox46.Top = 1.5!
        Me.TextBox46.Width = 0.5314961!
        '
        'txt39
        '
        Me.txt39.Border.BottomColor = System.Drawing.Color.Black
        Me.txt39.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txt39.Border.LeftColor = System.Drawing.Color.Black
        Me.txt39.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt39.Border.RightColor = System.Drawing.Color.Black
        Me.txt39.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt39.Border.TopColor = System.Drawing.Color.Black
        Me.txt39.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt39.Height = 0.1979167!
        Me.txt39.Left = 5.933931!
        Me.txt39.Name = "txt39"
        Me.txt39.Style = "text-align: center; "
        Me.txt39.Text = "1.03"
        Me.txt39.Top = 1.697917!
        Me.txt39.Width = 0.53125!
        '
        'txt30
        '
        Me.txt30.Border.BottomColor = System.Drawing.Color.Black
        Me.txt30.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txt30.Border.LeftColor = System.Drawing.Color.Black
        Me.txt30.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt30.Border.RightColor = System.Drawing.Color.Black
        Me.txt30.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt30.Border.TopColor = System.Drawing.Color.Black
        Me.txt30.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt30.Height = 0.1979167!
        Me.txt30.Left = 1.152682!
        Me.txt30.Name = "txt30"
        Me.txt30.Style = "text-align: center; "
        Me.txt30.Text = "1.00"
        Me.txt30.Top = 1.697917!
        Me.txt30.Width = 0.53125!
        '
        'txt31
        '
        Me.txt31.Border.BottomColor = System.Drawing.Color.Black
        Me.txt31.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txt31.Border.LeftColor = System.Drawing.Color.Black
        Me.txt31.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
    End Sub

End Class
