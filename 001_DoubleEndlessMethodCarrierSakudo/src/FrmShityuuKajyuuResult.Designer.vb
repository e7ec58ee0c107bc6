<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmShityuuKajyuuResult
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

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Label19 As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Dim Label3 As System.Windows.Forms.Label
        Dim Label4 As System.Windows.Forms.Label
        Dim Label5 As System.Windows.Forms.Label
        Dim Label6 As System.Windows.Forms.Label
        Dim Label7 As System.Windows.Forms.Label
        Dim Label8 As System.Windows.Forms.Label
        Dim Label9 As System.Windows.Forms.Label
        Me.gpbViewPrintTani = New System.Windows.Forms.GroupBox()
        Me.rdoSi = New System.Windows.Forms.RadioButton()
        Me.rdoCgs = New System.Windows.Forms.RadioButton()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.lblSakudouName = New System.Windows.Forms.Label()
        Me.gpbShityuKajyu = New System.Windows.Forms.GroupBox()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.lblSagyoujiColumnHeader = New System.Windows.Forms.Label()
        Me.lblBouhujiColumnHeader = New System.Windows.Forms.Label()
        Me.lblSagyouSuityokuKajyu = New System.Windows.Forms.Label()
        Me.lblSagyouSuiheiTateKajyu = New System.Windows.Forms.Label()
        Me.lblSagyouSuiheiYokoKajyu = New System.Windows.Forms.Label()
        Me.lblBouhuSuityokuKajyu = New System.Windows.Forms.Label()
        Me.lblBouhuSuiheiYokoKajyu = New System.Windows.Forms.Label()
        Me.gpbButton = New System.Windows.Forms.GroupBox()
        Me.btnPre = New System.Windows.Forms.Button()
        Me.btnGoBackToMainmenu = New System.Windows.Forms.Button()
        Me.btnPrint = New System.Windows.Forms.Button()
        Me.btnAllPrint = New System.Windows.Forms.Button()
        Me.btnFileSave = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Label19 = New System.Windows.Forms.Label()
        Label2 = New System.Windows.Forms.Label()
        Label3 = New System.Windows.Forms.Label()
        Label4 = New System.Windows.Forms.Label()
        Label5 = New System.Windows.Forms.Label()
        Label6 = New System.Windows.Forms.Label()
        Label7 = New System.Windows.Forms.Label()
        Label8 = New System.Windows.Forms.Label()
        Label9 = New System.Windows.Forms.Label()
        Me.gpbViewPrintTani.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.gpbShityuKajyu.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.gpbButton.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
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
        'Label2
        '
        Label2.AutoSize = True
        Label2.Dock = System.Windows.Forms.DockStyle.Fill
        Label2.Location = New System.Drawing.Point(1, 22)
        Label2.Margin = New System.Windows.Forms.Padding(0)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(75, 20)
        Label2.TabIndex = 0
        Label2.Text = "垂直荷重"
        Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Label3.AutoSize = True
        Label3.Dock = System.Windows.Forms.DockStyle.Fill
        Label3.Location = New System.Drawing.Point(1, 43)
        Label3.Margin = New System.Windows.Forms.Padding(0)
        Label3.Name = "Label3"
        Label3.Size = New System.Drawing.Size(75, 20)
        Label3.TabIndex = 0
        Label3.Text = "水平縦荷重"
        Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Label4.AutoSize = True
        Label4.Dock = System.Windows.Forms.DockStyle.Fill
        Label4.Location = New System.Drawing.Point(1, 64)
        Label4.Margin = New System.Windows.Forms.Padding(0)
        Label4.Name = "Label4"
        Label4.Size = New System.Drawing.Size(75, 19)
        Label4.TabIndex = 0
        Label4.Text = "水平横荷重"
        Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Label5.AutoSize = True
        Label5.Dock = System.Windows.Forms.DockStyle.Fill
        Label5.Location = New System.Drawing.Point(77, 22)
        Label5.Margin = New System.Windows.Forms.Padding(0)
        Label5.Name = "Label5"
        Label5.Size = New System.Drawing.Size(50, 20)
        Label5.TabIndex = 0
        Label5.Text = "Vs"
        Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Label6.AutoSize = True
        Label6.Dock = System.Windows.Forms.DockStyle.Fill
        Label6.Location = New System.Drawing.Point(77, 43)
        Label6.Margin = New System.Windows.Forms.Padding(0)
        Label6.Name = "Label6"
        Label6.Size = New System.Drawing.Size(50, 20)
        Label6.TabIndex = 0
        Label6.Text = "Hys"
        Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Label7.AutoSize = True
        Label7.Dock = System.Windows.Forms.DockStyle.Fill
        Label7.Location = New System.Drawing.Point(77, 64)
        Label7.Margin = New System.Windows.Forms.Padding(0)
        Label7.Name = "Label7"
        Label7.Size = New System.Drawing.Size(50, 19)
        Label7.TabIndex = 0
        Label7.Text = "Hx"
        Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label8
        '
        Label8.AutoSize = True
        Label8.Dock = System.Windows.Forms.DockStyle.Fill
        Label8.Location = New System.Drawing.Point(219, 22)
        Label8.Margin = New System.Windows.Forms.Padding(0)
        Label8.Name = "Label8"
        Label8.Size = New System.Drawing.Size(50, 20)
        Label8.TabIndex = 0
        Label8.Text = "Vsb"
        Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label9
        '
        Label9.AutoSize = True
        Label9.Dock = System.Windows.Forms.DockStyle.Fill
        Label9.Location = New System.Drawing.Point(219, 64)
        Label9.Margin = New System.Windows.Forms.Padding(0)
        Label9.Name = "Label9"
        Label9.Size = New System.Drawing.Size(50, 19)
        Label9.TabIndex = 0
        Label9.Text = "Hxb"
        Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'gpbViewPrintTani
        '
        Me.gpbViewPrintTani.Controls.Add(Me.rdoSi)
        Me.gpbViewPrintTani.Controls.Add(Me.rdoCgs)
        Me.gpbViewPrintTani.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.gpbViewPrintTani.Location = New System.Drawing.Point(8, 8)
        Me.gpbViewPrintTani.Name = "gpbViewPrintTani"
        Me.gpbViewPrintTani.Size = New System.Drawing.Size(416, 40)
        Me.gpbViewPrintTani.TabIndex = 0
        Me.gpbViewPrintTani.TabStop = False
        Me.gpbViewPrintTani.Text = "表示（印刷）単位の切替"
        '
        'rdoSi
        '
        Me.rdoSi.AutoSize = True
        Me.rdoSi.ForeColor = System.Drawing.Color.Blue
        Me.rdoSi.Location = New System.Drawing.Point(80, 16)
        Me.rdoSi.Name = "rdoSi"
        Me.rdoSi.Size = New System.Drawing.Size(113, 16)
        Me.rdoSi.TabIndex = 0
        Me.rdoSi.Text = "SI単位系 [ kN ]"
        Me.rdoSi.UseVisualStyleBackColor = True
        '
        'rdoCgs
        '
        Me.rdoCgs.AutoSize = True
        Me.rdoCgs.ForeColor = System.Drawing.Color.Blue
        Me.rdoCgs.Location = New System.Drawing.Point(272, 16)
        Me.rdoCgs.Name = "rdoCgs"
        Me.rdoCgs.Size = New System.Drawing.Size(125, 16)
        Me.rdoCgs.TabIndex = 1
        Me.rdoCgs.Text = "CGS単位系 [ kgf ]"
        Me.rdoCgs.UseVisualStyleBackColor = True
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.lblSakudouName)
        Me.GroupBox7.Controls.Add(Label19)
        Me.GroupBox7.Location = New System.Drawing.Point(8, 56)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(416, 40)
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
        'gpbShityuKajyu
        '
        Me.gpbShityuKajyu.Controls.Add(Me.TableLayoutPanel1)
        Me.gpbShityuKajyu.Location = New System.Drawing.Point(8, 104)
        Me.gpbShityuKajyu.Name = "gpbShityuKajyu"
        Me.gpbShityuKajyu.Size = New System.Drawing.Size(416, 120)
        Me.gpbShityuKajyu.TabIndex = 2
        Me.gpbShityuKajyu.TabStop = False
        Me.gpbShityuKajyu.Text = "支柱に加わる荷重検討結果"
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel1.ColumnCount = 5
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 75.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 90.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel1.Controls.Add(Label2, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Label3, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Label4, 0, 3)
        Me.TableLayoutPanel1.Controls.Add(Label5, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Label6, 1, 2)
        Me.TableLayoutPanel1.Controls.Add(Label7, 1, 3)
        Me.TableLayoutPanel1.Controls.Add(Label8, 3, 1)
        Me.TableLayoutPanel1.Controls.Add(Label9, 3, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.lblSagyoujiColumnHeader, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.lblBouhujiColumnHeader, 3, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.lblSagyouSuityokuKajyu, 2, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.lblSagyouSuiheiTateKajyu, 2, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.lblSagyouSuiheiYokoKajyu, 2, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.lblBouhuSuityokuKajyu, 4, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.lblBouhuSuiheiYokoKajyu, 4, 3)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(20, 24)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 4
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(376, 84)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'lblSagyoujiColumnHeader
        '
        Me.lblSagyoujiColumnHeader.AutoSize = True
        Me.TableLayoutPanel1.SetColumnSpan(Me.lblSagyoujiColumnHeader, 2)
        Me.lblSagyoujiColumnHeader.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblSagyoujiColumnHeader.Location = New System.Drawing.Point(77, 1)
        Me.lblSagyoujiColumnHeader.Margin = New System.Windows.Forms.Padding(0)
        Me.lblSagyoujiColumnHeader.Name = "lblSagyoujiColumnHeader"
        Me.lblSagyoujiColumnHeader.Size = New System.Drawing.Size(141, 20)
        Me.lblSagyoujiColumnHeader.TabIndex = 1
        Me.lblSagyoujiColumnHeader.Text = "作業時（16m風速）[]"
        Me.lblSagyoujiColumnHeader.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblBouhujiColumnHeader
        '
        Me.lblBouhujiColumnHeader.AutoSize = True
        Me.TableLayoutPanel1.SetColumnSpan(Me.lblBouhujiColumnHeader, 2)
        Me.lblBouhujiColumnHeader.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblBouhujiColumnHeader.Location = New System.Drawing.Point(219, 1)
        Me.lblBouhujiColumnHeader.Margin = New System.Windows.Forms.Padding(0)
        Me.lblBouhujiColumnHeader.Name = "lblBouhujiColumnHeader"
        Me.lblBouhujiColumnHeader.Size = New System.Drawing.Size(156, 20)
        Me.lblBouhujiColumnHeader.TabIndex = 1
        Me.lblBouhujiColumnHeader.Text = "暴風時（55m風速）[]"
        Me.lblBouhujiColumnHeader.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSagyouSuityokuKajyu
        '
        Me.lblSagyouSuityokuKajyu.AutoSize = True
        Me.lblSagyouSuityokuKajyu.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblSagyouSuityokuKajyu.Location = New System.Drawing.Point(128, 22)
        Me.lblSagyouSuityokuKajyu.Margin = New System.Windows.Forms.Padding(0)
        Me.lblSagyouSuityokuKajyu.Name = "lblSagyouSuityokuKajyu"
        Me.lblSagyouSuityokuKajyu.Size = New System.Drawing.Size(90, 20)
        Me.lblSagyouSuityokuKajyu.TabIndex = 2
        Me.lblSagyouSuityokuKajyu.Text = "@@.@@"
        Me.lblSagyouSuityokuKajyu.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSagyouSuiheiTateKajyu
        '
        Me.lblSagyouSuiheiTateKajyu.AutoSize = True
        Me.lblSagyouSuiheiTateKajyu.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblSagyouSuiheiTateKajyu.Location = New System.Drawing.Point(128, 43)
        Me.lblSagyouSuiheiTateKajyu.Margin = New System.Windows.Forms.Padding(0)
        Me.lblSagyouSuiheiTateKajyu.Name = "lblSagyouSuiheiTateKajyu"
        Me.lblSagyouSuiheiTateKajyu.Size = New System.Drawing.Size(90, 20)
        Me.lblSagyouSuiheiTateKajyu.TabIndex = 3
        Me.lblSagyouSuiheiTateKajyu.Text = "@@.@@"
        Me.lblSagyouSuiheiTateKajyu.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSagyouSuiheiYokoKajyu
        '
        Me.lblSagyouSuiheiYokoKajyu.AutoSize = True
        Me.lblSagyouSuiheiYokoKajyu.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblSagyouSuiheiYokoKajyu.Location = New System.Drawing.Point(128, 64)
        Me.lblSagyouSuiheiYokoKajyu.Margin = New System.Windows.Forms.Padding(0)
        Me.lblSagyouSuiheiYokoKajyu.Name = "lblSagyouSuiheiYokoKajyu"
        Me.lblSagyouSuiheiYokoKajyu.Size = New System.Drawing.Size(90, 19)
        Me.lblSagyouSuiheiYokoKajyu.TabIndex = 4
        Me.lblSagyouSuiheiYokoKajyu.Text = "@@.@@"
        Me.lblSagyouSuiheiYokoKajyu.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblBouhuSuityokuKajyu
        '
        Me.lblBouhuSuityokuKajyu.AutoSize = True
        Me.lblBouhuSuityokuKajyu.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblBouhuSuityokuKajyu.Location = New System.Drawing.Point(270, 22)
        Me.lblBouhuSuityokuKajyu.Margin = New System.Windows.Forms.Padding(0)
        Me.lblBouhuSuityokuKajyu.Name = "lblBouhuSuityokuKajyu"
        Me.lblBouhuSuityokuKajyu.Size = New System.Drawing.Size(105, 20)
        Me.lblBouhuSuityokuKajyu.TabIndex = 5
        Me.lblBouhuSuityokuKajyu.Text = "@@.@@"
        Me.lblBouhuSuityokuKajyu.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblBouhuSuiheiYokoKajyu
        '
        Me.lblBouhuSuiheiYokoKajyu.AutoSize = True
        Me.lblBouhuSuiheiYokoKajyu.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblBouhuSuiheiYokoKajyu.Location = New System.Drawing.Point(270, 64)
        Me.lblBouhuSuiheiYokoKajyu.Margin = New System.Windows.Forms.Padding(0)
        Me.lblBouhuSuiheiYokoKajyu.Name = "lblBouhuSuiheiYokoKajyu"
        Me.lblBouhuSuiheiYokoKajyu.Size = New System.Drawing.Size(105, 19)
        Me.lblBouhuSuiheiYokoKajyu.TabIndex = 6
        Me.lblBouhuSuiheiYokoKajyu.Text = "@@.@@"
        Me.lblBouhuSuiheiYokoKajyu.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'gpbButton
        '
        Me.gpbButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbButton.Controls.Add(Me.btnPre)
        Me.gpbButton.Controls.Add(Me.btnGoBackToMainmenu)
        Me.gpbButton.Controls.Add(Me.btnPrint)
        Me.gpbButton.Controls.Add(Me.btnAllPrint)
        Me.gpbButton.Location = New System.Drawing.Point(80, 227)
        Me.gpbButton.Name = "gpbButton"
        Me.gpbButton.Size = New System.Drawing.Size(344, 48)
        Me.gpbButton.TabIndex = 3
        Me.gpbButton.TabStop = False
        '
        'btnPre
        '
        Me.btnPre.Location = New System.Drawing.Point(152, 16)
        Me.btnPre.Name = "btnPre"
        Me.btnPre.Size = New System.Drawing.Size(72, 23)
        Me.btnPre.TabIndex = 2
        Me.btnPre.Text = "<< 前へ"
        Me.btnPre.UseVisualStyleBackColor = True
        '
        'btnGoBackToMainmenu
        '
        Me.btnGoBackToMainmenu.Location = New System.Drawing.Point(224, 16)
        Me.btnGoBackToMainmenu.Name = "btnGoBackToMainmenu"
        Me.btnGoBackToMainmenu.Size = New System.Drawing.Size(109, 23)
        Me.btnGoBackToMainmenu.TabIndex = 10
        Me.btnGoBackToMainmenu.TabStop = False
        Me.btnGoBackToMainmenu.Tag = "4"
        Me.btnGoBackToMainmenu.Text = "メインメニューへ"
        Me.btnGoBackToMainmenu.UseVisualStyleBackColor = True
        '
        'btnPrint
        '
        Me.btnPrint.Location = New System.Drawing.Point(80, 16)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(70, 23)
        Me.btnPrint.TabIndex = 1
        Me.btnPrint.Text = "印刷"
        Me.btnPrint.UseVisualStyleBackColor = True
        '
        'btnAllPrint
        '
        Me.btnAllPrint.Location = New System.Drawing.Point(10, 16)
        Me.btnAllPrint.Name = "btnAllPrint"
        Me.btnAllPrint.Size = New System.Drawing.Size(70, 23)
        Me.btnAllPrint.TabIndex = 0
        Me.btnAllPrint.Text = "一括印刷"
        Me.btnAllPrint.UseVisualStyleBackColor = True
        '
        'btnFileSave
        '
        Me.btnFileSave.Location = New System.Drawing.Point(8, 16)
        Me.btnFileSave.Name = "btnFileSave"
        Me.btnFileSave.Size = New System.Drawing.Size(48, 23)
        Me.btnFileSave.TabIndex = 11
        Me.btnFileSave.TabStop = False
        Me.btnFileSave.Tag = "8"
        Me.btnFileSave.Text = "保存"
        Me.btnFileSave.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.btnFileSave)
        Me.GroupBox1.Location = New System.Drawing.Point(8, 227)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(65, 48)
        Me.GroupBox1.TabIndex = 12
        Me.GroupBox1.TabStop = False
        '
        'FrmShityuuKajyuuResult
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(434, 284)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.gpbButton)
        Me.Controls.Add(Me.gpbShityuKajyu)
        Me.Controls.Add(Me.GroupBox7)
        Me.Controls.Add(Me.gpbViewPrintTani)
        Me.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.Name = "FrmShityuuKajyuuResult"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "支柱の荷重検討結果"
        Me.gpbViewPrintTani.ResumeLayout(False)
        Me.gpbViewPrintTani.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.gpbShityuKajyu.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.gpbButton.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Protected WithEvents gpbViewPrintTani As System.Windows.Forms.GroupBox
    Protected WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Protected WithEvents gpbShityuKajyu As System.Windows.Forms.GroupBox
    Protected WithEvents rdoSi As System.Windows.Forms.RadioButton
    Protected WithEvents rdoCgs As System.Windows.Forms.RadioButton
    Protected WithEvents lblSakudouName As System.Windows.Forms.Label
    Protected WithEvents lblSagyoujiColumnHeader As System.Windows.Forms.Label
    Protected WithEvents lblBouhujiColumnHeader As System.Windows.Forms.Label
    Protected WithEvents lblSagyouSuityokuKajyu As System.Windows.Forms.Label
    Protected WithEvents lblSagyouSuiheiTateKajyu As System.Windows.Forms.Label
    Protected WithEvents lblSagyouSuiheiYokoKajyu As System.Windows.Forms.Label
    Protected WithEvents lblBouhuSuityokuKajyu As System.Windows.Forms.Label
    Protected WithEvents lblBouhuSuiheiYokoKajyu As System.Windows.Forms.Label
    Protected WithEvents gpbButton As System.Windows.Forms.GroupBox
    Protected WithEvents btnPre As System.Windows.Forms.Button
    Protected WithEvents btnPrint As System.Windows.Forms.Button
    Protected WithEvents btnAllPrint As System.Windows.Forms.Button
    Protected WithEvents btnFileSave As System.Windows.Forms.Button
    Protected WithEvents btnGoBackToMainmenu As System.Windows.Forms.Button
    Protected WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Protected WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
End Class
