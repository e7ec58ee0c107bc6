''' <summary>ワイヤロープのマスターデータ</summary>
Partial Public Class dsWire
    Inherits DataSet

    Private ReadOnly _WireData As New DataTable("WireData")

    Public Sub New()
        Me.DataSetName = "dsWire"
        ' Key counts down from -1, so rows added in memory get -1, -2, -3 and never clash with one
        ' another, and as the primary key it makes a row with a duplicate Key throw when added.
        With _WireData.Columns.Add("Key", GetType(Integer))
            .AutoIncrement = True
            .AutoIncrementSeed = -1
            .AutoIncrementStep = -1
            _WireData.PrimaryKey = New DataColumn() {_WireData.Columns("Key")}
        End With
        _WireData.Columns.Add("種別", GetType(String))
        _WireData.Columns.Add("線種", GetType(Integer))
        _WireData.Columns.Add("径", GetType(Decimal))
        _WireData.Columns.Add("上層素線径", GetType(Decimal))
        _WireData.Columns.Add("計算断面積", GetType(Decimal))
        _WireData.Columns.Add("切断荷重_SI", GetType(Decimal))
        _WireData.Columns.Add("切断荷重_CGS", GetType(Decimal))
        _WireData.Columns.Add("単位重量", GetType(Decimal))
        ' After this, WireData and Tables("WireData") give the same table object.
        Me.Tables.Add(_WireData)
    End Sub

    Public ReadOnly Property WireData() As DataTable
        Get
            Return _WireData
        End Get
    End Property

End Class
