using Microsoft.VisualBasic.CompilerServices;
using System.Diagnostics;
using System.Runtime.CompilerServices;
using System.Windows.Forms;

namespace DblSakuCal
{
	[global::Microsoft.VisualBasic.CompilerServices.DesignerGenerated()]
	public partial class FrmConInput : Form
	{
		internal virtual System.Windows.Forms.Label Label25
		{
			[DebuggerNonUserCode()]
			get
			{
				return _Label25;
			}

			[MethodImpl(MethodImplOptions.Synchronized)]
			[DebuggerNonUserCode()]
			set
			{
				_Label25 = value;
			}
		}

		internal virtual System.Windows.Forms.GroupBox GroupBox5
		{
			[DebuggerNonUserCode()]
			get
			{
				return _GroupBox5;
			}

			[MethodImpl(MethodImplOptions.Synchronized)]
			[DebuggerNonUserCode()]
			set
			{
				_GroupBox5 = value;
			}
		}

		internal virtual System.Windows.Forms.Label lblTani_T
		{
			[DebuggerNonUserCode()]
			get
			{
				return _lblTani_T;
			}

			[MethodImpl(MethodImplOptions.Synchronized)]
			[DebuggerNonUserCode()]
			set
			{
				_lblTani_T = value;
			}
		}

		internal virtual System.Windows.Forms.Label Label33
		{
			[DebuggerNonUserCode()]
			get
			{
				return _Label33;
			}

			[MethodImpl(MethodImplOptions.Synchronized)]
			[DebuggerNonUserCode()]
			set
			{
				_Label33 = value;
			}
		}

		internal virtual System.Windows.Forms.GroupBox GroupBox6
		{
			[DebuggerNonUserCode()]
			get
			{
				return _GroupBox6;
			}

			[MethodImpl(MethodImplOptions.Synchronized)]
			[DebuggerNonUserCode()]
			set
			{
				_GroupBox6 = value;
			}
		}

		internal virtual System.Windows.Forms.Label Label40
		{
			[DebuggerNonUserCode()]
			get
			{
				return _Label40;
			}

			[MethodImpl(MethodImplOptions.Synchronized)]
			[DebuggerNonUserCode()]
			set
			{
				_Label40 = value;
			}
		}

		internal virtual System.Windows.Forms.Label Label42
		{
			[DebuggerNonUserCode()]
			get
			{
				return _Label42;
			}

			[MethodImpl(MethodImplOptions.Synchronized)]
			[DebuggerNonUserCode()]
			set
			{
				_Label42 = value;
			}
		}

		internal virtual System.Windows.Forms.Label Label41
		{
			[DebuggerNonUserCode()]
			get
			{
				return _Label41;
			}

			[MethodImpl(MethodImplOptions.Synchronized)]
			[DebuggerNonUserCode()]
			set
			{
				_Label41 = value;
			}
		}

		internal virtual System.Windows.Forms.Label Label45
		{
			[DebuggerNonUserCode()]
			get
			{
				return _Label45;
			}

			[MethodImpl(MethodImplOptions.Synchronized)]
			[DebuggerNonUserCode()]
			set
			{
				_Label45 = value;
			}
		}

		internal virtual System.Windows.Forms.Label Label44
		{
			[DebuggerNonUserCode()]
			get
			{
				return _Label44;
			}

			[MethodImpl(MethodImplOptions.Synchronized)]
			[DebuggerNonUserCode()]
			set
			{
				_Label44 = value;
			}
		}

		internal virtual System.Windows.Forms.Label Label43
		{
			[DebuggerNonUserCode()]
			get
			{
				return _Label43;
			}

			[MethodImpl(MethodImplOptions.Synchronized)]
			[DebuggerNonUserCode()]
			set
			{
				_Label43 = value;
			}
		}

		internal virtual System.Windows.Forms.GroupBox gpbCalc
		{
			[DebuggerNonUserCode()]
			get
			{
				return _gpbCalc;
			}

			[MethodImpl(MethodImplOptions.Synchronized)]
			[DebuggerNonUserCode()]
			set
			{
				_gpbCalc = value;
			}
		}

