Partial Public Class ActiveRptResult_CGS

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer
    'Do not modify it using the code editor.
    ' (初版で失われた見出しの文字と位置は持たない。値はコードの Format/FetchData が入れる)
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.PageHeader = New DataDynamics.ActiveReports.PageHeader
        Me.Picture1 = New DataDynamics.ActiveReports.Picture
        Me.rptDateTime = New DataDynamics.ActiveReports.TextBox
        Me.GroupHeader1 = New DataDynamics.ActiveReports.GroupHeader
        Me.Label1 = New DataDynamics.ActiveReports.Label
        Me.sakudoumei = New DataDynamics.ActiveReports.Label
        Me.lblTyuusyaku = New DataDynamics.ActiveReports.Label
        Me.Label3 = New DataDynamics.ActiveReports.Label
        Me.Label4 = New DataDynamics.ActiveReports.Label
        Me.Label5 = New DataDynamics.ActiveReports.Label
        Me.Label7 = New DataDynamics.ActiveReports.Label
        Me.Label8 = New DataDynamics.ActiveReports.Label
        Me.Label9 = New DataDynamics.ActiveReports.Label
        Me.SyuWire = New DataDynamics.ActiveReports.Label
        Me.Label10 = New DataDynamics.ActiveReports.Label
        Me.Label11 = New DataDynamics.ActiveReports.Label
        Me.Label12 = New DataDynamics.ActiveReports.Label
        Me.Label6 = New DataDynamics.ActiveReports.Label
        Me.Label13 = New DataDynamics.ActiveReports.Label
        Me.Label14 = New DataDynamics.ActiveReports.Label
        Me.OuWire = New DataDynamics.ActiveReports.Label
        Me.Label16 = New DataDynamics.ActiveReports.Label
        Me.Label17 = New DataDynamics.ActiveReports.Label
        Me.Label18 = New DataDynamics.ActiveReports.Label
        Me.Label19 = New DataDynamics.ActiveReports.Label
        Me.Label20 = New DataDynamics.ActiveReports.Label
        Me.Label21 = New DataDynamics.ActiveReports.Label
        Me.MakiWire = New DataDynamics.ActiveReports.Label
        Me.Label23 = New DataDynamics.ActiveReports.Label
        Me.Label24 = New DataDynamics.ActiveReports.Label
        Me.Label25 = New DataDynamics.ActiveReports.Label
        Me.Label26 = New DataDynamics.ActiveReports.Label
        Me.Label27 = New DataDynamics.ActiveReports.Label
        Me.Label28 = New DataDynamics.ActiveReports.Label
        Me.NiWire = New DataDynamics.ActiveReports.Label
        Me.Label30 = New DataDynamics.ActiveReports.Label
        Me.Label31 = New DataDynamics.ActiveReports.Label
        Me.Label32 = New DataDynamics.ActiveReports.Label
        Me.Label33 = New DataDynamics.ActiveReports.Label
        Me.Label34 = New DataDynamics.ActiveReports.Label
        Me.Label35 = New DataDynamics.ActiveReports.Label
        Me.Label36 = New DataDynamics.ActiveReports.Label
        Me.Label37 = New DataDynamics.ActiveReports.Label
        Me.Label38 = New DataDynamics.ActiveReports.Label
        Me.Label39 = New DataDynamics.ActiveReports.Label
        Me.Label40 = New DataDynamics.ActiveReports.Label
        Me.Label41 = New DataDynamics.ActiveReports.Label
        Me.Label42 = New DataDynamics.ActiveReports.Label
        Me.Label43 = New DataDynamics.ActiveReports.Label
        Me.Label44 = New DataDynamics.ActiveReports.Label
        Me.Label45 = New DataDynamics.ActiveReports.Label
        Me.Label46 = New DataDynamics.ActiveReports.Label
        Me.Label47 = New DataDynamics.ActiveReports.Label
        Me.Label48 = New DataDynamics.ActiveReports.Label
        Me.Label49 = New DataDynamics.ActiveReports.Label
        Me.Label50 = New DataDynamics.ActiveReports.Label
        Me.Label51 = New DataDynamics.ActiveReports.Label
        Me.Label52 = New DataDynamics.ActiveReports.Label
        Me.Label53 = New DataDynamics.ActiveReports.Label
        Me.r_Ds = New DataDynamics.ActiveReports.Label
        Me.r_As = New DataDynamics.ActiveReports.Label
        Me.r_Ws = New DataDynamics.ActiveReports.Label
        Me.r_Ts = New DataDynamics.ActiveReports.Label
        Me.r_Es = New DataDynamics.ActiveReports.Label
        Me.r_Do = New DataDynamics.ActiveReports.Label
        Me.r_Ao = New DataDynamics.ActiveReports.Label
        Me.r_Wo = New DataDynamics.ActiveReports.Label
        Me.r_To = New DataDynamics.ActiveReports.Label
        Me.r_Eo = New DataDynamics.ActiveReports.Label
        Me.r_Dm = New DataDynamics.ActiveReports.Label
        Me.r_Am = New DataDynamics.ActiveReports.Label
        Me.r_Wm = New DataDynamics.ActiveReports.Label
        Me.r_Tm = New DataDynamics.ActiveReports.Label
        Me.r_Em = New DataDynamics.ActiveReports.Label
        Me.r_Dn = New DataDynamics.ActiveReports.Label
        Me.r_An = New DataDynamics.ActiveReports.Label
        Me.r_Wn = New DataDynamics.ActiveReports.Label
        Me.r_Tn = New DataDynamics.ActiveReports.Label
        Me.r_En = New DataDynamics.ActiveReports.Label
        Me.r_N = New DataDynamics.ActiveReports.Label
        Me.r_I = New DataDynamics.ActiveReports.Label
        Me.r_S = New DataDynamics.ActiveReports.Label
        Me.r_P1 = New DataDynamics.ActiveReports.Label
        Me.r_P2 = New DataDynamics.ActiveReports.Label
        Me.r_P3 = New DataDynamics.ActiveReports.Label
        Me.r_ht = New DataDynamics.ActiveReports.Label
        Me.r_h = New DataDynamics.ActiveReports.Label
        Me.r_Lo = New DataDynamics.ActiveReports.Label
        Me.r_t = New DataDynamics.ActiveReports.Label
        Me.r_Ah = New DataDynamics.ActiveReports.Label
        Me.r_Ar = New DataDynamics.ActiveReports.Label
        Me.r_uv = New DataDynamics.ActiveReports.Label
        Me.r_Kya = New DataDynamics.ActiveReports.Label
        Me.r_v = New DataDynamics.ActiveReports.Label
        Me.r_η = New DataDynamics.ActiveReports.Label
        Me.Label54 = New DataDynamics.ActiveReports.Label
        Me.Label55 = New DataDynamics.ActiveReports.Label
        Me.Label59 = New DataDynamics.ActiveReports.Label
        Me.Label56 = New DataDynamics.ActiveReports.Label
        Me.Label57 = New DataDynamics.ActiveReports.Label
        Me.Label58 = New DataDynamics.ActiveReports.Label
        Me.Label60 = New DataDynamics.ActiveReports.Label
        Me.Label61 = New DataDynamics.ActiveReports.Label
        Me.Label62 = New DataDynamics.ActiveReports.Label
        Me.Label63 = New DataDynamics.ActiveReports.Label
        Me.Label64 = New DataDynamics.ActiveReports.Label
        Me.Label65 = New DataDynamics.ActiveReports.Label
        Me.Label66 = New DataDynamics.ActiveReports.Label
        Me.Label67 = New DataDynamics.ActiveReports.Label
        Me.Label68 = New DataDynamics.ActiveReports.Label
        Me.Label69 = New DataDynamics.ActiveReports.Label
        Me.Label70 = New DataDynamics.ActiveReports.Label
        Me.Label71 = New DataDynamics.ActiveReports.Label
        Me.Label72 = New DataDynamics.ActiveReports.Label
        Me.Label73 = New DataDynamics.ActiveReports.Label
        Me.Label74 = New DataDynamics.ActiveReports.Label
        Me.Label75 = New DataDynamics.ActiveReports.Label
        Me.Label76 = New DataDynamics.ActiveReports.Label
        Me.Label77 = New DataDynamics.ActiveReports.Label
        Me.Label78 = New DataDynamics.ActiveReports.Label
        Me.Label79 = New DataDynamics.ActiveReports.Label
        Me.Label80 = New DataDynamics.ActiveReports.Label
        Me.Label81 = New DataDynamics.ActiveReports.Label
        Me.Label82 = New DataDynamics.ActiveReports.Label
        Me.Label83 = New DataDynamics.ActiveReports.Label
        Me.Label84 = New DataDynamics.ActiveReports.Label
        Me.Label85 = New DataDynamics.ActiveReports.Label
        Me.Label86 = New DataDynamics.ActiveReports.Label
        Me.Label87 = New DataDynamics.ActiveReports.Label
        Me.Label88 = New DataDynamics.ActiveReports.Label
        Me.Label90 = New DataDynamics.ActiveReports.Label
        Me.Label89 = New DataDynamics.ActiveReports.Label
        Me.Label91 = New DataDynamics.ActiveReports.Label
        Me.Label92 = New DataDynamics.ActiveReports.Label
        Me.Label93 = New DataDynamics.ActiveReports.Label
        Me.Label94 = New DataDynamics.ActiveReports.Label
        Me.Label95 = New DataDynamics.ActiveReports.Label
        Me.Label96 = New DataDynamics.ActiveReports.Label
        Me.PageBreak1 = New DataDynamics.ActiveReports.PageBreak
        Me.Label15 = New DataDynamics.ActiveReports.Label
        Me.Label22 = New DataDynamics.ActiveReports.Label
        Me.Detail = New DataDynamics.ActiveReports.Detail
        Me.H_KeikanNo = New DataDynamics.ActiveReports.Label
        Me.H_L0 = New DataDynamics.ActiveReports.Label
        Me.H_Sijiten = New DataDynamics.ActiveReports.Label
        Me.H_α = New DataDynamics.ActiveReports.Label
        Me.H_L1 = New DataDynamics.ActiveReports.Label
        Me.H_h1 = New DataDynamics.ActiveReports.Label
        Me.H_h2 = New DataDynamics.ActiveReports.Label
        Me.GroupFooter1 = New DataDynamics.ActiveReports.GroupFooter
        Me.MaxKeikan = New DataDynamics.ActiveReports.Label
        Me.Label97 = New DataDynamics.ActiveReports.Label
        Me.Label98 = New DataDynamics.ActiveReports.Label
        Me.Label99 = New DataDynamics.ActiveReports.Label
        Me.Label100 = New DataDynamics.ActiveReports.Label
        Me.Label101 = New DataDynamics.ActiveReports.Label
        Me.Label102 = New DataDynamics.ActiveReports.Label
        Me.Label103 = New DataDynamics.ActiveReports.Label
        Me.PageBreak2 = New DataDynamics.ActiveReports.PageBreak
        Me.Kentou3 = New DataDynamics.ActiveReports.Label
        Me.Label105 = New DataDynamics.ActiveReports.Label
        Me.Label104 = New DataDynamics.ActiveReports.Label
        Me.Label106 = New DataDynamics.ActiveReports.Label
        Me.Label107 = New DataDynamics.ActiveReports.Label
        Me.Label108 = New DataDynamics.ActiveReports.Label
        Me.Label109 = New DataDynamics.ActiveReports.Label
        Me.Label110 = New DataDynamics.ActiveReports.Label
        Me.Label111 = New DataDynamics.ActiveReports.Label
        Me.a_i_ℓ = New DataDynamics.ActiveReports.Label
        Me.a_i_β1 = New DataDynamics.ActiveReports.Label
        Me.Label112 = New DataDynamics.ActiveReports.Label
        Me.Label113 = New DataDynamics.ActiveReports.Label
        Me.Label114 = New DataDynamics.ActiveReports.Label
        Me.Label115 = New DataDynamics.ActiveReports.Label
        Me.Label116 = New DataDynamics.ActiveReports.Label
        Me.Label117 = New DataDynamics.ActiveReports.Label
        Me.a_ii_W01 = New DataDynamics.ActiveReports.Label
        Me.Label118 = New DataDynamics.ActiveReports.Label
        Me.Label119 = New DataDynamics.ActiveReports.Label
        Me.Label120 = New DataDynamics.ActiveReports.Label
        Me.Label121 = New DataDynamics.ActiveReports.Label
        Me.a_i_β2 = New DataDynamics.ActiveReports.Label
        Me.Label122 = New DataDynamics.ActiveReports.Label
        Me.a_i_β3 = New DataDynamics.ActiveReports.Label
        Me.a_i_L = New DataDynamics.ActiveReports.Label
        Me.Label126 = New DataDynamics.ActiveReports.Label
        Me.Label127 = New DataDynamics.ActiveReports.Label
        Me.Label128 = New DataDynamics.ActiveReports.Label
        Me.a_iii_w1 = New DataDynamics.ActiveReports.Label
        Me.a_iii_w2 = New DataDynamics.ActiveReports.Label
        Me.Label129 = New DataDynamics.ActiveReports.Label
        Me.Label132 = New DataDynamics.ActiveReports.Label
        Me.Label133 = New DataDynamics.ActiveReports.Label
        Me.Line11 = New DataDynamics.ActiveReports.Line
        Me.Label134 = New DataDynamics.ActiveReports.Label
        Me.Label135 = New DataDynamics.ActiveReports.Label
        Me.Label136 = New DataDynamics.ActiveReports.Label
        Me.Line109 = New DataDynamics.ActiveReports.Line
        Me.Line110 = New DataDynamics.ActiveReports.Line
        Me.Line111 = New DataDynamics.ActiveReports.Line
        Me.Line112 = New DataDynamics.ActiveReports.Line
        Me.Line15 = New DataDynamics.ActiveReports.Line
        Me.Line16 = New DataDynamics.ActiveReports.Line
        Me.Line17 = New DataDynamics.ActiveReports.Line
        Me.Line18 = New DataDynamics.ActiveReports.Line
        Me.Label137 = New DataDynamics.ActiveReports.Label
        Me.Line19 = New DataDynamics.ActiveReports.Line
        Me.iv_φ01 = New DataDynamics.ActiveReports.Label
        Me.Label138 = New DataDynamics.ActiveReports.Label
        Me.iv_φ02 = New DataDynamics.ActiveReports.Label
        Me.Label139 = New DataDynamics.ActiveReports.Label
        Me.iv_φ03 = New DataDynamics.ActiveReports.Label
        Me.Label140 = New DataDynamics.ActiveReports.Label
        Me.Label141 = New DataDynamics.ActiveReports.Label
        Me.Label144 = New DataDynamics.ActiveReports.Label
        Me.Label145 = New DataDynamics.ActiveReports.Label
        Me.Label147 = New DataDynamics.ActiveReports.Label
        Me.Line20 = New DataDynamics.ActiveReports.Line
        Me.Line21 = New DataDynamics.ActiveReports.Line
        Me.Line23 = New DataDynamics.ActiveReports.Line
        Me.Line24 = New DataDynamics.ActiveReports.Line
        Me.Label148 = New DataDynamics.ActiveReports.Label
        Me.Line25 = New DataDynamics.ActiveReports.Line
        Me.Line26 = New DataDynamics.ActiveReports.Line
        Me.Line27 = New DataDynamics.ActiveReports.Line
        Me.Line28 = New DataDynamics.ActiveReports.Line
        Me.Label143 = New DataDynamics.ActiveReports.Label
        Me.Label149 = New DataDynamics.ActiveReports.Label
        Me.b_i_w1 = New DataDynamics.ActiveReports.Label
        Me.b_i_w2 = New DataDynamics.ActiveReports.Label
        Me.Label150 = New DataDynamics.ActiveReports.Label
        Me.Label152 = New DataDynamics.ActiveReports.Label
        Me.Label155 = New DataDynamics.ActiveReports.Label
        Me.Label156 = New DataDynamics.ActiveReports.Label
        Me.b_i_w3 = New DataDynamics.ActiveReports.Label
        Me.Label159 = New DataDynamics.ActiveReports.Label
        Me.Label160 = New DataDynamics.ActiveReports.Label
        Me.Label161 = New DataDynamics.ActiveReports.Label
        Me.Label162 = New DataDynamics.ActiveReports.Label
        Me.Label163 = New DataDynamics.ActiveReports.Label
        Me.a_iv_t01 = New DataDynamics.ActiveReports.Label
        Me.Label151 = New DataDynamics.ActiveReports.Label
        Me.Label2 = New DataDynamics.ActiveReports.Label
        Me.Label157 = New DataDynamics.ActiveReports.Label
        Me.Label834 = New DataDynamics.ActiveReports.Label
        Me.Label158 = New DataDynamics.ActiveReports.Label
        Me.Label166 = New DataDynamics.ActiveReports.Label
        Me.Label176 = New DataDynamics.ActiveReports.Label
        Me.Label189 = New DataDynamics.ActiveReports.Label
        Me.Label190 = New DataDynamics.ActiveReports.Label
        Me.Label192 = New DataDynamics.ActiveReports.Label
        Me.Label202 = New DataDynamics.ActiveReports.Label
        Me.Label200 = New DataDynamics.ActiveReports.Label
        Me.Label206 = New DataDynamics.ActiveReports.Label
        Me.Label211 = New DataDynamics.ActiveReports.Label
        Me.Label215 = New DataDynamics.ActiveReports.Label
        Me.Label217 = New DataDynamics.ActiveReports.Label
        Me.Label246 = New DataDynamics.ActiveReports.Label
        Me.Label248 = New DataDynamics.ActiveReports.Label
        Me.Label249 = New DataDynamics.ActiveReports.Label
        Me.Label262 = New DataDynamics.ActiveReports.Label
        Me.Label467 = New DataDynamics.ActiveReports.Label
        Me.Line1 = New DataDynamics.ActiveReports.Line
        Me.Label218 = New DataDynamics.ActiveReports.Label
        Me.Label219 = New DataDynamics.ActiveReports.Label
        Me.Label196 = New DataDynamics.ActiveReports.Label
        Me.Label250 = New DataDynamics.ActiveReports.Label
        Me.Line175 = New DataDynamics.ActiveReports.Line
        Me.Label29 = New DataDynamics.ActiveReports.Label
        Me.Label239 = New DataDynamics.ActiveReports.Label
        Me.Label428 = New DataDynamics.ActiveReports.Label
        Me.Line29 = New DataDynamics.ActiveReports.Line
        Me.Line30 = New DataDynamics.ActiveReports.Line
        Me.Line31 = New DataDynamics.ActiveReports.Line
        Me.Label165 = New DataDynamics.ActiveReports.Label
        Me.Pw_Coment = New DataDynamics.ActiveReports.Label
        Me.Label167 = New DataDynamics.ActiveReports.Label
        Me.Label168 = New DataDynamics.ActiveReports.Label
        Me.Label169 = New DataDynamics.ActiveReports.Label
        Me.Label173 = New DataDynamics.ActiveReports.Label
        Me.Label170 = New DataDynamics.ActiveReports.Label
        Me.Label172 = New DataDynamics.ActiveReports.Label
        Me.Line32 = New DataDynamics.ActiveReports.Line
        Me.Line33 = New DataDynamics.ActiveReports.Line
        Me.Line34 = New DataDynamics.ActiveReports.Line
        Me.Line35 = New DataDynamics.ActiveReports.Line
        Me.Label171 = New DataDynamics.ActiveReports.Label
        Me.Label174 = New DataDynamics.ActiveReports.Label
        Me.Label175 = New DataDynamics.ActiveReports.Label
        Me.Label177 = New DataDynamics.ActiveReports.Label
        Me.b_ii_w21 = New DataDynamics.ActiveReports.Label
        Me.Label178 = New DataDynamics.ActiveReports.Label
        Me.PageBreak3 = New DataDynamics.ActiveReports.PageBreak
        Me.Label179 = New DataDynamics.ActiveReports.Label
        Me.Label180 = New DataDynamics.ActiveReports.Label
        Me.Line36 = New DataDynamics.ActiveReports.Line
        Me.Line37 = New DataDynamics.ActiveReports.Line
        Me.Line38 = New DataDynamics.ActiveReports.Line
        Me.Line39 = New DataDynamics.ActiveReports.Line
        Me.Line40 = New DataDynamics.ActiveReports.Line
        Me.Line41 = New DataDynamics.ActiveReports.Line
        Me.Line42 = New DataDynamics.ActiveReports.Line
        Me.Line43 = New DataDynamics.ActiveReports.Line
        Me.Label181 = New DataDynamics.ActiveReports.Label
        Me.Label182 = New DataDynamics.ActiveReports.Label
        Me.Label183 = New DataDynamics.ActiveReports.Label
        Me.Label184 = New DataDynamics.ActiveReports.Label
        Me.Label185 = New DataDynamics.ActiveReports.Label
        Me.Line44 = New DataDynamics.ActiveReports.Line
        Me.Line45 = New DataDynamics.ActiveReports.Line
        Me.Line46 = New DataDynamics.ActiveReports.Line
        Me.Line47 = New DataDynamics.ActiveReports.Line
        Me.Label188 = New DataDynamics.ActiveReports.Label
        Me.c_i_p1 = New DataDynamics.ActiveReports.Label
        Me.Label187 = New DataDynamics.ActiveReports.Label
        Me.Label186 = New DataDynamics.ActiveReports.Label
        Me.c_i_p2 = New DataDynamics.ActiveReports.Label
        Me.Label191 = New DataDynamics.ActiveReports.Label
        Me.Line48 = New DataDynamics.ActiveReports.Line
        Me.Label193 = New DataDynamics.ActiveReports.Label
        Me.c_i_p3 = New DataDynamics.ActiveReports.Label
        Me.Label194 = New DataDynamics.ActiveReports.Label
        Me.c_i_p4 = New DataDynamics.ActiveReports.Label
        Me.Label195 = New DataDynamics.ActiveReports.Label
        Me.c_i_p5 = New DataDynamics.ActiveReports.Label
        Me.Label197 = New DataDynamics.ActiveReports.Label
        Me.Label198 = New DataDynamics.ActiveReports.Label
        Me.Label199 = New DataDynamics.ActiveReports.Label
        Me.c_i_p6 = New DataDynamics.ActiveReports.Label
        Me.Label203 = New DataDynamics.ActiveReports.Label
        Me.Line52 = New DataDynamics.ActiveReports.Line
        Me.Line53 = New DataDynamics.ActiveReports.Line
        Me.Line54 = New DataDynamics.ActiveReports.Line
        Me.Line55 = New DataDynamics.ActiveReports.Line
        Me.Label216 = New DataDynamics.ActiveReports.Label
        Me.Label222 = New DataDynamics.ActiveReports.Label
        Me.Label228 = New DataDynamics.ActiveReports.Label
        Me.Label251 = New DataDynamics.ActiveReports.Label
        Me.Label252 = New DataDynamics.ActiveReports.Label
        Me.c_ii_pchu = New DataDynamics.ActiveReports.Label
        Me.Label253 = New DataDynamics.ActiveReports.Label
        Me.Line56 = New DataDynamics.ActiveReports.Line
        Me.Line57 = New DataDynamics.ActiveReports.Line
        Me.Line58 = New DataDynamics.ActiveReports.Line
        Me.Label254 = New DataDynamics.ActiveReports.Label
        Me.c_ii_i1 = New DataDynamics.ActiveReports.Label
        Me.c_i_idk = New DataDynamics.ActiveReports.Label
        Me.Label256 = New DataDynamics.ActiveReports.Label
        Me.Label255 = New DataDynamics.ActiveReports.Label
        Me.Label257 = New DataDynamics.ActiveReports.Label
        Me.Label258 = New DataDynamics.ActiveReports.Label
        Me.Label259 = New DataDynamics.ActiveReports.Label
        Me.Label260 = New DataDynamics.ActiveReports.Label
        Me.a_2_wwsaku = New DataDynamics.ActiveReports.Label
        Me.Label261 = New DataDynamics.ActiveReports.Label
        Me.a_2_l5 = New DataDynamics.ActiveReports.Label
        Me.Label263 = New DataDynamics.ActiveReports.Label
        Me.a_2_wssaku = New DataDynamics.ActiveReports.Label
        Me.Label265 = New DataDynamics.ActiveReports.Label
        Me.Label266 = New DataDynamics.ActiveReports.Label
        Me.Label267 = New DataDynamics.ActiveReports.Label
        Me.Label268 = New DataDynamics.ActiveReports.Label
        Me.b_2_wssaku = New DataDynamics.ActiveReports.Label
        Me.Label270 = New DataDynamics.ActiveReports.Label
        Me.b_2_faio = New DataDynamics.ActiveReports.Label
        Me.Label272 = New DataDynamics.ActiveReports.Label
        Me.b_2_twsaku = New DataDynamics.ActiveReports.Label
        Me.Label269 = New DataDynamics.ActiveReports.Label
        Me.Label271 = New DataDynamics.ActiveReports.Label
        Me.PageBreak4 = New DataDynamics.ActiveReports.PageBreak
        Me.Line12 = New DataDynamics.ActiveReports.Line
        Me.c_2_psaku = New DataDynamics.ActiveReports.Label
        Me.c_2_wssaku = New DataDynamics.ActiveReports.Label
        Me.Label276 = New DataDynamics.ActiveReports.Label
        Me.c_2_nsaku = New DataDynamics.ActiveReports.Label
        Me.Label273 = New DataDynamics.ActiveReports.Label
        Me.Line13 = New DataDynamics.ActiveReports.Line
        Me.Label275 = New DataDynamics.ActiveReports.Label
        Me.Label277 = New DataDynamics.ActiveReports.Label
        Me.Label278 = New DataDynamics.ActiveReports.Label
        Me.Label279 = New DataDynamics.ActiveReports.Label
        Me.Label280 = New DataDynamics.ActiveReports.Label
        Me.Line14 = New DataDynamics.ActiveReports.Line
        Me.Line22 = New DataDynamics.ActiveReports.Line
        Me.Line59 = New DataDynamics.ActiveReports.Line
        Me.Line60 = New DataDynamics.ActiveReports.Line
        Me.Line61 = New DataDynamics.ActiveReports.Line
        Me.Label281 = New DataDynamics.ActiveReports.Label
        Me.Label282 = New DataDynamics.ActiveReports.Label
        Me.Label283 = New DataDynamics.ActiveReports.Label
        Me.Label284 = New DataDynamics.ActiveReports.Label
        Me.Line62 = New DataDynamics.ActiveReports.Line
        Me.Line63 = New DataDynamics.ActiveReports.Line
        Me.Line64 = New DataDynamics.ActiveReports.Line
        Me.Line65 = New DataDynamics.ActiveReports.Line
        Me.Line66 = New DataDynamics.ActiveReports.Line
        Me.Label285 = New DataDynamics.ActiveReports.Label
        Me.Label286 = New DataDynamics.ActiveReports.Label
        Me.d_2_nsaku3 = New DataDynamics.ActiveReports.Label
        Me.d_2_nsaku1 = New DataDynamics.ActiveReports.Label
        Me.Label288 = New DataDynamics.ActiveReports.Label
        Me.d_2_nsaku2 = New DataDynamics.ActiveReports.Label
        Me.Label289 = New DataDynamics.ActiveReports.Label
        Me.Label287 = New DataDynamics.ActiveReports.Label
        Me.Label290 = New DataDynamics.ActiveReports.Label
        Me.Label291 = New DataDynamics.ActiveReports.Label
        Me.Label292 = New DataDynamics.ActiveReports.Label
        Me.e_2_s1 = New DataDynamics.ActiveReports.Label
        Me.Label293 = New DataDynamics.ActiveReports.Label
        Me.Label294 = New DataDynamics.ActiveReports.Label
        Me.Label295 = New DataDynamics.ActiveReports.Label
        Me.Line67 = New DataDynamics.ActiveReports.Line
        Me.Line72 = New DataDynamics.ActiveReports.Line
        Me.Line73 = New DataDynamics.ActiveReports.Line
        Me.Line74 = New DataDynamics.ActiveReports.Line
        Me.Line75 = New DataDynamics.ActiveReports.Line
        Me.Label296 = New DataDynamics.ActiveReports.Label
        Me.Label297 = New DataDynamics.ActiveReports.Label
        Me.Label298 = New DataDynamics.ActiveReports.Label
        Me.Label299 = New DataDynamics.ActiveReports.Label
        Me.Label300 = New DataDynamics.ActiveReports.Label
        Me.Label301 = New DataDynamics.ActiveReports.Label
        Me.Line68 = New DataDynamics.ActiveReports.Line
        Me.Line69 = New DataDynamics.ActiveReports.Line
        Me.Line70 = New DataDynamics.ActiveReports.Line
        Me.Line71 = New DataDynamics.ActiveReports.Line
        Me.Line76 = New DataDynamics.ActiveReports.Line
        Me.Label302 = New DataDynamics.ActiveReports.Label
        Me.f_2_ssaku1 = New DataDynamics.ActiveReports.Label
        Me.Label303 = New DataDynamics.ActiveReports.Label
        Me.f_2_arufa1 = New DataDynamics.ActiveReports.Label
        Me.Label305 = New DataDynamics.ActiveReports.Label
        Me.Label306 = New DataDynamics.ActiveReports.Label
        Me.f_2_ssaku2 = New DataDynamics.ActiveReports.Label
        Me.Label304 = New DataDynamics.ActiveReports.Label
        Me.Label307 = New DataDynamics.ActiveReports.Label
        Me.Label308 = New DataDynamics.ActiveReports.Label
        Me.Label309 = New DataDynamics.ActiveReports.Label
        Me.g_2_t1 = New DataDynamics.ActiveReports.Label
        Me.Label310 = New DataDynamics.ActiveReports.Label
        Me.Label311 = New DataDynamics.ActiveReports.Label
        Me.Label312 = New DataDynamics.ActiveReports.Label
        Me.Line77 = New DataDynamics.ActiveReports.Line
        Me.Label313 = New DataDynamics.ActiveReports.Label
        Me.Label314 = New DataDynamics.ActiveReports.Label
        Me.Label315 = New DataDynamics.ActiveReports.Label
        Me.Label316 = New DataDynamics.ActiveReports.Label
        Me.Label317 = New DataDynamics.ActiveReports.Label
        Me.Line78 = New DataDynamics.ActiveReports.Line
        Me.h_i_Bunshi = New DataDynamics.ActiveReports.Label
        Me.h_i_Bunbo = New DataDynamics.ActiveReports.Label
        Me.Label318 = New DataDynamics.ActiveReports.Label
        Me.Line79 = New DataDynamics.ActiveReports.Line
        Me.Label319 = New DataDynamics.ActiveReports.Label
        Me.Label320 = New DataDynamics.ActiveReports.Label
        Me.Label321 = New DataDynamics.ActiveReports.Label
        Me.Label322 = New DataDynamics.ActiveReports.Label
        Me.Label323 = New DataDynamics.ActiveReports.Label
        Me.Line80 = New DataDynamics.ActiveReports.Line
        Me.Label324 = New DataDynamics.ActiveReports.Label
        Me.Label325 = New DataDynamics.ActiveReports.Label
        Me.Label326 = New DataDynamics.ActiveReports.Label
        Me.Label327 = New DataDynamics.ActiveReports.Label
        Me.Label328 = New DataDynamics.ActiveReports.Label
        Me.Label329 = New DataDynamics.ActiveReports.Label
        Me.Label330 = New DataDynamics.ActiveReports.Label
        Me.Label331 = New DataDynamics.ActiveReports.Label
        Me.Label332 = New DataDynamics.ActiveReports.Label
        Me.Line81 = New DataDynamics.ActiveReports.Line
        Me.Line82 = New DataDynamics.ActiveReports.Line
        Me.Line83 = New DataDynamics.ActiveReports.Line
        Me.Line84 = New DataDynamics.ActiveReports.Line
        Me.Label333 = New DataDynamics.ActiveReports.Label
        Me.Line85 = New DataDynamics.ActiveReports.Line
        Me.Label334 = New DataDynamics.ActiveReports.Label
        Me.Label335 = New DataDynamics.ActiveReports.Label
        Me.Label336 = New DataDynamics.ActiveReports.Label
        Me.Label337 = New DataDynamics.ActiveReports.Label
        Me.Label338 = New DataDynamics.ActiveReports.Label
        Me.Line86 = New DataDynamics.ActiveReports.Line
        Me.Label339 = New DataDynamics.ActiveReports.Label
        Me.Label340 = New DataDynamics.ActiveReports.Label
        Me.Label343 = New DataDynamics.ActiveReports.Label
        Me.Label344 = New DataDynamics.ActiveReports.Label
        Me.Label345 = New DataDynamics.ActiveReports.Label
        Me.Label346 = New DataDynamics.ActiveReports.Label
        Me.h_i_dele = New DataDynamics.ActiveReports.Label
        Me.h_i_s2 = New DataDynamics.ActiveReports.Label
        Me.Label341 = New DataDynamics.ActiveReports.Label
        Me.Label342 = New DataDynamics.ActiveReports.Label
        Me.Label348 = New DataDynamics.ActiveReports.Label
        Me.h_i_arufa1 = New DataDynamics.ActiveReports.Label
        Me.Label350 = New DataDynamics.ActiveReports.Label
        Me.Label351 = New DataDynamics.ActiveReports.Label
        Me.h_i_ee = New DataDynamics.ActiveReports.Label
        Me.Label347 = New DataDynamics.ActiveReports.Label
        Me.Label349 = New DataDynamics.ActiveReports.Label
        Me.Line87 = New DataDynamics.ActiveReports.Line
        Me.Label352 = New DataDynamics.ActiveReports.Label
        Me.Label353 = New DataDynamics.ActiveReports.Label
        Me.Label354 = New DataDynamics.ActiveReports.Label
        Me.Label355 = New DataDynamics.ActiveReports.Label
        Me.Label356 = New DataDynamics.ActiveReports.Label
        Me.Line88 = New DataDynamics.ActiveReports.Line
        Me.ii_2_dl1 = New DataDynamics.ActiveReports.Label
        Me.ii_2_l3 = New DataDynamics.ActiveReports.Label
        Me.Label357 = New DataDynamics.ActiveReports.Label
        Me.ii_2_l6 = New DataDynamics.ActiveReports.Label
        Me.Line89 = New DataDynamics.ActiveReports.Line
        Me.Line90 = New DataDynamics.ActiveReports.Line
        Me.Line91 = New DataDynamics.ActiveReports.Line
        Me.Line92 = New DataDynamics.ActiveReports.Line
        Me.Label358 = New DataDynamics.ActiveReports.Label
        Me.Line94 = New DataDynamics.ActiveReports.Line
        Me.Label364 = New DataDynamics.ActiveReports.Label
        Me.Label365 = New DataDynamics.ActiveReports.Label
        Me.Label366 = New DataDynamics.ActiveReports.Label
        Me.Label367 = New DataDynamics.ActiveReports.Label
        Me.Label369 = New DataDynamics.ActiveReports.Label
        Me.Label370 = New DataDynamics.ActiveReports.Label
        Me.Label371 = New DataDynamics.ActiveReports.Label
        Me.Label372 = New DataDynamics.ActiveReports.Label
        Me.Line93 = New DataDynamics.ActiveReports.Line
        Me.Label359 = New DataDynamics.ActiveReports.Label
        Me.Line95 = New DataDynamics.ActiveReports.Line
        Me.Line96 = New DataDynamics.ActiveReports.Line
        Me.Line97 = New DataDynamics.ActiveReports.Line
        Me.Line98 = New DataDynamics.ActiveReports.Line
        Me.Label361 = New DataDynamics.ActiveReports.Label
        Me.Line99 = New DataDynamics.ActiveReports.Line
        Me.Label362 = New DataDynamics.ActiveReports.Label
        Me.Label363 = New DataDynamics.ActiveReports.Label
        Me.Label374 = New DataDynamics.ActiveReports.Label
        Me.Label375 = New DataDynamics.ActiveReports.Label
        Me.Label376 = New DataDynamics.ActiveReports.Label
        Me.ii_1_l61 = New DataDynamics.ActiveReports.Label
        Me.Line100 = New DataDynamics.ActiveReports.Line
        Me.ii_1_l62 = New DataDynamics.ActiveReports.Label
        Me.ii_2_s2 = New DataDynamics.ActiveReports.Label
        Me.Label368 = New DataDynamics.ActiveReports.Label
        Me.Label373 = New DataDynamics.ActiveReports.Label
        Me.Label379 = New DataDynamics.ActiveReports.Label
        Me.ii_2_arufa1 = New DataDynamics.ActiveReports.Label
        Me.Label381 = New DataDynamics.ActiveReports.Label
        Me.Label360 = New DataDynamics.ActiveReports.Label
        Me.ii_2_ED = New DataDynamics.ActiveReports.Label
        Me.Label377 = New DataDynamics.ActiveReports.Label
        Me.Line101 = New DataDynamics.ActiveReports.Line
        Me.Label378 = New DataDynamics.ActiveReports.Label
        Me.Label380 = New DataDynamics.ActiveReports.Label
        Me.Label382 = New DataDynamics.ActiveReports.Label
        Me.Label383 = New DataDynamics.ActiveReports.Label
        Me.Label384 = New DataDynamics.ActiveReports.Label
        Me.Label385 = New DataDynamics.ActiveReports.Label
        Me.Label386 = New DataDynamics.ActiveReports.Label
        Me.Line102 = New DataDynamics.ActiveReports.Line
        Me.Label387 = New DataDynamics.ActiveReports.Label
        Me.Label388 = New DataDynamics.ActiveReports.Label
        Me.Label389 = New DataDynamics.ActiveReports.Label
        Me.Label390 = New DataDynamics.ActiveReports.Label
        Me.Label391 = New DataDynamics.ActiveReports.Label
        Me.Label392 = New DataDynamics.ActiveReports.Label
        Me.iii_2_s2 = New DataDynamics.ActiveReports.Label
        Me.Label394 = New DataDynamics.ActiveReports.Label
        Me.Label395 = New DataDynamics.ActiveReports.Label
        Me.Label396 = New DataDynamics.ActiveReports.Label
        Me.iii_2_arufa1 = New DataDynamics.ActiveReports.Label
        Me.Label393 = New DataDynamics.ActiveReports.Label
        Me.iii_2_c1 = New DataDynamics.ActiveReports.Label
        Me.Label398 = New DataDynamics.ActiveReports.Label
        Me.iii_2_ET = New DataDynamics.ActiveReports.Label
        Me.d_2_zsaku = New DataDynamics.ActiveReports.Label
        Me.Label397 = New DataDynamics.ActiveReports.Label
        Me.f_2_ssaku3 = New DataDynamics.ActiveReports.Label
        Me.h_i_dele2 = New DataDynamics.ActiveReports.Label
        Me.Label400 = New DataDynamics.ActiveReports.Label
        Me.PageBreak5 = New DataDynamics.ActiveReports.PageBreak
        Me.Label399 = New DataDynamics.ActiveReports.Label
        Me.Label401 = New DataDynamics.ActiveReports.Label
        Me.iv_ε = New DataDynamics.ActiveReports.Label
        Me.Label402 = New DataDynamics.ActiveReports.Label
        Me.Label403 = New DataDynamics.ActiveReports.Label
        Me.Label404 = New DataDynamics.ActiveReports.Label
        Me.Label405 = New DataDynamics.ActiveReports.Label
        Me.i_s1 = New DataDynamics.ActiveReports.Label
        Me.Label407 = New DataDynamics.ActiveReports.Label
        Me.Label408 = New DataDynamics.ActiveReports.Label
        Me.Line103 = New DataDynamics.ActiveReports.Line
        Me.Line104 = New DataDynamics.ActiveReports.Line
        Me.Line105 = New DataDynamics.ActiveReports.Line
        Me.Line106 = New DataDynamics.ActiveReports.Line
        Me.Line107 = New DataDynamics.ActiveReports.Line
        Me.Line108 = New DataDynamics.ActiveReports.Line
        Me.Line113 = New DataDynamics.ActiveReports.Line
        Me.Line114 = New DataDynamics.ActiveReports.Line
        Me.Line115 = New DataDynamics.ActiveReports.Line
        Me.Label409 = New DataDynamics.ActiveReports.Label
        Me.Label410 = New DataDynamics.ActiveReports.Label
        Me.Label411 = New DataDynamics.ActiveReports.Label
        Me.Label412 = New DataDynamics.ActiveReports.Label
        Me.Label413 = New DataDynamics.ActiveReports.Label
        Me.Label414 = New DataDynamics.ActiveReports.Label
        Me.Line116 = New DataDynamics.ActiveReports.Line
        Me.Line117 = New DataDynamics.ActiveReports.Line
        Me.Line118 = New DataDynamics.ActiveReports.Line
        Me.Line119 = New DataDynamics.ActiveReports.Line
        Me.Label415 = New DataDynamics.ActiveReports.Label
        Me.φ1_hssaku1 = New DataDynamics.ActiveReports.Label
        Me.Label416 = New DataDynamics.ActiveReports.Label
        Me.φ1_arufa = New DataDynamics.ActiveReports.Label
        Me.Label417 = New DataDynamics.ActiveReports.Label
        Me.Label418 = New DataDynamics.ActiveReports.Label
        Me.Line120 = New DataDynamics.ActiveReports.Line
        Me.φ1_hssaku2 = New DataDynamics.ActiveReports.Label
        Me.Label419 = New DataDynamics.ActiveReports.Label
        Me.φ1_hmsaku = New DataDynamics.ActiveReports.Label
        Me.Label421 = New DataDynamics.ActiveReports.Label
        Me.Label422 = New DataDynamics.ActiveReports.Label
        Me.Label423 = New DataDynamics.ActiveReports.Label
        Me.Label424 = New DataDynamics.ActiveReports.Label
        Me.i_T1 = New DataDynamics.ActiveReports.Label
        Me.Label425 = New DataDynamics.ActiveReports.Label
        Me.Label426 = New DataDynamics.ActiveReports.Label
        Me.Line121 = New DataDynamics.ActiveReports.Line
        Me.sf_ta = New DataDynamics.ActiveReports.Label
        Me.sf_hsakutmax = New DataDynamics.ActiveReports.Label
        Me.Label427 = New DataDynamics.ActiveReports.Label
        Me.sf_sf2 = New DataDynamics.ActiveReports.Label
        Me.lblSyuAnzen = New DataDynamics.ActiveReports.Label
        Me.Label429 = New DataDynamics.ActiveReports.Label
        Me.Label430 = New DataDynamics.ActiveReports.Label
        Me.Label431 = New DataDynamics.ActiveReports.Label
        Me.Label432 = New DataDynamics.ActiveReports.Label
        Me.w_wschu = New DataDynamics.ActiveReports.Label
        Me.Label434 = New DataDynamics.ActiveReports.Label
        Me.Label435 = New DataDynamics.ActiveReports.Label
        Me.Label437 = New DataDynamics.ActiveReports.Label
        Me.Label436 = New DataDynamics.ActiveReports.Label
        Me.T0_twchu = New DataDynamics.ActiveReports.Label
        Me.Label438 = New DataDynamics.ActiveReports.Label
        Me.n_nchu = New DataDynamics.ActiveReports.Label
        Me.Label440 = New DataDynamics.ActiveReports.Label
        Me.Label441 = New DataDynamics.ActiveReports.Label
        Me.Line122 = New DataDynamics.ActiveReports.Line
        Me.Label442 = New DataDynamics.ActiveReports.Label
        Me.Label443 = New DataDynamics.ActiveReports.Label
        Me.Label444 = New DataDynamics.ActiveReports.Label
        Me.Label445 = New DataDynamics.ActiveReports.Label
        Me.Label446 = New DataDynamics.ActiveReports.Label
        Me.z1_zchu = New DataDynamics.ActiveReports.Label
        Me.Label447 = New DataDynamics.ActiveReports.Label
        Me.Label448 = New DataDynamics.ActiveReports.Label
        Me.Label449 = New DataDynamics.ActiveReports.Label
        Me.Label450 = New DataDynamics.ActiveReports.Label
        Me.s1_schu = New DataDynamics.ActiveReports.Label
        Me.Label451 = New DataDynamics.ActiveReports.Label
        Me.Label452 = New DataDynamics.ActiveReports.Label
        Me.Label453 = New DataDynamics.ActiveReports.Label
        Me.Line127 = New DataDynamics.ActiveReports.Line
        Me.Label454 = New DataDynamics.ActiveReports.Label
        Me.Label455 = New DataDynamics.ActiveReports.Label
        Me.Line128 = New DataDynamics.ActiveReports.Line
        Me.Line129 = New DataDynamics.ActiveReports.Line
        Me.Line130 = New DataDynamics.ActiveReports.Line
        Me.Line131 = New DataDynamics.ActiveReports.Line
        Me.Label456 = New DataDynamics.ActiveReports.Label
        Me.Label457 = New DataDynamics.ActiveReports.Label
        Me.Label458 = New DataDynamics.ActiveReports.Label
        Me.φ1_mchu = New DataDynamics.ActiveReports.Label
        Me.Label460 = New DataDynamics.ActiveReports.Label
        Me.Label461 = New DataDynamics.ActiveReports.Label
        Me.Label462 = New DataDynamics.ActiveReports.Label
        Me.Label463 = New DataDynamics.ActiveReports.Label
        Me.Label464 = New DataDynamics.ActiveReports.Label
        Me.t1_tchu = New DataDynamics.ActiveReports.Label
        Me.Label465 = New DataDynamics.ActiveReports.Label
        Me.Label466 = New DataDynamics.ActiveReports.Label
        Me.Label468 = New DataDynamics.ActiveReports.Label
        Me.Line132 = New DataDynamics.ActiveReports.Line
        Me.Label469 = New DataDynamics.ActiveReports.Label
        Me.Label470 = New DataDynamics.ActiveReports.Label
        Me.Label471 = New DataDynamics.ActiveReports.Label
        Me.H_e_delechu = New DataDynamics.ActiveReports.Label
        Me.Label472 = New DataDynamics.ActiveReports.Label
        Me.Line133 = New DataDynamics.ActiveReports.Line
        Me.Label473 = New DataDynamics.ActiveReports.Label
        Me.Label474 = New DataDynamics.ActiveReports.Label
        Me.Label475 = New DataDynamics.ActiveReports.Label
        Me.Label476 = New DataDynamics.ActiveReports.Label
        Me.Line134 = New DataDynamics.ActiveReports.Line
        Me.Line135 = New DataDynamics.ActiveReports.Line
        Me.Line136 = New DataDynamics.ActiveReports.Line
        Me.Line137 = New DataDynamics.ActiveReports.Line
        Me.Label477 = New DataDynamics.ActiveReports.Label
        Me.Label478 = New DataDynamics.ActiveReports.Label
        Me.Label479 = New DataDynamics.ActiveReports.Label
        Me.Line138 = New DataDynamics.ActiveReports.Line
        Me.Label480 = New DataDynamics.ActiveReports.Label
        Me.Label481 = New DataDynamics.ActiveReports.Label
        Me.Label482 = New DataDynamics.ActiveReports.Label
        Me.Label483 = New DataDynamics.ActiveReports.Label
        Me.Label484 = New DataDynamics.ActiveReports.Label
        Me.Label485 = New DataDynamics.ActiveReports.Label
        Me.Label486 = New DataDynamics.ActiveReports.Label
        Me.εe_eechu = New DataDynamics.ActiveReports.Label
        Me.PageBreak6 = New DataDynamics.ActiveReports.PageBreak
        Me.Label406 = New DataDynamics.ActiveReports.Label
        Me.Label420 = New DataDynamics.ActiveReports.Label
        Me.Label433 = New DataDynamics.ActiveReports.Label
        Me.Label459 = New DataDynamics.ActiveReports.Label
        Me.Line139 = New DataDynamics.ActiveReports.Line
        Me.Label488 = New DataDynamics.ActiveReports.Label
        Me.Label489 = New DataDynamics.ActiveReports.Label
        Me.Label490 = New DataDynamics.ActiveReports.Label
        Me.Label491 = New DataDynamics.ActiveReports.Label
        Me.Label492 = New DataDynamics.ActiveReports.Label
        Me.d_l6 = New DataDynamics.ActiveReports.Label
        Me.Line140 = New DataDynamics.ActiveReports.Line
        Me.Line141 = New DataDynamics.ActiveReports.Line
        Me.Line142 = New DataDynamics.ActiveReports.Line
        Me.Line143 = New DataDynamics.ActiveReports.Line
        Me.Label495 = New DataDynamics.ActiveReports.Label
        Me.Label496 = New DataDynamics.ActiveReports.Label
        Me.Line144 = New DataDynamics.ActiveReports.Line
        Me.Label497 = New DataDynamics.ActiveReports.Label
        Me.Label498 = New DataDynamics.ActiveReports.Label
        Me.Label499 = New DataDynamics.ActiveReports.Label
        Me.Label500 = New DataDynamics.ActiveReports.Label
        Me.Label501 = New DataDynamics.ActiveReports.Label
        Me.Label493 = New DataDynamics.ActiveReports.Label
        Me.Label494 = New DataDynamics.ActiveReports.Label
        Me.Line145 = New DataDynamics.ActiveReports.Line
        Me.Label502 = New DataDynamics.ActiveReports.Label
        Me.Label503 = New DataDynamics.ActiveReports.Label
        Me.εd_ED = New DataDynamics.ActiveReports.Label
        Me.Label505 = New DataDynamics.ActiveReports.Label
        Me.Label506 = New DataDynamics.ActiveReports.Label
        Me.Label507 = New DataDynamics.ActiveReports.Label
        Me.Line146 = New DataDynamics.ActiveReports.Line
        Me.Label508 = New DataDynamics.ActiveReports.Label
        Me.Label509 = New DataDynamics.ActiveReports.Label
        Me.Label510 = New DataDynamics.ActiveReports.Label
        Me.Label511 = New DataDynamics.ActiveReports.Label
        Me.Label512 = New DataDynamics.ActiveReports.Label
        Me.Label513 = New DataDynamics.ActiveReports.Label
        Me.Label514 = New DataDynamics.ActiveReports.Label
        Me.Label515 = New DataDynamics.ActiveReports.Label
        Me.Label516 = New DataDynamics.ActiveReports.Label
        Me.Label517 = New DataDynamics.ActiveReports.Label
        Me.εt_ET = New DataDynamics.ActiveReports.Label
        Me.εt_edchu = New DataDynamics.ActiveReports.Label
        Me.s_hschu = New DataDynamics.ActiveReports.Label
        Me.Label519 = New DataDynamics.ActiveReports.Label
        Me.Label520 = New DataDynamics.ActiveReports.Label
        Me.Label521 = New DataDynamics.ActiveReports.Label
        Me.Label522 = New DataDynamics.ActiveReports.Label
        Me.Label523 = New DataDynamics.ActiveReports.Label
        Me.Line147 = New DataDynamics.ActiveReports.Line
        Me.Line148 = New DataDynamics.ActiveReports.Line
        Me.Line149 = New DataDynamics.ActiveReports.Line
        Me.Line150 = New DataDynamics.ActiveReports.Line
        Me.Line151 = New DataDynamics.ActiveReports.Line
        Me.Label524 = New DataDynamics.ActiveReports.Label
        Me.Label525 = New DataDynamics.ActiveReports.Label
        Me.Label526 = New DataDynamics.ActiveReports.Label
        Me.Label527 = New DataDynamics.ActiveReports.Label
        Me.Label528 = New DataDynamics.ActiveReports.Label
        Me.Label529 = New DataDynamics.ActiveReports.Label
        Me.s_hmchu = New DataDynamics.ActiveReports.Label
        Me.Label530 = New DataDynamics.ActiveReports.Label
        Me.Label531 = New DataDynamics.ActiveReports.Label
        Me.Label532 = New DataDynamics.ActiveReports.Label
        Me.Label533 = New DataDynamics.ActiveReports.Label
        Me.T1_hchutmax = New DataDynamics.ActiveReports.Label
        Me.Label535 = New DataDynamics.ActiveReports.Label
        Me.Label504 = New DataDynamics.ActiveReports.Label
        Me.PageBreak7 = New DataDynamics.ActiveReports.PageBreak
        Me.Label518 = New DataDynamics.ActiveReports.Label
        Me.Label536 = New DataDynamics.ActiveReports.Label
        Me.Label164 = New DataDynamics.ActiveReports.Label
        Me.Label204 = New DataDynamics.ActiveReports.Label
        Me.Label207 = New DataDynamics.ActiveReports.Label
        Me.Label213 = New DataDynamics.ActiveReports.Label
        Me.Label223 = New DataDynamics.ActiveReports.Label
        Me.Label264 = New DataDynamics.ActiveReports.Label
        Me.Label274 = New DataDynamics.ActiveReports.Label
        Me.Label537 = New DataDynamics.ActiveReports.Label
        Me.Label538 = New DataDynamics.ActiveReports.Label
        Me.Label539 = New DataDynamics.ActiveReports.Label
        Me.Label540 = New DataDynamics.ActiveReports.Label
        Me.Label541 = New DataDynamics.ActiveReports.Label
        Me.Label542 = New DataDynamics.ActiveReports.Label
        Me.Label543 = New DataDynamics.ActiveReports.Label
        Me.Label544 = New DataDynamics.ActiveReports.Label
        Me.Label545 = New DataDynamics.ActiveReports.Label
        Me.Label546 = New DataDynamics.ActiveReports.Label
        Me.Label547 = New DataDynamics.ActiveReports.Label
        Me.Line152 = New DataDynamics.ActiveReports.Line
        Me.Line153 = New DataDynamics.ActiveReports.Line
        Me.Line154 = New DataDynamics.ActiveReports.Line
        Me.Line155 = New DataDynamics.ActiveReports.Line
        Me.Line156 = New DataDynamics.ActiveReports.Line
        Me.Label548 = New DataDynamics.ActiveReports.Label
        Me.Label549 = New DataDynamics.ActiveReports.Label
        Me.Label550 = New DataDynamics.ActiveReports.Label
        Me.Label551 = New DataDynamics.ActiveReports.Label
        Me.Label552 = New DataDynamics.ActiveReports.Label
        Me.Label553 = New DataDynamics.ActiveReports.Label
        Me.Line157 = New DataDynamics.ActiveReports.Line
        Me.Label554 = New DataDynamics.ActiveReports.Label
        Me.Label555 = New DataDynamics.ActiveReports.Label
        Me.n_w = New DataDynamics.ActiveReports.Label
        Me.Line158 = New DataDynamics.ActiveReports.Line
        Me.n_p = New DataDynamics.ActiveReports.Label
        Me.Label558 = New DataDynamics.ActiveReports.Label
        Me.n_n = New DataDynamics.ActiveReports.Label
        Me.SubReport1 = New DataDynamics.ActiveReports.SubReport
        Me.Label560 = New DataDynamics.ActiveReports.Label
        Me.kenNo = New DataDynamics.ActiveReports.Label
        Me.Label559 = New DataDynamics.ActiveReports.Label
        Me.Label561 = New DataDynamics.ActiveReports.Label
        Me.Label562 = New DataDynamics.ActiveReports.Label
        Me.Label563 = New DataDynamics.ActiveReports.Label
        Me.Label564 = New DataDynamics.ActiveReports.Label
        Me.Label565 = New DataDynamics.ActiveReports.Label
        Me.Label566 = New DataDynamics.ActiveReports.Label
        Me.Label567 = New DataDynamics.ActiveReports.Label
        Me.Label570 = New DataDynamics.ActiveReports.Label
        Me.Label571 = New DataDynamics.ActiveReports.Label
        Me.Label572 = New DataDynamics.ActiveReports.Label
        Me.Label574 = New DataDynamics.ActiveReports.Label
        Me.Label575 = New DataDynamics.ActiveReports.Label
        Me.Label576 = New DataDynamics.ActiveReports.Label
        Me.Label577 = New DataDynamics.ActiveReports.Label
        Me.Label578 = New DataDynamics.ActiveReports.Label
        Me.Label582 = New DataDynamics.ActiveReports.Label
        Me.Label583 = New DataDynamics.ActiveReports.Label
        Me.Line2 = New DataDynamics.ActiveReports.Line
        Me.Line3 = New DataDynamics.ActiveReports.Line
        Me.Line4 = New DataDynamics.ActiveReports.Line
        Me.Line5 = New DataDynamics.ActiveReports.Line
        Me.Line6 = New DataDynamics.ActiveReports.Line
        Me.Label580 = New DataDynamics.ActiveReports.Label
        Me.Label584 = New DataDynamics.ActiveReports.Label
        Me.Label585 = New DataDynamics.ActiveReports.Label
        Me.SubReport2 = New DataDynamics.ActiveReports.SubReport
        Me.PageBreak8 = New DataDynamics.ActiveReports.PageBreak
        Me.PageBreak9 = New DataDynamics.ActiveReports.PageBreak
        Me.Label586 = New DataDynamics.ActiveReports.Label
        Me.Label587 = New DataDynamics.ActiveReports.Label
        Me.Label588 = New DataDynamics.ActiveReports.Label
        Me.Label589 = New DataDynamics.ActiveReports.Label
        Me.Label590 = New DataDynamics.ActiveReports.Label
        Me.Label591 = New DataDynamics.ActiveReports.Label
        Me.Label592 = New DataDynamics.ActiveReports.Label
        Me.Label593 = New DataDynamics.ActiveReports.Label
        Me.Label594 = New DataDynamics.ActiveReports.Label
        Me.Label595 = New DataDynamics.ActiveReports.Label
        Me.Line7 = New DataDynamics.ActiveReports.Line
        Me.Label596 = New DataDynamics.ActiveReports.Label
        Me.Label597 = New DataDynamics.ActiveReports.Label
        Me.Label598 = New DataDynamics.ActiveReports.Label
        Me.Line8 = New DataDynamics.ActiveReports.Line
        Me.c_n_p = New DataDynamics.ActiveReports.Label
        Me.c_n_w = New DataDynamics.ActiveReports.Label
        Me.Label601 = New DataDynamics.ActiveReports.Label
        Me.Label602 = New DataDynamics.ActiveReports.Label
        Me.Label603 = New DataDynamics.ActiveReports.Label
        Me.Label604 = New DataDynamics.ActiveReports.Label
        Me.Label605 = New DataDynamics.ActiveReports.Label
        Me.Label606 = New DataDynamics.ActiveReports.Label
        Me.Label607 = New DataDynamics.ActiveReports.Label
        Me.Label608 = New DataDynamics.ActiveReports.Label
        Me.Label609 = New DataDynamics.ActiveReports.Label
        Me.Label610 = New DataDynamics.ActiveReports.Label
        Me.Label611 = New DataDynamics.ActiveReports.Label
        Me.Label612 = New DataDynamics.ActiveReports.Label
        Me.Line9 = New DataDynamics.ActiveReports.Line
        Me.Label613 = New DataDynamics.ActiveReports.Label
        Me.Label614 = New DataDynamics.ActiveReports.Label
        Me.Label615 = New DataDynamics.ActiveReports.Label
        Me.Label616 = New DataDynamics.ActiveReports.Label
        Me.Label617 = New DataDynamics.ActiveReports.Label
        Me.Line10 = New DataDynamics.ActiveReports.Line
        Me.Label618 = New DataDynamics.ActiveReports.Label
        Me.Label619 = New DataDynamics.ActiveReports.Label
        Me.Label620 = New DataDynamics.ActiveReports.Label
        Me.Label621 = New DataDynamics.ActiveReports.Label
        Me.Label622 = New DataDynamics.ActiveReports.Label
        Me.Label623 = New DataDynamics.ActiveReports.Label
        Me.Label624 = New DataDynamics.ActiveReports.Label
        Me.w_wwsaku = New DataDynamics.ActiveReports.Label
        Me.Label626 = New DataDynamics.ActiveReports.Label
        Me.w_l5 = New DataDynamics.ActiveReports.Label
        Me.Label625 = New DataDynamics.ActiveReports.Label
        Me.w_wssaku = New DataDynamics.ActiveReports.Label
        Me.wc_w = New DataDynamics.ActiveReports.Label
        Me.Label629 = New DataDynamics.ActiveReports.Label
        Me.wc_w23n = New DataDynamics.ActiveReports.Label
        Me.Label634 = New DataDynamics.ActiveReports.Label
        Me.c_n_n = New DataDynamics.ActiveReports.Label
        Me.Label599 = New DataDynamics.ActiveReports.Label
        Me.tanθ_arufa1 = New DataDynamics.ActiveReports.Label
        Me.Label600 = New DataDynamics.ActiveReports.Label
        Me.tanθ_s2 = New DataDynamics.ActiveReports.Label
        Me.Label636 = New DataDynamics.ActiveReports.Label
        Me.tanθ_nsaku = New DataDynamics.ActiveReports.Label
        Me.Label637 = New DataDynamics.ActiveReports.Label
        Me.tanθ_otans = New DataDynamics.ActiveReports.Label
        Me.θ_osita = New DataDynamics.ActiveReports.Label
        Me.Line159 = New DataDynamics.ActiveReports.Line
        Me.Label635 = New DataDynamics.ActiveReports.Label
        Me.Pt_p1n = New DataDynamics.ActiveReports.Label
        Me.Label638 = New DataDynamics.ActiveReports.Label
        Me.Pt_p8n = New DataDynamics.ActiveReports.Label
        Me.Label639 = New DataDynamics.ActiveReports.Label
        Me.Pt_p9n = New DataDynamics.ActiveReports.Label
        Me.Label640 = New DataDynamics.ActiveReports.Label
        Me.Pt_w23n = New DataDynamics.ActiveReports.Label
        Me.Label641 = New DataDynamics.ActiveReports.Label
        Me.Pt_l5 = New DataDynamics.ActiveReports.Label
        Me.Label643 = New DataDynamics.ActiveReports.Label
        Me.Pt_opt = New DataDynamics.ActiveReports.Label
        Me.Label644 = New DataDynamics.ActiveReports.Label
        Me.Tp_opt = New DataDynamics.ActiveReports.Label
        Me.Tp_osita = New DataDynamics.ActiveReports.Label
        Me.Label647 = New DataDynamics.ActiveReports.Label
        Me.Label649 = New DataDynamics.ActiveReports.Label
        Me.Tp_Tp = New DataDynamics.ActiveReports.Label
        Me.Tu_Tu = New DataDynamics.ActiveReports.Label
        Me.ft_ft = New DataDynamics.ActiveReports.Label
        Me.Tq_w1 = New DataDynamics.ActiveReports.Label
        Me.Label650 = New DataDynamics.ActiveReports.Label
        Me.Tq_l3 = New DataDynamics.ActiveReports.Label
        Me.Label653 = New DataDynamics.ActiveReports.Label
        Me.Label654 = New DataDynamics.ActiveReports.Label
        Me.Tq_oft = New DataDynamics.ActiveReports.Label
        Me.Label646 = New DataDynamics.ActiveReports.Label
        Me.Tq_otq = New DataDynamics.ActiveReports.Label
        Me.Th_w1 = New DataDynamics.ActiveReports.Label
        Me.Label656 = New DataDynamics.ActiveReports.Label
        Me.Th_ht = New DataDynamics.ActiveReports.Label
        Me.Label655 = New DataDynamics.ActiveReports.Label
        Me.Th_oht = New DataDynamics.ActiveReports.Label
        Me.Tt_Tt = New DataDynamics.ActiveReports.Label
        Me.PageBreak10 = New DataDynamics.ActiveReports.PageBreak
        Me.Label658 = New DataDynamics.ActiveReports.Label
        Me.Label659 = New DataDynamics.ActiveReports.Label
        Me.Line160 = New DataDynamics.ActiveReports.Line
        Me.Label660 = New DataDynamics.ActiveReports.Label
        Me.Label661 = New DataDynamics.ActiveReports.Label
        Me.Label662 = New DataDynamics.ActiveReports.Label
        Me.Line161 = New DataDynamics.ActiveReports.Line
        Me.T_Bunshi = New DataDynamics.ActiveReports.Label
        Me.T_Bunbo = New DataDynamics.ActiveReports.Label
        Me.Label665 = New DataDynamics.ActiveReports.Label
        Me.T_T = New DataDynamics.ActiveReports.Label
        Me.Line162 = New DataDynamics.ActiveReports.Line
        Me.Line163 = New DataDynamics.ActiveReports.Line
        Me.Line164 = New DataDynamics.ActiveReports.Line
        Me.Label663 = New DataDynamics.ActiveReports.Label
        Me.Label664 = New DataDynamics.ActiveReports.Label
        Me.Label666 = New DataDynamics.ActiveReports.Label
        Me.Label667 = New DataDynamics.ActiveReports.Label
        Me.Label668 = New DataDynamics.ActiveReports.Label
        Me.Label669 = New DataDynamics.ActiveReports.Label
        Me.Label670 = New DataDynamics.ActiveReports.Label
        Me.Label671 = New DataDynamics.ActiveReports.Label
        Me.Label672 = New DataDynamics.ActiveReports.Label
        Me.Line165 = New DataDynamics.ActiveReports.Line
        Me.SF_TA3 = New DataDynamics.ActiveReports.Label
        Me.SF_TNMAX = New DataDynamics.ActiveReports.Label
        Me.Label673 = New DataDynamics.ActiveReports.Label
        Me.SF6 = New DataDynamics.ActiveReports.Label
        Me.lblNiAnzen = New DataDynamics.ActiveReports.Label
        Me.Label675 = New DataDynamics.ActiveReports.Label
        Me.Label676 = New DataDynamics.ActiveReports.Label
        Me.Line166 = New DataDynamics.ActiveReports.Line
        Me.Label677 = New DataDynamics.ActiveReports.Label
        Me.Label678 = New DataDynamics.ActiveReports.Label
        Me.Label679 = New DataDynamics.ActiveReports.Label
        Me.Line167 = New DataDynamics.ActiveReports.Line
        Me.Td_TNMAX = New DataDynamics.ActiveReports.Label
        Me.Td_GEN = New DataDynamics.ActiveReports.Label
        Me.Label682 = New DataDynamics.ActiveReports.Label
        Me.Td_METD = New DataDynamics.ActiveReports.Label
        Me.Label684 = New DataDynamics.ActiveReports.Label
        Me.Label685 = New DataDynamics.ActiveReports.Label
        Me.Label686 = New DataDynamics.ActiveReports.Label
        Me.Tb_Tb = New DataDynamics.ActiveReports.Label
        Me.Label688 = New DataDynamics.ActiveReports.Label
        Me.Label689 = New DataDynamics.ActiveReports.Label
        Me.Label690 = New DataDynamics.ActiveReports.Label
        Me.Label691 = New DataDynamics.ActiveReports.Label
        Me.Line168 = New DataDynamics.ActiveReports.Line
        Me.SF_TA2 = New DataDynamics.ActiveReports.Label
        Me.SF_THMAX = New DataDynamics.ActiveReports.Label
        Me.Label694 = New DataDynamics.ActiveReports.Label
        Me.SF5 = New DataDynamics.ActiveReports.Label
        Me.lblMakiAnzen = New DataDynamics.ActiveReports.Label
        Me.Label692 = New DataDynamics.ActiveReports.Label
        Me.Coment_7 = New DataDynamics.ActiveReports.Label
        Me.ttlblShiki = New DataDynamics.ActiveReports.Label
        Me.Label698 = New DataDynamics.ActiveReports.Label
        Me.Line169 = New DataDynamics.ActiveReports.Line
        Me.SF_TA1 = New DataDynamics.ActiveReports.Label
        Me.SF_TSMAX1 = New DataDynamics.ActiveReports.Label
        Me.Label701 = New DataDynamics.ActiveReports.Label
        Me.SF4 = New DataDynamics.ActiveReports.Label
        Me.lblOuAnzen = New DataDynamics.ActiveReports.Label
        Me.Label693 = New DataDynamics.ActiveReports.Label
        Me.Label695 = New DataDynamics.ActiveReports.Label
        Me.Line170 = New DataDynamics.ActiveReports.Line
        Me.Label699 = New DataDynamics.ActiveReports.Label
        Me.Label700 = New DataDynamics.ActiveReports.Label
        Me.Label702 = New DataDynamics.ActiveReports.Label
        Me.Line171 = New DataDynamics.ActiveReports.Line
        Me.Ps_Bunshi = New DataDynamics.ActiveReports.Label
        Me.Ps_Bunbo = New DataDynamics.ActiveReports.Label
        Me.Label706 = New DataDynamics.ActiveReports.Label
        Me.Ps_Ps = New DataDynamics.ActiveReports.Label
        Me.Line172 = New DataDynamics.ActiveReports.Line
        Me.Line173 = New DataDynamics.ActiveReports.Line
        Me.Line174 = New DataDynamics.ActiveReports.Line
        Me.Label708 = New DataDynamics.ActiveReports.Label
        Me.Label709 = New DataDynamics.ActiveReports.Label
        Me.Label710 = New DataDynamics.ActiveReports.Label
        Me.Label711 = New DataDynamics.ActiveReports.Label
        Me.Label712 = New DataDynamics.ActiveReports.Label
        Me.ttlblShiki2 = New DataDynamics.ActiveReports.Label
        Me.Label680 = New DataDynamics.ActiveReports.Label
        Me.Label681 = New DataDynamics.ActiveReports.Label
        Me.W_W2 = New DataDynamics.ActiveReports.Label
        Me.Label683 = New DataDynamics.ActiveReports.Label
        Me.C_W_L5 = New DataDynamics.ActiveReports.Label
        Me.Label704 = New DataDynamics.ActiveReports.Label
        Me.Label705 = New DataDynamics.ActiveReports.Label
        Me.Line176 = New DataDynamics.ActiveReports.Line
        Me.Label707 = New DataDynamics.ActiveReports.Label
        Me.Label713 = New DataDynamics.ActiveReports.Label
        Me.Label714 = New DataDynamics.ActiveReports.Label
        Me.Line177 = New DataDynamics.ActiveReports.Line
        Me.n_PCHU = New DataDynamics.ActiveReports.Label
        Me.n_WSCHU = New DataDynamics.ActiveReports.Label
        Me.Label716 = New DataDynamics.ActiveReports.Label
        Me.Label715 = New DataDynamics.ActiveReports.Label
        Me.Label718 = New DataDynamics.ActiveReports.Label
        Me.Line178 = New DataDynamics.ActiveReports.Line
        Me.Line179 = New DataDynamics.ActiveReports.Line
        Me.Line180 = New DataDynamics.ActiveReports.Line
        Me.Line181 = New DataDynamics.ActiveReports.Line
        Me.Line182 = New DataDynamics.ActiveReports.Line
        Me.Label439 = New DataDynamics.ActiveReports.Label
        Me.Z1_NCHU3 = New DataDynamics.ActiveReports.Label
        Me.Z1_NCHU1 = New DataDynamics.ActiveReports.Label
        Me.Label717 = New DataDynamics.ActiveReports.Label
        Me.Z1_NCHU2 = New DataDynamics.ActiveReports.Label
        Me.Line183 = New DataDynamics.ActiveReports.Line
        Me.φ_8S1 = New DataDynamics.ActiveReports.Label
        Me.Line184 = New DataDynamics.ActiveReports.Line
        Me.Line185 = New DataDynamics.ActiveReports.Line
        Me.Line186 = New DataDynamics.ActiveReports.Line
        Me.Line187 = New DataDynamics.ActiveReports.Line
        Me.Label721 = New DataDynamics.ActiveReports.Label
        Me.Label722 = New DataDynamics.ActiveReports.Label
        Me.Label723 = New DataDynamics.ActiveReports.Label
        Me.φ_SCHU = New DataDynamics.ActiveReports.Label
        Me.Label720 = New DataDynamics.ActiveReports.Label
        Me.φ_ARUFA = New DataDynamics.ActiveReports.Label
        Me.Label725 = New DataDynamics.ActiveReports.Label
        Me.Line188 = New DataDynamics.ActiveReports.Line
        Me.d_Bunshi = New DataDynamics.ActiveReports.Label
        Me.d_Bunbo = New DataDynamics.ActiveReports.Label
        Me.Label726 = New DataDynamics.ActiveReports.Label
        Me.Label719 = New DataDynamics.ActiveReports.Label
        Me.Line189 = New DataDynamics.ActiveReports.Line
        Me.Label724 = New DataDynamics.ActiveReports.Label
        Me.Label727 = New DataDynamics.ActiveReports.Label
        Me.Label728 = New DataDynamics.ActiveReports.Label
        Me.Label729 = New DataDynamics.ActiveReports.Label
        Me.Line190 = New DataDynamics.ActiveReports.Line
        Me.Line191 = New DataDynamics.ActiveReports.Line
        Me.Line192 = New DataDynamics.ActiveReports.Line
        Me.Line193 = New DataDynamics.ActiveReports.Line
        Me.Label730 = New DataDynamics.ActiveReports.Label
        Me.Label731 = New DataDynamics.ActiveReports.Label
        Me.Label732 = New DataDynamics.ActiveReports.Label
        Me.Line194 = New DataDynamics.ActiveReports.Line
        Me.Label733 = New DataDynamics.ActiveReports.Label
        Me.Label734 = New DataDynamics.ActiveReports.Label
        Me.Label735 = New DataDynamics.ActiveReports.Label
        Me.Label736 = New DataDynamics.ActiveReports.Label
        Me.Label737 = New DataDynamics.ActiveReports.Label
        Me.e_DELECHU = New DataDynamics.ActiveReports.Label
        Me.Label739 = New DataDynamics.ActiveReports.Label
        Me.Label740 = New DataDynamics.ActiveReports.Label
        Me.e_S = New DataDynamics.ActiveReports.Label
        Me.Label741 = New DataDynamics.ActiveReports.Label
        Me.e_arufa1 = New DataDynamics.ActiveReports.Label
        Me.Label743 = New DataDynamics.ActiveReports.Label
        Me.Label487 = New DataDynamics.ActiveReports.Label
        Me.DD_LL0 = New DataDynamics.ActiveReports.Label
        Me.Line195 = New DataDynamics.ActiveReports.Line
        Me.DD_L0 = New DataDynamics.ActiveReports.Label
        Me.Label744 = New DataDynamics.ActiveReports.Label
        Me.Line196 = New DataDynamics.ActiveReports.Line
        Me.Line197 = New DataDynamics.ActiveReports.Line
        Me.Line198 = New DataDynamics.ActiveReports.Line
        Me.Line199 = New DataDynamics.ActiveReports.Line
        Me.Label738 = New DataDynamics.ActiveReports.Label
        Me.Line200 = New DataDynamics.ActiveReports.Line
        Me.Label742 = New DataDynamics.ActiveReports.Label
        Me.Label745 = New DataDynamics.ActiveReports.Label
        Me.Label746 = New DataDynamics.ActiveReports.Label
        Me.Label747 = New DataDynamics.ActiveReports.Label
        Me.Label748 = New DataDynamics.ActiveReports.Label
        Me.ED_L6 = New DataDynamics.ActiveReports.Label
        Me.Line201 = New DataDynamics.ActiveReports.Line
        Me.ED_Bunbo = New DataDynamics.ActiveReports.Label
        Me.ED_S = New DataDynamics.ActiveReports.Label
        Me.Label752 = New DataDynamics.ActiveReports.Label
        Me.Label753 = New DataDynamics.ActiveReports.Label
        Me.Label754 = New DataDynamics.ActiveReports.Label
        Me.ED_α = New DataDynamics.ActiveReports.Label
        Me.Label756 = New DataDynamics.ActiveReports.Label
        Me.Label749 = New DataDynamics.ActiveReports.Label
        Me.Line202 = New DataDynamics.ActiveReports.Line
        Me.Label750 = New DataDynamics.ActiveReports.Label
        Me.Label751 = New DataDynamics.ActiveReports.Label
        Me.Label755 = New DataDynamics.ActiveReports.Label
        Me.Label757 = New DataDynamics.ActiveReports.Label
        Me.Label758 = New DataDynamics.ActiveReports.Label
        Me.Label759 = New DataDynamics.ActiveReports.Label
        Me.ET_S = New DataDynamics.ActiveReports.Label
        Me.Label761 = New DataDynamics.ActiveReports.Label
        Me.Label762 = New DataDynamics.ActiveReports.Label
        Me.ET_ARUFA = New DataDynamics.ActiveReports.Label
        Me.Label764 = New DataDynamics.ActiveReports.Label
        Me.ET_C1 = New DataDynamics.ActiveReports.Label
        Me.Label766 = New DataDynamics.ActiveReports.Label
        Me.Line203 = New DataDynamics.ActiveReports.Line
        Me.φ1_Bunbo = New DataDynamics.ActiveReports.Label
        Me.Line204 = New DataDynamics.ActiveReports.Line
        Me.Line205 = New DataDynamics.ActiveReports.Line
        Me.Line206 = New DataDynamics.ActiveReports.Line
        Me.Line207 = New DataDynamics.ActiveReports.Line
        Me.Label763 = New DataDynamics.ActiveReports.Label
        Me.Label765 = New DataDynamics.ActiveReports.Label
        Me.Label767 = New DataDynamics.ActiveReports.Label
        Me.φ_HSCHU = New DataDynamics.ActiveReports.Label
        Me.Label769 = New DataDynamics.ActiveReports.Label
        Me.φ_arufa1 = New DataDynamics.ActiveReports.Label
        Me.Label771 = New DataDynamics.ActiveReports.Label
        Me.Label760 = New DataDynamics.ActiveReports.Label
        Me.Line208 = New DataDynamics.ActiveReports.Line
        Me.Line209 = New DataDynamics.ActiveReports.Line
        Me.Line210 = New DataDynamics.ActiveReports.Line
        Me.Line211 = New DataDynamics.ActiveReports.Line
        Me.P_I = New DataDynamics.ActiveReports.Label
        Me.Label770 = New DataDynamics.ActiveReports.Label
        Me.Label772 = New DataDynamics.ActiveReports.Label
        Me.Label773 = New DataDynamics.ActiveReports.Label
        Me.Label774 = New DataDynamics.ActiveReports.Label
        Me.Label775 = New DataDynamics.ActiveReports.Label
        Me.Label777 = New DataDynamics.ActiveReports.Label
        Me.Label778 = New DataDynamics.ActiveReports.Label
        Me.Label779 = New DataDynamics.ActiveReports.Label
        Me.P_Po = New DataDynamics.ActiveReports.Label
        Me.Label781 = New DataDynamics.ActiveReports.Label
        Me.P_Pr = New DataDynamics.ActiveReports.Label
        Me.Label783 = New DataDynamics.ActiveReports.Label
        Me.Label784 = New DataDynamics.ActiveReports.Label
        Me.Label785 = New DataDynamics.ActiveReports.Label
        Me.Label786 = New DataDynamics.ActiveReports.Label
        Me.P_Pc = New DataDynamics.ActiveReports.Label
        Me.Label788 = New DataDynamics.ActiveReports.Label
        Me.P_Wc = New DataDynamics.ActiveReports.Label
        Me.Label790 = New DataDynamics.ActiveReports.Label
        Me.P_Lk1 = New DataDynamics.ActiveReports.Label
        Me.Line212 = New DataDynamics.ActiveReports.Line
        Me.P_Wp = New DataDynamics.ActiveReports.Label
        Me.Label792 = New DataDynamics.ActiveReports.Label
        Me.P_Ap = New DataDynamics.ActiveReports.Label
        Me.Label794 = New DataDynamics.ActiveReports.Label
        Me.P_Ar = New DataDynamics.ActiveReports.Label
        Me.Label796 = New DataDynamics.ActiveReports.Label
        Me.P_Wh = New DataDynamics.ActiveReports.Label
        Me.Label798 = New DataDynamics.ActiveReports.Label
        Me.P_Ah = New DataDynamics.ActiveReports.Label
        Me.Label800 = New DataDynamics.ActiveReports.Label
        Me.P_Ww = New DataDynamics.ActiveReports.Label
        Me.Label802 = New DataDynamics.ActiveReports.Label
        Me.P_lk2 = New DataDynamics.ActiveReports.Label
        Me.Label789 = New DataDynamics.ActiveReports.Label
        Me.Label791 = New DataDynamics.ActiveReports.Label
        Me.Line213 = New DataDynamics.ActiveReports.Line
        Me.Label793 = New DataDynamics.ActiveReports.Label
        Me.I_uv = New DataDynamics.ActiveReports.Label
        Me.Label797 = New DataDynamics.ActiveReports.Label
        Me.Line214 = New DataDynamics.ActiveReports.Line
        Me.Label799 = New DataDynamics.ActiveReports.Label
        Me.Line123 = New DataDynamics.ActiveReports.Line
        Me.Line124 = New DataDynamics.ActiveReports.Line
        Me.Line125 = New DataDynamics.ActiveReports.Line
        Me.Line126 = New DataDynamics.ActiveReports.Line
        Me.W_WIN = New DataDynamics.ActiveReports.Label
        Me.W_kei = New DataDynamics.ActiveReports.Label
        Me.Label804 = New DataDynamics.ActiveReports.Label
        Me.Label806 = New DataDynamics.ActiveReports.Label
        Me.Label810 = New DataDynamics.ActiveReports.Label
        Me.Label811 = New DataDynamics.ActiveReports.Label
        Me.Label795 = New DataDynamics.ActiveReports.Label
        Me.Label142 = New DataDynamics.ActiveReports.Label
        Me.Label153 = New DataDynamics.ActiveReports.Label
        Me.Label809 = New DataDynamics.ActiveReports.Label
        Me.Line49 = New DataDynamics.ActiveReports.Line
        Me.Line50 = New DataDynamics.ActiveReports.Line
        Me.Line51 = New DataDynamics.ActiveReports.Line
        Me.Label201 = New DataDynamics.ActiveReports.Label
        Me.c_i_p1n = New DataDynamics.ActiveReports.Label
        Me.Label205 = New DataDynamics.ActiveReports.Label
        Me.c_i_p9n = New DataDynamics.ActiveReports.Label
        Me.Label208 = New DataDynamics.ActiveReports.Label
        Me.Label209 = New DataDynamics.ActiveReports.Label
        Me.Label210 = New DataDynamics.ActiveReports.Label
        Me.c_i_p8n = New DataDynamics.ActiveReports.Label
        Me.Label212 = New DataDynamics.ActiveReports.Label
        Me.Label214 = New DataDynamics.ActiveReports.Label
        Me.c_i_w23n = New DataDynamics.ActiveReports.Label
        Me.Label220 = New DataDynamics.ActiveReports.Label
        Me.Label221 = New DataDynamics.ActiveReports.Label
        Me.c_i_Lk1 = New DataDynamics.ActiveReports.Label
        Me.Label224 = New DataDynamics.ActiveReports.Label
        Me.Label225 = New DataDynamics.ActiveReports.Label
        Me.Label226 = New DataDynamics.ActiveReports.Label
        Me.Label227 = New DataDynamics.ActiveReports.Label
        Me.c_i_wp1n = New DataDynamics.ActiveReports.Label
        Me.Label229 = New DataDynamics.ActiveReports.Label
        Me.Label230 = New DataDynamics.ActiveReports.Label
        Me.Label231 = New DataDynamics.ActiveReports.Label
        Me.Label232 = New DataDynamics.ActiveReports.Label
        Me.c_i_Ar = New DataDynamics.ActiveReports.Label
        Me.Label233 = New DataDynamics.ActiveReports.Label
        Me.Label234 = New DataDynamics.ActiveReports.Label
        Me.Label235 = New DataDynamics.ActiveReports.Label
        Me.Label236 = New DataDynamics.ActiveReports.Label
        Me.Label237 = New DataDynamics.ActiveReports.Label
        Me.Label238 = New DataDynamics.ActiveReports.Label
        Me.Label240 = New DataDynamics.ActiveReports.Label
        Me.Label241 = New DataDynamics.ActiveReports.Label
        Me.c_i_AH = New DataDynamics.ActiveReports.Label
        Me.Label242 = New DataDynamics.ActiveReports.Label
        Me.Label243 = New DataDynamics.ActiveReports.Label
        Me.Label244 = New DataDynamics.ActiveReports.Label
        Me.Label245 = New DataDynamics.ActiveReports.Label
        Me.c_i_D23N = New DataDynamics.ActiveReports.Label
        Me.Label247 = New DataDynamics.ActiveReports.Label
        Me.Label801 = New DataDynamics.ActiveReports.Label
        Me.Line215 = New DataDynamics.ActiveReports.Line
        Me.Label812 = New DataDynamics.ActiveReports.Label
        Me.Label803 = New DataDynamics.ActiveReports.Label
        Me.Wc_wo = New DataDynamics.ActiveReports.Label
        Me.Label820 = New DataDynamics.ActiveReports.Label
        Me.Wc_wm = New DataDynamics.ActiveReports.Label
        Me.Label822 = New DataDynamics.ActiveReports.Label
        Me.Lk_l = New DataDynamics.ActiveReports.Label
        Me.Line216 = New DataDynamics.ActiveReports.Line
        Me.Label823 = New DataDynamics.ActiveReports.Label
        Me.Label824 = New DataDynamics.ActiveReports.Label
        Me.Ap_po = New DataDynamics.ActiveReports.Label
        Me.Label825 = New DataDynamics.ActiveReports.Label
        Me.Label821 = New DataDynamics.ActiveReports.Label
        Me.ww_do = New DataDynamics.ActiveReports.Label
        Me.Label827 = New DataDynamics.ActiveReports.Label
        Me.ww_dm = New DataDynamics.ActiveReports.Label
        Me.Label829 = New DataDynamics.ActiveReports.Label
        Me.Label123 = New DataDynamics.ActiveReports.Label
        Me.W_Pw = New DataDynamics.ActiveReports.Label
        Me.Label125 = New DataDynamics.ActiveReports.Label
        Me.w2_Pw = New DataDynamics.ActiveReports.Label
        Me.Label130 = New DataDynamics.ActiveReports.Label
        Me.ww_pw1 = New DataDynamics.ActiveReports.Label
        Me.Label131 = New DataDynamics.ActiveReports.Label
        Me.ww_pw2 = New DataDynamics.ActiveReports.Label
        Me.Label124 = New DataDynamics.ActiveReports.Label
        Me.Label146 = New DataDynamics.ActiveReports.Label
        Me.Label154 = New DataDynamics.ActiveReports.Label
        Me.PageFooter = New DataDynamics.ActiveReports.PageFooter
        Me.txtPageNo = New DataDynamics.ActiveReports.TextBox
        Me.TextBox134 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox136 = New DataDynamics.ActiveReports.TextBox
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.Picture1, Me.rptDateTime})
        Me.PageHeader.Name = "PageHeader"
        '
        'GroupHeader1
        '
        Me.GroupHeader1.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.Label1, Me.sakudoumei, Me.lblTyuusyaku, Me.Label3, Me.Label4, Me.Label5, Me.Label7, Me.Label8, Me.Label9,
            Me.SyuWire, Me.Label10, Me.Label11, Me.Label12, Me.Label6, Me.Label13, Me.Label14, Me.OuWire, Me.Label16,
            Me.Label17, Me.Label18, Me.Label19, Me.Label20, Me.Label21, Me.MakiWire, Me.Label23, Me.Label24, Me.Label25,
            Me.Label26, Me.Label27, Me.Label28, Me.NiWire, Me.Label30, Me.Label31, Me.Label32, Me.Label33, Me.Label34,
            Me.Label35, Me.Label36, Me.Label37, Me.Label38, Me.Label39, Me.Label40, Me.Label41, Me.Label42, Me.Label43,
            Me.Label44, Me.Label45, Me.Label46, Me.Label47, Me.Label48, Me.Label49, Me.Label50, Me.Label51, Me.Label52,
            Me.Label53, Me.r_Ds, Me.r_As, Me.r_Ws, Me.r_Ts, Me.r_Es, Me.r_Do, Me.r_Ao, Me.r_Wo, Me.r_To, Me.r_Eo, Me.r_Dm,
            Me.r_Am, Me.r_Wm, Me.r_Tm, Me.r_Em, Me.r_Dn, Me.r_An, Me.r_Wn, Me.r_Tn, Me.r_En, Me.r_N, Me.r_I, Me.r_S,
            Me.r_P1, Me.r_P2, Me.r_P3, Me.r_ht, Me.r_h, Me.r_Lo, Me.r_t, Me.r_Ah, Me.r_Ar, Me.r_uv, Me.r_Kya, Me.r_v,
            Me.r_η, Me.Label54, Me.Label55, Me.Label59, Me.Label56, Me.Label57, Me.Label58, Me.Label60, Me.Label61,
            Me.Label62, Me.Label63, Me.Label64, Me.Label65, Me.Label66, Me.Label67, Me.Label68, Me.Label69, Me.Label70,
            Me.Label71, Me.Label72, Me.Label73, Me.Label74, Me.Label75, Me.Label76, Me.Label77, Me.Label78, Me.Label79,
            Me.Label80, Me.Label81, Me.Label82, Me.Label83, Me.Label84, Me.Label85, Me.Label86, Me.Label87, Me.Label88,
            Me.Label90, Me.Label89, Me.Label91, Me.Label92, Me.Label93, Me.Label94, Me.Label95, Me.Label96, Me.PageBreak1,
            Me.Label15, Me.Label22})
        Me.GroupHeader1.Name = "GroupHeader1"
        '
        'Detail
        '
        Me.Detail.ColumnSpacing = 0!
        Me.Detail.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.H_KeikanNo, Me.H_L0, Me.H_Sijiten, Me.H_α, Me.H_L1, Me.H_h1, Me.H_h2})
        Me.Detail.Name = "Detail"
        '
        'GroupFooter1
        '
        Me.GroupFooter1.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.MaxKeikan, Me.Label97, Me.Label98, Me.Label99, Me.Label100, Me.Label101, Me.Label102, Me.Label103,
            Me.PageBreak2, Me.Kentou3, Me.Label105, Me.Label104, Me.Label106, Me.Label107, Me.Label108, Me.Label109,
            Me.Label110, Me.Label111, Me.a_i_ℓ, Me.a_i_β1, Me.Label112, Me.Label113, Me.Label114, Me.Label115, Me.Label116,
            Me.Label117, Me.a_ii_W01, Me.Label118, Me.Label119, Me.Label120, Me.Label121, Me.a_i_β2, Me.Label122,
            Me.a_i_β3, Me.a_i_L, Me.Label126, Me.Label127, Me.Label128, Me.a_iii_w1, Me.a_iii_w2, Me.Label129, Me.Label132,
            Me.Label133, Me.Line11, Me.Label134, Me.Label135, Me.Label136, Me.Line109, Me.Line110, Me.Line111, Me.Line112,
            Me.Line15, Me.Line16, Me.Line17, Me.Line18, Me.Label137, Me.Line19, Me.iv_φ01, Me.Label138, Me.iv_φ02,
            Me.Label139, Me.iv_φ03, Me.Label140, Me.Label141, Me.Label144, Me.Label145, Me.Label147, Me.Line20, Me.Line21,
            Me.Line23, Me.Line24, Me.Label148, Me.Line25, Me.Line26, Me.Line27, Me.Line28, Me.Label143, Me.Label149,
            Me.b_i_w1, Me.b_i_w2, Me.Label150, Me.Label152, Me.Label155, Me.Label156, Me.b_i_w3, Me.Label159, Me.Label160,
            Me.Label161, Me.Label162, Me.Label163, Me.a_iv_t01, Me.Label151, Me.Label2, Me.Label157, Me.Label834,
            Me.Label158, Me.Label166, Me.Label176, Me.Label189, Me.Label190, Me.Label192, Me.Label202, Me.Label200,
            Me.Label206, Me.Label211, Me.Label215, Me.Label217, Me.Label246, Me.Label248, Me.Label249, Me.Label262,
            Me.Label467, Me.Line1, Me.Label218, Me.Label219, Me.Label196, Me.Label250, Me.Line175, Me.Label29, Me.Label239,
            Me.Label428, Me.Line29, Me.Line30, Me.Line31, Me.Label165, Me.Pw_Coment, Me.Label167, Me.Label168, Me.Label169,
            Me.Label173, Me.Label170, Me.Label172, Me.Line32, Me.Line33, Me.Line34, Me.Line35, Me.Label171, Me.Label174,
            Me.Label175, Me.Label177, Me.b_ii_w21, Me.Label178, Me.PageBreak3, Me.Label179, Me.Label180, Me.Line36,
            Me.Line37, Me.Line38, Me.Line39, Me.Line40, Me.Line41, Me.Line42, Me.Line43, Me.Label181, Me.Label182,
            Me.Label183, Me.Label184, Me.Label185, Me.Line44, Me.Line45, Me.Line46, Me.Line47, Me.Label188, Me.c_i_p1,
            Me.Label187, Me.Label186, Me.c_i_p2, Me.Label191, Me.Line48, Me.Label193, Me.c_i_p3, Me.Label194, Me.c_i_p4,
            Me.Label195, Me.c_i_p5, Me.Label197, Me.Label198, Me.Label199, Me.c_i_p6, Me.Label203, Me.Line52, Me.Line53,
            Me.Line54, Me.Line55, Me.Label216, Me.Label222, Me.Label228, Me.Label251, Me.Label252, Me.c_ii_pchu,
            Me.Label253, Me.Line56, Me.Line57, Me.Line58, Me.Label254, Me.c_ii_i1, Me.c_i_idk, Me.Label256, Me.Label255,
            Me.Label257, Me.Label258, Me.Label259, Me.Label260, Me.a_2_wwsaku, Me.Label261, Me.a_2_l5, Me.Label263,
            Me.a_2_wssaku, Me.Label265, Me.Label266, Me.Label267, Me.Label268, Me.b_2_wssaku, Me.Label270, Me.b_2_faio,
            Me.Label272, Me.b_2_twsaku, Me.Label269, Me.Label271, Me.PageBreak4, Me.Line12, Me.c_2_psaku, Me.c_2_wssaku,
            Me.Label276, Me.c_2_nsaku, Me.Label273, Me.Line13, Me.Label275, Me.Label277, Me.Label278, Me.Label279,
            Me.Label280, Me.Line14, Me.Line22, Me.Line59, Me.Line60, Me.Line61, Me.Label281, Me.Label282, Me.Label283,
            Me.Label284, Me.Line62, Me.Line63, Me.Line64, Me.Line65, Me.Line66, Me.Label285, Me.Label286, Me.d_2_nsaku3,
            Me.d_2_nsaku1, Me.Label288, Me.d_2_nsaku2, Me.Label289, Me.Label287, Me.Label290, Me.Label291, Me.Label292,
            Me.e_2_s1, Me.Label293, Me.Label294, Me.Label295, Me.Line67, Me.Line72, Me.Line73, Me.Line74, Me.Line75,
            Me.Label296, Me.Label297, Me.Label298, Me.Label299, Me.Label300, Me.Label301, Me.Line68, Me.Line69, Me.Line70,
            Me.Line71, Me.Line76, Me.Label302, Me.f_2_ssaku1, Me.Label303, Me.f_2_arufa1, Me.Label305, Me.Label306,
            Me.f_2_ssaku2, Me.Label304, Me.Label307, Me.Label308, Me.Label309, Me.g_2_t1, Me.Label310, Me.Label311,
            Me.Label312, Me.Line77, Me.Label313, Me.Label314, Me.Label315, Me.Label316, Me.Label317, Me.Line78,
            Me.h_i_Bunshi, Me.h_i_Bunbo, Me.Label318, Me.Line79, Me.Label319, Me.Label320, Me.Label321, Me.Label322,
            Me.Label323, Me.Line80, Me.Label324, Me.Label325, Me.Label326, Me.Label327, Me.Label328, Me.Label329,
            Me.Label330, Me.Label331, Me.Label332, Me.Line81, Me.Line82, Me.Line83, Me.Line84, Me.Label333, Me.Line85,
            Me.Label334, Me.Label335, Me.Label336, Me.Label337, Me.Label338, Me.Line86, Me.Label339, Me.Label340,
            Me.Label343, Me.Label344, Me.Label345, Me.Label346, Me.h_i_dele, Me.h_i_s2, Me.Label341, Me.Label342,
            Me.Label348, Me.h_i_arufa1, Me.Label350, Me.Label351, Me.h_i_ee, Me.Label347, Me.Label349, Me.Line87,
            Me.Label352, Me.Label353, Me.Label354, Me.Label355, Me.Label356, Me.Line88, Me.ii_2_dl1, Me.ii_2_l3,
            Me.Label357, Me.ii_2_l6, Me.Line89, Me.Line90, Me.Line91, Me.Line92, Me.Label358, Me.Line94, Me.Label364,
            Me.Label365, Me.Label366, Me.Label367, Me.Label369, Me.Label370, Me.Label371, Me.Label372, Me.Line93,
            Me.Label359, Me.Line95, Me.Line96, Me.Line97, Me.Line98, Me.Label361, Me.Line99, Me.Label362, Me.Label363,
            Me.Label374, Me.Label375, Me.Label376, Me.ii_1_l61, Me.Line100, Me.ii_1_l62, Me.ii_2_s2, Me.Label368,
            Me.Label373, Me.Label379, Me.ii_2_arufa1, Me.Label381, Me.Label360, Me.ii_2_ED, Me.Label377, Me.Line101,
            Me.Label378, Me.Label380, Me.Label382, Me.Label383, Me.Label384, Me.Label385, Me.Label386, Me.Line102,
            Me.Label387, Me.Label388, Me.Label389, Me.Label390, Me.Label391, Me.Label392, Me.iii_2_s2, Me.Label394,
            Me.Label395, Me.Label396, Me.iii_2_arufa1, Me.Label393, Me.iii_2_c1, Me.Label398, Me.iii_2_ET, Me.d_2_zsaku,
            Me.Label397, Me.f_2_ssaku3, Me.h_i_dele2, Me.Label400, Me.PageBreak5, Me.Label399, Me.Label401, Me.iv_ε,
            Me.Label402, Me.Label403, Me.Label404, Me.Label405, Me.i_s1, Me.Label407, Me.Label408, Me.Line103, Me.Line104,
            Me.Line105, Me.Line106, Me.Line107, Me.Line108, Me.Line113, Me.Line114, Me.Line115, Me.Label409, Me.Label410,
            Me.Label411, Me.Label412, Me.Label413, Me.Label414, Me.Line116, Me.Line117, Me.Line118, Me.Line119,
            Me.Label415, Me.φ1_hssaku1, Me.Label416, Me.φ1_arufa, Me.Label417, Me.Label418, Me.Line120, Me.φ1_hssaku2,
            Me.Label419, Me.φ1_hmsaku, Me.Label421, Me.Label422, Me.Label423, Me.Label424, Me.i_T1, Me.Label425,
            Me.Label426, Me.Line121, Me.sf_ta, Me.sf_hsakutmax, Me.Label427, Me.sf_sf2, Me.lblSyuAnzen, Me.Label429,
            Me.Label430, Me.Label431, Me.Label432, Me.w_wschu, Me.Label434, Me.Label435, Me.Label437, Me.Label436,
            Me.T0_twchu, Me.Label438, Me.n_nchu, Me.Label440, Me.Label441, Me.Line122, Me.Label442, Me.Label443,
            Me.Label444, Me.Label445, Me.Label446, Me.z1_zchu, Me.Label447, Me.Label448, Me.Label449, Me.Label450,
            Me.s1_schu, Me.Label451, Me.Label452, Me.Label453, Me.Line127, Me.Label454, Me.Label455, Me.Line128,
            Me.Line129, Me.Line130, Me.Line131, Me.Label456, Me.Label457, Me.Label458, Me.φ1_mchu, Me.Label460,
            Me.Label461, Me.Label462, Me.Label463, Me.Label464, Me.t1_tchu, Me.Label465, Me.Label466, Me.Label468,
            Me.Line132, Me.Label469, Me.Label470, Me.Label471, Me.H_e_delechu, Me.Label472, Me.Line133, Me.Label473,
            Me.Label474, Me.Label475, Me.Label476, Me.Line134, Me.Line135, Me.Line136, Me.Line137, Me.Label477,
            Me.Label478, Me.Label479, Me.Line138, Me.Label480, Me.Label481, Me.Label482, Me.Label483, Me.Label484,
            Me.Label485, Me.Label486, Me.εe_eechu, Me.PageBreak6, Me.Label406, Me.Label420, Me.Label433, Me.Label459,
            Me.Line139, Me.Label488, Me.Label489, Me.Label490, Me.Label491, Me.Label492, Me.d_l6, Me.Line140, Me.Line141,
            Me.Line142, Me.Line143, Me.Label495, Me.Label496, Me.Line144, Me.Label497, Me.Label498, Me.Label499,
            Me.Label500, Me.Label501, Me.Label493, Me.Label494, Me.Line145, Me.Label502, Me.Label503, Me.εd_ED,
            Me.Label505, Me.Label506, Me.Label507, Me.Line146, Me.Label508, Me.Label509, Me.Label510, Me.Label511,
            Me.Label512, Me.Label513, Me.Label514, Me.Label515, Me.Label516, Me.Label517, Me.εt_ET, Me.εt_edchu,
            Me.s_hschu, Me.Label519, Me.Label520, Me.Label521, Me.Label522, Me.Label523, Me.Line147, Me.Line148,
            Me.Line149, Me.Line150, Me.Line151, Me.Label524, Me.Label525, Me.Label526, Me.Label527, Me.Label528,
            Me.Label529, Me.s_hmchu, Me.Label530, Me.Label531, Me.Label532, Me.Label533, Me.T1_hchutmax, Me.Label535,
            Me.Label504, Me.PageBreak7, Me.Label518, Me.Label536, Me.Label164, Me.Label204, Me.Label207, Me.Label213,
            Me.Label223, Me.Label264, Me.Label274, Me.Label537, Me.Label538, Me.Label539, Me.Label540, Me.Label541,
            Me.Label542, Me.Label543, Me.Label544, Me.Label545, Me.Label546, Me.Label547, Me.Line152, Me.Line153,
            Me.Line154, Me.Line155, Me.Line156, Me.Label548, Me.Label549, Me.Label550, Me.Label551, Me.Label552,
            Me.Label553, Me.Line157, Me.Label554, Me.Label555, Me.n_w, Me.Line158, Me.n_p, Me.Label558, Me.n_n,
            Me.SubReport1, Me.Label560, Me.kenNo, Me.Label559, Me.Label561, Me.Label562, Me.Label563, Me.Label564,
            Me.Label565, Me.Label566, Me.Label567, Me.Label570, Me.Label571, Me.Label572, Me.Label574, Me.Label575,
            Me.Label576, Me.Label577, Me.Label578, Me.Label582, Me.Label583, Me.Line2, Me.Line3, Me.Line4, Me.Line5,
            Me.Line6, Me.Label580, Me.Label584, Me.Label585, Me.SubReport2, Me.PageBreak8, Me.PageBreak9, Me.Label586,
            Me.Label587, Me.Label588, Me.Label589, Me.Label590, Me.Label591, Me.Label592, Me.Label593, Me.Label594,
            Me.Label595, Me.Line7, Me.Label596, Me.Label597, Me.Label598, Me.Line8, Me.c_n_p, Me.c_n_w, Me.Label601,
            Me.Label602, Me.Label603, Me.Label604, Me.Label605, Me.Label606, Me.Label607, Me.Label608, Me.Label609,
            Me.Label610, Me.Label611, Me.Label612, Me.Line9, Me.Label613, Me.Label614, Me.Label615, Me.Label616,
            Me.Label617, Me.Line10, Me.Label618, Me.Label619, Me.Label620, Me.Label621, Me.Label622, Me.Label623,
            Me.Label624, Me.w_wwsaku, Me.Label626, Me.w_l5, Me.Label625, Me.w_wssaku, Me.wc_w, Me.Label629, Me.wc_w23n,
            Me.Label634, Me.c_n_n, Me.Label599, Me.tanθ_arufa1, Me.Label600, Me.tanθ_s2, Me.Label636, Me.tanθ_nsaku,
            Me.Label637, Me.tanθ_otans, Me.θ_osita, Me.Line159, Me.Label635, Me.Pt_p1n, Me.Label638, Me.Pt_p8n,
            Me.Label639, Me.Pt_p9n, Me.Label640, Me.Pt_w23n, Me.Label641, Me.Pt_l5, Me.Label643, Me.Pt_opt, Me.Label644,
            Me.Tp_opt, Me.Tp_osita, Me.Label647, Me.Label649, Me.Tp_Tp, Me.Tu_Tu, Me.ft_ft, Me.Tq_w1, Me.Label650,
            Me.Tq_l3, Me.Label653, Me.Label654, Me.Tq_oft, Me.Label646, Me.Tq_otq, Me.Th_w1, Me.Label656, Me.Th_ht,
            Me.Label655, Me.Th_oht, Me.Tt_Tt, Me.PageBreak10, Me.Label658, Me.Label659, Me.Line160, Me.Label660,
            Me.Label661, Me.Label662, Me.Line161, Me.T_Bunshi, Me.T_Bunbo, Me.Label665, Me.T_T, Me.Line162, Me.Line163,
            Me.Line164, Me.Label663, Me.Label664, Me.Label666, Me.Label667, Me.Label668, Me.Label669, Me.Label670,
            Me.Label671, Me.Label672, Me.Line165, Me.SF_TA3, Me.SF_TNMAX, Me.Label673, Me.SF6, Me.lblNiAnzen, Me.Label675,
            Me.Label676, Me.Line166, Me.Label677, Me.Label678, Me.Label679, Me.Line167, Me.Td_TNMAX, Me.Td_GEN,
            Me.Label682, Me.Td_METD, Me.Label684, Me.Label685, Me.Label686, Me.Tb_Tb, Me.Label688, Me.Label689,
            Me.Label690, Me.Label691, Me.Line168, Me.SF_TA2, Me.SF_THMAX, Me.Label694, Me.SF5, Me.lblMakiAnzen,
            Me.Label692, Me.Coment_7, Me.ttlblShiki, Me.Label698, Me.Line169, Me.SF_TA1, Me.SF_TSMAX1, Me.Label701, Me.SF4,
            Me.lblOuAnzen, Me.Label693, Me.Label695, Me.Line170, Me.Label699, Me.Label700, Me.Label702, Me.Line171,
            Me.Ps_Bunshi, Me.Ps_Bunbo, Me.Label706, Me.Ps_Ps, Me.Line172, Me.Line173, Me.Line174, Me.Label708, Me.Label709,
            Me.Label710, Me.Label711, Me.Label712, Me.ttlblShiki2, Me.Label680, Me.Label681, Me.W_W2, Me.Label683,
            Me.C_W_L5, Me.Label704, Me.Label705, Me.Line176, Me.Label707, Me.Label713, Me.Label714, Me.Line177, Me.n_PCHU,
            Me.n_WSCHU, Me.Label716, Me.Label715, Me.Label718, Me.Line178, Me.Line179, Me.Line180, Me.Line181, Me.Line182,
            Me.Label439, Me.Z1_NCHU3, Me.Z1_NCHU1, Me.Label717, Me.Z1_NCHU2, Me.Line183, Me.φ_8S1, Me.Line184, Me.Line185,
            Me.Line186, Me.Line187, Me.Label721, Me.Label722, Me.Label723, Me.φ_SCHU, Me.Label720, Me.φ_ARUFA, Me.Label725,
            Me.Line188, Me.d_Bunshi, Me.d_Bunbo, Me.Label726, Me.Label719, Me.Line189, Me.Label724, Me.Label727,
            Me.Label728, Me.Label729, Me.Line190, Me.Line191, Me.Line192, Me.Line193, Me.Label730, Me.Label731,
            Me.Label732, Me.Line194, Me.Label733, Me.Label734, Me.Label735, Me.Label736, Me.Label737, Me.e_DELECHU,
            Me.Label739, Me.Label740, Me.e_S, Me.Label741, Me.e_arufa1, Me.Label743, Me.Label487, Me.DD_LL0, Me.Line195,
            Me.DD_L0, Me.Label744, Me.Line196, Me.Line197, Me.Line198, Me.Line199, Me.Label738, Me.Line200, Me.Label742,
            Me.Label745, Me.Label746, Me.Label747, Me.Label748, Me.ED_L6, Me.Line201, Me.ED_Bunbo, Me.ED_S, Me.Label752,
            Me.Label753, Me.Label754, Me.ED_α, Me.Label756, Me.Label749, Me.Line202, Me.Label750, Me.Label751, Me.Label755,
            Me.Label757, Me.Label758, Me.Label759, Me.ET_S, Me.Label761, Me.Label762, Me.ET_ARUFA, Me.Label764, Me.ET_C1,
            Me.Label766, Me.Line203, Me.φ1_Bunbo, Me.Line204, Me.Line205, Me.Line206, Me.Line207, Me.Label763, Me.Label765,
            Me.Label767, Me.φ_HSCHU, Me.Label769, Me.φ_arufa1, Me.Label771, Me.Label760, Me.Line208, Me.Line209,
            Me.Line210, Me.Line211, Me.P_I, Me.Label770, Me.Label772, Me.Label773, Me.Label774, Me.Label775, Me.Label777,
            Me.Label778, Me.Label779, Me.P_Po, Me.Label781, Me.P_Pr, Me.Label783, Me.Label784, Me.Label785, Me.Label786,
            Me.P_Pc, Me.Label788, Me.P_Wc, Me.Label790, Me.P_Lk1, Me.Line212, Me.P_Wp, Me.Label792, Me.P_Ap, Me.Label794,
            Me.P_Ar, Me.Label796, Me.P_Wh, Me.Label798, Me.P_Ah, Me.Label800, Me.P_Ww, Me.Label802, Me.P_lk2, Me.Label789,
            Me.Label791, Me.Line213, Me.Label793, Me.I_uv, Me.Label797, Me.Line214, Me.Label799, Me.Line123, Me.Line124,
            Me.Line125, Me.Line126, Me.W_WIN, Me.W_kei, Me.Label804, Me.Label806, Me.Label810, Me.Label811, Me.Label795,
            Me.Label142, Me.Label153, Me.Label809, Me.Line49, Me.Line50, Me.Line51, Me.Label201, Me.c_i_p1n, Me.Label205,
            Me.c_i_p9n, Me.Label208, Me.Label209, Me.Label210, Me.c_i_p8n, Me.Label212, Me.Label214, Me.c_i_w23n,
            Me.Label220, Me.Label221, Me.c_i_Lk1, Me.Label224, Me.Label225, Me.Label226, Me.Label227, Me.c_i_wp1n,
            Me.Label229, Me.Label230, Me.Label231, Me.Label232, Me.c_i_Ar, Me.Label233, Me.Label234, Me.Label235,
            Me.Label236, Me.Label237, Me.Label238, Me.Label240, Me.Label241, Me.c_i_AH, Me.Label242, Me.Label243,
            Me.Label244, Me.Label245, Me.c_i_D23N, Me.Label247, Me.Label801, Me.Line215, Me.Label812, Me.Label803,
            Me.Wc_wo, Me.Label820, Me.Wc_wm, Me.Label822, Me.Lk_l, Me.Line216, Me.Label823, Me.Label824, Me.Ap_po,
            Me.Label825, Me.Label821, Me.ww_do, Me.Label827, Me.ww_dm, Me.Label829, Me.Label123, Me.W_Pw, Me.Label125,
            Me.w2_Pw, Me.Label130, Me.ww_pw1, Me.Label131, Me.ww_pw2, Me.Label124, Me.Label146, Me.Label154})
        Me.GroupFooter1.Name = "GroupFooter1"
        '
        'PageFooter
        '
        Me.PageFooter.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.txtPageNo, Me.TextBox134, Me.TextBox136})
        Me.PageFooter.Name = "PageFooter"
        '
        'txtPageNo
        '
        Me.txtPageNo.CanGrow = False
        Me.txtPageNo.Left = 3.634842!
        Me.txtPageNo.Name = "txtPageNo"
        Me.txtPageNo.SummaryType = DataDynamics.ActiveReports.SummaryType.PageCount
        Me.txtPageNo.Text = "PageNo"
        Me.txtPageNo.Top = 0.03125!
        '
        'TextBox134
        '
        Me.TextBox134.CanGrow = False
        Me.TextBox134.Left = 2.208333!
        Me.TextBox134.Name = "TextBox134"
        Me.TextBox134.SummaryRunning = DataDynamics.ActiveReports.SummaryRunning.All
        Me.TextBox134.SummaryType = DataDynamics.ActiveReports.SummaryType.PageCount
        Me.TextBox134.Text = "PageNo"
        Me.TextBox134.Top = 0.03125!
        '
        'TextBox136
        '
        Me.TextBox136.CanGrow = False
        Me.TextBox136.Left = 3.379463!
        Me.TextBox136.Name = "TextBox136"
        Me.TextBox136.Text = "/"
        Me.TextBox136.Top = 0.03125!
        '
        'SubReport1
        '
        Me.SubReport1.CloseBorder = False
        Me.SubReport1.Name = "SubReport1"
        Me.SubReport1.Report = Nothing
        Me.SubReport1.ReportName = "SubReport1"
        '
        'SubReport2
        '
        Me.SubReport2.CloseBorder = False
        Me.SubReport2.Name = "SubReport2"
        Me.SubReport2.Report = Nothing
        Me.SubReport2.ReportName = "SubReport2"
        '
        'ActiveRptResult_CGS
        '
        Me.MasterReport = False
        Me.PageSettings.DefaultPaperSize = False
        Me.PageSettings.Orientation = DataDynamics.ActiveReports.Document.PageOrientation.Portrait
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.GroupHeader1)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.GroupFooter1)
        Me.Sections.Add(Me.PageFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-style: normal; text-decoration: none; font-weight: normal; font-size: 10pt; color: Bla" & _
                    "ck; font-family: MS UI Gothic; ddo-char-set: 128; ", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold; ", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 14pt; font-weight: bold; ", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold; ", "Heading3", "Normal"))
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()
    End Sub
End Class
