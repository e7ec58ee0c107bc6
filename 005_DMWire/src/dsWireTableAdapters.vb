Namespace dsWireTableAdapters

    ''' <summary>WireData テーブルの読込みと更新</summary>
    Partial Public Class WireDataTableAdapter
        Inherits TableAdapterBase

        Public Sub New()
            ' Passes the table name followed by all nine columns of dsWire.WireData, in the same
            ' order dsWire adds them.
            MyBase.New("WireData", "Key", "種別", "線種", "径", "上層素線径", "計算断面積", "切断荷重_SI", "切断荷重_CGS", "単位重量")
        End Sub

    End Class

End Namespace
