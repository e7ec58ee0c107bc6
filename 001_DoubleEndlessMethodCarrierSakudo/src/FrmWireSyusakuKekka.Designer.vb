<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmWireSyusakuKekka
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
        Dim Label39 As System.Windows.Forms.Label
        Dim Label44 As System.Windows.Forms.Label
        Dim Label45 As System.Windows.Forms.Label
        Dim Label46 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmWireSyusakuKekka))
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.T_T1max = New System.Windows.Forms.Label()
        Me.lblSyuAnzen = New System.Windows.Forms.Label()
        Me.Syusf5 = New System.Windows.Forms.Label()
        Me.SyuT1max = New System.Windows.Forms.Label()
        Me.T_T1 = New System.Windows.Forms.Label()
        Me.SyuT1 = New System.Windows.Forms.Label()
        Me.gpbCalc = New System.Windows.Forms.GroupBox()
        Me.btnPre = New System.Windows.Forms.Button()
        Me.btnMenu = New System.Windows.Forms.Button()
        Label39 = New System.Windows.Forms.Label()
        Label44 = New System.Windows.Forms.Label()
        Label45 = New System.Windows.Forms.Label()
        Label46 = New System.Windows.Forms.Label()
        Me.GroupBox5.SuspendLayout()
        Me.gpbCalc.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label39
        '
        Label39.AutoSize = True
        Label39.ForeColor = System.Drawing.Color.Red
        Label39.Location = New System.Drawing.Point(302, 60)
        Label39.Name = "Label39"
        Label39.Size = New System.Drawing.Size(59, 12)
        Label39.TabIndex = 1
        Label39.Text = "～ NOT OK"
        '
        'Label44
        '
        Label44.AutoSize = True
        Label44.ForeColor = System.Drawing.Color.Red
        Label44.Location = New System.Drawing.Point(58, 60)
        Label44.Name = "Label44"
        Label44.Size = New System.Drawing.Size(125, 12)
        Label44.TabIndex = 0
        Label44.Text = "∴Ts/Tsmax( = sf2) ="
        '
        'Label45
        '
        Label45.AutoSize = True
        Label45.Location = New System.Drawing.Point(58, 39)
        Label45.Name = "Label45"
        Label45.Size = New System.Drawing.Size(107, 12)
        Label45.TabIndex = 0
        Label45.Text = "最大張力 (Tsmax) "
        '
        'Label46
        '
        Label46.AutoSize = True
        Label46.Location = New System.Drawing.Point(58, 15)
        Label46.Name = "Label46"
        Label46.Size = New System.Drawing.Size(113, 12)
        Label46.TabIndex = 0
        Label46.Text = "主索切断荷重 (Ts) "
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.Label2)
        Me.GroupBox5.Controls.Add(Me.Label1)
        Me.GroupBox5.Controls.Add(Me.T_T1max)
        Me.GroupBox5.Controls.Add(Label39)
        Me.GroupBox5.Controls.Add(Me.lblSyuAnzen)
        Me.GroupBox5.Controls.Add(Me.Syusf5)
        Me.GroupBox5.Controls.Add(Me.SyuT1max)
        Me.GroupBox5.Controls.Add(Me.T_T1)
        Me.GroupBox5.Controls.Add(Me.SyuT1)
        Me.GroupBox5.Controls.Add(Label44)
        Me.GroupBox5.Controls.Add(Label45)
        Me.GroupBox5.Controls.Add(Label46)
        Me.GroupBox5.Location = New System.Drawing.Point(46, 11)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(661, 89)
        Me.GroupBox5.TabIndex = 9
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "荷重負荷時"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(166, 39)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(11, 12)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "="
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(166, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(11, 12)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "="
        '
        'T_T1max
        '
        Me.T_T1max.AutoSize = True
        Me.T_T1max.Location = New System.Drawing.Point(281, 39)
        Me.T_T1max.Name = "T_T1max"
        Me.T_T1max.Size = New System.Drawing.Size(17, 12)
        Me.T_T1max.TabIndex = 1
        Me.T_T1max.Text = "kN"
        '
        'lblSyuAnzen
        '
        Me.lblSyuAnzen.AutoSize = True
        Me.lblSyuAnzen.ForeColor = System.Drawing.Color.Red
        Me.lblSyuAnzen.Location = New System.Drawing.Point(233, 60)
        Me.lblSyuAnzen.Name = "lblSyuAnzen"
        Me.lblSyuAnzen.Size = New System.Drawing.Size(29, 12)
        Me.lblSyuAnzen.TabIndex = 1
        Me.lblSyuAnzen.Text = " ＜ "
        '
        'Syusf5
        '
        Me.Syusf5.AutoSize = True
        Me.Syusf5.ForeColor = System.Drawing.Color.Red
        Me.Syusf5.Location = New System.Drawing.Point(190, 60)
        Me.Syusf5.Name = "Syusf5"
        Me.Syusf5.Size = New System.Drawing.Size(29, 12)
        Me.Syusf5.TabIndex = 1
        Me.Syusf5.Text = "@@@@"
        '
        'SyuT1max
        '
        Me.SyuT1max.AutoSize = True
        Me.SyuT1max.Location = New System.Drawing.Point(206, 39)
        Me.SyuT1max.Name = "SyuT1max"
        Me.SyuT1max.Size = New System.Drawing.Size(53, 12)
        Me.SyuT1max.TabIndex = 1
        Me.SyuT1max.Text = "@@@@@@@@"
        Me.SyuT1max.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'T_T1
        '
        Me.T_T1.AutoSize = True
        Me.T_T1.Location = New System.Drawing.Point(281, 15)
        Me.T_T1.Name = "T_T1"
        Me.T_T1.Size = New System.Drawing.Size(17, 12)
        Me.T_T1.TabIndex = 1
        Me.T_T1.Text = "kN"
        '
        'SyuT1
        '
        Me.SyuT1.AutoSize = True
        Me.SyuT1.Location = New System.Drawing.Point(206, 15)
        Me.SyuT1.Name = "SyuT1"
        Me.SyuT1.Size = New System.Drawing.Size(53, 12)
        Me.SyuT1.TabIndex = 1
        Me.SyuT1.Text = "@@@@@@@@"
        Me.SyuT1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'gpbCalc
        '
        Me.gpbCalc.Controls.Add(Me.btnPre)
        Me.gpbCalc.Controls.Add(Me.btnMenu)
        Me.gpbCalc.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.gpbCalc.Location = New System.Drawing.Point(471, 155)
        Me.gpbCalc.Name = "gpbCalc"
        Me.gpbCalc.Size = New System.Drawing.Size(236, 39)
        Me.gpbCalc.TabIndex = 11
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
        Me.btnMenu.Location = New System.Drawing.Point(121, 10)
        Me.btnMenu.Name = "btnMenu"
        Me.btnMenu.Size = New System.Drawing.Size(109, 26)
        Me.btnMenu.TabIndex = 2
        Me.btnMenu.Tag = "0"
        Me.btnMenu.Text = "メインメニューへ"
        Me.btnMenu.UseVisualStyleBackColor = True
        '
        'FrmWireSyusakuKekka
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
        Me.Name = "FrmWireSyusakuKekka"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ダブルエンドレス方式キャリア索道設計計算+支柱(主索の強度検討結果)"
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.gpbCalc.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents T_T1max As System.Windows.Forms.Label
    Friend WithEvents Syusf5 As System.Windows.Forms.Label
    Friend WithEvents SyuT1max As System.Windows.Forms.Label
    Friend WithEvents T_T1 As System.Windows.Forms.Label
    Friend WithEvents SyuT1 As System.Windows.Forms.Label
    Friend WithEvents gpbCalc As System.Windows.Forms.GroupBox
    Friend WithEvents btnPre As System.Windows.Forms.Button
    Friend WithEvents btnMenu As System.Windows.Forms.Button
    Friend WithEvents lblSyuAnzen As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
