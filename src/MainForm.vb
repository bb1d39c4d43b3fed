''' <summary>
''' Runs a virtual pet on one WinForms window whose state is kept in My.Settings: name, age, cash,
''' health, happiness, eyeshadow level and more. Buttons and menu items change those settings, and
''' UpdateLabels turns them into label text and a mouth image. Several handlers call UpdateLabels
''' after they change values. Three timers animate the form: TimerBlinkEye steps pgbBlinkEye through
''' blink frames picked by the eyeshadow level, TimerWeed steps pgbWeed through a smoking sequence
''' that ends by raising happiness, and TimerAge adds one to the age on each tick. The two progress
''' bars act as frame counters, and txtDev1 and txtDev2 hold short logs shown in the developer
''' panel.
''' </summary>
Public Class MainForm
    ''' <summary>
    ''' BlinkCycleEnd is the pgbBlinkEye value that ends a blink cycle, and BlinkInterval is the
    ''' last timer interval chosen, in ms. Both start at 50.
    ''' </summary>
    Public BlinkCycleEnd As Integer = 50
    Public BlinkInterval As Integer = 50


    ''' <summary>
    ''' Asks for a name only while FriendName is empty, which is the case after
    ''' RestartToolStripMenuItem_Click clears it. InputBox returns an empty string when nothing is
    ''' typed or Cancel is pressed. That costs one death point and stores "NO NAME", so the prompt
    ''' does not appear again on the next start. The labels are filled after the name is settled, so
    ''' lblName never shows the empty value.
    ''' </summary>
    Private Sub MainForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If My.Settings.FriendName = "" Then
            Dim Name
            Name = InputBox("Your friend does not have a name... Give him a name:")
            My.Settings.FriendName = Name
            If Name = "" Then
                MsgBox("Your friend still don't have a name... You are not nice!", MsgBoxStyle.Exclamation, "Viritual Friends")
                My.Settings.FriendDeathPoints = (My.Settings.FriendDeathPoints + 1)
                My.Settings.FriendName = "NO NAME"
            End If
        End If

        UpdateLabels()
        ' The blink timer runs for as long as the form exists, because nothing in this class stops
        ' it.
        TimerBlinkEye.Start()

        'Setup tooltips
        ttHelp.SetToolTip(btnSmokeWeed, "Buy some hot weed, it costs 500$")
        ' These prices are typed separately from the amounts checked and subtracted in
        ' btnSmokeWeed_Click and btnAsprin_Click, so a price change must be made in both places.
        ttHelp.SetToolTip(btnAsprin, "Buy some healing asprin, it costs 999$")

    End Sub

    ''' <summary>
    ''' Returns a value from Min up to Max - 1, because Random.Next excludes its upper bound;
    ''' GetRandom(50, 90) gives 50 to 89. Each call makes a new generator seeded from the clock.
    ''' </summary>
    Function GetRandom(ByVal Min As Integer, ByVal Max As Integer) As Integer
        Dim Generator As System.Random = New System.Random()
        Return Generator.Next(Min, Max)
    End Function

    ''' <summary>
    ''' Reacts only to the text "hei", in any letter case; any other command does nothing and the
    ''' text box keeps what was typed. For a greeting it logs the type and picks R. Only R = 1 or R
    ''' = 2 speaks; every other branch just logs its case number into txtDev1 with the same
    ''' append-and-drop step.
    ''' </summary>
    Private Sub btnEnter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEnter.Click
        If txtCommand.Text.ToLowerInvariant = "hei" Then

            txtDev1.Text &= vbCrLf & "Type - Greetings"
            ' Add a line, then drop the first one, so the log keeps a fixed number of lines.
            ' Example: "Type - Command" plus the new line makes two lines, and joining from index
            ' 1 keeps only the new one. The break is added as vbCrLf on every platform, so Split
            ' finds it.
            Dim strLines As String() = Split(txtDev1.Text, vbCrLf)
            txtDev1.Text = String.Join(vbCrLf, strLines, 1, strLines.Length - 1)


            Dim objVoice
            ' Created by late binding, so objVoice.speak is resolved at run time. The object is
            ' made on every greeting, including the cases that never speak.
            objVoice = CreateObject("SAPI.SpVoice")
            Dim R As Integer
            R = GetRandom(1, 20)

            If R = 1 Then

                objVoice.speak("Hello there!")
                ' A greeting adds two lines (type and case) and drops two in total, so the log
                ' keeps the same number of lines it had before.
                txtDev1.Text &= vbCrLf & "Case - 1"
                Dim strLines1 As String() = Split(txtDev1.Text, vbCrLf)
                txtDev1.Text = String.Join(vbCrLf, strLines1, 1, strLines1.Length - 1)
                'case 1
            ElseIf R = 2 Then

                objVoice.speak("Hi")
                txtDev1.Text &= vbCrLf & "Case - 2"
                Dim strLines2 As String() = Split(txtDev1.Text, vbCrLf)
                txtDev1.Text = String.Join(vbCrLf, strLines2, 1, strLines2.Length - 1)
                'case 2
            ElseIf R = 3 Then


                txtDev1.Text &= vbCrLf & "Case - 3"
                Dim strLines3 As String() = Split(txtDev1.Text, vbCrLf)
                txtDev1.Text = String.Join(vbCrLf, strLines3, 1, strLines3.Length - 1)
                'case 3
            ElseIf R = 4 Then


                txtDev1.Text &= vbCrLf & "Case - 4"
                Dim strLines4 As String() = Split(txtDev1.Text, vbCrLf)
                txtDev1.Text = String.Join(vbCrLf, strLines4, 1, strLines4.Length - 1)
                'case 4
            ElseIf R = 5 Then


                txtDev1.Text &= vbCrLf & "Case - 5"
                Dim strLines5 As String() = Split(txtDev1.Text, vbCrLf)
                txtDev1.Text = String.Join(vbCrLf, strLines5, 1, strLines5.Length - 1)
                'case 5
            ElseIf R = 6 Then


                txtDev1.Text &= vbCrLf & "Case - 6"
                Dim strLines6 As String() = Split(txtDev1.Text, vbCrLf)
                txtDev1.Text = String.Join(vbCrLf, strLines6, 1, strLines6.Length - 1)
                'case 6
            ElseIf R = 7 Then


                txtDev1.Text &= vbCrLf & "Case - 7"
                Dim strLines7 As String() = Split(txtDev1.Text, vbCrLf)
                txtDev1.Text = String.Join(vbCrLf, strLines7, 1, strLines7.Length - 1)
                'case 7
            ElseIf R = 8 Then


                txtDev1.Text &= vbCrLf & "Case - 8"
                Dim strLines8 As String() = Split(txtDev1.Text, vbCrLf)
                txtDev1.Text = String.Join(vbCrLf, strLines8, 1, strLines8.Length - 1)
                'case 8
            ElseIf R = 9 Then


                txtDev1.Text &= vbCrLf & "Case - 9"
                Dim strLines9 As String() = Split(txtDev1.Text, vbCrLf)
                txtDev1.Text = String.Join(vbCrLf, strLines9, 1, strLines9.Length - 1)
                'case 9
            ElseIf R = 10 Then


                txtDev1.Text &= vbCrLf & "Case - 10"
                Dim strLines10 As String() = Split(txtDev1.Text, vbCrLf)
                txtDev1.Text = String.Join(vbCrLf, strLines10, 1, strLines10.Length - 1)
                'case 10
            ElseIf R = 11 Then


                txtDev1.Text &= vbCrLf & "Case - 11"
                Dim strLines11 As String() = Split(txtDev1.Text, vbCrLf)
                txtDev1.Text = String.Join(vbCrLf, strLines11, 1, strLines11.Length - 1)
                'case 11
            ElseIf R = 12 Then


                txtDev1.Text &= vbCrLf & "Case - 12"
                Dim strLines12 As String() = Split(txtDev1.Text, vbCrLf)
                txtDev1.Text = String.Join(vbCrLf, strLines12, 1, strLines12.Length - 1)
                'case 12
            ElseIf R = 13 Then


                txtDev1.Text &= vbCrLf & "Case - 13"
                Dim strLines13 As String() = Split(txtDev1.Text, vbCrLf)
                txtDev1.Text = String.Join(vbCrLf, strLines13, 1, strLines13.Length - 1)
                'case 13
            ElseIf R = 14 Then


                txtDev1.Text &= vbCrLf & "Case - 14"
                Dim strLines14 As String() = Split(txtDev1.Text, vbCrLf)
                txtDev1.Text = String.Join(vbCrLf, strLines14, 1, strLines14.Length - 1)
                'case 14
            ElseIf R = 15 Then


                txtDev1.Text &= vbCrLf & "Case - 15"
                Dim strLines15 As String() = Split(txtDev1.Text, vbCrLf)
                txtDev1.Text = String.Join(vbCrLf, strLines15, 1, strLines15.Length - 1)
                'case 15
            ElseIf R = 16 Then


                txtDev1.Text &= vbCrLf & "Case - 16"
                Dim strLines16 As String() = Split(txtDev1.Text, vbCrLf)
                txtDev1.Text = String.Join(vbCrLf, strLines16, 1, strLines16.Length - 1)
                'case 16
            ElseIf R = 17 Then


                txtDev1.Text &= vbCrLf & "Case - 17"
                Dim strLines17 As String() = Split(txtDev1.Text, vbCrLf)
                txtDev1.Text = String.Join(vbCrLf, strLines17, 1, strLines17.Length - 1)
                'case 17
            ElseIf R = 18 Then


                txtDev1.Text &= vbCrLf & "Case - 18"
                Dim strLines18 As String() = Split(txtDev1.Text, vbCrLf)
                txtDev1.Text = String.Join(vbCrLf, strLines18, 1, strLines18.Length - 1)
                'case 18
            ElseIf R = 19 Then


                txtDev1.Text &= vbCrLf & "Case - 19"
                Dim strLines19 As String() = Split(txtDev1.Text, vbCrLf)
                txtDev1.Text = String.Join(vbCrLf, strLines19, 1, strLines19.Length - 1)
                'case 19
            ElseIf R = 20 Then


                txtDev1.Text &= vbCrLf & "Case - 20"
                Dim strLines20 As String() = Split(txtDev1.Text, vbCrLf)
                txtDev1.Text = String.Join(vbCrLf, strLines20, 1, strLines20.Length - 1)
                'case 20
            End If

        End If

    End Sub


    ''' <summary>
    ''' Adds one to the saved age on each tick and rewrites lblAge in the same format UpdateLabels
    ''' uses, so both produce the same text. How much real time one "hour" takes depends only on the
    ''' TimerAge interval.
    ''' </summary>
    Private Sub TimerAge_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerAge.Tick
        My.Settings.FriendAge = (My.Settings.FriendAge + 1)
        lblAge.Text = My.Settings.FriendAge & " Hours old"
    End Sub


    ''' <summary>
    ''' Blink animation. pgbBlinkEye counts frames (Maximum 200). Values 1 to 15 are drawn: 1 open,
    ''' 2 to 8 closing, 9 to 14 the same images in reverse, 15 open again. From 16 up to
    ''' BlinkCycleEnd nothing changes, so that stretch is the pause between blinks. Example:
    ''' BlinkCycleEnd 100 at 70 ms per tick gives about 7 seconds per cycle.
    ''' </summary>
    Private Sub TimerBlinkEye_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerBlinkEye.Tick
        ' Increment stops at Maximum instead of wrapping, so the counter only goes back to 0
        ' through the reset at the end of this handler.
        pgbBlinkEye.Increment(1)


        ' Each drawn frame picks one of three images by FriendEyeshadowLevel. A level outside 0 to
        ' 2 matches no branch and leaves the current image in place.
        If pgbBlinkEye.Value = 1 Then
            If My.Settings.FriendEyeshadowLevel = 0 Then
                pbxMainBody.Image = My.Resources.Main_wo_hair
            ElseIf My.Settings.FriendEyeshadowLevel = 1 Then
                pbxMainBody.Image = My.Resources.Main_wo2
            ElseIf My.Settings.FriendEyeshadowLevel = 2 Then
                pbxMainBody.Image = My.Resources.Main_wo3
            End If
        End If
        'Nesten Lukker øyne
        If pgbBlinkEye.Value = 2 Then
            If My.Settings.FriendEyeshadowLevel = 0 Then
                pbxMainBody.Image = My.Resources.Blink_Eyes_Default
            ElseIf My.Settings.FriendEyeshadowLevel = 1 Then
                pbxMainBody.Image = My.Resources.Blink_Eyes_Default_wEyeshadow
            ElseIf My.Settings.FriendEyeshadowLevel = 2 Then
                pbxMainBody.Image = My.Resources.Blink_Eyes_Default_wEyeshadow2
            End If
            ' The separate eye picture boxes are hidden while pbxMainBody shows the closing
            ' frames, and frame 15 shows them again. The two steps must stay paired, or the eyes
            ' stay hidden.
            pbxLeftEye.Visible = False
            pbxRightEye.Visible = False

            txtDev2.Text &= vbCrLf & "Performing Eyeblink"

        End If
        If pgbBlinkEye.Value = 3 Then
            If My.Settings.FriendEyeshadowLevel = 0 Then
                pbxMainBody.Image = My.Resources.Blink_Eyes_1
            ElseIf My.Settings.FriendEyeshadowLevel = 1 Then
                pbxMainBody.Image = My.Resources.Blink_Eyes_1_wEyeshadow
            ElseIf My.Settings.FriendEyeshadowLevel = 2 Then
                pbxMainBody.Image = My.Resources.Blink_Eyes_1_wEyeshadow2
            End If
        End If
        If pgbBlinkEye.Value = 4 Then
            If My.Settings.FriendEyeshadowLevel = 0 Then
                pbxMainBody.Image = My.Resources.Blink_Eyes_2
            ElseIf My.Settings.FriendEyeshadowLevel = 1 Then
                pbxMainBody.Image = My.Resources.Blink_Eyes_2_wEyeshadow
            ElseIf My.Settings.FriendEyeshadowLevel = 2 Then
                pbxMainBody.Image = My.Resources.Blink_Eyes_2_wEyeshadow2
            End If
        End If
        If pgbBlinkEye.Value = 5 Then
            If My.Settings.FriendEyeshadowLevel = 0 Then
                pbxMainBody.Image = My.Resources.Blink_Eyes_3
            ElseIf My.Settings.FriendEyeshadowLevel = 1 Then
                pbxMainBody.Image = My.Resources.Blink_Eyes_3_wEyeshadow
            ElseIf My.Settings.FriendEyeshadowLevel = 2 Then
                pbxMainBody.Image = My.Resources.Blink_Eyes_3_wEyeshadow2
            End If
        End If
        If pgbBlinkEye.Value = 6 Then
            If My.Settings.FriendEyeshadowLevel = 0 Then
                pbxMainBody.Image = My.Resources.Blink_Eyes_4
            ElseIf My.Settings.FriendEyeshadowLevel = 1 Then
                pbxMainBody.Image = My.Resources.Blink_Eyes_4_wEyeshadow
            ElseIf My.Settings.FriendEyeshadowLevel = 2 Then
                pbxMainBody.Image = My.Resources.Blink_Eyes_4_wEyeshadow2
            End If
        End If
        If pgbBlinkEye.Value = 7 Then
            If My.Settings.FriendEyeshadowLevel = 0 Then
                pbxMainBody.Image = My.Resources.Blink_Eyes_5
            ElseIf My.Settings.FriendEyeshadowLevel = 1 Then
                pbxMainBody.Image = My.Resources.Blink_Eyes_5_wEyeshadow
            ElseIf My.Settings.FriendEyeshadowLevel = 2 Then
                pbxMainBody.Image = My.Resources.Blink_Eyes_5_wEyeshadow2
            End If
        End If
        ' Frame 8 is the only one that uses image 6, the turning point of the blink. Frames 9 to
        ' 14 mirror frames 7 down to 2, so opening takes as many ticks as closing.
        If pgbBlinkEye.Value = 8 Then
            If My.Settings.FriendEyeshadowLevel = 0 Then
                pbxMainBody.Image = My.Resources.Blink_Eyes_6
            ElseIf My.Settings.FriendEyeshadowLevel = 1 Then
                pbxMainBody.Image = My.Resources.Blink_Eyes_6_wEyeshadow
            ElseIf My.Settings.FriendEyeshadowLevel = 2 Then
                pbxMainBody.Image = My.Resources.Blink_Eyes_6_wEyeshadow2
            End If
        End If
        If pgbBlinkEye.Value = 9 Then
            If My.Settings.FriendEyeshadowLevel = 0 Then
                pbxMainBody.Image = My.Resources.Blink_Eyes_5
            ElseIf My.Settings.FriendEyeshadowLevel = 1 Then
                pbxMainBody.Image = My.Resources.Blink_Eyes_5_wEyeshadow
            ElseIf My.Settings.FriendEyeshadowLevel = 2 Then
                pbxMainBody.Image = My.Resources.Blink_Eyes_5_wEyeshadow2
            End If
        End If
        If pgbBlinkEye.Value = 10 Then
            If My.Settings.FriendEyeshadowLevel = 0 Then
                pbxMainBody.Image = My.Resources.Blink_Eyes_4
            ElseIf My.Settings.FriendEyeshadowLevel = 1 Then
                pbxMainBody.Image = My.Resources.Blink_Eyes_4_wEyeshadow
            ElseIf My.Settings.FriendEyeshadowLevel = 2 Then
                pbxMainBody.Image = My.Resources.Blink_Eyes_4_wEyeshadow2
            End If
        End If
        If pgbBlinkEye.Value = 11 Then
            If My.Settings.FriendEyeshadowLevel = 0 Then
                pbxMainBody.Image = My.Resources.Blink_Eyes_3
            ElseIf My.Settings.FriendEyeshadowLevel = 1 Then
                pbxMainBody.Image = My.Resources.Blink_Eyes_3_wEyeshadow
            ElseIf My.Settings.FriendEyeshadowLevel = 2 Then
                pbxMainBody.Image = My.Resources.Blink_Eyes_3_wEyeshadow2
            End If
        End If
        If pgbBlinkEye.Value = 12 Then
            If My.Settings.FriendEyeshadowLevel = 0 Then
                pbxMainBody.Image = My.Resources.Blink_Eyes_2
            ElseIf My.Settings.FriendEyeshadowLevel = 1 Then
                pbxMainBody.Image = My.Resources.Blink_Eyes_2_wEyeshadow
            ElseIf My.Settings.FriendEyeshadowLevel = 2 Then
                pbxMainBody.Image = My.Resources.Blink_Eyes_2_wEyeshadow2
            End If
        End If
        If pgbBlinkEye.Value = 13 Then
            If My.Settings.FriendEyeshadowLevel = 0 Then
                pbxMainBody.Image = My.Resources.Blink_Eyes_1
            ElseIf My.Settings.FriendEyeshadowLevel = 1 Then
                pbxMainBody.Image = My.Resources.Blink_Eyes_1_wEyeshadow
            ElseIf My.Settings.FriendEyeshadowLevel = 2 Then
                pbxMainBody.Image = My.Resources.Blink_Eyes_1_wEyeshadow2
            End If
        End If
        If pgbBlinkEye.Value = 14 Then
            If My.Settings.FriendEyeshadowLevel = 0 Then
                pbxMainBody.Image = My.Resources.Blink_Eyes_Default
            ElseIf My.Settings.FriendEyeshadowLevel = 1 Then
                pbxMainBody.Image = My.Resources.Blink_Eyes_Default_wEyeshadow
            ElseIf My.Settings.FriendEyeshadowLevel = 2 Then
                pbxMainBody.Image = My.Resources.Blink_Eyes_Default_wEyeshadow2
            End If

        End If
        If pgbBlinkEye.Value = 15 Then
            If My.Settings.FriendEyeshadowLevel = 0 Then
                pbxMainBody.Image = My.Resources.Main_wo_hair
            ElseIf My.Settings.FriendEyeshadowLevel = 1 Then
                pbxMainBody.Image = My.Resources.Main_wo2
            ElseIf My.Settings.FriendEyeshadowLevel = 2 Then
                pbxMainBody.Image = My.Resources.Main_wo3
            End If
            ' Showing the eye boxes here undoes the hiding done at frame 2.
            pbxLeftEye.Visible = True
            pbxRightEye.Visible = True
            ' GetRandom excludes its upper bound, so BlinkCycleEnd is 50 to 169.
            BlinkCycleEnd = GetRandom(50, 170)
            ' Logging the chosen end value lets the developer panel show how long this cycle's
            ' pause will run.
            txtDev2.Text &= vbCrLf & "Performed Eyeblink - " & BlinkCycleEnd
            Dim strLines As String() = Split(txtDev2.Text, vbCrLf)
            txtDev2.Text = String.Join(vbCrLf, strLines, 1, strLines.Length - 1)

        End If
        ' BlinkCycleEnd must stay at or below pgbBlinkEye.Maximum (200), since Increment stops at
        ' Maximum and a larger value would never be reached. It is at least 50, so this test never
        ' falls on a drawn frame 1 to 15.
        If pgbBlinkEye.Value = BlinkCycleEnd Then
            ' The two random values apply at different times. BlinkCycleEnd, picked at frame 15,
            ' sets the pause of the current cycle. The interval picked here runs the whole next
            ' cycle. Example: if the next BlinkCycleEnd is 120 and this interval is 60 ms, the
            ' next cycle takes about 120 × 60 = 7.2 seconds.
            BlinkInterval = GetRandom(50, 90)
            TimerBlinkEye.Interval = BlinkInterval
            txtDev2.Text &= vbCrLf & "Timer1 Interval: - " & BlinkInterval
            Dim strLines As String() = Split(txtDev2.Text, vbCrLf)
            txtDev2.Text = String.Join(vbCrLf, strLines, 1, strLines.Length - 1)
            ' Setting the value to 0 makes the next Increment land on 1, which redraws the open
            ' face and starts the next blink.
            pgbBlinkEye.Value = 0
        End If
    End Sub

    ''' <summary>
    ''' The form closes only on Yes; No leaves the form and its timers running.
    ''' </summary>
    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        If MsgBox("Are you sure you want to exit?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Viritual Friends") = MsgBoxResult.Yes Then
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' The developer panel and TimerUpdateValues are switched together, so the raw-value labels
    ''' refresh only while the panel is visible. The check mark follows the panel.
    ''' </summary>
    Private Sub DeveloperModeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeveloperModeToolStripMenuItem.Click
        If pnlDeveloper.Visible = False Then
            pnlDeveloper.Visible = True
            DeveloperModeToolStripMenuItem.Checked = True
            TimerUpdateValues.Start()

        Else
            pnlDeveloper.Visible = False
            DeveloperModeToolStripMenuItem.Checked = False
            TimerUpdateValues.Stop()
        End If

    End Sub

    ''' <summary>
    ''' Flips pnlStauts and pnlCash, each from its own current visibility. The check mark is set
    ''' twice and ends up matching pnlCash, because that block runs last. Here Checked means hidden,
    ''' the reverse of the developer menu item.
    ''' </summary>
    Private Sub HideStatusfieldToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HideStatusfieldToolStripMenuItem.Click

        If Not pnlStauts.Visible Then
            pnlStauts.Visible = True
            HideStatusfieldToolStripMenuItem.Checked = False
        Else
            HideStatusfieldToolStripMenuItem.Checked = True
            pnlStauts.Visible = False
        End If

        If Not pnlCash.Visible Then
            pnlCash.Visible = True
            HideStatusfieldToolStripMenuItem.Checked = False
        Else
            HideStatusfieldToolStripMenuItem.Checked = True
            pnlCash.Visible = False
        End If

    End Sub

    ''' <summary>
    ''' Needs at least 500 cash, so exactly 500 succeeds and leaves 0. A purchase raises the
    ''' eyeshadow level and death points by one and lowers health by one. Labels are not refreshed
    ''' here; that happens when TimerWeed reaches its last frame and calls UpdateLabels.
    ''' </summary>
    Private Sub btnSmokeWeed_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSmokeWeed.Click
        If My.Settings.Cash < 500 Then
            NotEnoughCash()
        Else
            My.Settings.Cash = My.Settings.Cash - 500
            My.Settings.FriendEyeshadowLevel = (My.Settings.FriendEyeshadowLevel + 1)
            My.Settings.FriendDeathPoints = (My.Settings.FriendDeathPoints + 1)
            My.Settings.FriendHealthLevel = (My.Settings.FriendHealthLevel - 1)
            ' The clamp runs after the increment. From level 2 the sum is 3 and is set back to 2,
            ' so repeated purchases keep the heaviest images. The blink timer reads this level on
            ' its next drawn frames.
            If My.Settings.FriendEyeshadowLevel > 2 Then
                My.Settings.FriendEyeshadowLevel = 2
            End If
            ' The level was just raised, so a start value of 0, 1 or 2 is now 1 or 2, and
            ' TimerWeed is started in either case. The image set here is the same open face that
            ' blink frames 1 and 15 draw for that level.
            If My.Settings.FriendEyeshadowLevel = 0 Then
                pbxMainBody.Image = My.Resources.Main_wo_hair
            ElseIf My.Settings.FriendEyeshadowLevel = 1 Then
                TimerWeed.Start()
                pbxMainBody.Image = My.Resources.Main_wo2
            ElseIf My.Settings.FriendEyeshadowLevel = 2 Then
                pbxMainBody.Image = My.Resources.Main_wo3
                TimerWeed.Start()

            End If

        End If
    End Sub

    ''' <summary>
    ''' Uses the same at-least check as the weed button, with 999. It clears the eyeshadow level, so
    ''' the first image branch is taken, lowers happiness by one and raises health by one.
    ''' UpdateLabels runs whether or not the purchase went through. Example: at health -4, an
    ''' aspirin brings health to -3. UpdateLabels then sets the eyeshadow level to 1, and the next
    ''' blink frame 1 or 15 draws that level over the plain image chosen here.
    ''' </summary>
    Private Sub btnAsprin_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAsprin.Click
        If My.Settings.Cash < 999 Then
            NotEnoughCash()
        Else
            My.Settings.Cash = My.Settings.Cash - 999
            My.Settings.FriendEyeshadowLevel = 0
            My.Settings.HappynessLevel = (My.Settings.HappynessLevel - 1)
            My.Settings.FriendHealthLevel = (My.Settings.FriendHealthLevel + 1)
            If My.Settings.FriendEyeshadowLevel = 0 Then
                pbxMainBody.Image = My.Resources.Main_wo_hair
            ElseIf My.Settings.FriendEyeshadowLevel = 1 Then
                pbxMainBody.Image = My.Resources.Main_wo2
            ElseIf My.Settings.FriendEyeshadowLevel = 2 Then
                pbxMainBody.Image = My.Resources.Main_wo3
            End If

        End If
        UpdateLabels()
    End Sub

    'Types
    Function NotEnoughCash()
        ' Only shows the warning. It returns Nothing and the purchase handlers ignore the result,
        ' so nothing is charged or changed on that path.
        MsgBox("You don't have enough cash to buy this item.", MsgBoxStyle.Exclamation, "Viritual Friend")
        Return Nothing
    End Function


    ''' <summary>
    ''' Copies the saved values into the status labels and picks the mouth image and the happiness
    ''' and health texts. The happiness chain covers every integer: below -2 is scared, -2 and -1
    ''' are sad, 0 to 3 have one case each, and above 3 takes the last branch. It is called after
    ''' load, aspirin, cheats, restart and the end of the weed sequence.
    ''' </summary>
    Function UpdateLabels()
        lblName.Text = My.Settings.FriendName
        lblAge.Text = My.Settings.FriendAge & " Hours old"
        lblBMI.Text = My.Settings.FriendFatLevel
        lblFatLevel.Text = My.Settings.FriendFatLevel
        lblCash2.Text = My.Settings.Cash & " $"
        lblDeathPoints.Text = My.Settings.FriendDeathPoints
        lblEyeShadowLevel.Text = My.Settings.FriendEyeshadowLevel
        lblTanLevel.Text = My.Settings.FriendTanLevel

        'Health and happiness
        If My.Settings.HappynessLevel < -2 Then
            pbxMouth.Image = My.Resources.MainMouthScared
            lblHappyness.Text = "Scared"
        ElseIf My.Settings.HappynessLevel < 0 Then
            pbxMouth.Image = My.Resources.MainMouthSad
            lblHappyness.Text = "Sad"
        ElseIf My.Settings.HappynessLevel = 0 Then
            pbxMouth.Image = My.Resources.MainMouth
            lblHappyness.Text = "Relaxed"
        ElseIf My.Settings.HappynessLevel = 1 Then
            pbxMouth.Image = My.Resources.MainMouthSmile
            lblHappyness.Text = "Happy"
        ElseIf My.Settings.HappynessLevel = 2 Then
            pbxMouth.Image = My.Resources.MainMouthSmile
            lblHappyness.Text = "Very happy"
        ElseIf My.Settings.HappynessLevel = 3 Then
            pbxMouth.Image = My.Resources.MainMouthObs
            lblHappyness.Text = "Agressive"
        ElseIf My.Settings.HappynessLevel > 3 Then
            pbxMouth.Image = My.Resources.MainMouthSmile
            lblHappyness.Text = "Probably on crack!"
        End If

        ' This block runs after the happiness block, so health -4 overrides the mouth image chosen
        ' there. It also writes the saved FriendEyeshadowLevel (2 at -4, 1 at -3), which the blink
        ' animation then draws. Health 0, a new friend's, shows as 1 does. Values below -4 match no
        ' branch and leave lblHealth with its previous text.
        If My.Settings.FriendHealthLevel = -4 Then
            lblHealth.Text = "Almost dead"
            pbxMouth.Image = My.Resources.MainMouthScared
            My.Settings.FriendEyeshadowLevel = 2
        ElseIf My.Settings.FriendHealthLevel = -3 Then
            lblHealth.Text = "Get a doctor!"
            My.Settings.FriendEyeshadowLevel = 1
        ElseIf My.Settings.FriendHealthLevel = -2 Then
            lblHealth.Text = "Bad"
        ElseIf My.Settings.FriendHealthLevel = -1 Then
            lblHealth.Text = "Sick..."
        ElseIf My.Settings.FriendHealthLevel = 0 Or My.Settings.FriendHealthLevel = 1 Then
            lblHealth.Text = "Average."
        ElseIf My.Settings.FriendHealthLevel = 2 Then
            lblHealth.Text = "Good!"
        ElseIf My.Settings.FriendHealthLevel = 3 Then
            lblHealth.Text = "Great!"
        ElseIf My.Settings.FriendHealthLevel > 3 Then
            lblHealth.Text = "Impressive!"
        End If

        Return Nothing
    End Function

    ''' <summary>
    ''' Runs only between the two toggles in DeveloperModeToolStripMenuItem_Click. It shows raw
    ''' numbers such as HappynessLevel and FriendHealthLevel, which UpdateLabels shows only as
    ''' words.
    ''' </summary>
    Private Sub TimerUpdateValues_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerUpdateValues.Tick
        lblDeathPoints.Text = My.Settings.FriendDeathPoints
        lblCash.Text = My.Settings.Cash
        lblEyeShadowLevel.Text = My.Settings.FriendEyeshadowLevel
        lblHappynessLevel.Text = My.Settings.HappynessLevel
        lblFatLevel.Text = My.Settings.FriendFatLevel
        lblHealthLevel.Text = My.Settings.FriendHealthLevel
        lblTanLevel.Text = My.Settings.FriendTanLevel

    End Sub

    ''' <summary>
    ''' Steps pgbWeed one frame per tick. Frames 1 to 4 form one puff: mouth image and pbxWeed
    ''' shown, first smoke, swapped weed and smoke images, then back. Frames 5 to 8, 9 to 12 and 13
    ''' to 16 repeat this puff. Frame 17 hides the props, stops the timer, resets the counter, adds
    ''' 2 happiness and calls UpdateLabels. Only then do the purchase's health and death-point
    ''' changes appear on the labels.
    ''' </summary>
    Private Sub TimerWeed_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerWeed.Tick
        pgbWeed.Increment(1)

        If pgbWeed.Value = 1 Then
            pbxMouth.Image = My.Resources.Talk_Mouth_3
            pbxWeed.Visible = True
        ElseIf pgbWeed.Value = 2 Then
            pbxSmoke.Visible = True
            ' When CheckBox1 on the Preferences form is ticked, the eyes move up 5, 5 and 1 pixels
            ' at frames 2 to 4, and down 1, 5 and 5 at frames 15 to 17. The moves total 11 each
            ' way, so the eyes end where they started. Changing one offset needs a matching change
            ' on the other side.
            If Preferences.CheckBox1.Checked Then
                pbxLeftEye.Location = New Point(pbxLeftEye.Location.X, pbxLeftEye.Location.Y - 5)
                pbxRightEye.Location = New Point(pbxRightEye.Location.X, pbxRightEye.Location.Y - 5)
            End If

        ElseIf pgbWeed.Value = 3 Then
            pbxWeed.Image = My.Resources.Weed2
            pbxSmoke.Visible = False
            pbxSmoke2.Visible = True
            pbxMouth.Image = My.Resources.Talk_Mouth_4
            If Preferences.CheckBox1.Checked Then
                pbxLeftEye.Location = New Point(pbxLeftEye.Location.X, pbxLeftEye.Location.Y - 5)
                pbxRightEye.Location = New Point(pbxRightEye.Location.X, pbxRightEye.Location.Y - 5)
            End If

        ElseIf pgbWeed.Value = 4 Then
            pbxWeed.Image = My.Resources.Weed
            pbxSmoke.Visible = True
            pbxSmoke2.Visible = False
            pbxMouth.Image = My.Resources.Talk_Mouth_2
            If Preferences.CheckBox1.Checked Then
                pbxLeftEye.Location = New Point(pbxLeftEye.Location.X, pbxLeftEye.Location.Y - 1)
                pbxRightEye.Location = New Point(pbxRightEye.Location.X, pbxRightEye.Location.Y - 1)
            End If

        ElseIf pgbWeed.Value = 5 Then
            pbxMouth.Image = My.Resources.Talk_Mouth_3
            pbxWeed.Visible = True
        ElseIf pgbWeed.Value = 6 Then
            pbxSmoke.Visible = True

        ElseIf pgbWeed.Value = 7 Then
            pbxWeed.Image = My.Resources.Weed2
            pbxSmoke.Visible = False
            pbxSmoke2.Visible = True
            pbxMouth.Image = My.Resources.Talk_Mouth_4
        ElseIf pgbWeed.Value = 8 Then
            pbxWeed.Image = My.Resources.Weed
            pbxSmoke.Visible = True
            pbxSmoke2.Visible = False
            pbxMouth.Image = My.Resources.Talk_Mouth_2

        ElseIf pgbWeed.Value = 9 Then
            pbxMouth.Image = My.Resources.Talk_Mouth_3
            pbxWeed.Visible = True

        ElseIf pgbWeed.Value = 10 Then
            pbxSmoke.Visible = True
        ElseIf pgbWeed.Value = 11 Then
            pbxWeed.Image = My.Resources.Weed2
            pbxSmoke.Visible = False
            pbxSmoke2.Visible = True
            pbxMouth.Image = My.Resources.Talk_Mouth_4
        ElseIf pgbWeed.Value = 12 Then
            pbxWeed.Image = My.Resources.Weed
            pbxSmoke.Visible = True
            pbxSmoke2.Visible = False
            pbxMouth.Image = My.Resources.Talk_Mouth_2

        ElseIf pgbWeed.Value = 13 Then
            pbxMouth.Image = My.Resources.Talk_Mouth_3
            pbxWeed.Visible = True

        ElseIf pgbWeed.Value = 14 Then
            pbxSmoke.Visible = True
        ElseIf pgbWeed.Value = 15 Then
            pbxWeed.Image = My.Resources.Weed2
            pbxSmoke.Visible = False
            pbxSmoke2.Visible = True
            pbxMouth.Image = My.Resources.Talk_Mouth_4
            If Preferences.CheckBox1.Checked Then
                pbxLeftEye.Location = New Point(pbxLeftEye.Location.X, pbxLeftEye.Location.Y + 1)
                pbxRightEye.Location = New Point(pbxRightEye.Location.X, pbxRightEye.Location.Y + 1)
            End If

        ElseIf pgbWeed.Value = 16 Then
            pbxWeed.Image = My.Resources.Weed
            pbxSmoke.Visible = True
            pbxSmoke2.Visible = False
            pbxMouth.Image = My.Resources.Talk_Mouth_2
            If Preferences.CheckBox1.Checked Then
                pbxLeftEye.Location = New Point(pbxLeftEye.Location.X, pbxLeftEye.Location.Y + 5)
                pbxRightEye.Location = New Point(pbxRightEye.Location.X, pbxRightEye.Location.Y + 5)
            End If

        ElseIf pgbWeed.Value = 17 Then
            pbxWeed.Visible = False
            pbxMouth.Image = My.Resources.MainMouthSmile
            pbxSmoke.Visible = False
            pbxSmoke2.Visible = False
            If Preferences.CheckBox1.Checked Then
                pbxLeftEye.Location = New Point(pbxLeftEye.Location.X, pbxLeftEye.Location.Y + 5)
                pbxRightEye.Location = New Point(pbxRightEye.Location.X, pbxRightEye.Location.Y + 5)
            End If
            TimerWeed.Stop()

            ' Resetting to 0 after Stop means the next purchase starts again at frame 1.
            pgbWeed.Value = 0
            ' Each finished sequence adds 2 happiness. From 0, one smoke gives 2, shown as "Very
            ' happy"; a second smoke gives 4, which falls in the above-3 branch.
            My.Settings.HappynessLevel = My.Settings.HappynessLevel + 2
            UpdateLabels()
        End If


    End Sub

    ''' <summary>
    ''' Resets every saved value to its starting state, including 2000 cash, and clears the name so
    ''' MainForm_Load asks for a new one on the next start. UpdateLabels shows the reset values
    ''' before the form closes; health 0 and happiness 0 show as "Average." and "Relaxed".
    ''' </summary>
    Private Sub RestartToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RestartToolStripMenuItem.Click
        If MsgBox("Are you sure you want to restart? Restarting will delete old friend.", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Restart?") = MsgBoxResult.Yes Then
            My.Settings.FriendAge = 0
            My.Settings.FriendName = ""
            My.Settings.FriendDeathPoints = 0
            My.Settings.FriendHealthLevel = 0
            My.Settings.Cash = 2000
            My.Settings.HappynessLevel = 0
            My.Settings.FriendEyeshadowLevel = 0
            My.Settings.FriendTanLevel = 0
            My.Settings.FriendFatLevel = 0
            UpdateLabels()
            MsgBox("Game is reset. Application will close.", MsgBoxStyle.Information, "Viritual Friend")
            Me.Close()
        End If

    End Sub


    ''' <summary>
    ''' Accepts "givemoney" or "gm" and adds 10000 cash. Any other input, including the empty string
    ''' from Cancel, gets the not-found message with the input quoted back.
    ''' </summary>
    Private Sub EnterCheatToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EnterCheatToolStripMenuItem.Click
        Dim Cheat As Object
        Cheat = InputBox("Enter cheat: ")
        If Cheat = "givemoney" Or Cheat = "gm" Then
            My.Settings.Cash = My.Settings.Cash + 10000
            UpdateLabels()
        Else
            MsgBox("The cheat " & Cheat & " does not exist.", MsgBoxStyle.Exclamation, "Cheats")
        End If

    End Sub

    ''' <summary>
    ''' Opens the default Preferences instance. TimerWeed_Tick reads CheckBox1 on that same
    ''' instance, so a choice made there affects the next weed frames without a restart.
    ''' </summary>
    Private Sub PreferencesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PreferencesToolStripMenuItem.Click
        Preferences.Show()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
End Class
