Partial Public Class ActiveRptResult_SI
    Inherits DataDynamics.ActiveReports.ActiveReport3

#Region " メンバー "
    ''' <summary>
    ''' Shown as the free text of the wait dialog, which PageStart creates when the first page
    ''' starts.
    ''' </summary>
    Private Const RPT_NAME As String = "各ワイヤの強度検討"
#End Region

    'レポートは、再設計ツール サーフェイスでフォーマットした場合のみ変更できます。
    'コード エディタを使用して変更しないでください。

#Region " メソッド "

    '=========================================================
    ' created   2009.03.21
    '
    '   機能    日付の文字列を返す
    '
    '   返り値  印字する日付の文字列
    '
    '   機能説明
    '   ・PDF出力のため、元号表示の日付を実装
    '=========================================================
    Public Function DateTimeJpn() As String
        ' 印刷日時を生成(西暦->和暦)
        Dim ci As New System.Globalization.CultureInfo("ja-JP", True)
        ' The "gg" era name and the "yy" year within the era come out only with JapaneseCalendar
        ' set. The year has two digits; month and day are not padded.
        ci.DateTimeFormat.Calendar = New System.Globalization.JapaneseCalendar()
        ' Now is read on every call, and PageHeader_Format calls this for each page header, so
        ' each header gets the date at the moment it is formatted.
        Dim strPrnDate As String = System.DateTime.Now.ToString("ggyy年M月d日", ci)

        Return strPrnDate
    End Function

#End Region


