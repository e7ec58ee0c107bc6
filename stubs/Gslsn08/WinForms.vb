' 外部ライブラリ Gslsn08 (作成元の汎用コントロール・メッセージボックス) の代替。
' 本プロジェクトのコードが呼ぶメンバーだけを、呼び出し側から書き起こしたもの。
Namespace Win.Forms

    ''' <summary>入力規制付きテキストボックス</summary>
    Public Class TextBox_Cust
        Inherits System.Windows.Forms.TextBox

        Public Enum Inputregulation_Type
            Hankaku_Suuji
            Zenkaku_Suuji
            Kaku_Kigou_Suji
        End Enum

        Public Property InputValueRegulation As Inputregulation_Type = Inputregulation_Type.Kaku_Kigou_Suji
        ''' <summary>メッセージに使う項目名</summary>
        Public Property Name2 As String
        Public Property Memo As String
        Public Property StringList As String()

        ' 半角数字の指定では数字・小数点・符号と制御文字だけを受け付ける
        Protected Overrides Sub OnKeyPress(ByVal e As KeyPressEventArgs)
            If InputValueRegulation = Inputregulation_Type.Hankaku_Suuji AndAlso Not Char.IsControl(e.KeyChar) _
                AndAlso Not "0123456789.-".Contains(e.KeyChar) Then e.Handled = True
            MyBase.OnKeyPress(e)
        End Sub
    End Class

    Public Class ComboBox_Cust
        Inherits System.Windows.Forms.ComboBox
        Public Property Memo As String
        Public Property Name2 As String
        Public Property ValueMember2 As String
        Public Property ValueMember3 As String
        Public Property ValueMember4 As String
        Public Property ValueMember5 As String
    End Class

    ''' <summary>Enter キーでセルを移動するグリッド</summary>
    Public Class DataGridView_Cust
        Inherits System.Windows.Forms.DataGridView

        Public Enum EnterMode_Type
            No
            Yes
            Ctrl_Enter
        End Enum

        Public Enum RightLeftMode_Type
            Right
            Left
        End Enum

        Public Property EnterFocus As EnterMode_Type
        Public Property RightLeftFocus As RightLeftMode_Type
        Public Property ShowRowNumber As Boolean

        ' Enter (Ctrl_Enter では Ctrl+Enter) で次のセルへ移る
        Protected Overrides Function ProcessDialogKey(ByVal keyData As Keys) As Boolean
            If (EnterFocus = EnterMode_Type.Yes AndAlso keyData = Keys.Enter) OrElse _
               (EnterFocus = EnterMode_Type.Ctrl_Enter AndAlso keyData = (Keys.Enter Or Keys.Control)) Then
                Return MyBase.ProcessDialogKey(Keys.Tab)
            End If
            Return MyBase.ProcessDialogKey(keyData)
        End Function

        Protected Overrides Sub OnRowPostPaint(ByVal e As DataGridViewRowPostPaintEventArgs)
            MyBase.OnRowPostPaint(e)
            If ShowRowNumber AndAlso RowHeadersVisible Then
                TextRenderer.DrawText(e.Graphics, (e.RowIndex + 1).ToString(), Font, _
                    New Rectangle(e.RowBounds.Left, e.RowBounds.Top, RowHeadersWidth, e.RowBounds.Height), ForeColor)
            End If
        End Sub
    End Class

    ''' <summary>大きさの上限・下限を持つフォーム</summary>
    Public Class Form_Cust
        Inherits System.Windows.Forms.Form
        Public Property FormMaximumSize As Size
        Public Property FormMinimumSize As Size
        Public Property FormMaxWidth As Boolean
        Public Property FormMinWidth As Boolean

        Protected Overrides Sub OnLoad(ByVal e As EventArgs)
            If FormMaxWidth Then MaximumSize = FormMaximumSize
            If FormMinWidth Then MinimumSize = FormMinimumSize
            MyBase.OnLoad(e)
        End Sub
    End Class

    Public Class MessageBoxCust
        Private Sub New()
        End Sub

        Public Shared Function Show(ByVal text As String) As DialogResult
            Return MessageBox.Show(text)
        End Function

        Public Shared Function Show(ByVal text As String, ByVal caption As String, ByVal buttons As MessageBoxButtons, _
                                    ByVal icon As MessageBoxIcon, Optional ByVal defaultButton As MessageBoxDefaultButton = MessageBoxDefaultButton.Button1) As DialogResult
            Return MessageBox.Show(text, caption, buttons, icon, defaultButton)
        End Function
    End Class

    ''' <summary>例外の内容を添えたエラーメッセージ</summary>
    Public Class MessageBoxError
        Private Sub New()
        End Sub

        Public Enum DialogResultMsg
            ButtonOK
            ButtonRet
        End Enum

        ''' <param name="retButton">True: 「戻る」(再試行) を選べるようにする</param>
        Public Shared Function Show(ByVal title As String, ByVal msg As String, _
                                    ByVal e As Microsoft.VisualBasic.ApplicationServices.UnhandledExceptionEventArgs, _
                                    Optional ByVal retButton As Boolean = False) As DialogResultMsg
            Dim r As DialogResult = MessageBox.Show(msg & Environment.NewLine & e.Exception.Message, title, _
                If(retButton, MessageBoxButtons.RetryCancel, MessageBoxButtons.OK), MessageBoxIcon.Error)
            Return If(r = DialogResult.Retry, DialogResultMsg.ButtonRet, DialogResultMsg.ButtonOK)
        End Function

        Public Shared Sub Show(ByVal title As String, ByVal msg As String, ByVal ex As Exception)
            MessageBox.Show(msg & Environment.NewLine & ex.Message, title, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Sub
    End Class

End Namespace
