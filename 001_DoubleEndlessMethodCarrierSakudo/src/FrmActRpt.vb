' A form that previews design-calculation result reports in an ActiveReports viewer and can save
' them as PDF. On load it sizes the window, inserts a PDF-save toolbar button and then trims and
' relabels the viewer's built-in tools. Callers fill it through KindOfPrintOut or itemPrint, which
' run one or more reports and merge their pages into m_report. That shared document is what
' PdfExport writes and what FormClosed disposes. NoReportTitle, set only by KindOfPrintOut,
' chooses the default PDF file name.
Imports Gslsn08.Win.Forms
Imports DataDynamics.ActiveReports.Export.Pdf


Public Class FrmActRpt
    Dim m_kind As Integer
    ' Report オブジェクトへのアクセス
    '   Report.Document.Printer.PrinterName = プリンタ名
    Dim m_report As DataDynamics.ActiveReports.ActiveReport3 = Nothing

    Private Sub ActRptForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' AddExportMenu must run before ChangeMenu, because the hard-coded indexes in ChangeMenu
        ' assume the PDF button has already been inserted at index 3.
        Call Setting()

        'ﾒﾆｭｰの変更処理
        Call AddExportMenu()

        Call ChangeMenu()

        Try
        Catch ex As Exception
            MessageBoxCust.Show(ex.Message, "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
        End Try
    End Sub

    Private Sub FrmActRpt_FormClosed(ByVal sender As Object, ByVal e As FormClosedEventArgs) Handles MyBase.FormClosed
        ' m_report stays Nothing when neither builder ran, or when only a ReptKind of 3 or 4 was
        ' requested, so the check avoids disposing nothing.
        If Not m_report Is Nothing Then
            m_report.Dispose() : m_report = Nothing
        End If
    End Sub

    Private Sub Setting()
        Me.Icon = My.Resources.icon                 'ｱｲｺﾝを設定する
        Sys.FormControl.ChangeFormSize(Me, False, 1000, 860, 50, 50)

        ' Centering comes after the resize so that it uses the new form size.
        CenterToScreen()                                            '画面中央表示

    End Sub
#Region "PDF出力"
    '----- PDF出力 -----
    '印刷形体
    Dim NoReportTitle As Integer

    'ﾒﾆｭｰの変更処理
    Private Sub ChangeMenu()

        ' Removal goes from the highest index to the lowest so that each removal doesn't shift the
        ' positions still to be removed.
        Viewer1.Toolbar.Tools.RemoveAt(24)
        Viewer1.Toolbar.Tools.RemoveAt(23)
        Viewer1.Toolbar.Tools.RemoveAt(22)
        Viewer1.Toolbar.Tools.RemoveAt(21)
        Viewer1.Toolbar.Tools.RemoveAt(6)
        Viewer1.Toolbar.Tools.RemoveAt(5)
        Viewer1.Toolbar.Tools.RemoveAt(1)
        Viewer1.Toolbar.Tools.RemoveAt(0)

        ' These indexes refer to the trimmed list. The inserted PDF button started at index 3 and
        ' moved to index 1 when tools 0 and 1 were removed, so it keeps its own caption.
        Viewer1.Toolbar.Tools(0).Caption = "印刷"
        Viewer1.Toolbar.Tools(0).ToolTip = "印刷"
        Viewer1.Toolbar.Tools(3).ToolTip = "検索"
        Viewer1.Toolbar.Tools(5).ToolTip = "単一ページ"
        Viewer1.Toolbar.Tools(6).ToolTip = "複数ページ"
        Viewer1.Toolbar.Tools(7).ToolTip = "連続ページ"
        Viewer1.Toolbar.Tools(9).ToolTip = "縮小"
        Viewer1.Toolbar.Tools(10).ToolTip = "拡大"
        Viewer1.Toolbar.Tools(11).ToolTip = "ズーム"
        Viewer1.Toolbar.Tools(13).ToolTip = "前ページ"
        Viewer1.Toolbar.Tools(14).ToolTip = "次ページ"
        Viewer1.Toolbar.Tools(15).ToolTip = "現在のページ番号"

    End Sub

    'ﾒﾆｭｰの追加処理
    Private Sub AddExportMenu()
        'ﾋﾞｭｰｱｰのﾂｰﾙにﾎﾞﾀﾝを追加する
        Dim tmbtn As New DataDynamics.ActiveReports.Toolbar.Button
        tmbtn.ImageIndex = 13
        tmbtn.ButtonStyle = DataDynamics.ActiveReports.Toolbar.ButtonStyle.TextAndIcon
        tmbtn.Caption = "PDFの保存"
        ' &H3E8 (1000) is the id that Viewer1_ToolClick matches to start PdfExport, so both places
        ' must change together.
        tmbtn.Id = &H3E8
        tmbtn.ToolTip = "PDF形式でファイルに保存を行います。"
        Viewer1.Toolbar.Tools.Insert(3, tmbtn)
    End Sub


    ''' <summary>
    ''' Builds a default name from the report title, the first 索道名 row and today's date in yyyyMMdd
    ''' form inside parentheses. It then writes m_report's pages to the chosen file. Any exception
    ''' in these steps, such as an empty 索道名 table, is shown as an export failure and ends the
    ''' method before the success message.
    ''' </summary>
    Private Sub PdfExport()
        'エクスポート処理を実行
        Dim pdf_fileName As String
        Dim _sfd As New SaveFileDialog
        Dim printer As DataDynamics.ActiveReports.Export.Pdf.PdfExport = New DataDynamics.ActiveReports.Export.Pdf.PdfExport()
        pdf_fileName = ""
        Try
            _sfd.AddExtension = True
            _sfd.DefaultExt = "pdf"
            _sfd.Filter = "PDFファイル(*.pdf)|*.pdf"
            'ダイアログのデフォルトのファイル名
            Select Case NoReportTitle
                'ワイヤーと離隔検討結果
                Case 1
                    pdf_fileName = "ダブルエンドレス方式キャリア索道（ワイヤ及び離隔検討結果）"
                Case 2
                    pdf_fileName = "ダブルエンドレス方式キャリア索道（支柱の荷重計算結果）"
                Case Else
                    pdf_fileName = "ダブルエンドレス方式キャリア索道設計計算結果"
            End Select
            ' Example: NoReportTitle 2 gives the 支柱の荷重計算結果 title, then the 索道名 value, then
            ' "(yyyyMMdd)". NoReportTitle 0, which is what remains after only itemPrint has run,
            ' falls to the general title.
            _sfd.FileName = pdf_fileName & Sengen_Mod.DS.Tables("索道名").Rows(0).Item("索道名") & "(" & DateTime.Now.Date.ToString("yyyyMMdd") & ")"

            If _sfd.ShowDialog() = DialogResult.OK Then
                printer.Export(CType(m_report.Document, DataDynamics.ActiveReports.Document.Document), _sfd.FileName)
            Else
                ' Cancelling leaves without a message, and Finally still disposes the dialog and
                ' the exporter.
                Exit Sub
            End If
        Catch ex As Exception
            MessageBoxCust.Show("PDFのエクスポートに失敗しました。" & vbCrLf & vbCrLf & ex.Message, "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        Finally
            _sfd.Dispose()
            printer.Dispose()
        End Try
        ' This is reached only when the user confirmed the dialog and the export did not throw.
        MessageBoxCust.Show(_sfd.FileName & vbCrLf & "に保存しました。", "PDF Export", MessageBoxButtons.OK, MessageBoxIcon.Information)


    End Sub


    Private Sub Viewer1_ToolClick(ByVal sender As Object, ByVal e As DataDynamics.ActiveReports.Toolbar.ToolClickEventArgs) Handles Viewer1.ToolClick
        Try
            ' Only the custom PDF button id is handled here.
            Select Case e.Tool.Id
                Case &H3E8
                    ' PdfExport catches its own failures, so this handler shows the full exception
                    ' text only for errors that escape it.
                    PdfExport()

            End Select
        Catch ex As Exception
            MessageBoxCust.Show(ex.ToString)
        Finally
        End Try
    End Sub
#End Region


    ''' <summary>
    ''' TaniFlag True builds the *CGS report classes and passes False to ARptShityuuKyoudoMain;
    ''' False builds the *SI classes and passes True. ReptKind 3 and 4 do nothing. The result is
    ''' assigned to frm.Viewer1 rather than this form's Viewer1. NoReportTitle is stored first so
    ''' that a later PDF save gets the matching default name.
    ''' </summary>
    Public Sub KindOfPrintOut(ByVal TaniFlag As Boolean, ByVal ReptKind As Integer)
        NoReportTitle = ReptKind

        If TaniFlag = True Then
            Select Case ReptKind
                Case 1 'ダブルエンドレス
                    m_report = New ActiveRptResult_CGS
                    Me.Text = "ダブルエンドレス方式キャリア索道設計計算（ワイヤ及び離隔検討結果）"
                    m_report.Run()
                    frm.Viewer1.Document = m_report.Document

                Case 2

                    Me.Text = "ダブルエンドレス方式キャリア索道設計計算（支柱の荷重計算結果）"
                    ' Case 2 starts from an empty report and appends pages from each sub-report
                    ' that has run, so the viewer shows one continuous document.
                    m_report = New DataDynamics.ActiveReports.ActiveReport3
                    Dim warMain As DataDynamics.ActiveReports.ActiveReport3 = New S_ActReptMainCGS
                    Dim warSai As DataDynamics.ActiveReports.ActiveReport3 = Nothing

                    warMain.Run()
                    ' Run must come before AddRange, because a report's Pages are produced only
                    ' when it runs.
                    m_report.Document.Pages.AddRange(warMain.Document.Pages)
                    ' The strength pages and the longer window title are added only when
                    ' PINF_getCalcFin reports the SHITUKYOUDO calculation as finished.
                    If PINF_getCalcFin(calcType.SHITUKYOUDO) = True Then
                        Me.Text = "ダブルエンドレス方式キャリア索道設計計算（支柱の荷重及び強度検討結果）"
                        warSai = New ARptShityuuKyoudoMain(False)
                        warSai.Run()
                        m_report.Document.Pages.AddRange(warSai.Document.Pages)
                    End If

                    frm.Viewer1.Document = m_report.Document
                Case 3
                Case 4


            End Select
        ElseIf TaniFlag = False Then
            Select Case ReptKind
                Case 4
                Case 1
                    Me.Text = "ダブルエンドレス方式キャリア索道設計計算（ワイヤ及び離隔検討結果）"
                    m_report = New ActiveRptResult_SI
                    m_report.Run()
                    frm.Viewer1.Document = m_report.Document
                Case 2

                    Me.Text = "ダブルエンドレス方式キャリア索道設計計算（支柱の荷重計算結果）"
                    m_report = New DataDynamics.ActiveReports.ActiveReport3
                    Dim warMain As DataDynamics.ActiveReports.ActiveReport3 = New S_ActReptMainSI
                    Dim warSai As DataDynamics.ActiveReports.ActiveReport3 = Nothing

                    warMain.Run()
                    m_report.Document.Pages.AddRange(warMain.Document.Pages)
                    If PINF_getCalcFin(calcType.SHITUKYOUDO) = True Then
                        Me.Text = "ダブルエンドレス方式キャリア索道設計計算（支柱の荷重及び強度検討結果）"
                        warSai = New ARptShityuuKyoudoMain(True)
                        warSai.Run()
                        m_report.Document.Pages.AddRange(warSai.Document.Pages)
                    End If

                    frm.Viewer1.Document = m_report.Document
                Case 3
            End Select
        End If
    End Sub
    ''' <summary>
    ''' tani 1 selects the SI report classes, and any other value selects CGS. Each selected section
    ''' is run separately, then the pages are merged in fixed order: wire, support load, then
    ''' support strength. The form is shown modally, and the temporary reports are disposed after it
    ''' closes. NoReportTitle is not set here.
    ''' </summary>
    Public Function itemPrint(ByVal tani As Integer, ByVal wire As Boolean, ByVal shityu As Boolean, ByVal kisakuMaru As Boolean, ByVal kisakuCon As Boolean) As Boolean
        Dim report As DataDynamics.ActiveReports.ActiveReport3 = Nothing
        Dim report2 As DataDynamics.ActiveReports.ActiveReport3 = Nothing
        Dim reportKyoudo As DataDynamics.ActiveReports.ActiveReport3 = Nothing
        Dim report3 As DataDynamics.ActiveReports.ActiveReport3 = Nothing
        Dim report4 As DataDynamics.ActiveReports.ActiveReport3 = Nothing
        Me.Text = "ダブルエンドレス方式キャリア索道検討結果"
        If wire = True Then
            If tani = 1 Then
                report = New ActiveRptResult_SI
                report.Run()
            Else
                report = New ActiveRptResult_CGS
                report.Run()
            End If
        End If

        If shityu = True Then
            If tani = 1 Then
                report2 = New S_ActReptMainSI
                report2.Run()
                ' reportKyoudo stays Nothing unless the SHITUKYOUDO calculation is finished, which
                ' is why the merge step checks it.
                If PINF_getCalcFin(calcType.SHITUKYOUDO) = True Then
                    reportKyoudo = New ARptShityuuKyoudoMain(True)
                    reportKyoudo.Run()
                End If
            Else
                report2 = New S_ActReptMainCGS
                report2.Run()
                If PINF_getCalcFin(calcType.SHITUKYOUDO) = True Then
                    reportKyoudo = New ARptShityuuKyoudoMain(False)
                    reportKyoudo.Run()
                End If
            End If
        End If


        'レポートオブジェクトを作る
        m_report = New DataDynamics.ActiveReports.ActiveReport3
        '印刷するレポートを追加する
        If wire = True Then
            ' The order of these AddRange calls is the page order in the viewer and in any
            ' exported PDF.
            m_report.Document.Pages.AddRange(report.Document.Pages)
        End If
        If shityu = True Then
            m_report.Document.Pages.AddRange(report2.Document.Pages)
            If Not reportKyoudo Is Nothing Then
                m_report.Document.Pages.AddRange(reportKyoudo.Document.Pages)
            End If
        End If
        If kisakuMaru = True Then
            m_report.Document.Pages.AddRange(report3.Document.Pages)
        End If
        If kisakuCon = True Then
            m_report.Document.Pages.AddRange(report4.Document.Pages)
        End If
        'Viewerにレポートを設定する
        Viewer1.Document = m_report.Document
        'Viewerにレポートを表示する
        ShowDialog()

        ' The source reports are disposed only after ShowDialog returns, because the viewer shows
        ' their pages until the form closes. m_report itself is disposed in FormClosed.
        If Not report Is Nothing Then
            report.Dispose() : report = Nothing
        End If
        If Not report2 Is Nothing Then
            report2.Dispose() : report2 = Nothing
        End If
        If Not reportKyoudo Is Nothing Then
            reportKyoudo.Dispose() : reportKyoudo = Nothing
        End If
        If Not report3 Is Nothing Then
            report3.Dispose() : report3 = Nothing
        End If
        If Not report4 Is Nothing Then
            report4.Dispose() : report4 = Nothing
        End If

        ' This always returns True, so failures reach the caller only as exceptions.
        Return True

    End Function
End Class
