' Gathers the entered support, crossbeam, tower and wire conditions into the shared structures
' g_sShityuJoken and g_sShityuKyoudJoken, runs the load checks, and opens a result dialog.
' CalcStart drives the order: input checks first, then InputDataCollect, then Calculation, and a
' result form only if Calculation returns True. Calculation records whether each stage finished
' through PINF_setCalcFin. The tower strength stage runs only when ckbNtTowerKyoudKentou is
' ticked. The DataMainte methods open a maintenance dialog and reload the lookup tables behind the
' combo boxes.
Imports System.Math
Imports Gslsn08.Sys
Imports Gslsn08.Win.Forms
Imports PLCMessage
Imports DoubleEndlessMethodCarrierSakudou.ClsShityuKajuSaveFile
Imports DoubleEndlessMethodCarrierSakudou.modPrintFin.calcType
Partial Public Class FrmShityuuInput
  Inherits System.Windows.Forms.Form

#Region "フィールド"
#End Region

#Region "メソッド"
  ''' <summary>
  ''' Converts control text straight into the global structures. Convert.ToInt32 and
  ''' Convert.ToDecimal throw FormatException on empty or non-numeric text, so CalcStart calls the
  ''' input checks before this method.
  ''' </summary>
  Private Sub InputDataCollect()
    g_sShityuJoken.SSITA = Convert.ToInt32(txtSuiheiKakudo.Text)  '斜張橋の傾斜角度
    g_sShityuJoken.SSW = Convert.ToDecimal(txtShortSpanLength.Text)  '斜張橋の短スパン長さ
    g_sShityuJoken.SSO = Convert.ToDecimal(txtLongSpanLength.Text)  '斜張橋の長スパン長さ
    g_sShityuJoken.SHW = Convert.ToDecimal(txtShortShijitenSa.Text)  '斜張橋の短スパン指示点さ
    g_sShityuJoken.SHO = Convert.ToDecimal(txtLongShijitenSa.Text)  '斜張橋の長スパン指示点さ
    g_sShityuJoken.SNO = Convert.ToInt32(txtShityuNo.Text)  '支柱並び数　　１：単列　 ２：複列

    ' Index 0, 1 and 2 map to the three support kinds. Any other index, such as -1, leaves SS
    ' unchanged. SS must be set here, before the strength section tests it.
    Select Case cmbShityuSyubetsu.SelectedIndex
      Case 0
        g_sShityuJoken.SS = ClsShityuKajuSaveFile.ShityuSyubetsu.A_BothEnds
      Case 1
        g_sShityuJoken.SS = ClsShityuKajuSaveFile.ShityuSyubetsu.MON_Middle
      Case 2
        g_sShityuJoken.SS = ClsShityuKajuSaveFile.ShityuSyubetsu.MON_BothEnds
    End Select
    ' When the box is unticked, g_sShityuKyoudJoken is not touched and keeps whatever values it
    ' held before.
    If ckbNtTowerKyoudKentou.Checked Then
      If Me.gpbKasagiCondition.Enabled Then
        ' Index -1 means no list row is selected, so the row held in drOpenFileKasagi is used
        ' instead of the binding source's current row.
        If cmbKasagi.SelectedIndex = -1 Then
          g_sShityuKyoudJoken.Kasagi = drOpenFileKasagi
        Else
          g_sShityuKyoudJoken.Kasagi = DirectCast(DirectCast(bsKasagi.Current, DataRowView).Row, dsDataMainte.KasagiRow)
        End If
        ' Looks up the name by the crossbeam row's Material ID, so the Material table must contain
        ' that ID.
        g_sShityuKyoudJoken.KasagiZaishitsu = dsMainte.Material.FindByID(g_sShityuKyoudJoken.Kasagi.Material).MaterialName
        g_sShityuKyoudJoken.KasagiAllLength = Convert.ToInt32(txtKasagiLength.Text)
        g_sShityuKyoudJoken.KasagiShijitenLength = Convert.ToInt32(txtKasagiShijitenLength.Text)
        g_sShityuKyoudJoken.KasagiShijikiSetPoint = Convert.ToInt32(txtShijikiSetPoint.Text)
        ' asks is the span on the far side of the set point, and the larger of the two spans is
        ' kept. For example, a length of 5000 with a set point of 2000 gives asks 3000, which is
        ' stored. A set point of 3500 gives asks 1500, so 3500 is stored. When the two are equal,
        ' the set point is stored.
        Dim asks As Integer = g_sShityuKyoudJoken.KasagiShijitenLength - g_sShityuKyoudJoken.KasagiShijikiSetPoint
        If asks > g_sShityuKyoudJoken.KasagiShijikiSetPoint Then
          g_sShityuKyoudJoken.KasagiShijikiSetPointLarge = asks
        Else
          g_sShityuKyoudJoken.KasagiShijikiSetPointLarge = g_sShityuKyoudJoken.KasagiShijikiSetPoint
        End If
      End If

      If cmbShityuuType.SelectedIndex = -1 Then
        g_sShityuKyoudJoken.ShityuType = drOpenFileNtTower
      Else
        g_sShityuKyoudJoken.ShityuType = DirectCast(DirectCast(bsNTTower.Current, DataRowView).Row, dsDataMainte.NTTowerRow)
      End If

      g_sShityuKyoudJoken.ShityuHeight = Convert.ToDecimal(txtShityuuHeight.Text)
      g_sShityuKyoudJoken.ShityuJyuhuMenseki = Convert.ToDecimal(txtJyuhuuMenseki.Text)
      g_sShityuKyoudJoken.ShityuYokoJyuhuMenseki = Convert.ToDecimal(txtYokoJyuhuuMenseki.Text)

      ' IsSiInput tells which unit the text boxes hold. The other unit is derived with TaniTrans,
      ' so both the SI and CGS fields are filled in either branch.
      If IsSiInput Then
        g_sShityuKyoudJoken.ShityuSGWindPressSI = Convert.ToDecimal(txtSGWindPress.Text)
        g_sShityuKyoudJoken.ShityuSGWindPressCGS = Gslsn08.Sys.ConvertSn.TaniTrans(g_sShityuKyoudJoken.ShityuSGWindPressSI, Gslsn08.Sys.ConvertSn.TaniTrans_Type.NewtonPerSquareMeters_Kgf52)
        g_sShityuKyoudJoken.ShityuBFWindPressSI = Convert.ToDecimal(txtBFWindPress.Text)  'CODEでは、計算後に計算する
        g_sShityuKyoudJoken.ShityuBFWindPressCGS = Gslsn08.Sys.ConvertSn.TaniTrans(g_sShityuKyoudJoken.ShityuBFWindPressSI, Gslsn08.Sys.ConvertSn.TaniTrans_Type.NewtonPerSquareMeters_Kgf52)
      Else
        g_sShityuKyoudJoken.ShityuSGWindPressCGS = Convert.ToDecimal(txtSGWindPress.Text)
        g_sShityuKyoudJoken.ShityuSGWindPressSI = Gslsn08.Sys.ConvertSn.TaniTrans(g_sShityuKyoudJoken.ShityuSGWindPressCGS, Gslsn08.Sys.ConvertSn.TaniTrans_Type.Kgf52_NewtonPerSquareMeters)
        g_sShityuKyoudJoken.ShityuBFWindPressCGS = Convert.ToDecimal(txtBFWindPress.Text)  'CODEでは、計算後に計算する
        g_sShityuKyoudJoken.ShityuBFWindPressSI = Gslsn08.Sys.ConvertSn.TaniTrans(g_sShityuKyoudJoken.ShityuBFWindPressCGS, Gslsn08.Sys.ConvertSn.TaniTrans_Type.Kgf52_NewtonPerSquareMeters)
      End If

      g_sShityuKyoudJoken.ShityuShijikiWeight = Convert.ToInt32(Me.txtShijikiWeight.Text)
      ' The tower angle is read only for the A_BothEnds kind.
      If g_sShityuJoken.SS = ShityuSyubetsu.A_BothEnds Then
        g_sShityuKyoudJoken.NtTowerATyoukakuDeg = Convert.ToInt32(txtAShityuuKakudo.Text)
      End If

      g_sShityuKyoudJoken.ShisenAnzenritsu = Convert.ToDecimal(txtShisenAnzenritsu.Text)

      If cmbShisenVertical.SelectedIndex = -1 Then
        g_sShityuKyoudJoken.ShisenVertical = drOpenFileShisenVer
      Else
        g_sShityuKyoudJoken.ShisenVertical = DirectCast(DirectCast(bsWireVertical.Current, DataRowView).Row, dsDataMainte.WireDataRow)
      End If

      Select Case cmbShityuSyubetsu.SelectedIndex
        Case 0  '両端とも指示腕
          ' For kinds 0 and 2 the vertical wire angle is computed as atan(SSW / SHW) rather than
          ' typed in. Degrees are rounded to one decimal through ToString("0.0"), while the
          ' radians keep full precision. For example, SSW equal to SHW gives 0.785398 rad and 45.0
          ' deg. A zero SHW throws DivideByZeroException on the Decimal division.
          g_sShityuKyoudJoken.ShisenSetKakudoVerticalRad = CDec(Math.Atan(g_sShityuJoken.SSW / g_sShityuJoken.SHW))
          g_sShityuKyoudJoken.ShisenSetKakudoVerticalDeg = Convert.ToDecimal((g_sShityuKyoudJoken.ShisenSetKakudoVerticalRad * 180 / Math.PI).ToString("0.0"))
        Case 1  '中間門形　ラーメン支柱
          ' Kind 1 uses the typed vertical angle and derives the radians from it, the reverse of
          ' kinds 0 and 2.
          g_sShityuKyoudJoken.ShisenSetKakudoVerticalDeg = Convert.ToDecimal(txtShisenSetKakudoVertical.Text)
          g_sShityuKyoudJoken.ShisenSetKakudoVerticalRad = g_sShityuKyoudJoken.ShisenSetKakudoVerticalDeg * Math.PI / 180

          If cmbShisenHorizontal.SelectedIndex = -1 Then
            g_sShityuKyoudJoken.ShisenHorizontal = drOpenFileShisenHor
          Else
            g_sShityuKyoudJoken.ShisenHorizontal = DirectCast(DirectCast(bsWireHorizontal.Current, DataRowView).Row, dsDataMainte.WireDataRow)
          End If

          g_sShityuKyoudJoken.ShisenSetKakudoHorizontalDeg = Convert.ToDecimal(txtShisenSetKakudoHorizontal.Text)
          g_sShityuKyoudJoken.ShisenSetKakudoHorizontalRad = g_sShityuKyoudJoken.ShisenSetKakudoHorizontalDeg * Math.PI / 180
          ' With nothing selected, SelectedItem is Nothing and Convert.ToInt32 returns 0.
          g_sShityuKyoudJoken.ShisenHorMonShisenJyousuu = Convert.ToInt32(cmbShisenHorMonShisenJyousuu.SelectedItem)
        ' Kind 2 combines the other two cases: the vertical angle is computed as for kind 0, and
        ' the horizontal wire and angle are read as for kind 1.
        Case 2  '両端頭戸

          g_sShityuKyoudJoken.ShisenSetKakudoVerticalRad = CDec(Math.Atan(g_sShityuJoken.SSW / g_sShityuJoken.SHW))
          g_sShityuKyoudJoken.ShisenSetKakudoVerticalDeg = Convert.ToDecimal((g_sShityuKyoudJoken.ShisenSetKakudoVerticalRad * 180 / Math.PI).ToString("0.0"))


          If cmbShisenHorizontal.SelectedIndex = -1 Then
            g_sShityuKyoudJoken.ShisenHorizontal = drOpenFileShisenHor
          Else
            g_sShityuKyoudJoken.ShisenHorizontal = DirectCast(DirectCast(bsWireHorizontal.Current, DataRowView).Row, dsDataMainte.WireDataRow)
          End If

          g_sShityuKyoudJoken.ShisenSetKakudoHorizontalDeg = Convert.ToDecimal(txtShisenSetKakudoHorizontal.Text)
          g_sShityuKyoudJoken.ShisenSetKakudoHorizontalRad = g_sShityuKyoudJoken.ShisenSetKakudoHorizontalDeg * Math.PI / 180
          g_sShityuKyoudJoken.ShisenHorMonShisenJyousuu = Convert.ToInt32(cmbShisenHorMonShisenJyousuu.SelectedItem)
      End Select
    End If

  End Sub

  ''' <summary>
  ''' Resets the inputs in all six condition groups. CalcStart calls it when a result form asks to
  ''' return to the main menu.
  ''' </summary>
  Private Sub ClearAllControlInputData()
    ClearInputData(gpbPlanCondition.Controls)
    ClearInputData(gpbKajyuuShityuCondition.Controls)
    ClearInputData(gpbKasagiCondition.Controls)
    ClearInputData(gpbNtTowerShityuCondition1.Controls)
    ClearInputData(gpbNtTowerShityuCondition2.Controls)
    ClearInputData(gpbShisenCondition.Controls)
  End Sub

  ''' <summary>
  ''' Only the direct children of the collection are visited, so controls nested in a panel inside a
  ''' group are not reset. Setting SelectedIndex to 0 requires every combo box here to hold at least
  ''' one item.
  ''' </summary>
  Private Sub ClearInputData(ByVal ctrls As Control.ControlCollection)
    For Each obj As Control In ctrls
      If TypeOf obj Is TextBox Then
        DirectCast(obj, TextBox).Clear()
      ElseIf TypeOf obj Is ComboBox Then
        DirectCast(obj, ComboBox).SelectedIndex = 0
      End If
    Next
  End Sub

  ''' <summary>
  ''' Any failed check, or a False result from Calculation, ends the method with the form still
  ''' visible and no result dialog shown.
  ''' </summary>
  Private Sub CalcStart()
    If Not CheckValueNothing() Then
      Exit Sub
    End If

    '--梁た柱の短スパン指示さのエラーチェック
    If Not CheckRyoutanHashiraShortSpanShijitensa() Then
      Exit Sub
    End If

    '--値を代入
    InputDataCollect()

    If Calculation() Then
      If ckbNtTowerKyoudKentou.Checked Then
        Select Case cmbShityuSyubetsu.SelectedIndex
          Case 0    '両端とも指示腕
            ' The result form is chosen by the kind index and shown modally while this form is
            ' hidden.
            Using frm As New FrmShityuuKyoudoResultA(IsSiInput)
              Me.Visible = False
              frm.ShowDialog(Me)
              ' This form is shown again unless it was disposed meanwhile or the result form asked
              ' for the main menu. In the main-menu case the inputs are cleared and the form stays
              ' hidden.
              If Not Me.IsDisposed AndAlso Not frm.IsGoBackToMainMenu Then
                Visible = True
              Else
                If frm.IsGoBackToMainMenu Then
                  Call ClearAllControlInputData()
                End If
              End If
            End Using
          Case 1, 2    '中間門形　ラーメン支柱、両端頭戸
            ' Kinds 1 and 2 share one result form.
            Using frm As New FrmShityuuKyoudoResultMon(IsSiInput)
              Me.Visible = False
              frm.ShowDialog(Me)
              If Not Me.IsDisposed AndAlso Not frm.IsGoBackToMainMenu Then
                Visible = True
              Else
                If frm.IsGoBackToMainMenu Then
                  Call ClearAllControlInputData()
                End If
              End If
            End Using
        End Select

      Else
        ' Without the strength check, only the axial load result is shown.
        Using frm As New FrmShityuuKajyuuResult(IsSiInput)
          Me.Visible = False
          frm.ShowDialog(Me)
          If Not Me.IsDisposed AndAlso Not frm.IsGoBackToMainMenu Then
            Visible = True
          Else
            If frm.IsGoBackToMainMenu Then
              Call ClearAllControlInputData()
            End If
          End If
        End Using
      End If
    End If
  End Sub


  ''' <summary>
  ''' Returns False when a calculation step throws or a slenderness ratio is out of range, after
  ''' showing a message. The completion flags for SHITU and SHITUKYOUDO are set to match the
  ''' outcome.
  ''' </summary>
  Private Function Calculation() As Boolean
    Try
      '支柱の軸荷重検討
      ShityuKeisanSI()
      ' The SI calculation runs before the CGS one. Any exception from either sets the SHITU flag
      ' to False.
      ShityuKeisanCGS()
      PINF_setCalcFin(SHITU, True)
    Catch ex As Exception
      PINF_setCalcFin(SHITU, False)
      MessageBoxError.Show("支柱の荷重検討を正しく行えませんでした。", "支柱の荷重検討を正しく行えませんでした。", ex)
      Return False
    End Try

    If ckbNtTowerKyoudKentou.Checked Then
      Try
        'NTタワーの強度計算
        NtTowerZakutsuKeisuuList()


        ' The crossbeam buckling list is built only for the two MON kinds, matching the kinds
        ' CheckZakutsu tests.
        Select Case g_sShityuJoken.SS
          Case ShityuSyubetsu.MON_Middle, ShityuSyubetsu.MON_BothEnds
            KasagiZakutsuKeisuuList()
        End Select

        CalcKumitatezaiSeinou()

        ' CheckZakutsu runs after the lists and CalcKumitatezaiSeinou, and before
        ' ShityuKyoudoKeisan, so the strength calculation never runs with an out-of-range ratio.
        If Not CheckZakutsu() Then
          PINF_setCalcFin(SHITUKYOUDO, False)
          Return False
        End If

        ShityuKyoudoKeisan()
        PINF_setCalcFin(SHITUKYOUDO, True)

      Catch ex As Exception
        PINF_setCalcFin(SHITUKYOUDO, False)
        MessageBoxError.Show("NTタワーの強度検討を正しく行えませんでした。", "NTタワーの強度検討を正しく行えませんでした。", ex)
        Return False
      End Try
    Else
      ' The strength flag is set to False whenever the check is not requested.
      PINF_setCalcFin(SHITUKYOUDO, False)
    End If

    Return True

  End Function


  ''' <summary>
  ''' A ZakutsuKeisuu result of -1 is treated as a ratio outside 0 to 200, as the message reports.
  ''' The tower is always checked, and the crossbeam only for kinds other than A_BothEnds.
  ''' </summary>
  Private Function CheckZakutsu() As Boolean
    If ZakutsuKeisuu(g_sShityuKyoudJoken.NtTowerToukaHosonagahi, ZakutsuType.NtTower) = -1 Then
      MessageBoxCust.Show("NTタワーの細長比が「" & g_sShityuKyoudJoken.NtTowerToukaHosonagahi & _
                            "」であり、「0～200」の範囲外である為計算を続行できません。", "NTタワーの細長比が異常です。", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
      Return False
    End If


    If g_sShityuJoken.SS <> ShityuSyubetsu.A_BothEnds Then
      ' 笠木の細長比の計算
      Dim Hensuu1 As Decimal
      ' Takes the smaller of the two radii. When they are equal, Ix is used.
      If g_sShityuKyoudJoken.Kasagi.Danmen2RadiusIx > g_sShityuKyoudJoken.Kasagi.Danmen2RadiusIy Then
        Hensuu1 = g_sShityuKyoudJoken.Kasagi.Danmen2RadiusIy
      Else
        Hensuu1 = g_sShityuKyoudJoken.Kasagi.Danmen2RadiusIx
      End If

      ' The ratio is the support length divided by the smaller radius, rounded to a whole number
      ' through ToString("0"). For example, 3000 / 25.4 = 118.11 gives 118. A zero radius throws
      ' here, and the Try in Calculation catches it.
      g_sShityuKyoudJoken.KasagiHosongahi = Convert.ToInt32((g_sShityuKyoudJoken.KasagiShijitenLength / Hensuu1).ToString("0"))

      g_sShityuKyoudJoken.KasagiZakutsuKeisuu = ZakutsuKeisuu(g_sShityuKyoudJoken.KasagiHosongahi, ZakutsuType.Kasagi)
      If g_sShityuKyoudJoken.KasagiZakutsuKeisuu = -1 Then
        MessageBoxCust.Show("笠木の細長比が「" & g_sShityuKyoudJoken.KasagiHosongahi & _
                  "」であり、「0～200」の範囲外である為計算を続行できません。", "笠木の細長比が異常です。", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        Return False
      End If
    End If

    Return True

  End Function

#End Region

  ''' <summary>
  ''' The lists are reloaded only when the dialog returns DialogResult.Yes; any other result leaves
  ''' the current tables and selection unchanged.
  ''' </summary>
  Private Sub DataMainteKasagi()
    Using frm As New DMKasagi.FrmKasagiMainte
      Dim dr As DialogResult = frm.ShowDialog(Me)
      If dr = DialogResult.Yes Then
        taKasagi.FillCust(dsMainte.Kasagi)
        ' Material is reloaded together with the crossbeam table because the crossbeam material
        ' name is read from the Material table.
        taMaterial.Fill(dsMainte.Material)
        cmbKasagi.SelectedIndex = 0 '読み直した一覧は先頭を選ぶ
      End If
    End Using
  End Sub

  Private Sub DataMainteNtTower()
    Using frm As New DMNTTower.FrmNtTowerMainte
      Dim dr As DialogResult = frm.ShowDialog(Me)
      If dr = DialogResult.Yes Then
        ' Reloading replaces the rows the binding source pointed at, so the selection is reset
        ' below.
        taNTTower.FillCust(dsMainte.NTTower)
        cmbShityuuType.SelectedIndex = 0 '読み直した一覧は先頭を選ぶ
      End If
    End Using
  End Sub

  Private Sub DataMainteWireRope()
    Using frm As New DMWire.FrmWireMainte
      Dim dr As DialogResult = frm.ShowDialog(Me)
      If dr = DialogResult.Yes Then
        taWireData.FillCust(dsMainte.WireData)
        cmbShisenVertical.SelectedIndex = 0 '読み直した一覧は先頭を選ぶ
        ' Both wire combo boxes list the WireData table, so both are reset after it is reloaded.
        cmbShisenHorizontal.SelectedIndex = 0
      End If
    End Using
  End Sub

End Class
