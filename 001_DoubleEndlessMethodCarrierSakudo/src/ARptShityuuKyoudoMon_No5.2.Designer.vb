Partial Public Class ARptShityuuKyoudoMon_No5
    Inherits DataDynamics.ActiveReports.ActiveReport3

'''<summary>
'''Required method for Designer support - do not modify
'''the contents of this method with the code editor.
'''</summary>
<System.Diagnostics.DebuggerStepThrough()> _
Private Sub InitializeComponent()
    Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(ARptShityuuKyoudoMon_No5))
    Me.Detail = New DataDynamics.ActiveReports.Detail
    Me.no5_1 = New DataDynamics.ActiveReports.GroupHeader
    Me.TextBox1 = New DataDynamics.ActiveReports.TextBox
    Me.TextBox2 = New DataDynamics.ActiveReports.TextBox
    Me.TextBox3 = New DataDynamics.ActiveReports.TextBox
    Me.GroupFooter1 = New DataDynamics.ActiveReports.GroupFooter
    Me.no5_1a_AssyukukajyuuCGS = New DataDynamics.ActiveReports.GroupHeader
    Me.TextBox38 = New DataDynamics.ActiveReports.TextBox
    Me.TextBox39 = New DataDynamics.ActiveReports.TextBox
    Me.TextBox40 = New DataDynamics.ActiveReports.TextBox
    Me.TextBox41 = New DataDynamics.ActiveReports.TextBox
    Me.TextBox42 = New DataDynamics.ActiveReports.TextBox
    Me.TextBox43 = New DataDynamics.ActiveReports.TextBox
    Me.TextBox44 = New DataDynamics.ActiveReports.TextBox
    Me.TextBox46 = New DataDynamics.ActiveReports.TextBox
    Me.TextBox47 = New DataDynamics.ActiveReports.TextBox
    Me.txtC2ShikiRvSG_CGS = New DataDynamics.ActiveReports.TextBox
    Me.TextBox49 = New DataDynamics.ActiveReports.TextBox
    Me.txtC2ShikiWtSG_CGS = New DataDynamics.ActiveReports.TextBox
    Me.TextBox51 = New DataDynamics.ActiveReports.TextBox
    Me.txtC2ShikiH_SG_CGS = New DataDynamics.ActiveReports.TextBox
    Me.TextBox53 = New DataDynamics.ActiveReports.TextBox
    Me.TextBox55 = New DataDynamics.ActiveReports.TextBox
    Me.txtC2ShikiWkSG_CGS = New DataDynamics.ActiveReports.TextBox
    Me.TextBox57 = New DataDynamics.ActiveReports.TextBox
    Me.txtC2ShikiL_SG_CGS = New DataDynamics.ActiveReports.TextBox
    Me.TextBox59 = New DataDynamics.ActiveReports.TextBox
    Me.TextBox60 = New DataDynamics.ActiveReports.TextBox
    Me.txtC2ShikiPkSG_CGS = New DataDynamics.ActiveReports.TextBox
    Me.txtC2ShikiF1SG_CGS = New DataDynamics.ActiveReports.TextBox
    Me.TextBox63 = New DataDynamics.ActiveReports.TextBox
    Me.txtC2ShikiCosFai1SG_CGS = New DataDynamics.ActiveReports.TextBox
    Me.TextBox65 = New DataDynamics.ActiveReports.TextBox
    Me.txtC2ShikiF2SG_CGS = New DataDynamics.ActiveReports.TextBox
    Me.TextBox68 = New DataDynamics.ActiveReports.TextBox
    Me.txtC2ShikiCosFai2SG_CGS = New DataDynamics.ActiveReports.TextBox
    Me.TextBox70 = New DataDynamics.ActiveReports.TextBox
    Me.TextBox71 = New DataDynamics.ActiveReports.TextBox
    Me.txtC2ResultSG_CGS = New DataDynamics.ActiveReports.TextBox
    Me.GroupFooter2 = New DataDynamics.ActiveReports.GroupFooter
    Me.no5_1a_AssyukukajyuuSI = New DataDynamics.ActiveReports.GroupHeader
    Me.TextBox73 = New DataDynamics.ActiveReports.TextBox
    Me.TextBox74 = New DataDynamics.ActiveReports.TextBox
    Me.TextBox75 = New DataDynamics.ActiveReports.TextBox
    Me.TextBox76 = New DataDynamics.ActiveReports.TextBox
    Me.TextBox77 = New DataDynamics.ActiveReports.TextBox
    Me.TextBox78 = New DataDynamics.ActiveReports.TextBox
    Me.TextBox79 = New DataDynamics.ActiveReports.TextBox
    Me.TextBox80 = New DataDynamics.ActiveReports.TextBox
    Me.TextBox81 = New DataDynamics.ActiveReports.TextBox
    Me.TextBox82 = New DataDynamics.ActiveReports.TextBox
    Me.txtC2ShikiRvSG_SI = New DataDynamics.ActiveReports.TextBox
    Me.TextBox84 = New DataDynamics.ActiveReports.TextBox
    Me.txtC2ShikiWtSG_SI = New DataDynamics.ActiveReports.TextBox
    Me.TextBox86 = New DataDynamics.ActiveReports.TextBox
    Me.txtC2ShikiH_SG_SI = New DataDynamics.ActiveReports.TextBox
    Me.TextBox88 = New DataDynamics.ActiveReports.TextBox
    Me.TextBox89 = New DataDynamics.ActiveReports.TextBox
    Me.txtC2ShikiWkSG_SI = New DataDynamics.ActiveReports.TextBox
    Me.TextBox91 = New DataDynamics.ActiveReports.TextBox
    Me.txtC2ShikiL_SG_SI = New DataDynamics.ActiveReports.TextBox
    Me.TextBox93 = New DataDynamics.ActiveReports.TextBox
    Me.TextBox94 = New DataDynamics.ActiveReports.TextBox
    Me.txtC2ShikiPkSG_SI = New DataDynamics.ActiveReports.TextBox
    Me.txtC2ShikiF1SG_SI = New DataDynamics.ActiveReports.TextBox
    Me.TextBox97 = New DataDynamics.ActiveReports.TextBox
    Me.txtC2ShikiCosFai1SG_SI = New DataDynamics.ActiveReports.TextBox
    Me.TextBox99 = New DataDynamics.ActiveReports.TextBox
    Me.txtC2ShikiF2SG_SI = New DataDynamics.ActiveReports.TextBox
    Me.TextBox101 = New DataDynamics.ActiveReports.TextBox
    Me.txtC2ShikiCosFai2SG_SI = New DataDynamics.ActiveReports.TextBox
    Me.TextBox103 = New DataDynamics.ActiveReports.TextBox
    Me.TextBox104 = New DataDynamics.ActiveReports.TextBox
    Me.txtC2ResultSG_SI = New DataDynamics.ActiveReports.TextBox
    Me.TextBox14 = New DataDynamics.ActiveReports.TextBox
    Me.TextBox16 = New DataDynamics.ActiveReports.TextBox
    Me.Line20 = New DataDynamics.ActiveReports.Line
    Me.Line21 = New DataDynamics.ActiveReports.Line
    Me.Line22 = New DataDynamics.ActiveReports.Line
    Me.TextBox11 = New DataDynamics.ActiveReports.TextBox
    Me.TextBox13 = New DataDynamics.ActiveReports.TextBox
    Me.TextBox15 = New DataDynamics.ActiveReports.TextBox
    Me.TextBox4 = New DataDynamics.ActiveReports.TextBox
    Me.TextBox23 = New DataDynamics.ActiveReports.TextBox
    Me.TextBox5 = New DataDynamics.ActiveReports.TextBox
    Me.TextBox24 = New DataDynamics.ActiveReports.TextBox
    Me.GroupFooter3 = New DataDynamics.ActiveReports.GroupFooter
    Me.no5_1b_AssyukuOuryokudoCGS = New DataDynamics.ActiveReports.GroupHeader
    Me.TextBox6 = New DataDynamics.ActiveReports.TextBox
    Me.TextBox7 = New DataDynamics.ActiveReports.TextBox
    Me.TextBox8 = New DataDynamics.ActiveReports.TextBox
    Me.TextBox9 = New DataDynamics.ActiveReports.TextBox
    Me.TextBox10 = New DataDynamics.ActiveReports.TextBox
    Me.txtShigumaCShiki1SG_CGS = New DataDynamics.ActiveReports.TextBox
    Me.txtShigumaCShikiA_SG_CGS = New DataDynamics.ActiveReports.TextBox
    Me.txtShigumaCResultSG_CGS = New DataDynamics.ActiveReports.TextBox
    Me.txtShigumaCHikakuResultSG_CGS = New DataDynamics.ActiveReports.TextBox
    Me.GroupFooter4 = New DataDynamics.ActiveReports.GroupFooter
    Me.no5_1b_AssyukuOuryokudoSI = New DataDynamics.ActiveReports.GroupHeader
    Me.TextBox18 = New DataDynamics.ActiveReports.TextBox
    Me.TextBox19 = New DataDynamics.ActiveReports.TextBox
    Me.TextBox20 = New DataDynamics.ActiveReports.TextBox
    Me.TextBox21 = New DataDynamics.ActiveReports.TextBox
    Me.TextBox22 = New DataDynamics.ActiveReports.TextBox
    Me.txtShigumaCShiki1SG_SI = New DataDynamics.ActiveReports.TextBox
    Me.txtShigumaCShikiA_SG_SI = New DataDynamics.ActiveReports.TextBox
    Me.txtShigumaCResultSG_SI = New DataDynamics.ActiveReports.TextBox
    Me.txtShigumaCHikakuResultSG_SI = New DataDynamics.ActiveReports.TextBox
    Me.GroupFooter5 = New DataDynamics.ActiveReports.GroupFooter
    Me.no5_2a_SuityokuKajyuuBF = New DataDynamics.ActiveReports.GroupHeader
    Me.TextBox27 = New DataDynamics.ActiveReports.TextBox
    Me.TextBox28 = New DataDynamics.ActiveReports.TextBox
    Me.TextBox17 = New DataDynamics.ActiveReports.TextBox
    Me.txtADashShikiBF = New DataDynamics.ActiveReports.TextBox
    Me.TextBox29 = New DataDynamics.ActiveReports.TextBox
    Me.txtADashResultBF = New DataDynamics.ActiveReports.TextBox
    Me.TextBox30 = New DataDynamics.ActiveReports.TextBox
    Me.TextBox31 = New DataDynamics.ActiveReports.TextBox
    Me.TextBox32 = New DataDynamics.ActiveReports.TextBox
    Me.txtRvbTeigiShiki = New DataDynamics.ActiveReports.TextBox
    Me.TextBox34 = New DataDynamics.ActiveReports.TextBox
    Me.txtRvbShiki1BF = New DataDynamics.ActiveReports.TextBox
    Me.txtRvbShikiLkBF = New DataDynamics.ActiveReports.TextBox
    Me.txtRvbResultBF = New DataDynamics.ActiveReports.TextBox
    Me.GroupFooter6 = New DataDynamics.ActiveReports.GroupFooter
    Me.no5_2b_MageMomentBF_CGS = New DataDynamics.ActiveReports.GroupHeader
    Me.TextBox36 = New DataDynamics.ActiveReports.TextBox
    Me.TextBox37 = New DataDynamics.ActiveReports.TextBox
    Me.TextBox54 = New DataDynamics.ActiveReports.TextBox
    Me.TextBox66 = New DataDynamics.ActiveReports.TextBox
    Me.TextBox106 = New DataDynamics.ActiveReports.TextBox
    Me.txtM1Shiki1BF_CGS = New DataDynamics.ActiveReports.TextBox
    Me.TextBox108 = New DataDynamics.ActiveReports.TextBox
    Me.txtM1ResultBF_CGS = New DataDynamics.ActiveReports.TextBox
    Me.GroupFooter7 = New DataDynamics.ActiveReports.GroupFooter
    Me.no5_2b_MageMomentBF_SI = New DataDynamics.ActiveReports.GroupHeader
    Me.TextBox111 = New DataDynamics.ActiveReports.TextBox
    Me.TextBox112 = New DataDynamics.ActiveReports.TextBox
    Me.TextBox113 = New DataDynamics.ActiveReports.TextBox
    Me.TextBox114 = New DataDynamics.ActiveReports.TextBox
    Me.TextBox115 = New DataDynamics.ActiveReports.TextBox
    Me.txtM1Shiki1BF_SI = New DataDynamics.ActiveReports.TextBox
    Me.TextBox117 = New DataDynamics.ActiveReports.TextBox
    Me.txtM1ResultBF_SI = New DataDynamics.ActiveReports.TextBox
    Me.GroupFooter8 = New DataDynamics.ActiveReports.GroupFooter
    Me.no5_2c_AssyukuOuryokudoBF_CGS = New DataDynamics.ActiveReports.GroupHeader
    Me.TextBox110 = New DataDynamics.ActiveReports.TextBox
    Me.TextBox119 = New DataDynamics.ActiveReports.TextBox
    Me.TextBox120 = New DataDynamics.ActiveReports.TextBox
    Me.TextBox121 = New DataDynamics.ActiveReports.TextBox
    Me.TextBox122 = New DataDynamics.ActiveReports.TextBox
    Me.TextBox123 = New DataDynamics.ActiveReports.TextBox
    Me.TextBox124 = New DataDynamics.ActiveReports.TextBox
    Me.TextBox125 = New DataDynamics.ActiveReports.TextBox
    Me.TextBox126 = New DataDynamics.ActiveReports.TextBox
    Me.TextBox127 = New DataDynamics.ActiveReports.TextBox
    Me.txtShigumaCbResultBF_CGS = New DataDynamics.ActiveReports.TextBox
    Me.txtShigumaCbHikakuResultBF_CGS = New DataDynamics.ActiveReports.TextBox
    Me.TextBox130 = New DataDynamics.ActiveReports.TextBox
    Me.TextBox131 = New DataDynamics.ActiveReports.TextBox
    Me.txtShigumaCbShikiRvbBF_CGS = New DataDynamics.ActiveReports.TextBox
    Me.TextBox133 = New DataDynamics.ActiveReports.TextBox
    Me.txtShigumaCbShikiFbBF_CGS = New DataDynamics.ActiveReports.TextBox
    Me.TextBox135 = New DataDynamics.ActiveReports.TextBox
    Me.txtShigumaCbShikiCosFai1BF_CGS = New DataDynamics.ActiveReports.TextBox
    Me.TextBox137 = New DataDynamics.ActiveReports.TextBox
    Me.txtShigumaCbShiki1BF_CGS = New DataDynamics.ActiveReports.TextBox
    Me.TextBox139 = New DataDynamics.ActiveReports.TextBox
    Me.txtShigumaCbShikiM1BF_CGS = New DataDynamics.ActiveReports.TextBox
    Me.txtShigumaCbShikiZ_BF_CGS = New DataDynamics.ActiveReports.TextBox
    Me.txtShigumaCbShikiOmegaBF_CGS = New DataDynamics.ActiveReports.TextBox
    Me.txtShigumaCbShikiA_BF_CGS = New DataDynamics.ActiveReports.TextBox
    Me.TextBox33 = New DataDynamics.ActiveReports.TextBox
    Me.TextBox35 = New DataDynamics.ActiveReports.TextBox
    Me.TextBox48 = New DataDynamics.ActiveReports.TextBox
    Me.txtShigumaCbShikiPkBF_CGS = New DataDynamics.ActiveReports.TextBox
    Me.GroupFooter9 = New DataDynamics.ActiveReports.GroupFooter
    Me.no5_2c_AssyukuOuryokudoBF_SI = New DataDynamics.ActiveReports.GroupHeader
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
    Me.txtShigumaCbResultBF_SI = New DataDynamics.ActiveReports.TextBox
    Me.txtShigumaCbHikakuResultBF_SI = New DataDynamics.ActiveReports.TextBox
    Me.TextBox155 = New DataDynamics.ActiveReports.TextBox
    Me.TextBox156 = New DataDynamics.ActiveReports.TextBox
    Me.txtShigumaCbShikiRvbBF_SI = New DataDynamics.ActiveReports.TextBox
    Me.TextBox158 = New DataDynamics.ActiveReports.TextBox
    Me.txtShigumaCbShikiFbBF_SI = New DataDynamics.ActiveReports.TextBox
    Me.TextBox160 = New DataDynamics.ActiveReports.TextBox
    Me.txtShigumaCbShikiCosFai1BF_SI = New DataDynamics.ActiveReports.TextBox
    Me.TextBox162 = New DataDynamics.ActiveReports.TextBox
    Me.txtShigumaCbShiki1BF_SI = New DataDynamics.ActiveReports.TextBox
    Me.TextBox164 = New DataDynamics.ActiveReports.TextBox
    Me.txtShigumaCbShikiM1BF_SI = New DataDynamics.ActiveReports.TextBox
    Me.txtShigumaCbShikiZ_BF_SI = New DataDynamics.ActiveReports.TextBox
    Me.txtShigumaCbShikiOmegaBF_SI = New DataDynamics.ActiveReports.TextBox
    Me.txtShigumaCbShikiA_BF_SI = New DataDynamics.ActiveReports.TextBox
    Me.TextBox12 = New DataDynamics.ActiveReports.TextBox
    Me.txtShigumaCbShikiPkBF_SI = New DataDynamics.ActiveReports.TextBox
    Me.TextBox25 = New DataDynamics.ActiveReports.TextBox
    Me.TextBox26 = New DataDynamics.ActiveReports.TextBox
    Me.GroupFooter10 = New DataDynamics.ActiveReports.GroupFooter
    Me.TextBox50 = New DataDynamics.ActiveReports.TextBox
    Me.TextBox52 = New DataDynamics.ActiveReports.TextBox
    Me.TextBox56 = New DataDynamics.ActiveReports.TextBox
    Me.TextBox58 = New DataDynamics.ActiveReports.TextBox
    Me.TextBox45 = New DataDynamics.ActiveReports.TextBox
    Me.TextBox61 = New DataDynamics.ActiveReports.TextBox
    Me.txtF2DashShikiFai2SG = New DataDynamics.ActiveReports.TextBox
    Me.txtF2DashShikiRySG = New DataDynamics.ActiveReports.TextBox
    Me.txtF2DashResultSG = New DataDynamics.ActiveReports.TextBox
    CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.TextBox38, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.TextBox39, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.TextBox40, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.TextBox41, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.TextBox42, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.TextBox43, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.TextBox44, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.TextBox46, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.TextBox47, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtC2ShikiRvSG_CGS, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.TextBox49, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtC2ShikiWtSG_CGS, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.TextBox51, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtC2ShikiH_SG_CGS, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.TextBox53, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.TextBox55, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtC2ShikiWkSG_CGS, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.TextBox57, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtC2ShikiL_SG_CGS, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.TextBox59, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.TextBox60, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtC2ShikiPkSG_CGS, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtC2ShikiF1SG_CGS, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.TextBox63, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtC2ShikiCosFai1SG_CGS, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.TextBox65, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtC2ShikiF2SG_CGS, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.TextBox68, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtC2ShikiCosFai2SG_CGS, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.TextBox70, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.TextBox71, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtC2ResultSG_CGS, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.TextBox73, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.TextBox74, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.TextBox75, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.TextBox76, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.TextBox77, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.TextBox78, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.TextBox79, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.TextBox80, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.TextBox81, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.TextBox82, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtC2ShikiRvSG_SI, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.TextBox84, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtC2ShikiWtSG_SI, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.TextBox86, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtC2ShikiH_SG_SI, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.TextBox88, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.TextBox89, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtC2ShikiWkSG_SI, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.TextBox91, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtC2ShikiL_SG_SI, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.TextBox93, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.TextBox94, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtC2ShikiPkSG_SI, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtC2ShikiF1SG_SI, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.TextBox97, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtC2ShikiCosFai1SG_SI, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.TextBox99, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtC2ShikiF2SG_SI, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.TextBox101, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtC2ShikiCosFai2SG_SI, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.TextBox103, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.TextBox104, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtC2ResultSG_SI, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.TextBox14, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.TextBox16, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.TextBox11, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.TextBox13, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.TextBox15, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.TextBox23, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.TextBox24, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.TextBox6, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.TextBox7, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.TextBox8, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.TextBox9, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.TextBox10, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtShigumaCShiki1SG_CGS, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtShigumaCShikiA_SG_CGS, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtShigumaCResultSG_CGS, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtShigumaCHikakuResultSG_CGS, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.TextBox18, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.TextBox19, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.TextBox20, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.TextBox21, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.TextBox22, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtShigumaCShiki1SG_SI, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtShigumaCShikiA_SG_SI, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtShigumaCResultSG_SI, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtShigumaCHikakuResultSG_SI, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.TextBox27, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.TextBox28, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.TextBox17, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtADashShikiBF, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.TextBox29, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtADashResultBF, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.TextBox30, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.TextBox31, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.TextBox32, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtRvbTeigiShiki, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.TextBox34, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtRvbShiki1BF, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtRvbShikiLkBF, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtRvbResultBF, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.TextBox36, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.TextBox37, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.TextBox54, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.TextBox66, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.TextBox106, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtM1Shiki1BF_CGS, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.TextBox108, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtM1ResultBF_CGS, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.TextBox111, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.TextBox112, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.TextBox113, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.TextBox114, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.TextBox115, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtM1Shiki1BF_SI, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.TextBox117, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtM1ResultBF_SI, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.TextBox110, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.TextBox119, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.TextBox120, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.TextBox121, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.TextBox122, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.TextBox123, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.TextBox124, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.TextBox125, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.TextBox126, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.TextBox127, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtShigumaCbResultBF_CGS, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtShigumaCbHikakuResultBF_CGS, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.TextBox130, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.TextBox131, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtShigumaCbShikiRvbBF_CGS, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.TextBox133, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtShigumaCbShikiFbBF_CGS, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.TextBox135, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtShigumaCbShikiCosFai1BF_CGS, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.TextBox137, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtShigumaCbShiki1BF_CGS, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.TextBox139, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtShigumaCbShikiM1BF_CGS, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtShigumaCbShikiZ_BF_CGS, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtShigumaCbShikiOmegaBF_CGS, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtShigumaCbShikiA_BF_CGS, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.TextBox33, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.TextBox35, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.TextBox48, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtShigumaCbShikiPkBF_CGS, System.ComponentModel.ISupportInitialize).BeginInit()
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
    CType(Me.txtShigumaCbResultBF_SI, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtShigumaCbHikakuResultBF_SI, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.TextBox155, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.TextBox156, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtShigumaCbShikiRvbBF_SI, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.TextBox158, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtShigumaCbShikiFbBF_SI, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.TextBox160, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtShigumaCbShikiCosFai1BF_SI, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.TextBox162, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtShigumaCbShiki1BF_SI, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.TextBox164, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtShigumaCbShikiM1BF_SI, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtShigumaCbShikiZ_BF_SI, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtShigumaCbShikiOmegaBF_SI, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtShigumaCbShikiA_BF_SI, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.TextBox12, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtShigumaCbShikiPkBF_SI, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.TextBox25, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.TextBox26, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.TextBox50, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.TextBox52, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.TextBox56, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.TextBox58, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.TextBox45, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.TextBox61, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtF2DashShikiFai2SG, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtF2DashShikiRySG, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtF2DashResultSG, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
    '
    'Detail
    '
    Me.Detail.ColumnSpacing = 0.0!
    Me.Detail.Height = 0.0!
    Me.Detail.Name = "Detail"
    Me.Detail.Visible = False
    '
    'no5_1
    '
    Me.no5_1.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.TextBox1, Me.TextBox2, Me.TextBox3, Me.TextBox50, Me.TextBox52, Me.TextBox56, Me.TextBox58, Me.TextBox61, Me.txtF2DashShikiFai2SG, Me.txtF2DashShikiRySG, Me.txtF2DashResultSG})
    Me.no5_1.Height = 1.165365!
    Me.no5_1.Name = "no5_1"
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
    Me.TextBox1.Left = 0.0!
    Me.TextBox1.Name = "TextBox1"
    Me.TextBox1.Style = "white-space: nowrap; "
    Me.TextBox1.Text = "5.支柱の強度検討"
    Me.TextBox1.Top = 0.0!
    Me.TextBox1.Width = 1.90625!
    '
    'TextBox2
    '
    Me.TextBox2.Border.BottomColor = System.Drawing.Color.Black
    Me.TextBox2.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
    Me.TextBox2.Border.LeftColor = System.Drawing.Color.Black
    Me.TextBox2.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
    Me.TextBox2.Border.RightColor = System.Drawing.Color.Black
    Me.TextBox2.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
    Me.TextBox2.Border.TopColor = System.Drawing.Color.Black
    Me.TextBox2.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
    Me.TextBox2.CanGrow = False
    Me.TextBox2.Height = 0.1979167!
    Me.TextBox2.Left = 0.1968504!
    Me.TextBox2.Name = "TextBox2"
    Me.TextBox2.Style = "white-space: nowrap; "
    Me.TextBox2.Text = "(1) 作業時"
    Me.TextBox2.Top = 0.1979167!
    Me.TextBox2.Width = 0.9826379!
    '
    'TextBox3
    '
    Me.TextBox3.Border.BottomColor = System.Drawing.Color.Black
    Me.TextBox3.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
    Me.TextBox3.Border.LeftColor = System.Drawing.Color.Black
    Me.TextBox3.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
    Me.TextBox3.Border.RightColor = System.Drawing.Color.Black
    Me.TextBox3.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
    Me.TextBox3.Border.TopColor = System.Drawing.Color.Black
    Me.TextBox3.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
    Me.TextBox3.CanGrow = False
    Me.TextBox3.Height = 0.1979167!
    Me.TextBox3.Left = 0.3937008!
    Me.TextBox3.Name = "TextBox3"
    Me.TextBox3.Style = "white-space: nowrap; "
    Me.TextBox3.Text = "a) 圧縮荷重"
    Me.TextBox3.Top = 0.3976378!
    Me.TextBox3.Width = 2.295138!
    '
    'GroupFooter1
    '
    Me.GroupFooter1.Height = 0.0!
    Me.GroupFooter1.Name = "GroupFooter1"
    Me.GroupFooter1.Visible = False
    '
    'no5_1a_AssyukukajyuuCGS
    '
    Me.no5_1a_AssyukukajyuuCGS.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.TextBox38, Me.TextBox39, Me.TextBox40, Me.TextBox41, Me.TextBox42, Me.TextBox43, Me.TextBox44, Me.TextBox45, Me.TextBox46, Me.TextBox47, Me.txtC2ShikiRvSG_CGS, Me.TextBox49, Me.txtC2ShikiWtSG_CGS, Me.TextBox51, Me.txtC2ShikiH_SG_CGS, Me.TextBox53, Me.TextBox55, Me.txtC2ShikiWkSG_CGS, Me.TextBox57, Me.txtC2ShikiL_SG_CGS, Me.TextBox59, Me.TextBox60, Me.txtC2ShikiPkSG_CGS, Me.txtC2ShikiF1SG_CGS, Me.TextBox63, Me.txtC2ShikiCosFai1SG_CGS, Me.TextBox65, Me.txtC2ShikiF2SG_CGS, Me.TextBox68, Me.txtC2ShikiCosFai2SG_CGS, Me.TextBox70, Me.TextBox71, Me.txtC2ResultSG_CGS})
    Me.no5_1a_AssyukukajyuuCGS.Height = 1.666667!
    Me.no5_1a_AssyukukajyuuCGS.Name = "no5_1a_AssyukukajyuuCGS"
    '
    'TextBox38
    '
    Me.TextBox38.Border.BottomColor = System.Drawing.Color.Black
    Me.TextBox38.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
    Me.TextBox38.Border.LeftColor = System.Drawing.Color.Black
    Me.TextBox38.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
    Me.TextBox38.Border.RightColor = System.Drawing.Color.Black
    Me.TextBox38.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
    Me.TextBox38.Border.TopColor = System.Drawing.Color.Black
    Me.TextBox38.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
    Me.TextBox38.CanGrow = False
    Me.TextBox38.Height = 0.1979167!
    Me.TextBox38.Left = 0.3937008!
    Me.TextBox38.Name = "TextBox38"
    Me.TextBox38.Style = "white-space: nowrap; "
    Me.TextBox38.Text = "C  = Rv + Wt・h + ―――――――― + F ・cosφ + F '・cosφ"
    Me.TextBox38.Top = 0.1393043!
    Me.TextBox38.Width = 3.958186!
    '
    'TextBox39
    '
    Me.TextBox39.Border.BottomColor = System.Drawing.Color.Black
    Me.TextBox39.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
    Me.TextBox39.Border.LeftColor = System.Drawing.Color.Black
    Me.TextBox39.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
    Me.TextBox39.Border.RightColor = System.Drawing.Color.Black
    Me.TextBox39.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
    Me.TextBox39.Border.TopColor = System.Drawing.Color.Black
    Me.TextBox39.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
    Me.TextBox39.CanGrow = False
    Me.TextBox39.Height = 0.1979167!
    Me.TextBox39.Left = 1.52796!
    Me.TextBox39.Name = "TextBox39"
    Me.TextBox39.Style = "text-align: center; white-space: nowrap; vertical-align: bottom; "
    Me.TextBox39.Text = "Wk・L・10  + Pk"
    Me.TextBox39.Top = 0.04439694!
    Me.TextBox39.Width = 1.03856!
    '
    'TextBox40
    '
    Me.TextBox40.Border.BottomColor = System.Drawing.Color.Black
    Me.TextBox40.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
    Me.TextBox40.Border.LeftColor = System.Drawing.Color.Black
    Me.TextBox40.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
    Me.TextBox40.Border.RightColor = System.Drawing.Color.Black
    Me.TextBox40.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
    Me.TextBox40.Border.TopColor = System.Drawing.Color.Black
    Me.TextBox40.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
    Me.TextBox40.CanGrow = False
    Me.TextBox40.Height = 0.1979167!
    Me.TextBox40.Left = 1.52796!
    Me.TextBox40.Name = "TextBox40"
    Me.TextBox40.Style = "text-align: center; white-space: nowrap; vertical-align: top; "
    Me.TextBox40.Text = "m"
    Me.TextBox40.Top = 0.2423139!
    Me.TextBox40.Width = 1.03856!
    '
    'TextBox41
    '
    Me.TextBox41.Border.BottomColor = System.Drawing.Color.Black
    Me.TextBox41.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
    Me.TextBox41.Border.LeftColor = System.Drawing.Color.Black
    Me.TextBox41.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
    Me.TextBox41.Border.RightColor = System.Drawing.Color.Black
    Me.TextBox41.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
    Me.TextBox41.Border.TopColor = System.Drawing.Color.Black
    Me.TextBox41.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
    Me.TextBox41.CanGrow = False
    Me.TextBox41.Height = 0.1140673!
    Me.TextBox41.Left = 2.158747!
    Me.TextBox41.Name = "TextBox41"
    Me.TextBox41.Style = "ddo-char-set: 128; text-align: left; font-size: 3.75pt; white-space: nowrap; ver" & _
        "tical-align: bottom; "
    Me.TextBox41.Text = "-2"
    Me.TextBox41.Top = 0.05481355!
    Me.TextBox41.Width = 0.1127449!
    '
    'TextBox42
    '
    Me.TextBox42.Border.BottomColor = System.Drawing.Color.Black
    Me.TextBox42.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
    Me.TextBox42.Border.LeftColor = System.Drawing.Color.Black
    Me.TextBox42.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
    Me.TextBox42.Border.RightColor = System.Drawing.Color.Black
    Me.TextBox42.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
    Me.TextBox42.Border.TopColor = System.Drawing.Color.Black
    Me.TextBox42.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
    Me.TextBox42.CanGrow = False
    Me.TextBox42.Height = 0.08662282!
    Me.TextBox42.Left = 2.779117!
    Me.TextBox42.Name = "TextBox42"
    Me.TextBox42.Style = "font-size: 5pt; white-space: nowrap; vertical-align: top; "
    Me.TextBox42.Text = "1"
    Me.TextBox42.Top = 0.213147!
    Me.TextBox42.Width = 0.08333334!
    '
    'TextBox43
    '
    Me.TextBox43.Border.BottomColor = System.Drawing.Color.Black
    Me.TextBox43.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
    Me.TextBox43.Border.LeftColor = System.Drawing.Color.Black
    Me.TextBox43.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
    Me.TextBox43.Border.RightColor = System.Drawing.Color.Black
    Me.TextBox43.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
    Me.TextBox43.Border.TopColor = System.Drawing.Color.Black
    Me.TextBox43.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
    Me.TextBox43.CanGrow = False
    Me.TextBox43.Height = 0.08662282!
    Me.TextBox43.Left = 3.518699!
    Me.TextBox43.Name = "TextBox43"
    Me.TextBox43.Style = "font-size: 5pt; white-space: nowrap; vertical-align: top; "
    Me.TextBox43.Text = "2"
    Me.TextBox43.Top = 0.213147!
    Me.TextBox43.Width = 0.08333334!
    '
    'TextBox44
    '
    Me.TextBox44.Border.BottomColor = System.Drawing.Color.Black
    Me.TextBox44.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
    Me.TextBox44.Border.LeftColor = System.Drawing.Color.Black
    Me.TextBox44.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
    Me.TextBox44.Border.RightColor = System.Drawing.Color.Black
    Me.TextBox44.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
    Me.TextBox44.Border.TopColor = System.Drawing.Color.Black
    Me.TextBox44.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
    Me.TextBox44.CanGrow = False
    Me.TextBox44.Height = 0.08662282!
    Me.TextBox44.Left = 3.235135!
    Me.TextBox44.Name = "TextBox44"
    Me.TextBox44.Style = "font-size: 5pt; white-space: nowrap; vertical-align: top; "
    Me.TextBox44.Text = "1"
    Me.TextBox44.Top = 0.2235636!
    Me.TextBox44.Width = 0.08333334!
    '
    'TextBox46
    '
    Me.TextBox46.Border.BottomColor = System.Drawing.Color.Black
    Me.TextBox46.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
    Me.TextBox46.Border.LeftColor = System.Drawing.Color.Black
    Me.TextBox46.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
    Me.TextBox46.Border.RightColor = System.Drawing.Color.Black
    Me.TextBox46.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
    Me.TextBox46.Border.TopColor = System.Drawing.Color.Black
    Me.TextBox46.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
    Me.TextBox46.CanGrow = False
    Me.TextBox46.Height = 0.08662282!
    Me.TextBox46.Left = 0.4666176!
    Me.TextBox46.Name = "TextBox46"
    Me.TextBox46.Style = "font-size: 5pt; white-space: nowrap; vertical-align: top; "
    Me.TextBox46.Text = "2"
    Me.TextBox46.Top = 0.2143035!
    Me.TextBox46.Width = 0.08333334!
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
    Me.TextBox47.Left = 0.3937008!
    Me.TextBox47.Name = "TextBox47"
    Me.TextBox47.Style = "white-space: nowrap; "
    Me.TextBox47.Text = "   = "
    Me.TextBox47.Top = 0.6830544!
    Me.TextBox47.Width = 0.2833525!
    '
    'txtC2ShikiRvSG_CGS
    '
    Me.txtC2ShikiRvSG_CGS.Border.BottomColor = System.Drawing.Color.Black
    Me.txtC2ShikiRvSG_CGS.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
    Me.txtC2ShikiRvSG_CGS.Border.LeftColor = System.Drawing.Color.Black
    Me.txtC2ShikiRvSG_CGS.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
    Me.txtC2ShikiRvSG_CGS.Border.RightColor = System.Drawing.Color.Black
    Me.txtC2ShikiRvSG_CGS.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
    Me.txtC2ShikiRvSG_CGS.Border.TopColor = System.Drawing.Color.Black
    Me.txtC2ShikiRvSG_CGS.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
    Me.txtC2ShikiRvSG_CGS.CanGrow = False
    Me.txtC2ShikiRvSG_CGS.Height = 0.1979167!
    Me.txtC2ShikiRvSG_CGS.Left = 0.6749508!
    Me.txtC2ShikiRvSG_CGS.Name = "txtC2ShikiRvSG_CGS"
    Me.txtC2ShikiRvSG_CGS.Style = "text-align: center; white-space: nowrap; "
    Me.txtC2ShikiRvSG_CGS.Text = "@@@@@@@@"
    Me.txtC2ShikiRvSG_CGS.Top = 0.6830544!
    Me.txtC2ShikiRvSG_CGS.Width = 0.6479358!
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
    Me.TextBox49.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
    Me.TextBox49.CanGrow = False
    Me.TextBox49.Height = 0.1979167!
    Me.TextBox49.Left = 1.325519!
    Me.TextBox49.Name = "TextBox49"
    Me.TextBox49.Style = "text-align: center; white-space: nowrap; "
    Me.TextBox49.Text = "+"
    Me.TextBox49.Top = 0.6832439!
    Me.TextBox49.Width = 0.1365722!
    '
    'txtC2ShikiWtSG_CGS
    '
    Me.txtC2ShikiWtSG_CGS.Border.BottomColor = System.Drawing.Color.Black
    Me.txtC2ShikiWtSG_CGS.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
    Me.txtC2ShikiWtSG_CGS.Border.LeftColor = System.Drawing.Color.Black
    Me.txtC2ShikiWtSG_CGS.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
    Me.txtC2ShikiWtSG_CGS.Border.RightColor = System.Drawing.Color.Black
    Me.txtC2ShikiWtSG_CGS.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
    Me.txtC2ShikiWtSG_CGS.Border.TopColor = System.Drawing.Color.Black
    Me.txtC2ShikiWtSG_CGS.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
    Me.txtC2ShikiWtSG_CGS.CanGrow = False
    Me.txtC2ShikiWtSG_CGS.Height = 0.1979167!
    InitializeComponentPart2()
    InitializeComponentPart3()
    InitializeComponentPart4()
    InitializeComponentPart5()
    InitializeComponentPart6()
    InitializeComponentPart7()
End Sub
End Class
