' Sends the bus settings chosen on the form to the drive controller and keeps the bus page's
' display in step with the controller. The send button passes each combo box choice through
' Convert_Input_W together with adress and subadress, hands that pair to WriteParameterW, and
' picks the parameter number and subindex by Type_of_FC before resetting the box to white. The
' control word source handler and the advanced info checkbox handler both read a system bus status
' with ReadParameterDW and share one rule for when the IP and subnet fields may be shown. The
' remaining handlers turn an input yellow while its value differs from the text in its matching
' txt_IW_ box and white once the two agree.
Imports System.Net.Sockets
Imports System.IO.Ports

Partial Public Class frm_WelletraTool
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Writes the choices in a fixed order: setpoints, actual values, status word bit functions,
    ''' control word source, a value for parameter 600, then a mode value. Only Type_of_FC 2 and 5
    ''' get the setpoint and actual value writes. For any other value those blocks are skipped, but
    ''' the later writes still run.
    ''' </summary>
    Private Sub cbt_BusPara_Send_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbt_BusPara_Send.Click

        ' Any error jumps to a message and Exit Sub. The remaining writes are skipped, and writes
        ' already sent stay in the controller. The box whose write failed keeps its
        ' current colour, because each colour reset comes after its write.
        On Error GoTo Fehler_cbt_BusPara_Send_Click

        ' adress and subadress are shared by every conversion and write pair below. A write sends
        ' whatever the last Convert_Input_W before it left in them, so each write must stay
        ' directly after its own conversion.
        Dim adress As String = ""
        Dim subadress As String = ""
        Dim faktor As String = ""
        Dim ende As String = ""

        '---------------------------

        If Type_of_FC = 2 Or Type_of_FC = 5 Then
            ' Type 2 keeps the three setpoints in parameter 546 at subindexes 0, 4 and 8. Type 5
            ' uses parameters 546, 547 and 548, each at subindex 0. Both types also copy the same
            ' pair into parameter 613 at subindexes 26, 27 and 28.
            Convert_Input_W(cb_BusSetPoint_1.SelectedIndex, 1, adress, subadress)
            WriteParameterW(546, 0, adress, subadress)
            cb_BusSetPoint_1.BackColor = System.Drawing.Color.White
            ' No conversion runs between the two writes, so parameter 613 receives exactly the
            ' pair just written to 546.
            WriteParameterW(613, 26, adress, subadress)
        End If

        ' The type 2 and type 5 blocks for setpoints 2 and 3 read the same combo box; only the
        ' target parameter and subindex differ.
        If Type_of_FC = 2 Then
            Convert_Input_W(cb_BusSetPoint_2.SelectedIndex, 1, adress, subadress)
            WriteParameterW(546, 4, adress, subadress)
            cb_BusSetPoint_2.BackColor = System.Drawing.Color.White
            WriteParameterW(613, 27, adress, subadress)
        End If

        If Type_of_FC = 5 Then
            Convert_Input_W(cb_BusSetPoint_2.SelectedIndex, 1, adress, subadress)
            WriteParameterW(547, 0, adress, subadress)
            cb_BusSetPoint_2.BackColor = System.Drawing.Color.White
            WriteParameterW(613, 27, adress, subadress)
        End If

        If Type_of_FC = 2 Then
            Convert_Input_W(cb_BusSetPoint_3.SelectedIndex, 1, adress, subadress)
            WriteParameterW(546, 8, adress, subadress)
            cb_BusSetPoint_3.BackColor = System.Drawing.Color.White
            WriteParameterW(613, 28, adress, subadress)
        End If

        If Type_of_FC = 5 Then
            Convert_Input_W(cb_BusSetPoint_3.SelectedIndex, 1, adress, subadress)
            WriteParameterW(548, 0, adress, subadress)
            cb_BusSetPoint_3.BackColor = System.Drawing.Color.White
            WriteParameterW(613, 28, adress, subadress)
        End If


        '---------------------------

        If Type_of_FC = 2 Or Type_of_FC = 5 Then
            ' Actual values follow the setpoint layout: type 2 uses parameter 543 at subindexes 0,
            ' 4 and 8, and type 5 uses 543, 544 and 545 at subindex 0. Unlike the setpoints, none
            ' of them gets a second write to 613.
            Convert_Input_W(cb_Actual_Bus_Value1.SelectedIndex, 1, adress, subadress)
            WriteParameterW(543, 0, adress, subadress)
            cb_Actual_Bus_Value1.BackColor = System.Drawing.Color.White
        End If

        If Type_of_FC = 2 Then
            Convert_Input_W(cb_Actual_Bus_Value2.SelectedIndex, 1, adress, subadress)
            WriteParameterW(543, 4, adress, subadress)
            cb_Actual_Bus_Value2.BackColor = System.Drawing.Color.White
        End If

        If Type_of_FC = 5 Then
            Convert_Input_W(cb_Actual_Bus_Value2.SelectedIndex, 1, adress, subadress)
            WriteParameterW(544, 0, adress, subadress)
            cb_Actual_Bus_Value2.BackColor = System.Drawing.Color.White
        End If

        If Type_of_FC = 2 Then
            Convert_Input_W(cb_Actual_Bus_Value3.SelectedIndex, 1, adress, subadress)
            WriteParameterW(543, 8, adress, subadress)
            cb_Actual_Bus_Value3.BackColor = System.Drawing.Color.White
        End If

        If Type_of_FC = 5 Then
            Convert_Input_W(cb_Actual_Bus_Value3.SelectedIndex, 1, adress, subadress)
            WriteParameterW(545, 0, adress, subadress)
            cb_Actual_Bus_Value3.BackColor = System.Drawing.Color.White
        End If

        '---------------------------

        Convert_Input_W(cb_Function_Statusword_Bit10.SelectedIndex, 1, adress, subadress)
        ' These two writes run for every Type_of_FC, into parameter 481 at subindexes 8 and 9.
        WriteParameterW(481, 8, adress, subadress)
        cb_Function_Statusword_Bit10.BackColor = System.Drawing.Color.White

        Convert_Input_W(cb_Function_Statusword_Bit13.SelectedIndex, 1, adress, subadress)
        WriteParameterW(481, 9, adress, subadress)
        cb_Function_Statusword_Bit13.BackColor = System.Drawing.Color.White

        '---------------------------

        Convert_Input_W(cb_Source_Controlword.SelectedIndex, 1, adress, subadress)
        WriteParameterW(509, 0, adress, subadress)
        cb_Source_Controlword.BackColor = System.Drawing.Color.White
        ' Subindex 52 of parameter 613 receives the same pair as parameter 509, in the same way
        ' the setpoints went to subindexes 26 to 28.
        WriteParameterW(613, 52, adress, subadress)
        '-------------------
        ReadParameterDW(509, 0, 1, cb_IW_Source_Controlword.SelectedIndex)
        ' Worked case: read-back index 3 with bus setpoint 2 at index 1 gives 2, while read-back
        ' index 2 gives 1 whatever the setpoint boxes show. And and Or do not short-circuit, so
        ' all four boxes are read every time.
        If cb_IW_Source_Controlword.SelectedIndex >= 3 And (cb_IW_Bus_Setpoint1.SelectedIndex = 1 Or cb_IW_Bus_Setpoint2.SelectedIndex = 1 Or cb_IW_Bus_Setpoint3.SelectedIndex = 1) Then
            WriteParameterW(600, 0, 2)
        Else
            WriteParameterW(600, 0, 1)
        End If
        '-------------------

        Convert_Input_W(nud_ParA_SpeicherMode_BP.Text, 1, adress, subadress)
        WriteParameterW(560, 0, adress, subadress)
        nud_ParA_SpeicherMode_BP.BackColor = System.Drawing.Color.White

        ' Without this exit the code would fall into the error label and show the failure message
        ' after a successful send.
        Exit Sub
        '-------------------------
