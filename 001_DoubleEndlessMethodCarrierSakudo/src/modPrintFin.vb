''' <summary>
''' 印刷できる計算結果の管理 (どの検討が計算済みか)
''' </summary>
Public Module modPrintFin

    ''' <summary>検討の種類</summary>
    Public Enum calcType
        ''' <summary>ワイヤ及び離隔検討</summary>
        WIRE
        ''' <summary>支柱の荷重検討</summary>
        SHITU
        ''' <summary>支柱 (NTタワー) の強度検討</summary>
        SHITUKYOUDO
    End Enum

    Private ReadOnly m_calcFin(2) As Boolean

    ''' <summary>計算済みかを設定する</summary>
    Public Sub PINF_setCalcFin(ByVal type As calcType, ByVal fin As Boolean)
        m_calcFin(type) = fin
    End Sub

    ''' <summary>計算済みか</summary>
    Public Function PINF_getCalcFin(ByVal type As calcType) As Boolean
        Return m_calcFin(type)
    End Function

    ''' <summary>印刷できる項目が一つでもあればTrue</summary>
    Public Function PINF_CheckPrintItem() As Boolean
        Return Array.IndexOf(m_calcFin, True) >= 0
    End Function

End Module
