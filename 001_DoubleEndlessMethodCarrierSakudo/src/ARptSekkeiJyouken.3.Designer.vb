Imports System.Drawing.Printing
Imports DataDynamics.ActiveReports
Imports DataDynamics.ActiveReports.Document

Partial Public Class ARptSekkeiJyouken
    Inherits DataDynamics.ActiveReports.ActiveReport3

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Me.txtShisenSetsudanKajyuVerticalA.Height = 0.1979167!
        Me.txtShisenSetsudanKajyuVerticalA.Left = 4.914534!
        Me.txtShisenSetsudanKajyuVerticalA.Name = "txtShisenSetsudanKajyuVerticalA"
        Me.txtShisenSetsudanKajyuVerticalA.Style = "text-align: right; "
        Me.txtShisenSetsudanKajyuVerticalA.Text = "@@@@@"
        Me.txtShisenSetsudanKajyuVerticalA.Top = 0.9291663!
        Me.txtShisenSetsudanKajyuVerticalA.Width = 0.7083333!
        Me.txtShisenSetsudanKajyuVerticalATani.Border.BottomColor = System.Drawing.Color.Black
        Me.txtShisenSetsudanKajyuVerticalATani.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtShisenSetsudanKajyuVerticalATani.Border.LeftColor = System.Drawing.Color.Black
        Me.txtShisenSetsudanKajyuVerticalATani.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtShisenSetsudanKajyuVerticalATani.Border.RightColor = System.Drawing.Color.Black
        Me.txtShisenSetsudanKajyuVerticalATani.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtShisenSetsudanKajyuVerticalATani.Border.TopColor = System.Drawing.Color.Black
        Me.txtShisenSetsudanKajyuVerticalATani.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtShisenSetsudanKajyuVerticalATani.CanGrow = false
        Me.txtShisenSetsudanKajyuVerticalATani.Height = 0.1979167!
        Me.txtShisenSetsudanKajyuVerticalATani.Left = 5.622867!
        Me.txtShisenSetsudanKajyuVerticalATani.Name = "txtShisenSetsudanKajyuVerticalATani"
        Me.txtShisenSetsudanKajyuVerticalATani.Style = "text-align: left; "
        Me.txtShisenSetsudanKajyuVerticalATani.Text = "[@1]"
        Me.txtShisenSetsudanKajyuVerticalATani.Top = 0.9291663!
        Me.txtShisenSetsudanKajyuVerticalATani.Width = 0.7083333!
        '
        'ARptSekkeiJyouken
        '
        Me.MasterReport = false
        Me.PageSettings.DefaultPaperSize = false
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
        Me.Sections.Add(Me.GroupHeader2)
        Me.Sections.Add(Me.GroupHeader1)
        Me.Sections.Add(Me.GroupHeader3)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.gfA)
        Me.Sections.Add(Me.gfMon)
        Me.Sections.Add(Me.gfKasagi)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-style: normal; text-decoration: none; font-weight: normal; color: Black; vert"& _ 
                    "ical-align: middle; font-family: ""ＭＳ 明朝""; font-size: 9pt; ddo-char-set: 204; ", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold; ", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 14pt; font-weight: bold; ", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold; ", "Heading3", "Normal"))
        CType(Me.TextBox1,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox4,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox5,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox6,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox7,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox8,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox9,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox10,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox11,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox12,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox13,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox14,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox15,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox16,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox17,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox19,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtShortSpanLength,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtShortShijitenSa,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtLongSpanLength,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtLongShijitenSa,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtSuiheiKakudo,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtShityuSyubetsu,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtShityuNo,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtShityuuType,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtShityuuHeight,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtJyuhuuMenseki,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtYokoJyuhuuMenseki,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtWindPressSG,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtShijikiWeight,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox23,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox24,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox33,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox34,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox35,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox36,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox37,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox38,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtWindPressSGTani,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox40,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox2,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox3,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox39,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox49,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox60,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtWindPressBF,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtWindPressBFTani,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtShisenHor,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtShisenHorizontalMon,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox22,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtShisenSetKakudoHorizontalMon,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox42,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox53,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox54,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtShisenSetKakudoVerticalMon,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox55,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtShisenVerticalMon,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox57,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox58,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox18,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox20,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtShisenAnzenritsuMon,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox62,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtShisenHorMonShisenJyousuu,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox27,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox72,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtShisenSetsudanKajyuHorizontalMon,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtShisenSetsudanKajyuHorizontalMonTani,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox74,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtShisenSetsudanKajyuVerticalMonTani,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtShisenSetsudanKajyuVerticalMon,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox25,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox26,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox28,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox29,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox30,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtKasagi,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtKasagiLength,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtKasagiShijitenLength,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtShijikiSetPoint,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox44,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox45,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox46,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox31,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox32,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox43,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox47,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox48,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox63,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox64,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox65,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox66,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtKasagiZaishitsu,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtKasagiTaniWeight,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox68,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtkasagiDanmenseki,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox69,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtKasagiDanmenKeisuuZv,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox70,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtKasagiDanmenKeisuuZy,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox71,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtKyoyouAssyukuOuryokudo,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtKyoyouAssyukuOuryokudoTani,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtKyoyouSendanOuryokudo,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtKyoyouSendanOuryokudoTani,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtDanmen2HankeiIx,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtDanmen2HankeiIxTani,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtDanmen2HankeiIy,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtDanmen2HankeiIyTani,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox50,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox51,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtShisenSetKakudoVerticalA,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox21,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox41,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtShisenVerticalA,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox52,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox56,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtShisenAnzenritsuA,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox59,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtAShityuuKakudo,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox61,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox67,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtShisenSetsudanKajyuVerticalA,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtShisenSetsudanKajyuVerticalATani,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me,System.ComponentModel.ISupportInitialize).EndInit
    End Sub

End Class
