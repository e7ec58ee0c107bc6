' Restricts and normalises numeric input in the form's six grids through three stages: a key
' filter, a range check when a cell is left, and a rounding and formatting pass on accepted
' values. The KeyPress handler reads the form field dtgv to know which grid is being edited, and
' lets through only digits, control keys and, in chosen columns, '.' or '-'. Each grid's
' CellValidating handler checks the text against fixed bounds and, on failure, cancels and reverts
' the edit, so only values that pass reach CellValidated, which rewrites them with a fixed number
' of decimals. In DataGridView_Syu, _Yoko, _Maki and _Ni, column 4's bounds and decimals follow
' rdoKgf, and DataGridView2's column 0 decides whether the rest of its row is editable.
Imports System.Windows.Forms.Control
Imports Gslsn08.Sys
Partial Public Class FrmWireSakuRikakuJoken
    Inherits System.Windows.Forms.Form

#Region "dataGridViewTextBox_KeyPress"
    ''' <summary>
    ''' Per-keystroke filter for the grid editing text boxes; it has no Handles clause, so it runs
    ''' only for editing controls it has been attached to with AddHandler, and it relies on dtgv
    ''' naming the grid whose CurrentCell is being edited.
    ''' </summary>
    Private Sub dataGridViewTextBox_KeyPress(ByVal sender As System.Object, _
      ByVal e As System.Windows.Forms.KeyPressEventArgs)

        Dim AscCode As Short = CShort(Asc(e.KeyChar))
        ' dtgv picks the grid: 1 DataGridView1, 2 DataGridView2, 3 Syu, 4 Yoko, 5 Maki, 6 Ni; any
        ' other value matches no case, so every key passes through unfiltered.
        Select Case dtgv
            Case 1
                ' Column 1 of DataGridView1 accepts digits, '.' (code 46), backspace, tab and
                ' Enter; '-' is refused, matching its 1.0 to 999.0 range. For example, typing '-'
                ' gives code 45, which fails every exception test, so it is suppressed.
                If DataGridView1.CurrentCell.ColumnIndex = 1 Then
                    '数字と[.- 小数点１回]以外の時は、イベントをキャンセルする
                    If (Not ((Chr(AscCode) >= "0") And (Chr(AscCode) <= "9")) _
                                        And (Chr(AscCode) <> vbBack) _
                                        And (Chr(AscCode) <> vbTab) _
                                        And (e.KeyChar <> vbCr) _
                                       And (AscCode <> 46)) Then
                        AscCode = 0
                        ' Setting Handled to True is what stops the character from reaching the
                        ' cell's text box.
                        e.Handled = True
                    End If
                ElseIf ((Not ((Chr(AscCode) >= "0") And (Chr(AscCode) <= "9"))) _
                       And (Chr(AscCode) <> vbBack) _
                       And (Chr(AscCode) <> vbTab) _
                       And (e.KeyChar <> vbCr) _
                      And (e.KeyChar <> "-") _
                      And (e.KeyChar <> ".")) Then
                    AscCode = 0
                    e.Handled = True
                End If
            Case 2  '2014/05／05
                ' In DataGridView2, columns 0, 1 and 3 take unsigned numbers only, while column 2
                ' falls to the branch below that also allows '-', matching its -200.0 to 200.0
                ' bounds.
                If DataGridView2.CurrentCell.ColumnIndex = 0 Or DataGridView2.CurrentCell.ColumnIndex = 1 Or DataGridView2.CurrentCell.ColumnIndex = 3 Then
                    '数字と[.- 小数点１回]以外の時は、イベントをキャンセルする
                    If (Not ((Chr(AscCode) >= "0") And (Chr(AscCode) <= "9")) _
                                        And (Chr(AscCode) <> vbBack) _
                                        And (Chr(AscCode) <> vbTab) _
                                        And (e.KeyChar <> vbCr) _
                                       And (AscCode <> 46)) Then
                        AscCode = 0
                        e.Handled = True
                    End If
                ElseIf ((Not ((Chr(AscCode) >= "0") And (Chr(AscCode) <= "9"))) _
                       And (Chr(AscCode) <> vbBack) _
                       And (Chr(AscCode) <> vbTab) _
                       And (e.KeyChar <> vbCr) _
                      And (e.KeyChar <> "-") _
                      And (e.KeyChar <> ".")) Then
                    AscCode = 0
                    e.Handled = True
                End If
            Case 3
                ' For the grids in cases 3 to 6, only column 4 may hold a decimal point; every
                ' other column of these grids is limited to whole digits.
                If DataGridView_Syu.CurrentCell.ColumnIndex = 4 Then
                    '数字と[.- 小数点１回]以外の時は、イベントをキャンセルする
                    If (Not ((Chr(AscCode) >= "0") And (Chr(AscCode) <= "9")) _
                                        And (Chr(AscCode) <> vbBack) _
                                        And (Chr(AscCode) <> vbTab) _
                                        And (e.KeyChar <> vbCr) _
                                       And (AscCode <> 46)) Then
                        AscCode = 0
                        e.Handled = True
                    End If
                ElseIf ((Not ((Chr(AscCode) >= "0") And (Chr(AscCode) <= "9"))) _
                       And (Chr(AscCode) <> vbBack) _
                       And (Chr(AscCode) <> vbTab) _
                       And (e.KeyChar <> vbCr)) Then
                    AscCode = 0
                    e.Handled = True
                End If
            Case 4
                ' Same rule as case 3, applied to DataGridView_Yoko: column 4 decimal, other
                ' columns digits only.
                If DataGridView_Yoko.CurrentCell.ColumnIndex = 4 Then
                    '数字と[.- 小数点１回]以外の時は、イベントをキャンセルする
                    If (Not ((Chr(AscCode) >= "0") And (Chr(AscCode) <= "9")) _
                                        And (Chr(AscCode) <> vbBack) _
                                        And (Chr(AscCode) <> vbTab) _
                                        And (e.KeyChar <> vbCr) _
                                       And (AscCode <> 46)) Then
                        AscCode = 0
                        e.Handled = True
                    End If
                ElseIf ((Not ((Chr(AscCode) >= "0") And (Chr(AscCode) <= "9"))) _
                       And (Chr(AscCode) <> vbBack) _
                       And (Chr(AscCode) <> vbTab) _
                       And (e.KeyChar <> vbCr)) Then
                    AscCode = 0
                    e.Handled = True
                End If
            Case 5
                ' Same rule for DataGridView_Maki, whose column 4 shares the unit-dependent bounds
                ' checked in its CellValidating handler.
                If DataGridView_Maki.CurrentCell.ColumnIndex = 4 Then
                    '数字と[.- 小数点１回]以外の時は、イベントをキャンセルする
                    If (Not ((Chr(AscCode) >= "0") And (Chr(AscCode) <= "9")) _
                                        And (Chr(AscCode) <> vbBack) _
                                        And (Chr(AscCode) <> vbTab) _
                                        And (e.KeyChar <> vbCr) _
                                       And (AscCode <> 46)) Then
                        AscCode = 0
                        e.Handled = True
                    End If
                ElseIf ((Not ((Chr(AscCode) >= "0") And (Chr(AscCode) <= "9"))) _
                       And (Chr(AscCode) <> vbBack) _
                       And (Chr(AscCode) <> vbTab) _
                       And (e.KeyChar <> vbCr)) Then
                    AscCode = 0
                    e.Handled = True
                End If

            Case 6
                ' Same rule for DataGridView_Ni; its editing column is again column 4.
                If DataGridView_Ni.CurrentCell.ColumnIndex = 4 Then
                    '数字と[.- 小数点１回]以外の時は、イベントをキャンセルする
                    If (Not ((Chr(AscCode) >= "0") And (Chr(AscCode) <= "9")) _
                                        And (Chr(AscCode) <> vbBack) _
                                        And (Chr(AscCode) <> vbTab) _
                                        And (e.KeyChar <> vbCr) _
                                       And (AscCode <> 46)) Then
                        AscCode = 0
                        e.Handled = True
                    End If
                ElseIf ((Not ((Chr(AscCode) >= "0") And (Chr(AscCode) <= "9"))) _
                       And (Chr(AscCode) <> vbBack) _
                       And (Chr(AscCode) <> vbTab) _
                       And (e.KeyChar <> vbCr)) Then
                    AscCode = 0
                    e.Handled = True
                End If

        End Select
    End Sub
#End Region
    '============================================================================================================================================================================================================

#Region "DataGridView1_CellValidated"
    ''' <summary>
    ''' Runs only after DataGridView1_CellValidating has let the value through, and rewrites columns
    ''' 1 and 2 into one-decimal text.
    ''' </summary>
    Private Sub DataGridView1_CellValidated(ByVal sender As System.Object, _
       ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellValidated

        Dim C As Integer = e.ColumnIndex
        Dim R As Integer = e.RowIndex

        'セルに、値が入力されていなければ中断
        If DataGridView1.Rows(R).Cells(C).Value = vbNullString Then Exit Sub

        Select Case C                   '2014/09
            Case 1
                ' The value goes through Sys.MathSn.MyRoundDown with 1 as the digit argument, then
                ' through the mask "###0.0", which always shows one decimal and at least one
                ' integer digit; if the call returns 5, the cell stores "5.0".
                DataGridView1.Rows(R).Cells(C).Value = Format(Sys.MathSn.MyRoundDown(DataGridView1.Rows(R).Cells(C).Value, 1, False, ""), "###0.0")
            Case 2
                DataGridView1.Rows(R).Cells(C).Value = Format(Sys.MathSn.MyRoundDown(DataGridView1.Rows(R).Cells(C).Value, 1, False, ""), "###0.0")
        End Select
    End Sub
#End Region
    '============================================================================================================================================================================================================

#Region "DataGridView1_CellValidating"
    ''' <summary>
    ''' Range check made before the new text is committed. Setting e.Cancel keeps the user in the
    ''' cell, and CancelEdit throws away the typed text and puts back the previous value.
    ''' </summary>
    Private Sub DataGridView1_CellValidating(ByVal sender As System.Object, _
     ByVal e As System.Windows.Forms.DataGridViewCellValidatingEventArgs) Handles DataGridView1.CellValidating

        Dim FormattedValue As String = CStr(e.FormattedValue)
        Dim C As Integer = e.ColumnIndex
        Dim R As Integer = e.RowIndex
        Select Case C
            Case 1
                ' Column 1 must fall within the bounds "1.0" and "999.0", which
                ' Check.CheckValueScope receives as strings together with the raw text.
                If Not Check.CheckValueScope(FormattedValue, "1.0", "999.0", False) Then   '2014/05/23
                    e.Cancel = True
                    DataGridView1.CancelEdit()
                End If
            Case 2
                If Not Check.CheckValueScope(FormattedValue, "-200.0", "200.0", False) Then   '2014/05/23
                    e.Cancel = True
                    DataGridView1.CancelEdit()
                End If

            ' Column 0 and any other column are accepted without a check.
            Case Else
        End Select
    End Sub
#End Region
    '============================================================================================================================================================================================================

#Region "DataGridView2_CellValidated"
    ''' <summary>
    ''' DataGridView2 columns 1 to 3 are rewritten to one decimal once accepted; column 0 keeps the
    ''' text as typed, because its value goes to KeiNoCheck instead of being formatted.
    ''' </summary>
    Private Sub DataGridView2_CellValidated(ByVal sender As System.Object, _
       ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView2.CellValidated

        Dim C As Integer = e.ColumnIndex
        Dim R As Integer = e.RowIndex

        'セルに、値が入力されていなければ中断
        If DataGridView2.Rows(R).Cells(C).Value = vbNullString Then Exit Sub

        Select Case C                   '2014/09
            Case 1
                DataGridView2.Rows(R).Cells(C).Value = Format(Sys.MathSn.MyRoundDown(DataGridView2.Rows(R).Cells(C).Value, 1, False, ""), "###0.0")
            Case 2
                DataGridView2.Rows(R).Cells(C).Value = Format(Sys.MathSn.MyRoundDown(DataGridView2.Rows(R).Cells(C).Value, 1, False, ""), "###0.0")
            Case 3
                DataGridView2.Rows(R).Cells(C).Value = Format(Sys.MathSn.MyRoundDown(DataGridView2.Rows(R).Cells(C).Value, 1, False, ""), "###0.0")
        End Select
    End Sub
#End Region
    '============================================================================================================================================================================================================

#Region "DataGridView2_CellValidating"
    ''' <summary>
    ''' DataGridView2's column 0 gates its row: a valid non-empty entry unlocks columns 1 to 3, and
    ''' an empty one locks them. The other columns have their own bounds.
    ''' </summary>
    Private Sub DataGridView2_CellValidating(ByVal sender As System.Object, _
     ByVal e As System.Windows.Forms.DataGridViewCellValidatingEventArgs) Handles DataGridView2.CellValidating

        Dim FormattedValue As String = CStr(e.FormattedValue)
        Dim C As Integer = e.ColumnIndex
        Dim R As Integer = e.RowIndex
        Select Case C
            Case 0
                ' With nothing selected in cmbRikakuKeikan, column 0 is accepted unchecked and the
                ' ReadOnly state of columns 1 to 3 is left as it was.
                If cmbRikakuKeikan.SelectedIndex = -1 Then Exit Sub
                If Not KeiNoCheck(FormattedValue) Then    '2014/09
                    e.Cancel = True
                    DataGridView2.CancelEdit()
                Else
                    ' DataGridView2(i, R) indexes by column then row, so this loop toggles columns
                    ' 1, 2 and 3 of the row being validated only.
                    If FormattedValue <> vbNullString Then              '追記2014/09
                        For i As Integer = 1 To 3
                            DataGridView2(i, R).ReadOnly = False
                        Next i
                    Else
                        For i As Integer = 1 To 3
                            DataGridView2(i, R).ReadOnly = True
                        Next i
                    End If
                End If
            Case 1
                ' An empty column 1 is accepted; only non-empty text goes to KeiL1Check, which
                ' also receives the row index R so it can check the value against that row.
                If FormattedValue <> vbNullString Then          '追記2014/09
                    If Not KeiL1Check(FormattedValue, R) Then '追記2014/09『キーを見てキーより小さいかで』
                        e.Cancel = True
                        DataGridView2.CancelEdit()
                    End If
                End If
            Case 2
                ' Column 2 is the only signed column in this grid, which is why the key filter
                ' lets '-' through there.
                If Not Check.CheckValueScope(FormattedValue, "-200.0", "200.0", False) Then
                    e.Cancel = True
                    DataGridView2.CancelEdit()
                End If
            Case 3
                ' Column 3 is held between "1.0" and "50.0", a narrower range than the one
                ' DataGridView1 uses.
                If Not Check.CheckValueScope(FormattedValue, "1.0", "50.0", False) Then     '2014/05/23
                    e.Cancel = True
                    DataGridView2.CancelEdit()
                End If

        End Select
    End Sub
#End Region
    '============================================================================================================================================================================================================

#Region "DataGridView_Syu_CellValidated"
    ''' <summary>
    ''' Reformats column 4 of DataGridView_Syu once it has passed validation. The number of decimals
    ''' depends on the unit radio at the time the cell is left.
    ''' </summary>
    Private Sub DataGridView_Syu_CellValidated(ByVal sender As System.Object, _
           ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView_Syu.CellValidated

        ' Reads the cell's formatted display text, not its raw Value, and later converts it with
        ' CDec; this holds only for numeric text, which the key filter and the validating range
        ' check are there to ensure.
        Dim FormattedValue As String = CStr(DataGridView_Syu.Rows(e.RowIndex).Cells(e.ColumnIndex).FormattedValue)
        Dim C As Integer = e.ColumnIndex

        'セルに、値が入力されていなければ中断
        If DataGridView_Syu.Rows(e.RowIndex).Cells(C).Value = vbNullString Then Exit Sub

        Select Case C
            Case 4
                ' When rdoKgf is checked the value keeps three decimals, otherwise two; if
                ' MyRoundDown returns 12.5, the cell becomes "12.500" under kgf and "12.50"
                ' otherwise.
                If rdoKgf.Checked Then  '単位（kgf)
                    If FormattedValue <> vbNullString Then
                        DataGridView_Syu.Rows(e.RowIndex).Cells(e.ColumnIndex).Value = Format(Sys.MathSn.MyRoundDown(CDec(FormattedValue), 3, False, ""), "###0.000")
                    End If
                Else
                    If FormattedValue <> vbNullString Then
                        DataGridView_Syu.Rows(e.RowIndex).Cells(e.ColumnIndex).Value = Format(Sys.MathSn.MyRoundDown(CDec(FormattedValue), 2, False, ""), "###0.00")
                    End If
                End If
        End Select
    End Sub

    ''' <summary>
    ''' Range check for column 4 of DataGridView_Syu, with bounds taken from the unit radio; a
    ''' failure keeps the user in the cell and restores the previous value.
    ''' </summary>
    Private Sub DataGridView_Syu_CellValidating(ByVal sender As System.Object, _
   ByVal e As System.Windows.Forms.DataGridViewCellValidatingEventArgs) Handles DataGridView_Syu.CellValidating

        Dim FormattedValue As String = CStr(e.FormattedValue)
        Dim C As Integer = e.ColumnIndex

        Select Case C
            Case 4
                ' With kgf the allowed span is "1.000" to "20.000", otherwise "10.00" to "200.00";
                ' the bounds' decimal places match the formats used in the CellValidated handler.
                If rdoKgf.Checked Then
                    If Not ModKansuu.CheckValueDgvScope(FormattedValue, "1.000", "20.000") Then
                        e.Cancel = True '設定されるセルがキャンセル対象かをブール値で指定する
                        Me.DataGridView_Syu.CancelEdit() '元に値に戻す
                    End If
                Else
                    If Not ModKansuu.CheckValueDgvScope(FormattedValue, "10.00", "200.00") Then
                        e.Cancel = True '設定されるセルがキャンセル対象かをブール値で指定する
                        Me.DataGridView_Syu.CancelEdit() '元に値に戻す
                    End If
                End If

        End Select
    End Sub
#End Region
    '============================================================================================================================================================================================================

#Region "DataGridView_Yoko_CellValidated"
    ''' <summary>
    ''' Same column 4 reformatting as the Syu grid, applied to DataGridView_Yoko: three decimals
    ''' with kgf, two otherwise, and empty cells left alone.
    ''' </summary>
    Private Sub DataGridView_Yoko_CellValidated(ByVal sender As System.Object, _
    ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView_Yoko.CellValidated

        Dim FormattedValue As String = CStr(DataGridView_Yoko.Rows(e.RowIndex).Cells(e.ColumnIndex).FormattedValue)
        Dim C As Integer = e.ColumnIndex

        'セルに、値が入力されていなければ中断
        If DataGridView_Yoko.Rows(e.RowIndex).Cells(C).Value = vbNullString Then Exit Sub

        Select Case C
            Case 4
                If rdoKgf.Checked Then  '単位（kgf)
                    If FormattedValue <> vbNullString Then
                        DataGridView_Yoko.Rows(e.RowIndex).Cells(e.ColumnIndex).Value = Format(Sys.MathSn.MyRoundDown(CDec(FormattedValue), 3, False, ""), "###0.000")
                    End If
                Else
                    If FormattedValue <> vbNullString Then
                        DataGridView_Yoko.Rows(e.RowIndex).Cells(e.ColumnIndex).Value = Format(Sys.MathSn.MyRoundDown(CDec(FormattedValue), 2, False, ""), "###0.00")
                    End If
                End If
        End Select
    End Sub

    ''' <summary>
    ''' Column 4 of DataGridView_Yoko is checked against the same unit-dependent bounds as the Syu
    ''' grid, through ModKansuu.CheckValueDgvScope.
    ''' </summary>
    Private Sub DataGridView_Yoko_CellValidating(ByVal sender As System.Object, _
   ByVal e As System.Windows.Forms.DataGridViewCellValidatingEventArgs) Handles DataGridView_Yoko.CellValidating

        Dim FormattedValue As String = CStr(e.FormattedValue)
        Dim C As Integer = e.ColumnIndex

        Select Case C
            Case 4
                If rdoKgf.Checked Then
                    If Not ModKansuu.CheckValueDgvScope(FormattedValue, "1.000", "20.000") Then
                        e.Cancel = True '設定されるセルがキャンセル対象かをブール値で指定する
                        Me.DataGridView_Yoko.CancelEdit() '元に値に戻す
                    End If
                Else
                    If Not ModKansuu.CheckValueDgvScope(FormattedValue, "10.00", "200.00") Then
                        e.Cancel = True '設定されるセルがキャンセル対象かをブール値で指定する
                        Me.DataGridView_Yoko.CancelEdit() '元に値に戻す
                    End If
                End If

        End Select
    End Sub
#End Region
    '============================================================================================================================================================================================================

#Region "DataGridView_Maki_CellValidated"
    ''' <summary>
    ''' Reformats column 4 of DataGridView_Maki after it is accepted, with rdoKgf again choosing
    ''' three or two decimals.
    ''' </summary>
    Private Sub DataGridView_Maki_CellValidated(ByVal sender As System.Object, _
          ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView_Maki.CellValidated

        Dim FormattedValue As String = CStr(DataGridView_Maki.Rows(e.RowIndex).Cells(e.ColumnIndex).FormattedValue)
        Dim C As Integer = e.ColumnIndex

        'セルに、値が入力されていなければ中断
        If DataGridView_Maki.Rows(e.RowIndex).Cells(C).Value = vbNullString Then Exit Sub

        Select Case C
            Case 4
                If rdoKgf.Checked Then  '単位（kgf)
                    If FormattedValue <> vbNullString Then
                        DataGridView_Maki.Rows(e.RowIndex).Cells(e.ColumnIndex).Value = Format(Sys.MathSn.MyRoundDown(CDec(FormattedValue), 3, False, ""), "###0.000")
                    End If
                Else
                    If FormattedValue <> vbNullString Then
                        DataGridView_Maki.Rows(e.RowIndex).Cells(e.ColumnIndex).Value = Format(Sys.MathSn.MyRoundDown(CDec(FormattedValue), 2, False, ""), "###0.00")
                    End If
                End If
        End Select
    End Sub

    ''' <summary>
    ''' Rejects a column 4 entry of DataGridView_Maki outside 1.000 to 20.000 under kgf, or outside
    ''' 10.00 to 200.00 otherwise, and rolls the cell back to its previous value.
    ''' </summary>
    Private Sub DataGridView_Maki_CellValidating(ByVal sender As System.Object, _
   ByVal e As System.Windows.Forms.DataGridViewCellValidatingEventArgs) Handles DataGridView_Maki.CellValidating

        Dim FormattedValue As String = CStr(e.FormattedValue)
        Dim C As Integer = e.ColumnIndex

        Select Case C
            Case 4
                If rdoKgf.Checked Then
                    If Not ModKansuu.CheckValueDgvScope(FormattedValue, "1.000", "20.000") Then
                        e.Cancel = True '設定されるセルがキャンセル対象かをブール値で指定する
                        Me.DataGridView_Maki.CancelEdit() '元に値に戻す
                    End If
                Else
                    If Not ModKansuu.CheckValueDgvScope(FormattedValue, "10.00", "200.00") Then
                        e.Cancel = True '設定されるセルがキャンセル対象かをブール値で指定する
                        Me.DataGridView_Maki.CancelEdit() '元に値に戻す
                    End If
                End If

        End Select
    End Sub
#End Region
    '============================================================================================================================================================================================================

#Region "DataGridView_Ni_CellValidated"
    ''' <summary>
    ''' Last of the four matching formatters: column 4 of DataGridView_Ni is rounded through
    ''' MyRoundDown and written back as text in the mask chosen by rdoKgf.
    ''' </summary>
    Private Sub DataGridView_Ni_CellValidated(ByVal sender As System.Object, _
                        ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView_Ni.CellValidated

        Dim FormattedValue As String = CStr(DataGridView_Ni.Rows(e.RowIndex).Cells(e.ColumnIndex).FormattedValue)
        Dim C As Integer = e.ColumnIndex

        'セルに、値が入力されていなければ中断
        If DataGridView_Ni.Rows(e.RowIndex).Cells(C).Value = vbNullString Then Exit Sub

        Select Case C
            Case 4
                If rdoKgf.Checked Then  '単位（kgf)
                    If FormattedValue <> vbNullString Then
                        DataGridView_Ni.Rows(e.RowIndex).Cells(e.ColumnIndex).Value = Format(Sys.MathSn.MyRoundDown(CDec(FormattedValue), 3, False, ""), "###0.000")
                    End If
                Else
                    If FormattedValue <> vbNullString Then
                        DataGridView_Ni.Rows(e.RowIndex).Cells(e.ColumnIndex).Value = Format(Sys.MathSn.MyRoundDown(CDec(FormattedValue), 2, False, ""), "###0.00")
                    End If
                End If
        End Select
    End Sub

#End Region
    '============================================================================================================================================================================================================

#Region "DataGridView_Ni_CellValidating"
    ''' <summary>
    ''' Range gate for column 4 of DataGridView_Ni; only text that passes here reaches the formatter
    ''' above.
    ''' </summary>
    Private Sub DataGridView_Ni_CellValidating(ByVal sender As System.Object, _
   ByVal e As System.Windows.Forms.DataGridViewCellValidatingEventArgs) Handles DataGridView_Ni.CellValidating

        Dim FormattedValue As String = CStr(e.FormattedValue)
        Dim C As Integer = e.ColumnIndex

        Select Case C
            Case 4
                If rdoKgf.Checked Then
                    ' The rdoKgf state is read afresh on every check, so switching units changes
                    ' the bounds for later edits; values already stored are not checked again
                    ' here.
                    If Not ModKansuu.CheckValueDgvScope(FormattedValue, "1.000", "20.000") Then
                        e.Cancel = True '設定されるセルがキャンセル対象かをブール値で指定する
                        Me.DataGridView_Ni.CancelEdit() '元に値に戻す
                    End If
                Else
                    If Not ModKansuu.CheckValueDgvScope(FormattedValue, "10.00", "200.00") Then
                        e.Cancel = True '設定されるセルがキャンセル対象かをブール値で指定する
                        Me.DataGridView_Ni.CancelEdit() '元に値に戻す
                    End If
                End If

        End Select
    End Sub

#End Region
End Class
