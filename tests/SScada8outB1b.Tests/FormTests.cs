/*
 * Drives the SScada8outB1b form through its public controls, with each test inside its own Bench
 * folder. The settings tests cover the defaults, the AppMem file that Save All writes and the next
 * start reads, and a short file. The switch tests check button and message colours with a board on
 * COM1 and with none. Tests run one at a time because Bench changes the process-wide current
 * directory.
 */
using System.Diagnostics;
using System.Drawing;
using System.IO;
using Xunit;

[assembly: CollectionBehavior(DisableTestParallelization = true)]

namespace SScada;

public class SettingsTests
{
	[Fact]
	public void WithoutSettingsTheDefaultsShow()
	{
		using Bench bench = new Bench();
		SScada8outB1b form = bench.Show();
		Assert.Equal("1", form.txtCom.Text);
		Assert.Equal("9600", form.txtBaud.Text);
		Assert.Equal("1O1H", form.txtOutON1.Text);
		Assert.Equal("1O8L", form.txtOutOFF8.Text);
	}

	[Fact]
	public void SetShowsThePanelAndSaveAllHidesItAndTheNextStartReadsEverySetting()
	{
		using Bench bench = new Bench();
		SScada8outB1b form = bench.Show();
		form.btnSet.PerformClick();
		Assert.True(form.gbSettings.Visible);
		form.txtCom.Text = "2";
		form.txtBaud.Text = "19200";
		form.txtOutON1.Text = "2O1H";
		form.txtOutOFF8.Text = "2O8L";
		form.txtLabel8.Text = "Fan";
		form.cmdSaveAll.PerformClick();
		Assert.False(form.gbSettings.Visible);
		// Closing this form and showing a new one makes the new form read the saved file from the
		// same folder, as a fresh start would.
		form.Close();
		SScada8outB1b again = bench.Show();
		Assert.Equal("2", again.txtCom.Text);
		Assert.Equal("19200", again.txtBaud.Text);
		Assert.Equal("2O1H", again.txtOutON1.Text);
		Assert.Equal("2O8L", again.txtOutOFF8.Text);
		Assert.Equal("Fan", again.txtLabel8.Text);
	}

	[Fact]
	public void ASettingsFileWithTooFewFieldsFallsBackKeepsTheTextsReadAndCanBeSavedOver()
	{
		using Bench bench = new Bench();
		// The file holds only four quoted fields, so COM and baud fall back to their defaults
		// while the texts that were read are kept.
		File.WriteAllText("AppMem", "\"2\",\"4800\",\"A1\",\"B1\"");
		SScada8outB1b form = bench.Show();
		Assert.Equal("1", form.txtCom.Text);
		Assert.Equal("9600", form.txtBaud.Text);
		Assert.Equal("A1", form.txtOutON1.Text);
		Assert.Equal("B1", form.txtOutOFF1.Text);
		Assert.Equal("Out1", form.txtLabel1.Text);
		form.btnSet.PerformClick();
		form.cmdSaveAll.PerformClick();
		// Saving over the short file makes the kept text survive the next start.
		Assert.Equal("A1", bench.Show().txtOutON1.Text);
	}
}

public class SwitchTests
{
	[Fact]
	public void TheBoardsReplyToTheConfiguredTextsSwitchesTheButtons()
	{
		using Bench bench = new Bench();
		bench.Board(1);
		SScada8outB1b form = bench.Show();
		form.cmdOut1.PerformClick();
		form.cmdOut2.PerformClick();
		Assert.Equal(Color.LightGreen, form.cmdOut1.BackColor);
		Assert.Equal(Color.LightGreen, form.cmdOut2.BackColor);
		// A second click on the same output switches it back off.
		form.cmdOut1.PerformClick();
		Assert.Equal(Color.Transparent, form.cmdOut1.BackColor);
		Assert.Equal(Color.LightGreen, form.LblMsg.BackColor);
	}

	[Fact]
	public void NoBoardNoReplyOrABadBaudShowTheError()
	{
		using Bench bench = new Bench();
		SScada8outB1b form = bench.Show();
		form.cmdOut1.PerformClick();
		Assert.Equal("COM-BAUD-ID settings or Timeout Error!", form.LblMsg.Text);
		bench.Board(1);
		form.txtOutON2.Text = "1X2";
		Stopwatch stopwatch = Stopwatch.StartNew();
		form.cmdOut2.PerformClick();
		// 1X2 gets no reply, so the click waits out the form's read timeout before the error
		// shows.
		Assert.InRange(stopwatch.ElapsedMilliseconds, 1900, 3000);
		Assert.Equal("COM-BAUD-ID settings or Timeout Error!", form.LblMsg.Text);
		Assert.Equal(Color.Transparent, form.cmdOut2.BackColor);
		form.txtBaud.Text = "fast";
		form.cmdOut1.PerformClick();
		// A baud text that is not a number turns the message label pink and leaves the button off.
		Assert.Equal(Color.LightPink, form.LblMsg.BackColor);
		Assert.Equal(Color.Transparent, form.cmdOut1.BackColor);
	}
}
