using System.Collections.Generic;
using System.Drawing;
using System.Windows.Forms;

namespace DblSakuCal
{
	partial class FrmConInput
	{
		private System.ComponentModel.IContainer components = null;

		// デザイナのプロパティが使うフィールド
		private Label _Label25, _lblTani_T, _Label33, _Label40, _Label41, _Label42, _Label43, _Label44, _Label45, _Label46;
		private GroupBox _GroupBox5, _GroupBox6, _GroupBox7, _gpbCalc;
		private Button _btnEnd, _btnNext, _btnMenu, _Button1;
		private CheckBox _ChkAnka;
		private ComboBox _cmbTsuchiKind, _cmbWire, _cmbDoshitusu;
		private TextBox_Cust _txtγc, _txtθ, _txtqf, _txtq, _txtα, _txtT, _txtB1, _txtHw, _txth2, _txth1, _txtSunT, _txtB2,
			_txtμ, _txtγe, _txtσsa, _txtσta, _txtτ, _txtAnkaHonsu, _txtd, _txtFd, _txtF, _txtWireHonsu;
		private ToolStripMenuItem _tsmKisokaju;

		internal MenuStrip MenuStrip1;
		internal ToolStripMenuItem tsmHelp;
		internal RichTextBox rtxtMessage;
		// 計算結果（gpbCalc）
		internal Label lblV, lblWc, lblWs, lblTa, lblRu, lblFv, lblHanteiV, lblH, lblR1, lblRp, lblRs, lblSa, lblRh, lblFh, lblHanteiH;
		// 入力欄ごとの単位ラベル、力の単位ラベル
		private readonly Dictionary<TextBox_Cust, Label> m_taniLabel = new Dictionary<TextBox_Cust, Label>();
		private readonly List<Label> m_chikaraTani = new List<Label>();
		private int m_tabIndex;

		protected override void Dispose(bool disposing)
		{
			try {
				if (disposing && components != null) {
					components.Dispose();
				}
			} finally {
				base.Dispose(disposing);
			}
		}

