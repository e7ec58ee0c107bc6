/*
 * Lists the *.cal files of one folder for reference. FileList, which must run before the form is
 * shown, deserializes each file into a DataSet. It keeps three tensions per file in m_atai at the
 * same index as its grid row, with null for a file that fails to load. Entering a row fills the
 * labels. Kettei, called from the button or a double-click, passes that row's array to the owning
 * FrmConInput's Kajuu and closes the form.
 */
using System;
using System.Collections.Generic;
using System.Data;
using System.Drawing;
using System.IO;
using System.Runtime.Serialization.Formatters.Binary;
using System.Windows.Forms;

namespace DblSakuCal
{
	/// <summary>
	/// 設計データの参照（基礎に加わる全荷重Ｔ参照）。フォルダ内のワイヤ及び離隔検討結果（*.cal）の一覧から
	/// 選んだファイルの Tsmax, Tomax, Tmmax と T = Tsmax + 2(Tomax + Tmmax) を表示し、決定で FrmConInput の全荷重 T に入れる。
	/// </summary>
	public class FrmConSansyo : Form
	{
		internal DataGridView_Cust DataGridView_Cust1;
		internal Label lblFile, lblsakuName, lblTsmax, lblTomax, lblTmmax, lblKaju;
		internal Button btnKettei, btnMenu;
		private readonly List<Label> m_tani = new List<Label>();
		/// <summary>行ごとの Tsmax, Tomax, Tmmax（壊れたファイルは null）</summary>
		private readonly List<double[]> m_atai = new List<double[]>();
		private bool m_si;

		public FrmConSansyo()
		{
			InitializeComponent();
		}

		private void InitializeComponent()
		{
			this.DataGridView_Cust1 = new DataGridView_Cust();
			((System.ComponentModel.ISupportInitialize)this.DataGridView_Cust1).BeginInit();
			this.SuspendLayout();
			this.DataGridView_Cust1.AllowUserToAddRows = false;
			this.DataGridView_Cust1.AllowUserToDeleteRows = false;
			this.DataGridView_Cust1.AllowUserToResizeRows = false;
			this.DataGridView_Cust1.Columns.Add("Column1", "ファイル名");
			this.DataGridView_Cust1.Columns.Add("Column2", "索道名");
			this.DataGridView_Cust1.Columns.Add("Column3", "パス");
			this.DataGridView_Cust1.Columns[0].Width = 110;
			this.DataGridView_Cust1.Columns[1].AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill;
			this.DataGridView_Cust1.Columns[2].Visible = false;
			this.DataGridView_Cust1.Location = new Point(12, 12);
			this.DataGridView_Cust1.MultiSelect = false;
			this.DataGridView_Cust1.Name = "DataGridView_Cust1";
			this.DataGridView_Cust1.ReadOnly = true;
			this.DataGridView_Cust1.RowHeadersVisible = false;
			this.DataGridView_Cust1.SelectionMode = DataGridViewSelectionMode.FullRowSelect;
			this.DataGridView_Cust1.Size = new Size(349, 176);
			this.DataGridView_Cust1.RowEnter += new DataGridViewCellEventHandler(this.fileView_RowEnter);
			this.DataGridView_Cust1.CellDoubleClick += (s, e) => { if (e.RowIndex >= 0) Kettei(); };
			GroupBox g = new GroupBox();
			g.Location = new Point(12, 191);
			g.Size = new Size(349, 175);
			g.Text = "登録名";
			this.lblFile = Gyou(g, "ファイル名　：", 15, false);
			this.lblsakuName = Gyou(g, "索　道　名　：", 36, false);
			this.lblTsmax = Gyou(g, "主索　　最大支持点張力　Tsmax =", 67, true);
			this.lblTomax = Gyou(g, "横行索　最大支持点張力　Tomax =", 91, true);
			this.lblTmmax = Gyou(g, "巻上索　最大支持点張力　Tmmax =", 116, true);
			this.lblKaju = Gyou(g, "支線に加わる荷重　　　　　T =", 141, true);
			g.Controls.Add(new Label { AutoSize = true, Location = new Point(7, 157), Text = "（T = Tsmax + 2(Tomax + Tmmax)）" });
			this.btnKettei = new Button();
			this.btnKettei.Location = new Point(145, 376);
			this.btnKettei.Name = "btnKettei";
			this.btnKettei.Size = new Size(100, 25);
			this.btnKettei.Text = "決定";
			this.btnKettei.Click += (s, e) => Kettei();
			this.btnMenu = new Button();
			this.btnMenu.Location = new Point(261, 376);
			this.btnMenu.Name = "btnMenu";
			this.btnMenu.Size = new Size(100, 25);
			this.btnMenu.Text = "閉じる";
			this.btnMenu.Click += (s, e) => Close();
			this.ClientSize = new Size(375, 413);
			this.Controls.AddRange(new Control[] { this.DataGridView_Cust1, g, this.btnKettei, this.btnMenu });
			this.FormBorderStyle = FormBorderStyle.FixedSingle;
			this.MaximizeBox = false;
			this.MinimizeBox = false;
			this.Name = "FrmConSansyo";
			this.ShowInTaskbar = false;
			this.StartPosition = FormStartPosition.CenterScreen;
			this.Text = "設計データの参照";
			((System.ComponentModel.ISupportInitialize)this.DataGridView_Cust1).EndInit();
			this.ResumeLayout(false);
		}

