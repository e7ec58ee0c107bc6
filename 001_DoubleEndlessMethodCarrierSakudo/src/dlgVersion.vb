''' <summary>
''' バージョン情報
''' </summary>
Public Class dlgVersion
    Inherits System.Windows.Forms.Form

    Public Sub New()
        Dim asm As System.Reflection.Assembly = System.Reflection.Assembly.GetExecutingAssembly()
        Dim title As String = CType(Attribute.GetCustomAttribute(asm, GetType(System.Reflection.AssemblyTitleAttribute)), System.Reflection.AssemblyTitleAttribute).Title
        Dim btnOK As New Button With {.Text = "OK", .DialogResult = DialogResult.OK, .Location = New Point(200, 70)}
        Me.Text = "バージョン情報"
        Me.FormBorderStyle = FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.StartPosition = FormStartPosition.CenterParent
        Me.ClientSize = New Size(290, 105)
        Me.AcceptButton = btnOK
        Me.Controls.AddRange(New Control() { _
            New Label With {.Text = title, .Location = New Point(12, 12), .AutoSize = True}, _
            New Label With {.Text = "バージョン " & asm.GetName().Version.ToString(), .Location = New Point(12, 38), .AutoSize = True}, _
            btnOK})
    End Sub

End Class
