''' <summary>The game window: the ball, the pads, the scores, the clock and the File menu.</summary>
Public Class Form1Tests

    <Fact>
    Public Sub StartPauseSwitchesBothTimers()
        Run(Sub()
                Dim game = NewGame()
                ' Button1 toggles: the first click starts both the ball timer and the clock, and a
                ' second click stops both.
                game.Button1.PerformClick()
                Assert.True(game.Timer1.Enabled And game.Timer2.Enabled)
                game.Button1.PerformClick()
                Assert.False(game.Timer1.Enabled Or game.Timer2.Enabled)
            End Sub)
    End Sub

    <Fact>
    Public Sub EachTickMovesTheBallOnePixelOnEachAxis()
        Run(Sub()
                Dim game = NewGame()
                ' Tick calls the timer's handler directly, so the timer need not be started; from
                ' the start point (190, 141) the ball goes one pixel left and one down.
                Tick(game.Timer1)
                Assert.Equal(New Point(189, 142), game.Ball.Location)
            End Sub)
    End Sub

    <Fact>
    Public Sub TheBallTurnsAtTheTopAndTheBottom()
        Run(Sub()
                Dim game = NewGame()
                ' At Top 264 the ball is moving down, so it turns and steps up to 263; at Top 0 it
                ' is moving up, so it turns and steps down to 1.
                game.Ball.Top = 264
                Tick(game.Timer1)
                Assert.Equal(263, game.Ball.Top)
                game.Ball.Top = 0
                Tick(game.Timer1)
                Assert.Equal(1, game.Ball.Top)
            End Sub)
    End Sub

    <Fact>
    Public Sub TheBallTurnsOffAPadOnlyAcrossItsHeight()
        Run(Sub()
                Dim game = NewGame()
                game.Ball.Location = New Point(22, 116 + 62) 'moves to Pad1's edge, level with its last pixel
                Tick(game.Timer1)
                ' A hit on the pad's last pixel (116 + 62) still counts, so the ball now heads
                ' right and the pad is 63 pixels tall.
                Assert.True(game.optRight.Checked)
                game.Ball.Location = New Point(372, 116 + 63) 'moves to Pad2's edge, one pixel below it
                Tick(game.Timer1)
                ' Missing Pad2 by one pixel leaves the direction unchanged, while level with its
                ' top at 116 the ball turns left.
                Assert.True(game.optRight.Checked)
                game.Ball.Location = New Point(372, 116)
                Tick(game.Timer1)
                Assert.True(game.optLeft.Checked)
            End Sub)
    End Sub

    <Fact>
    Public Sub AGoalCountsForTheOtherPlayerAndPutsTheBallBack()
        Run(Sub()
                Dim game = NewGame()
                ' Past the left edge, player 2 scores and the ball is put back at Left 200.
                game.Ball.Left = -20
                Tick(game.Timer1)
                Assert.Equal({"0", "1", "200"}, {game.lblP1Score.Text, game.lblP2Score.Text, CStr(game.Ball.Left)})
                ' Setting the direction to right makes the next tick treat 408 as the ball leaving
                ' on the right, which scores for player 1.
                game.optRight.Checked = True
                game.Ball.Left = 408
                Tick(game.Timer1)
                Assert.Equal({"1", "1", "200"}, {game.lblP1Score.Text, game.lblP2Score.Text, CStr(game.Ball.Left)})
            End Sub)
    End Sub

    <Fact>
    Public Sub ThePadButtonsMoveFivePixelsAndStopAtTheEdges()
        Run(Sub()
                Dim game = NewGame()
                ' Button2 moves Pad1 up and Button4 moves Pad2 down, five pixels each: 116 - 5 =
                ' 111 and 116 + 5 = 121.
                game.Button2.PerformClick()
                game.Button4.PerformClick()
                Assert.Equal({111, 121}, {game.Pad1.Top, game.Pad2.Top})
                ' At Top 0 the up button and at Top 215 the down button leave the pads in place,
                ' and Button3 and Button5 then move them 5 pixels back in.
                game.Pad1.Top = 0
                game.Pad2.Top = 215
                game.Button2.PerformClick()
                game.Button4.PerformClick()
                Assert.Equal({0, 215}, {game.Pad1.Top, game.Pad2.Top})
                game.Button3.PerformClick()
                game.Button5.PerformClick()
                Assert.Equal({5, 210}, {game.Pad1.Top, game.Pad2.Top})
            End Sub)
    End Sub

    <Fact>
    Public Sub TheClockCountsAndTheFirstToTheLimitWins()
        Run(Sub()
                Dim game = NewGame()
                game.Button1.PerformClick()
                ' With the default limit 5, a score of 4 shows no box, so AnswerModal returns
                ' Nothing while the clock still counts to 1.
                game.lblP1Score.Text = "4"
                Assert.Null(AnswerModal(Sub() Tick(game.Timer2)))
                Assert.Equal("1", game.txtTimePlayed.Text)
                game.lblP1Score.Text = "5"
                ' Reaching the limit announces the winner by name with the seconds played, then
                ' stops both timers and disables Start/Pause.
                Assert.Equal("Congratulations Player1 you've won in 2 seconds", AnswerModal(Sub() Tick(game.Timer2)))
                Assert.False(game.Timer1.Enabled Or game.Timer2.Enabled Or game.Button1.Enabled)
                ' Timer2 is ticked by hand although it is stopped; a score of 6, above the limit,
                ' also wins, this time for player 2 at 3 seconds.
                game.lblP1Score.Text = "0"
                game.lblP2Score.Text = "6"
                Assert.Equal("Congratulations Player2 you've won in 3 seconds", AnswerModal(Sub() Tick(game.Timer2)))
            End Sub)
    End Sub

    <Fact>
    Public Sub TheCpuReturnsEveryBallAndVsPlayerGivesPlayer2BackItsBox()
        Run(Sub()
                Dim game = NewGame()
                Assert.Equal(New Rectangle(0, 27, 408, 278), game.GroupBox1.Bounds) 'the designer's sizes, not scaled
                Assert.Equal(387, game.Pad2.Left)
                game.VSCPUToolStripMenuItem.PerformClick()
                game.optRight.Checked = True
                Dim returns = 0
                ' 3000 ticks let the ball cross the field many times; with both pads following it
                ' no goal is scored, and each right-to-left turn counts as a return by Pad2.
                For i = 1 To 3000
                    Dim right = game.optRight.Checked
                    game.Pad1.Top = game.Ball.Top - 30 'player 1 returns every ball too
                    Tick(game.Timer1)
                    If right And game.optLeft.Checked Then returns += 1
                Next
                Assert.Equal({"0", "0"}, {game.lblP1Score.Text, game.lblP2Score.Text})
                Assert.True(returns >= 4)
                ' In CPU mode player 2's box is hidden and Pad2 is set on each tick to five pixels
                ' above the ball's top.
                Assert.False(game.GroupBox5.Visible)
                Assert.Equal(game.Ball.Top - 5, game.Pad2.Top)
                ' VS Player brings back player 2's box, seen after one more tick, and unchecks VS
                ' CPU.
                game.VSPlayerToolStripMenuItem.PerformClick()
                Tick(game.Timer1)
                Assert.True(game.GroupBox5.Visible)
                Assert.False(game.VSCPUToolStripMenuItem.Checked)
            End Sub)
    End Sub

    <Fact>
    Public Sub BothRestartItemsResetTheGame()
        Run(Sub()
                Dim game = NewGame()
                ' Each of the two Restart items is run against the same scrambled state.
                For Each restart In {game.RestartToolStripMenuItem, game.RestartToolStripMenuItem1}
                    game.Button1.PerformClick()
                    game.lblP1Score.Text = "3"
                    game.lblP2Score.Text = "2"
                    game.txtTimePlayed.Text = "9"
                    game.Ball.Location = New Point(50, 60)
                    game.Pad1.Top = 0
                    game.Pad2.Top = 200
                    restart.PerformClick()
                    Assert.Equal({"0", "0", "0"}, {game.lblP1Score.Text, game.lblP2Score.Text, game.txtTimePlayed.Text})
                    ' Restart puts the ball at (190, 141) and both pads at Top 116, zeroes the
                    ' scores and the clock, and leaves the game paused.
                    Assert.Equal({New Point(190, 141), New Point(0, 116), New Point(387, 116)}, {game.Ball.Location, game.Pad1.Location, game.Pad2.Location})
                    Assert.False(game.Timer1.Enabled Or game.Timer2.Enabled)
                    ' A score of 5 with the default limit makes this tick a win, which disables
                    ' Start/Pause.
                    game.lblP2Score.Text = "5"
                    AnswerModal(Sub() Tick(game.Timer2))
                    restart.PerformClick()
                    Assert.True(game.Button1.Enabled) 'a won game can be started again
                Next
            End Sub)
    End Sub

    <Fact>
    Public Sub SaveWritesTheTenLinesOfSaveSav()
        Run(Sub()
                Dim game = NewGame()
                ' One move and one clock tick give known values: the ball at (189, 142) and a time
                ' of 1.
                Tick(game.Timer1)
                game.lblP2Score.Text = "3"
                Tick(game.Timer2)
                game.SaveToolStripMenuItem.PerformClick()
                ' Line order: ball Left and Top, Pad1 Top and Pad2 Top, the two scores, the limit,
                ' the time, then the two names.
                Assert.Equal({"189", "142", "116", "116", "0", "3", "5", "1", "Player1", "Player2"}, IO.File.ReadAllLines(GameFile("Save.sav")))
            End Sub)
    End Sub

    <Fact>
    Public Sub ClosingTheGameWindowAddsALineToHsHsf()
        Run(Sub()
                ' Deleting the file first means the single line read back is the one this close
                ' wrote.
                IO.File.Delete(GameFile("HS.hsf"))
                Dim game = NewGame()
                game.lblP1Score.Text = "2"
                game.ExitToolStripMenuItem.PerformClick()
                Dim line = IO.File.ReadAllLines(GameFile("HS.hsf")).Single()
                ' Each line is a date and time, then " : ", then each name with its score.
                Assert.Equal(" : Player1-2 VS Player2-0", line.Substring(line.IndexOf(" : ")))
                Assert.True(DateTime.TryParse(line.Remove(line.IndexOf(" : ")), Nothing))
            End Sub)
    End Sub
End Class
