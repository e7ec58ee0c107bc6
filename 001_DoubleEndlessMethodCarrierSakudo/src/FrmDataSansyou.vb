Imports System.IO
Imports System.Runtime.Serialization.Formatters.Binary
Imports Gslsn08.Win.Forms

''' <summary>
''' Lists saved .cal calculation files from a folder in a grid and lets the user load one into the
''' condition-entry form. GetInsideFolderFilePass returns a 1-based path array and a count. Those
''' are the inputs SakudouNameShow expects: it deserializes each file as a DataSet and writes file
''' name, stored name, full path and last-write time into grid rows. Selecting a row fills the
''' labels. The button tagged 2 needs a unit choice, then passes the current row's path from column
''' 2 to CalFileImport and opens the condition form. Closing by the user asks for confirmation and
''' exits the whole application.
''' </summary>
Public Class FrmDataSansyou

    'クローズイベント
    Private Sub FrmDataSansyou_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Only user-initiated closes prompt. A Yes ends the whole application rather than just
        ' this form, and a No cancels the close.
        If e.CloseReason = CloseReason.UserClosing Then
            Dim tb As DialogResult = PLCMessage.S008DblEndless.MSG_ProgramExit()
            If tb = Windows.Forms.DialogResult.Yes Then
                Application.Exit()
            ElseIf tb = Windows.Forms.DialogResult.No Then
                e.Cancel = True
            End If
        End If
    End Sub

    '画面ロード時に発生するイベント
    Private Sub FrmDataSansyou_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' KeyPreview lets the form's KeyDown handler see Enter before the focused control does.
        Me.KeyPreview = True
        DataGridSetting1()

    End Sub

    'DataGridManual
    Public Sub DataGridSetting1()

        ' The grid is sorted by Column3 in ascending order when the form loads.
        Me.DataGridView_Cust1.Sort(Column3, System.ComponentModel.ListSortDirection.Ascending)
        Me.DataGridView_Cust1.AllowUserToDeleteRows = False
        Me.DataGridView_Cust1.AllowUserToOrderColumns = False
        Me.DataGridView_Cust1.AllowUserToResizeColumns = False
        Me.DataGridView_Cust1.AllowUserToResizeColumns = False
        Me.DataGridView_Cust1.AllowUserToResizeRows = False

        Me.DataGridView_Cust1.ImeMode = Windows.Forms.ImeMode.Off

    End Sub

    'エンターキーでフォーム上の次のコントロールにフォーカスを移動する
    Private Sub FrmDataSansyou_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown

        ' Enter moves focus like Tab, and Shift+Enter moves backwards through isNext. The grid and
        ' the combo box editing control are excluded so that Enter keeps its own behaviour there.
        If e.KeyCode = Keys.Enter Then

            'DataGridView_Custは除外
            Dim isForcusExclusionCtrl As Boolean = False
            If TypeOf Me.ActiveControl Is DataGridView_Cust Then
                isForcusExclusionCtrl = True
            End If

            'ComboBoxは除外
            If TypeOf Me.ActiveControl Is DataGridViewComboBoxEditingControl Then
                isForcusExclusionCtrl = True
            End If

            If isForcusExclusionCtrl = False Then
                Dim isNext As Boolean = (e.Modifiers <> Keys.Shift)
                Me.SelectNextControl(Me.ActiveControl, isNext, True, True, True)
            End If

        End If

        '逆順('Shiftを押しながら'Enter)
        If e.KeyCode = (Keys.Shift Or Keys.Enter) Then

            'DataGridView_Custは除外
            Dim isForcusExclusionCtrl As Boolean = False
            If TypeOf Me.ActiveControl Is DataGridView_Cust Then
                isForcusExclusionCtrl = True
            End If

            'ComboBoxは除外
            If TypeOf Me.ActiveControl Is DataGridViewComboBoxEditingControl Then
                isForcusExclusionCtrl = True
            End If

            If isForcusExclusionCtrl = False Then
                Me.TopLevelControl.SelectNextControl(Me, False, True, True, True)    'フォームが入ってしまうのでTopLevelControl
            End If

        End If

    End Sub

    '新旧変換モードでのボタン動作を行う
    Private Sub btnMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMenu.Click, btnTouroku.Click, Button1.Click

        ' Each button's Tag chooses the action: 0 returns to the main menu after confirmation, 1
        ' opens the examination menu, and 2 loads the selected file.
        Select Case sender.tag
            Case 0
                Dim tb As DialogResult = PLCMessage.S008DblEndless.MSG_MainMenuRe()
                If tb = Windows.Forms.DialogResult.No Then
                    Exit Sub
                Else
                    ' Target forms are created once and then reused. This form is hidden rather
                    ' than closed, so it stays available to return to.
                    If FrmMenu1 Is Nothing Then
                        FrmMenu1 = New FrmMenu
                    End If

                    Me.Hide()
                    FrmMenu1.Show()
                End If

            Case 1
                If FrmWireRikakuKentouMenu1 Is Nothing Then
                    FrmWireRikakuKentouMenu1 = New FrmWireRikakuKentouMenu
                End If
                Me.Hide()
                FrmWireRikakuKentouMenu1.Show()
            Case 2
                ' A unit must be chosen before loading, because the condition form's unit controls
                ' are disabled afterwards.
                If Me.rdoKgf.Checked = False And Me.rdoKn.Checked = False Then
                    MessageBoxCust.Show("引用データの単位を選択して下さい。", "引用データ単位選択", MessageBoxButtons.OK, MessageBoxIcon.Question)
                    Exit Sub
                End If

                If Me.DataGridView_Cust1.CurrentRow Is Nothing Then Exit Sub
                ' Column 2 holds the full path. Rows marked as broken files have no path stored in
                ' that column. If the import returns False, nothing further happens.
                Dim tb As Boolean = CalFileImport(CStr(Me.DataGridView_Cust1.Rows(Me.DataGridView_Cust1.CurrentRow.Index).Cells(2).Value))
                If tb = False Then
                    Exit Sub
                End If


                If FrmRikakuJoken1 Is Nothing Then
                    FrmRikakuJoken1 = New FrmWireSakuRikakuJoken
                End If

                Me.Hide()
                FrmRikakuJoken1.Show(Me)
                ' Show(Me) makes this form the owner. The unit group and the unit-switch menu are
                ' then locked, and TourokuDataConSetting runs on the condition form.
                FrmRikakuJoken1.grpTani.Enabled = False
                FrmRikakuJoken1.tsmTaniTrans.Enabled = False
                FrmRikakuJoken1.TourokuDataConSetting()

        End Select

    End Sub

    ''' <summary>
    ''' Matches start at index 1, so slot 0 stays empty on success, and i returns the match count.
    ''' For example, a folder with a.cal and b.cal gives i = 2 and a three-element array with paths
    ''' at 1 and 2. On an exception, a message is shown, slot 0 holds an error marker, and i keeps
    ''' the count reached so far.
    ''' </summary>
    Public Function GetInsideFolderFilePass(ByVal FolderPass As String, ByRef i As Integer) As String()

        Dim FilePass(0) As String
        Dim idx As String

        'フォルダ内の全てのファイルを取得する
        i = 0
        Try
            For Each idx In Directory.GetFiles(FolderPass, "*.cal")
                ' This second, case-insensitive extension check drops names that the "*.cal"
                ' wildcard also matches on Windows, such as ones ending in ".calx".
                If String.Compare(Path.GetExtension(idx), ".cal", True) = 0 Then
                    i = i + 1
                    ReDim Preserve FilePass(i)
                    FilePass(i) = idx
                End If
            Next

            If i = 0 Then
                Return FilePass
            End If

            Return FilePass

        Catch ex As System.Exception
            Call PLCMessage.S008DblEndless.MSG_FolderErr(ex)
            FilePass(0) = "エラー"
            Return FilePass
        End Try

    End Function

    ''' <summary>
    ''' Reads entries 1 through i and needs FilePass to have an element 1, since that element is
    ''' read before the loop. j counts filled rows separately. A readable file without a usable 索道名
    ''' entry is skipped without leaving a gap, while a file that fails to open or deserialize still
    ''' gets a gray row.
    ''' </summary>
    Public Sub SakudouNameShow(ByVal FilePass() As String, ByVal i As Integer)

        Dim Bf As BinaryFormatter = New BinaryFormatter()                       'セーブ・ロード管理クラス
        ' The binder is attached before any file is read, so every Deserialize call goes through
        ' it.
        Bf.Binder = New Sys.SaveFileBinder()

        Dim idx As Integer
        Dim Str As String
        Dim j As Integer

        j = 1
        Str = FilePass(1)
        For idx = 1 To i
            Str = FilePass(idx)
            Dim MyFileStream As FileStream = Nothing

            Try
                MyFileStream = New FileStream(Str, FileMode.Open, FileAccess.Read)
                ' DS is a shared variable. After the loop it holds the DataSet of the last file
                ' that deserialized.
                DS = CType(Bf.Deserialize(MyFileStream), System.Data.DataSet)
                If Not DS.Tables("索道名") Is Nothing AndAlso DS.Tables("索道名").Rows.Count > 0 AndAlso Not DS.Tables("索道名").Rows(0)("索道名") Is Nothing Then
                    ' Setting RowCount to j grows the grid by one row, and row j - 1 is the new
                    ' one.
                    DataGridView_Cust1.RowCount = j
                    DataGridView_Cust1.Rows(j - 1).Cells(0).Value = Path.GetFileName(Str)
                    DataGridView_Cust1.Rows(j - 1).Cells(1).Value = DS.Tables("索道名").Rows(0)("索道名")
                    DataGridView_Cust1.Rows(j - 1).Cells(2).Value = Str
                    ' Column 3 keeps the raw DateTime, which RowEnter formats for lblUpDate.
                    DataGridView_Cust1.Rows(j - 1).Cells(3).Value = System.IO.File.GetLastWriteTime(Str)          'アップデート日付表示
                    j = j + 1

                End If
            Catch ex As Exception
                ' A broken file's row gets only its file name and a warning text, with no path or
                ' date.
                DataGridView_Cust1.RowCount = j
                DataGridView_Cust1.Rows(j - 1).Cells(1).Value = "ファイルが壊れています。"
                DataGridView_Cust1.Rows(j - 1).Cells(0).Value = Path.GetFileName(Str)
                DataGridView_Cust1.Rows(j - 1).DefaultCellStyle.BackColor = Color.LightGray
                j = j + 1
            End Try

            ' Closing after the Try releases the file whether or not reading it failed.
            If MyFileStream IsNot Nothing Then MyFileStream.Close()
        Next

    End Sub

    Private Sub DataGridView_Cust1_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGridView_Cust1.Enter
        SakudouMessage()
    End Sub

    '索道名選択
    Private Sub DataGridView_Cust1_RowEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView_Cust1.RowEnter

        Dim idx As Integer
        idx = e.RowIndex
        ' Runs for each row that gains focus. The date from column 3 is shown in a Japanese
        ' year-month-day pattern.
        lblFile.Text = Me.DataGridView_Cust1.Rows(idx).Cells(0).Value
        lblsakudou.Text = Me.DataGridView_Cust1.Rows(idx).Cells(1).Value
        lblUpDate.Text = Format(Me.DataGridView_Cust1.Rows(idx).Cells(3).Value, "yyyy年M月d日")

    End Sub

    '概要説明メッセージ
    Private Sub SakudouMessage()

        Dim Str As String

        Str = "  <<ファイル名・索道名選択>>" & Environment.NewLine
        Str &= "　使用したいファイルを選択します。" & Environment.NewLine & Environment.NewLine

        Me.rtxtMessage.Text = Str

    End Sub

    '単位切替
    '概要説明メッセージ
    Private Sub rdoKgf_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles rdoKgf.MouseEnter, rdoKgf.Enter, rdoKn.MouseEnter, rdoKn.Enter

        Dim Str As String = ""

        ' One handler serves mouse-enter and focus events of both radio buttons, and the
        ' late-bound control name picks the help text.
        Select Case sender.name
            Case "rdoKgf"
                Str &= "  <<入力単位の切替>>" & Environment.NewLine & Environment.NewLine
                Str &= "  CGS単位系[kgf]で入力を行う。"
            Case "rdoKn"
                Str &= "  <<入力単位の切替>>" & Environment.NewLine & Environment.NewLine
                Str &= "  SI単位系[kN]で入力を行う。"
        End Select

        Me.rtxtMessage.Text = Str

    End Sub

End Class
