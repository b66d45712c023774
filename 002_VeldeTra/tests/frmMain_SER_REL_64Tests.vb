''' <summary>
''' These tests drive the shared default instance of the relay form against the stub serial device.
''' One-time setup starts the device, points the saved port setting at its link and shows the form.
''' The tests then click Button4 and tick boxes, checking the form's fields, the stored settings and
''' what the device receives. Because every test shares one form and one port, each test first puts
''' the port into the state it needs.
''' </summary>
<TestFixture, Apartment(ApartmentState.STA)>
Public Class frmMain_SER_REL_64Tests
    Private device As Device
    Private form As Global.VeldeTra.frmMain_SER_REL_64
    Private ReadOnly settings As Global.VeldeTra.My.MySettings = Global.VeldeTra.My.MySettings.Default

    ' ControlArray keeps the controls of the first default instance, so all tests share it.
    <OneTimeSetUp>
    Public Sub ShowDefaultInstance()
        device = New Device("/dev/ttyUSB7")
        ' This must be set before Show, because Load picks the saved port from the current port
        ' list.
        settings.setcomport = device.Link
        form = Global.VeldeTra.My.MyProject.Forms.frmMain_SER_REL_64
        form.Show()
    End Sub

    <OneTimeTearDown>
    Public Sub CloseDefaultInstance()
        form.SerialPort1.Close()
        form.Close()
        device.Dispose()
    End Sub

    <Test>
    Public Sub Start_BanksHoldThe64BoxesInOrder()
        Dim banks As CheckBox()() = {myCheckBoxen1, myCheckBoxen2, myCheckBoxen3, myCheckBoxen4, myCheckBoxen5, myCheckBoxen6, myCheckBoxen7, myCheckBoxen8}
        For n As Integer = 1 To 64
            ' For example, relay 12 maps to bank 1, index 3: the fourth box of myCheckBoxen2.
            Dim box As CheckBox = banks((n - 1) \ 8)((n - 1) Mod 8)
            Assert.That(form.Controls.Contains(box) AndAlso box.Text = CStr(n), [Is].True, "relay " & n)
        Next
        Assert.That(myChannel(7), [Is].SameAs(form.txtch8))
        Assert.That(form.ComboBox1.Text, [Is].EqualTo(device.Link))
    End Sub

    <Test>
    Public Sub PortOeffnen_OpensWithFieldsAndStoresThem()
        ' Another test may have left the port open, so one click closes it and the next opens it
        ' with the new field values.
        If form.SerialPort1.IsOpen Then form.Button4.PerformClick()
        form.ComboBox2.Text = "19200"
        form.ComboBox4.Text = "8"
        form.ComboBox5.Text = "Two"
        form.Button4.PerformClick()
        Assert.That(form.SerialPort1.IsOpen AndAlso form.SerialPort1.BaudRate = 19200 AndAlso form.Button4.Text = "Port schließen", [Is].True)
        Assert.That(settings.setbautrate, [Is].EqualTo(19200))
        Assert.That(settings.setstopbits, [Is].EqualTo(StopBits.Two))
        ' Parity is not changed here, so the stored parity is expected to be None.
        Assert.That(settings.setcomport & settings.setdatabits & settings.setparity.ToString(), [Is].EqualTo(device.Link & "8None"))
        form.Button4.PerformClick()
        Assert.That(form.SerialPort1.IsOpen OrElse form.Button4.Text <> "Port öffnen", [Is].False)
    End Sub

    <Test>
    Public Sub Relays_ShowBankValuesAndSendCommand()
        form.ComboBox2.Text = "9600"
        form.ComboBox4.Text = "8"
        form.ComboBox5.Text = "One"
        If Not form.SerialPort1.IsOpen Then form.Button4.PerformClick()
        ' This clears anything received earlier, so only the three commands below are compared.
        device.Take("")
        form.Checkbox1.Checked = True
        form.CheckBox8.Checked = True
        form.CheckBox12.Checked = True
        ' Bank 1 holds relay 1 (bit 0, value 1) and relay 8 (bit 7, value 128), giving 129; relay
        ' 12 is bit 3 of bank 2, giving 8.
        Assert.That(form.txtch1.Text & " " & form.txtch2.Text, [Is].EqualTo("129 8"))
        ' Each box change sends a full command, so three commands arrive, each carrying the state
        ' so far.
        Dim expected As String = "1|1|0|0|0|0|0|0|0|" & vbCr & "1|129|0|0|0|0|0|0|0|" & vbCr & "1|129|8|0|0|0|0|0|0|" & vbCr
        Assert.That(device.Take(expected), [Is].EqualTo(expected))
    End Sub
End Class
