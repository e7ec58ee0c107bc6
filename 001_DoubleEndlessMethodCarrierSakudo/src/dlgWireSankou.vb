''' <summary>
''' Shows a fixed table of six reference values, in one of two units chosen by the caller. Call
''' TaniServe before showing the form, because the Load handler reads the flag only once. The OK
''' button closes the dialog with an OK result.
''' </summary>
Public Class dlgWireSankou
    Inherits System.Windows.Forms.Form

#Region " フィールド "

    ''' <summary>
    ''' This defaults to False, so kN/mm² is shown if TaniServe is never called.
    ''' </summary>
    Private TaniFlg As Boolean

#End Region

#Region " プロパティ "
#End Region

#Region " メソッド "
#End Region

#Region " イベント "

    'OKボタン押下時

    ''' <summary>
    ''' OKボタン押下時の処理を行う
    ''' </summary>
    ''' <param name="sender">Object</param>
    ''' <param name="e">System.EventArgs</param>
    ''' <remarks>ダイアログを閉じる</remarks>
    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()

    End Sub

    ''' <summary>
    ''' 表示する単位の種類を設定する
    ''' </summary>
    ''' <param name="Tani">Boolean</param>
    Public Sub TaniServe(ByVal Tani As Boolean)
        ' Calling this after Load has run leaves the labels unchanged.
        Me.TaniFlg = Tani
    End Sub


    ''' <summary>
    ''' フォームロード処理
    ''' </summary>
    ''' <param name="sender">Object</param>
    ''' <param name="e">System.EventArgs</param>
    ''' <remarks>フォーム初期表示</remarks>
    Private Sub dlgWireSankou_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The two sets match under 1 kgf = 9.80665 N. For example, 8.0 × 10³ kgf/mm² gives about
        ' 78.5 kN/mm².
        If Me.TaniFlg Then
            valTitle.Text = "[kgf/mm²] × 10³"
            val1.Text = "10.0"
            val2.Text = "8.0"
            val3.Text = "6.5"
            val4.Text = "9.0"
            val5.Text = "9.0"
            val6.Text = "10.0"

        Else
            valTitle.Text = "[kN/mm²]"
            val1.Text = "98.1"
            val2.Text = "78.5"
            val3.Text = "63.7"
            val4.Text = "88.3"
            val5.Text = "88.3"
            val6.Text = "98.1"

        End If

    End Sub


#End Region

End Class
