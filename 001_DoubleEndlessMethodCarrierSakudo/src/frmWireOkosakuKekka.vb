' Shows one wire calculation result set, reading it from the shared tables WireRikakuResult and
' SekkeiJokendt, and lets the user go back to the main menu or the previous screen.
' frmWireOkosakuKekkaLoad and TaniHenkan both read the rdoKgf radio button on FrmRikakuJoken1, so
' that form must exist before either is called.
Imports PLCMessage.S008DblEndless
Public Class frmWireOkosakuKekka
    Private Const TANI_CGS As String = "[kgf]"
    Private Const TANI_SI As String = "[kN]"

    Private Sub btnMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMenu.Click, btnPre.Click
        ' The clicked button's Tag picks the branch; any tag other than 0 or 1 does nothing.
        Select Case sender.tag

            Case 0  'ﾒｲﾝﾒﾆｭｰに戻る
                If MSG_MainMenuRe() = DialogResult.No Then
                    Exit Sub
                End If

                If FrmMenu1 Is Nothing Then FrmMenu1 = New FrmMenu
                Me.Hide()
                FrmMenu1.Show()
                ' Clearing the reference makes the next return to the menu build a new menu form.
                FrmMenu1 = Nothing
            Case 1  '前の画面に戻る
                If FrmRikakuJoken1 Is Nothing Then FrmRikakuJoken1 = New FrmWireSakuRikakuJoken
                Me.Hide()

                ' The previous screen is taken from Owner, so this form must be shown with an
                ' owner set.
                Me.Owner.Show()

        End Select
    End Sub

    Private Sub frmWireOkosakuKekka_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        ' Only a close by the user asks for confirmation.
        If e.CloseReason <> CloseReason.UserClosing Then
            '(注) 既存のフォームやアプリケーションから呼び出された場合、
            '     現行フォームを閉じるためにこのメソッドが呼び出されることが
            '     あります。（そのような場合は処理をかかない）
            Exit Sub
        End If

        Dim result As DialogResult
        'アプリケーション終了のお知らせ。
        result = MSG_ProgramExit()

        If result = DialogResult.Yes Then
            Application.Exit()
        ElseIf result = DialogResult.No Then
            ' Any answer other than Yes or No lets this form close without ending the application.
            e.Cancel = True
        End If
    End Sub

    Public Sub frmWireOkosakuKekkaLoad()

        ' Row 0 holds kgf values and row 1 holds kN values; kgf tensions show as whole numbers, kN
        ' tensions with one decimal, e.g. 12.34 gives "12.3".
        If FrmRikakuJoken1.rdoKgf.Checked = True Then
            ' kgf系
            Ts.Text = Format(WireRikakuResult.Rows(0)("T3"), "######0")
            Tsmax.Text = Format(WireRikakuResult.Rows(0)("TSMAX1"), "######0")
            sf3.Text = Format(WireRikakuResult.Rows(0)("SF4"), "#####0.0")
        Else
            ' kN系
            Ts.Text = Format(WireRikakuResult.Rows(1)("T3"), "#####0.0")
            Tsmax.Text = Format(WireRikakuResult.Rows(1)("TSMAX1"), "#####0.0")
            sf3.Text = Format(WireRikakuResult.Rows(1)("SF4"), "#####0.0")
        End If

        ' A value of 5 displays as "＜ 5.0".
        lblOukou.Text = "＜ " & Format(SekkeiJokendt.Rows(0)("横行安全"), "##0.0")
    End Sub

    Public Sub TaniHenkan()

        ' Uses the same radio button test as frmWireOkosakuKekkaLoad, so the unit labels match the
        ' row shown.
        If FrmRikakuJoken1.rdoKgf.Checked = True Then
            T_TS.Text = TANI_CGS
            T_Tsmax.Text = TANI_CGS
        Else
            T_TS.Text = TANI_SI
            T_Tsmax.Text = TANI_SI
        End If
    End Sub
End Class
