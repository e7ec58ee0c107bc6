Partial Public Class ARptShityuuKyoudoA_No3
    Inherits DataDynamics.ActiveReports.ActiveReport3

    'メモ: 以下のプロシージャは ActiveReports デザイナで必要です。
    'ActiveReports デザイナを使用して変更できます。  
    'コード エディタを使用しては変更しないでください。

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(ARptShityuuKyoudoA_No3))
        Me.Detail = New DataDynamics.ActiveReports.Detail
        Me.No3SGShityuuKyoudoSI = New DataDynamics.ActiveReports.GroupHeader
        Me.TextBox1 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox19 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox20 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox21 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox22 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox23 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox24 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox25 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox26 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox45 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox47 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox49 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox50 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox51 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox56 = New DataDynamics.ActiveReports.TextBox
        Me.txtC2SgSuityokuKajyuuSI = New DataDynamics.ActiveReports.TextBox
        Me.TextBox60 = New DataDynamics.ActiveReports.TextBox
        Me.txtC2SgShityuWeightSI = New DataDynamics.ActiveReports.TextBox
        Me.TextBox68 = New DataDynamics.ActiveReports.TextBox
        Me.txtC2SgShijikiWeightSI = New DataDynamics.ActiveReports.TextBox
        Me.TextBox70 = New DataDynamics.ActiveReports.TextBox
        Me.txtC2SgTateKajyuuSI = New DataDynamics.ActiveReports.TextBox
        Me.txtC2SgTyoukakuSI = New DataDynamics.ActiveReports.TextBox
        Me.txtC2SgYokoKajyuuSI = New DataDynamics.ActiveReports.TextBox
        Me.TextBox74 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox75 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox76 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox77 = New DataDynamics.ActiveReports.TextBox
        Me.txtC2SgWindPressSI = New DataDynamics.ActiveReports.TextBox
        Me.TextBox79 = New DataDynamics.ActiveReports.TextBox
        Me.txtC2SgYokoJyuhuuMensekiSI = New DataDynamics.ActiveReports.TextBox
        Me.TextBox81 = New DataDynamics.ActiveReports.TextBox
        Me.txtC2SgShityuuHeight2SI = New DataDynamics.ActiveReports.TextBox
        Me.txtC2SgAShityuuTyoukakuSI1 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox84 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox85 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox86 = New DataDynamics.ActiveReports.TextBox
        Me.txtC2SgAShityuuTyoukakuSI2 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox88 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox89 = New DataDynamics.ActiveReports.TextBox
        Me.txtC2SgAssyukuKajyuuSI = New DataDynamics.ActiveReports.TextBox
        Me.TextBox91 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox92 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox93 = New DataDynamics.ActiveReports.TextBox
        Me.Line7 = New DataDynamics.ActiveReports.Line
        Me.Line8 = New DataDynamics.ActiveReports.Line
        Me.Line9 = New DataDynamics.ActiveReports.Line
        Me.TextBox94 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox95 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox97 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox58 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox67 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox69 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox71 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox61 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox65 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox72 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox73 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox78 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox80 = New DataDynamics.ActiveReports.TextBox
        Me.txtScSgZakutsuSI = New DataDynamics.ActiveReports.TextBox
        Me.TextBox83 = New DataDynamics.ActiveReports.TextBox
        Me.txtScSgAssyukuKajyuuSI = New DataDynamics.ActiveReports.TextBox
        Me.txtScSgDanmensekiSI = New DataDynamics.ActiveReports.TextBox
        Me.txtScSgResultSI = New DataDynamics.ActiveReports.TextBox
        Me.TextBox8 = New DataDynamics.ActiveReports.TextBox
        Me.txtC2SgShityuuHeight1SI = New DataDynamics.ActiveReports.TextBox
        Me.txtShigumaCHikakuResultSG_SI = New DataDynamics.ActiveReports.TextBox
        Me.TextBox14 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox15 = New DataDynamics.ActiveReports.TextBox
        Me.PageBreak1 = New DataDynamics.ActiveReports.PageBreak
        Me.No3BFShityuuKyoudoCGS = New DataDynamics.ActiveReports.GroupFooter
        Me.TextBox18 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox82 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox87 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox90 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox96 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox98 = New DataDynamics.ActiveReports.TextBox
        Me.txtM1Shiki1BF_CGS = New DataDynamics.ActiveReports.TextBox
        Me.TextBox100 = New DataDynamics.ActiveReports.TextBox
        Me.txtM1ResultBF_CGS = New DataDynamics.ActiveReports.TextBox
        Me.TextBox102 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox103 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox104 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox105 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox106 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox107 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox108 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox109 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox110 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox111 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox112 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox113 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox114 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox115 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox116 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox117 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox118 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox119 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox120 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox121 = New DataDynamics.ActiveReports.TextBox
        Me.txtShigumaCbShikiOmegaBF_CGS = New DataDynamics.ActiveReports.TextBox
        Me.txtShigumaCbShikiA_BF_CGS = New DataDynamics.ActiveReports.TextBox
        Me.txtShigumaCbShikiVsbBF_CGS = New DataDynamics.ActiveReports.TextBox
        Me.TextBox125 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox126 = New DataDynamics.ActiveReports.TextBox
        Me.txtShigumaCbShikiPkBF_CGS = New DataDynamics.ActiveReports.TextBox
        Me.TextBox128 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox129 = New DataDynamics.ActiveReports.TextBox
        Me.txtShigumaCbShikiR1_BF_CGS = New DataDynamics.ActiveReports.TextBox
        Me.TextBox131 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox132 = New DataDynamics.ActiveReports.TextBox
        Me.txtShigumaCbShikiR2_BF_CGS = New DataDynamics.ActiveReports.TextBox
        Me.txtShigumaCbShikiHxbBF_CGS = New DataDynamics.ActiveReports.TextBox
        Me.TextBox135 = New DataDynamics.ActiveReports.TextBox
        Me.txtShigumaCbShiki1BF_CGS = New DataDynamics.ActiveReports.TextBox
        Me.TextBox137 = New DataDynamics.ActiveReports.TextBox
        Me.txtShigumaCbShikiZ_BF_CGS = New DataDynamics.ActiveReports.TextBox
        Me.txtShigumaCbShikiM1_BF_CGS = New DataDynamics.ActiveReports.TextBox
        Me.TextBox140 = New DataDynamics.ActiveReports.TextBox
        Me.txtShigumaCbResultBF_CGS = New DataDynamics.ActiveReports.TextBox
        Me.txtShigumaCbHikakuResultBF_CGS = New DataDynamics.ActiveReports.TextBox
        Me.No3SGShityuuKyoudoCGS = New DataDynamics.ActiveReports.GroupHeader
        Me.TextBox28 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox29 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox30 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox31 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox32 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox33 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox34 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox35 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox36 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox37 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox38 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox39 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox40 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox41 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox42 = New DataDynamics.ActiveReports.TextBox
        Me.txtC2SgSuityokuKajyuuCGS = New DataDynamics.ActiveReports.TextBox
        Me.TextBox44 = New DataDynamics.ActiveReports.TextBox
        Me.txtC2SgShityuWeightCGS = New DataDynamics.ActiveReports.TextBox
        Me.TextBox46 = New DataDynamics.ActiveReports.TextBox
        Me.txtC2SgShijikiWeightCGS = New DataDynamics.ActiveReports.TextBox
        Me.TextBox48 = New DataDynamics.ActiveReports.TextBox
        Me.txtC2SgTateKajyuuCGS = New DataDynamics.ActiveReports.TextBox
        Me.txtC2SgTyoukakuCGS = New DataDynamics.ActiveReports.TextBox
        Me.txtC2SgYokoKajyuuCGS = New DataDynamics.ActiveReports.TextBox
        Me.TextBox52 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox53 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox54 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox55 = New DataDynamics.ActiveReports.TextBox
        Me.txtC2SgWindPressCGS = New DataDynamics.ActiveReports.TextBox
        Me.TextBox57 = New DataDynamics.ActiveReports.TextBox
        Me.txtC2SgYokoJyuhuuMensekiCGS = New DataDynamics.ActiveReports.TextBox
        Me.TextBox59 = New DataDynamics.ActiveReports.TextBox
        Me.txtC2SgShityuuHeight2CGS = New DataDynamics.ActiveReports.TextBox
        Me.txtC2SgAShityuuTyoukakuCGS1 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox62 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox63 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox64 = New DataDynamics.ActiveReports.TextBox
        Me.txtC2SgAShityuuTyoukakuCGS2 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox66 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox43 = New DataDynamics.ActiveReports.TextBox
        Me.txtC2SgAssyukuKajyuuCGS = New DataDynamics.ActiveReports.TextBox
        Me.TextBox27 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox13 = New DataDynamics.ActiveReports.TextBox
        Me.Line1 = New DataDynamics.ActiveReports.Line
        Me.Line2 = New DataDynamics.ActiveReports.Line
        Me.Line3 = New DataDynamics.ActiveReports.Line
        Me.TextBox10 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox12 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox2 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox3 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox4 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox5 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox6 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox7 = New DataDynamics.ActiveReports.TextBox
        Me.txtScSgZakutsuCGS = New DataDynamics.ActiveReports.TextBox
        Me.TextBox9 = New DataDynamics.ActiveReports.TextBox
        Me.txtScSgAssyukuKajyuuCGS = New DataDynamics.ActiveReports.TextBox
        Me.txtScSgDanmensekiCGS = New DataDynamics.ActiveReports.TextBox
        Me.txtScSgResultCGS = New DataDynamics.ActiveReports.TextBox
        Me.TextBox11 = New DataDynamics.ActiveReports.TextBox
        Me.txtC2SgShityuuHeight1CGS = New DataDynamics.ActiveReports.TextBox
        Me.txtShigumaCHikakuResultSG_CGS = New DataDynamics.ActiveReports.TextBox
        Me.TextBox16 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox17 = New DataDynamics.ActiveReports.TextBox
        Me.PageBreak2 = New DataDynamics.ActiveReports.PageBreak
        Me.No3BFShityuuKyoudoSI = New DataDynamics.ActiveReports.GroupFooter
        Me.TextBox101 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox122 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox123 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox124 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox127 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox130 = New DataDynamics.ActiveReports.TextBox
        Me.txtM1Shiki1BF_SI = New DataDynamics.ActiveReports.TextBox
        Me.TextBox134 = New DataDynamics.ActiveReports.TextBox
        Me.txtM1ResultBF_SI = New DataDynamics.ActiveReports.TextBox
        Me.TextBox138 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox139 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox141 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox142 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox143 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox144 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox145 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox146 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox147 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox148 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox149 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox150 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox151 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox152 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox153 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox154 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox155 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox156 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox157 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox158 = New DataDynamics.ActiveReports.TextBox
        Me.txtShigumaCbShikiOmegaBF_SI = New DataDynamics.ActiveReports.TextBox
        Me.txtShigumaCbShikiA_BF_SI = New DataDynamics.ActiveReports.TextBox
        Me.txtShigumaCbShikiVsbBF_SI = New DataDynamics.ActiveReports.TextBox
        Me.TextBox162 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox163 = New DataDynamics.ActiveReports.TextBox
        Me.txtShigumaCbShikiPkBF_SI = New DataDynamics.ActiveReports.TextBox
        Me.TextBox165 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox166 = New DataDynamics.ActiveReports.TextBox
        Me.txtShigumaCbShikiR1_BF_SI = New DataDynamics.ActiveReports.TextBox
        Me.TextBox168 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox169 = New DataDynamics.ActiveReports.TextBox
        Me.txtShigumaCbShikiR2_BF_SI = New DataDynamics.ActiveReports.TextBox
        Me.txtShigumaCbShikiHxbBF_SI = New DataDynamics.ActiveReports.TextBox
        Me.TextBox172 = New DataDynamics.ActiveReports.TextBox
        Me.txtShigumaCbShiki1BF_SI = New DataDynamics.ActiveReports.TextBox
        Me.TextBox174 = New DataDynamics.ActiveReports.TextBox
        Me.txtShigumaCbShikiZ_BF_SI = New DataDynamics.ActiveReports.TextBox
        Me.txtShigumaCbShikiM1_BF_SI = New DataDynamics.ActiveReports.TextBox
        Me.TextBox177 = New DataDynamics.ActiveReports.TextBox
        Me.txtShigumaCbResultBF_SI = New DataDynamics.ActiveReports.TextBox
        Me.txtShigumaCbHikakuResultBF_SI = New DataDynamics.ActiveReports.TextBox
        Me.GroupHeader1 = New DataDynamics.ActiveReports.GroupHeader
        Me.No3BF_Hensuu = New DataDynamics.ActiveReports.GroupFooter
        Me.TextBox133 = New DataDynamics.ActiveReports.TextBox
        Me.Line4 = New DataDynamics.ActiveReports.Line
        Me.Line5 = New DataDynamics.ActiveReports.Line
        Me.Line6 = New DataDynamics.ActiveReports.Line
        Me.TextBox159 = New DataDynamics.ActiveReports.TextBox
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox45, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox47, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox49, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox50, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox51, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox56, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtC2SgSuityokuKajyuuSI, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox60, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtC2SgShityuWeightSI, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox68, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtC2SgShijikiWeightSI, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox70, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtC2SgTateKajyuuSI, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtC2SgTyoukakuSI, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtC2SgYokoKajyuuSI, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox74, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox75, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox76, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox77, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtC2SgWindPressSI, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox79, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtC2SgYokoJyuhuuMensekiSI, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox81, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtC2SgShityuuHeight2SI, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtC2SgAShityuuTyoukakuSI1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox84, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox85, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox86, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtC2SgAShityuuTyoukakuSI2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox88, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox89, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtC2SgAssyukuKajyuuSI, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox91, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox92, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox93, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox94, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox95, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox97, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox58, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox67, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox69, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox71, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox61, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox65, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox72, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox73, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox78, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox80, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtScSgZakutsuSI, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox83, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtScSgAssyukuKajyuuSI, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtScSgDanmensekiSI, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtScSgResultSI, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtC2SgShityuuHeight1SI, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShigumaCHikakuResultSG_SI, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox82, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox87, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox90, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox96, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox98, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtM1Shiki1BF_CGS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox100, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtM1ResultBF_CGS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox102, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox103, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox104, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox105, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox106, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox107, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox108, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox109, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox110, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox111, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox112, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox113, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox114, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox115, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox116, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox117, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox118, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox119, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox120, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox121, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShigumaCbShikiOmegaBF_CGS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShigumaCbShikiA_BF_CGS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShigumaCbShikiVsbBF_CGS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox125, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox126, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShigumaCbShikiPkBF_CGS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox128, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox129, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShigumaCbShikiR1_BF_CGS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox131, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox132, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShigumaCbShikiR2_BF_CGS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShigumaCbShikiHxbBF_CGS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox135, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShigumaCbShiki1BF_CGS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox137, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShigumaCbShikiZ_BF_CGS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShigumaCbShikiM1_BF_CGS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox140, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShigumaCbResultBF_CGS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShigumaCbHikakuResultBF_CGS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox38, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox39, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox40, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox41, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox42, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtC2SgSuityokuKajyuuCGS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox44, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtC2SgShityuWeightCGS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox46, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtC2SgShijikiWeightCGS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox48, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtC2SgTateKajyuuCGS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtC2SgTyoukakuCGS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtC2SgYokoKajyuuCGS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox52, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox53, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox54, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox55, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtC2SgWindPressCGS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox57, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtC2SgYokoJyuhuuMensekiCGS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox59, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtC2SgShityuuHeight2CGS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtC2SgAShityuuTyoukakuCGS1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox62, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox63, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox64, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtC2SgAShityuuTyoukakuCGS2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox66, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox43, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtC2SgAssyukuKajyuuCGS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtScSgZakutsuCGS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtScSgAssyukuKajyuuCGS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtScSgDanmensekiCGS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtScSgResultCGS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtC2SgShityuuHeight1CGS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShigumaCHikakuResultSG_CGS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox101, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox122, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox123, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox124, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox127, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox130, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtM1Shiki1BF_SI, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox134, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtM1ResultBF_SI, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox138, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox139, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox141, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox142, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox143, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox144, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox145, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox146, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox147, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox148, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox149, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox150, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox151, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox152, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox153, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox154, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox155, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox156, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox157, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox158, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShigumaCbShikiOmegaBF_SI, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShigumaCbShikiA_BF_SI, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShigumaCbShikiVsbBF_SI, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox162, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox163, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShigumaCbShikiPkBF_SI, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox165, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox166, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShigumaCbShikiR1_BF_SI, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox168, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox169, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShigumaCbShikiR2_BF_SI, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShigumaCbShikiHxbBF_SI, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox172, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShigumaCbShiki1BF_SI, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox174, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShigumaCbShikiZ_BF_SI, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShigumaCbShikiM1_BF_SI, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox177, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShigumaCbResultBF_SI, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShigumaCbHikakuResultBF_SI, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox133, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox159, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.ColumnSpacing = 0.0!
        Me.Detail.Height = 0.0!
        Me.Detail.Name = "Detail"
        Me.Detail.Visible = False
        '
        'No3SGShityuuKyoudoSI
        '
        Me.No3SGShityuuKyoudoSI.CanShrink = True
        Me.No3SGShityuuKyoudoSI.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.TextBox1, Me.TextBox19, Me.TextBox20, Me.TextBox21, Me.TextBox22, Me.TextBox23, Me.TextBox24, Me.TextBox25, Me.TextBox26, Me.TextBox45, Me.TextBox47, Me.TextBox49, Me.TextBox50, Me.TextBox51, Me.TextBox56, Me.txtC2SgSuityokuKajyuuSI, Me.TextBox60, Me.txtC2SgShityuWeightSI, Me.TextBox68, Me.txtC2SgShijikiWeightSI, Me.TextBox70, Me.txtC2SgTateKajyuuSI, Me.txtC2SgTyoukakuSI, Me.txtC2SgYokoKajyuuSI, Me.TextBox74, Me.TextBox75, Me.TextBox76, Me.TextBox77, Me.txtC2SgWindPressSI, Me.TextBox79, Me.txtC2SgYokoJyuhuuMensekiSI, Me.TextBox81, Me.txtC2SgShityuuHeight2SI, Me.txtC2SgAShityuuTyoukakuSI1, Me.TextBox84, Me.TextBox85, Me.TextBox86, Me.txtC2SgAShityuuTyoukakuSI2, Me.TextBox88, Me.TextBox89, Me.txtC2SgAssyukuKajyuuSI, Me.TextBox91, Me.TextBox92, Me.TextBox93, Me.Line7, Me.Line8, Me.Line9, Me.TextBox94, Me.TextBox95, Me.TextBox97, Me.TextBox58, Me.TextBox67, Me.TextBox69, Me.TextBox71, Me.TextBox61, Me.TextBox65, Me.TextBox72, Me.TextBox73, Me.TextBox78, Me.TextBox80, Me.txtScSgZakutsuSI, Me.TextBox83, Me.txtScSgAssyukuKajyuuSI, Me.txtScSgDanmensekiSI, Me.txtScSgResultSI, Me.TextBox8, Me.txtC2SgShityuuHeight1SI, Me.txtShigumaCHikakuResultSG_SI, Me.TextBox14, Me.TextBox15, Me.PageBreak1})
        Me.No3SGShityuuKyoudoSI.Height = 5.697115!
        Me.No3SGShityuuKyoudoSI.Name = "No3SGShityuuKyoudoSI"
        '
        'TextBox1
        '
        Me.TextBox1.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox1.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox1.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox1.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox1.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox1.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox1.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox1.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox1.CanGrow = False
        Me.TextBox1.Height = 0.1979167!
        Me.TextBox1.Left = 0.3317749!
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Style = "white-space: nowrap; "
        Me.TextBox1.Text = "C  = ――――――――――――― + ―――――――――――"
        Me.TextBox1.Top = 0.7205222!
        Me.TextBox1.Width = 4.368905!
        '
        'TextBox19
        '
        Me.TextBox19.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox19.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox19.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox19.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox19.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox19.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox19.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox19.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox19.CanGrow = False
        Me.TextBox19.Height = 0.1979167!
        Me.TextBox19.Left = 0.6874999!
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Style = "white-space: nowrap; vertical-align: middle; "
        Me.TextBox19.Text = "Vs + Wt'・h + Pk' + ―――     Hx + m・――――――"
        Me.TextBox19.Top = 0.5749999!
        Me.TextBox19.Width = 3.954592!
        '
        'TextBox20
        '
        Me.TextBox20.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox20.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox20.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox20.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox20.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox20.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox20.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox20.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox20.CanGrow = False
        Me.TextBox20.Height = 0.1979167!
        Me.TextBox20.Left = 1.947917!
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Style = "text-align: center; white-space: nowrap; vertical-align: bottom; "
        Me.TextBox20.Text = "Hys"
        Me.TextBox20.Top = 0.4500003!
        Me.TextBox20.Width = 0.3735119!
        '
        'TextBox21
        '
        Me.TextBox21.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox21.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox21.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox21.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox21.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox21.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox21.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox21.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox21.CanGrow = False
        Me.TextBox21.Height = 0.1488971!
        Me.TextBox21.Left = 1.94487!
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Style = "white-space: nowrap; vertical-align: top; "
        Me.TextBox21.Text = "tanφ"
        Me.TextBox21.Top = 0.6705225!
        Me.TextBox21.Width = 0.3821272!
        '
        'TextBox22
        '
        Me.TextBox22.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox22.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox22.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox22.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox22.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox22.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox22.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox22.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox22.CanGrow = False
        Me.TextBox22.Height = 0.1121324!
        Me.TextBox22.Left = 2.235924!
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Style = "font-size: 5pt; white-space: nowrap; vertical-align: top; "
        Me.TextBox22.Text = "1"
        Me.TextBox22.Top = 0.7206457!
        Me.TextBox22.Width = 0.08639709!
        '
        'TextBox23
        '
        Me.TextBox23.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox23.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox23.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox23.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox23.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox23.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox23.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox23.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox23.CanGrow = False
        Me.TextBox23.Height = 0.1979167!
        Me.TextBox23.Left = 1.071971!
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Style = "white-space: nowrap; vertical-align: middle; "
        Me.TextBox23.Text = "2・cos(―)"
        Me.TextBox23.Top = 0.8427041!
        Me.TextBox23.Width = 0.7083333!
        '
        'TextBox24
        '
        Me.TextBox24.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox24.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox24.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox24.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox24.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox24.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox24.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox24.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox24.CanGrow = False
        Me.TextBox24.Height = 0.1979167!
        Me.TextBox24.Left = 1.518381!
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Style = "text-align: center; white-space: nowrap; vertical-align: bottom; "
        Me.TextBox24.Text = "ｒ"
        Me.TextBox24.Top = 0.7369445!
        Me.TextBox24.Width = 0.1476716!
        '
        'TextBox25
        '
        Me.TextBox25.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox25.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox25.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox25.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox25.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox25.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox25.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox25.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox25.CanGrow = False
        Me.TextBox25.Height = 0.1979167!
        Me.TextBox25.Left = 1.518381!
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.Style = "text-align: center; white-space: nowrap; vertical-align: top; "
        Me.TextBox25.Text = "2"
        Me.TextBox25.Top = 0.9470498!
        Me.TextBox25.Width = 0.1476716!
        '
        'TextBox26
        '
        Me.TextBox26.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox26.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox26.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox26.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox26.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox26.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox26.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox26.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox26.CanGrow = False
        Me.TextBox26.Height = 0.1979167!
        Me.TextBox26.Left = 3.158089!
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.Style = "text-align: center; white-space: nowrap; vertical-align: bottom; "
        Me.TextBox26.Text = "Pws・Ax・h"
        Me.TextBox26.Top = 0.4500003!
        Me.TextBox26.Width = 0.7166492!
        '
        'TextBox45
        '
        Me.TextBox45.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox45.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox45.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox45.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox45.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox45.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox45.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox45.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox45.CanGrow = False
        Me.TextBox45.Height = 0.1488971!
        Me.TextBox45.Left = 3.158089!
        Me.TextBox45.Name = "TextBox45"
        Me.TextBox45.Style = "text-align: center; white-space: nowrap; vertical-align: top; "
        Me.TextBox45.Text = "2"
        Me.TextBox45.Top = 0.6705227!
        Me.TextBox45.Width = 0.7166492!
        '
        'TextBox47
        '
        Me.TextBox47.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox47.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox47.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox47.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox47.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox47.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox47.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox47.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox47.CanGrow = False
        Me.TextBox47.Height = 0.1979167!
        Me.TextBox47.Left = 2.846479!
        Me.TextBox47.Name = "TextBox47"
        Me.TextBox47.Style = "white-space: nowrap; vertical-align: middle; "
        Me.TextBox47.Text = "sin(―)"
        Me.TextBox47.Top = 0.8427041!
        Me.TextBox47.Width = 0.7083333!
        '
        'TextBox49
        '
        Me.TextBox49.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox49.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox49.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox49.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox49.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox49.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox49.Border.TopColor = System.Drawing.Color.Black
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
        InitializeComponentPart7()
        InitializeComponentPart8()
    End Sub
End Class
