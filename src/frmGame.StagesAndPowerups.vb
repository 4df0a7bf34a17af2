' Advances a game through timed stages, spawns powerups on a schedule, moves a fired laser and
' resets the obstacles it hits, toggles music and opens the scores screen. tmrScore adds one to
' the shared Time counter each tick. On the single tick where Time equals a stage constant, it
' recolours every obstacle, may launch one more cube, swaps the ship image and enables tmrFlash.
' tmrFlash then uses the same Time to choose which stage label blinks, and the shield, laser and
' slowdown timers compare Time with their NextTime fields to place each pickup. Other shared state
' is ShieldValue, LaserValue, Challenge and MuteValue.
Partial Public Class frmGame
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each stage check uses equality, so its block runs only on the tick where Time lands exactly
    ''' on that constant, not on every tick after it.
    ''' </summary>
    Private Sub tmrScore_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrScore.Tick
        Time = Time + 1
        lblTime.Text = Time

        If Time = START_HYPER Then
            ' The Hyper stage gives every obstacle a black body with a lime border.
            shpCube1.BackColor = Color.Black
            shpCube1.BorderColor = Color.Lime
            shpCube2.BackColor = Color.Black
            shpCube2.BorderColor = Color.Lime
            shpCube3.BackColor = Color.Black
            shpCube3.BorderColor = Color.Lime
            shpCube4.BackColor = Color.Black
            shpCube4.BorderColor = Color.Lime
            shpCube8.BackColor = Color.Black
            shpCube8.BorderColor = Color.Lime
            shpCube9.BackColor = Color.Black
            shpCube9.BorderColor = Color.Lime
            shpCube5.BackColor = Color.Black
            shpCube5.BorderColor = Color.Lime
            shpCube6.BackColor = Color.Black
            shpCube6.BorderColor = Color.Lime
            shpCube7.BackColor = Color.Black
            shpCube7.BorderColor = Color.Lime
            shpBig1.BackColor = Color.Black
            shpBig1.BorderColor = Color.Lime
            shpBig2.BackColor = Color.Black
            shpBig2.BorderColor = Color.Lime
            ' In Challenge mode shpCube5 keeps its current position. Otherwise Int floors
            ' Rnd()*-500 to a Top from -500 to 0, so the cube starts above the form. Left falls
            ' between 1 and 454; for example Rnd 0.5 gives Int(227)+1 = 228.
            If Challenge = False Then
                shpCube5.Top = Int(Rnd() * -500)
                shpCube5.Left = Int(Rnd() * 454) + 1
            End If
            shpCube5.Visible = True
            ' Blinking starts here and stays on for every later stage, because tmrFlash is never
            ' disabled in this code.
            tmrFlash.Enabled = True
        End If
        If Time = START_OVERTIME Then
            shpCube1.BorderColor = Color.Red
            shpCube2.BorderColor = Color.Red
            shpCube3.BorderColor = Color.Red
            shpCube4.BorderColor = Color.Red
            shpCube8.BorderColor = Color.Red
            shpCube9.BorderColor = Color.Red
            shpCube5.BorderColor = Color.Red
            shpCube6.BorderColor = Color.Red
            shpCube7.BorderColor = Color.Red
            shpBig1.BorderColor = Color.Red
            shpBig2.BorderColor = Color.Red
            ' The ship keeps its current image while a shield or laser is active.
            If ShieldValue = False And LaserValue = False Then picShip.Image = My.Resources.Ship_Red
            If Challenge = False Then
                shpCube6.Top = Int(Rnd() * -500)
                shpCube6.Left = Int(Rnd() * 454) + 1
            End If
            shpCube6.Visible = True
        End If
        If Time = START_HYPER_OVERTIME Then
            shpCube1.BorderColor = ColorHyperOvertime
            shpCube2.BorderColor = ColorHyperOvertime
            shpCube3.BorderColor = ColorHyperOvertime
            shpCube4.BorderColor = ColorHyperOvertime
            shpCube8.BorderColor = ColorHyperOvertime
            shpCube9.BorderColor = ColorHyperOvertime
            shpCube5.BorderColor = ColorHyperOvertime
            shpCube6.BorderColor = ColorHyperOvertime
            shpCube7.BorderColor = ColorHyperOvertime
            shpBig1.BorderColor = ColorHyperOvertime
            shpBig2.BorderColor = ColorHyperOvertime
            If ShieldValue = False And LaserValue = False Then picShip.Image = My.Resources.Ship_Purple
            ' Unlike shpCube5 and shpCube6, shpCube7 gets a random position even in Challenge
            ' mode.
            shpCube7.Top = Int(Rnd() * -500)
            shpCube7.Left = Int(Rnd() * 454) + 1
            shpCube7.Visible = True
        End If
        If Time = START_RAINBOW Then
            ' The Rainbow stage gives each obstacle its own border colour. It swaps the two-part
            ' Hyper/Overtime labels for the seven letter labels, which tmrFlash then blinks.
            shpCube1.BorderColor = Color.Red
            shpCube2.BorderColor = Color.DarkOrange
            shpCube3.BorderColor = Color.Yellow
            shpCube4.BorderColor = Color.Green
            shpCube8.BorderColor = Color.Cyan
            shpCube9.BorderColor = Color.White
            shpCube5.BorderColor = Color.Blue
            shpCube6.BorderColor = Color.Indigo
            shpCube7.BorderColor = Color.Magenta
            shpBig1.BorderColor = Color.Tan
            shpBig2.BorderColor = Color.Gray
            lblHyper2.Visible = False
            lblOvertime2.Visible = False
            lblR.Visible = True
            lblA.Visible = True
            lblI.Visible = True
            lblN.Visible = True
            lblB.Visible = True
            lblO.Visible = True
            lblW.Visible = True
            If ShieldValue = False And LaserValue = False Then picShip.Image = My.Resources.Ship_Rainbow
        End If
    End Sub
    
    ''' <summary>
    ''' The ranges only split cleanly if START_HYPER &lt; START_OVERTIME &lt; START_HYPER_OVERTIME
    ''' &lt; START_RAINBOW. On entering each range, the label from the previous range is forced
    ''' hidden so it is not left showing.
    ''' </summary>
    Private Sub tmrFlash_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrFlash.Tick
        If Time < START_OVERTIME Then
            lblHyper.Visible = Not lblHyper.Visible
        End If
        If Time >= START_OVERTIME And Time < START_HYPER_OVERTIME Then
            lblHyper.Visible = False
            lblOvertime.Visible = Not lblOvertime.Visible
        End If
        If Time >= START_HYPER_OVERTIME And Time < START_RAINBOW Then
            lblOvertime.Visible = False
            lblOvertime2.Visible = Not lblOvertime2.Visible
            ' These two labels are toggled, not set, so they blink together only if their
            ' visibility matches when this range begins.
            lblHyper2.Visible = Not lblHyper2.Visible
        End If
        If Time >= START_RAINBOW Then
            ' tmrScore made all seven letters visible at START_RAINBOW, so toggling each one keeps
            ' them blinking in unison.
            lblR.Visible = Not lblR.Visible
            lblA.Visible = Not lblA.Visible
            lblI.Visible = Not lblI.Visible
            lblN.Visible = Not lblN.Visible
            lblB.Visible = Not lblB.Visible
            lblO.Visible = Not lblO.Visible
            lblW.Visible = Not lblW.Visible
        End If
    End Sub

    ''' <summary>
    ''' A shield appears only when none is held and Time equals NextTimeShield exactly. It drops
    ''' from the top at a random Left from 1 to 454, and the next one is scheduled INTERVAL_SHIELD
    ''' ticks of Time later.
    ''' </summary>
    Private Sub tmrShield_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrShield.Tick
        If ShieldValue = False And Time = NextTimeShield Then
            NextTimeShield = Time + INTERVAL_SHIELD
            shpShield.Top = 0
            shpShield.Left = Int(Rnd() * 454) + 1
            shpShield.Visible = True
            shpShield.BringToFront()  'Keeps shield in front of everything so you can always see it
        End If
    End Sub

    ''' <summary>
    ''' Same scheme as the shield, gated on LaserValue and timed by INTERVAL_LASER.
    ''' </summary>
    Private Sub tmrLaser_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrLaser.Tick
        If LaserValue = False And Time = NextTimeLaser Then
            NextTimeLaser = Time + INTERVAL_LASER
            shpLaser.Top = 0
            shpLaser.Left = Int(Rnd() * 454) + 1
            shpLaser.Visible = True
            shpLaser.BringToFront()
        End If
    End Sub

    ''' <summary>
    ''' Unlike shield and laser, slowdown has no held-state check, so it appears every INTERVAL_SLOW
    ''' ticks of Time.
    ''' </summary>
    Private Sub tmrSlowdown_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrSlowdown.Tick
        If Time = NextTimeSlow Then
            NextTimeSlow = Time + INTERVAL_SLOW
            shpSlow.Top = 0
            shpSlow.Left = Int(Rnd() * 454) + 1
            shpSlow.Visible = True
            shpSlow.BringToFront()
        End If
    End Sub

    ''' <summary>
    ''' The shot rises 5 pixels per tick and turns off its own timer once its Top reaches 0. A hit
    ''' means the obstacle's bottom edge is at or below the shot's top, with horizontal overlap
    ''' widened by 4 pixels on each side. For example, a shot at Left 100 with Width 6 hits shapes
    ''' whose Left is 110 or less and whose right edge is 96 or more.
    ''' </summary>
    Private Sub tmrLaserFired_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrLaserFired.Tick
        If shpLaserCube.Visible = True Then shpLaserCube.Top = shpLaserCube.Top - 5
        If shpLaserCube.Top <= 0 Then
            shpLaserCube.Visible = False
            tmrLaserFired.Enabled = False
        End If
        If shpCube1.Top + shpCube1.Height >= shpLaserCube.Top And shpCube1.Left <= shpLaserCube.Left + shpLaserCube.Width + 4 And shpCube1.Left + shpCube1.Width >= shpLaserCube.Left - 4 Then 'If the laser hits another cube, those cubes are destroyed
            ' A hit cube respawns near the top with Top from 1 to 63 and Left from 1 to 454.
            shpCube1.Top = Int(Rnd() * 63) + 1
            shpCube1.Left = Int(Rnd() * 454) + 1
        End If
        If shpCube2.Top + shpCube2.Height >= shpLaserCube.Top And shpCube2.Left <= shpLaserCube.Left + shpLaserCube.Width + 4 And shpCube2.Left + shpCube2.Width >= shpLaserCube.Left - 4 Then
            shpCube2.Top = Int(Rnd() * 63) + 1
            shpCube2.Left = Int(Rnd() * 454) + 1
        End If
        If shpCube3.Top + shpCube3.Height >= shpLaserCube.Top And shpCube3.Left <= shpLaserCube.Left + shpLaserCube.Width + 4 And shpCube3.Left + shpCube3.Width >= shpLaserCube.Left - 4 Then
            shpCube3.Top = Int(Rnd() * 63) + 1
            shpCube3.Left = Int(Rnd() * 454) + 1
        End If
        If shpCube4.Top + shpCube4.Height >= shpLaserCube.Top And shpCube4.Left <= shpLaserCube.Left + shpLaserCube.Width + 4 And shpCube4.Left + shpCube4.Width >= shpLaserCube.Left - 4 Then
            shpCube4.Top = Int(Rnd() * 63) + 1
            shpCube4.Left = Int(Rnd() * 454) + 1
        End If
        If shpCube8.Top + shpCube8.Height >= shpLaserCube.Top And shpCube8.Left <= shpLaserCube.Left + shpLaserCube.Width + 4 And shpCube8.Left + shpCube8.Width >= shpLaserCube.Left - 4 Then
            shpCube8.Top = Int(Rnd() * 63) + 1
            shpCube8.Left = Int(Rnd() * 454) + 1
        End If
        If shpCube9.Top + shpCube9.Height >= shpLaserCube.Top And shpCube9.Left <= shpLaserCube.Left + shpLaserCube.Width + 4 And shpCube9.Left + shpCube9.Width >= shpLaserCube.Left - 4 Then
            shpCube9.Top = Int(Rnd() * 63) + 1
            shpCube9.Left = Int(Rnd() * 454) + 1
        End If
        If shpCube5.Top + shpCube5.Height >= shpLaserCube.Top And shpCube5.Left <= shpLaserCube.Left + shpLaserCube.Width + 4 And shpCube5.Left + shpCube5.Width >= shpLaserCube.Left - 4 Then
            shpCube5.Top = Int(Rnd() * 63) + 1
            shpCube5.Left = Int(Rnd() * 454) + 1
        End If
        If shpCube6.Top + shpCube6.Height >= shpLaserCube.Top And shpCube6.Left <= shpLaserCube.Left + shpLaserCube.Width + 4 And shpCube6.Left + shpCube6.Width >= shpLaserCube.Left - 4 Then
            shpCube6.Top = Int(Rnd() * 63) + 1
            shpCube6.Left = Int(Rnd() * 454) + 1
        End If
        If shpCube7.Top + shpCube7.Height >= shpLaserCube.Top And shpCube7.Left <= shpLaserCube.Left + shpLaserCube.Width + 4 And shpCube7.Left + shpCube7.Width >= shpLaserCube.Left - 4 Then
            shpCube7.Top = Int(Rnd() * 63) + 1
            shpCube7.Left = Int(Rnd() * 454) + 1
        End If
        If shpBig1.Top + shpBig1.Height >= shpLaserCube.Top And shpBig1.Left <= shpLaserCube.Left + shpLaserCube.Width + 4 And shpBig1.Left + shpBig1.Width >= shpLaserCube.Left - 4 Then
            ' The big shapes go back to fixed spots instead: shpBig1 to Left -28 and shpBig2 to
            ' Left 461.
            shpBig1.Top = 0
            shpBig1.Left = -28
        End If
        If shpBig2.Top + shpBig2.Height >= shpLaserCube.Top And shpBig2.Left <= shpLaserCube.Left + shpLaserCube.Width + 4 And shpBig2.Left + shpBig2.Width >= shpLaserCube.Left - 4 Then
            shpBig2.Top = 0
            shpBig2.Left = 461
        End If
    End Sub

    ''' <summary>
    ''' The button's caption doubles as the mute state. On unmute, the track follows the screen:
    ''' menu music while the title shows, or main or hard music by Challenge during play. Nothing
    ''' restarts while btnResume is visible, which is the paused state.
    ''' </summary>
    Private Sub btnMute_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMute.Click
        If btnMute.Text = "Unmute" Then
            If btnResume.Visible = False And lblTitle.Visible = True Then My.Computer.Audio.Play(My.Resources.MenuMusic_32_S, AudioPlayMode.BackgroundLoop)
            If btnResume.Visible = False And lblTitle.Visible = False And Challenge = False Then My.Computer.Audio.Play(My.Resources.MainMusic_32_S, AudioPlayMode.BackgroundLoop)
            If btnResume.Visible = False And lblTitle.Visible = False And Challenge = True Then My.Computer.Audio.Play(My.Resources.HardMusic_32_S, AudioPlayMode.BackgroundLoop)
            MuteValue = False
            btnMute.Text = "Mute"
        Else
            ' Stopping all audio and setting MuteValue lets other code know not to start music.
            My.Computer.Audio.Stop()
            MuteValue = True
            btnMute.Text = "Unmute"
        End If
        btnFocus.Focus() 'Because pressing spacebar toggles mute, select button that doesn't do anything for the form to listen to spacebar 
    End Sub

    Private Sub btnScores_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnScores.Click
        ' This pauses the game first so it does not keep running while the form is hidden.
        If btnPause.Visible = True Then btnPause_Click()  'This pauses the game if the user presses Scores when playing
        btnFocus.Focus() 'Select button that doesn't do anything for the form to listen to spacebar
        ' A visible Pause or Resume button means a game is in progress, so the scores screen shows
        ' the "press Enter" prompt instead of the new-game label.
        If btnPause.Visible = True Or btnResume.Visible = True Then   'If the user pauses the game and views the scores, this changes the effect of the enter key
            frmScores.lblNewGame.Visible = False
            frmScores.lblPressEnter.Visible = True
        End If
        ' Both score lists are reloaded each time before the form is shown.
        frmScores.ReadScores1()
        frmScores.ReadScores2()
        frmScores.Visible = True
        Me.Visible = False
        ' DoEvents lets the visibility changes take effect before the scores window is restored
        ' from minimized and given focus.
        Application.DoEvents()
        If frmScores.WindowState = FormWindowState.Minimized Then frmScores.WindowState = FormWindowState.Normal
        frmScores.Focus()
    End Sub
End Class
