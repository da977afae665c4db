''' <summary>
''' Runs a timed click-the-target game. A chain of timers animates the title in Label1: each tick
''' handler writes a longer prefix of the word and disables the timer before it. Starting a game
''' sets a 100-tick countdown, kept in both Label3 and ProgressBar1, and shows two picture boxes
''' that Timer8 moves to random spots. Clicking a picture adds points to the score in Label2. When
''' Timer9 brings the countdown to zero, the targets are hidden, the score is shown and Label4 keeps
''' the higher score, which can be saved to or shown from a text file.
''' </summary>
Public Class Form1

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Label1.Text = "A"
    End Sub

    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        ' Stopping Timer1 here keeps it from writing "A" back over the longer text on its later
        ' ticks; each later handler stops the timer before it in the same way.
        Timer1.Enabled = False
        Label1.Text = "Al"
    End Sub

    Private Sub Timer3_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer3.Tick
        Timer2.Enabled = False
        Label1.Text = "Ali"
    End Sub

    Private Sub Timer4_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer4.Tick
        Timer3.Enabled = False
        Label1.Text = "Alie"
    End Sub

    Private Sub Timer5_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer5.Tick
        Timer4.Enabled = False
        Label1.Text = "Alien"
    End Sub

    Private Sub Timer6_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer6.Tick
        Timer5.Enabled = False
        Label1.Text = "Aliens"

    End Sub

    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        End
    End Sub

    Private Sub AboutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem.Click
        Dialog1.Show()
    End Sub

    Private Sub NewGameToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewGameToolStripMenuItem.Click
        Cursor = Cursors.NoMove2D
        PauseToolStripMenuItem.Enabled = True
        PauseToolStripMenuItem.Enabled = True
        ProgressBar1.ForeColor = Color.Lime
        ProgressBar1.Visible = True
        Panel1.Visible = True
        ' Label3 and ProgressBar1 must start at the same value, because Timer9 takes one from each
        ' per tick. The bar drives the colour changes and the label drives the end of the game.
        Label3.Text = 100
        Label2.Text = 0
        ProgressBar1.Value = 100
        GroupBox1.Visible = True
        GroupBox2.Visible = True
        Timer9.Enabled = True
        PictureBox2.Visible = True
        Label1.Visible = False
        PictureBox1.Visible = True
        Timer8.Enabled = True
        ' Play is enabled only after Pause has been used, so a running game cannot be started a
        ' second time through Play.
        PlayToolStripMenuItem.Enabled = False
        'game start
    End Sub

    Private Sub Timer7_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer7.Tick
        ' Until Timer0 disables this timer, it keeps clearing Label1 on every tick.
        Timer6.Enabled = False
        Label1.Text = ""
    End Sub


    
    Private Sub Timer0_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer0.Tick
        ' Ends the title animation: the full word is shown in lime, and both this timer and the
        ' clearing Timer7 are stopped.
        Label1.Text = "Aliens"
        Label1.ForeColor = Color.Lime
        Timer0.Enabled = False
        Timer7.Enabled = False


    End Sub

    Private Sub Timer8_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer8.Tick
        ' Rnd returns a value from 0 up to 1, so each coordinate lands between 0 and about 300 or
        ' 500. For example, 0.5 gives Top 150 and Left 250. The two pictures move on their own and
        ' may overlap.
        PictureBox1.Top = Rnd() * 300
        PictureBox1.Left = Rnd() * 500
        PictureBox2.Top = Rnd() * 300
        PictureBox2.Left = Rnd() * 500
    End Sub

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        ' Val reads empty or non-numeric text as 0. This target is worth 15 points, half of what
        ' PictureBox2 gives.
        Label2.Text = Val(Label2.Text) + 15
    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub PictureBox7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        PictureBox1.Visible = True
        Timer8.Enabled = True
    End Sub

    Private Sub EasyToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EasyToolStripMenuItem.Click
        ' Sets the interval in milliseconds between target jumps, so the target moves once a
        ' second here. Normal and Hard use shorter intervals, and the change also applies to a
        ' game already running.
        Timer8.Interval = 1000

    End Sub

    Private Sub NormalToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NormalToolStripMenuItem.Click
        Timer8.Interval = 650
    End Sub

    Private Sub HardToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HardToolStripMenuItem.Click
        Timer8.Interval = 300
    End Sub

    Private Sub PictureBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox2.Click
        Label2.Text = Val(Label2.Text) + 30
    End Sub

    Private Sub Timer9_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer9.Tick
        ' Both the bar and the label drop by exactly one each tick. Because of that, each equality
        ' test below is met once.
        ProgressBar1.Value = ProgressBar1.Value - 1
        Label3.Text = Val(Label3.Text) - 1
        If Label3.Text = "0" Then Timer9.Enabled = False
        If Label3.Text = "0" Then PauseToolStripMenuItem.Enabled = False
        ' A colour is set only at an exact value and then kept until the next threshold. For
        ' example, the bar turns GreenYellow at 70 and stays that colour through 51, until it
        ' turns Yellow at 50.
        If ProgressBar1.Value = 5 Then ProgressBar1.ForeColor = Color.Red
        If ProgressBar1.Value = 15 Then ProgressBar1.ForeColor = Color.OrangeRed
        If ProgressBar1.Value = 20 Then ProgressBar1.ForeColor = Color.Coral
        If ProgressBar1.Value = 30 Then ProgressBar1.ForeColor = Color.DarkOrange
        If ProgressBar1.Value = 35 Then ProgressBar1.ForeColor = Color.Orange
        If ProgressBar1.Value = 40 Then ProgressBar1.ForeColor = Color.Gold
        If ProgressBar1.Value = 50 Then ProgressBar1.ForeColor = Color.Yellow
        If ProgressBar1.Value = 70 Then ProgressBar1.ForeColor = Color.GreenYellow
        ' At zero the timer is already stopped, so these end-of-game steps run once.
        If Label3.Text = "0" Then PictureBox2.Visible = False
        If Label3.Text = "0" Then PictureBox1.Visible = False
        If Label3.Text = "0" Then MsgBox("You score " & Label2.Text)
        If Label3.Text = "0" Then
            ' Val compares the scores as numbers, so "100" beats "30", which a text comparison
            ' would not do. For example, a score of 45 against a best of 30 makes the best 45.
            If Val(Label2.Text) > Val(Label4.Text) Then Label4.Text = Label2.Text
        End If
    End Sub

    Private Sub ProgressBar1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ProgressBar1.Click

        ' The back colour changes only if the bar is clicked while its value is exactly 90.
        If ProgressBar1.Value = 90 Then ProgressBar1.BackColor = Color.Red
    End Sub

    Private Sub SaveRecordToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveRecordToolStripMenuItem.Click
        ' With AndAlso, the save dialog is never opened when the best score is "0". The file holds
        ' only the best score as plain text.
        If Label4.Text <> "0" AndAlso SaveFileDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            Dim s As New IO.StreamWriter(SaveFileDialog1.FileName)
            s.Write(Label4.Text)
            s.Close()
        End If
        If Label4.Text = "0" Then MsgBox("Error!!!")
    End Sub

    Private Sub LoadRecordToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LoadRecordToolStripMenuItem.Click
        If OpenFileDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            Dim s As New IO.StreamReader(OpenFileDialog1.FileName)
            ' The file's text is only displayed in a message box. Label4 is left unchanged.
            MessageBox.Show(s.ReadToEnd)
            s.Close()
        End If
    End Sub

    Private Sub OpenFileDialog1_FileOk(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles OpenFileDialog1.FileOk

    End Sub

    Private Sub PauseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PauseToolStripMenuItem.Click
        ' Pausing stops both the countdown and the target movement. Play turns both back on and
        ' swaps which menu item is enabled.
        If Timer9.Enabled = True Then Timer9.Enabled = False
        If Timer8.Enabled = True Then Timer8.Enabled = False
        PauseToolStripMenuItem.Enabled = False
        PlayToolStripMenuItem.Enabled = True
    End Sub

    Private Sub PlayToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PlayToolStripMenuItem.Click
        If Timer9.Enabled = False Then Timer9.Enabled = True
        If Timer8.Enabled = False Then Timer8.Enabled = True
        PlayToolStripMenuItem.Enabled = False
        PauseToolStripMenuItem.Enabled = True
    End Sub

    Private Sub ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem1.Click

    End Sub
End Class
