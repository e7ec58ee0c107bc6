' Defines an ActiveReports report, derived from ActiveReport3, whose page header, detail and page
' footer sections, text boxes and drawn lines are held as WithEvents fields. Handlers in this
' partial class can attach to their events through Handles clauses. Next to the layout it keeps
' private state: a read-only flag choosing between US customary and SI units, two input records
' and one result record from modShityuData. Being ReadOnly, the unit flag can be assigned only in
' a constructor or initializer and stays fixed for the life of the report.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ARptNtTowerShiyou
    Inherits DataDynamics.ActiveReports.ActiveReport3

    ''' <summary>
    ''' The sections are Private, so only this class can reach them.
    ''' </summary>
    Private WithEvents PageHeader As DataDynamics.ActiveReports.PageHeader
    Private WithEvents Detail As DataDynamics.ActiveReports.Detail
    Private WithEvents PageFooter As DataDynamics.ActiveReports.PageFooter
    ''' <summary>
    ''' The text boxes are Friend rather than Private, so other code in the same assembly can read
    ''' or set their values directly.
    ''' </summary>
    Friend WithEvents txt3ZakutsuKeisuuResult As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txt3KyoyouAssyukuOuryokudoResult As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txt3KyoyouAssyukuOuryokudoResultTani As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txt1ShityuuHabaResult As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox76 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txt1SyuzaiNameResult As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txt1HojyozaiNameResult As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txt1HojyozaiKankakuResult As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox80 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txt1ShityuuWeightResult As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox82 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txt2DanmensekiResult As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox84 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txt2JyuushinIchiResult As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox86 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txt2Danmen2MomentResult As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox88 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox89 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txt2Danmen2HankeiResult As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox91 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' These lines are pure layout and carry no data; they are declared WithEvents like the other
    ''' controls.
    ''' </summary>
    Friend WithEvents Line1 As DataDynamics.ActiveReports.Line
    Friend WithEvents Line2 As DataDynamics.ActiveReports.Line
    Friend WithEvents Line3 As DataDynamics.ActiveReports.Line
    Friend WithEvents Line4 As DataDynamics.ActiveReports.Line
    Friend WithEvents Line5 As DataDynamics.ActiveReports.Line
    Friend WithEvents Line6 As DataDynamics.ActiveReports.Line
    Friend WithEvents Line7 As DataDynamics.ActiveReports.Line
    Friend WithEvents Line8 As DataDynamics.ActiveReports.Line
    Friend WithEvents Line9 As DataDynamics.ActiveReports.Line
    Friend WithEvents Line10 As DataDynamics.ActiveReports.Line
    Friend WithEvents Line11 As DataDynamics.ActiveReports.Line
    Friend WithEvents Line12 As DataDynamics.ActiveReports.Line
    Friend WithEvents Line13 As DataDynamics.ActiveReports.Line
    Friend WithEvents Line14 As DataDynamics.ActiveReports.Line
    Friend WithEvents Line15 As DataDynamics.ActiveReports.Line
    Friend WithEvents Line16 As DataDynamics.ActiveReports.Line

    ''' <summary>
    ''' false:米国単位系 true:SI単位系
    ''' </summary>
    ''' <remarks></remarks>
    Private ReadOnly _taniSI As Boolean
    ''' <summary>
    ''' 支柱地上高等入力値
    ''' </summary>
    ''' <remarks></remarks>
    Private _shityuuInput As modShityuData.ShityuJoken
    ''' <summary>
    ''' 支柱共同地組み材用入力値
    ''' </summary>
    ''' <remarks></remarks>
    Private _shityuKyoudoInput As modShityuData.ShityuKyoudoJoken
    ''' <summary>
    ''' 結果出力用データテーブル
    ''' </summary>
    ''' <remarks></remarks>
    Private _result As modShityuData.ShityuKekka

    ''' <summary>
    ''' Passes the disposing flag straight to the ActiveReport3 base. The class releases nothing of
    ''' its own here, so the input and result records are not cleared on disposal.
    ''' </summary>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub


#Region "レポート設定"


#End Region

End Class
