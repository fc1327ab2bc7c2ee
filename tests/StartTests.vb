Imports System.Reflection

''' <summary>
''' Checks that application start-up creates level 1 as the main form with its movement timer
''' already running.
''' </summary>
Public Class StartTests
    <Fact>
    Sub TheGameStartsOnLevel1()
        Play(Sub()
                 Dim app As New Final_Project__Maze_.My.MyApplication()
                 Dim hidden = BindingFlags.NonPublic Or BindingFlags.Instance
                 ' OnCreateMainForm is protected, so reflection calls it to set MainForm without
                 ' starting the application.
                 app.GetType().GetMethod("OnCreateMainForm", hidden).Invoke(app, Nothing)
                 Assert.Same(Forms.firstlevel, app.GetType().GetProperty("MainForm", hidden).GetValue(app))
                 Assert.True(Forms.firstlevel.Timer1.Enabled)
             End Sub)
    End Sub
End Class