Fehler_cbt_BusPara_Send_Click:
        MsgBox("Error while sending the settings. Not all values have been sent." & vbNewLine & Err.Description)
        Exit Sub

    End Sub

    ''' <summary>
    ''' Writes parameter 610 subindex 0 from the selected control word source, then refreshes which
    ''' IP fields are visible. Index 3 and above writes 3. Index 1 writes 0 if any of the three
    ''' position or trust boxes is checked and 6 if the analog setpoint box is; when both apply, 6
    ''' is written last and is the value that stays. Indexes 0 and 2 write nothing to 610. The
    ''' handler runs on any SelectedIndex change, including one made by code, and has no error
    ''' handler, so a failing read or write is not caught here.
    ''' </summary>
    Private Sub cb_IW_Source_Controlword_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb_IW_Source_Controlword.SelectedIndexChanged

        If cb_IW_Source_Controlword.SelectedIndex >= 3 Then

            WriteParameterW(610, 0, 0, 3)

        End If

        If cb_IW_Source_Controlword.SelectedIndex = 1 Then

            If cb_2_prog_positions.Checked = True Or cb_8_prog_positions.Checked = True Or cb_trust_controlled.Checked = True Then

                WriteParameterW(610, 0, 0, 0)

            End If

            If cb_analog_setpoint.Checked = True Then

                WriteParameterW(610, 0, 0, 6)

            End If


        End If

        '-------------------
        ReadParameterDW(746, 0, 1, tb_Systembus_Status.Text)

        ' The range 5376 to 5631 is 0x1500 to 0x15FF, so any status whose high byte is 0x15
        ' counts. Val returns 0 for text that does not start with a number; that falls outside the
        ' range and hides the fields. The check is the one of the checkbox handler below.
        If (Type_of_FC = 5 And Val(tb_Systembus_Status.Text) >= 5376 And Val(tb_Systembus_Status.Text) <= 5631) Or (Type_of_FC = 2 And cb_PROFINET.Checked = True) Then

            ' With the condition met, the address and subnet fields follow the advanced info
            ' checkbox, so they appear only when it is also checked.
            Lb_IP_Adress_ACT.Visible = cb_Advanced_Bus_Info.Checked
            tb_IP_1.Visible = cb_Advanced_Bus_Info.Checked
            tb_IP_2.Visible = cb_Advanced_Bus_Info.Checked
            tb_IP_3.Visible = cb_Advanced_Bus_Info.Checked
            tb_IP_4.Visible = cb_Advanced_Bus_Info.Checked
            tb_Sub_Net_1.Visible = cb_Advanced_Bus_Info.Checked
            tb_Sub_Net_2.Visible = cb_Advanced_Bus_Info.Checked
            tb_Sub_Net_3.Visible = cb_Advanced_Bus_Info.Checked
            tb_Sub_Net_4.Visible = cb_Advanced_Bus_Info.Checked

            Lb_IP_Adress_Set.Visible = cb_Advanced_Bus_Info.Checked
            tb_ip_set_1.Visible = cb_Advanced_Bus_Info.Checked
            tb_ip_set_2.Visible = cb_Advanced_Bus_Info.Checked
            tb_ip_set_3.Visible = cb_Advanced_Bus_Info.Checked
            tb_ip_set_4.Visible = cb_Advanced_Bus_Info.Checked
            tb_Sub_Net_Set_1.Visible = cb_Advanced_Bus_Info.Checked
            tb_Sub_Net_Set_2.Visible = cb_Advanced_Bus_Info.Checked
            tb_Sub_Net_Set_3.Visible = cb_Advanced_Bus_Info.Checked
            tb_Sub_Net_Set_4.Visible = cb_Advanced_Bus_Info.Checked
            cbt_IP_Set.Visible = cb_Advanced_Bus_Info.Checked
        Else
            ' Otherwise every IP, subnet and set field and the set button are hidden, even with
            ' the checkbox checked.
            Lb_IP_Adress_ACT.Visible = False
            tb_IP_1.Visible = False
            tb_IP_2.Visible = False
            tb_IP_3.Visible = False
            tb_IP_4.Visible = False
            tb_Sub_Net_1.Visible = False
            tb_Sub_Net_2.Visible = False
            tb_Sub_Net_3.Visible = False
            tb_Sub_Net_4.Visible = False

            Lb_IP_Adress_Set.Visible = False
            tb_ip_set_1.Visible = False
            tb_ip_set_2.Visible = False
            tb_ip_set_3.Visible = False
            tb_ip_set_4.Visible = False
            tb_Sub_Net_Set_1.Visible = False
            tb_Sub_Net_Set_2.Visible = False
            tb_Sub_Net_Set_3.Visible = False
            tb_Sub_Net_Set_4.Visible = False
            cbt_IP_Set.Visible = False
        End If


    End Sub

    ''' <summary>
    ''' Shows or hides the labels, the bus value and word bit text boxes and the parameter fields
    ''' together with the checkbox, then applies the same IP field rule as the control word source
    ''' handler. Keep the two copies of that rule identical, or the fields will show differently
    ''' depending on which control changed last.
    ''' </summary>
    Private Sub cb_Advanced_Bus_Info_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb_Advanced_Bus_Info.CheckedChanged

        Label82.Visible = cb_Advanced_Bus_Info.Checked
        Label83.Visible = cb_Advanced_Bus_Info.Checked
        Label84.Visible = cb_Advanced_Bus_Info.Checked
        Label85.Visible = cb_Advanced_Bus_Info.Checked
        Label87.Visible = cb_Advanced_Bus_Info.Checked
        Label88.Visible = cb_Advanced_Bus_Info.Checked
        Label90.Visible = cb_Advanced_Bus_Info.Checked
        Label91.Visible = cb_Advanced_Bus_Info.Checked
        Label92.Visible = cb_Advanced_Bus_Info.Checked
        Label93.Visible = cb_Advanced_Bus_Info.Checked
        Label94.Visible = cb_Advanced_Bus_Info.Checked
        Label95.Visible = cb_Advanced_Bus_Info.Checked
        Label96.Visible = cb_Advanced_Bus_Info.Checked
        Label97.Visible = cb_Advanced_Bus_Info.Checked
        Label98.Visible = cb_Advanced_Bus_Info.Checked
        Label99.Visible = cb_Advanced_Bus_Info.Checked
        Label100.Visible = cb_Advanced_Bus_Info.Checked
        Label101.Visible = cb_Advanced_Bus_Info.Checked
        Label102.Visible = cb_Advanced_Bus_Info.Checked
        Label103.Visible = cb_Advanced_Bus_Info.Checked
        Label104.Visible = cb_Advanced_Bus_Info.Checked
        Label105.Visible = cb_Advanced_Bus_Info.Checked
        Label106.Visible = cb_Advanced_Bus_Info.Checked
        Label107.Visible = cb_Advanced_Bus_Info.Checked
        Label108.Visible = cb_Advanced_Bus_Info.Checked
        Label109.Visible = cb_Advanced_Bus_Info.Checked
        Label110.Visible = cb_Advanced_Bus_Info.Checked
        Label111.Visible = cb_Advanced_Bus_Info.Checked
        Label112.Visible = cb_Advanced_Bus_Info.Checked
        Label113.Visible = cb_Advanced_Bus_Info.Checked
        Label114.Visible = cb_Advanced_Bus_Info.Checked
        Label115.Visible = cb_Advanced_Bus_Info.Checked
        Label116.Visible = cb_Advanced_Bus_Info.Checked
        Label117.Visible = cb_Advanced_Bus_Info.Checked
        Label118.Visible = cb_Advanced_Bus_Info.Checked
        Label119.Visible = cb_Advanced_Bus_Info.Checked
        Label120.Visible = cb_Advanced_Bus_Info.Checked
        Label121.Visible = cb_Advanced_Bus_Info.Checked
        Label122.Visible = cb_Advanced_Bus_Info.Checked
        Label123.Visible = cb_Advanced_Bus_Info.Checked
        Label124.Visible = cb_Advanced_Bus_Info.Checked
        Label125.Visible = cb_Advanced_Bus_Info.Checked
        Label126.Visible = cb_Advanced_Bus_Info.Checked
        Label127.Visible = cb_Advanced_Bus_Info.Checked
        Label128.Visible = cb_Advanced_Bus_Info.Checked
        Label129.Visible = cb_Advanced_Bus_Info.Checked

        tb_Bus_Actual_Fault.Visible = cb_Advanced_Bus_Info.Checked
        tb_bus_actual_val1.Visible = cb_Advanced_Bus_Info.Checked
        tb_bus_actual_val2.Visible = cb_Advanced_Bus_Info.Checked
        tb_bus_actual_val3.Visible = cb_Advanced_Bus_Info.Checked
        tb_bus_Control_Word.Visible = cb_Advanced_Bus_Info.Checked
        tb_Bus_CW_B0.Visible = cb_Advanced_Bus_Info.Checked
        tb_Bus_CW_B0.Visible = cb_Advanced_Bus_Info.Checked
        tb_Bus_CW_B1.Visible = cb_Advanced_Bus_Info.Checked
        tb_Bus_CW_B2.Visible = cb_Advanced_Bus_Info.Checked
        tb_Bus_CW_B3.Visible = cb_Advanced_Bus_Info.Checked
        tb_Bus_CW_B4.Visible = cb_Advanced_Bus_Info.Checked
        tb_Bus_CW_B5.Visible = cb_Advanced_Bus_Info.Checked
        tb_Bus_CW_B6.Visible = cb_Advanced_Bus_Info.Checked
        tb_Bus_CW_B7.Visible = cb_Advanced_Bus_Info.Checked
        tb_Bus_CW_B8.Visible = cb_Advanced_Bus_Info.Checked
        tb_Bus_CW_B9.Visible = cb_Advanced_Bus_Info.Checked
        tb_Bus_CW_B10.Visible = cb_Advanced_Bus_Info.Checked
        tb_Bus_CW_B11.Visible = cb_Advanced_Bus_Info.Checked
        tb_Bus_CW_B12.Visible = cb_Advanced_Bus_Info.Checked
        tb_Bus_CW_B13.Visible = cb_Advanced_Bus_Info.Checked
        tb_Bus_CW_B14.Visible = cb_Advanced_Bus_Info.Checked
        tb_Bus_CW_B15.Visible = cb_Advanced_Bus_Info.Checked
        tb_Bus_last_Fault.Visible = cb_Advanced_Bus_Info.Checked
        tb_bus_Setpoint1.Visible = cb_Advanced_Bus_Info.Checked
        tb_bus_Setpoint2.Visible = cb_Advanced_Bus_Info.Checked
        tb_bus_Setpoint3.Visible = cb_Advanced_Bus_Info.Checked
        tb_bus_Status_Word.Visible = cb_Advanced_Bus_Info.Checked
        tb_Bus_SW_B0.Visible = cb_Advanced_Bus_Info.Checked
        tb_Bus_SW_B1.Visible = cb_Advanced_Bus_Info.Checked
        tb_Bus_SW_B2.Visible = cb_Advanced_Bus_Info.Checked
        tb_Bus_SW_B3.Visible = cb_Advanced_Bus_Info.Checked
        tb_Bus_SW_B4.Visible = cb_Advanced_Bus_Info.Checked
        tb_Bus_SW_B5.Visible = cb_Advanced_Bus_Info.Checked
        tb_Bus_SW_B6.Visible = cb_Advanced_Bus_Info.Checked
        tb_Bus_SW_B7.Visible = cb_Advanced_Bus_Info.Checked
        tb_Bus_SW_B8.Visible = cb_Advanced_Bus_Info.Checked
        tb_Bus_SW_B9.Visible = cb_Advanced_Bus_Info.Checked
        tb_Bus_SW_B10.Visible = cb_Advanced_Bus_Info.Checked
        tb_Bus_SW_B11.Visible = cb_Advanced_Bus_Info.Checked
        tb_Bus_SW_B12.Visible = cb_Advanced_Bus_Info.Checked
        tb_Bus_SW_B13.Visible = cb_Advanced_Bus_Info.Checked
        tb_Bus_SW_B14.Visible = cb_Advanced_Bus_Info.Checked
        tb_Bus_SW_B15.Visible = cb_Advanced_Bus_Info.Checked

        tb_Bus_Unit_Status.Visible = cb_Advanced_Bus_Info.Checked
        tb_Bus_Unit_Status_Digital_Inputs.Visible = cb_Advanced_Bus_Info.Checked
        nud_PME_Parameter_Adresse_BP.Visible = cb_Advanced_Bus_Info.Checked
        nud_PME_Parameter_Subadresse_BP.Visible = cb_Advanced_Bus_Info.Checked
        nud_PME_Parameter_Faktor_BP.Visible = cb_Advanced_Bus_Info.Checked
        txt_IW_Parameter_Wert_BP.Visible = cb_Advanced_Bus_Info.Checked

        ' The bus status is read again on every toggle, so the IP fields follow the current status
        ' rather than the one read at the last selection change. There is no error handler, so a
        ' failed read leaves the IP fields as they were while the items above have already
        ' switched.
        ReadParameterDW(746, 0, 1, tb_Systembus_Status.Text)

        ' Example: Type_of_FC 5, status 5400 and the checkbox checked shows the IP fields. With
        ' Type_of_FC 2 the status is not looked at, and cb_PROFINET must be checked instead.
        If (Type_of_FC = 5 And Val(tb_Systembus_Status.Text) >= 5376 And Val(tb_Systembus_Status.Text) <= 5631) Or (Type_of_FC = 2 And cb_PROFINET.Checked = True) Then


            Lb_IP_Adress_ACT.Visible = cb_Advanced_Bus_Info.Checked
            tb_IP_1.Visible = cb_Advanced_Bus_Info.Checked
            tb_IP_2.Visible = cb_Advanced_Bus_Info.Checked
            tb_IP_3.Visible = cb_Advanced_Bus_Info.Checked
            tb_IP_4.Visible = cb_Advanced_Bus_Info.Checked
            tb_Sub_Net_1.Visible = cb_Advanced_Bus_Info.Checked
            tb_Sub_Net_2.Visible = cb_Advanced_Bus_Info.Checked
            tb_Sub_Net_3.Visible = cb_Advanced_Bus_Info.Checked
            tb_Sub_Net_4.Visible = cb_Advanced_Bus_Info.Checked

            Lb_IP_Adress_Set.Visible = cb_Advanced_Bus_Info.Checked
            tb_ip_set_1.Visible = cb_Advanced_Bus_Info.Checked
            tb_ip_set_2.Visible = cb_Advanced_Bus_Info.Checked
            tb_ip_set_3.Visible = cb_Advanced_Bus_Info.Checked
            tb_ip_set_4.Visible = cb_Advanced_Bus_Info.Checked
            tb_Sub_Net_Set_1.Visible = cb_Advanced_Bus_Info.Checked
            tb_Sub_Net_Set_2.Visible = cb_Advanced_Bus_Info.Checked
            tb_Sub_Net_Set_3.Visible = cb_Advanced_Bus_Info.Checked
            tb_Sub_Net_Set_4.Visible = cb_Advanced_Bus_Info.Checked
            cbt_IP_Set.Visible = cb_Advanced_Bus_Info.Checked
        Else
            Lb_IP_Adress_ACT.Visible = False
            tb_IP_1.Visible = False
            tb_IP_2.Visible = False
            tb_IP_3.Visible = False
            tb_IP_4.Visible = False
            tb_Sub_Net_1.Visible = False
            tb_Sub_Net_2.Visible = False
            tb_Sub_Net_3.Visible = False
            tb_Sub_Net_4.Visible = False

            Lb_IP_Adress_Set.Visible = False
            tb_ip_set_1.Visible = False
            tb_ip_set_2.Visible = False
            tb_ip_set_3.Visible = False
            tb_ip_set_4.Visible = False
            tb_Sub_Net_Set_1.Visible = False
            tb_Sub_Net_Set_2.Visible = False
            tb_Sub_Net_Set_3.Visible = False
            tb_Sub_Net_Set_4.Visible = False
            cbt_IP_Set.Visible = False
        End If

    End Sub

    ''' <summary>
    ''' Marks the minimum position yellow while its value differs from the text in
    ''' txt_IW_ParA_min_Pos and white when they are equal. The text is converted to a number for the
    ''' comparison. Empty or non-numeric text makes that conversion fail, and the error label leaves
    ''' the colour as it was. The event also fires when code sets Value, so if Value is filled
    ''' before the txt_IW_ box, the comparison runs against the old text.
    ''' </summary>
    Private Sub nud_ParA_min_Pos_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nud_ParA_min_Pos.ValueChanged

        ' --- show yellow background color ---
        On Error GoTo fangMichFang2
        ' Example: a Value of 12 against the text "12" gives white, and against "13" gives yellow.
        If (nud_ParA_min_Pos.Value <> txt_IW_ParA_min_Pos.Text) Then
            nud_ParA_min_Pos.BackColor = System.Drawing.Color.Yellow
        Else
            nud_ParA_min_Pos.BackColor = System.Drawing.Color.White
        End If
        Exit Sub
' Reached on any error, including text that can't be converted; nothing is reported and the colour
' stays unchanged.
fangMichFang2:
        Exit Sub
    End Sub

    ''' <summary>
    ''' The same check for the minimum position offset, against txt_IW_ParA_min_Pos_Offset. Each
    ''' handler below pairs one input with one txt_IW_ box this way, so renaming either control
    ''' means changing both the Handles clause and the compared box.
    ''' </summary>
    Private Sub nud_off_abs_min_Pos_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nud_off_abs_min_pos.ValueChanged

        ' --- show yellow background color ---
        On Error GoTo fangMichFang2
        If (nud_off_abs_min_pos.Value <> txt_IW_ParA_min_Pos_Offset.Text) Then
            nud_off_abs_min_pos.BackColor = System.Drawing.Color.Yellow
        Else
            nud_off_abs_min_pos.BackColor = System.Drawing.Color.White
        End If
        Exit Sub
