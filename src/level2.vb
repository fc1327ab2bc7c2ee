''' <summary>
''' Runs the second maze level. Key handlers set a per-tick step (dx, dy), and Timer1 moves the
''' player, tests it against the wall and passage labels, picks up the red key, and handles the exit
''' to level3 and the back passage to firstlevel. Timer2 shows a tick count on secondlevel and ends
''' the game once it reaches 20, while Timer3 adds to the shared scoretime. Clicking cheatbox shows
''' a move hint and draws cheatnum, which reverses the controls when it is 1 and hides the cheatways
''' labels when it is 2. Load must fill all three label arrays before Timer1 ticks, because the tick
''' loops index every slot.
''' </summary>
Public Class level2
    ''' <summary>
    ''' Pixels moved per Timer1 tick on each axis. The key handlers set it to 5, -5 or 0.
    ''' </summary>
    Dim dx As Integer
    Dim dy As Integer
    ''' <summary>
    ''' While the player overlaps any of these 36 labels, wall contact on that tick is not fatal.
    ''' </summary>
    Dim passageways(35) As Label
    ''' <summary>
    ''' Only the visibility of these labels changes, on every Timer1 tick according to cheat and
    ''' cheatnum.
    ''' </summary>
    Dim cheatways(35) As Label
    Dim walls(16) As Label
    ''' <summary>
    ''' Cleared at the start of each tick and set again if any passage overlaps, so it never carries
    ''' over from an earlier position.
    ''' </summary>
    Dim inpassage As Boolean
    ''' <summary>
    ''' Raised by Timer2 while hasfinal is False. Timer1 ends the game when it reaches 20.
    ''' </summary>
    Dim count As Integer
    ''' <summary>
    ''' Counts cheatbox clicks. Only whether it is at least 1 is ever tested.
    ''' </summary>
    Dim cheat As Integer
    ''' <summary>
    ''' Holds 1, 2 or 3 after a cheatbox click. The value 3 has no effect in this class, and the
    ''' back passage sets it to 0, which switches both cheat effects off.
    ''' </summary>
    Dim cheatnum As Integer

    Private Sub Form2_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Seeds Rnd so the cheat effect drawn in cheatbox_Click differs from run to run.
        Randomize()
        walls(0) = vwall1
        walls(1) = vwall2
        walls(2) = vwall3
        walls(3) = vwall4
        walls(4) = vwall5
        walls(5) = vwall6
        walls(6) = vwall7
        walls(7) = vwall8
        walls(8) = vwall9
        walls(9) = vwall10
        walls(10) = hwall1
        walls(11) = hwall6
        walls(12) = hwall2
        walls(13) = hwall3
        walls(14) = hwall4
        walls(15) = hwall5
        walls(16) = vwall11
        cheatways(0) = passage1
        cheatways(1) = passage2
        cheatways(2) = passage3
        cheatways(3) = passage4
        cheatways(4) = passage5
        cheatways(5) = passage6
        cheatways(6) = passage7
        cheatways(7) = passage8
        cheatways(8) = passage9
        cheatways(9) = passage10
        cheatways(10) = passage11
        cheatways(11) = passage12
        cheatways(12) = passage13
        cheatways(13) = passage14
        cheatways(14) = passage15
        cheatways(15) = passage16
        cheatways(16) = passage17
        cheatways(17) = passage18
        cheatways(18) = passage19
        cheatways(19) = passage20
        cheatways(20) = passage21
        cheatways(21) = passage22
        cheatways(22) = passage23
        cheatways(23) = passage24
        cheatways(24) = passage37
        cheatways(25) = passage26
        cheatways(26) = passage27
        cheatways(27) = passage28
        cheatways(28) = passage29
        cheatways(29) = passage30
        cheatways(30) = passage31
        cheatways(31) = passage32
        cheatways(32) = passage33
        cheatways(33) = passage34
        cheatways(34) = passage38
        cheatways(35) = passage36
        passageways(0) = truth1
        passageways(1) = truth2
        passageways(2) = truth3
        passageways(3) = truth4
        passageways(4) = truth5
        passageways(5) = truth6
        passageways(6) = truth7
        passageways(7) = truth8
        passageways(8) = truth9
        passageways(9) = truth10
        passageways(10) = truth11
        passageways(11) = truth12
        passageways(12) = truth13
        passageways(13) = truth14
        passageways(14) = truth15
        passageways(15) = truth16
        passageways(16) = truth17
        passageways(17) = truth18
        passageways(18) = truth19
        passageways(19) = truth20
        passageways(20) = truth21
        passageways(21) = truth22
        passageways(22) = truth23
        passageways(23) = truth24
        passageways(24) = truth25
        passageways(25) = truth26
        passageways(26) = truth27
        passageways(27) = truth28
        passageways(28) = truth29
        passageways(29) = truth30
        passageways(30) = truth31
        passageways(31) = truth32
        passageways(32) = truth33
        passageways(33) = truth34
        passageways(34) = truth35
        passageways(35) = truth36
        ' Level two starts with the gold key already held and the red key not yet collected.
        inpassage = False
        hasgold = True
        hasfinal = False
        hasred = False

    End Sub

    Private Sub cheatbox_Click(sender As Object, e As EventArgs) Handles cheatbox.Click
        ' Pausing Timer2 while the hint box is open keeps the level count from rising during it.
        Timer2.Enabled = False
        ' Rnd returns a value in [0, 1). For example, 0.7 * 3 = 2.1, Int gives 2, and adding 1
        ' makes cheatnum 3.
        cheatnum = Int(Rnd() * 3) + 1
        cheat = cheat + 1
        MsgBox("d r r u r u u d d r r u r u r r r  ")
        Timer2.Enabled = True
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        inpassage = False
        ' The player moves before the collision tests, so they see the new position.
        player.Left = player.Left + dx
        player.Top = player.Top + dy

        For k As Integer = 0 To 35 Step 1
            If player.Bounds.IntersectsWith(passageways(k).Bounds) Then
                inpassage = True
            End If
        Next

        For j As Integer = 0 To 16 Step 1
            ' Touching any wall ends the game unless the passage loop above found an overlap on
            ' this same tick.
            If player.Bounds.IntersectsWith(walls(j).Bounds) And inpassage = False Then
                Timer1.Enabled = False
                Timer2.Enabled = False
                Timer3.Enabled = False
                Dim response As Integer = MsgBox("you hit a wall and died, do you want to restart", vbYesNo)
                If response = vbYes Then
                    ' Restart relaunches the program and End terminates it. The End after the If
                    ' block runs only if Restart returns.
                    Application.Restart()
                Else
                    End
                End If
                End
            End If
        Next



        If player.Bounds.IntersectsWith(Keyred.Bounds) = True Then
            hasred = True
        End If
        ' Once hasred is True it never changes back in this class, so the key stays hidden.
        If hasred = True Then
            Keyred.Visible = False
        End If

        ' The exit opens only with the red key. The player is moved back to the level start before
        ' level3 is shown.
        If player.Bounds.IntersectsWith(pathwayforward.Bounds) = True And hasred = True Then
            Timer1.Enabled = False
            Timer2.Enabled = False
            Timer3.Enabled = False
            MsgBox("you made it through the second level, The final level will have 3 Keys, choose the correct one, or restart the maze")
            secondlevel.Visible = False
            Me.Hide()
            dx = 0
            player.Left = 77
            player.Top = 79
            level3.Timer1.Enabled = True
            level3.Timer3.Enabled = True
            level3.Show()
        End If

        ' Checked on every Timer1 tick, so the game ends on the first tick after Timer2 pushes
        ' count to 20.
        If count >= 20 Then
            Timer1.Enabled = False
            Timer2.Enabled = False
            Timer3.Enabled = False
            Dim respond As Integer = MsgBox("you seemed to be too slow for this level, try and get faster, do you want to restart", vbYesNo)
            If respond = vbYes Then
                Application.Restart()
            Else
                End
            End If
            End

        End If

        ' All timers stop first. With both keys the player moves to a fixed spot on firstlevel.
        ' With only the gold key the player is sent back to the level start with motion cleared,
        ' and the timers resume.
        If player.Bounds.IntersectsWith(backpassage.Bounds) = True Then
            Timer1.Enabled = False
            Timer2.Enabled = False
            Timer3.Enabled = False
            If hasred = True And hasgold = True Then
                MsgBox("you have the gold and red key, allowing you to back to the first level")
                Me.Hide()
                cheatnum = 0
                player.Left = 82
                player.Top = 456
                firstlevel.Show()
                firstlevel.player.Left = 1763
                firstlevel.player.Top = 470
                firstlevel.Timer1.Enabled = True

            ElseIf hasgold = True And hasred = False Then
                MsgBox("you need both the red and gold key to go back to the first level, you only have the gold one")
                player.Left = 82
                player.Top = 456
                dx = 0
                dy = 0
                Timer1.Enabled = True
                Timer2.Enabled = True
                Timer3.Enabled = True
            End If
        End If

        ' Runs every tick, so the visibility of these labels follows the current cheat state at
        ' all times.
        If cheat >= 1 And cheatnum = 2 Then
            For l As Integer = 0 To 35 Step 1
                cheatways(l).Visible = False
            Next
        Else
            For a As Integer = 0 To 35 Step 1
                cheatways(a).Visible = True
            Next
        End If

    End Sub

    Private Sub Form2_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown

        ' Each key sets a 5-pixel step on one axis and clears the other. When cheatnum is 1 the
        ' sign flips, so D gives dx = -5 instead of 5.
        If e.KeyCode = Keys.D Then
            dx = 5
            dy = 0

            If cheat >= 1 And cheatnum = 1 Then
                dx = -5
                dy = 0
            End If

        End If
        If e.KeyCode = Keys.W Then
            dx = 0
            dy = -5

            If cheat >= 1 And cheatnum = 1 Then
                dx = 0
                dy = 5
            End If

        End If
        If e.KeyCode = Keys.A Then
            dx = -5
            dy = 0

            If cheat >= 1 And cheatnum = 1 Then
                dx = 5
                dy = 0
            End If

        End If

        If e.KeyCode = Keys.S Then
            dx = 0
            dy = 5


            If cheat >= 1 And cheatnum = 1 Then
                dx = 0
                dy = -5
            End If
        End If
    End Sub

    Private Sub Form2_KeyUp(sender As Object, e As KeyEventArgs) Handles Me.KeyUp

        ' Only the axis of the released key is cleared. Releasing A while D is held also stops
        ' horizontal motion.
        If e.KeyCode = Keys.D Or e.KeyCode = Keys.A Then
            dx = 0
        End If
        If e.KeyCode = Keys.S Then
            dy = 0
        End If
        If e.KeyCode = Keys.W Then
            dy = 0
        End If

    End Sub

    Private Sub Timer2_Tick(sender As Object, e As EventArgs) Handles Timer2.Tick

        ' The count freezes once hasfinal becomes True.
        If hasfinal = False Then
            count = count + 1
            secondlevel.Text = count
        End If
    End Sub

    Private Sub Timer3_Tick(sender As Object, e As EventArgs) Handles Timer3.Tick
        ' scoretime is not reset here, so it keeps growing while Timer3 is enabled.
        scoretime = scoretime + 1
    End Sub
End Class
