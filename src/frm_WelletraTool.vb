' Declares the controls, constants and form-level state of a Windows Forms window, which is
' written as a partial class. The DesignerGenerated attribute marks the class so the Visual Studio
' designer maintains the control declarations. Controls are declared Friend WithEvents, so event
' handlers in the class can bind to them through Handles clauses. The plain fields hold option
' values, password counters, position values, tab pages and a thread reference, and each starts at
' its type's default until it is assigned.
Imports System.Threading
Imports System.Threading.Thread
Imports System.IO.Ports

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frm_WelletraTool
    Inherits System.Windows.Forms.Form

    Private SetPoint1 As frm_WelletraTool.SW
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets handlers attach with Handles clauses, and Friend makes the control reachable
    ''' from anywhere in the assembly.
    ''' </summary>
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
    ''' <summary>
    ''' This shape comes from the Visual Basic PowerPacks library, so the project needs that
    ''' reference to build.
    ''' </summary>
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
    ''' <summary>
    ''' Each address is spread over four text boxes numbered 1 to 4, with separate sets for actual
    ''' and set values.
    ''' </summary>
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
    ''' This is a compile-time constant, so changing the displayed version means editing this string
    ''' and rebuilding.
    ''' </summary>
    Const strConstVersion As String = "TordaRio - Tool   ---   Version: 2.49"
    ''' <summary>
    ''' Win32 message number that Windows broadcasts to top-level windows when the device
    ''' configuration changes.
    ''' </summary>
    Private Const WM_DEVICECHANGE As Integer = &H219 'integer = 537
    ''' <summary>
    ''' As a 32-bit Integer literal, &amp;H8000 is the positive value 32768, as the trailing note
    ''' says, and not a negative 16-bit value.
    ''' </summary>
    Private Const DBT_DEVICEARRIVAL As Integer = &H8000 'Integer = 32768   
    Private Const DBT_DEVICEREMOVECOMPLETE As Integer = &H8004  ' Integer = 32772 
    ''' <summary>
    ''' This Win32 value marks a device-change broadcast whose header describes a logical volume, as
    ''' opposed to a port or another device type.
    ''' </summary>
    Private Const DBT_DEVTYP_VOLUME As Integer = &H2

    ''' <summary>
    ''' Because this is declared as System.Array, element access is not strongly typed and needs a
    ''' cast.
    ''' </summary>
    Dim myPort As Array

    ''' <summary>
    ''' There is no As clause here, so the type is Integer only under Option Infer On. Otherwise it
    ''' is Object holding the boxed value 3.
    ''' </summary>
    Dim Serial_Time_Out_Time = 3

    ''' <summary>
    ''' In VB.NET a single As clause applies to every name in the list, so all four fields are
    ''' Integer and start at 0.
    ''' </summary>
    Dim option_value, option_value_1, option_value_vfc, option_value_vfc_1 As Integer
    Dim password_level, password_reset_value As Integer
    Dim password_reset_counter As Integer
    Dim jog_mode_active As Boolean
    Dim jog_mode_locked As Boolean
    Dim data_transfer_disabeled As Boolean

    ''' <summary>
    ''' Both limits start at 0.0 until a value is assigned.
    ''' </summary>
    Dim WELLETRA_MAX_Frequency As Double
    Dim WELLETRA_MAX_Torque As Double
    Dim Reset_encoder_enable As Boolean
    Dim read_param_160_161 As Boolean

    ''' <summary>
    ''' A saved value and an out-of-range value are kept in pairs, one pair for the low end and one
    ''' for the high end. All four fields start at 0.
    ''' </summary>
    Dim Save_txt_IW_Para_min_pos As Integer
    Dim Out_Of_Pos_Low As Integer
    Dim Save_txt_IW_Para_max_pos As Integer
    Dim Out_Of_Pos_High As Integer


    Dim temp_min_pos As Integer
    ''' <summary>
    ''' String fields start as Nothing until assigned.
    ''' </summary>
    Dim temp_min_pos_string As String
    Dim temp_max_pos As Integer
    Dim temp_max_pos_string As String

    ''' <summary>
    ''' Keeping a reference here keeps a page and its child controls alive even while it is not in
    ''' tab_Main's TabPages, so it can be added back with its state.
    ''' </summary>
    Dim Bus_Settings_Tab, Error_Tab, Help_Tab, WELLETRA_Actuator_Settings_Tab As TabPage
    Dim Load_File_Twice As Integer

    Dim Type_of_FC As Integer


    ''' <summary>
    ''' A Thread object can be started only once, so each new run needs a fresh instance assigned
    ''' here.
    ''' </summary>
    Dim Thread_Reset_Encoder As System.Threading.Thread

    ''' <summary>
    ''' This is the only Public field in the file, so code outside the assembly can also read or
    ''' change it.
    ''' </summary>
    Public LeseFehler As Integer

End Class
