<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class JobTests
    Implements IDisposable

    ''' <summary>
    ''' A random folder name under the temp directory gives each test instance its own working
    ''' folder.
    ''' </summary>
    Private ReadOnly WorkDir As String = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())
    Private ReadOnly StartDir As String = Environment.CurrentDirectory
    ''' <summary>
    ''' Counts the forms the dismisser closes; it is an instance field, so it starts at zero for
    ''' each test.
    ''' </summary>
    Private MessageBoxes As Integer

    ''' <summary>
    ''' xUnit builds a new instance for each test, so each test starts with a fresh folder whose
    ''' wins.txt holds "7" then "12".
    ''' </summary>
    Public Sub New()
        IO.Directory.CreateDirectory(WorkDir)
        IO.File.WriteAllText(IO.Path.Combine(WorkDir, "wins.txt"), "7" & vbLf & "12" & vbLf)
        ' Relative file names the tests use, such as wins.txt, now resolve inside WorkDir.
        Environment.CurrentDirectory = WorkDir
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' The list is a copy because closing a form removes it from OpenForms while the loop runs.
        For Each open As Form In Application.OpenForms.Cast(Of Form).ToList()
            open.Close()
        Next
        ' Takes the quit message that Application.Exit leaves behind, so the next message loop runs.
        Application.DoEvents()
        ' The start folder is restored first so the process no longer points into WorkDir when it
        ' is deleted.
        Environment.CurrentDirectory = StartDir
        IO.Directory.Delete(WorkDir, True)
    End Sub

    ' Closes every message box that opens, the way a user dismisses it.
    Private Function DismissMessageBoxes() As Timer
        ' A WinForms timer ticks on the UI thread, so it can fire inside a message box's modal
        ' loop every 200 ms.
        Dim dismisser As New Timer With {.Interval = 200}
        AddHandler dismisser.Tick,
            Sub()
                For Each open As Form In Application.OpenForms.Cast(Of Form).ToList()
                    ' Any open form other than the menu or the game window counts as a message
                    ' box.
                    If Not TypeOf open Is Global.Game.Form1 AndAlso Not TypeOf open Is Global.Game.Game Then
                        MessageBoxes += 1
                        open.Close()
                    End If
                Next
            End Sub
        ' Returning the running timer lets the caller's Using block dispose it, which stops the
        ' ticks.
        dismisser.Start()
        Return dismisser
    End Function

    ''' <summary>
    ''' Pumps messages so WinForms timers fire. The 10 ms sleep keeps the loop from spinning, so 500
    ''' ms is about 50 passes.
    ''' </summary>
    Private Shared Sub PumpFor(milliseconds As Integer)
        Dim until = DateTime.Now.AddMilliseconds(milliseconds)
        While DateTime.Now < until
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        End While
    End Sub

    <Fact>
    Public Sub StartShowsMenuWithArtAndButtons()
        Dim menu As Form = Nothing, pictures As Integer, buttons As String() = Nothing
        ' The entry point blocks in its message loop, so this timer reads the menu after 1 s and
        ' closes it to let Invoke return.
        Dim closer As New Timer With {.Interval = 1000}
        AddHandler closer.Tick,
            Sub()
                closer.Stop()
                ' Single throws unless exactly one form is visible.
                menu = Application.OpenForms.Cast(Of Form).Single(Function(f) f.Visible)
                pictures = menu.Controls.OfType(Of PictureBox).Count(Function(p) p.Image IsNot Nothing)
                buttons = menu.Controls.OfType(Of Button).Select(Function(b) b.Text).ToArray()
                menu.Close()
            End Sub
        closer.Start()
        GetType(Global.Game.Form1).Assembly.EntryPoint.Invoke(Nothing, {New String() {}})

        Assert.IsType(Of Global.Game.Form1)(menu)
        Assert.Equal("Game", menu.Text)
        Assert.Equal(6, pictures)
        Assert.Equal({"Disconnect", "Credits/Discord", "Play"}, buttons)
    End Sub

    <Fact>
    Public Sub PlayShowsGameHidesMenuAndFillsHealth()
        ' The default instance is used because the test then checks the default Game instance.
        Dim menu = Global.Game.My.MyProject.Forms.Form1
        menu.Show()
        menu.playButton.PerformClick()

        Dim shown = Global.Game.My.MyProject.Forms.Game
        Assert.True(shown.Visible)
        Assert.False(menu.Visible)
        Assert.Equal(100, shown.HealthValue.Value)

        ' Closing the game window with its close box ends the program, as the menu stays hidden.
        shown.Close()
        Assert.Empty(Application.OpenForms)
    End Sub

    <Fact>
    Public Sub GameShowsFirstLineOfWinsTxt()
        Dim window As New Global.Game.Game()
        window.Show()
        Assert.Equal("7", window.Wins.Text)
        ' The game's timer is already running once the window has loaded.
        Assert.True(window.Timer1.Enabled)

        ' A first run, with no wins.txt yet, loads the window with no wins.
        IO.File.Delete("wins.txt")
        Dim firstRun As New Global.Game.Game()
        firstRun.Show()
        Assert.Equal("0", firstRun.Wins.Text)
    End Sub

    <Fact>
    Public Sub ForwardAndBackwardMovePlayer()
        Dim window As New Global.Game.Game()
        window.Show()
        Dim startX = window.Player.Left
        window.Button1.PerformClick()
        ' Forward moves the player 100 pixels right, and Backward moves it back to the start.
        Assert.Equal(startX + 100, window.Player.Left)
        window.Button2.PerformClick()
        Assert.Equal(startX, window.Player.Left)
    End Sub

    <Fact>
    Public Sub CreditsOpensInviteInBrowser()
        ' The stubs folder sits four levels above the test output folder. Putting it first on PATH
        ' lets programs there be found before any others.
        Dim stubs = IO.Path.GetFullPath(IO.Path.Combine(AppContext.BaseDirectory, "../../../../stubs"))
        Environment.SetEnvironmentVariable("PATH", stubs & IO.Path.PathSeparator & Environment.GetEnvironmentVariable("PATH"))
        Dim menu As New Global.Game.Form1()
        menu.Show()
        menu.creditsButton.PerformClick()

        Dim log = IO.Path.Combine(WorkDir, "browser.log")
        ' The browser runs as a separate process, so the test waits up to 50 × 100 ms = 5 s for a
        ' non-empty log.
        For tries = 1 To 50
            If IO.File.Exists(log) AndAlso New IO.FileInfo(log).Length > 0 Then Exit For
            Threading.Thread.Sleep(100)
        Next
        Assert.Equal("https://chat.example/invite", IO.File.ReadAllText(log).Trim())
    End Sub

    <Fact>
    Public Sub DisconnectShowsMessageThenEnds()
        Dim menu As New Global.Game.Form1()
        menu.Show()
        Using DismissMessageBoxes()
            ' The click returns only after the dismisser has closed the message box it opened.
            menu.quitButton.PerformClick()
        End Using
        Assert.Equal(1, MessageBoxes)
        Assert.Empty(Application.OpenForms)
    End Sub

    <Fact>
    Public Sub TimerEndsGameOnlyAtZeroHealth()
        Dim window As New Global.Game.Game()
        window.Show()
        Using DismissMessageBoxes()
            ' At full health, half a second of ticks shows no message box.
            PumpFor(500)
            Assert.Equal(0, MessageBoxes)
            Assert.True(window.Visible)

            ' Sets the private Health field to 0 by reflection, then pumps 1 s so the timer's tick
            ' sees zero health.
            GetType(Global.Game.Game).GetField("Health", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).SetValue(window, 0)
            PumpFor(1000)
        End Using
        Assert.Equal(1, MessageBoxes)
        Assert.Empty(Application.OpenForms)
    End Sub
End Class
