''' <summary>
''' 印刷の注釈 (と単位) を入力し、帳票を表示する
''' </summary>
Public Class dlgTyuusyaku
    Inherits System.Windows.Forms.Form

    Private m_kind As Integer
    Friend WithEvents txtTyuusyaku As New TextBox With {.Location = New Point(12, 30), .Width = 360}
    Friend WithEvents rdoKgf As New RadioButton With {.Text = "CGS単位系 [ kgf ]", .Location = New Point(12, 62), .AutoSize = True}
    Friend WithEvents rdoKn As New RadioButton With {.Text = "SI単位系 [ kN ]", .Location = New Point(180, 62), .AutoSize = True}
    Friend WithEvents btnOK As New Button With {.Text = "印刷", .Location = New Point(216, 96)}
    Friend WithEvents btnCancel As New Button With {.Text = "キャンセル", .DialogResult = DialogResult.Cancel, .Location = New Point(297, 96)}

    Public Sub New()
        Me.Text = "注釈の入力"
        Me.FormBorderStyle = FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.StartPosition = FormStartPosition.CenterParent
        Me.ClientSize = New Size(384, 130)
        Me.AcceptButton = btnOK
        Me.CancelButton = btnCancel
        Me.Controls.AddRange(New Control() {New Label With {.Text = "注釈", .Location = New Point(12, 10), .AutoSize = True}, _
                                            txtTyuusyaku, rdoKgf, rdoKn, btnOK, btnCancel})
        txtTyuusyaku.Text = Sengen_Mod.ipBox
    End Sub

    ''' <summary>単位と帳票の種類を渡す</summary>
    ''' <param name="cgs">True: CGS単位 (kgf)、False: SI単位 (kN)</param>
    ''' <param name="kind">1: ワイヤ及び離隔検討、2: 支柱の検討、3: 一括印刷 (注釈のみ)</param>
    Public Sub TaniServe(ByVal cgs As Boolean, ByVal kind As Integer)
        m_kind = kind
        rdoKgf.Checked = cgs
        rdoKn.Checked = Not cgs
        ' 一括印刷では単位を一括印刷画面で選ぶ
        rdoKgf.Visible = kind <> 3
        rdoKn.Visible = kind <> 3
    End Sub

    Private Sub btnOK_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnOK.Click
        Sengen_Mod.ipBox = txtTyuusyaku.Text
        Me.DialogResult = DialogResult.OK
        Me.Hide()
        If m_kind = 3 Then Return
        frm = New FrmActRpt
        frm.KindOfPrintOut(rdoKgf.Checked, m_kind)
        frm.ShowDialog(Me.Owner)
    End Sub

End Class
