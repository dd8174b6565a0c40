''' <summary>
''' Checks that tab pages open only at the password level they need. The tests type into tb_password
''' and read the form's private level fields through Harness. The special value is derived from the
''' current date. Three times it gives level 2 with five pages, and the value itself also inserts
''' the cylinder page as the sixth. Refusals are caught as message-box texts through SelectPage, and
''' the bus page and the level's timeout are checked the same way.
''' </summary>
Public Class AccessTests

    ''' <summary>
    ''' Computed once when the class loads, as 13 times the current day, month and year; the tests
    ''' type it, or three times it, as decimal text.
    ''' </summary>
    Private Shared ReadOnly SpecialPassword As Integer = 13 * Now.Day * Now.Month * Now.Year

    Private Shared Function SelectPage(ByVal form As TordaRio.frm_WelletraTool, ByVal index As Integer) As List(Of String)
        ' SelectedIndex is set inside AnswerMessages so a refusal box is closed and its text
        ' returned; an empty list means the page opened without any message.
        Return Harness.AnswerMessages(Sub() form.tab_Main.SelectedIndex = index)
    End Function

    <Fact>
    Sub Pages_Open_Only_With_The_Days_Password_For_Their_Level()
        Dim form = Harness.Start()
        Try
            ' With no password the refusal comes as exactly one box, and the selection falls back
            ' to page 0.
            Dim refused = SelectPage(form, 2)
            Assert.Contains("Unable to load this tab.", refused.Single())
            Assert.Equal(0, form.tab_Main.SelectedIndex)

            form.tb_password.Text = "12345"
            ' Any number other than the derived ones is expected to leave password_level at 0.
            Assert.Equal(0, Harness.Member(form, "password_level"))

            form.tb_password.Text = CStr(SpecialPassword * 3)
            Assert.Empty(SelectPage(form, 2))
            Assert.Equal(2, form.tab_Main.SelectedIndex)
            Assert.Equal(5, form.tab_Main.TabCount)

            ' Switching to the plain value must add the cylinder page at index 5, which can then
            ' be selected without a message.
            form.tb_password.Text = CStr(SpecialPassword)
            Assert.Equal(6, form.tab_Main.TabCount)
            Assert.Same(form.pg_CylinderSettings, form.tab_Main.TabPages(5))
            Assert.Empty(SelectPage(form, 5))
            Assert.Equal(5, form.tab_Main.SelectedIndex)
        Finally
            form.Close()
        End Try
    End Sub

    <Fact>
    Sub Bus_Controlled_Shows_The_Bus_Page_At_Index_3_For_Level_2()
        Dim form = Harness.Start()
        Try
            ' Checking the box inserts the bus page at index 3; at level 0 selecting it gives one
            ' refusal, at level 2 it opens, and unchecking removes it again.
            form.cb_Bus_Controlled.Checked = True
            Assert.Same(form.pg_BusParameter, form.tab_Main.TabPages(3))
            Assert.Single(SelectPage(form, 3))
            form.tb_password.Text = CStr(SpecialPassword * 3)
            Assert.Empty(SelectPage(form, 3))
            Assert.Equal(3, form.tab_Main.SelectedIndex)
            form.cb_Bus_Controlled.Checked = False
            Assert.DoesNotContain(form.pg_BusParameter, form.tab_Main.TabPages.Cast(Of TabPage)())
        Finally
            form.Close()
        End Try
    End Sub

    <Fact>
    Sub The_Level_Drops_And_The_Box_Clears_After_Ten_Minutes_Of_Ticks()
        Dim form = Harness.Start()
        Try
            form.tb_password.Text = CStr(SpecialPassword * 3)
            Assert.Equal(1200, Harness.Member(form, "password_reset_value"))
            ' The counter is set straight to the limit read above, 1200. The first tick still
            ' keeps level 2, and the second drops it to 0 and empties the box.
            Harness.SetMember(form, "password_reset_counter", 1200)
            Harness.Tick(form)
            Assert.Equal(2, Harness.Member(form, "password_level"))
            Harness.Tick(form)
            Assert.Equal(0, Harness.Member(form, "password_level"))
            Assert.Equal("", form.tb_password.Text)
        Finally
            form.Close()
        End Try
    End Sub

    <Fact>
    Sub A_Password_Typed_Across_Refresh_Ticks_Stays_In_The_Box()
        Using line As New DriveLine()
            Dim form = Harness.Connected(line)
            Try
                Dim password As String = CStr(SpecialPassword * 3)
                ' Only the first three digits are typed before two refresh ticks, so a refresh
                ' must not clear the partial text; appending the rest then gives level 2.
                form.tb_password.Text = password.Substring(0, 3)
                Harness.Tick(form)
                Harness.Tick(form)
                form.tb_password.Text &= password.Substring(3)
                Assert.Equal(2, Harness.Member(form, "password_level"))
            Finally
                form.Close()
            End Try
        End Using
    End Sub

End Class
