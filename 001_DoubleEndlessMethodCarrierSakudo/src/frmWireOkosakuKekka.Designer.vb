Option Strict On
Option Explicit On
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmWireOkosakuKekka
#Region "Windows フォーム デザイナで必要です。"
    Inherits System.Windows.Forms.Form

    'フォームは、コンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmWireOkosakuKekka))
        Me.lblOukou = New System.Windows.Forms.Label
        Me.sf3 = New System.Windows.Forms.Label
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.Label38 = New System.Windows.Forms.Label
        Me.Tsmax = New System.Windows.Forms.Label
        Me.T_Tsmax = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.T_TS = New System.Windows.Forms.Label
        Me.Ts = New System.Windows.Forms.Label
        Me.gpbCalc = New System.Windows.Forms.GroupBox
        Me.btnPre = New System.Windows.Forms.Button
        Me.btnMenu = New System.Windows.Forms.Button
        Dim Label1 As New System.Windows.Forms.Label
        Dim Label45 As New System.Windows.Forms.Label
        Dim Label2 As New System.Windows.Forms.Label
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
        Label1.Text = "∴  To / Tomax ( sf3 ) ="
        '
        'Label45
        '
        Label45.AutoSize = True
        Label45.Location = New System.Drawing.Point(58, 15)
        Label45.Name = "Label45"
        Label45.Size = New System.Drawing.Size(119, 12)
        Label45.TabIndex = 0
        Label45.Text = "横行索切断荷重 (To)"
        '
        'Label2
        '
        Label2.AutoSize = True
        Label2.ForeColor = System.Drawing.Color.Red
        Label2.Location = New System.Drawing.Point(287, 62)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(59, 12)
        Label2.TabIndex = 0
        Label2.Text = "～ NOT OK"
        '
        'lblOukou
        '
        Me.lblOukou.AutoSize = True
        Me.lblOukou.ForeColor = System.Drawing.Color.Red
        Me.lblOukou.Location = New System.Drawing.Point(213, 62)
        Me.lblOukou.Name = "lblOukou"
        Me.lblOukou.Size = New System.Drawing.Size(23, 12)
        Me.lblOukou.TabIndex = 0
        Me.lblOukou.Text = " ＜"
        '
        'sf3
        '
        Me.sf3.AutoSize = True
        Me.sf3.ForeColor = System.Drawing.Color.Red
        Me.sf3.Location = New System.Drawing.Point(176, 62)
        Me.sf3.Name = "sf3"
        Me.sf3.Size = New System.Drawing.Size(35, 12)
        Me.sf3.TabIndex = 0
        Me.sf3.Text = "99.99"
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.Label38)
        Me.GroupBox5.Controls.Add(Me.Tsmax)
        Me.GroupBox5.Controls.Add(Me.T_Tsmax)
        Me.GroupBox5.Controls.Add(Me.Label6)
        Me.GroupBox5.Controls.Add(Me.Label5)
        Me.GroupBox5.Controls.Add(Me.T_TS)
        Me.GroupBox5.Controls.Add(Me.Ts)
        Me.GroupBox5.Controls.Add(Label2)
        Me.GroupBox5.Controls.Add(Me.lblOukou)
        Me.GroupBox5.Controls.Add(Me.sf3)
        Me.GroupBox5.Controls.Add(Label1)
        Me.GroupBox5.Controls.Add(Label45)
        Me.GroupBox5.Location = New System.Drawing.Point(46, 10)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(661, 89)
        Me.GroupBox5.TabIndex = 15
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "荷重負荷時"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(58, 36)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(131, 12)
        Me.Label38.TabIndex = 1
        Me.Label38.Text = "最大張力     (Tomax) "
        '
        'Tsmax
        '
        Me.Tsmax.AutoSize = True
        Me.Tsmax.Location = New System.Drawing.Point(207, 36)
        Me.Tsmax.Name = "Tsmax"
        Me.Tsmax.Size = New System.Drawing.Size(53, 12)
        Me.Tsmax.TabIndex = 1
        Me.Tsmax.Text = "@@@@@@@@"
        Me.Tsmax.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'T_Tsmax
        '
        Me.T_Tsmax.AutoSize = True
        Me.T_Tsmax.Location = New System.Drawing.Point(282, 36)
        Me.T_Tsmax.Name = "T_Tsmax"
        Me.T_Tsmax.Size = New System.Drawing.Size(17, 12)
        Me.T_Tsmax.TabIndex = 1
        Me.T_Tsmax.Text = "KN"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(190, 36)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(11, 12)
        Me.Label6.TabIndex = 1
        Me.Label6.Text = "="
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(190, 15)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(11, 12)
        Me.Label5.TabIndex = 1
        Me.Label5.Text = "="
        '
        'T_TS
        '
        Me.T_TS.AutoSize = True
        Me.T_TS.Location = New System.Drawing.Point(282, 15)
        Me.T_TS.Name = "T_TS"
        Me.T_TS.Size = New System.Drawing.Size(17, 12)
        Me.T_TS.TabIndex = 1
        Me.T_TS.Text = "KN"
        '
        'Ts
        '
        Me.Ts.AutoSize = True
        Me.Ts.Location = New System.Drawing.Point(207, 15)
        Me.Ts.Name = "Ts"
        Me.Ts.Size = New System.Drawing.Size(53, 12)
        Me.Ts.TabIndex = 1
        Me.Ts.Text = "@@@@@@@@"
        Me.Ts.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'gpbCalc
        '
        Me.gpbCalc.Controls.Add(Me.btnPre)
        Me.gpbCalc.Controls.Add(Me.btnMenu)
        Me.gpbCalc.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.gpbCalc.Location = New System.Drawing.Point(471, 154)
        Me.gpbCalc.Name = "gpbCalc"
        Me.gpbCalc.Size = New System.Drawing.Size(236, 39)
        Me.gpbCalc.TabIndex = 16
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
        'frmWireOkosakuKekka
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
        Me.Name = "frmWireOkosakuKekka"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ダブルエンドレス方式キャリア索道設計計算+支柱(横行索の強度検討結果)"
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.gpbCalc.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Tsmax As System.Windows.Forms.Label
    Friend WithEvents Ts As System.Windows.Forms.Label
    Friend WithEvents gpbCalc As System.Windows.Forms.GroupBox
    Friend WithEvents btnPre As System.Windows.Forms.Button
    Friend WithEvents btnMenu As System.Windows.Forms.Button
    Friend WithEvents T_Tsmax As System.Windows.Forms.Label
    Friend WithEvents T_TS As System.Windows.Forms.Label
    Friend WithEvents sf3 As System.Windows.Forms.Label
    Friend WithEvents lblOukou As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
#End Region

End Class
