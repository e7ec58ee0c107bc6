Imports Xunit
Imports System.IO
Imports System.Reflection
Imports System.Runtime.Serialization.Formatters.Binary
Imports DoubleEndlessMethodCarrierSakudou

''' <summary>
''' ワイヤ及び離隔検討: メニューの新規・登録データから入力画面、計算、結果画面、計算ファイル (.cal) まで。
''' ワイヤの一覧は DMWire のワイヤデータ (番号 0: 6×7 A種 10mm、1: 6×19 A種 12mm、6: 6×24 特種 20mm) を使う。
''' </summary>
Public Class WireTests
    Implements IDisposable

    ''' <summary>
    ''' Keeps the message loop running for ms milliseconds (300 by default), so clicks, focus
    ''' changes and newly shown forms finish their event handling before a test reads them. The 10
    ''' ms sleep between passes avoids a busy spin.
    ''' </summary>
    Private Shared Sub Pump(Optional ms As Integer = 300)
        Dim sw = Diagnostics.Stopwatch.StartNew()
        While sw.ElapsedMilliseconds < ms
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        End While
    End Sub

    ''' <summary>画面のコントロールやメニュー (Friend) を名前で取る</summary>
    Private Shared Function M(Of T)(o As Object, name As String) As T
        ' Looks up an instance property by name, non-public ones included, so Friend controls and
        ' menu items are reachable from the test assembly. For an unknown name GetProperty returns
        ' Nothing, and the call then fails with a NullReferenceException.
        Return CType(o.GetType().GetProperty(name, BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public).GetValue(o), T)
    End Function

    ''' <summary>
    ''' Late binding on Object lets one helper call PerformClick on both buttons and menu items
    ''' without a cast. The pump afterwards lets the click's handlers and any forms they open
    ''' settle.
    ''' </summary>
    Private Shared Sub Click(o As Object, name As String)
        Dim c As Object = M(Of Object)(o, name)
        c.PerformClick()
        Pump()
    End Sub

    ''' <summary>
    ''' Joins the Text of the named controls with single spaces, so an expected string lists values
    ''' in the order of names. Empty texts still leave the separators, which is why checks for
    ''' blanks call Trim.
    ''' </summary>
    Private Shared Function Texts(f As Form, ParamArray names() As String) As String
        Return String.Join(" ", names.Select(Function(n) M(Of Control)(f, n).Text))
    End Function

    ''' <summary>
    ''' Temporary folders made by NewCalFolder, kept in a shared list until Dispose deletes them.
    ''' </summary>
    Private Shared ReadOnly Dirs As New List(Of String)
    ''' <summary>
    ''' Result control names in the same order as the twelve numbers of KekkaOK, in groups of three
    ''' per rope. In each group the third value is the second divided by the first, e.g. 27040 /
    ''' 2357 rounds to 11.5.
    ''' </summary>
    Private Shared ReadOnly Kekka() As String = {"T1Max", "T1", "sf2", "Tsmax", "Ts", "sf3", "Thmax", "Th", "sf4", "Tnmax", "Tn", "sf5"}
    ''' <summary>合格する入力の張力と安全率 (主索、横行索、巻上索、荷上索)</summary>
    Private Const KekkaOK As String = "2357 27040 11.5 456 7850 17.2 295 7850 26.6 163 7850 48.1"

    ''' <summary>新規: ワイヤ及び離隔検討のメニューから入力画面を開く</summary>
    Friend Shared Function OpenNew() As FrmWireSakuRikakuJoken
        ' A fresh menu goes into the shared FrmWireRikakuKentouMenu1, so each test starts from a
        ' new instance. The function returns whatever FrmRikakuJoken1 refers to after the
        ' new-entry click.
        FrmWireRikakuKentouMenu1 = New FrmWireRikakuKentouMenu
        FrmWireRikakuKentouMenu1.Show()
        Click(FrmWireRikakuKentouMenu1, "btnShinki")
        Return FrmRikakuJoken1
    End Function

    ''' <summary>自作の入力 (2 径間、離隔検討 1 か所、kgf)。syu: 主索のワイヤの番号、p1: 積載重量</summary>
    Friend Shared Sub Fill(f As FrmWireSakuRikakuJoken, syu As Integer, p1 As String)
        ' The unit is switched to kgf first, so the numbers below are entered and later compared
        ' in kgf.
        Click(f, "rdoKgf")
        M(Of TextBox)(f, "txtSakudoumei").Text = "試験索道"
        M(Of ComboBox)(f, "cmbKeikan").SelectedIndex = 1
        ' Two span rows match the span choice at index 1, which displays as "2" in the load test's
        ' expected text.
        M(Of DataGridView)(f, "DataGridView1").Rows(0).SetValues(1, "150.0", "10.0")
        M(Of DataGridView)(f, "DataGridView1").Rows(1).SetValues(2, "200.0", "20.0")
        M(Of ComboBox)(f, "cmbRikakuKeikan").SelectedIndex = 0
        ' 離隔の表は利用者のように打ち込む: セルを選び、編集を始め、編集中の欄に書いて、編集を終える
        Dim rikaku = M(Of DataGridView)(f, "DataGridView2")
        Dim cells = {"2", "100.0", "5.0", "10.0"}
        For c = 0 To cells.Length - 1
            ' The cell is made current before BeginEdit because BeginEdit acts on the current
            ' cell. The assert message names the column if a cell refuses editing.
            rikaku.CurrentCell = rikaku(c, 0)
            Assert.True(rikaku.BeginEdit(True), "離隔の表の列 " & c & " に打ち込めない")
            rikaku.EditingControl.Text = cells(c)
            rikaku.EndEdit()
        Next
        ' The main rope takes the index passed in and the other three ropes index 1. Each rope
        ' grid's column 4 of the first row gets 8.000, which the kN check later shows as 78.45 (8
        ' × 9.807).
        For Each w In {"Syu", "Yoko", "Maki", "Ni"}
            M(Of ComboBox)(f, "cmbWire" & w).SelectedIndex = If(w = "Syu", syu, 1)
            M(Of DataGridView)(f, "DataGridView_" & w).Rows(0).Cells(4).Value = "8.000"
        Next
        ' names and values are paired by position, so both arrays must keep the same length and
        ' order. p1 lands in txtP1.
        Dim names = {"txtS", "txtI", "txtN", "txtP1", "txtP2", "txtP3", "txtht", "txth", "txtL0", "txtt", "txtAr", "txtAh", "txtuv", "txtv", "txtη", "SyusakuAnzen", "OukouAnzen", "MakiageAnzen", "NiageAnzen"}
        Dim values = {"0.050", "2.00", "2", p1, "100", "20", "10.00", "20.00", "0.50", "20", "0.50", "1.00", "30.00", "60", "80", "2.7", "5.0", "5.0", "5.0"}
        For i = 0 To names.Length - 1
            M(Of TextBox)(f, names(i)).Text = values(i)
        Next
        M(Of ComboBox)(f, "cmbAh").SelectedIndex = 0
    End Sub

    ''' <summary>計算ファイルのフォルダ (My.Settings.CalFolder: フォルダ選択と保存のダイアログが最初に開く場所)</summary>
    Private Shared Function NewCalFolder() As String
        ' A GUID-named folder under the temp path keeps each save from seeing files left by other
        ' runs.
        Dim dir = Path.Combine(Path.GetTempPath(), "wire" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(dir)
        Dirs.Add(dir)
        ' The settings object is reached by reflection on the application's assembly, and its
        ' CalFolder is pointed at the new empty folder.
        Dim s = GetType(FrmMenu).Assembly.GetType("DoubleEndlessMethodCarrierSakudou.My.MySettings").GetProperty("Default").GetValue(Nothing)
        s.GetType().GetProperty("CalFolder").SetValue(s, dir)
        Return dir
    End Function

    ''' <summary>合格する入力を計算し、全索OKの画面の登録で .cal に保存する (保存ダイアログは既定の場所と名前のまま)</summary>
    Private Shared Function SaveCal() As String
        ' Rope 6 with load 300 is the passing input whose results equal KekkaOK.
        Dim dir = NewCalFolder()
        Dim f = OpenNew()
        Fill(f, 6, "300")
        Click(f, "btnNext")
        ' The assertion expects the second entry of Seen to report the full path. The file name
        ' comes from the ropeway name typed by Fill.
        Using a As New Answer("Save", DialogResult.OK)
            Click(FrmWireKekka1, "btnTouroku")
            Assert.Contains("保存完了:" & Path.Combine(dir, "試験索道.cal"), a.Seen(1))
        End Using
        Return Path.Combine(dir, "試験索道.cal")
    End Function

    ''' <summary>登録データ: フォルダを選び (既定の場所のまま OK)、一覧の最初のファイルを kgf で選択する</summary>
    Private Shared Function LoadTouroku() As FrmWireSakuRikakuJoken
        ' Earlier clicks hid the menu, so it is shown again before registered data is chosen.
        FrmWireRikakuKentouMenu1.Show()
        Using New Answer(DialogResult.OK)
            Click(FrmWireRikakuKentouMenu1, "btnTouroku")
        End Using
        Dim grid = M(Of DataGridView)(FrmDataSansyou1, "DataGridView_Cust1")
        Assert.True(FrmDataSansyou1.Visible)
        ' The folder is new, so its first row must be the file SaveCal wrote, paired with the
        ' ropeway name stored in it.
        Assert.Equal("試験索道.cal 試験索道", grid.Rows(0).Cells(0).Value & " " & grid.Rows(0).Cells(1).Value)
        Click(FrmDataSansyou1, "rdoKgf")
        Click(FrmDataSansyou1, "btnTouroku")
        Return FrmRikakuJoken1
    End Function

    ''' <summary>
    ''' Runs after each test. Every open form is disposed and the shared references are cleared, so
    ''' the next OpenNew and LoadTouroku see fresh forms. Then the temporary folders are removed.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        ' The list is copied first because disposing a form removes it from Application.OpenForms
        ' during the loop.
        For Each f In Application.OpenForms.Cast(Of Form).ToList()
            f.Dispose()
        Next
        FrmDataSansyou1 = Nothing
        FrmRikakuJoken1 = Nothing
        For Each d In Dirs
            Directory.Delete(d, True)
        Next
        Dirs.Clear()
    End Sub

    <Fact>
    Public Sub 新規は消去した入力画面を開きヘルプを出す()
        Dim f = OpenNew()
        Assert.True(f.Visible)
        Assert.False(FrmWireRikakuKentouMenu1.Visible)
        ' Four empty texts join to three spaces, which Trim reduces to an empty string.
        Assert.Equal("", Texts(f, "txtSakudoumei", "txtS", "cmbKeikan", "cmbWireSyu").Trim())
        Assert.Equal(7, M(Of ComboBox)(f, "cmbWireSyu").Items.Count)
        Assert.Equal(17, M(Of ComboBox)(f, "cmbKeikan").Items.Count)
        ' Focusing S is expected to put that field's help into the message box once the pump has
        ' run.
        M(Of TextBox)(f, "txtS").Focus()
        Pump()
        Assert.Contains("中央垂下比 S", M(Of RichTextBox)(f, "rtxtMessage").Text)
    End Sub

    <Fact>
    Public Sub 合格する入力は全索OKの画面に進む()
        Dim f = OpenNew()
        Fill(f, 6, "300")
        Click(f, "btnNext")
        Assert.True(FrmWireKekka1.Visible)
        Assert.False(f.Visible)
        Assert.Equal(KekkaOK, Texts(FrmWireKekka1, Kekka))
        Assert.True(PINF_getCalcFin(calcType.WIRE))
    End Sub

    <Fact>
    Public Sub 主索が不合格の入力は主索の結果画面に進む()
        Dim f = OpenNew()
        ' Rope 0 with load 1000 fails the main rope. 5490 / 3317 is about 1.7, below the 2.7 set
        ' for SyusakuAnzen in Fill.
        Fill(f, 0, "1000")
        Click(f, "tsmCalc")
        Assert.True(SyuKekka1.Visible)
        Assert.Equal("5490 3317 1.7 ＜ 2.7 [kgf]", Texts(SyuKekka1, "SyuT1", "SyuT1max", "Syusf5", "lblSyuAnzen", "T_T1"))
        Assert.False(PINF_getCalcFin(calcType.WIRE))
        Click(SyuKekka1, "btnPre")
        Assert.True(f.Visible)
    End Sub

    <Fact>
    Public Sub 離隔が不足する入力は離隔の結果画面に進む()
        Dim f = OpenNew()
        Fill(f, 6, "300")
        ' Raising column 2 of the clearance row from 5.0 to 40.0 leaves span 2 with a clearance of
        ' -34.6, which routes to the clearance result form.
        M(Of DataGridView)(f, "DataGridView2").Rows(0).Cells(2).Value = "40.0"
        Click(f, "btnNext")
        Assert.True(SyougaiKekka1.Visible)
        Assert.Equal("2 -34.6", Texts(SyougaiKekka1, "KeikanNo", "Rikakukyori"))
    End Sub

    <Fact>
    Public Sub 結果画面の単位を切り替えて前へで入力に戻る()
        Dim f = OpenNew()
        Fill(f, 6, "300")
        Click(f, "btnNext")
        Click(FrmWireKekka1, "rdoKn")
        ' 27040 kgf is 265.2 kN and 2357 kgf is 23.1 kN (× 9.807 / 1000). The safety factor of
        ' 11.5 is the same in both units.
        Assert.Equal("23.1 265.2 11.5 [kN]", Texts(FrmWireKekka1, "T1Max", "T1", "sf2", "T_T1"))
        Click(FrmWireKekka1, "rdoKgf")
        Assert.Equal(KekkaOK, Texts(FrmWireKekka1, Kekka))
        Click(FrmWireKekka1, "btnPre")
        Assert.True(f.Visible)
        Assert.False(FrmWireKekka1.Visible)
    End Sub

    <Fact>
    Public Sub 登録したcalは登録データに並び読み込むと同じ結果になる()
        SaveCal()
        ' Going back twice leads from the result form to the input form and then to the menu,
        ' where registered data is opened.
        Click(FrmWireKekka1, "btnPre")
        Click(FrmRikakuJoken1, "btnPre")
        Dim f = LoadTouroku()
        Assert.True(f.Visible)
        Assert.False(M(Of GroupBox)(f, "grpTani").Enabled)
        ' The loaded values are the ones Fill typed, and rope index 6 displays as 6×24 特種 20[mm].
        Assert.Equal("試験索道 0.050 300 2 6×24 特種 20[mm]", Texts(f, "txtSakudoumei", "txtS", "txtP1", "cmbKeikan", "cmbWireSyu"))
        Click(f, "btnNext")
        Assert.True(FrmWireKekka1.Visible)
        Assert.Equal(KekkaOK, Texts(FrmWireKekka1, Kekka))
    End Sub

    ''' <summary>登録データのワイヤが今のワイヤの一覧にないとき (一覧は未選択) も、ファイルのワイヤで計算する</summary>
    <Fact>
    Public Sub 一覧にないロープのcalも読み込んで計算できる()
        Dim file = SaveCal()
        Dim ds As DataSet
        ' The .cal file is read back as a BinaryFormatter-serialized DataSet. Prefixing every rope
        ' type in 入力ワイヤデータ with 旧 leaves no match in the current list, so the main rope combo is
        ' expected at -1 while the results still equal KekkaOK.
        Using s As New FileStream(file, FileMode.Open)
            ds = CType(New BinaryFormatter().Deserialize(s), DataSet)
        End Using
        For Each r As DataRow In ds.Tables("入力ワイヤデータ").Rows
            r("種別") = "旧" & r("種別")
        Next
        ' FileMode.Create truncates the existing file before the changed set is written.
        Using s As New FileStream(file, FileMode.Create)
            Call New BinaryFormatter().Serialize(s, ds)
        End Using
        Dim f = LoadTouroku()
        Assert.Equal(-1, M(Of ComboBox)(f, "cmbWireSyu").SelectedIndex)
        Click(f, "btnNext")
        Assert.True(FrmWireKekka1.Visible)
        Assert.Equal(KekkaOK, Texts(FrmWireKekka1, Kekka))
    End Sub

    <Fact>
    Public Sub 未入力の項目はメッセージで拒む()
        Dim f = OpenNew()
        Fill(f, 6, "300")
        M(Of TextBox)(f, "txtP2").Text = ""
        ' Clearing the shared reference lets Assert.Null show that the rejected click made no
        ' result form.
        FrmWireKekka1 = Nothing
        Using a As New Answer(DialogResult.OK)
            Click(f, "btnNext")
            Assert.Equal("未入力:搬器重量(キャレージ)　P2が入力されていません。", a.Seen.Single().Trim())
        End Using
        Assert.True(f.Visible)
        Assert.Null(FrmWireKekka1)
    End Sub

    ''' <summary>計算を続けられないときは、計算のメッセージが利用者に届く</summary>
    <Fact>
    Public Sub 計算のメッセージを利用者に示す()
        Dim f = OpenNew()
        Fill(f, 6, "300")
        ' Span lengths of 2.0 and 1.0, a clearance point at 1.0 and a reduction L0 of 2.50 are
        ' expected to stop the clearance calculation with its message.
        M(Of DataGridView)(f, "DataGridView1").Rows(0).SetValues(1, "2.0", "0.0")
        M(Of DataGridView)(f, "DataGridView1").Rows(1).SetValues(2, "1.0", "0.0")
        M(Of DataGridView)(f, "DataGridView2").Rows(0).SetValues("1", "1.0", "0.0", "10.0")
        M(Of TextBox)(f, "txtL0").Text = "2.50"
        Using a As New Answer(DialogResult.OK)
            Click(f, "btnNext")
            Assert.Contains("離隔計算を続行できません。径間減少量L0を再検討して下さい。", a.Seen.Single())
        End Using
        Assert.True(f.Visible)
    End Sub

    <Fact>
    Public Sub 入力画面のコマンド()
        Dim f = OpenNew()
        Fill(f, 6, "300")
        Dim syu = M(Of DataGridView)(f, "DataGridView_Syu").Rows(0)
        Click(f, "rdoKn")
        ' Switching to kN converts the grid (27040 → 265.2, 8.000 → 78.45). tsmTaniTrans then
        ' flips back to kgf and restores both values.
        Assert.Equal("265.2 78.45", syu.Cells(3).Value & " " & syu.Cells(4).Value)
        Click(f, "tsmTaniTrans")
        Assert.True(M(Of RadioButton)(f, "rdoKgf").Checked)
        Assert.Equal("27040 8.000", syu.Cells(3).Value & " " & syu.Cells(4).Value)

        Dim name = M(Of TextBox)(f, "txtSakudoumei")
        name.Focus()
        name.SelectAll()
        ' Cut empties the selected name and puts it on the clipboard, so two pastes give it twice.
        Click(f, "tsmStrCut")
        Assert.Equal("", name.Text)
        Click(f, "tsmStrPaste")
        Click(f, "tsmStrPaste")
        Assert.Equal("試験索道試験索道", name.Text)

        ' These two clicks must leave exactly one unit calculator and one reference-image dialog
        ' owned by f. In the calculator, 1000 kgf gives 9.807 kN.
        Click(f, "tsmTaniTransCalc")
        Click(f, "Button6")
        Dim dentaku = f.OwnedForms.OfType(Of dlgTaniDentaku).Single()
        M(Of TextBox)(dentaku, "txtValue").Text = "1000"
        Assert.Equal("9.807", M(Of Label)(dentaku, "lblResult").Text)
        Assert.Single(f.OwnedForms.OfType(Of dlgCarrierSankouImage))
        Using a As New Answer(DialogResult.OK)
            Click(f, "tsmVersion")
            Assert.StartsWith("バージョン情報:", a.Seen.Single())
        End Using

        '設定の保存: 新規の入力画面に設計条件が戻る (最後に空の設定を保存し直す)
        Click(f, "tsmSaveSetting")
        Click(f, "btnPre")
        ' Going back must also hide every dialog the input form owns.
        Assert.Empty(f.OwnedForms.Where(Function(o) o.Visible))
        f = OpenNew()
        ' A new form shows the S, P1 and NiageAnzen values that were saved above.
        Assert.Equal("0.050 300 5.0", Texts(f, "txtS", "txtP1", "NiageAnzen"))
        ' Yes answers the clear-all confirmation. Saving afterwards stores the blank state, so
        ' later tests' new forms start empty.
        Using New Answer(DialogResult.Yes)
            Click(f, "tsmAllInputClear")
        End Using
        Assert.Equal("", Texts(f, "txtS", "txtP1", "NiageAnzen").Trim())
        Click(f, "tsmSaveSetting")
    End Sub

End Class
