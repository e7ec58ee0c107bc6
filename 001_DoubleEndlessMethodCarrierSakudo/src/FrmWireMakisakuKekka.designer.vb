<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmWireMakisakuKekka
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

    'Windows フォーム デザイナに必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナに必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Label1 As System.Windows.Forms.Label
        Dim Label45 As System.Windows.Forms.Label
        Dim Label3 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmWireMakisakuKekka))
        Me.lblMakiage = New System.Windows.Forms.Label
        Me.sf3 = New System.Windows.Forms.Label
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.T_Thmax = New System.Windows.Forms.Label
        Me.T_Th = New System.Windows.Forms.Label
        Me.Label38 = New System.Windows.Forms.Label
        Me.Thmax = New System.Windows.Forms.Label
        Me.Th = New System.Windows.Forms.Label
        Me.gpbCalc = New System.Windows.Forms.GroupBox
        Me.btnPre = New System.Windows.Forms.Button
        Me.btnMenu = New System.Windows.Forms.Button
        Label1 = New System.Windows.Forms.Label
        Label45 = New System.Windows.Forms.Label
        Label3 = New System.Windows.Forms.Label
        Me.GroupBox5.SuspendLayout()
        Me.gpbCalc.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.ForeColor = System.Drawing.Color.Red
        Label1.Location = New System.Drawing.Point(38, 62)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(149, 12)
        Label1.TabIndex = 0
        Label1.Text = "∴  Tm / Tmmax ( sf4 ) ="
        '
        'Label45
        '
        Label45.AutoSize = True
        Label45.Location = New System.Drawing.Point(58, 15)
        Label45.Name = "Label45"
        Label45.Size = New System.Drawing.Size(191, 12)
        Label45.TabIndex = 0
        Label45.Text = "巻上エンドレス索切断荷重 (Tm) ="
        '
        'Label3
        '
        Label3.AutoSize = True
        Label3.ForeColor = System.Drawing.Color.Red
        Label3.Location = New System.Drawing.Point(320, 62)
        Label3.Name = "Label3"
        Label3.Size = New System.Drawing.Size(59, 12)
        Label3.TabIndex = 0
        Label3.Text = "～ NOT OK"
        '
        'lblMakiage
        '
        Me.lblMakiage.AutoSize = True
        Me.lblMakiage.ForeColor = System.Drawing.Color.Red
        Me.lblMakiage.Location = New System.Drawing.Point(252, 62)
        Me.lblMakiage.Name = "lblMakiage"
        Me.lblMakiage.Size = New System.Drawing.Size(47, 12)
        Me.lblMakiage.TabIndex = 0
        Me.lblMakiage.Text = "＜ 4.0 "
        '
        'sf3
        '
        Me.sf3.AutoSize = True
        Me.sf3.ForeColor = System.Drawing.Color.Red
        Me.sf3.Location = New System.Drawing.Point(196, 62)
        Me.sf3.Name = "sf3"
        Me.sf3.Size = New System.Drawing.Size(41, 12)
        Me.sf3.TabIndex = 0
        Me.sf3.Text = "99.99 "
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.Label5)
        Me.GroupBox5.Controls.Add(Me.T_Thmax)
        Me.GroupBox5.Controls.Add(Me.T_Th)
        Me.GroupBox5.Controls.Add(Me.Label38)
        Me.GroupBox5.Controls.Add(Me.Thmax)
        Me.GroupBox5.Controls.Add(Me.Th)
        Me.GroupBox5.Controls.Add(Label3)
        Me.GroupBox5.Controls.Add(Me.lblMakiage)
        Me.GroupBox5.Controls.Add(Me.sf3)
        Me.GroupBox5.Controls.Add(Label1)
        Me.GroupBox5.Controls.Add(Label45)
        Me.GroupBox5.Location = New System.Drawing.Point(40, 12)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(681, 89)
        Me.GroupBox5.TabIndex = 17
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "荷重負荷時"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(237, 36)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(11, 12)
        Me.Label5.TabIndex = 2
        Me.Label5.Text = "="
        '
        'T_Thmax
        '
        Me.T_Thmax.AutoSize = True
        Me.T_Thmax.Location = New System.Drawing.Point(330, 36)
        Me.T_Thmax.Name = "T_Thmax"
        Me.T_Thmax.Size = New System.Drawing.Size(17, 12)
        Me.T_Thmax.TabIndex = 2
        Me.T_Thmax.Text = "KN"
        '
        'T_Th
        '
        Me.T_Th.AutoSize = True
        Me.T_Th.Location = New System.Drawing.Point(330, 15)
        Me.T_Th.Name = "T_Th"
        Me.T_Th.Size = New System.Drawing.Size(17, 12)
        Me.T_Th.TabIndex = 2
        Me.T_Th.Text = "KN"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(58, 36)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(131, 12)
        Me.Label38.TabIndex = 1
        Me.Label38.Text = "最大張力     (Tmmax) "
        '
        'Thmax
        '
        Me.Thmax.AutoSize = True
        Me.Thmax.Location = New System.Drawing.Point(255, 36)
        Me.Thmax.Name = "Thmax"
        Me.Thmax.Size = New System.Drawing.Size(53, 12)
        Me.Thmax.TabIndex = 1
        Me.Thmax.Text = "@@@@@@@@"
        Me.Thmax.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Th
        '
        Me.Th.AutoSize = True
        Me.Th.Location = New System.Drawing.Point(255, 15)
        Me.Th.Name = "Th"
        Me.Th.Size = New System.Drawing.Size(53, 12)
        Me.Th.TabIndex = 1
        Me.Th.Text = "@@@@@@@@"
        Me.Th.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'gpbCalc
        '
        Me.gpbCalc.Controls.Add(Me.btnPre)
        Me.gpbCalc.Controls.Add(Me.btnMenu)
        Me.gpbCalc.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.gpbCalc.Location = New System.Drawing.Point(481, 154)
        Me.gpbCalc.Name = "gpbCalc"
        Me.gpbCalc.Size = New System.Drawing.Size(240, 41)
        Me.gpbCalc.TabIndex = 18
        Me.gpbCalc.TabStop = False
        '
        'btnPre
        '
        Me.btnPre.Location = New System.Drawing.Point(9, 11)
        Me.btnPre.Name = "btnPre"
        Me.btnPre.Size = New System.Drawing.Size(109, 26)
        Me.btnPre.TabIndex = 1
        Me.btnPre.Tag = "1"
        Me.btnPre.Text = "<< 前へ"
        Me.btnPre.UseVisualStyleBackColor = True
        '
        'btnMenu
        '
        Me.btnMenu.Location = New System.Drawing.Point(123, 11)
        Me.btnMenu.Name = "btnMenu"
        Me.btnMenu.Size = New System.Drawing.Size(109, 26)
        Me.btnMenu.TabIndex = 2
        Me.btnMenu.Tag = "0"
        Me.btnMenu.Text = "メインメニューへ"
        Me.btnMenu.UseVisualStyleBackColor = True
        '
        'FrmWireMakisakuKekka
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(752, 200)
        Me.Controls.Add(Me.gpbCalc)
        Me.Controls.Add(Me.GroupBox5)
        Me.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "FrmWireMakisakuKekka"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ダブルエンドレス方式キャリア索道設計計算+支柱(巻上エンドレス索の強度検討結果)"
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.gpbCalc.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Thmax As System.Windows.Forms.Label
    Friend WithEvents Th As System.Windows.Forms.Label
    Friend WithEvents T_Th As System.Windows.Forms.Label
    Friend WithEvents T_Thmax As System.Windows.Forms.Label
    Friend WithEvents gpbCalc As System.Windows.Forms.GroupBox
    Friend WithEvents btnPre As System.Windows.Forms.Button
    Friend WithEvents btnMenu As System.Windows.Forms.Button
    Friend WithEvents sf3 As System.Windows.Forms.Label
    Friend WithEvents lblMakiage As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
End Class
