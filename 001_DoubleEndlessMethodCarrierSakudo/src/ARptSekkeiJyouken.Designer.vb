Partial Public Class ARptSekkeiJyouken
    Inherits DataDynamics.ActiveReports.ActiveReport3


    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        '
        'TextBox20
        '
        Me.TextBox20.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox20.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox20.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox20.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox20.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox20.CanGrow = False
        Me.TextBox20.Height = 0.1979167!
        Me.TextBox20.Left = 0.3937007!
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Style = "white-space: nowrap; "
        Me.TextBox20.Text = "安全率                    sf ・・・・・・・・・・・・・・・・・・・・・・・・・・"
        Me.TextBox20.Top = 0.3437503!
        Me.TextBox20.Width = 4.520833!
        '
        'txtShisenAnzenritsuMon
        '
        Me.txtShisenAnzenritsuMon.Border.BottomColor = System.Drawing.Color.Black
        Me.txtShisenAnzenritsuMon.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtShisenAnzenritsuMon.Border.LeftColor = System.Drawing.Color.Black
        Me.txtShisenAnzenritsuMon.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtShisenAnzenritsuMon.Border.RightColor = System.Drawing.Color.Black
        Me.txtShisenAnzenritsuMon.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtShisenAnzenritsuMon.Border.TopColor = System.Drawing.Color.Black
        Me.txtShisenAnzenritsuMon.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtShisenAnzenritsuMon.CanGrow = False
        Me.txtShisenAnzenritsuMon.Height = 0.1979167!
        Me.txtShisenAnzenritsuMon.Left = 4.914534!
        Me.txtShisenAnzenritsuMon.Name = "txtShisenAnzenritsuMon"
        Me.txtShisenAnzenritsuMon.Style = "text-align: right; "
        Me.txtShisenAnzenritsuMon.Text = "@@@@@"
        Me.txtShisenAnzenritsuMon.Top = 0.3437503!
        Me.txtShisenAnzenritsuMon.Width = 0.7083333!
        '
        'TextBox62
        '
        Me.TextBox62.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox62.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox62.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox62.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox62.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox62.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox62.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox62.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox62.CanGrow = False
        Me.TextBox62.Height = 0.1979167!
        Me.TextBox62.Left = 0.3937007!
        Me.TextBox62.Name = "TextBox62"
        Me.TextBox62.Style = "white-space: nowrap; "
        Me.TextBox62.Text = "  暴風時の支線条数         n ・・・・・・・・・・・・・・・・・・・・・・・・"
        Me.TextBox62.Top = 1.135417!
        Me.TextBox62.Width = 4.520833!
        '
        'txtShisenHorMonShisenJyousuu
        '
        Me.txtShisenHorMonShisenJyousuu.Border.BottomColor = System.Drawing.Color.Black
        Me.txtShisenHorMonShisenJyousuu.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtShisenHorMonShisenJyousuu.Border.LeftColor = System.Drawing.Color.Black
        Me.txtShisenHorMonShisenJyousuu.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtShisenHorMonShisenJyousuu.Border.RightColor = System.Drawing.Color.Black
        Me.txtShisenHorMonShisenJyousuu.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtShisenHorMonShisenJyousuu.Border.TopColor = System.Drawing.Color.Black
        Me.txtShisenHorMonShisenJyousuu.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtShisenHorMonShisenJyousuu.CanGrow = False
        Me.txtShisenHorMonShisenJyousuu.Height = 0.1979167!
        Me.txtShisenHorMonShisenJyousuu.Left = 4.914534!
        Me.txtShisenHorMonShisenJyousuu.Name = "txtShisenHorMonShisenJyousuu"
        Me.txtShisenHorMonShisenJyousuu.Style = "text-align: right; "
        Me.txtShisenHorMonShisenJyousuu.Text = "@@@@@"
        Me.txtShisenHorMonShisenJyousuu.Top = 1.135417!
        Me.txtShisenHorMonShisenJyousuu.Width = 0.7083333!
        '
        'TextBox27
        '
        Me.TextBox27.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox27.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox27.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox27.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox27.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox27.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox27.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox27.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox27.CanGrow = False
        Me.TextBox27.Height = 0.1979167!
        Me.TextBox27.Left = 5.622867!
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.Style = "text-align: left; "
        Me.TextBox27.Text = "[ 条]"
        Me.TextBox27.Top = 1.135417!
        Me.TextBox27.Width = 0.7083333!
        '
        'TextBox72
        '
        Me.TextBox72.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox72.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox72.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox72.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox72.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox72.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox72.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox72.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox72.CanGrow = False
        Me.TextBox72.Height = 0.1979167!
        Me.TextBox72.Left = 0.3937007!
        Me.TextBox72.Name = "TextBox72"
        Me.TextBox72.Style = "white-space: nowrap; "
        Me.TextBox72.Text = "  切断荷重               Tv  ・・・・・・・・・・・・・・・・・・・・・・・・・・・・・"
        Me.TextBox72.Top = 0.741667!
        Me.TextBox72.Width = 4.520833!
        '
        'txtShisenSetsudanKajyuHorizontalMon
        '
        Me.txtShisenSetsudanKajyuHorizontalMon.Border.BottomColor = System.Drawing.Color.Black
        Me.txtShisenSetsudanKajyuHorizontalMon.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtShisenSetsudanKajyuHorizontalMon.Border.LeftColor = System.Drawing.Color.Black
        Me.txtShisenSetsudanKajyuHorizontalMon.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtShisenSetsudanKajyuHorizontalMon.Border.RightColor = System.Drawing.Color.Black
        Me.txtShisenSetsudanKajyuHorizontalMon.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtShisenSetsudanKajyuHorizontalMon.Border.TopColor = System.Drawing.Color.Black
        Me.txtShisenSetsudanKajyuHorizontalMon.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtShisenSetsudanKajyuHorizontalMon.CanGrow = False
        Me.txtShisenSetsudanKajyuHorizontalMon.Height = 0.1979167!
        Me.txtShisenSetsudanKajyuHorizontalMon.Left = 4.914534!
        Me.txtShisenSetsudanKajyuHorizontalMon.Name = "txtShisenSetsudanKajyuHorizontalMon"
        Me.txtShisenSetsudanKajyuHorizontalMon.Style = "text-align: right; "
        Me.txtShisenSetsudanKajyuHorizontalMon.Text = "@@@@@"
        Me.txtShisenSetsudanKajyuHorizontalMon.Top = 0.741667!
        Me.txtShisenSetsudanKajyuHorizontalMon.Width = 0.7083333!
        '
        'txtShisenSetsudanKajyuHorizontalMonTani
        '
        Me.txtShisenSetsudanKajyuHorizontalMonTani.Border.BottomColor = System.Drawing.Color.Black
        Me.txtShisenSetsudanKajyuHorizontalMonTani.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtShisenSetsudanKajyuHorizontalMonTani.Border.LeftColor = System.Drawing.Color.Black
        Me.txtShisenSetsudanKajyuHorizontalMonTani.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtShisenSetsudanKajyuHorizontalMonTani.Border.RightColor = System.Drawing.Color.Black
        Me.txtShisenSetsudanKajyuHorizontalMonTani.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtShisenSetsudanKajyuHorizontalMonTani.Border.TopColor = System.Drawing.Color.Black
        Me.txtShisenSetsudanKajyuHorizontalMonTani.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtShisenSetsudanKajyuHorizontalMonTani.CanGrow = False
        Me.txtShisenSetsudanKajyuHorizontalMonTani.Height = 0.1979167!
        Me.txtShisenSetsudanKajyuHorizontalMonTani.Left = 5.622868!
        Me.txtShisenSetsudanKajyuHorizontalMonTani.Name = "txtShisenSetsudanKajyuHorizontalMonTani"
        Me.txtShisenSetsudanKajyuHorizontalMonTani.Style = "text-align: left; "
        Me.txtShisenSetsudanKajyuHorizontalMonTani.Text = "[@1]"
        Me.txtShisenSetsudanKajyuHorizontalMonTani.Top = 0.741667!
        Me.txtShisenSetsudanKajyuHorizontalMonTani.Width = 0.7083333!
        '
        'TextBox74
        '
        Me.TextBox74.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox74.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox74.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox74.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox74.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox74.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox74.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox74.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox74.CanGrow = False
        Me.TextBox74.Height = 0.1979167!
        Me.TextBox74.Left = 0.3937007!
        Me.TextBox74.Name = "TextBox74"
        Me.TextBox74.Style = "white-space: nowrap; "
        Me.TextBox74.Text = "  切断荷重               Ty  ・・・・・・・・・・・・・・・・・・・・・・・・"
        Me.TextBox74.Top = 1.533333!
        Me.TextBox74.Width = 4.520833!
        '
        'txtShisenSetsudanKajyuVerticalMonTani
        '
        Me.txtShisenSetsudanKajyuVerticalMonTani.Border.BottomColor = System.Drawing.Color.Black
        Me.txtShisenSetsudanKajyuVerticalMonTani.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtShisenSetsudanKajyuVerticalMonTani.Border.LeftColor = System.Drawing.Color.Black
        Me.txtShisenSetsudanKajyuVerticalMonTani.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtShisenSetsudanKajyuVerticalMonTani.Border.RightColor = System.Drawing.Color.Black
        Me.txtShisenSetsudanKajyuVerticalMonTani.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtShisenSetsudanKajyuVerticalMonTani.Border.TopColor = System.Drawing.Color.Black
        Me.txtShisenSetsudanKajyuVerticalMonTani.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtShisenSetsudanKajyuVerticalMonTani.CanGrow = False
        Me.txtShisenSetsudanKajyuVerticalMonTani.Height = 0.1979167!
        Me.txtShisenSetsudanKajyuVerticalMonTani.Left = 5.622867!
        Me.txtShisenSetsudanKajyuVerticalMonTani.Name = "txtShisenSetsudanKajyuVerticalMonTani"
        Me.txtShisenSetsudanKajyuVerticalMonTani.Style = "text-align: left; "
        Me.txtShisenSetsudanKajyuVerticalMonTani.Text = "[@1]"
        Me.txtShisenSetsudanKajyuVerticalMonTani.Top = 1.533333!
        Me.txtShisenSetsudanKajyuVerticalMonTani.Width = 0.7083333!
        '
        'txtShisenSetsudanKajyuVerticalMon
        '
        Me.txtShisenSetsudanKajyuVerticalMon.Border.BottomColor = System.Drawing.Color.Black
        Me.txtShisenSetsudanKajyuVerticalMon.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtShisenSetsudanKajyuVerticalMon.Border.LeftColor = System.Drawing.Color.Black
        Me.txtShisenSetsudanKajyuVerticalMon.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtShisenSetsudanKajyuVerticalMon.Border.RightColor = System.Drawing.Color.Black
        Me.txtShisenSetsudanKajyuVerticalMon.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtShisenSetsudanKajyuVerticalMon.Border.TopColor = System.Drawing.Color.Black
        Me.txtShisenSetsudanKajyuVerticalMon.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtShisenSetsudanKajyuVerticalMon.CanGrow = False
        Me.txtShisenSetsudanKajyuVerticalMon.Height = 0.1979167!
        Me.txtShisenSetsudanKajyuVerticalMon.Left = 4.914534!
        Me.txtShisenSetsudanKajyuVerticalMon.Name = "txtShisenSetsudanKajyuVerticalMon"
        Me.txtShisenSetsudanKajyuVerticalMon.Style = "text-align: right; "
        Me.txtShisenSetsudanKajyuVerticalMon.Text = "@@@@@"
        Me.txtShisenSetsudanKajyuVerticalMon.Top = 1.533333!
        Me.txtShisenSetsudanKajyuVerticalMon.Width = 0.7083333!
        '
        'GroupHeader2
        '
        Me.GroupHeader2.Height = 0!
        Me.GroupHeader2.Name = "GroupHeader2"
        Me.GroupHeader2.Visible = False
        '
        'gfKasagi
        '
        Me.gfKasagi.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.TextBox25, Me.TextBox26, Me.TextBox28, Me.TextBox29, Me.TextBox30, Me.txtKasagi, Me.txtKasagiLength, Me.txtKasagiShijitenLength, Me.txtShijikiSetPoint, Me.TextBox44, Me.TextBox45, Me.TextBox46, Me.TextBox31, Me.TextBox32, Me.TextBox43, Me.TextBox47, Me.TextBox48, Me.TextBox63, Me.TextBox64, Me.TextBox65, Me.TextBox66, Me.txtKasagiZaishitsu, Me.txtKasagiTaniWeight, Me.TextBox68, Me.txtkasagiDanmenseki, Me.TextBox69, Me.txtKasagiDanmenKeisuuZv, Me.TextBox70, Me.txtKasagiDanmenKeisuuZy, Me.TextBox71, Me.txtKyoyouAssyukuOuryokudo, Me.txtKyoyouAssyukuOuryokudoTani, Me.txtKyoyouSendanOuryokudo, Me.txtKyoyouSendanOuryokudoTani, Me.txtDanmen2HankeiIx, Me.txtDanmen2HankeiIxTani, Me.txtDanmen2HankeiIy, Me.txtDanmen2HankeiIyTani})
        Me.gfKasagi.Height = 3.0!
        Me.gfKasagi.Name = "gfKasagi"
        Me.gfKasagi.Tag = "笠木情報 ※ただのメモ"
        '
        'TextBox25
        '
        Me.TextBox25.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox25.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox25.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox25.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox25.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox25.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox25.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox25.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox25.CanGrow = False
        Me.TextBox25.Height = 0.1979167!
        Me.TextBox25.Left = 0.1968504!
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.Style = "white-space: nowrap; "
        Me.TextBox25.Text = "(4) 笠木条件"
        Me.TextBox25.Top = 0.0007381837!
        Me.TextBox25.Width = 1.0!
        '
        'TextBox26
        '
        Me.TextBox26.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox26.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox26.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox26.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox26.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox26.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox26.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox26.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox26.CanGrow = False
        Me.TextBox26.Height = 0.1979167!
        Me.TextBox26.Left = 0.3937007!
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.Style = "white-space: nowrap; "
        Me.TextBox26.Text = "* 笠木 *"
        Me.TextBox26.Top = 0.1986549!
        Me.TextBox26.Width = 0.5729167!
        '
        'TextBox28
        '
        Me.TextBox28.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox28.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox28.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox28.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox28.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox28.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox28.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox28.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox28.CanGrow = False
        Me.TextBox28.Height = 0.1979167!
        Me.TextBox28.Left = 0.3937007!
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox28.Style = "white-space: nowrap; "
        Me.TextBox28.Text = "　全長                     L ・・・・・・・・・・・・・・・・・・・・・・・・・"
        Me.TextBox28.Top = 2.177822!
        Me.TextBox28.Width = 4.520833!
        '
        'TextBox29
        '
        Me.TextBox29.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox29.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox29.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox29.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox29.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox29.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox29.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox29.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox29.CanGrow = False
        Me.TextBox29.Height = 0.1979167!
        Me.TextBox29.Left = 0.3937007!
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.Style = "white-space: nowrap; "
        Me.TextBox29.Text = "　支持点間距離            Lk ・・・・・・・・・・・・・・・・・・・・・・・"
        Me.TextBox29.Top = 2.375738!
        Me.TextBox29.Width = 4.520833!
        '
        'TextBox30
        '
        Me.TextBox30.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox30.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox30.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox30.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox30.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox30.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox30.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox30.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox30.CanGrow = False
        Me.TextBox30.Height = 0.1979167!
        Me.TextBox30.Left = 0.3937007!
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox30.Style = "white-space: nowrap; "
        Me.TextBox30.Text = "　支持器の取付位置         a ・・・・・・・・・・・・・・・・・・・・・・"
        Me.TextBox30.Top = 2.573655!
        Me.TextBox30.Width = 4.520833!
        '
        'txtKasagi
        '
        Me.txtKasagi.Border.BottomColor = System.Drawing.Color.Black
        Me.txtKasagi.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtKasagi.Border.LeftColor = System.Drawing.Color.Black
        Me.txtKasagi.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtKasagi.Border.RightColor = System.Drawing.Color.Black
        Me.txtKasagi.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtKasagi.Border.TopColor = System.Drawing.Color.Black
        Me.txtKasagi.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtKasagi.CanGrow = False
        Me.txtKasagi.Height = 0.1979167!
        Me.txtKasagi.Left = 0.9666174!
        Me.txtKasagi.Name = "txtKasagi"
        Me.txtKasagi.Style = "text-align: left; "
        Me.txtKasagi.Text = "H@@@ × H@@@"
        Me.txtKasagi.Top = 0.1986549!
        Me.txtKasagi.Width = 5.625!
        '
        'txtKasagiLength
        '
        Me.txtKasagiLength.Border.BottomColor = System.Drawing.Color.Black
        Me.txtKasagiLength.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtKasagiLength.Border.LeftColor = System.Drawing.Color.Black
        Me.txtKasagiLength.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtKasagiLength.Border.RightColor = System.Drawing.Color.Black
        Me.txtKasagiLength.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtKasagiLength.Border.TopColor = System.Drawing.Color.Black
        Me.txtKasagiLength.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtKasagiLength.CanGrow = False
        Me.txtKasagiLength.Height = 0.1979167!
        Me.txtKasagiLength.Left = 4.914534!
        Me.txtKasagiLength.Name = "txtKasagiLength"
        Me.txtKasagiLength.Style = "text-align: right; "
        Me.txtKasagiLength.Text = "@@@@@"
        Me.txtKasagiLength.Top = 2.177821!
        Me.txtKasagiLength.Width = 0.7083333!
        '
        'txtKasagiShijitenLength
        '
        Me.txtKasagiShijitenLength.Border.BottomColor = System.Drawing.Color.Black
        Me.txtKasagiShijitenLength.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtKasagiShijitenLength.Border.LeftColor = System.Drawing.Color.Black
        Me.txtKasagiShijitenLength.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtKasagiShijitenLength.Border.RightColor = System.Drawing.Color.Black
        Me.txtKasagiShijitenLength.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtKasagiShijitenLength.Border.TopColor = System.Drawing.Color.Black
        Me.txtKasagiShijitenLength.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtKasagiShijitenLength.CanGrow = False
        Me.txtKasagiShijitenLength.Height = 0.1979167!
        Me.txtKasagiShijitenLength.Left = 4.914534!
        Me.txtKasagiShijitenLength.Name = "txtKasagiShijitenLength"
        Me.txtKasagiShijitenLength.Style = "text-align: right; "
        Me.txtKasagiShijitenLength.Text = "@@@@@"
        Me.txtKasagiShijitenLength.Top = 2.375738!
        Me.txtKasagiShijitenLength.Width = 0.7083333!
        '
        'txtShijikiSetPoint
        '
        Me.txtShijikiSetPoint.Border.BottomColor = System.Drawing.Color.Black
        Me.txtShijikiSetPoint.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtShijikiSetPoint.Border.LeftColor = System.Drawing.Color.Black
        Me.txtShijikiSetPoint.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtShijikiSetPoint.Border.RightColor = System.Drawing.Color.Black
        Me.txtShijikiSetPoint.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtShijikiSetPoint.Border.TopColor = System.Drawing.Color.Black
        Me.txtShijikiSetPoint.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtShijikiSetPoint.CanGrow = False
        Me.txtShijikiSetPoint.Height = 0.1979167!
        Me.txtShijikiSetPoint.Left = 4.914534!
        Me.txtShijikiSetPoint.Name = "txtShijikiSetPoint"
        Me.txtShijikiSetPoint.Style = "text-align: right; "
        Me.txtShijikiSetPoint.Text = "@@@@@"
        Me.txtShijikiSetPoint.Top = 2.573655!
        Me.txtShijikiSetPoint.Width = 0.7083333!
        '
        'TextBox44
        '
        Me.TextBox44.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox44.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox44.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox44.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox44.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox44.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox44.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox44.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox44.CanGrow = False
        Me.TextBox44.Height = 0.1979167!
        Me.TextBox44.Left = 5.622868!
        Me.TextBox44.Name = "TextBox44"
        Me.TextBox44.Style = "text-align: left; "
        Me.TextBox44.Text = "[cm]"
        Me.TextBox44.Top = 2.177821!
        Me.TextBox44.Width = 0.7083333!
        '
        'TextBox45
        '
        Me.TextBox45.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox45.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox45.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox45.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox45.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox45.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox45.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox45.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox45.CanGrow = False
        Me.TextBox45.Height = 0.1979167!
        Me.TextBox45.Left = 5.622868!
        Me.TextBox45.Name = "TextBox45"
        Me.TextBox45.Style = "text-align: left; "
        Me.TextBox45.Text = "[cm]"
        Me.TextBox45.Top = 2.375738!
        Me.TextBox45.Width = 0.7083333!
        '
        'TextBox46
        '
        Me.TextBox46.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox46.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox46.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox46.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox46.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox46.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox46.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox46.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox46.CanGrow = False
        Me.TextBox46.Height = 0.1979167!
        Me.TextBox46.Left = 5.622868!
        Me.TextBox46.Name = "TextBox46"
        Me.TextBox46.Style = "text-align: left; "
        Me.TextBox46.Text = "[cm]"
        Me.TextBox46.Top = 2.573655!
        Me.TextBox46.Width = 0.7083333!
        '
        'TextBox31
        '
        Me.TextBox31.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox31.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox31.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox31.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox31.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox31.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox31.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox31.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox31.CanGrow = False
        Me.TextBox31.Height = 0.1979167!
        Me.TextBox31.Left = 0.3937007!
        Me.TextBox31.Name = "TextBox31"
        Me.TextBox31.Style = "white-space: nowrap; "
        Me.TextBox31.Text = "　材質                       ・・・・・・・・・・・・・・・・・・・・・・"
        Me.TextBox31.Top = 0.3965719!
        Me.TextBox31.Width = 4.520833!
        '
        'TextBox32
        '
        Me.TextBox32.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox32.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox32.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox32.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox32.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox32.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox32.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox32.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox32.CanGrow = False
        Me.TextBox32.Height = 0.1979167!
        Me.TextBox32.Left = 0.3937007!
        Me.TextBox32.Name = "TextBox32"
        Me.TextBox32.Style = "white-space: nowrap; "
        Me.TextBox32.Text = "　単位重量                Wk ・・・・・・・・・・・・・・・・・・・・・・"
        Me.TextBox32.Top = 0.5944889!
        Me.TextBox32.Width = 4.520833!
        '
        'TextBox43
        '
        Me.TextBox43.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox43.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox43.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox43.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox43.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox43.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox43.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox43.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox43.CanGrow = False
        Me.TextBox43.Height = 0.1979167!
        Me.TextBox43.Left = 0.3937007!
        Me.TextBox43.Name = "TextBox43"
        Me.TextBox43.Style = "white-space: nowrap; "
        Me.TextBox43.Text = "　断面積                  Ak ・・・・・・・・・・・・・・・・・・・・・・"
        Me.TextBox43.Top = 0.7924059!
        Me.TextBox43.Width = 4.520833!
        '
        'TextBox47
        '
        Me.TextBox47.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox47.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox47.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox47.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox47.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox47.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox47.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox47.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox47.CanGrow = False
        Me.TextBox47.Height = 0.1979167!
        Me.TextBox47.Left = 0.3937007!
        Me.TextBox47.Name = "TextBox47"
        Me.TextBox47.Style = "white-space: nowrap; "
        Me.TextBox47.Text = "　断面係数(水平方向)      Zv ・・・・・・・・・・・・・・・・・・・・・・"
        Me.TextBox47.Top = 0.9903219!
        Me.TextBox47.Width = 4.520833!
        '
        'TextBox48
        '
        Me.TextBox48.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox48.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox48.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox48.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox48.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox48.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox48.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox48.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox48.CanGrow = False
        Me.TextBox48.Height = 0.1979167!
        Me.TextBox48.Left = 0.3937007!
        Me.TextBox48.Name = "TextBox48"
        Me.TextBox48.Style = "white-space: nowrap; "
        Me.TextBox48.Text = "　断面係数(垂直方向)      Zy ・・・・・・・・・・・・・・・・・・・・・・"
        Me.TextBox48.Top = 1.188239!
        Me.TextBox48.Width = 4.520833!
        '
        'TextBox63
        '
        Me.TextBox63.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox63.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox63.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox63.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox63.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox63.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox63.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox63.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox63.CanGrow = False
        Me.TextBox63.Height = 0.1979167!
        Me.TextBox63.Left = 0.3937007!
        Me.TextBox63.Name = "TextBox63"
        Me.TextBox63.Style = "white-space: nowrap; "
        Me.TextBox63.Text = "　許容圧縮応力度        σka ・・・・・・・・・・・・・・・・・・・・・・"
        Me.TextBox63.Top = 1.386156!
        Me.TextBox63.Width = 4.520833!
        '
        'TextBox64
        '
        Me.TextBox64.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox64.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox64.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox64.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox64.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox64.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox64.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox64.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox64.CanGrow = False
        Me.TextBox64.Height = 0.1979167!
        Me.TextBox64.Left = 0.3937007!
        Me.TextBox64.Name = "TextBox64"
        Me.TextBox64.Style = "white-space: nowrap; "
        Me.TextBox64.Text = "　許容せん断応力度      τka ・・・・・・・・・・・・・・・・・・・・・・"
        Me.TextBox64.Top = 1.584073!
        Me.TextBox64.Width = 4.520833!
        '
        'TextBox65
        '
        Me.TextBox65.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox65.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox65.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox65.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox65.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox65.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox65.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox65.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox65.CanGrow = False
        Me.TextBox65.Height = 0.1979167!
        Me.TextBox65.Left = 0.3937007!
        Me.TextBox65.Name = "TextBox65"
        Me.TextBox65.Style = "white-space: nowrap; "
        Me.TextBox65.Text = "　断面二次半径            ix ・・・・・・・・・・・・・・・・・・・・・・"
        Me.TextBox65.Top = 1.781989!
        Me.TextBox65.Width = 4.520833!
        '
        'TextBox66
        '
        Me.TextBox66.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox66.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox66.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox66.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox66.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox66.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox66.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox66.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox66.CanGrow = False
        Me.TextBox66.Height = 0.1979167!
        Me.TextBox66.Left = 0.3937007!
        Me.TextBox66.Name = "TextBox66"
        Me.TextBox66.Style = "white-space: nowrap; "
        Me.TextBox66.Text = "　断面二次半径            iy ・・・・・・・・・・・・・・・・・・・・・・"
        Me.TextBox66.Top = 1.979906!
        Me.TextBox66.Width = 4.520833!
        '
        'txtKasagiZaishitsu
        '
        Me.txtKasagiZaishitsu.Border.BottomColor = System.Drawing.Color.Black
        Me.txtKasagiZaishitsu.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtKasagiZaishitsu.Border.LeftColor = System.Drawing.Color.Black
        Me.txtKasagiZaishitsu.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtKasagiZaishitsu.Border.RightColor = System.Drawing.Color.Black
        Me.txtKasagiZaishitsu.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtKasagiZaishitsu.Border.TopColor = System.Drawing.Color.Black
        Me.txtKasagiZaishitsu.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtKasagiZaishitsu.CanGrow = False
        Me.txtKasagiZaishitsu.Height = 0.1979167!
        Me.txtKasagiZaishitsu.Left = 4.914534!
        Me.txtKasagiZaishitsu.Name = "txtKasagiZaishitsu"
        Me.txtKasagiZaishitsu.Style = "text-align: center; "
        Me.txtKasagiZaishitsu.Text = "@@@@"
        Me.txtKasagiZaishitsu.Top = 0.3965719!
        Me.txtKasagiZaishitsu.Width = 1.40625!
        '
        'txtKasagiTaniWeight
        '
        Me.txtKasagiTaniWeight.Border.BottomColor = System.Drawing.Color.Black
        Me.txtKasagiTaniWeight.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtKasagiTaniWeight.Border.LeftColor = System.Drawing.Color.Black
        Me.txtKasagiTaniWeight.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtKasagiTaniWeight.Border.RightColor = System.Drawing.Color.Black
        Me.txtKasagiTaniWeight.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtKasagiTaniWeight.Border.TopColor = System.Drawing.Color.Black
        Me.txtKasagiTaniWeight.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtKasagiTaniWeight.CanGrow = False
        Me.txtKasagiTaniWeight.Height = 0.1979167!
        Me.txtKasagiTaniWeight.Left = 4.914534!
        Me.txtKasagiTaniWeight.Name = "txtKasagiTaniWeight"
        Me.txtKasagiTaniWeight.Style = "text-align: right; "
        Me.txtKasagiTaniWeight.Text = "@@@@@"
        Me.txtKasagiTaniWeight.Top = 0.5944889!
        Me.txtKasagiTaniWeight.Width = 0.7083333!
        '
        'TextBox68
        '
        Me.TextBox68.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox68.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox68.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox68.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox68.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox68.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox68.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox68.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox68.CanGrow = False
        Me.TextBox68.Height = 0.1979167!
        Me.TextBox68.Left = 5.622868!
        Me.TextBox68.Name = "TextBox68"
        Me.TextBox68.Style = "text-align: left; "
        Me.TextBox68.Text = "[kg/m]"
        Me.TextBox68.Top = 0.5944889!
        Me.TextBox68.Width = 0.7083333!

    End Sub


End Class
