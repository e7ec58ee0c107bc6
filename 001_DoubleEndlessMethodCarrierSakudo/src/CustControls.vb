''' <summary>入力規制付きテキストボックス (整数・正の整数・実数・正の実数)</summary>
Public Class TextBox_Cust
    Inherits System.Windows.Forms.TextBox

    ''' <summary>
    ''' The Plus variants differ from their signed counterparts only by not allowing a minus sign.
    ''' IntNumberPlus accepts digits alone.
    ''' </summary>
    Public Enum Inputregulation_Type
        IntNumber
        IntNumberPlus
        RealNumber
        RealNumberPlus
    End Enum

    Public Property InputValueRegulation As Inputregulation_Type = Inputregulation_Type.RealNumber

    ' 規制に合わない文字のキー入力を捨てる
    Protected Overrides Sub OnKeyPress(ByVal e As KeyPressEventArgs)
        Dim allowed As String = "0123456789"
        Select Case InputValueRegulation
            Case Inputregulation_Type.IntNumber : allowed &= "-"
            Case Inputregulation_Type.RealNumber : allowed &= ".-"
            Case Inputregulation_Type.RealNumberPlus : allowed &= "."
        End Select
        ' Control characters such as Backspace and Ctrl+V always pass this filter. The checks
        ' below can only set Handled, never clear it.
        If Not Char.IsControl(e.KeyChar) AndAlso Not allowed.Contains(e.KeyChar) Then e.Handled = True
        ' 小数点は一つまで、マイナスは先頭に一つだけ (選択中の文字は置き換わるので数えない)
        Dim rest As String = Text.Remove(SelectionStart, SelectionLength)
        If e.KeyChar = "."c AndAlso rest.Contains(".") Then e.Handled = True
        ' A minus is accepted only with the caret at position 0 and no minus left in the remaining
        ' text.
        If e.KeyChar = "-"c AndAlso (SelectionStart > 0 OrElse rest.Contains("-")) Then e.Handled = True
        ' The base call comes last so that a character marked Handled is not inserted.
        MyBase.OnKeyPress(e)
    End Sub
End Class

''' <summary>Enter キーで左右または上下にセルを移るグリッド</summary>
Public Class DataGridView_Cust
    Inherits System.Windows.Forms.DataGridView

    Public Enum EnterMode_Type
        LeftRight
        UpDown
    End Enum

    Public Enum RightLeftMode_Type
        LeftRight
    End Enum

    Public Property EnterFocus As EnterMode_Type
    Public Property RightLeftFocus As RightLeftMode_Type
    ''' <summary>True: Tab と Enter は読み取り専用でないセルだけに止まる</summary>
    Public Property TabStopNotReadOnly As Boolean

    ''' <summary>
    ''' Only plain Enter and Tab are taken here; Shift+Tab differs from Keys.Tab and goes to the
    ''' base. Tab always moves right, and Enter moves down only in UpDown mode. Returning True keeps
    ''' the form from acting on the key.
    ''' </summary>
    Protected Overrides Function ProcessDialogKey(ByVal keyData As Keys) As Boolean
        If keyData = Keys.Enter OrElse keyData = Keys.Tab Then
            MoveNextCell(keyData = Keys.Enter AndAlso EnterFocus = EnterMode_Type.UpDown)
            Return True
        End If
        Return MyBase.ProcessDialogKey(keyData)
    End Function

    Protected Overrides Function ProcessDataGridViewKey(ByVal e As KeyEventArgs) As Boolean
        ' Sends Enter and Tab through the same path when the grid is not editing, so both states
        ' move the same way.
        If e.KeyData = Keys.Enter OrElse e.KeyData = Keys.Tab Then Return ProcessDialogKey(e.KeyData)
        Return MyBase.ProcessDataGridViewKey(e)
    End Function

    ' 次のセル (右、行末なら次の行の先頭、upDown なら下) へ。TabStopNotReadOnly では読み取り専用を飛ばす
    Private Sub MoveNextCell(ByVal upDown As Boolean)
        ' Returns without moving when the grid has no current cell, such as an empty grid.
        If CurrentCell Is Nothing Then Return
        ' Commits the edit before the current cell changes.
        EndEdit()
        Dim col As Integer = CurrentCell.ColumnIndex, row As Integer = CurrentCell.RowIndex
        ' The loop bound lets it visit each cell at most once while wrapping. In a 2×3 grid at row
        ' 1, column 2, moving right wraps to row 0, column 0. If no cell qualifies, the current
        ' cell stays.
        For i As Integer = 1 To RowCount * ColumnCount
            If upDown Then
                row += 1
                If row >= RowCount Then row = 0 : col = (col + 1) Mod ColumnCount
            Else
                col += 1
                If col >= ColumnCount Then col = 0 : row = (row + 1) Mod RowCount
            End If
            Dim c As DataGridViewCell = Rows(row).Cells(col)
            ' Hidden cells are always skipped. Read-only cells are skipped only when
            ' TabStopNotReadOnly is set.
            If c.Visible AndAlso Not (TabStopNotReadOnly AndAlso c.ReadOnly) Then
                CurrentCell = c
                Return
            End If
        Next
    End Sub
End Class

''' <summary>ワイヤ選択などに使うコンボボックス</summary>
Public Class cmb_Cust
    Inherits System.Windows.Forms.ComboBox
End Class
