''' <summary>
''' Presses the jog and encoder-reset buttons and checks both the form's private jog flags and what
''' Drive logs in response. Harness.Raise calls the buttons' protected OnMouseDown and OnMouseUp
''' directly. Harness.MouseClick instead sends real button messages through WndProc, to show that
''' one click resets once. The control-word lines in the log appear only when the word or setpoint
''' changes.
''' </summary>
Public Class JogTests

    <Fact>
    Sub A_Jog_Press_Before_Connecting_Stays_Locked()
        Dim form = Harness.Start()
        Try
            Harness.Raise(form.btnJogRight, "OnMouseDown")
            ' Before connecting, a press must leave jog_mode_locked set, jog_mode_active clear and
            ' the speed bar at 0.
            Assert.True(Harness.Member(form, "jog_mode_locked"))
            Assert.False(Harness.Member(form, "jog_mode_active"))
            Assert.Equal(0, form.sbSpeed.Value)
        Finally
            form.Close()
        End Try
    End Sub

    <Fact>
    Sub Jog_Right_Fast_Sends_Its_Bits_And_Speed_And_The_Release_Clears_Them_At_Once()
        Using line As New DriveLine()
            Dim form = Harness.Connected(line)
            Try
                Harness.Raise(form.btnJogRight, "OnMouseDown")
                Assert.True(Harness.Member(form, "jog_mode_active"))
                Harness.Tick(form)
                ' The telegram carrying the jog bits goes out at the next refresh tick, not on the
                ' press itself.
                Assert.Contains("control word 077F setpoint 16383", line.Log)
                Harness.Raise(form.btnJogRight, "OnMouseUp")
                ' The release must send the idle word at once, without a tick; Log waits until
                ' Drive's output stops growing, so the last line is final.
                Assert.EndsWith("control word 047E setpoint 0", line.Log.Trim())
                ' Without a maximum frequency no speed can be set, and no jog starts.
                form.txt_IW_ParA_max_Frequenz.Text = ""
                ' Only output after this length is searched, so the earlier 077F line does not
                ' count.
                Dim seen As Integer = line.Log.Length
                Harness.Raise(form.btnJogRight, "OnMouseDown")
                Harness.Tick(form)
                Assert.DoesNotContain("077F", line.Log.Substring(seen))
            Finally
                form.Close()
            End Try
        End Using
    End Sub

    <Fact>
    Sub Jog_To_A_Preset_Position_Writes_The_Position_Setpoint()
        Using line As New DriveLine()
            Dim form = Harness.Connected(line)
            Try
                form.Nud_Jog_Position.Value = 120
                Harness.Raise(form.bt_jog, "OnMouseDown")
                ' The preset 120 reaches Drive as 120000 at 602/0, a factor of 1000. After release
                ' and a tick, txt_SP_Position shows it read back as 120.
                Assert.Contains("write 602/0 = 120000", line.Log)
                Harness.Raise(form.bt_jog, "OnMouseUp")
                Harness.Tick(form)
                Assert.Equal("120", form.txt_SP_Position.Text)
            Finally
                form.Close()
            End Try
        End Using
    End Sub

    <Fact>
    Sub The_Encoder_Reset_Writes_The_Value_Of_The_Page_It_Is_On_As_Actual_Position()
        Using line As New DriveLine()
            Dim form = Harness.Connected(line)
            Try
                form.Nud_Reset_Encoder_Value.Value = 55.5D
                form.NUD_Reset_Encoder_Value_Customer.Value = 12
                ' The click handler is called directly, and it must show exactly one message.
                ' Position 55.5 is written as 55500 to 601/0, and the refresh timer runs again
                ' afterwards.
                Dim messages = Harness.AnswerMessages(Sub() Harness.CallPrivate(form, "cbt_Reset_Encoder_Click", form, EventArgs.Empty))
                Assert.Equal("'Encoder Reset' finished", messages.Single())
                Assert.Contains("write 601/0 = 55500", line.Log)
                Assert.Equal("55.5", form.txt_IW_Position.Text)
                Assert.True(form.tim_RefreshValues.Enabled)

                ' The customer reset button sits on page 2, which needs level 2, so three times
                ' the derived value is typed first; 12 is written as 12000.
                form.tb_password.Text = CStr(13 * Now.Day * Now.Month * Now.Year * 3)
                form.tab_Main.SelectedIndex = 2
                Harness.AnswerMessages(Sub() form.cbt_Reset_Encoder_Customer.PerformClick())
                Assert.Contains("write 601/0 = 12000", line.Log)
                Assert.Equal("12", form.txt_IW_Position.Text)
                ' A mouse click resets once.
                Assert.Single(Harness.AnswerMessages(Sub() Harness.MouseClick(form.cbt_Reset_Encoder_Customer)))
            Finally
                form.Close()
            End Try
        End Using
    End Sub

End Class
