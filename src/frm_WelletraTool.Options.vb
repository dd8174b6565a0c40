Partial Public Class frm_WelletraTool
    Inherits System.Windows.Forms.Form

    'Umrichtertyp aus den beiden Typ-Boxen
    Private Sub cb_FC_Type_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb_FC_205E.CheckedChanged, cb_FC_535E.CheckedChanged
        If cb_FC_205E.Checked Then Type_of_FC = 2
        If cb_FC_535E.Checked Then Type_of_FC = 5
    End Sub

    ''' <summary>
    ''' Called by the write routines after a timeout: the window goes into the disconnected state
    ''' as with the Disconnect button, but with the transfer disabled so that nothing is sent on
    ''' the dead line.
    ''' </summary>
    Private Sub com_port_close()
        data_transfer_disabeled = True
        cbt_Serial_Disconnect_Click(Me, EventArgs.Empty)
        data_transfer_disabeled = False
    End Sub

#Region "Jog"
    ' Jogging stays locked while the port is closed or before the first refresh has read the values.
    Private Sub PrepareToJog()
        If sp_ComConnection.IsOpen = False Or All_values_read < 0.5 Then jog_mode_locked = True
    End Sub

    ' As PrepareToJog, and the target position goes to the drive as position setpoint (602).
    Private Sub PrepareToJogToPresetPos()
        Dim wert1, wert2, wert3, wert4 As String
        PrepareToJog()
        If jog_mode_locked = False Then
            Convert_Input_DW_613(Nud_Jog_Position.Value, 1000, wert1, wert2, wert3, wert4)
            WriteParameterDW(602, 0, wert1, wert2, wert3, wert4)
        End If
    End Sub

    ' Speed setpoint back to 0, and one telegram at once so the control word reaches the FC.
    Private Sub StopToJog()
        sbSpeed.Value = 0
        ReadParameterDW(717, 0, 1, txt_IW_Drehzahl.Text)
    End Sub
#End Region

#Region "Encoder Reset"
    ' The new encoder value is written as actual position (601) from the page the button is on.
    Private Sub PrepareToReset_Encoder()
        Dim wert1, wert2, wert3, wert4 As String
        tim_RefreshValues.Enabled = False
        If tab_Main.SelectedTab Is pg_CustomerAdvancedSettings Then
            Convert_Input_DW(NUD_Reset_Encoder_Value_Customer.Value, 1000, wert1, wert2, wert3, wert4)
        Else
            Convert_Input_DW(Nud_Reset_Encoder_Value.Value, 1000, wert1, wert2, wert3, wert4)
        End If
        WriteParameterDW(601, 0, wert1, wert2, wert3, wert4)
    End Sub

    Private Sub FinishToReset_Encoder()
        ReadParameterDW(601, 0, 1000, txt_IW_Position.Text)
        Add_Offset(txt_IW_Position.Text)
        tim_RefreshValues.Enabled = True
    End Sub
#End Region

    ''' <summary>
    ''' Checked: the drive's limits (616 min, 615 max) are saved and the passed limit is moved out
    ''' to the current position, so the slow jog can bring the actuator back. Unchecked: the saved
    ''' limits are written back.
    ''' </summary>
    Private Sub CB_Bigger_Range_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CB_Bigger_Range.CheckedChanged
        Dim para As Double
        Dim wert1, wert2, wert3, wert4 As String
        If CB_Bigger_Range.Checked Then
            ReadParameterDW(616, 0, 1000, para)
            Save_txt_IW_Para_min_pos = para
            ReadParameterDW(615, 0, 1000, para)
            Save_txt_IW_Para_max_pos = para
            Convert_Input_DW(txt_IW_Position.Text, 1000, wert1, wert2, wert3, wert4)
            If Out_Of_Pos_Low = 1 Then WriteParameterDW(616, 0, wert1, wert2, wert3, wert4)
            If Out_Of_Pos_High = 1 Then WriteParameterDW(615, 0, wert1, wert2, wert3, wert4)
        Else
            Convert_Input_DW(Save_txt_IW_Para_min_pos, 1000, wert1, wert2, wert3, wert4)
            WriteParameterDW(616, 0, wert1, wert2, wert3, wert4)
            Convert_Input_DW(Save_txt_IW_Para_max_pos, 1000, wert1, wert2, wert3, wert4)
            WriteParameterDW(615, 0, wert1, wert2, wert3, wert4)
        End If
    End Sub

