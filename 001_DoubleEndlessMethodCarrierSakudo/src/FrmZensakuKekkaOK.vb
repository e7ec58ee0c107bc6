''' <summary>
''' Shows stored calculation results as labels and a grid, formatting every value in one of two unit
''' systems chosen by the tani flag. TaniServe sets that flag and syncs the two radio buttons, and
''' FrmZensakukekkaOKLoad and FrmSyougaiRikakuKentouKekkaLoad then fill the screen from it; the
''' radio click handler repeats that sequence whenever the user switches units. The values come from
''' the shared tables WireRikakuResult, SekkeiJokendt and KenKeidt and the two sWireRikakuKekkadt
''' tables, with the flag choosing a row or table. Four buttons share one click handler that
''' dispatches on each button's Tag to navigate, print or save.
''' </summary>
Public Class FrmZensakuKekkaOK

    'プリント時の単位記号
    Private Const TANI_SI As String = "[kN]"
    ''' <summary>
    ''' TaniChange writes these suffixes into the eight T_ unit labels, using TANI_CGS when tani is
    ''' True and TANI_SI otherwise.
    ''' </summary>
    Private Const TANI_CGS As String = "[kgf]"
    Private savaPath As String
    ''' <summary>
    ''' A Boolean starts as False, so until TaniServe or a radio click sets it, both load methods
    ''' take the SI branch.
    ''' </summary>
    Private tani As Boolean '単位のフラグ　tani=true:CGS tani=false:SI
    ''' <summary>
    ''' フォームクロース処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub FrmZensakuKekkaOK_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        ' Only a user-initiated close asks for confirmation. Application.Exit raises FormClosing
        ' again with a different CloseReason, so answering Yes does not prompt a second time.
        If e.CloseReason = CloseReason.UserClosing Then
            Dim ret As DialogResult = PLCMessage.S008DblEndless.MSG_ProgramExit()
            Select Case ret
                Case Windows.Forms.DialogResult.Yes
                    Application.Exit()
                Case Windows.Forms.DialogResult.No
                    ' No and Cancel both keep the form open.
                    e.Cancel = True
                Case Windows.Forms.DialogResult.Cancel
                    e.Cancel = True
            End Select
        End If
    End Sub

    ''' <summary>
    ''' メインメニューを表示する.
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnMenu_Click(sender As Object, e As System.EventArgs) Handles btnMenu.Click, btnPre.Click, btnTouroku.Click, btnPrint.Click
        ' Reading Tag through an Object is late-bound. Tag 0 returns to the menu after
        ' confirmation, 1 goes back, 4 prints and 5 saves; any other tag does nothing.
        Select Case sender.tag
            Case 0 'メインメニューへ
                If PLCMessage.S008DblEndless.MSG_MainMenuRe = Windows.Forms.DialogResult.No Then Exit Sub 'いいえ
                ' The target form is created on first use and reused after that, and this form is
                ' only hidden, so its state survives a return.
                If FrmMenu1 Is Nothing Then FrmMenu1 = New FrmMenu
                Me.Hide()
                FrmMenu1.Show()
            Case 1 '前へ
                If FrmRikakuJoken1 Is Nothing Then FrmRikakuJoken1 = New FrmWireSakuRikakuJoken
                Me.Hide()
                FrmRikakuJoken1.Show()
            Case 4 '印刷
                Dim dlgRireki As New dlgTyuusyaku
                ' The dialog gets the unit choice from rdoKgf, which TaniServe and the radio
                ' handler keep in step with tani; the second argument is always 1.
                If rdoKgf.Checked = True Then
                    '単位CGS
                    dlgRireki.TaniServe(True, 1)
                Else
                    dlgRireki.TaniServe(False, 1)
                End If
                dlgRireki.ShowDialog()
                ' ShowDialog is modal, so Dispose runs only after the user closes the dialog.
                dlgRireki.Dispose()
            Case 5 '登録
                ' The path is cleared before saving, so an exception from CalResultFileSave leaves
                ' it empty rather than stale.
                savaPath = ""
                savaPath = CalResultFileSave()
        End Select

    End Sub

    ''' <summary>
    ''' 主索の検討結果表示
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub FrmZensakukekkaOKLoad()

        ' The flag picks the source row: CGS values come from row 0 with whole-number formats, and
        ' SI values come from row 1 with one decimal, so 1234.56 shows as "1234.6". Safety factors
        ' use "#####.0" in both cases. The SI branch needs row 1 to exist.
        If tani = True Then
            T1Max.Text = Format(WireRikakuResult.Rows(0).Item("HSAKUTMAX"), "##########.")
            T1.Text = Format(WireRikakuResult.Rows(0).Item("T2"), "########")
            sf2.Text = Format(WireRikakuResult.Rows(0).Item("SF2"), "#####.0")

            Tsmax.Text = Format(WireRikakuResult.Rows(0).Item("TSMAX1"), "########")
            Ts.Text = Format(WireRikakuResult.Rows(0).Item("T3"), "########")
            sf3.Text = Format(WireRikakuResult.Rows(0).Item("SF4"), "#####.0")

            Thmax.Text = Format(WireRikakuResult.Rows(0).Item("THMAX"), "#########")
            Th.Text = Format(WireRikakuResult.Rows(0).Item("T4"), "#########")
            sf4.Text = Format(WireRikakuResult.Rows(0).Item("SF5"), "#####.0")

            Tnmax.Text = Format(WireRikakuResult.Rows(0).Item("TNMAX"), "#########")
            Tn.Text = Format(WireRikakuResult.Rows(0).Item("T5"), "##########")
            sf5.Text = Format(WireRikakuResult.Rows(0).Item("SF6"), "#####.0")

        Else
            T1Max.Text = Format(WireRikakuResult.Rows(1).Item("HSAKUTMAX"), "#####.0")
            T1.Text = Format(WireRikakuResult.Rows(1).Item("T2"), "#####.0")
            sf2.Text = Format(WireRikakuResult.Rows(1).Item("SF2"), "#####.0")

            Tsmax.Text = Format(WireRikakuResult.Rows(1).Item("TSMAX1"), "#####.0")
            Ts.Text = Format(WireRikakuResult.Rows(1).Item("T3"), "#####.0")
            sf3.Text = Format(WireRikakuResult.Rows(1).Item("SF4"), "#####.0")

            Thmax.Text = Format(WireRikakuResult.Rows(1).Item("THMAX"), "#####.0")
            Th.Text = Format(WireRikakuResult.Rows(1).Item("T4"), "#####.0")
            sf4.Text = Format(WireRikakuResult.Rows(1).Item("SF5"), "#####.0")

            Tnmax.Text = Format(WireRikakuResult.Rows(1).Item("TNMAX"), "#####.0")
            Tn.Text = Format(WireRikakuResult.Rows(1).Item("T5"), "#####.0")
            sf5.Text = Format(WireRikakuResult.Rows(1).Item("SF6"), "#####.0")
        End If
        ' The unit suffix labels are refreshed from the same flag so they match the values just
        ' written.
        TaniChange()
        ' These thresholds are read from row 0 of SekkeiJokendt unformatted, whatever the unit
        ' flag.
        lblSyuAnzen.Text = "≧ 　　" & SekkeiJokendt.Rows(0).Item("主索安全")
        lblOukouAnzen.Text = "≧ 　　" & SekkeiJokendt.Rows(0).Item("横行安全")
        lblMakiageAnzen.Text = "≧ 　　" & SekkeiJokendt.Rows(0).Item("巻上安全")
        lblNiageAnzen.Text = "≧ 　　" & SekkeiJokendt.Rows(0).Item("荷上安全")

    End Sub

    ''' <summary>
    ''' 障害物離隔検討結果表示OK
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub FrmSyougaiRikakuKentouKekkaLoad()
        ' Setting RowCount first makes each Rows(i) exist. KenKeidt and the selected result table
        ' must each have at least intRikakuSu rows.
        DataGridView_Cust1.RowCount = intRikakuSu
        Dim i As Integer
        For i = 0 To intRikakuSu - 1
            ' Only columns 1 and 3 to 6 change tables with the flag; KNO and LS always come from
            ' KenKeidt. "######0.00" keeps the leading zero and two decimals, so 0.5 shows as
            ' "0.50".
            If tani = True Then
                DataGridView_Cust1.Rows(i).Cells(0).Value = KenKeidt.Rows(i).Item("KNO")
                DataGridView_Cust1.Rows(i).Cells(1).Value = Format(sWireRikakuKekkadt_CGS.Rows(i).Item("K2"), "######0.00")
                DataGridView_Cust1.Rows(i).Cells(2).Value = Format(KenKeidt.Rows(i).Item("LS"), "######0.00")
                DataGridView_Cust1.Rows(i).Cells(3).Value = Format(sWireRikakuKekkadt_CGS.Rows(i).Item("FX2"), "######0.00")
                DataGridView_Cust1.Rows(i).Cells(4).Value = Format(sWireRikakuKekkadt_CGS.Rows(i).Item("FF2"), "######0.00")
                DataGridView_Cust1.Rows(i).Cells(5).Value = Format(sWireRikakuKekkadt_CGS.Rows(i).Item("FF3"), "######0.00")
                DataGridView_Cust1.Rows(i).Cells(6).Value = Format(sWireRikakuKekkadt_CGS.Rows(i).Item("C1"), "######0.00")
            Else
                DataGridView_Cust1.Rows(i).Cells(0).Value = KenKeidt.Rows(i).Item("KNO")
                DataGridView_Cust1.Rows(i).Cells(1).Value = Format(sWireRikakuKekkadt_SI.Rows(i).Item("K2"), "######0.00")
                DataGridView_Cust1.Rows(i).Cells(2).Value = Format(KenKeidt.Rows(i).Item("LS"), "######0.00")
                DataGridView_Cust1.Rows(i).Cells(3).Value = Format(sWireRikakuKekkadt_SI.Rows(i).Item("FX2"), "######0.00")
                DataGridView_Cust1.Rows(i).Cells(4).Value = Format(sWireRikakuKekkadt_SI.Rows(i).Item("FF2"), "######0.00")
                DataGridView_Cust1.Rows(i).Cells(5).Value = Format(sWireRikakuKekkadt_SI.Rows(i).Item("FF3"), "######0.00")
                DataGridView_Cust1.Rows(i).Cells(6).Value = Format(sWireRikakuKekkadt_SI.Rows(i).Item("C1"), "######0.00")
            End If
        Next
    End Sub

    ''' <summary>
    ''' 単位の変換
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub TaniChange()
        ' The field is read here, so tani must be set before this runs, as it is in the load
        ' method that calls it.
        If tani = True Then
            Me.T_T1max.Text = TANI_CGS
            Me.T_T1.Text = TANI_CGS
            Me.T_Tsmax.Text = TANI_CGS
            Me.T_Ts.Text = TANI_CGS
            Me.T_Thmax.Text = TANI_CGS
            Me.T_Th.Text = TANI_CGS
            Me.T_Tnmax.Text = TANI_CGS
            Me.T_Tn.Text = TANI_CGS
        Else
            Me.T_T1max.Text = TANI_SI
            Me.T_T1.Text = TANI_SI
            Me.T_Tsmax.Text = TANI_SI
            Me.T_Ts.Text = TANI_SI
            Me.T_Thmax.Text = TANI_SI
            Me.T_Th.Text = TANI_SI
            Me.T_Tnmax.Text = TANI_SI
            Me.T_Tn.Text = TANI_SI
        End If
    End Sub

    ''' <summary>
    ''' 単位のセット
    ''' </summary>
    ''' <param name="Taniflg"></param>
    ''' <remarks></remarks>
    Public Sub TaniServe(ByRef Taniflg As Boolean)
        ' The flag is stored and both radio buttons are set, but the displayed values are not
        ' refreshed here; only the two load methods redraw them.
        tani = Taniflg
        rdoKgf.Checked = Taniflg
        rdoKn.Checked = Not Taniflg
    End Sub

    ''' <summary>
    ''' 単位の切り替え
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub rdoKgf_Click(sender As Object, e As System.EventArgs) Handles rdoKgf.Click, rdoKn.Click
        ' Both radio buttons share this handler and read rdoKgf after the click, so either button
        ' leaves tani matching the checked unit before both displays are redrawn.
        If rdoKgf.Checked = True Then
            tani = True
        Else
            tani = False
        End If
        Call FrmZensakukekkaOKLoad()
        Call FrmSyougaiRikakuKentouKekkaLoad()
    End Sub

End Class
