Imports Gslsn08.Win.Forms
Imports MSG = PLCMessage

Partial Public Class FrmWireSakuRikakuJoken

#Region "入力の消去・設定の保存"

    ''' <summary>設定の保存で保存する入力 (設計条件と安全率)。この順に保存する</summary>
    Private Function SettingControls() As Control()
        ' This order is the storage format: values are saved tab-joined in this order and read
        ' back by index. Reordering or inserting mid-list shifts saved values into the wrong
        ' boxes. The 20 debug values in Button1_Click follow the same order.
        Return New Control() {txtS, txtI, txtN, txtP1, txtP2, txtP3, txtht, txth, txtL0, txtt, txtAr, txtAh, txtuv, cmbAh, txtv, txtη, _
                              SyusakuAnzen, OukouAnzen, MakiageAnzen, NiageAnzen}
    End Function

    ''' <summary>入力をすべて消去する</summary>
    Public Sub ControlValueClear()
        txtSakudoumei.Text = ""
        For Each ctrl As Control In SettingControls()
            ctrl.Text = ""
        Next
        ' 離隔検討径間数は索道の径間数から作り直すので項目ごと消す
        cmbRikakuKeikan.Items.Clear()
        ' The selection and the text are both reset, so nothing stays displayed in these boxes.
        For Each cmb As ComboBox In New ComboBox() {cmbKeikan, cmbRikakuKeikan, cmbAh, cmbWireSyu, cmbWireYoko, cmbWireMaki, cmbWireNi}
            cmb.SelectedIndex = -1
            cmb.Text = ""
        Next
        ' Only the two condition grids lose their rows. The wire grids keep theirs and only their
        ' cells are emptied, because KeisanInputCheck and TaniChange read Rows(0) of those grids.
        DataGridView1.RowCount = 0
        DataGridView2.RowCount = 0
        For Each dgv As DataGridView In New DataGridView() {DataGridView_Syu, DataGridView_Yoko, DataGridView_Maki, DataGridView_Ni}
            For Each row As DataGridViewRow In dgv.Rows
                For Each cell As DataGridViewCell In row.Cells
                    cell.Value = Nothing
                Next
            Next
        Next
        '登録データのワイヤ
        TourokuWire = New DataTable
    End Sub

    ''' <summary>保存した設定 (単位、自動保存、設計条件と安全率) を読み込む</summary>
    Private Sub LoadSetting()
        tsmAutoSaveSetting.Checked = My.Settings.tsmAutoSaveSetting
        ' The saved unit is applied before the values are restored.
        TaniChange(My.Settings.tsmTaniTrans)

        ' An empty setting leaves the current inputs unchanged.
        If My.Settings.WireSetting = "" Then Exit Sub
        Dim values() As String = My.Settings.WireSetting.Split(ControlChars.Tab)
        Dim ctrls() As Control = SettingControls()
        ' Math.Min tolerates a saved string with a different field count: 18 saved values fill the
        ' first 18 controls and leave the rest alone.
        For i As Integer = 0 To Math.Min(values.Length, ctrls.Length) - 1
            ctrls(i).Text = values(i)
        Next
    End Sub

    ''' <summary>設定を保存する</summary>
    ''' <param name="save">True: 入力も保存する　False: 自動保存の設定だけを保存する</param>
    Private Sub SaveSetting(ByVal save As Boolean)
        My.Settings.tsmAutoSaveSetting = tsmAutoSaveSetting.Checked
        If save Then
            ' Tab is the separator, so the saved texts must not contain tabs.
            My.Settings.WireSetting = String.Join(ControlChars.Tab, SettingControls().Select(Function(c) c.Text))
        End If
        ' Also persists tsmTaniTrans, which TaniChange writes to My.Settings.
        My.Settings.Save()
    End Sub

#End Region

#Region "計算・画面移動"

    ''' <summary>
    ''' メインメニューへ (Tag 0)、計算 (Tag 2: btnNext・計算開始)、前へ (Tag 3)
    ''' </summary>
    Private Sub btnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMenu.Click, btnNext.Click, tsmCalc.Click, btnPre.Click
        ' Tag is read late-bound and compared to integers. A tag matching no case does nothing.
        Select Case sender.tag
            Case 0
                If MSG.S008DblEndless.MSG_MainMenuRe() = Windows.Forms.DialogResult.No Then Exit Sub
                ' The menu form is created once and reused.
                If FrmMenu1 Is Nothing Then FrmMenu1 = New FrmMenu
                Me.Hide()
                FrmMenu1.Show()
            Case 2
                WireKeisan()
            Case 3
                Me.Hide()
                ' Requires that this form was shown with an owner.
                Me.Owner.Show()
        End Select
    End Sub

    Private Sub tsmExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmExit.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' 入力をチェックしてワイヤ及び離隔の計算を行い、戻り値の結果画面を表示する
    ''' </summary>
    Private Sub WireKeisan()
        Dim strMsg As String = ""
        Dim rc As Integer
        Dim frmKekka As Form

        '編集中のセルを確定する (範囲外は CellValidating が戻す)
        For Each dgv As DataGridView In New DataGridView() {DataGridView1, DataGridView2, DataGridView_Syu, DataGridView_Yoko, DataGridView_Maki, DataGridView_Ni}
            ' EndEdit returns False when validation cancels the edit, and the calculation then
            ' stops.
            If Not dgv.EndEdit() Then Exit Sub
        Next
        ' OrElse runs CheckTextNULL only after KeisanInputCheck passes, so only one message
        ' appears at a time.
        If Not KeisanInputCheck() OrElse Not CheckTextNULL() Then Exit Sub

        DSset()
        DataSave()
        WireInputData()
        SekkeiDataSave()
        ' rc 1 to 5 select a failure screen for one wire or the clearance, 6 means every check
        ' passed, and any other value is an error described in strMsg.
        rc = WireKeisanKekka(strMsg)
        ' The completion flag is set to True only for rc 6.
        PINF_setCalcFin(calcType.WIRE, rc = 6)

        Select Case rc
            Case 1 '主索
                ' Each run creates a new result form and stores it in its shared variable.
                SyuKekka1 = New FrmWireSyusakuKekka
                SyuKekka1.FrmWireSyusakuKekkaLoad()
                SyuKekka1.TaniHenkan()
                frmKekka = SyuKekka1
            Case 2 '離隔
                SyougaiKekka1 = New frmWireRikakuKekkaNotOK
                SyougaiKekka1.SetDispData()
                frmKekka = SyougaiKekka1
            Case 3 '横行索
                YokoKekka1 = New frmWireOkosakuKekka
                YokoKekka1.frmWireOkosakuKekkaLoad()
                YokoKekka1.TaniHenkan()
                frmKekka = YokoKekka1
            Case 4 '荷上索
                NiKekka1 = New frmWireNisakuKekka
                NiKekka1.frmWireNisakuKekkaLoad()
                NiKekka1.TaniHenkan()
                frmKekka = NiKekka1
            Case 5 '巻上索
                MakiKekka1 = New FrmWireMakisakuKekka
                MakiKekka1.FrmWireMakisakuKekkaLoad()
                MakiKekka1.TaniHenkan()
                frmKekka = MakiKekka1
            Case 6 '全てOK
                FrmWireKekka1 = New FrmZensakuKekkaOK
                FrmWireKekka1.TaniServe(rdoKgf.Checked)
                FrmWireKekka1.FrmZensakukekkaOKLoad()
                FrmWireKekka1.FrmSyougaiRikakuKentouKekkaLoad()
                frmKekka = FrmWireKekka1
            Case Else '計算を続行できない
                ' On error the form stays on screen and no result form is shown.
                MessageBoxCust.Show(strMsg, "計算エラー", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Exit Sub
        End Select

        ' The result form is owned by this form, and this form is then hidden.
        frmKekka.Show(Me)
        Me.Hide()
    End Sub

    ''' <summary>
    ''' 径間、離隔条件、ワイヤの未入力チェック (設計条件は CheckTextNULL)
    ''' </summary>
    Private Function KeisanInputCheck() As Boolean
        ' The first empty combo box is reported and receives the focus.
        For Each cmb As ComboBox In New ComboBox() {cmbKeikan, cmbRikakuKeikan}
            If cmb.Text = "" Then
                MSG.S008DblEndless.MSG_InputCheck(cmb)
                cmb.Focus()
                Return False
            End If
        Next

        '索道縦断条件と離隔条件の表
        Dim dgvs() As DataGridView = {DataGridView1, DataGridView2}
        ' Each names list is indexed by column index, so the grids must have 3 and 4 columns. The
        ' message shows a 1-based row number: Index 0 becomes "(1行目)".
        Dim names()() As String = {New String() {"索道径間 No", "径間長 L", "支持点高低差"}, New String() {"検討径間 No", "ℓ1", "h1", "h2"}}
        For i As Integer = 0 To 1
            For Each row As DataGridViewRow In dgvs(i).Rows
                For Each cell As DataGridViewCell In row.Cells
                    ' Convert.ToString turns Nothing and DBNull into "", so both count as missing.
                    If Convert.ToString(cell.Value) = "" Then
                        MSG.Share.MSG_NoInput(names(i)(cell.ColumnIndex) & " (" & (row.Index + 1) & "行目)")
                        dgvs(i).Focus()
                        dgvs(i).CurrentCell = cell
                        Return False
                    End If
                Next
            Next
        Next

        'ワイヤロープと弾性係数
        Dim cmbs() As ComboBox = {cmbWireSyu, cmbWireYoko, cmbWireMaki, cmbWireNi}
        dgvs = New DataGridView() {DataGridView_Syu, DataGridView_Yoko, DataGridView_Maki, DataGridView_Ni}
        For i As Integer = 0 To 3
            If cmbs(i).Text = "" Then
                MSG.S008DblEndless.MSG_InputCheck(cmbs(i))
                cmbs(i).Focus()
                Return False
            End If
            ' Column 4 of row 0 holds the modulus, so every wire grid must have at least one row
            ' here.
            If Convert.ToString(dgvs(i).Rows(0).Cells(4).Value) = "" Then
                ' The combo box's Tag supplies the wire name in the message.
                MSG.Share.MSG_NoInput(cmbs(i).Tag & "の弾性係数")
                dgvs(i).Focus()
                dgvs(i).CurrentCell = dgvs(i).Rows(0).Cells(4)
                Return False
            End If
        Next
        Return True
    End Function