		internal virtual System.Windows.Forms.Button btnEnd
		{
			[DebuggerNonUserCode()]
			get
			{
				return _btnEnd;
			}

			[MethodImpl(MethodImplOptions.Synchronized)]
			[DebuggerNonUserCode()]
			set
			{
				if (_btnEnd != null) {
					_btnEnd.Click -= btnNext_Click;
				}

				_btnEnd = value;
				if (_btnEnd != null) {
					_btnEnd.Click += btnNext_Click;
				}
			}
		}

		internal virtual System.Windows.Forms.Button btnNext
		{
			[DebuggerNonUserCode()]
			get
			{
				return _btnNext;
			}

			[MethodImpl(MethodImplOptions.Synchronized)]
			[DebuggerNonUserCode()]
			set
			{
				if (_btnNext != null) {
					_btnNext.Click -= btnNext_Click;
				}

				_btnNext = value;
				if (_btnNext != null) {
					_btnNext.Click += btnNext_Click;
				}
			}
		}
		internal virtual System.Windows.Forms.Button btnMenu
		{
			[DebuggerNonUserCode()]
			get
			{
				return _btnMenu;
			}

			[MethodImpl(MethodImplOptions.Synchronized)]
			[DebuggerNonUserCode()]
			set
			{
				if (_btnMenu != null) {
					_btnMenu.Click -= btnNext_Click;
				}

				_btnMenu = value;
				if (_btnMenu != null) {
					_btnMenu.Click += btnNext_Click;
				}
			}
		}

		internal virtual System.Windows.Forms.CheckBox ChkAnka
		{
			[DebuggerNonUserCode()]
			get
			{
				return _ChkAnka;
			}

			[MethodImpl(MethodImplOptions.Synchronized)]
			[DebuggerNonUserCode()]
			set
			{
				if (_ChkAnka != null) {
					_ChkAnka.CheckedChanged -= ChkAnka_CheckedChanged;
				}

				_ChkAnka = value;
				if (_ChkAnka != null) {
					_ChkAnka.CheckedChanged += ChkAnka_CheckedChanged;
				}
			}
		}

		internal virtual System.Windows.Forms.Label Label46
		{
			[DebuggerNonUserCode()]
			get
			{
				return _Label46;
			}

			[MethodImpl(MethodImplOptions.Synchronized)]
			[DebuggerNonUserCode()]
			set
			{
				_Label46 = value;
			}
		}

		internal virtual System.Windows.Forms.ComboBox cmbTsuchiKind
		{
			[DebuggerNonUserCode()]
			get
			{
				return _cmbTsuchiKind;
			}

			[MethodImpl(MethodImplOptions.Synchronized)]
			[DebuggerNonUserCode()]
			set
			{
				if (_cmbTsuchiKind != null) {
					_cmbTsuchiKind.SelectedIndexChanged -= cmbTsuchiKind_SelectedIndexChanged;
					_cmbTsuchiKind.KeyDown -= cmbDoshitusu_KeyDown;
					_cmbTsuchiKind.KeyPress -= ComboBox1_KeyPress;
					_cmbTsuchiKind.Enter -= cmbTsuchiKind_Enter;
				}

				_cmbTsuchiKind = value;
				if (_cmbTsuchiKind != null) {
					_cmbTsuchiKind.SelectedIndexChanged += cmbTsuchiKind_SelectedIndexChanged;
					_cmbTsuchiKind.KeyDown += cmbDoshitusu_KeyDown;
					_cmbTsuchiKind.KeyPress += ComboBox1_KeyPress;
					_cmbTsuchiKind.Enter += cmbTsuchiKind_Enter;
				}
			}
		}

		internal virtual System.Windows.Forms.ComboBox cmbWire
		{
			[DebuggerNonUserCode()]
			get
			{
				return _cmbWire;
			}

			[MethodImpl(MethodImplOptions.Synchronized)]
			[DebuggerNonUserCode()]
			set
			{
				if (_cmbWire != null) {
					_cmbWire.Enter -= cmbWire_Enter;
					_cmbWire.KeyDown -= cmbDoshitusu_KeyDown;
					_cmbWire.KeyPress -= ComboBox1_KeyPress;
				}

				_cmbWire = value;
				if (_cmbWire != null) {
					_cmbWire.Enter += cmbWire_Enter;
					_cmbWire.KeyDown += cmbDoshitusu_KeyDown;
					_cmbWire.KeyPress += ComboBox1_KeyPress;
				}
			}
		}

