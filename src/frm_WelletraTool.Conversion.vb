' Converts operator-entered decimal values into two-character hex pieces for drive parameter
' writes. It also restores the settings inputs from their read values, switches the position page
' between a two-position and an eight-position layout, lists serial ports, and limits the position
' inputs to the drive's read range. Convert_Input_W and Convert_Input_DW scale a string by a
' factor, take its two's-complement hex and split it into pieces. Convert_Input_DW_613 first
' subtracts position 1 (txt_IW_PME_Pos1). Add_Offset adds position 1 back only while
' cb_8_prog_positions is checked. sp_ComConnection, All_values_read, jog_mode_active and
' Reset_encoder_enable are form state shared with the rest of the class.
Imports System.IO.Ports
Imports Microsoft.VisualBasic.PowerPacks

Partial Public Class frm_WelletraTool
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Restores every input to its last read value with a white background. Any failing assignment,
    ''' such as non-numeric text or a value outside a control's Minimum and Maximum, leaves only that
    ''' control with its old value.
    ''' </summary>
    Private Sub cbt_WelletraSett_Cancel_Click(sender As System.Object, e As EventArgs) Handles cbt_WelletraSett_Cancel.Click

        'nuupdown formatierung
        On Error Resume Next

        nud_ParA_min_Pos.BackColor = System.Drawing.Color.White
        ' Each Value assignment converts the Text string to Decimal at run time, so an empty or
        ' non-numeric text field raises an error that On Error Resume Next skips.
        nud_ParA_min_Pos.Value = txt_IW_ParA_min_Pos.Text

        nud_off_abs_min_pos.BackColor = System.Drawing.Color.White
        nud_off_abs_min_pos.Value = txt_IW_ParA_min_Pos_Offset.Text

        nud_ParA_max_Pos.BackColor = System.Drawing.Color.White
        nud_ParA_max_Pos.Value = txt_IW_ParA_max_Pos.Text

        nud_off_abs_max_pos.BackColor = System.Drawing.Color.White
        nud_off_abs_max_pos.Value = txt_IW_ParA_max_Pos_Offset.Text

        nud_ParA_min_Frequenz.BackColor = System.Drawing.Color.White
        nud_ParA_min_Frequenz.Value = txt_IW_ParA_min_Frequenz.Text

        nud_ParA_max_Frequenz.BackColor = System.Drawing.Color.White
        nud_ParA_max_Frequenz.Value = txt_IW_ParA_max_Frequenz.Text

        nud_ParA_Drehmoment.BackColor = System.Drawing.Color.White
        nud_ParA_Drehmoment.Value = txt_IW_ParA_Drehmoment.Text

        nud_ParA_M_Nennfrequenz.BackColor = System.Drawing.Color.White
        nud_ParA_M_Nennfrequenz.Value = txt_IW_ParA_M_Nennfrequenz.Text

        nud_ParA_M_Nenndrehzahl.BackColor = System.Drawing.Color.White
        nud_ParA_M_Nenndrehzahl.Value = txt_IW_ParA_M_Nenndrehzahl.Text

        nud_ParA_M_Nennstrom.BackColor = System.Drawing.Color.White
        nud_ParA_M_Nennstrom.Value = txt_IW_ParA_M_Nennstrom.Text

        nud_ParA_M_Nennspannung.BackColor = System.Drawing.Color.White
        nud_ParA_M_Nennspannung.Value = txt_IW_ParA_M_Nennspannung.Text

        nud_ParA_M_Nennleistung.BackColor = System.Drawing.Color.White
        nud_ParA_M_Nennleistung.Value = txt_IW_ParA_M_Nennleistung.Text

        nud_ParA_M_cos_phi.BackColor = System.Drawing.Color.White
        nud_ParA_M_cos_phi.Value = txt_IW_ParA_M_cos_phi.Text

        cbo_ParA_M_Motorschaltung.BackColor = System.Drawing.Color.White
        ' Text is cleared first because SelectedText replaces only the selected part of the edit
        ' text. Without the clear, the read value would be inserted into whatever text was already
        ' there.
        cbo_ParA_M_Motorschaltung.Text = ""
        cbo_ParA_M_Motorschaltung.SelectedText = txt_IW_ParA_M_Motorschaltung.Text ' den eingelesenen wert in der Combobox selection ausgeben


        nud_ParA_M_Stator_Widerstand.BackColor = System.Drawing.Color.White
        nud_ParA_M_Stator_Widerstand.Value = txt_IW_ParA_M_Stator_Widerstand.Text

        nud_ParA_G_Uebersetzung.BackColor = System.Drawing.Color.White
        nud_ParA_G_Uebersetzung.Value = txt_IW_ParA_G_Uebersetzung.Text

        nud_ParA_G_Untersetzung.BackColor = System.Drawing.Color.White
        nud_ParA_G_Untersetzung.Value = txt_IW_ParA_G_Untersetzung.Text

        nud_ParA_Geber_Motor_Uebersetzung.BackColor = System.Drawing.Color.White
        nud_ParA_Geber_Motor_Uebersetzung.Value = txt_IW_ParA_Geber_Motor_Uebersetzung.Text

        nud_ParA_Geber_Motor_Untersetzung.BackColor = System.Drawing.Color.White
        nud_ParA_Geber_Motor_Untersetzung.Value = txt_IW_ParA_Geber_Motor_Untersetzung.Text

        cbo_ParA_Rotation_A_B.BackColor = System.Drawing.Color.White
        ' Unlike the other two combo boxes, this one is restored by SelectedValue. It matches an
        ' item's ValueMember value, not its displayed text, and any exception from that lookup is
        ' skipped by the error handler.
        cbo_ParA_Rotation_A_B.SelectedValue = txt_IW_ParA_Rotation_A_B.Text

        'Motor Parameteridentifikation 
        cbo_ParA_Motor_Parameteridentifikation.BackColor = System.Drawing.Color.White
        ' Same clear-then-SelectedText sequence as the motor connection combo box, so the box
        ' shows only the read value.
        cbo_ParA_Motor_Parameteridentifikation.Text = ""
        cbo_ParA_Motor_Parameteridentifikation.SelectedText = txt_IW_ParA_Motor_Parameteridentifikation.Text ' den eingelesenen wert in der Combobox selection ausgeben

        'Speicher Mode
        nud_ParA_SpeicherMode.BackColor = System.Drawing.Color.White
        nud_ParA_SpeicherMode.Value = txt_IW_ParA_SpeicherMode.Text

        'Bremsenwiderstand
        nud_ParA_Bremsenwiderstand_Chopper.BackColor = System.Drawing.Color.White
        nud_ParA_Bremsenwiderstand_Chopper.Value = txt_IW_ParA_Bremsenwiderstand_Chopper.Text

        nud_ParA_Bremsenwiderstand_Wert.BackColor = System.Drawing.Color.White
        nud_ParA_Bremsenwiderstand_Wert.Value = txt_IW_ParA_Bremsenwiderstand_Wert.Text

        nud_ParA_Bremsenwiderstand_Leistung.BackColor = System.Drawing.Color.White
        nud_ParA_Bremsenwiderstand_Leistung.Value = txt_IW_ParA_Bremsenwiderstand_Leistung.Text

    End Sub


    'Umwandeln von Led in Steuerungswort
    Private Sub Convert_Input_W(ByVal Eingabewert As String, ByVal Faktor As Integer, ByRef Wert_1W As String, ByRef Wert_2W As String)

        ' Val accepts only a period as the decimal separator, hence the comma replacement; it
        ' stops at the first non-numeric character and returns 0 for empty text. The Double
        ' product is rounded into a Short, so results outside -32768..32767 raise an overflow
        ' error. Example: "12,5" with Faktor 10 gives 125.
        Dim i_wert As Short
        i_wert = Val(Replace(Eingabewert, ",", ".")) * Faktor

        Dim Hex_Wert As String
        ' Hex of a negative Short gives its 16-bit two's complement, e.g. -1 gives "FFFF" and 125
        ' gives "7D".
        Hex_Wert = Hex(i_wert)

        'Fehler beseitigen
        Hex_Wert = Microsoft.VisualBasic.Right(Hex_Wert, 4)

        ' Both pieces start as "0" so that short hex strings leave the high piece at "0". Pieces
        ' are not zero-padded: 0x123 splits into "1" and "23", and "7D" gives "0" and "7D".
        Wert_1W = "0"                                                          '(Charakter: 1=1Bit, 2=2 Bit)
        Wert_2W = "0"
        If Len(Hex_Wert) = 4 Then Wert_1W = Mid(Hex_Wert, 1, 2) : Wert_2W = Mid(Hex_Wert, 3, 2)
        If Len(Hex_Wert) = 3 Then Wert_1W = Mid(Hex_Wert, 1, 1) : Wert_2W = Mid(Hex_Wert, 2, 2)
        If Len(Hex_Wert) = 2 Then Wert_1W = "0" : Wert_2W = Mid(Hex_Wert, 1, 2)
        If Len(Hex_Wert) = 1 Then Wert_1W = "0" : Wert_2W = Mid(Hex_Wert, 1, 1)


    End Sub

    'Umwandeln von Led in Steuerungswort (DW)
    Private Sub Convert_Input_DW(ByVal Eingabewert As String, ByVal Faktor As Integer, ByRef Wert_1W As String, ByRef Wert_2W As String, ByRef Wert_3W As String, ByRef Wert_4W As String)

        ' Same parsing as Convert_Input_W, but into a 32-bit Integer, so the value may span four
        ' pieces; products outside the Integer range raise an overflow error.
        Dim i_wert As Integer
        i_wert = Val(Replace(Eingabewert, ",", ".")) * Faktor


        Dim Hex_Wert As String
        ' A negative Integer yields eight hex digits, e.g. -1000 gives "FFFFFC18", which splits
        ' into "FF", "FF", "FC", "18".
        Hex_Wert = Hex(i_wert)
        'Fehler beseitigen 08.08.14
        Hex_Wert = Microsoft.VisualBasic.Right(Hex_Wert, 8)
        Wert_1W = "0"                                                          '(Charakter: 1=1Bit, 2=2 Bit)
        Wert_2W = "0"
        Wert_3W = "0"
        Wert_4W = "0"

        ' Pieces are filled from the right. Example: 100000 with Faktor 1 gives "186A0", length 5,
        ' so the result is "0", "1", "86", "A0". An odd length leaves a one-character high piece.
        If Len(Hex_Wert) = 8 Then Wert_1W = Mid(Hex_Wert, 1, 2) : Wert_2W = Mid(Hex_Wert, 3, 2) : Wert_3W = Mid(Hex_Wert, 5, 2) : Wert_4W = Mid(Hex_Wert, 7, 2)
        If Len(Hex_Wert) = 7 Then Wert_1W = Mid(Hex_Wert, 1, 1) : Wert_2W = Mid(Hex_Wert, 2, 2) : Wert_3W = Mid(Hex_Wert, 4, 2) : Wert_4W = Mid(Hex_Wert, 6, 2)
        If Len(Hex_Wert) = 6 Then Wert_1W = "0" : Wert_2W = Mid(Hex_Wert, 1, 2) : Wert_3W = Mid(Hex_Wert, 3, 2) : Wert_4W = Mid(Hex_Wert, 5, 2)
        If Len(Hex_Wert) = 5 Then Wert_1W = "0" : Wert_2W = Mid(Hex_Wert, 1, 1) : Wert_3W = Mid(Hex_Wert, 2, 2) : Wert_4W = Mid(Hex_Wert, 4, 2)
        If Len(Hex_Wert) = 4 Then Wert_1W = "0" : Wert_2W = "0" : Wert_3W = Mid(Hex_Wert, 1, 2) : Wert_4W = Mid(Hex_Wert, 3, 2)
        If Len(Hex_Wert) = 3 Then Wert_1W = "0" : Wert_2W = "0" : Wert_3W = Mid(Hex_Wert, 1, 1) : Wert_4W = Mid(Hex_Wert, 2, 2)
        If Len(Hex_Wert) = 2 Then Wert_1W = "0" : Wert_2W = "0" : Wert_3W = "0" : Wert_4W = Mid(Hex_Wert, 1, 2)
        If Len(Hex_Wert) = 1 Then Wert_1W = "0" : Wert_2W = "0" : Wert_3W = "0" : Wert_4W = Mid(Hex_Wert, 1, 1)


    End Sub

    'Offset hinzufügen
    Private Sub Add_Offset(ByRef Ausgangswert As String)
        Dim soll_wert As Integer
        ' The value is scaled by 1000 and rounded to a whole Integer, so anything past three
        ' decimal places is lost.
        soll_wert = Val(Replace(Ausgangswert, ",", ".")) * 1000

        Dim pos_1 As Integer
        ' Position 1 is read from its text field with the same comma handling and scaling, and
        ' becomes the base added to the value.
        pos_1 = Val(Replace(txt_IW_PME_Pos1.Text, ",", ".")) * 1000

        ' The string is rewritten only when the eight-position checkbox is checked; otherwise the
        ' caller's value stays as it was. Example: "2,5" with position 1 "10" gives 2500 + 10000 =
        ' 12500, and then 12.5. That result is turned back into text with the current culture's
        ' decimal separator.
        If cb_8_prog_positions.Checked Then
            Ausgangswert = (soll_wert + pos_1) / 1000
        End If
    End Sub


    'Umwandeln von Led in Steuerungswort (DW) mit offset
    Private Sub Convert_Input_DW_613(ByVal Eingabewert As String, ByVal Faktor As Integer, ByRef Wert_1W As String, ByRef Wert_2W As String, ByRef Wert_3W As String, ByRef Wert_4W As String)

        Dim soll_wert As Integer
        ' The input and position 1 are scaled by the same Faktor, so the difference stays in the
        ' units Faktor produces.
        soll_wert = Val(Replace(Eingabewert, ",", ".")) * Faktor

        Dim pos_1 As Integer
        pos_1 = Val(Replace(txt_IW_PME_Pos1.Text, ",", ".")) * Faktor

        ' The subtraction here happens regardless of cb_8_prog_positions, unlike Add_Offset.
        ' Example: input "15", position 1 "10", Faktor 1000 gives 5000, which is hex "1388", split
        ' as "0", "0", "13", "88". An input below position 1 gives a negative difference, which
        ' comes out as eight two's-complement digits.
        soll_wert = soll_wert - pos_1

        Dim Hex_Wert As String
        Hex_Wert = Hex(soll_wert)
        'Fehler ver mer als 4Bit beseitigen 08.08.14
        Hex_Wert = Microsoft.VisualBasic.Right(Hex_Wert, 8)
        Wert_1W = "0"                                                          '(Charakter: 1=1Bit, 2=2 Bit)
        Wert_2W = "0"
        Wert_3W = "0"
        Wert_4W = "0"
        ' The piece split is the same as in Convert_Input_DW.
        If Len(Hex_Wert) = 8 Then Wert_1W = Mid(Hex_Wert, 1, 2) : Wert_2W = Mid(Hex_Wert, 3, 2) : Wert_3W = Mid(Hex_Wert, 5, 2) : Wert_4W = Mid(Hex_Wert, 7, 2)
        If Len(Hex_Wert) = 7 Then Wert_1W = Mid(Hex_Wert, 1, 1) : Wert_2W = Mid(Hex_Wert, 2, 2) : Wert_3W = Mid(Hex_Wert, 4, 2) : Wert_4W = Mid(Hex_Wert, 6, 2)
        If Len(Hex_Wert) = 6 Then Wert_1W = "0" : Wert_2W = Mid(Hex_Wert, 1, 2) : Wert_3W = Mid(Hex_Wert, 3, 2) : Wert_4W = Mid(Hex_Wert, 5, 2)
        If Len(Hex_Wert) = 5 Then Wert_1W = "0" : Wert_2W = Mid(Hex_Wert, 1, 1) : Wert_3W = Mid(Hex_Wert, 2, 2) : Wert_4W = Mid(Hex_Wert, 4, 2)
        If Len(Hex_Wert) = 4 Then Wert_1W = "0" : Wert_2W = "0" : Wert_3W = Mid(Hex_Wert, 1, 2) : Wert_4W = Mid(Hex_Wert, 3, 2)
        If Len(Hex_Wert) = 3 Then Wert_1W = "0" : Wert_2W = "0" : Wert_3W = Mid(Hex_Wert, 1, 1) : Wert_4W = Mid(Hex_Wert, 2, 2)
        If Len(Hex_Wert) = 2 Then Wert_1W = "0" : Wert_2W = "0" : Wert_3W = "0" : Wert_4W = Mid(Hex_Wert, 1, 2)
        If Len(Hex_Wert) = 1 Then Wert_1W = "0" : Wert_2W = "0" : Wert_3W = "0" : Wert_4W = Mid(Hex_Wert, 1, 1)

    End Sub

    'Parameter auf Werkseinstellung setzen
    Private Sub Button_Werkseinstellung_programmieren_Click(sender As System.Object, e As EventArgs) Handles cbt_Werkseinstellung_programmieren.Click

        ' The only action is a single WriteParameterW call with parameter 523 and the arguments
        ' shown. No confirmation, read-back or error check follows.
        WriteParameterW(523, 0, 0, 1) '523 Parameter-lockout (user parameters = 0)
        'mit Wert 1=1(hex) wird Werkseinstelluing d60 nur gelesen es kann nichts programmiert werden
        'mit Wert 0=0(hex) wird Werkseinstelluing d60 voll lesend und schreibend

    End Sub

    ''' <summary>
    ''' Handles the MouseClick of cbt_Reset_Encoder and the Click of cbt_Reset_Encoder_Customer, so
    ''' both buttons run the same reset sequence.
    ''' </summary>
    Private Sub cbt_Reset_Encoder_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbt_Reset_Encoder.MouseClick, cbt_Reset_Encoder_Customer.Click
        ' The flag starts True and only the open-port branch can clear it, so with the port closed
        ' the reset steps run without any status check.
        Reset_encoder_enable = True

        If sp_ComConnection.IsOpen Then
            ' The status word is read right before the check below, so the test uses current drive
            ' state rather than an older display value.
            ReadParameterDW(741, 0, 1, tb_Statuswort.Text) 'Read Statuswort

            ' Value 4 is bit 2 of the status word. Example: status 7 gives 7 And 4 = 4, so the
            ' reset is refused, as it is while jog mode is active. The refusal applies only when
            ' the current-fault field reads exactly "0"; with any other fault text the reset goes
            ' ahead.
            If ((Val(tb_Statuswort.Text) And 4) = 4 Or jog_mode_active = True) AndAlso txt_IW_Stoerung_aktuell.Text = "0" Then MsgBox("Please remove the enable drive signal !") : Reset_encoder_enable = False

        End If

        If Reset_encoder_enable = True Then
            ' The message box blocks between the prepare and finish steps, so
            ' FinishToReset_Encoder runs only after the operator dismisses it.
            PrepareToReset_Encoder()
            MsgBox("'Encoder Reset' finished")
            FinishToReset_Encoder()
        End If
    End Sub

    Private Sub txt_IW_PME_Poti_Einstellung2_TextChanged(sender As Object, e As EventArgs) Handles txt_IW_PME_Poti_Einstellung2.TextChanged

    End Sub

    'serial Ports anzeigen wenn das Tap aktiviert wird
    Private Sub pg_Connection_Enter(sender As Object, e As EventArgs) Handles pg_Connection.Enter

        'ComPort 
        ComboBox_Com_Port.Items.Clear()
        ' myPort holds the names of the serial ports currently present, in the order the system
        ' returns them; the list is rebuilt each time the page is entered.
        myPort = IO.Ports.SerialPort.GetPortNames()
        ComboBox_Com_Port.Items.AddRange(myPort)

        ' These defaults are shown even if COM1 is absent from the list; they are replaced below
        ' when a connection is already open.
        ComboBox_Com_Port.Text = "COM1"
        ComboBox_BaudRate.Text = "38400"

        If sp_ComConnection.IsOpen = True Then

            'den aktulellen Com port aus der serial port komponente auslesen
            ComboBox_Com_Port.Text = sp_ComConnection.PortName
            ' The integer baud rate is converted to text implicitly.
            ComboBox_BaudRate.Text = sp_ComConnection.BaudRate
        End If


    End Sub

    ''' <summary>
    ''' Shows the extra position controls and moves the two-position controls into the grid beside
    ''' them. Here they are labelled positions 2 and 4, whereas S8_position_Click labels them 1 and
    ''' 2; the rest of the layout is identical. Position 1, 3 and 5 controls are not touched.
    ''' </summary>
    Private Sub cbt_8_position_Click(sender As Object, e As EventArgs)
        'Label anzeigen der Positionen
        lbl_PME_Pos2.Visible = True
        lbl_PME_Pos4.Visible = True
        lbl_PME_Pos6.Visible = True
        lbl_PME_Pos7.Visible = True
        lbl_PME_Pos8.Visible = True

        'Parameterlabel
        txt_IW_PME_Pos8.Visible = True
        txt_IW_PME_Pos2.Visible = True
        txt_IW_PME_Pos4.Visible = True
        txt_IW_PME_Pos6.Visible = True
        txt_IW_PME_Pos7.Visible = True
        txt_IW_PME_Pos8.Visible = True

        'Numericupdown Positionen
        nud_PME_Pos2.Visible = True
        nud_PME_Pos4.Visible = True
        nud_PME_Pos6.Visible = True
        nud_PME_Pos7.Visible = True
        nud_PME_Pos8.Visible = True

        ' These coordinates must match those in S8_position_Click so both eight-position layouts
        ' line up.
        lbl_PME_Pos_Eingefahren.Location = New Point(393, 121)
        lbl_PME_Pos_Eingefahren.Text = "position 2 [mm]:"
        txt_IW_PME_Pos_Eingefahren.Location = New Point(500, 119)
        nud_PME_Pos_Eingefahren.Location = New Point(571, 119)

        lbl_PME_Pos_Ausgefahren.Location = New Point(393, 177)
        lbl_PME_Pos_Ausgefahren.Text = "position 4 [mm]:"
        txt_IW_PME_Pos_Ausgefahren.Location = New Point(500, 175)
        nud_PME_Pos_Ausgefahren.Location = New Point(571, 175)

    End Sub

    ''' <summary>
    ''' Public eight-position layout with the same coordinates as cbt_8_position_Click, except that
    ''' the two moved controls are labelled positions 1 and 2.
    ''' </summary>
    Public Sub S8_position_Click()
        'Label anzeigen der Positionen
        lbl_PME_Pos2.Visible = True
        lbl_PME_Pos4.Visible = True
        lbl_PME_Pos6.Visible = True
        lbl_PME_Pos7.Visible = True
        lbl_PME_Pos8.Visible = True
        'Parameterlabel
        txt_IW_PME_Pos2.Visible = True
        txt_IW_PME_Pos4.Visible = True
        txt_IW_PME_Pos6.Visible = True
        txt_IW_PME_Pos7.Visible = True
        txt_IW_PME_Pos8.Visible = True

        'Numericupdown Positionen
        nud_PME_Pos2.Visible = True
        nud_PME_Pos4.Visible = True
        nud_PME_Pos6.Visible = True
        nud_PME_Pos7.Visible = True
        nud_PME_Pos8.Visible = True

        lbl_PME_Pos_Eingefahren.Location = New Point(393, 121)
        lbl_PME_Pos_Eingefahren.Text = "position 1 [mm]:"
        txt_IW_PME_Pos_Eingefahren.Location = New Point(500, 119)
        nud_PME_Pos_Eingefahren.Location = New Point(571, 119)

        lbl_PME_Pos_Ausgefahren.Location = New Point(393, 177)
        lbl_PME_Pos_Ausgefahren.Text = "position 2 [mm]:"
        txt_IW_PME_Pos_Ausgefahren.Location = New Point(500, 175)
        nud_PME_Pos_Ausgefahren.Location = New Point(571, 175)

    End Sub

    ''' <summary>
    ''' Hides the extra position controls and returns the two-position controls to the left column
    ''' with their retracted and extended captions. The body is identical to no_8_positions, so any
    ''' layout change has to be made in both.
    ''' </summary>
    Private Sub cbt_no_8_position_Click(sender As Object, e As EventArgs)
        'Label anzeigen der Positionen
        lbl_PME_Pos2.Visible = False
        lbl_PME_Pos4.Visible = False
        lbl_PME_Pos6.Visible = False
        lbl_PME_Pos7.Visible = False
        lbl_PME_Pos8.Visible = False
        'Parameterlabel
        txt_IW_PME_Pos2.Visible = False
        txt_IW_PME_Pos4.Visible = False
        txt_IW_PME_Pos6.Visible = False
        txt_IW_PME_Pos7.Visible = False
        txt_IW_PME_Pos8.Visible = False

        'Numericupdown Positionen
        nud_PME_Pos2.Visible = False
        nud_PME_Pos4.Visible = False
        nud_PME_Pos6.Visible = False
        nud_PME_Pos7.Visible = False
        nud_PME_Pos8.Visible = False

        ' These are the two-position coordinates; the eight-position methods move the same
        ' controls to x 393, 500 and 571.
        lbl_PME_Pos_Eingefahren.Location = New Point(11, 65)
        lbl_PME_Pos_Eingefahren.Text = "retracted position [mm]:"
        txt_IW_PME_Pos_Eingefahren.Location = New Point(207, 62)
        nud_PME_Pos_Eingefahren.Location = New Point(280, 63)

        lbl_PME_Pos_Ausgefahren.Location = New Point(11, 93)
        lbl_PME_Pos_Ausgefahren.Text = "extended position [mm]:"
        txt_IW_PME_Pos_Ausgefahren.Location = New Point(207, 90)
        nud_PME_Pos_Ausgefahren.Location = New Point(280, 91)

    End Sub

    ''' <summary>
    ''' Public copy of cbt_no_8_position_Click with identical coordinates and captions.
    ''' </summary>
    Public Sub no_8_positions()
        'Label anzeigen der Positionen
        lbl_PME_Pos2.Visible = False
        lbl_PME_Pos4.Visible = False
        lbl_PME_Pos6.Visible = False
        lbl_PME_Pos7.Visible = False
        lbl_PME_Pos8.Visible = False
        'Parameterlabel
        txt_IW_PME_Pos2.Visible = False
        txt_IW_PME_Pos4.Visible = False
        txt_IW_PME_Pos6.Visible = False
        txt_IW_PME_Pos7.Visible = False
        txt_IW_PME_Pos8.Visible = False

        'Numericupdown Positionen
        nud_PME_Pos2.Visible = False
        nud_PME_Pos4.Visible = False
        nud_PME_Pos6.Visible = False
        nud_PME_Pos7.Visible = False
        nud_PME_Pos8.Visible = False

        lbl_PME_Pos_Eingefahren.Location = New Point(11, 65)
        lbl_PME_Pos_Eingefahren.Text = "retracted position [mm]:"
        txt_IW_PME_Pos_Eingefahren.Location = New Point(207, 62)
        nud_PME_Pos_Eingefahren.Location = New Point(280, 63)

        lbl_PME_Pos_Ausgefahren.Location = New Point(11, 93)
        lbl_PME_Pos_Ausgefahren.Text = "extended position [mm]:"
        txt_IW_PME_Pos_Ausgefahren.Location = New Point(207, 90)
        nud_PME_Pos_Ausgefahren.Location = New Point(280, 91)

    End Sub

    Private Sub tab_Main_Selected(ByVal sender As System.Object, ByVal e As System.Windows.Forms.TabControlEventArgs) Handles tab_Main.Selected

        ' All_values_read above 0.5 is used as a true/false flag meaning the parameter values have
        ' been read. Without it, or without an open port, the ranges keep their previous bounds.
        ' This block has no error handler, so non-numeric limit text raises an exception here.
        If sp_ComConnection.IsOpen = True And All_values_read > 0.5 Then
            ' NumericUpDown clamps the current Value when Minimum is raised past it. If a new
            ' Minimum exceeds the old Maximum, Maximum is pushed up as well, and the assignments
            ' below then replace it with the read limit.
            nud_PME_Pos_Eingefahren.Minimum = txt_CS_IW_ParA_min_Pos.Text
            nud_PME_Pos_Ausgefahren.Minimum = txt_CS_IW_ParA_min_Pos.Text

            nud_PME_Pos1.Minimum = txt_CS_IW_ParA_min_Pos.Text
            nud_PME_Pos2.Minimum = txt_CS_IW_ParA_min_Pos.Text
            nud_PME_Pos4.Minimum = txt_CS_IW_ParA_min_Pos.Text
            nud_PME_Pos6.Minimum = txt_CS_IW_ParA_min_Pos.Text
            nud_PME_Pos7.Minimum = txt_CS_IW_ParA_min_Pos.Text
            nud_PME_Pos8.Minimum = txt_CS_IW_ParA_min_Pos.Text


            ' Maximums are set after all the minimums, so a read max below the new min pulls the
            ' min down to match. Values above the max are clamped down.
            nud_PME_Pos_Eingefahren.Maximum = txt_CS_IW_ParA_max_Pos.Text
            nud_PME_Pos_Ausgefahren.Maximum = txt_CS_IW_ParA_max_Pos.Text

            nud_PME_Pos1.Maximum = txt_CS_IW_ParA_max_Pos.Text
            nud_PME_Pos2.Maximum = txt_CS_IW_ParA_max_Pos.Text
            nud_PME_Pos4.Maximum = txt_CS_IW_ParA_max_Pos.Text
            nud_PME_Pos6.Maximum = txt_CS_IW_ParA_max_Pos.Text
            nud_PME_Pos7.Maximum = txt_CS_IW_ParA_max_Pos.Text
            nud_PME_Pos8.Maximum = txt_CS_IW_ParA_max_Pos.Text

        End If
    End Sub

End Class
