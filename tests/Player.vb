' The tests share the game's windows, one at a time.
<CollectionDefinition("game")>
Public Class GameCollection
    Implements ICollectionFixture(Of GameCollection.Ending)

    ' Closes the windows on their own thread once the tests are done.
    Public Class Ending
        Implements IDisposable
        Public Sub Dispose() Implements IDisposable.Dispose
            InGame(Sub()
                       Quiz.Dispose()
                       Map.Dispose()
                   End Sub)
        End Sub
    End Class
End Class

' Thrown when the game asks the player for more than the test gave.
Public Class GameWaits
    Inherits Exception
End Class

''' <summary>
''' Plays the game as a user does, on the one thread that owns the game's windows: it closes each
''' message box, noting its text, and makes the test's clicks one at a time while the game waits.
''' </summary>
Friend Class Player
    Public ReadOnly Messages As New List(Of String)
    ' What Watch gave at each tick, when the test sets it.
    Public ReadOnly Seen As New List(Of Object)
    Public Watch As Func(Of Object)

    Private ReadOnly steps As Queue(Of Func(Of Boolean))
    Private ticks As Integer
    Friend WithEvents Timer As New System.Windows.Forms.Timer With {.Interval = 20}

    Friend Sub New(ByVal steps() As Func(Of Boolean))
        Me.steps = New Queue(Of Func(Of Boolean))(steps)
    End Sub

    Private Sub timer_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Timer.Tick
        ticks = ticks + 1
        If ticks > 1500 Then Throw New TimeoutException("The game did not end.")
        If Watch IsNot Nothing Then Seen.Add(Watch())
        For Each f As Form In Application.OpenForms
            If f.GetType().Name = "MessageBoxForm" Then
                Messages.Add(CStr(f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f)))
                f.Close()
                Exit Sub
            End If
        Next
        If Clicking Then Exit Sub
        If steps.Count > 0 Then
            If steps.Peek()() Then steps.Dequeue()
        ElseIf GameState.lettera < 0 Then
            Throw New GameWaits()
        End If
    End Sub
End Class

' What the tests use to start, watch and click the game.
Friend Module Game
    Private ReadOnly jobs As New System.Collections.Concurrent.BlockingCollection(Of Action)
    Private started As Boolean
    ' What the next play notes at each tick, in its Seen.
    Public Watch As Func(Of Object)
    ' True from a step's click until the game has taken it.
    Public Clicking As Boolean

    Public ReadOnly Property Map As MainForm
        Get
            Return MyProject.Forms.MainForm
        End Get
    End Property

    Public ReadOnly Property Quiz As GameForm
        Get
            Return MyProject.Forms.GameForm
        End Get
    End Property

    Sub New()
        Dim t As New Thread(Sub()
                                For Each job In jobs.GetConsumingEnumerable()
                                    job()
                                Next
                            End Sub)
        t.IsBackground = True
        t.SetApartmentState(ApartmentState.STA)
        t.Start()
    End Sub

    ' Runs a test's body a on the game's thread, where the game was started once, and waits for it.
    Public Sub InGame(ByVal a As Action)
        Dim failure As Exception = Nothing
        Dim done As New ManualResetEventSlim()
        jobs.Add(Sub()
                     Try
                         If Not started Then
                             started = True
                             PlayUntilAsked(Sub() GameState.Main())
                         End If
                         a()
                     Catch e As Exception
                         failure = e
                     Finally
                         done.Set()
                     End Try
                 End Sub)
        If Not done.Wait(TimeSpan.FromSeconds(90)) Then Throw New TimeoutException("The game's thread is stuck.")
        If failure IsNot Nothing Then Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(failure).Throw()
    End Sub

    ' Plays the game code a with these steps; it must end without asking for more.
    Public Function Play(ByVal a As Action, ByVal ParamArray steps() As Func(Of Boolean)) As Player
        Return Start(a, False, steps)
    End Function

    ' Plays the game code a with these steps, until it asks for more.
    Public Function PlayUntilAsked(ByVal a As Action, ByVal ParamArray steps() As Func(Of Boolean)) As Player
        Return Start(a, True, steps)
    End Function

    Private Function Start(ByVal a As Action, ByVal untilAsked As Boolean, ByVal steps() As Func(Of Boolean)) As Player
        Dim p As New Player(steps) With {.Watch = Watch}
        Watch = Nothing
        ' The last choice was taken; only the game's next question sets -1 again.
        GameState.lettera = 0
        p.Timer.Start()
        Try
            a()
            If untilAsked Then Throw New Xunit.Sdk.XunitException("The game did not ask for more.")
        Catch e As GameWaits When untilAsked
        Finally
            p.Timer.Stop()
        End Try
        Return p
    End Function


    ' Clicks c as the mouse does.
    Public Sub Click(ByVal c As Control)
        Assert.True(c.Visible, c.Name & " is hidden.")
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, {EventArgs.Empty})
    End Sub

    ' Makes the click a once the game waits for a choice.
    Public Function Act(ByVal a As Action) As Func(Of Boolean)
        Return Function() GameState.lettera < 0 AndAlso Post(a)
    End Function

    ' Makes the click a after this tick, as the mouse does, so that the game's answer to it can
    ' show a message that the next tick closes.
    Private Function Post(ByVal a As Action) As Boolean
        Clicking = True
        Map.BeginInvoke(Sub()
                            Try
                                a()
                            Finally
                                Clicking = False
                            End Try
                        End Sub)
        Return True
    End Function

    Public Function Answer(ByVal k As Integer) As Func(Of Boolean)
        Return Act(Sub() Click(Quiz.bn(k)))
    End Function

    ' Clicks the shown answer that reads t.
    Public Function AnswerText(ByVal t As String) As Func(Of Boolean)
        Return Act(Sub() Click(Enumerable.Range(0, 10).Select(Function(k) Quiz.bn(k)).First(Function(b) b.Visible AndAlso b.Text.Trim() = t)))
    End Function

    Public Function Arrow(ByVal k As Integer) As Func(Of Boolean)
        Return Act(Sub() Click(Map.botto(k)))
    End Function

    ' Clicks map picture k at once: the picture choice waits without asking a question.
    Public Function Picture(ByVal k As Integer) As Func(Of Boolean)
        Return Function() Post(Sub() Click(Map.alberi(k)))
    End Function
End Module
