''' <summary>
''' Main menu form: exits the app, opens an external invite link, or hides itself and shows the Game
''' form.
''' </summary>
Public Class Form1
    Private Sub quitButton_Click(sender As Object, e As EventArgs) Handles quitButton.Click
        MsgBox("Disconnecting!")
        Application.Exit()
    End Sub

    Private Sub creditsButton_Click(sender As Object, e As EventArgs) Handles creditsButton.Click
        Process.Start("https://chat.example/invite")
    End Sub

    Private Sub playButton_Click(sender As Object, e As EventArgs) Handles playButton.Click
        Game.Show()
        Me.Hide()
        ' Closing Game also closes this hidden menu, so it doesn't stay open invisibly.
        AddHandler Game.FormClosed, Sub() Me.Close()
        ' Each Play click restarts health at 100.
        Game.HealthValue.Value = 100
    End Sub

End Class
