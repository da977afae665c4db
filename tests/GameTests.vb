Imports System.Reflection

''' <summary>
''' One test a job of the game, driven as the running game drives it: menu items by PerformClick,
''' timers and pictures by raising their Tick and Click events on the form.
''' </summary>
Public Class GameTests

    <Fact>
    Public Sub StartCreatesForm1WithItsIconAndAliens()
        Dim app As New Global.Aliens.My.MyApplication
        ' Runs the protected start-up hook that the application framework would run, so Form1 is
        ' built the way the program builds it at launch.
        CallProtected(app, "OnCreateMainForm")
        Dim form As Aliens.Form1 = Global.Aliens.My.MyProject.Forms.Form1
        Assert.NotNull(form.Icon)
        Assert.NotNull(form.PictureBox1.BackgroundImage)
        Assert.NotNull(form.PictureBox2.BackgroundImage)
        ' The default instance lives outside a Using block, so it is disposed by hand.
        form.Dispose()
    End Sub

    <Fact>
    Public Sub TitleSpellsAliensThenSettlesInLime()
        Using form As New Aliens.Form1
            ' Timers pair by index with the text expected after each tick: timer i must leave
            ' Label1 showing texts(i) and must have stopped timer i-1, and the seventh tick
            ' empties the label.
            Dim timers = {form.Timer1, form.Timer2, form.Timer3, form.Timer4, form.Timer5, form.Timer6, form.Timer7}
            Dim texts = {"A", "Al", "Ali", "Alie", "Alien", "Aliens", ""}
            For i = 0 To 6
                CallProtected(timers(i), "OnTick", EventArgs.Empty)
                Assert.Equal(texts(i), form.Label1.Text)
                If i > 0 Then Assert.False(timers(i - 1).Enabled)
            Next
            ' Timer0 closes the sequence by restoring the whole word in lime, with both it and
            ' Timer7 left stopped.
            CallProtected(form.Timer0, "OnTick", EventArgs.Empty)
            Assert.Equal("Aliens", form.Label1.Text)
            Assert.Equal(Color.Lime, form.Label1.ForeColor)
            Assert.False(form.Timer0.Enabled Or form.Timer7.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub NewGameShowsTheBoardAndStartsTheTimers()
        Using form As New Aliens.Form1
            ' The form is shown first because a control on a hidden form reads back Visible as
            ' false.
            form.Show()
            ' A non-zero score is planted so the test can see New Game reset it to 0.
            form.Label2.Text = "45"
            form.NewGameToolStripMenuItem.PerformClick()
            Assert.Equal("0", form.Label2.Text)
            Assert.Equal("100", form.Label3.Text)
            Assert.Equal(100, form.ProgressBar1.Value)
            Assert.Equal(Color.Lime, form.ProgressBar1.ForeColor)
            Assert.True(form.Panel1.Visible And form.PictureBox1.Visible And form.PictureBox2.Visible)
            Assert.False(form.Label1.Visible)
            Assert.True(form.PauseToolStripMenuItem.Enabled)
            Assert.False(form.PlayToolStripMenuItem.Enabled)
            Assert.True(form.Timer8.Enabled And form.Timer9.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub AliensJumpWithinTheBoard()
        Using form As New Aliens.Form1
            ' A single jump tick must keep both aliens inside these ranges.
            CallProtected(form.Timer8, "OnTick", EventArgs.Empty)
            For Each alien In {form.PictureBox1, form.PictureBox2}
                Assert.InRange(alien.Top, 0, 300)
                Assert.InRange(alien.Left, 0, 500)
            Next
        End Using
    End Sub

    <Fact>
    Public Sub ShootingScoresFifteenForTheBigAlienAndThirtyForTheSmall()
        Using form As New Aliens.Form1
            ' Clicks are raised on a fresh form without New Game: 0 + 15 = 15, then 15 + 30 = 45.
            CallProtected(form.PictureBox1, "OnClick", EventArgs.Empty)
            Assert.Equal("15", form.Label2.Text)
            CallProtected(form.PictureBox2, "OnClick", EventArgs.Empty)
            Assert.Equal("45", form.Label2.Text)
        End Using
    End Sub

    <Fact>
    Public Sub CountdownRecoloursTheBarAndTheEndKeepsOnlyABetterRecord()
        ' Values at which the bar changes colour; between them it keeps the colour of the last
        ' threshold passed, starting from lime.
        Dim colours As New Dictionary(Of Integer, Color) From {
            {70, Color.GreenYellow}, {50, Color.Yellow}, {40, Color.Gold}, {35, Color.Orange},
            {30, Color.DarkOrange}, {20, Color.Coral}, {15, Color.OrangeRed}, {5, Color.Red}}
        Using form As New Aliens.Form1
            form.Show()
            ' A stored record of 90 is beaten by the first game's 105 and must then survive the
            ' second game's 50.
            form.Label4.Text = "90"
            For Each score In {"105", "50"}
                form.NewGameToolStripMenuItem.PerformClick()
                Dim colour = Color.Lime
                ' From 100, each Timer9 tick takes one off both the bar and Label3, so 99 ticks
                ' reach 1; at 35 the bar must be Orange, which lasts until 30 turns it DarkOrange.
                For value = 99 To 1 Step -1
                    CallProtected(form.Timer9, "OnTick", EventArgs.Empty)
                    Assert.Equal(value, form.ProgressBar1.Value)
                    Assert.Equal(CStr(value), form.Label3.Text)
                    If colours.ContainsKey(value) Then colour = colours(value)
                    Assert.Equal(colour, form.ProgressBar1.ForeColor)
                    If value = 90 Then
                        ' Clicking the bar mid-countdown must turn its background red.
                        CallProtected(form.ProgressBar1, "OnClick", EventArgs.Empty)
                        Assert.Equal(Color.Red, form.ProgressBar1.BackColor)
                    End If
                Next
                ' The score is set just before the hundredth tick, which ends the game with a
                ' single box saying "You score …", hides both aliens and stops the timer and
                ' Pause.
                form.Label2.Text = score
                Assert.Equal({"You score " & score}, Answer(Sub() CallProtected(form.Timer9, "OnTick", EventArgs.Empty)))
                Assert.False(form.Timer9.Enabled Or form.PictureBox1.Visible Or form.PictureBox2.Visible Or
                             form.PauseToolStripMenuItem.Enabled)
                ' After both games the record reads 105, because 105 beat 90 but 50 did not beat
                ' 105.
                Assert.Equal("105", form.Label4.Text)
            Next
        End Using
    End Sub

    <Fact>
    Public Sub LevelsSetTheJumpInterval()
        Using form As New Aliens.Form1
            ' 800 is the interval before any level is chosen, and each level item replaces it.
            Assert.Equal(800, form.Timer8.Interval)
            form.EasyToolStripMenuItem.PerformClick()
            Assert.Equal(1000, form.Timer8.Interval)
            form.NormalToolStripMenuItem.PerformClick()
            Assert.Equal(650, form.Timer8.Interval)
            form.HardToolStripMenuItem.PerformClick()
            Assert.Equal(300, form.Timer8.Interval)
        End Using
    End Sub

    <Fact>
    Public Sub PauseStopsTheGameAndPlayResumesIt()
        Using form As New Aliens.Form1
            form.NewGameToolStripMenuItem.PerformClick()
            form.PauseToolStripMenuItem.PerformClick()
            ' Pause and Play mirror each other: exactly one of the two items is enabled, and both
            ' timers follow Play.
            Assert.False(form.Timer8.Enabled Or form.Timer9.Enabled Or form.PauseToolStripMenuItem.Enabled)
            Assert.True(form.PlayToolStripMenuItem.Enabled)
            form.PlayToolStripMenuItem.PerformClick()
            Assert.True(form.Timer8.Enabled And form.Timer9.Enabled And form.PauseToolStripMenuItem.Enabled)
            Assert.False(form.PlayToolStripMenuItem.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub SaveRecordWritesTheRecordThatLoadRecordShows()
        ' A unique name in the temp folder keeps repeated or parallel runs from sharing a record
        ' file.
        Dim path = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString() & ".Aliens")
        Using form As New Aliens.Form1
            form.Label4.Text = "105"
            ' With FileName preset, the dialog that Answer accepts returns this path.
            form.SaveFileDialog1.FileName = path
            ' Saving a non-zero record shows no message box and writes the label text as the whole
            ' file.
            Assert.Empty(Answer(Sub() form.SaveRecordToolStripMenuItem.PerformClick()))
            Assert.Equal("105", IO.File.ReadAllText(path))
            Assert.Equal("105", form.Label4.Text)
            form.OpenFileDialog1.FileName = path
            ' Loading reports the record it read in a message box.
            Assert.Equal({"105"}, Answer(Sub() form.LoadRecordToolStripMenuItem.PerformClick()))
        End Using
        IO.File.Delete(path)
    End Sub

    <Fact>
    Public Sub SaveRecordOfZeroOrCancelledWritesNothing()
        Dim path = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString() & ".Aliens")
        Using form As New Aliens.Form1
            form.SaveFileDialog1.FileName = path
            ' With Label4 still at its starting 0, saving is refused with an error box.
            Assert.Equal({"Error!!!"}, Answer(Sub() form.SaveRecordToolStripMenuItem.PerformClick()))
            Assert.Equal("0", form.Label4.Text)
            form.Label4.Text = "105"
            ' accept:=False presses the dialog's cancel button, so a valid record still writes
            ' nothing.
            Assert.Empty(Answer(Sub() form.SaveRecordToolStripMenuItem.PerformClick(), accept:=False))
            Assert.Equal("105", form.Label4.Text)
        End Using
        ' Neither attempt may have created the file.
        Assert.False(IO.File.Exists(path))
    End Sub

    <Fact>
    Public Sub AboutOpensTheDialogBesideTheGameAndOkClosesIt()
        Using form As New Aliens.Form1
            ' Two passes show that a closed dialog leaves nothing behind and that About can open a
            ' fresh one.
            For Each time In {1, 2}
                form.AboutToolStripMenuItem.PerformClick()
                Dim dialog = Application.OpenForms.OfType(Of Aliens.Dialog1).Single()
                Assert.True(dialog.Visible)
                ' Not modal, so PerformClick returns while the dialog is still open.
                Assert.False(dialog.Modal)
                dialog.OK_Button.PerformClick()
                ' Closing a modelessly shown form disposes it, which is why the second pass finds
                ' exactly one Dialog1.
                Assert.True(dialog.IsDisposed)
            Next
        End Using
    End Sub

    ' Calls a protected member: a timer's tick, a control's click, the program's start.
    Private Sub CallProtected(target As Object, name As String, ParamArray args() As Object)
        ' NonPublic with Instance also finds protected members inherited from Timer or Control,
        ' because GetMethod searches the runtime type and its bases.
        target.GetType().GetMethod(name, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(target, args)
    End Sub

    ' Runs a click that opens modal boxes and answers each as a user would, with its accept (or
    ' cancel) button. Returns the messages of the message boxes, which Mono keeps in msgbox_text.
    Private Function Answer(click As Action, Optional accept As Boolean = True) As List(Of String)
        Dim messages As New List(Of String)
        ' The timer keeps ticking on the message loop that a modal box runs, so its handler
        ' reaches the box while click() is still blocked inside it.
        Using timer As New Timer With {.Interval = 100}
            AddHandler timer.Tick,
                Sub()
                    ' The last opened form is taken as the box; if it isn't modal, no box is up
                    ' yet and the tick waits for the next one.
                    Dim box = Application.OpenForms(Application.OpenForms.Count - 1)
                    If Not box.Modal Then Return
                    ' A form without this field, such as a file dialog, is answered without
                    ' recording a message.
                    Dim message = box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
                    If message IsNot Nothing Then messages.Add(message.GetValue(box))
                    ' These are the buttons that Enter and Esc would press, so each box closes as
                    ' the user's choice would.
                    If accept Then box.AcceptButton.PerformClick() Else box.CancelButton.PerformClick()
                End Sub
            timer.Start()
            ' The click runs synchronously, so by its return every box it opened has been
            ' answered, and Using then disposes the timer.
            click()
        End Using
        Return messages
    End Function

End Class
