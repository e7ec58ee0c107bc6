''' <summary>
''' 帳票作成中の進み具合 (何ページ目か) を示すダイアログ
''' </summary>
Public Class dlgWait
    Inherits System.Windows.Forms.Form

    Private ReadOnly m_pageAll As Integer
    Private ReadOnly lblFreeText As New Label With {.Location = New Point(12, 12), .AutoSize = True}
    Private ReadOnly lblCount As New Label With {.Location = New Point(12, 40), .AutoSize = True}

    ''' <param name="pageAll">作成する全ページ数</param>
    Public Sub New(ByVal pageAll As Integer)
        m_pageAll = pageAll
        Me.Text = "印刷準備中"
        Me.FormBorderStyle = FormBorderStyle.FixedDialog
        Me.ControlBox = False
        Me.ShowInTaskbar = False
        Me.StartPosition = FormStartPosition.CenterScreen
        Me.ClientSize = New Size(280, 70)
        Me.Controls.AddRange(New Control() {lblFreeText, lblCount})
    End Sub

    ''' <summary>帳票名などの表示文字</summary>
    Public Property FreeText() As String
        Get
            Return lblFreeText.Text
        End Get
        Set(ByVal value As String)
            lblFreeText.Text = value
        End Set
    End Property

    ''' <summary>作成中のページを示す</summary>
    Public Sub NowCount(ByVal page As String)
        lblCount.Text = page & " / " & m_pageAll & " ページ作成中..."
        lblCount.Refresh()
    End Sub

    ''' <summary>作成が終わったので閉じる</summary>
    Public Sub CloseDlg()
        Me.Close()
    End Sub

End Class
