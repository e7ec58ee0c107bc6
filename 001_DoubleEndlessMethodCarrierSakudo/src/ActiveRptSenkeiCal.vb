' Feeds the report one record per FetchData call. The first record carries the column captions,
' and the next twenty carry wire alignment results from the shared SI table, formatted to two
' decimals.
Option Strict Off
Option Explicit On

Imports System.Math
Public Class ActiveRptSenkeiCal
    ''' <summary>
    ''' Counts FetchData calls and picks caption versus data for each record, as well as the table
    ''' row to read.
    ''' </summary>
    Dim cnt As Int32 = 0

    Private Sub ActiveRptSenkeiCal_FetchData(ByVal sender As Object, ByVal eArgs As DataDynamics.ActiveReports.ActiveReport3.FetchEventArgs) Handles MyBase.FetchData
        cnt += 1
        ' The 22nd fetch sets EOF, so the report gets 21 records: 1 caption record plus 20 data
        ' rows.
        If cnt > 21 Then '21は行数ではじめチェックを行っているため
            eArgs.EOF = True
            Exit Sub
        Else
            eArgs.EOF = False
        End If
        If cnt <> 1 Then
            ' Record cnt reads table row cnt-2, so cnt 2 reads row 0 and cnt 21 reads row 19, and
            ' the SI table needs at least 20 rows.
            sen_k.Text = Format(sWireSenkeiKekkadt_SI.Rows(cnt - 2).Item("K1"), "#0.00")
            sen_x.Text = Format(sWireSenkeiKekkadt_SI.Rows(cnt - 2).Item("X1"), "#0.00")
            sen_m.Text = Format(sWireSenkeiKekkadt_SI.Rows(cnt - 2).Item("M1"), "#0.00")
            sen_fx.Text = Format(sWireSenkeiKekkadt_SI.Rows(cnt - 2).Item("FX"), "#0.00")
            sen_v.Text = Format(sWireSenkeiKekkadt_SI.Rows(cnt - 2).Item("V1"), "#0.00")
            sen_ff.Text = Format(sWireSenkeiKekkadt_SI.Rows(cnt - 2).Item("FF"), "#0.00")
            sen_ff1.Text = Format(sWireSenkeiKekkadt_SI.Rows(cnt - 2).Item("FF1"), "#0.00")
        Else
            sen_k.Text = "距離係数           k"
            sen_x.Text = "水平距離           x(m)"
            sen_m.Text = "線形係数           m"
            sen_fx.Text = "無負荷弛度         fx(m)"
            sen_v.Text = "増垂係数           V"
            sen_ff.Text = "載荷弛度          ff(m)"
            sen_ff1.Text = "補正弛度          ff' (m)"
        End If
    End Sub

End Class
