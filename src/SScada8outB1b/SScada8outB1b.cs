using System;
using System.Drawing;
using System.IO.Ports;
using System.Runtime.CompilerServices;
using System.Windows.Forms;
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;

namespace SScada;

public partial class SScada8outB1b : Form
{
	private int TimerTryRadni;

	private string AppMemFile = "";

	private string COM = "";

	private string BAUD = "";

	private string ID = "";

	private string UPort = "";

	private void Form1_Load(object sender, EventArgs e)
	{
		// The timer starts disabled and nothing shown enables it, so the exit countdown never
		// runs.
		TimerTry.Enabled = false;
		Text = "Relaydesk.example: " + Name;
		AppMemFile = "AppMem";
		LoadSettings();
	}

	private void cmdOut1_Click(object sender, EventArgs e)
	{
		// The button's colour is the only record of the output state. Transparent sends the on
		// command and LightGreen sends the off command. Any other colour makes the click do
		// nothing.
		if (cmdOut1.BackColor == Color.Transparent)
		{
			UPort = txtOutON1.Text;
			PortIspis();
		}
		else if (cmdOut1.BackColor == Color.LightGreen)
		{
			UPort = txtOutOFF1.Text;
			PortIspis();
		}
	}

	private void cmdOut2_Click(object sender, EventArgs e)
	{
		if (cmdOut2.BackColor == Color.Transparent)
		{
			UPort = txtOutON2.Text;
			PortIspis();
		}
		else if (cmdOut2.BackColor == Color.LightGreen)
		{
			UPort = txtOutOFF2.Text;
			PortIspis();
		}
	}

	private void cmdOut3_Click(object sender, EventArgs e)
	{
		if (cmdOut3.BackColor == Color.Transparent)
		{
			UPort = txtOutON3.Text;
			PortIspis();
		}
		else if (cmdOut3.BackColor == Color.LightGreen)
		{
			UPort = txtOutOFF3.Text;
			PortIspis();
		}
	}

	private void cmdOut4_Click(object sender, EventArgs e)
	{
		if (cmdOut4.BackColor == Color.Transparent)
		{
			UPort = txtOutON4.Text;
			PortIspis();
		}
		else if (cmdOut4.BackColor == Color.LightGreen)
		{
			UPort = txtOutOFF4.Text;
			PortIspis();
		}
	}

	[MethodImpl(MethodImplOptions.NoInlining | MethodImplOptions.NoOptimization)]
	private void TimerTry_Tick(object sender, EventArgs e)
	{
		// The counter counts ticks of the 1000 ms timer. After 7200 ticks, about two hours of
		// enabled time, the application exits.
		TimerTryRadni = checked(TimerTryRadni + 1);
		if (TimerTryRadni > 7200)
		{
			ProjectData.EndApp();
		}
	}

	private void cmdOut5_Click(object sender, EventArgs e)
	{
		if (cmdOut5.BackColor == Color.Transparent)
		{
			UPort = txtOutON5.Text;
			PortIspis();
		}
		else if (cmdOut5.BackColor == Color.LightGreen)
		{
			UPort = txtOutOFF5.Text;
			PortIspis();
		}
	}

	private void cmdOut6_Click(object sender, EventArgs e)
	{
		if (cmdOut6.BackColor == Color.Transparent)
		{
			UPort = txtOutON6.Text;
			PortIspis();
		}
		else if (cmdOut6.BackColor == Color.LightGreen)
		{
			UPort = txtOutOFF6.Text;
			PortIspis();
		}
	}

	private void cmdOut7_Click(object sender, EventArgs e)
	{
		if (cmdOut7.BackColor == Color.Transparent)
		{
			UPort = txtOutON7.Text;
			PortIspis();
		}
		else if (cmdOut7.BackColor == Color.LightGreen)
		{
			UPort = txtOutOFF7.Text;
			PortIspis();
		}
	}

	private void cmdOut8_Click(object sender, EventArgs e)
	{
		if (cmdOut8.BackColor == Color.Transparent)
		{
			UPort = txtOutON8.Text;
			PortIspis();
		}
		else if (cmdOut8.BackColor == Color.LightGreen)
		{
			UPort = txtOutOFF8.Text;
			PortIspis();
		}
	}

