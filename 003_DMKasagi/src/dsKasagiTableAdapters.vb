Namespace dsKasagiTableAdapters

    ''' <summary>Kasagi テーブルの読込みと更新</summary>
    Partial Public Class KasagiTableAdapter
        Inherits TableAdapterBase

        Public Sub New()
            MyBase.New("Kasagi", "ID", "Name", "UnitWeight", "CrossSection", "ModulaOfSectionZv", "ModulaOfSectionZy", _
                       "CompressiveStressSI", "CompressiveStressCGS", "ShearStressSI", "ShearStressCGS", _
                       "Danmen2RadiusIx", "Danmen2RadiusIy", "Material")
        End Sub

    End Class

    ''' <summary>Material テーブルの読込みと更新</summary>
    Partial Public Class MaterialTableAdapter
        Inherits TableAdapterBase

        Public Sub New()
            MyBase.New("Material", "ID", "MaterialName")
        End Sub

    End Class

End Namespace
