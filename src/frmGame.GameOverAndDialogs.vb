' Ends a run and provides the help dialogs and window guards for the game form. Gameover stops
' every game timer, reports the score, passes it to frmScores for the mode-specific high-score
' routines, hides the in-game shapes and labels, and then swaps the game form for the scores form.
' The handlers treat a visible btnPause as a game in play. The About, Instructions and Resize
' handlers call btnPause_Click when a game is in play, either before opening a modal box or once
' the form is minimised. MouseMove confines the pointer only in that state.
Partial Public Class frmGame
    Inherits System.Windows.Forms.Form

    Private Sub Gameover()
        If MuteValue = False Then
            My.Computer.Audio.Play(My.Resources.MenuMusic_32_S, AudioPlayMode.BackgroundLoop)
        End If
        ' The timers are stopped before the modal MsgBox below, so no movement, scoring or
        ' power-up tick runs while the box is open.
        tmrMove.Enabled = False
        tmrInsane.Enabled = False
        tmrScore.Enabled = False
        tmrBlockSpeed.Enabled = False
        tmrShield.Enabled = False
        tmrLaser.Enabled = False
        tmrLaserFired.Enabled = False
        tmrSlowdown.Enabled = False
        MsgBox("Your Score:  " & Time, , "Game Over")
        ' Score is set before either high-score routine runs. Challenge False pairs
        ' CalculateHighScores1 with ReadScores2, and True pairs CalculateHighScores2 with
        ' ReadScores1.
        frmScores.Score = Time
        If Challenge = False Then
            frmScores.CalculateHighScores1()
            frmScores.ReadScores2()
        End If
        If Challenge = True Then
            frmScores.CalculateHighScores2()
            frmScores.ReadScores1()
        End If
        shpShield.Visible = False
        shpShield2.Visible = False
        shpShieldIcon.Visible = False
        shpLaser.Visible = False
        shpLaser2.Visible = False
        shpLaserIcon.Visible = False
        shpSlow.Visible = False
        shpSlow2.Visible = False
        lblItemShield.Visible = False
        lblItemLaser.Visible = False
        lblNormal.Visible = False
        lblHard.Visible = False
        lblPower.Visible = False
        lblWraparound.Visible = False
        lblMessage.Visible = False
        btnPause.Visible = False
        btnAbout.Visible = True
        lblTime.Text = "Press ENTER"
        frmScores.Visible = True
        Me.Visible = False
        ' Pending window messages are processed here so the form swap takes effect before
        ' frmScores is restored from minimised and given focus.
        Application.DoEvents()
        If frmScores.WindowState = FormWindowState.Minimized Then
            frmScores.WindowState = FormWindowState.Normal
        End If
        frmScores.Focus()
    End Sub

    Private Sub btnAbout_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAbout.Click
        If btnPause.Visible = True Then
            btnPause_Click()
        End If
        MsgBox("Block Runner was made by Alex Carter" & vbNewLine & "and Sam Rivers in the Spring of 2012.", , "About Block Runner")
        btnFocus.Focus()
    End Sub

    Private Sub btnInstructions_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnInstructions.Click
        If btnPause.Visible = True Then
            btnPause_Click()
        End If
        MsgBox("Welcome to Block Runner.  The goal of the game is to avoid being hit by the falling blocks by using the ARROW keys to move your ship left and right.  The circles are power-ups.  The blue circle is a ""shield"" power-up that allows you to take one hit.  The yellow circle is a ""laser"" power-up.  When you have it, press the UP arrow key or the SPACE bar to fire a laser once to destroy the blocks in its way.  The red circle is a ""slowdown"" power-up.  When you get it, the falling blocks immediately slow down, and then gradually start moving faster again.  The ""wraparound"" feature is always on.  Press ESC or ENTER to pause the game.  There are two game modes:  Normal and Hard.", , "Block Runner Instructions")
        btnFocus.Focus()
    End Sub

    Private Sub frmGame_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseMove
        If btnPause.Visible = True And e.Y > 110 Then
            ' Moves the pointer to just left of the form's horizontal centre, 51 pixels below its
            ' top edge. For example, Left 100 and Width 400 give x 298.
            SetCursorPos(CInt(Me.Left + Me.Width / 2 - 2), Me.Top + 51)
        End If
    End Sub

    Private Sub frmGame_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Resize
        If Me.WindowState = FormWindowState.Minimized And btnPause.Visible = True Then
            btnPause_Click()
        End If
    End Sub
End Class
