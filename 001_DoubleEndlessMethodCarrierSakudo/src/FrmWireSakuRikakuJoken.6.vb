' Drives the input form for the double-endless carrier conditions. Entering a control or grid cell
' shows a guidance message through the matching msg routine, and leaving a text box range-checks
' its text and then rounds and reformats it. KeiNoCheck and KeiL1Check check a row of
' DataGridView2 against DataGridView1: the span number must already exist there, and the length is
' bounded by that span's length. DataGridView1_RowsAdded renumbers the first column of
' DataGridView1, and KeiNoCheck depends on that numbering. CheckTextNULL walks every required
' control in a fixed order and stops at the first empty one, so the user is sent to fill inputs
' top to bottom.
Imports Gslsn08
Imports DMKasagi
Imports DMNTTower
Imports DMWire
Imports ModKitui
Imports DblEndLessMoveClass
Imports Gslsn08.Sys
Imports MSG = PLCMessage

Partial Public Class FrmWireSakuRikakuJoken
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Focusing the box calls its guidance routine, msgN; each Enter handler down to txtη_Enter
    ''' maps one control to one msg routine with no other work.
    ''' </summary>
    Private Sub txtN_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtN.Enter
        msgN()

    End Sub

    Private Sub txtP1_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtP1.Enter
        msgP1()

    End Sub

    Private Sub txtP2_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtP2.Enter
        msgP2()

    End Sub


    Private Sub txtP3_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtP3.Enter
        msgP3()

    End Sub

    Private Sub txtht_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtht.Enter
        msght()

    End Sub

    Private Sub txth_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txth.Enter
        msgh()

    End Sub

    Private Sub txtL0_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtL0.Enter
        msgL0()

    End Sub

    Private Sub txtt_Enter1(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtt.Enter
        msgt()

    End Sub

    Private Sub txtAr_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtAr.Enter
        msgAr()

    End Sub

    Private Sub txtAh_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtAh.Enter
        msgAh()

    End Sub

    Private Sub txtuv_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtuv.Enter
        msgUv()

    End Sub

    Private Sub txtv_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtv.Enter
        msgv()

    End Sub
    Private Sub txtη_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtη.Enter
        msgη()

    End Sub

#Region "DataGridView メッセージ"
    ''' <summary>
    ''' The column index picks the message for the first grid. Columns 0 to 4 each have their own
    ''' routine, and any other column shows nothing. The Yoko, Maki and Ni grids below use the same
    ''' five-column layout.
    ''' </summary>
    Private Sub DataGridView_Syu_CellEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView_Syu.CellEnter

        If e.ColumnIndex = 0 Then
            msgDs()
        ElseIf e.ColumnIndex = 1 Then
            msgWs()
        ElseIf e.ColumnIndex = 2 Then
            msgAs()
        ElseIf e.ColumnIndex = 3 Then
            msgTs()
        ElseIf e.ColumnIndex = 4 Then
            msgSyuDan()
        End If

    End Sub

    Private Sub DataGridView_Yoko_CellEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView_Yoko.CellEnter

        If e.ColumnIndex = 0 Then
            msgdo()
        ElseIf e.ColumnIndex = 1 Then
            msgWo()
        ElseIf e.ColumnIndex = 2 Then
            msgAo()
        ElseIf e.ColumnIndex = 3 Then
            msgTo()
        ElseIf e.ColumnIndex = 4 Then
            msgYokoDan()
        End If

    End Sub

    Private Sub DataGridView_Maki_CellEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView_Maki.CellEnter
        If e.ColumnIndex = 0 Then
            msgdm()
        ElseIf e.ColumnIndex = 1 Then
            msgWm()
        ElseIf e.ColumnIndex = 2 Then
            msgAm()
        ElseIf e.ColumnIndex = 3 Then
            msgTm()
        ElseIf e.ColumnIndex = 4 Then
            msgMakiDan()
        End If

    End Sub

    Private Sub DataGridView_Ni_CellEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView_Ni.CellEnter
        If e.ColumnIndex = 0 Then
            msgDn()
        ElseIf e.ColumnIndex = 1 Then
            msgWn()
        ElseIf e.ColumnIndex = 2 Then
            msgAn()
        ElseIf e.ColumnIndex = 3 Then
            msgTn()
        ElseIf e.ColumnIndex = 4 Then
            msgNiDan()
        End If


    End Sub

    ''' <summary>
    ''' This grid has only three message columns (0 to 2), so entering a cell beyond them shows no
    ''' guidance.
    ''' </summary>
    Private Sub DataGridView1_CellEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellEnter
        If e.ColumnIndex = 0 Then
            msgKeikanNo()
        ElseIf e.ColumnIndex = 1 Then
            msgKeikanL()
        ElseIf e.ColumnIndex = 2 Then
            msgSijitenKoutei()
        End If


    End Sub

    Private Sub DataGridView2_CellEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView2.CellEnter
        ' This is the only CellEnter handler that keeps the row index, because msgL1 takes it.
        ' Column 0 runs KentouKeikan instead of a plain msg routine.
        Dim nrow As Integer = e.RowIndex
        If e.ColumnIndex = 0 Then
            KentouKeikan()
        ElseIf e.ColumnIndex = 1 Then
            msgL1(nrow)
        ElseIf e.ColumnIndex = 2 Then
            msgh1()
        ElseIf e.ColumnIndex = 3 Then
            msgh2()
        End If

    End Sub

#End Region

    'メッセージコメント
    Private Sub SyusakuAnzen_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles SyusakuAnzen.Enter
        msgSyuAnzen()
    End Sub

    Private Sub OukouAnzen_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles OukouAnzen.Enter
        msgOukouAnzen()
    End Sub

    Private Sub MakiageAnzen_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles MakiageAnzen.Enter
        msgMakiageAnzen()
    End Sub

    Private Sub NiageAnzen_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles NiageAnzen.Enter
        msgNiageAnzen()

    End Sub

    Private Sub DataGridView1_RowsAdded(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowsAddedEventArgs) Handles DataGridView1.RowsAdded
        Dim i As Integer
        ' Every row's first cell is rewritten on each add, not only the new rows, so numbers stay
        ' contiguous from 1. For example, after a third row is added the cells read 1, 2, 3.
        ' KeiNoCheck matches span numbers against these values.
        For i = 0 To DataGridView1.RowCount - 1
            DataGridView1.Rows.Item(i).Cells(0).Value = i + 1
        Next
    End Sub


#Region "入力チェック関係・ボタン制御"

    ''' <summary>
    ''' 計算に使う径間Noの入力値をDGV間チェックで確認する
    ''' </summary>
    ''' <param name="CellValue">セルの値</param>
    ''' <returns>チェック結果</returns>
    Private Function KeiNoCheck(ByVal CellValue As String) As Boolean

        '他のテキストより先に入力する必要がある用にチェック
        If cmbKeikan.Text <> "" Then
            ' The check runs only while the current DataGridView2 cell is in column 0. If
            ' cmbKeikan is empty or another column is current, control reaches End Function with
            ' no Return, so the Boolean default False is returned.
            If DataGridView2.CurrentCell.ColumnIndex = 0 Then

                '今現在DGV2に入力する行数
                Dim downrow As Integer = CInt(Trim(cmbKeikan.Text)) - 1
                Dim TFflg As Boolean = False

                '新行を作って別のセルへ移った場合は無条件でTrue
                If CellValue = "" Then
                    Return True
                End If

                For i = 0 To downrow

                    ' FormattedValue is the displayed text, so it compares as a string with
                    ' CellValue. Because of the RowsAdded numbering, row i shows i+1, and "2"
                    ' matches at row 1.
                    If DataGridView1.Rows(i).Cells(0).FormattedValue = CellValue Then
                        'DGV1のNoが存在する場合
                        TFflg = True
                        Exit For
                    End If

                Next

                '存在しない場合はエラー
                If TFflg = False Then
                    MsgBox("索道の径間Noに不正なデータがあります。" & vbCrLf & "上記で入力したの索道径間に存在するか" & vbCrLf & "確認の上再度入力下さい。", MsgBoxStyle.Exclamation, "入力エラー")
                    Return False
                End If

                ' The duplicate scan skips the current row. This lets the user re-enter a cell's
                ' own value without it counting as a duplicate. Any other row holding the same
                ' number rejects the entry.
                For i = 0 To DataGridView2.RowCount - 1
                    If Not DataGridView2.CurrentCell.RowIndex = i Then
                        '現在のセルを除いて比較
                        If DataGridView2.Rows.Item(i).Cells(0).Value = CellValue Then
                            MsgBox("重複したNoがあります。確認の上再度入力下さい。", MsgBoxStyle.Exclamation, "入力エラー")
                            Return False
                        End If
                    End If
                Next

                ' This point is reached only when the number exists in DataGridView1 and appears
                ' nowhere else in DataGridView2.
                Return True

            End If
        End If

    End Function

    ''' <summary>
    ''' 索道及び計算対象の径間長を入力する前に足長mmの値をテキストボックスに入れないようにする
    ''' </summary>
    Private Function KeiL1Check(ByVal CellValue As String, ByVal row As Integer) As Boolean

        ' Finds the DataGridView1 row whose number equals the span number in the given
        ' DataGridView2 row. The check is then handed to ModKansuu.CheckValueDgvScope with 1 as
        ' the lower bound and that span's length as the upper bound. For example, a span length of
        ' 50 gives bounds 1 and 50.
        For i = 0 To DataGridView1.Rows.Count - 1

            '同じ径間Noを見つけてくる
            If DataGridView2.Rows.Item(row).Cells(0).Value = DataGridView1.Rows.Item(i).Cells(0).Value Then
                ' A matching span with no length entered is rejected, since there is no upper
                ' bound to check against.
                If DataGridView1.Rows.Item(i).Cells(1).Value Is Nothing Then
                    MsgBox("索道の径間長が未入力です。", MsgBoxStyle.Exclamation, "径間長未入力")
                    Return False
                End If
                Return ModKansuu.CheckValueDgvScope(CellValue, 1, DataGridView1.Rows.Item(i).Cells(1).Value)
            End If
        Next
        ' When no DataGridView1 row matches (for example, the number cell is blank), any value is
        ' accepted.
        Return True
    End Function

#End Region


#Region "テキストボックスリーブ関係"
    ''' <summary>
    ''' Each Leave handler follows the same order. First it passes the box and its bounds to
    ''' Check.CheckValueScope. Then, only if the text is still non-empty, it passes the text to
    ''' MathSn.MyRoundDown with a digit count and the box's Tag, and writes the result back.
    ''' </summary>
    Private Sub txtS_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtS.Leave
        'トロリ車枠中心間距離 
        Check.CheckValueScope(txtS, "0.001", "0.600", False, True)

        If txtS.Text <> "" Then
            ' MyRoundDown receives 5 digits, but Format fixes the display at three decimals, so
            ' 0.5 is shown as "0.500".
            txtS.Text = Format(MathSn.MyRoundDown(txtS.Text, 5, False, txtS.Tag.ToString()), "#0.000")
        End If

    End Sub

    Private Sub txtN_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtN.Leave
        'トロリ車輪数 
        Check.CheckValueScope(txtN, 1, 4, False, True)

        If txtN.Text <> "" Then
            ' Digit count 0 with no Format call, so the wheel count is written back as
            ' whole-number text.
            txtN.Text = MathSn.MyRoundDown(txtN.Text, 0, False, txtN.Tag.ToString())
        End If
    End Sub
    Private Sub txtI_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtI.Leave
        'トロリ車枠数
        Check.CheckValueScope(txtI, "1.00", "9.00", False, True)

        If txtI.Text <> "" Then
            ' Two digits, and the format pads to two decimals, so 3 is shown as "3.00". The next
            ' several handlers follow the same two-decimal pattern with their own bounds.
            txtI.Text = Format(MathSn.MyRoundDown(txtI.Text, 2, False, txtI.Tag.ToString()), "#0.00")
        End If
    End Sub
    Private Sub txtP1_Leave_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtP1.Leave
        '締め付け力P１(トロリ車)
        Check.CheckValueScope(txtP1, 100, 3000, False, True)

        If txtP1.Text <> "" Then
            txtP1.Text = MathSn.MyRoundDown(txtP1.Text, 0, False, txtP1.Tag.ToString())
        End If
    End Sub
    Private Sub txtP2_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtP2.Leave
        '締め付け力P2(橋格点)
        Check.CheckValueScope(txtP2, 10, 1000, False, True)

        If txtP2.Text <> "" Then
            txtP2.Text = MathSn.MyRoundDown(txtP2.Text, 0, False, txtP2.Tag.ToString())
        End If

    End Sub
    Private Sub txtP3_Leave_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtP3.Leave
        '締め付け力P3(案内車)
        Check.CheckValueScope(txtP3, 1, 500, False, True)

        If txtP3.Text <> "" Then
            txtP3.Text = MathSn.MyRoundDown(txtP3.Text, 0, False, txtP3.Tag.ToString())
        End If

    End Sub
    Private Sub txth_Leave_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles txth.Leave
        '橋格点の落差
        Check.CheckValueScope(txth, "1.00", "99.00", False, True)

        If txth.Text <> "" Then
            txth.Text = Format(MathSn.MyRoundDown(txth.Text, 2, False, txth.Tag.ToString()), "#0.00")
        End If
    End Sub
    Private Sub txtL0_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtL0.Leave
        '揚重架台長間距離
        Check.CheckValueScope(txtL0, "0.00", "3.00", False, True)

        If txtL0.Text <> "" Then
            txtL0.Text = Format(MathSn.MyRoundDown(txtL0.Text, 2, False, txtL0.Tag.ToString()), "#0.00")
        End If
    End Sub
    Private Sub txtAr_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtAr.Leave
        '見掛比重係数
        Check.CheckValueScope(txtAr, "0.01", "1.00", False, True)

        If txtAr.Text <> "" Then
            txtAr.Text = Format(MathSn.MyRoundDown(txtAr.Text, 2, False, txtAr.Tag.ToString()), "#0.00")
        End If
    End Sub
    Private Sub txtAh_Leave_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtAh.Leave
        '許容荷重(釣合発生点)
        Check.CheckValueScope(txtAh, "0.10", "10.00", False, True)

        If txtAh.Text <> "" Then
            txtAh.Text = Format(MathSn.MyRoundDown(txtAh.Text, 2, False, txtAh.Tag.ToString()), "#0.00")
        End If
    End Sub
    Private Sub txtuv_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtuv.Leave
        '線路出口又は入口から支承中心までの水平距離：u0

        Check.CheckValueScope(txtuv, "1.00", "500.00", False, True)

        If txtuv.Text <> "" Then
            ' Unlike most boxes here, this one passes an empty string instead of its Tag to
            ' MyRoundDown. The "##0.00" format shows 12.5 as "12.50".
            txtuv.Text = Format(MathSn.MyRoundDown(txtuv.Text, 2, False, ""), "##0.00")
        End If
    End Sub
    Private Sub txtht_Leave_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtht.Leave
        '橋格点での障害の高さ

        Check.CheckValueScope(txtht, "-200.00", "200.00", False, True)

        If txtht.Text <> "" Then
            txtht.Text = Format(MathSn.MyRoundDown(txtht.Text, 2, False, txtht.Tag.ToString()), "###0.00")
        End If
    End Sub
    Private Sub txtt_Leave_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtt.Leave
        '軌条又 は素線の偏位 
        Check.CheckValueScope(txtt, "-50", "50", False, True)
        If txtt.Text <> "" Then
            ' MyRoundDown is given 2 digits, but the "##0" format shows no decimals, so 7 is shown
            ' as "7".
            txtt.Text = Format(MathSn.MyRoundDown(txtt.Text, 2, False, txtt.Tag.ToString()), "##0")
        End If
    End Sub

    Private Sub txtv_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtv.Leave
        'トロリの走行速度
        Check.CheckValueScope(txtv, 1, 300, False, True)
        If txtv.Text <> "" Then
            ' Speed and efficiency (the handler below) are both kept as whole numbers with digit
            ' count 0.
            txtv.Text = MathSn.MyRoundDown(txtv.Text, 0, False, txtv.Tag.ToString())
        End If
    End Sub

    Private Sub txtη_Leave_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtη.Leave
        '機械効率　
        Check.CheckValueScope(txtη, 50, 100, False, True)
        If txtη.Text <> "" Then
            txtη.Text = MathSn.MyRoundDown(txtη.Text, 0, False, txtη.Tag.ToString())
        End If
    End Sub

#Region "巻き上げ案内機器の速度"
    ''' <summary>
    ''' All four speed boxes in this region share the range 1.0 to 10.0. Each passes an empty string
    ''' instead of its Tag and shows one decimal, so 2 is shown as "2.0".
    ''' </summary>
    Private Sub SyusakuAnzen_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles SyusakuAnzen.Leave
        '点検時の索道内進入速度
        Check.CheckValueScope(SyusakuAnzen, "1.0", "10.0", False, True)

        If SyusakuAnzen.Text <> "" Then
            SyusakuAnzen.Text = Format(MathSn.MyRoundDown(SyusakuAnzen.Text, 1, False, ""), "#0.0")
        End If
    End Sub

    Private Sub OukouAnzen_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles OukouAnzen.Leave
        '往巻き上げ速度
        Check.CheckValueScope(OukouAnzen, "1.0", "10.0", False, True)

        If OukouAnzen.Text <> "" Then
            OukouAnzen.Text = Format(MathSn.MyRoundDown(OukouAnzen.Text, 1, False, ""), "#0.0")

        End If
    End Sub

    Private Sub MakiageAnzen_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles MakiageAnzen.Leave
        '復巻き上げ速度
        Check.CheckValueScope(MakiageAnzen, "1.0", "10.0", False, True)

        If MakiageAnzen.Text <> "" Then
            MakiageAnzen.Text = Format(MathSn.MyRoundDown(MakiageAnzen.Text, 1, False, ""), "#0.0")
        End If
    End Sub

    Private Sub NiageAnzen_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles NiageAnzen.Leave
        '荷卸し速度
        Check.CheckValueScope(NiageAnzen, "1.0", "10.0", False, True)

        If NiageAnzen.Text <> "" Then
            NiageAnzen.Text = Format(MathSn.MyRoundDown(NiageAnzen.Text, 1, False, ""), "#0.0")
        End If
    End Sub
#End Region

    ''' <summary>
    ''' 全テキストボックス及びコンボボックスの空白チェック
    ''' </summary>
    Public Function CheckTextNULL() As Boolean
        ' TFflg starts True. The checks below run in a fixed order, and the first empty control
        ' gets a message from MSG.S008DblEndless.MSG_InputCheck, receives focus and makes the
        ' function return False. Later controls are not examined in that case.
        Dim TFflg As Boolean = True

        ' Each block has the same three steps: message, focus, Return False. Moving a block
        ' changes which empty field the user is sent to first.
        If txtS.Text = "" Then
            MSG.S008DblEndless.MSG_InputCheck(txtS)
            txtS.Focus()
            Return False
        End If

        If txtI.Text = "" Then
            MSG.S008DblEndless.MSG_InputCheck(txtI)

            txtI.Focus()
            Return False
        End If

        If txtN.Text = "" Then
            MSG.S008DblEndless.MSG_InputCheck(txtN)

            txtN.Focus()
            Return False
        End If

        If txtP1.Text = "" Then
            MSG.S008DblEndless.MSG_InputCheck(txtP1)

            txtP1.Focus()
            Return False
        End If

        If txtP2.Text = "" Then
            MSG.S008DblEndless.MSG_InputCheck(txtP2)

            txtP2.Focus()
            Return False
        End If

        If txtP3.Text = "" Then
            MSG.S008DblEndless.MSG_InputCheck(txtP3)

            txtP3.Focus()
            Return False
        End If

        If txtht.Text = "" Then
            MSG.S008DblEndless.MSG_InputCheck(txtht)

            txtht.Focus()
            Return False
        End If


        If txth.Text = "" Then
            MSG.S008DblEndless.MSG_InputCheck(txth)

            txth.Focus()
            Return False
        End If

        If txtL0.Text = "" Then
            MSG.S008DblEndless.MSG_InputCheck(txtL0)

            txtL0.Focus()

            TFflg = False
            Return False
        End If

        If txtt.Text = "" Then
            MSG.S008DblEndless.MSG_InputCheck(txtt)

            txtt.Focus()
            Return False
        End If


        If txtAr.Text = "" Then
            MSG.S008DblEndless.MSG_InputCheck(txtAr)

            txtAr.Focus()
            Return False
        End If

        If txtAh.Text = "" Then
            MSG.S008DblEndless.MSG_InputCheck(txtAh)

            txtAh.Focus()
            Return False
        End If

        If txtuv.Text = "" Then
            MSG.S008DblEndless.MSG_InputCheck(txtuv)

            txtuv.Focus()
            Return False
        End If

        ' The combo box is checked by its Text, so a typed but unlisted entry also counts as
        ' filled.
        If cmbAh.Text = "" Then
            MSG.S008DblEndless.MSG_InputCheck(cmbAh)

            cmbAh.Focus()
            Return False
        End If

        If txtv.Text = "" Then
            MSG.S008DblEndless.MSG_InputCheck(txtv)

            txtv.Focus()
            Return False
        End If

        If txtη.Text = "" Then
            MSG.S008DblEndless.MSG_InputCheck(txtη)

            txtη.Focus()
            Return False
        End If

        ' The four speed boxes are checked last, in the same order as their Leave handlers.
        If SyusakuAnzen.Text = "" Then
            MSG.S008DblEndless.MSG_InputCheck(SyusakuAnzen)

            SyusakuAnzen.Focus()
            Return False
        End If

        If OukouAnzen.Text = "" Then
            MSG.S008DblEndless.MSG_InputCheck(OukouAnzen)

            OukouAnzen.Focus()
            Return False
        End If

        If MakiageAnzen.Text = "" Then
            MSG.S008DblEndless.MSG_InputCheck(MakiageAnzen)

            MakiageAnzen.Focus()
            Return False
        End If

        If NiageAnzen.Text = "" Then
            MSG.S008DblEndless.MSG_InputCheck(NiageAnzen)

            NiageAnzen.Focus()
            Return False
        End If

        ' This point is reached only when every control above is non-empty, so TFflg is still
        ' True.
        Return TFflg

    End Function

#End Region



End Class
