Imports System.ComponentModel
Imports DataDynamics.ActiveReports
Imports DataDynamics.ActiveReports.Document

Partial Class ARptShityuuKyoudoMon_No3
    Inherits DataDynamics.ActiveReports.ActiveReport3

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        '
        'TextBox37
        '
        Me.TextBox37.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox37.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox37.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox37.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox37.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox37.CanGrow = False
        Me.TextBox37.Height = 0.1979167!
        Me.TextBox37.Left = 1.883283!
        Me.TextBox37.Name = "TextBox37"
        Me.TextBox37.Style = "text-align: center; white-space: nowrap; "
        Me.TextBox37.Text = "×"
        Me.TextBox37.Top = 0.2749995!
        Me.TextBox37.Width = 0.145833!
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
        Me.TextBox38.Left = 1.883283!
        Me.TextBox38.Name = "TextBox38"
        Me.TextBox38.Style = "text-align: center; white-space: nowrap; "
        Me.TextBox38.Text = "×"
        Me.TextBox38.Top = 0.4729155!
        Me.TextBox38.Width = 0.145833!
        '
        'txtMvShikiA_SI
        '
        Me.txtMvShikiA_SI.Border.BottomColor = System.Drawing.Color.Black
        Me.txtMvShikiA_SI.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtMvShikiA_SI.Border.LeftColor = System.Drawing.Color.Black
        Me.txtMvShikiA_SI.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtMvShikiA_SI.Border.RightColor = System.Drawing.Color.Black
        Me.txtMvShikiA_SI.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtMvShikiA_SI.Border.TopColor = System.Drawing.Color.Black
        Me.txtMvShikiA_SI.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtMvShikiA_SI.CanGrow = False
        Me.txtMvShikiA_SI.Height = 0.1979167!
        Me.txtMvShikiA_SI.Left = 2.029116!
        Me.txtMvShikiA_SI.Name = "txtMvShikiA_SI"
        Me.txtMvShikiA_SI.Style = "text-align: center; white-space: nowrap; "
        Me.txtMvShikiA_SI.Text = "@@@"
        Me.txtMvShikiA_SI.Top = 0.2749995!
        Me.txtMvShikiA_SI.Width = 0.3229164!
        '
        'txtMyShikiA_SI
        '
        Me.txtMyShikiA_SI.Border.BottomColor = System.Drawing.Color.Black
        Me.txtMyShikiA_SI.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtMyShikiA_SI.Border.LeftColor = System.Drawing.Color.Black
        Me.txtMyShikiA_SI.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtMyShikiA_SI.Border.RightColor = System.Drawing.Color.Black
        Me.txtMyShikiA_SI.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtMyShikiA_SI.Border.TopColor = System.Drawing.Color.Black
        Me.txtMyShikiA_SI.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtMyShikiA_SI.CanGrow = False
        Me.txtMyShikiA_SI.Height = 0.1979167!
        Me.txtMyShikiA_SI.Left = 2.029116!
        Me.txtMyShikiA_SI.Name = "txtMyShikiA_SI"
        Me.txtMyShikiA_SI.Style = "text-align: center; white-space: nowrap; "
        Me.txtMyShikiA_SI.Text = "@@@"
        Me.txtMyShikiA_SI.Top = 0.4729155!
        Me.txtMyShikiA_SI.Width = 0.3229164!
        '
        'TextBox45
        '
        Me.TextBox45.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox45.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox45.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox45.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox45.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox45.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox45.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox45.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox45.CanGrow = False
        Me.TextBox45.Height = 0.1979167!
        Me.TextBox45.Left = 2.352033!
        Me.TextBox45.Name = "TextBox45"
        Me.TextBox45.Style = "text-align: center; white-space: nowrap; "
        Me.TextBox45.Text = "×"
        Me.TextBox45.Top = 0.2749995!
        Me.TextBox45.Width = 0.145833!
        '
        'TextBox46
        '
        Me.TextBox46.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox46.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox46.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox46.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox46.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox46.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox46.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox46.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox46.CanGrow = False
        Me.TextBox46.Height = 0.1979167!
        Me.TextBox46.Left = 2.352033!
        Me.TextBox46.Name = "TextBox46"
        Me.TextBox46.Style = "text-align: center; white-space: nowrap; "
        Me.TextBox46.Text = "×"
        Me.TextBox46.Top = 0.4729155!
        Me.TextBox46.Width = 0.145833!
        '
        'TextBox47
        '
        Me.TextBox47.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox47.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox47.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox47.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox47.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox47.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox47.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox47.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox47.CanGrow = False
        Me.TextBox47.Height = 0.1979167!
        Me.TextBox47.Left = 2.497866!
        Me.TextBox47.Name = "TextBox47"
        Me.TextBox47.Style = "text-align: center; white-space: nowrap; "
        Me.TextBox47.Text = "10"
        Me.TextBox47.Top = 0.2749995!
        Me.TextBox47.Width = 0.208333!
        '
        'TextBox48
        '
        Me.TextBox48.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox48.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox48.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox48.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox48.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox48.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox48.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox48.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox48.CanGrow = False
        Me.TextBox48.Height = 0.1979167!
        Me.TextBox48.Left = 2.497866!
        Me.TextBox48.Name = "TextBox48"
        Me.TextBox48.Style = "text-align: center; white-space: nowrap; "
        Me.TextBox48.Text = "10"
        Me.TextBox48.Top = 0.4729155!
        Me.TextBox48.Width = 0.208333!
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
        Me.TextBox54.Height = 0.1140673!
        Me.TextBox54.Left = 2.66892!
        Me.TextBox54.Name = "TextBox54"
        Me.TextBox54.Style = "ddo-char-set: 128; text-align: left; font-size: 3.75pt; white-space: nowrap; ver" & _
            "tical-align: bottom; "
        Me.TextBox54.Text = "-2"
        Me.TextBox54.Top = 0.2692974!
        Me.TextBox54.Width = 0.1127449!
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
        Me.TextBox55.Height = 0.1140673!
        Me.TextBox55.Left = 2.66892!
        Me.TextBox55.Name = "TextBox55"
        Me.TextBox55.Style = "ddo-char-set: 128; text-align: left; font-size: 3.75pt; white-space: nowrap; ver" & _
            "tical-align: bottom; "
        Me.TextBox55.Text = "-2"
        Me.TextBox55.Top = 0.4743412!
        Me.TextBox55.Width = 0.1127449!
        '
        'TextBox56
        '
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
        Me.TextBox56.Left = 2.777472!
        Me.TextBox56.Name = "TextBox56"
        Me.TextBox56.Style = "text-align: center; white-space: nowrap; "
        Me.TextBox56.Text = "="
        Me.TextBox56.Top = 0.2683105!
        Me.TextBox56.Width = 0.145833!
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
        Me.TextBox57.Left = 2.777472!
        Me.TextBox57.Name = "TextBox57"
        Me.TextBox57.Style = "text-align: center; white-space: nowrap; "
        Me.TextBox57.Text = "="
        Me.TextBox57.Top = 0.4662264!
        Me.TextBox57.Width = 0.145833!
        '
        'txtMvResult_SI
        '
        Me.txtMvResult_SI.Border.BottomColor = System.Drawing.Color.Black
        Me.txtMvResult_SI.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtMvResult_SI.Border.LeftColor = System.Drawing.Color.Black
        Me.txtMvResult_SI.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtMvResult_SI.Border.RightColor = System.Drawing.Color.Black
        Me.txtMvResult_SI.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtMvResult_SI.Border.TopColor = System.Drawing.Color.Black
        Me.txtMvResult_SI.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtMvResult_SI.CanGrow = False
        Me.txtMvResult_SI.Height = 0.1979167!
        Me.txtMvResult_SI.Left = 2.922208!
        Me.txtMvResult_SI.Name = "txtMvResult_SI"
        Me.txtMvResult_SI.Style = "text-align: left; white-space: nowrap; "
        Me.txtMvResult_SI.Text = "@@@[@@]"
        Me.txtMvResult_SI.Top = 0.2683105!
        Me.txtMvResult_SI.Width = 2.53728!
        '
        'txtMyResult_SI
        '
        Me.txtMyResult_SI.Border.BottomColor = System.Drawing.Color.Black
        Me.txtMyResult_SI.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtMyResult_SI.Border.LeftColor = System.Drawing.Color.Black
        Me.txtMyResult_SI.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtMyResult_SI.Border.RightColor = System.Drawing.Color.Black
        Me.txtMyResult_SI.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtMyResult_SI.Border.TopColor = System.Drawing.Color.Black
        Me.txtMyResult_SI.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtMyResult_SI.CanGrow = False
        Me.txtMyResult_SI.Height = 0.1979167!
        Me.txtMyResult_SI.Left = 2.922208!
        Me.txtMyResult_SI.Name = "txtMyResult_SI"
        Me.txtMyResult_SI.Style = "text-align: left; white-space: nowrap; "
        Me.txtMyResult_SI.Text = "@@@[@@]"
        Me.txtMyResult_SI.Top = 0.4662264!
        Me.txtMyResult_SI.Width = 2.53728!
        '
        'GroupFooter7
        '
        Me.GroupFooter7.Height = 0!
        Me.GroupFooter7.Name = "GroupFooter7"
        Me.GroupFooter7.Visible = False
        '
        'ARptShityuuKyoudoMon_No3
        '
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
        Me.Sections.Add(Me.no3_1_HanryokuSendanryoku)
        Me.Sections.Add(Me.no3_2_MageMomentCGS)
        Me.Sections.Add(Me.no3_2_MageMomentSI)
        Me.Sections.Add(Me.no3_3_SendanOuryokudoKentouCGS)
        Me.Sections.Add(Me.no3_3_SendanOuryokudoKentouSI)
        Me.Sections.Add(Me.no3_4_AssyukuOuryokudoKentouCGS)
        Me.Sections.Add(Me.no3_4_AssyukuOuryokudoKentouSI)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.GroupFooter5)
        Me.Sections.Add(Me.GroupFooter4)
        Me.Sections.Add(Me.GroupFooter3)
        Me.Sections.Add(Me.GroupFooter2)
        Me.Sections.Add(Me.GroupFooter7)
        Me.Sections.Add(Me.GroupFooter6)
        Me.Sections.Add(Me.GroupFooter1)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-style: normal; text-decoration: none; font-weight: normal; color: Black; font-fa" & _
                    "mily: ""ＭＳ 明朝""; ddo-char-set: 204; font-size: 9pt; vertical-align: middle; ", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold; ", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 14pt; font-weight: bold; ", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold; ", "Heading3", "Normal"))
        CType(Me.Picture1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtADashShiki, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtADashResult, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRvQvTeigiShiki, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRvQvShikiBunshi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRvQvShikiBunbo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRvQvResult, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRyQyTeigiShiki, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRyQyShikiBunshi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRyQyShikiBunbo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRyQyResult, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTauKShikiBunshiCGS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTauKShikiBunboCGS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTauKResultCGS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTauKHikakuResultCGS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTauKShikiBunshiSI, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTauKShikiBunboSI, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTauKResultSI, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTauKHikakuResultSI, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox41, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox42, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox43, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox44, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHosonagahiRkCGS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHosonagahiLkCGS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHosonagahiResultCGS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtZakutsuResultCGS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox49, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox50, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox51, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox52, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox53, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOmegaKOmegaKCGS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOmegaKResultCGS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOmegaKHxCGS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOmegaKAkCGS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOmegaKMvCGS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOmegaKZvCGS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOmegaKMyCGS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOmegaKZyCGS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOmegaKHikakuResultCGS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox66, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox67, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox68, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox69, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox70, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHosonagahiRkSI, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHosonagahiLkSI, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHosonagahiResultSI, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtZakutsuResultSI, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox75, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox76, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox77, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox78, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox79, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOmegaKOmegaKSI, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOmegaKResultSI, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOmegaKHxSI, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOmegaKAkSI, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOmegaKMvSI, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOmegaKZvSI, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOmegaKMySI, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOmegaKZySI, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOmegaKHikakuResultSI, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMvResultCGS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMyResultCGS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMvShiki1_SI, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMyShiki1_SI, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMvShikiRv_SI, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMyShikiRy_SI, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox38, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMvShikiA_SI, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMyShikiA_SI, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox45, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox46, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox47, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox48, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox54, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox55, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox56, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox57, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMvResult_SI, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMyResult_SI, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

End Class
