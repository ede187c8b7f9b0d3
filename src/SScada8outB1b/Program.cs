/*
 * Runs the SScada8outB1b window as the application's message loop.
 */
using System;
using System.Windows.Forms;

namespace SScada;

internal static class Program
{
	[STAThread]
	private static void Main()
	{
		Application.Run(new SScada8outB1b());
	}
}
