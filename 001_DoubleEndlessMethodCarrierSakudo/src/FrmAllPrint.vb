' Lets the user pick a unit system (kgf or kN) and which results to print (wire, support), then
' snapshots the shared dataset tables and opens the report print view. The constructor preselects
' the unit radio and relabels the support checkbox, and the Load handler disables checkboxes whose
' calculations have not finished. Print runs startPrint, which validates the choices, shows a
' confirmation dialog, then calls FrmActRpt.itemPrint; its result decides whether this form
' closes.
Imports Gslsn08.Sys
Imports PLCMessage

Public Class FrmAllPrint

    '初期処理
    Public Sub New(Optional ByVal taniSI As Boolean = False)
        InitializeComponent()
        ' The caller's unit flag chooses which radio starts checked, so checkRadio normally
        ' returns 0 or 1.
        If taniSI Then
            rdoKn.Checked = True
        Else
            rdoKgf.Checked = True
        End If

        '荷重条件が計算済みの時
        If (modPrintFin.PINF_getCalcFin(modPrintFin.calcType.SHITUKYOUDO)) Then
            ' Only when the strength calculation has also finished does the support item's caption
            ' include the strength check.
            chkShityu.Text = "支柱の荷重及び、強度検討"
        End If
    End Sub

    Private Sub FrmAllPrint_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

        'フォーム位置
        FormControl.CenterPosition(Me)

        Call checkCalcFin()
    End Sub

    'ボタン処理

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click, btnPre.Click
        ' Both buttons share this handler and are told apart by control name; btnPre only closes
        ' the form.
        Select Case sender.Name
            Case "btnPrint"
                '印刷可能にするデータセットの作成

                Sengen_Mod.Keidt = Sengen_Mod.DS.Tables("径間データ").Copy
                Sengen_Mod.KenKeidt = Sengen_Mod.DS.Tables("検討径間データ").Copy
                Sengen_Mod.cmbWiredt = Sengen_Mod.DS.Tables("入力ワイヤデータ").Copy

                Sengen_Mod.SekkeiJokendt = Sengen_Mod.DS.Tables("設計条件データ").Copy
                Sengen_Mod.WireRikakuResult = Sengen_Mod.DS.Tables("計算結果データ").Copy
                Sengen_Mod.sWireSenkeiKekkadt_CGS = Sengen_Mod.DS.Tables("ワイヤCGS(線形結果)").Copy
                Sengen_Mod.sWireSenkeiKekkadt_SI = Sengen_Mod.DS.Tables("ワイヤSI(線形結果)").Copy
                Sengen_Mod.sWireRikakuKekkadt_CGS = Sengen_Mod.DS.Tables("ワイヤCGS(離隔結果)").Copy
                Sengen_Mod.sWireRikakuKekkadt_SI = Sengen_Mod.DS.Tables("ワイヤSI(離隔結果)").Copy
                Sengen_Mod.Sakudoumeidt = Sengen_Mod.DS.Tables("索道名").Copy

                If startPrint() Then
                    Me.Close()
                End If

            Case "btnPre"
                Me.Close()
        End Select
    End Sub

    'プリントビューを表示
    '@true：終わったときに閉じる指示、false：閉じない指示
    Private Function startPrint() As Boolean
        Dim ret As Boolean = True

        ' Static keeps this flag between calls, blocking a second print while one is running;
        ' Finally resets it even if the report throws.
        Static cFlag As Integer = 0

        '連続チェック
        If cFlag = 1 Then
            Return False
        End If

        'チェック
        Dim chkInt As Integer = checkRadio()
        If chkInt = -1 Then
            S008DblEndless.MSG_ALLPRINT_NOTUNIT()
            Return False
        End If

        If Not checkPrintItem() Then
            S008DblEndless.MSG_ALLPRINT_NOTITEM()
            Return False
        End If

        Dim fm As New dlgTyuusyaku
        fm.TaniServe(False, 3)
        Dim d As System.Windows.Forms.DialogResult = fm.ShowDialog
        fm.Dispose()

        ' Cancelling here returns before the flag is set, so no reset is needed.
        If d = System.Windows.Forms.DialogResult.Cancel Then Return False
        cFlag = 1

        'プリントビューを表示--------------------------------------------------
        Try
            Using frmP As New FrmActRpt
                ' chkInt is the unit code: 0 for CGS (kgf), 1 for SI (kN).
                ret = frmP.itemPrint(chkInt, chkWire.Checked, chkShityu.Checked, False, False)
            End Using
            'プリントビューを表示--------------------------------------------------
        Finally
            cFlag = 0
        End Try
        Return ret

    End Function

    Private Function checkRadio() As Integer

        If rdoKgf.Checked = True Then
            Return 0
        ElseIf rdoKn.Checked = True Then
            Return 1
        Else
            ' Returned only when neither radio is checked, which startPrint reports as a missing
            ' unit.
            Return -1
        End If

    End Function

    Private Function checkPrintItem() As Boolean

        ' At least one print item must be checked.
        If Not chkWire.Checked _
            AndAlso Not chkShityu.Checked Then

            Return False
        End If

        Return True

    End Function

    Private Sub checkCalcFin()

        If Not modPrintFin.PINF_getCalcFin(modPrintFin.calcType.WIRE) Then
            ' Nothing in this form re-enables the wire checkbox once disabled.
            chkWire.Enabled = False
        End If

        If Not modPrintFin.PINF_getCalcFin(modPrintFin.calcType.SHITU) Then
            chkShityu.Enabled = False
        ElseIf modPrintFin.PINF_getCalcFin(modPrintFin.calcType.SHITU) Then
            chkShityu.Enabled = True
        End If

    End Sub
End Class
