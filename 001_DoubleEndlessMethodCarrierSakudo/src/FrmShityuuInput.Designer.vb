Partial Class FrmShityuuInput
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim GroupBox6 As System.Windows.Forms.GroupBox
        Me.rtxtMessage = New System.Windows.Forms.RichTextBox
        Dim Label10 As System.Windows.Forms.Label
        Dim Label7 As System.Windows.Forms.Label
        Dim Label6 As System.Windows.Forms.Label
        Dim Label4 As System.Windows.Forms.Label
        Dim Label3 As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Dim Label1 As System.Windows.Forms.Label
        Dim Label5 As System.Windows.Forms.Label
        Dim Label8 As System.Windows.Forms.Label
        Dim Label11 As System.Windows.Forms.Label
        Dim Label26 As System.Windows.Forms.Label
        Dim Label31 As System.Windows.Forms.Label
        Dim Label32 As System.Windows.Forms.Label
        Dim Label19 As System.Windows.Forms.Label
        Dim Label29 As System.Windows.Forms.Label
        Dim Label30 As System.Windows.Forms.Label
        Dim Label28 As System.Windows.Forms.Label
        Dim Label27 As System.Windows.Forms.Label
        Dim Label24 As System.Windows.Forms.Label
        Dim Label23 As System.Windows.Forms.Label
        Dim Label22 As System.Windows.Forms.Label
        Dim Label21 As System.Windows.Forms.Label
        Dim Label20 As System.Windows.Forms.Label
        Dim Label14 As System.Windows.Forms.Label
        Dim Label13 As System.Windows.Forms.Label
        Dim Label35 As System.Windows.Forms.Label
        Dim Label36 As System.Windows.Forms.Label
        Dim Label37 As System.Windows.Forms.Label
        Dim Label40 As System.Windows.Forms.Label
        Dim Label41 As System.Windows.Forms.Label
        Dim Label42 As System.Windows.Forms.Label
        Dim Label43 As System.Windows.Forms.Label
        Dim Label44 As System.Windows.Forms.Label
        Dim Label45 As System.Windows.Forms.Label
        Dim Label46 As System.Windows.Forms.Label
        Dim Label47 As System.Windows.Forms.Label
        Dim Label48 As System.Windows.Forms.Label
        Dim Label49 As System.Windows.Forms.Label
        Dim Label51 As System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.msp = New System.Windows.Forms.MenuStrip
        Me.tsmFile = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmCalc = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator
        Me.tsmGoBackToPreForm = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmGoBackToMainmenu = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmEdit = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmAllInputClear = New System.Windows.Forms.ToolStripMenuItem
        Me.toolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.tsmStrCut = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmStrCopy = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmStrPaste = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmTools = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmTaniTrans = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.tsmKasagiMainte = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmNtTowerMainte = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmWireRopeMainte = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmHelp = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmVersion = New System.Windows.Forms.ToolStripMenuItem
        Me.gpbInputTani = New System.Windows.Forms.GroupBox
        Me.rdoSi = New System.Windows.Forms.RadioButton
        Me.rdoCgs = New System.Windows.Forms.RadioButton
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.lblSakudouName = New System.Windows.Forms.Label
        Me.gpbPlanCondition = New System.Windows.Forms.GroupBox
        Me.txtLongShijitenSa = New Gslsn08.Win.Forms.TextBox_Cust
        Me.txtShortShijitenSa = New Gslsn08.Win.Forms.TextBox_Cust
        Me.txtLongSpanLength = New Gslsn08.Win.Forms.TextBox_Cust
        Me.txtShortSpanLength = New Gslsn08.Win.Forms.TextBox_Cust
        Me.txtSuiheiKakudo = New Gslsn08.Win.Forms.TextBox_Cust
        Me.txtShityuNo = New Gslsn08.Win.Forms.TextBox_Cust
        Me.cmbShityuSyubetsu = New Gslsn08.Win.Forms.ComboBox_Cust
        Me.cmsComboBox = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.gpbKajyuuShityuCondition = New System.Windows.Forms.GroupBox
        Me.cmbShityuuType = New Gslsn08.Win.Forms.ComboBox_Cust
        Me.bsNTTower = New System.Windows.Forms.BindingSource(Me.components)
        Me.dsMainte = New DoubleEndlessMethodCarrierSakudou.dsDataMainte
        Me.txtYokoJyuhuuMenseki = New Gslsn08.Win.Forms.TextBox_Cust
        Me.txtShityuuHeight = New Gslsn08.Win.Forms.TextBox_Cust
        Me.gpbKasagiCondition = New System.Windows.Forms.GroupBox
        Me.btnKasagiSankouzuOpen = New System.Windows.Forms.Button
        Me.txtShijikiSetPoint = New Gslsn08.Win.Forms.TextBox_Cust
        Me.txtKasagiShijitenLength = New Gslsn08.Win.Forms.TextBox_Cust
        Me.txtKasagiLength = New Gslsn08.Win.Forms.TextBox_Cust
        Me.cmbKasagi = New Gslsn08.Win.Forms.ComboBox_Cust
        Me.bsKasagi = New System.Windows.Forms.BindingSource(Me.components)
        Me.gpbShisenCondition = New System.Windows.Forms.GroupBox
        Me.cmbShisenHorMonShisenJyousuu = New Gslsn08.Win.Forms.ComboBox_Cust
        Me.Label50 = New System.Windows.Forms.Label
        Me.btnMonShisenSankouzuOpen = New System.Windows.Forms.Button
        Me.txtShisenSetKakudoVertical = New Gslsn08.Win.Forms.TextBox_Cust
        Me.txtShisenSetKakudoHorizontal = New Gslsn08.Win.Forms.TextBox_Cust
        Me.txtShisenAnzenritsu = New Gslsn08.Win.Forms.TextBox_Cust
        Me.cmbShisenVertical = New Gslsn08.Win.Forms.ComboBox_Cust
        Me.bsWireVertical = New System.Windows.Forms.BindingSource(Me.components)
        Me.cmbShisenHorizontal = New Gslsn08.Win.Forms.ComboBox_Cust
        Me.bsWireHorizontal = New System.Windows.Forms.BindingSource(Me.components)
        Me.gpbButton = New System.Windows.Forms.GroupBox
        Me.btnCalc = New System.Windows.Forms.Button
        Me.btnGoBackToMainmenu = New System.Windows.Forms.Button
        Me.btnGoBackToPreForm = New System.Windows.Forms.Button
        Me.taKasagi = New DoubleEndlessMethodCarrierSakudou.dsDataMainteTableAdapters.KasagiTableAdapter
        Me.taWireData = New DoubleEndlessMethodCarrierSakudou.dsDataMainteTableAdapters.WireDataTableAdapter
        Me.gpbShityuuKajyuuKentou = New System.Windows.Forms.GroupBox
        Me.gpbNtTowerKyoudoKentou = New System.Windows.Forms.GroupBox
        Me.gpbNtTowerShityuCondition1 = New System.Windows.Forms.GroupBox
        Me.btnAShityuuSankouzuOpen = New System.Windows.Forms.Button
        Me.txtJyuhuuMenseki = New Gslsn08.Win.Forms.TextBox_Cust
        Me.Label33 = New System.Windows.Forms.Label
        Me.ckbNtTowerKyoudKentou = New System.Windows.Forms.CheckBox
        Me.gpbNtTowerShityuCondition2 = New System.Windows.Forms.GroupBox
        Me.txtBFWindPress = New Gslsn08.Win.Forms.TextBox_Cust
        Me.txtAShityuuKakudo = New Gslsn08.Win.Forms.TextBox_Cust
        Me.txtShijikiWeight = New Gslsn08.Win.Forms.TextBox_Cust
        Me.txtSGWindPress = New Gslsn08.Win.Forms.TextBox_Cust
        Me.lblBFWindPressTani = New System.Windows.Forms.Label
        Me.lblSGWindPressTani = New System.Windows.Forms.Label
        Me.GroupBox9 = New System.Windows.Forms.GroupBox
        Me.btnFileSave = New System.Windows.Forms.Button
        Me.btnFileOpen = New System.Windows.Forms.Button
        Me.taNTTower = New DoubleEndlessMethodCarrierSakudou.dsDataMainteTableAdapters.NTTowerTableAdapter
        Me.bsMaterial = New System.Windows.Forms.BindingSource(Me.components)
        Me.taMaterial = New DoubleEndlessMethodCarrierSakudou.dsDataMainteTableAdapters.MaterialTableAdapter
        GroupBox6 = New System.Windows.Forms.GroupBox
        Label10 = New System.Windows.Forms.Label
        Label7 = New System.Windows.Forms.Label
        Label6 = New System.Windows.Forms.Label
        Label4 = New System.Windows.Forms.Label
        Label3 = New System.Windows.Forms.Label
        Label2 = New System.Windows.Forms.Label
        Label1 = New System.Windows.Forms.Label
        Label5 = New System.Windows.Forms.Label
        Label8 = New System.Windows.Forms.Label
        Label11 = New System.Windows.Forms.Label
        Label26 = New System.Windows.Forms.Label
        Label31 = New System.Windows.Forms.Label
        Label32 = New System.Windows.Forms.Label
        Label19 = New System.Windows.Forms.Label
        Label29 = New System.Windows.Forms.Label
        Label30 = New System.Windows.Forms.Label
        Label28 = New System.Windows.Forms.Label
        Label27 = New System.Windows.Forms.Label
        Label24 = New System.Windows.Forms.Label
        Label23 = New System.Windows.Forms.Label
        Label22 = New System.Windows.Forms.Label
        Label21 = New System.Windows.Forms.Label
        Label20 = New System.Windows.Forms.Label
        Label14 = New System.Windows.Forms.Label
        Label13 = New System.Windows.Forms.Label
        Label35 = New System.Windows.Forms.Label
        Label36 = New System.Windows.Forms.Label
        Label37 = New System.Windows.Forms.Label
        Label40 = New System.Windows.Forms.Label
        Label41 = New System.Windows.Forms.Label
        Label42 = New System.Windows.Forms.Label
        Label43 = New System.Windows.Forms.Label
        Label44 = New System.Windows.Forms.Label
        Label45 = New System.Windows.Forms.Label
        Label46 = New System.Windows.Forms.Label
        Label47 = New System.Windows.Forms.Label
        Label48 = New System.Windows.Forms.Label
        Label49 = New System.Windows.Forms.Label
        Label51 = New System.Windows.Forms.Label
        GroupBox6.SuspendLayout()
        Me.msp.SuspendLayout()
        Me.gpbInputTani.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.gpbPlanCondition.SuspendLayout()
        Me.gpbKajyuuShityuCondition.SuspendLayout()
        CType(Me.bsNTTower, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsMainte, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbKasagiCondition.SuspendLayout()
        CType(Me.bsKasagi, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbShisenCondition.SuspendLayout()
        CType(Me.bsWireVertical, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsWireHorizontal, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbButton.SuspendLayout()
        Me.gpbShityuuKajyuuKentou.SuspendLayout()
        Me.gpbNtTowerKyoudoKentou.SuspendLayout()
        Me.gpbNtTowerShityuCondition1.SuspendLayout()
        Me.gpbNtTowerShityuCondition2.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        CType(Me.bsMaterial, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBox6
        '
        GroupBox6.Controls.Add(Me.rtxtMessage)
        GroupBox6.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        GroupBox6.Location = New System.Drawing.Point(552, 32)
        GroupBox6.Name = "GroupBox6"
        GroupBox6.Size = New System.Drawing.Size(312, 224)
        GroupBox6.TabIndex = 2
        GroupBox6.TabStop = False
        GroupBox6.Text = "メッセージ"
        '
        'rtxtMessage
        '
        Me.rtxtMessage.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rtxtMessage.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.rtxtMessage.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rtxtMessage.ForeColor = System.Drawing.Color.Black
        Me.rtxtMessage.Location = New System.Drawing.Point(6, 18)
        Me.rtxtMessage.Name = "rtxtMessage"
        Me.rtxtMessage.ReadOnly = True
        Me.rtxtMessage.Size = New System.Drawing.Size(297, 198)
        Me.rtxtMessage.TabIndex = 60
        Me.rtxtMessage.TabStop = False
        Me.rtxtMessage.Text = ""
        '
        'Label10
        '
        Label10.AutoSize = True
        Label10.Location = New System.Drawing.Point(256, 48)
        Label10.Name = "Label10"
        Label10.Size = New System.Drawing.Size(137, 12)
        Label10.TabIndex = 17
        Label10.Tag = ""
        Label10.Text = "長径間側支持点高低差 h"
        '
        'Label7
        '
        Label7.AutoSize = True
        Label7.Location = New System.Drawing.Point(256, 24)
        Label7.Name = "Label7"
        Label7.Size = New System.Drawing.Size(137, 12)
        Label7.TabIndex = 14
        Label7.Tag = ""
        Label7.Text = "短径間側支持点高低差 h"
        '
        'Label6
        '
        Label6.AutoSize = True
        Label6.Location = New System.Drawing.Point(23, 48)
        Label6.Name = "Label6"
        Label6.Size = New System.Drawing.Size(101, 12)
        Label6.TabIndex = 13
        Label6.Tag = ""
        Label6.Text = "長径間側径間長 S"
        '
        'Label4
        '
        Label4.AutoSize = True
        Label4.Location = New System.Drawing.Point(23, 24)
        Label4.Name = "Label4"
        Label4.Size = New System.Drawing.Size(101, 12)
        Label4.TabIndex = 11
        Label4.Tag = ""
        Label4.Text = "短径間側径間長 S"
        '
        'Label3
        '
        Label3.AutoSize = True
        Label3.Location = New System.Drawing.Point(23, 72)
        Label3.Name = "Label3"
        Label3.Size = New System.Drawing.Size(71, 12)
        Label3.TabIndex = 10
        Label3.Text = "水平角度 θ"
        '
        'Label2
        '
        Label2.AutoSize = True
        Label2.Location = New System.Drawing.Point(256, 24)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(65, 12)
        Label2.TabIndex = 9
        Label2.Text = "支柱の種別"
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.Location = New System.Drawing.Point(56, 24)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(65, 12)
        Label1.TabIndex = 8
        Label1.Text = "支柱の番号"
        '
        'Label5
        '
        Label5.AutoSize = True
        Label5.Location = New System.Drawing.Point(16, 23)
        Label5.Name = "Label5"
        Label5.Size = New System.Drawing.Size(17, 12)
        Label5.TabIndex = 27
        Label5.Tag = ""
        Label5.Text = "型"
        '
        'Label8
        '
        Label8.AutoSize = True
        Label8.Location = New System.Drawing.Point(16, 46)
        Label8.Name = "Label8"
        Label8.Size = New System.Drawing.Size(41, 12)
        Label8.TabIndex = 60
        Label8.Tag = ""
        Label8.Text = "高さ h"
        '
        'Label11
        '
        Label11.AutoSize = True
        Label11.Location = New System.Drawing.Point(16, 93)
        Label11.Name = "Label11"
        Label11.Size = New System.Drawing.Size(179, 12)
        Label11.TabIndex = 62
        Label11.Tag = ""
        Label11.Text = "横受風面積(ルート直角方向) Ax"
        '
        'Label26
        '
        Label26.AutoSize = True
        Label26.Location = New System.Drawing.Point(16, 50)
        Label26.Name = "Label26"
        Label26.Size = New System.Drawing.Size(29, 12)
        Label26.TabIndex = 14
        Label26.Text = "種類"
        '
        'Label31
        '
        Label31.AutoSize = True
        Label31.Location = New System.Drawing.Point(16, 25)
        Label31.Name = "Label31"
        Label31.Size = New System.Drawing.Size(59, 12)
        Label31.TabIndex = 15
        Label31.Text = "安全率 sf"
        '
        'Label32
        '
        Label32.AutoSize = True
        Label32.Location = New System.Drawing.Point(16, 97)
        Label32.Name = "Label32"
        Label32.Size = New System.Drawing.Size(53, 12)
        Label32.TabIndex = 19
        Label32.Text = "取付角度"
        '
        'Label19
        '
        Label19.AutoSize = True
        Label19.Location = New System.Drawing.Point(16, 18)
        Label19.Name = "Label19"
        Label19.Size = New System.Drawing.Size(53, 12)
        Label19.TabIndex = 8
        Label19.Text = "索道名："
        '
        'Label29
        '
        Label29.AutoSize = True
        Label29.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label29.Location = New System.Drawing.Point(120, 51)
        Label29.Name = "Label29"
        Label29.Size = New System.Drawing.Size(10, 9)
        Label29.TabIndex = 19
        Label29.Text = "2"
        Label29.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label30
        '
        Label30.AutoSize = True
        Label30.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label30.Location = New System.Drawing.Point(389, 51)
        Label30.Name = "Label30"
        Label30.Size = New System.Drawing.Size(10, 9)
        Label30.TabIndex = 19
        Label30.Text = "2"
        Label30.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label28
        '
        Label28.AutoSize = True
        Label28.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label28.Location = New System.Drawing.Point(389, 27)
        Label28.Name = "Label28"
        Label28.Size = New System.Drawing.Size(10, 9)
        Label28.TabIndex = 19
        Label28.Text = "1"
        Label28.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label27
        '
        Label27.AutoSize = True
        Label27.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label27.Location = New System.Drawing.Point(120, 26)
        Label27.Name = "Label27"
        Label27.Size = New System.Drawing.Size(10, 9)
        Label27.TabIndex = 19
        Label27.Text = "1"
        Label27.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label24
        '
        Label24.AutoSize = True
        Label24.Location = New System.Drawing.Point(464, 48)
        Label24.Name = "Label24"
        Label24.Size = New System.Drawing.Size(35, 12)
        Label24.TabIndex = 18
        Label24.Text = "[ m ]"
        '
        'Label23
        '
        Label23.AutoSize = True
        Label23.Location = New System.Drawing.Point(464, 24)
        Label23.Name = "Label23"
        Label23.Size = New System.Drawing.Size(35, 12)
        Label23.TabIndex = 18
        Label23.Text = "[ m ]"
        '
        'Label22
        '
        Label22.AutoSize = True
        Label22.Location = New System.Drawing.Point(192, 48)
        Label22.Name = "Label22"
        Label22.Size = New System.Drawing.Size(35, 12)
        Label22.TabIndex = 18
        Label22.Text = "[ m ]"
        '
        'Label21
        '
        Label21.AutoSize = True
        Label21.Location = New System.Drawing.Point(192, 24)
        Label21.Name = "Label21"
        Label21.Size = New System.Drawing.Size(35, 12)
        Label21.TabIndex = 18
        Label21.Text = "[ m ]"
        '
        'Label20
        '
        Label20.AutoSize = True
        Label20.Location = New System.Drawing.Point(192, 72)
        Label20.Name = "Label20"
        Label20.Size = New System.Drawing.Size(35, 12)
        Label20.TabIndex = 18
        Label20.Text = "[ °]"
        '
        'Label14
        '
        Label14.AutoSize = True
        Label14.Location = New System.Drawing.Point(264, 93)
        Label14.Name = "Label14"
        Label14.Size = New System.Drawing.Size(41, 12)
        Label14.TabIndex = 68
        Label14.Text = "[m²/m]"
        '
        'Label13
        '
        Label13.AutoSize = True
        Label13.Location = New System.Drawing.Point(264, 46)
        Label13.Name = "Label13"
        Label13.Size = New System.Drawing.Size(41, 12)
        Label13.TabIndex = 67
        Label13.Text = "[  m ]"
        '
        'Label35
        '
        Label35.AutoSize = True
        Label35.Location = New System.Drawing.Point(272, 51)
        Label35.Name = "Label35"
        Label35.Size = New System.Drawing.Size(29, 12)
        Label35.TabIndex = 18
        Label35.Text = "[cm]"
        '
        'Label36
        '
        Label36.AutoSize = True
        Label36.Location = New System.Drawing.Point(272, 75)
        Label36.Name = "Label36"
        Label36.Size = New System.Drawing.Size(29, 12)
        Label36.TabIndex = 18
        Label36.Text = "[cm]"
        '
        'Label37
        '
        Label37.AutoSize = True
        Label37.Location = New System.Drawing.Point(272, 99)
        Label37.Name = "Label37"
        Label37.Size = New System.Drawing.Size(29, 12)
        Label37.TabIndex = 18
        Label37.Text = "[cm]"
        '
        'Label40
        '
        Label40.AutoSize = True
        Label40.Location = New System.Drawing.Point(16, 19)
        Label40.Name = "Label40"
        Label40.Size = New System.Drawing.Size(125, 12)
        Label40.TabIndex = 62
        Label40.Tag = ""
        Label40.Text = "作業時の風圧荷重 Pws"
        '
        'Label41
        '
        Label41.AutoSize = True
        Label41.Location = New System.Drawing.Point(16, 67)
        Label41.Name = "Label41"
        Label41.Size = New System.Drawing.Size(167, 12)
        Label41.TabIndex = 69
        Label41.Tag = ""
        Label41.Text = "支持器(金車等金物)の重量 Pk"
        '
        'Label42
        '
        Label42.AutoSize = True
        Label42.Location = New System.Drawing.Point(296, 67)
        Label42.Name = "Label42"
        Label42.Size = New System.Drawing.Size(41, 12)
        Label42.TabIndex = 68
        Label42.Text = "[ kg ]"
        '
        'Label43
        '
        Label43.AutoSize = True
        Label43.Location = New System.Drawing.Point(16, 69)
        Label43.Name = "Label43"
        Label43.Size = New System.Drawing.Size(143, 12)
        Label43.TabIndex = 70
        Label43.Tag = ""
        Label43.Text = "受風面積(ルート方向) As"
        '
        'Label44
        '
        Label44.AutoSize = True
        Label44.Location = New System.Drawing.Point(264, 69)
        Label44.Name = "Label44"
        Label44.Size = New System.Drawing.Size(41, 12)
        Label44.TabIndex = 68
        Label44.Text = "[m²/m]"
        '
        'Label45
        '
        Label45.AutoSize = True
        Label45.Location = New System.Drawing.Point(128, 97)
        Label45.Name = "Label45"
        Label45.Size = New System.Drawing.Size(35, 12)
        Label45.TabIndex = 71
        Label45.Text = "[ °]"
        '
        'Label46
        '
        Label46.AutoSize = True
        Label46.Location = New System.Drawing.Point(232, 97)
        Label46.Name = "Label46"
        Label46.Size = New System.Drawing.Size(35, 12)
        Label46.TabIndex = 71
        Label46.Text = "[ °]"
        '
        'Label47
        '
        Label47.AutoSize = True
        Label47.Location = New System.Drawing.Point(16, 91)
        Label47.Name = "Label47"
        Label47.Size = New System.Drawing.Size(107, 12)
        Label47.TabIndex = 71
        Label47.Tag = ""
        Label47.Text = "A型支柱間の角度 r"
        '
        'Label48
        '
        Label48.AutoSize = True
        Label48.Location = New System.Drawing.Point(296, 91)
        Label48.Name = "Label48"
        Label48.Size = New System.Drawing.Size(41, 12)
        Label48.TabIndex = 73
        Label48.Text = "[  °]"
        '
        'Label49
        '
        Label49.AutoSize = True
        Label49.Location = New System.Drawing.Point(16, 43)
        Label49.Name = "Label49"
        Label49.Size = New System.Drawing.Size(125, 12)
        Label49.TabIndex = 74
        Label49.Tag = ""
        Label49.Text = "暴風時の風圧荷重 Pwb"
        '
        'Label51
        '
        Label51.AutoSize = True
        Label51.Location = New System.Drawing.Point(195, 130)
        Label51.Name = "Label51"
        Label51.Size = New System.Drawing.Size(29, 12)
        Label51.TabIndex = 74
        Label51.Text = "[条]"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(16, 24)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(29, 12)
        Me.Label15.TabIndex = 9
        Me.Label15.Text = "笠木"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(16, 51)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(41, 12)
        Me.Label9.TabIndex = 11
        Me.Label9.Text = "全長 L"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(16, 75)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(95, 12)
        Me.Label16.TabIndex = 13
        Me.Label16.Text = "支持点間距離 Lk"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(16, 99)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(113, 12)
        Me.Label17.TabIndex = 14
        Me.Label17.Text = "支持器の取付位置 a"
        '
        'msp
        '
        Me.msp.AutoSize = False
        Me.msp.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.msp.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.msp.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmFile, Me.tsmEdit, Me.tsmTools, Me.tsmHelp})
        Me.msp.Location = New System.Drawing.Point(0, 0)
        Me.msp.Name = "msp"
        Me.msp.Padding = New System.Windows.Forms.Padding(6, 1, 0, 2)
        Me.msp.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.msp.Size = New System.Drawing.Size(873, 20)
        Me.msp.TabIndex = 0
        Me.msp.Text = "MenuStrip1"
        '
        'tsmFile
        '
        Me.tsmFile.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmCalc, Me.ToolStripSeparator7, Me.tsmGoBackToPreForm, Me.tsmGoBackToMainmenu})
        Me.tsmFile.Name = "tsmFile"
        Me.tsmFile.Size = New System.Drawing.Size(66, 17)
        Me.tsmFile.Text = "ファイル(&F)"
        '
        'tsmCalc
        '
        Me.tsmCalc.Name = "tsmCalc"
        Me.tsmCalc.Size = New System.Drawing.Size(141, 22)
        Me.tsmCalc.Tag = "1"
        Me.tsmCalc.Text = "計算開始"
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(138, 6)
        '
        'tsmGoBackToPreForm
        '
        Me.tsmGoBackToPreForm.Name = "tsmGoBackToPreForm"
        Me.tsmGoBackToPreForm.Size = New System.Drawing.Size(141, 22)
        Me.tsmGoBackToPreForm.Text = "前へ"
        '
        'tsmGoBackToMainmenu
        '
        Me.tsmGoBackToMainmenu.Name = "tsmGoBackToMainmenu"
        Me.tsmGoBackToMainmenu.Size = New System.Drawing.Size(141, 22)
        Me.tsmGoBackToMainmenu.Text = "メインメニューヘ"
        '
        'tsmEdit
        '
        Me.tsmEdit.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmAllInputClear, Me.toolStripSeparator3, Me.tsmStrCut, Me.tsmStrCopy, Me.tsmStrPaste})
        Me.tsmEdit.Name = "tsmEdit"
        Me.tsmEdit.Size = New System.Drawing.Size(56, 17)
        Me.tsmEdit.Text = "編集(&E)"
        '
        'tsmAllInputClear
        '
        Me.tsmAllInputClear.Name = "tsmAllInputClear"
        Me.tsmAllInputClear.Size = New System.Drawing.Size(170, 22)
        Me.tsmAllInputClear.Text = "全ての入力値をクリア"
        '
        'toolStripSeparator3
        '
        Me.toolStripSeparator3.Name = "toolStripSeparator3"
        Me.toolStripSeparator3.Size = New System.Drawing.Size(167, 6)
        '
        'tsmStrCut
        '
        Me.tsmStrCut.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsmStrCut.Name = "tsmStrCut"
        Me.tsmStrCut.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.X), System.Windows.Forms.Keys)
        Me.tsmStrCut.Size = New System.Drawing.Size(170, 22)
        Me.tsmStrCut.Text = "切り取り(&T)"
        '
        'tsmStrCopy
        '
        Me.tsmStrCopy.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsmStrCopy.Name = "tsmStrCopy"
        Me.tsmStrCopy.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.C), System.Windows.Forms.Keys)
        Me.tsmStrCopy.Size = New System.Drawing.Size(170, 22)
        Me.tsmStrCopy.Text = "コピー(&C)"
        '
        'tsmStrPaste
        '
        Me.tsmStrPaste.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsmStrPaste.Name = "tsmStrPaste"
        Me.tsmStrPaste.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.V), System.Windows.Forms.Keys)
        Me.tsmStrPaste.Size = New System.Drawing.Size(170, 22)
        Me.tsmStrPaste.Text = "貼り付け(&P)"
        '
        'tsmTools
        '
        Me.tsmTools.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmTaniTrans, Me.ToolStripSeparator1, Me.tsmKasagiMainte, Me.tsmNtTowerMainte, Me.tsmWireRopeMainte})
        Me.tsmTools.Name = "tsmTools"
        Me.tsmTools.Size = New System.Drawing.Size(61, 17)
        Me.tsmTools.Text = "ツール(&T)"
        '
        'tsmTaniTrans
        '
        Me.tsmTaniTrans.Name = "tsmTaniTrans"
        Me.tsmTaniTrans.Size = New System.Drawing.Size(198, 22)
        Me.tsmTaniTrans.Text = "CGS単位系 [ kgf ]に変更"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(195, 6)
        '
        'tsmKasagiMainte
        '
        Me.tsmKasagiMainte.Name = "tsmKasagiMainte"
        Me.tsmKasagiMainte.Size = New System.Drawing.Size(198, 22)
        Me.tsmKasagiMainte.Text = "笠木メンテナンス"
        '
        'tsmNtTowerMainte
        '
        Me.tsmNtTowerMainte.Name = "tsmNtTowerMainte"
        Me.tsmNtTowerMainte.Size = New System.Drawing.Size(198, 22)
        Me.tsmNtTowerMainte.Text = "NTタワーメンテナンス"
        '
        'tsmWireRopeMainte
        '
        Me.tsmWireRopeMainte.Name = "tsmWireRopeMainte"
        Me.tsmWireRopeMainte.Size = New System.Drawing.Size(198, 22)
        Me.tsmWireRopeMainte.Text = "ワイヤ・ロープメンテナンス"
        '
        'tsmHelp
        '
        Me.tsmHelp.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmVersion})
        Me.tsmHelp.Name = "tsmHelp"
        Me.tsmHelp.Size = New System.Drawing.Size(62, 17)
        Me.tsmHelp.Text = "ヘルプ(&H)"
        '
        'tsmVersion
        '
        Me.tsmVersion.Name = "tsmVersion"
        Me.tsmVersion.Size = New System.Drawing.Size(161, 22)
        Me.tsmVersion.Text = "バージョン情報(&A)..."
        '
        'gpbInputTani
        '
        Me.gpbInputTani.Controls.Add(Me.rdoSi)
        Me.gpbInputTani.Controls.Add(Me.rdoCgs)
        Me.gpbInputTani.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.gpbInputTani.Location = New System.Drawing.Point(8, 32)
        Me.gpbInputTani.Name = "gpbInputTani"
        Me.gpbInputTani.Size = New System.Drawing.Size(272, 40)
        Me.gpbInputTani.TabIndex = 0
        Me.gpbInputTani.TabStop = False
        Me.gpbInputTani.Text = "入力単位の切替"
        '
        'rdoSi
        '
        Me.rdoSi.AutoSize = True
        Me.rdoSi.ForeColor = System.Drawing.Color.Blue
        Me.rdoSi.Location = New System.Drawing.Point(13, 16)
        Me.rdoSi.Name = "rdoSi"
        Me.rdoSi.Size = New System.Drawing.Size(113, 16)
        Me.rdoSi.TabIndex = 1
        Me.rdoSi.Text = TANI_SI
        Me.rdoSi.UseVisualStyleBackColor = True
        '
        'rdoCgs
        '
        Me.rdoCgs.AutoSize = True
        Me.rdoCgs.ForeColor = System.Drawing.Color.Blue
        Me.rdoCgs.Location = New System.Drawing.Point(136, 16)
        Me.rdoCgs.Name = "rdoCgs"
        Me.rdoCgs.Size = New System.Drawing.Size(125, 16)
        Me.rdoCgs.TabIndex = 0
        Me.rdoCgs.Text = TANI_CGS
        Me.rdoCgs.UseVisualStyleBackColor = True
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.lblSakudouName)
        Me.GroupBox7.Controls.Add(Label19)
        Me.GroupBox7.Location = New System.Drawing.Point(288, 32)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(256, 40)
        Me.GroupBox7.TabIndex = 1
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "索道名"
        '
        'lblSakudouName
        '
        Me.lblSakudouName.AutoSize = True
        Me.lblSakudouName.Location = New System.Drawing.Point(64, 18)
        Me.lblSakudouName.Name = "lblSakudouName"
        Me.lblSakudouName.Size = New System.Drawing.Size(35, 12)
        Me.lblSakudouName.TabIndex = 9
        Me.lblSakudouName.Text = "_____"
        '
        'gpbPlanCondition
        '
        Me.gpbPlanCondition.Controls.Add(Me.txtLongShijitenSa)
        Me.gpbPlanCondition.Controls.Add(Me.txtShortShijitenSa)
        Me.gpbPlanCondition.Controls.Add(Me.txtLongSpanLength)
        Me.gpbPlanCondition.Controls.Add(Me.txtShortSpanLength)
        Me.gpbPlanCondition.Controls.Add(Me.txtSuiheiKakudo)
        Me.gpbPlanCondition.Controls.Add(Label29)
        Me.gpbPlanCondition.Controls.Add(Label30)
        Me.gpbPlanCondition.Controls.Add(Label28)
        Me.gpbPlanCondition.Controls.Add(Label27)
        Me.gpbPlanCondition.Controls.Add(Label24)
        Me.gpbPlanCondition.Controls.Add(Label23)
        Me.gpbPlanCondition.Controls.Add(Label22)
        Me.gpbPlanCondition.Controls.Add(Label21)
        Me.gpbPlanCondition.Controls.Add(Label20)
        Me.gpbPlanCondition.Controls.Add(Label10)
        Me.gpbPlanCondition.Controls.Add(Label7)
        Me.gpbPlanCondition.Controls.Add(Label6)
        Me.gpbPlanCondition.Controls.Add(Label4)
        Me.gpbPlanCondition.Controls.Add(Label3)
        Me.gpbPlanCondition.Location = New System.Drawing.Point(8, 16)
        Me.gpbPlanCondition.Name = "gpbPlanCondition"
        Me.gpbPlanCondition.Size = New System.Drawing.Size(520, 96)
        Me.gpbPlanCondition.TabIndex = 0
        Me.gpbPlanCondition.TabStop = False
        Me.gpbPlanCondition.Text = "設計条件"
        '
        'txtLongShijitenSa
        '
        Me.txtLongShijitenSa.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtLongShijitenSa.InputValueRegulation = Gslsn08.Win.Forms.TextBox_Cust.Inputregulation_Type.Hankaku_Suuji
        Me.txtLongShijitenSa.Location = New System.Drawing.Point(408, 45)
        Me.txtLongShijitenSa.MaxLength = 6
        Me.txtLongShijitenSa.Memo = Nothing
        Me.txtLongShijitenSa.Name = "txtLongShijitenSa"
        Me.txtLongShijitenSa.Name2 = "長径間側支持点高低差h2"
        Me.txtLongShijitenSa.Size = New System.Drawing.Size(56, 19)
        Me.txtLongShijitenSa.StringList = Nothing
        Me.txtLongShijitenSa.TabIndex = 3
        Me.txtLongShijitenSa.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtShortShijitenSa
        '
        Me.txtShortShijitenSa.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtShortShijitenSa.InputValueRegulation = Gslsn08.Win.Forms.TextBox_Cust.Inputregulation_Type.Hankaku_Suuji
        Me.txtShortShijitenSa.Location = New System.Drawing.Point(408, 21)
        Me.txtShortShijitenSa.MaxLength = 6
        Me.txtShortShijitenSa.Memo = Nothing
        Me.txtShortShijitenSa.Name = "txtShortShijitenSa"
        Me.txtShortShijitenSa.Name2 = "短径間側支持点高低差h1"
        Me.txtShortShijitenSa.Size = New System.Drawing.Size(56, 19)
        Me.txtShortShijitenSa.StringList = Nothing
        Me.txtShortShijitenSa.TabIndex = 1
        Me.txtShortShijitenSa.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtLongSpanLength
        '
        Me.txtLongSpanLength.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtLongSpanLength.InputValueRegulation = Gslsn08.Win.Forms.TextBox_Cust.Inputregulation_Type.Zenkaku_Suuji
        Me.txtLongSpanLength.Location = New System.Drawing.Point(136, 45)
        Me.txtLongSpanLength.MaxLength = 5
        Me.txtLongSpanLength.Memo = Nothing
        Me.txtLongSpanLength.Name = "txtLongSpanLength"
        Me.txtLongSpanLength.Name2 = "長径間側径間長S2"
        Me.txtLongSpanLength.Size = New System.Drawing.Size(56, 19)
        Me.txtLongSpanLength.StringList = Nothing
        Me.txtLongSpanLength.TabIndex = 2
        Me.txtLongSpanLength.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtShortSpanLength
        '
        Me.txtShortSpanLength.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtShortSpanLength.InputValueRegulation = Gslsn08.Win.Forms.TextBox_Cust.Inputregulation_Type.Zenkaku_Suuji
        Me.txtShortSpanLength.Location = New System.Drawing.Point(136, 21)
        Me.txtShortSpanLength.MaxLength = 5
        Me.txtShortSpanLength.Memo = Nothing
        Me.txtShortSpanLength.Name = "txtShortSpanLength"
        Me.txtShortSpanLength.Name2 = "短径間側径間長S1"
        Me.txtShortSpanLength.Size = New System.Drawing.Size(56, 19)
        Me.txtShortSpanLength.StringList = Nothing
        Me.txtShortSpanLength.TabIndex = 0
        Me.txtShortSpanLength.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtSuiheiKakudo
        '
        Me.txtSuiheiKakudo.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtSuiheiKakudo.InputValueRegulation = Gslsn08.Win.Forms.TextBox_Cust.Inputregulation_Type.Kaku_Kigou_Suji
        Me.txtSuiheiKakudo.Location = New System.Drawing.Point(136, 69)
        Me.txtSuiheiKakudo.MaxLength = 2
        Me.txtSuiheiKakudo.Memo = Nothing
        Me.txtSuiheiKakudo.Name = "txtSuiheiKakudo"
        Me.txtSuiheiKakudo.Name2 = "水平角度θ"
        Me.txtSuiheiKakudo.Size = New System.Drawing.Size(56, 19)
        Me.txtSuiheiKakudo.StringList = Nothing
        Me.txtSuiheiKakudo.TabIndex = 4
        Me.txtSuiheiKakudo.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtShityuNo
        '
        Me.txtShityuNo.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtShityuNo.InputValueRegulation = Gslsn08.Win.Forms.TextBox_Cust.Inputregulation_Type.Kaku_Kigou_Suji
        Me.txtShityuNo.Location = New System.Drawing.Point(128, 21)
        Me.txtShityuNo.MaxLength = 2
        Me.txtShityuNo.Memo = Nothing
        Me.txtShityuNo.Name = "txtShityuNo"
        Me.txtShityuNo.Name2 = "支柱番号"
        Me.txtShityuNo.Size = New System.Drawing.Size(56, 19)
        Me.txtShityuNo.StringList = Nothing
        Me.txtShityuNo.TabIndex = 0
        Me.txtShityuNo.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'cmbShityuSyubetsu
        '
        Me.cmbShityuSyubetsu.ContextMenuStrip = Me.cmsComboBox
        Me.cmbShityuSyubetsu.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbShityuSyubetsu.FormattingEnabled = True
        Me.cmbShityuSyubetsu.Items.AddRange(New Object() {"1：A型柱(両端柱)", "2：門型柱(中間柱)", "3：門型柱(両端柱)"})
        Me.cmbShityuSyubetsu.Location = New System.Drawing.Point(328, 20)
        Me.cmbShityuSyubetsu.Memo = Nothing
        Me.cmbShityuSyubetsu.Name = "cmbShityuSyubetsu"
        Me.cmbShityuSyubetsu.Name2 = "支柱の種別"
        Me.cmbShityuSyubetsu.Size = New System.Drawing.Size(136, 20)
        Me.cmbShityuSyubetsu.TabIndex = 1
        Me.cmbShityuSyubetsu.ValueMember2 = Nothing
        Me.cmbShityuSyubetsu.ValueMember3 = Nothing
        Me.cmbShityuSyubetsu.ValueMember4 = Nothing
        Me.cmbShityuSyubetsu.ValueMember5 = Nothing
        '
        'cmsComboBox
        '
        Me.cmsComboBox.Name = "cmsComboBox"
        Me.cmsComboBox.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.cmsComboBox.Size = New System.Drawing.Size(61, 4)
        '
        'gpbKajyuuShityuCondition
        '
        Me.gpbKajyuuShityuCondition.Controls.Add(Label1)
        Me.gpbKajyuuShityuCondition.Controls.Add(Label2)
        Me.gpbKajyuuShityuCondition.Controls.Add(Me.txtShityuNo)
        Me.gpbKajyuuShityuCondition.Controls.Add(Me.cmbShityuSyubetsu)
        Me.gpbKajyuuShityuCondition.Location = New System.Drawing.Point(8, 120)
        Me.gpbKajyuuShityuCondition.Name = "gpbKajyuuShityuCondition"
        Me.gpbKajyuuShityuCondition.Size = New System.Drawing.Size(520, 48)
        Me.gpbKajyuuShityuCondition.TabIndex = 1
        Me.gpbKajyuuShityuCondition.TabStop = False
        Me.gpbKajyuuShityuCondition.Text = "支柱条件"
        '
        'cmbShityuuType
        '
        Me.cmbShityuuType.ContextMenuStrip = Me.cmsComboBox
        Me.cmbShityuuType.DataSource = Me.bsNTTower
        Me.cmbShityuuType.DisplayMember = "NtTowerViewName"
        Me.cmbShityuuType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbShityuuType.FormattingEnabled = True
        Me.cmbShityuuType.Location = New System.Drawing.Point(200, 19)
        Me.cmbShityuuType.Memo = Nothing
        Me.cmbShityuuType.Name = "cmbShityuuType"
        Me.cmbShityuuType.Name2 = "支柱の型"
        Me.cmbShityuuType.Size = New System.Drawing.Size(216, 20)
        Me.cmbShityuuType.TabIndex = 0
        Me.cmbShityuuType.ValueMember = "ID"
        Me.cmbShityuuType.ValueMember2 = Nothing
        Me.cmbShityuuType.ValueMember3 = Nothing
        Me.cmbShityuuType.ValueMember4 = Nothing
        Me.cmbShityuuType.ValueMember5 = Nothing
        '
        'bsNTTower
        '
        Me.bsNTTower.DataMember = "NTTower"
        Me.bsNTTower.DataSource = Me.dsMainte
        '
        'dsMainte
        '
        Me.dsMainte.DataSetName = "dsDataMainte"
        Me.dsMainte.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'txtYokoJyuhuuMenseki
        '
        Me.txtYokoJyuhuuMenseki.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtYokoJyuhuuMenseki.InputValueRegulation = Gslsn08.Win.Forms.TextBox_Cust.Inputregulation_Type.Zenkaku_Suuji
        Me.txtYokoJyuhuuMenseki.Location = New System.Drawing.Point(200, 90)
        Me.txtYokoJyuhuuMenseki.MaxLength = 5
        Me.txtYokoJyuhuuMenseki.Memo = Nothing
        Me.txtYokoJyuhuuMenseki.Name = "txtYokoJyuhuuMenseki"
        Me.txtYokoJyuhuuMenseki.Name2 = "支柱の横受風面積(ルート直角方向)"
        Me.txtYokoJyuhuuMenseki.Size = New System.Drawing.Size(56, 19)
        Me.txtYokoJyuhuuMenseki.StringList = Nothing
        Me.txtYokoJyuhuuMenseki.TabIndex = 3
        Me.txtYokoJyuhuuMenseki.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtShityuuHeight
        '
        Me.txtShityuuHeight.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtShityuuHeight.InputValueRegulation = Gslsn08.Win.Forms.TextBox_Cust.Inputregulation_Type.Zenkaku_Suuji
        Me.txtShityuuHeight.Location = New System.Drawing.Point(200, 43)
        Me.txtShityuuHeight.MaxLength = 4
        Me.txtShityuuHeight.Memo = Nothing
        Me.txtShityuuHeight.Name = "txtShityuuHeight"
        Me.txtShityuuHeight.Name2 = "支柱の高さ"
        Me.txtShityuuHeight.Size = New System.Drawing.Size(56, 19)
        Me.txtShityuuHeight.StringList = Nothing
        Me.txtShityuuHeight.TabIndex = 1
        Me.txtShityuuHeight.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gpbKasagiCondition
        '
        Me.gpbKasagiCondition.Controls.Add(Me.btnKasagiSankouzuOpen)
        Me.gpbKasagiCondition.Controls.Add(Me.txtShijikiSetPoint)
        Me.gpbKasagiCondition.Controls.Add(Me.txtKasagiShijitenLength)
        Me.gpbKasagiCondition.Controls.Add(Me.txtKasagiLength)
        Me.gpbKasagiCondition.Controls.Add(Label17)
        Me.gpbKasagiCondition.Controls.Add(Label16)
        Me.gpbKasagiCondition.Controls.Add(Label9)
        Me.gpbKasagiCondition.Controls.Add(Label37)
        Me.gpbKasagiCondition.Controls.Add(Label36)
        Me.gpbKasagiCondition.Controls.Add(Label35)
        Me.gpbKasagiCondition.Controls.Add(Me.cmbKasagi)
        Me.gpbKasagiCondition.Controls.Add(Me.Label15)
        Me.gpbKasagiCondition.Enabled = False
        Me.gpbKasagiCondition.Location = New System.Drawing.Point(8, 48)
        Me.gpbKasagiCondition.Name = "gpbKasagiCondition"
        Me.gpbKasagiCondition.Size = New System.Drawing.Size(432, 128)
        Me.gpbKasagiCondition.TabIndex = 1
        Me.gpbKasagiCondition.TabStop = False
        Me.gpbKasagiCondition.Text = "笠木条件"
        '
        'btnKasagiSankouzuOpen
        '
        Me.btnKasagiSankouzuOpen.Location = New System.Drawing.Point(344, 96)
        Me.btnKasagiSankouzuOpen.Name = "btnKasagiSankouzuOpen"
        Me.btnKasagiSankouzuOpen.Size = New System.Drawing.Size(75, 23)
        Me.btnKasagiSankouzuOpen.TabIndex = 7
        Me.btnKasagiSankouzuOpen.Text = "笠木参考図"
        Me.btnKasagiSankouzuOpen.UseVisualStyleBackColor = True
        '
        'txtShijikiSetPoint
        '
        Me.txtShijikiSetPoint.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtShijikiSetPoint.InputValueRegulation = Gslsn08.Win.Forms.TextBox_Cust.Inputregulation_Type.Kaku_Kigou_Suji
        Me.txtShijikiSetPoint.Location = New System.Drawing.Point(208, 96)
        Me.txtShijikiSetPoint.MaxLength = 3
        Me.txtShijikiSetPoint.Memo = Nothing
        Me.txtShijikiSetPoint.Name = "txtShijikiSetPoint"
        Me.txtShijikiSetPoint.Name2 = "支持器の取付位置"
        Me.txtShijikiSetPoint.Size = New System.Drawing.Size(56, 19)
        Me.txtShijikiSetPoint.StringList = Nothing
        Me.txtShijikiSetPoint.TabIndex = 4
        Me.txtShijikiSetPoint.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtKasagiShijitenLength
        '
        Me.txtKasagiShijitenLength.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtKasagiShijitenLength.InputValueRegulation = Gslsn08.Win.Forms.TextBox_Cust.Inputregulation_Type.Kaku_Kigou_Suji
        Me.txtKasagiShijitenLength.Location = New System.Drawing.Point(208, 72)
        Me.txtKasagiShijitenLength.MaxLength = 3
        Me.txtKasagiShijitenLength.Memo = Nothing
        Me.txtKasagiShijitenLength.Name = "txtKasagiShijitenLength"
        Me.txtKasagiShijitenLength.Name2 = "笠木の支持点間距離"
        Me.txtKasagiShijitenLength.Size = New System.Drawing.Size(56, 19)
        Me.txtKasagiShijitenLength.StringList = Nothing
        Me.txtKasagiShijitenLength.TabIndex = 3
        Me.txtKasagiShijitenLength.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtKasagiLength
        '
        Me.txtKasagiLength.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtKasagiLength.InputValueRegulation = Gslsn08.Win.Forms.TextBox_Cust.Inputregulation_Type.Kaku_Kigou_Suji
        Me.txtKasagiLength.Location = New System.Drawing.Point(208, 48)
        Me.txtKasagiLength.MaxLength = 3
        Me.txtKasagiLength.Memo = Nothing
        Me.txtKasagiLength.Name = "txtKasagiLength"
        Me.txtKasagiLength.Name2 = "笠木の全長"
        Me.txtKasagiLength.Size = New System.Drawing.Size(56, 19)
        Me.txtKasagiLength.StringList = Nothing
        Me.txtKasagiLength.TabIndex = 2
        Me.txtKasagiLength.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'cmbKasagi
        '
        Me.cmbKasagi.ContextMenuStrip = Me.cmsComboBox
        Me.cmbKasagi.DataSource = Me.bsKasagi
        Me.cmbKasagi.DisplayMember = "KasagiViewName"
        Me.cmbKasagi.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbKasagi.FormattingEnabled = True
        Me.cmbKasagi.Location = New System.Drawing.Point(208, 24)
        Me.cmbKasagi.Memo = Nothing
        Me.cmbKasagi.Name = "cmbKasagi"
        Me.cmbKasagi.Name2 = "笠木の種類"
        Me.cmbKasagi.Size = New System.Drawing.Size(208, 20)
        Me.cmbKasagi.TabIndex = 0
        Me.cmbKasagi.ValueMember = "ID"
        Me.cmbKasagi.ValueMember2 = Nothing
        Me.cmbKasagi.ValueMember3 = Nothing
        Me.cmbKasagi.ValueMember4 = Nothing
        Me.cmbKasagi.ValueMember5 = Nothing
        '
        'bsKasagi
        '
        Me.bsKasagi.DataMember = "Kasagi"
        Me.bsKasagi.DataSource = Me.dsMainte
        '
        'gpbShisenCondition
        '
        Me.gpbShisenCondition.Controls.Add(Label51)
        Me.gpbShisenCondition.Controls.Add(Me.cmbShisenHorMonShisenJyousuu)
        Me.gpbShisenCondition.Controls.Add(Me.Label50)
        Me.gpbShisenCondition.Controls.Add(Label46)
        Me.gpbShisenCondition.Controls.Add(Label45)
        Me.gpbShisenCondition.Controls.Add(Me.btnMonShisenSankouzuOpen)
        Me.gpbShisenCondition.Controls.Add(Me.txtShisenSetKakudoVertical)
        Me.gpbShisenCondition.Controls.Add(Me.txtShisenSetKakudoHorizontal)
        Me.gpbShisenCondition.Controls.Add(Label32)
        Me.gpbShisenCondition.Controls.Add(Me.txtShisenAnzenritsu)
        Me.gpbShisenCondition.Controls.Add(Me.cmbShisenVertical)
        Me.gpbShisenCondition.Controls.Add(Me.cmbShisenHorizontal)
        Me.gpbShisenCondition.Controls.Add(Label31)
        Me.gpbShisenCondition.Controls.Add(Label26)
        Me.gpbShisenCondition.Enabled = False
        Me.gpbShisenCondition.Location = New System.Drawing.Point(448, 144)
        Me.gpbShisenCondition.Name = "gpbShisenCondition"
        Me.gpbShisenCondition.Size = New System.Drawing.Size(400, 160)
        Me.gpbShisenCondition.TabIndex = 4
        Me.gpbShisenCondition.TabStop = False
        Me.gpbShisenCondition.Text = "支線条件"
        '
        'cmbShisenHorMonShisenJyousuu
        '
        Me.cmbShisenHorMonShisenJyousuu.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbShisenHorMonShisenJyousuu.FormattingEnabled = True
        Me.cmbShisenHorMonShisenJyousuu.Items.AddRange(New Object() {"1", "2"})
        Me.cmbShisenHorMonShisenJyousuu.Location = New System.Drawing.Point(144, 126)
        Me.cmbShisenHorMonShisenJyousuu.Memo = Nothing
        Me.cmbShisenHorMonShisenJyousuu.Name = "cmbShisenHorMonShisenJyousuu"
        Me.cmbShisenHorMonShisenJyousuu.Name2 = "ルート直角方向の暴風時の支線条数"
        Me.cmbShisenHorMonShisenJyousuu.Size = New System.Drawing.Size(48, 20)
        Me.cmbShisenHorMonShisenJyousuu.TabIndex = 5
        Me.cmbShisenHorMonShisenJyousuu.ValueMember2 = Nothing
        Me.cmbShisenHorMonShisenJyousuu.ValueMember3 = Nothing
        Me.cmbShisenHorMonShisenJyousuu.ValueMember4 = Nothing
        Me.cmbShisenHorMonShisenJyousuu.ValueMember5 = Nothing
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Location = New System.Drawing.Point(16, 124)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(113, 24)
        Me.Label50.TabIndex = 72
        Me.Label50.Text = "ルート直角方向の" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "暴風時の支線条数 n"
        '
        'btnMonShisenSankouzuOpen
        '
        Me.btnMonShisenSankouzuOpen.Location = New System.Drawing.Point(264, 128)
        Me.btnMonShisenSankouzuOpen.Name = "btnMonShisenSankouzuOpen"
        Me.btnMonShisenSankouzuOpen.Size = New System.Drawing.Size(123, 23)
        Me.btnMonShisenSankouzuOpen.TabIndex = 6
        Me.btnMonShisenSankouzuOpen.Text = "門型支柱支線参考図"
        Me.btnMonShisenSankouzuOpen.UseVisualStyleBackColor = True
        '
        'txtShisenSetKakudoVertical
        '
        Me.txtShisenSetKakudoVertical.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtShisenSetKakudoVertical.InputValueRegulation = Gslsn08.Win.Forms.TextBox_Cust.Inputregulation_Type.Zenkaku_Suuji
        Me.txtShisenSetKakudoVertical.Location = New System.Drawing.Point(80, 94)
        Me.txtShisenSetKakudoVertical.MaxLength = 4
        Me.txtShisenSetKakudoVertical.Memo = Nothing
        Me.txtShisenSetKakudoVertical.Name = "txtShisenSetKakudoVertical"
        Me.txtShisenSetKakudoVertical.Name2 = "ルート方向の支線の取付角度"
        Me.txtShisenSetKakudoVertical.Size = New System.Drawing.Size(40, 19)
        Me.txtShisenSetKakudoVertical.StringList = Nothing
        Me.txtShisenSetKakudoVertical.TabIndex = 3
        Me.txtShisenSetKakudoVertical.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtShisenSetKakudoHorizontal
        '
        Me.txtShisenSetKakudoHorizontal.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtShisenSetKakudoHorizontal.InputValueRegulation = Gslsn08.Win.Forms.TextBox_Cust.Inputregulation_Type.Zenkaku_Suuji
        Me.txtShisenSetKakudoHorizontal.Location = New System.Drawing.Point(184, 94)
        Me.txtShisenSetKakudoHorizontal.MaxLength = 4
        Me.txtShisenSetKakudoHorizontal.Memo = Nothing
        Me.txtShisenSetKakudoHorizontal.Name = "txtShisenSetKakudoHorizontal"
        Me.txtShisenSetKakudoHorizontal.Name2 = "ルート直角方向の支線の取付角度"
        Me.txtShisenSetKakudoHorizontal.Size = New System.Drawing.Size(40, 19)
        Me.txtShisenSetKakudoHorizontal.StringList = Nothing
        Me.txtShisenSetKakudoHorizontal.TabIndex = 4
        Me.txtShisenSetKakudoHorizontal.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtShisenAnzenritsu
        '
        Me.txtShisenAnzenritsu.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtShisenAnzenritsu.InputValueRegulation = Gslsn08.Win.Forms.TextBox_Cust.Inputregulation_Type.Zenkaku_Suuji
        Me.txtShisenAnzenritsu.Location = New System.Drawing.Point(80, 22)
        Me.txtShisenAnzenritsu.MaxLength = 4
        Me.txtShisenAnzenritsu.Memo = Nothing
        Me.txtShisenAnzenritsu.Name = "txtShisenAnzenritsu"
        Me.txtShisenAnzenritsu.Name2 = "支線の安全率"
        Me.txtShisenAnzenritsu.Size = New System.Drawing.Size(56, 19)
        Me.txtShisenAnzenritsu.StringList = Nothing
        Me.txtShisenAnzenritsu.TabIndex = 0
        Me.txtShisenAnzenritsu.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'cmbShisenVertical
        '
        Me.cmbShisenVertical.ContextMenuStrip = Me.cmsComboBox
        Me.cmbShisenVertical.DataSource = Me.bsWireVertical
        Me.cmbShisenVertical.DisplayMember = "WireViewName"
        Me.cmbShisenVertical.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbShisenVertical.FormattingEnabled = True
        Me.cmbShisenVertical.Location = New System.Drawing.Point(80, 46)
        Me.cmbShisenVertical.Memo = Nothing
        Me.cmbShisenVertical.Name = "cmbShisenVertical"
        Me.cmbShisenVertical.Name2 = "ルート方向の支線"
        Me.cmbShisenVertical.Size = New System.Drawing.Size(304, 20)
        Me.cmbShisenVertical.TabIndex = 1
        Me.cmbShisenVertical.ValueMember = "Key"
        Me.cmbShisenVertical.ValueMember2 = Nothing
        Me.cmbShisenVertical.ValueMember3 = Nothing
        Me.cmbShisenVertical.ValueMember4 = Nothing
        Me.cmbShisenVertical.ValueMember5 = Nothing
        '
        'bsWireVertical
        '
        Me.bsWireVertical.DataMember = "WireData"
        Me.bsWireVertical.DataSource = Me.dsMainte
        '
        'cmbShisenHorizontal
        '
        Me.cmbShisenHorizontal.ContextMenuStrip = Me.cmsComboBox
        Me.cmbShisenHorizontal.DataSource = Me.bsWireHorizontal
        Me.cmbShisenHorizontal.DisplayMember = "WireViewName"
        Me.cmbShisenHorizontal.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbShisenHorizontal.FormattingEnabled = True
        Me.cmbShisenHorizontal.Location = New System.Drawing.Point(80, 70)
        Me.cmbShisenHorizontal.Memo = Nothing
        Me.cmbShisenHorizontal.Name = "cmbShisenHorizontal"
        Me.cmbShisenHorizontal.Name2 = "ルート直角方向の支線"
        Me.cmbShisenHorizontal.Size = New System.Drawing.Size(304, 20)
        Me.cmbShisenHorizontal.TabIndex = 2
        Me.cmbShisenHorizontal.ValueMember = "Key"
        Me.cmbShisenHorizontal.ValueMember2 = Nothing
        Me.cmbShisenHorizontal.ValueMember3 = Nothing
        Me.cmbShisenHorizontal.ValueMember4 = Nothing
        Me.cmbShisenHorizontal.ValueMember5 = Nothing
        '
        'bsWireHorizontal
        '
        Me.bsWireHorizontal.DataMember = "WireData"
        Me.bsWireHorizontal.DataSource = Me.dsMainte
        '
        'gpbButton
        '
        Me.gpbButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbButton.Controls.Add(Me.btnCalc)
        Me.gpbButton.Controls.Add(Me.btnGoBackToMainmenu)
        Me.gpbButton.Controls.Add(Me.btnGoBackToPreForm)
        Me.gpbButton.Location = New System.Drawing.Point(496, 580)
        Me.gpbButton.Name = "gpbButton"
        Me.gpbButton.Size = New System.Drawing.Size(368, 40)
        Me.gpbButton.TabIndex = 6
        Me.gpbButton.TabStop = False
        '
        'btnCalc
        '
        Me.btnCalc.Location = New System.Drawing.Point(240, 11)
        Me.btnCalc.Name = "btnCalc"
        Me.btnCalc.Size = New System.Drawing.Size(109, 25)
        Me.btnCalc.TabIndex = 2
        Me.btnCalc.Text = "計　算"
        Me.btnCalc.UseVisualStyleBackColor = True
        '
        'btnGoBackToMainmenu
        '
        Me.btnGoBackToMainmenu.Location = New System.Drawing.Point(128, 11)
        Me.btnGoBackToMainmenu.Name = "btnGoBackToMainmenu"
        Me.btnGoBackToMainmenu.Size = New System.Drawing.Size(109, 25)
        Me.btnGoBackToMainmenu.TabIndex = 1
        Me.btnGoBackToMainmenu.TabStop = False
        Me.btnGoBackToMainmenu.Tag = "4"
        Me.btnGoBackToMainmenu.Text = "メインメニューへ"
        Me.btnGoBackToMainmenu.UseVisualStyleBackColor = True
        '
        'btnGoBackToPreForm
        '
        Me.btnGoBackToPreForm.Location = New System.Drawing.Point(16, 11)
        Me.btnGoBackToPreForm.Name = "btnGoBackToPreForm"
        Me.btnGoBackToPreForm.Size = New System.Drawing.Size(109, 25)
        Me.btnGoBackToPreForm.TabIndex = 0
        Me.btnGoBackToPreForm.TabStop = False
        Me.btnGoBackToPreForm.Tag = "2"
        Me.btnGoBackToPreForm.Text = "<< 前へ"
        Me.btnGoBackToPreForm.UseVisualStyleBackColor = True
        '
        'taKasagi
        '
        Me.taKasagi.ClearBeforeFill = True
        '
        'taWireData
        '
        Me.taWireData.ClearBeforeFill = True
        '
        'gpbShityuuKajyuuKentou
        '
        Me.gpbShityuuKajyuuKentou.Controls.Add(Me.gpbPlanCondition)
        Me.gpbShityuuKajyuuKentou.Controls.Add(Me.gpbKajyuuShityuCondition)
        Me.gpbShityuuKajyuuKentou.Location = New System.Drawing.Point(8, 80)
        Me.gpbShityuuKajyuuKentou.Name = "gpbShityuuKajyuuKentou"
        Me.gpbShityuuKajyuuKentou.Size = New System.Drawing.Size(536, 176)
        Me.gpbShityuuKajyuuKentou.TabIndex = 2
        Me.gpbShityuuKajyuuKentou.TabStop = False
        Me.gpbShityuuKajyuuKentou.Text = "支柱の荷重検討"
        '
        'gpbNtTowerKyoudoKentou
        '
        Me.gpbNtTowerKyoudoKentou.Controls.Add(Me.gpbNtTowerShityuCondition1)
        Me.gpbNtTowerKyoudoKentou.Controls.Add(Me.Label33)
        Me.gpbNtTowerKyoudoKentou.Controls.Add(Me.ckbNtTowerKyoudKentou)
        Me.gpbNtTowerKyoudoKentou.Controls.Add(Me.gpbNtTowerShityuCondition2)
        Me.gpbNtTowerKyoudoKentou.Controls.Add(Me.gpbKasagiCondition)
        Me.gpbNtTowerKyoudoKentou.Controls.Add(Me.gpbShisenCondition)
        Me.gpbNtTowerKyoudoKentou.Location = New System.Drawing.Point(8, 264)
        Me.gpbNtTowerKyoudoKentou.Name = "gpbNtTowerKyoudoKentou"
        Me.gpbNtTowerKyoudoKentou.Size = New System.Drawing.Size(856, 312)
        Me.gpbNtTowerKyoudoKentou.TabIndex = 3
        Me.gpbNtTowerKyoudoKentou.TabStop = False
        Me.gpbNtTowerKyoudoKentou.Text = "NTタワーの強度検討"
        '
        'gpbNtTowerShityuCondition1
        '
        Me.gpbNtTowerShityuCondition1.Controls.Add(Me.btnAShityuuSankouzuOpen)
        Me.gpbNtTowerShityuCondition1.Controls.Add(Label5)
        Me.gpbNtTowerShityuCondition1.Controls.Add(Me.txtShityuuHeight)
        Me.gpbNtTowerShityuCondition1.Controls.Add(Label8)
        Me.gpbNtTowerShityuCondition1.Controls.Add(Me.cmbShityuuType)
        Me.gpbNtTowerShityuCondition1.Controls.Add(Label13)
        Me.gpbNtTowerShityuCondition1.Controls.Add(Me.txtJyuhuuMenseki)
        Me.gpbNtTowerShityuCondition1.Controls.Add(Label43)
        Me.gpbNtTowerShityuCondition1.Controls.Add(Label44)
        Me.gpbNtTowerShityuCondition1.Controls.Add(Label11)
        Me.gpbNtTowerShityuCondition1.Controls.Add(Me.txtYokoJyuhuuMenseki)
        Me.gpbNtTowerShityuCondition1.Controls.Add(Label14)
        Me.gpbNtTowerShityuCondition1.Location = New System.Drawing.Point(8, 184)
        Me.gpbNtTowerShityuCondition1.Name = "gpbNtTowerShityuCondition1"
        Me.gpbNtTowerShityuCondition1.Size = New System.Drawing.Size(432, 120)
        Me.gpbNtTowerShityuCondition1.TabIndex = 2
        Me.gpbNtTowerShityuCondition1.TabStop = False
        Me.gpbNtTowerShityuCondition1.Text = "支柱条件1"
        '
        'btnAShityuuSankouzuOpen
        '
        Me.btnAShityuuSankouzuOpen.Location = New System.Drawing.Point(328, 88)
        Me.btnAShityuuSankouzuOpen.Name = "btnAShityuuSankouzuOpen"
        Me.btnAShityuuSankouzuOpen.Size = New System.Drawing.Size(91, 23)
        Me.btnAShityuuSankouzuOpen.TabIndex = 71
        Me.btnAShityuuSankouzuOpen.Text = "A型支柱参考図"
        Me.btnAShityuuSankouzuOpen.UseVisualStyleBackColor = True
        '
        'txtJyuhuuMenseki
        '
        Me.txtJyuhuuMenseki.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtJyuhuuMenseki.InputValueRegulation = Gslsn08.Win.Forms.TextBox_Cust.Inputregulation_Type.Zenkaku_Suuji
        Me.txtJyuhuuMenseki.Location = New System.Drawing.Point(200, 66)
        Me.txtJyuhuuMenseki.MaxLength = 5
        Me.txtJyuhuuMenseki.Memo = Nothing
        Me.txtJyuhuuMenseki.Name = "txtJyuhuuMenseki"
        Me.txtJyuhuuMenseki.Name2 = "支柱の受風面積(ルート方向)"
        Me.txtJyuhuuMenseki.Size = New System.Drawing.Size(56, 19)
        Me.txtJyuhuuMenseki.StringList = Nothing
        Me.txtJyuhuuMenseki.TabIndex = 2
        Me.txtJyuhuuMenseki.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.ForeColor = System.Drawing.Color.Red
        Me.Label33.Location = New System.Drawing.Point(168, 19)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(185, 24)
        Me.Label33.TabIndex = 0
        Me.Label33.Text = "※NTタワーの強度検討を行う場合" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　チェックを付けてください。"
        '
        'ckbNtTowerKyoudKentou
        '
        Me.ckbNtTowerKyoudKentou.AutoSize = True
        Me.ckbNtTowerKyoudKentou.Location = New System.Drawing.Point(32, 23)
        Me.ckbNtTowerKyoudKentou.Name = "ckbNtTowerKyoudKentou"
        Me.ckbNtTowerKyoudKentou.Size = New System.Drawing.Size(132, 16)
        Me.ckbNtTowerKyoudKentou.TabIndex = 0
        Me.ckbNtTowerKyoudKentou.Text = "NTタワーの強度検討"
        Me.ckbNtTowerKyoudKentou.UseVisualStyleBackColor = True
        '
        'gpbNtTowerShityuCondition2
        '
        Me.gpbNtTowerShityuCondition2.Controls.Add(Me.txtBFWindPress)
        Me.gpbNtTowerShityuCondition2.Controls.Add(Label49)
        Me.gpbNtTowerShityuCondition2.Controls.Add(Label48)
        Me.gpbNtTowerShityuCondition2.Controls.Add(Me.txtAShityuuKakudo)
        Me.gpbNtTowerShityuCondition2.Controls.Add(Label47)
        Me.gpbNtTowerShityuCondition2.Controls.Add(Me.txtShijikiWeight)
        Me.gpbNtTowerShityuCondition2.Controls.Add(Label41)
        Me.gpbNtTowerShityuCondition2.Controls.Add(Me.txtSGWindPress)
        Me.gpbNtTowerShityuCondition2.Controls.Add(Me.lblBFWindPressTani)
        Me.gpbNtTowerShityuCondition2.Controls.Add(Me.lblSGWindPressTani)
        Me.gpbNtTowerShityuCondition2.Controls.Add(Label42)
        Me.gpbNtTowerShityuCondition2.Controls.Add(Label40)
        Me.gpbNtTowerShityuCondition2.Enabled = False
        Me.gpbNtTowerShityuCondition2.Location = New System.Drawing.Point(448, 16)
        Me.gpbNtTowerShityuCondition2.Name = "gpbNtTowerShityuCondition2"
        Me.gpbNtTowerShityuCondition2.Size = New System.Drawing.Size(400, 120)
        Me.gpbNtTowerShityuCondition2.TabIndex = 3
        Me.gpbNtTowerShityuCondition2.TabStop = False
        Me.gpbNtTowerShityuCondition2.Text = "支柱条件2"
        '
        'txtBFWindPress
        '
        Me.txtBFWindPress.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtBFWindPress.InputValueRegulation = Gslsn08.Win.Forms.TextBox_Cust.Inputregulation_Type.Zenkaku_Suuji
        Me.txtBFWindPress.Location = New System.Drawing.Point(232, 40)
        Me.txtBFWindPress.MaxLength = 4
        Me.txtBFWindPress.Memo = Nothing
        Me.txtBFWindPress.Name = "txtBFWindPress"
        Me.txtBFWindPress.Name2 = "暴風時の風圧荷重"
        Me.txtBFWindPress.Size = New System.Drawing.Size(56, 19)
        Me.txtBFWindPress.StringList = Nothing
        Me.txtBFWindPress.TabIndex = 1
        Me.txtBFWindPress.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtAShityuuKakudo
        '
        Me.txtAShityuuKakudo.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtAShityuuKakudo.InputValueRegulation = Gslsn08.Win.Forms.TextBox_Cust.Inputregulation_Type.Kaku_Kigou_Suji
        Me.txtAShityuuKakudo.Location = New System.Drawing.Point(232, 88)
        Me.txtAShityuuKakudo.MaxLength = 2
        Me.txtAShityuuKakudo.Memo = Nothing
        Me.txtAShityuuKakudo.Name = "txtAShityuuKakudo"
        Me.txtAShityuuKakudo.Name2 = "A型支柱間の角度"
        Me.txtAShityuuKakudo.Size = New System.Drawing.Size(56, 19)
        Me.txtAShityuuKakudo.StringList = Nothing
        Me.txtAShityuuKakudo.TabIndex = 3
        Me.txtAShityuuKakudo.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtShijikiWeight
        '
        Me.txtShijikiWeight.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtShijikiWeight.InputValueRegulation = Gslsn08.Win.Forms.TextBox_Cust.Inputregulation_Type.Kaku_Kigou_Suji
        Me.txtShijikiWeight.Location = New System.Drawing.Point(232, 64)
        Me.txtShijikiWeight.MaxLength = 3
        Me.txtShijikiWeight.Memo = Nothing
        Me.txtShijikiWeight.Name = "txtShijikiWeight"
        Me.txtShijikiWeight.Name2 = "支持器(金車等金物)の重量"
        Me.txtShijikiWeight.Size = New System.Drawing.Size(56, 19)
        Me.txtShijikiWeight.StringList = Nothing
        Me.txtShijikiWeight.TabIndex = 2
        Me.txtShijikiWeight.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtSGWindPress
        '
        Me.txtSGWindPress.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtSGWindPress.InputValueRegulation = Gslsn08.Win.Forms.TextBox_Cust.Inputregulation_Type.Zenkaku_Suuji
        Me.txtSGWindPress.Location = New System.Drawing.Point(232, 16)
        Me.txtSGWindPress.MaxLength = 4
        Me.txtSGWindPress.Memo = Nothing
        Me.txtSGWindPress.Name = "txtSGWindPress"
        Me.txtSGWindPress.Name2 = "作業時の風圧荷重"
        Me.txtSGWindPress.Size = New System.Drawing.Size(56, 19)
        Me.txtSGWindPress.StringList = Nothing
        Me.txtSGWindPress.TabIndex = 0
        Me.txtSGWindPress.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblBFWindPressTani
        '
        Me.lblBFWindPressTani.AutoSize = True
        Me.lblBFWindPressTani.Location = New System.Drawing.Point(296, 43)
        Me.lblBFWindPressTani.Name = "lblBFWindPressTani"
        Me.lblBFWindPressTani.Size = New System.Drawing.Size(53, 12)
        Me.lblBFWindPressTani.TabIndex = 68
        Me.lblBFWindPressTani.Text = "[kgf/m²]"
        '
        'lblSGWindPressTani
        '
        Me.lblSGWindPressTani.AutoSize = True
        Me.lblSGWindPressTani.Location = New System.Drawing.Point(296, 19)
        Me.lblSGWindPressTani.Name = "lblSGWindPressTani"
        Me.lblSGWindPressTani.Size = New System.Drawing.Size(53, 12)
        Me.lblSGWindPressTani.TabIndex = 68
        Me.lblSGWindPressTani.Text = "[kgf/m²]"
        '
        'GroupBox9
        '
        Me.GroupBox9.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.GroupBox9.Controls.Add(Me.btnFileSave)
        Me.GroupBox9.Controls.Add(Me.btnFileOpen)
        Me.GroupBox9.Location = New System.Drawing.Point(8, 580)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(216, 40)
        Me.GroupBox9.TabIndex = 5
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "ファイル"
        '
        'btnFileSave
        '
        Me.btnFileSave.Location = New System.Drawing.Point(112, 14)
        Me.btnFileSave.Name = "btnFileSave"
        Me.btnFileSave.Size = New System.Drawing.Size(93, 23)
        Me.btnFileSave.TabIndex = 1
        Me.btnFileSave.TabStop = False
        Me.btnFileSave.Tag = "8"
        Me.btnFileSave.Text = "保存"
        Me.btnFileSave.UseVisualStyleBackColor = True
        '
        'btnFileOpen
        '
        Me.btnFileOpen.Location = New System.Drawing.Point(11, 14)
        Me.btnFileOpen.Name = "btnFileOpen"
        Me.btnFileOpen.Size = New System.Drawing.Size(93, 23)
        Me.btnFileOpen.TabIndex = 0
        Me.btnFileOpen.TabStop = False
        Me.btnFileOpen.Tag = "7"
        Me.btnFileOpen.Text = "開く"
        Me.btnFileOpen.UseVisualStyleBackColor = True
        '
        'taNTTower
        '
        Me.taNTTower.ClearBeforeFill = True
        '
        'bsMaterial
        '
        Me.bsMaterial.DataMember = "Kasagi_Material"
        Me.bsMaterial.DataSource = Me.bsKasagi
        '
        'taMaterial
        '
        Me.taMaterial.ClearBeforeFill = True
        '
        'FrmShityuuInput
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(873, 626)
        Me.Controls.Add(Me.GroupBox9)
        Me.Controls.Add(Me.gpbNtTowerKyoudoKentou)
        Me.Controls.Add(Me.gpbShityuuKajyuuKentou)
        Me.Controls.Add(Me.gpbButton)
        Me.Controls.Add(GroupBox6)
        Me.Controls.Add(Me.GroupBox7)
        Me.Controls.Add(Me.gpbInputTani)
        Me.Controls.Add(Me.msp)
        Me.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.Name = "FrmShityuuInput"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ダブルエンドレス方式キャリア索道設計計算+支柱(支柱の荷重及び強度検討)"
        GroupBox6.ResumeLayout(False)
        Me.msp.ResumeLayout(False)
        Me.msp.PerformLayout()
        Me.gpbInputTani.ResumeLayout(False)
        Me.gpbInputTani.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.gpbPlanCondition.ResumeLayout(False)
        Me.gpbPlanCondition.PerformLayout()
        Me.gpbKajyuuShityuCondition.ResumeLayout(False)
        Me.gpbKajyuuShityuCondition.PerformLayout()
        CType(Me.bsNTTower, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsMainte, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbKasagiCondition.ResumeLayout(False)
        Me.gpbKasagiCondition.PerformLayout()
        CType(Me.bsKasagi, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbShisenCondition.ResumeLayout(False)
        Me.gpbShisenCondition.PerformLayout()
        CType(Me.bsWireVertical, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsWireHorizontal, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbButton.ResumeLayout(False)
        Me.gpbShityuuKajyuuKentou.ResumeLayout(False)
        Me.gpbNtTowerKyoudoKentou.ResumeLayout(False)
        Me.gpbNtTowerKyoudoKentou.PerformLayout()
        Me.gpbNtTowerShityuCondition1.ResumeLayout(False)
        Me.gpbNtTowerShityuCondition1.PerformLayout()
        Me.gpbNtTowerShityuCondition2.ResumeLayout(False)
        Me.gpbNtTowerShityuCondition2.PerformLayout()
        Me.GroupBox9.ResumeLayout(False)
        CType(Me.bsMaterial, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
