' The partial form class sends edited drive parameters, discards edits, and keeps bus-setting
' combos on allowed entries. Each edit control is paired with a read-value counterpart: a txt_IW_
' box for up-downs and a cb_IW_ combo for bus combos. The send handlers pass each changed value
' through Convert_Input_W or Convert_Input_DW, then give the resulting strings to WriteParameterW
' or WriteParameterDW with an address and a subaddress. The combo handlers swap disallowed entries
' for a fallback index and turn a combo yellow while it differs from its counterpart. For some
' combos the disallowed set depends on Type_of_FC. The cancel handlers copy the read values back
' and set the controls white.
Option Strict Off
Option Explicit On
Partial Public Class frm_WelletraTool
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Writes each of the seven customer up-downs and the motor combo only when it differs from its
    ''' read-value box. It then writes two double words built from option_value and option_value_1
    ''' on every click. Word parameters go out with subaddress 0, and double words go to address 613
    ''' with a subaddress.
    ''' </summary>
    Private Sub cbt_CustAdvSett_Send_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbt_CustAdvSett_Send.Click

        ' Any failing step ends the routine with a message. A read-value box that is not a number
        ' is enough to trigger this. Parameters already written stay written, and the ones after
        ' the failure are not sent.
        On Error GoTo error_handler

        ' The same four strings are reused by every step below: each Convert_Input call receives
        ' them and the write call right after it gets them next, so each convert and write pair
        ' must stay adjacent and in that order.
        Dim Par_hBP, Par_lBP, Par_hBP_2, Par_lBP_2 As String

        Par_hBP = ""
        Par_lBP = ""
        Par_hBP_2 = ""
        Par_lBP_2 = ""


        ' Range and Rotation are double words at address 613, subaddresses 61 and 62.
        If nud_PME_Range_Aout.Value <> txt_IW_PME_Range_Aout.Text Then
            ' The up-down's Text, not its Value, is what gets converted, with factor 1000 for both
            ' double words at 613.
            Convert_Input_DW(nud_PME_Range_Aout.Text, 1000, Par_hBP, Par_lBP, Par_hBP_2, Par_lBP_2)
            WriteParameterDW(613, 61, Par_hBP, Par_lBP, Par_hBP_2, Par_lBP_2)
            ' White is set only after the write returns. The read-value box is not updated here,
            ' so the field keeps differing from it and a second Send writes it again.
            nud_PME_Range_Aout.BackColor = Color.White
        End If

        If nud_PME_Rotation_Aout.Value <> txt_IW_PME_Rotation_Aout.Text Then
            Convert_Input_DW(nud_PME_Rotation_Aout.Text, 1000, Par_hBP, Par_lBP, Par_hBP_2, Par_lBP_2)
            WriteParameterDW(613, 62, Par_hBP, Par_lBP, Par_hBP_2, Par_lBP_2)
            nud_PME_Rotation_Aout.BackColor = Color.White
        End If

        ' Single words use subaddress 0. The factor is 10 here and for the position window, and
        ' 100 for the three fields after that.
        If nud_PME_Pfaktor.Value <> txt_IW_PME_Pfaktor.Text Then
            Convert_Input_W(nud_PME_Pfaktor.Text, 10, Par_hBP, Par_lBP)
            WriteParameterW(611, 0, Par_hBP, Par_lBP)
            nud_PME_Pfaktor.BackColor = Color.White
        End If

        If nud_PME_PositionWindow.Value <> txt_IW_PME_PositionWindow.Text Then
            Convert_Input_W(nud_PME_PositionWindow.Text, 10, Par_hBP, Par_lBP)
            WriteParameterW(612, 0, Par_hBP, Par_lBP)
            nud_PME_PositionWindow.BackColor = Color.White
        End If

        If nud_PME_HystereseDigitalOutput.Value <> txt_IW_PME_HystereseDigitalOutput.Text Then
            Convert_Input_W(nud_PME_HystereseDigitalOutput.Text, 100, Par_hBP, Par_lBP)
            WriteParameterW(625, 0, Par_hBP, Par_lBP)
            nud_PME_HystereseDigitalOutput.BackColor = Color.White
        End If

        If nud_PME_Bremseneinfallzeit.Value <> txt_IW_PME_Bremseneinfallzeit.Text Then
            Convert_Input_W(nud_PME_Bremseneinfallzeit.Text, 100, Par_hBP, Par_lBP)
            WriteParameterW(107, 0, Par_hBP, Par_lBP)
            nud_PME_Bremseneinfallzeit.BackColor = Color.White
        End If

        If nud_PME_Bremsenlueftzeit.Value <> txt_IW_PME_Bremsenlueftzeit.Text Then
            Convert_Input_W(nud_PME_Bremsenlueftzeit.Text, 100, Par_hBP, Par_lBP)
            WriteParameterW(114, 0, Par_hBP, Par_lBP)
            nud_PME_Bremsenlueftzeit.BackColor = Color.White
        End If

        ' The test uses SelectedValue, but the number written is SelectedIndex with factor 1, so
        ' list order decides what is sent: the third entry sends 2.
        If (cbo_PME_Motor_Parameteridentifikation.SelectedValue <> txt_IW_PME_Motor_Parameteridentifikation.Text) Then
            Convert_Input_W(cbo_PME_Motor_Parameteridentifikation.SelectedIndex, 1, Par_hBP, Par_lBP)
            WriteParameterW(220, 0, Par_hBP, Par_lBP)
            cbo_PME_Motor_Parameteridentifikation.BackColor = Color.White
        End If

        ' Unlike the checks above, these two double words are written on every click, even if
        ' nothing changed. They come last, so an earlier failure skips both. option_value and
        ' option_value_1 are read only after calculate_option_to_Value has run.
        Call calculate_option_to_Value()
        Convert_Input_DW(option_value, 1000, Par_hBP, Par_lBP, Par_hBP_2, Par_lBP_2)
        Call WriteParameterDW(613, 54, Par_hBP, Par_lBP, Par_hBP_2, Par_lBP_2)

        ' Subaddress 21 follows subaddress 54 on the same address 613; if the write to 54 fails,
        ' this one is skipped.
        Convert_Input_DW(option_value_1, 1000, Par_hBP, Par_lBP, Par_hBP_2, Par_lBP_2)
        Call WriteParameterDW(613, 21, Par_hBP, Par_lBP, Par_hBP_2, Par_lBP_2)

        Exit Sub

