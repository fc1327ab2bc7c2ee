''' <summary>
''' Exercises level 3 after reaching it through levels 1 and 2. Its hint always reverses the
''' controls and never hides passage1. The maroon key sets hasfinal and opens the minigame. Its back
''' door returns to level 2 only when all three keys are held.
''' </summary>
Public Class Level3Tests
    <Fact>
    Sub HintAlwaysReversesTheKeys()
        Play(Sub()
                 Dim level = ToLevel3()
                 Dim start = level.player.Location
                 For roll = 1 To 10
                     Click(level.cheatbox)
                     level.player.Location = start
                     Press(level, Keys.D)
                     Tick(level.Timer1)
                     Release(level, Keys.D)
                     ' After the hint, a D press moves the player 5 pixels left on every roll.
                     Assert.Equal(start.X - 5, level.player.Left)
                     Assert.True(level.passage1.Visible)
                 Next
             End Sub)
    End Sub

    <Fact>
    Sub MaroonKeyOpensTheMinigame()
        Play(Sub()
                 Dim game = ToMinigame()
                 Dim level = Forms.level3
                 Assert.True(hasfinal)
                 Assert.False(level.Visible)
                 Assert.True(game.Visible And game.Timer1.Enabled And game.Timer2.Enabled)
             End Sub)
    End Sub

    <Fact>
    Sub RedBackDoorNeedsAllThreeKeysToReturnToLevel2()
        Play(Sub()
                 Dim level = ToLevel3()
                 StepInto(level, level.Timer1, level.player, level.backpassage, Keys.A)
                 ' A refused attempt puts the player at (98, 69) and keeps Level 3 running.
                 Assert.Equal(New Point(98, 69), level.player.Location)
                 Assert.True(level.Visible And level.Timer1.Enabled And level.Timer3.Enabled)

                 ' ToLevel3 already holds gold and red, so setting hasfinal completes all three
                 ' keys.
                 hasfinal = True
                 StepInto(level, level.Timer1, level.player, level.backpassage, Keys.A)
                 Dim second = Forms.level2
                 Assert.False(level.Visible)
                 Assert.True(second.Visible And second.Timer1.Enabled And second.Timer3.Enabled)
                 ' Level 2 resumes with its player at (1800, 50).
                 Assert.Equal(New Point(1800, 50), second.player.Location)
             End Sub)
    End Sub
End Class
