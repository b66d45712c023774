using System;
using System.IO.Ports;
using System.Windows.Forms;
using VeldeTra.My;

namespace lauftexter
{
	public partial class Form1 : global::System.Windows.Forms.Form
	{
		private global::System.ComponentModel.IContainer components;

		[global::System.Diagnostics.DebuggerBrowsable(global::System.Diagnostics.DebuggerBrowsableState.Never)]
		[global::System.Runtime.CompilerServices.AccessedThroughProperty("GroupBox4")]
		private global::System.Windows.Forms.GroupBox _GroupBox4;

		[global::System.Diagnostics.DebuggerBrowsable(global::System.Diagnostics.DebuggerBrowsableState.Never)]
		[global::System.Runtime.CompilerServices.AccessedThroughProperty("cmdSpeichern")]
		private global::System.Windows.Forms.Button _cmdSpeichern;

		[global::System.Diagnostics.DebuggerBrowsable(global::System.Diagnostics.DebuggerBrowsableState.Never)]
		[global::System.Runtime.CompilerServices.AccessedThroughProperty("Label2")]
		private global::System.Windows.Forms.Label _Label2;

		[global::System.Diagnostics.DebuggerBrowsable(global::System.Diagnostics.DebuggerBrowsableState.Never)]
		[global::System.Runtime.CompilerServices.AccessedThroughProperty("ComboBox1")]
		private global::System.Windows.Forms.ComboBox _ComboBox1;

		[global::System.Diagnostics.DebuggerBrowsable(global::System.Diagnostics.DebuggerBrowsableState.Never)]
		[global::System.Runtime.CompilerServices.AccessedThroughProperty("ComboBox3")]
		private global::System.Windows.Forms.ComboBox _ComboBox3;

		[global::System.Diagnostics.DebuggerBrowsable(global::System.Diagnostics.DebuggerBrowsableState.Never)]
		[global::System.Runtime.CompilerServices.AccessedThroughProperty("ComboBox5")]
		private global::System.Windows.Forms.ComboBox _ComboBox5;

		[global::System.Diagnostics.DebuggerBrowsable(global::System.Diagnostics.DebuggerBrowsableState.Never)]
		[global::System.Runtime.CompilerServices.AccessedThroughProperty("ComboBox2")]
		private global::System.Windows.Forms.ComboBox _ComboBox2;

		[global::System.Diagnostics.DebuggerBrowsable(global::System.Diagnostics.DebuggerBrowsableState.Never)]
		[global::System.Runtime.CompilerServices.AccessedThroughProperty("ComboBox4")]
		private global::System.Windows.Forms.ComboBox _ComboBox4;

		[global::System.Diagnostics.DebuggerBrowsable(global::System.Diagnostics.DebuggerBrowsableState.Never)]
		[global::System.Runtime.CompilerServices.AccessedThroughProperty("Label9")]
		private global::System.Windows.Forms.Label _Label9;

		[global::System.Diagnostics.DebuggerBrowsable(global::System.Diagnostics.DebuggerBrowsableState.Never)]
		[global::System.Runtime.CompilerServices.AccessedThroughProperty("Label12")]
		private global::System.Windows.Forms.Label _Label12;

		[global::System.Diagnostics.DebuggerBrowsable(global::System.Diagnostics.DebuggerBrowsableState.Never)]
		[global::System.Runtime.CompilerServices.AccessedThroughProperty("Label11")]
		private global::System.Windows.Forms.Label _Label11;

		[global::System.Diagnostics.DebuggerBrowsable(global::System.Diagnostics.DebuggerBrowsableState.Never)]
		[global::System.Runtime.CompilerServices.AccessedThroughProperty("Label10")]
		private global::System.Windows.Forms.Label _Label10;

		[global::System.Diagnostics.DebuggerBrowsable(global::System.Diagnostics.DebuggerBrowsableState.Never)]
		[global::System.Runtime.CompilerServices.AccessedThroughProperty("SerialPort1")]
		private global::System.IO.Ports.SerialPort _SerialPort1;

