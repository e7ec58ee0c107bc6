' Declares the fields of an ActiveReports 3 report class: one group header and one group footer
' section, a large set of Label controls, two page-break controls, a private wait-dialog field and
' a private page-count constant. Every control field is Friend WithEvents, so code in the same
' assembly can set their text or position, and methods in this class can handle their events with
' Handles clauses. Option Strict Off allows late binding and implicit narrowing conversions
' anywhere in this file. The DesignerGenerated attribute marks the class as designer-managed, so
' hand edits to these declarations may be overwritten when the designer saves.
Option Strict Off

#Region "　使用クラス参照　"

Imports DataDynamics.ActiveReports
Imports DataDynamics.ActiveReports.Document
#End Region

#Region " ActiveReportクラス "
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ActiveRptResult_SI
    Inherits DataDynamics.ActiveReports.ActiveReport3

    ''' <summary>
    ''' Section objects are held in WithEvents fields like the labels. If one of these fields is
    ''' reassigned, Visual Basic detaches any Handles-bound event handlers from the old object and
    ''' attaches them to the new one, so replacing a section keeps its handlers.
    ''' </summary>
    Friend WithEvents GroupHeader1 As DataDynamics.ActiveReports.GroupHeader
    Friend WithEvents Label1 As DataDynamics.ActiveReports.Label
    Friend WithEvents GroupFooter1 As DataDynamics.ActiveReports.GroupFooter
    ''' <summary>
    ''' The numbered labels and the few with descriptive names, such as this one, are declared
    ''' identically. The name decides only how other code refers to the control. Renaming it means
    ''' updating every reference and every Handles clause that uses it.
    ''' </summary>
    Friend WithEvents sakudoumei As DataDynamics.ActiveReports.Label
    Friend WithEvents Label3 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label4 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label5 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label7 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label8 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label9 As DataDynamics.ActiveReports.Label
    ''' <summary>
    ''' SyuWire, OuWire, MakiWire and NiWire are four labels with descriptive names scattered among
    ''' the numbered ones. Their order here has no effect on where they appear on the page, because
    ''' ActiveReports places each control by its own location properties.
    ''' </summary>
    Friend WithEvents SyuWire As DataDynamics.ActiveReports.Label
    Friend WithEvents Label10 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label11 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label12 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label6 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label13 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label14 As DataDynamics.ActiveReports.Label
    Friend WithEvents OuWire As DataDynamics.ActiveReports.Label
    Friend WithEvents Label16 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label17 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label18 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label19 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label20 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label21 As DataDynamics.ActiveReports.Label
    Friend WithEvents MakiWire As DataDynamics.ActiveReports.Label
    Friend WithEvents Label23 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label24 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label25 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label26 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label27 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label28 As DataDynamics.ActiveReports.Label
    Friend WithEvents NiWire As DataDynamics.ActiveReports.Label
    Friend WithEvents Label30 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label31 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label32 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label33 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label34 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label35 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label36 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label37 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label38 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label39 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label40 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label41 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label42 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label43 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label44 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label45 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label46 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label47 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label48 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label49 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label50 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label51 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label52 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label53 As DataDynamics.ActiveReports.Label
    ''' <summary>
    ''' The twenty fields from r_Ds to r_En follow a grid pattern. An "r_" prefix is followed by one
    ''' of D, A, W, T or E and then one of s, o, m or n. They are declared in four blocks of five,
    ''' one block per final letter. Code that fills them by building names should keep this exact
    ''' spelling and case pattern.
    ''' </summary>
    Friend WithEvents r_Ds As DataDynamics.ActiveReports.Label
    Friend WithEvents r_As As DataDynamics.ActiveReports.Label
    Friend WithEvents r_Ws As DataDynamics.ActiveReports.Label
    Friend WithEvents r_Ts As DataDynamics.ActiveReports.Label
    Friend WithEvents r_Es As DataDynamics.ActiveReports.Label
    Friend WithEvents r_Do As DataDynamics.ActiveReports.Label
    Friend WithEvents r_Ao As DataDynamics.ActiveReports.Label
    Friend WithEvents r_Wo As DataDynamics.ActiveReports.Label
    Friend WithEvents r_To As DataDynamics.ActiveReports.Label
    Friend WithEvents r_Eo As DataDynamics.ActiveReports.Label
    Friend WithEvents r_Dm As DataDynamics.ActiveReports.Label
    Friend WithEvents r_Am As DataDynamics.ActiveReports.Label
    Friend WithEvents r_Wm As DataDynamics.ActiveReports.Label
    Friend WithEvents r_Tm As DataDynamics.ActiveReports.Label
    Friend WithEvents r_Em As DataDynamics.ActiveReports.Label
    Friend WithEvents r_Dn As DataDynamics.ActiveReports.Label
    Friend WithEvents r_An As DataDynamics.ActiveReports.Label
    Friend WithEvents r_Wn As DataDynamics.ActiveReports.Label
    Friend WithEvents r_Tn As DataDynamics.ActiveReports.Label
    Friend WithEvents r_En As DataDynamics.ActiveReports.Label
    ''' <summary>
    ''' The remaining r_ labels break the five-by-four pattern: their name after the prefix is a
    ''' single letter or a short mix of letters. Each must be referenced by its exact name.
    ''' </summary>
    Friend WithEvents r_N As DataDynamics.ActiveReports.Label
    Friend WithEvents r_I As DataDynamics.ActiveReports.Label
    Friend WithEvents r_S As DataDynamics.ActiveReports.Label
    Friend WithEvents r_P1 As DataDynamics.ActiveReports.Label
    Friend WithEvents r_P2 As DataDynamics.ActiveReports.Label
    Friend WithEvents r_P3 As DataDynamics.ActiveReports.Label
    Friend WithEvents r_ht As DataDynamics.ActiveReports.Label
    Friend WithEvents r_h As DataDynamics.ActiveReports.Label
    Friend WithEvents r_Lo As DataDynamics.ActiveReports.Label
    Friend WithEvents r_t As DataDynamics.ActiveReports.Label
    Friend WithEvents r_Ah As DataDynamics.ActiveReports.Label
    Friend WithEvents r_Ar As DataDynamics.ActiveReports.Label
    Friend WithEvents r_uv As DataDynamics.ActiveReports.Label
    Friend WithEvents r_Kya As DataDynamics.ActiveReports.Label
    Friend WithEvents r_v As DataDynamics.ActiveReports.Label
    ''' <summary>
    ''' Visual Basic allows Unicode letters in identifiers, so r_η is a valid field name. Any code
    ''' that refers to it must use the same Greek character, not a Latin lookalike.
    ''' </summary>
    Friend WithEvents r_η As DataDynamics.ActiveReports.Label
    Friend WithEvents Label54 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label55 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label59 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label56 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label57 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label58 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label60 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label61 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label62 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label63 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label64 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label65 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label66 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label67 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label68 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label69 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label70 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label71 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label72 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label73 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label74 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label75 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label76 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label77 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label78 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label79 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label80 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label81 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label82 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label83 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label84 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label85 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label86 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label87 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label88 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label90 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label89 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label91 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label92 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label93 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label94 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label95 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label96 As DataDynamics.ActiveReports.Label
    ''' <summary>
    ''' A PageBreak control makes the report start a new page at the point where it sits within its
    ''' section. Moving this control, or PageBreak2, changes which labels land on which page.
    ''' </summary>
    Friend WithEvents PageBreak1 As DataDynamics.ActiveReports.PageBreak
    Friend WithEvents Label15 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label22 As DataDynamics.ActiveReports.Label
    ''' <summary>
    ''' The H_ prefixed labels are grouped together here. H_α, like r_η, contains a Greek letter,
    ''' and references to it must match that character exactly.
    ''' </summary>
    Friend WithEvents H_L1 As DataDynamics.ActiveReports.Label
    Friend WithEvents H_α As DataDynamics.ActiveReports.Label
    Friend WithEvents H_L0 As DataDynamics.ActiveReports.Label
    Friend WithEvents H_h1 As DataDynamics.ActiveReports.Label
    Friend WithEvents H_h2 As DataDynamics.ActiveReports.Label
    Friend WithEvents H_KeikanNo As DataDynamics.ActiveReports.Label
    ''' <summary>
    ''' MaxKeikan and H_KeikanNo are ordinary Label controls. Anything they display is whatever text
    ''' is assigned to them, since a Label has no data binding of its own.
    ''' </summary>
    Friend WithEvents MaxKeikan As DataDynamics.ActiveReports.Label
    Friend WithEvents Label97 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label98 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label99 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label100 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label101 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label102 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label103 As DataDynamics.ActiveReports.Label
    ''' <summary>
    ''' PageBreak2 is the second of the two page-break controls. Labels after it in the layout are
    ''' pushed onto a later page than those before it.
    ''' </summary>
    Friend WithEvents PageBreak2 As DataDynamics.ActiveReports.PageBreak
    ''' <summary>
    ''' Kentou3 is declared like the other labels. Its descriptive name is the only thing that sets
    ''' it apart from them in this file.
    ''' </summary>
    Friend WithEvents Kentou3 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label105 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label104 As DataDynamics.ActiveReports.Label

#Region " private変数宣言 "
    ''' <summary>
    ''' This field is Private and not WithEvents, so only this class can reach it. Its events would
    ''' need AddHandler rather than a Handles clause. It starts as Nothing until something assigns a
    ''' dlgWait instance, so any use must check for Nothing or run after that assignment.
    ''' </summary>
    Private m_waitDlg As dlgWait                    '「お待ち下さい」画面
    ''' <summary>
    ''' As a Private Const, the value is visible only inside this class and is substituted at
    ''' compile time wherever it is used. Changing it therefore requires a rebuild, and its value
    ''' should be kept in step with the number of pages the layout actually produces.
    ''' </summary>
    Private Const PAGE_NUM As Integer = 11           '総ページ数
#End Region
End Class
#End Region
