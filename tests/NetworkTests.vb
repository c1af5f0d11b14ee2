''' <summary>
''' Network games: a server window and a client window in this process, on this machine.
''' </summary>
Public Class NetworkTests
    Implements IDisposable

    Public Sub Dispose() Implements IDisposable.Dispose
        closeAll()
    End Sub

    ''' <summary>
    ''' Opens a network game window from the launcher; the client's InputBox is answered with
    ''' the address it offers, localhost. message is that of the last dialog.
    ''' </summary>
    Private Function newGame(ByVal server As Boolean, Optional ByRef message As String = Nothing) As Form1
        Dim launcher As New Form2
        launcher.Show()
        launcher.GameStyleNetServer.Checked = server
        launcher.GameStyleNetClient.Checked = Not server
        message = answer(AddressOf launcher.btnPlay.PerformClick)
        Return Application.OpenForms.OfType(Of Form1)().LastOrDefault()
    End Function

    ''' <summary>
    ''' Drops the server's first disc in column 0 as soon as it counts, that is once the server
    ''' has taken the client, and waits until the client's board shows it.
    ''' </summary>
    Private Sub firstDrop(ByVal server As Form1, ByVal client As Form1)
        Assert.True(waitFor(Function()
                                server.Button1.PerformClick()
                                Return board(server) <> emptyBoard
                            End Function))
        Assert.True(waitFor(Function() board(client) = "Y...... ....... ....... ....... ....... ......."))
    End Sub

    <Fact>
    Public Sub dropsFromBothSidesShowOnBothBoards()
        Dim server = newGame(True)
        Dim client = newGame(False)
        firstDrop(server, client)
        Assert.Equal("Player: 2", client.lbPlayer.Text)
        client.Button2.PerformClick()
        Assert.True(waitFor(Function() board(server) = "Y...... R...... ....... ....... ....... ......."))
        Assert.Equal(board(server), board(client))
        Assert.Equal("Player: 1", server.lbPlayer.Text)
        Assert.Equal(Color.Yellow, server.lbPlayer.ForeColor)
    End Sub

    <Fact>
    Public Sub dropBeforeTheClientJoinsOrOutOfTurnChangesNothing()
        Dim server = newGame(True)
        server.Button1.PerformClick()
        Assert.Equal(emptyBoard, board(server))
        Dim client = newGame(False)
        client.Button4.PerformClick()
        Assert.Equal(emptyBoard, board(client))
        Assert.Equal("Player: 1", client.lbPlayer.Text)
        firstDrop(server, client)
        server.Button4.PerformClick()
        Assert.Equal("Y...... ....... ....... ....... ....... .......", board(server))
    End Sub

    <Fact>
    Public Sub resetOnOneSideClearsTheOther()
        Dim server = newGame(True)
        Dim client = newGame(False)
        firstDrop(server, client)
        client.btnReset.PerformClick()
        Assert.True(waitFor(Function() board(server) = emptyBoard))
    End Sub

    <Fact>
    Public Sub closingAServerWindowLetsANewOneListen()
        newGame(True).Close()
        Dim server = newGame(True)
        Dim client = newGame(False)
        firstDrop(server, client)
    End Sub

    <Fact>
    Public Sub clientWithNobodyListeningSaysSoAndCloses()
        Dim message As String = Nothing
        newGame(False, message)
        Assert.Equal("Cannot connect to localhost", message)
        Assert.True(waitFor(Function() Not Application.OpenForms.OfType(Of Form1)().Any()))
        Assert.True(Application.OpenForms.OfType(Of Form2)().Single().Visible)
    End Sub

End Class
