' Shows tension, maximum tension and safety factor from WireRikakuResult, with unit labels, and
' routes the menu and previous buttons to other forms. FrmWireMakisakuKekkaLoad and TaniHenkan
' both read FrmRikakuJoken1.rdoKgf, so FrmRikakuJoken1 must already exist before either is called.
Imports PLCMessage.S008DblEndless

Public Class FrmWireMakisakuKekka
    Private Const TANI_CGS As String = "[kgf]"
    Private Const TANI_SI As String = "[kN]"

    ''' <summary>
    ''' メニューボタン押下処理
    ''' </summary>
    ''' <remarks>前へか、メインへ値を返し、適切なフォームを表示する</remarks>
    Private Sub btnMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMenu.Click, btnPre.Click
        ' Tag 0 goes to the menu after confirmation, tag 1 returns to the owning form, and any
        ' other tag does nothing.
        Dim strTagName As Object : strTagName = sender.tag

        Select Case strTagName
            Case 0
                If MSG_MainMenuRe() = Windows.Forms.DialogResult.No Then Return

                If FrmMenu1 Is Nothing Then
                    FrmMenu1 = New FrmMenu
                End If

                Me.Hide()
                FrmMenu1.Show()
                ' Clearing the reference right after Show means the next menu click always builds
                ' a new FrmMenu.
                FrmMenu1 = Nothing
            Case 1
                If FrmRikakuJoken1 Is Nothing Then
                    FrmRikakuJoken1 = New FrmWireSakuRikakuJoken
                End If

                Me.Hide()
                ' Whoever showed this form must have set its Owner, or this line fails.
                Me.Owner.Show()

        End Select
    End Sub

    ''' <summary>
    ''' Only user-initiated closes ask for confirmation; closes caused by Application.Exit pass
    ''' straight through.
    ''' </summary>
    Private Sub FrmWireMakisakuKekka_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing

        ' 閉じようとしている原因が [X] ボタンの場合、終了処理開始
        If e.CloseReason = System.Windows.Forms.CloseReason.UserClosing Then

            '終了メッセージ表示 --------------------------------------------------------------
            Select Case MSG_ProgramExit()
                Case System.Windows.Forms.DialogResult.Yes
                    'はい　倒された場合はアプリケーションを終了する
                    ' Application.Exit でプログラム終了。
                    Application.Exit()

                ' Any answer other than Yes or No lets the form close.
                Case System.Windows.Forms.DialogResult.No
                    'いいえ場合は閉じるのをキャンセルする
                    e.Cancel = True
            End Select

        End If
    End Sub

    ''' <summary>
    '''　フォームを初期化する
    ''' </summary>
    ''' <remarks>連係が有った場合、処理が必要です</remarks>
    Public Sub FrmWireMakisakuKekkaLoad()

        ' Row 0 holds the kgf values, shown as whole numbers; row 1 holds the kN values, shown
        ' with one decimal.
        If FrmRikakuJoken1.rdoKgf.Checked = True Then
            Th.Text = Format(WireRikakuResult.Rows(0)("T4"), "#####0")           '張力
            Thmax.Text = Format(WireRikakuResult.Rows(0)("THMAX"), "#####0")     '最大張力
            sf3.Text = Format(WireRikakuResult.Rows(0)("SF5"), "#####0.0")      '安全率
        Else
            Th.Text = Format(WireRikakuResult.Rows(1)("T4"), "#####0.0")
            Thmax.Text = Format(WireRikakuResult.Rows(1)("THMAX"), "#####0.0")
            sf3.Text = Format(WireRikakuResult.Rows(1)("SF5"), "#####0.0")
        End If

        ' For example, a 巻上安全 of 5 is shown as "＜ 5.0".
        lblMakiage.Text = "＜ " + Format(SekkeiJokendt.Rows(0)("巻上安全"), "##0.0")

    End Sub

    ''' <summary>
    ''' 単位変換
    ''' </summary>
    Public Sub TaniHenkan()
        ' This reads the same radio button as FrmWireMakisakuKekkaLoad, so the units always match
        ' the row shown.
        If FrmRikakuJoken1.rdoKgf.Checked = True Then
            T_Th.Text = TANI_CGS
            T_Thmax.Text = TANI_CGS
        Else
            T_Th.Text = TANI_SI
            T_Thmax.Text = TANI_SI
        End If
    End Sub
End Class
