''' <summary>
''' The launcher and the two-player game, through Form2 and Form1 as the program joins them.
''' </summary>
Public Class GameTests
    Implements IDisposable

    ''' <summary>
    ''' xUnit disposes each test's instance when the test ends, so every window it opened is closed
    ''' before the next test; otherwise newGame and board could find stale forms through
    ''' Application.OpenForms.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        closeAll()
    End Sub

    ''' <summary>
    ''' Opens a game window from the launcher with Play, Two Player being chosen.
    ''' </summary>
    Private Function newGame() As Form1
        ' The launcher opens with Two Player checked, so Play opens a local game. Last picks the
        ' window this click opened, even when earlier game windows are still open.
        Dim launcher As New Form2
        launcher.Show()
        launcher.btnPlay.PerformClick()
        Return Application.OpenForms.OfType(Of Form1)().Last()
    End Function

    <Fact>
    Public Sub startOpensTheLauncherWithTwoPlayerChosen()
        Dim launcher As Form2 = Nothing
        ' Main runs the program's message loop and returns only after its windows close. This
        ' timer ticks inside that loop, closes the launcher once Two Player shows checked, and
        ' leaves it in launcher for the assertion.
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick,
            Sub()
                launcher = Application.OpenForms.OfType(Of Form2)().FirstOrDefault()
                If launcher IsNot Nothing AndAlso launcher.GameStyle2Player.Checked Then launcher.Close()
            End Sub
        timer.Start()
        Connect_4.My.MyApplication.Main({})
        timer.Dispose()
        Assert.StartsWith("Please select a game style you wish to play.", launcher.Label1.Text)
    End Sub

    ''' <summary>
    ''' Runs xdotool, which drives the program's windows as a user would, and returns its output.
    ''' </summary>
    Private Function xdotool(ByVal arguments As String) As String
        ' Output is redirected so it can be read, and ReadToEnd waits for xdotool to finish.
        Dim info As New ProcessStartInfo("xdotool", arguments) With {.UseShellExecute = False, .RedirectStandardOutput = True}
        Using tool = Process.Start(info)
            Return tool.StandardOutput.ReadToEnd().Trim()
        End Using
    End Function

    <Fact>
    Public Sub closeEndsTheProgramWithItsGameWindows()
        ' Window ids that existed before the program started are recorded, so windows() counts
        ' only the program's visible windows titled exactly "Connect 4".
        Dim others = xdotool("search --name .")
        Dim windows = Function() xdotool("search --onlyvisible --name ""^Connect 4$""").Split({vbLf}, StringSplitOptions.RemoveEmptyEntries).Except(others.Split()).ToArray()
        ' A separate mono process lets the test wait for the whole program to exit.
        Using program = Process.Start("mono", IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Connect4.exe"))
            Assert.True(waitFor(Function() windows().Length = 1))
            Dim launcher = windows()(0)
            ' The first click at this offset must open one game window (two matching windows). The
            ' second click must end the program, game window included, within five seconds.
            xdotool("mousemove --window " & launcher & " 189 156 click 1")
            Assert.True(waitFor(Function() windows().Length = 2))
            xdotool("mousemove --window " & launcher & " 48 156 click 1")
            Assert.True(program.WaitForExit(5000))
        End Using
    End Sub

    <Fact>
    Public Sub playOpensAnotherGameWindowEachTime()
        ' newGame leaves its launcher open, so Single finds it. A second Play must add a second
        ' Form1 while the launcher and the first game stay visible.
        Dim first = newGame()
        Dim launcher = Application.OpenForms.OfType(Of Form2)().Single()
        launcher.btnPlay.PerformClick()
        Assert.Equal(2, Application.OpenForms.OfType(Of Form1)().Count())
        Assert.True(launcher.Visible And first.Visible)
    End Sub

    <Fact>
    Public Sub openingWritesTheDiscsAndDrawsAnEmptyBoard()
        ' The disc images are deleted first, so the checks below prove that opening a game writes
        ' them again, each the size of a board cell.
        For Each name In {"clear.png", "yellow.png", "red.png"}
            IO.File.Delete(IO.Path.Combine(Application.StartupPath, name))
        Next
        ' Started from another folder, the discs still go next to the program.
        Dim folder = Environment.CurrentDirectory
        Environment.CurrentDirectory = IO.Path.GetTempPath()
        Dim frm = newGame()
        Environment.CurrentDirectory = folder
        For Each name In {"clear.png", "yellow.png", "red.png"}
            Using image = Drawing.Image.FromFile(IO.Path.Combine(Application.StartupPath, name))
                Assert.Equal(frm.PictureBox1.Size, image.Size)
            End Using
        Next
        ' board reads the centre pixel of each cell, so emptyBoard means no cell shows yellow or
        ' red.
        Assert.Equal(emptyBoard, board(frm))
        Assert.Equal("Player: 1", frm.lbPlayer.Text)
    End Sub

    <Fact>
    Public Sub dropsStackFromTheBottomAndPassTheTurn()
        Dim frm = newGame()
        ' Two drops in column 0 go yellow, then red, reading YR from the bottom, and it is player
        ' 1's turn again. One more drop passes the turn to player 2, shown in red.
        play(frm, "00")
        Assert.Equal("YR..... ....... ....... ....... ....... .......", board(frm))
        Assert.Equal("Player: 1", frm.lbPlayer.Text)
        Assert.Equal(Color.Yellow, frm.lbPlayer.ForeColor)
        play(frm, "5")
        Assert.Equal("Player: 2", frm.lbPlayer.Text)
        Assert.Equal(Color.Red, frm.lbPlayer.ForeColor)
    End Sub

    <Fact>
    Public Sub dropOnAFullColumnIsRefusedAndKeepsTheTurn()
        Dim frm = newGame()
        ' Seven drops fill column 0 as YRYRYRY, ending on yellow. The eighth drop is refused, and
        ' the turn stays with player 2.
        play(frm, "0000000")
        Assert.Equal("Cannot Add Here", play(frm, "0"))
        Assert.Equal("YRYRYRY ....... ....... ....... ....... .......", board(frm))
        Assert.Equal("Player: 2", frm.lbPlayer.Text)
    End Sub

    ''' <summary>
    ''' Each digit is a column. "0011223" puts yellow at the bottom of columns 0 to 3, and "0101010"
    ''' stacks four yellows in column 0. The 42-move draw fills all 6×7 cells.
    ''' </summary>
    <Theory>
    <InlineData("0011223", "Player 1 Has Won")>
    <InlineData("0101010", "Player 1 Has Won")>
    <InlineData("01122323353", "Player 1 Has Won")>
    <InlineData("54433232202", "Player 1 Has Won")>
    <InlineData("50101010", "Player 2 Has Won")>
    <InlineData("221513433041025235155124254420345411000330", "Draw!!!")>
    Public Sub fourInARowWinsAndAFullBoardIsADraw(ByVal moves As String, ByVal message As String)
        Dim frm = newGame()
        Assert.Equal(message, play(frm, moves))
        Assert.False(frm.Button1.Enabled Or frm.Button2.Enabled Or frm.Button3.Enabled Or frm.Button4.Enabled Or frm.Button5.Enabled Or frm.Button6.Enabled)
    End Sub

    <Fact>
    Public Sub resetClearsTheBoardAndEnablesTheButtons()
        Dim frm = newGame()
        play(frm, "0101010")
        frm.btnReset.PerformClick()
        Assert.Equal(emptyBoard, board(frm))
        Assert.True(frm.Button1.Enabled And frm.Button6.Enabled)
        Assert.Equal("Player: 2", frm.lbPlayer.Text)
    End Sub

    <Fact>
    Public Sub aboutTellsOfTheProgram()
        Dim frm = newGame()
        ' answer clicks About, presses the dialog's default button and returns its message.
        Assert.StartsWith("This Program was created", answer(AddressOf frm.btnAbout.PerformClick))
    End Sub

End Class