		private void InitializeComponent()
		{
			this.MenuStrip1 = new MenuStrip();
			this.tsmHelp = new ToolStripMenuItem();
			this.tsmKisokaju = new ToolStripMenuItem();
			this.GroupBox5 = new GroupBox();
			this.GroupBox6 = new GroupBox();
			this.GroupBox7 = new GroupBox();
			this.gpbCalc = new GroupBox();
			this.Label25 = new Label(); this.Label33 = new Label(); this.Label40 = new Label(); this.Label41 = new Label();
			this.Label42 = new Label(); this.Label43 = new Label(); this.Label44 = new Label(); this.Label45 = new Label(); this.Label46 = new Label();
			this.cmbWire = new ComboBox(); this.cmbTsuchiKind = new ComboBox(); this.cmbDoshitusu = new ComboBox();
			this.ChkAnka = new CheckBox();
			this.Button1 = new Button(); this.btnEnd = new Button(); this.btnMenu = new Button(); this.btnNext = new Button();
			this.txtWireHonsu = new TextBox_Cust(); this.txtT = new TextBox_Cust(); this.txtSunT = new TextBox_Cust(); this.txtα = new TextBox_Cust();
			this.txtB1 = new TextBox_Cust(); this.txtB2 = new TextBox_Cust(); this.txth1 = new TextBox_Cust(); this.txth2 = new TextBox_Cust();
			this.txtHw = new TextBox_Cust(); this.txtγc = new TextBox_Cust(); this.txtγe = new TextBox_Cust(); this.txtθ = new TextBox_Cust();
			this.txtμ = new TextBox_Cust(); this.txtq = new TextBox_Cust(); this.txtqf = new TextBox_Cust(); this.txtF = new TextBox_Cust();
			this.txtFd = new TextBox_Cust(); this.txtAnkaHonsu = new TextBox_Cust(); this.txtd = new TextBox_Cust(); this.txtσsa = new TextBox_Cust();
			this.txtσta = new TextBox_Cust(); this.txtτ = new TextBox_Cust();
			this.rtxtMessage = new RichTextBox();
			this.MenuStrip1.SuspendLayout();
			this.SuspendLayout();
			//
			// MenuStrip1
			//
			this.MenuStrip1.Items.Add(this.tsmHelp);
			this.MenuStrip1.Name = "MenuStrip1";
			this.tsmHelp.DropDownItems.Add(this.tsmKisokaju);
			this.tsmHelp.Name = "tsmHelp";
			this.tsmHelp.Text = "ヘルプ(&H)";
			this.tsmKisokaju.Name = "tsmKisokaju";
			this.tsmKisokaju.Text = "基礎に加わる全荷重Ｔ参照";
			//
			// GroupBox5 荷重
			//
			Group(this.GroupBox5, "GroupBox5", "■荷重", 12, 30, 175);
			Koumoku(this.GroupBox5, 0, this.Label25, "Label25", "ワイヤ", this.cmbWire, "cmbWire");
			Koumoku(this.GroupBox5, 1, this.txtWireHonsu, "txtWireHonsu");
			Koumoku(this.GroupBox5, 2, this.txtT, "txtT");
			this.lblTani_T = m_taniLabel[this.txtT];
			this.lblTani_T.Name = "lblTani_T";
			Koumoku(this.GroupBox5, 3, this.txtSunT, "txtSunT");
			this.txtSunT.ReadOnly = true;
			Koumoku(this.GroupBox5, 4, this.txtα, "txtα");
			Lbl(this.GroupBox5, this.Label42, "Label42", "ΣT = T × ワイヤ本数", 10, 148);
			Lbl(this.GroupBox5, this.Label43, "Label43", "α：水平からの上向きの角度", 180, 148);
			//
			// GroupBox7 アンカー筋
			//
			Group(this.GroupBox7, "GroupBox7", "■アンカー筋", 12, 210, 195);
			this.ChkAnka.AutoSize = true;
			this.ChkAnka.Location = new Point(10, 20);
			this.ChkAnka.Name = "ChkAnka";
			this.ChkAnka.TabIndex = m_tabIndex++;
			this.ChkAnka.Text = "アンカー筋を用いる";
			this.GroupBox7.Controls.Add(this.ChkAnka);
			Koumoku(this.GroupBox7, 1, this.txtAnkaHonsu, "txtAnkaHonsu");
			Koumoku(this.GroupBox7, 2, this.txtd, "txtd");
			Koumoku(this.GroupBox7, 3, this.txtσsa, "txtσsa");
			Koumoku(this.GroupBox7, 4, this.txtσta, "txtσta");
			Koumoku(this.GroupBox7, 5, this.txtτ, "txtτ");
			this.Button1.Location = new Point(300, 16);
			this.Button1.Name = "Button1";
			this.Button1.Size = new Size(80, 23);
			this.Button1.TabIndex = m_tabIndex++;
			this.Button1.Text = "標準値";
			this.GroupBox7.Controls.Add(this.Button1);
			Lbl(this.GroupBox7, this.Label44, "Label44", "As = πd²/4、付着長は h1", 10, 172);
			//
			// GroupBox6 ブロック・地盤
			//
			Group(this.GroupBox6, "GroupBox6", "■ブロック・地盤", 410, 30, 420);
			Koumoku(this.GroupBox6, 0, this.txtB1, "txtB1");
			Koumoku(this.GroupBox6, 1, this.txtB2, "txtB2");
			Koumoku(this.GroupBox6, 2, this.txth1, "txth1");
			Koumoku(this.GroupBox6, 3, this.txth2, "txth2");
			Koumoku(this.GroupBox6, 4, this.txtHw, "txtHw");
			Lbl(this.GroupBox6, this.Label45, "Label45", "根入れ深さ D = h1 + h2 =", 10, 148);
			Koumoku(this.GroupBox6, 6, this.txtγc, "txtγc");
			Koumoku(this.GroupBox6, 7, this.Label33, "Label33", "土の種類（埋戻し土）", this.cmbTsuchiKind, "cmbTsuchiKind");
			Koumoku(this.GroupBox6, 8, this.txtγe, "txtγe");
			Koumoku(this.GroupBox6, 9, this.txtθ, "txtθ");
			Koumoku(this.GroupBox6, 10, this.Label46, "Label46", "基礎底面の土質", this.cmbDoshitusu, "cmbDoshitusu");
			Koumoku(this.GroupBox6, 11, this.txtμ, "txtμ");
			Koumoku(this.GroupBox6, 12, this.txtq, "txtq");
			Koumoku(this.GroupBox6, 13, this.txtqf, "txtqf");
			Koumoku(this.GroupBox6, 14, this.txtF, "txtF");
			Koumoku(this.GroupBox6, 15, this.txtFd, "txtFd");
			//
			// gpbCalc 計算
			//
			Group(this.gpbCalc, "gpbCalc", "■計算", 12, 410, 285);
			Lbl(this.gpbCalc, this.Label40, "Label40", "＜引揚げ力の検討＞", 10, 18);
			this.lblV = Kekka(1, "引揚げ力 V = ΣT・sinα", "lblV", true);
			this.lblWc = Kekka(2, "ブロックの重量 Wc", "lblWc", true);
			this.lblWs = Kekka(3, "土の重量 Ws（引揚げ角 θ）", "lblWs", true);
			this.lblTa = Kekka(4, "アンカー筋の引抜き抵抗 Ta", "lblTa", true);
			this.lblRu = Kekka(5, "引揚げ抵抗力 Ru = Wc + Ws + Ta", "lblRu", true);
			this.lblFv = Kekka(6, "安全率 Ru / V （≧ F）", "lblFv", false);
			this.lblHanteiV = Kekka(6, null, "lblHanteiV", false);
			Lbl(this.gpbCalc, this.Label41, "Label41", "＜水平力の検討＞", 10, 18 + 7 * 17);
			this.lblH = Kekka(8, "水平力 H = ΣT・cosα", "lblH", true);
			this.lblR1 = Kekka(9, "底面の摩擦抵抗 μ(W − V)", "lblR1", true);
			this.lblRp = Kekka(10, "前面の抵抗 q・B1・h1", "lblRp", true);
			this.lblRs = Kekka(11, "側面の摩擦抵抗 2・qf・B2・h1", "lblRs", true);
			this.lblSa = Kekka(12, "アンカー筋のせん断抵抗 Sa", "lblSa", true);
			this.lblRh = Kekka(13, "水平抵抗力 Rh", "lblRh", true);
			this.lblFh = Kekka(14, "安全率 Rh / H （≧ Fd）", "lblFh", false);
			this.lblHanteiH = Kekka(14, null, "lblHanteiH", false);
			//
			// rtxtMessage
			//
			this.rtxtMessage.BackColor = SystemColors.Info;
			this.rtxtMessage.Location = new Point(410, 458);
			this.rtxtMessage.Name = "rtxtMessage";
			this.rtxtMessage.ReadOnly = true;
			this.rtxtMessage.Size = new Size(390, 195);
			this.rtxtMessage.TabStop = false;
			//
			// btnEnd, btnMenu, btnNext
			//
			Btn(this.btnEnd, "btnEnd", "前へ", 410);
			Btn(this.btnMenu, "btnMenu", "メインメニュー", 540);
			Btn(this.btnNext, "btnNext", "計算", 670);
			//
			// FrmConInput
			//
			this.AutoScaleMode = AutoScaleMode.None;
			this.ClientSize = new Size(812, 700);
			this.Controls.AddRange(new Control[] { this.GroupBox5, this.GroupBox7, this.GroupBox6, this.gpbCalc, this.rtxtMessage,
				this.btnEnd, this.btnMenu, this.btnNext, this.MenuStrip1 });
			this.FormBorderStyle = FormBorderStyle.FixedSingle;
			this.MainMenuStrip = this.MenuStrip1;
			this.MaximizeBox = false;
			this.Name = "FrmConInput";
			this.StartPosition = FormStartPosition.CenterScreen;
			this.Text = "コンクリートブロック設計計算";
			this.MenuStrip1.ResumeLayout(false);
			this.MenuStrip1.PerformLayout();
			this.ResumeLayout(false);
			this.PerformLayout();
		}

