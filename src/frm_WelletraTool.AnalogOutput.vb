' Recomputes two analog-output voltages whenever either stroke-end position text box changes, and
' writes them to the device over the serial port. Both handlers map the span from the Eingefahren
' position to the Ausgefahren position onto 0 to 10 V. They extend that line out to the absolute
' min and max positions, which gives the voltages at those two limits. The voltages are sent only
' when cb_analog_setpoint is checked, the port is open, All_values_read is positive and neither
' voltage lies outside ±50. The sign of txt_IW_ParA_G_Uebersetzung decides which of parameters 402
' and 403 receives each voltage.
Imports System.IO.Ports
Partial Public Class frm_WelletraTool
    Inherits System.Windows.Forms.Form

    Private Sub txt_IW_PME_Pos_Ausgefahren_TextChanged(sender As Object, e As EventArgs) Handles txt_IW_PME_Pos_Ausgefahren.TextChanged

        Dim Delta_PME_Pos As Double

        Dim analogpos As Double

        Dim PosW_str1, PosW_str2 As String
        PosW_str1 = ""
        PosW_str2 = ""
        ' Val reads the leading number of each text box and yields 0 for empty or non-numeric
        ' text, so a blank field counts as position 0.
        Delta_PME_Pos = Val(Me.txt_IW_ParA_max_Pos.Text) - Val(Me.txt_IW_ParA_min_Pos.Text)
        analogpos = Val(Me.txt_IW_PME_Pos_Ausgefahren.Text) - Val(Me.txt_IW_PME_Pos_Eingefahren.Text)
        Dim temp_U_analog_1 As Double
        Dim temp_U_analog_2 As Double
        Dim temp_U_Full_range As Double
        If Delta_PME_Pos <> 0 And analogpos <> 0 Then
            ' Full_range is the extra span in volts, beyond 10, that the whole min..max range
            ' covers, and both divisors are checked first. Example: min 0, max 100, Eingefahren 10
            ' and Ausgefahren 90 give 10/(80/100) - 10 = 2.5.
            temp_U_Full_range = 10 / (analogpos / Delta_PME_Pos) - 10
        Else
            temp_U_Full_range = 0
        End If

        If Delta_PME_Pos - analogpos <> 0 Then

            ' These reduce to -10*(Eingefahren-min)/analogpos and
            ' 10+10*(max-Ausgefahren)/analogpos. With the numbers above this gives -(10/20*2.5) =
            ' -1.25 V at min and 10-(-10/20*2.5) = 11.25 V at max. If analogpos is 0 but the
            ' difference is not, Full_range is 0 and the results are 0 and 10.
            temp_U_analog_1 = -((Val(Me.txt_IW_PME_Pos_Eingefahren.Text) - Val(Me.txt_IW_ParA_min_Pos.Text)) / (Delta_PME_Pos - analogpos) * temp_U_Full_range)
            temp_U_analog_2 = 10 - ((Val(Me.txt_IW_PME_Pos_Ausgefahren.Text) - Val(Me.txt_IW_ParA_max_Pos.Text)) / (Delta_PME_Pos - analogpos) * temp_U_Full_range)
        Else
            temp_U_analog_1 = 0
            temp_U_analog_2 = 0
        End If
        If cb_analog_setpoint.Checked Then


            If sp_ComConnection.IsOpen = True And (temp_U_analog_1 > 50 Or temp_U_analog_1 < -50 Or temp_U_analog_2 > 50 Or temp_U_analog_2 < -50) And cb_analog_setpoint.Checked Then

                temp_U_analog_1 = 0
                temp_U_analog_2 = 0
                MsgBox("The choosen values are to fare away from the absolute min. and max. position. Please choose other values.")

            Else
                If sp_ComConnection.IsOpen = True And All_values_read > 0 Then

                    ' Convert_Input_W fills PosW_str1 and PosW_str2 from the value, and the same
                    ' two strings are overwritten before the second write.
                    Convert_Input_W(Str(temp_U_analog_1), 100, PosW_str1, PosW_str2)
                    ' A negative ratio reverses the mapping, so the min-position voltage goes to
                    ' 403 and the max-position voltage goes to 402 instead.
                    If Val(Me.txt_IW_ParA_G_Uebersetzung.Text) >= 0 Then
                        WriteParameterW(402, 0, PosW_str1, PosW_str2)
                    Else
                        WriteParameterW(403, 0, PosW_str1, PosW_str2)
                    End If

                    Convert_Input_W(Str(temp_U_analog_2), 100, PosW_str1, PosW_str2)

                    If Val(Me.txt_IW_ParA_G_Uebersetzung.Text) >= 0 Then
                        WriteParameterW(403, 0, PosW_str1, PosW_str2)
                    Else
                        WriteParameterW(402, 0, PosW_str1, PosW_str2)
                    End If

                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' Runs the same calculation and writes as the Ausgefahren handler, so editing either end
    ''' position recomputes and resends both voltages.
    ''' </summary>
    Private Sub txt_IW_PME_Pos_Eingefahren_TextChanged(sender As Object, e As EventArgs) Handles txt_IW_PME_Pos_Eingefahren.TextChanged
        Dim Delta_PME_Pos As Double
        Dim analogpos As Double

        Dim PosW_str1, PosW_str2 As String
        PosW_str1 = ""
        PosW_str2 = ""
        Delta_PME_Pos = Val(Me.txt_IW_ParA_max_Pos.Text) - Val(Me.txt_IW_ParA_min_Pos.Text)
        analogpos = Val(Me.txt_IW_PME_Pos_Ausgefahren.Text) - Val(Me.txt_IW_PME_Pos_Eingefahren.Text)
        Dim temp_U_analog_1 As Double
        Dim temp_U_analog_2 As Double
        Dim temp_U_Full_range As Double
        If Delta_PME_Pos <> 0 And analogpos <> 0 Then
            temp_U_Full_range = 10 / (analogpos / Delta_PME_Pos) - 10
        Else
            temp_U_Full_range = 0
        End If


        If Delta_PME_Pos - analogpos <> 0 Then


            temp_U_analog_1 = -((Val(Me.txt_IW_PME_Pos_Eingefahren.Text) - Val(Me.txt_IW_ParA_min_Pos.Text)) / (Delta_PME_Pos - analogpos) * temp_U_Full_range)
            temp_U_analog_2 = 10 - ((Val(Me.txt_IW_PME_Pos_Ausgefahren.Text) - Val(Me.txt_IW_ParA_max_Pos.Text)) / (Delta_PME_Pos - analogpos) * temp_U_Full_range)
        Else
            temp_U_analog_1 = 0
            temp_U_analog_2 = 0
        End If

        If cb_analog_setpoint.Checked Then
            If sp_ComConnection.IsOpen = True And (temp_U_analog_1 > 50 Or temp_U_analog_1 < -50 Or temp_U_analog_2 > 50 Or temp_U_analog_2 < -50) And cb_analog_setpoint.Checked Then

                temp_U_analog_1 = 0
                temp_U_analog_2 = 0
                MsgBox("The choosen values are to fare away from the absolute min. and max. position. Please choose other values.")

            Else
                If sp_ComConnection.IsOpen = True And All_values_read > 0 Then

                    Convert_Input_W(Str(temp_U_analog_1), 100, PosW_str1, PosW_str2)
                    If Val(Me.txt_IW_ParA_G_Uebersetzung.Text) >= 0 Then
                        WriteParameterW(402, 0, PosW_str1, PosW_str2)
                    Else
                        WriteParameterW(403, 0, PosW_str1, PosW_str2)
                    End If


                    Convert_Input_W(Str(temp_U_analog_2), 100, PosW_str1, PosW_str2)

                    If Val(Me.txt_IW_ParA_G_Uebersetzung.Text) >= 0 Then
                        WriteParameterW(403, 0, PosW_str1, PosW_str2)
                    Else
                        WriteParameterW(402, 0, PosW_str1, PosW_str2)
                    End If


                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' Raised by the SerialPort for a communication error; only a message is shown, and the
    ''' connection is left as it is.
    ''' </summary>
    Private Sub sp_ComConnection_ErrorReceived(sender As Object, e As System.IO.Ports.SerialErrorReceivedEventArgs) Handles sp_ComConnection.ErrorReceived
        MsgBox("Error serial connection. Check Serial Port")
    End Sub
End Class
