Partial Class ARptKasagiZakutsuView
    Inherits DataDynamics.ActiveReports.ActiveReport3

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(ARptKasagiZakutsuView))
        Me.Detail = New DataDynamics.ActiveReports.Detail
        Me.TextBox1 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox2 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox3 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox4 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox5 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox6 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox7 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox8 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox9 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox10 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox11 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox12 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox13 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox14 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox15 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox16 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox17 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox18 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox19 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox20 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox21 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox22 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox23 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox24 = New DataDynamics.ActiveReports.TextBox
        Me.txt29 = New DataDynamics.ActiveReports.TextBox
        Me.txt20 = New DataDynamics.ActiveReports.TextBox
        Me.txt21 = New DataDynamics.ActiveReports.TextBox
        Me.txt22 = New DataDynamics.ActiveReports.TextBox
        Me.txt23 = New DataDynamics.ActiveReports.TextBox
        Me.txt24 = New DataDynamics.ActiveReports.TextBox
        Me.txt25 = New DataDynamics.ActiveReports.TextBox
        Me.txt26 = New DataDynamics.ActiveReports.TextBox
        Me.txt27 = New DataDynamics.ActiveReports.TextBox
        Me.txt28 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox46 = New DataDynamics.ActiveReports.TextBox
        Me.txt39 = New DataDynamics.ActiveReports.TextBox
        Me.txt30 = New DataDynamics.ActiveReports.TextBox
        Me.txt31 = New DataDynamics.ActiveReports.TextBox
        Me.txt32 = New DataDynamics.ActiveReports.TextBox
        Me.txt33 = New DataDynamics.ActiveReports.TextBox
        Me.txt34 = New DataDynamics.ActiveReports.TextBox
        Me.txt35 = New DataDynamics.ActiveReports.TextBox
        Me.txt36 = New DataDynamics.ActiveReports.TextBox
        Me.txt37 = New DataDynamics.ActiveReports.TextBox
        Me.txt38 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox68 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox90 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox112 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox134 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox156 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox178 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox200 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox211 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox222 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox233 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox244 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox255 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox266 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox277 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox288 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox299 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox310 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox35 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox57 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox79 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox101 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox123 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox37 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox36 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox38 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox39 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox40 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox41 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox42 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox43 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox44 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox45 = New DataDynamics.ActiveReports.TextBox
        Me.txt40 = New DataDynamics.ActiveReports.TextBox
        Me.txt49 = New DataDynamics.ActiveReports.TextBox
        Me.txt41 = New DataDynamics.ActiveReports.TextBox
        Me.txt42 = New DataDynamics.ActiveReports.TextBox
        Me.txt43 = New DataDynamics.ActiveReports.TextBox
        Me.txt44 = New DataDynamics.ActiveReports.TextBox
        Me.txt45 = New DataDynamics.ActiveReports.TextBox
        Me.txt46 = New DataDynamics.ActiveReports.TextBox
        Me.txt47 = New DataDynamics.ActiveReports.TextBox
        Me.txt48 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox59 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox58 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox60 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox61 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox62 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox63 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox64 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox65 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox66 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox67 = New DataDynamics.ActiveReports.TextBox
        Me.txt59 = New DataDynamics.ActiveReports.TextBox
        Me.txt50 = New DataDynamics.ActiveReports.TextBox
        Me.txt51 = New DataDynamics.ActiveReports.TextBox
        Me.txt52 = New DataDynamics.ActiveReports.TextBox
        Me.txt53 = New DataDynamics.ActiveReports.TextBox
        Me.txt54 = New DataDynamics.ActiveReports.TextBox
        Me.txt55 = New DataDynamics.ActiveReports.TextBox
        Me.txt56 = New DataDynamics.ActiveReports.TextBox
        Me.txt57 = New DataDynamics.ActiveReports.TextBox
        Me.txt58 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox80 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox82 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox83 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox84 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox85 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox86 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox87 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox88 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox89 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox81 = New DataDynamics.ActiveReports.TextBox
        Me.txt60 = New DataDynamics.ActiveReports.TextBox
        Me.txt69 = New DataDynamics.ActiveReports.TextBox
        Me.txt61 = New DataDynamics.ActiveReports.TextBox
        Me.txt62 = New DataDynamics.ActiveReports.TextBox
        Me.txt63 = New DataDynamics.ActiveReports.TextBox
        Me.txt64 = New DataDynamics.ActiveReports.TextBox
        Me.txt65 = New DataDynamics.ActiveReports.TextBox
        Me.txt66 = New DataDynamics.ActiveReports.TextBox
        Me.txt67 = New DataDynamics.ActiveReports.TextBox
        Me.txt68 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox103 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox102 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox104 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox105 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox106 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox107 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox108 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox109 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox110 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox111 = New DataDynamics.ActiveReports.TextBox
        Me.txt70 = New DataDynamics.ActiveReports.TextBox
        Me.txt79 = New DataDynamics.ActiveReports.TextBox
        Me.txt71 = New DataDynamics.ActiveReports.TextBox
        Me.txt72 = New DataDynamics.ActiveReports.TextBox
        Me.txt73 = New DataDynamics.ActiveReports.TextBox
        Me.txt74 = New DataDynamics.ActiveReports.TextBox
        Me.txt75 = New DataDynamics.ActiveReports.TextBox
        Me.txt76 = New DataDynamics.ActiveReports.TextBox
        Me.txt77 = New DataDynamics.ActiveReports.TextBox
        Me.txt78 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox128 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox125 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox126 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox127 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox124 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox129 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox130 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox131 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox132 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox133 = New DataDynamics.ActiveReports.TextBox
        Me.txt80 = New DataDynamics.ActiveReports.TextBox
        Me.txt89 = New DataDynamics.ActiveReports.TextBox
        Me.txt81 = New DataDynamics.ActiveReports.TextBox
        Me.txt82 = New DataDynamics.ActiveReports.TextBox
        Me.txt83 = New DataDynamics.ActiveReports.TextBox
        Me.txt84 = New DataDynamics.ActiveReports.TextBox
        Me.txt85 = New DataDynamics.ActiveReports.TextBox
        Me.txt86 = New DataDynamics.ActiveReports.TextBox
        Me.txt87 = New DataDynamics.ActiveReports.TextBox
        Me.txt88 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox146 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox148 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox149 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox150 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox151 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox152 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox153 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox154 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox155 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox147 = New DataDynamics.ActiveReports.TextBox
        Me.txt90 = New DataDynamics.ActiveReports.TextBox
        Me.txt91 = New DataDynamics.ActiveReports.TextBox
        Me.txt92 = New DataDynamics.ActiveReports.TextBox
        Me.txt93 = New DataDynamics.ActiveReports.TextBox
        Me.txt94 = New DataDynamics.ActiveReports.TextBox
        Me.txt95 = New DataDynamics.ActiveReports.TextBox
        Me.txt96 = New DataDynamics.ActiveReports.TextBox
        Me.txt97 = New DataDynamics.ActiveReports.TextBox
        Me.txt98 = New DataDynamics.ActiveReports.TextBox
        Me.txt99 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox169 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox25 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox26 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox27 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox28 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox29 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox30 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox31 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox32 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox33 = New DataDynamics.ActiveReports.TextBox
        Me.txt100 = New DataDynamics.ActiveReports.TextBox
        Me.txt109 = New DataDynamics.ActiveReports.TextBox
        Me.txt101 = New DataDynamics.ActiveReports.TextBox
        Me.txt102 = New DataDynamics.ActiveReports.TextBox
        Me.txt103 = New DataDynamics.ActiveReports.TextBox
        Me.txt104 = New DataDynamics.ActiveReports.TextBox
        Me.txt105 = New DataDynamics.ActiveReports.TextBox
        Me.txt106 = New DataDynamics.ActiveReports.TextBox
        Me.txt107 = New DataDynamics.ActiveReports.TextBox
        Me.txt108 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox34 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox47 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox48 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox49 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox50 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox51 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox52 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox53 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox54 = New DataDynamics.ActiveReports.TextBox
        Me.txt110 = New DataDynamics.ActiveReports.TextBox
        Me.txt119 = New DataDynamics.ActiveReports.TextBox
        Me.txt111 = New DataDynamics.ActiveReports.TextBox
        Me.txt112 = New DataDynamics.ActiveReports.TextBox
        Me.txt113 = New DataDynamics.ActiveReports.TextBox
        Me.txt114 = New DataDynamics.ActiveReports.TextBox
        Me.txt115 = New DataDynamics.ActiveReports.TextBox
        Me.txt116 = New DataDynamics.ActiveReports.TextBox
        Me.txt117 = New DataDynamics.ActiveReports.TextBox
        Me.txt118 = New DataDynamics.ActiveReports.TextBox
        Me.txt120 = New DataDynamics.ActiveReports.TextBox
        Me.txt121 = New DataDynamics.ActiveReports.TextBox
        Me.txt122 = New DataDynamics.ActiveReports.TextBox
        Me.txt123 = New DataDynamics.ActiveReports.TextBox
        Me.txt124 = New DataDynamics.ActiveReports.TextBox
        Me.txt125 = New DataDynamics.ActiveReports.TextBox
        Me.txt126 = New DataDynamics.ActiveReports.TextBox
        Me.txt127 = New DataDynamics.ActiveReports.TextBox
        Me.txt128 = New DataDynamics.ActiveReports.TextBox
        Me.txt129 = New DataDynamics.ActiveReports.TextBox
        Me.txt130 = New DataDynamics.ActiveReports.TextBox
        Me.txt139 = New DataDynamics.ActiveReports.TextBox
        Me.txt131 = New DataDynamics.ActiveReports.TextBox
        Me.txt132 = New DataDynamics.ActiveReports.TextBox
        Me.txt133 = New DataDynamics.ActiveReports.TextBox
        Me.txt134 = New DataDynamics.ActiveReports.TextBox
        Me.txt135 = New DataDynamics.ActiveReports.TextBox
        Me.txt136 = New DataDynamics.ActiveReports.TextBox
        Me.txt137 = New DataDynamics.ActiveReports.TextBox
        Me.txt138 = New DataDynamics.ActiveReports.TextBox
        Me.txt140 = New DataDynamics.ActiveReports.TextBox
        Me.txt149 = New DataDynamics.ActiveReports.TextBox
        Me.txt141 = New DataDynamics.ActiveReports.TextBox
        Me.txt142 = New DataDynamics.ActiveReports.TextBox
        Me.txt143 = New DataDynamics.ActiveReports.TextBox
        Me.txt144 = New DataDynamics.ActiveReports.TextBox
        Me.txt145 = New DataDynamics.ActiveReports.TextBox
        Me.txt146 = New DataDynamics.ActiveReports.TextBox
        Me.txt147 = New DataDynamics.ActiveReports.TextBox
        Me.txt148 = New DataDynamics.ActiveReports.TextBox
        Me.txt150 = New DataDynamics.ActiveReports.TextBox
        Me.txt159 = New DataDynamics.ActiveReports.TextBox
        Me.txt151 = New DataDynamics.ActiveReports.TextBox
        Me.txt152 = New DataDynamics.ActiveReports.TextBox
        Me.txt153 = New DataDynamics.ActiveReports.TextBox
        Me.txt154 = New DataDynamics.ActiveReports.TextBox
        Me.txt155 = New DataDynamics.ActiveReports.TextBox
        Me.txt156 = New DataDynamics.ActiveReports.TextBox
        Me.txt157 = New DataDynamics.ActiveReports.TextBox
        Me.txt158 = New DataDynamics.ActiveReports.TextBox
        Me.txt160 = New DataDynamics.ActiveReports.TextBox
        Me.txt169 = New DataDynamics.ActiveReports.TextBox
        Me.txt161 = New DataDynamics.ActiveReports.TextBox
        Me.txt162 = New DataDynamics.ActiveReports.TextBox
        Me.txt163 = New DataDynamics.ActiveReports.TextBox
        Me.txt164 = New DataDynamics.ActiveReports.TextBox
        Me.txt165 = New DataDynamics.ActiveReports.TextBox
        Me.txt166 = New DataDynamics.ActiveReports.TextBox
        Me.txt167 = New DataDynamics.ActiveReports.TextBox
        Me.txt168 = New DataDynamics.ActiveReports.TextBox
        Me.txt170 = New DataDynamics.ActiveReports.TextBox
        Me.txt179 = New DataDynamics.ActiveReports.TextBox
        Me.txt171 = New DataDynamics.ActiveReports.TextBox
        Me.txt172 = New DataDynamics.ActiveReports.TextBox
        Me.txt173 = New DataDynamics.ActiveReports.TextBox
        Me.txt174 = New DataDynamics.ActiveReports.TextBox
        Me.txt175 = New DataDynamics.ActiveReports.TextBox
        Me.txt176 = New DataDynamics.ActiveReports.TextBox
        Me.txt177 = New DataDynamics.ActiveReports.TextBox
        Me.txt178 = New DataDynamics.ActiveReports.TextBox
        Me.txt180 = New DataDynamics.ActiveReports.TextBox
        Me.txt189 = New DataDynamics.ActiveReports.TextBox
        Me.txt181 = New DataDynamics.ActiveReports.TextBox
        Me.txt182 = New DataDynamics.ActiveReports.TextBox
        Me.txt183 = New DataDynamics.ActiveReports.TextBox
        Me.txt184 = New DataDynamics.ActiveReports.TextBox
        Me.txt185 = New DataDynamics.ActiveReports.TextBox
        Me.txt186 = New DataDynamics.ActiveReports.TextBox
        Me.txt187 = New DataDynamics.ActiveReports.TextBox
        Me.txt188 = New DataDynamics.ActiveReports.TextBox
        Me.txt190 = New DataDynamics.ActiveReports.TextBox
        Me.txt199 = New DataDynamics.ActiveReports.TextBox
        Me.txt191 = New DataDynamics.ActiveReports.TextBox
        Me.txt192 = New DataDynamics.ActiveReports.TextBox
        Me.txt193 = New DataDynamics.ActiveReports.TextBox
        Me.txt194 = New DataDynamics.ActiveReports.TextBox
        Me.txt195 = New DataDynamics.ActiveReports.TextBox
        Me.txt196 = New DataDynamics.ActiveReports.TextBox
        Me.txt197 = New DataDynamics.ActiveReports.TextBox
        Me.txt198 = New DataDynamics.ActiveReports.TextBox
        Me.txt200 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox300 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox302 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox303 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox304 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox305 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox306 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox307 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox308 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox309 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox55 = New DataDynamics.ActiveReports.TextBox
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox46, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt39, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt38, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox68, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox90, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox112, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox134, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox156, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox178, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox200, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox211, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox222, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox233, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox244, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox255, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox266, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox277, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox288, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox299, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox310, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox57, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox79, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox101, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox123, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox38, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox39, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox40, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox41, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox42, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox43, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox44, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox45, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt40, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt49, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt41, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt42, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt43, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt44, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt45, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt46, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt47, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt48, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox59, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox58, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox60, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox61, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox62, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox63, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox64, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox65, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox66, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox67, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt59, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt50, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt51, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt52, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt53, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt54, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt55, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt56, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt57, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt58, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox80, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox82, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox83, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox84, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox85, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox86, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox87, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox88, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox89, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox81, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt60, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt69, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt61, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt62, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt63, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt64, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt65, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt66, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt67, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt68, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox103, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox102, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox104, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox105, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox106, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox107, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox108, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox109, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox110, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox111, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt70, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt79, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt71, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt72, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt73, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt74, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt75, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt76, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt77, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt78, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox128, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox125, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox126, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox127, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox124, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox129, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox130, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox131, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox132, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox133, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt80, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt89, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt81, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt82, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt83, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt84, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt85, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt86, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt87, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt88, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox146, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox148, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox149, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox150, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox151, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox152, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox153, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox154, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox155, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox147, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt90, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt91, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt92, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt93, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt94, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt95, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt96, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt97, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt98, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt99, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox169, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt100, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt109, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt101, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt102, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt103, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt104, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt105, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt106, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt107, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt108, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox47, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox48, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox49, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox50, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox51, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox52, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox53, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox54, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt110, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt119, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt111, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt112, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt113, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt114, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt115, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt116, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt117, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt118, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt120, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt121, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt122, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt123, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt124, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt125, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt126, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt127, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt128, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt129, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt130, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt139, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt131, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt132, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt133, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt134, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt135, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt136, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt137, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt138, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt140, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt149, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt141, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt142, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt143, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt144, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt145, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt146, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt147, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt148, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt150, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt159, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt151, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt152, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt153, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt154, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt155, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt156, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt157, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt158, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt160, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt169, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt161, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt162, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt163, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt164, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt165, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt166, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt167, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt168, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt170, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt179, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt171, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt172, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt173, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt174, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt175, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt176, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt177, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt178, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt180, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt189, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt181, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt182, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt183, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt184, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt185, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt186, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt187, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt188, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt190, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt199, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt191, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt192, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt193, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt194, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt195, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt196, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt197, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt198, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt200, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox300, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox302, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox303, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox304, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox305, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox306, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox307, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox308, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox309, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox55, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.CanShrink = True
        Me.Detail.ColumnSpacing = 0.0!
        Me.Detail.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.TextBox1, Me.TextBox2, Me.TextBox3, Me.TextBox4, Me.TextBox5, Me.TextBox6, Me.TextBox7, Me.TextBox8, Me.TextBox9, Me.TextBox10, Me.TextBox11, Me.TextBox12, Me.TextBox13, Me.TextBox14, Me.TextBox15, Me.TextBox16, Me.TextBox17, Me.TextBox18, Me.TextBox19, Me.TextBox20, Me.TextBox21, Me.TextBox22, Me.TextBox23, Me.TextBox24, Me.txt29, Me.txt20, Me.txt21, Me.txt22, Me.txt23, Me.txt24, Me.txt25, Me.txt26, Me.txt27, Me.txt28, Me.TextBox46, Me.txt39, Me.txt30, Me.txt31, Me.txt32, Me.txt33, Me.txt34, Me.txt35, Me.txt36, Me.txt37, Me.txt38, Me.TextBox68, Me.TextBox90, Me.TextBox112, Me.TextBox134, Me.TextBox156, Me.TextBox178, Me.TextBox200, Me.TextBox211, Me.TextBox222, Me.TextBox233, Me.TextBox244, Me.TextBox255, Me.TextBox266, Me.TextBox277, Me.TextBox288, Me.TextBox299, Me.TextBox310, Me.TextBox35, Me.TextBox57, Me.TextBox79, Me.TextBox101, Me.TextBox123, Me.TextBox37, Me.TextBox36, Me.TextBox38, Me.TextBox39, Me.TextBox40, Me.TextBox41, Me.TextBox42, Me.TextBox43, Me.TextBox44, Me.TextBox45, Me.txt40, Me.txt49, Me.txt41, Me.txt42, Me.txt43, Me.txt44, Me.txt45, Me.txt46, Me.txt47, Me.txt48, Me.TextBox59, Me.TextBox58, Me.TextBox60, Me.TextBox61, Me.TextBox62, Me.TextBox63, Me.TextBox64, Me.TextBox65, Me.TextBox66, Me.TextBox67, Me.txt59, Me.txt50, Me.txt51, Me.txt52, Me.txt53, Me.txt54, Me.txt55, Me.txt56, Me.txt57, Me.txt58, Me.TextBox80, Me.TextBox82, Me.TextBox83, Me.TextBox84, Me.TextBox85, Me.TextBox86, Me.TextBox87, Me.TextBox88, Me.TextBox89, Me.TextBox81, Me.txt60, Me.txt69, Me.txt61, Me.txt62, Me.txt63, Me.txt64, Me.txt65, Me.txt66, Me.txt67, Me.txt68, Me.TextBox103, Me.TextBox102, Me.TextBox104, Me.TextBox105, Me.TextBox106, Me.TextBox107, Me.TextBox108, Me.TextBox109, Me.TextBox110, Me.TextBox111, Me.txt70, Me.txt79, Me.txt71, Me.txt72, Me.txt73, Me.txt74, Me.txt75, Me.txt76, Me.txt77, Me.txt78, Me.TextBox128, Me.TextBox125, Me.TextBox126, Me.TextBox127, Me.TextBox124, Me.TextBox129, Me.TextBox130, Me.TextBox131, Me.TextBox132, Me.TextBox133, Me.txt80, Me.txt89, Me.txt81, Me.txt82, Me.txt83, Me.txt84, Me.txt85, Me.txt86, Me.txt87, Me.txt88, Me.TextBox146, Me.TextBox148, Me.TextBox149, Me.TextBox150, Me.TextBox151, Me.TextBox152, Me.TextBox153, Me.TextBox154, Me.TextBox155, Me.TextBox147, Me.txt90, Me.txt91, Me.txt92, Me.txt93, Me.txt94, Me.txt95, Me.txt96, Me.txt97, Me.txt98, Me.txt99, Me.TextBox169, Me.TextBox25, Me.TextBox26, Me.TextBox27, Me.TextBox28, Me.TextBox29, Me.TextBox30, Me.TextBox31, Me.TextBox32, Me.TextBox33, Me.txt100, Me.txt109, Me.txt101, Me.txt102, Me.txt103, Me.txt104, Me.txt105, Me.txt106, Me.txt107, Me.txt108, Me.TextBox34, Me.TextBox47, Me.TextBox48, Me.TextBox49, Me.TextBox50, Me.TextBox51, Me.TextBox52, Me.TextBox53, Me.TextBox54, Me.txt110, Me.txt119, Me.txt111, Me.txt112, Me.txt113, Me.txt114, Me.txt115, Me.txt116, Me.txt117, Me.txt118, Me.txt120, Me.txt121, Me.txt122, Me.txt123, Me.txt124, Me.txt125, Me.txt126, Me.txt127, Me.txt128, Me.txt129, Me.txt130, Me.txt139, Me.txt131, Me.txt132, Me.txt133, Me.txt134, Me.txt135, Me.txt136, Me.txt137, Me.txt138, Me.txt140, Me.txt149, Me.txt141, Me.txt142, Me.txt143, Me.txt144, Me.txt145, Me.txt146, Me.txt147, Me.txt148, Me.txt150, Me.txt159, Me.txt151, Me.txt152, Me.txt153, Me.txt154, Me.txt155, Me.txt156, Me.txt157, Me.txt158, Me.txt160, Me.txt169, Me.txt161, Me.txt162, Me.txt163, Me.txt164, Me.txt165, Me.txt166, Me.txt167, Me.txt168, Me.txt170, Me.txt179, Me.txt171, Me.txt172, Me.txt173, Me.txt174, Me.txt175, Me.txt176, Me.txt177, Me.txt178, Me.txt180, Me.txt189, Me.txt181, Me.txt182, Me.txt183, Me.txt184, Me.txt185, Me.txt186, Me.txt187, Me.txt188, Me.txt190, Me.txt199, Me.txt191, Me.txt192, Me.txt193, Me.txt194, Me.txt195, Me.txt196, Me.txt197, Me.txt198, Me.txt200, Me.TextBox300, Me.TextBox302, Me.TextBox303, Me.TextBox304, Me.TextBox305, Me.TextBox306, Me.TextBox307, Me.TextBox308, Me.TextBox309, Me.TextBox55})
        Me.Detail.Height = 8.0!
        Me.Detail.Name = "Detail"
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
        Me.TextBox1.Height = 0.2708333!
        Me.TextBox1.Left = 1.694349!
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Style = "ddo-char-set: 128; text-align: center; font-size: 11.25pt; "
        Me.TextBox1.Text = "笠木で使用する座屈係数一覧表"
        Me.TextBox1.Top = 0.1145833!
        Me.TextBox1.Width = 3.697917!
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
        Me.TextBox2.Height = 0.1979167!
        Me.TextBox2.Left = 0.6145833!
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Style = ""
        Me.TextBox2.Text = "降伏点が2.49[tf/cm²](245[N/mm²])以下の鋼材"
        Me.TextBox2.Top = 0.5833333!
        Me.TextBox2.Width = 5.083333!
        '
        'TextBox3
        '
        Me.TextBox3.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox3.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox3.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox3.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox3.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox3.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox3.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox3.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox3.Height = 0.1979167!
        Me.TextBox3.Left = 0.6214319!
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Style = "text-align: center; background-color: #E0E0E0; "
        Me.TextBox3.Text = "λ"
        Me.TextBox3.Top = 0.90625!
        Me.TextBox3.Width = 0.53125!
        '
        'TextBox4
        '
        Me.TextBox4.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox4.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox4.Border.LeftColor = System.Drawing.Color.Black
        InitializeComponentPart2()
        Call InitializeComponentPart3()
        Call InitializeComponentPart4()
        Call InitializeComponentPart5()
        Call InitializeComponentPart6()
        Call InitializeComponentPart7()
        Call InitializeComponentPart8()
        Call InitializeComponentPart9()

    End Sub
End Class
