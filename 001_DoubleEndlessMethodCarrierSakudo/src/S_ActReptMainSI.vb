''' <summary>
''' Builds a multi-part report and shows a progress dialog while its pages are generated. Formatting
''' the detail section attaches seven sub-report instances, and each page header is stamped with
''' today's date in the Japanese era calendar. The page start and page end events share m_nowPage to
''' open, update and close the wait dialog in step with the pages.
''' </summary>
Public Class S_ActReptMainSI

    Private S_MainRept As S_ActReptMainSI

    Private m_waitDlg As dlgWait
    Private m_nowPage As Integer = 1

    Private Const PAGE_NUM As Integer = 5
    Private Const RPT_NAME As String = "支柱の荷重検討"

    ''' <summary>
    ''' New sub-report objects are created every time this section is formatted.
    ''' </summary>
    Private Sub Detail_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.Format

        Dim r1 As New S_ActRept_01
        S_SubRept_01.Report = r1

        Dim r2 As New S_ActRept_02
        S_SubRept_02.Report = r2

        Dim r3 As New S_ActRept_03
        S_SubRept_03.Report = r3

        Dim r4 As New S_ActRept_04
        S_SubRept_04.Report = r4

        Dim r5 As New S_ActRept_05
        S_SubRept_05.Report = r5

        Dim r6_1 As New S_ActRept_26_1
        S_SubRept_06_1.Report = r6_1

        Dim r6_2 As New S_ActRept_26_2
        S_SubRept_06_2.Report = r6_2
    End Sub

    Public Function DateTimeJpn() As String
        Dim jpInfo As New System.Globalization.CultureInfo("ja-JP", True)
        ' The Japanese calendar makes "gg" print the era name and "yy" the year within that era.
        jpInfo.DateTimeFormat.Calendar = New System.Globalization.JapaneseCalendar()
        Dim dtmStr As String = System.DateTime.Now.ToString("ggyy年M月d日", jpInfo)
        Return dtmStr
    End Function

    Private Sub PageHeader_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles PageHeader.Format

        rptDateTime.Text = DateTimeJpn()

    End Sub

    Private Sub ActiveRpt_PageStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.PageStart

        ' The dialog is created only on page 1, so the NowCount call below depends on that first
        ' page having opened it.
        If (m_nowPage = 1) Then
            m_waitDlg = New dlgWait(PAGE_NUM)
            m_waitDlg.FreeText = RPT_NAME
            m_waitDlg.Show()
        End If

        m_waitDlg.NowCount(CStr(m_nowPage))
    End Sub

    Private Sub ActiveRpt_PageEnd(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.PageEnd
        ' The dialog closes only on page PAGE_NUM; the counter is still incremented after every
        ' page.
        If (m_nowPage = PAGE_NUM) Then
            m_waitDlg.CloseDlg()
        End If

        m_nowPage += 1
    End Sub

End Class