		internal virtual System.Windows.Forms.ComboBox cmbDoshitusu
		{
			[DebuggerNonUserCode()]
			get
			{
				return _cmbDoshitusu;
			}

			[MethodImpl(MethodImplOptions.Synchronized)]
			[DebuggerNonUserCode()]
			set
			{
				if (_cmbDoshitusu != null) {
					_cmbDoshitusu.SelectedIndexChanged -= cmbDoshitusu_SelectedIndexChanged;
					_cmbDoshitusu.KeyDown -= cmbDoshitusu_KeyDown;
					_cmbDoshitusu.KeyPress -= ComboBox1_KeyPress;
					_cmbDoshitusu.Enter -= cmbDoshitusu_Enter;
				}

				_cmbDoshitusu = value;
				if (_cmbDoshitusu != null) {
					_cmbDoshitusu.SelectedIndexChanged += cmbDoshitusu_SelectedIndexChanged;
					_cmbDoshitusu.KeyDown += cmbDoshitusu_KeyDown;
					_cmbDoshitusu.KeyPress += ComboBox1_KeyPress;
					_cmbDoshitusu.Enter += cmbDoshitusu_Enter;
				}
			}
		}

		internal virtual System.Windows.Forms.GroupBox GroupBox7
		{
			[DebuggerNonUserCode()]
			get
			{
				return _GroupBox7;
			}

			[MethodImpl(MethodImplOptions.Synchronized)]
			[DebuggerNonUserCode()]
			set
			{
				_GroupBox7 = value;
			}
		}

		internal virtual System.Windows.Forms.Button Button1
		{
			[DebuggerNonUserCode()]
			get
			{
				return _Button1;
			}

			[MethodImpl(MethodImplOptions.Synchronized)]
			[DebuggerNonUserCode()]
			set
			{
				if (_Button1 != null) {
					_Button1.Click -= Button1_Click;
				}

				_Button1 = value;
				if (_Button1 != null) {
					_Button1.Click += Button1_Click;
				}
			}
		}

		internal virtual TextBox_Cust txtγc
		{
			[DebuggerNonUserCode()]
			get
			{
				return _txtγc;
			}

			[MethodImpl(MethodImplOptions.Synchronized)]
			[DebuggerNonUserCode()]
			set
			{
				if (_txtγc != null) {
					_txtγc.Leave -= txtγc_Leave;
					_txtγc.Enter -= txtγc_Enter;
				}

				_txtγc = value;
				if (_txtγc != null) {
					_txtγc.Leave += txtγc_Leave;
					_txtγc.Enter += txtγc_Enter;
				}
			}
		}

		internal virtual TextBox_Cust txtθ
		{
			[DebuggerNonUserCode()]
			get
			{
				return _txtθ;
			}

			[MethodImpl(MethodImplOptions.Synchronized)]
			[DebuggerNonUserCode()]
			set
			{
				if (_txtθ != null) {
					_txtθ.Leave -= txtθ_Leave;
					_txtθ.Enter -= txtθ_Enter;
				}

				_txtθ = value;
				if (_txtθ != null) {
					_txtθ.Leave += txtθ_Leave;
					_txtθ.Enter += txtθ_Enter;
				}
			}
		}

		internal virtual TextBox_Cust txtqf
		{
			[DebuggerNonUserCode()]
			get
			{
				return _txtqf;
			}

			[MethodImpl(MethodImplOptions.Synchronized)]
			[DebuggerNonUserCode()]
			set
			{
				if (_txtqf != null) {
					_txtqf.Leave -= txtqf_Leave;
					_txtqf.Enter -= txtqf_Enter;
				}

				_txtqf = value;
				if (_txtqf != null) {
					_txtqf.Leave += txtqf_Leave;
					_txtqf.Enter += txtqf_Enter;
				}
			}
		}

