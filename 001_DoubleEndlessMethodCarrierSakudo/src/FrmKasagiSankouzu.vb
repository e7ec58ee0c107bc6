''' <summary>
''' 笠木の参考図 (図は空の仮置き)
''' </summary>
Public Class FrmKasagiSankouzu
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The position is fixed inside the 484×362 client area set in the constructor.
    ''' </summary>
    Friend WithEvents btnClose As New Button With {.Text = "閉じる", .Location = New Point(397, 330)}

    Public Sub New()
        Me.New("笠木参考図")
    End Sub

    ''' <param name="title">参考図の題 (門型支柱支線の参考図もこの画面で示す)</param>
    Protected Sub New(ByVal title As String)
        ' The layout is built in code rather than by a designer, so subclasses change only the
        ' title.
        Me.Text = title
        Me.FormBorderStyle = FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.ShowInTaskbar = False
        Me.ClientSize = New Size(484, 362)
        Me.Controls.AddRange(New Control() {New PictureBox With {.Location = New Point(12, 12), .Size = New Size(460, 310), _
                                                                 .BorderStyle = BorderStyle.FixedSingle}, btnClose})
    End Sub

    '=========================================================
    '機能：自身のインスタンスを取得
    '=========================================================
    Public Shared ReadOnly Property IstFrmKasagiSankouzu() As FrmKasagiSankouzu
        Get
            ' The exact-type test is needed because OfType also returns subclasses such as
            ' FrmShisenSankouzu. The result is Nothing when no such form is open.
            Return Application.OpenForms.OfType(Of FrmKasagiSankouzu).FirstOrDefault(Function(f) f.GetType() Is GetType(FrmKasagiSankouzu))
        End Get
    End Property

    Private Sub FrmKasagiSankouzu_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        '親フォームの中央に移動
        If Me.Owner IsNot Nothing Then Gslsn08.Sys.FormControl.CenterOfTheParentForm(Me)
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

End Class
