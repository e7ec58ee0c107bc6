' Declares the designer-side members of an ActiveReports report: group header and footer sections
' and the text boxes placed in them. Every control field is Friend WithEvents, so other parts of
' this partial class can bind handlers with Handles clauses and other code in the assembly can
' reach the controls. Four private fields come after the controls: a read-only Boolean, two
' condition values and a result value typed from modShityuData. The Imports let the members of the
' listed modules and classes be used without qualifying them.
Imports DataDynamics.ActiveReports.Document
Imports DMTekiseiShityuuKeisan.ModMain
Imports DMTekiseiShityuuKeisan.clsShyukuTyou
Imports DMTekiseiShityuuKeisan.clsFe
Imports System.Math
Imports DMTekiseiShityuuKeisan.clsShityu2
Imports Gslsn08
Imports DMTekiseiShityuuKeisan.clsYj
Imports DMTekiseiShityuuKeisan.clsYjFace8
Imports DMTekiseiShityuuKeisan.clsYjFace7
Imports DMTekiseiShityuuKeisan.clsRatio
Imports DMTekiseiShityuuKeisan.ModP
Imports DMTekiseiShityuuKeisan.RstrkData
Imports DMTekiseiShityuuKeisan.StrucData


<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ARptShityuuKyoudoMon_No5
	Inherits DataDynamics.ActiveReports.ActiveReport3

	''' <summary>
	''' With WithEvents, assigning a new object to one of these fields moves any Handles-bound
	''' handlers to that object and detaches them from the old one, so section fields should be set
	''' once during report setup.
	''' </summary>
	Friend WithEvents no5_1 As DataDynamics.ActiveReports.GroupHeader
	Friend WithEvents GroupFooter1 As DataDynamics.ActiveReports.GroupFooter
	Friend WithEvents TextBox1 As DataDynamics.ActiveReports.TextBox
	Friend WithEvents TextBox2 As DataDynamics.ActiveReports.TextBox
	Friend WithEvents TextBox3 As DataDynamics.ActiveReports.TextBox
	''' <summary>
	''' This header and the one declared further down with the SI suffix are separate sections, and
	''' each has text box fields whose names end in the same suffix.
	''' </summary>
	Friend WithEvents no5_1a_AssyukukajyuuCGS As DataDynamics.ActiveReports.GroupHeader
	Friend WithEvents TextBox38 As DataDynamics.ActiveReports.TextBox
	Friend WithEvents TextBox39 As DataDynamics.ActiveReports.TextBox
	Friend WithEvents TextBox40 As DataDynamics.ActiveReports.TextBox
	Friend WithEvents TextBox41 As DataDynamics.ActiveReports.TextBox
	Friend WithEvents TextBox42 As DataDynamics.ActiveReports.TextBox
	Friend WithEvents TextBox43 As DataDynamics.ActiveReports.TextBox
	Friend WithEvents TextBox44 As DataDynamics.ActiveReports.TextBox
	Friend WithEvents TextBox46 As DataDynamics.ActiveReports.TextBox
	Friend WithEvents TextBox47 As DataDynamics.ActiveReports.TextBox
	Friend WithEvents txtC2ShikiRvSG_CGS As DataDynamics.ActiveReports.TextBox
	Friend WithEvents TextBox49 As DataDynamics.ActiveReports.TextBox
	Friend WithEvents txtC2ShikiWtSG_CGS As DataDynamics.ActiveReports.TextBox
	Friend WithEvents TextBox51 As DataDynamics.ActiveReports.TextBox
	Friend WithEvents txtC2ShikiH_SG_CGS As DataDynamics.ActiveReports.TextBox
	Friend WithEvents TextBox53 As DataDynamics.ActiveReports.TextBox
	Friend WithEvents TextBox55 As DataDynamics.ActiveReports.TextBox
	Friend WithEvents txtC2ShikiWkSG_CGS As DataDynamics.ActiveReports.TextBox
	Friend WithEvents TextBox57 As DataDynamics.ActiveReports.TextBox
	Friend WithEvents txtC2ShikiL_SG_CGS As DataDynamics.ActiveReports.TextBox
	Friend WithEvents TextBox59 As DataDynamics.ActiveReports.TextBox
	Friend WithEvents TextBox60 As DataDynamics.ActiveReports.TextBox
	Friend WithEvents txtC2ShikiPkSG_CGS As DataDynamics.ActiveReports.TextBox
	Friend WithEvents txtC2ShikiF1SG_CGS As DataDynamics.ActiveReports.TextBox
	Friend WithEvents TextBox63 As DataDynamics.ActiveReports.TextBox
	Friend WithEvents txtC2ShikiCosFai1SG_CGS As DataDynamics.ActiveReports.TextBox
	Friend WithEvents TextBox65 As DataDynamics.ActiveReports.TextBox
	Friend WithEvents txtC2ShikiF2SG_CGS As DataDynamics.ActiveReports.TextBox
	Friend WithEvents TextBox68 As DataDynamics.ActiveReports.TextBox
	Friend WithEvents txtC2ShikiCosFai2SG_CGS As DataDynamics.ActiveReports.TextBox
	Friend WithEvents TextBox70 As DataDynamics.ActiveReports.TextBox
	Friend WithEvents TextBox71 As DataDynamics.ActiveReports.TextBox
	Friend WithEvents txtC2ResultSG_CGS As DataDynamics.ActiveReports.TextBox
	''' <summary>
	''' GroupFooter1 and GroupFooter2 are declared apart from their headers, and no field here
	''' states which header a footer closes.
	''' </summary>
	Friend WithEvents GroupFooter2 As DataDynamics.ActiveReports.GroupFooter
	Friend WithEvents no5_1a_AssyukukajyuuSI As DataDynamics.ActiveReports.GroupHeader
	Friend WithEvents TextBox73 As DataDynamics.ActiveReports.TextBox
	Friend WithEvents TextBox74 As DataDynamics.ActiveReports.TextBox
	Friend WithEvents TextBox75 As DataDynamics.ActiveReports.TextBox
	Friend WithEvents TextBox76 As DataDynamics.ActiveReports.TextBox
	Friend WithEvents TextBox77 As DataDynamics.ActiveReports.TextBox
	Friend WithEvents TextBox78 As DataDynamics.ActiveReports.TextBox
	Friend WithEvents TextBox79 As DataDynamics.ActiveReports.TextBox
	Friend WithEvents TextBox80 As DataDynamics.ActiveReports.TextBox
	Friend WithEvents TextBox81 As DataDynamics.ActiveReports.TextBox
	Friend WithEvents TextBox82 As DataDynamics.ActiveReports.TextBox
	Friend WithEvents txtC2ShikiRvSG_SI As DataDynamics.ActiveReports.TextBox
	Friend WithEvents TextBox84 As DataDynamics.ActiveReports.TextBox
	Friend WithEvents txtC2ShikiWtSG_SI As DataDynamics.ActiveReports.TextBox
	Friend WithEvents TextBox86 As DataDynamics.ActiveReports.TextBox
	Friend WithEvents txtF2DashShikiFai2SG As DataDynamics.ActiveReports.TextBox
	Friend WithEvents txtF2DashShikiRySG As DataDynamics.ActiveReports.TextBox
	Friend WithEvents TextBox45 As DataDynamics.ActiveReports.TextBox
	Friend WithEvents txtF2DashResultSG As DataDynamics.ActiveReports.TextBox

	''' <summary>
	''' Being ReadOnly, this flag can be assigned only in a field initializer or a constructor of
	''' this class, and it keeps its default of False if neither sets it.
	''' </summary>
	Private ReadOnly _taniSI As Boolean
	''' <summary>
	''' These three fields have no initializers and are not ReadOnly, so each holds its type's
	''' default until code in the class assigns it and may be reassigned later.
	''' </summary>
	Private _shityuuInput As modShityuData.ShityuJoken
	Private _shityuKyoudoInput As modShityuData.ShityuKyoudoJoken
	''' <summary>
	''' The result is held beside the two condition fields, so the report keeps the inputs and the
	''' outcome together for the lifetime of the instance.
	''' </summary>
	Private _result As modShityuData.ShityuKekka


End Class
