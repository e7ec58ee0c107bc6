<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmZensakuKekkaOK
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Label2 As System.Windows.Forms.Label
        Dim Label3 As System.Windows.Forms.Label
        Dim Label8 As System.Windows.Forms.Label
        Dim Label11 As System.Windows.Forms.Label
        Dim Label14 As System.Windows.Forms.Label
        Dim Label17 As System.Windows.Forms.Label
        Dim Label20 As System.Windows.Forms.Label
        Dim Label23 As System.Windows.Forms.Label
        Dim Label26 As System.Windows.Forms.Label
        Dim Label29 As System.Windows.Forms.Label
        Dim Label30 As System.Windows.Forms.Label
        Dim Label35 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmZensakuKekkaOK))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Ts = New System.Windows.Forms.Label()
        Me.T_Ts = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.lblOukouAnzen = New System.Windows.Forms.Label()
        Me.Tsmax = New System.Windows.Forms.Label()
        Me.sf3 = New System.Windows.Forms.Label()
        Me.T_Tsmax = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Th = New System.Windows.Forms.Label()
        Me.T_Th = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.lblMakiageAnzen = New System.Windows.Forms.Label()
        Me.Thmax = New System.Windows.Forms.Label()
        Me.T_Thmax = New System.Windows.Forms.Label()
        Me.sf4 = New System.Windows.Forms.Label()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.Tn = New System.Windows.Forms.Label()
        Me.T_Tn = New System.Windows.Forms.Label()
        Me.Tnmax = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.lblNiageAnzen = New System.Windows.Forms.Label()
        Me.sf5 = New System.Windows.Forms.Label()
        Me.T_Tnmax = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.T1 = New System.Windows.Forms.Label()
        Me.T_T1 = New System.Windows.Forms.Label()
        Me.T_T1max = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.lblSyuAnzen = New System.Windows.Forms.Label()
        Me.sf2 = New System.Windows.Forms.Label()
        Me.T1Max = New System.Windows.Forms.Label()
        Me.btnPre = New System.Windows.Forms.Button()
        Me.btnMenu = New System.Windows.Forms.Button()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.DataGridView_Cust1 = New DoubleEndlessMethodCarrierSakudou.DataGridView_Cust()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.btnTouroku = New System.Windows.Forms.Button()
        Me.btnPrint = New System.Windows.Forms.Button()
        Me.grpTani = New System.Windows.Forms.GroupBox()
        Me.rdoKn = New System.Windows.Forms.RadioButton()
        Me.rdoKgf = New System.Windows.Forms.RadioButton()
        Label2 = New System.Windows.Forms.Label()
        Label3 = New System.Windows.Forms.Label()
        Label8 = New System.Windows.Forms.Label()
        Label11 = New System.Windows.Forms.Label()
        Label14 = New System.Windows.Forms.Label()
        Label17 = New System.Windows.Forms.Label()
        Label20 = New System.Windows.Forms.Label()
        Label23 = New System.Windows.Forms.Label()
        Label26 = New System.Windows.Forms.Label()
        Label29 = New System.Windows.Forms.Label()
        Label30 = New System.Windows.Forms.Label()
        Label35 = New System.Windows.Forms.Label()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        CType(Me.DataGridView_Cust1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox7.SuspendLayout()
        Me.grpTani.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label2
        '
        Label2.AutoSize = True
        Label2.Location = New System.Drawing.Point(58, 15)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(119, 12)
        Label2.TabIndex = 0
        Label2.Text = "最大張力 (Tsmax) = "
        '
        'Label3
        '
        Label3.AutoSize = True
        Label3.Location = New System.Drawing.Point(364, 15)
        Label3.Name = "Label3"
        Label3.Size = New System.Drawing.Size(113, 12)
        Label3.TabIndex = 0
        Label3.Text = "索切断荷重 (Ts) = "
        '
        'Label8
        '
        Label8.AutoSize = True
        Label8.Location = New System.Drawing.Point(87, 37)
        Label8.Name = "Label8"
        Label8.Size = New System.Drawing.Size(131, 12)
        Label8.TabIndex = 0
        Label8.Text = "∴Ts/Tsmax( = sf2 ) ="
        '
        'Label11
        '
        Label11.AutoSize = True
        Label11.Location = New System.Drawing.Point(58, 15)
        Label11.Name = "Label11"
        Label11.Size = New System.Drawing.Size(119, 12)
        Label11.TabIndex = 0
        Label11.Text = "最大張力 (Tomax) = "
        '
        'Label14
        '
        Label14.AutoSize = True
        Label14.Location = New System.Drawing.Point(364, 15)
        Label14.Name = "Label14"
        Label14.Size = New System.Drawing.Size(113, 12)
        Label14.TabIndex = 0
        Label14.Text = "索切断荷重 (To) = "
        '
        'Label17
        '
        Label17.AutoSize = True
        Label17.Location = New System.Drawing.Point(87, 39)
        Label17.Name = "Label17"
        Label17.Size = New System.Drawing.Size(131, 12)
        Label17.TabIndex = 0
        Label17.Text = "∴To/Tomax( = sf3 ) ="
        '
        'Label20
        '
        Label20.AutoSize = True
        Label20.Location = New System.Drawing.Point(58, 15)
        Label20.Name = "Label20"
        Label20.Size = New System.Drawing.Size(119, 12)
        Label20.TabIndex = 0
        Label20.Text = "最大張力 (Tmmax) = "
        '
        'Label23
        '
        Label23.AutoSize = True
        Label23.Location = New System.Drawing.Point(364, 15)
        Label23.Name = "Label23"
        Label23.Size = New System.Drawing.Size(113, 12)
        Label23.TabIndex = 0
        Label23.Text = "索切断荷重 (Tm) = "
        '
        'Label26
        '
        Label26.AutoSize = True
        Label26.Location = New System.Drawing.Point(87, 40)
        Label26.Name = "Label26"
        Label26.Size = New System.Drawing.Size(131, 12)
        Label26.TabIndex = 0
        Label26.Text = "∴Tm/Tmmax( = sf4 ) ="
        '
        'Label29
        '
        Label29.AutoSize = True
        Label29.Location = New System.Drawing.Point(87, 38)
        Label29.Name = "Label29"
        Label29.Size = New System.Drawing.Size(131, 12)
        Label29.TabIndex = 0
        Label29.Text = "∴Tn/Tnmax( = sf5 ) ="
        '
        'Label30
        '
        Label30.AutoSize = True
        Label30.Location = New System.Drawing.Point(364, 15)
        Label30.Name = "Label30"
        Label30.Size = New System.Drawing.Size(113, 12)
        Label30.TabIndex = 0
        Label30.Text = "索切断荷重 (Tn) = "
        '
        'Label35
        '
        Label35.AutoSize = True
        Label35.Location = New System.Drawing.Point(58, 15)
        Label35.Name = "Label35"
        Label35.Size = New System.Drawing.Size(119, 12)
        Label35.TabIndex = 0
        Label35.Text = "最大張力 (Tnmax) = "
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Ts)
        Me.GroupBox2.Controls.Add(Me.T_Ts)
        Me.GroupBox2.Controls.Add(Label11)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.lblOukouAnzen)
        Me.GroupBox2.Controls.Add(Me.Tsmax)
        Me.GroupBox2.Controls.Add(Me.sf3)
        Me.GroupBox2.Controls.Add(Me.T_Tsmax)
        Me.GroupBox2.Controls.Add(Label14)
        Me.GroupBox2.Controls.Add(Label17)
        Me.GroupBox2.Location = New System.Drawing.Point(17, 81)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(661, 57)
        Me.GroupBox2.TabIndex = 0
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "【横行エンドレス索】"
        '
        'Ts
        '
        Me.Ts.AutoSize = True
        Me.Ts.Location = New System.Drawing.Point(483, 15)
        Me.Ts.Name = "Ts"
        Me.Ts.Size = New System.Drawing.Size(47, 12)
        Me.Ts.TabIndex = 0
        Me.Ts.Text = "@@@@@@@"
        '
        'T_Ts
        '
        Me.T_Ts.AutoSize = True
        Me.T_Ts.Location = New System.Drawing.Point(550, 15)
        Me.T_Ts.Name = "T_Ts"
        Me.T_Ts.Size = New System.Drawing.Size(17, 12)
        Me.T_Ts.TabIndex = 0
        Me.T_Ts.Text = "kN"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(364, 39)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(41, 12)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "～ OK "
        '
        'lblOukouAnzen
        '
        Me.lblOukouAnzen.AutoSize = True
        Me.lblOukouAnzen.Location = New System.Drawing.Point(270, 39)
        Me.lblOukouAnzen.Name = "lblOukouAnzen"
        Me.lblOukouAnzen.Size = New System.Drawing.Size(17, 12)
        Me.lblOukouAnzen.TabIndex = 0
        Me.lblOukouAnzen.Text = "≧"
        '
        'Tsmax
        '
        Me.Tsmax.AutoSize = True
        Me.Tsmax.Location = New System.Drawing.Point(177, 15)
        Me.Tsmax.Name = "Tsmax"
        Me.Tsmax.Size = New System.Drawing.Size(47, 12)
        Me.Tsmax.TabIndex = 0
        Me.Tsmax.Text = "@@@@@@@"
        '
        'sf3
        '
        Me.sf3.AutoSize = True
        Me.sf3.Location = New System.Drawing.Point(215, 39)
        Me.sf3.Name = "sf3"
        Me.sf3.Size = New System.Drawing.Size(47, 12)
        Me.sf3.TabIndex = 0
        Me.sf3.Text = "@@@@@@@"
        '
        'T_Tsmax
        '
        Me.T_Tsmax.AutoSize = True
        Me.T_Tsmax.Location = New System.Drawing.Point(244, 15)
        Me.T_Tsmax.Name = "T_Tsmax"
        Me.T_Tsmax.Size = New System.Drawing.Size(29, 12)
        Me.T_Tsmax.TabIndex = 0
        Me.T_Tsmax.Text = "[kN]"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Th)
        Me.GroupBox3.Controls.Add(Me.T_Th)
        Me.GroupBox3.Controls.Add(Label20)
        Me.GroupBox3.Controls.Add(Me.Label5)
        Me.GroupBox3.Controls.Add(Me.lblMakiageAnzen)
        Me.GroupBox3.Controls.Add(Me.Thmax)
        Me.GroupBox3.Controls.Add(Me.T_Thmax)
        Me.GroupBox3.Controls.Add(Me.sf4)
        Me.GroupBox3.Controls.Add(Label23)
        Me.GroupBox3.Controls.Add(Label26)
        Me.GroupBox3.Location = New System.Drawing.Point(17, 144)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(661, 57)
        Me.GroupBox3.TabIndex = 0
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "【巻上エンドレス索】"
        '
        'Th
        '
        Me.Th.AutoSize = True
        Me.Th.Location = New System.Drawing.Point(483, 15)
        Me.Th.Name = "Th"
        Me.Th.Size = New System.Drawing.Size(47, 12)
        Me.Th.TabIndex = 0
        Me.Th.Text = "@@@@@@@"
        '
        'T_Th
        '
        Me.T_Th.AutoSize = True
        Me.T_Th.Location = New System.Drawing.Point(550, 15)
        Me.T_Th.Name = "T_Th"
        Me.T_Th.Size = New System.Drawing.Size(17, 12)
        Me.T_Th.TabIndex = 0
        Me.T_Th.Text = "kN"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(364, 40)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(41, 12)
        Me.Label5.TabIndex = 0
        Me.Label5.Text = "～ OK "
        '
        'lblMakiageAnzen
        '
        Me.lblMakiageAnzen.AutoSize = True
        Me.lblMakiageAnzen.Location = New System.Drawing.Point(270, 40)
        Me.lblMakiageAnzen.Name = "lblMakiageAnzen"
        Me.lblMakiageAnzen.Size = New System.Drawing.Size(17, 12)
        Me.lblMakiageAnzen.TabIndex = 0
        Me.lblMakiageAnzen.Text = "≧"
        '
        'Thmax
        '
        Me.Thmax.AutoSize = True
        Me.Thmax.Location = New System.Drawing.Point(177, 15)
        Me.Thmax.Name = "Thmax"
        Me.Thmax.Size = New System.Drawing.Size(47, 12)
        Me.Thmax.TabIndex = 0
        Me.Thmax.Text = "@@@@@@@"
        '
        'T_Thmax
        '
        Me.T_Thmax.AutoSize = True
        Me.T_Thmax.Location = New System.Drawing.Point(244, 15)
        Me.T_Thmax.Name = "T_Thmax"
        Me.T_Thmax.Size = New System.Drawing.Size(29, 12)
        Me.T_Thmax.TabIndex = 0
        Me.T_Thmax.Text = "[kN]"
        '
        'sf4
        '
        Me.sf4.AutoSize = True
        Me.sf4.Location = New System.Drawing.Point(215, 40)
        Me.sf4.Name = "sf4"
        Me.sf4.Size = New System.Drawing.Size(47, 12)
        Me.sf4.TabIndex = 0
        Me.sf4.Text = "@@@@@@@"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Tn)
        Me.GroupBox4.Controls.Add(Me.T_Tn)
        Me.GroupBox4.Controls.Add(Me.Tnmax)
        Me.GroupBox4.Controls.Add(Me.Label19)
        Me.GroupBox4.Controls.Add(Me.lblNiageAnzen)
        Me.GroupBox4.Controls.Add(Label29)
        Me.GroupBox4.Controls.Add(Label35)
        Me.GroupBox4.Controls.Add(Label30)
        Me.GroupBox4.Controls.Add(Me.sf5)
        Me.GroupBox4.Controls.Add(Me.T_Tnmax)
        Me.GroupBox4.Location = New System.Drawing.Point(17, 207)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(661, 57)
        Me.GroupBox4.TabIndex = 0
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "【巻上索(荷上索)】"
        '
        'Tn
        '
        Me.Tn.AutoSize = True
        Me.Tn.Location = New System.Drawing.Point(483, 15)
        Me.Tn.Name = "Tn"
        Me.Tn.Size = New System.Drawing.Size(47, 12)
        Me.Tn.TabIndex = 0
        Me.Tn.Text = "@@@@@@@"
        '
        'T_Tn
        '
        Me.T_Tn.AutoSize = True
        Me.T_Tn.Location = New System.Drawing.Point(550, 15)
        Me.T_Tn.Name = "T_Tn"
        Me.T_Tn.Size = New System.Drawing.Size(17, 12)
        Me.T_Tn.TabIndex = 0
        Me.T_Tn.Text = "kN"
        '
        'Tnmax
        '
        Me.Tnmax.AutoSize = True
        Me.Tnmax.Location = New System.Drawing.Point(177, 15)
        Me.Tnmax.Name = "Tnmax"
        Me.Tnmax.Size = New System.Drawing.Size(47, 12)
        Me.Tnmax.TabIndex = 0
        Me.Tnmax.Text = "@@@@@@@"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(364, 38)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(41, 12)
        Me.Label19.TabIndex = 0
        Me.Label19.Text = "～ OK "
        '
        'lblNiageAnzen
        '
        Me.lblNiageAnzen.AutoSize = True
        Me.lblNiageAnzen.Location = New System.Drawing.Point(270, 38)
        Me.lblNiageAnzen.Name = "lblNiageAnzen"
        Me.lblNiageAnzen.Size = New System.Drawing.Size(17, 12)
        Me.lblNiageAnzen.TabIndex = 0
        Me.lblNiageAnzen.Text = "≧"
        '
        'sf5
        '
        Me.sf5.AutoSize = True
        Me.sf5.Location = New System.Drawing.Point(221, 38)
        Me.sf5.Name = "sf5"
        Me.sf5.Size = New System.Drawing.Size(47, 12)
        Me.sf5.TabIndex = 0
        Me.sf5.Text = "@@@@@@@"
        '
        'T_Tnmax
        '
        Me.T_Tnmax.AutoSize = True
        Me.T_Tnmax.Location = New System.Drawing.Point(244, 15)
        Me.T_Tnmax.Name = "T_Tnmax"
        Me.T_Tnmax.Size = New System.Drawing.Size(29, 12)
        Me.T_Tnmax.TabIndex = 0
        Me.T_Tnmax.Text = "[kN]"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.T1)
        Me.GroupBox1.Controls.Add(Me.T_T1)
        Me.GroupBox1.Controls.Add(Me.T_T1max)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.lblSyuAnzen)
        Me.GroupBox1.Controls.Add(Me.sf2)
        Me.GroupBox1.Controls.Add(Me.T1Max)
        Me.GroupBox1.Controls.Add(Label3)
        Me.GroupBox1.Controls.Add(Label8)
        Me.GroupBox1.Controls.Add(Label2)
        Me.GroupBox1.Location = New System.Drawing.Point(17, 18)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(661, 57)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "【主索】"
        '
        'T1
        '
        Me.T1.AutoSize = True
        Me.T1.Location = New System.Drawing.Point(483, 15)
        Me.T1.Name = "T1"
        Me.T1.Size = New System.Drawing.Size(47, 12)
        Me.T1.TabIndex = 0
        Me.T1.Text = "@@@@@@@"
        '
        'T_T1
        '
        Me.T_T1.AutoSize = True
        Me.T_T1.Location = New System.Drawing.Point(550, 15)
        Me.T_T1.Name = "T_T1"
        Me.T_T1.Size = New System.Drawing.Size(17, 12)
        Me.T_T1.TabIndex = 0
        Me.T_T1.Text = "kN"
        '
        'T_T1max
        '
        Me.T_T1max.AutoSize = True
        Me.T_T1max.Location = New System.Drawing.Point(244, 15)
        Me.T_T1max.Name = "T_T1max"
        Me.T_T1max.Size = New System.Drawing.Size(29, 12)
        Me.T_T1max.TabIndex = 0
        Me.T_T1max.Text = "[kN]"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(364, 37)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(41, 12)
        Me.Label10.TabIndex = 0
        Me.Label10.Text = "～ OK "
        '
        'lblSyuAnzen
        '
        Me.lblSyuAnzen.AutoSize = True
        Me.lblSyuAnzen.Location = New System.Drawing.Point(270, 37)
        Me.lblSyuAnzen.Name = "lblSyuAnzen"
        Me.lblSyuAnzen.Size = New System.Drawing.Size(23, 12)
        Me.lblSyuAnzen.TabIndex = 0
        Me.lblSyuAnzen.Text = "≧ "
        Me.lblSyuAnzen.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sf2
        '
        Me.sf2.AutoSize = True
        Me.sf2.Location = New System.Drawing.Point(213, 37)
        Me.sf2.Name = "sf2"
        Me.sf2.Size = New System.Drawing.Size(53, 12)
        Me.sf2.TabIndex = 0
        Me.sf2.Text = "@@@@@@@ "
        '
        'T1Max
        '
        Me.T1Max.AutoSize = True
        Me.T1Max.Location = New System.Drawing.Point(177, 15)
        Me.T1Max.Name = "T1Max"
        Me.T1Max.Size = New System.Drawing.Size(47, 12)
        Me.T1Max.TabIndex = 0
        Me.T1Max.Text = "@@@@@@@"
        '
        'btnPre
        '
        Me.btnPre.Location = New System.Drawing.Point(238, 12)
        Me.btnPre.Name = "btnPre"
        Me.btnPre.Size = New System.Drawing.Size(109, 26)
        Me.btnPre.TabIndex = 1
        Me.btnPre.Tag = "1"
        Me.btnPre.Text = "<< 前へ"
        Me.btnPre.UseVisualStyleBackColor = True
        '
        'btnMenu
        '
        Me.btnMenu.Location = New System.Drawing.Point(353, 12)
        Me.btnMenu.Name = "btnMenu"
        Me.btnMenu.Size = New System.Drawing.Size(109, 26)
        Me.btnMenu.TabIndex = 2
        Me.btnMenu.Tag = "0"
        Me.btnMenu.Text = "メインメニューへ"
        Me.btnMenu.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(147, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.TableLayoutPanel1.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel1.ColumnCount = 7
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 96.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 96.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 96.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 96.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 96.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 96.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel1.Controls.Add(Me.Label6, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label7, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label12, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label13, 3, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label15, 4, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label16, 5, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label18, 6, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(13, 19)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(679, 27)
        Me.TableLayoutPanel1.TabIndex = 11
        '
        'Label6
        '
        Me.Label6.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(4, 7)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(90, 12)
        Me.Label6.TabIndex = 9
        Me.Label6.Text = "検討径間No"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(101, 7)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(90, 12)
        Me.Label7.TabIndex = 9
        Me.Label7.Text = "距離係数"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label12
        '
        Me.Label12.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(198, 7)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(90, 12)
        Me.Label12.TabIndex = 9
        Me.Label12.Text = "水平距離(m)"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label13
        '
        Me.Label13.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(295, 7)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(90, 12)
        Me.Label13.TabIndex = 9
        Me.Label13.Text = "無負荷弛度(m)"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label15
        '
        Me.Label15.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(392, 7)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(90, 12)
        Me.Label15.TabIndex = 9
        Me.Label15.Text = "載荷弛度(m)"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label16
        '
        Me.Label16.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(489, 7)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(90, 12)
        Me.Label16.TabIndex = 9
        Me.Label16.Text = "補正弛度(m)"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label18
        '
        Me.Label18.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(586, 7)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(89, 12)
        Me.Label18.TabIndex = 9
        Me.Label18.Text = "離隔距離(m)"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.GroupBox4)
        Me.GroupBox5.Controls.Add(Me.GroupBox3)
        Me.GroupBox5.Controls.Add(Me.GroupBox2)
        Me.GroupBox5.Controls.Add(Me.GroupBox1)
        Me.GroupBox5.Location = New System.Drawing.Point(8, 58)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(707, 276)
        Me.GroupBox5.TabIndex = 12
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "全索の強度検討結果"
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.TableLayoutPanel1)
        Me.GroupBox6.Controls.Add(Me.DataGridView_Cust1)
        Me.GroupBox6.Location = New System.Drawing.Point(8, 340)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(707, 189)
        Me.GroupBox6.TabIndex = 13
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "障害物との離隔検討結果"
        '
        'DataGridView_Cust1
        '
        Me.DataGridView_Cust1.AllowUserToAddRows = False
        Me.DataGridView_Cust1.AllowUserToDeleteRows = False
        Me.DataGridView_Cust1.AllowUserToResizeColumns = False
        Me.DataGridView_Cust1.AllowUserToResizeRows = False
        Me.DataGridView_Cust1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView_Cust1.ColumnHeadersVisible = False
        Me.DataGridView_Cust1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.Column2, Me.Column3, Me.Column4, Me.Column5, Me.Column6, Me.Column7})
        Me.DataGridView_Cust1.EnterFocus = DoubleEndlessMethodCarrierSakudou.DataGridView_Cust.EnterMode_Type.LeftRight
        Me.DataGridView_Cust1.Location = New System.Drawing.Point(13, 46)
        Me.DataGridView_Cust1.Name = "DataGridView_Cust1"
        Me.DataGridView_Cust1.ReadOnly = True
        Me.DataGridView_Cust1.RightLeftFocus = DoubleEndlessMethodCarrierSakudou.DataGridView_Cust.RightLeftMode_Type.LeftRight
        Me.DataGridView_Cust1.RowHeadersVisible = False
        Me.DataGridView_Cust1.RowTemplate.Height = 21
        Me.DataGridView_Cust1.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DataGridView_Cust1.Size = New System.Drawing.Size(679, 129)
        Me.DataGridView_Cust1.TabIndex = 10
        '
        'Column1
        '
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Column1.DefaultCellStyle = DataGridViewCellStyle1
        Me.Column1.HeaderText = "Column1"
        Me.Column1.Name = "Column1"
        Me.Column1.ReadOnly = True
        Me.Column1.Width = 96
        '
        'Column2
        '
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Column2.DefaultCellStyle = DataGridViewCellStyle2
        Me.Column2.HeaderText = "Column2"
        Me.Column2.Name = "Column2"
        Me.Column2.ReadOnly = True
        Me.Column2.Width = 97
        '
        'Column3
        '
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Column3.DefaultCellStyle = DataGridViewCellStyle3
        Me.Column3.HeaderText = "Column3"
        Me.Column3.Name = "Column3"
        Me.Column3.ReadOnly = True
        Me.Column3.Width = 97
        '
        'Column4
        '
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Column4.DefaultCellStyle = DataGridViewCellStyle4
        Me.Column4.HeaderText = "Column4"
        Me.Column4.Name = "Column4"
        Me.Column4.ReadOnly = True
        Me.Column4.Width = 97
        '
        'Column5
        '
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Column5.DefaultCellStyle = DataGridViewCellStyle5
        Me.Column5.HeaderText = "Column5"
        Me.Column5.Name = "Column5"
        Me.Column5.ReadOnly = True
        Me.Column5.Width = 97
        '
        'Column6
        '
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle6.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Column6.DefaultCellStyle = DataGridViewCellStyle6
        Me.Column6.HeaderText = "Column6"
        Me.Column6.Name = "Column6"
        Me.Column6.ReadOnly = True
        Me.Column6.Width = 97
        '
        'Column7
        '
        Me.Column7.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle7.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Column7.DefaultCellStyle = DataGridViewCellStyle7
        Me.Column7.HeaderText = "Column7"
        Me.Column7.Name = "Column7"
        Me.Column7.ReadOnly = True
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.btnTouroku)
        Me.GroupBox7.Controls.Add(Me.btnPre)
        Me.GroupBox7.Controls.Add(Me.btnPrint)
        Me.GroupBox7.Controls.Add(Me.btnMenu)
        Me.GroupBox7.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox7.Location = New System.Drawing.Point(242, 535)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(473, 44)
        Me.GroupBox7.TabIndex = 14
        Me.GroupBox7.TabStop = False
        '
        'btnTouroku
        '
        Me.btnTouroku.Location = New System.Drawing.Point(123, 12)
        Me.btnTouroku.Name = "btnTouroku"
        Me.btnTouroku.Size = New System.Drawing.Size(109, 26)
        Me.btnTouroku.TabIndex = 0
        Me.btnTouroku.Tag = "5"
        Me.btnTouroku.Text = "登録"
        Me.btnTouroku.UseVisualStyleBackColor = True
        '
        'btnPrint
        '
        Me.btnPrint.Location = New System.Drawing.Point(8, 12)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(109, 26)
        Me.btnPrint.TabIndex = 0
        Me.btnPrint.Tag = "4"
        Me.btnPrint.Text = "印刷"
        Me.btnPrint.UseVisualStyleBackColor = True
        '
        'grpTani
        '
        Me.grpTani.Controls.Add(Me.rdoKn)
        Me.grpTani.Controls.Add(Me.rdoKgf)
        Me.grpTani.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.grpTani.Location = New System.Drawing.Point(8, 8)
        Me.grpTani.Name = "grpTani"
        Me.grpTani.Size = New System.Drawing.Size(375, 35)
        Me.grpTani.TabIndex = 37
        Me.grpTani.TabStop = False
        Me.grpTani.Text = "表示(印刷)単位の切替"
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
        'FrmZensakuKekkaOK
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(723, 585)
        Me.Controls.Add(Me.grpTani)
        Me.Controls.Add(Me.GroupBox7)
        Me.Controls.Add(Me.GroupBox6)
        Me.Controls.Add(Me.GroupBox5)
        Me.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "FrmZensakuKekkaOK"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ダブルエンドレス方式キャリア索道設計計算+支柱(ワイヤ及び離隔討結果)"
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox6.ResumeLayout(False)
        CType(Me.DataGridView_Cust1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox7.ResumeLayout(False)
        Me.grpTani.ResumeLayout(False)
        Me.grpTani.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Tsmax As System.Windows.Forms.Label
    Friend WithEvents T1 As System.Windows.Forms.Label
    Friend WithEvents T_T1 As System.Windows.Forms.Label
    Friend WithEvents T_T1max As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents T1Max As System.Windows.Forms.Label
    Friend WithEvents Ts As System.Windows.Forms.Label
    Friend WithEvents T_Ts As System.Windows.Forms.Label
    Friend WithEvents sf3 As System.Windows.Forms.Label
    Friend WithEvents T_Tsmax As System.Windows.Forms.Label
    Friend WithEvents Th As System.Windows.Forms.Label
    Friend WithEvents T_Th As System.Windows.Forms.Label
    Friend WithEvents Thmax As System.Windows.Forms.Label
    Friend WithEvents T_Thmax As System.Windows.Forms.Label
    Friend WithEvents sf4 As System.Windows.Forms.Label
    Friend WithEvents Tn As System.Windows.Forms.Label
    Friend WithEvents Tnmax As System.Windows.Forms.Label
    Friend WithEvents sf5 As System.Windows.Forms.Label
    Friend WithEvents T_Tnmax As System.Windows.Forms.Label
    Friend WithEvents btnPre As System.Windows.Forms.Button
    Friend WithEvents btnMenu As System.Windows.Forms.Button
    Friend WithEvents T_Tn As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents sf2 As System.Windows.Forms.Label
    Friend WithEvents lblSyuAnzen As System.Windows.Forms.Label
    Friend WithEvents lblOukouAnzen As System.Windows.Forms.Label
    Friend WithEvents lblMakiageAnzen As System.Windows.Forms.Label
    Friend WithEvents lblNiageAnzen As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents DataGridView_Cust1 As DoubleEndlessMethodCarrierSakudou.DataGridView_Cust
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents btnTouroku As System.Windows.Forms.Button
    Friend WithEvents btnPrint As System.Windows.Forms.Button
    Friend WithEvents grpTani As System.Windows.Forms.GroupBox
    Friend WithEvents rdoKn As System.Windows.Forms.RadioButton
    Friend WithEvents rdoKgf As System.Windows.Forms.RadioButton
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column7 As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
