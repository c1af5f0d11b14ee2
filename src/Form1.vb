''' <summary>
''' Runs a Connect Four game on a board of six columns and seven rows, held in grid as 0 for empty
''' and 1 or 2 for a player's disc. A column click goes through dropDisc, which stacks the disc with
''' addToGrid, redraws with writeGrid, tests for four in a row with checkWin and hands the move over
''' with swopPlayers. In a network game, netTimer feeds one-byte moves from the other window into
''' the same dropDisc and resetGame. Load must set path before the first redraw.
''' </summary>
Public Class Form1

    'Grid Coordinate System
    'X  1  2  3  4  5  6
    'Y             <- begin first to add to grid
    '1
    '2
    '3
    '4
    '5
    '6

    Dim grid(5, 6)
    ''' <summary>
    ''' Folder beside the program where the three disc images are created, and from which writeGrid
    ''' reads them back.
    ''' </summary>
    Dim path As String
    ''' <summary>
    ''' The player to move, 1 or 2. Only swopPlayers changes it, so resetGame keeps whoever is next.
    ''' </summary>
    Dim turn As Integer = 1
    ''' <summary>
    ''' "TwoPlayer", "NetServer" or "NetClient", as Form2 hands it in.
    ''' </summary>
    Dim gameStyle As String
    ''' <summary>
    ''' The TCP port of a network game.
    ''' </summary>
    Const port As Integer = 4004
    ''' <summary>
    ''' The byte sent for Reset; a drop is sent as its column, 0 to 5.
    ''' </summary>
    Const resetMove As Integer = 255
    ''' <summary>
    ''' Set only on the server, where it waits for the one client of the game.
    ''' </summary>
    Dim listener As Net.Sockets.TcpListener
    ''' <summary>
    ''' The live connection. It stays Nothing in a two-player game and until a network peer
    ''' connects, and the handlers test it to decide whether moves are sent or accepted.
    ''' </summary>
    Dim client As Net.Sockets.TcpClient
    ''' <summary>
    ''' The player this window plays in a network game: 1 on the server, 2 on the client.
    ''' </summary>
    Dim myPlayer As Integer
    ''' <summary>
    ''' WithEvents is what lets netTimer_Tick be wired with Handles. The timer is started only by
    ''' startNetwork.
    ''' </summary>
    Dim WithEvents netTimer As New Timer

    ''' <summary>
    ''' gameStyle is stored here, before Load runs, because startNetwork reads it during Load.
    ''' </summary>
    Public Sub New(ByVal gameStyle As String)
        InitializeComponent()
        Me.gameStyle = gameStyle
    End Sub

    ''' <summary>
    ''' Each image is drawn at the size of PictureBox1 but saved only when its file is missing, so
    ''' an existing file is reused as it is. resetGame then draws the empty board before
    ''' startNetwork, whose client prompt and connect hold up the window until they finish.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        'set path
        path = Application.StartupPath


        'generate png's
        Dim inFoYellow As New IO.FileInfo(IO.Path.Combine(path, "yellow.png"))
        Dim inFoRed As New IO.FileInfo(IO.Path.Combine(path, "red.png"))
        Dim inFoClear As New IO.FileInfo(IO.Path.Combine(path, "clear.png"))

        'clear image
        If inFoClear.Exists = False Then
            ' Each image is a blue square covered by a filled circle: black for an empty cell,
            ' yellow for player 1 and red for player 2. This matches the index order writeGrid
            ' uses.
            Dim bmp As New Bitmap(PictureBox1.Width, PictureBox1.Height)
            With bmp
                Dim G As Graphics = Graphics.FromImage(bmp)
                Dim SolidBrush As SolidBrush
                SolidBrush = New SolidBrush(System.Drawing.Color.Blue)
                Dim r As New Rectangle(0, 0, bmp.Width, bmp.Height)
                G.FillRectangle(SolidBrush, r)

                With bmp
                    G = Graphics.FromImage(bmp)
                    G.FillEllipse(New SolidBrush(System.Drawing.Color.Black), 0, 0, bmp.Width, bmp.Height)
                End With

            End With
            bmp.Save(IO.Path.Combine(path, "clear.png"))
        End If


        'yellow image
        If inFoYellow.Exists = False Then
            Dim bmp As New Bitmap(PictureBox1.Width, PictureBox1.Height)
            With bmp
                Dim G As Graphics = Graphics.FromImage(bmp)
                Dim SolidBrush As SolidBrush
                SolidBrush = New SolidBrush(System.Drawing.Color.Blue)
                Dim r As New Rectangle(0, 0, bmp.Width, bmp.Height)
                G.FillRectangle(SolidBrush, r)

                With bmp
                    G = Graphics.FromImage(bmp)
                    G.FillEllipse(New SolidBrush(System.Drawing.Color.Yellow), 0, 0, bmp.Width, bmp.Height)
                End With

            End With
            bmp.Save(IO.Path.Combine(path, "yellow.png"))
        End If


        'red image
        If inFoRed.Exists = False Then
            Dim bmp As New Bitmap(PictureBox1.Width, PictureBox1.Height)
            With bmp
                Dim G As Graphics = Graphics.FromImage(bmp)
                Dim SolidBrush As SolidBrush
                SolidBrush = New SolidBrush(System.Drawing.Color.Blue)
                Dim r As New Rectangle(0, 0, bmp.Width, bmp.Height)
                G.FillRectangle(SolidBrush, r)

                With bmp
                    G = Graphics.FromImage(bmp)
                    G.FillEllipse(New SolidBrush(System.Drawing.Color.Red), 0, 0, bmp.Width, bmp.Height)
                End With

            End With
            bmp.Save(IO.Path.Combine(path, "red.png"))
        End If

        'set grid
        resetGame()
        startNetwork()

    End Sub

    ''' <summary>
    ''' Turns the six drop buttons back on after endGame, then clears and redraws the board. turn is
    ''' left unchanged.
    ''' </summary>
    Public Sub resetGame()
        Button1.Enabled = True
        Button2.Enabled = True
        Button3.Enabled = True
        Button4.Enabled = True
        Button5.Enabled = True
        Button6.Enabled = True
        resetGrid()
        writeGrid()
    End Sub

    Public Sub resetGrid()
        ' GetUpperBound gives 5 and 6, so all 42 cells are set to 0 (empty).
        For x As Integer = 0 To grid.GetUpperBound(0)
            For y As Integer = 0 To grid.GetUpperBound(1)
                grid(x, y) = 0
            Next
        Next
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click, Button2.Click, Button3.Click, Button4.Click, Button5.Click, Button6.Click
        ' The button Tag holds the column number as text ("0" to "5"). It is converted late-bound
        ' to the Integer column index. In a network game a Drop counts only on this window's own
        ' turn, once the other side is connected.
        If gameStyle <> "TwoPlayer" AndAlso (client Is Nothing OrElse turn <> myPlayer) Then Return
        dropDisc(sender.tag)
    End Sub

    ''' <summary>
    ''' Drops the disc of the player to move into column x, for a Drop here or a move from the
    ''' other window of a network game; this window's own moves are sent to the other window.
    ''' </summary>
    Public Sub dropDisc(ByVal x As Integer)
        ' addToGrid returns False for a full column, and then nothing is sent, drawn or swapped.
        If addToGrid(x) = True Then
            ' This runs before swopPlayers, so turn still names the mover. A local move matches
            ' myPlayer and is sent as one byte. A move read from the peer does not match and is
            ' not echoed back. In a two-player game client is Nothing and nothing is sent.
            If client IsNot Nothing And turn = myPlayer Then client.GetStream().WriteByte(x)
            writeGrid()
            ' Each checkWin call scans the whole board again. It returns 1 or 2 for a winner and
            ' -1 for a full board with no winner. Any non-zero result also disables the buttons
            ' through endGame.
            If checkWin() = 1 Then
                MsgBox("Player 1 Has Won")
            ElseIf checkWin() = 2 Then
                MsgBox("Player 2 Has Won")
            ElseIf checkWin() = -1 Then
                MsgBox("Draw!!!")
            End If

            ' The turn passes on even after a win, so the other player moves first after a reset.
            swopPlayers()
        End If
    End Sub



    Public Sub writeGrid()
        lbPlayer.Text = "Player: " & turn

        ' The three images are loaded from disk on the first redraw and kept for the next ones.
        Static myArray(2) As Image
        If myArray(0) Is Nothing Then
            myArray(0) = Image.FromFile(IO.Path.Combine(path, "clear.png"))
            myArray(1) = Image.FromFile(IO.Path.Combine(path, "yellow.png"))
            myArray(2) = Image.FromFile(IO.Path.Combine(path, "red.png"))
        End If

        ' The cell value 0, 1 or 2 indexes the image directly. Boxes run column by column as
        ' PictureBox(1 + 7*x + y); for example, grid(2, 3) is PictureBox18.
        PictureBox1.Image = myArray(grid(0, 0))
        PictureBox2.Image = myArray(grid(0, 1))
        PictureBox3.Image = myArray(grid(0, 2))
        PictureBox4.Image = myArray(grid(0, 3))
        PictureBox5.Image = myArray(grid(0, 4))
        PictureBox6.Image = myArray(grid(0, 5))
        PictureBox7.Image = myArray(grid(0, 6))

        PictureBox8.Image = myArray(grid(1, 0))
        PictureBox9.Image = myArray(grid(1, 1))
        PictureBox10.Image = myArray(grid(1, 2))
        PictureBox11.Image = myArray(grid(1, 3))
        PictureBox12.Image = myArray(grid(1, 4))
        PictureBox13.Image = myArray(grid(1, 5))
        PictureBox14.Image = myArray(grid(1, 6))

        PictureBox15.Image = myArray(grid(2, 0))
        PictureBox16.Image = myArray(grid(2, 1))
        PictureBox17.Image = myArray(grid(2, 2))
        PictureBox18.Image = myArray(grid(2, 3))
        PictureBox19.Image = myArray(grid(2, 4))
        PictureBox20.Image = myArray(grid(2, 5))
        PictureBox21.Image = myArray(grid(2, 6))

        PictureBox22.Image = myArray(grid(3, 0))
        PictureBox23.Image = myArray(grid(3, 1))
        PictureBox24.Image = myArray(grid(3, 2))
        PictureBox25.Image = myArray(grid(3, 3))
        PictureBox26.Image = myArray(grid(3, 4))
        PictureBox27.Image = myArray(grid(3, 5))
        PictureBox28.Image = myArray(grid(3, 6))

        PictureBox29.Image = myArray(grid(4, 0))
        PictureBox30.Image = myArray(grid(4, 1))
        PictureBox31.Image = myArray(grid(4, 2))
        PictureBox32.Image = myArray(grid(4, 3))
        PictureBox33.Image = myArray(grid(4, 4))
        PictureBox34.Image = myArray(grid(4, 5))
        PictureBox35.Image = myArray(grid(4, 6))

        PictureBox36.Image = myArray(grid(5, 0))
        PictureBox37.Image = myArray(grid(5, 1))
        PictureBox38.Image = myArray(grid(5, 2))
        PictureBox39.Image = myArray(grid(5, 3))
        PictureBox40.Image = myArray(grid(5, 4))
        PictureBox41.Image = myArray(grid(5, 5))
        PictureBox42.Image = myArray(grid(5, 6))

    End Sub

    ''' <summary>
    ''' The label color follows the disc of the player now to move: red for 2, yellow for 1.
    ''' </summary>
    Public Sub swopPlayers()
        If turn = 1 Then
            turn = 2
            lbPlayer.ForeColor = Color.Red
        Else
            turn = 1
            lbPlayer.ForeColor = Color.Yellow
        End If
        lbPlayer.Text = "Player: " & turn
    End Sub

    Public Function addToGrid(ByVal x As Integer) As Boolean
        ' Discs stack from y = 0 upward, so a taken cell at y = 6 means the column is full. x must
        ' be 0 to 5.
        If grid(x, 6) <> 0 Then
            MsgBox("Cannot Add Here")
            Return False
        ElseIf grid(x, 0) = 0 Then
            grid(x, 0) = turn
            Return True
        End If

        ' This is reached only when y = 0 is taken. The scan down finds the highest disc and
        ' places the new one above it. Example: with discs at y = 0 and 1, the first non-zero cell
        ' from 5 is y = 1, so the disc goes to y = 2.
        For y As Integer = 5 To 0 Step -1
            If grid(x, y) <> 0 Then
                grid(x, y + 1) = turn
                Return True
            End If
        Next

        Return False

    End Function

    ''' <summary>
    ''' Checks every four-cell line in all four directions. Start cells are limited so the far cell
    ''' stays inside the grid. If several lines match, the last one found sets the result.
    ''' </summary>
    Public Function checkWin() As Integer
        Dim returnPlayer As Integer = 0
        'horizontal
        For y As Integer = 0 To grid.GetUpperBound(1)
            ' x stops at 2 so that x + 3 reaches column 5.
            For x As Integer = 0 To grid.GetUpperBound(0) - 3
                If grid(x, y) <> 0 Then
                    If grid(x, y) = grid(x + 1, y) Then
                        If grid(x, y) = grid(x + 2, y) Then
                            If grid(x, y) = grid(x + 3, y) Then
                                returnPlayer = grid(x, y)
                            End If
                        End If
                    End If
                End If
            Next
        Next
        'vertical
        For y As Integer = 0 To grid.GetUpperBound(1) - 3
            ' y runs 0 to 3 here, so y + 3 reaches the top row 6.
            For x As Integer = 0 To grid.GetUpperBound(0)
                If grid(x, y) <> 0 Then
                    If grid(x, y) = grid(x, y + 1) Then
                        If grid(x, y) = grid(x, y + 2) Then
                            If grid(x, y) = grid(x, y + 3) Then
                                returnPlayer = grid(x, y)
                            End If
                        End If
                    End If
                End If
            Next
        Next
        'Forward-Slash
        For y As Integer = 0 To grid.GetUpperBound(1) - 3
            For x As Integer = 0 To grid.GetUpperBound(0) - 3
                If grid(x, y) <> 0 Then
                    ' Rises to the right, from (x, y) to (x + 3, y + 3).
                    If grid(x, y) = grid(x + 1, y + 1) Then
                        If grid(x, y) = grid(x + 2, y + 2) Then
                            If grid(x, y) = grid(x + 3, y + 3) Then
                                returnPlayer = grid(x, y)
                            End If
                        End If
                    End If
                End If
            Next
        Next
        'back-Slash
        For y As Integer = grid.GetUpperBound(1) To 3 Step -1
            ' y runs down from 6 to 3, so y - 3 never drops below 0. Example: discs at (0, 3), (1,
            ' 2), (2, 1) and (3, 0) are found from x = 0, y = 3.
            For x As Integer = 0 To grid.GetUpperBound(0) - 3
                If grid(x, y) <> 0 Then
                    If grid(x, y) = grid(x + 1, y - 1) Then
                        If grid(x, y) = grid(x + 2, y - 2) Then
                            If grid(x, y) = grid(x + 3, y - 3) Then
                                returnPlayer = grid(x, y)
                            End If
                        End If
                    End If
                End If
            Next
        Next

        'draw
        If returnPlayer = 0 And grid(0, 6) <> 0 And grid(1, 6) <> 0 And grid(2, 6) <> 0 And grid(3, 6) <> 0 And grid(4, 6) <> 0 And grid(5, 6) <> 0 Then
            ' Discs stack from the bottom, so a full top row means all 42 cells are taken.
            returnPlayer = -1
        End If

        If returnPlayer <> 0 Then
            endGame()
        End If

        Return returnPlayer

    End Function

    ''' <summary>
    ''' Disables only the drop buttons. Reset stays available to start a new game.
    ''' </summary>
    Public Sub endGame()
        Button1.Enabled = False
        Button2.Enabled = False
        Button3.Enabled = False
        Button4.Enabled = False
        Button5.Enabled = False
        Button6.Enabled = False
    End Sub

    Private Sub btnReset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReset.Click
        ' The reset byte tells the peer to clear its board too. A reset received in netTimer_Tick
        ' calls resetGame directly and is not sent back.
        resetGame()
        If client IsNot Nothing Then client.GetStream().WriteByte(resetMove)
    End Sub

    ''' <summary>
    ''' The server listens for the other player; the client asks for the server's address and
    ''' joins it. netTimer then takes the connection and the other side's moves.
    ''' </summary>
    Public Sub startNetwork()
        If gameStyle = "NetServer" Then
            ' The server plays 1 and moves first, because turn starts at 1. It listens on every
            ' local address at port.
            myPlayer = 1
            listener = New Net.Sockets.TcpListener(Net.IPAddress.Any, port)
            listener.Start()
        ElseIf gameStyle = "NetClient" Then
            myPlayer = 2
            ' The prompt and the TcpClient constructor both block the window until they finish.
            Dim address As String = InputBox("Server address:", "Connect 4", "localhost")
            Try
                client = New Net.Sockets.TcpClient(address, port)
            Catch ex As Exception
                MsgBox("Cannot connect to " & address)
                ' Closed once Load is over: Mono ignores a Close during Load.
                BeginInvoke(New MethodInvoker(AddressOf Close))
                Return
            End Try
        Else
            ' A two-player game needs no timer or connection.
            Return
        End If
        ' Polling on a Windows Forms timer keeps every socket read and board change on the UI
        ' thread.
        netTimer.Interval = 100
        netTimer.Start()
    End Sub

    Private Sub netTimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles netTimer.Tick
        If client Is Nothing Then
            ' Pending lets the tick return at once instead of blocking in AcceptTcpClient.
            If Not listener.Pending() Then Return
            ' Only the first client plays: the listener stops, and later ones are refused.
            client = listener.AcceptTcpClient()
            listener.Stop()
        End If
        ' Available > 0 keeps ReadByte from waiting. The loop applies every byte that has arrived,
        ' in order.
        Do While client.Available > 0
            Dim move As Integer = client.GetStream().ReadByte()
            If move = resetMove Then
                resetGame()
            Else
                dropDisc(move)
            End If
        Loop
    End Sub

    Private Sub Form1_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' The timer is stopped first so that no tick reads from the closed client.
        netTimer.Stop()
        If client IsNot Nothing Then client.Close()
        If listener IsNot Nothing Then listener.Stop()
    End Sub
    ''' <summary>
    ''' Shows a fixed About message and changes no game state.
    ''' </summary>
    Private Sub btnAbout_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAbout.Click
        MessageBox.Show("This Program was created out of pure bordom..." & vbCrLf & "If you like this program please visit my site at http://games.example" & vbCrLf & "Thanks for using Sample Porgrams, Sam :)", "About Connect 4", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)

    End Sub
End Class
