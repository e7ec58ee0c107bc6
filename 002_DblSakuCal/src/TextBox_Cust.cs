/*
 * Drops typed characters other than digits, '.', '-' and control keys such as Backspace.
 */
using System.Windows.Forms;

namespace DblSakuCal
{
	/// <summary>数値入力用のテキストボックス（数字、小数点、符号、編集キーのみ受け付ける）</summary>
	public class TextBox_Cust : TextBox
	{
		protected override void OnKeyPress(KeyPressEventArgs e)
		{
			if (!char.IsControl(e.KeyChar) && !char.IsDigit(e.KeyChar) && e.KeyChar != '.' && e.KeyChar != '-') {
				e.Handled = true;
			}
			// Base still runs, so KeyPress subscribers also see rejected keys, with Handled
			// already true.
			base.OnKeyPress(e);
		}
	}
}
