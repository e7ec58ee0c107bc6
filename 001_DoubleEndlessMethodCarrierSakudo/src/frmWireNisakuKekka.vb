''' <summary>
''' Shows the wire calculation results: the break load, the maximum tension and the safety factor,
''' each taken from WireRikakuResult, with the design safety limit from SekkeiJokendt beside them.
''' The rdoKgf radio button on FrmRikakuJoken1 picks both the result row and the unit labels, so
''' FrmRikakuJoken1 must exist before frmWireNisakuKekkaLoad or TaniHenkan is called. Two buttons
''' share one handler and are told apart by their Tag. A close started by the user asks whether to
''' quit the whole program.
''' </summary>
Public Class frmWireNisakuKekka

#Region "定数領域"

    ''' <summary>
    ''' 単位定数（CGS単位系）
    ''' </summary>
    ''' <remarks>kgf</remarks>
    Private Const TANI_CGS As String = "[kgf]"

    ''' <summary>
    ''' 単位定数（SI単位系）
    ''' </summary>
    ''' <remarks>ｋN</remarks>
    Private Const TANI_SI As String = "[kN]"

#End Region

#Region " 結果画面 "

    Private Sub btnMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPre.Click, btnMenu.Click
        ' Tag is read late-bound: 0 returns to the main menu after a confirmation, and 1 returns
        ' to the owner form.
        Select Case sender.tag
            Case 0
                Dim Res As DialogResult
                Res = PLCMessage.S008DblEndless.MSG_MainMenuRe()
                If Res = DialogResult.No Then Exit Sub

                If FrmMenu1 Is Nothing = True Then
                    FrmMenu1 = New FrmMenu
                End If

                Me.Hide()
                FrmMenu1.Show()
                ' The field is cleared after Show, so the next return to the menu builds a new
                ' FrmMenu.
                FrmMenu1 = Nothing

            Case 1
                If FrmRikakuJoken1 Is Nothing = True Then
                    FrmRikakuJoken1 = New FrmWireSakuRikakuJoken
                End If

                ' Needs Owner to have been set by whoever showed this form.
                Me.Hide()

                '前の画面に戻ります。
                Me.Owner.Show()
        End Select

    End Sub
    Private Sub frmWireNisakuKekka_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Dim ret As DialogResult

        ' Only user closes prompt, so the close caused by Application.Exit returns here without
        ' asking again.
        If e.CloseReason <> CloseReason.UserClosing Then
            Return
        End If

        ret = PLCMessage.S008DblEndless.MSG_ProgramExit()
        If ret = Windows.Forms.DialogResult.Yes Then
            Application.Exit()
        ElseIf ret = Windows.Forms.DialogResult.No Then
            e.Cancel = True
        End If

    End Sub

#End Region

#Region "人車二段"

#Region "イベント"

    ''' <summary>
    ''' 計算結果表示
    ''' </summary>
    ''' <remarks>Wire巻上(荷上げ)索切断荷重、Wire最大張力、WireSF6の計算結果を表示する。</remarks>
    Public Sub frmWireNisakuKekkaLoad()

        ''WireSF6
        If FrmRikakuJoken1.rdoKgf.Checked = True Then
            'Tn巻上(荷上げ)索切断荷重
            Tn.Text = Format(WireRikakuResult.Rows(0)("T5"), "#######0")
            ' Row 0 holds kgf values shown as whole numbers, so 12345.6 shows as "12346".
            Tnmax.Text = Format(WireRikakuResult.Rows(0)("TNMAX"), "#######0")
            sf5.Text = Format(WireRikakuResult.Rows(0)("SF6"), "#####0.0")
        Else
            'Tn巻上(荷上げ)索切断荷重
            Tn.Text = Format(WireRikakuResult.Rows(1)("T5"), "#####0.0")
            ' Row 1 holds kN values shown to one decimal place, such as 121.1.
            Tnmax.Text = Format(WireRikakuResult.Rows(1)("TNMAX"), "#####0.0")
            sf5.Text = Format(WireRikakuResult.Rows(1)("SF6"), "#####0.0")
        End If
        ' The limit is shown with a "＜ " prefix, so a limit of 6 shows as "＜ 6.0".
        lblNiage.Text = "＜ " & Format(SekkeiJokendt.Rows(0)("荷上安全"), "##0.0")

    End Sub

#End Region

#Region "単位変換"

    ''' <summary>
    ''' 単位変換
    ''' </summary>
    ''' <remarks>単位の表示をCGS単位系とSI単位系間の切替</remarks>
    Public Sub TaniHenkan()

        ' Uses the same radio button as frmWireNisakuKekkaLoad, so the unit labels match the row
        ' that is shown.
        If FrmRikakuJoken1.rdoKgf.Checked = True Then

            'Tn巻上(荷上げ)索切断荷重
            'Tnmax最大張力
            Me.T_Tn.Text = TANI_CGS
            Me.T_Tnmax.Text = TANI_CGS

        Else

            'Tn巻上(荷上げ)索切断荷重
            'Tnmax最大張力
            Me.T_Tn.Text = TANI_SI
            Me.T_Tnmax.Text = TANI_SI

        End If

    End Sub

#End Region

#End Region

End Class
