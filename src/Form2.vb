''' <summary>
''' Start menu: the chosen radio button is turned into a game-style string, and a new Form1 is
''' opened with it; another button ends the program.
''' </summary>
Public Class Form2

    ''' <summary>
    ''' End stops the whole program at once, not just this form.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        End
    End Sub

    Private Sub btnPlay_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPlay.Click
        Dim gameStyle As String

        ' If no radio button is checked, gameStyle stays Nothing when it is passed to Form1.
        If GameStyle2Player.Checked Then
            gameStyle = "TwoPlayer"
        ElseIf GameStyleNetServer.Checked Then
            gameStyle = "NetServer"
        ElseIf GameStyleNetClient.Checked Then
            gameStyle = "NetClient"
        End If

        ' Each click opens a separate Form1, and this form stays open.
        Dim frm As New Form1(gameStyle)
        frm.Show()
    End Sub


    Private Sub SplitContainer1_SplitterMoved(ByVal sender As System.Object, ByVal e As System.Windows.Forms.SplitterEventArgs) Handles SplitContainer1.SplitterMoved

    End Sub

    Private Sub Form2_Disposed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Disposed

    End Sub
End Class
