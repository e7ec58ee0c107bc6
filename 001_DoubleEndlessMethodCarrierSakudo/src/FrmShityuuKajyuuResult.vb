' Displays precomputed load results held in module-level structures, either in kN or in kgf, and
' offers printing, saving and a way back to the main menu. The constructor sets the unit radio
' buttons and fills the labels through ViewChange, and every later unit switch refills them from
' the other result set. The title-bar close box is intercepted in WndProc and closes the main menu
' form instead. The owner form must be a FrmShityuuInput because saving goes through it.
Imports DMNTTower

Public Class FrmShityuuKajyuuResult

#Region "定数定義"
    'Windowsメッセージ
    Private Const WM_CLOSE As Integer = &H10
    ''' <summary>
    ''' WM_SYSCOMMAND and SC_CLOSE let WndProc recognise the title-bar close box; WM_CLOSE is
    ''' matched there but no action is taken.
    ''' </summary>
    Private Const WM_SYSCOMMAND As Integer = &H112
    'システムコマンド
    Private Const SC_CLOSE As Integer = &HF060
#End Region

#Region "Properties"
    ''' <summary>現在の表示設定がSI単位かを取得する</summary>
    ''' <returns>SI単位ならTrue</returns>
    Protected ReadOnly Property IsSiView() As Boolean
        Get
            ' Reads the radio button directly, so it always reflects the current selection that
            ' ShityuKajyuViewChange uses to pick a result set.
            IsSiView = (rdoSi.Checked)
        End Get
    End Property

    ''' <summary>メインメニューへ戻る時にtrueになる</summary>
    Private _IsGoBackToMainMenu As Boolean = False

    ''' <summary>メインメニューに戻るときにTrueになる</summary>
    ReadOnly Property IsGoBackToMainMenu() As Boolean
        Get
            ' Set to True only in btn_Click after the user confirms the main-menu prompt, so code
            ' that reads it after this form closes can tell that exit path from the back button.
            Return _IsGoBackToMainMenu
        End Get
    End Property
#End Region

#Region "Constructor"
    ''' <summary>デフォルトコンストラクタ（デサインナのために必要）</summary>
    ''' <remarks><paramref name="inputSI"/>を受け取るコンストラクタを使用してください。</remarks>
    Protected Sub New()
        InitializeComponent()
    End Sub


    ''' <summary>コンストラクタ</summary>
    ''' <param name="inputSI">SI単位ならtrue</param>
    Public Sub New(ByVal inputSI As Boolean)
        InitializeComponent()

        '索道名をセット
        lblSakudouName.Text = Sengen_Mod.DS.Tables("索道名").Rows(0)("索道名").ToString()

        'フォームの表示方法を設定する[kN]・[kgf]
        If inputSI = True Then
            rdoSi.Checked = True
        Else
            rdoCgs.Checked = True
        End If

        ' Called explicitly so the labels are filled even if setting Checked above raised no
        ' CheckedChanged event.
        ViewChange()

    End Sub
#End Region

#Region "windows API"
    ''' <summary>
    ''' Windowsメッセージを処理する（オーバーライド）
    ''' </summary>
    ''' <param name="m">メッセージ</param>
    ''' <remarks></remarks>
    <System.Diagnostics.DebuggerStepThrough()> _
    Protected Overrides Sub WndProc(ByRef m As System.Windows.Forms.Message)
        ' For SC_CLOSE, the first open FrmMenu is closed and the message is not passed on; if no
        ' FrmMenu is open, the message falls through to the base handler and this form closes
        ' normally.
        Select Case m.Msg
            Case WM_SYSCOMMAND
                '☆メモ　システムコマンドの場合
                If m.WParam.ToInt32() = SC_CLOSE Then
                    'xボタン(閉じる)
                    For Each f As Form In Application.OpenForms
                        If TypeOf f Is FrmMenu Then
                            f.Close()
                            Exit Sub
                        End If
                    Next
                End If
            Case WM_CLOSE
                '閉じられようとしている
        End Select

        ' All other messages, and SC_CLOSE when no FrmMenu was found, get default handling here.
        MyBase.WndProc(m)

    End Sub
#End Region
    ''' <summary>フォームロード時の処理</summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub FrmShityuuKajyuuResult_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

        'フォームのアイコンを設定する
        If Not Me.Owner Is Nothing Then
            ' Without an owner the form keeps its designer icon.
            Me.Icon = Me.Owner.Icon
        End If
    End Sub

