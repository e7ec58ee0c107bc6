' Builds Japanese help text for the input controls on the support-pillar input form and writes it
' into rtxtMessage, replacing whatever was shown before. Each handler compares its sender against
' specific controls and assembles a heading line, a blank line and explanatory lines joined with
' Environment.NewLine. It then assigns the finished string once at the end. The handlers share no
' state other than rtxtMessage, so they can run in any order. The input ranges quoted in the text
' are display only, and nothing here checks entered values.
Partial Public Class FrmShityuuInput
    Inherits System.Windows.Forms.Form

#Region "ヘルプメッセージの表示"
    ''' <summary>水平方向移動荷重に関する単位切り替えについて記述</summary>
    Private Sub HelpTani(ByVal sender As System.Object, ByVal e As System.EventArgs)

        ' Starting empty means a sender that matches neither radio button clears the message box
        ' instead of leaving the previous text in place.
        Dim msgString As String = ""

        ' Equals is called on sender itself, so a Nothing sender raises NullReferenceException
        ' before any branch is chosen.
        If sender.Equals(rdoSi) = True Then

            msgString = "　<<入力単位の切替>>" & System.Environment.NewLine
            msgString = msgString & System.Environment.NewLine

            msgString = msgString & "　SI単位系 [kN]で入力を行う。"

        ElseIf sender.Equals(rdoCgs) = True Then
            msgString = "　<<入力単位の切替>>" & System.Environment.NewLine
            msgString = msgString & System.Environment.NewLine

            msgString = msgString & "　CGS単位系 [kgf]で入力を行う。"

        End If

        rtxtMessage.Text = msgString

    End Sub


    ''' <summary>プラン条件の入力項目の説明</summary>
    Private Sub HelpPlanCondition(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Dim msgString As String = ""

        If sender.Equals(txtSuiheiKakudo) = True Then

            msgString = "  <<水平角度>>" & System.Environment.NewLine
            msgString = msgString & System.Environment.NewLine

            msgString = msgString & "　水平角度を入力" & System.Environment.NewLine
            msgString = msgString & "　【入力可能範囲：0～90】"

        ElseIf sender.Equals(txtShortSpanLength) = True Then

            msgString = "  <<短径間側径間長>>" & System.Environment.NewLine
            msgString = msgString & System.Environment.NewLine

            msgString = msgString & "　短径間側径間長を入力" & System.Environment.NewLine
            msgString = msgString & "  両端柱の場合は、アンカーまでの水平距離" & System.Environment.NewLine

            msgString = msgString & "　【入力可能範囲：1.0～999.0】"

        ElseIf sender.Equals(txtLongSpanLength) = True Then

            msgString = "  <<長径間側径間長>>" & System.Environment.NewLine
            msgString = msgString & System.Environment.NewLine

            msgString = msgString & "　長径間側径間長を入力" & System.Environment.NewLine
            msgString = msgString & "　【入力可能範囲：1.0～999.0】"

        ElseIf sender.Equals(txtShortShijitenSa) = True Then

            msgString = "  <<短径間側支持点高低差>>" & System.Environment.NewLine
            msgString = msgString & System.Environment.NewLine

            msgString = msgString & "　短径間側支持点高低差を入力" & System.Environment.NewLine
            msgString = msgString & "　検討する支柱より高い場合はマイナス" & System.Environment.NewLine
            msgString = msgString & "　両端柱の場合は、索取付け位置までの垂直距離" & System.Environment.NewLine

            ' Two ranges are given because the allowed height difference depends on whether the
            ' pillar is intermediate or at either end; for an end pillar the value is a vertical
            ' distance and the text gives only a positive range.
            msgString = msgString & "　【入力可能範囲(中間柱)：-200.0～200.0】" & System.Environment.NewLine
            msgString = msgString & "　【入力可能範囲(両端柱)：0.1～200.0】"

        ElseIf sender.Equals(txtLongShijitenSa) = True Then

            msgString = "  <<長径間側支持点高低差>>" & System.Environment.NewLine
            msgString = msgString & System.Environment.NewLine

            msgString = msgString & "　長径間側支持点高低差を入力" & System.Environment.NewLine
            msgString = msgString & "　検討する支柱より高い場合はマイナス" & System.Environment.NewLine
            msgString = msgString & "　【入力可能範囲：-200.0～200.0】"

        End If

        rtxtMessage.Text = msgString

    End Sub


    ''' <summary>荷重による支柱検討条件の入力項目の説明</summary>
    Private Sub HelpKajyuuShityuCondition(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Dim msgString As String = ""

        If sender.Equals(txtShityuNo) = True Then

            msgString = "  <<支柱の番号>>" & System.Environment.NewLine
            msgString = msgString & System.Environment.NewLine

            msgString = msgString & "　支柱の番号を入力" & System.Environment.NewLine

            msgString = msgString & "　【入力可能範囲：1～17】"

        ElseIf sender.Equals(cmbShityuSyubetsu) = True Then

            msgString = "  <<支柱の種別>>" & System.Environment.NewLine
            msgString = msgString & System.Environment.NewLine

            msgString = msgString & "　支柱の種別を選択" & System.Environment.NewLine
            msgString = msgString & "　【選択項目】" & System.Environment.NewLine

            ' Reads the combo's items at the moment the handler runs, so the list follows its
            ' current contents, each on its own indented line ending in a newline; with no items
            ' only the heading and the 【選択項目】 line appear.
            For i As Integer = 0 To cmbShityuSyubetsu.Items.Count - 1

                msgString = msgString & "　　" & cmbShityuSyubetsu.Items(i).ToString & System.Environment.NewLine

            Next

        End If

        rtxtMessage.Text = msgString

    End Sub


    ''' <summary>NTタワーの強度検討についての説明を記述</summary>
    Private Sub HelpNtTowerKyoudKentou(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Defaults to the sender's control name, so an unmatched sender shows its Name instead of
        ' a blank box; CType throws InvalidCastException if sender is not a Control.
        Dim MsgString As String = CType(sender, System.Windows.Forms.Control).Name

        If sender.Equals(ckbNtTowerKyoudKentou) = True Then

            MsgString = "  <<NTタワーの強度検討>>" & System.Environment.NewLine
            MsgString = MsgString + System.Environment.NewLine

            MsgString = MsgString + "　NTタワーの強度検討を行う場合はチェック" & System.Environment.NewLine
            MsgString = MsgString & "　を付けてください。"

        End If

        ' Only the checkbox replaces the default, so any other sender arrives here with its
        ' control Name as the whole message.
        rtxtMessage.Text = MsgString
    End Sub

#End Region

End Class