fangMichFang2:
        Exit Sub
    End Sub

    ''' <summary>
    ''' The maximum position is compared with its own txt_IW_ box only; no check against the minimum
    ''' position happens here.
    ''' </summary>
    Private Sub nud_ParA_max_Pos_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nud_ParA_max_Pos.ValueChanged

        ' --- show yellow background color ---
        On Error GoTo fangMichFang2
        If (nud_ParA_max_Pos.Value <> txt_IW_ParA_max_Pos.Text) Then
            nud_ParA_max_Pos.BackColor = System.Drawing.Color.Yellow
        Else
            nud_ParA_max_Pos.BackColor = System.Drawing.Color.White
        End If
        Exit Sub
fangMichFang2:
        Exit Sub
    End Sub

    ''' <summary>
    ''' An offset equal to the compared text turns white again, so undoing an edit clears the mark
    ''' without a send.
    ''' </summary>
    Private Sub nud_off_abs_max_Pos_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nud_off_abs_max_pos.ValueChanged

        ' --- show yellow background color ---
        On Error GoTo fangMichFang2
        If (nud_off_abs_max_pos.Value <> txt_IW_ParA_max_Pos_Offset.Text) Then
            nud_off_abs_max_pos.BackColor = System.Drawing.Color.Yellow
        Else
            nud_off_abs_max_pos.BackColor = System.Drawing.Color.White
        End If
        Exit Sub
