/*
 * Runs the concrete block design form. show() sets the unit labels and default values for the
 * chosen unit system. Per-field Enter and Leave handlers show help text and range-check input
 * against KoumokuDef. The combo boxes fill in standard soil and friction values. Keisan reads
 * every field through Atai, computes uplift and horizontal resistance, and writes the values with
 * an OK/NG verdict. KoumokuDef is keyed by each text box's Name, so layout, help, digit counts and
 * validation all depend on those names matching. m_si, set in show, switches units, limits and
 * rounding everywhere, and FrmConSansyo calls back into Kajuu to fill T.
 */
using System;
using System.Collections.Generic;
using System.Drawing;
using System.Windows.Forms;

namespace DblSakuCal
{
	/// <summary>
	/// コンクリートブロック設計計算（軌索の引留め基礎）。
	/// ブロックに加わる引揚げ力 V = ΣT・sinα、水平力 H = ΣT・cosα に対し、
	/// 引揚げ抵抗力 Ru、水平抵抗力 Rh を求め、安全率 Ru/V ≧ F、Rh/H ≧ Fd で判定する。
	/// </summary>
	public partial class FrmConInput
	{
		/// <summary>重力加速度 [m/s²]（kgf と N の換算）</summary>
		private const double G = 9.80665;

		/// <summary>単位系 True: SI単位系 [kN]、False: CGS単位系 [kgf]</summary>
		private bool m_si;
		/// <summary>閉じるボタンでアプリケーションを終了する</summary>
		private bool m_appEnd = true;
		/// <summary>基礎荷重参照で選んだフォルダ</summary>
		private string m_path = "";

		/// <summary>入力項目の定義（名称、単位、入力範囲、小数桁、ヘルプ）</summary>
		private sealed class Koumoku_Type
		{
			/// <summary>
			/// Name serves both as the caption text and as the text box Tag, and TaniSi/TaniCgs are
			/// the unit captions. Min applies to both unit systems, while the upper limit and the
			/// decimal digits each have separate SI and CGS values.
			/// </summary>
			public string Name, TaniSi, TaniCgs, Help;
			public double Min, MaxSi, MaxCgs;
			public int KetaSi, KetaCgs;
			public Koumoku_Type(string name, string taniSi, string taniCgs, double min, double maxSi, double maxCgs, int ketaSi, int ketaCgs, string help)
			{
				Name = name; TaniSi = taniSi; TaniCgs = taniCgs; Min = min; MaxSi = maxSi; MaxCgs = maxCgs; KetaSi = ketaSi; KetaCgs = ketaCgs; Help = help;
			}
		}

