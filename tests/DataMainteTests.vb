Imports System.IO
Imports Xunit
Imports DoubleEndlessMethodCarrierSakudou

''' <summary>
''' マスターデータ (ワイヤロープ、笠木、NTタワー) のメンテナンス画面で編集して保存し、計算の画面を開き直して確かめる。
''' 各テストは空のフォルダに初期データから作ったデータベースのファイルを使う。
''' </summary>
Public Class DataMainteTests
    Implements IDisposable

    ''' <summary>
    ''' Each test gets its own temporary folder.
    ''' </summary>
    Private ReadOnly folder As String

    ''' <summary>
    ''' xUnit creates a new instance for each test, so this runs once per test. "|DataDirectory|" in
    ''' ADO.NET connection strings resolves to the AppDomain's DataDirectory value, which points the
    ''' database at this folder.
    ''' </summary>
    Public Sub New()
        folder = Path.Combine(Path.GetTempPath(), "dm" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(folder)
        AppDomain.CurrentDomain.SetData("DataDirectory", folder)
    End Sub

    ''' <summary>
    ''' xUnit calls Dispose after each test. The folder is deleted recursively together with the
    ''' database file created in it.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        AppDomain.CurrentDomain.SetData("DataDirectory", Nothing)
        Directory.Delete(folder, True)
    End Sub

    Private Shared Function Ctl(Of T As Control)(f As Control, name As String) As T
        Return CType(f.Controls.Find(name, True)(0), T)
    End Function

    ''' <summary>
    ''' DoEvents lets the Load handlers run before the test touches the controls.
    ''' </summary>
    Private Shared Function Shown(Of T As Form)(f As T) As T
        f.Show()
        Application.DoEvents()
        Return f
    End Function

    ''' <summary>セルに入力する。拒まれたら編集を取り消して False</summary>
    Private Shared Function Edit(dgv As DataGridView, row As Integer, ParamArray cells() As String) As Boolean
        For Each kv As String In cells
            Dim p() As String = kv.Split(":"c)
            dgv.CurrentCell = dgv.Rows(row).Cells(p(0))
            dgv.BeginEdit(True)
            dgv.EditingControl.Text = p(1)
            If Not dgv.EndEdit() Then
                dgv.CancelEdit()
                Return False
            End If
        Next
        Return True
    End Function

    ''' <summary>保存して (更新開始 → 更新完了) 閉じ、保存したら Yes を返すこと</summary>
    Private Shared Sub SaveAndClose(f As Form)
        ' The first answer, Yes, confirms the save and the second, OK, dismisses the completion
        ' message. Last therefore has to be that completion message.
        Using a As New Answer(DialogResult.Yes, DialogResult.OK)
            Ctl(Of Button)(f, "btnSave").PerformClick()
            Assert.StartsWith("更新完了:", a.Seen.Last())
        End Using
        Ctl(Of Button)(f, "btnClose").PerformClick()
        ' Closing after a save yields Yes, while closing unsaved yields No, as the NT tower test
        ' shows.
        Assert.Equal(DialogResult.Yes, f.DialogResult)
        f.Dispose()
    End Sub

    ''' <summary>支柱の計算の画面を、ワイヤ計算のファイルを読んだ後のように開き、コンボの表示を返す</summary>
    Private Shared Function ShityuuInputItems(cmb As Func(Of FrmShityuuInput, ComboBox)) As List(Of String)
        ' The module's shared DS is replaced, leaving only the name table, so data from other
        ' tests cannot reach the form.
        Sengen_Mod.DS = New DataSet
        Sengen_Mod.DS.Tables.Add("索道名").Columns.Add("索道名")
        Sengen_Mod.DS.Tables("索道名").Rows.Add("第一索道")
        Using f As FrmShityuuInput = Shown(New FrmShityuuInput)
            Dim c As ComboBox = cmb(f)
            ' GetItemText returns the displayed text (DisplayMember) rather than the bound row
            ' object.
            Return c.Items.Cast(Of Object).Select(Function(o) c.GetItemText(o)).ToList()
        End Using
    End Function

    <Fact>
    Public Sub ワイヤの径を変えて保存するとワイヤ計算の画面のロープの一覧に出る()
        Dim frm As DMWire.FrmWireMainte = Shown(New DMWire.FrmWireMainte)
        Assert.True(Edit(Ctl(Of DataGridView)(frm, "dgvWireMainte"), 0, "clm径:11"))
        SaveAndClose(frm)
        Using joken As FrmWireSakuRikakuJoken = Shown(New FrmWireSakuRikakuJoken)
            ' The new 11 mm entry must appear and the old 10 mm entry must not, which shows the
            ' diameter edit replaced the row rather than adding one.
            Assert.Contains("6×7 A種 11[mm]", joken.cmbWireSyu.Items.Cast(Of Object).Select(Function(o) o.ToString()))
            Assert.DoesNotContain("6×7 A種 10[mm]", joken.cmbWireMaki.Items.Cast(Of Object).Select(Function(o) o.ToString()))
        End Using
    End Sub

    <Fact>
    Public Sub 笠木を追加して保存すると支柱の画面に出て使用中の材質は削除できない()
        Dim frm As DMKasagi.FrmKasagiMainte = Shown(New DMKasagi.FrmKasagiMainte)
        ' 先頭の材質 SS400 は笠木が使っている
        Using a As New Answer("行削除", DialogResult.OK, "閉じる")
            Ctl(Of Button)(frm, "btnMaterial").PerformClick()
            Assert.StartsWith("削除できません:", a.Seen(1))
        End Using
        ' 材質を追加し、新しい笠木に使う (材質は笠木の保存で書き込む)
        Using a As New Answer("閉じる")
            ' Fill runs on the material dialog before "閉じる" is pressed. It adds a row and names it
            ' SS490 so the new kasagi row below can use it.
            a.Fill = Sub(f)
                         Ctl(Of Button)(f, "btnRowAdd").PerformClick()
                         Dim m As DataGridView = Ctl(Of DataGridView)(f, "dgvMaterialMainte")
                         Edit(m, m.RowCount - 1, "clmMaterialName:SS490")
                     End Sub
            Ctl(Of Button)(frm, "btnMaterial").PerformClick()
        End Using
        Dim dgv As DataGridView = Ctl(Of DataGridView)(frm, "dgvKasagiMainte")
        Ctl(Of Button)(frm, "btnRowAdd").PerformClick()
        ' The added row is still blank, so saving is refused with a single message.
        Using a As New Answer(DialogResult.OK)
            Ctl(Of Button)(frm, "btnSave").PerformClick()
            Assert.StartsWith("入力を確認してください:", a.Seen.Single())
        End Using
        ' SS490 can be chosen here only because it was added through the material dialog above.
        Assert.True(Edit(dgv, dgv.RowCount - 1, "clmName:H-200×200×8×12", "clmMaterial:SS490", "clmUnitWeight:49.9", "clmCrossSection:63.53",
                         "clmModulaOfSectionZv:472", "clmModulaOfSectionZy:160", "clmCompressiveStressSI:156.0", "clmCompressiveStressCGS:1600",
                         "clmShearStressSI:90.0", "clmShearStressCGS:920", "clmDanmen2RadiusIx:8.62", "clmDanmen2RadiusIy:5.02"))
        SaveAndClose(frm)
        ' Items are shown as name（material）.
        Assert.Contains("H-200×200×8×12（SS490）", ShityuuInputItems(Function(f) f.cmbKasagi))
    End Sub

    <Fact>
    Public Sub NTタワーを追加して保存すると支柱の画面に出て範囲外の値と最後の行の削除は拒む()
        Dim frm As DMNTTower.FrmNtTowerMainte = Shown(New DMNTTower.FrmNtTowerMainte)
        Dim dgv As DataGridView = Ctl(Of DataGridView)(frm, "dgvNtTowerMainte")
        Ctl(Of Button)(frm, "btnRowAdd").PerformClick()
        Dim r As Integer = dgv.RowCount - 1
        Using a As New Answer(DialogResult.OK)
            ' 120 is out of range, so Edit cancels and returns False after the warning is
            ' answered.
            Assert.False(Edit(dgv, r, "clmShityuWidth:120"))
            Assert.StartsWith("入力値の規定オーバー:", a.Seen.Single())
        End Using
        Assert.True(Edit(dgv, r, "clmName:NT-60", "clmShityuWidth:60", "clmSyuzai:L-90×90×7", "clmHojyozai:L-50×50×4", "clmHojyozaiSpan:70",
                         "clmShityuWeight:45", "clmShityuPermitCompressOuryokuSI:156.0", "clmShityuPermitCompressOuryokuCGS:1600",
                         "clmSKDanmenseki:12.22", "clmSKJyuushinPosition:2.46", "clmSKDanmen2Moment:93", "clmSKDanmen2Radius:1.77"))
        SaveAndClose(frm)
        ' Items are shown as name（主材 main member）.
        Assert.Contains("NT-60（主材 L-90×90×7）", ShityuuInputItems(Function(f) f.cmbShityuuType))

        ' 4 行のうち 3 行は消せ、最後の 1 行は消せない。保存せずに閉じるときは確かめる
        frm = Shown(New DMNTTower.FrmNtTowerMainte)
        ' The answers are Yes for each of three deletions, OK for the refusal to delete the last
        ' row, and Yes to close without saving. The titles in Seen check that order.
        Using a As New Answer(DialogResult.Yes, DialogResult.Yes, DialogResult.Yes, DialogResult.OK, DialogResult.Yes)
            For i As Integer = 1 To 4
                Ctl(Of Button)(frm, "btnRowDelete").PerformClick()
            Next
            Ctl(Of Button)(frm, "btnClose").PerformClick()
            Assert.Equal({"選択行の削除", "選択行の削除", "選択行の削除", "全削除", "終了"}, a.Seen.Select(Function(s) s.Split(":"c)(0)))
        End Using
        ' No is the result when the form closes without saving. SaveAndClose expects Yes after a
        ' save.
        Assert.Equal(DialogResult.No, frm.DialogResult)
        frm.Dispose()
    End Sub

End Class
