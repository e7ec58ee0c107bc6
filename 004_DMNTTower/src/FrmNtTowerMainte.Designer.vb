<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmNtTowerMainte
    Inherits Gslsn08.Win.Forms.Form_Cust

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

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim dataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim dataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim dataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim dataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim dataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim dataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim dataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim dataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim dataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim dataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim dataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim dataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim dataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim dataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim Label1 As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Dim Label3 As System.Windows.Forms.Label
        Dim Label4 As System.Windows.Forms.Label
        Dim Label5 As System.Windows.Forms.Label
        Dim Label6 As System.Windows.Forms.Label
        Dim Label8 As System.Windows.Forms.Label
        Dim Label9 As System.Windows.Forms.Label
        Dim Label10 As System.Windows.Forms.Label
        Dim Label11 As System.Windows.Forms.Label
        Dim Label12 As System.Windows.Forms.Label
        Dim Label13 As System.Windows.Forms.Label
        Dim Label14 As System.Windows.Forms.Label
        Dim Label15 As System.Windows.Forms.Label
        Dim Label16 As System.Windows.Forms.Label
        Dim Label17 As System.Windows.Forms.Label
        Dim Label18 As System.Windows.Forms.Label
        Me.btnStop = New System.Windows.Forms.Button
        Me.gpbFile = New System.Windows.Forms.GroupBox
        Me.btnClose = New System.Windows.Forms.Button
        Me.btnSave = New System.Windows.Forms.Button
        Me.gpbEdit = New System.Windows.Forms.GroupBox
        Me.btnRowAdd = New System.Windows.Forms.Button
        Me.btnEditCancel = New System.Windows.Forms.Button
        Me.btnRowDelete = New System.Windows.Forms.Button
        Me.btnHeaderWidth = New System.Windows.Forms.Button
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.gpbSankouzu = New System.Windows.Forms.GroupBox
        Me.btnSankouzu = New System.Windows.Forms.Button
        Me.bsNTTower = New System.Windows.Forms.BindingSource(Me.components)
        Me.dsNtTower = New DMNTTower.dsNtTower
        Me.taNTTower = New DMNTTower.dsNtTowerTableAdapters.NTTowerTableAdapter
        Me.dgvNtTowerMainte = New DMNTTower.DataGridView_NtTower
        Me.clmID = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.clmName = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.clmShityuWidth = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.clmSyuzai = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.clmHojyozai = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.clmHojyozaiSpan = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.clmShityuWeight = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.clmShityuPermitCompressOuryokuSI = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.clmShityuPermitCompressOuryokuCGS = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.clmSKDanmenseki = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.clmSKJyuushinPosition = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.clmSKDanmen2Moment = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.clmSKDanmen2Radius = New System.Windows.Forms.DataGridViewTextBoxColumn
        Label1 = New System.Windows.Forms.Label
        Label2 = New System.Windows.Forms.Label
        Label3 = New System.Windows.Forms.Label
        Label4 = New System.Windows.Forms.Label
        Label5 = New System.Windows.Forms.Label
        Label6 = New System.Windows.Forms.Label
        Label8 = New System.Windows.Forms.Label
        Label9 = New System.Windows.Forms.Label
        Label10 = New System.Windows.Forms.Label
        Label11 = New System.Windows.Forms.Label
        Label12 = New System.Windows.Forms.Label
        Label13 = New System.Windows.Forms.Label
        Label14 = New System.Windows.Forms.Label
        Label15 = New System.Windows.Forms.Label
        Label16 = New System.Windows.Forms.Label
        Label17 = New System.Windows.Forms.Label
        Label18 = New System.Windows.Forms.Label
        Me.gpbFile.SuspendLayout()
        Me.gpbEdit.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.gpbSankouzu.SuspendLayout()
        CType(Me.bsNTTower, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsNtTower, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvNtTowerMainte, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer))
        Label1.Dock = System.Windows.Forms.DockStyle.Fill
        Label1.Location = New System.Drawing.Point(60, 1)
        Label1.Margin = New System.Windows.Forms.Padding(0)
        Label1.Name = "Label1"
        Me.TableLayoutPanel1.SetRowSpan(Label1, 5)
        Label1.Size = New System.Drawing.Size(70, 86)
        Label1.TabIndex = 0
        Label1.Text = "名  称"
        Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Label2.AutoSize = True
        Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer))
        Label2.Dock = System.Windows.Forms.DockStyle.Fill
        Label2.Location = New System.Drawing.Point(131, 18)
        Label2.Margin = New System.Windows.Forms.Padding(0)
        Label2.Name = "Label2"
        Me.TableLayoutPanel1.SetRowSpan(Label2, 4)
        Label2.Size = New System.Drawing.Size(45, 69)
        Label2.TabIndex = 0
        Label2.Text = "支柱幅" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "B" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "[cm]"
        Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Label3.AutoSize = True
        Label3.BackColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer))
        Label3.Dock = System.Windows.Forms.DockStyle.Fill
        Label3.Location = New System.Drawing.Point(177, 18)
        Label3.Margin = New System.Windows.Forms.Padding(0)
        Label3.Name = "Label3"
        Me.TableLayoutPanel1.SetRowSpan(Label3, 4)
        Label3.Size = New System.Drawing.Size(142, 69)
        Label3.TabIndex = 0
        Label3.Text = "主    材"
        Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Label4.AutoSize = True
        Label4.BackColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.TableLayoutPanel1.SetColumnSpan(Label4, 2)
        Label4.Dock = System.Windows.Forms.DockStyle.Fill
        Label4.Location = New System.Drawing.Point(320, 18)
        Label4.Margin = New System.Windows.Forms.Padding(0)
        Label4.Name = "Label4"
        Label4.Size = New System.Drawing.Size(181, 16)
        Label4.TabIndex = 0
        Label4.Text = "補  助  材"
        Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Label5.AutoSize = True
        Label5.BackColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer))
        Label5.Dock = System.Windows.Forms.DockStyle.Fill
        Label5.Location = New System.Drawing.Point(320, 35)
        Label5.Margin = New System.Windows.Forms.Padding(0)
        Label5.Name = "Label5"
        Me.TableLayoutPanel1.SetRowSpan(Label5, 3)
        Label5.Size = New System.Drawing.Size(142, 52)
        Label5.TabIndex = 0
        Label5.Text = "名    称"
        Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Label6.AutoSize = True
        Label6.BackColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer))
        Label6.Dock = System.Windows.Forms.DockStyle.Fill
        Label6.Location = New System.Drawing.Point(463, 35)
        Label6.Margin = New System.Windows.Forms.Padding(0)
        Label6.Name = "Label6"
        Me.TableLayoutPanel1.SetRowSpan(Label6, 3)
        Label6.Size = New System.Drawing.Size(38, 52)
        Label6.TabIndex = 0
        Label6.Text = "間隔" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Lh" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "[" & _
            "cm]"
        Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label8
        '
        Label8.AutoSize = True
        Label8.BackColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.TableLayoutPanel1.SetColumnSpan(Label8, 3)
        Label8.Dock = System.Windows.Forms.DockStyle.Fill
        Label8.Location = New System.Drawing.Point(502, 18)
        Label8.Margin = New System.Windows.Forms.Padding(0)
        Label8.Name = "Label8"
        Label8.Size = New System.Drawing.Size(188, 16)
        Label8.TabIndex = 0
        Label8.Text = "支  柱  材"
        Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label9
        '
        Label9.AutoSize = True
        Label9.BackColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer))
        Label9.Dock = System.Windows.Forms.DockStyle.Fill
        Label9.Location = New System.Drawing.Point(502, 35)
        Label9.Margin = New System.Windows.Forms.Padding(0)
        Label9.Name = "Label9"
        Me.TableLayoutPanel1.SetRowSpan(Label9, 3)
        Label9.Size = New System.Drawing.Size(45, 52)
        Label9.TabIndex = 0
        Label9.Text = "単位" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "重量" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Wt" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "[k" & _
            "g/m]"
        Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label10
        '
        Label10.AutoSize = True
        Label10.BackColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.TableLayoutPanel1.SetColumnSpan(Label10, 7)
        Label10.Dock = System.Windows.Forms.DockStyle.Fill
        Label10.Location = New System.Drawing.Point(131, 1)
        Label10.Margin = New System.Windows.Forms.Padding(0)
        Label10.Name = "Label10"
        Label10.Size = New System.Drawing.Size(559, 16)
        Label10.TabIndex = 0
        Label10.Text = "支柱部材・構造"
        Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label11
        '
        Label11.AutoSize = True
        Label11.BackColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.TableLayoutPanel1.SetColumnSpan(Label11, 4)
        Label11.Dock = System.Windows.Forms.DockStyle.Fill
        Label11.Location = New System.Drawing.Point(691, 1)
        Label11.Margin = New System.Windows.Forms.Padding(0)
        Label11.Name = "Label11"
        Label11.Size = New System.Drawing.Size(284, 16)
        Label11.TabIndex = 0
        Label11.Text = "主材の個材性能"
        Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label12
        '
        Label12.AutoSize = True
        Label12.BackColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.TableLayoutPanel1.SetColumnSpan(Label12, 2)
        Label12.Dock = System.Windows.Forms.DockStyle.Fill
        Label12.Location = New System.Drawing.Point(548, 35)
        Label12.Margin = New System.Windows.Forms.Padding(0)
        Label12.Name = "Label12"
        Me.TableLayoutPanel1.SetRowSpan(Label12, 2)
        Label12.Size = New System.Drawing.Size(142, 33)
        Label12.TabIndex = 0
        Label12.Text = "許容圧縮応力" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "δca"
        Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label13
        '
        Label13.AutoSize = True
        Label13.BackColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer))
        Label13.Dock = System.Windows.Forms.DockStyle.Fill
        Label13.Location = New System.Drawing.Point(548, 69)
        Label13.Margin = New System.Windows.Forms.Padding(0)
        Label13.Name = "Label13"
        Label13.Size = New System.Drawing.Size(62, 18)
        Label13.TabIndex = 0
        Label13.Text = "SI[N/mm²]"
        Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label14
        '
        Label14.AutoSize = True
        Label14.BackColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer))
        Label14.Dock = System.Windows.Forms.DockStyle.Fill
        Label14.Location = New System.Drawing.Point(611, 69)
        Label14.Margin = New System.Windows.Forms.Padding(0)
        Label14.Name = "Label14"
        Label14.Size = New System.Drawing.Size(79, 18)
        Label14.TabIndex = 0
        Label14.Text = "CGS[kgf/cm²]"
        Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label15
        '
        Label15.AutoSize = True
        Label15.BackColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer))
        Label15.Dock = System.Windows.Forms.DockStyle.Fill
        Label15.Location = New System.Drawing.Point(691, 18)
        Label15.Margin = New System.Windows.Forms.Padding(0)
        Label15.Name = "Label15"
        Me.TableLayoutPanel1.SetRowSpan(Label15, 4)
        Label15.Size = New System.Drawing.Size(46, 69)
        Label15.TabIndex = 0
        Label15.Text = "断面積" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ai" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "[cm²]"
        Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label16
        '
        Label16.AutoSize = True
        Label16.BackColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer))
        Label16.Dock = System.Windows.Forms.DockStyle.Fill
        Label16.Location = New System.Drawing.Point(738, 18)
        Label16.Margin = New System.Windows.Forms.Padding(0)
        Label16.Name = "Label16"
        Me.TableLayoutPanel1.SetRowSpan(Label16, 4)
        Label16.Size = New System.Drawing.Size(55, 69)
        Label16.TabIndex = 0
        Label16.Text = "重心位置" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cx" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "[cm]"
        Label16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label17
        '
        Label17.AutoSize = True
        Label17.BackColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer))
        Label17.Dock = System.Windows.Forms.DockStyle.Fill
        Label17.Location = New System.Drawing.Point(794, 18)
        Label17.Margin = New System.Windows.Forms.Padding(0)
        Label17.Name = "Label17"
        Me.TableLayoutPanel1.SetRowSpan(Label17, 4)
        Label17.Size = New System.Drawing.Size(66, 69)
        Label17.TabIndex = 0
        Label17.Text = "断面二次" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "モーメント" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ix" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "[cm " & _
            "]"
        Label17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label18
        '
        Label18.AutoSize = True
        Label18.BackColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer))
        Label18.Dock = System.Windows.Forms.DockStyle.Fill
        Label18.Location = New System.Drawing.Point(861, 18)
        Label18.Margin = New System.Windows.Forms.Padding(0)
        Label18.Name = "Label18"
        Me.TableLayoutPanel1.SetRowSpan(Label18, 4)
        Label18.Size = New System.Drawing.Size(114, 69)
        Label18.TabIndex = 0
        Label18.Text = "断面二次半径" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "r" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "[cm]"
        Label18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnStop
        '
        Me.btnStop.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.btnStop.Location = New System.Drawing.Point(576, 488)
        Me.btnStop.Name = "btnStop"
        Me.btnStop.Size = New System.Drawing.Size(75, 23)
        Me.btnStop.TabIndex = 11
        Me.btnStop.Text = "STOP"
        Me.btnStop.UseVisualStyleBackColor = True
        Me.btnStop.Visible = False
        '
        'gpbFile
        '
        Me.gpbFile.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbFile.Controls.Add(Me.btnClose)
        Me.gpbFile.Controls.Add(Me.btnSave)
        Me.gpbFile.Location = New System.Drawing.Point(800, 461)
        Me.gpbFile.Name = "gpbFile"
        Me.gpbFile.Size = New System.Drawing.Size(184, 48)
        Me.gpbFile.TabIndex = 10
        Me.gpbFile.TabStop = False
        '
        'btnClose
        '
        Me.btnClose.Location = New System.Drawing.Point(96, 16)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(75, 23)
        Me.btnClose.TabIndex = 1
        Me.btnClose.Text = "閉じる"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'btnSave
        '
        Me.btnSave.Location = New System.Drawing.Point(16, 16)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(75, 23)
        Me.btnSave.TabIndex = 0
        Me.btnSave.Text = "保　存"
        Me.btnSave.UseVisualStyleBackColor = True
        '
        'gpbEdit
        '
        Me.gpbEdit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.gpbEdit.Controls.Add(Me.btnRowAdd)
        Me.gpbEdit.Controls.Add(Me.btnEditCancel)
        Me.gpbEdit.Controls.Add(Me.btnRowDelete)
        Me.gpbEdit.Location = New System.Drawing.Point(8, 461)
        Me.gpbEdit.Name = "gpbEdit"
        Me.gpbEdit.Size = New System.Drawing.Size(264, 48)
        Me.gpbEdit.TabIndex = 9
        Me.gpbEdit.TabStop = False
        '
        'btnRowAdd
        '
        Me.btnRowAdd.Location = New System.Drawing.Point(16, 16)
        Me.btnRowAdd.Name = "btnRowAdd"
        Me.btnRowAdd.Size = New System.Drawing.Size(75, 23)
        Me.btnRowAdd.TabIndex = 0
        Me.btnRowAdd.Text = "行追加"
        Me.btnRowAdd.UseVisualStyleBackColor = True
        '
        'btnEditCancel
        '
        Me.btnEditCancel.Location = New System.Drawing.Point(176, 16)
        Me.btnEditCancel.Name = "btnEditCancel"
        Me.btnEditCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnEditCancel.TabIndex = 2
        Me.btnEditCancel.Text = "編集取消"
        Me.btnEditCancel.UseVisualStyleBackColor = True
        '
        'btnRowDelete
        '
        Me.btnRowDelete.Location = New System.Drawing.Point(96, 16)
        Me.btnRowDelete.Name = "btnRowDelete"
        Me.btnRowDelete.Size = New System.Drawing.Size(75, 23)
        Me.btnRowDelete.TabIndex = 1
        Me.btnRowDelete.Text = "行削除"
        Me.btnRowDelete.UseVisualStyleBackColor = True
        '
        'btnHeaderWidth
        '
        Me.btnHeaderWidth.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.btnHeaderWidth.Location = New System.Drawing.Point(656, 488)
        Me.btnHeaderWidth.Name = "btnHeaderWidth"
        Me.btnHeaderWidth.Size = New System.Drawing.Size(80, 23)
        Me.btnHeaderWidth.TabIndex = 12
        Me.btnHeaderWidth.Text = "HeaderWidth"
        Me.btnHeaderWidth.UseVisualStyleBackColor = True
        Me.btnHeaderWidth.Visible = False
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel1.ColumnCount = 13
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 58.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 70.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 45.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 142.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 142.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 38.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 45.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 62.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 79.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 46.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 55.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 66.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.TableLayoutPanel1.Controls.Add(Me.Label19, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Label1, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Label2, 2, 1)
        Me.TableLayoutPanel1.Controls.Add(Label3, 3, 1)
        Me.TableLayoutPanel1.Controls.Add(Label5, 4, 2)
        Me.TableLayoutPanel1.Controls.Add(Label4, 4, 1)
        Me.TableLayoutPanel1.Controls.Add(Label6, 5, 2)
        Me.TableLayoutPanel1.Controls.Add(Label10, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Label11, 9, 0)
        Me.TableLayoutPanel1.Controls.Add(Label8, 6, 1)
        Me.TableLayoutPanel1.Controls.Add(Label9, 6, 2)
        Me.TableLayoutPanel1.Controls.Add(Label12, 7, 2)
        Me.TableLayoutPanel1.Controls.Add(Label13, 7, 4)
        Me.TableLayoutPanel1.Controls.Add(Label14, 8, 4)
        Me.TableLayoutPanel1.Controls.Add(Label15, 9, 1)
        Me.TableLayoutPanel1.Controls.Add(Label16, 10, 1)
        Me.TableLayoutPanel1.Controls.Add(Label17, 11, 1)
        Me.TableLayoutPanel1.Controls.Add(Label18, 12, 1)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(8, 8)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 4
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 16.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 16.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 16.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 16.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(976, 88)
        Me.TableLayoutPanel1.TabIndex = 13
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.BackColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.Label19.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label19.Location = New System.Drawing.Point(1, 1)
        Me.Label19.Margin = New System.Windows.Forms.Padding(0)
        Me.Label19.Name = "Label19"
        Me.TableLayoutPanel1.SetRowSpan(Me.Label19, 5)
        Me.Label19.Size = New System.Drawing.Size(58, 86)
        Me.Label19.TabIndex = 14
        Me.Label19.Text = "  "
        '
        'Label22
        '
        Me.Label22.BackColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.Label22.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label22.Location = New System.Drawing.Point(836, 72)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(8, 8)
        Me.Label22.TabIndex = 16
        Me.Label22.Text = "4"
        '
        'gpbSankouzu
        '
        Me.gpbSankouzu.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.gpbSankouzu.Controls.Add(Me.btnSankouzu)
        Me.gpbSankouzu.Location = New System.Drawing.Point(280, 461)
        Me.gpbSankouzu.Name = "gpbSankouzu"
        Me.gpbSankouzu.Size = New System.Drawing.Size(104, 48)
        Me.gpbSankouzu.TabIndex = 17
        Me.gpbSankouzu.TabStop = False
        '
        'btnSankouzu
        '
        Me.btnSankouzu.Location = New System.Drawing.Point(15, 16)
        Me.btnSankouzu.Name = "btnSankouzu"
        Me.btnSankouzu.Size = New System.Drawing.Size(75, 23)
        Me.btnSankouzu.TabIndex = 0
        Me.btnSankouzu.Text = "参考図"
        Me.btnSankouzu.UseVisualStyleBackColor = True
        '
        'bsNTTower
        '
        Me.bsNTTower.DataMember = "NTTower"
        Me.bsNTTower.DataSource = Me.dsNtTower
        '
        'dsNtTower
        '
        Me.dsNtTower.DataSetName = "dsNtTower"
        Me.dsNtTower.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'taNTTower
        '
        Me.taNTTower.ClearBeforeFill = True
        '
        'dgvNtTowerMainte
        '
        Me.dgvNtTowerMainte.AllowUserToAddRows = False
        Me.dgvNtTowerMainte.AllowUserToDeleteRows = False
        Me.dgvNtTowerMainte.AllowUserToResizeColumns = False
        Me.dgvNtTowerMainte.AllowUserToResizeRows = False
        Me.dgvNtTowerMainte.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgvNtTowerMainte.AutoGenerateColumns = False
        Me.dgvNtTowerMainte.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvNtTowerMainte.ColumnHeadersVisible = False
        Me.dgvNtTowerMainte.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.clmID, Me.clmName, Me.clmShityuWidth, Me.clmSyuzai, Me.clmHojyozai, Me.clmHojyozaiSpan, Me.clmShityuWeight, Me.clmShityuPermitCompressOuryokuSI, Me.clmShityuPermitCompressOuryokuCGS, Me.clmSKDanmenseki, Me.clmSKJyuushinPosition, Me.clmSKDanmen2Moment, Me.clmSKDanmen2Radius})
        Me.dgvNtTowerMainte.DataSource = Me.bsNTTower
        dataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        dataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Window
        dataGridViewCellStyle1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        dataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.ControlText
        dataGridViewCellStyle1.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(187, Byte), Integer))
        dataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        dataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvNtTowerMainte.DefaultCellStyle = dataGridViewCellStyle1
        Me.dgvNtTowerMainte.EnterFocus = Gslsn08.Win.Forms.DataGridView_Cust.EnterMode_Type.Yes
        Me.dgvNtTowerMainte.Location = New System.Drawing.Point(8, 96)
        Me.dgvNtTowerMainte.Name = "dgvNtTowerMainte"
        Me.dgvNtTowerMainte.RightLeftFocus = Gslsn08.Win.Forms.DataGridView_Cust.RightLeftMode_Type.Left
        Me.dgvNtTowerMainte.RowHeadersWidth = 58
        Me.dgvNtTowerMainte.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        dataGridViewCellStyle2.SelectionForeColor = System.Drawing.Color.Black
        Me.dgvNtTowerMainte.RowsDefaultCellStyle = dataGridViewCellStyle2
        Me.dgvNtTowerMainte.RowTemplate.Height = 21
        Me.dgvNtTowerMainte.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvNtTowerMainte.ShowRowNumber = True
        Me.dgvNtTowerMainte.Size = New System.Drawing.Size(976, 360)
        Me.dgvNtTowerMainte.TabIndex = 0
        '
        'clmID
        '
        Me.clmID.DataPropertyName = "ID"
        Me.clmID.HeaderText = "ID"
        Me.clmID.Name = "clmID"
        Me.clmID.ReadOnly = True
        Me.clmID.Visible = False
        '
        'clmName
        '
        Me.clmName.DataPropertyName = "Name"
        dataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        dataGridViewCellStyle3.NullValue = "<<名称>>"
        Me.clmName.DefaultCellStyle = dataGridViewCellStyle3
        Me.clmName.HeaderText = "名称"
        Me.clmName.MaxInputLength = 30
        Me.clmName.Name = "clmName"
        Me.clmName.Width = 72
        '
        'clmShityuWidth
        '
        Me.clmShityuWidth.DataPropertyName = "ShityuWidth"
        dataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        dataGridViewCellStyle4.Format = "N2"
        dataGridViewCellStyle4.NullValue = Nothing
        Me.clmShityuWidth.DefaultCellStyle = dataGridViewCellStyle4
        Me.clmShityuWidth.HeaderText = "支柱幅B"
        Me.clmShityuWidth.MaxInputLength = 5
        Me.clmShityuWidth.Name = "clmShityuWidth"
        Me.clmShityuWidth.Width = 46
        '
        'clmSyuzai
        '
        Me.clmSyuzai.DataPropertyName = "Syuzai"
        dataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        dataGridViewCellStyle5.NullValue = "<<主材>>"
        Me.clmSyuzai.DefaultCellStyle = dataGridViewCellStyle5
        Me.clmSyuzai.HeaderText = "主材"
        Me.clmSyuzai.MaxInputLength = 50
        Me.clmSyuzai.Name = "clmSyuzai"
        Me.clmSyuzai.Width = 143
        '
        'clmHojyozai
        '
        Me.clmHojyozai.DataPropertyName = "Hojyozai"
        dataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        dataGridViewCellStyle6.NullValue = "<<補助材>>"
        Me.clmHojyozai.DefaultCellStyle = dataGridViewCellStyle6
        Me.clmHojyozai.HeaderText = "補助材"
        Me.clmHojyozai.MaxInputLength = 50
        Me.clmHojyozai.Name = "clmHojyozai"
        Me.clmHojyozai.Width = 143
        '
        'clmHojyozaiSpan
        '
        Me.clmHojyozaiSpan.DataPropertyName = "HojyozaiSpan"
        dataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.clmHojyozaiSpan.DefaultCellStyle = dataGridViewCellStyle7
        Me.clmHojyozaiSpan.HeaderText = "補助材間隔Lh"
        Me.clmHojyozaiSpan.MaxInputLength = 2
        Me.clmHojyozaiSpan.Name = "clmHojyozaiSpan"
        Me.clmHojyozaiSpan.Width = 39
        '
        'clmShityuWeight
        '
        Me.clmShityuWeight.DataPropertyName = "ShityuWeight"
        dataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.clmShityuWeight.DefaultCellStyle = dataGridViewCellStyle8
        Me.clmShityuWeight.HeaderText = "支柱単位重量G"
        Me.clmShityuWeight.MaxInputLength = 2
        Me.clmShityuWeight.Name = "clmShityuWeight"
        Me.clmShityuWeight.Width = 46
        '
        'clmShityuPermitCompressOuryokuSI
        '
        Me.clmShityuPermitCompressOuryokuSI.DataPropertyName = "ShityuPermitCompressOuryokuSI"
        dataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        dataGridViewCellStyle9.Format = "N1"
        dataGridViewCellStyle9.NullValue = Nothing
        Me.clmShityuPermitCompressOuryokuSI.DefaultCellStyle = dataGridViewCellStyle9
        Me.clmShityuPermitCompressOuryokuSI.HeaderText = "支柱材の許容圧縮応力SI δca"
        Me.clmShityuPermitCompressOuryokuSI.MaxInputLength = 5
        Me.clmShityuPermitCompressOuryokuSI.Name = "clmShityuPermitCompressOuryokuSI"
        Me.clmShityuPermitCompressOuryokuSI.Width = 63
        '
        'clmShityuPermitCompressOuryokuCGS
        '
        Me.clmShityuPermitCompressOuryokuCGS.DataPropertyName = "ShityuPermitCompressOuryokuCGS"
        dataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.clmShityuPermitCompressOuryokuCGS.DefaultCellStyle = dataGridViewCellStyle10
        Me.clmShityuPermitCompressOuryokuCGS.HeaderText = "支柱材の許容圧縮応力CGS δca"
        Me.clmShityuPermitCompressOuryokuCGS.MaxInputLength = 4
        Me.clmShityuPermitCompressOuryokuCGS.Name = "clmShityuPermitCompressOuryokuCGS"
        Me.clmShityuPermitCompressOuryokuCGS.Width = 80
        '
        'clmSKDanmenseki
        '
        Me.clmSKDanmenseki.DataPropertyName = "SKDanmenseki"
        dataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        dataGridViewCellStyle11.Format = "N3"
        dataGridViewCellStyle11.NullValue = Nothing
        Me.clmSKDanmenseki.DefaultCellStyle = dataGridViewCellStyle11
        Me.clmSKDanmenseki.HeaderText = "断面積Ap"
        Me.clmSKDanmenseki.MaxInputLength = 6
        Me.clmSKDanmenseki.Name = "clmSKDanmenseki"
        Me.clmSKDanmenseki.Width = 47
        '
        'clmSKJyuushinPosition
        '
        Me.clmSKJyuushinPosition.DataPropertyName = "SKJyuushinPosition"
        dataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        dataGridViewCellStyle12.Format = "N3"
        dataGridViewCellStyle12.NullValue = Nothing
        Me.clmSKJyuushinPosition.DefaultCellStyle = dataGridViewCellStyle12
        Me.clmSKJyuushinPosition.HeaderText = "重心位置Cx"
        Me.clmSKJyuushinPosition.MaxInputLength = 6
        Me.clmSKJyuushinPosition.Name = "clmSKJyuushinPosition"
        Me.clmSKJyuushinPosition.Width = 56
        '
        'clmSKDanmen2Moment
        '
        Me.clmSKDanmen2Moment.DataPropertyName = "SKDanmen2Moment"
        dataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        dataGridViewCellStyle13.Format = "N3"
        dataGridViewCellStyle13.NullValue = Nothing
        Me.clmSKDanmen2Moment.DefaultCellStyle = dataGridViewCellStyle13
        Me.clmSKDanmen2Moment.HeaderText = "断面二次モーメントIx"
        Me.clmSKDanmen2Moment.MaxInputLength = 6
        Me.clmSKDanmen2Moment.Name = "clmSKDanmen2Moment"
        Me.clmSKDanmen2Moment.Width = 67
        '
        'clmSKDanmen2Radius
        '
        Me.clmSKDanmen2Radius.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.clmSKDanmen2Radius.DataPropertyName = "SKDanmen2Radius"
        dataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        dataGridViewCellStyle14.Format = "N2"
        dataGridViewCellStyle14.NullValue = Nothing
        Me.clmSKDanmen2Radius.DefaultCellStyle = dataGridViewCellStyle14
        Me.clmSKDanmen2Radius.HeaderText = "断面二次半径r"
        Me.clmSKDanmen2Radius.MaxInputLength = 5
        Me.clmSKDanmen2Radius.Name = "clmSKDanmen2Radius"
        '
        'FrmNtTowerMainte
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(992, 516)
        Me.Controls.Add(Me.gpbSankouzu)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Controls.Add(Me.btnHeaderWidth)
        Me.Controls.Add(Me.btnStop)
        Me.Controls.Add(Me.gpbFile)
        Me.Controls.Add(Me.gpbEdit)
        Me.Controls.Add(Me.dgvNtTowerMainte)
        Me.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FormMaximumSize = New System.Drawing.Size(-1, 1200)
        Me.FormMaxWidth = True
        Me.FormMinimumSize = New System.Drawing.Size(-1, 300)
        Me.FormMinWidth = True
        Me.Name = "FrmNtTowerMainte"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Show
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "NTタワーメンテナンス"
        Me.gpbFile.ResumeLayout(False)
        Me.gpbEdit.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.gpbSankouzu.ResumeLayout(False)
        CType(Me.bsNTTower, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsNtTower, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvNtTowerMainte, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents dgvNtTowerMainte As DMNTTower.DataGridView_NtTower
    Friend WithEvents NameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ShityuWidthDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SyuzaiDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents HojyozaiDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents HojyozaiSpanDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents HojyozaiSetAngleDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ShityuWeightDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ShityuPermitCompressOuryokuSIDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ShityuPermitCompressOuryokuCGSDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SKDanmensekiDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SKJyuushinPositionDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SKDanmen2MomentDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SKDanmen2RadiusDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents btnStop As System.Windows.Forms.Button
    Friend WithEvents gpbFile As System.Windows.Forms.GroupBox
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents gpbEdit As System.Windows.Forms.GroupBox
    Friend WithEvents btnRowAdd As System.Windows.Forms.Button
    Friend WithEvents btnEditCancel As System.Windows.Forms.Button
    Friend WithEvents btnRowDelete As System.Windows.Forms.Button
    Friend WithEvents dsNtTower As DMNTTower.dsNtTower
    Friend WithEvents bsNTTower As System.Windows.Forms.BindingSource
    Friend WithEvents taNTTower As DMNTTower.dsNtTowerTableAdapters.NTTowerTableAdapter
    Friend WithEvents btnHeaderWidth As System.Windows.Forms.Button
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents gpbSankouzu As System.Windows.Forms.GroupBox
    Friend WithEvents btnSankouzu As System.Windows.Forms.Button
    Friend WithEvents clmID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clmName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clmShityuWidth As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clmSyuzai As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clmHojyozai As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clmHojyozaiSpan As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clmShityuWeight As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clmShityuPermitCompressOuryokuSI As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clmShityuPermitCompressOuryokuCGS As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clmSKDanmenseki As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clmSKJyuushinPosition As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clmSKDanmen2Moment As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clmSKDanmen2Radius As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
