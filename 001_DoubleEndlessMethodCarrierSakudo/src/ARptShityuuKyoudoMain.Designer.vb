'''<summary>
'''ARptShityuuKyoudoMain の概要の説明です。
'''</summary>
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ARptShityuuKyoudoMain
    Inherits DataDynamics.ActiveReports.ActiveReport3

    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    Private WithEvents PageHeader As DataDynamics.ActiveReports.PageHeader
    Private WithEvents Detail As DataDynamics.ActiveReports.Detail
    Private WithEvents PageFooter As DataDynamics.ActiveReports.PageFooter

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(ARptShityuuKyoudoMain))
        Me.PageHeader = New DataDynamics.ActiveReports.PageHeader
        Me.txtTime = New DataDynamics.ActiveReports.TextBox
        Me.Detail = New DataDynamics.ActiveReports.Detail
        Me.sRptSekkeiJyouken = New DataDynamics.ActiveReports.SubReport
        Me.PageBreak1 = New DataDynamics.ActiveReports.PageBreak
        Me.sRptShityuuKyoudo = New DataDynamics.ActiveReports.SubReport
        Me.sRptNTTowerShiyou = New DataDynamics.ActiveReports.SubReport
        Me.PageBreak2 = New DataDynamics.ActiveReports.PageBreak
        Me.PageBreak3 = New DataDynamics.ActiveReports.PageBreak
        Me.sRptNTTowerZakutsuView = New DataDynamics.ActiveReports.SubReport
        Me.PageBreak4 = New DataDynamics.ActiveReports.PageBreak
        Me.sRptKasagiZakutsuView = New DataDynamics.ActiveReports.SubReport
        Me.PageFooter = New DataDynamics.ActiveReports.PageFooter
        Me.txtPageNo = New DataDynamics.ActiveReports.TextBox
        Me.TextBox134 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox136 = New DataDynamics.ActiveReports.TextBox
        Me.ghReportTitle = New DataDynamics.ActiveReports.GroupHeader
        Me.TextBox2 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox3 = New DataDynamics.ActiveReports.TextBox
        Me.txtSakudouName = New DataDynamics.ActiveReports.TextBox
        Me.GroupFooter1 = New DataDynamics.ActiveReports.GroupFooter
        Me.txtTyuusyaku = New DataDynamics.ActiveReports.TextBox
        CType(Me.txtTime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPageNo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox134, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox136, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSakudouName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTyuusyaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.txtTime})
        Me.PageHeader.Height = 0.25!
        Me.PageHeader.Name = "PageHeader"
        '
        'txtTime
        '
        Me.txtTime.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTime.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTime.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTime.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTime.Border.RightColor = System.Drawing.Color.Black
        Me.txtTime.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTime.Border.TopColor = System.Drawing.Color.Black
        Me.txtTime.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTime.Height = 0.1979167!
        Me.txtTime.Left = 5.65625!
        Me.txtTime.Name = "txtTime"
        Me.txtTime.Style = "text-align: right; font-size: 9.75pt; font-family: ＭＳ 明朝; vertical-align: midd" & _
            "le; "
        Me.txtTime.Text = "平成@@年@@月@@日"
        Me.txtTime.Top = 0.02604165!
        Me.txtTime.Width = 1.354167!
        '
        'Detail
        '
        Me.Detail.CanShrink = True
        Me.Detail.ColumnSpacing = 0!
        Me.Detail.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.sRptSekkeiJyouken, Me.PageBreak1, Me.sRptShityuuKyoudo, Me.sRptNTTowerShiyou, Me.PageBreak2, Me.PageBreak3, Me.sRptNTTowerZakutsuView, Me.PageBreak4, Me.sRptKasagiZakutsuView})
        Me.Detail.Height = 1.180555!
        Me.Detail.Name = "Detail"
        '
        'sRptSekkeiJyouken
        '
        Me.sRptSekkeiJyouken.Border.BottomColor = System.Drawing.Color.Black
        Me.sRptSekkeiJyouken.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.sRptSekkeiJyouken.Border.LeftColor = System.Drawing.Color.Black
        Me.sRptSekkeiJyouken.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.sRptSekkeiJyouken.Border.RightColor = System.Drawing.Color.Black
        Me.sRptSekkeiJyouken.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.sRptSekkeiJyouken.Border.TopColor = System.Drawing.Color.Black
        Me.sRptSekkeiJyouken.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.sRptSekkeiJyouken.CloseBorder = False
        Me.sRptSekkeiJyouken.Height = 0.1666667!
        Me.sRptSekkeiJyouken.Left = 0!
        Me.sRptSekkeiJyouken.Name = "sRptSekkeiJyouken"
        Me.sRptSekkeiJyouken.Report = Nothing
        Me.sRptSekkeiJyouken.ReportName = "設計条件"
        Me.sRptSekkeiJyouken.Top = 0!
        Me.sRptSekkeiJyouken.Width = 7.047244!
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
        Me.PageBreak1.Height = 0.03125!
        Me.PageBreak1.Left = 0!
        Me.PageBreak1.Name = "PageBreak1"
        Me.PageBreak1.Size = New System.Drawing.SizeF(6.5!, 0.03125!)
        Me.PageBreak1.Top = 0.1979167!
        Me.PageBreak1.Width = 6.5!
        '
        'sRptShityuuKyoudo
        '
        Me.sRptShityuuKyoudo.Border.BottomColor = System.Drawing.Color.Black
        Me.sRptShityuuKyoudo.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.sRptShityuuKyoudo.Border.LeftColor = System.Drawing.Color.Black
        Me.sRptShityuuKyoudo.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.sRptShityuuKyoudo.Border.RightColor = System.Drawing.Color.Black
        Me.sRptShityuuKyoudo.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.sRptShityuuKyoudo.Border.TopColor = System.Drawing.Color.Black
        Me.sRptShityuuKyoudo.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.sRptShityuuKyoudo.CloseBorder = False
        Me.sRptShityuuKyoudo.Height = 0.1666667!
        Me.sRptShityuuKyoudo.Left = 0!
        Me.sRptShityuuKyoudo.Name = "sRptShityuuKyoudo"
        Me.sRptShityuuKyoudo.Report = Nothing
        Me.sRptShityuuKyoudo.ReportName = "A型、門型柱の検討結果"
        Me.sRptShityuuKyoudo.Top = 0.4708334!
        Me.sRptShityuuKyoudo.Width = 7.047244!
        '
        'sRptNTTowerShiyou
        '
        Me.sRptNTTowerShiyou.Border.BottomColor = System.Drawing.Color.Black
        Me.sRptNTTowerShiyou.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.sRptNTTowerShiyou.Border.LeftColor = System.Drawing.Color.Black
        Me.sRptNTTowerShiyou.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.sRptNTTowerShiyou.Border.RightColor = System.Drawing.Color.Black
        Me.sRptNTTowerShiyou.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.sRptNTTowerShiyou.Border.TopColor = System.Drawing.Color.Black
        Me.sRptNTTowerShiyou.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.sRptNTTowerShiyou.CloseBorder = False
        Me.sRptNTTowerShiyou.Height = 0.1666667!
        Me.sRptNTTowerShiyou.Left = 0!
        Me.sRptNTTowerShiyou.Name = "sRptNTTowerShiyou"
        Me.sRptNTTowerShiyou.Report = Nothing
        Me.sRptNTTowerShiyou.ReportName = "NTタワーの仕様"
        Me.sRptNTTowerShiyou.Top = 0.23125!
        Me.sRptNTTowerShiyou.Width = 7.047244!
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
        Me.PageBreak2.Height = 0.03125!
        Me.PageBreak2.Left = 0!
        Me.PageBreak2.Name = "PageBreak2"
        Me.PageBreak2.Size = New System.Drawing.SizeF(6.5!, 0.03125!)
        Me.PageBreak2.Top = 0.4291667!
        Me.PageBreak2.Width = 6.5!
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
        Me.PageBreak3.Height = 0.03125!
        Me.PageBreak3.Left = 0!
        Me.PageBreak3.Name = "PageBreak3"
        Me.PageBreak3.Size = New System.Drawing.SizeF(6.5!, 0.03125!)
        Me.PageBreak3.Top = 0.6708334!
        Me.PageBreak3.Width = 6.5!
        '
        'sRptNTTowerZakutsuView
        '
        Me.sRptNTTowerZakutsuView.Border.BottomColor = System.Drawing.Color.Black
        Me.sRptNTTowerZakutsuView.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.sRptNTTowerZakutsuView.Border.LeftColor = System.Drawing.Color.Black
        Me.sRptNTTowerZakutsuView.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.sRptNTTowerZakutsuView.Border.RightColor = System.Drawing.Color.Black
        Me.sRptNTTowerZakutsuView.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.sRptNTTowerZakutsuView.Border.TopColor = System.Drawing.Color.Black
        Me.sRptNTTowerZakutsuView.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.sRptNTTowerZakutsuView.CloseBorder = False
        Me.sRptNTTowerZakutsuView.Height = 0.1666667!
        Me.sRptNTTowerZakutsuView.Left = 0!
        Me.sRptNTTowerZakutsuView.Name = "sRptNTTowerZakutsuView"
        Me.sRptNTTowerZakutsuView.Report = Nothing
        Me.sRptNTTowerZakutsuView.ReportName = "NTタワーの座屈係数一覧表"
        Me.sRptNTTowerZakutsuView.Top = 0.7125001!
        Me.sRptNTTowerZakutsuView.Width = 7.047244!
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
        Me.PageBreak4.Height = 0.03125!
        Me.PageBreak4.Left = 0!
        Me.PageBreak4.Name = "PageBreak4"
        Me.PageBreak4.Size = New System.Drawing.SizeF(6.5!, 0.03125!)
        Me.PageBreak4.Top = 0.9020834!
        Me.PageBreak4.Width = 6.5!
        '
        'sRptKasagiZakutsuView
        '
        Me.sRptKasagiZakutsuView.Border.BottomColor = System.Drawing.Color.Black
        Me.sRptKasagiZakutsuView.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.sRptKasagiZakutsuView.Border.LeftColor = System.Drawing.Color.Black
        Me.sRptKasagiZakutsuView.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.sRptKasagiZakutsuView.Border.RightColor = System.Drawing.Color.Black
        Me.sRptKasagiZakutsuView.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.sRptKasagiZakutsuView.Border.TopColor = System.Drawing.Color.Black
        Me.sRptKasagiZakutsuView.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.sRptKasagiZakutsuView.CloseBorder = False
        Me.sRptKasagiZakutsuView.Height = 0.1666667!
        Me.sRptKasagiZakutsuView.Left = 0!
        Me.sRptKasagiZakutsuView.Name = "sRptKasagiZakutsuView"
        Me.sRptKasagiZakutsuView.Report = Nothing
        Me.sRptKasagiZakutsuView.ReportName = "笠木の座屈係数一覧表"
        Me.sRptKasagiZakutsuView.Top = 0.9437501!
        Me.sRptKasagiZakutsuView.Width = 7.047244!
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
        Me.txtPageNo.Left = 3.70671!
        Me.txtPageNo.Name = "txtPageNo"
        Me.txtPageNo.Style = "text-align: left; font-size: 9.75pt; font-family: ＭＳ 明朝; vertical-align: midd" & _
            "le; "
        Me.txtPageNo.SummaryType = DataDynamics.ActiveReports.SummaryType.PageCount
        Me.txtPageNo.Text = "PageNo"
        Me.txtPageNo.Top = 0.0279948!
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
        Me.TextBox134.Left = 2.280202!
        Me.TextBox134.Name = "TextBox134"
        Me.TextBox134.Style = "text-align: right; font-size: 9.75pt; font-family: ＭＳ 明朝; vertical-align: midd" & _
            "le; "
        Me.TextBox134.SummaryRunning = DataDynamics.ActiveReports.SummaryRunning.All
        Me.TextBox134.SummaryType = DataDynamics.ActiveReports.SummaryType.PageCount
        Me.TextBox134.Text = "PageNo"
        Me.TextBox134.Top = 0.0279948!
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
        Me.TextBox136.Left = 3.451331!
        Me.TextBox136.Name = "TextBox136"
        Me.TextBox136.Style = "text-align: center; font-size: 9.75pt; font-family: ＭＳ 明朝; vertical-align: midd" & _
            "le; "
        Me.TextBox136.Text = "/"
        Me.TextBox136.Top = 0.0279948!
        Me.TextBox136.Width = 0.1994043!
        '
        'ghReportTitle
        '
        Me.ghReportTitle.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.TextBox2, Me.TextBox3, Me.txtSakudouName, Me.txtTyuusyaku})
        Me.ghReportTitle.Height = 0.8854167!
        Me.ghReportTitle.Name = "ghReportTitle"
        '
        'TextBox2
        '
        Me.TextBox2.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox2.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox2.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox2.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox2.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox2.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox2.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox2.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox2.Height = 0.1979167!
        Me.TextBox2.Left = 1.584974!
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Style = "ddo-char-set: 128; text-align: center; font-size: 11.25pt; "
        Me.TextBox2.Text = "ダブルエンドレス方式　キャリア索道設計計算書"
        Me.TextBox2.Top = 0.03125!
        Me.TextBox2.Width = 3.916667!
        '
        'TextBox3
        '
        Me.TextBox3.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox3.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox3.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox3.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox3.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox3.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox3.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox3.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox3.Height = 0.1979167!
        Me.TextBox3.Left = 1.584974!
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Style = "ddo-char-set: 128; text-align: center; font-size: 11.25pt; "
        Me.TextBox3.Text = "(支柱及び支線の強度検討)"
        Me.TextBox3.Top = 0.2291667!
        Me.TextBox3.Width = 3.916667!
        '
        'txtSakudouName
        '
        Me.txtSakudouName.Border.BottomColor = System.Drawing.Color.Black
        Me.txtSakudouName.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSakudouName.Border.LeftColor = System.Drawing.Color.Black
        Me.txtSakudouName.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSakudouName.Border.RightColor = System.Drawing.Color.Black
        Me.txtSakudouName.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSakudouName.Border.TopColor = System.Drawing.Color.Black
        Me.txtSakudouName.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSakudouName.Height = 0.1979167!
        Me.txtSakudouName.Left = 0.3089321!
        Me.txtSakudouName.Name = "txtSakudouName"
        Me.txtSakudouName.Style = "ddo-char-set: 128; text-align: center; font-size: 11.25pt; "
        Me.txtSakudouName.Text = "索道名：@1"
        Me.txtSakudouName.Top = 0.4270833!
        Me.txtSakudouName.Width = 6.46875!
        '
        'GroupFooter1
        '
        Me.GroupFooter1.Height = 0!
        Me.GroupFooter1.Name = "GroupFooter1"
        Me.GroupFooter1.Visible = False
        '
        'txtTyuusyaku
        '
        Me.txtTyuusyaku.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTyuusyaku.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTyuusyaku.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTyuusyaku.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTyuusyaku.Border.RightColor = System.Drawing.Color.Black
        Me.txtTyuusyaku.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTyuusyaku.Border.TopColor = System.Drawing.Color.Black
        Me.txtTyuusyaku.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTyuusyaku.Height = 0.1979167!
        Me.txtTyuusyaku.Left = 0.3089321!
        Me.txtTyuusyaku.Name = "txtTyuusyaku"
        Me.txtTyuusyaku.Style = "ddo-char-set: 128; text-align: left; font-size: 11.25pt; "
        Me.txtTyuusyaku.Top = 0.625!
        Me.txtTyuusyaku.Width = 6.46875!
        '
        'ARptShityuuKyoudoMain
        '
        Me.MasterReport = False
        Me.PageSettings.DefaultPaperSize = False
        Me.PageSettings.Margins.Bottom = 0.3937008!
        Me.PageSettings.Margins.Left = 0.7874016!
        Me.PageSettings.Margins.Right = 0.3937008!
        Me.PageSettings.Margins.Top = 0.3937008!
        Me.PageSettings.Orientation = DataDynamics.ActiveReports.Document.PageOrientation.Portrait
        Me.PageSettings.PaperHeight = 11.69291!
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.PageSettings.PaperWidth = 8.267716!
        Me.PrintWidth = 7.086614!
        Me.ScriptLanguage = "VB.NET"
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.ghReportTitle)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.GroupFooter1)
        Me.Sections.Add(Me.PageFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-style: normal; text-decoration: none; font-weight: normal; color: Black; font" & _
                    "-family: ""ＭＳ 明朝""; ddo-char-set: 204; font-size: 9pt; vertical-align: middle; ", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold; ", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 14pt; font-weight: bold; ", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold; ", "Heading3", "Normal"))
        CType(Me.txtTime, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPageNo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox134, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox136, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSakudouName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTyuusyaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents txtTime As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtPageNo As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox134 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox136 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents ghReportTitle As DataDynamics.ActiveReports.GroupHeader
    Friend WithEvents GroupFooter1 As DataDynamics.ActiveReports.GroupFooter
    Friend WithEvents TextBox2 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox3 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtSakudouName As DataDynamics.ActiveReports.TextBox
    Friend WithEvents sRptSekkeiJyouken As DataDynamics.ActiveReports.SubReport
    Friend WithEvents PageBreak1 As DataDynamics.ActiveReports.PageBreak
    Friend WithEvents sRptShityuuKyoudo As DataDynamics.ActiveReports.SubReport
    Friend WithEvents sRptNTTowerShiyou As DataDynamics.ActiveReports.SubReport
    Friend WithEvents PageBreak2 As DataDynamics.ActiveReports.PageBreak
    Friend WithEvents PageBreak3 As DataDynamics.ActiveReports.PageBreak
    Friend WithEvents sRptNTTowerZakutsuView As DataDynamics.ActiveReports.SubReport
    Friend WithEvents PageBreak4 As DataDynamics.ActiveReports.PageBreak
    Friend WithEvents sRptKasagiZakutsuView As DataDynamics.ActiveReports.SubReport
    Friend WithEvents txtTyuusyaku As DataDynamics.ActiveReports.TextBox
End Class