error_handler:
        ' Err.Description is appended so the message carries the failing step's error. Fields sent
        ' before it are white, while the failing field and those after it keep their color.
        MsgBox("Error while sending the settings. Not all values have been sent." & vbNewLine & Err.Description)

    End Sub

    ''' <summary>
    ''' Sends one freely addressed double word. The value, factor, address and subaddress all come
    ''' from the special-parameter up-downs instead of fixed numbers.
    ''' </summary>
    Private Sub cbt_CustAdvSett_Send_Special_Parameter_DW_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbt_CustAdvSett_Send_Special_Parameter_DW.Click
        On Error GoTo error_handler
        Dim Par_hBP As String
        Dim Par_lBP As String
        Dim Par_hBP_2 As String
        Dim Par_lBP_2 As String


        Par_hBP = ""
        Par_lBP = ""
        Par_hBP_2 = ""
        Par_lBP_2 = ""


        ' Only the value is checked against the read box, so changing only the address, subaddress
        ' or factor sends nothing.
        If nud_PME_Parameter_Wert.Value <> txt_IW_Parameter_Wert.Text Then
            ' The factor is the factor up-down's Value, while address and subaddress are handed
            ' over as the up-downs' Text.
            Convert_Input_DW(nud_PME_Parameter_Wert.Text, nud_PME_Parameter_Faktor.Value, Par_hBP, Par_lBP, Par_hBP_2, Par_lBP_2)
            WriteParameterDW(nud_PME_Parameter_Adresse.Text, nud_PME_Parameter_Subadresse.Text, Par_hBP, Par_lBP, Par_hBP_2, Par_lBP_2)
            nud_PME_Parameter_Wert.BackColor = Color.White
        End If

        Exit Sub
