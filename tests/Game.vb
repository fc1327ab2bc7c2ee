Imports System.Collections.Concurrent
Imports System.Reflection
Imports System.Runtime.ExceptionServices

''' <summary>
''' Runs every test on one thread of its own, as Windows Forms wants, and answers each MsgBox
''' that the game opens, keeping its text. The game's timers tick only inside those boxes' loops;
''' the tests tick them through Tick.
''' </summary>
Module Game
    Private ReadOnly work As New BlockingCollection(Of Action)()
    Public ReadOnly Messages As New List(Of String)()

    Sub New()
        Dim ui As New Threading.Thread(AddressOf Serve) With {.IsBackground = True}
        ui.SetApartmentState(Threading.ApartmentState.STA)
        ui.Start()
    End Sub

    Private Sub Serve()
        Dim answerer As New Timer With {.Interval = 20, .Enabled = True}
        AddHandler answerer.Tick, AddressOf Answer
        For Each job In work.GetConsumingEnumerable()
            job()
        Next
    End Sub

    Private Sub Answer(sender As Object, e As EventArgs)
        For Each box In Application.OpenForms.Cast(Of Form)().ToArray()
            Dim text = box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
            If text IsNot Nothing Then
                Messages.Add(text.GetValue(box))
                box.Close()
            End If
        Next
    End Sub

    ''' <summary>Starts a new game: no keys, no score and fresh forms, then runs the test.</summary>
    Sub Play(test As Action)
        Dim failure As ExceptionDispatchInfo = Nothing
        Using done As New Threading.ManualResetEventSlim()
            work.Add(Sub()
                         Try
                             Forms.firstlevel = Nothing
                             Forms.level2 = Nothing
                             Forms.level3 = Nothing
                             Forms.minigame = Nothing
                             Forms.credits = Nothing
                             hasgold = False
                             hasred = False
                             hasfinal = False
                             scoretime = 0
                             Messages.Clear()
                             test()
                         Catch ex As Exception
                             failure = ExceptionDispatchInfo.Capture(ex)
                         End Try
                         done.Set()
                     End Sub)
            done.Wait()
        End Using
        failure?.Throw()
    End Sub

    Private Sub Raise(target As Object, name As String, e As EventArgs)
        target.GetType().GetMethod(name, BindingFlags.NonPublic Or BindingFlags.Instance, Nothing, {e.GetType()}, Nothing).Invoke(target, {e})
    End Sub

    Sub Tick(timer As Timer, Optional times As Integer = 1)
        For i = 1 To times
            Raise(timer, "OnTick", EventArgs.Empty)
        Next
    End Sub

    Sub Press(form As Form, key As Keys)
        Raise(form, "OnKeyDown", New KeyEventArgs(key))
    End Sub

    Sub Release(form As Form, key As Keys)
        Raise(form, "OnKeyUp", New KeyEventArgs(key))
    End Sub

    Sub Click(control As Control)
        Raise(control, "OnClick", EventArgs.Empty)
    End Sub

    ''' <summary>Stands the player beside the door and takes one step into it.</summary>
    Sub StepInto(level As Form, timer As Timer, player As Label, door As Control, key As Keys)
        player.Left = If(key = Keys.D, door.Left - player.Width, door.Right)
        player.Top = door.Top
        Press(level, key)
        Tick(timer)
    End Sub

    ''' <summary>Starts level 1, takes the gold key and goes through the gold door.</summary>
    Function ToLevel2() As level2
        Dim first = Forms.firstlevel
        first.Show()
        first.player.Location = first.Keygold.Location
        Tick(first.Timer1)
        StepInto(first, first.Timer1, first.player, first.pathwayforward, Keys.D)
        Return Forms.level2
    End Function

    ''' <summary>Takes the red key in level 2 and goes through the red door.</summary>
    Function ToLevel3() As level3
        Dim second = ToLevel2()
        second.player.Location = second.Keyred.Location
        Tick(second.Timer1)
        StepInto(second, second.Timer1, second.player, second.pathwayforward, Keys.D)
        Return Forms.level3
    End Function

    ''' <summary>Takes the maroon key in level 3, which opens the minigame.</summary>
    Function ToMinigame() As minigame
        Dim third = ToLevel3()
        third.player.Location = third.Keyfinal.Location
        Tick(third.Timer1)
        Return Forms.minigame
    End Function
End Module