		/// <summary>
		/// Keyed by text box Name, so a text box missing here throws KeyNotFoundException in
		/// Koumoku, show, Atai, Help and Keta. The same entry drives the range message, e.g. txtT
		/// in SI allows 0.0 ～ 9999.9 with one decimal.
		/// </summary>
		private static readonly Dictionary<string, Koumoku_Type> KoumokuDef = new Dictionary<string, Koumoku_Type> {
			["txtWireHonsu"] = new Koumoku_Type("ワイヤ本数", "[本]", "[本]", 1, 10, 10, 0, 0, "ブロックに引留めるワイヤの本数を入力します。"),
			["txtT"] = new Koumoku_Type("全荷重 T", "[kN]", "[kgf]", 0, 9999.9, 999999.99, 1, 2, "ワイヤ1本当たりの荷重を入力します。" + Environment.NewLine + "　「ヘルプ」→「基礎に加わる全荷重Ｔ参照」で" + Environment.NewLine + "　ワイヤ及び離隔検討結果の張力を参照できます。"),
			["txtSunT"] = new Koumoku_Type("合計荷重 ΣT", "[kN]", "[kgf]", 0, 99999.9, 9999999.99, 1, 2, "ΣT = T × ワイヤ本数（計算時に求めます）。"),
			["txtα"] = new Koumoku_Type("ワイヤの傾斜角 α", "[度]", "[度]", 0, 90, 90, 1, 1, "ワイヤの水平からの上向きの角度を入力します。"),
			["txtB1"] = new Koumoku_Type("ブロックの幅 B1", "[m]", "[m]", 0.1, 20, 20, 2, 2, "ワイヤの方向に直角なブロックの幅を入力します。"),
			["txtB2"] = new Koumoku_Type("ブロックの長さ B2", "[m]", "[m]", 0.1, 20, 20, 2, 2, "ワイヤの方向のブロックの長さを入力します。"),
			["txth1"] = new Koumoku_Type("ブロックの高さ h1", "[m]", "[m]", 0.1, 20, 20, 2, 2, "ブロックの高さを入力します。"),
			["txth2"] = new Koumoku_Type("土被り h2", "[m]", "[m]", 0, 20, 20, 2, 2, "地表面からブロック上面までの深さを入力します。"),
			["txtHw"] = new Koumoku_Type("地下水位 Hw", "[m]", "[m]", 0, 99.99, 99.99, 2, 2, "地表面から地下水面までの深さを入力します。" + Environment.NewLine + "　地下水がなければ空欄とします。地下水位以下は" + Environment.NewLine + "　水中の単位体積重量（浮力を差し引く）で計算します。"),
			["txtγc"] = new Koumoku_Type("コンクリートの単位体積重量 γc", "[kN/m³]", "[kgf/m³]", 0, 30, 3000, 1, 0, "無筋コンクリートの標準値は 23.0 kN/m³（2300 kgf/m³）です。"),
			["txtγe"] = new Koumoku_Type("土の単位体積重量 γe", "[kN/m³]", "[kgf/m³]", 0, 30, 3000, 1, 0, "埋戻し土の単位体積重量を入力します。" + Environment.NewLine + "　土の種類を選ぶと標準値が入ります。"),
			["txtθ"] = new Koumoku_Type("引揚げ角 θ", "[度]", "[度]", 0, 60, 60, 1, 1, "ブロック底面の縁から鉛直に対して θ で広がる" + Environment.NewLine + "　逆台形の土を引揚げに抵抗する土とします。"),
			["txtμ"] = new Koumoku_Type("摩擦係数 μ", "", "", 0, 1, 1, 2, 2, "ブロック底面と地盤の摩擦係数を入力します。" + Environment.NewLine + "　基礎底面の土質を選ぶと標準値が入ります。"),
			["txtq"] = new Koumoku_Type("前面地盤の許容水平支持力度 q", "[kN/m²]", "[kgf/m²]", 0, 9999.9, 999999, 1, 0, "ブロック前面（B1 × h1）の地盤の許容水平支持力度" + Environment.NewLine + "　（受働抵抗）を入力します。見込まないときは 0 とします。"),
			["txtqf"] = new Koumoku_Type("側面の摩擦力度 qf", "[kN/m²]", "[kgf/m²]", 0, 9999.9, 999999, 1, 0, "ブロック両側面（B2 × h1 × 2面）の地盤との摩擦力度を" + Environment.NewLine + "　入力します。見込まないときは 0 とします。"),
			["txtF"] = new Koumoku_Type("引揚げに対する安全率 F", "", "", 1, 10, 10, 2, 2, "引揚げ抵抗力 / 引揚げ力 が F 以上で OK とします。"),
			["txtFd"] = new Koumoku_Type("水平力に対する安全率 Fd", "", "", 1, 10, 10, 2, 2, "水平抵抗力 / 水平力 が Fd 以上で OK とします。"),
			["txtAnkaHonsu"] = new Koumoku_Type("アンカー筋の本数 n", "[本]", "[本]", 1, 99, 99, 0, 0, "ブロックに定着するアンカー筋の本数を入力します。"),
			["txtd"] = new Koumoku_Type("アンカー筋の径 d", "[mm]", "[mm]", 6, 51, 51, 1, 1, "アンカー筋の径を入力します（断面積 As = πd²/4）。"),
			["txtσsa"] = new Koumoku_Type("鉄筋の許容引張応力度 σsa", "[N/mm²]", "[kgf/cm²]", 0, 999.9, 9999.9, 1, 1, "アンカー筋1本の引張抵抗 = As・σsa" + Environment.NewLine + "　（SD345 の標準値 180 N/mm²）"),
			["txtσta"] = new Koumoku_Type("許容付着応力度 σta", "[N/mm²]", "[kgf/cm²]", 0, 999.9, 9999.9, 1, 1, "アンカー筋1本の付着抵抗 = π・d・h1・σta" + Environment.NewLine + "　（付着長はブロックの高さ h1、異形棒鋼 σck=21 の標準値 1.4 N/mm²）"),
			["txtτ"] = new Koumoku_Type("鉄筋の許容せん断応力度 τ", "[N/mm²]", "[kgf/cm²]", 0, 999.9, 9999.9, 1, 1, "アンカー筋1本のせん断抵抗 = As・τ" + Environment.NewLine + "　（標準値 100 N/mm²）"),
		};

