''' <summary>笠木と笠木の材質のマスターデータ</summary>
Partial Public Class dsKasagi
    Inherits DataSet

    Private ReadOnly _Kasagi As New KasagiDataTable()
    Private ReadOnly _Material As New MaterialDataTable()

    Public Sub New()
        Me.DataSetName = "dsKasagi"
        Me.Tables.Add(_Material)
        Me.Tables.Add(_Kasagi)
        ' 笠木の材質 (Material) は材質の ID。追加した材質の ID が保存で決まると、笠木の側も変わる
        Me.Relations.Add("Material_Kasagi", _Material.IDColumn, _Kasagi.MaterialColumn)
    End Sub

    Public ReadOnly Property Kasagi() As KasagiDataTable
        Get
            Return _Kasagi
        End Get
    End Property

    Public ReadOnly Property Material() As MaterialDataTable
        Get
            Return _Material
        End Get
    End Property

    ' 自動採番の ID 列 (追加した行は仮の負の値)
    Private Shared Function AddIDColumn(ByVal table As DataTable) As DataColumn
        Dim clm As DataColumn = table.Columns.Add("ID", GetType(Integer))
        clm.AutoIncrement = True
        clm.AutoIncrementSeed = -1
        clm.AutoIncrementStep = -1
        table.PrimaryKey = New DataColumn() {clm}
        Return clm
    End Function

    Public Class KasagiDataTable
        Inherits DataTable

        Public ReadOnly MaterialColumn As DataColumn

        Public Sub New()
            MyBase.New("Kasagi")
            AddIDColumn(Me)
            Me.Columns.Add("Name", GetType(String))
            Me.Columns.Add("UnitWeight", GetType(Decimal))
            Me.Columns.Add("CrossSection", GetType(Decimal))
            Me.Columns.Add("ModulaOfSectionZv", GetType(Short))
            Me.Columns.Add("ModulaOfSectionZy", GetType(Short))
            Me.Columns.Add("CompressiveStressSI", GetType(Decimal))
            Me.Columns.Add("CompressiveStressCGS", GetType(Decimal))
            Me.Columns.Add("ShearStressSI", GetType(Decimal))
            Me.Columns.Add("ShearStressCGS", GetType(Decimal))
            Me.Columns.Add("Danmen2RadiusIx", GetType(Decimal))
            Me.Columns.Add("Danmen2RadiusIy", GetType(Decimal))
            MaterialColumn = Me.Columns.Add("Material", GetType(Integer))
        End Sub
    End Class

    Public Class MaterialDataTable
        Inherits DataTable

        Public ReadOnly IDColumn As DataColumn
        Public ReadOnly MaterialNameColumn As DataColumn

        Public Sub New()
            MyBase.New("Material")
            IDColumn = AddIDColumn(Me)
            MaterialNameColumn = Me.Columns.Add("MaterialName", GetType(String))
        End Sub
    End Class

End Class
