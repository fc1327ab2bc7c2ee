''' <summary>
''' Runs the first maze level, which also holds the final door. Key presses set dx and dy, and each
''' Timer1 tick moves the player label by them. The tick then checks the new position against the
''' walls, the gold key, the gold door and the final door. The keys and score are shared module
''' fields, so every level reads and sets the same flags. Passing a door hides this form and starts
''' the next form's timers before showing it.
''' </summary>
Public Class firstlevel
    ''' <summary>
    ''' Pixels per tick on each axis: -5, 0 or 5 from KeyDown, and cleared by KeyUp or at a door.
    ''' </summary>
    Dim dx As Integer
    Dim dy As Integer
    ''' <summary>
    ''' Eight walls, indices 0 to 7. The wall loop in Timer1_Tick depends on this upper bound.
    ''' </summary>
    Dim walls(7) As Label

    ''' <summary>
    ''' Timer1_Tick reads all eight slots, so they are filled here when the form loads.
    ''' </summary>
    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        walls(0) = hwall1
        walls(1) = hwall2
        walls(2) = vwall1
        walls(3) = vwall2
        walls(4) = vwall3
        walls(5) = vwall4
        walls(6) = vwall5
        walls(7) = vwall6
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' The player moves before the checks, so a step into a wall is caught on the same tick.
        player.Left = player.Left + dx
        player.Top = player.Top + dy

        For j As Integer = 0 To 7 Step 1
            If player.Bounds.IntersectsWith(walls(j).Bounds) Then
                ' The timer is stopped before the box because a WinForms timer still ticks inside
                ' a modal message loop and would re-enter this handler.
                Timer1.Enabled = False
                Dim response As Integer = MsgBox("you hit a wall and died, do you want to restart", vbYesNo)
                If response = vbYes Then
                    Application.Restart()
                Else
                    End
                End If
                End
            End If
        Next

        If player.Bounds.IntersectsWith(Keygold.Bounds) = True Then
            hasgold = True
        End If
        ' This is checked every tick, so the key stays hidden once it is held, even after coming
        ' back from another level.
        If hasgold = True Then
            Keygold.Visible = False
        End If

        If player.Bounds.IntersectsWith(pathwayforward.Bounds) = True Then
            Timer1.Enabled = False
            ' dx and dy are cleared either way, so a player sent back here from level 2 stands
            ' still instead of walking on into this door.
            dx = 0
            dy = 0
            ' Without gold, the player goes back to (95, 469) and Timer1 restarts. With gold, this
            ' timer stays off while level 2 runs.
            If hasgold = True Then
                MsgBox("you made it through the first level, the second level has a red key, and a clock, so be quick")
                Me.Hide()
                level2.Timer1.Enabled = True
                level2.Timer2.Enabled = True
                level2.Timer3.Enabled = True
                level2.Show()
            Else
                MsgBox("you need the gold key to go through this door, back to the start")
                player.Left = 95
                player.Top = 469
                Timer1.Enabled = True
            End If
        End If

        If player.Bounds.IntersectsWith(finaldoor.Bounds) = True Then
            Timer1.Enabled = False
            dx = 0
            dy = 0
            If hasgold = True And hasred = True And hasfinal = True Then
                ' scoretime holds the seconds counted by level 2's clock.
                MsgBox("you opened the final door and beat the maze, your score time is " & scoretime & " seconds")
                Me.Hide()
                credits.Timer1.Enabled = True
                credits.Timer2.Enabled = True
                credits.Show()
            Else
                MsgBox("you need the gold, red, and final keys to open the final door, back to the start")
                player.Left = 95
                player.Top = 469
                Timer1.Enabled = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Each press sets both axes, so only one direction is active at a time. For example, W pressed
    ''' while D is held turns the player straight up.
    ''' </summary>
    Private Sub Form1_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        ' Timer1 moves the player by dx and dy on every tick, 5 pixels at a time.
        If e.KeyCode = Keys.D Then
            dx = 5
            dy = 0
        End If
        If e.KeyCode = Keys.W Then
            dx = 0
            dy = -5
        End If
        If e.KeyCode = Keys.A Then
            dx = -5
            dy = 0
        End If
        If e.KeyCode = Keys.S Then
            dx = 0
            dy = 5
        End If
    End Sub

    ''' <summary>
    ''' Only the released key's axis is cleared. Releasing W after A and W were pressed stops the
    ''' player, because W had already set dx to 0.
    ''' </summary>
    Private Sub Form1_KeyUp(sender As Object, e As KeyEventArgs) Handles Me.KeyUp
        If e.KeyCode = Keys.D Or e.KeyCode = Keys.A Then
            dx = 0
        End If
        If e.KeyCode = Keys.S Or e.KeyCode = Keys.W Then
            dy = 0
        End If
    End Sub
End Class