		// 土の種類（埋戻し土）: 単位体積重量 γe [kN/m³]（CGS は tf/m³ × 1000 の kgf/m³）、引揚げ角 θ [度] の標準値
		private static readonly string[] TsuchiName = { "砂利又は砂", "砂質土", "シルト、粘土又はそれらを多量に含む土" };
		/// <summary>
		/// TsuchiγSi, TsuchiγCgs and Tsuchiθ run parallel to TsuchiName and are indexed by
		/// cmbTsuchiKind.SelectedIndex, so all four arrays must keep the same length and order.
		/// </summary>
		private static readonly double[] TsuchiγSi = { 18.0, 17.0, 16.0 };
		private static readonly double[] TsuchiγCgs = { 1800, 1700, 1600 };
		private static readonly double[] Tsuchiθ = { 30.0, 20.0, 10.0 };
		// 基礎底面の土質: 摩擦係数 μ の標準値
		private static readonly string[] DoshitsuName = { "岩、岩屑、砂利又は砂", "砂質土", "シルト、粘土又はそれらを多量に含む土" };
		/// <summary>
		/// Parallel to DoshitsuName and indexed by cmbDoshitusu.SelectedIndex.
		/// </summary>
		private static readonly double[] Doshitsuμ = { 0.5, 0.4, 0.3 };
		// ワイヤ: 参照で取り込む張力（支線は T = Tsmax + 2(Tomax + Tmmax)）
		private static readonly string[] WireName = { "支線（全荷重 T）", "主索（Tsmax）", "横行索（Tomax）", "巻上索（Tmmax）" };

		public FrmConInput()
		{
			InitializeComponent();
			// The combo boxes are empty until these items are added, which is why their
			// SelectedIndex is set later, in show.
			cmbWire.Items.AddRange(WireName);
			cmbTsuchiKind.Items.AddRange(TsuchiName);
			cmbDoshitusu.Items.AddRange(DoshitsuName);
			// Runs the check-box handler once so the anchor fields and Button1 start enabled or
			// disabled to match ChkAnka's initial state.
			ChkAnka_CheckedChanged(ChkAnka, EventArgs.Empty);
		}

		/// <summary>画面を表示する</summary>
		/// <param name="owner">呼び出し元の画面（前へで戻る）</param>
		/// <param name="path">基礎荷重参照のフォルダ（空なら未指定）</param>
		/// <param name="unit">True: SI単位系 [kN]、False: CGS単位系 [kgf]（My.Settings.tsmTaniTrans、[kgf]⇒[kN]）</param>
		public void show(Form owner, string path, bool unit)
		{
			// A null path becomes an empty string so the folder dialog always receives a string.
			m_path = path ?? "";
			m_si = unit;
			this.Text = "コンクリートブロック設計計算　" + (m_si ? "SI単位系 [ kN ]" : "CGS単位系 [ kgf ]");
			foreach (KeyValuePair<TextBox_Cust, Label> kv in m_taniLabel) {
				// Each unit caption is chosen through the text box's Name, and every call to show
				// rewrites all of them.
				kv.Value.Text = m_si ? KoumokuDef[kv.Key.Name].TaniSi : KoumokuDef[kv.Key.Name].TaniCgs;
			}
			foreach (Label l in m_chikaraTani) {
				l.Text = m_si ? "[kN]" : "[kgf]";
			}
			// 標準値
			txtWireHonsu.Text = "1";
			// The default γc follows the digit counts of each unit system: 23.0 kN/m³ (one
			// decimal) or 2300 kgf/m³ (none).
			txtγc.Text = m_si ? "23.0" : "2300";
			txtF.Text = "2.00";
			txtFd.Text = "1.50";
			cmbWire.SelectedIndex = 0;
			// Setting index 0 lets the selected-index handlers below fill γe, θ and μ, e.g. 18.0,
			// 30.0 and 0.50 in SI. If the index is already 0, WinForms raises no change event.
			cmbTsuchiKind.SelectedIndex = 0;
			cmbDoshitusu.SelectedIndex = 0;
			rtxtMessage.Text = "  <<コンクリートブロック設計計算>>" + Environment.NewLine + "　コンクリートブロックの引揚げ力、水平力の検討を" + Environment.NewLine + "　行います。";
			Show(owner);
		}

#region "入力の確認"

		/// <summary>
		/// Number of decimal digits for the current unit system, looked up by the text box's Name.
		/// </summary>
		private int Keta(TextBox_Cust t) => m_si ? KoumokuDef[t.Name].KetaSi : KoumokuDef[t.Name].KetaCgs;

