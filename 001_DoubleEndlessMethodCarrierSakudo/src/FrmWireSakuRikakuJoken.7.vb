' Fills this form from the loaded DataSet DS so that previously saved frame slack rope calculation
' data can be edited again. It first takes the unit setting from FrmDataSansyou1. It then fills
' the span grid and the review-span grid, and the four wire blocks for main, traverse, hoisting
' and load rope, which come from rows 0 to 3 of the wire table. Last come the design conditions
' and the safety factors. Every unit-dependent step reads rdoKgf, so the unit must be set first.
' Any exception after the title stops the filling at that point, and controls not yet reached keep
' their earlier values.
Partial Class FrmWireSakuRikakuJoken
    Inherits System.Windows.Forms.Form

    Public Sub TourokuDataConSetting()     'フレームスラックロープ計算書のデータを読み込む時用

        ' The unit comes from the referring screen, not from the saved data, and every later
        ' kgf/kN branch reads rdoKgf, so this must run first.
        If FrmDataSansyou1.rdoKgf.Checked = True Then    '参照起動されている画面が、KGF単位の場合
            Me.rdoKgf.Checked = True
        Else
            Me.rdoKn.Checked = True
        End If

        ' This sits outside the Try, so a missing title table or an empty title table raises to
        ' the caller instead of being caught below.
        txtSakudoumei.Text = DS.Tables("索道名").Rows(0)("索道名")

        Dim I As Integer
        Dim WCell As DataGridViewCell

        Try
            ' intSakudoSu is a form-level count that other methods also use. With zero rows the
            ' grid is emptied and SelectedIndex becomes -1, which clears the combo.
            intSakudoSu = DS.Tables("径間データ").Rows.Count   '参照されたデータ行数

            Me.DataGridView1.RowCount = intSakudoSu      '行数設定

            ' The index is count minus one. With 4 spans, item 3 is selected, so the combo must
            ' hold at least that many items or this throws into the Catch.
            Me.cmbKeikan.SelectedIndex = intSakudoSu - 1

            For I = 0 To intSakudoSu - 1

                Me.DataGridView1.Rows(I).Cells(0).Value = DS.Tables("径間データ").Rows(I)("No")                '径間データ番号
                ' The format gives one decimal place. For example, 123.456 shows as "123.5" and 80
                ' shows as "80.0".
                Me.DataGridView1.Rows(I).Cells(1).Value = Format(DS.Tables("径間データ").Rows(I)("径間長L"), "####0.0")              '径間長L
                Me.DataGridView1.Rows(I).Cells(2).Value = Format(DS.Tables("径間データ").Rows(I)("支持点高低差"), "0.0")            '支持点高低差

            Next

            ' This runs after the span grid is filled and before the review grid's row count is
            ' set from the saved data.
            Call setRikakuKeikan()

            ' intRikakuSu is the review-span count, and like intSakudoSu it is held at form level.
            intRikakuSu = DS.Tables("検討径間データ").Rows.Count    '参照されたデータ行数
            Me.DataGridView2.RowCount = intRikakuSu   '行数設定

            Me.cmbRikakuKeikan.SelectedIndex = intRikakuSu - 1      '理角検討データ数

            For I = 0 To intRikakuSu - 1

                ' Column 0 keeps the saved KNO unformatted, while LS, HS1 and HS2 are shown with
                ' one decimal place.
                Me.DataGridView2.Rows(I).Cells(0).Value = DS.Tables("検討径間データ").Rows(I)("KNO")                         'ＶＬＤ内部データ　番号
                Me.DataGridView2.Rows(I).Cells(1).Value = Format(DS.Tables("検討径間データ").Rows(I)("LS"), "###0.0")         '径間長
                Me.DataGridView2.Rows(I).Cells(2).Value = Format(DS.Tables("検討径間データ").Rows(I)("HS1"), "###0.0")
                Me.DataGridView2.Rows(I).Cells(3).Value = Format(DS.Tables("検討径間データ").Rows(I)("HS2"), "###0.0")

                ' Every cell of each loaded review row is made editable.
                For Each WCell In Me.DataGridView2.Rows(I).Cells
                    WCell.ReadOnly = False
                Next
            Next

            '登録データのワイヤ (一覧で選ばれていないワイヤは WireInputData がここから読む)
            TourokuWire = DS.Tables("入力ワイヤデータ").Copy()

            '主索等の線種
            cmbWireSyu.SelectedIndex = -1
            ' Row order is fixed: 0 main rope, 1 traverse, 2 hoisting, 3 load rope. A 線種 code
            ' outside 1 to 5 matches no Case, and the combo is left with no selection.
            Select Case DS.Tables("入力ワイヤデータ").Rows(0)("線種")      'テーブル値　線種     1 A種  2 B種  3 C種  4 G種  5 特種

                Case 1
                    ' The display text is kind, grade and diameter. For example, 種別 "X", 線種 1 and
                    ' 径 12 give "X A種 12[mm]".
                    cmbWireSyu.Text = DS.Tables("入力ワイヤデータ").Rows(0)("種別") & " A種 " & DS.Tables("入力ワイヤデータ").Rows(0)("径") & "[mm]"
                Case 2
                    cmbWireSyu.Text = DS.Tables("入力ワイヤデータ").Rows(0)("種別") & " B種 " & DS.Tables("入力ワイヤデータ").Rows(0)("径") & "[mm]"
                Case 3
                    cmbWireSyu.Text = DS.Tables("入力ワイヤデータ").Rows(0)("種別") & " C種 " & DS.Tables("入力ワイヤデータ").Rows(0)("径") & "[mm]"
                Case 4
                    cmbWireSyu.Text = DS.Tables("入力ワイヤデータ").Rows(0)("種別") & " G種 " & DS.Tables("入力ワイヤデータ").Rows(0)("径") & "[mm]"
                Case 5
                    cmbWireSyu.Text = DS.Tables("入力ワイヤデータ").Rows(0)("種別") & " 特種 " & DS.Tables("入力ワイヤデータ").Rows(0)("径") & "[mm]"

            End Select
            '主索
            DataGridView_Syu.Rows(0).Cells(0).Value = DS.Tables("入力ワイヤデータ").Rows(0)("径")                     '主索径  
            ' Column 2 takes the same area value in both unit branches.
            DataGridView_Syu.Rows(0).Cells(2).Value = DS.Tables("入力ワイヤデータ").Rows(0)("計算断面積")     '断面積のみ共用

            If rdoKgf.Checked = True Then
                ' Unit weight is read from the CGS column in both unit branches.
                DataGridView_Syu.Rows(0).Cells(1).Value = DS.Tables("入力ワイヤデータ").Rows(0)("単位重量_CGS")          '主索単位重量
                ' The CGS breaking load shows as a whole number. For example, 12345.6 becomes
                ' "12346".
                DataGridView_Syu.Rows(0).Cells(3).Value = Format(DS.Tables("入力ワイヤデータ").Rows(0)("切断荷重_CGS"), "##########0")     '主索切断荷重
                ' The CGS modulus is scaled by 0.001, passed to MyRoundDown with 3 digits, and
                ' padded to three decimals. For example, 1234500 becomes 1234.5, which shows as
                ' "1234.500".
                DataGridView_Syu.Rows(0).Cells(4).Value = Format(Gslsn08.Sys.MathSn.MyRoundDown(DS.Tables("入力ワイヤデータ").Rows(0)("弾性係数_CGS") * 0.001, 3), "####0.000")        '主索弾性係数
            Else
                DataGridView_Syu.Rows(0).Cells(1).Value = DS.Tables("入力ワイヤデータ").Rows(0)("単位重量_CGS")         '主索単位重量
                ' The SI breaking load is assigned as stored, with no format.
                DataGridView_Syu.Rows(0).Cells(3).Value = DS.Tables("入力ワイヤデータ").Rows(0)("切断荷重_SI")          '主索切断荷重
                ' The SI modulus is not scaled. It goes to MyRoundDown with 2 digits and is shown
                ' with two decimals.
                DataGridView_Syu.Rows(0).Cells(4).Value = Format(Gslsn08.Sys.MathSn.MyRoundDown(DS.Tables("入力ワイヤデータ").Rows(0)("弾性係数_SI"), 2), "####0.00") '主索弾性係数
            End If

            '横行等の線種
            cmbWireYoko.SelectedIndex = -1
            ' The traverse rope uses row 1 of the wire table and the same code table as the main
            ' rope.
            Select Case DS.Tables("入力ワイヤデータ").Rows(1)("線種")       'テーブル値　線種     1 A種  2 B種  3 C種  4 G種  5 特種

                Case 1
                    cmbWireYoko.Text = DS.Tables("入力ワイヤデータ").Rows(1)("種別") & " A種 " & DS.Tables("入力ワイヤデータ").Rows(1)("径") & "[mm]"
                Case 2
                    cmbWireYoko.Text = DS.Tables("入力ワイヤデータ").Rows(1)("種別") & " B種 " & DS.Tables("入力ワイヤデータ").Rows(1)("径") & "[mm]"
                Case 3
                    cmbWireYoko.Text = DS.Tables("入力ワイヤデータ").Rows(1)("種別") & " C種 " & DS.Tables("入力ワイヤデータ").Rows(1)("径") & "[mm]"
                Case 4
                    cmbWireYoko.Text = DS.Tables("入力ワイヤデータ").Rows(1)("種別") & " G種 " & DS.Tables("入力ワイヤデータ").Rows(1)("径") & "[mm]"
                Case 5
                    cmbWireYoko.Text = DS.Tables("入力ワイヤデータ").Rows(1)("種別") & " 特種 " & DS.Tables("入力ワイヤデータ").Rows(1)("径") & "[mm]"
            End Select

            ' Columns 0 and 2 are written the same way in both units, and only columns 1, 3 and 4
            ' depend on the unit.
            DataGridView_Yoko.Rows(0).Cells(0).Value = DS.Tables("入力ワイヤデータ").Rows(1)("径")                    '横行ロープ径  
            DataGridView_Yoko.Rows(0).Cells(2).Value = DS.Tables("入力ワイヤデータ").Rows(1)("計算断面積")    '断面積のみ共用

            ' This has the same unit split as the main rope: scaled CGS modulus with 3 digits, or
            ' unscaled SI modulus with 2 digits.
            If rdoKgf.Checked = True Then
                DataGridView_Yoko.Rows(0).Cells(1).Value = DS.Tables("入力ワイヤデータ").Rows(1)("単位重量_CGS")         '単位重量
                DataGridView_Yoko.Rows(0).Cells(3).Value = Format(DS.Tables("入力ワイヤデータ").Rows(1)("切断荷重_CGS"), "##########0")  '切断荷重
                DataGridView_Yoko.Rows(0).Cells(4).Value = Format(Gslsn08.Sys.MathSn.MyRoundDown(DS.Tables("入力ワイヤデータ").Rows(1)("弾性係数_CGS") * 0.001, 3), "####0.000") '弾性係数
            Else
                DataGridView_Yoko.Rows(0).Cells(1).Value = DS.Tables("入力ワイヤデータ").Rows(1)("単位重量_CGS")          '単位重量
                DataGridView_Yoko.Rows(0).Cells(3).Value = DS.Tables("入力ワイヤデータ").Rows(1)("切断荷重_SI")           '切断荷重
                DataGridView_Yoko.Rows(0).Cells(4).Value = Format(Gslsn08.Sys.MathSn.MyRoundDown(DS.Tables("入力ワイヤデータ").Rows(1)("弾性係数_SI"), 2), "####0.00") '弾性係数
            End If

            '巻上等の線種
            cmbWireMaki.SelectedIndex = -1
            ' The hoisting rope uses row 2 of the wire table.
            Select Case DS.Tables("入力ワイヤデータ").Rows(2)("線種") 'テーブル値　線種     1 A種  2 B種  3 C種  4 G種  5 特種

                Case 1
                    cmbWireMaki.Text = DS.Tables("入力ワイヤデータ").Rows(2)("種別") & " A種 " & DS.Tables("入力ワイヤデータ").Rows(2)("径") & "[mm]"
                Case 2
                    cmbWireMaki.Text = DS.Tables("入力ワイヤデータ").Rows(2)("種別") & " B種 " & DS.Tables("入力ワイヤデータ").Rows(2)("径") & "[mm]"
                Case 3
                    cmbWireMaki.Text = DS.Tables("入力ワイヤデータ").Rows(2)("種別") & " C種 " & DS.Tables("入力ワイヤデータ").Rows(2)("径") & "[mm]"
                Case 4
                    cmbWireMaki.Text = DS.Tables("入力ワイヤデータ").Rows(2)("種別") & " G種 " & DS.Tables("入力ワイヤデータ").Rows(2)("径") & "[mm]"
                Case 5
                    cmbWireMaki.Text = DS.Tables("入力ワイヤデータ").Rows(2)("種別") & " 特種 " & DS.Tables("入力ワイヤデータ").Rows(2)("径") & "[mm]"
            End Select

            ' The hoisting grid uses the same column layout as the main and traverse grids.
            DataGridView_Maki.Rows(0).Cells(0).Value = DS.Tables("入力ワイヤデータ").Rows(2)("径")             '巻上ロープ径  
            DataGridView_Maki.Rows(0).Cells(2).Value = DS.Tables("入力ワイヤデータ").Rows(2)("計算断面積")     '断面積のみ共用

            ' The unit branches match the two rope blocks above.
            If rdoKgf.Checked = True Then
                DataGridView_Maki.Rows(0).Cells(1).Value = DS.Tables("入力ワイヤデータ").Rows(2)("単位重量_CGS")       '単位重量
                DataGridView_Maki.Rows(0).Cells(3).Value = Format(DS.Tables("入力ワイヤデータ").Rows(2)("切断荷重_CGS"), "##########0")      '切断荷重
                DataGridView_Maki.Rows(0).Cells(4).Value = Format(Gslsn08.Sys.MathSn.MyRoundDown(DS.Tables("入力ワイヤデータ").Rows(2)("弾性係数_CGS") * 0.001, 3), "####0.000")          '弾性係数
            Else
                DataGridView_Maki.Rows(0).Cells(1).Value = DS.Tables("入力ワイヤデータ").Rows(2)("単位重量_CGS")        '単位重量
                DataGridView_Maki.Rows(0).Cells(3).Value = DS.Tables("入力ワイヤデータ").Rows(2)("切断荷重_SI")         '切断荷重
                DataGridView_Maki.Rows(0).Cells(4).Value = Format(Gslsn08.Sys.MathSn.MyRoundDown(DS.Tables("入力ワイヤデータ").Rows(2)("弾性係数_SI"), 2), "####0.00") '弾性係数
            End If

            '荷上等の線種
            cmbWireNi.SelectedIndex = -1
            ' The load rope uses row 3, so the wire table must hold at least four rows or this
            ' throws into the Catch.
            Select Case DS.Tables("入力ワイヤデータ").Rows(3)("線種")  'テーブル値　線種     1 A種  2 B種  3 C種  4 G種  5 特種

                Case 1
                    cmbWireNi.Text = DS.Tables("入力ワイヤデータ").Rows(3)("種別") & " A種 " & DS.Tables("入力ワイヤデータ").Rows(3)("径") & "[mm]"
                Case 2
                    cmbWireNi.Text = DS.Tables("入力ワイヤデータ").Rows(3)("種別") & " B種 " & DS.Tables("入力ワイヤデータ").Rows(3)("径") & "[mm]"
                Case 3
                    cmbWireNi.Text = DS.Tables("入力ワイヤデータ").Rows(3)("種別") & " C種 " & DS.Tables("入力ワイヤデータ").Rows(3)("径") & "[mm]"
                Case 4
                    cmbWireNi.Text = DS.Tables("入力ワイヤデータ").Rows(3)("種別") & " G種 " & DS.Tables("入力ワイヤデータ").Rows(3)("径") & "[mm]"
                Case 5
                    cmbWireNi.Text = DS.Tables("入力ワイヤデータ").Rows(3)("種別") & " 特種 " & DS.Tables("入力ワイヤデータ").Rows(3)("径") & "[mm]"
            End Select

            ' This is the same column layout as the other rope grids.
            DataGridView_Ni.Rows(0).Cells(0).Value = DS.Tables("入力ワイヤデータ").Rows(3)("径")             '荷上ロープ径  
            DataGridView_Ni.Rows(0).Cells(2).Value = DS.Tables("入力ワイヤデータ").Rows(3)("計算断面積")     '断面積のみ共用

            If rdoKgf.Checked = True Then
                DataGridView_Ni.Rows(0).Cells(1).Value = DS.Tables("入力ワイヤデータ").Rows(3)("単位重量_CGS")        '単位重量
                DataGridView_Ni.Rows(0).Cells(3).Value = Format(DS.Tables("入力ワイヤデータ").Rows(3)("切断荷重_CGS"), "##########0")       '切断荷重
                ' The extra leading # in the format does not change the output for values that fit
                ' the shorter pattern.
                DataGridView_Ni.Rows(0).Cells(4).Value = Format(Gslsn08.Sys.MathSn.MyRoundDown(DS.Tables("入力ワイヤデータ").Rows(3)("弾性係数_CGS") * 0.001, 3), "#####0.000") '弾性係数
            Else
                DataGridView_Ni.Rows(0).Cells(1).Value = DS.Tables("入力ワイヤデータ").Rows(3)("単位重量_CGS")        '単位重量
                DataGridView_Ni.Rows(0).Cells(3).Value = DS.Tables("入力ワイヤデータ").Rows(3)("切断荷重_SI")         '切断荷重
                DataGridView_Ni.Rows(0).Cells(4).Value = Format(Gslsn08.Sys.MathSn.MyRoundDown(DS.Tables("入力ワイヤデータ").Rows(3)("弾性係数_SI"), 2), "#####0.00")  '弾性係数
            End If

            ' Design conditions come from row 0 for kgf and from row 1 for kN. P1 to P3 and the
            ' safety factors are read from row 0 in both units.
            If rdoKgf.Checked = True Then
                '計算図に表示する設計条件
                Me.txtS.Text = Format(DS.Tables("設計条件データ").Rows(0)("S"), "###0.000")
                ' The format gives two decimals. For example, 3.1 shows as "3.10".
                Me.txtI.Text = Format(DS.Tables("設計条件データ").Rows(0)("I"), "####0.00")     '小数点２桁
                ' N, P1, P2, P3, v and η are assigned without a format, so they show their stored
                ' value converted to text.
                Me.txtN.Text = DS.Tables("設計条件データ").Rows(0)("N")
                Me.txtP1.Text = DS.Tables("設計条件データ").Rows(0)("P1")
                Me.txtP2.Text = DS.Tables("設計条件データ").Rows(0)("P2")                     '[ton]
                Me.txtP3.Text = DS.Tables("設計条件データ").Rows(0)("P3")                     '[ton]
                Me.txtht.Text = Format(DS.Tables("設計条件データ").Rows(0)("ht"), "#####0.00")
                Me.txth.Text = Format(DS.Tables("設計条件データ").Rows(0)("h"), "#####0.00")     '小数点２桁
                Me.txtL0.Text = Format(DS.Tables("設計条件データ").Rows(0)("L0"), "#####0.00")   '小数点２桁
                ' The format gives no decimals. For example, 12.6 shows as "13".
                Me.txtt.Text = Format(DS.Tables("設計条件データ").Rows(0)("t"), "###0")       '小数点０桁
                Me.txtAr.Text = Format(DS.Tables("設計条件データ").Rows(0)("Ar"), "#####0.00")
                Me.txtAh.Text = Format(DS.Tables("設計条件データ").Rows(0)("Ah"), "#####0.00")
                Me.txtuv.Text = Format(DS.Tables("設計条件データ").Rows(0)("uv"), "#####0.00")
                ' The stored direction is 1-based and the combo index is 0-based, so a stored 1
                ' selects item 0. A stored 0 gives -1, which clears the combo.
                Me.cmbAh.SelectedIndex = DS.Tables("設計条件データ").Rows(0)("キャレージの方向") - 1
                Me.txtv.Text = DS.Tables("設計条件データ").Rows(0)("v")
                Me.txtη.Text = DS.Tables("設計条件データ").Rows(0)("η")

            Else
                ' The kN branch uses the same fields as the kgf branch but reads them from row 1.
                Me.txtS.Text = Format(DS.Tables("設計条件データ").Rows(1)("S"), "#####0.000")
                Me.txtI.Text = Format(DS.Tables("設計条件データ").Rows(1)("I"), "######0.00")
                Me.txtN.Text = DS.Tables("設計条件データ").Rows(1)("N")
                Me.txtP1.Text = DS.Tables("設計条件データ").Rows(0)("P1")
                Me.txtP2.Text = DS.Tables("設計条件データ").Rows(0)("P2")          '[kn]
                Me.txtP3.Text = DS.Tables("設計条件データ").Rows(0)("P3")          '[kn]
                Me.txtht.Text = Format(DS.Tables("設計条件データ").Rows(1)("ht"), "######0.00")
                Me.txth.Text = Format(DS.Tables("設計条件データ").Rows(1)("h"), "######0.00")
                Me.txtL0.Text = Format(DS.Tables("設計条件データ").Rows(1)("L0"), "######0.00")
                Me.txtt.Text = Format(DS.Tables("設計条件データ").Rows(1)("t"), "#####0")       '小数点０桁
                Me.txtAr.Text = Format(DS.Tables("設計条件データ").Rows(1)("Ar"), "#####0.00")
                Me.txtAh.Text = Format(DS.Tables("設計条件データ").Rows(1)("Ah"), "#####0.00")
                Me.txtuv.Text = Format(DS.Tables("設計条件データ").Rows(1)("uv"), "#####0.00")
                ' This applies the same 1-based to 0-based shift to row 1's direction value.
                Me.cmbAh.SelectedIndex = DS.Tables("設計条件データ").Rows(1)("キャレージの方向") - 1
                Me.txtv.Text = DS.Tables("設計条件データ").Rows(1)("v")
                Me.txtη.Text = DS.Tables("設計条件データ").Rows(1)("η")

            End If

            ' The safety factors are shown with one decimal. For example, 6 shows as "6.0".
            Me.SyusakuAnzen.Text = Format(DS.Tables("設計条件データ").Rows(0)("主索安全"), "##0.0")
            Me.OukouAnzen.Text = Format(DS.Tables("設計条件データ").Rows(0)("横行安全"), "##0.0")
            Me.MakiageAnzen.Text = Format(DS.Tables("設計条件データ").Rows(0)("巻上安全"), "##0.0")
            ' The load rope factor is the last field filled, so any exception earlier in the Try
            ' leaves all four factor boxes unchanged.
            Me.NiageAnzen.Text = Format(DS.Tables("設計条件データ").Rows(0)("荷上安全"), "##0.0")

        Catch ex As Exception

        End Try


    End Sub

End Class
