' Menu form for the wire and clearance study that sends the user down one of three paths. Focusing
' or hovering over the new-data or registered-data button shows that path's explanation in
' rtxtMessage. Clicking routes on the button's Tag: start a new calculation, load saved data from
' a chosen folder, or return to FrmMenu1. Each route hides this form and shows the next one. A
' user-initiated close asks for confirmation and ends the whole application.
Imports PLCMessage.S008DblEndless
Imports Gslsn08.Win.Forms

Public Class FrmWireRikakuKentouMenu

    Private Sub FrmWireRikakuKentouMenu_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        '終了ボタンが押された場合のみ

        If e.CloseReason <> CloseReason.UserClosing Then
            Exit Sub
        End If

        ' Any result other than Yes or No lets the close go ahead.
        Select Case MSG_ProgramExit()

                'OKの時はプログラム終了
            Case Windows.Forms.DialogResult.Yes
                Application.Exit()

                'キャンセルの時は終了処理を中止する
            Case Windows.Forms.DialogResult.No
                e.Cancel = True

        End Select
    End Sub

    ''' <summary>
    ''' 新規作成のメッセージ
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub Shinki()
        Dim pstrMSG As String

        pstrMSG = "  <<ワイヤ及び離隔検討>>" & System.Environment.NewLine
        pstrMSG = pstrMSG & "　新規データ作成" & System.Environment.NewLine & System.Environment.NewLine
        pstrMSG = pstrMSG & "　新規計算をする場合に選択します。" & System.Environment.NewLine
        pstrMSG = pstrMSG & "　計算後データ保存、レポートの印刷" & System.Environment.NewLine
        pstrMSG = pstrMSG & "　をします。"

        rtxtMessage.Text = pstrMSG
    End Sub

    ''' <summary>
    ''' 登録済みデータの使用メッセージ
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub Touroku()
        Dim pstrMSG As String

        pstrMSG = "  <<ワイヤ及び離隔検討>>" & System.Environment.NewLine
        pstrMSG = pstrMSG & "　登録データ使用" & System.Environment.NewLine & System.Environment.NewLine
        pstrMSG = pstrMSG & "　以前計算して保存したデータを" & System.Environment.NewLine
        pstrMSG = pstrMSG & "　使用し計算します。" & System.Environment.NewLine
        pstrMSG = pstrMSG & "  計算後データ保存、レポートの印刷" & System.Environment.NewLine
        pstrMSG = pstrMSG & "　をします。" & System.Environment.NewLine
        rtxtMessage.Text = pstrMSG
    End Sub

    Private Sub btnShinki_Enter(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles btnShinki.Enter, btnTouroku.Enter, btnPre.Enter, btnShinki.MouseEnter, btnTouroku.MouseEnter, btnPre.MouseEnter

        Dim objSen As Button

        ' btnPre matches neither case below, so entering it leaves the previous message text in
        ' place.
        objSen = sender

        Select Case True

            Case objSen Is btnShinki
                Shinki()


            Case objSen Is btnTouroku
                Touroku()

        End Select
    End Sub

    Private Sub btnShinki_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnShinki.Click, btnTouroku.Click, btnPre.Click

        Dim strFileName() As String
        Dim strFolderName As String
        Dim intCount As Integer

        ' Tag is read late-bound and compared as a number; values other than 0, 1 and 4 do
        ' nothing.
        Select Case sender.tag

            Case 0
                ' A fresh condition form is created every time so no earlier input carries over,
                ' unlike FrmDataSansyou1 and FrmMenu1 below, which are reused.
                FrmRikakuJoken1 = New FrmWireSakuRikakuJoken '初期化

                ShinOrTouFlg = True

                Me.Hide()


                FrmRikakuJoken1.ControlValueClear()

                ' Passing Me makes this hidden menu the owner of the condition form.
                FrmRikakuJoken1.Show(Me)

                FrmRikakuJoken1.grpTani.Enabled = True


            Case 1
                '登録済みデータの選択へ

                strFolderName = FolderDataImport(1)

                '初期化
                If FrmDataSansyou1 Is Nothing Then
                    FrmDataSansyou1 = New FrmDataSansyou
                End If

                'キャンセルでない場合は処理を行う

                If strFolderName <> "" Then

                    strFileName = FrmDataSansyou1.GetInsideFolderFilePass(strFolderName, intCount)

                    ' The text "エラー" in the first element marks a failed read; the menu stays
                    ' visible.
                    If strFileName(0) = "エラー" Then
                        Exit Sub
                    ElseIf intCount = 0 Then
                        '該当するデータのファイルがそのフォルダにない場合
                        MessageBoxCust.Show("このフォルダにはキャリア索道の参照ファイルがありません。", "参照ファイルなし", _
                                            MessageBoxButtons.OK, MessageBoxIcon.Hand)

                        Exit Sub
                    End If

                    FrmDataSansyou1.SakudouNameShow(strFileName, intCount)

                    ShinOrTouFlg = False

                    ' Both unit options are cleared, so the reference form opens with no unit
                    ' selected.
                    FrmDataSansyou1.rdoKgf.Checked = False
                    FrmDataSansyou1.rdoKn.Checked = False


                    Me.Hide()


                    FrmDataSansyou1.Show()

                End If


            Case 4
                FrmMoveFlg = True

                '初期化
                If FrmMenu1 Is Nothing Then
                    FrmMenu1 = New FrmMenu
                End If

                Me.Hide()

                FrmMenu1.Show()


        End Select

    End Sub
End Class
