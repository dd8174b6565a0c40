''' <summary>
''' Starts the form through Harness, then checks its title, its five tab pages in order, and which
''' controls on the second page are visible before any option is checked.
''' </summary>
Public Class StartTests

    <Fact>
    Sub Start_Opens_The_Window_With_Five_Pages_And_Options_In_Their_Load_State()
        Dim form = Harness.Start()
        Try
            Assert.Equal("TordaRio - Tool   ---   Version: 2.49", form.Text)
            Assert.Equal(5, form.tab_Main.TabCount)
            ' The page names are compared element by element, so reordered tabs fail the test as
            ' well as missing ones.
            Assert.Equal({"pg_Connection", "pg_CustomerSettings", "pg_CustomerAdvancedSettings", "pg_Errors", "pg_Help"},
                         form.tab_Main.TabPages.Cast(Of TabPage)().Select(Function(p) p.Name).ToArray())
            ' No option is checked at start, so Load hid each option's controls.
            form.tab_Main.SelectedIndex = 1
            Assert.True(form.nud_PME_Pos_Eingefahren.Visible)
            Assert.False(form.nud_PME_Beschleunigung.Visible)
            Assert.False(form.btnJogLeft_slow.Visible)
            Assert.True(form.btnJogLeft.Visible)
        Finally
            ' Closing in Finally shuts the window even when an assertion throws, so a failed check
            ' does not leave it open.
            form.Close()
        End Try
    End Sub

End Class