#Region "Password"
    ' The day's special password gives level 8 and the actuator page, the reset password level 2.
    Private Sub tb_password_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb_password.TextChanged
        tb_s_p.Text = Str(13 * Microsoft.VisualBasic.Day(Now) * Month(Now) * Year(Now))
        tb_r_p.Text = Str(13 * Microsoft.VisualBasic.Day(Now) * Month(Now) * Year(Now) * 3)
        If tb_password.Text = "" Then Exit Sub
        If Val(tb_password.Text) = Val(tb_s_p.Text) Then
            password_level = 8
            If Not tab_Main.TabPages.Contains(WELLETRA_Actuator_Settings_Tab) Then tab_Main.TabPages.Add(WELLETRA_Actuator_Settings_Tab)
        ElseIf Val(tb_password.Text) = Val(tb_r_p.Text) Then
            password_level = 2
        Else
            Exit Sub
        End If
        ' Valid for the password_reset_value ticks that Load set, counted from now.
        password_reset_counter = 0
    End Sub

    ' The bus page is shown at its place in the designer while the drive is bus controlled.
    Private Sub cb_Bus_Controlled_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb_Bus_Controlled.CheckedChanged
        If cb_Bus_Controlled.Checked Then
            If Not tab_Main.TabPages.Contains(Bus_Settings_Tab) Then tab_Main.TabPages.Insert(3, Bus_Settings_Tab)
        Else
            tab_Main.TabPages.Remove(Bus_Settings_Tab)
        End If
    End Sub
#End Region

