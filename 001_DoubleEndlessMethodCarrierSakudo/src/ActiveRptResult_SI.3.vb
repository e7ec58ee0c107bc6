' Fills an ActiveReports layout with a ropeway's name, the properties of four wires and the design
' conditions, then emits one record per span. The group header reads fixed rows of the shared
' tables Sakudoumeidt, cmbWiredt and SekkeiJokendt, so each must hold the rows indexed here:
' cmbWiredt needs at least four and SekkeiJokendt at least two. FetchData is driven by the report
' engine. It uses the counter cnt to yield a label row first and then one row for each entry of
' Keidt, looking up matching entries of KenKeidt for each span.
Imports DataDynamics.ActiveReports
Imports DataDynamics.ActiveReports.Document

Partial Public Class ActiveRptResult_SI
    Inherits DataDynamics.ActiveReports.ActiveReport3

    ''' <summary>
    ''' Reads row 0 of cmbWiredt for the first wire block, row 1 for the second, and so on up to row
    ''' 3. A table with fewer rows fails at the first missing index before any later labels are set.
    ''' </summary>
    Private Sub GroupHeader1_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles GroupHeader1.Format
        sakudoumei.Text = "索道名： " & Sakudoumeidt.Rows(0).Item("索道名")
        lblTyuusyaku.Text = ipBox

        '線種名称
        Dim szstr As String = ""

        ' The wire-type code picks a suffix that is appended to the 種別 text. Code 0 adds nothing
        ' and 1 to 5 add a class label. Any other value shows an error box and then continues with
        ' an empty suffix, so the report is still produced.
        Select Case cmbWiredt.Rows(0).Item("線種")
            Case 0
                szstr = ""
            Case 1
                szstr = " A種"
            Case 2
                szstr = " B種"
            Case 3
                szstr = " C種"
            Case 4
                szstr = " G種"
            Case 5
                szstr = " 特殊"
            Case Else
                MsgBox("データベースエラー")
        End Select
        SyuWire.Text = cmbWiredt.Rows(0).Item("種別") & szstr
        ' Each numeric value goes through Sys.MathSn.MyRoundDown with the same digit count as the
        ' decimals in its format string: 1 for diameter, 2 for area, 4 for unit weight, 3 for
        ' breaking load and 2 for elastic modulus.
        r_Ds.Text = Format(Sys.MathSn.MyRoundDown(cmbWiredt.Rows(0).Item("径"), 1), "0.0")
        r_As.Text = Format(Sys.MathSn.MyRoundDown(cmbWiredt.Rows(0).Item("計算断面積"), 2), "##0.00")
        r_Ws.Text = Format(Sys.MathSn.MyRoundDown(cmbWiredt.Rows(0).Item("単位重量_CGS"), 4), "#0.0000")
        r_Ts.Text = Format(Sys.MathSn.MyRoundDown(cmbWiredt.Rows(0).Item("切断荷重_SI"), 3), "##0.000")
        r_Es.Text = Format(Sys.MathSn.MyRoundDown(cmbWiredt.Rows(0).Item("弾性係数_SI"), 2), "##0.00")

        ' Resetting the suffix keeps an invalid code in this row from inheriting the previous
        ' wire's suffix.
        szstr = ""
        Select Case cmbWiredt.Rows(1).Item("線種")
            Case 0
                szstr = ""
            Case 1
                szstr = " A種"
            Case 2
                szstr = " B種"
            Case 3
                szstr = " C種"
            Case 4
                szstr = " G種"
            Case 5
                szstr = " 特殊"
            Case Else
                MsgBox("データベースエラー")
        End Select
        OuWire.Text = cmbWiredt.Rows(1).Item("種別") & szstr
        r_Do.Text = Format(Sys.MathSn.MyRoundDown(cmbWiredt.Rows(1).Item("径"), 1), "0.0")
        r_Ao.Text = Format(Sys.MathSn.MyRoundDown(cmbWiredt.Rows(1).Item("計算断面積"), 2), "##0.00")
        r_Wo.Text = Format(Sys.MathSn.MyRoundDown(cmbWiredt.Rows(1).Item("単位重量_CGS"), 4), "#0.0000")
        r_To.Text = Format(Sys.MathSn.MyRoundDown(cmbWiredt.Rows(1).Item("切断荷重_SI"), 3), "##0.000")
        r_Eo.Text = Format(Sys.MathSn.MyRoundDown(cmbWiredt.Rows(1).Item("弾性係数_SI"), 2), "##0.00")

        szstr = ""
        Select Case cmbWiredt.Rows(2).Item("線種")
            Case 0
                szstr = ""
            Case 1
                szstr = " A種"
            Case 2
                szstr = " B種"
            Case 3
                szstr = " C種"
            Case 4
                szstr = " G種"
            Case 5
                szstr = " 特殊"
            Case Else
                MsgBox("データベースエラー")
        End Select
        MakiWire.Text = cmbWiredt.Rows(2).Item("種別") & szstr
        r_Dm.Text = Format(Sys.MathSn.MyRoundDown(cmbWiredt.Rows(2).Item("径"), 1), "0.0")
        r_Am.Text = Format(Sys.MathSn.MyRoundDown(cmbWiredt.Rows(2).Item("計算断面積"), 2), "##0.00")
        r_Wm.Text = Format(Sys.MathSn.MyRoundDown(cmbWiredt.Rows(2).Item("単位重量_CGS"), 4), "#0.0000")
        r_Tm.Text = Format(Sys.MathSn.MyRoundDown(cmbWiredt.Rows(2).Item("切断荷重_SI"), 3), "##0.000")
        r_Em.Text = Format(Sys.MathSn.MyRoundDown(cmbWiredt.Rows(2).Item("弾性係数_SI"), 2), "##0.00")

        szstr = ""
        Select Case cmbWiredt.Rows(3).Item("線種")
            Case 0
                szstr = ""
            Case 1
                szstr = " A種"
            Case 2
                szstr = " B種"
            Case 3
                szstr = " C種"
            Case 4
                szstr = " G種"
            Case 5
                szstr = " 特殊"
            Case Else
                MsgBox("データベースエラー")
        End Select
        NiWire.Text = cmbWiredt.Rows(3).Item("種別") & szstr
        r_Dn.Text = Format(Sys.MathSn.MyRoundDown(cmbWiredt.Rows(3).Item("径"), 1), "0.0")
        r_An.Text = Format(Sys.MathSn.MyRoundDown(cmbWiredt.Rows(3).Item("計算断面積"), 2), "##0.00")
        r_Wn.Text = Format(Sys.MathSn.MyRoundDown(cmbWiredt.Rows(3).Item("単位重量_CGS"), 4), "#0.0000")
        r_Tn.Text = Format(Sys.MathSn.MyRoundDown(cmbWiredt.Rows(3).Item("切断荷重_SI"), 3), "##0.000")
        r_En.Text = Format(Sys.MathSn.MyRoundDown(cmbWiredt.Rows(3).Item("弾性係数_SI"), 2), "##0.00")

        '設計条件
        r_N.Text = SekkeiJokendt.Rows(1).Item("N")
        ' Design conditions come from row 1 of SekkeiJokendt, except P1 to P3, which are read from
        ' row 0. N and キャレージの方向 are assigned without formatting.
        r_I.Text = Format(SekkeiJokendt.Rows(1).Item("I"), "#0.00")
        r_S.Text = Format(SekkeiJokendt.Rows(1).Item("S"), "#0.000")
        r_P1.Text = Format(SekkeiJokendt.Rows(0).Item("P1"), "###0")
        r_P2.Text = Format(SekkeiJokendt.Rows(0).Item("P2"), "###0")
        r_P3.Text = Format(SekkeiJokendt.Rows(0).Item("P3"), "##0")

        r_ht.Text = Format(SekkeiJokendt.Rows(1).Item("ht"), "##0.00")
        r_h.Text = Format(SekkeiJokendt.Rows(1).Item("h"), "#0.00")
        r_Lo.Text = Format(SekkeiJokendt.Rows(1).Item("L0"), "#0.00")
        r_t.Text = Format(SekkeiJokendt.Rows(1).Item("t"), "#0")
        r_Ah.Text = Format(SekkeiJokendt.Rows(1).Item("Ah"), "#0.00")
        r_Ar.Text = Format(SekkeiJokendt.Rows(1).Item("Ar"), "#0.00")
        r_uv.Text = Format(SekkeiJokendt.Rows(1).Item("uv"), "##0.00")
        r_Kya.Text = SekkeiJokendt.Rows(1).Item("キャレージの方向")
        r_v.Text = Format(SekkeiJokendt.Rows(1).Item("v"), "##0")
        r_η.Text = Format(SekkeiJokendt.Rows(1).Item("η"), "##0")
    End Sub

    ''' <summary>
    ''' Called by the engine once per record until EOF is set. The shared counter cnt must be zero
    ''' when the report starts. Record 1 becomes the column-label row and record k (k ≥ 2) shows
    ''' Keidt row k − 2. With three spans, calls 1 to 4 produce the label row and No. 1 to No. 3
    ''' from rows 0 to 2. Call 5 has cnt = 5 &gt; 3 + 1, so it ends the data.
    ''' </summary>
    Private Sub ActiveRptResult_FetchData(ByVal sender As System.Object, ByVal eArgs As DataDynamics.ActiveReports.ActiveReport3.FetchEventArgs) Handles Me.FetchData
        '出力される行数を設定する
        cnt = cnt + 1
        'カウントが行数を超えていた場合、処理を終了する
        Dim f As Boolean = False
        ' The + 1 counts the extra label record, so an empty Keidt still yields the label row
        ' before ending.
        If cnt > Keidt.Rows.Count + 1 Then
            eArgs.EOF = True
            Exit Sub
        End If
        eArgs.EOF = False

        If cnt = 1 Then
            H_KeikanNo.Text = "径間No"
            H_L0.Text = "径間長        (m)"
            H_Sijiten.Text = "支持点高低差  (m)"
            H_α.Text = "仰角          ( °)"
            H_L1.Text = "ℓ1              (m)"
            H_h1.Text = "h1              (m)"
            H_h2.Text = "h2              (m)"
        Else
            '径間添字記号
            H_KeikanNo.Text = "No. " & CStr(cnt - 1)
            '径間長
            H_L0.Text = Format(Keidt.Rows(cnt - 2).Item("径間長L"), "##0.0")
            '支持点高低差
            H_Sijiten.Text = Format(Keidt.Rows(cnt - 2).Item("支持点高低差"), "0.0")
            '仰角α
            H_α.Text = Format(Keidt.Rows(cnt - 2).Item("仰角α"), "##0.0")
            '途中索引装置の位置L1、h1、h2
            For i As Integer = 0 To KenKeidt.Rows.Count - 1
                ' Every KenKeidt row whose KNO equals this span's NO overwrites L1, h1 and h2, so
                ' with duplicates the last match is shown. Because f is declared inside the
                ' handler, it restarts at False for every record.
                If Keidt.Rows(cnt - 2).Item("NO") = KenKeidt.Rows(i).Item("KNO") Then
                    f = True
                    H_L1.Text = Format(KenKeidt.Rows(i).Item("LS"), "##0.0")
                    H_h1.Text = Format(KenKeidt.Rows(i).Item("HS1"), "##0.0")
                    H_h2.Text = Format(KenKeidt.Rows(i).Item("HS2"), "#0.0")
                End If
            Next
            ' Spans without a matching entry get dashes. Otherwise the labels would still hold the
            ' text set for an earlier record.
            If f = False Then
                H_L1.Text = "－"
                H_h1.Text = "－"
                H_h2.Text = "－"
            End If
        End If
    End Sub
End Class