fangMichFang2:
        Exit Sub
    End Sub

    ''' <summary>
    ''' The send handler above does not touch this box, so its colour changes only through this
    ''' comparison.
    ''' </summary>
    Private Sub nud_ParA_min_Frequenz_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nud_ParA_min_Frequenz.ValueChanged

        ' --- show yellow background color ---
        On Error GoTo fangMichFang2
        If (nud_ParA_min_Frequenz.Value <> txt_IW_ParA_min_Frequenz.Text) Then
            nud_ParA_min_Frequenz.BackColor = System.Drawing.Color.Yellow
        Else
            nud_ParA_min_Frequenz.BackColor = System.Drawing.Color.White
        End If
        Exit Sub
fangMichFang2:
        Exit Sub
    End Sub

    ''' <summary>
    ''' Typing a value equal to the current text has no effect: ValueChanged does not fire for an
    ''' unchanged value, so the colour stays as it was.
    ''' </summary>
    Private Sub nud_ParA_max_Frequenz_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nud_ParA_max_Frequenz.ValueChanged

        ' --- show yellow background color ---
        On Error GoTo fangMichFang2
        If (nud_ParA_max_Frequenz.Value <> txt_IW_ParA_max_Frequenz.Text) Then
            nud_ParA_max_Frequenz.BackColor = System.Drawing.Color.Yellow
        Else
            nud_ParA_max_Frequenz.BackColor = System.Drawing.Color.White
        End If
        Exit Sub
