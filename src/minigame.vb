''' <summary>
''' Runs a timed arithmetic quiz. Loading draws the first problem and starts Timer2, which counts up
''' timeing. On each tick Timer1 redraws the problem, recomputes its answer and checks the typed
''' text. Ten correct answers hand control to level3, and timeing reaching 30 restarts the
''' application.
''' </summary>
Public Class minigame
    Dim number1 As Integer
    Dim number2 As Integer
    Dim pmmd As Integer
    Dim answer As Integer
    Dim divider As Integer
    Dim count As Integer
    Dim timeing As Integer

    Private Sub Form4_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Randomize()
        ' Rnd is below 1, so each operand is 1 to 9 and pmmd picks one of four operators.
        number1 = Int(Rnd() * 9) + 1
        number2 = Int(Rnd() * 9) + 1
        pmmd = Int(Rnd() * 4) + 1
        MsgBox("For division remember to round to the nearest whole number .45 = 0, .67 = 1")
        Timer2.Enabled = True
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        num1.Text = number1
        num2.Text = number2

        If pmmd = 1 Then
            symbol.Text = "+"
            answer = number1 + number2
        End If

        If pmmd = 2 Then
            symbol.Text = "-"
            ' Subtraction can go negative, such as 3 - 8 = -5.
            answer = number1 - number2
        End If

        If pmmd = 3 Then
            symbol.Text = "*"
            answer = number1 * number2
        End If

        If pmmd = 4 Then
            symbol.Text = "/"
            ' Math.Round rounds halves to even, so 7 / 2 gives 4 but 5 / 2 gives 2.
            answer = Math.Round(number1 / number2)
        End If

        ' Val reads empty or non-numeric text as 0, so only a number in the box is an answer.
        If IsNumeric(TextBox1.Text) And Val(TextBox1.Text) = answer Then
            number1 = Int(Rnd() * 9) + 1
            number2 = Int(Rnd() * 9) + 1
            pmmd = Int(Rnd() * 4) + 1
            count = count + 1
            TextBox1.Text = ""
        End If

        ' Timer1 is stopped first so this handover runs once; level3's timers restart and its
        ' player is placed at a fixed spot.
        If count = 10 Then
            Timer1.Enabled = False
            MsgBox("you solved all the problems in the correct ammount of time, you get the key")
            Me.Hide()
            My.Forms.level3.Show()
            My.Forms.level3.Timer1.Enabled = True
            My.Forms.level3.Timer3.Enabled = True
            My.Forms.level3.player.Left = 1780
            My.Forms.level3.player.Top = 270
        End If

        ' timeing is never reset, so 30 is the limit for all ten problems together.
        If timeing = 30 Then
            Timer1.Enabled = False
            Timer2.Enabled = False
            MsgBox("you were not quick enough with the simple math, time to restart")
            Application.Restart()
        End If
        thetime.Text = timeing
        scoree.Text = count
    End Sub

    Private Sub Timer2_Tick(sender As Object, e As EventArgs) Handles Timer2.Tick
        timeing = timeing + 1
    End Sub
End Class
