Imports Gslsn08.Sys
Imports Gslsn08.Win.Forms
Imports System.Data.OleDb

''' <summary>
''' ワイヤ・ロープメンテナンス。ワイヤロープの一覧を編集して保存する。
''' </summary>
Public Class FrmWireMainte

    'フォーム終了時に返す値 (保存したら Yes)
    Private flagResult As DialogResult = Windows.Forms.DialogResult.No
    'フォームのロード中
    Private _IsFormLoading As Boolean = False

    ''' <summary>
    ''' WireData テーブルが変更されていない状態かを返す
    ''' </summary>
    Private ReadOnly Property IsWireDBUnchanged() As Boolean
        Get
            ' DRowState は {追加, 変更, 削除, 未変更} の行数
            Dim cnt() As Integer = DBsn.DRowState(Me.dsWire.WireData)
            Return cnt(0) + cnt(1) + cnt(2) = 0
        End Get
    End Property

    Public Sub New()

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

    End Sub

    Private Sub FrmWireMainte_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

        _IsFormLoading = True
        Me.taWireData.Fill(Me.dsWire.WireData)
        If Not Me.Owner Is Nothing Then
            Me.Icon = Me.Owner.Icon
        End If
        _IsFormLoading = False

    End Sub

    Private Sub FrmWireMainte_Closing(ByVal sender As System.Object, _
                                        ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        If Not (Me.IsWireDBUnchanged) Then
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

        dsWire.WireData.Rows.Add()

    End Sub

    Private Sub btnRowDelete_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnRowDelete.Click

        If dgvWireMainte.CurrentRow Is Nothing Then
            Exit Sub
        End If

        If dgvWireMainte.RowCount <= 1 Then
            MessageBoxCust.Show("全てのデータを削除する事はできません", _
                            "全削除", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If

        If dgvWireMainte.SelectedRows.Count > 1 Then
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

        ConvertSn.ConversionFromDgrToDr(dgvWireMainte.CurrentRow()).Delete()

    End Sub

    Private Sub btnEditCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnEditCancel.Click

        If Me.IsWireDBUnchanged Then
            Exit Sub
        End If

        If MessageBoxCust.Show("ここまでの編集を取り消してもよろしいですか？", _
                             "変更内容の取り消し", _
                              MessageBoxButtons.YesNo, _
                              MessageBoxIcon.Question, _
                              MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.No Then
            Exit Sub
        End If

        Me.dsWire.RejectChanges()

    End Sub

    ''' <summary>
    ''' 数値の列の入力範囲 {下限, 上限}。下限に小数点が無ければ整数
    ''' </summary>
    Private Function GetScope(ByVal clm As DataGridViewColumn) As String()
        Select Case True
            Case clm.Equals(clm線種) : Return New String() {"1", "5"}
            Case clm.Equals(clm径) : Return New String() {"1.0", "100.0"}
            Case clm.Equals(clm上層素線径) : Return New String() {"0.10", "10.00"}
            Case clm.Equals(clm計算断面積), clm.Equals(clm切断荷重_SI) : Return New String() {"0.1", "9999.9"}
            Case clm.Equals(clm切断荷重_CGS) : Return New String() {"0.01", "999.99"}
            Case clm.Equals(clm単位重量) : Return New String() {"0.001", "99.999"}
        End Select
        Return Nothing
    End Function

    ''' <summary>
    ''' セル入力値の検証 (数値の範囲)
    ''' </summary>
    Private Sub dgvWireMainte_CellValidating(ByVal sender As Object, _
                                               ByVal e As System.Windows.Forms.DataGridViewCellValidatingEventArgs) Handles dgvWireMainte.CellValidating

        If dgvWireMainte.DataSource Is Nothing OrElse _IsFormLoading Then
            Exit Sub
        End If

        Dim clm As DataGridViewColumn = dgvWireMainte.Columns(e.ColumnIndex)

        '未入力なら編集を取り消す
        If String.IsNullOrEmpty(e.FormattedValue.ToString()) Then
            dgvWireMainte.CancelEdit()
            Exit Sub
        End If

        Dim isError As Boolean = False
        Dim scope() As String = GetScope(clm)
        If scope IsNot Nothing Then
            Dim strValue As String = MathSn.NumHalfConvert(e.FormattedValue.ToString())
            isError = Not Check.CheckValueScope(strValue, scope(0), scope(1), Not scope(0).Contains("."))
        End If

        'エラー時は再入力させる
        If isError Then
            dgvWireMainte.CancelEdit()
            e.Cancel = True
            If Not dgvWireMainte.CurrentCell.IsInEditMode Then
                dgvWireMainte.BeginEdit(True)
            End If
        End If

    End Sub

    ''' <summary>
    ''' 保存
    ''' </summary>
    Private Sub btnSave_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSave.Click

        Me.dgvWireMainte.EndEdit()

        If Me.IsWireDBUnchanged Then
            MessageBoxCust.Show("更新項目はありません。", _
                                "更新不要", _
                                MessageBoxButtons.OK, _
                                MessageBoxIcon.Asterisk)
            Exit Sub
        End If

        '必須入力項目の確認 (追加・変更した行の全ての列)
        For Each dr As DataRow In Me.dsWire.WireData.Select("", "", DataViewRowState.Added Or DataViewRowState.ModifiedCurrent)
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
            Me.taWireData.Fill(Me.dsWire.WireData)
        End If

    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click

        Me.Close()

    End Sub

    ''' <summary>
    ''' WireData テーブルをトランザクションの中で更新する
    ''' </summary>
    ''' <returns>更新成功時True</returns>
    Private Function DbUpdate() As Boolean

        Dim cn As OleDbConnection = Nothing
        Dim tran As OleDbTransaction = Nothing

        Try
            cn = Me.taWireData.OpenConnection()
            tran = Me.taWireData.BeginTransaction(cn)
            Me.taWireData.Update(Me.dsWire.WireData)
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
            Me.taWireData.CloseConnection()
        End Try

        MessageBoxCust.Show("更新が完了しました。", "更新完了", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        Return True

    End Function

End Class
