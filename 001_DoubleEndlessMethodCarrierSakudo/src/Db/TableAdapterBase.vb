Imports System.Data.OleDb

''' <summary>
''' TableAdapter の共通部分。マスターデータ (My.Settings.DataMainteConnectionString) のテーブルを
''' データテーブルに読み込み、変更した行を ? パラメータの SQL で書き戻す。
''' 本体と DMKasagi・DMNTTower・DMWire がこのファイルをそれぞれ取り込む。
''' </summary>
Public MustInherit Class TableAdapterBase
    Inherits System.ComponentModel.Component

    ''' <summary>
    ''' One connection per instance is shared by the four commands and by FillBy.
    ''' </summary>
    Private ReadOnly _connection As New OleDbConnection(My.MySettings.Default.DataMainteConnectionString)
    Private ReadOnly _adapter As New OleDbDataAdapter()

    ''' <summary>
    ''' When True, each fill replaces the table's rows instead of appending to them.
    ''' </summary>
    Public Property ClearBeforeFill As Boolean = True

    ''' <summary>読込み用の SQL を FillBy に渡すだけの TableAdapter</summary>
    Protected Sub New()
    End Sub

    ''' <param name="table">テーブル名</param>
    ''' <param name="key">自動採番のキー列</param>
    ''' <param name="columns">キー以外の、読み込んで更新する列</param>
    Protected Sub New(ByVal table As String, ByVal key As String, ByVal ParamArray columns() As String)
        ' The key is quoted as an identifier here, which is why NewCommand trims the quotes back
        ' off.
        key = """" & key & """"
        ' For the columns {A, B} this gives "A", "B", each wrapped in double quotes.
        Dim cols As String = """" & String.Join(""", """, columns) & """"
        _adapter.SelectCommand = New OleDbCommand("SELECT " & key & ", " & cols & " FROM " & table & " ORDER BY " & key, _connection)
        ' 追加した行には採番されたキーを書き戻す (材質を追加して笠木に使う場合など)
        _adapter.InsertCommand = NewCommand("INSERT INTO " & table & " (" & cols & ") VALUES (" & String.Join(", ", columns.Select(Function(c) "?")) & "); " & _
                                            "SELECT last_insert_rowid() AS " & key, columns)
        ' The row returned by SQLite's last_insert_rowid() is written back into the inserted row,
        ' so the new row gets its generated key.
        _adapter.InsertCommand.UpdatedRowSource = UpdateRowSource.FirstReturnedRecord
        ' OLE DB binds ? by position. Here the parameters are the columns in order, then the key.
        ' For {A, B} the SQL is SET "A" = ?, "B" = ? WHERE "Id" = ?.
        _adapter.UpdateCommand = NewCommand("UPDATE " & table & " SET " & String.Join(", ", columns.Select(Function(c) """" & c & """ = ?")) & " WHERE " & key & " = ?", columns, key)
        _adapter.DeleteCommand = NewCommand("DELETE FROM " & table & " WHERE " & key & " = ?", {}, key)
        ' 行の変更は書き込んだあとも残す: 途中の行で失敗してロールバックしても、送った行の変更が失われない
        ' (成功したら呼び出し側が読み直す)
        _adapter.AcceptChangesDuringUpdate = False
    End Sub

    ' 列の値を順に ? に渡すコマンド。キーは変更前の値を渡す
    Private Function NewCommand(ByVal sql As String, ByVal columns() As String, Optional ByVal key As String = Nothing) As OleDbCommand
        ' Parameters are added in the order their ? marks appear in the SQL. Changing one without
        ' the other misbinds values.
        Dim cmd As New OleDbCommand(sql, _connection)
        For Each c As String In columns
            cmd.Parameters.Add(New OleDbParameter(c, c))
        Next
        ' Trim removes the quotes added in the constructor, leaving the bare column name.
        If key IsNot Nothing Then cmd.Parameters.Add(New OleDbParameter(key, key.Trim(""""c), DataRowVersion.Original))
        Return cmd
    End Function

    ''' <summary>テーブルの全行を読み込む</summary>
    Public Function Fill(ByVal dataTable As DataTable) As Integer
        ' Relies on the SelectCommand made by the table constructor; an instance built with the
        ' parameterless constructor has none.
        Return FillBy(dataTable, Nothing)
    End Function

    ''' <summary>sql (Nothing ならテーブルの全行) の結果を読み込む</summary>
    Protected Function FillBy(ByVal dataTable As DataTable, ByVal sql As String) As Integer
        ' The clear happens before either query, so custom SQL also replaces the table's rows when
        ' ClearBeforeFill is True.
        If Me.ClearBeforeFill Then dataTable.Clear()
        If sql Is Nothing Then Return _adapter.Fill(dataTable)
        ' A temporary adapter on the shared connection runs the custom SQL and is disposed after
        ' the fill.
        Using da As New OleDbDataAdapter(sql, _connection)
            Return da.Fill(dataTable)
        End Using
    End Function

    ''' <summary>追加・変更・削除された行をデータベースに書き込む</summary>
    Public Function Update(ByVal dataTable As DataTable) As Integer
        ' Rows keep their changed state after the update, so calling Update again without
        ' reloading sends the same rows again, including the inserts.
        Return _adapter.Update(dataTable)
    End Function

    Public Function OpenConnection() As OleDbConnection
        ' The caller must pair this with CloseConnection. Opening an already-open connection
        ' throws.
        _connection.Open()
        Return _connection
    End Function

    ''' <summary>cn でトランザクションを始め、Update をその中で行う</summary>
    Public Function BeginTransaction(ByVal cn As OleDbConnection) As OleDbTransaction
        Dim tran As OleDbTransaction = cn.BeginTransaction()
        ' This instance's own write commands join the new transaction too.
        Me.Transaction = tran
        Return tran
    End Function

    ''' <summary>Update を、別の TableAdapter が始めたトランザクションの中で行う</summary>
    Public WriteOnly Property Transaction() As OleDbTransaction
        Set(ByVal value As OleDbTransaction)
            ' Only the insert, update and delete commands are moved onto the transaction's
            ' connection. Reads still use this instance's own connection outside the transaction.
            ' The write commands exist only on instances built with the table constructor.
            For Each cmd As OleDbCommand In New OleDbCommand() {_adapter.InsertCommand, _adapter.UpdateCommand, _adapter.DeleteCommand}
                cmd.Connection = CType(value.Connection, OleDbConnection)
                cmd.Transaction = value
            Next
        End Set
    End Property

    Public Sub CloseConnection()
        _connection.Close()
    End Sub

End Class
