' Keeps each edit box on this form's settings page in step with the value last read from the
' drive, and sends edited values back to it. Each editable box has a read-value text box beside
' it. Its ValueChanged handler compares the two and turns the box yellow when they differ and
' white when they match. The frequency and force handlers first clamp the entry to a limit held in
' form state. The send handler converts the boxes and writes them as parameters. The cancel
' handler copies the read values back, and the ValueChanged handlers then recolour the boxes.
Partial Public Class frm_WelletraTool
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Same pattern as the other ValueChanged handlers: compare the edit box with its read-value
    ''' text box and colour the edit box. The read-value box used here is the one for the extended
    ''' pre-position feedback.
    ''' </summary>
    Private Sub nud_PME_Rueckmeldung_VorPosAusgefahren_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nud_PME_Rueckmeldung_VorPosAusgefahren.ValueChanged
        ' CDbl throws on read-value text it cannot parse, such as an empty box before any read.
        ' The jump then leaves the colour as it was, with no message.
        On Error GoTo failed
        ' The comparison is numeric, so "5" and "5.0" count as equal. Example: box 12.5 against
        ' read "12.5" turns the box white. Box 13 against read "12.5" turns it yellow.
        If nud_PME_Rueckmeldung_VorPosAusgefahren.Value <> CDbl(txt_IW_PME_Rueckmeldung_Vor_PosAusgefahren.Text) Then
            nud_PME_Rueckmeldung_VorPosAusgefahren.BackColor = Color.Yellow
        Else
            nud_PME_Rueckmeldung_VorPosAusgefahren.BackColor = Color.White
        End If
        Exit Sub
failed:
    End Sub

    ''' <summary>
    ''' The limit applies only when WELLETRA_MAX_Frequency is above zero. Zero or a negative value
    ''' means no limit is known, and any entry is allowed.
    ''' </summary>
    Private Sub nud_PME_Geschwindigkeit_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nud_PME_Max_Frequenz.ValueChanged
        On Error GoTo failed
        If WELLETRA_MAX_Frequency > 0 Then
            If nud_PME_Max_Frequenz.Value > WELLETRA_MAX_Frequency Then
                ' Setting Value inside its own ValueChanged handler raises the event again. The
                ' nested call finds the value at the limit, skips the clamp and colours the box.
                ' Then this call continues and colours it the same way. Example: limit 50, entry
                ' 60 gives 50, yellow unless the drive also reads 50.
                nud_PME_Max_Frequenz.Value = WELLETRA_MAX_Frequency
            End If
        End If

        If nud_PME_Max_Frequenz.Value <> CDbl(txt_IW_PME_max_Frequenz.Text) Then
            nud_PME_Max_Frequenz.BackColor = Color.Yellow
        Else
            nud_PME_Max_Frequenz.BackColor = Color.White
        End If
        Exit Sub
failed:
    End Sub

    ''' <summary>
    ''' Same clamp-then-colour logic as the maximum frequency handler, against the same frequency
    ''' limit. The send handler writes this box to a different parameter depending on Type_of_FC.
    ''' </summary>
    Private Sub nud_PME_Frequenz_retracted_position_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nud_PME_Frequenz_retracted_position.ValueChanged
        On Error GoTo failed
        If WELLETRA_MAX_Frequency > 0 Then
            If nud_PME_Frequenz_retracted_position.Value > WELLETRA_MAX_Frequency Then
                nud_PME_Frequenz_retracted_position.Value = WELLETRA_MAX_Frequency
            End If
        End If

        If nud_PME_Frequenz_retracted_position.Value <> CDbl(txt_IW_PME_Frequenz_retracted_position.Text) Then
            nud_PME_Frequenz_retracted_position.BackColor = Color.Yellow
        Else
            nud_PME_Frequenz_retracted_position.BackColor = Color.White
        End If
        Exit Sub
failed:
    End Sub

    ''' <summary>
    ''' Same clamp-then-colour logic as the retracted-position frequency handler, for the
    ''' extended-position frequency.
    ''' </summary>
    Private Sub nud_PME_Frequenz_extended_position_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nud_PME_Frequenz_extended_position.ValueChanged
        On Error GoTo failed
        If WELLETRA_MAX_Frequency > 0 Then
            If nud_PME_Frequenz_extended_position.Value > WELLETRA_MAX_Frequency Then
                nud_PME_Frequenz_extended_position.Value = WELLETRA_MAX_Frequency
            End If
        End If

        If nud_PME_Frequenz_extended_position.Value <> CDbl(txt_IW_PME_Frequenz_extended_position.Text) Then
            nud_PME_Frequenz_extended_position.BackColor = Color.Yellow
        Else
            nud_PME_Frequenz_extended_position.BackColor = Color.White
        End If
        Exit Sub
failed:
    End Sub

    ''' <summary>
    ''' The force box is limited by WELLETRA_MAX_Torque rather than the frequency limit. It is
    ''' skipped in the same way when that limit is zero or less.
    ''' </summary>
    Private Sub nud_PME_Max_Force_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nud_PME_Max_Force.ValueChanged
        On Error GoTo failed
        If WELLETRA_MAX_Torque > 0 Then
            If nud_PME_Max_Force.Value > WELLETRA_MAX_Torque Then
                nud_PME_Max_Force.Value = WELLETRA_MAX_Torque
            End If
        End If
        If nud_PME_Max_Force.Value <> CDbl(txt_IW_PME_max_Force.Text) Then
            nud_PME_Max_Force.BackColor = Color.Yellow
        Else
            nud_PME_Max_Force.BackColor = Color.White
        End If
        Exit Sub
failed:
    End Sub

    ''' <summary>
    ''' The acceleration, deceleration, P-factor and position-window boxes only compare and colour.
    ''' They have no limit check.
    ''' </summary>
    Private Sub nud_PME_Beschleunigung_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nud_PME_Beschleunigung.ValueChanged
        On Error GoTo failed
        If nud_PME_Beschleunigung.Value <> CDbl(txt_IW_PME_Beschleunigung.Text) Then
            nud_PME_Beschleunigung.BackColor = Color.Yellow
        Else
            nud_PME_Beschleunigung.BackColor = Color.White
        End If
        Exit Sub
failed:
    End Sub

    Private Sub nud_PME_Verzoegerung_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nud_PME_Verzoegerung.ValueChanged
        On Error GoTo failed
        If nud_PME_Verzoegerung.Value <> CDbl(txt_IW_PME_Verzoegerung.Text) Then
            nud_PME_Verzoegerung.BackColor = Color.Yellow
        Else
            nud_PME_Verzoegerung.BackColor = Color.White
        End If
        Exit Sub
failed:
    End Sub

    Private Sub nud_PME_Pfaktor_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nud_PME_Pfaktor.ValueChanged
        On Error GoTo failed
        If nud_PME_Pfaktor.Value <> CDbl(txt_IW_PME_Pfaktor.Text) Then
            nud_PME_Pfaktor.BackColor = Color.Yellow
        Else
            nud_PME_Pfaktor.BackColor = Color.White
        End If
        Exit Sub
failed:
    End Sub

    Private Sub nud_PME_PositionWindow_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nud_PME_PositionWindow.ValueChanged
        On Error GoTo failed
        If nud_PME_PositionWindow.Value <> CDbl(txt_IW_PME_PositionWindow.Text) Then
            nud_PME_PositionWindow.BackColor = Color.Yellow
        Else
            nud_PME_PositionWindow.BackColor = Color.White
        End If
        Exit Sub
failed:
    End Sub

    ''' <summary>
    ''' The position boxes Pos1 to Pos8 use the same compare-and-colour rule. The send handler
    ''' writes every one of them whether or not it is yellow.
    ''' </summary>
    Private Sub nud_PME_Pos1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nud_PME_Pos1.ValueChanged
        On Error GoTo failed
        If nud_PME_Pos1.Value <> CDbl(txt_IW_PME_Pos1.Text) Then
            nud_PME_Pos1.BackColor = Color.Yellow
        Else
            nud_PME_Pos1.BackColor = Color.White
        End If
        Exit Sub
failed:
    End Sub

    Private Sub nud_PME_Pos2_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nud_PME_Pos2.ValueChanged
        On Error GoTo failed
        If nud_PME_Pos2.Value <> CDbl(txt_IW_PME_Pos2.Text) Then
            nud_PME_Pos2.BackColor = Color.Yellow
        Else
            nud_PME_Pos2.BackColor = Color.White
        End If
        Exit Sub
failed:
    End Sub

    Private Sub nud_PME_Pos4_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nud_PME_Pos4.ValueChanged
        On Error GoTo failed
        If nud_PME_Pos4.Value <> CDbl(txt_IW_PME_Pos4.Text) Then
            nud_PME_Pos4.BackColor = Color.Yellow
        Else
            nud_PME_Pos4.BackColor = Color.White
        End If
        Exit Sub
failed:
    End Sub

    Private Sub nud_PME_Pos6_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nud_PME_Pos6.ValueChanged
        On Error GoTo failed
        If nud_PME_Pos6.Value <> CDbl(txt_IW_PME_Pos6.Text) Then
            nud_PME_Pos6.BackColor = Color.Yellow
        Else
            nud_PME_Pos6.BackColor = Color.White
        End If
        Exit Sub
failed:
    End Sub

    Private Sub nud_PME_Pos7_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nud_PME_Pos7.ValueChanged
        On Error GoTo failed
        If nud_PME_Pos7.Value <> CDbl(txt_IW_PME_Pos7.Text) Then
            nud_PME_Pos7.BackColor = Color.Yellow
        Else
            nud_PME_Pos7.BackColor = Color.White
        End If
        Exit Sub
failed:
    End Sub

    Private Sub nud_PME_Pos8_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nud_PME_Pos8.ValueChanged
        On Error GoTo failed
        If nud_PME_Pos8.Value <> CDbl(txt_IW_PME_Pos8.Text) Then
            nud_PME_Pos8.BackColor = Color.Yellow
        Else
            nud_PME_Pos8.BackColor = Color.White
        End If
        Exit Sub
failed:
    End Sub

    Private Sub cbt_CustSett_Send_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbt_CustSett_Send.Click
        ' Any error ends the sub at once with a message, for example a read-value box that CDbl
        ' cannot parse. Writes already sent stay on the drive, and the remaining ones are not
        ' sent.
        On Error GoTo failed
        ' One set of strings is passed to each conversion and then to the write that follows it.
        ' The values from the last conversion are what each write sends, so each conversion must
        ' come directly before its write.
        Dim So As String = ""
        Dim Lo As String = ""
        Dim Ho As String = ""
        Dim Ho_neu As String = ""
        ' Pos1 goes through Convert_Input_DW and to parameter 609. The slots of 613 below mostly
        ' go through Convert_Input_DW_613, except the feedback slots 57 to 60, which use
        ' Convert_Input_DW.
        Convert_Input_DW(nud_PME_Pos1.Text, 1000, So, Lo, Ho, Ho_neu)
        WriteParameterDW(609, 1, So, Lo, Ho, Ho_neu)
        ' The box turns white as soon as its write call returns, before any value is read back.
        nud_PME_Pos1.BackColor = Color.White
        ReadParameterDW(609, 1, 1000, txt_IW_PME_Pos1.Text)
        Convert_Input_DW_613(nud_PME_Pos_Eingefahren.Text, 1000, So, Lo, Ho, Ho_neu)
        WriteParameterDW(613, 1, So, Lo, Ho, Ho_neu)
        nud_PME_Pos_Eingefahren.BackColor = Color.White
        Convert_Input_DW_613(nud_PME_Pos_Ausgefahren.Value, 1000, So, Lo, Ho, Ho_neu)
        WriteParameterDW(613, 3, So, Lo, Ho, Ho_neu)
        nud_PME_Pos_Ausgefahren.BackColor = Color.White
        ' The four feedback values go to slots 59, 60, 57 and 58 of parameter 613, in that order.
        ' The positions above use slots 1 and 3.
        Convert_Input_DW(nud_PME_Rueckmeldung_Eingefahren.Value, 1000, So, Lo, Ho, Ho_neu)
        WriteParameterDW(613, 59, So, Lo, Ho, Ho_neu)
        nud_PME_Rueckmeldung_Eingefahren.BackColor = Color.White
        Convert_Input_DW(nud_PME_Rueckmeldung_Ausgefahren.Text, 1000, So, Lo, Ho, Ho_neu)
        WriteParameterDW(613, 60, So, Lo, Ho, Ho_neu)
        nud_PME_Rueckmeldung_Ausgefahren.BackColor = Color.White
        Convert_Input_DW(nud_PME_Rueckmeldung_VorPosEingefahren.Value, 1000, So, Lo, Ho, Ho_neu)
        WriteParameterDW(613, 57, So, Lo, Ho, Ho_neu)
        nud_PME_Rueckmeldung_VorPosEingefahren.BackColor = Color.White
        Convert_Input_DW(nud_PME_Rueckmeldung_VorPosAusgefahren.Text, 1000, So, Lo, Ho, Ho_neu)
        WriteParameterDW(613, 58, So, Lo, Ho, Ho_neu)
        nud_PME_Rueckmeldung_VorPosAusgefahren.BackColor = Color.White

        ' set Speeds
        If nud_PME_Max_Frequenz.Value <> CDbl(txt_IW_PME_max_Frequenz.Text) Then
            ' Lowering the maximum frequency also lowers the fast and slow speed boxes to it, so
            ' neither exceeds the new maximum. Val reads an empty or non-numeric box as 0, which
            ' then stays unchanged. Example: new maximum 40 with fast "55" sets fast to "40", and
            ' slow "30" is kept.
            If nud_PME_Max_Frequenz.Value < Val(tb_speed_fast.Text) Then
                tb_speed_fast.Text = CStr(nud_PME_Max_Frequenz.Value)
            End If
            If nud_PME_Max_Frequenz.Value < Val(tb_speed_slow.Text) Then
                tb_speed_slow.Text = CStr(nud_PME_Max_Frequenz.Value)
            End If
            ' Frequencies pass 10 to the conversion, ramps 100 and force 1. Each word-sized value
            ' is written to index 0 of its parameter, or index 1 of parameter 465 for the extended
            ' frequency.
            Convert_Input_W(nud_PME_Max_Frequenz.Text, 10, So, Lo)
            WriteParameterW(105, 0, So, Lo)
            nud_PME_Max_Frequenz.BackColor = Color.White
        End If

        ' Unlike the positions, the frequency, force and ramp values are only written when they
        ' differ from the read value. An unchanged box causes no write.
        If nud_PME_Frequenz_retracted_position.Value <> CDbl(txt_IW_PME_Frequenz_retracted_position.Text) Then
            Convert_Input_W(nud_PME_Frequenz_retracted_position.Text, 10, So, Lo)
            ' Only Type_of_FC 2 or 5 leads to a write, to 465 or 429. Any other value sends
            ' nothing, yet the box below still turns white.
            If Type_of_FC = 2 Then
                WriteParameterW(465, 0, So, Lo)
            End If
            If Type_of_FC = 5 Then
                WriteParameterW(429, 0, So, Lo)
            End If
            nud_PME_Frequenz_retracted_position.BackColor = Color.White
        End If

        If nud_PME_Frequenz_extended_position.Value <> CDbl(txt_IW_PME_Frequenz_extended_position.Text) Then
            Convert_Input_W(nud_PME_Frequenz_extended_position.Text, 10, So, Lo)
            If Type_of_FC = 2 Then
                WriteParameterW(465, 1, So, Lo)
            End If
            If Type_of_FC = 5 Then
                WriteParameterW(430, 0, So, Lo)
            End If
            nud_PME_Frequenz_extended_position.BackColor = Color.White
        End If

        If nud_PME_Max_Force.Value <> CDbl(txt_IW_PME_max_Force.Text) Then
            Convert_Input_W(nud_PME_Max_Force.Text, 1, So, Lo)
            WriteParameterW(112, 0, So, Lo)
            nud_PME_Max_Force.BackColor = Color.White
        End If

        If nud_PME_Beschleunigung.Value <> CDbl(txt_IW_PME_Beschleunigung.Text) Then
            Convert_Input_W(nud_PME_Beschleunigung.Text, 100, So, Lo)
            WriteParameterW(102, 0, So, Lo)
            nud_PME_Beschleunigung.BackColor = Color.White
        End If

        If nud_PME_Verzoegerung.Value <> CDbl(txt_IW_PME_Verzoegerung.Text) Then
            Convert_Input_W(nud_PME_Verzoegerung.Text, 100, So, Lo)
            WriteParameterW(103, 0, So, Lo)
            nud_PME_Verzoegerung.BackColor = Color.White
        End If

        ' Pos2, Pos4, Pos6, Pos7 and Pos8 fill slots 0, 2, 4, 5 and 6 of parameter 613. Slots 1
        ' and 3 were filled above from the retracted and extended positions.
        Convert_Input_DW_613(nud_PME_Pos2.Text, 1000, So, Lo, Ho, Ho_neu)
        WriteParameterDW(613, 0, So, Lo, Ho, Ho_neu)
        nud_PME_Pos2.BackColor = Color.White

        Convert_Input_DW_613(nud_PME_Pos4.Text, 1000, So, Lo, Ho, Ho_neu)
        WriteParameterDW(613, 2, So, Lo, Ho, Ho_neu)
        nud_PME_Pos4.BackColor = Color.White

        Convert_Input_DW_613(nud_PME_Pos6.Text, 1000, So, Lo, Ho, Ho_neu)
        WriteParameterDW(613, 4, So, Lo, Ho, Ho_neu)
        nud_PME_Pos6.BackColor = Color.White

        Convert_Input_DW_613(nud_PME_Pos7.Text, 1000, So, Lo, Ho, Ho_neu)
        WriteParameterDW(613, 5, So, Lo, Ho, Ho_neu)
        nud_PME_Pos7.BackColor = Color.White

        Convert_Input_DW_613(nud_PME_Pos8.Text, 1000, So, Lo, Ho, Ho_neu)
        WriteParameterDW(613, 6, So, Lo, Ho, Ho_neu)
        nud_PME_Pos8.BackColor = Color.White

        ' With the two-position option checked, slots 0, 2, 4, 5 and 6 are written a second time,
        ' all with the retracted position. This replaces the Pos2 to Pos8 values just sent. One
        ' conversion feeds all five writes because the strings do not change between them.
        If cb_2_prog_positions.Checked = True Then
            Convert_Input_DW_613(nud_PME_Pos_Eingefahren.Text, 1000, So, Lo, Ho, Ho_neu)
            WriteParameterDW(613, 0, So, Lo, Ho, Ho_neu)
            WriteParameterDW(613, 2, So, Lo, Ho, Ho_neu)
            WriteParameterDW(613, 4, So, Lo, Ho, Ho_neu)
            WriteParameterDW(613, 5, So, Lo, Ho, Ho_neu)
            WriteParameterDW(613, 6, So, Lo, Ho, Ho_neu)
        End If


        ' The minimum and maximum positions come from read-value text boxes, not from edit boxes.
        ' Parameters 616 and 615 therefore receive what those boxes currently show.
        Convert_Input_DW_613(txt_IW_ParA_min_Pos.Text, 1000, So, Lo, Ho, Ho_neu)
        WriteParameterDW(616, 0, So, Lo, Ho, Ho_neu)

        Convert_Input_DW_613(txt_IW_ParA_max_Pos.Text, 1000, So, Lo, Ho, Ho_neu)
        WriteParameterDW(615, 0, So, Lo, Ho, Ho_neu)
        ' Without this exit, a run with no errors would fall into the error message.
        Exit Sub
failed:
        MsgBox("Error while sending the settings. Not all values have been sent." & vbNewLine & Err.Description)
    End Sub

    ''' <summary>
    ''' Each box is set to white before its value is restored. Where the restored value differs,
    ''' ValueChanged recolours the box from the comparison.
    ''' </summary>
    Private Sub cbt_CustSett_Cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbt_CustSett_Cancel.Click
        ' Each Value assignment converts the read text to Decimal and raises ValueChanged, which
        ' recolours the box. Text that does not convert, or that lies outside the control's
        ' Minimum and Maximum, throws and leaves only that field unrestored.
        On Error Resume Next
        nud_PME_Pos_Eingefahren.BackColor = Color.White
        nud_PME_Pos_Eingefahren.Value = txt_IW_PME_Pos_Eingefahren.Text
        nud_PME_Pos_Ausgefahren.BackColor = Color.White
        nud_PME_Pos_Ausgefahren.Value = txt_IW_PME_Pos_Ausgefahren.Text
        nud_PME_Rueckmeldung_Eingefahren.BackColor = Color.White
        nud_PME_Rueckmeldung_Eingefahren.Value = txt_IW_PME_Rueckmeldung_Eingefahren.Text
        nud_PME_Rueckmeldung_Ausgefahren.BackColor = Color.White
        nud_PME_Rueckmeldung_Ausgefahren.Value = txt_IW_PME_Rueckmeldung_Ausgefahren.Text

        nud_PME_Rueckmeldung_VorPosEingefahren.BackColor = Color.White
        nud_PME_Rueckmeldung_VorPosEingefahren.Value = txt_IW_PME_Rueckmeldung_Vor_PosEingefahren.Text
        nud_PME_Rueckmeldung_VorPosAusgefahren.BackColor = Color.White
        nud_PME_Rueckmeldung_VorPosAusgefahren.Value = txt_IW_PME_Rueckmeldung_Vor_PosAusgefahren.Text

        nud_PME_Frequenz_retracted_position.BackColor = Color.White
        nud_PME_Frequenz_retracted_position.Value = txt_IW_PME_Frequenz_retracted_position.Text
        nud_PME_Frequenz_extended_position.BackColor = Color.White
        nud_PME_Frequenz_extended_position.Value = txt_IW_PME_Frequenz_extended_position.Text

        ' Restoring the maximum frequency, the two position frequencies or the force still runs
        ' their clamp. Example: read value 60 with limit 50 leaves the box at 50, yellow.
        nud_PME_Max_Frequenz.BackColor = Color.White
        nud_PME_Max_Frequenz.Value = txt_IW_PME_max_Frequenz.Text
        nud_PME_Max_Force.BackColor = Color.White
        nud_PME_Max_Force.Value = txt_IW_PME_max_Force.Text
        nud_PME_Beschleunigung.BackColor = Color.White
        nud_PME_Beschleunigung.Value = txt_IW_PME_Beschleunigung.Text
        nud_PME_Verzoegerung.BackColor = Color.White
        nud_PME_Verzoegerung.Value = txt_IW_PME_Verzoegerung.Text
        ' The Pos boxes get no explicit white here. NumericUpDown raises ValueChanged only when
        ' Value actually changes, so a yellow box turns white through its handler, and an
        ' unchanged box keeps its colour.
        nud_PME_Pos1.Value = txt_IW_PME_Pos1.Text
        nud_PME_Pos2.Value = txt_IW_PME_Pos2.Text
        nud_PME_Pos4.Value = txt_IW_PME_Pos4.Text
        nud_PME_Pos6.Value = txt_IW_PME_Pos6.Text

        nud_PME_Pos7.Value = txt_IW_PME_Pos7.Text
        nud_PME_Pos8.Value = txt_IW_PME_Pos8.Text
    End Sub

    ''' <summary>
    ''' The analogue output range and rotation, the digital output hysteresis and the two brake
    ''' times use the same compare-and-colour rule. Neither the send handler nor the cancel handler
    ''' here writes or restores them.
    ''' </summary>
    Private Sub nud_PME_Range_Aout_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nud_PME_Range_Aout.ValueChanged
        On Error GoTo failed
        If nud_PME_Range_Aout.Value <> CDbl(txt_IW_PME_Range_Aout.Text) Then
            nud_PME_Range_Aout.BackColor = Color.Yellow
        Else
            nud_PME_Range_Aout.BackColor = Color.White
        End If
        Exit Sub
