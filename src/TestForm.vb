' Drives a test window for a bank of 64 relays reached through a HidLib DeviceServer. Load
' configures the server with its callbacks, and Button1 and Button2 start and stop it.
' Device-change callbacks rebuild the address list in ComboBox1 and flag any address reported more
' than once. Read callbacks copy the selected device's eight status bytes into the SendeByte
' fields and the checkboxes. Checkbox clicks and the all-on and all-off buttons change bits in
' those same fields and send all eight bytes to the address shown in ComboBox1, so the fields are
' the state that reading and writing share.
Imports HidLib


Public Class TestForm
    ''' <summary>
    ''' The instance created here is replaced in TestForm_Load, and every later call uses the
    ''' configured one from Load.
    ''' </summary>
    Dim MideRix As DeviceServer = New DeviceServer
    ''' <summary>
    ''' Output state for 64 relays, one bit per relay: SendeByte1 covers relays 1 to 8, and so on up
    ''' to SendeByte8 for relays 57 to 64. Read data overwrites them, clicks change single bits, and
    ''' SchaltZustandSenden sends all eight together.
    ''' </summary>
    Dim SendeByte1, SendeByte2, SendeByte3, SendeByte4, SendeByte5, SendeByte6, SendeByte7, SendeByte8 As Byte

    Private Sub TestForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        warningLabel.Text = ""
        ' Callbacks are wired here, but nothing arrives until Button1 starts the server; with
        ' continuous reading set, read results are handed to ReadCallback at the interval of 10.
        Me.MideRix = New DeviceServer With {
            .DeviceConnectedCallback = AddressOf DeviceConnectedCallback,
            .DeviceDisconnectedCallback = AddressOf DeviceDisconnectedCallback,
            .DevicesChangedCallback = AddressOf DevicesChangedCallback,
            .ReadAllDevicesContinuously = True,
            .ReadAllDevicesInterval = 10,
            .ReadCallback = AddressOf ReadCallback
            }
    End Sub

    ' Wird immer aufgerufen, wenn ein device mit dem Rechner verbunden wird 
    ' ======================================================================
    Private Function DeviceConnectedCallback(device As Device) As Task
        Debug.WriteLine("****Device Connected: " & device.Adresse)
        ' Returns an already completed task, which meets the server's Task-returning callback
        ' signature while the work itself stays synchronous.
        Return Task.FromResult(0)
    End Function

    ' Wird immer aufgerufen, wenn ein device vom Rechner getrennt wird 
    ' =================================================================
    Private Function DeviceDisconnectedCallback(device As Device) As Task
        Debug.WriteLine("****Device Disconnected: " & device.Adresse)
        Return Task.FromResult(0)
    End Function

    ' Wird beim start des soft ausgeführt sofern devices angeschlossen sind 
    ' und nach der Funktion "DeviceConnectedCallback" immer dann aufgerufen wenn 
    ' 1 oder mehrere devices an oder von dem PC ab geSteckt werden. 
    ' ==========================================================================
    Private Function DevicesChangedCallback(
                                      ByVal connectedDevices As List(Of Device),
                                      ByVal disconnectedDevices As List(Of Device),
                                      ByVal currentConnectedDevices As List(Of Device)
                                    ) As Task

        Debug.WriteLine("****Devices Changed: ")
        ' Example: devices at addresses 1, 2 and 2 give addresses {1, 2, 2} and
        ' duplicateDeviceAdresses {"2"}, and the list then shows 2 twice.
        Dim addresses = currentConnectedDevices.Select(Function(d) d.Adresse).ToArray
        Dim duplicateDeviceAdresses = addresses.GroupBy(Function(s) s).Where(Function(g) g.Count > 1).Select(Function(g) g.Key.ToString()).ToList()
        ' Invoke runs the block on the form's thread and waits for it to finish, so the controls
        ' can be changed even when the server calls from another thread.
        Me.Invoke(Sub()

                      ' get selected Value of Combobox
                      ' ================================
                      Dim adress_System As Integer = -1
                      ' The selection is saved before Items.Clear because clearing drops it; the
                      ' items are strings, so Convert turns the chosen text back into the address.
                      If ComboBox1.SelectedIndex > -1 Then adress_System = Convert.ToInt32(ComboBox1.SelectedItem)
                      ComboBox1.Text = ""


                      ComboBox1.Items.Clear()
                      For Each eachAddress As Integer In addresses
                          Me.ComboBox1.Items.Add(eachAddress.ToString)
                      Next

                      ' select selected Value of Combobox
                      ' ===================================
                      If adress_System > -1 AndAlso currentConnectedDevices.Any(Function(d) d.Adresse = adress_System) Then
                          ComboBox1.SelectedItem = adress_System.ToString

                      End If

                      ' With no device connected, no address is shared, so the warning is cleared.
                      If duplicateDeviceAdresses.Count > 0 Then
                          warningLabel.Text = "Duplicated Addressen: " & String.Join(", ", duplicateDeviceAdresses) & " - Wrinting and Reading is only possible for unique addresses"
                      Else
                          warningLabel.Text = ""
                      End If
                  End Sub)
        Return Task.FromResult(0)
    End Function

    Private Sub _UpdateChechboxes(ByVal readData As ReadData)

        ' Copying the device's state keeps the SendeByte fields current, so a later click changes
        ' one bit of what the device reported instead of resending older values for the other
        ' seven relays in that byte.
        SendeByte1 = readData.RelaisCount1  'Anzaht Relais von 1 bis 8 von den ersten 8 Rel
        SendeByte2 = readData.RelaisCount2  'Anzaht Relais von 9 bis 16 von den ersten 8 Rel
        SendeByte3 = readData.RelaisCount3  'Anzaht Relais von 17 bis 24 von den ersten 8 Rel
        SendeByte4 = readData.RelaisCount4  'Anzaht Relais von 25 bis 32 von den ersten 8 Rel

        SendeByte5 = readData.RelaisCount5  'Anzaht Relais von 33 bis 40
        SendeByte6 = readData.RelaisCount6  'Anzaht Relais von 41 bis 48
        SendeByte7 = readData.RelaisCount7  'Anzaht Relais von 49 bis 56
        SendeByte8 = readData.RelaisCount8  'Anzaht Relais von 57 bis 64

        For i = 0 To 7
            ' Bit i of each received byte sets checkbox i of its group. Example: RelaisCount1 = 5
            ' (binary 00000101) ticks boxes 0 and 2 and clears the other six. Setting Checked in
            ' code raises no Click, so this refresh does not trigger a send.
            ControlArray.myCheckBoxen1(i).Checked = (readData.RelaisCount1 And (1 << i)) > 0
            ControlArray.myCheckBoxen2(i).Checked = (readData.RelaisCount2 And (1 << i)) > 0
            ControlArray.myCheckBoxen3(i).Checked = (readData.RelaisCount3 And (1 << i)) > 0
            ControlArray.myCheckBoxen4(i).Checked = (readData.RelaisCount4 And (1 << i)) > 0

            ControlArray.myCheckBoxen5(i).Checked = (readData.RelaisCount5 And (1 << i)) > 0
            ControlArray.myCheckBoxen6(i).Checked = (readData.RelaisCount6 And (1 << i)) > 0
            ControlArray.myCheckBoxen7(i).Checked = (readData.RelaisCount7 And (1 << i)) > 0
            ControlArray.myCheckBoxen8(i).Checked = (readData.RelaisCount8 And (1 << i)) > 0

        Next


    End Sub

    ' Read alles Daten sofern das angeschlossene device mit der Readfunktion versehen ist!
    ' ====================================================================================

    Private Function ReadCallback(device As Device, readData As ReadData) As Task
        Debug.WriteLine("ReadData from device: " & device.Adresse)
        ' Data from every device is logged, but only the device whose address matches the
        ' ComboBox1 text updates the checkboxes and SendeByte fields; with nothing selected, the
        ' data is dropped.
        Me.Invoke(Sub()
                      Dim selectedIndex = Me.ComboBox1.SelectedIndex
                      Dim selectedValue = Me.ComboBox1.Text

                      If selectedIndex > -1 AndAlso Not String.IsNullOrEmpty(selectedValue) Then
                          Dim selectedAdresseInt = Convert.ToInt32(selectedValue)
                          Debug.WriteLine("selected2: " & selectedAdresseInt)
                          If selectedAdresseInt = device.Adresse Then
                              _UpdateChechboxes(readData)
                          End If
                      End If
                  End Sub)
        Return Task.FromResult(0)
    End Function



    Private Sub ComboBox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox1.SelectedIndexChanged
        If ComboBox1.SelectedIndex > -1 Then
            ' Looks the device up by the chosen address; if the lookup yields Nothing, the name
            ' and serial boxes keep their previous contents.
            Dim selectedDevice = Me.MideRix.GetDevice(Convert.ToInt32(ComboBox1.Text))
            If selectedDevice IsNot Nothing Then
                txtProduktName.Text = selectedDevice.Definition.ProductName
                txtSerialNr.Text = selectedDevice.Definition.SerialNumber
            End If
        End If
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' The returned task is not awaited, so the handler returns at once without waiting for the
        ' server to start.
        MideRix.StartAsync()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        MideRix.StopAsync()
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        ' 255 sets all eight bits of every byte, switching all 64 relays on; the checkboxes only
        ' follow once the selected device's next read arrives.
        SendeByte1 = 255
        SendeByte2 = 255
        SendeByte3 = 255
        SendeByte4 = 255
        SendeByte5 = 255
        SendeByte6 = 255
        SendeByte7 = 255
        SendeByte8 = 255
        SchaltZustandSenden()
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        ' 0 clears every bit, switching all 64 relays off.
        SendeByte1 = 0
        SendeByte2 = 0
        SendeByte3 = 0
        SendeByte4 = 0
        SendeByte5 = 0
        SendeByte6 = 0
        SendeByte7 = 0
        SendeByte8 = 0
        SchaltZustandSenden()
    End Sub

    ''' <summary>
    ''' Handles clicks of the first eight boxes. For a CheckBox, CheckState already holds the new
    ''' state when Click fires, so the test below sees the user's choice.
    ''' </summary>
    Private Sub Checkbox1_Click(sender As Object, e As EventArgs) Handles Checkbox1.Click, CheckBox2.Click, CheckBox3.Click, CheckBox4.Click, CheckBox5.Click, CheckBox6.Click, CheckBox7.Click, CheckBox8.Click
        Dim cb = CType(sender, CheckBox)
        If cb.CheckState = CheckState.Checked Then
            ' Tag holds the relay's bit weight within its group of eight (1, 2, 4 … 128). Setting
            ' or clearing that bit leaves the other relays of SendeByte1 as they are. Example:
            ' relays 1 and 3 on give 1 + 4 = 5, and ticking relay 2 makes it 7.
            SendeByte1 = SendeByte1 Or CByte(cb.Tag)
        Else
            ' Not on a Byte gives the byte's complement, so And clears just the Tag bit. Example:
            ' 7 And Not 2 is 7 And 253, which gives 5.
            SendeByte1 = SendeByte1 And Not CByte(cb.Tag)
        End If
        SchaltZustandSenden()
    End Sub

    ''' <summary>
    ''' Same bit update as Checkbox1_Click, applied to SendeByte2 for relays 9 to 16.
    ''' </summary>
    Private Sub Checkbox9_Click(sender As Object, e As EventArgs) Handles CheckBox9.Click, CheckBox10.Click, CheckBox11.Click, CheckBox12.Click, CheckBox13.Click, CheckBox14.Click, CheckBox15.Click, CheckBox16.Click
        Dim cb = CType(sender, CheckBox)
        If cb.CheckState = CheckState.Checked Then
            SendeByte2 = SendeByte2 Or CByte(cb.Tag)
        Else
            SendeByte2 = SendeByte2 And Not CByte(cb.Tag)
        End If
        SchaltZustandSenden()
    End Sub
    Private Sub Checkbox17_Click(sender As Object, e As EventArgs) Handles CheckBox17.Click, CheckBox18.Click, CheckBox19.Click, CheckBox20.Click, CheckBox21.Click, CheckBox22.Click, CheckBox23.Click, CheckBox24.Click
        Dim cb = CType(sender, CheckBox)
        If cb.CheckState = CheckState.Checked Then
            SendeByte3 = SendeByte3 Or CByte(cb.Tag)
        Else
            SendeByte3 = SendeByte3 And Not CByte(cb.Tag)
        End If
        SchaltZustandSenden()
    End Sub

    Private Sub Checkbox25_Click(sender As Object, e As EventArgs) Handles CheckBox25.Click, CheckBox26.Click, CheckBox27.Click, CheckBox28.Click, CheckBox29.Click, CheckBox30.Click, CheckBox31.Click, CheckBox32.Click
        Dim cb = CType(sender, CheckBox)
        If cb.CheckState = CheckState.Checked Then
            SendeByte4 = SendeByte4 Or CByte(cb.Tag)
        Else
            SendeByte4 = SendeByte4 And Not CByte(cb.Tag)
        End If
        SchaltZustandSenden()
    End Sub

    ''' <summary>
    ''' Some handlers list their boxes in descending order; the order in Handles has no effect,
    ''' because each click reads its bit from the sender's Tag.
    ''' </summary>
    Private Sub CheckBox40_Click(sender As Object, e As EventArgs) Handles CheckBox40.Click, CheckBox39.Click, CheckBox38.Click, CheckBox37.Click, CheckBox36.Click, CheckBox35.Click, CheckBox34.Click, CheckBox33.Click
        Dim cb = CType(sender, CheckBox)
        If cb.CheckState = CheckState.Checked Then
            SendeByte5 = SendeByte5 Or CByte(cb.Tag)
        Else
            SendeByte5 = SendeByte5 And Not CByte(cb.Tag)
        End If
        SchaltZustandSenden()
    End Sub

    Private Sub CheckBox48_Click(sender As Object, e As EventArgs) Handles CheckBox48.Click, CheckBox47.Click, CheckBox46.Click, CheckBox45.Click, CheckBox44.Click, CheckBox43.Click, CheckBox42.Click, CheckBox41.Click
        Dim cb = CType(sender, CheckBox)
        If cb.CheckState = CheckState.Checked Then
            SendeByte6 = SendeByte6 Or CByte(cb.Tag)
        Else
            SendeByte6 = SendeByte6 And Not CByte(cb.Tag)
        End If
        SchaltZustandSenden()
    End Sub

    Private Sub CheckBox50_Click(sender As Object, e As EventArgs) Handles CheckBox49.Click, CheckBox50.Click, CheckBox51.Click, CheckBox52.Click, CheckBox53.Click, CheckBox54.Click, CheckBox55.Click, CheckBox56.Click
        Dim cb = CType(sender, CheckBox)
        If cb.CheckState = CheckState.Checked Then
            SendeByte7 = SendeByte7 Or CByte(cb.Tag)
        Else
            SendeByte7 = SendeByte7 And Not CByte(cb.Tag)
        End If
        SchaltZustandSenden()
    End Sub

    Private Sub CheckBox62_Click(sender As Object, e As EventArgs) Handles CheckBox57.Click, CheckBox58.Click, CheckBox59.Click, CheckBox60.Click, CheckBox61.Click, CheckBox62.Click, CheckBox63.Click, CheckBox64.Click
        Dim cb = CType(sender, CheckBox)
        If cb.CheckState = CheckState.Checked Then
            SendeByte8 = SendeByte8 Or CByte(cb.Tag)
        Else
            SendeByte8 = SendeByte8 And Not CByte(cb.Tag)
        End If
        SchaltZustandSenden()
    End Sub


    Private Sub SchaltZustandSenden()
        Try
            ' CInt on the ComboBox1 text throws when the text is empty or not a number. That, like
            ' any failure inside the send, lands in the Catch and is shown in WriteOutput instead
            ' of propagating. The bytes go out in order SendeByte1 to SendeByte8.
            MideRix.SEND_OUTPUT_STATUS_64(CInt(ComboBox1.Text), SendeByte1, SendeByte2, SendeByte3, SendeByte4, SendeByte5, SendeByte6, SendeByte7, SendeByte8)
            WriteOutput.Text = "Succeeded"

        Catch ex As Exception
            WriteOutput.Text = "error or no device found by adresse/" & ex.Message
        End Try
    End Sub

End Class
