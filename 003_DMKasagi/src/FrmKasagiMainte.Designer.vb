<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmKasagiMainte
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
        Me.dsKasagi = New DMKasagi.dsKasagi
        Me.bsKasagi = New System.Windows.Forms.BindingSource(Me.components)
        Me.bsMaterial = New System.Windows.Forms.BindingSource(Me.components)
        Me.taKasagi = New DMKasagi.dsKasagiTableAdapters.KasagiTableAdapter
        Me.taMaterial = New DMKasagi.dsKasagiTableAdapters.MaterialTableAdapter
        Me.dgvKasagiMainte = New Gslsn08.Win.Forms.DataGridView_Cust
        Me.clmID = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.clmMaterial = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.clmName = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.clmUnitWeight = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.clmCrossSection = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.clmModulaOfSectionZv = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.clmModulaOfSectionZy = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.clmCompressiveStressSI = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.clmCompressiveStressCGS = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.clmShearStressSI = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.clmShearStressCGS = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.clmDanmen2RadiusIx = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.clmDanmen2RadiusIy = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.gpbEdit = New System.Windows.Forms.GroupBox
        Me.btnRowAdd = New System.Windows.Forms.Button
        Me.btnRowDelete = New System.Windows.Forms.Button
        Me.btnEditCancel = New System.Windows.Forms.Button
        Me.gpbMaterial = New System.Windows.Forms.GroupBox
        Me.btnMaterial = New System.Windows.Forms.Button
        Me.gpbFile = New System.Windows.Forms.GroupBox
        Me.btnSave = New System.Windows.Forms.Button
        Me.btnClose = New System.Windows.Forms.Button
        CType(Me.dsKasagi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsKasagi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsMaterial, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvKasagiMainte, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbEdit.SuspendLayout()
        Me.gpbMaterial.SuspendLayout()
        Me.gpbFile.SuspendLayout()
        Me.SuspendLayout()
        '
        'dsKasagi
        '
        Me.dsKasagi.DataSetName = "dsKasagi"
        '
        'bsKasagi
        '
        Me.bsKasagi.DataMember = "Kasagi"
        Me.bsKasagi.DataSource = Me.dsKasagi
        '
        'bsMaterial
        '
        Me.bsMaterial.DataMember = "Material"
        Me.bsMaterial.DataSource = Me.dsKasagi
        '
        'taKasagi
        '
        Me.taKasagi.ClearBeforeFill = True
        '
        'taMaterial
        '
        Me.taMaterial.ClearBeforeFill = True
        '
        'dgvKasagiMainte
        '
        Me.dgvKasagiMainte.AllowUserToAddRows = False
        Me.dgvKasagiMainte.AllowUserToDeleteRows = False
        Me.dgvKasagiMainte.AllowUserToResizeRows = False
        Me.dgvKasagiMainte.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgvKasagiMainte.AutoGenerateColumns = False
        Me.dgvKasagiMainte.ColumnHeadersDefaultCellStyle.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.dgvKasagiMainte.ColumnHeadersDefaultCellStyle.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvKasagiMainte.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvKasagiMainte.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.clmID, Me.clmName, Me.clmMaterial, Me.clmUnitWeight, Me.clmCrossSection, Me.clmModulaOfSectionZv, Me.clmModulaOfSectionZy, Me.clmCompressiveStressSI, Me.clmCompressiveStressCGS, Me.clmShearStressSI, Me.clmShearStressCGS, Me.clmDanmen2RadiusIx, Me.clmDanmen2RadiusIy})
        Me.dgvKasagiMainte.DataSource = Me.bsKasagi
        Me.dgvKasagiMainte.EnterFocus = Gslsn08.Win.Forms.DataGridView_Cust.EnterMode_Type.Yes
        Me.dgvKasagiMainte.Location = New System.Drawing.Point(8, 8)
        Me.dgvKasagiMainte.Name = "dgvKasagiMainte"
        Me.dgvKasagiMainte.RowHeadersWidth = 40
        Me.dgvKasagiMainte.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.dgvKasagiMainte.RowTemplate.Height = 21
        Me.dgvKasagiMainte.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvKasagiMainte.ShowRowNumber = True
        Me.dgvKasagiMainte.Size = New System.Drawing.Size(896, 320)
        Me.dgvKasagiMainte.TabIndex = 0
        '
        'clmID
        '
        Me.clmID.DataPropertyName = "ID"
        Me.clmID.HeaderText = "ID"
        Me.clmID.Name = "clmID"
        Me.clmID.ReadOnly = True
        Me.clmID.Visible = False
        '
        'clmMaterial
        '
        Me.clmMaterial.CellTemplate = New MaterialComboBoxCell
        Me.clmMaterial.DataPropertyName = "Material"
        Me.clmMaterial.DataSource = Me.bsMaterial
        Me.clmMaterial.DisplayMember = "MaterialName"
        Me.clmMaterial.ValueMember = "ID"
        Me.clmMaterial.HeaderText = "材質"
        Me.clmMaterial.Name = "clmMaterial"
        Me.clmMaterial.Width = 80
        '
        'clmName
        '
        Me.clmName.DataPropertyName = "Name"
        Me.clmName.HeaderText = "名称"
        Me.clmName.MaxInputLength = 30
        Me.clmName.Name = "clmName"
        Me.clmName.Width = 120
        Me.clmName.DefaultCellStyle.NullValue = "<<名称>>"
        '
        'clmUnitWeight
        '
        Me.clmUnitWeight.DataPropertyName = "UnitWeight"
        Me.clmUnitWeight.HeaderText = "単位重量" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "[kg/m]"
        Me.clmUnitWeight.MaxInputLength = 5
        Me.clmUnitWeight.Name = "clmUnitWeight"
        Me.clmUnitWeight.Width = 60
        Me.clmUnitWeight.DefaultCellStyle.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.clmUnitWeight.DefaultCellStyle.Format = "N1"
        '
        'clmCrossSection
        '
        Me.clmCrossSection.DataPropertyName = "CrossSection"
        Me.clmCrossSection.HeaderText = "断面積" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "A" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "[cm²]"
        Me.clmCrossSection.MaxInputLength = 6
        Me.clmCrossSection.Name = "clmCrossSection"
        Me.clmCrossSection.Width = 60
        Me.clmCrossSection.DefaultCellStyle.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.clmCrossSection.DefaultCellStyle.Format = "N2"
        '
        'clmModulaOfSectionZv
        '
        Me.clmModulaOfSectionZv.DataPropertyName = "ModulaOfSectionZv"
        Me.clmModulaOfSectionZv.HeaderText = "断面係数" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Zv" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "[cm³]"
        Me.clmModulaOfSectionZv.MaxInputLength = 4
        Me.clmModulaOfSectionZv.Name = "clmModulaOfSectionZv"
        Me.clmModulaOfSectionZv.Width = 60
        Me.clmModulaOfSectionZv.DefaultCellStyle.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        '
        'clmModulaOfSectionZy
        '
        Me.clmModulaOfSectionZy.DataPropertyName = "ModulaOfSectionZy"
        Me.clmModulaOfSectionZy.HeaderText = "断面係数" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Zy" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "[cm³]"
        Me.clmModulaOfSectionZy.MaxInputLength = 4
        Me.clmModulaOfSectionZy.Name = "clmModulaOfSectionZy"
        Me.clmModulaOfSectionZy.Width = 60
        Me.clmModulaOfSectionZy.DefaultCellStyle.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        '
        'clmCompressiveStressSI
        '
        Me.clmCompressiveStressSI.DataPropertyName = "CompressiveStressSI"
        Me.clmCompressiveStressSI.HeaderText = "許容圧縮" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "応力度" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "[N/mm²]"
        Me.clmCompressiveStressSI.MaxInputLength = 5
        Me.clmCompressiveStressSI.Name = "clmCompressiveStressSI"
        Me.clmCompressiveStressSI.Width = 64
        Me.clmCompressiveStressSI.DefaultCellStyle.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.clmCompressiveStressSI.DefaultCellStyle.Format = "N1"
        '
        'clmCompressiveStressCGS
        '
        Me.clmCompressiveStressCGS.DataPropertyName = "CompressiveStressCGS"
        Me.clmCompressiveStressCGS.HeaderText = "許容圧縮" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "応力度" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "[kgf/cm²]"
        Me.clmCompressiveStressCGS.MaxInputLength = 4
        Me.clmCompressiveStressCGS.Name = "clmCompressiveStressCGS"
        Me.clmCompressiveStressCGS.Width = 70
        Me.clmCompressiveStressCGS.DefaultCellStyle.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        '
        'clmShearStressSI
        '
        Me.clmShearStressSI.DataPropertyName = "ShearStressSI"
        Me.clmShearStressSI.HeaderText = "許容せん断" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "応力度" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "[N/mm²]"
        Me.clmShearStressSI.MaxInputLength = 5
        Me.clmShearStressSI.Name = "clmShearStressSI"
        Me.clmShearStressSI.Width = 70
        Me.clmShearStressSI.DefaultCellStyle.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.clmShearStressSI.DefaultCellStyle.Format = "N1"
        '
        'clmShearStressCGS
        '
        Me.clmShearStressCGS.DataPropertyName = "ShearStressCGS"
        Me.clmShearStressCGS.HeaderText = "許容せん断" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "応力度" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "[kgf/cm²]"
        Me.clmShearStressCGS.MaxInputLength = 4
        Me.clmShearStressCGS.Name = "clmShearStressCGS"
        Me.clmShearStressCGS.Width = 70
        Me.clmShearStressCGS.DefaultCellStyle.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        '
        'clmDanmen2RadiusIx
        '
        Me.clmDanmen2RadiusIx.DataPropertyName = "Danmen2RadiusIx"
        Me.clmDanmen2RadiusIx.HeaderText = "断面二次" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "半径 ix" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "[cm]"
        Me.clmDanmen2RadiusIx.MaxInputLength = 5
        Me.clmDanmen2RadiusIx.Name = "clmDanmen2RadiusIx"
        Me.clmDanmen2RadiusIx.Width = 60
        Me.clmDanmen2RadiusIx.DefaultCellStyle.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.clmDanmen2RadiusIx.DefaultCellStyle.Format = "N2"
        '
        'clmDanmen2RadiusIy
        '
        Me.clmDanmen2RadiusIy.DataPropertyName = "Danmen2RadiusIy"
        Me.clmDanmen2RadiusIy.HeaderText = "断面二次" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "半径 iy" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "[cm]"
        Me.clmDanmen2RadiusIy.MaxInputLength = 5
        Me.clmDanmen2RadiusIy.Name = "clmDanmen2RadiusIy"
        Me.clmDanmen2RadiusIy.Width = 60
        Me.clmDanmen2RadiusIy.DefaultCellStyle.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.clmDanmen2RadiusIy.DefaultCellStyle.Format = "N2"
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
        'gpbMaterial
        '
        Me.gpbMaterial.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.gpbMaterial.Controls.Add(Me.btnMaterial)
        Me.gpbMaterial.Location = New System.Drawing.Point(280, 336)
        Me.gpbMaterial.Name = "gpbMaterial"
        Me.gpbMaterial.Size = New System.Drawing.Size(104, 48)
        Me.gpbMaterial.TabIndex = 2
        Me.gpbMaterial.TabStop = False
        '
        'btnMaterial
        '
        Me.btnMaterial.Location = New System.Drawing.Point(8, 16)
        Me.btnMaterial.Name = "btnMaterial"
        Me.btnMaterial.Size = New System.Drawing.Size(88, 23)
        Me.btnMaterial.TabIndex = 0
        Me.btnMaterial.Text = "材質の編集"
        Me.btnMaterial.UseVisualStyleBackColor = True
        '
        'gpbFile
        '
        Me.gpbFile.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbFile.Controls.Add(Me.btnSave)
        Me.gpbFile.Controls.Add(Me.btnClose)
        Me.gpbFile.Location = New System.Drawing.Point(720, 336)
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
        'FrmKasagiMainte
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(912, 392)
        Me.Controls.Add(Me.gpbFile)
        Me.Controls.Add(Me.gpbMaterial)
        Me.Controls.Add(Me.gpbEdit)
        Me.Controls.Add(Me.dgvKasagiMainte)
        Me.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FormMaximumSize = New System.Drawing.Size(-1, 1200)
        Me.FormMaxWidth = True
        Me.FormMinimumSize = New System.Drawing.Size(-1, 300)
        Me.FormMinWidth = True
        Me.Name = "FrmKasagiMainte"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Show
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "笠木メンテナンス"
        CType(Me.dsKasagi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsKasagi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsMaterial, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvKasagiMainte, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbEdit.ResumeLayout(False)
        Me.gpbMaterial.ResumeLayout(False)
        Me.gpbFile.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents dsKasagi As DMKasagi.dsKasagi
    Friend WithEvents bsKasagi As System.Windows.Forms.BindingSource
    Friend WithEvents bsMaterial As System.Windows.Forms.BindingSource
    Friend WithEvents taKasagi As DMKasagi.dsKasagiTableAdapters.KasagiTableAdapter
    Friend WithEvents taMaterial As DMKasagi.dsKasagiTableAdapters.MaterialTableAdapter
    Friend WithEvents dgvKasagiMainte As Gslsn08.Win.Forms.DataGridView_Cust
    Friend WithEvents clmID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clmMaterial As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents clmName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clmUnitWeight As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clmCrossSection As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clmModulaOfSectionZv As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clmModulaOfSectionZy As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clmCompressiveStressSI As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clmCompressiveStressCGS As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clmShearStressSI As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clmShearStressCGS As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clmDanmen2RadiusIx As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clmDanmen2RadiusIy As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents gpbEdit As System.Windows.Forms.GroupBox
    Friend WithEvents btnRowAdd As System.Windows.Forms.Button
    Friend WithEvents btnRowDelete As System.Windows.Forms.Button
    Friend WithEvents btnEditCancel As System.Windows.Forms.Button
    Friend WithEvents gpbMaterial As System.Windows.Forms.GroupBox
    Friend WithEvents btnMaterial As System.Windows.Forms.Button
    Friend WithEvents gpbFile As System.Windows.Forms.GroupBox
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents btnClose As System.Windows.Forms.Button
End Class
