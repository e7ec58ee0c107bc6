<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmWireNisakuKekka
    Inherits System.Windows.Forms.Form

    'Form はコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmWireNisakuKekka))
        Me.lblNiage = New System.Windows.Forms.Label()
        Me.sf5 = New System.Windows.Forms.Label()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Tnmax = New System.Windows.Forms.Label()
        Me.T_Tnmax = New System.Windows.Forms.Label()
        Me.T_Tn = New System.Windows.Forms.Label()
        Me.Tn = New System.Windows.Forms.Label()
        Me.gpbCalc = New System.Windows.Forms.GroupBox()
        Me.btnPre = New System.Windows.Forms.Button()
        Me.btnMenu = New System.Windows.Forms.Button()
        Dim Label1 As System.Windows.Forms.Label
        Dim Label45 As System.Windows.Forms.Label
        Dim Label3 As System.Windows.Forms.Label
        Label1 = New System.Windows.Forms.Label()
        Label45 = New System.Windows.Forms.Label()
        Label3 = New System.Windows.Forms.Label()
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
        Label1.Text = "∴  Tn / Tnmax ( sf5 ) ="
        '
        'Label45
        '
        Label45.AutoSize = True
        Label45.Location = New System.Drawing.Point(58, 15)
        Label45.Name = "Label45"
        Label45.Size = New System.Drawing.Size(179, 12)
        Label45.TabIndex = 0
        Label45.Text = "巻上(荷上げ)索切断荷重 (Tn) ="
        '
        'Label3
        '
        Label3.AutoSize = True
        Label3.ForeColor = System.Drawing.Color.Red
        Label3.Location = New System.Drawing.Point(309, 62)
        Label3.Name = "Label3"
        Label3.Size = New System.Drawing.Size(59, 12)
        Label3.TabIndex = 0
        Label3.Text = "～ NOT OK"
        '
        'lblNiage
        '
        Me.lblNiage.AutoSize = True
        Me.lblNiage.ForeColor = System.Drawing.Color.Red
        Me.lblNiage.Location = New System.Drawing.Point(217, 62)
        Me.lblNiage.Name = "lblNiage"
        Me.lblNiage.Size = New System.Drawing.Size(47, 12)
        Me.lblNiage.TabIndex = 0
        Me.lblNiage.Text = " <  4.0"
        '
        'sf5
        '
        Me.sf5.AutoSize = True
        Me.sf5.ForeColor = System.Drawing.Color.Red
        Me.sf5.Location = New System.Drawing.Point(176, 62)
        Me.sf5.Name = "sf5"
        Me.sf5.Size = New System.Drawing.Size(41, 12)
        Me.sf5.TabIndex = 0
        Me.sf5.Text = "99.99 "
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.Label38)
        Me.GroupBox5.Controls.Add(Me.Tnmax)
        Me.GroupBox5.Controls.Add(Me.T_Tnmax)
        Me.GroupBox5.Controls.Add(Me.T_Tn)
        Me.GroupBox5.Controls.Add(Me.Tn)
        Me.GroupBox5.Controls.Add(Label3)
        Me.GroupBox5.Controls.Add(Me.lblNiage)
        Me.GroupBox5.Controls.Add(Me.sf5)
        Me.GroupBox5.Controls.Add(Label1)
        Me.GroupBox5.Controls.Add(Label45)
        Me.GroupBox5.Location = New System.Drawing.Point(46, 7)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(661, 89)
        Me.GroupBox5.TabIndex = 17
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "荷重負荷時"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(58, 36)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(179, 12)
        Me.Label38.TabIndex = 1
        Me.Label38.Text = "最大張力     (Tnmax)        ="
        '
        'Tnmax
        '
        Me.Tnmax.AutoSize = True
        Me.Tnmax.Location = New System.Drawing.Point(253, 36)
        Me.Tnmax.Name = "Tnmax"
        Me.Tnmax.Size = New System.Drawing.Size(53, 12)
        Me.Tnmax.TabIndex = 1
        Me.Tnmax.Text = "@@@@@@@@"
        '
        'T_Tnmax
        '
        Me.T_Tnmax.AutoSize = True
        Me.T_Tnmax.Location = New System.Drawing.Point(320, 36)
        Me.T_Tnmax.Name = "T_Tnmax"
        Me.T_Tnmax.Size = New System.Drawing.Size(17, 12)
        Me.T_Tnmax.TabIndex = 1
        Me.T_Tnmax.Text = "KN"
        '
        'T_Tn
        '
        Me.T_Tn.AutoSize = True
        Me.T_Tn.Location = New System.Drawing.Point(320, 15)
        Me.T_Tn.Name = "T_Tn"
        Me.T_Tn.Size = New System.Drawing.Size(17, 12)
        Me.T_Tn.TabIndex = 1
        Me.T_Tn.Text = "KN"
        '
        'Tn
        '
        Me.Tn.AutoSize = True
        Me.Tn.Location = New System.Drawing.Point(253, 15)
        Me.Tn.Name = "Tn"
        Me.Tn.Size = New System.Drawing.Size(53, 12)
        Me.Tn.TabIndex = 1
        Me.Tn.Text = "@@@@@@@@"
        '
        'gpbCalc
        '
        Me.gpbCalc.Controls.Add(Me.btnPre)
        Me.gpbCalc.Controls.Add(Me.btnMenu)
        Me.gpbCalc.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.gpbCalc.Location = New System.Drawing.Point(474, 151)
        Me.gpbCalc.Name = "gpbCalc"
        Me.gpbCalc.Size = New System.Drawing.Size(233, 39)
        Me.gpbCalc.TabIndex = 18
        Me.gpbCalc.TabStop = False
        '
        'btnPre
        '
        Me.btnPre.Location = New System.Drawing.Point(6, 10)
        Me.btnPre.Name = "btnPre"
        Me.btnPre.Size = New System.Drawing.Size(109, 26)
        Me.btnPre.TabIndex = 1
        Me.btnPre.Tag = "1"
        Me.btnPre.Text = "<< 前へ"
        Me.btnPre.UseVisualStyleBackColor = True
        '
        'btnMenu
        '
        Me.btnMenu.Location = New System.Drawing.Point(119, 10)
        Me.btnMenu.Name = "btnMenu"
        Me.btnMenu.Size = New System.Drawing.Size(109, 26)
        Me.btnMenu.TabIndex = 2
        Me.btnMenu.Tag = "0"
        Me.btnMenu.Text = "メインメニューへ"
        Me.btnMenu.UseVisualStyleBackColor = True
        '
        'frmWireNisakuKekka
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
        Me.Name = "frmWireNisakuKekka"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ダブルエンドレス方式キャリア索道設計計算+支柱(巻上(荷上)索の強度検討結果)"
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.gpbCalc.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Tnmax As System.Windows.Forms.Label
    Friend WithEvents T_Tnmax As System.Windows.Forms.Label
    Friend WithEvents T_Tn As System.Windows.Forms.Label
    Friend WithEvents Tn As System.Windows.Forms.Label
    Friend WithEvents gpbCalc As System.Windows.Forms.GroupBox
    Friend WithEvents btnPre As System.Windows.Forms.Button
    Friend WithEvents btnMenu As System.Windows.Forms.Button
    Friend WithEvents sf5 As System.Windows.Forms.Label
    Friend WithEvents lblNiage As System.Windows.Forms.Label

End Class
