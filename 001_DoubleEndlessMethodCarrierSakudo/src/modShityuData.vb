Module modShityuData

    ''' <summary>
    ''' Module-level globals hold the shared state between the form and the calculation code. Each
    ''' one is a Structure, a value type, so assigning it to a local variable copies it. Results
    ''' must therefore be written through the global itself, for example
    ''' g_sShityuKekkaSI.shityuuSGResult = True, or the change is lost.
    ''' </summary>
    Public g_sShityuJoken As ShityuJoken
    Public g_sShityuKyoudJoken As ShityuKyoudoJoken
    ''' <summary>
    ''' 支柱計算値 SIとCGS
    ''' </summary>
    ''' <remarks></remarks>
    Public g_sShityuKekkaSI As ShityuKekka
    ''' <summary>
    ''' The same results are kept once in SI and once in CGS units. IsAllResult picks one of them
    ''' with its taniSI argument, while the pole type comes from g_sShityuJoken for both.
    ''' </summary>
    Public g_sshityukekkaCGS As ShityuKekka

    ''' <summary>
    ''' 支柱計算結果値
    ''' </summary>
    ''' <remarks></remarks>
    Public Structure ShityuKekka

        ''' <summary>
        ''' 主柱の最上端（マスト天頂部を含む）から先端までの全長
        ''' </summary>
        ''' <remarks></remarks>
        Public HTTMAX As Double

#Region "i-iv節点座標（矩形断面）"

        Public WBM As Double
        Public TB1 As Double
        Public DELEB As Double
        Public EEB As Double
        Public HBB As Double

        ''' <summary>
        ''' 主柱の下端からiv節点までの垂直高さの最大値
        ''' </summary>
        ''' <remarks></remarks>
        Public HBTMAX As Double

#End Region

#Region "v-viii節点座標"

        Public WBEM As Double
        Public HBBE As Double
        Public HBETMAX As Double

        Public WBMM As Double
        Public HBBM As Double
        Public HBMTMAX As Double

#End Region

#Region "部材寸法（ビーム状に換算した場合）の係数"

        ''' <summary>
        ''' 部材寸法（ビーム状に換算した場合）の係数 （サクラ？）
        ''' </summary>
        ''' <remarks></remarks>
        Public SVS1 As Double

#End Region

#Region "部材寸法（ビーム状に換算した場合）"

        Public SFAIS1 As Double
        Public SFAIS2 As Double
        Public SVS2 As Double
        Public SVS3 As Double
        Public SVS As Double
        Public SVSB As Double
        Public SHYSC As Double
        Public SFAIS11 As Double
        Public SHYSE As Double

#End Region

#Region "主柱の有効断面 主材"

        Public SSIGH As Double
        Public SSIGW As Double
        Public SHX As Double
        Public SSIGHB As Double
        Public SEK As Double
        Public SEK2 As Double
        Public SSIGWB As Double
        Public SHXB As Double

#End Region

        ' 新主柱の有効断面 End

#Region "支柱の四線に作用する荷重「SG：スタンダード、BF BigFlex」"

        ''' <summary>
        ''' 支柱の四線に作用する張力（鉛直方向）
        ''' </summary>
        ''' <remarks></remarks>
        Public shisenSGTensionVer As Double

        ''' <summary>
        ''' 支柱の四線に作用する張力（鉛直方向）
        ''' </summary>
        ''' <remarks></remarks>
        Public shisenSGTensionVerNonWindPress As Double

        ''' <summary>
        ''' 支柱の四線に作用する張力（水平成分）
        ''' </summary>
        ''' <remarks></remarks>
        Public shisenSGTensionHor As Double

        ''' <summary>
        ''' 四線の安全率を求める
        ''' </summary>
        ''' <remarks></remarks>
        Public shisenSGAnritsuVer As Double

        ''' <summary>
        ''' 四線の安全率を求める
        ''' </summary>
        ''' <remarks></remarks>
        Public shisenSGAnritsuHor As Double

        ''' <summary>
        ''' 鉛直方向安全率が設定値より大きいかどうか。Falseならエラー
        ''' </summary>
        ''' <remarks></remarks>
        Public shisenSGVerResult As Boolean

        ''' <summary>
        ''' 水平方向安全率が設定値より大きいかどうか。Falseならエラー
        ''' </summary>
        ''' <remarks></remarks>
        Public shisenSGHorResult As Boolean

        ' 2009/6//23 UPDATE START
        '' 四線に作用する荷重 BF
        Public shisenBFTensionVer As Double
        Public shisenBFTensionHor As Double

        ''  四線の安全率を求める BF
        Public shisenBFAnritsuVer As Double
        Public shisenBFAnritsuHor As Double
        Public shisenBFVerResult As Boolean
        Public shisenBFHorResult As Boolean
        '  End 2009/6//23 UPDATE