#Region " レポートイベント "

    '=========================================================
    ' created   2009.03.21
    '
    '   機能    PageHearderが書式設定されたときに発生する
    '
    '   返り値  なし
    '
    '   機能説明
    '   ・印字日時の作成
    '=========================================================
    Private Sub PageHeader_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles PageHeader.Format

        ' テキストボックスにセット
        rptDateTime.Text = Me.DateTimeJpn

    End Sub

    '=========================================================
    ' created   2009.03.19
    '
    '   機能    セクションレポートがページを開始するときに発生する
    '
    '   返り値  なし
    '
    '   機能説明
    '   ・ページカウンタのインクリメント
    '   ・待機ダイアログ制御
    '=========================================================
    Private Sub ActiveRpt_PageStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.PageStart

        '-----------------------------------------------------
        '   ページカウンタのインクリメント
        '-----------------------------------------------------

        ' 初期化する
        If m_nowPage = 1 Then

            ' The dialog is created only when m_nowPage equals 1, so m_nowPage must be 1 at the
            ' first page start. Later pages call NowCount on this same dialog, and PAGE_NUM sets
            ' the total count the dialog is built with.
            m_waitDlg = New dlgWait(PAGE_NUM)
            m_waitDlg.FreeText = RPT_NAME
            m_waitDlg.Show()

        End If

        ' ページをカウントする
        m_waitDlg.NowCount(m_nowPage)

    End Sub

    '=========================================================
    ' created   2009.03.27
    '
    '   機能    セクションレポートがページを終了したときに発生する
    '
    '   返り値  なし
    '
    '   機能説明
    '   ・待機ダイアログオブジェクトの終了メソッドを呼ぶ
    '   ・ページカウントをインクリメント
    '=========================================================
    Private Sub ActiveRpt_PageEnd(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.PageEnd

        ' The dialog closes only when page PAGE_NUM ends.
        If m_nowPage = PAGE_NUM Then
            m_waitDlg.CloseDlg()
        End If

        ' ページインクリメント
        m_nowPage += 1

    End Sub

#End Region

End Class

''' <summary>
''' 拡張離隔距離計算用。
''' </summary>
''' <remarks></remarks>
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Public Class ActiveRptRikakuCal
    Inherits DataDynamics.ActiveReports.ActiveReport3

#Region " メンバー "

    ''' <summary>
    ''' This counts FetchData calls across the whole run and is not reset here, so another run on
    ''' the same instance would start past the header.
    ''' </summary>
    Private cnt As Integer = 0

#End Region

    ''' <summary>
    ''' InitializeComponent builds the one Detail section and its nine bordered labels; FetchData
    ''' then fills their text record by record.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    ''' <summary>
    ''' Detail is the only section added to Sections, so each record that FetchData supplies prints
    ''' as one row of the nine labels.
    ''' </summary>
    Private WithEvents Detail As DataDynamics.ActiveReports.Detail
    ''' <summary>
    ''' Each label is both a header caption and a data cell, because FetchData rewrites its Text for
    ''' every record.
    ''' </summary>
    Friend WithEvents Rika_ff1 As DataDynamics.ActiveReports.Label
    Friend WithEvents Rika_m1 As DataDynamics.ActiveReports.Label
    Friend WithEvents Rika_x As DataDynamics.ActiveReports.Label
    Friend WithEvents Rika_v1 As DataDynamics.ActiveReports.Label
    Friend WithEvents Rika_fx1 As DataDynamics.ActiveReports.Label
    Friend WithEvents Rika_k1 As DataDynamics.ActiveReports.Label
    Friend WithEvents Rika_ff11 As DataDynamics.ActiveReports.Label
    Friend WithEvents kno As DataDynamics.ActiveReports.Label
    Friend WithEvents Rika_c As DataDynamics.ActiveReports.Label

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(ActiveRptRikakuCal))
        Me.Detail = New DataDynamics.ActiveReports.Detail
        Me.Rika_ff1 = New DataDynamics.ActiveReports.Label
        Me.Rika_m1 = New DataDynamics.ActiveReports.Label
        Me.Rika_x = New DataDynamics.ActiveReports.Label
        Me.Rika_v1 = New DataDynamics.ActiveReports.Label
        Me.Rika_fx1 = New DataDynamics.ActiveReports.Label
        Me.Rika_k1 = New DataDynamics.ActiveReports.Label
        Me.Rika_ff11 = New DataDynamics.ActiveReports.Label
        Me.kno = New DataDynamics.ActiveReports.Label
        Me.Rika_c = New DataDynamics.ActiveReports.Label
        CType(Me.Rika_ff1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Rika_m1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Rika_x, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Rika_v1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Rika_fx1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Rika_k1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Rika_ff11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.kno, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Rika_c, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.ColumnSpacing = 0.0!
        Me.Detail.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.Rika_ff1, Me.Rika_m1, Me.Rika_x, Me.Rika_v1, Me.Rika_fx1, Me.Rika_k1, Me.Rika_ff11, Me.kno, Me.Rika_c})
        Me.Detail.Height = 0.3543307!
        Me.Detail.Name = "Detail"
        '
        'Rika_ff1
        '
        Me.Rika_ff1.Border.BottomColor = System.Drawing.Color.Black
        Me.Rika_ff1.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Rika_ff1.Border.LeftColor = System.Drawing.Color.Black
        Me.Rika_ff1.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Rika_ff1.Border.RightColor = System.Drawing.Color.Black
        Me.Rika_ff1.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Rika_ff1.Border.TopColor = System.Drawing.Color.Black
        Me.Rika_ff1.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Rika_ff1.Height = 0.3543307!
        Me.Rika_ff1.HyperLink = Nothing
        Me.Rika_ff1.Left = 4.4375!
        Me.Rika_ff1.Name = "Rika_ff1"
        Me.Rika_ff1.Style = "text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; vertical-align: middle; "
        Me.Rika_ff1.Text = "載荷弛度          ff1(m)"
        Me.Rika_ff1.Top = 4.10378E-05!
        Me.Rika_ff1.Width = 0.7283465!
        '
        'Rika_m1
        '
        Me.Rika_m1.Border.BottomColor = System.Drawing.Color.Black
        Me.Rika_m1.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Rika_m1.Border.LeftColor = System.Drawing.Color.Black
        Me.Rika_m1.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Rika_m1.Border.RightColor = System.Drawing.Color.Black
        Me.Rika_m1.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Rika_m1.Border.TopColor = System.Drawing.Color.Black
        Me.Rika_m1.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Rika_m1.Height = 0.3543307!
        Me.Rika_m1.HyperLink = Nothing
        Me.Rika_m1.Left = 2.252461!
        Me.Rika_m1.Name = "Rika_m1"
        Me.Rika_m1.Style = "text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; vertical-align: middle; "
        Me.Rika_m1.Text = "線形係数          m1"
        Me.Rika_m1.Top = 4.10378E-05!
        Me.Rika_m1.Width = 0.7283465!
        '
        'Rika_x
        '
        Me.Rika_x.Border.BottomColor = System.Drawing.Color.Black
        Me.Rika_x.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Rika_x.Border.LeftColor = System.Drawing.Color.Black
        Me.Rika_x.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Rika_x.Border.RightColor = System.Drawing.Color.Black
        Me.Rika_x.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Rika_x.Border.TopColor = System.Drawing.Color.Black
        Me.Rika_x.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Rika_x.Height = 0.3543307!
        Me.Rika_x.HyperLink = Nothing
        Me.Rika_x.Left = 1.524114!
        Me.Rika_x.Name = "Rika_x"
        Me.Rika_x.Style = "text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; vertical-align: middle; "
        Me.Rika_x.Text = "水平距離           (m)"
        Me.Rika_x.Top = 4.10378E-05!
        Me.Rika_x.Width = 0.7283465!
        '
        'Rika_v1
        '
        Me.Rika_v1.Border.BottomColor = System.Drawing.Color.Black
        Me.Rika_v1.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Rika_v1.Border.LeftColor = System.Drawing.Color.Black
        Me.Rika_v1.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Rika_v1.Border.RightColor = System.Drawing.Color.Black
        Me.Rika_v1.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Rika_v1.Border.TopColor = System.Drawing.Color.Black
        Me.Rika_v1.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Rika_v1.Height = 0.3543307!
        Me.Rika_v1.HyperLink = Nothing
        Me.Rika_v1.Left = 3.709154!
        Me.Rika_v1.Name = "Rika_v1"
        Me.Rika_v1.Style = "text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; vertical-align: middle; "
        Me.Rika_v1.Text = "増垂係数           V1"
        Me.Rika_v1.Top = 4.10378E-05!
        Me.Rika_v1.Width = 0.7283465!
        '
        'Rika_fx1
        '
        Me.Rika_fx1.Border.BottomColor = System.Drawing.Color.Black
        Me.Rika_fx1.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Rika_fx1.Border.LeftColor = System.Drawing.Color.Black
        Me.Rika_fx1.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Rika_fx1.Border.RightColor = System.Drawing.Color.Black
        Me.Rika_fx1.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Rika_fx1.Border.TopColor = System.Drawing.Color.Black
        Me.Rika_fx1.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Rika_fx1.Height = 0.3543307!
        Me.Rika_fx1.HyperLink = Nothing
        Me.Rika_fx1.Left = 2.980807!
        Me.Rika_fx1.Name = "Rika_fx1"
        Me.Rika_fx1.Style = "text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; vertical-align: middle; "
        Me.Rika_fx1.Text = "無負荷弛度         fx1(m)"
        Me.Rika_fx1.Top = 4.10378E-05!
        Me.Rika_fx1.Width = 0.7283465!
        '
        'Rika_k1
        '
        Me.Rika_k1.Border.BottomColor = System.Drawing.Color.Black
        Me.Rika_k1.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Rika_k1.Border.LeftColor = System.Drawing.Color.Black
        Me.Rika_k1.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Rika_k1.Border.RightColor = System.Drawing.Color.Black
        Me.Rika_k1.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Rika_k1.Border.TopColor = System.Drawing.Color.Black
        Me.Rika_k1.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Rika_k1.Height = 0.3543307!
        Me.Rika_k1.HyperLink = Nothing
        Me.Rika_k1.Left = 0.795768!
        Me.Rika_k1.Name = "Rika_k1"
        Me.Rika_k1.Style = "text-decoration: none; text-align: center; font-weight: normal; font-style: normal; font-size: 9pt; font-family: ＭＳ 明朝; vertical-align: middle; "
        Me.Rika_k1.Text = "距離係数        k1"
        Me.Rika_k1.Top = 4.10378E-05!
        Me.Rika_k1.Width = 0.7283465!
        '
        'Rika_ff11
        '
        Me.Rika_ff11.Border.BottomColor = System.Drawing.Color.Black
        Me.Rika_ff11.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Rika_ff11.Border.LeftColor = System.Drawing.Color.Black
        Me.Rika_ff11.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Rika_ff11.Border.RightColor = System.Drawing.Color.Black
        Me.Rika_ff11.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Rika_ff11.Border.TopColor = System.Drawing.Color.Black
        Me.Rika_ff11.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Rika_ff11.Height = 0.3543307!
        Me.Rika_ff11.HyperLink = Nothing
        Me.Rika_ff11.Left = 5.165846!
        Me.Rika_ff11.Name = "Rika_ff11"
        Me.Rika_ff11.Style = "text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; vertical-align: middle; "
        Me.Rika_ff11.Text = "補正弛度           ff1' (m)"
        Me.Rika_ff11.Top = 4.10378E-05!
        Me.Rika_ff11.Width = 0.7283465!
        '
        'kno
        '
        Me.kno.Border.BottomColor = System.Drawing.Color.Black
        Me.kno.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.kno.Border.LeftColor = System.Drawing.Color.Black
        Me.kno.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.kno.Border.RightColor = System.Drawing.Color.Black
        Me.kno.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.kno.Border.TopColor = System.Drawing.Color.Black
        Me.kno.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.kno.Height = 0.3543307!
        Me.kno.HyperLink = Nothing
        Me.kno.Left = 0.3486715!
        Me.kno.Name = "kno"
        Me.kno.Style = "text-decoration: none; text-align: center; font-weight: normal; font-style: normal; font-size: 9pt; font-family: ＭＳ 明朝; vertical-align: middle; "
        Me.kno.Text = "NO"
        Me.kno.Top = 4.10378E-05!
        Me.kno.Width = 0.4470965!
        '
        'Rika_c
        '
        Me.Rika_c.Border.BottomColor = System.Drawing.Color.Black
        Me.Rika_c.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Rika_c.Border.LeftColor = System.Drawing.Color.Black
        Me.Rika_c.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Rika_c.Border.RightColor = System.Drawing.Color.Black
        Me.Rika_c.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Rika_c.Border.TopColor = System.Drawing.Color.Black
        Me.Rika_c.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Rika_c.Height = 0.3543307!
        Me.Rika_c.HyperLink = Nothing
        Me.Rika_c.Left = 5.894193!
        Me.Rika_c.Name = "Rika_c"
        Me.Rika_c.Style = "text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; vertical-align: middle; "
        Me.Rika_c.Text = "離隔距離          c(m)"
        Me.Rika_c.Top = 4.10378E-05!
        Me.Rika_c.Width = 0.7283465!
        '
        'ActiveRptRikakuCal
        '
        Me.MasterReport = False
        Me.PageSettings.Margins.Bottom = 0.0!
        Me.PageSettings.Margins.Left = 0.0!
        Me.PageSettings.Margins.Right = 0.0!
        Me.PageSettings.Margins.Top = 0.0!
        Me.PageSettings.MirrorMargins = True
        Me.PageSettings.PaperHeight = 0.0!
        Me.PageSettings.PaperWidth = 0.0!
        Me.PrintWidth = 7.086614!
        Me.Sections.Add(Me.Detail)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-style: normal; text-decoration: none; font-weight: normal; font-size: 10pt; color: Black; font-family: MS UI Gothic; ddo-char-set: 128; ", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold; ", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 14pt; font-weight: bold; ", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold; ", "Heading3", "Normal"))
        CType(Me.Rika_ff1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Rika_m1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Rika_x, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Rika_v1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Rika_fx1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Rika_k1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Rika_ff11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.kno, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Rika_c, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    ''' <summary>
    ''' The report has no data source here: each FetchData call produces one record, and eArgs.EOF
    ''' tells the engine when to stop. Values come from KenKeidt and sWireRikakuKekkadt_SI, read by
    ''' the same row index.
    ''' </summary>
    Private Sub ActiveRptRikakuCal_FetchData(ByVal sender As Object, ByVal eArgs As DataDynamics.ActiveReports.ActiveReport3.FetchEventArgs) Handles Me.FetchData

        ' The count goes up before the EOF test, so the first call sees cnt = 1 and takes the
        ' header branch.
        cnt += 1

        ' Record 1 is the header row and records 2 to Rows.Count + 1 are spans, so EOF comes one
        ' call past that. With 3 rows, calls 1 to 4 return records and call 5 ends the report. An
        ' empty table still prints the header row.
        If cnt > Sengen_Mod.KenKeidt.Rows.Count + 1 Then
            ' Exit Sub keeps the row code from running past the table. With 3 rows, call 5 would
            ' read row index 3, which is one past the last row.
            eArgs.EOF = True
            Exit Sub
        End If

        ' EOF is set False on every record so the engine keeps calling FetchData until the test
        ' above ends the report.
        eArgs.EOF = False

        ' The header and the data rows share the same Detail labels, so the first record rewrites
        ' their text as captions.
        If cnt = 1 Then
            ' These captions differ in spacing from the ones set in InitializeComponent, and
            ' because they are assigned last, these are the ones that print.
            kno.Text = "NO"
            Rika_k1.Text = "距離係数          k1"
            Rika_x.Text = "水平距離           (m)"
            Rika_m1.Text = "線形係数          m1"
            Rika_fx1.Text = "無負荷弛度        fx1(m)"
            Rika_v1.Text = "増垂係数           V1"
            Rika_ff1.Text = "載荷弛度          ff1(m)"
            Rika_ff11.Text = "補正弛度         ff1' (m)"
            Rika_c.Text = "離隔距離           c(m)"
        Else
            ' Record cnt shows row cnt - 2, so record 2 shows row 0. Both tables are read by the
            ' same index, so sWireRikakuKekkadt_SI needs at least as many rows as KenKeidt.
            kno.Text = Format(KenKeidt.Rows(cnt - 2)("KNO"), "#0")
            ' The k1 column shows K2 from the result table. "#0.00" always gives two decimals and
            ' at least one integer digit, so 0.5 prints as 0.50 and 3.14159 as 3.14.
            Rika_k1.Text = Format(sWireRikakuKekkadt_SI.Rows(cnt - 2)("K2"), "#0.00")
            ' LS comes from KenKeidt, the same table as KNO, while every other value column comes
            ' from sWireRikakuKekkadt_SI.
            Rika_x.Text = Format(KenKeidt.Rows(cnt - 2)("LS"), "#0.00")
            Rika_m1.Text = Format(sWireRikakuKekkadt_SI.Rows(cnt - 2)("M2"), "#0.00")
            Rika_fx1.Text = Format(sWireRikakuKekkadt_SI.Rows(cnt - 2)("FX2"), "#0.00")
            Rika_v1.Text = Format(sWireRikakuKekkadt_SI.Rows(cnt - 2)("V2"), "#0.00")
            Rika_ff1.Text = Format(sWireRikakuKekkadt_SI.Rows(cnt - 2)("FF2"), "#0.00")
            ' The corrected sag column reads FF3, while the loaded sag column above reads FF2,
            ' from the same result row.
            Rika_ff11.Text = Format(sWireRikakuKekkadt_SI.Rows(cnt - 2)("FF3"), "#0.00")
            Rika_c.Text = Format(sWireRikakuKekkadt_SI.Rows(cnt - 2)("C1"), "#0.00")
        End If

    End Sub

End Class
