' Keeps two 15-row high-score tables, one for normal play and one for hard play, in name and score
' labels on this form, and saves each table to a text file of alternating name and score lines. A
' caller sets Score and calls CalculateHighScores1 or CalculateHighScores2. That call reloads the
' matching file into the labels, inserts or raises the player's entry, and writes the whole table
' back. The file names are set on first use from frmGame.AtRedwood. Username must be filled by
' GetUsername beforehand. The Back button, Enter and Ctrl+N all return to frmGame through
' btnBack_Click, either to its title screen or straight into a new game.
Imports System.IO

Public Class frmScores

    ''' <summary>
    ''' Shared scratch references that every table method points at the label it is reading or
    ''' writing, so no two of those methods can run interleaved.
    ''' </summary>
    Dim LabelName As Label
    Dim LabelScore As Label
    ''' <summary>
    ''' Filled only by GetUsername and compared against the name labels to find the player's
    ''' existing row.
    ''' </summary>
    Dim Username As String
    ''' <summary>
    ''' Set by the Ctrl+N and Enter handlers just before btnBack_Click, which reads it to pick the
    ''' new-game branch and then clears it.
    ''' </summary>
    Dim StartNewGame As Boolean = False
    Dim Filename1 As String = ""     'filename for normal
    Dim Filename2 As String = ""     'filename for hard

    ''' <summary>
    ''' Rows are labels numbered 1 to this value: lblN/lblNS for normal and lblH/lblHS for hard.
    ''' </summary>
    Const NUM_HIGH_SCORES = 15          'number of scores to track
    ''' <summary>
    ''' Set by the caller before CalculateHighScores1 or CalculateHighScores2; a higher value ranks
    ''' better.
    ''' </summary>
    Public Score As Double

    ''' <summary>
    ''' Searches only the direct children of ParentObject and returns the first one whose Name
    ''' matches exactly, or Nothing when none does.
    ''' </summary>
    Private Function GetControlByName(ByVal ParentObject As Control, ByVal ControlToFind As String) As Control
        'this function takes a control and returns the named control

        Dim MyChildControl As Control
        For Each MyChildControl In ParentObject.Controls
            If MyChildControl.Name = ControlToFind Then Return MyChildControl
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' Builds the display name from the USERNAME environment variable: upper-cased as is, or, when
    ''' frmGame.AtRedwood is True, lower-cased and re-capitalised word by word.
    ''' </summary>
    Public Sub GetUsername()
        If frmGame.AtRedwood = False Then
            Username = Trim$(UCase$(Environ$("USERNAME")))
        Else
            Username = Trim$(LCase$(Environ$("USERNAME")))
            ' Errors such as Asc on an empty name are skipped, leaving Username as far as it got.
            On Error Resume Next
            Dim pos As Integer
            ' A backslash is turned into a space, so both parts stay in the name.
            pos = InStr(Username, "\")
            If pos > 0 Then
                Username = Strings.Left(Username, pos - 1) & " " & Mid$(Username, pos + 1)
            End If
            pos = InStr(Username, ".")
            If pos > 0 Then
                Username = Strings.Left(Username, pos - 1) & " " & Mid$(Username, pos + 1)
            End If
            ' pos still holds the dot's position, which after the replacement is the space. For
            ' example, "ab.cd" becomes "ab cd", then "Ab cd", then "Ab Cd". Subtracting 32
            ' upper-cases an ASCII lowercase letter.
            If pos > 0 Then
                Username = Chr(Asc(Strings.Left(Username, 1)) - 32) & Mid$(Username, 2)
                Username = Strings.Left(Username, pos) & Chr(Asc(Mid$(Username, pos + 1, 1)) - 32) & Mid$(Username, pos + 2)    'retain the space 
            Else
                ' With no dot, the first two characters are upper-cased, so "abc" becomes "ABc".
                Username = Chr(Asc(Strings.Left(Username, 1)) - 32) & Chr(Asc(Mid$(Username, 2, 1)) - 32) & Mid$(Username, 3)
            End If
            If Username = "JSample" Then
                Username = "Jay Sample"
            End If
            On Error GoTo 0

        End If
    End Sub

    ''' <summary>
    ''' Hands control back to frmGame. When a game has just been shown or a new one is requested, it
    ''' first hides every in-game overlay, icon and power-up shape.
    ''' </summary>
    Private Sub btnBack_Click() Handles btnBack.Click

        btnFocus.Focus()

        ' Without either condition only the window switch below happens, and the game board is
        ' left as it was.
        If lblNewGame.Visible Or StartNewGame = True Then
            frmGame.shpShield.Visible = False
            frmGame.shpLaser.Visible = False
            frmGame.shpSlow.Visible = False
            frmGame.shpLaserCube.Visible = False
            frmGame.tmrFlash.Enabled = False
            frmGame.lblHyper.Visible = False
            frmGame.lblHyper2.Visible = False
            frmGame.lblOvertime.Visible = False
            frmGame.lblOvertime2.Visible = False
            frmGame.shpShieldIcon.Visible = False
            frmGame.shpLaserIcon.Visible = False
            frmGame.lblItemShield.Visible = False
            frmGame.lblItemLaser.Visible = False
            frmGame.lblPaused.Visible = False
            frmGame.lblR.Visible = False
            frmGame.lblA.Visible = False
            frmGame.lblI.Visible = False
            frmGame.lblN.Visible = False
            frmGame.lblB.Visible = False
            frmGame.lblO.Visible = False
            frmGame.lblW.Visible = False
            frmGame.shpBig1.Visible = False
            frmGame.shpBig2.Visible = False
            frmGame.picShip.Visible = False
            If StartNewGame Then
                frmGame.lblTitle.Visible = False
                frmGame.lblAuthors.Visible = False
                frmGame.lblTime.Text = "0"
            Else
                frmGame.lblTitle.BorderStyle = BorderStyle.Fixed3D
                frmGame.lblTitle.Visible = True
                frmGame.lblAuthors.Visible = True
            End If
            ' Returning to the title restarts the moving background blocks; a new game instead
            ' hides all nine cubes and leaves setup to btnNormal_Click or btnHard_Click.
            If StartNewGame = False Then
                frmGame.ResetBlockColors()
                frmGame.shpCube5.Visible = True
                frmGame.shpCube6.Visible = True
                frmGame.shpCube7.Visible = True
                frmGame.RandomizeBlockPositions()
                frmGame.StartValue = True
                frmGame.tmrMove.Enabled = True
            Else
                frmGame.shpCube1.Visible = False
                frmGame.shpCube2.Visible = False
                frmGame.shpCube3.Visible = False
                frmGame.shpCube4.Visible = False
                frmGame.shpCube5.Visible = False
                frmGame.shpCube6.Visible = False
                frmGame.shpCube7.Visible = False
                frmGame.shpCube8.Visible = False
                frmGame.shpCube9.Visible = False
            End If
        End If
        StartNewGame = False

        frmGame.Visible = True
        ' Hiding this form before DoEvents lets frmGame repaint first. lblNewGame is then left
        ' visible, which the Enter and exit handlers read to tell that the table has already been
        ' dealt with.
        Me.Visible = False
        Application.DoEvents()
        lblPressEnter.Visible = False
        lblNewGame.Visible = True
        If frmGame.WindowState = FormWindowState.Minimized Then
            frmGame.WindowState = FormWindowState.Normal
        End If
        frmGame.Focus()
    End Sub

    ''' <summary>
    ''' Places Score in the normal table. The player keeps at most one row, and it only moves up,
    ''' never down.
    ''' </summary>
    Public Sub CalculateHighScores1()
        On Error Resume Next

        ' A table that could not be read is not written over.
        If Not ReadScores1() Then Exit Sub
        Dim LNumber As Object = 0, count As Object
        count = 0
        ' Walks the rows until it reaches the player's name or the last row, so LNumber ends as
        ' the player's current score or the 15th score. Val treats an empty label as 0.
        Do
            count = count + 1
            LabelName = GetControlByName(Me, "lblN" & count)
            LabelScore = GetControlByName(Me, "lblNS" & count)
            LNumber = LabelScore.Text
        Loop Until count = NUM_HIGH_SCORES Or Username = LabelName.Text
        Dim location, username_location
        ' Example: scores are 100, 80, 60, the player holds row 3 with 60, and the new Score is
        ' 90. LNumber is 60, so the entry qualifies.
        If Val(Score) > Val(LNumber) Then
            location = 0
            ' location is the first row scoring below Score; in the example that is row 2, with
            ' 80.
            For count = 1 To NUM_HIGH_SCORES
                LabelScore = GetControlByName(Me, "lblNS" & count)
                If Val(Score) > Val(LabelScore.Text) And location = 0 Then
                    location = count
                End If
            Next count

            ' The player's own row at or below location is the one that gets overwritten; without
            ' one, the 15th row drops off.
            username_location = NUM_HIGH_SCORES
            For count = NUM_HIGH_SCORES To location Step -1
                LabelName = GetControlByName(Me, "lblN" & count)
                If Username = LabelName.Text Then
                    username_location = count
                End If
            Next count

            Dim Temp1, Temp2 As String
            ' Shifts rows location to username_location-1 down by one, bottom first so nothing is
            ' overwritten early. In the example, row 2 moves into row 3 and the player takes row
            ' 2.
            For count = username_location To location + 1 Step -1
                LabelName = GetControlByName(Me, "lblN" & count - 1)
                LabelScore = GetControlByName(Me, "lblNS" & count - 1)
                Temp1 = LabelName.Text
                Temp2 = LabelScore.Text
                LabelName = GetControlByName(Me, "lblN" & count)
                LabelScore = GetControlByName(Me, "lblNS" & count)
                LabelScore.Text = Temp2
                LabelName.Text = Temp1
            Next count

            LabelName = GetControlByName(Me, "lblN" & location)
            LabelName.Text = Username

            LabelScore = GetControlByName(Me, "lblNS" & location)
            LabelScore.Text = Score

            WriteScores1()
            ' GameTermination is set by btnExit_Click, so no message box appears while the program
            ' is closing.
            If frmGame.GameTermination = False Then
                MsgBox("You have a new high score!!!", MsgBoxStyle.OkOnly, "New High Score")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same as CalculateHighScores1, but on the lblH/lblHS labels and the hard-mode file.
    ''' </summary>
    Public Sub CalculateHighScores2()
        On Error Resume Next

        ' A table that could not be read is not written over.
        If Not ReadScores2() Then Exit Sub
        Dim LNumber As Object = 0, count As Object
        count = 0
        Do
            count = count + 1
            LabelName = GetControlByName(Me, "lblH" & count)
            LabelScore = GetControlByName(Me, "lblHS" & count)
            LNumber = LabelScore.Text
        Loop Until count = NUM_HIGH_SCORES Or Username = LabelName.Text
        Dim location, username_location
        If Val(Score) > Val(LNumber) Then
            location = 0
            For count = 1 To NUM_HIGH_SCORES
                LabelScore = GetControlByName(Me, "lblHS" & count)
                If Val(Score) > Val(LabelScore.Text) And location = 0 Then
                    location = count
                End If
            Next count

            username_location = NUM_HIGH_SCORES
            For count = NUM_HIGH_SCORES To location Step -1
                LabelName = GetControlByName(Me, "lblH" & count)
                If Username = LabelName.Text Then
                    username_location = count
                End If
            Next count

            Dim Temp1, Temp2 As String
            For count = username_location To location + 1 Step -1
                LabelName = GetControlByName(Me, "lblH" & count - 1)
                LabelScore = GetControlByName(Me, "lblHS" & count - 1)
                Temp1 = LabelName.Text
                Temp2 = LabelScore.Text
                LabelName = GetControlByName(Me, "lblH" & count)
                LabelScore = GetControlByName(Me, "lblHS" & count)
                LabelScore.Text = Temp2
                LabelName.Text = Temp1
            Next count

            LabelName = GetControlByName(Me, "lblH" & location)
            LabelName.Text = Username

            LabelScore = GetControlByName(Me, "lblHS" & location)
            LabelScore.Text = Score

            WriteScores2()
            If frmGame.GameTermination = False Then
                MsgBox("You have a new high score!!!", MsgBoxStyle.OkOnly, "New High Score")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Loads the normal file into the labels two lines per row, starting at row 1. Rows beyond the
    ''' end of the file keep their current text. A missing file leaves every label unchanged and
    ''' still returns True.
    ''' </summary>
    Public Function ReadScores1() As Boolean

        Dim position As Long
        position = 0
        If Filename1 = "" Then SetFileNames()
        On Error Resume Next
        If File.Exists(Filename1) Then
            Dim sr As New StreamReader(Filename1)
            ' Err.Number stops the loop on the first error. A file longer than 15 pairs makes the
            ' lookup return Nothing, so the text assignment raises that error.
            Do While Err.Number = 0 AndAlso sr.Peek <> -1
                position = position + 1
                LabelName = GetControlByName(Me, "lblN" & position)
                LabelName.Text = sr.ReadLine
                LabelScore = GetControlByName(Me, "lblNS" & position)
                LabelScore.Text = sr.ReadLine
            Loop
            sr.Close()
        End If
        ' False when the file is there but could not be read; the player is told.
        ReadScores1 = (Err.Number = 0)
        If Not ReadScores1 Then MsgBox("The high scores could not be read from " & Filename1, MsgBoxStyle.OkOnly, "High Scores")
        On Error GoTo 0
    End Function

    ''' <summary>
    ''' Same as ReadScores1, for lblH/lblHS and the hard-mode file.
    ''' </summary>
    Public Function ReadScores2() As Boolean

        Dim position As Long
        position = 0
        If Filename2 = "" Then SetFileNames()
        On Error Resume Next
        If File.Exists(Filename2) Then
            Dim sr As New StreamReader(Filename2)
            Do While Err.Number = 0 AndAlso sr.Peek <> -1
                position = position + 1
                LabelName = GetControlByName(Me, "lblH" & position)
                LabelName.Text = sr.ReadLine
                LabelScore = GetControlByName(Me, "lblHS" & position)
                LabelScore.Text = sr.ReadLine
            Loop
            sr.Close()
        End If
        ' False when the file is there but could not be read; the player is told.
        ReadScores2 = (Err.Number = 0)
        If Not ReadScores2 Then MsgBox("The high scores could not be read from " & Filename2, MsgBoxStyle.OkOnly, "High Scores")
        On Error GoTo 0
    End Function

    Private Sub WriteScores1()
        'writes the high scores
        If Filename1 = "" Then SetFileNames()

        ' StreamWriter replaces the file and always writes 15 name and score line pairs. A write
        ' error is told to the player; the on-screen list keeps the new score.
        Try
            Dim sw As New StreamWriter(Filename1)

            Dim count As Long = 1
            Do

                LabelName = GetControlByName(Me, "lblN" & count)
                sw.WriteLine(LabelName.Text)
                LabelScore = GetControlByName(Me, "lblNS" & count)
                sw.WriteLine(LabelScore.Text)
                count = count + 1
            Loop While count <= NUM_HIGH_SCORES

            sw.Close()
        Catch ex As Exception
            MsgBox("The high scores could not be saved to " & Filename1, MsgBoxStyle.OkOnly, "High Scores")
        End Try

    End Sub

    ''' <summary>
    ''' Same as WriteScores1, for lblH/lblHS and the hard-mode file.
    ''' </summary>
    Private Sub WriteScores2()
        'writes the high scores
        If Filename2 = "" Then SetFileNames()

        Try
            Dim sw As New StreamWriter(Filename2)

            Dim count As Long = 1
            Do

                LabelName = GetControlByName(Me, "lblH" & count)
                sw.WriteLine(LabelName.Text)
                LabelScore = GetControlByName(Me, "lblHS" & count)
                sw.WriteLine(LabelScore.Text)
                count = count + 1
            Loop While count <= NUM_HIGH_SCORES

            sw.Close()
        Catch ex As Exception
            MsgBox("The high scores could not be saved to " & Filename2, MsgBoxStyle.OkOnly, "High Scores")
        End Try

    End Sub

    ''' <summary>
    ''' Sets both file names together, so whichever method runs first also fills the other mode's
    ''' name. They point to a network share when frmGame.AtRedwood is True, otherwise to the
    ''' application's startup folder.
    ''' </summary>
    Private Sub SetFileNames()
        Dim PhysicalDirectory As String = "\\scores-server.example\"
        PhysicalDirectory = PhysicalDirectory & "SHARE_NAME$"
        If frmGame.AtRedwood = True Then
            Filename1 = PhysicalDirectory & "\BlockRunner-Normal.txt"
            Filename2 = PhysicalDirectory & "\BlockRunner-Hard.txt"
        Else
            Filename1 = Application.StartupPath & "\BlockRunner-Normal.txt"
            Filename2 = Application.StartupPath & "\BlockRunner-Hard.txt"
        End If
    End Sub

    ''' <summary>
    ''' Ctrl+X exits through the same path as the Exit button. Ctrl+N starts a new game in the
    ''' current difficulty.
    ''' </summary>
    Private Sub frmScores_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.Control = True And e.KeyCode = Keys.X Then btnExit_Click(sender, e)
        If e.Control = True And e.KeyCode = Keys.N Then
            ' Must be set before btnBack_Click so that it takes the new-game branch.
            StartNewGame = True
            btnBack_Click()
            If frmGame.Challenge = True Then
                frmGame.btnHard_Click()
            Else
                frmGame.btnNormal_Click()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Takes Enter and the arrow keys before the form's buttons see them, so they never trigger a
    ''' focused button.
    ''' </summary>
    Protected Overrides Function ProcessDialogKey(ByVal keyData As Keys) As Boolean
        If (keyData = Keys.Enter) Then
            ' btnBack_Click hides this window, after which lblNewGame.Visible reads False, so when it
            ' was hidden only the first branch runs.
            If Not lblNewGame.Visible Then btnBack_Click()
            If lblNewGame.Visible Then
                StartNewGame = True
                btnBack_Click()
                If frmGame.Challenge = True Then
                    frmGame.btnHard_Click()
                Else
                    frmGame.btnNormal_Click()
                End If
            End If
            Return True
        End If
        ' Arrow keys are consumed and focus is parked on btnFocus, which sits off the form at x
        ' -100.
        If (keyData = Keys.Down Or keyData = Keys.Up Or keyData = Keys.Right Or keyData = Keys.Left) Then
            btnFocus.Focus()
            Return True
        End If
        Return MyBase.ProcessDialogKey(keyData)
    End Function

    ''' <summary>
    ''' Closing the window records any pending score and ends the program, like the Exit button.
    ''' </summary>
    Private Sub frmScores_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        btnExit_Click(sender, e)
    End Sub

    ''' <summary>
    ''' When lblNewGame is hidden, the last game's time has not yet been recorded, so it is taken
    ''' from frmGame.Time and saved to the table for the current difficulty before End stops the
    ''' process.
    ''' </summary>
    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        My.Computer.Audio.Stop()
        If Not lblNewGame.Visible Then
            frmGame.GameTermination = True
            Score = frmGame.Time
            If frmGame.Challenge = False Then CalculateHighScores1()
            If frmGame.Challenge Then CalculateHighScores2()
        End If
        End
    End Sub

    Private Sub btnFocus_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFocus.Click

    End Sub

End Class
