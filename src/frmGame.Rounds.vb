' Starts a round in normal or hard mode, speeds up the ship and blocks over time, recolors and
' scatters the blocks, and ends a shield after one short timer tick. Each start handler first
' saves the score of any running round through frmScores, then resets the shared fields and
' controls and enables the game timers. The two start handlers differ in Challenge, how many
' blocks fall, and music. tmrBlockSpeed_Tick reads Challenge and SpeedBeforeSlowdown on every
' tick. ShieldHit enables tmrSplitSecond, whose single tick clears the shield, schedules the next
' one and disables the timer again.
Imports System.Windows.Forms
Imports System.Media
Imports Microsoft.VisualBasic.PowerPacks
Partial Public Class frmGame
    Inherits System.Windows.Forms.Form

    Private Sub btnFocus_Click(sender As System.Object, e As System.EventArgs) Handles btnFocus.Click

    End Sub

    ''' <summary>
    ''' Each tick raises ShipSpeed and BlockSpeed by small steps. The cap is checked before adding,
    ''' so a value can end slightly past it. In normal mode the ship goes from 6 to 10 in 4 / 0.0005
    ''' = 8000 ticks. In hard mode it takes about 2667 ticks.
    ''' </summary>
    Private Sub tmrBlockSpeed_Tick(sender As System.Object, e As System.EventArgs) Handles tmrBlockSpeed.Tick
        If ShipSpeed < 10 And Challenge = False Then
            ShipSpeed = ShipSpeed + 0.0005
        End If
        If ShipSpeed < 10 And Challenge = True Then
            ShipSpeed = ShipSpeed + 0.0015
        End If
        ' Blocks are capped at 9 in normal mode. The increment is doubled while BlockSpeed is
        ' under SpeedBeforeSlowdown. The two conditions exclude each other, because the first add
        ' keeps BlockSpeed at or above SpeedBeforeSlowdown. With SpeedBeforeSlowdown at the -1 set
        ' on round start, only the 0.001 step applies.
        If Challenge = False Then
            If BlockSpeed >= SpeedBeforeSlowdown And BlockSpeed < 9 Then
                BlockSpeed = BlockSpeed + 0.001
            End If
            If BlockSpeed < SpeedBeforeSlowdown And BlockSpeed < 9 Then
                BlockSpeed = BlockSpeed + 0.002
            End If
        End If
        ' Hard mode caps blocks at 12 and uses steps twice the normal ones (0.002), or four times
        ' (0.008) while catching up to SpeedBeforeSlowdown.
        If Challenge = True Then
            If BlockSpeed >= SpeedBeforeSlowdown And BlockSpeed < 12 Then
                BlockSpeed = BlockSpeed + 0.002
            End If
            If BlockSpeed < SpeedBeforeSlowdown And BlockSpeed < 12 Then
                BlockSpeed = BlockSpeed + 0.008
            End If
        End If
        End Sub

    ''' <summary>
    ''' Starts a normal round, and it also restarts a round in progress. btnHard_Click repeats
    ''' almost every step, so a change here usually has to be made there too.
    ''' </summary>
    Public Sub btnNormal_Click() Handles btnNormal.Click
        ' A visible Pause or Resume button means a round is running. Its Time is saved as the
        ' score before Challenge is overwritten below, so the score goes to the table of the mode
        ' just played. GameTermination is True only around that save call.
        If btnPause.Visible = True Or btnResume.Visible = True Then
            GameTermination = True
            frmScores.Score = Time
            If Challenge = False Then
                frmScores.CalculateHighScores1()
            End If
            If Challenge = True Then
                frmScores.CalculateHighScores2()
            End If
            GameTermination = False
        End If
        ' Must stay after the score save above, or a hard round's score would be filed under
        ' normal.
        Challenge = False
        lblNormal.Visible = True
        lblHard.Visible = False
        ShieldMessage = True
        LaserMessage = True
        SlowMessage = True
        lblPaused.Visible = False
        lblMessage.Visible = False
        lblAuthors.Visible = False
        lblTitle.Visible = False
        lblTitle.BorderStyle = BorderStyle.None
        lblWraparound.Visible = True
        shpShield2.Visible = True
        shpLaser2.Visible = True
        shpSlow2.Visible = True
        lblPower.Visible = True
        picShip.Image = My.Resources.Ship_Green
        picShip.Left = 220
        picShip.Visible = True
        ' SpeedBeforeSlowdown = -1 keeps tmrBlockSpeed_Tick on its slower step until a slowdown
        ' stores a real speed.
        ShipSpeed = 6
        StartValue = False
        Time = 0
        lblTime.Text = Time
        MoveLeft = False
        MoveRight = False
        BlockSpeed = 3
        ShieldValue = False
        LaserValue = False
        SpeedBeforeSlowdown = -1
        PowerupOffTime = -1
        ' Int(Rnd() * -500) floors a value in (-500, 0], giving Top from -500 to 0. This staggers
        ' the blocks above the field so they enter at different times. Left is Int(Rnd() * 454) +
        ' 1, giving 1 to 454.
        shpCube1.Top = Int(Rnd() * -500)
        shpCube1.Left = Int(Rnd() * 454) + 1
        shpCube2.Top = Int(Rnd() * -500)
        shpCube2.Left = Int(Rnd() * 454) + 1
        shpCube3.Top = Int(Rnd() * -500)
        shpCube3.Left = Int(Rnd() * 454) + 1
        shpCube4.Top = Int(Rnd() * -500)
        shpCube4.Left = Int(Rnd() * 454) + 1
        shpCube8.Top = Int(Rnd() * -500)
        shpCube8.Left = Int(Rnd() * 454) + 1
        shpCube9.Top = Int(Rnd() * -500)
        shpCube9.Left = Int(Rnd() * 454) + 1
        shpCube1.Visible = True
        shpCube2.Visible = True
        shpCube3.Visible = True
        shpCube4.Visible = True
        shpCube8.Visible = True
        shpCube9.Visible = True
        ' Normal mode uses six blocks (1–4, 8, 9). Blocks 5–7 are hidden and parked at Top -40.
        shpCube5.Visible = False
        shpCube5.Top = -40
        shpCube6.Visible = False
        shpCube6.Top = -40
        shpCube7.Visible = False
        shpCube7.Top = -40
        ' Recolors all nine blocks, hidden ones included, so any block shown later starts green.
        ResetBlockColors()
        shpBig1.Visible = False
        shpBig2.Visible = False
        shpBig1.BackColor = Color.Lime
        shpBig1.BorderColor = Color.DarkGreen
        shpBig2.BackColor = Color.Lime
        shpBig2.BorderColor = Color.DarkGreen
        ' The two big shapes are hidden and placed at the left edge (-28) and the right edge
        ' (461), at Top 0.
        shpBig1.Top = 0
        shpBig1.Left = -28
        shpBig2.Top = 0
        shpBig2.Left = 461
        shpShield.Visible = False
        shpShield.Top = -40
        shpLaser.Visible = False
        shpLaser.Top = -40
        shpSlow.Visible = False
        shpSlow.Top = -40
        shpLaserCube.Visible = False
        shpLaserCube.Top = -40
        shpShieldIcon.Visible = False
        shpLaserIcon.Visible = False
        lblItemShield.Visible = False
        lblItemLaser.Visible = False
        ' Power-up times count from Time = 0 here. After a shield ends, tmrSplitSecond_Tick counts
        ' from the current Time instead.
        NextTimeShield = INTERVAL_SHIELD
        tmrShield.Enabled = True
        NextTimeLaser = INTERVAL_LASER
        tmrLaser.Enabled = True
        NextTimeSlow = INTERVAL_SLOW
        tmrSlowdown.Enabled = True
        btnNew.Text = "New"
        btnInstructions.Visible = True
        btnNormal.Visible = False
        btnHard.Visible = False
        btnPause.Visible = True
        btnResume.Visible = False
        btnAbout.Visible = False
        btnMute.Visible = True
        btnScores.Visible = True
        lblHyper.Visible = False
        lblHyper2.Visible = False
        lblOvertime.Visible = False
        lblOvertime2.Visible = False
        lblR.Visible = False
        lblA.Visible = False
        lblI.Visible = False
        lblN.Visible = False
        lblB.Visible = False
        lblO.Visible = False
        lblW.Visible = False
        ' Only after all state is reset are the game timers enabled. Their ticks read the fields
        ' set above.
        tmrFlash.Enabled = False
        tmrInsane.Enabled = True
        tmrScore.Enabled = True
        tmrMove.Enabled = True
        tmrBlockSpeed.Enabled = True
        ' BackgroundLoop repeats the music until another Play call replaces it. Hard mode plays a
        ' different track.
        If MuteValue = False Then
            My.Computer.Audio.Play(My.Resources.MainMusic_32_S, AudioPlayMode.BackgroundLoop)
        End If
        ' Focus moves to btnFocus, whose Click handler is empty. A key that clicks the focused
        ' button then does nothing.
        btnFocus.Focus()
    End Sub

    ''' <summary>
    ''' Same as btnNormal_Click, except Challenge is True, blocks 5 and 6 also fall (eight blocks,
    ''' only 7 parked), and the hard music plays.
    ''' </summary>
    Public Sub btnHard_Click() Handles btnHard.Click
        If btnPause.Visible = True Or btnResume.Visible = True Then
            GameTermination = True
            frmScores.Score = Time
            If Challenge = False Then
                frmScores.CalculateHighScores1()
            End If
            If Challenge = True Then
                frmScores.CalculateHighScores2()
            End If
            GameTermination = False
        End If
        Challenge = True
        lblHard.Visible = True
        lblNormal.Visible = False
        ShieldMessage = True
        LaserMessage = True
        SlowMessage = True
        lblPaused.Visible = False
        lblMessage.Visible = False
        lblAuthors.Visible = False
        lblTitle.Visible = False
        lblTitle.BorderStyle = BorderStyle.None
        lblWraparound.Visible = True
        shpShield2.Visible = True
        shpLaser2.Visible = True
        shpSlow2.Visible = True
        lblPower.Visible = True
        picShip.Image = My.Resources.Ship_Green
        picShip.Left = 220
        picShip.Visible = True
        ShipSpeed = 6
        StartValue = False
        Time = 0
        lblTime.Text = Time
        MoveLeft = False
        MoveRight = False
        BlockSpeed = 3
        ShieldValue = False
        LaserValue = False
        SpeedBeforeSlowdown = -1
        PowerupOffTime = -1
        shpCube1.Top = Int(Rnd() * -500)
        shpCube1.Left = Int(Rnd() * 454) + 1
        shpCube2.Top = Int(Rnd() * -500)
        shpCube2.Left = Int(Rnd() * 454) + 1
        shpCube3.Top = Int(Rnd() * -500)
        shpCube3.Left = Int(Rnd() * 454) + 1
        shpCube4.Top = Int(Rnd() * -500)
        shpCube4.Left = Int(Rnd() * 454) + 1
        shpCube8.Top = Int(Rnd() * -500)
        shpCube8.Left = Int(Rnd() * 454) + 1
        shpCube9.Top = Int(Rnd() * -500)
        shpCube9.Left = Int(Rnd() * 454) + 1
        ' Blocks 5 and 6 get the same staggered start above the field as the other active blocks.
        shpCube5.Top = Int(Rnd() * -500)
        shpCube5.Left = Int(Rnd() * 454) + 1
        shpCube6.Top = Int(Rnd() * -500)
        shpCube6.Left = Int(Rnd() * 454) + 1
        shpCube1.Visible = True
        shpCube2.Visible = True
        shpCube3.Visible = True
        shpCube4.Visible = True
        shpCube8.Visible = True
        shpCube9.Visible = True
        shpCube5.Visible = True
        shpCube6.Visible = True
        shpCube7.Visible = False
        shpCube7.Top = -40
        ResetBlockColors()
        shpBig1.Visible = False
        shpBig2.Visible = False
        shpBig1.BackColor = Color.Lime
        shpBig1.BorderColor = Color.DarkGreen
        shpBig2.BackColor = Color.Lime
        shpBig2.BorderColor = Color.DarkGreen
        shpBig1.Top = 0
        shpBig1.Left = -28
        shpBig2.Top = 0
        shpBig2.Left = 461
        shpShield.Visible = False
        shpShield.Top = -40
        shpLaser.Visible = False
        shpLaser.Top = -40
        shpSlow.Visible = False
        shpSlow.Top = -40
        shpLaserCube.Visible = False
        shpLaserCube.Top = -40
        shpShieldIcon.Visible = False
        shpLaserIcon.Visible = False
        lblItemShield.Visible = False
        lblItemLaser.Visible = False
        NextTimeShield = INTERVAL_SHIELD
        tmrShield.Enabled = True
        NextTimeLaser = INTERVAL_LASER
        tmrLaser.Enabled = True
        NextTimeSlow = INTERVAL_SLOW
        tmrSlowdown.Enabled = True
        btnNew.Text = "New"
        btnInstructions.Visible = True
        btnNormal.Visible = False
        btnHard.Visible = False
        btnPause.Visible = True
        btnResume.Visible = False
        btnAbout.Visible = False
        btnMute.Visible = True
        btnScores.Visible = True
        lblHyper.Visible = False
        lblHyper2.Visible = False
        lblOvertime.Visible = False
        lblOvertime2.Visible = False
        lblR.Visible = False
        lblA.Visible = False
        lblI.Visible = False
        lblN.Visible = False
        lblB.Visible = False
        lblO.Visible = False
        lblW.Visible = False
        tmrFlash.Enabled = False
        tmrInsane.Enabled = True
        tmrScore.Enabled = True
        tmrMove.Enabled = True
        tmrBlockSpeed.Enabled = True
        If MuteValue = False Then
            My.Computer.Audio.Play(My.Resources.HardMusic_32_S, AudioPlayMode.BackgroundLoop)
        End If
        btnFocus.Focus()
    End Sub

    ''' <summary>
    ''' Sets all nine blocks, shown or not, to a Lime fill with a DarkGreen border. Both round-start
    ''' handlers call it.
    ''' </summary>
    Public Sub ResetBlockColors()
        shpCube1.BackColor = Color.Lime
        shpCube1.BorderColor = Color.DarkGreen
        shpCube2.BackColor = Color.Lime
        shpCube2.BorderColor = Color.DarkGreen
        shpCube3.BackColor = Color.Lime
        shpCube3.BorderColor = Color.DarkGreen
        shpCube4.BackColor = Color.Lime
        shpCube4.BorderColor = Color.DarkGreen
        shpCube8.BackColor = Color.Lime
        shpCube8.BorderColor = Color.DarkGreen
        shpCube9.BackColor = Color.Lime
        shpCube9.BorderColor = Color.DarkGreen
        shpCube5.BackColor = Color.Lime
        shpCube5.BorderColor = Color.DarkGreen
        shpCube6.BackColor = Color.Lime
        shpCube6.BorderColor = Color.DarkGreen
        shpCube7.BackColor = Color.Lime
        shpCube7.BorderColor = Color.DarkGreen
    End Sub

    ''' <summary>
    ''' Unlike round start, places blocks inside the field: Top from 63 to 688 (Int(Rnd() * 626) +
    ''' 63) and Left from 1 to 454. It moves all nine blocks, but visibility is left unchanged, so a
    ''' hidden block stays hidden at its new place.
    ''' </summary>
    Public Sub RandomizeBlockPositions()
        shpCube1.Top = Int(Rnd() * 626) + 63
        shpCube1.Left = Int(Rnd() * 454) + 1
        shpCube2.Top = Int(Rnd() * 626) + 63
        shpCube2.Left = Int(Rnd() * 454) + 1
        shpCube3.Top = Int(Rnd() * 626) + 63
        shpCube3.Left = Int(Rnd() * 454) + 1
        shpCube4.Top = Int(Rnd() * 626) + 63
        shpCube4.Left = Int(Rnd() * 454) + 1
        shpCube8.Top = Int(Rnd() * 626) + 63
        shpCube8.Left = Int(Rnd() * 454) + 1
        shpCube9.Top = Int(Rnd() * 626) + 63
        shpCube9.Left = Int(Rnd() * 454) + 1
        shpCube5.Top = Int(Rnd() * 626) + 63
        shpCube5.Left = Int(Rnd() * 454) + 1
        shpCube6.Top = Int(Rnd() * 626) + 63
        shpCube6.Left = Int(Rnd() * 454) + 1
        shpCube7.Top = Int(Rnd() * 626) + 63
        shpCube7.Left = Int(Rnd() * 454) + 1
    End Sub

    ''' <summary>
    ''' A hit while tmrSplitSecond is already running leaves that countdown as it is. The shield
    ''' ends on that timer's first tick.
    ''' </summary>
    Private Sub ShieldHit()
        If tmrSplitSecond.Enabled = False Then
            tmrSplitSecond.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Runs once per shield hit and disables itself at the end. It restores the ship image the
    ''' shield replaced: yellow with a laser, otherwise the color for the current Time.
    ''' </summary>
    Private Sub tmrSplitSecond_Tick(sender As System.Object, e As System.EventArgs) Handles tmrSplitSecond.Tick
        lblMessage.Visible = False
        If LaserValue = True Then
            picShip.Image = My.Resources.Ship_Yellow
            shpLaserIcon.Visible = True
        Else
            ' The four Time ranges share their bounds (START_OVERTIME, START_HYPER_OVERTIME,
            ' START_RAINBOW), so they don't overlap. When those constants ascend, exactly one
            ' image is chosen.
            If Time < START_OVERTIME Then
                picShip.Image = My.Resources.Ship_Green
            End If
            If Time >= START_OVERTIME And Time < START_HYPER_OVERTIME Then
                picShip.Image = My.Resources.Ship_Red
            End If
            If Time >= START_HYPER_OVERTIME And Time < START_RAINBOW Then
                picShip.Image = My.Resources.Ship_Purple
            End If
            If Time >= START_RAINBOW Then
                picShip.Image = My.Resources.Ship_Rainbow
            End If
        End If
        lblItemShield.Visible = False
        shpShieldIcon.Visible = False
        ' The next shield is scheduled INTERVAL_SHIELD after the current Time, not after the round
        ' start.
        NextTimeShield = Time + INTERVAL_SHIELD
        ShieldValue = False
        tmrSplitSecond.Enabled = False
    End Sub

End Class