#End Region

#Region "編集"

    Private Sub tsmAllInputClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmAllInputClear.Click
        If MSG.S008DblEndless.MSG_AllClear() = Windows.Forms.DialogResult.Yes Then
            ControlValueClear()
        End If
    End Sub

    ''' <summary>切り取り・コピー・貼り付け (入力中のテキストボックスまたはセル)</summary>
    Private Sub tsmStrCut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmStrCut.Click, tsmStrCopy.Click, tsmStrPaste.Click
        ' A grid's editing control is used only while a cell is being edited. Otherwise, and for
        ' non-text controls such as combo boxes, nothing happens.
        Dim txt As TextBoxBase = TryCast(Me.ActiveControl, TextBoxBase)
        If TypeOf Me.ActiveControl Is DataGridView Then
            txt = TryCast(DirectCast(Me.ActiveControl, DataGridView).EditingControl, TextBoxBase)
        End If
        If txt Is Nothing Then Exit Sub

        If sender Is tsmStrCut Then
            txt.Cut()
        ElseIf sender Is tsmStrCopy Then
            txt.Copy()
        Else
            txt.Paste()
        End If
    End Sub

#End Region

#Region "単位の切替"

    Private Sub rdoKgf_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoKgf.Click, rdoKn.Click
        ' Both radio buttons share this handler; rdoKn.Checked already shows the clicked choice.
        TaniChange(rdoKn.Checked)
    End Sub

    ''' <summary>[kgf]⇒[kN] (メニューの文字が切替先の単位を示す)</summary>
    Private Sub tsmTaniTrans_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmTaniTrans.Click
        ' The menu text "[kgf] ⇒ [kN]" ends with "[kN]", so choosing it asks for SI.
        TaniChange(tsmTaniTrans.Text.EndsWith("[kN]"))
    End Sub

    ''' <summary>
    ''' 入力単位を切り替え、ワイヤの切断荷重と弾性係数をその単位で表示し直す
    ''' </summary>
    ''' <param name="kn">True: SI単位系 [kN]　False: CGS単位系 [kgf]</param>
    Private Sub TaniChange(ByVal kn As Boolean)
        ' The flag blocks re-entry while the switch is in progress.
        If _FlagTaniChangeing Then Exit Sub
        _FlagTaniChangeing = True

        '今の単位と違えば換算する (メニューは切替先を示す)
        Dim kansan As Boolean = (kn = tsmTaniTrans.Text.EndsWith("[kN]"))
        rdoKgf.Checked = Not kn
        rdoKn.Checked = kn
        tsmTaniTrans.Text = If(kn, "[kN] ⇒ [kgf]", "[kgf] ⇒ [kN]")
        My.Settings.tsmTaniTrans = kn

        Dim cmbs() As ComboBox = {cmbWireSyu, cmbWireYoko, cmbWireMaki, cmbWireNi}
        Dim dgvs() As DataGridView = {DataGridView_Syu, DataGridView_Yoko, DataGridView_Maki, DataGridView_Ni}
        For i As Integer = 0 To 3
            ' When no conversion is needed, every wire is skipped. A grid with no rows ends the
            ' loop at that wire.
            If Not kansan OrElse dgvs(i).RowCount = 0 Then Exit For
            '切断荷重 Ts はワイヤデータから
            If cmbs(i).SelectedIndex <> -1 Then
                If kn Then
                    ' The cut load is re-read from dt at the combo box index, so dt's row order
                    ' must match the combo box items.
                    dgvs(i).Rows(0).Cells(3).Value = dt.Rows(cmbs(i).SelectedIndex).Item("切断荷重_SI")
                Else
                    dgvs(i).Rows(0).Cells(3).Value = Format(dt.Rows(cmbs(i).SelectedIndex).Item("切断荷重_CGS"), "######0")
                End If
            End If
            '弾性係数 [kgf/mm²]×10³ ⇔ [kN/mm²]
            Dim E As String = Convert.ToString(dgvs(i).Rows(0).Cells(4).Value)
            ' An empty modulus is left alone. Non-numeric text makes CDec throw.
            If E <> "" Then
                If kn Then
                    ' SI values are kept to 2 decimals and CGS values to 3.
                    dgvs(i).Rows(0).Cells(4).Value = Format(Sys.MathSn.MyRound(CDec(E) * HENKAN, 2), "###0.00")
                Else
                    dgvs(i).Rows(0).Cells(4).Value = Format(Sys.MathSn.MyRound(CDec(E) / HENKAN, 3), "###0.000")
                End If
            End If
        Next

        _FlagTaniChangeing = False
    End Sub

