<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives the program as a user does: its settings, a started MainForm, the dialogs it opens and
''' its timers.
''' </summary>
Module Game
    ReadOnly Property Settings As ViritualFriends.My.MySettings
        Get
            Return ViritualFriends.My.MySettings.Default
        End Get
    End Property

    ''' <summary>Sets every saved stat back to its default, as on a first start.</summary>
    Sub ResetSettings()
        For Each Setting As SettingsProperty In Settings.Properties
            Settings(Setting.Name) = Convert.ChangeType(Setting.DefaultValue, Setting.PropertyType)
        Next
    End Sub

    ''' <summary>Every saved stat with its value, in the order of their names.</summary>
    Function Stats() As String
        Dim Names = Settings.Properties.Cast(Of SettingsProperty)().Select(Function(Setting) Setting.Name).OrderBy(Function(Name) Name)
        Return String.Join(", ", Names.Select(Function(Name) Name & "=" & CStr(Settings(Name))))
    End Function

    ''' <summary>A shown MainForm whose friend already has a name, so it asks for none.</summary>
    Function Started() As MainForm
        ResetSettings()
        Settings.FriendName = "Bob"
        Dim Form As New MainForm()
        Form.Show()
        Return Form
    End Function

    ''' <summary>
    ''' Runs the program as its start does, with Job done once the main window shows, and returns
    ''' that window after the program has ended.
    ''' </summary>
    Function Run(ByVal Job As Action(Of MainForm)) As MainForm
        Dim Form = ViritualFriends.My.MyProject.Forms.MainForm
        AddHandler Form.Shown, Sub() Job(Form)
        ViritualFriends.My.MyProject.Application.Run(New String() {})
        Return Form
    End Function

    ''' <summary>
    ''' Answers the dialogs that open next. Replies come in pairs: the text to type (Nothing
    ''' for none) and the button to press. Returns the captions of the dialogs answered. It gives
    ''' up after five seconds.
    ''' </summary>
    Function Answer(ByVal ParamArray Replies As String()) As List(Of String)
        Dim Captions As New List(Of String)
        Dim Clock As New Timer With {.Interval = 20}
        Dim Until = Date.Now.AddSeconds(5)
        AddHandler Clock.Tick,
            Sub()
                If Date.Now > Until Then Clock.Stop()
                For Each Dialog As Form In Application.OpenForms
                    Dim Button = Controls(Of Button)(Dialog).FirstOrDefault(Function(B) B.Text.Replace("&", "") = Replies(Captions.Count * 2 + 1))
                    If Button Is Nothing Then Continue For
                    If Replies(Captions.Count * 2) IsNot Nothing Then Controls(Of TextBox)(Dialog).Single().Text = Replies(Captions.Count * 2)
                    Captions.Add(Dialog.Text)
                    If Captions.Count * 2 = Replies.Length Then Clock.Stop()
                    Button.PerformClick()
                    Exit For
                Next
            End Sub
        Clock.Start()
        Return Captions
    End Function

    Function Controls(Of T As Control)(ByVal Parent As Control) As IEnumerable(Of T)
        Dim Children = Parent.Controls.Cast(Of Control)()
        Return Children.OfType(Of T)().Concat(Children.SelectMany(Function(C) Controls(Of T)(C)))
    End Function

    ''' <summary>
    ''' Closes a dialog that no answer took within two ticks, so that a test meeting a dialog it
    ''' did not expect fails instead of waiting for ever.
    ''' </summary>
    Private WithEvents Guard As New Timer With {.Interval = 2000, .Enabled = True}
    Private Unanswered As New List(Of Form)

    Private Sub Guard_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Guard.Tick
        Dim Dialogs = Application.OpenForms.Cast(Of Form)().Where(Function(Dialog) Dialog.Modal).ToList()
        For Each Dialog In Dialogs.Intersect(Unanswered).ToList()
            Dialog.Close()
        Next
        Unanswered = Dialogs
    End Sub

    ''' <summary>Lets the window's timers run until Done holds, for ten seconds at the most.</summary>
    Function WaitFor(ByVal Done As Func(Of Boolean)) As Boolean
        Dim Until = Date.Now.AddSeconds(10)
        While Not Done() AndAlso Date.Now < Until
            Application.DoEvents()
            Threading.Thread.Sleep(5)
        End While
        Return Done()
    End Function
End Module
