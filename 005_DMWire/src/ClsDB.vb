Imports System.Data.OleDb
Imports Gslsn08.Win.Forms

''' <summary>
''' ワイヤロープのマスターデータの読込み
''' </summary>
Public Class ClsDB

    Private Sub New()
    End Sub

    ''' <summary>
    ''' ワイヤロープの一覧。合成種別名はコンボボックスに出す名前、切断荷重_CGS は kgf (データベースは tf)
    ''' </summary>
    ''' <returns>読めなければ Nothing</returns>
    Public Shared Function GetDtWire() As DataTable

        Dim dt As New DataTable("WireData")
        Try
            Using cn As New OleDbConnection(My.MySettings.Default.DataMainteConnectionString), _
                  da As New OleDbDataAdapter("SELECT 種別 || ' ' || CASE 線種 WHEN 1 THEN 'A種' WHEN 2 THEN 'B種' WHEN 3 THEN 'C種' " & _
                                             "WHEN 4 THEN 'G種' WHEN 5 THEN '特種' ELSE '' END || ' ' || 径 || '[mm]' AS 合成種別名, " & _
                                             """Key"" AS No, 種別, 径, 単位重量, 計算断面積, 切断荷重_CGS, 切断荷重_SI, 線種 " & _
                                             "FROM WireData ORDER BY 線種, 径", cn)
                da.Fill(dt)
            End Using
        Catch ex As Exception
            MessageBoxCust.Show(ex.Message, "SQLエラー", MessageBoxButtons.OK, MessageBoxIcon.Hand)
            Return Nothing
        End Try

        For Each dr As DataRow In dt.Rows
            dr("切断荷重_CGS") = CDec(dr("切断荷重_CGS")) * 1000
        Next
        dt.AcceptChanges()
        Return dt

    End Function

End Class
