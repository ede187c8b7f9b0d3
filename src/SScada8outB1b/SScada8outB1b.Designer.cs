using System;
using System.ComponentModel;
using System.Diagnostics;
using System.Drawing;
using System.Runtime.CompilerServices;
using System.Windows.Forms;
using Microsoft.VisualBasic.CompilerServices;

namespace SScada;

[DesignerGenerated]
public partial class SScada8outB1b : Form
{
	private IContainer components;

	[AccessedThroughProperty("TimerTry")]
	[DebuggerBrowsable(DebuggerBrowsableState.Never)]
	private Timer _TimerTry;

	[AccessedThroughProperty("cmdOut1")]
	[DebuggerBrowsable(DebuggerBrowsableState.Never)]
	private Button _cmdOut1;

	[AccessedThroughProperty("cmdOut2")]
	[DebuggerBrowsable(DebuggerBrowsableState.Never)]
	private Button _cmdOut2;

	[AccessedThroughProperty("cmdOut3")]
	[DebuggerBrowsable(DebuggerBrowsableState.Never)]
	private Button _cmdOut3;

	[AccessedThroughProperty("cmdOut4")]
	[DebuggerBrowsable(DebuggerBrowsableState.Never)]
	private Button _cmdOut4;

	[AccessedThroughProperty("cmdOut5")]
	[DebuggerBrowsable(DebuggerBrowsableState.Never)]
	private Button _cmdOut5;

	[AccessedThroughProperty("cmdOut6")]
	[DebuggerBrowsable(DebuggerBrowsableState.Never)]
	private Button _cmdOut6;

	[AccessedThroughProperty("cmdOut7")]
	[DebuggerBrowsable(DebuggerBrowsableState.Never)]
	private Button _cmdOut7;

	[AccessedThroughProperty("cmdOut8")]
	[DebuggerBrowsable(DebuggerBrowsableState.Never)]
	private Button _cmdOut8;

	[AccessedThroughProperty("cmdSaveAll")]
	[DebuggerBrowsable(DebuggerBrowsableState.Never)]
	private Button _cmdSaveAll;

	[AccessedThroughProperty("btnSet")]
	[DebuggerBrowsable(DebuggerBrowsableState.Never)]
	private Button _btnSet;

	[field: AccessedThroughProperty("SerialPort1")]
	[field: DebuggerBrowsable(DebuggerBrowsableState.Never)]
	internal virtual System.IO.Ports.SerialPort SerialPort1 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

	internal virtual Timer TimerTry
	{
		[MethodImpl(MethodImplOptions.Synchronized)]
		get
		{
			return _TimerTry;
		}
		[MethodImpl(MethodImplOptions.Synchronized)]
		set
		{
			EventHandler value2 = TimerTry_Tick;
			Timer timerTry = _TimerTry;
			if (timerTry != null)
			{
				timerTry.Tick -= value2;
			}
			_TimerTry = value;
			timerTry = _TimerTry;
			if (timerTry != null)
			{
				timerTry.Tick += value2;
			}
		}
	}

