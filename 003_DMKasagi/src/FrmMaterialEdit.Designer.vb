<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmMaterialEdit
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

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 次のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        DataGridViewCellStyle2 = New System.Windows.Forms.DataGridViewCellStyle
        Me.dsKasagi = New DMKasagi.dsKasagi
        Me.bsMaterial = New System.Windows.Forms.BindingSource(Me.components)
        Me.dgvMaterialMainte = New Gslsn08.Win.Forms.DataGridView_Cust
        Me.clmID = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.clmMaterialName = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.MaterialTableAdapter = New DMKasagi.dsKasagiTableAdapters.MaterialTableAdapter
        Me.gpbEdit = New System.Windows.Forms.GroupBox
        Me.btnRowAdd = New System.Windows.Forms.Button
        Me.btnRowDelete = New System.Windows.Forms.Button
        Me.gpbFile = New System.Windows.Forms.GroupBox
        Me.btnClose = New System.Windows.Forms.Button
        CType(Me.dsKasagi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsMaterial, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvMaterialMainte, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbEdit.SuspendLayout()
        Me.gpbFile.SuspendLayout()
        Me.SuspendLayout()
        '
        'dsKasagi
        '
        Me.dsKasagi.DataSetName = "dsKasagi"
        Me.dsKasagi.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'bsMaterial
        '
        Me.bsMaterial.DataMember = "Material"
        Me.bsMaterial.DataSource = Me.dsKasagi
        '
        'dgvMaterialMainte
        '
        Me.dgvMaterialMainte.AllowUserToAddRows = False
        Me.dgvMaterialMainte.AllowUserToDeleteRows = False
        Me.dgvMaterialMainte.AllowUserToResizeColumns = False
        Me.dgvMaterialMainte.AllowUserToResizeRows = False
        Me.dgvMaterialMainte.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.dgvMaterialMainte.AutoGenerateColumns = False
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvMaterialMainte.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.dgvMaterialMainte.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvMaterialMainte.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.clmID, Me.clmMaterialName})
        Me.dgvMaterialMainte.DataSource = Me.bsMaterial
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(187, Byte), Integer))
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvMaterialMainte.DefaultCellStyle = DataGridViewCellStyle3
        Me.dgvMaterialMainte.EnterFocus = Gslsn08.Win.Forms.DataGridView_Cust.EnterMode_Type.Ctrl_Enter
        Me.dgvMaterialMainte.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.dgvMaterialMainte.Location = New System.Drawing.Point(8, 8)
        Me.dgvMaterialMainte.Name = "dgvMaterialMainte"
        Me.dgvMaterialMainte.RowHeadersWidth = 33
        Me.dgvMaterialMainte.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.Color.Black
        Me.dgvMaterialMainte.RowsDefaultCellStyle = DataGridViewCellStyle4
        Me.dgvMaterialMainte.RowTemplate.Height = 21
        Me.dgvMaterialMainte.ShowRowNumber = True
        Me.dgvMaterialMainte.Size = New System.Drawing.Size(192, 160)
        Me.dgvMaterialMainte.TabIndex = 0
        '
        'clmID
        '
        Me.clmID.DataPropertyName = "ID"
        Me.clmID.HeaderText = "ID"
        Me.clmID.Name = "clmID"
        Me.clmID.Visible = False
        '
        'clmMaterialName
        '
        Me.clmMaterialName.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.clmMaterialName.DataPropertyName = "MaterialName"
        DataGridViewCellStyle2.NullValue = "<<材質名>>"
        Me.clmMaterialName.DefaultCellStyle = DataGridViewCellStyle2
        Me.clmMaterialName.HeaderText = "材　質　名"
        Me.clmMaterialName.MaxInputLength = 8
        Me.clmMaterialName.Name = "clmMaterialName"
        Me.clmMaterialName.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        '
        'MaterialTableAdapter
        '
        Me.MaterialTableAdapter.ClearBeforeFill = True
        '
        'gpbEdit
        '
        Me.gpbEdit.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbEdit.Controls.Add(Me.btnRowAdd)
        Me.gpbEdit.Controls.Add(Me.btnRowDelete)
        Me.gpbEdit.Location = New System.Drawing.Point(207, 8)
        Me.gpbEdit.Name = "gpbEdit"
        Me.gpbEdit.Size = New System.Drawing.Size(88, 96)
        Me.gpbEdit.TabIndex = 2
        Me.gpbEdit.TabStop = False
        '
        'btnRowAdd
        '
        Me.btnRowAdd.Location = New System.Drawing.Point(6, 24)
        Me.btnRowAdd.Name = "btnRowAdd"
        Me.btnRowAdd.Size = New System.Drawing.Size(75, 23)
        Me.btnRowAdd.TabIndex = 0
        Me.btnRowAdd.Text = "行追加"
        Me.btnRowAdd.UseVisualStyleBackColor = True
        '
        'btnRowDelete
        '
        Me.btnRowDelete.Location = New System.Drawing.Point(6, 56)
        Me.btnRowDelete.Name = "btnRowDelete"
        Me.btnRowDelete.Size = New System.Drawing.Size(75, 23)
        Me.btnRowDelete.TabIndex = 1
        Me.btnRowDelete.Text = "行削除"
        Me.btnRowDelete.UseVisualStyleBackColor = True
        '
        'gpbFile
        '
        Me.gpbFile.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbFile.Controls.Add(Me.btnClose)
        Me.gpbFile.Location = New System.Drawing.Point(207, 120)
        Me.gpbFile.Name = "gpbFile"
        Me.gpbFile.Size = New System.Drawing.Size(88, 48)
        Me.gpbFile.TabIndex = 4
        Me.gpbFile.TabStop = False
        '
        'btnClose
        '
        Me.btnClose.Location = New System.Drawing.Point(6, 16)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(75, 23)
        Me.btnClose.TabIndex = 1
        Me.btnClose.Text = "閉じる"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'FrmMaterialEdit
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(302, 178)
        Me.Controls.Add(Me.gpbFile)
        Me.Controls.Add(Me.gpbEdit)
        Me.Controls.Add(Me.dgvMaterialMainte)
        Me.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FormMaximumSize = New System.Drawing.Size(-1, 1200)
        Me.FormMaxWidth = True
        Me.FormMinimumSize = New System.Drawing.Size(-1, 212)
        Me.FormMinWidth = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FrmMaterialEdit"
        Me.ShowInTaskbar = False
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Show
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "笠木の材質の編集"
        CType(Me.dsKasagi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsMaterial, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvMaterialMainte, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbEdit.ResumeLayout(False)
        Me.gpbFile.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents dsKasagi As DMKasagi.dsKasagi
    Friend WithEvents bsMaterial As System.Windows.Forms.BindingSource
    Friend WithEvents dgvMaterialMainte As Gslsn08.Win.Forms.DataGridView_Cust
    Friend WithEvents MaterialTableAdapter As DMKasagi.dsKasagiTableAdapters.MaterialTableAdapter
    Friend WithEvents gpbEdit As System.Windows.Forms.GroupBox
    Friend WithEvents btnRowAdd As System.Windows.Forms.Button
    Friend WithEvents btnRowDelete As System.Windows.Forms.Button
    Friend WithEvents gpbFile As System.Windows.Forms.GroupBox
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents clmID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clmMaterialName As System.Windows.Forms.DataGridViewTextBoxColumn

End Class
