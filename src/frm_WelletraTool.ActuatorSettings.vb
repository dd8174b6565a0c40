' Handles the actuator settings on the form. Each change handler colours its numeric or combo
' control yellow when the value differs from the paired txt_IW_ text box and white when it
' matches. The send button goes through the same controls, writes each differing value through
' Convert_Input_W/WriteParameterW or Convert_Input_DW/WriteParameterDW, and sets that control back
' to white. Some writes happen on every send whatever the comparison gives: the controlword, the
' converter model, maximum frequency, torque and the option values. At the end,
' Transfer_Version_Optionpackets makes the option checkboxes raise CheckedChanged again.
Imports System.IO.Ports
Partial Public Class frm_WelletraTool
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' CDbl turns the txt_IW_ text into a Double to compare with the Decimal Value. Example: Value
    ''' 3 against text "3" gives white, and Value 4 gives yellow. If the text is empty or not
    ''' numeric, CDbl raises an error and On Error jumps to ende, so the colour stays as it was.
    ''' </summary>
    Private Sub nud_ParA_G_Untersetzung_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nud_ParA_G_Untersetzung.ValueChanged
        On Error GoTo ende

        If nud_ParA_G_Untersetzung.Value <> CDbl(txt_IW_ParA_G_Untersetzung.Text) Then
            nud_ParA_G_Untersetzung.BackColor = Color.Yellow
        Else
            nud_ParA_G_Untersetzung.BackColor = Color.White
        End If
ende:
    End Sub
    ''' <summary>
    ''' Same yellow/white marking for the encoder-to-motor ratio, compared against its own txt_IW_
    ''' box.
    ''' </summary>
    Private Sub nud_ParA_Geber_Motor_Uebersetzung_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nud_ParA_Geber_Motor_Uebersetzung.ValueChanged
        On Error GoTo ende
        On Error GoTo ende
        If nud_ParA_Geber_Motor_Uebersetzung.Value <> CDbl(txt_IW_ParA_Geber_Motor_Uebersetzung.Text) Then
            nud_ParA_Geber_Motor_Uebersetzung.BackColor = Color.Yellow
        Else
            nud_ParA_Geber_Motor_Uebersetzung.BackColor = Color.White

        End If
ende:

    End Sub
    ''' <summary>
    ''' Same marking for the other encoder-to-motor ratio value. This pair is sent to parameters 607
    ''' and 608 at index 1 in the send routine.
    ''' </summary>
    Private Sub nud_ParA_Geber_Motor_Untersetzung_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nud_ParA_Geber_Motor_Untersetzung.ValueChanged
        On Error GoTo ende
        If nud_ParA_Geber_Motor_Untersetzung.Value <> CDbl(txt_IW_ParA_Geber_Motor_Untersetzung.Text) Then
            nud_ParA_Geber_Motor_Untersetzung.BackColor = Color.Yellow
        Else
            nud_ParA_Geber_Motor_Untersetzung.BackColor = Color.White
        End If
ende:
    End Sub
    ''' <summary>
    ''' For combo boxes, SelectedValue is compared with the text box contents through a late-bound
    ''' comparison, not CDbl. A failing comparison, such as one with no selection, jumps to ende and
    ''' leaves the colour unchanged.
    ''' </summary>
    Private Sub cbo_ParA_Rotation_A_B_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbo_ParA_Rotation_A_B.SelectedIndexChanged
        On Error GoTo ende
        If cbo_ParA_Rotation_A_B.SelectedValue <> txt_IW_ParA_Rotation_A_B.Text Then
            cbo_ParA_Rotation_A_B.BackColor = Color.Yellow
        Else
            cbo_ParA_Rotation_A_B.BackColor = Color.White
        End If
