''' <summary>
''' Holds application-wide shared state for the program's screens: navigation and event-control
''' flags, a shared DataTable, public references to form instances used across screens, and display
''' labels for the two unit systems.
''' </summary>
Public Module ModCommonSengen

    Public AppExitFlg As Boolean = False                'メニューへ戻ってきた時索道を閉じない
    Public dt As DataTable
    Public flag As Boolean                   'イベントハンドラの状態制御フラグ
    Public FrmMoveFlg As Boolean = True

    '画面クラスインスタンス作成
    Public FrmShitsuInput As FrmShityuuInput                  '柱支柱入力画面
    Public FrmSSansyou As FrmShityuSasnsyo          '柱支柱参照画面

    '追加フォームインスタンス作成
    Public FrmWireRikakuKentouMenu1 As FrmWireRikakuKentouMenu
    Public FrmRikakuJoken1 As FrmWireSakuRikakuJoken
    Public FrmMenu1 As FrmMenu
    Public frm As FrmActRpt
    Public TaniFlag As Boolean

    '帳票表示用
    Public SyuKekka1 As FrmWireSyusakuKekka
    Public SyougaiKekka1 As frmWireRikakuKekkaNotOK
    Public YokoKekka1 As frmWireOkosakuKekka
    Public MakiKekka1 As FrmWireMakisakuKekka
    Public NiKekka1 As frmWireNisakuKekka
    Public FrmWireKekka1 As FrmZensakuKekkaOK
    Public FrmDataSansyou1 As FrmDataSansyou

    '帳票表示用クラスインスタンス作成
    Public FrmKisakuMenu1 As FrmKisakuMenu
    Public FrmConSansyo1 As DblSakuCal.FrmConSansyo
    Public FrmConInput1 As DblSakuCal.FrmConInput


    '閉じるボタンクリック時のフラグ
    Public CloseBtn As Boolean = True
    '真ん中押しの場合のフラグ

    Public ShinOrTouFlg As Boolean = True
    ''' <summary>
    ''' Labels shown for the CGS (kgf) and SI (kN) unit systems.
    ''' </summary>
    Public MSGCGS As String = "CGS単位系 [ kgf ]"
    Public MSGSI As String = "SI単位系 [ kN ]"

End Module
