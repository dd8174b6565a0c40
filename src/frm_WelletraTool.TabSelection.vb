Option Explicit On
Imports Microsoft.VisualBasic

Partial Public Class frm_WelletraTool
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Handles a change of the selected main tab. It first enforces the password level needed for
    ''' certain tab positions and sends the user back to the first tab when the level is too low. It
    ''' then records which tab is active in per-tab flags shared with the rest of the form, and
    ''' fills two text boxes from the current date. When the customer settings tab opens, it copies
    ''' the stored maximum frequency and torque into that tab. Finally it recolours each listed
    ''' parameter control yellow when it differs from its paired read-back value and white when it
    ''' matches; which index means which tab depends on the tab count and on whether bus control is
    ''' checked.
    ''' </summary>
    Private Sub tab_Main_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tab_Main.SelectedIndexChanged
        ' Collects the outcome of the four layout checks below; any one of them can set it and
        ' none of them clears it.
        Dim Password_error As Boolean = False
        ' In VB, And binds tighter than Or, so each condition reads as (index A with level below
        ' X) Or (index B with level below Y). With five tabs, only index 2 is guarded and it needs
        ' level 2. For example, password_level 1 selecting index 2 sets the error, while level 2
        ' passes.
        If tab_Main.TabCount = 5 And tab_Main.SelectedIndex = 2 And password_level < 2 Then Password_error = True
        ' Six tabs without bus control: index 2 needs level 2 and index 5 needs level 8.
        If tab_Main.TabCount = 6 And Not cb_Bus_Controlled.Checked And (tab_Main.SelectedIndex = 2 And password_level < 2 Or tab_Main.SelectedIndex = 5 And password_level < 8) Then Password_error = True
        ' Six tabs with bus control: indexes 2 and 3 both need level 2, and no index in this
        ' layout asks for level 8.
        If tab_Main.TabCount = 6 And cb_Bus_Controlled.Checked And (tab_Main.SelectedIndex = 2 And password_level < 2 Or tab_Main.SelectedIndex = 3 And password_level < 2) Then Password_error = True
        ' Seven tabs: indexes 2 and 3 need level 2 and index 6 needs level 8. For example, level 4
        ' on index 6 fails the level-8 test and is refused, while the same level on index 3
        ' passes. A tab count other than five, six or seven matches none of the four checks and
        ' raises no error.
        If tab_Main.TabCount = 7 And (tab_Main.SelectedIndex = 2 And password_level < 2 Or tab_Main.SelectedIndex = 3 And password_level < 2 Or tab_Main.SelectedIndex = 6 And password_level < 8) Then Password_error = True
        If Password_error Then
            ' The tab control is hidden while the message box is open and while it is switched
            ' back, so the refused page is not drawn behind the message.
            tab_Main.Visible = False
            MessageBox.Show("Unable to load this tab." & ControlChars.NewLine & "You have insufficient access privileges." & ControlChars.NewLine & "Please enter the correct password", "Tab Access Error")
            ' Setting index 0 raises this same handler again. Index 0 is in no restricted list, so
            ' the nested run passes the checks and sets the flags for the first tab. The outer run
            ' then carries on and repeats all the work below with index 0.
            tab_Main.SelectedIndex = 0
            tab_Main.Visible = True
        End If
        ' Recomputed on every tab change, so the value follows the current day. Day, Month and
        ' Year return Integers and the product is formed in Integer arithmetic; for four-digit
        ' years, even after the factor 3 in the next box, it stays far inside the Integer range.
        ' Str reserves a leading space for the sign of a non-negative number, so the text begins
        ' with a space.
        tb_s_p.Text = Str(13 * Day(Now) * Month(Now) * Year(Now))
        ' Same product multiplied by 3, so this box holds exactly three times the number placed in
        ' tb_s_p.
        tb_r_p.Text = Str(13 * Day(Now) * Month(Now) * Year(Now) * 3)
        ' Indexes 0 to 2 mean the same tab in every layout, so their flags are set here, before
        ' the branch that depends on bus control.
        If tab_Main.SelectedIndex = 0 Then
            tab_Com_Config_activ = True
        Else
            tab_Com_Config_activ = False
        End If
        ' Index 1 has no password rule in any layout; opening it also pushes the stored limits
        ' into its controls.
        If tab_Main.SelectedIndex = 1 Then
            tab_Customer_Settings_activ = True
            ' A stored maximum of zero or less leaves the control's current value untouched. These
            ' assignments run before On Error Resume Next takes effect, so the value must lie
            ' within the control's Minimum and Maximum, or NumericUpDown raises an exception out
            ' of this handler.
            If WELLETRA_MAX_Frequency > 0 Then
                nud_PME_Max_Frequenz.Value = CType(WELLETRA_MAX_Frequency, Decimal)
            End If
            If WELLETRA_MAX_Torque > 0 Then
                nud_PME_Max_Force.Value = CType(WELLETRA_MAX_Torque, Decimal)
            End If
        Else
            tab_Customer_Settings_activ = False
        End If
        ' Index 2 is the advanced configuration tab in every layout, which is why all four
        ' password rules above guard index 2 at level 2.
        If tab_Main.SelectedIndex = 2 Then

            tab_Customer_Advance_Config_activ = True
        Else
            tab_Customer_Advance_Config_activ = False
        End If
        ' With bus control checked, an extra bus settings tab sits at index 3, so the errors, help
        ' and settings tabs are at 4, 5 and 6; without it, those three move down to 3, 4 and 5.
        If cb_Bus_Controlled.Checked Then

            ' With bus control, index 3 is the bus tab, which the six-tab bus rule and the
            ' seven-tab rule guard at level 2.
            If tab_Main.SelectedIndex = 3 Then
                tab_BusSettings_activ = True
                ' Reset to 0 every time the bus settings tab is entered.
                EM_No_Bus_Module_Show_only_one_time = 0
            Else
                tab_BusSettings_activ = False
            End If

            If tab_Main.SelectedIndex = 4 Then
                tab_Errors_activ = True
            Else
                tab_Errors_activ = False
            End If
            If tab_Main.SelectedIndex = 5 Then
                tab_Help_activ = True
            Else
                tab_Help_activ = False
            End If
            If tab_Main.SelectedIndex = 6 Then
                ' With bus control the settings tab is index 6, the same index the seven-tab rule
                ' guards at level 8.
                tab_Welletra_Settings_activ = True
            Else
                tab_Welletra_Settings_activ = False
            End If
        Else
            If tab_Main.SelectedIndex = 3 Then
                tab_Errors_activ = True
            Else
                tab_Errors_activ = False
            End If
            If tab_Main.SelectedIndex = 4 Then
                tab_Help_activ = True
            Else
                tab_Help_activ = False
            End If
            ' Without bus control this tab is at index 5, matching the six-tab rule that asks for
            ' level 8 at index 5.
            If tab_Main.SelectedIndex = 5 Then
                tab_Welletra_Settings_activ = True
            Else
                tab_Welletra_Settings_activ = False
            End If
        End If
        ' A read-value box that is empty or not a number fails only its own comparison.
        On Error Resume Next
        ' Tab Power Motor
        If CType(nud_PME_Pos_Eingefahren.Value, Double) <> CType(txt_IW_PME_Pos_Eingefahren.Text, Double) Then
            nud_PME_Pos_Eingefahren.BackColor = System.Drawing.Color.Yellow
        Else
            nud_PME_Pos_Eingefahren.BackColor = System.Drawing.Color.White
        End If
        ' Like the block before it, each block from here on compares an editable control with its
        ' read-back text box (txt_IW_ or cb_IW_ prefix) and paints the editable one yellow on a
        ' difference and white on a match. Numeric pairs are compared as Double: the up-down Value
        ' is a Decimal and the text is parsed, so a value of 12.50 and the text "12.5" count as
        ' equal. Parsing the text follows the current culture's number format.
        If CType(nud_PME_Pos_Ausgefahren.Value, Double) <> CType(txt_IW_PME_Pos_Ausgefahren.Text, Double) Then
            nud_PME_Pos_Ausgefahren.BackColor = System.Drawing.Color.Yellow
        Else
            nud_PME_Pos_Ausgefahren.BackColor = System.Drawing.Color.White
        End If
        If CType(nud_PME_Rueckmeldung_Eingefahren.Value, Double) <> CType(txt_IW_PME_Rueckmeldung_Eingefahren.Text, Double) Then
            nud_PME_Rueckmeldung_Eingefahren.BackColor = System.Drawing.Color.Yellow
        Else
            nud_PME_Rueckmeldung_Eingefahren.BackColor = System.Drawing.Color.White
        End If
        If CType(nud_PME_Rueckmeldung_Ausgefahren.Value, Double) <> CType(txt_IW_PME_Rueckmeldung_Ausgefahren.Text, Double) Then
            nud_PME_Rueckmeldung_Ausgefahren.BackColor = System.Drawing.Color.Yellow
        Else
            nud_PME_Rueckmeldung_Ausgefahren.BackColor = System.Drawing.Color.White
        End If
        If CType(nud_PME_Rueckmeldung_VorPosEingefahren.Value, Double) <> CType(txt_IW_PME_Rueckmeldung_Vor_PosEingefahren.Text, Double) Then
            nud_PME_Rueckmeldung_VorPosEingefahren.BackColor = System.Drawing.Color.Yellow
        Else
            nud_PME_Rueckmeldung_VorPosEingefahren.BackColor = System.Drawing.Color.White
        End If
        If CType(nud_PME_Rueckmeldung_VorPosAusgefahren.Value, Double) <> CType(txt_IW_PME_Rueckmeldung_Vor_PosAusgefahren.Text, Double) Then
            nud_PME_Rueckmeldung_VorPosAusgefahren.BackColor = System.Drawing.Color.Yellow
        Else
            nud_PME_Rueckmeldung_VorPosAusgefahren.BackColor = System.Drawing.Color.White
        End If
        If CType(nud_PME_Frequenz_retracted_position.Value, Double) <> CType(txt_IW_PME_Frequenz_retracted_position.Text, Double) Then
            nud_PME_Frequenz_retracted_position.BackColor = System.Drawing.Color.Yellow
        Else
            nud_PME_Frequenz_retracted_position.BackColor = System.Drawing.Color.White
        End If
        If CType(nud_PME_Frequenz_extended_position.Value, Double) <> CType(txt_IW_PME_Frequenz_extended_position.Text, Double) Then
            nud_PME_Frequenz_extended_position.BackColor = System.Drawing.Color.Yellow
        Else
            nud_PME_Frequenz_extended_position.BackColor = System.Drawing.Color.White
        End If
        ' When the customer settings tab has just been opened, this control may already hold the
        ' stored maximum frequency copied in above, so the colour shows whether that copied value
        ' matches the read-back.
        If CType(nud_PME_Max_Frequenz.Value, Double) <> CType(txt_IW_PME_max_Frequenz.Text, Double) Then
            nud_PME_Max_Frequenz.BackColor = System.Drawing.Color.Yellow
        Else
            nud_PME_Max_Frequenz.BackColor = System.Drawing.Color.White
        End If
        If CType(nud_PME_Beschleunigung.Value, Double) <> CType(txt_IW_PME_Beschleunigung.Text, Double) Then
            nud_PME_Beschleunigung.BackColor = System.Drawing.Color.Yellow
        Else
            nud_PME_Beschleunigung.BackColor = System.Drawing.Color.White
        End If
        If CType(nud_PME_Verzoegerung.Value, Double) <> CType(txt_IW_PME_Verzoegerung.Text, Double) Then
            nud_PME_Verzoegerung.BackColor = System.Drawing.Color.Yellow
        Else
            nud_PME_Verzoegerung.BackColor = System.Drawing.Color.White
        End If
        ' Same situation for torque: the stored maximum copied in on opening the customer settings
        ' tab is what gets compared here.
        If CType(nud_PME_Max_Force.Value, Double) <> CType(txt_IW_PME_max_Force.Text, Double) Then
            nud_PME_Max_Force.BackColor = System.Drawing.Color.Yellow
        Else
            nud_PME_Max_Force.BackColor = System.Drawing.Color.White
        End If
        If CType(nud_PME_Pos1.Value, Double) <> CType(txt_IW_PME_Pos1.Text, Double) Then
            nud_PME_Pos1.BackColor = System.Drawing.Color.Yellow
        Else
            nud_PME_Pos1.BackColor = System.Drawing.Color.White
        End If
        If CType(nud_PME_Pos2.Value, Double) <> CType(txt_IW_PME_Pos2.Text, Double) Then
            nud_PME_Pos2.BackColor = System.Drawing.Color.Yellow
        Else
            nud_PME_Pos2.BackColor = System.Drawing.Color.White
        End If
        If CType(nud_PME_Pos4.Value, Double) <> CType(txt_IW_PME_Pos4.Text, Double) Then
            nud_PME_Pos4.BackColor = System.Drawing.Color.Yellow
        Else
            nud_PME_Pos4.BackColor = System.Drawing.Color.White
        End If
        If CType(nud_PME_Pos6.Value, Double) <> CType(txt_IW_PME_Pos6.Text, Double) Then
            nud_PME_Pos6.BackColor = System.Drawing.Color.Yellow
        Else
            nud_PME_Pos6.BackColor = System.Drawing.Color.White
        End If
        If CType(nud_PME_Pos7.Value, Double) <> CType(txt_IW_PME_Pos7.Text, Double) Then
            nud_PME_Pos7.BackColor = System.Drawing.Color.Yellow
        Else
            nud_PME_Pos7.BackColor = System.Drawing.Color.White
        End If
        If CType(nud_PME_Pos8.Value, Double) <> CType(txt_IW_PME_Pos8.Text, Double) Then
            nud_PME_Pos8.BackColor = System.Drawing.Color.Yellow
        Else
            nud_PME_Pos8.BackColor = System.Drawing.Color.White
        End If
        If CType(nud_PME_Range_Aout.Value, Double) <> CType(txt_IW_PME_Range_Aout.Text, Double) Then
            nud_PME_Range_Aout.BackColor = System.Drawing.Color.Yellow
        Else
            nud_PME_Range_Aout.BackColor = System.Drawing.Color.White
        End If
        If CType(nud_PME_Rotation_Aout.Value, Double) <> CType(txt_IW_PME_Rotation_Aout.Text, Double) Then
            nud_PME_Rotation_Aout.BackColor = System.Drawing.Color.Yellow
        Else
            nud_PME_Rotation_Aout.BackColor = System.Drawing.Color.White
        End If
        If CType(nud_PME_Pfaktor.Value, Double) <> CType(txt_IW_PME_Pfaktor.Text, Double) Then
            nud_PME_Pfaktor.BackColor = System.Drawing.Color.Yellow
        Else
            nud_PME_Pfaktor.BackColor = System.Drawing.Color.White
        End If
        If CType(nud_PME_PositionWindow.Value, Double) <> CType(txt_IW_PME_PositionWindow.Text, Double) Then
            nud_PME_PositionWindow.BackColor = System.Drawing.Color.Yellow
        Else
            nud_PME_PositionWindow.BackColor = System.Drawing.Color.White
        End If

        If CType(nud_PME_HystereseDigitalOutput.Value, Double) <> CType(txt_IW_PME_HystereseDigitalOutput.Text, Double) Then
            nud_PME_HystereseDigitalOutput.BackColor = System.Drawing.Color.Yellow
        Else
            nud_PME_HystereseDigitalOutput.BackColor = System.Drawing.Color.White
        End If
        If CType(nud_PME_Bremseneinfallzeit.Value, Double) <> CType(txt_IW_PME_Bremseneinfallzeit.Text, Double) Then
            nud_PME_Bremseneinfallzeit.BackColor = System.Drawing.Color.Yellow
        Else
            nud_PME_Bremseneinfallzeit.BackColor = System.Drawing.Color.White
        End If
        If CType(nud_PME_Bremsenlueftzeit.Value, Double) <> CType(txt_IW_PME_Bremsenlueftzeit.Text, Double) Then
            nud_PME_Bremsenlueftzeit.BackColor = System.Drawing.Color.Yellow
        Else
            nud_PME_Bremsenlueftzeit.BackColor = System.Drawing.Color.White
        End If
        ' Compares the selected item rather than the displayed text; SelectedItem is an Object, so
        ' this is a late-bound comparison against the read-back string.
        If cbo_PME_Motor_Parameteridentifikation.SelectedItem <> txt_IW_PME_Motor_Parameteridentifikation.Text Then
            cbo_PME_Motor_Parameteridentifikation.BackColor = System.Drawing.Color.Yellow
        Else
            cbo_PME_Motor_Parameteridentifikation.BackColor = System.Drawing.Color.White
        End If
        'Startseite
        If cb_BusAdress.Text <> cb_IW_Bus_Adress.Text Then
            cb_BusAdress.BackColor = System.Drawing.Color.Yellow
        Else
            cb_BusAdress.BackColor = System.Drawing.Color.White
        End If
        ' Bus Baud-Rate
        If cb_Bus_BaudRate.Text <> cb_IW_Bus_BaudRate.Text Then
            cb_Bus_BaudRate.BackColor = System.Drawing.Color.Yellow
        Else
            cb_Bus_BaudRate.BackColor = System.Drawing.Color.White
        End If
        ' Set value 1
        If cb_BusSetPoint_1.Text <> cb_IW_Bus_Setpoint1.Text Then
            cb_BusSetPoint_1.BackColor = System.Drawing.Color.Yellow
        Else
            cb_BusSetPoint_1.BackColor = System.Drawing.Color.White
        End If
        ' Set value 2
        If cb_BusSetPoint_2.Text <> cb_IW_Bus_Setpoint2.Text Then
            cb_BusSetPoint_2.BackColor = System.Drawing.Color.Yellow
        Else
            cb_BusSetPoint_2.BackColor = System.Drawing.Color.White
        End If
        ' Set value 3
        If cb_BusSetPoint_3.Text <> cb_IW_Bus_Setpoint3.Text Then
            cb_BusSetPoint_3.BackColor = System.Drawing.Color.Yellow
        Else
            cb_BusSetPoint_3.BackColor = System.Drawing.Color.White
        End If
        ' IP_BUS_ActualValue-1
        If cb_Actual_Bus_Value1.Text <> cb_IW_Actual_Bus_Value1.Text Then
            cb_Actual_Bus_Value1.BackColor = System.Drawing.Color.Yellow
        Else
            cb_Actual_Bus_Value1.BackColor = System.Drawing.Color.White
        End If
        ' IP_BUS_ActualValue-2
        If cb_Actual_Bus_Value2.Text <> cb_IW_Actual_Bus_Value2.Text Then
            cb_Actual_Bus_Value2.BackColor = System.Drawing.Color.Yellow
        Else
            cb_Actual_Bus_Value2.BackColor = System.Drawing.Color.White
        End If

        ' IP_BUS_ActualValue-3
        If cb_Actual_Bus_Value3.Text <> cb_IW_Actual_Bus_Value3.Text Then
            cb_Actual_Bus_Value3.BackColor = System.Drawing.Color.Yellow
        Else
            cb_Actual_Bus_Value3.BackColor = System.Drawing.Color.White
        End If
        ' OP_Function_Statusword Bit-10
        If cb_Function_Statusword_Bit10.Text <> cb_IW_Function_Statusword_Bit10.Text Then
            cb_Function_Statusword_Bit10.BackColor = System.Drawing.Color.Yellow
        Else
            cb_Function_Statusword_Bit10.BackColor = System.Drawing.Color.White
        End If
        ' OP_Function_Statusword Bit-13
        If cb_Function_Statusword_Bit13.Text <> cb_IW_Function_Statusword_Bit13.Text Then
            cb_Function_Statusword_Bit13.BackColor = System.Drawing.Color.Yellow
        Else
            cb_Function_Statusword_Bit13.BackColor = System.Drawing.Color.White
        End If

        ' The start page and bus fields are combo boxes compared by their Text as plain strings,
        ' so the two sides must match character for character, with no numeric conversion.
        If cb_Source_Controlword.Text <> cb_IW_Source_Controlword.Text Then
            cb_Source_Controlword.BackColor = System.Drawing.Color.Yellow
        Else
            cb_Source_Controlword.BackColor = System.Drawing.Color.White
        End If
        ' OP_PA_SpeicherMode
        If nud_ParA_SpeicherMode_BP.Text <> txt_IW_ParA_SpeicherMode_BP.Text Then
            nud_ParA_SpeicherMode_BP.BackColor = System.Drawing.Color.Yellow
        Else
            nud_ParA_SpeicherMode_BP.BackColor = System.Drawing.Color.White
        End If

        ' Parameter Antrieb

        If cb_encoder_on_motor_shaft.Checked Then
            ' When the encoder sits on the motor shaft, both the read-back and the editable
            ' encoder ratio fields are hidden; otherwise all four are shown again.
            txt_IW_ParA_Geber_Motor_Uebersetzung.Visible = False
            nud_ParA_Geber_Motor_Uebersetzung.Visible = False
            txt_IW_ParA_Geber_Motor_Untersetzung.Visible = False
            nud_ParA_Geber_Motor_Untersetzung.Visible = False
        Else
            txt_IW_ParA_Geber_Motor_Uebersetzung.Visible = True
            nud_ParA_Geber_Motor_Uebersetzung.Visible = True
            txt_IW_ParA_Geber_Motor_Untersetzung.Visible = True
            nud_ParA_Geber_Motor_Untersetzung.Visible = True
        End If


        If CType(nud_ParA_min_Pos.Value, Double) <> CType(txt_IW_ParA_min_Pos.Text, Double) Then
            nud_ParA_min_Pos.BackColor = System.Drawing.Color.Yellow
        Else
            nud_ParA_min_Pos.BackColor = System.Drawing.Color.White
        End If
        ' The offset control has a name outside the nud_ParA_ pattern, but it is paired with
        ' txt_IW_ParA_min_Pos_Offset; the maximum-position offset below follows the same pairing.
        If CType(nud_off_abs_min_pos.Value, Double) <> CType(txt_IW_ParA_min_Pos_Offset.Text, Double) Then
            nud_off_abs_min_pos.BackColor = System.Drawing.Color.Yellow
        Else
            nud_off_abs_min_pos.BackColor = System.Drawing.Color.White
        End If


        If CType(nud_ParA_max_Pos.Value, Double) <> CType(txt_IW_ParA_max_Pos.Text, Double) Then
            nud_ParA_max_Pos.BackColor = System.Drawing.Color.Yellow
        Else
            nud_ParA_max_Pos.BackColor = System.Drawing.Color.White
        End If

        If CType(nud_off_abs_max_pos.Value, Double) <> CType(txt_IW_ParA_max_Pos_Offset.Text, Double) Then
            nud_off_abs_max_pos.BackColor = System.Drawing.Color.Yellow
        Else
            nud_off_abs_max_pos.BackColor = System.Drawing.Color.White
        End If
        If CType(nud_ParA_min_Frequenz.Value, Double) <> CType(txt_IW_ParA_min_Frequenz.Text, Double) Then
            nud_ParA_min_Frequenz.BackColor = System.Drawing.Color.Yellow
        Else
            nud_ParA_min_Frequenz.BackColor = System.Drawing.Color.White
        End If
        If CType(nud_ParA_max_Frequenz.Value, Double) <> CType(txt_IW_ParA_max_Frequenz.Text, Double) Then
            nud_ParA_max_Frequenz.BackColor = System.Drawing.Color.Yellow
        Else
            nud_ParA_max_Frequenz.BackColor = System.Drawing.Color.White
        End If
        If CType(nud_ParA_Drehmoment.Value, Double) <> CType(txt_IW_ParA_Drehmoment.Text, Double) Then
            nud_ParA_Drehmoment.BackColor = System.Drawing.Color.Yellow
        Else
            nud_ParA_Drehmoment.BackColor = System.Drawing.Color.White
        End If
        If CType(nud_ParA_M_Nennfrequenz.Value, Double) <> CType(txt_IW_ParA_M_Nennfrequenz.Text, Double) Then
            nud_ParA_M_Nennfrequenz.BackColor = System.Drawing.Color.Yellow
        Else
            nud_ParA_M_Nennfrequenz.BackColor = System.Drawing.Color.White
        End If
        If CType(nud_ParA_M_Nenndrehzahl.Value, Double) <> CType(txt_IW_ParA_M_Nenndrehzahl.Text, Double) Then
            nud_ParA_M_Nenndrehzahl.BackColor = System.Drawing.Color.Yellow
        Else
            nud_ParA_M_Nenndrehzahl.BackColor = System.Drawing.Color.White
        End If
        If CType(nud_ParA_M_Nennstrom.Value, Double) <> CType(txt_IW_ParA_M_Nennstrom.Text, Double) Then
            nud_ParA_M_Nennstrom.BackColor = System.Drawing.Color.Yellow
        Else
            nud_ParA_M_Nennstrom.BackColor = System.Drawing.Color.White
        End If
        If CType(nud_ParA_M_Nennspannung.Value, Double) <> CType(txt_IW_ParA_M_Nennspannung.Text, Double) Then
            nud_ParA_M_Nennspannung.BackColor = System.Drawing.Color.Yellow
        Else
            nud_ParA_M_Nennspannung.BackColor = System.Drawing.Color.White
        End If
        If CType(nud_ParA_M_Nennleistung.Value, Double) <> CType(txt_IW_ParA_M_Nennleistung.Text, Double) Then
            nud_ParA_M_Nennleistung.BackColor = System.Drawing.Color.Yellow
        Else
            nud_ParA_M_Nennleistung.BackColor = System.Drawing.Color.White
        End If
        If CType(nud_ParA_M_cos_phi.Value, Double) <> CType(txt_IW_ParA_M_cos_phi.Text, Double) Then
            nud_ParA_M_cos_phi.BackColor = System.Drawing.Color.Yellow
        Else
            nud_ParA_M_cos_phi.BackColor = System.Drawing.Color.White
        End If
        ' The motor connection type is a combo box, so it is compared by text instead of as a
        ' number.
        If cbo_ParA_M_Motorschaltung.Text <> txt_IW_ParA_M_Motorschaltung.Text Then
            cbo_ParA_M_Motorschaltung.BackColor = System.Drawing.Color.Yellow
        Else
            cbo_ParA_M_Motorschaltung.BackColor = System.Drawing.Color.White
        End If
        If CType(nud_ParA_M_Stator_Widerstand.Value, Double) <> CType(txt_IW_ParA_M_Stator_Widerstand.Text, Double) Then
            nud_ParA_M_Stator_Widerstand.BackColor = System.Drawing.Color.Yellow
        Else
            nud_ParA_M_Stator_Widerstand.BackColor = System.Drawing.Color.White
        End If
        If CType(nud_ParA_G_Uebersetzung.Value, Double) <> CType(txt_IW_ParA_G_Uebersetzung.Text, Double) Then
            nud_ParA_G_Uebersetzung.BackColor = System.Drawing.Color.Yellow
        Else
            nud_ParA_G_Uebersetzung.BackColor = System.Drawing.Color.White
        End If
        If CType(nud_ParA_G_Untersetzung.Value, Double) <> CType(txt_IW_ParA_G_Untersetzung.Text, Double) Then
            nud_ParA_G_Untersetzung.BackColor = System.Drawing.Color.Yellow
        Else
            nud_ParA_G_Untersetzung.BackColor = System.Drawing.Color.White
        End If
        ' These two ratios are compared even while the encoder setting hides them, so a mismatch
        ' still colours them yellow out of sight.
        If CType(nud_ParA_Geber_Motor_Uebersetzung.Value, Double) <> CType(txt_IW_ParA_Geber_Motor_Uebersetzung.Text, Double) Then
            nud_ParA_Geber_Motor_Uebersetzung.BackColor = System.Drawing.Color.Yellow
        Else
            nud_ParA_Geber_Motor_Uebersetzung.BackColor = System.Drawing.Color.White
        End If
        If CType(nud_ParA_Geber_Motor_Untersetzung.Value, Double) <> CType(txt_IW_ParA_Geber_Motor_Untersetzung.Text, Double) Then
            nud_ParA_Geber_Motor_Untersetzung.BackColor = System.Drawing.Color.Yellow
        Else
            nud_ParA_Geber_Motor_Untersetzung.BackColor = System.Drawing.Color.White
        End If
        If cbo_ParA_Rotation_A_B.Text <> txt_IW_ParA_Rotation_A_B.Text Then
            cbo_ParA_Rotation_A_B.BackColor = System.Drawing.Color.Yellow
        Else
            cbo_ParA_Rotation_A_B.BackColor = System.Drawing.Color.White
        End If
        If cbo_ParA_Motor_Parameteridentifikation.Text <> txt_IW_ParA_Motor_Parameteridentifikation.Text Then
            cbo_ParA_Motor_Parameteridentifikation.BackColor = System.Drawing.Color.Yellow
        Else
            cbo_ParA_Motor_Parameteridentifikation.BackColor = System.Drawing.Color.White
        End If
        ' Bremse/Brake
        If CType(nud_ParA_Bremsenwiderstand_Chopper.Value, Double) <> CType(txt_IW_ParA_Bremsenwiderstand_Chopper.Text, Double) Then
            nud_ParA_Bremsenwiderstand_Chopper.BackColor = System.Drawing.Color.Yellow
        Else
            nud_ParA_Bremsenwiderstand_Chopper.BackColor = System.Drawing.Color.White
        End If
        If CType(nud_ParA_Bremsenwiderstand_Wert.Value, Double) <> CType(txt_IW_ParA_Bremsenwiderstand_Wert.Text, Double) Then
            nud_ParA_Bremsenwiderstand_Wert.BackColor = System.Drawing.Color.Yellow
        Else
            nud_ParA_Bremsenwiderstand_Wert.BackColor = System.Drawing.Color.White
        End If
        If CType(nud_ParA_Bremsenwiderstand_Leistung.Value, Double) <> CType(txt_IW_ParA_Bremsenwiderstand_Leistung.Text, Double) Then
            nud_ParA_Bremsenwiderstand_Leistung.BackColor = System.Drawing.Color.Yellow
        Else
            nud_ParA_Bremsenwiderstand_Leistung.BackColor = System.Drawing.Color.White
        End If
        ' This memory-mode pair is compared numerically through Value, unlike the _BP pair
        ' earlier, which compares the up-down's formatted Text with the read-back text.
        If CType(nud_ParA_SpeicherMode.Value, Double) <> CType(txt_IW_ParA_SpeicherMode.Text, Double) Then
            nud_ParA_SpeicherMode.BackColor = System.Drawing.Color.Yellow
        Else
            nud_ParA_SpeicherMode.BackColor = System.Drawing.Color.White
        End If

        ' The analog-input option checkbox is shown when both cb_FC_205E and cb_analog_setpoint
        ' are checked and hidden otherwise; this is evaluated after all colour checks on each tab
        ' change.
        If cb_FC_205E.Checked And cb_analog_setpoint.Checked Then
            cb_Option_Poti_Analog_Input.Visible = True
        Else
            cb_Option_Poti_Analog_Input.Visible = False
        End If

    End Sub
    ''' <summary>
    ''' Keeps the parameter factor at one of 1, 10, 100 or 1000 by snapping any other value back to
    ''' 1.
    ''' </summary>
    Private Sub nud_PME_Parameter_Faktor_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nud_PME_Parameter_Faktor.ValueChanged
        ' For example, stepping from 10 to 11 resets the value to 1, not to 100. Writing 1 raises
        ' ValueChanged again, and 1 passes the test, so the second run changes nothing and the
        ' recursion stops there.
        If nud_PME_Parameter_Faktor.Value <> 1 And nud_PME_Parameter_Faktor.Value <> 10 And nud_PME_Parameter_Faktor.Value <> 100 And nud_PME_Parameter_Faktor.Value <> 1000 Then nud_PME_Parameter_Faktor.Value = 1
    End Sub

End Class
