''' <summary>
''' Clicks each item of MainForm's menu and checks its effect on the panels, the saved stats and the
''' window. Answer is called before each click that opens a modal dialog, because PerformClick does
''' not return until that dialog closes. Answer's timer keeps ticking inside the dialog's message
''' loop and presses the named button.
''' </summary>
Public Class MenuTests
    <Fact>
    Sub DeveloperModeShowsTheCurrentValuesUntilClickedAgain()
        Using Form = Started()
            Form.DeveloperModeToolStripMenuItem.PerformClick()
            Assert.Equal({True, True, True}, {Form.pnlDeveloper.Visible, Form.DeveloperModeToolStripMenuItem.Checked, Form.TimerUpdateValues.Enabled})
            ' The labels are refreshed by TimerUpdateValues, not at once, so the test waits for
            ' the cash label before reading the others.
            Settings.Cash = 1234
            Settings.HappynessLevel = 3
            Settings.FriendHealthLevel = -2
            Assert.True(WaitFor(Function() Form.lblCash.Text = "1234"))
            Assert.Equal({"3", "-2"}, {Form.lblHappynessLevel.Text, Form.lblHealthLevel.Text})

            Form.DeveloperModeToolStripMenuItem.PerformClick()
            Assert.Equal({False, False, False}, {Form.pnlDeveloper.Visible, Form.DeveloperModeToolStripMenuItem.Checked, Form.TimerUpdateValues.Enabled})
        End Using
    End Sub

    <Fact>
    Sub HideStatusfieldsHidesBothPanelsUntilClickedAgain()
        Using Form = Started()
            Form.HideStatusfieldToolStripMenuItem.PerformClick()
            Assert.Equal({False, False, True}, {Form.pnlStauts.Visible, Form.pnlCash.Visible, Form.HideStatusfieldToolStripMenuItem.Checked})
            Form.HideStatusfieldToolStripMenuItem.PerformClick()
            Assert.Equal({True, True, False}, {Form.pnlStauts.Visible, Form.pnlCash.Visible, Form.HideStatusfieldToolStripMenuItem.Checked})
        End Using
    End Sub

    <Fact>
    Sub RestartAsksThenResetsEveryStatAndCloses()
        ResetSettings()
        Dim Defaults = Stats()
        Using Form = Started()
            ' Every Integer stat is set to 9, so that a reset to the defaults shows in Stats.
            For Each Setting As SettingsProperty In Settings.Properties
                If Setting.PropertyType Is GetType(Integer) Then Settings(Setting.Name) = 9
            Next
            Dim Before = Stats()
            ' Pressing No must leave all stats as they were and keep the form open.
            Answer(Nothing, "No")
            Form.RestartToolStripMenuItem.PerformClick()
            Assert.Equal(Before, Stats())
            Assert.True(Form.Visible)

            ' Yes leads to a second dialog captioned "Viritual Friend", and after its OK all stats
            ' are back at their defaults and the form is disposed.
            Dim Seen = Answer(Nothing, "Yes", Nothing, "OK")
            Form.RestartToolStripMenuItem.PerformClick()
            Assert.Equal({"Restart?", "Viritual Friend"}, Seen)
            Assert.Equal(Defaults, Stats())
            Assert.True(Form.IsDisposed)
        End Using
    End Sub

    <Fact>
    Sub GivemoneyAndGmAdd10000EachTime()
        Using Form = Started()
            For Each Cheat In {"givemoney", "gm"}
                ' Each accepted cheat adds 10000 to the starting 2000, so two of them give 22000.
                Answer(Cheat, "OK")
                Form.EnterCheatToolStripMenuItem.PerformClick()
            Next
            Assert.Equal(22000, Settings.Cash)
            Assert.Equal("22000 $", Form.lblCash2.Text)
        End Using
    End Sub

    <Fact>
    Sub AnyOtherCheatDoesNotExist()
        Using Form = Started()
            For Each Cheat In {"GM", "", "money"}
                ' A wrong cheat opens a second dialog captioned "Cheats" and leaves the cash at
                ' 2000; matching is case sensitive, so "GM" fails.
                Dim Seen = Answer(Cheat, "OK", Nothing, "OK")
                Form.EnterCheatToolStripMenuItem.PerformClick()
                Assert.Equal("Cheats", Seen.Last())
                Assert.Equal(2000, Settings.Cash)
            Next
        End Using
    End Sub

    <Fact>
    Sub PreferencesOpensItsWindow()
        Using Form = Started()
            Form.PreferencesToolStripMenuItem.PerformClick()
            ' The Using disposes the Preferences window so it does not stay open for later tests.
            Using Window = Application.OpenForms.OfType(Of Preferences)().Single()
                Assert.True(Window.CheckBox1.Visible)
            End Using
        End Using
    End Sub

    <Fact>
    Sub ExitClosesOnlyOnYes()
        Using Form = Started()
            Answer(Nothing, "No")
            Form.ExitToolStripMenuItem.PerformClick()
            Assert.True(Form.Visible)
            Answer(Nothing, "Yes")
            Form.ExitToolStripMenuItem.PerformClick()
            Assert.True(Form.IsDisposed)
        End Using
    End Sub
End Class
