' Main menu form that opens one of three screens according to the Tag of the clicked button,
' hiding itself rather than closing. A user-initiated close asks for confirmation before ending
' the whole application. Hovering over two of the buttons shows a short description of that item
' in the message box.
Imports Gslsn08

Public Class FrmKisakuMenu

#Region "フォームのイベント"

    Private Sub FrmKisakuMenu_FormClosed(ByVal sender _
                    As System.Object, ByVal e As System.Windows.Forms. _
                    FormClosedEventArgs) Handles Me.FormClosed
    End Sub

    '**********************************************************************************
    ' TITLE: 画面の表示処理
    ' CONTENTS:
    '**********************************************************************************
    Private Sub FrmKisakuMenu_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

        '画面の中央表示
        Sys.FormControl.CenterPosition(Me)

    End Sub

    ''' <summary>
    ''' The handler is late-bound on sender.tag; tag 1, 2 or 4 opens a screen, and any other tag
    ''' does nothing.
    ''' </summary>
    Private Sub menuBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPre.Click, btn1pon.Click, btnCon.Click

        Select Case sender.tag
            Case 1

                ' Stores a new FrmMenu in FrmMenu1, shown without an owner; this menu is only
                ' hidden, so it stays alive.
                FrmMenu1 = New FrmMenu
                FrmMenu1.Show()
                Me.Hide()

            Case 2


                Dim MARUTA As New FrmMaruta
                MARUTA.Show(Me)
                Me.Hide()

            Case 4

                ' This menu is hidden before the new form is shown with itself as owner.
                FrmConInput1 = New DblSakuCal.FrmConInput
                Me.Hide()
                FrmConInput1.show(Me, "", My.Settings.tsmTaniTrans)


        End Select
    End Sub


    Private Sub FrmKisakuMenu_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Only closes started by the user prompt; Application.Exit below raises a close with a
        ' different reason, so it does not prompt again.
        If e.CloseReason <> CloseReason.UserClosing Then
            Exit Sub
        End If

        ' Button2 (No) is the default, so pressing Enter keeps the program open.
        Dim result As DialogResult = Win.Forms.MessageBoxCust.Show("プログラムを終了してもよろしいですか？", "プログラムの終了", MessageBoxButtons.YesNo, _
                               MessageBoxIcon.Information, MessageBoxDefaultButton.Button2)

        If result = DialogResult.Yes Then
            System.Windows.Forms.Application.Exit()
        ElseIf result = DialogResult.No Then
            ' キャンセル
            e.Cancel = True
            Return
        End If
    End Sub

#End Region


    Private Sub btn1pon_MouseEnter(sender As Object, e As System.EventArgs) Handles btn1pon.MouseEnter, btnCon.MouseEnter
        Dim msg1 As String
        Dim msg2 As String

        ' Only tags 2 and 4 set text; other tags leave the previous message showing.
        Select Case sender.tag
            Case 2
                msg1 = "  <<各項目の概要>>" & Environment.NewLine
                msg1 &= "　根枷丸太基礎設計計算" & Environment.NewLine
                msg1 &= "　及びレポートの作成を行います。" & Environment.NewLine
                Me.rtxtMessage.Text = msg1

            Case 4
                msg2 = "  <<各項目の概要>>" & Environment.NewLine
                msg2 &= "　コンクリートブロック設計計算" & Environment.NewLine
                msg2 &= "　及びレポートの作成を行います。" & Environment.NewLine
                Me.rtxtMessage.Text = msg2

        End Select
    End Sub

End Class
