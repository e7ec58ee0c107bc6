' Drives the input screen for a double-endless cable-crane calculation. It does three jobs. First,
' when a cell in certain numeric grid columns starts editing, it attaches a shared KeyPress
' handler to the editor and records which grid is involved in dtgv. Second, when one of the four
' wire-rope combo boxes changes, it copies that rope's diameter, unit weight, cross-section area
' and breaking load from the shared table dt into row 0 of the matching grid, taking the load
' column in kgf or SI according to rdoKgf. Third, a family of msg routines rebuilds the guidance
' text in rtxtMessage, some reading rdoKgf, cmbKeikan or the grids, and the Enter handlers at the
' end call them when a control gains focus. The combo handlers index dt by SelectedIndex, so dt
' must already be filled with rows in the same order as the combo items.
Option Strict Off
Option Explicit On

Imports System.Windows.Forms
Imports System.Data.OleDb
Imports DblSakuCal

Partial Public Class FrmWireSakuRikakuJoken
    Inherits System.Windows.Forms.Form

    '編集データのセル選択
    Private Sub DataGridView_Ni_EditingControlShowing _
        (ByVal sender As Object, _
         ByVal e As DataGridViewEditingControlShowingEventArgs) _
         Handles DataGridView_Ni.EditingControlShowing
        ' The editor is cast to a text-box editing control, so other editor kinds, such as
        ' combo-box or check-box cells, are skipped rather than cast.
        If TypeOf e.Control Is DataGridViewTextBoxEditingControl Then
            Dim dgv As DataGridView = CType(sender, DataGridView)
            Dim tb As DataGridViewTextBoxEditingControl = _
                CType(e.Control, DataGridViewTextBoxEditingControl)
            ' The grid reuses one editing control across cells, so the handler is always detached
            ' first. Without this, each edit would stack another KeyPress subscription, and a
            ' column that should not be filtered would keep the handler left from the previous
            ' cell. Detaching a handler that is not attached does nothing.
            RemoveHandler tb.KeyPress, AddressOf dataGridViewTextBox_KeyPress
            ' Only the col_N_dansei column of this grid gets the key filter. When another column
            ' is edited, dtgv keeps whatever value the last filtered grid gave it.
            If dgv.CurrentCell.OwningColumn.Name = "col_N_dansei" Then
                AddHandler tb.KeyPress, AddressOf dataGridViewTextBox_KeyPress
                ' 6 marks this grid in the shared dtgv field, which is the only state here that
                ' tells the grids apart once the same KeyPress handler is attached.
                dtgv = 6
            End If
        End If
    End Sub

    '編集データのセル選択
    Private Sub DataGridView1_EditingControlShowing1 _
        (ByVal sender As Object, _
         ByVal e As DataGridViewEditingControlShowingEventArgs) _
         Handles DataGridView1.EditingControlShowing
        ' Same pattern as the handler above: the cast is made only for text-box editors.
        If TypeOf e.Control Is DataGridViewTextBoxEditingControl Then
            Dim dgv As DataGridView = CType(sender, DataGridView)
            Dim tb As DataGridViewTextBoxEditingControl = _
                CType(e.Control, DataGridViewTextBoxEditingControl)
            ' Detach before deciding, so moving from a filtered column to an unfiltered one leaves
            ' the reused editor without the handler.
            RemoveHandler tb.KeyPress, AddressOf dataGridViewTextBox_KeyPress
            ' The three span columns colKeikan1 to colKeikan3 get the filter. Or rather than
            ' OrElse means all three name comparisons are evaluated, which has no side effect
            ' here.
            If dgv.CurrentCell.OwningColumn.Name = "colKeikan1" _
               Or dgv.CurrentCell.OwningColumn.Name = "colKeikan2" Or dgv.CurrentCell.OwningColumn.Name = "colKeikan3" Then
                AddHandler tb.KeyPress, AddressOf dataGridViewTextBox_KeyPress
                ' 1 is the dtgv value for DataGridView1.
                dtgv = 1
            End If
        End If
    End Sub

    '編集データのセル選択
    Private Sub DataGridView2_EditingControlShowing _
        (ByVal sender As Object, _
         ByVal e As DataGridViewEditingControlShowingEventArgs) _
         Handles DataGridView2.EditingControlShowing
        ' Guard on the editor type before the cast below.
        If TypeOf e.Control Is DataGridViewTextBoxEditingControl Then
            Dim dgv As DataGridView = CType(sender, DataGridView)
            Dim tb As DataGridViewTextBoxEditingControl = _
                CType(e.Control, DataGridViewTextBoxEditingControl)
            ' Reset the shared handler on the reused editor before checking the current column.
            RemoveHandler tb.KeyPress, AddressOf dataGridViewTextBox_KeyPress
            ' Column4 to Column7 are the filtered columns in this grid. Any other column,
            ' including Column0 to Column3, edits without the handler.
            If dgv.CurrentCell.OwningColumn.Name = "Column4" _
               Or dgv.CurrentCell.OwningColumn.Name = "Column5" _
               Or dgv.CurrentCell.OwningColumn.Name = "Column6" _
               Or dgv.CurrentCell.OwningColumn.Name = "Column7" Then
                AddHandler tb.KeyPress, AddressOf dataGridViewTextBox_KeyPress
                ' 2 is the dtgv value for DataGridView2.
                dtgv = 2
            End If
        End If
    End Sub

