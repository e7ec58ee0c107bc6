' Partial ActiveReports 3 report with page header, detail and page footer sections, whose layout
' the constructor builds through InitializeComponent.
Partial Public Class ActiveRptResult_SI
    Inherits DataDynamics.ActiveReports.ActiveReport3

    ''' <summary>
    ''' WithEvents lets handlers for these sections attach with Handles clauses.
    ''' </summary>
    Private WithEvents PageHeader As DataDynamics.ActiveReports.PageHeader
    Private WithEvents Detail As DataDynamics.ActiveReports.Detail
    Private WithEvents PageFooter As DataDynamics.ActiveReports.PageFooter

    Dim cnt As Integer = 0 'レコードカウント
    Dim m_nowPage As Integer = 1 '現在のページ番号を保持する変数

    Public Sub New()
        InitializeComponent()
    End Sub

    'UserControl はコンポーネント コンポーネント一覧をクリーンアップするために dispose をオーバーライドします。
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Cleanup is left entirely to the ActiveReport base.
        MyBase.Dispose(disposing)
    End Sub

End Class
