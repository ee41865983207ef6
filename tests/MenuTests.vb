''' <summary>The main menu, and the dialogs that the game window's menus open.</summary>
Public Class MenuTests

    <Fact>
    Public Sub NewGameShowsTheGameWindowWithTheDefaultLimit()
        Run(Sub()
                Dim game = NewGame()
                Assert.True(game.Visible)
                ' NEW GAME on the main menu opens the game window with limit 5, the value the
                ' clock's ticks check scores against.
                Assert.Equal("5", game.txtLimit.Text)
                Assert.NotNull(game.ExitToolStripMenuItem.Image)
            End Sub)
    End Sub

    <Fact>
    Public Sub LoadGameReadsSaveSavBackAfterANewStart()
        Run(Sub()
                ' With no Save.sav, Load Game shows a notice and opens no game window.
                IO.File.Delete(GameFile("Save.sav"))
                MyProject.Forms.Form2.Show()
                Assert.Equal("There is no saved game to load yet.", AnswerModal(Sub() ClickLink(MyProject.Forms.Form2.LinkLabel2)))
                Assert.Empty(Application.OpenForms.OfType(Of Form1)())
            End Sub)
        ' Each Run is a fresh thread with fresh default forms, so the save and the load happen as
        ' in two separate starts of the program.
        Run(Sub()
                Dim game = NewGame()
                game.txtLimit.Text = "2"
                game.Ball.Location = New Point(100, 50)
                game.Pad1.Top = 20
                game.Pad2.Top = 30
                game.lblP1Score.Text = "1"
                game.GroupBox5.Text = "Bob"
                ' A non-default limit, positions, score and second name are saved, so the return
                ' of each field can be checked.
                game.SaveToolStripMenuItem.PerformClick()
            End Sub)
        Run(Sub()
                MyProject.Forms.Form2.Show()
                ' Load Game on a fresh menu opens the game window filled from the ten saved lines.
                ClickLink(MyProject.Forms.Form2.LinkLabel2)
                Dim game = MyProject.Forms.Form1
                Assert.Equal({100, 50, 20, 30}, {game.Ball.Left, game.Ball.Top, game.Pad1.Top, game.Pad2.Top})
                Assert.Equal({"1", "0", "2", "0", "Player1", "Bob"}, {game.lblP1Score.Text, game.lblP2Score.Text, game.txtLimit.Text, game.txtTimePlayed.Text, game.GroupBox4.Text, game.GroupBox5.Text})
            End Sub)
        Run(Sub()
                Dim won = NewGame()
                won.lblP1Score.Text = "5"
                ' Winning disables Start/Pause; Load Game is then clicked on the menu that NewGame
                ' opened on this same thread.
                AnswerModal(Sub() Tick(won.Timer2))
                ClickLink(MyProject.Forms.Form2.LinkLabel2)
                Assert.True(won.Button1.Enabled) 'the loaded game can be started
            End Sub)
    End Sub

    <Fact>
    Public Sub ExitGameClosesTheMainMenu()
        Run(Sub()
                Dim menu = MyProject.Forms.Form2
                menu.Show()
                ' EXIT GAME disposes the main menu rather than only hiding it.
                ClickLink(menu.LinkLabel3)
                Assert.True(menu.IsDisposed)
            End Sub)
    End Sub

    <Fact>
    Public Sub ThePictureAnswersAClick()
        Run(Sub()
                Dim menu = MyProject.Forms.Form2
                menu.Show()
                Assert.NotNull(menu.PictureBox1.Image)
                ' Clicking the picture opens a message box, which AnswerModal reads back and
                ' answers.
                Assert.Equal("They've played Pong :)", AnswerModal(Sub() Click(menu.PictureBox1)))
            End Sub)
    End Sub

    <Fact>
    Public Sub AboutClosesOnAClickAndByItsTimer()
        Run(Sub()
                Dim game = NewGame()
                game.AboutPongToolStripMenuItem.PerformClick()
                Dim about = MyProject.Forms.frmAbout
                ' About's label starts with the game's name, and one click on the form closes it.
                Assert.StartsWith("PONG", about.Label1.Text)
                Click(about)
                Assert.True(about.IsDisposed)
                ' A second About is a new default instance, because the first one was disposed.
                game.AboutPongToolStripMenuItem.PerformClick()
                about = MyProject.Forms.frmAbout
                Dim ticks = 0
                ' Its own timer closes it as well, and 5000 ticks bound the wait so the loop
                ' cannot run forever.
                While Not about.IsDisposed And ticks < 5000
                    Tick(about.Timer1)
                    ticks += 1
                End While
                Assert.True(about.IsDisposed)
            End Sub)
    End Sub

    <Fact>
    Public Sub SetScoreChangesTheLimitOfTheOpenGame()
        Run(Sub()
                Dim game = NewGame()
                ' Set Score opens its dialog; OK hides it and passes the chosen value on to the
                ' game's limit box.
                game.SetScoreToolStripMenuItem.PerformClick()
                MyProject.Forms.frmSetScore.NumericUpDown1.Value = 2
                MyProject.Forms.frmSetScore.Button1.PerformClick()
                Assert.Equal("2", game.txtLimit.Text)
                ' With limit 2, a score of 2 wins at once, and the clock's first tick reports 1
                ' second.
                game.lblP2Score.Text = "2"
                Assert.Equal("Congratulations Player2 you've won in 1 seconds", AnswerModal(Sub() Tick(game.Timer2)))
            End Sub)
    End Sub

    <Fact>
    Public Sub NamePlayersNamesTheWinnerAndTheHighScoreLine()
        Run(Sub()
                IO.File.Delete(GameFile("HS.hsf"))
                Dim game = NewGame()
                ' The dialog opens with the current captions of the two player boxes.
                game.NamePlayersToolStripMenuItem1.PerformClick()
                Dim names = MyProject.Forms.frmPlayers
                Assert.Equal({"Player1", "Player2"}, {names.TextBox1.Text, names.TextBox2.Text})
                names.TextBox1.Text = "Ann"
                names.TextBox2.Text = "Bob"
                ' OK copies the new names into the captions and closes the dialog.
                names.Button1.PerformClick()
                Assert.True(names.IsDisposed)
                ' The winner message and the high-score line written on close both use the new
                ' names.
                game.lblP1Score.Text = "5"
                Assert.Equal("Congratulations Ann you've won in 1 seconds", AnswerModal(Sub() Tick(game.Timer2)))
                game.Close()
                Assert.EndsWith(" : Ann-5 VS Bob-0", IO.File.ReadAllLines(GameFile("HS.hsf")).Single())
            End Sub)
    End Sub

    <Fact>
    Public Sub PlayerColorsPaintEachPlayersPadAndButtons()
        Run(Sub()
                Dim game = NewGame()
                ' Player Colors opens the colour form; ColorDialog1.Color is preset, so answering
                ' OK keeps green.
                game.PlayersToolStripMenuItem1.PerformClick()
                Dim colors = MyProject.Forms.frmPColors
                colors.ColorDialog1.Color = Color.Green
                AnswerModal(Sub() colors.Button1.PerformClick())
                ' Player 1's pad and its two buttons turn green, while player 2's stay at the
                ' default blue.
                Assert.Equal({Color.Green, Color.Green, Color.Green, Color.Blue, Color.Blue, Color.Blue},
                             {game.Pad1.BackColor, game.Button2.BackColor, game.Button3.BackColor, game.Pad2.BackColor, game.Button5.BackColor, game.Button4.BackColor})
                colors.ColorDialog1.Color = Color.Orange
                AnswerModal(Sub() colors.Button2.PerformClick())
                ' Button2 recolours only player 2 and leaves Pad1 green.
                Assert.Equal({Color.Green, Color.Orange, Color.Orange, Color.Orange},
                             {game.Pad1.BackColor, game.Pad2.BackColor, game.Button5.BackColor, game.Button4.BackColor})
            End Sub)
    End Sub

    <Fact>
    Public Sub ControlsListsTheKeysAndCloses()
        Run(Sub()
                NewGame().ControlsToolStripMenuItem1.PerformClick()
                Dim controls = MyProject.Forms.frmControls
                Assert.True(controls.Visible)
                ' The help label must name each player's keys, Start/Pause, both mode shortcuts,
                ' Alt+X and right-click.
                For Each line In {"up A, down Z", "up K, down M", "Start/Pause", "F1: VS Player", "Ctrl+F1: VS CPU", "Alt+X", "Right-click"}
                    Assert.Contains(line, controls.Label1.Text)
                Next
                ' Closing the non-modal help window disposes it.
                controls.Close()
                Assert.True(controls.IsDisposed)
            End Sub)
    End Sub

    <Fact>
    Public Sub HighScoresListsTheClosedGamesOldestFirst()
        Run(Sub()
                ' With HS.hsf deleted, High Scores opens with an empty list.
                IO.File.Delete(GameFile("HS.hsf"))
                Dim menu = MyProject.Forms.Form2
                menu.Show()
                ClickLink(menu.LinkLabel4)
                Assert.Empty(MyProject.Forms.frmHighScores.ListBox1.Items)
                MyProject.Forms.frmHighScores.Close()
                ' Each score string is split into its first and third characters, so "1-0" gives 1
                ' to player 1 and 0 to player 2.
                For Each score In {"1-0", "0-2"}
                    Dim game = NewGame()
                    game.lblP1Score.Text = score(0)
                    game.lblP2Score.Text = score(2)
                    ' Closing each game window appends one line to HS.hsf.
                    game.Close()
                Next
                ' Reopened, the list shows both lines in the order the games closed.
                ClickLink(menu.LinkLabel4)
                Dim lines = MyProject.Forms.frmHighScores.ListBox1.Items.Cast(Of String)().ToArray()
                Assert.Equal(2, lines.Length)
                Assert.EndsWith(" : Player1-1 VS Player2-0", lines(0))
                Assert.EndsWith(" : Player1-0 VS Player2-2", lines(1))
            End Sub)
    End Sub
End Class
