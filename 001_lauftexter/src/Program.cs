/*
 * Starts the app: enables visual styles, then runs Form1 until it closes.
 */
using System;
using System.Windows.Forms;

namespace lauftexter
{
	internal static class Program
	{
		[STAThread]
		private static void Main()
		{
			Application.EnableVisualStyles();
			Application.Run(new Form1());
		}
	}
}
