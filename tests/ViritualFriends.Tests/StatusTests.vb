Imports Mouths = ViritualFriends.My.Resources

''' <summary>
''' Sets one stat at a time on a started MainForm, calls UpdateLabels and checks the resulting label
''' and mouth picture. Mouth pictures are compared by size, since the form's image and the resource
''' are not the same object.
''' </summary>
Public Class StatusTests
    <Fact>
    Sub EachHappinessRangeHasItsTextAndMouth()
        Using Form = Started()
            ' Each level stands for its range: -2 shows "Sad", and 4 and above show "Probably on
            ' crack!".
            For Each Row In {(-3, "Scared", Mouths.MainMouthScared), (-2, "Sad", Mouths.MainMouthSad), (0, "Relaxed", Mouths.MainMouth),
                             (1, "Happy", Mouths.MainMouthSmile), (2, "Very happy", Mouths.MainMouthSmile), (3, "Agressive", Mouths.MainMouthObs),
                             (4, "Probably on crack!", Mouths.MainMouthSmile)}
                Settings.HappynessLevel = Row.Item1
                Form.UpdateLabels()
                Assert.Equal(Row.Item2, Form.lblHappyness.Text)
                Assert.Equal(Row.Item3.Size, Form.pbxMouth.Image.Size)
            Next
        End Using
    End Sub

    <Fact>
    Sub EachHealthHasItsTextAndMinusFourAndThreeSetTheEyeshadow()
        Using Form = Started()
            ' Only health -4 and -3 set the eyeshadow, to 2 and 1, and only -4 changes the mouth;
            ' health 0 shows "Average.", like 1.
            For Each Row In {(-4, "Almost dead", 2, Mouths.MainMouthScared), (-3, "Get a doctor!", 1, Mouths.MainMouth), (-2, "Bad", 0, Mouths.MainMouth),
                             (-1, "Sick...", 0, Mouths.MainMouth), (1, "Average.", 0, Mouths.MainMouth), (2, "Good!", 0, Mouths.MainMouth),
                             (3, "Great!", 0, Mouths.MainMouth), (4, "Impressive!", 0, Mouths.MainMouth), (0, "Average.", 0, Mouths.MainMouth)}
                ' The eyeshadow is cleared before each row, so that a value set by an earlier row
                ' cannot carry over into a later one.
                Settings.FriendEyeshadowLevel = 0
                Settings.FriendHealthLevel = Row.Item1
                Form.UpdateLabels()
                Assert.Equal(Row.Item2, Form.lblHealth.Text)
                Assert.Equal(Row.Item3, Settings.FriendEyeshadowLevel)
                Assert.Equal(Row.Item4.Size, Form.pbxMouth.Image.Size)
            Next
        End Using
    End Sub

    <Fact>
    Sub AnAgeTickAddsAnHour()
        Using Form = Started()
            ' Stopping the timer in its first tick limits the test to exactly one tick, so the age
            ' grows by one hour.
            AddHandler Form.TimerAge.Tick, Sub() Form.TimerAge.Stop()
            Form.TimerAge.Interval = 1
            Assert.True(WaitFor(Function() Not Form.TimerAge.Enabled))
            Assert.Equal(1, Settings.FriendAge)
            Assert.Equal("1 Hours old", Form.lblAge.Text)
        End Using
    End Sub
End Class
