' Runs the per-tick hazard and power-up checks for the game form, and the buttons that start mode
' selection, pause, resume and exit. tmrInsane_Tick uses ShipAndBlockCollision for the small
' blocks and inline rectangle tests for the big blocks and power-ups. The shared flags
' ShieldValue, LaserValue, Challenge and MuteValue decide each outcome. btnPause_Click and
' btnResume_Click form a pair: pause records each shape's visibility in the VisibleBlocks,
' VisibleBigBlocks and VisiblePowerups arrays and in VisibleLaserCube before hiding everything,
' and resume reads those records back. btnNew_Click calls btnPause_Click directly when a game is
' on screen.
Partial Public Class frmGame
    Inherits System.Windows.Forms.Form

#Region "Timed Events"

    ''' <summary>
    ''' Hazards are checked in a fixed order and the first hit ends the tick through Exit Sub. On a
    ''' hit tick, the power-up pickups and the Time-based checks at the bottom do not run.
    ''' </summary>
    Private Sub tmrInsane_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrInsane.Tick
        'Determines if the block collides with the ship.
        If ShipAndBlockCollision(shpCube1.Top, shpCube1.Left) = True Then
            ' With no shield the hit ends the game. With a shield the block is moved away so the
            ' same overlap is not counted again on the next tick.
            If ShieldValue = False Then
                Gameover()
                Exit Sub
            ElseIf ShieldValue = True Then
                ShieldHit()
                ' Rnd returns values in [0, 1), so Int(Rnd() * 63) + 1 gives a Top from 1 to 63,
                ' and the Left line below gives 1 to 454.
                shpCube1.Top = Int(Rnd() * 63) + 1
                shpCube1.Left = Int(Rnd() * 454) + 1
                Exit Sub
            End If
        End If

        If ShipAndBlockCollision(shpCube2.Top, shpCube2.Left) = True Then
            If ShieldValue = False Then
                Gameover()
                Exit Sub
            ElseIf ShieldValue = True Then
                ShieldHit()
                shpCube2.Top = Int(Rnd() * 63) + 1
                shpCube2.Left = Int(Rnd() * 454) + 1
                Exit Sub
            End If
        End If

        If ShipAndBlockCollision(shpCube3.Top, shpCube3.Left) = True Then
            If ShieldValue = False Then
                Gameover()
                Exit Sub
            ElseIf ShieldValue = True Then
                ShieldHit()
                shpCube3.Top = Int(Rnd() * 63) + 1
                shpCube3.Left = Int(Rnd() * 454) + 1
                Exit Sub
            End If
        End If

        If ShipAndBlockCollision(shpCube4.Top, shpCube4.Left) = True Then
            If ShieldValue = False Then
                Gameover()
                Exit Sub
            ElseIf ShieldValue = True Then
                ShieldHit()
                shpCube4.Top = Int(Rnd() * 63) + 1
                shpCube4.Left = Int(Rnd() * 454) + 1
                Exit Sub
            End If
        End If

        If ShipAndBlockCollision(shpCube8.Top, shpCube8.Left) = True Then
            If ShieldValue = False Then
                Gameover()
                Exit Sub
            ElseIf ShieldValue = True Then
                ShieldHit()
                shpCube8.Top = Int(Rnd() * 63) + 1
                shpCube8.Left = Int(Rnd() * 454) + 1
                Exit Sub
            End If
        End If

        If ShipAndBlockCollision(shpCube9.Top, shpCube9.Left) = True Then
            If ShieldValue = False Then
                Gameover()
                Exit Sub
            ElseIf ShieldValue = True Then
                ShieldHit()
                shpCube9.Top = Int(Rnd() * 63) + 1
                shpCube9.Left = Int(Rnd() * 454) + 1
                Exit Sub
            End If
        End If

        ' Cubes 5 to 7 are tested only while visible, because their hidden positions could still
        ' overlap the ship. Cubes 1 to 4, 8 and 9 are tested whatever their visibility.
        If shpCube5.Visible = True Then
            If ShipAndBlockCollision(shpCube5.Top, shpCube5.Left) = True Then
                If ShieldValue = False Then
                    Gameover()
                    Exit Sub
                ElseIf ShieldValue = True Then
                    ShieldHit()
                    shpCube5.Top = Int(Rnd() * 63) + 1
                    shpCube5.Left = Int(Rnd() * 454) + 1
                    Exit Sub
                End If
            End If
        End If

        If shpCube6.Visible = True Then
            If ShipAndBlockCollision(shpCube6.Top, shpCube6.Left) = True Then
                If ShieldValue = False Then
                    Gameover()
                    Exit Sub
                ElseIf ShieldValue = True Then
                    ShieldHit()
                    shpCube6.Top = Int(Rnd() * 63) + 1
                    shpCube6.Left = Int(Rnd() * 454) + 1
                    Exit Sub
                End If
            End If
        End If

        If shpCube7.Visible = True Then
            If ShipAndBlockCollision(shpCube7.Top, shpCube7.Left) = True Then
                If ShieldValue = False Then
                    Gameover()
                    Exit Sub
                ElseIf ShieldValue = True Then
                    ShieldHit()
                    shpCube7.Top = Int(Rnd() * 63) + 1
                    shpCube7.Left = Int(Rnd() * 454) + 1
                    Exit Sub
                End If
            End If
        End If

        ' The big blocks use a plain bounding-box overlap with strict comparisons, so shapes that
        ' only touch edges do not collide. After a shielded hit only Top is reset to 0; Left is
        ' kept.
        If shpBig1.Top + shpBig1.Height > picShip.Top And shpBig1.Left < picShip.Left + picShip.Width And shpBig1.Left + shpBig1.Width > picShip.Left And shpBig1.Top < picShip.Top + picShip.Height Then
            If ShieldValue = False Then
                Gameover()
                Exit Sub
            ElseIf ShieldValue = True Then
                ShieldHit()
                shpBig1.Top = 0
                Exit Sub
            End If
        End If

        If shpBig2.Top + shpBig2.Height > picShip.Top And shpBig2.Left < picShip.Left + picShip.Width And shpBig2.Left + shpBig2.Width > picShip.Left And shpBig2.Top < picShip.Top + picShip.Height Then
            If ShieldValue = False Then
                Gameover()
                Exit Sub
            ElseIf ShieldValue = True Then
                ShieldHit()
                shpBig2.Top = 0
                Exit Sub
            End If
        End If

        'Determines if the shield icon collides with the ship; the shield icon becomes invisible and the shield icon appears on the GUI screen.
        'The image of the ship changes depending on whether or not the ship has the laser power and/or shield power.
        If shpShield.Top + shpShield.Height >= picShip.Top And shpShield.Left < picShip.Left + picShip.Width And shpShield.Left + shpShield.Width > picShip.Left And shpShield.Top <= picShip.Top + picShip.Height And shpShield.Visible = True Then
            ' Hiding the icon and moving it to Top = -40 stops the overlap test from matching
            ' again, since that test also requires Visible.
            shpShield.Visible = False
            shpShield.Top = -40
            ShieldValue = True
            lblItemShield.Visible = True
            ' PowerupOffTime marks the Time value at which the bottom of this handler hides
            ' lblMessage, here two units after pickup.
            If ShieldMessage = True Then
                lblMessage.ForeColor = Color.Cyan
                lblMessage.Text = "You can take a hit with the shield!"
                lblMessage.Visible = True
                PowerupOffTime = Time + 2
            End If

            ' The ship image and icon depend on which powers are held. Shield alone gives the blue
            ' ship with a thin cyan border. Shield plus laser gives the combo ship with a thick
            ' yellow border and hides the separate laser icon.
            If LaserValue = False Then
                picShip.Image = My.Resources.Ship_Blue
                shpShieldIcon.BorderColor = Color.DarkCyan
                shpShieldIcon.BorderWidth = 3
                shpShieldIcon.Visible = True
            End If

            If LaserValue = True Then
                picShip.Image = My.Resources.Ship_Combo
                shpLaserIcon.Visible = False
                shpShieldIcon.BorderColor = Color.Yellow
                shpShieldIcon.BorderWidth = 10
                shpShieldIcon.Visible = True
            End If
        End If

        'Determines if the laser icon collides with the ship; the laser icon becomes invisible and the laser icon appears on the GUI screen.
        'The image of the ship changes depending on whether or not the ship has the laser power and/or shield power.
        If shpLaser.Top + shpLaser.Height >= picShip.Top And shpLaser.Left < picShip.Left + picShip.Width And shpLaser.Left + shpLaser.Width > picShip.Left And shpLaser.Top <= picShip.Top + picShip.Height And shpLaser.Visible = True Then
            shpLaser.Visible = False
            shpLaser.Top = -40
            LaserValue = True
            lblItemLaser.Visible = True
            If LaserMessage = True Then
                lblMessage.ForeColor = Color.Yellow
                lblMessage.Text = "Press UP or SPACE to fire the laser!"
                lblMessage.Visible = True
                PowerupOffTime = Time + 2
            End If

            ' The laser pickup mirrors the shield pickup above, so both pickup orders end in the
            ' same combo state.
            If ShieldValue = False Then
                picShip.Image = My.Resources.Ship_Yellow
                shpLaserIcon.Visible = True
            End If

            If ShieldValue = True Then
                picShip.Image = My.Resources.Ship_Combo
                shpShieldIcon.BorderColor = Color.Yellow
                shpShieldIcon.BorderWidth = 10
                shpShieldIcon.Visible = True
            End If
        End If

        'Determines if the slow icon collides with the ship; the slow icon becomes invisible and the block speed is temporarily slowed down.
        If shpSlow.Top + shpSlow.Height >= picShip.Top And shpSlow.Left < picShip.Left + picShip.Width And shpSlow.Left + shpSlow.Width > picShip.Left And shpSlow.Top <= picShip.Top + picShip.Height And shpSlow.Visible = True Then
            shpSlow.Visible = False
            shpSlow.Top = -40
            ' NextTimeSlow records when the slowdown period ends, INTERVAL_SLOW after the pickup.
            NextTimeSlow = Time + INTERVAL_SLOW

            If SlowMessage = True Then
                lblMessage.ForeColor = Color.Red
                lblMessage.Text = "The block speed has been reduced!"
                lblMessage.Visible = True
                PowerupOffTime = Time + 3
            End If

            ' BlockSpeed is saved before it is reduced so that it can be restored later. Normal
            ' mode subtracts 3 and Challenge mode subtracts 6; for example, a BlockSpeed of 10
            ' becomes 7 or 4.
            SpeedBeforeSlowdown = BlockSpeed
            If Challenge = False Then
                BlockSpeed = BlockSpeed - 3
            End If

            If Challenge = True Then
                BlockSpeed = BlockSpeed - 6
            End If
        End If

        'Turns off the power up notification on the interface.
        If Time = PowerupOffTime Then
            lblMessage.Visible = False
        End If

        'Turns off certain GUI elements when the game begins.
        If Time = 3 Then
            lblWraparound.Visible = False
            lblPower.Visible = False
            shpShield2.Visible = False
            shpLaser2.Visible = False
            shpSlow2.Visible = False
        End If
    End Sub

