Imports Xunit
Imports DoubleEndlessMethodCarrierSakudou
Imports AR = DataDynamics.ActiveReports

''' <summary>
''' 印刷: ワイヤ検討結果 (全索OK) の 印刷 → 注釈 → 帳票画面 (FrmActRpt) → PDF の保存 / 印刷
''' </summary>
Public Class PrintTests

    Private Shared ReadOnly Prog As Reflection.Assembly = GetType(FrmActRpt).Assembly

    Private Shared Function Ctl(Of T As Control)(f As Control, name As String) As T
        Return CType(f.Controls.Find(name, True)(0), T)
    End Function

    Private Shared Function All(c As Control) As IEnumerable(Of Control)
        Return c.Controls.Cast(Of Control).SelectMany(Function(x) New Control() {x}.Concat(All(x)))
    End Function

    ' 画面やモジュールの公開されていない手続きを呼ぶ (入力画面の計算ボタンの処理の代わり)
    Private Shared Function CallIn(target As Object, typeName As String, name As String, ParamArray args() As Object) As Object
        Dim t As Type = If(target Is Nothing, Prog.GetType("DoubleEndlessMethodCarrierSakudou." & typeName), target.GetType())
        Return t.GetMethod(name, Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Static Or Reflection.BindingFlags.Instance).Invoke(target, args)
    End Function

    ''' <summary>
    ''' 通る入力 (径間 2、離隔検討径間 1) を入力画面に入れ、画面の保存処理と計算 (Keisan.WireKeisanKekka) の後、
    ''' 全索OKの画面を開いて単位を選ぶ
    ''' </summary>
    Private Shared Function WireResult(kgf As Boolean) As FrmZensakuKekkaOK
        ' ワイヤのデータベースの行 (ClsDB.GetDtWire の形)
        Dim w As New DataTable
        For Each c In {"合成種別名", "種別"}
            w.Columns.Add(c, GetType(String))
        Next
        For Each c In {"No", "径", "単位重量", "計算断面積", "切断荷重_CGS", "切断荷重_SI", "線種"}
            w.Columns.Add(c, GetType(Decimal))
        Next
        w.Rows.Add("6×7 G種 φ22", "6×7", 1, 22D, 1.8D, 190D, 26000D, 255D, 4)
        w.Rows.Add("6×19 A種 φ10", "6×19", 2, 10D, 0.35D, 38D, 5500D, 53.9D, 1)
        ModCommonSengen.dt = w
        Using f As New FrmWireSakuRikakuJoken
            f.DataGridSetting1(Nothing)
            f.cmbWireSet()
            CallIn(f, Nothing, "cmbKyaSet")
            CallIn(f, Nothing, "setKeikancombo")
            Ctl(Of ComboBox)(f, "cmbKeikan").SelectedIndex = 1
            Ctl(Of ComboBox)(f, "cmbRikakuKeikan").SelectedIndex = 0
            Ctl(Of DataGridView)(f, "DataGridView1").Rows(0).SetValues(1, 200, 20)
            Ctl(Of DataGridView)(f, "DataGridView1").Rows(1).SetValues(2, 150, 10)
            Ctl(Of DataGridView)(f, "DataGridView2").Rows(0).SetValues(1, 100, 1, 40)
            Ctl(Of RadioButton)(f, "rdoKgf").Checked = True
            For Each p In {"Syu:0", "Yoko:1", "Maki:1", "Ni:1"}
                Dim s = p.Split(":"c)
                Ctl(Of ComboBox)(f, "cmbWire" & s(0)).SelectedIndex = CInt(s(1))
                Ctl(Of DataGridView)(f, "DataGridView_" & s(0)).Rows(0).Cells(4).Value = 13
            Next
            Ctl(Of ComboBox)(f, "cmbAh").SelectedIndex = 0
            For Each p In {"txtSakudoumei:試験索道", "txtS:0.05", "txtI:1.2", "txtN:2", "txtP1:300", "txtP2:50", "txtP3:30", "txtht:0.5",
                           "txth:1", "txtL0:10", "txtt:100", "txtAr:0.05", "txtAh:0.1", "txtuv:1", "txtv:30", "txtη:80",
                           "SyusakuAnzen:2.7", "OukouAnzen:4", "MakiageAnzen:4", "NiageAnzen:4"}
                Dim s = p.Split(":"c)
                Ctl(Of TextBox)(f, s(0)).Text = s(1)
            Next
            CallIn(Nothing, "Sengen_Mod", "DSset")
            CallIn(f, Nothing, "DataSave")
            CallIn(f, Nothing, "WireInputData")
            CallIn(f, Nothing, "SekkeiDataSave")
        End Using
        Assert.Equal(6, CallIn(Nothing, "Keisan", "WireKeisanKekka", ""))
        Dim k As New FrmZensakuKekkaOK
        k.TaniServe(kgf)
        k.FrmZensakukekkaOKLoad()
        k.FrmSyougaiRikakuKentouKekkaLoad()
        k.Show()
        Ctl(Of RadioButton)(k, If(kgf, "rdoKgf", "rdoKn")).PerformClick()
        Return k
    End Function

    ''' <summary>印刷 → 注釈を入れて 印刷 → 帳票画面が開いている間に onReport を行い、帳票画面を閉じる</summary>
    Private Shared Sub PrintFrom(k As Form, note As String, onReport As Action(Of AR.Viewer.Viewer))
        Dim inner As Answer = Nothing
        Using a As New Answer("印刷")
            a.Fill = Sub(d)
                         d.Controls.OfType(Of TextBox)().First().Text = note
                         ' 帳票画面は注釈の画面の中で開くので、それには別に答える
                         inner = New Answer(DialogResult.Cancel) With {.Fill = Sub(r) onReport(Ctl(Of AR.Viewer.Viewer)(r, "Viewer1"))}
                     End Sub
            Ctl(Of Button)(k, "btnPrint").PerformClick()
        End Using
        Assert.Single(inner.Seen)
        inner.Dispose()
    End Sub

    Private Shared Function Tool(v As AR.Viewer.Viewer, text As String) As ToolStripItem
        Return v.Controls.OfType(Of ToolStrip)().First().Items.Cast(Of ToolStripItem).First(Function(x) x.Text = text)
    End Function

    Private Shared Function Texts(d As AR.Document.Document) As String
        Return String.Join(vbLf, d.Pages.SelectMany(Function(p) p.Texts))
    End Function

    <Fact>
    Public Sub WirePrintInKgf()
        Using k = WireResult(True)
            Dim doc As AR.Document.Document = Nothing
            PrintFrom(k, "注釈の試験", Sub(v) doc = v.Document)
            Dim t = Texts(doc)
            ' 帳票の PAGE_NUM どおりのページが出て、進み具合の画面は閉じた
            Assert.Equal(11, doc.Pages.Count)
            Assert.Empty(Application.OpenForms.OfType(Of dlgWait)())
            Assert.Contains("索道名： 試験索道" & vbLf & "注釈の試験", t)
            ' 径間 (2 つ目は離隔検討がないので －)、張力、安全率 (kgf)
            Assert.Contains("No. 1" & vbLf & "200.0" & vbLf & "20.0" & vbLf & "5.7" & vbLf & "100.0" & vbLf & "1.0" & vbLf & "40.0", t)
            Assert.Contains("No. 2" & vbLf & "150.0" & vbLf & "10.0" & vbLf & "3.8" & vbLf & "－", t)
            Assert.Contains("(375.19 + 453.48 ) × 1.25 = 1036.97 (kgf)", t)
            Assert.Contains("26000" & vbLf & "1036.97" & vbLf & "25.1" & vbLf & " ＞ 2.7 ・・・・・・・・・O.K", t)
            Assert.DoesNotContain("(kN)", t)
        End Using
    End Sub

    <Fact>
    Public Sub PdfButtonSavesTheReportInKn()
        Using k = WireResult(False)
            Dim pdf = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString("N") & ".pdf")
            Dim seen As List(Of String) = Nothing
            PrintFrom(k, "PDFの注釈",
                      Sub(v)
                          Using s As New Answer("Save", DialogResult.OK)
                              ' 保存の画面には名前の案 (題名 + 索道名 + 日付) が出ている。その名前を保存先に変える
                              s.Fill = Sub(d)
                                           Dim c = All(d).OfType(Of ComboBox)().FirstOrDefault(Function(x) x.Text.StartsWith("ダブル"))
                                           If c IsNot Nothing Then c.Text = pdf
                                       End Sub
                              Tool(v, "PDFの保存").PerformClick()
                              seen = s.Seen
                          End Using
                      End Sub)
            Assert.Contains("ダブルエンドレス方式キャリア索道（ワイヤ及び離隔検討結果）試験索道(" & Date.Now.ToString("yyyyMMdd") & ")", seen(0))
            Assert.Contains(pdf & vbCrLf & "に保存しました。", seen(1))
            Dim t = IO.File.ReadAllText(pdf)
            IO.File.Delete(pdf)
            Assert.Contains("索道名： 試験索道" & vbLf & "PDFの注釈", t)
            Assert.Contains("No. 1" & vbLf & "200.0", t)
            Assert.Contains("(3.68 + 4.45 ) × 1.25 = 10.17 (kN)", t)
            Assert.Contains("255.000" & vbLf & "10.17" & vbLf & "25.1", t)
            Assert.DoesNotContain("(kgf)", t)
        End Using
    End Sub

    <Fact>
    Public Sub PrintButtonOpensThePrinter()
        Using k = WireResult(True)
            Dim seen As List(Of String) = Nothing
            PrintFrom(k, "",
                      Sub(v)
                          Using p As New Answer(DialogResult.Cancel)
                              Tool(v, "印刷").PerformClick()
                              seen = p.Seen
                          End Using
                      End Sub)
            ' 印刷の見出しの付いたボタンで、印刷の画面が開く
            Assert.StartsWith("Print:", Assert.Single(seen))
        End Using
    End Sub

    <Fact>
    Public Sub CancelledNoteOpensNoReport()
        Using k = WireResult(True)
            ModCommonSengen.frm = Nothing
            Using a As New Answer("キャンセル")
                Ctl(Of Button)(k, "btnPrint").PerformClick()
                Assert.Single(a.Seen)
            End Using
            Assert.Null(ModCommonSengen.frm)
            Assert.Empty(Application.OpenForms.OfType(Of FrmActRpt)())
        End Using
    End Sub

End Class
