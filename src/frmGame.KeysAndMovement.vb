Imports Microsoft.VisualBasic.PowerPacks

Partial Public Class frmGame
    Inherits Form

    'KEY PRESS---------------------------------------------------------------------------
    'This is a workaround for the buttons focus keyboard and effect for the speed stages
    Protected Overrides Function ProcessDialogKey(ByVal keyData As Keys) As Boolean
        ' keyData carries modifier flags, so these equality tests only match an unmodified
        ' key; Shift+Return or Ctrl+Left fall through to the base handler.
        If keyData = Keys.Return And Not btnPause.Visible And Not btnResume.Visible Then
            ' Neither Pause nor Resume visible means no game is running, so Return restarts in
            ' the current mode. Returning True keeps Return from also clicking the focused
            ' button.
            If Challenge Then
                btnHard_Click()
            Else
                btnNormal_Click()
            End If
            Return True
        End If

        ' These checks come after the restart check, so Return only pauses or resumes while a
        ' game is running.
        If keyData = Keys.Return And btnPause.Visible Then
            btnPause_Click()
            Return True
        End If

        If keyData = Keys.Return And btnResume.Visible Then
            btnResume_Click()
            Return True
        End If
        'Move the ship Left and Right With the arrows keys
        If keyData = Keys.Left Or keyData = Keys.Right Then
            ' Setting one direction clears the other so both flags are never set together.
            ' KeyUp clears only the released key's flag.
            If keyData = Keys.Left Then
                MoveLeft = True
                MoveRight = False
            End If
            If keyData = Keys.Right Then
                MoveRight = True
                MoveLeft = False
            End If
            btnFocus.Focus() 'Just to prevent the button focus appears if a player use the arrow keys for switching to other buttons
            ' Returning True keeps the form from moving focus between buttons with the arrow
            ' keys.
            Return True
        End If
        'Fire the laser With the up arrrow
        If keyData = Keys.Up Then
            ' A visible Resume button means the game is paused, so the laser cannot fire then.
            If LaserValue And Not btnResume.Visible Then
                ' The laser cube starts 35 px above the ship, lined up with its left edge.
                shpLaserCube.Top = picShip.Top - 35
                shpLaserCube.Left = picShip.Left
                shpLaserCube.Visible = True
                tmrLaserFired.Enabled = True
                ' The shield image wins over the time-based image. The time tiers pick exactly
                ' one image only while START_OVERTIME < START_HYPER_OVERTIME < START_RAINBOW.
                If ShieldValue Then
                    picShip.Image = My.Resources.Ship_Blue
                Else
                    If Time < START_OVERTIME Then
                        'Green Effect
                        picShip.Image = My.Resources.Ship_Green
                    End If
                    If Time >= START_OVERTIME And Time < START_HYPER_OVERTIME Then
                        'Overtime Effect
                        picShip.Image = My.Resources.Ship_Red
                    End If
                    If Time >= START_HYPER_OVERTIME And Time < START_RAINBOW Then
                        'Hyperdrive Effect
                        picShip.Image = My.Resources.Ship_Purple
                    End If
                    If Time >= START_RAINBOW Then
                        'Rainbow Effect
                        picShip.Image = My.Resources.Ship_Rainbow
                    End If
                End If
                ' NextTimeLaser is counted from the firing time, e.g. fired at Time 100 with
                ' an INTERVAL_LASER of 20 gives 120.
                NextTimeLaser = Time + INTERVAL_LASER
                LaserValue = False
                shpLaserIcon.Visible = False
                lblItemLaser.Visible = False
                shpShieldIcon.BorderWidth = 3
                shpShieldIcon.BorderColor = Color.DarkCyan
                ' The match is on exact text, so any change to the hint's wording must be made
                ' here too.
                If lblMessage.Text = "Press UP or SPACE to fire the laser!" Then
                    lblMessage.Visible = False
                End If
            End If
            btnFocus.Focus() 'Just to prevent the button focus appears if a player use the arrow keys for switching to other buttons
            Return True
        End If
        If keyData = Keys.Down Then
            btnFocus.Focus() 'Just to prevent the button focus appears if a player use the arrow keys for switching to other buttons
            Return True
        End If
        Return MyBase.ProcessDialogKey(keyData)
    End Function

    'KEY RELEASE-------------------------------------------------------------------------
    Private Sub frmGame_KeyUp(sender As Object, e As KeyEventArgs) Handles Me.KeyUp
        If e.KeyCode = Keys.Left Then
            MoveLeft = False
        End If
        If e.KeyCode = Keys.Right Then
            MoveRight = False
        End If
    End Sub

    'OTHER KEY PRESS---------------------------------------------------------------------
    'Other key press: Sub to manage other keys press
    Private Sub frmGame_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        'Restart game (Challenge and Normal) (Ctrl + n)
        If e.Control And e.KeyCode = Keys.N Then
            If Challenge Then
                btnHard_Click()
            Else
                btnNormal_Click()
            End If
        End If
        'Pause or resume game (Ctrl + p)
        If e.Control And e.KeyCode = Keys.P Then
            If btnPause.Visible Then
                ' ElseIf makes sure one press never pauses and resumes at once. With neither
                ' button visible the key does nothing.
                btnPause_Click()
            ElseIf btnResume.Visible Then
                btnResume_Click()
            End If
        End If
        'Pause or resume game (Esc)
        If e.KeyCode = Keys.Escape Then
            If btnPause.Visible Then
                btnPause_Click()
            ElseIf btnResume.Visible Then
                btnResume_Click()
            End If
        End If
        'Mute (Ctrl + m)
        If e.Control And e.KeyCode = Keys.M Then
            btnMute_Click(sender, e)
        End If
        'Exit the game (Ctrl + x)
        If e.Control And e.KeyCode = Keys.X Then
            btnExit_Click(sender, e)
        End If
        'About (Ctrl + A)
        If e.Control And e.KeyCode = Keys.A Then
            btnAbout_Click(sender, e)
        End If
        'Instructions (Ctrl + I)
        If e.Control And e.KeyCode = Keys.I Then
            btnInstructions_Click(sender, e)
        End If
        'Highscores (Ctrl + H)
        If e.Control And e.KeyCode = Keys.H Then
            btnScores_Click(sender, e)
        End If
        'Fire the laser With Space
        If e.KeyCode = Keys.Space Then
            ' Space fires here while Up fires in ProcessDialogKey, so the two firing blocks
            ' must be kept in step. Only KeyCode is checked, so Space with Ctrl or Shift fires
            ' too.
            If LaserValue And Not btnResume.Visible Then
                shpLaserCube.Top = picShip.Top - 35
                shpLaserCube.Left = picShip.Left
                shpLaserCube.Visible = True
                tmrLaserFired.Enabled = True
                If ShieldValue Then
                    picShip.Image = My.Resources.Ship_Blue
                Else
                    If Time < START_OVERTIME Then
                        'Green Effect
                        picShip.Image = My.Resources.Ship_Green
                    End If
                    If Time >= START_OVERTIME And Time < START_HYPER_OVERTIME Then
                        'Overtime Effect
                        picShip.Image = My.Resources.Ship_Red
                    End If
                    If Time >= START_HYPER_OVERTIME And Time < START_RAINBOW Then
                        'Hyperdrive Effect
                        picShip.Image = My.Resources.Ship_Purple
                    End If
                    If Time >= START_RAINBOW Then
                        'Rainbow Effect
                        picShip.Image = My.Resources.Ship_Rainbow
                    End If
                End If
                NextTimeLaser = Time + INTERVAL_LASER
                LaserValue = False
                shpLaserIcon.Visible = False
                lblItemLaser.Visible = False
                shpShieldIcon.BorderWidth = 3
                shpShieldIcon.BorderColor = Color.DarkCyan
                If lblMessage.Text = "Press UP or SPACE to fire the laser!" Then
                    lblMessage.Visible = False
                End If
            End If
        End If
    End Sub

    'GAME--------------------------------------------------------------------------------
    'this sub manages the entire game (when the game is in progress)
    Private Sub tmrMove_Tick(sender As Object, e As EventArgs) Handles tmrMove.Tick
        ' StartValue True runs the idle animation and False runs play. Nothing here changes
        ' StartValue, so only one of the two blocks runs per tick.
        If StartValue = False Then 'means that the game is started
            'Move the ship left and right (arrows keys) with the corresponding speed of each timeframe
            If MoveLeft = True Then
                ' The ship moves ShipSpeed px per tick in the held direction.
                picShip.Left -= ShipSpeed
            End If
            If MoveRight = True Then
                picShip.Left += ShipSpeed
            End If
            'Move blocks down with the corresponding speed of each timeframe
            shpCube1.Top += BlockSpeed
            shpCube2.Top += BlockSpeed
            shpCube3.Top += BlockSpeed
            shpCube4.Top += BlockSpeed
            shpCube8.Top += BlockSpeed
            shpCube9.Top += BlockSpeed
            shpCube5.Top += BlockSpeed
            shpCube6.Top += BlockSpeed
            shpCube7.Top += BlockSpeed
            'Protection (Speed 4)
            'Left protection
            If picShip.Left < 1 Then
                ' shpBig1 shows only while the ship is at the left edge and falls BlockSpeed -
                ' 2 px per tick. Leaving the edge hides it and resets Top to 0, so it starts
                ' from the top again next time.
                If shpBig1.Visible = False Then
                    shpBig1.Visible = True
                End If
                shpBig1.Top = shpBig1.Top + BlockSpeed - 2
            End If
            If picShip.Left >= 1 Then
                shpBig1.Visible = False
                shpBig1.Top = 0
            End If
            'Right protection
            If picShip.Left + picShip.Width > Me.Width - 6 Then
                ' The 6 px margin is the same one the wrap below uses. For example, with Width
                ' 500 and a ship 40 wide, shpBig2 shows once Left passes 454.
                If shpBig2.Visible = False Then
                    shpBig2.Visible = True
                End If
                shpBig2.Top = shpBig2.Top + BlockSpeed - 2
            End If
            If picShip.Left + picShip.Width <= Me.Width - 6 Then
                shpBig2.Visible = False
                shpBig2.Top = 0
            End If
            'Move Items and Power with the corresponding speed of each timeframe
            If Challenge = False Then
                If shpShield.Visible Then
                    shpShield.Top += (BlockSpeed + 1)
                End If
                If shpLaser.Visible Then
                    shpLaser.Top += (BlockSpeed + 1)
                End If
                If shpSlow.Visible Then
                    shpSlow.Top += (BlockSpeed - 1)
                End If
            End If
            If Challenge = True Then
                If shpShield.Visible Then
                    ' Top is an integer, so the half pixel is rounded on assignment (to even
                    ' at .5). If BlockSpeed is whole, the real step is BlockSpeed or
                    ' BlockSpeed + 1 depending on parity, not a steady BlockSpeed + 0.5.
                    shpShield.Top += (BlockSpeed + 0.5)
                End If
                If shpLaser.Visible Then
                    shpLaser.Top += (BlockSpeed + 0.5)
                End If
                If shpSlow.Visible Then
                    shpSlow.Top += (BlockSpeed - 1)
                End If
            End If
            'If the block is out of picturebox the block disappers and it reappers up to the small block game effect
            If shpCube1.Top > Me.Height Then
                ' The new Top is 1..63 and the new Left is 1..454, because Int(Rnd() * 63)
                ' gives 0..62 before the + 1.
                shpCube1.Top = (Int(Rnd() * 63) + 1)
                shpCube1.Left = (Int(Rnd() * 454) + 1)
            End If
            If shpCube2.Top > Me.Height Then
                shpCube2.Top = (Int(Rnd() * 63) + 1)
                shpCube2.Left = (Int(Rnd() * 454) + 1)
            End If
            If shpCube3.Top > Me.Height Then
                shpCube3.Top = (Int(Rnd() * 63) + 1)
                shpCube3.Left = (Int(Rnd() * 454) + 1)
            End If
            If shpCube4.Top > Me.Height Then
                shpCube4.Top = (Int(Rnd() * 63) + 1)
                shpCube4.Left = (Int(Rnd() * 454) + 1)
            End If
            If shpCube8.Top > Me.Height Then
                shpCube8.Top = (Int(Rnd() * 63) + 1)
                shpCube8.Left = (Int(Rnd() * 454) + 1)
            End If
            If shpCube9.Top > Me.Height Then
                shpCube9.Top = (Int(Rnd() * 63) + 1)
                shpCube9.Left = (Int(Rnd() * 454) + 1)
            End If
            'If the block is out of picturebox the block disappers and it reappers up to the normal block game effect
            If shpCube5.Visible = True Then
                ' Cubes 5 to 7 keep moving down while hidden, but are sent back up only while
                ' visible.
                If shpCube5.Top > Me.Height Then
                    shpCube5.Top = (Int(Rnd() * 63) + 1)
                    shpCube5.Left = (Int(Rnd() * 454) + 1)
                End If
            End If
            If shpCube6.Visible = True Then
                If shpCube6.Top > Me.Height Then
                    shpCube6.Top = (Int(Rnd() * 63) + 1)
                    shpCube6.Left = (Int(Rnd() * 454) + 1)
                End If
            End If
            If shpCube7.Visible = True Then
                If shpCube7.Top > Me.Height Then
                    shpCube7.Top = (Int(Rnd() * 63) + 1)
                    shpCube7.Left = (Int(Rnd() * 454) + 1)
                End If
            End If
            'If the shield is out of picturebox the item disapper
            If shpShield.Top > Me.Height Then
                ' Items that pass the bottom are hidden but not moved back up.
                shpShield.Visible = False
            End If
            'If the laser is out of picturebox the item disapper
            If shpLaser.Top > Me.Height Then
                shpLaser.Visible = False
            End If
            'If the slow is out of picturebox the item disapper
            If shpSlow.Top > Me.Height Then
                shpSlow.Visible = False
            End If
            'MOVE AND WRAP THE SHIP
            'If the ship is out of picturebox wrap the ship (left-to-right)
            If (picShip.Left + picShip.Width) < 1 Then
                ' The ship wraps only once it is fully past the left edge. It lands with Left
                ' + Width = Width - 6, which does not trigger shpBig2.
                picShip.Left = (Me.Width - picShip.Width - 6)
            End If
            'If the ship is out of picturebox wrap the ship (right-to-left)
            If picShip.Left > (Me.Width - 10) Then
                ' Wrapping to Left 1 does not trigger shpBig1, which needs Left < 1.
                picShip.Left = 1
            End If
        End If
        'Starting a new game - Zero Point Previous Animation
        If StartValue Then
            ' Idle animation: each cube bounces inside Left 2..453 and Top 64..687. The
            ' constant added to each step differs per cube, so the paths drift apart.
            If shpCube1.Left > 453 Then
                ' The speed only changes by 3 per tick while the cube is past the edge, so
                ' turning round can take several ticks. With DistanceH2 = 0 the step is +3;
                ' past 453 it drops to -3, giving step 0, then -6, giving step -3.
                DistanceH2 -= 3
            End If
            If shpCube1.Left < 2 Then
                DistanceH2 += 3
            End If
            shpCube1.Left += DistanceH2 + 3
            'VERTICAL DISTANCE CONTROL
            If shpCube1.Top > 687 Then
                DistanceV2 -= 3
            End If
            If shpCube1.Top < 64 Then
                DistanceV2 += 3
            End If
            shpCube1.Top += DistanceV2 + 4
            'DISTANCE CUBES LEFT-TO-RIGHT AND RIGHT-TO-LEFT CONTROL
            If shpCube2.Left > 453 Then
                DistanceH3 -= 3
            End If
            If shpCube2.Left < 2 Then
                DistanceH3 += 3
            End If
            shpCube2.Left += DistanceH3 + 4
            'VERTICAL DISTANCE CONTROL
            If shpCube2.Top > 687 Then
                DistanceV3 -= 3
            End If
            If shpCube2.Top < 64 Then
                DistanceV3 += 3
            End If
            shpCube2.Top += DistanceV3 + 3
            'DISTANCE CUBES LEFT-TO-RIGHT AND RIGHT-TO-LEFT CONTROL
            If shpCube3.Left > 453 Then
                DistanceH4 -= 3
            End If
            If shpCube3.Left < 2 Then
                DistanceH4 += 3
            End If
            shpCube3.Left += DistanceH4 + 2
            'VERTICAL DISTANCE CONTROL
            If shpCube3.Top > 687 Then
                DistanceV4 -= 3
            End If
            If shpCube3.Top < 64 Then
                DistanceV4 += 3
            End If
            shpCube3.Top += DistanceV4 + 3
            'DISTANCE CUBES LEFT-TO-RIGHT AND RIGHT-TO-LEFT CONTROL
            If shpCube4.Left > 453 Then
                DistanceH5 -= 3
            End If
            If shpCube4.Left < 2 Then
                DistanceH5 += 3
            End If
            shpCube4.Left += DistanceH5 + 3
            'VERTICAL DISTANCE CONTROL
            If shpCube4.Top > 687 Then
                DistanceV5 -= 3
            End If
            If shpCube4.Top < 64 Then
                DistanceV5 += 3
            End If
            shpCube4.Top += DistanceV5 + 2
            'DISTANCE CUBES LEFT-TO-RIGHT AND RIGHT-TO-LEFT CONTROL
            If shpCube5.Left > 453 Then
                DistanceH6 -= 3
            End If
            If shpCube5.Left < 2 Then
                DistanceH6 += 3
            End If
            shpCube5.Left += DistanceH6 + 1
            'VERTICAL DISTANCE CONTROL
            If shpCube5.Top > 687 Then
                DistanceV6 -= 3
            End If
            If shpCube5.Top < 64 Then
                DistanceV6 += 3
            End If
            shpCube5.Top += DistanceV6 + 3
            'DISTANCE CUBES LEFT-TO-RIGHT AND RIGHT-TO-LEFT CONTROL
            If shpCube6.Left > 453 Then
                DistanceH7 -= 3
            End If
            If shpCube6.Left < 2 Then
                DistanceH7 += 3
            End If
            shpCube6.Left += DistanceH7 + 3
            'VERTICAL DISTANCE CONTROL
            If shpCube6.Top > 687 Then
                DistanceV7 -= 3
            End If
            If shpCube6.Top < 64 Then
                DistanceV7 += 3
            End If
            shpCube6.Top += DistanceV7 + 1
            'DISTANCE CUBES LEFT-TO-RIGHT AND RIGHT-TO-LEFT CONTROL
            If shpCube7.Left > 453 Then
                DistanceH8 -= 3
            End If
            If shpCube7.Left < 2 Then
                DistanceH8 += 3
            End If
            shpCube7.Left += DistanceH8 + 2
            'VERTICAL DISTANCE CONTROL
            If shpCube7.Top > 687 Then
                DistanceV8 -= 3
            End If
            If shpCube7.Top < 64 Then
                DistanceV8 += 3
            End If
            shpCube7.Top += DistanceV8 + 4
            'DISTANCE CUBES LEFT-TO-RIGHT AND RIGHT-TO-LEFT CONTROL
            If shpCube8.Left > 453 Then
                DistanceH9 -= 3
            End If
            If shpCube8.Left < 2 Then
                DistanceH9 += 3
            End If
            shpCube8.Left += DistanceH9 + 4
            'VERTICAL DISTANCE CONTROL
            If shpCube8.Top > 687 Then
                DistanceV9 -= 3
            End If
            If shpCube8.Top < 64 Then
                DistanceV9 += 3
            End If
            shpCube8.Top += DistanceV9 + 2
            'DISTANCE CUBES LEFT-TO-RIGHT AND RIGHT-TO-LEFT CONTROL
            If shpCube9.Left > 453 Then
                DistanceH10 -= 3
            End If
            If shpCube9.Left < 2 Then
                DistanceH10 += 3
            End If
            shpCube9.Left += DistanceH10 + 1
            'VERTICAL DISTANCE CONTROL
            If shpCube9.Top > 687 Then
                DistanceV10 -= 3
            End If
            If shpCube9.Top < 64 Then
                DistanceV10 += 3
            End If
            shpCube9.Top += DistanceV10 + 4
        End If
    End Sub
End Class
