<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmShityuuKyoudoResultMon
    Inherits DoubleEndlessMethodCarrierSakudou.FrmShityuuKyoudoResultA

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
        Me.gpbKasagiKyoudoKentouResult = New System.Windows.Forms.GroupBox
        Me.lblKasagiAssyukuOuryokuResult = New System.Windows.Forms.Label
        Me.lblKasagiSendanOuryokuResult = New System.Windows.Forms.Label
        Me.lblKasagiHasseiAssyukuOuryoku = New System.Windows.Forms.Label
        Me.lblKasagiNeedAssyukuOuryoku = New System.Windows.Forms.Label
        Me.lblKasagiHasseiSendanOuryoku = New System.Windows.Forms.Label
        Me.lblKasagiNeedSendanOuryoku = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.lblKasagi = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.lblShisenHor = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.lblShisenHorHasseiAnritsuSG = New System.Windows.Forms.Label
        Me.lblShisenHorResultSG = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.lblShisenHorHasseiAnritsuBF = New System.Windows.Forms.Label
        Me.lblShisenHorResultBF = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.lblShisenHorJyousuu = New System.Windows.Forms.Label
        Dim Label8 As System.Windows.Forms.Label = New System.Windows.Forms.Label
        Me.gpbShityuResult.SuspendLayout()
        Me.gpbShisenResult.SuspendLayout()
        Me.gpbViewPrintTani.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.gpbButton.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.gpbKasagiKyoudoKentouResult.SuspendLayout()
        Me.SuspendLayout()
        '
        'gpbShityuResult
        '
        Me.gpbShityuResult.Location = New System.Drawing.Point(432, 344)
        Me.gpbShityuResult.Size = New System.Drawing.Size(448, 168)
        '
        'gpbShisenResult
        '
        Me.gpbShisenResult.Controls.Add(Me.lblShisenHorJyousuu)
        Me.gpbShisenResult.Controls.Add(Me.Label13)
        Me.gpbShisenResult.Controls.Add(Me.Label12)
        Me.gpbShisenResult.Controls.Add(Me.lblShisenHorResultBF)
        Me.gpbShisenResult.Controls.Add(Me.lblShisenHorResultSG)
        Me.gpbShisenResult.Controls.Add(Me.lblShisenHorHasseiAnritsuBF)
        Me.gpbShisenResult.Controls.Add(Me.lblShisenHorHasseiAnritsuSG)
        Me.gpbShisenResult.Controls.Add(Me.Label11)
        Me.gpbShisenResult.Controls.Add(Me.lblShisenHor)
        Me.gpbShisenResult.Controls.Add(Label8)
        Me.gpbShisenResult.Controls.Add(Me.Label10)
        Me.gpbShisenResult.Location = New System.Drawing.Point(432, 8)
        Me.gpbShisenResult.Size = New System.Drawing.Size(448, 328)
        Me.gpbShisenResult.Controls.SetChildIndex(Me.Label10, 0)
        Me.gpbShisenResult.Controls.SetChildIndex(Label8, 0)
        Me.gpbShisenResult.Controls.SetChildIndex(Me.Label2, 0)
        Me.gpbShisenResult.Controls.SetChildIndex(Me.Label1, 0)
        Me.gpbShisenResult.Controls.SetChildIndex(Me.Label3, 0)
        Me.gpbShisenResult.Controls.SetChildIndex(Me.Label4, 0)
        Me.gpbShisenResult.Controls.SetChildIndex(Me.lblShisenVerResult, 0)
        Me.gpbShisenResult.Controls.SetChildIndex(Me.lblShisenNeedAnritsu, 0)
        Me.gpbShisenResult.Controls.SetChildIndex(Me.lblShisenVerHasseiAnritsu, 0)
        Me.gpbShisenResult.Controls.SetChildIndex(Me.lblShisenVer, 0)
        Me.gpbShisenResult.Controls.SetChildIndex(Me.lblShisenHor, 0)
        Me.gpbShisenResult.Controls.SetChildIndex(Me.Label11, 0)
        Me.gpbShisenResult.Controls.SetChildIndex(Me.lblShisenHorHasseiAnritsuSG, 0)
        Me.gpbShisenResult.Controls.SetChildIndex(Me.lblShisenHorHasseiAnritsuBF, 0)
        Me.gpbShisenResult.Controls.SetChildIndex(Me.lblShisenHorResultSG, 0)
        Me.gpbShisenResult.Controls.SetChildIndex(Me.lblShisenHorResultBF, 0)
        Me.gpbShisenResult.Controls.SetChildIndex(Me.Label12, 0)
        Me.gpbShisenResult.Controls.SetChildIndex(Me.Label13, 0)
        Me.gpbShisenResult.Controls.SetChildIndex(Me.lblShisenHorJyousuu, 0)
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(32, 72)
        '
        'lblShisenVerResult
        '
        Me.lblShisenVerResult.Location = New System.Drawing.Point(40, 120)
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(32, 96)
        '
        'lblShisenVerHasseiAnritsu
        '
        Me.lblShisenVerHasseiAnritsu.Location = New System.Drawing.Point(208, 96)
        '
        'lblShisenNeedAnritsu
        '
        Me.lblShisenNeedAnritsu.Location = New System.Drawing.Point(192, 24)
        '
        'lblShisenVer
        '
        Me.lblShisenVer.Location = New System.Drawing.Point(104, 72)
        '
        'lblShityuuKyoudoResultSG
        '
        Me.lblShityuuKyoudoResultSG.Location = New System.Drawing.Point(24, 96)
        '
        'lblShityuuAssyukuOuryokuSG
        '
        Me.lblShityuuAssyukuOuryokuSG.Location = New System.Drawing.Point(264, 72)
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(16, 48)
        Me.Label1.Size = New System.Drawing.Size(125, 12)
        Me.Label1.Text = "(1) ルート方向の支線"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(16, 24)
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(16, 72)
        '
        'lblShityuuAssyukuOuryokuBF
        '
        Me.lblShityuuAssyukuOuryokuBF.Location = New System.Drawing.Point(264, 120)
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(16, 120)
        '
        'lblShityuuKyoudoResultBF
        '
        Me.lblShityuuKyoudoResultBF.Location = New System.Drawing.Point(24, 144)
        '
        'GroupBox7
        '
        Me.GroupBox7.Location = New System.Drawing.Point(8, 56)
        Me.GroupBox7.Controls.SetChildIndex(Me.lblSakudouName, 0)
        '
        'gpbShityuKajyu
        '
        Me.gpbShityuKajyu.Location = New System.Drawing.Point(8, 104)
        Me.gpbShityuKajyu.Size = New System.Drawing.Size(416, 128)
        '
        'gpbButton
        '
        Me.gpbButton.Location = New System.Drawing.Point(535, 517)
        '
        'btnFileSave
        '
        Me.btnFileSave.Location = New System.Drawing.Point(14, 16)
        Me.btnFileSave.Size = New System.Drawing.Size(72, 23)
        '
        'GroupBox1
        '
        Me.GroupBox1.Location = New System.Drawing.Point(432, 517)
        Me.GroupBox1.Size = New System.Drawing.Size(97, 48)
        '
        'Label8
        '
        Label8.AutoSize = True
        Label8.Location = New System.Drawing.Point(16, 152)
        Label8.Name = "Label8"
        Label8.Size = New System.Drawing.Size(149, 12)
        Label8.TabIndex = 8
        Label8.Text = "(2) ルート直角方向の支線"
        '
        'gpbKasagiKyoudoKentouResult
        '
        Me.gpbKasagiKyoudoKentouResult.Controls.Add(Me.lblKasagiAssyukuOuryokuResult)
        Me.gpbKasagiKyoudoKentouResult.Controls.Add(Me.lblKasagiSendanOuryokuResult)
        Me.gpbKasagiKyoudoKentouResult.Controls.Add(Me.lblKasagiHasseiAssyukuOuryoku)
        Me.gpbKasagiKyoudoKentouResult.Controls.Add(Me.lblKasagiNeedAssyukuOuryoku)
        Me.gpbKasagiKyoudoKentouResult.Controls.Add(Me.lblKasagiHasseiSendanOuryoku)
        Me.gpbKasagiKyoudoKentouResult.Controls.Add(Me.lblKasagiNeedSendanOuryoku)
        Me.gpbKasagiKyoudoKentouResult.Controls.Add(Me.Label18)
        Me.gpbKasagiKyoudoKentouResult.Controls.Add(Me.Label17)
        Me.gpbKasagiKyoudoKentouResult.Controls.Add(Me.Label20)
        Me.gpbKasagiKyoudoKentouResult.Controls.Add(Me.Label16)
        Me.gpbKasagiKyoudoKentouResult.Controls.Add(Me.Label19)
        Me.gpbKasagiKyoudoKentouResult.Controls.Add(Me.Label15)
        Me.gpbKasagiKyoudoKentouResult.Controls.Add(Me.lblKasagi)
        Me.gpbKasagiKyoudoKentouResult.Controls.Add(Me.Label14)
        Me.gpbKasagiKyoudoKentouResult.Location = New System.Drawing.Point(8, 248)
        Me.gpbKasagiKyoudoKentouResult.Name = "gpbKasagiKyoudoKentouResult"
        Me.gpbKasagiKyoudoKentouResult.Size = New System.Drawing.Size(416, 264)
        Me.gpbKasagiKyoudoKentouResult.TabIndex = 9
        Me.gpbKasagiKyoudoKentouResult.TabStop = False
        Me.gpbKasagiKyoudoKentouResult.Text = "笠木の強度検討結果"
        '
        'lblKasagiAssyukuOuryokuResult
        '
        Me.lblKasagiAssyukuOuryokuResult.AutoSize = True
        Me.lblKasagiAssyukuOuryokuResult.Location = New System.Drawing.Point(40, 240)
        Me.lblKasagiAssyukuOuryokuResult.Name = "lblKasagiAssyukuOuryokuResult"
        Me.lblKasagiAssyukuOuryokuResult.Size = New System.Drawing.Size(215, 12)
        Me.lblKasagiAssyukuOuryokuResult.TabIndex = 5
        Me.lblKasagiAssyukuOuryokuResult.Text = "∴ τk(= @1 ) > τka(= @2 )   ～ OK"
        '
        'lblKasagiSendanOuryokuResult
        '
        Me.lblKasagiSendanOuryokuResult.AutoSize = True
        Me.lblKasagiSendanOuryokuResult.Location = New System.Drawing.Point(40, 128)
        Me.lblKasagiSendanOuryokuResult.Name = "lblKasagiSendanOuryokuResult"
        Me.lblKasagiSendanOuryokuResult.Size = New System.Drawing.Size(215, 12)
        Me.lblKasagiSendanOuryokuResult.TabIndex = 5
        Me.lblKasagiSendanOuryokuResult.Text = "∴ τk(= @1 ) > τka(= @2 )   ～ OK"
        '
        'lblKasagiHasseiAssyukuOuryoku
        '
        Me.lblKasagiHasseiAssyukuOuryoku.AutoSize = True
        Me.lblKasagiHasseiAssyukuOuryoku.Location = New System.Drawing.Point(168, 208)
        Me.lblKasagiHasseiAssyukuOuryoku.Name = "lblKasagiHasseiAssyukuOuryoku"
        Me.lblKasagiHasseiAssyukuOuryoku.Size = New System.Drawing.Size(47, 12)
        Me.lblKasagiHasseiAssyukuOuryoku.TabIndex = 4
        Me.lblKasagiHasseiAssyukuOuryoku.Text = "@@ [@@]"
        '
        'lblKasagiNeedAssyukuOuryoku
        '
        Me.lblKasagiNeedAssyukuOuryoku.AutoSize = True
        Me.lblKasagiNeedAssyukuOuryoku.Location = New System.Drawing.Point(168, 184)
        Me.lblKasagiNeedAssyukuOuryoku.Name = "lblKasagiNeedAssyukuOuryoku"
        Me.lblKasagiNeedAssyukuOuryoku.Size = New System.Drawing.Size(47, 12)
        Me.lblKasagiNeedAssyukuOuryoku.TabIndex = 4
        Me.lblKasagiNeedAssyukuOuryoku.Text = "@@ [@@]"
        '
        'lblKasagiHasseiSendanOuryoku
        '
        Me.lblKasagiHasseiSendanOuryoku.AutoSize = True
        Me.lblKasagiHasseiSendanOuryoku.Location = New System.Drawing.Point(176, 96)
        Me.lblKasagiHasseiSendanOuryoku.Name = "lblKasagiHasseiSendanOuryoku"
        Me.lblKasagiHasseiSendanOuryoku.Size = New System.Drawing.Size(47, 12)
        Me.lblKasagiHasseiSendanOuryoku.TabIndex = 4
        Me.lblKasagiHasseiSendanOuryoku.Text = "@@ [@@]"
        '
        'lblKasagiNeedSendanOuryoku
        '
        Me.lblKasagiNeedSendanOuryoku.AutoSize = True
        Me.lblKasagiNeedSendanOuryoku.Location = New System.Drawing.Point(176, 72)
        Me.lblKasagiNeedSendanOuryoku.Name = "lblKasagiNeedSendanOuryoku"
        Me.lblKasagiNeedSendanOuryoku.Size = New System.Drawing.Size(47, 12)
        Me.lblKasagiNeedSendanOuryoku.TabIndex = 4
        Me.lblKasagiNeedSendanOuryoku.Text = "@@ [@@]"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(16, 160)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(89, 12)
        Me.Label18.TabIndex = 3
        Me.Label18.Text = "(2) 圧縮応力度"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(16, 48)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(101, 12)
        Me.Label17.TabIndex = 3
        Me.Label17.Text = "(1) せん断応力度"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(32, 96)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(143, 12)
        Me.Label20.TabIndex = 2
        Me.Label20.Text = "発生せん断応力度 τk  ="
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(32, 208)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(131, 12)
        Me.Label16.TabIndex = 2
        Me.Label16.Text = "発生圧縮応力度 σk  ="
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(32, 72)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(143, 12)
        Me.Label19.TabIndex = 2
        Me.Label19.Text = "許容せん断応力度 τka ="
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(32, 184)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(131, 12)
        Me.Label15.TabIndex = 2
        Me.Label15.Text = "許容圧縮応力度 σka ="
        '
        'lblKasagi
        '
        Me.lblKasagi.AutoSize = True
        Me.lblKasagi.Location = New System.Drawing.Point(88, 24)
        Me.lblKasagi.Name = "lblKasagi"
        Me.lblKasagi.Size = New System.Drawing.Size(17, 12)
        Me.lblKasagi.TabIndex = 1
        Me.lblKasagi.Text = "@@"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(16, 24)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(77, 12)
        Me.Label14.TabIndex = 0
        Me.Label14.Text = "笠木の種類："
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(32, 176)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(143, 12)
        Me.Label10.TabIndex = 9
        Me.Label10.Text = "支線の種類           ："
        '
        'lblShisenHor
        '
        Me.lblShisenHor.AutoSize = True
        Me.lblShisenHor.Location = New System.Drawing.Point(176, 176)
        Me.lblShisenHor.Name = "lblShisenHor"
        Me.lblShisenHor.Size = New System.Drawing.Size(17, 12)
        Me.lblShisenHor.TabIndex = 10
        Me.lblShisenHor.Text = "@@"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(32, 232)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(221, 12)
        Me.Label11.TabIndex = 11
        Me.Label11.Text = "作業時の支線ワイヤの発生安全率 sf2 ="
        '
        'lblShisenHorHasseiAnritsuSG
        '
        Me.lblShisenHorHasseiAnritsuSG.AutoSize = True
        Me.lblShisenHorHasseiAnritsuSG.Location = New System.Drawing.Point(256, 232)
        Me.lblShisenHorHasseiAnritsuSG.Name = "lblShisenHorHasseiAnritsuSG"
        Me.lblShisenHorHasseiAnritsuSG.Size = New System.Drawing.Size(17, 12)
        Me.lblShisenHorHasseiAnritsuSG.TabIndex = 12
        Me.lblShisenHorHasseiAnritsuSG.Text = "@@"
        '
        'lblShisenHorResultSG
        '
        Me.lblShisenHorResultSG.AutoSize = True
        Me.lblShisenHorResultSG.Location = New System.Drawing.Point(40, 256)
        Me.lblShisenHorResultSG.Name = "lblShisenHorResultSG"
        Me.lblShisenHorResultSG.Size = New System.Drawing.Size(209, 12)
        Me.lblShisenHorResultSG.TabIndex = 13
        Me.lblShisenHorResultSG.Text = "∴sf2(= @1 ) > sf(= @2 )     ～ OK"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(32, 280)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(221, 12)
        Me.Label12.TabIndex = 14
        Me.Label12.Text = "暴風時の支線ワイヤの発生安全率 sfb ="
        '
        'lblShisenHorHasseiAnritsuBF
        '
        Me.lblShisenHorHasseiAnritsuBF.AutoSize = True
        Me.lblShisenHorHasseiAnritsuBF.Location = New System.Drawing.Point(256, 280)
        Me.lblShisenHorHasseiAnritsuBF.Name = "lblShisenHorHasseiAnritsuBF"
        Me.lblShisenHorHasseiAnritsuBF.Size = New System.Drawing.Size(17, 12)
        Me.lblShisenHorHasseiAnritsuBF.TabIndex = 12
        Me.lblShisenHorHasseiAnritsuBF.Text = "@@"
        '
        'lblShisenHorResultBF
        '
        Me.lblShisenHorResultBF.AutoSize = True
        Me.lblShisenHorResultBF.Location = New System.Drawing.Point(40, 304)
        Me.lblShisenHorResultBF.Name = "lblShisenHorResultBF"
        Me.lblShisenHorResultBF.Size = New System.Drawing.Size(209, 12)
        Me.lblShisenHorResultBF.TabIndex = 13
        Me.lblShisenHorResultBF.Text = "∴sf2(= @1 ) > sf(= @2 )     ～ OK"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(32, 200)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(143, 12)
        Me.Label13.TabIndex = 15
        Me.Label13.Text = "暴風時の支線の条数 n ："
        '
        'lblShisenHorJyousuu
        '
        Me.lblShisenHorJyousuu.AutoSize = True
        Me.lblShisenHorJyousuu.Location = New System.Drawing.Point(176, 200)
        Me.lblShisenHorJyousuu.Name = "lblShisenHorJyousuu"
        Me.lblShisenHorJyousuu.Size = New System.Drawing.Size(17, 12)
        Me.lblShisenHorJyousuu.TabIndex = 10
        Me.lblShisenHorJyousuu.Text = "@@"
        '
        'FrmShityuuKyoudoResultMon
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(889, 573)
        Me.Controls.Add(Me.gpbKasagiKyoudoKentouResult)
        Me.MaximizeBox = False
        Me.Name = "FrmShityuuKyoudoResultMon"
        Me.Text = "支柱の荷重及び、強度検討結果 [門型柱]"
        Me.Controls.SetChildIndex(Me.GroupBox1, 0)
        Me.Controls.SetChildIndex(Me.GroupBox7, 0)
        Me.Controls.SetChildIndex(Me.gpbKasagiKyoudoKentouResult, 0)
        Me.Controls.SetChildIndex(Me.gpbShisenResult, 0)
        Me.Controls.SetChildIndex(Me.gpbShityuResult, 0)
        Me.Controls.SetChildIndex(Me.gpbButton, 0)
        Me.Controls.SetChildIndex(Me.gpbShityuKajyu, 0)
        Me.Controls.SetChildIndex(Me.gpbViewPrintTani, 0)
        Me.gpbShityuResult.ResumeLayout(False)
        Me.gpbShityuResult.PerformLayout()
        Me.gpbShisenResult.ResumeLayout(False)
        Me.gpbShisenResult.PerformLayout()
        Me.gpbViewPrintTani.ResumeLayout(False)
        Me.gpbViewPrintTani.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.gpbButton.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.gpbKasagiKyoudoKentouResult.ResumeLayout(False)
        Me.gpbKasagiKyoudoKentouResult.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents gpbKasagiKyoudoKentouResult As System.Windows.Forms.GroupBox
    Friend WithEvents lblShisenHor As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents lblShisenHorHasseiAnritsuSG As System.Windows.Forms.Label
    Friend WithEvents lblShisenHorResultSG As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents lblShisenHorResultBF As System.Windows.Forms.Label
    Friend WithEvents lblShisenHorHasseiAnritsuBF As System.Windows.Forms.Label
    Friend WithEvents lblShisenHorJyousuu As System.Windows.Forms.Label
    Friend WithEvents lblKasagi As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents lblKasagiHasseiAssyukuOuryoku As System.Windows.Forms.Label
    Friend WithEvents lblKasagiNeedAssyukuOuryoku As System.Windows.Forms.Label
    Friend WithEvents lblKasagiHasseiSendanOuryoku As System.Windows.Forms.Label
    Friend WithEvents lblKasagiNeedSendanOuryoku As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents lblKasagiAssyukuOuryokuResult As System.Windows.Forms.Label
    Friend WithEvents lblKasagiSendanOuryokuResult As System.Windows.Forms.Label
End Class
