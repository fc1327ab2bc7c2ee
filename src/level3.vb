''' <summary>
''' Runs a maze level in which key presses set a per-tick velocity (dx, dy), and Timer1 moves the
''' player label by it and checks collisions on each tick. Load fills three label arrays (walls,
''' passageways that cancel wall deaths, and cheatways) and sets the key flags. Each tick then tests
''' walls, the final key, the back passage and the two wrong keys, in that order, and last shows or
''' hides cheatways. Clicking the cheat box sets cheat and cheatnum, and KeyDown reads them to
''' decide whether to reverse the controls.
''' </summary>
Public Class level3
    Dim dx As Integer
    Dim dy As Integer
    ''' <summary>
    ''' Holds 36 labels (indices 0 to 35). While the player overlaps any of them, wall contact is
    ''' ignored for that tick.
    ''' </summary>
    Dim passageways(35) As Label
    ''' <summary>
    ''' Holds 36 labels whose visibility Timer1_Tick sets again on every tick.
    ''' </summary>
    Dim cheatways(35) As Label
    ''' <summary>
    ''' Holds 17 wall labels (indices 0 to 16). Touching one outside a passage ends the run.
    ''' </summary>
    Dim walls(16) As Label
    Dim inpassage As Boolean
    Dim count As Integer
    Dim cheat As Integer
    ''' <summary>
    ''' Selects the cheat effect: 1 reverses the controls in KeyDown, and 2 hides cheatways in
    ''' Timer1_Tick. Both take effect only once cheat is at least 1.
    ''' </summary>
    Dim cheatnum As Integer
    Private Sub Form3_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Seeds Rnd, which is used only by the cheat box.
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

        ' Indices 24 and 34 hold passage37 and passage38 rather than passage25 and passage35. The
        ' tick loop toggles whatever label sits at each index.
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
        ' Gold and red start true and final starts false, so the back passage stays closed until
        ' Keyfinal is touched.
        inpassage = False
        hasgold = True
        hasfinal = False
        hasred = True

    End Sub

    Private Sub cheatbox_Click(sender As Object, e As EventArgs) Handles cheatbox.Click
        ' Int(Rnd() * 3) + 1 gives 1, 2 or 3.
        cheatnum = Int(Rnd() * 3) + 1
        cheat = cheat + 1
        MsgBox("d d d r r u r r r r u r r, then choose a key ")
        ' Rnd() is below 1, so Int(Rnd() * 1) is 0 and cheatnum ends at 1, replacing the value
        ' from above. With cheat now at least 1, KeyDown reverses every direction.
        cheatnum = Int(Rnd() * 1) + 1
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' Cleared before the scan so that a passage touched on the previous tick does not carry
        ' over.
        inpassage = False
        ' The move comes before the tests, so every check uses the new position. For example, Left
        ' 100 with dx 5 is tested at 105.
        player.Left = player.Left + dx
        player.Top = player.Top + dy

        For i = 0 To 35
            If player.Bounds.IntersectsWith(passageways(i).Bounds) Then
                inpassage = True

            End If
        Next
        For i = 0 To 16
            ' Death needs both conditions. A player overlapping vwall3 while also overlapping
            ' truth7 has inpassage True and survives.
            If player.Bounds.IntersectsWith(walls(i).Bounds) And inpassage = False Then

                ' Both timers stop before the modal box, so no further tick moves the player or
                ' raises a second box while it is open.
                Timer1.Enabled = False
                Timer3.Enabled = False


                Dim result As Integer = MsgBox("you hit a wall and died, do you want to try again", MsgBoxStyle.YesNo)
                If result = MsgBoxResult.Yes Then
                    Application.Restart()

                Else
                    End
                End If
                End
            End If
        Next

        ' Touching Keyfinal sets hasfinal, parks this form and hands control to minigame.
        If player.Bounds.IntersectsWith(Keyfinal.Bounds) Then
            Timer1.Enabled = False
            Timer3.Enabled = False
            MsgBox("good job getting the final key, unlickly you need to complete this minigame to obtain your final prize")
            hasfinal = True
            Me.Hide()
            dx = 0
            dy = 0
            ' Resets the position and velocity, so the player starts at 1750, 490 at rest if this
            ' form is shown again rather than sitting on the key.
            player.Left = 1750
            player.Top = 490
            cheatnum = 0

            minigame.Show()
            minigame.Timer1.Enabled = True
            minigame.Timer1.Enabled = True
            Keyfinal.Enabled = False

        End If
        ' Once hasfinal is set, the key stays hidden on every later tick.
        If hasfinal = True Then
            Keyfinal.Visible = False
        End If

        If player.Bounds.IntersectsWith(backpassage.Bounds) Then
            ' The timers stop first. The player can leave only when all three flags are true, and
            ' is then placed in level2 at 1800, 50 with its timers started.
            Timer1.Enabled = False
            Timer3.Enabled = False
            If hasred = True And hasgold = True And hasfinal = True Then
                MsgBox("you have the correct keys, you may travel back to level 2")
                Me.Hide()
                player.Left = 98
                player.Top = 69
                level2.Show()
                level2.player.Left = 1800
                level2.player.Top = 50
                level2.Timer1.Enabled = True
                level2.Timer3.Enabled = True
            ElseIf player.Bounds.IntersectsWith(backpassage.Bounds) And hasgold = True And hasred = False And hasfinal = False Then
                MsgBox("you need both the red gold, and final keyto go back to the second level, you only have the gold one")
                player.Left = 98
                player.Top = 69
                dx = 0
                dy = 0
                Timer1.Enabled = True
                Timer3.Enabled = True
            ElseIf player.Bounds.IntersectsWith(backpassage.Bounds) And hasgold = True And hasred = True And hasfinal = False Then
                MsgBox("you need both the red, gold, and final keyto go back to the second level, you only have the gold and red ones")
                player.Left = 98
                player.Top = 69
                dx = 0
                dy = 0
                Timer1.Enabled = True
                Timer3.Enabled = True
            ElseIf player.Bounds.IntersectsWith(backpassage.Bounds) And hasgold = False And hasred = True And hasfinal = False Then
                MsgBox("you need both the red, gold, and final keyto go back to the second level, you only have the gold one")
                player.Left = 98
                player.Top = 69
                dx = 0
                dy = 0
                Timer1.Enabled = True
                Timer3.Enabled = True
            End If

        End If

        ' Touching either wrong key restarts the whole application.
        If player.Bounds.IntersectsWith(keyfalse1.Bounds) Or player.Bounds.IntersectsWith(Keyfalse2.Bounds) Then
            Timer1.Enabled = False
            Timer3.Enabled = False
            MsgBox(" you chose the wrong key for the final door, luckily you HAVE to try again, this time remember the color of the final door")
            Application.Restart()
        End If
        ' Reapplied on every tick, so cheatways stay visible unless cheat is at least 1 and
        ' cheatnum is 2.
        If cheat >= 1 And cheatnum = 2 Then
            For j = 0 To 35
                cheatways(j).Visible = False

            Next
        Else
            For j = 0 To 35
                cheatways(j).Visible = True

            Next

        End If


    End Sub

    Private Sub Form3_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        If (e.KeyCode = Keys.D) Then
            dx = 5
            dy = 0
            ' When cheatnum is 1 after a cheat click, each key gets the opposite velocity. For
            ' example, D gives dx -5 instead of 5.
            If cheat >= 1 And cheatnum = 1 Then
                dx = -5
                dy = 0
            End If
        End If

        If (e.KeyCode = Keys.W) Then
            dx = 0
            dy = -5
            If cheat >= 1 And cheatnum = 1 Then
                dx = 0
                dy = 5
            End If

        End If
        If (e.KeyCode = Keys.A) Then
            dx = -5
            dy = 0

            If cheat >= 1 And cheatnum = 1 Then
                dx = 5
                dy = 0
            End If
        End If
        If (e.KeyCode = Keys.S) Then
            dx = 0
            dy = 5
            If cheat >= 1 And cheatnum = 1 Then
                dx = 0
                dy = -5
            End If

        End If
    End Sub

    ''' <summary>
    ''' Only the axis of the released key is cleared. Releasing A while D is still held stops
    ''' horizontal motion until D is pressed again.
    ''' </summary>
    Private Sub Form3_KeyUp(sender As Object, e As KeyEventArgs) Handles Me.KeyUp
        If (e.KeyCode = Keys.D) Or (e.KeyCode = Keys.A) Then
            dx = 0

        End If
        If (e.KeyCode = Keys.S) Then
            dy = 0

        End If
        If (e.KeyCode = Keys.W) Then
            dy = 0

        End If
    End Sub
End Class
