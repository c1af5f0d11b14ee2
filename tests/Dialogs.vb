' Windows Forms tests share one message loop: they run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Test helpers: answer the modal dialogs that MsgBox, MessageBox and InputBox open, and let
''' the windows run until something has happened.
''' </summary>
Module Dialogs

    ''' <summary>
    ''' Runs action and presses the default button of every modal dialog it opens, as a user
    ''' would. Returns the message of the last one (for InputBox, its title).
    ''' </summary>
    Function answer(ByVal action As Action) As String
        Dim message As String = Nothing
        Dim timer As New Timer With {.Interval = 20}
        AddHandler timer.Tick,
            Sub()
                For Each f As Form In Application.OpenForms
                    If f.Modal Then
                        ' Mono's message box draws its text itself and keeps it in this field.
                        Dim text = f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                        message = If(text Is Nothing, f.Text, text.GetValue(f))
                        f.AcceptButton.PerformClick()
                        Exit For
                    End If
                Next
            End Sub
        timer.Start()
        action()
        timer.Dispose()
        Return message
    End Function

    ''' <summary>
    ''' Lets the windows run until condition holds, for five seconds at most.
    ''' </summary>
    Function waitFor(ByVal condition As Func(Of Boolean)) As Boolean
        Dim deadline = Now.AddSeconds(5)
        Do Until condition() OrElse Now > deadline
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop
        Return condition()
    End Function

    ''' <summary>
    ''' The board as shown: a column after another from the left, each from the bottom up, Y for
    ''' a yellow disc, R for a red one and . for an empty cell.
    ''' </summary>
    Function board(ByVal frm As Form1) As String
        Dim cells As String = ""
        For x As Integer = 0 To 5
            For y As Integer = 0 To 6
                Dim box As PictureBox = frm.Controls("PictureBox" & (x * 7 + y + 1))
                Dim centre As Integer = CType(box.Image, Bitmap).GetPixel(23, 23).ToArgb()
                cells &= If(centre = Color.Yellow.ToArgb(), "Y", If(centre = Color.Red.ToArgb(), "R", "."))
            Next
            cells &= " "
        Next
        Return cells.Trim()
    End Function

    Public Const emptyBoard As String = "....... ....... ....... ....... ....... ......."

    ''' <summary>
    ''' Clicks the Drop buttons of the columns in moves, one digit a column, and returns the
    ''' message of the last dialog.
    ''' </summary>
    Function play(ByVal frm As Form1, ByVal moves As String) As String
        Dim buttons() As Button = {frm.Button1, frm.Button2, frm.Button3, frm.Button4, frm.Button5, frm.Button6}
        Return answer(Sub()
                          For Each c As Char In moves
                              buttons(Val(c)).PerformClick()
                          Next
                      End Sub)
    End Function

    Sub closeAll()
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            f.Close()
        Next
    End Sub

End Module
