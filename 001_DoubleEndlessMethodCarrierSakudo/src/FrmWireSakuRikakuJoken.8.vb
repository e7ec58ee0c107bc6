' Handles part of the wire conditions form's events. Hovering over or tabbing into either
' unit-system radio button shows help text in the message box. When the wire maintenance dialog
' returns Yes, the wire table dt is reloaded from ClsDB.GetDtWire, and the four wire combo boxes
' and grids are reset to one blank row. Whenever the form becomes hidden, three named owned
' dialogs are closed, so they do not stay open without their owner.
Option Explicit On

Imports DMWire
Imports DblSakuCal

Partial Public Class FrmWireSakuRikakuJoken
    Inherits System.Windows.Forms.Form


#Region "イベント処理 ━━━━━━━━━━━━━━━━━━━━━━━━━━━"

    ''' <summary>
    ''' <para>機能と名称</para>
    ''' <para>  オプションのメッセージ表示</para>
    ''' <para>機能説明</para>
    ''' <para>  選択したオプションの説明を表示する</para>
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub rdoKgf_MouseEnter(ByVal sender As Object, _
                                      ByVal e As System.EventArgs) _
                              Handles rdoKgf.MouseEnter, _
                                      rdoKgf.Enter, _
                                      rdoKn.MouseEnter, _
                                      rdoKn.Enter

        ' Starts empty, so a sender whose name matches neither case clears the message box rather
        ' than leaving the previous help text.
        Dim StrBuilder As String = ""

        ' The name is read through late binding on Object, and both mouse hover and keyboard focus
        ' on either radio button land here, so the help appears however the user reaches the
        ' control.
        Select Case sender.name

            Case "rdoKgf"
                StrBuilder = StrBuilder & "  <<入力単位系の切替>>" & System.Environment.NewLine & System.Environment.NewLine
                StrBuilder = StrBuilder & "  CGS単位系[kgf]で入力を行う。"

            Case "rdoKn"
                StrBuilder = StrBuilder & "  <<入力単位系の切替>>" & System.Environment.NewLine & System.Environment.NewLine
                StrBuilder = StrBuilder & "  SI単位系[kN]で入力を行う。"

        End Select
        Me.rtxtMessage.Text = StrBuilder

    End Sub

    ''' <summary>
    ''' <para>機能と名称</para>
    ''' <para>  メインテナンス(ワイヤ)</para>
    ''' <para>機能説明</para>
    ''' <para>  メインテナンス(ワイヤ)を開く。</para>
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub tsmWireMainte_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmWireMainte.Click
        '------------------------------
        ' 宣言
        '------------------------------
        'メインテナンスフォーム
        Dim DlgWireMainte As FrmWireMainte
        Dim result As DialogResult

        DlgWireMainte = New FrmWireMainte
        ' ShowDialog blocks until the maintenance form closes; only a Yes result triggers the
        ' reload, so any other result leaves the current selections and grids untouched.
        result = DlgWireMainte.ShowDialog()
        If result = Windows.Forms.DialogResult.Yes Then

            dt.Clear()
            ' The old table is cleared and replaced by a fresh one; a Nothing result is treated as
            ' fatal for the whole application.
            dt = ClsDB.GetDtWire()          'ワイヤデータの再読込
            If dt Is Nothing Then
                'ワイヤデータの読込に失敗しました。プログラムを終了します
                'アプリケーションを終了する
                MsgBox("ワイヤデータ読み込み失敗")
                Application.Exit()
            End If

            ''''テキストボックスのクリア
            cmbWireSyu.Items.Clear()
            cmbWireYoko.Items.Clear()
            cmbWireMaki.Items.Clear()
            cmbWireNi.Items.Clear()

            ' The combo items were emptied just before, so whatever cmbWireSet adds does not stack
            ' on the old entries; their Text is then blanked so no earlier pick survives.
            Call cmbWireSet() '基本状態

            cmbWireSyu.Text = ""
            cmbWireYoko.Text = ""
            cmbWireMaki.Text = ""
            cmbWireNi.Text = ""

            ''''DataGridView
            'データグリッドビュークリア
            DataGridView_Syu.RowCount = 0
            ' Dropping every grid to zero rows before going back to one discards old cell values;
            ' setting RowCount straight from, say, 3 to 1 would keep row 0 with its previous
            ' contents.
            DataGridView_Yoko.RowCount = 0
            DataGridView_Maki.RowCount = 0
            DataGridView_Ni.RowCount = 0
            '再度初期表示
            DataGridView_Syu.RowCount = 1
            DataGridView_Yoko.RowCount = 1
            DataGridView_Maki.RowCount = 1
            DataGridView_Ni.RowCount = 1
        End If

    End Sub

    Private Sub txtSakudoumei_Leave(sender As Object, e As System.EventArgs) Handles txtSakudoumei.Leave
    End Sub


#End Region


#Region "フォーム　クローズ処理"

    ''' <summary>
    ''' Walks the forms this window owns and closes only those named dlgTaniDentaku,
    ''' dlgCarrierSankouImage or dlgWireSankou; any other owned form reaches Continue For and stays
    ''' open.
    ''' </summary>
    Private Sub meChildClose()
        Dim NewChildFormCol As Form()
        NewChildFormCol = Me.OwnedForms
        Dim ChildForm As Form
        Dim i As Integer
        For i = 0 To NewChildFormCol.Length - 1
            ChildForm = NewChildFormCol(i)
            If ChildForm.Name = "dlgTaniDentaku" Then
            ElseIf ChildForm.Name = "dlgCarrierSankouImage" Then
            ElseIf ChildForm.Name = "dlgWireSankou" Then
            Else
                Continue For
            End If
            ChildForm.Close()
        Next

    End Sub


    ''' <summary>
    ''' フォーム位置変更時イベント処理（ゴースト改善 2016.04.14)
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub FrmWireSakuRikakuJoken_LocationChanged(sender As Object, e As System.EventArgs) Handles MyBase.LocationChanged

    End Sub

    ''' <summary>
    ''' フォーム可視プロパティ変更時イベント処理（ゴースト改善 2016.04.14)
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub FrmWireSakuRikakuJoken_VisibleChanged(sender As Object, e As System.EventArgs) Handles MyBase.VisibleChanged
        ' VisibleChanged fires on both show and hide; only the hide transition closes the helper
        ' dialogs, for example when navigation calls Hide on this form.
        If sender.visible = False Then

            Me.meChildClose()

        End If

    End Sub
#End Region


End Class
