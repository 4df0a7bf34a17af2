' Prepares the game form on load: it shows a loading label (plus a countdown when AtRedwood
' holds), plays each music resource in turn, seeds the random generator, sets game flags, gets the
' user name, places the blocks and reveals the menu and cubes. Closing the window runs the Exit
' button's click handler, so both exit paths share one routine.
Imports System
Partial Public Class frmGame
    Inherits System.Windows.Forms.Form

#Region "Form"

    ''' <summary>
    ''' The FormClosingEventArgs is passed on as plain EventArgs, so btnExit_Click gets the same
    ''' call whether the user clicks Exit or closes the window.
    ''' </summary>
    Private Sub frmGame_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        btnExit_Click(sender, e)
    End Sub

    Private Sub frmGame_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        '----------------------------------------------------------------------
        '------------------------------ Global Config -------------------------
        '----------------------------------------------------------------------

        AtRedwood = UCase(Environ$("USERDOMAIN")) = "CAMPUSNET" And UCase(Environ$("HOMEDRIVE")) = "H:" And (Microsoft.VisualBasic.Left(UCase(Environ$("COMPUTERNAME")), 10) = "LAB-RM279-" Or Microsoft.VisualBasic.Left(UCase(Environ$("COMPUTERNAME")), 10) = "LAB-RM277-")
        ' AtRedwood is true only when the domain, home drive and a 10-character computer-name
        ' prefix all match; otherwise only the loading label is shown, moved to Top 280.
        If AtRedwood = True Then
            lblLoading.Visible = True
            lblCountdown.Visible = True
        Else
            lblLoading.Top = 280
            lblLoading.Visible = True
        End If

        ' Showing the form before Load returns, and calling DoEvents after each step, lets the
        ' labels repaint while each music resource is played and stopped; only the menu music is
        ' left looping.
        Me.Show()
        Application.DoEvents()
        My.Computer.Audio.Play(My.Resources.MainMusic_32_S, AudioPlayMode.BackgroundLoop)
        My.Computer.Audio.Stop()
        lblCountdown.Text = "2"
        Application.DoEvents()
        My.Computer.Audio.Play(My.Resources.HardMusic_32_S, AudioPlayMode.BackgroundLoop)
        My.Computer.Audio.Stop()
        lblCountdown.Text = "1"
        Application.DoEvents()
        My.Computer.Audio.Play(My.Resources.MenuMusic_32_S, AudioPlayMode.BackgroundLoop)
        lblCountdown.Visible = False
        lblLoading.Visible = False
        Application.DoEvents()
        '------------------------------ form some global varible
        Randomize()
        StartValue = True
        MuteValue = False
        DistanceV2 = DistanceV3 = DistanceV4 = DistanceV5 = DistanceV6 = DistanceV7 = DistanceV8 = DistanceV9 = DistanceV10 = 0
        DistanceH2 = DistanceH3 = DistanceH4 = DistanceH5 = DistanceH6 = DistanceH7 = DistanceH8 = DistanceH9 = DistanceH10 = 0
        lblHyper2.ForeColor = ColorHyperOvertime
        lblOvertime2.ForeColor = ColorHyperOvertime
        '------------------------------ user name from the login name
        frmScores.GetUsername()
        '------------------------------ Random block config
        RandomizeBlockPositions()
        '------------------------------
        picShip.SendToBack()
        ' Each later BringToFront lands above the earlier ones, so shpSlow2 ends up on top of
        ' these shapes, all above picShip.
        shpLaserCube.BringToFront()
        shpShieldIcon.BringToFront()
        shpLaserIcon.BringToFront()
        shpShield2.BringToFront()
        shpLaser2.BringToFront()
        shpSlow2.BringToFront()
        '------------------------------
        lblTime.Visible = True
        btnNew.Visible = True
        btnAbout.Visible = True
        btnMute.Visible = True
        btnExit.Visible = True
        btnInstructions.Visible = True
        btnScores.Visible = True
        shpCube1.Visible = True
        shpCube2.Visible = True
        shpCube3.Visible = True
        shpCube4.Visible = True
        shpCube8.Visible = True
        shpCube9.Visible = True
        shpCube5.Visible = True
        shpCube6.Visible = True
        shpCube7.Visible = True
    End Sub

#End Region

End Class
