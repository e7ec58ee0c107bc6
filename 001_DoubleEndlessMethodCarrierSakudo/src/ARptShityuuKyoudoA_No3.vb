Imports DataDynamics.ActiveReports
Imports DataDynamics.ActiveReports.Document

<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class ARptShityuuKyoudoA_No3
    Inherits DataDynamics.ActiveReports.ActiveReport3

    ''' <summary>
    ''' A PageBreak starts a new page at its position inside its section. Moving it within the
    ''' section changes where the SI part ends on the page. Removing it means this control no longer
    ''' forces the following content onto a new page.
    ''' </summary>
    Friend WithEvents PageBreak1 As DataDynamics.ActiveReports.PageBreak
    ''' <summary>
    ''' No3SGShityuuKyoudoCGS is a GroupHeader, a section that prints at the start of each group. In
    ''' ActiveReports, a control belongs to whichever section's Controls collection it is added to,
    ''' so the order of these declarations does not place any control in this header. The class is
    ''' marked DesignerGenerated, so the Visual Basic designer treats these declarations as its own
    ''' and may rewrite them when the layout is edited there.
    ''' </summary>
    Friend WithEvents No3SGShityuuKyoudoCGS As DataDynamics.ActiveReports.GroupHeader
    ''' <summary>
    ''' TextBox28 through TextBox42 keep their default numbered names, and code can reach them only
    ''' by these exact names. As Friend fields they are visible across the whole assembly, so
    ''' renaming one breaks every reference to it and any Handles clause that names it.
    ''' </summary>
    Friend WithEvents TextBox28 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox29 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox30 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox31 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox32 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox33 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox34 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox35 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox36 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox37 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox38 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox39 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox40 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox41 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox42 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' The boxes named with a txtC2Sg prefix and a CGS suffix are interleaved with numbered boxes.
    ''' Code reaches them by name, not by their position in this list, so layout edits must leave
    ''' each name unchanged.
    ''' </summary>
    Friend WithEvents txtC2SgSuityokuKajyuuCGS As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox44 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtC2SgShityuWeightCGS As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox46 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtC2SgShijikiWeightCGS As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox48 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtC2SgTateKajyuuCGS As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' txtC2SgTyoukakuCGS is a separate field from txtC2SgAShityuuTyoukakuCGS1 and
    ''' txtC2SgAShityuuTyoukakuCGS2 further down, and the similar names are easy to mix up when
    ''' assigning values.
    ''' </summary>
    Friend WithEvents txtC2SgTyoukakuCGS As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtC2SgYokoKajyuuCGS As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox52 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox53 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox54 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox55 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtC2SgWindPressCGS As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox57 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtC2SgYokoJyuhuuMensekiCGS As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox59 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' txtC2SgShityuuHeight2CGS is declared here, while txtC2SgShityuuHeight1CGS comes much later,
    ''' after txtScSgResultCGS. They are distinct fields, and the order of this list says nothing
    ''' about where either one prints.
    ''' </summary>
    Friend WithEvents txtC2SgShityuuHeight2CGS As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' txtC2SgAShityuuTyoukakuCGS1 and txtC2SgAShityuuTyoukakuCGS2 differ only in the trailing
    ''' digit. Each is its own control, so a value set on one does not appear in the other.
    ''' </summary>
    Friend WithEvents txtC2SgAShityuuTyoukakuCGS1 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox62 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox63 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox64 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtC2SgAShityuuTyoukakuCGS2 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox66 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' TextBox43 is declared out of numeric sequence, after TextBox66. The numbers in these default
    ''' names follow no order that code can rely on.
    ''' </summary>
    Friend WithEvents TextBox43 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtC2SgAssyukuKajyuuCGS As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox27 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox13 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' Line1 to Line3 are Line controls, which draw a straight segment between two points and carry
    ''' no data. Moving them changes only the drawing.
    ''' </summary>
    Friend WithEvents Line1 As DataDynamics.ActiveReports.Line
    Friend WithEvents Line2 As DataDynamics.ActiveReports.Line
    Friend WithEvents Line3 As DataDynamics.ActiveReports.Line
    Friend WithEvents TextBox10 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox12 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox2 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox3 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox4 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox5 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox6 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox7 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' txtScSgZakutsuCGS, txtScSgAssyukuKajyuuCGS, txtScSgDanmensekiCGS and txtScSgResultCGS share
    ''' the txtScSg prefix and form their own named group, separate from the txtC2Sg boxes above.
    ''' </summary>
    Friend WithEvents txtScSgZakutsuCGS As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox9 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtScSgAssyukuKajyuuCGS As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtScSgDanmensekiCGS As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtScSgResultCGS As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox11 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtC2SgShityuuHeight1CGS As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' txtShigumaCHikakuResultSG_CGS puts SG after the descriptive part of the name, while the
    ''' txtC2Sg and txtScSg boxes put it straight after txt, so a search by those prefixes will not
    ''' find this box.
    ''' </summary>
    Friend WithEvents txtShigumaCHikakuResultSG_CGS As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox16 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox17 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' Same role as PageBreak1, placed after the CGS controls.
    ''' </summary>
    Friend WithEvents PageBreak2 As DataDynamics.ActiveReports.PageBreak
    ''' <summary>
    ''' The footer boxes below come as matching sets, the _CGS set declared first and the _SI set
    ''' after it (txtM1Shiki1BF, txtM1ResultBF and the txtShigumaCb... boxes). A change to one set
    ''' needs the mirror change in the other.
    ''' </summary>
    Friend WithEvents No3BFShityuuKyoudoSI As DataDynamics.ActiveReports.GroupFooter
    ''' <summary>
    ''' Assigning a new instance to a WithEvents field such as TextBox18 moves any Handles-clause
    ''' event handlers from the old control to the new one, and setting the field to Nothing
    ''' detaches them. Replacing a control object therefore also changes which object raises those
    ''' events.
    ''' </summary>
    Friend WithEvents TextBox18 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox82 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox87 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox90 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox96 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox98 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' txtM1Shiki1BF_CGS and its SI counterpart differ only in the final _CGS or _SI. Keeping the
    ''' stems identical when renaming keeps each pair recognisable by name.
    ''' </summary>
    Friend WithEvents txtM1Shiki1BF_CGS As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox100 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtM1ResultBF_CGS As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox102 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox103 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox104 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox105 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox106 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox107 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox108 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox109 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox110 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox111 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox112 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox113 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox114 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox115 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox116 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox117 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox118 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox119 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox120 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox121 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' Starting with txtShigumaCbShikiOmegaBF_CGS, the CGS set has twelve named txtShigumaCb boxes:
    ''' ten with Shiki in the name, then txtShigumaCbResultBF_CGS and
    ''' txtShigumaCbHikakuResultBF_CGS.
    ''' </summary>
    Friend WithEvents txtShigumaCbShikiOmegaBF_CGS As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtShigumaCbShikiA_BF_CGS As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtShigumaCbShikiVsbBF_CGS As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox125 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox126 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtShigumaCbShikiPkBF_CGS As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox128 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox129 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' txtShigumaCbShikiR1_BF_CGS and txtShigumaCbShikiR2_BF_CGS differ only in the digit after R,
    ''' so a value written to the wrong one is hard to spot by name.
    ''' </summary>
    Friend WithEvents txtShigumaCbShikiR1_BF_CGS As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox131 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox132 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtShigumaCbShikiR2_BF_CGS As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtShigumaCbShikiHxbBF_CGS As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox135 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtShigumaCbShiki1BF_CGS As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox137 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtShigumaCbShikiZ_BF_CGS As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtShigumaCbShikiM1_BF_CGS As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox140 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' txtShigumaCbResultBF_CGS and txtShigumaCbHikakuResultBF_CGS drop the Shiki part used by the
    ''' boxes above, and they close the named CGS run.
    ''' </summary>
    Friend WithEvents txtShigumaCbResultBF_CGS As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtShigumaCbHikakuResultBF_CGS As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' TextBox101 begins the numbered boxes declared after the CGS named run, while the CGS side
    ''' already used TextBox100 and TextBox102 to TextBox140. The numbers therefore overlap across
    ''' the two sets and do not show which set a box belongs to.
    ''' </summary>
    Friend WithEvents TextBox101 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox122 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox123 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox124 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox127 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox130 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' txtM1Shiki1BF_SI and txtM1ResultBF_SI are declared in the same relative position as their
    ''' CGS partners, with numbered boxes before and between them.
    ''' </summary>
    Friend WithEvents txtM1Shiki1BF_SI As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox134 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtM1ResultBF_SI As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox138 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox139 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox141 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox142 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox143 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox144 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox145 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox146 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox147 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox148 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox149 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox150 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox151 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox152 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox153 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox154 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox155 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox156 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox157 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox158 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' The SI named run starts here and follows the same order as the CGS run (Omega, A_, Vsb, Pk,
    ''' R1_, R2_, Hxb, Shiki1, Z_, M1_, then Result and HikakuResult), so the two lists can be
    ''' checked pair by pair.
    ''' </summary>
    Friend WithEvents txtShigumaCbShikiOmegaBF_SI As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtShigumaCbShikiA_BF_SI As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtShigumaCbShikiVsbBF_SI As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox162 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox163 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtShigumaCbShikiPkBF_SI As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox165 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox166 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtShigumaCbShikiR1_BF_SI As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox168 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox169 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtShigumaCbShikiR2_BF_SI As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtShigumaCbShikiHxbBF_SI As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox172 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtShigumaCbShiki1BF_SI As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox174 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtShigumaCbShikiZ_BF_SI As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtShigumaCbShikiM1_BF_SI As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox177 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' txtShigumaCbResultBF_SI and txtShigumaCbHikakuResultBF_SI close the SI named run, just as
    ''' their _CGS partners close the CGS one.
    ''' </summary>
    Friend WithEvents txtShigumaCbResultBF_SI As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtShigumaCbHikakuResultBF_SI As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' GroupHeader1 and No3BF_Hensuu are a further header and footer. A GroupFooter prints after
    ''' the last detail of its group, so content placed in No3BF_Hensuu appears after the grouped
    ''' rows rather than before them.
    ''' </summary>
    Friend WithEvents GroupHeader1 As DataDynamics.ActiveReports.GroupHeader
    Friend WithEvents No3BF_Hensuu As DataDynamics.ActiveReports.GroupFooter
    ''' <summary>
    ''' TextBox133 is declared after No3BF_Hensuu, apart from its numeric neighbours TextBox131 and
    ''' TextBox134 in the sets above. Its number does not tie it to those sets.
    ''' </summary>
    Friend WithEvents TextBox133 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' Line4 to Line6, like Line1 to Line3, only draw segments. They hold no values that code reads
    ''' or writes by content.
    ''' </summary>
    Friend WithEvents Line4 As DataDynamics.ActiveReports.Line
    Friend WithEvents Line5 As DataDynamics.ActiveReports.Line
    Friend WithEvents Line6 As DataDynamics.ActiveReports.Line
    ''' <summary>
    ''' TextBox159 is the last control field. The fields that follow hold the report's unit setting,
    ''' input and result instead of layout controls.
    ''' </summary>
    Friend WithEvents TextBox159 As DataDynamics.ActiveReports.TextBox

#Region "メンバー変数"

    ''' <summary>単位</summary>
    Private ReadOnly _taniSI As Boolean

    ''' <summary>
    ''' _taniSI is ReadOnly, so only a constructor of this class or its initializer can set it, and
    ''' the unit stays fixed for the life of this report object; left unassigned it stays False.
    ''' This field and _result are not ReadOnly and can be reassigned at any time after
    ''' construction.
    ''' </summary>
    Private _shityuKyoudoInput As modShityuData.ShityuKyoudoJoken

    ''' <summary>結果</summary>
    Private _result As modShityuData.ShityuKekka

#End Region

End Class