		// 枠を置く
		private void Group(GroupBox g, string name, string text, int x, int y, int height)
		{
			g.Location = new Point(x, y);
			g.Name = name;
			g.Size = new Size(390, height);
			g.Text = text;
		}

		// ラベルを置く
		private void Lbl(Control parent, Label l, string name, string text, int x, int y)
		{
			l.AutoSize = true;
			l.Location = new Point(x, y);
			l.Name = name;
			l.Text = text;
			parent.Controls.Add(l);
		}

		// 入力欄を1行置く（名称、入力欄、単位）。Tag に名称を持つ
		private void Koumoku(GroupBox g, int row, TextBox_Cust t, string name)
		{
			int y = 20 + row * 25;
			Lbl(g, new Label(), "lbl_" + name, KoumokuDef[name].Name, 10, y + 3);
			t.ImeMode = ImeMode.Disable;
			t.Location = new Point(230, y);
			t.MaxLength = 10;
			t.Name = name;
			t.Size = new Size(80, 19);
			t.TabIndex = m_tabIndex++;
			t.Tag = KoumokuDef[name].Name;
			t.TextAlign = HorizontalAlignment.Right;
			g.Controls.Add(t);
			Label tani = new Label();
			Lbl(g, tani, "lblTani_" + name, "", 315, y + 3);
			m_taniLabel[t] = tani;
		}

		// コンボボックスを1行置く（名称ラベル、コンボボックス）
		private void Koumoku(GroupBox g, int row, Label l, string lname, string text, ComboBox c, string name)
		{
			int y = 20 + row * 25;
			Lbl(g, l, lname, text, 10, y + 3);
			c.DropDownStyle = ComboBoxStyle.DropDownList;
			c.Location = new Point(150, y);
			c.Name = name;
			c.Size = new Size(230, 20);
			c.TabIndex = m_tabIndex++;
			g.Controls.Add(c);
		}

		// 計算結果を1行置く（名称、値、力の単位）。名称が null なら同じ行の判定欄
		private Label Kekka(int row, string text, string name, bool chikara)
		{
			int y = 18 + row * 17;
			Label v = new Label();
			if (text == null) {
				Lbl(this.gpbCalc, v, name, "", 345, y);
				return v;
			}
			Lbl(this.gpbCalc, new Label(), "lbl_" + name, text, 20, y);
			v.AutoSize = false;
			v.Location = new Point(215, y);
			v.Name = name;
			v.Size = new Size(90, 15);
			v.TextAlign = ContentAlignment.TopRight;
			this.gpbCalc.Controls.Add(v);
			if (chikara) {
				Label tani = new Label();
				Lbl(this.gpbCalc, tani, "lblTani_" + name, "", 310, y);
				m_chikaraTani.Add(tani);
			}
			return v;
		}

		// 下のボタンを置く
		private void Btn(Button b, string name, string text, int x)
		{
			b.Location = new Point(x, 662);
			b.Name = name;
			b.Size = new Size(120, 28);
			b.TabIndex = m_tabIndex++;
			b.Text = text;
		}
	}
}
