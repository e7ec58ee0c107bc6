' 外部ライブラリ PLCMessage (作成元の製品ごとのメッセージ集) の代替。
' 本プロジェクトが呼ぶメッセージだけを置き、それぞれ実際のメッセージボックスを出して利用者の答えを返す。
' 文言はプログラム自身が他の場所で出しているメッセージに合わせる。

''' <summary>この製品 (ダブルエンドレス式キャリア索道) のメッセージ</summary>
Public Class S008DblEndless
    Private Sub New()
    End Sub

    Public Shared Function MSG_ProgramExit() As DialogResult
        Return MessageBox.Show("プログラムを終了してもよろしいですか？", "プログラムの終了", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)
    End Function

    Public Shared Function MSG_MainMenuRe() As DialogResult
        Return MessageBox.Show("メインメニューへ戻ってもよろしいですか？", "メインメニューへ", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)
    End Function

    Public Shared Function MSG_AllClear() As DialogResult
        Return MessageBox.Show("入力内容をすべて消去してもよろしいですか？", "全入力消去", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)
    End Function

    Public Shared Sub MSG_FolderErr(ByVal ex As Exception)
        MessageBox.Show("フォルダを読み込めませんでした。" & Environment.NewLine & ex.Message, "フォルダエラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
    End Sub

    Public Shared Sub MSG_ALLPRINT_NOTUNIT()
        MessageBox.Show("印刷する単位を選択してください。", "単位未選択", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
    End Sub

    Public Shared Sub MSG_ALLPRINT_NOTITEM()
        MessageBox.Show("印刷する項目を選択してください。", "印刷項目未選択", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
    End Sub

    ''' <summary>未入力の項目を知らせる (項目名はコントロールの Tag)</summary>
    Public Shared Sub MSG_InputCheck(ByVal ctrl As Control)
        MessageBox.Show(Convert.ToString(ctrl.Tag) & "が入力されていません。", "未入力", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
    End Sub
End Class

''' <summary>製品共通のメッセージ</summary>
Public Class Share
    Private Sub New()
    End Sub

    Public Shared Sub MSG_NoInput(ByVal name As String)
        MessageBox.Show(name & "が入力されていません。", "未入力", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
    End Sub

    Public Shared Function MSG_TaniChanging(ByVal msg As String) As DialogResult
        Return MessageBox.Show(msg & "に切り替えてもよろしいですか？", "単位切替", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)
    End Function

    Public Shared Sub MSG_FileSaveOK(ByVal path As String)
        MessageBox.Show(path & Environment.NewLine & "に保存しました。", "保存完了", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    Public Shared Sub MSG_FileSaveNotOK()
        MessageBox.Show("ファイルの保存に失敗しました。", "保存失敗", MessageBoxButtons.OK, MessageBoxIcon.Error)
    End Sub

    Public Shared Sub MSG_DamageFileOpen()
        MessageBox.Show("ファイルが壊れているため開けません。", "読込み失敗", MessageBoxButtons.OK, MessageBoxIcon.Error)
    End Sub

    Public Shared Sub MSG_FileOpenNotType(ByVal title As String)
        MessageBox.Show("このファイルは「" & title & "」のファイルではありません。", "読込み失敗", MessageBoxButtons.OK, MessageBoxIcon.Error)
    End Sub
End Class

''' <summary>別製品のメッセージ (共通の基底フォームが使う)</summary>
Public Class S017EndlessT
    Private Sub New()
    End Sub

    Public Shared Sub MSG_InputErr()
        MessageBox.Show("数値のみ入力してください。", "値が数値ではありません。", MessageBoxButtons.OK, MessageBoxIcon.Error)
    End Sub
End Class