error_handler:
        MsgBox("Error while sending the parameter." & vbNewLine & Err.Description)

    End Sub

    ''' <summary>
    ''' Single-word counterpart of the double-word button. It reads the same value, factor, address
    ''' and subaddress up-downs and checks against the same read box, but only two byte strings are
    ''' produced and written.
    ''' </summary>
    Private Sub cbt_CustAdvSett_Send_Special_Parameter_W_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbt_CustAdvSett_Send_Special_Parameter_W.Click
        On Error GoTo error_handler
        Dim Par_hBP As String
        Dim Par_lBP As String


        Par_hBP = ""
        Par_lBP = ""


        ' Both special-parameter buttons share this test, so after a failed send the value stays
        ' different and either button will try again.
        If nud_PME_Parameter_Wert.Value <> txt_IW_Parameter_Wert.Text Then
            Convert_Input_W(nud_PME_Parameter_Wert.Text, nud_PME_Parameter_Faktor.Value, Par_hBP, Par_lBP)
            WriteParameterW(nud_PME_Parameter_Adresse.Text, nud_PME_Parameter_Subadresse.Text, Par_hBP, Par_lBP)
            nud_PME_Parameter_Wert.BackColor = Color.White
        End If

        Exit Sub
error_handler:
        MsgBox("Error while sending the parameter." & vbNewLine & Err.Description)
    End Sub

    ''' <summary>
    ''' Copies each read text back into its up-down and sets eight controls white. It writes nothing
    ''' to the device and leaves the special-parameter fields and the two option values as they are.
    ''' </summary>
    Private Sub cbt_CustAdvSett_Cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbt_CustAdvSett_Cancel.Click

        ' Each Value assignment throws when the read text is not a number or lies outside the
        ' control's Minimum to Maximum. Only that field then stays unrestored.
        On Error Resume Next

        ' Background goes white before the Value assignment, so under Resume Next a field whose
        ' read text cannot be converted still ends up white.
        nud_PME_Range_Aout.BackColor = Color.White
        nud_PME_Range_Aout.Value = CType(txt_IW_PME_Range_Aout.Text, Decimal)

        nud_PME_Rotation_Aout.BackColor = Color.White
        nud_PME_Rotation_Aout.Value = CType(txt_IW_PME_Rotation_Aout.Text, Decimal)

        nud_PME_Pfaktor.BackColor = Color.White
        nud_PME_Pfaktor.Value = CType(txt_IW_PME_Pfaktor.Text, Decimal)

        nud_PME_PositionWindow.BackColor = Color.White
        nud_PME_PositionWindow.Value = CType(txt_IW_PME_PositionWindow.Text, Decimal)

        nud_PME_HystereseDigitalOutput.BackColor = Color.White
        nud_PME_HystereseDigitalOutput.Value = CType(txt_IW_PME_HystereseDigitalOutput.Text, Decimal)

        nud_PME_Bremseneinfallzeit.BackColor = Color.White
        nud_PME_Bremseneinfallzeit.Value = CType(txt_IW_PME_Bremseneinfallzeit.Text, Decimal)

        nud_PME_Bremsenlueftzeit.BackColor = Color.White
        nud_PME_Bremsenlueftzeit.Value = CType(txt_IW_PME_Bremsenlueftzeit.Text, Decimal)

        ' The combo is restored by text rather than by index: Text is emptied first, then the read
        ' text is put in as SelectedText.
        cbo_PME_Motor_Parameteridentifikation.BackColor = Color.White
        cbo_PME_Motor_Parameteridentifikation.Text = ""
        cbo_PME_Motor_Parameteridentifikation.SelectedText = txt_IW_PME_Motor_Parameteridentifikation.Text

    End Sub

    ''' <summary>
    ''' Keeps the first actual-value combo on allowed entries and marks it yellow while its index
    ''' differs from cb_IW_Actual_Bus_Value1.
    ''' </summary>
    Private Sub cb_Actual_Bus_Value1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb_Actual_Bus_Value1.SelectedIndexChanged
        On Error GoTo error_handler
        ' Entries 7, 10, 11 and 12 are refused and fall back to entry 0. Setting SelectedIndex
        ' here raises this event again, so a nested run colors the combo for entry 0 before the
        ' outer run repeats the same comparison.
        If (cb_Actual_Bus_Value1.SelectedIndex = 7) Or (cb_Actual_Bus_Value1.SelectedIndex = 10) Or (cb_Actual_Bus_Value1.SelectedIndex = 11) Or (cb_Actual_Bus_Value1.SelectedIndex = 12) Then
            cb_Actual_Bus_Value1.SelectedIndex = 0
        End If

        If cb_Actual_Bus_Value1.SelectedIndex <> cb_IW_Actual_Bus_Value1.SelectedIndex Then
            cb_Actual_Bus_Value1.BackColor = Color.Yellow
        Else
            cb_Actual_Bus_Value1.BackColor = Color.White
        End If
        Exit Sub
' Errors end the handler with no message, and the color stays as it was before the failing step.
error_handler:


    End Sub
    ''' <summary>
    ''' Same refused entries, 7, 10, 11 and 12, as the first actual-value combo, compared against
    ''' cb_IW_Actual_Bus_Value2.
    ''' </summary>
    Private Sub cb_Actual_Bus_Value2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb_Actual_Bus_Value2.SelectedIndexChanged
        On Error GoTo error_handler
        If (cb_Actual_Bus_Value2.SelectedIndex = 7) Or (cb_Actual_Bus_Value2.SelectedIndex = 10) Or (cb_Actual_Bus_Value2.SelectedIndex = 11) Or (cb_Actual_Bus_Value2.SelectedIndex = 12) Then
            cb_Actual_Bus_Value2.SelectedIndex = 0
        End If

        If cb_Actual_Bus_Value2.SelectedIndex <> cb_IW_Actual_Bus_Value2.SelectedIndex Then
            cb_Actual_Bus_Value2.BackColor = Color.Yellow
        Else
            cb_Actual_Bus_Value2.BackColor = Color.White
        End If
        Exit Sub
error_handler:

    End Sub
    ''' <summary>
    ''' Same refused entries as the other two actual-value combos, compared against
    ''' cb_IW_Actual_Bus_Value3.
    ''' </summary>
    Private Sub cb_Actual_Bus_Value3_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb_Actual_Bus_Value3.SelectedIndexChanged
        On Error GoTo error_handler
        If (cb_Actual_Bus_Value3.SelectedIndex = 7) Or (cb_Actual_Bus_Value3.SelectedIndex = 10) Or (cb_Actual_Bus_Value3.SelectedIndex = 11) Or (cb_Actual_Bus_Value3.SelectedIndex = 12) Then
            cb_Actual_Bus_Value3.SelectedIndex = 0
        End If

        If cb_Actual_Bus_Value3.SelectedIndex <> cb_IW_Actual_Bus_Value3.SelectedIndex Then
            cb_Actual_Bus_Value3.BackColor = Color.Yellow
        Else
            cb_Actual_Bus_Value3.BackColor = Color.White
        End If
        Exit Sub
error_handler:

    End Sub
    ''' <summary>
    ''' The allowed setpoint entries depend on Type_of_FC. For any value other than 2 or 5 nothing
    ''' is refused, and only the difference marking applies.
    ''' </summary>
    Private Sub cb_BusSetPoint_1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb_BusSetPoint_1.SelectedIndexChanged
        On Error GoTo error_handler

        ' With Type_of_FC 2, entries 2 to 10, 13, 14 and 16 to 20 fall back to 0. Among 0 to 20
        ' that leaves 0, 1, 11, 12 and 15, and any entry above 20 is kept.
        If Type_of_FC = 2 Then
            If (cb_BusSetPoint_1.SelectedIndex = 2) Or (cb_BusSetPoint_1.SelectedIndex = 3) Or (cb_BusSetPoint_1.SelectedIndex = 4) Or (cb_BusSetPoint_1.SelectedIndex = 5) Or (cb_BusSetPoint_1.SelectedIndex = 6) Or (cb_BusSetPoint_1.SelectedIndex = 7) Or (cb_BusSetPoint_1.SelectedIndex = 8) Or (cb_BusSetPoint_1.SelectedIndex = 9) Or (cb_BusSetPoint_1.SelectedIndex = 10) Or (cb_BusSetPoint_1.SelectedIndex = 13) Or (cb_BusSetPoint_1.SelectedIndex = 14) Or (cb_BusSetPoint_1.SelectedIndex = 16) Or (cb_BusSetPoint_1.SelectedIndex = 17) Or (cb_BusSetPoint_1.SelectedIndex = 18) Or (cb_BusSetPoint_1.SelectedIndex = 19) Or (cb_BusSetPoint_1.SelectedIndex = 20) Then
                cb_BusSetPoint_1.SelectedIndex = 0
            End If
        End If
        ' With Type_of_FC 5, every entry from 3 to 20 falls back to 0, leaving 0, 1, 2 and
        ' anything above 20: choosing 12 shows entry 0.
        If Type_of_FC = 5 Then
            If (cb_BusSetPoint_1.SelectedIndex = 3) Or (cb_BusSetPoint_1.SelectedIndex = 4) Or (cb_BusSetPoint_1.SelectedIndex = 5) Or (cb_BusSetPoint_1.SelectedIndex = 6) Or (cb_BusSetPoint_1.SelectedIndex = 7) Or (cb_BusSetPoint_1.SelectedIndex = 8) Or (cb_BusSetPoint_1.SelectedIndex = 9) Or (cb_BusSetPoint_1.SelectedIndex = 10) Or (cb_BusSetPoint_1.SelectedIndex = 11) Or (cb_BusSetPoint_1.SelectedIndex = 12) Or (cb_BusSetPoint_1.SelectedIndex = 13) Or (cb_BusSetPoint_1.SelectedIndex = 14) Or (cb_BusSetPoint_1.SelectedIndex = 15) Or (cb_BusSetPoint_1.SelectedIndex = 16) Or (cb_BusSetPoint_1.SelectedIndex = 17) Or (cb_BusSetPoint_1.SelectedIndex = 18) Or (cb_BusSetPoint_1.SelectedIndex = 19) Or (cb_BusSetPoint_1.SelectedIndex = 20) Then
                cb_BusSetPoint_1.SelectedIndex = 0
            End If
        End If

        ' The comparison runs after the fallback, so a refused choice is judged as entry 0 against
        ' cb_IW_Bus_Setpoint1.
        If cb_BusSetPoint_1.SelectedIndex <> cb_IW_Bus_Setpoint1.SelectedIndex Then
            cb_BusSetPoint_1.BackColor = Color.Yellow
        Else
            cb_BusSetPoint_1.BackColor = Color.White
        End If

        Exit Sub
error_handler:

    End Sub

    ''' <summary>
    ''' Same Type_of_FC rules as the first setpoint combo, compared against cb_IW_Bus_Setpoint2.
    ''' </summary>
    Private Sub cb_BusSetPoint_2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb_BusSetPoint_2.SelectedIndexChanged
        On Error GoTo error_handler

        If Type_of_FC = 2 Then
            If (cb_BusSetPoint_2.SelectedIndex = 2) Or (cb_BusSetPoint_2.SelectedIndex = 3) Or (cb_BusSetPoint_2.SelectedIndex = 4) Or (cb_BusSetPoint_2.SelectedIndex = 5) Or (cb_BusSetPoint_2.SelectedIndex = 6) Or (cb_BusSetPoint_2.SelectedIndex = 7) Or (cb_BusSetPoint_2.SelectedIndex = 8) Or (cb_BusSetPoint_2.SelectedIndex = 9) Or (cb_BusSetPoint_2.SelectedIndex = 10) Or (cb_BusSetPoint_2.SelectedIndex = 13) Or (cb_BusSetPoint_2.SelectedIndex = 14) Or (cb_BusSetPoint_2.SelectedIndex = 16) Or (cb_BusSetPoint_2.SelectedIndex = 17) Or (cb_BusSetPoint_2.SelectedIndex = 18) Or (cb_BusSetPoint_2.SelectedIndex = 19) Or (cb_BusSetPoint_2.SelectedIndex = 20) Then
                cb_BusSetPoint_2.SelectedIndex = 0
            End If
        End If
        If Type_of_FC = 5 Then
            If (cb_BusSetPoint_2.SelectedIndex = 3) Or (cb_BusSetPoint_2.SelectedIndex = 4) Or (cb_BusSetPoint_2.SelectedIndex = 5) Or (cb_BusSetPoint_2.SelectedIndex = 6) Or (cb_BusSetPoint_2.SelectedIndex = 7) Or (cb_BusSetPoint_2.SelectedIndex = 8) Or (cb_BusSetPoint_2.SelectedIndex = 9) Or (cb_BusSetPoint_2.SelectedIndex = 10) Or (cb_BusSetPoint_2.SelectedIndex = 11) Or (cb_BusSetPoint_2.SelectedIndex = 12) Or (cb_BusSetPoint_2.SelectedIndex = 13) Or (cb_BusSetPoint_2.SelectedIndex = 14) Or (cb_BusSetPoint_2.SelectedIndex = 15) Or (cb_BusSetPoint_2.SelectedIndex = 16) Or (cb_BusSetPoint_2.SelectedIndex = 17) Or (cb_BusSetPoint_2.SelectedIndex = 18) Or (cb_BusSetPoint_2.SelectedIndex = 19) Or (cb_BusSetPoint_2.SelectedIndex = 20) Then
                cb_BusSetPoint_2.SelectedIndex = 0
            End If
        End If

        If cb_BusSetPoint_2.SelectedIndex <> cb_IW_Bus_Setpoint2.SelectedIndex Then
            cb_BusSetPoint_2.BackColor = Color.Yellow
        Else
            cb_BusSetPoint_2.BackColor = Color.White
        End If
        Exit Sub
