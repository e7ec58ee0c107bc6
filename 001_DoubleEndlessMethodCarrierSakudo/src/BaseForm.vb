''' <summary>
''' Base form that gives numeric text boxes and other controls shared input behaviour through three
''' dictionaries keyed by control. Derived forms register controls with SetCtrMsg, SetInput and
''' setScope_CGS, which store the settings and attach event handlers. KeyPress filters keystrokes,
''' Leave parses, rounds, range-checks and reformats the value, and Enter or MouseEnter builds a
''' help message. Every handler reads UNIT to choose between the default values and the SI values,
''' and uses the default values when the SI value is missing. Results reach derived forms only
''' through the overridable checkScopeEnd and helpMsg hooks.
''' </summary>
Public Class BaseForm

#Region " 構造体・列挙体の定義 "

    'メッセージ
    Public Structure S_MSG
        ''' <summary>工業上単位（デフォルト）</summary>
        Public CGS As String
        ''' <summary>国際単位</summary>
        Public SI As String
    End Structure

    '制限
    Public Structure S_SCOPE
        ''' <summary>工業上単位での小数点以下桁数</summary>
        Public roundCGS As Integer
        ''' <summary>工業上単位での最小値デフォルト</summary>
        Public minCGS As String
        ''' <summary>工業上単位での最大値デフォルト</summary>
        Public maxCGS As String
        ''' <summary>国際単位での小数点以下桁数</summary>
        Public roundSI As Integer
        ''' <summary>国際単位での最小値デフォルト</summary>
        Public minSI As String
        ''' <summary>国際単位での最大値デフォルト</summary>
        Public maxSI As String
    End Structure

    '入力制限
    Public Structure S_LIMIT
        ''' <summary>工業上単位での入力制限</summary>
        Public CGS As INPUT
        ''' <summary>国際単位での入力制限</summary>
        Public SI As INPUT
    End Structure

    ''' <summary>
    ''' Decides which characters checkInput lets through. NON lets every key through, and when it is
    ''' the SI setting it means the CGS setting is used instead.
    ''' </summary>
    Public Enum INPUT
        ''' <summary>プラスの値のみ</summary>
        PLUS
        ''' <summary>少数点付プラスの値のみ</summary>
        PLUS_POINT
        ''' <summary>プラスマイナスの値のみ</summary>
        MINUS
        ''' <summary>少数点付プラスマイナスの値のみ</summary>
        MINUS_POINT
        ''' <summary>なし</summary>
        NON
    End Enum

#End Region

#Region " 変数定義 "
    ''' <summary>コントロールに対して、ヘルプメッセージを表示されるよう関連付ける</summary>
    Private m_helpMsg As New Dictionary(Of Control, S_MSG)
    ''' <summary>コントロールに対して、入力制限を関連付ける</summary>
    Private m_txtInput As New Dictionary(Of Control, S_LIMIT)
    ''' <summary>コントロールに対して、入力範囲を関連付ける</summary>
    Private m_Scope_CGS As New Dictionary(Of Control, S_SCOPE)
    ''' <summary>工業上単位</summary>
    Private m_unit As Integer = 0
#End Region

#Region " プロパティ "
    ''' <summary>単位種別</summary>
    ''' <value>0:工業上単位(デフォルト),1:国際単位(SI)</value>
    ''' <returns>0:工業上単位(デフォルト),1:国際単位(SI)</returns>
    Public Property UNIT As Integer
        Get
            Return m_unit
        End Get
        Set(ByVal value As Integer)
            ' No validation is done here: every handler tests UNIT = 1, so any other value behaves
            ' as the default unit.
            m_unit = value
        End Set
    End Property
#End Region

#Region " Enterキーで次のコントロールにフォーカスを設定する "
    ''' <summary>
    ''' A form-level KeyDown sees keys pressed inside child controls only when KeyPreview is on.
    ''' Enter moves focus forward and Shift+Enter moves it backward, stepping into nested containers
    ''' and wrapping at the end.
    ''' </summary>
    Private Sub BaseForm_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If Not (e.KeyCode = Keys.Enter) Then Exit Sub

        'SHIFTキーを押されたらFalse
        Dim selectdown As Boolean = Not (e.Modifiers = Keys.Shift)

        '対象コントロールがDataGridViewなら処理しない


        If ActiveControl.GetType Is GetType(DataGridView_Cust) Then Exit Sub

        'Formのアクティブコントロールから次のコントロールにフォーカスを設定する
        Me.SelectNextControl(ActiveControl, selectdown, True, True, True)
    End Sub
