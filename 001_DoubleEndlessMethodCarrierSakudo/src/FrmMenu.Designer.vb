<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmMenu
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

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmMenu))
        Me.btnWIre = New System.Windows.Forms.Button
        Me.btnShityuu = New System.Windows.Forms.Button
        Me.btnKisaku = New System.Windows.Forms.Button
        Me.btnEnd = New System.Windows.Forms.Button
        Me.btnAllPrint = New System.Windows.Forms.Button
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.gpbMessage = New System.Windows.Forms.GroupBox
        Me.rtxtMessage = New System.Windows.Forms.RichTextBox
        Me.msp = New System.Windows.Forms.MenuStrip
        Me.ファイルFToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmExit = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmWireMainte = New System.Windows.Forms.ToolStripMenuItem
        Me.ヘルプHToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmVersion = New System.Windows.Forms.ToolStripMenuItem
        Me.GroupBox1.SuspendLayout()
        Me.gpbMessage.SuspendLayout()
        Me.msp.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnWIre
        '
        Me.btnWIre.Location = New System.Drawing.Point(11, 16)
        Me.btnWIre.Name = "btnWIre"
        Me.btnWIre.Size = New System.Drawing.Size(155, 36)
        Me.btnWIre.TabIndex = 1
        Me.btnWIre.Tag = "0"
        Me.btnWIre.Text = "ワイヤ及び離隔検討"
        Me.btnWIre.UseVisualStyleBackColor = True
        '
        'btnShityuu
        '
        Me.btnShityuu.Location = New System.Drawing.Point(11, 58)
        Me.btnShityuu.Name = "btnShityuu"
        Me.btnShityuu.Size = New System.Drawing.Size(155, 36)
        Me.btnShityuu.TabIndex = 2
        Me.btnShityuu.Tag = "1"
        Me.btnShityuu.Text = "支柱の荷重及び強度検討"
        Me.btnShityuu.UseVisualStyleBackColor = True
        '
        'btnKisaku
        '
        Me.btnKisaku.Location = New System.Drawing.Point(11, 100)
        Me.btnKisaku.Name = "btnKisaku"
        Me.btnKisaku.Size = New System.Drawing.Size(155, 36)
        Me.btnKisaku.TabIndex = 3
        Me.btnKisaku.Tag = "2"
        Me.btnKisaku.Text = "軌索の引留め基礎"
        Me.btnKisaku.UseVisualStyleBackColor = True
        '
        'btnEnd
        '
        Me.btnEnd.Location = New System.Drawing.Point(390, 215)
        Me.btnEnd.Name = "btnEnd"
        Me.btnEnd.Size = New System.Drawing.Size(137, 36)
        Me.btnEnd.TabIndex = 2
        Me.btnEnd.Tag = "5"
        Me.btnEnd.Text = "終了"
        Me.btnEnd.UseVisualStyleBackColor = True
        '
        'btnAllPrint
        '
        Me.btnAllPrint.Location = New System.Drawing.Point(11, 142)
        Me.btnAllPrint.Name = "btnAllPrint"
        Me.btnAllPrint.Size = New System.Drawing.Size(155, 36)
        Me.btnAllPrint.TabIndex = 4
        Me.btnAllPrint.Tag = "3"
        Me.btnAllPrint.Text = "一括印刷"
        Me.btnAllPrint.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.btnWIre)
        Me.GroupBox1.Controls.Add(Me.btnShityuu)
        Me.GroupBox1.Controls.Add(Me.btnKisaku)
        Me.GroupBox1.Controls.Add(Me.btnAllPrint)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 23)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(176, 184)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "メニュー"
        '
        'gpbMessage
        '
        Me.gpbMessage.Controls.Add(Me.rtxtMessage)
        Me.gpbMessage.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.gpbMessage.Location = New System.Drawing.Point(194, 23)
        Me.gpbMessage.Name = "gpbMessage"
        Me.gpbMessage.Size = New System.Drawing.Size(333, 184)
        Me.gpbMessage.TabIndex = 35
        Me.gpbMessage.TabStop = False
        Me.gpbMessage.Text = "メッセージ"
        '
        'rtxtMessage
        '
        Me.rtxtMessage.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.rtxtMessage.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rtxtMessage.ForeColor = System.Drawing.Color.Black
        Me.rtxtMessage.Location = New System.Drawing.Point(10, 19)
        Me.rtxtMessage.Name = "rtxtMessage"
        Me.rtxtMessage.ReadOnly = True
        Me.rtxtMessage.Size = New System.Drawing.Size(312, 152)
        Me.rtxtMessage.TabIndex = 59
        Me.rtxtMessage.TabStop = False
        Me.rtxtMessage.Text = ""
        '
        'msp
        '
        Me.msp.AutoSize = False
        Me.msp.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.msp.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.msp.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ファイルFToolStripMenuItem, Me.ToolStripMenuItem1, Me.ヘルプHToolStripMenuItem})
        Me.msp.Location = New System.Drawing.Point(0, 0)
        Me.msp.Name = "msp"
        Me.msp.Padding = New System.Windows.Forms.Padding(6, 1, 0, 2)
        Me.msp.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.msp.Size = New System.Drawing.Size(537, 20)
        Me.msp.TabIndex = 37
        Me.msp.Text = "MenuStrip1"
        '
        'ファイルFToolStripMenuItem
        '
        Me.ファイルFToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmExit})
        Me.ファイルFToolStripMenuItem.Name = "ファイルFToolStripMenuItem"
        Me.ファイルFToolStripMenuItem.Size = New System.Drawing.Size(66, 17)
        Me.ファイルFToolStripMenuItem.Text = "ファイル(&F)"
        '
        'tsmExit
        '
        Me.tsmExit.Name = "tsmExit"
        Me.tsmExit.Size = New System.Drawing.Size(109, 22)
        Me.tsmExit.Tag = "5"
        Me.tsmExit.Text = "終了(&X)"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmWireMainte})
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(61, 17)
        Me.ToolStripMenuItem1.Text = "ツール(&T)"
        '
        'tsmWireMainte
        '
        Me.tsmWireMainte.Name = "tsmWireMainte"
        Me.tsmWireMainte.Size = New System.Drawing.Size(214, 22)
        Me.tsmWireMainte.Text = "ワイヤ・ロープデータメンテナンス"
        '
        'ヘルプHToolStripMenuItem
        '
        Me.ヘルプHToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmVersion})
        Me.ヘルプHToolStripMenuItem.Name = "ヘルプHToolStripMenuItem"
        Me.ヘルプHToolStripMenuItem.Size = New System.Drawing.Size(62, 17)
        Me.ヘルプHToolStripMenuItem.Text = "ヘルプ(&H)"
        '
        'tsmVersion
        '
        Me.tsmVersion.Name = "tsmVersion"
        Me.tsmVersion.Size = New System.Drawing.Size(161, 22)
        Me.tsmVersion.Text = "バージョン情報(&A)..."
        '
        'FrmMenu
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(537, 257)
        Me.Controls.Add(Me.msp)
        Me.Controls.Add(Me.gpbMessage)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.btnEnd)
        Me.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "FrmMenu"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ダブルエンドレス方式キャリア索道設計計算+支柱"
        Me.GroupBox1.ResumeLayout(False)
        Me.gpbMessage.ResumeLayout(False)
        Me.msp.ResumeLayout(False)
        Me.msp.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnWIre As System.Windows.Forms.Button
    Friend WithEvents btnShityuu As System.Windows.Forms.Button
    Friend WithEvents btnKisaku As System.Windows.Forms.Button
    Friend WithEvents btnEnd As System.Windows.Forms.Button
    Friend WithEvents btnAllPrint As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents gpbMessage As System.Windows.Forms.GroupBox
    Private WithEvents rtxtMessage As System.Windows.Forms.RichTextBox
    Friend WithEvents msp As System.Windows.Forms.MenuStrip
    Friend WithEvents ファイルFToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmExit As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ヘルプHToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmVersion As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmWireMainte As System.Windows.Forms.ToolStripMenuItem

End Class
