' Copies the form's inputs into shared DataTables that other code reads: span rows with a derived
' elevation angle, clearance-check spans, one wire row per rope role, and a two-row table of
' design conditions. The wire combo boxes are filled from dt in row order, so each SelectedIndex
' is also a row index into dt, and WireInputData depends on that. DataSave, WireInputData and
' SekkeiDataSave each Reset their table before adding columns, so they can be run again on the
' same tables. The EditingControlShowing handlers attach the shared KeyPress handler only while an
' elasticity cell is being edited, and record in dtgv which grid it is.
Partial Public Class FrmWireSakuRikakuJoken
    Inherits System.Windows.Forms.Form

    Public Sub cmbWireSet()

        ' An empty ContextMenu replaces the combo's default right-click edit menu, so
        ' right-clicking shows no items.
        Me.cmbWireSyu.ContextMenu = New System.Windows.Forms.ContextMenu
        Me.cmbWireYoko.ContextMenu = New System.Windows.Forms.ContextMenu
        Me.cmbWireNi.ContextMenu = New System.Windows.Forms.ContextMenu
        Me.cmbWireMaki.ContextMenu = New System.Windows.Forms.ContextMenu

        Dim i As Integer

        ' Item k of every combo comes from dt row k. If dt is empty the combos stay empty,
        ' SelectedIndex stays -1, and WireInputData then takes the TourokuWire branch for every
        ' role.
        For i = 0 To dt.Rows.Count - 1

            Me.cmbWireSyu.Items.Add(dt.Rows(i).Item("合成種別名").ToString())
            Me.cmbWireYoko.Items.Add(dt.Rows(i).Item("合成種別名"))
            Me.cmbWireNi.Items.Add(dt.Rows(i).Item("合成種別名"))
            Me.cmbWireMaki.Items.Add(dt.Rows(i).Item("合成種別名"))

        Next

    End Sub

    Private Sub cmbKyaSet()
        Me.cmbAh.ContextMenu = New System.Windows.Forms.ContextMenu
        ' The order of these two items matters: SekkeiDataSave stores SelectedIndex + 1, so the
        ' first item is saved as 1, the second as 2, and no selection as 0.
        Me.cmbAh.Items.Add("1：巻ドラムが低支持点側")
        Me.cmbAh.Items.Add("2：巻ドラムが高支持点側")
    End Sub

    Private Sub DataSave()

        ' Reset removes both rows and columns. Without it, re-adding a column name that already
        ' exists would throw DuplicateNameException on the second save.
        KEIDT.Reset()
        KenKEIDT.Reset()

        ' The combo text is converted implicitly to Integer, so non-numeric text throws here. The
        ' counts set how many grid rows are read, so each grid must hold at least that many rows.
        intSakudoSu = cmbKeikan.Text
        intRikakuSu = cmbRikakuKeikan.Text

        KEIDT.Columns.Add("No", System.Type.GetType("System.Decimal"))
        KEIDT.Columns.Add("径間長L", System.Type.GetType("System.Decimal"))
        KEIDT.Columns.Add("支持点高低差", System.Type.GetType("System.Decimal"))
        KEIDT.Columns.Add("仰角α", System.Type.GetType("System.Decimal"))

        Dim i As Integer, a As Decimal

        For i = 0 To intSakudoSu - 1
            ' The single value fills the first column, No, and is then overwritten by the grid's
            ' own No cell.
            KEIDT.Rows.Add((i + 1).ToString())

            KEIDT.Rows(i).Item("No") = DataGridView1.Rows(i).Cells(0).Value
            KEIDT.Rows(i).Item("径間長L") = DataGridView1.Rows(i).Cells(1).Value
            KEIDT.Rows(i).Item("支持点高低差") = DataGridView1.Rows(i).Cells(2).Value
            With KEIDT
                ' Elevation angle in degrees from atan(height difference / span length), rounded
                ' half-up to one decimal by Int(x*10 + 0.5)/10. Example: 10 over 100 gives
                ' 5.7106°, 57.106 + 0.5 = 57.606, Int gives 57, so 5.7. For -10 the result is
                ' -5.7. A zero span length fails on the division instead of giving 90°.
                a = Int(System.Math.Atan(.Rows(i).Item("支持点高低差") / .Rows(i).Item("径間長L")) * 180 / Math.PI * 10 + 0.5) / 10
                .Rows(i).Item("仰角α") = a
            End With

        Next

        ggblnWireRikakuJoken = True

        ' Clearance spans come from the first four cells of DataGridView2, one row per span up to
        ' intRikakuSu.
        KenKEIDT.Columns.Add("KNO", System.Type.GetType("System.Decimal"))
        KenKEIDT.Columns.Add("LS", System.Type.GetType("System.Decimal"))
        KenKEIDT.Columns.Add("HS1", System.Type.GetType("System.Decimal"))
        KenKEIDT.Columns.Add("HS2", System.Type.GetType("System.Decimal"))

        For i = 0 To intRikakuSu - 1
            KenKEIDT.Rows.Add((i + 1).ToString())

            KenKEIDT.Rows(i).Item("KNO") = DataGridView2.Rows(i).Cells(0).Value
            KenKEIDT.Rows(i).Item("LS") = DataGridView2.Rows(i).Cells(1).Value
            KenKEIDT.Rows(i).Item("HS1") = DataGridView2.Rows(i).Cells(2).Value
            KenKEIDT.Rows(i).Item("HS2") = DataGridView2.Rows(i).Cells(3).Value

        Next

        ggblnWireRikakuJoken = True

    End Sub

    Private Sub WireInputData()
        Dim i As Integer
        ' A VB upper bound of 3 gives four slots, one per role: 0 main rope, 1 traverse, 2 hoist,
        ' 3 load. The row for role i is added on pass i, so row index and role index always match.
        Dim cmbWireSetDt(3) As Decimal
        cmbWiredt.Reset()

        cmbWireSetDt(0) = cmbWireSyu.SelectedIndex '主索切り手
        cmbWireSetDt(1) = cmbWireYoko.SelectedIndex '横行用
        cmbWireSetDt(2) = cmbWireMaki.SelectedIndex '巻上用
        cmbWireSetDt(3) = cmbWireNi.SelectedIndex '荷上用

        cmbWiredt.Columns.Add("No", System.Type.GetType("System.Decimal"))
        cmbWiredt.Columns.Add("種別", System.Type.GetType("System.String"))
        cmbWiredt.Columns.Add("径", System.Type.GetType("System.Decimal"))
        cmbWiredt.Columns.Add("単位重量_CGS", System.Type.GetType("System.Decimal"))
        cmbWiredt.Columns.Add("単位重量_SI", System.Type.GetType("System.Decimal"))
        cmbWiredt.Columns.Add("計算断面積", System.Type.GetType("System.Decimal"))
        cmbWiredt.Columns.Add("切断荷重_CGS", System.Type.GetType("System.Decimal"))
        cmbWiredt.Columns.Add("切断荷重_SI", System.Type.GetType("System.Decimal"))
        cmbWiredt.Columns.Add("弾性係数_SI", System.Type.GetType("System.Decimal"))
        cmbWiredt.Columns.Add("弾性係数_CGS", System.Type.GetType("System.Decimal"))

        '　２００１．１０．２４
        cmbWiredt.Columns.Add("線種", System.Type.GetType("System.String"))

        For i = 0 To 3

            ' -1 means nothing is chosen in that role's combo. In that case TourokuWire row i
            ' supplies the wire, so TourokuWire must hold at least four rows in the same role
            ' order.
            If cmbWireSetDt(i) = -1 Then

                cmbWiredt.Rows.Add()
                cmbWiredt.Rows(i).Item("No") = TourokuWire.Rows(i).Item("No")
                cmbWiredt.Rows(i).Item("種別") = TourokuWire.Rows(i).Item("種別")
                cmbWiredt.Rows(i).Item("径") = TourokuWire.Rows(i).Item("径")
                cmbWiredt.Rows(i).Item("単位重量_CGS") = TourokuWire.Rows(i).Item("単位重量_CGS")
                cmbWiredt.Rows(i).Item("単位重量_SI") = TourokuWire.Rows(i).Item("単位重量_SI")
                cmbWiredt.Rows(i).Item("計算断面積") = TourokuWire.Rows(i).Item("計算断面積")
                cmbWiredt.Rows(i).Item("切断荷重_CGS") = TourokuWire.Rows(i).Item("切断荷重_CGS")
                cmbWiredt.Rows(i).Item("切断荷重_SI") = TourokuWire.Rows(i).Item("切断荷重_SI")
                cmbWiredt.Rows(i).Item("線種") = TourokuWire.Rows(i).Item("線種")

            Else

                ' A chosen wire comes from the dt row at the combo's index. dt has a single 単位重量
                ' column, which is stored as the CGS value and converted with HENKAN * 0.001 for
                ' SI.
                cmbWiredt.Rows.Add()
                cmbWiredt.Rows(i).Item("No") = dt.Rows(cmbWireSetDt(i)).Item("No")
                cmbWiredt.Rows(i).Item("種別") = dt.Rows(cmbWireSetDt(i)).Item("種別")
                cmbWiredt.Rows(i).Item("径") = dt.Rows(cmbWireSetDt(i)).Item("径")
                cmbWiredt.Rows(i).Item("単位重量_CGS") = dt.Rows(cmbWireSetDt(i)).Item("単位重量")
                cmbWiredt.Rows(i).Item("単位重量_SI") = dt.Rows(cmbWireSetDt(i)).Item("単位重量") * HENKAN * 0.001
                cmbWiredt.Rows(i).Item("計算断面積") = dt.Rows(cmbWireSetDt(i)).Item("計算断面積")
                cmbWiredt.Rows(i).Item("切断荷重_CGS") = dt.Rows(cmbWireSetDt(i)).Item("切断荷重_CGS")
                cmbWiredt.Rows(i).Item("切断荷重_SI") = dt.Rows(cmbWireSetDt(i)).Item("切断荷重_SI")

                '　２００１．１０．２４
                cmbWiredt.Rows(i).Item("線種") = dt.Rows(cmbWireSetDt(i)).Item("線種")

            End If

            ' Neither source supplies the elasticity columns; both come from cell 4 of the first
            ' row of each role's own grid. With rdoKgf checked, the entry is treated as the
            ' kgf-side value: CGS = value * 1000 and SI = value * HENKAN. For example, an entry of
            ' 2 gives CGS 2000.
            If rdoKgf.Checked = True Then
                Select Case i
                    Case 0
                        cmbWiredt.Rows(i).Item("弾性係数_CGS") = DataGridView_Syu.Rows(0).Cells(4).Value * 1000.0
                        cmbWiredt.Rows(i).Item("弾性係数_SI") = DataGridView_Syu.Rows(0).Cells(4).Value * HENKAN
                    Case 1
                        cmbWiredt.Rows(i).Item("弾性係数_CGS") = DataGridView_Yoko.Rows(0).Cells(4).Value * 1000.0
                        cmbWiredt.Rows(i).Item("弾性係数_SI") = DataGridView_Yoko.Rows(0).Cells(4).Value * HENKAN
                    Case 2
                        cmbWiredt.Rows(i).Item("弾性係数_CGS") = DataGridView_Maki.Rows(0).Cells(4).Value * 1000.0
                        cmbWiredt.Rows(i).Item("弾性係数_SI") = DataGridView_Maki.Rows(0).Cells(4).Value * HENKAN
                    Case 3
                        cmbWiredt.Rows(i).Item("弾性係数_CGS") = DataGridView_Ni.Rows(0).Cells(4).Value * 1000.0
                        cmbWiredt.Rows(i).Item("弾性係数_SI") = DataGridView_Ni.Rows(0).Cells(4).Value * HENKAN
                End Select
            Else
                ' Otherwise the entry is taken as the SI value and stored unchanged, and CGS =
                ' value / HENKAN * 1000. Both branches therefore keep the same relation between
                ' the two columns.
                Select Case i
                    Case 0
                        cmbWiredt.Rows(i).Item("弾性係数_CGS") = (DataGridView_Syu.Rows(0).Cells(4).Value / HENKAN) * 1000.0
                        cmbWiredt.Rows(i).Item("弾性係数_SI") = DataGridView_Syu.Rows(0).Cells(4).Value
                    Case 1
                        cmbWiredt.Rows(i).Item("弾性係数_CGS") = (DataGridView_Yoko.Rows(0).Cells(4).Value / HENKAN) * 1000.0
                        cmbWiredt.Rows(i).Item("弾性係数_SI") = DataGridView_Yoko.Rows(0).Cells(4).Value
                    Case 2
                        cmbWiredt.Rows(i).Item("弾性係数_CGS") = (DataGridView_Maki.Rows(0).Cells(4).Value / HENKAN) * 1000.0
                        cmbWiredt.Rows(i).Item("弾性係数_SI") = DataGridView_Maki.Rows(0).Cells(4).Value
                    Case 3
                        cmbWiredt.Rows(i).Item("弾性係数_CGS") = (DataGridView_Ni.Rows(0).Cells(4).Value / HENKAN) * 1000.0
                        cmbWiredt.Rows(i).Item("弾性係数_SI") = DataGridView_Ni.Rows(0).Cells(4).Value
                End Select
            End If

        Next


    End Sub

    Private Sub SekkeiDataSave()

        Sakudoumeidt.Reset()
        ' Rows can be added before any column exists. Columns added later show up in these rows as
        ' DBNull until they are assigned below.
        Sakudoumeidt.Rows.Add()

        Sakudoumeidt.Columns.Add("索道名", System.Type.GetType("System.String"))
        Sakudoumeidt.Rows(0).Item("索道名") = txtSakudoumei.Text

        SekkeiJokendt.Reset()
        ' Row 0 keeps every value as entered. Row 1 is identical except P1 to P3, which are
        ' converted with the same HENKAN * 0.001 factor used for 単位重量_SI.
        SekkeiJokendt.Rows.Add()
        SekkeiJokendt.Rows.Add()

        SekkeiJokendt.Columns.Add("索道径間数", System.Type.GetType("System.Decimal"))
        ' CInt and CDec throw on empty or non-numeric text and nothing here catches the error, so
        ' the text boxes must already hold valid numbers before this runs.
        SekkeiJokendt.Rows(0).Item("索道径間数") = CInt(cmbKeikan.Text)
        SekkeiJokendt.Rows(1).Item("索道径間数") = CInt(cmbKeikan.Text)

        SekkeiJokendt.Columns.Add("離隔検討径間数", System.Type.GetType("System.Decimal"))
        SekkeiJokendt.Rows(0).Item("離隔検討径間数") = CInt(cmbRikakuKeikan.Text)
        SekkeiJokendt.Rows(1).Item("離隔検討径間数") = CInt(cmbRikakuKeikan.Text)

        SekkeiJokendt.Columns.Add("S", System.Type.GetType("System.Decimal"))
        SekkeiJokendt.Rows(0).Item("S") = CDec(txtS.Text)
        SekkeiJokendt.Rows(1).Item("S") = CDec(txtS.Text)

        SekkeiJokendt.Columns.Add("I", System.Type.GetType("System.Decimal"))
        SekkeiJokendt.Rows(0).Item("I") = CDec(txtI.Text)
        SekkeiJokendt.Rows(1).Item("I") = CDec(txtI.Text)

        '22 12 15
        SekkeiJokendt.Columns.Add("N", System.Type.GetType("System.Decimal"))
        SekkeiJokendt.Rows(0).Item("N") = CDec(txtN.Text)
        SekkeiJokendt.Rows(1).Item("N") = CDec(txtN.Text)


        SekkeiJokendt.Columns.Add("P1", System.Type.GetType("System.Decimal"))
        SekkeiJokendt.Rows(0).Item("P1") = CDec(txtP1.Text)
        ' The same conversion is applied to P2 and P3 below. No other field in row 1 is converted.
        SekkeiJokendt.Rows(1).Item("P1") = CDec(txtP1.Text) * HENKAN * 0.001

        SekkeiJokendt.Columns.Add("P2", System.Type.GetType("System.Decimal"))
        SekkeiJokendt.Rows(0).Item("P2") = CDec(txtP2.Text)
        SekkeiJokendt.Rows(1).Item("P2") = CDec(txtP2.Text) * HENKAN * 0.001

        SekkeiJokendt.Columns.Add("P3", System.Type.GetType("System.Decimal"))
        SekkeiJokendt.Rows(0).Item("P3") = CDec(txtP3.Text)
        SekkeiJokendt.Rows(1).Item("P3") = CDec(txtP3.Text) * HENKAN * 0.001

        SekkeiJokendt.Columns.Add("ht", System.Type.GetType("System.Decimal"))
        SekkeiJokendt.Rows(0).Item("ht") = CDec(txtht.Text)
        SekkeiJokendt.Rows(1).Item("ht") = CDec(txtht.Text)


        SekkeiJokendt.Columns.Add("h", System.Type.GetType("System.Decimal"))
        SekkeiJokendt.Rows(0).Item("h") = CDec(txth.Text)
        SekkeiJokendt.Rows(1).Item("h") = CDec(txth.Text)


        SekkeiJokendt.Columns.Add("L0", System.Type.GetType("System.Decimal"))
        SekkeiJokendt.Rows(0).Item("L0") = CDec(txtL0.Text)
        SekkeiJokendt.Rows(1).Item("L0") = CDec(txtL0.Text)

        SekkeiJokendt.Columns.Add("t", System.Type.GetType("System.Decimal"))
        SekkeiJokendt.Rows(0).Item("t") = CDec(txtt.Text)
        SekkeiJokendt.Rows(1).Item("t") = CDec(txtt.Text)

        SekkeiJokendt.Columns.Add("Ar", System.Type.GetType("System.Decimal"))
        SekkeiJokendt.Rows(0).Item("Ar") = CDec(txtAr.Text)
        SekkeiJokendt.Rows(1).Item("Ar") = CDec(txtAr.Text)

        SekkeiJokendt.Columns.Add("Ah", System.Type.GetType("System.Decimal"))
        SekkeiJokendt.Rows(0).Item("Ah") = CDec(txtAh.Text)
        SekkeiJokendt.Rows(1).Item("Ah") = CDec(txtAh.Text)

        SekkeiJokendt.Columns.Add("uv", System.Type.GetType("System.Decimal"))
        SekkeiJokendt.Rows(0).Item("uv") = CDec(txtuv.Text)
        SekkeiJokendt.Rows(1).Item("uv") = CDec(txtuv.Text)


        SekkeiJokendt.Columns.Add("キャレージの方向", System.Type.GetType("System.String"))
        ' The column is typed String, so the integer 1, 2 or 0 (no selection) is stored as its
        ' text form.
        SekkeiJokendt.Rows(0).Item("キャレージの方向") = cmbAh.SelectedIndex + 1
        SekkeiJokendt.Rows(1).Item("キャレージの方向") = cmbAh.SelectedIndex + 1

        SekkeiJokendt.Columns.Add("v", System.Type.GetType("System.Decimal"))
        SekkeiJokendt.Rows(0).Item("v") = CDec(txtv.Text)
        SekkeiJokendt.Rows(1).Item("v") = CDec(txtv.Text)


        SekkeiJokendt.Columns.Add("η", System.Type.GetType("System.Decimal"))
        SekkeiJokendt.Rows(0).Item("η") = CDec(txtη.Text)
        SekkeiJokendt.Rows(1).Item("η") = CDec(txtη.Text)

        '2016　分岐対応

        SekkeiJokendt.Columns.Add("主索安全", System.Type.GetType("System.Decimal"))
        ' One safety-factor column per wire role, named in the same role order as the rows of
        ' cmbWiredt.
        SekkeiJokendt.Rows(0).Item("主索安全") = CDec(SyusakuAnzen.Text)
        SekkeiJokendt.Rows(1).Item("主索安全") = CDec(SyusakuAnzen.Text)

        SekkeiJokendt.Columns.Add("横行安全", System.Type.GetType("System.Decimal"))
        SekkeiJokendt.Rows(0).Item("横行安全") = CDec(OukouAnzen.Text)
        SekkeiJokendt.Rows(1).Item("横行安全") = CDec(OukouAnzen.Text)

        SekkeiJokendt.Columns.Add("巻上安全", System.Type.GetType("System.Decimal"))
        SekkeiJokendt.Rows(0).Item("巻上安全") = CDec(MakiageAnzen.Text)
        SekkeiJokendt.Rows(1).Item("巻上安全") = CDec(MakiageAnzen.Text)

        SekkeiJokendt.Columns.Add("荷上安全", System.Type.GetType("System.Decimal"))
        SekkeiJokendt.Rows(0).Item("荷上安全") = CDec(NiageAnzen.Text)
        SekkeiJokendt.Rows(1).Item("荷上安全") = CDec(NiageAnzen.Text)

    End Sub

    ''' <summary>
    ''' The editing TextBox is reused from cell to cell. The handler is therefore removed first:
    ''' this keeps other columns from inheriting the KeyPress handler and stops it being attached
    ''' twice.
    ''' </summary>
    Private Sub DataGridView_Syu_EditingControlShowing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewEditingControlShowingEventArgs) Handles DataGridView_Syu.EditingControlShowing
        If TypeOf e.Control Is DataGridViewTextBoxEditingControl Then
            Dim dgv As DataGridView = CType(sender, DataGridView)

            Dim tb As DataGridViewTextBoxEditingControl = CType(e.Control, DataGridViewTextBoxEditingControl)
            RemoveHandler tb.KeyPress, AddressOf dataGridViewTextBox_KeyPress

            '列の判定に列の名前を用いる
            If dgv.CurrentCell.OwningColumn.Name = "Col_S_dansei" Then
                AddHandler tb.KeyPress, AddressOf dataGridViewTextBox_KeyPress
                ' Marks the main-rope grid as the one being edited. The traverse and hoist
                ' handlers store 4 and 5.
                dtgv = 3
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same pattern as the main-rope handler, for the traverse grid's elasticity column.
    ''' </summary>
    Private Sub DataGridView_Yoko_EditingControlShowing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewEditingControlShowingEventArgs) Handles DataGridView_Yoko.EditingControlShowing
        If TypeOf e.Control Is DataGridViewTextBoxEditingControl Then
            Dim dgv As DataGridView = CType(sender, DataGridView)

            Dim tb As DataGridViewTextBoxEditingControl = CType(e.Control, DataGridViewTextBoxEditingControl)
            RemoveHandler tb.KeyPress, AddressOf dataGridViewTextBox_KeyPress

            '列の判定に列の名前を用いる
            If dgv.CurrentCell.OwningColumn.Name = "col_Y_dansei" Then
                AddHandler tb.KeyPress, AddressOf dataGridViewTextBox_KeyPress
                dtgv = 4
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same pattern again, for the hoist grid. It sets dtgv to 5 only when col_M_dansei is the
    ''' current column.
    ''' </summary>
    Private Sub DataGridView_Maki_EditingControlShowing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewEditingControlShowingEventArgs) Handles DataGridView_Maki.EditingControlShowing
        If TypeOf e.Control Is DataGridViewTextBoxEditingControl Then
            Dim dgv As DataGridView = CType(sender, DataGridView)

            Dim tb As DataGridViewTextBoxEditingControl = CType(e.Control, DataGridViewTextBoxEditingControl)
            RemoveHandler tb.KeyPress, AddressOf dataGridViewTextBox_KeyPress

            '列の判定に列の名前を用いる
            If dgv.CurrentCell.OwningColumn.Name = "col_M_dansei" Then
                AddHandler tb.KeyPress, AddressOf dataGridViewTextBox_KeyPress
                dtgv = 5
            End If
        End If
    End Sub


End Class
