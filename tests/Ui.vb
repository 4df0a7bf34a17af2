Imports System.Reflection
Imports System.Threading

''' <summary>
''' Runs each test on one thread with a message loop, as the program's forms and their default
''' instances (which are per thread) need, and gives each test fresh forms.
''' </summary>
Module Ui
    Private ReadOnly Captions As New List(Of String)
    Private ReadOnly Marshaller As Control = StartLoop()

    Private Function StartLoop() As Control
        Dim ready As New ManualResetEvent(False)
        Dim host As Control = Nothing
        Dim loopThread As New Thread(Sub()
                                         host = New Control()
                                         host.CreateControl()
                                         Dim closer As New Windows.Forms.Timer With {.Interval = 50, .Enabled = True}
                                         AddHandler closer.Tick, AddressOf CloseMessageBoxes
                                         ready.Set()
                                         Application.Run()
                                     End Sub)
        loopThread.SetApartmentState(ApartmentState.STA)
        loopThread.IsBackground = True
        loopThread.Start()
        ready.WaitOne()
        Return host
    End Function

    ''' <summary>Runs the body on the loop's thread and drops both forms afterwards.</summary>
    Public Sub Run(ByVal body As Action)
        Dim failure As Exception = Nothing
        Marshaller.Invoke(New MethodInvoker(Sub()
                                                Try
                                                    DropScores()
                                                    body()
                                                Catch ex As Exception
                                                    failure = ex
                                                Finally
                                                    DropScores()
                                                    BlockRunner.My.MyProject.Forms.frmGame = Nothing
                                                    BlockRunner.My.MyProject.Forms.frmScores = Nothing
                                                End Try
                                            End Sub))
        If failure IsNot Nothing Then Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(failure).Throw()
    End Sub

    ''' <summary>Starts the program as My.MyApplication does and returns its shown main form.</summary>
    Public Function Start(Optional ByVal beforeShow As Action(Of frmGame) = Nothing) As frmGame
        Dim app As New BlockRunner.My.MyApplication()
        Dim kind As Type = GetType(Microsoft.VisualBasic.ApplicationServices.WindowsFormsApplicationBase)
        kind.GetMethod("OnCreateMainForm", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(app, Nothing)
        Dim main As Form = CType(kind.GetProperty("MainForm", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(app), Form)
        If beforeShow IsNot Nothing Then beforeShow(CType(main, frmGame))
        main.Show()
        Application.DoEvents()
        Return CType(main, frmGame)
    End Function

    ''' <summary>Starts the program and a round of the mode chosen with New, as a player clicks.</summary>
    Public Function Round(ByVal hard As Boolean) As frmGame
        Dim game As frmGame = Start()
        game.btnNew.PerformClick()
        If hard Then game.btnHard.PerformClick() Else game.btnNormal.PerformClick()
        Return game
    End Function

    ''' <summary>A high score table's file beside the program.</summary>
    Public Function ScoreFile(ByVal mode As String) As String
        Return IO.Path.Combine(System.Windows.Forms.Application.StartupPath, "BlockRunner-" & mode & ".txt")
    End Function

    Private Sub DropScores()
        IO.File.Delete(ScoreFile("Normal"))
        IO.File.Delete(ScoreFile("Hard"))
    End Sub

    ''' <summary>The ship's look: the colour of its placeholder picture.</summary>
    Public Function Look(ByVal game As frmGame) As Integer
        Return CType(game.picShip.Image, Bitmap).GetPixel(0, 0).ToArgb()
    End Function

    ''' <summary>Calls a form's method or event handler, private ones too, as its event would.</summary>
    Public Function Fire(ByVal target As Object, ByVal name As String, ParamArray args() As Object) As Object
        Dim method As MethodInfo = target.GetType().GetMethod(name, BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic)
        If args.Length = 0 AndAlso method.GetParameters().Length = 2 Then args = {Nothing, EventArgs.Empty}
        Try
            Return method.Invoke(target, args)
        Catch ex As TargetInvocationException
            Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(ex.InnerException).Throw()
            Return Nothing
        End Try
    End Function

    Public Function Field(ByVal target As Object, ByVal name As String) As Object
        Return target.GetType().GetField(name, BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(target)
    End Function

    Public Sub SetField(ByVal target As Object, ByVal name As String, ByVal value As Object)
        target.GetType().GetField(name, BindingFlags.Instance Or BindingFlags.NonPublic).SetValue(target, value)
    End Sub

    ''' <summary>Closes each message box the program opens, as the player would, noting its caption.</summary>
    Private Sub CloseMessageBoxes()
        For Each open As Form In Application.OpenForms.Cast(Of Form)().ToList()
            If open.GetType().Name.Contains("MessageBox") Then
                Captions.Add(open.Text)
                open.Close()
            End If
        Next
    End Sub

    ''' <summary>Runs the body and returns the captions of the message boxes it opened.</summary>
    Public Function Answering(ByVal body As Action) As List(Of String)
        Captions.Clear()
        body()
        Return New List(Of String)(Captions)
    End Function
End Module
