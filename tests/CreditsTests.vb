''' <summary>
''' Checks the credits roll second by second. Timer1 is ticked for the motion and Timer2 for the
''' clock, and each label must be visible only in its listed seconds.
''' </summary>
Public Class CreditsTests
    <Fact>
    Sub EachCreditShowsOnlyInItsOwnSecondsAndMovesRight()
        Play(Sub()
                 Dim roll = Forms.credits
                 roll.Show()
                 Dim shows = New Dictionary(Of Label, Integer()) From {
                     {roll.art, {1, 2}}, {roll.coder, {4, 5}}, {roll.feildtest, {7, 8}}, {roll.mazemaker, {10, 11}},
                     {roll.mathman, {13, 14}}, {roll.story, {16, 17}}, {roll.manager, {19, 20}}, {roll.thanks, {23, 24}}}
                 ' Each credit's text colour must differ from the background so that it can be
                 ' read.
                 Assert.All(shows.Keys, Sub(credit) Assert.NotEqual(roll.BackColor.ToArgb(), credit.ForeColor.ToArgb()))
                 For seconds = 0 To 25
                     Dim lefts = shows.Keys.ToDictionary(Function(credit) credit, Function(credit) credit.Left)
                     Tick(roll.Timer1)
                     For Each credit In shows.Keys
                         Dim inside = shows(credit).Contains(seconds)
                         Assert.Equal(inside, credit.Visible)
                         ' lefts is taken before the Timer1 tick, so a visible label must be 2
                         ' pixels right of it, and a hidden one must stay put. thanks is not
                         ' checked for motion.
                         If credit IsNot roll.thanks Then Assert.Equal(lefts(credit) + If(inside, 2, 0), credit.Left)
                     Next
                     ' Timer2 advances after the checks, so the loop sees seconds 0 to 25 in
                     ' order.
                     Tick(roll.Timer2)
                 Next
             End Sub)
    End Sub
End Class
