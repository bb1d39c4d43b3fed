''' <summary>
''' Starts the program as a user does, with settings reset. On a first start it asks for a name, and
''' an empty answer costs a death point.
''' </summary>
Public Class StartTests
    <Fact>
    Sub FirstStartAsksTheNameAndTheNextStartKeepsIt()
        ResetSettings()
        ' Saving the defaults means the later Reload shows only what the first run saved.
        Settings.Save()
        Dim Shown As String() = Nothing
        ' The first dialog takes the name, the second answers the exit question.
        Dim Seen = Answer("Ann", "OK", Nothing, "Yes")
        Run(Sub(Form)
                Shown = {Form.lblName.Text, Form.lblAge.Text, Form.lblHappyness.Text, Form.lblCash2.Text}
                Form.ExitToolStripMenuItem.PerformClick()
            End Sub)
        Assert.Equal({"Ann", "0 Hours old", "Relaxed", "2000 $"}, Shown)
        Assert.Equal(2, Seen.Count)

        Settings.Reload()
        Assert.Equal("Ann", Settings.FriendName)
        ' The second run asks nothing, since the name is already saved.
        Dim Again = Run(Sub(Form) Form.Close())
        Assert.Equal("Ann", Again.lblName.Text)
        Assert.Equal("2000 $", Again.lblCash2.Text)
    End Sub

    <Fact>
    Sub AnEmptyNameCostsADeathPoint()
        ResetSettings()
        ' An empty name brings two dialogs, each closed with OK.
        Dim Seen = Answer("", "OK", Nothing, "OK")
        Using Form As New MainForm()
            Form.Show()
            Assert.Equal("NO NAME", Form.lblName.Text)
        End Using
        Assert.Equal({"ViritualFriends", "Viritual Friends"}, Seen)
        Assert.Equal(1, Settings.FriendDeathPoints)
    End Sub
End Class
