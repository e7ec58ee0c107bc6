Partial Public Class ARptShityuuKyoudoMon_No3
    Inherits DataDynamics.ActiveReports.ActiveReport3

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ARptShityuuKyoudoMon_No3))
        Me.Detail = New DataDynamics.ActiveReports.Detail
        Me.Picture1 = New DataDynamics.ActiveReports.Picture
        Me.TextBox21 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox22 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox23 = New DataDynamics.ActiveReports.TextBox
        Me.no3_1_HanryokuSendanryoku = New DataDynamics.ActiveReports.GroupHeader
        Me.TextBox1 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox2 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox3 = New DataDynamics.ActiveReports.TextBox
        Me.txtADashShiki = New DataDynamics.ActiveReports.TextBox
        Me.TextBox5 = New DataDynamics.ActiveReports.TextBox
        Me.txtADashResult = New DataDynamics.ActiveReports.TextBox
        Me.TextBox7 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox8 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox9 = New DataDynamics.ActiveReports.TextBox
        Me.txtRvQvTeigiShiki = New DataDynamics.ActiveReports.TextBox
        Me.TextBox11 = New DataDynamics.ActiveReports.TextBox
        Me.txtRvQvShikiBunshi = New DataDynamics.ActiveReports.TextBox
        Me.txtRvQvShikiBunbo = New DataDynamics.ActiveReports.TextBox
        Me.txtRvQvResult = New DataDynamics.ActiveReports.TextBox
        Me.TextBox15 = New DataDynamics.ActiveReports.TextBox
        Me.txtRyQyTeigiShiki = New DataDynamics.ActiveReports.TextBox
        Me.TextBox17 = New DataDynamics.ActiveReports.TextBox
        Me.txtRyQyShikiBunshi = New DataDynamics.ActiveReports.TextBox
        Me.txtRyQyShikiBunbo = New DataDynamics.ActiveReports.TextBox
        Me.txtRyQyResult = New DataDynamics.ActiveReports.TextBox
        Me.TextBox12 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox13 = New DataDynamics.ActiveReports.TextBox
        Me.Line17 = New DataDynamics.ActiveReports.Line
        Me.Line18 = New DataDynamics.ActiveReports.Line
        Me.Line19 = New DataDynamics.ActiveReports.Line
        Me.GroupFooter1 = New DataDynamics.ActiveReports.GroupFooter
        Me.no3_3_SendanOuryokudoKentouCGS = New DataDynamics.ActiveReports.GroupHeader
        Me.TextBox24 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox25 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox26 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox27 = New DataDynamics.ActiveReports.TextBox
        Me.txtTauKShikiBunshiCGS = New DataDynamics.ActiveReports.TextBox
        Me.txtTauKShikiBunboCGS = New DataDynamics.ActiveReports.TextBox
        Me.txtTauKResultCGS = New DataDynamics.ActiveReports.TextBox
        Me.txtTauKHikakuResultCGS = New DataDynamics.ActiveReports.TextBox
        Me.Line9 = New DataDynamics.ActiveReports.Line
        Me.Line10 = New DataDynamics.ActiveReports.Line
        Me.Line11 = New DataDynamics.ActiveReports.Line
        Me.Line12 = New DataDynamics.ActiveReports.Line
        Me.Line1 = New DataDynamics.ActiveReports.Line
        Me.Line2 = New DataDynamics.ActiveReports.Line
        Me.Line3 = New DataDynamics.ActiveReports.Line
        Me.Line4 = New DataDynamics.ActiveReports.Line
        Me.GroupFooter2 = New DataDynamics.ActiveReports.GroupFooter
        Me.no3_3_SendanOuryokudoKentouSI = New DataDynamics.ActiveReports.GroupHeader
        Me.TextBox33 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox34 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox35 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox36 = New DataDynamics.ActiveReports.TextBox
        Me.txtTauKShikiBunshiSI = New DataDynamics.ActiveReports.TextBox
        Me.txtTauKShikiBunboSI = New DataDynamics.ActiveReports.TextBox
        Me.txtTauKResultSI = New DataDynamics.ActiveReports.TextBox
        Me.txtTauKHikakuResultSI = New DataDynamics.ActiveReports.TextBox
        Me.Line5 = New DataDynamics.ActiveReports.Line
        Me.Line6 = New DataDynamics.ActiveReports.Line
        Me.Line7 = New DataDynamics.ActiveReports.Line
        Me.Line8 = New DataDynamics.ActiveReports.Line
        Me.Line13 = New DataDynamics.ActiveReports.Line
        Me.Line14 = New DataDynamics.ActiveReports.Line
        Me.Line15 = New DataDynamics.ActiveReports.Line
        Me.Line16 = New DataDynamics.ActiveReports.Line
        Me.GroupFooter3 = New DataDynamics.ActiveReports.GroupFooter
        Me.no3_4_AssyukuOuryokudoKentouCGS = New DataDynamics.ActiveReports.GroupHeader
        Me.TextBox32 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox41 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox42 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox43 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox44 = New DataDynamics.ActiveReports.TextBox
        Me.txtHosonagahiRkCGS = New DataDynamics.ActiveReports.TextBox
        Me.txtHosonagahiLkCGS = New DataDynamics.ActiveReports.TextBox
        Me.txtHosonagahiResultCGS = New DataDynamics.ActiveReports.TextBox
        Me.txtZakutsuResultCGS = New DataDynamics.ActiveReports.TextBox
        Me.TextBox49 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox50 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox51 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox52 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox53 = New DataDynamics.ActiveReports.TextBox
        Me.txtOmegaKOmegaKCGS = New DataDynamics.ActiveReports.TextBox
        Me.txtOmegaKResultCGS = New DataDynamics.ActiveReports.TextBox
        Me.txtOmegaKHxCGS = New DataDynamics.ActiveReports.TextBox
        Me.txtOmegaKAkCGS = New DataDynamics.ActiveReports.TextBox
        Me.txtOmegaKMvCGS = New DataDynamics.ActiveReports.TextBox
        Me.txtOmegaKZvCGS = New DataDynamics.ActiveReports.TextBox
        Me.txtOmegaKMyCGS = New DataDynamics.ActiveReports.TextBox
        Me.txtOmegaKZyCGS = New DataDynamics.ActiveReports.TextBox
        Me.txtOmegaKHikakuResultCGS = New DataDynamics.ActiveReports.TextBox
        Me.TextBox4 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox14 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox16 = New DataDynamics.ActiveReports.TextBox
        Me.Line20 = New DataDynamics.ActiveReports.Line
        Me.Line21 = New DataDynamics.ActiveReports.Line
        Me.Line22 = New DataDynamics.ActiveReports.Line
        Me.GroupFooter4 = New DataDynamics.ActiveReports.GroupFooter
        Me.no3_4_AssyukuOuryokudoKentouSI = New DataDynamics.ActiveReports.GroupHeader
        Me.TextBox66 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox67 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox68 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox69 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox70 = New DataDynamics.ActiveReports.TextBox
        Me.txtHosonagahiRkSI = New DataDynamics.ActiveReports.TextBox
        Me.txtHosonagahiLkSI = New DataDynamics.ActiveReports.TextBox
        Me.txtHosonagahiResultSI = New DataDynamics.ActiveReports.TextBox
        Me.txtZakutsuResultSI = New DataDynamics.ActiveReports.TextBox
        Me.TextBox75 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox76 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox77 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox78 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox79 = New DataDynamics.ActiveReports.TextBox
        Me.txtOmegaKOmegaKSI = New DataDynamics.ActiveReports.TextBox
        Me.txtOmegaKResultSI = New DataDynamics.ActiveReports.TextBox
        Me.txtOmegaKHxSI = New DataDynamics.ActiveReports.TextBox
        Me.txtOmegaKAkSI = New DataDynamics.ActiveReports.TextBox
        Me.txtOmegaKMvSI = New DataDynamics.ActiveReports.TextBox
        Me.txtOmegaKZvSI = New DataDynamics.ActiveReports.TextBox
        Me.txtOmegaKMySI = New DataDynamics.ActiveReports.TextBox
        Me.txtOmegaKZySI = New DataDynamics.ActiveReports.TextBox
        Me.txtOmegaKHikakuResultSI = New DataDynamics.ActiveReports.TextBox
        Me.TextBox6 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox10 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox18 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox19 = New DataDynamics.ActiveReports.TextBox
        Me.Line23 = New DataDynamics.ActiveReports.Line
        Me.Line24 = New DataDynamics.ActiveReports.Line
        Me.Line25 = New DataDynamics.ActiveReports.Line
        Me.GroupFooter5 = New DataDynamics.ActiveReports.GroupFooter
        Me.no3_2_MageMomentCGS = New DataDynamics.ActiveReports.GroupHeader
        Me.TextBox20 = New DataDynamics.ActiveReports.TextBox
        Me.txtMvResultCGS = New DataDynamics.ActiveReports.TextBox
        Me.txtMyResultCGS = New DataDynamics.ActiveReports.TextBox
        Me.GroupFooter6 = New DataDynamics.ActiveReports.GroupFooter
        Me.no3_2_MageMomentSI = New DataDynamics.ActiveReports.GroupHeader
        Me.TextBox29 = New DataDynamics.ActiveReports.TextBox
        Me.txtMvShiki1_SI = New DataDynamics.ActiveReports.TextBox
        Me.txtMyShiki1_SI = New DataDynamics.ActiveReports.TextBox
        Me.txtMvShikiRv_SI = New DataDynamics.ActiveReports.TextBox
        Me.txtMyShikiRy_SI = New DataDynamics.ActiveReports.TextBox
        Me.TextBox37 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox38 = New DataDynamics.ActiveReports.TextBox
        Me.txtMvShikiA_SI = New DataDynamics.ActiveReports.TextBox
        Me.txtMyShikiA_SI = New DataDynamics.ActiveReports.TextBox
        Me.TextBox45 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox46 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox47 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox48 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox54 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox55 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox56 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox57 = New DataDynamics.ActiveReports.TextBox
        Me.txtMvResult_SI = New DataDynamics.ActiveReports.TextBox
        Me.txtMyResult_SI = New DataDynamics.ActiveReports.TextBox
        Me.GroupFooter7 = New DataDynamics.ActiveReports.GroupFooter
        CType(Me.Picture1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtADashShiki, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtADashResult, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRvQvTeigiShiki, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRvQvShikiBunshi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRvQvShikiBunbo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRvQvResult, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRyQyTeigiShiki, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRyQyShikiBunshi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRyQyShikiBunbo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRyQyResult, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTauKShikiBunshiCGS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTauKShikiBunboCGS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTauKResultCGS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTauKHikakuResultCGS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTauKShikiBunshiSI, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTauKShikiBunboSI, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTauKResultSI, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTauKHikakuResultSI, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox41, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox42, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox43, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox44, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHosonagahiRkCGS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHosonagahiLkCGS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHosonagahiResultCGS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtZakutsuResultCGS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox49, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox50, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox51, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox52, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox53, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOmegaKOmegaKCGS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOmegaKResultCGS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOmegaKHxCGS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOmegaKAkCGS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOmegaKMvCGS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOmegaKZvCGS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOmegaKMyCGS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOmegaKZyCGS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOmegaKHikakuResultCGS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox66, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox67, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox68, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox69, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox70, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHosonagahiRkSI, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHosonagahiLkSI, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHosonagahiResultSI, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtZakutsuResultSI, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox75, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox76, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox77, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox78, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox79, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOmegaKOmegaKSI, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOmegaKResultSI, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOmegaKHxSI, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOmegaKAkSI, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOmegaKMvSI, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOmegaKZvSI, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOmegaKMySI, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOmegaKZySI, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOmegaKHikakuResultSI, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMvResultCGS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMyResultCGS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMvShiki1_SI, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMyShiki1_SI, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMvShikiRv_SI, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMyShikiRy_SI, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox38, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMvShikiA_SI, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMyShikiA_SI, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox45, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox46, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox47, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox48, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox54, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox55, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox56, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox57, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMvResult_SI, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMyResult_SI, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.CanShrink = True
        Me.Detail.ColumnSpacing = 0.0!
        Me.Detail.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.Picture1, Me.TextBox21, Me.TextBox22, Me.TextBox23})
        Me.Detail.Height = 2.965278!
        Me.Detail.Name = "Detail"
        '
        'Picture1
        '
        Me.Picture1.Border.BottomColor = System.Drawing.Color.Black
        Me.Picture1.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Picture1.Border.LeftColor = System.Drawing.Color.Black
        Me.Picture1.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Picture1.Border.RightColor = System.Drawing.Color.Black
        Me.Picture1.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Picture1.Border.TopColor = System.Drawing.Color.Black
        Me.Picture1.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Picture1.Height = 2.798611!
        Me.Picture1.Image = CType(resources.GetObject("Picture1.Image"), System.Drawing.Image)
        Me.Picture1.ImageData = CType(resources.GetObject("Picture1.ImageData"), System.IO.Stream)
        Me.Picture1.Left = 0.3958335!
        Me.Picture1.LineWeight = 0.0!
        Me.Picture1.Name = "Picture1"
        Me.Picture1.SizeMode = DataDynamics.ActiveReports.SizeModes.Stretch
        Me.Picture1.Top = 0.05902788!
        Me.Picture1.Width = 2.736111!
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
        Me.TextBox21.Height = 0.1979167!
        Me.TextBox21.Left = 1.577547!
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Style = "text-align: center; "
        Me.TextBox21.Text = "L"
        Me.TextBox21.Top = 0.1574074!
        Me.TextBox21.Width = 0.2415576!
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
        Me.TextBox22.Height = 0.1979167!
        Me.TextBox22.Left = 1.026621!
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Style = "text-align: center; "
        Me.TextBox22.Text = "a"
        Me.TextBox22.Top = 1.451389!
        Me.TextBox22.Width = 0.2415576!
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
        Me.TextBox23.Height = 0.1979167!
        Me.TextBox23.Left = 2.109954!
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Style = "text-align: center; "
        Me.TextBox23.Text = "Lk"
        Me.TextBox23.Top = 1.966435!
        Me.TextBox23.Width = 0.2415576!
        '
        'no3_1_HanryokuSendanryoku
        '
        Me.no3_1_HanryokuSendanryoku.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.TextBox1, Me.TextBox2, Me.TextBox3, Me.txtADashShiki, Me.TextBox5, Me.txtADashResult, Me.TextBox7, Me.TextBox8, Me.TextBox9, Me.txtRvQvTeigiShiki, Me.TextBox11, Me.txtRvQvShikiBunshi, Me.txtRvQvShikiBunbo, Me.txtRvQvResult, Me.TextBox15, Me.txtRyQyTeigiShiki, Me.TextBox17, Me.txtRyQyShikiBunshi, Me.txtRyQyShikiBunbo, Me.txtRyQyResult, Me.TextBox12, Me.TextBox13, Me.Line17, Me.Line18, Me.Line19})
        Me.no3_1_HanryokuSendanryoku.Height = 2.3125!
        Me.no3_1_HanryokuSendanryoku.Name = "no3_1_HanryokuSendanryoku"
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
        Me.TextBox1.Text = "3.笠木の強度検討"
        Me.TextBox1.Top = 0.06299213!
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
        Me.TextBox2.Text = "(1) 反力(Rv、Ry)、せん断力(Qv、Qy)"
        Me.TextBox2.Top = 0.2609088!
        Me.TextBox2.Width = 3.243055!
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
        Me.TextBox3.Text = "a' = Lk - a ="
        Me.TextBox3.Top = 0.5317422!
        Me.TextBox3.Width = 0.8636775!
        '
        'txtADashShiki
        '
        Me.txtADashShiki.Border.BottomColor = System.Drawing.Color.Black
        Me.txtADashShiki.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtADashShiki.Border.LeftColor = System.Drawing.Color.Black
        Me.txtADashShiki.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtADashShiki.Border.RightColor = System.Drawing.Color.Black
        Me.txtADashShiki.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtADashShiki.Border.TopColor = System.Drawing.Color.Black
        Me.txtADashShiki.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtADashShiki.CanGrow = False
        Me.txtADashShiki.Height = 0.1979167!
        Me.txtADashShiki.Left = 1.257378!
        Me.txtADashShiki.Name = "txtADashShiki"
        Me.txtADashShiki.Style = "text-align: center; white-space: nowrap; "
        Me.txtADashShiki.Text = "{0} - {1}"
        Me.txtADashShiki.Top = 0.5317422!
        Me.txtADashShiki.Width = 0.8125!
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
        Me.TextBox5.Left = 2.069878!
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Style = "text-align: center; white-space: nowrap; "
        Me.TextBox5.Text = "="
        Me.TextBox5.Top = 0.5317422!
        Me.TextBox5.Width = 0.1875!
        '
        'txtADashResult
        '
        Me.txtADashResult.Border.BottomColor = System.Drawing.Color.Black
        Me.txtADashResult.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtADashResult.Border.LeftColor = System.Drawing.Color.Black
        Me.txtADashResult.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtADashResult.Border.RightColor = System.Drawing.Color.Black
        Me.txtADashResult.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtADashResult.Border.TopColor = System.Drawing.Color.Black
        Me.txtADashResult.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtADashResult.CanGrow = False
        Me.txtADashResult.Height = 0.1979167!
        Me.txtADashResult.Left = 2.257378!
        Me.txtADashResult.Name = "txtADashResult"
        Me.txtADashResult.Style = "text-align: center; white-space: nowrap; "
        Me.txtADashResult.Text = "@@@"
        Me.txtADashResult.Top = 0.5317422!
        Me.txtADashResult.Width = 0.34375!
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
        Me.TextBox7.Left = 2.601128!
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Style = "text-align: center; white-space: nowrap; "
        Me.TextBox7.Text = "[cm]"
        Me.TextBox7.Top = 0.5317422!
        Me.TextBox7.Width = 0.34375!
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
        Me.TextBox8.Height = 0.1979167!
        Me.TextBox8.Left = 3.279118!
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Style = "white-space: nowrap; "
        Me.TextBox8.Text = "(aよりa'が大の場合はa'を使用)"
        Me.TextBox8.Top = 0.5317422!
        Me.TextBox8.Width = 2.09375!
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
        Me.TextBox9.Height = 0.1979167!
        Me.TextBox9.Left = 0.3937007!
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Style = "white-space: nowrap; "
        Me.TextBox9.Text = "Rv = Qv = ―――― = ―――――――― ="
        Me.TextBox9.Top = 0.8567422!
        Me.TextBox9.Width = 2.489583!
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
        Me.txtRvQvTeigiShiki.Height = 0.1979167!
        Me.txtRvQvTeigiShiki.Left = 1.039534!
        Me.txtRvQvTeigiShiki.Name = "txtRvQvTeigiShiki"
        Me.txtRvQvTeigiShiki.Style = "text-align: center; white-space: nowrap; vertical-align: bottom; "
        Me.txtRvQvTeigiShiki.Text = "a・Vs"
        Me.txtRvQvTeigiShiki.Top = 0.7525755!
        Me.txtRvQvTeigiShiki.Width = 0.4830044!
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
        Me.TextBox11.Height = 0.1979167!
        Me.TextBox11.Left = 1.039534!
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Style = "text-align: center; white-space: nowrap; vertical-align: top; "
        Me.TextBox11.Text = "Lk"
        Me.TextBox11.Top = 0.9504923!
        Me.TextBox11.Width = 0.4830044!
        '
        'txtRvQvShikiBunshi
        '
        Me.txtRvQvShikiBunshi.Border.BottomColor = System.Drawing.Color.Black
        Me.txtRvQvShikiBunshi.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtRvQvShikiBunshi.Border.LeftColor = System.Drawing.Color.Black
        Me.txtRvQvShikiBunshi.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtRvQvShikiBunshi.Border.RightColor = System.Drawing.Color.Black
        Me.txtRvQvShikiBunshi.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtRvQvShikiBunshi.Border.TopColor = System.Drawing.Color.Black
        Me.txtRvQvShikiBunshi.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtRvQvShikiBunshi.CanGrow = False
        Me.txtRvQvShikiBunshi.Height = 0.1979167!
        Me.txtRvQvShikiBunshi.Left = 1.727582!
        Me.txtRvQvShikiBunshi.Name = "txtRvQvShikiBunshi"
        Me.txtRvQvShikiBunshi.Style = "text-align: center; white-space: nowrap; vertical-align: bottom; "
        Me.txtRvQvShikiBunshi.Text = "@@@×@@@@.@@"
        Me.txtRvQvShikiBunshi.Top = 0.7525755!
        Me.txtRvQvShikiBunshi.Width = 0.9709429!
        '
        'txtRvQvShikiBunbo
        '
        Me.txtRvQvShikiBunbo.Border.BottomColor = System.Drawing.Color.Black
        Me.txtRvQvShikiBunbo.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtRvQvShikiBunbo.Border.LeftColor = System.Drawing.Color.Black
        Me.txtRvQvShikiBunbo.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtRvQvShikiBunbo.Border.RightColor = System.Drawing.Color.Black
        Me.txtRvQvShikiBunbo.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtRvQvShikiBunbo.Border.TopColor = System.Drawing.Color.Black
        Me.txtRvQvShikiBunbo.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtRvQvShikiBunbo.CanGrow = False
        Me.txtRvQvShikiBunbo.Height = 0.1979167!
        Me.txtRvQvShikiBunbo.Left = 1.727582!
        Me.txtRvQvShikiBunbo.Name = "txtRvQvShikiBunbo"
        Me.txtRvQvShikiBunbo.Style = "text-align: center; white-space: nowrap; vertical-align: top; "
        Me.txtRvQvShikiBunbo.Text = "@@@"
        Me.txtRvQvShikiBunbo.Top = 0.9504923!
        Me.txtRvQvShikiBunbo.Width = 0.9709429!
        '
        'txtRvQvResult
        '
        Me.txtRvQvResult.Border.BottomColor = System.Drawing.Color.Black
        Me.txtRvQvResult.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtRvQvResult.Border.LeftColor = System.Drawing.Color.Black
        Me.txtRvQvResult.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtRvQvResult.Border.RightColor = System.Drawing.Color.Black
        Me.txtRvQvResult.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtRvQvResult.Border.TopColor = System.Drawing.Color.Black
        Me.txtRvQvResult.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtRvQvResult.CanGrow = False
        Me.txtRvQvResult.Height = 0.1979167!
        Me.txtRvQvResult.Left = 2.883284!
        Me.txtRvQvResult.Name = "txtRvQvResult"
        Me.txtRvQvResult.Style = "text-align: left; white-space: nowrap; "
        Me.txtRvQvResult.Text = "@@@ [@@@]"
        Me.txtRvQvResult.Top = 0.8567422!
        Me.txtRvQvResult.Width = 1.30318!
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
        Me.TextBox15.Left = 0.3937007!
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Style = "white-space: nowrap; "
        Me.TextBox15.Text = "Ry = Qy = ―――― = ―――――――― ="
        Me.TextBox15.Top = 1.275492!
        Me.TextBox15.Width = 2.489583!
        '
        'txtRyQyTeigiShiki
        '
        Me.txtRyQyTeigiShiki.Border.BottomColor = System.Drawing.Color.Black
        Me.txtRyQyTeigiShiki.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtRyQyTeigiShiki.Border.LeftColor = System.Drawing.Color.Black
        Me.txtRyQyTeigiShiki.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtRyQyTeigiShiki.Border.RightColor = System.Drawing.Color.Black
        Me.txtRyQyTeigiShiki.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtRyQyTeigiShiki.Border.TopColor = System.Drawing.Color.Black
        Me.txtRyQyTeigiShiki.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtRyQyTeigiShiki.CanGrow = False
        Me.txtRyQyTeigiShiki.Height = 0.1979167!
        Me.txtRyQyTeigiShiki.Left = 1.039534!
        Me.txtRyQyTeigiShiki.Name = "txtRyQyTeigiShiki"
        Me.txtRyQyTeigiShiki.Style = "text-align: center; white-space: nowrap; vertical-align: bottom; "
        Me.txtRyQyTeigiShiki.Text = "a・Hys"
        Me.txtRyQyTeigiShiki.Top = 1.171326!
        Me.txtRyQyTeigiShiki.Width = 0.4830044!
        '
        'TextBox17
        '
        Me.TextBox17.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox17.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox17.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox17.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox17.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox17.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox17.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox17.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox17.CanGrow = False
        Me.TextBox17.Height = 0.1979167!
        Me.TextBox17.Left = 1.039534!
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Style = "text-align: center; white-space: nowrap; vertical-align: top; "
        Me.TextBox17.Text = "Lk"
        Me.TextBox17.Top = 1.369243!
        Me.TextBox17.Width = 0.4830044!
        '
        'txtRyQyShikiBunshi
        '
        Me.txtRyQyShikiBunshi.Border.BottomColor = System.Drawing.Color.Black
        Me.txtRyQyShikiBunshi.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtRyQyShikiBunshi.Border.LeftColor = System.Drawing.Color.Black
        Me.txtRyQyShikiBunshi.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtRyQyShikiBunshi.Border.RightColor = System.Drawing.Color.Black
        Me.txtRyQyShikiBunshi.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtRyQyShikiBunshi.Border.TopColor = System.Drawing.Color.Black
        Me.txtRyQyShikiBunshi.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtRyQyShikiBunshi.CanGrow = False
        Me.txtRyQyShikiBunshi.Height = 0.1979167!
        Me.txtRyQyShikiBunshi.Left = 1.727582!
        Me.txtRyQyShikiBunshi.Name = "txtRyQyShikiBunshi"
        Me.txtRyQyShikiBunshi.Style = "text-align: center; white-space: nowrap; vertical-align: bottom; "
        Me.txtRyQyShikiBunshi.Text = "@@@×@@@@.@@"
        Me.txtRyQyShikiBunshi.Top = 1.171326!
        Me.txtRyQyShikiBunshi.Width = 0.9709429!
        '
        'txtRyQyShikiBunbo
        '
        Me.txtRyQyShikiBunbo.Border.BottomColor = System.Drawing.Color.Black
        Me.txtRyQyShikiBunbo.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtRyQyShikiBunbo.Border.LeftColor = System.Drawing.Color.Black
        Me.txtRyQyShikiBunbo.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtRyQyShikiBunbo.Border.RightColor = System.Drawing.Color.Black
        Me.txtRyQyShikiBunbo.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
    End Sub
End Class