		// 名称と値（張力なら単位も）の1行
		private Label Gyou(GroupBox g, string text, int y, bool chikara)
		{
			g.Controls.Add(new Label { AutoSize = true, Location = new Point(7, y), Text = text });
			Label v = new Label { AutoSize = false, Location = chikara ? new Point(236, y) : new Point(94, y), Size = chikara ? new Size(60, 15) : new Size(240, 15),
				TextAlign = chikara ? ContentAlignment.TopRight : ContentAlignment.TopLeft };
			g.Controls.Add(v);
			if (chikara) {
				Label tani = new Label { AutoSize = true, Location = new Point(300, y) };
				g.Controls.Add(tani);
				m_tani.Add(tani);
			}
			return v;
		}

		/// <summary>フォルダのワイヤ計算ファイル（*.cal）を一覧にする。ファイルがなければメッセージを出して False</summary>
		/// <param name="si">True: SI単位系 [kN]（計算結果データの2行目）、False: CGS単位系 [kgf]（1行目）</param>
		public bool FileList(string folder, bool si)
		{
			m_si = si;
			string[] files;
			try {
				// Any error reading the folder is reported and returns false, and the caller then
				// disposes the form.
				files = Directory.GetFiles(folder, "*.cal");
			} catch (Exception ex) {
				MessageBox.Show("フォルダを読み込めませんでした。" + Environment.NewLine + ex.Message, "フォルダエラー", MessageBoxButtons.OK, MessageBoxIcon.Error);
				return false;
			}
			// A case-insensitive ordinal sort fixes the list order independent of the file system.
			Array.Sort(files, StringComparer.OrdinalIgnoreCase);
			if (files.Length == 0) {
				MessageBox.Show("このフォルダにはキャリア索道の参照ファイルがありません。", "参照ファイルなし", MessageBoxButtons.OK, MessageBoxIcon.Error);
				return false;
			}
			foreach (Label l in m_tani) {
				l.Text = si ? "[kN]" : "[kgf]";
			}
			BinaryFormatter bf = new BinaryFormatter();
			bf.Binder = new Gslsn08.Sys.SaveFileBinder();
			List<object[]> rows = new List<object[]>();
			foreach (string f in files) {
				try {
					DataSet ds;
					using (FileStream fs = new FileStream(f, FileMode.Open, FileAccess.Read)) {
						ds = (DataSet)bf.Deserialize(fs);
					}
					// Row 1 holds the SI values and row 0 the CGS values.
					DataRow dr = ds.Tables["計算結果データ"].Rows[si ? 1 : 0];
					// The array order matches the Tsmax, Tomax and Tmmax labels and the indexes
					// Kajuu uses.
					m_atai.Add(new[] { Convert.ToDouble(dr["HSAKUTMAX"]), Convert.ToDouble(dr["TSMAX1"]), Convert.ToDouble(dr["THMAX"]) });
					rows.Add(new object[] { Path.GetFileName(f), ds.Tables["索道名"].Rows[0]["索道名"], f });
				} catch (Exception) {
					// Any failure, whether from deserializing or a missing table or column, still
					// adds a row, keeping m_atai and the grid aligned; the row is then shaded
					// gray.
					m_atai.Add(null);
					rows.Add(new object[] { Path.GetFileName(f), "ファイルが壊れています。", f });
				}
			}
			for (int i = 0; i < rows.Count; i++) {
				DataGridView_Cust1.Rows.Add(rows[i]);
				if (m_atai[i] == null) DataGridView_Cust1.Rows[i].DefaultCellStyle.BackColor = Color.LightGray;
			}
			return true;
		}

		/// <summary>ファイル名行選択時、設計データを表示する</summary>
		private void fileView_RowEnter(object sender, DataGridViewCellEventArgs e)
		{
			// Row indexes outside the loaded list are ignored.
			if (e.RowIndex < 0 || e.RowIndex >= m_atai.Count) return;
			DataGridViewRow r = DataGridView_Cust1.Rows[e.RowIndex];
			lblFile.Text = Convert.ToString(r.Cells[0].Value);
			lblsakuName.Text = Convert.ToString(r.Cells[1].Value);
			double[] a = m_atai[e.RowIndex];
			// SI values are shown with 1 decimal and CGS with 2, the same digits KoumokuDef gives
			// T.
			string f = m_si ? "F1" : "F2";
			lblTsmax.Text = a == null ? "" : a[0].ToString(f);
			lblTomax.Text = a == null ? "" : a[1].ToString(f);
			lblTmmax.Text = a == null ? "" : a[2].ToString(f);
			lblKaju.Text = a == null ? "" : (a[0] + 2 * (a[1] + a[2])).ToString(f);
		}

		/// <summary>決定: 選んだファイルの張力を FrmConInput の全荷重 T に入れて閉じる</summary>
		private void Kettei()
		{
			DataGridViewRow r = DataGridView_Cust1.CurrentRow;
			// Without a current row, or on a broken file's row, nothing is passed back.
			if (r == null || m_atai[r.Index] == null) {
				MessageBox.Show("参照するファイルを選択してください。", "参照ファイル", MessageBoxButtons.OK, MessageBoxIcon.Exclamation);
				return;
			}
			(Owner as FrmConInput)?.Kajuu(m_atai[r.Index]);
			Close();
		}
	}
}
