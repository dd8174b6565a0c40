' Pushes drive-configuration parameters over the serial connection when option checkboxes or setup
' buttons on the form change, and rearranges the related controls. Each handler branches on
' Type_of_FC: value 2 addresses sub-settings as indices inside one parameter, and value 5 uses
' separate parameter numbers for the same settings. The option handlers share one pattern:
' calculate_option_to_Value refreshes option_value and option_value_1, and Convert_Input_DW splits
' each into four strings that WriteParameterDW sends to parameter 613. The nested STW class and SW
' structure pack sixteen flags or a Short into two bytes, and DEV_BROADCAST_VOLUME mirrors the
' Win32 volume-arrival header.
Imports System.IO.Ports
Imports System.Buffer
Imports System.Runtime.InteropServices

Partial Public Class frm_WelletraTool
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Reacts to the two-speeds checkbox by writing a type-specific parameter set, moving the
    ''' frequency controls into or out of view, and then writing both option words; the event also
    ''' fires when Checked is set from code.
    ''' </summary>
    Private Sub cb_Option_2_different_Speeds_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb_Option_2_different_Speeds.CheckedChanged
        ' Everything, layout changes included, depends on an open port, so toggling the box while
        ' disconnected leaves the frequency controls where they were.
        If sp_ComConnection.IsOpen = True Then
            ' The same four strings carry the converted option_value and then the converted
            ' option_value_1 into the two WriteParameterDW calls at the end.
            Dim value2, value3, value4, value1 As String
            value1 = ""
            value2 = ""
            value3 = ""
            value4 = ""

            ' For type 2 the deceleration settings are indices 8 and 9 of parameter 480, and 481
            ' indices 6 and 7 are written with 30 and 31 in both checkbox states.
            If Type_of_FC = 2 Then

                If cb_Option_2_different_Speeds.Checked = True Then

                    'Close syncronisation for better running
                    WriteParameterW(560, 0, 1)
                    ' These writes come after 560/0 is set to 1 and before the controls are
                    ' touched; in this handler 560/0 is not written back to 0.
                    WriteParameterW(481, 6, 30)
                    WriteParameterW(481, 7, 31)
                    WriteParameterW(480, 8, 5)      'manual retract und expand deceleration. 
                    WriteParameterW(480, 9, 4)
                    WriteParameterW(464, 0, 1)      'PME output on 1==0
                    WriteParameterW(400, 0, 17)
                    WriteParameterW(600, 0, 2)      'SW3

                    ' Checked layout: label at x 411, text box at x 524, numeric box at x 597,
                    ' with the extended row 28 pixels below the retracted row (y 65 and 93).
                    lbl_frequecy_retracted_position.Location = New Point(411, 65)
                    lbl_frequecy_retracted_position.Visible = True
                    txt_IW_PME_Frequenz_retracted_position.Location = New Point(524, 62)
                    txt_IW_PME_Frequenz_retracted_position.Visible = True
                    nud_PME_Frequenz_retracted_position.Location = New Point(597, 63)
                    nud_PME_Frequenz_retracted_position.Visible = True

                    lbl_frequecy_extended_position.Location = New Point(411, 93)
                    lbl_frequecy_extended_position.Visible = True
                    txt_IW_PME_Frequenz_extended_position.Location = New Point(524, 90)
                    txt_IW_PME_Frequenz_extended_position.Visible = True
                    nud_PME_Frequenz_extended_position.Location = New Point(597, 91)
                    nud_PME_Frequenz_extended_position.Visible = True

                    lbl_PME_Poti_Einstellung.Visible = True
                    txt_IW_PME_Poti_Einstellung.Visible = True
                    lbl_PME_max_Geschwindigkeit.Visible = True
                    txt_IW_PME_max_Speed.Visible = True

                    ' Recalculating after the checkbox state has changed lets option_value reflect
                    ' the new state before the writes at the end of the handler.
                    calculate_option_to_Value()

                Else

                    'Close syncronisation for better running
                    WriteParameterW(560, 0, 1)
                    WriteParameterW(600, 0, 2)      'SW3

                    ' Unchecked layout moves the same six controls to lower coordinates (y 477 and
                    ' 505) and hides them, so they don't overlap what occupies the upper area.
                    lbl_frequecy_retracted_position.Location = New Point(401, 477)
                    lbl_frequecy_retracted_position.Visible = False
                    txt_IW_PME_Frequenz_retracted_position.Location = New Point(514, 474)
                    txt_IW_PME_Frequenz_retracted_position.Visible = False
                    nud_PME_Frequenz_retracted_position.Location = New Point(587, 475)
                    nud_PME_Frequenz_retracted_position.Visible = False

                    lbl_frequecy_extended_position.Location = New Point(401, 505)
                    lbl_frequecy_extended_position.Visible = False
                    txt_IW_PME_Frequenz_extended_position.Location = New Point(515, 502)
                    txt_IW_PME_Frequenz_extended_position.Visible = False
                    nud_PME_Frequenz_extended_position.Location = New Point(587, 503)
                    nud_PME_Frequenz_extended_position.Visible = False

                    ' The potentiometer and maximum-speed displays are made visible in both
                    ' states.
                    lbl_PME_Poti_Einstellung.Visible = True
                    txt_IW_PME_Poti_Einstellung.Visible = True
                    lbl_PME_max_Geschwindigkeit.Visible = True
                    txt_IW_PME_max_Speed.Visible = True

                    ' In this branch the recalculation comes before the remaining writes, which
                    ' zero the decelerations (480/8 and 480/9), return 400/0 to 1 and set 464/0 to
                    ' 0.
                    calculate_option_to_Value()

                    WriteParameterW(481, 6, 30)                                       'Write AE07*
                    WriteParameterW(481, 7, 31)                                       'Write AE08*
                    WriteParameterW(480, 8, 0)
                    WriteParameterW(480, 9, 0)        'manual retract und expand deceleration. 
                    WriteParameterW(400, 0, 1)
                    WriteParameterW(464, 0, 0)      'Clear Prewarning
                End If

            End If

            ' Type 5 shows the same layout but uses parameters 422 and 423 directly for the
            ' decelerations and writes 13 rather than 17 to 400/0; no 481 writes occur for this
            ' type.
            If Type_of_FC = 5 Then

                If cb_Option_2_different_Speeds.Checked = True Then

                    'Close syncronisation for better running
                    WriteParameterW(560, 0, 1)
                    WriteParameterW(422, 0, 5)      'manual retract und expand deceleration. 
                    WriteParameterW(423, 0, 4)
                    WriteParameterW(464, 0, 1)      'PME output on 1==0
                    WriteParameterW(400, 0, 13)
                    WriteParameterW(600, 0, 2)      'SW3

                    lbl_frequecy_retracted_position.Location = New Point(411, 65)
                    lbl_frequecy_retracted_position.Visible = True
                    txt_IW_PME_Frequenz_retracted_position.Location = New Point(524, 62)
                    txt_IW_PME_Frequenz_retracted_position.Visible = True
                    nud_PME_Frequenz_retracted_position.Location = New Point(597, 63)
                    nud_PME_Frequenz_retracted_position.Visible = True

                    lbl_frequecy_extended_position.Location = New Point(411, 93)
                    lbl_frequecy_extended_position.Visible = True
                    txt_IW_PME_Frequenz_extended_position.Location = New Point(524, 90)
                    txt_IW_PME_Frequenz_extended_position.Visible = True
                    nud_PME_Frequenz_extended_position.Location = New Point(597, 91)
                    nud_PME_Frequenz_extended_position.Visible = True

                    lbl_PME_Poti_Einstellung.Visible = True
                    txt_IW_PME_Poti_Einstellung.Visible = True
                    lbl_PME_max_Geschwindigkeit.Visible = True
                    txt_IW_PME_max_Speed.Visible = True
                    calculate_option_to_Value()
                Else
                    'Close syncronisation for better running
                    WriteParameterW(560, 0, 1)
                    ' Unchecked, type 5 writes 2 and 1 to 422 and 423 instead of the zeros type 2
                    ' uses.
                    WriteParameterW(422, 0, 2)
                    WriteParameterW(423, 0, 1)

                    WriteParameterW(400, 0, 1)
                    WriteParameterW(600, 0, 2)      'SW3

                    lbl_frequecy_retracted_position.Location = New Point(401, 477)
                    lbl_frequecy_retracted_position.Visible = False
                    txt_IW_PME_Frequenz_retracted_position.Location = New Point(514, 474)
                    txt_IW_PME_Frequenz_retracted_position.Visible = False
                    nud_PME_Frequenz_retracted_position.Location = New Point(587, 475)
                    nud_PME_Frequenz_retracted_position.Visible = False

                    lbl_frequecy_extended_position.Location = New Point(401, 505)
                    lbl_frequecy_extended_position.Visible = False
                    txt_IW_PME_Frequenz_extended_position.Location = New Point(515, 502)
                    txt_IW_PME_Frequenz_extended_position.Visible = False
                    nud_PME_Frequenz_extended_position.Location = New Point(587, 503)
                    nud_PME_Frequenz_extended_position.Visible = False

                    lbl_PME_Poti_Einstellung.Visible = True
                    txt_IW_PME_Poti_Einstellung.Visible = True
                    lbl_PME_max_Geschwindigkeit.Visible = True
                    txt_IW_PME_max_Speed.Visible = True

                    calculate_option_to_Value()

                    ' 464/0 is cleared last, after recalculation, mirroring the 464/0 = 1 write in
                    ' the checked branch.
                    WriteParameterW(464, 0, 0)                                        'PME output on 1==0
                End If
            End If

            'Write AE01 PME Multiplikator Aus
            Convert_Input_DW(option_value, 1000, value1, value2, value3, value4)          'Wert für AE08* umrechnen in Misch Format
            ' Runs after either branch; if Type_of_FC is neither 2 nor 5, no branch called
            ' calculate_option_to_Value, so the values from its last call are written.
            ' option_value goes to 613 index 54 and option_value_1 to index 21, each converted
            ' with factor 1000.
            WriteParameterDW(613, 54, value1, value2, value3, value4)                      'Write AE08
            'Write AE01 PME Multiplikator aus
            Convert_Input_DW(option_value_1, 1000, value1, value2, value3, value4)          'Wert für AE08* umrechnen in Misch Format
            WriteParameterDW(613, 21, value1, value2, value3, value4)                      'Write AE08
        End If
    End Sub

    ''' <summary>
    ''' Writes a fixed I/O and interface-address assignment; 560/0 is set to 1 first and back to 0
    ''' last, bracketing the writes. Types other than 2 and 5 write nothing.
    ''' </summary>
    Private Sub Button_Parameter_for_Teststation(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt_Parameter_for_teststation.Click

        If Type_of_FC = 2 Then
            WriteParameterW(560, 0, CStr(0), CStr(1))      ' Write AE04 Gleichlauf abschalten um Fehlfunktionen wärend Einstellung auszuschliessen!

            ' Type 2 addresses the three digital and three analog slots as indices 0, 4 and 8 of
            ' parameters 543 and 546.
            WriteParameterW(543, 0, CStr(0), CStr(4))      '  DIQ1 Input/output
            WriteParameterW(543, 4, CStr(0), CStr(6))      '            2
            WriteParameterW(543, 8, CStr(0), "D")          '            3
            WriteParameterW(546, 0, CStr(0), CStr(1))      '  AIQ1 Input/output    Sollwert 1 (Haupt Sollwert)
            WriteParameterW(546, 4, CStr(0), "15")         '       2         Sonderfunktion 1 *
            WriteParameterW(546, 8, CStr(0), "16")         '       3         Sonderfunktion 2
            ' The 613 index 26–28 writes are identical for both drive types.
            WriteParameterW(613, 26, CStr(0), CStr(1))      'AE09 Schnittstellen Adresse Ø, Sollwerte Geschwindigkeit, Master
            WriteParameterW(613, 27, CStr(0), "15") 'AE10 Schnittstellen Adresse Ø, Analog Ausgang Geschwindigkeit 1
            WriteParameterW(613, 28, CStr(0), "16") 'AE11 Schnittstellen Adresse Ø, Analog Ausgang Geschwindigkeit 2

            WriteParameterW(560, 0, CStr(0), CStr(0))      'Write AE07 Gleichlauf wieder anschalten

        End If

        If Type_of_FC = 5 Then
            WriteParameterW(560, 0, CStr(0), CStr(1))      ' Write AE04 Gleichlauf abschalten um Fehlfunktionen wärend Einstellung auszuschliessen!

            ' Type 5 uses consecutive parameters 543–545 and 546–548, each at index 0, for the
            ' same six slots.
            WriteParameterW(543, 0, CStr(0), CStr(4))      '  DIQ1 Input/output                      
            WriteParameterW(544, 0, CStr(0), CStr(6))      '            2
            WriteParameterW(545, 0, CStr(0), "D")          '            3
            WriteParameterW(546, 0, CStr(0), CStr(1))      '  AIQ1 Input/output    Sollwert 1 (Haupt Sollwert)
            WriteParameterW(547, 0, CStr(0), "15")         '       2         Sonderfunktion 1 *
            WriteParameterW(548, 0, CStr(0), "16")         '       3         Sonderfunktion 2
            WriteParameterW(613, 26, CStr(0), CStr(1))      'AE09 Schnittstellen Adresse Ø, Sollwerte Geschwindigkeit, Master
            WriteParameterW(613, 27, CStr(0), "15") 'AE10 Schnittstellen Adresse Ø, Analog Ausgang Geschwindigkeit 1
            WriteParameterW(613, 28, CStr(0), "16") 'AE11 Schnittstellen Adresse Ø, Analog Ausgang Geschwindigkeit 2

            WriteParameterW(560, 0, CStr(0), CStr(0))      'Write AE07 Gleichlauf wieder anschalten
        End If

    End Sub
    ''' <summary>
    ''' Sends the four IP-address and four subnet-mask octets; only type 5 is handled, and any other
    ''' type makes the click do nothing.
    ''' </summary>
    Private Sub cbt_IP_Set_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbt_IP_Set.Click

        If Type_of_FC = 5 Then
            WriteParameterW(560, 0, CStr(0), CStr(1))      ' Write AE04 Gleichlauf abschalten um Fehlfunktionen wärend Einstellung auszuschliessen!

            ' Val reads the leading number of the text (0 for empty or non-numeric text), and Hex
            ' turns it into uppercase hex, e.g. "192" gives 192 and then "C0"; no range check is
            ' applied.
            WriteParameterW(160, 0, CStr(0), Hex(Val(tb_ip_set_1.Text)))
            WriteParameterW(160, 1, CStr(0), Hex(Val(tb_ip_set_2.Text)))
            WriteParameterW(160, 2, CStr(0), Hex(Val(tb_ip_set_3.Text)))
            WriteParameterW(160, 3, CStr(0), Hex(Val(tb_ip_set_4.Text)))
            WriteParameterW(161, 0, CStr(0), Hex(Val(tb_Sub_Net_Set_1.Text)))
            WriteParameterW(161, 1, CStr(0), Hex(Val(tb_Sub_Net_Set_2.Text)))
            WriteParameterW(161, 2, CStr(0), Hex(Val(tb_Sub_Net_Set_3.Text)))
            WriteParameterW(161, 3, CStr(0), Hex(Val(tb_Sub_Net_Set_4.Text)))

            WriteParameterW(560, 0, CStr(0), CStr(0))      'Write AE07 Gleichlauf wieder anschalten
        End If

    End Sub

    ''' <summary>
    ''' Sixteen flags Bit0–Bit15 packed into two bytes by HighByte and LowByte, each overload pair
    ''' either reading or setting one group of eight.
    ''' </summary>
    Private Class STW
        Public Event Ready(ByVal value As Boolean)
        Private _Bit0 As Boolean
        Private _Bit1 As Boolean
        Private _Bit2 As Boolean
        Private _Bit3 As Boolean
        Private _Bit4 As Boolean
        Private _Bit5 As Boolean
        Private _Bit6 As Boolean
        Private _Bit7 As Boolean
        Private _Bit8 As Boolean
        Private _Bit9 As Boolean
        Private _Bit10 As Boolean
        Private _Bit11 As Boolean
        Private _Bit12 As Boolean
        Private _Bit13 As Boolean
        Private _Bit14 As Boolean
        Private _Bit15 As Boolean
        ''' <summary>
        ''' Bit0 is the only property whose setter raises Ready, passing the new value; the other
        ''' fifteen setters just store.
        ''' </summary>
        Public Property Bit0 As Boolean
            Get
                Return Me._Bit0
            End Get
            Set(ByVal Setto As Boolean)
                Me._Bit0 = Setto
                RaiseEvent Ready(Me._Bit0)
            End Set
        End Property
        Public Property Bit1 As Boolean
            Get
                Return Me._Bit1
            End Get
            Set(ByVal Setto As Boolean)
                Me._Bit1 = Setto
            End Set
        End Property
        Public Property Bit2 As Boolean
            Get
                Return Me._Bit2
            End Get
            Set(ByVal Setto As Boolean)
                Me._Bit2 = Setto
            End Set
        End Property
        Public Property Bit3 As Boolean
            Get
                Return Me._Bit3
            End Get
            Set(ByVal Setto As Boolean)
                Me._Bit3 = Setto
            End Set
        End Property
        Public Property Bit4 As Boolean
            Get
                Return Me._Bit4
            End Get
            Set(ByVal Setto As Boolean)
                Me._Bit4 = Setto
            End Set
        End Property
        Public Property Bit5 As Boolean
            Get
                Return Me._Bit5
            End Get
            Set(ByVal Setto As Boolean)
                Me._Bit5 = Setto
            End Set
        End Property
        Public Property Bit6 As Boolean
            Get
                Return Me._Bit6
            End Get
            Set(ByVal Setto As Boolean)
                Me._Bit6 = Setto
            End Set
        End Property
        Public Property Bit7 As Boolean
            Get
                Return Me._Bit7
            End Get
            Set(ByVal Setto As Boolean)
                Me._Bit7 = Setto
            End Set
        End Property
        Public Property Bit8 As Boolean
            Get
                Return Me._Bit8
            End Get
            Set(ByVal Setto As Boolean)
                Me._Bit8 = Setto
            End Set
        End Property
        Public Property Bit9 As Boolean
            Get
                Return Me._Bit9
            End Get
            Set(ByVal Setto As Boolean)
                Me._Bit9 = Setto
            End Set
        End Property
        Public Property Bit10 As Boolean
            Get
                Return Me._Bit10
            End Get
            Set(ByVal Setto As Boolean)
                Me._Bit10 = Setto
            End Set
        End Property
        Public Property Bit11 As Boolean
            Get
                Return Me._Bit11
            End Get
            Set(ByVal Setto As Boolean)
                Me._Bit11 = Setto
            End Set
        End Property
        Public Property Bit12 As Boolean
            Get
                Return Me._Bit12
            End Get
            Set(ByVal Setto As Boolean)
                Me._Bit12 = Setto
            End Set
        End Property
        Public Property Bit13 As Boolean
            Get
                Return Me._Bit13
            End Get
            Set(ByVal Setto As Boolean)
                Me._Bit13 = Setto
            End Set
        End Property
        Public Property Bit14 As Boolean
            Get
                Return Me._Bit14
            End Get
            Set(ByVal Setto As Boolean)
                Me._Bit14 = Setto
            End Set
        End Property
        Public Property Bit15 As Boolean
            Get
                Return Me._Bit15
            End Get
            Set(ByVal Setto As Boolean)
                Me._Bit15 = Setto
            End Set
        End Property
        ''' <summary>
        ''' With True, sets Bit1–Bit6 and Bit10; with False, all flags keep their default False. The
        ''' Bit0 assignment raises Ready during construction, before any handler can be attached.
        ''' </summary>
        Public Sub New(ByVal value1 As Boolean)
            If value1 = True Then
                With Me
                    .Bit0 = False
                    .Bit1 = True         'mm
                    .Bit2 = True         'mm
                    .Bit3 = True         'mm
                    .Bit4 = True         'mm
                    .Bit5 = True         'mm
                    .Bit6 = True         'mm
                    .Bit7 = False        'PE OFF
                    .Bit8 = False
                    .Bit9 = False
                    .Bit10 = True        'PE ON
                    .Bit11 = False
                    .Bit12 = False
                    .Bit13 = False
                    .Bit14 = False
                    .Bit15 = False
                End With
            End If
        End Sub
        ''' <summary>
        ''' Sets all eight of Bit0–Bit7 alike: any nonzero byte gives True for each, 0 gives False
        ''' for each; e.g. 5 sets all eight and HighByte() then returns 255. Assigning Bit0 raises
        ''' Ready, and Me is returned for chaining.
        ''' </summary>
        Public Function HighByte(ByVal value1 As Byte) As STW
            Me.Bit0 = If(value1 = 0, 0, 1)
            Me.Bit1 = If(value1 = 0, 0, 1)
            Me.Bit2 = If(value1 = 0, 0, 1)
            Me.Bit3 = If(value1 = 0, 0, 1)
            Me.Bit4 = If(value1 = 0, 0, 1)
            Me.Bit5 = If(value1 = 0, 0, 1)
            Me.Bit6 = If(value1 = 0, 0, 1)
            Me.Bit7 = If(value1 = 0, 0, 1)
            Return Me
        End Function
        ''' <summary>
        ''' BitArray.CopyTo puts element 0 in the least significant bit, so Bit0 is bit 0 of the
        ''' result; after New(True) only Bit1–Bit6 are set, giving binary 01111110 = 126. Only the
        ''' first array byte is used because eight flags fit in it.
        ''' </summary>
        Public Function HighByte() As Byte
            Dim bits As BitArray
            Dim input_array(7) As Boolean
            input_array(0) = Me.Bit0
            input_array(1) = Me.Bit1
            input_array(2) = Me.Bit2
            input_array(3) = Me.Bit3
            input_array(4) = Me.Bit4
            input_array(5) = Me.Bit5
            input_array(6) = Me.Bit6
            input_array(7) = Me.Bit7
            bits = New BitArray(input_array)
            Dim byte_array(1) As Byte
            bits.CopyTo(byte_array, 0)
            Return byte_array(0)
        End Function
        ''' <summary>
        ''' Same as the other setter, but for Bit8–Bit15: nonzero sets all eight, 0 clears all
        ''' eight.
        ''' </summary>
        Public Function LowByte(ByVal value1 As Byte) As STW
            Me.Bit8 = If(value1 = 0, 0, 1)
            Me.Bit9 = If(value1 = 0, 0, 1)
            Me.Bit10 = If(value1 = 0, 0, 1)
            Me.Bit11 = If(value1 = 0, 0, 1)
            Me.Bit12 = If(value1 = 0, 0, 1)
            Me.Bit13 = If(value1 = 0, 0, 1)
            Me.Bit14 = If(value1 = 0, 0, 1)
            Me.Bit15 = If(value1 = 0, 0, 1)
            Return Me
        End Function
        ''' <summary>
        ''' Bit8 lands in the least significant bit; after New(True) only Bit10 is set, so the
        ''' result is binary 00000100 = 4.
        ''' </summary>
        Public Function LowByte() As Byte
            Dim bits As BitArray
            Dim input_array(7) As Boolean
            input_array(0) = Me.Bit8
            input_array(1) = Me.Bit9
            input_array(2) = Me.Bit10
            input_array(3) = Me.Bit11
            input_array(4) = Me.Bit12
            input_array(5) = Me.Bit13
            input_array(6) = Me.Bit14
            input_array(7) = Me.Bit15
            bits = New BitArray(input_array)
            Dim byte_array(1) As Byte
            bits.CopyTo(byte_array, 0)
            Return byte_array(0)
        End Function
    End Class
    ''' <summary>
    ''' Splits a Short into its two bytes using BitConverter, whose byte order follows the machine's
    ''' endianness.
    ''' </summary>
    Private Structure SW
        Public Property value1 As Short
        Public Function HighByte() As Byte
            ' On a little-endian machine element 0 is the less significant byte, so value1 =
            ' &H1234 gives HighByte &H34 and LowByte &H12.
            Return BitConverter.GetBytes(value1)(0)
        End Function
        Public Function LowByte() As Byte
            Return BitConverter.GetBytes(value1)(1)
        End Function
    End Structure
    ''' <summary>
    ''' Field order and widths match the Win32 DEV_BROADCAST_VOLUME header (four DWORDs and a WORD),
    ''' so the layout must not be reordered if it is marshalled from a WM_DEVICECHANGE message; in
    ''' the unit mask, bit n stands for drive letter A plus n.
    ''' </summary>
    Private Structure DEV_BROADCAST_VOLUME
        Dim Dbcv_Size As Integer                 ' DWORD
        Dim Dbcv_Devicetype As Integer           ' DWORD
        Dim Dbcv_Reserved As Integer             ' DWORD
        Dim Dbcv_Unitmask As Integer             ' DWORD
        Dim Dbcv_Flags As Short                  ' WORD 
    End Structure

    Delegate Sub GetTextCallBack(ByVal [text] As String)

    ''' <summary>
    ''' Empty handler: clicking the page does nothing.
    ''' </summary>
    Private Sub pg_CustomerAdvancedSettings_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pg_CustomerAdvancedSettings.Click

    End Sub

    ''' <summary>
    ''' Checking PROFIBUS unchecks PROFINET and shows the bus address and baud-rate controls;
    ''' unchecking it directly leaves those controls' visibility and the other box unchanged.
    ''' </summary>
    Private Sub cb_PROFIBUS_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb_PROFIBUS.CheckedChanged
        If cb_PROFIBUS.Checked = True Then
            ' Unchecking PROFINET raises its CheckedChanged handler immediately, which
            ' recalculates and writes once with PROFIBUS already checked; control then returns
            ' here and the same recalculation and writes run a second time.
            cb_PROFINET.Checked = False
            Label77.Visible = True
            Label78.Visible = True
            cb_IW_Bus_Adress.Visible = True
            cb_IW_Bus_BaudRate.Visible = True
        End If

        ' Runs for both check and uncheck, whether or not the port is open; only the parameter
        ' writes below need the connection.
        calculate_option_to_Value()

        If sp_ComConnection.IsOpen = True Then
            Dim value2, value3, value4, value1 As String
            value1 = ""
            value2 = ""
            value3 = ""
            value4 = ""

            ' Same write pair as at the end of the two-speeds handler: option_value goes to 613
            ' index 54 and option_value_1 to index 21.
            Convert_Input_DW(option_value, 1000, value1, value2, value3, value4)          'Wert für AE08* umrechnen in Misch Format
            WriteParameterDW(613, 54, value1, value2, value3, value4)                      'Write AE08     'Write AE01 PME Multiplikator 
            Convert_Input_DW(option_value_1, 1000, value1, value2, value3, value4)          'Wert für AE08* umrechnen in Misch Format
            WriteParameterDW(613, 21, value1, value2, value3, value4)                      'Write AE08 
        End If
    End Sub

    ''' <summary>
    ''' Mirror of the PROFIBUS handler: checking PROFINET unchecks PROFIBUS, which runs that
    ''' handler's recalculation and writes first, then this one repeats them.
    ''' </summary>
    Private Sub cb_PROFINET_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb_PROFINET.CheckedChanged
        If cb_PROFINET.Checked = True Then
            cb_PROFIBUS.Checked = False
            ' Hides the PROFIBUS-only address and baud-rate controls; unchecking PROFINET directly
            ' does not show them again.
            Label77.Visible = False
            Label78.Visible = False
            cb_IW_Bus_Adress.Visible = False
            cb_IW_Bus_BaudRate.Visible = False
        End If

        calculate_option_to_Value()

        If sp_ComConnection.IsOpen = True Then
            Dim value2, value3, value4, value1 As String
            value1 = ""
            value2 = ""
            value3 = ""
            value4 = ""

            ' Written only while connected; the values come from the calculate_option_to_Value
            ' call just above.
            Convert_Input_DW(option_value, 1000, value1, value2, value3, value4)          'Wert für AE08* umrechnen in Misch Format
            WriteParameterDW(613, 54, value1, value2, value3, value4)                      'Write AE08 'Write AE01 PME Multiplikator
            Convert_Input_DW(option_value_1, 1000, value1, value2, value3, value4)          'Wert für AE08* umrechnen in Misch Format
            WriteParameterDW(613, 21, value1, value2, value3, value4)                      'Write AE08 
        End If
    End Sub

End Class