	private void btnSet_Click(object sender, EventArgs e)
	{
		gbSettings.Visible = true;
	}

	private void cmdSaveAll_Click_1(object sender, EventArgs e)
	{
		MySaveSettings();
		gbSettings.Visible = false;
		// The settings are reloaded after saving so the fields reflect what was written to the
		// file.
		LoadSettings();
	}

	[MethodImpl(MethodImplOptions.NoInlining | MethodImplOptions.NoOptimization)]
	private void MySaveSettings()
	{
		COM = txtCom.Text;
		BAUD = txtBaud.Text;
		// OpenMode.Output truncates the settings file. It is written as one line of COM and BAUD,
		// then one line per output holding the on string, off string and label.
		FileSystem.FileOpen(1, AppMemFile, OpenMode.Output);
		FileSystem.Write(1, COM, BAUD);
		FileSystem.Write(1, txtOutON1.Text, txtOutOFF1.Text, txtLabel1.Text);
		FileSystem.Write(1, txtOutON2.Text, txtOutOFF2.Text, txtLabel2.Text);
		FileSystem.Write(1, txtOutON3.Text, txtOutOFF3.Text, txtLabel3.Text);
		FileSystem.Write(1, txtOutON4.Text, txtOutOFF4.Text, txtLabel4.Text);
		FileSystem.Write(1, txtOutON5.Text, txtOutOFF5.Text, txtLabel5.Text);
		FileSystem.Write(1, txtOutON6.Text, txtOutOFF6.Text, txtLabel6.Text);
		FileSystem.Write(1, txtOutON7.Text, txtOutOFF7.Text, txtLabel7.Text);
		FileSystem.Write(1, txtOutON8.Text, txtOutOFF8.Text, txtLabel8.Text);
		FileSystem.FileClose(1);
	}

	[MethodImpl(MethodImplOptions.NoInlining | MethodImplOptions.NoOptimization)]
	private void LoadSettings()
	{
		ProjectData.ClearProjectError();
		try
		{
			// The fields are read in the order MySaveSettings writes them: COM, BAUD, then the on
			// string, off string and label of each output.
			FileSystem.FileOpen(1, AppMemFile, OpenMode.Input);
			FileSystem.Input(1, ref COM);
			FileSystem.Input(1, ref BAUD);
			TextBox[] array = new TextBox[24]
			{
				txtOutON1, txtOutOFF1, txtLabel1, txtOutON2, txtOutOFF2, txtLabel2, txtOutON3, txtOutOFF3, txtLabel3, txtOutON4,
				txtOutOFF4, txtLabel4, txtOutON5, txtOutOFF5, txtLabel5, txtOutON6, txtOutOFF6, txtLabel6, txtOutON7, txtOutOFF7,
				txtLabel7, txtOutON8, txtOutOFF8, txtLabel8
			};
			foreach (TextBox textBox in array)
			{
				string Value = textBox.Text;
				FileSystem.Input(1, ref Value);
				textBox.Text = Value;
			}
			FileSystem.FileClose(1);
		}
		catch (Exception obj)
		{
			// A missing file on the first run, or too few fields, ends here. The texts read before
			// the failure keep their new values; the port and speed fall back to 1 and 9600.
			ProjectData.SetProjectError(obj);
			FileSystem.FileClose(1);
			COM = "1";
			BAUD = "9600";
			ID = "1";
			ProjectData.ClearProjectError();
		}
		txtCom.Text = COM;
		txtBaud.Text = BAUD;
	}

