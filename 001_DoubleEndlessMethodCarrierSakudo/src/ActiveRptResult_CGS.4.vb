' Fills an ActiveReports result sheet that shows wire and design-condition values in CGS units.
' The group header reads four wire rows from cmbWiredt and the first row of SekkeiJokendt, and
' writes them to labels. FetchData then feeds the detail band one record per call. On the first
' call it prints column captions; on each later call it prints one row of Keidt, plus the KenKeidt
' row whose KNO matches it. The counter cnt keeps its value between FetchData calls, so it has to
' be zero when the report starts.
Imports DoubleEndlessMethodCarrierSakudou.Sengen_Mod


Partial Public Class ActiveRptResult_CGS
    Inherits DataDynamics.ActiveReports.ActiveReport3

#Region " ActiveReport Designer generated code "

#End Region

    ''' <summary>
    ''' Each wire section reads a fixed row index of cmbWiredt (0 to 3, in the order of the section
    ''' headings), so the table needs at least four rows. Sakudoumeidt and SekkeiJokendt need at
    ''' least one row.
    ''' </summary>
    Private Sub GroupHeader1_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles GroupHeader1.Format
        sakudoumei.Text = "索道名： " & Sakudoumeidt.Rows(0)("索道名")
        lblTyuusyaku.Text = ipBox

        '本線  -------------------------------
        Dim Sansyou As String = ""
        ' The wire type code selects a suffix for the label. Codes 0 to 5 are known, and code 0
        ' adds nothing.
        Select Case cmbWiredt.Rows(0)("線種")
            Case 0
                Sansyou = ""
            Case 1
                Sansyou = " A種"
            Case 2
                Sansyou = " B種"
            Case 3
                Sansyou = " C種"
            Case 4
                Sansyou = " G種"
            Case 5
                Sansyou = " 特殊"
            Case Else
                ' After the message, the label is still filled, with no suffix.
                MsgBox("データベースエラー")
        End Select
        ' The wire kind and the suffix are joined directly, for example kind text followed by "
        ' B種" when the code is 2.
        SyuWire.Text = cmbWiredt.Rows(0)("種別") & Sansyou
        ' Each value goes through Sys.MathSn.MyRoundDown before Format, and Format then applies
        ' its own rounding to its pattern. On the load and modulus lines the digit count is 2, but
        ' the "######0" pattern shows no decimals, so 1234.56 would print as 1235.
        r_Ds.Text = Format(Sys.MathSn.MyRoundDown(CDec(cmbWiredt.Rows(0)("径")), 1), "0.0")
        r_As.Text = Format(Sys.MathSn.MyRoundDown(CDec(cmbWiredt.Rows(0)("計算断面積")), 2), "##0.00")
        r_Ws.Text = Format(Sys.MathSn.MyRoundDown(CDec(cmbWiredt.Rows(0)("単位重量_CGS")), 4), "##0.0000")
        r_Ts.Text = Format(Sys.MathSn.MyRoundDown(CDec(cmbWiredt.Rows(0)("切断荷重_CGS")), 2), "######0")
        r_Es.Text = Format(Sys.MathSn.MyRoundDown(CDec(cmbWiredt.Rows(0)("弾性係数_CGS")), 2), "######0")

        '支索  -------------------------------
        Sansyou = ""
        ' Same mapping as above, applied to row 1.
        Select Case cmbWiredt.Rows(1)("線種")
            Case 0
                Sansyou = ""
            Case 1
                Sansyou = " A種"
            Case 2
                Sansyou = " B種"
            Case 3
                Sansyou = " C種"
            Case 4
                Sansyou = " G種"
            Case 5
                Sansyou = " 特殊"
            Case Else
                MsgBox("データベースエラー")
        End Select
        OuWire.Text = cmbWiredt.Rows(1)("種別") & Sansyou
        r_Do.Text = Format(Sys.MathSn.MyRoundDown(CDec(cmbWiredt.Rows(1)("径")), 1), "0.0")
        r_Ao.Text = Format(Sys.MathSn.MyRoundDown(CDec(cmbWiredt.Rows(1)("計算断面積")), 2), "##0.00")
        r_Wo.Text = Format(Sys.MathSn.MyRoundDown(CDec(cmbWiredt.Rows(1)("単位重量_CGS")), 4), "##0.0000")
        r_To.Text = Format(Sys.MathSn.MyRoundDown(CDec(cmbWiredt.Rows(1)("切断荷重_CGS")), 2), "######0")
        r_Eo.Text = Format(Sys.MathSn.MyRoundDown(CDec(cmbWiredt.Rows(1)("弾性係数_CGS")), 2), "######0")

        '曲引  -------------------------------
        Sansyou = ""
        ' Same mapping as above, applied to row 2.
        Select Case cmbWiredt.Rows(2)("線種")
            Case 0
                Sansyou = ""
            Case 1
                Sansyou = " A種"
            Case 2
                Sansyou = " B種"
            Case 3
                Sansyou = " C種"
            Case 4
                Sansyou = " G種"
            Case 5
                Sansyou = " 特殊"
            Case Else
                MsgBox("データベースエラー")
        End Select
        MakiWire.Text = cmbWiredt.Rows(2)("種別") & Sansyou
        r_Dm.Text = Format(Sys.MathSn.MyRoundDown(CDec(cmbWiredt.Rows(2)("径")), 1), "0.0")
        r_Am.Text = Format(Sys.MathSn.MyRoundDown(CDec(cmbWiredt.Rows(2)("計算断面積")), 2), "##0.00")
        r_Wm.Text = Format(Sys.MathSn.MyRoundDown(CDec(cmbWiredt.Rows(2)("単位重量_CGS")), 4), "##0.0000")
        r_Tm.Text = Format(Sys.MathSn.MyRoundDown(CDec(cmbWiredt.Rows(2)("切断荷重_CGS")), 2), "######0")
        r_Em.Text = Format(Sys.MathSn.MyRoundDown(CDec(cmbWiredt.Rows(2)("弾性係数_CGS")), 2), "######0")

        '控索  -------------------------------
        Sansyou = ""
        ' Same mapping as above, applied to row 3.
        Select Case cmbWiredt.Rows(3)("線種")
            Case 0
                Sansyou = ""
            Case 1
                Sansyou = " A種"
            Case 2
                Sansyou = " B種"
            Case 3
                Sansyou = " C種"
            Case 4
                Sansyou = " G種"
            Case 5
                Sansyou = " 特殊"
            Case Else
                MsgBox("データベースエラー")
        End Select
        NiWire.Text = cmbWiredt.Rows(3)("種別") & Sansyou
        r_Dn.Text = Format(Sys.MathSn.MyRoundDown(CDec(cmbWiredt.Rows(3)("径")), 1), "0.0")
        r_An.Text = Format(Sys.MathSn.MyRoundDown(CDec(cmbWiredt.Rows(3)("計算断面積")), 2), "##0.00")
        r_Wn.Text = Format(Sys.MathSn.MyRoundDown(CDec(cmbWiredt.Rows(3)("単位重量_CGS")), 4), "##0.0000")
        r_Tn.Text = Format(Sys.MathSn.MyRoundDown(CDec(cmbWiredt.Rows(3)("切断荷重_CGS")), 2), "######0")
        r_En.Text = Format(Sys.MathSn.MyRoundDown(CDec(cmbWiredt.Rows(3)("弾性係数_CGS")), 2), "######0")

        '間隔  -------------------------------
        r_N.Text = SekkeiJokendt.Rows(0)("N")

        '径間係数  -------------------------------
        r_I.Text = Format(SekkeiJokendt.Rows(0)("I"), "#0.00")

        '静止状態  -------------------------------
        r_S.Text = Format(SekkeiJokendt.Rows(0)("S"), "#0.000")

        '本線弛度  -------------------------------
        r_P1.Text = Format(SekkeiJokendt.Rows(0)("P1"), "###0")

        '控索弛度  -------------------------------
        r_P2.Text = Format(SekkeiJokendt.Rows(0)("P2"), "###0")

        '支索弛度  -------------------------------
        r_P3.Text = Format(SekkeiJokendt.Rows(0)("P3"), "##0")

        'ホッピング高さ (m)  -------------------------------
        r_ht.Text = Format(SekkeiJokendt.Rows(0)("ht"), "##0.00") '(m)

        '支索-本線最小離隔距離 h (m)  -------------------------------
        r_h.Text = Format(SekkeiJokendt.Rows(0)("h"), "#0.00") '(m)

        'キャレージの停止位置　空車時L0 (m)  -------------------------------
        r_Lo.Text = Format(SekkeiJokendt.Rows(0)("L0"), "#0.00")

        '牽引力(kgf)  -------------------------------
        r_t.Text = Format(SekkeiJokendt.Rows(0)("t"), "#0")

        '摩擦係数    空車時Ah  満車時Ar  -------------------------------
        r_Ah.Text = Format(SekkeiJokendt.Rows(0)("Ah"), "#0.00")
        r_Ar.Text = Format(SekkeiJokendt.Rows(0)("Ar"), "#0.00")

        'キャレージの運行速度 u (m/s)  -------------------------------
        r_uv.Text = Format(SekkeiJokendt.Rows(0)("uv"), "##0.00")

        'キャレージの方向  -------------------------------
        r_Kya.Text = SekkeiJokendt.Rows(0)("キャレージの方向")

        '道床状態 v  -------------------------------
        r_v.Text = Format(SekkeiJokendt.Rows(0)("v"), "##0")

        '凍土状態 η  -------------------------------
        r_η.Text = Format(SekkeiJokendt.Rows(0)("η"), "##0")
    End Sub

    ''' <summary>
    ''' Produces Keidt.Rows.Count + 1 detail records, one caption record and then one per span row.
    ''' The same label controls are rewritten on every call.
    ''' </summary>
    Private Sub ActiveRptResult_FetchData(ByVal sender As Object, ByVal eArgs As DataDynamics.ActiveReports.ActiveReport3.FetchEventArgs) Handles MyBase.FetchData

        ' cnt counts calls. Call 1 is the caption record, and call k (k ≥ 2) shows Keidt row k −
        ' 2.
        cnt += 1
        ' Reset on every call, so a match found for an earlier span never carries over to the next
        ' one.
        Dim flg As Boolean = False

        ' With 3 span rows, calls 1 to 4 produce records and call 5 ends the report with EOF.
        If cnt > (Keidt.Rows.Count + 1) Then
            eArgs.EOF = True
            Exit Sub
        Else
            eArgs.EOF = False
        End If

        ' The caption record writes header text into the same controls that later hold numbers.
        If cnt = 1 Then
            H_KeikanNo.Text = "径間No"
            H_L0.Text = "径間長        (m)"
            H_Sijiten.Text = "支持点高低差  (m)"
            H_α.Text = "仰角          ( °)"
            H_L1.Text = "ℓ1              (m)"
            H_h1.Text = "h1              (m)"
            H_h2.Text = "h2              (m)"
        Else
            ' The span number shown is cnt − 1, so the first span row is labelled "No. 1".
            H_KeikanNo.Text = "No. " & cnt - 1
            H_L0.Text = Format(Keidt.Rows(cnt - 2)("径間長L"), "##0.0")
            H_Sijiten.Text = Format(Keidt.Rows(cnt - 2)("支持点高低差"), "0.0")
            H_α.Text = Format(Keidt.Rows(cnt - 2)("仰角α"), "##0.0")
            ' The loop does not stop at the first match. If several KenKeidt rows share the same
            ' KNO, the last one's values stay on the labels.
            For i As Integer = 0 To KenKeidt.Rows.Count - 1
                If Keidt.Rows(cnt - 2)("NO") = KenKeidt.Rows(i)("KNO") Then
                    flg = True
                    H_L1.Text = Format(KenKeidt.Rows(i)("LS"), "##0.0")
                    H_h1.Text = Format(KenKeidt.Rows(i)("HS1"), "##0.0")
                    H_h2.Text = Format(KenKeidt.Rows(i)("HS2"), "#0.0")
                End If
            Next
            ' Without this branch, a span with no matching KenKeidt row would keep the values
            ' printed for the previous record. Dashes are written in their place.
            If flg = False Then
                H_L1.Text = "－"
                H_h1.Text = "－"
                H_h2.Text = "－"
            End If
        End If

    End Sub

End Class