fangMichFang2:
        Exit Sub
    End Sub


    ''' <summary>
    ''' Same rule for the torque input; a conversion failure keeps whatever colour the box had
    ''' before the edit.
    ''' </summary>
    Private Sub nud_ParA_Drehmoment_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nud_ParA_Drehmoment.ValueChanged

        ' --- show yellow background color ---
        On Error GoTo fangMichFang2
        If (nud_ParA_Drehmoment.Value <> txt_IW_ParA_Drehmoment.Text) Then
            nud_ParA_Drehmoment.BackColor = System.Drawing.Color.Yellow
        Else
            nud_ParA_Drehmoment.BackColor = System.Drawing.Color.White
        End If
        Exit Sub
fangMichFang2:
        Exit Sub
    End Sub


    ''' <summary>
    ''' The rated frequency is compared on its own; no other motor value is derived from it in this
    ''' handler.
    ''' </summary>
    Private Sub nud_ParA_M_Nennfrequenz_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nud_ParA_M_Nennfrequenz.ValueChanged

        ' --- show yellow background color ---
        On Error GoTo fangMichFang2
        If (nud_ParA_M_Nennfrequenz.Value <> txt_IW_ParA_M_Nennfrequenz.Text) Then
            nud_ParA_M_Nennfrequenz.BackColor = System.Drawing.Color.Yellow
        Else
            nud_ParA_M_Nennfrequenz.BackColor = System.Drawing.Color.White
        End If
        Exit Sub
