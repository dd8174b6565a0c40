''' <summary>
''' Connects the form over a socat pty pair to the Drive process, which answers each telegram from
''' its parameter memory. The tests check what one refresh shows, what disconnecting resets, and the
''' state after a port that will not open. A write whose reply never comes is provoked by killing
''' Drive and answering only reads from a helper thread. Harness.Connect and AnswerMessages return
''' the texts of any message boxes, so an empty list means no message.
''' </summary>
Public Class ConnectionTests

    <Fact>
    Sub Connect_Reads_The_Type_And_A_Refresh_Fills_The_Type_5_Values()
        Using line As New DriveLine()
            Dim form = Harness.Start()
            Try
                Assert.Empty(Harness.Connect(form, line.Port))
                Assert.True(form.pb_Connected.Visible)
                ' Type_of_FC is read from the drive during connect, before any refresh tick.
                Assert.Equal(5, Harness.Member(form, "Type_of_FC"))
                Harness.Tick(form)
                Assert.Equal("100", form.txt_IW_Position.Text)
                Assert.Equal("SK530/535E (Online)", form.tb_Type_of_FC.Text)
                Assert.Equal("1536", form.tb_Systembus_Status.Text)
                Assert.True(form.PB_Einschaltbereit.Visible)
                Assert.False(form.PB_Einschaltsperre.Visible)
                ' Drive prints this line whenever the pair changes. It builds it from the four
                ' bytes before each telegram's checksum: the control word as two hex bytes, and
                ' the setpoint as a signed 16-bit number, high byte first.
                Assert.Contains("control word 047E setpoint 0", line.Log)
                form.cbt_Serial_Disconnect.PerformClick()
                ' Disconnecting must stop the refresh timer, re-enable Connect and show the
                ' disconnected picture.
                Assert.False(form.tim_RefreshValues.Enabled)
                Assert.True(form.cbt_Serial_Connect.Enabled)
                Assert.True(form.pb_Disconnected.Visible)
            Finally
                form.Close()
            End Try
        End Using
    End Sub

    <Fact>
    Sub A_Refresh_Refills_An_Emptied_Box_And_Keeps_Running_After_A_Failing_Tick()
        Using line As New DriveLine()
            Dim form = Harness.Connected(line)
            Try
                form.tab_Main.SelectedIndex = 1
                ' The emptied box must be refilled by the next tick; emptying a second box on the
                ' same page must not stop the timer at the following tick.
                form.txt_IW_PME_max_Frequenz.Text = ""
                Harness.Tick(form)
                Assert.Equal("50", form.txt_IW_PME_max_Frequenz.Text)
                form.txt_IW_ParA_M_Nennfrequenz.Text = ""
                Harness.Tick(form)
                Assert.True(form.tim_RefreshValues.Enabled)
            Finally
                form.Close()
            End Try
        End Using
    End Sub

    <Fact>
    Sub A_Port_That_Cannot_Be_Opened_Gives_The_Message_And_Leaves_The_Window_Usable()
        Dim form = Harness.Start()
        Try
            ' A path with no pty behind it gives exactly one box naming the port, and the buttons
            ' and timer stay as before connecting.
            Dim messages = Harness.Connect(form, "/dev/ttyS-none")
            Assert.Single(messages)
            Assert.Contains("Could not open Serial-Connection on COM-Port '/dev/ttyS-none'", messages(0))
            Assert.True(form.cbt_Serial_Connect.Enabled)
            Assert.False(form.cbt_Serial_Disconnect.Enabled)
            Assert.False(form.tim_RefreshValues.Enabled)
        Finally
            form.Close()
        End Try
    End Sub

    <Fact>
    Sub A_Write_Whose_Reply_Never_Comes_Closes_The_Port()
        Using line As New DriveLine()
            Dim form = Harness.Connected(line)
            Try
                ' Killing Drive leaves socat's pair open, so the test opens the far end itself
                ' with the settings Drive uses: 38400 baud, even parity, 8 data bits, one stop
                ' bit.
                line.StopDrive()
                ' Reads are still answered, writes are not.
                Dim far As New IO.Ports.SerialPort(line.FarEnd, 38400, IO.Ports.Parity.Even, 8, IO.Ports.StopBits.One)
                far.Open()
                ' A background thread cannot keep the test process alive. Closing far below makes
                ' its blocked ReadByte throw, and the empty Catch ends it.
                Dim responder As New Threading.Thread(Sub() AnswerReadsOnly(far)) With {.IsBackground = True}
                responder.Start()
                ' The factory-setting handler writes a parameter, gets no reply, and must show the
                ' WriteW timeout, close the port and return to the disconnected state.
                Dim messages = Harness.AnswerMessages(Sub() Harness.CallPrivate(form, "Button_Werkseinstellung_programmieren_Click", form, EventArgs.Empty))
                far.Close()
                Assert.Equal("Timeout serial communication (WriteW). Check connection", messages(0))
                Assert.False(form.sp_ComConnection.IsOpen)
                Assert.True(form.cbt_Serial_Connect.Enabled)
                Assert.True(form.pb_Disconnected.Visible)
            Finally
                form.Close()
            End Try
        End Using
    End Sub

    ''' <summary>
    ''' Reads one telegram at a time: the start byte 2, a length byte, then that many bytes into
    ''' indices 2 onward. A length of 14 fills indices 2 to 15, the whole 16-byte buffer.
    ''' </summary>
    Private Shared Sub AnswerReadsOnly(ByVal far As IO.Ports.SerialPort)
        Dim request(15) As Byte
        Try
            Do
                request(0) = far.ReadByte()
                ' Stray bytes before a start byte are dropped one at a time.
                If request(0) <> 2 Then Continue Do
                request(1) = far.ReadByte()
                For i As Integer = 2 To request(1) + 1
                    request(i) = far.ReadByte()
                Next
                ' Only kind 1 in the high nibble of byte 3 is answered: the request is echoed with
                ' a fresh XOR checksum over bytes 0 to 14. Kinds 2 and 3, which Drive stores as
                ' writes, are read and dropped, so the writer waits in vain.
                If request(3) >> 4 = 1 Then
                    request(15) = 0
                    For i As Integer = 0 To 14
                        request(15) = request(15) Xor request(i)
                    Next
                    far.Write(request, 0, 16)
                End If
            Loop
        Catch
        End Try
    End Sub

End Class
