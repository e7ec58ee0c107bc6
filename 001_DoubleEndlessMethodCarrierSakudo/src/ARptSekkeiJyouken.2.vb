Partial Public Class ARptSekkeiJyouken

    Inherits DataDynamics.ActiveReports.ActiveReport3

#Region " Windows フォーム デザイナで生成されたコード "

    '注意: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(ARptSekkeiJyouken))
        Me.Detail = New DataDynamics.ActiveReports.Detail
        Me.TextBox1 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox4 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox5 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox6 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox7 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox8 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox9 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox10 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox11 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox12 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox13 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox14 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox15 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox16 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox17 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox19 = New DataDynamics.ActiveReports.TextBox
        Me.txtShortSpanLength = New DataDynamics.ActiveReports.TextBox
        Me.txtShortShijitenSa = New DataDynamics.ActiveReports.TextBox
        Me.txtLongSpanLength = New DataDynamics.ActiveReports.TextBox
        Me.txtLongShijitenSa = New DataDynamics.ActiveReports.TextBox
        Me.txtSuiheiKakudo = New DataDynamics.ActiveReports.TextBox
        Me.txtShityuSyubetsu = New DataDynamics.ActiveReports.TextBox
        Me.txtShityuNo = New DataDynamics.ActiveReports.TextBox
        Me.txtShityuuType = New DataDynamics.ActiveReports.TextBox
        Me.txtShityuuHeight = New DataDynamics.ActiveReports.TextBox
        Me.txtJyuhuuMenseki = New DataDynamics.ActiveReports.TextBox
        Me.txtYokoJyuhuuMenseki = New DataDynamics.ActiveReports.TextBox
        Me.txtWindPressSG = New DataDynamics.ActiveReports.TextBox
        Me.txtShijikiWeight = New DataDynamics.ActiveReports.TextBox
        Me.TextBox23 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox24 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox33 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox34 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox35 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox36 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox37 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox38 = New DataDynamics.ActiveReports.TextBox
        Me.txtWindPressSGTani = New DataDynamics.ActiveReports.TextBox
        Me.TextBox40 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox2 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox3 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox39 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox49 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox60 = New DataDynamics.ActiveReports.TextBox
        Me.txtWindPressBF = New DataDynamics.ActiveReports.TextBox
        Me.txtWindPressBFTani = New DataDynamics.ActiveReports.TextBox
        Me.GroupHeader1 = New DataDynamics.ActiveReports.GroupHeader
        Me.gfMon = New DataDynamics.ActiveReports.GroupFooter
        Me.txtShisenHor = New DataDynamics.ActiveReports.TextBox
        Me.txtShisenHorizontalMon = New DataDynamics.ActiveReports.TextBox
        Me.TextBox22 = New DataDynamics.ActiveReports.TextBox
        Me.txtShisenSetKakudoHorizontalMon = New DataDynamics.ActiveReports.TextBox
        Me.TextBox42 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox53 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox54 = New DataDynamics.ActiveReports.TextBox
        Me.txtShisenSetKakudoVerticalMon = New DataDynamics.ActiveReports.TextBox
        Me.TextBox55 = New DataDynamics.ActiveReports.TextBox
        Me.txtShisenVerticalMon = New DataDynamics.ActiveReports.TextBox
        Me.TextBox57 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox58 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox18 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox20 = New DataDynamics.ActiveReports.TextBox
        Me.txtShisenAnzenritsuMon = New DataDynamics.ActiveReports.TextBox
        Me.TextBox62 = New DataDynamics.ActiveReports.TextBox
        Me.txtShisenHorMonShisenJyousuu = New DataDynamics.ActiveReports.TextBox
        Me.TextBox27 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox72 = New DataDynamics.ActiveReports.TextBox
        Me.txtShisenSetsudanKajyuHorizontalMon = New DataDynamics.ActiveReports.TextBox
        Me.txtShisenSetsudanKajyuHorizontalMonTani = New DataDynamics.ActiveReports.TextBox
        Me.TextBox74 = New DataDynamics.ActiveReports.TextBox
        Me.txtShisenSetsudanKajyuVerticalMonTani = New DataDynamics.ActiveReports.TextBox
        Me.txtShisenSetsudanKajyuVerticalMon = New DataDynamics.ActiveReports.TextBox
        Me.GroupHeader2 = New DataDynamics.ActiveReports.GroupHeader
        Me.gfKasagi = New DataDynamics.ActiveReports.GroupFooter
        Me.TextBox25 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox26 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox28 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox29 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox30 = New DataDynamics.ActiveReports.TextBox
        Me.txtKasagi = New DataDynamics.ActiveReports.TextBox
        Me.txtKasagiLength = New DataDynamics.ActiveReports.TextBox
        Me.txtKasagiShijitenLength = New DataDynamics.ActiveReports.TextBox
        Me.txtShijikiSetPoint = New DataDynamics.ActiveReports.TextBox
        Me.TextBox44 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox45 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox46 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox31 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox32 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox43 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox47 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox48 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox63 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox64 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox65 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox66 = New DataDynamics.ActiveReports.TextBox
        Me.txtKasagiZaishitsu = New DataDynamics.ActiveReports.TextBox
        Me.txtKasagiTaniWeight = New DataDynamics.ActiveReports.TextBox
        Me.TextBox68 = New DataDynamics.ActiveReports.TextBox
        Me.txtkasagiDanmenseki = New DataDynamics.ActiveReports.TextBox
        Me.TextBox69 = New DataDynamics.ActiveReports.TextBox
        Me.txtKasagiDanmenKeisuuZv = New DataDynamics.ActiveReports.TextBox
        Me.TextBox70 = New DataDynamics.ActiveReports.TextBox
        Me.txtKasagiDanmenKeisuuZy = New DataDynamics.ActiveReports.TextBox
        Me.TextBox71 = New DataDynamics.ActiveReports.TextBox
        Me.txtKyoyouAssyukuOuryokudo = New DataDynamics.ActiveReports.TextBox
        Me.txtKyoyouAssyukuOuryokudoTani = New DataDynamics.ActiveReports.TextBox
        Me.txtKyoyouSendanOuryokudo = New DataDynamics.ActiveReports.TextBox
        Me.txtKyoyouSendanOuryokudoTani = New DataDynamics.ActiveReports.TextBox
        Me.txtDanmen2HankeiIx = New DataDynamics.ActiveReports.TextBox
        Me.txtDanmen2HankeiIxTani = New DataDynamics.ActiveReports.TextBox
        Me.txtDanmen2HankeiIy = New DataDynamics.ActiveReports.TextBox
        Me.txtDanmen2HankeiIyTani = New DataDynamics.ActiveReports.TextBox
        Me.GroupHeader3 = New DataDynamics.ActiveReports.GroupHeader
        Me.gfA = New DataDynamics.ActiveReports.GroupFooter
        Me.TextBox50 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox51 = New DataDynamics.ActiveReports.TextBox
        Me.txtShisenSetKakudoVerticalA = New DataDynamics.ActiveReports.TextBox
        Me.TextBox21 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox41 = New DataDynamics.ActiveReports.TextBox
        Me.txtShisenVerticalA = New DataDynamics.ActiveReports.TextBox
        Me.TextBox52 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox56 = New DataDynamics.ActiveReports.TextBox
        Me.txtShisenAnzenritsuA = New DataDynamics.ActiveReports.TextBox
        Me.TextBox59 = New DataDynamics.ActiveReports.TextBox
        Me.txtAShityuuKakudo = New DataDynamics.ActiveReports.TextBox
        Me.TextBox61 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox67 = New DataDynamics.ActiveReports.TextBox
        Me.txtShisenSetsudanKajyuVerticalA = New DataDynamics.ActiveReports.TextBox
        Me.txtShisenSetsudanKajyuVerticalATani = New DataDynamics.ActiveReports.TextBox
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShortSpanLength, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShortShijitenSa, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLongSpanLength, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLongShijitenSa, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSuiheiKakudo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShityuSyubetsu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShityuNo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShityuuType, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShityuuHeight, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJyuhuuMenseki, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtYokoJyuhuuMenseki, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtWindPressSG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShijikiWeight, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox38, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtWindPressSGTani, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox40, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox39, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox49, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox60, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtWindPressBF, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtWindPressBFTani, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShisenHor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShisenHorizontalMon, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShisenSetKakudoHorizontalMon, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox42, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox53, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox54, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShisenSetKakudoVerticalMon, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox55, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShisenVerticalMon, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox57, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox58, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShisenAnzenritsuMon, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox62, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShisenHorMonShisenJyousuu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox72, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShisenSetsudanKajyuHorizontalMon, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShisenSetsudanKajyuHorizontalMonTani, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox74, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShisenSetsudanKajyuVerticalMonTani, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShisenSetsudanKajyuVerticalMon, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKasagi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKasagiLength, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKasagiShijitenLength, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShijikiSetPoint, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox44, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox45, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox46, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox43, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox47, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox48, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox63, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox64, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox65, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox66, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKasagiZaishitsu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKasagiTaniWeight, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox68, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtkasagiDanmenseki, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox69, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKasagiDanmenKeisuuZv, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox70, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKasagiDanmenKeisuuZy, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox71, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKyoyouAssyukuOuryokudo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKyoyouAssyukuOuryokudoTani, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKyoyouSendanOuryokudo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKyoyouSendanOuryokudoTani, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDanmen2HankeiIx, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDanmen2HankeiIxTani, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDanmen2HankeiIy, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDanmen2HankeiIyTani, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox50, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox51, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShisenSetKakudoVerticalA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox41, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShisenVerticalA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox52, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox56, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShisenAnzenritsuA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox59, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAShityuuKakudo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox61, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox67, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShisenSetsudanKajyuVerticalA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShisenSetsudanKajyuVerticalATani, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.CanShrink = True
        Me.Detail.ColumnSpacing = 0.0!
        Me.Detail.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.TextBox1, Me.TextBox4, Me.TextBox5, Me.TextBox6, Me.TextBox7, Me.TextBox8, Me.TextBox9, Me.TextBox10, Me.TextBox11, Me.TextBox12, Me.TextBox13, Me.TextBox14, Me.TextBox15, Me.TextBox16, Me.TextBox17, Me.TextBox19, Me.txtShortSpanLength, Me.txtShortShijitenSa, Me.txtLongSpanLength, Me.txtLongShijitenSa, Me.txtSuiheiKakudo, Me.txtShityuSyubetsu, Me.txtShityuNo, Me.txtShityuuType, Me.txtShityuuHeight, Me.txtJyuhuuMenseki, Me.txtYokoJyuhuuMenseki, Me.txtWindPressSG, Me.txtShijikiWeight, Me.TextBox23, Me.TextBox24, Me.TextBox33, Me.TextBox34, Me.TextBox35, Me.TextBox36, Me.TextBox37, Me.TextBox38, Me.txtWindPressSGTani, Me.TextBox40, Me.TextBox2, Me.TextBox3, Me.TextBox39, Me.TextBox49, Me.TextBox60, Me.txtWindPressBF, Me.txtWindPressBFTani})
        Me.Detail.Height = 3.613281!
        Me.Detail.Name = "Detail"
        '
        'TextBox1
        '
        Me.TextBox1.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox1.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox1.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox1.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox1.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox1.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox1.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox1.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox1.CanGrow = False
        Me.TextBox1.Height = 0.1979167!
        Me.TextBox1.Left = 0.0!
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Style = "white-space: nowrap; "
        Me.TextBox1.Text = "1.設計条件"
        Me.TextBox1.Top = 0.0625!
        Me.TextBox1.Width = 1.0!
        '
        'TextBox4
        '
        Me.TextBox4.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox4.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox4.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox4.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox4.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox4.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox4.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox4.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox4.CanGrow = False
        Me.TextBox4.Height = 0.1979167!
        Me.TextBox4.Left = 0.3937007!
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Style = "white-space: nowrap; "
        Me.TextBox4.Text = "短径間側径間長             S ・・・・・・・・・・・・・・・・・・・・・・"
        Me.TextBox4.Top = 0.4791667!
        Me.TextBox4.Width = 4.520833!
        '
        'TextBox5
        '
        Me.TextBox5.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox5.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox5.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox5.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox5.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox5.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox5.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox5.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox5.CanGrow = False
        Me.TextBox5.Height = 0.1979167!
        Me.TextBox5.Left = 0.3937007!
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Style = "white-space: nowrap; "
        Me.TextBox5.Text = "短径間側支持点高低差       h ・・・・・・・・・・・・・・・・・・・・・・・・・・・・・・・・"
        Me.TextBox5.Top = 0.6770834!
        Me.TextBox5.Width = 4.520833!
        '
        'TextBox6
        '
        Me.TextBox6.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox6.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox6.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox6.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox6.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox6.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox6.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox6.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox6.CanGrow = False
        Me.TextBox6.Height = 0.1979167!
        Me.TextBox6.Left = 0.3937007!
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Style = "white-space: nowrap; "
        Me.TextBox6.Text = "長径間側径間長             S ・・・・・・・・・・・・・・・・・・・・・・・・・・・・・・・"
        Me.TextBox6.Top = 0.8750001!
        Me.TextBox6.Width = 4.520833!
        '
        'TextBox7
        '
        Me.TextBox7.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox7.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox7.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox7.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox7.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox7.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox7.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox7.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox7.CanGrow = False
        Me.TextBox7.Height = 0.1979167!
        Me.TextBox7.Left = 0.3937007!
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Style = "white-space: nowrap; "
        Me.TextBox7.Text = "長径間側支持点高低差       h ・・・・・・・・・・・・・・・・・・・・・・・・・・・・・・・・・・"
        Me.TextBox7.Top = 1.072917!
        Me.TextBox7.Width = 4.520833!
        '
        'TextBox8
        '
        Me.TextBox8.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox8.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox8.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox8.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox8.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox8.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox8.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox8.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox8.CanGrow = False
        Me.TextBox8.Height = 0.1979167!
        Me.TextBox8.Left = 0.3937007!
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Style = "white-space: nowrap; "
        Me.TextBox8.Text = "水平角度                  θ ・・・・・・・・・・・・・・・・・・・・・・・・・・・・・・・"
        Me.TextBox8.Top = 1.270833!
        Me.TextBox8.Width = 4.520833!
        '
        'TextBox9
        '
        Me.TextBox9.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox9.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox9.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox9.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox9.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox9.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox9.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox9.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox9.CanGrow = False
        Me.TextBox9.Height = 0.1979167!
        Me.TextBox9.Left = 0.1968504!
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Style = "white-space: nowrap; "
        Me.TextBox9.Text = "(2) 支柱条件"
        Me.TextBox9.Top = 1.595833!
        Me.TextBox9.Width = 1.0!
        '
        'TextBox10
        '
        Me.TextBox10.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox10.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox10.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox10.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox10.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox10.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox10.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox10.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox10.CanGrow = False
        Me.TextBox10.Height = 0.1979167!
        Me.TextBox10.Left = 0.3937007!
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Style = "white-space: nowrap; "
        Me.TextBox10.Text = "番号                         ・・・・・・・・・・・・・・・・・・・・・・・・・・・・・・・・・"
        Me.TextBox10.Top = 1.79375!
        Me.TextBox10.Width = 4.520833!
        '
        'TextBox11
        '
        Me.TextBox11.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox11.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox11.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox11.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox11.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox11.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox11.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox11.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox11.CanGrow = False
        Me.TextBox11.Height = 0.1979167!
        Me.TextBox11.Left = 0.3937007!
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Style = "white-space: nowrap; "
        Me.TextBox11.Text = "種別                         ・・・・・・・・・・・・・・・・・・・・・・・・・・・・・・・"
        Me.TextBox11.Top = 1.991666!
        Me.TextBox11.Width = 4.520833!
        '
        'TextBox12
        '
        Me.TextBox12.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox12.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox12.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox12.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox12.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox12.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox12.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox12.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox12.CanGrow = False
        Me.TextBox12.Height = 0.1979167!
        Me.TextBox12.Left = 0.3937007!
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Style = "white-space: nowrap; "
        Me.TextBox12.Text = "型                           ・・・・・・・・・・・・・・・・・・・・・・・・・・・・・・・・"
        Me.TextBox12.Top = 2.189583!
        Me.TextBox12.Width = 4.520833!
        '
        'TextBox13
        '
        Me.TextBox13.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox13.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox13.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox13.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox13.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox13.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox13.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox13.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox13.CanGrow = False
        Me.TextBox13.Height = 0.1979167!
        Me.TextBox13.Left = 0.3937007!
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Style = "white-space: nowrap; "
        Me.TextBox13.Text = "高さ                       h ・・・・・・・・・・・・・・・・・・・・・・・・・"
        Me.TextBox13.Top = 2.3875!
        Me.TextBox13.Width = 4.520833!
        '
        'TextBox14
        '
        Me.TextBox14.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox14.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox14.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox14.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox14.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox14.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox14.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox14.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox14.CanGrow = False
        Me.TextBox14.Height = 0.1979167!
        Me.TextBox14.Left = 0.3937007!
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Style = "white-space: nowrap; "
        Me.TextBox14.Text = "受風面積(ルート方向)      As ・・・・・・・・・・・・・・・・・・・・・・"
        Me.TextBox14.Top = 2.585417!
        Me.TextBox14.Width = 4.520833!
        '
        'TextBox15
        '
        Me.TextBox15.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox15.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox15.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox15.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox15.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox15.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox15.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox15.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox15.CanGrow = False
        Me.TextBox15.Height = 0.1979167!
        Me.TextBox15.Left = 0.3937007!
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Style = "white-space: nowrap; "
        Me.TextBox15.Text = "横受風面積(ルート直角方向)Ax ・・・・・・・・・・・・・・・・・・・・・・・・・・・・"
        Me.TextBox15.Top = 2.783334!
        Me.TextBox15.Width = 4.520833!
        '
        'TextBox16
        '
        Me.TextBox16.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox16.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox16.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox16.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox16.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox16.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox16.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox16.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox16.CanGrow = False
        Me.TextBox16.Height = 0.1979167!
        Me.TextBox16.Left = 0.3937007!
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Style = "white-space: nowrap; "
        Me.TextBox16.Text = "作業時の風圧荷重         Pws ・・・・・・・・・・・・・・・・・・・・・・・・・・・・・・・・・・・"
        Me.TextBox16.Top = 2.98125!
        Me.TextBox16.Width = 4.520833!
        '
        'TextBox17
        '
        Me.TextBox17.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox17.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox17.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox17.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox17.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox17.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox17.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox17.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox17.CanGrow = False
        Me.TextBox17.Height = 0.1979167!
        Me.TextBox17.Left = 0.3937007!
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Style = "white-space: nowrap; "
        Me.TextBox17.Text = "支持器(金車等金物)の重量　Pk ・・・・・・・・・・・・・・・・・・・・・・・・・・・・・・・・・・・・・・・・・"
        Me.TextBox17.Top = 3.377084!
        Me.TextBox17.Width = 4.520833!
        '
        'TextBox19
        '
        Me.TextBox19.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox19.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox19.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox19.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox19.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox19.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox19.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox19.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox19.CanGrow = False
        Me.TextBox19.Height = 0.1979167!
        Me.TextBox19.Left = 0.1968504!
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Style = "white-space: nowrap; "
        Me.TextBox19.Text = "(1) 設計条件"
        Me.TextBox19.Top = 0.2604167!
        Me.TextBox19.Width = 1.0!
        '
        'txtShortSpanLength
        '
        Me.txtShortSpanLength.Border.BottomColor = System.Drawing.Color.Black
        Me.txtShortSpanLength.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtShortSpanLength.Border.LeftColor = System.Drawing.Color.Black
        Me.txtShortSpanLength.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtShortSpanLength.Border.RightColor = System.Drawing.Color.Black
        Me.txtShortSpanLength.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtShortSpanLength.Border.TopColor = System.Drawing.Color.Black
        Me.txtShortSpanLength.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtShortSpanLength.CanGrow = False
        Me.txtShortSpanLength.Height = 0.1979167!
        Me.txtShortSpanLength.Left = 4.914534!
        Me.txtShortSpanLength.Name = "txtShortSpanLength"
        Me.txtShortSpanLength.Style = "text-align: right; "
        Me.txtShortSpanLength.Text = "@@@@@"
        Me.txtShortSpanLength.Top = 0.4791667!
        Me.txtShortSpanLength.Width = 0.7083333!
        '
        'txtShortShijitenSa
        '
        Me.txtShortShijitenSa.Border.BottomColor = System.Drawing.Color.Black
        Me.txtShortShijitenSa.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtShortShijitenSa.Border.LeftColor = System.Drawing.Color.Black
        Me.txtShortShijitenSa.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtShortShijitenSa.Border.RightColor = System.Drawing.Color.Black
        Me.txtShortShijitenSa.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtShortShijitenSa.Border.TopColor = System.Drawing.Color.Black
        Me.txtShortShijitenSa.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtShortShijitenSa.CanGrow = False
        Me.txtShortShijitenSa.Height = 0.1979167!
        Me.txtShortShijitenSa.Left = 4.914534!
        Me.txtShortShijitenSa.Name = "txtShortShijitenSa"
        Me.txtShortShijitenSa.Style = "text-align: right; "
        Me.txtShortShijitenSa.Text = "@@@@@"
        Me.txtShortShijitenSa.Top = 0.6770833!
        Me.txtShortShijitenSa.Width = 0.7083333!
        '
        'txtLongSpanLength
        '
        Me.txtLongSpanLength.Border.BottomColor = System.Drawing.Color.Black
        Me.txtLongSpanLength.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLongSpanLength.Border.LeftColor = System.Drawing.Color.Black
        Me.txtLongSpanLength.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLongSpanLength.Border.RightColor = System.Drawing.Color.Black
        Me.txtLongSpanLength.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLongSpanLength.Border.TopColor = System.Drawing.Color.Black
        Me.txtLongSpanLength.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLongSpanLength.CanGrow = False
        Me.txtLongSpanLength.Height = 0.1979167!
        Me.txtLongSpanLength.Left = 4.914534!
        Me.txtLongSpanLength.Name = "txtLongSpanLength"
        Me.txtLongSpanLength.Style = "text-align: right; "
        Me.txtLongSpanLength.Text = "@@@@@"
        Me.txtLongSpanLength.Top = 0.875!
        Me.txtLongSpanLength.Width = 0.7083333!
        '
        'txtLongShijitenSa
        '
        Me.txtLongShijitenSa.Border.BottomColor = System.Drawing.Color.Black
        Me.txtLongShijitenSa.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLongShijitenSa.Border.LeftColor = System.Drawing.Color.Black
        Me.txtLongShijitenSa.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLongShijitenSa.Border.RightColor = System.Drawing.Color.Black
        Me.txtLongShijitenSa.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLongShijitenSa.Border.TopColor = System.Drawing.Color.Black
        Me.txtLongShijitenSa.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLongShijitenSa.CanGrow = False
        Me.txtLongShijitenSa.Height = 0.1979167!
        Me.txtLongShijitenSa.Left = 4.914534!
        Me.txtLongShijitenSa.Name = "txtLongShijitenSa"
        Me.txtLongShijitenSa.Style = "text-align: right; "
        Me.txtLongShijitenSa.Text = "@@@@@"
        Me.txtLongShijitenSa.Top = 1.072917!
        Me.txtLongShijitenSa.Width = 0.7083333!
        '
        'txtSuiheiKakudo
        '
        Me.txtSuiheiKakudo.Border.BottomColor = System.Drawing.Color.Black
        Me.txtSuiheiKakudo.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSuiheiKakudo.Border.LeftColor = System.Drawing.Color.Black
        Me.txtSuiheiKakudo.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSuiheiKakudo.Border.RightColor = System.Drawing.Color.Black
        Me.txtSuiheiKakudo.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSuiheiKakudo.Border.TopColor = System.Drawing.Color.Black
        Me.txtSuiheiKakudo.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSuiheiKakudo.CanGrow = False
        Me.txtSuiheiKakudo.Height = 0.1979167!
        Me.txtSuiheiKakudo.Left = 4.914534!
        Me.txtSuiheiKakudo.Name = "txtSuiheiKakudo"
        Me.txtSuiheiKakudo.Style = "text-align: right; "
        Me.txtSuiheiKakudo.Text = "@@@@@"
        Me.txtSuiheiKakudo.Top = 1.270833!
        Me.txtSuiheiKakudo.Width = 0.7083333!
        '
        'txtShityuSyubetsu
        '
        Me.txtShityuSyubetsu.Border.BottomColor = System.Drawing.Color.Black
        Me.txtShityuSyubetsu.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtShityuSyubetsu.Border.LeftColor = System.Drawing.Color.Black
        Me.txtShityuSyubetsu.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtShityuSyubetsu.Border.RightColor = System.Drawing.Color.Black
        Me.txtShityuSyubetsu.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtShityuSyubetsu.Border.TopColor = System.Drawing.Color.Black
        Me.txtShityuSyubetsu.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtShityuSyubetsu.CanGrow = False
        Me.txtShityuSyubetsu.Height = 0.1979167!
        Me.txtShityuSyubetsu.Left = 4.914534!
        Me.txtShityuSyubetsu.Name = "txtShityuSyubetsu"
        Me.txtShityuSyubetsu.Style = "text-align: center; "
        Me.txtShityuSyubetsu.Text = "@@@@@"
        Me.txtShityuSyubetsu.Top = 1.991666!
        Me.txtShityuSyubetsu.Width = 1.4375!
        '
        'txtShityuNo
        '
        Me.txtShityuNo.Border.BottomColor = System.Drawing.Color.Black
        Me.txtShityuNo.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtShityuNo.Border.LeftColor = System.Drawing.Color.Black
        Me.txtShityuNo.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtShityuNo.Border.RightColor = System.Drawing.Color.Black
        Me.txtShityuNo.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtShityuNo.Border.TopColor = System.Drawing.Color.Black
        Me.txtShityuNo.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtShityuNo.CanGrow = False
        Me.txtShityuNo.Height = 0.1979167!
        Me.txtShityuNo.Left = 4.914534!
        Me.txtShityuNo.Name = "txtShityuNo"
        Me.txtShityuNo.Style = "text-align: right; "
        Me.txtShityuNo.Text = "@@@@@"
        Me.txtShityuNo.Top = 1.79375!
        Me.txtShityuNo.Width = 0.7083333!
        '
        'txtShityuuType
        '
        Me.txtShityuuType.Border.BottomColor = System.Drawing.Color.Black
        Me.txtShityuuType.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtShityuuType.Border.LeftColor = System.Drawing.Color.Black
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()
    End Sub
#End Region

End Class
