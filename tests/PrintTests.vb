Imports Xunit
Imports DoubleEndlessMethodCarrierSakudou
Imports AR = DataDynamics.ActiveReports

''' <summary>
''' 印刷: ワイヤ検討結果 (全索OK) の 印刷 → 注釈 → 帳票画面 (FrmActRpt) → PDF の保存 / 印刷
''' </summary>
Public Class PrintTests
    Implements IDisposable

    Private Shared Function Ctl(Of T As Control)(f As Control, name As String) As T
        Return CType(f.Controls.Find(name, True)(0), T)
    End Function

    Private Shared Function All(c As Control) As IEnumerable(Of Control)
        ' Same depth-first walk over all descendants as in PillarTests, excluding the starting
        ' control.
        Return c.Controls.Cast(Of Control).SelectMany(Function(x) New Control() {x}.Concat(All(x)))
    End Function

    ''' <summary>
    ''' ワイヤ及び離隔検討のメニューの新規から、通る入力 (2 径間、離隔検討 1 か所、kgf。ワイヤは DMWire の一覧の
    ''' 6×24 特種 20[mm] と 6×19 A種 12[mm]) を入れて計算し、全索OKの画面で単位を選ぶ
    ''' </summary>
    Private Shared Function WireResult(kgf As Boolean) As FrmZensakuKekkaOK
        ' The wire flow runs through the module-level form variables. Showing a new menu and
        ' clicking 新規 makes the application set FrmRikakuJoken1, which is read next.
        FrmWireRikakuKentouMenu1 = New FrmWireRikakuKentouMenu
        FrmWireRikakuKentouMenu1.Show()
        Ctl(Of Button)(FrmWireRikakuKentouMenu1, "btnShinki").PerformClick()
        Dim f = FrmRikakuJoken1
        Ctl(Of RadioButton)(f, "rdoKgf").PerformClick()
        ' Index 1 on the span combo gives two span rows. The single clearance row is tied to span
        ' 1, which is why span 2 prints "－" in the report.
        Ctl(Of ComboBox)(f, "cmbKeikan").SelectedIndex = 1
        Ctl(Of DataGridView)(f, "DataGridView1").Rows(0).SetValues(1, "200.0", "20.0")
        Ctl(Of DataGridView)(f, "DataGridView1").Rows(1).SetValues(2, "150.0", "10.0")
        Ctl(Of ComboBox)(f, "cmbRikakuKeikan").SelectedIndex = 0
        Ctl(Of DataGridView)(f, "DataGridView2").Rows(0).SetValues("1", "100.0", "1.0", "40.0")
        For Each w In {"Syu", "Yoko", "Maki", "Ni"}
            Dim cmb = Ctl(Of ComboBox)(f, "cmbWire" & w)
            ' Each wire is picked by exact list text. The assert stops the test early if the list
            ' lacks that text, since SelectedIndex -1 would leave the combo unselected.
            Dim i = cmb.FindStringExact(If(w = "Syu", "6×24 特種 20[mm]", "6×19 A種 12[mm]"))
            Assert.True(i >= 0)
            cmb.SelectedIndex = i
            Ctl(Of DataGridView)(f, "DataGridView_" & w).Rows(0).Cells(4).Value = "13.000"
        Next
        Ctl(Of ComboBox)(f, "cmbAh").SelectedIndex = 0
        For Each p In {"txtSakudoumei:試験索道", "txtS:0.050", "txtI:1.20", "txtN:2", "txtP1:300", "txtP2:50", "txtP3:30", "txtht:0.50",
                       "txth:1.00", "txtL0:10.00", "txtt:100", "txtAr:0.05", "txtAh:0.10", "txtuv:1.00", "txtv:30", "txtη:80",
                       "SyusakuAnzen:2.7", "OukouAnzen:4.0", "MakiageAnzen:4.0", "NiageAnzen:4.0"}
            Dim s = p.Split(":"c)
            Ctl(Of TextBox)(f, s(0)).Text = s(1)
        Next
        ' Next runs the wire calculation and sets FrmWireKekka1. The unit radio chosen there
        ' decides whether the report uses kgf or kN.
        Ctl(Of Button)(f, "btnNext").PerformClick()
        Dim k = FrmWireKekka1
        Assert.True(k.Visible)
        Ctl(Of RadioButton)(k, If(kgf, "rdoKgf", "rdoKn")).PerformClick()
        Return k
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        ' OpenForms is copied first, because disposing a form removes it from that collection
        ' while it is being iterated. Clearing the module variables makes the next WireResult
        ' start from fresh forms.
        For Each f In Application.OpenForms.Cast(Of Form).ToList()
            f.Dispose()
        Next
        FrmRikakuJoken1 = Nothing
        FrmWireKekka1 = Nothing
    End Sub

    ''' <summary>印刷 → 注釈を入れて 印刷 → 帳票画面が開いている間に onReport を行い、帳票画面を閉じる</summary>
    Private Shared Sub PrintFrom(k As Form, note As String, onReport As Action(Of AR.Viewer.Viewer))
        ' inner is created inside the note dialog's callback, because the report form opens while
        ' that dialog is still up. It is declared outside the Using so its Seen can be checked,
        ' and it is disposed after the outer dialog has closed.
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
        ' Finds a viewer toolbar button by its visible caption in the first ToolStrip among the
        ' viewer's direct children. First throws if no button has that caption.
        Return v.Controls.OfType(Of ToolStrip)().First().Items.Cast(Of ToolStripItem).First(Function(x) x.Text = text)
    End Function

    Private Shared Function Texts(d As AR.Document.Document) As String
        ' All text items of all pages are joined with LF, so the asserts match neighbouring report
        ' cells as one substring.
        Return String.Join(vbLf, d.Pages.SelectMany(Function(p) p.Texts))
    End Function

    <Fact>
    Public Sub ワイヤの帳票をkgfで出す()
        Dim k = WireResult(True)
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
        Assert.Contains("(265.49 + 484.56 ) × 1.29 = 970.44 (kgf)", t)
        ' The kN report shows the same tension as 9.52, since 970.44 × 0.00980665 ≈ 9.517. The
        ' safety factor 27.9 has no unit and is identical in both reports.
        Assert.Contains("27040" & vbLf & "970.44" & vbLf & "27.9" & vbLf & " ＞ 2.7 ・・・・・・・・・O.K", t)
        Assert.DoesNotContain("(kN)", t)
    End Sub

    <Fact>
    Public Sub PDFボタンはkNの帳票をファイルに書く()
        Dim k = WireResult(False)
        Dim pdf = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString("N") & ".pdf")
        Dim seen As List(Of String) = Nothing
        PrintFrom(k, "PDFの注釈",
                  Sub(v)
                      Using s As New Answer("Save", DialogResult.OK)
                          ' 保存の画面には名前の案 (題名 + 索道名 + 日付) が出ている。前に開いたフォルダが今は無いことも
                          ' あるので、ホームのフォルダに移ってから保存先を打つ
                          s.Fill = Sub(d)
                                       ' Only the save dialog has a combo whose text starts with
                                       ' ダブル (the suggested name). The callback returns for every
                                       ' other form, such as the saved message.
                                       Dim c = All(d).OfType(Of ComboBox)().FirstOrDefault(Function(x) x.Text.StartsWith("ダブル"))
                                       If c Is Nothing Then Return
                                       Dim home = All(d).First(Function(x) x.Text = "Personal")
                                       home.GetType().GetMethod("OnClick", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(home, {EventArgs.Empty})
                                       c.Text = pdf
                                   End Sub
                          Tool(v, "PDFの保存").PerformClick()
                          seen = s.Seen
                      End Using
                  End Sub)
        Assert.Contains("ダブルエンドレス方式キャリア索道（ワイヤ及び離隔検討結果）試験索道(" & Date.Now.ToString("yyyyMMdd") & ")", seen(0))
        Assert.Contains(pdf & vbCrLf & "に保存しました。", seen(1))
        ' The file is deleted right after it is read, before any assert, so a failing assert
        ' leaves no PDF behind.
        Dim t = IO.File.ReadAllText(pdf)
        IO.File.Delete(pdf)
        Assert.Contains("索道名： 試験索道" & vbLf & "PDFの注釈", t)
        Assert.Contains("No. 1" & vbLf & "200.0", t)
        Assert.Contains("(2.6 + 4.75 ) × 1.29 = 9.52 (kN)", t)
        Assert.Contains("265.200" & vbLf & "9.52" & vbLf & "27.9", t)
        Assert.DoesNotContain("(kgf)", t)
    End Sub

    <Fact>
    Public Sub 印刷ボタンは印刷のダイアログを開く()
        Dim k = WireResult(True)
        Dim seen As List(Of String) = Nothing
        PrintFrom(k, "",
                  Sub(v)
                      Using p As New Answer(DialogResult.Cancel)
                          ' Cancelling the print dialog means nothing is sent to a printer; the
                          ' test only checks that the dialog opened.
                          Tool(v, "印刷").PerformClick()
                          seen = p.Seen
                      End Using
                  End Sub)
        ' 印刷の見出しの付いたボタンで、印刷の画面が開く
        Assert.StartsWith("Print:", Assert.Single(seen))
    End Sub

    <Fact>
    Public Sub 注釈を取り消すと帳票を開かない()
        Dim k = WireResult(True)
        ' frm is cleared first, so the null check below shows that cancelling the note never
        ' assigns a report form.
        ModCommonSengen.frm = Nothing
        Using a As New Answer("キャンセル")
            Ctl(Of Button)(k, "btnPrint").PerformClick()
            Assert.Single(a.Seen)
        End Using
        Assert.Null(ModCommonSengen.frm)
        Assert.Empty(Application.OpenForms.OfType(Of FrmActRpt)())
    End Sub

End Class