#Region "Option packets"
    ' 613/54 holds the boxes in the order Transfer_Version_Optionpackets replays them, 613/21 the
    ' rest, bit 0 first (1 = cb_2_prog_positions ... 16384 = cb_option_Digital_Output_In_Position;
    ' 1 = cb_Option_2_different_Speeds ... 16 = cb_unit_without_actuator). Both stay under 50000.
    Private Function Option_Boxes_54() As CheckBox()
        Return New CheckBox() {cb_2_prog_positions, cb_8_prog_positions, cb_analog_setpoint, cb_trust_controlled, cb_PROFIBUS, cb_PROFINET,
            cb_option_2_DO, cb_option_speed, cb_Option_Poti_Analog_Input, cb_option_acceleration, cb_option_trust, cb_option_slow_motion,
            cb_option_analog_output, cb_option_Digital_Output_Error, cb_option_Digital_Output_In_Position}
    End Function

    Private Function Option_Boxes_21() As CheckBox()
        Return New CheckBox() {cb_Option_2_different_Speeds, cb_option_trust_limiting_switch_off, cb_option_Digital_Output_Torque_Limit,
            cb_encoder_on_motor_shaft, cb_unit_without_actuator}
    End Function

    ' Each _CAS box on the customer advanced page and its twin stand for one bit.
    Private Function Option_Boxes_CAS() As CheckBox()
        Return New CheckBox() {cb_option_Digital_Output_Error_CAS, cb_option_Digital_Output_In_Position_CAS,
            cb_option_trust_limiting_switch_off_CAS, cb_option_Digital_Output_Torque_Limit_CAS}
    End Function

    Private Function Option_Boxes_CAS_Twin() As CheckBox()
        Return New CheckBox() {cb_option_Digital_Output_Error, cb_option_Digital_Output_In_Position,
            cb_option_trust_limiting_switch_off, cb_option_Digital_Output_Torque_Limit}
    End Function

    Private Sub calculate_option_to_Value()
        Dim i As Integer
        Dim cas() As CheckBox = Option_Boxes_CAS()
        Dim twin() As CheckBox = Option_Boxes_CAS_Twin()
        For i = 0 To cas.Length - 1
            If tab_Main.SelectedTab Is pg_CustomerAdvancedSettings Then
                twin(i).Checked = cas(i).Checked
            Else
                cas(i).Checked = twin(i).Checked
            End If
        Next
        Dim boxes() As CheckBox = Option_Boxes_54()
        Dim boxes_1() As CheckBox = Option_Boxes_21()
        option_value = 0
        For i = 0 To boxes.Length - 1
            If boxes(i).Checked Then option_value = option_value + (1 << i)
        Next
        option_value_1 = 0
        For i = 0 To boxes_1.Length - 1
            If boxes_1(i).Checked Then option_value_1 = option_value_1 + (1 << i)
        Next
    End Sub

    ' The inverse: the boxes from the values read. The boxes whose handlers write to the FC
    ' (two speeds, PROFIBUS, PROFINET) come last, so the last write carries every bit.
    Private Sub calculate_value_to_option()
        Dim i As Integer
        Dim boxes() As CheckBox = Option_Boxes_54()
        Dim boxes_1() As CheckBox = Option_Boxes_21()
        For i = 0 To boxes.Length - 1
            If boxes(i) IsNot cb_PROFIBUS And boxes(i) IsNot cb_PROFINET Then boxes(i).Checked = (option_value_vfc And (1 << i)) <> 0
        Next
        For i = 1 To boxes_1.Length - 1
            boxes_1(i).Checked = (option_value_vfc_1 And (1 << i)) <> 0
        Next
        Dim cas() As CheckBox = Option_Boxes_CAS()
        Dim twin() As CheckBox = Option_Boxes_CAS_Twin()
        For i = 0 To cas.Length - 1
            cas(i).Checked = twin(i).Checked
        Next
        cb_Option_2_different_Speeds.Checked = (option_value_vfc_1 And 1) <> 0
        cb_PROFIBUS.Checked = (option_value_vfc And 16) <> 0
        cb_PROFINET.Checked = (option_value_vfc And 32) <> 0
        cb_Bus_Controlled.Checked = cb_PROFIBUS.Checked Or cb_PROFINET.Checked
    End Sub

    Private Sub Option_Show(ByVal option_box As CheckBox, ByVal ParamArray option_controls() As Control)
        For Each option_control As Control In option_controls
            option_control.Visible = option_box.Checked
        Next
    End Sub

    Private Sub Option_acceleration()
        Option_Show(cb_option_acceleration, lbl_PME_Beschleunigung, txt_IW_PME_Beschleunigung, nud_PME_Beschleunigung,
            lbl_PME_Verzoegerung, txt_IW_PME_Verzoegerung, nud_PME_Verzoegerung)
    End Sub

    Private Sub Option_Speed()
        Option_Show(cb_option_speed, lbl_PME_max_frequenz, txt_IW_PME_max_Frequenz, nud_PME_Max_Frequenz,
            lbl_PME_Poti_Einstellung, txt_IW_PME_Poti_Einstellung, lb_2Speed, cb_Option_2_different_Speeds)
    End Sub

    Private Sub Option_trust()
        Option_Show(cb_option_trust, lbl_PME_max_Force, txt_IW_PME_max_Force, nud_PME_Max_Force,
            lbl_PME_Poti_Einstellung2, txt_IW_PME_Poti_Einstellung2, lb_Function_At_Current_Limit_CAS, cb_option_trust_limiting_switch_off_CAS)
    End Sub

    Private Sub Option_2_additional_digital_outputs()
        Option_Show(cb_option_2_DO, txt_IW_PME_Rueckmeldung_Vor_PosEingefahren, nud_PME_Rueckmeldung_VorPosEingefahren,
            txt_IW_PME_Rueckmeldung_Vor_PosAusgefahren, nud_PME_Rueckmeldung_VorPosAusgefahren,
            LB_Function_Digital_Output, lb_Error, cb_option_Digital_Output_Error_CAS, lb_In_Positon, cb_option_Digital_Output_In_Position_CAS,
            lb_Torque_Limit, cb_option_Digital_Output_Torque_Limit_CAS,
            lb_Hysterese_digital_output, txt_IW_PME_HystereseDigitalOutput, nud_PME_HystereseDigitalOutput)
    End Sub

    Private Sub Option_analog_output()
        Option_Show(cb_option_analog_output, lbl_PME_Range_Aout, txt_IW_PME_Range_Aout, nud_PME_Range_Aout,
            lbl_Comment_value_Range_Aout_0, lbl_Comment_value_Range_Aout_1, lbl_PME_Rotation_Aout, txt_IW_PME_Rotation_Aout, nud_PME_Rotation_Aout,
            lbl_Comment_value_rotation_0, lbl_Comment_value_rotation_1, lbl_PME_Rotation_Aout_force,
            lbl_Comment_value_rotation_Force_0, lbl_Comment_value_rotation_Force_1)
    End Sub

    Private Sub Option_slow_motion()
        Option_Show(cb_option_slow_motion, btnJogLeft_slow, btnJogRight_slow, tb_speed_slow)
    End Sub

    Private Sub cb_option_acceleration_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb_option_acceleration.CheckedChanged
        Option_acceleration()
    End Sub

    Private Sub cb_option_speed_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb_option_speed.CheckedChanged
        Option_Speed()
    End Sub

    Private Sub cb_option_trust_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb_option_trust.CheckedChanged
        Option_trust()
    End Sub

    Private Sub cb_option_2_DO_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb_option_2_DO.CheckedChanged
        Option_2_additional_digital_outputs()
    End Sub

    Private Sub cb_option_analog_output_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb_option_analog_output.CheckedChanged
        Option_analog_output()
    End Sub

    Private Sub cb_option_slow_motion_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb_option_slow_motion.CheckedChanged
        Option_slow_motion()
    End Sub

    Private Sub cb_8_prog_positions_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb_8_prog_positions.CheckedChanged
        If cb_8_prog_positions.Checked Then
            S8_position_Click()
        Else
            no_8_positions()
        End If
    End Sub
#End Region

End Class
