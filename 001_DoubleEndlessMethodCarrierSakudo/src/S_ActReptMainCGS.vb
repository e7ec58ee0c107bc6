' Builds a report that fills seven subreport slots in its detail section, stamps each page header
' with today's Japanese-era date, and shows a progress dialog. The start and end page handlers
' share the page counter m_nowPage: the dialog opens at the first page start and closes at the end
' of page PAGE_NUM.
Option Strict Off
Option Explicit On
Public Class S_ActReptMainCGS
    Dim S_MainRept_CGS As S_ActReptMainCGS

    Private m_waitDlg As dlgWait
    Private m_nowPage As Integer = 1
    ''' <summary>
    ''' PageEnd closes the dialog only when the counter equals this value.
    ''' </summary>
    Private Const PAGE_NUM As Integer = 5
    Private Const RPT_NAME As String = "支柱の荷重検討"

    'サブレポートオブジェクト設定プロシージャ
    Private Sub Detail_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.Format

        'サブレポート用オブジェクトの作成とサブレポートへの設定
        Dim rpt04 As S_ActRept_14
        Dim rpt01 As New S_ActRept_11
        S_SubRept_01.Report = rpt01
        Dim rpt02 As New S_ActRept_12
        S_SubRept_02.Report = rpt02
        Dim rpt03 As New S_ActRept_13
        S_SubRept_03.Report = rpt03
        rpt04 = New S_ActRept_14
        S_SubRept_04.Report = rpt04
        Dim rpt05 As New S_ActRept_15
        S_SubRept_05.Report = rpt05
        Dim rpt06_1 As New S_ActRept_16_1
        S_SubRept_06_1.Report = rpt06_1
        Dim rpt06_2 As New S_ActRept_16_2
        S_SubRept_06_2.Report = rpt06_2

    End Sub
    Public Function DateTimeJpn() As String

        Dim cterJpn As New System.Globalization.CultureInfo("ja-JP", True)
        cterJpn.DateTimeFormat.Calendar = New System.Globalization.JapaneseCalendar()
        ' With the era calendar set, gg yields the era name and yy the year within the era; month
        ' and day are unpadded.
        Dim strDate As String = System.DateTime.Now.ToString("ggyy年M月d日", cterJpn)

        Return strDate

    End Function
    Private Sub PageHeader_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles PageHeader.Format
        '日時の表示
        rptDateTime.Text = DateTimeJpn()

    End Sub

    Private Sub ActiveRpt_PageStart(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.PageStart

        ' Later pages reuse m_waitDlg, so this handler relies on page 1 having run first.
        If m_nowPage = 1 Then  '初回表示

            '進捗ダイアログのインスタンス作成
            m_waitDlg = New dlgWait(PAGE_NUM)

            '表示項目設定
            m_waitDlg.FreeText = RPT_NAME

            '進捗ダイアログの表示
            m_waitDlg.Show()

        End If

        '進捗表示
        m_waitDlg.NowCount(CStr(m_nowPage))

    End Sub

    Private Sub ActiveRpt_PageEnd(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.PageEnd

        If m_nowPage = PAGE_NUM Then  '規定ページ数に達したとき

            '進捗ダイアログのクローズ
            m_waitDlg.CloseDlg()

        End If

        ' Incremented after the check, so the next PageStart sees the next page number.
        m_nowPage += 1

    End Sub

End Class