fangMichFang2:
        Exit Sub
    End Sub

    ''' <summary>
    ''' Same rule for the rated speed against txt_IW_ParA_M_Nenndrehzahl.
    ''' </summary>
    Private Sub nud_ParA_M_Nenndrehzahl_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nud_ParA_M_Nenndrehzahl.ValueChanged

        ' --- show yellow background color ---
        On Error GoTo fangMichFang2
        If (nud_ParA_M_Nenndrehzahl.Value <> txt_IW_ParA_M_Nenndrehzahl.Text) Then
            nud_ParA_M_Nenndrehzahl.BackColor = System.Drawing.Color.Yellow
        Else
            nud_ParA_M_Nenndrehzahl.BackColor = System.Drawing.Color.White
        End If
        Exit Sub
fangMichFang2:
        Exit Sub
    End Sub

    ''' <summary>
    ''' Same rule for the rated current; the yellow mark only shows a difference and does not stop
    ''' or change any write.
    ''' </summary>
    Private Sub nud_ParA_M_Nennstrom_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nud_ParA_M_Nennstrom.ValueChanged

        ' --- show yellow background color ---
        On Error GoTo fangMichFang2
        If (nud_ParA_M_Nennstrom.Value <> txt_IW_ParA_M_Nennstrom.Text) Then
            nud_ParA_M_Nennstrom.BackColor = System.Drawing.Color.Yellow
        Else
            nud_ParA_M_Nennstrom.BackColor = System.Drawing.Color.White
        End If
        Exit Sub
fangMichFang2:
        Exit Sub
    End Sub

    ''' <summary>
    ''' Same rule for the rated voltage against txt_IW_ParA_M_Nennspannung.
    ''' </summary>
    Private Sub nud_ParA_M_Nennspannung_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nud_ParA_M_Nennspannung.ValueChanged

        ' --- show yellow background color ---
        On Error GoTo fangMichFang2
        If (nud_ParA_M_Nennspannung.Value <> txt_IW_ParA_M_Nennspannung.Text) Then
            nud_ParA_M_Nennspannung.BackColor = System.Drawing.Color.Yellow
        Else
            nud_ParA_M_Nennspannung.BackColor = System.Drawing.Color.White
        End If
        Exit Sub
