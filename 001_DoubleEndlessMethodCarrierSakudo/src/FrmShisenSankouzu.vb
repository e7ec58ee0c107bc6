''' <summary>
''' 門型支柱支線の参考図 (図は空の仮置き)
''' </summary>
Public Class FrmShisenSankouzu
    Inherits System.Windows.Forms.Form

    Friend WithEvents btnClose As New Button With {.Text = "閉じる", .Location = New Point(397, 330)}

    Public Sub New()
        Me.Text = "門型支柱支線参考図"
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
    Public Shared ReadOnly Property IstFrmShisenSankouzu() As FrmShisenSankouzu
        Get
            For Each obj As Form In Application.OpenForms
                If TypeOf obj Is FrmShisenSankouzu Then Return CType(obj, FrmShisenSankouzu)
            Next
            Return Nothing
        End Get
    End Property

    Private Sub FrmShisenSankouzu_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        '親フォームの中央に移動
        If Me.Owner IsNot Nothing Then Gslsn08.Sys.FormControl.CenterOfTheParentForm(Me)
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

End Class