#End Region

    ''' <summary>
    ''' The function has no As clause, so it returns a boxed Boolean that callers compare with True.
    ''' The ship is treated as a box plus a triangular top: the farther the block sits to one side
    ''' of the column at ShipLeft + 26, the lower its bottom edge must reach.
    ''' </summary>
    Function ShipAndBlockCollision(ByVal BlockTop As Integer, ByVal BlockLeft As Integer)
        'Obtains the co-ordinates for the ship and the block.
        Dim ShipTop As Integer = picShip.Top
        Dim ShipLeft As Integer = picShip.Left
        ' These offsets give the ship box as 31 high and 51 wide, and the block box as 38 high and
        ' 39 wide.
        Dim ShipBottom As Integer = ShipTop + 31
        Dim ShipRight As Integer = ShipLeft + 51
        Dim BlockBottom As Integer = BlockTop + 38
        Dim BlockRight As Integer = BlockLeft + 39

        'Obtains the co-ordinates for the longest vertical line in the triangular section of the ship image.
        Dim TriangleTopLeft As Integer = ShipLeft + 26
        Dim TriangleHeight As Integer = 0

        'Obtains the top co-ordinate of the triangle section of the ship
        If BlockLeft > TriangleTopLeft Then
            TriangleHeight = BlockLeft - TriangleTopLeft - 1
        End If

        ' If the block spans the column, neither branch applies and TriangleHeight stays 0. The
        ' full top edge of the ship then counts.
        If BlockRight < TriangleTopLeft Then
            TriangleHeight = TriangleTopLeft - BlockRight - 1
        End If

        'Tests to see if there is a collision between the ship and the block.
        If BlockTop <= ShipBottom And BlockRight >= ShipLeft And BlockLeft <= ShipRight And BlockBottom >= ShipTop + TriangleHeight Then
            Return True
        Else
            Return False
        End If
    End Function

#Region "User Actions"
    Public Sub btnNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNew.Click
        ' lblTime doubles as a prompt, switching between the start prompts and "Choose Mode" on
        ' each click.
        If lblTime.Text = "Click  ""New""" Or lblTime.Text = "Press ENTER" Then
            lblTime.Text = "Choose Mode"
        ElseIf lblTime.Text = "Choose Mode" Then
            lblTime.Text = "Click  ""New"""
            lblTime.Text = "Press ENTER"
        End If

        ' btnNew.Text holds the menu state. "New" opens the mode choice and "Back" closes it.
        If btnNew.Text = "New" Then
            ' A hidden lblTitle means a game is on screen, so it is paused before the mode buttons
            ' appear.
            If lblTitle.Visible = False Then
                btnPause_Click()
            End If
            btnInstructions.Visible = False
            btnNormal.Visible = True
            btnHard.Visible = True
            btnNew.Text = "Back"
            ' Focus is moved to btnFocus after each action so that the clicked button does not
            ' keep keyboard focus.
            btnFocus.Focus()
        ElseIf btnNew.Text = "Back" Then
            btnNormal.Visible = False
            btnHard.Visible = False
            btnInstructions.Visible = True
            btnNew.Text = "New"
            btnFocus.Focus()
        End If


    End Sub

    ''' <summary>
    ''' The handler has no parameters, which lets btnNew_Click call it directly as well as through
    ''' the Click event.
    ''' </summary>
    Private Sub btnPause_Click() Handles btnPause.Click
        My.Computer.Audio.Stop()

        ' A laser cube in flight has its timer stopped and its visibility recorded, so resume can
        ' continue the shot.
        If shpLaserCube.Visible = True Then
            tmrLaserFired.Enabled = False
            shpLaserCube.Visible = False
            VisibleLaserCube = True
        End If

        tmrBlockSpeed.Enabled = False
        tmrScore.Enabled = False
        tmrInsane.Enabled = False
        tmrMove.Enabled = False

        ' Visibility must be saved before the shapes are hidden below. Otherwise btnResume_Click
        ' would restore every shape as hidden.
        VisibleBlocks(1) = shpCube1.Visible
        VisibleBlocks(2) = shpCube2.Visible
        VisibleBlocks(3) = shpCube3.Visible
        VisibleBlocks(4) = shpCube4.Visible
        VisibleBlocks(5) = shpCube5.Visible
        VisibleBlocks(6) = shpCube6.Visible
        VisibleBlocks(7) = shpCube7.Visible
        VisibleBlocks(8) = shpCube8.Visible
        VisibleBlocks(9) = shpCube9.Visible

        VisibleBigBlocks(1) = shpBig1.Visible
        VisibleBigBlocks(2) = shpBig2.Visible

        VisiblePowerups(1) = shpShield.Visible
        VisiblePowerups(2) = shpLaser.Visible
        VisiblePowerups(3) = shpSlow.Visible

        shpCube1.Visible = False
        shpCube2.Visible = False
        shpCube3.Visible = False
        shpCube4.Visible = False
        shpCube5.Visible = False
        shpCube6.Visible = False
        shpCube7.Visible = False
        shpCube8.Visible = False
        shpCube9.Visible = False

        shpBig1.Visible = False
        shpBig2.Visible = False

        shpShield.Visible = False
        shpLaser.Visible = False
        shpSlow.Visible = False

        picShip.Visible = False

        btnPause.Visible = False
        btnResume.Visible = True

        lblTitle.Visible = True
        lblPaused.Visible = True

        ' shpShield2, shpLaser2 and shpSlow2 are brought in front of the other controls while the
        ' paused title is shown.
        shpShield2.BringToFront()
        shpLaser2.BringToFront()
        shpSlow2.BringToFront()

        btnFocus.Focus()
    End Sub

    Private Sub btnResume_Click() Handles btnResume.Click
        ' Tests whether or not the sound is muted before resuming the game.  If it isn't muted, the sound resumes its loop.
        If btnNew.Text = "Back" Then
            btnHard.Visible = False
            btnNormal.Visible = False
            btnNew.Text = "New"
            btnInstructions.Visible = True
        End If
        shpShield2.BringToFront()
        shpLaser2.BringToFront()
        shpSlow2.BringToFront()

        lblPaused.Visible = False
        lblTitle.Visible = False

        btnResume.Visible = False
        btnPause.Visible = True

        picShip.Visible = True

        shpCube1.Visible = VisibleBlocks(1)
        shpCube2.Visible = VisibleBlocks(2)
        shpCube3.Visible = VisibleBlocks(3)
        shpCube4.Visible = VisibleBlocks(4)
        shpCube5.Visible = VisibleBlocks(5)
        shpCube6.Visible = VisibleBlocks(6)
        shpCube7.Visible = VisibleBlocks(7)
        shpCube8.Visible = VisibleBlocks(8)
        shpCube9.Visible = VisibleBlocks(9)

        shpBig1.Visible = VisibleBigBlocks(1)
        shpBig2.Visible = VisibleBigBlocks(2)

        ' Power-ups are only switched back on here, never off. They were all hidden at pause, so
        ' the saved False values need no action.
        If VisiblePowerups(1) = True Then
            shpShield.Visible = True
        End If

        If VisiblePowerups(2) = True Then
            shpLaser.Visible = True
        End If

        If VisiblePowerups(3) = True Then
            shpSlow.Visible = True
        End If

        ' The timers restart only after every shape is visible again, so the first tick sees the
        ' restored field.
        tmrMove.Enabled = True
        tmrInsane.Enabled = True
        tmrScore.Enabled = True
        tmrBlockSpeed.Enabled = True

        If VisibleLaserCube = True Then
            shpLaserCube.Visible = True
            tmrLaserFired.Enabled = True
            VisibleLaserCube = False
        End If

        ' Music restarts only when not muted, using the track for the current mode. Both tracks
        ' loop in the background.
        If MuteValue = False Then
            If Challenge = False Then
                My.Computer.Audio.Play(My.Resources.MainMusic_32_S, AudioPlayMode.BackgroundLoop)
            End If

            If Challenge = True Then
                My.Computer.Audio.Play(My.Resources.HardMusic_32_S, AudioPlayMode.BackgroundLoop)
            End If
        End If

        btnFocus.Focus()
    End Sub

    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        My.Computer.Audio.Stop()
        'Tests to see if the game is paused.
        If btnPause.Visible = True Or btnResume.Visible = True Then
            GameTermination = True

            'Determines if the score is higher than the lowest high score.
            frmScores.Score = Time
            If Challenge = False Then
                frmScores.CalculateHighScores1()
            End If
            If Challenge = True Then
                frmScores.CalculateHighScores2()
            End If
        End If
        End
    End Sub
#End Region

End Class