fangMichFang2:
        Exit Sub
    End Sub

    ''' <summary>
    ''' Same rule for the rated power against txt_IW_ParA_M_Nennleistung.
    ''' </summary>
    Private Sub nud_ParA_M_Nennleistung_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nud_ParA_M_Nennleistung.ValueChanged

        ' --- show yellow background color ---
        On Error GoTo fangMichFang2
        If (nud_ParA_M_Nennleistung.Value <> txt_IW_ParA_M_Nennleistung.Text) Then
            nud_ParA_M_Nennleistung.BackColor = System.Drawing.Color.Yellow
        Else
            nud_ParA_M_Nennleistung.BackColor = System.Drawing.Color.White
        End If
        Exit Sub
fangMichFang2:
        Exit Sub
    End Sub

    ''' <summary>
    ''' Fractional values such as 0.85 are compared after the text is converted with the current
    ''' culture. Text written with a different decimal separator may therefore not match, or may
    ''' fail to convert and leave the colour unchanged.
    ''' </summary>
    Private Sub nud_ParA_M_cos_phi_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nud_ParA_M_cos_phi.ValueChanged

        ' --- show yellow background color ---
        On Error GoTo fangMichFang2
        If (nud_ParA_M_cos_phi.Value <> txt_IW_ParA_M_cos_phi.Text) Then
            nud_ParA_M_cos_phi.BackColor = System.Drawing.Color.Yellow
        Else
            nud_ParA_M_cos_phi.BackColor = System.Drawing.Color.White
        End If
        Exit Sub