ende:
    End Sub
    ''' <summary>
    ''' Same SelectedValue-against-text marking as the rotation combo box, for the parameter
    ''' identification choice.
    ''' </summary>
    Private Sub cbo_ParA_Motor_Parameteridentifikation_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbo_ParA_Motor_Parameteridentifikation.SelectedIndexChanged
        On Error GoTo ende
        If cbo_ParA_Motor_Parameteridentifikation.SelectedValue <> txt_IW_ParA_Motor_Parameteridentifikation.Text Then
            cbo_ParA_Motor_Parameteridentifikation.BackColor = Color.Yellow
        Else
            cbo_ParA_Motor_Parameteridentifikation.BackColor = Color.White
        End If
ende:
    End Sub

    ''' <summary>
    ''' Numeric marking for the storage mode value, which is written to parameter 560 on send.
    ''' </summary>
    Private Sub nud_ParA_SpeicherMode_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nud_ParA_SpeicherMode.ValueChanged
        On Error GoTo ende
        If nud_ParA_SpeicherMode.Value <> CDbl(txt_IW_ParA_SpeicherMode.Text) Then
            nud_ParA_SpeicherMode.BackColor = Color.Yellow
        Else
            nud_ParA_SpeicherMode.BackColor = Color.White
        End If
ende:
    End Sub

    ''' <summary>
    ''' The three brake resistor handlers below all mark their control against its own txt_IW_ box
    ''' in the same way.
    ''' </summary>
    Private Sub nud_ParA_Bremsenwiderstand_Chopper_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nud_ParA_Bremsenwiderstand_Chopper.ValueChanged
        On Error GoTo ende
        If nud_ParA_Bremsenwiderstand_Chopper.Value <> CDbl(txt_IW_ParA_Bremsenwiderstand_Chopper.Text) Then
            nud_ParA_Bremsenwiderstand_Chopper.BackColor = Color.Yellow
        Else
            nud_ParA_Bremsenwiderstand_Chopper.BackColor = Color.White
        End If
ende:
    End Sub
    Private Sub nud_ParA_Bremsenwiderstand_Wert_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nud_ParA_Bremsenwiderstand_Wert.ValueChanged
        On Error GoTo ende
        If nud_ParA_Bremsenwiderstand_Wert.Value <> CDbl(txt_IW_ParA_Bremsenwiderstand_Wert.Text) Then
            nud_ParA_Bremsenwiderstand_Wert.BackColor = Color.Yellow
        Else
            nud_ParA_Bremsenwiderstand_Wert.BackColor = Color.White
        End If
ende:
    End Sub
    Private Sub nud_ParA_Bremsenwiderstand_Leistung_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nud_ParA_Bremsenwiderstand_Leistung.ValueChanged
        On Error GoTo ende
        If nud_ParA_Bremsenwiderstand_Leistung.Value <> CDbl(txt_IW_ParA_Bremsenwiderstand_Leistung.Text) Then
            nud_ParA_Bremsenwiderstand_Leistung.BackColor = Color.Yellow
        Else
            nud_ParA_Bremsenwiderstand_Leistung.BackColor = Color.White
        End If
ende:
    End Sub

    ''' <summary>
    ''' Sends the settings in a fixed order. Each compared control is written only when it differs
    ''' from its txt_IW_ box, and is then set to white. The txt_IW_ boxes are not updated here, so
    ''' the same differences are found again on the next send. Any runtime error jumps to ende, and
    ''' values already written before the error stay written.
    ''' </summary>
    Private Sub cbt_WelletraSett_Send_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbt_WelletraSett_Send.Click
        '#READ PARAMETER - load settings to the converter
        On Error GoTo ende
        Dim wert1 As String = ""
        Dim wert2 As String = ""
        Dim wert3 As String = ""
        Dim wert4 As String = ""


        ' Only for converter type 5: the value 32 is written to parameter 515 before the value 5
        ' goes to parameter 514.
        If Type_of_FC = 5 Then
            'CONTROLWORD RS-232 INTERFACE

            Convert_Input_W("32", 1, wert1, wert2)
            WriteParameterW(515, 0, wert1, wert2)
            'WORD 0 : startet die Übertragung 
            Convert_Input_W("5", 1, wert1, wert2)
            WriteParameterW(514, 0, wert1, wert2)
        End If

        'WORD 5 : speichert die Einstellungen im FC

        If cb_FC_205E.Checked = True Then
            ' Setting Checked to False and then back to True raises CheckedChanged twice while
            ' leaving the box checked, so any handler on that event runs again before the write.
            cb_FC_205E.Checked = 0
            cb_FC_205E.Checked = True
            ' Writes 2 to parameter 613 index 25 for the 205E model. If both model boxes are
            ' checked, the 535E block below writes 5 to the same place afterwards.
            Convert_Input_DW(2, 1, wert1, wert2, wert3, wert4)
            WriteParameterDW(613, 25, wert1, wert2, wert3, wert4)

        End If

        If cb_FC_535E.Checked = True Then
            cb_FC_535E.Checked = 0
            cb_FC_535E.Checked = True
            Convert_Input_DW(5, 1, wert1, wert2, wert3, wert4)
            WriteParameterDW(613, 25, wert1, wert2, wert3, wert4)

        End If

        'sending all the nud_values to the bus
        'ParA_min_Pos compare the value befor sendong
        If nud_ParA_min_Pos.Value <> CDbl(txt_IW_ParA_min_Pos.Text) Then
            Convert_Input_DW(nud_ParA_min_Pos.Text, 1000, wert1, wert2, wert3, wert4)
            WriteParameterDW(616, 0, wert1, wert2, wert3, wert4)
            nud_ParA_min_Pos.BackColor = Color.White
        End If

        'nud_off_abs_min_pos compare the value befor sendong
        If nud_off_abs_min_pos.Value <> CDbl(txt_IW_ParA_min_Pos_Offset.Text) Then
            Convert_Input_DW(nud_off_abs_min_pos.Text, 1000, wert1, wert2, wert3, wert4)
            WriteParameterDW(613, 55, wert1, wert2, wert3, wert4)
            nud_off_abs_min_pos.BackColor = Color.White
        End If

        'ParA_max_Pos compare the value befor sendong
        If nud_ParA_max_Pos.Value <> CDbl(txt_IW_ParA_max_Pos.Text) Then
            ' Unlike the neighbouring blocks, this passes the Value as a string rather than the
            ' control's Text.
            Convert_Input_DW(CStr(nud_ParA_max_Pos.Value), 1000, wert1, wert2, wert3, wert4)
            WriteParameterDW(615, 0, wert1, wert2, wert3, wert4)
            nud_ParA_max_Pos.BackColor = Color.White
        End If

        'nud_off_abs_max_pos compare the value befor sendong
        If nud_off_abs_max_pos.Value <> CDbl(txt_IW_ParA_max_Pos_Offset.Text) Then
            Convert_Input_DW(nud_off_abs_max_pos.Text, 1000, wert1, wert2, wert3, wert4)
            WriteParameterDW(613, 56, wert1, wert2, wert3, wert4)
            nud_off_abs_max_pos.BackColor = Color.White
        End If

        'nud_ParA_min_Frequenz compare the value befor sendong
        If nud_ParA_min_Frequenz.Value <> CDbl(txt_IW_ParA_min_Frequenz.Text) Then
            ' The Decimal Value is passed directly here rather than its Text.
            Convert_Input_W(nud_ParA_min_Frequenz.Value, 10, wert1, wert2)
            WriteParameterW(104, 0, wert1, wert2)
            nud_ParA_min_Frequenz.BackColor = Color.White
        End If

        'checking if the intern setting from nud_ParA_max_Frequenz are higher than the speed 
        If nud_ParA_max_Frequenz.Value < Val(tb_speed_fast.Text) Then
            tb_speed_fast.Text = nud_ParA_max_Frequenz.Value
        End If
        If nud_ParA_max_Frequenz.Value < Val(tb_speed_slow.Text) Then
            tb_speed_slow.Text = nud_ParA_max_Frequenz.Value
        End If

        'nud_ParA_max_Frequenz - speed
        Convert_Input_W(nud_ParA_max_Frequenz.Text, 10, wert1, wert2)
        WriteParameterW(105, 0, wert1, wert2)
        WELLETRA_MAX_Frequency = CDbl(nud_ParA_max_Frequenz.Value)

        ' The same frequency goes a second time as a double word to 613 index 23, with 10000
        ' instead of 10 as the conversion argument.
        Convert_Input_DW(nud_ParA_max_Frequenz.Text, 10000, wert1, wert2, wert3, wert4)
        WriteParameterDW(613, 23, wert1, wert2, wert3, wert4)
        nud_ParA_max_Frequenz.BackColor = Color.White

        'nud_ParA_Drehmoment - Torque
        Convert_Input_W(nud_ParA_Drehmoment.Text, 1, wert1, wert2)
        WriteParameterW(112, 0, wert1, wert2)
        WELLETRA_MAX_Torque = CDbl(nud_ParA_Drehmoment.Value)


        Convert_Input_DW(nud_ParA_Drehmoment.Text, 1000, wert1, wert2, wert3, wert4)
        WriteParameterDW(613, 24, wert1, wert2, wert3, wert4)
        nud_ParA_Drehmoment.BackColor = Color.White

        '---------------------MOTOR-DATA---------------

        'M_NennFrequenz
        'nud_ParA_M_Nennfrequenz compare the value befor sendong
        If nud_ParA_M_Nennfrequenz.Value <> CDbl(txt_IW_ParA_M_Nennfrequenz.Text) Then
            Convert_Input_W(nud_ParA_M_Nennfrequenz.Text, 10, wert1, wert2)
            WriteParameterW(201, 0, wert1, wert2)
            nud_ParA_M_Nennfrequenz.BackColor = Color.White
        End If

        'M_NennDrehzahl
        'nud_ParA_M_Nenndrehzahl compare the value befor sendong
        If nud_ParA_M_Nenndrehzahl.Value <> CDbl(txt_IW_ParA_M_Nenndrehzahl.Text) Then
            Convert_Input_W(nud_ParA_M_Nenndrehzahl.Text, 1, wert1, wert2)
            WriteParameterW(202, 0, wert1, wert2)
            nud_ParA_M_Nenndrehzahl.BackColor = Color.White
        End If

        'M_NennStrom
        'nud_ParA_M_Nennstrom compare the value befor sendong
        If nud_ParA_M_Nennstrom.Value <> CDbl(txt_IW_ParA_M_Nennstrom.Text) Then
            Convert_Input_W(nud_ParA_M_Nennstrom.Text, 10, wert1, wert2)
            WriteParameterW(203, 0, wert1, wert2)
            nud_ParA_M_Nennstrom.BackColor = Color.White
        End If


        'M_NennSpannung
        'nud_ParA_M_Nennspannung compare the value befor sendong
        If nud_ParA_M_Nennspannung.Value <> CDbl(txt_IW_ParA_M_Nennspannung.Text) Then
            Convert_Input_W(nud_ParA_M_Nennspannung.Text, 1, wert1, wert2)
            WriteParameterW(204, 0, wert1, wert2)
            nud_ParA_M_Nennspannung.BackColor = Color.White
        End If


        'M_NennLeistung
        'nud_ParA_M_Nennleistung compare the value befor sendong
        If nud_ParA_M_Nennleistung.Value <> CDbl(txt_IW_ParA_M_Nennleistung.Text) Then
            Convert_Input_W(nud_ParA_M_Nennleistung.Text, 100, wert1, wert2)
            WriteParameterW(205, 0, wert1, wert2)
            nud_ParA_M_Nennleistung.BackColor = Color.White
        End If

        'M_CosPhi
        'nud_ParA_M_cos_phi compare the value befor sendong
        If nud_ParA_M_cos_phi.Value <> CDbl(txt_IW_ParA_M_cos_phi.Text) Then
            Convert_Input_W(nud_ParA_M_cos_phi.Text, 100, wert1, wert2)
            WriteParameterW(206, 0, wert1, wert2)
            nud_ParA_M_cos_phi.BackColor = Color.White
        End If

        'Status_M_Motorschaltung
        If cbo_ParA_M_Motorschaltung.SelectedValue <> txt_IW_ParA_M_Motorschaltung.Text Then
            'wie bei achsen ID gibt es nur 0-1 und nicht 1-2
            Convert_Input_W(cbo_ParA_M_Motorschaltung.SelectedIndex, 1, wert1, wert2)
            ' The motor connection is sent as the zero-based SelectedIndex, so the order of the
            ' combo box items decides the number written to parameter 207.
            WriteParameterW(207, 0, wert1, wert2)
            cbo_ParA_M_Motorschaltung.BackColor = Color.White
        End If

        'M_StatorWiderstand
        'nud_ParA_M_Stator_Widerstand compare the value befor sendong
        If nud_ParA_M_Stator_Widerstand.Value <> CDbl(txt_IW_ParA_M_Stator_Widerstand.Text) Then
            Convert_Input_W(nud_ParA_M_Stator_Widerstand.Text, 100, wert1, wert2)
            WriteParameterW(208, 0, wert1, wert2)
            nud_ParA_M_Stator_Widerstand.BackColor = Color.White
        End If

        '---------------ACHSEN-DATA--------------


        'Ratio_G_Uebersetzung
        'nud_ParA_G_Uebersetzung compare the value befor sendong
        If nud_ParA_G_Uebersetzung.Value <> CDbl(txt_IW_ParA_G_Uebersetzung.Text) Then
            ' Gear ratio values go to 607 and 608 at index 2, and the encoder-to-motor pair below
            ' goes to the same two parameters at index 1. The first value of each pair goes to 607
            ' and the second to 608.
            Convert_Input_W(nud_ParA_G_Uebersetzung.Text, 1, wert1, wert2)
            WriteParameterW(607, 2, wert1, wert2)
            nud_ParA_G_Uebersetzung.BackColor = Color.White
        End If


        'Ratio_G_Untersetzung
        'nud_ParA_G_Untersetzung compare the value befor sendong
        If nud_ParA_G_Untersetzung.Value <> CDbl(txt_IW_ParA_G_Untersetzung.Text) Then
            Convert_Input_W(nud_ParA_G_Untersetzung.Text, 1, wert1, wert2)
            WriteParameterW(608, 2, wert1, wert2)
            nud_ParA_G_Untersetzung.BackColor = Color.White
        End If

        'Ratio_Geber_Motor_Uebersetzung
        'nud_ParA_Geber_Motor_Uebersetzung compare the value befor sendong
        If nud_ParA_Geber_Motor_Uebersetzung.Value <> CDbl(txt_IW_ParA_Geber_Motor_Uebersetzung.Text) Then
            Convert_Input_W(nud_ParA_Geber_Motor_Uebersetzung.Text, 1, wert1, wert2)
            WriteParameterW(607, 1, wert1, wert2)
            nud_ParA_Geber_Motor_Uebersetzung.BackColor = Color.White
        End If


        'Ratio_Geber_Motor_Untersetzung
        'nud_ParA_Geber_Motor_Untersetzung compare the value befor sendong
        If nud_ParA_Geber_Motor_Untersetzung.Value <> CDbl(txt_IW_ParA_Geber_Motor_Untersetzung.Text) Then
            Convert_Input_W(nud_ParA_Geber_Motor_Untersetzung.Text, 1, wert1, wert2)
            WriteParameterW(608, 1, wert1, wert2)
            nud_ParA_Geber_Motor_Untersetzung.BackColor = Color.White
        End If

        'Status_A_Rotation AB
        If cbo_ParA_Rotation_A_B.SelectedValue <> txt_IW_ParA_Rotation_A_B.Text Then
            'wie bei achsen ID gibt es nur 0-1 und nicht 1-2
            Convert_Input_W(cbo_ParA_Rotation_A_B.Text, 1, wert1, wert2)
            ' The rotation direction is converted from the combo box's displayed Text, not from
            ' its index, so its items must be text that the conversion accepts.
            WriteParameterW(301, 0, wert1, wert2)
            cbo_ParA_Rotation_A_B.BackColor = Color.White
        End If

        'Status_Motor_Parameteridentifikation
        If cbo_ParA_Motor_Parameteridentifikation.SelectedValue <> txt_IW_ParA_Motor_Parameteridentifikation.Text Then
            'wie bei achsen ID gibt es nur 0-1 und nicht 1-2
            Convert_Input_W(CStr(cbo_ParA_Motor_Parameteridentifikation.SelectedIndex), 1, wert1, wert2)
            ' Parameter identification is sent as its SelectedIndex converted to a string.
            WriteParameterW(220, 0, wert1, wert2)
            cbo_ParA_Motor_Parameteridentifikation.BackColor = Color.White
        End If

        'Status_Motor_Parameteridentifikation
        If cbo_ParA_Motor_Parameteridentifikation.SelectedValue <> txt_IW_ParA_Motor_Parameteridentifikation.Text Then
            'wie bei achsen ID gibt es nur 0-1 und nicht 1-2
            Convert_Input_W(CStr(cbo_ParA_Motor_Parameteridentifikation.SelectedIndex), 1, wert1, wert2)
            WriteParameterW(220, 0, wert1, wert2)
            cbo_ParA_Motor_Parameteridentifikation.BackColor = Color.White
        End If

        '----------------BremsenWiderstand----------
        'Chopper
        If nud_ParA_Bremsenwiderstand_Chopper.Value <> CDbl(txt_IW_ParA_Bremsenwiderstand_Chopper.Text) Then
            ' Brake resistor chopper, value and power go to parameters 555, 556 and 557. Power
            ' uses 100 as the conversion argument, and the other two use 1.
            Convert_Input_W(nud_ParA_Bremsenwiderstand_Chopper.Text, 1, wert1, wert2)
            WriteParameterW(555, 0, wert1, wert2)
            nud_ParA_Bremsenwiderstand_Chopper.BackColor = Color.White
        End If

        'Wert
        If nud_ParA_Bremsenwiderstand_Wert.Value <> CDbl(txt_IW_ParA_Bremsenwiderstand_Wert.Text) Then
            Convert_Input_W(nud_ParA_Bremsenwiderstand_Wert.Text, 1, wert1, wert2)
            WriteParameterW(556, 0, wert1, wert2)
            nud_ParA_Bremsenwiderstand_Wert.BackColor = Color.White
        End If

        'Leistung
        If nud_ParA_Bremsenwiderstand_Leistung.Value <> CDbl(txt_IW_ParA_Bremsenwiderstand_Leistung.Text) Then
            Convert_Input_W(nud_ParA_Bremsenwiderstand_Leistung.Text, 100, wert1, wert2)
            WriteParameterW(557, 0, wert1, wert2)
            nud_ParA_Bremsenwiderstand_Leistung.BackColor = Color.White
        End If

        '----------------------Einstellungen----------------


        'SpeicherMode
        If nud_ParA_SpeicherMode.Value <> CDbl(txt_IW_ParA_SpeicherMode.Text) Then
            ' Storage mode goes to parameter 560 with argument 1.
            Convert_Input_W(nud_ParA_SpeicherMode.Text, 1, wert1, wert2)
            WriteParameterW(560, 0, wert1, wert2)
            nud_ParA_SpeicherMode.BackColor = Color.White
        End If

        ' calculate_option_to_Value is called immediately before option_value and option_value_1
        ' are read. They are then written without comparison to 613 indexes 54 and 21.
        calculate_option_to_Value()
        Convert_Input_DW(option_value, 1000, wert1, wert2, wert3, wert4)
        WriteParameterDW(613, 54, wert1, wert2, wert3, wert4)
        Convert_Input_DW(option_value_1, 1000, wert1, wert2, wert3, wert4)
        WriteParameterDW(613, 21, wert1, wert2, wert3, wert4)

        'Send before, after click Input
        Transfer_Version_Optionpackets()
        ' Leaves before the ende label so a successful send shows no error box.
        Exit Sub
ende:
        ' Reports the error text. Controls after the failing step keep their yellow colour, which
        ' shows which ones were not sent.
        MsgBox("Error while sending the settings. Not all values have been sent." & vbNewLine & Err.Description)
    End Sub

    '#READ The Selected Option and set Check Box
    '#READ PARAMETER oder IO AREA - Option 
    Private Sub Transfer_Version_Optionpackets()
        ' Re-raises CheckedChanged on the option checkboxes without changing their final state.
        ' Each box is toggled away from its current state and back. The assignments of 0 and 1
        ' convert to False and True.
        If cb_2_prog_positions.Checked = True Then
            cb_2_prog_positions.Checked = 0
            cb_2_prog_positions.Checked = True
        End If


        ' Like the block above, this toggles only when the box is checked; an unchecked box raises
        ' no event here.
        If cb_8_prog_positions.Checked = True Then
            cb_8_prog_positions.Checked = 0
            cb_8_prog_positions.Checked = True
        End If

        If cb_analog_setpoint.Checked = True Then
            cb_analog_setpoint.Checked = 0
            cb_analog_setpoint.Checked = True
        End If

        If cb_trust_controlled.Checked = True Then
            cb_trust_controlled.Checked = 0
            cb_trust_controlled.Checked = True
        End If

        If cb_PROFIBUS.Checked = True Then
            cb_PROFIBUS.Checked = 0
            cb_PROFIBUS.Checked = True
        End If


        If cb_PROFINET.Checked = True Then
            cb_PROFINET.Checked = 0
            cb_PROFINET.Checked = True
        End If

        ' From here through the analog output option, both states are handled. A checked box goes
        ' False then True, and an unchecked box goes True then False, so each of these raises two
        ' events either way.
        If cb_option_2_DO.Checked = True Then
            cb_option_2_DO.Checked = 0
            cb_option_2_DO.Checked = 1
        Else
            cb_option_2_DO.Checked = 1
            cb_option_2_DO.Checked = 0
        End If

        If cb_option_speed.Checked = True Then
            cb_option_speed.Checked = 0
            cb_option_speed.Checked = 1
        Else
            cb_option_speed.Checked = 1
            cb_option_speed.Checked = 0
        End If

        If cb_Option_Poti_Analog_Input.Checked = True Then
            cb_Option_Poti_Analog_Input.Checked = 0
            cb_Option_Poti_Analog_Input.Checked = 1
        Else
            cb_Option_Poti_Analog_Input.Checked = 1
            cb_Option_Poti_Analog_Input.Checked = 0
        End If

        If cb_option_acceleration.Checked = True Then
            cb_option_acceleration.Checked = 0
            cb_option_acceleration.Checked = 1
        Else
            cb_option_acceleration.Checked = 1
            cb_option_acceleration.Checked = 0
        End If

        If cb_option_trust.Checked = True Then
            cb_option_trust.Checked = 0
            cb_option_trust.Checked = 1
        Else
            cb_option_trust.Checked = 1
            cb_option_trust.Checked = 0
        End If


        If cb_option_slow_motion.Checked = True Then
            cb_option_slow_motion.Checked = 0
            cb_option_slow_motion.Checked = 1
        Else
            cb_option_slow_motion.Checked = 1
            cb_option_slow_motion.Checked = 0
        End If

        If cb_option_analog_output.Checked = True Then
            cb_option_analog_output.Checked = 0
            cb_option_analog_output.Checked = 1
        Else
            cb_option_analog_output.Checked = 1
            cb_option_analog_output.Checked = 0
        End If

        ' The two digital output options return to toggling only when checked, like the first
        ' group.
        If cb_option_Digital_Output_Error.Checked = True Then
            cb_option_Digital_Output_Error.Checked = 0
            cb_option_Digital_Output_Error.Checked = 1
        End If

        If cb_option_Digital_Output_In_Position.Checked = True Then
            cb_option_Digital_Output_In_Position.Checked = 0
            cb_option_Digital_Output_In_Position.Checked = 1
        End If

    End Sub

End Class
