' Shows the first negative wire clearance result, taken from the kgf or SI table according to the
' unit option on the conditions form. It also moves to the main menu or the owner form, and asks
' before the program exits, using the shared flags FrmMoveFlg, CloseBtn and AppExitFlg.
Imports PLCMessage.S008DblEndless

Public Class frmWireRikakuKekkaNotOK
    ''' <summary>
    ''' Checks rows 0 to 5 and stops at the first negative C1. It shows that value with one decimal
    ''' and the KNO from the same row of KenKeidt. If no value is negative, the labels keep their
    ''' old text.
    ''' </summary>
    Sub SetDispData()
        Dim i As Integer
        If FrmRikakuJoken1.rdoKgf.Checked = True Then
            For i = 0 To 5
                If sWireRikakuKekkadt_CGS.Rows(i).Item("C1") < 0 Then
                    Rikakukyori.Text = Format(sWireRikakuKekkadt_CGS.Rows(i).Item("C1"), "#####0.0")
                    KeikanNo.Text = KenKeidt.Rows(i).Item("KNO")
                    Exit For
                End If
            Next i
        Else
            For i = 0 To 5
                If sWireRikakuKekkadt_SI.Rows(i).Item("C1") < 0 Then
                    Rikakukyori.Text = Format(sWireRikakuKekkadt_SI.Rows(i).Item("C1"), "#####0.0")
                    KeikanNo.Text = KenKeidt.Rows(i).Item("KNO")
                    Exit For
                End If
            Next i
        End If

    End Sub

    Private Sub btnMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPre.Click, btnMenu.Click
        '前への時、前画面へ移動
        '離隔検討画面へ
        If sender.tag = 0 Then
            If MSG_MainMenuRe() = Windows.Forms.DialogResult.No Then
                Exit Sub
            End If
            If FrmMenu1 Is Nothing Then FrmMenu1 = New FrmMenu
            Me.Hide()
            FrmMenu1.Show()
            ' Clearing the shared reference makes the next visit create a new menu form.
            FrmMenu1 = Nothing
        ElseIf sender.tag = 1 Then
            Me.Hide()
            Owner.Show()
        End If
    End Sub

    Private Sub frmWireRikakuKekkaNotOK_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing

        If FrmMoveFlg = False Or CloseBtn Then
            ' AppExitFlg skips the question while Application.Exit closes the remaining forms.
            If Not AppExitFlg Then
                Dim R As DialogResult = MSG_ProgramExit()
                If R = Windows.Forms.DialogResult.Yes Then
                    AppExitFlg = True
                    Application.Exit()
                ElseIf R = Windows.Forms.DialogResult.No Then
                    ' Answering No cancels the close, and CloseBtn makes a later close ask again.
                    e.Cancel = True
                    CloseBtn = True
                End If
            End If
        End If

    End Sub
End Class
