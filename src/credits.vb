''' <summary>
''' Plays a timed credits roll: Timer2 only advances count, and on every tick Timer1 hides every
''' label, then shows the one whose count window is open and slides it 2 pixels right. When count
''' passes 25 the whole program ends.
''' </summary>
Public Class credits
    Dim count As Integer
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        art.Visible = False
        coder.Visible = False
        feildtest.Visible = False
        mazemaker.Visible = False
        mathman.Visible = False
        story.Visible = False
        manager.Visible = False
        thanks.Visible = False

        ' Windows use strict bounds, so count 1 or 2 shows art, while count 3 falls between
        ' windows and shows nothing.
        If count > 0 And count < 3 Then
            art.Visible = True
            art.Left += 2
        End If

        If count > 3 And count < 6 Then
            coder.Visible = True
            coder.Left += 2
        End If

        If count > 6 And count < 9 Then
            feildtest.Visible = True
            feildtest.Left += 2
        End If

        If count > 9 And count < 12 Then
            mazemaker.Visible = True
            mazemaker.Left += 2
        End If

        If count > 12 And count < 15 Then
            mathman.Visible = True
            mathman.Left += 2
        End If

        If count > 15 And count < 18 Then
            story.Visible = True
            story.Left += 2
        End If

        If count > 18 And count < 21 Then
            manager.Visible = True
            manager.Left += 2
        End If

        ' Thanks appears only at count 23 and 24, and it is not moved.
        If count > 22 And count < 25 Then
            thanks.Visible = True
        End If

        If count > 25 Then
            End
        End If
    End Sub

    Private Sub Timer2_Tick(sender As Object, e As EventArgs) Handles Timer2.Tick
        count = count + 1
    End Sub
End Class