		/// <summary>入力値を読み、範囲を確かめて丸める。空欄は hissu なら拒む</summary>
		private bool Atai(TextBox_Cust t, bool hissu, out double v)
		{
			Koumoku_Type k = KoumokuDef[t.Name];
			v = 0;
			// For a blank field, hissu true shows a message and returns false. Otherwise it
			// returns true with v = 0, so callers must check the text to tell blank from zero, as
			// Keisan does for Hw.
			if (t.Text.Trim() == "") {
				if (hissu) {
					MessageBox.Show(k.Name + "が入力されていません。", "入力エラー", MessageBoxButtons.OK, MessageBoxIcon.Exclamation);
					return false;
				}
				return true;
			}
			double max = m_si ? k.MaxSi : k.MaxCgs;
			int keta = Keta(t);
			// A parse failure or out-of-range value shows the range in the item's digit count and
			// blanks the field. For example, txtα at 95 reports 0.0 ～ 90.0.
			if (!double.TryParse(t.Text, out v) || v < k.Min || v > max) {
				MessageBox.Show(k.Name + "は " + k.Min.ToString("F" + keta) + " ～ " + max.ToString("F" + keta) + " の範囲で入力してください。",
					"入力エラー", MessageBoxButtons.OK, MessageBoxIcon.Exclamation);
				t.Text = "";
				return false;
			}
			// Rounds half away from zero to the unit system's digits and writes the result back,
			// so the field shows exactly the value used; e.g. txtB1 1.236 becomes 1.24.
			v = Math.Round(v, keta, MidpointRounding.AwayFromZero);
			t.Text = v.ToString("F" + keta);
			return true;
		}

		private void Kakunin(object sender)
		{
			double v;
			// The parsed value is discarded here; the call only validates the field, then rounds
			// it or blanks it.
			Atai((TextBox_Cust)sender, false, out v);
		}

		private void Help(object sender)
		{
			// Looks up the definition by the control's Name and casts sender to TextBox_Cust for
			// the digit count, so it only suits text boxes present in KoumokuDef.
			Koumoku_Type k = KoumokuDef[((Control)sender).Name];
			double max = m_si ? k.MaxSi : k.MaxCgs;
			int keta = Keta((TextBox_Cust)sender);
			rtxtMessage.Text = "  <<" + k.Name + ">>" + Environment.NewLine + "　" + k.Help + Environment.NewLine
				+ "　入力範囲：" + k.Min.ToString("F" + keta) + " ～ " + max.ToString("F" + keta) + " " + (m_si ? k.TaniSi : k.TaniCgs);
		}

		// 各入力欄に入ったときはヘルプ、出るときは範囲の確認と丸め
		private void txtWireHonsu_Enter(object sender, EventArgs e) => Help(sender);
		private void txtT_Enter(object sender, EventArgs e) => Help(sender);
		private void txtSunT_Enter(object sender, EventArgs e) => Help(sender);
		private void txtα_Enter(object sender, EventArgs e) => Help(sender);
		private void txtB1_Enter(object sender, EventArgs e) => Help(sender);
		private void txtB2_Enter(object sender, EventArgs e) => Help(sender);
		private void txth1_Enter(object sender, EventArgs e) => Help(sender);
		private void txth2_Enter(object sender, EventArgs e) => Help(sender);
		private void txtHw_Enter(object sender, EventArgs e) => Help(sender);
		private void txtγc_Enter(object sender, EventArgs e) => Help(sender);
		private void txtγe_Enter(object sender, EventArgs e) => Help(sender);
		private void txtθ_Enter(object sender, EventArgs e) => Help(sender);
		private void txtμ_Enter(object sender, EventArgs e) => Help(sender);
		private void txtq_Enter(object sender, EventArgs e) => Help(sender);
		private void txtqf_Enter(object sender, EventArgs e) => Help(sender);
		private void txtF_Enter(object sender, EventArgs e) => Help(sender);
		private void txtFd_Enter(object sender, EventArgs e) => Help(sender);
		private void txtAnkaHonsu_Enter(object sender, EventArgs e) => Help(sender);
		private void txtd_Enter(object sender, EventArgs e) => Help(sender);
		private void txtσsa_Enter(object sender, EventArgs e) => Help(sender);
		private void txtσta_Enter(object sender, EventArgs e) => Help(sender);
		private void txtτ_Enter(object sender, EventArgs e) => Help(sender);

		/// <summary>
		/// Leaving T or the wire count rechecks the field, then recomputes ΣT from both current
		/// texts.
		/// </summary>
		private void txtWireHonsu_Leave(object sender, EventArgs e) { Kakunin(sender); SunT(); }
		private void txtT_Leave(object sender, EventArgs e) { Kakunin(sender); SunT(); }
		private void txtSunT_Leave(object sender, EventArgs e) => Kakunin(sender);
		private void txtα_Leave(object sender, EventArgs e) => Kakunin(sender);
		private void txtB1_Leave(object sender, EventArgs e) => Kakunin(sender);
		private void txtB2_Leave(object sender, EventArgs e) => Kakunin(sender);
		private void txth1_Leave(object sender, EventArgs e) => Kakunin(sender);
		/// <summary>
		/// Leaving h2 also refreshes the D display, just as txth1_LostFocus does for h1.
		/// </summary>
		private void txth2_Leave(object sender, EventArgs e) { Kakunin(sender); Nebairi(); }
		private void txtHw_Leave(object sender, EventArgs e) => Kakunin(sender);
		private void txtγc_Leave(object sender, EventArgs e) => Kakunin(sender);
		private void txtγe_Leave(object sender, EventArgs e) => Kakunin(sender);
		private void txtθ_Leave(object sender, EventArgs e) => Kakunin(sender);
		private void txtμ_Leave(object sender, EventArgs e) => Kakunin(sender);
		private void txtq_Leave(object sender, EventArgs e) => Kakunin(sender);
		private void txtqf_Leave(object sender, EventArgs e) => Kakunin(sender);
		private void txtF_Leave(object sender, EventArgs e) => Kakunin(sender);
		private void txtFd_Leave(object sender, EventArgs e) => Kakunin(sender);
		private void txtAnkaHonsu_Leave(object sender, EventArgs e) => Kakunin(sender);
		private void txtd_Leave(object sender, EventArgs e) => Kakunin(sender);
		private void txtσsa_Leave(object sender, EventArgs e) => Kakunin(sender);
		private void txtσta_Leave(object sender, EventArgs e) => Kakunin(sender);
		private void txtτ_Leave(object sender, EventArgs e) => Kakunin(sender);

