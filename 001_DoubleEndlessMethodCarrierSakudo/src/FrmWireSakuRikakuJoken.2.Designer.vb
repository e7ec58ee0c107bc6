Partial Class FrmWireSakuRikakuJoken
    Inherits System.Windows.Forms.Form

    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents gpbMessage As System.Windows.Forms.GroupBox
    Private WithEvents rtxtMessage As System.Windows.Forms.RichTextBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents gpbCalc As System.Windows.Forms.GroupBox
    Friend WithEvents btnNext As System.Windows.Forms.Button
    Friend WithEvents btnMenu As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents DataGridView1 As DoubleEndlessMethodCarrierSakudou.DataGridView_Cust
    Friend WithEvents DataGridView2 As DoubleEndlessMethodCarrierSakudou.DataGridView_Cust
    Friend WithEvents cmbWireSyu As DoubleEndlessMethodCarrierSakudou.cmb_Cust
    Friend WithEvents cmbWireYoko As DoubleEndlessMethodCarrierSakudou.cmb_Cust
    Friend WithEvents cmbWireNi As DoubleEndlessMethodCarrierSakudou.cmb_Cust
    Friend WithEvents cmbWireMaki As DoubleEndlessMethodCarrierSakudou.cmb_Cust
    Friend WithEvents cmbAh As DoubleEndlessMethodCarrierSakudou.cmb_Cust
    Friend WithEvents cmbKeikan As DoubleEndlessMethodCarrierSakudou.cmb_Cust
    Friend WithEvents cmbRikakuKeikan As DoubleEndlessMethodCarrierSakudou.cmb_Cust
    Friend WithEvents DataGridView_Syu As DoubleEndlessMethodCarrierSakudou.DataGridView_Cust
    Friend WithEvents TableLayoutPanel6 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents DataGridView_Cust4 As DoubleEndlessMethodCarrierSakudou.DataGridView_Cust
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TableLayoutPanel5 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents DataGridView_Maki As DoubleEndlessMethodCarrierSakudou.DataGridView_Cust
    Friend WithEvents TableLayoutPanel4 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents DataGridView_Yoko As DoubleEndlessMethodCarrierSakudou.DataGridView_Cust
    Friend WithEvents TableLayoutPanel7 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents DataGridView_Ni As DoubleEndlessMethodCarrierSakudou.DataGridView_Cust
    Friend WithEvents TableLayoutPanel3 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents msp As System.Windows.Forms.MenuStrip
    Friend WithEvents ファイルFToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmCalc As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsmExit As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 編集EToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmAllInputClear As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents toolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
End Class