	private void PortIspis()
	{
		LblMsg.Text = "Comm....";
		LblMsg.BackColor = Color.LightGreen;
		ProjectData.ClearProjectError();
		try
		{
			// Port and baud are read from the settings boxes on every send, so edits take effect
			// without a reload. A non-numeric baud throws inside the try block.
			SerialPort1.PortName = "COM" + txtCom.Text;
			SerialPort1.BaudRate = Conversions.ToInteger(txtBaud.Text);
			// The port is opened and closed for each command, so it is never held between clicks.
			SerialPort1.Open();
			// A lone carriage return goes out first, ahead of the command.
			SerialPort1.Write("\r");
			SerialPort1.Write(UPort + "\r");
			// The timeout is set after the writes but before ReadLine. A device that never replies
			// raises a timeout after 2000 ms, and the catch handles it.
			SerialPort1.ReadTimeout = 2000;
			string text = SerialPort1.ReadLine();
			LblMsg.Text = text;
			int num = Strings.Len(text);
			// The reply ends in a trailing character before the newline, so the last character is
			// dropped before comparing. An empty reply makes num - 1 negative, Strings.Left
			// throws, and the catch shows the error message.
			text = Strings.Left(text, checked(num - 1));
			num = Strings.Len(text);
			// The reply is compared with every on and off string, so each button's colour follows
			// whatever the device echoes. If two outputs share a command string, both buttons
			// change colour.
			if (Operators.CompareString(text, txtOutON1.Text, TextCompare: false) == 0)
			{
				cmdOut1.BackColor = Color.LightGreen;
			}
			if (Operators.CompareString(text, txtOutOFF1.Text, TextCompare: false) == 0)
			{
				cmdOut1.BackColor = Color.Transparent;
			}
			if (Operators.CompareString(text, txtOutON2.Text, TextCompare: false) == 0)
			{
				cmdOut2.BackColor = Color.LightGreen;
			}
			if (Operators.CompareString(text, txtOutOFF2.Text, TextCompare: false) == 0)
			{
				cmdOut2.BackColor = Color.Transparent;
			}
			if (Operators.CompareString(text, txtOutON3.Text, TextCompare: false) == 0)
			{
				cmdOut3.BackColor = Color.LightGreen;
			}
			if (Operators.CompareString(text, txtOutOFF3.Text, TextCompare: false) == 0)
			{
				cmdOut3.BackColor = Color.Transparent;
			}
			if (Operators.CompareString(text, txtOutON4.Text, TextCompare: false) == 0)
			{
				cmdOut4.BackColor = Color.LightGreen;
			}
			if (Operators.CompareString(text, txtOutOFF4.Text, TextCompare: false) == 0)
			{
				cmdOut4.BackColor = Color.Transparent;
			}
			if (Operators.CompareString(text, txtOutON5.Text, TextCompare: false) == 0)
			{
				cmdOut5.BackColor = Color.LightGreen;
			}
			if (Operators.CompareString(text, txtOutOFF5.Text, TextCompare: false) == 0)
			{
				cmdOut5.BackColor = Color.Transparent;
			}
			if (Operators.CompareString(text, txtOutON6.Text, TextCompare: false) == 0)
			{
				cmdOut6.BackColor = Color.LightGreen;
			}
			if (Operators.CompareString(text, txtOutOFF6.Text, TextCompare: false) == 0)
			{
				cmdOut6.BackColor = Color.Transparent;
			}
			if (Operators.CompareString(text, txtOutON7.Text, TextCompare: false) == 0)
			{
				cmdOut7.BackColor = Color.LightGreen;
			}
			if (Operators.CompareString(text, txtOutOFF7.Text, TextCompare: false) == 0)
			{
				cmdOut7.BackColor = Color.Transparent;
			}
			if (Operators.CompareString(text, txtOutON8.Text, TextCompare: false) == 0)
			{
				cmdOut8.BackColor = Color.LightGreen;
			}
			if (Operators.CompareString(text, txtOutOFF8.Text, TextCompare: false) == 0)
			{
				cmdOut8.BackColor = Color.Transparent;
			}
			SerialPort1.Close();
		}
		catch (Exception obj)
		{
			ProjectData.SetProjectError(obj);
			LblMsg.BackColor = Color.LightPink;
			LblMsg.Text = "COM-BAUD-ID settings or Timeout Error!";
			// The port is closed here as well as on success, so a failed exchange does not leave
			// it open for the next click.
			SerialPort1.Close();
			ProjectData.ClearProjectError();
		}
	}
}
