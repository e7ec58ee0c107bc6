<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class S_ActReptMainCGS
    Inherits DataDynamics.ActiveReports.ActiveReport3

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    'ActiveReport3 overrides Dispose Method to clean up your component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub
    Private WithEvents PageHeader As DataDynamics.ActiveReports.PageHeader
    Private WithEvents Detail As DataDynamics.ActiveReports.Detail
    Private WithEvents PageFooter As DataDynamics.ActiveReports.PageFooter

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer
    'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> _
	Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(S_ActReptMainCGS))
        Me.PageHeader = New DataDynamics.ActiveReports.PageHeader
        Me.rptDateTime = New DataDynamics.ActiveReports.TextBox
        Me.Detail = New DataDynamics.ActiveReports.Detail
        Me.S_SubRept_06_1 = New DataDynamics.ActiveReports.SubReport
        Me.S_SubRept_06_2 = New DataDynamics.ActiveReports.SubReport
        Me.PageBreak1 = New DataDynamics.ActiveReports.PageBreak
        Me.PageBreak2 = New DataDynamics.ActiveReports.PageBreak
        Me.PageBreak3 = New DataDynamics.ActiveReports.PageBreak
        Me.S_SubRept_02 = New DataDynamics.ActiveReports.SubReport
        Me.PageBreak4 = New DataDynamics.ActiveReports.PageBreak
        Me.S_SubRept_03 = New DataDynamics.ActiveReports.SubReport
        Me.S_SubRept_05 = New DataDynamics.ActiveReports.SubReport
        Me.S_SubRept_01 = New DataDynamics.ActiveReports.SubReport
        Me.PageFooter = New DataDynamics.ActiveReports.PageFooter
        Me.txtPageNo = New DataDynamics.ActiveReports.TextBox
        Me.TextBox134 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox136 = New DataDynamics.ActiveReports.TextBox
        Me.S_SubRept_04 = New DataDynamics.ActiveReports.SubReport
        CType(Me.rptDateTime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPageNo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox134, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox136, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.rptDateTime})
        Me.PageHeader.Height = 0.25!
        Me.PageHeader.Name = "PageHeader"
        '
        'rptDateTime
        '
        Me.rptDateTime.Border.BottomColor = System.Drawing.Color.Black
        Me.rptDateTime.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptDateTime.Border.LeftColor = System.Drawing.Color.Black
        Me.rptDateTime.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptDateTime.Border.RightColor = System.Drawing.Color.Black
        Me.rptDateTime.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptDateTime.Border.TopColor = System.Drawing.Color.Black
        Me.rptDateTime.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptDateTime.Height = 0.1979167!
        Me.rptDateTime.Left = 5.46875!
        Me.rptDateTime.Name = "rptDateTime"
        Me.rptDateTime.Style = "text-align: right; font-size: 9.75pt; font-family: ＭＳ 明朝; vertical-align: midd" & _
            "le; "
        Me.rptDateTime.Text = "平成@@年@@月@@日"
        Me.rptDateTime.Top = 0.02083333!
        Me.rptDateTime.Width = 1.354167!
        '
        'Detail
        '
        Me.Detail.ColumnSpacing = 0!
        Me.Detail.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.S_SubRept_06_1, Me.S_SubRept_06_2, Me.PageBreak1, Me.PageBreak2, Me.PageBreak3, Me.S_SubRept_02, Me.PageBreak4, Me.S_SubRept_03, Me.S_SubRept_05, Me.S_SubRept_01, Me.S_SubRept_04})
        Me.Detail.Height = 3.947917!
        Me.Detail.Name = "Detail"
        '
        'S_SubRept_06_1
        '
        Me.S_SubRept_06_1.Border.BottomColor = System.Drawing.Color.Black
        Me.S_SubRept_06_1.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.S_SubRept_06_1.Border.LeftColor = System.Drawing.Color.Black
        Me.S_SubRept_06_1.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.S_SubRept_06_1.Border.RightColor = System.Drawing.Color.Black
        Me.S_SubRept_06_1.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.S_SubRept_06_1.Border.TopColor = System.Drawing.Color.Black
        Me.S_SubRept_06_1.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.S_SubRept_06_1.CloseBorder = False
        Me.S_SubRept_06_1.Height = 0.46875!
        Me.S_SubRept_06_1.Left = 0!
        Me.S_SubRept_06_1.Name = "S_SubRept_06_1"
        Me.S_SubRept_06_1.Report = Nothing
        Me.S_SubRept_06_1.ReportName = "SubReport1"
        Me.S_SubRept_06_1.Top = 2.822917!
        Me.S_SubRept_06_1.Width = 7.072917!
        '
        'S_SubRept_06_2
        '
        Me.S_SubRept_06_2.Border.BottomColor = System.Drawing.Color.Black
        Me.S_SubRept_06_2.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.S_SubRept_06_2.Border.LeftColor = System.Drawing.Color.Black
        Me.S_SubRept_06_2.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.S_SubRept_06_2.Border.RightColor = System.Drawing.Color.Black
        Me.S_SubRept_06_2.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.S_SubRept_06_2.Border.TopColor = System.Drawing.Color.Black
        Me.S_SubRept_06_2.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.S_SubRept_06_2.CloseBorder = False
        Me.S_SubRept_06_2.Height = 0.46875!
        Me.S_SubRept_06_2.Left = 0!
        Me.S_SubRept_06_2.Name = "S_SubRept_06_2"
        Me.S_SubRept_06_2.Report = Nothing
        Me.S_SubRept_06_2.ReportName = "SubReport1"
        Me.S_SubRept_06_2.Top = 3.416667!
        Me.S_SubRept_06_2.Width = 7.072917!
        '
        'PageBreak1
        '
        Me.PageBreak1.Border.BottomColor = System.Drawing.Color.Black
        Me.PageBreak1.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.PageBreak1.Border.LeftColor = System.Drawing.Color.Black
        Me.PageBreak1.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.PageBreak1.Border.RightColor = System.Drawing.Color.Black
        Me.PageBreak1.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.PageBreak1.Border.TopColor = System.Drawing.Color.Black
        Me.PageBreak1.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.PageBreak1.Height = 0.1145833!
        Me.PageBreak1.Left = 0!
        Me.PageBreak1.Name = "PageBreak1"
        Me.PageBreak1.Size = New System.Drawing.SizeF(7.087!, 0.1145833!)
        Me.PageBreak1.Top = 3.364584!
        Me.PageBreak1.Width = 7.087!
        '
        'PageBreak2
        '
        Me.PageBreak2.Border.BottomColor = System.Drawing.Color.Black
        Me.PageBreak2.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.PageBreak2.Border.LeftColor = System.Drawing.Color.Black
        Me.PageBreak2.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.PageBreak2.Border.RightColor = System.Drawing.Color.Black
        Me.PageBreak2.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.PageBreak2.Border.TopColor = System.Drawing.Color.Black
        Me.PageBreak2.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.PageBreak2.Height = 0.1145833!
        Me.PageBreak2.Left = 0!
        Me.PageBreak2.Name = "PageBreak2"
        Me.PageBreak2.Size = New System.Drawing.SizeF(7.087!, 0.1145833!)
        Me.PageBreak2.Top = 2.760417!
        Me.PageBreak2.Width = 7.087!
        '
        'PageBreak3
        '
        Me.PageBreak3.Border.BottomColor = System.Drawing.Color.Black
        Me.PageBreak3.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.PageBreak3.Border.LeftColor = System.Drawing.Color.Black
        Me.PageBreak3.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.PageBreak3.Border.RightColor = System.Drawing.Color.Black
        Me.PageBreak3.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.PageBreak3.Border.TopColor = System.Drawing.Color.Black
        Me.PageBreak3.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.PageBreak3.Height = 0.1145833!
        Me.PageBreak3.Left = 0!
        Me.PageBreak3.Name = "PageBreak3"
        Me.PageBreak3.Size = New System.Drawing.SizeF(6.5!, 0.1145833!)
        Me.PageBreak3.Top = 0.5416667!
        Me.PageBreak3.Width = 6.5!
        '
        'S_SubRept_02
        '
        Me.S_SubRept_02.Border.BottomColor = System.Drawing.Color.Black
        Me.S_SubRept_02.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.S_SubRept_02.Border.LeftColor = System.Drawing.Color.Black
        Me.S_SubRept_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.S_SubRept_02.Border.RightColor = System.Drawing.Color.Black
        Me.S_SubRept_02.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.S_SubRept_02.Border.TopColor = System.Drawing.Color.Black
        Me.S_SubRept_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.S_SubRept_02.CloseBorder = False
        Me.S_SubRept_02.Height = 0.46875!
        Me.S_SubRept_02.Left = 0!
        Me.S_SubRept_02.Name = "S_SubRept_02"
        Me.S_SubRept_02.Report = Nothing
        Me.S_SubRept_02.ReportName = "SubReport1"
        Me.S_SubRept_02.Top = 0.625!
        Me.S_SubRept_02.Width = 7.072917!
        '
        'PageBreak4
        '
        Me.PageBreak4.Border.BottomColor = System.Drawing.Color.Black
        Me.PageBreak4.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.PageBreak4.Border.LeftColor = System.Drawing.Color.Black
        Me.PageBreak4.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.PageBreak4.Border.RightColor = System.Drawing.Color.Black
        Me.PageBreak4.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.PageBreak4.Border.TopColor = System.Drawing.Color.Black
        Me.PageBreak4.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.PageBreak4.Height = 0.1979167!
        Me.PageBreak4.Left = 0!
        Me.PageBreak4.Name = "PageBreak4"
        Me.PageBreak4.Size = New System.Drawing.SizeF(6.5!, 0.1979167!)
        Me.PageBreak4.Top = 1.177083!
        Me.PageBreak4.Width = 6.5!
        '
        'S_SubRept_03
        '
        Me.S_SubRept_03.Border.BottomColor = System.Drawing.Color.Black
        Me.S_SubRept_03.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.S_SubRept_03.Border.LeftColor = System.Drawing.Color.Black
        Me.S_SubRept_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.S_SubRept_03.Border.RightColor = System.Drawing.Color.Black
        Me.S_SubRept_03.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.S_SubRept_03.Border.TopColor = System.Drawing.Color.Black
        Me.S_SubRept_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.S_SubRept_03.CloseBorder = False
        Me.S_SubRept_03.Height = 0.46875!
        Me.S_SubRept_03.Left = 0!
        Me.S_SubRept_03.Name = "S_SubRept_03"
        Me.S_SubRept_03.Report = Nothing
        Me.S_SubRept_03.ReportName = "SubReport1"
        Me.S_SubRept_03.Top = 1.229166!
        Me.S_SubRept_03.Width = 7.072917!
        '
        'S_SubRept_05
        '
        Me.S_SubRept_05.Border.BottomColor = System.Drawing.Color.Black
        Me.S_SubRept_05.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.S_SubRept_05.Border.LeftColor = System.Drawing.Color.Black
        Me.S_SubRept_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.S_SubRept_05.Border.RightColor = System.Drawing.Color.Black
        Me.S_SubRept_05.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.S_SubRept_05.Border.TopColor = System.Drawing.Color.Black
        Me.S_SubRept_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.S_SubRept_05.CloseBorder = False
        Me.S_SubRept_05.Height = 0.46875!
        Me.S_SubRept_05.Left = 0!
        Me.S_SubRept_05.Name = "S_SubRept_05"
        Me.S_SubRept_05.Report = Nothing
        Me.S_SubRept_05.ReportName = "SubReport1"
        Me.S_SubRept_05.Top = 2.229166!
        Me.S_SubRept_05.Width = 7.072917!
        '
        'S_SubRept_01
        '
        Me.S_SubRept_01.Border.BottomColor = System.Drawing.Color.Black
        Me.S_SubRept_01.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.S_SubRept_01.Border.LeftColor = System.Drawing.Color.Black
        Me.S_SubRept_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.S_SubRept_01.Border.RightColor = System.Drawing.Color.Black
        Me.S_SubRept_01.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.S_SubRept_01.Border.TopColor = System.Drawing.Color.Black
        Me.S_SubRept_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.S_SubRept_01.CloseBorder = False
        Me.S_SubRept_01.Height = 0.46875!
        Me.S_SubRept_01.Left = 0!
        Me.S_SubRept_01.Name = "S_SubRept_01"
        Me.S_SubRept_01.Report = Nothing
        Me.S_SubRept_01.ReportName = "SubReport1"
        Me.S_SubRept_01.Top = 0!
        Me.S_SubRept_01.Width = 7.072917!
        '
        'PageFooter
        '
        Me.PageFooter.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.txtPageNo, Me.TextBox134, Me.TextBox136})
        Me.PageFooter.Height = 0.25!
        Me.PageFooter.Name = "PageFooter"
        '
        'txtPageNo
        '
        Me.txtPageNo.Border.BottomColor = System.Drawing.Color.Black
        Me.txtPageNo.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtPageNo.Border.LeftColor = System.Drawing.Color.Black
        Me.txtPageNo.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtPageNo.Border.RightColor = System.Drawing.Color.Black
        Me.txtPageNo.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtPageNo.Border.TopColor = System.Drawing.Color.Black
        Me.txtPageNo.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtPageNo.CanGrow = False
        Me.txtPageNo.Height = 0.1940104!
        Me.txtPageNo.Left = 3.634842!
        Me.txtPageNo.Name = "txtPageNo"
        Me.txtPageNo.Style = "text-align: left; font-size: 9.75pt; font-family: ＭＳ 明朝; vertical-align: middl" & _
            "e; "
        Me.txtPageNo.SummaryType = DataDynamics.ActiveReports.SummaryType.PageCount
        Me.txtPageNo.Text = "PageNo"
        Me.txtPageNo.Top = 0.03125!
        Me.txtPageNo.Width = 1.099702!
        '
        'TextBox134
        '
        Me.TextBox134.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox134.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox134.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox134.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox134.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox134.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox134.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox134.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox134.CanGrow = False
        Me.TextBox134.Height = 0.1940104!
        Me.TextBox134.Left = 2.208333!
        Me.TextBox134.Name = "TextBox134"
        Me.TextBox134.Style = "text-align: right; font-size: 9.75pt; font-family: ＭＳ 明朝; vertical-align: midd" & _
            "le; "
        Me.TextBox134.SummaryRunning = DataDynamics.ActiveReports.SummaryRunning.All
        Me.TextBox134.SummaryType = DataDynamics.ActiveReports.SummaryType.PageCount
        Me.TextBox134.Text = "PageNo"
        Me.TextBox134.Top = 0.03125!
        Me.TextBox134.Width = 1.099702!
        '
        'TextBox136
        '
        Me.TextBox136.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox136.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox136.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox136.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox136.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox136.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox136.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox136.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox136.CanGrow = False
        Me.TextBox136.Height = 0.1940104!
        Me.TextBox136.Left = 3.379463!
        Me.TextBox136.Name = "TextBox136"
        Me.TextBox136.Style = "text-align: center; font-size: 9.75pt; font-family: ＭＳ 明朝; vertical-align: midd" & _
            "le; "
        Me.TextBox136.Text = "/"
        Me.TextBox136.Top = 0.03125!
        Me.TextBox136.Width = 0.1994043!
        '
        'S_SubRept_04
        '
        Me.S_SubRept_04.Border.BottomColor = System.Drawing.Color.Black
        Me.S_SubRept_04.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.S_SubRept_04.Border.LeftColor = System.Drawing.Color.Black
        Me.S_SubRept_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.S_SubRept_04.Border.RightColor = System.Drawing.Color.Black
        Me.S_SubRept_04.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.S_SubRept_04.Border.TopColor = System.Drawing.Color.Black
        Me.S_SubRept_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.S_SubRept_04.CloseBorder = False
        Me.S_SubRept_04.Height = 0.46875!
        Me.S_SubRept_04.Left = 0!
        Me.S_SubRept_04.Name = "S_SubRept_04"
        Me.S_SubRept_04.Report = Nothing
        Me.S_SubRept_04.ReportName = "S_SubRept_04"
        Me.S_SubRept_04.Top = 1.731249!
        Me.S_SubRept_04.Width = 7.072917!
        '
        'S_ActReptMainCGS
        '
        Me.MasterReport = False
        Me.PageSettings.DefaultPaperSize = False
        Me.PageSettings.Margins.Bottom = 0.3937007!
        Me.PageSettings.Margins.Left = 0.7874016!
        Me.PageSettings.Margins.Right = 0.3937007!
        Me.PageSettings.Margins.Top = 0.3937007!
        Me.PageSettings.Orientation = DataDynamics.ActiveReports.Document.PageOrientation.Portrait
        Me.PageSettings.PaperHeight = 11.69291!
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.PageSettings.PaperWidth = 8.267716!
        Me.PrintWidth = 7.087!
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.PageFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-style: normal; text-decoration: none; font-weight: normal; font-size: 10pt; color: Bla" & _
                    "ck; font-family: MS UI Gothic; ddo-char-set: 128; ", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold; ", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 14pt; font-weight: bold; ", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold; ", "Heading3", "Normal"))
        CType(Me.rptDateTime, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPageNo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox134, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox136, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()
    End Sub
    Friend WithEvents S_SubRept_06_1 As DataDynamics.ActiveReports.SubReport
    Friend WithEvents S_SubRept_06_2 As DataDynamics.ActiveReports.SubReport
    Friend WithEvents PageBreak1 As DataDynamics.ActiveReports.PageBreak
    Friend WithEvents PageBreak2 As DataDynamics.ActiveReports.PageBreak
    Friend WithEvents PageBreak3 As DataDynamics.ActiveReports.PageBreak
    Friend WithEvents S_SubRept_02 As DataDynamics.ActiveReports.SubReport
    Friend WithEvents PageBreak4 As DataDynamics.ActiveReports.PageBreak
    Friend WithEvents S_SubRept_03 As DataDynamics.ActiveReports.SubReport
    Friend WithEvents S_SubRept_05 As DataDynamics.ActiveReports.SubReport
    Friend WithEvents S_SubRept_01 As DataDynamics.ActiveReports.SubReport
    Friend WithEvents rptDateTime As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtPageNo As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox134 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox136 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents S_SubRept_04 As DataDynamics.ActiveReports.SubReport
End Class