#End Region

#Region " txtBox関連 "
    ''' <summary>
    ''' Walks the help-message dictionary, so it clears only text boxes registered through
    ''' SetCtrMsg. Boxes registered only with setScope_CGS or SetInput are left as they are.
    ''' </summary>
    Protected Sub txtBoxAllClear()
        For Each key As Control In m_helpMsg.Keys

            If TypeOf key Is TextBox Then
                CType(key, TextBox).Clear()
            End If
        Next
    End Sub

    ''' <summary>
    ''' Returns the last visible registered text box with empty text, in dictionary order, or
    ''' Nothing when none is empty. Hidden boxes are skipped, and like txtBoxAllClear it sees only
    ''' boxes registered through SetCtrMsg.
    ''' </summary>
    Protected Function txtBoxNullCheck() As TextBox
        Dim txtBox As TextBox = Nothing
        For Each key As Control In m_helpMsg.Keys

            If TypeOf key Is TextBox Then
                Dim tb As TextBox = CType(key, TextBox)

                If tb.Visible Then
                    ' Under VB string equality vbNullString and "" compare equal, so both tests
                    ' catch the same empty text.
                    If tb.Text = vbNullString OrElse tb.Text = "" Then
                        txtBox = tb
                    End If
                End If
            End If
        Next
        Return txtBox
    End Function
#End Region

#Region " 範囲制限処理 "
    ''' <summary>
    ''' Stores the range and digit settings for the box, derives its keystroke filter from the
    ''' minimum strings, then hooks checkScope to Leave. Calling it twice for one box replaces the
    ''' stored settings but attaches both handlers again, so the checks then run twice.
    ''' </summary>
    Protected Sub setScope_CGS(ByVal txtBox As TextBox, ByVal round_CGS As Integer, ByVal min_CGS As String, ByVal max_CGS As String, Optional ByVal round_SI As Integer = 0, Optional ByVal min_SI As String = Nothing, Optional ByVal max_SI As String = Nothing)
        Dim cgs As INPUT = INPUT.NON
        Dim si As INPUT = INPUT.NON


        Dim sclang As S_SCOPE
        sclang.roundCGS = round_CGS
        sclang.minCGS = min_CGS
        sclang.maxCGS = max_CGS
        sclang.roundSI = round_SI
        sclang.minSI = min_SI
        sclang.maxSI = max_SI

        '範囲のキーにコントロール
        m_Scope_CGS(txtBox) = sclang
        ' The sign and point in the minimum decide what may be typed: min_CGS "-10.5" gives
        ' MINUS_POINT, "-5" gives MINUS, "0.0" gives PLUS_POINT and "0" gives PLUS.
        If InStr(min_CGS, "-") > 0 Then
            If InStr(min_CGS, ".") > 0 Then
                cgs = INPUT.MINUS_POINT
            Else
                cgs = INPUT.MINUS

            End If
        Else
            If InStr(min_CGS, ".") > 0 Then
                cgs = INPUT.PLUS_POINT
            Else
                cgs = INPUT.PLUS
            End If
        End If
        ' A null or empty min_SI leaves si as NON, which makes checkInput use the CGS filter in SI
        ' mode too.
        If Not min_SI = Nothing Then
            If InStr(min_SI, "-") > 0 Then
                If InStr(min_SI, ".") > 0 Then
                    si = INPUT.MINUS_POINT
                Else
                    si = INPUT.MINUS
                End If
            Else
                If InStr(min_SI, ".") > 0 Then
                    si = INPUT.PLUS_POINT
                Else
                    si = INPUT.PLUS
                End If
            End If
        End If
        SetInput(txtBox, cgs, si)

        AddHandler txtBox.Leave, AddressOf checkScope
    End Sub

    ''' <summary>
    ''' 範囲チェック
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub checkScope(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim inputText As String
        Dim chk As Boolean = True
        Dim min As String = ""
        Dim max As String = ""


        inputText = CType(sender, TextBox).Text
        ' Empty text is accepted as it is, and checkScopeEnd is not called.
        If CType(sender, TextBox).Text = "" Then Exit Sub

        Dim inputValue As Double
        ' Text that cannot be parsed is cleared and focus is returned to the box, so the user
        ' cannot leave with it; checkScopeEnd is skipped on this path as well.
        If Not Double.TryParse(inputText, inputValue) Then
            '数字に変換できなければ処理を抜ける
            PLCMessage.S017EndlessT.MSG_InputErr()
            CType(sender, TextBox).Clear()
            CType(sender, TextBox).Focus()
            Exit Sub
        End If

        ' Text such as ".5" parses as a number, so a leading point is rejected by this separate
        ' test.
        If InStr(CType(sender, TextBox).Text, ".") = 1 Then
            '小数点から始まる入力は無視
            PLCMessage.S017EndlessT.MSG_InputErr()
            CType(sender, TextBox).Clear()
            CType(sender, TextBox).Focus()
            Exit Sub
        End If

        ' The entry always exists, because only setScope_CGS attaches this handler, and it stores
        ' the entry first.
        Dim sc As S_SCOPE = m_Scope_CGS(CType(sender, Control))
        '小数点丸め処理
        If m_unit = 1 AndAlso sc.roundSI <> 0 Then
            inputValue = Gslsn08.Sys.MathSn.MyRoundDown(CDec(inputValue), sc.roundSI, False, "")
        Else
            inputValue = Gslsn08.Sys.MathSn.MyRoundDown(CDec(inputValue), sc.roundCGS, False, "")
        End If


        CType(sender, TextBox).Text = inputValue

        '最大最小チェック
        If m_unit = 1 AndAlso Not sc.minSI = Nothing Then
            If inputValue < CDbl(sc.minSI) OrElse
            CDbl(sc.maxSI) < inputValue Then
                chk = False
                min = sc.minSI
                max = sc.maxSI
            End If
        ElseIf inputValue < CDbl(sc.minCGS) OrElse
            CDbl(sc.maxCGS) < inputValue Then
            chk = False
            min = sc.minCGS
            max = sc.maxCGS

        End If
        If chk Then

            ' Builds a fixed-digit format from the digit count chosen above: with roundCGS 2, f
            ' becomes "0.00", so 3.1 is shown as 3.10.
            Dim f As String = "0."
            'fの文字列に小数点以下の桁数分の「0」をつける

            'm_unit=1:国際単位
            If m_unit = 1 AndAlso sc.roundSI <> 0 Then

                For i As Integer = 0 To sc.roundSI - 1
                    f &= "0"
                Next
            Else

                For i As Integer = 0 To sc.roundCGS - 1
                    f &= "0"
                Next
            End If

            CType(sender, TextBox).Text = Format(inputValue, f)
            '範囲外の場合はメッセージを表示し再入力
        Else
            ' Shows the bounds of whichever set was tested, then clears the box and keeps focus in
            ' it.
            Gslsn08.Win.Forms.MessageBoxCust.Show("入力値が範囲外です。" & Environment.NewLine &
                                "【入力可能範囲:" & min & "～" & max & "】",
                                "入力値の規定オーバー", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)


            CType(sender, TextBox).Clear()
            CType(sender, TextBox).Focus()
        End If
        ' Reached for in-range and out-of-range values alike, with ok False when the value was out
        ' of range.
        checkScopeEnd(CType(sender, Control), chk)
    End Sub

    ''' <summary>
    ''' Empty hook: derived forms override it to react after a finished range check.
    ''' </summary>
    Protected Overridable Sub checkScopeEnd(ByVal ctrl As Control, ByVal ok As Boolean)

    End Sub
#End Region

#Region " 入力チェック処理 "
    ''' <summary>
    ''' The default input_SI of PLUS applies when a caller passes only one filter; setScope_CGS
    ''' always passes both. Repeated calls attach the handler again.
    ''' </summary>
    Protected Sub SetInput(ByVal txtBox As TextBox, ByVal input_CGS As INPUT, Optional ByVal input_SI As INPUT = INPUT.PLUS)
        Dim sclang As S_LIMIT
        sclang.CGS = input_CGS
        sclang.SI = input_SI
        m_txtInput(txtBox) = sclang
        AddHandler txtBox.KeyPress, AddressOf checkInput
    End Sub

    Private Sub checkInput(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)

        ' Backspace is always allowed, so entries can be corrected under any filter.
        If e.KeyChar = vbBack Then
            e.Handled = False
            Exit Sub
        End If

        Dim Scope As INPUT
        ' In SI mode the SI filter is used unless it is NON, in which case the CGS filter applies.
        If m_unit = 1 Then
            If Not m_txtInput(sender).SI = INPUT.NON Then
                Scope = m_txtInput(sender).SI
            Else
                Scope = m_txtInput(sender).CGS
            End If
        Else
            Scope = m_txtInput(sender).CGS
        End If

        ' Each character is checked on its own, so position is not enforced: a minus or point may
        ' be typed anywhere and more than once, and checkScope's parse handles the result. NON has
        ' no case, so any key passes.
        Select Case Scope
            Case INPUT.MINUS
                '入力されたキーがマイナスの数値以外の場合は無視
                If InStr("-0123456789", e.KeyChar) = 0 Then
                    e.Handled = True
                End If
            Case INPUT.MINUS_POINT
                '入力されたキーがマイナスの小数以外の場合は無視
                If InStr("-0123456789.", e.KeyChar) = 0 Then
                    e.Handled = True
                End If
            Case INPUT.PLUS
                '入力されたキーがプラスの数値以外の場合は無視
                If InStr("0123456789", e.KeyChar) = 0 Then
                    e.Handled = True
                End If
            Case INPUT.PLUS_POINT
                '入力されたキーがプラスの小数以外の場合は無視
                If InStr("0123456789.", e.KeyChar) = 0 Then
                    e.Handled = True
                End If
        End Select
    End Sub
#End Region

#Region " コントロールフォーカス処理 "
    ''' <summary>
    ''' 要素にマウスカーソルが乗ったとき、もしくは、入力フィールドに入ったときに、注意を促す
    ''' </summary>
    ''' <param name="ctrl"></param>
    ''' <param name="messageCGS"></param>
    ''' <param name="messageSI"></param>
    ''' <remarks>必要な場合はオーバーライドして各画面ごとのメッセージ処理を実装する</remarks>
    Protected Sub SetCtrMsg(ByVal ctrl As Control, ByVal messageCGS As String, Optional ByVal messageSI As String = Nothing)

        Dim sclang As S_MSG
        sclang.CGS = messageCGS
        sclang.SI = messageSI
        'クリック等できるコントロールならマウスカーソルが乗ったとき、それ以外は入力フィールド入力時
        m_helpMsg(ctrl) = sclang
        ' Exact type test: RadioButton and Button controls, not their subclasses, get their
        ' message on mouse hover; every other control gets it when it receives focus.
        If ctrl.GetType Is GetType(RadioButton) OrElse ctrl.GetType Is GetType(Button) Then
            AddHandler ctrl.MouseEnter, AddressOf sendMsg
        Else
            AddHandler ctrl.Enter, AddressOf sendMsg
        End If
    End Sub

    Private Sub sendMsg(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim message As String
        Dim sc As New S_SCOPE
        ' Uses the SI message when UNIT is 1 and one was given; otherwise the default message.
        If Me.UNIT = 1 Then
            If Not m_helpMsg(sender).SI = Nothing Then
                message = m_helpMsg(sender).SI
            Else
                message = m_helpMsg(sender).CGS
            End If
        Else
            message = m_helpMsg(sender).CGS
        End If


        ' For boxes also registered with setScope_CGS, placeholders are filled from the active
        ' range: "Range $MIN$ to $MAX$" with minCGS "0" and maxCGS "100" becomes "Range 0 to 100".
        If m_Scope_CGS.TryGetValue(sender, sc) Then
            If (m_unit = 1 AndAlso Not sc.minSI = Nothing) Then
                message = Replace(message, "$MAX$", sc.maxSI)
                message = Replace(message, "$MIN$", sc.minSI)
            Else
                message = Replace(message, "$MAX$", sc.maxCGS)
                message = Replace(message, "$MIN$", sc.minCGS)
            End If
        End If

        ' Empty or missing messages are not passed on.
        If Not message = Nothing Then
            helpMsg(message)

        End If


    End Sub

    ''' <summary>
    ''' Empty hook: derived forms override it to display the message.
    ''' </summary>
    Protected Overridable Sub helpMsg(ByVal message As String)

    End Sub

#End Region

End Class