		/// <summary>h1 を出たら根入れ深さ D = h1 + h2 を表示する</summary>
		private void txth1_LostFocus(object sender, EventArgs e) => Nebairi();

		private void Nebairi()
		{
			double h1, h2;
			// D is shown only when both h1 and h2 parse, e.g. 1.00 and 0.50 give " 1.50 [m]";
			// otherwise the caption ends at "=".
			Label45.Text = "根入れ深さ D = h1 + h2 =" + (double.TryParse(txth1.Text, out h1) && double.TryParse(txth2.Text, out h2) ? " " + (h1 + h2).ToString("F2") + " [m]" : "");
		}

		/// <summary>h2 で Enter キーを押したら次の欄へ</summary>
		private void txth2_KeyPress(object sender, KeyPressEventArgs e)
		{
			if (e.KeyChar == (char)Keys.Enter) {
				e.Handled = true;
				// Marking the key as handled suppresses its default action. Focus then moves
				// forward to the next tab-stop control, searching nested controls and wrapping at
				// the end.
				SelectNextControl((Control)sender, true, true, true, true);
			}
		}

		/// <summary>ΣT = T × ワイヤ本数</summary>
		private void SunT()
		{
			double t, n;
			// ΣT is rounded with txtSunT's digits, e.g. T = 12.5 kN with 3 wires gives 37.5. If
			// either input does not parse, ΣT is emptied instead.
			if (double.TryParse(txtT.Text, out t) && double.TryParse(txtWireHonsu.Text, out n)) {
				txtSunT.Text = Math.Round(t * n, Keta(txtSunT), MidpointRounding.AwayFromZero).ToString("F" + Keta(txtSunT));
			} else {
				txtSunT.Text = "";
			}
		}

		/// <summary>荷重が変わったら計算結果を消す</summary>
		private void txtSunT_TextChanged(object sender, EventArgs e)
		{
			foreach (Control c in gpbCalc.Controls) {
				// Clears only the value labels, whose names start with lbl and contain no
				// underscore, such as lblV or lblHanteiV. The lbl_ captions and lblTani_ unit
				// labels created by Kekka keep their text.
				if (c.Name.StartsWith("lbl") && !c.Name.Contains("_")) {
					c.Text = "";
				}
			}
		}

#endregion

#region "コンボボックス、アンカー筋"

		private void cmbWire_Enter(object sender, EventArgs e)
		{
			rtxtMessage.Text = "  <<ワイヤ>>" + Environment.NewLine + "　ブロックに引留めるワイヤを選択します。" + Environment.NewLine
				+ "　「基礎に加わる全荷重Ｔ参照」では、選んだワイヤの" + Environment.NewLine + "　最大張力を全荷重 T に取り込みます。";
		}

		private void cmbTsuchiKind_Enter(object sender, EventArgs e)
		{
			rtxtMessage.Text = "  <<土の種類（埋戻し土）>>" + Environment.NewLine + "　選んだ土の単位体積重量 γe、引揚げ角 θ の" + Environment.NewLine + "　標準値を入力します。";
		}

		private void cmbDoshitusu_Enter(object sender, EventArgs e)
		{
			rtxtMessage.Text = "  <<基礎底面の土質>>" + Environment.NewLine + "　選んだ土質の摩擦係数 μ の標準値を入力します。";
		}

		/// <summary>土の種類 → γe、θ</summary>
		private void cmbTsuchiKind_SelectedIndexChanged(object sender, EventArgs e)
		{
			int i = cmbTsuchiKind.SelectedIndex;
			// An index of -1 means nothing is selected; returning early keeps it from indexing the
			// arrays.
			if (i < 0) return;
			// γe is formatted to its field's digits (18.0 in SI, 1800 in CGS); θ is the same in
			// both systems.
			txtγe.Text = m_si ? TsuchiγSi[i].ToString("F1") : TsuchiγCgs[i].ToString("F0");
			txtθ.Text = Tsuchiθ[i].ToString("F1");
		}