fangMichFang2:
        Exit Sub
    End Sub

    ''' <summary>
    ''' This handler compares SelectedValue, an Object, so the comparison is late-bound. What
    ''' SelectedValue returns depends on the combo's data source and ValueMember. If it can't be
    ''' compared with the text, the error label leaves the colour unchanged.
    ''' </summary>
    Private Sub cbo_ParA_M_Motorschaltung_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbo_ParA_M_Motorschaltung.SelectedIndexChanged

        ' --- show yellow background color ---
        On Error GoTo fangMichFang2
        If (cbo_ParA_M_Motorschaltung.SelectedValue <> txt_IW_ParA_M_Motorschaltung.Text) Then
            cbo_ParA_M_Motorschaltung.BackColor = System.Drawing.Color.Yellow
        Else
            cbo_ParA_M_Motorschaltung.BackColor = System.Drawing.Color.White
        End If
        Exit Sub
fangMichFang2:
        Exit Sub
    End Sub

    Private Sub nud_ParA_M_Stator_Widerstand_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nud_ParA_M_Stator_Widerstand.ValueChanged

        ' --- show yellow background color ---
        On Error GoTo fangMichFang2
        If (nud_ParA_M_Stator_Widerstand.Value <> txt_IW_ParA_M_Stator_Widerstand.Text) Then
            nud_ParA_M_Stator_Widerstand.BackColor = System.Drawing.Color.Yellow
        Else
            nud_ParA_M_Stator_Widerstand.BackColor = System.Drawing.Color.White
        End If
        Exit Sub
fangMichFang2:
        Exit Sub
    End Sub

    ''' <summary>
    ''' Same rule for the gear ratio against txt_IW_ParA_G_Uebersetzung, with the same error label
    ''' ending the handler on a failed conversion.
    ''' </summary>
    Private Sub nud_ParA_G_Uebersetzung_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nud_ParA_G_Uebersetzung.ValueChanged

        ' --- show yellow background color ---
        On Error GoTo fangMichFang2
        On Error GoTo fangMichFang2
        If (nud_ParA_G_Uebersetzung.Value <> txt_IW_ParA_G_Uebersetzung.Text) Then
            nud_ParA_G_Uebersetzung.BackColor = System.Drawing.Color.Yellow
        Else
            nud_ParA_G_Uebersetzung.BackColor = System.Drawing.Color.White
        End If
        Exit Sub
fangMichFang2:
        Exit Sub
    End Sub

End Class