failed:
    End Sub

    Private Sub nud_PME_Rotation_Aout_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nud_PME_Rotation_Aout.ValueChanged
        On Error GoTo failed
        If nud_PME_Rotation_Aout.Value <> CDbl(txt_IW_PME_Rotation_Aout.Text) Then
            nud_PME_Rotation_Aout.BackColor = Color.Yellow
        Else
            nud_PME_Rotation_Aout.BackColor = Color.White
        End If
        Exit Sub
failed:
    End Sub

    Private Sub nud_PME_HystereseDigitalOutputChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nud_PME_HystereseDigitalOutput.ValueChanged
        On Error GoTo failed
        If nud_PME_HystereseDigitalOutput.Value <> CDbl(txt_IW_PME_HystereseDigitalOutput.Text) Then
            nud_PME_HystereseDigitalOutput.BackColor = Color.Yellow
        Else
            nud_PME_HystereseDigitalOutput.BackColor = Color.White
        End If
        Exit Sub
failed:
    End Sub

    Private Sub nud_PME_BremseneinfallzeitChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nud_PME_Bremseneinfallzeit.ValueChanged
        On Error GoTo failed
        If nud_PME_Bremseneinfallzeit.Value <> CDbl(txt_IW_PME_Bremseneinfallzeit.Text) Then
            nud_PME_Bremseneinfallzeit.BackColor = Color.Yellow
        Else
            nud_PME_Bremseneinfallzeit.BackColor = Color.White
        End If
        Exit Sub