		/// <summary>基礎底面の土質 → μ</summary>
		private void cmbDoshitusu_SelectedIndexChanged(object sender, EventArgs e)
		{
			int i = cmbDoshitusu.SelectedIndex;
			if (i < 0) return;
			txtμ.Text = Doshitsuμ[i].ToString("F2");
		}

		/// <summary>コンボボックスで Enter キーを押したら次の欄へ</summary>
		private void cmbDoshitusu_KeyDown(object sender, KeyEventArgs e)
		{
			if (e.KeyCode == Keys.Enter) {
				e.Handled = true;
				SelectNextControl((Control)sender, true, true, true, true);
			}
		}

		/// <summary>コンボボックスは選択のみ（文字入力を受け付けない）</summary>
		private void ComboBox1_KeyPress(object sender, KeyPressEventArgs e)
		{
			// Swallowing every key press keeps typed characters out of the combo box.
			e.Handled = true;
		}

		/// <summary>アンカー筋を用いるときだけアンカー筋の入力欄を使えるようにする</summary>
		private void ChkAnka_CheckedChanged(object sender, EventArgs e)
		{
			foreach (Control c in new Control[] { txtAnkaHonsu, txtd, txtσsa, txtσta, txtτ, Button1 }) {
				// Button1 is disabled together with the fields, so standard values can only be
				// filled while anchors are in use; Keisan likewise reads these fields only when
				// ChkAnka is checked.
				c.Enabled = ChkAnka.Checked;
			}
		}

		/// <summary>アンカー筋の許容応力度の標準値（SD345、コンクリート σck = 21 N/mm²）</summary>
		private void Button1_Click(object sender, EventArgs e)
		{
			// Each CGS standard value is the SI value times 10 (N/mm² to kgf/cm²).
			txtσsa.Text = m_si ? "180.0" : "1800.0";
			txtσta.Text = m_si ? "1.4" : "14.0";
			txtτ.Text = m_si ? "100.0" : "1000.0";
		}

#endregion

#region "ボタン、メニュー"

		/// <summary>前へ、メインメニュー、計算</summary>
		private void btnNext_Click(object sender, EventArgs e)
		{
			// One handler serves all three bottom buttons and dispatches on the sender's Name, so
			// renaming a button loses its action.
			switch (((Control)sender).Name) {
			case "btnNext":
				Keisan();
				break;
			case "btnEnd":
				// Form.Close also reports CloseReason.UserClosing, so m_appEnd is cleared first to
				// keep OnFormClosing from asking to exit the application.
				m_appEnd = false;
				Owner?.Show();
				Close();
				break;
			case "btnMenu":
				if (MessageBox.Show("メインメニューに移動しますか？", "メインメニュー", MessageBoxButtons.YesNo, MessageBoxIcon.Question) == DialogResult.Yes) {
					m_appEnd = false;
					// メインメニューは呼び出し元（FrmKisakuMenu）の呼び出し元
					Owner?.Owner?.Show();
					Close();
				}
				break;
			}
		}

		/// <summary>基礎に加わる全荷重Ｔ参照: フォルダを選び、ワイヤ計算ファイル（*.cal）の一覧を開く</summary>
		private void ToolStripMenuItem1_Click(object sender, EventArgs e)
		{
			using (FolderBrowserDialog dlg = new FolderBrowserDialog()) {
				dlg.Description = "ワイヤ及び離隔検討結果（*.cal）のフォルダを選択してください。";
				dlg.SelectedPath = m_path;
				// Cancelling leaves m_path unchanged; OK stores the chosen folder so the next
				// dialog opens there.
				if (dlg.ShowDialog(this) != DialogResult.OK) return;
				m_path = dlg.SelectedPath;
			}
			FrmConSansyo f = new FrmConSansyo();
			// FileList shows its own message on failure, so the reference form, which was never
			// displayed, is simply disposed here.
			if (!f.FileList(m_path, m_si)) {
				f.Dispose();
				return;
			}
			// 参照画面を閉じるまで押せないようにする（モードレス）
			tsmKisokaju.Enabled = false;
			// The menu item comes back when the reference form closes, so at most one reference
			// form is open from this menu.
			f.FormClosed += (s, ev) => tsmKisokaju.Enabled = true;
			f.Show(this);
		}

