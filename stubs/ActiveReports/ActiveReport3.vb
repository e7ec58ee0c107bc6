' 外部の帳票エンジン DataDynamics.ActiveReports の代用品 (簡単な stand-in であり、エンジンの再現ではない)。
' 呼び出し側が使うメンバーだけを持つ。Run() はレポートのイベントを順に起こし、各ページでコントロールが
' 持っていた文字 (Label / TextBox の Text) を Document.Pages に残す。描画・レイアウトはしない。
Imports System.ComponentModel
Imports DataDynamics.ActiveReports.Document

Namespace DataDynamics.ActiveReports

    Public Enum BorderLineStyle
        None
        Solid
    End Enum

    Public Enum SummaryType
        None
        PageCount
    End Enum

    Public Enum SummaryRunning
        None
        All
    End Enum

    Public Enum SizeModes
        Stretch
    End Enum

    ''' <summary>レポート本体。セクションを順に書式設定してページの文字を集める。</summary>
    Public Class ActiveReport3
        Inherits Component
        Implements ISupportInitialize

        Public Class FetchEventArgs
            Inherits EventArgs
            ''' <summary>True でデータの終わり (ハンドラが設定しなければ終わりとみなす)</summary>
            Public EOF As Boolean = True
        End Class

        Public Event ReportStart As EventHandler
        Public Event ReportEnd As EventHandler
        Public Event PageStart As EventHandler
        Public Event PageEnd As EventHandler
        Public Event FetchData(ByVal sender As Object, ByVal eArgs As FetchEventArgs)

        Public ReadOnly Property Document As New Global.DataDynamics.ActiveReports.Document.Document("ARNet Document")
        Public ReadOnly Property Sections As New List(Of Section)
        Public ReadOnly Property StyleSheet As New List(Of Global.DDCssLib.StyleSheetRule)
        Public ReadOnly Property PageSettings As New PageSettings
        Public Property MasterReport As Boolean
        Public Property PrintWidth As Single
        ''' <summary>
        ''' This is only stored, and this stub runs no report script, whereas ActiveReports runs the
        ''' report's script in the language named here.
        ''' </summary>
        Public Property ScriptLanguage As String

        Private _page As Page
        Private ReadOnly _totals As New List(Of KeyValuePair(Of Page, Integer))

        Public Sub Run()
            Document.Pages.Clear() : _totals.Clear() : _page = Nothing
            RaiseEvent ReportStart(Me, EventArgs.Empty)
            NewPage()
            For Each s As Section In Sections
                If TypeOf s Is PageHeader OrElse TypeOf s Is PageFooter Then Continue For
                If TypeOf s Is Detail AndAlso FetchDataEvent IsNot Nothing Then
                    Do
                        Dim e As New FetchEventArgs
                        RaiseEvent FetchData(Me, e)
                        If e.EOF Then Exit Do
                        PrintSection(s)
                    Loop
                Else
                    PrintSection(s)
                End If
            Next
            EndPage()
            ' 総ページ数の欄はページが出そろってから埋める
            For Each t In _totals
                t.Key.Texts(t.Value) = CStr(Document.Pages.Count)
            Next
            RaiseEvent ReportEnd(Me, EventArgs.Empty)
        End Sub

        Private Sub NewPage()
            If _page IsNot Nothing Then EndPage()
            _page = New Page
            Document.Pages.Add(_page)
            RaiseEvent PageStart(Me, EventArgs.Empty)
            For Each s As Section In Sections.OfType(Of PageHeader)()
                PrintSection(s)
            Next
        End Sub

        Private Sub EndPage()
            For Each s As Section In Sections.OfType(Of PageFooter)()
                PrintSection(s)
            Next
            RaiseEvent PageEnd(Me, EventArgs.Empty)
        End Sub

        ''' <summary>セクションの Format を起こし、見えるコントロールの文字を上から (同じ高さは左から) 集める</summary>
        Private Sub PrintSection(ByVal s As Section)
            If Not s.Visible Then Return
            s.OnFormat()
            If Not s.Visible Then Return
            For Each c As ARControl In s.Controls.OrderBy(Function(x) x.Top).ThenBy(Function(x) x.Left).ToList()
                If Not c.Visible Then Continue For
                If TypeOf c Is PageBreak Then
                    If CType(c, PageBreak).Enabled Then NewPage()
                ElseIf TypeOf c Is SubReport Then
                    Dim r As ActiveReport3 = CType(c, SubReport).Report
                    If r Is Nothing Then Continue For
                    r.Run()
                    For i As Integer = 0 To r.Document.Pages.Count - 1
                        If i > 0 Then NewPage()
                        _page.Texts.AddRange(r.Document.Pages(i).Texts)
                    Next
                ElseIf TypeOf c Is TextBox AndAlso CType(c, TextBox).SummaryType = SummaryType.PageCount Then
                    If CType(c, TextBox).SummaryRunning = SummaryRunning.All Then
                        _page.Texts.Add(CStr(Document.Pages.Count))
                    Else
                        _page.Texts.Add("")
                        _totals.Add(New KeyValuePair(Of Page, Integer)(_page, _page.Texts.Count - 1))
                    End If
                Else
                    Dim t As String = If(TypeOf c Is TextBox, CType(c, TextBox).Text, If(TypeOf c Is Label, CType(c, Label).Text, Nothing))
                    If Not String.IsNullOrEmpty(t) Then _page.Texts.Add(t)
                End If
            Next
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class PageSettings
        Public Property DefaultPaperSize As Boolean
        Public Property MirrorMargins As Boolean
        Public Property Orientation As PageOrientation
        Public Property PaperKind As System.Drawing.Printing.PaperKind
        Public Property PaperHeight As Single
        Public Property PaperWidth As Single
        Public ReadOnly Property Margins As New Margins
    End Class

    Public Class Margins
        Public Property Top As Single
        Public Property Bottom As Single
        Public Property Left As Single
        Public Property Right As Single
    End Class

    ''' <summary>セクション。Controls(name) は Name でコントロールを探す。</summary>
    Public Class Section

        Public Event Format As EventHandler
        Public ReadOnly Property Controls As New ControlCollection
        Public Property Name As String
        Public Property Height As Single
        Public Property Visible As Boolean = True
        Public Property CanShrink As Boolean
        Public Property Tag As Object

        Friend Sub OnFormat()
            RaiseEvent Format(Me, EventArgs.Empty)
        End Sub
    End Class

    Public Class ControlCollection
        Inherits List(Of ARControl)

        Default Public Overloads ReadOnly Property Item(ByVal name As String) As ARControl
            Get
                Return Me.FirstOrDefault(Function(c) c.Name = name)
            End Get
        End Property
    End Class

    Public Class PageHeader
        Inherits Section
    End Class

    Public Class PageFooter
        Inherits Section
    End Class

    ''' <summary>
    ''' Run prints group headers and footers once each, in Sections order, and they have no data
    ''' field here; in ActiveReports a group section repeats each time its group's field value
    ''' changes.
    ''' </summary>
    Public Class GroupHeader
        Inherits Section
    End Class

    Public Class GroupFooter
        Inherits Section
    End Class

    Public Class Detail
        Inherits Section
        Public Property ColumnSpacing As Single
    End Class

    Public Class Border
        Public Property TopColor As System.Drawing.Color
        Public Property TopStyle As BorderLineStyle
        Public Property BottomColor As System.Drawing.Color
        Public Property BottomStyle As BorderLineStyle
        Public Property LeftColor As System.Drawing.Color
        Public Property LeftStyle As BorderLineStyle
        Public Property RightColor As System.Drawing.Color
        Public Property RightStyle As BorderLineStyle
    End Class

    ''' <summary>コントロールの共通部分 (位置は並べ順にだけ使う)</summary>
    Public Class ARControl
        Implements ISupportInitialize

        Public ReadOnly Property Border As New Border
        Public Property Name As String
        Public Property Left As Single
        Public Property Top As Single
        Public Property Width As Single
        Public Property Height As Single
        Public Property Visible As Boolean = True
        Public Property Tag As Object

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class Label
        Inherits ARControl
        Public Property Text As String
        Public Property Style As String
        Public Property HyperLink As String
    End Class

    Public Class TextBox
        Inherits ARControl
        Public Property Text As String
        Public Property Style As String
        Public Property CanGrow As Boolean = True
        Public Property SummaryType As SummaryType
        Public Property SummaryRunning As SummaryRunning
        Public Property BackColor As System.Drawing.Color
    End Class

    Public Class Line
        Inherits ARControl
        Public Property LineWeight As Single
        Public Property X1 As Single
        Public Property X2 As Single
        Public Property Y1 As Single
        Public Property Y2 As Single
    End Class

    Public Class PageBreak
        Inherits ARControl
        Public Property Enabled As Boolean = True
        Public Property Size As System.Drawing.SizeF
    End Class

    Public Class Picture
        Inherits ARControl
        Public Property Image As System.Drawing.Image
        Public Property ImageData As System.IO.Stream
        Public Property LineWeight As Single
        Public Property SizeMode As SizeModes
    End Class

    ''' <summary>サブレポート。そのセクションの書式設定のときに Report が実行され、ページが親に加わる。</summary>
    Public Class SubReport
        Inherits ARControl
        Public Property Report As ActiveReport3
        Public Property ReportName As String
        Public Property CloseBorder As Boolean
    End Class

End Namespace