failed:
    End Sub

    Private Sub nud_PME_BremsenlueftzeitChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nud_PME_Bremsenlueftzeit.ValueChanged
        On Error GoTo failed
        If nud_PME_Bremsenlueftzeit.Value <> CDbl(txt_IW_PME_Bremsenlueftzeit.Text) Then
            nud_PME_Bremsenlueftzeit.BackColor = Color.Yellow
        Else
            nud_PME_Bremsenlueftzeit.BackColor = Color.White
        End If
        Exit Sub
failed:
    End Sub

    ''' <summary>
    ''' The motor identification combo box is coloured like the numeric boxes. The difference is
    ''' that its selected value is compared with the read-value text directly, without CDbl.
    ''' </summary>
    Private Sub cbo_PME_Motor_Parameteridentifikation_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbo_PME_Motor_Parameteridentifikation.SelectedIndexChanged
        On Error GoTo failed
        ' Any error in the comparison jumps past both colour assignments, so the box keeps its
        ' previous colour.
        If cbo_PME_Motor_Parameteridentifikation.SelectedValue <> txt_IW_PME_Motor_Parameteridentifikation.Text Then
            cbo_PME_Motor_Parameteridentifikation.BackColor = Color.Yellow
        Else
            cbo_PME_Motor_Parameteridentifikation.BackColor = Color.White
        End If
        Exit Sub
failed:
    End Sub
End Class