error_handler:

    End Sub

    ''' <summary>
    ''' Same Type_of_FC rules as the first setpoint combo, compared against cb_IW_Bus_Setpoint3.
    ''' </summary>
    Private Sub cb_BusSetPoint_3_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb_BusSetPoint_3.SelectedIndexChanged
        On Error GoTo error_handler

        If Type_of_FC = 2 Then
            If (cb_BusSetPoint_3.SelectedIndex = 2) Or (cb_BusSetPoint_3.SelectedIndex = 3) Or (cb_BusSetPoint_3.SelectedIndex = 4) Or (cb_BusSetPoint_3.SelectedIndex = 5) Or (cb_BusSetPoint_3.SelectedIndex = 6) Or (cb_BusSetPoint_3.SelectedIndex = 7) Or (cb_BusSetPoint_3.SelectedIndex = 8) Or (cb_BusSetPoint_3.SelectedIndex = 9) Or (cb_BusSetPoint_3.SelectedIndex = 10) Or (cb_BusSetPoint_3.SelectedIndex = 13) Or (cb_BusSetPoint_3.SelectedIndex = 14) Or (cb_BusSetPoint_3.SelectedIndex = 16) Or (cb_BusSetPoint_3.SelectedIndex = 17) Or (cb_BusSetPoint_3.SelectedIndex = 18) Or (cb_BusSetPoint_3.SelectedIndex = 19) Or (cb_BusSetPoint_3.SelectedIndex = 20) Then
                cb_BusSetPoint_3.SelectedIndex = 0
            End If
        End If
        If Type_of_FC = 5 Then
            If (cb_BusSetPoint_3.SelectedIndex = 3) Or (cb_BusSetPoint_3.SelectedIndex = 4) Or (cb_BusSetPoint_3.SelectedIndex = 5) Or (cb_BusSetPoint_3.SelectedIndex = 6) Or (cb_BusSetPoint_3.SelectedIndex = 7) Or (cb_BusSetPoint_3.SelectedIndex = 8) Or (cb_BusSetPoint_3.SelectedIndex = 9) Or (cb_BusSetPoint_3.SelectedIndex = 10) Or (cb_BusSetPoint_3.SelectedIndex = 11) Or (cb_BusSetPoint_3.SelectedIndex = 12) Or (cb_BusSetPoint_3.SelectedIndex = 13) Or (cb_BusSetPoint_3.SelectedIndex = 14) Or (cb_BusSetPoint_3.SelectedIndex = 15) Or (cb_BusSetPoint_3.SelectedIndex = 16) Or (cb_BusSetPoint_3.SelectedIndex = 17) Or (cb_BusSetPoint_3.SelectedIndex = 18) Or (cb_BusSetPoint_3.SelectedIndex = 19) Or (cb_BusSetPoint_3.SelectedIndex = 20) Then
                cb_BusSetPoint_3.SelectedIndex = 0
            End If
        End If

        If cb_BusSetPoint_3.SelectedIndex <> cb_IW_Bus_Setpoint3.SelectedIndex Then
            cb_BusSetPoint_3.BackColor = Color.Yellow
        Else
            cb_BusSetPoint_3.BackColor = Color.White
        End If
        Exit Sub
error_handler:

    End Sub

    ''' <summary>
    ''' Keeps the bus address at entry 3 or above and marks it yellow when it differs from
    ''' cb_IW_Bus_Adress.
    ''' </summary>
    Private Sub cb_BusAdress_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb_BusAdress.SelectedIndexChanged
        On Error GoTo error_handler

        ' Any index below 3 is raised to 3, including -1 when nothing is selected, so the first
        ' three entries never stay selected.
        If cb_BusAdress.SelectedIndex < 3 Then
            cb_BusAdress.SelectedIndex = 3
        End If

        If cb_BusAdress.SelectedIndex <> cb_IW_Bus_Adress.SelectedIndex Then
            cb_BusAdress.BackColor = Color.Yellow
        Else
            cb_BusAdress.BackColor = Color.White
        End If

        Exit Sub
error_handler:

    End Sub

    ''' <summary>
    ''' The baud rate has no refused entries; this handler only tracks whether it differs from the
    ''' read combo.
    ''' </summary>
    Private Sub cb_Bus_BaudRate_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb_Bus_BaudRate.SelectedIndexChanged
        On Error GoTo error_handler

        If cb_Bus_BaudRate.SelectedIndex <> cb_IW_Bus_BaudRate.SelectedIndex Then
            cb_Bus_BaudRate.BackColor = Color.Yellow
        Else
            cb_Bus_BaudRate.BackColor = Color.White
        End If
        Exit Sub
error_handler:

    End Sub
    ''' <summary>
    ''' Entries 14 to 17, 19, 20 and 22 to 29 fall back to 0. That leaves 0 to 13, 18, 21 and
    ''' anything from 30 up: picking 21 is kept, and picking 22 shows 0.
    ''' </summary>
    Private Sub cb_Function_Statusword_Bit10_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb_Function_Statusword_Bit10.SelectedIndexChanged
        On Error GoTo error_handler

        If (cb_Function_Statusword_Bit10.SelectedIndex = 14) Or (cb_Function_Statusword_Bit10.SelectedIndex = 15) Or (cb_Function_Statusword_Bit10.SelectedIndex = 16) Or (cb_Function_Statusword_Bit10.SelectedIndex = 17) Or (cb_Function_Statusword_Bit10.SelectedIndex = 19) Or (cb_Function_Statusword_Bit10.SelectedIndex = 20) Or (cb_Function_Statusword_Bit10.SelectedIndex = 22) Or (cb_Function_Statusword_Bit10.SelectedIndex = 23) Or (cb_Function_Statusword_Bit10.SelectedIndex = 24) Or (cb_Function_Statusword_Bit10.SelectedIndex = 25) Or (cb_Function_Statusword_Bit10.SelectedIndex = 26) Or (cb_Function_Statusword_Bit10.SelectedIndex = 27) Or (cb_Function_Statusword_Bit10.SelectedIndex = 28) Or (cb_Function_Statusword_Bit10.SelectedIndex = 29) Then
            cb_Function_Statusword_Bit10.SelectedIndex = 0
        End If

        If cb_Function_Statusword_Bit10.SelectedIndex <> cb_IW_Function_Statusword_Bit10.SelectedIndex Then
            cb_Function_Statusword_Bit10.BackColor = Color.Yellow
        Else
            cb_Function_Statusword_Bit10.BackColor = Color.White
        End If

        Exit Sub
error_handler:

    End Sub
    ''' <summary>
    ''' Same refused entries as status word bit 10, compared against
    ''' cb_IW_Function_Statusword_Bit13.
    ''' </summary>
    Private Sub cb_Function_Statusword_Bit13_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb_Function_Statusword_Bit13.SelectedIndexChanged
        On Error GoTo error_handler

        If (cb_Function_Statusword_Bit13.SelectedIndex = 14) Or (cb_Function_Statusword_Bit13.SelectedIndex = 15) Or (cb_Function_Statusword_Bit13.SelectedIndex = 16) Or (cb_Function_Statusword_Bit13.SelectedIndex = 17) Or (cb_Function_Statusword_Bit13.SelectedIndex = 19) Or (cb_Function_Statusword_Bit13.SelectedIndex = 20) Or (cb_Function_Statusword_Bit13.SelectedIndex = 22) Or (cb_Function_Statusword_Bit13.SelectedIndex = 23) Or (cb_Function_Statusword_Bit13.SelectedIndex = 24) Or (cb_Function_Statusword_Bit13.SelectedIndex = 25) Or (cb_Function_Statusword_Bit13.SelectedIndex = 26) Or (cb_Function_Statusword_Bit13.SelectedIndex = 27) Or (cb_Function_Statusword_Bit13.SelectedIndex = 28) Or (cb_Function_Statusword_Bit13.SelectedIndex = 29) Then
            cb_Function_Statusword_Bit13.SelectedIndex = 0
        End If

        If cb_Function_Statusword_Bit13.SelectedIndex <> cb_IW_Function_Statusword_Bit13.SelectedIndex Then
            cb_Function_Statusword_Bit13.BackColor = Color.Yellow
        Else
            cb_Function_Statusword_Bit13.BackColor = Color.White
        End If

        Exit Sub
error_handler:

    End Sub
    ''' <summary>
    ''' Here the fallback is entry 1 instead of 0, and the refused entries depend on Type_of_FC.
    ''' </summary>
    Private Sub cb_Source_Controlword_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb_Source_Controlword.SelectedIndexChanged
        On Error GoTo error_handler

        ' With Type_of_FC 2, entries 0, 2 and 4 become 1. With Type_of_FC 5 only 0 and 2 do, so
        ' entry 4 is allowed there.
        If Type_of_FC = 2 Then
            If (cb_Source_Controlword.SelectedIndex = 0) Or (cb_Source_Controlword.SelectedIndex = 2) Or (cb_Source_Controlword.SelectedIndex = 4) Then
                cb_Source_Controlword.SelectedIndex = 1
            End If
        End If
        If Type_of_FC = 5 Then
            If (cb_Source_Controlword.SelectedIndex = 0) Or (cb_Source_Controlword.SelectedIndex = 2) Then
                cb_Source_Controlword.SelectedIndex = 1
            End If
        End If

        If cb_Source_Controlword.SelectedIndex <> cb_IW_Source_Controlword.SelectedIndex Then
            cb_Source_Controlword.BackColor = Color.Yellow
        Else
            cb_Source_Controlword.BackColor = Color.White
        End If

        Exit Sub
