/*
 * A form that drives a serial device. On load it restores saved port settings and lists the
 * machine's ports. Buttons open and close the port, send the text box contents one character at a
 * time with a progress bar, and write fixed command strings, while the track bar sends a numeric
 * value. Received data is appended to the same text box. Every handler shares SerialPort1 and
 * checks IsOpen before writing. port_oeffnen takes the port name from saved settings but all other
 * parameters from the combo boxes, so a newly chosen port is only used after "Port speichern".
 */
using System;
using System.IO.Ports;
using System.Text;
using System.Threading;
using System.Windows.Forms;
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;
using VeldeTra.My;

namespace lauftexter
{
	[DesignerGenerated]
	public partial class Form1 : Form
	{
		private string GesamtText;

		private string[] ayir;

		/// <summary>
		/// The encoding can only be set after InitializeComponent, because that is where
		/// SerialPort1 is created. Windows-1252 maps each character, including "µ", to a single
		/// byte.
		/// </summary>
		public Form1()
		{
			Load += Form1_Load;
			InitializeComponent();
			SerialPort1.Encoding = Encoding.GetEncoding("Windows-1252");
		}

		private void Form1_Load(object sender, EventArgs e)
		{
			// The enum names are bound as item lists before the saved values are written into
			// Text, so each saved name matches an existing item.
			ComboBox3.DataSource = Enum.GetNames(typeof(Parity));
			ComboBox5.DataSource = Enum.GetNames(typeof(StopBits));
			ComboBox1.Text = MySettingsProperty.Settings.setcomport;
			ComboBox2.Text = Conversions.ToString(MySettingsProperty.Settings.setbautrate);
			ComboBox3.Text = Enum.GetName(typeof(Parity), MySettingsProperty.Settings.setparity);
			ComboBox4.Text = Conversions.ToString(MySettingsProperty.Settings.setdatabits);
			ComboBox5.Text = Enum.GetName(typeof(StopBits), MySettingsProperty.Settings.setstopbits);
			// Clearing the items discards the selection made above, so it is restored once the
			// real port list is in place.
			ComboBox1.Items.Clear();
			foreach (string item in SerialPort.GetPortNames())
			{
				ComboBox1.Items.Add(item);
			}
			if (ComboBox1.Items.Contains(MySettingsProperty.Settings.setcomport))
			{
				ComboBox1.Text = MySettingsProperty.Settings.setcomport;
			}
			else if (ComboBox1.Items.Count > 0)
			{
				ComboBox1.SelectedIndex = 0;
			}
			else
			{
				MessageBox.Show("Mölglicherweise ist kein COM-Port Anschluss installiert oder das Gerät ist nicht eingeschaltet.", "Kein Gerät gefunden", MessageBoxButtons.OK, MessageBoxIcon.Hand);
				// With no serial port present, the application ends right after the message.
				ProjectData.EndApp();
			}
			SerialPort1.Encoding = Encoding.GetEncoding("Windows-1252");
		}

		private void Button2_Click(object sender, EventArgs e)
		{
			char[] chars = TextBox1.Text.ToCharArray();
			// Each character adds 1 to the bar, so it fills exactly at the end. For a
			// 200-character text that is Maximum 200, and roughly 2 s of sleeps at 10 ms each.
			ProgressBar1.Maximum = TextBox1.TextLength;
			ProgressBar1.Value = 0;
			Button2.Enabled = false;
			if (SerialPort1.IsOpen)
			{
				SerialPort1.Write("|");
				foreach (char c in chars)
				{
					if (!SerialPort1.IsOpen)
					{
						break;
					}
					SerialPort1.Write(Conversions.ToString(c));
					ProgressBar1.Value = ProgressBar1.Value + 1;
					// DoEvents keeps the form painting and the progress bar moving during the send
					// loop, but it also lets other clicks run in the middle of it; disabling
					// Button2 keeps this handler from being entered again, and a click that closes
					// the port or the form ends the send before the next character.
					Application.DoEvents();
					Thread.Sleep(10);
				}
			}
			else
			{
				Interaction.MsgBox("Port geschlossen", MsgBoxStyle.OkOnly);
			}
			Button2.Enabled = true;
		}

		private void cmdSpeichern_Click(object sender, EventArgs e)
		{
			try
			{
				MySettingsProperty.Settings.setcomport = ComboBox1.Text;
				MySettingsProperty.Settings.setbautrate = Conversions.ToInteger(ComboBox2.Text);
				// Enum.Parse turns the stored member name, such as "None", back into the Parity value.
				MySettingsProperty.Settings.setparity = (Parity)Enum.Parse(typeof(Parity), ComboBox3.Text);
				MySettingsProperty.Settings.setdatabits = Conversions.ToInteger(ComboBox4.Text);
				MySettingsProperty.Settings.setstopbits = (StopBits)Enum.Parse(typeof(StopBits), ComboBox5.Text);
				MySettingsProperty.Settings.Save();
				port_oeffnen();
			}
			catch (Exception ex)
			{
				ProjectData.SetProjectError(ex);
				Interaction.MsgBox(ex.Message, MsgBoxStyle.OkOnly);
				ProjectData.ClearProjectError();
			}
		}

