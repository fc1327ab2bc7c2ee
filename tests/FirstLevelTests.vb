''' <summary>
''' Drives level 1 through the Game helpers. Key events and timer ticks are raised directly, and
''' message boxes are answered and recorded. The tests cover movement, the gold key handing over to
''' level 2, the gold door refusing a keyless player, and the final door.
''' </summary>
Public Class FirstLevelTests
    <Fact>
    Sub WasdMovesThePlayerUntilTheKeyIsReleased()
        Play(Sub()
                 Dim level = Forms.firstlevel
                 level.Show()
                 Dim start = level.player.Location
                 Press(level, Keys.D)
                 ' Two ticks at 5 pixels each give start.X + 10.
                 Tick(level.Timer1, 2)
                 Assert.Equal(New Point(start.X + 10, start.Y), level.player.Location)
                 Press(level, Keys.S)
                 ' Pressing S sets dx to 0, so only Y changes.
                 Tick(level.Timer1)
                 Assert.Equal(New Point(start.X + 10, start.Y + 5), level.player.Location)
                 Release(level, Keys.S)
                 Press(level, Keys.A)
                 Tick(level.Timer1)
                 Press(level, Keys.W)
                 Tick(level.Timer1)
                 Release(level, Keys.W)
                 Tick(level.Timer1)
                 ' Trace: A moves back to X + 5, W moves up to start.Y, and after W is released
                 ' the last tick adds nothing.
                 Assert.Equal(New Point(start.X + 5, start.Y), level.player.Location)
             End Sub)
    End Sub

    <Fact>
    Sub GoldKeyOpensTheGoldDoorToLevel2()
        Play(Sub()
                 Dim second = ToLevel2()
                 Assert.True(hasgold)
                 Assert.False(Forms.firstlevel.Keygold.Visible)
                 Assert.False(Forms.firstlevel.Visible)
                 Assert.True(second.Visible)
                 Assert.True(second.Timer1.Enabled And second.Timer2.Enabled And second.Timer3.Enabled)
             End Sub)
    End Sub

    <Fact>
    Sub GoldDoorSendsAPlayerWithoutTheKeyBackToTheStart()
        Play(Sub()
                 Dim level = Forms.firstlevel
                 level.Show()
                 StepInto(level, level.Timer1, level.player, level.pathwayforward, Keys.D)
                 ' Only the door's refusal box is recorded; StepInto puts the player straight
                 ' beside the door, so no wall is crossed.
                 Assert.Equal(1, Messages.Count)
                 Assert.Equal(New Point(95, 469), level.player.Location)
                 Assert.True(level.Visible And level.Timer1.Enabled)
                 Assert.False(Forms.level2.Visible)
                 ' The step was cleared, so the next tick leaves the player at the start.
                 Tick(level.Timer1)
                 Assert.Equal(New Point(95, 469), level.player.Location)
             End Sub)
    End Sub

    <Fact>
    Sub FinalDoorWithAllThreeKeysRollsTheCredits()
        Play(Sub()
                 Dim level = Forms.firstlevel
                 level.Show()
                 ' Gold and red are held but the final key is not, so the first attempt is refused
                 ' and the player is sent back to the start.
                 hasgold = True
                 hasred = True
                 StepInto(level, level.Timer1, level.player, level.finaldoor, Keys.D)
                 Assert.Equal(New Point(95, 469), level.player.Location)
                 Assert.True(level.Visible And level.Timer1.Enabled)
                 Assert.False(Forms.credits.Visible)

                 hasfinal = True
                 scoretime = 42
                 StepInto(level, level.Timer1, level.player, level.finaldoor, Keys.D)
                 ' The winning message contains the score time, here 42.
                 Assert.Contains("42", Messages.Last())
                 Assert.False(level.Visible)
                 Assert.True(Forms.credits.Visible)
                 Assert.True(Forms.credits.Timer1.Enabled And Forms.credits.Timer2.Enabled)
             End Sub)
    End Sub
End Class
