<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmWireRikakuKekkaNotOK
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmWireRikakuKekkaNotOK))
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.Label38 = New System.Windows.Forms.Label
        Me.KeikanNo = New System.Windows.Forms.Label
        Me.Rikakukyori = New System.Windows.Forms.Label
        Me.gpbCalc = New System.Windows.Forms.GroupBox
        Me.btnPre = New System.Windows.Forms.Button
        Me.btnMenu = New System.Windows.Forms.Button
        Dim Label45 As System.Windows.Forms.Label
        Dim Label1 As System.Windows.Forms.Label
        Label45 = New System.Windows.Forms.Label
        Label1 = New System.Windows.Forms.Label
        Me.GroupBox5.SuspendLayout()
        Me.gpbCalc.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label45
        '
        Label45.AutoSize = True
        Label45.Location = New System.Drawing.Point(58, 39)
        Label45.Name = "Label45"
        Label45.Size = New System.Drawing.Size(125, 12)
        Label45.TabIndex = 0
        Label45.Text = "現設計時の離隔距離："
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.ForeColor = System.Drawing.Color.Red
        Label1.Location = New System.Drawing.Point(58, 15)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(137, 12)
        Label1.TabIndex = 0
        Label1.Text = "離隔距離が足りません。"
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.Label38)
        Me.GroupBox5.Controls.Add(Me.KeikanNo)
        Me.GroupBox5.Controls.Add(Me.Rikakukyori)
        Me.GroupBox5.Controls.Add(Label1)
        Me.GroupBox5.Controls.Add(Label45)
        Me.GroupBox5.Location = New System.Drawing.Point(46, 10)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(661, 89)
        Me.GroupBox5.TabIndex = 13
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "結果"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(58, 63)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(53, 12)
        Me.Label38.TabIndex = 1
        Me.Label38.Text = "径間No："
        '
        'KeikanNo
        '
        Me.KeikanNo.AutoSize = True
        Me.KeikanNo.Location = New System.Drawing.Point(194, 63)
        Me.KeikanNo.Name = "KeikanNo"
        Me.KeikanNo.Size = New System.Drawing.Size(53, 12)
        Me.KeikanNo.TabIndex = 1
        Me.KeikanNo.Text = "@@@@@@@@"
        '
        'Rikakukyori
        '
        Me.Rikakukyori.AutoSize = True
        Me.Rikakukyori.Location = New System.Drawing.Point(194, 39)
        Me.Rikakukyori.Name = "Rikakukyori"
        Me.Rikakukyori.Size = New System.Drawing.Size(53, 12)
        Me.Rikakukyori.TabIndex = 1
        Me.Rikakukyori.Text = "@@@@@@@@"
        '
        'gpbCalc
        '
        Me.gpbCalc.Controls.Add(Me.btnPre)
        Me.gpbCalc.Controls.Add(Me.btnMenu)
        Me.gpbCalc.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.gpbCalc.Location = New System.Drawing.Point(471, 155)
        Me.gpbCalc.Name = "gpbCalc"
        Me.gpbCalc.Size = New System.Drawing.Size(237, 39)
        Me.gpbCalc.TabIndex = 14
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
        'frmWireRikakuKekkaNotOK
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
        Me.Name = "frmWireRikakuKekkaNotOK"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ダブルエンドレス方式キャリア索道設計計算+支柱(障害物との離隔検討結果)"
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.gpbCalc.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Rikakukyori As System.Windows.Forms.Label
    Friend WithEvents KeikanNo As System.Windows.Forms.Label
    Friend WithEvents gpbCalc As System.Windows.Forms.GroupBox
    Friend WithEvents btnPre As System.Windows.Forms.Button
    Friend WithEvents btnMenu As System.Windows.Forms.Button
End Class
