/*
 * Eight buttons each send a configured on or off string over a serial port, and each button's back
 * color records its output's state. A click handler puts the command in UPort and calls PortIspis,
 * which opens the port from the COM and baud text boxes, sends the command, reads one reply line
 * and recolors any button whose on or off string matches it. The settings panel edits the port,
 * the strings and the labels. Save All writes them to the AppMem file with VB file number 1, and
 * LoadSettings reads them back in the same field order.
 */
using System;
using System.Drawing;
using System.Runtime.CompilerServices;
using System.Windows.Forms;
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;

namespace SScada;

public partial class SScada8outB1b : Form
{
	/// <summary>
	/// Tick counter for TimerTry; with the 1000 ms interval set in the designer, 7200 ticks is
	/// about two hours.
	/// </summary>
	private int TimerTryRadni;

	/// <summary>
	/// Relative name, so the file is looked up in the current working directory.
	/// </summary>
	private string AppMemFile = "";

	private string COM = "";

	private string BAUD = "";

	private string ID = "";

	/// <summary>
	/// Command text passed from a click handler to PortIspis; each handler sets it just before the
	/// call.
	/// </summary>
	private string UPort = "";

	private void Form1_Load(object sender, EventArgs e)
	{
		TimerTry.Enabled = false;
		Text = "Relaydesk.example: " + Name;
		// Set before LoadSettings, which opens the file by this name.
		AppMemFile = "AppMem";
		LoadSettings();
	}

	private void cmdOut1_Click(object sender, EventArgs e)
	{
		// Transparent means off, so the on string is sent; LightGreen means on, so the off string
		// is sent. Any other color sends nothing. Only PortIspis changes the color, and only when
		// the reply matches.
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
		// Same on/off choice as cmdOut1_Click, for output 2.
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
		// The app ends at tick 7201, long before the checked add could overflow.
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
		// Reloading after the save makes txtCom and txtBaud show what was read back from the file.
		LoadSettings();
	}

	private void MySaveSettings()
	{
		COM = txtCom.Text;
		BAUD = txtBaud.Text;
		// Output mode replaces the whole file. Write quotes each field and separates fields with
		// commas, and Input reads them back one at a time.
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

	private void LoadSettings()
	{
		try
		{
			// The fields are read in the order MySaveSettings writes them: COM, BAUD, then the on
			// string, off string and label of each output.
			FileSystem.FileOpen(1, AppMemFile, OpenMode.Input);
			FileSystem.Input(1, ref COM);
			FileSystem.Input(1, ref BAUD);
			TextBox[] boxes =
			{
				txtOutON1, txtOutOFF1, txtLabel1, txtOutON2, txtOutOFF2, txtLabel2, txtOutON3, txtOutOFF3, txtLabel3, txtOutON4,
				txtOutOFF4, txtLabel4, txtOutON5, txtOutOFF5, txtLabel5, txtOutON6, txtOutOFF6, txtLabel6, txtOutON7, txtOutOFF7,
				txtLabel7, txtOutON8, txtOutOFF8, txtLabel8
			};
			foreach (TextBox textBox in boxes)
			{
				// Seeding with the current text means a box keeps it if Input throws, because the
				// assignment below is then skipped.
				string value = textBox.Text;
				FileSystem.Input(1, ref value);
				textBox.Text = value;
			}
			FileSystem.FileClose(1);
		}
		catch (Exception)
		{
			// A missing file on the first run, or too few fields, ends here. The texts read before
			// the failure keep their new values; the port and speed fall back to 1 and 9600.
			FileSystem.FileClose(1);
			COM = "1";
			BAUD = "9600";
			ID = "1";
		}
		// Runs after both the success path and the fallback path.
		txtCom.Text = COM;
		txtBaud.Text = BAUD;
	}

	private void PortIspis()
	{
		LblMsg.Text = "Comm....";
		LblMsg.BackColor = Color.LightGreen;
		try
		{
			// The port settings come from the text boxes on every call, not from the COM and BAUD
			// fields. For example, "1" and "9600" open COM1 at 9600 baud; a non-numeric baud
			// throws here.
			SerialPort1.PortName = "COM" + txtCom.Text;
			SerialPort1.BaudRate = Conversions.ToInteger(txtBaud.Text);
			SerialPort1.Open();
			// A lone carriage return goes out before the command, which is itself ended by one.
			SerialPort1.Write("\r");
			SerialPort1.Write(UPort + "\r");
			SerialPort1.ReadTimeout = 2000;
			string text = SerialPort1.ReadLine();
			// The label shows the raw reply before it is trimmed.
			LblMsg.Text = text;
			// The reply ends in a trailing character before the newline, so the last character is
			// dropped before comparing. An empty reply gives Strings.Left a negative length, it
			// throws, and the catch shows the error message.
			text = Strings.Left(text, Strings.Len(text) - 1);
			// All sixteen checks run independently. A reply equal to several configured strings
			// recolors each matching button, and a reply matching none changes no color. For
			// example, the reply 1O1H plus one trailing character trims to 1O1H, which is the
			// default on string of output 1, so cmdOut1 turns green.
			if (text == txtOutON1.Text)
			{
				cmdOut1.BackColor = Color.LightGreen;
			}
			if (text == txtOutOFF1.Text)
			{
				cmdOut1.BackColor = Color.Transparent;
			}
			if (text == txtOutON2.Text)
			{
				cmdOut2.BackColor = Color.LightGreen;
			}
			if (text == txtOutOFF2.Text)
			{
				cmdOut2.BackColor = Color.Transparent;
			}
			if (text == txtOutON3.Text)
			{
				cmdOut3.BackColor = Color.LightGreen;
			}
			if (text == txtOutOFF3.Text)
			{
				cmdOut3.BackColor = Color.Transparent;
			}
			if (text == txtOutON4.Text)
			{
				cmdOut4.BackColor = Color.LightGreen;
			}
			if (text == txtOutOFF4.Text)
			{
				cmdOut4.BackColor = Color.Transparent;
			}
			if (text == txtOutON5.Text)
			{
				cmdOut5.BackColor = Color.LightGreen;
			}
			if (text == txtOutOFF5.Text)
			{
				cmdOut5.BackColor = Color.Transparent;
			}
			if (text == txtOutON6.Text)
			{
				cmdOut6.BackColor = Color.LightGreen;
			}
			if (text == txtOutOFF6.Text)
			{
				cmdOut6.BackColor = Color.Transparent;
			}
			if (text == txtOutON7.Text)
			{
				cmdOut7.BackColor = Color.LightGreen;
			}
			if (text == txtOutOFF7.Text)
			{
				cmdOut7.BackColor = Color.Transparent;
			}
			if (text == txtOutON8.Text)
			{
				cmdOut8.BackColor = Color.LightGreen;
			}
			if (text == txtOutOFF8.Text)
			{
				cmdOut8.BackColor = Color.Transparent;
			}
			SerialPort1.Close();
		}
		catch (Exception)
		{
			// A bad port name, a failed open, a bad baud or a read timeout all end here, and the
			// button colors are left unchanged.
			LblMsg.BackColor = Color.LightPink;
			LblMsg.Text = "COM-BAUD-ID settings or Timeout Error!";
			SerialPort1.Close();
		}
	}
}
