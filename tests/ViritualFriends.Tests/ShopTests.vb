''' <summary>
''' Buys weed and aspirin in a started MainForm and checks the price taken, the stats changed and
''' the smoking animation. The weed animation runs on TimerWeed until it disables itself. Whether
''' the eyes rise during it depends on CheckBox1 of the shared Preferences form, which is set before
''' the form starts.
''' </summary>
Public Class ShopTests
    <Fact>
    Sub SmokingWeedCosts500AndStartsTheAnimation()
        Using Form = Started()
            Form.btnSmokeWeed.PerformClick()
            ' From the starting 2000 cash, weed leaves 1500, raises the eyeshadow and death points
            ' by one and lowers health by one.
            Assert.Equal({1500, 1, 1, -1}, {Settings.Cash, Settings.FriendEyeshadowLevel, Settings.FriendDeathPoints, Settings.FriendHealthLevel})
            Assert.True(Form.TimerWeed.Enabled)
        End Using
    End Sub

    <Fact>
    Sub WeedSellsAtExactly500AndTheEyeshadowStopsAtTwo()
        Using Form = Started()
            Settings.Cash = 500
            ' With cash exactly 500 the sale still goes through, and an eyeshadow already at 2
            ' stays there.
            Settings.FriendEyeshadowLevel = 2
            Form.btnSmokeWeed.PerformClick()
            Assert.Equal({0, 2}, {Settings.Cash, Settings.FriendEyeshadowLevel})
            Assert.True(Form.TimerWeed.Enabled)
        End Using
    End Sub

    <Fact>
    Sub TheSmokingAnimationEndsHappierWithTheEyesWhereTheyBegan()
        ' The test runs once with moving eyes and once without.
        For Each Moving In {True, False}
            ViritualFriends.My.MyProject.Forms.Preferences.CheckBox1.Checked = Moving
            Using Form = Started()
                Dim Began = {Form.pbxLeftEye.Top, Form.pbxRightEye.Top}
                Dim Highest = Began
                Dim Ticks = 0
                AddHandler Form.TimerWeed.Tick,
                    Sub()
                        Ticks += 1
                        Highest = {Math.Min(Highest(0), Form.pbxLeftEye.Top), Math.Min(Highest(1), Form.pbxRightEye.Top)}
                    End Sub
                Form.btnSmokeWeed.PerformClick()
                Assert.True(WaitFor(Function() Not Form.TimerWeed.Enabled))

                ' The animation takes 17 ticks, lifts the eyes by at most 11 pixels when moving,
                ' and returns them to their starting tops.
                Assert.Equal(17, Ticks)
                Assert.Equal(0, Form.pgbWeed.Value)
                Assert.Equal(2, Settings.HappynessLevel)
                Assert.Equal("Very happy", Form.lblHappyness.Text)
                Assert.Equal(Began, {Form.pbxLeftEye.Top, Form.pbxRightEye.Top})
                Assert.Equal(Began.Select(Function(Top) If(Moving, Top - 11, Top)), Highest)
            End Using
        Next
    End Sub

    <Fact>
    Sub AspirinCosts999AndHeals()
        Using Form = Started()
            Settings.FriendEyeshadowLevel = 2
            Form.btnAsprin.PerformClick()
            ' 2000 minus 999 leaves 1001; aspirin clears the eyeshadow, lowers happiness to -1,
            ' shown as "Sad", and raises health to 1, shown as "Average.".
            Assert.Equal({1001, 0, -1, 1}, {Settings.Cash, Settings.FriendEyeshadowLevel, Settings.HappynessLevel, Settings.FriendHealthLevel})
            Assert.Equal({"1001 $", "Sad", "Average."}, {Form.lblCash2.Text, Form.lblHappyness.Text, Form.lblHealth.Text})
        End Using
    End Sub

    <Fact>
    Sub WithTooLittleCashTheShopSaysSoAndNothingChanges()
        Using Form = Started()
            ' 499 and 998 are each one below a price, so each purchase shows one dialog and
            ' changes nothing.
            Settings.Cash = 499
            Dim Before = Stats()
            Dim Seen = Answer(Nothing, "OK")
            Form.btnSmokeWeed.PerformClick()
            Assert.Equal({"Viritual Friend"}, Seen)
            Assert.Equal(Before, Stats())
            Assert.False(Form.TimerWeed.Enabled)

            Settings.Cash = 998
            Before = Stats()
            Seen = Answer(Nothing, "OK")
            Form.btnAsprin.PerformClick()
            Assert.Equal({"Viritual Friend"}, Seen)
            Assert.Equal(Before, Stats())
            Assert.Equal("998 $", Form.lblCash2.Text)
        End Using
    End Sub
End Class
