' Provides a maintenance screen for the NTTower table, where rows are loaded into a typed dataset,
' edited in a bound grid, and written back to the database in one transaction. Cell events shape
' the editing: they format numbers, set the IME, grey out empty text and range-check each value as
' it is typed. Saving runs in a fixed order: pending changes, required fields, cross-column
' limits, confirmation, update and reload. IsNTTowerDBUnchanged is shared by save, edit-cancel and
' close to decide whether anything is pending, and flagResult carries the outcome of a successful
' save into the form's DialogResult.
Imports Gslsn08.Sys
Imports Gslsn08.Win.Forms
Imports System.Windows.Forms
Imports System.Data.OleDb

Public Class FrmNtTowerMainte

#Region "ローカル定数・変数定義"

#Region "ローカル定数定義"

#End Region

#Region "ローカル変数定義"
    'フォーム終了時に、OKもしくはCancelを返すための変数
    Private flagResult As DialogResult = Windows.Forms.DialogResult.No
    'フォームのロード完了
    Private _IsFormLoading As Boolean = False
#End Region

#End Region

#Region "プロパティ"

    ''' <summary>
    ''' NTTowerテーブルが変更されていない状態かを返す
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private ReadOnly Property IsNTTowerDBUnchanged() As Boolean
        Get

            ' Rows.Count also counts rows marked Deleted, but the Unchanged filter excludes them,
            ' as well as added and modified rows; e.g. 5 rows with one edited gives 5 against 4,
            ' so any add, edit or delete makes this False.
            If Me.dsNtTower.NTTower.Rows.Count = _
                Me.dsNtTower.NTTower.Select("", "", DataViewRowState.Unchanged).Length Then
                Return True
            End If

            Return False

        End Get
    End Property

    Private ReadOnly Property IsFormLoading() As Boolean
        Get
            Return _IsFormLoading
        End Get
    End Property

#End Region

#Region "コンストラクタ"

    Public Sub New()

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

    End Sub

#End Region

