using System;
using System.Collections.Generic;
using System.Diagnostics;
using System.IO;
using System.Windows.Forms;

namespace SScada;

// One test's working folder: a new temporary folder made the current directory, as the program's
// start folder is, with stubs/device.py started there as the board on each port asked for. Forms
// are shown as the start shows them; all are closed, and the boards ended, on Dispose.
public sealed class Bench : IDisposable
{
	private readonly string Home = Environment.CurrentDirectory;

	private readonly string Folder = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName());

	private readonly List<Process> Boards = new List<Process>();

	private readonly List<Form> Forms = new List<Form>();

	public Bench()
	{
		Directory.CreateDirectory(Folder);
		Environment.CurrentDirectory = Folder;
	}

	public void Board(int port)
	{
		string root = AppDomain.CurrentDomain.BaseDirectory;
		while (!File.Exists(Path.Combine(root, "stubs", "device.py")))
		{
			root = Path.GetDirectoryName(root.TrimEnd('/'));
		}
		string arguments = $"\"{Path.Combine(root, "stubs", "device.py")}\" {port}";
		Boards.Add(Process.Start(new ProcessStartInfo("python3", arguments) { UseShellExecute = false }));
		DateTime deadline = DateTime.Now.AddSeconds(5);
		while (!File.Exists("COM" + port) && DateTime.Now < deadline)
		{
			System.Threading.Thread.Sleep(20);
		}
	}

	public SScada8outB1b Show()
	{
		SScada8outB1b form = new SScada8outB1b();
		Forms.Add(form);
		form.Show();
		return form;
	}

	public void Dispose()
	{
		foreach (Form form in Forms)
		{
			form.Close();
			form.Dispose();
		}
		foreach (Process board in Boards)
		{
			board.Kill();
			board.WaitForExit();
		}
		Environment.CurrentDirectory = Home;
		Directory.Delete(Folder, recursive: true);
	}
}
