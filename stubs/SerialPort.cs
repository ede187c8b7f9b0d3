// Stand-in for System.dll's SerialPort where Mono's can't serve (see shared/NOTES.md), compiled only
// when the build is not on Windows. Open opens PortName as a path, such as the COM<n> link that
// stubs/device.py makes. Only the members SScada8outB1b calls are here.
using System.ComponentModel;
using System.Text;

namespace System.IO.Ports;

internal class SerialPort : Component
{
	private FileStream Port;

	public string PortName { get; set; }

	public int BaudRate { get; set; }

	public int ReadTimeout { get; set; } = -1;

	public SerialPort(IContainer container)
	{
		container.Add(this);
	}

	public void Open()
	{
		Port = new FileStream(PortName, FileMode.Open, FileAccess.ReadWrite, FileShare.ReadWrite, 1);
	}

	public void Write(string text)
	{
		byte[] bytes = Encoding.ASCII.GetBytes(text);
		Port.Write(bytes, 0, bytes.Length);
		Port.Flush();
	}

	// The board side returns from a read after 0.1 s without data, so the timeout is checked
	// between reads.
	public string ReadLine()
	{
		StringBuilder line = new StringBuilder();
		DateTime deadline = DateTime.Now.AddMilliseconds(ReadTimeout);
		while (ReadTimeout < 0 || DateTime.Now < deadline)
		{
			int b = Port.ReadByte();
			if (b == '\n')
			{
				return line.ToString();
			}
			if (b >= 0)
			{
				line.Append((char)b);
			}
		}
		throw new TimeoutException("The operation has timed out.");
	}

	public void Close()
	{
		Port?.Close();
		Port = null;
	}
}
