#Region "Namespaces"

Option Strict Off

Imports DataDynamics.ActiveReports

#End Region

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ActiveRptResult_CGS
    Inherits DataDynamics.ActiveReports.ActiveReport3
#Region "ActiveReport Designer generated fields."
    ''' <summary>
    ''' GroupHeader1 and GroupFooter1 print as a pair around the Detail section. When the header's
    ''' grouping field changes value, the old group's footer prints, then the new group's header.
    ''' </summary>
    Friend WithEvents GroupHeader1 As DataDynamics.ActiveReports.GroupHeader
    ''' <summary>
    ''' The number in a LabelN name is only a name. The numbers are not declared in order here
    ''' (Label1 is here, Label2 is far below) and say nothing about where a label prints.
    ''' </summary>
    Friend WithEvents Label1 As DataDynamics.ActiveReports.Label
    ''' <summary>
    ''' GroupFooter1 is the closing half of the pair described above. Because it is a separate
    ''' WithEvents field, it can have its own handler, for example one bound with Handles
    ''' GroupFooter1.Format, without affecting GroupHeader1.
    ''' </summary>
    Friend WithEvents GroupFooter1 As DataDynamics.ActiveReports.GroupFooter
    ''' <summary>
    ''' sakudoumei is one of the few labels here with a descriptive name instead of LabelN. The
    ''' field is Friend, so any code in the same assembly can set its Text directly, and renaming it
    ''' means renaming every such reference too.
    ''' </summary>
    Friend WithEvents sakudoumei As DataDynamics.ActiveReports.Label
    ''' <summary>
    ''' Visual Basic wraps each WithEvents field in a property. Assigning a control hooks up every
    ''' Handles clause that names the field, and assigning Nothing unhooks them. Until a control is
    ''' assigned, the field is Nothing, and reading its Text throws a NullReferenceException.
    ''' </summary>
    Friend WithEvents Label3 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label4 As DataDynamics.ActiveReports.Label
    ''' <summary>
    ''' Visual Basic identifiers ignore case, so a new field named label5 or LABEL5 would clash with
    ''' Label5 instead of declaring a second control.
    ''' </summary>
    Friend WithEvents Label5 As DataDynamics.ActiveReports.Label
    ''' <summary>
    ''' Label7 follows Label5 directly. Label6 is declared later, inside the SyuWire block, so
    ''' scanning in number order will not find it here.
    ''' </summary>
    Friend WithEvents Label7 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label8 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label9 As DataDynamics.ActiveReports.Label
    ''' <summary>
    ''' SyuWire, OuWire, MakiWire and NiWire each open a block of six LabelN fields. The same four
    ''' prefixes recur in lblSyuAnzen, lblOuAnzen, lblMakiAnzen and lblNiAnzen further down.
    ''' </summary>
    Friend WithEvents SyuWire As DataDynamics.ActiveReports.Label
    ''' <summary>
    ''' In declaration order, the six labels after SyuWire are Label10, Label11, Label12, Label6,
    ''' Label13 and Label14.
    ''' </summary>
    Friend WithEvents Label10 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label11 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label12 As DataDynamics.ActiveReports.Label
    ''' <summary>
    ''' Label6 is the one member of SyuWire's block of six that is out of numeric sequence.
    ''' </summary>
    Friend WithEvents Label6 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label13 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label14 As DataDynamics.ActiveReports.Label
    ''' <summary>
    ''' OuWire's six followers run from Label16 to Label21 with no gaps or reordering.
    ''' </summary>
    Friend WithEvents OuWire As DataDynamics.ActiveReports.Label
    Friend WithEvents Label16 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label17 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label18 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label19 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label20 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label21 As DataDynamics.ActiveReports.Label
    ''' <summary>
    ''' MakiWire's six followers are Label23 to Label28, in order.
    ''' </summary>
    Friend WithEvents MakiWire As DataDynamics.ActiveReports.Label
    Friend WithEvents Label23 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label24 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label25 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label26 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label27 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label28 As DataDynamics.ActiveReports.Label
    ''' <summary>
    ''' NiWire's six followers are Label30 to Label35. The numbers skipped between the four blocks,
    ''' Label15, Label22 and Label29, are declared elsewhere: the first two after PageBreak1 and
    ''' Label29 next to H_Sijiten.
    ''' </summary>
    Friend WithEvents NiWire As DataDynamics.ActiveReports.Label
    Friend WithEvents Label30 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label31 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label32 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label33 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label34 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label35 As DataDynamics.ActiveReports.Label
    ''' <summary>
    ''' Label36 through Label53 are eighteen labels in unbroken numeric order. They come after the
    ''' last Wire block and before the r_ sets, and they belong to none of the six-label blocks.
    ''' </summary>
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
    ''' The next twenty fields form four sets of five: D, A, W, T and E. The sets use the suffixes
    ''' s, o, m and n, in the same order as SyuWire, OuWire, MakiWire and NiWire above.
    ''' </summary>
    Friend WithEvents r_Ds As DataDynamics.ActiveReports.Label
    Friend WithEvents r_As As DataDynamics.ActiveReports.Label
    Friend WithEvents r_Ws As DataDynamics.ActiveReports.Label
    Friend WithEvents r_Ts As DataDynamics.ActiveReports.Label
    Friend WithEvents r_Es As DataDynamics.ActiveReports.Label
    ''' <summary>
    ''' r_Do starts the second set, with suffix o. Its five members mirror r_Ds to r_Es letter for
    ''' letter.
    ''' </summary>
    Friend WithEvents r_Do As DataDynamics.ActiveReports.Label
    Friend WithEvents r_Ao As DataDynamics.ActiveReports.Label
    Friend WithEvents r_Wo As DataDynamics.ActiveReports.Label
    Friend WithEvents r_To As DataDynamics.ActiveReports.Label
    Friend WithEvents r_Eo As DataDynamics.ActiveReports.Label
    ''' <summary>
    ''' r_Dm starts the third set, with suffix m, in the same D, A, W, T, E order.
    ''' </summary>
    Friend WithEvents r_Dm As DataDynamics.ActiveReports.Label
    Friend WithEvents r_Am As DataDynamics.ActiveReports.Label
    Friend WithEvents r_Wm As DataDynamics.ActiveReports.Label
    Friend WithEvents r_Tm As DataDynamics.ActiveReports.Label
    Friend WithEvents r_Em As DataDynamics.ActiveReports.Label
    ''' <summary>
    ''' r_Dn starts the fourth and last set, with suffix n. r_En closes the twenty fields.
    ''' </summary>
    Friend WithEvents r_Dn As DataDynamics.ActiveReports.Label
    Friend WithEvents r_An As DataDynamics.ActiveReports.Label
    Friend WithEvents r_Wn As DataDynamics.ActiveReports.Label
    Friend WithEvents r_Tn As DataDynamics.ActiveReports.Label
    Friend WithEvents r_En As DataDynamics.ActiveReports.Label
    ''' <summary>
    ''' Fifteen single r_ fields follow the four sets, r_N through r_v, and then r_η. None of them
    ''' belongs to a suffixed set, so code that loops over the s, o, m and n sets does not touch
    ''' them.
    ''' </summary>
    Friend WithEvents r_N As DataDynamics.ActiveReports.Label
    Friend WithEvents r_I As DataDynamics.ActiveReports.Label
    Friend WithEvents r_S As DataDynamics.ActiveReports.Label
    ''' <summary>
    ''' r_P1, r_P2 and r_P3 are the only numbered names in the r_ group.
    ''' </summary>
    Friend WithEvents r_P1 As DataDynamics.ActiveReports.Label
    Friend WithEvents r_P2 As DataDynamics.ActiveReports.Label
    Friend WithEvents r_P3 As DataDynamics.ActiveReports.Label
    ''' <summary>
    ''' Names ignore case, so r_ht and r_h are told apart only by the extra letter. A new field r_H
    ''' would collide with r_h, and a new r_T would collide with r_t.
    ''' </summary>
    Friend WithEvents r_ht As DataDynamics.ActiveReports.Label
    Friend WithEvents r_h As DataDynamics.ActiveReports.Label
    Friend WithEvents r_Lo As DataDynamics.ActiveReports.Label
    ''' <summary>
    ''' r_t differs from r_Ts, r_To, r_Tm and r_Tn by more than case, so all five are separate
    ''' fields.
    ''' </summary>
    Friend WithEvents r_t As DataDynamics.ActiveReports.Label
    Friend WithEvents r_Ah As DataDynamics.ActiveReports.Label
    Friend WithEvents r_Ar As DataDynamics.ActiveReports.Label
    Friend WithEvents r_uv As DataDynamics.ActiveReports.Label
    Friend WithEvents r_Kya As DataDynamics.ActiveReports.Label
    Friend WithEvents r_v As DataDynamics.ActiveReports.Label
    ''' <summary>
    ''' Greek letters are legal in Visual Basic names (r_η, H_α, a_i_β1, iv_φ01, θ_osita and
    ''' others). The file must stay in an encoding that keeps these characters, or the declarations
    ''' turn into different or invalid names.
    ''' </summary>
    Friend WithEvents r_η As DataDynamics.ActiveReports.Label
    ''' <summary>
    ''' Label54 to Label96 follow r_η and run in numeric order except for a few swapped pairs.
    ''' </summary>
    Friend WithEvents Label54 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label55 As DataDynamics.ActiveReports.Label
    ''' <summary>
    ''' Label59 is declared before Label56, Label57 and Label58, out of numeric order.
    ''' </summary>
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
    ''' <summary>
    ''' Label90 is declared before Label89, so the pair is swapped relative to its numbers.
    ''' </summary>
    Friend WithEvents Label90 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label89 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label91 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label92 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label93 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label94 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label95 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label96 As DataDynamics.ActiveReports.Label
    ''' <summary>
    ''' A PageBreak control starts a new page at its vertical position in its section while Enabled
    ''' is True. Ten are declared, PageBreak1 to PageBreak10; removing or disabling one joins two
    ''' pages of the printout.
    ''' </summary>
    Friend WithEvents PageBreak1 As DataDynamics.ActiveReports.PageBreak
    ''' <summary>
    ''' Label15 and Label22 are declared here after PageBreak1, far from the Wire blocks whose
    ''' numbering they fall between.
    ''' </summary>
    Friend WithEvents Label15 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label22 As DataDynamics.ActiveReports.Label
    ''' <summary>
    ''' H_L1 starts a run of H_ labels: H_L1, H_α, H_L0, H_h1, H_h2 and H_KeikanNo. H_Sijiten, near
    ''' the end of the list, shares the prefix.
    ''' </summary>
    Friend WithEvents H_L1 As DataDynamics.ActiveReports.Label
    ''' <summary>
    ''' H_α uses the Greek alpha. A reference or search typed with a Latin a finds a different name.
    ''' </summary>
    Friend WithEvents H_α As DataDynamics.ActiveReports.Label
    Friend WithEvents H_L0 As DataDynamics.ActiveReports.Label
    ''' <summary>
    ''' H_h1 and H_h2 differ from r_h only by prefix and digit, and each is its own field.
    ''' </summary>
    Friend WithEvents H_h1 As DataDynamics.ActiveReports.Label
    Friend WithEvents H_h2 As DataDynamics.ActiveReports.Label
    Friend WithEvents H_KeikanNo As DataDynamics.ActiveReports.Label
    ''' <summary>
    ''' MaxKeikan sits among the H_ labels but has no prefix, so a search for H_ misses it.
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
    ''' PageBreak2 is the second PageBreak field in this list. Like PageBreak1, it starts a new page
    ''' wherever it sits while Enabled is True.
    ''' </summary>
    Friend WithEvents PageBreak2 As DataDynamics.ActiveReports.PageBreak
    ''' <summary>
    ''' Kentou3 is a named label among numbered ones. The 3 is part of its name and does not count
    ''' anything.
    ''' </summary>
    Friend WithEvents Kentou3 As DataDynamics.ActiveReports.Label
    ''' <summary>
    ''' Label105 is declared before Label104, another swapped pair.
    ''' </summary>
    Friend WithEvents Label105 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label104 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label106 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label107 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label108 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label109 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label110 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label111 As DataDynamics.ActiveReports.Label
    ''' <summary>
    ''' The ℓ in a_i_ℓ is the script-l letter, not the Latin l. a_i_l would be a separate
    ''' identifier.
    ''' </summary>
    Friend WithEvents a_i_ℓ As DataDynamics.ActiveReports.Label
    ''' <summary>
    ''' a_i_β1, a_i_β2 and a_i_β3 form a numbered series with Label fields between them. Each name
    ''' uses the Greek beta, so a search typed with a Latin b finds nothing.
    ''' </summary>
    Friend WithEvents a_i_β1 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label112 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label113 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label114 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label115 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label116 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label117 As DataDynamics.ActiveReports.Label
    ''' <summary>
    ''' a_ii_W01 has an upper-case W, but because names ignore case it is the same identifier as
    ''' a_ii_w01.
    ''' </summary>
    Friend WithEvents a_ii_W01 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label118 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label119 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label120 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label121 As DataDynamics.ActiveReports.Label
    ''' <summary>
    ''' a_i_β2 is separated from a_i_β1 by Label112 to Label117, a_ii_W01 and Label118 to Label121,
    ''' so the series is not contiguous.
    ''' </summary>
    Friend WithEvents a_i_β2 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label122 As DataDynamics.ActiveReports.Label
    Friend WithEvents a_i_β3 As DataDynamics.ActiveReports.Label
    ''' <summary>
    ''' a_i_L and a_i_ℓ are distinct identifiers. However, a_i_L and a_i_l are the same name under
    ''' case-insensitive matching, so a new field named a_i_l would clash with this one, not with
    ''' a_i_ℓ.
    ''' </summary>
    Friend WithEvents a_i_L As DataDynamics.ActiveReports.Label
    Friend WithEvents Label126 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label127 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label128 As DataDynamics.ActiveReports.Label
    ''' <summary>
    ''' a_iii_w1 and a_iii_w2 use a lower-case w while a_ii_W01 uses an upper-case one. Case never
    ''' separates these names; only the count of i and the digits do.
    ''' </summary>
    Friend WithEvents a_iii_w1 As DataDynamics.ActiveReports.Label
    Friend WithEvents a_iii_w2 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label129 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label132 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label133 As DataDynamics.ActiveReports.Label
    ''' <summary>
    ''' Line fields are drawn shapes placed by their own coordinates. They hold no value and have
    ''' nothing to fill in.
    ''' </summary>
    Friend WithEvents Line11 As DataDynamics.ActiveReports.Line
    Friend WithEvents Label134 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label135 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label136 As DataDynamics.ActiveReports.Label
    ''' <summary>
    ''' Line11 and Line109 to Line112 are declared apart from the run that begins at Line15. As with
    ''' LabelN, the number in a Line name says nothing about where the line is drawn.
    ''' </summary>
    Friend WithEvents Line109 As DataDynamics.ActiveReports.Line
    Friend WithEvents Line110 As DataDynamics.ActiveReports.Line
    Friend WithEvents Line111 As DataDynamics.ActiveReports.Line
    Friend WithEvents Line112 As DataDynamics.ActiveReports.Line
    Friend WithEvents Line15 As DataDynamics.ActiveReports.Line
    Friend WithEvents Line16 As DataDynamics.ActiveReports.Line
    Friend WithEvents Line17 As DataDynamics.ActiveReports.Line
    Friend WithEvents Line18 As DataDynamics.ActiveReports.Line
    Friend WithEvents Label137 As DataDynamics.ActiveReports.Label
    Friend WithEvents Line19 As DataDynamics.ActiveReports.Line
    ''' <summary>
    ''' iv_φ01, iv_φ02 and iv_φ03 alternate with Label138, Label139 and Label140 and use the Greek
    ''' phi. Unlike a_iv_t01 further down, they have no a_ prefix, so a search for a_iv misses them.
    ''' </summary>
    Friend WithEvents iv_φ01 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label138 As DataDynamics.ActiveReports.Label
    Friend WithEvents iv_φ02 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label139 As DataDynamics.ActiveReports.Label
    Friend WithEvents iv_φ03 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label140 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label141 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label144 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label145 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label147 As DataDynamics.ActiveReports.Label
    Friend WithEvents Line20 As DataDynamics.ActiveReports.Line
    Friend WithEvents Line21 As DataDynamics.ActiveReports.Line
    Friend WithEvents Line23 As DataDynamics.ActiveReports.Line
    Friend WithEvents Line24 As DataDynamics.ActiveReports.Line
    Friend WithEvents Label148 As DataDynamics.ActiveReports.Label
    Friend WithEvents Line25 As DataDynamics.ActiveReports.Line
    Friend WithEvents Line26 As DataDynamics.ActiveReports.Line
    Friend WithEvents Line27 As DataDynamics.ActiveReports.Line
    Friend WithEvents Line28 As DataDynamics.ActiveReports.Line
    Friend WithEvents Label143 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label149 As DataDynamics.ActiveReports.Label
    ''' <summary>
    ''' b_i_w1, b_i_w2 and b_i_w3 share the b_i_ prefix. b_i_w3 is declared after four Label fields
    ''' instead of next to the first two.
    ''' </summary>
    Friend WithEvents b_i_w1 As DataDynamics.ActiveReports.Label
    Friend WithEvents b_i_w2 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label150 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label152 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label155 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label156 As DataDynamics.ActiveReports.Label
    Friend WithEvents b_i_w3 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label159 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label160 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label161 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label162 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label163 As DataDynamics.ActiveReports.Label
    ''' <summary>
    ''' a_iv_t01, like a_ii_W01, has the a_ prefix and a two-digit number.
    ''' </summary>
    Friend WithEvents a_iv_t01 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label151 As DataDynamics.ActiveReports.Label
    ''' <summary>
    ''' Label2 is declared here, far below Label1.
    ''' </summary>
    Friend WithEvents Label2 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label157 As DataDynamics.ActiveReports.Label
    ''' <summary>
    ''' Label834's number is far above those of its neighbours Label157 and Label158, so the number
    ''' alone cannot place it among them.
    ''' </summary>
    Friend WithEvents Label834 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label158 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label166 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label176 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label189 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label190 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label192 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label202 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label200 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label206 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label211 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label215 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label217 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label246 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label248 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label249 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label262 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label467 As DataDynamics.ActiveReports.Label
    ''' <summary>
    ''' Line1 comes near the end of the list, after Line28, and Line175 follows a few fields later.
    ''' Declaration order matches neither the numbers nor the drawn positions.
    ''' </summary>
    Friend WithEvents Line1 As DataDynamics.ActiveReports.Line
    Friend WithEvents Label218 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label219 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label196 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label250 As DataDynamics.ActiveReports.Label
    Friend WithEvents Line175 As DataDynamics.ActiveReports.Line
    ''' <summary>
    ''' H_Sijiten has the H_ prefix of H_L1 and its run but is declared far from them.
    ''' </summary>
    Friend WithEvents H_Sijiten As DataDynamics.ActiveReports.Label
    Friend WithEvents Label29 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label239 As DataDynamics.ActiveReports.Label
    ''' <summary>
    ''' Label428 is the last control field in the region. Any field added after it is Nothing until
    ''' a control is assigned to it, like every other field here.
    ''' </summary>
    Friend WithEvents Label428 As DataDynamics.ActiveReports.Label
#End Region

#Region "プライベート変数"
    '待機用ダイアログ
    Dim m_waitDlg As dlgWait

    '現在処理している画面番号

    '最大画面数
    Private Const PAGE_NUM As Integer = 11

    '帳票名
    Private Const RPT_NAME As String = "各ワイヤの強度検討"
#End Region
End Class
