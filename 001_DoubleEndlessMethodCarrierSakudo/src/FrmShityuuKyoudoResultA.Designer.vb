<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FrmShityuuKyoudoResultA
    Inherits DoubleEndlessMethodCarrierSakudou.FrmShityuuKajyuuResult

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
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.gpbShityuResult = New System.Windows.Forms.GroupBox
        Me.lblShityuuAssyukuOuryokuBF = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.lblShityuuKyoudoResultBF = New System.Windows.Forms.Label
        Me.lblShityuuKyoudoResultSG = New System.Windows.Forms.Label
        Me.lblShityuuAssyukuOuryokuSG = New System.Windows.Forms.Label
        Me.lblShityuuKyoyouAssyukuOuryoku = New System.Windows.Forms.Label
        Me.lblShityuType = New System.Windows.Forms.Label
        Me.gpbShisenResult = New System.Windows.Forms.GroupBox
        Me.lblShisenVer = New System.Windows.Forms.Label
        Me.lblShisenVerHasseiAnritsu = New System.Windows.Forms.Label
        Me.lblShisenNeedAnritsu = New System.Windows.Forms.Label
        Me.lblShisenVerResult = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.gpbViewPrintTani.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.gpbButton.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.gpbShityuResult.SuspendLayout()
        Me.gpbShisenResult.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox7
        '
        Me.GroupBox7.Location = New System.Drawing.Point(432, 8)
        '
        'lblSakudouName
        '
        Me.GroupBox7.Controls.SetChildIndex(Me.lblSakudouName, 0)
        '
        'gpbShityuKajyu
        '
        Me.gpbShityuKajyu.Location = New System.Drawing.Point(8, 56)
        '
        'rdoSi
        '
        Me.rdoSi.Location = New System.Drawing.Point(56, 16)
        '
        'rdoCgs
        '
        Me.rdoCgs.Location = New System.Drawing.Point(224, 16)
        '
        'gpbButton
        '
        Me.gpbButton.Location = New System.Drawing.Point(504, 280)
        '
        'GroupBox1
        '
        Me.GroupBox1.Location = New System.Drawing.Point(432, 280)
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(16, 24)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(113, 12)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "<ルート方向の支線>"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(24, 72)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(173, 12)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "支線ワイヤの必要安全率 sf  ="
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(16, 48)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(245, 12)
        Me.Label5.TabIndex = 0
        Me.Label5.Text = "支柱1本の許容圧縮応力度           σca ="
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(16, 24)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(65, 12)
        Me.Label6.TabIndex = 0
        Me.Label6.Text = "支柱の型："
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(16, 80)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(245, 12)
        Me.Label7.TabIndex = 0
        Me.Label7.Text = "作業時の支柱1本に加わる圧縮応力度 σc  ="
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(24, 96)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(173, 12)
        Me.Label3.TabIndex = 1
        Me.Label3.Text = "支線ワイヤの発生安全率 sf1 ="
        '
        'gpbShityuResult
        '
        Me.gpbShityuResult.Controls.Add(Me.lblShityuuAssyukuOuryokuBF)
        Me.gpbShityuResult.Controls.Add(Me.Label9)
        Me.gpbShityuResult.Controls.Add(Me.lblShityuuKyoudoResultBF)
        Me.gpbShityuResult.Controls.Add(Me.lblShityuuKyoudoResultSG)
        Me.gpbShityuResult.Controls.Add(Me.lblShityuuAssyukuOuryokuSG)
        Me.gpbShityuResult.Controls.Add(Me.lblShityuuKyoyouAssyukuOuryoku)
        Me.gpbShityuResult.Controls.Add(Me.lblShityuType)
        Me.gpbShityuResult.Controls.Add(Me.Label6)
        Me.gpbShityuResult.Controls.Add(Me.Label7)
        Me.gpbShityuResult.Controls.Add(Me.Label5)
        Me.gpbShityuResult.Location = New System.Drawing.Point(432, 56)
        Me.gpbShityuResult.Name = "gpbShityuResult"
        Me.gpbShityuResult.Size = New System.Drawing.Size(416, 224)
        Me.gpbShityuResult.TabIndex = 7
        Me.gpbShityuResult.TabStop = False
        Me.gpbShityuResult.Text = "支柱の強度検討結果"
        '
        'lblShityuuAssyukuOuryokuBF
        '
        Me.lblShityuuAssyukuOuryokuBF.AutoSize = True
        Me.lblShityuuAssyukuOuryokuBF.Location = New System.Drawing.Point(264, 144)
        Me.lblShityuuAssyukuOuryokuBF.Name = "lblShityuuAssyukuOuryokuBF"
        Me.lblShityuuAssyukuOuryokuBF.Size = New System.Drawing.Size(17, 12)
        Me.lblShityuuAssyukuOuryokuBF.TabIndex = 6
        Me.lblShityuuAssyukuOuryokuBF.Text = "@@"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(16, 144)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(245, 12)
        Me.Label9.TabIndex = 5
        Me.Label9.Text = "暴風時の支柱1本に加わる圧縮応力度 σcb ="
        '
        'lblShityuuKyoudoResultBF
        '
        Me.lblShityuuKyoudoResultBF.AutoSize = True
        Me.lblShityuuKyoudoResultBF.Location = New System.Drawing.Point(24, 176)
        Me.lblShityuuKyoudoResultBF.Name = "lblShityuuKyoudoResultBF"
        Me.lblShityuuKyoudoResultBF.Size = New System.Drawing.Size(221, 12)
        Me.lblShityuuKyoudoResultBF.TabIndex = 4
        Me.lblShityuuKyoudoResultBF.Text = "∴σcb(= @1 ) < σca(= @2)     ～ OK"
        '
        'lblShityuuKyoudoResultSG
        '
        Me.lblShityuuKyoudoResultSG.AutoSize = True
        Me.lblShityuuKyoudoResultSG.Location = New System.Drawing.Point(24, 112)
        Me.lblShityuuKyoudoResultSG.Name = "lblShityuuKyoudoResultSG"
        Me.lblShityuuKyoudoResultSG.Size = New System.Drawing.Size(215, 12)
        Me.lblShityuuKyoudoResultSG.TabIndex = 4
        Me.lblShityuuKyoudoResultSG.Text = "∴σc(= @1 ) < σca(= @2)     ～ OK"
        '
        'lblShityuuAssyukuOuryokuSG
        '
        Me.lblShityuuAssyukuOuryokuSG.AutoSize = True
        Me.lblShityuuAssyukuOuryokuSG.Location = New System.Drawing.Point(264, 80)
        Me.lblShityuuAssyukuOuryokuSG.Name = "lblShityuuAssyukuOuryokuSG"
        Me.lblShityuuAssyukuOuryokuSG.Size = New System.Drawing.Size(17, 12)
        Me.lblShityuuAssyukuOuryokuSG.TabIndex = 3
        Me.lblShityuuAssyukuOuryokuSG.Text = "@@"
        '
        'lblShityuuKyoyouAssyukuOuryoku
        '
        Me.lblShityuuKyoyouAssyukuOuryoku.AutoSize = True
        Me.lblShityuuKyoyouAssyukuOuryoku.Location = New System.Drawing.Point(264, 48)
        Me.lblShityuuKyoyouAssyukuOuryoku.Name = "lblShityuuKyoyouAssyukuOuryoku"
        Me.lblShityuuKyoyouAssyukuOuryoku.Size = New System.Drawing.Size(17, 12)
        Me.lblShityuuKyoyouAssyukuOuryoku.TabIndex = 2
        Me.lblShityuuKyoyouAssyukuOuryoku.Text = "@@"
        '
        'lblShityuType
        '
        Me.lblShityuType.AutoSize = True
        Me.lblShityuType.Location = New System.Drawing.Point(80, 24)
        Me.lblShityuType.Name = "lblShityuType"
        Me.lblShityuType.Size = New System.Drawing.Size(17, 12)
        Me.lblShityuType.TabIndex = 1
        Me.lblShityuType.Text = "@@"
        '
        'gpbShisenResult
        '
        Me.gpbShisenResult.Controls.Add(Me.lblShisenVer)
        Me.gpbShisenResult.Controls.Add(Me.lblShisenVerHasseiAnritsu)
        Me.gpbShisenResult.Controls.Add(Me.lblShisenNeedAnritsu)
        Me.gpbShisenResult.Controls.Add(Me.lblShisenVerResult)
        Me.gpbShisenResult.Controls.Add(Me.Label1)
        Me.gpbShisenResult.Controls.Add(Me.Label4)
        Me.gpbShisenResult.Controls.Add(Me.Label3)
        Me.gpbShisenResult.Controls.Add(Me.Label2)
        Me.gpbShisenResult.Location = New System.Drawing.Point(8, 184)
        Me.gpbShisenResult.Name = "gpbShisenResult"
        Me.gpbShisenResult.Size = New System.Drawing.Size(416, 144)
        Me.gpbShisenResult.TabIndex = 8
        Me.gpbShisenResult.TabStop = False
        Me.gpbShisenResult.Text = "支線の強度検討結果"
        '
        'lblShisenVer
        '
        Me.lblShisenVer.AutoSize = True
        Me.lblShisenVer.Location = New System.Drawing.Point(96, 48)
        Me.lblShisenVer.Name = "lblShisenVer"
        Me.lblShisenVer.Size = New System.Drawing.Size(17, 12)
        Me.lblShisenVer.TabIndex = 7
        Me.lblShisenVer.Text = "@@"
        '
        'lblShisenVerHasseiAnritsu
        '
        Me.lblShisenVerHasseiAnritsu.AutoSize = True
        Me.lblShisenVerHasseiAnritsu.Location = New System.Drawing.Point(200, 96)
        Me.lblShisenVerHasseiAnritsu.Name = "lblShisenVerHasseiAnritsu"
        Me.lblShisenVerHasseiAnritsu.Size = New System.Drawing.Size(17, 12)
        Me.lblShisenVerHasseiAnritsu.TabIndex = 6
        Me.lblShisenVerHasseiAnritsu.Text = "@@"
        '
        'lblShisenNeedAnritsu
        '
        Me.lblShisenNeedAnritsu.AutoSize = True
        Me.lblShisenNeedAnritsu.Location = New System.Drawing.Point(200, 72)
        Me.lblShisenNeedAnritsu.Name = "lblShisenNeedAnritsu"
        Me.lblShisenNeedAnritsu.Size = New System.Drawing.Size(17, 12)
        Me.lblShisenNeedAnritsu.TabIndex = 5
        Me.lblShisenNeedAnritsu.Text = "@@"
        '
        'lblShisenVerResult
        '
        Me.lblShisenVerResult.AutoSize = True
        Me.lblShisenVerResult.Location = New System.Drawing.Point(32, 120)
        Me.lblShisenVerResult.Name = "lblShisenVerResult"
        Me.lblShisenVerResult.Size = New System.Drawing.Size(209, 12)
        Me.lblShisenVerResult.TabIndex = 4
        Me.lblShisenVerResult.Text = "∴sf1(= @1 ) > sf(= @2 )     ～ OK"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(24, 48)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(77, 12)
        Me.Label4.TabIndex = 2
        Me.Label4.Text = "支線の種類："
        '
        'FrmShityuuKyoudoResultA
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(855, 338)
        Me.Controls.Add(Me.gpbShisenResult)
        Me.Controls.Add(Me.gpbShityuResult)
        Me.MaximizeBox = False
        Me.Name = "FrmShityuuKyoudoResultA"
        Me.Text = "支柱の荷重及び、強度検討結果 [A型柱]"
        Me.Controls.SetChildIndex(Me.gpbButton, 0)
        Me.Controls.SetChildIndex(Me.GroupBox1, 0)
        Me.Controls.SetChildIndex(Me.gpbShityuResult, 0)
        Me.Controls.SetChildIndex(Me.gpbShisenResult, 0)
        Me.Controls.SetChildIndex(Me.GroupBox7, 0)
        Me.Controls.SetChildIndex(Me.gpbShityuKajyu, 0)
        Me.Controls.SetChildIndex(Me.gpbViewPrintTani, 0)
        Me.gpbViewPrintTani.ResumeLayout(False)
        Me.gpbViewPrintTani.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.gpbButton.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.gpbShityuResult.ResumeLayout(False)
        Me.gpbShityuResult.PerformLayout()
        Me.gpbShisenResult.ResumeLayout(False)
        Me.gpbShisenResult.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Protected WithEvents gpbShityuResult As System.Windows.Forms.GroupBox
    Protected WithEvents gpbShisenResult As System.Windows.Forms.GroupBox
    Protected WithEvents Label4 As System.Windows.Forms.Label
    Protected WithEvents lblShisenVerResult As System.Windows.Forms.Label
    Protected WithEvents Label3 As System.Windows.Forms.Label
    Protected WithEvents lblShisenVerHasseiAnritsu As System.Windows.Forms.Label
    Protected WithEvents lblShisenNeedAnritsu As System.Windows.Forms.Label
    Protected WithEvents lblShisenVer As System.Windows.Forms.Label
    Protected WithEvents lblShityuuKyoudoResultSG As System.Windows.Forms.Label
    Protected WithEvents lblShityuuAssyukuOuryokuSG As System.Windows.Forms.Label
    Protected WithEvents lblShityuuKyoyouAssyukuOuryoku As System.Windows.Forms.Label
    Protected WithEvents lblShityuType As System.Windows.Forms.Label
    Protected WithEvents Label1 As System.Windows.Forms.Label
    Protected WithEvents Label2 As System.Windows.Forms.Label
    Protected WithEvents Label5 As System.Windows.Forms.Label
    Protected WithEvents Label6 As System.Windows.Forms.Label
    Protected WithEvents Label7 As System.Windows.Forms.Label
    Protected WithEvents lblShityuuAssyukuOuryokuBF As System.Windows.Forms.Label
    Protected WithEvents Label9 As System.Windows.Forms.Label
    Protected WithEvents lblShityuuKyoudoResultBF As System.Windows.Forms.Label

End Class
