Imports DoubleEndlessMethodCarrierSakudou.basCommon
Imports DoubleEndlessMethodCarrierSakudou.basKumiawaseKei


Partial Public Class ARptShityuuKyoudoMon_No5
    Inherits DataDynamics.ActiveReports.ActiveReport3

#Region "インスタンス変数() As "
#End Region

#Region "レポートイベント() As "


    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        Me.TextBox25.Style = "ddo-char-set: 128; text-align: left; font-size: 3.75pt; white-space: nowrap; vertical" & _
            "-align: bottom; "
        Me.TextBox25.Text = "-2"
        Me.TextBox25.Top = 0.2935185!
        Me.TextBox25.Width = 0.1127449!
        Me.TextBox26.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox26.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox26.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox26.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox26.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox26.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox26.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox26.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox26.CanGrow = False
        Me.TextBox26.Height = 0.1140673!
        Me.TextBox26.Left = 4.777092!
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.Style = "ddo-char-set: 128; text-align: left; font-size: 3.75pt; white-space: nowrap; vertical" & _
            "-align: bottom; "
        Me.TextBox26.Text = "-2"
        Me.TextBox26.Top = 0.8354503!
        Me.TextBox26.Width = 0.1127449!
        Me.GroupFooter10.Height = 0!
        Me.GroupFooter10.Name = "GroupFooter10"
        Me.GroupFooter10.Visible = False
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
        Me.TextBox50.Left = 0.3937008!
        Me.TextBox50.Name = "TextBox50"
        Me.TextBox50.Style = "white-space: nowrap; "
        Me.TextBox50.Text = "F ' = ――― = ―――――― ="
        Me.TextBox50.Top = 0.7955545!
        Me.TextBox50.Width = 1.884982!
        Me.TextBox52.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox52.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox52.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox52.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox52.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox52.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox52.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox52.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox52.CanGrow = False
        Me.TextBox52.Height = 0.08662282!
        Me.TextBox52.Left = 0.4653154!
        Me.TextBox52.Name = "TextBox52"
        Me.TextBox52.Style = "font-size: 5pt; white-space: nowrap; vertical-align: top; "
        Me.TextBox52.Text = "2"
        Me.TextBox52.Top = 0.8653463!
        Me.TextBox52.Width = 0.08333334!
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
        Me.TextBox56.Left = 0.7843258!
        Me.TextBox56.Name = "TextBox56"
        Me.TextBox56.Style = "text-align: center; white-space: nowrap; vertical-align: bottom; "
        Me.TextBox56.Text = "Ry"
        Me.TextBox56.Top = 0.6622213!
        Me.TextBox56.Width = 0.3744976!
        Me.TextBox58.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox58.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox58.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox58.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox58.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox58.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox58.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox58.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox58.CanGrow = False
        Me.TextBox58.Height = 0.1979167!
        Me.TextBox58.Left = 0.7843258!
        Me.TextBox58.Name = "TextBox58"
        Me.TextBox58.Style = "text-align: center; white-space: nowrap; vertical-align: top; "
        Me.TextBox58.Text = "sinφ "
        Me.TextBox58.Top = 0.8809717!
        Me.TextBox58.Width = 0.3744976!
        Me.TextBox45.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox45.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox45.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox45.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox45.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox45.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox45.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox45.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox45.CanGrow = False
        Me.TextBox45.Height = 0.08662282!
        Me.TextBox45.Left = 4.06268!
        Me.TextBox45.Name = "TextBox45"
        Me.TextBox45.Style = "font-size: 5pt; white-space: nowrap; vertical-align: top; "
        Me.TextBox45.Text = "2"
        Me.TextBox45.Top = 0.2235636!
        Me.TextBox45.Width = 0.08333334!
        Me.TextBox61.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox61.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox61.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox61.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox61.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox61.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox61.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox61.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox61.CanGrow = False
        Me.TextBox61.Height = 0.08662282!
        Me.TextBox61.Left = 1.096826!
        Me.TextBox61.Name = "TextBox61"
        Me.TextBox61.Style = "font-size: 5pt; white-space: nowrap; vertical-align: top; "
        Me.TextBox61.Text = "2"
        Me.TextBox61.Top = 0.9343566!
        Me.TextBox61.Width = 0.08333334!
        Me.txtF2DashShikiFai2SG.Border.BottomColor = System.Drawing.Color.Black
        Me.txtF2DashShikiFai2SG.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF2DashShikiFai2SG.Border.LeftColor = System.Drawing.Color.Black
        Me.txtF2DashShikiFai2SG.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF2DashShikiFai2SG.Border.RightColor = System.Drawing.Color.Black
        Me.txtF2DashShikiFai2SG.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF2DashShikiFai2SG.Border.TopColor = System.Drawing.Color.Black
        Me.txtF2DashShikiFai2SG.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF2DashShikiFai2SG.CanGrow = False
        Me.txtF2DashShikiFai2SG.Height = 0.1979167!
        Me.txtF2DashShikiFai2SG.Left = 1.341617!
        Me.txtF2DashShikiFai2SG.Name = "txtF2DashShikiFai2SG"
        Me.txtF2DashShikiFai2SG.Style = "text-align: center; white-space: nowrap; vertical-align: top; "
        Me.txtF2DashShikiFai2SG.Text = "sin(@@.@)"
        Me.txtF2DashShikiFai2SG.Top = 0.8809717!
        Me.txtF2DashShikiFai2SG.Width = 0.7390808!
        Me.txtF2DashShikiRySG.Border.BottomColor = System.Drawing.Color.Black
        Me.txtF2DashShikiRySG.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF2DashShikiRySG.Border.LeftColor = System.Drawing.Color.Black
        Me.txtF2DashShikiRySG.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF2DashShikiRySG.Border.RightColor = System.Drawing.Color.Black
        Me.txtF2DashShikiRySG.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF2DashShikiRySG.Border.TopColor = System.Drawing.Color.Black
        Me.txtF2DashShikiRySG.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF2DashShikiRySG.CanGrow = False
        Me.txtF2DashShikiRySG.Height = 0.1979167!
        Me.txtF2DashShikiRySG.Left = 1.341617!
        Me.txtF2DashShikiRySG.Name = "txtF2DashShikiRySG"
        Me.txtF2DashShikiRySG.Style = "text-align: center; white-space: nowrap; vertical-align: bottom; "
        Me.txtF2DashShikiRySG.Tag = ""
        Me.txtF2DashShikiRySG.Text = "@@@@@.@@"
        Me.txtF2DashShikiRySG.Top = 0.6622213!
        Me.txtF2DashShikiRySG.Width = 0.7390808!
        Me.txtF2DashResultSG.Border.BottomColor = System.Drawing.Color.Black
        Me.txtF2DashResultSG.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF2DashResultSG.Border.LeftColor = System.Drawing.Color.Black
        Me.txtF2DashResultSG.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF2DashResultSG.Border.RightColor = System.Drawing.Color.Black
        Me.txtF2DashResultSG.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF2DashResultSG.Border.TopColor = System.Drawing.Color.Black
        Me.txtF2DashResultSG.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF2DashResultSG.CanGrow = False
        Me.txtF2DashResultSG.Height = 0.1979167!
        Me.txtF2DashResultSG.Left = 2.278682!
        Me.txtF2DashResultSG.Name = "txtF2DashResultSG"
        Me.txtF2DashResultSG.Style = "white-space: nowrap; "
        Me.txtF2DashResultSG.Text = "@@@ [@@@]"
        Me.txtF2DashResultSG.Top = 0.7955545!
        Me.txtF2DashResultSG.Width = 1.976128!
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
        Me.Sections.Add(Me.no5_1)
        Me.Sections.Add(Me.no5_1a_AssyukukajyuuCGS)
        Me.Sections.Add(Me.no5_1a_AssyukukajyuuSI)
        Me.Sections.Add(Me.no5_1b_AssyukuOuryokudoCGS)
        Me.Sections.Add(Me.no5_1b_AssyukuOuryokudoSI)
        Me.Sections.Add(Me.no5_2a_SuityokuKajyuuBF)
        Me.Sections.Add(Me.no5_2b_MageMomentBF_CGS)
        Me.Sections.Add(Me.no5_2b_MageMomentBF_SI)
        Me.Sections.Add(Me.no5_2c_AssyukuOuryokudoBF_CGS)
        Me.Sections.Add(Me.no5_2c_AssyukuOuryokudoBF_SI)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.GroupFooter10)
        Me.Sections.Add(Me.GroupFooter9)
        Me.Sections.Add(Me.GroupFooter8)
        Me.Sections.Add(Me.GroupFooter7)
        Me.Sections.Add(Me.GroupFooter6)
        Me.Sections.Add(Me.GroupFooter5)
        Me.Sections.Add(Me.GroupFooter4)
        Me.Sections.Add(Me.GroupFooter3)
        Me.Sections.Add(Me.GroupFooter2)
        Me.Sections.Add(Me.GroupFooter1)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-style: normal; text-decoration: none; font-weight: normal; color: Black; f" & _
                    "ont-family: ""ＭＳ 明朝""; ddo-char-set: 204; font-size: 9pt; vertical-align: middle; ", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold; ", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 14pt; font-weight: bold; ", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold; ", "Heading3", "Normal"))
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox38, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox39, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox40, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox41, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox42, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox43, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox44, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox46, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox47, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtC2ShikiRvSG_CGS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox49, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtC2ShikiWtSG_CGS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox51, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtC2ShikiH_SG_CGS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox53, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox55, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtC2ShikiWkSG_CGS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox57, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtC2ShikiL_SG_CGS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox59, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox60, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtC2ShikiPkSG_CGS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtC2ShikiF1SG_CGS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox63, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtC2ShikiCosFai1SG_CGS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox65, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtC2ShikiF2SG_CGS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox68, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtC2ShikiCosFai2SG_CGS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox70, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox71, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtC2ResultSG_CGS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox73, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox74, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox75, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox76, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox77, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox78, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox79, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox80, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox81, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox82, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtC2ShikiRvSG_SI, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox84, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtC2ShikiWtSG_SI, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox86, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtC2ShikiH_SG_SI, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox88, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox89, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtC2ShikiWkSG_SI, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox91, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtC2ShikiL_SG_SI, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox93, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox94, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtC2ShikiPkSG_SI, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtC2ShikiF1SG_SI, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox97, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtC2ShikiCosFai1SG_SI, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox99, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtC2ShikiF2SG_SI, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox101, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtC2ShikiCosFai2SG_SI, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox103, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox104, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtC2ResultSG_SI, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShigumaCShiki1SG_CGS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShigumaCShikiA_SG_CGS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShigumaCResultSG_CGS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShigumaCHikakuResultSG_CGS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShigumaCShiki1SG_SI, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShigumaCShikiA_SG_SI, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShigumaCResultSG_SI, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShigumaCHikakuResultSG_SI, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtADashShikiBF, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtADashResultBF, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRvbTeigiShiki, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRvbShiki1BF, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRvbShikiLkBF, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRvbResultBF, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox54, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox66, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox106, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM1Shiki1BF_CGS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox108, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM1ResultBF_CGS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox111, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox112, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox113, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox114, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox115, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM1Shiki1BF_SI, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox117, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM1ResultBF_SI, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox110, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox119, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox120, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox121, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox122, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox123, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox124, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox125, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox126, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox127, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShigumaCbResultBF_CGS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShigumaCbHikakuResultBF_CGS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox130, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox131, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShigumaCbShikiRvbBF_CGS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox133, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShigumaCbShikiFbBF_CGS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox135, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShigumaCbShikiCosFai1BF_CGS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox137, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShigumaCbShiki1BF_CGS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox139, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShigumaCbShikiM1BF_CGS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShigumaCbShikiZ_BF_CGS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShigumaCbShikiOmegaBF_CGS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShigumaCbShikiA_BF_CGS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox48, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShigumaCbShikiPkBF_CGS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox143, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox144, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox145, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox146, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox147, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox148, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox149, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox150, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox151, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox152, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShigumaCbResultBF_SI, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShigumaCbHikakuResultBF_SI, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox155, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox156, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShigumaCbShikiRvbBF_SI, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox158, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShigumaCbShikiFbBF_SI, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox160, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShigumaCbShikiCosFai1BF_SI, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox162, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShigumaCbShiki1BF_SI, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox164, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShigumaCbShikiM1BF_SI, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShigumaCbShikiZ_BF_SI, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShigumaCbShikiOmegaBF_SI, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShigumaCbShikiA_BF_SI, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShigumaCbShikiPkBF_SI, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox50, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox52, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox56, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox58, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox45, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox61, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtF2DashShikiFai2SG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtF2DashShikiRySG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtF2DashResultSG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

#End Region

End Class 'ARptShityuuKyoudoMon_No5
