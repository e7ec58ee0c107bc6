Imports DoubleEndlessMethodCarrierSakudou.Db
Imports DoubleEndlessMethodCarrierSakudou.Sys
Imports Gslsn08.Sys
Imports Gslsn08.Win.Forms
Imports PLCMessage
Imports NegaMaruta
Imports DoubleEndlessMethodCarrierSakudou.Db.dsSiSankouData
Imports DoubleEndlessMethodCarrierSakudou.Db.dsPlantJuryou
Imports DoubleEndlessMethodCarrierSakudou.Db.dsDataMainte
Imports DMKasagi
Imports DMNTTower
Imports DMWire
Imports DoubleEndlessMethodCarrierSakudou.Db.dsGijutsuKijyun
Partial Public Class FrmShityuuInput
    Inherits Form

#Region " メソッド：閉じようとしているフォームと同じ断面図を開き、アクティブにする "
    ''' <summary>
    ''' 閉じようとしているフォームと同じ断面図を開き、アクティブにする
    ''' </summary>
    Private Sub CloseFormSankouzu()

        ' The matching forms are gathered into a separate list and disposed in a second pass.
        ' Disposing a form removes it from Application.OpenForms, so disposing inside the For Each
        ' would change the collection while it is being enumerated.
        Dim getFormList As New ArrayList()

        For Each getForm As Form In Application.OpenForms

            ' Only the three cross-section view form types are gathered. Every other open form,
            ' this one included, stays open.
            If TypeOf getForm Is FrmKasagiSankouzu OrElse _
                TypeOf getForm Is FrmShisenSankouzu OrElse _
                TypeOf getForm Is FrmAShityuuSankouzu Then

                getFormList.Add(getForm)

            End If

        Next

        ' When no view form is open the list is empty and nothing is disposed.
        If getFormList.Count <> 0 Then

            For index As Integer = 0 To getFormList.Count - 1

                ' Each gathered form is disposed rather than hidden, so any later view of these
                ' types has to be built as a new instance.
                DirectCast(getFormList(index), Form).Dispose()

            Next

        End If

    End Sub
#End Region

#Region " メソッド：上書き：図面情報を新規ファイルに保存する "
    ''' <summary>
    ''' 上書き：図面情報を新規ファイルに保存する
    ''' </summary>
    Public Sub SaveFile()

        '入力チェック：何も入力されていない項目がある場合保存をしない
        If Me.CheckValueNothing = False Then Exit Sub

        ' Reached only after CheckValueNothing found every required box filled. On failure that
        ' check has already focused the empty box and shown its message. The Using block disposes
        ' the dialog however the save ends.
        Using getDialog As New SaveFileDialog

            ' The proposed name ends with today's date as eight digits (year, month, day) in
            ' parentheses, followed by the .calk extension.
            Try
                '初期のファイル名：　ダブルエンドレス支柱の荷重及び強度検討（yyyyMMdd)
                getDialog.FileName = "ダブルエンドレス支柱の荷重及び強度検討(" & Date.Now.Date.ToString("yyyyMMdd") & ").calk"

                '拡張子フィルタ
                getDialog.Filter = "ダブルエンドレス支柱の荷重及び強度検討ファイル(*.calk)|*.calk"

                '表題
                getDialog.Title = "保存先のファイルを選択してください"

                '拡張子を設定する
                getDialog.AddExtension = True
                ' DefaultExt is given without a dot. With AddExtension on, a typed name that has
                ' no extension gets ".calk" appended by the dialog.
                getDialog.DefaultExt = "calk"

                '直前のフォルダを保持
                getDialog.RestoreDirectory = True

                '既に存在するファイルに対し警告する
                getDialog.OverwritePrompt = True

                'パス存在チェック
                getDialog.CheckPathExists = True

                'セーブファイルクラスのインスタンスを作成
                Dim newSaveFile As New ClsShityuKajuSaveFile

                '入力データをセーブファイルにコレクト
                InputSaveDataCollect(newSaveFile)

                ' SaveToBinaryFile receives both the filled save object and the unopened dialog,
                ' and its result picks the message. Only OK and NG are handled, so any other
                ' result ends the method silently.
                Select Case Gslsn08.Sys.FIOsn.SaveToBinaryFile(newSaveFile, getDialog)

                    Case Gslsn08.Sys.FIOsn.FileSOResult.OK
                        ' The success message is given the chosen path from the dialog.
                        Share.MSG_FileSaveOK(getDialog.FileName)

                    Case Gslsn08.Sys.FIOsn.FileSOResult.NG
                        Share.MSG_FileSaveNotOK()

                End Select

            Finally

            End Try

        End Using

    End Sub

#End Region

