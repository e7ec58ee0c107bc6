Imports System
Imports System.IO
Imports System.Runtime.Serialization.Formatters.Binary

Namespace Sys
    ''' <summary>
    ''' Holds only Shared helpers that save an object to a file or load it back, with
    ''' BinaryFormatter or XmlSerializer. Each format has a dialog overload, which shows the dialog
    ''' and maps the outcome to FileSOResult, and a path overload, which does the stream work and
    ''' reports failure as False or Nothing.
    ''' </summary>
    Public Class FIOsn

        ''' <summary>
        ''' The constructor is private so the class cannot be instantiated; every member is Shared
        ''' and is called through the class name.
        ''' </summary>
        Private Sub New()
        End Sub

        ''' <summary>
        ''' ファイル操作処理結果列挙定数
        ''' </summary>
        Public Enum FileSOResult
            ''' <summary>処理に成功した時</summary>
            OK
            ''' <summary>処理に失敗した時</summary>
            Miss
            ''' <summary>処理がキャンセルされた時</summary>
            Cancel
            ''' <summary>処理に失敗した時 (Miss の別名)</summary>
            NG = Miss
        End Enum

#Region " BinaryFile "

        ''' <summary>
        ''' 参照オブジェクトをバイナリメソッドにてファイル保存する。
        ''' </summary>
        ''' <param name="obj">保存したいオブジェクト</param>
        ''' <param name="sfDlg">SaveFileDialog</param>
        ''' <returns>
        ''' <see cref="FileSOResult"></see>
        ''' </returns>
        ''' <remarks>
        ''' Event処理にて操作するのを推奨する。<para></para>
        ''' 保存したい<paramref name="obj"></paramref>
        ''' に定義属性<c>Serilizable</c>を付加すること。
        ''' </remarks>
        Public Shared Function SaveToBinaryFile(ByVal obj As Object, ByRef sfDlg As SaveFileDialog) As FileSOResult
            ' Any dialog result other than DialogResult.OK, such as Cancel or closing the window,
            ' leaves this False and gives FileSOResult.Cancel without touching any file.
            Dim nextFlg As Boolean
            With sfDlg
                '----------------------------------------------------------------------
                '   保存ダイアログ表示
                '----------------------------------------------------------------------
                If .ShowDialog() = DialogResult.OK Then
                    nextFlg = True
                Else
                    nextFlg = False
                End If
                '----------------------------------------------------------------------
                '   OK(nextFlg = True)ならば処理を進める。
                '   processFlg = True:保存成功
                '   processFlg = False:保存に失敗した可能性あり
                '----------------------------------------------------------------------
                If nextFlg Then
                    ' Passes the chosen file name to the path overload and turns its Boolean into
                    ' OK or Miss, so a failed write can be told apart from a cancelled dialog. An
                    ' exception thrown while opening the file is not caught on the way and reaches
                    ' the caller.
                    If SaveToBinaryFile(obj, .FileName) Then
                        Return FileSOResult.OK
                    Else
                        Return FileSOResult.Miss
                    End If
                Else
                    Return FileSOResult.Cancel
                End If
                '----------------------------------------------------------------------

            End With
        End Function

        ''' <summary>
        ''' 参照オブジェクトをバイナリメソッドにてファイル保存する。
        ''' </summary>
        ''' <param name="obj">保存したいオブジェクト</param>
        ''' <param name="fullPath">フルパス</param>
        ''' <returns>
        ''' <c>true</c>:保存成功。<para></para>
        ''' <c>false</c>:保存失敗。
        ''' </returns>
        ''' <remarks>
        ''' 指定したフルパスにファイルが既に存在する際も<b>上書き保存</b>するので、呼び出し元で注意すること。<para></para>
        ''' 保存したい<paramref name="obj"></paramref>に定義属性<c>Serilizable</c>を付加すること。
        ''' </remarks>
        Public Shared Function SaveToBinaryFile(ByVal obj As Object, ByVal fullPath As String) As Boolean
            ' バイナリファイルに格納するためのFileStream,BinaryFormatterオブジェクト生成
            Using fs As New FileStream(fullPath, FileMode.Create, FileAccess.Write)
                ' FileMode.Create creates the file, or truncates an existing one, as soon as the
                ' stream opens and before serialization starts. The stream is opened outside the
                ' Try, so an invalid path or an access error throws to the caller instead of
                ' returning False.
                Dim bf As New BinaryFormatter
                Try
                    ' Any exception during serialization is swallowed and reported as False, for
                    ' example a type in the object graph that is not marked Serializable. By then
                    ' the file has already been truncated and may hold partial data.
                    bf.Serialize(fs, obj)
                    ' True is returned only after Serialize completes. Finally then closes the
                    ' stream, and Using disposes it again, which a FileStream tolerates.
                    Return True
                Catch ex As Exception
                    Return False
                Finally
                    ' Stream解放
                    fs.Close()
                End Try
            End Using
        End Function

        ''' <summary>
        ''' バイナリファイルを読み込む。
        ''' </summary>
        ''' <param name="ofDlg">OpenFileDialog</param>
        ''' <param name="result">読み込み結果</param>
        ''' <returns>
        ''' <see cref="FileSOResult"></see>
        ''' </returns>
        ''' <remarks>
        ''' Event処理にて操作するのを推奨する。
        ''' </remarks>
        Public Shared Function OpenFromBinaryFile(ByRef ofDlg As OpenFileDialog, ByRef result As Object) As FileSOResult
            ' This follows the same dialog pattern as SaveToBinaryFile. A non-OK result returns
            ' Cancel without assigning result, so the caller's variable keeps whatever it held
            ' before.
            Dim nextFlg As Boolean
            With ofDlg
                '----------------------------------------------------------------------
                '   開くダイアログ表示
                '----------------------------------------------------------------------
                If .ShowDialog() = DialogResult.OK Then
                    nextFlg = True
                Else
                    nextFlg = False
                End If
                '----------------------------------------------------------------------
                '   OK(nextFlg = True)ならば処理を進める。
                '   processFlg = True:読み込み成功
                '   processFlg = False:読み込みに失敗した可能性あり
                '----------------------------------------------------------------------
                If nextFlg Then
                    ' The one-argument overload reads the dialog's FileName itself, so the path
                    ' chosen here is what it opens. A read failure and a file that deserializes to
                    ' Nothing both come back as Nothing, and both are reported as Miss.
                    result = OpenFromBinaryFile(ofDlg)
                    If Not result Is Nothing Then
                        Return FileSOResult.OK
                    Else
                        Return FileSOResult.Miss
                    End If
                Else
                    Return FileSOResult.Cancel
                End If
                '----------------------------------------------------------------------
            End With
        End Function
        ''' <summary>
        ''' バイナリファイルを読み込む。
        ''' </summary>
        ''' <param name="ofdlg">OpenFileDialog</param>
        ''' <returns>
        ''' バイナリファイルに書き出されていた対象オブジェクト。<para></para>
        ''' 対象オブジェクトが読み込めない場合は <c>Nothing</c> を返す。
        ''' </returns>
        Public Shared Function OpenFromBinaryFile(ByRef ofdlg As OpenFileDialog) As Object
            ' ファイル名を取得。
            ' バイナリファイルに格納するためのFileStream,BinaryFormatterオブジェクト生成
            Using fs As New FileStream(ofdlg.FileName, FileMode.Open, FileAccess.Read)
                ' The file is opened with FileMode.Open outside the Try, so a missing or locked
                ' file throws to the caller rather than yielding Nothing. Only errors raised
                ' inside Deserialize become Nothing.
                Dim bf As New BinaryFormatter
                ' The binder is assigned before Deserialize, so resolving the types stored in the
                ' file goes through SaveFileBinder.
                bf.Binder = New SaveFileBinder()
                Try
                    ' The object graph comes back typed as Object, and the caller has to cast it
                    ' to the type it expects.
                    Dim result As Object = bf.Deserialize(fs)
                    Return result
                Catch ex As Exception
                    Return Nothing
                Finally
                    '--------------------------------------------------
                    ' Stream解放
                    '--------------------------------------------------
                    fs.Close()
                    '--------------------------------------------------
                End Try
            End Using
        End Function

