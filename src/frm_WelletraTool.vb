Imports System.Threading
Imports System.Threading.Thread
Imports System.IO.Ports

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frm_WelletraTool
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Not declared WithEvents, so no Handles clause can attach to SetPoint1.
    ''' </summary>
    Private SetPoint1 As frm_WelletraTool.SW
    ''' <summary>
    ''' The timer, serial port, tooltip and file dialogs are not child controls, so disposing the
    ''' control tree does not release them. The designer ties such components to this container for
    ''' that.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Nud_Reset_Encoder_Value As Windows.Forms.NumericUpDown
    Friend WithEvents lb_Speed_Setpoint_Poti_Analog_Input As Windows.Forms.Label
    Friend WithEvents cb_Option_Poti_Analog_Input As Windows.Forms.CheckBox
    Friend WithEvents cb_option_Digital_Output_Torque_Limit_CAS As Windows.Forms.CheckBox
    Friend WithEvents cb_option_Digital_Output_Torque_Limit As Windows.Forms.CheckBox
    Friend WithEvents lb_Torque_Limit As Windows.Forms.Label
    Friend WithEvents cb_unit_without_actuator As Windows.Forms.CheckBox
    Friend WithEvents txt_IW_PME_Frequenz_retracted_position As Windows.Forms.TextBox
    Friend WithEvents nud_PME_Frequenz_retracted_position As Windows.Forms.NumericUpDown
    Friend WithEvents lbl_frequecy_retracted_position As Windows.Forms.Label
    Friend WithEvents txt_IW_PME_Frequenz_extended_position As Windows.Forms.TextBox
    Friend WithEvents nud_PME_Frequenz_extended_position As Windows.Forms.NumericUpDown
    Friend WithEvents lbl_frequecy_extended_position As Windows.Forms.Label
    Friend WithEvents lb_2Speed As Windows.Forms.Label
    Friend WithEvents cb_Option_2_different_Speeds As Windows.Forms.CheckBox
    Friend WithEvents NUD_Reset_Encoder_Value_Customer As Windows.Forms.NumericUpDown
    Friend WithEvents cbt_Reset_Encoder_Customer As Windows.Forms.Button
    Friend WithEvents lbl_Encoder_Set As Windows.Forms.Label
    Friend WithEvents lbl_reset_passwort As Windows.Forms.Label
    Friend WithEvents tb_r_p As Windows.Forms.TextBox
    Friend WithEvents lbl_Encoder_Set_2 As Windows.Forms.Label
    Friend WithEvents lbl_new_encoder_value As Windows.Forms.Label
    Friend WithEvents RS_Set_Encoder_Coustomer As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents bt_Parameter_for_teststation As Windows.Forms.Button
    Friend WithEvents tb_613_29 As Windows.Forms.TextBox
    Friend WithEvents tb_613_28 As Windows.Forms.TextBox
    Friend WithEvents tb_613_27 As Windows.Forms.TextBox
    Friend WithEvents tb_613_26 As Windows.Forms.TextBox
    Friend WithEvents tb_613_25 As Windows.Forms.TextBox
    Friend WithEvents tb_613_24 As Windows.Forms.TextBox
    Friend WithEvents tb_613_23 As Windows.Forms.TextBox
    Friend WithEvents tb_613_22 As Windows.Forms.TextBox
    Friend WithEvents tb_613_21 As Windows.Forms.TextBox
    Friend WithEvents tb_613_20 As Windows.Forms.TextBox
    Friend WithEvents Label132 As Windows.Forms.Label
    Friend WithEvents Lb_IP_Adress_Set As Windows.Forms.Label
    Friend WithEvents tb_Sub_Net_4 As Windows.Forms.TextBox
    Friend WithEvents tb_Sub_Net_3 As Windows.Forms.TextBox
    Friend WithEvents tb_Sub_Net_2 As Windows.Forms.TextBox
    Friend WithEvents tb_Sub_Net_1 As Windows.Forms.TextBox
    Friend WithEvents Lb_IP_Adress_ACT As Windows.Forms.Label
    Friend WithEvents tb_IP_4 As Windows.Forms.TextBox
    Friend WithEvents tb_IP_3 As Windows.Forms.TextBox
    Friend WithEvents tb_IP_2 As Windows.Forms.TextBox
    Friend WithEvents tb_IP_1 As Windows.Forms.TextBox
    Friend WithEvents tb_Sub_Net_Set_4 As Windows.Forms.TextBox
    Friend WithEvents tb_Sub_Net_Set_3 As Windows.Forms.TextBox
    Friend WithEvents tb_Sub_Net_Set_2 As Windows.Forms.TextBox
    Friend WithEvents tb_Sub_Net_Set_1 As Windows.Forms.TextBox
    Friend WithEvents tb_ip_set_4 As Windows.Forms.TextBox
    Friend WithEvents tb_ip_set_3 As Windows.Forms.TextBox
    Friend WithEvents tb_ip_set_2 As Windows.Forms.TextBox
    Friend WithEvents tb_ip_set_1 As Windows.Forms.TextBox
    Friend WithEvents cbt_IP_Set As Windows.Forms.Button
    Friend WithEvents Lbl_IW_PME_Real_Frequency_Less_than_Programmed As Windows.Forms.Label
    Friend WithEvents cb_PROFINET As Windows.Forms.CheckBox
    Friend WithEvents cb_PROFIBUS As Windows.Forms.CheckBox

    ''' <summary>
    ''' A Const with no access modifier in a class is Private, and its text is fixed when the
    ''' program is built.
    ''' </summary>
    Const strConstVersion As String = "TordaRio - Tool   ---   Version: 2.49"
    ''' <summary>
    ''' Win32 message number that Windows broadcasts to top-level windows when the device
    ''' configuration changes. It must keep exactly this value to match incoming messages.
    ''' </summary>
    Private Const WM_DEVICECHANGE As Integer = &H219 'integer = 537
    ''' <summary>
    ''' wParam value of WM_DEVICECHANGE when a device has been inserted and is ready for use.
    ''' </summary>
    Private Const DBT_DEVICEARRIVAL As Integer = &H8000 'Integer = 32768   
    ''' <summary>
    ''' wParam value of WM_DEVICECHANGE once a device has been removed. By then the hardware is
    ''' gone, and further operations on a port that was open on it fail.
    ''' </summary>
    Private Const DBT_DEVICEREMOVECOMPLETE As Integer = &H8004  ' Integer = 32772 
    ''' <summary>
    ''' Device type code for a logical volume, found in the header that comes with a device-change
    ''' broadcast. A COM port arrival carries a different type code.
    ''' </summary>
    Private Const DBT_DEVTYP_VOLUME As Integer = &H2

    ''' <summary>
    ''' Declared as the base Array type, so elements come back as Object and need a cast or late
    ''' binding before String members can be used.
    ''' </summary>
    Dim myPort As Array

    ''' <summary>
    ''' No type is given, so this field is Object. A number stored here is boxed, and arithmetic or
    ''' comparison on it is late-bound.
    ''' </summary>
    Dim Serial_Time_Out_Time = 3

    ''' <summary>
    ''' In a VB.NET declaration list the As clause applies to every name, so all four are Integer
    ''' and start at 0.
    ''' </summary>
    Dim option_value, option_value_1, option_value_vfc, option_value_vfc_1 As Integer
    ''' <summary>
    ''' Both are Integer; password_level starts at 0, as does password_reset_counter below, and
    ''' Load sets password_reset_value to ten minutes of refresh ticks.
    ''' </summary>
    Dim password_level, password_reset_value As Integer
    Dim password_reset_counter As Integer
    ''' <summary>
    ''' Both start False, so jog mode is off and not locked until code sets them.
    ''' </summary>
    Dim jog_mode_active As Boolean
    Dim jog_mode_looked As Boolean
    ''' <summary>
    ''' Starts False, so transfer is not disabled at startup. The name is used as it stands in all
    ''' references.
    ''' </summary>
    Dim data_transfer_disabeled As Boolean

    ''' <summary>
    ''' Both start at 0.0 until assigned. A division by either before assignment gives Infinity or
    ''' NaN for Double, with no exception raised.
    ''' </summary>
    Dim WELLETRA_MAX_Frequency As Double
    Dim WELLETRA_MAX_Torque As Double
    Dim Reset_encoder_enable As Boolean
    Dim read_param_160_161 As Boolean

    ''' <summary>
    ''' These four Integer fields start at 0, which is also a valid position value, so 0 alone does
    ''' not show whether a value was ever stored.
    ''' </summary>
    Dim Save_txt_IW_Para_min_pos As Integer
    Dim Out_Of_Pos_Low As Integer
    Dim Save_txt_IW_Para_max_pos As Integer
    Dim Out_Of_Pos_High As Integer


    ''' <summary>
    ''' The String fields start as Nothing, not as an empty string. The VB = operator treats Nothing
    ''' as equal to "", but calling .Length or another member on Nothing throws.
    ''' </summary>
    Dim temp_min_pos As Integer
    Dim temp_min_pos_string As String
    Dim temp_max_pos As Integer
    Dim temp_max_pos_string As String

    ''' <summary>
    ''' All four are TabPage. Keeping a reference here keeps a page and its child controls alive
    ''' even while it is not in tab_Main's TabPages, so it can be added back with its state.
    ''' </summary>
    Dim Bus_Settings_Tab, Error_Tab, Help_Tab, WELLETRA_Actuator_Settings_Tab As TabPage
    ''' <summary>
    ''' Integer starting at 0 when the form is created.
    ''' </summary>
    Dim Load_File_Twice As Integer

    ''' <summary>
    ''' Starts at 0 until a value is assigned.
    ''' </summary>
    Dim Type_of_FC As Integer


    ''' <summary>
    ''' Nothing until a thread is created. Code running on that thread must not touch form controls
    ''' directly, because Windows Forms controls belong to the thread that created them.
    ''' </summary>
    Dim Thread_Reset_Encoder As System.Threading.Thread

    ''' <summary>
    ''' Public, so any code holding a reference to this form can read and change it, not only the
    ''' form itself.
    ''' </summary>
    Public LeseFehler As Integer

End Class
