Public Class Game
    Dim Health As Integer
    Dim PlayerWalkSpeed As Integer
    Private Sub Game_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Health = 100
        PlayerWalkSpeed = 100
        Timer1.Start()

        Dim Record As IO.StreamReader
        Dim WinsT As String
        ' The relative path is resolved against the working directory, and only the first line is
        ' shown as the win count; with no file yet, as on a first run, the count is 0.
        WinsT = "0"
        If My.Computer.FileSystem.FileExists("wins.txt") Then
            Record = My.Computer.FileSystem.OpenTextFileReader("wins.txt")
            WinsT = Record.ReadLine
            Record.Close()
        End If
        Wins.Text = WinsT
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick


        ' Only an exact zero ends the game, checked once per tick.
        If Health = 0 Then
            MsgBox("Your Dead")
            Application.Exit()
        End If

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Player.Location = New Point(Player.Location.X + PlayerWalkSpeed, Player.Location.Y)
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Player.Location = New Point(Player.Location.X - PlayerWalkSpeed, Player.Location.Y)
    End Sub

    Private Sub Player_Click(sender As Object, e As EventArgs) Handles Player.Click

    End Sub
End Class
