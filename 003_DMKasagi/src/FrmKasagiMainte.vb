Imports Gslsn08.Sys
Imports Gslsn08.Win.Forms
Imports System.Data.OleDb

''' <summary>
''' 笠木メンテナンス。笠木の一覧を編集して保存する。材質は FrmMaterialEdit で編集し、笠木と共に保存する。
''' </summary>
Public Class FrmKasagiMainte

    'フォーム終了時に返す値 (保存したら Yes)
    Private flagResult As DialogResult = Windows.Forms.DialogResult.No
    'フォームのロード中
    Private _IsFormLoading As Boolean = False

    ''' <summary>
    ''' 笠木・材質テーブルが変更されていない状態かを返す
    ''' </summary>
    Private ReadOnly Property IsKasagiDBUnchanged() As Boolean
        Get
            ' DRowState は {追加, 変更, 削除, 未変更} の行数
            For Each dt As DataTable In New DataTable() {Me.dsKasagi.Kasagi, Me.dsKasagi.Material}
                Dim cnt() As Integer = DBsn.DRowState(dt)
                If cnt(0) + cnt(1) + cnt(2) <> 0 Then Return False
            Next
            Return True
        End Get
    End Property

    Public Sub New()

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

    End Sub

    ''' <summary>
    ''' 材質、笠木の順に読み込む (笠木の材質は材質の ID を指す)
    ''' </summary>
    Private Sub FillData()
        Me.dsKasagi.Kasagi.Clear()
        Me.taMaterial.Fill(Me.dsKasagi.Material)
        Me.taKasagi.Fill(Me.dsKasagi.Kasagi)
    End Sub

    Private Sub FrmKasagiMainte_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

        _IsFormLoading = True
        FillData()
        If Not Me.Owner Is Nothing Then
            Me.Icon = Me.Owner.Icon
        End If
        _IsFormLoading = False

    End Sub

    Private Sub FrmKasagiMainte_Closing(ByVal sender As System.Object, _
                                        ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        If Not (Me.IsKasagiDBUnchanged) Then
            If MessageBoxCust.Show("更新されていない項目が存在します。" + Environment.NewLine + _
                                 "終了してもよろしいですか？", _
                                  "終了", _
                                  MessageBoxButtons.YesNo, _
                                  MessageBoxIcon.Question, _
                                  MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.No Then
                e.Cancel = True
            End If
        End If

        Me.DialogResult = flagResult

    End Sub

    Private Sub btnRowAdd_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnRowAdd.Click

        dsKasagi.Kasagi.Rows.Add()

    End Sub

    Private Sub btnRowDelete_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnRowDelete.Click

        If dgvKasagiMainte.CurrentRow Is Nothing Then
            Exit Sub
        End If

        If dgvKasagiMainte.RowCount <= 1 Then
            MessageBoxCust.Show("全てのデータを削除する事はできません", _
                            "全削除", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If

        If dgvKasagiMainte.SelectedRows.Count > 1 Then
            MessageBoxCust.Show("削除は1行毎に行ってください。", _
                                "行削除", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If

        If MessageBoxCust.Show("選択行を削除してもよろしいですか？", _
                                   "選択行の削除", _
                                   MessageBoxButtons.YesNo, _
                                   MessageBoxIcon.Question, _
                                   MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.No Then
            Exit Sub
        End If

        ConvertSn.ConversionFromDgrToDr(dgvKasagiMainte.CurrentRow()).Delete()

    End Sub

    Private Sub btnEditCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnEditCancel.Click

        If Me.IsKasagiDBUnchanged Then
            Exit Sub
        End If

        If MessageBoxCust.Show("ここまでの編集を取り消してもよろしいですか？", _
                             "変更内容の取り消し", _
                              MessageBoxButtons.YesNo, _
                              MessageBoxIcon.Question, _
                              MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.No Then
            Exit Sub
        End If

        Me.dsKasagi.RejectChanges()

    End Sub

    ''' <summary>
    ''' 材質の編集 (編集内容は笠木と共に保存する)
    ''' </summary>
    Private Sub btnMaterial_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnMaterial.Click

        Me.dgvKasagiMainte.EndEdit()
        Using frm As New FrmMaterialEdit(Me.dsKasagi, Me.bsMaterial)
            frm.ShowDialog(Me)
        End Using

    End Sub

    ''' <summary>
    ''' 材質の列は材質の ID を材質名で表示する (Mono の DataGridViewComboBoxCell は DisplayMember で表示しない)
    ''' </summary>
    Private Sub dgvKasagiMainte_CellFormatting(ByVal sender As Object, _
                                               ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles dgvKasagiMainte.CellFormatting

        If dgvKasagiMainte.Columns(e.ColumnIndex).Equals(clmMaterial) AndAlso TypeOf e.Value Is Integer Then
            Dim dr As DataRow = Me.dsKasagi.Material.Rows.Find(e.Value)
            If dr IsNot Nothing Then
                e.Value = dr(Me.dsKasagi.Material.MaterialNameColumn)
                e.FormattingApplied = True
            End If
        End If

    End Sub

    ''' <summary>
    ''' 数値の列の入力範囲 {下限, 上限}。下限に小数点が無ければ整数
    ''' </summary>
    Private Function GetScope(ByVal clm As DataGridViewColumn) As String()
        Select Case True
            Case clm.Equals(clmUnitWeight) : Return New String() {"0.1", "999.9"}
            Case clm.Equals(clmCrossSection) : Return New String() {"0.01", "999.99"}
            Case clm.Equals(clmModulaOfSectionZv), clm.Equals(clmModulaOfSectionZy) : Return New String() {"1", "9999"}
            Case clm.Equals(clmCompressiveStressSI), clm.Equals(clmShearStressSI) : Return New String() {"10.0", "500.0"}
            Case clm.Equals(clmCompressiveStressCGS), clm.Equals(clmShearStressCGS) : Return New String() {"100", "5000"}
            Case clm.Equals(clmDanmen2RadiusIx), clm.Equals(clmDanmen2RadiusIy) : Return New String() {"0.01", "99.99"}
        End Select
        Return Nothing
    End Function

    ''' <summary>
    ''' セル入力値の検証 (名称の重複、数値の範囲)
    ''' </summary>
    Private Sub dgvKasagiMainte_CellValidating(ByVal sender As Object, _
                                               ByVal e As System.Windows.Forms.DataGridViewCellValidatingEventArgs) Handles dgvKasagiMainte.CellValidating

        If dgvKasagiMainte.DataSource Is Nothing OrElse _IsFormLoading Then
            Exit Sub
        End If

        Dim clm As DataGridViewColumn = dgvKasagiMainte.Columns(e.ColumnIndex)
        If clm.Equals(clmMaterial) Then
            Exit Sub
        End If

        '未入力なら編集を取り消す
        If String.IsNullOrEmpty(e.FormattedValue.ToString()) Then
            dgvKasagiMainte.CancelEdit()
            Exit Sub
        End If

        Dim isError As Boolean = False
        Dim scope() As String = GetScope(clm)
        If clm.Equals(clmName) Then
            '名称の重複確認
            For intRow As Integer = 0 To dgvKasagiMainte.RowCount - 1
                If intRow <> e.RowIndex AndAlso _
                   dgvKasagiMainte.Rows(intRow).Cells(e.ColumnIndex).Value.ToString() = e.FormattedValue.ToString() Then
                    MessageBoxCust.Show("【" & e.FormattedValue.ToString() & "】は登録されています。", _
                                        "登録済みです。", _
                                        MessageBoxButtons.OK, _
                                        MessageBoxIcon.Exclamation)
                    isError = True
                End If
            Next
        ElseIf scope IsNot Nothing Then
            Dim strValue As String = MathSn.NumHalfConvert(e.FormattedValue.ToString())
            isError = Not Check.CheckValueScope(strValue, scope(0), scope(1), Not scope(0).Contains("."))
        End If

        'エラー時は再入力させる
        If isError Then
            dgvKasagiMainte.CancelEdit()
            e.Cancel = True
            If Not dgvKasagiMainte.CurrentCell.IsInEditMode Then
                dgvKasagiMainte.BeginEdit(True)
            End If
        End If

    End Sub

    ''' <summary>
    ''' 保存
    ''' </summary>
    Private Sub btnSave_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSave.Click

        Me.dgvKasagiMainte.EndEdit()

        If Me.IsKasagiDBUnchanged Then
            MessageBoxCust.Show("更新項目はありません。", _
                                "更新不要", _
                                MessageBoxButtons.OK, _
                                MessageBoxIcon.Asterisk)
            Exit Sub
        End If

        '必須入力項目の確認 (追加・変更した笠木の全ての列)
        For Each dr As DataRow In Me.dsKasagi.Kasagi.Select("", "", DataViewRowState.Added Or DataViewRowState.ModifiedCurrent)
            For Each v As Object In dr.ItemArray
                If v Is DBNull.Value OrElse v.ToString() = "" Then
                    MessageBoxCust.Show("入力されていない項目が存在します。", _
                                        "入力を確認してください", _
                                        MessageBoxButtons.OK, _
                                        MessageBoxIcon.Exclamation)
                    Exit Sub
                End If
            Next
        Next

        If MessageBoxCust.Show("現在の内容で更新してもよろしいですか？", _
                             "更新開始", _
                              MessageBoxButtons.YesNo, _
                              MessageBoxIcon.Question, _
                              MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.No Then
            Exit Sub
        End If

        If Me.DbUpdate Then
            FillData()
        End If

    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click

        Me.Close()

    End Sub

    ''' <summary>
    ''' 材質、笠木の順に一つのトランザクションで更新する (追加した材質の ID が笠木に移ってから笠木を書く)
    ''' </summary>
    ''' <returns>更新成功時True</returns>
    Private Function DbUpdate() As Boolean

        Dim cn As OleDbConnection = Nothing
        Dim tran As OleDbTransaction = Nothing

        Try
            cn = Me.taMaterial.OpenConnection()
            tran = Me.taMaterial.BeginTransaction(cn)
            Me.taKasagi.Transaction = tran
            Me.taMaterial.Update(Me.dsKasagi.Material)
            Me.taKasagi.Update(Me.dsKasagi.Kasagi)
            tran.Commit()
            flagResult = Windows.Forms.DialogResult.Yes

        Catch ex As OleDbException
            If tran IsNot Nothing Then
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
            Me.taMaterial.CloseConnection()
        End Try

        MessageBoxCust.Show("更新が完了しました。", "更新完了", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        Return True

    End Function

    ''' <summary>
    ''' 材質の列のセル。選んだ材質名 (DisplayMember) を材質の ID (ValueMember) に戻して行に入れる
    ''' (Mono の DataGridViewComboBoxCell は表示名のまま値にしようとする)
    ''' </summary>
    Private Class MaterialComboBoxCell
        Inherits DataGridViewComboBoxCell

        Public Overrides Function ParseFormattedValue(ByVal formattedValue As Object, ByVal cellStyle As DataGridViewCellStyle, _
                                                      ByVal formattedValueTypeConverter As System.ComponentModel.TypeConverter, _
                                                      ByVal valueTypeConverter As System.ComponentModel.TypeConverter) As Object
            For Each drv As DataRowView In CType(Me.DataSource, BindingSource)
                If drv(Me.DisplayMember).ToString() = Convert.ToString(formattedValue) Then Return drv(Me.ValueMember)
            Next
            Return MyBase.ParseFormattedValue(formattedValue, cellStyle, formattedValueTypeConverter, valueTypeConverter)
        End Function
    End Class

End Class
