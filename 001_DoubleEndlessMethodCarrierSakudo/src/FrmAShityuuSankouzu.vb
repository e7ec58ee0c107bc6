''' <summary>
''' A dialog form that exposes any open instance of itself through a shared property, centres itself
''' on its owner at load when an owner is set, and closes from its button.
''' </summary>
Public Class FrmAShityuuSankouzu


    '=========================================================
    '機能：自身のインスタンスを取得
    '=========================================================
    Public Shared ReadOnly Property IstFrmAShityuuSankouzu() As FrmAShityuuSankouzu
        Get
            ' Returns the first open form of this type, or Nothing when none is open.
            For Each obj As Form In Application.OpenForms
                If TypeOf obj Is FrmAShityuuSankouzu Then
                    Return CType(obj, FrmAShityuuSankouzu)
                End If
            Next
            Return Nothing
        End Get
    End Property
    '=========================================================
    '機能：ロード処理
    '=========================================================
    Private Sub FrmAShityuuSankouzu_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        '親フォームの中央に移動
        If Me.Owner IsNot Nothing Then Gslsn08.Sys.FormControl.CenterOfTheParentForm(Me)

    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click

        Me.Close()

    End Sub
End Class