#Region "キー処理"
    ''' <summary>
    ''' フォームのキーダウンイベント
    ''' </summary>
    ''' <param name="sender">イベント発生源のオブジェクト</param>
    ''' <param name="e">イベントデータ</param>
    ''' <remarks></remarks>
    Private Sub FrmShityuuKajyuuResult_KeyDown(ByVal sender As Object, _
            ByVal e As KeyEventArgs) Handles Me.KeyDown
        ' エンターキーが押されたかチェック
        If e.KeyCode = Keys.Enter Then
            ' When focus is in the grid or its combo editing control, Enter is left to the grid
            ' and focus does not move.
            Dim flag As Boolean = False
            ' フォーカスがDataGridView_Custにあるかチェック
            If TypeOf Me.ActiveControl Is Gslsn08.Win.Forms.DataGridView_Cust OrElse _
                    TypeOf Me.ActiveControl Is DataGridViewComboBoxEditingControl Then
                flag = True
            End If
            ' DataGridView_Custにフォーカスがないか
            If flag = False Then
                ' シフトキーが押されていない時は次のコントロールへ、
                ' シフトキーが押されている時は前のコントロールへ、
                ' フォーカスを移動する
                Dim siftPlessFlag As Boolean = (e.Modifiers <> Keys.Shift)
                ' Moves backward only when Shift alone is held; for example Ctrl+Enter still moves
                ' forward. The arguments restrict the move to tab stops, include nested controls
                ' and wrap around.
                Me.SelectNextControl(Me.ActiveControl, siftPlessFlag, True, True, True)
            End If
        End If
    End Sub
#End Region

