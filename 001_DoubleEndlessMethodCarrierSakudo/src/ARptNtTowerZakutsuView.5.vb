' When the report starts, highlights the detail text box named "txt" plus the configured
' NtTowerToukaHosonagahi value by centering, bolding and filling it yellow.
Partial Public Class ARptNtTowerZakutsuView
    Inherits DataDynamics.ActiveReports.ActiveReport3

    '帳票開始
    Private Sub ARptNtTowerZakutsuView_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportStart

        Dim topKey As String
        Dim txtTOeNaga As DataDynamics.ActiveReports.TextBox
        Dim hosoNagahi As Integer = modShityuData.g_sShityuKyoudJoken.NtTowerToukaHosonagahi

        ' Only values from 20 to 200 inclusive get a highlight.
        If hosoNagahi >= 20 AndAlso hosoNagahi <= 200 Then
            topKey = modShityuData.g_sShityuKyoudJoken.NtTowerToukaHosonagahi.ToString
            ' For example, a value of 45 selects the control "txt45".
            txtTOeNaga = CType(Me.Detail.Controls("txt" & topKey), DataDynamics.ActiveReports.TextBox)

            txtTOeNaga.Style = "text-align: center; font-weight: bold; "
            txtTOeNaga.BackColor = System.Drawing.Color.Yellow
        End If
    End Sub

End Class