		[global::System.Diagnostics.DebuggerBrowsable(global::System.Diagnostics.DebuggerBrowsableState.Never)]
		[global::System.Runtime.CompilerServices.AccessedThroughProperty("TextBox1")]
		private global::System.Windows.Forms.TextBox _TextBox1;

		[global::System.Diagnostics.DebuggerBrowsable(global::System.Diagnostics.DebuggerBrowsableState.Never)]
		[global::System.Runtime.CompilerServices.AccessedThroughProperty("Button2")]
		private global::System.Windows.Forms.Button _Button2;

		[global::System.Diagnostics.DebuggerBrowsable(global::System.Diagnostics.DebuggerBrowsableState.Never)]
		[global::System.Runtime.CompilerServices.AccessedThroughProperty("GroupBox1")]
		private global::System.Windows.Forms.GroupBox _GroupBox1;

		[global::System.Diagnostics.DebuggerBrowsable(global::System.Diagnostics.DebuggerBrowsableState.Never)]
		[global::System.Runtime.CompilerServices.AccessedThroughProperty("Button1")]
		private global::System.Windows.Forms.Button _Button1;

		[global::System.Diagnostics.DebuggerBrowsable(global::System.Diagnostics.DebuggerBrowsableState.Never)]
		[global::System.Runtime.CompilerServices.AccessedThroughProperty("Button3")]
		private global::System.Windows.Forms.Button _Button3;

		[global::System.Diagnostics.DebuggerBrowsable(global::System.Diagnostics.DebuggerBrowsableState.Never)]
		[global::System.Runtime.CompilerServices.AccessedThroughProperty("Button4")]
		private global::System.Windows.Forms.Button _Button4;

		[global::System.Diagnostics.DebuggerBrowsable(global::System.Diagnostics.DebuggerBrowsableState.Never)]
		[global::System.Runtime.CompilerServices.AccessedThroughProperty("LEDaus")]
		private global::System.Windows.Forms.PictureBox _LEDaus;

		[global::System.Diagnostics.DebuggerBrowsable(global::System.Diagnostics.DebuggerBrowsableState.Never)]
		[global::System.Runtime.CompilerServices.AccessedThroughProperty("LEDein")]
		private global::System.Windows.Forms.PictureBox _LEDein;

		[global::System.Diagnostics.DebuggerBrowsable(global::System.Diagnostics.DebuggerBrowsableState.Never)]
		[global::System.Runtime.CompilerServices.AccessedThroughProperty("Label1")]
		private global::System.Windows.Forms.Label _Label1;

		[global::System.Diagnostics.DebuggerBrowsable(global::System.Diagnostics.DebuggerBrowsableState.Never)]
		[global::System.Runtime.CompilerServices.AccessedThroughProperty("ProgressBar1")]
		private global::System.Windows.Forms.ProgressBar _ProgressBar1;

		[global::System.Diagnostics.DebuggerBrowsable(global::System.Diagnostics.DebuggerBrowsableState.Never)]
		[global::System.Runtime.CompilerServices.AccessedThroughProperty("Button6")]
		private global::System.Windows.Forms.Button _Button6;

		[global::System.Diagnostics.DebuggerBrowsable(global::System.Diagnostics.DebuggerBrowsableState.Never)]
		[global::System.Runtime.CompilerServices.AccessedThroughProperty("Button7")]
		private global::System.Windows.Forms.Button _Button7;

		[global::System.Diagnostics.DebuggerBrowsable(global::System.Diagnostics.DebuggerBrowsableState.Never)]
		[global::System.Runtime.CompilerServices.AccessedThroughProperty("TrackBar1")]
		private global::System.Windows.Forms.TrackBar _TrackBar1;

		[global::System.Diagnostics.DebuggerBrowsable(global::System.Diagnostics.DebuggerBrowsableState.Never)]
		[global::System.Runtime.CompilerServices.AccessedThroughProperty("Label3")]
		private global::System.Windows.Forms.Label _Label3;

		[global::System.Diagnostics.DebuggerBrowsable(global::System.Diagnostics.DebuggerBrowsableState.Never)]
		[global::System.Runtime.CompilerServices.AccessedThroughProperty("Button5")]
		private global::System.Windows.Forms.Button _Button5;

