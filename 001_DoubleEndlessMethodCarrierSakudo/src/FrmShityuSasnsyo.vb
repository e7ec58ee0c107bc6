Imports System.IO
Imports PLCMessage

Public Class FrmShityuSasnsyo

    ''' <summary>
    ''' NON (-1) is the starting value of m_unitType, marking that no unit type has been set yet.
    ''' </summary>
    Private Const NON As Integer = -1

    Private m_unitType As Integer = NON

    '-----------------------------------
    '　メニューボタン用イベントプロシージャ
    '-----------------------------------
    Private Sub MenuBtn_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnMenu.Click, btnPre.Click, btnSansyo.Click

        ' The Tag of whichever of the three buttons raised the event picks the branch: 0 goes
        ' back, 1 loads the selected file and 2 returns to the main menu.
        Select Case sender.tag
            Case 0 '前へ
                Owner.Show()
                Me.Hide()

            Case 1 '選択
                If fileView.CurrentRow Is Nothing Then Exit Sub
                ' Cell 2 holds the full path that SakudouNameShow stored; if the import returns
                ' False, this screen stays as it is.
                If CalFileImport(fileView.Rows(fileView.CurrentRow.Index).Cells(2).Value) = False Then Exit Sub

                ' Both calculation-finished flags are cleared, so work for the newly loaded file
                ' starts as not yet calculated.
                PINF_setCalcFin(calcType.SHITU, False)
                PINF_setCalcFin(calcType.SHITUKYOUDO, False)

                ' The input form is created once and then reused; Show(Me) makes this form its
                ' owner.
                If FrmShitsuInput Is Nothing Then
                    FrmShitsuInput = New FrmShityuuInput
                End If

                FrmShitsuInput.Show(Me)
                Me.Hide()

            Case 2 'メインメニューへ
                ' If the user answers No to the confirmation, nothing changes.
                If S008DblEndless.MSG_MainMenuRe() = DialogResult.No Then Exit Sub
                If FrmMenu1 Is Nothing Then
                    FrmMenu1 = New FrmMenu

                End If

                FrmMenu1.Show()
                Me.Hide()
        End Select


    End Sub


    Private Sub FrmShityuSasnsyo_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        ' Only closes started by the user show the prompt, so the close that Application.Exit
        ' raises passes without asking again.
        If e.CloseReason <> CloseReason.UserClosing Then Exit Sub

        Dim dlR As DialogResult = S008DblEndless.MSG_ProgramExit()

        ' Yes ends the application and No cancels the close; any other answer lets this form
        ' close.
        If dlR = DialogResult.Yes Then
            Application.Exit()
        ElseIf dlR = DialogResult.No Then
            e.Cancel = True
        End If

    End Sub


    '-----------------------------
    '　索道名称表示
    '-----------------------------
    Public Sub SakudouNameShow(ByVal FilePass() As String, ByVal i As Integer)

        ' FilePass is read from index 1 to i, the layout GetInsideFolderFilePass returns, and each
        ' file is deserialized into the shared DS.
        Dim f As System.IO.FileStream
        Dim bf As New System.Runtime.Serialization.Formatters.Binary.BinaryFormatter()
        bf.Binder = New Sys.SaveFileBinder()

        Dim Ritu1 As String
        Dim j As Integer
        ' rownum is one more than the number of rows filled, and the grid grows by one row for
        ' each listed file.
        Dim rownum As Integer = 1

        Ritu1 = FilePass(1)

        For j = 1 To i
            Ritu1 = FilePass(j)

            f = Nothing

            Try
                f = New System.IO.FileStream(Ritu1, IO.FileMode.Open, IO.FileAccess.Read)
                '逆シリアル化して読み込み
                DS = CType(bf.Deserialize(f), System.Data.DataSet)

                ' A row is added only if the "索道名" table has a first row with a name; columns are
                ' file name, name, full path and last write time.
                If DS.Tables("索道名") IsNot Nothing AndAlso DS.Tables("索道名").Rows.Count > 0 AndAlso DS.Tables("索道名").Rows(0).Item("索道名") IsNot Nothing Then
                    fileView.RowCount = rownum
                    fileView.Rows(rownum - 1).Cells(0).Value = Path.GetFileName(Ritu1)
                    fileView.Rows(rownum - 1).Cells(1).Value = DS.Tables("索道名").Rows(0).Item("索道名")
                    fileView.Rows(rownum - 1).Cells(2).Value = Ritu1
                    fileView.Rows(rownum - 1).Cells(3).Value = File.GetLastWriteTime(Ritu1)
                    rownum += 1
                End If

            Catch ex As Exception
                ' Any failure while opening or deserializing adds a grey row with the error text,
                ' leaving cells 2 and 3 empty.
                fileView.RowCount = rownum
                fileView.Rows(rownum - 1).Cells(1).Value = "ファイルが壊れています。"
                fileView.Rows(rownum - 1).Cells(0).Value = Path.GetFileName(Ritu1)
                fileView.Rows(rownum - 1).DefaultCellStyle.BackColor = Color.LightGray
                rownum += 1

            End Try

            ' The stream is closed after each file, whether or not deserialization succeeded.
            If f IsNot Nothing Then f.Close()
        Next

    End Sub

    '----------------------------------------------
    '　指定されたフォルダにあるファイルパスを取得する
    '----------------------------------------------
    Public Function GetInsideFolderFilePass(ByVal FolderPass As String, ByRef i As Integer) As String()

        Dim Extension As String
        Dim Ritu1 As String
        ' Index 0 is kept free and paths start at index 1; with two matching files the array has
        ' length 3 and i is 2.
        Dim str(0) As String

        i = 0

        Try
            For Each Ritu1 In IO.Directory.GetFiles(FolderPass, "*.cal")
                Extension = Path.GetExtension(Ritu1)
                ' The pattern "*.cal" can also match longer extensions, so the extension is
                ' checked again, ignoring case.
                If (String.Compare(Extension, ".cal", True) = 0) Then
                    i += 1
                    ReDim Preserve str(i)
                    str(i) = Ritu1
                End If
            Next

            If i = 0 Then Return str

            Return str

        Catch ex As Exception

            S008DblEndless.MSG_FolderErr(ex)
            ' On an error, index 0 holds this marker so callers can tell failure from an empty
            ' folder.
            str(0) = "エラー"

            Return str

        End Try

    End Function

    '-------------------------------------
    '　説明文表示
    '-------------------------------------
    Private Sub SakudouMessage()

        Dim Mes As String

        Mes = "  <<ファイル名・索道名選択>>" & Environment.NewLine
        Mes = Mes & "　使用したいファイルを選択します。" & Environment.NewLine & Environment.NewLine

        rtxtMessage.Text = Mes

    End Sub

    '-------------------------------------
    '　fileView_Enter
    '-------------------------------------
    Private Sub fileView_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles fileView.Enter
        SakudouMessage()
    End Sub

    Private Sub fileView_RowEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles fileView.RowEnter

        ' The labels show the entered row's file name, name and last write date, formatted as
        ' year, month and day.
        Dim index As Integer = e.RowIndex

        lblFile.Text = fileView.Rows(index).Cells(0).Value
        lblsakuName.Text = fileView.Rows(index).Cells(1).Value
        lblUpDate.Text = Format(fileView.Rows(index).Cells(3).Value, "yyyy年M月d日")

    End Sub

End Class
