' Main menu form: the constructor exits the whole process when gshsck.FrmHsck.IstFrmHaspCheck is
' Nothing, so no menu appears. One shared Click handler uses the sender's Tag to open a sub-form
' and hide the menu, to open the print-all dialog, or to close the menu. Sub-forms live in shared
' variables, are created only when still Nothing, and are reused after that. Hovering over or
' tabbing to a menu button puts a description in rtxtMessage, and FormClosing asks the user to
' confirm exiting the program.
Imports PLCMessage.S008DblEndless
Imports DMWire

Public Class FrmMenu
    Public ShiyouKigenFlag As Object
    Public Sub New()

        ' この呼び出しはデザイナーで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        If gshsck.FrmHsck.IstFrmHaspCheck Is Nothing = True Then
            MyClass.Opacity = 0
            Environment.Exit(0)
        End If
    End Sub

    '　メニューボタンClick処理
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles btnWIre.Click, btnShityuu.Click, btnKisaku.Click, btnAllPrint.Click, btnEnd.Click, tsmExit.Click
        Dim FilesPass As String() '更新ファイルフルパス
        Dim DataPass As String 'データパス
        Dim FilesCt As Integer '更新ファイルのデータ総数

      
        ' The Tag is read late-bound and compared with integers. A Tag that matches no Case does
        ' nothing.
        Select Case sender.tag

            Case 0
                If FrmWireRikakuKentouMenu1 Is Nothing = True Then
                    FrmWireRikakuKentouMenu1 = New FrmWireRikakuKentouMenu
                End If
                MyClass.Hide()
                FrmWireRikakuKentouMenu1.Show()
                ' Only this branch sets FrmMoveFlg.
                FrmMoveFlg = True
            Case 1
                ' An empty path leaves the menu open with no message.
                DataPass = FolderDataImport(1) 'データパスを取得、セット
                If FrmSSansyou Is Nothing = True Then
                    FrmSSansyou = New FrmShityuSasnsyo
                End If

                If DataPass <> "" Then
                    ' FilesCt is read after this call as the number of files found in DataPass.
                    FilesPass = FrmSSansyou.GetInsideFolderFilePass(DataPass, FilesCt)
                    ' A first element equal to the error marker means the folder read failed, so
                    ' the menu stays open.
                    If FilesPass(0) = "エラー" Then
                        Exit Sub
                    End If
                    If FilesCt = 0 Then
                        Gslsn08.Win.Forms.MessageBoxCust.Show("このフォルダにはキャリア索道の参照ファイルがありません。", "参照ファイルなし", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        Exit Sub
                    End If
                    FrmSSansyou.SakudouNameShow(FilesPass, FilesCt)
                    MyClass.Hide()
                    ' The menu is passed as owner, so the reference form has a reference to it.
                    FrmSSansyou.Show(Me)
                End If

            Case 2
                If FrmKisakuMenu1 Is Nothing = True Then
                    FrmKisakuMenu1 = New FrmKisakuMenu
                End If
                FrmKisakuMenu1.Show(Me)
                MyClass.Hide()
            Case 3
                '@@2010.04.07　データがない場合のチェックを追加　↓↓
                If PINF_CheckPrintItem() = False Then
                    NoPrintItem()
                    Exit Sub
                End If

                '印刷項目に１つでもデータがある場合は以下にすすむ
                Dim frmAP As New FrmAllPrint(False)
                ' The dialog is modal and the menu stays visible behind it.
                frmAP.ShowDialog(Me)
                '@@2010.04.07　データがない場合のチェックを追加　↑↑
            Case 5
                Me.Close()

        End Select
    End Sub

    Private Sub FrmMenu_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' The exit prompt runs only when ShiyouKigenFlag compares equal to False.
        If ShiyouKigenFlag = False Then
            ' Application.Exit raises FormClosing again with another CloseReason. This check keeps
            ' that second pass from prompting twice.
            If e.CloseReason <> CloseReason.UserClosing Then Exit Sub
            Dim r As DialogResult = MSG_ProgramExit()
            If r = DialogResult.Yes Then
                ' Any answer other than Yes or No lets the close go ahead without ending the
                ' application.
                Application.Exit()
            ElseIf r = DialogResult.No Then
                e.Cancel = True
            End If
        End If
    End Sub

    Private Sub Wire()

        ' Each description method builds a full text and replaces rtxtMessage's contents, so only
        ' the last button entered is described.
        Dim StrMsg As String = "  <<各項目の概要>>" & Environment.NewLine
        StrMsg &= "　ワイヤ及び隔離検討" & Environment.NewLine & Environment.NewLine
        StrMsg &= "　各ワイヤの強度検討、障害物との離隔検討" & Environment.NewLine
        StrMsg &= "  を行います。"
        Me.rtxtMessage.Text = StrMsg

    End Sub
    Private Sub Shityuu()

        Dim StrMsg As String = "  <<各項目の概要>>" & Environment.NewLine
        StrMsg &= "　支柱の荷重及び強度検討" & Environment.NewLine & Environment.NewLine
        StrMsg &= "　「ワイヤ及び離隔検討」の入力・結果データを" & Environment.NewLine
        StrMsg &= "　もとに、支柱にかかる垂直荷重、水平縦荷重、" & Environment.NewLine
        StrMsg &= "  水平横荷重の計算及び、NTタワーの強度検討を" & Environment.NewLine
        StrMsg &= "　行います。"
        Me.rtxtMessage.Text = StrMsg

    End Sub
    Private Sub Kisaku()
        Dim StrMsg As String = "  <<各項目の概要>>" & Environment.NewLine
        StrMsg &= "　軌索の引留め基礎" & Environment.NewLine & Environment.NewLine
        StrMsg &= "　軌索の引留め基礎用根枷丸太の引揚げ力、丸太の" & Environment.NewLine
        StrMsg &= "　強度検討、又は、コンクリートブロックの引揚げ力、" & Environment.NewLine
        StrMsg &= "　水平力の検討を行います。"
        Me.rtxtMessage.Text = StrMsg
    End Sub
    Private Sub DataDel()
        Dim StrMsg As String = "  <<各項目の概要>>" & Environment.NewLine
        StrMsg &= "　一括印刷" & Environment.NewLine & Environment.NewLine
        StrMsg &= "　入力したデータ、計算結果のデータのみの" & Environment.NewLine
        StrMsg &= "  出力を行います。" & Environment.NewLine
        StrMsg &= "   (計算が終了した項目のみ)"
        Me.rtxtMessage.Text = StrMsg
    End Sub

    Private Sub WireDataMente()
        Dim StrMsg As String = "  <<各項目の概要>>" & Environment.NewLine
        StrMsg &= "　ワイヤデータメンテナンス" & Environment.NewLine & Environment.NewLine
        StrMsg &= "　ワイヤデータの追加、修正、削除等を行います。"
        Me.rtxtMessage.Text = StrMsg
    End Sub

    ''' <summary>
    ''' Enter is handled as well as MouseEnter, so keyboard focus shows the same text. btnEnd has no
    ''' description.
    ''' </summary>
    Private Sub MenuButton_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles btnWIre.MouseEnter, btnWIre.Enter, btnShityuu.MouseEnter, btnShityuu.Enter, btnKisaku.MouseEnter, btnKisaku.Enter, btnAllPrint.MouseEnter, btnAllPrint.Enter

        Dim btn As System.Windows.Forms.Button = CType(sender, System.Windows.Forms.Button)

        If btn Is Me.btnWIre Then
            Wire()
        ElseIf btn Is Me.btnShityuu Then
            Shityuu()
        ElseIf btn Is Me.btnKisaku Then
            Kisaku()
        ElseIf btn Is Me.btnAllPrint Then
            DataDel()
        End If
    End Sub


    Private Sub FrmMenu_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        FrmMenu1 = New FrmMenu
    End Sub
    
    '@@2010.05.10 バージョン情報を表示 
    Private Sub tsmVersion_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmVersion.Click
        ' The version dialog is modal and has no owner form.
        Dim ver As New dlgVersion
        ver.ShowDialog()
    End Sub

    Private Sub tsmWireMainte_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmWireMainte.Click
        ' A new maintenance form is made on each click and shown modally.
        Dim frm As New FrmWireMainte
        frm.ShowDialog()
    End Sub

End Class