		[global::System.Diagnostics.DebuggerBrowsable(global::System.Diagnostics.DebuggerBrowsableState.Never)]
		[global::System.Runtime.CompilerServices.AccessedThroughProperty("Button8")]
		private global::System.Windows.Forms.Button _Button8;

		[global::System.Diagnostics.DebuggerBrowsable(global::System.Diagnostics.DebuggerBrowsableState.Never)]
		[global::System.Runtime.CompilerServices.AccessedThroughProperty("Button9")]
		private global::System.Windows.Forms.Button _Button9;

		[global::System.Diagnostics.DebuggerNonUserCode]
		protected override void Dispose(bool disposing)
		{
			try
			{
				if (disposing && components != null)
				{
					components.Dispose();
				}
			}
			finally
			{
				base.Dispose(disposing);
			}
		}

		[global::System.Diagnostics.DebuggerStepThrough]
		private void InitializeComponent()
		{
			components = new global::System.ComponentModel.Container();
			global::System.ComponentModel.ComponentResourceManager resources = new global::System.ComponentModel.ComponentResourceManager(typeof(Form1));
			GroupBox4 = new global::System.Windows.Forms.GroupBox();
			LEDaus = new global::System.Windows.Forms.PictureBox();
			LEDein = new global::System.Windows.Forms.PictureBox();
			Button4 = new global::System.Windows.Forms.Button();
			cmdSpeichern = new global::System.Windows.Forms.Button();
			Label2 = new global::System.Windows.Forms.Label();
			ComboBox1 = new global::System.Windows.Forms.ComboBox();
			ComboBox3 = new global::System.Windows.Forms.ComboBox();
			ComboBox5 = new global::System.Windows.Forms.ComboBox();
			ComboBox2 = new global::System.Windows.Forms.ComboBox();
			ComboBox4 = new global::System.Windows.Forms.ComboBox();
			Label9 = new global::System.Windows.Forms.Label();
			Label12 = new global::System.Windows.Forms.Label();
			Label11 = new global::System.Windows.Forms.Label();
			Label10 = new global::System.Windows.Forms.Label();
			SerialPort1 = new global::System.IO.Ports.SerialPort(components);
			TextBox1 = new global::System.Windows.Forms.TextBox();
			Button2 = new global::System.Windows.Forms.Button();
			GroupBox1 = new global::System.Windows.Forms.GroupBox();
			Label3 = new global::System.Windows.Forms.Label();
			Button7 = new global::System.Windows.Forms.Button();
			Button6 = new global::System.Windows.Forms.Button();
			ProgressBar1 = new global::System.Windows.Forms.ProgressBar();
			Label1 = new global::System.Windows.Forms.Label();
			Button3 = new global::System.Windows.Forms.Button();
			Button1 = new global::System.Windows.Forms.Button();
			TrackBar1 = new global::System.Windows.Forms.TrackBar();
			Button5 = new global::System.Windows.Forms.Button();
			Button8 = new global::System.Windows.Forms.Button();
			Button9 = new global::System.Windows.Forms.Button();
			GroupBox4.SuspendLayout();
			((global::System.ComponentModel.ISupportInitialize)LEDaus).BeginInit();
			((global::System.ComponentModel.ISupportInitialize)LEDein).BeginInit();
			GroupBox1.SuspendLayout();
			((global::System.ComponentModel.ISupportInitialize)TrackBar1).BeginInit();
			SuspendLayout();
			GroupBox4.Controls.Add(LEDaus);
			GroupBox4.Controls.Add(LEDein);
			GroupBox4.Controls.Add(Button4);
			GroupBox4.Controls.Add(cmdSpeichern);
			GroupBox4.Controls.Add(Label2);
			GroupBox4.Controls.Add(ComboBox1);
			GroupBox4.Controls.Add(ComboBox3);
			GroupBox4.Controls.Add(ComboBox5);
			GroupBox4.Controls.Add(ComboBox2);
			GroupBox4.Controls.Add(ComboBox4);
			GroupBox4.Controls.Add(Label9);
			GroupBox4.Controls.Add(Label12);
			GroupBox4.Controls.Add(Label11);
			GroupBox4.Controls.Add(Label10);
			GroupBox4.Location = new global::System.Drawing.Point(12, 12);
			GroupBox4.Name = "GroupBox4";
			GroupBox4.Size = new global::System.Drawing.Size(373, 161);
			GroupBox4.TabIndex = 23;
			GroupBox4.TabStop = false;
			GroupBox4.Text = "Schnittstelle";
			LEDaus.BackColor = global::System.Drawing.Color.White;
			LEDaus.Image = (global::System.Drawing.Image)resources.GetObject("LEDaus.Image");
			LEDaus.Location = new global::System.Drawing.Point(348, 54);
			LEDaus.Name = "LEDaus";
			LEDaus.Size = new global::System.Drawing.Size(16, 16);
			LEDaus.SizeMode = global::System.Windows.Forms.PictureBoxSizeMode.AutoSize;
			LEDaus.TabIndex = 42;
			LEDaus.TabStop = false;
			LEDein.Image = (global::System.Drawing.Image)resources.GetObject("LEDein.Image");
			LEDein.Location = new global::System.Drawing.Point(348, 54);
			LEDein.Name = "LEDein";
			LEDein.Size = new global::System.Drawing.Size(16, 16);
			LEDein.SizeMode = global::System.Windows.Forms.PictureBoxSizeMode.AutoSize;
			LEDein.TabIndex = 41;
			LEDein.TabStop = false;
			Button4.Location = new global::System.Drawing.Point(245, 49);
			Button4.Name = "Button4";
			Button4.Size = new global::System.Drawing.Size(97, 23);
			Button4.TabIndex = 21;
			Button4.Text = "Port öffnen";
			Button4.UseVisualStyleBackColor = true;
			cmdSpeichern.Location = new global::System.Drawing.Point(245, 19);
			cmdSpeichern.Name = "cmdSpeichern";
			cmdSpeichern.Size = new global::System.Drawing.Size(119, 24);
			cmdSpeichern.TabIndex = 20;
			cmdSpeichern.Text = "Port speichern";
			cmdSpeichern.UseVisualStyleBackColor = true;
			Label2.AutoSize = true;
			Label2.Location = new global::System.Drawing.Point(11, 21);
			Label2.Name = "Label2";
			Label2.Size = new global::System.Drawing.Size(56, 13);
			Label2.TabIndex = 1;
			Label2.Text = "COM-Port:";
			ComboBox1.DropDownStyle = global::System.Windows.Forms.ComboBoxStyle.DropDownList;
			ComboBox1.FormattingEnabled = true;
			ComboBox1.Items.AddRange(new object[6] { "COM1", "COM2", "COM3", "COM4", "COM5", "COM6" });
			ComboBox1.Location = new global::System.Drawing.Point(113, 19);
			ComboBox1.Name = "ComboBox1";
			ComboBox1.Size = new global::System.Drawing.Size(121, 21);
			ComboBox1.TabIndex = 0;
			ComboBox3.DropDownStyle = global::System.Windows.Forms.ComboBoxStyle.DropDownList;
			ComboBox3.FormattingEnabled = true;
			ComboBox3.Location = new global::System.Drawing.Point(113, 73);
			ComboBox3.Name = "ComboBox3";
			ComboBox3.Size = new global::System.Drawing.Size(121, 21);
			ComboBox3.TabIndex = 15;
			ComboBox5.DropDownStyle = global::System.Windows.Forms.ComboBoxStyle.DropDownList;
			ComboBox5.FormattingEnabled = true;
			ComboBox5.Location = new global::System.Drawing.Point(113, 127);
			ComboBox5.Name = "ComboBox5";
			ComboBox5.Size = new global::System.Drawing.Size(121, 21);
			ComboBox5.TabIndex = 17;
			ComboBox2.DropDownStyle = global::System.Windows.Forms.ComboBoxStyle.DropDownList;
			ComboBox2.FormattingEnabled = true;
			ComboBox2.Items.AddRange(new object[12]
			{
				"110", "300", "1200", "2400", "4800", "9600", "19200", "38400", "57600", "115200",
				"460800", "921600"
			});
			ComboBox2.Location = new global::System.Drawing.Point(113, 46);
			ComboBox2.Name = "ComboBox2";
			ComboBox2.Size = new global::System.Drawing.Size(121, 21);
			ComboBox2.TabIndex = 14;
			ComboBox4.DropDownStyle = global::System.Windows.Forms.ComboBoxStyle.DropDownList;
			ComboBox4.FormattingEnabled = true;
			ComboBox4.Items.AddRange(new object[4] { "5", "6", "7", "8" });
			ComboBox4.Location = new global::System.Drawing.Point(113, 100);
			ComboBox4.Name = "ComboBox4";
			ComboBox4.Size = new global::System.Drawing.Size(121, 21);
			ComboBox4.TabIndex = 16;
			Label9.AutoSize = true;
			Label9.Location = new global::System.Drawing.Point(11, 129);
			Label9.Name = "Label9";
			Label9.Size = new global::System.Drawing.Size(58, 13);
			Label9.TabIndex = 13;
			Label9.Text = "Stopp-Bits:";
			Label12.AutoSize = true;
			Label12.Location = new global::System.Drawing.Point(11, 49);
			Label12.Name = "Label12";
			Label12.Size = new global::System.Drawing.Size(53, 13);
			Label12.TabIndex = 10;
			Label12.Text = "Baudrate:";
			Label11.AutoSize = true;
			Label11.Location = new global::System.Drawing.Point(11, 76);
			Label11.Name = "Label11";
			Label11.Size = new global::System.Drawing.Size(40, 13);
			Label11.TabIndex = 11;
			Label11.Text = "Parität:";
			Label10.AutoSize = true;
			Label10.Location = new global::System.Drawing.Point(11, 102);
			Label10.Name = "Label10";
			Label10.Size = new global::System.Drawing.Size(58, 13);
			Label10.TabIndex = 12;
			Label10.Text = "Bytegröße:";
			TextBox1.Location = new global::System.Drawing.Point(6, 32);
			TextBox1.Multiline = true;
			TextBox1.Name = "TextBox1";
			TextBox1.ScrollBars = global::System.Windows.Forms.ScrollBars.Vertical;
			TextBox1.Size = new global::System.Drawing.Size(259, 181);
			TextBox1.TabIndex = 24;
			Button2.Location = new global::System.Drawing.Point(271, 190);
			Button2.Name = "Button2";
			Button2.Size = new global::System.Drawing.Size(93, 23);
			Button2.TabIndex = 25;
			Button2.Text = "Daten senden";
			Button2.UseVisualStyleBackColor = true;
			GroupBox1.Controls.Add(Label3);
			GroupBox1.Controls.Add(Button7);
			GroupBox1.Controls.Add(Button6);
			GroupBox1.Controls.Add(ProgressBar1);
			GroupBox1.Controls.Add(Label1);
			GroupBox1.Controls.Add(Button3);
			GroupBox1.Controls.Add(Button1);
			GroupBox1.Controls.Add(TextBox1);
			GroupBox1.Controls.Add(Button2);
			GroupBox1.Controls.Add(TrackBar1);
			GroupBox1.Location = new global::System.Drawing.Point(12, 179);
			GroupBox1.Name = "GroupBox1";
			GroupBox1.Size = new global::System.Drawing.Size(373, 274);
			GroupBox1.TabIndex = 26;
			GroupBox1.TabStop = false;
			Label3.AutoSize = true;
			Label3.Location = new global::System.Drawing.Point(221, 229);
			Label3.Name = "Label3";
			Label3.Size = new global::System.Drawing.Size(19, 13);
			Label3.TabIndex = 36;
			Label3.Text = "10";
			Button7.Location = new global::System.Drawing.Point(271, 19);
			Button7.Name = "Button7";
			Button7.Size = new global::System.Drawing.Size(93, 23);
			Button7.TabIndex = 31;
			Button7.Text = "Daten rufen";
			Button7.UseVisualStyleBackColor = true;
			Button6.Location = new global::System.Drawing.Point(271, 77);
			Button6.Name = "Button6";
			Button6.Size = new global::System.Drawing.Size(93, 23);
			Button6.TabIndex = 30;
			Button6.Text = "Display löschen";
			Button6.UseVisualStyleBackColor = true;
			ProgressBar1.Location = new global::System.Drawing.Point(45, 14);
			ProgressBar1.Name = "ProgressBar1";
			ProgressBar1.Size = new global::System.Drawing.Size(220, 13);
			ProgressBar1.Style = global::System.Windows.Forms.ProgressBarStyle.Continuous;
			ProgressBar1.TabIndex = 27;
			Label1.AutoSize = true;
			Label1.Location = new global::System.Drawing.Point(6, 14);
			Label1.Name = "Label1";
			Label1.Size = new global::System.Drawing.Size(13, 13);
			Label1.TabIndex = 28;
			Label1.Text = "0";
			Button3.Location = new global::System.Drawing.Point(271, 106);
			Button3.Name = "Button3";
			Button3.Size = new global::System.Drawing.Size(93, 23);
			Button3.TabIndex = 27;
			Button3.Text = "Textfeld löschen";
			Button3.UseVisualStyleBackColor = true;
			Button1.Location = new global::System.Drawing.Point(271, 241);
			Button1.Name = "Button1";
			Button1.Size = new global::System.Drawing.Size(93, 23);
			Button1.TabIndex = 21;
			Button1.Text = "Schließen";
			Button1.UseVisualStyleBackColor = true;
			TrackBar1.LargeChange = 10;
			TrackBar1.Location = new global::System.Drawing.Point(6, 219);
			TrackBar1.Maximum = 50;
			TrackBar1.Minimum = 5;
			TrackBar1.Name = "TrackBar1";
			TrackBar1.Size = new global::System.Drawing.Size(209, 45);
			TrackBar1.SmallChange = 10;
			TrackBar1.TabIndex = 35;
			TrackBar1.TickFrequency = 10;
			TrackBar1.TickStyle = global::System.Windows.Forms.TickStyle.TopLeft;
			TrackBar1.Value = 10;
			Button5.Location = new global::System.Drawing.Point(423, 33);
			Button5.Name = "Button5";
			Button5.Size = new global::System.Drawing.Size(93, 23);
			Button5.TabIndex = 37;
			Button5.Text = "HW-Reset";
			Button5.UseVisualStyleBackColor = true;
			Button8.Location = new global::System.Drawing.Point(423, 66);
			Button8.Name = "Button8";
			Button8.Size = new global::System.Drawing.Size(93, 23);
			Button8.TabIndex = 38;
			Button8.Text = "blau LED aus";
			Button8.UseVisualStyleBackColor = true;
			Button9.Location = new global::System.Drawing.Point(423, 104);
			Button9.Name = "Button9";
			Button9.Size = new global::System.Drawing.Size(93, 23);
			Button9.TabIndex = 39;
			Button9.Text = "Button9";
			Button9.UseVisualStyleBackColor = true;
			AutoScaleDimensions = new global::System.Drawing.SizeF(6f, 13f);
			AutoScaleMode = global::System.Windows.Forms.AutoScaleMode.Font;
			AutoSizeMode = global::System.Windows.Forms.AutoSizeMode.GrowAndShrink;
			ClientSize = new global::System.Drawing.Size(842, 465);
			Controls.Add(Button9);
			Controls.Add(Button8);
			Controls.Add(Button5);
			Controls.Add(GroupBox1);
			Controls.Add(GroupBox4);
			MaximizeBox = false;
			Name = "Form1";
			Text = "Laufschrift";
			GroupBox4.ResumeLayout(false);
			GroupBox4.PerformLayout();
			((global::System.ComponentModel.ISupportInitialize)LEDaus).EndInit();
			((global::System.ComponentModel.ISupportInitialize)LEDein).EndInit();
			GroupBox1.ResumeLayout(false);
			GroupBox1.PerformLayout();
			((global::System.ComponentModel.ISupportInitialize)TrackBar1).EndInit();
			ResumeLayout(false);
		}

