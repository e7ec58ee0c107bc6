''' <summary>
''' 支柱製作図のフォーム
''' </summary>
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FrmShityuuInput
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' The components container is disposed only on an explicit Dispose call (disposing
            ' True), not from finalization, and only if the designer created it; otherwise it
            ' stays Nothing.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Finally makes the base Form release its window handle and controls even when
            ' disposing the components container throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets Handles clauses attach to these fields' events, and assigning a new instance
    ''' to a field moves those handlers onto it, so reassign these only deliberately.
    ''' </summary>
    Friend WithEvents btnGoBackToPreForm As System.Windows.Forms.Button
    Friend WithEvents lblSakudouName As System.Windows.Forms.Label
    Friend WithEvents tsmTools As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmTaniTrans As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsmKasagiMainte As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmWireRopeMainte As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' Typed DataSet that the Kasagi, WireData, NTTower and Material table adapters and binding
    ''' sources below are declared against.
    ''' </summary>
    Friend WithEvents dsMainte As DoubleEndlessMethodCarrierSakudou.dsDataMainte
    Friend WithEvents bsKasagi As System.Windows.Forms.BindingSource
    Friend WithEvents taKasagi As DoubleEndlessMethodCarrierSakudou.dsDataMainteTableAdapters.KasagiTableAdapter
    ''' <summary>
    ''' bsWireHorizontal and bsWireVertical are two separate BindingSources, while only one WireData
    ''' table adapter, taWireData, is declared, so each wire source keeps its own current position.
    ''' </summary>
    Friend WithEvents bsWireHorizontal As System.Windows.Forms.BindingSource
    Friend WithEvents taWireData As DoubleEndlessMethodCarrierSakudou.dsDataMainteTableAdapters.WireDataTableAdapter
    Friend WithEvents bsWireVertical As System.Windows.Forms.BindingSource
    Friend WithEvents txtLongSpanLength As Gslsn08.Win.Forms.TextBox_Cust
    Friend WithEvents btnKasagiSankouzuOpen As System.Windows.Forms.Button
    Friend WithEvents btnMonShisenSankouzuOpen As System.Windows.Forms.Button
    Friend WithEvents gpbShityuuKajyuuKentou As System.Windows.Forms.GroupBox
    Friend WithEvents gpbNtTowerKyoudoKentou As System.Windows.Forms.GroupBox
    Friend WithEvents gpbNtTowerShityuCondition2 As System.Windows.Forms.GroupBox
    Friend WithEvents ckbNtTowerKyoudKentou As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents btnFileSave As System.Windows.Forms.Button
    Friend WithEvents btnFileOpen As System.Windows.Forms.Button
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents tsmNtTowerMainte As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents bsNTTower As System.Windows.Forms.BindingSource
    Friend WithEvents taNTTower As DoubleEndlessMethodCarrierSakudou.dsDataMainteTableAdapters.NTTowerTableAdapter
    ''' <summary>
    ''' A single ContextMenuStrip field is declared for combo boxes, so one menu instance can serve
    ''' every combo box that is assigned it.
    ''' </summary>
    Friend WithEvents cmsComboBox As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents txtSGWindPress As Gslsn08.Win.Forms.TextBox_Cust
    Friend WithEvents lblSGWindPressTani As System.Windows.Forms.Label
    Friend WithEvents txtShijikiWeight As Gslsn08.Win.Forms.TextBox_Cust
    Friend WithEvents txtJyuhuuMenseki As Gslsn08.Win.Forms.TextBox_Cust
    Friend WithEvents txtAShityuuKakudo As Gslsn08.Win.Forms.TextBox_Cust
    Friend WithEvents gpbNtTowerShityuCondition1 As System.Windows.Forms.GroupBox
    Friend WithEvents txtBFWindPress As Gslsn08.Win.Forms.TextBox_Cust
    Friend WithEvents lblBFWindPressTani As System.Windows.Forms.Label
    Friend WithEvents cmbShisenHorMonShisenJyousuu As Gslsn08.Win.Forms.ComboBox_Cust
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents bsMaterial As System.Windows.Forms.BindingSource
    Friend WithEvents tsmGoBackToMainmenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btnAShityuuSankouzuOpen As System.Windows.Forms.Button
    Friend WithEvents btnCalc As System.Windows.Forms.Button
    Friend WithEvents taMaterial As DoubleEndlessMethodCarrierSakudou.dsDataMainteTableAdapters.MaterialTableAdapter

    ' 故意にフィールド化してある（要らないメッセージが出た時、フィールドの値でそれを特定できるため）
    Private enterKasagiLenght As String
    ''' <summary>
    ''' Kept as a field for the same reason as enterKasagiLenght, so its current value shows which
    ''' entry check produced a message.
    ''' </summary>
    Private enterKasagiShijitenLength As String

#Region "定数"
    ''' <summary>
    ''' 単位SIの文字列
    ''' </summary>
    Private Const TANI_SI As String = "SI単位系 [ kN ]"

    ''' <summary>
    ''' 単位CGSの文字列
    ''' </summary>
    Private Const TANI_CGS As String = "CGS単位系 [ kgf ]"
#End Region

#Region "プライベート変数"
    ''' <summary>
    ''' Typed rows from dsMainte, one per table; holding them in fields keeps a row's values
    ''' available after the call that assigned it returns.
    ''' </summary>
    Private drOpenFileKasagi As DoubleEndlessMethodCarrierSakudou.dsDataMainte.KasagiRow
    Private drOpenFileNtTower As DoubleEndlessMethodCarrierSakudou.dsDataMainte.NTTowerRow
    ''' <summary>
    ''' The vertical and horizontal wire rows share the WireDataRow type, so only the field that
    ''' holds a row tells the two directions apart.
    ''' </summary>
    Private drOpenFileShisenVer As DoubleEndlessMethodCarrierSakudou.dsDataMainte.WireDataRow
    Private drOpenFileShisenHor As DoubleEndlessMethodCarrierSakudou.dsDataMainte.WireDataRow

#End Region

#Region "フォームロード中かのプロパティ"
#End Region

#Region "デフューザ"
    ''' <summary>
    ''' WM_CLOSE is the Win32 message that asks a window to close.
    ''' </summary>
    Private Const WM_CLOSE As Integer = &H10
    ''' <summary>
    ''' WM_SYSCOMMAND carries system-menu commands such as close from the title-bar button; the
    ''' command is in wParam.
    ''' </summary>
    Private Const WM_SYSCOMMAND As Integer = &H112
    ''' <summary>
    ''' SC_CLOSE is the close command within WM_SYSCOMMAND; Windows uses wParam's low four bits
    ''' internally, so wParam is masked with &amp;HFFF0 before comparing against this value.
    ''' </summary>
    Private Const SC_CLOSE As Integer = &HF060
#End Region

End Class
