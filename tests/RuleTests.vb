Imports System.IO
Imports BlockRunner.My

''' <summary>The rules and branches the jobs rest on, related cases grouped.</summary>
Public Class RuleTests

    ''' <summary>
    ''' Places the ship at (100, 500) and probes ShipAndBlockCollision with block positions one
    ''' pixel apart, so each pair pins one edge of the hit region; the last part checks the same
    ''' rule through a whole timer tick.
    ''' </summary>
    <Fact>
    Public Sub CollisionFollowsTheShipsShape()
        Run(Sub()
                Dim game As frmGame = Round(False)
                game.picShip.Location = New Point(100, 500)
                ' Fire returns the private method's result as an Object, so CBool turns it into
                ' the answer; the arguments go in the order top, left.
                Dim hits = Function(top As Integer, left As Integer) CBool(Fire(game, "ShipAndBlockCollision", top, left))
                ' A block across the tip is a plain box; touching edges count.
                Assert.True(hits(462, 110))
                Assert.False(hits(461, 110))
                ' Beside the tip, right or left, the block must reach lower.
                Assert.True(hits(475, 140))
                Assert.False(hits(474, 140))
                Assert.True(hits(478, 70))
                Assert.False(hits(477, 70))
                ' Moving the block's left from 151 to 152 crosses the right edge of the hit region
                ' at row 500.
                Assert.True(hits(500, 151))
                Assert.False(hits(500, 152))
                ' The same at the bottom: a top of 531 still hits and 532 misses.
                Assert.True(hits(531, 110))
                Assert.False(hits(532, 110))
                ' A big block must overlap the ship; touching does not end the round.
                game.shpBig1.Location = New Point(game.picShip.Right, game.picShip.Top)
                ' With shpBig1's left exactly on the ship's right edge, the tick opens no message
                ' box; one pixel further left they overlap, and the tick's captions include Game
                ' Over.
                Assert.Empty(Answering(Sub() Fire(game, "tmrInsane_Tick")))
                game.shpBig1.Left -= 1
                Assert.Contains("Game Over", Answering(Sub() Fire(game, "tmrInsane_Tick")))
            End Sub)
    End Sub

    ''' <summary>
    ''' Both modes run the same steps; each row names that table's label prefix and the private
    ''' methods that rank a score and reload the file.
    ''' </summary>
    <Theory>
    <InlineData("Normal", "lblN", "CalculateHighScores1", "ReadScores1")>
    <InlineData("Hard", "lblH", "CalculateHighScores2", "ReadScores2")>
    Public Sub HighScoreTablesRankAndKeepOneRowAPlayer(ByVal mode As String, ByVal row As String, ByVal calculate As String, ByVal read As String)
        Run(Sub()
                ' Seeds 15 players as name and score line pairs, from P1 with 150 down to P15 with
                ' 10, so every later rank can be worked out.
                File.WriteAllLines(ScoreFile(mode), Enumerable.Range(1, 15).SelectMany(Function(n) {"P" & n, CStr(160 - 10 * n)}))
                Dim scores As frmScores = MyProject.Forms.frmScores
                ' Reads each row as name=score from its paired labels, such as lblN1 and lblNS1.
                Dim table = Function() Enumerable.Range(1, 15).Select(Function(n) scores.Controls(row & n).Text & "=" & scores.Controls(row & "S" & n).Text).ToArray()
                ' Sets the private Username and the Score, runs the ranking method and returns the
                ' captions of any message boxes it opened.
                Dim play = Function(player As String, score As Double)
                               SetField(scores, "Username", player)
                               scores.Score = score
                               Return Answering(Sub() Fire(scores, calculate))
                           End Function
                ' A table that cannot be read is not written over.
                Using held As New FileStream(ScoreFile(mode), FileMode.Open, FileAccess.Read, FileShare.Write)
                    ' Because this stream shares the file only for writing, the program's read of
                    ' it fails while the stream is held; the call answers with a High Scores box,
                    ' and the first line is still P1.
                    Assert.Equal({"High Scores"}, play("NEW", 125))
                End Using
                Assert.Equal("P1", File.ReadLines(ScoreFile(mode)).First())
                ' A better score takes its rank, shifts the rows below and the 15th drops off.
                Assert.Equal({"New High Score"}, play("NEW", 125))
                ' 125 falls between P3=130 and P4=120, so it lands at index 3; P15=10 drops off
                ' and P14=20 becomes the last of the 15 rows.
                Assert.Equal({"P3=130", "NEW=125", "P4=120"}, table().Skip(2).Take(3))
                Assert.Equal("P14=20", table()(14))
                ' A listed player's better score replaces their own row.
                play("P10", 135)
                ' P10 moves from 60 to 135, ahead of P3; its old row goes, so P11=50 now follows
                ' P9=70 and the count stays at 15.
                Assert.Equal({"P2=140", "P10=135", "P3=130"}, table().Skip(1).Take(3))
                Assert.Equal({"P9=70", "P11=50"}, table().Skip(10).Take(2))
                Assert.Single(table().Where(Function(entry) entry.StartsWith("P10=")))
                ' Worse scores change nothing.
                Dim before As String() = table()
                ' 100 is below P1's own 150, and 5 is below the last row's 20.
                Assert.Empty(play("P1", 100))
                Assert.Empty(play("LOW", 5))
                Assert.Equal(before, table())
                ' The end of a round records without a message.
                MyProject.Forms.frmGame.GameTermination = True
                ' With GameTermination set, 500 is recorded at the top, but no message box opens.
                Assert.Empty(play("TOP", 500))
                Assert.Equal("TOP=500", table()(0))
                ' What is written is read back.
                before = table()
                ' Clearing the default instance makes the next access build a new form, whose
                ' table can then come only from reading the file.
                MyProject.Forms.frmScores = Nothing
                scores = MyProject.Forms.frmScores
                Fire(scores, read)
                Assert.Equal(before, table())
            End Sub)
    End Sub

    ''' <summary>
    ''' Each row gives the mode's block speed cap, the ship's step per tick and the block step after
    ''' a slowdown.
    ''' </summary>
    <Theory>
    <InlineData(False, 9.0, 0.0005, 0.002)>
    <InlineData(True, 12.0, 0.0015, 0.008)>
    Public Sub SpeedsRampToTheirCaps(ByVal hard As Boolean, ByVal blockCap As Double, ByVal shipStep As Double, ByVal climb As Double)
        Run(Sub()
                Dim game As frmGame = Round(hard)
                Dim speed = Function(name As String) CDbl(Field(game, name))
                ' Starting 0.0005 under the cap, one tick carries BlockSpeed past it, and a second
                ' tick leaves it there.
                SetField(game, "BlockSpeed", blockCap - 0.0005)
                SetField(game, "ShipSpeed", 9.9999)
                Fire(game, "tmrBlockSpeed_Tick")
                Assert.True(speed("BlockSpeed") > blockCap)
                ' ShipSpeed takes one step, to 10.0004 in Normal, and the next tick keeps it
                ' there; comparing to six decimals absorbs floating-point error.
                Assert.Equal(9.9999 + shipStep, speed("ShipSpeed"), 6)
                Dim capped As Double = speed("BlockSpeed")
                Fire(game, "tmrBlockSpeed_Tick")
                Assert.Equal(capped, speed("BlockSpeed"))
                Assert.Equal(9.9999 + shipStep, speed("ShipSpeed"), 6)
                ' After a slowdown the blocks climb faster until they reach the speed they had.
                SetField(game, "SpeedBeforeSlowdown", 5.0)
                SetField(game, "BlockSpeed", 4.0)
                Fire(game, "tmrBlockSpeed_Tick")
                Assert.Equal(4.0 + climb, speed("BlockSpeed"), 6)
            End Sub)
    End Sub

    ''' <summary>
    ''' Ticks at times next to the stage seconds must start nothing, and stages reached while a
    ''' power-up is held must keep the ship's normal look.
    ''' </summary>
    <Fact>
    Public Sub StagesBeginOnTheirSecondAndSparePowerUpLooks()
        Run(Sub()
                Dim game As frmGame = Round(False)
                ' Time is set to 43, 45, 88, 90, 148, 150, 238 and 240 before each tick, each one
                ' away from 44, 89, 149 and 239.
                For Each stageSecond As Integer In {44, 46, 89, 91, 149, 151, 239, 241}
                    game.Time = stageSecond - 1
                    Fire(game, "tmrScore_Tick")
                Next
                Assert.False(game.shpCube5.Visible Or game.shpCube6.Visible Or game.shpCube7.Visible Or game.lblR.Visible Or game.tmrFlash.Enabled)
                Assert.Equal(Color.Lime.ToArgb(), Look(game))
                ' A shield is held when the tick from 89 runs, and then a laser when the tick from
                ' 239 runs.
                SetField(game, "ShieldValue", True)
                game.Time = 89
                Fire(game, "tmrScore_Tick")
                SetField(game, "ShieldValue", False)
                SetField(game, "LaserValue", True)
                game.Time = 239
                Fire(game, "tmrScore_Tick")
                ' The tick from 239 shows shpCube6 and lblR while the ship stays lime.
                Assert.True(game.shpCube6.Visible And game.lblR.Visible)
                Assert.Equal(Color.Lime.ToArgb(), Look(game))
            End Sub)
    End Sub

    ''' <summary>
    ''' Pause must hide the shown pieces and stop the shot's timer, and resume must bring back only
    ''' what was shown before.
    ''' </summary>
    <Fact>
    Public Sub ResumeRestoresWhatWasShown()
        Run(Sub()
                Dim game As frmGame = Round(False)
                game.shpCube2.Visible = False
                game.shpBig1.Visible = True
                game.shpShield.Visible = True
                game.shpLaserCube.Visible = True
                game.tmrLaserFired.Enabled = True
                game.btnPause.PerformClick()
                Assert.False(game.shpBig1.Visible Or game.shpShield.Visible Or game.shpLaserCube.Visible Or game.tmrLaserFired.Enabled)
                game.btnResume.PerformClick()
                Assert.True(game.shpCube1.Visible And game.shpBig1.Visible And game.shpShield.Visible And game.shpLaserCube.Visible And game.tmrLaserFired.Enabled)
                ' shpCube2 was hidden before pausing, and shpBig2 and shpLaser were never shown,
                ' so none of them appear.
                Assert.False(game.shpCube2.Visible Or game.shpBig2.Visible Or game.shpLaser.Visible)
                ' The shot flies on and leaves the top, and the shield is collected. At the next resume
                ' neither comes back, and a block in the shot's column stays where it was.
                Do While game.tmrLaserFired.Enabled
                    ' The loop ends only when the program itself disables tmrLaserFired.
                    Fire(game, "tmrLaserFired_Tick")
                Loop
                game.shpShield.Visible = False
                ' Places shpCube1 in the shot's column at a top of 300.
                game.shpCube1.Location = New Point(game.shpLaserCube.Left, 300)
                game.btnPause.PerformClick()
                game.btnResume.PerformClick()
                Assert.False(game.shpShield.Visible Or game.shpLaserCube.Visible)
                Do While game.tmrLaserFired.Enabled
                    Fire(game, "tmrLaserFired_Tick")
                Loop
                ' The block's top is still 300 after any remaining ticks, so no shot acted on it.
                Assert.Equal(300, game.shpCube1.Top)
            End Sub)
    End Sub

    ''' <summary>
    ''' Uses Start without a round, so key handling is tested from the opening screen onward.
    ''' </summary>
    <Fact>
    Public Sub KeysActOnlyInTheirState()
        Run(Sub()
                Dim game As frmGame = Start()
                ' KeyDown gets the form as its sender; the arrow and Return keys go through
                ' ProcessDialogKey instead.
                Dim press = Sub(keyData As Keys) Fire(game, "frmGame_KeyDown", game, New KeyEventArgs(keyData))
                ' Return with no round repeats the current mode, then resumes what it paused.
                game.Challenge = True
                ' With Challenge set, Return starts a Hard round, shown by lblHard and the pause
                ' button.
                Fire(game, "ProcessDialogKey", Keys.Return)
                Assert.True(game.lblHard.Visible And game.btnPause.Visible)
                Fire(game, "ProcessDialogKey", Keys.Return)
                Fire(game, "ProcessDialogKey", Keys.Return)
                Assert.True(game.btnPause.Visible)
                ' One direction at a time; releasing the other key keeps it.
                Fire(game, "ProcessDialogKey", Keys.Left)
                Fire(game, "ProcessDialogKey", Keys.Right)
                Fire(game, "frmGame_KeyUp", game, New KeyEventArgs(Keys.Left))
                Assert.True(CBool(Field(game, "MoveRight")))
                Assert.False(CBool(Field(game, "MoveLeft")))
                Fire(game, "frmGame_KeyUp", game, New KeyEventArgs(Keys.Right))
                Assert.False(CBool(Field(game, "MoveRight")))
                ' The laser fires only while held and not while paused.
                Fire(game, "ProcessDialogKey", Keys.Up)
                ' No laser is held yet, so Space shows no shot.
                press(Keys.Space)
                Assert.False(game.shpLaserCube.Visible)
                SetField(game, "LaserValue", True)
                game.btnPause.PerformClick()
                Fire(game, "ProcessDialogKey", Keys.Up)
                ' While the game is paused, Space leaves the held laser unused.
                press(Keys.Space)
                Assert.True(CBool(Field(game, "LaserValue")))
                game.btnResume.PerformClick()
                ' After resuming, Space shows the shot and spends LaserValue.
                press(Keys.Space)
                Assert.True(game.shpLaserCube.Visible)
                Assert.False(CBool(Field(game, "LaserValue")))
            End Sub)
    End Sub

    ''' <summary>
    ''' Swaps USERNAME for the test and restores it in Finally, even when an assertion fails.
    ''' </summary>
    <Fact>
    Public Sub LabNamesWithoutADotRaiseTwoLetters()
        Dim login As String = Environment.GetEnvironmentVariable("USERNAME")
        Try
            Environment.SetEnvironmentVariable("USERNAME", "xyz")
            Run(Sub()
                    MyProject.Forms.frmGame.AtRedwood = True
                    MyProject.Forms.frmScores.GetUsername()
                    ' With AtRedwood set, the login xyz has no dot, so GetUsername upper-cases its
                    ' first two letters, giving XYz.
                    Assert.Equal("XYz", Field(MyProject.Forms.frmScores, "Username"))
                End Sub)
        Finally
            ' Setting the variable back to Nothing removes it if it was unset at the start.
            Environment.SetEnvironmentVariable("USERNAME", login)
        End Try
    End Sub
End Class
