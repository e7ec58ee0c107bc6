' Builds a Japanese-era date for the page header and drives a progress dialog while pages are
' produced. Both page handlers share m_nowPage and m_waitDlg. PageStart creates and shows the
' dialog only when m_nowPage is 1, then reports the page number. PageEnd closes the dialog when
' m_nowPage equals PAGE_NUM, then advances the counter, so page 1 must start first.
Partial Public Class ActiveRptResult_CGS
    Inherits DataDynamics.ActiveReports.ActiveReport3

    ' ﾌﾟﾛﾊﾟﾃｨ 

    ' 定数 

    '================================================================================
    '機能：日付漢字変換クラス
    '引数：なし
    'ＲＥＴ：変換後日付
    '÷÷÷÷÷÷÷÷÷÷÷÷÷÷÷÷÷÷÷÷÷÷÷÷÷÷÷÷÷÷÷÷÷÷÷÷÷÷÷
    '作成情報：10/26/2006
    '================================================================================
    Public Function DateTimeJpn() As String
        Dim cInfo As New System.Globalization.CultureInfo("ja-JP", True)

        ' 和暦表記にする
        cInfo.DateTimeFormat.Calendar = New System.Globalization.JapaneseCalendar

        ' Because the calendar is JapaneseCalendar, gg yields the era name and yy the year within
        ' that era; month and day are unpadded.
        Dim fd = Date.Now.ToString("ggyy年M月d日", cInfo)

        Return fd

    End Function

    '----------------------------------ヘッダー設定------------------------------
    Private Sub PageHeader_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles PageHeader.Format
        ' Runs at every page-header format, so each page reads the clock anew.
        Me.rptDateTime.Text = DateTimeJpn()
    End Sub

    '================================================================================
    '機能：ページスタート処理関数
    '引数：なし
    'ＲＥＴ：なし
    '÷÷÷÷÷÷÷÷÷÷÷÷÷÷÷÷÷÷÷÷÷÷÷÷÷÷÷÷÷÷÷÷÷÷÷÷÷÷÷
    '作成情報：2007/08/23
    '更新情報：
    '================================================================================
    Private Sub ActiveRpt_PageStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.PageStart
        If m_nowPage = 1 Then
            ' ﾌﾟﾛｸﾞﾚｽ表示 
            m_waitDlg = New dlgWait(PAGE_NUM)
            m_waitDlg.FreeText = RPT_NAME
            m_waitDlg.Show()
        End If

        ' 印刷中のページを表示 
        m_waitDlg.NowCount(CStr(m_nowPage))
    End Sub

    '================================================================================
    '機能：ページエンド処理関数
    '引数：なし
    'ＲＥＴ：なし
    '÷÷÷÷÷÷÷÷÷÷÷÷÷÷÷÷÷÷÷÷÷÷÷÷÷÷÷÷÷÷÷÷÷÷÷÷÷÷÷
    '作成情報：2007/08/23
    '更新情報：
    '================================================================================
    Private Sub ActiveRpt_PageEnd(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.PageEnd
        ' The check comes before the increment, so the dialog closes after page PAGE_NUM.
        If m_nowPage = PAGE_NUM Then
            ' ﾌﾟﾛｸﾞﾚｽ非表示 
            m_waitDlg.CloseDlg()
        End If

        ' 次ページへ 
        m_nowPage += 1

    End Sub
End Class
