using System.Windows.Forms;

namespace DblSakuCal
{
	/// <summary>参照一覧用のデータグリッド（FrmConSansyo と 001 の FrmMaruSansyo が使う）</summary>
	public class DataGridView_Cust : DataGridView
	{
	}
}
