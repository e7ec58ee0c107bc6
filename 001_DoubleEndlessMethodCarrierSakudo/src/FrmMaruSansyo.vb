#Region "参照"
Imports DblSakuCal.Sengen_Mod.MFileOpen
Imports PLCMessage.S008DblEndless
Imports DblSakuCal.DataGridView_Cust
#End Region
''' <summary>
''' Dialog owned by a FrmMaruta form: it lists .cal result files, shows the loads stored in the
''' selected file, and can copy the total load back to the owner.
''' </summary>
Public Class FrmMaruSansyo
    ''' <summary>
    ''' Row last entered in the grid; it indexes the parallel arrays below, so grid row n reads slot
    ''' n.
    ''' </summary>
    Private RowIndex As Integer
    ''' <summary>
    ''' Indexed (quantity, row): 0 = HSAKUTMAX, 1 = TSMAX1, 2 = THMAX, taken from the first result
    ''' row for CGS and from the second row for SI.
    ''' </summary>
    Public NeedValue_CGS(,) As Double = Nothing
    Public NeedValue_SI(,) As Double = Nothing
    ''' <summary>
    ''' Holds True/False per grid row; VB converts these to strings on assignment and back to
    ''' Boolean in the If tests.
    ''' </summary>
    Public CalDataExist() As String = Nothing
    ''' <summary>
    ''' True selects kgf labels and the CGS array, False selects kN and the SI array; TaniServe must
    ''' set it before the form loads.
    ''' </summary>
    Public SansyoTani As Boolean

    '*******************************
    '　　フォームの終了の時
    '*******************************
    Private Sub FrmMaruSansyo_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Tells the owner the reference form is closing; if the owner is not a FrmMaruta, the cast
        ' throws InvalidCastException.
        CType(Me.Owner, FrmMaruta).sansyoEnd()
    End Sub
    '*******************************
    '　　フォームロード時
    '*******************************
    Private Sub FrmMaruSansyo_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.CenterToScreen()

        If SansyoTani = True Then
            Tani_Syu.Text = "[kgf]"
            Tani_Ou.Text = "[kgf]"
            Tani_Maki.Text = "[kgf]"
            Tani_Shityu.Text = "[kgf]"
        ElseIf SansyoTani = False Then
            Tani_Syu.Text = "[kN]"
            Tani_Ou.Text = "[kN]"
            Tani_Maki.Text = "[kN]"
            Tani_Shityu.Text = "[kN]"
        End If
    End Sub

    Private Sub Menu_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnMenu.Click
        ' sender.Name is resolved by late binding, so this relies on Option Strict being off.
        Select Case sender.Name
            Case "btnMenu"
                Me.Close()
        End Select
    End Sub
    '*******************************
    '　　ファイル名行選択時
    '　　　　設計データを表示する
    '*******************************
    Private Sub fileView_RowEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView_Cust1.RowEnter

        RowIndex = e.RowIndex
        lblFile.Text = DataGridView_Cust1.Rows(RowIndex).Cells(0).Value
        lblsakuName.Text = DataGridView_Cust1.Rows(RowIndex).Cells(1).Value

        ' Rows whose file failed to load are flagged False, so their load labels are blanked.
        If CalDataExist(RowIndex) Then
            If SansyoTani = True Then
                lblTsmax.Text = Format(NeedValue_CGS(0, RowIndex), "######0.00")
                lblTomax.Text = Format(NeedValue_CGS(1, RowIndex), "######0.00")
                lblTmmax.Text = Format(NeedValue_CGS(2, RowIndex), "######0.00")
                ' Total load = Ts + 2 × (To + Tm); for example 100, 30 and 20 give 100 + 2 × 50 =
                ' 200.00.
                lblKaju.Text = Format((NeedValue_CGS(0, RowIndex) + 2 * (NeedValue_CGS(1, RowIndex) + NeedValue_CGS(2, RowIndex))), "#######0.00")
            ElseIf SansyoTani = False Then
                lblTsmax.Text = Format(NeedValue_SI(0, RowIndex), "######0.0")
                lblTomax.Text = Format(NeedValue_SI(1, RowIndex), "######0.0")
                lblTmmax.Text = Format(NeedValue_SI(2, RowIndex), "#####0.0")
                lblKaju.Text = Format((NeedValue_SI(0, RowIndex) + 2 * (NeedValue_SI(1, RowIndex) + NeedValue_SI(2, RowIndex))), "####0.0")
            End If

        Else
            lblTsmax.Text = ""
            lblTomax.Text = ""
            lblTmmax.Text = ""
            lblKaju.Text = ""

        End If

    End Sub

    '*******************************
    '　　ファイル名行ダブルクリック時
    '　　　　全荷重Ｔを根枷丸太の入力へ
    '*******************************
    Private Sub fileView_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView_Cust1.CellDoubleClick
        ' RowIndex is -1 on the header. lblKaju was already filled by RowEnter for this row, so
        ' its formatted text is what gets copied.
        If e.RowIndex >= 0 AndAlso CalDataExist(e.RowIndex) Then
            CType(Me.Owner, FrmMaruta).txtNegaKajyuu.Text = lblKaju.Text
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' Returns a 1-based array of matching paths with slot 0 left empty, and i holds their count;
    ''' on an exception, slot 0 is set to "エラー".
    ''' </summary>
    Public Function GetInsideFolderFilePass(ByVal FolderPass As String, ByRef i As Integer) As String()
        Dim s() As String
        ReDim s(0)
        Dim sData As String = ""

        i = 0


        Try

            For Each sData In System.IO.Directory.GetFiles(FolderPass, "*.cal")
                ' Extensions are compared again, ignoring case, because a three-character pattern
                ' in GetFiles also matches longer extensions such as ".calx".
                If String.Compare(System.IO.Path.GetExtension(sData), ".cal", True) = 0 Then
                    i += 1
                    ReDim Preserve s(i)
                    s(i) = sData
                End If
            Next

            If i = 0 Then
                Return s
            End If
            Return s
        Catch ex As Exception
            MSG_FolderErr(ex)
            s(0) = "エラー"
            Return s
        End Try

    End Function
    ''' <summary>
    ''' Expects the 1-based array and count from GetInsideFolderFilePass. k is the next free grid
    ''' row, so a file without a name row takes no row, later files move up, and trailing rows stay
    ''' empty.
    ''' </summary>
    Public Sub SakudouNameShow(ByVal FilePass() As String, ByVal i As Integer)

        Dim ReadBinaly As New System.Runtime.Serialization.Formatters.Binary.BinaryFormatter()
        ReadBinaly.Binder = New Sys.SaveFileBinder()
        Dim FileStream As System.IO.FileStream


        Dim j As Integer
        Dim CalFilePass As String

        Dim k As Integer = 1
        ' Reading FilePass(1) throws when there are no files, so callers must pass at least one.
        CalFilePass = FilePass(1)

        With DataGridView_Cust1
            .RowCount = i
            For j = 1 To i
                CalFilePass = FilePass(j)

                FileStream = Nothing

                ' All three arrays are resized to the file count on every pass; Preserve keeps
                ' values already stored in earlier slots.
                ReDim Preserve NeedValue_CGS(2, i)
                ReDim Preserve NeedValue_SI(2, i)
                ReDim Preserve CalDataExist(i)

                Try


                    FileStream = New System.IO.FileStream(CalFilePass, System.IO.FileMode.Open, System.IO.FileAccess.Read)
                    DS = CType(ReadBinaly.Deserialize(FileStream), DataSet)

                    '結果表示


                    If Not DS.Tables("索道名") Is Nothing Then
                        If DS.Tables("索道名").Rows.Count > 0 Then
                            If Not DS.Tables("索道名").Rows(0)("索道名") Is Nothing Then

                                .Rows(k - 1).Cells(0).Value = System.IO.Path.GetFileName(CalFilePass)
                                .Rows(k - 1).Cells(1).Value = DS.Tables("索道名").Rows(0)("索道名")
                                .Rows(k - 1).Cells(2).Value = CalFilePass
                                ' If the 計算結果データ table or either of its rows is missing, this
                                ' throws and the Catch marks the file as broken.
                                NeedValue_CGS(0, k - 1) = CType(DS.Tables("計算結果データ").Rows(0)("HSAKUTMAX"), Double)
                                NeedValue_SI(0, k - 1) = CType(DS.Tables("計算結果データ").Rows(1)("HSAKUTMAX"), Double)
                                NeedValue_CGS(1, k - 1) = CType(DS.Tables("計算結果データ").Rows(0)("TSMAX1"), Double)
                                NeedValue_SI(1, k - 1) = CType(DS.Tables("計算結果データ").Rows(1)("TSMAX1"), Double)
                                NeedValue_CGS(2, k - 1) = CType(DS.Tables("計算結果データ").Rows(0)("THMAX"), Double)
                                NeedValue_SI(2, k - 1) = CType(DS.Tables("計算結果データ").Rows(1)("THMAX"), Double)

                                CalDataExist(k - 1) = True

                                k += 1
                            End If
                        End If
                    End If

                Catch ex As Exception
                    ' A broken file still takes a grid row: it is greyed out, and its flag makes
                    ' RowEnter blank the labels and makes a double-click do nothing.
                    .Rows(k - 1).Cells(1).Value = "ファイルが壊れています。"
                    .Rows(k - 1).Cells(0).Value = System.IO.Path.GetFileName(CalFilePass)
                    .Rows(k - 1).DefaultCellStyle.BackColor = Color.LightGray
                    CalDataExist(k - 1) = False
                    k += 1
                End Try
                ' The stream is closed after the Try block, so it closes whether or not
                ' deserialization succeeded.
                If FileStream IsNot Nothing Then FileStream.Close()
            Next
        End With
    End Sub
    ''' <summary>
    ''' The caller sets the unit flag before the form is shown, so the Load handler can pick the
    ''' matching unit labels.
    ''' </summary>
    Public Sub TaniServe(ByRef Tani As Boolean)
        If Tani = True Then
            SansyoTani = True
        Else
            SansyoTani = False
        End If
    End Sub
End Class
