''' <summary>
''' Holds one saved set of inputs as a serializable object. Plain public fields carry the entered
''' values as text, plus flags, a kind and a count, while four data tables are kept in private
''' fields. Each table is written through a write-only Dt property that stores a copy and read back
''' through a read-only Dr property that returns its first row as a typed row. Because the class is
''' marked Serializable, the private tables are saved along with the public fields.
''' </summary>
<Serializable()>
Public Class ClsShityuKajuSaveFile

#Region "  宣言部  "

#Region "   変数   "
    'セーブファイルのバージョン
    Public SaveFileVersion As Integer
    '入力単位の種類
    Public IsInputTaniSI As Boolean
    '入力支柱種別
    Public InputShityuSyubetsu As ShityuSyubetsu
    ''' <summary>
    ''' Values start at 1, so a new instance holds 0 in InputShityuSyubetsu, which matches no member
    ''' until a value is assigned.
    ''' </summary>
    Public Enum ShityuSyubetsu
        A_BothEnds = 1
        MON_Middle = 2
        MON_BothEnds = 3
    End Enum
    '水平角度
    Public InputSuiheiKakudo As String
    '入力短スパン長
    Public InputShortSpanLength As String
    '入力長スパン長
    Public InputLongSpanLength As String
    '入力短径間指示点差
    Public InputShortSpanShijitenSa As String
    '入力長径間指示点差
    Public InputLongSpanShijitenSa As String
    '入力支柱番号
    Public InputShityuNo As String
    'ＮＴ鉄塔考慮するかどうか
    Public IsNtTowerKentou As Boolean
    '入力数量（長径間側）
    Public KasagiCount As String
    '入力全体長（長径間側）
    Public KasagiAllLength As String

#Region "    普通鋼Dt↓     "
    '普通鋼Dt
    Private _DtKasagi As dsDataMainte.KasagiDataTable

    '普通鋼Dt
    WriteOnly Property DtKasagi() As dsDataMainte.KasagiDataTable
        Set(ByVal Value As dsDataMainte.KasagiDataTable)
            ' Stores a copy, so later edits to the caller's table do not change what is saved;
            ' Nothing clears the stored table.
            If Value Is Nothing Then
                _DtKasagi = Nothing
            Else
                _DtKasagi = CType(Value.Copy, dsDataMainte.KasagiDataTable)
            End If
        End Set
    End Property

    '普通鋼データ
    ReadOnly Property DrKasagi() As dsDataMainte.KasagiRow
        Get
            ' Returns Nothing when no table was set. An empty table makes Rows(0) throw
            ' IndexOutOfRangeException, and only the first row is ever exposed.
            If _DtKasagi Is Nothing Then
                Return Nothing
            End If
            Return _DtKasagi.Rows(0)
        End Get
    End Property
#End Region

    '入力指示点間長（長径間側）
    Public KasagiShijitenLength As String
    '入力指示器設定点（長径間側）
    Public ShijikiSetPoint As String

#Region "    ＮＴ鉄塔Dt↓     "
    'ＮＴ鉄塔Dt
    Private _DtShityuuType As dsDataMainte.NTTowerDataTable

    'ＮＴ鉄塔Dt
    WriteOnly Property DtShityuuType() As dsDataMainte.NTTowerDataTable
        Set(ByVal Value As dsDataMainte.NTTowerDataTable)
            If Value Is Nothing Then
                _DtShityuuType = Nothing
            Else
                ' Same copy-on-set rule as DtKasagi.
                _DtShityuuType = CType(Value.Copy, dsDataMainte.NTTowerDataTable)
            End If
        End Set
    End Property

    'ＮＴ鉄塔データ
    ReadOnly Property DrShityuuType() As dsDataMainte.NTTowerRow
        Get
            ' Same first-row rule as DrKasagi: Nothing when unset, and an exception on an empty
            ' table.
            If _DtShityuuType Is Nothing Then
                Return Nothing
            End If
            Return _DtShityuuType.Rows(0)
        End Get
    End Property
#End Region

    '入力指示点高さ
    Public ShityuuHeight As String
    '入力受風面積
    Public ShityuuJyuhuuMenseki As String
    '横道受風面積
    Public ShityuuYokoJyuhuuMenseki As String
    '水平風圧力
    Public ShityuuSGWindPress As String
    '垂直風圧力
    Public ShityuuBFWindPress As String
    '指示器重量
    Public ShityuShijikiWeight As String
    '指示器Ａ点角度
    Public ShityuAKakudo As String
    ''' <summary>
    ''' Kept as text like the other entered values; nothing here converts or checks it.
    ''' </summary>
    Public ShisenAnzenritsu As String
    '入力支線（垂直）
#Region "    ワイヤーKindDt↓    "
    Private _DtShisenVertical As dsDataMainte.WireDataDataTable

    'ワイヤーKindDt
    WriteOnly Property DtShisenVertical() As dsDataMainte.WireDataDataTable
        Set(ByVal Value As dsDataMainte.WireDataDataTable)
            If Value Is Nothing Then
                _DtShisenVertical = Nothing
            Else
                ' Holds its own copy, apart from the horizontal wire table, although both use the
                ' same table type.
                _DtShisenVertical = CType(Value.Copy, dsDataMainte.WireDataDataTable)
            End If
        End Set
    End Property

    'ワイヤーデータ
    ReadOnly Property DrShisenVertical() As dsDataMainte.WireDataRow
        Get
            ' Same first-row rule as DrKasagi.
            If _DtShisenVertical Is Nothing Then
                Return Nothing
            End If
            Return _DtShisenVertical.Rows(0)
        End Get
    End Property
#End Region

    '入力支線（水平）
#Region "    ワイヤーKindDt↓    "
    Private _DtShisenHorizontal As dsDataMainte.WireDataDataTable

    'ワイヤーKindDt
    WriteOnly Property DtShisenHorizontal() As dsDataMainte.WireDataDataTable
        Set(ByVal Value As dsDataMainte.WireDataDataTable)
            If Value Is Nothing Then
                _DtShisenHorizontal = Nothing
            Else
                ' Holds a second, independent copy of the wire table type, so the vertical and
                ' horizontal data never share rows.
                _DtShisenHorizontal = CType(Value.Copy, dsDataMainte.WireDataDataTable)
            End If
        End Set
    End Property

    'ワイヤーデータ
    ReadOnly Property DrShisenHorizontal() As dsDataMainte.WireDataRow
        Get
            ' Same first-row rule as DrKasagi.
            If _DtShisenHorizontal Is Nothing Then
                Return Nothing
            End If
            Return _DtShisenHorizontal.Rows(0)
        End Get
    End Property
#End Region

    '入力指示点高さのセット角度（垂直）
    Public ShisenSetKakudoVertical As String
    '入力指示点高さのセット角度（水平）
    Public ShisenSetKakudoHorizontal As String
    '水平支線処理用の低減値
    Public ShisenHorMonShisenJyousuu As Integer

#End Region
#End Region

End Class
