''' <summary>
''' Checks that the option checkboxes are packed into two numbers, stored in thousands at 613/54 and
''' 613/21, and unpacked again on connect. It also checks that an option shows its controls only
''' while checked, and that each CAS box mirrors its twin. The CAS pair is judged by the page that
''' is selected. Calculation is triggered by calling the private calculate_option_to_Value and
''' reading option_value and option_value_1.
''' </summary>
Public Class OptionTests

    <Fact>
    Sub Option_Numbers_Go_Round_Trip_Through_The_Drive()
        ' speed (128), acceleration (512), slow motion (2048); two speeds (1) and encoder on motor shaft (8)
        Using line As New DriveLine("613 54 2688000", "613 21 9000")
            ' Connecting reads the two numbers: 2688000 is 2688 = 128 + 512 + 2048, and 9000 is 9
            ' = 1 + 8, which checks the boxes listed below.
            Dim form = Harness.Connected(line)
            Try
                Dim checkedBoxes = form.gb_AdditionalFunctions.Controls.OfType(Of CheckBox)().Where(Function(c) c.Checked).Select(Function(c) c.Name).OrderBy(Function(n) n)
                Assert.Equal({"cb_encoder_on_motor_shaft", "cb_FC_535E", "cb_option_acceleration", "cb_option_slow_motion", "cb_option_speed"}, checkedBoxes.ToArray())
                Assert.True(form.cb_Option_2_different_Speeds.Checked)

                form.cb_option_acceleration.Checked = False
                form.cb_option_2_DO.Checked = True
                form.cb_unit_without_actuator.Checked = True
                Harness.CallPrivate(form, "cbt_WelletraSett_Send_Click", form, EventArgs.Empty)
                ' Dropping acceleration takes 2688 to 2176; the two newly checked boxes together
                ' add 64 here, giving 2240, and 16 to the second number, 9 to 25.
                Assert.Contains("write 613/54 = 2240000", line.Log)
                Assert.Contains("write 613/21 = 25000", line.Log)
                form.cbt_Serial_Disconnect.PerformClick()
            Finally
                form.Close()
            End Try
            ' Drive's memory lives as long as the DriveLine, so a second connection reads back
            ' what the first one sent; the first form disconnects before closing.
            Dim again = Harness.Connected(line)
            Try
                Assert.False(again.cb_option_acceleration.Checked)
                Assert.True(again.cb_option_2_DO.Checked)
                Assert.True(again.cb_unit_without_actuator.Checked)
                Assert.True(again.cb_option_slow_motion.Checked)
            Finally
                again.Close()
            End Try
        End Using
    End Sub

    <Fact>
    Sub An_Option_Shows_Its_Controls_Only_While_Checked()
        Dim form = Harness.Start()
        Try
            form.tab_Main.SelectedIndex = 1
            form.cb_option_acceleration.Checked = True
            ' The acceleration box's controls are expected to appear and vanish with it, and so
            ' are those of the eight-position box.
            Assert.True(form.nud_PME_Beschleunigung.Visible)
            Assert.True(form.lbl_PME_Verzoegerung.Visible)
            form.cb_option_acceleration.Checked = False
            Assert.False(form.nud_PME_Beschleunigung.Visible)
            Assert.False(form.lbl_PME_Verzoegerung.Visible)
            form.cb_8_prog_positions.Checked = True
            Assert.True(form.nud_PME_Pos8.Visible)
            form.cb_8_prog_positions.Checked = False
            Assert.False(form.nud_PME_Pos8.Visible)
        Finally
            form.Close()
        End Try
    End Sub

    <Fact>
    Sub A_CAS_Box_And_Its_Twin_Are_One_Bit_Taken_From_The_Active_Page()
        Dim form = Harness.Start()
        Try
            form.cb_option_Digital_Output_Error.Checked = True
            Harness.CallPrivate(form, "calculate_option_to_Value")
            Assert.True(form.cb_option_Digital_Output_Error_CAS.Checked)
            ' Checking the plain box also checks its CAS twin and sets 8192 in option_value.
            Assert.Equal(8192, Harness.Member(form, "option_value"))

            form.tb_password.Text = CStr(13 * Now.Day * Now.Month * Now.Year * 3)
            form.tab_Main.SelectedIndex = 2
            ' On page 2 the CAS boxes are the source. Clearing the error twin clears the plain box
            ' and option_value, and the torque-limit twin sets 4 in option_value_1.
            form.cb_option_Digital_Output_Error_CAS.Checked = False
            form.cb_option_Digital_Output_Torque_Limit_CAS.Checked = True
            Harness.CallPrivate(form, "calculate_option_to_Value")
            Assert.False(form.cb_option_Digital_Output_Error.Checked)
            Assert.Equal(0, Harness.Member(form, "option_value"))
            Assert.Equal(4, Harness.Member(form, "option_value_1"))
        Finally
            form.Close()
        End Try
    End Sub

End Class
