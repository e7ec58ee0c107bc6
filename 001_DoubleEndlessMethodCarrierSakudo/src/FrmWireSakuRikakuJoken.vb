' Declares a Windows Forms form that holds a set of grid text columns, some public working fields
' and two private ones. Its constructor runs InitializeComponent before anything else, and its
' Dispose override releases the component container before base disposal.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FrmWireSakuRikakuJoken
    Inherits System.Windows.Forms.Form

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' All 22 columns are WithEvents, so their events can be handled with Handles clauses. The
    ''' first 15 form three groups with the suffixes s, n and h, each with D, W, A, T and a _dansei
    ''' column.
    ''' </summary>
    Friend WithEvents colDs As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colWs As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colAs As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colTs As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents col_Y_dansei As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colDn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colWn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colAn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colTn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents col_N_dansei As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colDh As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colWh As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colAh As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colTh As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents col_M_dansei As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colKeikan1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colKeikan2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colKeikan3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column7 As System.Windows.Forms.DataGridViewTextBoxColumn

    ''' <summary>
    ''' Row, dtgv and DataGridFlag are public fields with no initializer except DataGridFlag's
    ''' False. The CellValidated handlers take the row from e.RowIndex, not from Row.
    ''' </summary>
    Public Row As Integer
    Public dtgv As Integer
    Public btncnt As Integer = 0                                            '再計算処理制御
    ''' <summary>
    ''' Created when the form is constructed, so it is never Nothing; it starts with no columns or
    ''' rows.
    ''' </summary>
    Public TourokuWire As New DataTable

    Public DataGridFlag As Boolean = False
    ''' <summary>
    ''' Has no initializer and stays Nothing until something assigns it.
    ''' </summary>
    Private _dtPL As DataTable
    Private _FlagTaniChangeing As Boolean = False

    Public Sub New()
        InitializeComponent()
    End Sub

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally ensures MyBase.Dispose runs even if components.Dispose throws.
        Try
            ' Components are released only on an explicit Dispose (disposing True) and only when
            ' the container exists.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
