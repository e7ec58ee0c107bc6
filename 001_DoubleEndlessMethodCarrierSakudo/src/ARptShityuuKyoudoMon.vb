''' <summary>
''' Prints three strength-check subreports stacked in one Detail section, with page breaks between
''' them so each starts a new page. The constructor fixes the unit choice and reads the shared input
''' and result globals. When the report starts, ReportStart builds the three subreports in page
''' order and passes each the same unit choice.
''' </summary>
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Public Class ARptShityuuKyoudoMon
    Inherits DataDynamics.ActiveReports.ActiveReport3

    ''' <summary>
    ''' Set only in the constructor and passed unchanged to every subreport, so one instance cannot
    ''' mix unit systems.
    ''' </summary>
    Private ReadOnly _taniSI As Boolean
    Private _shityuuInput As ShityuJoken
    Private _shityuKyoudoInput As ShityuKyoudoJoken
    Private _result As ShityuKekka

    'ActiveReport はコンポーネント一覧をクリーンアップするために dispose をオーバーライドします。
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    ''' <summary>
    ''' Detail is the only section added to the report, so all five controls print inside it.
    ''' </summary>
    Private WithEvents Detail As DataDynamics.ActiveReports.Detail

    'メモ: 以下のプロシージャは ActiveReports デザイナで必要です。
    'ActiveReports デザイナを使用して変更できます。
    'コード エディタを使って変更しないでください。	
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(ARptShityuuKyoudoMon))
        Me.Detail = New DataDynamics.ActiveReports.Detail
        Me.sRptKasagiKyoudoKentou = New DataDynamics.ActiveReports.SubReport
        Me.PageBreak1 = New DataDynamics.ActiveReports.PageBreak
        Me.sRptShisenKyoudoKentou = New DataDynamics.ActiveReports.SubReport
        Me.PageBreak2 = New DataDynamics.ActiveReports.PageBreak
        Me.sRptShityuuKyoudoKentou = New DataDynamics.ActiveReports.SubReport
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.ColumnSpacing = 0.0!
        Me.Detail.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.sRptKasagiKyoudoKentou, Me.PageBreak1, Me.sRptShisenKyoudoKentou, Me.PageBreak2, Me.sRptShityuuKyoudoKentou})
        Me.Detail.Height = 2.0!
        Me.Detail.Name = "Detail"
        '
        'sRptKasagiKyoudoKentou
        '
        Me.sRptKasagiKyoudoKentou.Border.BottomColor = System.Drawing.Color.Black
        Me.sRptKasagiKyoudoKentou.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.sRptKasagiKyoudoKentou.Border.LeftColor = System.Drawing.Color.Black
        Me.sRptKasagiKyoudoKentou.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.sRptKasagiKyoudoKentou.Border.RightColor = System.Drawing.Color.Black
        Me.sRptKasagiKyoudoKentou.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.sRptKasagiKyoudoKentou.Border.TopColor = System.Drawing.Color.Black
        Me.sRptKasagiKyoudoKentou.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.sRptKasagiKyoudoKentou.CloseBorder = False
        Me.sRptKasagiKyoudoKentou.Height = 0.2291667!
        Me.sRptKasagiKyoudoKentou.Left = 0.0!
        Me.sRptKasagiKyoudoKentou.Name = "sRptKasagiKyoudoKentou"
        Me.sRptKasagiKyoudoKentou.Report = Nothing
        Me.sRptKasagiKyoudoKentou.ReportName = "3.笠木の強度検討"
        Me.sRptKasagiKyoudoKentou.Top = 0.0!
        Me.sRptKasagiKyoudoKentou.Width = 7.047244!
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
        Me.PageBreak1.Left = 0.0!
        Me.PageBreak1.Name = "PageBreak1"
        Me.PageBreak1.Size = New System.Drawing.SizeF(6.5!, 0.03125!)
        Me.PageBreak1.Top = 0.2708333!
        Me.PageBreak1.Width = 6.5!
        '
        'sRptShisenKyoudoKentou
        '
        Me.sRptShisenKyoudoKentou.Border.BottomColor = System.Drawing.Color.Black
        Me.sRptShisenKyoudoKentou.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.sRptShisenKyoudoKentou.Border.LeftColor = System.Drawing.Color.Black
        Me.sRptShisenKyoudoKentou.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.sRptShisenKyoudoKentou.Border.RightColor = System.Drawing.Color.Black
        Me.sRptShisenKyoudoKentou.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.sRptShisenKyoudoKentou.Border.TopColor = System.Drawing.Color.Black
        Me.sRptShisenKyoudoKentou.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.sRptShisenKyoudoKentou.CloseBorder = False
        Me.sRptShisenKyoudoKentou.Height = 0.2291667!
        Me.sRptShisenKyoudoKentou.Left = 0.0!
        Me.sRptShisenKyoudoKentou.Name = "sRptShisenKyoudoKentou"
        Me.sRptShisenKyoudoKentou.Report = Nothing
        Me.sRptShisenKyoudoKentou.ReportName = "4.支線の強度検討"
        Me.sRptShisenKyoudoKentou.Top = 0.3354167!
        Me.sRptShisenKyoudoKentou.Width = 7.047244!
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
        Me.PageBreak2.Left = 0.0!
        Me.PageBreak2.Name = "PageBreak2"
        Me.PageBreak2.Size = New System.Drawing.SizeF(7.086614!, 0.03125!)
        Me.PageBreak2.Top = 0.5979168!
        Me.PageBreak2.Width = 7.086614!
        '
        'sRptShityuuKyoudoKentou
        '
        Me.sRptShityuuKyoudoKentou.Border.BottomColor = System.Drawing.Color.Black
        Me.sRptShityuuKyoudoKentou.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.sRptShityuuKyoudoKentou.Border.LeftColor = System.Drawing.Color.Black
        Me.sRptShityuuKyoudoKentou.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.sRptShityuuKyoudoKentou.Border.RightColor = System.Drawing.Color.Black
        Me.sRptShityuuKyoudoKentou.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.sRptShityuuKyoudoKentou.Border.TopColor = System.Drawing.Color.Black
        Me.sRptShityuuKyoudoKentou.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.sRptShityuuKyoudoKentou.CloseBorder = False
        Me.sRptShityuuKyoudoKentou.Height = 0.2291667!
        Me.sRptShityuuKyoudoKentou.Left = 0.0!
        Me.sRptShityuuKyoudoKentou.Name = "sRptShityuuKyoudoKentou"
        Me.sRptShityuuKyoudoKentou.Report = Nothing
        Me.sRptShityuuKyoudoKentou.ReportName = "5.支柱の強度検討"
        Me.sRptShityuuKyoudoKentou.Top = 0.6312501!
        Me.sRptShityuuKyoudoKentou.Width = 7.047244!
        '
        'ARptShityuuKyoudoMon
        '
        Me.MasterReport = False
        Me.PageSettings.DefaultPaperSize = False
        Me.PageSettings.Margins.Bottom = 0.3937008!
        Me.PageSettings.Margins.Left = 0.3937008!
        Me.PageSettings.Margins.Right = 0.3937008!
        Me.PageSettings.Margins.Top = 0.3937008!
        Me.PageSettings.Orientation = DataDynamics.ActiveReports.Document.PageOrientation.Landscape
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
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    ''' <summary>
    ''' The designer leaves each subreport's Report as Nothing until ReportStart fills it.
    ''' </summary>
    Friend WithEvents sRptKasagiKyoudoKentou As DataDynamics.ActiveReports.SubReport
    Friend WithEvents PageBreak1 As DataDynamics.ActiveReports.PageBreak
    Friend WithEvents sRptShisenKyoudoKentou As DataDynamics.ActiveReports.SubReport
    Friend WithEvents PageBreak2 As DataDynamics.ActiveReports.PageBreak
    Friend WithEvents sRptShityuuKyoudoKentou As DataDynamics.ActiveReports.SubReport

    ''' <summary>
    ''' InitializeComponent must run first so the subreport controls exist before ReportStart
    ''' assigns to them.
    ''' </summary>
    Public Sub New(ByVal taniSI As Boolean)

        ' この呼び出しは、ActiveReports デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        _taniSI = taniSI
        ' The globals are read once here, so they must be set before this report is constructed.
        _shityuuInput = g_sShityuJoken
        _shityuKyoudoInput = g_sShityuKyoudJoken

        ' True picks the SI results, False the CGS ones.
        If _taniSI Then
            _result = g_sShityuKekkaSI
        Else
            _result = g_sshityukekkaCGS
        End If
    End Sub

    Private Sub ARptShityuuKyoudoMon_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.ReportStart
        ' The designer leaves each subreport empty, so they are filled on every run, in page
        ' order: top beam, stay wires, posts. Each gets the same unit flag, so all three pages
        ' print in one unit system.
        Me.sRptKasagiKyoudoKentou.Report = New ARptShityuuKyoudoMon_No3(_taniSI)
        Me.sRptShisenKyoudoKentou.Report = New ARptShityuuKyoudoMon_No4(_taniSI)
        Me.sRptShityuuKyoudoKentou.Report = New ARptShityuuKyoudoMon_No5(_taniSI)
    End Sub

End Class
