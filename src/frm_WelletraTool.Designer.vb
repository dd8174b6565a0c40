Partial Class frm_WelletraTool
    Inherits System.Windows.Forms.Form

    Friend WithEvents pb_WelletraLogo As System.Windows.Forms.PictureBox
    Friend WithEvents lbl_CurrentState As System.Windows.Forms.Label
    Friend WithEvents pn_ActiveState As System.Windows.Forms.Panel
    Friend WithEvents lbl_PW_Motorstrom_DM As System.Windows.Forms.Label
    Friend WithEvents lbl_PW_Motorstrom As System.Windows.Forms.Label
    Friend WithEvents lbl_PW_Drehzahl As System.Windows.Forms.Label
    Friend WithEvents lbl_PW_Position As System.Windows.Forms.Label
    Friend WithEvents pb_Connected As System.Windows.Forms.PictureBox
    Friend WithEvents pb_Disconnected As System.Windows.Forms.PictureBox
    Friend WithEvents pb_CylinderMove As System.Windows.Forms.PictureBox
    Friend WithEvents pb_Cylinder As System.Windows.Forms.PictureBox
    Friend WithEvents lbl_ActiveState As System.Windows.Forms.Label
    Friend WithEvents pb_Errors As System.Windows.Forms.PictureBox
    Friend WithEvents txt_IW_Motorstrom_DM As System.Windows.Forms.TextBox
    Friend WithEvents txt_IW_Motorstrom As System.Windows.Forms.TextBox
    Friend WithEvents txt_IW_Drehzahl As System.Windows.Forms.TextBox
    Friend WithEvents txt_IW_Position As System.Windows.Forms.TextBox
    Friend WithEvents tim_RefreshValues As System.Windows.Forms.Timer
    Friend WithEvents sp_ComConnection As System.IO.Ports.SerialPort
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents lbl_Data_Transfer_State As System.Windows.Forms.Label
    Friend WithEvents pb_Data_Transfer_left_hand As System.Windows.Forms.PictureBox
    Friend WithEvents pb_Data_Transfer_right_hand As System.Windows.Forms.PictureBox
    Friend WithEvents txt_SP_Position As System.Windows.Forms.TextBox
    Friend WithEvents lbl_SP_PW_Position As System.Windows.Forms.Label
    Friend WithEvents pb_Scaling As System.Windows.Forms.PictureBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents btnJogLeft As System.Windows.Forms.Button
    Friend WithEvents btnJogRight As System.Windows.Forms.Button
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents sbSpeed As System.Windows.Forms.TrackBar
    Friend WithEvents bt_jog As System.Windows.Forms.Button
    Friend WithEvents tb_Jog_Position As System.Windows.Forms.TextBox
    Friend WithEvents btnJogLeft_slow As System.Windows.Forms.Button
    Friend WithEvents btnJogRight_slow As System.Windows.Forms.Button
    Friend WithEvents tb_speed_fast As System.Windows.Forms.TextBox
    Friend WithEvents tb_speed_slow As System.Windows.Forms.TextBox
    Friend WithEvents lb_Hz2 As System.Windows.Forms.Label
    Friend WithEvents lb_Hertz1 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents lbl_PW_Geschwindikeit As System.Windows.Forms.Label
    Friend WithEvents txt_IW_Geschwindigkeit As System.Windows.Forms.TextBox
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents pg_Help As System.Windows.Forms.TabPage
    Friend WithEvents txt_IW_PME_Star_Delta_Wiring As System.Windows.Forms.TextBox
    Friend WithEvents tb_Statuswort As System.Windows.Forms.TextBox
    Friend WithEvents tb_Analogausgang_Drehsinn As System.Windows.Forms.TextBox
    Friend WithEvents tb_Analogausgang_Wertebereich As System.Windows.Forms.TextBox
    Friend WithEvents tb_Schaltpunkt_Relais2_Pin9 As System.Windows.Forms.TextBox
    Friend WithEvents tb_Schaltpunkt_Relais1_Pin8 As System.Windows.Forms.TextBox
    Friend WithEvents tb_Schaltpunkt_Out2_SC_Pin11 As System.Windows.Forms.TextBox
    Friend WithEvents tb_Schaltpunkt_Out1_SC_Pin10 As System.Windows.Forms.TextBox
    Friend WithEvents tb_Offset_absolut_max_Pos As System.Windows.Forms.TextBox
    Friend WithEvents tb_Offset_absolut_min_Pos As System.Windows.Forms.TextBox
    Friend WithEvents tb_TordaRio_Version_Option As System.Windows.Forms.TextBox
    Friend WithEvents tb_Reserve_54 As System.Windows.Forms.TextBox
    Friend WithEvents tb_Reserve_53 As System.Windows.Forms.TextBox
    Friend WithEvents tb_Reserve_52 As System.Windows.Forms.TextBox
    Friend WithEvents tb_Software_Version_EPS_Can As System.Windows.Forms.TextBox
    Friend WithEvents tb_Serien_Nr_EPS_Can As System.Windows.Forms.TextBox
    Friend WithEvents tb_Fehlermeldung As System.Windows.Forms.TextBox
    Friend WithEvents tb_max_Pos_ueberschritten As System.Windows.Forms.TextBox
    Friend WithEvents tb_min_Pos_unterschritten As System.Windows.Forms.TextBox
    Friend WithEvents tb_Anzahl_Pos_Ausgefahren_erreicht As System.Windows.Forms.TextBox
    Friend WithEvents tb_Anzahl_Pos_Eingefahren_erreicht As System.Windows.Forms.TextBox
    Friend WithEvents tb_Reserve44 As System.Windows.Forms.TextBox
    Friend WithEvents tb_Anzahl_Umdrehungen_10000000 As System.Windows.Forms.TextBox
    Friend WithEvents tb_Anzahl_Umdrehungen_1000 As System.Windows.Forms.TextBox
    Friend WithEvents tb_Betriebstunden_in_Betrieb As System.Windows.Forms.TextBox
    Friend WithEvents tb_Betriebsstunden_EPS As System.Windows.Forms.TextBox
    Friend WithEvents tb_Drehung_91_100P_Hub As System.Windows.Forms.TextBox
    Friend WithEvents tb_Drehung_81_90P_Hub As System.Windows.Forms.TextBox
    Friend WithEvents tb_Drehung_71_80P_Hub As System.Windows.Forms.TextBox
    Friend WithEvents tb_Drehung_61_70P_Hub As System.Windows.Forms.TextBox
    Friend WithEvents tb_Drehung_51_60P_Hub As System.Windows.Forms.TextBox
    Friend WithEvents tb_Drehung_41_50P_Hub As System.Windows.Forms.TextBox
    Friend WithEvents tb_Drehung_31_40P_Hub As System.Windows.Forms.TextBox
    Friend WithEvents tb_Drehung_21_30P_Hub As System.Windows.Forms.TextBox
    Friend WithEvents tb_Drehung_11_20P_Hub As System.Windows.Forms.TextBox
    Friend WithEvents tb_Drehung_1_10P_Hub As System.Windows.Forms.TextBox
    Friend WithEvents txt_Voltage_Ext_Aout2 As System.Windows.Forms.TextBox
    Friend WithEvents txt_Voltage_Ext_Aout1 As System.Windows.Forms.TextBox
    Friend WithEvents txt_Voltage_Ext_AIN2 As System.Windows.Forms.TextBox
    Friend WithEvents txt_Voltage_Ext_AIN1 As System.Windows.Forms.TextBox
    Friend WithEvents txt_Voltage_Pot2 As System.Windows.Forms.TextBox
    Friend WithEvents txt_Voltage_Pot1 As System.Windows.Forms.TextBox
    Friend WithEvents txt_IW_Digitale_Eingaenge_DIN4 As System.Windows.Forms.TextBox
    Friend WithEvents txt_IW_Digitale_Eingaenge_DIN1 As System.Windows.Forms.TextBox
    Friend WithEvents txt_IW_Digitale_Eingaenge_DIN2 As System.Windows.Forms.TextBox
    Friend WithEvents txt_IW_Digitale_Eingaenge_DIN3 As System.Windows.Forms.TextBox
    Friend WithEvents txt_IW_Digitale_Eingaenge_DIN5 As System.Windows.Forms.TextBox
    Friend WithEvents txt_IW_Digitale_Eingaenge_DIN6 As System.Windows.Forms.TextBox
    Friend WithEvents txt_IW_Digitale_Eingaenge_DIN7 As System.Windows.Forms.TextBox
    Friend WithEvents txt_IW_Digitale_Eingaenge_DIN8 As System.Windows.Forms.TextBox
    Friend WithEvents txt_IW_Digitale_Ausgaenge_DOUT8 As System.Windows.Forms.TextBox
    Friend WithEvents txt_IW_Digitale_Ausgaenge_DOUT7 As System.Windows.Forms.TextBox
    Friend WithEvents txt_IW_Digitale_Ausgaenge_DOUT6 As System.Windows.Forms.TextBox
    Friend WithEvents txt_IW_Digitale_Ausgaenge_DOUT5 As System.Windows.Forms.TextBox
    Friend WithEvents txt_IW_Digitale_Ausgaenge_DOUT4 As System.Windows.Forms.TextBox
    Friend WithEvents txt_IW_Digitale_Ausgaenge_DOUT3 As System.Windows.Forms.TextBox
    Friend WithEvents txt_IW_Digitale_Ausgaenge_DOUT2 As System.Windows.Forms.TextBox
    Friend WithEvents txt_IW_Digitale_Ausgaenge_DOUT1 As System.Windows.Forms.TextBox
    Friend WithEvents txt_Status_reason_switch_off As System.Windows.Forms.TextBox
    Friend WithEvents txt_Status_actuell_warning As System.Windows.Forms.TextBox
    Friend WithEvents txt_Status_actuell_error As System.Windows.Forms.TextBox
    Friend WithEvents txt_Stat_customer_error As System.Windows.Forms.TextBox
    Friend WithEvents txt_Stat_Time_out As System.Windows.Forms.TextBox
    Friend WithEvents txt_Stat_system_fault As System.Windows.Forms.TextBox
    Friend WithEvents txt_Stat_loose_Parameter As System.Windows.Forms.TextBox
    Friend WithEvents txt_Stat_Overtemp As System.Windows.Forms.TextBox
    Friend WithEvents txt_Stat_Netzfehler As System.Windows.Forms.TextBox
    Friend WithEvents txt_Stat_Overvoltage As System.Windows.Forms.TextBox
    Friend WithEvents txt_Stat_Overcurrent As System.Windows.Forms.TextBox
    Friend WithEvents txt_Type_Power_FC As System.Windows.Forms.TextBox
    Friend WithEvents txt_Type_Version_FC As System.Windows.Forms.TextBox
    Friend WithEvents txt_Status_DIP_switches As System.Windows.Forms.TextBox
    Friend WithEvents txt_Can_Open_status As System.Windows.Forms.TextBox
    Friend WithEvents txt_Voltage_range_FC As System.Windows.Forms.TextBox
    Friend WithEvents txt_Temp_Inside_FC As System.Windows.Forms.TextBox
    Friend WithEvents txt_Temp_coolingplate_FC As System.Windows.Forms.TextBox
    Friend WithEvents txt_Motor_Auslastung As System.Windows.Forms.TextBox
    Friend WithEvents txt_Proz_Breakresistor As System.Windows.Forms.TextBox
    Friend WithEvents txt_Middle_Voltage As System.Windows.Forms.TextBox
    Friend WithEvents txt_Current_Phase_W As System.Windows.Forms.TextBox
    Friend WithEvents txt_Current_Phase_V As System.Windows.Forms.TextBox
    Friend WithEvents txt_Current_Phase_U As System.Windows.Forms.TextBox
    Friend WithEvents txt_Output_Voltage As System.Windows.Forms.TextBox
    Friend WithEvents txt_Input_Voltage As System.Windows.Forms.TextBox
    Friend WithEvents txt_Unit_in_action As System.Windows.Forms.TextBox
    Friend WithEvents txt_Unit_under_Power As System.Windows.Forms.TextBox
    Friend WithEvents txt_Software_Version3 As System.Windows.Forms.TextBox
    Friend WithEvents txt_Software_Version1 As System.Windows.Forms.TextBox
    Friend WithEvents txt_Software_Version2 As System.Windows.Forms.TextBox
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents lbl_DIN1 As System.Windows.Forms.Label
    Friend WithEvents lbl_DIN2 As System.Windows.Forms.Label
    Friend WithEvents lbl_DIN3 As System.Windows.Forms.Label
    Friend WithEvents lbl_DIN4 As System.Windows.Forms.Label
    Friend WithEvents lbl_DIN5 As System.Windows.Forms.Label
    Friend WithEvents lbl_DIN6 As System.Windows.Forms.Label
    Friend WithEvents lbl_DIN7 As System.Windows.Forms.Label
    Friend WithEvents lbl_DIN8 As System.Windows.Forms.Label
    Friend WithEvents lbl_Help As System.Windows.Forms.Label
    Friend WithEvents pg_Errors As System.Windows.Forms.TabPage
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txt_P_Set_LF_5 As System.Windows.Forms.TextBox
    Friend WithEvents txt_P_Set_LF_4 As System.Windows.Forms.TextBox
    Friend WithEvents txt_P_Set_LF_3 As System.Windows.Forms.TextBox
    Friend WithEvents txt_P_Set_LF_2 As System.Windows.Forms.TextBox
    Friend WithEvents txt_P_Set_LF_1 As System.Windows.Forms.TextBox
    Friend WithEvents txt_Voltage_IC_LF_5 As System.Windows.Forms.TextBox
    Friend WithEvents txt_Voltage_IC_LF_4 As System.Windows.Forms.TextBox
    Friend WithEvents txt_Voltage_IC_LF_3 As System.Windows.Forms.TextBox
    Friend WithEvents txt_Voltage_IC_LF_2 As System.Windows.Forms.TextBox
    Friend WithEvents txt_Voltage_IC_LF_1 As System.Windows.Forms.TextBox
    Friend WithEvents txt_freq_LF_5 As System.Windows.Forms.TextBox
    Friend WithEvents txt_freq_LF_4 As System.Windows.Forms.TextBox
    Friend WithEvents txt_freq_LF_3 As System.Windows.Forms.TextBox
    Friend WithEvents txt_freq_LF_2 As System.Windows.Forms.TextBox
    Friend WithEvents txt_freq_LF_1 As System.Windows.Forms.TextBox
    Friend WithEvents txt_Current_LF_5 As System.Windows.Forms.TextBox
    Friend WithEvents txt_Current_LF_4 As System.Windows.Forms.TextBox
    Friend WithEvents txt_Current_LF_3 As System.Windows.Forms.TextBox
    Friend WithEvents txt_Current_LF_2 As System.Windows.Forms.TextBox
    Friend WithEvents txt_Current_LF_1 As System.Windows.Forms.TextBox
    Friend WithEvents txt_Voltage_LF_5 As System.Windows.Forms.TextBox
    Friend WithEvents txt_Voltage_LF_4 As System.Windows.Forms.TextBox
    Friend WithEvents txt_Voltage_LF_3 As System.Windows.Forms.TextBox
    Friend WithEvents txt_Voltage_LF_2 As System.Windows.Forms.TextBox
    Friend WithEvents txt_Voltage_LF_1 As System.Windows.Forms.TextBox
    Friend WithEvents txt_IW_Stoerung_Letzte_5 As System.Windows.Forms.TextBox
    Friend WithEvents txt_IW_Stoerung_Letzte_4 As System.Windows.Forms.TextBox
    Friend WithEvents txt_IW_Stoerung_Letzte_3 As System.Windows.Forms.TextBox
    Friend WithEvents txt_IW_Stoerung_Letzte_2 As System.Windows.Forms.TextBox
    Friend WithEvents txt_IW_Stoerung_Letzte_1 As System.Windows.Forms.TextBox
    Friend WithEvents txt_IW_Stoerung_Grund_Einschaltsperre As System.Windows.Forms.TextBox
    Friend WithEvents txt_IW_Warnung_aktuell As System.Windows.Forms.TextBox
    Friend WithEvents txt_IW_Stoerung_aktuell As System.Windows.Forms.TextBox
    Friend WithEvents lbl_Stoerung_Letzte_5 As System.Windows.Forms.Label
    Friend WithEvents lbl_Errors As System.Windows.Forms.Label
    Friend WithEvents lbl_Stoerung_Letzte_4 As System.Windows.Forms.Label
    Friend WithEvents lbl_Stoerung_Letzte_3 As System.Windows.Forms.Label
    Friend WithEvents lbl_Stoerung_Letzte_2 As System.Windows.Forms.Label
    Friend WithEvents lbl_Stoerung_Letzte_1 As System.Windows.Forms.Label
    Friend WithEvents lbl_Stoerung_Grund_Einschaltsperre As System.Windows.Forms.Label
    Friend WithEvents lbl_Warnung_aktuell As System.Windows.Forms.Label
    Friend WithEvents lbl_Stoerung_aktuell As System.Windows.Forms.Label
    Friend WithEvents pg_CustomerAdvancedSettings As System.Windows.Forms.TabPage
    Friend WithEvents lbl_Comment_value_rotation_1 As System.Windows.Forms.Label
    Friend WithEvents lbl_Comment_value_rotation_0 As System.Windows.Forms.Label
    Friend WithEvents lbl_Comment_value_Range_Aout_1 As System.Windows.Forms.Label
    Friend WithEvents lbl_Comment_value_Range_Aout_0 As System.Windows.Forms.Label
    Friend WithEvents cbt_CustAdvSett_Send_Special_Parameter_W As System.Windows.Forms.Button
    Friend WithEvents cbt_CustAdvSett_Send_Special_Parameter_DW As System.Windows.Forms.Button
    Friend WithEvents nud_PME_Parameter_Wert As System.Windows.Forms.NumericUpDown
    Friend WithEvents nud_PME_Parameter_Faktor As System.Windows.Forms.NumericUpDown
    Friend WithEvents lbl_Parameter_Wert As System.Windows.Forms.Label
    Friend WithEvents txt_IW_Parameter_Wert As System.Windows.Forms.TextBox
    Friend WithEvents txt_IW_PME_Bremsenlueftzeit As System.Windows.Forms.TextBox
    Friend WithEvents txt_IW_PME_Bremseneinfallzeit As System.Windows.Forms.TextBox
    Friend WithEvents txt_IW_PME_PositionWindow As System.Windows.Forms.TextBox
    Friend WithEvents txt_IW_PME_Pfaktor As System.Windows.Forms.TextBox
    Friend WithEvents txt_IW_PME_Rotation_Aout As System.Windows.Forms.TextBox
    Friend WithEvents txt_IW_PME_Range_Aout As System.Windows.Forms.TextBox
    Friend WithEvents nud_PME_Parameter_Subadresse As System.Windows.Forms.NumericUpDown
    Friend WithEvents nud_PME_Parameter_Adresse As System.Windows.Forms.NumericUpDown
    Friend WithEvents lbl_Parameter_Adresse As System.Windows.Forms.Label
    Friend WithEvents nud_PME_Bremsenlueftzeit As System.Windows.Forms.NumericUpDown
    Friend WithEvents nud_PME_Bremseneinfallzeit As System.Windows.Forms.NumericUpDown
    Friend WithEvents lbl_PME_Bremsenlueftzeit As System.Windows.Forms.Label
    Friend WithEvents lbl_PME_Bremseneinfallzeit As System.Windows.Forms.Label
    Friend WithEvents nud_PME_PositionWindow As System.Windows.Forms.NumericUpDown
    Friend WithEvents nud_PME_Pfaktor As System.Windows.Forms.NumericUpDown
    Friend WithEvents lbl_PME_PositionWindow As System.Windows.Forms.Label
    Friend WithEvents lbl_PME_Pfaktor As System.Windows.Forms.Label
    Friend WithEvents cbt_CustAdvSett_Cancel As System.Windows.Forms.Button
    Friend WithEvents cbt_CustAdvSett_Send As System.Windows.Forms.Button
    Friend WithEvents nud_PME_Rotation_Aout As System.Windows.Forms.NumericUpDown
    Friend WithEvents nud_PME_Range_Aout As System.Windows.Forms.NumericUpDown
    Friend WithEvents lbl_CustomerAdvancedSettings As System.Windows.Forms.Label
    Friend WithEvents lbl_PME_Rotation_Aout As System.Windows.Forms.Label
    Friend WithEvents lbl_PME_Range_Aout As System.Windows.Forms.Label
    Friend WithEvents pg_CustomerSettings As System.Windows.Forms.TabPage
    Friend WithEvents lbl_pol_number As System.Windows.Forms.Label
    Friend WithEvents cbo_ParA_Motor_Polzahl As System.Windows.Forms.ComboBox
    Friend WithEvents txt_IW_PME_max_Speed As System.Windows.Forms.TextBox
    Friend WithEvents txt_IW_PME_Pos2 As System.Windows.Forms.TextBox
    Friend WithEvents txt_IW_PME_Pos1 As System.Windows.Forms.TextBox
    Friend WithEvents txt_IW_PME_Pos8 As System.Windows.Forms.TextBox
    Friend WithEvents txt_CS_IW_ParA_max_Pos As System.Windows.Forms.TextBox
    Friend WithEvents txt_CS_IW_ParA_min_Pos As System.Windows.Forms.TextBox
    Friend WithEvents txt_IW_PME_Pos7 As System.Windows.Forms.TextBox
    Friend WithEvents txt_IW_PME_Pos6 As System.Windows.Forms.TextBox
    Friend WithEvents txt_IW_PME_Pos4 As System.Windows.Forms.TextBox
    Friend WithEvents txt_IW_PME_Rueckmeldung_Vor_PosAusgefahren As System.Windows.Forms.TextBox
    Friend WithEvents txt_IW_PME_Rueckmeldung_Vor_PosEingefahren As System.Windows.Forms.TextBox
    Friend WithEvents txt_IW_PME_Poti_Einstellung2 As System.Windows.Forms.TextBox
    Friend WithEvents txt_IW_PME_Verzoegerung As System.Windows.Forms.TextBox
    Friend WithEvents txt_IW_PME_Beschleunigung As System.Windows.Forms.TextBox
    Friend WithEvents txt_IW_PME_Poti_Einstellung As System.Windows.Forms.TextBox
    Friend WithEvents txt_IW_PME_max_Frequenz As System.Windows.Forms.TextBox
    Friend WithEvents txt_IW_PME_Rueckmeldung_Ausgefahren As System.Windows.Forms.TextBox
    Friend WithEvents txt_IW_PME_Rueckmeldung_Eingefahren As System.Windows.Forms.TextBox
    Friend WithEvents txt_IW_PME_Pos_Ausgefahren As System.Windows.Forms.TextBox
    Friend WithEvents txt_IW_PME_Pos_Eingefahren As System.Windows.Forms.TextBox
    Friend WithEvents lbl_PME_max_Geschwindigkeit As System.Windows.Forms.Label
    Friend WithEvents nud_PME_Pos2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents lbl_PME_Pos2 As System.Windows.Forms.Label
    Friend WithEvents nud_PME_Pos1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents lbl_PME_Pos1 As System.Windows.Forms.Label
    Friend WithEvents nud_PME_Pos8 As System.Windows.Forms.NumericUpDown
    Friend WithEvents lbl_PME_Pos8 As System.Windows.Forms.Label
    Friend WithEvents lb_Version_Name As System.Windows.Forms.Label
    Friend WithEvents lbl_CS_comment_min_Pos As System.Windows.Forms.Label
    Friend WithEvents lbl_CS_comment_max_Pos As System.Windows.Forms.Label
    Friend WithEvents lbl_CS_ParA_max_Pos As System.Windows.Forms.Label
    Friend WithEvents lbl_CS_ParA_min_Pos As System.Windows.Forms.Label
    Friend WithEvents nud_PME_Pos7 As System.Windows.Forms.NumericUpDown
    Friend WithEvents lbl_PME_Pos7 As System.Windows.Forms.Label
    Friend WithEvents nud_PME_Pos6 As System.Windows.Forms.NumericUpDown
    Friend WithEvents lbl_PME_Pos6 As System.Windows.Forms.Label
    Friend WithEvents nud_PME_Pos4 As System.Windows.Forms.NumericUpDown
    Friend WithEvents lbl_PME_Pos4 As System.Windows.Forms.Label
    Friend WithEvents nud_PME_Rueckmeldung_VorPosAusgefahren As System.Windows.Forms.NumericUpDown
    Friend WithEvents nud_PME_Rueckmeldung_VorPosEingefahren As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lbl_PME_Poti_Einstellung2 As System.Windows.Forms.Label
    Friend WithEvents cbt_CustSett_Cancel As System.Windows.Forms.Button
    Friend WithEvents cbt_CustSett_Send As System.Windows.Forms.Button
    Friend WithEvents nud_PME_Verzoegerung As System.Windows.Forms.NumericUpDown
    Friend WithEvents nud_PME_Beschleunigung As System.Windows.Forms.NumericUpDown
    Friend WithEvents nud_PME_Max_Frequenz As System.Windows.Forms.NumericUpDown
    Friend WithEvents nud_PME_Rueckmeldung_Ausgefahren As System.Windows.Forms.NumericUpDown
    Friend WithEvents nud_PME_Rueckmeldung_Eingefahren As System.Windows.Forms.NumericUpDown
    Friend WithEvents nud_PME_Pos_Ausgefahren As System.Windows.Forms.NumericUpDown
    Friend WithEvents nud_PME_Pos_Eingefahren As System.Windows.Forms.NumericUpDown
    Friend WithEvents lbl_CustomerSettings As System.Windows.Forms.Label
    Friend WithEvents lbl_PME_Poti_Einstellung As System.Windows.Forms.Label
    Friend WithEvents lbl_PME_Verzoegerung As System.Windows.Forms.Label
    Friend WithEvents lbl_PME_Beschleunigung As System.Windows.Forms.Label
    Friend WithEvents lbl_PME_max_frequenz As System.Windows.Forms.Label
    Friend WithEvents lbl_PME_Rueckmeldung_Ausgefahren As System.Windows.Forms.Label
    Friend WithEvents lbl_PME_Rueckmeldung_Eingefahren As System.Windows.Forms.Label
    Friend WithEvents lbl_PME_Pos_Ausgefahren As System.Windows.Forms.Label
    Friend WithEvents lbl_PME_Pos_Eingefahren As System.Windows.Forms.Label
    Friend WithEvents pg_Connection As System.Windows.Forms.TabPage
    Friend WithEvents lbl_dataset As System.Windows.Forms.Label
    Friend WithEvents Load_File As System.Windows.Forms.Button
    Friend WithEvents Save As System.Windows.Forms.Button
    Friend WithEvents lb_password As System.Windows.Forms.Label
    Friend WithEvents tb_password As System.Windows.Forms.TextBox
    Friend WithEvents tb_company_name As System.Windows.Forms.TextBox
    Friend WithEvents lb_company_Name As System.Windows.Forms.Label
    Friend WithEvents ComboBox_BaudRate As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox_Com_Port As System.Windows.Forms.ComboBox
    Friend WithEvents lbl_ComConnection As System.Windows.Forms.Label
    Friend WithEvents lbl_BaudRate As System.Windows.Forms.Label
    Friend WithEvents cbt_Serial_Disconnect As System.Windows.Forms.Button
    Friend WithEvents cbt_Serial_Connect As System.Windows.Forms.Button
    Friend WithEvents ShapeContainer2 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents RectangleShape4 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape3 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents pg_CylinderSettings As System.Windows.Forms.TabPage
    Friend WithEvents lbl_special_password As System.Windows.Forms.Label
    Friend WithEvents tb_s_p As System.Windows.Forms.TextBox
    Friend WithEvents txt_IW_ParA_Bremsenwiderstand_Chopper As System.Windows.Forms.TextBox
    Friend WithEvents txt_IW_ParA_Bremsenwiderstand_Leistung As System.Windows.Forms.TextBox
    Friend WithEvents txt_IW_ParA_Bremsenwiderstand_Wert As System.Windows.Forms.TextBox
    Friend WithEvents txt_IW_ParA_Geber_Motor_Untersetzung As System.Windows.Forms.TextBox
    Friend WithEvents txt_IW_ParA_Geber_Motor_Uebersetzung As System.Windows.Forms.TextBox
    Friend WithEvents txt_IW_ParA_max_Pos_Offset As System.Windows.Forms.TextBox
    Friend WithEvents txt_IW_ParA_min_Pos_Offset As System.Windows.Forms.TextBox
    Friend WithEvents txt_IW_ParA_Rotation_A_B As System.Windows.Forms.TextBox
    Friend WithEvents txt_IW_ParA_G_Untersetzung As System.Windows.Forms.TextBox
    Friend WithEvents txt_IW_ParA_G_Uebersetzung As System.Windows.Forms.TextBox
    Friend WithEvents txt_IW_ParA_SpeicherMode As System.Windows.Forms.TextBox
    Friend WithEvents txt_IW_ParA_Motor_Parameteridentifikation As System.Windows.Forms.TextBox
    Friend WithEvents txt_IW_ParA_M_Stator_Widerstand As System.Windows.Forms.TextBox
    Friend WithEvents txt_IW_ParA_M_Motorschaltung As System.Windows.Forms.TextBox
    Friend WithEvents txt_IW_ParA_M_cos_phi As System.Windows.Forms.TextBox
    Friend WithEvents txt_IW_ParA_M_Nennleistung As System.Windows.Forms.TextBox
    Friend WithEvents txt_IW_ParA_M_Nennspannung As System.Windows.Forms.TextBox
    Friend WithEvents txt_IW_ParA_M_Nennstrom As System.Windows.Forms.TextBox
    Friend WithEvents txt_IW_ParA_M_Nenndrehzahl As System.Windows.Forms.TextBox
    Friend WithEvents txt_IW_ParA_M_Nennfrequenz As System.Windows.Forms.TextBox
    Friend WithEvents txt_IW_ParA_Drehmoment As System.Windows.Forms.TextBox
    Friend WithEvents txt_IW_ParA_max_Frequenz As System.Windows.Forms.TextBox
    Friend WithEvents txt_IW_ParA_min_Frequenz As System.Windows.Forms.TextBox
    Friend WithEvents txt_IW_ParA_max_Pos As System.Windows.Forms.TextBox
    Friend WithEvents txt_IW_ParA_min_Pos As System.Windows.Forms.TextBox
    Friend WithEvents nud_ParA_Bremsenwiderstand_Chopper As System.Windows.Forms.NumericUpDown
    Friend WithEvents lbl_ParA_Bremsen_Widerstand_Chopper As System.Windows.Forms.Label
    Friend WithEvents nud_ParA_Bremsenwiderstand_Leistung As System.Windows.Forms.NumericUpDown
    Friend WithEvents lbl_ParA_Bremsen_Widerstand_Leistung As System.Windows.Forms.Label
    Friend WithEvents nud_ParA_Bremsenwiderstand_Wert As System.Windows.Forms.NumericUpDown
    Friend WithEvents lbl_ParA_Bremsen_Widerstand_Wert As System.Windows.Forms.Label
    Friend WithEvents nud_ParA_Geber_Motor_Untersetzung As System.Windows.Forms.NumericUpDown
    Friend WithEvents nud_ParA_Geber_Motor_Uebersetzung As System.Windows.Forms.NumericUpDown
    Friend WithEvents nud_off_abs_max_pos As System.Windows.Forms.NumericUpDown
    Friend WithEvents lbl_ParA_max_Pos_Offeset As System.Windows.Forms.Label
    Friend WithEvents nud_off_abs_min_pos As System.Windows.Forms.NumericUpDown
    Friend WithEvents lbl_ParA_min_Pos_offset As System.Windows.Forms.Label
    Friend WithEvents cbo_ParA_Rotation_A_B As System.Windows.Forms.ComboBox
    Friend WithEvents lbl_ParA_Rotation_A_B As System.Windows.Forms.Label
    Friend WithEvents nud_ParA_G_Untersetzung As System.Windows.Forms.NumericUpDown
    Friend WithEvents nud_ParA_G_Uebersetzung As System.Windows.Forms.NumericUpDown
    Friend WithEvents lbl_ParA_G_Untersetzung As System.Windows.Forms.Label
    Friend WithEvents lbl_ParA_G_Uebersetzung As System.Windows.Forms.Label
    Friend WithEvents gb_AdditionalFunctions As System.Windows.Forms.GroupBox
    Friend WithEvents cb_option_Digital_Output_In_Position As System.Windows.Forms.CheckBox
    Friend WithEvents cb_option_Digital_Output_Error As System.Windows.Forms.CheckBox
    Friend WithEvents cb_option_analog_output As System.Windows.Forms.CheckBox
    Friend WithEvents cb_encoder_on_motor_shaft As System.Windows.Forms.CheckBox
    Friend WithEvents cb_option_slow_motion As System.Windows.Forms.CheckBox
    Friend WithEvents cb_option_2_DO As System.Windows.Forms.CheckBox
    Friend WithEvents cb_option_trust As System.Windows.Forms.CheckBox
    Friend WithEvents cb_option_acceleration As System.Windows.Forms.CheckBox
    Friend WithEvents cb_option_speed As System.Windows.Forms.CheckBox
    Friend WithEvents cb_analog_setpoint As System.Windows.Forms.CheckBox
    Friend WithEvents cbt_Reset_Encoder As System.Windows.Forms.Button
    Friend WithEvents cb_trust_controlled As System.Windows.Forms.CheckBox
    Friend WithEvents cbt_Werkseinstellung_programmieren As System.Windows.Forms.Button
    Friend WithEvents cb_8_prog_positions As System.Windows.Forms.CheckBox
    Friend WithEvents cb_2_prog_positions As System.Windows.Forms.CheckBox
    Friend WithEvents lb_Error As System.Windows.Forms.Label
    Friend WithEvents lb_In_Positon As System.Windows.Forms.Label
    Friend WithEvents cbt_WelletraSett_Cancel As System.Windows.Forms.Button
    Friend WithEvents cbt_WelletraSett_Send As System.Windows.Forms.Button
    Friend WithEvents lbl_CylinderSettings As System.Windows.Forms.Label
    Friend WithEvents cbo_ParA_Motor_Parameteridentifikation As System.Windows.Forms.ComboBox
    Friend WithEvents cbo_ParA_M_Motorschaltung As System.Windows.Forms.ComboBox
    Friend WithEvents nud_ParA_SpeicherMode As System.Windows.Forms.NumericUpDown
    Friend WithEvents nud_ParA_M_Stator_Widerstand As System.Windows.Forms.NumericUpDown
    Friend WithEvents nud_ParA_M_cos_phi As System.Windows.Forms.NumericUpDown
    Friend WithEvents nud_ParA_M_Nennleistung As System.Windows.Forms.NumericUpDown
    Friend WithEvents nud_ParA_M_Nennspannung As System.Windows.Forms.NumericUpDown
    Friend WithEvents nud_ParA_M_Nennstrom As System.Windows.Forms.NumericUpDown
    Friend WithEvents nud_ParA_M_Nenndrehzahl As System.Windows.Forms.NumericUpDown
    Friend WithEvents nud_ParA_M_Nennfrequenz As System.Windows.Forms.NumericUpDown
    Friend WithEvents nud_ParA_Drehmoment As System.Windows.Forms.NumericUpDown
    Friend WithEvents nud_ParA_max_Frequenz As System.Windows.Forms.NumericUpDown
    Friend WithEvents nud_ParA_min_Frequenz As System.Windows.Forms.NumericUpDown
    Friend WithEvents nud_ParA_max_Pos As System.Windows.Forms.NumericUpDown
    Friend WithEvents nud_ParA_min_Pos As System.Windows.Forms.NumericUpDown
    Friend WithEvents lbl_ParA_SpeicherMode As System.Windows.Forms.Label
    Friend WithEvents lbl_ParA_Motor_Parameteridentifikation As System.Windows.Forms.Label
    Friend WithEvents lbl_ParA_M_Nennspannung As System.Windows.Forms.Label
    Friend WithEvents lbl_ParA_M_Stator_Widerstand As System.Windows.Forms.Label
    Friend WithEvents lbl_ParA_M_Motorschaltung As System.Windows.Forms.Label
    Friend WithEvents lbl_ParA_M_cos_phi As System.Windows.Forms.Label
    Friend WithEvents lbl_ParA_M_Nennleistung As System.Windows.Forms.Label
    Friend WithEvents lbl_ParA_M_Nennstrom As System.Windows.Forms.Label
    Friend WithEvents lbl_ParA_M_Nenndrehzahl As System.Windows.Forms.Label
    Friend WithEvents lbl_ParA_M_Nennfrequenz As System.Windows.Forms.Label
    Friend WithEvents lbl_ParA_Drehmoment As System.Windows.Forms.Label
    Friend WithEvents lbl_ParA_max_Frequenz As System.Windows.Forms.Label
    Friend WithEvents lbl_ParA_min_Frequenz As System.Windows.Forms.Label
    Friend WithEvents lbl_ParA_max_Pos As System.Windows.Forms.Label
    Friend WithEvents lbl_ParA_min_Pos As System.Windows.Forms.Label
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents RectangleShape5 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape2 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents tab_Main As System.Windows.Forms.TabControl
    Friend WithEvents txt_IW_PME_HystereseDigitalOutput As System.Windows.Forms.TextBox
    Friend WithEvents nud_PME_HystereseDigitalOutput As System.Windows.Forms.NumericUpDown
    Friend WithEvents lb_Hysterese_digital_output As System.Windows.Forms.Label
    Friend WithEvents lbl_Comment_value_rotation_Force_1 As System.Windows.Forms.Label
    Friend WithEvents lbl_Comment_value_rotation_Force_0 As System.Windows.Forms.Label
    Friend WithEvents txt_IW_PME_Rotation_Aout_Force As System.Windows.Forms.TextBox
    Friend WithEvents nud_PME_Rotation_Aout_Force As System.Windows.Forms.NumericUpDown
    Friend WithEvents lbl_PME_Rotation_Aout_force As System.Windows.Forms.Label
    Friend WithEvents lbl_ParA_G_Ubersetzung_Motor_Geber2 As System.Windows.Forms.Label
    Friend WithEvents lbl_ParA_G_Ubersetzung_Motor_Geber1 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents tb_69 As System.Windows.Forms.TextBox
    Friend WithEvents tb_68 As System.Windows.Forms.TextBox
    Friend WithEvents tb_67 As System.Windows.Forms.TextBox
    Friend WithEvents tb_66 As System.Windows.Forms.TextBox
    Friend WithEvents tb_65 As System.Windows.Forms.TextBox
    Friend WithEvents tb_64 As System.Windows.Forms.TextBox
    Friend WithEvents txt_IW_Digitale_Eingaenge As System.Windows.Forms.TextBox
    Friend WithEvents txt_IW_Digitale_Ausgaenge As System.Windows.Forms.TextBox
    Friend WithEvents lbl_Digital_Outputs As System.Windows.Forms.Label
    Friend WithEvents lbl_Digital_Inputs As System.Windows.Forms.Label
    Friend WithEvents tb_Max_Pos_Offset As System.Windows.Forms.TextBox
    Friend WithEvents tb_Min_Pos_Offset As System.Windows.Forms.TextBox
    Friend WithEvents tb_Min_Pos As System.Windows.Forms.TextBox
    Friend WithEvents TextBox12 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox13 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox14 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox15 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox16 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents txt_Prog_FC_Version As System.Windows.Forms.TextBox
    Friend WithEvents txt_Type_FC_Online As System.Windows.Forms.TextBox
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents tb_Max_Pos As System.Windows.Forms.TextBox
    Friend WithEvents TextBox18 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox19 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox20 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox21 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox31 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox30 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox26 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox27 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox28 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox29 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox22 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox23 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox24 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox25 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox39 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox40 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox41 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox42 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox32 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox33 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox34 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox35 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox36 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox37 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox38 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox61 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox52 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox53 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox54 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox55 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox56 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox57 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox58 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox59 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox60 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox51 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox43 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox44 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox45 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox46 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox47 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox48 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox49 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox50 As System.Windows.Forms.TextBox
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents Label67 As System.Windows.Forms.Label
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents Label65 As System.Windows.Forms.Label
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents Label69 As System.Windows.Forms.Label
    Friend WithEvents Label68 As System.Windows.Forms.Label
    Friend WithEvents Label70 As System.Windows.Forms.Label
    Friend WithEvents CB_Bigger_Range As System.Windows.Forms.CheckBox
    Friend WithEvents Label71 As System.Windows.Forms.Label
    Friend WithEvents RectangleShape1 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents lbl_ComPort As System.Windows.Forms.Label
    Friend WithEvents pg_BusParameter As System.Windows.Forms.TabPage
    Friend WithEvents Label73 As System.Windows.Forms.Label
    Friend WithEvents Label72 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cb_IW_Actual_Bus_Value3 As System.Windows.Forms.ComboBox
    Friend WithEvents cb_IW_Actual_Bus_Value2 As System.Windows.Forms.ComboBox
    Friend WithEvents cb_Actual_Bus_Value3 As System.Windows.Forms.ComboBox
    Friend WithEvents cb_Actual_Bus_Value2 As System.Windows.Forms.ComboBox
    Friend WithEvents cb_IW_Actual_Bus_Value1 As System.Windows.Forms.ComboBox
    Friend WithEvents cb_Actual_Bus_Value1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label76 As System.Windows.Forms.Label
    Friend WithEvents cb_IW_Bus_Setpoint1 As System.Windows.Forms.ComboBox
    Friend WithEvents cb_BusSetPoint_1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label75 As System.Windows.Forms.Label
    Friend WithEvents cb_IW_Bus_Setpoint3 As System.Windows.Forms.ComboBox
    Friend WithEvents cb_BusSetPoint_3 As System.Windows.Forms.ComboBox
    Friend WithEvents Label74 As System.Windows.Forms.Label
    Friend WithEvents cb_IW_Bus_Setpoint2 As System.Windows.Forms.ComboBox
    Friend WithEvents cb_BusSetPoint_2 As System.Windows.Forms.ComboBox
    Friend WithEvents Label77 As System.Windows.Forms.Label
    Friend WithEvents cb_IW_Bus_Adress As System.Windows.Forms.ComboBox
    Friend WithEvents cb_BusAdress As System.Windows.Forms.ComboBox
    Friend WithEvents Label78 As System.Windows.Forms.Label
    Friend WithEvents cb_IW_Bus_BaudRate As System.Windows.Forms.ComboBox
    Friend WithEvents cb_Bus_BaudRate As System.Windows.Forms.ComboBox
    Friend WithEvents Label80 As System.Windows.Forms.Label
    Friend WithEvents cb_IW_Function_Statusword_Bit13 As System.Windows.Forms.ComboBox
    Friend WithEvents cb_Function_Statusword_Bit13 As System.Windows.Forms.ComboBox
    Friend WithEvents Label79 As System.Windows.Forms.Label
    Friend WithEvents cb_IW_Function_Statusword_Bit10 As System.Windows.Forms.ComboBox
    Friend WithEvents cb_Function_Statusword_Bit10 As System.Windows.Forms.ComboBox
    Friend WithEvents Label81 As System.Windows.Forms.Label
    Friend WithEvents txt_IW_ParA_SpeicherMode_BP As System.Windows.Forms.TextBox
    Friend WithEvents nud_ParA_SpeicherMode_BP As System.Windows.Forms.NumericUpDown
    Friend WithEvents tb_Bus_Actual_Fault As System.Windows.Forms.TextBox
    Friend WithEvents Label85 As System.Windows.Forms.Label
    Friend WithEvents Label84 As System.Windows.Forms.Label
    Friend WithEvents Label83 As System.Windows.Forms.Label
    Friend WithEvents Label82 As System.Windows.Forms.Label
    Friend WithEvents tb_Bus_Unit_Status_Digital_Inputs As System.Windows.Forms.TextBox
    Friend WithEvents tb_Bus_Unit_Status As System.Windows.Forms.TextBox
    Friend WithEvents tb_Bus_last_Fault As System.Windows.Forms.TextBox
    Friend WithEvents nud_PME_Parameter_Faktor_BP As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label87 As System.Windows.Forms.Label
    Friend WithEvents txt_IW_Parameter_Wert_BP As System.Windows.Forms.TextBox
    Friend WithEvents nud_PME_Parameter_Subadresse_BP As System.Windows.Forms.NumericUpDown
    Friend WithEvents nud_PME_Parameter_Adresse_BP As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label88 As System.Windows.Forms.Label
    Friend WithEvents Label86 As System.Windows.Forms.Label
    Friend WithEvents cbt_BusPara_Cancel As System.Windows.Forms.Button
    Friend WithEvents cbt_BusPara_Send As System.Windows.Forms.Button
    Friend WithEvents Label89 As System.Windows.Forms.Label
    Friend WithEvents cb_IW_Source_Controlword As System.Windows.Forms.ComboBox
    Friend WithEvents cb_Source_Controlword As System.Windows.Forms.ComboBox
    Friend WithEvents cb_Bus_Controlled As System.Windows.Forms.CheckBox
    Friend WithEvents tb_bus_Setpoint3 As System.Windows.Forms.TextBox
    Friend WithEvents tb_bus_Setpoint2 As System.Windows.Forms.TextBox
    Friend WithEvents tb_bus_Setpoint1 As System.Windows.Forms.TextBox
    Friend WithEvents Label92 As System.Windows.Forms.Label
    Friend WithEvents Label91 As System.Windows.Forms.Label
    Friend WithEvents Label90 As System.Windows.Forms.Label
    Friend WithEvents Label93 As System.Windows.Forms.Label
    Friend WithEvents Label94 As System.Windows.Forms.Label
    Friend WithEvents tb_bus_actual_val3 As System.Windows.Forms.TextBox
    Friend WithEvents tb_bus_actual_val2 As System.Windows.Forms.TextBox
    Friend WithEvents tb_bus_actual_val1 As System.Windows.Forms.TextBox
    Friend WithEvents Label95 As System.Windows.Forms.Label
    Friend WithEvents Label96 As System.Windows.Forms.Label
    Friend WithEvents Label97 As System.Windows.Forms.Label
    Friend WithEvents tb_Bus_CW_B15 As System.Windows.Forms.TextBox
    Friend WithEvents tb_Bus_CW_B14 As System.Windows.Forms.TextBox
    Friend WithEvents tb_Bus_CW_B13 As System.Windows.Forms.TextBox
    Friend WithEvents tb_Bus_CW_B12 As System.Windows.Forms.TextBox
    Friend WithEvents tb_Bus_CW_B11 As System.Windows.Forms.TextBox
    Friend WithEvents tb_Bus_CW_B10 As System.Windows.Forms.TextBox
    Friend WithEvents tb_Bus_CW_B9 As System.Windows.Forms.TextBox
    Friend WithEvents tb_Bus_CW_B8 As System.Windows.Forms.TextBox
    Friend WithEvents tb_Bus_CW_B7 As System.Windows.Forms.TextBox
    Friend WithEvents tb_Bus_CW_B6 As System.Windows.Forms.TextBox
    Friend WithEvents tb_Bus_CW_B5 As System.Windows.Forms.TextBox
    Friend WithEvents tb_Bus_CW_B4 As System.Windows.Forms.TextBox
    Friend WithEvents tb_Bus_CW_B3 As System.Windows.Forms.TextBox
    Friend WithEvents tb_Bus_CW_B2 As System.Windows.Forms.TextBox
    Friend WithEvents tb_Bus_CW_B1 As System.Windows.Forms.TextBox
    Friend WithEvents tb_Bus_CW_B0 As System.Windows.Forms.TextBox
    Friend WithEvents Label110 As System.Windows.Forms.Label
    Friend WithEvents Label111 As System.Windows.Forms.Label
    Friend WithEvents Label112 As System.Windows.Forms.Label
    Friend WithEvents Label113 As System.Windows.Forms.Label
    Friend WithEvents Label106 As System.Windows.Forms.Label
    Friend WithEvents Label107 As System.Windows.Forms.Label
    Friend WithEvents Label108 As System.Windows.Forms.Label
    Friend WithEvents Label109 As System.Windows.Forms.Label
    Friend WithEvents Label102 As System.Windows.Forms.Label
    Friend WithEvents Label103 As System.Windows.Forms.Label
    Friend WithEvents Label104 As System.Windows.Forms.Label
    Friend WithEvents Label105 As System.Windows.Forms.Label
    Friend WithEvents Label101 As System.Windows.Forms.Label
    Friend WithEvents Label100 As System.Windows.Forms.Label
    Friend WithEvents Label99 As System.Windows.Forms.Label
    Friend WithEvents Label98 As System.Windows.Forms.Label
    Friend WithEvents tb_Bus_SW_B15 As System.Windows.Forms.TextBox
    Friend WithEvents tb_Bus_SW_B14 As System.Windows.Forms.TextBox
    Friend WithEvents tb_Bus_SW_B13 As System.Windows.Forms.TextBox
    Friend WithEvents tb_Bus_SW_B12 As System.Windows.Forms.TextBox
    Friend WithEvents tb_Bus_SW_B11 As System.Windows.Forms.TextBox
    Friend WithEvents tb_Bus_SW_B10 As System.Windows.Forms.TextBox
    Friend WithEvents tb_Bus_SW_B9 As System.Windows.Forms.TextBox
    Friend WithEvents tb_Bus_SW_B8 As System.Windows.Forms.TextBox
    Friend WithEvents tb_Bus_SW_B7 As System.Windows.Forms.TextBox
    Friend WithEvents tb_Bus_SW_B6 As System.Windows.Forms.TextBox
    Friend WithEvents tb_Bus_SW_B5 As System.Windows.Forms.TextBox
    Friend WithEvents tb_Bus_SW_B4 As System.Windows.Forms.TextBox
    Friend WithEvents tb_Bus_SW_B3 As System.Windows.Forms.TextBox
    Friend WithEvents tb_Bus_SW_B2 As System.Windows.Forms.TextBox
    Friend WithEvents tb_Bus_SW_B1 As System.Windows.Forms.TextBox
    Friend WithEvents tb_Bus_SW_B0 As System.Windows.Forms.TextBox
    Friend WithEvents Label114 As System.Windows.Forms.Label
    Friend WithEvents Label115 As System.Windows.Forms.Label
    Friend WithEvents Label116 As System.Windows.Forms.Label
    Friend WithEvents Label117 As System.Windows.Forms.Label
    Friend WithEvents Label118 As System.Windows.Forms.Label
    Friend WithEvents Label119 As System.Windows.Forms.Label
    Friend WithEvents Label120 As System.Windows.Forms.Label
    Friend WithEvents Label121 As System.Windows.Forms.Label
    Friend WithEvents Label122 As System.Windows.Forms.Label
    Friend WithEvents Label123 As System.Windows.Forms.Label
    Friend WithEvents Label124 As System.Windows.Forms.Label
    Friend WithEvents Label125 As System.Windows.Forms.Label
    Friend WithEvents Label126 As System.Windows.Forms.Label
    Friend WithEvents Label127 As System.Windows.Forms.Label
    Friend WithEvents Label128 As System.Windows.Forms.Label
    Friend WithEvents Label129 As System.Windows.Forms.Label
    Friend WithEvents tb_bus_Status_Word As System.Windows.Forms.TextBox
    Friend WithEvents tb_bus_Control_Word As System.Windows.Forms.TextBox
    Friend WithEvents cb_Advanced_Bus_Info As System.Windows.Forms.CheckBox
    Friend WithEvents tb_Systembus_Status As System.Windows.Forms.TextBox
    Friend WithEvents tb_IW_Type_FC_P999 As System.Windows.Forms.TextBox
    Friend WithEvents tb_IW_Type_FC_P744 As System.Windows.Forms.TextBox
    Friend WithEvents tb_Type_of_FC As System.Windows.Forms.TextBox
    Friend WithEvents cb_FC_535E As System.Windows.Forms.CheckBox
    Friend WithEvents cb_FC_205E As System.Windows.Forms.CheckBox
    Friend WithEvents lbl_type_of_FC As System.Windows.Forms.Label
    Friend WithEvents lbl_PME_max_Force As System.Windows.Forms.Label
    Friend WithEvents nud_PME_Max_Force As System.Windows.Forms.NumericUpDown
    Friend WithEvents txt_IW_PME_max_Force As System.Windows.Forms.TextBox
    Friend WithEvents txt_IW_PME_m_Stator_Widerstand As System.Windows.Forms.TextBox
    Friend WithEvents lbl_PME_m_Stator_Widerstand As System.Windows.Forms.Label
    Friend WithEvents txt_IW_PME_Motor_Parameteridentifikation As System.Windows.Forms.TextBox
    Friend WithEvents cbo_PME_Motor_Parameteridentifikation As System.Windows.Forms.ComboBox
    Friend WithEvents lbl_PME_Motor_Parameteridentifikation As System.Windows.Forms.Label
    Friend WithEvents lbl_reason_not_to_start As System.Windows.Forms.Label
    Friend WithEvents Label130 As System.Windows.Forms.Label
    Friend WithEvents txt_IW_Warning As System.Windows.Forms.TextBox
    Friend WithEvents txt_IW_Error As System.Windows.Forms.TextBox
    Friend WithEvents lbl_PW_Error As System.Windows.Forms.Label
    Friend WithEvents txt_IW_Reason_not_to_start As System.Windows.Forms.TextBox
    Friend WithEvents PB_Einschaltsperre As System.Windows.Forms.PictureBox
    Friend WithEvents PB_Einschaltbereit As System.Windows.Forms.PictureBox
    Friend WithEvents PB_FU_laeuft As System.Windows.Forms.PictureBox
    Friend WithEvents txt_IW_Bus_Out_5 As System.Windows.Forms.TextBox
    Friend WithEvents Nud_Jog_Position As System.Windows.Forms.NumericUpDown
    Friend WithEvents cb_option_trust_limiting_switch_off As System.Windows.Forms.CheckBox
    Friend WithEvents lb_Function_At_Current_Limit_CAS As System.Windows.Forms.Label
    Friend WithEvents cb_option_trust_limiting_switch_off_CAS As System.Windows.Forms.CheckBox
    Friend WithEvents LB_Function_Digital_Output As System.Windows.Forms.Label
    Friend WithEvents cb_option_Digital_Output_In_Position_CAS As System.Windows.Forms.CheckBox
    Friend WithEvents cb_option_Digital_Output_Error_CAS As System.Windows.Forms.CheckBox
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.tim_RefreshValues = New System.Windows.Forms.Timer(Me.components)
        Me.sp_ComConnection = New System.IO.Ports.SerialPort(Me.components)
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.tab_Main = New System.Windows.Forms.TabControl()
        Me.pg_Connection = New System.Windows.Forms.TabPage()
        Me.pg_CustomerSettings = New System.Windows.Forms.TabPage()
        Me.pg_CustomerAdvancedSettings = New System.Windows.Forms.TabPage()
        Me.pg_BusParameter = New System.Windows.Forms.TabPage()
        Me.pg_Errors = New System.Windows.Forms.TabPage()
        Me.pg_Help = New System.Windows.Forms.TabPage()
        Me.pg_CylinderSettings = New System.Windows.Forms.TabPage()
        Me.txt_IW_Digitale_Eingaenge = New System.Windows.Forms.TextBox()
        Me.txt_IW_Digitale_Ausgaenge = New System.Windows.Forms.TextBox()
        Me.lbl_Digital_Outputs = New System.Windows.Forms.Label()
        Me.lbl_Digital_Inputs = New System.Windows.Forms.Label()
        Me.tb_Max_Pos_Offset = New System.Windows.Forms.TextBox()
        Me.tb_Min_Pos_Offset = New System.Windows.Forms.TextBox()
        Me.tb_Min_Pos = New System.Windows.Forms.TextBox()
        Me.txt_Prog_FC_Version = New System.Windows.Forms.TextBox()
        Me.txt_Type_FC_Online = New System.Windows.Forms.TextBox()
        Me.tb_Max_Pos = New System.Windows.Forms.TextBox()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.CB_Bigger_Range = New System.Windows.Forms.CheckBox()
        Me.lbl_ComPort = New System.Windows.Forms.Label()
        Me.tb_Drehung_51_60P_Hub = New System.Windows.Forms.TextBox()
        Me.tb_Drehung_41_50P_Hub = New System.Windows.Forms.TextBox()
        Me.tb_Drehung_31_40P_Hub = New System.Windows.Forms.TextBox()
        Me.tb_Drehung_21_30P_Hub = New System.Windows.Forms.TextBox()
        Me.tb_Drehung_11_20P_Hub = New System.Windows.Forms.TextBox()
        Me.tb_Drehung_1_10P_Hub = New System.Windows.Forms.TextBox()
        Me.txt_Voltage_Ext_Aout2 = New System.Windows.Forms.TextBox()
        Me.txt_Voltage_Ext_Aout1 = New System.Windows.Forms.TextBox()
        Me.txt_Voltage_Ext_AIN2 = New System.Windows.Forms.TextBox()
        Me.txt_Voltage_Ext_AIN1 = New System.Windows.Forms.TextBox()
        Me.txt_Voltage_Pot2 = New System.Windows.Forms.TextBox()
        Me.txt_Voltage_Pot1 = New System.Windows.Forms.TextBox()
        Me.txt_IW_Digitale_Eingaenge_DIN4 = New System.Windows.Forms.TextBox()
        Me.txt_IW_Digitale_Eingaenge_DIN1 = New System.Windows.Forms.TextBox()
        Me.txt_IW_Digitale_Eingaenge_DIN2 = New System.Windows.Forms.TextBox()
        Me.txt_IW_Digitale_Eingaenge_DIN3 = New System.Windows.Forms.TextBox()
        Me.txt_IW_Digitale_Eingaenge_DIN5 = New System.Windows.Forms.TextBox()
        Me.txt_IW_Digitale_Eingaenge_DIN6 = New System.Windows.Forms.TextBox()
        Me.txt_IW_Digitale_Eingaenge_DIN7 = New System.Windows.Forms.TextBox()
        Me.txt_IW_Digitale_Eingaenge_DIN8 = New System.Windows.Forms.TextBox()
        Me.txt_IW_Digitale_Ausgaenge_DOUT8 = New System.Windows.Forms.TextBox()
        Me.txt_IW_Digitale_Ausgaenge_DOUT7 = New System.Windows.Forms.TextBox()
        Me.txt_IW_Digitale_Ausgaenge_DOUT6 = New System.Windows.Forms.TextBox()
        Me.txt_IW_Digitale_Ausgaenge_DOUT5 = New System.Windows.Forms.TextBox()
        Me.txt_IW_Digitale_Ausgaenge_DOUT4 = New System.Windows.Forms.TextBox()
        Me.txt_IW_Digitale_Ausgaenge_DOUT3 = New System.Windows.Forms.TextBox()
        Me.txt_IW_Digitale_Ausgaenge_DOUT2 = New System.Windows.Forms.TextBox()
        Me.txt_IW_Digitale_Ausgaenge_DOUT1 = New System.Windows.Forms.TextBox()
        Me.txt_Status_reason_switch_off = New System.Windows.Forms.TextBox()
        Me.txt_Status_actuell_warning = New System.Windows.Forms.TextBox()
        Me.txt_Status_actuell_error = New System.Windows.Forms.TextBox()
        Me.txt_Stat_customer_error = New System.Windows.Forms.TextBox()
        Me.txt_Stat_Time_out = New System.Windows.Forms.TextBox()
        Me.txt_Stat_system_fault = New System.Windows.Forms.TextBox()
        Me.txt_Stat_loose_Parameter = New System.Windows.Forms.TextBox()
        Me.txt_Stat_Overtemp = New System.Windows.Forms.TextBox()
        Me.txt_Stat_Netzfehler = New System.Windows.Forms.TextBox()
        Me.txt_Stat_Overvoltage = New System.Windows.Forms.TextBox()
        Me.txt_Stat_Overcurrent = New System.Windows.Forms.TextBox()
        Me.txt_Type_Power_FC = New System.Windows.Forms.TextBox()
        Me.txt_Type_Version_FC = New System.Windows.Forms.TextBox()
        Me.txt_Status_DIP_switches = New System.Windows.Forms.TextBox()
        Me.txt_Can_Open_status = New System.Windows.Forms.TextBox()
        Me.txt_Voltage_range_FC = New System.Windows.Forms.TextBox()
        Me.txt_Temp_Inside_FC = New System.Windows.Forms.TextBox()
        Me.txt_Temp_coolingplate_FC = New System.Windows.Forms.TextBox()
        Me.txt_Motor_Auslastung = New System.Windows.Forms.TextBox()
        Me.txt_Proz_Breakresistor = New System.Windows.Forms.TextBox()
        Me.txt_Middle_Voltage = New System.Windows.Forms.TextBox()
        Me.txt_Current_Phase_W = New System.Windows.Forms.TextBox()
        Me.txt_Current_Phase_V = New System.Windows.Forms.TextBox()
        Me.txt_Current_Phase_U = New System.Windows.Forms.TextBox()
        Me.txt_Output_Voltage = New System.Windows.Forms.TextBox()
        Me.txt_Input_Voltage = New System.Windows.Forms.TextBox()
        Me.txt_Unit_in_action = New System.Windows.Forms.TextBox()
        Me.txt_Unit_under_Power = New System.Windows.Forms.TextBox()
        Me.txt_Software_Version3 = New System.Windows.Forms.TextBox()
        Me.txt_Software_Version1 = New System.Windows.Forms.TextBox()
        Me.txt_Software_Version2 = New System.Windows.Forms.TextBox()
        Me.lbl_DIN1 = New System.Windows.Forms.Label()
        Me.lbl_DIN2 = New System.Windows.Forms.Label()
        Me.lbl_DIN3 = New System.Windows.Forms.Label()
        Me.lbl_DIN4 = New System.Windows.Forms.Label()
        Me.lbl_DIN5 = New System.Windows.Forms.Label()
        Me.lbl_DIN6 = New System.Windows.Forms.Label()
        Me.lbl_DIN7 = New System.Windows.Forms.Label()
        Me.lbl_DIN8 = New System.Windows.Forms.Label()
        Me.lbl_Help = New System.Windows.Forms.Label()
        Me.txt_P_Set_LF_5 = New System.Windows.Forms.TextBox()
        Me.txt_P_Set_LF_4 = New System.Windows.Forms.TextBox()
        Me.txt_P_Set_LF_3 = New System.Windows.Forms.TextBox()
        Me.txt_P_Set_LF_2 = New System.Windows.Forms.TextBox()
        Me.txt_P_Set_LF_1 = New System.Windows.Forms.TextBox()
        Me.txt_Voltage_IC_LF_5 = New System.Windows.Forms.TextBox()
        Me.txt_Voltage_IC_LF_4 = New System.Windows.Forms.TextBox()
        Me.txt_Voltage_IC_LF_3 = New System.Windows.Forms.TextBox()
        Me.txt_Voltage_IC_LF_2 = New System.Windows.Forms.TextBox()
        Me.txt_Voltage_IC_LF_1 = New System.Windows.Forms.TextBox()
        Me.txt_freq_LF_5 = New System.Windows.Forms.TextBox()
        Me.txt_freq_LF_4 = New System.Windows.Forms.TextBox()
        Me.txt_freq_LF_3 = New System.Windows.Forms.TextBox()
        Me.txt_freq_LF_2 = New System.Windows.Forms.TextBox()
        Me.txt_freq_LF_1 = New System.Windows.Forms.TextBox()
        Me.txt_Current_LF_5 = New System.Windows.Forms.TextBox()
        Me.txt_Current_LF_4 = New System.Windows.Forms.TextBox()
        Me.txt_Current_LF_3 = New System.Windows.Forms.TextBox()
        Me.txt_Current_LF_2 = New System.Windows.Forms.TextBox()
        Me.txt_Current_LF_1 = New System.Windows.Forms.TextBox()
        Me.txt_Voltage_LF_5 = New System.Windows.Forms.TextBox()
        Me.txt_Voltage_LF_4 = New System.Windows.Forms.TextBox()
        Me.txt_Voltage_LF_3 = New System.Windows.Forms.TextBox()
        Me.txt_Voltage_LF_2 = New System.Windows.Forms.TextBox()
        Me.txt_Voltage_LF_1 = New System.Windows.Forms.TextBox()
        Me.txt_IW_Stoerung_Letzte_5 = New System.Windows.Forms.TextBox()
        Me.txt_IW_Stoerung_Letzte_4 = New System.Windows.Forms.TextBox()
        Me.txt_IW_Stoerung_Letzte_3 = New System.Windows.Forms.TextBox()
        Me.txt_IW_Stoerung_Letzte_2 = New System.Windows.Forms.TextBox()
        Me.txt_IW_Stoerung_Letzte_1 = New System.Windows.Forms.TextBox()
        Me.txt_IW_Stoerung_Grund_Einschaltsperre = New System.Windows.Forms.TextBox()
        Me.txt_IW_Warnung_aktuell = New System.Windows.Forms.TextBox()
        Me.txt_IW_Stoerung_aktuell = New System.Windows.Forms.TextBox()
        Me.lbl_Stoerung_Letzte_5 = New System.Windows.Forms.Label()
        Me.lbl_Errors = New System.Windows.Forms.Label()
        Me.lbl_Stoerung_Letzte_4 = New System.Windows.Forms.Label()
        Me.lbl_Stoerung_Letzte_3 = New System.Windows.Forms.Label()
        Me.lbl_Stoerung_Letzte_2 = New System.Windows.Forms.Label()
        Me.lbl_Stoerung_Letzte_1 = New System.Windows.Forms.Label()
        Me.lbl_Stoerung_Grund_Einschaltsperre = New System.Windows.Forms.Label()
        Me.lbl_Warnung_aktuell = New System.Windows.Forms.Label()
        Me.lbl_Stoerung_aktuell = New System.Windows.Forms.Label()
        Me.lbl_Comment_value_rotation_1 = New System.Windows.Forms.Label()
        Me.lbl_Comment_value_rotation_0 = New System.Windows.Forms.Label()
        Me.lbl_Comment_value_Range_Aout_1 = New System.Windows.Forms.Label()
        Me.lbl_Comment_value_Range_Aout_0 = New System.Windows.Forms.Label()
        Me.cbt_CustAdvSett_Send_Special_Parameter_W = New System.Windows.Forms.Button()
        Me.cbt_CustAdvSett_Send_Special_Parameter_DW = New System.Windows.Forms.Button()
        Me.nud_PME_Parameter_Wert = New System.Windows.Forms.NumericUpDown()
        Me.nud_PME_Parameter_Faktor = New System.Windows.Forms.NumericUpDown()
        Me.lbl_Parameter_Wert = New System.Windows.Forms.Label()
        Me.txt_IW_Parameter_Wert = New System.Windows.Forms.TextBox()
        Me.txt_IW_PME_Bremsenlueftzeit = New System.Windows.Forms.TextBox()
        Me.txt_IW_PME_Bremseneinfallzeit = New System.Windows.Forms.TextBox()
        Me.txt_IW_PME_PositionWindow = New System.Windows.Forms.TextBox()
        Me.txt_IW_PME_Pfaktor = New System.Windows.Forms.TextBox()
        Me.txt_IW_PME_Rotation_Aout = New System.Windows.Forms.TextBox()
        Me.txt_IW_PME_Range_Aout = New System.Windows.Forms.TextBox()
        Me.nud_PME_Parameter_Subadresse = New System.Windows.Forms.NumericUpDown()
        Me.nud_PME_Parameter_Adresse = New System.Windows.Forms.NumericUpDown()
        Me.lbl_Parameter_Adresse = New System.Windows.Forms.Label()
        Me.nud_PME_Bremsenlueftzeit = New System.Windows.Forms.NumericUpDown()
        Me.nud_PME_Bremseneinfallzeit = New System.Windows.Forms.NumericUpDown()
        Me.lbl_PME_Bremsenlueftzeit = New System.Windows.Forms.Label()
        Me.lbl_PME_Bremseneinfallzeit = New System.Windows.Forms.Label()
        Me.nud_PME_PositionWindow = New System.Windows.Forms.NumericUpDown()
        Me.nud_PME_Pfaktor = New System.Windows.Forms.NumericUpDown()
        Me.lbl_PME_PositionWindow = New System.Windows.Forms.Label()
        Me.lbl_PME_Pfaktor = New System.Windows.Forms.Label()
        Me.cbt_CustAdvSett_Cancel = New System.Windows.Forms.Button()
        Me.cbt_CustAdvSett_Send = New System.Windows.Forms.Button()
        Me.nud_PME_Rotation_Aout = New System.Windows.Forms.NumericUpDown()
        Me.nud_PME_Range_Aout = New System.Windows.Forms.NumericUpDown()
        Me.lbl_CustomerAdvancedSettings = New System.Windows.Forms.Label()
        Me.lbl_PME_Rotation_Aout = New System.Windows.Forms.Label()
        Me.lbl_PME_Range_Aout = New System.Windows.Forms.Label()
        Me.lbl_pol_number = New System.Windows.Forms.Label()
        Me.cbo_ParA_Motor_Polzahl = New System.Windows.Forms.ComboBox()
        Me.txt_IW_PME_max_Speed = New System.Windows.Forms.TextBox()
        Me.txt_IW_PME_Pos2 = New System.Windows.Forms.TextBox()
        Me.txt_IW_PME_Pos1 = New System.Windows.Forms.TextBox()
        Me.txt_IW_PME_Pos8 = New System.Windows.Forms.TextBox()
        Me.txt_CS_IW_ParA_max_Pos = New System.Windows.Forms.TextBox()
        Me.txt_CS_IW_ParA_min_Pos = New System.Windows.Forms.TextBox()
        Me.txt_IW_PME_Pos7 = New System.Windows.Forms.TextBox()
        Me.txt_IW_PME_Pos6 = New System.Windows.Forms.TextBox()
        Me.txt_IW_PME_Pos4 = New System.Windows.Forms.TextBox()
        Me.txt_IW_PME_Rueckmeldung_Vor_PosAusgefahren = New System.Windows.Forms.TextBox()
        Me.txt_IW_PME_Rueckmeldung_Vor_PosEingefahren = New System.Windows.Forms.TextBox()
        Me.txt_IW_PME_Poti_Einstellung2 = New System.Windows.Forms.TextBox()
        Me.txt_IW_PME_Verzoegerung = New System.Windows.Forms.TextBox()
        Me.txt_IW_PME_Beschleunigung = New System.Windows.Forms.TextBox()
        Me.txt_IW_PME_Poti_Einstellung = New System.Windows.Forms.TextBox()
        Me.txt_IW_PME_max_Frequenz = New System.Windows.Forms.TextBox()
        Me.txt_IW_PME_Rueckmeldung_Ausgefahren = New System.Windows.Forms.TextBox()
        Me.txt_IW_PME_Rueckmeldung_Eingefahren = New System.Windows.Forms.TextBox()
        Me.txt_IW_PME_Pos_Ausgefahren = New System.Windows.Forms.TextBox()
        Me.txt_IW_PME_Pos_Eingefahren = New System.Windows.Forms.TextBox()
        Me.lbl_PME_max_Geschwindigkeit = New System.Windows.Forms.Label()
        Me.nud_PME_Pos2 = New System.Windows.Forms.NumericUpDown()
        Me.lbl_PME_Pos2 = New System.Windows.Forms.Label()
        Me.nud_PME_Pos1 = New System.Windows.Forms.NumericUpDown()
        Me.lbl_PME_Pos1 = New System.Windows.Forms.Label()
        Me.nud_PME_Pos8 = New System.Windows.Forms.NumericUpDown()
        Me.lbl_PME_Pos8 = New System.Windows.Forms.Label()
        Me.lb_Version_Name = New System.Windows.Forms.Label()
        Me.lbl_CS_comment_min_Pos = New System.Windows.Forms.Label()
        Me.lbl_CS_comment_max_Pos = New System.Windows.Forms.Label()
        Me.lbl_CS_ParA_max_Pos = New System.Windows.Forms.Label()
        Me.lbl_CS_ParA_min_Pos = New System.Windows.Forms.Label()
        Me.nud_PME_Pos7 = New System.Windows.Forms.NumericUpDown()
        Me.lbl_PME_Pos7 = New System.Windows.Forms.Label()
        Me.nud_PME_Pos6 = New System.Windows.Forms.NumericUpDown()
        Me.lbl_PME_Pos6 = New System.Windows.Forms.Label()
        Me.nud_PME_Pos4 = New System.Windows.Forms.NumericUpDown()
        Me.lbl_PME_Pos4 = New System.Windows.Forms.Label()
        Me.nud_PME_Rueckmeldung_VorPosAusgefahren = New System.Windows.Forms.NumericUpDown()
        Me.nud_PME_Rueckmeldung_VorPosEingefahren = New System.Windows.Forms.NumericUpDown()
        Me.lbl_PME_Poti_Einstellung2 = New System.Windows.Forms.Label()
        Me.cbt_CustSett_Cancel = New System.Windows.Forms.Button()
        Me.cbt_CustSett_Send = New System.Windows.Forms.Button()
        Me.nud_PME_Verzoegerung = New System.Windows.Forms.NumericUpDown()
        Me.nud_PME_Beschleunigung = New System.Windows.Forms.NumericUpDown()
        Me.nud_PME_Max_Frequenz = New System.Windows.Forms.NumericUpDown()
        Me.nud_PME_Rueckmeldung_Ausgefahren = New System.Windows.Forms.NumericUpDown()
        Me.nud_PME_Rueckmeldung_Eingefahren = New System.Windows.Forms.NumericUpDown()
        Me.nud_PME_Pos_Ausgefahren = New System.Windows.Forms.NumericUpDown()
        Me.nud_PME_Pos_Eingefahren = New System.Windows.Forms.NumericUpDown()
        Me.lbl_CustomerSettings = New System.Windows.Forms.Label()
        Me.lbl_PME_Poti_Einstellung = New System.Windows.Forms.Label()
        Me.lbl_PME_Verzoegerung = New System.Windows.Forms.Label()
        Me.lbl_PME_Beschleunigung = New System.Windows.Forms.Label()
        Me.lbl_PME_max_frequenz = New System.Windows.Forms.Label()
        Me.lbl_PME_Rueckmeldung_Ausgefahren = New System.Windows.Forms.Label()
        Me.lbl_PME_Rueckmeldung_Eingefahren = New System.Windows.Forms.Label()
        Me.lbl_PME_Pos_Ausgefahren = New System.Windows.Forms.Label()
        Me.lbl_PME_Pos_Eingefahren = New System.Windows.Forms.Label()
        Me.lbl_dataset = New System.Windows.Forms.Label()
        Me.lb_password = New System.Windows.Forms.Label()
        Me.tb_password = New System.Windows.Forms.TextBox()
        Me.lb_company_Name = New System.Windows.Forms.Label()
        Me.ComboBox_BaudRate = New System.Windows.Forms.ComboBox()
        Me.ComboBox_Com_Port = New System.Windows.Forms.ComboBox()
        Me.lbl_ComConnection = New System.Windows.Forms.Label()
        Me.lbl_BaudRate = New System.Windows.Forms.Label()
        Me.cbt_Serial_Disconnect = New System.Windows.Forms.Button()
        Me.cbt_Serial_Connect = New System.Windows.Forms.Button()
        Me.lbl_special_password = New System.Windows.Forms.Label()
        Me.tb_s_p = New System.Windows.Forms.TextBox()
        Me.txt_IW_ParA_Bremsenwiderstand_Chopper = New System.Windows.Forms.TextBox()
        Me.txt_IW_ParA_Bremsenwiderstand_Leistung = New System.Windows.Forms.TextBox()
        Me.txt_IW_ParA_Bremsenwiderstand_Wert = New System.Windows.Forms.TextBox()
        Me.txt_IW_ParA_Geber_Motor_Untersetzung = New System.Windows.Forms.TextBox()
        Me.txt_IW_ParA_Geber_Motor_Uebersetzung = New System.Windows.Forms.TextBox()
        Me.txt_IW_ParA_max_Pos_Offset = New System.Windows.Forms.TextBox()
        Me.txt_IW_ParA_min_Pos_Offset = New System.Windows.Forms.TextBox()
        Me.txt_IW_ParA_Rotation_A_B = New System.Windows.Forms.TextBox()
        Me.txt_IW_ParA_G_Untersetzung = New System.Windows.Forms.TextBox()
        Me.txt_IW_ParA_G_Uebersetzung = New System.Windows.Forms.TextBox()
        Me.txt_IW_ParA_SpeicherMode = New System.Windows.Forms.TextBox()
        Me.txt_IW_ParA_Motor_Parameteridentifikation = New System.Windows.Forms.TextBox()
        Me.txt_IW_ParA_M_Stator_Widerstand = New System.Windows.Forms.TextBox()
        Me.txt_IW_ParA_M_Motorschaltung = New System.Windows.Forms.TextBox()
        Me.txt_IW_ParA_M_cos_phi = New System.Windows.Forms.TextBox()
        Me.txt_IW_ParA_M_Nennleistung = New System.Windows.Forms.TextBox()
        Me.txt_IW_ParA_M_Nennspannung = New System.Windows.Forms.TextBox()
        Me.txt_IW_ParA_M_Nennstrom = New System.Windows.Forms.TextBox()
        Me.txt_IW_ParA_M_Nenndrehzahl = New System.Windows.Forms.TextBox()
        Me.txt_IW_ParA_M_Nennfrequenz = New System.Windows.Forms.TextBox()
        Me.txt_IW_ParA_Drehmoment = New System.Windows.Forms.TextBox()
        Me.txt_IW_ParA_max_Frequenz = New System.Windows.Forms.TextBox()
        Me.txt_IW_ParA_min_Frequenz = New System.Windows.Forms.TextBox()
        Me.txt_IW_ParA_max_Pos = New System.Windows.Forms.TextBox()
        Me.txt_IW_ParA_min_Pos = New System.Windows.Forms.TextBox()
        Me.nud_ParA_Bremsenwiderstand_Chopper = New System.Windows.Forms.NumericUpDown()
        Me.lbl_ParA_Bremsen_Widerstand_Chopper = New System.Windows.Forms.Label()
        Me.nud_ParA_Bremsenwiderstand_Leistung = New System.Windows.Forms.NumericUpDown()
        Me.lbl_ParA_Bremsen_Widerstand_Leistung = New System.Windows.Forms.Label()
        Me.nud_ParA_Bremsenwiderstand_Wert = New System.Windows.Forms.NumericUpDown()
        Me.lbl_ParA_Bremsen_Widerstand_Wert = New System.Windows.Forms.Label()
        Me.nud_ParA_Geber_Motor_Untersetzung = New System.Windows.Forms.NumericUpDown()
        Me.nud_ParA_Geber_Motor_Uebersetzung = New System.Windows.Forms.NumericUpDown()
        Me.nud_off_abs_max_pos = New System.Windows.Forms.NumericUpDown()
        Me.lbl_ParA_max_Pos_Offeset = New System.Windows.Forms.Label()
        Me.nud_off_abs_min_pos = New System.Windows.Forms.NumericUpDown()
        Me.lbl_ParA_min_Pos_offset = New System.Windows.Forms.Label()
        Me.cbo_ParA_Rotation_A_B = New System.Windows.Forms.ComboBox()
        Me.lbl_ParA_Rotation_A_B = New System.Windows.Forms.Label()
        Me.nud_ParA_G_Untersetzung = New System.Windows.Forms.NumericUpDown()
        Me.nud_ParA_G_Uebersetzung = New System.Windows.Forms.NumericUpDown()
        Me.lbl_ParA_G_Untersetzung = New System.Windows.Forms.Label()
        Me.lbl_ParA_G_Uebersetzung = New System.Windows.Forms.Label()
        Me.gb_AdditionalFunctions = New System.Windows.Forms.GroupBox()
        Me.cb_option_Digital_Output_In_Position = New System.Windows.Forms.CheckBox()
        Me.cb_option_Digital_Output_Error = New System.Windows.Forms.CheckBox()
        Me.cb_option_analog_output = New System.Windows.Forms.CheckBox()
        Me.cb_encoder_on_motor_shaft = New System.Windows.Forms.CheckBox()
        Me.cb_option_slow_motion = New System.Windows.Forms.CheckBox()
        Me.cb_option_2_DO = New System.Windows.Forms.CheckBox()
        Me.cb_option_trust = New System.Windows.Forms.CheckBox()
        Me.cb_option_acceleration = New System.Windows.Forms.CheckBox()
        Me.cb_option_speed = New System.Windows.Forms.CheckBox()
        Me.cb_analog_setpoint = New System.Windows.Forms.CheckBox()
        Me.cbt_Reset_Encoder = New System.Windows.Forms.Button()
        Me.cb_trust_controlled = New System.Windows.Forms.CheckBox()
        Me.cbt_Werkseinstellung_programmieren = New System.Windows.Forms.Button()
        Me.cb_8_prog_positions = New System.Windows.Forms.CheckBox()
        Me.cb_2_prog_positions = New System.Windows.Forms.CheckBox()
        Me.lb_Error = New System.Windows.Forms.Label()
        Me.lb_In_Positon = New System.Windows.Forms.Label()
        Me.cbt_WelletraSett_Cancel = New System.Windows.Forms.Button()
        Me.cbt_WelletraSett_Send = New System.Windows.Forms.Button()
        Me.lbl_CylinderSettings = New System.Windows.Forms.Label()
        Me.cbo_ParA_Motor_Parameteridentifikation = New System.Windows.Forms.ComboBox()
        Me.cbo_ParA_M_Motorschaltung = New System.Windows.Forms.ComboBox()
        Me.nud_ParA_SpeicherMode = New System.Windows.Forms.NumericUpDown()
        Me.nud_ParA_M_Stator_Widerstand = New System.Windows.Forms.NumericUpDown()
        Me.nud_ParA_M_cos_phi = New System.Windows.Forms.NumericUpDown()
        Me.nud_ParA_M_Nennleistung = New System.Windows.Forms.NumericUpDown()
        Me.nud_ParA_M_Nennspannung = New System.Windows.Forms.NumericUpDown()
        Me.nud_ParA_M_Nennstrom = New System.Windows.Forms.NumericUpDown()
        Me.nud_ParA_M_Nenndrehzahl = New System.Windows.Forms.NumericUpDown()
        Me.nud_ParA_M_Nennfrequenz = New System.Windows.Forms.NumericUpDown()
        Me.nud_ParA_Drehmoment = New System.Windows.Forms.NumericUpDown()
        Me.nud_ParA_max_Frequenz = New System.Windows.Forms.NumericUpDown()
        Me.nud_ParA_min_Frequenz = New System.Windows.Forms.NumericUpDown()
        Me.nud_ParA_max_Pos = New System.Windows.Forms.NumericUpDown()
        Me.nud_ParA_min_Pos = New System.Windows.Forms.NumericUpDown()
        Me.lbl_ParA_SpeicherMode = New System.Windows.Forms.Label()
        Me.lbl_ParA_Motor_Parameteridentifikation = New System.Windows.Forms.Label()
        Me.lbl_ParA_M_Nennspannung = New System.Windows.Forms.Label()
        Me.lbl_ParA_M_Stator_Widerstand = New System.Windows.Forms.Label()
        Me.lbl_ParA_M_Motorschaltung = New System.Windows.Forms.Label()
        Me.lbl_ParA_M_cos_phi = New System.Windows.Forms.Label()
        Me.lbl_ParA_M_Nennleistung = New System.Windows.Forms.Label()
        Me.lbl_ParA_M_Nennstrom = New System.Windows.Forms.Label()
        Me.lbl_ParA_M_Nenndrehzahl = New System.Windows.Forms.Label()
        Me.lbl_ParA_M_Nennfrequenz = New System.Windows.Forms.Label()
        Me.lbl_ParA_Drehmoment = New System.Windows.Forms.Label()
        Me.lbl_ParA_max_Frequenz = New System.Windows.Forms.Label()
        Me.lbl_ParA_min_Frequenz = New System.Windows.Forms.Label()
        Me.lbl_ParA_max_Pos = New System.Windows.Forms.Label()
        Me.lbl_ParA_min_Pos = New System.Windows.Forms.Label()
        Me.txt_IW_PME_HystereseDigitalOutput = New System.Windows.Forms.TextBox()
        Me.nud_PME_HystereseDigitalOutput = New System.Windows.Forms.NumericUpDown()
        Me.lb_Hysterese_digital_output = New System.Windows.Forms.Label()
        Me.lbl_Comment_value_rotation_Force_1 = New System.Windows.Forms.Label()
        Me.lbl_Comment_value_rotation_Force_0 = New System.Windows.Forms.Label()
        Me.lbl_PME_Rotation_Aout_force = New System.Windows.Forms.Label()
        Me.lbl_ParA_G_Ubersetzung_Motor_Geber2 = New System.Windows.Forms.Label()
        Me.lbl_ParA_G_Ubersetzung_Motor_Geber1 = New System.Windows.Forms.Label()
        Me.cb_IW_Actual_Bus_Value3 = New System.Windows.Forms.ComboBox()
        Me.cb_IW_Actual_Bus_Value2 = New System.Windows.Forms.ComboBox()
        Me.cb_Actual_Bus_Value3 = New System.Windows.Forms.ComboBox()
        Me.cb_Actual_Bus_Value2 = New System.Windows.Forms.ComboBox()
        Me.cb_IW_Actual_Bus_Value1 = New System.Windows.Forms.ComboBox()
        Me.cb_Actual_Bus_Value1 = New System.Windows.Forms.ComboBox()
        Me.cb_IW_Bus_Setpoint1 = New System.Windows.Forms.ComboBox()
        Me.cb_BusSetPoint_1 = New System.Windows.Forms.ComboBox()
        Me.cb_IW_Bus_Setpoint3 = New System.Windows.Forms.ComboBox()
        Me.cb_BusSetPoint_3 = New System.Windows.Forms.ComboBox()
        Me.cb_IW_Bus_Setpoint2 = New System.Windows.Forms.ComboBox()
        Me.cb_BusSetPoint_2 = New System.Windows.Forms.ComboBox()
        Me.Label77 = New System.Windows.Forms.Label()
        Me.cb_IW_Bus_Adress = New System.Windows.Forms.ComboBox()
        Me.cb_BusAdress = New System.Windows.Forms.ComboBox()
        Me.Label78 = New System.Windows.Forms.Label()
        Me.cb_IW_Bus_BaudRate = New System.Windows.Forms.ComboBox()
        Me.cb_Bus_BaudRate = New System.Windows.Forms.ComboBox()
        Me.cb_IW_Function_Statusword_Bit13 = New System.Windows.Forms.ComboBox()
        Me.cb_Function_Statusword_Bit13 = New System.Windows.Forms.ComboBox()
        Me.cb_IW_Function_Statusword_Bit10 = New System.Windows.Forms.ComboBox()
        Me.cb_Function_Statusword_Bit10 = New System.Windows.Forms.ComboBox()
        Me.txt_IW_ParA_SpeicherMode_BP = New System.Windows.Forms.TextBox()
        Me.nud_ParA_SpeicherMode_BP = New System.Windows.Forms.NumericUpDown()
        Me.tb_Bus_Actual_Fault = New System.Windows.Forms.TextBox()
        Me.Label85 = New System.Windows.Forms.Label()
        Me.Label84 = New System.Windows.Forms.Label()
        Me.Label83 = New System.Windows.Forms.Label()
        Me.Label82 = New System.Windows.Forms.Label()
        Me.tb_Bus_Unit_Status_Digital_Inputs = New System.Windows.Forms.TextBox()
        Me.tb_Bus_Unit_Status = New System.Windows.Forms.TextBox()
        Me.tb_Bus_last_Fault = New System.Windows.Forms.TextBox()
        Me.nud_PME_Parameter_Faktor_BP = New System.Windows.Forms.NumericUpDown()
        Me.Label87 = New System.Windows.Forms.Label()
        Me.txt_IW_Parameter_Wert_BP = New System.Windows.Forms.TextBox()
        Me.nud_PME_Parameter_Subadresse_BP = New System.Windows.Forms.NumericUpDown()
        Me.nud_PME_Parameter_Adresse_BP = New System.Windows.Forms.NumericUpDown()
        Me.Label88 = New System.Windows.Forms.Label()
        Me.cbt_BusPara_Cancel = New System.Windows.Forms.Button()
        Me.cbt_BusPara_Send = New System.Windows.Forms.Button()
        Me.cb_IW_Source_Controlword = New System.Windows.Forms.ComboBox()
        Me.cb_Source_Controlword = New System.Windows.Forms.ComboBox()
        Me.cb_Bus_Controlled = New System.Windows.Forms.CheckBox()
        Me.tb_bus_Setpoint3 = New System.Windows.Forms.TextBox()
        Me.tb_bus_Setpoint2 = New System.Windows.Forms.TextBox()
        Me.tb_bus_Setpoint1 = New System.Windows.Forms.TextBox()
        Me.Label92 = New System.Windows.Forms.Label()
        Me.Label91 = New System.Windows.Forms.Label()
        Me.Label90 = New System.Windows.Forms.Label()
        Me.Label93 = New System.Windows.Forms.Label()
        Me.Label94 = New System.Windows.Forms.Label()
        Me.tb_bus_actual_val3 = New System.Windows.Forms.TextBox()
        Me.tb_bus_actual_val2 = New System.Windows.Forms.TextBox()
        Me.tb_bus_actual_val1 = New System.Windows.Forms.TextBox()
        Me.Label95 = New System.Windows.Forms.Label()
        Me.Label96 = New System.Windows.Forms.Label()
        Me.Label97 = New System.Windows.Forms.Label()
        Me.tb_Bus_CW_B15 = New System.Windows.Forms.TextBox()
        Me.tb_Bus_CW_B14 = New System.Windows.Forms.TextBox()
        Me.tb_Bus_CW_B13 = New System.Windows.Forms.TextBox()
        Me.tb_Bus_CW_B12 = New System.Windows.Forms.TextBox()
        Me.tb_Bus_CW_B11 = New System.Windows.Forms.TextBox()
        Me.tb_Bus_CW_B10 = New System.Windows.Forms.TextBox()
        Me.tb_Bus_CW_B9 = New System.Windows.Forms.TextBox()
        Me.tb_Bus_CW_B8 = New System.Windows.Forms.TextBox()
        Me.tb_Bus_CW_B7 = New System.Windows.Forms.TextBox()
        Me.tb_Bus_CW_B6 = New System.Windows.Forms.TextBox()
        Me.tb_Bus_CW_B5 = New System.Windows.Forms.TextBox()
        Me.tb_Bus_CW_B4 = New System.Windows.Forms.TextBox()
        Me.tb_Bus_CW_B3 = New System.Windows.Forms.TextBox()
        Me.tb_Bus_CW_B2 = New System.Windows.Forms.TextBox()
        Me.tb_Bus_CW_B1 = New System.Windows.Forms.TextBox()
        Me.tb_Bus_CW_B0 = New System.Windows.Forms.TextBox()
        Me.Label110 = New System.Windows.Forms.Label()
        Me.Label111 = New System.Windows.Forms.Label()
        Me.Label112 = New System.Windows.Forms.Label()
        Me.Label113 = New System.Windows.Forms.Label()
        Me.Label106 = New System.Windows.Forms.Label()
        Me.Label107 = New System.Windows.Forms.Label()
        Me.Label108 = New System.Windows.Forms.Label()
        Me.Label109 = New System.Windows.Forms.Label()
        Me.Label102 = New System.Windows.Forms.Label()
        Me.Label103 = New System.Windows.Forms.Label()
        Me.Label104 = New System.Windows.Forms.Label()
        Me.Label105 = New System.Windows.Forms.Label()
        Me.Label101 = New System.Windows.Forms.Label()
        Me.Label100 = New System.Windows.Forms.Label()
        Me.Label99 = New System.Windows.Forms.Label()
        Me.Label98 = New System.Windows.Forms.Label()
        Me.tb_Bus_SW_B15 = New System.Windows.Forms.TextBox()
        Me.tb_Bus_SW_B14 = New System.Windows.Forms.TextBox()
        Me.tb_Bus_SW_B13 = New System.Windows.Forms.TextBox()
        Me.tb_Bus_SW_B12 = New System.Windows.Forms.TextBox()
        Me.tb_Bus_SW_B11 = New System.Windows.Forms.TextBox()
        Me.tb_Bus_SW_B10 = New System.Windows.Forms.TextBox()
        Me.tb_Bus_SW_B9 = New System.Windows.Forms.TextBox()
        Me.tb_Bus_SW_B8 = New System.Windows.Forms.TextBox()
        Me.tb_Bus_SW_B7 = New System.Windows.Forms.TextBox()
        Me.tb_Bus_SW_B6 = New System.Windows.Forms.TextBox()
        Me.tb_Bus_SW_B5 = New System.Windows.Forms.TextBox()
        Me.tb_Bus_SW_B4 = New System.Windows.Forms.TextBox()
        Me.tb_Bus_SW_B3 = New System.Windows.Forms.TextBox()
        Me.tb_Bus_SW_B2 = New System.Windows.Forms.TextBox()
        Me.tb_Bus_SW_B1 = New System.Windows.Forms.TextBox()
        Me.tb_Bus_SW_B0 = New System.Windows.Forms.TextBox()
        Me.Label114 = New System.Windows.Forms.Label()
        Me.Label115 = New System.Windows.Forms.Label()
        Me.Label116 = New System.Windows.Forms.Label()
        Me.Label117 = New System.Windows.Forms.Label()
        Me.Label118 = New System.Windows.Forms.Label()
        Me.Label119 = New System.Windows.Forms.Label()
        Me.Label120 = New System.Windows.Forms.Label()
        Me.Label121 = New System.Windows.Forms.Label()
        Me.Label122 = New System.Windows.Forms.Label()
        Me.Label123 = New System.Windows.Forms.Label()
        Me.Label124 = New System.Windows.Forms.Label()
        Me.Label125 = New System.Windows.Forms.Label()
        Me.Label126 = New System.Windows.Forms.Label()
        Me.Label127 = New System.Windows.Forms.Label()
        Me.Label128 = New System.Windows.Forms.Label()
        Me.Label129 = New System.Windows.Forms.Label()
        Me.tb_bus_Status_Word = New System.Windows.Forms.TextBox()
        Me.tb_bus_Control_Word = New System.Windows.Forms.TextBox()
        Me.cb_Advanced_Bus_Info = New System.Windows.Forms.CheckBox()
        Me.tb_Systembus_Status = New System.Windows.Forms.TextBox()
        Me.tb_IW_Type_FC_P999 = New System.Windows.Forms.TextBox()
        Me.tb_IW_Type_FC_P744 = New System.Windows.Forms.TextBox()
        Me.tb_Type_of_FC = New System.Windows.Forms.TextBox()
        Me.cb_FC_535E = New System.Windows.Forms.CheckBox()
        Me.cb_FC_205E = New System.Windows.Forms.CheckBox()
        Me.lbl_type_of_FC = New System.Windows.Forms.Label()
        Me.lbl_PME_max_Force = New System.Windows.Forms.Label()
        Me.nud_PME_Max_Force = New System.Windows.Forms.NumericUpDown()
        Me.txt_IW_PME_max_Force = New System.Windows.Forms.TextBox()
        Me.txt_IW_PME_m_Stator_Widerstand = New System.Windows.Forms.TextBox()
        Me.lbl_PME_m_Stator_Widerstand = New System.Windows.Forms.Label()
        Me.txt_IW_PME_Motor_Parameteridentifikation = New System.Windows.Forms.TextBox()
        Me.cbo_PME_Motor_Parameteridentifikation = New System.Windows.Forms.ComboBox()
        Me.lbl_PME_Motor_Parameteridentifikation = New System.Windows.Forms.Label()
        Me.lbl_reason_not_to_start = New System.Windows.Forms.Label()
        Me.txt_IW_Warning = New System.Windows.Forms.TextBox()
        Me.txt_IW_Error = New System.Windows.Forms.TextBox()
        Me.lbl_PW_Error = New System.Windows.Forms.Label()
        Me.txt_IW_Reason_not_to_start = New System.Windows.Forms.TextBox()
        Me.PB_Einschaltsperre = New System.Windows.Forms.PictureBox()
        Me.PB_Einschaltbereit = New System.Windows.Forms.PictureBox()
        Me.PB_FU_laeuft = New System.Windows.Forms.PictureBox()
        Me.txt_IW_Bus_Out_5 = New System.Windows.Forms.TextBox()
        Me.Nud_Jog_Position = New System.Windows.Forms.NumericUpDown()
        Me.cb_option_trust_limiting_switch_off = New System.Windows.Forms.CheckBox()
        Me.lb_Function_At_Current_Limit_CAS = New System.Windows.Forms.Label()
        Me.cb_option_trust_limiting_switch_off_CAS = New System.Windows.Forms.CheckBox()
        Me.LB_Function_Digital_Output = New System.Windows.Forms.Label()
        Me.cb_option_Digital_Output_In_Position_CAS = New System.Windows.Forms.CheckBox()
        Me.cb_option_Digital_Output_Error_CAS = New System.Windows.Forms.CheckBox()
        Me.lbl_CurrentState = New System.Windows.Forms.Label()
        Me.lbl_PW_Motorstrom_DM = New System.Windows.Forms.Label()
        Me.lbl_PW_Motorstrom = New System.Windows.Forms.Label()
        Me.lbl_PW_Drehzahl = New System.Windows.Forms.Label()
        Me.lbl_PW_Position = New System.Windows.Forms.Label()
        Me.pb_Connected = New System.Windows.Forms.PictureBox()
        Me.pb_Disconnected = New System.Windows.Forms.PictureBox()
        Me.pb_CylinderMove = New System.Windows.Forms.PictureBox()
        Me.pb_Cylinder = New System.Windows.Forms.PictureBox()
        Me.lbl_ActiveState = New System.Windows.Forms.Label()
        Me.pb_Errors = New System.Windows.Forms.PictureBox()
        Me.txt_IW_Motorstrom_DM = New System.Windows.Forms.TextBox()
        Me.txt_IW_Motorstrom = New System.Windows.Forms.TextBox()
        Me.txt_IW_Drehzahl = New System.Windows.Forms.TextBox()
        Me.txt_IW_Position = New System.Windows.Forms.TextBox()
        Me.lbl_Data_Transfer_State = New System.Windows.Forms.Label()
        Me.pb_Data_Transfer_left_hand = New System.Windows.Forms.PictureBox()
        Me.pb_Data_Transfer_right_hand = New System.Windows.Forms.PictureBox()
        Me.txt_SP_Position = New System.Windows.Forms.TextBox()
        Me.lbl_SP_PW_Position = New System.Windows.Forms.Label()
        Me.pb_Scaling = New System.Windows.Forms.PictureBox()
        Me.btnJogLeft = New System.Windows.Forms.Button()
        Me.btnJogRight = New System.Windows.Forms.Button()
        Me.sbSpeed = New System.Windows.Forms.TrackBar()
        Me.bt_jog = New System.Windows.Forms.Button()
        Me.tb_Jog_Position = New System.Windows.Forms.TextBox()
        Me.btnJogLeft_slow = New System.Windows.Forms.Button()
        Me.btnJogRight_slow = New System.Windows.Forms.Button()
        Me.tb_speed_fast = New System.Windows.Forms.TextBox()
        Me.tb_speed_slow = New System.Windows.Forms.TextBox()
        Me.lb_Hz2 = New System.Windows.Forms.Label()
        Me.lb_Hertz1 = New System.Windows.Forms.Label()
        Me.lbl_PW_Geschwindikeit = New System.Windows.Forms.Label()
        Me.txt_IW_Geschwindigkeit = New System.Windows.Forms.TextBox()
        Me.txt_IW_PME_Star_Delta_Wiring = New System.Windows.Forms.TextBox()
        Me.tb_Statuswort = New System.Windows.Forms.TextBox()
        Me.tb_Analogausgang_Drehsinn = New System.Windows.Forms.TextBox()
        Me.tb_Analogausgang_Wertebereich = New System.Windows.Forms.TextBox()
        Me.tb_Schaltpunkt_Relais2_Pin9 = New System.Windows.Forms.TextBox()
        Me.tb_Schaltpunkt_Relais1_Pin8 = New System.Windows.Forms.TextBox()
        Me.tb_Schaltpunkt_Out2_SC_Pin11 = New System.Windows.Forms.TextBox()
        Me.tb_Schaltpunkt_Out1_SC_Pin10 = New System.Windows.Forms.TextBox()
        Me.tb_Offset_absolut_max_Pos = New System.Windows.Forms.TextBox()
        Me.tb_Offset_absolut_min_Pos = New System.Windows.Forms.TextBox()
        Me.tb_TordaRio_Version_Option = New System.Windows.Forms.TextBox()
        Me.tb_Reserve_54 = New System.Windows.Forms.TextBox()
        Me.tb_Reserve_53 = New System.Windows.Forms.TextBox()
        Me.tb_Reserve_52 = New System.Windows.Forms.TextBox()
        Me.tb_Software_Version_EPS_Can = New System.Windows.Forms.TextBox()
        Me.tb_Serien_Nr_EPS_Can = New System.Windows.Forms.TextBox()
        Me.tb_Fehlermeldung = New System.Windows.Forms.TextBox()
        Me.tb_max_Pos_ueberschritten = New System.Windows.Forms.TextBox()
        Me.tb_min_Pos_unterschritten = New System.Windows.Forms.TextBox()
        Me.tb_Anzahl_Pos_Ausgefahren_erreicht = New System.Windows.Forms.TextBox()
        Me.tb_Anzahl_Pos_Eingefahren_erreicht = New System.Windows.Forms.TextBox()
        Me.tb_Reserve44 = New System.Windows.Forms.TextBox()
        Me.tb_Anzahl_Umdrehungen_10000000 = New System.Windows.Forms.TextBox()
        Me.tb_Anzahl_Umdrehungen_1000 = New System.Windows.Forms.TextBox()
        Me.tb_Betriebstunden_in_Betrieb = New System.Windows.Forms.TextBox()
        Me.tb_Betriebsstunden_EPS = New System.Windows.Forms.TextBox()
        Me.tb_Drehung_91_100P_Hub = New System.Windows.Forms.TextBox()
        Me.tb_Drehung_81_90P_Hub = New System.Windows.Forms.TextBox()
        Me.tb_Drehung_71_80P_Hub = New System.Windows.Forms.TextBox()
        Me.tb_Drehung_61_70P_Hub = New System.Windows.Forms.TextBox()
        Me.Nud_Reset_Encoder_Value = New System.Windows.Forms.NumericUpDown()
        Me.lb_Speed_Setpoint_Poti_Analog_Input = New System.Windows.Forms.Label()
        Me.cb_Option_Poti_Analog_Input = New System.Windows.Forms.CheckBox()
        Me.cb_option_Digital_Output_Torque_Limit_CAS = New System.Windows.Forms.CheckBox()
        Me.cb_option_Digital_Output_Torque_Limit = New System.Windows.Forms.CheckBox()
        Me.lb_Torque_Limit = New System.Windows.Forms.Label()
        Me.cb_unit_without_actuator = New System.Windows.Forms.CheckBox()
        Me.txt_IW_PME_Frequenz_retracted_position = New System.Windows.Forms.TextBox()
        Me.nud_PME_Frequenz_retracted_position = New System.Windows.Forms.NumericUpDown()
        Me.lbl_frequecy_retracted_position = New System.Windows.Forms.Label()
        Me.txt_IW_PME_Frequenz_extended_position = New System.Windows.Forms.TextBox()
        Me.nud_PME_Frequenz_extended_position = New System.Windows.Forms.NumericUpDown()
        Me.lbl_frequecy_extended_position = New System.Windows.Forms.Label()
        Me.lb_2Speed = New System.Windows.Forms.Label()
        Me.cb_Option_2_different_Speeds = New System.Windows.Forms.CheckBox()
        Me.NUD_Reset_Encoder_Value_Customer = New System.Windows.Forms.NumericUpDown()
        Me.cbt_Reset_Encoder_Customer = New System.Windows.Forms.Button()
        Me.lbl_Encoder_Set = New System.Windows.Forms.Label()
        Me.lbl_reset_passwort = New System.Windows.Forms.Label()
        Me.tb_r_p = New System.Windows.Forms.TextBox()
        Me.lbl_Encoder_Set_2 = New System.Windows.Forms.Label()
        Me.lbl_new_encoder_value = New System.Windows.Forms.Label()
        Me.bt_Parameter_for_teststation = New System.Windows.Forms.Button()
        Me.tb_613_29 = New System.Windows.Forms.TextBox()
        Me.tb_613_28 = New System.Windows.Forms.TextBox()
        Me.tb_613_27 = New System.Windows.Forms.TextBox()
        Me.tb_613_26 = New System.Windows.Forms.TextBox()
        Me.tb_613_25 = New System.Windows.Forms.TextBox()
        Me.tb_613_24 = New System.Windows.Forms.TextBox()
        Me.tb_613_23 = New System.Windows.Forms.TextBox()
        Me.tb_613_22 = New System.Windows.Forms.TextBox()
        Me.tb_613_21 = New System.Windows.Forms.TextBox()
        Me.tb_613_20 = New System.Windows.Forms.TextBox()
        Me.Lb_IP_Adress_Set = New System.Windows.Forms.Label()
        Me.tb_Sub_Net_4 = New System.Windows.Forms.TextBox()
        Me.tb_Sub_Net_3 = New System.Windows.Forms.TextBox()
        Me.tb_Sub_Net_2 = New System.Windows.Forms.TextBox()
        Me.tb_Sub_Net_1 = New System.Windows.Forms.TextBox()
        Me.Lb_IP_Adress_ACT = New System.Windows.Forms.Label()
        Me.tb_IP_4 = New System.Windows.Forms.TextBox()
        Me.tb_IP_3 = New System.Windows.Forms.TextBox()
        Me.tb_IP_2 = New System.Windows.Forms.TextBox()
        Me.tb_IP_1 = New System.Windows.Forms.TextBox()
        Me.tb_Sub_Net_Set_4 = New System.Windows.Forms.TextBox()
        Me.tb_Sub_Net_Set_3 = New System.Windows.Forms.TextBox()
        Me.tb_Sub_Net_Set_2 = New System.Windows.Forms.TextBox()
        Me.tb_Sub_Net_Set_1 = New System.Windows.Forms.TextBox()
        Me.tb_ip_set_4 = New System.Windows.Forms.TextBox()
        Me.tb_ip_set_3 = New System.Windows.Forms.TextBox()
        Me.tb_ip_set_2 = New System.Windows.Forms.TextBox()
        Me.tb_ip_set_1 = New System.Windows.Forms.TextBox()
        Me.cbt_IP_Set = New System.Windows.Forms.Button()
        Me.Lbl_IW_PME_Real_Frequency_Less_than_Programmed = New System.Windows.Forms.Label()
        Me.cb_PROFINET = New System.Windows.Forms.CheckBox()
        Me.cb_PROFIBUS = New System.Windows.Forms.CheckBox()
        Me.tab_Main.SuspendLayout()
        Me.SuspendLayout()
        '
        'tim_RefreshValues
        '
        Me.tim_RefreshValues.Interval = 500
        '
        'tab_Main
        '
        Me.tab_Main.Controls.Add(Me.pg_Connection)
        Me.tab_Main.Controls.Add(Me.pg_CustomerSettings)
        Me.tab_Main.Controls.Add(Me.pg_CustomerAdvancedSettings)
        Me.tab_Main.Controls.Add(Me.pg_BusParameter)
        Me.tab_Main.Controls.Add(Me.pg_Errors)
        Me.tab_Main.Controls.Add(Me.pg_Help)
        Me.tab_Main.Controls.Add(Me.pg_CylinderSettings)
        Me.tab_Main.Location = New System.Drawing.Point(0, 0)
        Me.tab_Main.Name = "tab_Main"
        Me.tab_Main.SelectedIndex = 0
        Me.tab_Main.Size = New System.Drawing.Size(1010, 640)
        '
        'pg_Connection
        '
        Me.pg_Connection.Controls.Add(Me.lbl_dataset)
        Me.pg_Connection.Controls.Add(Me.lb_password)
        Me.pg_Connection.Controls.Add(Me.tb_password)
        Me.pg_Connection.Controls.Add(Me.lb_company_Name)
        Me.pg_Connection.Controls.Add(Me.tb_IW_Type_FC_P999)
        Me.pg_Connection.Controls.Add(Me.tb_IW_Type_FC_P744)
        Me.pg_Connection.Controls.Add(Me.lbl_type_of_FC)
        Me.pg_Connection.Controls.Add(Me.tb_Type_of_FC)
        Me.pg_Connection.Name = "pg_Connection"
        Me.pg_Connection.Size = New System.Drawing.Size(1002, 614)
        Me.pg_Connection.Text = "Connection"
        Me.pg_Connection.UseVisualStyleBackColor = True
        '
        'pg_CustomerSettings
        '
        Me.pg_CustomerSettings.Controls.Add(Me.lbl_pol_number)
        Me.pg_CustomerSettings.Controls.Add(Me.cbo_ParA_Motor_Polzahl)
        Me.pg_CustomerSettings.Controls.Add(Me.txt_IW_PME_max_Speed)
        Me.pg_CustomerSettings.Controls.Add(Me.lbl_PME_Pos2)
        Me.pg_CustomerSettings.Controls.Add(Me.txt_IW_PME_Pos2)
        Me.pg_CustomerSettings.Controls.Add(Me.nud_PME_Pos2)
        Me.pg_CustomerSettings.Controls.Add(Me.lbl_PME_Pos1)
        Me.pg_CustomerSettings.Controls.Add(Me.txt_IW_PME_Pos1)
        Me.pg_CustomerSettings.Controls.Add(Me.nud_PME_Pos1)
        Me.pg_CustomerSettings.Controls.Add(Me.lbl_PME_Pos8)
        Me.pg_CustomerSettings.Controls.Add(Me.txt_IW_PME_Pos8)
        Me.pg_CustomerSettings.Controls.Add(Me.nud_PME_Pos8)
        Me.pg_CustomerSettings.Controls.Add(Me.lbl_ParA_max_Pos)
        Me.pg_CustomerSettings.Controls.Add(Me.txt_CS_IW_ParA_max_Pos)
        Me.pg_CustomerSettings.Controls.Add(Me.lbl_ParA_min_Pos)
        Me.pg_CustomerSettings.Controls.Add(Me.txt_CS_IW_ParA_min_Pos)
        Me.pg_CustomerSettings.Controls.Add(Me.lbl_PME_Pos7)
        Me.pg_CustomerSettings.Controls.Add(Me.txt_IW_PME_Pos7)
        Me.pg_CustomerSettings.Controls.Add(Me.nud_PME_Pos7)
        Me.pg_CustomerSettings.Controls.Add(Me.lbl_PME_Pos6)
        Me.pg_CustomerSettings.Controls.Add(Me.txt_IW_PME_Pos6)
        Me.pg_CustomerSettings.Controls.Add(Me.nud_PME_Pos6)
        Me.pg_CustomerSettings.Controls.Add(Me.lbl_PME_Pos4)
        Me.pg_CustomerSettings.Controls.Add(Me.txt_IW_PME_Pos4)
        Me.pg_CustomerSettings.Controls.Add(Me.nud_PME_Pos4)
        Me.pg_CustomerSettings.Controls.Add(Me.txt_IW_PME_Rueckmeldung_Vor_PosAusgefahren)
        Me.pg_CustomerSettings.Controls.Add(Me.txt_IW_PME_Rueckmeldung_Vor_PosEingefahren)
        Me.pg_CustomerSettings.Controls.Add(Me.lbl_PME_Poti_Einstellung2)
        Me.pg_CustomerSettings.Controls.Add(Me.txt_IW_PME_Poti_Einstellung2)
        Me.pg_CustomerSettings.Controls.Add(Me.lbl_PME_Verzoegerung)
        Me.pg_CustomerSettings.Controls.Add(Me.txt_IW_PME_Verzoegerung)
        Me.pg_CustomerSettings.Controls.Add(Me.nud_PME_Verzoegerung)
        Me.pg_CustomerSettings.Controls.Add(Me.lbl_PME_Beschleunigung)
        Me.pg_CustomerSettings.Controls.Add(Me.txt_IW_PME_Beschleunigung)
        Me.pg_CustomerSettings.Controls.Add(Me.nud_PME_Beschleunigung)
        Me.pg_CustomerSettings.Controls.Add(Me.lbl_PME_Poti_Einstellung)
        Me.pg_CustomerSettings.Controls.Add(Me.txt_IW_PME_Poti_Einstellung)
        Me.pg_CustomerSettings.Controls.Add(Me.lbl_PME_max_frequenz)
        Me.pg_CustomerSettings.Controls.Add(Me.txt_IW_PME_max_Frequenz)
        Me.pg_CustomerSettings.Controls.Add(Me.nud_PME_Max_Frequenz)
        Me.pg_CustomerSettings.Controls.Add(Me.lbl_PME_Rueckmeldung_Ausgefahren)
        Me.pg_CustomerSettings.Controls.Add(Me.txt_IW_PME_Rueckmeldung_Ausgefahren)
        Me.pg_CustomerSettings.Controls.Add(Me.nud_PME_Rueckmeldung_Ausgefahren)
        Me.pg_CustomerSettings.Controls.Add(Me.lbl_PME_Rueckmeldung_Eingefahren)
        Me.pg_CustomerSettings.Controls.Add(Me.txt_IW_PME_Rueckmeldung_Eingefahren)
        Me.pg_CustomerSettings.Controls.Add(Me.nud_PME_Rueckmeldung_Eingefahren)
        Me.pg_CustomerSettings.Controls.Add(Me.lbl_PME_Pos_Ausgefahren)
        Me.pg_CustomerSettings.Controls.Add(Me.txt_IW_PME_Pos_Ausgefahren)
        Me.pg_CustomerSettings.Controls.Add(Me.nud_PME_Pos_Ausgefahren)
        Me.pg_CustomerSettings.Controls.Add(Me.lbl_PME_Pos_Eingefahren)
        Me.pg_CustomerSettings.Controls.Add(Me.txt_IW_PME_Pos_Eingefahren)
        Me.pg_CustomerSettings.Controls.Add(Me.nud_PME_Pos_Eingefahren)
        Me.pg_CustomerSettings.Controls.Add(Me.lbl_PME_max_Geschwindigkeit)
        Me.pg_CustomerSettings.Controls.Add(Me.lbl_CS_comment_min_Pos)
        Me.pg_CustomerSettings.Controls.Add(Me.lbl_CS_comment_max_Pos)
        Me.pg_CustomerSettings.Controls.Add(Me.nud_PME_Rueckmeldung_VorPosAusgefahren)
        Me.pg_CustomerSettings.Controls.Add(Me.nud_PME_Rueckmeldung_VorPosEingefahren)
        Me.pg_CustomerSettings.Controls.Add(Me.lbl_CustomerSettings)
        Me.pg_CustomerSettings.Controls.Add(Me.lbl_PME_max_Force)
        Me.pg_CustomerSettings.Controls.Add(Me.txt_IW_PME_max_Force)
        Me.pg_CustomerSettings.Controls.Add(Me.nud_PME_Max_Force)
        Me.pg_CustomerSettings.Controls.Add(Me.txt_IW_PME_Frequenz_retracted_position)
        Me.pg_CustomerSettings.Controls.Add(Me.nud_PME_Frequenz_retracted_position)
        Me.pg_CustomerSettings.Controls.Add(Me.lbl_frequecy_retracted_position)
        Me.pg_CustomerSettings.Controls.Add(Me.txt_IW_PME_Frequenz_extended_position)
        Me.pg_CustomerSettings.Controls.Add(Me.nud_PME_Frequenz_extended_position)
        Me.pg_CustomerSettings.Controls.Add(Me.lbl_frequecy_extended_position)
        Me.pg_CustomerSettings.Controls.Add(Me.lb_2Speed)
        Me.pg_CustomerSettings.Controls.Add(Me.cb_Option_2_different_Speeds)
        Me.pg_CustomerSettings.Controls.Add(Me.Lbl_IW_PME_Real_Frequency_Less_than_Programmed)
        Me.pg_CustomerSettings.Controls.Add(Me.cbt_CustSett_Cancel)
        Me.pg_CustomerSettings.Controls.Add(Me.cbt_CustSett_Send)
        Me.pg_CustomerSettings.Name = "pg_CustomerSettings"
        Me.pg_CustomerSettings.Size = New System.Drawing.Size(1002, 614)
        Me.pg_CustomerSettings.Text = "Customer Settings"
        Me.pg_CustomerSettings.UseVisualStyleBackColor = True
        '
        'pg_CustomerAdvancedSettings
        '
        Me.pg_CustomerAdvancedSettings.Controls.Add(Me.lbl_Comment_value_rotation_1)
        Me.pg_CustomerAdvancedSettings.Controls.Add(Me.lbl_Comment_value_rotation_0)
        Me.pg_CustomerAdvancedSettings.Controls.Add(Me.lbl_Comment_value_Range_Aout_1)
        Me.pg_CustomerAdvancedSettings.Controls.Add(Me.lbl_Comment_value_Range_Aout_0)
        Me.pg_CustomerAdvancedSettings.Controls.Add(Me.nud_PME_Parameter_Wert)
        Me.pg_CustomerAdvancedSettings.Controls.Add(Me.nud_PME_Parameter_Faktor)
        Me.pg_CustomerAdvancedSettings.Controls.Add(Me.lbl_Parameter_Wert)
        Me.pg_CustomerAdvancedSettings.Controls.Add(Me.txt_IW_Parameter_Wert)
        Me.pg_CustomerAdvancedSettings.Controls.Add(Me.lbl_PME_Bremsenlueftzeit)
        Me.pg_CustomerAdvancedSettings.Controls.Add(Me.txt_IW_PME_Bremsenlueftzeit)
        Me.pg_CustomerAdvancedSettings.Controls.Add(Me.nud_PME_Bremsenlueftzeit)
        Me.pg_CustomerAdvancedSettings.Controls.Add(Me.lbl_PME_Bremseneinfallzeit)
        Me.pg_CustomerAdvancedSettings.Controls.Add(Me.txt_IW_PME_Bremseneinfallzeit)
        Me.pg_CustomerAdvancedSettings.Controls.Add(Me.nud_PME_Bremseneinfallzeit)
        Me.pg_CustomerAdvancedSettings.Controls.Add(Me.lbl_PME_PositionWindow)
        Me.pg_CustomerAdvancedSettings.Controls.Add(Me.txt_IW_PME_PositionWindow)
        Me.pg_CustomerAdvancedSettings.Controls.Add(Me.nud_PME_PositionWindow)
        Me.pg_CustomerAdvancedSettings.Controls.Add(Me.lbl_PME_Pfaktor)
        Me.pg_CustomerAdvancedSettings.Controls.Add(Me.txt_IW_PME_Pfaktor)
        Me.pg_CustomerAdvancedSettings.Controls.Add(Me.nud_PME_Pfaktor)
        Me.pg_CustomerAdvancedSettings.Controls.Add(Me.lbl_PME_Rotation_Aout)
        Me.pg_CustomerAdvancedSettings.Controls.Add(Me.txt_IW_PME_Rotation_Aout)
        Me.pg_CustomerAdvancedSettings.Controls.Add(Me.nud_PME_Rotation_Aout)
        Me.pg_CustomerAdvancedSettings.Controls.Add(Me.lbl_PME_Range_Aout)
        Me.pg_CustomerAdvancedSettings.Controls.Add(Me.txt_IW_PME_Range_Aout)
        Me.pg_CustomerAdvancedSettings.Controls.Add(Me.nud_PME_Range_Aout)
        Me.pg_CustomerAdvancedSettings.Controls.Add(Me.nud_PME_Parameter_Subadresse)
        Me.pg_CustomerAdvancedSettings.Controls.Add(Me.nud_PME_Parameter_Adresse)
        Me.pg_CustomerAdvancedSettings.Controls.Add(Me.lbl_Parameter_Adresse)
        Me.pg_CustomerAdvancedSettings.Controls.Add(Me.lbl_CustomerAdvancedSettings)
        Me.pg_CustomerAdvancedSettings.Controls.Add(Me.lb_Error)
        Me.pg_CustomerAdvancedSettings.Controls.Add(Me.lb_In_Positon)
        Me.pg_CustomerAdvancedSettings.Controls.Add(Me.txt_IW_PME_HystereseDigitalOutput)
        Me.pg_CustomerAdvancedSettings.Controls.Add(Me.nud_PME_HystereseDigitalOutput)
        Me.pg_CustomerAdvancedSettings.Controls.Add(Me.lb_Hysterese_digital_output)
        Me.pg_CustomerAdvancedSettings.Controls.Add(Me.lbl_Comment_value_rotation_Force_1)
        Me.pg_CustomerAdvancedSettings.Controls.Add(Me.lbl_Comment_value_rotation_Force_0)
        Me.pg_CustomerAdvancedSettings.Controls.Add(Me.lbl_PME_Rotation_Aout_force)
        Me.pg_CustomerAdvancedSettings.Controls.Add(Me.lbl_PME_m_Stator_Widerstand)
        Me.pg_CustomerAdvancedSettings.Controls.Add(Me.txt_IW_PME_m_Stator_Widerstand)
        Me.pg_CustomerAdvancedSettings.Controls.Add(Me.lbl_PME_Motor_Parameteridentifikation)
        Me.pg_CustomerAdvancedSettings.Controls.Add(Me.txt_IW_PME_Motor_Parameteridentifikation)
        Me.pg_CustomerAdvancedSettings.Controls.Add(Me.cbo_PME_Motor_Parameteridentifikation)
        Me.pg_CustomerAdvancedSettings.Controls.Add(Me.lb_Function_At_Current_Limit_CAS)
        Me.pg_CustomerAdvancedSettings.Controls.Add(Me.cb_option_trust_limiting_switch_off_CAS)
        Me.pg_CustomerAdvancedSettings.Controls.Add(Me.LB_Function_Digital_Output)
        Me.pg_CustomerAdvancedSettings.Controls.Add(Me.cb_option_Digital_Output_In_Position_CAS)
        Me.pg_CustomerAdvancedSettings.Controls.Add(Me.cb_option_Digital_Output_Error_CAS)
        Me.pg_CustomerAdvancedSettings.Controls.Add(Me.cb_option_Digital_Output_Torque_Limit_CAS)
        Me.pg_CustomerAdvancedSettings.Controls.Add(Me.lb_Torque_Limit)
        Me.pg_CustomerAdvancedSettings.Controls.Add(Me.NUD_Reset_Encoder_Value_Customer)
        Me.pg_CustomerAdvancedSettings.Controls.Add(Me.lbl_Encoder_Set)
        Me.pg_CustomerAdvancedSettings.Controls.Add(Me.lbl_Encoder_Set_2)
        Me.pg_CustomerAdvancedSettings.Controls.Add(Me.lbl_new_encoder_value)
        Me.pg_CustomerAdvancedSettings.Controls.Add(Me.cbt_CustAdvSett_Send_Special_Parameter_W)
        Me.pg_CustomerAdvancedSettings.Controls.Add(Me.cbt_CustAdvSett_Send_Special_Parameter_DW)
        Me.pg_CustomerAdvancedSettings.Controls.Add(Me.cbt_CustAdvSett_Cancel)
        Me.pg_CustomerAdvancedSettings.Controls.Add(Me.cbt_CustAdvSett_Send)
        Me.pg_CustomerAdvancedSettings.Controls.Add(Me.cbt_Reset_Encoder_Customer)
        Me.pg_CustomerAdvancedSettings.Name = "pg_CustomerAdvancedSettings"
        Me.pg_CustomerAdvancedSettings.Size = New System.Drawing.Size(1002, 614)
        Me.pg_CustomerAdvancedSettings.Text = "Customer Advanced Settings"
        Me.pg_CustomerAdvancedSettings.UseVisualStyleBackColor = True
        '
        'pg_BusParameter
        '
        Me.pg_BusParameter.Controls.Add(Me.cb_IW_Actual_Bus_Value3)
        Me.pg_BusParameter.Controls.Add(Me.cb_Actual_Bus_Value3)
        Me.pg_BusParameter.Controls.Add(Me.cb_IW_Actual_Bus_Value2)
        Me.pg_BusParameter.Controls.Add(Me.cb_Actual_Bus_Value2)
        Me.pg_BusParameter.Controls.Add(Me.cb_IW_Actual_Bus_Value1)
        Me.pg_BusParameter.Controls.Add(Me.cb_Actual_Bus_Value1)
        Me.pg_BusParameter.Controls.Add(Me.tb_bus_Setpoint1)
        Me.pg_BusParameter.Controls.Add(Me.cb_IW_Bus_Setpoint1)
        Me.pg_BusParameter.Controls.Add(Me.cb_BusSetPoint_1)
        Me.pg_BusParameter.Controls.Add(Me.tb_bus_Setpoint3)
        Me.pg_BusParameter.Controls.Add(Me.cb_IW_Bus_Setpoint3)
        Me.pg_BusParameter.Controls.Add(Me.cb_BusSetPoint_3)
        Me.pg_BusParameter.Controls.Add(Me.tb_bus_Setpoint2)
        Me.pg_BusParameter.Controls.Add(Me.cb_IW_Bus_Setpoint2)
        Me.pg_BusParameter.Controls.Add(Me.cb_BusSetPoint_2)
        Me.pg_BusParameter.Controls.Add(Me.Label77)
        Me.pg_BusParameter.Controls.Add(Me.cb_IW_Bus_Adress)
        Me.pg_BusParameter.Controls.Add(Me.cb_BusAdress)
        Me.pg_BusParameter.Controls.Add(Me.Label78)
        Me.pg_BusParameter.Controls.Add(Me.cb_IW_Bus_BaudRate)
        Me.pg_BusParameter.Controls.Add(Me.cb_Bus_BaudRate)
        Me.pg_BusParameter.Controls.Add(Me.cb_IW_Function_Statusword_Bit13)
        Me.pg_BusParameter.Controls.Add(Me.cb_Function_Statusword_Bit13)
        Me.pg_BusParameter.Controls.Add(Me.cb_IW_Function_Statusword_Bit10)
        Me.pg_BusParameter.Controls.Add(Me.cb_Function_Statusword_Bit10)
        Me.pg_BusParameter.Controls.Add(Me.txt_IW_ParA_SpeicherMode_BP)
        Me.pg_BusParameter.Controls.Add(Me.nud_ParA_SpeicherMode_BP)
        Me.pg_BusParameter.Controls.Add(Me.tb_Bus_Actual_Fault)
        Me.pg_BusParameter.Controls.Add(Me.Label85)
        Me.pg_BusParameter.Controls.Add(Me.Label84)
        Me.pg_BusParameter.Controls.Add(Me.Label83)
        Me.pg_BusParameter.Controls.Add(Me.Label82)
        Me.pg_BusParameter.Controls.Add(Me.tb_Bus_Unit_Status_Digital_Inputs)
        Me.pg_BusParameter.Controls.Add(Me.tb_Bus_Unit_Status)
        Me.pg_BusParameter.Controls.Add(Me.tb_Bus_last_Fault)
        Me.pg_BusParameter.Controls.Add(Me.nud_PME_Parameter_Faktor_BP)
        Me.pg_BusParameter.Controls.Add(Me.Label87)
        Me.pg_BusParameter.Controls.Add(Me.txt_IW_Parameter_Wert_BP)
        Me.pg_BusParameter.Controls.Add(Me.nud_PME_Parameter_Subadresse_BP)
        Me.pg_BusParameter.Controls.Add(Me.nud_PME_Parameter_Adresse_BP)
        Me.pg_BusParameter.Controls.Add(Me.Label88)
        Me.pg_BusParameter.Controls.Add(Me.cb_IW_Source_Controlword)
        Me.pg_BusParameter.Controls.Add(Me.cb_Source_Controlword)
        Me.pg_BusParameter.Controls.Add(Me.Label92)
        Me.pg_BusParameter.Controls.Add(Me.Label91)
        Me.pg_BusParameter.Controls.Add(Me.Label90)
        Me.pg_BusParameter.Controls.Add(Me.Label93)
        Me.pg_BusParameter.Controls.Add(Me.Label94)
        Me.pg_BusParameter.Controls.Add(Me.tb_bus_actual_val3)
        Me.pg_BusParameter.Controls.Add(Me.tb_bus_actual_val2)
        Me.pg_BusParameter.Controls.Add(Me.tb_bus_actual_val1)
        Me.pg_BusParameter.Controls.Add(Me.Label95)
        Me.pg_BusParameter.Controls.Add(Me.Label96)
        Me.pg_BusParameter.Controls.Add(Me.Label97)
        Me.pg_BusParameter.Controls.Add(Me.tb_Bus_CW_B15)
        Me.pg_BusParameter.Controls.Add(Me.tb_Bus_CW_B14)
        Me.pg_BusParameter.Controls.Add(Me.tb_Bus_CW_B13)
        Me.pg_BusParameter.Controls.Add(Me.tb_Bus_CW_B12)
        Me.pg_BusParameter.Controls.Add(Me.tb_Bus_CW_B11)
        Me.pg_BusParameter.Controls.Add(Me.tb_Bus_CW_B10)
        Me.pg_BusParameter.Controls.Add(Me.tb_Bus_CW_B9)
        Me.pg_BusParameter.Controls.Add(Me.tb_Bus_CW_B8)
        Me.pg_BusParameter.Controls.Add(Me.tb_Bus_CW_B7)
        Me.pg_BusParameter.Controls.Add(Me.tb_Bus_CW_B6)
        Me.pg_BusParameter.Controls.Add(Me.tb_Bus_CW_B5)
        Me.pg_BusParameter.Controls.Add(Me.tb_Bus_CW_B4)
        Me.pg_BusParameter.Controls.Add(Me.tb_Bus_CW_B3)
        Me.pg_BusParameter.Controls.Add(Me.tb_Bus_CW_B2)
        Me.pg_BusParameter.Controls.Add(Me.tb_Bus_CW_B1)
        Me.pg_BusParameter.Controls.Add(Me.tb_Bus_CW_B0)
        Me.pg_BusParameter.Controls.Add(Me.Label110)
        Me.pg_BusParameter.Controls.Add(Me.Label111)
        Me.pg_BusParameter.Controls.Add(Me.Label112)
        Me.pg_BusParameter.Controls.Add(Me.Label113)
        Me.pg_BusParameter.Controls.Add(Me.Label106)
        Me.pg_BusParameter.Controls.Add(Me.Label107)
        Me.pg_BusParameter.Controls.Add(Me.Label108)
        Me.pg_BusParameter.Controls.Add(Me.Label109)
        Me.pg_BusParameter.Controls.Add(Me.Label102)
        Me.pg_BusParameter.Controls.Add(Me.Label103)
        Me.pg_BusParameter.Controls.Add(Me.Label104)
        Me.pg_BusParameter.Controls.Add(Me.Label105)
        Me.pg_BusParameter.Controls.Add(Me.Label101)
        Me.pg_BusParameter.Controls.Add(Me.Label100)
        Me.pg_BusParameter.Controls.Add(Me.Label99)
        Me.pg_BusParameter.Controls.Add(Me.Label98)
        Me.pg_BusParameter.Controls.Add(Me.tb_Bus_SW_B15)
        Me.pg_BusParameter.Controls.Add(Me.tb_Bus_SW_B14)
        Me.pg_BusParameter.Controls.Add(Me.tb_Bus_SW_B13)
        Me.pg_BusParameter.Controls.Add(Me.tb_Bus_SW_B12)
        Me.pg_BusParameter.Controls.Add(Me.tb_Bus_SW_B11)
        Me.pg_BusParameter.Controls.Add(Me.tb_Bus_SW_B10)
        Me.pg_BusParameter.Controls.Add(Me.tb_Bus_SW_B9)
        Me.pg_BusParameter.Controls.Add(Me.tb_Bus_SW_B8)
        Me.pg_BusParameter.Controls.Add(Me.tb_Bus_SW_B7)
        Me.pg_BusParameter.Controls.Add(Me.tb_Bus_SW_B6)
        Me.pg_BusParameter.Controls.Add(Me.tb_Bus_SW_B5)
        Me.pg_BusParameter.Controls.Add(Me.tb_Bus_SW_B4)
        Me.pg_BusParameter.Controls.Add(Me.tb_Bus_SW_B3)
        Me.pg_BusParameter.Controls.Add(Me.tb_Bus_SW_B2)
        Me.pg_BusParameter.Controls.Add(Me.tb_Bus_SW_B1)
        Me.pg_BusParameter.Controls.Add(Me.tb_Bus_SW_B0)
        Me.pg_BusParameter.Controls.Add(Me.Label114)
        Me.pg_BusParameter.Controls.Add(Me.Label115)
        Me.pg_BusParameter.Controls.Add(Me.Label116)
        Me.pg_BusParameter.Controls.Add(Me.Label117)
        Me.pg_BusParameter.Controls.Add(Me.Label118)
        Me.pg_BusParameter.Controls.Add(Me.Label119)
        Me.pg_BusParameter.Controls.Add(Me.Label120)
        Me.pg_BusParameter.Controls.Add(Me.Label121)
        Me.pg_BusParameter.Controls.Add(Me.Label122)
        Me.pg_BusParameter.Controls.Add(Me.Label123)
        Me.pg_BusParameter.Controls.Add(Me.Label124)
        Me.pg_BusParameter.Controls.Add(Me.Label125)
        Me.pg_BusParameter.Controls.Add(Me.Label126)
        Me.pg_BusParameter.Controls.Add(Me.Label127)
        Me.pg_BusParameter.Controls.Add(Me.Label128)
        Me.pg_BusParameter.Controls.Add(Me.Label129)
        Me.pg_BusParameter.Controls.Add(Me.tb_bus_Status_Word)
        Me.pg_BusParameter.Controls.Add(Me.tb_bus_Control_Word)
        Me.pg_BusParameter.Controls.Add(Me.cb_Advanced_Bus_Info)
        Me.pg_BusParameter.Controls.Add(Me.tb_Systembus_Status)
        Me.pg_BusParameter.Controls.Add(Me.Lb_IP_Adress_Set)
        Me.pg_BusParameter.Controls.Add(Me.tb_Sub_Net_4)
        Me.pg_BusParameter.Controls.Add(Me.tb_Sub_Net_3)
        Me.pg_BusParameter.Controls.Add(Me.tb_Sub_Net_2)
        Me.pg_BusParameter.Controls.Add(Me.tb_Sub_Net_1)
        Me.pg_BusParameter.Controls.Add(Me.Lb_IP_Adress_ACT)
        Me.pg_BusParameter.Controls.Add(Me.tb_IP_4)
        Me.pg_BusParameter.Controls.Add(Me.tb_IP_3)
        Me.pg_BusParameter.Controls.Add(Me.tb_IP_2)
        Me.pg_BusParameter.Controls.Add(Me.tb_IP_1)
        Me.pg_BusParameter.Controls.Add(Me.tb_Sub_Net_Set_4)
        Me.pg_BusParameter.Controls.Add(Me.tb_Sub_Net_Set_3)
        Me.pg_BusParameter.Controls.Add(Me.tb_Sub_Net_Set_2)
        Me.pg_BusParameter.Controls.Add(Me.tb_Sub_Net_Set_1)
        Me.pg_BusParameter.Controls.Add(Me.tb_ip_set_4)
        Me.pg_BusParameter.Controls.Add(Me.tb_ip_set_3)
        Me.pg_BusParameter.Controls.Add(Me.tb_ip_set_2)
        Me.pg_BusParameter.Controls.Add(Me.tb_ip_set_1)
        Me.pg_BusParameter.Controls.Add(Me.cb_PROFINET)
        Me.pg_BusParameter.Controls.Add(Me.cb_PROFIBUS)
        Me.pg_BusParameter.Controls.Add(Me.cbt_BusPara_Cancel)
        Me.pg_BusParameter.Controls.Add(Me.cbt_BusPara_Send)
        Me.pg_BusParameter.Controls.Add(Me.cbt_IP_Set)
        Me.pg_BusParameter.Name = "pg_BusParameter"
        Me.pg_BusParameter.Size = New System.Drawing.Size(1002, 614)
        Me.pg_BusParameter.Text = "Bus Settings"
        Me.pg_BusParameter.UseVisualStyleBackColor = True
        '
        'pg_Errors
        '
        Me.pg_Errors.Controls.Add(Me.txt_P_Set_LF_5)
        Me.pg_Errors.Controls.Add(Me.txt_P_Set_LF_4)
        Me.pg_Errors.Controls.Add(Me.txt_P_Set_LF_3)
        Me.pg_Errors.Controls.Add(Me.txt_P_Set_LF_2)
        Me.pg_Errors.Controls.Add(Me.txt_P_Set_LF_1)
        Me.pg_Errors.Controls.Add(Me.txt_Voltage_IC_LF_5)
        Me.pg_Errors.Controls.Add(Me.txt_Voltage_IC_LF_4)
        Me.pg_Errors.Controls.Add(Me.txt_Voltage_IC_LF_3)
        Me.pg_Errors.Controls.Add(Me.txt_Voltage_IC_LF_2)
        Me.pg_Errors.Controls.Add(Me.txt_Voltage_IC_LF_1)
        Me.pg_Errors.Controls.Add(Me.txt_freq_LF_5)
        Me.pg_Errors.Controls.Add(Me.txt_freq_LF_4)
        Me.pg_Errors.Controls.Add(Me.txt_freq_LF_3)
        Me.pg_Errors.Controls.Add(Me.txt_freq_LF_2)
        Me.pg_Errors.Controls.Add(Me.txt_freq_LF_1)
        Me.pg_Errors.Controls.Add(Me.txt_Current_LF_5)
        Me.pg_Errors.Controls.Add(Me.txt_Current_LF_4)
        Me.pg_Errors.Controls.Add(Me.txt_Current_LF_3)
        Me.pg_Errors.Controls.Add(Me.txt_Current_LF_2)
        Me.pg_Errors.Controls.Add(Me.txt_Current_LF_1)
        Me.pg_Errors.Controls.Add(Me.txt_Voltage_LF_5)
        Me.pg_Errors.Controls.Add(Me.txt_Voltage_LF_4)
        Me.pg_Errors.Controls.Add(Me.txt_Voltage_LF_3)
        Me.pg_Errors.Controls.Add(Me.txt_Voltage_LF_2)
        Me.pg_Errors.Controls.Add(Me.txt_Voltage_LF_1)
        Me.pg_Errors.Controls.Add(Me.lbl_Stoerung_Letzte_5)
        Me.pg_Errors.Controls.Add(Me.txt_IW_Stoerung_Letzte_5)
        Me.pg_Errors.Controls.Add(Me.lbl_Stoerung_Letzte_4)
        Me.pg_Errors.Controls.Add(Me.txt_IW_Stoerung_Letzte_4)
        Me.pg_Errors.Controls.Add(Me.lbl_Stoerung_Letzte_3)
        Me.pg_Errors.Controls.Add(Me.txt_IW_Stoerung_Letzte_3)
        Me.pg_Errors.Controls.Add(Me.lbl_Stoerung_Letzte_2)
        Me.pg_Errors.Controls.Add(Me.txt_IW_Stoerung_Letzte_2)
        Me.pg_Errors.Controls.Add(Me.lbl_Stoerung_Letzte_1)
        Me.pg_Errors.Controls.Add(Me.txt_IW_Stoerung_Letzte_1)
        Me.pg_Errors.Controls.Add(Me.lbl_Stoerung_Grund_Einschaltsperre)
        Me.pg_Errors.Controls.Add(Me.txt_IW_Stoerung_Grund_Einschaltsperre)
        Me.pg_Errors.Controls.Add(Me.lbl_Warnung_aktuell)
        Me.pg_Errors.Controls.Add(Me.txt_IW_Warnung_aktuell)
        Me.pg_Errors.Controls.Add(Me.lbl_Stoerung_aktuell)
        Me.pg_Errors.Controls.Add(Me.txt_IW_Stoerung_aktuell)
        Me.pg_Errors.Controls.Add(Me.lbl_Errors)
        Me.pg_Errors.Controls.Add(Me.lbl_PW_Error)
        Me.pg_Errors.Name = "pg_Errors"
        Me.pg_Errors.Size = New System.Drawing.Size(1002, 614)
        Me.pg_Errors.Text = "Errors"
        Me.pg_Errors.UseVisualStyleBackColor = True
        '
        'pg_Help
        '
        Me.pg_Help.Controls.Add(Me.tb_Max_Pos_Offset)
        Me.pg_Help.Controls.Add(Me.tb_Min_Pos_Offset)
        Me.pg_Help.Controls.Add(Me.tb_Min_Pos)
        Me.pg_Help.Controls.Add(Me.txt_Prog_FC_Version)
        Me.pg_Help.Controls.Add(Me.tb_Max_Pos)
        Me.pg_Help.Controls.Add(Me.tb_Drehung_51_60P_Hub)
        Me.pg_Help.Controls.Add(Me.tb_Drehung_41_50P_Hub)
        Me.pg_Help.Controls.Add(Me.tb_Drehung_31_40P_Hub)
        Me.pg_Help.Controls.Add(Me.tb_Drehung_21_30P_Hub)
        Me.pg_Help.Controls.Add(Me.tb_Drehung_11_20P_Hub)
        Me.pg_Help.Controls.Add(Me.tb_Drehung_1_10P_Hub)
        Me.pg_Help.Controls.Add(Me.txt_Voltage_Ext_Aout2)
        Me.pg_Help.Controls.Add(Me.txt_Voltage_Ext_Aout1)
        Me.pg_Help.Controls.Add(Me.txt_Voltage_Ext_AIN2)
        Me.pg_Help.Controls.Add(Me.txt_Voltage_Ext_AIN1)
        Me.pg_Help.Controls.Add(Me.txt_Voltage_Pot2)
        Me.pg_Help.Controls.Add(Me.txt_Voltage_Pot1)
        Me.pg_Help.Controls.Add(Me.txt_Status_reason_switch_off)
        Me.pg_Help.Controls.Add(Me.txt_Status_actuell_warning)
        Me.pg_Help.Controls.Add(Me.txt_Status_actuell_error)
        Me.pg_Help.Controls.Add(Me.txt_Stat_customer_error)
        Me.pg_Help.Controls.Add(Me.txt_Stat_Time_out)
        Me.pg_Help.Controls.Add(Me.txt_Stat_system_fault)
        Me.pg_Help.Controls.Add(Me.txt_Stat_loose_Parameter)
        Me.pg_Help.Controls.Add(Me.txt_Stat_Overtemp)
        Me.pg_Help.Controls.Add(Me.txt_Stat_Netzfehler)
        Me.pg_Help.Controls.Add(Me.txt_Stat_Overvoltage)
        Me.pg_Help.Controls.Add(Me.txt_Stat_Overcurrent)
        Me.pg_Help.Controls.Add(Me.txt_Type_Power_FC)
        Me.pg_Help.Controls.Add(Me.txt_Type_Version_FC)
        Me.pg_Help.Controls.Add(Me.txt_Status_DIP_switches)
        Me.pg_Help.Controls.Add(Me.txt_Can_Open_status)
        Me.pg_Help.Controls.Add(Me.txt_Voltage_range_FC)
        Me.pg_Help.Controls.Add(Me.txt_Temp_Inside_FC)
        Me.pg_Help.Controls.Add(Me.txt_Temp_coolingplate_FC)
        Me.pg_Help.Controls.Add(Me.txt_Motor_Auslastung)
        Me.pg_Help.Controls.Add(Me.txt_Proz_Breakresistor)
        Me.pg_Help.Controls.Add(Me.txt_Middle_Voltage)
        Me.pg_Help.Controls.Add(Me.txt_Current_Phase_W)
        Me.pg_Help.Controls.Add(Me.txt_Current_Phase_V)
        Me.pg_Help.Controls.Add(Me.txt_Current_Phase_U)
        Me.pg_Help.Controls.Add(Me.txt_Output_Voltage)
        Me.pg_Help.Controls.Add(Me.txt_Input_Voltage)
        Me.pg_Help.Controls.Add(Me.txt_Unit_in_action)
        Me.pg_Help.Controls.Add(Me.txt_Unit_under_Power)
        Me.pg_Help.Controls.Add(Me.txt_Software_Version3)
        Me.pg_Help.Controls.Add(Me.txt_Software_Version1)
        Me.pg_Help.Controls.Add(Me.txt_Software_Version2)
        Me.pg_Help.Controls.Add(Me.lbl_Help)
        Me.pg_Help.Controls.Add(Me.lb_Version_Name)
        Me.pg_Help.Controls.Add(Me.lbl_CurrentState)
        Me.pg_Help.Controls.Add(Me.txt_IW_PME_Star_Delta_Wiring)
        Me.pg_Help.Controls.Add(Me.tb_Statuswort)
        Me.pg_Help.Controls.Add(Me.tb_Analogausgang_Drehsinn)
        Me.pg_Help.Controls.Add(Me.tb_Analogausgang_Wertebereich)
        Me.pg_Help.Controls.Add(Me.tb_Schaltpunkt_Relais2_Pin9)
        Me.pg_Help.Controls.Add(Me.tb_Schaltpunkt_Relais1_Pin8)
        Me.pg_Help.Controls.Add(Me.tb_Schaltpunkt_Out2_SC_Pin11)
        Me.pg_Help.Controls.Add(Me.tb_Schaltpunkt_Out1_SC_Pin10)
        Me.pg_Help.Controls.Add(Me.tb_Offset_absolut_max_Pos)
        Me.pg_Help.Controls.Add(Me.tb_Offset_absolut_min_Pos)
        Me.pg_Help.Controls.Add(Me.tb_TordaRio_Version_Option)
        Me.pg_Help.Controls.Add(Me.tb_Reserve_54)
        Me.pg_Help.Controls.Add(Me.tb_Reserve_53)
        Me.pg_Help.Controls.Add(Me.tb_Reserve_52)
        Me.pg_Help.Controls.Add(Me.tb_Software_Version_EPS_Can)
        Me.pg_Help.Controls.Add(Me.tb_Serien_Nr_EPS_Can)
        Me.pg_Help.Controls.Add(Me.tb_Fehlermeldung)
        Me.pg_Help.Controls.Add(Me.tb_max_Pos_ueberschritten)
        Me.pg_Help.Controls.Add(Me.tb_min_Pos_unterschritten)
        Me.pg_Help.Controls.Add(Me.tb_Anzahl_Pos_Ausgefahren_erreicht)
        Me.pg_Help.Controls.Add(Me.tb_Anzahl_Pos_Eingefahren_erreicht)
        Me.pg_Help.Controls.Add(Me.tb_Reserve44)
        Me.pg_Help.Controls.Add(Me.tb_Anzahl_Umdrehungen_10000000)
        Me.pg_Help.Controls.Add(Me.tb_Anzahl_Umdrehungen_1000)
        Me.pg_Help.Controls.Add(Me.tb_Betriebstunden_in_Betrieb)
        Me.pg_Help.Controls.Add(Me.tb_Betriebsstunden_EPS)
        Me.pg_Help.Controls.Add(Me.tb_Drehung_91_100P_Hub)
        Me.pg_Help.Controls.Add(Me.tb_Drehung_81_90P_Hub)
        Me.pg_Help.Controls.Add(Me.tb_Drehung_71_80P_Hub)
        Me.pg_Help.Controls.Add(Me.tb_Drehung_61_70P_Hub)
        Me.pg_Help.Controls.Add(Me.tb_613_29)
        Me.pg_Help.Controls.Add(Me.tb_613_28)
        Me.pg_Help.Controls.Add(Me.tb_613_27)
        Me.pg_Help.Controls.Add(Me.tb_613_26)
        Me.pg_Help.Controls.Add(Me.tb_613_25)
        Me.pg_Help.Controls.Add(Me.tb_613_24)
        Me.pg_Help.Controls.Add(Me.tb_613_23)
        Me.pg_Help.Controls.Add(Me.tb_613_22)
        Me.pg_Help.Controls.Add(Me.tb_613_21)
        Me.pg_Help.Controls.Add(Me.tb_613_20)
        Me.pg_Help.Name = "pg_Help"
        Me.pg_Help.Size = New System.Drawing.Size(1002, 614)
        Me.pg_Help.Text = "Help"
        Me.pg_Help.UseVisualStyleBackColor = True
        '
        'pg_CylinderSettings
        '
        Me.pg_CylinderSettings.Controls.Add(Me.lbl_CS_ParA_max_Pos)
        Me.pg_CylinderSettings.Controls.Add(Me.lbl_CS_ParA_min_Pos)
        Me.pg_CylinderSettings.Controls.Add(Me.lbl_special_password)
        Me.pg_CylinderSettings.Controls.Add(Me.tb_s_p)
        Me.pg_CylinderSettings.Controls.Add(Me.txt_IW_ParA_Bremsenwiderstand_Chopper)
        Me.pg_CylinderSettings.Controls.Add(Me.nud_ParA_Bremsenwiderstand_Chopper)
        Me.pg_CylinderSettings.Controls.Add(Me.txt_IW_ParA_Bremsenwiderstand_Leistung)
        Me.pg_CylinderSettings.Controls.Add(Me.nud_ParA_Bremsenwiderstand_Leistung)
        Me.pg_CylinderSettings.Controls.Add(Me.txt_IW_ParA_Bremsenwiderstand_Wert)
        Me.pg_CylinderSettings.Controls.Add(Me.nud_ParA_Bremsenwiderstand_Wert)
        Me.pg_CylinderSettings.Controls.Add(Me.txt_IW_ParA_Geber_Motor_Untersetzung)
        Me.pg_CylinderSettings.Controls.Add(Me.nud_ParA_Geber_Motor_Untersetzung)
        Me.pg_CylinderSettings.Controls.Add(Me.txt_IW_ParA_Geber_Motor_Uebersetzung)
        Me.pg_CylinderSettings.Controls.Add(Me.nud_ParA_Geber_Motor_Uebersetzung)
        Me.pg_CylinderSettings.Controls.Add(Me.txt_IW_ParA_max_Pos_Offset)
        Me.pg_CylinderSettings.Controls.Add(Me.lbl_ParA_min_Pos_offset)
        Me.pg_CylinderSettings.Controls.Add(Me.txt_IW_ParA_min_Pos_Offset)
        Me.pg_CylinderSettings.Controls.Add(Me.lbl_ParA_Rotation_A_B)
        Me.pg_CylinderSettings.Controls.Add(Me.txt_IW_ParA_Rotation_A_B)
        Me.pg_CylinderSettings.Controls.Add(Me.cbo_ParA_Rotation_A_B)
        Me.pg_CylinderSettings.Controls.Add(Me.lbl_ParA_G_Untersetzung)
        Me.pg_CylinderSettings.Controls.Add(Me.txt_IW_ParA_G_Untersetzung)
        Me.pg_CylinderSettings.Controls.Add(Me.nud_ParA_G_Untersetzung)
        Me.pg_CylinderSettings.Controls.Add(Me.lbl_ParA_G_Uebersetzung)
        Me.pg_CylinderSettings.Controls.Add(Me.txt_IW_ParA_G_Uebersetzung)
        Me.pg_CylinderSettings.Controls.Add(Me.nud_ParA_G_Uebersetzung)
        Me.pg_CylinderSettings.Controls.Add(Me.lbl_ParA_SpeicherMode)
        Me.pg_CylinderSettings.Controls.Add(Me.txt_IW_ParA_SpeicherMode)
        Me.pg_CylinderSettings.Controls.Add(Me.nud_ParA_SpeicherMode)
        Me.pg_CylinderSettings.Controls.Add(Me.lbl_ParA_Motor_Parameteridentifikation)
        Me.pg_CylinderSettings.Controls.Add(Me.txt_IW_ParA_Motor_Parameteridentifikation)
        Me.pg_CylinderSettings.Controls.Add(Me.cbo_ParA_Motor_Parameteridentifikation)
        Me.pg_CylinderSettings.Controls.Add(Me.lbl_ParA_M_Stator_Widerstand)
        Me.pg_CylinderSettings.Controls.Add(Me.txt_IW_ParA_M_Stator_Widerstand)
        Me.pg_CylinderSettings.Controls.Add(Me.nud_ParA_M_Stator_Widerstand)
        Me.pg_CylinderSettings.Controls.Add(Me.lbl_ParA_M_Motorschaltung)
        Me.pg_CylinderSettings.Controls.Add(Me.txt_IW_ParA_M_Motorschaltung)
        Me.pg_CylinderSettings.Controls.Add(Me.cbo_ParA_M_Motorschaltung)
        Me.pg_CylinderSettings.Controls.Add(Me.lbl_ParA_M_cos_phi)
        Me.pg_CylinderSettings.Controls.Add(Me.txt_IW_ParA_M_cos_phi)
        Me.pg_CylinderSettings.Controls.Add(Me.nud_ParA_M_cos_phi)
        Me.pg_CylinderSettings.Controls.Add(Me.lbl_ParA_M_Nennleistung)
        Me.pg_CylinderSettings.Controls.Add(Me.txt_IW_ParA_M_Nennleistung)
        Me.pg_CylinderSettings.Controls.Add(Me.nud_ParA_M_Nennleistung)
        Me.pg_CylinderSettings.Controls.Add(Me.lbl_ParA_M_Nennspannung)
        Me.pg_CylinderSettings.Controls.Add(Me.txt_IW_ParA_M_Nennspannung)
        Me.pg_CylinderSettings.Controls.Add(Me.nud_ParA_M_Nennspannung)
        Me.pg_CylinderSettings.Controls.Add(Me.lbl_ParA_M_Nennstrom)
        Me.pg_CylinderSettings.Controls.Add(Me.txt_IW_ParA_M_Nennstrom)
        Me.pg_CylinderSettings.Controls.Add(Me.nud_ParA_M_Nennstrom)
        Me.pg_CylinderSettings.Controls.Add(Me.lbl_ParA_M_Nenndrehzahl)
        Me.pg_CylinderSettings.Controls.Add(Me.txt_IW_ParA_M_Nenndrehzahl)
        Me.pg_CylinderSettings.Controls.Add(Me.nud_ParA_M_Nenndrehzahl)
        Me.pg_CylinderSettings.Controls.Add(Me.lbl_ParA_M_Nennfrequenz)
        Me.pg_CylinderSettings.Controls.Add(Me.txt_IW_ParA_M_Nennfrequenz)
        Me.pg_CylinderSettings.Controls.Add(Me.nud_ParA_M_Nennfrequenz)
        Me.pg_CylinderSettings.Controls.Add(Me.lbl_ParA_Drehmoment)
        Me.pg_CylinderSettings.Controls.Add(Me.txt_IW_ParA_Drehmoment)
        Me.pg_CylinderSettings.Controls.Add(Me.nud_ParA_Drehmoment)
        Me.pg_CylinderSettings.Controls.Add(Me.lbl_ParA_max_Frequenz)
        Me.pg_CylinderSettings.Controls.Add(Me.txt_IW_ParA_max_Frequenz)
        Me.pg_CylinderSettings.Controls.Add(Me.nud_ParA_max_Frequenz)
        Me.pg_CylinderSettings.Controls.Add(Me.lbl_ParA_min_Frequenz)
        Me.pg_CylinderSettings.Controls.Add(Me.txt_IW_ParA_min_Frequenz)
        Me.pg_CylinderSettings.Controls.Add(Me.nud_ParA_min_Frequenz)
        Me.pg_CylinderSettings.Controls.Add(Me.txt_IW_ParA_max_Pos)
        Me.pg_CylinderSettings.Controls.Add(Me.nud_ParA_max_Pos)
        Me.pg_CylinderSettings.Controls.Add(Me.txt_IW_ParA_min_Pos)
        Me.pg_CylinderSettings.Controls.Add(Me.nud_ParA_min_Pos)
        Me.pg_CylinderSettings.Controls.Add(Me.lbl_ParA_Bremsen_Widerstand_Chopper)
        Me.pg_CylinderSettings.Controls.Add(Me.lbl_ParA_Bremsen_Widerstand_Leistung)
        Me.pg_CylinderSettings.Controls.Add(Me.lbl_ParA_Bremsen_Widerstand_Wert)
        Me.pg_CylinderSettings.Controls.Add(Me.nud_off_abs_max_pos)
        Me.pg_CylinderSettings.Controls.Add(Me.lbl_ParA_max_Pos_Offeset)
        Me.pg_CylinderSettings.Controls.Add(Me.nud_off_abs_min_pos)
        Me.pg_CylinderSettings.Controls.Add(Me.lbl_CylinderSettings)
        Me.pg_CylinderSettings.Controls.Add(Me.lbl_ParA_G_Ubersetzung_Motor_Geber2)
        Me.pg_CylinderSettings.Controls.Add(Me.lbl_ParA_G_Ubersetzung_Motor_Geber1)
        Me.pg_CylinderSettings.Controls.Add(Me.Nud_Reset_Encoder_Value)
        Me.pg_CylinderSettings.Controls.Add(Me.lbl_reset_passwort)
        Me.pg_CylinderSettings.Controls.Add(Me.tb_r_p)
        Me.pg_CylinderSettings.Controls.Add(Me.cbt_Reset_Encoder)
        Me.pg_CylinderSettings.Controls.Add(Me.cbt_Werkseinstellung_programmieren)
        Me.pg_CylinderSettings.Controls.Add(Me.cbt_WelletraSett_Cancel)
        Me.pg_CylinderSettings.Controls.Add(Me.cbt_WelletraSett_Send)
        Me.pg_CylinderSettings.Controls.Add(Me.bt_Parameter_for_teststation)
        Me.pg_CylinderSettings.Controls.Add(Me.gb_AdditionalFunctions)
        Me.pg_CylinderSettings.Name = "pg_CylinderSettings"
        Me.pg_CylinderSettings.Size = New System.Drawing.Size(1002, 614)
        Me.pg_CylinderSettings.Text = "Actuator Settings"
        Me.pg_CylinderSettings.UseVisualStyleBackColor = True
        '
        'lbl_dataset
        '
        Me.lbl_dataset.Location = New System.Drawing.Point(6, 6)
        Me.lbl_dataset.Name = "lbl_dataset"
        Me.lbl_dataset.Size = New System.Drawing.Size(150, 20)
        Me.lbl_dataset.Text = "dataset"
        '
        'lb_password
        '
        Me.lb_password.Location = New System.Drawing.Point(162, 6)
        Me.lb_password.Name = "lb_password"
        Me.lb_password.Size = New System.Drawing.Size(150, 20)
        Me.lb_password.Text = "password"
        '
        'tb_password
        '
        Me.tb_password.Location = New System.Drawing.Point(318, 6)
        Me.tb_password.Name = "tb_password"
        Me.tb_password.Size = New System.Drawing.Size(70, 20)
        '
        'lb_company_Name
        '
        Me.lb_company_Name.Location = New System.Drawing.Point(394, 6)
        Me.lb_company_Name.Name = "lb_company_Name"
        Me.lb_company_Name.Size = New System.Drawing.Size(150, 20)
        Me.lb_company_Name.Text = "company Name"
        '
        'tb_IW_Type_FC_P999
        '
        Me.tb_IW_Type_FC_P999.Location = New System.Drawing.Point(550, 6)
        Me.tb_IW_Type_FC_P999.Name = "tb_IW_Type_FC_P999"
        Me.tb_IW_Type_FC_P999.Size = New System.Drawing.Size(70, 20)
        Me.tb_IW_Type_FC_P999.Text = "0"
        '
        'tb_IW_Type_FC_P744
        '
        Me.tb_IW_Type_FC_P744.Location = New System.Drawing.Point(626, 6)
        Me.tb_IW_Type_FC_P744.Name = "tb_IW_Type_FC_P744"
        Me.tb_IW_Type_FC_P744.Size = New System.Drawing.Size(70, 20)
        Me.tb_IW_Type_FC_P744.Text = "0"
        '
        'lbl_type_of_FC
        '
        Me.lbl_type_of_FC.Location = New System.Drawing.Point(6, 32)
        Me.lbl_type_of_FC.Name = "lbl_type_of_FC"
        Me.lbl_type_of_FC.Size = New System.Drawing.Size(150, 20)
        Me.lbl_type_of_FC.Text = "type of FC"
        '
        'tb_Type_of_FC
        '
        Me.tb_Type_of_FC.Location = New System.Drawing.Point(162, 32)
        Me.tb_Type_of_FC.Name = "tb_Type_of_FC"
        Me.tb_Type_of_FC.Size = New System.Drawing.Size(70, 20)
        '
        'lbl_pol_number
        '
        Me.lbl_pol_number.Location = New System.Drawing.Point(6, 6)
        Me.lbl_pol_number.Name = "lbl_pol_number"
        Me.lbl_pol_number.Size = New System.Drawing.Size(150, 20)
        Me.lbl_pol_number.Text = "pol number"
        '
        'cbo_ParA_Motor_Polzahl
        '
        Me.cbo_ParA_Motor_Polzahl.Location = New System.Drawing.Point(162, 6)
        Me.cbo_ParA_Motor_Polzahl.Items.AddRange(New Object() {"2", "4", "6", "8"})
        Me.cbo_ParA_Motor_Polzahl.Name = "cbo_ParA_Motor_Polzahl"
        Me.cbo_ParA_Motor_Polzahl.Size = New System.Drawing.Size(100, 21)
        '
        'txt_IW_PME_max_Speed
        '
        Me.txt_IW_PME_max_Speed.Location = New System.Drawing.Point(268, 6)
        Me.txt_IW_PME_max_Speed.Name = "txt_IW_PME_max_Speed"
        Me.txt_IW_PME_max_Speed.Size = New System.Drawing.Size(70, 20)
        Me.txt_IW_PME_max_Speed.Text = "0"
        '
        'lbl_PME_Pos2
        '
        Me.lbl_PME_Pos2.Location = New System.Drawing.Point(344, 6)
        Me.lbl_PME_Pos2.Name = "lbl_PME_Pos2"
        Me.lbl_PME_Pos2.Size = New System.Drawing.Size(150, 20)
        Me.lbl_PME_Pos2.Text = "PME Pos2"
        Me.lbl_PME_Pos2.Visible = False
        '
        'txt_IW_PME_Pos2
        '
        Me.txt_IW_PME_Pos2.Location = New System.Drawing.Point(500, 6)
        Me.txt_IW_PME_Pos2.Name = "txt_IW_PME_Pos2"
        Me.txt_IW_PME_Pos2.Size = New System.Drawing.Size(70, 20)
        Me.txt_IW_PME_Pos2.Text = "0"
        Me.txt_IW_PME_Pos2.Visible = False
        '
        'nud_PME_Pos2
        '
        Me.nud_PME_Pos2.Location = New System.Drawing.Point(576, 6)
        Me.nud_PME_Pos2.DecimalPlaces = 3
        Me.nud_PME_Pos2.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.nud_PME_Pos2.Minimum = New Decimal(New Integer() {1000000, 0, 0, -2147483648})
        Me.nud_PME_Pos2.Name = "nud_PME_Pos2"
        Me.nud_PME_Pos2.Size = New System.Drawing.Size(80, 20)
        Me.nud_PME_Pos2.Visible = False
        '
        'lbl_PME_Pos1
        '
        Me.lbl_PME_Pos1.Location = New System.Drawing.Point(6, 32)
        Me.lbl_PME_Pos1.Name = "lbl_PME_Pos1"
        Me.lbl_PME_Pos1.Size = New System.Drawing.Size(150, 20)
        Me.lbl_PME_Pos1.Text = "PME Pos1"
        '
        'txt_IW_PME_Pos1
        '
        Me.txt_IW_PME_Pos1.Location = New System.Drawing.Point(162, 32)
        Me.txt_IW_PME_Pos1.Name = "txt_IW_PME_Pos1"
        Me.txt_IW_PME_Pos1.Size = New System.Drawing.Size(70, 20)
        Me.txt_IW_PME_Pos1.Text = "0"
        '
        'nud_PME_Pos1
        '
        Me.nud_PME_Pos1.Location = New System.Drawing.Point(238, 32)
        Me.nud_PME_Pos1.DecimalPlaces = 3
        Me.nud_PME_Pos1.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.nud_PME_Pos1.Minimum = New Decimal(New Integer() {1000000, 0, 0, -2147483648})
        Me.nud_PME_Pos1.Name = "nud_PME_Pos1"
        Me.nud_PME_Pos1.Size = New System.Drawing.Size(80, 20)
        '
        'lbl_PME_Pos8
        '
        Me.lbl_PME_Pos8.Location = New System.Drawing.Point(324, 32)
        Me.lbl_PME_Pos8.Name = "lbl_PME_Pos8"
        Me.lbl_PME_Pos8.Size = New System.Drawing.Size(150, 20)
        Me.lbl_PME_Pos8.Text = "PME Pos8"
        Me.lbl_PME_Pos8.Visible = False
        '
        'txt_IW_PME_Pos8
        '
        Me.txt_IW_PME_Pos8.Location = New System.Drawing.Point(480, 32)
        Me.txt_IW_PME_Pos8.Name = "txt_IW_PME_Pos8"
        Me.txt_IW_PME_Pos8.Size = New System.Drawing.Size(70, 20)
        Me.txt_IW_PME_Pos8.Text = "0"
        Me.txt_IW_PME_Pos8.Visible = False
        '
        'nud_PME_Pos8
        '
        Me.nud_PME_Pos8.Location = New System.Drawing.Point(556, 32)
        Me.nud_PME_Pos8.DecimalPlaces = 3
        Me.nud_PME_Pos8.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.nud_PME_Pos8.Minimum = New Decimal(New Integer() {1000000, 0, 0, -2147483648})
        Me.nud_PME_Pos8.Name = "nud_PME_Pos8"
        Me.nud_PME_Pos8.Size = New System.Drawing.Size(80, 20)
        Me.nud_PME_Pos8.Visible = False
        '
        'lbl_ParA_max_Pos
        '
        Me.lbl_ParA_max_Pos.Location = New System.Drawing.Point(6, 58)
        Me.lbl_ParA_max_Pos.Name = "lbl_ParA_max_Pos"
        Me.lbl_ParA_max_Pos.Size = New System.Drawing.Size(150, 20)
        Me.lbl_ParA_max_Pos.Text = "ParA max Pos"
        '
        'txt_CS_IW_ParA_max_Pos
        '
        Me.txt_CS_IW_ParA_max_Pos.Location = New System.Drawing.Point(162, 58)
        Me.txt_CS_IW_ParA_max_Pos.Name = "txt_CS_IW_ParA_max_Pos"
        Me.txt_CS_IW_ParA_max_Pos.Size = New System.Drawing.Size(70, 20)
        Me.txt_CS_IW_ParA_max_Pos.Text = "0"
        '
        'lbl_ParA_min_Pos
        '
        Me.lbl_ParA_min_Pos.Location = New System.Drawing.Point(238, 58)
        Me.lbl_ParA_min_Pos.Name = "lbl_ParA_min_Pos"
        Me.lbl_ParA_min_Pos.Size = New System.Drawing.Size(150, 20)
        Me.lbl_ParA_min_Pos.Text = "ParA min Pos"
        '
        'txt_CS_IW_ParA_min_Pos
        '
        Me.txt_CS_IW_ParA_min_Pos.Location = New System.Drawing.Point(394, 58)
        Me.txt_CS_IW_ParA_min_Pos.Name = "txt_CS_IW_ParA_min_Pos"
        Me.txt_CS_IW_ParA_min_Pos.Size = New System.Drawing.Size(70, 20)
        Me.txt_CS_IW_ParA_min_Pos.Text = "0"
        '
        'lbl_PME_Pos7
        '
        Me.lbl_PME_Pos7.Location = New System.Drawing.Point(470, 58)
        Me.lbl_PME_Pos7.Name = "lbl_PME_Pos7"
        Me.lbl_PME_Pos7.Size = New System.Drawing.Size(150, 20)
        Me.lbl_PME_Pos7.Text = "PME Pos7"
        Me.lbl_PME_Pos7.Visible = False
        '
        'txt_IW_PME_Pos7
        '
        Me.txt_IW_PME_Pos7.Location = New System.Drawing.Point(626, 58)
        Me.txt_IW_PME_Pos7.Name = "txt_IW_PME_Pos7"
        Me.txt_IW_PME_Pos7.Size = New System.Drawing.Size(70, 20)
        Me.txt_IW_PME_Pos7.Text = "0"
        Me.txt_IW_PME_Pos7.Visible = False
        '
        'nud_PME_Pos7
        '
        Me.nud_PME_Pos7.Location = New System.Drawing.Point(702, 58)
        Me.nud_PME_Pos7.DecimalPlaces = 3
        Me.nud_PME_Pos7.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.nud_PME_Pos7.Minimum = New Decimal(New Integer() {1000000, 0, 0, -2147483648})
        Me.nud_PME_Pos7.Name = "nud_PME_Pos7"
        Me.nud_PME_Pos7.Size = New System.Drawing.Size(80, 20)
        Me.nud_PME_Pos7.Visible = False
        '
        'lbl_PME_Pos6
        '
        Me.lbl_PME_Pos6.Location = New System.Drawing.Point(6, 84)
        Me.lbl_PME_Pos6.Name = "lbl_PME_Pos6"
        Me.lbl_PME_Pos6.Size = New System.Drawing.Size(150, 20)
        Me.lbl_PME_Pos6.Text = "PME Pos6"
        Me.lbl_PME_Pos6.Visible = False
        '
        'txt_IW_PME_Pos6
        '
        Me.txt_IW_PME_Pos6.Location = New System.Drawing.Point(162, 84)
        Me.txt_IW_PME_Pos6.Name = "txt_IW_PME_Pos6"
        Me.txt_IW_PME_Pos6.Size = New System.Drawing.Size(70, 20)
        Me.txt_IW_PME_Pos6.Text = "0"
        Me.txt_IW_PME_Pos6.Visible = False
        '
        'nud_PME_Pos6
        '
        Me.nud_PME_Pos6.Location = New System.Drawing.Point(238, 84)
        Me.nud_PME_Pos6.DecimalPlaces = 3
        Me.nud_PME_Pos6.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.nud_PME_Pos6.Minimum = New Decimal(New Integer() {1000000, 0, 0, -2147483648})
        Me.nud_PME_Pos6.Name = "nud_PME_Pos6"
        Me.nud_PME_Pos6.Size = New System.Drawing.Size(80, 20)
        Me.nud_PME_Pos6.Visible = False
        '
        'lbl_PME_Pos4
        '
        Me.lbl_PME_Pos4.Location = New System.Drawing.Point(324, 84)
        Me.lbl_PME_Pos4.Name = "lbl_PME_Pos4"
        Me.lbl_PME_Pos4.Size = New System.Drawing.Size(150, 20)
        Me.lbl_PME_Pos4.Text = "PME Pos4"
        Me.lbl_PME_Pos4.Visible = False
        '
        'txt_IW_PME_Pos4
        '
        Me.txt_IW_PME_Pos4.Location = New System.Drawing.Point(480, 84)
        Me.txt_IW_PME_Pos4.Name = "txt_IW_PME_Pos4"
        Me.txt_IW_PME_Pos4.Size = New System.Drawing.Size(70, 20)
        Me.txt_IW_PME_Pos4.Text = "0"
        Me.txt_IW_PME_Pos4.Visible = False
        '
        'nud_PME_Pos4
        '
        Me.nud_PME_Pos4.Location = New System.Drawing.Point(556, 84)
        Me.nud_PME_Pos4.DecimalPlaces = 3
        Me.nud_PME_Pos4.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.nud_PME_Pos4.Minimum = New Decimal(New Integer() {1000000, 0, 0, -2147483648})
        Me.nud_PME_Pos4.Name = "nud_PME_Pos4"
        Me.nud_PME_Pos4.Size = New System.Drawing.Size(80, 20)
        Me.nud_PME_Pos4.Visible = False
        '
        'txt_IW_PME_Rueckmeldung_Vor_PosAusgefahren
        '
        Me.txt_IW_PME_Rueckmeldung_Vor_PosAusgefahren.Location = New System.Drawing.Point(642, 84)
        Me.txt_IW_PME_Rueckmeldung_Vor_PosAusgefahren.Name = "txt_IW_PME_Rueckmeldung_Vor_PosAusgefahren"
        Me.txt_IW_PME_Rueckmeldung_Vor_PosAusgefahren.Size = New System.Drawing.Size(70, 20)
        Me.txt_IW_PME_Rueckmeldung_Vor_PosAusgefahren.Text = "0"
        '
        'txt_IW_PME_Rueckmeldung_Vor_PosEingefahren
        '
        Me.txt_IW_PME_Rueckmeldung_Vor_PosEingefahren.Location = New System.Drawing.Point(718, 84)
        Me.txt_IW_PME_Rueckmeldung_Vor_PosEingefahren.Name = "txt_IW_PME_Rueckmeldung_Vor_PosEingefahren"
        Me.txt_IW_PME_Rueckmeldung_Vor_PosEingefahren.Size = New System.Drawing.Size(70, 20)
        Me.txt_IW_PME_Rueckmeldung_Vor_PosEingefahren.Text = "0"
        '
        'lbl_PME_Poti_Einstellung2
        '
        Me.lbl_PME_Poti_Einstellung2.Location = New System.Drawing.Point(6, 110)
        Me.lbl_PME_Poti_Einstellung2.Name = "lbl_PME_Poti_Einstellung2"
        Me.lbl_PME_Poti_Einstellung2.Size = New System.Drawing.Size(150, 20)
        Me.lbl_PME_Poti_Einstellung2.Text = "PME Poti Einstellung2"
        '
        'txt_IW_PME_Poti_Einstellung2
        '
        Me.txt_IW_PME_Poti_Einstellung2.Location = New System.Drawing.Point(162, 110)
        Me.txt_IW_PME_Poti_Einstellung2.Name = "txt_IW_PME_Poti_Einstellung2"
        Me.txt_IW_PME_Poti_Einstellung2.Size = New System.Drawing.Size(70, 20)
        Me.txt_IW_PME_Poti_Einstellung2.Text = "0"
        '
        'lbl_PME_Verzoegerung
        '
        Me.lbl_PME_Verzoegerung.Location = New System.Drawing.Point(238, 110)
        Me.lbl_PME_Verzoegerung.Name = "lbl_PME_Verzoegerung"
        Me.lbl_PME_Verzoegerung.Size = New System.Drawing.Size(150, 20)
        Me.lbl_PME_Verzoegerung.Text = "PME Verzoegerung"
        '
        'txt_IW_PME_Verzoegerung
        '
        Me.txt_IW_PME_Verzoegerung.Location = New System.Drawing.Point(394, 110)
        Me.txt_IW_PME_Verzoegerung.Name = "txt_IW_PME_Verzoegerung"
        Me.txt_IW_PME_Verzoegerung.Size = New System.Drawing.Size(70, 20)
        Me.txt_IW_PME_Verzoegerung.Text = "0"
        '
        'nud_PME_Verzoegerung
        '
        Me.nud_PME_Verzoegerung.Location = New System.Drawing.Point(470, 110)
        Me.nud_PME_Verzoegerung.DecimalPlaces = 2
        Me.nud_PME_Verzoegerung.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.nud_PME_Verzoegerung.Minimum = New Decimal(New Integer() {1000000, 0, 0, -2147483648})
        Me.nud_PME_Verzoegerung.Name = "nud_PME_Verzoegerung"
        Me.nud_PME_Verzoegerung.Size = New System.Drawing.Size(80, 20)
        '
        'lbl_PME_Beschleunigung
        '
        Me.lbl_PME_Beschleunigung.Location = New System.Drawing.Point(556, 110)
        Me.lbl_PME_Beschleunigung.Name = "lbl_PME_Beschleunigung"
        Me.lbl_PME_Beschleunigung.Size = New System.Drawing.Size(150, 20)
        Me.lbl_PME_Beschleunigung.Text = "PME Beschleunigung"
        '
        'txt_IW_PME_Beschleunigung
        '
        Me.txt_IW_PME_Beschleunigung.Location = New System.Drawing.Point(712, 110)
        Me.txt_IW_PME_Beschleunigung.Name = "txt_IW_PME_Beschleunigung"
        Me.txt_IW_PME_Beschleunigung.Size = New System.Drawing.Size(70, 20)
        Me.txt_IW_PME_Beschleunigung.Text = "0"
        '
        'nud_PME_Beschleunigung
        '
        Me.nud_PME_Beschleunigung.Location = New System.Drawing.Point(788, 110)
        Me.nud_PME_Beschleunigung.DecimalPlaces = 2
        Me.nud_PME_Beschleunigung.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.nud_PME_Beschleunigung.Minimum = New Decimal(New Integer() {1000000, 0, 0, -2147483648})
        Me.nud_PME_Beschleunigung.Name = "nud_PME_Beschleunigung"
        Me.nud_PME_Beschleunigung.Size = New System.Drawing.Size(80, 20)
        '
        'lbl_PME_Poti_Einstellung
        '
        Me.lbl_PME_Poti_Einstellung.Location = New System.Drawing.Point(6, 136)
        Me.lbl_PME_Poti_Einstellung.Name = "lbl_PME_Poti_Einstellung"
        Me.lbl_PME_Poti_Einstellung.Size = New System.Drawing.Size(150, 20)
        Me.lbl_PME_Poti_Einstellung.Text = "PME Poti Einstellung"
        '
        'txt_IW_PME_Poti_Einstellung
        '
        Me.txt_IW_PME_Poti_Einstellung.Location = New System.Drawing.Point(162, 136)
        Me.txt_IW_PME_Poti_Einstellung.Name = "txt_IW_PME_Poti_Einstellung"
        Me.txt_IW_PME_Poti_Einstellung.Size = New System.Drawing.Size(70, 20)
        Me.txt_IW_PME_Poti_Einstellung.Text = "0"
        '
        'lbl_PME_max_frequenz
        '
        Me.lbl_PME_max_frequenz.Location = New System.Drawing.Point(238, 136)
        Me.lbl_PME_max_frequenz.Name = "lbl_PME_max_frequenz"
        Me.lbl_PME_max_frequenz.Size = New System.Drawing.Size(150, 20)
        Me.lbl_PME_max_frequenz.Text = "PME max frequenz"
        '
        'txt_IW_PME_max_Frequenz
        '
        Me.txt_IW_PME_max_Frequenz.Location = New System.Drawing.Point(394, 136)
        Me.txt_IW_PME_max_Frequenz.Name = "txt_IW_PME_max_Frequenz"
        Me.txt_IW_PME_max_Frequenz.Size = New System.Drawing.Size(70, 20)
        Me.txt_IW_PME_max_Frequenz.Text = "0"
        '
        'nud_PME_Max_Frequenz
        '
        Me.nud_PME_Max_Frequenz.Location = New System.Drawing.Point(470, 136)
        Me.nud_PME_Max_Frequenz.DecimalPlaces = 1
        Me.nud_PME_Max_Frequenz.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.nud_PME_Max_Frequenz.Minimum = New Decimal(New Integer() {1000000, 0, 0, -2147483648})
        Me.nud_PME_Max_Frequenz.Name = "nud_PME_Max_Frequenz"
        Me.nud_PME_Max_Frequenz.Size = New System.Drawing.Size(80, 20)
        '
        'lbl_PME_Rueckmeldung_Ausgefahren
        '
        Me.lbl_PME_Rueckmeldung_Ausgefahren.Location = New System.Drawing.Point(556, 136)
        Me.lbl_PME_Rueckmeldung_Ausgefahren.Name = "lbl_PME_Rueckmeldung_Ausgefahren"
        Me.lbl_PME_Rueckmeldung_Ausgefahren.Size = New System.Drawing.Size(150, 20)
        Me.lbl_PME_Rueckmeldung_Ausgefahren.Text = "PME Rueckmeldung Ausgefahren"
        '
        'txt_IW_PME_Rueckmeldung_Ausgefahren
        '
        Me.txt_IW_PME_Rueckmeldung_Ausgefahren.Location = New System.Drawing.Point(712, 136)
        Me.txt_IW_PME_Rueckmeldung_Ausgefahren.Name = "txt_IW_PME_Rueckmeldung_Ausgefahren"
        Me.txt_IW_PME_Rueckmeldung_Ausgefahren.Size = New System.Drawing.Size(70, 20)
        Me.txt_IW_PME_Rueckmeldung_Ausgefahren.Text = "0"
        '
        'nud_PME_Rueckmeldung_Ausgefahren
        '
        Me.nud_PME_Rueckmeldung_Ausgefahren.Location = New System.Drawing.Point(788, 136)
        Me.nud_PME_Rueckmeldung_Ausgefahren.DecimalPlaces = 3
        Me.nud_PME_Rueckmeldung_Ausgefahren.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.nud_PME_Rueckmeldung_Ausgefahren.Minimum = New Decimal(New Integer() {1000000, 0, 0, -2147483648})
        Me.nud_PME_Rueckmeldung_Ausgefahren.Name = "nud_PME_Rueckmeldung_Ausgefahren"
        Me.nud_PME_Rueckmeldung_Ausgefahren.Size = New System.Drawing.Size(80, 20)
        '
        'lbl_PME_Rueckmeldung_Eingefahren
        '
        Me.lbl_PME_Rueckmeldung_Eingefahren.Location = New System.Drawing.Point(6, 162)
        Me.lbl_PME_Rueckmeldung_Eingefahren.Name = "lbl_PME_Rueckmeldung_Eingefahren"
        Me.lbl_PME_Rueckmeldung_Eingefahren.Size = New System.Drawing.Size(150, 20)
        Me.lbl_PME_Rueckmeldung_Eingefahren.Text = "PME Rueckmeldung Eingefahren"
        '
        'txt_IW_PME_Rueckmeldung_Eingefahren
        '
        Me.txt_IW_PME_Rueckmeldung_Eingefahren.Location = New System.Drawing.Point(162, 162)
        Me.txt_IW_PME_Rueckmeldung_Eingefahren.Name = "txt_IW_PME_Rueckmeldung_Eingefahren"
        Me.txt_IW_PME_Rueckmeldung_Eingefahren.Size = New System.Drawing.Size(70, 20)
        Me.txt_IW_PME_Rueckmeldung_Eingefahren.Text = "0"
        '
        'nud_PME_Rueckmeldung_Eingefahren
        '
        Me.nud_PME_Rueckmeldung_Eingefahren.Location = New System.Drawing.Point(238, 162)
        Me.nud_PME_Rueckmeldung_Eingefahren.DecimalPlaces = 3
        Me.nud_PME_Rueckmeldung_Eingefahren.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.nud_PME_Rueckmeldung_Eingefahren.Minimum = New Decimal(New Integer() {1000000, 0, 0, -2147483648})
        Me.nud_PME_Rueckmeldung_Eingefahren.Name = "nud_PME_Rueckmeldung_Eingefahren"
        Me.nud_PME_Rueckmeldung_Eingefahren.Size = New System.Drawing.Size(80, 20)
        '
        'lbl_PME_Pos_Ausgefahren
        '
        Me.lbl_PME_Pos_Ausgefahren.Location = New System.Drawing.Point(324, 162)
        Me.lbl_PME_Pos_Ausgefahren.Name = "lbl_PME_Pos_Ausgefahren"
        Me.lbl_PME_Pos_Ausgefahren.Size = New System.Drawing.Size(150, 20)
        Me.lbl_PME_Pos_Ausgefahren.Text = "PME Pos Ausgefahren"
        '
        'txt_IW_PME_Pos_Ausgefahren
        '
        Me.txt_IW_PME_Pos_Ausgefahren.Location = New System.Drawing.Point(480, 162)
        Me.txt_IW_PME_Pos_Ausgefahren.Name = "txt_IW_PME_Pos_Ausgefahren"
        Me.txt_IW_PME_Pos_Ausgefahren.Size = New System.Drawing.Size(70, 20)
        Me.txt_IW_PME_Pos_Ausgefahren.Text = "0"
        '
        'nud_PME_Pos_Ausgefahren
        '
        Me.nud_PME_Pos_Ausgefahren.Location = New System.Drawing.Point(556, 162)
        Me.nud_PME_Pos_Ausgefahren.DecimalPlaces = 3
        Me.nud_PME_Pos_Ausgefahren.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.nud_PME_Pos_Ausgefahren.Minimum = New Decimal(New Integer() {1000000, 0, 0, -2147483648})
        Me.nud_PME_Pos_Ausgefahren.Name = "nud_PME_Pos_Ausgefahren"
        Me.nud_PME_Pos_Ausgefahren.Size = New System.Drawing.Size(80, 20)
        '
        'lbl_PME_Pos_Eingefahren
        '
        Me.lbl_PME_Pos_Eingefahren.Location = New System.Drawing.Point(6, 188)
        Me.lbl_PME_Pos_Eingefahren.Name = "lbl_PME_Pos_Eingefahren"
        Me.lbl_PME_Pos_Eingefahren.Size = New System.Drawing.Size(150, 20)
        Me.lbl_PME_Pos_Eingefahren.Text = "PME Pos Eingefahren"
        '
        'txt_IW_PME_Pos_Eingefahren
        '
        Me.txt_IW_PME_Pos_Eingefahren.Location = New System.Drawing.Point(162, 188)
        Me.txt_IW_PME_Pos_Eingefahren.Name = "txt_IW_PME_Pos_Eingefahren"
        Me.txt_IW_PME_Pos_Eingefahren.Size = New System.Drawing.Size(70, 20)
        Me.txt_IW_PME_Pos_Eingefahren.Text = "0"
        '
        'nud_PME_Pos_Eingefahren
        '
        Me.nud_PME_Pos_Eingefahren.Location = New System.Drawing.Point(238, 188)
        Me.nud_PME_Pos_Eingefahren.DecimalPlaces = 3
        Me.nud_PME_Pos_Eingefahren.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.nud_PME_Pos_Eingefahren.Minimum = New Decimal(New Integer() {1000000, 0, 0, -2147483648})
        Me.nud_PME_Pos_Eingefahren.Name = "nud_PME_Pos_Eingefahren"
        Me.nud_PME_Pos_Eingefahren.Size = New System.Drawing.Size(80, 20)
        '
        'lbl_PME_max_Geschwindigkeit
        '
        Me.lbl_PME_max_Geschwindigkeit.Location = New System.Drawing.Point(324, 188)
        Me.lbl_PME_max_Geschwindigkeit.Name = "lbl_PME_max_Geschwindigkeit"
        Me.lbl_PME_max_Geschwindigkeit.Size = New System.Drawing.Size(150, 20)
        Me.lbl_PME_max_Geschwindigkeit.Text = "PME max Geschwindigkeit"
        '
        'lbl_CS_comment_min_Pos
        '
        Me.lbl_CS_comment_min_Pos.Location = New System.Drawing.Point(480, 188)
        Me.lbl_CS_comment_min_Pos.Name = "lbl_CS_comment_min_Pos"
        Me.lbl_CS_comment_min_Pos.Size = New System.Drawing.Size(150, 20)
        Me.lbl_CS_comment_min_Pos.Text = "CS comment min Pos"
        '
        'lbl_CS_comment_max_Pos
        '
        Me.lbl_CS_comment_max_Pos.Location = New System.Drawing.Point(6, 214)
        Me.lbl_CS_comment_max_Pos.Name = "lbl_CS_comment_max_Pos"
        Me.lbl_CS_comment_max_Pos.Size = New System.Drawing.Size(150, 20)
        Me.lbl_CS_comment_max_Pos.Text = "CS comment max Pos"
        '
        'nud_PME_Rueckmeldung_VorPosAusgefahren
        '
        Me.nud_PME_Rueckmeldung_VorPosAusgefahren.Location = New System.Drawing.Point(162, 214)
        Me.nud_PME_Rueckmeldung_VorPosAusgefahren.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.nud_PME_Rueckmeldung_VorPosAusgefahren.Minimum = New Decimal(New Integer() {1000000, 0, 0, -2147483648})
        Me.nud_PME_Rueckmeldung_VorPosAusgefahren.Name = "nud_PME_Rueckmeldung_VorPosAusgefahren"
        Me.nud_PME_Rueckmeldung_VorPosAusgefahren.Size = New System.Drawing.Size(80, 20)
        '
        'nud_PME_Rueckmeldung_VorPosEingefahren
        '
        Me.nud_PME_Rueckmeldung_VorPosEingefahren.Location = New System.Drawing.Point(248, 214)
        Me.nud_PME_Rueckmeldung_VorPosEingefahren.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.nud_PME_Rueckmeldung_VorPosEingefahren.Minimum = New Decimal(New Integer() {1000000, 0, 0, -2147483648})
        Me.nud_PME_Rueckmeldung_VorPosEingefahren.Name = "nud_PME_Rueckmeldung_VorPosEingefahren"
        Me.nud_PME_Rueckmeldung_VorPosEingefahren.Size = New System.Drawing.Size(80, 20)
        '
        'lbl_CustomerSettings
        '
        Me.lbl_CustomerSettings.Location = New System.Drawing.Point(334, 214)
        Me.lbl_CustomerSettings.Name = "lbl_CustomerSettings"
        Me.lbl_CustomerSettings.Size = New System.Drawing.Size(150, 20)
        Me.lbl_CustomerSettings.Text = "CustomerSettings"
        '
        'lbl_PME_max_Force
        '
        Me.lbl_PME_max_Force.Location = New System.Drawing.Point(490, 214)
        Me.lbl_PME_max_Force.Name = "lbl_PME_max_Force"
        Me.lbl_PME_max_Force.Size = New System.Drawing.Size(150, 20)
        Me.lbl_PME_max_Force.Text = "PME max Force"
        '
        'txt_IW_PME_max_Force
        '
        Me.txt_IW_PME_max_Force.Location = New System.Drawing.Point(646, 214)
        Me.txt_IW_PME_max_Force.Name = "txt_IW_PME_max_Force"
        Me.txt_IW_PME_max_Force.Size = New System.Drawing.Size(70, 20)
        Me.txt_IW_PME_max_Force.Text = "0"
        '
        'nud_PME_Max_Force
        '
        Me.nud_PME_Max_Force.Location = New System.Drawing.Point(722, 214)
        Me.nud_PME_Max_Force.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.nud_PME_Max_Force.Minimum = New Decimal(New Integer() {1000000, 0, 0, -2147483648})
        Me.nud_PME_Max_Force.Name = "nud_PME_Max_Force"
        Me.nud_PME_Max_Force.Size = New System.Drawing.Size(80, 20)
        '
        'txt_IW_PME_Frequenz_retracted_position
        '
        Me.txt_IW_PME_Frequenz_retracted_position.Location = New System.Drawing.Point(808, 214)
        Me.txt_IW_PME_Frequenz_retracted_position.Name = "txt_IW_PME_Frequenz_retracted_position"
        Me.txt_IW_PME_Frequenz_retracted_position.Size = New System.Drawing.Size(70, 20)
        Me.txt_IW_PME_Frequenz_retracted_position.Text = "0"
        Me.txt_IW_PME_Frequenz_retracted_position.Visible = False
        '
        'nud_PME_Frequenz_retracted_position
        '
        Me.nud_PME_Frequenz_retracted_position.Location = New System.Drawing.Point(884, 214)
        Me.nud_PME_Frequenz_retracted_position.DecimalPlaces = 1
        Me.nud_PME_Frequenz_retracted_position.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.nud_PME_Frequenz_retracted_position.Minimum = New Decimal(New Integer() {1000000, 0, 0, -2147483648})
        Me.nud_PME_Frequenz_retracted_position.Name = "nud_PME_Frequenz_retracted_position"
        Me.nud_PME_Frequenz_retracted_position.Size = New System.Drawing.Size(80, 20)
        Me.nud_PME_Frequenz_retracted_position.Visible = False
        '
        'lbl_frequecy_retracted_position
        '
        Me.lbl_frequecy_retracted_position.Location = New System.Drawing.Point(6, 240)
        Me.lbl_frequecy_retracted_position.Name = "lbl_frequecy_retracted_position"
        Me.lbl_frequecy_retracted_position.Size = New System.Drawing.Size(150, 20)
        Me.lbl_frequecy_retracted_position.Text = "frequecy retracted position"
        Me.lbl_frequecy_retracted_position.Visible = False
        '
        'txt_IW_PME_Frequenz_extended_position
        '
        Me.txt_IW_PME_Frequenz_extended_position.Location = New System.Drawing.Point(162, 240)
        Me.txt_IW_PME_Frequenz_extended_position.Name = "txt_IW_PME_Frequenz_extended_position"
        Me.txt_IW_PME_Frequenz_extended_position.Size = New System.Drawing.Size(70, 20)
        Me.txt_IW_PME_Frequenz_extended_position.Text = "0"
        Me.txt_IW_PME_Frequenz_extended_position.Visible = False
        '
        'nud_PME_Frequenz_extended_position
        '
        Me.nud_PME_Frequenz_extended_position.Location = New System.Drawing.Point(238, 240)
        Me.nud_PME_Frequenz_extended_position.DecimalPlaces = 1
        Me.nud_PME_Frequenz_extended_position.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.nud_PME_Frequenz_extended_position.Minimum = New Decimal(New Integer() {1000000, 0, 0, -2147483648})
        Me.nud_PME_Frequenz_extended_position.Name = "nud_PME_Frequenz_extended_position"
        Me.nud_PME_Frequenz_extended_position.Size = New System.Drawing.Size(80, 20)
        Me.nud_PME_Frequenz_extended_position.Visible = False
        '
        'lbl_frequecy_extended_position
        '
        Me.lbl_frequecy_extended_position.Location = New System.Drawing.Point(324, 240)
        Me.lbl_frequecy_extended_position.Name = "lbl_frequecy_extended_position"
        Me.lbl_frequecy_extended_position.Size = New System.Drawing.Size(150, 20)
        Me.lbl_frequecy_extended_position.Text = "frequecy extended position"
        Me.lbl_frequecy_extended_position.Visible = False
        '
        'lb_2Speed
        '
        Me.lb_2Speed.Location = New System.Drawing.Point(480, 240)
        Me.lb_2Speed.Name = "lb_2Speed"
        Me.lb_2Speed.Size = New System.Drawing.Size(150, 20)
        Me.lb_2Speed.Text = "2Speed"
        '
        'cb_Option_2_different_Speeds
        '
        Me.cb_Option_2_different_Speeds.Location = New System.Drawing.Point(636, 240)
        Me.cb_Option_2_different_Speeds.Name = "cb_Option_2_different_Speeds"
        Me.cb_Option_2_different_Speeds.Size = New System.Drawing.Size(190, 20)
        Me.cb_Option_2_different_Speeds.Text = "Option 2 different Speeds"
        '
        'Lbl_IW_PME_Real_Frequency_Less_than_Programmed
        '
        Me.Lbl_IW_PME_Real_Frequency_Less_than_Programmed.Location = New System.Drawing.Point(6, 266)
        Me.Lbl_IW_PME_Real_Frequency_Less_than_Programmed.Name = "Lbl_IW_PME_Real_Frequency_Less_than_Programmed"
        Me.Lbl_IW_PME_Real_Frequency_Less_than_Programmed.Size = New System.Drawing.Size(150, 20)
        Me.Lbl_IW_PME_Real_Frequency_Less_than_Programmed.Text = "IW PME Real Frequency Less than Programmed"
        '
        'cbt_CustSett_Cancel
        '
        Me.cbt_CustSett_Cancel.Location = New System.Drawing.Point(162, 266)
        Me.cbt_CustSett_Cancel.Name = "cbt_CustSett_Cancel"
        Me.cbt_CustSett_Cancel.Size = New System.Drawing.Size(120, 23)
        Me.cbt_CustSett_Cancel.Text = "CustSett Cancel"
        '
        'cbt_CustSett_Send
        '
        Me.cbt_CustSett_Send.Location = New System.Drawing.Point(288, 266)
        Me.cbt_CustSett_Send.Name = "cbt_CustSett_Send"
        Me.cbt_CustSett_Send.Size = New System.Drawing.Size(120, 23)
        Me.cbt_CustSett_Send.Text = "CustSett Send"
        '
        'lbl_Comment_value_rotation_1
        '
        Me.lbl_Comment_value_rotation_1.Location = New System.Drawing.Point(6, 6)
        Me.lbl_Comment_value_rotation_1.Name = "lbl_Comment_value_rotation_1"
        Me.lbl_Comment_value_rotation_1.Size = New System.Drawing.Size(150, 20)
        Me.lbl_Comment_value_rotation_1.Text = "Comment value rotation 1"
        '
        'lbl_Comment_value_rotation_0
        '
        Me.lbl_Comment_value_rotation_0.Location = New System.Drawing.Point(162, 6)
        Me.lbl_Comment_value_rotation_0.Name = "lbl_Comment_value_rotation_0"
        Me.lbl_Comment_value_rotation_0.Size = New System.Drawing.Size(150, 20)
        Me.lbl_Comment_value_rotation_0.Text = "Comment value rotation 0"
        '
        'lbl_Comment_value_Range_Aout_1
        '
        Me.lbl_Comment_value_Range_Aout_1.Location = New System.Drawing.Point(318, 6)
        Me.lbl_Comment_value_Range_Aout_1.Name = "lbl_Comment_value_Range_Aout_1"
        Me.lbl_Comment_value_Range_Aout_1.Size = New System.Drawing.Size(150, 20)
        Me.lbl_Comment_value_Range_Aout_1.Text = "Comment value Range Aout 1"
        '
        'lbl_Comment_value_Range_Aout_0
        '
        Me.lbl_Comment_value_Range_Aout_0.Location = New System.Drawing.Point(474, 6)
        Me.lbl_Comment_value_Range_Aout_0.Name = "lbl_Comment_value_Range_Aout_0"
        Me.lbl_Comment_value_Range_Aout_0.Size = New System.Drawing.Size(150, 20)
        Me.lbl_Comment_value_Range_Aout_0.Text = "Comment value Range Aout 0"
        '
        'nud_PME_Parameter_Wert
        '
        Me.nud_PME_Parameter_Wert.Location = New System.Drawing.Point(234, 306)
        Me.nud_PME_Parameter_Wert.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.nud_PME_Parameter_Wert.Minimum = New Decimal(New Integer() {1000000, 0, 0, -2147483648})
        Me.nud_PME_Parameter_Wert.Name = "nud_PME_Parameter_Wert"
        Me.nud_PME_Parameter_Wert.Size = New System.Drawing.Size(80, 20)
        '
        'nud_PME_Parameter_Faktor
        '
        Me.nud_PME_Parameter_Faktor.Location = New System.Drawing.Point(320, 306)
        Me.nud_PME_Parameter_Faktor.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.nud_PME_Parameter_Faktor.Minimum = New Decimal(New Integer() {1000000, 0, 0, -2147483648})
        Me.nud_PME_Parameter_Faktor.Name = "nud_PME_Parameter_Faktor"
        Me.nud_PME_Parameter_Faktor.Size = New System.Drawing.Size(80, 20)
        Me.nud_PME_Parameter_Faktor.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'lbl_Parameter_Wert
        '
        Me.lbl_Parameter_Wert.Location = New System.Drawing.Point(6, 306)
        Me.lbl_Parameter_Wert.Name = "lbl_Parameter_Wert"
        Me.lbl_Parameter_Wert.Size = New System.Drawing.Size(150, 20)
        Me.lbl_Parameter_Wert.Text = "Parameter Wert"
        '
        'txt_IW_Parameter_Wert
        '
        Me.txt_IW_Parameter_Wert.Location = New System.Drawing.Point(160, 306)
        Me.txt_IW_Parameter_Wert.Name = "txt_IW_Parameter_Wert"
        Me.txt_IW_Parameter_Wert.Size = New System.Drawing.Size(70, 20)
        Me.txt_IW_Parameter_Wert.Text = "0"
        '
        'lbl_PME_Bremsenlueftzeit
        '
        Me.lbl_PME_Bremsenlueftzeit.Location = New System.Drawing.Point(238, 32)
        Me.lbl_PME_Bremsenlueftzeit.Name = "lbl_PME_Bremsenlueftzeit"
        Me.lbl_PME_Bremsenlueftzeit.Size = New System.Drawing.Size(150, 20)
        Me.lbl_PME_Bremsenlueftzeit.Text = "PME Bremsenlueftzeit"
        '
        'txt_IW_PME_Bremsenlueftzeit
        '
        Me.txt_IW_PME_Bremsenlueftzeit.Location = New System.Drawing.Point(394, 32)
        Me.txt_IW_PME_Bremsenlueftzeit.Name = "txt_IW_PME_Bremsenlueftzeit"
        Me.txt_IW_PME_Bremsenlueftzeit.Size = New System.Drawing.Size(70, 20)
        Me.txt_IW_PME_Bremsenlueftzeit.Text = "0"
        '
        'nud_PME_Bremsenlueftzeit
        '
        Me.nud_PME_Bremsenlueftzeit.Location = New System.Drawing.Point(470, 32)
        Me.nud_PME_Bremsenlueftzeit.DecimalPlaces = 2
        Me.nud_PME_Bremsenlueftzeit.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.nud_PME_Bremsenlueftzeit.Minimum = New Decimal(New Integer() {1000000, 0, 0, -2147483648})
        Me.nud_PME_Bremsenlueftzeit.Name = "nud_PME_Bremsenlueftzeit"
        Me.nud_PME_Bremsenlueftzeit.Size = New System.Drawing.Size(80, 20)
        '
        'lbl_PME_Bremseneinfallzeit
        '
        Me.lbl_PME_Bremseneinfallzeit.Location = New System.Drawing.Point(556, 32)
        Me.lbl_PME_Bremseneinfallzeit.Name = "lbl_PME_Bremseneinfallzeit"
        Me.lbl_PME_Bremseneinfallzeit.Size = New System.Drawing.Size(150, 20)
        Me.lbl_PME_Bremseneinfallzeit.Text = "PME Bremseneinfallzeit"
        '
        'txt_IW_PME_Bremseneinfallzeit
        '
        Me.txt_IW_PME_Bremseneinfallzeit.Location = New System.Drawing.Point(712, 32)
        Me.txt_IW_PME_Bremseneinfallzeit.Name = "txt_IW_PME_Bremseneinfallzeit"
        Me.txt_IW_PME_Bremseneinfallzeit.Size = New System.Drawing.Size(70, 20)
        Me.txt_IW_PME_Bremseneinfallzeit.Text = "0"
        '
        'nud_PME_Bremseneinfallzeit
        '
        Me.nud_PME_Bremseneinfallzeit.Location = New System.Drawing.Point(788, 32)
        Me.nud_PME_Bremseneinfallzeit.DecimalPlaces = 2
        Me.nud_PME_Bremseneinfallzeit.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.nud_PME_Bremseneinfallzeit.Minimum = New Decimal(New Integer() {1000000, 0, 0, -2147483648})
        Me.nud_PME_Bremseneinfallzeit.Name = "nud_PME_Bremseneinfallzeit"
        Me.nud_PME_Bremseneinfallzeit.Size = New System.Drawing.Size(80, 20)
        '
        'lbl_PME_PositionWindow
        '
        Me.lbl_PME_PositionWindow.Location = New System.Drawing.Point(6, 58)
        Me.lbl_PME_PositionWindow.Name = "lbl_PME_PositionWindow"
        Me.lbl_PME_PositionWindow.Size = New System.Drawing.Size(150, 20)
        Me.lbl_PME_PositionWindow.Text = "PME PositionWindow"
        '
        'txt_IW_PME_PositionWindow
        '
        Me.txt_IW_PME_PositionWindow.Location = New System.Drawing.Point(162, 58)
        Me.txt_IW_PME_PositionWindow.Name = "txt_IW_PME_PositionWindow"
        Me.txt_IW_PME_PositionWindow.Size = New System.Drawing.Size(70, 20)
        Me.txt_IW_PME_PositionWindow.Text = "0"
        '
        'nud_PME_PositionWindow
        '
        Me.nud_PME_PositionWindow.Location = New System.Drawing.Point(238, 58)
        Me.nud_PME_PositionWindow.DecimalPlaces = 1
        Me.nud_PME_PositionWindow.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.nud_PME_PositionWindow.Minimum = New Decimal(New Integer() {1000000, 0, 0, -2147483648})
        Me.nud_PME_PositionWindow.Name = "nud_PME_PositionWindow"
        Me.nud_PME_PositionWindow.Size = New System.Drawing.Size(80, 20)
        '
        'lbl_PME_Pfaktor
        '
        Me.lbl_PME_Pfaktor.Location = New System.Drawing.Point(324, 58)
        Me.lbl_PME_Pfaktor.Name = "lbl_PME_Pfaktor"
        Me.lbl_PME_Pfaktor.Size = New System.Drawing.Size(150, 20)
        Me.lbl_PME_Pfaktor.Text = "PME Pfaktor"
        '
        'txt_IW_PME_Pfaktor
        '
        Me.txt_IW_PME_Pfaktor.Location = New System.Drawing.Point(480, 58)
        Me.txt_IW_PME_Pfaktor.Name = "txt_IW_PME_Pfaktor"
        Me.txt_IW_PME_Pfaktor.Size = New System.Drawing.Size(70, 20)
        Me.txt_IW_PME_Pfaktor.Text = "0"
        '
        'nud_PME_Pfaktor
        '
        Me.nud_PME_Pfaktor.Location = New System.Drawing.Point(556, 58)
        Me.nud_PME_Pfaktor.DecimalPlaces = 1
        Me.nud_PME_Pfaktor.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.nud_PME_Pfaktor.Minimum = New Decimal(New Integer() {1000000, 0, 0, -2147483648})
        Me.nud_PME_Pfaktor.Name = "nud_PME_Pfaktor"
        Me.nud_PME_Pfaktor.Size = New System.Drawing.Size(80, 20)
        '
        'lbl_PME_Rotation_Aout
        '
        Me.lbl_PME_Rotation_Aout.Location = New System.Drawing.Point(6, 84)
        Me.lbl_PME_Rotation_Aout.Name = "lbl_PME_Rotation_Aout"
        Me.lbl_PME_Rotation_Aout.Size = New System.Drawing.Size(150, 20)
        Me.lbl_PME_Rotation_Aout.Text = "PME Rotation Aout"
        '
        'txt_IW_PME_Rotation_Aout
        '
        Me.txt_IW_PME_Rotation_Aout.Location = New System.Drawing.Point(162, 84)
        Me.txt_IW_PME_Rotation_Aout.Name = "txt_IW_PME_Rotation_Aout"
        Me.txt_IW_PME_Rotation_Aout.Size = New System.Drawing.Size(70, 20)
        Me.txt_IW_PME_Rotation_Aout.Text = "0"
        '
        'nud_PME_Rotation_Aout
        '
        Me.nud_PME_Rotation_Aout.Location = New System.Drawing.Point(238, 84)
        Me.nud_PME_Rotation_Aout.DecimalPlaces = 3
        Me.nud_PME_Rotation_Aout.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.nud_PME_Rotation_Aout.Minimum = New Decimal(New Integer() {1000000, 0, 0, -2147483648})
        Me.nud_PME_Rotation_Aout.Name = "nud_PME_Rotation_Aout"
        Me.nud_PME_Rotation_Aout.Size = New System.Drawing.Size(80, 20)
        '
        'lbl_PME_Range_Aout
        '
        Me.lbl_PME_Range_Aout.Location = New System.Drawing.Point(324, 84)
        Me.lbl_PME_Range_Aout.Name = "lbl_PME_Range_Aout"
        Me.lbl_PME_Range_Aout.Size = New System.Drawing.Size(150, 20)
        Me.lbl_PME_Range_Aout.Text = "PME Range Aout"
        '
        'txt_IW_PME_Range_Aout
        '
        Me.txt_IW_PME_Range_Aout.Location = New System.Drawing.Point(480, 84)
        Me.txt_IW_PME_Range_Aout.Name = "txt_IW_PME_Range_Aout"
        Me.txt_IW_PME_Range_Aout.Size = New System.Drawing.Size(70, 20)
        Me.txt_IW_PME_Range_Aout.Text = "0"
        '
        'nud_PME_Range_Aout
        '
        Me.nud_PME_Range_Aout.Location = New System.Drawing.Point(556, 84)
        Me.nud_PME_Range_Aout.DecimalPlaces = 3
        Me.nud_PME_Range_Aout.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.nud_PME_Range_Aout.Minimum = New Decimal(New Integer() {1000000, 0, 0, -2147483648})
        Me.nud_PME_Range_Aout.Name = "nud_PME_Range_Aout"
        Me.nud_PME_Range_Aout.Size = New System.Drawing.Size(80, 20)
        '
        'nud_PME_Parameter_Subadresse
        '
        Me.nud_PME_Parameter_Subadresse.Location = New System.Drawing.Point(246, 280)
        Me.nud_PME_Parameter_Subadresse.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.nud_PME_Parameter_Subadresse.Minimum = New Decimal(New Integer() {1000000, 0, 0, -2147483648})
        Me.nud_PME_Parameter_Subadresse.Name = "nud_PME_Parameter_Subadresse"
        Me.nud_PME_Parameter_Subadresse.Size = New System.Drawing.Size(80, 20)
        '
        'nud_PME_Parameter_Adresse
        '
        Me.nud_PME_Parameter_Adresse.Location = New System.Drawing.Point(160, 280)
        Me.nud_PME_Parameter_Adresse.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.nud_PME_Parameter_Adresse.Minimum = New Decimal(New Integer() {1000000, 0, 0, -2147483648})
        Me.nud_PME_Parameter_Adresse.Name = "nud_PME_Parameter_Adresse"
        Me.nud_PME_Parameter_Adresse.Size = New System.Drawing.Size(80, 20)
        '
        'lbl_Parameter_Adresse
        '
        Me.lbl_Parameter_Adresse.Location = New System.Drawing.Point(6, 280)
        Me.lbl_Parameter_Adresse.Name = "lbl_Parameter_Adresse"
        Me.lbl_Parameter_Adresse.Size = New System.Drawing.Size(150, 20)
        Me.lbl_Parameter_Adresse.Text = "Parameter Adresse"
        '
        'lbl_CustomerAdvancedSettings
        '
        Me.lbl_CustomerAdvancedSettings.Location = New System.Drawing.Point(162, 110)
        Me.lbl_CustomerAdvancedSettings.Name = "lbl_CustomerAdvancedSettings"
        Me.lbl_CustomerAdvancedSettings.Size = New System.Drawing.Size(150, 20)
        Me.lbl_CustomerAdvancedSettings.Text = "CustomerAdvancedSettings"
        '
        'lb_Error
        '
        Me.lb_Error.Location = New System.Drawing.Point(318, 110)
        Me.lb_Error.Name = "lb_Error"
        Me.lb_Error.Size = New System.Drawing.Size(150, 20)
        Me.lb_Error.Text = "Error"
        '
        'lb_In_Positon
        '
        Me.lb_In_Positon.Location = New System.Drawing.Point(474, 110)
        Me.lb_In_Positon.Name = "lb_In_Positon"
        Me.lb_In_Positon.Size = New System.Drawing.Size(150, 20)
        Me.lb_In_Positon.Text = "In Positon"
        '
        'txt_IW_PME_HystereseDigitalOutput
        '
        Me.txt_IW_PME_HystereseDigitalOutput.Location = New System.Drawing.Point(630, 110)
        Me.txt_IW_PME_HystereseDigitalOutput.Name = "txt_IW_PME_HystereseDigitalOutput"
        Me.txt_IW_PME_HystereseDigitalOutput.Size = New System.Drawing.Size(70, 20)
        Me.txt_IW_PME_HystereseDigitalOutput.Text = "0"
        '
        'nud_PME_HystereseDigitalOutput
        '
        Me.nud_PME_HystereseDigitalOutput.Location = New System.Drawing.Point(706, 110)
        Me.nud_PME_HystereseDigitalOutput.DecimalPlaces = 2
        Me.nud_PME_HystereseDigitalOutput.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.nud_PME_HystereseDigitalOutput.Minimum = New Decimal(New Integer() {1000000, 0, 0, -2147483648})
        Me.nud_PME_HystereseDigitalOutput.Name = "nud_PME_HystereseDigitalOutput"
        Me.nud_PME_HystereseDigitalOutput.Size = New System.Drawing.Size(80, 20)
        '
        'lb_Hysterese_digital_output
        '
        Me.lb_Hysterese_digital_output.Location = New System.Drawing.Point(6, 136)
        Me.lb_Hysterese_digital_output.Name = "lb_Hysterese_digital_output"
        Me.lb_Hysterese_digital_output.Size = New System.Drawing.Size(150, 20)
        Me.lb_Hysterese_digital_output.Text = "Hysterese digital output"
        '
        'lbl_Comment_value_rotation_Force_1
        '
        Me.lbl_Comment_value_rotation_Force_1.Location = New System.Drawing.Point(162, 136)
        Me.lbl_Comment_value_rotation_Force_1.Name = "lbl_Comment_value_rotation_Force_1"
        Me.lbl_Comment_value_rotation_Force_1.Size = New System.Drawing.Size(150, 20)
        Me.lbl_Comment_value_rotation_Force_1.Text = "Comment value rotation Force 1"
        '
        'lbl_Comment_value_rotation_Force_0
        '
        Me.lbl_Comment_value_rotation_Force_0.Location = New System.Drawing.Point(318, 136)
        Me.lbl_Comment_value_rotation_Force_0.Name = "lbl_Comment_value_rotation_Force_0"
        Me.lbl_Comment_value_rotation_Force_0.Size = New System.Drawing.Size(150, 20)
        Me.lbl_Comment_value_rotation_Force_0.Text = "Comment value rotation Force 0"
        '
        'lbl_PME_Rotation_Aout_force
        '
        Me.lbl_PME_Rotation_Aout_force.Location = New System.Drawing.Point(474, 136)
        Me.lbl_PME_Rotation_Aout_force.Name = "lbl_PME_Rotation_Aout_force"
        Me.lbl_PME_Rotation_Aout_force.Size = New System.Drawing.Size(150, 20)
        Me.lbl_PME_Rotation_Aout_force.Text = "PME Rotation Aout force"
        '
        'lbl_PME_m_Stator_Widerstand
        '
        Me.lbl_PME_m_Stator_Widerstand.Location = New System.Drawing.Point(6, 162)
        Me.lbl_PME_m_Stator_Widerstand.Name = "lbl_PME_m_Stator_Widerstand"
        Me.lbl_PME_m_Stator_Widerstand.Size = New System.Drawing.Size(150, 20)
        Me.lbl_PME_m_Stator_Widerstand.Text = "PME m Stator Widerstand"
        '
        'txt_IW_PME_m_Stator_Widerstand
        '
        Me.txt_IW_PME_m_Stator_Widerstand.Location = New System.Drawing.Point(162, 162)
        Me.txt_IW_PME_m_Stator_Widerstand.Name = "txt_IW_PME_m_Stator_Widerstand"
        Me.txt_IW_PME_m_Stator_Widerstand.Size = New System.Drawing.Size(70, 20)
        Me.txt_IW_PME_m_Stator_Widerstand.Text = "0"
        '
        'lbl_PME_Motor_Parameteridentifikation
        '
        Me.lbl_PME_Motor_Parameteridentifikation.Location = New System.Drawing.Point(238, 162)
        Me.lbl_PME_Motor_Parameteridentifikation.Name = "lbl_PME_Motor_Parameteridentifikation"
        Me.lbl_PME_Motor_Parameteridentifikation.Size = New System.Drawing.Size(150, 20)
        Me.lbl_PME_Motor_Parameteridentifikation.Text = "PME Motor Parameteridentifikation"
        '
        'txt_IW_PME_Motor_Parameteridentifikation
        '
        Me.txt_IW_PME_Motor_Parameteridentifikation.Location = New System.Drawing.Point(394, 162)
        Me.txt_IW_PME_Motor_Parameteridentifikation.Name = "txt_IW_PME_Motor_Parameteridentifikation"
        Me.txt_IW_PME_Motor_Parameteridentifikation.Size = New System.Drawing.Size(70, 20)
        Me.txt_IW_PME_Motor_Parameteridentifikation.Text = "0"
        '
        'cbo_PME_Motor_Parameteridentifikation
        '
        Me.cbo_PME_Motor_Parameteridentifikation.Location = New System.Drawing.Point(470, 162)
        Me.cbo_PME_Motor_Parameteridentifikation.Name = "cbo_PME_Motor_Parameteridentifikation"
        Me.cbo_PME_Motor_Parameteridentifikation.Size = New System.Drawing.Size(100, 21)
        '
        'lb_Function_At_Current_Limit_CAS
        '
        Me.lb_Function_At_Current_Limit_CAS.Location = New System.Drawing.Point(576, 162)
        Me.lb_Function_At_Current_Limit_CAS.Name = "lb_Function_At_Current_Limit_CAS"
        Me.lb_Function_At_Current_Limit_CAS.Size = New System.Drawing.Size(150, 20)
        Me.lb_Function_At_Current_Limit_CAS.Text = "Function At Current Limit CAS"
        '
        'cb_option_trust_limiting_switch_off_CAS
        '
        Me.cb_option_trust_limiting_switch_off_CAS.Location = New System.Drawing.Point(732, 162)
        Me.cb_option_trust_limiting_switch_off_CAS.Name = "cb_option_trust_limiting_switch_off_CAS"
        Me.cb_option_trust_limiting_switch_off_CAS.Size = New System.Drawing.Size(190, 20)
        Me.cb_option_trust_limiting_switch_off_CAS.Text = "option trust limiting switch off CAS"
        '
        'LB_Function_Digital_Output
        '
        Me.LB_Function_Digital_Output.Location = New System.Drawing.Point(6, 188)
        Me.LB_Function_Digital_Output.Name = "LB_Function_Digital_Output"
        Me.LB_Function_Digital_Output.Size = New System.Drawing.Size(150, 20)
        Me.LB_Function_Digital_Output.Text = "Function Digital Output"
        '
        'cb_option_Digital_Output_In_Position_CAS
        '
        Me.cb_option_Digital_Output_In_Position_CAS.Location = New System.Drawing.Point(162, 188)
        Me.cb_option_Digital_Output_In_Position_CAS.Name = "cb_option_Digital_Output_In_Position_CAS"
        Me.cb_option_Digital_Output_In_Position_CAS.Size = New System.Drawing.Size(190, 20)
        Me.cb_option_Digital_Output_In_Position_CAS.Text = "option Digital Output In Position CAS"
        '
        'cb_option_Digital_Output_Error_CAS
        '
        Me.cb_option_Digital_Output_Error_CAS.Location = New System.Drawing.Point(358, 188)
        Me.cb_option_Digital_Output_Error_CAS.Name = "cb_option_Digital_Output_Error_CAS"
        Me.cb_option_Digital_Output_Error_CAS.Size = New System.Drawing.Size(190, 20)
        Me.cb_option_Digital_Output_Error_CAS.Text = "option Digital Output Error CAS"
        '
        'cb_option_Digital_Output_Torque_Limit_CAS
        '
        Me.cb_option_Digital_Output_Torque_Limit_CAS.Location = New System.Drawing.Point(554, 188)
        Me.cb_option_Digital_Output_Torque_Limit_CAS.Name = "cb_option_Digital_Output_Torque_Limit_CAS"
        Me.cb_option_Digital_Output_Torque_Limit_CAS.Size = New System.Drawing.Size(190, 20)
        Me.cb_option_Digital_Output_Torque_Limit_CAS.Text = "option Digital Output Torque Limit CAS"
        '
        'lb_Torque_Limit
        '
        Me.lb_Torque_Limit.Location = New System.Drawing.Point(6, 214)
        Me.lb_Torque_Limit.Name = "lb_Torque_Limit"
        Me.lb_Torque_Limit.Size = New System.Drawing.Size(150, 20)
        Me.lb_Torque_Limit.Text = "Torque Limit"
        '
        'NUD_Reset_Encoder_Value_Customer
        '
        Me.NUD_Reset_Encoder_Value_Customer.Location = New System.Drawing.Point(162, 214)
        Me.NUD_Reset_Encoder_Value_Customer.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.NUD_Reset_Encoder_Value_Customer.Minimum = New Decimal(New Integer() {1000000, 0, 0, -2147483648})
        Me.NUD_Reset_Encoder_Value_Customer.Name = "NUD_Reset_Encoder_Value_Customer"
        Me.NUD_Reset_Encoder_Value_Customer.Size = New System.Drawing.Size(80, 20)
        '
        'lbl_Encoder_Set
        '
        Me.lbl_Encoder_Set.Location = New System.Drawing.Point(248, 214)
        Me.lbl_Encoder_Set.Name = "lbl_Encoder_Set"
        Me.lbl_Encoder_Set.Size = New System.Drawing.Size(150, 20)
        Me.lbl_Encoder_Set.Text = "Encoder Set"
        '
        'lbl_Encoder_Set_2
        '
        Me.lbl_Encoder_Set_2.Location = New System.Drawing.Point(404, 214)
        Me.lbl_Encoder_Set_2.Name = "lbl_Encoder_Set_2"
        Me.lbl_Encoder_Set_2.Size = New System.Drawing.Size(150, 20)
        Me.lbl_Encoder_Set_2.Text = "Encoder Set 2"
        '
        'lbl_new_encoder_value
        '
        Me.lbl_new_encoder_value.Location = New System.Drawing.Point(560, 214)
        Me.lbl_new_encoder_value.Name = "lbl_new_encoder_value"
        Me.lbl_new_encoder_value.Size = New System.Drawing.Size(150, 20)
        Me.lbl_new_encoder_value.Text = "new encoder value"
        '
        'cbt_CustAdvSett_Send_Special_Parameter_W
        '
        Me.cbt_CustAdvSett_Send_Special_Parameter_W.Location = New System.Drawing.Point(532, 305)
        Me.cbt_CustAdvSett_Send_Special_Parameter_W.Name = "cbt_CustAdvSett_Send_Special_Parameter_W"
        Me.cbt_CustAdvSett_Send_Special_Parameter_W.Size = New System.Drawing.Size(120, 23)
        Me.cbt_CustAdvSett_Send_Special_Parameter_W.Text = "Send Parameter W"
        Me.cbt_CustAdvSett_Send_Special_Parameter_W.Enabled = False
        '
        'cbt_CustAdvSett_Send_Special_Parameter_DW
        '
        Me.cbt_CustAdvSett_Send_Special_Parameter_DW.Location = New System.Drawing.Point(406, 305)
        Me.cbt_CustAdvSett_Send_Special_Parameter_DW.Name = "cbt_CustAdvSett_Send_Special_Parameter_DW"
        Me.cbt_CustAdvSett_Send_Special_Parameter_DW.Size = New System.Drawing.Size(120, 23)
        Me.cbt_CustAdvSett_Send_Special_Parameter_DW.Text = "Send Parameter DW"
        Me.cbt_CustAdvSett_Send_Special_Parameter_DW.Enabled = False
        '
        'cbt_CustAdvSett_Cancel
        '
        Me.cbt_CustAdvSett_Cancel.Location = New System.Drawing.Point(6, 240)
        Me.cbt_CustAdvSett_Cancel.Name = "cbt_CustAdvSett_Cancel"
        Me.cbt_CustAdvSett_Cancel.Size = New System.Drawing.Size(120, 23)
        Me.cbt_CustAdvSett_Cancel.Text = "CustAdvSett Cancel"
        '
        'cbt_CustAdvSett_Send
        '
        Me.cbt_CustAdvSett_Send.Location = New System.Drawing.Point(132, 240)
        Me.cbt_CustAdvSett_Send.Name = "cbt_CustAdvSett_Send"
        Me.cbt_CustAdvSett_Send.Size = New System.Drawing.Size(120, 23)
        Me.cbt_CustAdvSett_Send.Text = "CustAdvSett Send"
        '
        'cbt_Reset_Encoder_Customer
        '
        Me.cbt_Reset_Encoder_Customer.Location = New System.Drawing.Point(258, 240)
        Me.cbt_Reset_Encoder_Customer.Name = "cbt_Reset_Encoder_Customer"
        Me.cbt_Reset_Encoder_Customer.Size = New System.Drawing.Size(120, 23)
        Me.cbt_Reset_Encoder_Customer.Text = "Reset Encoder Customer"
        '
        'cb_IW_Actual_Bus_Value3
        '
        Me.cb_IW_Actual_Bus_Value3.Location = New System.Drawing.Point(6, 6)
        Me.cb_IW_Actual_Bus_Value3.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30", "31"})
        Me.cb_IW_Actual_Bus_Value3.Name = "cb_IW_Actual_Bus_Value3"
        Me.cb_IW_Actual_Bus_Value3.Size = New System.Drawing.Size(100, 21)
        '
        'cb_Actual_Bus_Value3
        '
        Me.cb_Actual_Bus_Value3.Location = New System.Drawing.Point(112, 6)
        Me.cb_Actual_Bus_Value3.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30", "31"})
        Me.cb_Actual_Bus_Value3.Name = "cb_Actual_Bus_Value3"
        Me.cb_Actual_Bus_Value3.Size = New System.Drawing.Size(100, 21)
        '
        'cb_IW_Actual_Bus_Value2
        '
        Me.cb_IW_Actual_Bus_Value2.Location = New System.Drawing.Point(218, 6)
        Me.cb_IW_Actual_Bus_Value2.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30", "31"})
        Me.cb_IW_Actual_Bus_Value2.Name = "cb_IW_Actual_Bus_Value2"
        Me.cb_IW_Actual_Bus_Value2.Size = New System.Drawing.Size(100, 21)
        '
        'cb_Actual_Bus_Value2
        '
        Me.cb_Actual_Bus_Value2.Location = New System.Drawing.Point(324, 6)
        Me.cb_Actual_Bus_Value2.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30", "31"})
        Me.cb_Actual_Bus_Value2.Name = "cb_Actual_Bus_Value2"
        Me.cb_Actual_Bus_Value2.Size = New System.Drawing.Size(100, 21)
        '
        'cb_IW_Actual_Bus_Value1
        '
        Me.cb_IW_Actual_Bus_Value1.Location = New System.Drawing.Point(430, 6)
        Me.cb_IW_Actual_Bus_Value1.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30", "31"})
        Me.cb_IW_Actual_Bus_Value1.Name = "cb_IW_Actual_Bus_Value1"
        Me.cb_IW_Actual_Bus_Value1.Size = New System.Drawing.Size(100, 21)
        '
        'cb_Actual_Bus_Value1
        '
        Me.cb_Actual_Bus_Value1.Location = New System.Drawing.Point(536, 6)
        Me.cb_Actual_Bus_Value1.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30", "31"})
        Me.cb_Actual_Bus_Value1.Name = "cb_Actual_Bus_Value1"
        Me.cb_Actual_Bus_Value1.Size = New System.Drawing.Size(100, 21)
        '
        'tb_bus_Setpoint1
        '
        Me.tb_bus_Setpoint1.Location = New System.Drawing.Point(642, 6)
        Me.tb_bus_Setpoint1.Name = "tb_bus_Setpoint1"
        Me.tb_bus_Setpoint1.Size = New System.Drawing.Size(70, 20)
        Me.tb_bus_Setpoint1.Text = "0"
        Me.tb_bus_Setpoint1.Visible = False
        '
        'cb_IW_Bus_Setpoint1
        '
        Me.cb_IW_Bus_Setpoint1.Location = New System.Drawing.Point(718, 6)
        Me.cb_IW_Bus_Setpoint1.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30", "31"})
        Me.cb_IW_Bus_Setpoint1.Name = "cb_IW_Bus_Setpoint1"
        Me.cb_IW_Bus_Setpoint1.Size = New System.Drawing.Size(100, 21)
        '
        'cb_BusSetPoint_1
        '
        Me.cb_BusSetPoint_1.Location = New System.Drawing.Point(824, 6)
        Me.cb_BusSetPoint_1.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30", "31"})
        Me.cb_BusSetPoint_1.Name = "cb_BusSetPoint_1"
        Me.cb_BusSetPoint_1.Size = New System.Drawing.Size(100, 21)
        '
        'tb_bus_Setpoint3
        '
        Me.tb_bus_Setpoint3.Location = New System.Drawing.Point(6, 32)
        Me.tb_bus_Setpoint3.Name = "tb_bus_Setpoint3"
        Me.tb_bus_Setpoint3.Size = New System.Drawing.Size(70, 20)
        Me.tb_bus_Setpoint3.Text = "0"
        Me.tb_bus_Setpoint3.Visible = False
        '
        'cb_IW_Bus_Setpoint3
        '
        Me.cb_IW_Bus_Setpoint3.Location = New System.Drawing.Point(82, 32)
        Me.cb_IW_Bus_Setpoint3.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30", "31"})
        Me.cb_IW_Bus_Setpoint3.Name = "cb_IW_Bus_Setpoint3"
        Me.cb_IW_Bus_Setpoint3.Size = New System.Drawing.Size(100, 21)
        '
        'cb_BusSetPoint_3
        '
        Me.cb_BusSetPoint_3.Location = New System.Drawing.Point(188, 32)
        Me.cb_BusSetPoint_3.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30", "31"})
        Me.cb_BusSetPoint_3.Name = "cb_BusSetPoint_3"
        Me.cb_BusSetPoint_3.Size = New System.Drawing.Size(100, 21)
        '
        'tb_bus_Setpoint2
        '
        Me.tb_bus_Setpoint2.Location = New System.Drawing.Point(294, 32)
        Me.tb_bus_Setpoint2.Name = "tb_bus_Setpoint2"
        Me.tb_bus_Setpoint2.Size = New System.Drawing.Size(70, 20)
        Me.tb_bus_Setpoint2.Text = "0"
        Me.tb_bus_Setpoint2.Visible = False
        '
        'cb_IW_Bus_Setpoint2
        '
        Me.cb_IW_Bus_Setpoint2.Location = New System.Drawing.Point(370, 32)
        Me.cb_IW_Bus_Setpoint2.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30", "31"})
        Me.cb_IW_Bus_Setpoint2.Name = "cb_IW_Bus_Setpoint2"
        Me.cb_IW_Bus_Setpoint2.Size = New System.Drawing.Size(100, 21)
        '
        'cb_BusSetPoint_2
        '
        Me.cb_BusSetPoint_2.Location = New System.Drawing.Point(476, 32)
        Me.cb_BusSetPoint_2.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30", "31"})
        Me.cb_BusSetPoint_2.Name = "cb_BusSetPoint_2"
        Me.cb_BusSetPoint_2.Size = New System.Drawing.Size(100, 21)
        '
        'Label77
        '
        Me.Label77.Location = New System.Drawing.Point(582, 32)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(150, 20)
        Me.Label77.Text = "Label77"
        '
        'cb_IW_Bus_Adress
        '
        Me.cb_IW_Bus_Adress.Location = New System.Drawing.Point(738, 32)
        Me.cb_IW_Bus_Adress.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30", "31", "32", "33", "34", "35", "36", "37", "38", "39", "40", "41", "42", "43", "44", "45", "46", "47", "48", "49", "50", "51", "52", "53", "54", "55", "56", "57", "58", "59", "60", "61", "62", "63", "64", "65", "66", "67", "68", "69", "70", "71", "72", "73", "74", "75", "76", "77", "78", "79", "80", "81", "82", "83", "84", "85", "86", "87", "88", "89", "90", "91", "92", "93", "94", "95", "96", "97", "98", "99", "100", "101", "102", "103", "104", "105", "106", "107", "108", "109", "110", "111", "112", "113", "114", "115", "116", "117", "118", "119", "120", "121", "122", "123", "124", "125", "126", "127"})
        Me.cb_IW_Bus_Adress.Name = "cb_IW_Bus_Adress"
        Me.cb_IW_Bus_Adress.Size = New System.Drawing.Size(100, 21)
        '
        'cb_BusAdress
        '
        Me.cb_BusAdress.Location = New System.Drawing.Point(844, 32)
        Me.cb_BusAdress.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30", "31", "32", "33", "34", "35", "36", "37", "38", "39", "40", "41", "42", "43", "44", "45", "46", "47", "48", "49", "50", "51", "52", "53", "54", "55", "56", "57", "58", "59", "60", "61", "62", "63", "64", "65", "66", "67", "68", "69", "70", "71", "72", "73", "74", "75", "76", "77", "78", "79", "80", "81", "82", "83", "84", "85", "86", "87", "88", "89", "90", "91", "92", "93", "94", "95", "96", "97", "98", "99", "100", "101", "102", "103", "104", "105", "106", "107", "108", "109", "110", "111", "112", "113", "114", "115", "116", "117", "118", "119", "120", "121", "122", "123", "124", "125", "126", "127"})
        Me.cb_BusAdress.Name = "cb_BusAdress"
        Me.cb_BusAdress.Size = New System.Drawing.Size(100, 21)
        '
        'Label78
        '
        Me.Label78.Location = New System.Drawing.Point(6, 58)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(150, 20)
        Me.Label78.Text = "Label78"
        '
        'cb_IW_Bus_BaudRate
        '
        Me.cb_IW_Bus_BaudRate.Location = New System.Drawing.Point(162, 58)
        Me.cb_IW_Bus_BaudRate.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30", "31"})
        Me.cb_IW_Bus_BaudRate.Name = "cb_IW_Bus_BaudRate"
        Me.cb_IW_Bus_BaudRate.Size = New System.Drawing.Size(100, 21)
        '
        'cb_Bus_BaudRate
        '
        Me.cb_Bus_BaudRate.Location = New System.Drawing.Point(268, 58)
        Me.cb_Bus_BaudRate.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30", "31"})
        Me.cb_Bus_BaudRate.Name = "cb_Bus_BaudRate"
        Me.cb_Bus_BaudRate.Size = New System.Drawing.Size(100, 21)
        '
        'cb_IW_Function_Statusword_Bit13
        '
        Me.cb_IW_Function_Statusword_Bit13.Location = New System.Drawing.Point(374, 58)
        Me.cb_IW_Function_Statusword_Bit13.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30", "31"})
        Me.cb_IW_Function_Statusword_Bit13.Name = "cb_IW_Function_Statusword_Bit13"
        Me.cb_IW_Function_Statusword_Bit13.Size = New System.Drawing.Size(100, 21)
        '
        'cb_Function_Statusword_Bit13
        '
        Me.cb_Function_Statusword_Bit13.Location = New System.Drawing.Point(480, 58)
        Me.cb_Function_Statusword_Bit13.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30", "31"})
        Me.cb_Function_Statusword_Bit13.Name = "cb_Function_Statusword_Bit13"
        Me.cb_Function_Statusword_Bit13.Size = New System.Drawing.Size(100, 21)
        '
        'cb_IW_Function_Statusword_Bit10
        '
        Me.cb_IW_Function_Statusword_Bit10.Location = New System.Drawing.Point(586, 58)
        Me.cb_IW_Function_Statusword_Bit10.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30", "31"})
        Me.cb_IW_Function_Statusword_Bit10.Name = "cb_IW_Function_Statusword_Bit10"
        Me.cb_IW_Function_Statusword_Bit10.Size = New System.Drawing.Size(100, 21)
        '
        'cb_Function_Statusword_Bit10
        '
        Me.cb_Function_Statusword_Bit10.Location = New System.Drawing.Point(692, 58)
        Me.cb_Function_Statusword_Bit10.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30", "31"})
        Me.cb_Function_Statusword_Bit10.Name = "cb_Function_Statusword_Bit10"
        Me.cb_Function_Statusword_Bit10.Size = New System.Drawing.Size(100, 21)
        '
        'txt_IW_ParA_SpeicherMode_BP
        '
        Me.txt_IW_ParA_SpeicherMode_BP.Location = New System.Drawing.Point(798, 58)
        Me.txt_IW_ParA_SpeicherMode_BP.Name = "txt_IW_ParA_SpeicherMode_BP"
        Me.txt_IW_ParA_SpeicherMode_BP.Size = New System.Drawing.Size(70, 20)
        Me.txt_IW_ParA_SpeicherMode_BP.Text = "0"
        '
        'nud_ParA_SpeicherMode_BP
        '
        Me.nud_ParA_SpeicherMode_BP.Location = New System.Drawing.Point(874, 58)
        Me.nud_ParA_SpeicherMode_BP.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.nud_ParA_SpeicherMode_BP.Minimum = New Decimal(New Integer() {1000000, 0, 0, -2147483648})
        Me.nud_ParA_SpeicherMode_BP.Name = "nud_ParA_SpeicherMode_BP"
        Me.nud_ParA_SpeicherMode_BP.Size = New System.Drawing.Size(80, 20)
        '
        'tb_Bus_Actual_Fault
        '
        Me.tb_Bus_Actual_Fault.Location = New System.Drawing.Point(6, 84)
        Me.tb_Bus_Actual_Fault.Name = "tb_Bus_Actual_Fault"
        Me.tb_Bus_Actual_Fault.Size = New System.Drawing.Size(70, 20)
        Me.tb_Bus_Actual_Fault.Text = "0"
        Me.tb_Bus_Actual_Fault.Visible = False
        '
        'Label85
        '
        Me.Label85.Location = New System.Drawing.Point(82, 84)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(150, 20)
        Me.Label85.Text = "Label85"
        Me.Label85.Visible = False
        '
        'Label84
        '
        Me.Label84.Location = New System.Drawing.Point(238, 84)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(150, 20)
        Me.Label84.Text = "Label84"
        Me.Label84.Visible = False
        '
        'Label83
        '
        Me.Label83.Location = New System.Drawing.Point(394, 84)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(150, 20)
        Me.Label83.Text = "Label83"
        Me.Label83.Visible = False
        '
        'Label82
        '
        Me.Label82.Location = New System.Drawing.Point(550, 84)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(150, 20)
        Me.Label82.Text = "Label82"
        Me.Label82.Visible = False
        '
        'tb_Bus_Unit_Status_Digital_Inputs
        '
        Me.tb_Bus_Unit_Status_Digital_Inputs.Location = New System.Drawing.Point(706, 84)
        Me.tb_Bus_Unit_Status_Digital_Inputs.Name = "tb_Bus_Unit_Status_Digital_Inputs"
        Me.tb_Bus_Unit_Status_Digital_Inputs.Size = New System.Drawing.Size(70, 20)
        Me.tb_Bus_Unit_Status_Digital_Inputs.Text = "0"
        Me.tb_Bus_Unit_Status_Digital_Inputs.Visible = False
        '
        'tb_Bus_Unit_Status
        '
        Me.tb_Bus_Unit_Status.Location = New System.Drawing.Point(782, 84)
        Me.tb_Bus_Unit_Status.Name = "tb_Bus_Unit_Status"
        Me.tb_Bus_Unit_Status.Size = New System.Drawing.Size(70, 20)
        Me.tb_Bus_Unit_Status.Text = "0"
        Me.tb_Bus_Unit_Status.Visible = False
        '
        'tb_Bus_last_Fault
        '
        Me.tb_Bus_last_Fault.Location = New System.Drawing.Point(858, 84)
        Me.tb_Bus_last_Fault.Name = "tb_Bus_last_Fault"
        Me.tb_Bus_last_Fault.Size = New System.Drawing.Size(70, 20)
        Me.tb_Bus_last_Fault.Text = "0"
        Me.tb_Bus_last_Fault.Visible = False
        '
        'nud_PME_Parameter_Faktor_BP
        '
        Me.nud_PME_Parameter_Faktor_BP.Location = New System.Drawing.Point(6, 110)
        Me.nud_PME_Parameter_Faktor_BP.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.nud_PME_Parameter_Faktor_BP.Minimum = New Decimal(New Integer() {1000000, 0, 0, -2147483648})
        Me.nud_PME_Parameter_Faktor_BP.Name = "nud_PME_Parameter_Faktor_BP"
        Me.nud_PME_Parameter_Faktor_BP.Size = New System.Drawing.Size(80, 20)
        Me.nud_PME_Parameter_Faktor_BP.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nud_PME_Parameter_Faktor_BP.Visible = False
        '
        'Label87
        '
        Me.Label87.Location = New System.Drawing.Point(92, 110)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(150, 20)
        Me.Label87.Text = "Label87"
        Me.Label87.Visible = False
        '
        'txt_IW_Parameter_Wert_BP
        '
        Me.txt_IW_Parameter_Wert_BP.Location = New System.Drawing.Point(248, 110)
        Me.txt_IW_Parameter_Wert_BP.Name = "txt_IW_Parameter_Wert_BP"
        Me.txt_IW_Parameter_Wert_BP.Size = New System.Drawing.Size(70, 20)
        Me.txt_IW_Parameter_Wert_BP.Text = "0"
        Me.txt_IW_Parameter_Wert_BP.Visible = False
        '
        'nud_PME_Parameter_Subadresse_BP
        '
        Me.nud_PME_Parameter_Subadresse_BP.Location = New System.Drawing.Point(324, 110)
        Me.nud_PME_Parameter_Subadresse_BP.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.nud_PME_Parameter_Subadresse_BP.Minimum = New Decimal(New Integer() {1000000, 0, 0, -2147483648})
        Me.nud_PME_Parameter_Subadresse_BP.Name = "nud_PME_Parameter_Subadresse_BP"
        Me.nud_PME_Parameter_Subadresse_BP.Size = New System.Drawing.Size(80, 20)
        Me.nud_PME_Parameter_Subadresse_BP.Visible = False
        '
        'nud_PME_Parameter_Adresse_BP
        '
        Me.nud_PME_Parameter_Adresse_BP.Location = New System.Drawing.Point(410, 110)
        Me.nud_PME_Parameter_Adresse_BP.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.nud_PME_Parameter_Adresse_BP.Minimum = New Decimal(New Integer() {1000000, 0, 0, -2147483648})
        Me.nud_PME_Parameter_Adresse_BP.Name = "nud_PME_Parameter_Adresse_BP"
        Me.nud_PME_Parameter_Adresse_BP.Size = New System.Drawing.Size(80, 20)
        Me.nud_PME_Parameter_Adresse_BP.Visible = False
        '
        'Label88
        '
        Me.Label88.Location = New System.Drawing.Point(496, 110)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(150, 20)
        Me.Label88.Text = "Label88"
        Me.Label88.Visible = False
        '
        'cb_IW_Source_Controlword
        '
        Me.cb_IW_Source_Controlword.Location = New System.Drawing.Point(652, 110)
        Me.cb_IW_Source_Controlword.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30", "31"})
        Me.cb_IW_Source_Controlword.Name = "cb_IW_Source_Controlword"
        Me.cb_IW_Source_Controlword.Size = New System.Drawing.Size(100, 21)
        '
        'cb_Source_Controlword
        '
        Me.cb_Source_Controlword.Location = New System.Drawing.Point(758, 110)
        Me.cb_Source_Controlword.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30", "31"})
        Me.cb_Source_Controlword.Name = "cb_Source_Controlword"
        Me.cb_Source_Controlword.Size = New System.Drawing.Size(100, 21)
        '
        'Label92
        '
        Me.Label92.Location = New System.Drawing.Point(6, 136)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(150, 20)
        Me.Label92.Text = "Label92"
        Me.Label92.Visible = False
        '
        'Label91
        '
        Me.Label91.Location = New System.Drawing.Point(162, 136)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(150, 20)
        Me.Label91.Text = "Label91"
        Me.Label91.Visible = False
        '
        'Label90
        '
        Me.Label90.Location = New System.Drawing.Point(318, 136)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(150, 20)
        Me.Label90.Text = "Label90"
        Me.Label90.Visible = False
        '
        'Label93
        '
        Me.Label93.Location = New System.Drawing.Point(474, 136)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(150, 20)
        Me.Label93.Text = "Label93"
        Me.Label93.Visible = False
        '
        'Label94
        '
        Me.Label94.Location = New System.Drawing.Point(6, 162)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(150, 20)
        Me.Label94.Text = "Label94"
        Me.Label94.Visible = False
        '
        'tb_bus_actual_val3
        '
        Me.tb_bus_actual_val3.Location = New System.Drawing.Point(162, 162)
        Me.tb_bus_actual_val3.Name = "tb_bus_actual_val3"
        Me.tb_bus_actual_val3.Size = New System.Drawing.Size(70, 20)
        Me.tb_bus_actual_val3.Text = "0"
        Me.tb_bus_actual_val3.Visible = False
        '
        'tb_bus_actual_val2
        '
        Me.tb_bus_actual_val2.Location = New System.Drawing.Point(238, 162)
        Me.tb_bus_actual_val2.Name = "tb_bus_actual_val2"
        Me.tb_bus_actual_val2.Size = New System.Drawing.Size(70, 20)
        Me.tb_bus_actual_val2.Text = "0"
        Me.tb_bus_actual_val2.Visible = False
        '
        'tb_bus_actual_val1
        '
        Me.tb_bus_actual_val1.Location = New System.Drawing.Point(314, 162)
        Me.tb_bus_actual_val1.Name = "tb_bus_actual_val1"
        Me.tb_bus_actual_val1.Size = New System.Drawing.Size(70, 20)
        Me.tb_bus_actual_val1.Text = "0"
        Me.tb_bus_actual_val1.Visible = False
        '
        'Label95
        '
        Me.Label95.Location = New System.Drawing.Point(390, 162)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(150, 20)
        Me.Label95.Text = "Label95"
        Me.Label95.Visible = False
        '
        'Label96
        '
        Me.Label96.Location = New System.Drawing.Point(546, 162)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(150, 20)
        Me.Label96.Text = "Label96"
        Me.Label96.Visible = False
        '
        'Label97
        '
        Me.Label97.Location = New System.Drawing.Point(6, 188)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(150, 20)
        Me.Label97.Text = "Label97"
        Me.Label97.Visible = False
        '
        'tb_Bus_CW_B15
        '
        Me.tb_Bus_CW_B15.Location = New System.Drawing.Point(162, 188)
        Me.tb_Bus_CW_B15.Name = "tb_Bus_CW_B15"
        Me.tb_Bus_CW_B15.Size = New System.Drawing.Size(70, 20)
        Me.tb_Bus_CW_B15.Text = "0"
        Me.tb_Bus_CW_B15.Visible = False
        '
        'tb_Bus_CW_B14
        '
        Me.tb_Bus_CW_B14.Location = New System.Drawing.Point(238, 188)
        Me.tb_Bus_CW_B14.Name = "tb_Bus_CW_B14"
        Me.tb_Bus_CW_B14.Size = New System.Drawing.Size(70, 20)
        Me.tb_Bus_CW_B14.Text = "0"
        Me.tb_Bus_CW_B14.Visible = False
        '
        'tb_Bus_CW_B13
        '
        Me.tb_Bus_CW_B13.Location = New System.Drawing.Point(314, 188)
        Me.tb_Bus_CW_B13.Name = "tb_Bus_CW_B13"
        Me.tb_Bus_CW_B13.Size = New System.Drawing.Size(70, 20)
        Me.tb_Bus_CW_B13.Text = "0"
        Me.tb_Bus_CW_B13.Visible = False
        '
        'tb_Bus_CW_B12
        '
        Me.tb_Bus_CW_B12.Location = New System.Drawing.Point(390, 188)
        Me.tb_Bus_CW_B12.Name = "tb_Bus_CW_B12"
        Me.tb_Bus_CW_B12.Size = New System.Drawing.Size(70, 20)
        Me.tb_Bus_CW_B12.Text = "0"
        Me.tb_Bus_CW_B12.Visible = False
        '
        'tb_Bus_CW_B11
        '
        Me.tb_Bus_CW_B11.Location = New System.Drawing.Point(466, 188)
        Me.tb_Bus_CW_B11.Name = "tb_Bus_CW_B11"
        Me.tb_Bus_CW_B11.Size = New System.Drawing.Size(70, 20)
        Me.tb_Bus_CW_B11.Text = "0"
        Me.tb_Bus_CW_B11.Visible = False
        '
        'tb_Bus_CW_B10
        '
        Me.tb_Bus_CW_B10.Location = New System.Drawing.Point(542, 188)
        Me.tb_Bus_CW_B10.Name = "tb_Bus_CW_B10"
        Me.tb_Bus_CW_B10.Size = New System.Drawing.Size(70, 20)
        Me.tb_Bus_CW_B10.Text = "0"
        Me.tb_Bus_CW_B10.Visible = False
        '
        'tb_Bus_CW_B9
        '
        Me.tb_Bus_CW_B9.Location = New System.Drawing.Point(618, 188)
        Me.tb_Bus_CW_B9.Name = "tb_Bus_CW_B9"
        Me.tb_Bus_CW_B9.Size = New System.Drawing.Size(70, 20)
        Me.tb_Bus_CW_B9.Text = "0"
        Me.tb_Bus_CW_B9.Visible = False
        '
        'tb_Bus_CW_B8
        '
        Me.tb_Bus_CW_B8.Location = New System.Drawing.Point(694, 188)
        Me.tb_Bus_CW_B8.Name = "tb_Bus_CW_B8"
        Me.tb_Bus_CW_B8.Size = New System.Drawing.Size(70, 20)
        Me.tb_Bus_CW_B8.Text = "0"
        Me.tb_Bus_CW_B8.Visible = False
        '
        'tb_Bus_CW_B7
        '
        Me.tb_Bus_CW_B7.Location = New System.Drawing.Point(770, 188)
        Me.tb_Bus_CW_B7.Name = "tb_Bus_CW_B7"
        Me.tb_Bus_CW_B7.Size = New System.Drawing.Size(70, 20)
        Me.tb_Bus_CW_B7.Text = "0"
        Me.tb_Bus_CW_B7.Visible = False
        '
        'tb_Bus_CW_B6
        '
        Me.tb_Bus_CW_B6.Location = New System.Drawing.Point(846, 188)
        Me.tb_Bus_CW_B6.Name = "tb_Bus_CW_B6"
        Me.tb_Bus_CW_B6.Size = New System.Drawing.Size(70, 20)
        Me.tb_Bus_CW_B6.Text = "0"
        Me.tb_Bus_CW_B6.Visible = False
        '
        'tb_Bus_CW_B5
        '
        Me.tb_Bus_CW_B5.Location = New System.Drawing.Point(922, 188)
        Me.tb_Bus_CW_B5.Name = "tb_Bus_CW_B5"
        Me.tb_Bus_CW_B5.Size = New System.Drawing.Size(70, 20)
        Me.tb_Bus_CW_B5.Text = "0"
        Me.tb_Bus_CW_B5.Visible = False
        '
        'tb_Bus_CW_B4
        '
        Me.tb_Bus_CW_B4.Location = New System.Drawing.Point(6, 214)
        Me.tb_Bus_CW_B4.Name = "tb_Bus_CW_B4"
        Me.tb_Bus_CW_B4.Size = New System.Drawing.Size(70, 20)
        Me.tb_Bus_CW_B4.Text = "0"
        Me.tb_Bus_CW_B4.Visible = False
        '
        'tb_Bus_CW_B3
        '
        Me.tb_Bus_CW_B3.Location = New System.Drawing.Point(82, 214)
        Me.tb_Bus_CW_B3.Name = "tb_Bus_CW_B3"
        Me.tb_Bus_CW_B3.Size = New System.Drawing.Size(70, 20)
        Me.tb_Bus_CW_B3.Text = "0"
        Me.tb_Bus_CW_B3.Visible = False
        '
        'tb_Bus_CW_B2
        '
        Me.tb_Bus_CW_B2.Location = New System.Drawing.Point(158, 214)
        Me.tb_Bus_CW_B2.Name = "tb_Bus_CW_B2"
        Me.tb_Bus_CW_B2.Size = New System.Drawing.Size(70, 20)
        Me.tb_Bus_CW_B2.Text = "0"
        Me.tb_Bus_CW_B2.Visible = False
        '
        'tb_Bus_CW_B1
        '
        Me.tb_Bus_CW_B1.Location = New System.Drawing.Point(234, 214)
        Me.tb_Bus_CW_B1.Name = "tb_Bus_CW_B1"
        Me.tb_Bus_CW_B1.Size = New System.Drawing.Size(70, 20)
        Me.tb_Bus_CW_B1.Text = "0"
        Me.tb_Bus_CW_B1.Visible = False
        '
        'tb_Bus_CW_B0
        '
        Me.tb_Bus_CW_B0.Location = New System.Drawing.Point(310, 214)
        Me.tb_Bus_CW_B0.Name = "tb_Bus_CW_B0"
        Me.tb_Bus_CW_B0.Size = New System.Drawing.Size(70, 20)
        Me.tb_Bus_CW_B0.Text = "0"
        Me.tb_Bus_CW_B0.Visible = False
        '
        'Label110
        '
        Me.Label110.Location = New System.Drawing.Point(386, 214)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(150, 20)
        Me.Label110.Text = "Label110"
        Me.Label110.Visible = False
        '
        'Label111
        '
        Me.Label111.Location = New System.Drawing.Point(542, 214)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(150, 20)
        Me.Label111.Text = "Label111"
        Me.Label111.Visible = False
        '
        'Label112
        '
        Me.Label112.Location = New System.Drawing.Point(6, 240)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(150, 20)
        Me.Label112.Text = "Label112"
        Me.Label112.Visible = False
        '
        'Label113
        '
        Me.Label113.Location = New System.Drawing.Point(162, 240)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(150, 20)
        Me.Label113.Text = "Label113"
        Me.Label113.Visible = False
        '
        'Label106
        '
        Me.Label106.Location = New System.Drawing.Point(318, 240)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(150, 20)
        Me.Label106.Text = "Label106"
        Me.Label106.Visible = False
        '
        'Label107
        '
        Me.Label107.Location = New System.Drawing.Point(474, 240)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(150, 20)
        Me.Label107.Text = "Label107"
        Me.Label107.Visible = False
        '
        'Label108
        '
        Me.Label108.Location = New System.Drawing.Point(6, 266)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(150, 20)
        Me.Label108.Text = "Label108"
        Me.Label108.Visible = False
        '
        'Label109
        '
        Me.Label109.Location = New System.Drawing.Point(162, 266)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(150, 20)
        Me.Label109.Text = "Label109"
        Me.Label109.Visible = False
        '
        'Label102
        '
        Me.Label102.Location = New System.Drawing.Point(318, 266)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(150, 20)
        Me.Label102.Text = "Label102"
        Me.Label102.Visible = False
        '
        'Label103
        '
        Me.Label103.Location = New System.Drawing.Point(474, 266)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(150, 20)
        Me.Label103.Text = "Label103"
        Me.Label103.Visible = False
        '
        'Label104
        '
        Me.Label104.Location = New System.Drawing.Point(6, 292)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(150, 20)
        Me.Label104.Text = "Label104"
        Me.Label104.Visible = False
        '
        'Label105
        '
        Me.Label105.Location = New System.Drawing.Point(162, 292)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(150, 20)
        Me.Label105.Text = "Label105"
        Me.Label105.Visible = False
        '
        'Label101
        '
        Me.Label101.Location = New System.Drawing.Point(318, 292)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(150, 20)
        Me.Label101.Text = "Label101"
        Me.Label101.Visible = False
        '
        'Label100
        '
        Me.Label100.Location = New System.Drawing.Point(474, 292)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(150, 20)
        Me.Label100.Text = "Label100"
        Me.Label100.Visible = False
        '
        'Label99
        '
        Me.Label99.Location = New System.Drawing.Point(6, 318)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(150, 20)
        Me.Label99.Text = "Label99"
        Me.Label99.Visible = False
        '
        'Label98
        '
        Me.Label98.Location = New System.Drawing.Point(162, 318)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(150, 20)
        Me.Label98.Text = "Label98"
        Me.Label98.Visible = False
        '
        'tb_Bus_SW_B15
        '
        Me.tb_Bus_SW_B15.Location = New System.Drawing.Point(318, 318)
        Me.tb_Bus_SW_B15.Name = "tb_Bus_SW_B15"
        Me.tb_Bus_SW_B15.Size = New System.Drawing.Size(70, 20)
        Me.tb_Bus_SW_B15.Text = "0"
        Me.tb_Bus_SW_B15.Visible = False
        '
        'tb_Bus_SW_B14
        '
        Me.tb_Bus_SW_B14.Location = New System.Drawing.Point(394, 318)
        Me.tb_Bus_SW_B14.Name = "tb_Bus_SW_B14"
        Me.tb_Bus_SW_B14.Size = New System.Drawing.Size(70, 20)
        Me.tb_Bus_SW_B14.Text = "0"
        Me.tb_Bus_SW_B14.Visible = False
        '
        'tb_Bus_SW_B13
        '
        Me.tb_Bus_SW_B13.Location = New System.Drawing.Point(470, 318)
        Me.tb_Bus_SW_B13.Name = "tb_Bus_SW_B13"
        Me.tb_Bus_SW_B13.Size = New System.Drawing.Size(70, 20)
        Me.tb_Bus_SW_B13.Text = "0"
        Me.tb_Bus_SW_B13.Visible = False
        '
        'tb_Bus_SW_B12
        '
        Me.tb_Bus_SW_B12.Location = New System.Drawing.Point(546, 318)
        Me.tb_Bus_SW_B12.Name = "tb_Bus_SW_B12"
        Me.tb_Bus_SW_B12.Size = New System.Drawing.Size(70, 20)
        Me.tb_Bus_SW_B12.Text = "0"
        Me.tb_Bus_SW_B12.Visible = False
        '
        'tb_Bus_SW_B11
        '
        Me.tb_Bus_SW_B11.Location = New System.Drawing.Point(622, 318)
        Me.tb_Bus_SW_B11.Name = "tb_Bus_SW_B11"
        Me.tb_Bus_SW_B11.Size = New System.Drawing.Size(70, 20)
        Me.tb_Bus_SW_B11.Text = "0"
        Me.tb_Bus_SW_B11.Visible = False
        '
        'tb_Bus_SW_B10
        '
        Me.tb_Bus_SW_B10.Location = New System.Drawing.Point(698, 318)
        Me.tb_Bus_SW_B10.Name = "tb_Bus_SW_B10"
        Me.tb_Bus_SW_B10.Size = New System.Drawing.Size(70, 20)
        Me.tb_Bus_SW_B10.Text = "0"
        Me.tb_Bus_SW_B10.Visible = False
        '
        'tb_Bus_SW_B9
        '
        Me.tb_Bus_SW_B9.Location = New System.Drawing.Point(774, 318)
        Me.tb_Bus_SW_B9.Name = "tb_Bus_SW_B9"
        Me.tb_Bus_SW_B9.Size = New System.Drawing.Size(70, 20)
        Me.tb_Bus_SW_B9.Text = "0"
        Me.tb_Bus_SW_B9.Visible = False
        '
        'tb_Bus_SW_B8
        '
        Me.tb_Bus_SW_B8.Location = New System.Drawing.Point(850, 318)
        Me.tb_Bus_SW_B8.Name = "tb_Bus_SW_B8"
        Me.tb_Bus_SW_B8.Size = New System.Drawing.Size(70, 20)
        Me.tb_Bus_SW_B8.Text = "0"
        Me.tb_Bus_SW_B8.Visible = False
        '
        'tb_Bus_SW_B7
        '
        Me.tb_Bus_SW_B7.Location = New System.Drawing.Point(926, 318)
        Me.tb_Bus_SW_B7.Name = "tb_Bus_SW_B7"
        Me.tb_Bus_SW_B7.Size = New System.Drawing.Size(70, 20)
        Me.tb_Bus_SW_B7.Text = "0"
        Me.tb_Bus_SW_B7.Visible = False
        '
        'tb_Bus_SW_B6
        '
        Me.tb_Bus_SW_B6.Location = New System.Drawing.Point(6, 344)
        Me.tb_Bus_SW_B6.Name = "tb_Bus_SW_B6"
        Me.tb_Bus_SW_B6.Size = New System.Drawing.Size(70, 20)
        Me.tb_Bus_SW_B6.Text = "0"
        Me.tb_Bus_SW_B6.Visible = False
        '
        'tb_Bus_SW_B5
        '
        Me.tb_Bus_SW_B5.Location = New System.Drawing.Point(82, 344)
        Me.tb_Bus_SW_B5.Name = "tb_Bus_SW_B5"
        Me.tb_Bus_SW_B5.Size = New System.Drawing.Size(70, 20)
        Me.tb_Bus_SW_B5.Text = "0"
        Me.tb_Bus_SW_B5.Visible = False
        '
        'tb_Bus_SW_B4
        '
        Me.tb_Bus_SW_B4.Location = New System.Drawing.Point(158, 344)
        Me.tb_Bus_SW_B4.Name = "tb_Bus_SW_B4"
        Me.tb_Bus_SW_B4.Size = New System.Drawing.Size(70, 20)
        Me.tb_Bus_SW_B4.Text = "0"
        Me.tb_Bus_SW_B4.Visible = False
        '
        'tb_Bus_SW_B3
        '
        Me.tb_Bus_SW_B3.Location = New System.Drawing.Point(234, 344)
        Me.tb_Bus_SW_B3.Name = "tb_Bus_SW_B3"
        Me.tb_Bus_SW_B3.Size = New System.Drawing.Size(70, 20)
        Me.tb_Bus_SW_B3.Text = "0"
        Me.tb_Bus_SW_B3.Visible = False
        '
        'tb_Bus_SW_B2
        '
        Me.tb_Bus_SW_B2.Location = New System.Drawing.Point(310, 344)
        Me.tb_Bus_SW_B2.Name = "tb_Bus_SW_B2"
        Me.tb_Bus_SW_B2.Size = New System.Drawing.Size(70, 20)
        Me.tb_Bus_SW_B2.Text = "0"
        Me.tb_Bus_SW_B2.Visible = False
        '
        'tb_Bus_SW_B1
        '
        Me.tb_Bus_SW_B1.Location = New System.Drawing.Point(386, 344)
        Me.tb_Bus_SW_B1.Name = "tb_Bus_SW_B1"
        Me.tb_Bus_SW_B1.Size = New System.Drawing.Size(70, 20)
        Me.tb_Bus_SW_B1.Text = "0"
        Me.tb_Bus_SW_B1.Visible = False
        '
        'tb_Bus_SW_B0
        '
        Me.tb_Bus_SW_B0.Location = New System.Drawing.Point(462, 344)
        Me.tb_Bus_SW_B0.Name = "tb_Bus_SW_B0"
        Me.tb_Bus_SW_B0.Size = New System.Drawing.Size(70, 20)
        Me.tb_Bus_SW_B0.Text = "0"
        Me.tb_Bus_SW_B0.Visible = False
        '
        'Label114
        '
        Me.Label114.Location = New System.Drawing.Point(538, 344)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(150, 20)
        Me.Label114.Text = "Label114"
        Me.Label114.Visible = False
        '
        'Label115
        '
        Me.Label115.Location = New System.Drawing.Point(6, 370)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(150, 20)
        Me.Label115.Text = "Label115"
        Me.Label115.Visible = False
        '
        'Label116
        '
        Me.Label116.Location = New System.Drawing.Point(162, 370)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(150, 20)
        Me.Label116.Text = "Label116"
        Me.Label116.Visible = False
        '
        'Label117
        '
        Me.Label117.Location = New System.Drawing.Point(318, 370)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(150, 20)
        Me.Label117.Text = "Label117"
        Me.Label117.Visible = False
        '
        'Label118
        '
        Me.Label118.Location = New System.Drawing.Point(474, 370)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(150, 20)
        Me.Label118.Text = "Label118"
        Me.Label118.Visible = False
        '
        'Label119
        '
        Me.Label119.Location = New System.Drawing.Point(6, 396)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(150, 20)
        Me.Label119.Text = "Label119"
        Me.Label119.Visible = False
        '
        'Label120
        '
        Me.Label120.Location = New System.Drawing.Point(162, 396)
        Me.Label120.Name = "Label120"
        Me.Label120.Size = New System.Drawing.Size(150, 20)
        Me.Label120.Text = "Label120"
        Me.Label120.Visible = False
        '
        'Label121
        '
        Me.Label121.Location = New System.Drawing.Point(318, 396)
        Me.Label121.Name = "Label121"
        Me.Label121.Size = New System.Drawing.Size(150, 20)
        Me.Label121.Text = "Label121"
        Me.Label121.Visible = False
        '
        'Label122
        '
        Me.Label122.Location = New System.Drawing.Point(474, 396)
        Me.Label122.Name = "Label122"
        Me.Label122.Size = New System.Drawing.Size(150, 20)
        Me.Label122.Text = "Label122"
        Me.Label122.Visible = False
        '
        'Label123
        '
        Me.Label123.Location = New System.Drawing.Point(6, 422)
        Me.Label123.Name = "Label123"
        Me.Label123.Size = New System.Drawing.Size(150, 20)
        Me.Label123.Text = "Label123"
        Me.Label123.Visible = False
        '
        'Label124
        '
        Me.Label124.Location = New System.Drawing.Point(162, 422)
        Me.Label124.Name = "Label124"
        Me.Label124.Size = New System.Drawing.Size(150, 20)
        Me.Label124.Text = "Label124"
        Me.Label124.Visible = False
        '
        'Label125
        '
        Me.Label125.Location = New System.Drawing.Point(318, 422)
        Me.Label125.Name = "Label125"
        Me.Label125.Size = New System.Drawing.Size(150, 20)
        Me.Label125.Text = "Label125"
        Me.Label125.Visible = False
        '
        'Label126
        '
        Me.Label126.Location = New System.Drawing.Point(474, 422)
        Me.Label126.Name = "Label126"
        Me.Label126.Size = New System.Drawing.Size(150, 20)
        Me.Label126.Text = "Label126"
        Me.Label126.Visible = False
        '
        'Label127
        '
        Me.Label127.Location = New System.Drawing.Point(6, 448)
        Me.Label127.Name = "Label127"
        Me.Label127.Size = New System.Drawing.Size(150, 20)
        Me.Label127.Text = "Label127"
        Me.Label127.Visible = False
        '
        'Label128
        '
        Me.Label128.Location = New System.Drawing.Point(162, 448)
        Me.Label128.Name = "Label128"
        Me.Label128.Size = New System.Drawing.Size(150, 20)
        Me.Label128.Text = "Label128"
        Me.Label128.Visible = False
        '
        'Label129
        '
        Me.Label129.Location = New System.Drawing.Point(318, 448)
        Me.Label129.Name = "Label129"
        Me.Label129.Size = New System.Drawing.Size(150, 20)
        Me.Label129.Text = "Label129"
        Me.Label129.Visible = False
        '
        'tb_bus_Status_Word
        '
        Me.tb_bus_Status_Word.Location = New System.Drawing.Point(474, 448)
        Me.tb_bus_Status_Word.Name = "tb_bus_Status_Word"
        Me.tb_bus_Status_Word.Size = New System.Drawing.Size(70, 20)
        Me.tb_bus_Status_Word.Text = "0"
        Me.tb_bus_Status_Word.Visible = False
        '
        'tb_bus_Control_Word
        '
        Me.tb_bus_Control_Word.Location = New System.Drawing.Point(550, 448)
        Me.tb_bus_Control_Word.Name = "tb_bus_Control_Word"
        Me.tb_bus_Control_Word.Size = New System.Drawing.Size(70, 20)
        Me.tb_bus_Control_Word.Text = "0"
        Me.tb_bus_Control_Word.Visible = False
        '
        'cb_Advanced_Bus_Info
        '
        Me.cb_Advanced_Bus_Info.Location = New System.Drawing.Point(626, 448)
        Me.cb_Advanced_Bus_Info.Name = "cb_Advanced_Bus_Info"
        Me.cb_Advanced_Bus_Info.Size = New System.Drawing.Size(190, 20)
        Me.cb_Advanced_Bus_Info.Text = "Advanced Bus Info"
        '
        'tb_Systembus_Status
        '
        Me.tb_Systembus_Status.Location = New System.Drawing.Point(822, 448)
        Me.tb_Systembus_Status.Name = "tb_Systembus_Status"
        Me.tb_Systembus_Status.Size = New System.Drawing.Size(70, 20)
        Me.tb_Systembus_Status.Text = "0"
        '
        'Lb_IP_Adress_Set
        '
        Me.Lb_IP_Adress_Set.Location = New System.Drawing.Point(6, 500)
        Me.Lb_IP_Adress_Set.Name = "Lb_IP_Adress_Set"
        Me.Lb_IP_Adress_Set.Size = New System.Drawing.Size(150, 20)
        Me.Lb_IP_Adress_Set.Text = "IP Adress Set"
        Me.Lb_IP_Adress_Set.Visible = False
        '
        'tb_Sub_Net_4
        '
        Me.tb_Sub_Net_4.Location = New System.Drawing.Point(688, 474)
        Me.tb_Sub_Net_4.Name = "tb_Sub_Net_4"
        Me.tb_Sub_Net_4.Size = New System.Drawing.Size(70, 20)
        Me.tb_Sub_Net_4.Text = "0"
        Me.tb_Sub_Net_4.Visible = False
        '
        'tb_Sub_Net_3
        '
        Me.tb_Sub_Net_3.Location = New System.Drawing.Point(614, 474)
        Me.tb_Sub_Net_3.Name = "tb_Sub_Net_3"
        Me.tb_Sub_Net_3.Size = New System.Drawing.Size(70, 20)
        Me.tb_Sub_Net_3.Text = "0"
        Me.tb_Sub_Net_3.Visible = False
        '
        'tb_Sub_Net_2
        '
        Me.tb_Sub_Net_2.Location = New System.Drawing.Point(540, 474)
        Me.tb_Sub_Net_2.Name = "tb_Sub_Net_2"
        Me.tb_Sub_Net_2.Size = New System.Drawing.Size(70, 20)
        Me.tb_Sub_Net_2.Text = "0"
        Me.tb_Sub_Net_2.Visible = False
        '
        'tb_Sub_Net_1
        '
        Me.tb_Sub_Net_1.Location = New System.Drawing.Point(466, 474)
        Me.tb_Sub_Net_1.Name = "tb_Sub_Net_1"
        Me.tb_Sub_Net_1.Size = New System.Drawing.Size(70, 20)
        Me.tb_Sub_Net_1.Text = "0"
        Me.tb_Sub_Net_1.Visible = False
        '
        'Lb_IP_Adress_ACT
        '
        Me.Lb_IP_Adress_ACT.Location = New System.Drawing.Point(6, 474)
        Me.Lb_IP_Adress_ACT.Name = "Lb_IP_Adress_ACT"
        Me.Lb_IP_Adress_ACT.Size = New System.Drawing.Size(150, 20)
        Me.Lb_IP_Adress_ACT.Text = "IP Adress ACT"
        Me.Lb_IP_Adress_ACT.Visible = False
        '
        'tb_IP_4
        '
        Me.tb_IP_4.Location = New System.Drawing.Point(382, 474)
        Me.tb_IP_4.Name = "tb_IP_4"
        Me.tb_IP_4.Size = New System.Drawing.Size(70, 20)
        Me.tb_IP_4.Text = "0"
        Me.tb_IP_4.Visible = False
        '
        'tb_IP_3
        '
        Me.tb_IP_3.Location = New System.Drawing.Point(308, 474)
        Me.tb_IP_3.Name = "tb_IP_3"
        Me.tb_IP_3.Size = New System.Drawing.Size(70, 20)
        Me.tb_IP_3.Text = "0"
        Me.tb_IP_3.Visible = False
        '
        'tb_IP_2
        '
        Me.tb_IP_2.Location = New System.Drawing.Point(234, 474)
        Me.tb_IP_2.Name = "tb_IP_2"
        Me.tb_IP_2.Size = New System.Drawing.Size(70, 20)
        Me.tb_IP_2.Text = "0"
        Me.tb_IP_2.Visible = False
        '
        'tb_IP_1
        '
        Me.tb_IP_1.Location = New System.Drawing.Point(160, 474)
        Me.tb_IP_1.Name = "tb_IP_1"
        Me.tb_IP_1.Size = New System.Drawing.Size(70, 20)
        Me.tb_IP_1.Text = "0"
        Me.tb_IP_1.Visible = False
        '
        'tb_Sub_Net_Set_4
        '
        Me.tb_Sub_Net_Set_4.Location = New System.Drawing.Point(688, 500)
        Me.tb_Sub_Net_Set_4.Name = "tb_Sub_Net_Set_4"
        Me.tb_Sub_Net_Set_4.Size = New System.Drawing.Size(70, 20)
        Me.tb_Sub_Net_Set_4.Text = "0"
        Me.tb_Sub_Net_Set_4.Visible = False
        '
        'tb_Sub_Net_Set_3
        '
        Me.tb_Sub_Net_Set_3.Location = New System.Drawing.Point(614, 500)
        Me.tb_Sub_Net_Set_3.Name = "tb_Sub_Net_Set_3"
        Me.tb_Sub_Net_Set_3.Size = New System.Drawing.Size(70, 20)
        Me.tb_Sub_Net_Set_3.Text = "0"
        Me.tb_Sub_Net_Set_3.Visible = False
        '
        'tb_Sub_Net_Set_2
        '
        Me.tb_Sub_Net_Set_2.Location = New System.Drawing.Point(540, 500)
        Me.tb_Sub_Net_Set_2.Name = "tb_Sub_Net_Set_2"
        Me.tb_Sub_Net_Set_2.Size = New System.Drawing.Size(70, 20)
        Me.tb_Sub_Net_Set_2.Text = "0"
        Me.tb_Sub_Net_Set_2.Visible = False
        '
        'tb_Sub_Net_Set_1
        '
        Me.tb_Sub_Net_Set_1.Location = New System.Drawing.Point(466, 500)
        Me.tb_Sub_Net_Set_1.Name = "tb_Sub_Net_Set_1"
        Me.tb_Sub_Net_Set_1.Size = New System.Drawing.Size(70, 20)
        Me.tb_Sub_Net_Set_1.Text = "0"
        Me.tb_Sub_Net_Set_1.Visible = False
        '
        'tb_ip_set_4
        '
        Me.tb_ip_set_4.Location = New System.Drawing.Point(382, 500)
        Me.tb_ip_set_4.Name = "tb_ip_set_4"
        Me.tb_ip_set_4.Size = New System.Drawing.Size(70, 20)
        Me.tb_ip_set_4.Text = "0"
        Me.tb_ip_set_4.Visible = False
        '
        'tb_ip_set_3
        '
        Me.tb_ip_set_3.Location = New System.Drawing.Point(308, 500)
        Me.tb_ip_set_3.Name = "tb_ip_set_3"
        Me.tb_ip_set_3.Size = New System.Drawing.Size(70, 20)
        Me.tb_ip_set_3.Text = "0"
        Me.tb_ip_set_3.Visible = False
        '
        'tb_ip_set_2
        '
        Me.tb_ip_set_2.Location = New System.Drawing.Point(234, 500)
        Me.tb_ip_set_2.Name = "tb_ip_set_2"
        Me.tb_ip_set_2.Size = New System.Drawing.Size(70, 20)
        Me.tb_ip_set_2.Text = "0"
        Me.tb_ip_set_2.Visible = False
        '
        'tb_ip_set_1
        '
        Me.tb_ip_set_1.Location = New System.Drawing.Point(160, 500)
        Me.tb_ip_set_1.Name = "tb_ip_set_1"
        Me.tb_ip_set_1.Size = New System.Drawing.Size(70, 20)
        Me.tb_ip_set_1.Text = "0"
        Me.tb_ip_set_1.Visible = False
        '
        'cb_PROFINET
        '
        Me.cb_PROFINET.Location = New System.Drawing.Point(258, 526)
        Me.cb_PROFINET.Name = "cb_PROFINET"
        Me.cb_PROFINET.Size = New System.Drawing.Size(190, 20)
        Me.cb_PROFINET.Text = "PROFINET"
        '
        'cb_PROFIBUS
        '
        Me.cb_PROFIBUS.Location = New System.Drawing.Point(454, 526)
        Me.cb_PROFIBUS.Name = "cb_PROFIBUS"
        Me.cb_PROFIBUS.Size = New System.Drawing.Size(190, 20)
        Me.cb_PROFIBUS.Text = "PROFIBUS"
        '
        'cbt_BusPara_Cancel
        '
        Me.cbt_BusPara_Cancel.Location = New System.Drawing.Point(6, 526)
        Me.cbt_BusPara_Cancel.Name = "cbt_BusPara_Cancel"
        Me.cbt_BusPara_Cancel.Size = New System.Drawing.Size(120, 23)
        Me.cbt_BusPara_Cancel.Text = "BusPara Cancel"
        '
        'cbt_BusPara_Send
        '
        Me.cbt_BusPara_Send.Location = New System.Drawing.Point(132, 526)
        Me.cbt_BusPara_Send.Name = "cbt_BusPara_Send"
        Me.cbt_BusPara_Send.Size = New System.Drawing.Size(120, 23)
        Me.cbt_BusPara_Send.Text = "BusPara Send"
        '
        'cbt_IP_Set
        '
        Me.cbt_IP_Set.Location = New System.Drawing.Point(772, 499)
        Me.cbt_IP_Set.Name = "cbt_IP_Set"
        Me.cbt_IP_Set.Size = New System.Drawing.Size(120, 23)
        Me.cbt_IP_Set.Text = "IP Set"
        Me.cbt_IP_Set.Visible = False
        '
        'txt_P_Set_LF_5
        '
        Me.txt_P_Set_LF_5.Location = New System.Drawing.Point(6, 6)
        Me.txt_P_Set_LF_5.Name = "txt_P_Set_LF_5"
        Me.txt_P_Set_LF_5.Size = New System.Drawing.Size(70, 20)
        Me.txt_P_Set_LF_5.Text = "0"
        '
        'txt_P_Set_LF_4
        '
        Me.txt_P_Set_LF_4.Location = New System.Drawing.Point(82, 6)
        Me.txt_P_Set_LF_4.Name = "txt_P_Set_LF_4"
        Me.txt_P_Set_LF_4.Size = New System.Drawing.Size(70, 20)
        Me.txt_P_Set_LF_4.Text = "0"
        '
        'txt_P_Set_LF_3
        '
        Me.txt_P_Set_LF_3.Location = New System.Drawing.Point(158, 6)
        Me.txt_P_Set_LF_3.Name = "txt_P_Set_LF_3"
        Me.txt_P_Set_LF_3.Size = New System.Drawing.Size(70, 20)
        Me.txt_P_Set_LF_3.Text = "0"
        '
        'txt_P_Set_LF_2
        '
        Me.txt_P_Set_LF_2.Location = New System.Drawing.Point(234, 6)
        Me.txt_P_Set_LF_2.Name = "txt_P_Set_LF_2"
        Me.txt_P_Set_LF_2.Size = New System.Drawing.Size(70, 20)
        Me.txt_P_Set_LF_2.Text = "0"
        '
        'txt_P_Set_LF_1
        '
        Me.txt_P_Set_LF_1.Location = New System.Drawing.Point(310, 6)
        Me.txt_P_Set_LF_1.Name = "txt_P_Set_LF_1"
        Me.txt_P_Set_LF_1.Size = New System.Drawing.Size(70, 20)
        Me.txt_P_Set_LF_1.Text = "0"
        '
        'txt_Voltage_IC_LF_5
        '
        Me.txt_Voltage_IC_LF_5.Location = New System.Drawing.Point(386, 6)
        Me.txt_Voltage_IC_LF_5.Name = "txt_Voltage_IC_LF_5"
        Me.txt_Voltage_IC_LF_5.Size = New System.Drawing.Size(70, 20)
        Me.txt_Voltage_IC_LF_5.Text = "0"
        '
        'txt_Voltage_IC_LF_4
        '
        Me.txt_Voltage_IC_LF_4.Location = New System.Drawing.Point(462, 6)
        Me.txt_Voltage_IC_LF_4.Name = "txt_Voltage_IC_LF_4"
        Me.txt_Voltage_IC_LF_4.Size = New System.Drawing.Size(70, 20)
        Me.txt_Voltage_IC_LF_4.Text = "0"
        '
        'txt_Voltage_IC_LF_3
        '
        Me.txt_Voltage_IC_LF_3.Location = New System.Drawing.Point(538, 6)
        Me.txt_Voltage_IC_LF_3.Name = "txt_Voltage_IC_LF_3"
        Me.txt_Voltage_IC_LF_3.Size = New System.Drawing.Size(70, 20)
        Me.txt_Voltage_IC_LF_3.Text = "0"
        '
        'txt_Voltage_IC_LF_2
        '
        Me.txt_Voltage_IC_LF_2.Location = New System.Drawing.Point(614, 6)
        Me.txt_Voltage_IC_LF_2.Name = "txt_Voltage_IC_LF_2"
        Me.txt_Voltage_IC_LF_2.Size = New System.Drawing.Size(70, 20)
        Me.txt_Voltage_IC_LF_2.Text = "0"
        '
        'txt_Voltage_IC_LF_1
        '
        Me.txt_Voltage_IC_LF_1.Location = New System.Drawing.Point(690, 6)
        Me.txt_Voltage_IC_LF_1.Name = "txt_Voltage_IC_LF_1"
        Me.txt_Voltage_IC_LF_1.Size = New System.Drawing.Size(70, 20)
        Me.txt_Voltage_IC_LF_1.Text = "0"
        '
        'txt_freq_LF_5
        '
        Me.txt_freq_LF_5.Location = New System.Drawing.Point(766, 6)
        Me.txt_freq_LF_5.Name = "txt_freq_LF_5"
        Me.txt_freq_LF_5.Size = New System.Drawing.Size(70, 20)
        Me.txt_freq_LF_5.Text = "0"
        '
        'txt_freq_LF_4
        '
        Me.txt_freq_LF_4.Location = New System.Drawing.Point(842, 6)
        Me.txt_freq_LF_4.Name = "txt_freq_LF_4"
        Me.txt_freq_LF_4.Size = New System.Drawing.Size(70, 20)
        Me.txt_freq_LF_4.Text = "0"
        '
        'txt_freq_LF_3
        '
        Me.txt_freq_LF_3.Location = New System.Drawing.Point(918, 6)
        Me.txt_freq_LF_3.Name = "txt_freq_LF_3"
        Me.txt_freq_LF_3.Size = New System.Drawing.Size(70, 20)
        Me.txt_freq_LF_3.Text = "0"
        '
        'txt_freq_LF_2
        '
        Me.txt_freq_LF_2.Location = New System.Drawing.Point(6, 32)
        Me.txt_freq_LF_2.Name = "txt_freq_LF_2"
        Me.txt_freq_LF_2.Size = New System.Drawing.Size(70, 20)
        Me.txt_freq_LF_2.Text = "0"
        '
        'txt_freq_LF_1
        '
        Me.txt_freq_LF_1.Location = New System.Drawing.Point(82, 32)
        Me.txt_freq_LF_1.Name = "txt_freq_LF_1"
        Me.txt_freq_LF_1.Size = New System.Drawing.Size(70, 20)
        Me.txt_freq_LF_1.Text = "0"
        '
        'txt_Current_LF_5
        '
        Me.txt_Current_LF_5.Location = New System.Drawing.Point(158, 32)
        Me.txt_Current_LF_5.Name = "txt_Current_LF_5"
        Me.txt_Current_LF_5.Size = New System.Drawing.Size(70, 20)
        Me.txt_Current_LF_5.Text = "0"
        '
        'txt_Current_LF_4
        '
        Me.txt_Current_LF_4.Location = New System.Drawing.Point(234, 32)
        Me.txt_Current_LF_4.Name = "txt_Current_LF_4"
        Me.txt_Current_LF_4.Size = New System.Drawing.Size(70, 20)
        Me.txt_Current_LF_4.Text = "0"
        '
        'txt_Current_LF_3
        '
        Me.txt_Current_LF_3.Location = New System.Drawing.Point(310, 32)
        Me.txt_Current_LF_3.Name = "txt_Current_LF_3"
        Me.txt_Current_LF_3.Size = New System.Drawing.Size(70, 20)
        Me.txt_Current_LF_3.Text = "0"
        '
        'txt_Current_LF_2
        '
        Me.txt_Current_LF_2.Location = New System.Drawing.Point(386, 32)
        Me.txt_Current_LF_2.Name = "txt_Current_LF_2"
        Me.txt_Current_LF_2.Size = New System.Drawing.Size(70, 20)
        Me.txt_Current_LF_2.Text = "0"
        '
        'txt_Current_LF_1
        '
        Me.txt_Current_LF_1.Location = New System.Drawing.Point(462, 32)
        Me.txt_Current_LF_1.Name = "txt_Current_LF_1"
        Me.txt_Current_LF_1.Size = New System.Drawing.Size(70, 20)
        Me.txt_Current_LF_1.Text = "0"
        '
        'txt_Voltage_LF_5
        '
        Me.txt_Voltage_LF_5.Location = New System.Drawing.Point(538, 32)
        Me.txt_Voltage_LF_5.Name = "txt_Voltage_LF_5"
        Me.txt_Voltage_LF_5.Size = New System.Drawing.Size(70, 20)
        Me.txt_Voltage_LF_5.Text = "0"
        '
        'txt_Voltage_LF_4
        '
        Me.txt_Voltage_LF_4.Location = New System.Drawing.Point(614, 32)
        Me.txt_Voltage_LF_4.Name = "txt_Voltage_LF_4"
        Me.txt_Voltage_LF_4.Size = New System.Drawing.Size(70, 20)
        Me.txt_Voltage_LF_4.Text = "0"
        '
        'txt_Voltage_LF_3
        '
        Me.txt_Voltage_LF_3.Location = New System.Drawing.Point(690, 32)
        Me.txt_Voltage_LF_3.Name = "txt_Voltage_LF_3"
        Me.txt_Voltage_LF_3.Size = New System.Drawing.Size(70, 20)
        Me.txt_Voltage_LF_3.Text = "0"
        '
        'txt_Voltage_LF_2
        '
        Me.txt_Voltage_LF_2.Location = New System.Drawing.Point(766, 32)
        Me.txt_Voltage_LF_2.Name = "txt_Voltage_LF_2"
        Me.txt_Voltage_LF_2.Size = New System.Drawing.Size(70, 20)
        Me.txt_Voltage_LF_2.Text = "0"
        '
        'txt_Voltage_LF_1
        '
        Me.txt_Voltage_LF_1.Location = New System.Drawing.Point(842, 32)
        Me.txt_Voltage_LF_1.Name = "txt_Voltage_LF_1"
        Me.txt_Voltage_LF_1.Size = New System.Drawing.Size(70, 20)
        Me.txt_Voltage_LF_1.Text = "0"
        '
        'lbl_Stoerung_Letzte_5
        '
        Me.lbl_Stoerung_Letzte_5.Location = New System.Drawing.Point(6, 58)
        Me.lbl_Stoerung_Letzte_5.Name = "lbl_Stoerung_Letzte_5"
        Me.lbl_Stoerung_Letzte_5.Size = New System.Drawing.Size(150, 20)
        Me.lbl_Stoerung_Letzte_5.Text = "Stoerung Letzte 5"
        '
        'txt_IW_Stoerung_Letzte_5
        '
        Me.txt_IW_Stoerung_Letzte_5.Location = New System.Drawing.Point(162, 58)
        Me.txt_IW_Stoerung_Letzte_5.Name = "txt_IW_Stoerung_Letzte_5"
        Me.txt_IW_Stoerung_Letzte_5.Size = New System.Drawing.Size(70, 20)
        Me.txt_IW_Stoerung_Letzte_5.Text = "0"
        '
        'lbl_Stoerung_Letzte_4
        '
        Me.lbl_Stoerung_Letzte_4.Location = New System.Drawing.Point(238, 58)
        Me.lbl_Stoerung_Letzte_4.Name = "lbl_Stoerung_Letzte_4"
        Me.lbl_Stoerung_Letzte_4.Size = New System.Drawing.Size(150, 20)
        Me.lbl_Stoerung_Letzte_4.Text = "Stoerung Letzte 4"
        '
        'txt_IW_Stoerung_Letzte_4
        '
        Me.txt_IW_Stoerung_Letzte_4.Location = New System.Drawing.Point(394, 58)
        Me.txt_IW_Stoerung_Letzte_4.Name = "txt_IW_Stoerung_Letzte_4"
        Me.txt_IW_Stoerung_Letzte_4.Size = New System.Drawing.Size(70, 20)
        Me.txt_IW_Stoerung_Letzte_4.Text = "0"
        '
        'lbl_Stoerung_Letzte_3
        '
        Me.lbl_Stoerung_Letzte_3.Location = New System.Drawing.Point(470, 58)
        Me.lbl_Stoerung_Letzte_3.Name = "lbl_Stoerung_Letzte_3"
        Me.lbl_Stoerung_Letzte_3.Size = New System.Drawing.Size(150, 20)
        Me.lbl_Stoerung_Letzte_3.Text = "Stoerung Letzte 3"
        '
        'txt_IW_Stoerung_Letzte_3
        '
        Me.txt_IW_Stoerung_Letzte_3.Location = New System.Drawing.Point(626, 58)
        Me.txt_IW_Stoerung_Letzte_3.Name = "txt_IW_Stoerung_Letzte_3"
        Me.txt_IW_Stoerung_Letzte_3.Size = New System.Drawing.Size(70, 20)
        Me.txt_IW_Stoerung_Letzte_3.Text = "0"
        '
        'lbl_Stoerung_Letzte_2
        '
        Me.lbl_Stoerung_Letzte_2.Location = New System.Drawing.Point(6, 84)
        Me.lbl_Stoerung_Letzte_2.Name = "lbl_Stoerung_Letzte_2"
        Me.lbl_Stoerung_Letzte_2.Size = New System.Drawing.Size(150, 20)
        Me.lbl_Stoerung_Letzte_2.Text = "Stoerung Letzte 2"
        '
        'txt_IW_Stoerung_Letzte_2
        '
        Me.txt_IW_Stoerung_Letzte_2.Location = New System.Drawing.Point(162, 84)
        Me.txt_IW_Stoerung_Letzte_2.Name = "txt_IW_Stoerung_Letzte_2"
        Me.txt_IW_Stoerung_Letzte_2.Size = New System.Drawing.Size(70, 20)
        Me.txt_IW_Stoerung_Letzte_2.Text = "0"
        '
        'lbl_Stoerung_Letzte_1
        '
        Me.lbl_Stoerung_Letzte_1.Location = New System.Drawing.Point(238, 84)
        Me.lbl_Stoerung_Letzte_1.Name = "lbl_Stoerung_Letzte_1"
        Me.lbl_Stoerung_Letzte_1.Size = New System.Drawing.Size(150, 20)
        Me.lbl_Stoerung_Letzte_1.Text = "Stoerung Letzte 1"
        '
        'txt_IW_Stoerung_Letzte_1
        '
        Me.txt_IW_Stoerung_Letzte_1.Location = New System.Drawing.Point(394, 84)
        Me.txt_IW_Stoerung_Letzte_1.Name = "txt_IW_Stoerung_Letzte_1"
        Me.txt_IW_Stoerung_Letzte_1.Size = New System.Drawing.Size(70, 20)
        Me.txt_IW_Stoerung_Letzte_1.Text = "0"
        '
        'lbl_Stoerung_Grund_Einschaltsperre
        '
        Me.lbl_Stoerung_Grund_Einschaltsperre.Location = New System.Drawing.Point(470, 84)
        Me.lbl_Stoerung_Grund_Einschaltsperre.Name = "lbl_Stoerung_Grund_Einschaltsperre"
        Me.lbl_Stoerung_Grund_Einschaltsperre.Size = New System.Drawing.Size(150, 20)
        Me.lbl_Stoerung_Grund_Einschaltsperre.Text = "Stoerung Grund Einschaltsperre"
        '
        'txt_IW_Stoerung_Grund_Einschaltsperre
        '
        Me.txt_IW_Stoerung_Grund_Einschaltsperre.Location = New System.Drawing.Point(626, 84)
        Me.txt_IW_Stoerung_Grund_Einschaltsperre.Name = "txt_IW_Stoerung_Grund_Einschaltsperre"
        Me.txt_IW_Stoerung_Grund_Einschaltsperre.Size = New System.Drawing.Size(70, 20)
        Me.txt_IW_Stoerung_Grund_Einschaltsperre.Text = "0"
        '
        'lbl_Warnung_aktuell
        '
        Me.lbl_Warnung_aktuell.Location = New System.Drawing.Point(6, 110)
        Me.lbl_Warnung_aktuell.Name = "lbl_Warnung_aktuell"
        Me.lbl_Warnung_aktuell.Size = New System.Drawing.Size(150, 20)
        Me.lbl_Warnung_aktuell.Text = "Warnung aktuell"
        '
        'txt_IW_Warnung_aktuell
        '
        Me.txt_IW_Warnung_aktuell.Location = New System.Drawing.Point(162, 110)
        Me.txt_IW_Warnung_aktuell.Name = "txt_IW_Warnung_aktuell"
        Me.txt_IW_Warnung_aktuell.Size = New System.Drawing.Size(70, 20)
        Me.txt_IW_Warnung_aktuell.Text = "0"
        '
        'lbl_Stoerung_aktuell
        '
        Me.lbl_Stoerung_aktuell.Location = New System.Drawing.Point(238, 110)
        Me.lbl_Stoerung_aktuell.Name = "lbl_Stoerung_aktuell"
        Me.lbl_Stoerung_aktuell.Size = New System.Drawing.Size(150, 20)
        Me.lbl_Stoerung_aktuell.Text = "Stoerung aktuell"
        '
        'txt_IW_Stoerung_aktuell
        '
        Me.txt_IW_Stoerung_aktuell.Location = New System.Drawing.Point(394, 110)
        Me.txt_IW_Stoerung_aktuell.Name = "txt_IW_Stoerung_aktuell"
        Me.txt_IW_Stoerung_aktuell.Size = New System.Drawing.Size(70, 20)
        Me.txt_IW_Stoerung_aktuell.Text = "0"
        '
        'lbl_Errors
        '
        Me.lbl_Errors.Location = New System.Drawing.Point(470, 110)
        Me.lbl_Errors.Name = "lbl_Errors"
        Me.lbl_Errors.Size = New System.Drawing.Size(150, 20)
        Me.lbl_Errors.Text = "Errors"
        '
        'lbl_PW_Error
        '
        Me.lbl_PW_Error.Location = New System.Drawing.Point(626, 110)
        Me.lbl_PW_Error.Name = "lbl_PW_Error"
        Me.lbl_PW_Error.Size = New System.Drawing.Size(150, 20)
        Me.lbl_PW_Error.Text = "PW Error"
        '
        'tb_Max_Pos_Offset
        '
        Me.tb_Max_Pos_Offset.Location = New System.Drawing.Point(6, 6)
        Me.tb_Max_Pos_Offset.Name = "tb_Max_Pos_Offset"
        Me.tb_Max_Pos_Offset.Size = New System.Drawing.Size(70, 20)
        Me.tb_Max_Pos_Offset.Text = "0"
        '
        'tb_Min_Pos_Offset
        '
        Me.tb_Min_Pos_Offset.Location = New System.Drawing.Point(82, 6)
        Me.tb_Min_Pos_Offset.Name = "tb_Min_Pos_Offset"
        Me.tb_Min_Pos_Offset.Size = New System.Drawing.Size(70, 20)
        Me.tb_Min_Pos_Offset.Text = "0"
        '
        'tb_Min_Pos
        '
        Me.tb_Min_Pos.Location = New System.Drawing.Point(158, 6)
        Me.tb_Min_Pos.Name = "tb_Min_Pos"
        Me.tb_Min_Pos.Size = New System.Drawing.Size(70, 20)
        Me.tb_Min_Pos.Text = "0"
        '
        'txt_Prog_FC_Version
        '
        Me.txt_Prog_FC_Version.Location = New System.Drawing.Point(234, 6)
        Me.txt_Prog_FC_Version.Name = "txt_Prog_FC_Version"
        Me.txt_Prog_FC_Version.Size = New System.Drawing.Size(70, 20)
        Me.txt_Prog_FC_Version.Text = "0"
        '
        'tb_Max_Pos
        '
        Me.tb_Max_Pos.Location = New System.Drawing.Point(310, 6)
        Me.tb_Max_Pos.Name = "tb_Max_Pos"
        Me.tb_Max_Pos.Size = New System.Drawing.Size(70, 20)
        Me.tb_Max_Pos.Text = "0"
        '
        'tb_Drehung_51_60P_Hub
        '
        Me.tb_Drehung_51_60P_Hub.Location = New System.Drawing.Point(386, 6)
        Me.tb_Drehung_51_60P_Hub.Name = "tb_Drehung_51_60P_Hub"
        Me.tb_Drehung_51_60P_Hub.Size = New System.Drawing.Size(70, 20)
        Me.tb_Drehung_51_60P_Hub.Text = "0"
        '
        'tb_Drehung_41_50P_Hub
        '
        Me.tb_Drehung_41_50P_Hub.Location = New System.Drawing.Point(462, 6)
        Me.tb_Drehung_41_50P_Hub.Name = "tb_Drehung_41_50P_Hub"
        Me.tb_Drehung_41_50P_Hub.Size = New System.Drawing.Size(70, 20)
        Me.tb_Drehung_41_50P_Hub.Text = "0"
        '
        'tb_Drehung_31_40P_Hub
        '
        Me.tb_Drehung_31_40P_Hub.Location = New System.Drawing.Point(538, 6)
        Me.tb_Drehung_31_40P_Hub.Name = "tb_Drehung_31_40P_Hub"
        Me.tb_Drehung_31_40P_Hub.Size = New System.Drawing.Size(70, 20)
        Me.tb_Drehung_31_40P_Hub.Text = "0"
        '
        'tb_Drehung_21_30P_Hub
        '
        Me.tb_Drehung_21_30P_Hub.Location = New System.Drawing.Point(614, 6)
        Me.tb_Drehung_21_30P_Hub.Name = "tb_Drehung_21_30P_Hub"
        Me.tb_Drehung_21_30P_Hub.Size = New System.Drawing.Size(70, 20)
        Me.tb_Drehung_21_30P_Hub.Text = "0"
        '
        'tb_Drehung_11_20P_Hub
        '
        Me.tb_Drehung_11_20P_Hub.Location = New System.Drawing.Point(690, 6)
        Me.tb_Drehung_11_20P_Hub.Name = "tb_Drehung_11_20P_Hub"
        Me.tb_Drehung_11_20P_Hub.Size = New System.Drawing.Size(70, 20)
        Me.tb_Drehung_11_20P_Hub.Text = "0"
        '
        'tb_Drehung_1_10P_Hub
        '
        Me.tb_Drehung_1_10P_Hub.Location = New System.Drawing.Point(766, 6)
        Me.tb_Drehung_1_10P_Hub.Name = "tb_Drehung_1_10P_Hub"
        Me.tb_Drehung_1_10P_Hub.Size = New System.Drawing.Size(70, 20)
        Me.tb_Drehung_1_10P_Hub.Text = "0"
        '
        'txt_Voltage_Ext_Aout2
        '
        Me.txt_Voltage_Ext_Aout2.Location = New System.Drawing.Point(842, 6)
        Me.txt_Voltage_Ext_Aout2.Name = "txt_Voltage_Ext_Aout2"
        Me.txt_Voltage_Ext_Aout2.Size = New System.Drawing.Size(70, 20)
        Me.txt_Voltage_Ext_Aout2.Text = "0"
        '
        'txt_Voltage_Ext_Aout1
        '
        Me.txt_Voltage_Ext_Aout1.Location = New System.Drawing.Point(918, 6)
        Me.txt_Voltage_Ext_Aout1.Name = "txt_Voltage_Ext_Aout1"
        Me.txt_Voltage_Ext_Aout1.Size = New System.Drawing.Size(70, 20)
        Me.txt_Voltage_Ext_Aout1.Text = "0"
        '
        'txt_Voltage_Ext_AIN2
        '
        Me.txt_Voltage_Ext_AIN2.Location = New System.Drawing.Point(6, 32)
        Me.txt_Voltage_Ext_AIN2.Name = "txt_Voltage_Ext_AIN2"
        Me.txt_Voltage_Ext_AIN2.Size = New System.Drawing.Size(70, 20)
        Me.txt_Voltage_Ext_AIN2.Text = "0"
        '
        'txt_Voltage_Ext_AIN1
        '
        Me.txt_Voltage_Ext_AIN1.Location = New System.Drawing.Point(82, 32)
        Me.txt_Voltage_Ext_AIN1.Name = "txt_Voltage_Ext_AIN1"
        Me.txt_Voltage_Ext_AIN1.Size = New System.Drawing.Size(70, 20)
        Me.txt_Voltage_Ext_AIN1.Text = "0"
        '
        'txt_Voltage_Pot2
        '
        Me.txt_Voltage_Pot2.Location = New System.Drawing.Point(158, 32)
        Me.txt_Voltage_Pot2.Name = "txt_Voltage_Pot2"
        Me.txt_Voltage_Pot2.Size = New System.Drawing.Size(70, 20)
        Me.txt_Voltage_Pot2.Text = "0"
        '
        'txt_Voltage_Pot1
        '
        Me.txt_Voltage_Pot1.Location = New System.Drawing.Point(234, 32)
        Me.txt_Voltage_Pot1.Name = "txt_Voltage_Pot1"
        Me.txt_Voltage_Pot1.Size = New System.Drawing.Size(70, 20)
        Me.txt_Voltage_Pot1.Text = "0"
        '
        'txt_Status_reason_switch_off
        '
        Me.txt_Status_reason_switch_off.Location = New System.Drawing.Point(310, 32)
        Me.txt_Status_reason_switch_off.Name = "txt_Status_reason_switch_off"
        Me.txt_Status_reason_switch_off.Size = New System.Drawing.Size(70, 20)
        Me.txt_Status_reason_switch_off.Text = "0"
        '
        'txt_Status_actuell_warning
        '
        Me.txt_Status_actuell_warning.Location = New System.Drawing.Point(386, 32)
        Me.txt_Status_actuell_warning.Name = "txt_Status_actuell_warning"
        Me.txt_Status_actuell_warning.Size = New System.Drawing.Size(70, 20)
        Me.txt_Status_actuell_warning.Text = "0"
        '
        'txt_Status_actuell_error
        '
        Me.txt_Status_actuell_error.Location = New System.Drawing.Point(462, 32)
        Me.txt_Status_actuell_error.Name = "txt_Status_actuell_error"
        Me.txt_Status_actuell_error.Size = New System.Drawing.Size(70, 20)
        Me.txt_Status_actuell_error.Text = "0"
        '
        'txt_Stat_customer_error
        '
        Me.txt_Stat_customer_error.Location = New System.Drawing.Point(538, 32)
        Me.txt_Stat_customer_error.Name = "txt_Stat_customer_error"
        Me.txt_Stat_customer_error.Size = New System.Drawing.Size(70, 20)
        Me.txt_Stat_customer_error.Text = "0"
        '
        'txt_Stat_Time_out
        '
        Me.txt_Stat_Time_out.Location = New System.Drawing.Point(614, 32)
        Me.txt_Stat_Time_out.Name = "txt_Stat_Time_out"
        Me.txt_Stat_Time_out.Size = New System.Drawing.Size(70, 20)
        Me.txt_Stat_Time_out.Text = "0"
        '
        'txt_Stat_system_fault
        '
        Me.txt_Stat_system_fault.Location = New System.Drawing.Point(690, 32)
        Me.txt_Stat_system_fault.Name = "txt_Stat_system_fault"
        Me.txt_Stat_system_fault.Size = New System.Drawing.Size(70, 20)
        Me.txt_Stat_system_fault.Text = "0"
        '
        'txt_Stat_loose_Parameter
        '
        Me.txt_Stat_loose_Parameter.Location = New System.Drawing.Point(766, 32)
        Me.txt_Stat_loose_Parameter.Name = "txt_Stat_loose_Parameter"
        Me.txt_Stat_loose_Parameter.Size = New System.Drawing.Size(70, 20)
        Me.txt_Stat_loose_Parameter.Text = "0"
        '
        'txt_Stat_Overtemp
        '
        Me.txt_Stat_Overtemp.Location = New System.Drawing.Point(842, 32)
        Me.txt_Stat_Overtemp.Name = "txt_Stat_Overtemp"
        Me.txt_Stat_Overtemp.Size = New System.Drawing.Size(70, 20)
        Me.txt_Stat_Overtemp.Text = "0"
        '
        'txt_Stat_Netzfehler
        '
        Me.txt_Stat_Netzfehler.Location = New System.Drawing.Point(918, 32)
        Me.txt_Stat_Netzfehler.Name = "txt_Stat_Netzfehler"
        Me.txt_Stat_Netzfehler.Size = New System.Drawing.Size(70, 20)
        Me.txt_Stat_Netzfehler.Text = "0"
        '
        'txt_Stat_Overvoltage
        '
        Me.txt_Stat_Overvoltage.Location = New System.Drawing.Point(6, 58)
        Me.txt_Stat_Overvoltage.Name = "txt_Stat_Overvoltage"
        Me.txt_Stat_Overvoltage.Size = New System.Drawing.Size(70, 20)
        Me.txt_Stat_Overvoltage.Text = "0"
        '
        'txt_Stat_Overcurrent
        '
        Me.txt_Stat_Overcurrent.Location = New System.Drawing.Point(82, 58)
        Me.txt_Stat_Overcurrent.Name = "txt_Stat_Overcurrent"
        Me.txt_Stat_Overcurrent.Size = New System.Drawing.Size(70, 20)
        Me.txt_Stat_Overcurrent.Text = "0"
        '
        'txt_Type_Power_FC
        '
        Me.txt_Type_Power_FC.Location = New System.Drawing.Point(158, 58)
        Me.txt_Type_Power_FC.Name = "txt_Type_Power_FC"
        Me.txt_Type_Power_FC.Size = New System.Drawing.Size(70, 20)
        Me.txt_Type_Power_FC.Text = "0"
        '
        'txt_Type_Version_FC
        '
        Me.txt_Type_Version_FC.Location = New System.Drawing.Point(234, 58)
        Me.txt_Type_Version_FC.Name = "txt_Type_Version_FC"
        Me.txt_Type_Version_FC.Size = New System.Drawing.Size(70, 20)
        Me.txt_Type_Version_FC.Text = "0"
        '
        'txt_Status_DIP_switches
        '
        Me.txt_Status_DIP_switches.Location = New System.Drawing.Point(310, 58)
        Me.txt_Status_DIP_switches.Name = "txt_Status_DIP_switches"
        Me.txt_Status_DIP_switches.Size = New System.Drawing.Size(70, 20)
        Me.txt_Status_DIP_switches.Text = "0"
        '
        'txt_Can_Open_status
        '
        Me.txt_Can_Open_status.Location = New System.Drawing.Point(386, 58)
        Me.txt_Can_Open_status.Name = "txt_Can_Open_status"
        Me.txt_Can_Open_status.Size = New System.Drawing.Size(70, 20)
        Me.txt_Can_Open_status.Text = "0"
        '
        'txt_Voltage_range_FC
        '
        Me.txt_Voltage_range_FC.Location = New System.Drawing.Point(462, 58)
        Me.txt_Voltage_range_FC.Name = "txt_Voltage_range_FC"
        Me.txt_Voltage_range_FC.Size = New System.Drawing.Size(70, 20)
        Me.txt_Voltage_range_FC.Text = "0"
        '
        'txt_Temp_Inside_FC
        '
        Me.txt_Temp_Inside_FC.Location = New System.Drawing.Point(538, 58)
        Me.txt_Temp_Inside_FC.Name = "txt_Temp_Inside_FC"
        Me.txt_Temp_Inside_FC.Size = New System.Drawing.Size(70, 20)
        Me.txt_Temp_Inside_FC.Text = "0"
        '
        'txt_Temp_coolingplate_FC
        '
        Me.txt_Temp_coolingplate_FC.Location = New System.Drawing.Point(614, 58)
        Me.txt_Temp_coolingplate_FC.Name = "txt_Temp_coolingplate_FC"
        Me.txt_Temp_coolingplate_FC.Size = New System.Drawing.Size(70, 20)
        Me.txt_Temp_coolingplate_FC.Text = "0"
        '
        'txt_Motor_Auslastung
        '
        Me.txt_Motor_Auslastung.Location = New System.Drawing.Point(690, 58)
        Me.txt_Motor_Auslastung.Name = "txt_Motor_Auslastung"
        Me.txt_Motor_Auslastung.Size = New System.Drawing.Size(70, 20)
        Me.txt_Motor_Auslastung.Text = "0"
        '
        'txt_Proz_Breakresistor
        '
        Me.txt_Proz_Breakresistor.Location = New System.Drawing.Point(766, 58)
        Me.txt_Proz_Breakresistor.Name = "txt_Proz_Breakresistor"
        Me.txt_Proz_Breakresistor.Size = New System.Drawing.Size(70, 20)
        Me.txt_Proz_Breakresistor.Text = "0"
        '
        'txt_Middle_Voltage
        '
        Me.txt_Middle_Voltage.Location = New System.Drawing.Point(842, 58)
        Me.txt_Middle_Voltage.Name = "txt_Middle_Voltage"
        Me.txt_Middle_Voltage.Size = New System.Drawing.Size(70, 20)
        Me.txt_Middle_Voltage.Text = "0"
        '
        'txt_Current_Phase_W
        '
        Me.txt_Current_Phase_W.Location = New System.Drawing.Point(918, 58)
        Me.txt_Current_Phase_W.Name = "txt_Current_Phase_W"
        Me.txt_Current_Phase_W.Size = New System.Drawing.Size(70, 20)
        Me.txt_Current_Phase_W.Text = "0"
        '
        'txt_Current_Phase_V
        '
        Me.txt_Current_Phase_V.Location = New System.Drawing.Point(6, 84)
        Me.txt_Current_Phase_V.Name = "txt_Current_Phase_V"
        Me.txt_Current_Phase_V.Size = New System.Drawing.Size(70, 20)
        Me.txt_Current_Phase_V.Text = "0"
        '
        'txt_Current_Phase_U
        '
        Me.txt_Current_Phase_U.Location = New System.Drawing.Point(82, 84)
        Me.txt_Current_Phase_U.Name = "txt_Current_Phase_U"
        Me.txt_Current_Phase_U.Size = New System.Drawing.Size(70, 20)
        Me.txt_Current_Phase_U.Text = "0"
        '
        'txt_Output_Voltage
        '
        Me.txt_Output_Voltage.Location = New System.Drawing.Point(158, 84)
        Me.txt_Output_Voltage.Name = "txt_Output_Voltage"
        Me.txt_Output_Voltage.Size = New System.Drawing.Size(70, 20)
        Me.txt_Output_Voltage.Text = "0"
        '
        'txt_Input_Voltage
        '
        Me.txt_Input_Voltage.Location = New System.Drawing.Point(234, 84)
        Me.txt_Input_Voltage.Name = "txt_Input_Voltage"
        Me.txt_Input_Voltage.Size = New System.Drawing.Size(70, 20)
        Me.txt_Input_Voltage.Text = "0"
        '
        'txt_Unit_in_action
        '
        Me.txt_Unit_in_action.Location = New System.Drawing.Point(310, 84)
        Me.txt_Unit_in_action.Name = "txt_Unit_in_action"
        Me.txt_Unit_in_action.Size = New System.Drawing.Size(70, 20)
        Me.txt_Unit_in_action.Text = "0"
        '
        'txt_Unit_under_Power
        '
        Me.txt_Unit_under_Power.Location = New System.Drawing.Point(386, 84)
        Me.txt_Unit_under_Power.Name = "txt_Unit_under_Power"
        Me.txt_Unit_under_Power.Size = New System.Drawing.Size(70, 20)
        Me.txt_Unit_under_Power.Text = "0"
        '
        'txt_Software_Version3
        '
        Me.txt_Software_Version3.Location = New System.Drawing.Point(462, 84)
        Me.txt_Software_Version3.Name = "txt_Software_Version3"
        Me.txt_Software_Version3.Size = New System.Drawing.Size(70, 20)
        Me.txt_Software_Version3.Text = "0"
        '
        'txt_Software_Version1
        '
        Me.txt_Software_Version1.Location = New System.Drawing.Point(538, 84)
        Me.txt_Software_Version1.Name = "txt_Software_Version1"
        Me.txt_Software_Version1.Size = New System.Drawing.Size(70, 20)
        Me.txt_Software_Version1.Text = "0"
        '
        'txt_Software_Version2
        '
        Me.txt_Software_Version2.Location = New System.Drawing.Point(614, 84)
        Me.txt_Software_Version2.Name = "txt_Software_Version2"
        Me.txt_Software_Version2.Size = New System.Drawing.Size(70, 20)
        Me.txt_Software_Version2.Text = "0"
        '
        'lbl_Help
        '
        Me.lbl_Help.Location = New System.Drawing.Point(6, 110)
        Me.lbl_Help.Name = "lbl_Help"
        Me.lbl_Help.Size = New System.Drawing.Size(150, 20)
        Me.lbl_Help.Text = "Help"
        '
        'lb_Version_Name
        '
        Me.lb_Version_Name.Location = New System.Drawing.Point(162, 110)
        Me.lb_Version_Name.Name = "lb_Version_Name"
        Me.lb_Version_Name.Size = New System.Drawing.Size(150, 20)
        Me.lb_Version_Name.Text = "Version Name"
        '
        'lbl_CurrentState
        '
        Me.lbl_CurrentState.Location = New System.Drawing.Point(318, 110)
        Me.lbl_CurrentState.Name = "lbl_CurrentState"
        Me.lbl_CurrentState.Size = New System.Drawing.Size(150, 20)
        Me.lbl_CurrentState.Text = "CurrentState"
        '
        'txt_IW_PME_Star_Delta_Wiring
        '
        Me.txt_IW_PME_Star_Delta_Wiring.Location = New System.Drawing.Point(474, 110)
        Me.txt_IW_PME_Star_Delta_Wiring.Name = "txt_IW_PME_Star_Delta_Wiring"
        Me.txt_IW_PME_Star_Delta_Wiring.Size = New System.Drawing.Size(70, 20)
        Me.txt_IW_PME_Star_Delta_Wiring.Text = "0"
        '
        'tb_Statuswort
        '
        Me.tb_Statuswort.Location = New System.Drawing.Point(550, 110)
        Me.tb_Statuswort.Name = "tb_Statuswort"
        Me.tb_Statuswort.Size = New System.Drawing.Size(70, 20)
        Me.tb_Statuswort.Text = "0"
        '
        'tb_Analogausgang_Drehsinn
        '
        Me.tb_Analogausgang_Drehsinn.Location = New System.Drawing.Point(626, 110)
        Me.tb_Analogausgang_Drehsinn.Name = "tb_Analogausgang_Drehsinn"
        Me.tb_Analogausgang_Drehsinn.Size = New System.Drawing.Size(70, 20)
        Me.tb_Analogausgang_Drehsinn.Text = "0"
        '
        'tb_Analogausgang_Wertebereich
        '
        Me.tb_Analogausgang_Wertebereich.Location = New System.Drawing.Point(702, 110)
        Me.tb_Analogausgang_Wertebereich.Name = "tb_Analogausgang_Wertebereich"
        Me.tb_Analogausgang_Wertebereich.Size = New System.Drawing.Size(70, 20)
        Me.tb_Analogausgang_Wertebereich.Text = "0"
        '
        'tb_Schaltpunkt_Relais2_Pin9
        '
        Me.tb_Schaltpunkt_Relais2_Pin9.Location = New System.Drawing.Point(778, 110)
        Me.tb_Schaltpunkt_Relais2_Pin9.Name = "tb_Schaltpunkt_Relais2_Pin9"
        Me.tb_Schaltpunkt_Relais2_Pin9.Size = New System.Drawing.Size(70, 20)
        Me.tb_Schaltpunkt_Relais2_Pin9.Text = "0"
        '
        'tb_Schaltpunkt_Relais1_Pin8
        '
        Me.tb_Schaltpunkt_Relais1_Pin8.Location = New System.Drawing.Point(854, 110)
        Me.tb_Schaltpunkt_Relais1_Pin8.Name = "tb_Schaltpunkt_Relais1_Pin8"
        Me.tb_Schaltpunkt_Relais1_Pin8.Size = New System.Drawing.Size(70, 20)
        Me.tb_Schaltpunkt_Relais1_Pin8.Text = "0"
        '
        'tb_Schaltpunkt_Out2_SC_Pin11
        '
        Me.tb_Schaltpunkt_Out2_SC_Pin11.Location = New System.Drawing.Point(6, 136)
        Me.tb_Schaltpunkt_Out2_SC_Pin11.Name = "tb_Schaltpunkt_Out2_SC_Pin11"
        Me.tb_Schaltpunkt_Out2_SC_Pin11.Size = New System.Drawing.Size(70, 20)
        Me.tb_Schaltpunkt_Out2_SC_Pin11.Text = "0"
        '
        'tb_Schaltpunkt_Out1_SC_Pin10
        '
        Me.tb_Schaltpunkt_Out1_SC_Pin10.Location = New System.Drawing.Point(82, 136)
        Me.tb_Schaltpunkt_Out1_SC_Pin10.Name = "tb_Schaltpunkt_Out1_SC_Pin10"
        Me.tb_Schaltpunkt_Out1_SC_Pin10.Size = New System.Drawing.Size(70, 20)
        Me.tb_Schaltpunkt_Out1_SC_Pin10.Text = "0"
        '
        'tb_Offset_absolut_max_Pos
        '
        Me.tb_Offset_absolut_max_Pos.Location = New System.Drawing.Point(158, 136)
        Me.tb_Offset_absolut_max_Pos.Name = "tb_Offset_absolut_max_Pos"
        Me.tb_Offset_absolut_max_Pos.Size = New System.Drawing.Size(70, 20)
        Me.tb_Offset_absolut_max_Pos.Text = "0"
        '
        'tb_Offset_absolut_min_Pos
        '
        Me.tb_Offset_absolut_min_Pos.Location = New System.Drawing.Point(234, 136)
        Me.tb_Offset_absolut_min_Pos.Name = "tb_Offset_absolut_min_Pos"
        Me.tb_Offset_absolut_min_Pos.Size = New System.Drawing.Size(70, 20)
        Me.tb_Offset_absolut_min_Pos.Text = "0"
        '
        'tb_TordaRio_Version_Option
        '
        Me.tb_TordaRio_Version_Option.Location = New System.Drawing.Point(310, 136)
        Me.tb_TordaRio_Version_Option.Name = "tb_TordaRio_Version_Option"
        Me.tb_TordaRio_Version_Option.Size = New System.Drawing.Size(70, 20)
        Me.tb_TordaRio_Version_Option.Text = "0"
        '
        'tb_Reserve_54
        '
        Me.tb_Reserve_54.Location = New System.Drawing.Point(386, 136)
        Me.tb_Reserve_54.Name = "tb_Reserve_54"
        Me.tb_Reserve_54.Size = New System.Drawing.Size(70, 20)
        Me.tb_Reserve_54.Text = "0"
        '
        'tb_Reserve_53
        '
        Me.tb_Reserve_53.Location = New System.Drawing.Point(462, 136)
        Me.tb_Reserve_53.Name = "tb_Reserve_53"
        Me.tb_Reserve_53.Size = New System.Drawing.Size(70, 20)
        Me.tb_Reserve_53.Text = "0"
        '
        'tb_Reserve_52
        '
        Me.tb_Reserve_52.Location = New System.Drawing.Point(538, 136)
        Me.tb_Reserve_52.Name = "tb_Reserve_52"
        Me.tb_Reserve_52.Size = New System.Drawing.Size(70, 20)
        Me.tb_Reserve_52.Text = "0"
        '
        'tb_Software_Version_EPS_Can
        '
        Me.tb_Software_Version_EPS_Can.Location = New System.Drawing.Point(614, 136)
        Me.tb_Software_Version_EPS_Can.Name = "tb_Software_Version_EPS_Can"
        Me.tb_Software_Version_EPS_Can.Size = New System.Drawing.Size(70, 20)
        Me.tb_Software_Version_EPS_Can.Text = "0"
        '
        'tb_Serien_Nr_EPS_Can
        '
        Me.tb_Serien_Nr_EPS_Can.Location = New System.Drawing.Point(690, 136)
        Me.tb_Serien_Nr_EPS_Can.Name = "tb_Serien_Nr_EPS_Can"
        Me.tb_Serien_Nr_EPS_Can.Size = New System.Drawing.Size(70, 20)
        Me.tb_Serien_Nr_EPS_Can.Text = "0"
        '
        'tb_Fehlermeldung
        '
        Me.tb_Fehlermeldung.Location = New System.Drawing.Point(766, 136)
        Me.tb_Fehlermeldung.Name = "tb_Fehlermeldung"
        Me.tb_Fehlermeldung.Size = New System.Drawing.Size(70, 20)
        Me.tb_Fehlermeldung.Text = "0"
        '
        'tb_max_Pos_ueberschritten
        '
        Me.tb_max_Pos_ueberschritten.Location = New System.Drawing.Point(842, 136)
        Me.tb_max_Pos_ueberschritten.Name = "tb_max_Pos_ueberschritten"
        Me.tb_max_Pos_ueberschritten.Size = New System.Drawing.Size(70, 20)
        Me.tb_max_Pos_ueberschritten.Text = "0"
        '
        'tb_min_Pos_unterschritten
        '
        Me.tb_min_Pos_unterschritten.Location = New System.Drawing.Point(918, 136)
        Me.tb_min_Pos_unterschritten.Name = "tb_min_Pos_unterschritten"
        Me.tb_min_Pos_unterschritten.Size = New System.Drawing.Size(70, 20)
        Me.tb_min_Pos_unterschritten.Text = "0"
        '
        'tb_Anzahl_Pos_Ausgefahren_erreicht
        '
        Me.tb_Anzahl_Pos_Ausgefahren_erreicht.Location = New System.Drawing.Point(6, 162)
        Me.tb_Anzahl_Pos_Ausgefahren_erreicht.Name = "tb_Anzahl_Pos_Ausgefahren_erreicht"
        Me.tb_Anzahl_Pos_Ausgefahren_erreicht.Size = New System.Drawing.Size(70, 20)
        Me.tb_Anzahl_Pos_Ausgefahren_erreicht.Text = "0"
        '
        'tb_Anzahl_Pos_Eingefahren_erreicht
        '
        Me.tb_Anzahl_Pos_Eingefahren_erreicht.Location = New System.Drawing.Point(82, 162)
        Me.tb_Anzahl_Pos_Eingefahren_erreicht.Name = "tb_Anzahl_Pos_Eingefahren_erreicht"
        Me.tb_Anzahl_Pos_Eingefahren_erreicht.Size = New System.Drawing.Size(70, 20)
        Me.tb_Anzahl_Pos_Eingefahren_erreicht.Text = "0"
        '
        'tb_Reserve44
        '
        Me.tb_Reserve44.Location = New System.Drawing.Point(158, 162)
        Me.tb_Reserve44.Name = "tb_Reserve44"
        Me.tb_Reserve44.Size = New System.Drawing.Size(70, 20)
        Me.tb_Reserve44.Text = "0"
        '
        'tb_Anzahl_Umdrehungen_10000000
        '
        Me.tb_Anzahl_Umdrehungen_10000000.Location = New System.Drawing.Point(234, 162)
        Me.tb_Anzahl_Umdrehungen_10000000.Name = "tb_Anzahl_Umdrehungen_10000000"
        Me.tb_Anzahl_Umdrehungen_10000000.Size = New System.Drawing.Size(70, 20)
        Me.tb_Anzahl_Umdrehungen_10000000.Text = "0"
        '
        'tb_Anzahl_Umdrehungen_1000
        '
        Me.tb_Anzahl_Umdrehungen_1000.Location = New System.Drawing.Point(310, 162)
        Me.tb_Anzahl_Umdrehungen_1000.Name = "tb_Anzahl_Umdrehungen_1000"
        Me.tb_Anzahl_Umdrehungen_1000.Size = New System.Drawing.Size(70, 20)
        Me.tb_Anzahl_Umdrehungen_1000.Text = "0"
        '
        'tb_Betriebstunden_in_Betrieb
        '
        Me.tb_Betriebstunden_in_Betrieb.Location = New System.Drawing.Point(386, 162)
        Me.tb_Betriebstunden_in_Betrieb.Name = "tb_Betriebstunden_in_Betrieb"
        Me.tb_Betriebstunden_in_Betrieb.Size = New System.Drawing.Size(70, 20)
        Me.tb_Betriebstunden_in_Betrieb.Text = "0"
        '
        'tb_Betriebsstunden_EPS
        '
        Me.tb_Betriebsstunden_EPS.Location = New System.Drawing.Point(462, 162)
        Me.tb_Betriebsstunden_EPS.Name = "tb_Betriebsstunden_EPS"
        Me.tb_Betriebsstunden_EPS.Size = New System.Drawing.Size(70, 20)
        Me.tb_Betriebsstunden_EPS.Text = "0"
        '
        'tb_Drehung_91_100P_Hub
        '
        Me.tb_Drehung_91_100P_Hub.Location = New System.Drawing.Point(538, 162)
        Me.tb_Drehung_91_100P_Hub.Name = "tb_Drehung_91_100P_Hub"
        Me.tb_Drehung_91_100P_Hub.Size = New System.Drawing.Size(70, 20)
        Me.tb_Drehung_91_100P_Hub.Text = "0"
        '
        'tb_Drehung_81_90P_Hub
        '
        Me.tb_Drehung_81_90P_Hub.Location = New System.Drawing.Point(614, 162)
        Me.tb_Drehung_81_90P_Hub.Name = "tb_Drehung_81_90P_Hub"
        Me.tb_Drehung_81_90P_Hub.Size = New System.Drawing.Size(70, 20)
        Me.tb_Drehung_81_90P_Hub.Text = "0"
        '
        'tb_Drehung_71_80P_Hub
        '
        Me.tb_Drehung_71_80P_Hub.Location = New System.Drawing.Point(690, 162)
        Me.tb_Drehung_71_80P_Hub.Name = "tb_Drehung_71_80P_Hub"
        Me.tb_Drehung_71_80P_Hub.Size = New System.Drawing.Size(70, 20)
        Me.tb_Drehung_71_80P_Hub.Text = "0"
        '
        'tb_Drehung_61_70P_Hub
        '
        Me.tb_Drehung_61_70P_Hub.Location = New System.Drawing.Point(766, 162)
        Me.tb_Drehung_61_70P_Hub.Name = "tb_Drehung_61_70P_Hub"
        Me.tb_Drehung_61_70P_Hub.Size = New System.Drawing.Size(70, 20)
        Me.tb_Drehung_61_70P_Hub.Text = "0"
        '
        'tb_613_29
        '
        Me.tb_613_29.Location = New System.Drawing.Point(842, 162)
        Me.tb_613_29.Name = "tb_613_29"
        Me.tb_613_29.Size = New System.Drawing.Size(70, 20)
        Me.tb_613_29.Text = "0"
        '
        'tb_613_28
        '
        Me.tb_613_28.Location = New System.Drawing.Point(918, 162)
        Me.tb_613_28.Name = "tb_613_28"
        Me.tb_613_28.Size = New System.Drawing.Size(70, 20)
        Me.tb_613_28.Text = "0"
        '
        'tb_613_27
        '
        Me.tb_613_27.Location = New System.Drawing.Point(6, 188)
        Me.tb_613_27.Name = "tb_613_27"
        Me.tb_613_27.Size = New System.Drawing.Size(70, 20)
        Me.tb_613_27.Text = "0"
        '
        'tb_613_26
        '
        Me.tb_613_26.Location = New System.Drawing.Point(82, 188)
        Me.tb_613_26.Name = "tb_613_26"
        Me.tb_613_26.Size = New System.Drawing.Size(70, 20)
        Me.tb_613_26.Text = "0"
        '
        'tb_613_25
        '
        Me.tb_613_25.Location = New System.Drawing.Point(158, 188)
        Me.tb_613_25.Name = "tb_613_25"
        Me.tb_613_25.Size = New System.Drawing.Size(70, 20)
        Me.tb_613_25.Text = "0"
        '
        'tb_613_24
        '
        Me.tb_613_24.Location = New System.Drawing.Point(234, 188)
        Me.tb_613_24.Name = "tb_613_24"
        Me.tb_613_24.Size = New System.Drawing.Size(70, 20)
        Me.tb_613_24.Text = "0"
        '
        'tb_613_23
        '
        Me.tb_613_23.Location = New System.Drawing.Point(310, 188)
        Me.tb_613_23.Name = "tb_613_23"
        Me.tb_613_23.Size = New System.Drawing.Size(70, 20)
        Me.tb_613_23.Text = "0"
        '
        'tb_613_22
        '
        Me.tb_613_22.Location = New System.Drawing.Point(386, 188)
        Me.tb_613_22.Name = "tb_613_22"
        Me.tb_613_22.Size = New System.Drawing.Size(70, 20)
        Me.tb_613_22.Text = "0"
        '
        'tb_613_21
        '
        Me.tb_613_21.Location = New System.Drawing.Point(462, 188)
        Me.tb_613_21.Name = "tb_613_21"
        Me.tb_613_21.Size = New System.Drawing.Size(70, 20)
        Me.tb_613_21.Text = "0"
        '
        'tb_613_20
        '
        Me.tb_613_20.Location = New System.Drawing.Point(538, 188)
        Me.tb_613_20.Name = "tb_613_20"
        Me.tb_613_20.Size = New System.Drawing.Size(70, 20)
        Me.tb_613_20.Text = "0"
        '
        'lbl_CS_ParA_max_Pos
        '
        Me.lbl_CS_ParA_max_Pos.Location = New System.Drawing.Point(6, 6)
        Me.lbl_CS_ParA_max_Pos.Name = "lbl_CS_ParA_max_Pos"
        Me.lbl_CS_ParA_max_Pos.Size = New System.Drawing.Size(150, 20)
        Me.lbl_CS_ParA_max_Pos.Text = "CS ParA max Pos"
        '
        'lbl_CS_ParA_min_Pos
        '
        Me.lbl_CS_ParA_min_Pos.Location = New System.Drawing.Point(162, 6)
        Me.lbl_CS_ParA_min_Pos.Name = "lbl_CS_ParA_min_Pos"
        Me.lbl_CS_ParA_min_Pos.Size = New System.Drawing.Size(150, 20)
        Me.lbl_CS_ParA_min_Pos.Text = "CS ParA min Pos"
        '
        'lbl_special_password
        '
        Me.lbl_special_password.Location = New System.Drawing.Point(318, 6)
        Me.lbl_special_password.Name = "lbl_special_password"
        Me.lbl_special_password.Size = New System.Drawing.Size(150, 20)
        Me.lbl_special_password.Text = "special password"
        '
        'tb_s_p
        '
        Me.tb_s_p.Location = New System.Drawing.Point(474, 6)
        Me.tb_s_p.Name = "tb_s_p"
        Me.tb_s_p.Size = New System.Drawing.Size(70, 20)
        '
        'txt_IW_ParA_Bremsenwiderstand_Chopper
        '
        Me.txt_IW_ParA_Bremsenwiderstand_Chopper.Location = New System.Drawing.Point(550, 6)
        Me.txt_IW_ParA_Bremsenwiderstand_Chopper.Name = "txt_IW_ParA_Bremsenwiderstand_Chopper"
        Me.txt_IW_ParA_Bremsenwiderstand_Chopper.Size = New System.Drawing.Size(70, 20)
        Me.txt_IW_ParA_Bremsenwiderstand_Chopper.Text = "0"
        '
        'nud_ParA_Bremsenwiderstand_Chopper
        '
        Me.nud_ParA_Bremsenwiderstand_Chopper.Location = New System.Drawing.Point(626, 6)
        Me.nud_ParA_Bremsenwiderstand_Chopper.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.nud_ParA_Bremsenwiderstand_Chopper.Minimum = New Decimal(New Integer() {1000000, 0, 0, -2147483648})
        Me.nud_ParA_Bremsenwiderstand_Chopper.Name = "nud_ParA_Bremsenwiderstand_Chopper"
        Me.nud_ParA_Bremsenwiderstand_Chopper.Size = New System.Drawing.Size(80, 20)
        '
        'txt_IW_ParA_Bremsenwiderstand_Leistung
        '
        Me.txt_IW_ParA_Bremsenwiderstand_Leistung.Location = New System.Drawing.Point(712, 6)
        Me.txt_IW_ParA_Bremsenwiderstand_Leistung.Name = "txt_IW_ParA_Bremsenwiderstand_Leistung"
        Me.txt_IW_ParA_Bremsenwiderstand_Leistung.Size = New System.Drawing.Size(70, 20)
        Me.txt_IW_ParA_Bremsenwiderstand_Leistung.Text = "0"
        '
        'nud_ParA_Bremsenwiderstand_Leistung
        '
        Me.nud_ParA_Bremsenwiderstand_Leistung.Location = New System.Drawing.Point(788, 6)
        Me.nud_ParA_Bremsenwiderstand_Leistung.DecimalPlaces = 2
        Me.nud_ParA_Bremsenwiderstand_Leistung.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.nud_ParA_Bremsenwiderstand_Leistung.Minimum = New Decimal(New Integer() {1000000, 0, 0, -2147483648})
        Me.nud_ParA_Bremsenwiderstand_Leistung.Name = "nud_ParA_Bremsenwiderstand_Leistung"
        Me.nud_ParA_Bremsenwiderstand_Leistung.Size = New System.Drawing.Size(80, 20)
        '
        'txt_IW_ParA_Bremsenwiderstand_Wert
        '
        Me.txt_IW_ParA_Bremsenwiderstand_Wert.Location = New System.Drawing.Point(874, 6)
        Me.txt_IW_ParA_Bremsenwiderstand_Wert.Name = "txt_IW_ParA_Bremsenwiderstand_Wert"
        Me.txt_IW_ParA_Bremsenwiderstand_Wert.Size = New System.Drawing.Size(70, 20)
        Me.txt_IW_ParA_Bremsenwiderstand_Wert.Text = "0"
        '
        'nud_ParA_Bremsenwiderstand_Wert
        '
        Me.nud_ParA_Bremsenwiderstand_Wert.Location = New System.Drawing.Point(6, 32)
        Me.nud_ParA_Bremsenwiderstand_Wert.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.nud_ParA_Bremsenwiderstand_Wert.Minimum = New Decimal(New Integer() {1000000, 0, 0, -2147483648})
        Me.nud_ParA_Bremsenwiderstand_Wert.Name = "nud_ParA_Bremsenwiderstand_Wert"
        Me.nud_ParA_Bremsenwiderstand_Wert.Size = New System.Drawing.Size(80, 20)
        '
        'txt_IW_ParA_Geber_Motor_Untersetzung
        '
        Me.txt_IW_ParA_Geber_Motor_Untersetzung.Location = New System.Drawing.Point(92, 32)
        Me.txt_IW_ParA_Geber_Motor_Untersetzung.Name = "txt_IW_ParA_Geber_Motor_Untersetzung"
        Me.txt_IW_ParA_Geber_Motor_Untersetzung.Size = New System.Drawing.Size(70, 20)
        Me.txt_IW_ParA_Geber_Motor_Untersetzung.Text = "0"
        '
        'nud_ParA_Geber_Motor_Untersetzung
        '
        Me.nud_ParA_Geber_Motor_Untersetzung.Location = New System.Drawing.Point(168, 32)
        Me.nud_ParA_Geber_Motor_Untersetzung.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.nud_ParA_Geber_Motor_Untersetzung.Minimum = New Decimal(New Integer() {1000000, 0, 0, -2147483648})
        Me.nud_ParA_Geber_Motor_Untersetzung.Name = "nud_ParA_Geber_Motor_Untersetzung"
        Me.nud_ParA_Geber_Motor_Untersetzung.Size = New System.Drawing.Size(80, 20)
        '
        'txt_IW_ParA_Geber_Motor_Uebersetzung
        '
        Me.txt_IW_ParA_Geber_Motor_Uebersetzung.Location = New System.Drawing.Point(254, 32)
        Me.txt_IW_ParA_Geber_Motor_Uebersetzung.Name = "txt_IW_ParA_Geber_Motor_Uebersetzung"
        Me.txt_IW_ParA_Geber_Motor_Uebersetzung.Size = New System.Drawing.Size(70, 20)
        Me.txt_IW_ParA_Geber_Motor_Uebersetzung.Text = "0"
        '
        'nud_ParA_Geber_Motor_Uebersetzung
        '
        Me.nud_ParA_Geber_Motor_Uebersetzung.Location = New System.Drawing.Point(330, 32)
        Me.nud_ParA_Geber_Motor_Uebersetzung.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.nud_ParA_Geber_Motor_Uebersetzung.Minimum = New Decimal(New Integer() {1000000, 0, 0, -2147483648})
        Me.nud_ParA_Geber_Motor_Uebersetzung.Name = "nud_ParA_Geber_Motor_Uebersetzung"
        Me.nud_ParA_Geber_Motor_Uebersetzung.Size = New System.Drawing.Size(80, 20)
        '
        'txt_IW_ParA_max_Pos_Offset
        '
        Me.txt_IW_ParA_max_Pos_Offset.Location = New System.Drawing.Point(416, 32)
        Me.txt_IW_ParA_max_Pos_Offset.Name = "txt_IW_ParA_max_Pos_Offset"
        Me.txt_IW_ParA_max_Pos_Offset.Size = New System.Drawing.Size(70, 20)
        Me.txt_IW_ParA_max_Pos_Offset.Text = "0"
        '
        'lbl_ParA_min_Pos_offset
        '
        Me.lbl_ParA_min_Pos_offset.Location = New System.Drawing.Point(492, 32)
        Me.lbl_ParA_min_Pos_offset.Name = "lbl_ParA_min_Pos_offset"
        Me.lbl_ParA_min_Pos_offset.Size = New System.Drawing.Size(150, 20)
        Me.lbl_ParA_min_Pos_offset.Text = "ParA min Pos offset"
        '
        'txt_IW_ParA_min_Pos_Offset
        '
        Me.txt_IW_ParA_min_Pos_Offset.Location = New System.Drawing.Point(648, 32)
        Me.txt_IW_ParA_min_Pos_Offset.Name = "txt_IW_ParA_min_Pos_Offset"
        Me.txt_IW_ParA_min_Pos_Offset.Size = New System.Drawing.Size(70, 20)
        Me.txt_IW_ParA_min_Pos_Offset.Text = "0"
        '
        'lbl_ParA_Rotation_A_B
        '
        Me.lbl_ParA_Rotation_A_B.Location = New System.Drawing.Point(6, 58)
        Me.lbl_ParA_Rotation_A_B.Name = "lbl_ParA_Rotation_A_B"
        Me.lbl_ParA_Rotation_A_B.Size = New System.Drawing.Size(150, 20)
        Me.lbl_ParA_Rotation_A_B.Text = "ParA Rotation A B"
        '
        'txt_IW_ParA_Rotation_A_B
        '
        Me.txt_IW_ParA_Rotation_A_B.Location = New System.Drawing.Point(162, 58)
        Me.txt_IW_ParA_Rotation_A_B.Name = "txt_IW_ParA_Rotation_A_B"
        Me.txt_IW_ParA_Rotation_A_B.Size = New System.Drawing.Size(70, 20)
        Me.txt_IW_ParA_Rotation_A_B.Text = "0"
        '
        'cbo_ParA_Rotation_A_B
        '
        Me.cbo_ParA_Rotation_A_B.Location = New System.Drawing.Point(238, 58)
        Me.cbo_ParA_Rotation_A_B.Name = "cbo_ParA_Rotation_A_B"
        Me.cbo_ParA_Rotation_A_B.Size = New System.Drawing.Size(100, 21)
        '
        'lbl_ParA_G_Untersetzung
        '
        Me.lbl_ParA_G_Untersetzung.Location = New System.Drawing.Point(344, 58)
        Me.lbl_ParA_G_Untersetzung.Name = "lbl_ParA_G_Untersetzung"
        Me.lbl_ParA_G_Untersetzung.Size = New System.Drawing.Size(150, 20)
        Me.lbl_ParA_G_Untersetzung.Text = "ParA G Untersetzung"
        '
        'txt_IW_ParA_G_Untersetzung
        '
        Me.txt_IW_ParA_G_Untersetzung.Location = New System.Drawing.Point(500, 58)
        Me.txt_IW_ParA_G_Untersetzung.Name = "txt_IW_ParA_G_Untersetzung"
        Me.txt_IW_ParA_G_Untersetzung.Size = New System.Drawing.Size(70, 20)
        Me.txt_IW_ParA_G_Untersetzung.Text = "0"
        '
        'nud_ParA_G_Untersetzung
        '
        Me.nud_ParA_G_Untersetzung.Location = New System.Drawing.Point(576, 58)
        Me.nud_ParA_G_Untersetzung.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.nud_ParA_G_Untersetzung.Minimum = New Decimal(New Integer() {1000000, 0, 0, -2147483648})
        Me.nud_ParA_G_Untersetzung.Name = "nud_ParA_G_Untersetzung"
        Me.nud_ParA_G_Untersetzung.Size = New System.Drawing.Size(80, 20)
        '
        'lbl_ParA_G_Uebersetzung
        '
        Me.lbl_ParA_G_Uebersetzung.Location = New System.Drawing.Point(6, 84)
        Me.lbl_ParA_G_Uebersetzung.Name = "lbl_ParA_G_Uebersetzung"
        Me.lbl_ParA_G_Uebersetzung.Size = New System.Drawing.Size(150, 20)
        Me.lbl_ParA_G_Uebersetzung.Text = "ParA G Uebersetzung"
        '
        'txt_IW_ParA_G_Uebersetzung
        '
        Me.txt_IW_ParA_G_Uebersetzung.Location = New System.Drawing.Point(162, 84)
        Me.txt_IW_ParA_G_Uebersetzung.Name = "txt_IW_ParA_G_Uebersetzung"
        Me.txt_IW_ParA_G_Uebersetzung.Size = New System.Drawing.Size(70, 20)
        Me.txt_IW_ParA_G_Uebersetzung.Text = "0"
        '
        'nud_ParA_G_Uebersetzung
        '
        Me.nud_ParA_G_Uebersetzung.Location = New System.Drawing.Point(238, 84)
        Me.nud_ParA_G_Uebersetzung.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.nud_ParA_G_Uebersetzung.Minimum = New Decimal(New Integer() {1000000, 0, 0, -2147483648})
        Me.nud_ParA_G_Uebersetzung.Name = "nud_ParA_G_Uebersetzung"
        Me.nud_ParA_G_Uebersetzung.Size = New System.Drawing.Size(80, 20)
        '
        'lbl_ParA_SpeicherMode
        '
        Me.lbl_ParA_SpeicherMode.Location = New System.Drawing.Point(324, 84)
        Me.lbl_ParA_SpeicherMode.Name = "lbl_ParA_SpeicherMode"
        Me.lbl_ParA_SpeicherMode.Size = New System.Drawing.Size(150, 20)
        Me.lbl_ParA_SpeicherMode.Text = "ParA SpeicherMode"
        '
        'txt_IW_ParA_SpeicherMode
        '
        Me.txt_IW_ParA_SpeicherMode.Location = New System.Drawing.Point(480, 84)
        Me.txt_IW_ParA_SpeicherMode.Name = "txt_IW_ParA_SpeicherMode"
        Me.txt_IW_ParA_SpeicherMode.Size = New System.Drawing.Size(70, 20)
        Me.txt_IW_ParA_SpeicherMode.Text = "0"
        '
        'nud_ParA_SpeicherMode
        '
        Me.nud_ParA_SpeicherMode.Location = New System.Drawing.Point(556, 84)
        Me.nud_ParA_SpeicherMode.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.nud_ParA_SpeicherMode.Minimum = New Decimal(New Integer() {1000000, 0, 0, -2147483648})
        Me.nud_ParA_SpeicherMode.Name = "nud_ParA_SpeicherMode"
        Me.nud_ParA_SpeicherMode.Size = New System.Drawing.Size(80, 20)
        '
        'lbl_ParA_Motor_Parameteridentifikation
        '
        Me.lbl_ParA_Motor_Parameteridentifikation.Location = New System.Drawing.Point(6, 110)
        Me.lbl_ParA_Motor_Parameteridentifikation.Name = "lbl_ParA_Motor_Parameteridentifikation"
        Me.lbl_ParA_Motor_Parameteridentifikation.Size = New System.Drawing.Size(150, 20)
        Me.lbl_ParA_Motor_Parameteridentifikation.Text = "ParA Motor Parameteridentifikation"
        '
        'txt_IW_ParA_Motor_Parameteridentifikation
        '
        Me.txt_IW_ParA_Motor_Parameteridentifikation.Location = New System.Drawing.Point(162, 110)
        Me.txt_IW_ParA_Motor_Parameteridentifikation.Name = "txt_IW_ParA_Motor_Parameteridentifikation"
        Me.txt_IW_ParA_Motor_Parameteridentifikation.Size = New System.Drawing.Size(70, 20)
        Me.txt_IW_ParA_Motor_Parameteridentifikation.Text = "0"
        '
        'cbo_ParA_Motor_Parameteridentifikation
        '
        Me.cbo_ParA_Motor_Parameteridentifikation.Location = New System.Drawing.Point(238, 110)
        Me.cbo_ParA_Motor_Parameteridentifikation.Name = "cbo_ParA_Motor_Parameteridentifikation"
        Me.cbo_ParA_Motor_Parameteridentifikation.Size = New System.Drawing.Size(100, 21)
        '
        'lbl_ParA_M_Stator_Widerstand
        '
        Me.lbl_ParA_M_Stator_Widerstand.Location = New System.Drawing.Point(344, 110)
        Me.lbl_ParA_M_Stator_Widerstand.Name = "lbl_ParA_M_Stator_Widerstand"
        Me.lbl_ParA_M_Stator_Widerstand.Size = New System.Drawing.Size(150, 20)
        Me.lbl_ParA_M_Stator_Widerstand.Text = "ParA M Stator Widerstand"
        '
        'txt_IW_ParA_M_Stator_Widerstand
        '
        Me.txt_IW_ParA_M_Stator_Widerstand.Location = New System.Drawing.Point(500, 110)
        Me.txt_IW_ParA_M_Stator_Widerstand.Name = "txt_IW_ParA_M_Stator_Widerstand"
        Me.txt_IW_ParA_M_Stator_Widerstand.Size = New System.Drawing.Size(70, 20)
        Me.txt_IW_ParA_M_Stator_Widerstand.Text = "0"
        '
        'nud_ParA_M_Stator_Widerstand
        '
        Me.nud_ParA_M_Stator_Widerstand.Location = New System.Drawing.Point(576, 110)
        Me.nud_ParA_M_Stator_Widerstand.DecimalPlaces = 2
        Me.nud_ParA_M_Stator_Widerstand.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.nud_ParA_M_Stator_Widerstand.Minimum = New Decimal(New Integer() {1000000, 0, 0, -2147483648})
        Me.nud_ParA_M_Stator_Widerstand.Name = "nud_ParA_M_Stator_Widerstand"
        Me.nud_ParA_M_Stator_Widerstand.Size = New System.Drawing.Size(80, 20)
        '
        'lbl_ParA_M_Motorschaltung
        '
        Me.lbl_ParA_M_Motorschaltung.Location = New System.Drawing.Point(6, 136)
        Me.lbl_ParA_M_Motorschaltung.Name = "lbl_ParA_M_Motorschaltung"
        Me.lbl_ParA_M_Motorschaltung.Size = New System.Drawing.Size(150, 20)
        Me.lbl_ParA_M_Motorschaltung.Text = "ParA M Motorschaltung"
        '
        'txt_IW_ParA_M_Motorschaltung
        '
        Me.txt_IW_ParA_M_Motorschaltung.Location = New System.Drawing.Point(162, 136)
        Me.txt_IW_ParA_M_Motorschaltung.Name = "txt_IW_ParA_M_Motorschaltung"
        Me.txt_IW_ParA_M_Motorschaltung.Size = New System.Drawing.Size(70, 20)
        Me.txt_IW_ParA_M_Motorschaltung.Text = "0"
        '
        'cbo_ParA_M_Motorschaltung
        '
        Me.cbo_ParA_M_Motorschaltung.Location = New System.Drawing.Point(238, 136)
        Me.cbo_ParA_M_Motorschaltung.Name = "cbo_ParA_M_Motorschaltung"
        Me.cbo_ParA_M_Motorschaltung.Size = New System.Drawing.Size(100, 21)
        '
        'lbl_ParA_M_cos_phi
        '
        Me.lbl_ParA_M_cos_phi.Location = New System.Drawing.Point(344, 136)
        Me.lbl_ParA_M_cos_phi.Name = "lbl_ParA_M_cos_phi"
        Me.lbl_ParA_M_cos_phi.Size = New System.Drawing.Size(150, 20)
        Me.lbl_ParA_M_cos_phi.Text = "ParA M cos phi"
        '
        'txt_IW_ParA_M_cos_phi
        '
        Me.txt_IW_ParA_M_cos_phi.Location = New System.Drawing.Point(500, 136)
        Me.txt_IW_ParA_M_cos_phi.Name = "txt_IW_ParA_M_cos_phi"
        Me.txt_IW_ParA_M_cos_phi.Size = New System.Drawing.Size(70, 20)
        Me.txt_IW_ParA_M_cos_phi.Text = "0"
        '
        'nud_ParA_M_cos_phi
        '
        Me.nud_ParA_M_cos_phi.Location = New System.Drawing.Point(576, 136)
        Me.nud_ParA_M_cos_phi.DecimalPlaces = 2
        Me.nud_ParA_M_cos_phi.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.nud_ParA_M_cos_phi.Minimum = New Decimal(New Integer() {1000000, 0, 0, -2147483648})
        Me.nud_ParA_M_cos_phi.Name = "nud_ParA_M_cos_phi"
        Me.nud_ParA_M_cos_phi.Size = New System.Drawing.Size(80, 20)
        '
        'lbl_ParA_M_Nennleistung
        '
        Me.lbl_ParA_M_Nennleistung.Location = New System.Drawing.Point(6, 162)
        Me.lbl_ParA_M_Nennleistung.Name = "lbl_ParA_M_Nennleistung"
        Me.lbl_ParA_M_Nennleistung.Size = New System.Drawing.Size(150, 20)
        Me.lbl_ParA_M_Nennleistung.Text = "ParA M Nennleistung"
        '
        'txt_IW_ParA_M_Nennleistung
        '
        Me.txt_IW_ParA_M_Nennleistung.Location = New System.Drawing.Point(162, 162)
        Me.txt_IW_ParA_M_Nennleistung.Name = "txt_IW_ParA_M_Nennleistung"
        Me.txt_IW_ParA_M_Nennleistung.Size = New System.Drawing.Size(70, 20)
        Me.txt_IW_ParA_M_Nennleistung.Text = "0"
        '
        'nud_ParA_M_Nennleistung
        '
        Me.nud_ParA_M_Nennleistung.Location = New System.Drawing.Point(238, 162)
        Me.nud_ParA_M_Nennleistung.DecimalPlaces = 2
        Me.nud_ParA_M_Nennleistung.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.nud_ParA_M_Nennleistung.Minimum = New Decimal(New Integer() {1000000, 0, 0, -2147483648})
        Me.nud_ParA_M_Nennleistung.Name = "nud_ParA_M_Nennleistung"
        Me.nud_ParA_M_Nennleistung.Size = New System.Drawing.Size(80, 20)
        '
        'lbl_ParA_M_Nennspannung
        '
        Me.lbl_ParA_M_Nennspannung.Location = New System.Drawing.Point(324, 162)
        Me.lbl_ParA_M_Nennspannung.Name = "lbl_ParA_M_Nennspannung"
        Me.lbl_ParA_M_Nennspannung.Size = New System.Drawing.Size(150, 20)
        Me.lbl_ParA_M_Nennspannung.Text = "ParA M Nennspannung"
        '
        'txt_IW_ParA_M_Nennspannung
        '
        Me.txt_IW_ParA_M_Nennspannung.Location = New System.Drawing.Point(480, 162)
        Me.txt_IW_ParA_M_Nennspannung.Name = "txt_IW_ParA_M_Nennspannung"
        Me.txt_IW_ParA_M_Nennspannung.Size = New System.Drawing.Size(70, 20)
        Me.txt_IW_ParA_M_Nennspannung.Text = "0"
        '
        'nud_ParA_M_Nennspannung
        '
        Me.nud_ParA_M_Nennspannung.Location = New System.Drawing.Point(556, 162)
        Me.nud_ParA_M_Nennspannung.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.nud_ParA_M_Nennspannung.Minimum = New Decimal(New Integer() {1000000, 0, 0, -2147483648})
        Me.nud_ParA_M_Nennspannung.Name = "nud_ParA_M_Nennspannung"
        Me.nud_ParA_M_Nennspannung.Size = New System.Drawing.Size(80, 20)
        '
        'lbl_ParA_M_Nennstrom
        '
        Me.lbl_ParA_M_Nennstrom.Location = New System.Drawing.Point(6, 188)
        Me.lbl_ParA_M_Nennstrom.Name = "lbl_ParA_M_Nennstrom"
        Me.lbl_ParA_M_Nennstrom.Size = New System.Drawing.Size(150, 20)
        Me.lbl_ParA_M_Nennstrom.Text = "ParA M Nennstrom"
        '
        'txt_IW_ParA_M_Nennstrom
        '
        Me.txt_IW_ParA_M_Nennstrom.Location = New System.Drawing.Point(162, 188)
        Me.txt_IW_ParA_M_Nennstrom.Name = "txt_IW_ParA_M_Nennstrom"
        Me.txt_IW_ParA_M_Nennstrom.Size = New System.Drawing.Size(70, 20)
        Me.txt_IW_ParA_M_Nennstrom.Text = "0"
        '
        'nud_ParA_M_Nennstrom
        '
        Me.nud_ParA_M_Nennstrom.Location = New System.Drawing.Point(238, 188)
        Me.nud_ParA_M_Nennstrom.DecimalPlaces = 1
        Me.nud_ParA_M_Nennstrom.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.nud_ParA_M_Nennstrom.Minimum = New Decimal(New Integer() {1000000, 0, 0, -2147483648})
        Me.nud_ParA_M_Nennstrom.Name = "nud_ParA_M_Nennstrom"
        Me.nud_ParA_M_Nennstrom.Size = New System.Drawing.Size(80, 20)
        '
        'lbl_ParA_M_Nenndrehzahl
        '
        Me.lbl_ParA_M_Nenndrehzahl.Location = New System.Drawing.Point(324, 188)
        Me.lbl_ParA_M_Nenndrehzahl.Name = "lbl_ParA_M_Nenndrehzahl"
        Me.lbl_ParA_M_Nenndrehzahl.Size = New System.Drawing.Size(150, 20)
        Me.lbl_ParA_M_Nenndrehzahl.Text = "ParA M Nenndrehzahl"
        '
        'txt_IW_ParA_M_Nenndrehzahl
        '
        Me.txt_IW_ParA_M_Nenndrehzahl.Location = New System.Drawing.Point(480, 188)
        Me.txt_IW_ParA_M_Nenndrehzahl.Name = "txt_IW_ParA_M_Nenndrehzahl"
        Me.txt_IW_ParA_M_Nenndrehzahl.Size = New System.Drawing.Size(70, 20)
        Me.txt_IW_ParA_M_Nenndrehzahl.Text = "0"
        '
        'nud_ParA_M_Nenndrehzahl
        '
        Me.nud_ParA_M_Nenndrehzahl.Location = New System.Drawing.Point(556, 188)
        Me.nud_ParA_M_Nenndrehzahl.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.nud_ParA_M_Nenndrehzahl.Minimum = New Decimal(New Integer() {1000000, 0, 0, -2147483648})
        Me.nud_ParA_M_Nenndrehzahl.Name = "nud_ParA_M_Nenndrehzahl"
        Me.nud_ParA_M_Nenndrehzahl.Size = New System.Drawing.Size(80, 20)
        '
        'lbl_ParA_M_Nennfrequenz
        '
        Me.lbl_ParA_M_Nennfrequenz.Location = New System.Drawing.Point(6, 214)
        Me.lbl_ParA_M_Nennfrequenz.Name = "lbl_ParA_M_Nennfrequenz"
        Me.lbl_ParA_M_Nennfrequenz.Size = New System.Drawing.Size(150, 20)
        Me.lbl_ParA_M_Nennfrequenz.Text = "ParA M Nennfrequenz"
        '
        'txt_IW_ParA_M_Nennfrequenz
        '
        Me.txt_IW_ParA_M_Nennfrequenz.Location = New System.Drawing.Point(162, 214)
        Me.txt_IW_ParA_M_Nennfrequenz.Name = "txt_IW_ParA_M_Nennfrequenz"
        Me.txt_IW_ParA_M_Nennfrequenz.Size = New System.Drawing.Size(70, 20)
        Me.txt_IW_ParA_M_Nennfrequenz.Text = "0"
        '
        'nud_ParA_M_Nennfrequenz
        '
        Me.nud_ParA_M_Nennfrequenz.Location = New System.Drawing.Point(238, 214)
        Me.nud_ParA_M_Nennfrequenz.DecimalPlaces = 1
        Me.nud_ParA_M_Nennfrequenz.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.nud_ParA_M_Nennfrequenz.Minimum = New Decimal(New Integer() {1000000, 0, 0, -2147483648})
        Me.nud_ParA_M_Nennfrequenz.Name = "nud_ParA_M_Nennfrequenz"
        Me.nud_ParA_M_Nennfrequenz.Size = New System.Drawing.Size(80, 20)
        '
        'lbl_ParA_Drehmoment
        '
        Me.lbl_ParA_Drehmoment.Location = New System.Drawing.Point(324, 214)
        Me.lbl_ParA_Drehmoment.Name = "lbl_ParA_Drehmoment"
        Me.lbl_ParA_Drehmoment.Size = New System.Drawing.Size(150, 20)
        Me.lbl_ParA_Drehmoment.Text = "ParA Drehmoment"
        '
        'txt_IW_ParA_Drehmoment
        '
        Me.txt_IW_ParA_Drehmoment.Location = New System.Drawing.Point(480, 214)
        Me.txt_IW_ParA_Drehmoment.Name = "txt_IW_ParA_Drehmoment"
        Me.txt_IW_ParA_Drehmoment.Size = New System.Drawing.Size(70, 20)
        Me.txt_IW_ParA_Drehmoment.Text = "0"
        '
        'nud_ParA_Drehmoment
        '
        Me.nud_ParA_Drehmoment.Location = New System.Drawing.Point(556, 214)
        Me.nud_ParA_Drehmoment.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.nud_ParA_Drehmoment.Minimum = New Decimal(New Integer() {1000000, 0, 0, -2147483648})
        Me.nud_ParA_Drehmoment.Name = "nud_ParA_Drehmoment"
        Me.nud_ParA_Drehmoment.Size = New System.Drawing.Size(80, 20)
        '
        'lbl_ParA_max_Frequenz
        '
        Me.lbl_ParA_max_Frequenz.Location = New System.Drawing.Point(6, 240)
        Me.lbl_ParA_max_Frequenz.Name = "lbl_ParA_max_Frequenz"
        Me.lbl_ParA_max_Frequenz.Size = New System.Drawing.Size(150, 20)
        Me.lbl_ParA_max_Frequenz.Text = "ParA max Frequenz"
        '
        'txt_IW_ParA_max_Frequenz
        '
        Me.txt_IW_ParA_max_Frequenz.Location = New System.Drawing.Point(162, 240)
        Me.txt_IW_ParA_max_Frequenz.Name = "txt_IW_ParA_max_Frequenz"
        Me.txt_IW_ParA_max_Frequenz.Size = New System.Drawing.Size(70, 20)
        Me.txt_IW_ParA_max_Frequenz.Text = "0"
        '
        'nud_ParA_max_Frequenz
        '
        Me.nud_ParA_max_Frequenz.Location = New System.Drawing.Point(238, 240)
        Me.nud_ParA_max_Frequenz.DecimalPlaces = 1
        Me.nud_ParA_max_Frequenz.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.nud_ParA_max_Frequenz.Minimum = New Decimal(New Integer() {1000000, 0, 0, -2147483648})
        Me.nud_ParA_max_Frequenz.Name = "nud_ParA_max_Frequenz"
        Me.nud_ParA_max_Frequenz.Size = New System.Drawing.Size(80, 20)
        '
        'lbl_ParA_min_Frequenz
        '
        Me.lbl_ParA_min_Frequenz.Location = New System.Drawing.Point(324, 240)
        Me.lbl_ParA_min_Frequenz.Name = "lbl_ParA_min_Frequenz"
        Me.lbl_ParA_min_Frequenz.Size = New System.Drawing.Size(150, 20)
        Me.lbl_ParA_min_Frequenz.Text = "ParA min Frequenz"
        '
        'txt_IW_ParA_min_Frequenz
        '
        Me.txt_IW_ParA_min_Frequenz.Location = New System.Drawing.Point(480, 240)
        Me.txt_IW_ParA_min_Frequenz.Name = "txt_IW_ParA_min_Frequenz"
        Me.txt_IW_ParA_min_Frequenz.Size = New System.Drawing.Size(70, 20)
        Me.txt_IW_ParA_min_Frequenz.Text = "0"
        '
        'nud_ParA_min_Frequenz
        '
        Me.nud_ParA_min_Frequenz.Location = New System.Drawing.Point(556, 240)
        Me.nud_ParA_min_Frequenz.DecimalPlaces = 1
        Me.nud_ParA_min_Frequenz.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.nud_ParA_min_Frequenz.Minimum = New Decimal(New Integer() {1000000, 0, 0, -2147483648})
        Me.nud_ParA_min_Frequenz.Name = "nud_ParA_min_Frequenz"
        Me.nud_ParA_min_Frequenz.Size = New System.Drawing.Size(80, 20)
        '
        'txt_IW_ParA_max_Pos
        '
        Me.txt_IW_ParA_max_Pos.Location = New System.Drawing.Point(642, 240)
        Me.txt_IW_ParA_max_Pos.Name = "txt_IW_ParA_max_Pos"
        Me.txt_IW_ParA_max_Pos.Size = New System.Drawing.Size(70, 20)
        Me.txt_IW_ParA_max_Pos.Text = "0"
        '
        'nud_ParA_max_Pos
        '
        Me.nud_ParA_max_Pos.Location = New System.Drawing.Point(718, 240)
        Me.nud_ParA_max_Pos.DecimalPlaces = 3
        Me.nud_ParA_max_Pos.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.nud_ParA_max_Pos.Minimum = New Decimal(New Integer() {1000000, 0, 0, -2147483648})
        Me.nud_ParA_max_Pos.Name = "nud_ParA_max_Pos"
        Me.nud_ParA_max_Pos.Size = New System.Drawing.Size(80, 20)
        '
        'txt_IW_ParA_min_Pos
        '
        Me.txt_IW_ParA_min_Pos.Location = New System.Drawing.Point(804, 240)
        Me.txt_IW_ParA_min_Pos.Name = "txt_IW_ParA_min_Pos"
        Me.txt_IW_ParA_min_Pos.Size = New System.Drawing.Size(70, 20)
        Me.txt_IW_ParA_min_Pos.Text = "0"
        '
        'nud_ParA_min_Pos
        '
        Me.nud_ParA_min_Pos.Location = New System.Drawing.Point(880, 240)
        Me.nud_ParA_min_Pos.DecimalPlaces = 3
        Me.nud_ParA_min_Pos.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.nud_ParA_min_Pos.Minimum = New Decimal(New Integer() {1000000, 0, 0, -2147483648})
        Me.nud_ParA_min_Pos.Name = "nud_ParA_min_Pos"
        Me.nud_ParA_min_Pos.Size = New System.Drawing.Size(80, 20)
        '
        'lbl_ParA_Bremsen_Widerstand_Chopper
        '
        Me.lbl_ParA_Bremsen_Widerstand_Chopper.Location = New System.Drawing.Point(6, 266)
        Me.lbl_ParA_Bremsen_Widerstand_Chopper.Name = "lbl_ParA_Bremsen_Widerstand_Chopper"
        Me.lbl_ParA_Bremsen_Widerstand_Chopper.Size = New System.Drawing.Size(150, 20)
        Me.lbl_ParA_Bremsen_Widerstand_Chopper.Text = "ParA Bremsen Widerstand Chopper"
        '
        'lbl_ParA_Bremsen_Widerstand_Leistung
        '
        Me.lbl_ParA_Bremsen_Widerstand_Leistung.Location = New System.Drawing.Point(162, 266)
        Me.lbl_ParA_Bremsen_Widerstand_Leistung.Name = "lbl_ParA_Bremsen_Widerstand_Leistung"
        Me.lbl_ParA_Bremsen_Widerstand_Leistung.Size = New System.Drawing.Size(150, 20)
        Me.lbl_ParA_Bremsen_Widerstand_Leistung.Text = "ParA Bremsen Widerstand Leistung"
        '
        'lbl_ParA_Bremsen_Widerstand_Wert
        '
        Me.lbl_ParA_Bremsen_Widerstand_Wert.Location = New System.Drawing.Point(318, 266)
        Me.lbl_ParA_Bremsen_Widerstand_Wert.Name = "lbl_ParA_Bremsen_Widerstand_Wert"
        Me.lbl_ParA_Bremsen_Widerstand_Wert.Size = New System.Drawing.Size(150, 20)
        Me.lbl_ParA_Bremsen_Widerstand_Wert.Text = "ParA Bremsen Widerstand Wert"
        '
        'nud_off_abs_max_pos
        '
        Me.nud_off_abs_max_pos.Location = New System.Drawing.Point(474, 266)
        Me.nud_off_abs_max_pos.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.nud_off_abs_max_pos.Minimum = New Decimal(New Integer() {1000000, 0, 0, -2147483648})
        Me.nud_off_abs_max_pos.Name = "nud_off_abs_max_pos"
        Me.nud_off_abs_max_pos.Size = New System.Drawing.Size(80, 20)
        '
        'lbl_ParA_max_Pos_Offeset
        '
        Me.lbl_ParA_max_Pos_Offeset.Location = New System.Drawing.Point(560, 266)
        Me.lbl_ParA_max_Pos_Offeset.Name = "lbl_ParA_max_Pos_Offeset"
        Me.lbl_ParA_max_Pos_Offeset.Size = New System.Drawing.Size(150, 20)
        Me.lbl_ParA_max_Pos_Offeset.Text = "ParA max Pos Offeset"
        '
        'nud_off_abs_min_pos
        '
        Me.nud_off_abs_min_pos.Location = New System.Drawing.Point(716, 266)
        Me.nud_off_abs_min_pos.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.nud_off_abs_min_pos.Minimum = New Decimal(New Integer() {1000000, 0, 0, -2147483648})
        Me.nud_off_abs_min_pos.Name = "nud_off_abs_min_pos"
        Me.nud_off_abs_min_pos.Size = New System.Drawing.Size(80, 20)
        '
        'lbl_CylinderSettings
        '
        Me.lbl_CylinderSettings.Location = New System.Drawing.Point(6, 292)
        Me.lbl_CylinderSettings.Name = "lbl_CylinderSettings"
        Me.lbl_CylinderSettings.Size = New System.Drawing.Size(150, 20)
        Me.lbl_CylinderSettings.Text = "CylinderSettings"
        '
        'lbl_ParA_G_Ubersetzung_Motor_Geber2
        '
        Me.lbl_ParA_G_Ubersetzung_Motor_Geber2.Location = New System.Drawing.Point(162, 292)
        Me.lbl_ParA_G_Ubersetzung_Motor_Geber2.Name = "lbl_ParA_G_Ubersetzung_Motor_Geber2"
        Me.lbl_ParA_G_Ubersetzung_Motor_Geber2.Size = New System.Drawing.Size(150, 20)
        Me.lbl_ParA_G_Ubersetzung_Motor_Geber2.Text = "ParA G Ubersetzung Motor Geber2"
        '
        'lbl_ParA_G_Ubersetzung_Motor_Geber1
        '
        Me.lbl_ParA_G_Ubersetzung_Motor_Geber1.Location = New System.Drawing.Point(318, 292)
        Me.lbl_ParA_G_Ubersetzung_Motor_Geber1.Name = "lbl_ParA_G_Ubersetzung_Motor_Geber1"
        Me.lbl_ParA_G_Ubersetzung_Motor_Geber1.Size = New System.Drawing.Size(150, 20)
        Me.lbl_ParA_G_Ubersetzung_Motor_Geber1.Text = "ParA G Ubersetzung Motor Geber1"
        '
        'Nud_Reset_Encoder_Value
        '
        Me.Nud_Reset_Encoder_Value.Location = New System.Drawing.Point(474, 292)
        Me.Nud_Reset_Encoder_Value.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.Nud_Reset_Encoder_Value.Minimum = New Decimal(New Integer() {1000000, 0, 0, -2147483648})
        Me.Nud_Reset_Encoder_Value.Name = "Nud_Reset_Encoder_Value"
        Me.Nud_Reset_Encoder_Value.Size = New System.Drawing.Size(80, 20)
        '
        'lbl_reset_passwort
        '
        Me.lbl_reset_passwort.Location = New System.Drawing.Point(560, 292)
        Me.lbl_reset_passwort.Name = "lbl_reset_passwort"
        Me.lbl_reset_passwort.Size = New System.Drawing.Size(150, 20)
        Me.lbl_reset_passwort.Text = "reset passwort"
        '
        'tb_r_p
        '
        Me.tb_r_p.Location = New System.Drawing.Point(716, 292)
        Me.tb_r_p.Name = "tb_r_p"
        Me.tb_r_p.Size = New System.Drawing.Size(70, 20)
        '
        'cbt_Reset_Encoder
        '
        Me.cbt_Reset_Encoder.Location = New System.Drawing.Point(792, 292)
        Me.cbt_Reset_Encoder.Name = "cbt_Reset_Encoder"
        Me.cbt_Reset_Encoder.Size = New System.Drawing.Size(120, 23)
        Me.cbt_Reset_Encoder.Text = "Reset Encoder"
        Me.cbt_Reset_Encoder.Enabled = False
        '
        'cbt_Werkseinstellung_programmieren
        '
        Me.cbt_Werkseinstellung_programmieren.Location = New System.Drawing.Point(6, 318)
        Me.cbt_Werkseinstellung_programmieren.Name = "cbt_Werkseinstellung_programmieren"
        Me.cbt_Werkseinstellung_programmieren.Size = New System.Drawing.Size(120, 23)
        Me.cbt_Werkseinstellung_programmieren.Text = "Werkseinstellung programmieren"
        Me.cbt_Werkseinstellung_programmieren.Enabled = False
        '
        'cbt_WelletraSett_Cancel
        '
        Me.cbt_WelletraSett_Cancel.Location = New System.Drawing.Point(132, 318)
        Me.cbt_WelletraSett_Cancel.Name = "cbt_WelletraSett_Cancel"
        Me.cbt_WelletraSett_Cancel.Size = New System.Drawing.Size(120, 23)
        Me.cbt_WelletraSett_Cancel.Text = "WelletraSett Cancel"
        '
        'cbt_WelletraSett_Send
        '
        Me.cbt_WelletraSett_Send.Location = New System.Drawing.Point(258, 318)
        Me.cbt_WelletraSett_Send.Name = "cbt_WelletraSett_Send"
        Me.cbt_WelletraSett_Send.Size = New System.Drawing.Size(120, 23)
        Me.cbt_WelletraSett_Send.Text = "WelletraSett Send"
        '
        'bt_Parameter_for_teststation
        '
        Me.bt_Parameter_for_teststation.Location = New System.Drawing.Point(384, 318)
        Me.bt_Parameter_for_teststation.Name = "bt_Parameter_for_teststation"
        Me.bt_Parameter_for_teststation.Size = New System.Drawing.Size(120, 23)
        Me.bt_Parameter_for_teststation.Text = "Parameter for teststation"
        '
        'gb_AdditionalFunctions
        '
        Me.gb_AdditionalFunctions.Location = New System.Drawing.Point(6, 348)
        Me.gb_AdditionalFunctions.Name = "gb_AdditionalFunctions"
        Me.gb_AdditionalFunctions.Size = New System.Drawing.Size(960, 140)
        Me.gb_AdditionalFunctions.Text = "gb AdditionalFunctions"
        '
        'cb_option_Digital_Output_In_Position
        '
        Me.cb_option_Digital_Output_In_Position.Location = New System.Drawing.Point(8, 18)
        Me.cb_option_Digital_Output_In_Position.Name = "cb_option_Digital_Output_In_Position"
        Me.cb_option_Digital_Output_In_Position.Size = New System.Drawing.Size(190, 20)
        Me.cb_option_Digital_Output_In_Position.Text = "option Digital Output In Position"
        '
        'cb_option_Digital_Output_Error
        '
        Me.cb_option_Digital_Output_Error.Location = New System.Drawing.Point(204, 18)
        Me.cb_option_Digital_Output_Error.Name = "cb_option_Digital_Output_Error"
        Me.cb_option_Digital_Output_Error.Size = New System.Drawing.Size(190, 20)
        Me.cb_option_Digital_Output_Error.Text = "option Digital Output Error"
        '
        'cb_option_analog_output
        '
        Me.cb_option_analog_output.Location = New System.Drawing.Point(400, 18)
        Me.cb_option_analog_output.Name = "cb_option_analog_output"
        Me.cb_option_analog_output.Size = New System.Drawing.Size(190, 20)
        Me.cb_option_analog_output.Text = "option analog output"
        '
        'cb_encoder_on_motor_shaft
        '
        Me.cb_encoder_on_motor_shaft.Location = New System.Drawing.Point(596, 18)
        Me.cb_encoder_on_motor_shaft.Name = "cb_encoder_on_motor_shaft"
        Me.cb_encoder_on_motor_shaft.Size = New System.Drawing.Size(190, 20)
        Me.cb_encoder_on_motor_shaft.Text = "encoder on motor shaft"
        '
        'cb_option_slow_motion
        '
        Me.cb_option_slow_motion.Location = New System.Drawing.Point(8, 44)
        Me.cb_option_slow_motion.Name = "cb_option_slow_motion"
        Me.cb_option_slow_motion.Size = New System.Drawing.Size(190, 20)
        Me.cb_option_slow_motion.Text = "option slow motion"
        '
        'cb_option_2_DO
        '
        Me.cb_option_2_DO.Location = New System.Drawing.Point(204, 44)
        Me.cb_option_2_DO.Name = "cb_option_2_DO"
        Me.cb_option_2_DO.Size = New System.Drawing.Size(190, 20)
        Me.cb_option_2_DO.Text = "option 2 DO"
        '
        'cb_option_trust
        '
        Me.cb_option_trust.Location = New System.Drawing.Point(400, 44)
        Me.cb_option_trust.Name = "cb_option_trust"
        Me.cb_option_trust.Size = New System.Drawing.Size(190, 20)
        Me.cb_option_trust.Text = "option trust"
        '
        'cb_option_acceleration
        '
        Me.cb_option_acceleration.Location = New System.Drawing.Point(596, 44)
        Me.cb_option_acceleration.Name = "cb_option_acceleration"
        Me.cb_option_acceleration.Size = New System.Drawing.Size(190, 20)
        Me.cb_option_acceleration.Text = "option acceleration"
        '
        'cb_option_speed
        '
        Me.cb_option_speed.Location = New System.Drawing.Point(8, 70)
        Me.cb_option_speed.Name = "cb_option_speed"
        Me.cb_option_speed.Size = New System.Drawing.Size(190, 20)
        Me.cb_option_speed.Text = "option speed"
        '
        'cb_analog_setpoint
        '
        Me.cb_analog_setpoint.Location = New System.Drawing.Point(204, 70)
        Me.cb_analog_setpoint.Name = "cb_analog_setpoint"
        Me.cb_analog_setpoint.Size = New System.Drawing.Size(190, 20)
        Me.cb_analog_setpoint.Text = "analog setpoint"
        '
        'cb_trust_controlled
        '
        Me.cb_trust_controlled.Location = New System.Drawing.Point(400, 70)
        Me.cb_trust_controlled.Name = "cb_trust_controlled"
        Me.cb_trust_controlled.Size = New System.Drawing.Size(190, 20)
        Me.cb_trust_controlled.Text = "trust controlled"
        '
        'cb_8_prog_positions
        '
        Me.cb_8_prog_positions.Location = New System.Drawing.Point(596, 70)
        Me.cb_8_prog_positions.Name = "cb_8_prog_positions"
        Me.cb_8_prog_positions.Size = New System.Drawing.Size(190, 20)
        Me.cb_8_prog_positions.Text = "8 prog positions"
        '
        'cb_2_prog_positions
        '
        Me.cb_2_prog_positions.Location = New System.Drawing.Point(8, 96)
        Me.cb_2_prog_positions.Name = "cb_2_prog_positions"
        Me.cb_2_prog_positions.Size = New System.Drawing.Size(190, 20)
        Me.cb_2_prog_positions.Text = "2 prog positions"
        '
        'cb_Bus_Controlled
        '
        Me.cb_Bus_Controlled.Location = New System.Drawing.Point(204, 96)
        Me.cb_Bus_Controlled.Name = "cb_Bus_Controlled"
        Me.cb_Bus_Controlled.Size = New System.Drawing.Size(190, 20)
        Me.cb_Bus_Controlled.Text = "Bus Controlled"
        '
        'cb_FC_535E
        '
        Me.cb_FC_535E.Location = New System.Drawing.Point(400, 96)
        Me.cb_FC_535E.Name = "cb_FC_535E"
        Me.cb_FC_535E.Size = New System.Drawing.Size(190, 20)
        Me.cb_FC_535E.Text = "FC 535E"
        '
        'cb_FC_205E
        '
        Me.cb_FC_205E.Location = New System.Drawing.Point(596, 96)
        Me.cb_FC_205E.Name = "cb_FC_205E"
        Me.cb_FC_205E.Size = New System.Drawing.Size(190, 20)
        Me.cb_FC_205E.Text = "FC 205E"
        '
        'cb_option_trust_limiting_switch_off
        '
        Me.cb_option_trust_limiting_switch_off.Location = New System.Drawing.Point(8, 122)
        Me.cb_option_trust_limiting_switch_off.Name = "cb_option_trust_limiting_switch_off"
        Me.cb_option_trust_limiting_switch_off.Size = New System.Drawing.Size(190, 20)
        Me.cb_option_trust_limiting_switch_off.Text = "option trust limiting switch off"
        '
        'lb_Speed_Setpoint_Poti_Analog_Input
        '
        Me.lb_Speed_Setpoint_Poti_Analog_Input.Location = New System.Drawing.Point(204, 122)
        Me.lb_Speed_Setpoint_Poti_Analog_Input.Name = "lb_Speed_Setpoint_Poti_Analog_Input"
        Me.lb_Speed_Setpoint_Poti_Analog_Input.Size = New System.Drawing.Size(150, 20)
        Me.lb_Speed_Setpoint_Poti_Analog_Input.Text = "Speed Setpoint Poti Analog Input"
        '
        'cb_Option_Poti_Analog_Input
        '
        Me.cb_Option_Poti_Analog_Input.Location = New System.Drawing.Point(360, 122)
        Me.cb_Option_Poti_Analog_Input.Name = "cb_Option_Poti_Analog_Input"
        Me.cb_Option_Poti_Analog_Input.Size = New System.Drawing.Size(190, 20)
        Me.cb_Option_Poti_Analog_Input.Text = "Option Poti Analog Input"
        '
        'cb_option_Digital_Output_Torque_Limit
        '
        Me.cb_option_Digital_Output_Torque_Limit.Location = New System.Drawing.Point(556, 122)
        Me.cb_option_Digital_Output_Torque_Limit.Name = "cb_option_Digital_Output_Torque_Limit"
        Me.cb_option_Digital_Output_Torque_Limit.Size = New System.Drawing.Size(190, 20)
        Me.cb_option_Digital_Output_Torque_Limit.Text = "option Digital Output Torque Limit"
        '
        'cb_unit_without_actuator
        '
        Me.cb_unit_without_actuator.Location = New System.Drawing.Point(752, 122)
        Me.cb_unit_without_actuator.Name = "cb_unit_without_actuator"
        Me.cb_unit_without_actuator.Size = New System.Drawing.Size(190, 20)
        Me.cb_unit_without_actuator.Text = "unit without actuator"
        '
        'txt_IW_Digitale_Eingaenge
        '
        Me.txt_IW_Digitale_Eingaenge.Location = New System.Drawing.Point(160, 762)
        Me.txt_IW_Digitale_Eingaenge.Name = "txt_IW_Digitale_Eingaenge"
        Me.txt_IW_Digitale_Eingaenge.Size = New System.Drawing.Size(70, 20)
        Me.txt_IW_Digitale_Eingaenge.Text = "0"
        '
        'txt_IW_Digitale_Ausgaenge
        '
        Me.txt_IW_Digitale_Ausgaenge.Location = New System.Drawing.Point(160, 790)
        Me.txt_IW_Digitale_Ausgaenge.Name = "txt_IW_Digitale_Ausgaenge"
        Me.txt_IW_Digitale_Ausgaenge.Size = New System.Drawing.Size(70, 20)
        Me.txt_IW_Digitale_Ausgaenge.Text = "0"
        '
        'lbl_Digital_Outputs
        '
        Me.lbl_Digital_Outputs.Location = New System.Drawing.Point(6, 790)
        Me.lbl_Digital_Outputs.Name = "lbl_Digital_Outputs"
        Me.lbl_Digital_Outputs.Size = New System.Drawing.Size(150, 20)
        Me.lbl_Digital_Outputs.Text = "Digital Outputs"
        '
        'lbl_Digital_Inputs
        '
        Me.lbl_Digital_Inputs.Location = New System.Drawing.Point(6, 762)
        Me.lbl_Digital_Inputs.Name = "lbl_Digital_Inputs"
        Me.lbl_Digital_Inputs.Size = New System.Drawing.Size(150, 20)
        Me.lbl_Digital_Inputs.Text = "Digital Inputs"
        '
        'txt_Type_FC_Online
        '
        Me.txt_Type_FC_Online.Location = New System.Drawing.Point(978, 650)
        Me.txt_Type_FC_Online.Name = "txt_Type_FC_Online"
        Me.txt_Type_FC_Online.Size = New System.Drawing.Size(70, 20)
        '
        'Label70
        '
        Me.Label70.Location = New System.Drawing.Point(466, 734)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(260, 20)
        Me.Label70.Text = "Label70"
        Me.Label70.Visible = False
        '
        'CB_Bigger_Range
        '
        Me.CB_Bigger_Range.Location = New System.Drawing.Point(730, 734)
        Me.CB_Bigger_Range.Name = "CB_Bigger_Range"
        Me.CB_Bigger_Range.Size = New System.Drawing.Size(190, 20)
        Me.CB_Bigger_Range.Text = "Bigger Range"
        Me.CB_Bigger_Range.Visible = False
        '
        'lbl_ComPort
        '
        Me.lbl_ComPort.Location = New System.Drawing.Point(6, 650)
        Me.lbl_ComPort.Name = "lbl_ComPort"
        Me.lbl_ComPort.Size = New System.Drawing.Size(150, 20)
        Me.lbl_ComPort.Text = "ComPort"
        '
        'txt_IW_Digitale_Eingaenge_DIN4
        '
        Me.txt_IW_Digitale_Eingaenge_DIN4.Location = New System.Drawing.Point(642, 762)
        Me.txt_IW_Digitale_Eingaenge_DIN4.Name = "txt_IW_Digitale_Eingaenge_DIN4"
        Me.txt_IW_Digitale_Eingaenge_DIN4.Size = New System.Drawing.Size(70, 20)
        Me.txt_IW_Digitale_Eingaenge_DIN4.Text = "0"
        '
        'txt_IW_Digitale_Eingaenge_DIN1
        '
        Me.txt_IW_Digitale_Eingaenge_DIN1.Location = New System.Drawing.Point(282, 762)
        Me.txt_IW_Digitale_Eingaenge_DIN1.Name = "txt_IW_Digitale_Eingaenge_DIN1"
        Me.txt_IW_Digitale_Eingaenge_DIN1.Size = New System.Drawing.Size(70, 20)
        Me.txt_IW_Digitale_Eingaenge_DIN1.Text = "0"
        '
        'txt_IW_Digitale_Eingaenge_DIN2
        '
        Me.txt_IW_Digitale_Eingaenge_DIN2.Location = New System.Drawing.Point(402, 762)
        Me.txt_IW_Digitale_Eingaenge_DIN2.Name = "txt_IW_Digitale_Eingaenge_DIN2"
        Me.txt_IW_Digitale_Eingaenge_DIN2.Size = New System.Drawing.Size(70, 20)
        Me.txt_IW_Digitale_Eingaenge_DIN2.Text = "0"
        '
        'txt_IW_Digitale_Eingaenge_DIN3
        '
        Me.txt_IW_Digitale_Eingaenge_DIN3.Location = New System.Drawing.Point(522, 762)
        Me.txt_IW_Digitale_Eingaenge_DIN3.Name = "txt_IW_Digitale_Eingaenge_DIN3"
        Me.txt_IW_Digitale_Eingaenge_DIN3.Size = New System.Drawing.Size(70, 20)
        Me.txt_IW_Digitale_Eingaenge_DIN3.Text = "0"
        '
        'txt_IW_Digitale_Eingaenge_DIN5
        '
        Me.txt_IW_Digitale_Eingaenge_DIN5.Location = New System.Drawing.Point(762, 762)
        Me.txt_IW_Digitale_Eingaenge_DIN5.Name = "txt_IW_Digitale_Eingaenge_DIN5"
        Me.txt_IW_Digitale_Eingaenge_DIN5.Size = New System.Drawing.Size(70, 20)
        Me.txt_IW_Digitale_Eingaenge_DIN5.Text = "0"
        '
        'txt_IW_Digitale_Eingaenge_DIN6
        '
        Me.txt_IW_Digitale_Eingaenge_DIN6.Location = New System.Drawing.Point(882, 762)
        Me.txt_IW_Digitale_Eingaenge_DIN6.Name = "txt_IW_Digitale_Eingaenge_DIN6"
        Me.txt_IW_Digitale_Eingaenge_DIN6.Size = New System.Drawing.Size(70, 20)
        Me.txt_IW_Digitale_Eingaenge_DIN6.Text = "0"
        '
        'txt_IW_Digitale_Eingaenge_DIN7
        '
        Me.txt_IW_Digitale_Eingaenge_DIN7.Location = New System.Drawing.Point(1002, 762)
        Me.txt_IW_Digitale_Eingaenge_DIN7.Name = "txt_IW_Digitale_Eingaenge_DIN7"
        Me.txt_IW_Digitale_Eingaenge_DIN7.Size = New System.Drawing.Size(70, 20)
        Me.txt_IW_Digitale_Eingaenge_DIN7.Text = "0"
        '
        'txt_IW_Digitale_Eingaenge_DIN8
        '
        Me.txt_IW_Digitale_Eingaenge_DIN8.Location = New System.Drawing.Point(1122, 762)
        Me.txt_IW_Digitale_Eingaenge_DIN8.Name = "txt_IW_Digitale_Eingaenge_DIN8"
        Me.txt_IW_Digitale_Eingaenge_DIN8.Size = New System.Drawing.Size(70, 20)
        Me.txt_IW_Digitale_Eingaenge_DIN8.Text = "0"
        '
        'txt_IW_Digitale_Ausgaenge_DOUT8
        '
        Me.txt_IW_Digitale_Ausgaenge_DOUT8.Location = New System.Drawing.Point(1122, 790)
        Me.txt_IW_Digitale_Ausgaenge_DOUT8.Name = "txt_IW_Digitale_Ausgaenge_DOUT8"
        Me.txt_IW_Digitale_Ausgaenge_DOUT8.Size = New System.Drawing.Size(70, 20)
        Me.txt_IW_Digitale_Ausgaenge_DOUT8.Text = "0"
        '
        'txt_IW_Digitale_Ausgaenge_DOUT7
        '
        Me.txt_IW_Digitale_Ausgaenge_DOUT7.Location = New System.Drawing.Point(1002, 790)
        Me.txt_IW_Digitale_Ausgaenge_DOUT7.Name = "txt_IW_Digitale_Ausgaenge_DOUT7"
        Me.txt_IW_Digitale_Ausgaenge_DOUT7.Size = New System.Drawing.Size(70, 20)
        Me.txt_IW_Digitale_Ausgaenge_DOUT7.Text = "0"
        '
        'txt_IW_Digitale_Ausgaenge_DOUT6
        '
        Me.txt_IW_Digitale_Ausgaenge_DOUT6.Location = New System.Drawing.Point(882, 790)
        Me.txt_IW_Digitale_Ausgaenge_DOUT6.Name = "txt_IW_Digitale_Ausgaenge_DOUT6"
        Me.txt_IW_Digitale_Ausgaenge_DOUT6.Size = New System.Drawing.Size(70, 20)
        Me.txt_IW_Digitale_Ausgaenge_DOUT6.Text = "0"
        '
        'txt_IW_Digitale_Ausgaenge_DOUT5
        '
        Me.txt_IW_Digitale_Ausgaenge_DOUT5.Location = New System.Drawing.Point(762, 790)
        Me.txt_IW_Digitale_Ausgaenge_DOUT5.Name = "txt_IW_Digitale_Ausgaenge_DOUT5"
        Me.txt_IW_Digitale_Ausgaenge_DOUT5.Size = New System.Drawing.Size(70, 20)
        Me.txt_IW_Digitale_Ausgaenge_DOUT5.Text = "0"
        '
        'txt_IW_Digitale_Ausgaenge_DOUT4
        '
        Me.txt_IW_Digitale_Ausgaenge_DOUT4.Location = New System.Drawing.Point(642, 790)
        Me.txt_IW_Digitale_Ausgaenge_DOUT4.Name = "txt_IW_Digitale_Ausgaenge_DOUT4"
        Me.txt_IW_Digitale_Ausgaenge_DOUT4.Size = New System.Drawing.Size(70, 20)
        Me.txt_IW_Digitale_Ausgaenge_DOUT4.Text = "0"
        '
        'txt_IW_Digitale_Ausgaenge_DOUT3
        '
        Me.txt_IW_Digitale_Ausgaenge_DOUT3.Location = New System.Drawing.Point(522, 790)
        Me.txt_IW_Digitale_Ausgaenge_DOUT3.Name = "txt_IW_Digitale_Ausgaenge_DOUT3"
        Me.txt_IW_Digitale_Ausgaenge_DOUT3.Size = New System.Drawing.Size(70, 20)
        Me.txt_IW_Digitale_Ausgaenge_DOUT3.Text = "0"
        '
        'txt_IW_Digitale_Ausgaenge_DOUT2
        '
        Me.txt_IW_Digitale_Ausgaenge_DOUT2.Location = New System.Drawing.Point(402, 790)
        Me.txt_IW_Digitale_Ausgaenge_DOUT2.Name = "txt_IW_Digitale_Ausgaenge_DOUT2"
        Me.txt_IW_Digitale_Ausgaenge_DOUT2.Size = New System.Drawing.Size(70, 20)
        Me.txt_IW_Digitale_Ausgaenge_DOUT2.Text = "0"
        '
        'txt_IW_Digitale_Ausgaenge_DOUT1
        '
        Me.txt_IW_Digitale_Ausgaenge_DOUT1.Location = New System.Drawing.Point(282, 790)
        Me.txt_IW_Digitale_Ausgaenge_DOUT1.Name = "txt_IW_Digitale_Ausgaenge_DOUT1"
        Me.txt_IW_Digitale_Ausgaenge_DOUT1.Size = New System.Drawing.Size(70, 20)
        Me.txt_IW_Digitale_Ausgaenge_DOUT1.Text = "0"
        '
        'lbl_DIN1
        '
        Me.lbl_DIN1.Location = New System.Drawing.Point(240, 762)
        Me.lbl_DIN1.Name = "lbl_DIN1"
        Me.lbl_DIN1.Size = New System.Drawing.Size(40, 20)
        Me.lbl_DIN1.Text = "DIN1"
        '
        'lbl_DIN2
        '
        Me.lbl_DIN2.Location = New System.Drawing.Point(360, 762)
        Me.lbl_DIN2.Name = "lbl_DIN2"
        Me.lbl_DIN2.Size = New System.Drawing.Size(40, 20)
        Me.lbl_DIN2.Text = "DIN2"
        '
        'lbl_DIN3
        '
        Me.lbl_DIN3.Location = New System.Drawing.Point(480, 762)
        Me.lbl_DIN3.Name = "lbl_DIN3"
        Me.lbl_DIN3.Size = New System.Drawing.Size(40, 20)
        Me.lbl_DIN3.Text = "DIN3"
        '
        'lbl_DIN4
        '
        Me.lbl_DIN4.Location = New System.Drawing.Point(600, 762)
        Me.lbl_DIN4.Name = "lbl_DIN4"
        Me.lbl_DIN4.Size = New System.Drawing.Size(40, 20)
        Me.lbl_DIN4.Text = "DIN4"
        '
        'lbl_DIN5
        '
        Me.lbl_DIN5.Location = New System.Drawing.Point(720, 762)
        Me.lbl_DIN5.Name = "lbl_DIN5"
        Me.lbl_DIN5.Size = New System.Drawing.Size(40, 20)
        Me.lbl_DIN5.Text = "DIN5"
        '
        'lbl_DIN6
        '
        Me.lbl_DIN6.Location = New System.Drawing.Point(840, 762)
        Me.lbl_DIN6.Name = "lbl_DIN6"
        Me.lbl_DIN6.Size = New System.Drawing.Size(40, 20)
        Me.lbl_DIN6.Text = "DIN6"
        '
        'lbl_DIN7
        '
        Me.lbl_DIN7.Location = New System.Drawing.Point(960, 762)
        Me.lbl_DIN7.Name = "lbl_DIN7"
        Me.lbl_DIN7.Size = New System.Drawing.Size(40, 20)
        Me.lbl_DIN7.Text = "DIN7"
        '
        'lbl_DIN8
        '
        Me.lbl_DIN8.Location = New System.Drawing.Point(1080, 762)
        Me.lbl_DIN8.Name = "lbl_DIN8"
        Me.lbl_DIN8.Size = New System.Drawing.Size(40, 20)
        Me.lbl_DIN8.Text = "DIN8"
        '
        'ComboBox_BaudRate
        '
        Me.ComboBox_BaudRate.Location = New System.Drawing.Point(424, 650)
        Me.ComboBox_BaudRate.Items.AddRange(New Object() {"9600", "19200", "38400"})
        Me.ComboBox_BaudRate.Name = "ComboBox_BaudRate"
        Me.ComboBox_BaudRate.Size = New System.Drawing.Size(100, 21)
        '
        'ComboBox_Com_Port
        '
        Me.ComboBox_Com_Port.Location = New System.Drawing.Point(160, 650)
        Me.ComboBox_Com_Port.Name = "ComboBox_Com_Port"
        Me.ComboBox_Com_Port.Size = New System.Drawing.Size(100, 21)
        '
        'lbl_ComConnection
        '
        Me.lbl_ComConnection.Location = New System.Drawing.Point(790, 650)
        Me.lbl_ComConnection.Name = "lbl_ComConnection"
        Me.lbl_ComConnection.Size = New System.Drawing.Size(150, 20)
        Me.lbl_ComConnection.Text = "ComConnection"
        '
        'lbl_BaudRate
        '
        Me.lbl_BaudRate.Location = New System.Drawing.Point(270, 650)
        Me.lbl_BaudRate.Name = "lbl_BaudRate"
        Me.lbl_BaudRate.Size = New System.Drawing.Size(150, 20)
        Me.lbl_BaudRate.Text = "BaudRate"
        '
        'lbl_reason_not_to_start
        '
        Me.lbl_reason_not_to_start.Location = New System.Drawing.Point(440, 678)
        Me.lbl_reason_not_to_start.Name = "lbl_reason_not_to_start"
        Me.lbl_reason_not_to_start.Size = New System.Drawing.Size(150, 20)
        Me.lbl_reason_not_to_start.Text = "reason not to start"
        '
        'txt_IW_Reason_not_to_start
        '
        Me.txt_IW_Reason_not_to_start.Location = New System.Drawing.Point(594, 678)
        Me.txt_IW_Reason_not_to_start.Name = "txt_IW_Reason_not_to_start"
        Me.txt_IW_Reason_not_to_start.Size = New System.Drawing.Size(70, 20)
        Me.txt_IW_Reason_not_to_start.Text = "0"
        '
        'txt_IW_Warning
        '
        Me.txt_IW_Warning.Location = New System.Drawing.Point(668, 678)
        Me.txt_IW_Warning.Name = "txt_IW_Warning"
        Me.txt_IW_Warning.Size = New System.Drawing.Size(70, 20)
        Me.txt_IW_Warning.Text = "0"
        '
        'txt_IW_Error
        '
        Me.txt_IW_Error.Location = New System.Drawing.Point(742, 678)
        Me.txt_IW_Error.Name = "txt_IW_Error"
        Me.txt_IW_Error.Size = New System.Drawing.Size(70, 20)
        Me.txt_IW_Error.Text = "0"
        '
        'PB_Einschaltsperre
        '
        Me.PB_Einschaltsperre.Location = New System.Drawing.Point(348, 676)
        Me.PB_Einschaltsperre.Name = "PB_Einschaltsperre"
        Me.PB_Einschaltsperre.Size = New System.Drawing.Size(24, 24)
        Me.PB_Einschaltsperre.BackColor = System.Drawing.Color.Red
        '
        'PB_Einschaltbereit
        '
        Me.PB_Einschaltbereit.Location = New System.Drawing.Point(376, 676)
        Me.PB_Einschaltbereit.Name = "PB_Einschaltbereit"
        Me.PB_Einschaltbereit.Size = New System.Drawing.Size(24, 24)
        Me.PB_Einschaltbereit.BackColor = System.Drawing.Color.Green
        Me.PB_Einschaltbereit.Visible = False
        '
        'PB_FU_laeuft
        '
        Me.PB_FU_laeuft.Location = New System.Drawing.Point(404, 676)
        Me.PB_FU_laeuft.Name = "PB_FU_laeuft"
        Me.PB_FU_laeuft.Size = New System.Drawing.Size(24, 24)
        Me.PB_FU_laeuft.BackColor = System.Drawing.Color.Green
        Me.PB_FU_laeuft.Visible = False
        '
        'txt_IW_Bus_Out_5
        '
        Me.txt_IW_Bus_Out_5.Location = New System.Drawing.Point(846, 678)
        Me.txt_IW_Bus_Out_5.Name = "txt_IW_Bus_Out_5"
        Me.txt_IW_Bus_Out_5.Size = New System.Drawing.Size(70, 20)
        Me.txt_IW_Bus_Out_5.Text = "0"
        '
        'tb_Jog_Position
        '
        Me.tb_Jog_Position.Location = New System.Drawing.Point(132, 879)
        Me.tb_Jog_Position.Name = "tb_Jog_Position"
        Me.tb_Jog_Position.Size = New System.Drawing.Size(70, 20)
        Me.tb_Jog_Position.Text = "0"
        Me.tb_Jog_Position.Enabled = False
        '
        'Nud_Jog_Position
        '
        Me.Nud_Jog_Position.Location = New System.Drawing.Point(206, 879)
        Me.Nud_Jog_Position.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.Nud_Jog_Position.Minimum = New Decimal(New Integer() {1000000, 0, 0, -2147483648})
        Me.Nud_Jog_Position.Name = "Nud_Jog_Position"
        Me.Nud_Jog_Position.Size = New System.Drawing.Size(80, 20)
        Me.Nud_Jog_Position.Enabled = False
        '
        'lbl_PW_Motorstrom_DM
        '
        Me.lbl_PW_Motorstrom_DM.Location = New System.Drawing.Point(236, 734)
        Me.lbl_PW_Motorstrom_DM.Name = "lbl_PW_Motorstrom_DM"
        Me.lbl_PW_Motorstrom_DM.Size = New System.Drawing.Size(150, 20)
        Me.lbl_PW_Motorstrom_DM.Text = "PW Motorstrom DM"
        '
        'lbl_PW_Motorstrom
        '
        Me.lbl_PW_Motorstrom.Location = New System.Drawing.Point(6, 734)
        Me.lbl_PW_Motorstrom.Name = "lbl_PW_Motorstrom"
        Me.lbl_PW_Motorstrom.Size = New System.Drawing.Size(150, 20)
        Me.lbl_PW_Motorstrom.Text = "PW Motorstrom"
        '
        'lbl_PW_Drehzahl
        '
        Me.lbl_PW_Drehzahl.Location = New System.Drawing.Point(466, 706)
        Me.lbl_PW_Drehzahl.Name = "lbl_PW_Drehzahl"
        Me.lbl_PW_Drehzahl.Size = New System.Drawing.Size(150, 20)
        Me.lbl_PW_Drehzahl.Text = "PW Drehzahl"
        '
        'lbl_PW_Position
        '
        Me.lbl_PW_Position.Location = New System.Drawing.Point(6, 706)
        Me.lbl_PW_Position.Name = "lbl_PW_Position"
        Me.lbl_PW_Position.Size = New System.Drawing.Size(150, 20)
        Me.lbl_PW_Position.Text = "PW Position"
        '
        'pb_Connected
        '
        Me.pb_Connected.Location = New System.Drawing.Point(944, 648)
        Me.pb_Connected.Name = "pb_Connected"
        Me.pb_Connected.Size = New System.Drawing.Size(24, 24)
        Me.pb_Connected.BackColor = System.Drawing.Color.Green
        Me.pb_Connected.Visible = False
        '
        'pb_Disconnected
        '
        Me.pb_Disconnected.Location = New System.Drawing.Point(944, 648)
        Me.pb_Disconnected.Name = "pb_Disconnected"
        Me.pb_Disconnected.Size = New System.Drawing.Size(24, 24)
        Me.pb_Disconnected.BackColor = System.Drawing.Color.Red
        '
        'lbl_ActiveState
        '
        Me.lbl_ActiveState.Location = New System.Drawing.Point(194, 678)
        Me.lbl_ActiveState.Name = "lbl_ActiveState"
        Me.lbl_ActiveState.Size = New System.Drawing.Size(150, 20)
        Me.lbl_ActiveState.Text = "ActiveState"
        '
        'pb_Errors
        '
        Me.pb_Errors.Location = New System.Drawing.Point(816, 676)
        Me.pb_Errors.Name = "pb_Errors"
        Me.pb_Errors.Size = New System.Drawing.Size(24, 24)
        Me.pb_Errors.BackColor = System.Drawing.Color.Red
        Me.pb_Errors.Visible = False
        '
        'txt_IW_Motorstrom_DM
        '
        Me.txt_IW_Motorstrom_DM.Location = New System.Drawing.Point(390, 734)
        Me.txt_IW_Motorstrom_DM.Name = "txt_IW_Motorstrom_DM"
        Me.txt_IW_Motorstrom_DM.Size = New System.Drawing.Size(70, 20)
        Me.txt_IW_Motorstrom_DM.Text = "0"
        '
        'txt_IW_Motorstrom
        '
        Me.txt_IW_Motorstrom.Location = New System.Drawing.Point(160, 734)
        Me.txt_IW_Motorstrom.Name = "txt_IW_Motorstrom"
        Me.txt_IW_Motorstrom.Size = New System.Drawing.Size(70, 20)
        Me.txt_IW_Motorstrom.Text = "0"
        '
        'txt_IW_Drehzahl
        '
        Me.txt_IW_Drehzahl.Location = New System.Drawing.Point(620, 706)
        Me.txt_IW_Drehzahl.Name = "txt_IW_Drehzahl"
        Me.txt_IW_Drehzahl.Size = New System.Drawing.Size(70, 20)
        Me.txt_IW_Drehzahl.Text = "0"
        '
        'txt_IW_Position
        '
        Me.txt_IW_Position.Location = New System.Drawing.Point(160, 706)
        Me.txt_IW_Position.Name = "txt_IW_Position"
        Me.txt_IW_Position.Size = New System.Drawing.Size(70, 20)
        Me.txt_IW_Position.Text = "0"
        '
        'lbl_Data_Transfer_State
        '
        Me.lbl_Data_Transfer_State.Location = New System.Drawing.Point(6, 678)
        Me.lbl_Data_Transfer_State.Name = "lbl_Data_Transfer_State"
        Me.lbl_Data_Transfer_State.Size = New System.Drawing.Size(150, 20)
        Me.lbl_Data_Transfer_State.Text = "Data Transfer State"
        '
        'pb_Data_Transfer_left_hand
        '
        Me.pb_Data_Transfer_left_hand.Location = New System.Drawing.Point(160, 676)
        Me.pb_Data_Transfer_left_hand.Name = "pb_Data_Transfer_left_hand"
        Me.pb_Data_Transfer_left_hand.Size = New System.Drawing.Size(24, 24)
        Me.pb_Data_Transfer_left_hand.BackColor = System.Drawing.Color.Silver
        Me.pb_Data_Transfer_left_hand.Visible = False
        '
        'pb_Data_Transfer_right_hand
        '
        Me.pb_Data_Transfer_right_hand.Location = New System.Drawing.Point(160, 676)
        Me.pb_Data_Transfer_right_hand.Name = "pb_Data_Transfer_right_hand"
        Me.pb_Data_Transfer_right_hand.Size = New System.Drawing.Size(24, 24)
        Me.pb_Data_Transfer_right_hand.BackColor = System.Drawing.Color.Silver
        Me.pb_Data_Transfer_right_hand.Visible = False
        '
        'txt_SP_Position
        '
        Me.txt_SP_Position.Location = New System.Drawing.Point(390, 706)
        Me.txt_SP_Position.Name = "txt_SP_Position"
        Me.txt_SP_Position.Size = New System.Drawing.Size(70, 20)
        Me.txt_SP_Position.Text = "0"
        '
        'lbl_SP_PW_Position
        '
        Me.lbl_SP_PW_Position.Location = New System.Drawing.Point(236, 706)
        Me.lbl_SP_PW_Position.Name = "lbl_SP_PW_Position"
        Me.lbl_SP_PW_Position.Size = New System.Drawing.Size(150, 20)
        Me.lbl_SP_PW_Position.Text = "SP PW Position"
        '
        'sbSpeed
        '
        Me.sbSpeed.Location = New System.Drawing.Point(370, 822)
        Me.sbSpeed.Name = "sbSpeed"
        Me.sbSpeed.Size = New System.Drawing.Size(200, 45)
        Me.sbSpeed.Maximum = 16383
        Me.sbSpeed.Minimum = -1
        '
        'tb_speed_fast
        '
        Me.tb_speed_fast.Location = New System.Drawing.Point(258, 823)
        Me.tb_speed_fast.Name = "tb_speed_fast"
        Me.tb_speed_fast.Size = New System.Drawing.Size(70, 20)
        Me.tb_speed_fast.Text = "50"
        Me.tb_speed_fast.Enabled = False
        '
        'tb_speed_slow
        '
        Me.tb_speed_slow.Location = New System.Drawing.Point(258, 851)
        Me.tb_speed_slow.Name = "tb_speed_slow"
        Me.tb_speed_slow.Size = New System.Drawing.Size(70, 20)
        Me.tb_speed_slow.Text = "10"
        Me.tb_speed_slow.Enabled = False
        '
        'lb_Hz2
        '
        Me.lb_Hz2.Location = New System.Drawing.Point(332, 851)
        Me.lb_Hz2.Name = "lb_Hz2"
        Me.lb_Hz2.Size = New System.Drawing.Size(30, 20)
        Me.lb_Hz2.Text = "Hz"
        '
        'lb_Hertz1
        '
        Me.lb_Hertz1.Location = New System.Drawing.Point(332, 823)
        Me.lb_Hertz1.Name = "lb_Hertz1"
        Me.lb_Hertz1.Size = New System.Drawing.Size(30, 20)
        Me.lb_Hertz1.Text = "Hz"
        '
        'lbl_PW_Geschwindikeit
        '
        Me.lbl_PW_Geschwindikeit.Location = New System.Drawing.Point(696, 706)
        Me.lbl_PW_Geschwindikeit.Name = "lbl_PW_Geschwindikeit"
        Me.lbl_PW_Geschwindikeit.Size = New System.Drawing.Size(150, 20)
        Me.lbl_PW_Geschwindikeit.Text = "PW Geschwindikeit"
        '
        'txt_IW_Geschwindigkeit
        '
        Me.txt_IW_Geschwindigkeit.Location = New System.Drawing.Point(850, 706)
        Me.txt_IW_Geschwindigkeit.Name = "txt_IW_Geschwindigkeit"
        Me.txt_IW_Geschwindigkeit.Size = New System.Drawing.Size(70, 20)
        Me.txt_IW_Geschwindigkeit.Text = "0"
        '
        'cbt_Serial_Disconnect
        '
        Me.cbt_Serial_Disconnect.Location = New System.Drawing.Point(660, 649)
        Me.cbt_Serial_Disconnect.Name = "cbt_Serial_Disconnect"
        Me.cbt_Serial_Disconnect.Size = New System.Drawing.Size(120, 23)
        Me.cbt_Serial_Disconnect.Text = "Serial Disconnect"
        Me.cbt_Serial_Disconnect.Enabled = False
        '
        'cbt_Serial_Connect
        '
        Me.cbt_Serial_Connect.Location = New System.Drawing.Point(534, 649)
        Me.cbt_Serial_Connect.Name = "cbt_Serial_Connect"
        Me.cbt_Serial_Connect.Size = New System.Drawing.Size(120, 23)
        Me.cbt_Serial_Connect.Text = "Serial Connect"
        '
        'btnJogLeft
        '
        Me.btnJogLeft.Location = New System.Drawing.Point(6, 822)
        Me.btnJogLeft.Name = "btnJogLeft"
        Me.btnJogLeft.Size = New System.Drawing.Size(120, 23)
        Me.btnJogLeft.Text = "JogLeft"
        Me.btnJogLeft.Enabled = False
        '
        'btnJogRight
        '
        Me.btnJogRight.Location = New System.Drawing.Point(132, 822)
        Me.btnJogRight.Name = "btnJogRight"
        Me.btnJogRight.Size = New System.Drawing.Size(120, 23)
        Me.btnJogRight.Text = "JogRight"
        Me.btnJogRight.Enabled = False
        '
        'bt_jog
        '
        Me.bt_jog.Location = New System.Drawing.Point(6, 878)
        Me.bt_jog.Name = "bt_jog"
        Me.bt_jog.Size = New System.Drawing.Size(120, 23)
        Me.bt_jog.Text = "jog"
        Me.bt_jog.Enabled = False
        '
        'btnJogLeft_slow
        '
        Me.btnJogLeft_slow.Location = New System.Drawing.Point(6, 850)
        Me.btnJogLeft_slow.Name = "btnJogLeft_slow"
        Me.btnJogLeft_slow.Size = New System.Drawing.Size(120, 23)
        Me.btnJogLeft_slow.Text = "JogLeft slow"
        Me.btnJogLeft_slow.Enabled = False
        '
        'btnJogRight_slow
        '
        Me.btnJogRight_slow.Location = New System.Drawing.Point(132, 850)
        Me.btnJogRight_slow.Name = "btnJogRight_slow"
        Me.btnJogRight_slow.Size = New System.Drawing.Size(120, 23)
        Me.btnJogRight_slow.Text = "JogRight slow"
        Me.btnJogRight_slow.Enabled = False
        '
        'pb_Scaling
        '
        Me.pb_Scaling.Location = New System.Drawing.Point(1030, 30)
        Me.pb_Scaling.Name = "pb_Scaling"
        Me.pb_Scaling.Size = New System.Drawing.Size(24, 325)
        Me.pb_Scaling.BackColor = System.Drawing.Color.LightGray
        '
        'pb_Cylinder
        '
        Me.pb_Cylinder.Location = New System.Drawing.Point(1030, 355)
        Me.pb_Cylinder.Name = "pb_Cylinder"
        Me.pb_Cylinder.Size = New System.Drawing.Size(24, 20)
        Me.pb_Cylinder.BackColor = System.Drawing.Color.Gray
        '
        'pb_CylinderMove
        '
        Me.pb_CylinderMove.Location = New System.Drawing.Point(1060, 355)
        Me.pb_CylinderMove.Name = "pb_CylinderMove"
        Me.pb_CylinderMove.Size = New System.Drawing.Size(20, 0)
        Me.pb_CylinderMove.BackColor = System.Drawing.Color.SteelBlue
        Me.gb_AdditionalFunctions.Size = New System.Drawing.Size(990, 150)
        Me.gb_AdditionalFunctions.Controls.Add(Me.cb_option_Digital_Output_In_Position)
        Me.gb_AdditionalFunctions.Controls.Add(Me.cb_option_Digital_Output_Error)
        Me.gb_AdditionalFunctions.Controls.Add(Me.cb_option_analog_output)
        Me.gb_AdditionalFunctions.Controls.Add(Me.cb_encoder_on_motor_shaft)
        Me.gb_AdditionalFunctions.Controls.Add(Me.cb_option_slow_motion)
        Me.gb_AdditionalFunctions.Controls.Add(Me.cb_option_2_DO)
        Me.gb_AdditionalFunctions.Controls.Add(Me.cb_option_trust)
        Me.gb_AdditionalFunctions.Controls.Add(Me.cb_option_acceleration)
        Me.gb_AdditionalFunctions.Controls.Add(Me.cb_option_speed)
        Me.gb_AdditionalFunctions.Controls.Add(Me.cb_analog_setpoint)
        Me.gb_AdditionalFunctions.Controls.Add(Me.cb_trust_controlled)
        Me.gb_AdditionalFunctions.Controls.Add(Me.cb_8_prog_positions)
        Me.gb_AdditionalFunctions.Controls.Add(Me.cb_2_prog_positions)
        Me.gb_AdditionalFunctions.Controls.Add(Me.cb_Bus_Controlled)
        Me.gb_AdditionalFunctions.Controls.Add(Me.cb_FC_535E)
        Me.gb_AdditionalFunctions.Controls.Add(Me.cb_FC_205E)
        Me.gb_AdditionalFunctions.Controls.Add(Me.cb_option_trust_limiting_switch_off)
        Me.gb_AdditionalFunctions.Controls.Add(Me.lb_Speed_Setpoint_Poti_Analog_Input)
        Me.gb_AdditionalFunctions.Controls.Add(Me.cb_Option_Poti_Analog_Input)
        Me.gb_AdditionalFunctions.Controls.Add(Me.cb_option_Digital_Output_Torque_Limit)
        Me.gb_AdditionalFunctions.Controls.Add(Me.cb_unit_without_actuator)
        '
        'frm_WelletraTool
        '
        Me.ClientSize = New System.Drawing.Size(1330, 960)
        Me.Controls.Add(Me.tab_Main)
        Me.Controls.Add(Me.txt_IW_Digitale_Eingaenge)
        Me.Controls.Add(Me.txt_IW_Digitale_Ausgaenge)
        Me.Controls.Add(Me.lbl_Digital_Outputs)
        Me.Controls.Add(Me.lbl_Digital_Inputs)
        Me.Controls.Add(Me.txt_Type_FC_Online)
        Me.Controls.Add(Me.Label70)
        Me.Controls.Add(Me.CB_Bigger_Range)
        Me.Controls.Add(Me.lbl_ComPort)
        Me.Controls.Add(Me.txt_IW_Digitale_Eingaenge_DIN4)
        Me.Controls.Add(Me.txt_IW_Digitale_Eingaenge_DIN1)
        Me.Controls.Add(Me.txt_IW_Digitale_Eingaenge_DIN2)
        Me.Controls.Add(Me.txt_IW_Digitale_Eingaenge_DIN3)
        Me.Controls.Add(Me.txt_IW_Digitale_Eingaenge_DIN5)
        Me.Controls.Add(Me.txt_IW_Digitale_Eingaenge_DIN6)
        Me.Controls.Add(Me.txt_IW_Digitale_Eingaenge_DIN7)
        Me.Controls.Add(Me.txt_IW_Digitale_Eingaenge_DIN8)
        Me.Controls.Add(Me.txt_IW_Digitale_Ausgaenge_DOUT8)
        Me.Controls.Add(Me.txt_IW_Digitale_Ausgaenge_DOUT7)
        Me.Controls.Add(Me.txt_IW_Digitale_Ausgaenge_DOUT6)
        Me.Controls.Add(Me.txt_IW_Digitale_Ausgaenge_DOUT5)
        Me.Controls.Add(Me.txt_IW_Digitale_Ausgaenge_DOUT4)
        Me.Controls.Add(Me.txt_IW_Digitale_Ausgaenge_DOUT3)
        Me.Controls.Add(Me.txt_IW_Digitale_Ausgaenge_DOUT2)
        Me.Controls.Add(Me.txt_IW_Digitale_Ausgaenge_DOUT1)
        Me.Controls.Add(Me.lbl_DIN1)
        Me.Controls.Add(Me.lbl_DIN2)
        Me.Controls.Add(Me.lbl_DIN3)
        Me.Controls.Add(Me.lbl_DIN4)
        Me.Controls.Add(Me.lbl_DIN5)
        Me.Controls.Add(Me.lbl_DIN6)
        Me.Controls.Add(Me.lbl_DIN7)
        Me.Controls.Add(Me.lbl_DIN8)
        Me.Controls.Add(Me.ComboBox_BaudRate)
        Me.Controls.Add(Me.ComboBox_Com_Port)
        Me.Controls.Add(Me.lbl_ComConnection)
        Me.Controls.Add(Me.lbl_BaudRate)
        Me.Controls.Add(Me.lbl_reason_not_to_start)
        Me.Controls.Add(Me.txt_IW_Reason_not_to_start)
        Me.Controls.Add(Me.txt_IW_Warning)
        Me.Controls.Add(Me.txt_IW_Error)
        Me.Controls.Add(Me.PB_Einschaltsperre)
        Me.Controls.Add(Me.PB_Einschaltbereit)
        Me.Controls.Add(Me.PB_FU_laeuft)
        Me.Controls.Add(Me.txt_IW_Bus_Out_5)
        Me.Controls.Add(Me.tb_Jog_Position)
        Me.Controls.Add(Me.Nud_Jog_Position)
        Me.Controls.Add(Me.lbl_PW_Motorstrom_DM)
        Me.Controls.Add(Me.lbl_PW_Motorstrom)
        Me.Controls.Add(Me.lbl_PW_Drehzahl)
        Me.Controls.Add(Me.lbl_PW_Position)
        Me.Controls.Add(Me.pb_Connected)
        Me.Controls.Add(Me.pb_Disconnected)
        Me.Controls.Add(Me.lbl_ActiveState)
        Me.Controls.Add(Me.pb_Errors)
        Me.Controls.Add(Me.txt_IW_Motorstrom_DM)
        Me.Controls.Add(Me.txt_IW_Motorstrom)
        Me.Controls.Add(Me.txt_IW_Drehzahl)
        Me.Controls.Add(Me.txt_IW_Position)
        Me.Controls.Add(Me.lbl_Data_Transfer_State)
        Me.Controls.Add(Me.pb_Data_Transfer_left_hand)
        Me.Controls.Add(Me.pb_Data_Transfer_right_hand)
        Me.Controls.Add(Me.txt_SP_Position)
        Me.Controls.Add(Me.lbl_SP_PW_Position)
        Me.Controls.Add(Me.sbSpeed)
        Me.Controls.Add(Me.tb_speed_fast)
        Me.Controls.Add(Me.tb_speed_slow)
        Me.Controls.Add(Me.lb_Hz2)
        Me.Controls.Add(Me.lb_Hertz1)
        Me.Controls.Add(Me.lbl_PW_Geschwindikeit)
        Me.Controls.Add(Me.txt_IW_Geschwindigkeit)
        Me.Controls.Add(Me.cbt_Serial_Disconnect)
        Me.Controls.Add(Me.cbt_Serial_Connect)
        Me.Controls.Add(Me.btnJogLeft)
        Me.Controls.Add(Me.btnJogRight)
        Me.Controls.Add(Me.bt_jog)
        Me.Controls.Add(Me.btnJogLeft_slow)
        Me.Controls.Add(Me.btnJogRight_slow)
        Me.Controls.Add(Me.pb_Scaling)
        Me.Controls.Add(Me.pb_Cylinder)
        Me.Controls.Add(Me.pb_CylinderMove)
        Me.Name = "frm_WelletraTool"
        Me.tab_Main.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub
End Class
