''' <summary>
''' Checks one eye blink of a started MainForm. A handler added to the blink timer records each
''' tick's progress value and whether both eyes show. The test then checks that the eyes hide for
''' ticks two to fourteen, that the cycle ends when the bar returns to 0, and that the developer log
''' holds two lines naming the cycle length and the next interval.
''' </summary>
Public Class BlinkTests
    <Fact>
    Sub ABlinkHidesTheEyesAndLogsItsDrawsInRange()
        Using Form = Started()
            Dim Frames As New List(Of Integer)
            Dim EyesShown As New List(Of Boolean)
            AddHandler Form.TimerBlinkEye.Tick,
                Sub()
                    Frames.Add(Form.pgbBlinkEye.Value)
                    EyesShown.Add(Form.pbxLeftEye.Visible AndAlso Form.pbxRightEye.Visible)
                End Sub
            ' An interval of 1 makes the blink run as fast as the timer allows; the form later
            ' sets the interval to BlinkInterval itself.
            Form.TimerBlinkEye.Interval = 1
            ' A zero after more than 15 ticks marks the end of one cycle.
            Assert.True(WaitFor(Function() Frames.LastOrDefault() = 0 AndAlso Frames.Count > 15))

            Assert.Equal(Enumerable.Range(1, 14), Frames.Take(14))
            Assert.Equal({True}, EyesShown.Take(1))
            Assert.DoesNotContain(True, EyesShown.Skip(1).Take(13))
            Assert.All(EyesShown.Skip(14), Sub(Shown) Assert.True(Shown))
            Dim Log = Form.txtDev2.Text.Split({vbCrLf}, StringSplitOptions.None)
            Assert.Equal(2, Log.Length)
            ' The number of recorded ticks equals BlinkCycleEnd, so the cycle is 50 to 169 ticks
            ' long.
            Assert.InRange(Form.BlinkCycleEnd, 50, 169)
            Assert.Equal(Form.BlinkCycleEnd, Frames.Count)
            Assert.Equal("Performed Eyeblink - " & Form.BlinkCycleEnd, Log(0))
            Assert.InRange(Form.BlinkInterval, 50, 89)
            Assert.Equal("Timer1 Interval: - " & Form.BlinkInterval, Log(1))
            Assert.Equal(Form.BlinkInterval, Form.TimerBlinkEye.Interval)
        End Using
    End Sub
End Class