		internal virtual TextBox_Cust txtq
		{
			[DebuggerNonUserCode()]
			get
			{
				return _txtq;
			}

			[MethodImpl(MethodImplOptions.Synchronized)]
			[DebuggerNonUserCode()]
			set
			{
				if (_txtq != null) {
					_txtq.Leave -= txtq_Leave;
					_txtq.Enter -= txtq_Enter;
				}

				_txtq = value;
				if (_txtq != null) {
					_txtq.Leave += txtq_Leave;
					_txtq.Enter += txtq_Enter;
				}
			}
		}

		internal virtual TextBox_Cust txtα
		{
			[DebuggerNonUserCode()]
			get
			{
				return _txtα;
			}

			[MethodImpl(MethodImplOptions.Synchronized)]
			[DebuggerNonUserCode()]
			set
			{
				if (_txtα != null) {
					_txtα.Leave -= txtα_Leave;
					_txtα.Enter -= txtα_Enter;
				}

				_txtα = value;
				if (_txtα != null) {
					_txtα.Leave += txtα_Leave;
					_txtα.Enter += txtα_Enter;
				}
			}
		}

		internal virtual TextBox_Cust txtT
		{
			[DebuggerNonUserCode()]
			get
			{
				return _txtT;
			}

			[MethodImpl(MethodImplOptions.Synchronized)]
			[DebuggerNonUserCode()]
			set
			{
				if (_txtT != null) {
					_txtT.Leave -= txtT_Leave;
					_txtT.Enter -= txtT_Enter;
				}

				_txtT = value;
				if (_txtT != null) {
					_txtT.Leave += txtT_Leave;
					_txtT.Enter += txtT_Enter;
				}
			}
		}

		internal virtual TextBox_Cust txtB1
		{
			[DebuggerNonUserCode()]
			get
			{
				return _txtB1;
			}

			[MethodImpl(MethodImplOptions.Synchronized)]
			[DebuggerNonUserCode()]
			set
			{
				if (_txtB1 != null) {
					_txtB1.Leave -= txtB1_Leave;
					_txtB1.Enter -= txtB1_Enter;
				}

				_txtB1 = value;
				if (_txtB1 != null) {
					_txtB1.Leave += txtB1_Leave;
					_txtB1.Enter += txtB1_Enter;
				}
			}
		}

		internal virtual TextBox_Cust txtHw
		{
			[DebuggerNonUserCode()]
			get
			{
				return _txtHw;
			}

			[MethodImpl(MethodImplOptions.Synchronized)]
			[DebuggerNonUserCode()]
			set
			{
				if (_txtHw != null) {
					_txtHw.Leave -= txtHw_Leave;
					_txtHw.Enter -= txtHw_Enter;
				}

				_txtHw = value;
				if (_txtHw != null) {
					_txtHw.Leave += txtHw_Leave;
					_txtHw.Enter += txtHw_Enter;
				}
			}
		}

		internal virtual TextBox_Cust txth2
		{
			[DebuggerNonUserCode()]
			get
			{
				return _txth2;
			}

			[MethodImpl(MethodImplOptions.Synchronized)]
			[DebuggerNonUserCode()]
			set
			{
				if (_txth2 != null) {
					_txth2.KeyPress -= txth2_KeyPress;
					_txth2.Leave -= txth2_Leave;
					_txth2.Enter -= txth2_Enter;
				}

				_txth2 = value;
				if (_txth2 != null) {
					_txth2.KeyPress += txth2_KeyPress;
					_txth2.Leave += txth2_Leave;
					_txth2.Enter += txth2_Enter;
				}
			}
		}

		internal virtual TextBox_Cust txth1
		{
			[DebuggerNonUserCode()]
			get
			{
				return _txth1;
			}

			[MethodImpl(MethodImplOptions.Synchronized)]
			[DebuggerNonUserCode()]
			set
			{
				if (_txth1 != null) {
					_txth1.LostFocus -= txth1_LostFocus;
					_txth1.Leave -= txth1_Leave;
					_txth1.Enter -= txth1_Enter;
				}

				_txth1 = value;
				if (_txth1 != null) {
					_txth1.LostFocus += txth1_LostFocus;
					_txth1.Leave += txth1_Leave;
					_txth1.Enter += txth1_Enter;
				}
			}
		}

