' Sets up the form when it loads and marks edited numeric fields that differ from their matching
' text boxes. The Load handler fills and preselects the identification, wiring, rotation and
' bus-value combo boxes, and disables the send and cancel buttons. It then runs the option setup
' routines, keeps references to four tab pages in fields, and removes two of those pages from
' tab_Main. Each ValueChanged handler colours its numeric up-down yellow when its value differs
' from the paired text box and white when they match. Every handler ends silently on any runtime
' error.
Partial Public Class frm_WelletraTool
    Inherits System.Windows.Forms.Form

    Private Sub frmWelletraTool_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' A failing line jumps straight to Err_handler, so every setup step after it is skipped
        ' without any message.
        On Error GoTo Err_handler

        'Select Asembly version as From Title 
        Me.Text = strConstVersion
        ' A password being typed gets the same ten minutes of refresh ticks as an accepted one.
        password_reset_value = 600000 / NormalInterval

        ' Liste vorbelegen
        cbo_ParA_Motor_Parameteridentifikation.Items.Add("no identification")
        cbo_ParA_Motor_Parameteridentifikation.Items.Add("identification RS")
        cbo_ParA_Motor_Parameteridentifikation.Items.Add("identification motor")

        ' The PME list gets only two entries, so it has no motor identification choice.
        cbo_PME_Motor_Parameteridentifikation.Items.Add("no identification")
        cbo_PME_Motor_Parameteridentifikation.Items.Add("identification RS")

        'Select Char
        cbo_ParA_Motor_Parameteridentifikation.Text = "no identification"
        cbo_PME_Motor_Parameteridentifikation.Text = "no identification"

        ' Liste Par_A Star Delta
        cbo_ParA_M_Motorschaltung.Items.Add("Star Wiring")
        cbo_ParA_M_Motorschaltung.Items.Add("Delta Wiring")

        'Select Char
        cbo_ParA_M_Motorschaltung.Text = "Delta Wiring"

        cbo_ParA_Rotation_A_B.Items.Add("3")
        cbo_ParA_Rotation_A_B.Items.Add("11")

        'Select Char
        cbo_ParA_Rotation_A_B.Text = "3"

        ' Select Char
        cb_BusSetPoint_1.SelectedIndex = 1
        ' These indices must lie within the lists' item counts. An index out of range raises an
        ' error, and the rest of Load, including the button and tab setup, is skipped.
        cb_BusSetPoint_2.SelectedIndex = 21
        cb_BusSetPoint_3.SelectedIndex = 22
        cb_Actual_Bus_Value1.SelectedIndex = 3
        cb_Actual_Bus_Value2.SelectedIndex = 6
        cb_Actual_Bus_Value3.SelectedIndex = 13
        cb_Function_Statusword_Bit10.SelectedIndex = 21
        cb_Function_Statusword_Bit13.SelectedIndex = 7


        lbl_ComPort.Text = "Select COM Port:"

        ' Errorsymbol
        pb_Errors.Visible = False

        'Set Welletra Button
        cbt_CustSett_Send.Enabled = False
        cbt_CustSett_Cancel.Enabled = False

        cbt_CustAdvSett_Send.Enabled = False
        cbt_CustAdvSett_Cancel.Enabled = False

        cbt_BusPara_Send.Enabled = False
        cbt_BusPara_Cancel.Enabled = False


        'Set Welletra Button
        cbt_WelletraSett_Send.Enabled = False
        cbt_WelletraSett_Cancel.Enabled = False


        'Add Options
        Option_acceleration()
        Option_Speed()
        Option_trust()
        Option_2_additional_digital_outputs()
        Option_analog_output()
        Option_slow_motion()

        'Save Tabpage
        Bus_Settings_Tab = tab_Main.TabPages(3)
        Error_Tab = tab_Main.TabPages(4)
        Help_Tab = tab_Main.TabPages(5)
        WELLETRA_Actuator_Settings_Tab = tab_Main.TabPages(6)

        'Delete  Settings_Tabpage
        tab_Main.TabPages.Remove(WELLETRA_Actuator_Settings_Tab)
        tab_Main.TabPages.Remove(Bus_Settings_Tab)

        ' Without this exit, normal flow would fall through into the error label.
        Exit Sub

Err_handler:
    End Sub

    Private Sub nud_PME_Pos_Eingefahren_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nud_PME_Pos_Eingefahren.ValueChanged
        On Error GoTo Err_handler
        
        ' The Decimal value is compared against the text through implicit conversion. If the text
        ' box is empty or not numeric, the comparison raises an error and the colour stays
        ' unchanged.
        If nud_PME_Pos_Eingefahren.Value <> txt_IW_PME_Pos_Eingefahren.Text Then
            nud_PME_Pos_Eingefahren.BackColor = Color.Yellow
        Else
            nud_PME_Pos_Eingefahren.BackColor = Color.White
        End If


        Exit Sub

Err_handler:

    End Sub


    Private Sub nud_PME_Pos_Ausgefahren_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nud_PME_Pos_Ausgefahren.ValueChanged

        On Error GoTo Err_handler

        ' Uses the same yellow-or-white rule as the other ValueChanged handlers, paired with its
        ' own txt_IW_ box.
        If nud_PME_Pos_Ausgefahren.Value <> txt_IW_PME_Pos_Ausgefahren.Text Then
            nud_PME_Pos_Ausgefahren.BackColor = Color.Yellow
        Else
            nud_PME_Pos_Ausgefahren.BackColor = Color.White
        End If

        Exit Sub

Err_handler:
    End Sub


    Private Sub nud_PME_Rueckmeldung_Eingefahren_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nud_PME_Rueckmeldung_Eingefahren.ValueChanged

        On Error GoTo Err_handler

        If nud_PME_Rueckmeldung_Eingefahren.Value <> txt_IW_PME_Rueckmeldung_Eingefahren.Text Then
            nud_PME_Rueckmeldung_Eingefahren.BackColor = Color.Yellow
        Else
            nud_PME_Rueckmeldung_Eingefahren.BackColor = Color.White
        End If

        Exit Sub

Err_handler:

    End Sub

    Private Sub nud_PME_Rueckmeldung_Ausgefahren_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nud_PME_Rueckmeldung_Ausgefahren.ValueChanged

        On Error GoTo Err_handler

        If nud_PME_Rueckmeldung_Ausgefahren.Value <> txt_IW_PME_Rueckmeldung_Ausgefahren.Text Then
            nud_PME_Rueckmeldung_Ausgefahren.BackColor = Color.Yellow
        Else
            nud_PME_Rueckmeldung_Ausgefahren.BackColor = Color.White
        End If

        Exit Sub

Err_handler:

    End Sub

    Private Sub nud_PME_Rueckmeldung_VorPosEingefahren_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nud_PME_Rueckmeldung_VorPosEingefahren.ValueChanged
        On Error GoTo Err_handler
        
        ' The paired text box name is spelled Vor_PosEingefahren, with an extra underscore
        ' compared with the up-down's name.
        If nud_PME_Rueckmeldung_VorPosEingefahren.Value <> txt_IW_PME_Rueckmeldung_Vor_PosEingefahren.Text Then
            nud_PME_Rueckmeldung_VorPosEingefahren.BackColor = Color.Yellow
        Else
            nud_PME_Rueckmeldung_VorPosEingefahren.BackColor = Color.White
        End If
        
        Exit Sub
Err_handler:

    End Sub

End Class
