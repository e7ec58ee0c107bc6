''' <summary>NTタワーのマスターデータ</summary>
Partial Public Class dsNtTower
    Inherits DataSet

    Private ReadOnly _NTTower As New NTTowerDataTable()

    Public Sub New()
        Me.DataSetName = "dsNtTower"
        Me.Tables.Add(_NTTower)
    End Sub

    Public ReadOnly Property NTTower() As NTTowerDataTable
        Get
            Return _NTTower
        End Get
    End Property

    ''' <summary>メンテナンス画面で編集する列だけを持つ (ID は追加時に仮の負の値)</summary>
    Public Class NTTowerDataTable
        Inherits DataTable

        Public Sub New()
            MyBase.New("NTTower")
            With Me.Columns.Add("ID", GetType(Integer))
                .AutoIncrement = True
                .AutoIncrementSeed = -1
                .AutoIncrementStep = -1
            End With
            Me.PrimaryKey = New DataColumn() {Me.Columns("ID")}
            Me.Columns.Add("Name", GetType(String))
            Me.Columns.Add("ShityuWidth", GetType(Decimal))
            Me.Columns.Add("Syuzai", GetType(String))
            Me.Columns.Add("Hojyozai", GetType(String))
            Me.Columns.Add("HojyozaiSpan", GetType(Short))
            Me.Columns.Add("ShityuWeight", GetType(Integer))
            Me.Columns.Add("ShityuPermitCompressOuryokuSI", GetType(Decimal))
            Me.Columns.Add("ShityuPermitCompressOuryokuCGS", GetType(Integer))
            Me.Columns.Add("SKDanmenseki", GetType(Decimal))
            Me.Columns.Add("SKJyuushinPosition", GetType(Decimal))
            Me.Columns.Add("SKDanmen2Moment", GetType(Decimal))
            Me.Columns.Add("SKDanmen2Radius", GetType(Decimal))
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New NTTowerRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Type
            Return GetType(NTTowerRow)
        End Function
    End Class

    Public Class NTTowerRow
        Inherits DataRow

        Friend Sub New(ByVal builder As DataRowBuilder)
            MyBase.New(builder)
        End Sub

        Public ReadOnly Property ID() As Integer
            Get
                Return CInt(Me("ID"))
            End Get
        End Property

        Public ReadOnly Property Name() As String
            Get
                Return CStr(Me("Name"))
            End Get
        End Property

        Public ReadOnly Property ShityuWidth() As Decimal
            Get
                Return CDec(Me("ShityuWidth"))
            End Get
        End Property

        Public ReadOnly Property HojyozaiSpan() As Short
            Get
                Return CShort(Me("HojyozaiSpan"))
            End Get
        End Property

        Public ReadOnly Property SKJyuushinPosition() As Decimal
            Get
                Return CDec(Me("SKJyuushinPosition"))
            End Get
        End Property

        Public ReadOnly Property SKDanmen2Radius() As Decimal
            Get
                Return CDec(Me("SKDanmen2Radius"))
            End Get
        End Property
    End Class

End Class