		internal virtual TextBox_Cust txtSunT
		{
			[DebuggerNonUserCode()]
			get
			{
				return _txtSunT;
			}

			[MethodImpl(MethodImplOptions.Synchronized)]
			[DebuggerNonUserCode()]
			set
			{
				if (_txtSunT != null) {
					_txtSunT.TextChanged -= txtSunT_TextChanged;
					_txtSunT.Leave -= txtSunT_Leave;
					_txtSunT.Enter -= txtSunT_Enter;
				}

				_txtSunT = value;
				if (_txtSunT != null) {
					_txtSunT.TextChanged += txtSunT_TextChanged;
					_txtSunT.Leave += txtSunT_Leave;
					_txtSunT.Enter += txtSunT_Enter;
				}
			}
		}

		internal virtual TextBox_Cust txtB2
		{
			[DebuggerNonUserCode()]
			get
			{
				return _txtB2;
			}

			[MethodImpl(MethodImplOptions.Synchronized)]
			[DebuggerNonUserCode()]
			set
			{
				if (_txtB2 != null) {
					_txtB2.Leave -= txtB2_Leave;
					_txtB2.Enter -= txtB2_Enter;
				}

				_txtB2 = value;
				if (_txtB2 != null) {
					_txtB2.Leave += txtB2_Leave;
					_txtB2.Enter += txtB2_Enter;
				}
			}
		}

		internal virtual TextBox_Cust txtμ
		{
			[DebuggerNonUserCode()]
			get
			{
				return _txtμ;
			}

			[MethodImpl(MethodImplOptions.Synchronized)]
			[DebuggerNonUserCode()]
			set
			{
				if (_txtμ != null) {
					_txtμ.Leave -= txtμ_Leave;
					_txtμ.Enter -= txtμ_Enter;
				}

				_txtμ = value;
				if (_txtμ != null) {
					_txtμ.Leave += txtμ_Leave;
					_txtμ.Enter += txtμ_Enter;
				}
			}
		}
		internal virtual TextBox_Cust txtγe
		{
			[DebuggerNonUserCode()]
			get
			{
				return _txtγe;
			}

			[MethodImpl(MethodImplOptions.Synchronized)]
			[DebuggerNonUserCode()]
			set
			{
				if (_txtγe != null) {
					_txtγe.Leave -= txtγe_Leave;
					_txtγe.Enter -= txtγe_Enter;
				}

				_txtγe = value;
				if (_txtγe != null) {
					_txtγe.Leave += txtγe_Leave;
					_txtγe.Enter += txtγe_Enter;
				}
			}
		}
		internal virtual TextBox_Cust txtσsa
		{
			[DebuggerNonUserCode()]
			get
			{
				return _txtσsa;
			}

			[MethodImpl(MethodImplOptions.Synchronized)]
			[DebuggerNonUserCode()]
			set
			{
				if (_txtσsa != null) {
					_txtσsa.Leave -= txtσsa_Leave;
					_txtσsa.Enter -= txtσsa_Enter;
				}

				_txtσsa = value;
				if (_txtσsa != null) {
					_txtσsa.Leave += txtσsa_Leave;
					_txtσsa.Enter += txtσsa_Enter;
				}
			}
		}

		internal virtual TextBox_Cust txtσta
		{
			[DebuggerNonUserCode()]
			get
			{
				return _txtσta;
			}

			[MethodImpl(MethodImplOptions.Synchronized)]
			[DebuggerNonUserCode()]
			set
			{
				if (_txtσta != null) {
					_txtσta.Leave -= txtσta_Leave;
					_txtσta.Enter -= txtσta_Enter;
				}

				_txtσta = value;
				if (_txtσta != null) {
					_txtσta.Leave += txtσta_Leave;
					_txtσta.Enter += txtσta_Enter;
				}
			}
		}

		internal virtual TextBox_Cust txtτ
		{
			[DebuggerNonUserCode()]
			get
			{
				return _txtτ;
			}

			[MethodImpl(MethodImplOptions.Synchronized)]
			[DebuggerNonUserCode()]
			set
			{
				if (_txtτ != null) {
					_txtτ.Leave -= txtτ_Leave;
					_txtτ.Enter -= txtτ_Enter;
				}

				_txtτ = value;
				if (_txtτ != null) {
					_txtτ.Leave += txtτ_Leave;
					_txtτ.Enter += txtτ_Enter;
				}
			}
		}