#End Region

#Region "ツール・ヘルプ"

    Private Sub tsmTaniTransCalc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmTaniTransCalc.Click
        ' A new modeless window owned by this form opens on each click.
        Dim dlg As New dlgTaniDentaku
        dlg.Show(Me)
    End Sub

    '参考図
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Dim dlg As New dlgCarrierSankouImage
        dlg.Show(Me)
    End Sub

    Private Sub tsmWireSankou_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmWireSankou.Click
        Dim dlg As New dlgWireSankou
        ' The unit is passed in before the dialog is shown.
        dlg.TaniServe(rdoKgf.Checked)
        dlg.Show(Me)
    End Sub

    Private Sub tsmSaveSetting_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmSaveSetting.Click
        SaveSetting(True)
    End Sub

    Private Sub tsmVersion_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmVersion.Click
        ' Shown modally and disposed on close.
        Using dlg As New dlgVersion
            dlg.ShowDialog(Me)
        End Using
    End Sub

    ''' <summary>デバックデータ (計算を試す入力例)</summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        txtSakudoumei.Text = "デバックデータ"
        ' Writes rows 0 and 1 of DataGridView1, so that grid must have at least two rows after
        ' this selection.
        cmbKeikan.SelectedIndex = 1
        DataGridView1.Rows(0).Cells(1).Value = "150.0"
        DataGridView1.Rows(0).Cells(2).Value = "10.0"
        DataGridView1.Rows(1).Cells(1).Value = "200.0"
        DataGridView1.Rows(1).Cells(2).Value = "20.0"
        cmbRikakuKeikan.SelectedIndex = 0
        ' SetValues fills the columns in order: No, ℓ1, h1, h2.
        DataGridView2.Rows(0).SetValues("2", "100.0", "5.0", "10.0")

        Dim cmbs() As ComboBox = {cmbWireSyu, cmbWireYoko, cmbWireMaki, cmbWireNi}
        Dim dgvs() As DataGridView = {DataGridView_Syu, DataGridView_Yoko, DataGridView_Maki, DataGridView_Ni}
        For i As Integer = 0 To 3
            '主索は一番太いワイヤ (一覧の最後)
            cmbs(i).SelectedIndex = If(i = 0, cmbs(i).Items.Count - 1, 0)
            ' The sample modulus is given in whichever unit is selected.
            dgvs(i).Rows(0).Cells(4).Value = If(rdoKgf.Checked, "8.000", "78.45")
        Next

        ' Paired by index with SettingControls. The 14th entry takes cmbAh's first item so that
        ' the value matches an existing choice.
        Dim values() As String = {"0.050", "2.00", "2", "300", "100", "20", "10.00", "20.00", "0.50", "20", "0.50", "1.00", "30.00", _
                                  cmbAh.Items(0).ToString(), "60", "80", "2.7", "5.0", "5.0", "5.0"}
        Dim ctrls() As Control = SettingControls()
        ' Iterates over the controls, so values must have at least as many entries as there are
        ' controls.
        For i As Integer = 0 To ctrls.Length - 1
            ctrls(i).Text = values(i)
        Next
    End Sub

#End Region

End Class
