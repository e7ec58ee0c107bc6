Option Strict Off
Option Explicit On

Imports DataDynamics.ActiveReports

Partial Public Class ARptKasagiZakutsuView
    Inherits DataDynamics.ActiveReports.ActiveReport3

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        '
        'TextBox68
        '
        Me.TextBox68.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox68.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox68.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox68.Height = 0.3937008!
        Me.TextBox68.Left = 0.6214319!
        Me.TextBox68.Name = "TextBox68"
        Me.TextBox68.Style = "text-align: center; background-color: #E0E0E0; "
        Me.TextBox68.Text = "40"
        Me.TextBox68.Top = 1.895834!
        Me.TextBox68.Width = 0.5314961!
        '
        'TextBox90
        '
        Me.TextBox90.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox90.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox90.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox90.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox90.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox90.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox90.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox90.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox90.Height = 0.3937008!
        Me.TextBox90.Left = 0.6214319!
        Me.TextBox90.Name = "TextBox90"
        Me.TextBox90.Style = "text-align: center; background-color: #E0E0E0; "
        Me.TextBox90.Text = "50"
        Me.TextBox90.Top = 2.291667!
        Me.TextBox90.Width = 0.5314961!
        '
        'TextBox112
        '
        Me.TextBox112.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox112.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox112.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox112.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox112.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox112.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox112.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox112.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox112.Height = 0.3937008!
        Me.TextBox112.Left = 0.6214319!
        Me.TextBox112.Name = "TextBox112"
        Me.TextBox112.Style = "text-align: center; background-color: #E0E0E0; "
        Me.TextBox112.Text = "60"
        Me.TextBox112.Top = 2.687501!
        Me.TextBox112.Width = 0.5314961!
        '
        'TextBox134
        '
        Me.TextBox134.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox134.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox134.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox134.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox134.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox134.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox134.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox134.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox134.Height = 0.3937008!
        Me.TextBox134.Left = 0.6214319!
        Me.TextBox134.Name = "TextBox134"
        Me.TextBox134.Style = "text-align: center; background-color: #E0E0E0; "
        Me.TextBox134.Text = "70"
        Me.TextBox134.Top = 3.083334!
        Me.TextBox134.Width = 0.5314961!
        '
        'TextBox156
        '
        Me.TextBox156.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox156.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox156.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox156.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox156.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox156.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox156.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox156.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox156.Height = 0.3937008!
        Me.TextBox156.Left = 0.6214319!
        Me.TextBox156.Name = "TextBox156"
        Me.TextBox156.Style = "text-align: center; background-color: #E0E0E0; "
        Me.TextBox156.Text = "80"
        Me.TextBox156.Top = 3.479168!
        Me.TextBox156.Width = 0.5314961!
        '
        'TextBox178
        '
        Me.TextBox178.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox178.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox178.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox178.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox178.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox178.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox178.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox178.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox178.Height = 0.3937008!
        Me.TextBox178.Left = 0.6214319!
        Me.TextBox178.Name = "TextBox178"
        Me.TextBox178.Style = "text-align: center; background-color: #E0E0E0; "
        Me.TextBox178.Text = "90"
        Me.TextBox178.Top = 3.875001!
        Me.TextBox178.Width = 0.5314961!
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
        Me.TextBox200.Height = 0.3937008!
        Me.TextBox200.Left = 0.6214319!
        Me.TextBox200.Name = "TextBox200"
        Me.TextBox200.Style = "text-align: center; background-color: #E0E0E0; "
        Me.TextBox200.Text = "100"
        Me.TextBox200.Top = 4.270834!
        Me.TextBox200.Width = 0.5314961!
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
        Me.TextBox211.Top = 4.666667!
        Me.TextBox211.Width = 0.53125!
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
        Me.TextBox222.Top = 4.864583!
        Me.TextBox222.Width = 0.53125!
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
        Me.TextBox233.Top = 5.0625!
        Me.TextBox233.Width = 0.53125!
        '
        'TextBox244
        '
        Me.TextBox244.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox244.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox244.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox244.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox244.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox244.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox244.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox244.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox244.Height = 0.1979167!
        Me.TextBox244.Left = 0.6214319!
        Me.TextBox244.Name = "TextBox244"
        Me.TextBox244.Style = "text-align: center; background-color: #E0E0E0; "
        Me.TextBox244.Text = "140"
        Me.TextBox244.Top = 5.260417!
        Me.TextBox244.Width = 0.53125!
        '
        'TextBox255
        '
        Me.TextBox255.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox255.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox255.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox255.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox255.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox255.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox255.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox255.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox255.Height = 0.1979167!
        Me.TextBox255.Left = 0.6214319!
        Me.TextBox255.Name = "TextBox255"
        Me.TextBox255.Style = "text-align: center; background-color: #E0E0E0; "
        Me.TextBox255.Text = "150"
        Me.TextBox255.Top = 5.458333!
        Me.TextBox255.Width = 0.53125!
        '
        'TextBox266
        '
        Me.TextBox266.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox266.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox266.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox266.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox266.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox266.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox266.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox266.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox266.Height = 0.1979167!
        Me.TextBox266.Left = 0.6214319!
        Me.TextBox266.Name = "TextBox266"
        Me.TextBox266.Style = "text-align: center; background-color: #E0E0E0; "
        Me.TextBox266.Text = "160"
        Me.TextBox266.Top = 5.656249!
        Me.TextBox266.Width = 0.53125!
        '
        'TextBox277
        '
        Me.TextBox277.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox277.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox277.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox277.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox277.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox277.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox277.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox277.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox277.Height = 0.1979167!
        Me.TextBox277.Left = 0.6214319!
        Me.TextBox277.Name = "TextBox277"
        Me.TextBox277.Style = "text-align: center; background-color: #E0E0E0; "
        Me.TextBox277.Text = "170"
        Me.TextBox277.Top = 5.854166!
        Me.TextBox277.Width = 0.53125!
        '
        'TextBox288
        '
        Me.TextBox288.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox288.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox288.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox288.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox288.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox288.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox288.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox288.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox288.Height = 0.1979167!
        Me.TextBox288.Left = 0.6214319!
        Me.TextBox288.Name = "TextBox288"
        Me.TextBox288.Style = "text-align: center; background-color: #E0E0E0; "
        Me.TextBox288.Text = "180"
        Me.TextBox288.Top = 6.052082!
        Me.TextBox288.Width = 0.53125!
        '
        'TextBox299
        '
        Me.TextBox299.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox299.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox299.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox299.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox299.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox299.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox299.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox299.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox299.Height = 0.1979167!
        Me.TextBox299.Left = 0.6214319!
        Me.TextBox299.Name = "TextBox299"
        Me.TextBox299.Style = "text-align: center; background-color: #E0E0E0; "
        Me.TextBox299.Text = "190"
        Me.TextBox299.Top = 6.249999!
        Me.TextBox299.Width = 0.53125!
        '
        'TextBox310
        '
        Me.TextBox310.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox310.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox310.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox310.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox310.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox310.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox310.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox310.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox310.Height = 0.1979167!
        Me.TextBox310.Left = 0.6214319!
        Me.TextBox310.Name = "TextBox310"
        Me.TextBox310.Style = "text-align: center; background-color: #E0E0E0; "
        Me.TextBox310.Text = "200"
        Me.TextBox310.Top = 6.447916!
        Me.TextBox310.Width = 0.53125!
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
        Me.TextBox35.Height = 0.1979167!
        Me.TextBox35.Left = 0.6214319!
        Me.TextBox35.Name = "TextBox35"
        Me.TextBox35.Style = ""
        Me.TextBox35.Text = "(注)"
        Me.TextBox35.Top = 6.741665!
        Me.TextBox35.Width = 0.3893232!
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
        Me.TextBox57.Height = 0.1979167!
        Me.TextBox57.Left = 1.010755!
        Me.TextBox57.Name = "TextBox57"
        Me.TextBox57.Style = ""
        Me.TextBox57.Text = "1.これらの表において、λは、有効細長比を表わすものとする。"
        Me.TextBox57.Top = 6.741665!
        Me.TextBox57.Width = 5.473958!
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
        Me.TextBox79.Height = 0.1979167!
        Me.TextBox79.Left = 1.010755!
        Me.TextBox79.Name = "TextBox79"
        Me.TextBox79.Style = ""
        Me.TextBox79.Text = "2.これらの表において、座屈係数が上下二段に示されている場合は、上段の数値は管厚が外径の" & _
            ""
        Me.TextBox79.Top = 6.939582!
        Me.TextBox79.Width = 5.473958!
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
        Me.TextBox101.Height = 0.1979167!
        Me.TextBox101.Left = 1.010755!
        Me.TextBox101.Name = "TextBox101"
        Me.TextBox101.Style = ""
        Me.TextBox101.Text = "  6分の1以下の鋼管以外の鋼材の座屈係数を、下段の数値は管厚が外径の6分の1以下の鋼管の座" & _
            ""
        Me.TextBox101.Top = 7.137499!
        Me.TextBox101.Width = 5.473958!
        '
        'TextBox123
        '
        Me.TextBox123.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox123.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox123.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox123.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox123.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox123.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox123.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox123.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox123.Height = 0.1979167!
        Me.TextBox123.Left = 1.010755!
        Me.TextBox123.Name = "TextBox123"
        Me.TextBox123.Style = ""
        Me.TextBox123.Text = "  屈係数を表すものとする。"
        Me.TextBox123.Top = 7.335414!
        Me.TextBox123.Width = 5.473958!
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
        Me.TextBox37.Text = "1.00"
        Me.TextBox37.Top = 1.697917!
        Me.TextBox37.Width = 0.53125!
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
        Me.TextBox36.Text = "1.01"
        Me.TextBox36.Top = 1.697917!
        Me.TextBox36.Width = 0.53125!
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
        Me.TextBox38.Text = "1.00"
        Me.TextBox38.Top = 1.697917!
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
        Me.TextBox39.Text = "1.00"
        Me.TextBox39.Top = 1.697917!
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
        Me.TextBox40.Text = "1.00"
        Me.TextBox40.Top = 1.697917!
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
        Me.TextBox41.Text = "1.00"
        Me.TextBox41.Top = 1.697917!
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
        Me.TextBox42.Text = "1.00"
        Me.TextBox42.Top = 1.697917!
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
        Me.TextBox43.Text = "1.00"
        Me.TextBox43.Top = 1.697917!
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
        Me.TextBox44.Text = "1.00"
        Me.TextBox44.Top = 1.697917!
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
        Me.TextBox45.Text = "1.01"
        Me.TextBox45.Top = 1.697917!
        Me.TextBox45.Width = 0.53125!
        '
        'txt40
        '
        Me.txt40.Border.BottomColor = System.Drawing.Color.Black
        Me.txt40.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txt40.Border.LeftColor = System.Drawing.Color.Black
        Me.txt40.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt40.Border.RightColor = System.Drawing.Color.Black
        Me.txt40.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt40.Border.TopColor = System.Drawing.Color.Black
        Me.txt40.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt40.Height = 0.1979167!
        Me.txt40.Left = 1.152682!
        Me.txt40.Name = "txt40"
        Me.txt40.Style = "text-align: center; "
        Me.txt40.Text = "1.09"
        Me.txt40.Top = 1.895834!
        Me.txt40.Width = 0.53125!
        '
        'txt49
        '
        Me.txt49.Border.BottomColor = System.Drawing.Color.Black
        Me.txt49.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txt49.Border.LeftColor = System.Drawing.Color.Black
        Me.txt49.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt49.Border.RightColor = System.Drawing.Color.Black
        Me.txt49.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt49.Border.TopColor = System.Drawing.Color.Black
        Me.txt49.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt49.Height = 0.1979167!
        Me.txt49.Left = 5.933932!
        Me.txt49.Name = "txt49"
        Me.txt49.Style = "text-align: center; "
        Me.txt49.Text = "1.15"
        Me.txt49.Top = 1.895834!
        Me.txt49.Width = 0.53125!
        '
        'txt41
        '
        Me.txt41.Border.BottomColor = System.Drawing.Color.Black
        Me.txt41.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txt41.Border.LeftColor = System.Drawing.Color.Black
        Me.txt41.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt41.Border.RightColor = System.Drawing.Color.Black
        Me.txt41.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt41.Border.TopColor = System.Drawing.Color.Black
        Me.txt41.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt41.Height = 0.1979167!
        Me.txt41.Left = 1.683932!
        Me.txt41.Name = "txt41"
        Me.txt41.Style = "text-align: center; "
        Me.txt41.Text = "1.10"
        Me.txt41.Top = 1.895834!
        Me.txt41.Width = 0.53125!
        '
        'txt42
        '
        Me.txt42.Border.BottomColor = System.Drawing.Color.Black
        Me.txt42.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txt42.Border.LeftColor = System.Drawing.Color.Black
        Me.txt42.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt42.Border.RightColor = System.Drawing.Color.Black
        Me.txt42.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt42.Border.TopColor = System.Drawing.Color.Black
        Me.txt42.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt42.Height = 0.1979167!
        Me.txt42.Left = 2.215182!
        Me.txt42.Name = "txt42"
        Me.txt42.Style = "text-align: center; "
        Me.txt42.Text = "1.10"
        Me.txt42.Top = 1.895834!
        Me.txt42.Width = 0.53125!
        '
        'txt43
        '
        Me.txt43.Border.BottomColor = System.Drawing.Color.Black
        Me.txt43.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txt43.Border.LeftColor = System.Drawing.Color.Black
        Me.txt43.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt43.Border.RightColor = System.Drawing.Color.Black
        Me.txt43.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt43.Border.TopColor = System.Drawing.Color.Black
        Me.txt43.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt43.Height = 0.1979167!
        Me.txt43.Left = 2.746432!
        Me.txt43.Name = "txt43"
        Me.txt43.Style = "text-align: center; "
        Me.txt43.Text = "1.11"
        Me.txt43.Top = 1.895834!
        Me.txt43.Width = 0.53125!
        '
        'txt44
        '
        Me.txt44.Border.BottomColor = System.Drawing.Color.Black
        Me.txt44.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txt44.Border.LeftColor = System.Drawing.Color.Black
        Me.txt44.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt44.Border.RightColor = System.Drawing.Color.Black
        Me.txt44.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt44.Border.TopColor = System.Drawing.Color.Black
        Me.txt44.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt44.Height = 0.1979167!
        Me.txt44.Left = 3.277682!
        Me.txt44.Name = "txt44"
        Me.txt44.Style = "text-align: center; "
        Me.txt44.Text = "1.12"
        Me.txt44.Top = 1.895834!
        Me.txt44.Width = 0.53125!
        '
        'txt45
        '
        Me.txt45.Border.BottomColor = System.Drawing.Color.Black
        Me.txt45.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txt45.Border.LeftColor = System.Drawing.Color.Black
        Me.txt45.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt45.Border.RightColor = System.Drawing.Color.Black
        Me.txt45.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt45.Border.TopColor = System.Drawing.Color.Black
        Me.txt45.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt45.Height = 0.1979167!
        Me.txt45.Left = 3.808932!
        Me.txt45.Name = "txt45"
        Me.txt45.Style = "text-align: center; "
        Me.txt45.Text = "1.12"
        Me.txt45.Top = 1.895834!
        Me.txt45.Width = 0.53125!
        '
        'txt46
        '
        Me.txt46.Border.BottomColor = System.Drawing.Color.Black
        Me.txt46.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txt46.Border.LeftColor = System.Drawing.Color.Black
        Me.txt46.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt46.Border.RightColor = System.Drawing.Color.Black
        Me.txt46.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt46.Border.TopColor = System.Drawing.Color.Black
        Me.txt46.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt46.Height = 0.1979167!
        Me.txt46.Left = 4.340182!
        Me.txt46.Name = "txt46"
        Me.txt46.Style = "text-align: center; "
        Me.txt46.Text = "1.13"
        Me.txt46.Top = 1.895834!
        Me.txt46.Width = 0.53125!
        '
        'txt47
        '
        Me.txt47.Border.BottomColor = System.Drawing.Color.Black
        Me.txt47.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txt47.Border.LeftColor = System.Drawing.Color.Black
        Me.txt47.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt47.Border.RightColor = System.Drawing.Color.Black
        Me.txt47.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt47.Border.TopColor = System.Drawing.Color.Black
        Me.txt47.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt47.Height = 0.1979167!
        Me.txt47.Left = 4.871432!
        Me.txt47.Name = "txt47"
        Me.txt47.Style = "text-align: center; "
        Me.txt47.Text = "1.14"
        Me.txt47.Top = 1.895834!
        Me.txt47.Width = 0.53125!
        '
        'txt48
        '
        Me.txt48.Border.BottomColor = System.Drawing.Color.Black
        Me.txt48.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txt48.Border.LeftColor = System.Drawing.Color.Black
        Me.txt48.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt48.Border.RightColor = System.Drawing.Color.Black
        Me.txt48.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt48.Border.TopColor = System.Drawing.Color.Black
        Me.txt48.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
    End Sub

End Class