		public void port_oeffnen()
		{
			try
			{
				if (SerialPort1.IsOpen)
				{
					SerialPort1.Close();
				}
				// The port name comes from the stored setting rather than ComboBox1. The other
				// values come from the combo boxes as currently shown.
				SerialPort1.PortName = MySettingsProperty.Settings.setcomport;
				SerialPort1.BaudRate = Conversions.ToInteger(ComboBox2.Text);
				SerialPort1.DataBits = Conversions.ToInteger(ComboBox4.Text);
				SerialPort1.Parity = (Parity)Enum.Parse(typeof(Parity), ComboBox3.Text);
				SerialPort1.StopBits = (StopBits)Enum.Parse(typeof(StopBits), ComboBox5.Text);
				// A write that cannot finish within 1000 ms throws, which lands in the catch
				// below. A ReadTimeout of -1 means reads never time out.
				SerialPort1.WriteTimeout = 1000;
				SerialPort1.ReadTimeout = -1;
				SerialPort1.WriteBufferSize = 50;
				SerialPort1.Open();
				if (SerialPort1.IsOpen)
				{
					// LEDaus sits on top of LEDein at the same spot, so hiding it shows LEDein.
					LEDaus.Visible = false;
					Button4.Text = "Port schließen";
				}
			}
			catch (Exception ex)
			{
				ProjectData.SetProjectError(ex);
				Interaction.MsgBox(ex.Message, MsgBoxStyle.OkOnly);
				LEDaus.Visible = true;
				ProjectData.ClearProjectError();
			}
		}

		public void port_schliessen()
		{
			try
			{
				// Closing is skipped when the port is already closed, so the LED and button text
				// only change on a real close.
				if (SerialPort1.IsOpen)
				{
					LEDaus.Visible = true;
					SerialPort1.Close();
					Button4.Text = "Port öffnen";
				}
			}
			catch (Exception ex)
			{
				ProjectData.SetProjectError(ex);
				Interaction.MsgBox(ex.Message, MsgBoxStyle.OkOnly);
				LEDaus.Visible = false;
				ProjectData.ClearProjectError();
			}
		}

		private void Button1_Click_1(object sender, EventArgs e)
		{
			Close();
		}

		private void Button3_Click(object sender, EventArgs e)
		{
			TextBox1.Text = "";
		}

		private void Button4_Click(object sender, EventArgs e)
		{
			if (SerialPort1.IsOpen)
			{
				port_schliessen();
			}
			else if (!SerialPort1.IsOpen)
			{
				port_oeffnen();
			}
		}

		private void TextBox1_TextChanged(object sender, EventArgs e)
		{
			// This also fires when received data is appended, so the count includes incoming text.
			Label1.Text = Conversions.ToString(TextBox1.TextLength);
		}

		private void SerialPort1_DataReceived(object sender, SerialDataReceivedEventArgs e)
		{
			string received = SerialPort1.ReadExisting();
			// ReadExisting runs on the serial port's worker thread; the text box may only be
			// touched on the UI thread, hence BeginInvoke. It does not wait for the UI thread,
			// which may itself wait for this thread while it closes the port.
			BeginInvoke((MethodInvoker)delegate
			{
				TextBox1.Text = TextBox1.Text + received;
			});
		}

		private void Button6_Click(object sender, EventArgs e)
		{
			if (SerialPort1.IsOpen)
			{
				SerialPort1.Write("|");
			}
			else
			{
				Interaction.MsgBox("Port geschlossen", MsgBoxStyle.OkOnly);
			}
		}

		private void Button7_Click(object sender, EventArgs e)
		{
			if (SerialPort1.IsOpen)
			{
				TextBox1.Text = "";
				// Both buffers are emptied before the request is written, so the reply appended by
				// SerialPort1_DataReceived starts in an empty box.
				GesamtText = "";
				SerialPort1.Write("µ");
			}
			else
			{
				Interaction.MsgBox("Port geschlossen", MsgBoxStyle.OkOnly);
			}
		}

		/// <summary>
		/// The value is sent only on mouse release, not on each Scroll step. A value of 10 (range 5
		/// to 50) becomes "#1000$", written one character every 10 ms.
		/// </summary>
		private void TrackBar1_MouseUp(object sender, MouseEventArgs e)
		{
			string s = Conversions.ToString(TrackBar1.Value * 100);
			char[] chars = Conversions.ToCharArrayRankOne("#" + s + "$");
			if (SerialPort1.IsOpen)
			{
				foreach (char c in chars)
				{
					if (!SerialPort1.IsOpen)
					{
						break;
					}
					SerialPort1.Write(Conversions.ToString(c));
					Application.DoEvents();
					Thread.Sleep(10);
				}
			}
			else
			{
				Interaction.MsgBox("Port geschlossen", MsgBoxStyle.OkOnly);
			}
		}

		private void TrackBar1_Scroll(object sender, EventArgs e)
		{
			Label3.Text = Conversions.ToString(TrackBar1.Value);
		}

		private void Button5_Click(object sender, EventArgs e)
		{
			if (!SerialPort1.IsOpen)
			{
				Interaction.MsgBox("Port geschlossen", MsgBoxStyle.OkOnly);
				return;
			}
			// Unlike the text send, this string is written in one call without pacing.
			SerialPort1.Write("0|1|0|0|0\r");
		}

		private void Button8_Click(object sender, EventArgs e)
		{
			if (!SerialPort1.IsOpen)
			{
				Interaction.MsgBox("Port geschlossen", MsgBoxStyle.OkOnly);
				return;
			}
			SerialPort1.Write("0|1|2|0|0|\r");
		}

		private void Button9_Click(object sender, EventArgs e)
		{
			if (!SerialPort1.IsOpen)
			{
				Interaction.MsgBox("Port geschlossen", MsgBoxStyle.OkOnly);
				return;
			}
			SerialPort1.Write("1|32|16|8|4|0|0|0|0|\r");
		}
	}
}
