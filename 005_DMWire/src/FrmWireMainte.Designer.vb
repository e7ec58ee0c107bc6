<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmWireMainte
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

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.dsWire = New DMWire.dsWire
        Me.bsWireData = New System.Windows.Forms.BindingSource(Me.components)
        Me.taWireData = New DMWire.dsWireTableAdapters.WireDataTableAdapter
        Me.dgvWireMainte = New Gslsn08.Win.Forms.DataGridView_Cust
        Me.clmKey = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.clm種別 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.clm線種 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.clm径 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.clm上層素線径 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.clm計算断面積 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.clm切断荷重_SI = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.clm切断荷重_CGS = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.clm単位重量 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.lblSensyu = New System.Windows.Forms.Label
        Me.gpbEdit = New System.Windows.Forms.GroupBox
        Me.btnRowAdd = New System.Windows.Forms.Button
        Me.btnRowDelete = New System.Windows.Forms.Button
        Me.btnEditCancel = New System.Windows.Forms.Button
        Me.gpbFile = New System.Windows.Forms.GroupBox
        Me.btnSave = New System.Windows.Forms.Button
        Me.btnClose = New System.Windows.Forms.Button
        CType(Me.dsWire, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsWireData, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvWireMainte, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbEdit.SuspendLayout()
        Me.gpbFile.SuspendLayout()
        Me.SuspendLayout()
        '
        'dsWire
        '
        Me.dsWire.DataSetName = "dsWire"
        '
        'bsWireData
        '
        Me.bsWireData.DataMember = "WireData"
        Me.bsWireData.DataSource = Me.dsWire
        '
        'taWireData
        '
        Me.taWireData.ClearBeforeFill = True
        '
        'dgvWireMainte
        '
        Me.dgvWireMainte.AllowUserToAddRows = False
        Me.dgvWireMainte.AllowUserToDeleteRows = False
        Me.dgvWireMainte.AllowUserToResizeRows = False
        Me.dgvWireMainte.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgvWireMainte.AutoGenerateColumns = False
        Me.dgvWireMainte.ColumnHeadersDefaultCellStyle.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.dgvWireMainte.ColumnHeadersDefaultCellStyle.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvWireMainte.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvWireMainte.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.clmKey, Me.clm種別, Me.clm線種, Me.clm径, Me.clm上層素線径, Me.clm計算断面積, Me.clm切断荷重_SI, Me.clm切断荷重_CGS, Me.clm単位重量})
        Me.dgvWireMainte.DataSource = Me.bsWireData
        Me.dgvWireMainte.EnterFocus = Gslsn08.Win.Forms.DataGridView_Cust.EnterMode_Type.Yes
        Me.dgvWireMainte.Location = New System.Drawing.Point(8, 8)
        Me.dgvWireMainte.Name = "dgvWireMainte"
        Me.dgvWireMainte.RowHeadersWidth = 40
        Me.dgvWireMainte.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.dgvWireMainte.RowTemplate.Height = 21
        Me.dgvWireMainte.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvWireMainte.ShowRowNumber = True
        Me.dgvWireMainte.Size = New System.Drawing.Size(616, 296)
        Me.dgvWireMainte.TabIndex = 0
        '
        'clmKey
        '
        Me.clmKey.DataPropertyName = "Key"
        Me.clmKey.HeaderText = "Key"
        Me.clmKey.Name = "clmKey"
        Me.clmKey.ReadOnly = True
        Me.clmKey.Visible = False
        '
        'clm種別
        '
        Me.clm種別.DataPropertyName = "種別"
        Me.clm種別.HeaderText = "種別"
        Me.clm種別.MaxInputLength = 20
        Me.clm種別.Name = "clm種別"
        Me.clm種別.Width = 90
        Me.clm種別.DefaultCellStyle.NullValue = "<<種別>>"
        '
        'clm線種
        '
        Me.clm線種.DataPropertyName = "線種"
        Me.clm線種.HeaderText = "線種"
        Me.clm線種.MaxInputLength = 1
        Me.clm線種.Name = "clm線種"
        Me.clm線種.Width = 40
        Me.clm線種.DefaultCellStyle.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        '
        'clm径
        '
        Me.clm径.DataPropertyName = "径"
        Me.clm径.HeaderText = "径" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "[mm]"
        Me.clm径.MaxInputLength = 5
        Me.clm径.Name = "clm径"
        Me.clm径.Width = 60
        Me.clm径.DefaultCellStyle.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.clm径.DefaultCellStyle.Format = "N1"
        '
        'clm上層素線径
        '
        Me.clm上層素線径.DataPropertyName = "上層素線径"
        Me.clm上層素線径.HeaderText = "上層" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "素線径" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "[mm]"
        Me.clm上層素線径.MaxInputLength = 5
        Me.clm上層素線径.Name = "clm上層素線径"
        Me.clm上層素線径.Width = 60
        Me.clm上層素線径.DefaultCellStyle.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.clm上層素線径.DefaultCellStyle.Format = "N2"
        '
        'clm計算断面積
        '
        Me.clm計算断面積.DataPropertyName = "計算断面積"
        Me.clm計算断面積.HeaderText = "計算" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "断面積" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "[mm²]"
        Me.clm計算断面積.MaxInputLength = 6
        Me.clm計算断面積.Name = "clm計算断面積"
        Me.clm計算断面積.Width = 70
        Me.clm計算断面積.DefaultCellStyle.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.clm計算断面積.DefaultCellStyle.Format = "N1"
        '
        'clm切断荷重_SI
        '
        Me.clm切断荷重_SI.DataPropertyName = "切断荷重_SI"
        Me.clm切断荷重_SI.HeaderText = "切断荷重" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "SI" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "[kN]"
        Me.clm切断荷重_SI.MaxInputLength = 6
        Me.clm切断荷重_SI.Name = "clm切断荷重_SI"
        Me.clm切断荷重_SI.Width = 70
        Me.clm切断荷重_SI.DefaultCellStyle.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.clm切断荷重_SI.DefaultCellStyle.Format = "N1"
        '
        'clm切断荷重_CGS
        '
        Me.clm切断荷重_CGS.DataPropertyName = "切断荷重_CGS"
        Me.clm切断荷重_CGS.HeaderText = "切断荷重" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "CGS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "[tf]"
        Me.clm切断荷重_CGS.MaxInputLength = 6
        Me.clm切断荷重_CGS.Name = "clm切断荷重_CGS"
        Me.clm切断荷重_CGS.Width = 70
        Me.clm切断荷重_CGS.DefaultCellStyle.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.clm切断荷重_CGS.DefaultCellStyle.Format = "N2"
        '
        'clm単位重量
        '
        Me.clm単位重量.DataPropertyName = "単位重量"
        Me.clm単位重量.HeaderText = "単位重量" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "[kg/m]"
        Me.clm単位重量.MaxInputLength = 6
        Me.clm単位重量.Name = "clm単位重量"
        Me.clm単位重量.Width = 70
        Me.clm単位重量.DefaultCellStyle.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.clm単位重量.DefaultCellStyle.Format = "N3"
        '
        'lblSensyu
        '
        Me.lblSensyu.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblSensyu.AutoSize = True
        Me.lblSensyu.Location = New System.Drawing.Point(8, 312)
        Me.lblSensyu.Name = "lblSensyu"
        Me.lblSensyu.TabIndex = 4
        Me.lblSensyu.Text = "線種　1：A種　2：B種　3：C種　4：G種　5：特種"
        '
        'gpbEdit
        '
        Me.gpbEdit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.gpbEdit.Controls.Add(Me.btnRowAdd)
        Me.gpbEdit.Controls.Add(Me.btnRowDelete)
        Me.gpbEdit.Controls.Add(Me.btnEditCancel)
        Me.gpbEdit.Location = New System.Drawing.Point(8, 336)
        Me.gpbEdit.Name = "gpbEdit"
        Me.gpbEdit.Size = New System.Drawing.Size(264, 48)
        Me.gpbEdit.TabIndex = 1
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
        'btnRowDelete
        '
        Me.btnRowDelete.Location = New System.Drawing.Point(96, 16)
        Me.btnRowDelete.Name = "btnRowDelete"
        Me.btnRowDelete.Size = New System.Drawing.Size(75, 23)
        Me.btnRowDelete.TabIndex = 1
        Me.btnRowDelete.Text = "行削除"
        Me.btnRowDelete.UseVisualStyleBackColor = True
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
        'gpbFile
        '
        Me.gpbFile.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbFile.Controls.Add(Me.btnSave)
        Me.gpbFile.Controls.Add(Me.btnClose)
        Me.gpbFile.Location = New System.Drawing.Point(440, 336)
        Me.gpbFile.Name = "gpbFile"
        Me.gpbFile.Size = New System.Drawing.Size(184, 48)
        Me.gpbFile.TabIndex = 3
        Me.gpbFile.TabStop = False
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
        'btnClose
        '
        Me.btnClose.Location = New System.Drawing.Point(96, 16)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(75, 23)
        Me.btnClose.TabIndex = 1
        Me.btnClose.Text = "閉じる"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'FrmWireMainte
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(632, 392)
        Me.Controls.Add(Me.gpbFile)
        Me.Controls.Add(Me.lblSensyu)
        Me.Controls.Add(Me.gpbEdit)
        Me.Controls.Add(Me.dgvWireMainte)
        Me.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FormMaximumSize = New System.Drawing.Size(-1, 1200)
        Me.FormMaxWidth = True
        Me.FormMinimumSize = New System.Drawing.Size(-1, 300)
        Me.FormMinWidth = True
        Me.Name = "FrmWireMainte"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Show
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "ワイヤ・ロープメンテナンス"
        CType(Me.dsWire, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsWireData, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvWireMainte, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbEdit.ResumeLayout(False)
        Me.gpbFile.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents dsWire As DMWire.dsWire
    Friend WithEvents bsWireData As System.Windows.Forms.BindingSource
    Friend WithEvents taWireData As DMWire.dsWireTableAdapters.WireDataTableAdapter
    Friend WithEvents dgvWireMainte As Gslsn08.Win.Forms.DataGridView_Cust
    Friend WithEvents clmKey As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clm種別 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clm線種 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clm径 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clm上層素線径 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clm計算断面積 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clm切断荷重_SI As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clm切断荷重_CGS As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clm単位重量 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents lblSensyu As System.Windows.Forms.Label
    Friend WithEvents gpbEdit As System.Windows.Forms.GroupBox
    Friend WithEvents btnRowAdd As System.Windows.Forms.Button
    Friend WithEvents btnRowDelete As System.Windows.Forms.Button
    Friend WithEvents btnEditCancel As System.Windows.Forms.Button
    Friend WithEvents gpbFile As System.Windows.Forms.GroupBox
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents btnClose As System.Windows.Forms.Button
End Class
