Partial Public Class ARptKasagiZakutsuView
    Inherits DataDynamics.ActiveReports.ActiveReport3

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart9()
        Me.txt191.Border.RightColor = System.Drawing.Color.Black
        Me.txt191.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt191.Border.TopColor = System.Drawing.Color.Black
        Me.txt191.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt191.Height = 0.1979167!
        Me.txt191.Left = 1.683932!
        Me.txt191.Name = "txt191"
        Me.txt191.Style = "text-align: center; "
        Me.txt191.Text = "6.37"
        Me.txt191.Top = 6.249999!
        Me.txt191.Width = 0.53125!
        Me.txt192.Border.BottomColor = System.Drawing.Color.Black
        Me.txt192.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txt192.Border.LeftColor = System.Drawing.Color.Black
        Me.txt192.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt192.Border.RightColor = System.Drawing.Color.Black
        Me.txt192.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt192.Border.TopColor = System.Drawing.Color.Black
        Me.txt192.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt192.Height = 0.1979167!
        Me.txt192.Left = 2.215182!
        Me.txt192.Name = "txt192"
        Me.txt192.Style = "text-align: center; "
        Me.txt192.Text = "6.44"
        Me.txt192.Top = 6.249999!
        Me.txt192.Width = 0.53125!
        Me.txt193.Border.BottomColor = System.Drawing.Color.Black
        Me.txt193.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txt193.Border.LeftColor = System.Drawing.Color.Black
        Me.txt193.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt193.Border.RightColor = System.Drawing.Color.Black
        Me.txt193.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt193.Border.TopColor = System.Drawing.Color.Black
        Me.txt193.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt193.Height = 0.1979167!
        Me.txt193.Left = 2.746432!
        Me.txt193.Name = "txt193"
        Me.txt193.Style = "text-align: center; "
        Me.txt193.Text = "6.51"
        Me.txt193.Top = 6.249999!
        Me.txt193.Width = 0.53125!
        Me.txt194.Border.BottomColor = System.Drawing.Color.Black
        Me.txt194.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txt194.Border.LeftColor = System.Drawing.Color.Black
        Me.txt194.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt194.Border.RightColor = System.Drawing.Color.Black
        Me.txt194.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt194.Border.TopColor = System.Drawing.Color.Black
        Me.txt194.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt194.Height = 0.1979167!
        Me.txt194.Left = 3.277682!
        Me.txt194.Name = "txt194"
        Me.txt194.Style = "text-align: center; "
        Me.txt194.Text = "6.57"
        Me.txt194.Top = 6.249999!
        Me.txt194.Width = 0.53125!
        Me.txt195.Border.BottomColor = System.Drawing.Color.Black
        Me.txt195.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txt195.Border.LeftColor = System.Drawing.Color.Black
        Me.txt195.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt195.Border.RightColor = System.Drawing.Color.Black
        Me.txt195.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt195.Border.TopColor = System.Drawing.Color.Black
        Me.txt195.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt195.Height = 0.1979167!
        Me.txt195.Left = 3.808932!
        Me.txt195.Name = "txt195"
        Me.txt195.Style = "text-align: center; "
        Me.txt195.Text = "6.64"
        Me.txt195.Top = 6.249999!
        Me.txt195.Width = 0.53125!
        Me.txt196.Border.BottomColor = System.Drawing.Color.Black
        Me.txt196.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txt196.Border.LeftColor = System.Drawing.Color.Black
        Me.txt196.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt196.Border.RightColor = System.Drawing.Color.Black
        Me.txt196.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt196.Border.TopColor = System.Drawing.Color.Black
        Me.txt196.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt196.Height = 0.1979167!
        Me.txt196.Left = 4.340182!
        Me.txt196.Name = "txt196"
        Me.txt196.Style = "text-align: center; "
        Me.txt196.Text = "6.71"
        Me.txt196.Top = 6.249999!
        Me.txt196.Width = 0.53125!
        Me.txt197.Border.BottomColor = System.Drawing.Color.Black
        Me.txt197.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txt197.Border.LeftColor = System.Drawing.Color.Black
        Me.txt197.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt197.Border.RightColor = System.Drawing.Color.Black
        Me.txt197.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt197.Border.TopColor = System.Drawing.Color.Black
        Me.txt197.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt197.Height = 0.1979167!
        Me.txt197.Left = 4.871432!
        Me.txt197.Name = "txt197"
        Me.txt197.Style = "text-align: center; "
        Me.txt197.Text = "6.78"
        Me.txt197.Top = 6.249999!
        Me.txt197.Width = 0.53125!
        Me.txt198.Border.BottomColor = System.Drawing.Color.Black
        Me.txt198.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txt198.Border.LeftColor = System.Drawing.Color.Black
        Me.txt198.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt198.Border.RightColor = System.Drawing.Color.Black
        Me.txt198.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt198.Border.TopColor = System.Drawing.Color.Black
        Me.txt198.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt198.Height = 0.1979167!
        Me.txt198.Left = 5.402682!
        Me.txt198.Name = "txt198"
        Me.txt198.Style = "text-align: center; "
        Me.txt198.Text = "6.85"
        Me.txt198.Top = 6.249999!
        Me.txt198.Width = 0.53125!
        Me.txt200.Border.BottomColor = System.Drawing.Color.Black
        Me.txt200.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt200.Border.LeftColor = System.Drawing.Color.Black
        Me.txt200.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt200.Border.RightColor = System.Drawing.Color.Black
        Me.txt200.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt200.Border.TopColor = System.Drawing.Color.Black
        Me.txt200.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txt200.Height = 0.1979167!
        Me.txt200.Left = 1.152682!
        Me.txt200.Name = "txt200"
        Me.txt200.Style = "text-align: center; "
        Me.txt200.Text = "6.99"
        Me.txt200.Top = 6.447916!
        Me.txt200.Width = 0.53125!
        Me.TextBox300.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox300.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox300.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox300.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox300.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox300.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox300.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox300.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox300.Height = 0.1979167!
        Me.TextBox300.Left = 5.933932!
        Me.TextBox300.Name = "TextBox300"
        Me.TextBox300.Style = "text-align: center; "
        Me.TextBox300.Text = Nothing
        Me.TextBox300.Top = 6.447916!
        Me.TextBox300.Width = 0.53125!
        Me.TextBox302.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox302.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox302.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox302.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox302.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox302.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox302.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox302.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox302.Height = 0.1979167!
        Me.TextBox302.Left = 1.683932!
        Me.TextBox302.Name = "TextBox302"
        Me.TextBox302.Style = "text-align: center; "
        Me.TextBox302.Text = Nothing
        Me.TextBox302.Top = 6.447916!
        Me.TextBox302.Width = 0.53125!
        Me.TextBox303.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox303.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox303.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox303.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox303.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox303.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox303.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox303.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox303.Height = 0.1979167!
        Me.TextBox303.Left = 2.215182!
        Me.TextBox303.Name = "TextBox303"
        Me.TextBox303.Style = "text-align: center; "
        Me.TextBox303.Text = Nothing
        Me.TextBox303.Top = 6.447916!
        Me.TextBox303.Width = 0.53125!
        Me.TextBox304.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox304.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox304.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox304.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox304.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox304.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox304.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox304.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox304.Height = 0.1979167!
        Me.TextBox304.Left = 2.746432!
        Me.TextBox304.Name = "TextBox304"
        Me.TextBox304.Style = "text-align: center; "
        Me.TextBox304.Text = Nothing
        Me.TextBox304.Top = 6.447916!
        Me.TextBox304.Width = 0.53125!
        Me.TextBox305.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox305.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox305.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox305.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox305.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox305.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox305.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox305.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox305.Height = 0.1979167!
        Me.TextBox305.Left = 3.277682!
        Me.TextBox305.Name = "TextBox305"
        Me.TextBox305.Style = "text-align: center; "
        Me.TextBox305.Text = Nothing
        Me.TextBox305.Top = 6.447916!
        Me.TextBox305.Width = 0.53125!
        Me.TextBox306.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox306.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox306.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox306.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox306.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox306.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox306.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox306.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox306.Height = 0.1979167!
        Me.TextBox306.Left = 3.808932!
        Me.TextBox306.Name = "TextBox306"
        Me.TextBox306.Style = "text-align: center; "
        Me.TextBox306.Text = Nothing
        Me.TextBox306.Top = 6.447916!
        Me.TextBox306.Width = 0.53125!
        Me.TextBox307.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox307.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox307.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox307.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox307.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox307.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox307.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox307.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox307.Height = 0.1979167!
        Me.TextBox307.Left = 4.340182!
        Me.TextBox307.Name = "TextBox307"
        Me.TextBox307.Style = "text-align: center; "
        Me.TextBox307.Text = Nothing
        Me.TextBox307.Top = 6.447916!
        Me.TextBox307.Width = 0.53125!
        Me.TextBox308.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox308.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox308.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox308.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox308.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox308.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox308.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox308.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox308.Height = 0.1979167!
        Me.TextBox308.Left = 4.871432!
        Me.TextBox308.Name = "TextBox308"
        Me.TextBox308.Style = "text-align: center; "
        Me.TextBox308.Text = Nothing
        Me.TextBox308.Top = 6.447916!
        Me.TextBox308.Width = 0.53125!
        Me.TextBox309.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox309.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox309.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox309.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox309.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox309.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox309.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox309.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox309.Height = 0.1979167!
        Me.TextBox309.Left = 5.402682!
        Me.TextBox309.Name = "TextBox309"
        Me.TextBox309.Style = "text-align: center; "
        Me.TextBox309.Text = Nothing
        Me.TextBox309.Top = 6.447916!
        Me.TextBox309.Width = 0.53125!
        Me.TextBox55.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox55.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox55.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox55.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox55.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox55.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox55.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox55.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox55.Height = 0.1979167!
        Me.TextBox55.Left = 1.010755!
        Me.TextBox55.Name = "TextBox55"
        Me.TextBox55.Style = ""
        Me.TextBox55.Text = "3.「λ<20」の場合における座屈係数の値は全て「1.00」とする。"
        Me.TextBox55.Top = 7.535415!
        Me.TextBox55.Width = 5.473958!
        'ARptKasagiZakutsuView
        Me.MasterReport = False
        Me.PageSettings.DefaultPaperSize = False
        Me.PageSettings.Margins.Bottom = 0.3937008!
        Me.PageSettings.Margins.Left = 0.3937008!
        Me.PageSettings.Margins.Right = 0.3937008!
        Me.PageSettings.Margins.Top = 0.3937008!
        Me.PageSettings.Orientation = DataDynamics.ActiveReports.Document.PageOrientation.Portrait
        Me.PageSettings.PaperHeight = 11.69291!
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.PageSettings.PaperWidth = 8.267716!
        Me.PrintWidth = 7.086614!
        Me.ScriptLanguage = "VB.NET"
        Me.Sections.Add(Me.Detail)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-style: normal; text-decoration: none; font-weight: normal; color: Black; font-fa" & _
                    "mily: ""ＭＳ 明朝""; ddo-char-set: 204; font-size: 9pt; vertical-align: middle; ", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold; ", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 14pt; font-weight: bold; ", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold; ", "Heading3", "Normal"))
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox46, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt39, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt38, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox68, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox90, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox112, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox134, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox156, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox178, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox200, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox211, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox222, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox233, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox244, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox255, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox266, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox277, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox288, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox299, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox310, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox57, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox79, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox101, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox123, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox38, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox39, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox40, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox41, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox42, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox43, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox44, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox45, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt40, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt49, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt41, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt42, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt43, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt44, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt45, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt46, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt47, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt48, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox59, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox58, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox60, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox61, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox62, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox63, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox64, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox65, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox66, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox67, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt59, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt50, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt51, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt52, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt53, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt54, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt55, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt56, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt57, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt58, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox80, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox82, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox83, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox84, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox85, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox86, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox87, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox88, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox89, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox81, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt60, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt69, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt61, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt62, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt63, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt64, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt65, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt66, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt67, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt68, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox103, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox102, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox104, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox105, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox106, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox107, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox108, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox109, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox110, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox111, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt70, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt79, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt71, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt72, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt73, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt74, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt75, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt76, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt77, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt78, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox128, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox125, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox126, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox127, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox124, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox129, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox130, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox131, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox132, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox133, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt80, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt89, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt81, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt82, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt83, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt84, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt85, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt86, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt87, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt88, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox146, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox148, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox149, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox150, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox151, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox152, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox153, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox154, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox155, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox147, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt90, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt91, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt92, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt93, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt94, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt95, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt96, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt97, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt98, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt99, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox169, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt100, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt109, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt101, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt102, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt103, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt104, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt105, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt106, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt107, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt108, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox47, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox48, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox49, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox50, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox51, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox52, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox53, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox54, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt110, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt119, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt111, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt112, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt113, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt114, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt115, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt116, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt117, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt118, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt120, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt121, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt122, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt123, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt124, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt125, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt126, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt127, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt128, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt129, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt130, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt139, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt131, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt132, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt133, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt134, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt135, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt136, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt137, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt138, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt140, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt149, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt141, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt142, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt143, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt144, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt145, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt146, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt147, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt148, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt150, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt159, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt151, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt152, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt153, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt154, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt155, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt156, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt157, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt158, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt160, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt169, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt161, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt162, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt163, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt164, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt165, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt166, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt167, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt168, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt170, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt179, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt171, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt172, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt173, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt174, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt175, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt176, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt177, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt178, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt180, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt189, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt181, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt182, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt183, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt184, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt185, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt186, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt187, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt188, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt190, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt199, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt191, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt192, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt193, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt194, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt195, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt196, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt197, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt198, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt200, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox300, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox302, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox303, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox304, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox305, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox306, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox307, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox308, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox309, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox55, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()
    End Sub

End Class
