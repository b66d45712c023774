/*
 * NUnit tests that drive Form1 through its controls on an STA thread and check what a Python
 * serial-device script, started once for the fixture, receives on its link. Before each test the
 * port settings are reset and a new form is shown; afterwards its port is closed and it is
 * disposed. Tests click buttons or raise protected event methods by reflection, then read back
 * controls, settings or the device's received text.
 */
using System;
using System.IO.Ports;
using System.Reflection;
using System.Threading;
using System.Windows.Forms;
using NUnit.Framework;
using VeldeTra.My;

namespace lauftexter.Tests
{
	[TestFixture, Apartment(ApartmentState.STA)]
	public class Form1Tests
	{
		private Device device;
		private Form1 form;

		/// <summary>
		/// One device serves every test; its constructor returns once the link file exists or after
		/// about five seconds.
		/// </summary>
		[OneTimeSetUp]
		public void StartDevice() => device = new Device("/dev/ttyUSB8");

		[OneTimeTearDown]
		public void StopDevice() => device.Dispose();

		[SetUp]
		public void ShowForm()
		{
			// Settings are written before the form is built, since the form shows them in its
			// combo boxes at start.
			MySettingsProperty.Settings.setcomport = device.Link;
			MySettingsProperty.Settings.setbautrate = 9600;
			MySettingsProperty.Settings.setparity = Parity.None;
			MySettingsProperty.Settings.setdatabits = 8;
			MySettingsProperty.Settings.setstopbits = StopBits.Two;
			form = new Form1();
			form.Show();
		}

		[TearDown]
		public void CloseForm()
		{
			form.SerialPort1.Close();
			form.Dispose();
		}

		/// <summary>
		/// Take with an empty text returns at once and clears the device buffer, so later checks
		/// see only new bytes.
		/// </summary>
		private void OpenPort()
		{
			form.Button4.PerformClick();
			device.Take("");
		}

		[Test]
		public void Start_ShowsSavedSettings()
		{
			// The combo boxes hold port, baud rate, parity, data bits and stop bits, in that
			// order.
			Assert.That(new[] { form.ComboBox1.Text, form.ComboBox2.Text, form.ComboBox3.Text, form.ComboBox4.Text, form.ComboBox5.Text },
				Is.EqualTo(new[] { device.Link, "9600", "None", "8", "Two" }));
		}

		[Test]
		public void PortSpeichern_SavesFieldsAndOpensPort()
		{
			form.ComboBox2.Text = "19200";
			form.ComboBox5.Text = "One";
			form.cmdSpeichern.PerformClick();
			// Reload rereads the stored values, so the checks below prove the click saved them and
			// did not only set them in memory.
			MySettingsProperty.Settings.Reload();
			Assert.That(MySettingsProperty.Settings.setcomport, Is.EqualTo(device.Link));
			Assert.That(MySettingsProperty.Settings.setbautrate, Is.EqualTo(19200));
			Assert.That(MySettingsProperty.Settings.setparity, Is.EqualTo(Parity.None));
			Assert.That(MySettingsProperty.Settings.setdatabits, Is.EqualTo(8));
			Assert.That(MySettingsProperty.Settings.setstopbits, Is.EqualTo(StopBits.One));
			Assert.That(form.SerialPort1.IsOpen && form.SerialPort1.BaudRate == 19200, Is.True);
			// At a first start no baud rate is chosen: the error shows in a message box.
			form.ComboBox2.SelectedIndex = -1;
			// The tick closes the newest open form, the message box, which lets the blocked click
			// return.
			WhileTimerTicks(() => Application.OpenForms[Application.OpenForms.Count - 1].Close(), form.cmdSpeichern.PerformClick);
			Assert.That(Application.OpenForms.Count, Is.EqualTo(1));
		}

		[Test]
		public void PortOeffnenSchliessen_TogglesPortLedAndText()
		{
			form.Button4.PerformClick();
			Assert.That(form.SerialPort1.IsOpen && !form.LEDaus.Visible && form.Button4.Text == "Port schließen", Is.True);
			form.Button4.PerformClick();
			Assert.That(!form.SerialPort1.IsOpen && form.LEDaus.Visible && form.Button4.Text == "Port öffnen", Is.True);
		}

		[Test]
		public void DatenSenden_SendsBarThenTextAndFillsProgressBar()
		{
			OpenPort();
			form.TextBox1.Text = "Hallo Ä";
			form.Button2.PerformClick();
			// A bar comes before the text, so Take waits for eight characters while the progress
			// bar ends at 7, the text length.
			Assert.That(device.Take("|Hallo Ä"), Is.EqualTo("|Hallo Ä"));
			Assert.That(form.ProgressBar1.Value, Is.EqualTo(7).And.EqualTo(form.ProgressBar1.Maximum));
		}

