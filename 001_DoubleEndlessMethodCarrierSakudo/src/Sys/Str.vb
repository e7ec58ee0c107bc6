' Text measuring helpers: a line count read from a native edit control through SendMessage, and a
' Shift_JIS byte count.
Imports System.Runtime.InteropServices

Namespace Sys
Public Class Str

    Private Sub New()
    End Sub

    Private Const EM_GETLINECOUNT As Integer = 186

    ''' <summary>TextBoxの行数をカウント
    ''' </summary>
    ''' <param name="handle">テキストボックスのハンドル</param>
    Public Overloads Shared Function TextBoxRowCount(ByVal handle As IntPtr) As Integer
        ' EM_GETLINECOUNT counts lines as the control displays them, so each word-wrapped line
        ' counts separately.
        Return SendMessage(handle, EM_GETLINECOUNT, 0, 0)
    End Function

    ''' <summary>文字列のバイト数を返します(Shift-JISで変換)。
    ''' </summary>
    ''' <param name="str">検査する文字列</param>
    Public Overloads Shared Function StringByteReturn(ByVal str As String) As Integer
        ' Half-width ASCII takes one byte and full-width kana or kanji two, so "aあ" gives 3.
        Return System.Text.Encoding.GetEncoding("Shift_JIS").GetByteCount(str)
    End Function

    <DllImport("user32", EntryPoint:="SendMessage", CharSet:=CharSet.Auto, SetLastError:=True)> _
    Private Shared Function SendMessage(ByVal hWnd As IntPtr, ByVal Msg As Integer, ByVal wParam As Integer, ByVal lParam As Integer) As Integer
    End Function

End Class
End Namespace
