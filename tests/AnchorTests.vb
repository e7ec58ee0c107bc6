Imports System.IO
Imports System.Runtime.Serialization.Formatters.Binary
Imports Xunit
Imports DoubleEndlessMethodCarrierSakudou

''' <summary>軌索の引留め基礎 (根枷丸太、コンクリートブロック) を基礎メニューから動かす</summary>
Public Class AnchorTests

    ''' <summary>
    ''' DoEvents lets the form opened by the preceding click finish loading. Last picks the newest
    ''' open form of type T, so forms left open by earlier steps are skipped. It throws when no such
    ''' form is open.
    ''' </summary>
    Private Shared Function Open(Of T As Form)() As T
        Application.DoEvents()
        Return Application.OpenForms.OfType(Of T)().Last()
    End Function

    ''' <summary>
    ''' Find with searchAllChildren True also searches nested containers. The first match is taken,
    ''' and an unknown name throws IndexOutOfRangeException.
    ''' </summary>
    Private Shared Function Ctl(Of T As Control)(f As Control, name As String) As T
        Return CType(f.Controls.Find(name, True)(0), T)
    End Function

    ''' <summary>ワイヤ計算の結果を持つ計算ファイル (.cal) をテスト用のフォルダに作る</summary>
    Private Shared Function CalFolder() As String
        ' The GUID in "N" format gives each call its own folder, so tests never read each other's
        ' .cal files.
        Dim folder As String = Path.Combine(Path.GetTempPath(), "anchor" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(folder)
        Dim ds As New DataSet
        Dim name As DataTable = ds.Tables.Add("索道名")
        name.Columns.Add("索道名")
        name.Rows.Add("第一索道")
        Dim kekka As DataTable = ds.Tables.Add("計算結果データ")
        For Each c In {"HSAKUTMAX", "TSMAX1", "THMAX"}
            kekka.Columns.Add(c, GetType(Double))
        Next
        ' Row 1 is row 0 times 0.0098 in every column (1000 → 9.8, 200 → 1.96, 300 → 2.94), so
        ' both rows stay consistent.
        kekka.Rows.Add(1000, 200, 300)
        kekka.Rows.Add(9.8, 1.96, 2.94)
        ' The whole DataSet is written with BinaryFormatter, so a.cal holds the binary-serialized
        ' tables.
        Using f As New FileStream(Path.Combine(folder, "a.cal"), FileMode.Create)
            Call New BinaryFormatter().Serialize(f, ds)
        End Using
        Return folder
    End Function

    <Fact>
    Public Sub 根枷丸太は計算ファイルの全荷重Tを参照して入れる()
        ' MySettings.Default is one object for the whole process, so this folder stays set for any
        ' later test that reads CalFolder.
        DoubleEndlessMethodCarrierSakudou.My.MySettings.Default.CalFolder = CalFolder()
        Dim menu As New FrmKisakuMenu
        menu.Show()
        Ctl(Of Button)(menu, "btn1pon").PerformClick()
        Dim maruta As FrmMaruta = Open(Of FrmMaruta)()
        ' The third item of the help menu opens a dialog first. Answer presses its OK button while
        ' PerformClick is still blocked in the modal loop.
        Using New Answer(DialogResult.OK)
            maruta.ヘルプHToolStripMenuItem.DropDownItems(2).PerformClick()
        End Using
        ' The expected 2000.00 comes from row 0: 1000 + 2 × (200 + 300).
        Dim sansyo As FrmMaruSansyo = Open(Of FrmMaruSansyo)()
        ' T = Tsmax + 2(Tomax + Tmmax)
        Assert.Equal("2000.00", sansyo.lblKaju.Text)
        ' The menu item stays disabled while the reference window is open, which stops a second
        ' copy from being opened.
        Assert.False(maruta.ヘルプHToolStripMenuItem.DropDownItems(2).Enabled)
        ' OnCellDoubleClick is protected, so it is called through reflection. Double-clicking cell
        ' (0, 0) chooses the first row, and that copies its load into txtNegaKajyuu and re-enables
        ' the menu item.
        sansyo.DataGridView_Cust1.GetType().GetMethod("OnCellDoubleClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance) _
            .Invoke(sansyo.DataGridView_Cust1, {New DataGridViewCellEventArgs(0, 0)})
        Assert.Equal("2000.00", maruta.txtNegaKajyuu.Text)
        Assert.True(maruta.ヘルプHToolStripMenuItem.DropDownItems(2).Enabled)
        ' The forms are disposed so they do not stay in Application.OpenForms, where a later
        ' Open(Of T) could find them.
        maruta.Dispose()
        menu.Dispose()
    End Sub

    ''' <summary>
    ''' Each "name:value" pair fills one text box, B1 and B2 both get b, and the form is then
    ''' submitted with btnNext. The result joins the vertical and horizontal verdict labels, e.g.
    ''' "OK" &amp; "NG" gives "OKNG".
    ''' </summary>
    Private Shared Function Calc(f As Form, b As String, h1 As String) As String
        For Each kv In {"txtT:30", "txtWireHonsu:2", "txtα:30", "txtB1:" & b, "txtB2:" & b, "txth1:" & h1, "txth2:0.5",
                        "txtγc:23", "txtγe:18", "txtθ:30", "txtμ:0.5", "txtq:0", "txtqf:0", "txtF:2", "txtFd:1.5"}
            Dim p() As String = kv.Split(":"c)
            Ctl(Of TextBox)(f, p(0)).Text = p(1)
        Next
        Ctl(Of Button)(f, "btnNext").PerformClick()
        Return Ctl(Of Label)(f, "lblHanteiV").Text & Ctl(Of Label)(f, "lblHanteiH").Text
    End Function

    <Fact>
    Public Sub コンクリートブロックは小さいとNGで大きいとOK()
        DoubleEndlessMethodCarrierSakudou.My.MySettings.Default.tsmTaniTrans = True
        Dim menu As New FrmKisakuMenu
        menu.Show()
        Ctl(Of Button)(menu, "btnCon").PerformClick()
        Dim con As DblSakuCal.FrmConInput = Open(Of DblSakuCal.FrmConInput)()
        ' The same form is reused, so the second Calc overwrites all 15 fields. B = 1.0 and h1 =
        ' 1.0 fail only the horizontal check, while 2.5 and 1.5 pass both.
        Assert.Equal("OKNG", Calc(con, "1.0", "1.0"))
        Assert.Equal("OKOK", Calc(con, "2.5", "1.5"))
        ' 未入力の項目は名前を示して拒む
        Ctl(Of TextBox)(con, "txtB1").Text = ""
        ' Single also proves that exactly one dialog appeared. Its text is the title and body
        ' joined by Answer.
        Using a As New Answer(DialogResult.OK)
            Ctl(Of Button)(con, "btnNext").PerformClick()
            Assert.Contains("B1が入力されていません", a.Seen.Single())
        End Using
        con.Dispose()
        menu.Dispose()
    End Sub

End Class