#Region "主索ワイヤロープ　コンボボックス"
    ''' <summary>
    ''' Fills the main-rope grid from the selected rope row. Row 0 of DataGridView_Syu must already
    ''' exist, because the cells are written without a row-count check.
    ''' </summary>
    Private Sub cmbWireSyu_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbWireSyu.SelectedIndexChanged
        ' SelectedIndex is -1 when the combo has no selection, and dt.Rows(-1) would throw, so
        ' that case leaves the grid as it was.
        If cmbWireSyu.SelectedIndex <> -1 Then
            '選択データ表示
            DataGridView_Syu.Rows(0).Cells(0).Value = dt.Rows(cmbWireSyu.SelectedIndex).Item("径")
            ' Cells 0 to 3 are, in order, the dt columns for diameter, unit weight, calculated
            ' cross-section area and breaking load.
            DataGridView_Syu.Rows(0).Cells(1).Value = dt.Rows(cmbWireSyu.SelectedIndex).Item("単位重量")
            DataGridView_Syu.Rows(0).Cells(2).Value = dt.Rows(cmbWireSyu.SelectedIndex).Item("計算断面積")

            ' rdoKgf is read only when the selection changes, so toggling the unit later does not
            ' refresh this cell from within this handler.
            If rdoKgf.Checked Then
                ' The CGS value is formatted with "######0", giving an integer string with no
                ' decimals. For example, 12345.6 becomes "12346".
                DataGridView_Syu.Rows(0).Cells(3).Value = Format(dt.Rows(cmbWireSyu.SelectedIndex).Item("切断荷重_CGS"), "######0")
            Else
                ' The SI value is stored as the raw table value, not as a formatted string, so
                ' this cell holds different types depending on the unit choice.
                DataGridView_Syu.Rows(0).Cells(3).Value = dt.Rows(cmbWireSyu.SelectedIndex).Item("切断荷重_SI")
            End If
        End If
    End Sub
#End Region

#Region "横行索ワイヤロープ　コンボボックス"
    ''' <summary>
    ''' Fills the traverse-rope grid with the same four values, from the same table and in the same
    ''' column order as the main rope.
    ''' </summary>
    Private Sub cmbWireYoko_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbWireYoko.SelectedIndexChanged

        ' Skip when the combo is cleared (index -1), so no row is looked up.
        If cmbWireYoko.SelectedIndex <> -1 Then
            DataGridView_Yoko.Rows(0).Cells(0).Value = dt.Rows(cmbWireYoko.SelectedIndex).Item("径")
            DataGridView_Yoko.Rows(0).Cells(1).Value = dt.Rows(cmbWireYoko.SelectedIndex).Item("単位重量")
            DataGridView_Yoko.Rows(0).Cells(2).Value = dt.Rows(cmbWireYoko.SelectedIndex).Item("計算断面積")

            ' Unit choice decides between the rounded CGS breaking load and the unformatted SI
            ' value.
            If rdoKgf.Checked Then
                DataGridView_Yoko.Rows(0).Cells(3).Value = Format(dt.Rows(cmbWireYoko.SelectedIndex).Item("切断荷重_CGS"), "######0")
            Else
                DataGridView_Yoko.Rows(0).Cells(3).Value = dt.Rows(cmbWireYoko.SelectedIndex).Item("切断荷重_SI")
            End If
        End If

    End Sub
#End Region

#Region "巻上索ワイヤロープ　コンボボックス"
    ''' <summary>
    ''' Fills the hoist-rope grid from dt, using the same index-to-row alignment as the other rope
    ''' combos.
    ''' </summary>
    Private Sub cmbWireMaki_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbWireMaki.SelectedIndexChanged

        ' Index -1 means no selection, and the grid is left untouched.
        If cmbWireMaki.SelectedIndex <> -1 Then
            DataGridView_Maki.Rows(0).Cells(0).Value = dt.Rows(cmbWireMaki.SelectedIndex).Item("径")
            DataGridView_Maki.Rows(0).Cells(1).Value = dt.Rows(cmbWireMaki.SelectedIndex).Item("単位重量")
            DataGridView_Maki.Rows(0).Cells(2).Value = dt.Rows(cmbWireMaki.SelectedIndex).Item("計算断面積")

            ' The kgf branch stores a formatted integer string; the SI branch stores the raw
            ' value.
            If rdoKgf.Checked Then
                DataGridView_Maki.Rows(0).Cells(3).Value = Format(dt.Rows(cmbWireMaki.SelectedIndex).Item("切断荷重_CGS"), "######0")
            Else
                DataGridView_Maki.Rows(0).Cells(3).Value = dt.Rows(cmbWireMaki.SelectedIndex).Item("切断荷重_SI")
            End If
        End If

    End Sub
#End Region