#Region "ボタンイベント"
    ''' <summary>
    ''' One handler serves five buttons and branches on which button raised the event.
    ''' </summary>
    Private Sub btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAllPrint.Click, _
    btnPrint.Click, btnPre.Click, btnFileSave.Click, btnGoBackToMainmenu.Click

        If sender.Equals(btnAllPrint) Then
            '一括印刷ボタン
            Using f As New FrmAllPrint(rdoSi.Checked)
                f.ShowDialog(Me)
            End Using
        ElseIf sender.Equals(btnPrint) Then
            '---↓実行ボタン処理↓---
            Using f As New dlgTyuusyaku
                If rdoSi.Checked Then
                    ' The flag passed is the opposite of the SI selection: False for kN, True for
                    ' kgf.
                    f.TaniServe(False, 2)
                Else
                    f.TaniServe(True, 2)
                End If

                f.ShowDialog(Me)
            End Using
        ElseIf sender.Equals(btnPre) Then
            '---↓戻るボタン処理↓---

            Close()

        ElseIf sender.Equals(btnGoBackToMainmenu) Then
            ' Only No cancels; any other answer continues to the main menu.
            Select Case PLCMessage.S008DblEndless.MSG_MainMenuRe() 'メインメニューに移動しますか
                Case Windows.Forms.DialogResult.No : Exit Sub
            End Select
            _IsGoBackToMainMenu = True

            ' The shared menu instance is created only if none exists yet, and this form is closed
            ' before the menu is shown.
            If ModCommonSengen.FrmMenu1 Is Nothing Then ModCommonSengen.FrmMenu1 = New FrmMenu
            Close()
            ModCommonSengen.FrmMenu1.Show()

        ElseIf sender.Equals(btnFileSave) Then
            ' Requires Owner to be a FrmShityuuInput; saving is delegated to that form.
            Dim f As FrmShityuuInput = CType(Owner, FrmShityuuInput)
            f.SaveFile()
        End If
    End Sub
#End Region

#Region "チェックボックスのイベント"
    ''' <summary>
    ''' ＳＩ単位表示選択チェックボックスの処理
    ''' </summary>
    ''' <param name="sender">イベント発生源のオブジェクト</param>
    ''' <param name="e">イベントデータ</param>
    ''' <remarks></remarks>
    Private Sub rdoSi_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoSi.CheckedChanged
        ' Fires both when rdoSi becomes checked and when it is cleared, so one handler covers
        ' switching in either direction.
        ViewChange()

    End Sub
#End Region

#Region "表示変更"
    ''SI・CGS変換
    Private Sub ViewChange()
        ShityuKajyuViewChange()
    End Sub

    ''支柱荷重検討
    Private Sub ShityuKajyuViewChange()
        ' Both branches fill the same labels from parallel structures with the same field names;
        ' only the source structure and the unit shown in the headers differ.
        If IsSiView Then

            '単位の変換　[kN]
            lblSagyoujiColumnHeader.Text = "作業時（16m風速）[kN]"
            lblBouhujiColumnHeader.Text = "暴風時（55m風速）[kN]"

            ' The "0.00" format always shows two decimals, so a value of 3.1 is displayed as
            ' "3.10".
            lblSagyouSuityokuKajyu.Text = modShityuData.g_sShityuKekkaSI.SVS.ToString("0.00")
            lblBouhuSuityokuKajyu.Text = modShityuData.g_sShityuKekkaSI.SVSB.ToString("0.00")
            ' The row type chooses the field: A_BothEnds and MON_BothEnds show SHYSE, MON_Middle
            ' shows SHYSC, and any other value leaves the label's previous text. This row has only
            ' a working-time value.
            Select Case modShityuData.g_sShityuJoken.SS
                Case ClsShityuKajuSaveFile.ShityuSyubetsu.A_BothEnds, ClsShityuKajuSaveFile.ShityuSyubetsu.MON_BothEnds
                    lblSagyouSuiheiTateKajyu.Text = modShityuData.g_sShityuKekkaSI.SHYSE.ToString("0.00")
                Case ClsShityuKajuSaveFile.ShityuSyubetsu.MON_Middle
                    lblSagyouSuiheiTateKajyu.Text = modShityuData.g_sShityuKekkaSI.SHYSC.ToString("0.00")
            End Select

            lblSagyouSuiheiYokoKajyu.Text = modShityuData.g_sShityuKekkaSI.SHX.ToString("0.00")
            lblBouhuSuiheiYokoKajyu.Text = modShityuData.g_sShityuKekkaSI.SHXB.ToString("0.00")
        Else

            '単位の変換　[kgf]
            lblSagyoujiColumnHeader.Text = "作業時（16m風速）[kgf]"
            lblBouhujiColumnHeader.Text = "暴風時（55m風速）[kgf]"

            lblSagyouSuityokuKajyu.Text = modShityuData.g_sshityukekkaCGS.SVS.ToString("0.00")
            lblBouhuSuityokuKajyu.Text = modShityuData.g_sshityukekkaCGS.SVSB.ToString("0.00")
            ' Same row-type choice as in the SI branch, applied to the kgf results.
            Select Case modShityuData.g_sShityuJoken.SS
                Case ClsShityuKajuSaveFile.ShityuSyubetsu.A_BothEnds, ClsShityuKajuSaveFile.ShityuSyubetsu.MON_BothEnds
                    lblSagyouSuiheiTateKajyu.Text = modShityuData.g_sshityukekkaCGS.SHYSE.ToString("0.00")
                Case ClsShityuKajuSaveFile.ShityuSyubetsu.MON_Middle
                    lblSagyouSuiheiTateKajyu.Text = modShityuData.g_sshityukekkaCGS.SHYSC.ToString("0.00")
            End Select

            lblSagyouSuiheiYokoKajyu.Text = modShityuData.g_sshityukekkaCGS.SHX.ToString("0.00")
            lblBouhuSuiheiYokoKajyu.Text = modShityuData.g_sshityukekkaCGS.SHXB.ToString("0.00")
        End If
    End Sub

#End Region

End Class
