' System.Data.OleDb の代替。Mono の OleDb は未実装 (NotImplementedException) のため、
' 本プロジェクトが呼ぶ型とメンバーだけを同名で置き、処理を Mono.Data.Sqlite に渡す。
' Access のデータベースは SQLite のファイル (Db/ の SQL から作る) に置き換わる。
' 各プロジェクトにソースとして取り込み、フレームワークの同名の型より優先させる。
Imports System.Data.Common
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public Class OleDbConnection
        Inherits DbConnection

        Friend ReadOnly Inner As New SqliteConnection()
        Private _cnString As String = ""
        Private _file As String = ""

        Public Sub New()
        End Sub

        Public Sub New(ByVal connectionString As String)
            Me.ConnectionString = connectionString
        End Sub

        ''' <summary>Access 形式の接続文字列 (Provider=…;Data Source=…) から Data Source だけを SQLite に渡す</summary>
        Public Overrides Property ConnectionString As String
            Get
                Return _cnString
            End Get
            Set(ByVal value As String)
                _cnString = value
                Dim source As String = ""
                For Each part As String In If(value, "").Split(";"c)
                    Dim kv() As String = part.Split(New Char() {"="c}, 2)
                    If kv.Length = 2 AndAlso kv(0).Trim().Equals("Data Source", StringComparison.OrdinalIgnoreCase) Then source = kv(1).Trim()
                Next
                ' |DataDirectory| と相対パスは AppDomain の DataDirectory (無ければプログラムのフォルダ) を起点にする
                source = source.Replace("|DataDirectory|", "").Replace("\"c, IO.Path.DirectorySeparatorChar).TrimStart(IO.Path.DirectorySeparatorChar)
                ' For example, |DataDirectory|\Data\x.mdb becomes Data/x.mdb on Unix and is joined
                ' to the DataDirectory folder; the .mdb file is then opened as a SQLite database,
                ' not as Access.
                If source <> "" AndAlso Not IO.Path.IsPathRooted(source) Then source = IO.Path.Combine(If(TryCast(AppDomain.CurrentDomain.GetData("DataDirectory"), String), ProgramFolder), source)
                _file = source
                Inner.ConnectionString = "Data Source=" & source & ";Version=3;FailIfMissing=True"
            End Set
        End Property

        Public Overrides ReadOnly Property Database As String
            Get
                Return Inner.Database
            End Get
        End Property

        Public Overrides ReadOnly Property DataSource As String
            Get
                Return Inner.DataSource
            End Get
        End Property

        Public Overrides ReadOnly Property ServerVersion As String
            Get
                Return Inner.ServerVersion
            End Get
        End Property

        Public Overrides ReadOnly Property State As ConnectionState
            Get
                Return Inner.State
            End Get
        End Property

        Public Overrides Sub ChangeDatabase(ByVal databaseName As String)
            Inner.ChangeDatabase(databaseName)
        End Sub

        Public Overrides Sub Close()
            Inner.Close()
        End Sub

        Private Shared ReadOnly Property ProgramFolder As String
            Get
                Return IO.Path.GetDirectoryName(GetType(OleDbConnection).Assembly.Location)
            End Get
        End Property

        ''' <summary>ファイルが無ければ、プログラムのフォルダにある同じ名前の .sql (スキーマと初期データ) から作る</summary>
        Public Overrides Sub Open()
            ' The .sql file is looked for in the program folder under the database's base name,
            ' wherever the database itself lives, so x.mdb needs x.sql there.
            Dim sql As String = IO.Path.Combine(ProgramFolder, IO.Path.GetFileNameWithoutExtension(_file) & ".sql")
            If _file <> "" AndAlso Not IO.File.Exists(_file) AndAlso IO.File.Exists(sql) Then
                Using cn As New SqliteConnection("Data Source=" & _file & ";Version=3"), cmd As New SqliteCommand(IO.File.ReadAllText(sql), cn)
                    cn.Open()
                    cmd.ExecuteNonQuery()
                End Using
            End If
            ' With FailIfMissing, a missing file that has no .sql throws an unwrapped
            ' SqliteException here, where OleDbConnection.Open throws an OleDbException.
            Inner.Open()
        End Sub

        Public Shadows Function BeginTransaction() As OleDbTransaction
            Return New OleDbTransaction(Me, Inner.BeginTransaction())
        End Function

        Protected Overrides Function BeginDbTransaction(ByVal isolationLevel As IsolationLevel) As DbTransaction
            ' The isolationLevel argument is ignored and SQLite's default is used, while
            ' OleDbConnection passes the requested level to the provider.
            Return BeginTransaction()
        End Function

        Protected Overrides Function CreateDbCommand() As DbCommand
            Return New OleDbCommand() With {.Connection = Me}
        End Function

        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            If disposing Then Inner.Dispose()
            MyBase.Dispose(disposing)
        End Sub
    End Class

    Public Class OleDbTransaction
        Inherits DbTransaction

        Private ReadOnly _cn As OleDbConnection
        Friend ReadOnly Inner As SqliteTransaction

        Friend Sub New(ByVal cn As OleDbConnection, ByVal inner As SqliteTransaction)
            _cn = cn
            Me.Inner = inner
        End Sub

        Protected Overrides ReadOnly Property DbConnection As DbConnection
            Get
                Return _cn
            End Get
        End Property

        Public Overrides ReadOnly Property IsolationLevel As IsolationLevel
            Get
                Return Inner.IsolationLevel
            End Get
        End Property

        Public Overrides Sub Commit()
            Inner.Commit()
        End Sub

        Public Overrides Sub Rollback()
            Inner.Rollback()
        End Sub
    End Class

    ''' <summary>
    ''' This stub has a public constructor and no Errors collection, whereas the framework's
    ''' OleDbException is created only by the provider and lists each provider error in Errors.
    ''' </summary>
    Public Class OleDbException
        Inherits DbException
        Public Sub New(ByVal message As String, ByVal inner As Exception)
            MyBase.New(message, inner)
        End Sub
    End Class

    Public Class OleDbParameter
        Inherits DbParameter

        Public Sub New()
        End Sub

        ''' <param name="sourceColumn">DataAdapter.Update で値を取る列</param>
        Public Sub New(ByVal name As String, ByVal sourceColumn As String, Optional ByVal version As DataRowVersion = DataRowVersion.Current)
            ParameterName = name
            Me.SourceColumn = sourceColumn
            SourceVersion = version
        End Sub

        ''' <summary>
        ''' DbType is never inferred from Value here and is not passed to SQLite; OleDbParameter
        ''' infers its type from Value.
        ''' </summary>
        Public Overrides Property DbType As DbType = DbType.Object
        Public Overrides Property Direction As ParameterDirection = ParameterDirection.Input
        Public Overrides Property IsNullable As Boolean = True
        Public Overrides Property ParameterName As String = ""
        Public Overrides Property Size As Integer
        Public Overrides Property SourceColumn As String = ""
        Public Overrides Property SourceColumnNullMapping As Boolean
        Public Overrides Property SourceVersion As DataRowVersion = DataRowVersion.Current
        Public Overrides Property Value As Object

        Public Overrides Sub ResetDbType()
            DbType = DbType.Object
        End Sub
    End Class

    Public Class OleDbParameterCollection
        Inherits DbParameterCollection

        Private ReadOnly _list As New List(Of OleDbParameter)

        Public Overrides ReadOnly Property Count As Integer
            Get
                Return _list.Count
            End Get
        End Property

        Public Overrides ReadOnly Property SyncRoot As Object
            Get
                Return _list
            End Get
        End Property

        Public Overloads Function Add(ByVal parameter As OleDbParameter) As OleDbParameter
            _list.Add(parameter)
            Return parameter
        End Function

        Public Overrides Function Add(ByVal value As Object) As Integer
            _list.Add(DirectCast(value, OleDbParameter))
            Return _list.Count - 1
        End Function

        Public Overrides Sub AddRange(ByVal values As Array)
            For Each v As Object In values
                Add(v)
            Next
        End Sub

        Public Overrides Sub Clear()
            _list.Clear()
        End Sub

        Public Overrides Function Contains(ByVal value As Object) As Boolean
            Return _list.Contains(TryCast(value, OleDbParameter))
        End Function

        Public Overrides Function Contains(ByVal value As String) As Boolean
            Return IndexOf(value) >= 0
        End Function

        Public Overrides Sub CopyTo(ByVal array As Array, ByVal index As Integer)
            DirectCast(_list, ICollection).CopyTo(array, index)
        End Sub

        Public Overrides Function GetEnumerator() As IEnumerator
            Return _list.GetEnumerator()
        End Function

        Public Overrides Function IndexOf(ByVal value As Object) As Integer
            Return _list.IndexOf(TryCast(value, OleDbParameter))
        End Function

        Public Overrides Function IndexOf(ByVal parameterName As String) As Integer
            Return _list.FindIndex(Function(p) p.ParameterName = parameterName)
        End Function

        Public Overrides Sub Insert(ByVal index As Integer, ByVal value As Object)
            _list.Insert(index, DirectCast(value, OleDbParameter))
        End Sub

        Public Overrides Sub Remove(ByVal value As Object)
            _list.Remove(TryCast(value, OleDbParameter))
        End Sub

        Public Overrides Sub RemoveAt(ByVal index As Integer)
            _list.RemoveAt(index)
        End Sub

        Public Overrides Sub RemoveAt(ByVal parameterName As String)
            ' An unknown name makes IndexOf return -1, so this and the name-based GetParameter and
            ' SetParameter throw ArgumentOutOfRangeException, where OleDbParameterCollection
            ' throws IndexOutOfRangeException.
            _list.RemoveAt(IndexOf(parameterName))
        End Sub

        Protected Overrides Function GetParameter(ByVal index As Integer) As DbParameter
            Return _list(index)
        End Function

        Protected Overrides Function GetParameter(ByVal parameterName As String) As DbParameter
            Return _list(IndexOf(parameterName))
        End Function

        Protected Overrides Sub SetParameter(ByVal index As Integer, ByVal value As DbParameter)
            _list(index) = DirectCast(value, OleDbParameter)
        End Sub

        Protected Overrides Sub SetParameter(ByVal parameterName As String, ByVal value As DbParameter)
            _list(IndexOf(parameterName)) = DirectCast(value, OleDbParameter)
        End Sub
    End Class

    ''' <summary>SQL 文 (Access と同じく ? の位置パラメータ) を SQLite で実行する</summary>
    Public Class OleDbCommand
        Inherits DbCommand

        Private ReadOnly _parameters As New OleDbParameterCollection()
        Private _cn As OleDbConnection
        Private _tran As OleDbTransaction

        Public Sub New()
        End Sub

        Public Sub New(ByVal cmdText As String, ByVal connection As OleDbConnection)
            CommandText = cmdText
            _cn = connection
        End Sub

        Public Overrides Property CommandText As String = ""
        ''' <summary>
        ''' CommandTimeout and CommandType are stored but never passed on, so the text always runs
        ''' as plain SQL, whereas OleDbCommand honours both.
        ''' </summary>
        Public Overrides Property CommandTimeout As Integer = 30
        Public Overrides Property CommandType As CommandType = CommandType.Text
        Public Overrides Property DesignTimeVisible As Boolean
        Public Overrides Property UpdatedRowSource As UpdateRowSource = UpdateRowSource.None

        Public Shadows Property Connection As OleDbConnection
            Get
                Return _cn
            End Get
            Set(ByVal value As OleDbConnection)
                _cn = value
            End Set
        End Property

        Protected Overrides Property DbConnection As DbConnection
            Get
                Return _cn
            End Get
            Set(ByVal value As DbConnection)
                _cn = DirectCast(value, OleDbConnection)
            End Set
        End Property

        Public Shadows Property Transaction As OleDbTransaction
            Get
                Return _tran
            End Get
            Set(ByVal value As OleDbTransaction)
                _tran = value
            End Set
        End Property

        Protected Overrides Property DbTransaction As DbTransaction
            Get
                Return _tran
            End Get
            Set(ByVal value As DbTransaction)
                _tran = DirectCast(value, OleDbTransaction)
            End Set
        End Property

        Public Shadows ReadOnly Property Parameters As OleDbParameterCollection
            Get
                Return _parameters
            End Get
        End Property

        Protected Overrides ReadOnly Property DbParameterCollection As DbParameterCollection
            Get
                Return _parameters
            End Get
        End Property

        ' 実行のたびに SQLite のコマンドを作り、パラメータの値を順に渡す
        Private Function ToSqlite() As SqliteCommand
            Dim cmd As New SqliteCommand(CommandText, _cn.Inner)
            If _tran IsNot Nothing Then cmd.Transaction = _tran.Inner
            For Each p As OleDbParameter In _parameters
                ' Parameters bind by position only, as ? does in OleDb, but Output and ReturnValue
                ' parameters never get a value back, unlike OleDbCommand.
                cmd.Parameters.Add(New SqliteParameter() With {.Value = If(p.Value, DBNull.Value)})
            Next
            Return cmd
        End Function

        Private Function Run(Of T)(ByVal f As Func(Of SqliteCommand, T)) As T
            Try
                Using cmd As SqliteCommand = ToSqlite()
                    Return f(cmd)
                End Using
            Catch ex As SqliteException
                Throw New OleDbException(ex.Message, ex)
            End Try
        End Function

        Public Overrides Function ExecuteNonQuery() As Integer
            Return Run(Function(c) c.ExecuteNonQuery())
        End Function

        Public Overrides Function ExecuteScalar() As Object
            Return Run(Function(c) c.ExecuteScalar())
        End Function

        Protected Overrides Function ExecuteDbDataReader(ByVal behavior As CommandBehavior) As DbDataReader
            Try
                Return ToSqlite().ExecuteReader(behavior)
            Catch ex As SqliteException
                Throw New OleDbException(ex.Message, ex)
            End Try
        End Function

        ''' <summary>
        ''' Cancel and Prepare do nothing here, whereas OleDbCommand can cancel a running command
        ''' and prepare it on the provider.
        ''' </summary>
        Public Overrides Sub Cancel()
        End Sub

        Public Overrides Sub Prepare()
        End Sub

        Protected Overrides Function CreateDbParameter() As DbParameter
            Return New OleDbParameter()
        End Function
    End Class

    Public Class OleDbDataAdapter
        Inherits DbDataAdapter

        Public Sub New()
        End Sub

        Public Sub New(ByVal selectCommandText As String, ByVal connection As OleDbConnection)
            SelectCommand = New OleDbCommand(selectCommandText, connection)
        End Sub

        Public Shadows Property SelectCommand As OleDbCommand
            Get
                Return DirectCast(MyBase.SelectCommand, OleDbCommand)
            End Get
            Set(ByVal value As OleDbCommand)
                MyBase.SelectCommand = value
            End Set
        End Property

        Public Shadows Property InsertCommand As OleDbCommand
            Get
                Return DirectCast(MyBase.InsertCommand, OleDbCommand)
            End Get
            Set(ByVal value As OleDbCommand)
                MyBase.InsertCommand = value
            End Set
        End Property

        Public Shadows Property UpdateCommand As OleDbCommand
            Get
                Return DirectCast(MyBase.UpdateCommand, OleDbCommand)
            End Get
            Set(ByVal value As OleDbCommand)
                MyBase.UpdateCommand = value
            End Set
        End Property

        Public Shadows Property DeleteCommand As OleDbCommand
            Get
                Return DirectCast(MyBase.DeleteCommand, OleDbCommand)
            End Get
            Set(ByVal value As OleDbCommand)
                MyBase.DeleteCommand = value
            End Set
        End Property
    End Class

End Namespace
