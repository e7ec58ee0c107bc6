' Runs a form that adds two entries to its Help menu when it is built and sends every button and
' menu click through one handler, which picks the action from the sender's Name. The
' back-navigation branches set m_appEnd to False before Close, so FormClosing skips its prompt. A
' user close with m_appEnd still True asks whether to exit the whole application. The reference
' entry opens a modeless reference form and stays disabled until that form calls sansyoEnd.
Imports Gslsn08.Win.Forms

Public Class FrmMaruta

    Private m_unitType As Integer
    ''' <summary>アプリケーション終了フラグ</summary>
    Private m_appEnd As Boolean
    Private FilesPass() As String
    Private MaruSan As FrmMaruSansyo

    Public Sub New()

        MyBase.New(False)

        ' Starts True, so closing the window directly counts as quitting the application.
        m_appEnd = True

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        Dim ToolItem As New ToolStripMenuItem
        'ヘルプ管理
        ToolItem.Name = "tsmSansyo"
        ToolItem.Size = New System.Drawing.Size(161, 22)
        ToolItem.Text = "根枷に加わる全荷重Ｔ参照"
        AddHandler ToolItem.Click, AddressOf btnMenu_Click

        ヘルプHToolStripMenuItem.DropDownItems.Insert(2, ToolItem)

        tsmVersion.Visible = False

        ' Inserted at index 4 after the reference item went in at index 2, so the reference item
        ' keeps index 2, which startKajuSan and sansyoEnd rely on.
        Dim VersionToolItem As New ToolStripMenuItem
        VersionToolItem.Name = "tsmVersionMaru"
        VersionToolItem.Size = New System.Drawing.Size(161, 22)
        VersionToolItem.Text = "バージョン情報(&A)..."
        AddHandler VersionToolItem.Click, AddressOf btnMenu_Click

        ヘルプHToolStripMenuItem.DropDownItems.Insert(4, VersionToolItem)

    End Sub

    ''' <summary>ボタン及びメニューのクリックイベント</summary>
    Private Sub btnMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
                              Handles btnMenu.Click, btnKeisan.Click, btnPre.Click, btnAuto.Click

        ' sender is late-bound, so this reads Name from Buttons and ToolStripMenuItems alike; a
        ' name that matches no branch does nothing.
        Dim btn As Object = sender.Name

        If btn = "btnMenu" Then

            ' Only Yes leads back to the owner's owner, two forms up; any other answer leaves this
            ' form open.
            If PLCMessage.S008DblEndless.MSG_MainMenuRe = Windows.Forms.DialogResult.Yes Then
                m_appEnd = False
                Me.Owner.Owner.Show()
                Me.Close()
            End If

        ElseIf btn = "btnKeisan" Then
            calc()
        ElseIf btn = "btnPre" Then
            ' Going back one step shows the direct owner without asking for confirmation.
            m_appEnd = False
            Me.Owner.Show()
            Me.Close()
        ElseIf btn = "tsmSansyo" Then
            startKajuSan()

        ElseIf btn = "tsmVersionMaru" Then
            Using dlgVer_frm As New dlgVersion
                dlgVer_frm.ShowDialog(Me)
            End Using

        ElseIf btn = "btnAuto" Then
            btnAutoInput.PerformClick()

        End If

    End Sub

    Private Sub startKajuSan()
        MaruSan = New FrmMaruSansyo
        Dim keyword As String = FolderDataImport(1)
        Dim FolderPass() As String
        Dim nFiles As Integer

        ' An empty key skips the whole reference step with no message.
        If keyword <> "" Then

            FolderPass = MaruSan.GetInsideFolderFilePass(keyword, nFiles) '索道状態包含フォルダの下にあるフォルダ

            ' A first element of エラー ends the step without a message here, while a zero file count
            ' shows an error box before returning.
            If FolderPass(0) = "エラー" Then
                Exit Sub
            ElseIf nFiles = 0 Then
                MessageBoxCust.Show("このフォルダにはキャリア索道の参照ファイルがありません。", "参照ファイルなし", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            Else
                MaruSan.SakudouNameShow(FolderPass, nFiles)
            End If

            ' The unit choice (CGS when rdoTaniCgs is checked) is passed to the reference form
            ' both before and after it is shown.
            If rdoTaniCgs.Checked Then
                MaruSan.TaniServe(True)
            Else
                MaruSan.TaniServe(False)
            End If

            '根枷参照の呼び出し処理
            MaruSan.Show(Me)

            If rdoTaniCgs.Checked Then
                MaruSan.TaniServe(True)
            Else
                MaruSan.TaniServe(False)
            End If

            'キャリア索道参照ボタンを押せないようにする（モードレス化）
            ヘルプHToolStripMenuItem.DropDownItems(2).Enabled = False

        End If

    End Sub

    ''' <summary>根枷参照Formを閉じたとき呼ばれ、ボタンをマウスクリックでき
    ''' るようにする</summary>
    Friend Sub sansyoEnd()

        ヘルプHToolStripMenuItem.DropDownItems(2).Enabled = True
    End Sub
    Private Sub FrmMaruta_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        ' Closes from Application.Exit or the system pass straight through, so Application.Exit
        ' from the prompt below does not ask again.
        If e.CloseReason <> CloseReason.UserClosing Then
            'ユーザークローズ以外は終了
            Exit Sub
        End If

        If m_appEnd = True Then '【閉じるボタン】アプリケーション終了

            Dim msgRtv As DialogResult

            'PLCMessageからシステム終了通知モジュールを参照
            msgRtv = PLCMessage.S008DblEndless.MSG_ProgramExit

            If msgRtv = DialogResult.Yes Then
                Application.Exit()
            ElseIf msgRtv = DialogResult.No Then
                ' Only No cancels the close; any other answer lets the form close.
                e.Cancel = True
            End If
        End If

    End Sub

    Private Sub txtNegaKajyuu_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtNegaKajyuu.Enter

        ' Appends every time the box gains focus, so the hint repeats in the message box.
        rtxtMessage.Text = rtxtMessage.Text & Environment.NewLine & "  ワイヤ及び離隔検討結果の張力を「ヘルプ」→" & Environment.NewLine & "  「根枷に加わる全荷重Ｔ参照」を参照"

    End Sub

End Class
