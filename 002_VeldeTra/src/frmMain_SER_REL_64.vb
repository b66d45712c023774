Public Class frmMain_SER_REL_64

    Private Sub frmMain_SER_REL_64_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ComboBox3.DataSource = [Enum].GetNames(GetType(Parity))
        ComboBox5.DataSource = [Enum].GetNames(GetType(StopBits))
        ComboBox1.Text = My.Settings.setcomport
        ComboBox2.Text = CStr(My.Settings.setbautrate)
        ComboBox3.Text = [Enum].GetName(GetType(Parity), My.Settings.setparity)
        ComboBox4.Text = CStr(My.Settings.setdatabits)
        ComboBox5.Text = [Enum].GetName(GetType(StopBits), My.Settings.setstopbits)
        ' The list is refilled from the ports present now; the saved port stays chosen only if it
        ' is still among them.
        ComboBox1.Items.Clear()
        For Each port As String In SerialPort.GetPortNames()
            ComboBox1.Items.Add(port)
        Next
        If ComboBox1.Items.Contains(My.Settings.setcomport) Then
            ComboBox1.Text = My.Settings.setcomport
        ElseIf ComboBox1.Items.Count > 0 Then
            ComboBox1.SelectedIndex = 0
        End If
        SerialPort1.Encoding = Encoding.GetEncoding("Windows-1252")
        ' ControlArray reads this default instance, so its banks are taken only once the form exists.
        For Each bank As CheckBox() In Banks()
            For Each box As CheckBox In bank
                AddHandler box.CheckedChanged, AddressOf Relais_CheckedChanged
            Next
        Next
    End Sub

    Private Function Banks() As CheckBox()()
        Return New CheckBox()() {myCheckBoxen1, myCheckBoxen2, myCheckBoxen3, myCheckBoxen4, _
                                 myCheckBoxen5, myCheckBoxen6, myCheckBoxen7, myCheckBoxen8}
    End Function

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Try
            If SerialPort1.IsOpen Then
                SerialPort1.Close()
                Button4.Text = "Port öffnen"
                Return
            End If
            ' The fields are stored in My.Settings, which MyApplication saves on exit.
            My.Settings.setcomport = ComboBox1.Text
            My.Settings.setbautrate = CInt(ComboBox2.Text)
            My.Settings.setparity = CType([Enum].Parse(GetType(Parity), ComboBox3.Text), Parity)
            My.Settings.setdatabits = CInt(ComboBox4.Text)
            My.Settings.setstopbits = CType([Enum].Parse(GetType(StopBits), ComboBox5.Text), StopBits)
            SerialPort1.PortName = My.Settings.setcomport
            SerialPort1.BaudRate = My.Settings.setbautrate
            SerialPort1.Parity = My.Settings.setparity
            SerialPort1.DataBits = My.Settings.setdatabits
            SerialPort1.StopBits = My.Settings.setstopbits
            SerialPort1.Open()
            Button4.Text = "Port schließen"
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly)
        End Try
    End Sub

    ' Relay n is bit (n - 1) Mod 8 of bank (n - 1) \ 8 + 1. The command is "1|", then the eight
    ' bank values, each followed by "|", then CR.
    Private Sub Relais_CheckedChanged(sender As Object, e As EventArgs)
        Dim relays As CheckBox()() = Banks()
        Dim command As String = "1|"
        For bank As Integer = 0 To 7
            Dim value As Integer = 0
            For i As Integer = 0 To 7
                If relays(bank)(i).Checked Then value += 1 << i
            Next
            myChannel(bank).Text = CStr(value)
            command &= CStr(value) & "|"
        Next
        If SerialPort1.IsOpen Then
            SerialPort1.Write(command & vbCr)
        Else
            MsgBox("Port geschlossen", MsgBoxStyle.OkOnly)
        End If
    End Sub

End Class
