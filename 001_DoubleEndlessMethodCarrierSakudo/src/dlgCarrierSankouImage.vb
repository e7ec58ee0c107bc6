''' <summary>
''' キャリア索道の参考図 (図は空の仮置き)
''' </summary>
Public Class dlgCarrierSankouImage
    Inherits System.Windows.Forms.Form

    Friend WithEvents btnClose As New Button With {.Text = "閉じる", .Location = New Point(397, 330)}

    Public Sub New()
        Me.Name = "dlgCarrierSankouImage"
        Me.Text = "参考図"
        Me.FormBorderStyle = FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.ShowInTaskbar = False
        Me.ClientSize = New Size(484, 362)
        Me.Controls.AddRange(New Control() {New PictureBox With {.Location = New Point(12, 12), .Size = New Size(460, 310), _
                                                                 .BorderStyle = BorderStyle.FixedSingle}, btnClose})
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

End Class