		/// <summary>参照画面で選んだファイルの張力（Tsmax, Tomax, Tmmax）から、選択中のワイヤの荷重を全荷重 T に入れる</summary>
		internal void Kajuu(double[] a)
		{
			// No selection counts as index 0. Index 0 (support line) takes T = Tsmax + 2(Tomax +
			// Tmmax), e.g. 10, 2 and 3 give 20. Indexes 1 to 3 take a[0], a[1] and a[2]
			// respectively.
			int i = Math.Max(cmbWire.SelectedIndex, 0);
			txtT.Text = (i == 0 ? a[0] + 2 * (a[1] + a[2]) : a[i - 1]).ToString();
			// The imported value is range-checked and rounded like typed input, so T is blanked if
			// it exceeds the unit's maximum; SunT then refreshes ΣT.
			Kakunin(txtT);
			SunT();
		}

		/// <summary>閉じるボタン（×）ではプログラムの終了を確かめる</summary>
		protected override void OnFormClosing(FormClosingEventArgs e)
		{
			// Only a user close while m_appEnd is set asks for confirmation. Yes exits the whole
			// application, and No cancels the close.
			if (e.CloseReason == CloseReason.UserClosing && m_appEnd) {
				if (MessageBox.Show("プログラムを終了してもよろしいですか？", "プログラムの終了", MessageBoxButtons.YesNo,
						MessageBoxIcon.Information, MessageBoxDefaultButton.Button2) == DialogResult.Yes) {
					Application.Exit();
				} else {
					e.Cancel = true;
				}
			}
			base.OnFormClosing(e);
		}

#endregion

#region "計算"