		[Test]
		public void DisplayLoeschen_SendsBar()
		{
			OpenPort();
			form.Button6.PerformClick();
			Assert.That(device.Take("|"), Is.EqualTo("|"));
		}

		[Test]
		public void DatenRufen_SendsMicroAndShowsAnswer()
		{
			OpenPort();
			form.TextBox1.Text = "Lauf";
			form.Button2.PerformClick();
			form.Button7.PerformClick();
			Assert.That(form.TextBox1.Text, Is.Empty);
			// Button7 sends the micro sign after the earlier text and empties the text box; the
			// device then answers with that text.
			Assert.That(device.Take("|Laufµ"), Is.EqualTo("|Laufµ"));
			device.WaitForAnswer("Lauf");
			// Mono never raises DataReceived: the test calls the handler on a thread of its own, as
			// the event would, and waits for that thread as closing the port does.
			var receiver = new Thread(() => typeof(Form1).GetMethod("SerialPort1_DataReceived", BindingFlags.NonPublic | BindingFlags.Instance).Invoke(form, new object[] { form.SerialPort1, null })) { IsBackground = true };
			receiver.Start();
			Assert.That(receiver.Join(5000), Is.True);
			// Lets messages the handler queued for the UI thread run before the text box is read.
			Application.DoEvents();
			Assert.That(form.TextBox1.Text, Is.EqualTo("Lauf"));
		}

		[Test]
		public void Slider_LabelFollowsAndReleaseSendsSpeed()
		{
			OpenPort();
			form.TrackBar1.Value = 25;
			// TrackBar has no PerformClick for these events, so the protected handlers are called
			// directly.
			Raise(form.TrackBar1, "OnScroll", EventArgs.Empty);
			Assert.That(form.Label3.Text, Is.EqualTo("25"));
			form.TrackBar1.Value = 10;
			Raise(form.TrackBar1, "OnMouseUp", new MouseEventArgs(MouseButtons.Left, 1, 0, 0, 0));
			Assert.That(device.Take("#1000$"), Is.EqualTo("#1000$"));
		}

		[Test]
		public void CommandButtons_SendTheirCommands()
		{
			OpenPort();
			form.Button5.PerformClick();
			// Each button sends a fixed bar-separated string ending in a carriage return.
			Assert.That(device.Take("0|1|0|0|0\r"), Is.EqualTo("0|1|0|0|0\r"));
			form.Button8.PerformClick();
			Assert.That(device.Take("0|1|2|0|0|\r"), Is.EqualTo("0|1|2|0|0|\r"));
			form.Button9.PerformClick();
			Assert.That(device.Take("1|32|16|8|4|0|0|0|0|\r"), Is.EqualTo("1|32|16|8|4|0|0|0|0|\r"));
		}

		[Test]
		public void ClosingPortWhileSending_EndsTheSend()
		{
			form.TextBox1.Text = "Laufschrift";
			OpenPort();
			// The timer clicks Button4 while Button2's send loop pumps messages, closing the port
			// mid-send; the send must stop and leave Button2 enabled.
			WhileTimerTicks(form.Button4.PerformClick, form.Button2.PerformClick);
			Assert.That(form.Button2.Enabled && !form.SerialPort1.IsOpen, Is.True);
			OpenPort();
			WhileTimerTicks(form.Button4.PerformClick, () => Raise(form.TrackBar1, "OnMouseUp", new MouseEventArgs(MouseButtons.Left, 1, 0, 0, 0)));
			Assert.That(form.SerialPort1.IsOpen, Is.False);
		}

		// Runs action while a timer does tick once, in the message loop that action runs (the
		// DoEvents of a send loop, or a message box).
		private static void WhileTimerTicks(Action tick, Action action)
		{
			using (var timer = new System.Windows.Forms.Timer { Interval = 1 })
			{
				// Stopping first keeps the tick to one run even if tick pumps messages itself.
				timer.Tick += (sender, e) => { timer.Stop(); tick(); };
				timer.Start();
				// With a 1 ms interval the tick fires in the first message loop action enters; if
				// action never pumps, tick never runs.
				action();
			}
		}

		[Test]
		public void TextfeldLoeschen_ClearsTextAndCount()
		{
			form.TextBox1.Text = "abc";
			Assert.That(form.Label1.Text, Is.EqualTo("3"));
			form.Button3.PerformClick();
			Assert.That(form.TextBox1.Text + form.Label1.Text, Is.EqualTo("0"));
		}

		/// <summary>
		/// Finds the method by its exact EventArgs type, so OnMouseUp needs a MouseEventArgs.
		/// </summary>
		private static void Raise(Control control, string method, EventArgs e) =>
			control.GetType().GetMethod(method, BindingFlags.NonPublic | BindingFlags.Instance, null, new[] { e.GetType() }, null).Invoke(control, new object[] { e });
	}
}