	[field: AccessedThroughProperty("LblMsg")]
	[field: DebuggerBrowsable(DebuggerBrowsableState.Never)]
	internal virtual Label LblMsg { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

	[field: AccessedThroughProperty("GroupBox2")]
	[field: DebuggerBrowsable(DebuggerBrowsableState.Never)]
	internal virtual GroupBox GroupBox2 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

	internal virtual Button cmdOut1
	{
		[MethodImpl(MethodImplOptions.Synchronized)]
		get
		{
			return _cmdOut1;
		}
		[MethodImpl(MethodImplOptions.Synchronized)]
		set
		{
			EventHandler value2 = cmdOut1_Click;
			Button cmdOut = _cmdOut1;
			if (cmdOut != null)
			{
				cmdOut.Click -= value2;
			}
			_cmdOut1 = value;
			cmdOut = _cmdOut1;
			if (cmdOut != null)
			{
				cmdOut.Click += value2;
			}
		}
	}

	[field: AccessedThroughProperty("GroupBox3")]
	[field: DebuggerBrowsable(DebuggerBrowsableState.Never)]
	internal virtual GroupBox GroupBox3 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

	internal virtual Button cmdOut2
	{
		[MethodImpl(MethodImplOptions.Synchronized)]
		get
		{
			return _cmdOut2;
		}
		[MethodImpl(MethodImplOptions.Synchronized)]
		set
		{
			EventHandler value2 = cmdOut2_Click;
			Button cmdOut = _cmdOut2;
			if (cmdOut != null)
			{
				cmdOut.Click -= value2;
			}
			_cmdOut2 = value;
			cmdOut = _cmdOut2;
			if (cmdOut != null)
			{
				cmdOut.Click += value2;
			}
		}
	}

	[field: AccessedThroughProperty("GroupBox6")]
	[field: DebuggerBrowsable(DebuggerBrowsableState.Never)]
	internal virtual GroupBox GroupBox6 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

	internal virtual Button cmdOut3
	{
		[MethodImpl(MethodImplOptions.Synchronized)]
		get
		{
			return _cmdOut3;
		}
		[MethodImpl(MethodImplOptions.Synchronized)]
		set
		{
			EventHandler value2 = cmdOut3_Click;
			Button cmdOut = _cmdOut3;
			if (cmdOut != null)
			{
				cmdOut.Click -= value2;
			}
			_cmdOut3 = value;
			cmdOut = _cmdOut3;
			if (cmdOut != null)
			{
				cmdOut.Click += value2;
			}
		}
	}

	[field: AccessedThroughProperty("GroupBox9")]
	[field: DebuggerBrowsable(DebuggerBrowsableState.Never)]
	internal virtual GroupBox GroupBox9 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

	internal virtual Button cmdOut4
	{
		[MethodImpl(MethodImplOptions.Synchronized)]
		get
		{
			return _cmdOut4;
		}
		[MethodImpl(MethodImplOptions.Synchronized)]
		set
		{
			EventHandler value2 = cmdOut4_Click;
			Button cmdOut = _cmdOut4;
			if (cmdOut != null)
			{
				cmdOut.Click -= value2;
			}
			_cmdOut4 = value;
			cmdOut = _cmdOut4;
			if (cmdOut != null)
			{
				cmdOut.Click += value2;
			}
		}
	}

	[field: AccessedThroughProperty("GroupBox12")]
	[field: DebuggerBrowsable(DebuggerBrowsableState.Never)]
	internal virtual GroupBox GroupBox12 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

	internal virtual Button cmdOut5
	{
		[MethodImpl(MethodImplOptions.Synchronized)]
		get
		{
			return _cmdOut5;
		}
		[MethodImpl(MethodImplOptions.Synchronized)]
		set
		{
			EventHandler value2 = cmdOut5_Click;
			Button cmdOut = _cmdOut5;
			if (cmdOut != null)
			{
				cmdOut.Click -= value2;
			}
			_cmdOut5 = value;
			cmdOut = _cmdOut5;
			if (cmdOut != null)
			{
				cmdOut.Click += value2;
			}
		}
	}

	[field: AccessedThroughProperty("GroupBox15")]
	[field: DebuggerBrowsable(DebuggerBrowsableState.Never)]
	internal virtual GroupBox GroupBox15 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

	internal virtual Button cmdOut6
	{
		[MethodImpl(MethodImplOptions.Synchronized)]
		get
		{
			return _cmdOut6;
		}
		[MethodImpl(MethodImplOptions.Synchronized)]
		set
		{
			EventHandler value2 = cmdOut6_Click;
			Button cmdOut = _cmdOut6;
			if (cmdOut != null)
			{
				cmdOut.Click -= value2;
			}
			_cmdOut6 = value;
			cmdOut = _cmdOut6;
			if (cmdOut != null)
			{
				cmdOut.Click += value2;
			}
		}
	}

	[field: AccessedThroughProperty("GroupBox18")]
	[field: DebuggerBrowsable(DebuggerBrowsableState.Never)]
	internal virtual GroupBox GroupBox18 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

	internal virtual Button cmdOut7
	{
		[MethodImpl(MethodImplOptions.Synchronized)]
		get
		{
			return _cmdOut7;
		}
		[MethodImpl(MethodImplOptions.Synchronized)]
		set
		{
			EventHandler value2 = cmdOut7_Click;
			Button cmdOut = _cmdOut7;
			if (cmdOut != null)
			{
				cmdOut.Click -= value2;
			}
			_cmdOut7 = value;
			cmdOut = _cmdOut7;
			if (cmdOut != null)
			{
				cmdOut.Click += value2;
			}
		}
	}

	[field: AccessedThroughProperty("GroupBox21")]
	[field: DebuggerBrowsable(DebuggerBrowsableState.Never)]
	internal virtual GroupBox GroupBox21 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

	internal virtual Button cmdOut8
	{
		[MethodImpl(MethodImplOptions.Synchronized)]
		get
		{
			return _cmdOut8;
		}
		[MethodImpl(MethodImplOptions.Synchronized)]
		set
		{
			EventHandler value2 = cmdOut8_Click;
			Button cmdOut = _cmdOut8;
			if (cmdOut != null)
			{
				cmdOut.Click -= value2;
			}
			_cmdOut8 = value;
			cmdOut = _cmdOut8;
			if (cmdOut != null)
			{
				cmdOut.Click += value2;
			}
		}
	}

	[field: AccessedThroughProperty("gbSettings")]
	[field: DebuggerBrowsable(DebuggerBrowsableState.Never)]
	internal virtual GroupBox gbSettings { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

	[field: AccessedThroughProperty("GroupBox1")]
	[field: DebuggerBrowsable(DebuggerBrowsableState.Never)]
	internal virtual GroupBox GroupBox1 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

	[field: AccessedThroughProperty("txtBaud")]
	[field: DebuggerBrowsable(DebuggerBrowsableState.Never)]
	internal virtual TextBox txtBaud { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

	[field: AccessedThroughProperty("txtCom")]
	[field: DebuggerBrowsable(DebuggerBrowsableState.Never)]
	internal virtual TextBox txtCom { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

	[field: AccessedThroughProperty("GroupBox25")]
	[field: DebuggerBrowsable(DebuggerBrowsableState.Never)]
	internal virtual GroupBox GroupBox25 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

	[field: AccessedThroughProperty("GroupBox26")]
	[field: DebuggerBrowsable(DebuggerBrowsableState.Never)]
	internal virtual GroupBox GroupBox26 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

	[field: AccessedThroughProperty("txtOutOFF1")]
	[field: DebuggerBrowsable(DebuggerBrowsableState.Never)]
	internal virtual TextBox txtOutOFF1 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

	[field: AccessedThroughProperty("GroupBox27")]
	[field: DebuggerBrowsable(DebuggerBrowsableState.Never)]
	internal virtual GroupBox GroupBox27 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

	[field: AccessedThroughProperty("txtOutON1")]
	[field: DebuggerBrowsable(DebuggerBrowsableState.Never)]
	internal virtual TextBox txtOutON1 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

	[field: AccessedThroughProperty("GroupBox46")]
	[field: DebuggerBrowsable(DebuggerBrowsableState.Never)]
	internal virtual GroupBox GroupBox46 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

	[field: AccessedThroughProperty("GroupBox47")]
	[field: DebuggerBrowsable(DebuggerBrowsableState.Never)]
	internal virtual GroupBox GroupBox47 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

	[field: AccessedThroughProperty("txtOutOFF8")]
	[field: DebuggerBrowsable(DebuggerBrowsableState.Never)]
	internal virtual TextBox txtOutOFF8 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

	[field: AccessedThroughProperty("GroupBox48")]
	[field: DebuggerBrowsable(DebuggerBrowsableState.Never)]
	internal virtual GroupBox GroupBox48 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

	[field: AccessedThroughProperty("txtOutON8")]
	[field: DebuggerBrowsable(DebuggerBrowsableState.Never)]
	internal virtual TextBox txtOutON8 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

	[field: AccessedThroughProperty("GroupBox43")]
	[field: DebuggerBrowsable(DebuggerBrowsableState.Never)]
	internal virtual GroupBox GroupBox43 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

	[field: AccessedThroughProperty("GroupBox44")]
	[field: DebuggerBrowsable(DebuggerBrowsableState.Never)]
	internal virtual GroupBox GroupBox44 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

	[field: AccessedThroughProperty("txtOutOFF7")]
	[field: DebuggerBrowsable(DebuggerBrowsableState.Never)]
	internal virtual TextBox txtOutOFF7 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

	[field: AccessedThroughProperty("GroupBox45")]
	[field: DebuggerBrowsable(DebuggerBrowsableState.Never)]
	internal virtual GroupBox GroupBox45 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

	[field: AccessedThroughProperty("txtOutON7")]
	[field: DebuggerBrowsable(DebuggerBrowsableState.Never)]
	internal virtual TextBox txtOutON7 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

	[field: AccessedThroughProperty("GroupBox40")]
	[field: DebuggerBrowsable(DebuggerBrowsableState.Never)]
	internal virtual GroupBox GroupBox40 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

	[field: AccessedThroughProperty("GroupBox41")]
	[field: DebuggerBrowsable(DebuggerBrowsableState.Never)]
	internal virtual GroupBox GroupBox41 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

	[field: AccessedThroughProperty("txtOutOFF6")]
	[field: DebuggerBrowsable(DebuggerBrowsableState.Never)]
	internal virtual TextBox txtOutOFF6 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

	[field: AccessedThroughProperty("GroupBox42")]
	[field: DebuggerBrowsable(DebuggerBrowsableState.Never)]
	internal virtual GroupBox GroupBox42 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

	[field: AccessedThroughProperty("txtOutON6")]
	[field: DebuggerBrowsable(DebuggerBrowsableState.Never)]
	internal virtual TextBox txtOutON6 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

	[field: AccessedThroughProperty("GroupBox37")]
	[field: DebuggerBrowsable(DebuggerBrowsableState.Never)]
	internal virtual GroupBox GroupBox37 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

	[field: AccessedThroughProperty("GroupBox38")]
	[field: DebuggerBrowsable(DebuggerBrowsableState.Never)]
	internal virtual GroupBox GroupBox38 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

	[field: AccessedThroughProperty("txtOutOFF5")]
	[field: DebuggerBrowsable(DebuggerBrowsableState.Never)]
	internal virtual TextBox txtOutOFF5 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

	[field: AccessedThroughProperty("GroupBox39")]
	[field: DebuggerBrowsable(DebuggerBrowsableState.Never)]
	internal virtual GroupBox GroupBox39 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

	[field: AccessedThroughProperty("txtOutON5")]
	[field: DebuggerBrowsable(DebuggerBrowsableState.Never)]
	internal virtual TextBox txtOutON5 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

	[field: AccessedThroughProperty("GroupBox34")]
	[field: DebuggerBrowsable(DebuggerBrowsableState.Never)]
	internal virtual GroupBox GroupBox34 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

	[field: AccessedThroughProperty("GroupBox35")]
	[field: DebuggerBrowsable(DebuggerBrowsableState.Never)]
	internal virtual GroupBox GroupBox35 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

	[field: AccessedThroughProperty("txtOutOFF4")]
	[field: DebuggerBrowsable(DebuggerBrowsableState.Never)]
	internal virtual TextBox txtOutOFF4 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

	[field: AccessedThroughProperty("GroupBox36")]
	[field: DebuggerBrowsable(DebuggerBrowsableState.Never)]
	internal virtual GroupBox GroupBox36 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

	[field: AccessedThroughProperty("txtOutON4")]
	[field: DebuggerBrowsable(DebuggerBrowsableState.Never)]
	internal virtual TextBox txtOutON4 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

	[field: AccessedThroughProperty("GroupBox31")]
	[field: DebuggerBrowsable(DebuggerBrowsableState.Never)]
	internal virtual GroupBox GroupBox31 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

	[field: AccessedThroughProperty("GroupBox32")]
	[field: DebuggerBrowsable(DebuggerBrowsableState.Never)]
	internal virtual GroupBox GroupBox32 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

	[field: AccessedThroughProperty("txtOutOFF3")]
	[field: DebuggerBrowsable(DebuggerBrowsableState.Never)]
	internal virtual TextBox txtOutOFF3 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

	[field: AccessedThroughProperty("GroupBox33")]
	[field: DebuggerBrowsable(DebuggerBrowsableState.Never)]
	internal virtual GroupBox GroupBox33 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

	[field: AccessedThroughProperty("txtOutON3")]
	[field: DebuggerBrowsable(DebuggerBrowsableState.Never)]
	internal virtual TextBox txtOutON3 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

	[field: AccessedThroughProperty("GroupBox28")]
	[field: DebuggerBrowsable(DebuggerBrowsableState.Never)]
	internal virtual GroupBox GroupBox28 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

	[field: AccessedThroughProperty("GroupBox29")]
	[field: DebuggerBrowsable(DebuggerBrowsableState.Never)]
	internal virtual GroupBox GroupBox29 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

	[field: AccessedThroughProperty("txtOutOFF2")]
	[field: DebuggerBrowsable(DebuggerBrowsableState.Never)]
	internal virtual TextBox txtOutOFF2 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

	[field: AccessedThroughProperty("GroupBox30")]
	[field: DebuggerBrowsable(DebuggerBrowsableState.Never)]
	internal virtual GroupBox GroupBox30 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

	[field: AccessedThroughProperty("txtOutON2")]
	[field: DebuggerBrowsable(DebuggerBrowsableState.Never)]
	internal virtual TextBox txtOutON2 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

	internal virtual Button cmdSaveAll
	{
		[MethodImpl(MethodImplOptions.Synchronized)]
		get
		{
			return _cmdSaveAll;
		}
		[MethodImpl(MethodImplOptions.Synchronized)]
		set
		{
			EventHandler value2 = cmdSaveAll_Click_1;
			Button cmdSaveAll = _cmdSaveAll;
			if (cmdSaveAll != null)
			{
				cmdSaveAll.Click -= value2;
			}
			_cmdSaveAll = value;
			cmdSaveAll = _cmdSaveAll;
			if (cmdSaveAll != null)
			{
				cmdSaveAll.Click += value2;
			}
		}
	}

	internal virtual Button btnSet
	{
		[MethodImpl(MethodImplOptions.Synchronized)]
		get
		{
			return _btnSet;
		}
		[MethodImpl(MethodImplOptions.Synchronized)]
		set
		{
			EventHandler value2 = btnSet_Click;
			Button btnSet = _btnSet;
			if (btnSet != null)
			{
				btnSet.Click -= value2;
			}
			_btnSet = value;
			btnSet = _btnSet;
			if (btnSet != null)
			{
				btnSet.Click += value2;
			}
		}
	}

	[field: AccessedThroughProperty("txtLabel4")]
	[field: DebuggerBrowsable(DebuggerBrowsableState.Never)]
	internal virtual TextBox txtLabel4 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

	[field: AccessedThroughProperty("txtLabel3")]
	[field: DebuggerBrowsable(DebuggerBrowsableState.Never)]
	internal virtual TextBox txtLabel3 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

	[field: AccessedThroughProperty("txtLabel2")]
	[field: DebuggerBrowsable(DebuggerBrowsableState.Never)]
	internal virtual TextBox txtLabel2 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

	[field: AccessedThroughProperty("txtLabel1")]
	[field: DebuggerBrowsable(DebuggerBrowsableState.Never)]
	internal virtual TextBox txtLabel1 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

	[field: AccessedThroughProperty("txtLabel5")]
	[field: DebuggerBrowsable(DebuggerBrowsableState.Never)]
	internal virtual TextBox txtLabel5 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

	[field: AccessedThroughProperty("txtLabel8")]
	[field: DebuggerBrowsable(DebuggerBrowsableState.Never)]
	internal virtual TextBox txtLabel8 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

	[field: AccessedThroughProperty("txtLabel7")]
	[field: DebuggerBrowsable(DebuggerBrowsableState.Never)]
	internal virtual TextBox txtLabel7 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

	[field: AccessedThroughProperty("txtLabel6")]
	[field: DebuggerBrowsable(DebuggerBrowsableState.Never)]
	internal virtual TextBox txtLabel6 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

	[DebuggerNonUserCode]
	protected override void Dispose(bool disposing)
	{
		try
		{
			if (disposing && components != null)
			{
				components.Dispose();
			}
		}
		finally
		{
			base.Dispose(disposing);
		}
	}

	[DebuggerStepThrough]
	private void InitializeComponent()
	{
		this.components = new System.ComponentModel.Container();
		this.SerialPort1 = new System.IO.Ports.SerialPort(this.components);
		this.TimerTry = new System.Windows.Forms.Timer(this.components);
		this.LblMsg = new System.Windows.Forms.Label();
		this.GroupBox2 = new System.Windows.Forms.GroupBox();
		this.cmdOut1 = new System.Windows.Forms.Button();
		this.GroupBox3 = new System.Windows.Forms.GroupBox();
		this.cmdOut2 = new System.Windows.Forms.Button();
		this.GroupBox6 = new System.Windows.Forms.GroupBox();
		this.cmdOut3 = new System.Windows.Forms.Button();
		this.GroupBox9 = new System.Windows.Forms.GroupBox();
		this.cmdOut4 = new System.Windows.Forms.Button();
		this.GroupBox12 = new System.Windows.Forms.GroupBox();
		this.cmdOut5 = new System.Windows.Forms.Button();
		this.GroupBox15 = new System.Windows.Forms.GroupBox();
		this.cmdOut6 = new System.Windows.Forms.Button();
		this.GroupBox18 = new System.Windows.Forms.GroupBox();
		this.cmdOut7 = new System.Windows.Forms.Button();
		this.GroupBox21 = new System.Windows.Forms.GroupBox();
		this.cmdOut8 = new System.Windows.Forms.Button();
		this.gbSettings = new System.Windows.Forms.GroupBox();
		this.cmdSaveAll = new System.Windows.Forms.Button();
		this.GroupBox46 = new System.Windows.Forms.GroupBox();
		this.GroupBox47 = new System.Windows.Forms.GroupBox();
		this.txtOutOFF8 = new System.Windows.Forms.TextBox();
		this.GroupBox48 = new System.Windows.Forms.GroupBox();
		this.txtOutON8 = new System.Windows.Forms.TextBox();
		this.GroupBox43 = new System.Windows.Forms.GroupBox();
		this.GroupBox44 = new System.Windows.Forms.GroupBox();
		this.txtOutOFF7 = new System.Windows.Forms.TextBox();
		this.GroupBox45 = new System.Windows.Forms.GroupBox();
		this.txtOutON7 = new System.Windows.Forms.TextBox();
		this.GroupBox40 = new System.Windows.Forms.GroupBox();
		this.GroupBox41 = new System.Windows.Forms.GroupBox();
		this.txtOutOFF6 = new System.Windows.Forms.TextBox();
		this.GroupBox42 = new System.Windows.Forms.GroupBox();
		this.txtOutON6 = new System.Windows.Forms.TextBox();
		this.GroupBox37 = new System.Windows.Forms.GroupBox();
		this.GroupBox38 = new System.Windows.Forms.GroupBox();
		this.txtOutOFF5 = new System.Windows.Forms.TextBox();
		this.GroupBox39 = new System.Windows.Forms.GroupBox();
		this.txtOutON5 = new System.Windows.Forms.TextBox();
		this.GroupBox34 = new System.Windows.Forms.GroupBox();
		this.GroupBox35 = new System.Windows.Forms.GroupBox();
		this.txtOutOFF4 = new System.Windows.Forms.TextBox();
		this.GroupBox36 = new System.Windows.Forms.GroupBox();
		this.txtOutON4 = new System.Windows.Forms.TextBox();
		this.GroupBox31 = new System.Windows.Forms.GroupBox();
		this.GroupBox32 = new System.Windows.Forms.GroupBox();
		this.txtOutOFF3 = new System.Windows.Forms.TextBox();
		this.GroupBox33 = new System.Windows.Forms.GroupBox();
		this.txtOutON3 = new System.Windows.Forms.TextBox();
		this.GroupBox28 = new System.Windows.Forms.GroupBox();
		this.GroupBox29 = new System.Windows.Forms.GroupBox();
		this.txtOutOFF2 = new System.Windows.Forms.TextBox();
		this.GroupBox30 = new System.Windows.Forms.GroupBox();
		this.txtOutON2 = new System.Windows.Forms.TextBox();
		this.GroupBox25 = new System.Windows.Forms.GroupBox();
		this.GroupBox26 = new System.Windows.Forms.GroupBox();
		this.txtOutOFF1 = new System.Windows.Forms.TextBox();
		this.GroupBox27 = new System.Windows.Forms.GroupBox();
		this.txtOutON1 = new System.Windows.Forms.TextBox();
		this.GroupBox1 = new System.Windows.Forms.GroupBox();
		this.txtBaud = new System.Windows.Forms.TextBox();
		this.txtCom = new System.Windows.Forms.TextBox();
		this.btnSet = new System.Windows.Forms.Button();
		this.txtLabel1 = new System.Windows.Forms.TextBox();
		this.txtLabel2 = new System.Windows.Forms.TextBox();
		this.txtLabel3 = new System.Windows.Forms.TextBox();
		this.txtLabel4 = new System.Windows.Forms.TextBox();
		this.txtLabel5 = new System.Windows.Forms.TextBox();
		this.txtLabel6 = new System.Windows.Forms.TextBox();
		this.txtLabel7 = new System.Windows.Forms.TextBox();
		this.txtLabel8 = new System.Windows.Forms.TextBox();
		this.GroupBox2.SuspendLayout();
		this.GroupBox3.SuspendLayout();
		this.GroupBox6.SuspendLayout();
		this.GroupBox9.SuspendLayout();
		this.GroupBox12.SuspendLayout();
		this.GroupBox15.SuspendLayout();
		this.GroupBox18.SuspendLayout();
		this.GroupBox21.SuspendLayout();
		this.gbSettings.SuspendLayout();
		this.GroupBox46.SuspendLayout();
		this.GroupBox47.SuspendLayout();
		this.GroupBox48.SuspendLayout();
		this.GroupBox43.SuspendLayout();
		this.GroupBox44.SuspendLayout();
		this.GroupBox45.SuspendLayout();
		this.GroupBox40.SuspendLayout();
		this.GroupBox41.SuspendLayout();
		this.GroupBox42.SuspendLayout();
		this.GroupBox37.SuspendLayout();
		this.GroupBox38.SuspendLayout();
		this.GroupBox39.SuspendLayout();
		this.GroupBox34.SuspendLayout();
		this.GroupBox35.SuspendLayout();
		this.GroupBox36.SuspendLayout();
		this.GroupBox31.SuspendLayout();
		this.GroupBox32.SuspendLayout();
		this.GroupBox33.SuspendLayout();
		this.GroupBox28.SuspendLayout();
		this.GroupBox29.SuspendLayout();
		this.GroupBox30.SuspendLayout();
		this.GroupBox25.SuspendLayout();
		this.GroupBox26.SuspendLayout();
		this.GroupBox27.SuspendLayout();
		this.GroupBox1.SuspendLayout();
		base.SuspendLayout();
		this.TimerTry.Interval = 1000;
		this.LblMsg.BackColor = System.Drawing.SystemColors.Control;
		this.LblMsg.Font = new System.Drawing.Font("Microsoft Sans Serif", 9f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, (byte)0);
		this.LblMsg.Location = new System.Drawing.Point(53, 12);
		this.LblMsg.Name = "LblMsg";
		this.LblMsg.Size = new System.Drawing.Size(375, 15);
		this.LblMsg.TabIndex = 55;
		this.LblMsg.Text = "LblMsg";
		this.LblMsg.TextAlign = System.Drawing.ContentAlignment.TopCenter;
		this.GroupBox2.Controls.Add(this.cmdOut1);
		this.GroupBox2.Location = new System.Drawing.Point(12, 67);
		this.GroupBox2.Name = "GroupBox2";
		this.GroupBox2.Size = new System.Drawing.Size(100, 92);
		this.GroupBox2.TabIndex = 57;
		this.GroupBox2.TabStop = false;
		this.GroupBox2.Text = "Out1:";
		this.cmdOut1.BackColor = System.Drawing.Color.Transparent;
		this.cmdOut1.Location = new System.Drawing.Point(12, 38);
		this.cmdOut1.Name = "cmdOut1";
		this.cmdOut1.Size = new System.Drawing.Size(75, 40);
		this.cmdOut1.TabIndex = 5;
		this.cmdOut1.Text = "Out1";
		this.cmdOut1.UseVisualStyleBackColor = false;
		this.GroupBox3.Controls.Add(this.cmdOut2);
		this.GroupBox3.Location = new System.Drawing.Point(118, 67);
		this.GroupBox3.Name = "GroupBox3";
		this.GroupBox3.Size = new System.Drawing.Size(100, 92);
		this.GroupBox3.TabIndex = 58;
		this.GroupBox3.TabStop = false;
		this.GroupBox3.Text = "Out2:";
		this.cmdOut2.BackColor = System.Drawing.Color.Transparent;
		this.cmdOut2.Location = new System.Drawing.Point(12, 38);
		this.cmdOut2.Name = "cmdOut2";
		this.cmdOut2.Size = new System.Drawing.Size(75, 40);
		this.cmdOut2.TabIndex = 6;
		this.cmdOut2.Text = "Out2";
		this.cmdOut2.UseVisualStyleBackColor = false;
		this.GroupBox6.Controls.Add(this.cmdOut3);
		this.GroupBox6.Location = new System.Drawing.Point(224, 67);
		this.GroupBox6.Name = "GroupBox6";
		this.GroupBox6.Size = new System.Drawing.Size(100, 92);
		this.GroupBox6.TabIndex = 59;
		this.GroupBox6.TabStop = false;
		this.GroupBox6.Text = "Out3:";
		this.cmdOut3.BackColor = System.Drawing.Color.Transparent;
		this.cmdOut3.Location = new System.Drawing.Point(12, 38);
		this.cmdOut3.Name = "cmdOut3";
		this.cmdOut3.Size = new System.Drawing.Size(75, 40);
		this.cmdOut3.TabIndex = 7;
		this.cmdOut3.Text = "Out3";
		this.cmdOut3.UseVisualStyleBackColor = false;
		this.GroupBox9.Controls.Add(this.cmdOut4);
		this.GroupBox9.Location = new System.Drawing.Point(330, 67);
		this.GroupBox9.Name = "GroupBox9";
		this.GroupBox9.Size = new System.Drawing.Size(100, 92);
		this.GroupBox9.TabIndex = 60;
		this.GroupBox9.TabStop = false;
		this.GroupBox9.Text = "Out4:";
		this.cmdOut4.BackColor = System.Drawing.Color.Transparent;
		this.cmdOut4.Location = new System.Drawing.Point(12, 38);
		this.cmdOut4.Name = "cmdOut4";
		this.cmdOut4.Size = new System.Drawing.Size(75, 40);
		this.cmdOut4.TabIndex = 8;
		this.cmdOut4.Text = "Out4";
		this.cmdOut4.UseVisualStyleBackColor = false;
		this.GroupBox12.Controls.Add(this.cmdOut5);
		this.GroupBox12.Location = new System.Drawing.Point(12, 209);
		this.GroupBox12.Name = "GroupBox12";
		this.GroupBox12.Size = new System.Drawing.Size(100, 90);
		this.GroupBox12.TabIndex = 61;
		this.GroupBox12.TabStop = false;
		this.GroupBox12.Text = "Out5:";
		this.cmdOut5.BackColor = System.Drawing.Color.Transparent;
		this.cmdOut5.Location = new System.Drawing.Point(12, 38);
		this.cmdOut5.Name = "cmdOut5";
		this.cmdOut5.Size = new System.Drawing.Size(75, 40);
		this.cmdOut5.TabIndex = 8;
		this.cmdOut5.Text = "Out5";
		this.cmdOut5.UseVisualStyleBackColor = false;
		this.GroupBox15.Controls.Add(this.cmdOut6);
		this.GroupBox15.Location = new System.Drawing.Point(118, 209);
		this.GroupBox15.Name = "GroupBox15";
		this.GroupBox15.Size = new System.Drawing.Size(100, 90);
		this.GroupBox15.TabIndex = 62;
		this.GroupBox15.TabStop = false;
		this.GroupBox15.Text = "Out6:";
		this.cmdOut6.BackColor = System.Drawing.Color.Transparent;
		this.cmdOut6.Location = new System.Drawing.Point(12, 38);
		this.cmdOut6.Name = "cmdOut6";
		this.cmdOut6.Size = new System.Drawing.Size(75, 40);
		this.cmdOut6.TabIndex = 8;
		this.cmdOut6.Text = "Out6";
		this.cmdOut6.UseVisualStyleBackColor = false;
		this.GroupBox18.Controls.Add(this.cmdOut7);
		this.GroupBox18.Location = new System.Drawing.Point(224, 209);
		this.GroupBox18.Name = "GroupBox18";
		this.GroupBox18.Size = new System.Drawing.Size(100, 90);
		this.GroupBox18.TabIndex = 63;
		this.GroupBox18.TabStop = false;
		this.GroupBox18.Text = "Out7:";
		this.cmdOut7.BackColor = System.Drawing.Color.Transparent;
		this.cmdOut7.Location = new System.Drawing.Point(12, 38);
		this.cmdOut7.Name = "cmdOut7";
		this.cmdOut7.Size = new System.Drawing.Size(75, 40);
		this.cmdOut7.TabIndex = 8;
		this.cmdOut7.Text = "Out7";
		this.cmdOut7.UseVisualStyleBackColor = false;
		this.GroupBox21.Controls.Add(this.cmdOut8);
		this.GroupBox21.Location = new System.Drawing.Point(330, 209);
		this.GroupBox21.Name = "GroupBox21";
		this.GroupBox21.Size = new System.Drawing.Size(100, 90);
		this.GroupBox21.TabIndex = 64;
		this.GroupBox21.TabStop = false;
		this.GroupBox21.Text = "Out8:";
		this.cmdOut8.BackColor = System.Drawing.Color.Transparent;
		this.cmdOut8.Location = new System.Drawing.Point(12, 38);
		this.cmdOut8.Name = "cmdOut8";
		this.cmdOut8.Size = new System.Drawing.Size(75, 40);
		this.cmdOut8.TabIndex = 8;
		this.cmdOut8.Text = "Out8";
		this.cmdOut8.UseVisualStyleBackColor = false;
		this.gbSettings.BackColor = System.Drawing.SystemColors.ControlDark;
		this.gbSettings.Controls.Add(this.cmdSaveAll);
		this.gbSettings.Controls.Add(this.GroupBox46);
		this.gbSettings.Controls.Add(this.GroupBox43);
		this.gbSettings.Controls.Add(this.GroupBox40);
		this.gbSettings.Controls.Add(this.GroupBox37);
		this.gbSettings.Controls.Add(this.GroupBox34);
		this.gbSettings.Controls.Add(this.GroupBox31);
		this.gbSettings.Controls.Add(this.GroupBox28);
		this.gbSettings.Controls.Add(this.GroupBox25);
		this.gbSettings.Controls.Add(this.GroupBox1);
		this.gbSettings.Location = new System.Drawing.Point(1, 0);
		this.gbSettings.Name = "gbSettings";
		this.gbSettings.Size = new System.Drawing.Size(429, 333);
		this.gbSettings.TabIndex = 65;
		this.gbSettings.TabStop = false;
		this.gbSettings.Text = "Settings:";
		this.gbSettings.Visible = false;
		this.cmdSaveAll.Location = new System.Drawing.Point(343, 19);
		this.cmdSaveAll.Name = "cmdSaveAll";
		this.cmdSaveAll.Size = new System.Drawing.Size(75, 23);
		this.cmdSaveAll.TabIndex = 66;
		this.cmdSaveAll.Text = "Save All";
		this.cmdSaveAll.UseVisualStyleBackColor = true;
		this.GroupBox46.Controls.Add(this.txtLabel8);
		this.GroupBox46.Controls.Add(this.GroupBox47);
		this.GroupBox46.Controls.Add(this.GroupBox48);
		this.GroupBox46.Location = new System.Drawing.Point(324, 199);
		this.GroupBox46.Name = "GroupBox46";
		this.GroupBox46.Size = new System.Drawing.Size(100, 129);
		this.GroupBox46.TabIndex = 65;
		this.GroupBox46.TabStop = false;
		this.GroupBox46.Text = "Out8:";
		this.GroupBox47.Controls.Add(this.txtOutOFF8);
		this.GroupBox47.Location = new System.Drawing.Point(6, 65);
		this.GroupBox47.Name = "GroupBox47";
		this.GroupBox47.Size = new System.Drawing.Size(88, 40);
		this.GroupBox47.TabIndex = 60;
		this.GroupBox47.TabStop = false;
		this.GroupBox47.Text = "Txt Out OFF:";
		this.txtOutOFF8.BorderStyle = System.Windows.Forms.BorderStyle.None;
		this.txtOutOFF8.Location = new System.Drawing.Point(6, 19);
		this.txtOutOFF8.Name = "txtOutOFF8";
		this.txtOutOFF8.Size = new System.Drawing.Size(75, 13);
		this.txtOutOFF8.TabIndex = 3;
		this.txtOutOFF8.Text = "1O8L";
		this.txtOutOFF8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center;
		this.GroupBox48.Controls.Add(this.txtOutON8);
		this.GroupBox48.Location = new System.Drawing.Point(6, 19);
		this.GroupBox48.Name = "GroupBox48";
		this.GroupBox48.Size = new System.Drawing.Size(88, 40);
		this.GroupBox48.TabIndex = 59;
		this.GroupBox48.TabStop = false;
		this.GroupBox48.Text = "Txt Out ON:";
		this.txtOutON8.BorderStyle = System.Windows.Forms.BorderStyle.None;
		this.txtOutON8.Location = new System.Drawing.Point(6, 19);
		this.txtOutON8.Name = "txtOutON8";
		this.txtOutON8.Size = new System.Drawing.Size(75, 13);
		this.txtOutON8.TabIndex = 3;
		this.txtOutON8.Text = "1O8H";
		this.txtOutON8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center;
		this.GroupBox43.Controls.Add(this.txtLabel7);
		this.GroupBox43.Controls.Add(this.GroupBox44);
		this.GroupBox43.Controls.Add(this.GroupBox45);
		this.GroupBox43.Location = new System.Drawing.Point(218, 199);
		this.GroupBox43.Name = "GroupBox43";
		this.GroupBox43.Size = new System.Drawing.Size(100, 129);
		this.GroupBox43.TabIndex = 64;
		this.GroupBox43.TabStop = false;
		this.GroupBox43.Text = "Out7:";
		this.GroupBox44.Controls.Add(this.txtOutOFF7);
		this.GroupBox44.Location = new System.Drawing.Point(6, 65);
		this.GroupBox44.Name = "GroupBox44";
		this.GroupBox44.Size = new System.Drawing.Size(88, 40);
		this.GroupBox44.TabIndex = 60;
		this.GroupBox44.TabStop = false;
		this.GroupBox44.Text = "Txt Out OFF:";
		this.txtOutOFF7.BorderStyle = System.Windows.Forms.BorderStyle.None;
		this.txtOutOFF7.Location = new System.Drawing.Point(6, 19);
		this.txtOutOFF7.Name = "txtOutOFF7";
		this.txtOutOFF7.Size = new System.Drawing.Size(75, 13);
		this.txtOutOFF7.TabIndex = 3;
		this.txtOutOFF7.Text = "1O7L";
		this.txtOutOFF7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center;
		this.GroupBox45.Controls.Add(this.txtOutON7);
		this.GroupBox45.Location = new System.Drawing.Point(6, 19);
		this.GroupBox45.Name = "GroupBox45";
		this.GroupBox45.Size = new System.Drawing.Size(88, 40);
		this.GroupBox45.TabIndex = 59;
		this.GroupBox45.TabStop = false;
		this.GroupBox45.Text = "Txt Out ON:";
		this.txtOutON7.BorderStyle = System.Windows.Forms.BorderStyle.None;
		this.txtOutON7.Location = new System.Drawing.Point(6, 19);
		this.txtOutON7.Name = "txtOutON7";
		this.txtOutON7.Size = new System.Drawing.Size(75, 13);
		this.txtOutON7.TabIndex = 3;
		this.txtOutON7.Text = "1O7H";
		this.txtOutON7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center;
		this.GroupBox40.Controls.Add(this.txtLabel6);
		this.GroupBox40.Controls.Add(this.GroupBox41);
		this.GroupBox40.Controls.Add(this.GroupBox42);
		this.GroupBox40.Location = new System.Drawing.Point(112, 199);
		this.GroupBox40.Name = "GroupBox40";
		this.GroupBox40.Size = new System.Drawing.Size(100, 129);
		this.GroupBox40.TabIndex = 63;
		this.GroupBox40.TabStop = false;
		this.GroupBox40.Text = "Out6:";
		this.GroupBox41.Controls.Add(this.txtOutOFF6);
		this.GroupBox41.Location = new System.Drawing.Point(6, 65);
		this.GroupBox41.Name = "GroupBox41";
		this.GroupBox41.Size = new System.Drawing.Size(88, 40);
		this.GroupBox41.TabIndex = 60;
		this.GroupBox41.TabStop = false;
		this.GroupBox41.Text = "Txt Out OFF:";
		this.txtOutOFF6.BorderStyle = System.Windows.Forms.BorderStyle.None;
		this.txtOutOFF6.Location = new System.Drawing.Point(6, 19);
		this.txtOutOFF6.Name = "txtOutOFF6";
		this.txtOutOFF6.Size = new System.Drawing.Size(75, 13);
		this.txtOutOFF6.TabIndex = 3;
		this.txtOutOFF6.Text = "1O6L";
		this.txtOutOFF6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center;
		this.GroupBox42.Controls.Add(this.txtOutON6);
		this.GroupBox42.Location = new System.Drawing.Point(6, 19);
		this.GroupBox42.Name = "GroupBox42";
		this.GroupBox42.Size = new System.Drawing.Size(88, 40);
		this.GroupBox42.TabIndex = 59;
		this.GroupBox42.TabStop = false;
		this.GroupBox42.Text = "Txt Out ON:";
		this.txtOutON6.BorderStyle = System.Windows.Forms.BorderStyle.None;
		this.txtOutON6.Location = new System.Drawing.Point(6, 19);
		this.txtOutON6.Name = "txtOutON6";
		this.txtOutON6.Size = new System.Drawing.Size(75, 13);
		this.txtOutON6.TabIndex = 3;
		this.txtOutON6.Text = "1O6H";
		this.txtOutON6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center;
		this.GroupBox37.Controls.Add(this.txtLabel5);
		this.GroupBox37.Controls.Add(this.GroupBox38);
		this.GroupBox37.Controls.Add(this.GroupBox39);
		this.GroupBox37.Location = new System.Drawing.Point(6, 199);
		this.GroupBox37.Name = "GroupBox37";
		this.GroupBox37.Size = new System.Drawing.Size(100, 129);
		this.GroupBox37.TabIndex = 62;
		this.GroupBox37.TabStop = false;
		this.GroupBox37.Text = "Out5:";
		this.GroupBox38.Controls.Add(this.txtOutOFF5);
		this.GroupBox38.Location = new System.Drawing.Point(6, 65);
		this.GroupBox38.Name = "GroupBox38";
		this.GroupBox38.Size = new System.Drawing.Size(88, 40);
		this.GroupBox38.TabIndex = 60;
		this.GroupBox38.TabStop = false;
		this.GroupBox38.Text = "Txt Out OFF:";
		this.txtOutOFF5.BorderStyle = System.Windows.Forms.BorderStyle.None;
		this.txtOutOFF5.Location = new System.Drawing.Point(6, 19);
		this.txtOutOFF5.Name = "txtOutOFF5";
		this.txtOutOFF5.Size = new System.Drawing.Size(75, 13);
		this.txtOutOFF5.TabIndex = 3;
		this.txtOutOFF5.Text = "1O5L";
		this.txtOutOFF5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center;
		this.GroupBox39.Controls.Add(this.txtOutON5);
		this.GroupBox39.Location = new System.Drawing.Point(6, 19);
		this.GroupBox39.Name = "GroupBox39";
		this.GroupBox39.Size = new System.Drawing.Size(88, 40);
		this.GroupBox39.TabIndex = 59;
		this.GroupBox39.TabStop = false;
		this.GroupBox39.Text = "Txt Out ON:";
		this.txtOutON5.BorderStyle = System.Windows.Forms.BorderStyle.None;
		this.txtOutON5.Location = new System.Drawing.Point(6, 19);
		this.txtOutON5.Name = "txtOutON5";
		this.txtOutON5.Size = new System.Drawing.Size(75, 13);
		this.txtOutON5.TabIndex = 3;
		this.txtOutON5.Text = "1O5H";
		this.txtOutON5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center;
		this.GroupBox34.Controls.Add(this.txtLabel4);
		this.GroupBox34.Controls.Add(this.GroupBox35);
		this.GroupBox34.Controls.Add(this.GroupBox36);
		this.GroupBox34.Location = new System.Drawing.Point(324, 63);
		this.GroupBox34.Name = "GroupBox34";
		this.GroupBox34.Size = new System.Drawing.Size(100, 130);
		this.GroupBox34.TabIndex = 61;
		this.GroupBox34.TabStop = false;
		this.GroupBox34.Text = "Out4:";
		this.GroupBox35.Controls.Add(this.txtOutOFF4);
		this.GroupBox35.Location = new System.Drawing.Point(6, 65);
		this.GroupBox35.Name = "GroupBox35";
		this.GroupBox35.Size = new System.Drawing.Size(88, 40);
		this.GroupBox35.TabIndex = 60;
		this.GroupBox35.TabStop = false;
		this.GroupBox35.Text = "Txt Out OFF:";
		this.txtOutOFF4.BorderStyle = System.Windows.Forms.BorderStyle.None;
		this.txtOutOFF4.Location = new System.Drawing.Point(6, 19);
		this.txtOutOFF4.Name = "txtOutOFF4";
		this.txtOutOFF4.Size = new System.Drawing.Size(75, 13);
		this.txtOutOFF4.TabIndex = 3;
		this.txtOutOFF4.Text = "1O4L";
		this.txtOutOFF4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center;
		this.GroupBox36.Controls.Add(this.txtOutON4);
		this.GroupBox36.Location = new System.Drawing.Point(6, 19);
		this.GroupBox36.Name = "GroupBox36";
		this.GroupBox36.Size = new System.Drawing.Size(88, 40);
		this.GroupBox36.TabIndex = 59;
		this.GroupBox36.TabStop = false;
		this.GroupBox36.Text = "Txt Out ON:";
		this.txtOutON4.BorderStyle = System.Windows.Forms.BorderStyle.None;
		this.txtOutON4.Location = new System.Drawing.Point(6, 19);
		this.txtOutON4.Name = "txtOutON4";
		this.txtOutON4.Size = new System.Drawing.Size(75, 13);
		this.txtOutON4.TabIndex = 3;
		this.txtOutON4.Text = "1O4H";
		this.txtOutON4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center;
		this.GroupBox31.Controls.Add(this.txtLabel3);
		this.GroupBox31.Controls.Add(this.GroupBox32);
		this.GroupBox31.Controls.Add(this.GroupBox33);
		this.GroupBox31.Location = new System.Drawing.Point(218, 63);
		this.GroupBox31.Name = "GroupBox31";
		this.GroupBox31.Size = new System.Drawing.Size(100, 130);
		this.GroupBox31.TabIndex = 60;
		this.GroupBox31.TabStop = false;
		this.GroupBox31.Text = "Out3:";
		this.GroupBox32.Controls.Add(this.txtOutOFF3);
		this.GroupBox32.Location = new System.Drawing.Point(6, 65);
		this.GroupBox32.Name = "GroupBox32";
		this.GroupBox32.Size = new System.Drawing.Size(88, 40);
		this.GroupBox32.TabIndex = 60;
		this.GroupBox32.TabStop = false;
		this.GroupBox32.Text = "Txt Out OFF:";
		this.txtOutOFF3.BorderStyle = System.Windows.Forms.BorderStyle.None;
		this.txtOutOFF3.Location = new System.Drawing.Point(6, 19);
		this.txtOutOFF3.Name = "txtOutOFF3";
		this.txtOutOFF3.Size = new System.Drawing.Size(75, 13);
		this.txtOutOFF3.TabIndex = 3;
		this.txtOutOFF3.Text = "1O3L";
		this.txtOutOFF3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center;
		this.GroupBox33.Controls.Add(this.txtOutON3);
		this.GroupBox33.Location = new System.Drawing.Point(6, 19);
		this.GroupBox33.Name = "GroupBox33";
		this.GroupBox33.Size = new System.Drawing.Size(88, 40);
		this.GroupBox33.TabIndex = 59;
		this.GroupBox33.TabStop = false;
		this.GroupBox33.Text = "Txt Out ON:";
		this.txtOutON3.BorderStyle = System.Windows.Forms.BorderStyle.None;
		this.txtOutON3.Location = new System.Drawing.Point(6, 19);
		this.txtOutON3.Name = "txtOutON3";
		this.txtOutON3.Size = new System.Drawing.Size(75, 13);
		this.txtOutON3.TabIndex = 3;
		this.txtOutON3.Text = "1O3H";
		this.txtOutON3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center;
		this.GroupBox28.Controls.Add(this.txtLabel2);
		this.GroupBox28.Controls.Add(this.GroupBox29);
		this.GroupBox28.Controls.Add(this.GroupBox30);
		this.GroupBox28.Location = new System.Drawing.Point(112, 63);
		this.GroupBox28.Name = "GroupBox28";
		this.GroupBox28.Size = new System.Drawing.Size(100, 130);
		this.GroupBox28.TabIndex = 59;
		this.GroupBox28.TabStop = false;
		this.GroupBox28.Text = "Out2:";
		this.GroupBox29.Controls.Add(this.txtOutOFF2);
		this.GroupBox29.Location = new System.Drawing.Point(6, 65);
		this.GroupBox29.Name = "GroupBox29";
		this.GroupBox29.Size = new System.Drawing.Size(88, 40);
		this.GroupBox29.TabIndex = 60;
		this.GroupBox29.TabStop = false;
		this.GroupBox29.Text = "Txt Out OFF:";
		this.txtOutOFF2.BorderStyle = System.Windows.Forms.BorderStyle.None;
		this.txtOutOFF2.Location = new System.Drawing.Point(6, 19);
		this.txtOutOFF2.Name = "txtOutOFF2";
		this.txtOutOFF2.Size = new System.Drawing.Size(75, 13);
		this.txtOutOFF2.TabIndex = 3;
		this.txtOutOFF2.Text = "1O2L";
		this.txtOutOFF2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center;
		this.GroupBox30.Controls.Add(this.txtOutON2);
		this.GroupBox30.Location = new System.Drawing.Point(6, 19);
		this.GroupBox30.Name = "GroupBox30";
		this.GroupBox30.Size = new System.Drawing.Size(88, 40);
		this.GroupBox30.TabIndex = 59;
		this.GroupBox30.TabStop = false;
		this.GroupBox30.Text = "Txt Out ON:";
		this.txtOutON2.BorderStyle = System.Windows.Forms.BorderStyle.None;
		this.txtOutON2.Location = new System.Drawing.Point(6, 19);
		this.txtOutON2.Name = "txtOutON2";
		this.txtOutON2.Size = new System.Drawing.Size(75, 13);
		this.txtOutON2.TabIndex = 3;
		this.txtOutON2.Text = "1O2H";
		this.txtOutON2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center;
		this.GroupBox25.Controls.Add(this.txtLabel1);
		this.GroupBox25.Controls.Add(this.GroupBox26);
		this.GroupBox25.Controls.Add(this.GroupBox27);
		this.GroupBox25.Location = new System.Drawing.Point(6, 63);
		this.GroupBox25.Name = "GroupBox25";
		this.GroupBox25.Size = new System.Drawing.Size(100, 130);
		this.GroupBox25.TabIndex = 58;
		this.GroupBox25.TabStop = false;
		this.GroupBox25.Text = "Out1:";
		this.GroupBox26.Controls.Add(this.txtOutOFF1);
		this.GroupBox26.Location = new System.Drawing.Point(6, 65);
		this.GroupBox26.Name = "GroupBox26";
		this.GroupBox26.Size = new System.Drawing.Size(88, 40);
		this.GroupBox26.TabIndex = 60;
		this.GroupBox26.TabStop = false;
		this.GroupBox26.Text = "Txt Out OFF:";
		this.txtOutOFF1.BorderStyle = System.Windows.Forms.BorderStyle.None;
		this.txtOutOFF1.Location = new System.Drawing.Point(6, 19);
		this.txtOutOFF1.Name = "txtOutOFF1";
		this.txtOutOFF1.Size = new System.Drawing.Size(75, 13);
		this.txtOutOFF1.TabIndex = 3;
		this.txtOutOFF1.Text = "1O1L";
		this.txtOutOFF1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center;
		this.GroupBox27.Controls.Add(this.txtOutON1);
		this.GroupBox27.Location = new System.Drawing.Point(6, 19);
		this.GroupBox27.Name = "GroupBox27";
		this.GroupBox27.Size = new System.Drawing.Size(88, 40);
		this.GroupBox27.TabIndex = 59;
		this.GroupBox27.TabStop = false;
		this.GroupBox27.Text = "Txt Out ON:";
		this.txtOutON1.BorderStyle = System.Windows.Forms.BorderStyle.None;
		this.txtOutON1.Location = new System.Drawing.Point(6, 19);
		this.txtOutON1.Name = "txtOutON1";
		this.txtOutON1.Size = new System.Drawing.Size(75, 13);
		this.txtOutON1.TabIndex = 3;
		this.txtOutON1.Text = "1O1H";
		this.txtOutON1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center;
		this.GroupBox1.Controls.Add(this.txtBaud);
		this.GroupBox1.Controls.Add(this.txtCom);
		this.GroupBox1.Location = new System.Drawing.Point(6, 19);
		this.GroupBox1.Name = "GroupBox1";
		this.GroupBox1.Size = new System.Drawing.Size(206, 38);
		this.GroupBox1.TabIndex = 57;
		this.GroupBox1.TabStop = false;
		this.GroupBox1.Text = "COM:     BAUD: ";
		this.txtBaud.BorderStyle = System.Windows.Forms.BorderStyle.None;
		this.txtBaud.Location = new System.Drawing.Point(47, 19);
		this.txtBaud.Name = "txtBaud";
		this.txtBaud.Size = new System.Drawing.Size(50, 13);
		this.txtBaud.TabIndex = 2;
		this.txtBaud.Text = "9600";
		this.txtBaud.TextAlign = System.Windows.Forms.HorizontalAlignment.Center;
		this.txtCom.BorderStyle = System.Windows.Forms.BorderStyle.None;
		this.txtCom.Location = new System.Drawing.Point(6, 19);
		this.txtCom.Name = "txtCom";
		this.txtCom.Size = new System.Drawing.Size(35, 13);
		this.txtCom.TabIndex = 1;
		this.txtCom.Text = "1";
		this.txtCom.TextAlign = System.Windows.Forms.HorizontalAlignment.Center;
		this.btnSet.Location = new System.Drawing.Point(12, 12);
		this.btnSet.Name = "btnSet";
		this.btnSet.Size = new System.Drawing.Size(35, 23);
		this.btnSet.TabIndex = 67;
		this.btnSet.Text = "Set";
		this.btnSet.UseVisualStyleBackColor = true;
		this.txtLabel1.BackColor = System.Drawing.Color.White;
		this.txtLabel1.BorderStyle = System.Windows.Forms.BorderStyle.None;
		this.txtLabel1.Location = new System.Drawing.Point(12, 111);
		this.txtLabel1.Name = "txtLabel1";
		this.txtLabel1.Size = new System.Drawing.Size(75, 13);
		this.txtLabel1.TabIndex = 64;
		this.txtLabel1.Text = "Out1";
		this.txtLabel1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center;
		this.txtLabel2.BackColor = System.Drawing.Color.White;
		this.txtLabel2.BorderStyle = System.Windows.Forms.BorderStyle.None;
		this.txtLabel2.Location = new System.Drawing.Point(12, 111);
		this.txtLabel2.Name = "txtLabel2";
		this.txtLabel2.Size = new System.Drawing.Size(75, 13);
		this.txtLabel2.TabIndex = 64;
		this.txtLabel2.Text = "Out2";
		this.txtLabel2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center;
		this.txtLabel3.BackColor = System.Drawing.Color.White;
		this.txtLabel3.BorderStyle = System.Windows.Forms.BorderStyle.None;
		this.txtLabel3.Location = new System.Drawing.Point(12, 111);
		this.txtLabel3.Name = "txtLabel3";
		this.txtLabel3.Size = new System.Drawing.Size(75, 13);
		this.txtLabel3.TabIndex = 64;
		this.txtLabel3.Text = "Out3";
		this.txtLabel3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center;
		this.txtLabel4.BackColor = System.Drawing.Color.White;
		this.txtLabel4.BorderStyle = System.Windows.Forms.BorderStyle.None;
		this.txtLabel4.Location = new System.Drawing.Point(12, 111);
		this.txtLabel4.Name = "txtLabel4";
		this.txtLabel4.Size = new System.Drawing.Size(75, 13);
		this.txtLabel4.TabIndex = 64;
		this.txtLabel4.Text = "Out4";
		this.txtLabel4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center;
		this.txtLabel5.BackColor = System.Drawing.Color.White;
		this.txtLabel5.BorderStyle = System.Windows.Forms.BorderStyle.None;
		this.txtLabel5.Location = new System.Drawing.Point(12, 110);
		this.txtLabel5.Name = "txtLabel5";
		this.txtLabel5.Size = new System.Drawing.Size(75, 13);
		this.txtLabel5.TabIndex = 64;
		this.txtLabel5.Text = "Out5";
		this.txtLabel5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center;
		this.txtLabel6.BackColor = System.Drawing.Color.White;
		this.txtLabel6.BorderStyle = System.Windows.Forms.BorderStyle.None;
		this.txtLabel6.Location = new System.Drawing.Point(12, 111);
		this.txtLabel6.Name = "txtLabel6";
		this.txtLabel6.Size = new System.Drawing.Size(75, 13);
		this.txtLabel6.TabIndex = 64;
		this.txtLabel6.Text = "Out6";
		this.txtLabel6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center;
		this.txtLabel7.BackColor = System.Drawing.Color.White;
		this.txtLabel7.BorderStyle = System.Windows.Forms.BorderStyle.None;
		this.txtLabel7.Location = new System.Drawing.Point(12, 110);
		this.txtLabel7.Name = "txtLabel7";
		this.txtLabel7.Size = new System.Drawing.Size(75, 13);
		this.txtLabel7.TabIndex = 64;
		this.txtLabel7.Text = "Out7";
		this.txtLabel7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center;
		this.txtLabel8.BackColor = System.Drawing.Color.White;
		this.txtLabel8.BorderStyle = System.Windows.Forms.BorderStyle.None;
		this.txtLabel8.Location = new System.Drawing.Point(12, 110);
		this.txtLabel8.Name = "txtLabel8";
		this.txtLabel8.Size = new System.Drawing.Size(75, 13);
		this.txtLabel8.TabIndex = 64;
		this.txtLabel8.Text = "Out8";
		this.txtLabel8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center;
		base.AutoScaleDimensions = new System.Drawing.SizeF(6f, 13f);
		base.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font;
		this.BackColor = System.Drawing.SystemColors.Control;
		base.ClientSize = new System.Drawing.Size(430, 335);
		base.Controls.Add(this.gbSettings);
		base.Controls.Add(this.btnSet);
		base.Controls.Add(this.GroupBox21);
		base.Controls.Add(this.GroupBox18);
		base.Controls.Add(this.GroupBox15);
		base.Controls.Add(this.GroupBox12);
		base.Controls.Add(this.GroupBox9);
		base.Controls.Add(this.GroupBox6);
		base.Controls.Add(this.GroupBox3);
		base.Controls.Add(this.GroupBox2);
		base.Controls.Add(this.LblMsg);
		base.Name = "SScada8outB1b";
		this.Text = "Form1";
		this.GroupBox2.ResumeLayout(false);
		this.GroupBox3.ResumeLayout(false);
		this.GroupBox6.ResumeLayout(false);
		this.GroupBox9.ResumeLayout(false);
		this.GroupBox12.ResumeLayout(false);
		this.GroupBox15.ResumeLayout(false);
		this.GroupBox18.ResumeLayout(false);
		this.GroupBox21.ResumeLayout(false);
		this.gbSettings.ResumeLayout(false);
		this.GroupBox46.ResumeLayout(false);
		this.GroupBox46.PerformLayout();
		this.GroupBox47.ResumeLayout(false);
		this.GroupBox47.PerformLayout();
		this.GroupBox48.ResumeLayout(false);
		this.GroupBox48.PerformLayout();
		this.GroupBox43.ResumeLayout(false);
		this.GroupBox43.PerformLayout();
		this.GroupBox44.ResumeLayout(false);
		this.GroupBox44.PerformLayout();
		this.GroupBox45.ResumeLayout(false);
		this.GroupBox45.PerformLayout();
		this.GroupBox40.ResumeLayout(false);
		this.GroupBox40.PerformLayout();
		this.GroupBox41.ResumeLayout(false);
		this.GroupBox41.PerformLayout();
		this.GroupBox42.ResumeLayout(false);
		this.GroupBox42.PerformLayout();
		this.GroupBox37.ResumeLayout(false);
		this.GroupBox37.PerformLayout();
		this.GroupBox38.ResumeLayout(false);
		this.GroupBox38.PerformLayout();
		this.GroupBox39.ResumeLayout(false);
		this.GroupBox39.PerformLayout();
		this.GroupBox34.ResumeLayout(false);
		this.GroupBox34.PerformLayout();
		this.GroupBox35.ResumeLayout(false);
		this.GroupBox35.PerformLayout();
		this.GroupBox36.ResumeLayout(false);
		this.GroupBox36.PerformLayout();
		this.GroupBox31.ResumeLayout(false);
		this.GroupBox31.PerformLayout();
		this.GroupBox32.ResumeLayout(false);
		this.GroupBox32.PerformLayout();
		this.GroupBox33.ResumeLayout(false);
		this.GroupBox33.PerformLayout();
		this.GroupBox28.ResumeLayout(false);
		this.GroupBox28.PerformLayout();
		this.GroupBox29.ResumeLayout(false);
		this.GroupBox29.PerformLayout();
		this.GroupBox30.ResumeLayout(false);
		this.GroupBox30.PerformLayout();
		this.GroupBox25.ResumeLayout(false);
		this.GroupBox25.PerformLayout();
		this.GroupBox26.ResumeLayout(false);
		this.GroupBox26.PerformLayout();
		this.GroupBox27.ResumeLayout(false);
		this.GroupBox27.PerformLayout();
		this.GroupBox1.ResumeLayout(false);
		this.GroupBox1.PerformLayout();
		base.ResumeLayout(false);
	}

	public SScada8outB1b()
	{
		base.Load += Form1_Load;
		InitializeComponent();
	}
}
