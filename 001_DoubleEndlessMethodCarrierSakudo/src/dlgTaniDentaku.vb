''' <summary>
''' 単位変換電卓 (CGS単位系 [kgf] と SI単位系 [kN] の換算)
''' </summary>
Public Class dlgTaniDentaku
    Inherits System.Windows.Forms.Form

    Friend WithEvents cmbTani As New ComboBox With {.DropDownStyle = ComboBoxStyle.DropDownList, .Location = New Point(12, 12), .Width = 260}
    Friend WithEvents txtValue As New TextBox_Cust With {.Location = New Point(12, 44), .Width = 120, .TextAlign = HorizontalAlignment.Right}
    Friend WithEvents lblResult As New Label With {.Location = New Point(152, 47), .Width = 120, .TextAlign = ContentAlignment.TopRight}
    Friend WithEvents btnClose As New Button With {.Text = "閉じる", .Location = New Point(197, 80)}

    Public Sub New()
        Me.Name = "dlgTaniDentaku"
        Me.Text = "単位変換電卓"
        Me.FormBorderStyle = FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.ShowInTaskbar = False
        Me.ClientSize = New Size(284, 115)
        Me.Controls.AddRange(New Control() {cmbTani, txtValue, New Label With {.Text = "⇒", .Location = New Point(134, 47), .AutoSize = True}, _
                                            lblResult, btnClose})
        cmbTani.Items.AddRange(New Object() {"[kgf] ⇒ [kN]", "[kN] ⇒ [kgf]", "[kgf/mm²]×10³ ⇒ [kN/mm²]", "[kN/mm²] ⇒ [kgf/mm²]×10³"})
        cmbTani.SelectedIndex = 0
    End Sub

    '入力値を換算する (換算係数 HENKAN = 9.80665)
    Private Sub txtValue_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtValue.TextChanged, cmbTani.SelectedIndexChanged
        Dim value As Decimal
        If Not Decimal.TryParse(txtValue.Text, value) Then
            lblResult.Text = ""
            Exit Sub
        End If
        Select Case cmbTani.SelectedIndex
            Case 0
                value = value * HENKAN * 0.001D
            Case 1
                value = value / HENKAN * 1000
            Case 2
                value = value * HENKAN
            Case 3
                value = value / HENKAN
        End Select
        lblResult.Text = Format(value, "#,##0.000")
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

End Class
