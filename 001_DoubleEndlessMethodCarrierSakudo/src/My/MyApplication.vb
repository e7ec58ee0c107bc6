' At startup the application reads its assembly's Guid attribute, opens the gshsck.FrmHsck form
' with that value, and starts a timer. When the timer fires, it checks the shared
' gshsck.FrmHsck.IstFrmHaspCheck instance. If that instance is Nothing or disposed, a message is
' shown once and the process exits with code 1; otherwise the timer is stopped and disposed.
' Unhandled exceptions are routed by type to MessageBoxError dialogs, and the three file-loading
' exception types first pass through HspErrMsg. That function ends the application when the
' failing file name contains "gshsck".
Imports System.IO

Namespace My

    Partial Friend Class MyApplication


        ''' <summary>HASPタイマー</summary>
        Private _Tmr As Timer

        ''' <summary>メッセージフラグ</summary>
        Private _FlagMsg As Boolean

        ''' <summary>
        ''' アプリケーションに固有の起動処理を行います
        ''' </summary>
        ''' <param name="sender"></param>
        ''' <param name="e"></param>
        ''' <remarks></remarks>
        Private Sub MyApplication_Startup(ByVal sender As Object, ByVal e As Microsoft.VisualBasic.ApplicationServices.StartupEventArgs) Handles Me.Startup

            'HASPチェック
            Dim FrmHsck As gshsck.FrmHsck

            Dim ascm As System.Reflection.Assembly = System.Reflection.Assembly.GetExecutingAssembly

            ' The GUID string taken from the assembly-level GuidAttribute is the only value handed
            ' to the check form's constructor.
            Dim atrc As System.Runtime.InteropServices.GuidAttribute = _
                CType(Attribute.GetCustomAttribute( _
                        ascm, GetType(System.Runtime.InteropServices.GuidAttribute)), _
                        System.Runtime.InteropServices.GuidAttribute)

            FrmHsck = New gshsck.FrmHsck(atrc.Value)

            FrmHsck.Show()

            _Tmr = New Timer
            ' Interval is in milliseconds, so the first tick comes 10 seconds after Start, and
            ' ticks repeat every 10 seconds until the timer is stopped.
            _Tmr.Interval = 10000
            AddHandler _Tmr.Tick, AddressOf CheckTmr_Tick
            _Tmr.Start()

        End Sub

        ''' <summary>
        ''' 処理されていない例外がスローされたときに発生するイベントです
        ''' </summary>
        ''' <param name="sender"></param>
        ''' <param name="e"></param>
        Private Sub MyApplication_UnhandledException(ByVal sender As Object, ByVal e As Microsoft.VisualBasic.ApplicationServices.UnhandledExceptionEventArgs) Handles Me.UnhandledException
            '使用許可フォームループ対策
            Try
                ' Each branch assigns this before the ButtonRet test, except the HspErrMsg
                ' branches, which return before reaching that test.
                Dim repertMsg As Gslsn08.Win.Forms.MessageBoxError.DialogResultMsg
                '例外のタイプごとに
                If TypeOf e.Exception Is DivideByZeroException Then
                    '0除算例外の時
                    repertMsg = Gslsn08.Win.Forms.MessageBoxError.Show("0除算エラー", _
                        "0での除算が行われました。", e)
                ElseIf TypeOf e.Exception Is IndexOutOfRangeException Then
                    '境界外参照エラー
                    repertMsg = Gslsn08.Win.Forms.MessageBoxError.Show("境界外インデックスエラー", _
                        "境界外のインデック参照が行われました。", e)
                ElseIf TypeOf e.Exception Is FileNotFoundException Then
                    ' A True result means HspErrMsg has already shown its own message and set
                    ' ExitApplication, so the generic dialog is skipped.
                    If HspErrMsg(e) Then
                        Return
                    End If
                    repertMsg = Gslsn08.Win.Forms.MessageBoxError.Show("必要ファイルの読み込みエラー", _
                        "必要なファイルが見つからない為起動できませんでした。(EDL01)" & System.Environment.NewLine & "プログラムを再インストールしてください。", e, True)
                ElseIf TypeOf e.Exception Is FileLoadException Then
                    If HspErrMsg(e) Then
                        Return
                    End If
                    repertMsg = Gslsn08.Win.Forms.MessageBoxError.Show("必要ファイルの読み込みエラー", _
                        "必要なファイルが見つからない為起動できませんでした。(EDL01)" & System.Environment.NewLine & "プログラムを再インストールしてください。", e, True)
                ElseIf TypeOf e.Exception Is BadImageFormatException Then
                    If HspErrMsg(e) Then
                        Return
                    End If
                    repertMsg = Gslsn08.Win.Forms.MessageBoxError.Show("必要ファイルの読み込みエラー", _
                        "必要なファイルが見つからない為起動できませんでした。(EDL01)" & System.Environment.NewLine & "プログラムを再インストールしてください。", e, True)
                Else
                    '他の時
                    repertMsg = Gslsn08.Win.Forms.MessageBoxError.Show("エラー", _
                        "", e)
                End If
                ' Only a ButtonRet answer changes CloseBtn; any other answer leaves it as it was.
                If repertMsg = Gslsn08.Win.Forms.MessageBoxError.DialogResultMsg.ButtonRet Then
                    DoubleEndlessMethodCarrierSakudou.ModCommonSengen.CloseBtn = False
                End If
            Catch
            End Try
        End Sub

        ''' <summary>
        ''' HASPに関連するエラーでしたら、メッセージを表示して終了させる(見つからなかった場合True)
        ''' </summary>
        ''' <param name="e"></param>
        Private Function HspErrMsg(ByVal e As Microsoft.VisualBasic.ApplicationServices.UnhandledExceptionEventArgs) As Boolean

            Dim errCode As String
            ' This starts empty so that any other exception type fails the IsNullOrEmpty test and
            ' the function returns False.
            Dim userSomeFileName As String = ""
            errCode = ""

            If TypeOf e.Exception Is FileNotFoundException Then
                userSomeFileName = DirectCast(e.Exception, FileNotFoundException).FileName
                errCode = "EH001"
            ElseIf TypeOf e.Exception Is FileLoadException Then
                userSomeFileName = DirectCast(e.Exception, FileLoadException).FileName
                errCode = "EH002"
            ElseIf TypeOf e.Exception Is BadImageFormatException Then
                userSomeFileName = DirectCast(e.Exception, BadImageFormatException).FileName
                errCode = "EH003"
            End If

            ' Contains is an ordinal, case-sensitive match. A FileName such as "gshsck,
            ' Version=..." matches, but "GSHSCK.dll" does not and falls through to the caller's
            ' generic dialog.
            If Not String.IsNullOrEmpty(userSomeFileName) AndAlso userSomeFileName.Contains("gshsck") Then
                Gslsn08.Win.Forms.MessageBoxCust.Show("必要なファイルが見つからない為起動できませんでした。(" & errCode & ")" & System.Environment.NewLine & "プログラムを再インストールしてください。", "必要ファイルが見つかりません。", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                ' Setting ExitApplication tells the application framework to end the program once
                ' this handler returns.
                e.ExitApplication = True
                Return True
            End If
            Return False
        End Function


        Private Sub CheckTmr_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs)
            '==============================================
            'HASPのチェック
            '==============================================
            If gshsck.FrmHsck.IstFrmHaspCheck Is Nothing _
                OrElse gshsck.FrmHsck.IstFrmHaspCheck.IsDisposed Then

                ' The flag keeps a later tick from opening a second box while the first modal box
                ' is still open, since timer ticks keep arriving through that box's message loop.
                If Not _FlagMsg Then
                    'メッセージを一回表示する
                    _FlagMsg = True
                    Gslsn08.Win.Forms.MessageBoxCust.Show("起動に失敗しました。(EH004)", "起動エラー", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    ' Exit ends the process at once with exit code 1.
                    System.Environment.Exit(1)
                    _FlagMsg = False
                End If

            Else
                ' Once the instance is found alive, checking stops for good; later disposal of
                ' that form is not detected by this timer.
                _Tmr.Stop()
                _Tmr.Dispose()
            End If
        End Sub

    End Class

End Namespace