		/// <summary>
		/// 引揚げ力と水平力の検討。
		///  根入れ深さ D = h1 + h2。底面の縁から鉛直に対し θ で広がる逆台形（深さ z の断面
		///  A(z) = (B1 + 2(D − z)tanθ)(B2 + 2(D − z)tanθ)）の土とブロックを引揚げ抵抗とする。
		///  地下水位 Hw 以下は水中単位体積重量（γ − γw）とする。
		///  引揚げ抵抗力 Ru = Wc + Ws + Ta（Ta = n・min(As・σsa, π・d・h1・σta)）
		///  水平抵抗力 Rh = μ(W − V) + q・B1・h1 + 2・qf・B2・h1 + Sa（W はブロックと直上の土の重量、Sa = n・As・τ）
		/// </summary>
		private void Keisan()
		{
			// 必須の入力（地下水位は任意、アンカー筋は用いるときのみ）
			List<TextBox_Cust> hissu = new List<TextBox_Cust> { txtWireHonsu, txtT, txtα, txtB1, txtB2, txth1, txth2, txtγc, txtγe, txtθ, txtμ, txtq, txtqf, txtF, txtFd };
			// The anchor fields become required only when ChkAnka is checked; otherwise they are
			// never read.
			if (ChkAnka.Checked) hissu.AddRange(new[] { txtAnkaHonsu, txtd, txtσsa, txtσta, txtτ });
			Dictionary<TextBox_Cust, double> v = new Dictionary<TextBox_Cust, double>();
			foreach (TextBox_Cust t in hissu) {
				double x;
				// The first invalid field stops the calculation and receives focus; fields checked
				// before it have already been rounded in place.
				if (!Atai(t, true, out x)) {
					t.Focus();
					return;
				}
				v[t] = x;
			}
			double hw;
			// Hw is optional. A blank field passes with hw = 0, so chikasui is decided by the
			// text, not the value. A range error returns without moving focus.
			if (!Atai(txtHw, false, out hw)) return;
			bool chikasui = txtHw.Text != "";
			// Refreshing ΣT before any result is written keeps a ΣT change, which clears the
			// result labels through txtSunT_TextChanged, from blanking the new results.
			SunT();
			Nebairi();

			// Angles are converted to radians. sT is computed from the rounded T and wire count,
			// not from the ΣT text.
			double sT = v[txtT] * v[txtWireHonsu], a = v[txtα] * Math.PI / 180, tanθ = Math.Tan(v[txtθ] * Math.PI / 180);
			double B1 = v[txtB1], B2 = v[txtB2], h1 = v[txth1], h2 = v[txth2], D = h1 + h2, γc = v[txtγc], γe = v[txtγe];
			// In SI, 1000 kg/m³ times G gives 9.80665 kN/m³; in CGS, water weighs 1000 kgf/m³.
			double γw = m_si ? G : 1000.0;   // 水の単位体積重量 [kN/m³] / [kgf/m³]

			// 作用力
			double V = sT * Math.Sin(a), H = sT * Math.Cos(a);

			// 地下水面の深さ（D より深ければ浮力なし）と、ブロックの地下水位より上の高さ
			double zw = chikasui ? Math.Min(hw, D) : D;
			// Example: h1 = 1.0, h2 = 0.5 and Hw = 0.8 give D = 1.5, zw = 0.8 and hDry = 0.3. With
			// Hw blank, zw = D and hDry = h1; with Hw ≤ h2, hDry = 0.
			double hDry = Math.Min(Math.Max(zw - h2, 0), h1);
			double Ab = B1 * B2;
			// 逆台形の体積（深さ z1～z2、断面は z の2次式なのでシンプソン則で厳密）
			Func<double, double> A = z => (B1 + 2 * (D - z) * tanθ) * (B2 + 2 * (D - z) * tanθ);
			// Example: θ = 0 makes tanθ = 0 and A constant at Ab, so Vol = (z2 − z1)·Ab.
			Func<double, double, double> Vol = (z1, z2) => (z2 - z1) / 6 * (A(z1) + 4 * A((z1 + z2) / 2) + A(z2));
			// Submerged unit weights are clamped at 0, so a γ below γw cannot produce a negative
			// weight.
			double γcw = Math.Max(γc - γw, 0), γew = Math.Max(γe - γw, 0);

			// The dry part of the block counts at γc and the submerged part at γc − γw; in the
			// example above, that is 0.3 m dry and 0.7 m submerged.
			double Wc = γc * Ab * hDry + γcw * Ab * (h1 - hDry);
			// The block lies inside the frustum between depths h2 and D. Its dry and submerged
			// volumes are therefore subtracted from the frustum's soil above and below the water
			// level before γe and γew are applied.
			double Ws = γe * (Vol(0, zw) - Ab * hDry) + γew * (Vol(zw, D) - Ab * (h1 - hDry));
			// ブロック直上の土の重量（底面の摩擦に効く鉛直力）
			double h2Dry = Math.Min(zw, h2);
			// Soil above the block counts as dry down to min(zw, h2) and submerged below that,
			// e.g. h2 = 0.5 with zw = 0.3 gives 0.3 m at γe and 0.2 m at γew.
			double Wso = Ab * (γe * h2Dry + γew * (h2 - h2Dry));

			// アンカー筋（As [mm²]、応力度 [N/mm²] → [kN] は 1/1000、[kgf/cm²] → [kgf] は 1/100）
			double Ta = 0, Sa = 0;
			if (ChkAnka.Checked) {
				// Example: d = 16 gives As ≈ 201.06 mm².
				double n = v[txtAnkaHonsu], d = v[txtd], As = Math.PI * d * d / 4, k = m_si ? 0.001 : 0.01;
				// With σsa = 180, one bar resists 36191 N in tension. Bond is π·16·(1.0 m ×
				// 1000)·1.4 ≈ 70372 N, so the smaller value, 36.19 kN after k, counts per bar.
				Ta = n * Math.Min(As * v[txtσsa], Math.PI * d * h1 * 1000 * v[txtσta]) * k;
				Sa = n * As * v[txtτ] * k;
			}

			double Ru = Wc + Ws + Ta;
			// When V exceeds Wc + Wso, the friction term is 0 rather than negative.
			double R1 = v[txtμ] * Math.Max(Wc + Wso - V, 0);
			double Rp = v[txtq] * B1 * h1;
			double Rs = 2 * v[txtqf] * B2 * h1;
			double Rh = R1 + Rp + Rs + Sa;

			// 結果の表示
			lblV.Text = V.ToString("F2");
			lblWc.Text = Wc.ToString("F2");
			lblWs.Text = Ws.ToString("F2");
			// "－" is shown when no anchors are used; Ta and Sa then stay 0 in Ru and Rh.
			lblTa.Text = ChkAnka.Checked ? Ta.ToString("F2") : "－";
			lblRu.Text = Ru.ToString("F2");
			Hantei(lblFv, lblHanteiV, Ru, V, v[txtF]);
			lblH.Text = H.ToString("F2");
			lblR1.Text = R1.ToString("F2");
			lblRp.Text = Rp.ToString("F2");
			lblRs.Text = Rs.ToString("F2");
			lblSa.Text = ChkAnka.Checked ? Sa.ToString("F2") : "－";
			lblRh.Text = Rh.ToString("F2");
			Hantei(lblFh, lblHanteiH, Rh, H, v[txtFd]);
		}

		/// <summary>安全率 = 抵抗力 / 作用力 が所要安全率以上なら OK、未満なら NG（作用力 0 は OK、安全率は「－」）</summary>
		private static void Hantei(Label anzen, Label hantei, double r, double p, double f)
		{
			// Loads at or below 1e-9 count as none, e.g. α = 90 makes H ≈ 6e-17, giving "－" and
			// OK. Otherwise r = 30, p = 12, f = 2 gives 2.50 and OK.
			bool ok = p <= 1e-9 || r / p >= f;
			anzen.Text = p <= 1e-9 ? "－" : (r / p).ToString("F2");
			hantei.Text = ok ? "OK" : "NG";
			hantei.ForeColor = ok ? Color.Blue : Color.Red;
		}

#endregion
	}
}
