Imports System.IO
Imports BlockRunner.My

''' <summary>One test a job of shared/JOBS.md, through the program's default instances.</summary>
Public Class GameTests

    ''' <summary>
    ''' Wraps a key or a modifier combination, such as Keys.Control Or Keys.N, so the form's KeyDown
    ''' and KeyUp handlers can be called directly.
    ''' </summary>
    Private Shared Function Key(ByVal keyData As Keys) As KeyEventArgs
        Return New KeyEventArgs(keyData)
    End Function

    <Fact>
    Public Sub Job01_StartShowsTitleScreen()
        Run(Sub()
                Dim notice As String = Nothing
                ' The loading label is hidden again by the time Start returns, so its text is
                ' captured at the moment it becomes visible.
                Dim game As frmGame = Start(Sub(form) AddHandler form.lblLoading.VisibleChanged, Sub() If form.lblLoading.Visible Then notice = form.lblLoading.Text)
                Assert.Same(MyProject.Forms.frmGame, game)
                Assert.Equal("Loading Music...", notice)
                Assert.True(game.Visible)
                Assert.False(game.lblLoading.Visible)
                Assert.True(game.btnNew.Visible And game.btnAbout.Visible And game.btnMute.Visible And game.btnExit.Visible And game.btnInstructions.Visible And game.btnScores.Visible)
                For Each cube In {game.shpCube1, game.shpCube2, game.shpCube3, game.shpCube4, game.shpCube5, game.shpCube6, game.shpCube7, game.shpCube8, game.shpCube9}
                    Assert.True(cube.Visible)
                Next
                Assert.Equal("Click  ""New""", game.lblTime.Text)
                ' Even on the title screen the blocks must fall, so one move tick has to change
                ' the cube's location.
                Dim before As Point = game.shpCube1.Location
                Fire(game, "tmrMove_Tick")
                Assert.NotEqual(before, game.shpCube1.Location)
            End Sub)
    End Sub

    <Fact>
    Public Sub Job02_NewShowsModesAndBackHidesThem()
        Run(Sub()
                Dim game As frmGame = Start()
                game.btnNew.PerformClick()
                Assert.True(game.btnNormal.Visible And game.btnHard.Visible)
                Assert.False(game.btnInstructions.Visible)
                Assert.Equal("Back", game.btnNew.Text)
                Assert.Equal("Choose Mode", game.lblTime.Text)
                game.btnNew.PerformClick()
                Assert.False(game.btnNormal.Visible Or game.btnHard.Visible)
                Assert.True(game.btnInstructions.Visible)
                Assert.Equal("New", game.btnNew.Text)
                Assert.Equal("Press ENTER", game.lblTime.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub Job03_NormalRound()
        Run(Sub()
                Dim game As frmGame = Round(False)
                Assert.True(game.lblNormal.Visible And game.picShip.Visible And game.btnPause.Visible)
                Assert.False(game.lblHard.Visible)
                Assert.Equal(6, {game.shpCube1, game.shpCube2, game.shpCube3, game.shpCube4, game.shpCube5, game.shpCube6, game.shpCube7, game.shpCube8, game.shpCube9}.Count(Function(cube) cube.Visible))
                Dim start As Integer = game.picShip.Left
                ' Pressing Right and then ticking once moves the ship by ShipSpeed. It starts at
                ' 6, so the expected Left is start + 6.
                Fire(game, "ProcessDialogKey", Keys.Right)
                Fire(game, "tmrMove_Tick")
                Assert.Equal(start + 6, game.picShip.Left)
                ' Right is released so the later ticks measure only the wrap-around and not
                ' further steering.
                Fire(game, "frmGame_KeyUp", game, Key(Keys.Right))
                ' With Left at Width - 9, the ship wraps to the left edge, and the test expects
                ' Left 1.
                game.picShip.Left = game.Width - 9
                Fire(game, "tmrMove_Tick")
                Assert.Equal(1, game.picShip.Left)
                ' A ship fully off the left edge wraps to the right, 6 pixels inside it. On a
                ' 500-pixel form with a 40-pixel ship, that is 454.
                game.picShip.Left = -game.picShip.Width
                Fire(game, "tmrMove_Tick")
                Assert.Equal(game.Width - game.picShip.Width - 6, game.picShip.Left)
                ' Cube1 falls by BlockSpeed (3 at the start), so 100 becomes 103. Cube2 is 2
                ' pixels above the bottom, so it respawns in the 1 to 63 band that
                ' tmrLaserFired_Tick also uses.
                game.shpCube1.Top = 100
                game.shpCube2.Top = game.Height - 2
                Fire(game, "tmrMove_Tick")
                Assert.Equal(103, game.shpCube1.Top)
                Assert.InRange(game.shpCube2.Top, 1, 63)
                ' Time starts at 0 in a fresh round, so the first score tick shows "1".
                Fire(game, "tmrScore_Tick")
                Assert.Equal("1", game.lblTime.Text)
                ' In Normal mode one speed tick raises BlockSpeed from 3 to 3.001 and ShipSpeed
                ' from 6 to 6.0005. The last argument compares them to 6 decimal places.
                Fire(game, "tmrBlockSpeed_Tick")
                Assert.Equal(3.001, CDbl(Field(game, "BlockSpeed")), 6)
                Assert.Equal(6.0005, CDbl(Field(game, "ShipSpeed")), 6)
            End Sub)
    End Sub

    <Fact>
    Public Sub Job04_HardRound()
        Run(Sub()
                Dim game As frmGame = Round(True)
                Assert.True(game.lblHard.Visible And game.Challenge)
                Assert.False(game.lblNormal.Visible Or game.shpCube7.Visible)
                ' Hard mode shows two more falling blocks than Normal (8 of 9 against 6), and
                ' shpCube7 is the one left hidden.
                Assert.Equal(8, {game.shpCube1, game.shpCube2, game.shpCube3, game.shpCube4, game.shpCube5, game.shpCube6, game.shpCube7, game.shpCube8, game.shpCube9}.Count(Function(cube) cube.Visible))
                ' Hard climbs faster than Normal: 0.002 per tick for blocks and 0.0015 for the
                ' ship, against 0.001 and 0.0005.
                Fire(game, "tmrBlockSpeed_Tick")
                Assert.Equal(3.002, CDbl(Field(game, "BlockSpeed")), 6)
                Assert.Equal(6.0015, CDbl(Field(game, "ShipSpeed")), 6)
            End Sub)
    End Sub

    <Fact>
    Public Sub Job05_Stages()
        Run(Sub()
                Dim game As frmGame = Round(False)
                ' tmrScore_Tick adds one before it compares, so each stage is reached by setting
                ' Time one below its start. The test expects the stages at 45, 90, 150 and 240.
                game.Time = 44
                Fire(game, "tmrScore_Tick")
                Assert.True(game.shpCube5.Visible And game.tmrFlash.Enabled)
                Assert.Equal(Color.Black, game.shpCube1.BackColor)
                Assert.Equal(Color.Lime, game.shpCube1.BorderColor)
                ' lblHyper starts hidden, so the first flash after Hyper begins shows it.
                Fire(game, "tmrFlash_Tick")
                Assert.True(game.lblHyper.Visible)
                game.Time = 89
                Fire(game, "tmrScore_Tick")
                Assert.True(game.shpCube6.Visible)
                Assert.Equal(Color.Red, game.shpCube1.BorderColor)
                ' Look reads the ship's current colour. Overtime turns it red, because neither
                ' shield nor laser is active.
                Assert.Equal(Color.Red.ToArgb(), Look(game))
                Fire(game, "tmrFlash_Tick")
                ' Once Time passes the Overtime start, the flash handler forces lblHyper off and
                ' toggles lblOvertime instead.
                Assert.True(game.lblOvertime.Visible And Not game.lblHyper.Visible)
                game.Time = 149
                Fire(game, "tmrScore_Tick")
                Assert.True(game.shpCube7.Visible)
                ' The Hyper Overtime border is compared by ARGB because ColorHyperOvertime is
                ' built from components, not a named colour, and Color equality would fail on
                ' that.
                Assert.Equal(Color.FromArgb(178, 0, 255).ToArgb(), game.shpCube1.BorderColor.ToArgb())
                Assert.Equal(Color.Purple.ToArgb(), Look(game))
                Fire(game, "tmrFlash_Tick")
                Assert.True(game.lblOvertime2.Visible And game.lblHyper2.Visible And Not game.lblOvertime.Visible)
                game.Time = 239
                Fire(game, "tmrScore_Tick")
                ' The rainbow stage shows the letters directly, so the next flash tick turns lblR
                ' off rather than on.
                Assert.True(game.lblR.Visible And game.lblW.Visible)
                Assert.False(game.lblHyper2.Visible Or game.lblOvertime2.Visible)
                Assert.Equal(Color.HotPink.ToArgb(), Look(game))
                Assert.Equal(Color.DarkOrange, game.shpCube2.BorderColor)
                Fire(game, "tmrFlash_Tick")
                Assert.False(game.lblR.Visible)
            End Sub)
    End Sub

    <Fact>
    Public Sub Job06_EdgeGuard()
        Run(Sub()
                Dim game As frmGame = Round(False)
                ' With the ship against the left edge, two move ticks bring in shpBig1. The test
                ' expects it to have moved down to Top 2.
                game.picShip.Left = 0
                Fire(game, "tmrMove_Tick")
                Fire(game, "tmrMove_Tick")
                Assert.True(game.shpBig1.Visible)
                Assert.Equal(2, game.shpBig1.Top)
                ' Leaving the edge hides shpBig1 and resets it to Top 0, ready for the next time.
                game.picShip.Left = 100
                Fire(game, "tmrMove_Tick")
                Assert.False(game.shpBig1.Visible)
                Assert.Equal(0, game.shpBig1.Top)
                ' This Left puts the ship 5 pixels from the right edge, which is enough to bring
                ' in shpBig2.
                game.picShip.Left = game.Width - game.picShip.Width - 5
                Fire(game, "tmrMove_Tick")
                Assert.True(game.shpBig2.Visible)
            End Sub)
    End Sub

    <Fact>
    Public Sub Job07_HitEndsTheRound()
        Run(Sub()
                Dim game As frmGame = Round(False)
                game.Time = 5
                ' A block placed exactly on the ship counts as a hit in tmrInsane_Tick. With no
                ' shield, that ends the round.
                game.shpCube1.Location = game.picShip.Location
                ' Answering collects the captions of the dialogs raised during the call. A first
                ' round with score 5 raises both the game-over box and the new-high-score box, in
                ' that order.
                Dim captions As List(Of String) = Answering(Sub() Fire(game, "tmrInsane_Tick"))
                Assert.Equal({"Game Over", "New High Score"}, captions)
                Assert.True(MyProject.Forms.frmScores.Visible)
                Assert.False(game.Visible Or game.btnPause.Visible Or game.tmrMove.Enabled)
                Assert.Equal("Press ENTER", game.lblTime.Text)
                Assert.Equal("5", MyProject.Forms.frmScores.lblNS1.Text)
                ' The score table keeps alternating lines, name then score. The name is the
                ' trimmed, upper-cased USERNAME.
                Assert.Equal({Environment.GetEnvironmentVariable("USERNAME").Trim().ToUpper(), "5"}, File.ReadAllLines(ScoreFile("Normal")).Take(2))
            End Sub)
    End Sub

    <Fact>
    Public Sub Job08_Shield()
        Run(Sub()
                Dim game As frmGame = Round(False)
                ' Shields are due at Time 15 in a new round. tmrShield_Tick compares without
                ' incrementing, so Time is set to the due value itself.
                game.Time = 15
                Fire(game, "tmrShield_Tick")
                Assert.True(game.shpShield.Visible)
                Assert.Equal(0, game.shpShield.Top)
                game.shpShield.Location = game.picShip.Location
                Fire(game, "tmrInsane_Tick")
                Assert.True(CBool(Field(game, "ShieldValue")) And game.lblItemShield.Visible)
                Assert.False(game.shpShield.Visible)
                ' While the shield is held the ship turns blue, and a block hit is absorbed
                ' without any dialog.
                Assert.Equal(Color.Blue.ToArgb(), Look(game))
                game.shpCube1.Location = game.picShip.Location
                Assert.Empty(Answering(Sub() Fire(game, "tmrInsane_Tick")))
                Assert.True(game.btnPause.Visible And game.tmrSplitSecond.Enabled)
                ' The absorbed block respawns in the top band, and tmrSplitSecond is started to
                ' end the shield.
                Assert.InRange(game.shpCube1.Top, 1, 63)
                Fire(game, "tmrSplitSecond_Tick")
                Assert.False(CBool(Field(game, "ShieldValue")) Or game.lblItemShield.Visible Or game.tmrSplitSecond.Enabled)
                Assert.Equal(Color.Lime.ToArgb(), Look(game))
                ' The spawn at 15 advanced the next due time by one interval, to 30. Using up the
                ' shield does not change it.
                Assert.Equal(30, Field(game, "NextTimeShield"))
            End Sub)
    End Sub

    <Fact>
    Public Sub Job09_Laser()
        Run(Sub()
                Dim game As frmGame = Round(False)
                game.Time = 20
                Fire(game, "tmrLaser_Tick")
                Assert.True(game.shpLaser.Visible)
                game.shpLaser.Location = game.picShip.Location
                Fire(game, "tmrInsane_Tick")
                Assert.True(CBool(Field(game, "LaserValue")) And game.shpLaserIcon.Visible And game.lblItemLaser.Visible)
                Assert.Equal(Color.Yellow.ToArgb(), Look(game))
                ' Cube1 sits in the ship's column and cube2 150 pixels to the right, outside the
                ' laser column widened by 4 pixels. Both start below the laser's path.
                game.shpCube1.Location = New Point(game.picShip.Left, 300)
                game.shpCube2.Location = New Point(game.picShip.Left + 150, 300)
                ' Up fires the held laser. It uses the pickup at once, so LaserValue clears and
                ' the ship returns to lime before the beam has moved.
                Fire(game, "ProcessDialogKey", Keys.Up)
                Assert.True(game.shpLaserCube.Visible)
                Assert.False(CBool(Field(game, "LaserValue")))
                Assert.Equal(Color.Lime.ToArgb(), Look(game))
                ' This loop ends because tmrLaserFired_Tick hides the beam and stops once its top
                ' reaches 0.
                Do While game.shpLaserCube.Visible
                    Fire(game, "tmrLaserFired_Tick")
                Loop
                Assert.InRange(game.shpCube1.Top, 1, 63)
                ' Only a block that overlaps the column is reset. Cube2 keeps Top 300 even though
                ' the beam's top edge passed it.
                Assert.Equal(300, game.shpCube2.Top)
            End Sub)
    End Sub

    <Theory>
    <InlineData(False, 5.0, 5.002)>
    <InlineData(True, 2.0, 2.008)>
    Public Sub Job10_Slowdown(ByVal hard As Boolean, ByVal slowed As Double, ByVal climbed As Double)
        Run(Sub()
                Dim game As frmGame = Round(hard)
                game.Time = 50
                Fire(game, "tmrSlowdown_Tick")
                Assert.True(game.shpSlow.Visible)
                ' BlockSpeed is forced to 8 so the slow-down result can be checked. The expected
                ' values are 8 to 5 in Normal and 8 to 2 in Hard.
                SetField(game, "BlockSpeed", 8.0)
                game.shpSlow.Location = game.picShip.Location
                Fire(game, "tmrInsane_Tick")
                Assert.False(game.shpSlow.Visible)
                Assert.Equal(slowed, CDbl(Field(game, "BlockSpeed")), 6)
                ' After a slow-down the climb per tick is larger than in a fresh round: 0.002 in
                ' Normal and 0.008 in Hard, against 0.001 and 0.002 in Job03 and Job04.
                Fire(game, "tmrBlockSpeed_Tick")
                Assert.Equal(climbed, CDbl(Field(game, "BlockSpeed")), 6)
            End Sub)
    End Sub

    <Fact>
    Public Sub Job11_PauseAndResume()
        Run(Sub()
                Dim game As frmGame = Round(False)
                ' Paused means Resume and the pause label are shown, while Pause, the blocks and
                ' the move timer are all off. Running is the exact opposite, so each check also
                ' catches a half-applied state.
                Dim paused = Function() game.btnResume.Visible And game.lblPaused.Visible And Not (game.btnPause.Visible Or game.shpCube1.Visible Or game.tmrMove.Enabled)
                Dim running = Function() game.btnPause.Visible And game.shpCube1.Visible And game.tmrMove.Enabled And Not (game.btnResume.Visible Or game.lblPaused.Visible)
                game.btnPause.PerformClick()
                Assert.True(paused())
                game.btnResume.PerformClick()
                Assert.True(running())
                ' Return pauses a running round, Escape only resumes, and Ctrl+P toggles both
                ' ways.
                Fire(game, "ProcessDialogKey", Keys.Return)
                Assert.True(paused())
                Fire(game, "frmGame_KeyDown", game, Key(Keys.Escape))
                Assert.True(running())
                Fire(game, "frmGame_KeyDown", game, Key(Keys.Control Or Keys.P))
                Assert.True(paused())
                Fire(game, "frmGame_KeyDown", game, Key(Keys.Control Or Keys.P))
                Assert.True(running())
                ' Minimizing should pause the round through window events, so the loop pumps
                ' messages for up to 5 seconds until tmrMove stops.
                game.WindowState = FormWindowState.Minimized
                Dim waited As Stopwatch = Stopwatch.StartNew()
                Do While game.tmrMove.Enabled And waited.ElapsedMilliseconds < 5000
                    Application.DoEvents()
                Loop
                Assert.True(paused())
            End Sub)
    End Sub

    <Fact>
    Public Sub Job12_RestartInTheSameMode()
        Run(Sub()
                Dim game As frmGame = Start()
                ' On the title screen, Return starts a Normal round without going through the mode
                ' buttons.
                Fire(game, "ProcessDialogKey", Keys.Return)
                Assert.True(game.btnPause.Visible And game.lblNormal.Visible)
                game.Time = 7
                ' Ctrl+N during play raises no dialog. It records the running score (7 in the
                ' Normal table), resets Time to 0 and starts again.
                Assert.Empty(Answering(Sub() Fire(game, "frmGame_KeyDown", game, Key(Keys.Control Or Keys.N))))
                Assert.Equal(0, game.Time)
                Assert.True(game.btnPause.Visible And game.lblNormal.Visible)
                Assert.Equal("7", MyProject.Forms.frmScores.lblNS1.Text)
                game.btnNew.PerformClick()
                ' After Hard is chosen, Ctrl+N keeps Hard, so the score of 3 goes to the Hard
                ' table's first slot.
                game.btnHard.PerformClick()
                game.Time = 3
                Fire(game, "frmGame_KeyDown", game, Key(Keys.Control Or Keys.N))
                Assert.True(game.Challenge And game.lblHard.Visible And game.btnPause.Visible)
                Assert.Equal("3", MyProject.Forms.frmScores.lblHS1.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub Job13_MuteAndUnmute()
        Run(Sub()
                Dim game As frmGame = Round(True)
                game.btnMute.PerformClick()
                Assert.Equal("Unmute", game.btnMute.Text)
                Assert.True(CBool(Field(game, "MuteValue")))
                Fire(game, "frmGame_KeyDown", game, Key(Keys.Control Or Keys.M))
                Assert.Equal("Mute", game.btnMute.Text)
                Assert.False(CBool(Field(game, "MuteValue")))
            End Sub)
    End Sub

    <Fact>
    Public Sub Job14_AboutAndInstructionsPauseTheRound()
        Run(Sub()
                Dim game As frmGame = Round(False)
                ' Opening About or Instructions during a round pauses it, so Resume must be
                ' showing once each dialog is answered.
                Assert.Equal({"About Block Runner"}, Answering(Sub() Fire(game, "frmGame_KeyDown", game, Key(Keys.Control Or Keys.A))))
                Assert.True(game.btnResume.Visible)
                game.btnResume.PerformClick()
                Assert.Equal({"Block Runner Instructions"}, Answering(Sub() game.btnInstructions.PerformClick()))
                Assert.True(game.btnResume.Visible)
            End Sub)
    End Sub

    <Fact>
    Public Sub Job15_HighScoresWindow()
        Run(Sub()
                ' The tables are written before Start so that the scores window reads these
                ' entries.
                File.WriteAllLines(ScoreFile("Normal"), {"ALICE", "12"})
                File.WriteAllLines(ScoreFile("Hard"), {"BOB", "30"})
                Dim game As frmGame = Start()
                Dim scores As frmScores = MyProject.Forms.frmScores
                game.btnScores.PerformClick()
                Assert.True(scores.Visible And Not game.Visible)
                Assert.Equal({"ALICE", "12", "BOB", "30"}, {scores.lblN1.Text, scores.lblNS1.Text, scores.lblH1.Text, scores.lblHS1.Text})
                scores.btnBack.PerformClick()
                ' Back from a scores window opened on the title screen returns to the title, with
                ' StartValue set.
                Assert.True(game.Visible And game.lblTitle.Visible And game.StartValue And Not scores.Visible)
                game.btnScores.PerformClick()
                ' Enter in the scores window opened from the title starts a Normal round and
                ' closes the window.
                Fire(scores, "ProcessDialogKey", Keys.Enter)
                Assert.True(game.Visible And game.btnPause.Visible And game.lblNormal.Visible And Not scores.Visible)
                game.Time = 4
                ' Ctrl+H in a round pauses it before the scores are shown, so lblPressEnter is
                ' visible and the move timer is off.
                Fire(game, "frmGame_KeyDown", game, Key(Keys.Control Or Keys.H))
                Assert.True(scores.Visible And scores.lblPressEnter.Visible And Not game.tmrMove.Enabled)
                scores.btnBack.PerformClick()
                ' Back returns to the paused round with its time of 4 unchanged.
                Assert.True(game.Visible And game.btnResume.Visible And game.Time = 4)
                game.btnScores.PerformClick()
                ' Ctrl+N from the scores window restarts the round and records the paused score.
                ' The 4 ranks below the existing 12, so it lands in the second Normal slot.
                Fire(scores, "frmScores_KeyDown", scores, Key(Keys.Control Or Keys.N))
                Assert.True(game.Visible And game.btnPause.Visible And game.Time = 0 And Not scores.Visible)
                Assert.Equal("4", scores.lblNS2.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub Job16_HighScoreTablesAreKept()
        Run(Sub()
                Start()
                Dim scores As frmScores = MyProject.Forms.frmScores
                scores.Score = 10
                ' The first result to reach the Normal table triggers one new-high-score dialog.
                Assert.Equal({"New High Score"}, Answering(AddressOf scores.CalculateHighScores1))
                scores.Score = 20
                Answering(AddressOf scores.CalculateHighScores2)
                Dim player As String = scores.lblN1.Text
                Assert.Equal({player, "10"}, File.ReadAllLines(ScoreFile("Normal")).Take(2))
                ' The table is written in full, as 30 lines of name and score, even with one entry
                ' filled.
                Assert.Equal(30, File.ReadAllLines(ScoreFile("Normal")).Length)
                Assert.Equal({player, "20"}, File.ReadAllLines(ScoreFile("Hard")).Take(2))
            End Sub)
    End Sub

    <Fact>
    Public Sub Job17_PlayerNameFromLoginName()
        Run(Sub()
                ' The name is trimmed and upper-cased when the program starts, so " pat " becomes
                ' "PAT".
                Environment.SetEnvironmentVariable("USERNAME", " pat ")
                Start()
                Assert.Equal("PAT", Field(MyProject.Forms.frmScores, "Username"))
            End Sub)
    End Sub

    <Fact>
    Public Sub Job18_ExitRecordsTheRunningRound()
        Dim table As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "BlockRunner-Normal.txt")
        ' This job runs the built program in its own process under mono, so it covers a real exit
        ' rather than calls into this process.
        Dim program As Process = Process.Start(New ProcessStartInfo("mono", """" & Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "BlockRunner.exe") & """") With {.UseShellExecute = False})
        Try
            ' Waits until a window titled exactly "Block Runner" exists. The pause after it lets
            ' the program get past its loading screen before keys are sent.
            Process.Start("xdotool", "search --sync --name ""^Block Runner$""").WaitForExit()
            Threading.Thread.Sleep(4000)
            Process.Start("xdotool", "search --name ""^Block Runner$"" windowfocus --sync key Return").WaitForExit()
            Threading.Thread.Sleep(1500)
            ' Ctrl+X during a running round must record the score before the program exits. After
            ' about 1.5 seconds of play, that score is at least 1.
            Process.Start("xdotool", "key ctrl+x").WaitForExit()
            Assert.True(program.WaitForExit(10000))
            Dim lines As String() = File.ReadAllLines(table)
            Assert.Equal(Environment.GetEnvironmentVariable("USERNAME").Trim().ToUpper(), lines(0))
            Assert.True(Val(lines(1)) >= 1)
        Finally
            ' The process is killed and the table deleted even when an assertion fails, so no
            ' later run sees this result.
            If Not program.HasExited Then program.Kill()
            File.Delete(table)
        End Try
    End Sub

    <Fact>
    Public Sub Job19_PointerHeldToTheTopBar()
        Run(Sub()
                Dim game As frmGame = Round(False)
                Cursor.Position = New Point(5, 5)
                ' A pointer move at Y 100 is left alone. One at Y 300 pulls the cursor back to the
                ' middle of the form, 51 pixels below its top.
                Fire(game, "frmGame_MouseMove", game, New MouseEventArgs(MouseButtons.None, 0, 100, 100, 0))
                Assert.Equal(New Point(5, 5), Cursor.Position)
                Fire(game, "frmGame_MouseMove", game, New MouseEventArgs(MouseButtons.None, 0, 100, 300, 0))
                Assert.Equal(New Point(CInt(game.Left + game.Width / 2 - 2), game.Top + 51), Cursor.Position)
            End Sub)
    End Sub

    <Fact>
    Public Sub Job20_LabMachineMode()
        Dim share As String = "/scores-server.example/SHARE_NAME$"
        ' These variables make the program take its lab-machine path. The old USERNAME is saved so
        ' it can be put back afterwards.
        Dim lab As New Dictionary(Of String, String) From {{"USERDOMAIN", "CAMPUSNET"}, {"HOMEDRIVE", "H:"}, {"COMPUTERNAME", "LAB-RM279-01"}, {"USERNAME", "ab.cd"}}
        Dim login As String = Environment.GetEnvironmentVariable("USERNAME")
        Try
            Directory.CreateDirectory(share)
            For Each pair In lab
                Environment.SetEnvironmentVariable(pair.Key, pair.Value)
            Next
            Run(Sub()
                    Dim countdown As Boolean = False
                    Dim game As frmGame = Start(Sub(form) AddHandler form.lblCountdown.VisibleChanged, Sub() countdown = countdown Or form.lblCountdown.Visible)
                    ' On this path AtRedwood is set and a countdown label is shown at some point
                    ' during start-up, which the handler records.
                    Assert.True(game.AtRedwood And countdown)
                    Fire(game, "ProcessDialogKey", Keys.Return)
                    game.Time = 3
                    Fire(game, "frmGame_KeyDown", game, Key(Keys.Control Or Keys.N))
                    ' Scores here go to the share, and the login "ab.cd" is written as "Ab Cd".
                    Assert.Equal({"Ab Cd", "3"}, File.ReadAllLines(Path.Combine(share, "BlockRunner-Normal.txt")).Take(2))
                End Sub)
        Finally
            ' The lab variables are cleared and the login restored even when the test fails, so
            ' later jobs run as on a normal machine.
            For Each pair In lab
                Environment.SetEnvironmentVariable(pair.Key, Nothing)
            Next
            Environment.SetEnvironmentVariable("USERNAME", login)
            Directory.Delete("/scores-server.example", True)
        End Try
    End Sub
End Class