#End Region

#Region "笠木計算値"

        ''笠木計算値
        Public kasagiRvQv As Double
        Public kasagiRyQy As Double
        Public kasagiMageMomentMv As Double
        Public kasagiMageMomentMy As Double
        Public kasagiSendanOuryoku As Double
        ''' <summary>
        ''' The crossbeam results only affect IsAllResult for the MON_Middle and MON_BothEnds pole
        ''' types. For A_BothEnds they are never read there.
        ''' </summary>
        Public kasagiSendanOuryokuResult As Boolean
        Public kasagiAssyukuOuryoku As Double
        Public kasagiAssyukuOuryokuResult As Boolean

#End Region

#Region "中央水平材「SG」"

       ''' <summary>
        ''' 圧縮荷重
        ''' </summary>
        ''' <remarks></remarks>
        Public shityuuSGAssyukuKajyuu As Double

        ''' <summary>
        ''' 圧縮応力度
        ''' </summary>
        ''' <remarks></remarks>
        Public shityuuSGAssyukuOuryoku As Double

        ''' <summary>
        ''' 中央水平材計算結果
        ''' </summary>
        ''' <remarks></remarks>
        Public shityuuSGResult As Boolean

#End Region

#Region "中央水平材「BF」"

        ' 2009/6//24 UPDATE START

        Public shityuuBFSuityokuKajyuu As Double
        Public shityuuBFMageMoment As Double

        ' '' 圧縮応力度
        Public shityuuBFAssyukuOuryoku As Double

        ''  '' 中央水平材計算結果
        Public shityuuBFResult As Boolean
        ' End 2009/06/24 UPDATE

