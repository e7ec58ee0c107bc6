' Database helpers over OleDb. One method runs a list of SQL statements in a single transaction
' and reports the outcome in message boxes; the other tallies a DataTable's rows by DataRowState.
' Both are static and keep no state.
Imports System.Data.OleDb
Imports Gslsn08.Win.Forms

Namespace Sys
Public Class DBsn

    Private Sub New()
    End Sub

    ''' <summary>ACCESSデータベースに、複数のkeyを同じにしたレコードを追加(SQL文使用)
    ''' </summary>
    ''' <param name="cnString">接続文字列</param>
    ''' <param name="sqlArray">sql文を格納した配列</param>
    ''' <param name="msg">処理完了メッセージの表示/非表示</param>
    Public Overloads Shared Function DataUpdate(ByVal cnString As String, ByVal sqlArray As ArrayList, Optional ByVal msg As Boolean = True) As Boolean

        Dim sqlCon As New OleDbConnection
        'コネクションの設定
        sqlCon.ConnectionString = cnString
        Dim sqlCom As New OleDbCommand

        Dim sTrans As OleDbTransaction
        'コネクションオープン
        Try
            sqlCon.Open()
            '開始
            sTrans = sqlCon.BeginTransaction
        Catch ex As Exception
            ' If Open or BeginTransaction fails, nothing has run yet, so disposing and returning
            ' False leaves the database untouched.
            MessageBoxCust.Show("接続に失敗しました。", "接続エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
            sqlCon.Close()
            sqlCon.Dispose()
            sqlCom.Dispose()
            Return False
        End Try
        sqlCom.Connection = sqlCon
        'トランザクション設定
        sqlCom.Transaction = sTrans
        Try
            '追加
            For Each str As String In sqlArray
                ' Statements run in list order on one transaction; Nothing or empty entries are
                ' skipped, and an empty list commits an empty transaction and returns True.
                If String.IsNullOrEmpty(str) = False Then
                    sqlCom.CommandText = str
                    sqlCom.ExecuteNonQuery()
                End If
            Next
            '確定
            sqlCom.Transaction.Commit()
        Catch ex As Exception
            'ロールバック
            sqlCom.Transaction.Rollback()
            ' Rollback undoes every statement already run in this call, so either all entries
            ' apply or none do; the Finally block still closes and disposes everything before this
            ' Return completes.
            MessageBoxCust.Show("更新処理に失敗しました。ロールバックが実行されます。" & Environment.NewLine & Environment.NewLine & ex.Message, "更新失敗", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return False
        Finally
            '開放
            sqlCon.Close()
            sqlCon.Dispose()
            sqlCom.Dispose()
            sTrans.Dispose()

        End Try

        ' The success box appears only after commit and cleanup, and only when msg is True.
        If msg = True Then
            MessageBoxCust.Show("更新が完了しました。", "更新成功", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
        Return True

    End Function

    ''' <summary>DataTableのDataRowの数と、DataRowStateに応じた行数を返します。
    ''' </summary>
    ''' <remarks>戻り値:{Added, Modified, Deleted, Unchanged}</remarks>
    Public Overloads Shared Function DRowState(ByVal dt As DataTable) As Integer()

        ' returnValue(3) allocates four slots, indexes 0 to 3, in the Added, Modified, Deleted,
        ' Unchanged order of the remarks.
        Dim returnValue(3) As Integer

        For Each dr As DataRow In dt.Rows
            ' EndEdit runs first so that a row still inside BeginEdit has its proposed values
            ' applied and its RowState updated before it is counted.
            dr.EndEdit()
            If dr.RowState = DataRowState.Added Then
                returnValue(0) += 1
            ElseIf dr.RowState = DataRowState.Modified Then
                returnValue(1) += 1
            ElseIf dr.RowState = DataRowState.Deleted Then
                returnValue(2) += 1
            ElseIf dr.RowState = DataRowState.Unchanged Then
                returnValue(3) += 1
            End If
        Next
        Return returnValue

    End Function

End Class
End Namespace
