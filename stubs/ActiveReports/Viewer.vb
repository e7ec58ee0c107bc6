' 外部の帳票エンジン DataDynamics.ActiveReports.Viewer / .Toolbar の代用品 (簡単な stand-in、エンジンの再現ではない)。
' ビューアは文書のページの文字を読み取り専用のテキストボックスに並べて見せるだけ。ツールバーは本物の
' ToolStrip で、ボタンを押すと ToolClick が起こる。既定の 25 個のツールのうち 3 番目 (添字 2) が印刷で、
' ページの文字を PrintDocument で印刷する。ほかの既定ツールは ToolClick を起こすだけ。
Imports Doc = DataDynamics.ActiveReports.Document.Document
Imports Tool = DataDynamics.ActiveReports.Toolbar.Tool

Namespace DataDynamics.ActiveReports.Toolbar

    Public Enum ButtonStyle
        TextAndIcon
    End Enum

    ''' <summary>ツールバーのツール (ToolStrip のボタン 1 つに当たる)</summary>
    Public Class Tool
        Friend ReadOnly Item As New ToolStripButton With {.AutoToolTip = False}
        Friend Owner As Global.DataDynamics.ActiveReports.Viewer.Viewer
        Private _caption As String
        Private _toolTip As String
        Public Property Id As Integer
        Public Property ImageIndex As Integer
        Public Property ButtonStyle As ButtonStyle

        Public Sub New()
            AddHandler Item.Click, Sub() If Owner IsNot Nothing Then Owner.OnToolClick(Me)
        End Sub

        Public Property Caption As String
            Get
                Return _caption
            End Get
            Set(ByVal value As String)
                _caption = value : ShowText()
            End Set
        End Property

        Public Property ToolTip As String
            Get
                Return _toolTip
            End Get
            Set(ByVal value As String)
                _toolTip = value : ShowText()
            End Set
        End Property

        ''' <summary>絵はないので、見出しがなければツールチップの文字をボタンに出す</summary>
        Private Sub ShowText()
            Item.Text = If(String.IsNullOrEmpty(_caption), _toolTip, _caption)
            Item.ToolTipText = _toolTip
        End Sub
    End Class

    Public Class Button
        Inherits Tool
    End Class

    Public Class ToolClickEventArgs
        Inherits EventArgs
        Public ReadOnly Property Tool As Tool

        Public Sub New(ByVal tool As Tool)
            Me.Tool = tool
        End Sub
    End Class

End Namespace

Namespace DataDynamics.ActiveReports.Viewer

    Public Enum ViewType
        MultiPage
    End Enum

    ''' <summary>
    ''' These settings are only stored, and the viewer always lists every page's text in one box,
    ''' whereas the ActiveReports viewer uses them to choose the shown page and the multi-page
    ''' layout.
    ''' </summary>
    Public Class ReportViewerSettings
        Public Property CurrentPage As Integer
        Public Property MultiplePageCols As Integer
        Public Property MultiplePageRows As Integer
        Public Property ViewType As ViewType
    End Class

    ''' <summary>
    ''' This is only stored, and no table-of-contents pane is shown, unlike the ActiveReports
    ''' viewer.
    ''' </summary>
    Public Class TableOfContentsSettings
        Public Property Text As String
        Public Property Width As Integer
    End Class

    ''' <summary>ツール一覧。足し引きがそのまま ToolStrip のボタンに映る。</summary>
    Public Class ToolsCollection
        Inherits System.Collections.ObjectModel.Collection(Of Tool)
        Private ReadOnly _owner As Viewer
        Private ReadOnly _strip As ToolStrip

        Friend Sub New(ByVal owner As Viewer, ByVal strip As ToolStrip)
            _owner = owner : _strip = strip
        End Sub

        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As Tool)
            MyBase.InsertItem(index, item)
            item.Owner = _owner
            _strip.Items.Insert(index, item.Item)
        End Sub

        Protected Overrides Sub RemoveItem(ByVal index As Integer)
            _strip.Items.Remove(Me(index).Item)
            Me(index).Owner = Nothing
            MyBase.RemoveItem(index)
        End Sub
    End Class

    Public Class ViewerToolbar
        Private ReadOnly _strip As ToolStrip
        Public ReadOnly Property Tools As ToolsCollection

        Friend Sub New(ByVal owner As Viewer, ByVal strip As ToolStrip)
            _strip = strip
            Tools = New ToolsCollection(owner, strip)
        End Sub

        Public Property Font As System.Drawing.Font
            Get
                Return _strip.Font
            End Get
            Set(ByVal value As System.Drawing.Font)
                _strip.Font = value
            End Set
        End Property
    End Class

    ''' <summary>文書のページの文字を見せるビューア</summary>
    Public Class Viewer
        Inherits UserControl

        Public Event ToolClick(ByVal sender As Object, ByVal e As Global.DataDynamics.ActiveReports.Toolbar.ToolClickEventArgs)

        Private ReadOnly _strip As New ToolStrip
        Private ReadOnly _pages As New System.Windows.Forms.TextBox With {.Multiline = True, .ReadOnly = True, .WordWrap = False, .ScrollBars = ScrollBars.Both, .Dock = DockStyle.Fill}
        Private ReadOnly _printTool As Tool
        Private _document As Doc

        Public ReadOnly Property ReportViewer As New ReportViewerSettings
        Public ReadOnly Property TableOfContents As New TableOfContentsSettings
        Public Property TabTitleLength As Integer
        Public ReadOnly Property Toolbar As ViewerToolbar

        Public Sub New()
            Toolbar = New ViewerToolbar(Me, _strip)
            Controls.Add(_pages)
            Controls.Add(_strip)
            For i As Integer = 0 To 24
                Toolbar.Tools.Add(New Tool With {.Id = i})
            Next
            _printTool = Toolbar.Tools(2)
        End Sub

        Public Property Document As Doc
            Get
                Return _document
            End Get
            Set(ByVal value As Doc)
                _document = value
                _pages.Text = If(value Is Nothing, "", value.PlainText())
            End Set
        End Property

        Friend Sub OnToolClick(ByVal tool As Tool)
            RaiseEvent ToolClick(Me, New Global.DataDynamics.ActiveReports.Toolbar.ToolClickEventArgs(tool))
            If tool Is _printTool AndAlso _document IsNot Nothing Then PrintPages()
        End Sub

        ''' <summary>印刷ダイアログで選んだプリンタにページの文字を 1 ページずつ印刷する</summary>
        Private Sub PrintPages()
            Dim n As Integer = 0
            Using pd As New System.Drawing.Printing.PrintDocument, dlg As New PrintDialog With {.Document = pd, .UseEXDialog = True}
                If dlg.ShowDialog(Me) <> DialogResult.OK OrElse _document.Pages.Count = 0 Then Return
                AddHandler pd.PrintPage,
                    Sub(s, e)
                        ' Each document page prints as exactly one sheet, and text that does not
                        ' fit the margin rectangle is cut off rather than carried over;
                        ' ActiveReports prints the laid-out page instead.
                        e.Graphics.DrawString(String.Join(vbCrLf, _document.Pages(n).Texts), Font, Brushes.Black, e.MarginBounds)
                        n += 1
                        e.HasMorePages = n < _document.Pages.Count
                    End Sub
                pd.Print()
            End Using
        End Sub
    End Class

End Namespace
