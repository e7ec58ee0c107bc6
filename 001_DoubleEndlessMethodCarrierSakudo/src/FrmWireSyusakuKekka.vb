' Shows the main-wire results screen: tension, maximum tension and safety factor from
' Sengen_Mod.WireRikakuResult, using row 0 for kgf and row 1 for kN according to rdoKgf on
' FrmRikakuJoken1. TaniHenkan reads the same radio button to set the matching unit labels. Both
' are public, so the caller must have FrmRikakuJoken1 set before calling them. The navigation
' buttons hide this form and show the menu or the owner form. A user close asks whether to exit
' the whole program.
Option Explicit On

Public Class FrmWireSyusakuKekka

#Region "定数定義 ━━━━━━━━━━━━━━━━━━━━━━━━━━━━━"
    ''' <summary>
    ''' Unit suffixes that TaniHenkan writes into the two tension unit labels.
    ''' </summary>
    Private Const TANI_CGS As String = "[kgf]"
    Private Const TANI_SI As String = "[kN]"
#End Region


#Region "閉じるときのイベント処理 ━━━━━━━━━━━━━━━━"

    ''' <summary>
    ''' <para>機能と名称</para>
    ''' <para>　　ウィンドウ閉じるとき</para>
    ''' <para>機能説明</para>
    ''' <para>　　確認ダイアログ表示<para>
    ''' <para>引数</para>
    ''' <para>　　sender：イベント発生オブジェクト</para>
    ''' <para>　　e：CancelEventArgsクラスのインスタンス</para>
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub FrmWireSyusakuKekka_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing

        ' Only a user-initiated close asks; the closing that Application.Exit itself triggers has
        ' another CloseReason, so the prompt does not repeat. A result other than Yes or No
        ' neither exits nor cancels, so the form simply closes.
        If e.CloseReason = CloseReason.UserClosing Then
            Dim result As DialogResult
            result = PLCMessage.S008DblEndless.MSG_ProgramExit()
            If result = DialogResult.Yes Then
                'プログラムを終了する
                Application.Exit()
            ElseIf result = DialogResult.No Then
                e.Cancel = True
                Exit Sub
            End If
        End If

    End Sub

#End Region


#Region "ボタン処理 ━━━━━━━━━━━━━━━━━━━━━━━━━━━"

    ''' <summary>
    ''' <para>機能と名称</para>
    ''' <para>　　メインメニューへ (btnMenu)</para>
    ''' <para>　　前へ (btnPre)</para>
    ''' <para>機能説明</para>
    ''' <para>　　btnMenu:前の画面（メインメニュー）に戻る。</para>
    ''' <para>　　btnPre: 前の画面（作動索強度計算）に戻る。</para>
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnMenu_Click _
       (ByVal sender As System.Object, _
        ByVal e As System.EventArgs) _
        Handles btnMenu.Click, _
                btnPre.Click

        '変数宣言
        Dim OWN As DialogResult

        ' Tag is read late-bound; per the summary, 0 is the menu button and 1 the back button, and
        ' any other Tag matches no case and does nothing.
        Select Case sender.tag

            'メインメニュー
            Case 0
                'メインメニューへ戻ります。よろしいですか
                OWN = PLCMessage.S008DblEndless.MSG_MainMenuRe()
                If OWN = DialogResult.No Then
                    Exit Sub
                End If

                ' The menu form is created on first use and reused afterwards, so its state
                ' carries over between visits.
                If FrmWireRikakuKentouMenu1 Is Nothing Then
                    FrmWireRikakuKentouMenu1 = New FrmWireRikakuKentouMenu()
                End If
                Me.Hide()       'フォームを非表示
                FrmWireRikakuKentouMenu1.Show()  'メインメニュー開く

            '前へ
            Case 1
                ' FrmRikakuJoken1 is created if missing, but the form actually shown is Me.Owner,
                ' which must have been set when this form was opened, or the Show call fails on
                ' Nothing.
                If FrmRikakuJoken1 Is Nothing Then
                    FrmRikakuJoken1 = New FrmWireSakuRikakuJoken()
                End If

                Me.Hide()           'フォームを非表示
                Me.Owner.Show()    'キャリラー選定画面を開く

        End Select

    End Sub

#End Region


#Region "画面関連処理 ━━━━━━━━━━━━━━━━━━━━━━━━━━━"


    ''' <summary>
    ''' <para>機能と名称　　</para>
    ''' <para>　　フォームロード</para>
    ''' <para>機能説明　　</para>
    ''' <para>　　主索の計算結果を画面に表示。</para>
    ''' <para>引数</para>
    ''' <para>　　なし</para>
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub FrmWireSyusakuKekkaLoad()
        ' Requires FrmRikakuJoken1 to exist and WireRikakuResult to hold at least two rows, since
        ' the kN branch reads Rows(1); the requirement label shows SekkeiJokendt's design value
        ' with one decimal, so 5 becomes ＜ 5.0.
        With FrmRikakuJoken1

            '計算結果の取得と表示

            If .rdoKgf.Checked Then
                ' 主索　張力
                SyuT1.Text = Format(Sengen_Mod.WireRikakuResult.Rows(0).Item("T2"), "#######0")
                ' Under #######0 a kgf tension of 12345.67 shows as 12346; the kN branch below
                ' keeps one decimal, so 121.06 shows as 121.1.
                SyuT1max.Text = Format(Sengen_Mod.WireRikakuResult.Rows(0).Item("HSAKUTMAX"), "#######0")

                ' 主索　安全率
                Syusf5.Text = Format(Sengen_Mod.WireRikakuResult.Rows(0).Item("SF2"), "#######0.0")
            Else
                ' 主索　張力
                SyuT1.Text = Format(Sengen_Mod.WireRikakuResult.Rows(1).Item("T2"), "#####0.0")
                SyuT1max.Text = Format(Sengen_Mod.WireRikakuResult.Rows(1).Item("HSAKUTMAX"), "#####0.0")

                ' 主索　安全率
                Syusf5.Text = Format(Sengen_Mod.WireRikakuResult.Rows(1).Item("SF2"), "#######0.0")
            End If

            ' 主索安全率
            lblSyuAnzen.Text = "＜ " & Format(Sengen_Mod.SekkeiJokendt.Rows(0).Item("主索安全"), "####0.0")

        End With

    End Sub


    ''' <summary>
    ''' <para>機能と名称</para>
    ''' <para>　　単位変換処理</para>
    ''' <para>機能概要</para>
    ''' <para>　　単位をもとに単位変換を行う。</para>
    ''' <para>引数</para>
    ''' <para>　　なし</para>
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub TaniHenkan()
        '------------------------------------------------------------
        ' 単位変換処理
        '------------------------------------------------------------
        With FrmRikakuJoken1

            'kg単位系で入力された場合
            If .rdoKgf.Checked = True Then
                ' Only the label text changes; no values are converted here. Testing rdoKgf
                ' exactly as FrmWireSyusakuKekkaLoad does keeps [kgf] paired with row 0 and [kN]
                ' with row 1.
                T_T1.Text = TANI_CGS
                T_T1max.Text = TANI_CGS

                '単位がkN単位系で入力された場合
            Else
                T_T1.Text = TANI_SI
                T_T1max.Text = TANI_SI

            End If
        End With

    End Sub

#End Region


End Class