error_handler:

    End Sub
    ''' <summary>
    ''' The color comes from the same text-to-number comparison as the send routine. A read text
    ''' that is not a number raises an error and leaves the color unchanged.
    ''' </summary>
    Private Sub nud_ParA_SpeicherMode_BP_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nud_ParA_SpeicherMode_BP.ValueChanged
        On Error GoTo error_handler

        If nud_ParA_SpeicherMode_BP.Value <> txt_IW_ParA_SpeicherMode_BP.Text Then
            nud_ParA_SpeicherMode_BP.BackColor = Color.Yellow
        Else
            nud_ParA_SpeicherMode_BP.BackColor = Color.White
        End If
        Exit Sub
error_handler:

    End Sub

    ''' <summary>
    ''' Puts every bus combo back to the index of its cb_IW_ counterpart, then restores
    ''' nud_ParA_SpeicherMode_BP from its read text.
    ''' </summary>
    Private Sub cbt_BusPara_Cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbt_BusPara_Cancel.Click
        On Error GoTo error_handler

        ' Assigning SelectedIndex fires the combo's SelectedIndexChanged handler, which may move
        ' the index to its fallback and turn it yellow. The White set right after each assignment
        ' decides the final color.
        cb_BusAdress.SelectedIndex = cb_IW_Bus_Adress.SelectedIndex
        cb_BusAdress.BackColor = Color.White

        cb_Bus_BaudRate.SelectedIndex = cb_IW_Bus_BaudRate.SelectedIndex
        cb_Bus_BaudRate.BackColor = Color.White

        cb_Actual_Bus_Value1.SelectedIndex = cb_IW_Actual_Bus_Value1.SelectedIndex
        cb_Actual_Bus_Value1.BackColor = Color.White

        cb_Actual_Bus_Value2.SelectedIndex = cb_IW_Actual_Bus_Value2.SelectedIndex
        cb_Actual_Bus_Value2.BackColor = Color.White

        cb_Actual_Bus_Value3.SelectedIndex = cb_IW_Actual_Bus_Value3.SelectedIndex
        cb_Actual_Bus_Value3.BackColor = Color.White

        cb_BusSetPoint_1.SelectedIndex = cb_IW_Bus_Setpoint1.SelectedIndex
        cb_BusSetPoint_1.BackColor = Color.White

        cb_BusSetPoint_2.SelectedIndex = cb_IW_Bus_Setpoint2.SelectedIndex
        cb_BusSetPoint_2.BackColor = Color.White

        cb_BusSetPoint_3.SelectedIndex = cb_IW_Bus_Setpoint3.SelectedIndex
        cb_BusSetPoint_3.BackColor = Color.White

        cb_Function_Statusword_Bit10.SelectedIndex = cb_IW_Function_Statusword_Bit10.SelectedIndex
        cb_Function_Statusword_Bit10.BackColor = Color.White

        cb_Function_Statusword_Bit13.SelectedIndex = cb_IW_Function_Statusword_Bit13.SelectedIndex
        cb_Function_Statusword_Bit13.BackColor = Color.White

        ' With Type_of_FC 2, a read index of 4 is moved to 1 by the handler, so the restored combo
        ' shows 1 while white.
        cb_Source_Controlword.SelectedIndex = cb_IW_Source_Controlword.SelectedIndex
        cb_Source_Controlword.BackColor = Color.White

        ' A read text that is no number or out of range stops here, after all combos above have
        ' already been restored.
        nud_ParA_SpeicherMode_BP.Value = txt_IW_ParA_SpeicherMode_BP.Text
        ' Set after the Value so it overrides whatever color the ValueChanged handler chose for
        ' the restored value.
        nud_ParA_SpeicherMode_BP.BackColor = Color.White

        Exit Sub
error_handler:

    End Sub


End Class