#Region "荷上索ワイヤロープ　コンボボックス"
    ''' <summary>
    ''' Fills the lifting-rope grid, the one whose col_N_dansei column gets the key filter above.
    ''' </summary>
    Private Sub cmbWireNi_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbWireNi.SelectedIndexChanged

        ' Without a selection there is no dt row to read.
        If cmbWireNi.SelectedIndex <> -1 Then
            DataGridView_Ni.Rows(0).Cells(0).Value = dt.Rows(cmbWireNi.SelectedIndex).Item("径")
            DataGridView_Ni.Rows(0).Cells(1).Value = dt.Rows(cmbWireNi.SelectedIndex).Item("単位重量")
            DataGridView_Ni.Rows(0).Cells(2).Value = dt.Rows(cmbWireNi.SelectedIndex).Item("計算断面積")

            ' Same kgf/SI split as the other three rope handlers.
            If rdoKgf.Checked Then
                DataGridView_Ni.Rows(0).Cells(3).Value = Format(dt.Rows(cmbWireNi.SelectedIndex).Item("切断荷重_CGS"), "######0")
            Else
                DataGridView_Ni.Rows(0).Cells(3).Value = dt.Rows(cmbWireNi.SelectedIndex).Item("切断荷重_SI")
            End If
        End If

    End Sub
#End Region

#Region "索道名メッセージ"
    ''' <summary>
    ''' Each msg routine builds its text from scratch and overwrites rtxtMessage.Text, so only the
    ''' guidance for the most recent call is visible.
    ''' </summary>
    Private Sub msgSakuName()
        Dim Msg As String

        Msg = "  <<索道名>>" & System.Environment.NewLine & System.Environment.NewLine
        Msg = Msg & "　索道名を入力（20文字以内）" & System.Environment.NewLine
        rtxtMessage.Text = Msg

    End Sub
#End Region

#Region "索道径間メッセージ"
    Private Sub msgKekan()
        Dim Msg As String

        Msg = "  <<索道の径間数>>" & System.Environment.NewLine & System.Environment.NewLine
        Msg = Msg & "　索道の径間数を選択" & System.Environment.NewLine
        ' The 1 to 17 range is only displayed. Nothing here limits the combo to it.
        Msg = Msg & " 【選択可能範囲 1～17】"

        rtxtMessage.Text = Msg

    End Sub
#End Region

#Region "離隔検討をする径間数メッセージ"
    ''' <summary>
    ''' Shows the allowed range for the obstacle-clearance span count, capped at the smaller of 6
    ''' and the span count chosen in cmbKeikan.
    ''' </summary>
    Private Sub msgRikakuKeikan()
        Dim strMessage As String
        Dim intMyRikakuKeikan As Integer
        Dim intKentoKeikansu As Integer

        ' The cap of 6 is fixed, not read from any control.
        intKentoKeikansu = 6

        'コンボボックスデータが最小の時はコンボボックスデータを格納
        If intKentoKeikansu < cmbKeikan.SelectedIndex + 1 Then
            ' Worked example: with SelectedIndex 9 (10 spans), 6 < 10, so the range shown is 1 to
            ' 6. With SelectedIndex 2 (3 spans), the range is 1 to 3. With no selection,
            ' SelectedIndex is -1, so the upper bound shown is 0.
            intMyRikakuKeikan = intKentoKeikansu
        Else
            intMyRikakuKeikan = cmbKeikan.SelectedIndex + 1
        End If

        strMessage = "  <<障害物との離隔検討をする径間数>>" & System.Environment.NewLine & System.Environment.NewLine
        strMessage = strMessage & "　障害物との離隔検討をする径間数を選択" & System.Environment.NewLine
        strMessage = strMessage & " 【選択可能範囲 1～" & intMyRikakuKeikan & "】"

        rtxtMessage.Text = strMessage

    End Sub
#End Region

#Region "主索ワイヤロープメッセージ"
    Private Sub msgSyuWire()
        Dim Msg As String

        Msg = "  <<主索ワイヤロープ>>" & System.Environment.NewLine & System.Environment.NewLine
        Msg = Msg & "　主索ワイヤロープを選択" & System.Environment.NewLine
        ' vbCrLf and Environment.NewLine both produce CR LF on Windows, so mixing them does not
        ' change the layout.
        Msg = Msg & "　追加等は、｢ツール｣→" & vbCrLf
        Msg = Msg & "   ｢ワイヤ・ロープデータメンテナンス｣" & vbCrLf & "  より可能。"

        rtxtMessage.Text = Msg

    End Sub
#End Region

#Region "横行索ワイヤロープメッセージ"
    Private Sub msgYokoWire()
        Dim Msg As String

        Msg = "  <<横行索ワイヤロープ>>" & System.Environment.NewLine & System.Environment.NewLine
        Msg = Msg & "　横行索ワイヤロープを選択" & System.Environment.NewLine
        Msg = Msg & "　追加等は、｢ツール｣→" & vbCrLf
        Msg = Msg & "   ｢ワイヤ・ロープデータメンテナンス｣" & vbCrLf & "  より可能。"


        rtxtMessage.Text = Msg
    End Sub
#End Region

#Region "巻上索ワイヤロープメッセージ"
    Private Sub msgMakiWire()
        Dim Msg As String

        Msg = "  <<巻上索ワイヤロープ>>" & System.Environment.NewLine & System.Environment.NewLine
        Msg = Msg & "　巻上索ワイヤロープを選択" & System.Environment.NewLine
        Msg = Msg & "　追加等は、｢ツール｣→" & vbCrLf
        Msg = Msg & "   ｢ワイヤ・ロープデータメンテナンス｣" & vbCrLf & "  より可能。"


        rtxtMessage.Text = Msg
    End Sub
#End Region

#Region "荷上索ワイヤロープメッセージ"
    Private Sub msgNiWire()
        Dim Msg As String

        Msg = "  <<荷上索ワイヤロープ>>" & System.Environment.NewLine & System.Environment.NewLine
        Msg = Msg & "　荷上索ワイヤロープを選択" & System.Environment.NewLine
        Msg = Msg & "　追加等は、｢ツール｣→" & vbCrLf
        Msg = Msg & "   ｢ワイヤ・ロープデータメンテナンス｣" & vbCrLf & "  より可能。"


        rtxtMessage.Text = Msg
    End Sub
#End Region

#Region "径間Noメッセージ"
    Private Sub msgKeikanNo()
        Dim Msg As String

        Msg = "  <<索道径間 No>>" & System.Environment.NewLine & System.Environment.NewLine
        Msg = Msg & "　索道径間 No表示" & System.Environment.NewLine

        rtxtMessage.Text = Msg
    End Sub
#End Region

#Region "径間長Lメッセージ"
    Private Sub msgKeikanL()
        Dim Msg As String

        Msg = "  <<径間長 L>>" & System.Environment.NewLine & System.Environment.NewLine
        Msg = Msg & "　径間長 L を入力" & System.Environment.NewLine
        ' Only text for the user; the 1.0 to 999.0 range is not checked in this routine.
        Msg = Msg & " 【入力可能範囲 1.0～999.0】"

        rtxtMessage.Text = Msg
    End Sub
#End Region

#Region "支持点高低差メッセージ"
    Private Sub msgSijitenKoutei()
        Dim Msg As String

        Msg = "  <<支持点高低差>>" & System.Environment.NewLine & System.Environment.NewLine
        Msg = Msg & "　支持点高低差を入力" & System.Environment.NewLine
        Msg = Msg & " 【入力可能範囲 -200.0～200.0】"

        rtxtMessage.Text = Msg
    End Sub
#End Region

#Region "検討径間Ｎoメッセージ"
    Private Sub KentouKeikan()
        Dim Msg As String
        Dim strKentoKeikansu As String

        ' The upper bound is taken from the combo's display text, so with nothing chosen the
        ' message ends in "1～" followed by an empty bound.
        strKentoKeikansu = cmbKeikan.Text

        Msg = "  <<検討径間 No>>" & System.Environment.NewLine & System.Environment.NewLine
        Msg = Msg & "　検討径間 Noを入力" & System.Environment.NewLine
        Msg = Msg & " 【入力可能範囲 1～" & strKentoKeikansu & "】"
        rtxtMessage.Text = Msg

    End Sub
#End Region

#Region "ℓ1メッセージ"
    ''' <summary>
    ''' row is the DataGridView2 row being edited. Its first cell holds a 1-based span number, and
    ''' that span's length in DataGridView1 becomes the upper bound of the ℓ1 range.
    ''' </summary>
    Private Sub msgL1(row As Integer)
        Dim Msg As String
        Dim drlykeikan As Decimal
        Dim strryokeikan As String
        ' FormattedValue yields the displayed text, so an empty cell compares equal to "" and
        ' skips the lookup.
        strryokeikan = DataGridView2.Rows(row).Cells(0).FormattedValue
        ' With no span number, drlykeikan stays at its default 0, and the range is shown as
        ' 1.0～0.0.
        If strryokeikan = "" Then

        Else
            ' The span number is 1-based while grid rows are 0-based, hence the minus one. For
            ' example, "3" reads DataGridView1 row 2, and a length of 150 in cell 1 gives
            ' 1.0～150.0. Text that is not numeric would make CDbl throw.
            drlykeikan = DataGridView1.Rows(CDbl(strryokeikan) - 1).Cells(1).Value
        End If


        Msg = "  <<ℓ1>>" & System.Environment.NewLine & System.Environment.NewLine
        Msg = Msg & "　ℓ1を入力" & System.Environment.NewLine
        ' "###0.0" always shows at least one integer digit and one decimal, e.g. 85 becomes 85.0.
        Msg = Msg & " 【入力可能範囲 1.0～" & Format(drlykeikan, "###0.0") & "】"

        rtxtMessage.Text = Msg
    End Sub
#End Region

#Region "h1メッセージ"
    Private Sub msgh1()
        Dim Msg As String

        Msg = "  <<h1>>" & System.Environment.NewLine & System.Environment.NewLine
        Msg = Msg & "　h1を入力" & System.Environment.NewLine
        Msg = Msg & " 【入力可能範囲 -200.0～200.0】"
        rtxtMessage.Text = Msg
    End Sub
#End Region

#Region "h2メッセージ"
    Private Sub msgh2()
        Dim Msg As String

        Msg = "  <<h2>>" & System.Environment.NewLine & System.Environment.NewLine
        Msg = Msg & "　h2を入力" & System.Environment.NewLine
        ' Unlike h1, h2 has a positive-only range in the displayed text.
        Msg = Msg & " 【入力可能範囲 1.0～50.0】"
        rtxtMessage.Text = Msg
    End Sub
#End Region

#Region "Sメッセージ"
    Private Sub msgS()
        Dim Msg As String

        Msg = "  <<中央垂下比 S>>" & System.Environment.NewLine & System.Environment.NewLine
        Msg = Msg & "　中央垂下比 Sを入力" & System.Environment.NewLine
        ' S is displayed with three decimals of range, 0.001 to 0.600.
        Msg = Msg & " 【入力可能範囲 0.001～0.600】"

        rtxtMessage.Text = Msg
    End Sub
#End Region

#Region "Iメッセージ"
    Private Sub msgI()
        Dim Msg As String

        Msg = "  <<キャレージ減速比>>" & System.Environment.NewLine & System.Environment.NewLine
        Msg = Msg & "　キャレージ減速比を入力" & System.Environment.NewLine
        Msg = Msg & " 【入力可能範囲 1.00～9.00】"

        rtxtMessage.Text = Msg
    End Sub
#End Region

#Region "Nメッセージ"
    Private Sub msgN()
        Dim Msg As String

        Msg = "  <<巻上索の荷重吊上げ本数>>" & System.Environment.NewLine & System.Environment.NewLine
        Msg = Msg & "　巻上索の荷重吊上げ本数を入力" & System.Environment.NewLine
        ' The displayed range for the hoist-rope line count is whole numbers 1 to 4.
        Msg = Msg & " 【入力可能範囲 1～4】"
        rtxtMessage.Text = Msg
    End Sub
#End Region

#Region "P1メッセージ"
    Private Sub msgP1()
        Dim Msg As String

        Msg = "  <<積載重量(運搬物重量の最大値)>>" & System.Environment.NewLine & System.Environment.NewLine
        Msg = Msg & "　積載重量(運搬物重量の最大値)を入力" & System.Environment.NewLine
        Msg = Msg & " 【入力可能範囲 100～3000】"
        rtxtMessage.Text = Msg
    End Sub
#End Region

#Region "P2メッセージ"
    Private Sub msgP2()
        Dim Msg As String

        Msg = "  <<搬器重量(キャレージ)>>" & System.Environment.NewLine & System.Environment.NewLine
        Msg = Msg & "　搬器重量(キャレージ)を入力" & System.Environment.NewLine
        Msg = Msg & " 【入力可能範囲 10～1000】"
        rtxtMessage.Text = Msg
    End Sub
#End Region

#Region "P3メッセージ"
    Private Sub msgP3()
        Dim Msg As String

        ' The heading and prompt use the text exactly as given for this load.
        Msg = "  <<般器重量(ローディングブロック)>>" & System.Environment.NewLine & System.Environment.NewLine
        Msg = Msg & "　般器重量を入力" & System.Environment.NewLine
        Msg = Msg & " 【入力可能範囲 1～500】"
        rtxtMessage.Text = Msg
    End Sub
#End Region

#Region "htメッセージ"
    Private Sub msght()
        Dim Msg As String

        Msg = "  <<張力補正高低差>>" & System.Environment.NewLine & System.Environment.NewLine
        Msg = Msg & "　張力補正高低差を入力" & System.Environment.NewLine
        ' Two-decimal range, unlike the one-decimal h1 and support height-difference ranges.
        Msg = Msg & " 【入力可能範囲 -200.00～200.00】"
        rtxtMessage.Text = Msg
    End Sub
#End Region

#Region "h メッセージ"
    Private Sub msgh()
        Dim Msg As String

        Msg = "  <<揚程(ローディングブロック巻上高さ)>>" & System.Environment.NewLine & System.Environment.NewLine
        Msg = Msg & "　揚程(ローディングブロック巻上高さ)を入力" & System.Environment.NewLine
        Msg = Msg & " 【入力可能範囲 1.00～99.00】"
        rtxtMessage.Text = Msg
    End Sub
#End Region

#Region "L0メッセージ"
    Private Sub msgL0()
        Dim Msg As String

        Msg = "  <<積荷による支持点変位量(径間減少量)>>" & System.Environment.NewLine & System.Environment.NewLine
        Msg = Msg & "　積荷による支持点変位置を入力" & System.Environment.NewLine
        ' The displayed range starts at 0.00, so a zero displacement is described as allowed.
        Msg = Msg & " 【入力可能範囲 0.00～3.00】"
        rtxtMessage.Text = Msg
    End Sub
#End Region

#Region "tメッセージ"
    Private Sub msgt()
        Dim Msg As String

        Msg = "  <<補正温度差(作業時温度－架設時温度)>>" & System.Environment.NewLine & System.Environment.NewLine
        Msg = Msg & "　補正温度差(作業時温度－架設時温度)" & System.Environment.NewLine
        Msg = Msg & "　を入力" & System.Environment.NewLine
        ' The temperature difference range is symmetric, -50 to 50.
        Msg = Msg & " 【入力可能範囲 -50～50】"
        rtxtMessage.Text = Msg
    End Sub
#End Region

#Region "Arメッセージ"
    Private Sub msgAr()
        Dim Msg As String

        Msg = "  <<ローディングブロック受風面積>>" & System.Environment.NewLine & System.Environment.NewLine
        Msg = Msg & "　ローディングブロック受風面積" & System.Environment.NewLine
        Msg = Msg & "  を入力 " & System.Environment.NewLine
        Msg = Msg & " 【入力可能範囲 0.01～1.00】"
        rtxtMessage.Text = Msg
    End Sub
#End Region

#Region "Ahメッセージ"
    Private Sub msgAh()
        Dim Msg As String

        Msg = "  <<キャレージ受風面積>>" & System.Environment.NewLine & System.Environment.NewLine
        Msg = Msg & "　キャレージ受風面積を入力" & System.Environment.NewLine
        Msg = Msg & " 【入力可能範囲 0.10～10.00】"
        rtxtMessage.Text = Msg
    End Sub
#End Region

#Region "Uvメッセージ"
    Private Sub msgUv()
        Dim Msg As String

        Msg = "  <<吊荷の吊上速度>>" & System.Environment.NewLine & System.Environment.NewLine
        Msg = Msg & "　吊荷の吊上速度を入力" & System.Environment.NewLine
        Msg = Msg & " 【入力可能範囲 1.00～500.00】" & System.Environment.NewLine
        ' Adds a typical value line under the range.
        Msg = Msg & "   通常:50.00 m/min前後"
        rtxtMessage.Text = Msg
    End Sub
#End Region

#Region "キャレージの方向性メッセージ"
    Private Sub msghoukou()
        Dim Msg As String

        Msg = "  <<キャレージの方向>>" & System.Environment.NewLine & System.Environment.NewLine
        Msg = Msg & "　キャレージの方向を選択" & System.Environment.NewLine
        Msg = Msg & "　キャレージの巻上ドラムが" & System.Environment.NewLine
        ' Guidance for choosing "1" or "2" according to which support point the carriage's
        ' hoisting drum sits on.
        Msg = Msg & "  下部支持点側にある場合「1」、" & System.Environment.NewLine
        Msg = Msg & "  上部支持点側にある場合「2」" & System.Environment.NewLine
        Msg = Msg & "  を選択します。"


        rtxtMessage.Text = Msg
    End Sub
#End Region

#Region "VOメッセージ"
    Private Sub msgv()
        Dim Msg As String

        Msg = "  <<索道の運転速度>>" & System.Environment.NewLine & System.Environment.NewLine
        Msg = Msg & "　索道の運転速度を入力" & System.Environment.NewLine
        Msg = Msg & " 【入力可能範囲 1～300】"
        rtxtMessage.Text = Msg
    End Sub
#End Region

#Region "η0メッセージ"
    Private Sub msgη()
        Dim Msg As String

        Msg = "  <<駆動装置の効率>>" & System.Environment.NewLine & System.Environment.NewLine
        Msg = Msg & "　駆動装置の効率を入力" & System.Environment.NewLine
        ' Efficiency range is shown as 50 to 100.
        Msg = Msg & " 【入力可能範囲 50～100】"
        rtxtMessage.Text = Msg
    End Sub
#End Region

#Region "主索の弾性係数メッセージ"
    Private Sub msgSyuDan()
        Dim Msg As String

        Msg = "  <<主索の弾性係数>>" & System.Environment.NewLine & System.Environment.NewLine
        Msg = Msg & "　主索の弾性係数を入力" & System.Environment.NewLine
        ' The range and unit line follow rdoKgf at the moment the message is built: 1.000 to
        ' 20.000 in units of kgf/mm² × 10³, or 10.00 to 200.00 in kN/mm².
        If rdoKgf.Checked Then
            Msg = Msg & " 【入力可能範囲 1.000～20.000】" & System.Environment.NewLine
            Msg = Msg & "  単位=kgf/m㎡ × 10³" & System.Environment.NewLine
        Else
            Msg = Msg & " 【入力可能範囲 10.00～200.00】" & System.Environment.NewLine
            Msg = Msg & "  単位=kN/m㎡" & System.Environment.NewLine
        End If


        rtxtMessage.Text = Msg
    End Sub
#End Region

#Region "主索 Dsメッセージ"
    Private Sub msgDs()
        Dim Msg As String

        Msg = "  <<主索ワイヤ 径 Ds>>" & System.Environment.NewLine & System.Environment.NewLine
        Msg = Msg & "　主索ワイヤ 径を表示" & System.Environment.NewLine
        ' Ds is a display-only value filled from the rope combo, so the message says "display"
        ' rather than "enter".
        Msg = Msg & "  単位=mm"
        rtxtMessage.Text = Msg
    End Sub
#End Region

#Region "主索 Wsメッセージ"
    Private Sub msgWs()
        Dim Msg As String

        Msg = "  <<主索ワイヤ 単位重量 Ws>>" & System.Environment.NewLine & System.Environment.NewLine
        Msg = Msg & "　主索ワイヤ 単位重量を表示" & System.Environment.NewLine
        Msg = Msg & "  単位=kg/m"
        rtxtMessage.Text = Msg
    End Sub
#End Region

#Region "主索 Asメッセージ"
    Private Sub msgAs()
        Dim Msg As String

        Msg = "  <<主索ワイヤ 断面積 As>>" & System.Environment.NewLine & System.Environment.NewLine
        Msg = Msg & "　主索ワイヤ 断面積を表示" & System.Environment.NewLine
        Msg = Msg & "  単位=m㎡"
        rtxtMessage.Text = Msg
    End Sub
#End Region

#Region "主索 Tsメッセージ"
    Private Sub msgTs()
        Dim Msg As String

        Msg = "  <<主索ワイヤ 切断荷重 Ts>>" & System.Environment.NewLine & System.Environment.NewLine
        Msg = Msg & "　主索ワイヤ 切断荷重を表示" & System.Environment.NewLine
        ' The unit label matches the branch used when the breaking-load cell was filled, provided
        ' rdoKgf has not changed since.
        If rdoKgf.Checked Then
            Msg = Msg & "  単位=kgf"
        Else
            Msg = Msg & "  単位=kN"
        End If
        rtxtMessage.Text = Msg
    End Sub
#End Region

#Region "主索の安全率メッセージ"
    Private Sub msgSyuAnzen()
        Dim Msg As String

        Msg = "  <<主索の安全率>>" & System.Environment.NewLine & System.Environment.NewLine
        Msg = Msg & "　主索の安全率を入力" & System.Environment.NewLine
        Msg = Msg & " 【入力可能範囲 1.0～10.0】" & System.Environment.NewLine
        ' A reference value of 2.7 is shown for the main rope, while the endless and lifting ropes
        ' show 4.0.
        Msg = Msg & "  参考値: 2.7" & System.Environment.NewLine

        rtxtMessage.Text = Msg
    End Sub
#End Region

#Region "横行索の弾性係数メッセージ"
    Private Sub msgYokoDan()
        Dim Msg As String

        Msg = "  <<横行索の弾性係数>>" & System.Environment.NewLine & System.Environment.NewLine
        Msg = Msg & "　横行索の弾性係数を入力" & System.Environment.NewLine
        ' Same unit-dependent range pair as the main rope's elasticity message.
        If rdoKgf.Checked Then
            Msg = Msg & " 【入力可能範囲 1.000～20.000】" & System.Environment.NewLine
            Msg = Msg & "  単位=kgf/m㎡ × 10³" & System.Environment.NewLine
        Else
            Msg = Msg & " 【入力可能範囲 10.00～200.00】" & System.Environment.NewLine
            Msg = Msg & "  単位=kN/m㎡" & System.Environment.NewLine
        End If

        rtxtMessage.Text = Msg
    End Sub
#End Region

#Region "横行索 Doメッセージ"
    Private Sub msgdo()
        Dim Msg As String

        Msg = "  <<横行索ワイヤ 径 Do>>" & System.Environment.NewLine & System.Environment.NewLine
        Msg = Msg & "　横行索ワイヤ 径を表示" & System.Environment.NewLine
        Msg = Msg & "  単位=mm"
        rtxtMessage.Text = Msg
    End Sub
#End Region

#Region "横行索 Woメッセージ"
    Private Sub msgWo()
        Dim Msg As String

        Msg = "  <<横行索ワイヤ 単位重量 Wo>>" & System.Environment.NewLine & System.Environment.NewLine
        Msg = Msg & "　横行索ワイヤ 単位重量を表示" & System.Environment.NewLine
        Msg = Msg & "  単位=kg/m"
        rtxtMessage.Text = Msg
    End Sub
#End Region

#Region "横行索 Aoメッセージ"
    Private Sub msgAo()
        Dim Msg As String

        Msg = "  <<横行索ワイヤ 断面積 Ao>>" & System.Environment.NewLine & System.Environment.NewLine
        Msg = Msg & "　横行索ワイヤ 断面積を表示" & System.Environment.NewLine
        Msg = Msg & "  単位=m㎡"
        rtxtMessage.Text = Msg
    End Sub
#End Region

#Region "横行索 Toメッセージ"
    Private Sub msgTo()
        Dim Msg As String

        Msg = "  <<横行索ワイヤ 切断荷重 To>>" & System.Environment.NewLine & System.Environment.NewLine
        Msg = Msg & "　横行索ワイヤ 切断荷重を表示" & System.Environment.NewLine
        ' This variant's unit text carries an extra full-width space after the leading spaces,
        ' unlike the other breaking-load messages.
        If rdoKgf.Checked Then
            Msg = Msg & " 　単位=kgf"
        Else
            Msg = Msg & " 　単位=kN"
        End If
        rtxtMessage.Text = Msg
    End Sub
#End Region

#Region "横行エンドレス索の安全率メッセージ"
    Private Sub msgOukouAnzen()
        Dim Msg As String

        Msg = "  <<横行エンドレス索の安全率>>" & System.Environment.NewLine & System.Environment.NewLine
        Msg = Msg & "　横行エンドレス索の安全率を入力" & System.Environment.NewLine
        Msg = Msg & " 【入力可能範囲 1.0～10.0】" & System.Environment.NewLine
        ' The reference value shown for the traverse endless rope is 4.0.
        Msg = Msg & "  参考値: 4.0"

        rtxtMessage.Text = Msg
    End Sub
#End Region

#Region "巻上索の弾性係数メッセージ"
    Private Sub msgMakiDan()
        Dim Msg As String

        Msg = "  <<巻上索の弾性係数>>" & System.Environment.NewLine & System.Environment.NewLine
        Msg = Msg & "　巻上索の弾性係数を入力" & System.Environment.NewLine
        ' The elasticity range switches with rdoKgf, as for the other ropes.
        If rdoKgf.Checked Then
            Msg = Msg & " 【入力可能範囲 1.000～20.000】" & System.Environment.NewLine
            Msg = Msg & "  単位=kgf/m㎡ × 10³" & System.Environment.NewLine
        Else
            Msg = Msg & " 【入力可能範囲 10.00～200.00】" & System.Environment.NewLine
            Msg = Msg & "  単位=kN/m㎡" & System.Environment.NewLine
        End If


        rtxtMessage.Text = Msg
    End Sub
#End Region

#Region "巻上索 Dmメッセージ"
    Private Sub msgdm()
        Dim Msg As String

        Msg = "  <<巻上索ワイヤ 径 Dm>>" & System.Environment.NewLine & System.Environment.NewLine
        Msg = Msg & "　巻上索ワイヤ 径を表示" & System.Environment.NewLine
        Msg = Msg & "  単位=mm"
        rtxtMessage.Text = Msg
    End Sub
#End Region

#Region "巻上索 Wmメッセージ"
    Private Sub msgWm()
        Dim Msg As String

        Msg = "  <<巻上索ワイヤ 単位重量 Wm>>" & System.Environment.NewLine & System.Environment.NewLine
        Msg = Msg & "　巻上索ワイヤ 単位重量を表示" & System.Environment.NewLine
        Msg = Msg & "  単位=kg/m"
        rtxtMessage.Text = Msg
    End Sub
#End Region

#Region "巻上索 Amメッセージ"
    Private Sub msgAm()
        Dim Msg As String

        Msg = "  <<巻上索ワイヤ 断面積 Am>>" & System.Environment.NewLine & System.Environment.NewLine
        Msg = Msg & "　巻上索ワイヤ 断面積を表示" & System.Environment.NewLine
        Msg = Msg & "  単位=m㎡"
        rtxtMessage.Text = Msg
    End Sub
#End Region

#Region "巻上索 Tmメッセージ"
    Private Sub msgTm()
        Dim Msg As String

        Msg = "  <<巻上索ワイヤ 切断荷重 Tm>>" & System.Environment.NewLine & System.Environment.NewLine
        Msg = Msg & "　巻上索ワイヤ 切断荷重を表示" & System.Environment.NewLine
        ' The unit is chosen when the message is built, not when the hoist rope was selected.
        If rdoKgf.Checked Then
            Msg = Msg & "  単位=kgf"
        Else
            Msg = Msg & "  単位=kN"
        End If

        rtxtMessage.Text = Msg
    End Sub
#End Region

#Region "巻上エンドレス索の安全率メッセージ"
    Private Sub msgMakiageAnzen()
        Dim Msg As String

        Msg = "  <<巻上エンドレス索の安全率>>" & System.Environment.NewLine & System.Environment.NewLine
        Msg = Msg & "　巻上エンドレス索の安全率を入力" & System.Environment.NewLine
        Msg = Msg & " 【入力可能範囲 1.0～10.0】" & System.Environment.NewLine
        ' The hoist endless rope also shows 4.0 as its reference value.
        Msg = Msg & "  参考値: 4.0"

        rtxtMessage.Text = Msg
    End Sub
#End Region

#Region "荷上索の弾性係数メッセージ"
    Private Sub msgNiDan()
        Dim Msg As String

        Msg = "  <<荷上索の弾性係数>>" & System.Environment.NewLine & System.Environment.NewLine
        Msg = Msg & "　荷上索の弾性係数を入力" & System.Environment.NewLine
        ' The lifting rope uses the same pair of elasticity ranges.
        If rdoKgf.Checked Then
            Msg = Msg & " 【入力可能範囲 1.000～20.000】" & System.Environment.NewLine
            Msg = Msg & "  単位=kgf/m㎡ × 10³" & System.Environment.NewLine
        Else
            Msg = Msg & " 【入力可能範囲 10.00～200.00】" & System.Environment.NewLine
            Msg = Msg & "  単位=kN/m㎡" & System.Environment.NewLine
        End If


        rtxtMessage.Text = Msg
    End Sub
#End Region

#Region "荷上索 Dnメッセージ"
    Private Sub msgDn()
        Dim Msg As String

        Msg = "  <<荷上索ワイヤ 径 Dn>>" & System.Environment.NewLine & System.Environment.NewLine
        Msg = Msg & "　荷上索ワイヤ 径を表示" & System.Environment.NewLine
        Msg = Msg & "  単位=mm"
        rtxtMessage.Text = Msg
    End Sub
#End Region

#Region "荷上索 Wnメッセージ"
    Private Sub msgWn()
        Dim Msg As String

        Msg = "  <<荷上索ワイヤ 単位重量 Wn>>" & System.Environment.NewLine & System.Environment.NewLine
        Msg = Msg & "　荷上索ワイヤ 単位重量を表示" & System.Environment.NewLine
        Msg = Msg & "  単位=kg/m"
        rtxtMessage.Text = Msg
    End Sub
#End Region

#Region "荷上索 Anメッセージ"
    Private Sub msgAn()
        Dim Msg As String

        Msg = "  <<荷上索ワイヤ 断面積 An>>" & System.Environment.NewLine & System.Environment.NewLine
        Msg = Msg & "　荷上索ワイヤ 断面積を表示" & System.Environment.NewLine
        Msg = Msg & "  単位=m㎡"
        rtxtMessage.Text = Msg
    End Sub
#End Region

#Region "荷上索 Tnメッセージ"
    Private Sub msgTn()
        Dim Msg As String

        Msg = "  <<荷上索ワイヤ 切断荷重 Tn>>" & System.Environment.NewLine & System.Environment.NewLine
        Msg = Msg & "　荷上索ワイヤ 切断荷重を表示" & System.Environment.NewLine
        ' kgf or kN label for the lifting-rope breaking load.
        If rdoKgf.Checked Then
            Msg = Msg & "  単位=kgf"
        Else
            Msg = Msg & "  単位=kN"
        End If
        rtxtMessage.Text = Msg
    End Sub
#End Region

#Region "巻上索(荷上げ)の安全率メッセージ"
    Private Sub msgNiageAnzen()
        Dim Msg As String

        Msg = "  <<巻上索(荷上げ)の安全率>>" & System.Environment.NewLine & System.Environment.NewLine
        Msg = Msg & "　巻上索(荷上げ)の安全率を入力" & System.Environment.NewLine
        Msg = Msg & " 【入力可能範囲 1.0～10.0】" & System.Environment.NewLine
        ' The heading refers to the hoist rope in its lifting role, and the reference value shown
        ' is 4.0.
        Msg = Msg & "  参考値: 4.0"

        rtxtMessage.Text = Msg
    End Sub
#End Region

#Region "メッセージ"
    ''' <summary>
    ''' Each Enter handler only picks which guidance text to show, with no validation. The text
    ''' appears when the control gains focus, by mouse or keyboard.
    ''' </summary>
    Private Sub txtSakudoumei_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSakudoumei.Enter
        msgSakuName()
    End Sub

    Private Sub cmbKeikan_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbKeikan.Enter
        msgKekan()
    End Sub

    ''' <summary>
    ''' The cap of 6 is re-evaluated on every focus, so it reflects the span count chosen in
    ''' cmbKeikan at that moment.
    ''' </summary>
    Private Sub cmbRikakuKeikan_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbRikakuKeikan.Enter
        msgRikakuKeikan()
    End Sub

    ''' <summary>
    ''' Focus on cmbAh shows the carriage-direction guidance built by msghoukou.
    ''' </summary>
    Private Sub cmbAh_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbAh.Enter
        msghoukou()
    End Sub

    ''' <summary>
    ''' The four wire combos each show a selection prompt that names the tools menu route for
    ''' editing rope data.
    ''' </summary>
    Private Sub cmbWireSyu_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbWireSyu.Enter
        msgSyuWire()
    End Sub

    Private Sub cmbWireYoko_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbWireYoko.Enter
        msgYokoWire()
    End Sub

    Private Sub cmbWireMaki_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbWireMaki.Enter
        msgMakiWire()
    End Sub

    Private Sub cmbWireNi_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbWireNi.Enter
        msgNiWire()
    End Sub

    Private Sub txtS_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtS.Enter
        msgS()
    End Sub

    Private Sub txtI_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtI.Enter
        msgI()
    End Sub

#End Region

End Class
