' When the report starts, the detail text box named after the configured value is highlighted with
' centered bold text on yellow, but only if that value is between 20 and 200 inclusive.
Partial Public Class ARptKasagiZakutsuView
	Inherits DataDynamics.ActiveReports.ActiveReport3

    Private Sub ARptKasagiZakutsuView_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportStart
        Dim kasagihosongahi As Integer = CType(g_sShityuKyoudJoken.KasagiHosongahi, Integer)
        Dim targetText As DataDynamics.ActiveReports.TextBox
        Dim kasagiHosongahiIdxStr As String

        If (kasagihosongahi >= 20 AndAlso kasagihosongahi <= 200) Then
            kasagiHosongahiIdxStr = g_sShityuKyoudJoken.KasagiHosongahi.ToString
            ' The control is found by name, so a value of 50 selects the text box "txt50".
            targetText = Me.Detail.Controls("txt" & kasagiHosongahiIdxStr)

            targetText.Style = "text-align: center; font-weight: bold; "
            targetText.BackColor = Color.Yellow
        End If

    End Sub


End Class
