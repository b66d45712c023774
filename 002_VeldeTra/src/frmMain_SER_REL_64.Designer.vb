<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMain_SER_REL_64
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.Checkbox1 = New System.Windows.Forms.CheckBox()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.CheckBox3 = New System.Windows.Forms.CheckBox()
        Me.CheckBox4 = New System.Windows.Forms.CheckBox()
        Me.CheckBox5 = New System.Windows.Forms.CheckBox()
        Me.CheckBox6 = New System.Windows.Forms.CheckBox()
        Me.CheckBox7 = New System.Windows.Forms.CheckBox()
        Me.CheckBox8 = New System.Windows.Forms.CheckBox()
        Me.CheckBox9 = New System.Windows.Forms.CheckBox()
        Me.CheckBox10 = New System.Windows.Forms.CheckBox()
        Me.CheckBox11 = New System.Windows.Forms.CheckBox()
        Me.CheckBox12 = New System.Windows.Forms.CheckBox()
        Me.CheckBox13 = New System.Windows.Forms.CheckBox()
        Me.CheckBox14 = New System.Windows.Forms.CheckBox()
        Me.CheckBox15 = New System.Windows.Forms.CheckBox()
        Me.CheckBox16 = New System.Windows.Forms.CheckBox()
        Me.CheckBox17 = New System.Windows.Forms.CheckBox()
        Me.CheckBox18 = New System.Windows.Forms.CheckBox()
        Me.CheckBox19 = New System.Windows.Forms.CheckBox()
        Me.CheckBox20 = New System.Windows.Forms.CheckBox()
        Me.CheckBox21 = New System.Windows.Forms.CheckBox()
        Me.CheckBox22 = New System.Windows.Forms.CheckBox()
        Me.CheckBox23 = New System.Windows.Forms.CheckBox()
        Me.CheckBox24 = New System.Windows.Forms.CheckBox()
        Me.CheckBox25 = New System.Windows.Forms.CheckBox()
        Me.CheckBox26 = New System.Windows.Forms.CheckBox()
        Me.CheckBox27 = New System.Windows.Forms.CheckBox()
        Me.CheckBox28 = New System.Windows.Forms.CheckBox()
        Me.CheckBox29 = New System.Windows.Forms.CheckBox()
        Me.CheckBox30 = New System.Windows.Forms.CheckBox()
        Me.CheckBox31 = New System.Windows.Forms.CheckBox()
        Me.CheckBox32 = New System.Windows.Forms.CheckBox()
        Me.CheckBox33 = New System.Windows.Forms.CheckBox()
        Me.CheckBox34 = New System.Windows.Forms.CheckBox()
        Me.CheckBox35 = New System.Windows.Forms.CheckBox()
        Me.CheckBox36 = New System.Windows.Forms.CheckBox()
        Me.CheckBox37 = New System.Windows.Forms.CheckBox()
        Me.CheckBox38 = New System.Windows.Forms.CheckBox()
        Me.CheckBox39 = New System.Windows.Forms.CheckBox()
        Me.CheckBox40 = New System.Windows.Forms.CheckBox()
        Me.CheckBox41 = New System.Windows.Forms.CheckBox()
        Me.CheckBox42 = New System.Windows.Forms.CheckBox()
        Me.CheckBox43 = New System.Windows.Forms.CheckBox()
        Me.CheckBox44 = New System.Windows.Forms.CheckBox()
        Me.CheckBox45 = New System.Windows.Forms.CheckBox()
        Me.CheckBox46 = New System.Windows.Forms.CheckBox()
        Me.CheckBox47 = New System.Windows.Forms.CheckBox()
        Me.CheckBox48 = New System.Windows.Forms.CheckBox()
        Me.CheckBox49 = New System.Windows.Forms.CheckBox()
        Me.CheckBox50 = New System.Windows.Forms.CheckBox()
        Me.CheckBox51 = New System.Windows.Forms.CheckBox()
        Me.CheckBox52 = New System.Windows.Forms.CheckBox()
        Me.CheckBox53 = New System.Windows.Forms.CheckBox()
        Me.CheckBox54 = New System.Windows.Forms.CheckBox()
        Me.CheckBox55 = New System.Windows.Forms.CheckBox()
        Me.CheckBox56 = New System.Windows.Forms.CheckBox()
        Me.CheckBox57 = New System.Windows.Forms.CheckBox()
        Me.CheckBox58 = New System.Windows.Forms.CheckBox()
        Me.CheckBox59 = New System.Windows.Forms.CheckBox()
        Me.CheckBox60 = New System.Windows.Forms.CheckBox()
        Me.CheckBox61 = New System.Windows.Forms.CheckBox()
        Me.CheckBox62 = New System.Windows.Forms.CheckBox()
        Me.CheckBox63 = New System.Windows.Forms.CheckBox()
        Me.CheckBox64 = New System.Windows.Forms.CheckBox()
        Me.txtch1 = New System.Windows.Forms.TextBox()
        Me.txtch2 = New System.Windows.Forms.TextBox()
        Me.txtch3 = New System.Windows.Forms.TextBox()
        Me.txtch4 = New System.Windows.Forms.TextBox()
        Me.txtch5 = New System.Windows.Forms.TextBox()
        Me.txtch6 = New System.Windows.Forms.TextBox()
        Me.txtch7 = New System.Windows.Forms.TextBox()
        Me.txtch8 = New System.Windows.Forms.TextBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.ComboBox2 = New System.Windows.Forms.ComboBox()
        Me.ComboBox3 = New System.Windows.Forms.ComboBox()
        Me.ComboBox4 = New System.Windows.Forms.ComboBox()
        Me.ComboBox5 = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.SerialPort1 = New System.IO.Ports.SerialPort(Me.components)
        Me.GroupBox4.SuspendLayout()
        Me.SuspendLayout()
        Me.GroupBox4.Controls.Add(Me.Button4)
        Me.GroupBox4.Controls.Add(Me.ComboBox1)
        Me.GroupBox4.Controls.Add(Me.ComboBox2)
        Me.GroupBox4.Controls.Add(Me.ComboBox3)
        Me.GroupBox4.Controls.Add(Me.ComboBox4)
        Me.GroupBox4.Controls.Add(Me.ComboBox5)
        Me.GroupBox4.Controls.Add(Me.Label2)
        Me.GroupBox4.Controls.Add(Me.Label12)
        Me.GroupBox4.Controls.Add(Me.Label11)
        Me.GroupBox4.Controls.Add(Me.Label10)
        Me.GroupBox4.Controls.Add(Me.Label9)
        Me.GroupBox4.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(373, 161)
        Me.GroupBox4.Text = "Schnittstelle"
        Me.Button4.Location = New System.Drawing.Point(245, 19)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(97, 23)
        Me.Button4.Text = "Port öffnen"
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.Items.AddRange(New Object() {"COM1", "COM2", "COM3", "COM4", "COM5", "COM6"})
        Me.ComboBox1.Location = New System.Drawing.Point(113, 19)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox2.Items.AddRange(New Object() {"110", "300", "1200", "2400", "4800", "9600", "19200", "38400", "57600", "115200", "460800", "921600"})
        Me.ComboBox2.Location = New System.Drawing.Point(113, 46)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox3.Location = New System.Drawing.Point(113, 73)
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox4.Items.AddRange(New Object() {"5", "6", "7", "8"})
        Me.ComboBox4.Location = New System.Drawing.Point(113, 100)
        Me.ComboBox4.Name = "ComboBox4"
        Me.ComboBox4.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox5.Location = New System.Drawing.Point(113, 127)
        Me.ComboBox5.Name = "ComboBox5"
        Me.ComboBox5.Size = New System.Drawing.Size(121, 21)
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(11, 21)
        Me.Label2.Name = "Label2"
        Me.Label2.Text = "COM-Port:"
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(11, 49)
        Me.Label12.Name = "Label12"
        Me.Label12.Text = "Baudrate:"
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(11, 76)
        Me.Label11.Name = "Label11"
        Me.Label11.Text = "Parität:"
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(11, 102)
        Me.Label10.Name = "Label10"
        Me.Label10.Text = "Bytegröße:"
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(11, 129)
        Me.Label9.Name = "Label9"
        Me.Label9.Text = "Stopp-Bits:"
        Me.Checkbox1.Location = New System.Drawing.Point(12, 185)
        Me.Checkbox1.Name = "Checkbox1"
        Me.Checkbox1.Size = New System.Drawing.Size(42, 17)
        Me.Checkbox1.Text = "1"
        Me.CheckBox2.Location = New System.Drawing.Point(57, 185)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(42, 17)
        Me.CheckBox2.Text = "2"
        Me.CheckBox3.Location = New System.Drawing.Point(102, 185)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(42, 17)
        Me.CheckBox3.Text = "3"
        Me.CheckBox4.Location = New System.Drawing.Point(147, 185)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Size = New System.Drawing.Size(42, 17)
        Me.CheckBox4.Text = "4"
        Me.CheckBox5.Location = New System.Drawing.Point(192, 185)
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.Size = New System.Drawing.Size(42, 17)
        Me.CheckBox5.Text = "5"
        Me.CheckBox6.Location = New System.Drawing.Point(237, 185)
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.Size = New System.Drawing.Size(42, 17)
        Me.CheckBox6.Text = "6"
        Me.CheckBox7.Location = New System.Drawing.Point(282, 185)
        Me.CheckBox7.Name = "CheckBox7"
        Me.CheckBox7.Size = New System.Drawing.Size(42, 17)
        Me.CheckBox7.Text = "7"
        Me.CheckBox8.Location = New System.Drawing.Point(327, 185)
        Me.CheckBox8.Name = "CheckBox8"
        Me.CheckBox8.Size = New System.Drawing.Size(42, 17)
        Me.CheckBox8.Text = "8"
        Me.CheckBox9.Location = New System.Drawing.Point(12, 213)
        Me.CheckBox9.Name = "CheckBox9"
        Me.CheckBox9.Size = New System.Drawing.Size(42, 17)
        Me.CheckBox9.Text = "9"
        Me.CheckBox10.Location = New System.Drawing.Point(57, 213)
        Me.CheckBox10.Name = "CheckBox10"
        Me.CheckBox10.Size = New System.Drawing.Size(42, 17)
        Me.CheckBox10.Text = "10"
        Me.CheckBox11.Location = New System.Drawing.Point(102, 213)
        Me.CheckBox11.Name = "CheckBox11"
        Me.CheckBox11.Size = New System.Drawing.Size(42, 17)
        Me.CheckBox11.Text = "11"
        Me.CheckBox12.Location = New System.Drawing.Point(147, 213)
        Me.CheckBox12.Name = "CheckBox12"
        Me.CheckBox12.Size = New System.Drawing.Size(42, 17)
        Me.CheckBox12.Text = "12"
        Me.CheckBox13.Location = New System.Drawing.Point(192, 213)
        Me.CheckBox13.Name = "CheckBox13"
        Me.CheckBox13.Size = New System.Drawing.Size(42, 17)
        Me.CheckBox13.Text = "13"
        Me.CheckBox14.Location = New System.Drawing.Point(237, 213)
        Me.CheckBox14.Name = "CheckBox14"
        Me.CheckBox14.Size = New System.Drawing.Size(42, 17)
        Me.CheckBox14.Text = "14"
        Me.CheckBox15.Location = New System.Drawing.Point(282, 213)
        Me.CheckBox15.Name = "CheckBox15"
        Me.CheckBox15.Size = New System.Drawing.Size(42, 17)
        Me.CheckBox15.Text = "15"
        Me.CheckBox16.Location = New System.Drawing.Point(327, 213)
        Me.CheckBox16.Name = "CheckBox16"
        Me.CheckBox16.Size = New System.Drawing.Size(42, 17)
        Me.CheckBox16.Text = "16"
        Me.CheckBox17.Location = New System.Drawing.Point(12, 241)
        Me.CheckBox17.Name = "CheckBox17"
        Me.CheckBox17.Size = New System.Drawing.Size(42, 17)
        Me.CheckBox17.Text = "17"
        Me.CheckBox18.Location = New System.Drawing.Point(57, 241)
        Me.CheckBox18.Name = "CheckBox18"
        Me.CheckBox18.Size = New System.Drawing.Size(42, 17)
        Me.CheckBox18.Text = "18"
        Me.CheckBox19.Location = New System.Drawing.Point(102, 241)
        Me.CheckBox19.Name = "CheckBox19"
        Me.CheckBox19.Size = New System.Drawing.Size(42, 17)
        Me.CheckBox19.Text = "19"
        Me.CheckBox20.Location = New System.Drawing.Point(147, 241)
        Me.CheckBox20.Name = "CheckBox20"
        Me.CheckBox20.Size = New System.Drawing.Size(42, 17)
        Me.CheckBox20.Text = "20"
        Me.CheckBox21.Location = New System.Drawing.Point(192, 241)
        Me.CheckBox21.Name = "CheckBox21"
        Me.CheckBox21.Size = New System.Drawing.Size(42, 17)
        Me.CheckBox21.Text = "21"
        Me.CheckBox22.Location = New System.Drawing.Point(237, 241)
        Me.CheckBox22.Name = "CheckBox22"
        Me.CheckBox22.Size = New System.Drawing.Size(42, 17)
        Me.CheckBox22.Text = "22"
        Me.CheckBox23.Location = New System.Drawing.Point(282, 241)
        Me.CheckBox23.Name = "CheckBox23"
        Me.CheckBox23.Size = New System.Drawing.Size(42, 17)
        Me.CheckBox23.Text = "23"
        Me.CheckBox24.Location = New System.Drawing.Point(327, 241)
        Me.CheckBox24.Name = "CheckBox24"
        Me.CheckBox24.Size = New System.Drawing.Size(42, 17)
        Me.CheckBox24.Text = "24"
        Me.CheckBox25.Location = New System.Drawing.Point(12, 269)
        Me.CheckBox25.Name = "CheckBox25"
        Me.CheckBox25.Size = New System.Drawing.Size(42, 17)
        Me.CheckBox25.Text = "25"
        Me.CheckBox26.Location = New System.Drawing.Point(57, 269)
        Me.CheckBox26.Name = "CheckBox26"
        Me.CheckBox26.Size = New System.Drawing.Size(42, 17)
        Me.CheckBox26.Text = "26"
        Me.CheckBox27.Location = New System.Drawing.Point(102, 269)
        Me.CheckBox27.Name = "CheckBox27"
        Me.CheckBox27.Size = New System.Drawing.Size(42, 17)
        Me.CheckBox27.Text = "27"
        Me.CheckBox28.Location = New System.Drawing.Point(147, 269)
        Me.CheckBox28.Name = "CheckBox28"
        Me.CheckBox28.Size = New System.Drawing.Size(42, 17)
        Me.CheckBox28.Text = "28"
        Me.CheckBox29.Location = New System.Drawing.Point(192, 269)
        Me.CheckBox29.Name = "CheckBox29"
        Me.CheckBox29.Size = New System.Drawing.Size(42, 17)
        Me.CheckBox29.Text = "29"
        Me.CheckBox30.Location = New System.Drawing.Point(237, 269)
        Me.CheckBox30.Name = "CheckBox30"
        Me.CheckBox30.Size = New System.Drawing.Size(42, 17)
        Me.CheckBox30.Text = "30"
        Me.CheckBox31.Location = New System.Drawing.Point(282, 269)
        Me.CheckBox31.Name = "CheckBox31"
        Me.CheckBox31.Size = New System.Drawing.Size(42, 17)
        Me.CheckBox31.Text = "31"
        Me.CheckBox32.Location = New System.Drawing.Point(327, 269)
        Me.CheckBox32.Name = "CheckBox32"
        Me.CheckBox32.Size = New System.Drawing.Size(42, 17)
        Me.CheckBox32.Text = "32"
        Me.CheckBox33.Location = New System.Drawing.Point(12, 297)
        Me.CheckBox33.Name = "CheckBox33"
        Me.CheckBox33.Size = New System.Drawing.Size(42, 17)
        Me.CheckBox33.Text = "33"
        Me.CheckBox34.Location = New System.Drawing.Point(57, 297)
        Me.CheckBox34.Name = "CheckBox34"
        Me.CheckBox34.Size = New System.Drawing.Size(42, 17)
        Me.CheckBox34.Text = "34"
        Me.CheckBox35.Location = New System.Drawing.Point(102, 297)
        Me.CheckBox35.Name = "CheckBox35"
        Me.CheckBox35.Size = New System.Drawing.Size(42, 17)
        Me.CheckBox35.Text = "35"
        Me.CheckBox36.Location = New System.Drawing.Point(147, 297)
        Me.CheckBox36.Name = "CheckBox36"
        Me.CheckBox36.Size = New System.Drawing.Size(42, 17)
        Me.CheckBox36.Text = "36"
        Me.CheckBox37.Location = New System.Drawing.Point(192, 297)
        Me.CheckBox37.Name = "CheckBox37"
        Me.CheckBox37.Size = New System.Drawing.Size(42, 17)
        Me.CheckBox37.Text = "37"
        Me.CheckBox38.Location = New System.Drawing.Point(237, 297)
        Me.CheckBox38.Name = "CheckBox38"
        Me.CheckBox38.Size = New System.Drawing.Size(42, 17)
        Me.CheckBox38.Text = "38"
        Me.CheckBox39.Location = New System.Drawing.Point(282, 297)
        Me.CheckBox39.Name = "CheckBox39"
        Me.CheckBox39.Size = New System.Drawing.Size(42, 17)
        Me.CheckBox39.Text = "39"
        Me.CheckBox40.Location = New System.Drawing.Point(327, 297)
        Me.CheckBox40.Name = "CheckBox40"
        Me.CheckBox40.Size = New System.Drawing.Size(42, 17)
        Me.CheckBox40.Text = "40"
        Me.CheckBox41.Location = New System.Drawing.Point(12, 325)
        Me.CheckBox41.Name = "CheckBox41"
        Me.CheckBox41.Size = New System.Drawing.Size(42, 17)
        Me.CheckBox41.Text = "41"
        Me.CheckBox42.Location = New System.Drawing.Point(57, 325)
        Me.CheckBox42.Name = "CheckBox42"
        Me.CheckBox42.Size = New System.Drawing.Size(42, 17)
        Me.CheckBox42.Text = "42"
        Me.CheckBox43.Location = New System.Drawing.Point(102, 325)
        Me.CheckBox43.Name = "CheckBox43"
        Me.CheckBox43.Size = New System.Drawing.Size(42, 17)
        Me.CheckBox43.Text = "43"
        Me.CheckBox44.Location = New System.Drawing.Point(147, 325)
        Me.CheckBox44.Name = "CheckBox44"
        Me.CheckBox44.Size = New System.Drawing.Size(42, 17)
        Me.CheckBox44.Text = "44"
        Me.CheckBox45.Location = New System.Drawing.Point(192, 325)
        Me.CheckBox45.Name = "CheckBox45"
        Me.CheckBox45.Size = New System.Drawing.Size(42, 17)
        Me.CheckBox45.Text = "45"
        Me.CheckBox46.Location = New System.Drawing.Point(237, 325)
        Me.CheckBox46.Name = "CheckBox46"
        Me.CheckBox46.Size = New System.Drawing.Size(42, 17)
        Me.CheckBox46.Text = "46"
        Me.CheckBox47.Location = New System.Drawing.Point(282, 325)
        Me.CheckBox47.Name = "CheckBox47"
        Me.CheckBox47.Size = New System.Drawing.Size(42, 17)
        Me.CheckBox47.Text = "47"
        Me.CheckBox48.Location = New System.Drawing.Point(327, 325)
        Me.CheckBox48.Name = "CheckBox48"
        Me.CheckBox48.Size = New System.Drawing.Size(42, 17)
        Me.CheckBox48.Text = "48"
        Me.CheckBox49.Location = New System.Drawing.Point(12, 353)
        Me.CheckBox49.Name = "CheckBox49"
        Me.CheckBox49.Size = New System.Drawing.Size(42, 17)
        Me.CheckBox49.Text = "49"
        Me.CheckBox50.Location = New System.Drawing.Point(57, 353)
        Me.CheckBox50.Name = "CheckBox50"
        Me.CheckBox50.Size = New System.Drawing.Size(42, 17)
        Me.CheckBox50.Text = "50"
        Me.CheckBox51.Location = New System.Drawing.Point(102, 353)
        Me.CheckBox51.Name = "CheckBox51"
        Me.CheckBox51.Size = New System.Drawing.Size(42, 17)
        Me.CheckBox51.Text = "51"
        Me.CheckBox52.Location = New System.Drawing.Point(147, 353)
        Me.CheckBox52.Name = "CheckBox52"
        Me.CheckBox52.Size = New System.Drawing.Size(42, 17)
        Me.CheckBox52.Text = "52"
        Me.CheckBox53.Location = New System.Drawing.Point(192, 353)
        Me.CheckBox53.Name = "CheckBox53"
        Me.CheckBox53.Size = New System.Drawing.Size(42, 17)
        Me.CheckBox53.Text = "53"
        Me.CheckBox54.Location = New System.Drawing.Point(237, 353)
        Me.CheckBox54.Name = "CheckBox54"
        Me.CheckBox54.Size = New System.Drawing.Size(42, 17)
        Me.CheckBox54.Text = "54"
        Me.CheckBox55.Location = New System.Drawing.Point(282, 353)
        Me.CheckBox55.Name = "CheckBox55"
        Me.CheckBox55.Size = New System.Drawing.Size(42, 17)
        Me.CheckBox55.Text = "55"
        Me.CheckBox56.Location = New System.Drawing.Point(327, 353)
        Me.CheckBox56.Name = "CheckBox56"
        Me.CheckBox56.Size = New System.Drawing.Size(42, 17)
        Me.CheckBox56.Text = "56"
        Me.CheckBox57.Location = New System.Drawing.Point(12, 381)
        Me.CheckBox57.Name = "CheckBox57"
        Me.CheckBox57.Size = New System.Drawing.Size(42, 17)
        Me.CheckBox57.Text = "57"
        Me.CheckBox58.Location = New System.Drawing.Point(57, 381)
        Me.CheckBox58.Name = "CheckBox58"
        Me.CheckBox58.Size = New System.Drawing.Size(42, 17)
        Me.CheckBox58.Text = "58"
        Me.CheckBox59.Location = New System.Drawing.Point(102, 381)
        Me.CheckBox59.Name = "CheckBox59"
        Me.CheckBox59.Size = New System.Drawing.Size(42, 17)
        Me.CheckBox59.Text = "59"
        Me.CheckBox60.Location = New System.Drawing.Point(147, 381)
        Me.CheckBox60.Name = "CheckBox60"
        Me.CheckBox60.Size = New System.Drawing.Size(42, 17)
        Me.CheckBox60.Text = "60"
        Me.CheckBox61.Location = New System.Drawing.Point(192, 381)
        Me.CheckBox61.Name = "CheckBox61"
        Me.CheckBox61.Size = New System.Drawing.Size(42, 17)
        Me.CheckBox61.Text = "61"
        Me.CheckBox62.Location = New System.Drawing.Point(237, 381)
        Me.CheckBox62.Name = "CheckBox62"
        Me.CheckBox62.Size = New System.Drawing.Size(42, 17)
        Me.CheckBox62.Text = "62"
        Me.CheckBox63.Location = New System.Drawing.Point(282, 381)
        Me.CheckBox63.Name = "CheckBox63"
        Me.CheckBox63.Size = New System.Drawing.Size(42, 17)
        Me.CheckBox63.Text = "63"
        Me.CheckBox64.Location = New System.Drawing.Point(327, 381)
        Me.CheckBox64.Name = "CheckBox64"
        Me.CheckBox64.Size = New System.Drawing.Size(42, 17)
        Me.CheckBox64.Text = "64"
        Me.txtch1.Location = New System.Drawing.Point(372, 183)
        Me.txtch1.Name = "txtch1"
        Me.txtch1.ReadOnly = True
        Me.txtch1.Size = New System.Drawing.Size(40, 20)
        Me.txtch2.Location = New System.Drawing.Point(372, 211)
        Me.txtch2.Name = "txtch2"
        Me.txtch2.ReadOnly = True
        Me.txtch2.Size = New System.Drawing.Size(40, 20)
        Me.txtch3.Location = New System.Drawing.Point(372, 239)
        Me.txtch3.Name = "txtch3"
        Me.txtch3.ReadOnly = True
        Me.txtch3.Size = New System.Drawing.Size(40, 20)
        Me.txtch4.Location = New System.Drawing.Point(372, 267)
        Me.txtch4.Name = "txtch4"
        Me.txtch4.ReadOnly = True
        Me.txtch4.Size = New System.Drawing.Size(40, 20)
        Me.txtch5.Location = New System.Drawing.Point(372, 295)
        Me.txtch5.Name = "txtch5"
        Me.txtch5.ReadOnly = True
        Me.txtch5.Size = New System.Drawing.Size(40, 20)
        Me.txtch6.Location = New System.Drawing.Point(372, 323)
        Me.txtch6.Name = "txtch6"
        Me.txtch6.ReadOnly = True
        Me.txtch6.Size = New System.Drawing.Size(40, 20)
        Me.txtch7.Location = New System.Drawing.Point(372, 351)
        Me.txtch7.Name = "txtch7"
        Me.txtch7.ReadOnly = True
        Me.txtch7.Size = New System.Drawing.Size(40, 20)
        Me.txtch8.Location = New System.Drawing.Point(372, 379)
        Me.txtch8.Name = "txtch8"
        Me.txtch8.ReadOnly = True
        Me.txtch8.Size = New System.Drawing.Size(40, 20)
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(424, 411)
        Me.Controls.Add(Me.txtch8)
        Me.Controls.Add(Me.txtch7)
        Me.Controls.Add(Me.txtch6)
        Me.Controls.Add(Me.txtch5)
        Me.Controls.Add(Me.txtch4)
        Me.Controls.Add(Me.txtch3)
        Me.Controls.Add(Me.txtch2)
        Me.Controls.Add(Me.txtch1)
        Me.Controls.Add(Me.CheckBox64)
        Me.Controls.Add(Me.CheckBox63)
        Me.Controls.Add(Me.CheckBox62)
        Me.Controls.Add(Me.CheckBox61)
        Me.Controls.Add(Me.CheckBox60)
        Me.Controls.Add(Me.CheckBox59)
        Me.Controls.Add(Me.CheckBox58)
        Me.Controls.Add(Me.CheckBox57)
        Me.Controls.Add(Me.CheckBox56)
        Me.Controls.Add(Me.CheckBox55)
        Me.Controls.Add(Me.CheckBox54)
        Me.Controls.Add(Me.CheckBox53)
        Me.Controls.Add(Me.CheckBox52)
        Me.Controls.Add(Me.CheckBox51)
        Me.Controls.Add(Me.CheckBox50)
        Me.Controls.Add(Me.CheckBox49)
        Me.Controls.Add(Me.CheckBox48)
        Me.Controls.Add(Me.CheckBox47)
        Me.Controls.Add(Me.CheckBox46)
        Me.Controls.Add(Me.CheckBox45)
        Me.Controls.Add(Me.CheckBox44)
        Me.Controls.Add(Me.CheckBox43)
        Me.Controls.Add(Me.CheckBox42)
        Me.Controls.Add(Me.CheckBox41)
        Me.Controls.Add(Me.CheckBox40)
        Me.Controls.Add(Me.CheckBox39)
        Me.Controls.Add(Me.CheckBox38)
        Me.Controls.Add(Me.CheckBox37)
        Me.Controls.Add(Me.CheckBox36)
        Me.Controls.Add(Me.CheckBox35)
        Me.Controls.Add(Me.CheckBox34)
        Me.Controls.Add(Me.CheckBox33)
        Me.Controls.Add(Me.CheckBox32)
        Me.Controls.Add(Me.CheckBox31)
        Me.Controls.Add(Me.CheckBox30)
        Me.Controls.Add(Me.CheckBox29)
        Me.Controls.Add(Me.CheckBox28)
        Me.Controls.Add(Me.CheckBox27)
        Me.Controls.Add(Me.CheckBox26)
        Me.Controls.Add(Me.CheckBox25)
        Me.Controls.Add(Me.CheckBox24)
        Me.Controls.Add(Me.CheckBox23)
        Me.Controls.Add(Me.CheckBox22)
        Me.Controls.Add(Me.CheckBox21)
        Me.Controls.Add(Me.CheckBox20)
        Me.Controls.Add(Me.CheckBox19)
        Me.Controls.Add(Me.CheckBox18)
        Me.Controls.Add(Me.CheckBox17)
        Me.Controls.Add(Me.CheckBox16)
        Me.Controls.Add(Me.CheckBox15)
        Me.Controls.Add(Me.CheckBox14)
        Me.Controls.Add(Me.CheckBox13)
        Me.Controls.Add(Me.CheckBox12)
        Me.Controls.Add(Me.CheckBox11)
        Me.Controls.Add(Me.CheckBox10)
        Me.Controls.Add(Me.CheckBox9)
        Me.Controls.Add(Me.CheckBox8)
        Me.Controls.Add(Me.CheckBox7)
        Me.Controls.Add(Me.CheckBox6)
        Me.Controls.Add(Me.CheckBox5)
        Me.Controls.Add(Me.CheckBox4)
        Me.Controls.Add(Me.CheckBox3)
        Me.Controls.Add(Me.CheckBox2)
        Me.Controls.Add(Me.Checkbox1)
        Me.Controls.Add(Me.GroupBox4)
        Me.MaximizeBox = False
        Me.Name = "frmMain_SER_REL_64"
        Me.Text = "frmMain_SER_REL_64"
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox3 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox4 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox5 As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents SerialPort1 As System.IO.Ports.SerialPort
    Friend WithEvents Checkbox1 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox3 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox4 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox5 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox6 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox7 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox8 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox9 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox10 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox11 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox12 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox13 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox14 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox15 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox16 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox17 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox18 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox19 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox20 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox21 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox22 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox23 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox24 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox25 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox26 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox27 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox28 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox29 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox30 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox31 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox32 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox33 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox34 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox35 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox36 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox37 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox38 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox39 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox40 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox41 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox42 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox43 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox44 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox45 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox46 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox47 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox48 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox49 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox50 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox51 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox52 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox53 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox54 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox55 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox56 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox57 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox58 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox59 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox60 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox61 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox62 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox63 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox64 As System.Windows.Forms.CheckBox
    Friend WithEvents txtch1 As System.Windows.Forms.TextBox
    Friend WithEvents txtch2 As System.Windows.Forms.TextBox
    Friend WithEvents txtch3 As System.Windows.Forms.TextBox
    Friend WithEvents txtch4 As System.Windows.Forms.TextBox
    Friend WithEvents txtch5 As System.Windows.Forms.TextBox
    Friend WithEvents txtch6 As System.Windows.Forms.TextBox
    Friend WithEvents txtch7 As System.Windows.Forms.TextBox
    Friend WithEvents txtch8 As System.Windows.Forms.TextBox
End Class