		internal virtual TextBox_Cust txtAnkaHonsu
		{
			[DebuggerNonUserCode()]
			get
			{
				return _txtAnkaHonsu;
			}

			[MethodImpl(MethodImplOptions.Synchronized)]
			[DebuggerNonUserCode()]
			set
			{
				if (_txtAnkaHonsu != null) {
					_txtAnkaHonsu.Leave -= txtAnkaHonsu_Leave;
					_txtAnkaHonsu.Enter -= txtAnkaHonsu_Enter;
				}

				_txtAnkaHonsu = value;
				if (_txtAnkaHonsu != null) {
					_txtAnkaHonsu.Leave += txtAnkaHonsu_Leave;
					_txtAnkaHonsu.Enter += txtAnkaHonsu_Enter;
				}
			}
		}

		internal virtual TextBox_Cust txtd
		{
			[DebuggerNonUserCode()]
			get
			{
				return _txtd;
			}

			[MethodImpl(MethodImplOptions.Synchronized)]
			[DebuggerNonUserCode()]
			set
			{
				if (_txtd != null) {
					_txtd.Leave -= txtd_Leave;
					_txtd.Enter -= txtd_Enter;
				}

				_txtd = value;
				if (_txtd != null) {
					_txtd.Leave += txtd_Leave;
					_txtd.Enter += txtd_Enter;
				}
			}
		}



		internal virtual TextBox_Cust txtFd
		{
			[DebuggerNonUserCode()]
			get
			{
				return _txtFd;
			}

			[MethodImpl(MethodImplOptions.Synchronized)]
			[DebuggerNonUserCode()]
			set
			{
				if (_txtFd != null) {
					_txtFd.Leave -= txtFd_Leave;
					_txtFd.Enter -= txtFd_Enter;
				}

				_txtFd = value;
				if (_txtFd != null) {
					_txtFd.Leave += txtFd_Leave;
					_txtFd.Enter += txtFd_Enter;
				}
			}
		}
		internal virtual TextBox_Cust txtF
		{
			[DebuggerNonUserCode()]
			get
			{
				return _txtF;
			}

			[MethodImpl(MethodImplOptions.Synchronized)]
			[DebuggerNonUserCode()]
			set
			{
				if (_txtF != null) {
					_txtF.Leave -= txtF_Leave;
					_txtF.Enter -= txtF_Enter;
				}

				_txtF = value;
				if (_txtF != null) {
					_txtF.Leave += txtF_Leave;
					_txtF.Enter += txtF_Enter;
				}
			}
		}
		internal virtual TextBox_Cust txtWireHonsu
		{
			[DebuggerNonUserCode()]
			get
			{
				return _txtWireHonsu;
			}

			[MethodImpl(MethodImplOptions.Synchronized)]
			[DebuggerNonUserCode()]
			set
			{
				if (_txtWireHonsu != null) {
					_txtWireHonsu.Leave -= txtWireHonsu_Leave;
					_txtWireHonsu.Enter -= txtWireHonsu_Enter;
				}

				_txtWireHonsu = value;
				if (_txtWireHonsu != null) {
					_txtWireHonsu.Leave += txtWireHonsu_Leave;
					_txtWireHonsu.Enter += txtWireHonsu_Enter;
				}
			}
		}
		internal virtual ToolStripMenuItem tsmKisokaju
		{
			[DebuggerNonUserCode()]
			get
			{
				return _tsmKisokaju;
			}

			[MethodImpl(MethodImplOptions.Synchronized)]
			[DebuggerNonUserCode()]
			set
			{
				if (_tsmKisokaju != null) {
					_tsmKisokaju.Click -= ToolStripMenuItem1_Click;
				}

				_tsmKisokaju = value;
				if (_tsmKisokaju != null) {
					_tsmKisokaju.Click += ToolStripMenuItem1_Click;
				}
			}
		}
	}
}