#End Region


        ''' <summary>
        ''' データが全てOKならTrue
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Shared ReadOnly Property IsAllResult(ByVal taniSI As Boolean) As Boolean
            Get
                ' This takes a copy of the chosen global structure at the moment the property is
                ' read. A result written to the global after this line is not seen by this call.
                Dim sKekka As ShityuKekka
                ' Boolean fields start as False. A check that was never calculated for the chosen
                ' unit system therefore counts as a failure below.
                If taniSI Then
                    sKekka = g_sShityuKekkaSI
                Else
                    sKekka = g_sshityukekkaCGS
                End If

                ' The list of checks depends only on the pole type in g_sShityuJoken.SS, not on
                ' any field of the results themselves. The pole type must be set before this
                ' property is read.
                Select Case g_sShityuJoken.SS
                ' For A_BothEnds only three results are tested: the standard guy-wire vertical
                ' result and the standard and BigFlex central member results. Horizontal guy-wire
                ' and crossbeam results do not affect the outcome for this type.
                Case ClsShityuKajuSaveFile.ShityuSyubetsu.A_BothEnds
                    If Not sKekka.shisenSGVerResult Then Return False
                    If Not sKekka.shityuuSGResult Then Return False
                    If Not sKekka.shityuuBFResult Then Return False

                ' Both MON pole types run the same seven checks: crossbeam shear and compression,
                ' standard guy-wire vertical and horizontal, BigFlex guy-wire horizontal, and the
                ' standard and BigFlex central member results. The first False found ends the
                ' check.
                Case ClsShityuKajuSaveFile.ShityuSyubetsu.MON_Middle, ClsShityuKajuSaveFile.ShityuSyubetsu.MON_BothEnds
                    If Not sKekka.kasagiSendanOuryokuResult Then Return False
                    If Not sKekka.kasagiAssyukuOuryokuResult Then Return False
                    If Not sKekka.shisenSGVerResult Then Return False
                    If Not sKekka.shisenSGHorResult Then Return False
                    If Not sKekka.shisenBFHorResult Then Return False
                    If Not sKekka.shityuuSGResult Then Return False
                    If Not sKekka.shityuuBFResult Then Return False
                End Select
                ' A pole type not listed in the Select Case skips every check and reaches this
                ' line, so it always reports True.
                Return True
            End Get
        End Property

    End Structure


    ''' <summary>
    ''' 支柱計算に必要なデータ
    ''' </summary>
    ''' <remarks></remarks>
    Public Structure ShityuJoken

        ''' <summary>
        ''' 支柱数
        ''' </summary>
        ''' <remarks></remarks>
        Public SNO As Integer

        ''' <summary>
        ''' 支柱種別
        ''' </summary>
        ''' <remarks></remarks>
        Public SS As ClsShityuKajuSaveFile.ShityuSyubetsu

        ''' <summary>
        ''' スパン数（a-jも同様に）
        ''' </summary>
        ''' <remarks></remarks>
        Public SSITA As Integer

        ''' <summary>
        ''' SGスパン　１スパンのときは幅。
        ''' </summary>
        ''' <remarks></remarks>
        Public SSW As Decimal

        ''' <summary>
        ''' SG四線1スパンのときは出っ張り幅
        ''' </summary>
        ''' <remarks></remarks>
        Public SSO As Decimal

        ''' <summary>
        ''' BFスパン　１スパンのときは幅。
        ''' </summary>
        ''' <remarks></remarks>
        Public SHW As Decimal

        ''' <summary>
        ''' BF四線1スパンのときは出っ張り幅
        ''' </summary>
        ''' <remarks></remarks>
        Public SHO As Decimal

    End Structure

    ''' <summary>
    ''' 支柱計算と先端与条件計算に共通する条件
    ''' </summary>
    ''' <remarks></remarks>
    Public Structure ShityuKyoudoJoken

        ''' <summary>
        ''' 笠木データ row
        ''' </summary>
        ''' <remarks></remarks>
        Public Kasagi As dsDataMainte.KasagiRow

        ''' <summary>
        ''' 個数
        ''' </summary>
        ''' <remarks></remarks>
        Public KasagiCount As Integer

        ''' <summary>
        ''' 全長 単位はm 小数点キリ捨て 笠木の分割回数を計算するときに使う。本来は整数である。
        ''' </summary>
        ''' <remarks></remarks>
        Public KasagiAllLength As Integer

        ''' <summary>
        ''' 指示点間隔 単位はm 小数点キリ捨て つまり整数　笠木の反力　支柱反力計算で使う
        ''' </summary>
        ''' <remarks></remarks>
        Public KasagiShijitenLength As Integer

        ''' <summary>
        ''' 指示器設定点間隔 単位はm 小数点キリサゲ 整数 
        ''' つまり指示器の寸法。
        ''' 板バネのサイズを決める。　最大誘導載荷重計算で使う。
        ''' </summary>
        ''' <remarks></remarks>
        Public KasagiShijikiSetPoint As Integer

        ''' <summary>
        ''' 指示器間隔 単位はm 小数点キリアゲ 整数 
        ''' つまり指示器の寸法。　笠木たわみ計算で使う
        ''' </summary>
        ''' <remarks></remarks>
        Public KasagiShijikiSetPointLarge As Integer

        ''' <summary>
        ''' 材質記号
        ''' </summary>
        ''' <remarks></remarks>
        Public KasagiZaishitsu As String

        ''' <summary>
        ''' 補剛鋼管　補剛材間隔　笠木反力最大値計算で使う
        ''' </summary>
        ''' <remarks></remarks>
        Public KasagiHosongahi As Integer

        ''' <summary>
        ''' 座屈係数
        ''' </summary>
        ''' <remarks></remarks>
        Public KasagiZakutsuKeisuu As Decimal

        ''' <summary>
        ''' 支柱データ 主柱の主要寸法による
        ''' </summary>
        ''' <remarks></remarks>
        Public ShityuType As dsDataMainte.NTTowerRow


        ''' <summary>
        ''' 計算書2-1-1 支柱にくわわる荷重
        ''' </summary>
        ''' <remarks></remarks>
        Public ShityuHeight As Decimal              ' 支柱の長さH 
        ''' <summary>
        ''' Each area and wind pressure value is stored separately for SI and CGS. Both members of a
        ''' pair have to be filled before either result set is calculated.
        ''' </summary>
        Public ShityuJyuhuMenseki As Decimal        ' 柱状部分の受風面積A1
        Public ShityuYokoJyuhuMenseki As Decimal    ' 支柱横断面積
        Public ShityuSGWindPressSI As Decimal       ' 支柱に加わる風圧（スタンダード）SI
        Public ShityuSGWindPressCGS As Decimal       ' 支柱に加わる風圧（スタンダード）CGS
        Public ShityuBFWindPressSI As Decimal       ' 支柱に加わる風圧（ビッグフレックス）SI
        Public ShityuBFWindPressCGS As Decimal       ' 支柱に加わる風圧（ビッグフレックス）CGS

        ''' <summary>
        ''' 支示器の重量
        ''' </summary>
        ''' <remarks></remarks>
        Public ShityuShijikiWeight As Integer

        ''' <summary>
        ''' 主柱の下端面に対するトップフレーム中心線の角度　支柱に働く力計算時に使う
        ''' </summary>
        ''' <remarks></remarks>
        Public NtTowerATyoukakuDeg As Integer

        ''' <summary>
        ''' 主柱の下端面に対するトップフレーム中心線の角度　支柱に働く力計算時に使う
        ''' </summary>
        ''' <remarks></remarks>
        Public NtTowerATyoukakuRad As Double

        ''' <summary>
        ''' 主柱の下端面に対するトップフレーム中心線の角度の1/2の値
        ''' </summary>
        ''' <remarks></remarks>
        Public NtTowerAHalfTyoukakuDeg As Decimal

        ''' <summary>
        ''' 主柱の下端面に対するトップフレーム中心線の角度の1/2の値
        ''' </summary>
        ''' <remarks></remarks>
        Public NtTowerAHalfTyoukakuRad As Double

        ''' <summary>
        ''' 主柱の断面積 THソートライブラリのAに相当
        ''' </summary>
        ''' <remarks></remarks>
        Public NtTowerDanmenseki As Double


        ''' <summary>
        ''' コンクリート杭部分についたら、支笠木座計算書2-1-1./2.
        ''' </summary>
        ''' <remarks></remarks>
        Public NtTowerKozaiJyuushinPointSpan As Double
        Public NtTowerDanmen2Moment As Double
        Public NtTowerDanmenKeisuu As Double
        Public NtTowerDanmen2Hankei As Double
        Public NtTowerKozaiHosonagahi As Double
        Public NtTowerKumitateHosonagahi As Double
        ''' <summary>
        ''' This slenderness value is an Integer, unlike the Double slenderness fields above it. Any
        ''' fractional part is dropped when it is assigned.
        ''' </summary>
        Public NtTowerToukaHosonagahi As Integer
        Public NtTowerZakutsuKeisuu As Decimal

        ''' <summary>
        ''' 支柱の安全率 SHANZENRITSU　サクラではSO.　けど安全率だから安全を使う
        ''' </summary>
        ''' <remarks></remarks>
        Public ShisenAnzenritsu As Decimal

        ''' <summary>
        ''' 支柱の鉛直方向四線情報
        ''' 支柱四線
        ''' CHS.DatCHSS
        ''' </summary>
        ''' <remarks></remarks>
        Public ShisenVertical As dsDataMainte.WireDataRow

        ''' <summary>
        ''' WireDataRow is a DataRow, a reference type. Copying the containing structure copies only
        ''' the reference, so the row is shared between the copies.
        ''' </summary>
        Public ShisenHorizontal As dsDataMainte.WireDataRow


        ''' <summary>
        ''' 支柱の鉛直方向四線建方角度
        ''' CHS.DatMDGS
        ''' </summary>
        ''' <remarks></remarks>
        Public ShisenSetKakudoVerticalRad As Double
        ''' <summary>
        ''' The angle is kept both in radians as a Double and in degrees as a Decimal. Both members
        ''' of the pair must be updated together, or a calculation reading the other one sees a
        ''' stale angle.
        ''' </summary>
        Public ShisenSetKakudoVerticalDeg As Decimal

        ''' <summary>
        ''' 支柱の水平方向四線建方角度
        ''' CHS.DatMDGC
        ''' </summary>
        ''' <remarks></remarks>
        Public ShisenSetKakudoHorizontalRad As Double
        Public ShisenSetKakudoHorizontalDeg As Decimal

        Public ShisenHorMonShisenJyousuu As Integer

    End Structure

End Module
