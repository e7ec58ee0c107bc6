''' <summary>
''' A型支柱の強度検討結果 (3.支柱の強度検討 = ARptShityuuKyoudoA_No3、続けて 4.支線の強度検討 = ルート方向の支線)
''' </summary>
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Public Class ARptShityuuKyoudoA
    Inherits DataDynamics.ActiveReports.ActiveReport3

    ''' <summary>
    ''' Fixed at construction: True selects the SI result set and SI number formats everywhere in
    ''' this report, and False selects the CGS ones.
    ''' </summary>
    Private ReadOnly _taniSI As Boolean
    Private _shityuKyoudoInput As ShityuKyoudoJoken
    Private _result As ShityuKekka

    'ActiveReport はコンポーネント一覧をクリーンアップするために dispose をオーバーライドします。
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    Private WithEvents Detail As DataDynamics.ActiveReports.Detail
    Friend WithEvents sRptShityuuKyoudoKentou As DataDynamics.ActiveReports.SubReport
    Friend WithEvents TextBox1 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox2 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox3 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox4 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtF2Shiki As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtF2Result As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox5 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtSf2Shiki As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtSf2Result As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtSf2HikakuResult As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox6 As DataDynamics.ActiveReports.TextBox

    'メモ: 以下のプロシージャは ActiveReports デザイナで必要です。
    'ActiveReports デザイナを使用して変更できます。
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Detail = New DataDynamics.ActiveReports.Detail
        Me.sRptShityuuKyoudoKentou = New DataDynamics.ActiveReports.SubReport
        Me.TextBox1 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox2 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox3 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox4 = New DataDynamics.ActiveReports.TextBox
        Me.txtF2Shiki = New DataDynamics.ActiveReports.TextBox
        Me.txtF2Result = New DataDynamics.ActiveReports.TextBox
        Me.TextBox5 = New DataDynamics.ActiveReports.TextBox
        Me.txtSf2Shiki = New DataDynamics.ActiveReports.TextBox
        Me.txtSf2Result = New DataDynamics.ActiveReports.TextBox
        Me.txtSf2HikakuResult = New DataDynamics.ActiveReports.TextBox
        Me.TextBox6 = New DataDynamics.ActiveReports.TextBox
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.ColumnSpacing = 0.0!
        Me.Detail.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.sRptShityuuKyoudoKentou, Me.TextBox1, Me.TextBox2, Me.TextBox3, Me.TextBox4, Me.txtF2Shiki, Me.txtF2Result, Me.TextBox5, Me.txtSf2Shiki, Me.txtSf2Result, Me.txtSf2HikakuResult, Me.TextBox6})
        Me.Detail.Height = 2.447917!
        Me.Detail.Name = "Detail"
        '
        'sRptShityuuKyoudoKentou
        '
        Me.sRptShityuuKyoudoKentou.CloseBorder = False
        Me.sRptShityuuKyoudoKentou.Height = 0.2291667!
        Me.sRptShityuuKyoudoKentou.Left = 0.0!
        Me.sRptShityuuKyoudoKentou.Name = "sRptShityuuKyoudoKentou"
        Me.sRptShityuuKyoudoKentou.Report = Nothing
        Me.sRptShityuuKyoudoKentou.ReportName = "3.支柱の強度検討"
        Me.sRptShityuuKyoudoKentou.Top = 0.0!
        Me.sRptShityuuKyoudoKentou.Width = 7.047244!
        '
        'TextBox1
        '
        Me.TextBox1.Height = 0.1979167!
        Me.TextBox1.Left = 0.0!
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Style = "font-size: 9pt; "
        Me.TextBox1.Text = "4.支線の強度検討"
        Me.TextBox1.Top = 0.2708333!
        Me.TextBox1.Width = 3.0!
        '
        'TextBox2
        '
        Me.TextBox2.Height = 0.1979167!
        Me.TextBox2.Left = 0.1968504!
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Style = "font-size: 9pt; "
        Me.TextBox2.Text = "(1) ルート方向の支線の検討"
        Me.TextBox2.Top = 0.46875!
        Me.TextBox2.Width = 3.0!
        '
        'TextBox3
        '
        Me.TextBox3.Height = 0.1979167!
        Me.TextBox3.Left = 0.3937007!
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Style = "font-size: 9pt; "
        Me.TextBox3.Text = "a) 作業時"
        Me.TextBox3.Top = 0.6666667!
        Me.TextBox3.Width = 3.0!
        '
        'TextBox4
        '
        Me.TextBox4.Height = 0.1979167!
        Me.TextBox4.Left = 0.5905512!
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Style = "font-size: 9pt; "
        Me.TextBox4.Text = "支線張力   F  = ( Hys + Pws・As・h ) / sinφ"
        Me.TextBox4.Top = 0.8645834!
        Me.TextBox4.Width = 6.0!
        '
        'txtF2Shiki
        '
        Me.txtF2Shiki.Height = 0.1979167!
        Me.txtF2Shiki.Left = 0.5905512!
        Me.txtF2Shiki.Name = "txtF2Shiki"
        Me.txtF2Shiki.Style = "font-size: 9pt; "
        Me.txtF2Shiki.Text = "              = ( @@ + @@×@@×@@ ) / sin(@@)"
        Me.txtF2Shiki.Top = 1.0625001!
        Me.txtF2Shiki.Width = 6.0!
        '
        'txtF2Result
        '
        Me.txtF2Result.Height = 0.1979167!
        Me.txtF2Result.Left = 0.5905512!
        Me.txtF2Result.Name = "txtF2Result"
        Me.txtF2Result.Style = "font-size: 9pt; "
        Me.txtF2Result.Text = "              = @@ [@@]"
        Me.txtF2Result.Top = 1.2604168!
        Me.txtF2Result.Width = 6.0!
        '
        'TextBox5
        '
        Me.TextBox5.Height = 0.1979167!
        Me.TextBox5.Left = 0.5905512!
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Style = "font-size: 9pt; "
        Me.TextBox5.Text = "安全率     sf1 = Ty / F"
        Me.TextBox5.Top = 1.4583335!
        Me.TextBox5.Width = 6.0!
        '
        'txtSf2Shiki
        '
        Me.txtSf2Shiki.Height = 0.1979167!
        Me.txtSf2Shiki.Left = 0.5905512!
        Me.txtSf2Shiki.Name = "txtSf2Shiki"
        Me.txtSf2Shiki.Style = "font-size: 9pt; "
        Me.txtSf2Shiki.Text = "              = @@ / @@"
        Me.txtSf2Shiki.Top = 1.6562502!
        Me.txtSf2Shiki.Width = 6.0!
        '
        'txtSf2Result
        '
        Me.txtSf2Result.Height = 0.1979167!
        Me.txtSf2Result.Left = 0.5905512!
        Me.txtSf2Result.Name = "txtSf2Result"
        Me.txtSf2Result.Style = "font-size: 9pt; "
        Me.txtSf2Result.Text = "              = @@"
        Me.txtSf2Result.Top = 1.8541669!
        Me.txtSf2Result.Width = 6.0!
        '
        'txtSf2HikakuResult
        '
        Me.txtSf2HikakuResult.Height = 0.1979167!
        Me.txtSf2HikakuResult.Left = 0.3937007!
        Me.txtSf2HikakuResult.Name = "txtSf2HikakuResult"
        Me.txtSf2HikakuResult.Style = "font-size: 9pt; "
        Me.txtSf2HikakuResult.Text = "∴　sf1(= @@ ) > sf(= @@ ) ・・・・・ OK"
        Me.txtSf2HikakuResult.Top = 2.0520836!
        Me.txtSf2HikakuResult.Width = 6.0!
        '
        'TextBox6
        '
        Me.TextBox6.Height = 0.1979167!
        Me.TextBox6.Left = 0.3937007!
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Style = "font-size: 9pt; "
        Me.TextBox6.Text = "Hys：作業時の水平縦荷重  Pws：作業時の風圧荷重  As：受風面積(ルート方向)  h：支柱の長さ  Ty：支線の切断荷重  φ：支線の取付角度"
        Me.TextBox6.Top = 2.2500003!
        Me.TextBox6.Width = 6.6!
        '
        'ARptShityuuKyoudoA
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
        Me.Sections.Add(Me.Detail)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-style: normal; text-decoration: none; font-weight: normal; color: Black; font-fa" & _
                    "mily: ""ＭＳ 明朝""; ddo-char-set: 204; font-size: 9pt; vertical-align: middle; ", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold; ", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 14pt; font-weight: bold; ", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold; ", "Heading3", "Normal"))
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    ''' <summary>
    ''' Input and result are taken from the globals when the report is constructed, not when it
    ''' runs.
    ''' </summary>
    Public Sub New(ByVal taniSI As Boolean)

        ' この呼び出しは、ActiveReports デザイナで必要です。
        InitializeComponent()

        _taniSI = taniSI
        ' 門型の帳票と同じく、作成の時点の計算結果を読む
        _shityuKyoudoInput = g_sShityuKyoudJoken
        ' The flag chooses between the two global result sets, so the printed numbers and the unit
        ' labels written in ReportStart always agree.
        If _taniSI Then
            _result = g_sShityuKekkaSI
        Else
            _result = g_sshityukekkaCGS
        End If
    End Sub

    ''' <summary>
    ''' The sub-report is built with the same unit flag, so sections 3 and 4 print in one unit
    ''' system. The @@ placeholders set by the designer are then overwritten with formatted values.
    ''' </summary>
    Private Sub ARptShityuuKyoudoA_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.ReportStart
        '支柱の強度検討
        Me.sRptShityuuKyoudoKentou.Report = New ARptShityuuKyoudoA_No3(_taniSI)

        '支線の強度検討 (A型はルート方向の支線のみ)
        With _shityuKyoudoInput
            ' SI wind pressure is printed with two decimals and CGS with none, so 1.5 in SI prints
            ' as "1.50".
            Dim windPress As String = If(_taniSI, .ShityuSGWindPressSI.ToString("0.00"), .ShityuSGWindPressCGS.ToString("0"))
            ' The CGS cut load is multiplied by 1000 and printed as an integer, so 12.5 prints as
            ' "12500". The SI value keeps three decimals.
            Dim ty As String = If(_taniSI, .ShisenVertical.切断荷重_SI.ToString("0.000"), (Convert.ToDouble(.ShisenVertical.切断荷重_CGS) * 1000.0).ToString("0"))
            txtF2Shiki.Text = String.Format("              = ( {0} + {1}×{2}×{3} ) / sin({4})", _result.SHYSE.ToString("0.00"), windPress, _
                                            .ShityuJyuhuMenseki.ToString("0.000"), .ShityuHeight.ToString("0.0"), .ShisenSetKakudoVerticalDeg.ToString("0.0"))
            txtF2Result.Text = String.Format("              = {0} {1}", _result.shisenSGTensionVer.ToString("0.00"), If(_taniSI, "[kN]", "[kgf]"))
            ' The divisor is the same tension printed on the line above, so the two lines show the
            ' same figure.
            txtSf2Shiki.Text = String.Format("              = {0} / {1}", ty, _result.shisenSGTensionVer.ToString("0.00"))
            txtSf2Result.Text = "              = " & _result.shisenSGAnritsuVer.ToString("0.00")
            ' The computed factor is printed with two decimals and the required ShisenAnzenritsu
            ' with one, as in "sf1(= 3.25 ) > sf(= 2.5 )".
            txtSf2HikakuResult.Text = String.Format("∴　sf1(= {0} ) > sf(= {1} ) ・・・・・ OK", _result.shisenSGAnritsuVer.ToString("0.00"), .ShisenAnzenritsu.ToString("0.0"))
        End With
    End Sub

End Class
