' Runs the serial link between this form and the FC. The connect button opens the port, stops
' jogging, reads and writes a few start-up parameters and then starts tim_RefreshValues; the
' disconnect button stops the timer, closes the port and disables the controls. ReadParameterDW,
' WriteParameterDW and WriteParameterW each build a fixed-length frame with an XOR checksum, write
' it, busy-wait for the reply and resend until the reply echoes the request. Every frame also
' carries the current ControlWord and SetPoint1 bytes, so the jog handlers and the speed scrollbar
' that change them take effect through the next frame sent.
Imports System.Math
Imports System.Console
Imports System.IO.Ports
Imports Microsoft
Imports Microsoft.Win32
Partial Public Class frm_WelletraTool
    Inherits System.Windows.Forms.Form

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub cbt_Serial_Connect_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbt_Serial_Connect.Click
        ' Starts at 0, so if the read below sends nothing (data_transfer_disabeled still True from
        ' before) neither option branch is taken.
        Dim Parameterwert As Double = 0
        Try
            'Serial Port configuration and initialization
            sp_ComConnection.PortName = ComboBox_Com_Port.Text
            ' A non-numeric baud rate throws and ends up in the Catch below.
            sp_ComConnection.BaudRate = ComboBox_BaudRate.Text
            ' Only port name and baud rate come from the window; parity, data bits and stop bits
            ' are fixed at even, 8 and 1.
            sp_ComConnection.Parity = Parity.Even
            sp_ComConnection.DataBits = 8
            sp_ComConnection.StopBits = StopBits.One

            ' Open throws if the port is missing or in use, which jumps to the Catch and leaves
            ' the window in the disconnected state.
            sp_ComConnection.Open()
            ' Clears leftover bytes so the first reply counted by BytesToRead belongs to the first
            ' request.
            sp_ComConnection.DiscardInBuffer()
            sp_ComConnection.DiscardOutBuffer()
            'To  prevent multiple openings of serial connection
            cbt_Serial_Connect.Enabled = False
            cbt_Serial_Disconnect.Enabled = True
            EM_No_Bus_Module_Show_only_one_time = 0
            'PAD is read to get the connected FC and the current PAD is stored in varriable Parameterwert
            'in any case injog mode will be dactivatet whyle something is written to the FC
            If sp_ComConnection.IsOpen Then
                StopToJog() 'propagate status change to the FC
                ' Divisor 1 keeps the raw number, so it can be compared with 2 and 5 below.
                ReadParameterDW(613, 25, 1, Parameterwert)
                If Parameterwert = 2 Then 'the FM_Copy Option is selected
                    cb_FC_205E.Checked = True
                    ' The Integer overload turns 2 into the hex strings "0" and "2", giving value
                    ' bytes 0x00 and 0x02.
                    WriteParameterW(481, 4, 2) 'set controll Profil to FM232
                End If
                If Parameterwert = 5 Then 'the FM_Profibus Option is selected
                    cb_FC_535E.Checked = True
                    ' &H12 becomes "0" and "12", so the value bytes sent are 0x00 then 0x12.
                    WriteParameterW(481, 0, &H12) 'COM parameter 0 Warningword 2 automatically reset on
                    WriteParameterW(481, 4, 2) 'set controll Profil to FM232
                End If
                ' The result is the raw value divided by the divisor, e.g. raw 500000 with divisor
                ' 10000 gives 50.
                ReadParameterDW(613, 23, 10000, WELLETRA_MAX_Frequency) 'the MAX_Frequency of the FC is read to validate requride speed later
                ReadParameterDW(613, 24, 1000, WELLETRA_MAX_Torque) 'value for PME will be ared and stored for later use
                ' A read of zero or less leaves the numeric box as it is; only a positive maximum
                ' clamps it.
                If WELLETRA_MAX_Frequency > 0 Then
                    ' With a maximum of 50 read and a box showing 60, the box is set to 50.
                    If nud_PME_Max_Frequenz.Value > WELLETRA_MAX_Frequency Then
                        nud_PME_Max_Frequenz.Value = WELLETRA_MAX_Frequency
                    End If
                End If
            End If
            ' Cleared only after the start-up reads and writes, so those ran under whatever value
            ' the flag held before.
            data_transfer_disabeled = False
            pb_Connected.Visible = True
            pb_Disconnected.Visible = False
            'starting background communication with interrupt of the FC and display (lifesign)
            tim_RefreshValues.Enabled = True
        Catch ex As Exception
            ' Any exception in the Try lands here, including one thrown by the reads and writes
            ' above, not only a failed Open.
            MsgBox("Could not open Serial-Connection on COM-Port '" & ComboBox_Com_Port.Text & "'." & vbNewLine & "Please check the COM-Port.")
            ' Also runs when Open itself failed; Close on a port that is not open does nothing.
            sp_ComConnection.Close()
            cbt_Serial_Connect.Enabled = True
            cbt_Serial_Disconnect.Enabled = False
            pb_Connected.Visible = False
            pb_Disconnected.Visible = True
            cbt_Werkseinstellung_programmieren.Enabled = False
            cbt_Reset_Encoder.Enabled = False
            pb_Data_Transfer_left_hand.Visible = False
            pb_Data_Transfer_right_hand.Visible = False
        End Try
        ' Runs after both the success and the failure path, so LeseFehler counts only failed reads
        ' since the last connect attempt.
        LeseFehler = 0 'counter is reset to 0

    End Sub
    Private Sub cbt_Serial_Disconnect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbt_Serial_Disconnect.Click
        'falls Serial-Port noch offen ist, wird er geschlossen etc

        ' An error in one step does not stop the others, so the port is closed and the window
        ' shows the disconnected state even then.
        On Error Resume Next
        ' With the port already closed the whole block is skipped and the buttons keep their
        ' current state.
        If sp_ComConnection.IsOpen Then
            ' The timer is stopped before the port closes, so no refresh tick starts a new
            ' transfer on it.
            tim_RefreshValues.Enabled = False
            ' StopToJog runs while the port is still open, before Close.
            StopToJog()

            sp_ComConnection.Close()

            cbt_Serial_Connect.Enabled = True
            cbt_Serial_Disconnect.Enabled = False
            pb_Connected.Visible = False
            pb_Disconnected.Visible = True
            cbt_CustSett_Send.Enabled = False
            cbt_CustSett_Cancel.Enabled = False
            cbt_CustAdvSett_Send.Enabled = False
            cbt_CustAdvSett_Send_Special_Parameter_DW.Enabled = False
            cbt_CustAdvSett_Send_Special_Parameter_W.Enabled = False
            cbt_CustAdvSett_Cancel.Enabled = False
            cbt_WelletraSett_Send.Enabled = False
            cbt_WelletraSett_Cancel.Enabled = False
            cbt_Werkseinstellung_programmieren.Enabled = False
            cbt_Reset_Encoder.Enabled = False
            bt_jog.Enabled = False
            btnJogLeft.Enabled = False
            btnJogLeft_slow.Enabled = False
            btnJogRight.Enabled = False
            btnJogRight_slow.Enabled = False
            tb_Jog_Position.Enabled = False
            Nud_Jog_Position.Enabled = False
            tb_speed_slow.Enabled = False
            tb_speed_fast.Enabled = False
            pb_Data_Transfer_left_hand.Visible = False
            pb_Data_Transfer_right_hand.Visible = False
            All_values_read = 0
        End If
    End Sub
    'ReadParameterDW
    'liest Parameter von PC aus FC ein
    ' Parameterwert is an Object, so a text box that is empty or holds no number is passed in
    ' unconverted and still gets the value read.
    Private Sub ReadParameterDW(ByVal Adresse As Integer, ByVal Subadresse As Integer, ByVal Divisor As Integer, ByRef Parameterwert As Object)

        ' i and j serve as scratch: j is both a loop counter and the index into the reply buffer,
        ' i holds each received byte.
        Dim i, j As Integer
        ' 101 zeroed bytes; on the first pass Antwort(0) is 0 and L2 is 2, so the loop below
        ' always sends at least one frame.
        Dim Antwort(100) As Byte
        Dim Prüfsumme As Integer
        Dim iSeconds As Integer = 0
        Dim Seconds As Integer = 0
        Dim sSeconds As Integer

        ' On a closed port nothing is sent, Parameterwert keeps its value and LeseFehler is not
        ' touched.
        If sp_ComConnection.IsOpen Then
            Dim RackAdd As Byte = 0
            ' RackAdd depends on the address only for 150 to 186; later checks override earlier
            ' ones, so a status from 5376 to 5631 yields 128, and bus control with no matching
            ' case leaves 0.
            If Adresse >= 150 And Adresse <= 186 Then
                If cb_Bus_Controlled.Checked = True Then
                    ' Val gives 0 for text that is not a number, so such a status matches none of
                    ' the ranges.
                    If Type_of_FC = 5 And Val(tb_Systembus_Status.Text) >= 1536 And Val(tb_Systembus_Status.Text) <= 1791 Then
                        RackAdd = 30
                    End If
                    If Type_of_FC = 2 And cb_Bus_Controlled.Checked = True And (cb_PROFIBUS.Checked = True Or cb_PROFINET.Checked = True) Then
                        RackAdd = 30
                    End If
                    If Val(tb_Systembus_Status.Text) >= 5376 And Val(tb_Systembus_Status.Text) <= 5631 Then
                        RackAdd = 128
                    End If
                Else
                    RackAdd = 20
                End If
            Else
                RackAdd = 0
            End If
            ' Buffers are cleared before every request so the reply count starts from zero.
            sp_ComConnection.DiscardOutBuffer()
            sp_ComConnection.DiscardInBuffer()
            '&H02=Word senden
            '&H0E=14 Byte insgesamt incl. Prüfsumme
            'RACKADD: 6 high Bit + Lesen/Schreiben

            '&H0E=14 Byte insgesamt incl. Prüfsumme
            'RACKADD: 6 high Bit + Lesen/Schreiben

            Dim L2 As Byte = &H2
            ' L3 is &HE (14); the full frame L2 to L17 is 16 bytes.
            Dim L3 As Byte = &HE
            Dim L4 As Byte
            Dim L5 As Byte
            Dim L6 As Byte
            Dim L7 As Byte
            Dim L8 As Byte
            Dim L9 As Byte
            Dim L10 As Byte
            Dim L11 As Byte
            Dim L12 As Byte
            Dim L13 As Byte
            Dim L14 As Byte
            Dim L15 As Byte
            Dim L16 As Byte
            Dim L17 As Byte

            L4 = RackAdd
            ' High address byte with flag 0x10; writes use other flags. For Adresse 613:
            ' Int(613/256) = 2, so L5 = 2 Or &H10 = &H12 and L6 = 613 - 512 = 101.
            L5 = Int(Adresse / 256) Or &H10
            L6 = Adresse - (256 * Int(Adresse / 256))
            ' Same split for the subaddress: 25 gives L7 = 0 and L8 = 25.
            L7 = Int(Subadresse / 256)
            L8 = Subadresse - (256 * Int(Subadresse / 256))
            ' The four value bytes are zero in a read request.
            L9 = 0
            L10 = 0
            L11 = 0
            L12 = 0
            ' Control word and setpoint ride along in every frame, so a read also sends the
            ' current jog bits and speed.
            L13 = ControlWord.LowByte
            L14 = ControlWord.HighByte
            L15 = SetPoint1.LowByte
            L16 = SetPoint1.HighByte

            ' XOR of all fifteen bytes before it, sent as the last byte.
            L17 = L2 Xor L3 Xor L4 Xor L5 Xor L6 Xor L7 Xor L8 Xor L9 Xor L10 Xor L11 Xor L12 Xor L13 Xor L14 Xor L15 Xor L16
            ' When transfer is disabled no frame is sent, Antwort stays zero and the check at the
            ' end counts a read error.
            If data_transfer_disabeled = False Then
                ' Resends until reply bytes 0, 1, 2, 4, 5 and 6 match the request and byte 15
                ' equals the XOR of the bytes received before the last; byte 3 is not compared.
                ' Also ends when the port closes.
                Do While Not (Antwort(0) = L2 And Antwort(1) = L3 And Antwort(2) = L4 And Antwort(4) = L6 And Antwort(5) = L7 And Antwort(6) = L8 And Antwort(15) = Prüfsumme) And sp_ComConnection.IsOpen = True
                    i = 0
                    For j = 0 To 10
                        i = i + 1
                        i = i + 25
                    Next
                    Dim Befehl() As Byte = {L2, L3, L4, L5, L6, L7, L8, L9, L10, L11, L12, L13, L14, L15, L16, L17}

                    ' The whole frame is sent again on each pass, so a mismatching reply causes a
                    ' full resend.
                    sp_ComConnection.Write(Befehl, 0, 16)
                    ' Spins on the calling thread until 16 bytes are buffered. iSeconds counts
                    ' changes of the clock's second, not elapsed time, and is not reset between
                    ' passes, so the limit covers all retries together.
                    While sp_ComConnection.BytesToRead < 16 And iSeconds < Serial_Time_Out_Time
                        Seconds = Second(TimeOfDay)
                        If Seconds <> sSeconds Then iSeconds = iSeconds + 1
                        sSeconds = Seconds
                    End While
                    ' On timeout the message is shown and End stops the whole application at once.
                    If iSeconds >= Serial_Time_Out_Time Or sp_ComConnection.IsOpen = False Then
                        MsgBox("Timeout serial communication (Read). Check connection." & vbNewLine & "Programm will be closed" & vbNewLine & "SlaveAdress" & RackAdd)
                        End
                    Else
                        ' Reads every buffered byte, not only 16; the checksum skips the byte read
                        ' when the buffer becomes empty.
                        j = 0
                        Prüfsumme = 0
                        Do While sp_ComConnection.BytesToRead <> 0
                            i = sp_ComConnection.ReadByte
                            Antwort(j) = i
                            If sp_ComConnection.BytesToRead <> 0 Then Prüfsumme = Prüfsumme Xor Antwort(j)
                            j = j + 1
                        Loop
                        ' Bytes 7 to 10 form a big-endian value, each scaled by Divisor, which
                        ' equals the raw value divided by Divisor: bytes 0, 0, 1, 244 with divisor
                        ' 10 give 500 / 10 = 50.
                        Parameterwert = (Antwort(7) / Divisor) * 256 * 256 * 256 + ((Antwort(8) / Divisor) * 256 * 256 + (Antwort(9) / Divisor) * 256 + (Antwort(10) / Divisor))

                        ' A scaled result above 50000 is treated as a negative 32-bit value: bytes
                        ' FF FF FF FE with divisor 1 give 4294967294, then -(4294967296 -
                        ' 4294967294) = -2.
                        If Parameterwert > 50000 Then Parameterwert = -(4294967296 / Divisor - Parameterwert)
                    End If
                Loop
            End If
            ' Counts a failed read when the last reply did not match, e.g. after the port closed
            ' mid-loop or with transfer disabled.
            If Not (Antwort(0) = L2 And Antwort(1) = L3 And Antwort(2) = L4 And Antwort(4) = L6 And Antwort(5) = L7 And Antwort(6) = L8 And Antwort(15) = Prüfsumme) Then LeseFehler = LeseFehler + 1
        End If
    End Sub

    'WriteParameterDW
    'schreibt 4 byte Parameter von  PC in den FC
    Private Sub WriteParameterDW(ByVal Adresse As Integer, ByVal Subadresse As Integer, ByVal SW_1W As String, ByVal SW_2W As String, ByVal SW_3W As String, ByVal SW_4W As String)

        ' Sends a 16-byte frame with four value bytes, retrying until a matching reply arrives, the
        ' port is closed or data transfer is disabled.
        Dim i, j As Integer
        Dim Antwort(100) As Byte
        Dim Prüfsumme As Integer
        Dim iSeconds As Integer = 0
        Dim Seconds As Integer = 0
        Dim sSeconds As Integer

        ' The value read from address 746 is written back into tb_Systembus_Status.Text, and that
        ' fresh text decides RackAdd below; address 746 itself lies outside 150 to 186, so that
        ' read uses RackAdd 0.
        If sp_ComConnection.IsOpen Then
            'Transmit clean/d-frame
            ReadParameterDW(746, 0, 1, tb_Systembus_Status.Text)
            Dim RackAdd As Byte
            ' For writes, RackAdd 30 also needs tab_BusSettings_activ, and Type_of_FC plays no
            ' part.
            If Adresse >= 150 And Adresse <= 186 Then
                If tab_BusSettings_activ = True And cb_Bus_Controlled.Checked = True Then
                    RackAdd = 30
                    If (Val(tb_Systembus_Status.Text) >= 5376) And (Val(tb_Systembus_Status.Text) <= 5631) Then
                        RackAdd = 128
                    End If
                Else
                    RackAdd = 20
                End If
            Else
                RackAdd = 0
            End If
            sp_ComConnection.DiscardOutBuffer()
            sp_ComConnection.DiscardInBuffer()
            '&H02=Word senden
            '&H0E=14 Byte insgesamt incl. Prüfsumme
            'RACKADD: 6 high Bit + Lesen/Schreiben + Prop SW 2.5
            Dim L2 As Byte
            Dim L3 As Byte
            Dim L4 As Byte
            Dim L5 As Byte
            Dim L6 As Byte
            Dim L7 As Byte
            Dim L8 As Byte
            Dim L9 As Byte
            Dim L10 As Byte
            Dim L11 As Byte
            Dim L12 As Byte
            Dim L13 As Byte
            Dim L14 As Byte
            Dim L15 As Byte
            Dim L16 As Byte
            Dim L17 As Byte

            L2 = &H2
            L3 = &HE
            L4 = RackAdd
            ' Writes set flags 0x10 and 0x20. For Adresse 481: Int(481/256) = 1, so L5 = &H31 and
            ' L6 = 225.
            L5 = (Int(Adresse / 256) Or &H10 Or &H20)
            L6 = Adresse - (256 * Int(Adresse / 256))
            L7 = Int(Subadresse / 256)
            L8 = Subadresse - (256 * Int(Subadresse / 256))

            'Set parameter value
            L9 = CLng("&h" & SW_1W)
            L10 = CLng("&h" & SW_2W)
            L11 = CLng("&h" & SW_3W)
            L12 = CLng("&h" & SW_4W)
            L13 = ControlWord.LowByte
            L14 = ControlWord.HighByte
            L15 = SetPoint1.LowByte
            L16 = SetPoint1.HighByte


            L17 = L2 Xor L3 Xor L4 Xor L5 Xor L6 Xor L7 Xor L8 Xor L9 Xor L10 Xor L11 Xor L12 Xor L13 Xor L14 Xor L15 Xor L16

            ' Here the loop condition itself checks data_transfer_disabeled, so disabling transfer
            ' ends the retries and leads to the message below.
            Do While Not (Antwort(0) = L2 And Antwort(1) = L3 And Antwort(2) = L4 And Antwort(4) = L6 And Antwort(5) = L7 And Antwort(6) = L8 And Antwort(15) = Prüfsumme) And sp_ComConnection.IsOpen = True And data_transfer_disabeled = False
                For j = 0 To 10
                    i = i + 1
                    i = i + 25
                Next
                Dim Befehl() As Byte = {L2, L3, L4, L5, L6, L7, L8, L9, L10, L11, L12, L13, L14, L15, L16, L17}

                If data_transfer_disabeled = False Then
                    sp_ComConnection.Write(Befehl, 0, 16)
                    ' Also stops waiting as soon as the port is closed.
                    While sp_ComConnection.IsOpen = True And sp_ComConnection.BytesToRead < 16 And iSeconds < Serial_Time_Out_Time
                        Seconds = Second(TimeOfDay)
                        If Seconds <> sSeconds Then iSeconds = iSeconds + 1
                        sSeconds = Seconds
                    End While
                    ' Unlike the read, this does not end the program; it calls com_port_close, and
                    ' since iSeconds is not reset, any further pass times out at once.
                    If iSeconds >= Serial_Time_Out_Time Then
                        MsgBox("Timeout serial communication (WriteDW). Check connection")
                        com_port_close()
                    Else
                        j = 0
                        Prüfsumme = 0
                        Do While sp_ComConnection.BytesToRead <> 0
                            i = sp_ComConnection.ReadByte
                            Antwort(j) = i
                            If sp_ComConnection.BytesToRead <> 0 Then Prüfsumme = Prüfsumme Xor Antwort(j)
                            j = j + 1
                        Loop
                    End If
                End If
            Loop
            ' Shown when the last reply did not match, for instance after a timeout or with
            ' transfer disabled.
            If Not (Antwort(0) = L2 And Antwort(1) = L3 And Antwort(2) = L4 And Antwort(4) = L6 And Antwort(5) = L7 And Antwort(6) = L8 And Antwort(15) = Prüfsumme) Then MsgBox("Übertragung ""Schreiben 4 Byte"" nicht ok")
        End If
    End Sub
    ''' <summary>
    ''' Same exchange as WriteParameterDW with two value bytes, msw before lsw, in a 14-byte frame;
    ''' the reply checksum is compared at byte 13.
    ''' </summary>
    Private Sub WriteParameterW(ByVal Adresse As Integer, ByVal Subadresse As Integer, ByVal msw As String, ByVal lsw As String)
        Dim i, j As Integer
        Dim Antwort(100) As Byte
        Dim Prüfsumme As Integer
        Dim iSeconds As Integer = 0
        Dim Seconds As Integer = 0
        Dim sSeconds As Integer

        If sp_ComConnection.IsOpen Then
            'Transmit clean/d-frame
            ReadParameterDW(746, 0, 1, tb_Systembus_Status.Text)
            Dim RackAdd As Byte
            If Adresse >= 150 And Adresse <= 186 Then
                If tab_BusSettings_activ = True And cb_Bus_Controlled.Checked = True Then
                    RackAdd = 30
                    If (Val(tb_Systembus_Status.Text) >= 5376) And (Val(tb_Systembus_Status.Text) <= 5631) Then
                        RackAdd = 128
                    End If
                Else
                    RackAdd = 20
                End If
            Else
                RackAdd = 0
            End If
            sp_ComConnection.DiscardOutBuffer()
            sp_ComConnection.DiscardInBuffer()
            '&H02=Word senden
            '&H0E=14 Byte insgesamt incl. Prüfsumme
            'RACKADD: 6 high Bit + Lesen/Schreiben+Propertierte SW(SW.2.5)
            Dim L2 As Byte
            Dim L3 As Byte
            Dim L4 As Byte
            Dim L5 As Byte
            Dim L6 As Byte
            Dim L7 As Byte
            Dim L8 As Byte
            Dim L9 As Byte
            Dim L10 As Byte
            Dim L11 As Byte
            Dim L12 As Byte
            Dim L13 As Byte
            Dim L14 As Byte
            Dim L15 As Byte

            L2 = &H2
            ' &HC (12); the frame L2 to L15 is 14 bytes.
            L3 = &HC
            L4 = RackAdd
            ' Only flag 0x20 is set here, not 0x10: Adresse 481 gives L5 = 1 Or &H20 = &H21 and L6
            ' = 225.
            L5 = (Int(Adresse / 256) Or &H20)
            L6 = Adresse - (256 * Int(Adresse / 256))
            L7 = Int(Subadresse / 256)
            L8 = Subadresse - (256 * Int(Subadresse / 256))

            'Berechnung Parameterwert
            L9 = CLng("&h" & msw)
            L10 = CLng("&h" & lsw)

            'Byte 1 der Kontroll- und Statusworte
            L11 = ControlWord.LowByte
            L12 = ControlWord.HighByte()
            L13 = SetPoint1.LowByte()
            L14 = SetPoint1.HighByte()


            ' XOR of the thirteen bytes before it, sent as byte 13 of the frame.
            L15 = L2 Xor L3 Xor L4 Xor L5 Xor L6 Xor L7 Xor L8 Xor L9 Xor L10 Xor L11 Xor L12 Xor L13 Xor L14

            ' Same retry rule as the 4-byte write, with the checksum at reply byte 13.
            Do While Not (Antwort(0) = L2 And Antwort(1) = L3 And Antwort(2) = L4 And Antwort(4) = L6 And Antwort(5) = L7 And Antwort(6) = L8 And Antwort(13) = Prüfsumme) And sp_ComConnection.IsOpen = True And data_transfer_disabeled = False
                For j = 0 To 10
                    i = i + 1
                    i = i + 25
                Next
                Dim Befehl() As Byte = {L2, L3, L4, L5, L6, L7, L8, L9, L10, L11, L12, L13, L14, L15}
                If data_transfer_disabeled = False Then
                    sp_ComConnection.Write(Befehl, 0, 14)
                    While sp_ComConnection.IsOpen = True And sp_ComConnection.BytesToRead < 14 And iSeconds < Serial_Time_Out_Time
                        Seconds = Second(TimeOfDay)
                        If Seconds <> sSeconds Then iSeconds = iSeconds + 1
                        sSeconds = Seconds
                    End While
                    If iSeconds >= Serial_Time_Out_Time Then
                        MsgBox("Timeout serial communication (WriteW). Check connection")
                        com_port_close()
                    Else
                        j = 0
                        Prüfsumme = 0
                        Do While sp_ComConnection.BytesToRead <> 0
                            i = sp_ComConnection.ReadByte
                            Antwort(j) = i
                            If sp_ComConnection.BytesToRead <> 0 Then
                                Prüfsumme = Prüfsumme Xor Antwort(j)

                            End If
                            j = j + 1

                        Loop
                    End If
                End If
            Loop
            If Not (Antwort(0) = L2 And Antwort(1) = L3 And Antwort(2) = L4 And Antwort(4) = L6 And Antwort(5) = L7 And Antwort(6) = L8 And Antwort(13) = Prüfsumme) Then MsgBox("Übertragung ""Schreiben 2 Byte"" nicht ok")
        End If
    End Sub


    ''' <summary>
    ''' Sends a number as the two hex bytes that the form above takes: high byte, then low byte.
    ''' </summary>
    Private Sub WriteParameterW(ByVal Adresse As Integer, ByVal Subadresse As Integer, ByVal Wert As Integer)
        ' 1000 gives Hex(3) = "3" and Hex(232) = "E8"; only the low 16 bits are sent, so -1
        ' becomes "FF", "FF".
        WriteParameterW(Adresse, Subadresse, Hex((Wert >> 8) And &HFF), Hex(Wert And &HFF))
    End Sub

#Region "Steuerwort / Status"
    ''' <summary>
    ''' WithEvents lets its Ready event reach the handler below; its LowByte and HighByte go into
    ''' every frame.
    ''' </summary>
    Private WithEvents ControlWord As New STW(True)
    ''' <summary>
    ''' Interval values in milliseconds for tim_RefreshValues, chosen by Ready.
    ''' </summary>
    Private NormalInterval As Integer = 500
    Private FastInterval As Integer = 200

    ''' <summary>
    ''' Ready(True) switches the refresh timer to 200 ms, anything else back to 500 ms.
    ''' </summary>
    Public Sub Ready(ByVal value As Boolean) Handles ControlWord.Ready
        If value Then
            tim_RefreshValues.Interval = FastInterval
        Else
            tim_RefreshValues.Interval = NormalInterval
        End If
    End Sub

    Private Sub JoggingButton_MouseDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
        btnJogLeft.MouseDown, btnJogRight.MouseDown, btnJogLeft_slow.MouseDown, btnJogRight_slow.MouseDown
        Dim button As Button = DirectCast(sender, Button)
        ' Any later error jumps to ende and leaves quietly, so bits already set stay set; e.g. a
        ' failed speed assignment leaves jog_mode_active True without Bit0.
        On Error GoTo ende
        Call PrepareToJog()
        ' Bits are set only when jog_mode_locked is still False after PrepareToJog has run.
        If jog_mode_locked = False Then
            jog_mode_active = True
            With ControlWord
                'poll control word
                If (button Is btnJogLeft) Then
                    .Bit8 = True 'switch left forward,off backward
                    .Bit9 = False
                ElseIf (button Is btnJogRight) Then
                    .Bit8 = False 'switch right forward,off backward
                    .Bit9 = True
                End If
                'set bits only for jog by mause using the set speed slow fast
                If (button Is btnJogLeft_slow) Or (button Is btnJogRight_slow) Then
                    ' The speed is scaled against the maximum frequency. For example, slow 10 with
                    ' maximum 50 gives 0.2 * 16384 - 1 = 3275.8, stored as 3276. An empty maximum
                    ' text throws, and "0" gives a value too large for the Integer; the jog then
                    ' does not start.
                    sbSpeed.Value = (((tb_speed_slow.Text / txt_IW_ParA_max_Frequenz.Text) * 16384) - 1)
                End If
                If (button Is btnJogLeft) Or (button Is btnJogRight) Then
                    ' Fast buttons use the same scaling with tb_speed_fast; setting sbSpeed raises
                    ' sbSpeed_ValueChanged, which copies the value into SetPoint1 for the next
                    ' frame.
                    sbSpeed.Value = (((tb_speed_fast.Text / txt_IW_ParA_max_Frequenz.Text) * 16384) - 1)
                End If
                If (button Is btnJogLeft) Or (button Is btnJogLeft_slow) Then
                    .Bit8 = True 'switch left forward,off backward
                    .Bit9 = False
                ElseIf (button Is btnJogRight) Or (button Is btnJogRight_slow) Then
                    .Bit8 = True
                    .Bit9 = True 'switch right forward, off backward
                End If
                ' Bits 0, 3, 4, 5, 6 and 10 are set together; release clears only 0, 8 and 9.
                .Bit0 = True 'Continue
                .Bit3 = True
                .Bit4 = True
                .Bit5 = True
                .Bit6 = True
                .Bit10 = True
            End With

        End If
        Exit Sub
ende:
    End Sub

    ''' <summary>
    ''' Also wired to bt_jog, so releasing the preset-position button stops the same way.
    ''' </summary>
    Private Sub JoggingButton_MouseUp(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
        btnJogLeft.MouseUp, btnJogRight.MouseUp, bt_jog.MouseUp, btnJogLeft_slow.MouseUp, btnJogRight_slow.MouseUp
        ' Bits 3, 4, 5, 6 and 10 are not cleared here and stay set after release.
        With ControlWord
            .Bit0 = False
            .Bit8 = False
            .Bit9 = False
        End With
        StopToJog()
        jog_mode_active = False
        ' Both flags are cleared after StopToJog, so the next press starts with jog_mode_locked
        ' False before its prepare call.
        jog_mode_locked = False


    End Sub
    ''' <summary>
    ''' Preset-position jog always uses the slow speed and the left direction bits; errors jump to
    ''' ende as in the other press handler.
    ''' </summary>
    Private Sub JoggingButton_Preset_Position_MouseDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles bt_jog.MouseDown
        Dim button As Button = DirectCast(sender, Button)
        On Error GoTo ende
        Call PrepareToJogToPresetPos()
        If jog_mode_locked = False Then
            jog_mode_active = True
            sbSpeed.Value = (((tb_speed_slow.Text / txt_IW_ParA_max_Frequenz.Text) * 16384) - 1)
            With ControlWord
                'poll control word
                .Bit8 = True 'switch left forward,off backward
                .Bit9 = False
                .Bit0 = True 'Continue
                .Bit3 = True
                .Bit4 = True
                .Bit5 = True
                .Bit6 = True
                .Bit10 = True
            End With
        End If
        Exit Sub
ende:
    End Sub

#End Region

    Private Sub sbSpeed_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sbSpeed.ValueChanged
        ' Runs for every change, including those made by the jog handlers, so SetPoint1 always
        ' follows the scrollbar.
        Me.SetPoint1.value1 = Me.sbSpeed.Value
    End Sub
#Region "GUI Limites"
    Private Sub tb_speed_slow_TextValidated(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_speed_slow.Validated

        ' Clamps to the minimum first, then the maximum: with min 5 and max 50, an entry of 70
        ' becomes 50, and text that is not a number (Val 0) becomes 5.
        If Val(tb_speed_slow.Text) < Val(txt_IW_ParA_min_Frequenz.Text) Then tb_speed_slow.Text = Val(txt_IW_ParA_min_Frequenz.Text)
        If Val(tb_speed_slow.Text) > Val(txt_IW_ParA_max_Frequenz.Text) Then tb_speed_slow.Text = Val(txt_IW_ParA_max_Frequenz.Text)


    End Sub

    Private Sub tb_speed_fast_TextValidated(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_speed_fast.Validated

        ' Same clamping as the slow speed, against the same limits.
        If Val(tb_speed_fast.Text) < Val(txt_IW_ParA_min_Frequenz.Text) Then tb_speed_fast.Text = Val(txt_IW_ParA_min_Frequenz.Text)
        If Val(tb_speed_fast.Text) > Val(txt_IW_ParA_max_Frequenz.Text) Then tb_speed_fast.Text = Val(txt_IW_ParA_max_Frequenz.Text)


    End Sub

    Private Sub tb_Jog_PositionValidated(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_Jog_Position.Validated

        ' Position text is clamped to the min and max position shown in the read-only fields.
        If Val(tb_Jog_Position.Text) < Val(txt_CS_IW_ParA_min_Pos.Text) Then tb_Jog_Position.Text = Val(txt_CS_IW_ParA_min_Pos.Text)
        If Val(tb_Jog_Position.Text) > Val(txt_CS_IW_ParA_max_Pos.Text) Then tb_Jog_Position.Text = Val(txt_CS_IW_ParA_max_Pos.Text)

    End Sub


    Private Sub Nud_Jog_PositionValidated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Nud_Jog_Position.Validated

        ' The new value must also lie within the control's own Minimum and Maximum, or the
        ' assignment throws.
        If Nud_Jog_Position.Value < Val(txt_CS_IW_ParA_min_Pos.Text) Then Nud_Jog_Position.Value = Val(txt_CS_IW_ParA_min_Pos.Text)
        If Nud_Jog_Position.Value > Val(txt_CS_IW_ParA_max_Pos.Text) Then Nud_Jog_Position.Value = Val(txt_CS_IW_ParA_max_Pos.Text)

    End Sub
#End Region

    'durchläuft alle Parameter und liest sie vom FC
#Region "ReadAllValues"
    ''' <summary>
    ''' Set back to 0 on every connect.
    ''' </summary>
    Dim EM_No_Bus_Module_Show_only_one_time As Integer = 0

    Dim All_values_read As Integer = 0 'used to send automatic telegram to keep communication alive

    ''' <summary>
    ''' Tab flags kept for the whole form; _activ marks the shown tab, _was_read whether its values
    ''' were loaded.
    ''' </summary>
    Dim tab_Com_Config_activ As Boolean = False

    Dim tab_Customer_Settings_activ As Boolean = False
    Dim tab_Customer_Settings_was_read As Boolean = False

    Dim tab_Customer_Advance_Config_activ As Boolean = False
    Dim tab_Customer_Advance_Config_was_read As Boolean = False

    Dim tab_Errors_activ As Boolean = False
    Dim tab_Errors_was_read As Boolean = False

    Dim tab_Help_activ As Boolean = False
    Dim tab_Help_was_read As Boolean = False

    ''' <summary>
    ''' Also used by both write methods: RackAdd 30 or 128 is chosen only while this is True.
    ''' </summary>
    Dim tab_BusSettings_activ As Boolean = False
    Dim tab_BusSettings_was_read As Boolean = False

    Dim tab_Welletra_Settings_activ As Boolean = False
    Dim tab_Welletra_Settings_was_read As Boolean = False

#End Region
End Class
