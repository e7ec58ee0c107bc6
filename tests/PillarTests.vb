Imports System.IO
Imports System.Runtime.Serialization.Formatters.Binary
Imports DoubleEndlessMethodCarrierSakudou
Imports Xunit

''' <summary>
''' 支柱の荷重及び強度検討: 計算ファイルの一覧 (FrmShityuSasnsyo) から入力・計算・結果・保存と開くまで。
''' メインメニューの代わりに空のフォームを一覧の親にする。
''' </summary>
Public Class PillarTests
    Implements IDisposable

    ''' <summary>
    ''' Each instance gets its own temp folder, and xUnit builds a new instance for every test. The
    ''' .cal and .calk files and the DataDirectory setting therefore never carry over between tests,
    ''' and Dispose deletes the folder recursively.
    ''' </summary>
    Private ReadOnly _dir As String = Path.Combine(Path.GetTempPath(), "pillar" & Guid.NewGuid().ToString("N"))
    Private ReadOnly _menu As New Form
    Private ReadOnly _sansyo As New FrmShityuSasnsyo

    ''' <summary>
    ''' The order matters. The folder must exist and DataDirectory must point at it before the .cal
    ''' files are written. Both files must exist before the folder is scanned, so the list already
    ''' holds the valid and the broken entry when it is shown.
    ''' </summary>
    Public Sub New()
        Directory.CreateDirectory(_dir)
        ' マスターデータは初期データから作り直したものを使う
        AppDomain.CurrentDomain.SetData("DataDirectory", _dir)
        MakeCal()
        ' Plain text with a .cal extension cannot be read back as a serialized DataSet. The first
        ' test expects the list to show it with the broken-file message in place of a 索道名.
        File.WriteAllText(Path.Combine(_dir, "壊れ.cal"), "壊れたファイル")
        _menu.Show()
        Dim n As Integer
        ' The folder scan's result and n feed SakudouNameShow. It fills the fileView grid that the
        ' tests read, with the file name in column 0 and the 索道名 or the error text in column 1.
        _sansyo.SakudouNameShow(_sansyo.GetInsideFolderFilePass(_dir, n), n)
        _sansyo.Show(_menu)
        ' Shown and layout handlers run from queued messages, so they are processed here before
        ' any test touches a control.
        Pump()
    End Sub

    ''' <summary>
    ''' The input form is held in the module-level ModCommonSengen.FrmShitsuInput and outlives this
    ''' instance. It is disposed and set to Nothing first, so the next test's OpenInput and the null
    ''' check in 壊れたファイルの選択は断る never see a form left from an earlier test.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        If ModCommonSengen.FrmShitsuInput IsNot Nothing Then ModCommonSengen.FrmShitsuInput.Dispose()
        ModCommonSengen.FrmShitsuInput = Nothing
        _sansyo.Dispose()
        _menu.Dispose()
        AppDomain.CurrentDomain.SetData("DataDirectory", Nothing)
        Directory.Delete(_dir, True)
    End Sub

    ''' <summary>ワイヤ及び離隔検討の計算ファイル (.cal): 支柱の計算が読む表と列 (行 0 が CGS、行 1 が SI)</summary>
    Private Sub MakeCal()
        ' Row 0 holds CGS values and row 1 holds the same quantities in SI, multiplied by
        ' 0.00980665. For example, WS1 305 kgf becomes 2.991 kN, HCHUTMAX 1800 becomes 17.652 and
        ' W1M 1 becomes 0.0098. HSCHU, L3 and ARUFA1 carry no unit and are equal in both rows.
        Dim ds As New DataSet
        Dim t = ds.Tables.Add("索道名") : t.Columns.Add("索道名") : t.Rows.Add("試験索道")
        t = ds.Tables.Add("計算結果データ")
        ' Every column is typed Decimal, so the values come back as Decimal after deserialization
        ' rather than as strings.
        For Each c In "WS1 PCHU HSCHU W1M L3 ARUFA1 TMAX0 OTT THMAX HCHUTMAX W23N".Split(" "c)
            t.Columns.Add(c, GetType(Decimal))
        Next
        t.Rows.Add(305D, 500D, 0.06D, 1D, 300D, 0.1745D, 815D, 300D, 400D, 1800D, 0.6D)
        t.Rows.Add(2.991D, 4.903D, 0.06D, 0.0098D, 300D, 0.1745D, 7.993D, 2.942D, 3.923D, 17.652D, 0.00588D)
        t = ds.Tables.Add("設計条件データ") : t.Columns.Add("S", GetType(Decimal)) : t.Rows.Add(0.05D) : t.Rows.Add(0.05D)
        t = ds.Tables.Add("入力ワイヤデータ")
        For Each c In "径 計算断面積 弾性係数_SI 弾性係数_CGS 単位重量_SI 単位重量_CGS".Split(" "c)
            t.Columns.Add(c, GetType(Decimal))
        Next
        ' Each row is one wire by 径 (16, 10 and 12 mm). Its SI unit weight is the CGS weight times
        ' 0.0098, for example 0.36 × 0.0098 = 0.003528, stored as 0.00353.
        t.Rows.Add(16D, 104D, 98.0665D, 10000D, 0.0098D, 1D)
        t.Rows.Add(10D, 39D, 98.0665D, 10000D, 0.00353D, 0.36D)
        t.Rows.Add(12D, 56D, 98.0665D, 10000D, 0.0052D, 0.53D)
        ' The .cal file is nothing but the binary-serialized DataSet. The list takes the 試験索道 name
        ' in column 1 from its 索道名 table.
        Using f As New FileStream(Path.Combine(_dir, "試験.cal"), FileMode.Create)
            Call New BinaryFormatter().Serialize(f, ds)
        End Using
    End Sub

    ''' <summary>
    ''' Busy-waits for ms milliseconds (200 by default), processing the message queue every 10 ms.
    ''' Focus changes, Validating handlers and modeless forms only take effect once their messages
    ''' are processed.
    ''' </summary>
    Private Shared Sub Pump(Optional ms As Integer = 200)
        Dim sw = Diagnostics.Stopwatch.StartNew()
        While sw.ElapsedMilliseconds < ms
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        End While
    End Sub

    ''' <summary>
    ''' Finds the control by name at any depth and casts the first match. If no control has that
    ''' name, indexing the empty array throws IndexOutOfRangeException.
    ''' </summary>
    Private Shared Function Ctl(Of T As Control)(f As Control, name As String) As T
        Return CType(f.Controls.Find(name, True)(0), T)
    End Function

    Private Shared Sub Click(f As Control, name As String)
        Ctl(Of Button)(f, name).PerformClick()
    End Sub

    Private Shared Sub Menu(f As Form, name As String)
        MenuItem(f, name).PerformClick()
    End Sub

    ''' <summary>
    ''' Only second-level items are searched: the drop-down items of each top-level entry in the
    ''' MenuStrip named msp. A top-level item's own name never matches, and First throws when
    ''' nothing matches.
    ''' </summary>
    Private Shared Function MenuItem(f As Form, name As String) As ToolStripMenuItem
        Return Ctl(Of MenuStrip)(f, "msp").Items.Cast(Of ToolStripMenuItem) _
            .SelectMany(Function(m) m.DropDownItems.OfType(Of ToolStripMenuItem)()).First(Function(m) m.Name = name)
    End Function

    ''' <summary>キーを押す (KeyPreview のフォームが先に受ける)</summary>
    Private Shared Sub Press(f As Form, key As Keys)
        ' Control.OnKeyDown is protected, so it is called through reflection on the form itself.
        ' Only the form's KeyDown handling runs; the focused control gets no key event. The Pump
        ' lets the resulting focus move settle.
        GetType(Control).GetMethod("OnKeyDown", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f, {New KeyEventArgs(key)})
        Pump()
    End Sub

    ''' <summary>"名前=値" の組で入力する (コンボは番号か一覧の表示)</summary>
    Private Shared Sub Enter(f As Form, ParamArray items() As String)
        ' Each item is split at "=" into a control name and a value. An empty value, as in
        ' "txtLongSpanLength=", sets the text to "".
        For Each it In items
            Dim kv = it.Split("="c)
            Dim c = f.Controls.Find(kv(0), True)(0)
            Dim cmb = TryCast(c, ComboBox)
            If cmb Is Nothing Then
                c.Text = kv(1)
            Else
                ' A numeric value is used as the index, so "cmbShityuSyubetsu=2" selects entry 2.
                ' Any other value is matched against the display text exactly. An unmatched text
                ' gives -1, which leaves the combo with no selection.
                cmb.SelectedIndex = If(IsNumeric(kv(1)), CInt(kv(1)), cmb.FindStringExact(kv(1)))
            End If
        Next
    End Sub

    ''' <summary>
    ''' Base pillar inputs shared by most tests. Type 0 is the A型 pillar: the A型 angle field is
    ''' enabled for it, and the NT-tower calculation with these inputs returns
    ''' FrmShityuuKyoudoResultA.
    ''' </summary>
    Private Shared ReadOnly APillar() As String = {"txtSuiheiKakudo=10", "txtShortSpanLength=300.0", "txtLongSpanLength=300.0",
        "txtShortShijitenSa=10.0", "txtLongShijitenSa=20.0", "txtShityuNo=1", "cmbShityuSyubetsu=0"}
    ''' <summary>
    ''' These fields only matter once ckbNtTowerKyoudKentou is checked, so the tests always check it
    ''' before entering these values.
    ''' </summary>
    Private Shared ReadOnly NtTower() As String = {"txtShityuuHeight=10.0", "txtJyuhuuMenseki=0.200", "txtYokoJyuhuuMenseki=0.200",
        "txtSGWindPress=20", "txtBFWindPress=240", "txtShijikiWeight=50", "txtShisenAnzenritsu=3.5"}
    ''' <summary>
    ''' Switches to type 1 (門型) and picks the combo entries by display text. These strings must
    ''' match the lists character for character, or Enter leaves the combo unselected.
    ''' </summary>
    Private Shared ReadOnly MonPillar() As String = {"cmbShityuSyubetsu=1", "cmbShityuuType=NT-40（主材 L-65×65×6）", "txtKasagiLength=300", "cmbKasagi=H-125×125×6.5×9（SS400）",
        "txtKasagiShijitenLength=200", "txtShijikiSetPoint=60", "cmbShisenVertical=5：6×24 C種 18[mm]", "cmbShisenHorizontal=4：6×19 B種 16[mm]",
        "txtShisenSetKakudoVertical=45.0", "txtShisenSetKakudoHorizontal=45.0", "cmbShisenHorMonShisenJyousuu=1"}

    ''' <summary>一覧で試験索道のファイルを選び、選択で入力画面を開く</summary>
    Private Function OpenInput() As FrmShityuuInput
        ' The row is picked by its 索道名 in column 1 so the broken file is never chosen. After 参照,
        ' the form the application stored in ModCommonSengen.FrmShitsuInput is returned; that
        ' value stays Nothing when loading fails.
        Dim grid = Ctl(Of DataGridView)(_sansyo, "fileView")
        grid.CurrentCell = grid.Rows.Cast(Of DataGridViewRow).First(Function(r) CStr(r.Cells(1).Value) = "試験索道").Cells(0)
        Click(_sansyo, "btnSansyo")
        Pump()
        Return ModCommonSengen.FrmShitsuInput
    End Function

    ''' <summary>計算し、開いた結果画面のラベルを CGS と SI で読んで前へで閉じる</summary>
    Private Shared Function Calc(inp As Form, ByRef result As Form) As Dictionary(Of String, String)
        ' The result form appears during the btnCalc click. Its labels are therefore read inside
        ' the callback given to Fill, which must be set before the click. The callback receives
        ' the form that opened.
        Dim texts As New Dictionary(Of String, String)
        Dim shown As Form = Nothing
        Using a As New Answer("前へ")
            a.Fill = Sub(f)
                         shown = f
                         ' Checking each unit radio re-renders the labels, and every label is
                         ' captured under a key carrying the unit prefix. For example,
                         ' "rdoCgs".Substring(3) gives the key "Cgs:lblSagyouSuityokuKajyu".
                         For Each unit In {"rdoCgs", "rdoSi"}
                             Ctl(Of RadioButton)(f, unit).Checked = True
                             For Each l In All(f).OfType(Of Label)()
                                 texts(unit.Substring(3) & ":" & l.Name) = l.Text
                             Next
                         Next
                         ' Records whether printing is allowed. The 門型 test expects "False" when
                         ' any check on the result form reads Not OK.
                         texts("print") = Ctl(Of Button)(f, "btnPrint").Enabled.ToString()
                     End Sub
            Click(inp, "btnCalc")
        End Using
        ' If no result form opened, result stays Nothing and the dictionary is empty.
        result = shown
        Return texts
    End Function

    ''' <summary>
    ''' Lazily yields every descendant, depth first, each parent before its children. The control
    ''' passed in is not included.
    ''' </summary>
    Private Shared Function All(c As Control) As IEnumerable(Of Control)
        Return c.Controls.Cast(Of Control).SelectMany(Function(x) {x}.Concat(All(x)))
    End Function

    <Fact>
    Public Sub 一覧は計算ファイルを並べ選択で入力画面を開く()
        Dim grid = Ctl(Of DataGridView)(_sansyo, "fileView")
        Dim names = grid.Rows.Cast(Of DataGridViewRow).Select(Function(r) r.Cells(0).Value & ":" & r.Cells(1).Value).ToList()
        Assert.Contains("試験.cal:試験索道", names)
        Assert.Contains("壊れ.cal:ファイルが壊れています。", names)

        ' Both finish flags are set before the file is opened, so the asserts below can show that
        ' opening a calculation file resets them.
        modPrintFin.PINF_setCalcFin(modPrintFin.calcType.SHITU, True)
        modPrintFin.PINF_setCalcFin(modPrintFin.calcType.SHITUKYOUDO, True)
        Dim inp = OpenInput()
        Assert.Equal("試験.cal", Ctl(Of Label)(_sansyo, "lblFile").Text)
        Assert.True(inp.Visible)
        Assert.False(_sansyo.Visible)
        Assert.Equal("試験索道", Ctl(Of Label)(inp, "lblSakudouName").Text)
        Assert.False(modPrintFin.PINF_getCalcFin(modPrintFin.calcType.SHITU))
        Assert.False(modPrintFin.PINF_getCalcFin(modPrintFin.calcType.SHITUKYOUDO))

        Click(inp, "btnGoBackToPreForm")
        Assert.True(_sansyo.Visible)
        ' Two No answers are given. The first answers the メインメニューへ prompt from btnMenu and the
        ' second the プログラムの終了 prompt from Close. Declining both keeps the list on screen.
        Using a As New Answer(DialogResult.No, DialogResult.No)
            Click(_sansyo, "btnMenu")
            _sansyo.Close()
            Pump()
            Assert.Equal({"メインメニューへ", "プログラムの終了"}, a.Seen.Select(Function(s) s.Split(":"c)(0)))
        End Using
        Assert.True(_sansyo.Visible)
        ' Unlike btnMenu, btnPre hides the list without asking anything.
        Click(_sansyo, "btnPre")
        Assert.False(_sansyo.Visible)
    End Sub

    <Fact>
    Public Sub 壊れたファイルの選択は断る()
        Dim grid = Ctl(Of DataGridView)(_sansyo, "fileView")
        ' The broken row is found by file name, because its column 1 holds the error message, not
        ' a 索道名.
        grid.CurrentCell = grid.Rows.Cast(Of DataGridViewRow).First(Function(r) CStr(r.Cells(0).Value) = "壊れ.cal").Cells(0)
        Using a As New Answer(DialogResult.OK)
            Click(_sansyo, "btnSansyo")
            Assert.StartsWith("読込み失敗", a.Seen.Single())
        End Using
        Assert.Null(ModCommonSengen.FrmShitsuInput)
        Assert.True(_sansyo.Visible)
    End Sub
    <Fact>
    Public Sub 入力画面は一覧に笠木とNTタワーとワイヤを並べヘルプとEnterで案内する()
        Dim inp = OpenInput()
        ' GetItemText returns the text as the combo displays it, so this checks the label of the
        ' second entry.
        Assert.Equal("H-125×125×6.5×9（SS400）", Ctl(Of ComboBox)(inp, "cmbKasagi").GetItemText(Ctl(Of ComboBox)(inp, "cmbKasagi").Items(1)))
        Assert.Equal(3, Ctl(Of ComboBox)(inp, "cmbShityuuType").Items.Count)
        Assert.Equal("2：6×19 A種 12[mm]", Ctl(Of ComboBox)(inp, "cmbShisenVertical").Text)

        ' The form is activated and the field focused, then messages are pumped. The field's focus
        ' handler then writes that field's help into rtxtMessage.
        inp.Activate()
        Ctl(Of TextBox)(inp, "txtShortSpanLength").Focus()
        Pump()
        Assert.Contains("<<短径間側径間長>>", Ctl(Of RichTextBox)(inp, "rtxtMessage").Text)
        ' Enter moves focus to the next input in the form's order, and Shift+Enter moves back to
        ' the previous one.
        Press(inp, Keys.Enter)
        Assert.Equal("txtShortShijitenSa", inp.ActiveControl.Name)
        Assert.Contains("<<短径間側支持点高低差>>", Ctl(Of RichTextBox)(inp, "rtxtMessage").Text)
        Press(inp, Keys.Enter Or Keys.Shift)
        Assert.Equal("txtShortSpanLength", inp.ActiveControl.Name)

        ' A型: 笠木は使わず、NTタワーの枠はチェックで有効になる
        Assert.False(Ctl(Of GroupBox)(inp, "gpbKasagiCondition").Enabled)
        ' Even for A型, the wire-condition group stays disabled until the NT-tower check is on.
        Assert.False(Ctl(Of GroupBox)(inp, "gpbShisenCondition").Enabled)
        Ctl(Of CheckBox)(inp, "ckbNtTowerKyoudKentou").Checked = True
        Assert.True(Ctl(Of GroupBox)(inp, "gpbShisenCondition").Enabled)
        Assert.True(Ctl(Of TextBox)(inp, "txtAShityuuKakudo").Enabled)
        Assert.False(Ctl(Of Button)(inp, "btnMonShisenSankouzuOpen").Enabled)
        ' Type 2 is the 両端柱 type, as the 0.1 message in a later test shows. It enables the 笠木
        ' group and the 門型 wire figure and disables the A型 angle and the vertical wire angle.
        Enter(inp, "cmbShityuSyubetsu=2")
        Assert.True(Ctl(Of GroupBox)(inp, "gpbKasagiCondition").Enabled)
        Assert.False(Ctl(Of TextBox)(inp, "txtAShityuuKakudo").Enabled)
        Assert.False(Ctl(Of TextBox)(inp, "txtShisenSetKakudoVertical").Enabled)
        Assert.True(Ctl(Of Button)(inp, "btnMonShisenSankouzuOpen").Enabled)
        ' Unchecking disables the 笠木 group again while type 2 is still selected, so the check box
        ' takes precedence over the pillar type.
        Ctl(Of CheckBox)(inp, "ckbNtTowerKyoudKentou").Checked = False
        Assert.False(Ctl(Of GroupBox)(inp, "gpbKasagiCondition").Enabled)
    End Sub

    <Fact>
    Public Sub 入力欄を離れると範囲を調べ桁を切り捨てる()
        Dim inp = OpenInput()
        inp.Activate()
        Dim span = Ctl(Of TextBox)(inp, "txtShortSpanLength"), kakudo = Ctl(Of TextBox)(inp, "txtSuiheiKakudo")
        ' Focus is moved away so the span field's leave check runs. 123.456 becomes 123.4, which
        ' shows the extra digits are cut off, not rounded (rounding would give 123.5).
        span.Focus() : span.Text = "123.456"
        kakudo.Focus()
        Pump()
        Assert.Equal("123.4", span.Text)
        ' 範囲外の値も、数値として読めない入力も、範囲を示して消す
        For Each bad In {"95", "-"}
            ' Focus moves away from the angle inside the Answer so its check runs. "95" is out of
            ' range and "-" cannot be read as a number, yet both get the same 0～90 message, and
            ' the field is emptied.
            kakudo.Focus() : kakudo.Text = bad
            Using a As New Answer(DialogResult.OK)
                span.Focus()
                Pump()
                Assert.Contains("【入力可能範囲:0～90】", a.Seen.Single())
            End Using
            Assert.Equal("", kakudo.Text)
        Next
    End Sub

    <Fact>
    Public Sub 単位は確かめてから切り替える()
        Dim inp = OpenInput()
        Enter(inp, "txtSGWindPress=20")
        ' The first switch, through rdoSi, is answered No: CGS stays checked and 20 is kept. The
        ' second, through the menu, is answered Yes: the units change, the inputs are cleared and
        ' the menu now offers the way back.
        Using a As New Answer(DialogResult.No, DialogResult.Yes)
            Ctl(Of RadioButton)(inp, "rdoSi").PerformClick()
            Assert.True(Ctl(Of RadioButton)(inp, "rdoCgs").Checked)
            Assert.Equal("20", Ctl(Of TextBox)(inp, "txtSGWindPress").Text)
            Menu(inp, "tsmTaniTrans")
            Assert.Equal({"単位切替", "単位切替"}, a.Seen.Select(Function(s) s.Split(":"c)(0)))
        End Using
        Assert.True(Ctl(Of RadioButton)(inp, "rdoSi").Checked)
        Assert.Equal("[ kN/m²]", Ctl(Of Label)(inp, "lblSGWindPressTani").Text)
        Assert.Equal("", Ctl(Of TextBox)(inp, "txtSGWindPress").Text)
        Assert.Equal("CGS単位系 [ kgf ]に切替", MenuItem(inp, "tsmTaniTrans").Text)
    End Sub

    <Fact>
    Public Sub 編集メニューで全消去と切り取り貼り付けができる()
        Dim inp = OpenInput()
        Enter(inp, APillar)
        inp.Activate()
        Dim kakudo = Ctl(Of TextBox)(inp, "txtSuiheiKakudo"), no = Ctl(Of TextBox)(inp, "txtShityuNo")
        ' SelectAll and a pump put focus and the selection on the angle field, so the edit menu
        ' acts on it. Cutting "10" empties the field.
        kakudo.Focus() : kakudo.SelectAll() : Pump()
        Menu(inp, "tsmStrCut")
        Assert.Equal("", kakudo.Text)
        no.Focus() : no.SelectAll() : Pump()
        ' Pasting over the selected "1" in the pillar number field replaces it with the cut "10".
        Menu(inp, "tsmStrPaste")
        Assert.Equal("10", no.Text)
        no.SelectAll()
        Menu(inp, "tsmStrCopy")
        kakudo.Focus() : Pump()
        Menu(inp, "tsmStrPaste")
        Assert.Equal("10", kakudo.Text)
        ' 全消去 asks for confirmation first. After Yes, every field is emptied, including ones the
        ' test never focused.
        Using a As New Answer(DialogResult.Yes)
            Menu(inp, "tsmAllInputClear")
        End Using
        Assert.Equal("", kakudo.Text)
        Assert.Equal("", Ctl(Of TextBox)(inp, "txtLongSpanLength").Text)
    End Sub
    <Fact>
    Public Sub A型柱はNTタワーの強度検討まで計算して結果を出す()
        Dim inp = OpenInput()
        Enter(inp, APillar)
        Ctl(Of CheckBox)(inp, "ckbNtTowerKyoudKentou").Checked = True
        Enter(inp, NtTower)
        ' Later entries override earlier ones, so the height of 8.0 replaces NtTower's 10.0, and
        ' the A型 angle, absent from both arrays, is supplied here.
        Enter(inp, "txtAShityuuKakudo=26", "txtShityuuHeight=8.0")
        Dim result As Form = Nothing
        Dim r = Calc(inp, result)
        Assert.IsType(Of FrmShityuuKyoudoResultA)(result)
        ' 期待値は計算式を別に手で追ったもの (入力の風圧 20・240 kgf/m² は SI で 0.196・2.35 kN/m²)
        Assert.Equal({"1296.95", "77.39", "901.77", "1573.64", "3821.53"}, {"lblSagyouSuityokuKajyu", "lblSagyouSuiheiTateKajyu",
                     "lblSagyouSuiheiYokoKajyu", "lblBouhuSuityokuKajyu", "lblBouhuSuiheiYokoKajyu"}.Select(Function(n) r("Cgs:" & n)))
        ' 1296.95 kgf reappears as 12.72 kN, since 1296.95 × 0.00980665 ≈ 12.719. Likewise 292.8
        ' kgf/cm² × 0.0980665 ≈ 28.71 N/mm².
        Assert.Equal("71.72", r("Cgs:lblShisenVerHasseiAnritsu"))
        Assert.Equal("292.8 [kgf/cm²]", r("Cgs:lblShityuuAssyukuOuryokuSG"))
        Assert.Equal("1295.4 [kgf/cm²]", r("Cgs:lblShityuuAssyukuOuryokuBF"))
        Assert.Equal("12.72", r("Si:lblSagyouSuityokuKajyu"))
        Assert.Equal("28.71 [N/mm²]", r("Si:lblShityuuAssyukuOuryokuSG"))
        Assert.Equal("126.35 [N/mm²]", r("Si:lblShityuuAssyukuOuryokuBF"))
        ' Printing is enabled, both finish flags are set, and the input form remains visible
        ' behind the closed result form.
        Assert.Equal("True", r("print"))
        Assert.True(modPrintFin.PINF_getCalcFin(modPrintFin.calcType.SHITU) And modPrintFin.PINF_getCalcFin(modPrintFin.calcType.SHITUKYOUDO))
        Assert.True(inp.Visible)
    End Sub

    <Fact>
    Public Sub 門型柱はNTタワーの強度検討まで計算して結果を出す()
        Dim inp = OpenInput()
        Enter(inp, APillar)
        Ctl(Of CheckBox)(inp, "ckbNtTowerKyoudKentou").Checked = True
        Enter(inp, NtTower)
        Enter(inp, MonPillar)
        ' Raising the required wire safety factor from 3.5 to 6.0 is what leaves the BF horizontal
        ' wire's 5.01 marked Not OK below.
        Enter(inp, "txtShisenAnzenritsu=6.0")
        Dim result As Form = Nothing
        Dim r = Calc(inp, result)
        Assert.IsType(Of FrmShityuuKyoudoResultMon)(result)
        Assert.Equal("H-125×125×6.5×9（SS400）", r("Cgs:lblKasagi"))
        Assert.Equal("168.81", r("Cgs:lblSagyouSuiheiTateKajyu"))
        Assert.Equal("30.5 [kgf/cm²]", r("Cgs:lblKasagiHasseiSendanOuryoku"))
        Assert.Equal("1339.3 [kgf/cm²]", r("Cgs:lblKasagiHasseiAssyukuOuryoku"))
        Assert.EndsWith("～ OK", r("Cgs:lblKasagiAssyukuOuryokuResult"))
        Assert.Equal({"86.59", "11.44", "5.01"}, {r("Cgs:lblShisenVerHasseiAnritsu"), r("Cgs:lblShisenHorHasseiAnritsuSG"), r("Cgs:lblShisenHorHasseiAnritsuBF")})
        Assert.EndsWith("Not OK", r("Cgs:lblShisenHorResultBF"))
        Assert.Equal({"99.0 [kgf/cm²]", "351.3 [kgf/cm²]"}, {r("Cgs:lblShityuuAssyukuOuryokuSG"), r("Cgs:lblShityuuAssyukuOuryokuBF")})
        ' 30.5 kgf/cm² × 0.0980665 ≈ 2.99 N/mm², the SI reading of the same 笠木 shear stress.
        Assert.Equal({"2.99 [N/mm²]", "131.30 [N/mm²]"}, {r("Si:lblKasagiHasseiSendanOuryoku"), r("Si:lblKasagiHasseiAssyukuOuryoku")})
        Assert.Equal("34.31 [N/mm²]", r("Si:lblShityuuAssyukuOuryokuBF"))
        ' 一つでも Not OK なら印刷させない
        Assert.Equal("False", r("print"))
    End Sub

    <Fact>
    Public Sub 荷重だけの結果画面から保存と印刷に進み前へで閉じる()
        Dim inp = OpenInput()
        Enter(inp, APillar)
        Dim result As Form = Nothing
        Dim r = Calc(inp, result)
        ' With the NT-tower check off, only the load result form opens, and the strength finish
        ' flag stays False.
        Assert.IsType(Of FrmShityuuKajyuuResult)(result)
        Assert.Equal({"1296.95", "12.72"}, {r("Cgs:lblSagyouSuityokuKajyu"), r("Si:lblSagyouSuityokuKajyu")})
        Assert.False(modPrintFin.PINF_getCalcFin(modPrintFin.calcType.SHITUKYOUDO))

        ' A second result form is built directly and owned by the input form, so its buttons can
        ' be clicked outside the calculation flow.
        Dim f As New FrmShityuuKajyuuResult(True)
        f.Show(inp)
        ' One answer per button, in click order. The note dialog is cancelled, 一括印刷 gets "キャンセル",
        ' the save dialog is cancelled, and the main-menu prompt gets No, which keeps
        ' IsGoBackToMainMenu False.
        Using a As New Answer(DialogResult.Cancel, "キャンセル", DialogResult.Cancel, DialogResult.No)
            For Each b In {"btnPrint", "btnAllPrint", "btnFileSave", "btnGoBackToMainmenu"}
                Click(f, b)
            Next
            Assert.Equal({"注釈の入力", "一括印刷", "保存先のファイルを選択してください", "メインメニューへ"}, a.Seen.Select(Function(x) x.Split(":"c)(0)))
        End Using
        Assert.False(f.IsGoBackToMainMenu)
        ' 前へ closes the form, and closing a form shown modelessly disposes it.
        Click(f, "btnPre")
        Assert.True(f.IsDisposed)
    End Sub

    ''' <summary>ファイルの選択ダイアログ (Mono) のファイル名欄に順に書く</summary>
    Private Shared Function FileName(ParamArray paths() As String) As Action(Of Form)
        ' Each file dialog takes the next path from the queue. Forms of any other type, such as
        ' message boxes, are skipped, so the paths match the dialogs in the order they appear.
        Dim q As New Queue(Of String)(paths)
        Return Sub(f)
                   If f.GetType().Name <> "DialogForm" Then Return
                   ' 前回の場所 (Mono の設定に残る) が消えていることもあるので、まず「Personal」(ホーム) へ移る
                   Dim personal = All(f).First(Function(c) c.Text = "Personal")
                   GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(personal, {EventArgs.Empty})
                   ' The file-name box is the dialog's only editable (DropDown) combo; the path
                   ' typed there is used when the Answer confirms.
                   f.Controls.OfType(Of ComboBox)().First(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown).Text = q.Dequeue()
               End Sub
    End Function

    ''' <summary>画面の入力 (テキスト、コンボの表示と選択、チェック)</summary>
    Private Shared Function Inputs(f As Control) As List(Of String)
        ' Builds one entry per input in control-tree order: name=text, plus #index for combos and
        ' #checked for check boxes. Comparing two snapshots therefore checks every value and
        ' selection at once.
        Return All(f).Where(Function(c) TypeOf c Is TextBox OrElse TypeOf c Is CheckBox OrElse TypeOf c Is ComboBox) _
            .Select(Function(c) c.Name & "=" & c.Text & If(TypeOf c Is ComboBox, "#" & CType(c, ComboBox).SelectedIndex, "") &
                        If(TypeOf c Is CheckBox, "#" & CType(c, CheckBox).Checked, "")).ToList()
    End Function

    <Fact>
    Public Sub 保存したcalkを開くと同じ入力と一覧の選択に戻る()
        Dim inp = OpenInput()
        Enter(inp, APillar)
        Ctl(Of CheckBox)(inp, "ckbNtTowerKyoudKentou").Checked = True
        Enter(inp, NtTower)
        Enter(inp, MonPillar)
        Dim saved = Inputs(inp)
        Dim file = Path.Combine(_dir, "門型.calk")
        Using a As New Answer("Save", DialogResult.OK)
            a.Fill = FileName(file)
            Click(inp, "btnFileSave")
            ' Seen(0) is the file dialog itself; Seen(1) is the message shown once the save
            ' succeeds.
            Assert.StartsWith("保存完了", a.Seen(1))
        End Using
        Using a As New Answer(DialogResult.Yes)
            Menu(inp, "tsmAllInputClear")
        End Using
        ' The clear must actually change the snapshot; otherwise the equality after opening would
        ' prove nothing.
        Assert.NotEqual(saved, Inputs(inp))
        Using a As New Answer("Open", DialogResult.OK)
            a.Fill = FileName(file)
            Click(inp, "btnFileOpen")
            Assert.StartsWith("読込み完了", a.Seen(1))
        End Using
        Assert.Equal(saved, Inputs(inp))
    End Sub

    <Fact>
    Public Sub 壊れたcalkや別の種類のファイルは開かない()
        Dim inp = OpenInput()
        Enter(inp, APillar)
        ' One .calk is plain text. The other is a real wire .cal given the .calk extension, which
        ' reads as a DataSet but not as this screen's file.
        File.WriteAllText(Path.Combine(_dir, "壊れ.calk"), "壊れたファイル")
        File.Copy(Path.Combine(_dir, "試験.cal"), Path.Combine(_dir, "別.calk"))
        Using a As New Answer("Open", DialogResult.OK, "Open", DialogResult.OK)
            a.Fill = FileName(Path.Combine(_dir, "壊れ.calk"), Path.Combine(_dir, "別.calk"))
            Click(inp, "btnFileOpen")
            Click(inp, "btnFileOpen")
            ' Each open shows a file dialog and then a message, so the messages are Seen(1) and
            ' Seen(3).
            Assert.Contains("ファイルが壊れているため開けません。", a.Seen(1))
            Assert.Contains("「ダブルエンドレス支柱の荷重及び強度検討」のファイルではありません", a.Seen(3))
        End Using
        ' Both failed opens leave the inputs as they were, so 300.0 from APillar is still there.
        Assert.Equal("300.0", Ctl(Of TextBox)(inp, "txtLongSpanLength").Text)
    End Sub

    <Fact>
    Public Sub 参考図は一枚ずつ親の中央に開き前へで閉じる()
        Dim inp = OpenInput()
        Ctl(Of CheckBox)(inp, "ckbNtTowerKyoudKentou").Checked = True
        Click(inp, "btnAShityuuSankouzuOpen")
        ' The second click on the same figure button adds no second window; only one figure of
        ' each kind is expected below.
        Click(inp, "btnAShityuuSankouzuOpen")
        Enter(inp, "cmbShityuSyubetsu=1")
        Click(inp, "btnKasagiSankouzuOpen")
        Click(inp, "btnMonShisenSankouzuOpen")
        Click(inp, "btnMonShisenSankouzuOpen")
        Pump()
        Dim figs = Application.OpenForms.Cast(Of Form).Where(Function(f) f.Owner Is inp).ToList()
        Assert.Equal({"FrmAShityuuSankouzu", "FrmKasagiSankouzu", "FrmShisenSankouzu"}, figs.Select(Function(f) f.GetType().Name))
        For Each f In figs
            ' Each figure's centre must lie within one pixel of the owner's, which allows for the
            ' integer halving of odd widths and heights.
            Assert.InRange(f.Left + f.Width \ 2 - (inp.Left + inp.Width \ 2), -1, 1)
            Assert.InRange(f.Top + f.Height \ 2 - (inp.Top + inp.Height \ 2), -1, 1)
        Next
        ' Leaving the input form disposes every figure it owns.
        Click(inp, "btnGoBackToPreForm")
        Assert.All(figs, Sub(f) Assert.True(f.IsDisposed))
    End Sub

    <Fact>
    Public Sub ヘルプからバージョン情報を開く()
        Dim inp = OpenInput()
        Using a As New Answer(DialogResult.OK)
            Menu(inp, "tsmVersion")
            Assert.StartsWith("バージョン情報", a.Seen.Single())
        End Using
    End Sub

    <Fact>
    Public Sub 未入力の項目は項目名を示して計算しない()
        Dim inp = OpenInput()
        Enter(inp, APillar)
        ' The long span is emptied after APillar. The A型 angle is never given, so two different
        ' fields are missing in turn.
        Enter(inp, "txtLongSpanLength=")
        Ctl(Of CheckBox)(inp, "ckbNtTowerKyoudKentou").Checked = True
        Enter(inp, NtTower)
        Using a As New Answer(DialogResult.OK, DialogResult.OK)
            Click(inp, "btnCalc")
            ' The first calculation stops at the missing long span and moves focus there. After it
            ' is refilled, the second stops at the A型 angle, and nothing is calculated.
            Assert.Equal("txtLongSpanLength", inp.ActiveControl.Name)
            Enter(inp, "txtLongSpanLength=300.0")
            Click(inp, "btnCalc")
            Assert.Equal(2, a.Seen.Count)
            Assert.Contains("長径間側径間長S2が入力されていません。", a.Seen(0))
            Assert.Contains("A型支柱間の角度が入力されていません。", a.Seen(1))
        End Using
        Assert.False(modPrintFin.PINF_getCalcFin(modPrintFin.calcType.SHITU))
    End Sub

    <Fact>
    Public Sub 両端柱の短径間側支持点高低差は0_1以上でないと計算しない()
        Dim inp = OpenInput()
        Enter(inp, APillar)
        ' Type 2 (両端柱) with a height difference of 0.0 is rejected before calculating, and focus
        ' returns to that field.
        Enter(inp, "cmbShityuSyubetsu=2", "txtShortShijitenSa=0.0")
        Using a As New Answer(DialogResult.OK)
            Click(inp, "btnCalc")
            Assert.Contains("両端柱選択時の短径間側支持点高低差は【0.1以上】で入力してください。", a.Seen.Single())
        End Using
        Assert.Equal("txtShortShijitenSa", inp.ActiveControl.Name)
        Assert.False(modPrintFin.PINF_getCalcFin(modPrintFin.calcType.SHITU))
    End Sub
    <Fact>
    Public Sub 笠木の細長比が200を超えると強度検討を止める()
        Dim inp = OpenInput()
        Enter(inp, APillar)
        Ctl(Of CheckBox)(inp, "ckbNtTowerKyoudKentou").Checked = True
        Enter(inp, NtTower)
        Enter(inp, MonPillar)
        ' A channel 笠木 with 700 length and 500 support length gives a slenderness above 200.
        Enter(inp, "cmbKasagi=[-150×75×6.5×10（SS400）", "txtKasagiLength=700", "txtKasagiShijitenLength=500")
        ' 前の計算で強度検討を終えていても、止めた計算は終えたことにならない
        modPrintFin.PINF_setCalcFin(modPrintFin.calcType.SHITUKYOUDO, True)
        ' A single message stops the calculation. The input form stays open, and the flag set just
        ' before is cleared.
        Using a As New Answer(DialogResult.OK)
            Click(inp, "btnCalc")
            Assert.Contains("笠木の細長比が「225」であり、「0～200」の範囲外である為計算を続行できません。", a.Seen.Single())
        End Using
        Assert.True(inp.Visible)
        Assert.False(modPrintFin.PINF_getCalcFin(modPrintFin.calcType.SHITUKYOUDO))
    End Sub
End Class