#Region " メソッド：保存する入力データの設定 "
    ''' <summary>
    ''' 保存する入力データの設定
    ''' </summary>
    Private Sub InputSaveDataCollect(ByVal saveFile As ClsShityuKajuSaveFile)

        'ファイルのバーション
        saveFile.SaveFileVersion = 1000

        'インプット単位モードフラグ
        saveFile.IsInputTaniSI = Me.rdoSi.Checked

        '入力した仕様を設定
        saveFile.InputSuiheiKakudo = Me.txtSuiheiKakudo.Text
        ' Every value is copied as the raw text of its box, not as a parsed number. Whatever
        ' CheckInputScope last wrote into a box is exactly what is saved.
        saveFile.InputShortSpanLength = Me.txtShortSpanLength.Text
        saveFile.InputLongSpanLength = Me.txtLongSpanLength.Text
        saveFile.InputShortSpanShijitenSa = Me.txtShortShijitenSa.Text
        saveFile.InputLongSpanShijitenSa = Me.txtLongShijitenSa.Text
        ' The post number is saved as text here. LoadInputData calls ToString on it when
        ' restoring.
        saveFile.InputShityuNo = Me.txtShityuNo.Text

        '支柱の種類コードを設定
        Select Case Me.cmbShityuSyubetsu.SelectedIndex
            ' The combo index is translated into the save file's post type: 0 is A_BothEnds, 1 is
            ' MON_Middle, 2 is MON_BothEnds. LoadInputData applies the reverse mapping, so the two
            ' Select blocks must stay in step. An index of -1 matches no case and leaves the
            ' property as the new object holds it.
            Case 0
                saveFile.InputShityuSyubetsu = ClsShityuKajuSaveFile.ShityuSyubetsu.A_BothEnds

            Case 1
                saveFile.InputShityuSyubetsu = ClsShityuKajuSaveFile.ShityuSyubetsu.MON_Middle

            Case 2
                saveFile.InputShityuSyubetsu = ClsShityuKajuSaveFile.ShityuSyubetsu.MON_BothEnds

        End Select
        Dim getparam As Object = Nothing                    '新規パラメータ

        '「NTタワーへの支柱取り付け状態の強度検討を行う」をチェックする時
        saveFile.IsNtTowerKentou = Me.ckbNtTowerKyoudKentou.Checked
        ' All fields from here on are written only when the NT tower check is ticked. Otherwise
        ' they keep the new object's values, and LoadInputData reads them back only when
        ' IsNtTowerKentou is True.
        If Me.ckbNtTowerKyoudKentou.Checked = True Then

            Dim dtKasagi As dsDataMainte.KasagiDataTable        'データマスターから読み込む笠木の元データ
            Dim dtNtTower As dsDataMainte.NTTowerDataTable      'データマスターから読み込むNTタワーの元データ
            Dim dtWireVertcal As dsDataMainte.WireDataDataTable    '支線（ルート方向）データ
            Dim dtWireHorizontal As dsDataMainte.WireDataDataTable '支線（ルート直交方向）データ

            '支持柱の取り付け位置によって選択する部材が異なってくる
            Select Case Me.cmbShityuSyubetsu.SelectedIndex
                ' A posts use no Kasagi, so all Kasagi fields are set to Nothing. A file saved as
                ' an A post therefore carries no Kasagi data.
                Case 0  'A柱
                    saveFile.KasagiCount = Nothing
                    saveFile.KasagiAllLength = Nothing
                    saveFile.DtKasagi = Nothing
                    saveFile.KasagiShijitenLength = Nothing
                    saveFile.ShijikiSetPoint = Nothing

                Case 1, 2   'MON柱
                    saveFile.KasagiAllLength = Me.txtKasagiLength.Text

                    getparam = Nothing  '共通パラメータ

                    '選択された笠木の名称をコレクト3
                    dtKasagi = DirectCast(Me.dsMainte.Kasagi.Clone(), dsDataMainte.KasagiDataTable)
                    dtKasagi.TableName = "使用する笠木情報"
                    ' An index of -1 means the combo shows a name restored from an opened file
                    ' rather than a list item; LoadInputData leaves it in exactly that state. In
                    ' that case the row kept in drOpenFileKasagi is saved again. Otherwise the row
                    ' at bsKasagi's current position is used.
                    If Me.cmbKasagi.SelectedIndex = -1 Then
                        dtKasagi.ImportRow(Me.drOpenFileKasagi)
                    Else
                        dtKasagi.ImportRow(DirectCast(Me.bsKasagi.Current, DataRowView).Row)
                    End If
                    saveFile.DtKasagi() = dtKasagi

                    getparam = Nothing  '共通パラメータ

                    saveFile.KasagiShijitenLength = Me.txtKasagiShijitenLength.Text
                    saveFile.ShijikiSetPoint = Me.txtShijikiSetPoint.Text

            End Select

            getparam = Nothing  '共通パラメータ

            '選択されたNTタワーの種類をコレクト3
            dtNtTower = DirectCast(Me.dsMainte.NTTower.Clone(), dsDataMainte.NTTowerDataTable)
            dtNtTower.TableName = "使用するNTタワー情報"
            ' This follows the same rule as the Kasagi combo. If the NT tower combo still shows a
            ' restored name (index -1), drOpenFileNtTower is saved. Otherwise the binding source's
            ' current row is saved.
            If Me.cmbShityuuType.SelectedIndex = -1 Then
                dtNtTower.ImportRow(Me.drOpenFileNtTower)
            Else
                dtNtTower.ImportRow(DirectCast(Me.bsNTTower.Current, DataRowView).Row)
            End If
            saveFile.DtShityuuType() = dtNtTower

            getparam = Nothing  '共通パラメータ

            '支柱条件の設定をコレクト
            saveFile.ShityuuHeight = Me.txtShityuuHeight.Text
            saveFile.ShityuuJyuhuuMenseki = Me.txtJyuhuuMenseki.Text
            saveFile.ShityuuYokoJyuhuuMenseki = Me.txtYokoJyuhuuMenseki.Text
            saveFile.ShityuuSGWindPress = Me.txtSGWindPress.Text
            saveFile.ShityuuBFWindPress = Me.txtBFWindPress.Text
            saveFile.ShityuShijikiWeight = Me.txtShijikiWeight.Text
            ' The A post angle is copied for every post type, even though CheckValueNothing
            ' requires it only while its box is enabled. An empty string can therefore be saved
            ' here.
            saveFile.ShityuAKakudo = Me.txtAShityuuKakudo.Text

            '支線の設定をコレクト
            saveFile.ShisenAnzenritsu = Me.txtShisenAnzenritsu.Text    'ダブルエンドレス専用

            '第１支線（ルート方向）を設定
            getparam = Nothing  '共通パラメータ

            '支線（ルート方向）のウィザード値をコレクト3
            dtWireVertcal = DirectCast(Me.dsMainte.WireData.Clone(), dsDataMainte.WireDataDataTable)
            dtWireVertcal.TableName = "使用する【ルート方向】の支線情報"
            ' The route-direction wire is saved for every post type, using the same -1 rule to
            ' choose between the restored row and the selected row.
            If Me.cmbShisenVertical.SelectedIndex = -1 Then
                dtWireVertcal.ImportRow(Me.drOpenFileShisenVer)
            Else
                dtWireVertcal.ImportRow(DirectCast(Me.bsWireVertical.Current, DataRowView).Row)
            End If
            saveFile.DtShisenVertical() = dtWireVertcal

            '個別設定のコレクト

            Select Case Me.cmbShityuSyubetsu.SelectedIndex
                ' A posts have a single wire. The second wire table and both set angles are
                ' therefore set to Nothing.
                Case 0  'A柱 
                    '2本目の支線は存在しない
                    saveFile.DtShisenHorizontal = Nothing
                    saveFile.ShisenSetKakudoVertical = Nothing
                    saveFile.ShisenSetKakudoHorizontal = Nothing

                Case 1, 2   'MON柱

                    getparam = Nothing  '共通パラメータ

                    '選択された支線（水平）の名称と情報をコレクト3
                    dtWireHorizontal = DirectCast(Me.dsMainte.WireData.Clone(), dsDataMainte.WireDataDataTable)
                    dtWireHorizontal.TableName = "使用する【ルート直角方向】の支線情報"
                    ' For MON posts, the right-angle wire row is chosen the same way: the restored
                    ' row when the combo index is -1, otherwise the binding source's current row.
                    If Me.cmbShisenHorizontal.SelectedIndex = -1 Then
                        dtWireHorizontal.ImportRow(Me.drOpenFileShisenHor)
                    Else
                        dtWireHorizontal.ImportRow(DirectCast(Me.bsWireHorizontal.Current, DataRowView).Row)
                    End If
                    saveFile.DtShisenHorizontal() = dtWireHorizontal

                    getparam = Nothing  '共通パラメータ

                    ' The vertical set angle is saved only for MON middle posts (index 1). For
                    ' index 2 it keeps the new object's value. This matches LoadInputData, which
                    ' restores it only for MON_Middle.
                    If Me.cmbShityuSyubetsu.SelectedIndex = 1 Then
                        saveFile.ShisenSetKakudoVertical = Me.txtShisenSetKakudoVertical.Text
                    End If
                    saveFile.ShisenSetKakudoHorizontal = Me.txtShisenSetKakudoHorizontal.Text

            End Select


            '情報をコレクト３
            Select Case Me.cmbShityuSyubetsu.SelectedIndex
                Case 1, 2   'MON柱の場合
                    ' The selected item is converted with Convert.ToInt32, and a Nothing item
                    ' becomes 0. On load, SelectedItem is set to the integer's string form, so the
                    ' restore finds an item only when the list holds those strings.
                    saveFile.ShisenHorMonShisenJyousuu = Convert.ToInt32(Me.cmbShisenHorMonShisenJyousuu.SelectedItem)

            End Select

        End If

    End Sub
#End Region

#Region " メソッド：上書き：図面情報をファイルから開く "
    ''' <summary>
    ''' 上書き：図面情報をファイルから開く
    ''' </summary>
    Private Sub OpenFile()

        ' Unlike the save dialog, this dialog has CheckFileExists set, so the dialog itself
        ' refuses a typed name that does not exist.
        Using getDialog As New OpenFileDialog

            '拡張子フィルタ
            getDialog.Filter = "ダブルエンドレス支柱の荷重及び強度検討ファイル(*.calk)|*.calk"
            getDialog.Title = "開くファイルを選択してください"
            getDialog.RestoreDirectory = True
            getDialog.CheckFileExists = True
            getDialog.CheckPathExists = True

            Dim getLoadData As Object = Nothing

            ' OpenFromBinaryFile shows the dialog and fills getLoadData through its ByRef
            ' argument. NG is reported as a damaged file. Any other result besides OK does
            ' nothing.
            Select Case Gslsn08.Sys.FIOsn.OpenFromBinaryFile(getDialog, getLoadData)

                Case Gslsn08.Sys.FIOsn.FileSOResult.NG
                    PLCMessage.Share.MSG_DamageFileOpen()

                Case Gslsn08.Sys.FIOsn.FileSOResult.OK

                    Dim loadFile As ClsShityuKajuSaveFile

                    Try
                        ' DirectCast throws when the file holds an object of another type, and the
                        ' Catch reports that as a wrong file type. The same Try also wraps
                        ' LoadInputData, so any exception while filling the controls gives the
                        ' same message. In that case the screen is left partly filled after it was
                        ' cleared.
                        loadFile = DirectCast(getLoadData, ClsShityuKajuSaveFile)

                        Me.LoadInputData(loadFile)

                        ' The completion message appears only once every control has been filled
                        ' without an exception.
                        MessageBoxCust.Show("ファイルの読み込みが完了しました。", "読込み完了", MessageBoxButtons.OK, MessageBoxIcon.Information)

                    Catch ex As Exception
                        PLCMessage.Share.MSG_FileOpenNotType("ダブルエンドレス支柱の荷重及び強度検討")

                    End Try

            End Select

        End Using

    End Sub

