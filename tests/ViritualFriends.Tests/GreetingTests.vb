''' <summary>
''' Types commands into a started MainForm and reads the developer log in txtDev1. Speech goes to
''' standard output, so Console.Out is swapped for a StringWriter and restored in the Finally block,
''' even after a failed assertion.
''' </summary>
Public Class GreetingTests
    <Fact>
    Sub HeiInAnyCaseLogsItsCaseAndCasesOneAndTwoSpeak()
        Dim Saved = Console.Out
        Dim Spoken As New IO.StringWriter()
        Console.SetOut(Spoken)
        Try
            Using Form = Started()
                Dim Tries = 0
                Dim N As Integer
                ' The case is drawn at random, so the loop alternates lower and upper case until
                ' case 1 or 2 comes after at least two tries, giving up after 500.
                Do
                    Spoken.GetStringBuilder().Clear()
                    Form.txtCommand.Text = If(Tries Mod 2 = 0, "hei", "HEI")
                    Form.btnEnter.PerformClick()
                    Dim Logged = Text.RegularExpressions.Regex.Match(Form.txtDev1.Text, "^Case - (\d+)$")
                    Assert.True(Logged.Success, Form.txtDev1.Text)
                    N = CInt(Logged.Groups(1).Value)
                    Assert.InRange(N, 1, 19)
                    ' Only cases 1 and 2 speak, as "Hello there!" and "Hi"; cases 3 to 19 leave
                    ' the output empty.
                    Assert.Equal(If(N = 1, "Hello there!", If(N = 2, "Hi", "")), Spoken.ToString().Trim())
                    Tries += 1
                Loop Until (N <= 2 AndAlso Tries > 1) OrElse Tries = 500
                Assert.InRange(N, 1, 2)
            End Using
        Finally
            Console.SetOut(Saved)
        End Try
    End Sub

    <Fact>
    Sub OtherTextLogsNothing()
        Using Form = Started()
            ' A leading space, an empty line and another word each count as no greeting.
            For Each Typed In {" hei", "", "hello"}
                Form.txtCommand.Text = Typed
                Form.btnEnter.PerformClick()
                Assert.Equal("Type - Command", Form.txtDev1.Text)
            Next
        End Using
    End Sub
End Class
