Partial Public Class ARptShityuuKyoudoMon_No4
    Inherits DataDynamics.ActiveReports.ActiveReport3

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(ARptShityuuKyoudoMon_No4))
        Me.no4_2_RouteShisen = New DataDynamics.ActiveReports.Detail
        Me.TextBox65 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox66 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox67 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox68 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox69 = New DataDynamics.ActiveReports.TextBox
        Me.txtF2Shiki1 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox71 = New DataDynamics.ActiveReports.TextBox
        Me.txtF2ShikiRy = New DataDynamics.ActiveReports.TextBox
        Me.TextBox73 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox74 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox75 = New DataDynamics.ActiveReports.TextBox
        Me.txtF2ShikiSinFai2 = New DataDynamics.ActiveReports.TextBox
        Me.txtF2Result = New DataDynamics.ActiveReports.TextBox
        Me.TextBox78 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox79 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox80 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox81 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox82 = New DataDynamics.ActiveReports.TextBox
        Me.txtSf2ShikiF2 = New DataDynamics.ActiveReports.TextBox
        Me.txtSf2ShikiTv = New DataDynamics.ActiveReports.TextBox
        Me.txtSf2Result = New DataDynamics.ActiveReports.TextBox
        Me.txtSf2HikakuResult = New DataDynamics.ActiveReports.TextBox
        Me.TextBox10 = New DataDynamics.ActiveReports.TextBox
        Me.no4_1_RouteSuityokuShisen = New DataDynamics.ActiveReports.GroupHeader
        Me.TextBox1 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox2 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox3 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox4 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox5 = New DataDynamics.ActiveReports.TextBox
        Me.txtRvQvTeigiShiki = New DataDynamics.ActiveReports.TextBox
        Me.TextBox11 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox6 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox7 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox8 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox9 = New DataDynamics.ActiveReports.TextBox
        Me.txtF1Shiki1 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox12 = New DataDynamics.ActiveReports.TextBox
        Me.txtF1ShikiHx = New DataDynamics.ActiveReports.TextBox
        Me.TextBox14 = New DataDynamics.ActiveReports.TextBox
        Me.txtF1ShikiSinFai1 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox16 = New DataDynamics.ActiveReports.TextBox
        Me.txtF1Result = New DataDynamics.ActiveReports.TextBox
        Me.TextBox18 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox19 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox20 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox21 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox22 = New DataDynamics.ActiveReports.TextBox
        Me.txtSf1ShikiF1 = New DataDynamics.ActiveReports.TextBox
        Me.txtSf1ShikiTv = New DataDynamics.ActiveReports.TextBox
        Me.txtSf1Result = New DataDynamics.ActiveReports.TextBox
        Me.TextBox26 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox27 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox28 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox29 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox30 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox31 = New DataDynamics.ActiveReports.TextBox
        Me.txtFbShiki1 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox33 = New DataDynamics.ActiveReports.TextBox
        Me.txtFbShikiHxb = New DataDynamics.ActiveReports.TextBox
        Me.TextBox35 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox36 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox37 = New DataDynamics.ActiveReports.TextBox
        Me.txtFbShikiSinFai1 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox39 = New DataDynamics.ActiveReports.TextBox
        Me.txtFbResult = New DataDynamics.ActiveReports.TextBox
        Me.TextBox41 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox42 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox43 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox44 = New DataDynamics.ActiveReports.TextBox
        Me.txtSfbShikiFb = New DataDynamics.ActiveReports.TextBox
        Me.txtSfbShikiTv = New DataDynamics.ActiveReports.TextBox
        Me.txtSfbResult = New DataDynamics.ActiveReports.TextBox
        Me.txtSf1HikakuResult = New DataDynamics.ActiveReports.TextBox
        Me.txtSfbHikakuResult = New DataDynamics.ActiveReports.TextBox
        Me.TextBox51 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox52 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox53 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox87 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox13 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox97 = New DataDynamics.ActiveReports.TextBox
        Me.txtSfbShikiN = New DataDynamics.ActiveReports.TextBox
        Me.GroupFooter1 = New DataDynamics.ActiveReports.GroupFooter
        Me.no4_2_RouteShisenRyoutan = New DataDynamics.ActiveReports.GroupHeader
        Me.TextBox54 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox55 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox56 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox57 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox58 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox59 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox60 = New DataDynamics.ActiveReports.TextBox
        Me.txtFai2ShikiS1 = New DataDynamics.ActiveReports.TextBox
        Me.txtFai2ShikiH1 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox63 = New DataDynamics.ActiveReports.TextBox
        Me.txtFai2Result = New DataDynamics.ActiveReports.TextBox
        Me.no4_2_RouteShisenBouhuuji = New DataDynamics.ActiveReports.GroupFooter
        Me.TextBox88 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox89 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox90 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox15 = New DataDynamics.ActiveReports.TextBox
        CType(Me.TextBox65, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox66, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox67, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox68, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox69, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtF2Shiki1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox71, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtF2ShikiRy, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox73, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox74, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox75, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtF2ShikiSinFai2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtF2Result, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox78, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox79, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox80, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox81, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox82, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSf2ShikiF2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSf2ShikiTv, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSf2Result, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSf2HikakuResult, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRvQvTeigiShiki, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtF1Shiki1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtF1ShikiHx, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtF1ShikiSinFai1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtF1Result, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSf1ShikiF1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSf1ShikiTv, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSf1Result, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFbShiki1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFbShikiHxb, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFbShikiSinFai1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox39, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFbResult, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox41, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox42, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox43, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox44, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSfbShikiFb, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSfbShikiTv, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSfbResult, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSf1HikakuResult, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSfbHikakuResult, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox51, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox52, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox53, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox87, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox97, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSfbShikiN, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox54, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox55, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox56, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox57, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox58, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox59, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox60, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFai2ShikiS1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFai2ShikiH1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox63, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFai2Result, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox88, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox89, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox90, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'no4_2_RouteShisen
        '
        Me.no4_2_RouteShisen.ColumnSpacing = 0.0!
        Me.no4_2_RouteShisen.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.TextBox65, Me.TextBox66, Me.TextBox67, Me.TextBox68, Me.TextBox69, Me.txtF2Shiki1, Me.TextBox71, Me.txtF2ShikiRy, Me.TextBox73, Me.TextBox74, Me.TextBox75, Me.txtF2ShikiSinFai2, Me.txtF2Result, Me.TextBox78, Me.TextBox79, Me.TextBox80, Me.TextBox81, Me.TextBox82, Me.txtSf2ShikiF2, Me.txtSf2ShikiTv, Me.txtSf2Result, Me.txtSf2HikakuResult, Me.TextBox10})
        Me.no4_2_RouteShisen.Height = 2.083333!
        Me.no4_2_RouteShisen.Name = "no4_2_RouteShisen"
        '
        'TextBox65
        '
        Me.TextBox65.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox65.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox65.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox65.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox65.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox65.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox65.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox65.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox65.CanGrow = False
        Me.TextBox65.Height = 0.1979167!
        Me.TextBox65.Left = 0.5905512!
        Me.TextBox65.Name = "TextBox65"
        Me.TextBox65.Style = "white-space: nowrap; "
        Me.TextBox65.Text = "F  = ―――――――――― = ―――――――――――――――――――"
        Me.TextBox65.Top = 0.2720636!
        Me.TextBox65.Width = 4.465546!
        '
        'TextBox66
        '
        Me.TextBox66.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox66.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox66.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox66.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox66.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox66.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox66.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox66.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox66.CanGrow = False
        Me.TextBox66.Height = 0.08662282!
        Me.TextBox66.Left = 0.6530512!
        Me.TextBox66.Name = "TextBox66"
        Me.TextBox66.Style = "font-size: 5pt; white-space: nowrap; vertical-align: top; "
        Me.TextBox66.Text = "2"
        Me.TextBox66.Top = 0.3470638!
        Me.TextBox66.Width = 0.08333334!
        '
        'TextBox67
        '
        Me.TextBox67.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox67.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox67.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox67.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox67.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox67.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox67.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox67.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox67.CanGrow = False
        Me.TextBox67.Height = 0.1805556!
        Me.TextBox67.Left = 1.436947!
        Me.TextBox67.Name = "TextBox67"
        Me.TextBox67.Style = "text-align: center; white-space: nowrap; vertical-align: bottom; "
        Me.TextBox67.Text = "Pws・As・h"
        Me.TextBox67.Top = 0.0357867!
        Me.TextBox67.Width = 0.7086988!
        '
        'TextBox68
        '
        Me.TextBox68.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox68.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox68.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox68.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox68.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox68.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox68.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox68.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox68.CanGrow = False
        Me.TextBox68.Height = 0.1805556!
        Me.TextBox68.Left = 1.436947!
        Me.TextBox68.Name = "TextBox68"
        Me.TextBox68.Style = "text-align: center; white-space: nowrap; vertical-align: top; "
        Me.TextBox68.Text = "2"
        Me.TextBox68.Top = 0.2232862!
        Me.TextBox68.Width = 0.7086988!
        '
        'TextBox69
        '
        Me.TextBox69.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox69.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox69.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox69.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox69.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox69.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox69.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox69.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox69.CanGrow = False
        Me.TextBox69.Height = 0.1979167!
        Me.TextBox69.Left = 0.9080115!
        Me.TextBox69.Name = "TextBox69"
        Me.TextBox69.Style = "white-space: nowrap; "
        Me.TextBox69.Text = "Ry + m・――――――"
        Me.TextBox69.Top = 0.1223612!
        Me.TextBox69.Width = 1.313079!
        '
        'txtF2Shiki1
        '
        Me.txtF2Shiki1.Border.BottomColor = System.Drawing.Color.Black
        Me.txtF2Shiki1.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF2Shiki1.Border.LeftColor = System.Drawing.Color.Black
        Me.txtF2Shiki1.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF2Shiki1.Border.RightColor = System.Drawing.Color.Black
        Me.txtF2Shiki1.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF2Shiki1.Border.TopColor = System.Drawing.Color.Black
        Me.txtF2Shiki1.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF2Shiki1.CanGrow = False
        Me.txtF2Shiki1.Height = 0.1805556!
        Me.txtF2Shiki1.Left = 3.467041!
        Me.txtF2Shiki1.Name = "txtF2Shiki1"
        Me.txtF2Shiki1.Style = "text-align: center; white-space: nowrap; vertical-align: bottom; "
        Me.txtF2Shiki1.Text = "{0}×{1}×{2}"
        Me.txtF2Shiki1.Top = 0.02513916!
        Me.txtF2Shiki1.Width = 1.235319!
        '
        'TextBox71
        '
        Me.TextBox71.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox71.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox71.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox71.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox71.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox71.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox71.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox71.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox71.CanGrow = False
        Me.TextBox71.Height = 0.1805556!
        Me.TextBox71.Left = 3.467041!
        Me.TextBox71.Name = "TextBox71"
        Me.TextBox71.Style = "text-align: center; white-space: nowrap; vertical-align: top; "
        Me.TextBox71.Text = "2"
        Me.TextBox71.Top = 0.2230559!
        Me.TextBox71.Width = 1.235319!
        '
        'txtF2ShikiRy
        '
        Me.txtF2ShikiRy.Border.BottomColor = System.Drawing.Color.Black
        Me.txtF2ShikiRy.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF2ShikiRy.Border.LeftColor = System.Drawing.Color.Black
        Me.txtF2ShikiRy.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF2ShikiRy.Border.RightColor = System.Drawing.Color.Black
        Me.txtF2ShikiRy.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF2ShikiRy.Border.TopColor = System.Drawing.Color.Black
        Me.txtF2ShikiRy.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF2ShikiRy.CanGrow = False
        Me.txtF2ShikiRy.Height = 0.1979167!
        Me.txtF2ShikiRy.Left = 2.460095!
        Me.txtF2ShikiRy.Name = "txtF2ShikiRy"
        Me.txtF2ShikiRy.Style = "text-align: center; white-space: nowrap; "
        Me.txtF2ShikiRy.Text = "@@@@"
        Me.txtF2ShikiRy.Top = 0.1223612!
        Me.txtF2ShikiRy.Width = 0.5179703!
        '
        'TextBox73
        '
        Me.TextBox73.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox73.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox73.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox73.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox73.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox73.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox73.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox73.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox73.CanGrow = False
        Me.TextBox73.Height = 0.1979167!
        Me.TextBox73.Left = 3.009864!
        Me.TextBox73.Name = "TextBox73"
        Me.TextBox73.Style = "text-align: left; white-space: nowrap; "
        Me.TextBox73.Text = "+ 2 × ――――――――――"
        Me.TextBox73.Top = 0.1223612!
        Me.TextBox73.Width = 2.021382!
        '
        'TextBox74
        '
        Me.TextBox74.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox74.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox74.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox74.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox74.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox74.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox74.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox74.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox74.CanGrow = False
        Me.TextBox74.Height = 0.1979167!
        Me.TextBox74.Left = 0.9075155!
        Me.TextBox74.Name = "TextBox74"
        Me.TextBox74.Style = "text-align: center; white-space: nowrap; "
        Me.TextBox74.Text = "sinφ"
        Me.TextBox74.Top = 0.3564883!
        Me.TextBox74.Width = 1.30787!
        '
        'TextBox75
        '
        Me.TextBox75.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox75.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox75.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox75.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox75.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox75.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox75.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox75.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox75.CanGrow = False
        Me.TextBox75.Height = 0.08662282!
        Me.TextBox75.Left = 1.686451!
        Me.TextBox75.Name = "TextBox75"
        Me.TextBox75.Style = "font-size: 5pt; white-space: nowrap; vertical-align: top; "
        Me.TextBox75.Text = "2"
        Me.TextBox75.Top = 0.4514464!
        Me.TextBox75.Width = 0.08333334!
        '
        'txtF2ShikiSinFai2
        '
        Me.txtF2ShikiSinFai2.Border.BottomColor = System.Drawing.Color.Black
        Me.txtF2ShikiSinFai2.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF2ShikiSinFai2.Border.LeftColor = System.Drawing.Color.Black
        Me.txtF2ShikiSinFai2.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF2ShikiSinFai2.Border.RightColor = System.Drawing.Color.Black
        Me.txtF2ShikiSinFai2.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF2ShikiSinFai2.Border.TopColor = System.Drawing.Color.Black
        Me.txtF2ShikiSinFai2.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF2ShikiSinFai2.CanGrow = False
        Me.txtF2ShikiSinFai2.Height = 0.1979167!
        Me.txtF2ShikiSinFai2.Left = 2.491345!
        Me.txtF2ShikiSinFai2.Name = "txtF2ShikiSinFai2"
        Me.txtF2ShikiSinFai2.Style = "text-align: center; white-space: nowrap; "
        Me.txtF2ShikiSinFai2.Text = "sin{0}"
        Me.txtF2ShikiSinFai2.Top = 0.3699805!
        Me.txtF2ShikiSinFai2.Width = 2.149306!
        '
        'txtF2Result
        '
        Me.txtF2Result.Border.BottomColor = System.Drawing.Color.Black
        Me.txtF2Result.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF2Result.Border.LeftColor = System.Drawing.Color.Black
        Me.txtF2Result.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF2Result.Border.RightColor = System.Drawing.Color.Black
        Me.txtF2Result.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF2Result.Border.TopColor = System.Drawing.Color.Black
        Me.txtF2Result.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF2Result.CanGrow = False
        Me.txtF2Result.Height = 0.1979167!
        Me.txtF2Result.Left = 0.9285142!
        Me.txtF2Result.Name = "txtF2Result"
        Me.txtF2Result.Style = "white-space: nowrap; "
        Me.txtF2Result.Text = "{0} [{1}]"
        Me.txtF2Result.Top = 0.6178975!
        Me.txtF2Result.Width = 2.826389!
        '
        'TextBox78
        '
        Me.TextBox78.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox78.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox78.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox78.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox78.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox78.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox78.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox78.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox78.CanGrow = False
        Me.TextBox78.Height = 0.1968504!
        Me.TextBox78.Left = 0.5905512!
        Me.TextBox78.Name = "TextBox78"
        Me.TextBox78.Style = "white-space: nowrap; "
        Me.TextBox78.Text = "   ="
        Me.TextBox78.Top = 0.6178971!
        Me.TextBox78.Width = 0.3346457!
        '
        'TextBox79
        '
        Me.TextBox79.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox79.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox79.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox79.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox79.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox79.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox79.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox79.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox79.CanGrow = False
        Me.TextBox79.Height = 0.1979167!
        Me.TextBox79.Left = 0.5905512!
        Me.TextBox79.Name = "TextBox79"
        Me.TextBox79.Style = "white-space: nowrap; "
        Me.TextBox79.Text = "安全率"
        Me.TextBox79.Top = 0.9418309!
        Me.TextBox79.Width = 0.805555!
        '
        'TextBox80
        '
        Me.TextBox80.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox80.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox80.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox80.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox80.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox80.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox80.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox80.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox80.CanGrow = False
        Me.TextBox80.Height = 0.1979167!
        Me.TextBox80.Left = 0.5905512!
        Me.TextBox80.Name = "TextBox80"
        Me.TextBox80.Style = "white-space: nowrap; "
        Me.TextBox80.Text = "sf2 = ―― = ――――― ="
        Me.TextBox80.Top = 1.308498!
        Me.TextBox80.Width = 1.657986!
        '
        'TextBox81
        '
        Me.TextBox81.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox81.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox81.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox81.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox81.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox81.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox81.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox81.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox81.CanGrow = False
        Me.TextBox81.Height = 0.1805556!
        Me.TextBox81.Left = 0.9707595!
        Me.TextBox81.Name = "TextBox81"
        Me.TextBox81.Style = "text-align: center; white-space: nowrap; vertical-align: bottom; "
        Me.TextBox81.Text = "Ty"
        Me.TextBox81.Top = 1.214747!
        Me.TextBox81.Width = 0.2347405!
        '
        'TextBox82
        '
        Me.TextBox82.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox82.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox82.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox82.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox82.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox82.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox82.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox82.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox82.CanGrow = False
        Me.TextBox82.Height = 0.1805556!
        Me.TextBox82.Left = 0.9707595!
        Me.TextBox82.Name = "TextBox82"
        Me.TextBox82.Style = "text-align: center; white-space: nowrap; vertical-align: top; "
        Me.TextBox82.Text = "F "
        Me.TextBox82.Top = 1.412665!
        Me.TextBox82.Width = 0.1579861!
        '
        'txtSf2ShikiF2
        '
        Me.txtSf2ShikiF2.Border.BottomColor = System.Drawing.Color.Black
        Me.txtSf2ShikiF2.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSf2ShikiF2.Border.LeftColor = System.Drawing.Color.Black
        Me.txtSf2ShikiF2.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSf2ShikiF2.Border.RightColor = System.Drawing.Color.Black
        Me.txtSf2ShikiF2.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSf2ShikiF2.Border.TopColor = System.Drawing.Color.Black
        Me.txtSf2ShikiF2.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSf2ShikiF2.CanGrow = False
        Me.txtSf2ShikiF2.Height = 0.1805556!
        Me.txtSf2ShikiF2.Left = 1.403051!
        Me.txtSf2ShikiF2.Name = "txtSf2ShikiF2"
        Me.txtSf2ShikiF2.Style = "text-align: center; white-space: nowrap; vertical-align: top; "
        Me.txtSf2ShikiF2.Text = "@@@"
        Me.txtSf2ShikiF2.Top = 1.412665!
        Me.txtSf2ShikiF2.Width = 0.6566155!
        '
        'txtSf2ShikiTv
        '
        Me.txtSf2ShikiTv.Border.BottomColor = System.Drawing.Color.Black
        Me.txtSf2ShikiTv.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSf2ShikiTv.Border.LeftColor = System.Drawing.Color.Black
        Me.txtSf2ShikiTv.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSf2ShikiTv.Border.RightColor = System.Drawing.Color.Black
        Me.txtSf2ShikiTv.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSf2ShikiTv.Border.TopColor = System.Drawing.Color.Black
        Me.txtSf2ShikiTv.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSf2ShikiTv.CanGrow = False
        Me.txtSf2ShikiTv.Height = 0.1805556!
        Me.txtSf2ShikiTv.Left = 1.403051!
        Me.txtSf2ShikiTv.Name = "txtSf2ShikiTv"
        Me.txtSf2ShikiTv.Style = "text-align: center; white-space: nowrap; vertical-align: bottom; "
        Me.txtSf2ShikiTv.Text = "@@@"
        Me.txtSf2ShikiTv.Top = 1.214747!
        Me.txtSf2ShikiTv.Width = 0.6566155!
        '
        'txtSf2Result
        '
        Me.txtSf2Result.Border.BottomColor = System.Drawing.Color.Black
        Me.txtSf2Result.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSf2Result.Border.LeftColor = System.Drawing.Color.Black
        Me.txtSf2Result.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSf2Result.Border.RightColor = System.Drawing.Color.Black
        Me.txtSf2Result.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSf2Result.Border.TopColor = System.Drawing.Color.Black
        Me.txtSf2Result.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSf2Result.CanGrow = False
        Me.txtSf2Result.Height = 0.1979167!
        Me.txtSf2Result.Left = 2.248537!
        Me.txtSf2Result.Name = "txtSf2Result"
        Me.txtSf2Result.Style = "white-space: nowrap; "
        Me.txtSf2Result.Text = "@@@"
        Me.txtSf2Result.Top = 1.308498!
        Me.txtSf2Result.Width = 1.16493!
        '
        'txtSf2HikakuResult
        '
        Me.txtSf2HikakuResult.Border.BottomColor = System.Drawing.Color.Black
        Me.txtSf2HikakuResult.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSf2HikakuResult.Border.LeftColor = System.Drawing.Color.Black
        Me.txtSf2HikakuResult.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSf2HikakuResult.Border.RightColor = System.Drawing.Color.Black
        Me.txtSf2HikakuResult.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSf2HikakuResult.Border.TopColor = System.Drawing.Color.Black
        Me.txtSf2HikakuResult.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSf2HikakuResult.CanGrow = False
        Me.txtSf2HikakuResult.Height = 0.1979167!
        Me.txtSf2HikakuResult.Left = 0.5905512!
        Me.txtSf2HikakuResult.Name = "txtSf2HikakuResult"
        Me.txtSf2HikakuResult.Style = "white-space: nowrap; "
        Me.txtSf2HikakuResult.Text = "∴ sf2(= {0} ) > sf(= {1} ) ・・・・・ OK"
        Me.txtSf2HikakuResult.Top = 1.680027!
        Me.txtSf2HikakuResult.Width = 6.061494!
        '
        'TextBox10
        '
        Me.TextBox10.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox10.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox10.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox10.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox10.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox10.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox10.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox10.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox10.CanGrow = False
        Me.TextBox10.Height = 0.08662282!
        Me.TextBox10.Left = 1.07986!
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Style = "font-size: 5pt; white-space: nowrap; vertical-align: top; "
        Me.TextBox10.Text = "2"
        Me.TextBox10.Top = 1.459338!
        Me.TextBox10.Width = 0.08333334!
        '
        'no4_1_RouteSuityokuShisen
        '
        Me.no4_1_RouteSuityokuShisen.CanShrink = True
        Me.no4_1_RouteSuityokuShisen.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.TextBox1, Me.TextBox2, Me.TextBox3, Me.TextBox4, Me.TextBox5, Me.txtRvQvTeigiShiki, Me.TextBox11, Me.TextBox6, Me.TextBox7, Me.TextBox8, Me.TextBox9, Me.txtF1Shiki1, Me.TextBox12, Me.txtF1ShikiHx, Me.TextBox14, Me.txtF1ShikiSinFai1, Me.TextBox16, Me.txtF1Result, Me.TextBox18, Me.TextBox19, Me.TextBox20, Me.TextBox21, Me.TextBox22, Me.txtSf1ShikiF1, Me.txtSf1ShikiTv, Me.txtSf1Result, Me.TextBox26, Me.TextBox27, Me.TextBox28, Me.TextBox29, Me.TextBox30, Me.TextBox31, Me.txtFbShiki1, Me.TextBox33, Me.txtFbShikiHxb, Me.TextBox35, Me.TextBox36, Me.TextBox37, Me.txtFbShikiSinFai1, Me.TextBox39, Me.txtFbResult, Me.TextBox41, Me.TextBox42, Me.TextBox43, Me.TextBox44, Me.txtSfbShikiFb, Me.txtSfbShikiTv, Me.txtSfbResult, Me.txtSf1HikakuResult, Me.txtSfbHikakuResult, Me.TextBox51, Me.TextBox52, Me.TextBox53, Me.TextBox87, Me.TextBox13, Me.TextBox97, Me.txtSfbShikiN})
        Me.no4_1_RouteSuityokuShisen.Height = 6.125!
        Me.no4_1_RouteSuityokuShisen.Name = "no4_1_RouteSuityokuShisen"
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
        Me.TextBox1.Text = "4.支線の強度検討"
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
        Me.TextBox2.Text = "(1) ルート直角方向の支線の検討"
        Me.TextBox2.Top = 0.1968504!
        Me.TextBox2.Width = 2.076388!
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
        Me.TextBox3.Left = 0.3937007!
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Style = "white-space: nowrap; "
        Me.TextBox3.Text = "a) 作業時"
        Me.TextBox3.Top = 0.3937007!
        Me.TextBox3.Width = 0.805555!
        '
        'TextBox4
        '
        Me.TextBox4.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox4.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox4.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox4.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox4.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox4.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox4.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox4.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox4.CanGrow = False
        Me.TextBox4.Height = 0.1979167!
        Me.TextBox4.Left = 0.5905512!
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Style = "white-space: nowrap; "
        Me.TextBox4.Text = "支線張力"
        Me.TextBox4.Top = 0.5905512!
        Me.TextBox4.Width = 0.805555!
        '
        'TextBox5
        '
        Me.TextBox5.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox5.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox5.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox5.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox5.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox5.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox5.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox5.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox5.CanGrow = False
        Me.TextBox5.Height = 0.1979167!
        Me.TextBox5.Left = 0.5905512!
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Style = "white-space: nowrap; "
        Me.TextBox5.Text = "F  = ―――――――――― = ―――――――――――――――――――"
        Me.TextBox5.Top = 1.103051!
        Me.TextBox5.Width = 4.881944!
        '
        'txtRvQvTeigiShiki
        '
        Me.txtRvQvTeigiShiki.Border.BottomColor = System.Drawing.Color.Black
        Me.txtRvQvTeigiShiki.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtRvQvTeigiShiki.Border.LeftColor = System.Drawing.Color.Black
        Me.txtRvQvTeigiShiki.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtRvQvTeigiShiki.Border.RightColor = System.Drawing.Color.Black
        Me.txtRvQvTeigiShiki.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtRvQvTeigiShiki.Border.TopColor = System.Drawing.Color.Black
        Me.txtRvQvTeigiShiki.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtRvQvTeigiShiki.CanGrow = False
        Me.txtRvQvTeigiShiki.Height = 0.1805556!
        Me.txtRvQvTeigiShiki.Left = 1.449348!
        Me.txtRvQvTeigiShiki.Name = "txtRvQvTeigiShiki"
        Me.txtRvQvTeigiShiki.Style = "text-align: center; white-space: nowrap; vertical-align: bottom; "
        Me.txtRvQvTeigiShiki.Text = "Pws・Ax・h"
        Me.txtRvQvTeigiShiki.Top = 0.8426344!
        Me.txtRvQvTeigiShiki.Width = 0.7086988!
        '
        'TextBox11
        '
        Me.TextBox11.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox11.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox11.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox11.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox11.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox11.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox11.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox11.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox11.CanGrow = False
        Me.TextBox11.Height = 0.1805556!
        Me.TextBox11.Left = 1.449348!
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Style = "text-align: center; white-space: nowrap; vertical-align: top; "
        Me.TextBox11.Text = "2"
        Me.TextBox11.Top = 1.030135!
        Me.TextBox11.Width = 0.7086988!
        '
        'TextBox6
        '
        Me.TextBox6.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox6.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox6.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox6.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox6.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox6.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox6.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox6.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox6.CanGrow = False
        Me.TextBox6.Height = 0.1979167!
        Me.TextBox6.Left = 0.9204122!
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Style = "white-space: nowrap; "
        Me.TextBox6.Text = "Hx + m・――――――"
        Me.TextBox6.Top = 0.9292086!
        Me.TextBox6.Width = 1.234954!
        '
        'TextBox7
        '
        Me.TextBox7.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox7.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox7.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox7.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox7.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox7.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox7.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox7.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox7.CanGrow = False
        Me.TextBox7.Height = 0.1979167!
        Me.TextBox7.Left = 0.9204122!
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Style = "text-align: center; white-space: nowrap; "
        Me.TextBox7.Text = "sinφ"
        Me.TextBox7.Top = 1.202124!
        Me.TextBox7.Width = 1.234954!
        '
        'TextBox8
        '
        Me.TextBox8.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox8.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox8.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox8.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox8.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox8.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox8.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox8.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox8.CanGrow = False
        Me.TextBox8.Height = 0.08662282!
        Me.TextBox8.Left = 0.6634679!
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Style = "font-size: 5pt; white-space: nowrap; vertical-align: top; "
        Me.TextBox8.Text = "1"
        Me.TextBox8.Top = 1.175968!
        Me.TextBox8.Width = 0.08333334!
        '
        'TextBox9
        '
        Me.TextBox9.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox9.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox9.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox9.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox9.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox9.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox9.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox9.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox9.CanGrow = False
        Me.TextBox9.Height = 0.08662282!
        Me.TextBox9.Left = 1.678514!
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Style = "font-size: 5pt; white-space: nowrap; vertical-align: top; "
        Me.TextBox9.Text = "1"
        Me.TextBox9.Top = 1.286665!
        Me.TextBox9.Width = 0.08333334!
        '
        'txtF1Shiki1
        '
        Me.txtF1Shiki1.Border.BottomColor = System.Drawing.Color.Black
        Me.txtF1Shiki1.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF1Shiki1.Border.LeftColor = System.Drawing.Color.Black
        Me.txtF1Shiki1.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF1Shiki1.Border.RightColor = System.Drawing.Color.Black
        Me.txtF1Shiki1.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF1Shiki1.Border.TopColor = System.Drawing.Color.Black
        Me.txtF1Shiki1.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF1Shiki1.CanGrow = False
        Me.txtF1Shiki1.Height = 0.1805556!
        Me.txtF1Shiki1.Left = 3.41694!
        Me.txtF1Shiki1.Name = "txtF1Shiki1"
        Me.txtF1Shiki1.Style = "text-align: center; white-space: nowrap; vertical-align: bottom; "
        Me.txtF1Shiki1.Text = "{0}×{1}×{2}"
        Me.txtF1Shiki1.Top = 0.8319864!
        Me.txtF1Shiki1.Width = 1.235319!
        '
        'TextBox12
        '
        Me.TextBox12.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox12.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox12.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox12.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox12.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox12.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox12.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox12.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox12.CanGrow = False
        Me.TextBox12.Height = 0.1805556!
        Me.TextBox12.Left = 3.41694!
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Style = "text-align: center; white-space: nowrap; vertical-align: top; "
        Me.TextBox12.Text = "2"
        Me.TextBox12.Top = 1.029903!
        Me.TextBox12.Width = 1.235319!
        '
        'txtF1ShikiHx
        '
        Me.txtF1ShikiHx.Border.BottomColor = System.Drawing.Color.Black
        Me.txtF1ShikiHx.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF1ShikiHx.Border.LeftColor = System.Drawing.Color.Black
        Me.txtF1ShikiHx.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF1ShikiHx.Border.RightColor = System.Drawing.Color.Black
        Me.txtF1ShikiHx.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF1ShikiHx.Border.TopColor = System.Drawing.Color.Black
        Me.txtF1ShikiHx.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF1ShikiHx.CanGrow = False
        Me.txtF1ShikiHx.Height = 0.1979167!
        Me.txtF1ShikiHx.Left = 2.378745!
        Me.txtF1ShikiHx.Name = "txtF1ShikiHx"
        Me.txtF1ShikiHx.Style = "text-align: center; white-space: nowrap; "
        Me.txtF1ShikiHx.Text = "@@@@"
        Me.txtF1ShikiHx.Top = 0.9292086!
        Me.txtF1ShikiHx.Width = 0.5963372!
        '
        'TextBox14
        '
        Me.TextBox14.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox14.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox14.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox14.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox14.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox14.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox14.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox14.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox14.CanGrow = False
        Me.TextBox14.Height = 0.1979167!
        Me.TextBox14.Left = 2.97018!
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Style = "text-align: left; white-space: nowrap; "
        Me.TextBox14.Text = "+ 2 × ――――――――――"
        Me.TextBox14.Top = 0.9292086!
        Me.TextBox14.Width = 1.697917!
        '
        'txtF1ShikiSinFai1
        '
        Me.txtF1ShikiSinFai1.Border.BottomColor = System.Drawing.Color.Black
        Me.txtF1ShikiSinFai1.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF1ShikiSinFai1.Border.LeftColor = System.Drawing.Color.Black
        Me.txtF1ShikiSinFai1.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF1ShikiSinFai1.Border.RightColor = System.Drawing.Color.Black
        Me.txtF1ShikiSinFai1.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF1ShikiSinFai1.Border.TopColor = System.Drawing.Color.Black
        Me.txtF1ShikiSinFai1.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF1ShikiSinFai1.CanGrow = False
        Me.txtF1ShikiSinFai1.Height = 0.1979167!
        Me.txtF1ShikiSinFai1.Left = 2.361384!
        Me.txtF1ShikiSinFai1.Name = "txtF1ShikiSinFai1"
        Me.txtF1ShikiSinFai1.Style = "text-align: center; white-space: nowrap; "
        Me.txtF1ShikiSinFai1.Text = "sin{0}"
        Me.txtF1ShikiSinFai1.Top = 1.202124!
        Me.txtF1ShikiSinFai1.Width = 2.149306!
        '
        'TextBox16
        '
        Me.TextBox16.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox16.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox16.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox16.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox16.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox16.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox16.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox16.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox16.CanGrow = False
        Me.TextBox16.Height = 0.1979167!
        Me.TextBox16.Left = 0.5905512!
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Style = "white-space: nowrap; "
        Me.TextBox16.Text = "   ="
        Me.TextBox16.Top = 1.459302!
        Me.TextBox16.Width = 0.3379631!
        '
        'txtF1Result
        '
        Me.txtF1Result.Border.BottomColor = System.Drawing.Color.Black
        Me.txtF1Result.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF1Result.Border.LeftColor = System.Drawing.Color.Black
        Me.txtF1Result.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF1Result.Border.RightColor = System.Drawing.Color.Black
        Me.txtF1Result.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF1Result.Border.TopColor = System.Drawing.Color.Black
        Me.txtF1Result.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF1Result.CanGrow = False
        Me.txtF1Result.Height = 0.1979167!
        Me.txtF1Result.Left = 0.9285142!
        Me.txtF1Result.Name = "txtF1Result"
        Me.txtF1Result.Style = "white-space: nowrap; "
        Me.txtF1Result.Text = "{0} [{1}]"
        Me.txtF1Result.Top = 1.459302!
        Me.txtF1Result.Width = 2.826389!
        '
        'TextBox18
        '
        Me.TextBox18.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox18.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox18.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox18.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox18.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox18.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox18.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox18.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox18.CanGrow = False
        Me.TextBox18.Height = 0.1979167!
        Me.TextBox18.Left = 0.5905512!
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Style = "white-space: nowrap; "
        Me.TextBox18.Text = "安全率"
        Me.TextBox18.Top = 1.790552!
        Me.TextBox18.Width = 0.805555!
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
        Me.TextBox19.Left = 0.5905512!
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Style = "white-space: nowrap; "
        Me.TextBox19.Text = "sf1 = ―― = ――――― ="
        Me.TextBox19.Top = 2.157218!
        Me.TextBox19.Width = 1.657986!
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
        Me.TextBox20.Height = 0.1805556!
        Me.TextBox20.Left = 0.9707595!
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Style = "text-align: center; white-space: nowrap; vertical-align: bottom; "
        Me.TextBox20.Text = "Tv"
        Me.TextBox20.Top = 2.063468!
        Me.TextBox20.Width = 0.2347405!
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
        Me.TextBox21.Height = 0.1805556!
        Me.TextBox21.Left = 0.9707595!
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Style = "text-align: center; white-space: nowrap; vertical-align: top; "
        Me.TextBox21.Text = "F"
        Me.TextBox21.Top = 2.261385!
        Me.TextBox21.Width = 0.1744335!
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
        Me.TextBox22.Height = 0.08662282!
        Me.TextBox22.Left = 1.074927!
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Style = "font-size: 5pt; white-space: nowrap; vertical-align: top; "
        Me.TextBox22.Text = "1"
        Me.TextBox22.Top = 2.316757!
        Me.TextBox22.Width = 0.08333334!
        '
        'txtSf1ShikiF1
        '
        Me.txtSf1ShikiF1.Border.BottomColor = System.Drawing.Color.Black
        Me.txtSf1ShikiF1.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSf1ShikiF1.Border.LeftColor = System.Drawing.Color.Black
        Me.txtSf1ShikiF1.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSf1ShikiF1.Border.RightColor = System.Drawing.Color.Black
        Me.txtSf1ShikiF1.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSf1ShikiF1.Border.TopColor = System.Drawing.Color.Black
        Me.txtSf1ShikiF1.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSf1ShikiF1.CanGrow = False
        Me.txtSf1ShikiF1.Height = 0.1805556!
        Me.txtSf1ShikiF1.Left = 1.403051!
        Me.txtSf1ShikiF1.Name = "txtSf1ShikiF1"
        Me.txtSf1ShikiF1.Style = "text-align: center; white-space: nowrap; vertical-align: top; "
        Me.txtSf1ShikiF1.Text = "@@@"
        Me.txtSf1ShikiF1.Top = 2.261385!
        Me.txtSf1ShikiF1.Width = 0.6566155!
        '
        'txtSf1ShikiTv
        '
        Me.txtSf1ShikiTv.Border.BottomColor = System.Drawing.Color.Black
        Me.txtSf1ShikiTv.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSf1ShikiTv.Border.LeftColor = System.Drawing.Color.Black
        Me.txtSf1ShikiTv.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSf1ShikiTv.Border.RightColor = System.Drawing.Color.Black
        Me.txtSf1ShikiTv.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSf1ShikiTv.Border.TopColor = System.Drawing.Color.Black
        Me.txtSf1ShikiTv.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSf1ShikiTv.CanGrow = False
        Me.txtSf1ShikiTv.Height = 0.1805556!
        Me.txtSf1ShikiTv.Left = 1.403051!
        Me.txtSf1ShikiTv.Name = "txtSf1ShikiTv"
        Me.txtSf1ShikiTv.Style = "text-align: center; white-space: nowrap; vertical-align: bottom; "
        Me.txtSf1ShikiTv.Text = "@@@"
        Me.txtSf1ShikiTv.Top = 2.063468!
        Me.txtSf1ShikiTv.Width = 0.6566155!
        '
        'txtSf1Result
        '
        Me.txtSf1Result.Border.BottomColor = System.Drawing.Color.Black
        Me.txtSf1Result.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSf1Result.Border.LeftColor = System.Drawing.Color.Black
        Me.txtSf1Result.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSf1Result.Border.RightColor = System.Drawing.Color.Black
        Me.txtSf1Result.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSf1Result.Border.TopColor = System.Drawing.Color.Black
        Me.txtSf1Result.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSf1Result.CanGrow = False
        Me.txtSf1Result.Height = 0.1979167!
        Me.txtSf1Result.Left = 2.248537!
        Me.txtSf1Result.Name = "txtSf1Result"
        Me.txtSf1Result.Style = "white-space: nowrap; "
        Me.txtSf1Result.Text = "@@@"
        Me.txtSf1Result.Top = 2.157218!
        Me.txtSf1Result.Width = 1.16493!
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
        Me.TextBox26.Left = 0.3937007!
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.Style = "white-space: nowrap; "
        Me.TextBox26.Text = "b) 暴風時"
        Me.TextBox26.Top = 2.979118!
        Me.TextBox26.Width = 0.805555!
        '
        'TextBox27
        '
        Me.TextBox27.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox27.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox27.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox27.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox27.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox27.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox27.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox27.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox27.CanGrow = False
        Me.TextBox27.Height = 0.1979167!
        Me.TextBox27.Left = 0.5905512!
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.Style = "white-space: nowrap; "
        Me.TextBox27.Text = "支線張力"
        Me.TextBox27.Top = 3.177034!
        Me.TextBox27.Width = 0.805555!
        '
        'TextBox28
        '
        Me.TextBox28.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox28.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox28.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox28.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox28.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox28.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox28.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox28.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox28.CanGrow = False
        Me.TextBox28.Height = 0.1979167!
        Me.TextBox28.Left = 0.5905512!
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox28.Style = "white-space: nowrap; "
        Me.TextBox28.Text = "Fb = ――――――――――― = ―――――――――――――――――――"
        Me.TextBox28.Top = 3.698885!
        Me.TextBox28.Width = 4.881944!
        '
        'TextBox29
        '
        Me.TextBox29.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox29.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox29.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox29.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox29.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox29.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox29.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox29.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox29.CanGrow = False
        Me.TextBox29.Height = 0.1805556!
        Me.TextBox29.Left = 1.522264!
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.Style = "text-align: center; white-space: nowrap; vertical-align: bottom; "
        Me.TextBox29.Text = "Pwb・Ax・h"
        Me.TextBox29.Top = 3.452587!
        Me.TextBox29.Width = 0.7086988!
        '
        'TextBox30
        '
        Me.TextBox30.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox30.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox30.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox30.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox30.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox30.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox30.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox30.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox30.CanGrow = False
        Me.TextBox30.Height = 0.1805556!
        Me.TextBox30.Left = 1.522264!
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox30.Style = "text-align: center; white-space: nowrap; vertical-align: top; "
        Me.TextBox30.Text = "2"
        Me.TextBox30.Top = 3.640087!
        Me.TextBox30.Width = 0.7086988!
        '
        'TextBox31
        '
        Me.TextBox31.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox31.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox31.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox31.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox31.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox31.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox31.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox31.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox31.CanGrow = False
        Me.TextBox31.Height = 0.1979167!
        Me.TextBox31.Left = 0.9204122!
        Me.TextBox31.Name = "TextBox31"
        Me.TextBox31.Style = "white-space: nowrap; "
        Me.TextBox31.Text = "Hxb + m・――――――"
        Me.TextBox31.Top = 3.539162!
        Me.TextBox31.Width = 1.313079!
        '
        'txtFbShiki1
        '
        Me.txtFbShiki1.Border.BottomColor = System.Drawing.Color.Black
        Me.txtFbShiki1.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFbShiki1.Border.LeftColor = System.Drawing.Color.Black
        Me.txtFbShiki1.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFbShiki1.Border.RightColor = System.Drawing.Color.Black
        Me.txtFbShiki1.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFbShiki1.Border.TopColor = System.Drawing.Color.Black
        Me.txtFbShiki1.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFbShiki1.CanGrow = False
        Me.txtFbShiki1.Height = 0.1805556!
        Me.txtFbShiki1.Left = 3.510691!
        Me.txtFbShiki1.Name = "txtFbShiki1"
        Me.txtFbShiki1.Style = "text-align: center; white-space: nowrap; vertical-align: bottom; "
        Me.txtFbShiki1.Text = "{0}×{1}×{2}"
        Me.txtFbShiki1.Top = 3.452357!
        Me.txtFbShiki1.Width = 1.235319!
        '
        'TextBox33
        '
        Me.TextBox33.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox33.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox33.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox33.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox33.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox33.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox33.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox33.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox33.CanGrow = False
        Me.TextBox33.Height = 0.1805556!
        Me.TextBox33.Left = 3.510691!
        Me.TextBox33.Name = "TextBox33"
        Me.TextBox33.Style = "text-align: center; white-space: nowrap; vertical-align: top; "
        Me.TextBox33.Text = "2"
        Me.TextBox33.Top = 3.639857!
        Me.TextBox33.Width = 1.235319!
        '
        'txtFbShikiHxb
        '
        Me.txtFbShikiHxb.Border.BottomColor = System.Drawing.Color.Black
        Me.txtFbShikiHxb.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFbShikiHxb.Border.LeftColor = System.Drawing.Color.Black
        Me.txtFbShikiHxb.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFbShikiHxb.Border.RightColor = System.Drawing.Color.Black
        Me.txtFbShikiHxb.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFbShikiHxb.Border.TopColor = System.Drawing.Color.Black
        Me.txtFbShikiHxb.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFbShikiHxb.CanGrow = False
        Me.txtFbShikiHxb.Height = 0.1979167!
        Me.txtFbShikiHxb.Left = 2.472495!
        Me.txtFbShikiHxb.Name = "txtFbShikiHxb"
        Me.txtFbShikiHxb.Style = "text-align: center; white-space: nowrap; "
        Me.txtFbShikiHxb.Text = "@@@@"
        Me.txtFbShikiHxb.Top = 3.539162!
        Me.txtFbShikiHxb.Width = 0.5963372!
        '
        'TextBox35
        '
        Me.TextBox35.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox35.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox35.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox35.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox35.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox35.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox35.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox35.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox35.CanGrow = False
        Me.TextBox35.Height = 0.1979167!
        Me.TextBox35.Left = 3.063931!
        Me.TextBox35.Name = "TextBox35"
        Me.TextBox35.Style = "text-align: left; white-space: nowrap; "
        Me.TextBox35.Text = "+ 2 × ――――――――――"
        Me.TextBox35.Top = 3.539162!
        Me.TextBox35.Width = 1.697917!
        '
        'TextBox36
        '
        Me.TextBox36.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox36.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox36.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox36.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox36.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox36.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox36.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox36.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox36.CanGrow = False
        Me.TextBox36.Height = 0.1979167!
        Me.TextBox36.Left = 0.9308289!
        Me.TextBox36.Name = "TextBox36"
        Me.TextBox36.Style = "text-align: center; white-space: nowrap; "
        Me.TextBox36.Text = "sinφ"
        Me.TextBox36.Top = 3.797957!
        Me.TextBox36.Width = 1.30787!
        '
        'TextBox37
        '
        Me.TextBox37.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox37.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox37.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox37.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox37.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox37.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox37.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox37.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox37.CanGrow = False
        Me.TextBox37.Height = 0.08662282!
        Me.TextBox37.Left = 1.709764!
        Me.TextBox37.Name = "TextBox37"
        Me.TextBox37.Style = "font-size: 5pt; white-space: nowrap; vertical-align: top; "
        Me.TextBox37.Text = "1"
        Me.TextBox37.Top = 3.892915!
        Me.TextBox37.Width = 0.08333334!
        '
        'txtFbShikiSinFai1
        '
        Me.txtFbShikiSinFai1.Border.BottomColor = System.Drawing.Color.Black
        Me.txtFbShikiSinFai1.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFbShikiSinFai1.Border.LeftColor = System.Drawing.Color.Black
        Me.txtFbShikiSinFai1.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFbShikiSinFai1.Border.RightColor = System.Drawing.Color.Black
        Me.txtFbShikiSinFai1.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFbShikiSinFai1.Border.TopColor = System.Drawing.Color.Black
        Me.txtFbShikiSinFai1.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFbShikiSinFai1.CanGrow = False
        Me.txtFbShikiSinFai1.Height = 0.1979167!
        Me.txtFbShikiSinFai1.Left = 2.465551!
        Me.txtFbShikiSinFai1.Name = "txtFbShikiSinFai1"
        Me.txtFbShikiSinFai1.Style = "text-align: center; white-space: nowrap; "
        Me.txtFbShikiSinFai1.Text = "sin{0}"
        Me.txtFbShikiSinFai1.Top = 3.797957!
        Me.txtFbShikiSinFai1.Width = 2.149306!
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
        Me.TextBox39.Height = 0.1968504!
        Me.TextBox39.Left = 0.5905512!
        Me.TextBox39.Name = "TextBox39"
        Me.TextBox39.Style = "white-space: nowrap; "
        Me.TextBox39.Text = "   ="
        Me.TextBox39.Top = 4.044718!
        Me.TextBox39.Width = 0.3346457!
        '
        'txtFbResult
        '
        Me.txtFbResult.Border.BottomColor = System.Drawing.Color.Black
        Me.txtFbResult.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFbResult.Border.LeftColor = System.Drawing.Color.Black
        Me.txtFbResult.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFbResult.Border.RightColor = System.Drawing.Color.Black
        Me.txtFbResult.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFbResult.Border.TopColor = System.Drawing.Color.Black
        Me.txtFbResult.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFbResult.CanGrow = False
        Me.txtFbResult.Height = 0.1979167!
        Me.txtFbResult.Left = 0.9285142!
        Me.txtFbResult.Name = "txtFbResult"
        Me.txtFbResult.Style = "white-space: nowrap; "
        Me.txtFbResult.Text = "{0} [{1}]"
        Me.txtFbResult.Top = 4.044718!
        Me.txtFbResult.Width = 2.826389!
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
        Me.TextBox41.Height = 0.1979167!
        Me.TextBox41.Left = 0.5905512!
        Me.TextBox41.Name = "TextBox41"
        Me.TextBox41.Style = "white-space: nowrap; "
        Me.TextBox41.Text = "安全率"
        Me.TextBox41.Top = 4.360691!
        Me.TextBox41.Width = 0.805555!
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
        Me.TextBox42.Height = 0.1979167!
        Me.TextBox42.Left = 0.5905512!
        Me.TextBox42.Name = "TextBox42"
        Me.TextBox42.Style = "white-space: nowrap; "
        Me.TextBox42.Text = "sfb = ――― = ―――――――― ="
        Me.TextBox42.Top = 4.727357!
        Me.TextBox42.Width = 2.139757!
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
        Me.TextBox43.Height = 0.1805556!
        Me.TextBox43.Left = 0.9603428!
        Me.TextBox43.Name = "TextBox43"
        Me.TextBox43.Style = "text-align: center; white-space: nowrap; vertical-align: bottom; "
        Me.TextBox43.Text = "Tv・n"
        Me.TextBox43.Top = 4.633606!
        Me.TextBox43.Width = 0.4170322!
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
        Me.TextBox44.Height = 0.1805556!
        Me.TextBox44.Left = 0.9603428!
        Me.TextBox44.Name = "TextBox44"
        Me.TextBox44.Style = "text-align: center; white-space: nowrap; vertical-align: top; "
        Me.TextBox44.Text = "Fb"
        Me.TextBox44.Top = 4.831525!
        Me.TextBox44.Width = 0.4170322!
        '
        'txtSfbShikiFb
        '
        Me.txtSfbShikiFb.Border.BottomColor = System.Drawing.Color.Black
        Me.txtSfbShikiFb.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSfbShikiFb.Border.LeftColor = System.Drawing.Color.Black
        Me.txtSfbShikiFb.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSfbShikiFb.Border.RightColor = System.Drawing.Color.Black
        Me.txtSfbShikiFb.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSfbShikiFb.Border.TopColor = System.Drawing.Color.Black
        Me.txtSfbShikiFb.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSfbShikiFb.CanGrow = False
        Me.txtSfbShikiFb.Height = 0.1805556!
        Me.txtSfbShikiFb.Left = 1.548885!
        Me.txtSfbShikiFb.Name = "txtSfbShikiFb"
        Me.txtSfbShikiFb.Style = "text-align: center; white-space: nowrap; vertical-align: top; "
        Me.txtSfbShikiFb.Text = "@@@"
        Me.txtSfbShikiFb.Top = 4.831525!
        Me.txtSfbShikiFb.Width = 0.9626051!
        '
        'txtSfbShikiTv
        '
        Me.txtSfbShikiTv.Border.BottomColor = System.Drawing.Color.Black
        Me.txtSfbShikiTv.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSfbShikiTv.Border.LeftColor = System.Drawing.Color.Black
        Me.txtSfbShikiTv.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSfbShikiTv.Border.RightColor = System.Drawing.Color.Black
        Me.txtSfbShikiTv.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSfbShikiTv.Border.TopColor = System.Drawing.Color.Black
        Me.txtSfbShikiTv.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSfbShikiTv.CanGrow = False
        Me.txtSfbShikiTv.Height = 0.1805556!
        Me.txtSfbShikiTv.Left = 1.548885!
        Me.txtSfbShikiTv.Name = "txtSfbShikiTv"
        Me.txtSfbShikiTv.Style = "text-align: center; white-space: nowrap; vertical-align: bottom; "
        Me.txtSfbShikiTv.Text = "@@@"
        Me.txtSfbShikiTv.Top = 4.633606!
        Me.txtSfbShikiTv.Width = 0.6566155!
        '
        'txtSfbResult
        '
        Me.txtSfbResult.Border.BottomColor = System.Drawing.Color.Black
        Me.txtSfbResult.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSfbResult.Border.LeftColor = System.Drawing.Color.Black
        Me.txtSfbResult.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSfbResult.Border.RightColor = System.Drawing.Color.Black
        Me.txtSfbResult.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSfbResult.Border.TopColor = System.Drawing.Color.Black
        Me.txtSfbResult.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSfbResult.CanGrow = False
        Me.txtSfbResult.Height = 0.1979167!
        Me.txtSfbResult.Left = 2.730308!
        Me.txtSfbResult.Name = "txtSfbResult"
        Me.txtSfbResult.Style = "white-space: nowrap; "
        Me.txtSfbResult.Text = "@@@"
        Me.txtSfbResult.Top = 4.727357!
        Me.txtSfbResult.Width = 2.148003!
        '
        'txtSf1HikakuResult
        '
        Me.txtSf1HikakuResult.Border.BottomColor = System.Drawing.Color.Black
        Me.txtSf1HikakuResult.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSf1HikakuResult.Border.LeftColor = System.Drawing.Color.Black
        Me.txtSf1HikakuResult.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSf1HikakuResult.Border.RightColor = System.Drawing.Color.Black
        Me.txtSf1HikakuResult.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSf1HikakuResult.Border.TopColor = System.Drawing.Color.Black
        Me.txtSf1HikakuResult.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSf1HikakuResult.CanGrow = False
        Me.txtSf1HikakuResult.Height = 0.1979167!
        Me.txtSf1HikakuResult.Left = 0.5905512!
        Me.txtSf1HikakuResult.Name = "txtSf1HikakuResult"
        Me.txtSf1HikakuResult.Style = "white-space: nowrap; "
        Me.txtSf1HikakuResult.Text = "∴ sf1(= {0} ) > sf(= {1} ) ・・・・・ OK"
        Me.txtSf1HikakuResult.Top = 2.523885!
        Me.txtSf1HikakuResult.Width = 6.196911!
        '
        'txtSfbHikakuResult
        '
        Me.txtSfbHikakuResult.Border.BottomColor = System.Drawing.Color.Black
        Me.txtSfbHikakuResult.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSfbHikakuResult.Border.LeftColor = System.Drawing.Color.Black
        Me.txtSfbHikakuResult.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSfbHikakuResult.Border.RightColor = System.Drawing.Color.Black
        Me.txtSfbHikakuResult.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSfbHikakuResult.Border.TopColor = System.Drawing.Color.Black
        Me.txtSfbHikakuResult.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSfbHikakuResult.CanGrow = False
        Me.txtSfbHikakuResult.Height = 0.1979167!
        Me.txtSfbHikakuResult.Left = 0.5905512!
        Me.txtSfbHikakuResult.Name = "txtSfbHikakuResult"
        Me.txtSfbHikakuResult.Style = "white-space: nowrap; "
        Me.txtSfbHikakuResult.Text = "∴ sfb(= {0} ) > sf(= {1} ) ・・・・・ OK"
        Me.txtSfbHikakuResult.Top = 5.098886!
        Me.txtSfbHikakuResult.Width = 6.207327!
        '
        'TextBox51
        '
        Me.TextBox51.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox51.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox51.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox51.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox51.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox51.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox51.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox51.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox51.CanGrow = False
        Me.TextBox51.Height = 0.1979167!
        Me.TextBox51.Left = 4.161198!
        Me.TextBox51.Name = "TextBox51"
        Me.TextBox51.Style = "white-space: nowrap; "
        Me.TextBox51.Text = "(Hxb：暴風時の水平横荷重)"
        Me.TextBox51.Top = 4.044718!
        Me.TextBox51.Width = 2.454994!
        '
        'TextBox52
        '
        Me.TextBox52.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox52.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox52.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox52.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox52.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox52.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox52.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox52.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox52.CanGrow = False
        Me.TextBox52.Height = 0.1979167!
        Me.TextBox52.Left = 0.1968504!
        Me.TextBox52.Name = "TextBox52"
        Me.TextBox52.Style = "white-space: nowrap; "
        Me.TextBox52.Text = "(2) ルート方向の支線の検討"
        Me.TextBox52.Top = 5.480181!
        Me.TextBox52.Width = 2.076388!
        '
        'TextBox53
        '
        Me.TextBox53.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox53.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox53.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox53.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox53.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox53.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox53.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox53.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox53.CanGrow = False
        Me.TextBox53.Height = 0.1979167!
        Me.TextBox53.Left = 0.5905512!
        Me.TextBox53.Name = "TextBox53"
        Me.TextBox53.Style = "white-space: nowrap; "
        Me.TextBox53.Text = "支線張力"
        Me.TextBox53.Top = 5.876014!
        Me.TextBox53.Width = 0.805555!
        '
        'TextBox87
        '
        Me.TextBox87.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox87.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox87.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox87.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox87.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox87.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox87.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox87.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox87.CanGrow = False
        Me.TextBox87.Height = 0.1979167!
        Me.TextBox87.Left = 0.3937008!
        Me.TextBox87.Name = "TextBox87"
        Me.TextBox87.Style = "white-space: nowrap; "
        Me.TextBox87.Text = "a) 作業時"
        Me.TextBox87.Top = 5.678098!
        Me.TextBox87.Width = 0.805555!
        '
        'TextBox13
        '
        Me.TextBox13.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox13.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox13.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox13.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox13.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox13.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox13.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox13.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox13.CanGrow = False
        Me.TextBox13.Height = 0.1979167!
        Me.TextBox13.Left = 4.161198!
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Style = "white-space: nowrap; "
        Me.TextBox13.Text = "(m：支柱の数)"
        Me.TextBox13.Top = 1.459302!
        Me.TextBox13.Width = 1.547794!
        '
        'TextBox97
        '
        Me.TextBox97.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox97.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox97.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox97.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox97.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox97.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox97.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox97.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox97.CanGrow = False
        Me.TextBox97.Height = 0.1979167!
        Me.TextBox97.Left = 2.20716!
        Me.TextBox97.Name = "TextBox97"
        Me.TextBox97.Style = "text-align: center; white-space: nowrap; "
        Me.TextBox97.Text = "×"
        Me.TextBox97.Top = 4.631436!
        Me.TextBox97.Width = 0.141307!
        '
        'txtSfbShikiN
        '
        Me.txtSfbShikiN.Border.BottomColor = System.Drawing.Color.Black
        Me.txtSfbShikiN.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSfbShikiN.Border.LeftColor = System.Drawing.Color.Black
        Me.txtSfbShikiN.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSfbShikiN.Border.RightColor = System.Drawing.Color.Black
        Me.txtSfbShikiN.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSfbShikiN.Border.TopColor = System.Drawing.Color.Black
        Me.txtSfbShikiN.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSfbShikiN.CanGrow = False
        Me.txtSfbShikiN.Height = 0.1979167!
        Me.txtSfbShikiN.Left = 2.356899!
        Me.txtSfbShikiN.Name = "txtSfbShikiN"
        Me.txtSfbShikiN.Style = "text-align: center; white-space: nowrap; "
        Me.txtSfbShikiN.Text = "@"
        Me.txtSfbShikiN.Top = 4.632217!
        Me.txtSfbShikiN.Width = 0.1673487!
        '
        'GroupFooter1
        '
        Me.GroupFooter1.Height = 0.0!
        Me.GroupFooter1.Name = "GroupFooter1"
        Me.GroupFooter1.Visible = False
        '
        'no4_2_RouteShisenRyoutan
        '
        Me.no4_2_RouteShisenRyoutan.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.TextBox54, Me.TextBox55, Me.TextBox56, Me.TextBox57, Me.TextBox58, Me.TextBox59, Me.TextBox60, Me.txtFai2ShikiS1, Me.txtFai2ShikiH1, Me.TextBox63, Me.txtFai2Result})
        Me.no4_2_RouteShisenRyoutan.Height = 0.4910714!
        Me.no4_2_RouteShisenRyoutan.Name = "no4_2_RouteShisenRyoutan"
        '
        'TextBox54
        '
        Me.TextBox54.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox54.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox54.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox54.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox54.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox54.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox54.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox54.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox54.CanGrow = False
        Me.TextBox54.Height = 0.1979167!
        Me.TextBox54.Left = 0.5905512!
        Me.TextBox54.Name = "TextBox54"
        Me.TextBox54.Style = "white-space: nowrap; "
        Me.TextBox54.Text = "φ  = tan ( ―― ) = tan ( ―――― ) ="
        Me.TextBox54.Top = 0.1458333!
        Me.TextBox54.Width = 2.500999!
        '
        'TextBox55
        '
        Me.TextBox55.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox55.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox55.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox55.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox55.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox55.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox55.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox55.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox55.CanGrow = False
        Me.TextBox55.Height = 0.08662282!
        Me.TextBox55.Left = 0.6937258!
        Me.TextBox55.Name = "TextBox55"
        Me.TextBox55.Style = "font-size: 5pt; white-space: nowrap; vertical-align: top; "
        Me.TextBox55.Text = "2"
        Me.TextBox55.Top = 0.2406747!
        Me.TextBox55.Width = 0.08333334!
        '
        'TextBox56
        '
        Me.TextBox56.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox56.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox56.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox56.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox56.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox56.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox56.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox56.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox56.CanGrow = False
        Me.TextBox56.Height = 0.08662282!
        Me.TextBox56.Left = 1.160492!
        Me.TextBox56.Name = "TextBox56"
        Me.TextBox56.Style = "ddo-char-set: 128; font-size: 3.75pt; white-space: nowrap; vertical-align: top; "
        Me.TextBox56.Text = "-1"
        Me.TextBox56.Top = 0.1850356!
        Me.TextBox56.Width = 0.1180556!
        '
        'TextBox57
        '
        Me.TextBox57.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox57.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox57.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox57.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox57.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox57.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox57.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox57.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox57.CanGrow = False
        Me.TextBox57.Height = 0.1805556!
        Me.TextBox57.Left = 1.378745!
        Me.TextBox57.Name = "TextBox57"
        Me.TextBox57.Style = "text-align: center; white-space: nowrap; vertical-align: bottom; "
        Me.TextBox57.Text = "S"
        Me.TextBox57.Top = 0.06805561!
        Me.TextBox57.Width = 0.180177!
        '
        'TextBox58
        '
        Me.TextBox58.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox58.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox58.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox58.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox58.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox58.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox58.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox58.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox58.CanGrow = False
        Me.TextBox58.Height = 0.1805556!
        Me.TextBox58.Left = 1.378745!
        Me.TextBox58.Name = "TextBox58"
        Me.TextBox58.Style = "text-align: center; white-space: nowrap; vertical-align: top; "
        Me.TextBox58.Text = "h"
        Me.TextBox58.Top = 0.2451407!
        Me.TextBox58.Width = 0.180177!
        '
        'TextBox59
        '
        Me.TextBox59.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox59.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox59.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox59.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox59.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox59.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox59.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox59.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox59.CanGrow = False
        Me.TextBox59.Height = 0.08662282!
        Me.TextBox59.Left = 1.495809!
        Me.TextBox59.Name = "TextBox59"
        Me.TextBox59.Style = "font-size: 5pt; white-space: nowrap; vertical-align: top; "
        Me.TextBox59.Text = "1"
        Me.TextBox59.Top = 0.144361!
        Me.TextBox59.Width = 0.08333334!
        '
        'TextBox60
        '
        Me.TextBox60.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox60.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox60.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox60.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox60.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox60.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox60.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox60.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox60.CanGrow = False
        Me.TextBox60.Height = 0.08662282!
        Me.TextBox60.Left = 1.495809!
        Me.TextBox60.Name = "TextBox60"
        Me.TextBox60.Style = "font-size: 5pt; white-space: nowrap; vertical-align: top; "
        Me.TextBox60.Text = "1"
        Me.TextBox60.Top = 0.2955672!
        Me.TextBox60.Width = 0.08333334!
        '
        'txtFai2ShikiS1
        '
        Me.txtFai2ShikiS1.Border.BottomColor = System.Drawing.Color.Black
        Me.txtFai2ShikiS1.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFai2ShikiS1.Border.LeftColor = System.Drawing.Color.Black
        Me.txtFai2ShikiS1.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFai2ShikiS1.Border.RightColor = System.Drawing.Color.Black
        Me.txtFai2ShikiS1.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFai2ShikiS1.Border.TopColor = System.Drawing.Color.Black
        Me.txtFai2ShikiS1.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFai2ShikiS1.CanGrow = False
        Me.txtFai2ShikiS1.Height = 0.1805556!
        Me.txtFai2ShikiS1.Left = 2.284003!
        Me.txtFai2ShikiS1.Name = "txtFai2ShikiS1"
        Me.txtFai2ShikiS1.Style = "text-align: center; white-space: nowrap; vertical-align: bottom; "
        Me.txtFai2ShikiS1.Text = "@@@"
        Me.txtFai2ShikiS1.Top = 0.05317464!
        Me.txtFai2ShikiS1.Width = 0.4978853!
        '
        'txtFai2ShikiH1
        '
        Me.txtFai2ShikiH1.Border.BottomColor = System.Drawing.Color.Black
        Me.txtFai2ShikiH1.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFai2ShikiH1.Border.LeftColor = System.Drawing.Color.Black
        Me.txtFai2ShikiH1.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFai2ShikiH1.Border.RightColor = System.Drawing.Color.Black
        Me.txtFai2ShikiH1.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFai2ShikiH1.Border.TopColor = System.Drawing.Color.Black
        Me.txtFai2ShikiH1.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFai2ShikiH1.CanGrow = False
        Me.txtFai2ShikiH1.Height = 0.1805556!
        Me.txtFai2ShikiH1.Left = 2.284003!
        Me.txtFai2ShikiH1.Name = "txtFai2ShikiH1"
        Me.txtFai2ShikiH1.Style = "text-align: center; white-space: nowrap; vertical-align: top; "
        Me.txtFai2ShikiH1.Text = "@@@"
        Me.txtFai2ShikiH1.Top = 0.2510931!
        Me.txtFai2ShikiH1.Width = 0.4978853!
        '
        'TextBox63
        '
        Me.TextBox63.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox63.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox63.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox63.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox63.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox63.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox63.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox63.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox63.CanGrow = False
        Me.TextBox63.Height = 0.08662282!
        Me.TextBox63.Left = 2.111881!
        Me.TextBox63.Name = "TextBox63"
        Me.TextBox63.Style = "ddo-char-set: 128; font-size: 3.75pt; white-space: nowrap; vertical-align: top; "
        Me.TextBox63.Text = "-1"
        Me.TextBox63.Top = 0.1850356!
        Me.TextBox63.Width = 0.1180556!
        '
        'txtFai2Result
        '
        Me.txtFai2Result.Border.BottomColor = System.Drawing.Color.Black
        Me.txtFai2Result.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFai2Result.Border.LeftColor = System.Drawing.Color.Black
        Me.txtFai2Result.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFai2Result.Border.RightColor = System.Drawing.Color.Black
        Me.txtFai2Result.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFai2Result.Border.TopColor = System.Drawing.Color.Black
        Me.txtFai2Result.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFai2Result.CanGrow = False
        Me.txtFai2Result.Height = 0.1979167!
        Me.txtFai2Result.Left = 3.09155!
        Me.txtFai2Result.Name = "txtFai2Result"
        Me.txtFai2Result.Style = "white-space: nowrap; "
        Me.txtFai2Result.Text = "@@@ [°]"
        Me.txtFai2Result.Top = 0.1458333!
        Me.txtFai2Result.Width = 1.963541!
        '
        'no4_2_RouteShisenBouhuuji
        '
        Me.no4_2_RouteShisenBouhuuji.CanShrink = True
        Me.no4_2_RouteShisenBouhuuji.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.TextBox88, Me.TextBox89, Me.TextBox90, Me.TextBox15})
        Me.no4_2_RouteShisenBouhuuji.Height = 0.9309895!
        Me.no4_2_RouteShisenBouhuuji.Name = "no4_2_RouteShisenBouhuuji"
        '
        'TextBox88
        '
        Me.TextBox88.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox88.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox88.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox88.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox88.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox88.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox88.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox88.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox88.CanGrow = False
        Me.TextBox88.Height = 0.1979167!
        Me.TextBox88.Left = 0.3937008!
        Me.TextBox88.Name = "TextBox88"
        Me.TextBox88.Style = "white-space: nowrap; "
        Me.TextBox88.Text = "b) 暴風時"
        Me.TextBox88.Top = 0.0!
        Me.TextBox88.Width = 0.805555!
        '
        'TextBox89
        '
        Me.TextBox89.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox89.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox89.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox89.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox89.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox89.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox89.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox89.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox89.CanGrow = False
        Me.TextBox89.Height = 0.1979167!
        Me.TextBox89.Left = 0.621801!
        Me.TextBox89.Name = "TextBox89"
        Me.TextBox89.Style = "white-space: nowrap; "
        Me.TextBox89.Text = "　暴風時の荷重条件で支柱に加わる索からの荷重は索道の休止に伴い垂直荷重は減少し、水平縦荷重は"
        Me.TextBox89.Top = 0.2708333!
        Me.TextBox89.Width = 6.013888!
        '
        'TextBox90
        '
        Me.TextBox90.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox90.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox90.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox90.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox90.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox90.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox90.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox90.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox90.CanGrow = False
        Me.TextBox90.Height = 0.1979167!
        Me.TextBox90.Left = 0.621801!
        Me.TextBox90.Name = "TextBox90"
        Me.TextBox90.Style = "white-space: nowrap; "
        Me.TextBox90.Text = "小さな値になるが、水平横荷重は風速の増加によって大きくなる。従って、暴風時の検討はルート直角"
        Me.TextBox90.Top = 0.4687499!
        Me.TextBox90.Width = 6.013888!
        '
        'TextBox15
        '
        Me.TextBox15.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox15.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox15.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox15.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox15.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox15.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox15.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox15.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox15.CanGrow = False
        Me.TextBox15.Height = 0.1979167!
        Me.TextBox15.Left = 0.621801!
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Style = "white-space: nowrap; "
        Me.TextBox15.Text = "方向の支線のみ検討を行う。"
        Me.TextBox15.Top = 0.6666666!
        Me.TextBox15.Width = 6.013888!
        '
        'ARptShityuuKyoudoMon_No4
        '
        Me.MasterReport = False
        Me.PageSettings.DefaultPaperSize = False
        Me.PageSettings.Margins.Bottom = 0.3937008!
        Me.PageSettings.Margins.Left = 0.3937008!
        Me.PageSettings.Margins.Right = 0.3937008!
        Me.PageSettings.Margins.Top = 0.3937008!
        Me.PageSettings.Orientation = DataDynamics.ActiveReports.Document.PageOrientation.Portrait
        Me.PageSettings.PaperHeight = 11.69291!
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.PageSettings.PaperWidth = 8.267716!
        Me.PrintWidth = 7.086614!
        Me.ScriptLanguage = "VB.NET"
        Me.Sections.Add(Me.no4_1_RouteSuityokuShisen)
        Me.Sections.Add(Me.no4_2_RouteShisenRyoutan)
        Me.Sections.Add(Me.no4_2_RouteShisen)
        Me.Sections.Add(Me.no4_2_RouteShisenBouhuuji)
        Me.Sections.Add(Me.GroupFooter1)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-style: normal; text-decoration: none; font-weight: normal; color: Black; font-" & _
                    "family: ""ＭＳ 明朝""; ddo-char-set: 204; font-size: 9pt; vertical-align: middle; ", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold; ", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 14pt; font-weight: bold; ", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold; ", "Heading3", "Normal"))
        CType(Me.TextBox65, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox66, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox67, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox68, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox69, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtF2Shiki1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox71, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtF2ShikiRy, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox73, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox74, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox75, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtF2ShikiSinFai2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtF2Result, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox78, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox79, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox80, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox81, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox82, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSf2ShikiF2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSf2ShikiTv, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSf2Result, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSf2HikakuResult, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRvQvTeigiShiki, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtF1Shiki1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtF1ShikiHx, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtF1ShikiSinFai1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtF1Result, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSf1ShikiF1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSf1ShikiTv, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSf1Result, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFbShiki1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFbShikiHxb, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFbShikiSinFai1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox39, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFbResult, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox41, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox42, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox43, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox44, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSfbShikiFb, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSfbShikiTv, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSfbResult, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSf1HikakuResult, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSfbHikakuResult, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox51, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox52, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox53, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox87, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox97, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSfbShikiN, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox54, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox55, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox56, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox57, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox58, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox59, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox60, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFai2ShikiS1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFai2ShikiH1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox63, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFai2Result, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox88, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox89, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox90, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
End Class
