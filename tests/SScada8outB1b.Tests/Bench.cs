using System;
using System.Collections.Generic;
using System.IO;
using System.Windows.Forms;

namespace SScada;

// One test's working folder: a new temporary folder made the current directory, as the program's
// start folder is. Forms are shown as the start shows them, and all are closed on Dispose.
public sealed class Bench : IDisposable
{
	private readonly string Home = Environment.CurrentDirectory;

	private readonly string Folder = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName());

	private readonly List<Form> Forms = new List<Form>();

	public Bench()
	{
		Directory.CreateDirectory(Folder);
		Environment.CurrentDirectory = Folder;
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
		Environment.CurrentDirectory = Home;
		Directory.Delete(Folder, recursive: true);
	}
}
