''' <summary>
''' Exercises level 2 after reaching it through level 1. The tests cover movement, the red key and
''' door to level 3, and truth labels that let the player overlap walls. They also cover the two
''' clocks, the random hint, and the back door to level 1 that needs the red key.
''' </summary>
Public Class Level2Tests
    <Fact>
    Sub WasdMovesThePlayer()
        Play(Sub()
                 Dim level = ToLevel2()
                 Dim start = level.player.Location
                 Press(level, Keys.S)
                 Tick(level.Timer1)
                 Press(level, Keys.D)
                 Tick(level.Timer1)
                 ' S then D each replace the direction, so one tick down and one tick right give
                 ' (X + 5, Y + 5).
                 Assert.Equal(New Point(start.X + 5, start.Y + 5), level.player.Location)
                 Press(level, Keys.W)
                 Tick(level.Timer1)
                 Press(level, Keys.A)
                 Tick(level.Timer1)
                 Release(level, Keys.A)
                 Tick(level.Timer1)
                 ' W and A undo those steps, and releasing A clears dx, so the last tick leaves
                 ' the player at the start.
                 Assert.Equal(start, level.player.Location)
             End Sub)
    End Sub

    <Fact>
    Sub RedKeyOpensTheRedDoorToLevel3()
        Play(Sub()
                 Dim third = ToLevel3()
                 Dim level = Forms.level2
                 Assert.True(hasred)
                 Assert.False(level.Keyred.Visible)
                 Assert.False(level.Visible)
                 Assert.True(third.Visible)
                 Assert.True(third.Timer1.Enabled And third.Timer3.Enabled)
             End Sub)
    End Sub

    <Fact>
    Sub TruthLabelLetsThePlayerStandOnAWall()
        Play(Sub()
                 Dim level = ToLevel2()
                 level.player.Location = level.truth1.Location
                 ' The player is on both truth1 and vwall2, and the tick must not end the game.
                 Assert.True(level.player.Bounds.IntersectsWith(level.vwall2.Bounds))
                 Tick(level.Timer1)
                 Assert.True(level.Visible And level.Timer1.Enabled)
                 ' The first recorded message is level 1's gold door box from ToLevel2, so any
                 ' further box would mean a wall death.
                 Assert.Empty(Messages.Skip(1))
             End Sub)
    End Sub

    <Fact>
    Sub TruthLabelsInLevels2And3CoverTheWholeThicknessOfEachWallTheyCross()
        Play(Sub()
                 ' Both forms are shown fresh here, without walking through level 1.
                 For Each level As Form In {Forms.level2, Forms.level3}
                     level.Show()
                     Dim labels = level.Controls.OfType(Of Label)()
                     For Each truth In labels.Where(Function(label) label.Name.StartsWith("truth"))
                         For Each wall In labels.Where(Function(label) label.Name Like "[hv]wall*" AndAlso label.Bounds.IntersectsWith(truth.Bounds))
                             Dim cross = Rectangle.Intersect(truth.Bounds, wall.Bounds)
                             ' The overlap must span the wall's thin side: its height when the
                             ' wall is wider than tall, otherwise its width. For example, a 10 by
                             ' 200 wall needs a 10 pixel wide overlap.
                             Dim covered = If(wall.Width > wall.Height, cross.Height = wall.Height, cross.Width = wall.Width)
                             Assert.True(covered, $"{level.Name}: {truth.Name} {truth.Bounds} falls short of {wall.Name} {wall.Bounds}")
                         Next
                     Next
                 Next
             End Sub)
    End Sub

    <Fact>
    Sub ClockCountsSecondsUntilTheFinalKeyAndScoreTimeCountsOn()
        Play(Sub()
                 Dim level = ToLevel2()
                 Tick(level.Timer2, 3)
                 Tick(level.Timer3, 2)
                 ' Three Timer2 ticks make the label read "3" and two Timer3 ticks make scoretime
                 ' 2, so the two timers count separately.
                 Assert.Equal("3", level.secondlevel.Text)
                 Assert.Equal(2, scoretime)
                 hasfinal = True
                 Tick(level.Timer2)
                 Tick(level.Timer3)
                 ' Once hasfinal is True, the label stays at "3" while scoretime goes on to 3.
                 Assert.Equal("3", level.secondlevel.Text)
                 Assert.Equal(3, scoretime)
             End Sub)
    End Sub

    <Fact>
    Sub HintRollsReversedKeysOrHiddenPassages()
        Play(Sub()
                 Dim level = ToLevel2()
                 Dim start = level.player.Location
                 Dim reversed = False
                 Dim hidden = False
                 ' Each click rolls at random, so up to 60 tries are allowed, and the loop stops
                 ' as soon as both effects have been seen.
                 For roll = 1 To 60
                     Click(level.cheatbox)
                     level.player.Location = start
                     Press(level, Keys.D)
                     Tick(level.Timer1)
                     Release(level, Keys.D)
                     ' A roll of 1 reverses the keys and 2 hides the passages; neither does both.
                     Dim back = level.player.Left < start.X
                     Assert.False(back And Not level.passage1.Visible)
                     reversed = reversed Or back
                     hidden = hidden Or Not level.passage1.Visible
                     If reversed And hidden Then Exit For
                 Next
                 Assert.True(reversed And hidden)
                 ' The hint leaves the level clock running.
                 Assert.True(level.Timer2.Enabled)
             End Sub)
    End Sub

    <Fact>
    Sub GoldBackDoorNeedsTheRedKeyToReturnToLevel1()
        Play(Sub()
                 Dim level = ToLevel2()
                 StepInto(level, level.Timer1, level.player, level.backpassage, Keys.A)
                 ' Without the red key, the back door puts the player at (82, 456) and keeps all
                 ' three timers running.
                 Assert.Equal(New Point(82, 456), level.player.Location)
                 Assert.True(level.Visible)
                 Assert.True(level.Timer1.Enabled And level.Timer2.Enabled And level.Timer3.Enabled)

                 level.player.Location = level.Keyred.Location
                 Tick(level.Timer1)
                 StepInto(level, level.Timer1, level.player, level.backpassage, Keys.A)
                 Dim first = Forms.firstlevel
                 Assert.False(level.Visible)
                 Assert.True(first.Visible And first.Timer1.Enabled)
                 ' With the red key, level 1 reappears with its player at (1763, 470) and Timer1
                 ' running.
                 Assert.Equal(New Point(1763, 470), first.player.Location)
                 ' The player stands still there, on no wall and at no door.
                 Tick(first.Timer1)
                 Assert.True(first.Visible And first.Timer1.Enabled)
                 Assert.Equal(New Point(1763, 470), first.player.Location)
             End Sub)
    End Sub
End Class
