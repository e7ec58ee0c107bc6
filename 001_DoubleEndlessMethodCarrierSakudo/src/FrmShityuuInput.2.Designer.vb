Partial Class FrmShityuuInput
    Inherits System.Windows.Forms.Form

    Friend WithEvents msp As System.Windows.Forms.MenuStrip
    Friend WithEvents tsmFile As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmCalc As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsmGoBackToPreForm As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmEdit As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmAllInputClear As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents toolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsmStrCut As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmStrCopy As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmStrPaste As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmHelp As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmVersion As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents gpbInputTani As System.Windows.Forms.GroupBox
    Friend WithEvents rdoSi As System.Windows.Forms.RadioButton
    Friend WithEvents rdoCgs As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Private WithEvents rtxtMessage As System.Windows.Forms.RichTextBox
    Friend WithEvents gpbPlanCondition As System.Windows.Forms.GroupBox
    Friend WithEvents txtLongShijitenSa As Gslsn08.Win.Forms.TextBox_Cust
    Friend WithEvents txtShortShijitenSa As Gslsn08.Win.Forms.TextBox_Cust
    Friend WithEvents txtShortSpanLength As Gslsn08.Win.Forms.TextBox_Cust
    Friend WithEvents txtSuiheiKakudo As Gslsn08.Win.Forms.TextBox_Cust
    Friend WithEvents cmbShityuSyubetsu As Gslsn08.Win.Forms.ComboBox_Cust
    Friend WithEvents txtShityuNo As Gslsn08.Win.Forms.TextBox_Cust
    Friend WithEvents gpbKajyuuShityuCondition As System.Windows.Forms.GroupBox
    Friend WithEvents cmbShityuuType As Gslsn08.Win.Forms.ComboBox_Cust
    Friend WithEvents txtYokoJyuhuuMenseki As Gslsn08.Win.Forms.TextBox_Cust
    Friend WithEvents txtShityuuHeight As Gslsn08.Win.Forms.TextBox_Cust
    Friend WithEvents gpbKasagiCondition As System.Windows.Forms.GroupBox
    Friend WithEvents cmbKasagi As Gslsn08.Win.Forms.ComboBox_Cust
    Friend WithEvents gpbShisenCondition As System.Windows.Forms.GroupBox
    Friend WithEvents txtShisenAnzenritsu As Gslsn08.Win.Forms.TextBox_Cust
    Friend WithEvents cmbShisenVertical As Gslsn08.Win.Forms.ComboBox_Cust
    Friend WithEvents cmbShisenHorizontal As Gslsn08.Win.Forms.ComboBox_Cust
    Friend WithEvents txtShisenSetKakudoVertical As Gslsn08.Win.Forms.TextBox_Cust
    Friend WithEvents txtShisenSetKakudoHorizontal As Gslsn08.Win.Forms.TextBox_Cust
    Friend WithEvents txtShijikiSetPoint As Gslsn08.Win.Forms.TextBox_Cust
    Friend WithEvents txtKasagiShijitenLength As Gslsn08.Win.Forms.TextBox_Cust
    Friend WithEvents txtKasagiLength As Gslsn08.Win.Forms.TextBox_Cust
    Friend WithEvents gpbButton As System.Windows.Forms.GroupBox
    Friend WithEvents btnGoBackToMainmenu As System.Windows.Forms.Button
End Class
