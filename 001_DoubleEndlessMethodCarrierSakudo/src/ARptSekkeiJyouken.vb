' Defines the designer-generated layout half of an ActiveReports report class: it declares the
' Detail section and the text boxes placed on it, plus three read-only fields holding a unit flag
' and two input objects. Value boxes are often paired with a companion box whose name ends in
' Tani, so each value and its accompanying text can be filled separately. Because the class is
' Partial, the members declared here are shared with the other declarations of ARptSekkeiJyouken
' that set the fields and fill the boxes.
Imports DoubleEndlessMethodCarrierSakudou.ShityuKeisan.ShityuKeisanSub
Imports EclipseLibrary.CommonConst
Imports System.Drawing.Printing
Imports DoubleEndlessMethodCarrierSakudou.modShityuData

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ARptSekkeiJyouken
    Inherits DataDynamics.ActiveReports.ActiveReport3

    ''' <summary>
    ''' Declared WithEvents so section events such as Format can be bound with Handles clauses in
    ''' this class; it is Private while the text boxes are Friend, so other code in the assembly can
    ''' reach the boxes but not the section itself.
    ''' </summary>
    Private WithEvents Detail As DataDynamics.ActiveReports.Detail
    ''' <summary>
    ''' Each text box is Friend and WithEvents, so any code in the same assembly can set its Text
    ''' and handlers can attach to its events without an explicit AddHandler.
    ''' </summary>
    Friend WithEvents TextBox41 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtShisenVerticalA As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox57 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox58 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtShisenVerticalMon As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox18 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox20 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtShisenAnzenritsuMon As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox52 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox56 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtShisenAnzenritsuA As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox59 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtAShityuuKakudo As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox61 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox60 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' Paired with txtWindPressBFTani below; the same value-box and Tani-box pairing repeats for
    ''' the allowable stress and Danmen2Hankei boxes.
    ''' </summary>
    Friend WithEvents txtWindPressBF As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtWindPressBFTani As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox62 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtShisenHorMonShisenJyousuu As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox27 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox31 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox32 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox43 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox47 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox48 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox63 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox64 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox65 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox66 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtKasagiZaishitsu As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtKasagiTaniWeight As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox68 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtkasagiDanmenseki As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox69 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtKasagiDanmenKeisuuZv As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox70 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtKasagiDanmenKeisuuZy As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox71 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtKyoyouAssyukuOuryokudo As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtKyoyouAssyukuOuryokudoTani As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtKyoyouSendanOuryokudo As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtKyoyouSendanOuryokudoTani As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtDanmen2HankeiIx As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtDanmen2HankeiIxTani As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtDanmen2HankeiIy As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtDanmen2HankeiIyTani As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox67 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' This group keeps the value-box and Tani-box pairing, but the Tani boxes are not always
    ''' declared next to their value boxes, so match them by name, not by position.
    ''' </summary>
    Friend WithEvents txtShisenSetsudanKajyuVerticalATani As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox72 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtShisenSetsudanKajyuHorizontalMon As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtShisenSetsudanKajyuHorizontalMonTani As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox74 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtShisenSetsudanKajyuVerticalMonTani As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtShisenSetsudanKajyuVerticalMon As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtShisenSetsudanKajyuVerticalA As DataDynamics.ActiveReports.TextBox

    ''' <summary>
    ''' ReadOnly, so it can only be assigned in a constructor or initializer of this class and stays
    ''' fixed for the life of the report instance; if no constructor assigns it, it keeps the
    ''' Boolean default False.
    ''' </summary>
    Private ReadOnly _taniSI As Boolean
    ''' <summary>
    ''' Same ReadOnly rule as _taniSI: the field is set once at construction and cannot be
    ''' reassigned while the report is rendered.
    ''' </summary>
    Private ReadOnly _shityuInput As ShityuJoken
    Private ReadOnly _shityuKyoudoInput As ShityuKyoudoJoken

    ''' <summary>
    ''' The override only forwards disposing to ActiveReport3 and releases nothing of its own.
    ''' </summary>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub
End Class
