Imports Gslsn08.Win.Forms
Imports System.IO
Imports System.Runtime.Serialization.Formatters.Binary

''' <summary>
''' 画面間で共通の関数 (範囲チェック、計算ファイル (.cal) の読み書き)
''' </summary>
Public Module ModKansuu

    ''' <summary>グリッドのセル値が規定範囲内ならTrue (範囲外・数値以外はメッセージを出してFalse)</summary>
    Public Function CheckValueDgvScope(ByVal value As Object, ByVal scpStart As Object, ByVal scpEnd As Object) As Boolean
        Return Sys.Check.CheckValueScope(Convert.ToString(value), Convert.ToString(scpStart), Convert.ToString(scpEnd), False)
    End Function

    ''' <summary>計算ファイルのフォルダを選ばせる</summary>
    ''' <param name="kind">1: 計算ファイル (.cal) のフォルダ</param>
    ''' <returns>選ばれたフォルダ (キャンセル時は "")</returns>
    Public Function FolderDataImport(ByVal kind As Integer) As String
        Using dlg As New FolderBrowserDialog
            dlg.Description = "ワイヤ及び離隔検討の計算ファイル(*.cal)があるフォルダを選択してください。"
            dlg.SelectedPath = My.Settings.CalFolder
            If dlg.ShowDialog() <> DialogResult.OK Then Return ""
            My.Settings.CalFolder = dlg.SelectedPath
            Return dlg.SelectedPath
        End Using
    End Function

    ''' <summary>計算ファイル (.cal) を DS に読み込む</summary>
    Public Function CalFileImport(ByVal path As String) As Boolean
        Try
            Using f As New FileStream(path, FileMode.Open, FileAccess.Read)
                DS = CType(New BinaryFormatter() With {.Binder = New Sys.SaveFileBinder()}.Deserialize(f), DataSet)
            End Using
            Return True
        Catch ex As Exception
            PLCMessage.Share.MSG_DamageFileOpen()
            Return False
        End Try
    End Function

    ''' <summary>計算結果 (DS) を計算ファイル (.cal) に登録する</summary>
    ''' <returns>保存したファイル (キャンセル・失敗時は "")</returns>
    Public Function CalResultFileSave() As String
        Using dlg As New SaveFileDialog
            dlg.Filter = "計算ファイル(*.cal)|*.cal"
            dlg.InitialDirectory = My.Settings.CalFolder
            dlg.FileName = Convert.ToString(DS.Tables("索道名").Rows(0)("索道名"))
            Select Case Sys.FIOsn.SaveToBinaryFile(DS, dlg)
                Case Sys.FIOsn.FileSOResult.OK
                    PLCMessage.Share.MSG_FileSaveOK(dlg.FileName)
                    Return dlg.FileName
                Case Sys.FIOsn.FileSOResult.NG
                    PLCMessage.Share.MSG_FileSaveNotOK()
            End Select
        End Using
        Return ""
    End Function

    ''' <summary>印刷できる計算結果がないことを知らせる</summary>
    Public Sub NoPrintItem()
        MessageBoxCust.Show("印刷できる計算結果がありません。" & Environment.NewLine & "先に検討の計算を行ってください。", "印刷項目なし", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
    End Sub

End Module
