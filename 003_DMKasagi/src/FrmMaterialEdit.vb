' Maintains the Material table of a dsKasagi dataset through a grid bound to a BindingSource, both
' supplied by the caller. Rows are added straight to the table. A row is deleted one at a time,
' only if another row remains and no Kasagi row refers to its ID. Cell validation rejects material
' names that are non-alphanumeric, too long or already used in another row. Closing is cancelled
' while any added or modified row has an empty name.
Imports Gslsn08.Win.Forms
Imports Gslsn08.Sys
Imports System.Text.RegularExpressions

Public Class FrmMaterialEdit
    ''' <summary>
    ''' True when the current grid row's ID appears in the Material column of any Kasagi row, and
    ''' false when no cell is current. The delete button uses it to block removing a material that
    ''' is still referenced.
    ''' </summary>
    Private ReadOnly Property IsUsing() As Boolean
        Get
            If dgvMaterialMainte.CurrentCell IsNot Nothing Then
                Dim strID As Integer = Convert.ToInt32(dgvMaterialMainte.CurrentRow.Cells(Me.clmID.Name).Value)
                ' For a row with ID 3 the filter becomes "Material=3", and any returned row counts
                ' as in use.
                Dim dr() As DataRow = dsKasagi.Kasagi.Select(dsKasagi.Kasagi.MaterialColumn.ColumnName + "=" + strID.ToString)
                If dr.Length <> 0 Then
                    Return True
                End If
                Return False
            Else : Return False
            End If
        End Get
    End Property

    ''' <summary>
    ''' Set only while Load runs, so CellEnter and CellLeave skip styling while the grid is being
    ''' bound.
    ''' </summary>
    Private _IsFormLoading As Boolean = False
    Private ReadOnly Property IsFormLoading() As Boolean
        Get
            Return _IsFormLoading
        End Get
    End Property

    ''' <summary>
    ''' The dataset and binding source are the caller's objects, so edits made in this form act on
    ''' them directly.
    ''' </summary>
    Public Sub New(ByVal ds As DMKasagi.dsKasagi, ByVal bs As BindingSource)
        'この呼び出しはデザイナーで必要です。
        InitializeComponent()

        Me.dsKasagi = ds
        Me.bsMaterial = bs
    End Sub

    Private Sub FrmMaterialEdit_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        _IsFormLoading = True
        ' Binding raises cell events, which is why the loading flag is set around this step.
        Me.dgvMaterialMainte.DataSource = bsMaterial
        If Me.Owner IsNot Nothing Then
            Me.Icon = Me.Owner.Icon
        End If
        _IsFormLoading = False
    End Sub

    Private Sub FrmMaterialEdit_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' EndEdit commits any pending cell edit first, so the row-state query below sees it.
        dgvMaterialMainte.EndEdit()
        ' Only added or modified rows are checked, so an unchanged row with an empty name does not
        ' block closing.
        Dim drs() As DataRow = dsKasagi.Material.Select("", "", DataViewRowState.Added Or DataViewRowState.ModifiedCurrent)
        If drs.Length <> 0 Then
            For i As Integer = 0 To drs.Length - 1
                If String.IsNullOrEmpty(drs(i)(dsKasagi.Material.MaterialNameColumn).ToString) Then
                    For j As Integer = 0 To dgvMaterialMainte.RowCount - 1
                        ' The data row is matched back to its grid row by ID, so the empty name
                        ' cell can be focused before the warning.
                        If Convert.ToInt32(dgvMaterialMainte.Rows(j).Cells(Me.clmID.Name).Value) = Convert.ToInt32(drs(i)(dsKasagi.Material.IDColumn)) Then
                            dgvMaterialMainte.CurrentCell = dgvMaterialMainte.Rows(j).Cells(Me.clmMaterialName.Name)
                            MessageBoxCust.Show("材質名が入力されていません。", "材質名が未入力です。", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                            ' Cancelling keeps the form open, and only the first offending row is
                            ' reported.
                            e.Cancel = True
                            Exit Sub
                        End If
                    Next
                End If
            Next
        End If
    End Sub

    Private Sub btnRowAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRowAdd.Click
        ' Adds a blank row that the grid shows through the binding source. Its name must be filled
        ' in before the form can close.
        dsKasagi.Material.Rows.Add()
    End Sub

    Private Sub btnRowDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRowDelete.Click
        If dgvMaterialMainte.CurrentRow Is Nothing Then Return
        If dgvMaterialMainte.RowCount <= 1 Then
            MessageBoxCust.Show("全てのデータを削除する事はできません", "全削除", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Return
        End If
        If dgvMaterialMainte.SelectedRows.Count > 1 Then
            MessageBoxCust.Show("削除は1行毎に行ってください。", "行削除", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Return
        End If
        If IsUsing Then
            MessageBoxCust.Show("この材質は現在使用されている為削除する事はできません。", "削除できません", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Return
        End If
        Dim res As Windows.Forms.DialogResult = MessageBoxCust.Show("選択行を削除してもよろしいですか？", "選択行の削除", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)
        If res = Windows.Forms.DialogResult.No Then Return
        ' The current grid row is converted to its DataRow and deleted. Under standard DataRow
        ' behaviour, a newly added row disappears at once and an existing row becomes Deleted.
        ConvertSn.ConversionFromDgrToDr(dgvMaterialMainte.CurrentRow).Delete()
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub dgvNtTowerMainte_CellEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvMaterialMainte.CellEnter
        If IsFormLoading Then Return
        ' Highlights the current cell in light cyan. CellLeave clears the highlight by resetting
        ' the colour to an empty value.
        dgvMaterialMainte.CurrentCell.Style.SelectionBackColor = Color.FromArgb(230, 255, 255)
    End Sub

    Private Sub dgvNtTowerMainte_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles dgvMaterialMainte.CellFormatting
        Dim targetColumn As DataGridViewColumn = Me.dgvMaterialMainte.Columns(e.ColumnIndex)
        If targetColumn.Equals(clmMaterialName) Then
            ' Empty names are drawn in silver, or gray when selected. A null value keeps the
            ' default colours.
            If e.Value IsNot Nothing AndAlso String.IsNullOrEmpty(e.Value.ToString) Then
                e.CellStyle.ForeColor = Color.Silver
                e.CellStyle.SelectionForeColor = Color.Gray
            End If
        End If
    End Sub

    Private Sub dgvEnsenLine_CellLeave(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvMaterialMainte.CellLeave
        If IsFormLoading Then Return
        dgvMaterialMainte.CurrentCell.Style.SelectionBackColor = Nothing
    End Sub

    Private Sub dgvMaterialMainte_CellValidating(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellValidatingEventArgs) Handles dgvMaterialMainte.CellValidating
        If dgvMaterialMainte.DataSource Is Nothing Then Return
        ' An empty entry in any column is discarded by CancelEdit, which restores the previous
        ' value, and validation then passes.
        If String.IsNullOrEmpty(e.FormattedValue.ToString) Then
            dgvMaterialMainte.CancelEdit()
            Return
        End If
        If dgvMaterialMainte.Columns(e.ColumnIndex).Equals(clmMaterialName) Then
            ' "ABC123" passes, and "ab-1" fails the alphanumeric check. A name for which
            ' Str.StringByteReturn returns 9 fails the length check.
            If Str.StringByteReturn(e.FormattedValue.ToString) > 8 OrElse Not CheckAlphabetNum(e.FormattedValue.ToString) Then
                MessageBoxCust.Show("材質名は半角英数字で8文字以下で入力してください。", "半角英数で8文字以内で入力してください。", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                dgvMaterialMainte.CancelEdit()
                e.Cancel = True
                Return
            End If
            ' Compares the entry with every other row's value as an exact, case-sensitive string,
            ' so "abc" and "ABC" can both be stored.
            For i As Integer = 0 To dgvMaterialMainte.RowCount - 1
                If i <> e.RowIndex AndAlso dgvMaterialMainte.Rows(i).Cells(e.ColumnIndex).Value.ToString = e.FormattedValue.ToString Then
                    MessageBoxCust.Show("【" + e.FormattedValue.ToString + "】は登録されています。", "登録済みです。", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    dgvMaterialMainte.CancelEdit()
                    e.Cancel = True
                End If
            Next
        End If
    End Sub

    Private Function CheckAlphabetNum(ByVal str As String) As Boolean
        ' Any character outside ASCII letters and digits produces a non-empty match and rejects
        ' the string. An empty string has no match and returns True.
        Dim rgx As New Regex("[^A-Za-z0-9]")
        Dim mtc As Match = rgx.Match(str)
        If mtc.Length <> 0 Then Return False
        Return True
    End Function

End Class