		internal virtual global::System.Windows.Forms.GroupBox GroupBox4
		{
			get
			{
				return _GroupBox4;
			}
			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				_GroupBox4 = value;
			}
		}

		internal virtual global::System.Windows.Forms.Button cmdSpeichern
		{
			get
			{
				return _cmdSpeichern;
			}
			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				EventHandler value2 = cmdSpeichern_Click;
				Button cmdSpeichern2 = _cmdSpeichern;
				if (cmdSpeichern2 != null)
				{
					cmdSpeichern2.Click -= value2;
				}
				_cmdSpeichern = value;
				cmdSpeichern2 = _cmdSpeichern;
				if (cmdSpeichern2 != null)
				{
					cmdSpeichern2.Click += value2;
				}
			}
		}

		internal virtual global::System.Windows.Forms.Label Label2
		{
			get
			{
				return _Label2;
			}
			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				_Label2 = value;
			}
		}

		internal virtual global::System.Windows.Forms.ComboBox ComboBox1
		{
			get
			{
				return _ComboBox1;
			}
			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				_ComboBox1 = value;
			}
		}

		internal virtual global::System.Windows.Forms.ComboBox ComboBox3
		{
			get
			{
				return _ComboBox3;
			}
			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				_ComboBox3 = value;
			}
		}

		internal virtual global::System.Windows.Forms.ComboBox ComboBox5
		{
			get
			{
				return _ComboBox5;
			}
			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				_ComboBox5 = value;
			}
		}

		internal virtual global::System.Windows.Forms.ComboBox ComboBox2
		{
			get
			{
				return _ComboBox2;
			}
			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				_ComboBox2 = value;
			}
		}

		internal virtual global::System.Windows.Forms.ComboBox ComboBox4
		{
			get
			{
				return _ComboBox4;
			}
			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				_ComboBox4 = value;
			}
		}

		internal virtual global::System.Windows.Forms.Label Label9
		{
			get
			{
				return _Label9;
			}
			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				_Label9 = value;
			}
		}

		internal virtual global::System.Windows.Forms.Label Label12
		{
			get
			{
				return _Label12;
			}
			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				_Label12 = value;
			}
		}

		internal virtual global::System.Windows.Forms.Label Label11
		{
			get
			{
				return _Label11;
			}
			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				_Label11 = value;
			}
		}

		internal virtual global::System.Windows.Forms.Label Label10
		{
			get
			{
				return _Label10;
			}
			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				_Label10 = value;
			}
		}

		internal virtual global::System.IO.Ports.SerialPort SerialPort1
		{
			get
			{
				return _SerialPort1;
			}
			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				SerialDataReceivedEventHandler value2 = SerialPort1_DataReceived;
				global::System.IO.Ports.SerialPort serialPort = _SerialPort1;
				if (serialPort != null)
				{
					serialPort.DataReceived -= value2;
				}
				_SerialPort1 = value;
				serialPort = _SerialPort1;
				if (serialPort != null)
				{
					serialPort.DataReceived += value2;
				}
			}
		}

		internal virtual global::System.Windows.Forms.TextBox TextBox1
		{
			get
			{
				return _TextBox1;
			}
			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				EventHandler value2 = TextBox1_TextChanged;
				TextBox textBox = _TextBox1;
				if (textBox != null)
				{
					textBox.TextChanged -= value2;
				}
				_TextBox1 = value;
				textBox = _TextBox1;
				if (textBox != null)
				{
					textBox.TextChanged += value2;
				}
			}
		}

		internal virtual global::System.Windows.Forms.Button Button2
		{
			get
			{
				return _Button2;
			}
			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				EventHandler value2 = Button2_Click;
				Button button = _Button2;
				if (button != null)
				{
					button.Click -= value2;
				}
				_Button2 = value;
				button = _Button2;
				if (button != null)
				{
					button.Click += value2;
				}
			}
		}

		internal virtual global::System.Windows.Forms.GroupBox GroupBox1
		{
			get
			{
				return _GroupBox1;
			}
			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				_GroupBox1 = value;
			}
		}

		internal virtual global::System.Windows.Forms.Button Button1
		{
			get
			{
				return _Button1;
			}
			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				EventHandler value2 = Button1_Click_1;
				Button button = _Button1;
				if (button != null)
				{
					button.Click -= value2;
				}
				_Button1 = value;
				button = _Button1;
				if (button != null)
				{
					button.Click += value2;
				}
			}
		}

		internal virtual global::System.Windows.Forms.Button Button3
		{
			get
			{
				return _Button3;
			}
			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				EventHandler value2 = Button3_Click;
				Button button = _Button3;
				if (button != null)
				{
					button.Click -= value2;
				}
				_Button3 = value;
				button = _Button3;
				if (button != null)
				{
					button.Click += value2;
				}
			}
		}

		internal virtual global::System.Windows.Forms.Button Button4
		{
			get
			{
				return _Button4;
			}
			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				EventHandler value2 = Button4_Click;
				Button button = _Button4;
				if (button != null)
				{
					button.Click -= value2;
				}
				_Button4 = value;
				button = _Button4;
				if (button != null)
				{
					button.Click += value2;
				}
			}
		}

		internal virtual global::System.Windows.Forms.PictureBox LEDaus
		{
			get
			{
				return _LEDaus;
			}
			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				_LEDaus = value;
			}
		}

		internal virtual global::System.Windows.Forms.PictureBox LEDein
		{
			get
			{
				return _LEDein;
			}
			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				_LEDein = value;
			}
		}

		internal virtual global::System.Windows.Forms.Label Label1
		{
			get
			{
				return _Label1;
			}
			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				_Label1 = value;
			}
		}

		internal virtual global::System.Windows.Forms.ProgressBar ProgressBar1
		{
			get
			{
				return _ProgressBar1;
			}
			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				_ProgressBar1 = value;
			}
		}

		internal virtual global::System.Windows.Forms.Button Button6
		{
			get
			{
				return _Button6;
			}
			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				EventHandler value2 = Button6_Click;
				Button button = _Button6;
				if (button != null)
				{
					button.Click -= value2;
				}
				_Button6 = value;
				button = _Button6;
				if (button != null)
				{
					button.Click += value2;
				}
			}
		}

		internal virtual global::System.Windows.Forms.Button Button7
		{
			get
			{
				return _Button7;
			}
			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				EventHandler value2 = Button7_Click;
				Button button = _Button7;
				if (button != null)
				{
					button.Click -= value2;
				}
				_Button7 = value;
				button = _Button7;
				if (button != null)
				{
					button.Click += value2;
				}
			}
		}

		internal virtual global::System.Windows.Forms.TrackBar TrackBar1
		{
			get
			{
				return _TrackBar1;
			}
			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				MouseEventHandler value2 = TrackBar1_MouseUp;
				EventHandler value3 = TrackBar1_Scroll;
				TrackBar trackBar = _TrackBar1;
				if (trackBar != null)
				{
					trackBar.MouseUp -= value2;
					trackBar.Scroll -= value3;
				}
				_TrackBar1 = value;
				trackBar = _TrackBar1;
				if (trackBar != null)
				{
					trackBar.MouseUp += value2;
					trackBar.Scroll += value3;
				}
			}
		}

		internal virtual global::System.Windows.Forms.Label Label3
		{
			get
			{
				return _Label3;
			}
			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				_Label3 = value;
			}
		}

		internal virtual global::System.Windows.Forms.Button Button5
		{
			get
			{
				return _Button5;
			}
			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				EventHandler value2 = Button5_Click;
				Button button = _Button5;
				if (button != null)
				{
					button.Click -= value2;
				}
				_Button5 = value;
				button = _Button5;
				if (button != null)
				{
					button.Click += value2;
				}
			}
		}

		internal virtual global::System.Windows.Forms.Button Button8
		{
			get
			{
				return _Button8;
			}
			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				EventHandler value2 = Button8_Click;
				Button button = _Button8;
				if (button != null)
				{
					button.Click -= value2;
				}
				_Button8 = value;
				button = _Button8;
				if (button != null)
				{
					button.Click += value2;
				}
			}
		}

		internal virtual global::System.Windows.Forms.Button Button9
		{
			get
			{
				return _Button9;
			}
			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				EventHandler value2 = Button9_Click;
				Button button = _Button9;
				if (button != null)
				{
					button.Click -= value2;
				}
				_Button9 = value;
				button = _Button9;
				if (button != null)
				{
					button.Click += value2;
				}
			}
		}
	}
}
