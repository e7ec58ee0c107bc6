' Runs a Windows Forms screen where the user enters support-post conditions. The constructor
' builds the line-kind list, attaches focus handlers and sets CGS units; the Shown event fills the
' lookup tables and resets the inputs; button, menu and combo events then lead to the calculation,
' file, maintenance and navigation routines. When focus enters a field in a condition group box, a
' help text with its allowed range is written to rtxtMessage, and when a text box loses focus it
' is passed to CheckInputScope. The active unit system is held both by which radio button is
' checked and by the Boolean in each radio button's Tag. The post-type combo and the
' strength-check box together decide, through NtTowerItemEnableChange, which groups are enabled.
Imports PLCMessage.S008DblEndless
Imports Gslsn08.ModConvInput
Imports DblSakuCal

Partial Public Class FrmShityuuInput
    Inherits System.Windows.Forms.Form

    '笠木長さの不正入力チェックを行うため持っておく
    '笠木: 支持点間の不正入力チェックを行うため持っておく

#Region "メッセージエリア処理"

    '笠木の入力項目にカーソルが移動した時の表示処理
    Private Sub HelpKasagiCondition(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim Message As String = ""

        If sender.Equals(txtKasagiLength) Then '笠木：全長

            ' Stored before the help text is built, so it holds the total length as it stood when
            ' focus arrived in the field.
            Me.enterKasagiLenght = txtKasagiLength.Text

            Message = "　<<笠木の全長>>" & System.Environment.NewLine
            Message += System.Environment.NewLine
            Message += "　笠木の全長を入力" & System.Environment.NewLine
            Message += "　【入力可能範囲：60～700】"

        ElseIf sender.Equals(cmbKasagi) Then '笠木：種類

            Message = "　<<笠木の種類>>" & System.Environment.NewLine
            Message += System.Environment.NewLine
            Message += "　笠木の種類を選択" & System.Environment.NewLine
            Message += "　追加等は、「ツール」→" & System.Environment.NewLine
            Message += "　「笠木メンテナンス」より可能。"

        ElseIf sender.Equals(txtKasagiShijitenLength) Then '笠木：支持点間距離

            Me.enterKasagiShijitenLength = txtKasagiShijitenLength.Text

            Message = "　<<笠木の支持点間距離>>" & System.Environment.NewLine
            Message += System.Environment.NewLine
            Message += "　笠木の支持点間距離を入力" & System.Environment.NewLine

            ' The upper limit shown depends on the total length, so it cannot be given until that
            ' field holds text.
            If String.IsNullOrEmpty(txtKasagiLength.Text) Then
                Message += "　※笠木の全長を先に入力してください"
            Else
                ' The entered total length is inserted unchanged as the upper bound; for a total
                ' length of "500" the line reads 60～500.
                Message += "　【入力可能範囲：60～" & txtKasagiLength.Text & "】"
            End If



        ElseIf sender.Equals(txtShijikiSetPoint) Then

            Message = "　<<支持器の取付位置>>" & System.Environment.NewLine
            Message += System.Environment.NewLine
            Message += "　支持器の取付位置を入力" & System.Environment.NewLine

            ' The mounting-position range is derived from the support span, so the span must be
            ' filled in first.
            If String.IsNullOrEmpty(txtKasagiShijitenLength.Text) Then
                Message += "　※笠木の支持点間距離を先に入力してください"
            Else
                Dim minScope As Decimal = 20
                ' The upper bound keeps a 20 margin below the span; for a span of "300" it is 300
                ' − 20 = 280, so 20～280 is shown.
                Dim maxScope As Decimal = Decimal.Subtract(Convert.ToInt32(txtKasagiShijitenLength.Text), minScope)

                Message += "　" & String.Format("【入力可能範囲：{0}～{1}】", minScope.ToString, maxScope.ToString)
            End If


        End If

        ' Every branch builds the complete message, so assigning here replaces whatever text the
        ' previous field left.
        rtxtMessage.Text = Message

    End Sub

    '支柱（直通タワー用）の入力項目にカーソルが移動した時の表示処理
    Private Sub HelpNtTowerShityuCondition(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim Message As String = ""

        If sender.Equals(cmbShityuuType) Then

            Message = "　<<支柱の型>>" & System.Environment.NewLine
            Message += System.Environment.NewLine
            Message += "　支柱の型を選択" & System.Environment.NewLine
            Message += "　追加等は、「ツール」→" & System.Environment.NewLine
            Message += "　「NTタワーメンテナンス」より可能。"

        ElseIf sender.Equals(txtShityuuHeight) Then

            Message = "　<<支柱の高さ>>" & System.Environment.NewLine
            Message += System.Environment.NewLine
            Message += "　支柱の高さを入力" & System.Environment.NewLine
            Message += "　【入力可能範囲：1.0～30.0】"

        ElseIf sender.Equals(txtJyuhuuMenseki) Then

            Message = "　<<支柱の受風面積>>" & System.Environment.NewLine
            Message += System.Environment.NewLine
            Message += "　支柱1mあたりの受風面積(ルート方向)を入力" & System.Environment.NewLine
            Message += "　【入力可能範囲：0.001～1.000】"

        ElseIf sender.Equals(txtYokoJyuhuuMenseki) Then

            Message = "　<<支柱の横受風面積>>" & System.Environment.NewLine
            Message += System.Environment.NewLine
            Message += "　支柱1mあたりの横受風面積(ルート直角方向)を入力" & System.Environment.NewLine
            Message += "　【入力可能範囲：0.001～1.000】"

        ElseIf sender.Equals(txtSGWindPress) Then

            Message = "　<<作業時の支柱の風圧荷重>>" & System.Environment.NewLine
            Message += System.Environment.NewLine
            Message += "　作業時の支柱の風圧荷重を入力" & System.Environment.NewLine

            ' The wind-pressure range depends on the active unit system, so the same field shows
            ' 0.01～9.00 under SI and 1～900 under CGS.
            If Me.IsSiInput Then
                Message += "　【入力可能範囲：0.01～9.00】"
            Else
                Message += "　【入力可能範囲：1～900】"
            End If

        ElseIf sender.Equals(txtBFWindPress) Then

            Message = "　<<暴風時の支柱の風圧荷重>>" & System.Environment.NewLine
            Message += System.Environment.NewLine
            Message += "　暴風時の支柱の風圧荷重を入力" & System.Environment.NewLine

            If Me.IsSiInput Then

                Message += "　【入力可能範囲：0.01～9.00】"
            Else
                Message += "　【入力可能範囲：1～900】"
            End If

        ElseIf sender.Equals(txtShijikiWeight) Then

            Message = "　<<支持器(金車等金物)の重量>>" & System.Environment.NewLine
            Message += System.Environment.NewLine
            Message += "　支持器(金車等金物)の重量を入力" & System.Environment.NewLine
            Message += "　【入力可能範囲：10～500】"

        ElseIf sender.Equals(txtAShityuuKakudo) Then

            Message = "　<<A型支柱間の角度>>" & System.Environment.NewLine
            Message += System.Environment.NewLine
            Message += "　A型支柱間の角度を入力" & System.Environment.NewLine
            Message += "　【入力可能範囲：1～90】" & System.Environment.NewLine
            Message += "　参考値：26"

        End If

        rtxtMessage.Text = Message

    End Sub

    '支線の入力項目にカーソルが移動した時の表示処理
    Private Sub HelpShisenCondition(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim Message As String = ""

        If sender.Equals(txtShisenAnzenritsu) Then

            Message = "　<<支線の安全率>>" & System.Environment.NewLine
            Message += System.Environment.NewLine
            Message += "　支線の安全率を入力" & System.Environment.NewLine
            Message += "　【入力可能範囲：1.0～10.0】" & System.Environment.NewLine
            Message += "　参考値：3.5"

        ElseIf sender.Equals(cmbShisenVertical) Then

            Message = "　<<ルート方向の支線の種類>>" & System.Environment.NewLine
            Message += System.Environment.NewLine
            Message += "　ルート方向の支線を選択" & System.Environment.NewLine
            Message += "　追加等は、「ツール」→" & System.Environment.NewLine
            Message += "　「ワイヤ・ロープメンテナンス」より可能。"

        ElseIf sender.Equals(cmbShisenHorizontal) Then

            Message = "　<<ルート直角方向の支線の種類>>" & System.Environment.NewLine
            Message += System.Environment.NewLine
            Message += "　ルート直角方向の支線を選択" & System.Environment.NewLine
            Message += "　追加等は、「ツール」→" & System.Environment.NewLine
            Message += "　「ワイヤ・ロープメンテナンス」より可能。"

        ElseIf sender.Equals(txtShisenSetKakudoVertical) Then

            Message = "　<<ルート方向の支線取付角度>>" & System.Environment.NewLine
            Message += System.Environment.NewLine
            Message += "　ルート方向の支線取付角度を入力" & System.Environment.NewLine
            Message += "　【入力可能範囲：1.0～89.0】"

        ElseIf sender.Equals(txtShisenSetKakudoHorizontal) Then

            Message = "　<<ルート直角方向の支線取付角度>>" & System.Environment.NewLine
            Message += System.Environment.NewLine
            Message += "　ルート直角方向の支線取付角度を入力" & System.Environment.NewLine
            Message += "　【入力可能範囲：1.0～89.0】"

        ElseIf sender.Equals(cmbShisenHorMonShisenJyousuu) Then

            Message = "　<<ルート直角方向の暴風時の支線の条数>>" & System.Environment.NewLine
            Message += System.Environment.NewLine
            Message += "　ルート直角方向の暴風時の支線の条数を選択" & System.Environment.NewLine
            Message += "　　1条" & System.Environment.NewLine
            Message += "　　2条"

        End If

        rtxtMessage.Text = Message

    End Sub

#End Region

    '現在の入力単位にて、PDF出力時に出力する単位を決定するのに必要。
    '機能的にはSI単位系ならTrue
    Private Shadows ReadOnly Property IsSiInput() As Boolean
        Get
            Return rdoSi.Checked
        End Get
    End Property

    'フォームの読込中フラグ
    Private _IsFormLoading As Boolean = False

    '現在フォームの読込中かフラグを返すためのプロパティ
    Private ReadOnly Property IsFormLoading() As Boolean
        Get
            Return Me._IsFormLoading
        End Get
    End Property

#Region "重要処理"

#Region "初期起動処理"

    ''' <summary>
    ''' The steps must follow InitializeComponent, because each one works on controls and the
    ''' dataset created there; TaniSettings(False) therefore always starts the form in CGS.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
        CreateKindsOfLine() '種別項目の生成
        AddHelpMessageEvents()
        TaniSettings(False) '初期単位系の決定(デフォルトはCGS)
    End Sub

    '種別項目の生成
    Private Sub CreateKindsOfLine()
        With dsMainte.KindsOfLine.Rows
            .Add(New Object() {0, ""})
            .Add(New Object() {1, "A種"})
            .Add(New Object() {2, "B種"})
            .Add(New Object() {3, "C種"})
            .Add(New Object() {4, "G種"})
            .Add(New Object() {5, "特種"})
        End With
    End Sub

    '各入力項目にメッセージエリア表示用のイベントを追加する
    Private Sub AddHelpMessageEvents()

        '単位系
        For Each ctrl As Control In gpbInputTani.Controls
            ' Unit radio buttons react to mouse hover as well as focus, so their help appears
            ' before the user clicks.
            If TypeOf ctrl Is RadioButton Then
                AddHandler ctrl.Enter, AddressOf HelpTani
                AddHandler ctrl.MouseEnter, AddressOf HelpTani
            End If
        Next

        '計画諸元条件
        For Each ctrl As Control In gpbPlanCondition.Controls
            ' Labels and buttons are skipped, so only input controls change the help text.
            If TypeOf ctrl Is TextBox OrElse TypeOf ctrl Is ComboBox Then
                AddHandler ctrl.Enter, AddressOf HelpPlanCondition
            End If
        Next

        '支柱条件
        For Each ctrl As Control In gpbKajyuuShityuCondition.Controls
            If TypeOf ctrl Is TextBox OrElse TypeOf ctrl Is ComboBox Then
                AddHandler ctrl.Enter, AddressOf HelpKajyuuShityuCondition
            End If
        Next

        '直通タワーの強度検討
        AddHandler ckbNtTowerKyoudKentou.Enter, AddressOf HelpNtTowerKyoudKentou
        AddHandler ckbNtTowerKyoudKentou.MouseEnter, AddressOf HelpNtTowerKyoudKentou

        '笠木
        For Each ctrl As Control In gpbKasagiCondition.Controls
            If TypeOf ctrl Is TextBox OrElse TypeOf ctrl Is ComboBox Then
                AddHandler ctrl.Enter, AddressOf HelpKasagiCondition
            End If
        Next

        '支柱（直通タワー用）
        For Each ctrl As Control In gpbNtTowerShityuCondition1.Controls
            If TypeOf ctrl Is TextBox OrElse TypeOf ctrl Is ComboBox Then
                AddHandler ctrl.Enter, AddressOf HelpNtTowerShityuCondition
            End If
        Next

        For Each ctrl As Control In gpbNtTowerShityuCondition2.Controls
            If TypeOf ctrl Is TextBox OrElse TypeOf ctrl Is ComboBox Then
                AddHandler ctrl.Enter, AddressOf HelpNtTowerShityuCondition
            End If
        Next

        '支線
        For Each ctrl As Control In gpbShisenCondition.Controls
            If TypeOf ctrl Is TextBox OrElse TypeOf ctrl Is ComboBox Then
                AddHandler ctrl.Enter, AddressOf HelpShisenCondition
            End If
        Next

    End Sub

    '×ボタンで閉じられた時はメインメニューを閉じる
    <DebuggerStepThrough()> _
    Protected Overrides Sub WndProc(ByRef m As System.Windows.Forms.Message)
        ' When the close command comes from the title bar, the open FrmMenu is found and closed,
        ' and the method returns without passing the message on, so the base close handling for
        ' this form does not run here.
        Select Case m.Msg
            Case WM_SYSCOMMAND
                If m.WParam.ToInt32() = SC_CLOSE Then
                    For Each frm As Form In Application.OpenForms
                        If TypeOf frm Is FrmMenu Then
                            frm.Close()
                            Exit Sub
                        End If
                    Next
                End If
            ' WM_CLOSE has no special handling and reaches the base class like any other message.
            Case &H10 'WM_CLOSE
        End Select
        ' Reached for every message except a close command handled in the loop above; if no
        ' FrmMenu is open, the close command also arrives here.
        MyBase.WndProc(m)
    End Sub

    Private Sub FrmShityuInput_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Setting SelectedIndex below raises the combo change events, and this flag marks that
        ' they happen during loading.
        Me._IsFormLoading = True

        'コンボの選択
        Me.cmbShityuSyubetsu.SelectedIndex = 0
        Me.cmbShisenHorMonShisenJyousuu.SelectedIndex = 0

        'アイコン設定
        If Me.Owner IsNot Nothing Then
            Me.Icon = Me.Owner.Icon
        End If

        Me._IsFormLoading = False

    End Sub

    Private Sub FrmShityuInput_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown

        ' The lookup tables are filled before ClearAllControlInputData, so the combos it resets
        ' already hold their rows.
        taWireData.FillCust(dsMainte.WireData)
        taMaterial.Fill(dsMainte.Material)

        taKasagi.FillCust(dsMainte.Kasagi)
        taNTTower.FillCust(dsMainte.NTTower)

        '画面を初期状態に設定 (一覧は先頭を選ぶ)
        Me.ClearAllControlInputData()

    End Sub

    Private Sub FrmShityuuInput_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        ' Runs each time the form becomes visible again, so the name stays current after returning
        ' from another screen; it requires at least one row in the 索道名 table.
        If Me.Visible Then
            Me.lblSakudouName.Text = DS.Tables("索道名").Rows(0)("索道名").ToString
        End If
    End Sub

#End Region

#End Region

#Region "ボタン・チェックボタン動作"

    '次に入力する項目へフォーカスを動かす
    Private Sub FrmShityuInput_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Enter Then
            Dim isDataGridView As Boolean = False
            ' Grids and grid combo editors keep their own Enter handling, so focus is not moved
            ' away from them.
            If TypeOf Me.ActiveControl Is Gslsn08.Win.Forms.DataGridView_Cust OrElse TypeOf Me.ActiveControl Is DataGridViewComboBoxEditingControl Then
                isDataGridView = True
            End If

            If Not isDataGridView Then
                Dim forward As Boolean = True
                ' Only Shift on its own reverses the direction; Shift combined with another
                ' modifier still moves forward.
                If e.Modifiers = Keys.Shift Then forward = False

                Me.SelectNextControl(Me.ActiveControl, forward, True, True, True)
            End If

        End If
    End Sub

    '笠木・節点詳細表示ボタンクリック時
    Private Sub btnKasagiSankouzuOpen_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
    btnKasagiSankouzuOpen.Click, _
    btnAShityuuSankouzuOpen.Click, _
    btnMonShisenSankouzuOpen.Click
        If sender.Equals(btnKasagiSankouzuOpen) Then

            ' Each reference-diagram window is kept as a single instance: if the shared reference
            ' is Nothing a new window is created and shown as owned by this form, otherwise the
            ' existing one is brought to the front.
            Dim FrmKasagiSankouzu As FrmKasagiSankouzu = DoubleEndlessMethodCarrierSakudou.FrmKasagiSankouzu.IstFrmKasagiSankouzu
            If FrmKasagiSankouzu Is Nothing Then
                FrmKasagiSankouzu = New FrmKasagiSankouzu
                FrmKasagiSankouzu.Show(Me)
            Else
                FrmKasagiSankouzu.Activate()
            End If

        ElseIf sender.Equals(btnAShityuuSankouzuOpen) Then

            Dim FrmSankouzu As FrmAShityuuSankouzu = DoubleEndlessMethodCarrierSakudou.FrmAShityuuSankouzu.IstFrmAShityuuSankouzu
            If FrmSankouzu Is Nothing Then
                FrmSankouzu = New FrmAShityuuSankouzu
                FrmSankouzu.Show(Me)
            Else
                FrmSankouzu.Activate()
            End If

        ElseIf sender.Equals(btnMonShisenSankouzuOpen) Then

            Dim FrmShisenSankouzu As FrmShisenSankouzu = DoubleEndlessMethodCarrierSakudou.FrmShisenSankouzu.IstFrmShisenSankouzu
            If FrmShisenSankouzu Is Nothing Then
                FrmShisenSankouzu = New FrmShisenSankouzu
                FrmShisenSankouzu.Show(Me)
            Else
                FrmShisenSankouzu.Activate()
            End If

        End If


    End Sub

    '前の画面に戻る・メインメニューに戻る・計算する
    Private Sub Button_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
    btnGoBackToPreForm.Click, _
    btnGoBackToMainmenu.Click, _
    btnCalc.Click

        ' Runs for all three buttons, so the reference-diagram windows are closed before
        ' navigating away or calculating.
        CloseFormSankouzu()

        ' Going back clears every input and shows the owner, so this path needs the form to have
        ' been shown with an Owner.
        If sender.Equals(btnGoBackToPreForm) Then
            ClearAllControlInputData()
            Me.Owner.Show()
            Me.Hide()
        ElseIf sender.Equals(btnGoBackToMainmenu) Then
            ' Answering No to the confirmation cancels the return and leaves the inputs untouched.
            If MSG_MainMenuRe() = Windows.Forms.DialogResult.No Then
                Exit Sub
            Else
                ' The main menu form is created only when the shared reference is empty.
                If FrmMenu1 Is Nothing Then
                    FrmMenu1 = New FrmMenu
                End If
                ClearAllControlInputData()
                Me.Hide()
                FrmMenu1.Show()
            End If
        ElseIf sender.Equals(btnCalc) Then
            CalcStart()
        End If

    End Sub

    Private Sub btnFile_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnFileSave.Click, btnFileOpen.Click
        If sender.Equals(btnFileOpen) Then
            '開く
            OpenFile()
        ElseIf sender.Equals(btnFileSave) Then
            '保存
            SaveFile()
        End If
    End Sub

#End Region

#Region "コンボボックス・チェックボックス動作"

    '直通タワーの共通仕様を拾ってくるかを判断するチェックボックス
    Private Sub ckbNtTowerKyoudKentou_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ckbNtTowerKyoudKentou.CheckedChanged
        ' The strength-check box and the post-type combo both call the same routine, so the
        ' enabled state always reflects both of them.
        NtTowerItemEnableChange()
    End Sub

    '笠木・支柱・支線のコンボボックス上でキー入力及び貼り付け動作を無効とする
    Private Sub cmbPowerLine_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbShisenHorizontal.KeyDown, cmbShisenVertical.KeyDown, cmbKasagi.KeyDown, cmbShityuuType.KeyDown
        ' Delete produces no KeyPress, so it has to be blocked here; KeyPress below blocks every
        ' typed character.
        If e.KeyCode = Keys.Delete Then
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Marking every key press as handled stops typing in these combos, so only list selection can
    ''' change them.
    ''' </summary>
    Private Sub cmbPowerLine_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles cmbShisenHorizontal.KeyPress, cmbShisenVertical.KeyPress, cmbKasagi.KeyPress, cmbShityuuType.KeyPress
        e.Handled = True
    End Sub

    '支柱種別の変更時にフレームの有効化・無効化を切り替える
    Private Sub cmbShityuSyubetsu_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbShityuSyubetsu.SelectedIndexChanged
        NtTowerItemEnableChange()
    End Sub

    '笠木で未登録の笠木型を入力している場合には▼が消えるように修正
    Private Sub cmbKasagi_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbKasagi.SelectedIndexChanged
        ' An index of −1 means the text matches no list item; DropDown style can still show such
        ' text, and DropDownList is restored once a registered item is selected.
        Dim SelectedIndex As Integer = Me.cmbKasagi.SelectedIndex
        If SelectedIndex = -1 Then
            Me.cmbKasagi.DropDownStyle = ComboBoxStyle.DropDown
        ElseIf SelectedIndex >= 0 Then
            Me.cmbKasagi.DropDownStyle = ComboBoxStyle.DropDownList
        End If
    End Sub

    '支柱で未登録の支柱型を入力している場合には▼が消えるように修正
    Private Sub cmbShityuType_SelectedIndexChanged(ByVal sener As Object, ByVal e As System.EventArgs) Handles cmbShityuuType.SelectedIndexChanged
        ' Same rule as the crossarm combo: −1 switches to DropDown style and any valid index
        ' switches back to DropDownList.
        Dim SelectedIndex As Integer = Me.cmbShityuuType.SelectedIndex
        If SelectedIndex = -1 Then
            Me.cmbShityuuType.DropDownStyle = ComboBoxStyle.DropDown
        ElseIf SelectedIndex >= 0 Then
            Me.cmbShityuuType.DropDownStyle = ComboBoxStyle.DropDownList
        End If
    End Sub

    '支線の型が登録済みのものならば▼が消えるように修正する。
    Private Sub cmbShisen_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbShisenVertical.SelectedIndexChanged, cmbShisenHorizontal.SelectedIndexChanged
        ' Serves both guy-wire combos, so the combo whose index changed is taken from sender.
        Dim FocusCmb As ComboBox = DirectCast(sender, ComboBox)
        Dim SelectedIndex As Integer = FocusCmb.SelectedIndex
        If SelectedIndex = -1 Then
            FocusCmb.DropDownStyle = ComboBoxStyle.DropDown
        ElseIf SelectedIndex >= 0 Then
            FocusCmb.DropDownStyle = ComboBoxStyle.DropDownList
        End If
    End Sub

    '単位系の切り替え
    Private Sub rdoTani_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles rdoCgs.Click, rdoSi.Click

        ' Tag is True on the radio button whose unit system is already applied, so clicking the
        ' active button does nothing.
        Dim rdoCheckedBefore As RadioButton = CType(sender, RadioButton)
        If rdoCheckedBefore Is rdoSi AndAlso Not Convert.ToBoolean(rdoCheckedBefore.Tag) Then
            ' During loading the change is applied without asking; otherwise TaniTrans asks for
            ' confirmation first.
            TaniTrans(TANI_SI, Not IsFormLoading)
        ElseIf rdoCheckedBefore Is rdoCgs AndAlso Not Convert.ToBoolean(rdoCheckedBefore.Tag) Then
            TaniTrans(TANI_CGS, Not IsFormLoading)
        End If

    End Sub

#End Region

#Region "タスクバー・ツールバーボタン動作"

#Region "ファイル"
    ''' <summary>
    ''' The menu items run the matching button's Click handler, so the two paths cannot drift apart.
    ''' </summary>
    Private Sub tsmFileItems_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsmGoBackToPreForm.Click, tsmGoBackToMainmenu.Click, tsmCalc.Click
        If sender.Equals(tsmCalc) Then
            btnCalc.PerformClick()
        ElseIf sender.Equals(tsmGoBackToPreForm) Then
            btnGoBackToPreForm.PerformClick()
        ElseIf sender.Equals(tsmGoBackToMainmenu) Then
            btnGoBackToMainmenu.PerformClick()
        End If
    End Sub
#End Region

#Region "編集"
    Private Sub tsmEditItems_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsmAllInputClear.Click, tsmStrCut.Click, tsmStrCopy.Click, tsmStrPaste.Click

        ' Clearing all inputs requires Yes in the confirmation dialog.
        If sender.Equals(tsmAllInputClear) Then
            If MSG_AllClear() = Windows.Forms.DialogResult.Yes Then
                ClearAllControlInputData()
            End If
        ElseIf sender Is tsmStrCut Then
            ' Cut, copy and paste act only when a text box has focus; for any other active
            ' control, a combo included, they do nothing.
            If TypeOf Me.ActiveControl Is TextBox Then
                DirectCast(Me.ActiveControl, TextBox).Cut()
            End If
        ElseIf sender Is tsmStrCopy Then
            If TypeOf Me.ActiveControl Is TextBox Then
                DirectCast(Me.ActiveControl, TextBox).Copy()
            End If
        ElseIf sender Is tsmStrPaste Then
            If TypeOf Me.ActiveControl Is TextBox Then
                DirectCast(Me.ActiveControl, TextBox).Paste()
            End If
        End If

    End Sub
#End Region

#Region "ツール"
    Private Sub tsmToolsItems_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsmKasagiMainte.Click, tsmNtTowerMainte.Click, tsmWireRopeMainte.Click, tsmTaniTrans.Click

        ' The branch depends on which unit name appears in the caption that TaniSettings last
        ' wrote to this item; SI is tested first.
        If sender Is tsmTaniTrans Then
            If tsmTaniTrans.Text.Contains(TANI_SI) Then
                TaniTrans(TANI_SI, True)
            ElseIf tsmTaniTrans.Text.Contains(TANI_CGS) Then
                TaniTrans(TANI_CGS, True)
            End If
        ElseIf sender Is tsmKasagiMainte Then
            DataMainteKasagi()
        ElseIf sender Is tsmNtTowerMainte Then
            DataMainteNtTower()
        ElseIf sender Is tsmWireRopeMainte Then
            DataMainteWireRope()
        End If

    End Sub
#End Region

#Region "ヘルプ"
    Private Sub tsmHelpItems_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsmVersion.Click
        ' Using disposes the dialog once its modal display ends.
        Using FrmVersion As dlgVersion = New dlgVersion()
            FrmVersion.ShowDialog(Me)
        End Using
    End Sub
#End Region

#End Region

#Region "不正入力チェック"

    '計画諸元条件フレーム内の入力項目にカーソルが移る際に不正入力チェックを行うが
    '離れる前に不正入力がないかを最終チェックする。
    Private Sub txtPlanCondition_Leave(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles txtLongShijitenSa.Leave, _
    txtShortShijitenSa.Leave, _
    txtShortSpanLength.Leave, _
    txtLongSpanLength.Leave, _
    txtSuiheiKakudo.Leave

        ' Every control this handler is attached to is a TextBox, so the cast matches; the
        ' checking itself is done by CheckInputScope.
        Dim txt As TextBox = DirectCast(sender, TextBox)
        CheckInputScope(txt)

    End Sub

    '数上通過する歩廊の存在する支柱条件フレーム内の入力項目にカーソルが移る際に不正入力チェックを行うが
    '離れる前に不正入力がないかを最終チェックする。
    Private Sub KajyuuShityuCondition_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtShityuNo.Leave
        ' Only txtShityuNo is attached, and its text is checked through the same CheckInputScope
        ' as the other fields.
        Dim txt As TextBox = DirectCast(sender, TextBox)
        CheckInputScope(txt)
    End Sub

    '笠木内の入力項目にカーソルが移る際に不正入力チェックを行うが
    '離れる前に不正入力がないかを最終チェックする。
    Private Sub KasagiCondition_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtKasagiLength.Leave, txtKasagiShijitenLength.Leave, txtShijikiSetPoint.Leave

        ' Covers the total length, the support span and the mounting position, whose help texts
        ' above depend on one another.
        Dim txt As TextBox = DirectCast(sender, TextBox)
        CheckInputScope(txt)

    End Sub

    '直通タワー用の支柱の入力項目にカーソルが移る際に不正入力チェックを行うが
    '離れる前に不正入力がないかを最終チェックする。
    Private Sub KyoudoShityuCondition_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
    txtShityuuHeight.Leave, _
    txtJyuhuuMenseki.Leave, _
    txtYokoJyuhuuMenseki.Leave, _
    txtBFWindPress.Leave, _
    txtSGWindPress.Leave, _
    txtAShityuuKakudo.Leave, _
    txtShijikiWeight.Leave

        ' Each post field is checked on leaving; the wind-pressure limits depend on the unit
        ' system chosen at that time.
        Dim txt As TextBox = DirectCast(sender, TextBox)
        CheckInputScope(txt)

    End Sub

    '直通タワー用の支線の入力項目にカーソルが移る際に不正入力チェックを行うが
    '離れる前に不正入力がないかを最終チェックする。
    Private Sub KyoudoShisenCondition_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtShisenAnzenritsu.Leave, txtShisenSetKakudoVertical.Leave, txtShisenSetKakudoHorizontal.Leave

        ' Checks the safety factor and both guy-wire mounting angles when focus leaves them.
        Dim txt As TextBox = DirectCast(sender, TextBox)
        CheckInputScope(txt)

    End Sub

#End Region

#Region "共通処理"

    '単位変換作業
    Private Sub TaniTrans(ByVal msg As String, Optional ByVal dlg As Boolean = True)
        ' Yes is the default, so a call with dlg False applies the change straight away.
        Dim Result As DialogResult = Windows.Forms.DialogResult.Yes

        ' With dlg True, the answer to the confirmation dialog decides what happens next.
        If dlg Then Result = PLCMessage.Share.MSG_TaniChanging(msg)

        If Result = Windows.Forms.DialogResult.Yes Then
            If msg = TANI_SI Then
                TaniSettings(True)
            ElseIf msg = TANI_CGS Then
                TaniSettings(False)
            End If
        ElseIf Result = Windows.Forms.DialogResult.No Then

            ' On No, a radio button that the click had just checked is turned off again by
            ' checking the other one; Tag False shows that the requested system was not active.
            ' Setting Checked in code does not raise Click, so this does not call back into
            ' rdoTani_Click.
            If msg = TANI_SI Then
                If Convert.ToBoolean(rdoSi.Tag) = False Then
                    rdoCgs.Checked = True
                End If
            ElseIf msg = TANI_CGS Then
                If Convert.ToBoolean(rdoCgs.Tag) = False Then
                    rdoSi.Checked = True
                End If
            End If
        End If
    End Sub

    '単位系によるラベル名の変更設定
    Private Sub TaniSettings(ByVal siTani As Boolean)

        ' Wind-pressure values differ between the two unit systems, so both boxes are emptied
        ' whenever a unit system is applied.
        Me.txtSGWindPress.Clear()
        Me.txtBFWindPress.Clear()

        ' The two Tags are always set to opposite values, so exactly one radio button is marked as
        ' the active system; the menu caption names the system to switch to.
        If siTani Then
            Me.tsmTaniTrans.Text = "CGS単位系 [ kgf ]に切替"
            Me.rdoSi.Checked = True
            Me.rdoSi.Tag = True
            Me.rdoCgs.Tag = False
            Me.lblSGWindPressTani.Text = "[ kN/m²]"
            Me.lblBFWindPressTani.Text = "[ kN/m²]"
        Else
            Me.tsmTaniTrans.Text = "SI単位系 [ kN ]に切替"
            Me.rdoCgs.Checked = True
            Me.rdoSi.Tag = False
            Me.rdoCgs.Tag = True
            Me.lblSGWindPressTani.Text = "[kgf/m²]"
            Me.lblBFWindPressTani.Text = "[kgf/m²]"
        End If

    End Sub

    '支柱の種別によってフレームの有効化・無効化を切り替える
    Private Sub NtTowerItemEnableChange()
        ' An index outside 0 to 2, such as −1, matches no case and leaves every control as it was.
        Select Case Me.cmbShityuSyubetsu.SelectedIndex
            Case 0 'A型支柱

                ' The crossarm group is disabled for the A type whatever the strength-check box
                ' says.
                Me.gpbKasagiCondition.Enabled = False

                ' These groups are enabled only when the strength-check box is checked; the field
                ' states set below still apply inside a disabled group once it is enabled.
                Me.gpbNtTowerShityuCondition1.Enabled = If(Me.ckbNtTowerKyoudKentou.Checked, True, False)
                Me.gpbNtTowerShityuCondition2.Enabled = If(Me.ckbNtTowerKyoudKentou.Checked, True, False)
                Me.gpbShisenCondition.Enabled = If(Me.ckbNtTowerKyoudKentou.Checked, True, False)

                Me.txtAShityuuKakudo.Enabled = True
                Me.txtShisenSetKakudoVertical.Enabled = False
                Me.cmbShisenHorizontal.Enabled = False
                Me.txtShisenSetKakudoHorizontal.Enabled = False
                Me.cmbShisenHorMonShisenJyousuu.Enabled = False

                Me.btnAShityuuSankouzuOpen.Enabled = True
                Me.btnMonShisenSankouzuOpen.Enabled = False
            Case 1 'B型支柱

                ' For the B type, the crossarm, post and guy-wire groups follow the strength-check
                ' box; if it is unchecked, all four groups are disabled.
                Me.gpbKasagiCondition.Enabled = If(Me.ckbNtTowerKyoudKentou.Checked, True, False)

                Me.gpbNtTowerShityuCondition1.Enabled = If(Me.ckbNtTowerKyoudKentou.Checked, True, False)
                Me.gpbNtTowerShityuCondition2.Enabled = If(Me.ckbNtTowerKyoudKentou.Checked, True, False)
                Me.gpbShisenCondition.Enabled = If(Me.ckbNtTowerKyoudKentou.Checked, True, False)

                ' The B type uses guy wires in both directions rather than the A-frame angle, so
                ' the horizontal-direction guy-wire fields are enabled.
                Me.txtAShityuuKakudo.Enabled = False
                Me.txtShisenSetKakudoVertical.Enabled = True
                Me.cmbShisenHorizontal.Enabled = True
                Me.txtShisenSetKakudoHorizontal.Enabled = True
                Me.cmbShisenHorMonShisenJyousuu.Enabled = True

                Me.btnAShityuuSankouzuOpen.Enabled = False
                Me.btnMonShisenSankouzuOpen.Enabled = True
            Case 2 'C型支柱

                Me.gpbKasagiCondition.Enabled = If(Me.ckbNtTowerKyoudKentou.Checked, True, False)

                Me.gpbNtTowerShityuCondition1.Enabled = If(Me.ckbNtTowerKyoudKentou.Checked, True, False)
                Me.gpbNtTowerShityuCondition2.Enabled = If(Me.ckbNtTowerKyoudKentou.Checked, True, False)
                Me.gpbShisenCondition.Enabled = If(Me.ckbNtTowerKyoudKentou.Checked, True, False)

                ' The C type matches the B type except that the route-direction guy-wire angle is
                ' disabled.
                Me.txtAShityuuKakudo.Enabled = False
                Me.txtShisenSetKakudoVertical.Enabled = False
                Me.cmbShisenHorizontal.Enabled = True
                Me.txtShisenSetKakudoHorizontal.Enabled = True
                Me.cmbShisenHorMonShisenJyousuu.Enabled = True

                Me.btnAShityuuSankouzuOpen.Enabled = False
                Me.btnMonShisenSankouzuOpen.Enabled = True

        End Select


    End Sub

#End Region

End Class