#Region "フォームイベント"
    ''' <summary>
    ''' フォームロード
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub FrmNtTowerMainte_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

        '現在ロード中
        _IsFormLoading = True

        'フォームロード時にデータテーブルを表示
        Me.taNTTower.Fill(Me.dsNtTower.NTTower)


        '親がnullでない（共通フォームメニューから呼ばれた）場合は、フォームアイコンを親のアイコンに合わせる
        If Not Me.Owner Is Nothing Then
            ' Fill above leaves every loaded row Unchanged, so right after loading
            ' IsNTTowerDBUnchanged is True.
            Me.Icon = Me.Owner.Icon
        End If

        'ロード完了
        _IsFormLoading = False

    End Sub

    ''' <summary>
    ''' 終了確認メッセージ・フォームを閉じる
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub FrmNtTowerMainte_Closing(ByVal sender As System.Object, _
                                         ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing


        ' The prompt appears only when edits are pending; Button2 (No) is the default so pressing
        ' Enter keeps the form open.
        If Not (Me.IsNTTowerDBUnchanged) Then

            If MessageBoxCust.Show("更新されていない項目が存在します。" + Environment.NewLine + _
                                 "終了してもよろしいですか？", _
                                  "終了", _
                                  Windows.Forms.MessageBoxButtons.YesNo, _
                                  Windows.Forms.MessageBoxIcon.Question, _
                                  Windows.Forms.MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.No Then

                'フォームのCloseをキャンセル
                e.Cancel = True

            End If

        End If

        'フォーム終了時に、OKもしくはCancelを返す
        Me.DialogResult = flagResult

    End Sub

#End Region

#Region "データグリッドイベント"

#Region "行追加ボタンイベント"
    ''' <summary>
    ''' 行追加ボタン
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnRowAdd_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnRowAdd.Click

        '行追加
        dsNtTower.NTTower.Rows.Add()

    End Sub
#End Region

#Region "行削除ボタンイベント"
    ''' <summary>
    ''' 行削除ボタン
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnRowDelete_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnRowDelete.Click

        '未選択なら
        If dgvNtTowerMainte.CurrentRow Is Nothing Then
            ' Nothing is selected, so there is no row to delete.
            Exit Sub
        End If

        '行数が1以下なら
        If dgvNtTowerMainte.RowCount <= 1 Then
            ' Refuses to delete the last remaining row so the table is never emptied from this
            ' screen.
            MessageBoxCust.Show("全てのデータを削除する事はできません", _
                            "全削除", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If

        '複数行選択の場合
        If dgvNtTowerMainte.SelectedRows.Count > 1 Then
            ' Only CurrentRow is deleted below, so a multi-row selection is rejected rather than
            ' deleting just one of the highlighted rows.
            MessageBoxCust.Show("削除は1行毎に行ってください。", _
                                "行削除", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If

        '選択行を削除するか？
        If MessageBoxCust.Show("選択行を削除してもよろしいですか？", _
                                   "選択行の削除", _
                                   Windows.Forms.MessageBoxButtons.YesNo, _
                                   Windows.Forms.MessageBoxIcon.Question, _
                                   Windows.Forms.MessageBoxDefaultButton.Button2 _
                                      ) = Windows.Forms.DialogResult.No Then
            Exit Sub
        End If

        '選択行を削除
        ConvertSn.ConversionFromDgrToDr(dgvNtTowerMainte.CurrentRow()).Delete()

    End Sub
#End Region

#Region "編集取り消しボタンイベント"
    ''' <summary>
    ''' 編集取り消しボタン
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnEditCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnEditCancel.Click

        'NTTowerテーブルに変更が無ければ処理を抜けます
        If Me.IsNTTowerDBUnchanged Then
            ' With no pending changes there is nothing to revert, so the question is not asked.
            Exit Sub
        End If

        '現在の編集内容を破棄しますか？
        If MessageBoxCust.Show("ここまでの編集を取り消してもよろしいですか？", _
                             "変更内容の取り消し", _
                              Windows.Forms.MessageBoxButtons.YesNo, _
                              Windows.Forms.MessageBoxIcon.Question, _
                              Windows.Forms.MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.No Then
            Exit Sub
        End If

        '変更を破棄
        Me.dsNtTower.NTTower.RejectChanges()

    End Sub
#End Region

#Region "セルイベント"
    ''' <summary>
    ''' セル編集終了時、数値項目を書式に合わせて整形
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub dgvNtTowerMainte_CellEndEdit(ByVal sender As Object, _
                                             ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvNtTowerMainte.CellEndEdit

        '未入力なら処理しない
        If String.IsNullOrEmpty(dgvNtTowerMainte.Rows(e.RowIndex).Cells(e.ColumnIndex).Value.ToString()) Then
            ' An empty or DBNull cell gives an empty string here, so it is left untouched instead
            ' of failing in the decimal conversion below.
            Exit Sub
        End If

        Dim clm As DataGridViewColumn = dgvNtTowerMainte.Columns(e.ColumnIndex)
        Dim strFormat As String = Nothing

        ' Select Case True runs the first Case whose expression is True, so exactly one branch
        ' matches for the column of the edited cell.
        Select Case True
            Case clm.Equals(clmName), clm.Equals(clmSyuzai), clm.Equals(clmHojyozai)
                '文字列項目は整形しない
            Case clm.Equals(clmShityuWidth)
                ' Two decimals, e.g. an entry of 12.5 is rewritten as 12.50.
                strFormat = "0.00"
            Case clm.Equals(clmHojyozaiSpan)
                strFormat = "0"
            Case clm.Equals(clmShityuWeight)
                strFormat = "0"
            Case clm.Equals(clmShityuPermitCompressOuryokuSI)
                strFormat = "0.0"
            Case clm.Equals(clmShityuPermitCompressOuryokuCGS)
                strFormat = "0"
            Case clm.Equals(clmSKDanmenseki)
                ' Three decimals, e.g. an entry of 7 is rewritten as 7.000.
                strFormat = "0.000"
            Case clm.Equals(clmSKJyuushinPosition)
                strFormat = "0.000"
            Case clm.Equals(clmSKDanmen2Moment)
                strFormat = "0.000"
            Case clm.Equals(clmSKDanmen2Radius)
                strFormat = "0.00"
        End Select

        '書式に合わせて値を整形
        If strFormat IsNot Nothing Then
            ' The value is parsed as a decimal in the current culture and written back as the
            ' formatted string, so the grid always shows the fixed number of decimals.
            dgvNtTowerMainte.Rows(e.RowIndex).Cells(e.ColumnIndex).Value = _
                Convert.ToDecimal(dgvNtTowerMainte.Rows(e.RowIndex).Cells(e.ColumnIndex).Value).ToString(strFormat)
        End If

    End Sub

    ''' <summary>
    ''' セル選択時、選択色とIMEモードを設定
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub dgvNtTowerMainte_CellEnter(ByVal sender As Object, _
                                           ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvNtTowerMainte.CellEnter

        ' Skipped while the form is loading, when the grid can raise CellEnter during the initial
        ' binding.
        If Not Me.IsFormLoading Then

            '選択セルの背景色
            dgvNtTowerMainte.CurrentCell.Style.SelectionBackColor = Color.FromArgb(230, 255, 255)

            '文字列項目のみIME入力可
            If dgvNtTowerMainte.Columns(e.ColumnIndex).Equals(clmName) OrElse _
               dgvNtTowerMainte.Columns(e.ColumnIndex).Equals(clmSyuzai) OrElse _
               dgvNtTowerMainte.Columns(e.ColumnIndex).Equals(clmHojyozai) Then
                ' The name and material columns hold free text, so the IME is left to the user;
                ' every other column is numeric, so IME input is disabled there.
                dgvNtTowerMainte.ImeMode = Windows.Forms.ImeMode.NoControl
            Else
                dgvNtTowerMainte.ImeMode = Windows.Forms.ImeMode.Disable
            End If

        End If

    End Sub

    ''' <summary>
    ''' 未入力の文字列項目を灰色で表示
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub dgvNtTowerMainte_CellFormatting(ByVal sender As Object, _
                                                ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles dgvNtTowerMainte.CellFormatting

        Dim clm As DataGridViewColumn = dgvNtTowerMainte.Columns(e.ColumnIndex)

        If clm.Equals(clmName) OrElse clm.Equals(clmSyuzai) OrElse clm.Equals(clmHojyozai) Then
            ' A DBNull value also yields an empty string here, so new or unfilled text cells are
            ' shown in silver, and gray when selected.
            If String.IsNullOrEmpty(e.Value.ToString()) Then
                e.CellStyle.ForeColor = Color.Silver
                e.CellStyle.SelectionForeColor = Color.Gray
            End If
        End If

    End Sub

    ''' <summary>
    ''' セル離脱時、選択色を元に戻す
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub dgvNtTowermainte_CellLeave(ByVal sender As Object, _
                                           ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvNtTowerMainte.CellLeave

        Dim clrDefault As Color

        If Not Me.IsFormLoading Then
            ' clrDefault is never assigned and so holds Color.Empty, which clears the cell's own
            ' selection colour and lets it fall back to the grid's default set by CellEnter.
            dgvNtTowerMainte.CurrentCell.Style.SelectionBackColor = clrDefault
        End If

    End Sub

    ''' <summary>
    ''' セル入力値の検証
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub dgvNtTowerMainte_CellValidating(ByVal sender As Object, _
                                                ByVal e As System.Windows.Forms.DataGridViewCellValidatingEventArgs) Handles dgvNtTowerMainte.CellValidating

        'データソース未設定時は処理しない
        If dgvNtTowerMainte.DataSource Is Nothing Then
            ' Guards against validation events raised before the grid is bound.
            Exit Sub
        End If

        '未入力なら編集を取り消す
        If String.IsNullOrEmpty(e.FormattedValue.ToString()) Then
            ' Clearing a cell is not treated as an error: the edit is discarded and the previous
            ' value stays, so a value can never be blanked through the grid.
            dgvNtTowerMainte.CancelEdit()
            Exit Sub
        End If

        Dim isError As Boolean
        Dim clm As DataGridViewColumn = dgvNtTowerMainte.Columns(e.ColumnIndex)
        isError = False
        Dim intRow As Integer
        Dim dblJyuushinMax As Double
        Dim dblRadiusMax As Double
        Dim strValue As String

        Select Case True
            Case clm.Equals(clmName)
                '名称の重複確認
                For intRow = 0 To dgvNtTowerMainte.RowCount - 1
                    ' Compares the typed name with the displayed value of every other row; each
                    ' match shows a message and marks the edit as an error.
                    If intRow <> e.RowIndex AndAlso _
                       dgvNtTowerMainte.Rows(intRow).Cells(e.ColumnIndex).Value.ToString() = e.FormattedValue.ToString() Then
                        MessageBoxCust.Show("【" & e.FormattedValue.ToString() & "】は登録されています。", _
                                            "登録済みです。", _
                                            MessageBoxButtons.OK, _
                                            MessageBoxIcon.Exclamation)
                        isError = True
                    End If
                Next

            Case clm.Equals(clmShityuWidth)
                strValue = MathSn.NumHalfConvert(e.FormattedValue.ToString())
                ' Each numeric value first passes through MathSn.NumHalfConvert and is then
                ' range-checked. The fourth argument is True for exactly the columns whose bounds
                ' are whole numbers.
                isError = Not Check.CheckValueScope(strValue, "5.00", "99.00", False)

            Case clm.Equals(clmSyuzai), clm.Equals(clmHojyozai)
                '文字列項目は範囲確認なし

            Case clm.Equals(clmHojyozaiSpan)
                strValue = MathSn.NumHalfConvert(e.FormattedValue.ToString())
                isError = Not Check.CheckValueScope(strValue, "2", "99", True)

            Case clm.Equals(clmShityuWeight)
                strValue = MathSn.NumHalfConvert(e.FormattedValue.ToString())
                isError = Not Check.CheckValueScope(strValue, "1", "99", True)

            Case clm.Equals(clmShityuPermitCompressOuryokuSI)
                strValue = MathSn.NumHalfConvert(e.FormattedValue.ToString())
                isError = Not Check.CheckValueScope(strValue, "10.0", "500.0", False)

            Case clm.Equals(clmShityuPermitCompressOuryokuCGS)
                strValue = MathSn.NumHalfConvert(e.FormattedValue.ToString())
                isError = Not Check.CheckValueScope(strValue, "100", "5000", True)

            Case clm.Equals(clmSKDanmenseki)
                strValue = MathSn.NumHalfConvert(e.FormattedValue.ToString())
                isError = Not Check.CheckValueScope(strValue, "1.000", "99.000", False)

            Case clm.Equals(clmSKJyuushinPosition)
                '重心位置の上限は支柱幅の半分-1
                If Not IsDBNull(dgvNtTowerMainte.CurrentRow.Cells(clmShityuWidth.Name).Value) Then
                    ' The limit comes from the same row's support width: a width of 12.00 gives 12
                    ' / 2 - 1 = 5.000, so only 1.000 to 5.000 is accepted. If the width is still
                    ' DBNull, no check is made here, and CheckContradiction covers it at save
                    ' time.
                    dblJyuushinMax = Convert.ToDouble(dgvNtTowerMainte.CurrentRow.Cells(clmShityuWidth.Name).Value) / 2 - 1
                    strValue = MathSn.NumHalfConvert(e.FormattedValue.ToString())
                    isError = Not Check.CheckValueScope(strValue, "1.000", dblJyuushinMax.ToString("0.000"), False)
                End If

            Case clm.Equals(clmSKDanmen2Moment)
                strValue = MathSn.NumHalfConvert(e.FormattedValue.ToString())
                isError = Not Check.CheckValueScope(strValue, "1.000", "99.000", False)

            Case clm.Equals(clmSKDanmen2Radius)
                '断面二次半径の上限は補助材間隔/20
                If Not IsDBNull(dgvNtTowerMainte.CurrentRow.Cells(clmHojyozaiSpan.Name).Value) Then
                    ' The limit comes from the same row's auxiliary spacing: a spacing of 30 gives
                    ' 30 / 20 = 1.50, so 0.10 to 1.50 is accepted. At the smallest allowed spacing
                    ' of 2 the limit is 0.10, so only 0.10 passes.
                    dblRadiusMax = Convert.ToInt32(dgvNtTowerMainte.CurrentRow.Cells(clmHojyozaiSpan.Name).Value) / 20
                    strValue = MathSn.NumHalfConvert(e.FormattedValue.ToString())
                    isError = Not Check.CheckValueScope(strValue, "0.10", dblRadiusMax.ToString("0.00"), False)
                End If

        End Select

        'エラー時は再入力させる
        If isError Then
            ' CancelEdit drops the rejected text, e.Cancel keeps focus on the cell, and
            ' BeginEdit(True) reopens the editor with its text selected so the user must re-enter
            ' a value.
            dgvNtTowerMainte.CancelEdit()
            e.Cancel = True
            If Not dgvNtTowerMainte.CurrentCell.IsInEditMode Then
                dgvNtTowerMainte.BeginEdit(True)
            End If
        End If

    End Sub
#End Region

#End Region

#Region "参考図イベント"
    ''' <summary>
    ''' 参考図起動ボタン
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnSankouzu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSankouzu.Click

        '参考図画面が起動されているか？
        Dim frmChild As FrmNtTowerSankouzu = FrmNtTowerSankouzu.IstFrmNtTowerSankouzu
        ' FrmNtTowerSankouzu.IstFrmNtTowerSankouzu is used to find an open reference-figure
        ' window; only when it returns Nothing is a new one created and shown modelessly, owned by
        ' this form.
        If (frmChild Is Nothing) Then
            frmChild = New FrmNtTowerSankouzu
            frmChild.Show(Me)
        Else
            ' An already open window is brought to the front instead of opening a second one.
            frmChild.Activate()
        End If


    End Sub
#End Region

#Region "メニューボタン処理"

    ''' <summary>
    ''' メニューボタン（保存クリック時処理）
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnSave_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSave.Click

        ' Commits the cell being edited, which runs its validation, so the typed value reaches the
        ' data table before the pending-change check.
        Me.dgvNtTowerMainte.EndEdit()

        'db保存処理


        'データ変更がなければ保存処理を抜ける
        If Me.IsNTTowerDBUnchanged Then
            MessageBoxCust.Show("更新項目はありません。", _
                                "更新不要", _
                                MessageBoxButtons.OK, _
                                MessageBoxIcon.Asterisk)
            Exit Sub
        End If

        '必須入力項目の確認
        If Not Me.CheckNullValue Then
            MessageBoxCust.Show("入力されていない項目が存在します。", _
                                "入力を確認してください", _
                                MessageBoxButtons.OK, _
                                MessageBoxIcon.Exclamation)
            Exit Sub
        End If

        '値の整合性確認
        If Not Me.CheckContradiction Then
            Exit Sub
        End If

        '更新確認メッセージ
        If MessageBoxCust.Show("現在の内容で更新してもよろしいですか？", _
                             "更新開始", _
                              MessageBoxButtons.YesNo, _
                              MessageBoxIcon.Question, _
                              MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.No Then
            Exit Sub
        End If

        '更新成功時、データテーブルを再読込
        If Me.DbUpdate Then
            ' Reloads the table after a successful update so the grid shows the data as now
            ' stored.
            Me.taNTTower.Fill(Me.dsNtTower.NTTower)
            Exit Sub
        End If

    End Sub

    ''' <summary>
    ''' 終了ボタンイベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnClose_Click(ByVal sender As System.Object, _
                          ByVal e As System.EventArgs) Handles btnClose.Click

        'フォームを閉じる
        Me.Close()

    End Sub

#End Region

#Region "DB更新処理"

    ''' <summary>
    ''' NTTowerテーブルを更新する
    ''' </summary>
    ''' <returns>更新成功時True</returns>
    ''' <remarks></remarks>
    Private Function DbUpdate() As Boolean

        Dim cn As OleDbConnection = Nothing
        Dim tran As OleDbTransaction = Nothing

        Try
            ' The connection and transaction are obtained through the table adapter's own
            ' OpenConnection and BeginTransaction methods and are committed or rolled back here.
            cn = Me.taNTTower.OpenConnection()
            tran = Me.taNTTower.BeginTransaction(cn)
            Me.taNTTower.Update(Me.dsNtTower.NTTower)
            tran.Commit()
            ' Recorded only after Commit succeeds, so the form's result becomes Yes only for a
            ' completed save.
            flagResult = Windows.Forms.DialogResult.Yes

        Catch ex As OleDbException
            If tran IsNot Nothing Then
                ' tran is still Nothing if opening the connection or starting the transaction
                ' failed, so rollback is attempted only once a transaction exists.
                tran.Rollback()
            End If
            MessageBoxCust.Show(ex.Message, "SQLエラー", MessageBoxButtons.OK, MessageBoxIcon.Hand)
            Return False

        Catch ex As Exception
            If tran IsNot Nothing Then
                tran.Rollback()
            End If
            MessageBoxCust.Show(ex.Message, "一般エラー", MessageBoxButtons.OK, MessageBoxIcon.Hand)
            Return False

        Finally
            ' Runs on success and on both error paths, so the adapter's connection is always
            ' closed before returning.
            Me.taNTTower.CloseConnection()
        End Try

        ' Reached only when no exception occurred, because both Catch blocks return False first.
        MessageBoxCust.Show("更新が完了しました。", "更新完了", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        Return True

    End Function

#End Region

#Region "入力チェック処理"

    ''' <summary>
    ''' 追加・変更行に未入力項目が無いか確認する
    ''' </summary>
    ''' <returns>未入力項目が無ければTrue</returns>
    ''' <remarks></remarks>
    Private Function CheckNullValue() As Boolean

        ' Only added and modified rows are examined; unchanged rows and rows marked Deleted are
        ' not.
        Dim drs As DataRow() = Me.dsNtTower.NTTower.Select("", "", DataViewRowState.Added Or DataViewRowState.ModifiedCurrent)

        If drs.Length = 0 Then
            Return True
        End If

        Dim i As Integer
        Dim j As Integer
        For i = 0 To drs.Length - 1
            For j = 0 To Me.dsNtTower.NTTower.Columns.Count - 1
                ' Every column must be non-null and non-empty; the first gap returns False, e.g. a
                ' new row with only its name filled fails here.
                If drs(i)(j) Is DBNull.Value OrElse drs(i)(j).ToString() = "" Then
                    Return False
                End If
            Next
        Next

        Return True

    End Function

    ''' <summary>
    ''' 追加・変更行の値の整合性を確認する
    ''' </summary>
    ''' <returns>整合性に問題が無ければTrue</returns>
    ''' <remarks></remarks>
    Private Function CheckContradiction() As Boolean

        Dim dr As DMNTTower.dsNtTower.NTTowerRow
        ' Repeats the cross-column limits at save time because each cell is checked only when it
        ' is edited: with width 12 and position 5 the row passes, but if the width is later
        ' changed to 10 the limit drops to 4 and only this check catches it.
        Dim drs As DataRow() = Me.dsNtTower.NTTower.Select("", "", DataViewRowState.Added Or DataViewRowState.ModifiedCurrent)

        If drs.Length <> 0 Then
            Dim i As Integer
            For i = 0 To drs.Length - 1
                dr = CType(drs(i), DMNTTower.dsNtTower.NTTowerRow)

                '重心位置は支柱幅の半分-1以下
                If dr.ShityuWidth / 2 - 1 < dr.SKJyuushinPosition Then
                    ' Moves the grid to the offending cell and opens it for editing before showing
                    ' the message, so the user lands on the value to correct; checking stops at
                    ' the first failing row.
                    dgvNtTowerMainte.CurrentCell = GetContradictionDgvRow(dr.ID).Cells(clmSKJyuushinPosition.Name)
                    dgvNtTowerMainte.BeginEdit(True)
                    MessageBoxCust.Show("【" & dr.Name & "】の【重心位置】の入力が許容範囲外です。" & _
                                        Environment.NewLine & _
                                        "重心位置に入力可能な最大値は【" & _
                                        (dr.ShityuWidth / 2 - 1).ToString("0.000") & _
                                        "】です。", _
                                        "入力範囲外", _
                                        MessageBoxButtons.OK, _
                                        MessageBoxIcon.Exclamation)
                    Return False
                End If

                '断面二次半径は補助材間隔/20以下
                If dr.HojyozaiSpan / 20 < CDbl(dr.SKDanmen2Radius) Then
                    dgvNtTowerMainte.CurrentCell = GetContradictionDgvRow(dr.ID).Cells(clmSKDanmen2Radius.Name)
                    dgvNtTowerMainte.BeginEdit(True)
                    MessageBoxCust.Show("【" & dr.Name & "】の【断面二次半径】の入力が許容範囲外です。" & _
                                        Environment.NewLine & _
                                        "断面二次半径に入力可能な最大値は【" & _
                                        (dr.HojyozaiSpan / 20).ToString("0.00") & _
                                        "】です。", _
                                        "入力範囲外", _
                                        MessageBoxButtons.OK, _
                                        MessageBoxIcon.Exclamation)
                    Return False
                End If
            Next
        End If

        Return True

    End Function

    ''' <summary>
    ''' IDに該当するデータグリッドの行を返す
    ''' </summary>
    ''' <param name="id"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function GetContradictionDgvRow(ByVal id As Integer) As DataGridViewRow

        Dim i As Integer
        For i = 0 To dgvNtTowerMainte.RowCount - 1
            ' Rows are matched by the value shown in the ID column, scanning the grid from the
            ' top.
            If Convert.ToInt32(dgvNtTowerMainte.Rows(i).Cells(clmID.Name).Value) = id Then
                Return dgvNtTowerMainte.Rows(i)
            End If
        Next

        ' Returned when no grid row carries the given ID.
        Return Nothing

    End Function

#End Region

#Region "デバッグ用"

    Private Sub btnStop_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnStop.Click

        ' Pauses execution in an attached debugger.
        System.Diagnostics.Debugger.Break()

    End Sub

    Private Sub btnHeaderWidth_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnHeaderWidth.Click

        Dim i As Integer
        For i = 0 To dgvNtTowerMainte.Columns.Count - 1
        Next

    End Sub

#End Region

End Class
