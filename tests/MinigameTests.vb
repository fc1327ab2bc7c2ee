Imports System.Reflection

''' <summary>
''' Plays the minigame opened by the maroon key. Answers go into TextBox1, and each Timer1 tick
''' checks the answer and shows the next problem. Ten right answers close the game and return to
''' level 3.
''' </summary>
Public Class MinigameTests
    ''' <summary>Shows the current problem, typing an answer that is never right.</summary>
    Private Function Problem(game As minigame) As Integer
        ' This tick only refreshes num1, num2 and symbol, since "100" never scores.
        game.TextBox1.Text = "100"
        Tick(game.Timer1)
        Dim a = CInt(game.num1.Text)
        Dim b = CInt(game.num2.Text)
        Select Case game.symbol.Text
            Case "+" : Return a + b
            Case "-" : Return a - b
            Case "*" : Return a * b
            ' Math.Round rounds halves to even, so 5 / 2 = 2.5 gives 2.
            Case Else : Return Math.Round(a / b)
        End Select
    End Function

    <Fact>
    Sub TenRightAnswersHandOverTheKey()
        Play(Sub()
                 Dim game = ToMinigame()
                 For solved = 1 To 10
                     game.TextBox1.Text = Problem(game)
                     Tick(game.Timer1)
                     ' scoree counts right answers; after the tenth the game closes, so its text
                     ' is not checked.
                     If solved < 10 Then Assert.Equal(CStr(solved), game.scoree.Text)
                 Next
                 Dim level = Forms.level3
                 Assert.False(game.Visible Or game.Timer1.Enabled)
                 Assert.True(level.Visible And level.Timer1.Enabled And level.Timer3.Enabled)
                 ' Level 3 resumes with its player at (1780, 270).
                 Assert.Equal(New Point(1780, 270), level.player.Location)
             End Sub)
    End Sub

    <Fact>
    Sub DivisionRoundsHalvesToEvenAndAWrongAnswerDoesNotCount()
        Play(Sub()
                 Dim game = ToMinigame()
                 Dim field = Sub(name As String, value As Integer) GetType(minigame).GetField(name, BindingFlags.NonPublic Or BindingFlags.Instance).SetValue(game, value)
                 field("number1", 5)
                 field("number2", 2)
                 ' Reflection forces the problem 5 / 2, with pmmd 4 selecting division.
                 field("pmmd", 4)
                 game.TextBox1.Text = "3"
                 Tick(game.Timer1)
                 Assert.Equal("/", game.symbol.Text)
                 ' 3 is wrong because 2.5 rounds to 2, so the score stays 0 until 2 is typed.
                 Assert.Equal("0", game.scoree.Text)
                 game.TextBox1.Text = "2"
                 Tick(game.Timer1)
                 Assert.Equal("1", game.scoree.Text)
             End Sub)
    End Sub
End Class
