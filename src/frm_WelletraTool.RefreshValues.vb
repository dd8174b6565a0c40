' Polls the drive's parameters over the serial connection on every timer tick and mirrors them
' into the form's boxes, icons and jog buttons. Five tab sections each run only while their
' tab_*_activ flag is set and ControlWord.Bit0 is 0. Position, speed, current, digital I/O, the
' status icons, the error code and the drive-type label are read on every tick. All_values_read
' separates the first tick, which switches all sections on, checks a startup value and then
' narrows the flags, from later ticks, which also compute maximum speed, pole count and
' gear-scaled speed. Sections feed each other across ticks: the Welletra settings supply motor and
' gear data for the next tick and unlock the bus section, and Out_Of_Pos_High and Out_Of_Pos_Low
' latch an out-of-range position until the range check clears them.
Partial Public Class frm_WelletraTool
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs in three phases: the guarded tab sections, then values read on every tick and the
    ''' cylinder drawing, and finally the first-tick checks, connection icons and drive-type
    ''' detection. Only the normal path reaches Exit Sub. Any error skips everything after the
    ''' failing line, so boxes filled later in the tick keep their previous values until a tick
    ''' completes.
    ''' </summary>
    Private Sub tim_RefreshValues_Tick(sender As System.Object, e As System.EventArgs) Handles tim_RefreshValues.Tick

        ' Receives the numeric selector read from parameters 220 and 207 and is then used as an
        ' index into a combo box's Items, so the code relies on ReadParameterDW filling it. For
        ' example, 1 picks the second entry. A value outside the list raises an error that ends
        ' the tick at Schluss.
        Dim para As Double
        ' Used twice: first as the new location of pb_CylinderMove, then reused as a width/height
        ' pair and cast to Size for the same picture box.
        Dim cylinder_position As Point

        ' Any runtime error, such as converting an empty or non-numeric box to a number or an
        ' out-of-range list index, jumps to Schluss and ends this tick. Schluss switches the timer
        ' back on while the port is open, so the next tick still comes.
        On Error GoTo Schluss

        ' Idle timeout counted in ticks. With password_reset_value 3 and the counter at 0, four
        ' ticks raise it to 4, and the fifth tick sees 4 > 3, clears password_level and empties
        ' the password box.
        If password_reset_counter > password_reset_value Then
            password_level = False
            password_reset_counter = 0
            tb_password.Text = ""
        Else
            password_reset_counter = password_reset_counter + 1
        End If

        ' Keeps the timer from starting another tick inside this one while the reads run, for
        ' example while a MsgBox below is pumping messages. It is switched back on after the
        ' position drawing, or at Schluss.
        tim_RefreshValues.Enabled = False


        ' On the first tick every tab flag is switched on, so all sections are read once whatever
        ' tab is showing. The first-tick block near the end narrows the flags again.
        If All_values_read < 0.5 Then
            tab_Com_Config_activ = True
            tab_Customer_Settings_activ = True
            tab_Customer_Advance_Config_activ = True
            tab_Errors_activ = True
            tab_Help_activ = True
            tab_Welletra_Settings_activ = True
            tab_BusSettings_activ = True
        End If

        ' Customer settings section. Positions taken from parameter 613 go through Add_Offset
        ' right after reading, except Pos1 (parameter 609) and the four feedback switching points
        ' (613 subindex 57 to 60), which are shown as read.
        If tab_Customer_Settings_activ = True And ControlWord.Bit0 = 0 Then

            ReadParameterDW(609, 1, 1000, txt_IW_PME_Pos1.Text)
            ReadParameterDW(613, 1, 1000, txt_IW_PME_Pos_Eingefahren.Text)
            Add_Offset(txt_IW_PME_Pos_Eingefahren.Text)
            ReadParameterDW(613, 3, 1000, txt_IW_PME_Pos_Ausgefahren.Text)
            Add_Offset(txt_IW_PME_Pos_Ausgefahren.Text)
            ReadParameterDW(613, 57, 1000, txt_IW_PME_Rueckmeldung_Vor_PosEingefahren.Text)
            ReadParameterDW(613, 58, 1000, txt_IW_PME_Rueckmeldung_Vor_PosAusgefahren.Text)
            ReadParameterDW(613, 59, 1000, txt_IW_PME_Rueckmeldung_Eingefahren.Text)
            ReadParameterDW(613, 60, 1000, txt_IW_PME_Rueckmeldung_Ausgefahren.Text)
            ' Maximum frequency (105) and the potentiometer reading (709 subindex 0) are the two
            ' inputs of the frequency warnings and the speed formula below.
            ReadParameterDW(105, 0, 10, txt_IW_PME_max_Frequenz.Text)
            ReadParameterDW(709, 0, 10, txt_IW_PME_Poti_Einstellung.Text)
            ' With the speed option unchecked the potentiometer box is forced to 100, so it never
            ' triggers the "< 99" orange warnings and the speed formula uses the full factor
            ' 100/100.
            If cb_option_speed.Checked = False Then
                txt_IW_PME_Poti_Einstellung.Text = 100
            End If


            Dim parameter_value As Double


            ' The derived values here use motor data (rated frequency, rated speed, gear ratio)
            ' that the Welletra settings section reads later in this method. On the first tick
            ' All_values_read is still 0, so this block waits until the second tick, when those
            ' boxes hold values.
            If All_values_read > 0.8 Then

                ' Ratio of maximum frequency to rated frequency, used as a multiplier in the
                ' maximum speed. For example, 100 / 50 gives 2. Both operands are converted
                ' directly from text, so an empty box raises a conversion error and ends the tick,
                ' unlike the Val tests below, which read empty text as 0.
                parameter_value = txt_IW_PME_max_Frequenz.Text / txt_IW_ParA_M_Nennfrequenz.Text
                If Val(txt_IW_PME_Poti_Einstellung.Text) < 99 Then
                    txt_IW_PME_Poti_Einstellung.BackColor = Color.Orange
                Else
                    txt_IW_PME_Poti_Einstellung.BackColor = Color.White
                End If
                ' The warning label appears when either programmed frequency exceeds the maximum
                ' frequency or the potentiometer is below 99, but only while at least one
                ' frequency box is visible. These comparisons use the frequency boxes as they were
                ' before the reads just below, so they reflect the previous tick.
                If (Val(txt_IW_PME_Frequenz_extended_position.Text) > Val(txt_IW_PME_max_Frequenz.Text) Or Val(txt_IW_PME_Frequenz_retracted_position.Text) > Val(txt_IW_PME_max_Frequenz.Text) Or Val(txt_IW_PME_Poti_Einstellung.Text) < 99) And (txt_IW_PME_Frequenz_extended_position.Visible Or txt_IW_PME_Frequenz_retracted_position.Visible) Then
                    Lbl_IW_PME_Real_Frequency_Less_than_Programmed.Visible = True
                Else
                    Lbl_IW_PME_Real_Frequency_Less_than_Programmed.Visible = False
                End If

                If (Val(txt_IW_PME_Frequenz_extended_position.Text) > Val(txt_IW_PME_max_Frequenz.Text) Or Val(txt_IW_PME_Frequenz_retracted_position.Text) > Val(txt_IW_PME_max_Frequenz.Text)) And (txt_IW_PME_Frequenz_extended_position.Visible Or txt_IW_PME_Frequenz_retracted_position.Visible) Then
                    txt_IW_PME_max_Frequenz.BackColor = Color.Orange
                Else
                    txt_IW_PME_max_Frequenz.BackColor = Color.White
                End If

                ' The two programmed frequencies come from different parameter numbers per drive
                ' type: 465 subindex 0/1 for Type_of_FC 2, and 429 and 430 for Type_of_FC 5. Any
                ' other type leaves the boxes unchanged.
                If txt_IW_PME_Frequenz_extended_position.Visible Or txt_IW_PME_Frequenz_retracted_position.Visible Then
                    If Type_of_FC = 2 Then
                        ReadParameterDW(465, 0, 10, txt_IW_PME_Frequenz_retracted_position.Text)
                        ReadParameterDW(465, 1, 10, txt_IW_PME_Frequenz_extended_position.Text)
                    End If
                    If Type_of_FC = 5 Then
                        ReadParameterDW(429, 0, 10, txt_IW_PME_Frequenz_retracted_position.Text)
                        ReadParameterDW(430, 0, 10, txt_IW_PME_Frequenz_extended_position.Text)
                    End If
                End If

                ' Unlike the label test above, these colours are set after the reads, so they use
                ' this tick's frequencies. The potentiometer condition alone is enough to colour a
                ' box orange.
                If Val(txt_IW_PME_Frequenz_extended_position.Text) > Val(txt_IW_PME_max_Frequenz.Text) Or Val(txt_IW_PME_Poti_Einstellung.Text) < 99 Then
                    txt_IW_PME_Frequenz_extended_position.BackColor = Color.Orange
                Else
                    txt_IW_PME_Frequenz_extended_position.BackColor = Color.White
                End If

                If Val(txt_IW_PME_Frequenz_retracted_position.Text) > Val(txt_IW_PME_max_Frequenz.Text) Or Val(txt_IW_PME_Poti_Einstellung.Text) < 99 Then
                    txt_IW_PME_Frequenz_retracted_position.BackColor = Color.Orange
                Else
                    txt_IW_PME_Frequenz_retracted_position.BackColor = Color.White
                End If

                ' Pole count is derived from rated speed, with thresholds at the synchronous
                ' speeds 120·f/poles. At 50 Hz these are 750, 1000 and 1500 rpm for 8, 6 and 4
                ' poles. For example, 1440 rpm passes 750 and 1000 but not 1500, so the result is
                ' 4. Each later If overwrites the earlier one, so the last threshold passed wins.
                If txt_IW_ParA_M_Nennfrequenz.Text < 60 Then
                    cbo_ParA_Motor_Polzahl.Text = 8
                    If txt_IW_ParA_M_Nenndrehzahl.Text > 750 Then cbo_ParA_Motor_Polzahl.Text = 6
                    If txt_IW_ParA_M_Nenndrehzahl.Text > 1000 Then cbo_ParA_Motor_Polzahl.Text = 4
                    If txt_IW_ParA_M_Nenndrehzahl.Text > 1500 Then cbo_ParA_Motor_Polzahl.Text = 2
                End If

                ' Same scheme with 60 Hz thresholds (900, 1200, 1800). For example, 1750 rpm gives
                ' 4 poles. Rated frequencies between 59 and 60 fall into the branch above.
                If txt_IW_ParA_M_Nennfrequenz.Text >= 60 Then
                    cbo_ParA_Motor_Polzahl.Text = 8
                    If txt_IW_ParA_M_Nenndrehzahl.Text > 900 Then cbo_ParA_Motor_Polzahl.Text = 6
                    If txt_IW_ParA_M_Nenndrehzahl.Text > 1200 Then cbo_ParA_Motor_Polzahl.Text = 4
                    If txt_IW_ParA_M_Nenndrehzahl.Text > 1800 Then cbo_ParA_Motor_Polzahl.Text = 2
                End If

                ' Maximum speed = Int(poti/100 · f/(poles/2) · parameter_value / Uebersetzung ·
                ' Untersetzung), since 60·f/(poles/2)/60 is the motor's revolutions per second.
                ' For example, poti 100, 50 Hz and 4 poles give 25; times 2 gives 50; divided by
                ' 10 and multiplied by 4 gives 20. Int rounds toward negative infinity, so -2.5
                ' would give -3.
                txt_IW_PME_max_Speed.Text = Int((txt_IW_PME_Poti_Einstellung.Text / 100) * ((60 * txt_IW_ParA_M_Nennfrequenz.Text / (cbo_ParA_Motor_Polzahl.Text / 2)) / 60) * parameter_value / txt_IW_ParA_G_Uebersetzung.Text * txt_IW_ParA_G_Untersetzung.Text * 1) / 1

            End If

            ReadParameterDW(112, 0, 1, txt_IW_PME_max_Force.Text)

            ' The second potentiometer comes from 709 subindex 1 on Type_of_FC 2, where it is
            ' forced to 100 unless cb_option_trust is checked. On Type_of_FC 5 it comes from
            ' parameter 712 and is never overridden.
            If Type_of_FC = 2 Then
                ReadParameterDW(709, 1, 10, txt_IW_PME_Poti_Einstellung2.Text)
                If cb_option_trust.Checked = False Then
                    txt_IW_PME_Poti_Einstellung2.Text = 100
                End If
            End If
            If Type_of_FC = 5 Then
                ReadParameterDW(712, 0, 10, txt_IW_PME_Poti_Einstellung2.Text)
            End If

            ReadParameterDW(102, 0, 100, txt_IW_PME_Beschleunigung.Text)
            ReadParameterDW(103, 0, 100, txt_IW_PME_Verzoegerung.Text)
            ' The remaining position slots are 613 subindex 0, 2, 4, 5 and 6. Subindex 1 and 3
            ' were read into the retracted and extended boxes above, each with the same offset
            ' handling.
            ReadParameterDW(613, 0, 1000, txt_IW_PME_Pos2.Text)
            Add_Offset(txt_IW_PME_Pos2.Text)
            ReadParameterDW(613, 2, 1000, txt_IW_PME_Pos4.Text)
            Add_Offset(txt_IW_PME_Pos4.Text)
            ReadParameterDW(613, 4, 1000, txt_IW_PME_Pos6.Text)
            Add_Offset(txt_IW_PME_Pos6.Text)
            ReadParameterDW(613, 5, 1000, txt_IW_PME_Pos7.Text)
            Add_Offset(txt_IW_PME_Pos7.Text)
            ReadParameterDW(613, 6, 1000, txt_IW_PME_Pos8.Text)
            Add_Offset(txt_IW_PME_Pos8.Text)


            tab_Customer_Settings_was_read = True
        End If

        ' Advanced configuration section. It also rereads the 613 subindex 57 to 62 area for the
        ' analog output settings and, at the end, the one parameter chosen in the numeric
        ' up-downs.
        If tab_Customer_Advance_Config_activ = True And ControlWord.Bit0 = 0 Then
            ReadParameterDW(613, 61, 1000, txt_IW_PME_Range_Aout.Text)
            ReadParameterDW(613, 62, 1000, txt_IW_PME_Rotation_Aout.Text)
            ReadParameterDW(611, 0, 10, txt_IW_PME_Pfaktor.Text)
            ReadParameterDW(612, 0, 10, txt_IW_PME_PositionWindow.Text)
            ReadParameterDW(625, 0, 100, txt_IW_PME_HystereseDigitalOutput.Text)
            ReadParameterDW(107, 0, 100, txt_IW_PME_Bremseneinfallzeit.Text)
            ReadParameterDW(114, 0, 100, txt_IW_PME_Bremsenlueftzeit.Text)
            ReadParameterDW(208, 0, 100, txt_IW_PME_m_Stator_Widerstand.Text)
            ReadParameterDW(220, 0, 1, para)    '0=AUS 1=EIN
            ' The identification setting is shown by its text in the combo box list rather than as
            ' a number. For example, para 0 shows the first entry.
            txt_IW_PME_Motor_Parameteridentifikation.Text = cbo_PME_Motor_Parameteridentifikation.Items(para).ToString
            ' Free parameter read: address, subindex and factor come straight from the three
            ' numeric up-downs, so the user can inspect any parameter on each tick while this tab
            ' is active.
            ReadParameterDW(nud_PME_Parameter_Adresse.Value, nud_PME_Parameter_Subadresse.Value, nud_PME_Parameter_Faktor.Value, txt_IW_Parameter_Wert.Text)

            tab_Customer_Advance_Config_was_read = True
        End If

        ' The current error is read on every tick with factor 1, independent of any tab, so the
        ' jog logic below always has a value. The errors and help sections later reread parameter
        ' 700 into the same box with factor 10, and the checks further down also accept "14.7",
        ' "14,7", "14.8" and "14,8".
        ReadParameterDW(700, 0, 1, txt_IW_Stoerung_aktuell.Text)
        If txt_IW_Stoerung_aktuell.Text = "0" Then
            pb_Errors.Visible = False
        Else
            pb_Errors.Visible = True
        End If

        ' Back in range only when neither code 147 nor 148 is present and neither latch is set.
        ' Only then are all jog buttons re-enabled.
        If txt_IW_Stoerung_aktuell.Text <> "147" And txt_IW_Stoerung_aktuell.Text <> "148" And Out_Of_Pos_High = 0 And Out_Of_Pos_Low = 0 Then
            Label70.Text = "Position In Range"
            Label70.Visible = False
            btnJogLeft_slow.Enabled = True
            btnJogLeft.Enabled = True
            btnJogRight.Enabled = True
            btnJogRight_slow.Enabled = True
            bt_jog.Enabled = True
        End If
        ' And binds tighter than Or, so this is (147 with a positive gear ratio) or (148 with a
        ' negative one) or the latch. The sign of the ratio swaps which code means extended. For
        ' example, code 148 with ratio -5 lands here. An empty ratio box gives Val 0, so only the
        ' latch can match.
        If txt_IW_Stoerung_aktuell.Text = "147" And Val(txt_IW_ParA_G_Uebersetzung.Text) > 0 Or txt_IW_Stoerung_aktuell.Text = "148" And Val(txt_IW_ParA_G_Uebersetzung.Text) < 0 Or Out_Of_Pos_High = 1 Then
            Label70.Text = "Position Out Of Range (Extended)"
            Label70.Visible = True
            CB_Bigger_Range.Visible = True
            ' Latching the flag keeps this branch active on later ticks even after the error code
            ' disappears, until the range check further down clears it.
            Out_Of_Pos_High = 1
            ' With the bigger range allowed, only the slow left jog stays usable, the one
            ' direction offered for leaving the extended end. Without it, every jog button is
            ' disabled.
            If CB_Bigger_Range.Checked = True Then
                btnJogLeft_slow.Enabled = True
                btnJogLeft.Enabled = False
                btnJogRight.Enabled = False
                btnJogRight_slow.Enabled = False
                bt_jog.Enabled = False
            Else
                btnJogLeft_slow.Enabled = False
                btnJogLeft.Enabled = False
                btnJogRight.Enabled = False
                btnJogRight_slow.Enabled = False
                bt_jog.Enabled = False
            End If
        End If
        ' Mirror of the extended case: (148 with a positive ratio) or (147 with a negative ratio)
        ' or the latch. Here only the slow right jog is allowed. If both latches are set, this
        ' block runs last, so its label and buttons win.
        If txt_IW_Stoerung_aktuell.Text = "148" And Val(txt_IW_ParA_G_Uebersetzung.Text) > 0 Or txt_IW_Stoerung_aktuell.Text = "147" And Val(txt_IW_ParA_G_Uebersetzung.Text) < 0 Or Out_Of_Pos_Low = 1 Then
            Label70.Text = "Position Out Of Range (Retracted)"
            Label70.Visible = True
            CB_Bigger_Range.Visible = True
            Out_Of_Pos_Low = 1
            If CB_Bigger_Range.Checked = True Then
                btnJogLeft_slow.Enabled = False
                btnJogLeft.Enabled = False
                btnJogRight.Enabled = False
                btnJogRight_slow.Enabled = True
                bt_jog.Enabled = False
            Else
                btnJogLeft_slow.Enabled = False
                btnJogLeft.Enabled = False
                btnJogRight.Enabled = False
                btnJogRight_slow.Enabled = False
                bt_jog.Enabled = False
            End If
        End If

        ' Errors section. Subindex 0 to 4 of parameters 701 to 706 fill the boxes numbered 1 to 5,
        ' so row n of the fault history always comes from subindex n-1 of each parameter.
        If tab_Errors_activ = True And ControlWord.Bit0 = 0 Then

            ReadParameterDW(700, 0, 10, txt_IW_Stoerung_aktuell.Text)
            ReadParameterDW(700, 1, 10, txt_IW_Warnung_aktuell.Text)
            ReadParameterDW(700, 2, 10, txt_IW_Stoerung_Grund_Einschaltsperre.Text)
            ReadParameterDW(701, 0, 10, txt_IW_Stoerung_Letzte_1.Text)
            ReadParameterDW(701, 1, 10, txt_IW_Stoerung_Letzte_2.Text)
            ReadParameterDW(701, 2, 10, txt_IW_Stoerung_Letzte_3.Text)
            ReadParameterDW(701, 3, 10, txt_IW_Stoerung_Letzte_4.Text)
            ReadParameterDW(701, 4, 10, txt_IW_Stoerung_Letzte_5.Text)
            ReadParameterDW(702, 0, 10, txt_freq_LF_1.Text)
            ReadParameterDW(702, 1, 10, txt_freq_LF_2.Text)
            ReadParameterDW(702, 2, 10, txt_freq_LF_3.Text)
            ReadParameterDW(702, 3, 10, txt_freq_LF_4.Text)
            ReadParameterDW(702, 4, 10, txt_freq_LF_5.Text)

            ReadParameterDW(703, 0, 10, txt_Current_LF_1.Text)
            ReadParameterDW(703, 1, 10, txt_Current_LF_2.Text)
            ReadParameterDW(703, 2, 10, txt_Current_LF_3.Text)
            ReadParameterDW(703, 3, 10, txt_Current_LF_4.Text)
            ReadParameterDW(703, 4, 10, txt_Current_LF_5.Text)

            ReadParameterDW(704, 0, 1, txt_Voltage_LF_1.Text)
            ReadParameterDW(704, 1, 1, txt_Voltage_LF_2.Text)
            ReadParameterDW(704, 2, 1, txt_Voltage_LF_3.Text)
            ReadParameterDW(704, 3, 1, txt_Voltage_LF_4.Text)
            ReadParameterDW(704, 4, 1, txt_Voltage_LF_5.Text)

            ReadParameterDW(705, 0, 1, txt_Voltage_IC_LF_1.Text)
            ReadParameterDW(705, 1, 1, txt_Voltage_IC_LF_2.Text)
            ReadParameterDW(705, 2, 1, txt_Voltage_IC_LF_3.Text)
            ReadParameterDW(705, 3, 1, txt_Voltage_IC_LF_4.Text)
            ReadParameterDW(705, 4, 1, txt_Voltage_IC_LF_5.Text)

            ReadParameterDW(706, 0, 1, txt_P_Set_LF_1.Text)
            ReadParameterDW(706, 1, 1, txt_P_Set_LF_2.Text)
            ReadParameterDW(706, 2, 1, txt_P_Set_LF_3.Text)
            ReadParameterDW(706, 3, 1, txt_P_Set_LF_4.Text)
            ReadParameterDW(706, 4, 1, txt_P_Set_LF_5.Text)


            tab_Errors_was_read = True
        End If

        ' Help and diagnostics section. It mostly shows raw readings, apart from a few
        ' drive-type-dependent fields and a block of 613 values.
        If tab_Help_activ = True And ControlWord.Bit0 = 0 Then

            ReadParameterDW(700, 0, 10, txt_Status_actuell_error.Text)
            ReadParameterDW(700, 1, 10, txt_Status_actuell_warning.Text)
            ReadParameterDW(700, 2, 10, txt_Status_reason_switch_off.Text)
            ReadParameterDW(709, 0, 10, txt_Voltage_Pot1.Text)
            ReadParameterDW(709, 1, 10, txt_Voltage_Pot2.Text)
            ReadParameterDW(709, 2, 10, txt_Voltage_Ext_AIN1.Text)
            ReadParameterDW(709, 3, 10, txt_Voltage_Ext_AIN2.Text)
            ReadParameterDW(710, 0, 1, txt_Voltage_Ext_Aout1.Text)
            ReadParameterDW(710, 1, 1, txt_Voltage_Ext_Aout2.Text)

            ReadParameterDW(707, 0, 10, txt_Software_Version1.Text)
            ReadParameterDW(707, 1, 10, txt_Software_Version2.Text)
            ReadParameterDW(707, 2, 10, txt_Software_Version3.Text)


            ReadParameterDW(714, 0, 100, txt_Unit_under_Power.Text)
            ReadParameterDW(715, 0, 100, txt_Unit_in_action.Text)
            ReadParameterDW(739, 0, 1, txt_Temp_coolingplate_FC.Text)
            ReadParameterDW(739, 1, 1, txt_Temp_Inside_FC.Text)
            ReadParameterDW(737, 0, 1, txt_Proz_Breakresistor.Text)
            ReadParameterDW(738, 0, 1, txt_Motor_Auslastung.Text)
            ReadParameterDW(747, 0, 1, txt_Voltage_range_FC.Text)
            ReadParameterDW(748, 0, 1, txt_Can_Open_status.Text)

            ' The DIP switch status is only read on Type_of_FC 2. For every other type the box is
            ' blanked so a stale value is not shown.
            If Type_of_FC = 2 Then
                ReadParameterDW(749, 0, 1, txt_Status_DIP_switches.Text)
            Else
                txt_Status_DIP_switches.Text = ""
            End If

            ReadParameterDW(741, 0, 1, tb_Statuswort.Text)

            ReadParameterDW(743, 0, 100, txt_Type_Power_FC.Text)
            ReadParameterDW(744, 0, 1, txt_Type_Version_FC.Text)
            ReadParameterDW(728, 0, 1, txt_Input_Voltage.Text)
            ReadParameterDW(736, 0, 1, txt_Middle_Voltage.Text)
            ReadParameterDW(722, 0, 1, txt_Output_Voltage.Text)
            ReadParameterDW(732, 0, 10, txt_Current_Phase_U.Text)
            ReadParameterDW(733, 0, 10, txt_Current_Phase_V.Text)
            ReadParameterDW(734, 0, 10, txt_Current_Phase_W.Text)

            ReadParameterDW(750, 0, 1, txt_Stat_Overcurrent.Text)
            ReadParameterDW(751, 0, 1, txt_Stat_Overvoltage.Text)
            ReadParameterDW(752, 0, 1, txt_Stat_Netzfehler.Text)
            ReadParameterDW(753, 0, 1, txt_Stat_Overtemp.Text)
            ReadParameterDW(754, 0, 1, txt_Stat_loose_Parameter.Text)
            ReadParameterDW(755, 0, 1, txt_Stat_system_fault.Text)
            ReadParameterDW(756, 0, 1, txt_Stat_Time_out.Text)
            ReadParameterDW(757, 0, 1, txt_Stat_customer_error.Text)

            ' Copies the star/delta text that the Welletra settings section fills from parameter
            ' 207, so on the first tick it still holds whatever that box contained before.
            txt_IW_PME_Star_Delta_Wiring.Text = 0
            txt_IW_PME_Star_Delta_Wiring.Text = txt_IW_ParA_M_Motorschaltung.Text
            txt_Prog_FC_Version.Text = Type_of_FC

            ' Parameter 613 subindex 19 to 28 go into boxes whose numbers are one higher
            ' (tb_613_20 receives subindex 19). The same shift continues in the named boxes that
            ' follow.
            ReadParameterDW(613, 19, 1000, tb_613_20.Text)
            ReadParameterDW(613, 20, 1000, tb_613_21.Text)
            ReadParameterDW(613, 21, 1000, tb_613_22.Text)
            ReadParameterDW(613, 22, 1000, tb_613_23.Text)
            ReadParameterDW(613, 23, 1000, tb_613_24.Text)
            ReadParameterDW(613, 24, 1000, tb_613_25.Text)
            ReadParameterDW(613, 25, 1000, tb_613_26.Text)
            ReadParameterDW(613, 26, 1000, tb_613_27.Text)
            ReadParameterDW(613, 27, 1000, tb_613_28.Text)
            ReadParameterDW(613, 28, 1000, tb_613_29.Text)
            ReadParameterDW(613, 29, 1000, tb_Drehung_1_10P_Hub.Text)
            ReadParameterDW(613, 30, 1000, tb_Drehung_11_20P_Hub.Text)
            ReadParameterDW(613, 31, 1000, tb_Drehung_21_30P_Hub.Text)
            ReadParameterDW(613, 32, 1000, tb_Drehung_31_40P_Hub.Text)
            ReadParameterDW(613, 33, 1000, tb_Drehung_41_50P_Hub.Text)
            ReadParameterDW(613, 34, 1000, tb_Drehung_51_60P_Hub.Text)
            ReadParameterDW(613, 35, 1000, tb_Drehung_61_70P_Hub.Text)
            ReadParameterDW(613, 36, 1000, tb_Drehung_71_80P_Hub.Text)
            ReadParameterDW(613, 37, 1000, tb_Drehung_81_90P_Hub.Text)
            ReadParameterDW(613, 38, 1000, tb_Drehung_91_100P_Hub.Text)
            ReadParameterDW(613, 39, 1000, tb_Betriebsstunden_EPS.Text)
            ReadParameterDW(613, 40, 1000, tb_Betriebstunden_in_Betrieb.Text)
            ReadParameterDW(613, 41, 1000, tb_Anzahl_Umdrehungen_1000.Text)
            ReadParameterDW(613, 42, 1000, tb_Anzahl_Umdrehungen_10000000.Text)
            ReadParameterDW(613, 43, 1000, tb_Reserve44.Text)
            ReadParameterDW(613, 44, 1000, tb_Anzahl_Pos_Eingefahren_erreicht.Text)
            ReadParameterDW(613, 45, 1000, tb_Anzahl_Pos_Ausgefahren_erreicht.Text)
            ReadParameterDW(613, 46, 1000, tb_min_Pos_unterschritten.Text)
            ReadParameterDW(613, 47, 1000, tb_max_Pos_ueberschritten.Text)
            ReadParameterDW(613, 48, 1000, tb_Fehlermeldung.Text)
            ReadParameterDW(613, 49, 1000, tb_Serien_Nr_EPS_Can.Text)
            ReadParameterDW(613, 50, 1000, tb_Software_Version_EPS_Can.Text)
            ' Subindex 51 is not read. Its box is set to "0", and subindex 52 is read with factor
            ' 1 rather than 1000 like its neighbours.
            tb_Reserve_52.Text = "0"
            ReadParameterDW(613, 52, 1, tb_Reserve_53.Text)
            ReadParameterDW(613, 53, 1000, tb_Reserve_54.Text)
            ReadParameterDW(613, 54, 1000, tb_TordaRio_Version_Option.Text)
            ReadParameterDW(613, 55, 1000, tb_Offset_absolut_min_Pos.Text)
            ReadParameterDW(613, 56, 1000, tb_Offset_absolut_max_Pos.Text)
            ReadParameterDW(613, 57, 1000, tb_Schaltpunkt_Out1_SC_Pin10.Text)
            ReadParameterDW(613, 58, 1000, tb_Schaltpunkt_Out2_SC_Pin11.Text)
            ReadParameterDW(613, 59, 1000, tb_Schaltpunkt_Relais1_Pin8.Text)
            ReadParameterDW(613, 60, 1000, tb_Schaltpunkt_Relais2_Pin9.Text)
            ReadParameterDW(613, 61, 1000, tb_Analogausgang_Wertebereich.Text)
            ReadParameterDW(613, 62, 1000, tb_Analogausgang_Drehsinn.Text)
            ReadParameterDW(616, 0, 1000, tb_Min_Pos.Text)
            ReadParameterDW(613, 55, 1000, tb_Min_Pos_Offset.Text)
            ReadParameterDW(613, 56, 1000, tb_Max_Pos_Offset.Text)
            ReadParameterDW(615, 0, 1000, tb_Max_Pos.Text)

            'end read tab help value

            tab_Help_was_read = True
        End If

        ' Gated on the Welletra settings having been read once, not on an _activ flag or
        ' ControlWord.Bit0. Because that section runs later in this method, the bus block first
        ' runs on the second tick and then on every tick.
        If tab_Welletra_Settings_was_read = True Then

            ' Type_of_FC 2 reports bus status in parameter 748. Bit 3 (value 8) decides whether
            ' the send and cancel buttons work while the bus tab is active. For example, 12 And 8
            ' = 8 enables them and 4 And 8 = 0 disables them. With the tab inactive they are
            ' always enabled.
            If Type_of_FC = 2 Then


                ReadParameterDW(748, 0, 1, tb_Systembus_Status.Text)
                If tab_BusSettings_activ = True And (Val(tb_Systembus_Status.Text) And 8) = 0 Then
                    cbt_BusPara_Send.Enabled = False
                    cbt_BusPara_Cancel.Enabled = False
                Else
                    cbt_BusPara_Send.Enabled = True
                    cbt_BusPara_Cancel.Enabled = True
                End If

                ' EM_No_Bus_Module_Show_only_one_time makes the message appear once per run, and
                ' only while the bus tab is active and the drive is marked bus-controlled. The raw
                ' status value is appended to the text.
                If tab_BusSettings_activ = True And (Val(tb_Systembus_Status.Text) And 8) = 0 And EM_No_Bus_Module_Show_only_one_time = 0 And cb_Bus_Controlled.Checked = True Then
                    MsgBox("No Field Bus Module is detected !" & vbNewLine & vbNewLine & "Please check the internal connection !" & tb_Systembus_Status.Text)
                    EM_No_Bus_Module_Show_only_one_time = 1
                End If

            End If


            ' Type_of_FC 5 reads parameter 746 instead and uses a numeric threshold rather than a
            ' bit. For example, 1535 disables the buttons and 1536 enables them.
            If Type_of_FC = 5 Then


                ReadParameterDW(746, 0, 1, tb_Systembus_Status.Text)
                If tab_BusSettings_activ = True And Val(tb_Systembus_Status.Text) < 1536 Then
                    cbt_BusPara_Send.Enabled = False
                    cbt_BusPara_Cancel.Enabled = False
                Else
                    cbt_BusPara_Send.Enabled = True
                    cbt_BusPara_Cancel.Enabled = True
                End If

                If tab_BusSettings_activ = True And Val(tb_Systembus_Status.Text) < 1536 And EM_No_Bus_Module_Show_only_one_time = 0 And cb_Bus_Controlled.Checked = True Then
                    MsgBox("No Field Bus Module is detected !" & vbNewLine & vbNewLine & "Please check the internal connection !" & tb_Systembus_Status.Text)
                    EM_No_Bus_Module_Show_only_one_time = 1
                End If

            End If


            If tab_BusSettings_activ = True Then
                ' Address and baud rate are read into SelectedIndex, so the value selects the list
                ' entry directly. An index outside the list makes the setter throw and ends the
                ' tick at Schluss. On Type_of_FC 5, a status from 1536 up to but not including
                ' 5376 only hides those controls.
                If (Type_of_FC = 2 And cb_Bus_Controlled.Checked = True And cb_PROFIBUS.Checked = True) Or (Type_of_FC = 5 And Val(tb_Systembus_Status.Text) >= 1536 And Val(tb_Systembus_Status.Text) < 5376) Then
                    If Type_of_FC = 2 Then


                        ReadParameterDW(180, 0, 1, cb_IW_Bus_Adress.SelectedIndex)
                        ReadParameterDW(181, 0, 1, cb_IW_Bus_BaudRate.SelectedIndex)
                        Label77.Visible = True
                        cb_IW_Bus_Adress.Visible = True
                        cb_BusAdress.Visible = False
                        Label78.Visible = True
                        cb_IW_Bus_BaudRate.Visible = True
                        cb_Bus_BaudRate.Visible = False
                        Label78.Visible = True
                    End If

                    If Type_of_FC = 5 Then


                        Label77.Visible = False
                        cb_IW_Bus_Adress.Visible = False
                        cb_BusAdress.Visible = False
                        Label78.Visible = False
                        cb_IW_Bus_BaudRate.Visible = False
                        cb_Bus_BaudRate.Visible = False
                    End If

                End If
            End If

            ' Bus setpoints 1 to 3 come from subindex 0, 4 and 8 of parameter 546 on Type_of_FC 2,
            ' but from separate parameters 546, 547 and 548 (subindex 0) on Type_of_FC 5. Other
            ' types leave the selections unchanged.
            If Type_of_FC = 2 Then


                ReadParameterDW(546, 0, 1, cb_IW_Bus_Setpoint1.SelectedIndex)
            Else
                If Type_of_FC = 5 Then


                    ReadParameterDW(546, 0, 1, cb_IW_Bus_Setpoint1.SelectedIndex)
                End If
            End If

            If Type_of_FC = 2 Then


                ReadParameterDW(546, 4, 1, cb_IW_Bus_Setpoint2.SelectedIndex)
            Else
                If Type_of_FC = 5 Then


                    ReadParameterDW(547, 0, 1, cb_IW_Bus_Setpoint2.SelectedIndex)
                End If
            End If

            If Type_of_FC = 2 Then


                ReadParameterDW(546, 8, 1, cb_IW_Bus_Setpoint3.SelectedIndex)
            Else
                If Type_of_FC = 5 Then


                    ReadParameterDW(548, 0, 1, cb_IW_Bus_Setpoint3.SelectedIndex)
                End If
            End If


            ' Actual values follow the same pattern: 543 subindex 0, 4 and 8 for type 2, and
            ' parameters 543, 544 and 545 for type 5.
            If Type_of_FC = 2 Then


                ReadParameterDW(543, 0, 1, cb_IW_Actual_Bus_Value1.SelectedIndex)
            Else
                If Type_of_FC = 5 Then


                    ReadParameterDW(543, 0, 1, cb_IW_Actual_Bus_Value1.SelectedIndex)
                End If
            End If

            If Type_of_FC = 2 Then


                ReadParameterDW(543, 4, 1, cb_IW_Actual_Bus_Value2.SelectedIndex)
            Else
                If Type_of_FC = 5 Then


                    ReadParameterDW(544, 0, 1, cb_IW_Actual_Bus_Value2.SelectedIndex)
                End If
            End If


            If Type_of_FC = 2 Then


                ReadParameterDW(543, 8, 1, cb_IW_Actual_Bus_Value3.SelectedIndex)
            Else
                If Type_of_FC = 5 Then


                    ReadParameterDW(545, 0, 1, cb_IW_Actual_Bus_Value3.SelectedIndex)
                End If
            End If


            ' The control word source (509) is read here and again on every tick further down, so
            ' the bus tab's combo stays current even while this section is skipped.
            ReadParameterDW(481, 8, 1, cb_IW_Function_Statusword_Bit10.SelectedIndex)
            ReadParameterDW(481, 9, 1, cb_IW_Function_Statusword_Bit13.SelectedIndex)
            ReadParameterDW(509, 0, 1, cb_IW_Source_Controlword.SelectedIndex)

            ReadParameterDW(560, 0, 1, txt_IW_ParA_SpeicherMode_BP.Text)

            ' The bus diagnostics for type 2 require the drive to be marked bus-controlled.
            ' Reading 746 into tb_Systembus_Status replaces the 748 value, but only after the
            ' checks above have already used it, so those checks still test 748.
            If Type_of_FC = 2 And cb_Bus_Controlled.Checked = True Then
                ReadParameterDW(170, 0, 1, tb_Bus_Actual_Fault.Text)
                ReadParameterDW(170, 1, 1, tb_Bus_last_Fault.Text)
                ReadParameterDW(173, 0, 1, tb_Bus_Unit_Status.Text)
                ReadParameterDW(174, 0, 1, tb_Bus_Unit_Status_Digital_Inputs.Text)
                ReadParameterDW(176, 1, 1, tb_bus_Control_Word.Text)
                ReadParameterDW(176, 2, 1, tb_bus_Setpoint1.Text)
                ReadParameterDW(176, 3, 1, tb_bus_Setpoint2.Text)
                ReadParameterDW(176, 4, 1, tb_bus_Setpoint3.Text)
                ReadParameterDW(177, 1, 1, tb_bus_Status_Word.Text)
                ReadParameterDW(177, 2, 1, tb_bus_actual_val1.Text)
                ReadParameterDW(177, 3, 1, tb_bus_actual_val2.Text)
                ReadParameterDW(177, 4, 1, tb_bus_actual_val3.Text)

                ReadParameterDW(746, 0, 1, tb_Systembus_Status.Text)
                If Type_of_FC = 2 And cb_Bus_Controlled.Checked = True And cb_PROFINET.Checked = True Then
                    ReadParameterDW(185, 0, 1, tb_IP_1.Text)
                    ReadParameterDW(185, 1, 1, tb_IP_2.Text)
                    ReadParameterDW(185, 2, 1, tb_IP_3.Text)
                    ReadParameterDW(185, 3, 1, tb_IP_4.Text)

                    ReadParameterDW(186, 0, 1, tb_Sub_Net_1.Text)
                    ReadParameterDW(186, 1, 1, tb_Sub_Net_2.Text)
                    ReadParameterDW(186, 2, 1, tb_Sub_Net_3.Text)
                    ReadParameterDW(186, 3, 1, tb_Sub_Net_4.Text)

                    ' The configured address and subnet (160, 161) are read once per run.
                    ' read_param_160_161 then stays True, so later ticks leave whatever is typed
                    ' into the set boxes untouched. The live values from 185 and 186 are refreshed
                    ' on every tick.
                    If read_param_160_161 = False Then
                        ReadParameterDW(160, 0, 1, tb_ip_set_1.Text)
                        ReadParameterDW(160, 1, 1, tb_ip_set_2.Text)
                        ReadParameterDW(160, 2, 1, tb_ip_set_3.Text)
                        ReadParameterDW(160, 3, 1, tb_ip_set_4.Text)

                        ReadParameterDW(161, 0, 1, tb_Sub_Net_Set_1.Text)
                        ReadParameterDW(161, 1, 1, tb_Sub_Net_Set_2.Text)
                        ReadParameterDW(161, 2, 1, tb_Sub_Net_Set_3.Text)
                        ReadParameterDW(161, 3, 1, tb_Sub_Net_Set_4.Text)
                        read_param_160_161 = True
                    End If

                End If
            End If

            ' Type_of_FC 5 has no fault or unit-status fields on this page, so they are hidden.
            ' Control and status words are taken from 740 and 741 instead of 176 and 177.
            If Type_of_FC = 5 Then
                Label82.Visible = False
                tb_Bus_Actual_Fault.Visible = False
                Label83.Visible = False
                tb_Bus_last_Fault.Visible = False
                Label84.Visible = False
                tb_Bus_Unit_Status.Visible = False
                Label85.Visible = False
                tb_Bus_Unit_Status_Digital_Inputs.Visible = False

                ReadParameterDW(740, 0, 1, tb_bus_Control_Word.Text)
                ReadParameterDW(740, 1, 1, tb_bus_Setpoint1.Text)
                ReadParameterDW(740, 2, 1, tb_bus_Setpoint2.Text)
                ReadParameterDW(740, 3, 1, tb_bus_Setpoint3.Text)
                ReadParameterDW(741, 0, 1, tb_bus_Status_Word.Text)
                ReadParameterDW(741, 1, 1, tb_bus_actual_val1.Text)
                ReadParameterDW(741, 2, 1, tb_bus_actual_val2.Text)
                ReadParameterDW(741, 3, 1, tb_bus_actual_val3.Text)
                ReadParameterDW(746, 0, 1, tb_Systembus_Status.Text)
                ' A status from 5376 to 5631 inclusive switches to the address display. The
                ' address and baud combos are hidden and the live and configured network addresses
                ' are read as in the type 2 branch.
                If Type_of_FC = 5 And Val(tb_Systembus_Status.Text) >= 5376 And Val(tb_Systembus_Status.Text) <= 5631 Then
                    Label77.Visible = False
                    cb_IW_Bus_Adress.Visible = False
                    cb_BusAdress.Visible = False
                    Label78.Visible = False
                    cb_IW_Bus_BaudRate.Visible = False
                    cb_Bus_BaudRate.Visible = False
                    ReadParameterDW(185, 0, 1, tb_IP_1.Text)
                    ReadParameterDW(185, 1, 1, tb_IP_2.Text)
                    ReadParameterDW(185, 2, 1, tb_IP_3.Text)
                    ReadParameterDW(185, 3, 1, tb_IP_4.Text)

                    ReadParameterDW(186, 0, 1, tb_Sub_Net_1.Text)
                    ReadParameterDW(186, 1, 1, tb_Sub_Net_2.Text)
                    ReadParameterDW(186, 2, 1, tb_Sub_Net_3.Text)
                    ReadParameterDW(186, 3, 1, tb_Sub_Net_4.Text)

                    If read_param_160_161 = False Then
                        ReadParameterDW(160, 0, 1, tb_ip_set_1.Text)
                        ReadParameterDW(160, 1, 1, tb_ip_set_2.Text)
                        ReadParameterDW(160, 2, 1, tb_ip_set_3.Text)
                        ReadParameterDW(160, 3, 1, tb_ip_set_4.Text)

                        ReadParameterDW(161, 0, 1, tb_Sub_Net_Set_1.Text)
                        ReadParameterDW(161, 1, 1, tb_Sub_Net_Set_2.Text)
                        ReadParameterDW(161, 2, 1, tb_Sub_Net_Set_3.Text)
                        ReadParameterDW(161, 3, 1, tb_Sub_Net_Set_4.Text)
                        read_param_160_161 = True
                    End If
                End If

            End If

            ' Splits the control word into 16 single-bit boxes, one mask per bit. For example,
            ' 1151 = 1024 + 127 sets B0 to B6 and B10. A negative reading such as -32768 sets only
            ' B15, because the value becomes a two's-complement Long before the And. The status
            ' word block below works the same way.
            If Val(tb_bus_Control_Word.Text) And 1 Then
                tb_Bus_CW_B0.Text = 1
            Else
                tb_Bus_CW_B0.Text = 0
            End If

            If Val(tb_bus_Control_Word.Text) And 2 Then
                tb_Bus_CW_B1.Text = 1
            Else
                tb_Bus_CW_B1.Text = 0
            End If

            If Val(tb_bus_Control_Word.Text) And 4 Then
                tb_Bus_CW_B2.Text = 1
            Else
                tb_Bus_CW_B2.Text = 0
            End If

            If Val(tb_bus_Control_Word.Text) And 8 Then
                tb_Bus_CW_B3.Text = 1
            Else
                tb_Bus_CW_B3.Text = 0
            End If

            If Val(tb_bus_Control_Word.Text) And 16 Then
                tb_Bus_CW_B4.Text = 1
            Else
                tb_Bus_CW_B4.Text = 0
            End If

            If Val(tb_bus_Control_Word.Text) And 32 Then
                tb_Bus_CW_B5.Text = 1
            Else
                tb_Bus_CW_B5.Text = 0
            End If

            If Val(tb_bus_Control_Word.Text) And 64 Then
                tb_Bus_CW_B6.Text = 1
            Else
                tb_Bus_CW_B6.Text = 0
            End If

            If Val(tb_bus_Control_Word.Text) And 128 Then
                tb_Bus_CW_B7.Text = 1
            Else
                tb_Bus_CW_B7.Text = 0
            End If

            If Val(tb_bus_Control_Word.Text) And 256 Then
                tb_Bus_CW_B8.Text = 1
            Else
                tb_Bus_CW_B8.Text = 0
            End If

            If Val(tb_bus_Control_Word.Text) And 512 Then
                tb_Bus_CW_B9.Text = 1
            Else
                tb_Bus_CW_B9.Text = 0
            End If

            If Val(tb_bus_Control_Word.Text) And 1024 Then
                tb_Bus_CW_B10.Text = 1
            Else
                tb_Bus_CW_B10.Text = 0
            End If

            If Val(tb_bus_Control_Word.Text) And 2048 Then
                tb_Bus_CW_B11.Text = 1
            Else
                tb_Bus_CW_B11.Text = 0
            End If

            If Val(tb_bus_Control_Word.Text) And 4096 Then
                tb_Bus_CW_B12.Text = 1
            Else
                tb_Bus_CW_B12.Text = 0
            End If

            If Val(tb_bus_Control_Word.Text) And 8192 Then
                tb_Bus_CW_B13.Text = 1
            Else
                tb_Bus_CW_B13.Text = 0
            End If

            If Val(tb_bus_Control_Word.Text) And 16384 Then
                tb_Bus_CW_B14.Text = 1
            Else
                tb_Bus_CW_B14.Text = 0
            End If

            If Val(tb_bus_Control_Word.Text) And 32768 Then
                tb_Bus_CW_B15.Text = 1
            Else
                tb_Bus_CW_B15.Text = 0
            End If

            ' Statusword

            If Val(tb_bus_Status_Word.Text) And 1 Then
                tb_Bus_SW_B0.Text = 1
            Else
                tb_Bus_SW_B0.Text = 0
            End If

            If Val(tb_bus_Status_Word.Text) And 2 Then
                tb_Bus_SW_B1.Text = 1
            Else
                tb_Bus_SW_B1.Text = 0
            End If

            If Val(tb_bus_Status_Word.Text) And 4 Then
                tb_Bus_SW_B2.Text = 1
            Else
                tb_Bus_SW_B2.Text = 0
            End If

            If Val(tb_bus_Status_Word.Text) And 8 Then
                tb_Bus_SW_B3.Text = 1
            Else
                tb_Bus_SW_B3.Text = 0
            End If

            If Val(tb_bus_Status_Word.Text) And 16 Then
                tb_Bus_SW_B4.Text = 1
            Else
                tb_Bus_SW_B4.Text = 0
            End If

            If Val(tb_bus_Status_Word.Text) And 32 Then
                tb_Bus_SW_B5.Text = 1
            Else
                tb_Bus_SW_B5.Text = 0
            End If

            If Val(tb_bus_Status_Word.Text) And 64 Then
                tb_Bus_SW_B6.Text = 1
            Else
                tb_Bus_SW_B6.Text = 0
            End If

            If Val(tb_bus_Status_Word.Text) And 128 Then
                tb_Bus_SW_B7.Text = 1
            Else
                tb_Bus_SW_B7.Text = 0
            End If

            If Val(tb_bus_Status_Word.Text) And 256 Then
                tb_Bus_SW_B8.Text = 1
            Else
                tb_Bus_SW_B8.Text = 0
            End If

            If Val(tb_bus_Status_Word.Text) And 512 Then
                tb_Bus_SW_B9.Text = 1
            Else
                tb_Bus_SW_B9.Text = 0
            End If

            If Val(tb_bus_Status_Word.Text) And 1024 Then
                tb_Bus_SW_B10.Text = 1
            Else
                tb_Bus_SW_B10.Text = 0
            End If

            If Val(tb_bus_Status_Word.Text) And 2048 Then
                tb_Bus_SW_B11.Text = 1
            Else
                tb_Bus_SW_B11.Text = 0
            End If

            If Val(tb_bus_Status_Word.Text) And 4096 Then
                tb_Bus_SW_B12.Text = 1
            Else
                tb_Bus_SW_B12.Text = 0
            End If

            If Val(tb_bus_Status_Word.Text) And 8192 Then
                tb_Bus_SW_B13.Text = 1
            Else
                tb_Bus_SW_B13.Text = 0
            End If

            If Val(tb_bus_Status_Word.Text) And 16384 Then
                tb_Bus_SW_B14.Text = 1
            Else
                tb_Bus_SW_B14.Text = 0
            End If

            If Val(tb_bus_Status_Word.Text) And 32768 Then
                tb_Bus_SW_B15.Text = 1
            Else
                tb_Bus_SW_B15.Text = 0
            End If

            'Special Parameter 
            ReadParameterDW(nud_PME_Parameter_Adresse_BP.Value, nud_PME_Parameter_Subadresse_BP.Value, nud_PME_Parameter_Faktor_BP.Value, txt_IW_Parameter_Wert_BP.Text)


            tab_BusSettings_was_read = True
        End If


        ' Welletra settings section. It supplies the rated frequency, rated speed, gear ratios and
        ' position limits that the customer settings, speed and cylinder drawing use. Because it
        ' runs after those consumers, they see its values from the following tick on.
        If tab_Welletra_Settings_activ = True And ControlWord.Bit0 = 0 Then

            ReadParameterDW(616, 0, 1000, txt_IW_ParA_min_Pos.Text)
            ReadParameterDW(615, 0, 1000, txt_IW_ParA_max_Pos.Text)
            ReadParameterDW(301, 0, 1, txt_IW_ParA_Rotation_A_B.Text)
            ReadParameterDW(104, 0, 10, txt_IW_ParA_min_Frequenz.Text)
            ReadParameterDW(105, 0, 10, txt_IW_ParA_max_Frequenz.Text)
            ReadParameterDW(112, 0, 1, txt_IW_ParA_Drehmoment.Text)
            ReadParameterDW(201, 0, 10, txt_IW_ParA_M_Nennfrequenz.Text)  'P201
            ReadParameterDW(202, 0, 1, txt_IW_ParA_M_Nenndrehzahl.Text)  'P202
            ReadParameterDW(203, 0, 10, txt_IW_ParA_M_Nennstrom.Text)  'P203
            ReadParameterDW(204, 0, 1, txt_IW_ParA_M_Nennspannung.Text)  'P204
            ReadParameterDW(205, 0, 100, txt_IW_ParA_M_Nennleistung.Text)  'P205
            ReadParameterDW(206, 0, 100, txt_IW_ParA_M_cos_phi.Text)  'P206
            ReadParameterDW(207, 0, 1, para) '0=Stern 1=Dreieck
            ' Shows the wiring as text from the combo list, for example entry 0 for para 0. An
            ' index outside the list ends the tick before the gear ratios below are read.
            txt_IW_ParA_M_Motorschaltung.Text = cbo_ParA_M_Motorschaltung.Items(para).ToString

            ReadParameterDW(208, 0, 100, txt_IW_ParA_M_Stator_Widerstand.Text)
            ' Subindex 2 of 607 and 608 is the gear ratio pair used in the speed formulas, and
            ' subindex 1 is the motor encoder pair. An empty or zero ratio breaks those formulas.
            ReadParameterDW(607, 2, 1, txt_IW_ParA_G_Uebersetzung.Text)
            ReadParameterDW(608, 2, 1, txt_IW_ParA_G_Untersetzung.Text)
            ReadParameterDW(607, 1, 1, txt_IW_ParA_Geber_Motor_Uebersetzung.Text)
            ReadParameterDW(608, 1, 1, txt_IW_ParA_Geber_Motor_Untersetzung.Text)
            ReadParameterDW(220, 0, 1, para)    '0=AUS 1=EIN
            txt_IW_ParA_Motor_Parameteridentifikation.Text = cbo_ParA_Motor_Parameteridentifikation.Items(para).ToString

            ReadParameterDW(560, 0, 1, txt_IW_ParA_SpeicherMode.Text)

            ReadParameterDW(613, 55, 1000, txt_IW_ParA_min_Pos_Offset.Text)
            ReadParameterDW(613, 56, 1000, txt_IW_ParA_max_Pos_Offset.Text)
            ' Usable range = raw limits narrowed by the offsets. For example, min 0 with offset 5
            ' gives 5, and max 300 with offset 10 gives 290. Val reads empty text as 0, so a
            ' missing offset leaves the limit unchanged. These two values scale the cylinder
            ' drawing below.
            txt_CS_IW_ParA_min_Pos.Text = Val(txt_IW_ParA_min_Pos.Text) + Val(txt_IW_ParA_min_Pos_Offset.Text)
            txt_CS_IW_ParA_max_Pos.Text = Val(txt_IW_ParA_max_Pos.Text) - Val(txt_IW_ParA_max_Pos_Offset.Text)

            ReadParameterDW(555, 0, 1, txt_IW_ParA_Bremsenwiderstand_Chopper.Text)
            ReadParameterDW(556, 0, 1, txt_IW_ParA_Bremsenwiderstand_Wert.Text)
            ReadParameterDW(557, 0, 100, txt_IW_ParA_Bremsenwiderstand_Leistung.Text)
            ' Set only here, and it gates the bus section, which therefore first runs on the tick
            ' after this section completes.
            tab_Welletra_Settings_was_read = True

        End If


        ' Setpoint and actual position are read on every tick regardless of tabs. Both go through
        ' Add_Offset, so they are in the same frame as the offset-adjusted positions above.
        ReadParameterDW(602, 0, 1000, txt_SP_Position.Text)
        Add_Offset(txt_SP_Position.Text)


        ReadParameterDW(601, 0, 1000, txt_IW_Position.Text)

        Add_Offset(txt_IW_Position.Text)


        ReadParameterDW(717, 0, 1, txt_IW_Drehzahl.Text)

        If All_values_read > 0.8 Then
            ' Speed = Int(rpm / 60 / Uebersetzung · Untersetzung). For example, 1500 rpm gives 25;
            ' divided by 10 and multiplied by 4 gives 10. It waits for All_values_read > 0.8
            ' because the ratio boxes are only filled after the first tick.
            txt_IW_Geschwindigkeit.Text = Int(txt_IW_Drehzahl.Text / 60 / txt_IW_ParA_G_Uebersetzung.Text * txt_IW_ParA_G_Untersetzung.Text * 1) / 1
        End If


        ReadParameterDW(719, 0, 10, txt_IW_Motorstrom.Text)

        ReadParameterDW(720, 0, 10, txt_IW_Motorstrom_DM.Text)

        ReadParameterDW(708, 0, 1, txt_IW_Digitale_Eingaenge.Text)
        ReadParameterDW(711, 0, 1, txt_IW_Digitale_Ausgaenge.Text)
        ReadParameterDW(509, 0, 1, cb_IW_Source_Controlword.SelectedIndex)
        ' Each input bit fills its own box. For example, a value of 37 = 32 + 4 + 1 sets DIN6,
        ' DIN3 and DIN1 to 1 and the rest to 0. The outputs below are split the same way.
        If Val(txt_IW_Digitale_Eingaenge.Text) And 128 Then
            txt_IW_Digitale_Eingaenge_DIN8.Text = 1
        Else
            txt_IW_Digitale_Eingaenge_DIN8.Text = 0
        End If
        If Val(txt_IW_Digitale_Eingaenge.Text) And 64 Then
            txt_IW_Digitale_Eingaenge_DIN7.Text = 1
        Else
            txt_IW_Digitale_Eingaenge_DIN7.Text = 0
        End If
        If Val(txt_IW_Digitale_Eingaenge.Text) And 32 Then
            txt_IW_Digitale_Eingaenge_DIN6.Text = 1
        Else
            txt_IW_Digitale_Eingaenge_DIN6.Text = 0
        End If
        If Val(txt_IW_Digitale_Eingaenge.Text) And 16 Then
            txt_IW_Digitale_Eingaenge_DIN5.Text = 1
        Else
            txt_IW_Digitale_Eingaenge_DIN5.Text = 0
        End If
        If Val(txt_IW_Digitale_Eingaenge.Text) And 8 Then
            txt_IW_Digitale_Eingaenge_DIN4.Text = 1
        Else
            txt_IW_Digitale_Eingaenge_DIN4.Text = 0
        End If
        If Val(txt_IW_Digitale_Eingaenge.Text) And 4 Then
            txt_IW_Digitale_Eingaenge_DIN3.Text = 1
        Else
            txt_IW_Digitale_Eingaenge_DIN3.Text = 0
        End If
        If Val(txt_IW_Digitale_Eingaenge.Text) And 2 Then
            txt_IW_Digitale_Eingaenge_DIN2.Text = 1
        Else
            txt_IW_Digitale_Eingaenge_DIN2.Text = 0
        End If
        If Val(txt_IW_Digitale_Eingaenge.Text) And 1 Then
            txt_IW_Digitale_Eingaenge_DIN1.Text = 1
        Else
            txt_IW_Digitale_Eingaenge_DIN1.Text = 0
        End If

        If Val(txt_IW_Digitale_Ausgaenge.Text) And 128 Then
            txt_IW_Digitale_Ausgaenge_DOUT8.Text = 1
        Else
            txt_IW_Digitale_Ausgaenge_DOUT8.Text = 0
        End If
        If Val(txt_IW_Digitale_Ausgaenge.Text) And 64 Then
            txt_IW_Digitale_Ausgaenge_DOUT7.Text = 1
        Else
            txt_IW_Digitale_Ausgaenge_DOUT7.Text = 0
        End If
        If Val(txt_IW_Digitale_Ausgaenge.Text) And 32 Then
            txt_IW_Digitale_Ausgaenge_DOUT6.Text = 1
        Else
            txt_IW_Digitale_Ausgaenge_DOUT6.Text = 0
        End If
        If Val(txt_IW_Digitale_Ausgaenge.Text) And 16 Then
            txt_IW_Digitale_Ausgaenge_DOUT5.Text = 1
        Else
            txt_IW_Digitale_Ausgaenge_DOUT5.Text = 0
        End If
        If Val(txt_IW_Digitale_Ausgaenge.Text) And 8 Then
            txt_IW_Digitale_Ausgaenge_DOUT4.Text = 1
        Else
            txt_IW_Digitale_Ausgaenge_DOUT4.Text = 0
        End If
        If Val(txt_IW_Digitale_Ausgaenge.Text) And 4 Then
            txt_IW_Digitale_Ausgaenge_DOUT3.Text = 1
        Else
            txt_IW_Digitale_Ausgaenge_DOUT3.Text = 0
        End If
        If Val(txt_IW_Digitale_Ausgaenge.Text) And 2 Then
            txt_IW_Digitale_Ausgaenge_DOUT2.Text = 1
        Else
            txt_IW_Digitale_Ausgaenge_DOUT2.Text = 0
        End If
        If Val(txt_IW_Digitale_Ausgaenge.Text) And 1 Then
            txt_IW_Digitale_Ausgaenge_DOUT1.Text = 1
        Else
            txt_IW_Digitale_Ausgaenge_DOUT1.Text = 0
        End If


        ' And binds tighter than Or, so there are two ways out: bigger range checked, position
        ' strictly between the saved limits and a latch set; or bigger range unchecked with no
        ' 147/148 code in any of its text forms. Both clear the latches and hide the checkbox, so
        ' on the next tick the in-range block re-enables the jog buttons.
        If CB_Bigger_Range.Checked = True And txt_IW_Position.Text > Save_txt_IW_Para_min_pos And txt_IW_Position.Text < Save_txt_IW_Para_max_pos And (Out_Of_Pos_High = 1 Or Out_Of_Pos_Low = 1) Or CB_Bigger_Range.Checked = False And txt_IW_Stoerung_aktuell.Text <> "147" And txt_IW_Stoerung_aktuell.Text <> "14,7" And txt_IW_Stoerung_aktuell.Text <> "14.7" And txt_IW_Stoerung_aktuell.Text <> "148" And txt_IW_Stoerung_aktuell.Text <> "14,8" And txt_IW_Stoerung_aktuell.Text <> "14.8" Then
            CB_Bigger_Range.Checked = False
            CB_Bigger_Range.Visible = False
            Out_Of_Pos_High = False
            Out_Of_Pos_Low = False
        End If

        ' Type_of_FC 2 and 5 use the same parameters for these icons. Bit 4 (value 16) of 741
        ' subindex 4 shows the running icon, bit 0 without bit 4 shows the ready icon, and the
        ' lock icon hides only with the port open and a reason of 0. For example, 17 shows running
        ' and hides ready.
        If Type_of_FC = 2 Then
            ReadParameterDW(700, 0, 10, txt_IW_Error.Text)
            ReadParameterDW(700, 1, 10, txt_IW_Warning.Text)
            ReadParameterDW(700, 2, 10, txt_IW_Reason_not_to_start.Text)
            ReadParameterDW(741, 4, 1, txt_IW_Bus_Out_5.Text)

            ' Comparison binds tighter than And, so IsOpen = True gives True (-1) and the bitwise
            ' And keeps bit 4 of the value only while the port is open. A closed port gives 0 and
            ' hides the icon.
            If sp_ComConnection.IsOpen = True And Val(txt_IW_Bus_Out_5.Text) And 16 Then
                PB_FU_laeuft.Visible = True
            Else
                PB_FU_laeuft.Visible = False
            End If

            If sp_ComConnection.IsOpen = True And (Val(txt_IW_Bus_Out_5.Text) And 1) <> 0 And (Val(txt_IW_Bus_Out_5.Text) And 16) = 0 Then
                PB_Einschaltbereit.Visible = True
            Else
                PB_Einschaltbereit.Visible = False
            End If

            If sp_ComConnection.IsOpen = True And Val(txt_IW_Reason_not_to_start.Text) = 0 Then
                PB_Einschaltsperre.Visible = False
            Else
                PB_Einschaltsperre.Visible = True
            End If

        End If
        ' Identical to the type 2 branch. Any other drive type leaves the three icons as they
        ' were.
        If Type_of_FC = 5 Then


            ReadParameterDW(700, 0, 10, txt_IW_Error.Text)
            ReadParameterDW(700, 1, 10, txt_IW_Warning.Text)
            ReadParameterDW(700, 2, 10, txt_IW_Reason_not_to_start.Text)
            ReadParameterDW(741, 4, 1, txt_IW_Bus_Out_5.Text)

            If sp_ComConnection.IsOpen = True And Val(txt_IW_Bus_Out_5.Text) And 16 Then
                PB_FU_laeuft.Visible = True
            Else
                PB_FU_laeuft.Visible = False
            End If

            If sp_ComConnection.IsOpen = True And (Val(txt_IW_Bus_Out_5.Text) And 1) <> 0 And (Val(txt_IW_Bus_Out_5.Text) And 16) = 0 Then
                PB_Einschaltbereit.Visible = True  'Einschaltbereit
            Else
                PB_Einschaltbereit.Visible = False
            End If

            If sp_ComConnection.IsOpen = True And Val(txt_IW_Reason_not_to_start.Text) = 0 Then
                PB_Einschaltsperre.Visible = False
            Else
                PB_Einschaltsperre.Visible = True
            End If

        End If


        ' The X coordinate is kept. Y is pinned to pb_Scaling's top when the position exceeds the
        ' raw maximum, and to pb_Cylinder's top when it is below the raw minimum. Inside, it
        ' scales against the offset-narrowed range. CDbl of empty text raises an error, ending the
        ' tick at Schluss.
        cylinder_position.X = pb_CylinderMove.Location.X

        If CDbl(txt_IW_ParA_max_Pos.Text) < CDbl(txt_IW_Position.Text) Then
            cylinder_position.Y = pb_Scaling.Location.Y
        Else
            If CDbl(txt_IW_ParA_min_Pos.Text) > CDbl(txt_IW_Position.Text) Then
                cylinder_position.Y = pb_Cylinder.Location.Y
            Else

                ' The product is zero when either the range width or the position is zero. A zero
                ' position is replaced temporarily so the next test still draws it. A zero-width
                ' range falls through to the pb_Cylinder position.
                If (txt_CS_IW_ParA_max_Pos.Text - txt_CS_IW_ParA_min_Pos.Text) * txt_IW_Position.Text = 0 Then
                    txt_IW_Position.Text = 0.0001
                End If

                If (txt_CS_IW_ParA_max_Pos.Text - txt_CS_IW_ParA_min_Pos.Text) * txt_IW_Position.Text <> 0 Then
                    ' Y = cylinder top − (position − min) / (max − min) · 325, so a position at
                    ' the upper usable limit lands 325 pixels above pb_Cylinder's top. For
                    ' example, min 0, max 300 and position 120 give 130 pixels up. CInt rounds
                    ' halves to even.
                    cylinder_position.Y = CInt(pb_Cylinder.Location.Y - (((txt_IW_Position.Text - txt_CS_IW_ParA_min_Pos.Text) / (txt_CS_IW_ParA_max_Pos.Text - txt_CS_IW_ParA_min_Pos.Text)) * 325))
                Else
                    cylinder_position.Y = pb_Cylinder.Location.Y
                End If

                If txt_IW_Position.Text = 0.0001 Then  ' must be changed to 0.0001 because 0 crashes the calculation
                    txt_IW_Position.Text = 0.0
                End If

            End If
        End If

        ' The bar's height becomes pb_Cylinder's top minus the new Y, so its bottom edge stays on
        ' pb_Cylinder's top and it grows upward. For example, Y 270 and a top of 400 give height
        ' 130. Below the minimum the height is 0.
        pb_CylinderMove.Location = cylinder_position

        cylinder_position.X = pb_CylinderMove.Size.Width
        cylinder_position.Y = pb_Cylinder.Location.Y - cylinder_position.Y
        pb_CylinderMove.Size = CType(cylinder_position, Size)
        ' From here the timer is on again. It stays switched off around the MsgBox below, which
        ' pumps messages and could otherwise let a new tick start inside this one.
        tim_RefreshValues.Enabled = True


        ' First tick only. A nonzero 613 subindex 43 stops the whole application with End, before
        ' the option values are read and before All_values_read is set.
        If All_values_read < 0.5 Then

            ReadParameterDW(613, 43, 1000, tb_Reserve44.Text)


            If tb_Reserve44.Text <> "0" Then
                tim_RefreshValues.Enabled = False
                MsgBox("Please remove power from drive before you start the program again!!" & vbNewLine & vbNewLine & "The program will be stopped now.")
                End
            End If

            ReadParameterDW(613, 54, 1000, option_value_vfc)
            ReadParameterDW(613, 21, 1000, option_value_vfc_1)


            ' Runs after both option values are read, since it is called with no arguments and
            ' relies on the values already being in option_value_vfc and option_value_vfc_1.
            calculate_value_to_option()


            ' After the first full read, only the communication tab stays active. The other
            ' sections run again only once their flags are set elsewhere.
            tab_Com_Config_activ = True
            tab_Customer_Settings_activ = False
            tab_Customer_Advance_Config_activ = False
            tab_Errors_activ = False
            tab_Help_activ = False
            tab_BusSettings_activ = False
            tab_Welletra_Settings_activ = False


        End If


        ' From here on, the > 0.8 blocks (derived speeds and frequency checks) run and the < 0.5
        ' first-tick blocks are skipped. The value is set even when the port is closed.
        All_values_read = 1

        If sp_ComConnection.IsOpen = True And All_values_read > 0.5 Then

            pb_Connected.Visible = True
            pb_Disconnected.Visible = False

            cbt_CustSett_Send.Enabled = True
            cbt_CustSett_Cancel.Enabled = True
            cbt_CustAdvSett_Send.Enabled = True
            cbt_CustAdvSett_Cancel.Enabled = True
            cbt_CustAdvSett_Send_Special_Parameter_DW.Enabled = True
            cbt_CustAdvSett_Send_Special_Parameter_W.Enabled = True
            cbt_WelletraSett_Send.Enabled = True
            cbt_WelletraSett_Cancel.Enabled = True
            cbt_Werkseinstellung_programmieren.Enabled = True
            cbt_Reset_Encoder.Enabled = True

            pb_Data_Transfer_right_hand.Visible = True

            ' Jog buttons are enabled only without a 147/148 code and with both latches clear, the
            ' same condition as the range block above. The jog position and speed slider are
            ' enabled whenever the port is open.
            If txt_IW_Stoerung_aktuell.Text <> "147" And txt_IW_Stoerung_aktuell.Text <> "14.7" And txt_IW_Stoerung_aktuell.Text <> "148" And txt_IW_Stoerung_aktuell.Text <> "14.8" And Out_Of_Pos_High = 0 And Out_Of_Pos_Low = 0 Then
                bt_jog.Enabled = True
                btnJogLeft.Enabled = True
                btnJogLeft_slow.Enabled = True
                btnJogRight.Enabled = True
                btnJogRight_slow.Enabled = True
                tb_speed_fast.Enabled = True
                tb_speed_slow.Enabled = True
            End If
            Nud_Jog_Position.Enabled = True
            sbSpeed.Enabled = True
        End If

        ' With the port closed, both transfer arrows are hidden, and the toggle below then leaves
        ' them hidden.
        If sp_ComConnection.IsOpen = False Then
            pb_Data_Transfer_left_hand.Visible = False
            pb_Data_Transfer_right_hand.Visible = False
        End If

        ' While the port is open, the right arrow is set visible above, so this swap alternates
        ' the arrows each tick. A tick that starts with the left arrow visible ends with the right
        ' one, and the next tick ends with the left one again.
        If pb_Data_Transfer_left_hand.Visible = True Then
            pb_Data_Transfer_left_hand.Visible = False
            pb_Data_Transfer_right_hand.Visible = True
        ElseIf pb_Data_Transfer_right_hand.Visible = True Then
            pb_Data_Transfer_right_hand.Visible = False
            pb_Data_Transfer_left_hand.Visible = True
        End If


        ' Both type parameters arrive as signed 16-bit values. Adding 65536 to a negative reading
        ' gives its unsigned form, for example -1 becomes 65535, so the range tests below can use
        ' unsigned numbers.
        ReadParameterDW(999, 0, 1, tb_IW_Type_FC_P999.Text)
        If Val(tb_IW_Type_FC_P999.Text) < 0 Then
            tb_IW_Type_FC_P999.Text = 65536 + Val(tb_IW_Type_FC_P999.Text)
        End If
        ReadParameterDW(744, 0, 1, tb_IW_Type_FC_P744.Text)
        If Val(tb_IW_Type_FC_P744.Text) < 0 Then
            tb_IW_Type_FC_P744.Text = 65536 + Val(tb_IW_Type_FC_P744.Text)
        End If
        ' Parameter 999 selects a family by range, and the exact 744 value picks the label. Values
        ' 4609 and 513 give the same label here. A value that matches nothing leaves the previous
        ' text in both boxes.
        If (Val(tb_IW_Type_FC_P999.Text) >= 37888 And Val(tb_IW_Type_FC_P999.Text) <= 38079) Or (Val(tb_IW_Type_FC_P999.Text) >= 38656 And Val(tb_IW_Type_FC_P999.Text) <= 38719) Then
            If Val(tb_IW_Type_FC_P744.Text) = 0 Then
                tb_Type_of_FC.Text = "SK500E (Online)"
                txt_Type_FC_Online.Text = "500E"
            End If

            If Val(tb_IW_Type_FC_P744.Text) = 4096 Then
                tb_Type_of_FC.Text = "SK510/515E (Online)"
                txt_Type_FC_Online.Text = "510/515E"
            End If

            If Val(tb_IW_Type_FC_P744.Text) = 257 Then
                tb_Type_of_FC.Text = "SK520E (Online)"
                txt_Type_FC_Online.Text = "520E"
            End If

            If Val(tb_IW_Type_FC_P744.Text) = 4609 Then
                tb_Type_of_FC.Text = "SK530/535E (Online)"
                txt_Type_FC_Online.Text = "530/535E"
            End If

            If Val(tb_IW_Type_FC_P744.Text) = 513 Then
                tb_Type_of_FC.Text = "SK530/535E (Online)"
                txt_Type_FC_Online.Text = "530/535E"
            End If

            If Val(tb_IW_Type_FC_P744.Text) = 4865 Then
                tb_Type_of_FC.Text = "SK540/545E (Online)"
                txt_Type_FC_Online.Text = "540/545E"
            End If
        End If

        ' This second family's 999 range does not overlap the first, so 513 here cannot clash with
        ' the 513 case above.
        If Val(tb_IW_Type_FC_P999.Text) >= 38144 And Val(tb_IW_Type_FC_P999.Text) <= 38207 Then
            If Val(tb_IW_Type_FC_P744.Text) = 512 Then
                tb_Type_of_FC.Text = "SK205E (Online)"
                txt_Type_FC_Online.Text = "205E"
            End If

            If Val(tb_IW_Type_FC_P744.Text) = 513 Then
                tb_Type_of_FC.Text = "SK215E (Online)"
                txt_Type_FC_Online.Text = "215E"
            End If

            If Val(tb_IW_Type_FC_P744.Text) = 514 Then
                tb_Type_of_FC.Text = "SK225E (Online)"
                txt_Type_FC_Online.Text = "225E"
            End If

            If Val(tb_IW_Type_FC_P744.Text) = 515 Then
                tb_Type_of_FC.Text = "SK235E (Online)"
                txt_Type_FC_Online.Text = "235E"
            End If

            If Val(tb_IW_Type_FC_P744.Text) = 516 Then
                tb_Type_of_FC.Text = "SK200E (Online)"
                txt_Type_FC_Online.Text = "200E"
            End If

            If Val(tb_IW_Type_FC_P744.Text) = 517 Then
                tb_Type_of_FC.Text = "SK210E (Online)"
                txt_Type_FC_Online.Text = "210E"
            End If

            If Val(tb_IW_Type_FC_P744.Text) = 518 Then
                tb_Type_of_FC.Text = "SK220E (Online)"
                txt_Type_FC_Online.Text = "220E"
            End If

            If Val(tb_IW_Type_FC_P744.Text) = 519 Then
                tb_Type_of_FC.Text = "SK230E (Online)"
                txt_Type_FC_Online.Text = "230E"
            End If

        End If

        ' Keeps the normal path out of the error handler, which would otherwise run its line a
        ' second time.
        Exit Sub
' On an error, polling resumes only if the port is still open. With the port closed, the timer
' stays off from the disable at the top of the tick, so refreshing stops until something enables
' it again.
Schluss:
        If sp_ComConnection.IsOpen Then tim_RefreshValues.Enabled = True
    End Sub

End Class
