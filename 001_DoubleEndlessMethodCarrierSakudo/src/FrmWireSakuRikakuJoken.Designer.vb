Partial Class FrmWireSakuRikakuJoken
    Inherits System.Windows.Forms.Form

    'まだコンポーネント デザイナで必要です。
    'コンポーネント デザイナは、修正するために Windows フォーム デザイナを使って変更することができます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle31 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle32 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle28 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle25 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle26 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle27 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle33 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle24 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle23 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle22 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle21 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle29 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle30 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        DataGridViewCellStyle31 = New System.Windows.Forms.DataGridViewCellStyle
        DataGridViewCellStyle32 = New System.Windows.Forms.DataGridViewCellStyle
        DataGridViewCellStyle28 = New System.Windows.Forms.DataGridViewCellStyle
        DataGridViewCellStyle14 = New System.Windows.Forms.DataGridViewCellStyle
        DataGridViewCellStyle15 = New System.Windows.Forms.DataGridViewCellStyle
        DataGridViewCellStyle16 = New System.Windows.Forms.DataGridViewCellStyle
        DataGridViewCellStyle17 = New System.Windows.Forms.DataGridViewCellStyle
        DataGridViewCellStyle18 = New System.Windows.Forms.DataGridViewCellStyle
        DataGridViewCellStyle19 = New System.Windows.Forms.DataGridViewCellStyle
        DataGridViewCellStyle20 = New System.Windows.Forms.DataGridViewCellStyle
        DataGridViewCellStyle25 = New System.Windows.Forms.DataGridViewCellStyle
        DataGridViewCellStyle26 = New System.Windows.Forms.DataGridViewCellStyle
        DataGridViewCellStyle27 = New System.Windows.Forms.DataGridViewCellStyle
        DataGridViewCellStyle33 = New System.Windows.Forms.DataGridViewCellStyle
        DataGridViewCellStyle6 = New System.Windows.Forms.DataGridViewCellStyle
        DataGridViewCellStyle7 = New System.Windows.Forms.DataGridViewCellStyle
        DataGridViewCellStyle8 = New System.Windows.Forms.DataGridViewCellStyle
        DataGridViewCellStyle9 = New System.Windows.Forms.DataGridViewCellStyle
        DataGridViewCellStyle10 = New System.Windows.Forms.DataGridViewCellStyle
        Dim Label1 As System.Windows.Forms.Label
        Dim Label10 As System.Windows.Forms.Label
        Dim Label11 As System.Windows.Forms.Label
        Dim Label12 As System.Windows.Forms.Label
        Dim Label13 As System.Windows.Forms.Label
        Dim Label14 As System.Windows.Forms.Label
        Dim Label15 As System.Windows.Forms.Label
        Dim Label16 As System.Windows.Forms.Label
        Dim Label17 As System.Windows.Forms.Label
        Dim Label18 As System.Windows.Forms.Label
        Dim Label19 As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Dim Label20 As System.Windows.Forms.Label
        Dim Label21 As System.Windows.Forms.Label
        Dim Label22 As System.Windows.Forms.Label
        Dim Label23 As System.Windows.Forms.Label
        Dim Label24 As System.Windows.Forms.Label
        Dim Label25 As System.Windows.Forms.Label
        Dim Label26 As System.Windows.Forms.Label
        Dim Label27 As System.Windows.Forms.Label
        Dim Label28 As System.Windows.Forms.Label
        Dim Label29 As System.Windows.Forms.Label
        Dim Label3 As System.Windows.Forms.Label
        Dim Label30 As System.Windows.Forms.Label
        Dim Label31 As System.Windows.Forms.Label
        Dim Label32 As System.Windows.Forms.Label
        Dim Label33 As System.Windows.Forms.Label
        Dim Label34 As System.Windows.Forms.Label
        Dim Label35 As System.Windows.Forms.Label
        Dim Label36 As System.Windows.Forms.Label
        Dim Label37 As System.Windows.Forms.Label
        Dim Label38 As System.Windows.Forms.Label
        Dim Label39 As System.Windows.Forms.Label
        Dim Label4 As System.Windows.Forms.Label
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
        Dim Label5 As System.Windows.Forms.Label
        Dim Label50 As System.Windows.Forms.Label
        Dim Label51 As System.Windows.Forms.Label
        Dim Label52 As System.Windows.Forms.Label
        Dim Label53 As System.Windows.Forms.Label
        Dim Label54 As System.Windows.Forms.Label
        Dim Label55 As System.Windows.Forms.Label
        Dim Label56 As System.Windows.Forms.Label
        Dim Label57 As System.Windows.Forms.Label
        Dim Label58 As System.Windows.Forms.Label
        Dim Label59 As System.Windows.Forms.Label
        Dim Label6 As System.Windows.Forms.Label
        Dim Label60 As System.Windows.Forms.Label
        Dim Label61 As System.Windows.Forms.Label
        Dim Label62 As System.Windows.Forms.Label
        Dim Label67 As System.Windows.Forms.Label
        Dim Label69 As System.Windows.Forms.Label
        Dim Label7 As System.Windows.Forms.Label
        Dim Label70 As System.Windows.Forms.Label
        Dim Label71 As System.Windows.Forms.Label
        Dim Label72 As System.Windows.Forms.Label
        Dim Label8 As System.Windows.Forms.Label
        Dim Label9 As System.Windows.Forms.Label
        Dim Tani_P2 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmWireSakuRikakuJoken))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.cmbKeikan = New DoubleEndlessMethodCarrierSakudou.cmb_Cust
        Me.DataGridView1 = New DoubleEndlessMethodCarrierSakudou.DataGridView_Cust
        Me.colKeikan1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.colKeikan2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.colKeikan3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Button6 = New System.Windows.Forms.Button
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.gpbMessage = New System.Windows.Forms.GroupBox
        Me.rtxtMessage = New System.Windows.Forms.RichTextBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.cmbRikakuKeikan = New DoubleEndlessMethodCarrierSakudou.cmb_Cust
        Me.DataGridView2 = New DoubleEndlessMethodCarrierSakudou.DataGridView_Cust
        Me.Column4 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column5 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column6 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column7 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.TableLayoutPanel7 = New System.Windows.Forms.TableLayoutPanel
        Me.DataGridView_Ni = New DoubleEndlessMethodCarrierSakudou.DataGridView_Cust
        Me.colDn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.colWn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.colAn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.colTn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.col_N_dansei = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TableLayoutPanel5 = New System.Windows.Forms.TableLayoutPanel
        Me.DataGridView_Maki = New DoubleEndlessMethodCarrierSakudou.DataGridView_Cust
        Me.colDh = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.colWh = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.colAh = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.colTh = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.col_M_dansei = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel
        Me.TableLayoutPanel4 = New System.Windows.Forms.TableLayoutPanel
        Me.DataGridView_Yoko = New DoubleEndlessMethodCarrierSakudou.DataGridView_Cust
        Me.colDs = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.colWs = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.colAs = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.colTs = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.col_Y_dansei = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridView_Syu = New DoubleEndlessMethodCarrierSakudou.DataGridView_Cust
        Me.colD1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.colW1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.colA1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.colT1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Col_S_dansei = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.cmbWireNi = New DoubleEndlessMethodCarrierSakudou.cmb_Cust
        Me.cmbWireMaki = New DoubleEndlessMethodCarrierSakudou.cmb_Cust
        Me.cmbWireYoko = New DoubleEndlessMethodCarrierSakudou.cmb_Cust
        Me.cmbWireSyu = New DoubleEndlessMethodCarrierSakudou.cmb_Cust
        Me.gpbCalc = New System.Windows.Forms.GroupBox
        Me.btnPre = New System.Windows.Forms.Button
        Me.btnNext = New System.Windows.Forms.Button
        Me.btnMenu = New System.Windows.Forms.Button
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.txtη = New DoubleEndlessMethodCarrierSakudou.TextBox_Cust
        Me.txtAh = New DoubleEndlessMethodCarrierSakudou.TextBox_Cust
        Me.txtt = New DoubleEndlessMethodCarrierSakudou.TextBox_Cust
        Me.txth = New DoubleEndlessMethodCarrierSakudou.TextBox_Cust
        Me.txtP3 = New DoubleEndlessMethodCarrierSakudou.TextBox_Cust
        Me.txtP1 = New DoubleEndlessMethodCarrierSakudou.TextBox_Cust
        Me.txtI = New DoubleEndlessMethodCarrierSakudou.TextBox_Cust
        Me.txtv = New DoubleEndlessMethodCarrierSakudou.TextBox_Cust
        Me.txtuv = New DoubleEndlessMethodCarrierSakudou.TextBox_Cust
        Me.txtAr = New DoubleEndlessMethodCarrierSakudou.TextBox_Cust
        Me.txtL0 = New DoubleEndlessMethodCarrierSakudou.TextBox_Cust
        Me.txtht = New DoubleEndlessMethodCarrierSakudou.TextBox_Cust
        Me.txtP2 = New DoubleEndlessMethodCarrierSakudou.TextBox_Cust
        Me.txtN = New DoubleEndlessMethodCarrierSakudou.TextBox_Cust
        Me.txtS = New DoubleEndlessMethodCarrierSakudou.TextBox_Cust
        Me.cmbAh = New DoubleEndlessMethodCarrierSakudou.cmb_Cust
        Me.TableLayoutPanel6 = New System.Windows.Forms.TableLayoutPanel
        Me.msp = New System.Windows.Forms.MenuStrip
        Me.ファイルFToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmCalc = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator
        Me.tsmExit = New System.Windows.Forms.ToolStripMenuItem
        Me.編集EToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmAllInputClear = New System.Windows.Forms.ToolStripMenuItem
        Me.toolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.tsmStrCut = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmStrCopy = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmStrPaste = New System.Windows.Forms.ToolStripMenuItem
        Me.ツールTToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmTaniTrans = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.tsmTaniTransCalc = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator
        Me.tsmWireMainte = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.tsmSaveSetting = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmAutoSaveSetting = New System.Windows.Forms.ToolStripMenuItem
        Me.ヘルプHToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmWireSankou = New System.Windows.Forms.ToolStripMenuItem
        Me.toolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator
        Me.tsmVersion = New System.Windows.Forms.ToolStripMenuItem
        Me.grpTani = New System.Windows.Forms.GroupBox
        Me.rdoKn = New System.Windows.Forms.RadioButton
        Me.rdoKgf = New System.Windows.Forms.RadioButton
        Me.Button1 = New System.Windows.Forms.Button
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.txtSakudoumei = New DoubleEndlessMethodCarrierSakudou.TextBox_Cust
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.NiageAnzen = New DoubleEndlessMethodCarrierSakudou.TextBox_Cust
        Me.MakiageAnzen = New DoubleEndlessMethodCarrierSakudou.TextBox_Cust
        Me.OukouAnzen = New DoubleEndlessMethodCarrierSakudou.TextBox_Cust
        Me.SyusakuAnzen = New DoubleEndlessMethodCarrierSakudou.TextBox_Cust
        Me.DataGridView_Cust4 = New DoubleEndlessMethodCarrierSakudou.DataGridView_Cust
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Label8 = New System.Windows.Forms.Label
        Label3 = New System.Windows.Forms.Label
        Label5 = New System.Windows.Forms.Label
        Label4 = New System.Windows.Forms.Label
        Label2 = New System.Windows.Forms.Label
        Label69 = New System.Windows.Forms.Label
        Label72 = New System.Windows.Forms.Label
        Label71 = New System.Windows.Forms.Label
        Label70 = New System.Windows.Forms.Label
        Label6 = New System.Windows.Forms.Label
        Label67 = New System.Windows.Forms.Label
        Label52 = New System.Windows.Forms.Label
        Label36 = New System.Windows.Forms.Label
        Label28 = New System.Windows.Forms.Label
        Label27 = New System.Windows.Forms.Label
        Label26 = New System.Windows.Forms.Label
        Label34 = New System.Windows.Forms.Label
        Label33 = New System.Windows.Forms.Label
        Label25 = New System.Windows.Forms.Label
        Label32 = New System.Windows.Forms.Label
        Label31 = New System.Windows.Forms.Label
        Label24 = New System.Windows.Forms.Label
        Label30 = New System.Windows.Forms.Label
        Label29 = New System.Windows.Forms.Label
        Tani_P2 = New System.Windows.Forms.Label
        Label14 = New System.Windows.Forms.Label
        Label12 = New System.Windows.Forms.Label
        Label10 = New System.Windows.Forms.Label
        Label22 = New System.Windows.Forms.Label
        Label16 = New System.Windows.Forms.Label
        Label15 = New System.Windows.Forms.Label
        Label13 = New System.Windows.Forms.Label
        Label1 = New System.Windows.Forms.Label
        Label9 = New System.Windows.Forms.Label
        Label20 = New System.Windows.Forms.Label
        Label18 = New System.Windows.Forms.Label
        Label21 = New System.Windows.Forms.Label
        Label19 = New System.Windows.Forms.Label
        Label17 = New System.Windows.Forms.Label
        Label11 = New System.Windows.Forms.Label
        Label7 = New System.Windows.Forms.Label
        Label35 = New System.Windows.Forms.Label
        Label37 = New System.Windows.Forms.Label
        Label38 = New System.Windows.Forms.Label
        Label39 = New System.Windows.Forms.Label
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
        Label50 = New System.Windows.Forms.Label
        Label51 = New System.Windows.Forms.Label
        Label53 = New System.Windows.Forms.Label
        Label54 = New System.Windows.Forms.Label
        Label55 = New System.Windows.Forms.Label
        Label56 = New System.Windows.Forms.Label
        Label57 = New System.Windows.Forms.Label
        Label23 = New System.Windows.Forms.Label
        Label58 = New System.Windows.Forms.Label
        Label59 = New System.Windows.Forms.Label
        Label60 = New System.Windows.Forms.Label
        Label61 = New System.Windows.Forms.Label
        Label62 = New System.Windows.Forms.Label
        Me.GroupBox1.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.gpbMessage.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.TableLayoutPanel7.SuspendLayout()
        CType(Me.DataGridView_Ni, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel5.SuspendLayout()
        CType(Me.DataGridView_Maki, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel3.SuspendLayout()
        Me.TableLayoutPanel4.SuspendLayout()
        CType(Me.DataGridView_Yoko, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView_Syu, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbCalc.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.msp.SuspendLayout()
        Me.grpTani.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        CType(Me.DataGridView_Cust4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label8
        '
        Label8.AutoSize = True
        Label8.Location = New System.Drawing.Point(10, 24)
        Label8.Name = "Label8"
        Label8.Size = New System.Drawing.Size(83, 12)
        Label8.TabIndex = 0
        Label8.Text = "主　索 ・・・"
        '
        'Label3
        '
        Label3.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Label3.AutoSize = True
        Label3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label3.Location = New System.Drawing.Point(4, 6)
        Label3.Name = "Label3"
        Label3.Size = New System.Drawing.Size(45, 12)
        Label3.TabIndex = 7
        Label3.Text = "No"
        Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Label5.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Label5.AutoSize = True
        Label5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label5.Location = New System.Drawing.Point(147, 6)
        Label5.Name = "Label5"
        Label5.Size = New System.Drawing.Size(103, 12)
        Label5.TabIndex = 7
        Label5.Text = "支持点高低差(m)"
        Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Label4.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Label4.AutoSize = True
        Label4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label4.Location = New System.Drawing.Point(56, 6)
        Label4.Name = "Label4"
        Label4.Size = New System.Drawing.Size(84, 12)
        Label4.TabIndex = 7
        Label4.Text = "径間長(m)"
        Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Label2.AutoSize = True
        Label2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label2.Location = New System.Drawing.Point(14, 15)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(95, 12)
        Label2.TabIndex = 0
        Label2.Text = "索道の径間数 ："
        '
        'Label69
        '
        Label69.AutoSize = True
        Label69.Dock = System.Windows.Forms.DockStyle.Fill
        Label69.Location = New System.Drawing.Point(4, 1)
        Label69.Name = "Label69"
        Label69.Size = New System.Drawing.Size(64, 24)
        Label69.TabIndex = 0
        Label69.Text = "検討径間No"
        Label69.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label72
        '
        Label72.AutoSize = True
        Label72.Dock = System.Windows.Forms.DockStyle.Fill
        Label72.Location = New System.Drawing.Point(215, 1)
        Label72.Name = "Label72"
        Label72.Size = New System.Drawing.Size(61, 24)
        Label72.TabIndex = 0
        Label72.Text = "h2(m)"
        Label72.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label71
        '
        Label71.AutoSize = True
        Label71.Dock = System.Windows.Forms.DockStyle.Fill
        Label71.Location = New System.Drawing.Point(145, 1)
        Label71.Name = "Label71"
        Label71.Size = New System.Drawing.Size(63, 24)
        Label71.TabIndex = 0
        Label71.Text = "h1(m)"
        Label71.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label70
        '
        Label70.AutoSize = True
        Label70.Dock = System.Windows.Forms.DockStyle.Fill
        Label70.Location = New System.Drawing.Point(75, 1)
        Label70.Name = "Label70"
        Label70.Size = New System.Drawing.Size(63, 24)
        Label70.TabIndex = 0
        Label70.Text = "ℓ1(m)"
        Label70.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Label6.AutoSize = True
        Label6.Location = New System.Drawing.Point(12, 15)
        Label6.Name = "Label6"
        Label6.Size = New System.Drawing.Size(203, 12)
        Label6.TabIndex = 0
        Label6.Text = "障害物との離隔検討をする径間数 ："
        '
        'Label67
        '
        Label67.AutoSize = True
        Label67.Location = New System.Drawing.Point(10, 217)
        Label67.Name = "Label67"
        Label67.Size = New System.Drawing.Size(83, 12)
        Label67.TabIndex = 0
        Label67.Text = "荷上索 ・・・"
        '
        'Label52
        '
        Label52.AutoSize = True
        Label52.Location = New System.Drawing.Point(10, 152)
        Label52.Name = "Label52"
        Label52.Size = New System.Drawing.Size(83, 12)
        Label52.TabIndex = 0
        Label52.Text = "巻上索 ・・・"
        '
        'Label36
        '
        Label36.AutoSize = True
        Label36.Location = New System.Drawing.Point(10, 86)
        Label36.Name = "Label36"
        Label36.Size = New System.Drawing.Size(83, 12)
        Label36.TabIndex = 0
        Label36.Text = "横行索 ・・・"
        '
        'Label28
        '
        Label28.AutoSize = True
        Label28.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label28.Location = New System.Drawing.Point(322, 227)
        Label28.Name = "Label28"
        Label28.Size = New System.Drawing.Size(47, 12)
        Label28.TabIndex = 41
        Label28.Text = "[m/min]"
        '
        'Label27
        '
        Label27.AutoSize = True
        Label27.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label27.Location = New System.Drawing.Point(322, 198)
        Label27.Name = "Label27"
        Label27.Size = New System.Drawing.Size(47, 12)
        Label27.TabIndex = 41
        Label27.Text = "[m/min]"
        '
        'Label26
        '
        Label26.AutoSize = True
        Label26.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label26.Location = New System.Drawing.Point(322, 176)
        Label26.Name = "Label26"
        Label26.Size = New System.Drawing.Size(29, 12)
        Label26.TabIndex = 41
        Label26.Text = "[㎡]"
        '
        'Label34
        '
        Label34.AutoSize = True
        Label34.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label34.Location = New System.Drawing.Point(616, 227)
        Label34.Name = "Label34"
        Label34.Size = New System.Drawing.Size(23, 12)
        Label34.TabIndex = 41
        Label34.Text = "[%]"
        '
        'Label33
        '
        Label33.AutoSize = True
        Label33.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label33.Location = New System.Drawing.Point(616, 176)
        Label33.Name = "Label33"
        Label33.Size = New System.Drawing.Size(29, 12)
        Label33.TabIndex = 41
        Label33.Text = "[㎡]"
        '
        'Label25
        '
        Label25.AutoSize = True
        Label25.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label25.Location = New System.Drawing.Point(322, 142)
        Label25.Name = "Label25"
        Label25.Size = New System.Drawing.Size(23, 12)
        Label25.TabIndex = 41
        Label25.Text = "[m]"
        '
        'Label32
        '
        Label32.AutoSize = True
        Label32.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label32.Location = New System.Drawing.Point(616, 142)
        Label32.Name = "Label32"
        Label32.Size = New System.Drawing.Size(29, 12)
        Label32.TabIndex = 41
        Label32.Text = "[℃]"
        '
        'Label31
        '
        Label31.AutoSize = True
        Label31.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label31.Location = New System.Drawing.Point(616, 109)
        Label31.Name = "Label31"
        Label31.Size = New System.Drawing.Size(23, 12)
        Label31.TabIndex = 41
        Label31.Text = "[m]"
        '
        'Label24
        '
        Label24.AutoSize = True
        Label24.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label24.Location = New System.Drawing.Point(322, 112)
        Label24.Name = "Label24"
        Label24.Size = New System.Drawing.Size(23, 12)
        Label24.TabIndex = 41
        Label24.Text = "[m]"
        '
        'Label30
        '
        Label30.AutoSize = True
        Label30.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label30.Location = New System.Drawing.Point(616, 81)
        Label30.Name = "Label30"
        Label30.Size = New System.Drawing.Size(29, 12)
        Label30.TabIndex = 41
        Label30.Text = "[kg]"
        '
        'Label29
        '
        Label29.AutoSize = True
        Label29.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label29.Location = New System.Drawing.Point(616, 52)
        Label29.Name = "Label29"
        Label29.Size = New System.Drawing.Size(29, 12)
        Label29.TabIndex = 41
        Label29.Text = "[kg]"
        '
        'Tani_P2
        '
        Tani_P2.AutoSize = True
        Tani_P2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Tani_P2.Location = New System.Drawing.Point(322, 81)
        Tani_P2.Name = "Tani_P2"
        Tani_P2.Size = New System.Drawing.Size(29, 12)
        Tani_P2.TabIndex = 41
        Tani_P2.Text = "[kg]"
        '
        'Label14
        '
        Label14.AutoSize = True
        Label14.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label14.Location = New System.Drawing.Point(367, 109)
        Label14.Name = "Label14"
        Label14.Size = New System.Drawing.Size(185, 24)
        Label14.TabIndex = 0
        Label14.Text = "揚程　　                 h" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(ローディングブロック巻上高さ)"
        '
        'Label12
        '
        Label12.AutoSize = True
        Label12.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label12.Location = New System.Drawing.Point(367, 81)
        Label12.Name = "Label12"
        Label12.Size = New System.Drawing.Size(161, 24)
        Label12.TabIndex = 0
        Label12.Text = "搬器重量　              P3" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(ローディングブロック)"
        '
        'Label10
        '
        Label10.AutoSize = True
        Label10.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label10.Location = New System.Drawing.Point(367, 52)
        Label10.Name = "Label10"
        Label10.Size = New System.Drawing.Size(161, 24)
        Label10.TabIndex = 0
        Label10.Text = "積載重量　              P1" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(運搬物重量の最大値)"
        '
        'Label22
        '
        Label22.AutoSize = True
        Label22.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label22.Location = New System.Drawing.Point(369, 227)
        Label22.Name = "Label22"
        Label22.Size = New System.Drawing.Size(179, 24)
        Label22.TabIndex = 0
        Label22.Text = "駆動装置の効率          η" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(機械式80～85%-油圧式65～75%)"
        '
        'Label16
        '
        Label16.AutoSize = True
        Label16.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label16.Location = New System.Drawing.Point(369, 142)
        Label16.Name = "Label16"
        Label16.Size = New System.Drawing.Size(161, 24)
        Label16.TabIndex = 0
        Label16.Text = "補正温度差               t" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " (作業時温度-架設時温度)"
        '
        'Label15
        '
        Label15.AutoSize = True
        Label15.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label15.Location = New System.Drawing.Point(14, 142)
        Label15.Name = "Label15"
        Label15.Size = New System.Drawing.Size(221, 24)
        Label15.TabIndex = 0
        Label15.Text = "積荷による支持点変位量　　      ⊿ℓ0" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " (径間減少量)"
        '
        'Label13
        '
        Label13.AutoSize = True
        Label13.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label13.Location = New System.Drawing.Point(14, 109)
        Label13.Name = "Label13"
        Label13.Size = New System.Drawing.Size(239, 24)
        Label13.TabIndex = 0
        Label13.Text = "張力補正高低差　                  ht " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " (最大径間低支持点から終点までの高低差)"
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label1.Location = New System.Drawing.Point(14, 18)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(221, 24)
        Label1.TabIndex = 0
        Label1.Text = "中央垂下比　                      S " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  (弛度/径間　通常0.03～0.05)"
        '
        'Label9
        '
        Label9.AutoSize = True
        Label9.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label9.Location = New System.Drawing.Point(369, 18)
        Label9.Name = "Label9"
        Label9.Size = New System.Drawing.Size(173, 12)
        Label9.TabIndex = 0
        Label9.Text = "キャレージ減速比 　　I   1 /"
        '
        'Label20
        '
        Label20.AutoSize = True
        Label20.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label20.Location = New System.Drawing.Point(367, 199)
        Label20.Name = "Label20"
        Label20.Size = New System.Drawing.Size(101, 12)
        Label20.TabIndex = 0
        Label20.Text = "キャレージの方向"
        '
        'Label18
        '
        Label18.AutoSize = True
        Label18.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label18.Location = New System.Drawing.Point(367, 176)
        Label18.Name = "Label18"
        Label18.Size = New System.Drawing.Size(167, 12)
        Label18.TabIndex = 0
        Label18.Text = "キャレージ受風面積       Ah"
        '
        'Label21
        '
        Label21.AutoSize = True
        Label21.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label21.Location = New System.Drawing.Point(14, 227)
        Label21.Name = "Label21"
        Label21.Size = New System.Drawing.Size(221, 24)
        Label21.TabIndex = 0
        Label21.Text = "索道の運転速度                     v" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(60～200m/min)"
        '
        'Label19
        '
        Label19.AutoSize = True
        Label19.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label19.Location = New System.Drawing.Point(15, 199)
        Label19.Name = "Label19"
        Label19.Size = New System.Drawing.Size(221, 12)
        Label19.TabIndex = 0
        Label19.Text = "吊荷の吊上速度                    uv"
        '
        'Label17
        '
        Label17.AutoSize = True
        Label17.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label17.Location = New System.Drawing.Point(14, 176)
        Label17.Name = "Label17"
        Label17.Size = New System.Drawing.Size(221, 12)
        Label17.TabIndex = 0
        Label17.Text = "ローディングブロック受風面積      Ar"
        '
        'Label11
        '
        Label11.AutoSize = True
        Label11.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label11.Location = New System.Drawing.Point(14, 81)
        Label11.Name = "Label11"
        Label11.Size = New System.Drawing.Size(221, 12)
        Label11.TabIndex = 0
        Label11.Text = "搬器重量(キャレージ)              P2"
        '
        'Label7
        '
        Label7.AutoSize = True
        Label7.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label7.Location = New System.Drawing.Point(14, 52)
        Label7.Name = "Label7"
        Label7.Size = New System.Drawing.Size(215, 12)
        Label7.TabIndex = 0
        Label7.Text = "巻上索の荷重吊り上げ本数          N"
        '
        'Label35
        '
        Label35.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Label35.AutoSize = True
        Label35.Location = New System.Drawing.Point(4, 1)
        Label35.Name = "Label35"
        Label35.Size = New System.Drawing.Size(61, 12)
        Label35.TabIndex = 7
        Label35.Text = "Ds"
        Label35.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label37
        '
        Label37.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Label37.AutoSize = True
        Label37.Location = New System.Drawing.Point(72, 1)
        Label37.Name = "Label37"
        Label37.Size = New System.Drawing.Size(61, 12)
        Label37.TabIndex = 7
        Label37.Text = "Ws"
        Label37.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label38
        '
        Label38.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Label38.AutoSize = True
        Label38.Location = New System.Drawing.Point(140, 1)
        Label38.Name = "Label38"
        Label38.Size = New System.Drawing.Size(61, 12)
        Label38.TabIndex = 7
        Label38.Text = "As"
        Label38.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label39
        '
        Label39.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Label39.AutoSize = True
        Label39.Location = New System.Drawing.Point(276, 1)
        Label39.Name = "Label39"
        Label39.Size = New System.Drawing.Size(62, 12)
        Label39.TabIndex = 7
        Label39.Text = "弾性係数"
        Label39.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label40
        '
        Label40.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Label40.AutoSize = True
        Label40.Location = New System.Drawing.Point(4, 1)
        Label40.Name = "Label40"
        Label40.Size = New System.Drawing.Size(61, 12)
        Label40.TabIndex = 7
        Label40.Text = "Do"
        Label40.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label41
        '
        Label41.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Label41.AutoSize = True
        Label41.Location = New System.Drawing.Point(72, 1)
        Label41.Name = "Label41"
        Label41.Size = New System.Drawing.Size(61, 12)
        Label41.TabIndex = 7
        Label41.Text = "Wo"
        Label41.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label42
        '
        Label42.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Label42.AutoSize = True
        Label42.Location = New System.Drawing.Point(140, 1)
        Label42.Name = "Label42"
        Label42.Size = New System.Drawing.Size(61, 12)
        Label42.TabIndex = 7
        Label42.Text = "Ao"
        Label42.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label43
        '
        Label43.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Label43.AutoSize = True
        Label43.Location = New System.Drawing.Point(208, 1)
        Label43.Name = "Label43"
        Label43.Size = New System.Drawing.Size(61, 12)
        Label43.TabIndex = 7
        Label43.Text = "To"
        Label43.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label44
        '
        Label44.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Label44.AutoSize = True
        Label44.Location = New System.Drawing.Point(4, 1)
        Label44.Name = "Label44"
        Label44.Size = New System.Drawing.Size(61, 12)
        Label44.TabIndex = 7
        Label44.Text = "Dm"
        Label44.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label45
        '
        Label45.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Label45.AutoSize = True
        Label45.Location = New System.Drawing.Point(72, 1)
        Label45.Name = "Label45"
        Label45.Size = New System.Drawing.Size(61, 12)
        Label45.TabIndex = 7
        Label45.Text = "Wm"
        Label45.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label46
        '
        Label46.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Label46.AutoSize = True
        Label46.Location = New System.Drawing.Point(140, 1)
        Label46.Name = "Label46"
        Label46.Size = New System.Drawing.Size(61, 12)
        Label46.TabIndex = 7
        Label46.Text = "Am"
        Label46.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label47
        '
        Label47.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Label47.AutoSize = True
        Label47.Location = New System.Drawing.Point(208, 1)
        Label47.Name = "Label47"
        Label47.Size = New System.Drawing.Size(61, 12)
        Label47.TabIndex = 7
        Label47.Text = "Tm"
        Label47.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label48
        '
        Label48.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Label48.AutoSize = True
        Label48.Location = New System.Drawing.Point(4, 1)
        Label48.Name = "Label48"
        Label48.Size = New System.Drawing.Size(61, 12)
        Label48.TabIndex = 7
        Label48.Text = "Dn"
        Label48.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label49
        '
        Label49.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Label49.AutoSize = True
        Label49.Location = New System.Drawing.Point(72, 1)
        Label49.Name = "Label49"
        Label49.Size = New System.Drawing.Size(61, 12)
        Label49.TabIndex = 7
        Label49.Text = "Wn"
        Label49.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label50
        '
        Label50.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Label50.AutoSize = True
        Label50.Location = New System.Drawing.Point(140, 1)
        Label50.Name = "Label50"
        Label50.Size = New System.Drawing.Size(61, 12)
        Label50.TabIndex = 7
        Label50.Text = "An"
        Label50.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label51
        '
        Label51.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Label51.AutoSize = True
        Label51.Location = New System.Drawing.Point(208, 1)
        Label51.Name = "Label51"
        Label51.Size = New System.Drawing.Size(61, 12)
        Label51.TabIndex = 7
        Label51.Text = "Tn"
        Label51.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label53
        '
        Label53.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Label53.AutoSize = True
        Label53.Location = New System.Drawing.Point(208, 1)
        Label53.Name = "Label53"
        Label53.Size = New System.Drawing.Size(61, 12)
        Label53.TabIndex = 7
        Label53.Text = "Ts"
        Label53.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label54
        '
        Label54.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Label54.AutoSize = True
        Label54.Location = New System.Drawing.Point(276, 1)
        Label54.Name = "Label54"
        Label54.Size = New System.Drawing.Size(62, 12)
        Label54.TabIndex = 7
        Label54.Text = "弾性係数"
        Label54.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label55
        '
        Label55.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Label55.AutoSize = True
        Label55.Location = New System.Drawing.Point(276, 1)
        Label55.Name = "Label55"
        Label55.Size = New System.Drawing.Size(62, 12)
        Label55.TabIndex = 7
        Label55.Text = "弾性係数"
        Label55.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label56
        '
        Label56.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Label56.AutoSize = True
        Label56.Location = New System.Drawing.Point(288, 243)
        Label56.Name = "Label56"
        Label56.Size = New System.Drawing.Size(53, 12)
        Label56.TabIndex = 7
        Label56.Text = "弾性係数"
        Label56.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label57
        '
        Label57.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Label57.AutoSize = True
        Label57.Location = New System.Drawing.Point(276, 1)
        Label57.Name = "Label57"
        Label57.Size = New System.Drawing.Size(62, 12)
        Label57.TabIndex = 7
        Label57.Text = "弾性係数"
        Label57.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label23
        '
        Label23.AutoSize = True
        Label23.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label23.Location = New System.Drawing.Point(13, 16)
        Label23.Name = "Label23"
        Label23.Size = New System.Drawing.Size(59, 12)
        Label23.TabIndex = 0
        Label23.Text = "索道名 ："
        '
        'Label58
        '
        Label58.AutoSize = True
        Label58.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label58.Location = New System.Drawing.Point(6, 26)
        Label58.Name = "Label58"
        Label58.Size = New System.Drawing.Size(77, 12)
        Label58.TabIndex = 0
        Label58.Text = "主索の安全率"
        '
        'Label59
        '
        Label59.AutoSize = True
        Label59.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label59.Location = New System.Drawing.Point(6, 53)
        Label59.Name = "Label59"
        Label59.Size = New System.Drawing.Size(149, 12)
        Label59.TabIndex = 0
        Label59.Text = "横行エンドレス索の安全率"
        '
        'Label60
        '
        Label60.AutoSize = True
        Label60.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label60.Location = New System.Drawing.Point(6, 80)
        Label60.Name = "Label60"
        Label60.Size = New System.Drawing.Size(149, 12)
        Label60.TabIndex = 0
        Label60.Text = "巻上エンドレス索の安全率"
        '
        'Label61
        '
        Label61.AutoSize = True
        Label61.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label61.Location = New System.Drawing.Point(6, 107)
        Label61.Name = "Label61"
        Label61.Size = New System.Drawing.Size(137, 12)
        Label61.TabIndex = 0
        Label61.Text = "巻上索(荷上げ)の安全率"
        '
        'Label62
        '
        Label62.AutoSize = True
        Label62.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label62.Location = New System.Drawing.Point(322, 52)
        Label62.Name = "Label62"
        Label62.Size = New System.Drawing.Size(29, 12)
        Label62.TabIndex = 41
        Label62.Text = "[本]"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.cmbKeikan)
        Me.GroupBox1.Controls.Add(Me.DataGridView1)
        Me.GroupBox1.Controls.Add(Me.Button6)
        Me.GroupBox1.Controls.Add(Me.TableLayoutPanel1)
        Me.GroupBox1.Controls.Add(Label2)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 70)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(316, 378)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "■索道縦断条件"
        '
        'cmbKeikan
        '
        Me.cmbKeikan.FormattingEnabled = True
        Me.cmbKeikan.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbKeikan.Location = New System.Drawing.Point(114, 12)
        Me.cmbKeikan.Name = "cmbKeikan"
        Me.cmbKeikan.Size = New System.Drawing.Size(51, 20)
        Me.cmbKeikan.TabIndex = 0
        Me.cmbKeikan.Tag = "索道の径間数"
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.ColumnHeadersVisible = False
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.colKeikan1, Me.colKeikan2, Me.colKeikan3})
        Me.DataGridView1.EnterFocus = DoubleEndlessMethodCarrierSakudou.DataGridView_Cust.EnterMode_Type.LeftRight
        Me.DataGridView1.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.DataGridView1.Location = New System.Drawing.Point(14, 55)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.RightLeftFocus = DoubleEndlessMethodCarrierSakudou.DataGridView_Cust.RightLeftMode_Type.LeftRight
        Me.DataGridView1.RowHeadersVisible = False
        Me.DataGridView1.RowTemplate.Height = 21
        Me.DataGridView1.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.DataGridView1.Size = New System.Drawing.Size(254, 306)
        Me.DataGridView1.TabIndex = 1
        '
        'colKeikan1
        '
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(147, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(249, Byte), Integer))
        DataGridViewCellStyle1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.colKeikan1.DefaultCellStyle = DataGridViewCellStyle1
        Me.colKeikan1.HeaderText = "Column1"
        Me.colKeikan1.MaxInputLength = 5
        Me.colKeikan1.Name = "colKeikan1"
        Me.colKeikan1.ReadOnly = True
        Me.colKeikan1.Width = 52
        '
        'colKeikan2
        '
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.colKeikan2.DefaultCellStyle = DataGridViewCellStyle2
        Me.colKeikan2.HeaderText = "Column2"
        Me.colKeikan2.MaxInputLength = 7
        Me.colKeikan2.Name = "colKeikan2"
        Me.colKeikan2.Width = 91
        '
        'colKeikan3
        '
        Me.colKeikan3.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.colKeikan3.DefaultCellStyle = DataGridViewCellStyle3
        Me.colKeikan3.HeaderText = "Column3"
        Me.colKeikan3.MaxInputLength = 6
        Me.colKeikan3.Name = "colKeikan3"
        '
        'Button6
        '
        Me.Button6.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button6.Location = New System.Drawing.Point(190, 10)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(78, 23)
        Me.Button6.TabIndex = 100
        Me.Button6.TabStop = False
        Me.Button6.Text = "参考図"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(147, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.TableLayoutPanel1.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel1.ColumnCount = 3
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 51.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 90.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.TableLayoutPanel1.Controls.Add(Label3, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Label5, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Label4, 1, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(14, 34)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(254, 25)
        Me.TableLayoutPanel1.TabIndex = 2
        '
        'gpbMessage
        '
        Me.gpbMessage.Controls.Add(Me.rtxtMessage)
        Me.gpbMessage.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.gpbMessage.Location = New System.Drawing.Point(717, 29)
        Me.gpbMessage.Name = "gpbMessage"
        Me.gpbMessage.Size = New System.Drawing.Size(261, 175)
        Me.gpbMessage.TabIndex = 33
        Me.gpbMessage.TabStop = False
        Me.gpbMessage.Text = "メッセージ"
        '
        'rtxtMessage
        '
        Me.rtxtMessage.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.rtxtMessage.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rtxtMessage.ForeColor = System.Drawing.Color.Black
        Me.rtxtMessage.Location = New System.Drawing.Point(6, 25)
        Me.rtxtMessage.Name = "rtxtMessage"
        Me.rtxtMessage.ReadOnly = True
        Me.rtxtMessage.Size = New System.Drawing.Size(248, 139)
        Me.rtxtMessage.TabIndex = 59
        Me.rtxtMessage.TabStop = False
        Me.rtxtMessage.Text = ""
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.cmbRikakuKeikan)
        Me.GroupBox2.Controls.Add(Me.DataGridView2)
        Me.GroupBox2.Controls.Add(Me.TableLayoutPanel2)
        Me.GroupBox2.Controls.Add(Label6)
        Me.GroupBox2.Location = New System.Drawing.Point(13, 457)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(316, 192)
        Me.GroupBox2.TabIndex = 2
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "障害物との離隔条件"
        '
        'cmbRikakuKeikan
        '
        Me.cmbRikakuKeikan.FormattingEnabled = True
        Me.cmbRikakuKeikan.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbRikakuKeikan.Location = New System.Drawing.Point(199, 12)
        Me.cmbRikakuKeikan.Name = "cmbRikakuKeikan"
        Me.cmbRikakuKeikan.Size = New System.Drawing.Size(51, 20)
        Me.cmbRikakuKeikan.TabIndex = 0
        Me.cmbRikakuKeikan.Tag = "離隔検討径間数"
        '
        'DataGridView2
        '
        Me.DataGridView2.AllowUserToAddRows = False
        Me.DataGridView2.AllowUserToDeleteRows = False
        Me.DataGridView2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DataGridView2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView2.ColumnHeadersVisible = False
        Me.DataGridView2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column4, Me.Column5, Me.Column6, Me.Column7})
        Me.DataGridView2.EnterFocus = DoubleEndlessMethodCarrierSakudou.DataGridView_Cust.EnterMode_Type.LeftRight
        Me.DataGridView2.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.DataGridView2.Location = New System.Drawing.Point(13, 58)
        Me.DataGridView2.Name = "DataGridView2"
        Me.DataGridView2.RightLeftFocus = DoubleEndlessMethodCarrierSakudou.DataGridView_Cust.RightLeftMode_Type.LeftRight
        Me.DataGridView2.RowHeadersVisible = False
        Me.DataGridView2.RowTemplate.Height = 21
        Me.DataGridView2.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DataGridView2.Size = New System.Drawing.Size(280, 129)
        Me.DataGridView2.TabIndex = 5
        '
        'Column4
        '
        DataGridViewCellStyle24.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle24.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Column4.DefaultCellStyle = DataGridViewCellStyle24
        Me.Column4.HeaderText = "Column4"
        Me.Column4.MaxInputLength = 5
        Me.Column4.Name = "Column4"
        Me.Column4.Width = 71
        '
        'Column5
        '
        DataGridViewCellStyle23.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle23.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Column5.DefaultCellStyle = DataGridViewCellStyle23
        Me.Column5.HeaderText = "Column5"
        Me.Column5.MaxInputLength = 5
        Me.Column5.Name = "Column5"
        Me.Column5.Width = 70
        '
        'Column6
        '
        DataGridViewCellStyle22.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle22.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Column6.DefaultCellStyle = DataGridViewCellStyle22
        Me.Column6.HeaderText = "Column6"
        Me.Column6.MaxInputLength = 6
        Me.Column6.Name = "Column6"
        Me.Column6.Width = 70
        '
        'Column7
        '
        Me.Column7.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        DataGridViewCellStyle21.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle21.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Column7.DefaultCellStyle = DataGridViewCellStyle21
        Me.Column7.HeaderText = "Column7"
        Me.Column7.MaxInputLength = 5
        Me.Column7.Name = "Column7"
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(147, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.TableLayoutPanel2.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel2.ColumnCount = 4
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 70.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 69.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 69.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.TableLayoutPanel2.Controls.Add(Label69, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Label72, 3, 0)
        Me.TableLayoutPanel2.Controls.Add(Label71, 2, 0)
        Me.TableLayoutPanel2.Controls.Add(Label70, 1, 0)
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(13, 33)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 1
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(280, 26)
        Me.TableLayoutPanel2.TabIndex = 4
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.TableLayoutPanel7)
        Me.GroupBox3.Controls.Add(Me.DataGridView_Ni)
        Me.GroupBox3.Controls.Add(Me.TableLayoutPanel5)
        Me.GroupBox3.Controls.Add(Label56)
        Me.GroupBox3.Controls.Add(Me.DataGridView_Maki)
        Me.GroupBox3.Controls.Add(Me.TableLayoutPanel3)
        Me.GroupBox3.Controls.Add(Me.TableLayoutPanel4)
        Me.GroupBox3.Controls.Add(Me.DataGridView_Yoko)
        Me.GroupBox3.Controls.Add(Me.DataGridView_Syu)
        Me.GroupBox3.Controls.Add(Me.cmbWireNi)
        Me.GroupBox3.Controls.Add(Me.cmbWireMaki)
        Me.GroupBox3.Controls.Add(Me.cmbWireYoko)
        Me.GroupBox3.Controls.Add(Me.cmbWireSyu)
        Me.GroupBox3.Controls.Add(Label67)
        Me.GroupBox3.Controls.Add(Label52)
        Me.GroupBox3.Controls.Add(Label36)
        Me.GroupBox3.Controls.Add(Label8)
        Me.GroupBox3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox3.Location = New System.Drawing.Point(335, 69)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(376, 281)
        Me.GroupBox3.TabIndex = 3
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "■ワイヤロープ条件"
        '
        'TableLayoutPanel7
        '
        Me.TableLayoutPanel7.BackColor = System.Drawing.SystemColors.Control
        Me.TableLayoutPanel7.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel7.ColumnCount = 5
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 67.0!))
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 67.0!))
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 67.0!))
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 67.0!))
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.TableLayoutPanel7.Controls.Add(Label48, 0, 0)
        Me.TableLayoutPanel7.Controls.Add(Label49, 1, 0)
        Me.TableLayoutPanel7.Controls.Add(Label50, 2, 0)
        Me.TableLayoutPanel7.Controls.Add(Label57, 4, 0)
        Me.TableLayoutPanel7.Controls.Add(Label51, 3, 0)
        Me.TableLayoutPanel7.Location = New System.Drawing.Point(12, 240)
        Me.TableLayoutPanel7.Name = "TableLayoutPanel7"
        Me.TableLayoutPanel7.RowCount = 1
        Me.TableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel7.Size = New System.Drawing.Size(342, 15)
        Me.TableLayoutPanel7.TabIndex = 5
        '
        'DataGridView_Ni
        '
        Me.DataGridView_Ni.AllowUserToAddRows = False
        Me.DataGridView_Ni.AllowUserToDeleteRows = False
        Me.DataGridView_Ni.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DataGridView_Ni.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView_Ni.ColumnHeadersVisible = False
        Me.DataGridView_Ni.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.colDn, Me.colWn, Me.colAn, Me.colTn, Me.col_N_dansei})
        Me.DataGridView_Ni.EnterFocus = DoubleEndlessMethodCarrierSakudou.DataGridView_Cust.EnterMode_Type.UpDown
        Me.DataGridView_Ni.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.DataGridView_Ni.Location = New System.Drawing.Point(12, 254)
        Me.DataGridView_Ni.Name = "DataGridView_Ni"
        Me.DataGridView_Ni.RightLeftFocus = DoubleEndlessMethodCarrierSakudou.DataGridView_Cust.RightLeftMode_Type.LeftRight
        Me.DataGridView_Ni.RowHeadersVisible = False
        Me.DataGridView_Ni.RowTemplate.DividerHeight = 1
        Me.DataGridView_Ni.RowTemplate.Height = 17
        Me.DataGridView_Ni.Size = New System.Drawing.Size(342, 17)
        Me.DataGridView_Ni.TabIndex = 7
        Me.DataGridView_Ni.TabStopNotReadOnly = True
        '
        'colDn
        '
        DataGridViewCellStyle29.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle29.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle29.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.colDn.DefaultCellStyle = DataGridViewCellStyle29
        Me.colDn.HeaderText = "Column8"
        Me.colDn.MaxInputLength = 5
        Me.colDn.Name = "colDn"
        Me.colDn.ReadOnly = True
        Me.colDn.Width = 68
        '
        'colWn
        '
        DataGridViewCellStyle30.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle30.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle30.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.colWn.DefaultCellStyle = DataGridViewCellStyle30
        Me.colWn.HeaderText = "Column9"
        Me.colWn.MaxInputLength = 5
        Me.colWn.Name = "colWn"
        Me.colWn.ReadOnly = True
        Me.colWn.Width = 68
        '
        'colAn
        '
        DataGridViewCellStyle31.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle31.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle31.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.colAn.DefaultCellStyle = DataGridViewCellStyle31
        Me.colAn.HeaderText = "Column10"
        Me.colAn.MaxInputLength = 5
        Me.colAn.Name = "colAn"
        Me.colAn.ReadOnly = True
        Me.colAn.Width = 68
        '
        'colTn
        '
        DataGridViewCellStyle32.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle32.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle32.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.colTn.DefaultCellStyle = DataGridViewCellStyle32
        Me.colTn.HeaderText = "Column11"
        Me.colTn.MaxInputLength = 5
        Me.colTn.Name = "colTn"
        Me.colTn.ReadOnly = True
        Me.colTn.Width = 68
        '
        'col_N_dansei
        '
        Me.col_N_dansei.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        DataGridViewCellStyle28.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle28.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle28.SelectionBackColor = System.Drawing.Color.White
        DataGridViewCellStyle28.SelectionForeColor = System.Drawing.Color.Black
        Me.col_N_dansei.DefaultCellStyle = DataGridViewCellStyle28
        Me.col_N_dansei.HeaderText = "Column15"
        Me.col_N_dansei.MaxInputLength = 6
        Me.col_N_dansei.Name = "col_N_dansei"
        '
        'TableLayoutPanel5
        '
        Me.TableLayoutPanel5.BackColor = System.Drawing.SystemColors.Control
        Me.TableLayoutPanel5.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel5.ColumnCount = 5
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 67.0!))
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 67.0!))
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 67.0!))
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 67.0!))
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.TableLayoutPanel5.Controls.Add(Label44, 0, 0)
        Me.TableLayoutPanel5.Controls.Add(Label45, 1, 0)
        Me.TableLayoutPanel5.Controls.Add(Label46, 2, 0)
        Me.TableLayoutPanel5.Controls.Add(Label55, 4, 0)
        Me.TableLayoutPanel5.Controls.Add(Label47, 3, 0)
        Me.TableLayoutPanel5.Location = New System.Drawing.Point(12, 175)
        Me.TableLayoutPanel5.Name = "TableLayoutPanel5"
        Me.TableLayoutPanel5.RowCount = 1
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel5.Size = New System.Drawing.Size(342, 15)
        Me.TableLayoutPanel5.TabIndex = 5
        '
        'DataGridView_Maki
        '
        Me.DataGridView_Maki.AllowUserToAddRows = False
        Me.DataGridView_Maki.AllowUserToDeleteRows = False
        Me.DataGridView_Maki.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DataGridView_Maki.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView_Maki.ColumnHeadersVisible = False
        Me.DataGridView_Maki.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.colDh, Me.colWh, Me.colAh, Me.colTh, Me.col_M_dansei})
        Me.DataGridView_Maki.EnterFocus = DoubleEndlessMethodCarrierSakudou.DataGridView_Cust.EnterMode_Type.UpDown
        Me.DataGridView_Maki.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.DataGridView_Maki.Location = New System.Drawing.Point(12, 189)
        Me.DataGridView_Maki.Name = "DataGridView_Maki"
        Me.DataGridView_Maki.RightLeftFocus = DoubleEndlessMethodCarrierSakudou.DataGridView_Cust.RightLeftMode_Type.LeftRight
        Me.DataGridView_Maki.RowHeadersVisible = False
        Me.DataGridView_Maki.RowTemplate.DividerHeight = 1
        Me.DataGridView_Maki.RowTemplate.Height = 17
        Me.DataGridView_Maki.Size = New System.Drawing.Size(342, 17)
        Me.DataGridView_Maki.TabIndex = 5
        Me.DataGridView_Maki.TabStopNotReadOnly = True
        '
        'colDh
        '
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle14.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle14.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.colDh.DefaultCellStyle = DataGridViewCellStyle14
        Me.colDh.HeaderText = "Column8"
        Me.colDh.MaxInputLength = 5
        Me.colDh.Name = "colDh"
        Me.colDh.ReadOnly = True
        Me.colDh.Width = 68
        '
        'colWh
        '
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle15.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle15.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.colWh.DefaultCellStyle = DataGridViewCellStyle15
        Me.colWh.HeaderText = "Column9"
        Me.colWh.MaxInputLength = 5
        Me.colWh.Name = "colWh"
        Me.colWh.ReadOnly = True
        Me.colWh.Width = 68
        '
        'colAh
        '
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle16.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle16.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.colAh.DefaultCellStyle = DataGridViewCellStyle16
        Me.colAh.HeaderText = "Column10"
        Me.colAh.MaxInputLength = 5
        Me.colAh.Name = "colAh"
        Me.colAh.ReadOnly = True
        Me.colAh.Width = 68
        '
        'colTh
        '
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle17.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle17.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.colTh.DefaultCellStyle = DataGridViewCellStyle17
        Me.colTh.HeaderText = "Column11"
        Me.colTh.MaxInputLength = 5
        Me.colTh.Name = "colTh"
        Me.colTh.ReadOnly = True
        Me.colTh.Width = 68
        '
        'col_M_dansei
        '
        Me.col_M_dansei.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle18.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle18.SelectionBackColor = System.Drawing.Color.White
        DataGridViewCellStyle18.SelectionForeColor = System.Drawing.Color.Black
        Me.col_M_dansei.DefaultCellStyle = DataGridViewCellStyle18
        Me.col_M_dansei.HeaderText = "Column14"
        Me.col_M_dansei.MaxInputLength = 6
        Me.col_M_dansei.Name = "col_M_dansei"
        '
        'TableLayoutPanel3
        '
        Me.TableLayoutPanel3.BackColor = System.Drawing.SystemColors.Control
        Me.TableLayoutPanel3.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel3.ColumnCount = 5
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 67.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 67.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 67.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 67.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.TableLayoutPanel3.Controls.Add(Label35, 0, 0)
        Me.TableLayoutPanel3.Controls.Add(Label37, 1, 0)
        Me.TableLayoutPanel3.Controls.Add(Label38, 2, 0)
        Me.TableLayoutPanel3.Controls.Add(Label39, 4, 0)
        Me.TableLayoutPanel3.Controls.Add(Label53, 3, 0)
        Me.TableLayoutPanel3.Location = New System.Drawing.Point(12, 47)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        Me.TableLayoutPanel3.RowCount = 1
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel3.Size = New System.Drawing.Size(342, 15)
        Me.TableLayoutPanel3.TabIndex = 5
        '
        'TableLayoutPanel4
        '
        Me.TableLayoutPanel4.BackColor = System.Drawing.SystemColors.Control
        Me.TableLayoutPanel4.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel4.ColumnCount = 5
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 67.0!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 67.0!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 67.0!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 67.0!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.TableLayoutPanel4.Controls.Add(Label40, 0, 0)
        Me.TableLayoutPanel4.Controls.Add(Label41, 1, 0)
        Me.TableLayoutPanel4.Controls.Add(Label42, 2, 0)
        Me.TableLayoutPanel4.Controls.Add(Label54, 4, 0)
        Me.TableLayoutPanel4.Controls.Add(Label43, 3, 0)
        Me.TableLayoutPanel4.Location = New System.Drawing.Point(12, 109)
        Me.TableLayoutPanel4.Name = "TableLayoutPanel4"
        Me.TableLayoutPanel4.RowCount = 1
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel4.Size = New System.Drawing.Size(342, 15)
        Me.TableLayoutPanel4.TabIndex = 5
        '
        'DataGridView_Yoko
        '
        Me.DataGridView_Yoko.AllowUserToAddRows = False
        Me.DataGridView_Yoko.AllowUserToDeleteRows = False
        Me.DataGridView_Yoko.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DataGridView_Yoko.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView_Yoko.ColumnHeadersVisible = False
        Me.DataGridView_Yoko.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.colDs, Me.colWs, Me.colAs, Me.colTs, Me.col_Y_dansei})
        Me.DataGridView_Yoko.EnterFocus = DoubleEndlessMethodCarrierSakudou.DataGridView_Cust.EnterMode_Type.UpDown
        Me.DataGridView_Yoko.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.DataGridView_Yoko.Location = New System.Drawing.Point(12, 123)
        Me.DataGridView_Yoko.Name = "DataGridView_Yoko"
        Me.DataGridView_Yoko.RightLeftFocus = DoubleEndlessMethodCarrierSakudou.DataGridView_Cust.RightLeftMode_Type.LeftRight
        Me.DataGridView_Yoko.RowHeadersVisible = False
        Me.DataGridView_Yoko.RowTemplate.DividerHeight = 1
        Me.DataGridView_Yoko.RowTemplate.Height = 17
        Me.DataGridView_Yoko.Size = New System.Drawing.Size(342, 17)
        Me.DataGridView_Yoko.TabIndex = 3
        Me.DataGridView_Yoko.TabStopNotReadOnly = True
        '
        'colDs
        '
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle19.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle19.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.colDs.DefaultCellStyle = DataGridViewCellStyle19
        Me.colDs.HeaderText = "Column8"
        Me.colDs.MaxInputLength = 5
        Me.colDs.Name = "colDs"
        Me.colDs.ReadOnly = True
        Me.colDs.Width = 68
        '
        'colWs
        '
        DataGridViewCellStyle20.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle20.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle20.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.colWs.DefaultCellStyle = DataGridViewCellStyle20
        Me.colWs.HeaderText = "Column9"
        Me.colWs.MaxInputLength = 5
        Me.colWs.Name = "colWs"
        Me.colWs.ReadOnly = True
        Me.colWs.Width = 68
        '
        'colAs
        '
        DataGridViewCellStyle25.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle25.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle25.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.colAs.DefaultCellStyle = DataGridViewCellStyle25
        Me.colAs.HeaderText = "Column10"
        Me.colAs.MaxInputLength = 5
        Me.colAs.Name = "colAs"
        Me.colAs.ReadOnly = True
        Me.colAs.Width = 68
        '
        'colTs
        '
        DataGridViewCellStyle26.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle26.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle26.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.colTs.DefaultCellStyle = DataGridViewCellStyle26
        Me.colTs.HeaderText = "Column11"
        Me.colTs.MaxInputLength = 5
        Me.colTs.Name = "colTs"
        Me.colTs.ReadOnly = True
        Me.colTs.Width = 68
        '
        'col_Y_dansei
        '
        Me.col_Y_dansei.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        DataGridViewCellStyle27.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle27.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle27.SelectionBackColor = System.Drawing.Color.White
        DataGridViewCellStyle27.SelectionForeColor = System.Drawing.Color.Black
        Me.col_Y_dansei.DefaultCellStyle = DataGridViewCellStyle27
        Me.col_Y_dansei.HeaderText = "Column13"
        Me.col_Y_dansei.MaxInputLength = 6
        Me.col_Y_dansei.Name = "col_Y_dansei"
        '
        'DataGridView_Syu
        '
        Me.DataGridView_Syu.AllowUserToAddRows = False
        Me.DataGridView_Syu.AllowUserToDeleteRows = False
        Me.DataGridView_Syu.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DataGridView_Syu.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView_Syu.ColumnHeadersVisible = False
        Me.DataGridView_Syu.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.colD1, Me.colW1, Me.colA1, Me.colT1, Me.Col_S_dansei})
        DataGridViewCellStyle33.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle33.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle33.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle33.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle33.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle33.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle33.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView_Syu.DefaultCellStyle = DataGridViewCellStyle33
        Me.DataGridView_Syu.EnterFocus = DoubleEndlessMethodCarrierSakudou.DataGridView_Cust.EnterMode_Type.UpDown
        Me.DataGridView_Syu.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.DataGridView_Syu.Location = New System.Drawing.Point(12, 61)
        Me.DataGridView_Syu.Name = "DataGridView_Syu"
        Me.DataGridView_Syu.RightLeftFocus = DoubleEndlessMethodCarrierSakudou.DataGridView_Cust.RightLeftMode_Type.LeftRight
        Me.DataGridView_Syu.RowHeadersVisible = False
        Me.DataGridView_Syu.RowTemplate.DividerHeight = 1
        Me.DataGridView_Syu.RowTemplate.Height = 17
        Me.DataGridView_Syu.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.DataGridView_Syu.Size = New System.Drawing.Size(342, 17)
        Me.DataGridView_Syu.TabIndex = 1
        Me.DataGridView_Syu.TabStopNotReadOnly = True
        '
        'colD1
        '
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle6.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle6.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.colD1.DefaultCellStyle = DataGridViewCellStyle6
        Me.colD1.HeaderText = "Column8"
        Me.colD1.MaxInputLength = 5
        Me.colD1.Name = "colD1"
        Me.colD1.ReadOnly = True
        Me.colD1.Width = 68
        '
        'colW1
        '
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle7.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle7.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.colW1.DefaultCellStyle = DataGridViewCellStyle7
        Me.colW1.HeaderText = "Column9"
        Me.colW1.MaxInputLength = 5
        Me.colW1.Name = "colW1"
        Me.colW1.ReadOnly = True
        Me.colW1.Width = 68
        '
        'colA1
        '
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle8.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle8.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.colA1.DefaultCellStyle = DataGridViewCellStyle8
        Me.colA1.HeaderText = "Column10"
        Me.colA1.MaxInputLength = 5
        Me.colA1.Name = "colA1"
        Me.colA1.ReadOnly = True
        Me.colA1.Width = 68
        '
        'colT1
        '
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle9.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle9.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.colT1.DefaultCellStyle = DataGridViewCellStyle9
        Me.colT1.HeaderText = "Column11"
        Me.colT1.MaxInputLength = 5
        Me.colT1.Name = "colT1"
        Me.colT1.ReadOnly = True
        Me.colT1.Width = 68
        '
        'Col_S_dansei
        '
        Me.Col_S_dansei.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle10.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle10.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle10.SelectionBackColor = System.Drawing.Color.White
        DataGridViewCellStyle10.SelectionForeColor = System.Drawing.Color.Black
        Me.Col_S_dansei.DefaultCellStyle = DataGridViewCellStyle10
        Me.Col_S_dansei.HeaderText = "Column12"
        Me.Col_S_dansei.MaxInputLength = 6
        Me.Col_S_dansei.Name = "Col_S_dansei"
        '
        'cmbWireNi
        '
        Me.cmbWireNi.FormattingEnabled = True
        Me.cmbWireNi.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbWireNi.Location = New System.Drawing.Point(100, 214)
        Me.cmbWireNi.Name = "cmbWireNi"
        Me.cmbWireNi.Size = New System.Drawing.Size(207, 20)
        Me.cmbWireNi.TabIndex = 6
        Me.cmbWireNi.Tag = "荷上索ロープ"
        '
        'cmbWireMaki
        '
        Me.cmbWireMaki.FormattingEnabled = True
        Me.cmbWireMaki.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbWireMaki.Location = New System.Drawing.Point(100, 149)
        Me.cmbWireMaki.Name = "cmbWireMaki"
        Me.cmbWireMaki.Size = New System.Drawing.Size(207, 20)
        Me.cmbWireMaki.TabIndex = 4
        Me.cmbWireMaki.Tag = "巻上索ロープ"
        '
        'cmbWireYoko
        '
        Me.cmbWireYoko.FormattingEnabled = True
        Me.cmbWireYoko.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbWireYoko.Location = New System.Drawing.Point(100, 83)
        Me.cmbWireYoko.Name = "cmbWireYoko"
        Me.cmbWireYoko.Size = New System.Drawing.Size(207, 20)
        Me.cmbWireYoko.TabIndex = 2
        Me.cmbWireYoko.Tag = "横行策ロープ"
        '
        'cmbWireSyu
        '
        Me.cmbWireSyu.FormattingEnabled = True
        Me.cmbWireSyu.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbWireSyu.Location = New System.Drawing.Point(100, 21)
        Me.cmbWireSyu.Name = "cmbWireSyu"
        Me.cmbWireSyu.Size = New System.Drawing.Size(207, 20)
        Me.cmbWireSyu.TabIndex = 0
        Me.cmbWireSyu.Tag = "主索ロープ"
        '
        'gpbCalc
        '
        Me.gpbCalc.Controls.Add(Me.btnPre)
        Me.gpbCalc.Controls.Add(Me.btnNext)
        Me.gpbCalc.Controls.Add(Me.btnMenu)
        Me.gpbCalc.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.gpbCalc.Location = New System.Drawing.Point(628, 615)
        Me.gpbCalc.Name = "gpbCalc"
        Me.gpbCalc.Size = New System.Drawing.Size(354, 43)
        Me.gpbCalc.TabIndex = 6
        Me.gpbCalc.TabStop = False
        '
        'btnPre
        '
        Me.btnPre.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnPre.Location = New System.Drawing.Point(7, 13)
        Me.btnPre.Name = "btnPre"
        Me.btnPre.Size = New System.Drawing.Size(109, 26)
        Me.btnPre.TabIndex = 0
        Me.btnPre.TabStop = False
        Me.btnPre.Tag = "3"
        Me.btnPre.Text = "<< 前へ"
        Me.btnPre.UseVisualStyleBackColor = True
        '
        'btnNext
        '
        Me.btnNext.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnNext.Location = New System.Drawing.Point(122, 13)
        Me.btnNext.Name = "btnNext"
        Me.btnNext.Size = New System.Drawing.Size(109, 26)
        Me.btnNext.TabIndex = 0
        Me.btnNext.Tag = "2"
        Me.btnNext.Text = "計算"
        Me.btnNext.UseVisualStyleBackColor = True
        '
        'btnMenu
        '
        Me.btnMenu.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnMenu.Location = New System.Drawing.Point(237, 13)
        Me.btnMenu.Name = "btnMenu"
        Me.btnMenu.Size = New System.Drawing.Size(109, 26)
        Me.btnMenu.TabIndex = 2
        Me.btnMenu.TabStop = False
        Me.btnMenu.Tag = "0"
        Me.btnMenu.Text = "メインメニューへ"
        Me.btnMenu.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.txtη)
        Me.GroupBox4.Controls.Add(Me.txtAh)
        Me.GroupBox4.Controls.Add(Me.txtt)
        Me.GroupBox4.Controls.Add(Me.txth)
        Me.GroupBox4.Controls.Add(Me.txtP3)
        Me.GroupBox4.Controls.Add(Me.txtP1)
        Me.GroupBox4.Controls.Add(Me.txtI)
        Me.GroupBox4.Controls.Add(Me.txtv)
        Me.GroupBox4.Controls.Add(Me.txtuv)
        Me.GroupBox4.Controls.Add(Me.txtAr)
        Me.GroupBox4.Controls.Add(Me.txtL0)
        Me.GroupBox4.Controls.Add(Me.txtht)
        Me.GroupBox4.Controls.Add(Me.txtP2)
        Me.GroupBox4.Controls.Add(Me.txtN)
        Me.GroupBox4.Controls.Add(Me.txtS)
        Me.GroupBox4.Controls.Add(Me.cmbAh)
        Me.GroupBox4.Controls.Add(Label28)
        Me.GroupBox4.Controls.Add(Label27)
        Me.GroupBox4.Controls.Add(Label26)
        Me.GroupBox4.Controls.Add(Label34)
        Me.GroupBox4.Controls.Add(Label33)
        Me.GroupBox4.Controls.Add(Label25)
        Me.GroupBox4.Controls.Add(Label32)
        Me.GroupBox4.Controls.Add(Label31)
        Me.GroupBox4.Controls.Add(Label62)
        Me.GroupBox4.Controls.Add(Label24)
        Me.GroupBox4.Controls.Add(Label30)
        Me.GroupBox4.Controls.Add(Label29)
        Me.GroupBox4.Controls.Add(Tani_P2)
        Me.GroupBox4.Controls.Add(Label14)
        Me.GroupBox4.Controls.Add(Label12)
        Me.GroupBox4.Controls.Add(Label10)
        Me.GroupBox4.Controls.Add(Label22)
        Me.GroupBox4.Controls.Add(Label16)
        Me.GroupBox4.Controls.Add(Label15)
        Me.GroupBox4.Controls.Add(Label13)
        Me.GroupBox4.Controls.Add(Label1)
        Me.GroupBox4.Controls.Add(Label9)
        Me.GroupBox4.Controls.Add(Label20)
        Me.GroupBox4.Controls.Add(Label18)
        Me.GroupBox4.Controls.Add(Label21)
        Me.GroupBox4.Controls.Add(Label19)
        Me.GroupBox4.Controls.Add(Label17)
        Me.GroupBox4.Controls.Add(Label11)
        Me.GroupBox4.Controls.Add(Label7)
        Me.GroupBox4.Location = New System.Drawing.Point(335, 355)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(648, 254)
        Me.GroupBox4.TabIndex = 5
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "■設計条件"
        '
        'txtη
        '
        Me.txtη.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtη.InputValueRegulation = DoubleEndlessMethodCarrierSakudou.TextBox_Cust.Inputregulation_Type.IntNumberPlus
        Me.txtη.Location = New System.Drawing.Point(551, 224)
        Me.txtη.MaxLength = 3
        Me.txtη.Name = "txtη"
        Me.txtη.Size = New System.Drawing.Size(68, 19)
        Me.txtη.TabIndex = 15
        Me.txtη.Tag = "駆動装置の効率 η"
        Me.txtη.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtAh
        '
        Me.txtAh.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtAh.InputValueRegulation = DoubleEndlessMethodCarrierSakudou.TextBox_Cust.Inputregulation_Type.RealNumberPlus
        Me.txtAh.Location = New System.Drawing.Point(551, 169)
        Me.txtAh.MaxLength = 5
        Me.txtAh.Name = "txtAh"
        Me.txtAh.Size = New System.Drawing.Size(68, 19)
        Me.txtAh.TabIndex = 11
        Me.txtAh.Tag = "キャレージ受風面積 Ah"
        Me.txtAh.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtt
        '
        Me.txtt.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtt.InputValueRegulation = DoubleEndlessMethodCarrierSakudou.TextBox_Cust.Inputregulation_Type.IntNumber
        Me.txtt.Location = New System.Drawing.Point(549, 139)
        Me.txtt.MaxLength = 6
        Me.txtt.Name = "txtt"
        Me.txtt.Size = New System.Drawing.Size(68, 19)
        Me.txtt.TabIndex = 9
        Me.txtt.Tag = "補正温度差 t"
        Me.txtt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txth
        '
        Me.txth.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txth.InputValueRegulation = DoubleEndlessMethodCarrierSakudou.TextBox_Cust.Inputregulation_Type.RealNumberPlus
        Me.txth.Location = New System.Drawing.Point(549, 106)
        Me.txth.MaxLength = 6
        Me.txth.Name = "txth"
        Me.txth.Size = New System.Drawing.Size(68, 19)
        Me.txth.TabIndex = 7
        Me.txth.Tag = "揚程　h"
        Me.txth.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtP3
        '
        Me.txtP3.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtP3.InputValueRegulation = DoubleEndlessMethodCarrierSakudou.TextBox_Cust.Inputregulation_Type.RealNumberPlus
        Me.txtP3.Location = New System.Drawing.Point(549, 78)
        Me.txtP3.MaxLength = 3
        Me.txtP3.Name = "txtP3"
        Me.txtP3.Size = New System.Drawing.Size(68, 19)
        Me.txtP3.TabIndex = 5
        Me.txtP3.Tag = "搬器重量(ローディングブロック) P3"
        Me.txtP3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtP1
        '
        Me.txtP1.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtP1.InputValueRegulation = DoubleEndlessMethodCarrierSakudou.TextBox_Cust.Inputregulation_Type.RealNumberPlus
        Me.txtP1.Location = New System.Drawing.Point(549, 49)
        Me.txtP1.MaxLength = 4
        Me.txtP1.Name = "txtP1"
        Me.txtP1.Size = New System.Drawing.Size(68, 19)
        Me.txtP1.TabIndex = 3
        Me.txtP1.Tag = "積載重量　P１"
        Me.txtP1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtI
        '
        Me.txtI.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtI.InputValueRegulation = DoubleEndlessMethodCarrierSakudou.TextBox_Cust.Inputregulation_Type.RealNumberPlus
        Me.txtI.Location = New System.Drawing.Point(549, 15)
        Me.txtI.MaxLength = 5
        Me.txtI.Name = "txtI"
        Me.txtI.Size = New System.Drawing.Size(68, 19)
        Me.txtI.TabIndex = 1
        Me.txtI.Tag = "キャレージ減速比　I"
        Me.txtI.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtv
        '
        Me.txtv.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtv.InputValueRegulation = DoubleEndlessMethodCarrierSakudou.TextBox_Cust.Inputregulation_Type.RealNumberPlus
        Me.txtv.Location = New System.Drawing.Point(254, 224)
        Me.txtv.MaxLength = 4
        Me.txtv.Name = "txtv"
        Me.txtv.Size = New System.Drawing.Size(68, 19)
        Me.txtv.TabIndex = 14
        Me.txtv.Tag = "索道の運転速度 v"
        Me.txtv.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtuv
        '
        Me.txtuv.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtuv.InputValueRegulation = DoubleEndlessMethodCarrierSakudou.TextBox_Cust.Inputregulation_Type.RealNumberPlus
        Me.txtuv.Location = New System.Drawing.Point(254, 196)
        Me.txtuv.MaxLength = 6
        Me.txtuv.Name = "txtuv"
        Me.txtuv.Size = New System.Drawing.Size(68, 19)
        Me.txtuv.TabIndex = 12
        Me.txtuv.Tag = "吊荷の吊上速度 uv"
        Me.txtuv.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtAr
        '
        Me.txtAr.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtAr.InputValueRegulation = DoubleEndlessMethodCarrierSakudou.TextBox_Cust.Inputregulation_Type.RealNumberPlus
        Me.txtAr.Location = New System.Drawing.Point(254, 173)
        Me.txtAr.MaxLength = 4
        Me.txtAr.Name = "txtAr"
        Me.txtAr.Size = New System.Drawing.Size(68, 19)
        Me.txtAr.TabIndex = 10
        Me.txtAr.Tag = "ローディングブロック受風面積 Ar"
        Me.txtAr.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtL0
        '
        Me.txtL0.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtL0.InputValueRegulation = DoubleEndlessMethodCarrierSakudou.TextBox_Cust.Inputregulation_Type.RealNumberPlus
        Me.txtL0.Location = New System.Drawing.Point(254, 139)
        Me.txtL0.MaxLength = 5
        Me.txtL0.Name = "txtL0"
        Me.txtL0.Size = New System.Drawing.Size(68, 19)
        Me.txtL0.TabIndex = 8
        Me.txtL0.Tag = "積荷による支持点変位置 Lo"
        Me.txtL0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtht
        '
        Me.txtht.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtht.InputValueRegulation = DoubleEndlessMethodCarrierSakudou.TextBox_Cust.Inputregulation_Type.RealNumber
        Me.txtht.Location = New System.Drawing.Point(254, 109)
        Me.txtht.MaxLength = 7
        Me.txtht.Name = "txtht"
        Me.txtht.Size = New System.Drawing.Size(68, 19)
        Me.txtht.TabIndex = 6
        Me.txtht.Tag = "張力補正高低差　ht"
        Me.txtht.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtP2
        '
        Me.txtP2.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtP2.InputValueRegulation = DoubleEndlessMethodCarrierSakudou.TextBox_Cust.Inputregulation_Type.RealNumberPlus
        Me.txtP2.Location = New System.Drawing.Point(254, 78)
        Me.txtP2.MaxLength = 4
        Me.txtP2.Name = "txtP2"
        Me.txtP2.Size = New System.Drawing.Size(68, 19)
        Me.txtP2.TabIndex = 4
        Me.txtP2.Tag = "搬器重量(キャレージ)　P2"
        Me.txtP2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtN
        '
        Me.txtN.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtN.InputValueRegulation = DoubleEndlessMethodCarrierSakudou.TextBox_Cust.Inputregulation_Type.IntNumberPlus
        Me.txtN.Location = New System.Drawing.Point(254, 49)
        Me.txtN.MaxLength = 1
        Me.txtN.Name = "txtN"
        Me.txtN.Size = New System.Drawing.Size(68, 19)
        Me.txtN.TabIndex = 2
        Me.txtN.Tag = "巻上索吊り上げ本数 N"
        Me.txtN.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtS
        '
        Me.txtS.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtS.InputValueRegulation = DoubleEndlessMethodCarrierSakudou.TextBox_Cust.Inputregulation_Type.RealNumberPlus
        Me.txtS.Location = New System.Drawing.Point(254, 15)
        Me.txtS.MaxLength = 5
        Me.txtS.Name = "txtS"
        Me.txtS.Size = New System.Drawing.Size(68, 19)
        Me.txtS.TabIndex = 0
        Me.txtS.Tag = "中央垂下比　S"
        Me.txtS.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'cmbAh
        '
        Me.cmbAh.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbAh.FormattingEnabled = True
        Me.cmbAh.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbAh.Location = New System.Drawing.Point(474, 196)
        Me.cmbAh.Name = "cmbAh"
        Me.cmbAh.Size = New System.Drawing.Size(163, 20)
        Me.cmbAh.TabIndex = 13
        Me.cmbAh.Tag = "キャレージの方向"
        '
        'TableLayoutPanel6
        '
        Me.TableLayoutPanel6.BackColor = System.Drawing.SystemColors.Control
        Me.TableLayoutPanel6.ColumnCount = 4
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 67.0!))
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 67.0!))
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 67.0!))
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel6.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel6.Name = "TableLayoutPanel6"
        Me.TableLayoutPanel6.RowCount = 1
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel6.Size = New System.Drawing.Size(200, 100)
        Me.TableLayoutPanel6.TabIndex = 0
        '
        'msp
        '
        Me.msp.AutoSize = False
        Me.msp.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.msp.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.msp.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ファイルFToolStripMenuItem, Me.編集EToolStripMenuItem, Me.ツールTToolStripMenuItem, Me.ヘルプHToolStripMenuItem})
        Me.msp.Location = New System.Drawing.Point(0, 0)
        Me.msp.Name = "msp"
        Me.msp.Padding = New System.Windows.Forms.Padding(6, 1, 0, 2)
        Me.msp.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.msp.Size = New System.Drawing.Size(990, 20)
        Me.msp.TabIndex = 6
        Me.msp.Text = "MenuStrip1"
        '
        'ファイルFToolStripMenuItem
        '
        Me.ファイルFToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmCalc, Me.ToolStripSeparator7, Me.tsmExit})
        Me.ファイルFToolStripMenuItem.Name = "ファイルFToolStripMenuItem"
        Me.ファイルFToolStripMenuItem.Size = New System.Drawing.Size(66, 17)
        Me.ファイルFToolStripMenuItem.Text = "ファイル(&F)"
        '
        'tsmCalc
        '
        Me.tsmCalc.Name = "tsmCalc"
        Me.tsmCalc.Size = New System.Drawing.Size(118, 22)
        Me.tsmCalc.Tag = "2"
        Me.tsmCalc.Text = "計算開始"
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(115, 6)
        '
        'tsmExit
        '
        Me.tsmExit.Name = "tsmExit"
        Me.tsmExit.Size = New System.Drawing.Size(118, 22)
        Me.tsmExit.Tag = "3"
        Me.tsmExit.Text = "終了(&X)"
        '
        '編集EToolStripMenuItem
        '
        Me.編集EToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmAllInputClear, Me.toolStripSeparator3, Me.tsmStrCut, Me.tsmStrCopy, Me.tsmStrPaste})
        Me.編集EToolStripMenuItem.Name = "編集EToolStripMenuItem"
        Me.編集EToolStripMenuItem.Size = New System.Drawing.Size(56, 17)
        Me.編集EToolStripMenuItem.Text = "編集(&E)"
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
        Me.tsmStrCut.Image = CType(resources.GetObject("tsmStrCut.Image"), System.Drawing.Image)
        Me.tsmStrCut.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsmStrCut.Name = "tsmStrCut"
        Me.tsmStrCut.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.X), System.Windows.Forms.Keys)
        Me.tsmStrCut.Size = New System.Drawing.Size(170, 22)
        Me.tsmStrCut.Text = "切り取り(&T)"
        '
        'tsmStrCopy
        '
        Me.tsmStrCopy.Image = CType(resources.GetObject("tsmStrCopy.Image"), System.Drawing.Image)
        Me.tsmStrCopy.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsmStrCopy.Name = "tsmStrCopy"
        Me.tsmStrCopy.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.C), System.Windows.Forms.Keys)
        Me.tsmStrCopy.Size = New System.Drawing.Size(170, 22)
        Me.tsmStrCopy.Text = "コピー(&C)"
        '
        'tsmStrPaste
        '
        Me.tsmStrPaste.Image = CType(resources.GetObject("tsmStrPaste.Image"), System.Drawing.Image)
        Me.tsmStrPaste.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsmStrPaste.Name = "tsmStrPaste"
        Me.tsmStrPaste.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.V), System.Windows.Forms.Keys)
        Me.tsmStrPaste.Size = New System.Drawing.Size(170, 22)
        Me.tsmStrPaste.Text = "貼り付け(&P)"
        '
        'ツールTToolStripMenuItem
        '
        Me.ツールTToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmTaniTrans, Me.ToolStripSeparator1, Me.tsmTaniTransCalc, Me.ToolStripSeparator6, Me.tsmWireMainte, Me.ToolStripSeparator2, Me.tsmSaveSetting, Me.tsmAutoSaveSetting})
        Me.ツールTToolStripMenuItem.Name = "ツールTToolStripMenuItem"
        Me.ツールTToolStripMenuItem.Size = New System.Drawing.Size(61, 17)
        Me.ツールTToolStripMenuItem.Text = "ツール(&T)"
        '
        'tsmTaniTrans
        '
        Me.tsmTaniTrans.Name = "tsmTaniTrans"
        Me.tsmTaniTrans.Size = New System.Drawing.Size(214, 22)
        Me.tsmTaniTrans.Text = "[kgf] ⇒ [kN]"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(211, 6)
        '
        'tsmTaniTransCalc
        '
        Me.tsmTaniTransCalc.Name = "tsmTaniTransCalc"
        Me.tsmTaniTransCalc.Size = New System.Drawing.Size(214, 22)
        Me.tsmTaniTransCalc.Text = "単位変換電卓"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(211, 6)
        '
        'tsmWireMainte
        '
        Me.tsmWireMainte.Name = "tsmWireMainte"
        Me.tsmWireMainte.Size = New System.Drawing.Size(214, 22)
        Me.tsmWireMainte.Text = "ワイヤ・ロープデータメンテナンス"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(211, 6)
        '
        'tsmSaveSetting
        '
        Me.tsmSaveSetting.Name = "tsmSaveSetting"
        Me.tsmSaveSetting.Size = New System.Drawing.Size(214, 22)
        Me.tsmSaveSetting.Text = "設定の保存"
        '
        'tsmAutoSaveSetting
        '
        Me.tsmAutoSaveSetting.CheckOnClick = True
        Me.tsmAutoSaveSetting.Name = "tsmAutoSaveSetting"
        Me.tsmAutoSaveSetting.Size = New System.Drawing.Size(214, 22)
        Me.tsmAutoSaveSetting.Text = "設定の自動保存"
        '
        'ヘルプHToolStripMenuItem
        '
        Me.ヘルプHToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmWireSankou, Me.toolStripSeparator5, Me.tsmVersion})
        Me.ヘルプHToolStripMenuItem.Name = "ヘルプHToolStripMenuItem"
        Me.ヘルプHToolStripMenuItem.Size = New System.Drawing.Size(62, 17)
        Me.ヘルプHToolStripMenuItem.Text = "ヘルプ(&H)"
        '
        'tsmWireSankou
        '
        Me.tsmWireSankou.Enabled = False
        Me.tsmWireSankou.Name = "tsmWireSankou"
        Me.tsmWireSankou.Size = New System.Drawing.Size(184, 22)
        Me.tsmWireSankou.Text = "ワイヤロープの弾性係数"
        Me.tsmWireSankou.Visible = False
        '
        'toolStripSeparator5
        '
        Me.toolStripSeparator5.Name = "toolStripSeparator5"
        Me.toolStripSeparator5.Size = New System.Drawing.Size(181, 6)
        Me.toolStripSeparator5.Visible = False
        '
        'tsmVersion
        '
        Me.tsmVersion.Name = "tsmVersion"
        Me.tsmVersion.Size = New System.Drawing.Size(184, 22)
        Me.tsmVersion.Text = "バージョン情報(&A)..."
        '
        'grpTani
        '
        Me.grpTani.Controls.Add(Me.rdoKn)
        Me.grpTani.Controls.Add(Me.rdoKgf)
        Me.grpTani.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.grpTani.Location = New System.Drawing.Point(336, 29)
        Me.grpTani.Name = "grpTani"
        Me.grpTani.Size = New System.Drawing.Size(375, 35)
        Me.grpTani.TabIndex = 100
        Me.grpTani.TabStop = False
        Me.grpTani.Text = "入力単位の切替"
        '
        'rdoKn
        '
        Me.rdoKn.AutoSize = True
        Me.rdoKn.ForeColor = System.Drawing.Color.Blue
        Me.rdoKn.Location = New System.Drawing.Point(31, 13)
        Me.rdoKn.Name = "rdoKn"
        Me.rdoKn.Size = New System.Drawing.Size(113, 16)
        Me.rdoKn.TabIndex = 1
        Me.rdoKn.Text = "SI単位系 [ kN ]"
        Me.rdoKn.UseVisualStyleBackColor = True
        '
        'rdoKgf
        '
        Me.rdoKgf.AutoSize = True
        Me.rdoKgf.ForeColor = System.Drawing.Color.Blue
        Me.rdoKgf.Location = New System.Drawing.Point(228, 13)
        Me.rdoKgf.Name = "rdoKgf"
        Me.rdoKgf.Size = New System.Drawing.Size(125, 16)
        Me.rdoKgf.TabIndex = 0
        Me.rdoKgf.Text = "CGS単位系 [ kgf ]"
        Me.rdoKgf.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button1.Location = New System.Drawing.Point(379, 626)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(101, 26)
        Me.Button1.TabIndex = 2
        Me.Button1.TabStop = False
        Me.Button1.Text = "デバックデータ"
        Me.Button1.UseVisualStyleBackColor = True
        Me.Button1.Visible = False
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.txtSakudoumei)
        Me.GroupBox5.Controls.Add(Label23)
        Me.GroupBox5.Location = New System.Drawing.Point(12, 28)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(317, 36)
        Me.GroupBox5.TabIndex = 0
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "索道名"
        '
        'txtSakudoumei
        '
        Me.txtSakudoumei.Location = New System.Drawing.Point(78, 13)
        Me.txtSakudoumei.MaxLength = 20
        Me.txtSakudoumei.Name = "txtSakudoumei"
        Me.txtSakudoumei.Size = New System.Drawing.Size(216, 19)
        Me.txtSakudoumei.TabIndex = 0
        Me.txtSakudoumei.Tag = "索道名"
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.NiageAnzen)
        Me.GroupBox6.Controls.Add(Me.MakiageAnzen)
        Me.GroupBox6.Controls.Add(Me.OukouAnzen)
        Me.GroupBox6.Controls.Add(Me.SyusakuAnzen)
        Me.GroupBox6.Controls.Add(Label61)
        Me.GroupBox6.Controls.Add(Label60)
        Me.GroupBox6.Controls.Add(Label59)
        Me.GroupBox6.Controls.Add(Label58)
        Me.GroupBox6.Location = New System.Drawing.Point(719, 210)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(261, 139)
        Me.GroupBox6.TabIndex = 4
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "安全率"
        '
        'NiageAnzen
        '
        Me.NiageAnzen.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.NiageAnzen.InputValueRegulation = DoubleEndlessMethodCarrierSakudou.TextBox_Cust.Inputregulation_Type.RealNumberPlus
        Me.NiageAnzen.Location = New System.Drawing.Point(164, 104)
        Me.NiageAnzen.MaxLength = 4
        Me.NiageAnzen.Name = "NiageAnzen"
        Me.NiageAnzen.Size = New System.Drawing.Size(68, 19)
        Me.NiageAnzen.TabIndex = 3
        Me.NiageAnzen.Tag = "巻上索(荷上げ)の安全率"
        Me.NiageAnzen.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'MakiageAnzen
        '
        Me.MakiageAnzen.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.MakiageAnzen.InputValueRegulation = DoubleEndlessMethodCarrierSakudou.TextBox_Cust.Inputregulation_Type.RealNumberPlus
        Me.MakiageAnzen.Location = New System.Drawing.Point(165, 77)
        Me.MakiageAnzen.MaxLength = 4
        Me.MakiageAnzen.Name = "MakiageAnzen"
        Me.MakiageAnzen.Size = New System.Drawing.Size(68, 19)
        Me.MakiageAnzen.TabIndex = 2
        Me.MakiageAnzen.Tag = "巻上エンドレス索の安全率"
        Me.MakiageAnzen.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'OukouAnzen
        '
        Me.OukouAnzen.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.OukouAnzen.InputValueRegulation = DoubleEndlessMethodCarrierSakudou.TextBox_Cust.Inputregulation_Type.RealNumberPlus
        Me.OukouAnzen.Location = New System.Drawing.Point(165, 50)
        Me.OukouAnzen.MaxLength = 4
        Me.OukouAnzen.Name = "OukouAnzen"
        Me.OukouAnzen.Size = New System.Drawing.Size(68, 19)
        Me.OukouAnzen.TabIndex = 1
        Me.OukouAnzen.Tag = "横行エンドレス索の安全率"
        Me.OukouAnzen.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'SyusakuAnzen
        '
        Me.SyusakuAnzen.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.SyusakuAnzen.InputValueRegulation = DoubleEndlessMethodCarrierSakudou.TextBox_Cust.Inputregulation_Type.RealNumberPlus
        Me.SyusakuAnzen.Location = New System.Drawing.Point(165, 23)
        Me.SyusakuAnzen.MaxLength = 4
        Me.SyusakuAnzen.Name = "SyusakuAnzen"
        Me.SyusakuAnzen.Size = New System.Drawing.Size(68, 19)
        Me.SyusakuAnzen.TabIndex = 0
        Me.SyusakuAnzen.Tag = "主索の安全率"
        Me.SyusakuAnzen.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'DataGridView_Cust4
        '
        Me.DataGridView_Cust4.AllowUserToAddRows = False
        Me.DataGridView_Cust4.AllowUserToDeleteRows = False
        Me.DataGridView_Cust4.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView_Cust4.ColumnHeadersVisible = False
        Me.DataGridView_Cust4.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn12})
        Me.DataGridView_Cust4.Location = New System.Drawing.Point(12, 253)
        Me.DataGridView_Cust4.Name = "DataGridView_Cust4"
        Me.DataGridView_Cust4.ReadOnly = True
        Me.DataGridView_Cust4.RowHeadersVisible = False
        Me.DataGridView_Cust4.RowTemplate.Height = 21
        Me.DataGridView_Cust4.Size = New System.Drawing.Size(267, 17)
        Me.DataGridView_Cust4.TabIndex = 4
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.HeaderText = "Column8"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.ReadOnly = True
        Me.DataGridViewTextBoxColumn9.Width = 67
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.HeaderText = "Column9"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.ReadOnly = True
        Me.DataGridViewTextBoxColumn10.Width = 67
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.HeaderText = "Column10"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.ReadOnly = True
        Me.DataGridViewTextBoxColumn11.Width = 67
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn12.HeaderText = "Column11"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.ReadOnly = True
        '
        'FrmWireSakuRikakuJoken
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(990, 663)
        Me.Controls.Add(Me.GroupBox6)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.grpTani)
        Me.Controls.Add(Me.msp)
        Me.Controls.Add(Me.gpbCalc)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.gpbMessage)
        Me.Controls.Add(Me.GroupBox1)
        Me.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "FrmWireSakuRikakuJoken"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ダブルエンドレス方式キャリア索道設計計算+支柱(ワイヤ及び離隔検討入力)"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.gpbMessage.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.TableLayoutPanel7.ResumeLayout(False)
        Me.TableLayoutPanel7.PerformLayout()
        CType(Me.DataGridView_Ni, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel5.ResumeLayout(False)
        Me.TableLayoutPanel5.PerformLayout()
        CType(Me.DataGridView_Maki, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel3.ResumeLayout(False)
        Me.TableLayoutPanel3.PerformLayout()
        Me.TableLayoutPanel4.ResumeLayout(False)
        Me.TableLayoutPanel4.PerformLayout()
        CType(Me.DataGridView_Yoko, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView_Syu, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbCalc.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.msp.ResumeLayout(False)
        Me.msp.PerformLayout()
        Me.grpTani.ResumeLayout(False)
        Me.grpTani.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        CType(Me.DataGridView_Cust4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