#End Region

#Region " XMLFile "

        ''' <summary>
        ''' 参照オブジェクトをXMLファイル形式にて保存する。
        ''' </summary>
        ''' <param name="obj">保存したいオブジェクト</param>
        ''' <param name="sfDlg">SaveFileDialog</param>
        ''' <returns>
        ''' <see cref="FileSOResult"></see>
        ''' </returns>
        ''' <remarks>
        ''' Event処理にて操作するのを推奨する。<para></para>
        ''' <paramref name="obj">の属性は<c>Public</c>のフィールドのみXMLファイルに書き出される。
        ''' </remarks>
        Public Shared Function SaveToXmlFile(ByVal obj As Object, ByVal sfDlg As SaveFileDialog) As FileSOResult
            ' Unlike the binary variant, the dialog is taken ByVal. The flow is the same: a non-OK
            ' dialog result gives Cancel before any file is written.
            Dim nextFlg As Boolean
            With sfDlg
                '----------------------------------------------------------------------
                '   保存ダイアログ表示
                '----------------------------------------------------------------------
                If .ShowDialog() = DialogResult.OK Then
                    nextFlg = True
                Else
                    nextFlg = False
                End If
                '----------------------------------------------------------------------
                '   OK(nextFlg = True)ならば処理を進める。
                '   processFlg = True:保存成功
                '   processFlg = False:保存に失敗した可能性あり
                '----------------------------------------------------------------------
                If nextFlg Then
                    ' An exception raised outside the path overload's Try, such as one from
                    ' building the serializer, propagates out of this method instead of becoming
                    ' Miss.
                    If SaveToXmlFile(obj, .FileName) Then
                        Return FileSOResult.OK
                    Else
                        Return FileSOResult.Miss
                    End If
                Else
                    Return FileSOResult.Cancel
                End If
                '----------------------------------------------------------------------
            End With
        End Function
        ''' <summary>
        ''' 参照オブジェクトをXMLファイル形式にて保存する。
        ''' </summary>
        ''' <param name="obj">保存したいオブジェクト</param>
        ''' <param name="fullPath">フルパス</param>
        ''' <returns>
        ''' <c>true</c>:保存成功。<para></para>
        ''' <c>false</c>:保存失敗。
        ''' </returns>
        ''' <remarks>
        ''' 指定したフルパスにファイルが既に存在する際も<b>上書き保存</b>するので、呼び出し元で注意すること。<para></para>
        ''' <paramref name="obj">の属性は<c>Public</c>のフィールドのみXMLファイルに書き出される。
        ''' </remarks>
        Public Shared Function SaveToXmlFile(ByVal obj As Object, ByVal fullPath As String) As Boolean
            ' XMLファイルに格納するためのFileStream,XmlSerializerオブジェクト生成
            Dim serializer As New System.Xml.Serialization.XmlSerializer(obj.GetType())
            ' The serializer is built from the runtime type of obj before the file is opened. So a
            ' Nothing obj, or a type XmlSerializer cannot handle, throws here without creating the
            ' file. After that, FileMode.Create truncates any existing file.
            Using fs As New FileStream(fullPath, FileMode.Create)
                Try
                    ' XMLファイルに書き込み
                    serializer.Serialize(fs, obj)
                    ' XmlSerializer writes the public read/write fields and properties of obj. A
                    ' failure inside Serialize returns False and leaves the truncated file in
                    ' place.
                    Return True
                Catch ex As Exception
                    Return False
                Finally
                    ' Stream解放
                    fs.Close()
                End Try
            End Using
        End Function

        ''' <summary>
        ''' XMLファイルを読み込む。
        ''' </summary>
        ''' <param name="ofDlg">OpenFileDialog</param>
        ''' <param name="typ">読み込む型</param>
        ''' <param name="result">読み込み結果</param>
        ''' <returns>
        ''' <see cref="FileSOResult"></see>
        ''' </returns>
        ''' <remarks>
        ''' Event処理にて操作するのを推奨する。
        ''' </remarks>
        Public Shared Function OpenFromXmlFile(ByRef ofDlg As OpenFileDialog, ByVal typ As System.Type, ByRef result As Object) As FileSOResult
            ' typ is handed unchanged to the typed overload, which builds its XmlSerializer for
            ' that type. result is assigned only when the dialog returns OK.
            Dim nextFlg As Boolean
            With ofDlg
                '----------------------------------------------------------------------
                '   開くダイアログ表示
                '----------------------------------------------------------------------
                If .ShowDialog() = DialogResult.OK Then
                    nextFlg = True
                Else
                    nextFlg = False
                End If
                '----------------------------------------------------------------------
                '   OK(nextFlg = True)ならば処理を進める。
                '   processFlg = True:読み込み成功
                '   processFlg = False:読み込みに失敗した可能性あり
                '----------------------------------------------------------------------
                If nextFlg Then
                    ' Nothing from the typed overload becomes Miss, whether it came from malformed
                    ' XML or from XML whose root does not match typ.
                    result = OpenFromXmlFile(ofDlg, typ)
                    If Not result Is Nothing Then
                        Return FileSOResult.OK
                    Else
                        Return FileSOResult.Miss
                    End If
                Else
                    Return FileSOResult.Cancel
                End If
                '----------------------------------------------------------------------
            End With
        End Function
        ''' <summary>
        ''' XMLファイルを読み込む。
        ''' </summary>
        ''' <param name="ofDlg">OpenFileDialog</param>
        ''' <param name="typ">読み込む型</param>
        ''' <returns>
        ''' 読み込まれたオブジェクト。<para></para>
        ''' 読み込めない場合は <c>Nothing</c> を返す。
        ''' </returns>
        Public Shared Function OpenFromXmlFile(ByRef ofDlg As OpenFileDialog, ByVal typ As System.Type) As Object
            ' XMLファイルに格納するためのFileStream,XmlSerializerオブジェクト生成
            Dim serializer As New Xml.Serialization.XmlSerializer(typ)
            ' The serializer for typ is created before the file is opened, and the open uses
            ' FileMode.Open outside the Try. A missing file or an unusable typ therefore throws to
            ' the caller instead of returning Nothing.
            Using fs As New FileStream(ofDlg.FileName, FileMode.Open)
                Try
                    ' When the XML root matches, the result is an instance of typ. Any exception
                    ' inside Deserialize turns into Nothing.
                    Dim result As Object = serializer.Deserialize(fs)
                    Return result
                Catch ex As Exception
                    Return Nothing
                Finally
                    '--------------------------------------------------
                    ' Stream解放
                    '--------------------------------------------------
                    fs.Close()
                    '--------------------------------------------------
                End Try
            End Using
        End Function

#End Region

    End Class
End Namespace
