Namespace dsNtTowerTableAdapters

    ''' <summary>NTTower テーブル (メンテナンス画面の列) の読込みと更新</summary>
    Partial Public Class NTTowerTableAdapter
        Inherits TableAdapterBase

        Public Sub New()
            MyBase.New("NTTower", "ID", "Name", "ShityuWidth", "Syuzai", "Hojyozai", "HojyozaiSpan", "ShityuWeight", _
                       "ShityuPermitCompressOuryokuSI", "ShityuPermitCompressOuryokuCGS", _
                       "SKDanmenseki", "SKJyuushinPosition", "SKDanmen2Moment", "SKDanmen2Radius")
        End Sub

    End Class

End Namespace