#End Region

#Region " メソッド：上書き：図面情報を読み込む "
    ''' <summary>
    ''' 上書き：図面情報を読み込む
    ''' </summary>
    Private Sub LoadInputData(ByVal loadFile As ClsShityuKajuSaveFile)

        '画面を初期状態に設定
        Me.ClearAllControlInputData()

        'インプット単位モードの設定
        Me.TaniSettings(loadFile.IsInputTaniSI)

        '入力された仕様を設定
        Me.txtSuiheiKakudo.Text = loadFile.InputSuiheiKakudo
        ' The screen was already cleared and the unit mode already applied before any text is
        ' written back. So nothing those two calls reset can overwrite the restored values.
        Me.txtShortSpanLength.Text = loadFile.InputShortSpanLength
        Me.txtLongSpanLength.Text = loadFile.InputLongSpanLength
        Me.txtShortShijitenSa.Text = loadFile.InputShortSpanShijitenSa
        Me.txtLongShijitenSa.Text = loadFile.InputLongSpanShijitenSa
        Me.txtShityuNo.Text = loadFile.InputShityuNo.ToString

        ' The saved post type is mapped back to its combo index, the reverse of the Select in
        ' InputSaveDataCollect. A value outside the three cases leaves the combo as the clearing
        ' left it.
        Select Case loadFile.InputShityuSyubetsu
            Case ClsShityuKajuSaveFile.ShityuSyubetsu.A_BothEnds
                Me.cmbShityuSyubetsu.SelectedIndex = 0

            Case ClsShityuKajuSaveFile.ShityuSyubetsu.MON_Middle
                Me.cmbShityuSyubetsu.SelectedIndex = 1

            Case ClsShityuKajuSaveFile.ShityuSyubetsu.MON_BothEnds
                Me.cmbShityuSyubetsu.SelectedIndex = 2
        End Select

        'NTタワーへの支柱取り付け状態の強度検討の有無をコレクト
        Me.ckbNtTowerKyoudKentou.Checked = loadFile.IsNtTowerKentou

        ' The NT tower fields are restored only when the file says they were saved. This mirrors
        ' the condition used in InputSaveDataCollect.
        If loadFile.IsNtTowerKentou = True Then

            Select Case loadFile.InputShityuSyubetsu

                Case ClsShityuKajuSaveFile.ShityuSyubetsu.MON_Middle, _
                ClsShityuKajuSaveFile.ShityuSyubetsu.MON_BothEnds
                    'コントロールに選択された笠木の数字をコレクト 
                    Me.txtKasagiLength.Text = loadFile.KasagiAllLength
                    '選択された笠木の名称をコンボボックスにコレクト
                    'ビューコンボボックスにインデックスは設定されている
                    Me.drOpenFileKasagi = loadFile.DrKasagi
                    ' The index is cleared first and the text set afterwards, since clearing the
                    ' selection can also clear the shown text. The combo then displays the saved
                    ' name without any list item selected. That -1 state is what makes
                    ' InputSaveDataCollect save drOpenFileKasagi rather than bsKasagi.Current.
                    Me.cmbKasagi.SelectedIndex = -1
                    ' The shown name is read from the saved row by the column name taken from
                    ' dsMainte's Kasagi table. The saved row must therefore still carry a column
                    ' of that name.
                    Me.cmbKasagi.Text = loadFile.DrKasagi(Me.dsMainte.Kasagi.KasagiViewNameColumn.ColumnName).ToString

                    '笠木の支持点間距離の設定をコントロールにコレクト
                    Me.txtKasagiShijitenLength.Text = loadFile.KasagiShijitenLength
                    Me.txtShijikiSetPoint.Text = loadFile.ShijikiSetPoint

            End Select

            '選択されたNTタワーの種類をコレクト
            'ビューコンボボックスにインデックスは設定されている
            Me.drOpenFileNtTower = loadFile.DrShityuuType
            ' The NT tower combo gets the same treatment as the Kasagi combo: the index is
            ' cleared, the row is kept in drOpenFileNtTower, and the saved view name is shown as
            ' text.
            Me.cmbShityuuType.SelectedIndex = -1
            Me.cmbShityuuType.Text = loadFile.DrShityuuType(Me.dsMainte.NTTower.NtTowerViewNameColumn.ColumnName).ToString


            '支柱条件をコレクト
            Me.txtShityuuHeight.Text = loadFile.ShityuuHeight       '高さ
            Me.txtJyuhuuMenseki.Text = loadFile.ShityuuJyuhuuMenseki      '受風面積：路線方向
            Me.txtYokoJyuhuuMenseki.Text = loadFile.ShityuuYokoJyuhuuMenseki     '受風面積：直角方向
            Me.txtSGWindPress.Text = loadFile.ShityuuSGWindPress     '風圧：路線方向
            Me.txtBFWindPress.Text = loadFile.ShityuuBFWindPress     '風圧：直角方向
            Me.txtShijikiWeight.Text = loadFile.ShityuShijikiWeight

            Me.txtAShityuuKakudo.Text = loadFile.ShityuAKakudo


            '支線をコレクト
            Me.txtShisenAnzenritsu.Text = loadFile.ShisenAnzenritsu

            ' fullName is reused for both wires. It only carries the view name from the saved row
            ' into the combo's text.
            Dim fullName As String    'コンボボックスにインデックスを設定

            '第１支線（ルート方向）
            'ビューコンボボックスにインデックスは設定されている

            Me.drOpenFileShisenVer = loadFile.DrShisenVertical

            ' The vertical wire combo is put into the restored-name state (-1) before its text is
            ' set, so a later save reuses drOpenFileShisenVer.
            Me.cmbShisenVertical.SelectedIndex = -1

            fullName = loadFile.DrShisenVertical(Me.dsMainte.WireData.WireViewNameColumn.ColumnName).ToString

            Me.cmbShisenVertical.Text = fullName

            Select Case loadFile.InputShityuSyubetsu

                Case ClsShityuKajuSaveFile.ShityuSyubetsu.MON_Middle, _
                     ClsShityuKajuSaveFile.ShityuSyubetsu.MON_BothEnds

                    '第2支線（ルート直角方向）
                    'ビューコンボボックスにインデックスは設定されている
                    Me.drOpenFileShisenHor = loadFile.DrShisenHorizontal

                    ' The right-angle wire exists only for MON posts. It is restored the same way
                    ' into the -1 state, backed by drOpenFileShisenHor.
                    Me.cmbShisenHorizontal.SelectedIndex = -1

                    fullName = loadFile.DrShisenHorizontal(Me.dsMainte.WireData.WireViewNameColumn.ColumnName).ToString
                    Me.cmbShisenHorizontal.Text = fullName

                    'MON支柱時の設定角度をコレクト3
                    If loadFile.InputShityuSyubetsu = ClsShityuKajuSaveFile.ShityuSyubetsu.MON_Middle Then
                        ' The vertical set angle is restored only for MON middle posts, the one
                        ' type for which InputSaveDataCollect writes it.
                        Me.txtShisenSetKakudoVertical.Text = loadFile.ShisenSetKakudoVertical
                    End If
                    Me.txtShisenSetKakudoHorizontal.Text = loadFile.ShisenSetKakudoHorizontal

            End Select

            '情報をコレクト３
            Select Case loadFile.InputShityuSyubetsu

                Case ClsShityuKajuSaveFile.ShityuSyubetsu.MON_Middle, _
                     ClsShityuKajuSaveFile.ShityuSyubetsu.MON_BothEnds

                    ' SelectedItem is set to the saved count's string form. It selects an item
                    ' only if the list contains that exact string.
                    Me.cmbShisenHorMonShisenJyousuu.SelectedItem = loadFile.ShisenHorMonShisenJyousuu.ToString

            End Select

        End If

    End Sub

#End Region

#Region " メソッド：入力された値が設定されている範囲内かどうかのチェックし、正しくない値なら元に戻す "
    ''' <summary>
    ''' 入力された値が設定されている範囲内かどうかのチェックし、正しくない値なら元に戻す
    ''' </summary>
    Private Sub CheckInputScope(ByVal textbox As TextBox)

        ' The four settings start at zero and each branch below replaces them for one known box. A
        ' box matched by no branch keeps min and max at "0". Afterwards, non-empty text is checked
        ' against min and max by CheckValueScope. Only if that check passes is the value passed to
        ' MyRoundDown with DecimalPointcount places and formatted with ZeroScope as the pattern;
        ' for example, with 5 as the result, the "0.0" pattern shows "5.0".
        Dim MinScope As String = "0"            'インプットスコープの最小値
        Dim MaxScope As String = "0"            'インプットスコープの最大値
        Dim DecimalPointcount As Integer = 0    '小数点の桁数
        Dim ZeroScope As String = "0"           'インプットスコープがない場合の０置換設定

        ' Boxes are identified by reference with Equals. One method can thus hold the range rules
        ' for every listed box.
        If textbox.Equals(txtSuiheiKakudo) = True Then '水平角度
            MinScope = "0"
            MaxScope = "90"
            DecimalPointcount = 0
            ZeroScope = "0"

        ElseIf textbox.Equals(txtShortSpanLength) = True Then '短径間長
            ' Both span lengths allow 1.0 to 999.0 with one decimal. ZeroScope "0.0" always shows
            ' exactly one decimal digit.
            MinScope = "1.0"
            MaxScope = "999.0"
            DecimalPointcount = 1
            ZeroScope = "0.0"

        ElseIf textbox.Equals(txtLongSpanLength) = True Then '長径間長
            MinScope = "1.0"
            MaxScope = "999.0"
            DecimalPointcount = 1
            ZeroScope = "0.0"

        ElseIf textbox.Equals(txtShortShijitenSa) = True Then '短径間側支持点高低差
            ' The height differences may be negative, from -200.0 to 200.0. For both-end posts,
            ' CheckRyoutanHashiraShortSpanShijitensa further requires the short-span value to be
            ' at least 0.1.
            MinScope = "-200.0"
            MaxScope = "200.0"
            DecimalPointcount = 1
            ZeroScope = "0.0"

        ElseIf textbox.Equals(txtLongShijitenSa) = True Then '長径間側支持点高低差
            MinScope = "-200.0"
            MaxScope = "200.0"
            DecimalPointcount = 1
            ZeroScope = "0.0"

        ElseIf textbox.Equals(txtShityuNo) = True Then '支柱Ｎｏ
            MinScope = "1"
            MaxScope = "17"
            DecimalPointcount = 0
            ZeroScope = "0"

        ElseIf textbox.Equals(txtShityuuHeight) = True Then '高さ
            MinScope = "1.0"
            MaxScope = "30.0"
            DecimalPointcount = 1
            ZeroScope = "0.0"

        ElseIf textbox.Equals(txtJyuhuuMenseki) = True Then '受風面積
            ' The wind-receiving areas take three decimals between 0.001 and 1.000. A value that
            ' rounds down to zero is still compared against the minimum by CheckValueScope first.
            MinScope = "0.001"
            MaxScope = "1.000"
            DecimalPointcount = 3
            ZeroScope = "0.000"

        ElseIf textbox.Equals(txtYokoJyuhuuMenseki) = True Then
            MinScope = "0.001"
            MaxScope = "1.000"
            DecimalPointcount = 3
            ZeroScope = "0.000"

        ElseIf textbox.Equals(txtSGWindPress) = True Then '風圧
            ' The wind pressure range depends on the unit mode. With IsSiInput True it is 0.01 to
            ' 9.00 with two decimals; otherwise it is a whole number from 1 to 900.
            If Me.IsSiInput = True Then
                MinScope = "0.01"
                MaxScope = "9.00"
                DecimalPointcount = 2
                ZeroScope = "0.00"
            Else
                MinScope = "1"
                MaxScope = "900"
                DecimalPointcount = 0
                ZeroScope = "0"
            End If

        ElseIf textbox.Equals(txtBFWindPress) = True Then
            If Me.IsSiInput = True Then
                MinScope = "0.01"
                MaxScope = "9.00"
                DecimalPointcount = 2
                ZeroScope = "0.00"
            Else
                MinScope = "1"
                MaxScope = "900"
                DecimalPointcount = 0
                ZeroScope = "0"
            End If


        ElseIf textbox.Equals(txtShijikiWeight) = True Then '支持器重量
            MinScope = "10"
            MaxScope = "500"
            DecimalPointcount = 0
            ZeroScope = "0"

        ElseIf textbox.Equals(txtAShityuuKakudo) = True Then 'Ａ柱角度
            MinScope = "1"
            MaxScope = "90"
            DecimalPointcount = 0
            ZeroScope = "0"

        ElseIf textbox.Equals(txtKasagiLength) = True Then '笠木の長さ

            '入力されているかを調べる

            If String.IsNullOrEmpty(Me.txtKasagiLength.Text) = True OrElse _
            Me.enterKasagiLenght <> Me.txtKasagiLength.Text Then 'フォーカス入場時と値が異なる
                '笠木の支持点間距離と支持器の設置位置をクリア
                Me.txtKasagiShijitenLength.Clear()
                Me.txtShijikiSetPoint.Clear()
            End If

            MinScope = "60"
            MaxScope = "700"
            DecimalPointcount = 0
            ZeroScope = "0"

        ElseIf textbox.Equals(txtKasagiShijitenLength) = True Then '笠木の支持点間距離

            ' A changed or emptied support-point distance clears the support fitting position,
            ' because that position's maximum is computed from the distance.
            If String.IsNullOrEmpty(Me.txtKasagiShijitenLength.Text) = True OrElse _
            Me.enterKasagiShijitenLength <> Me.txtKasagiShijitenLength.Text Then 'フォーカス入場時と値が異なる
                '支持器の設置位置をクリア
                Me.txtShijikiSetPoint.Clear()
            End If

            '笠木の全長の入力を調べて

            If String.IsNullOrEmpty(Me.txtKasagiLength.Text) = True AndAlso String.IsNullOrEmpty(Me.txtKasagiShijitenLength.Text) = False Then
                ' The support-point distance cannot be checked without a Kasagi length, since that
                ' length is its maximum. The entry is discarded and focus goes back to the length
                ' box.
                MessageBoxCust.Show("笠木の全長が未入力です。" & vbNewLine & "笠木の全長を先に入力してください。", "笠木の全長を先に入力してください。", _
                                                       MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Me.txtKasagiShijitenLength.Clear()
                Me.txtKasagiLength.Select()
                Exit Sub
            End If

            ' With either box empty there is no range to check, so the method ends without
            ' formatting.
            If String.IsNullOrEmpty(Me.txtKasagiLength.Text) OrElse String.IsNullOrEmpty(Me.txtKasagiShijitenLength.Text) = True Then
                Exit Sub
            End If

            MinScope = "60"
            ' The maximum is the current Kasagi length text. For example, a length of 300 allows a
            ' support-point distance from 60 to 300.
            MaxScope = Me.txtKasagiLength.Text
            DecimalPointcount = 0
            ZeroScope = "0"

        ElseIf textbox.Equals(txtShijikiSetPoint) = True Then '支持器の設置位置

            ' The fitting position depends on the support-point distance. Without that distance
            ' the entry is discarded and focus is moved to the distance box.
            If String.IsNullOrEmpty(Me.txtKasagiShijitenLength.Text) = True AndAlso String.IsNullOrEmpty(Me.txtShijikiSetPoint.Text) = False Then
                MessageBoxCust.Show("笠木の支持点間距離が未入力です。" & vbNewLine & "笠木の支持点間距離を先に入力してください。", "笠木の支持点間距離を先に入力してください。", _
                                                           MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Me.txtShijikiSetPoint.Clear()
                Me.txtKasagiShijitenLength.Select()
                Exit Sub
            End If

            If String.IsNullOrEmpty(Me.txtKasagiShijitenLength.Text) OrElse String.IsNullOrEmpty(Me.txtShijikiSetPoint.Text) = True Then
                Exit Sub
            End If

            Dim shijitenLengthMin As Decimal = 20   '支持点間寸法の最小値


            ' The maximum is the support-point distance minus 20. For example, a distance of 150
            ' allows positions from 20 to 130. The distance box is kept at zero decimals by its
            ' own branch, so its text is parsed as an integer.
            Dim shijitenLengthMax As Decimal = Decimal.Subtract(Convert.ToInt32(Me.txtKasagiShijitenLength.Text), shijitenLengthMin) '支持点間寸法の最大値：支持点間距離-最小値

            MinScope = shijitenLengthMin.ToString
            MaxScope = shijitenLengthMax.ToString
            DecimalPointcount = 0
            ZeroScope = "0"

        ElseIf textbox.Equals(txtShisenAnzenritsu) = True Then '支線の安全率
            ' The safety factor allows 1.0 to 10.0 with one decimal.
            MinScope = "1.0"
            MaxScope = "10.0"
            DecimalPointcount = 1
            ZeroScope = "0.0"

        ElseIf textbox.Equals(txtShisenSetKakudoHorizontal) = True Then '支線設置角度（ルート直角方向）
            ' Both wire set angles allow 1.0 to 89.0 degrees with one decimal, so the ends 0 and
            ' 90 are excluded.
            MinScope = "1.0"
            MaxScope = "89.0"
            DecimalPointcount = 1
            ZeroScope = "0.0"

        ElseIf textbox.Equals(txtShisenSetKakudoVertical) = True Then '支線設置角度（ルート方向）
            MinScope = "1.0"
            MaxScope = "89.0"
            DecimalPointcount = 1
            ZeroScope = "0.0"

        End If

        'インプットスコープのチェック
        If String.IsNullOrEmpty(textbox.Text) = False AndAlso Sys.Check.CheckValueScope(textbox, MinScope, MaxScope, False, True) = True Then

            '小数点桁数を整える
            textbox.Text = Sys.MathSn.MyRoundDown(Decimal.Parse(textbox.Text), DecimalPointcount, False, "").ToString(ZeroScope)

        End If

    End Sub
#End Region

#Region " メソッド：すべての値設定コントロールの入力をチェックする "
    ''' <summary>
    ''' 処理：すべての値設定コントロールの入力をチェックする
    ''' </summary>
    Private Function CheckValueNothing() As Boolean

        '新規パラメータ
        Dim getParam As Object = Nothing

        ' The boxes are checked in screen order. At the first empty box, focus moves there, its
        ' Name2 is shown in the no-input message, and False is returned so SaveFile stops. Only
        ' emptiness is tested here; ranges are left to CheckInputScope.
        If String.IsNullOrEmpty(Me.txtSuiheiKakudo.Text) = True Then
            Me.txtSuiheiKakudo.Select()
            Share.MSG_NoInput(Me.txtSuiheiKakudo.Name2)
            Return False
        End If
        If String.IsNullOrEmpty(Me.txtShortSpanLength.Text) = True Then
            Me.txtShortSpanLength.Select()
            Share.MSG_NoInput(Me.txtShortSpanLength.Name2)
            Return False
        End If
        If String.IsNullOrEmpty(Me.txtLongSpanLength.Text) = True Then
            Me.txtLongSpanLength.Select()
            Share.MSG_NoInput(Me.txtLongSpanLength.Name2)
            Return False
        End If
        If String.IsNullOrEmpty(Me.txtShortShijitenSa.Text) = True Then
            Me.txtShortShijitenSa.Select()
            Share.MSG_NoInput(Me.txtShortShijitenSa.Name2)
            Return False
        End If
        If String.IsNullOrEmpty(Me.txtLongShijitenSa.Text) = True Then
            Me.txtLongShijitenSa.Select()
            Share.MSG_NoInput(Me.txtLongShijitenSa.Name2)
            Return False
        End If
        If String.IsNullOrEmpty(Me.txtShityuNo.Text) = True Then
            Me.txtShityuNo.Select()
            Share.MSG_NoInput(Me.txtShityuNo.Name2)
            Return False
        End If

        getParam = Nothing
        Dim s As Object = Nothing

        '「NTタワーへの支柱取り付け状態の強度検討を行う」をチェックする時
        If Me.ckbNtTowerKyoudKentou.Checked = True Then
            ' The three Kasagi boxes are required only while their group box is enabled. With the
            ' group disabled, empty Kasagi values pass.
            If Me.gpbKasagiCondition.Enabled = True Then
                If String.IsNullOrEmpty(Me.txtKasagiLength.Text) = True Then
                    Me.txtKasagiLength.Select()
                    Share.MSG_NoInput(Me.txtKasagiLength.Name2)
                    Return False
                End If
                If String.IsNullOrEmpty(Me.txtKasagiShijitenLength.Text) = True Then
                    Me.txtKasagiShijitenLength.Select()
                    Share.MSG_NoInput(Me.txtKasagiShijitenLength.Name2)
                    Return False
                End If
                If String.IsNullOrEmpty(Me.txtShijikiSetPoint.Text) = True Then
                    Me.txtShijikiSetPoint.Select()
                    Share.MSG_NoInput(Me.txtShijikiSetPoint.Name2)
                    Return False
                End If
            End If
            If String.IsNullOrEmpty(Me.txtShityuuHeight.Text) = True Then
                Me.txtShityuuHeight.Select()
                Share.MSG_NoInput(Me.txtShityuuHeight.Name2)
                Return False
            End If
            If String.IsNullOrEmpty(Me.txtJyuhuuMenseki.Text) = True Then
                Me.txtJyuhuuMenseki.Select()
                Share.MSG_NoInput(Me.txtJyuhuuMenseki.Name2)
                Return False
            End If
            If String.IsNullOrEmpty(Me.txtYokoJyuhuuMenseki.Text) = True Then
                Me.txtYokoJyuhuuMenseki.Select()
                Share.MSG_NoInput(Me.txtYokoJyuhuuMenseki.Name2)
                Return False
            End If
            If String.IsNullOrEmpty(Me.txtSGWindPress.Text) = True Then
                Me.txtSGWindPress.Select()
                Share.MSG_NoInput(Me.txtSGWindPress.Name2)
                Return False
            End If
            If String.IsNullOrEmpty(Me.txtBFWindPress.Text) = True Then
                Me.txtBFWindPress.Select()
                Share.MSG_NoInput(Me.txtBFWindPress.Name2)
                Return False
            End If
            If String.IsNullOrEmpty(Me.txtShijikiWeight.Text) = True Then
                Me.txtShijikiWeight.Select()
                Share.MSG_NoInput(Me.txtShijikiWeight.Name2)
                Return False
            End If
            ' The A post angle and the two wire set angles are required only while their boxes are
            ' enabled. A disabled empty box does not block the save.
            If Me.txtAShityuuKakudo.Enabled = True AndAlso String.IsNullOrEmpty(Me.txtAShityuuKakudo.Text) = True Then
                Me.txtAShityuuKakudo.Select()
                Share.MSG_NoInput(Me.txtAShityuuKakudo.Name2)
                Return False
            End If

            ' The safety factor is always required once the NT tower check is on, whatever the
            ' post type.
            If String.IsNullOrEmpty(Me.txtShisenAnzenritsu.Text) = True Then
                Me.txtShisenAnzenritsu.Select()
                Share.MSG_NoInput(Me.txtShisenAnzenritsu.Name2)
                Return False

            End If

            If Me.txtShisenSetKakudoVertical.Enabled = True AndAlso String.IsNullOrEmpty(Me.txtShisenSetKakudoVertical.Text) = True Then
                Me.txtShisenSetKakudoVertical.Select()
                Share.MSG_NoInput(Me.txtShisenSetKakudoVertical.Name2)
                Return False

            End If
            If Me.txtShisenSetKakudoHorizontal.Enabled = True AndAlso String.IsNullOrEmpty(Me.txtShisenSetKakudoHorizontal.Text) = True Then
                Me.txtShisenSetKakudoHorizontal.Select()
                Share.MSG_NoInput(Me.txtShisenSetKakudoHorizontal.Name2)
                Return False

            End If

        End If
        s = Nothing

        ' True means every box required under the current check states holds some text. It does
        ' not mean the text is within range.
        Return True

    End Function

#End Region

#Region " メソッド：両端柱指定の時「短径間側支持点高低差」の入力値が0.1未満かどうかをチェックする "
    ''' <summary>
    '''両端柱指定の時「短径間側支持点高低差」の入力値が0.1未満ならメッセージを表示し、Falseを返す
    ''' </summary>
    Private Function CheckRyoutanHashiraShortSpanShijitensa() As Boolean

        '支柱種類選択コンボボックスの処理
        Select Case Me.cmbShityuSyubetsu.SelectedIndex
                '両端柱が選択されている時
            Case 0, 2
                ' Indexes 0 and 2 are the both-end post types. Convert.ToDecimal parses the text,
                ' and any value under 0.1 fails: "0.0" and "-5.0" both show the message, focus the
                ' box and return False, while "0.1" passes. So negative differences that
                ' CheckInputScope allows are rejected here for these types.
                If String.IsNullOrEmpty(Me.txtShortShijitenSa.Text) = False AndAlso _
                    Convert.ToDecimal(Me.txtShortShijitenSa.Text) < 0.1 Then
                    'short spanが"0.1未満"なら
                    MessageBoxCust.Show("両端柱選択時の短径間側支持点高低差は【0.1以上】で入力してください。", "短径間側支持点高低差の入力確認", _
                                         MessageBoxButtons.OK, MessageBoxIcon.Information)
                    Me.txtShortShijitenSa.Select()
                    Return False

                End If

        End Select

        ' Index 1, no selection, or an empty short-span box all return True without a message.
        Return True

    End Function

#End Region

End Class
