''' <summary>
''' Works through each settings page against the Drive process, fed from drive.dat plus per-test
''' lines. Open connects, refreshes once and types the derived password, which makes every page
''' selectable. A tick reads the page's values, Cancel copies them into the edit controls, and Send
''' writes them. The writes are then checked from Drive's log, through LastWrite for one parameter
''' and Writes for the full order. A send that meets an empty read box must say that not all values
''' were sent.
''' </summary>
Public Class PageTests

    ' Connected to the stand-in, one refresh done, and the day's special password typed.
    Private Shared Function Open(ByVal line As DriveLine) As TordaRio.frm_WelletraTool
        Dim form = Harness.Connected(line)
        ' The plain derived value, not three times it, so the cylinder page at index 5 is also
        ' present.
        form.tb_password.Text = CStr(13 * Now.Day * Now.Month * Now.Year)
        Return form
    End Function

    Private Shared Function LastWrite(ByVal line As DriveLine, ByVal parameter As String) As String
        ' Log lines end at LF; each line for the parameter keeps its text after "= ", and the trim
        ' removes any trailing CR.
        Dim writes = line.Log.Split({vbLf}, StringSplitOptions.None).Where(Function(l) l.StartsWith("drive: write " & parameter & " = ")).ToList()
        ' The last write wins; Nothing means the parameter was never written, which lets tests
        ' assert that a send skipped it. A line "drive: write 613/3 = 150000" gives "150000".
        Return If(writes.Count = 0, Nothing, writes.Last().Substring(("drive: write " & parameter & " = ").Length).Trim())
    End Function

    ' The writes in the order the stand-in logged them.
    Private Shared Function Writes(ByVal line As DriveLine) As List(Of String)
        ' Substring(13) cuts the 13 characters of "drive: write ", leaving for example "613/3 =
        ' 150000".
        Return line.Log.Split({vbLf}, StringSplitOptions.None).Where(Function(l) l.StartsWith("drive: write ")).Select(Function(l) l.Substring(13).Trim()).ToList()
    End Function

    <Fact>
    Sub Customer_Settings_Read_Mark_Send_And_Cancel()
        Using line As New DriveLine()
            Dim form = Open(line)
            Try
                form.tab_Main.SelectedIndex = 1
                Harness.Tick(form)
                Assert.Equal("10", form.txt_IW_PME_Pos_Eingefahren.Text)
                Assert.Equal("190", form.txt_IW_PME_Pos_Ausgefahren.Text)
                ' Cancel copies the read 190 into the edit box with a white background; the change
                ' to 150 below must turn it yellow until sent.
                form.cbt_CustSett_Cancel.PerformClick()
                Assert.Equal(190D, form.nud_PME_Pos_Ausgefahren.Value)
                Assert.Equal(Drawing.Color.White, form.nud_PME_Pos_Ausgefahren.BackColor)
                form.nud_PME_Pos_Ausgefahren.Value = 150
                Assert.Equal(Drawing.Color.Yellow, form.nud_PME_Pos_Ausgefahren.BackColor)
                form.nud_PME_Beschleunigung.Value = 2
                ' 150 goes to 613/3 as 150000; with acceleration 2, 102/0 gets 200 and 615/0 gets
                ' 200000, while 105/0 must stay unwritten.
                form.cbt_CustSett_Send.PerformClick()
                Assert.Equal("150000", LastWrite(line, "613/3"))
                Assert.Equal("200", LastWrite(line, "102/0"))
                Assert.Equal("200000", LastWrite(line, "615/0"))
                Assert.Null(LastWrite(line, "105/0"))
                Harness.Tick(form)
                Assert.Equal("150", form.txt_IW_PME_Pos_Ausgefahren.Text)
                ' With two programmed positions the retracted position fills slots 0, 2, 4, 5, 6.
                form.cb_2_prog_positions.Checked = True
                form.cbt_CustSett_Send.PerformClick()
                ' The retracted position 10 goes out as 10000 to 613/0 and 613/6, and the extended
                ' 150000 stays at 613/3.
                Assert.Equal("10000", LastWrite(line, "613/0"))
                Assert.Equal("10000", LastWrite(line, "613/6"))
                Assert.Equal("150000", LastWrite(line, "613/3"))
                ' An empty read box leaves the pages usable, and a send that stops at it says so.
                form.txt_IW_PME_max_Frequenz.Text = ""
                ' Leaving and re-entering page 1 with an empty read box is expected to raise no
                ' message; only the send below reports the stop, as exactly one box.
                form.tab_Main.SelectedIndex = 0
                form.tab_Main.SelectedIndex = 1
                Assert.Contains("Not all values have been sent", Harness.AnswerMessages(Sub() form.cbt_CustSett_Send.PerformClick()).Single())
            Finally
                form.Close()
            End Try
        End Using
    End Sub

    <Fact>
    Sub Two_Speeds_Write_Their_Type_5_Settings_And_Show_The_Frequency_Rows()
        Using line As New DriveLine()
            Dim form = Open(line)
            Try
                form.tab_Main.SelectedIndex = 1
                form.cb_Option_2_different_Speeds.Checked = True
                ' Two writes are logged before the box is checked and are skipped. Checking writes
                ' these eight in order, and unchecking writes eight more, hence Skip(10). Those
                ' set 613/21 back to 0 and leave 613/54 as it was.
                Assert.Equal({"560/0 = 1", "422/0 = 5", "423/0 = 4", "464/0 = 1", "400/0 = 13", "600/0 = 2", "613/54 = 2688000", "613/21 = 1000"}, Writes(line).Skip(2).ToArray())
                Assert.True(form.nud_PME_Frequenz_retracted_position.Visible)
                form.cb_Option_2_different_Speeds.Checked = False
                Assert.Equal({"560/0 = 1", "422/0 = 2", "423/0 = 1", "400/0 = 1", "600/0 = 2", "464/0 = 0", "613/54 = 2688000", "613/21 = 0"}, Writes(line).Skip(10).ToArray())
                Assert.False(form.nud_PME_Frequenz_retracted_position.Visible)
            Finally
                form.Close()
            End Try
        End Using
    End Sub

    <Fact>
    Sub Customer_Advanced_Settings_Send_Cancel_And_The_Free_Parameter()
        Using line As New DriveLine()
            Dim form = Open(line)
            Try
                form.tab_Main.SelectedIndex = 2
                ' The free parameter is read from address 105 and scaled by the factor 10. Sends
                ' multiply by it, so 40 is written as 400 and -45 as -450.
                form.nud_PME_Parameter_Adresse.Value = 105
                form.nud_PME_Parameter_Faktor.Value = 10
                Harness.Tick(form)
                Assert.Equal("1", form.txt_IW_PME_Pfaktor.Text)
                Assert.Equal("50", form.txt_IW_Parameter_Wert.Text)
                form.cbt_CustAdvSett_Cancel.PerformClick()
                Assert.Equal(1D, form.nud_PME_Pfaktor.Value)
                form.nud_PME_Pfaktor.Value = 2.5D
                form.cbt_CustAdvSett_Send.PerformClick()
                ' Pfaktor 2.5 is written as 25 to 611/0, 612/0 is left alone, and the option
                ' number is resent unchanged.
                Assert.Equal("25", LastWrite(line, "611/0"))
                Assert.Null(LastWrite(line, "612/0"))
                Assert.Equal("2688000", LastWrite(line, "613/54"))
                form.nud_PME_Parameter_Wert.Value = 40
                form.cbt_CustAdvSett_Send_Special_Parameter_DW.PerformClick()
                Assert.Equal("400", LastWrite(line, "105/0"))
                form.nud_PME_Parameter_Wert.Value = -45
                form.cbt_CustAdvSett_Send_Special_Parameter_W.PerformClick()
                Assert.Equal("-450", LastWrite(line, "105/0"))
                form.nud_PME_Parameter_Faktor.Value = 7
                ' Setting 7 is expected to leave the factor at 1.
                Assert.Equal(1D, form.nud_PME_Parameter_Faktor.Value)
                ' Read values that are not numbers stop each send with a message.
                form.txt_IW_Parameter_Wert.Text = ""
                Assert.Contains("Error while sending the parameter.", Harness.AnswerMessages(Sub() form.cbt_CustAdvSett_Send_Special_Parameter_DW.PerformClick()).Single())
                form.txt_IW_Parameter_Wert.Text = ""
                Assert.Contains("Error while sending the parameter.", Harness.AnswerMessages(Sub() form.cbt_CustAdvSett_Send_Special_Parameter_W.PerformClick()).Single())
                form.txt_IW_PME_Pfaktor.Text = ""
                Assert.Contains("Not all values have been sent", Harness.AnswerMessages(Sub() form.cbt_CustAdvSett_Send.PerformClick()).Single())
            Finally
                form.Close()
            End Try
        End Using
    End Sub

    <Fact>
    Sub Bus_Settings_Read_Send_Split_Words_And_Set_The_IP_Address()
        ' The added lines give 546/0 = 1 and 547/0 = 21, which select those combo indices. 740/0 =
        ' 33 is binary 100001, so only bits 0 and 5 show 1; 741/0 = 32768 is bit 15 alone.
        Using line As New DriveLine("546 0 1", "547 0 21", "740 0 33", "741 0 32768")
            Dim form = Open(line)
            Try
                form.cb_Bus_Controlled.Checked = True
                form.tab_Main.SelectedIndex = 3
                Harness.Tick(form)
                Harness.Tick(form)
                Assert.Equal(1, form.cb_IW_Bus_Setpoint1.SelectedIndex)
                Assert.Equal(21, form.cb_IW_Bus_Setpoint2.SelectedIndex)
                Assert.Equal({"1", "0", "0", "0", "0", "1"}, {form.tb_Bus_CW_B0, form.tb_Bus_CW_B1, form.tb_Bus_CW_B2, form.tb_Bus_CW_B3, form.tb_Bus_CW_B4, form.tb_Bus_CW_B5}.Select(Function(b) b.Text).ToArray())
                Assert.Equal("1", form.tb_Bus_SW_B15.Text)
                form.cb_Actual_Bus_Value1.SelectedIndex = 7
                ' Index 7 is not accepted, and the combo returns to index 0.
                Assert.Equal(0, form.cb_Actual_Bus_Value1.SelectedIndex)
                form.cb_Advanced_Bus_Info.Checked = True
                Assert.True(form.tb_Bus_CW_B0.Visible)
                form.cb_Advanced_Bus_Info.Checked = False
                Assert.False(form.tb_Bus_CW_B0.Visible)
                Dim before = Writes(line).Count
                form.cbt_BusPara_Send.PerformClick()
                ' The send writes these 15 parameters in this order; each of 546 to 548 is
                ' followed by its copy at 613/26 to 613/28.
                Assert.Equal({"546/0", "613/26", "547/0", "613/27", "548/0", "613/28", "543/0", "544/0", "545/0", "481/8", "481/9", "509/0", "613/52", "600/0", "560/0"},
                             Writes(line).Skip(before).Select(Function(w) w.Split(" "c)(0)).ToArray())
                form.cb_PROFINET.Checked = True
                form.cb_PROFIBUS.Checked = True
                Assert.False(form.cb_PROFINET.Checked)
                ' Checking PROFIBUS clears PROFINET, and the last option number written is the
                ' base 2688 plus 16, that is 2704000.
                Assert.Equal(CStr((2688 + 16) * 1000), LastWrite(line, "613/54"))
                form.tb_ip_set_1.Text = "192" : form.tb_ip_set_2.Text = "168" : form.tb_ip_set_3.Text = "1" : form.tb_ip_set_4.Text = "20"
                Harness.CallPrivate(form, "cbt_IP_Set_Click", form, EventArgs.Empty)
                ' Each octet of the address is written as its own parameter, 160/0 to 160/3.
                Assert.Equal({"192", "168", "1", "20"}, {"160/0", "160/1", "160/2", "160/3"}.Select(Function(p) LastWrite(line, p)).ToArray())
                form.nud_ParA_SpeicherMode_BP.Value = 40000
                ' With 40000 in the memory-mode box the send stops with one message.
                Assert.Contains("Not all values have been sent", Harness.AnswerMessages(Sub() form.cbt_BusPara_Send.PerformClick()).Single())
            Finally
                form.Close()
            End Try
        End Using
    End Sub

    <Fact>
    Sub Errors_Page_Shows_Current_And_Last_Five_Faults()
        ' Drive answers 0 for any parameter it holds no value for, which is why the middle faults
        ' read "0". The fault codes, frequency and current appear divided by 10: 1050 gives "105"
        ' and 423 gives "42.3". The voltages and P set appear as stored.
        Using line As New DriveLine("700 1 30", "701 0 1050", "701 4 20", "702 0 423", "703 0 15", "704 0 560", "705 0 230", "706 0 2")
            Dim form = Open(line)
            Try
                form.tab_Main.SelectedIndex = 3
                Harness.Tick(form)
                Assert.Equal("3", form.txt_IW_Warnung_aktuell.Text)
                Assert.Equal({"105", "0", "0", "0", "2"}, {form.txt_IW_Stoerung_Letzte_1, form.txt_IW_Stoerung_Letzte_2, form.txt_IW_Stoerung_Letzte_3, form.txt_IW_Stoerung_Letzte_4, form.txt_IW_Stoerung_Letzte_5}.Select(Function(b) b.Text).ToArray())
                Assert.Equal({"42.3", "1.5", "560", "230", "2"}, {form.txt_freq_LF_1, form.txt_Current_LF_1, form.txt_Voltage_LF_1, form.txt_Voltage_IC_LF_1, form.txt_P_Set_LF_1}.Select(Function(b) b.Text).ToArray())
            Finally
                form.Close()
            End Try
        End Using
    End Sub

    <Fact>
    Sub Help_Page_Shows_The_Drive_Information()
        Using line As New DriveLine("728 0 400", "739 0 35", "613 39 1234000", "749 0 7")
            Dim form = Open(line)
            Try
                form.tab_Main.SelectedIndex = 4
                Harness.Tick(form)
                Assert.Equal("400", form.txt_Input_Voltage.Text)
                Assert.Equal("35", form.txt_Temp_coolingplate_FC.Text)
                Assert.Equal("1.2", form.txt_Software_Version1.Text)
                ' The value 1234000 at 613/39 appears as 1234, a factor of 1000.
                Assert.Equal("1234", form.tb_Betriebsstunden_EPS.Text)
                Assert.Equal("", form.txt_Status_DIP_switches.Text)
            Finally
                form.Close()
            End Try
        End Using
    End Sub

    <Fact>
    Sub Actuator_Settings_Send_Cancel_Factory_Setting_And_Test_Station()
        Using line As New DriveLine()
            Dim form = Open(line)
            Try
                ' Page 5 exists only with the plain derived value typed by Open; its read maximum
                ' position 200 is copied by Cancel and then changed to 180.
                form.tab_Main.SelectedIndex = 5
                Harness.Tick(form)
                Assert.Equal("200", form.txt_IW_ParA_max_Pos.Text)
                form.cbt_WelletraSett_Cancel.PerformClick()
                Assert.Equal(200D, form.nud_ParA_max_Pos.Value)
                form.nud_ParA_max_Pos.Value = 180
                Dim before = Writes(line).Count
                form.cbt_WelletraSett_Send.PerformClick()
                Dim sent = Writes(line).Skip(before).ToList()
                ' The send opens with these four writes, 180 going out as 180000, and closes with
                ' the two option numbers.
                Assert.Equal({"515/0 = 32", "514/0 = 5", "613/25 = 5", "615/0 = 180000"}, sent.Take(4).ToArray())
                Assert.Equal({"613/54 = 2688000", "613/21 = 0"}, sent.Skip(sent.Count - 2).ToArray())
                form.cbt_Werkseinstellung_programmieren.PerformClick()
                Assert.Equal("1", LastWrite(line, "523/0"))
                before = Writes(line).Count
                form.bt_Parameter_for_teststation.PerformClick()
                ' The test-station button writes this fixed sequence, framed by 560/0 set to 1
                ' first and back to 0 last.
                Assert.Equal({"560/0 = 1", "543/0 = 4", "544/0 = 6", "545/0 = 13", "546/0 = 1", "547/0 = 21", "548/0 = 22", "613/26 = 1", "613/27 = 21", "613/28 = 22", "560/0 = 0"},
                             Writes(line).Skip(before).ToArray())
                ' Pole count and max speed from the motor data, on the customer page.
                form.tab_Main.SelectedIndex = 1
                Harness.Tick(form)
                ' The pole count and maximum speed come from the motor data and are read on page
                ' 1, so a tick there is needed.
                Assert.Equal("4", form.cbo_ParA_Motor_Polzahl.Text)
                Assert.Equal("10", form.txt_IW_PME_max_Speed.Text)
                form.tab_Main.SelectedIndex = 5
                ' An empty minimum-position read box must stop the send with one message.
                form.txt_IW_ParA_min_Pos.Text = ""
                Assert.Contains("Not all values have been sent", Harness.AnswerMessages(Sub() form.cbt_WelletraSett_Send.PerformClick()).Single())
            Finally
                form.Close()
            End Try
        End Using
    End Sub

End Class
