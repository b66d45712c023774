using System;
using System.Diagnostics;
using System.IO;
using System.Text;
using System.Threading;
using System.Windows.Forms;
using NUnit.Framework;

namespace lauftexter.Tests
{
	// Runs stubs/serial_device.py under the given link and collects what it logs.
	internal sealed class Device : IDisposable
	{
		public readonly string Link;
		private readonly Process process;
		private readonly StringBuilder received = new StringBuilder();
		private readonly StringBuilder answered = new StringBuilder();

		public Device(string link)
		{
			Link = link;
			string script = Path.GetFullPath(Path.Combine(TestContext.CurrentContext.TestDirectory, "../../../../../stubs/serial_device.py"));
			process = new Process { StartInfo = new ProcessStartInfo("python3", script + " " + link) { UseShellExecute = false, RedirectStandardOutput = true, StandardOutputEncoding = Encoding.UTF8 } };
			process.OutputDataReceived += (sender, e) =>
			{
				lock (received)
				{
					if (e.Data != null && e.Data.StartsWith("< "))
						received.Append(e.Data.Substring(2).Replace("\\r", "\r").Replace("\\n", "\n"));
					else if (e.Data != null && e.Data.StartsWith("> "))
						answered.Append(e.Data.Substring(2));
				}
			};
			process.Start();
			process.BeginOutputReadLine();
			Wait(() => File.Exists(link));
		}

		// What arrived since the last call, once it is as long as the expected text.
		public string Take(string expected)
		{
			Wait(() => received.Length >= expected.Length);
			lock (received)
			{
				string text = received.ToString();
				received.Clear();
				return text;
			}
		}

		// Waits until the stand-in has logged an answer of the expected length.
		public void WaitForAnswer(string expected) => Wait(() => answered.Length >= expected.Length);

		private static void Wait(Func<bool> done)
		{
			for (int i = 0; i < 100 && !done(); i++)
			{
				Application.DoEvents();
				Thread.Sleep(50);
			}
		}

		public void Dispose()
		{
			process.Kill();
			File.Delete(Link);
		}
	}
}
