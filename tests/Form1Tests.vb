'Form1 as the program joins it: its own buttons clicked, and the rules New Game rests on, with fixed boards.
Public Class Form1Tests

    Private Shared Function ShownForm() As Form1
        Dim f As New Form1
        f.Show()
        Return f
    End Function

    <Fact>
    Public Sub NewGameFillsTheBoardAndJudgesIt()
        Dim f = ShownForm()
        Dim marks = ""
        'Five games fill 45 squares at random: all alike would come once in 2^44.
        For game = 1 To 5
            f.btnNewGame.PerformClick()
            For i = 0 To 2
                For j = 0 To 2
                    Dim mark = f.Controls("lbl" & i & j).Text
                    Assert.Contains(mark, {"O", "X"})
                    marks &= mark
                Next
            Next
            Assert.Contains(f.lblWinner.Text, {"O Wins!", "X Wins!", "It's a Tie!"})
            Assert.Equal(BorderStyle.Fixed3D, f.lblWinner.BorderStyle)
        Next
        Assert.Contains("O", marks)
        Assert.Contains("X", marks)
        f.Close()
    End Sub

    <Fact>
    Public Sub ExitClosesTheForm()
        Dim f = ShownForm()
        f.btnExit.PerformClick()
        Assert.True(f.IsDisposed)
    End Sub

    'Sets the board row by row, then shows and judges it as New Game does.
    Private Shared Function Judge(f As Form1, ParamArray rows As String()) As String
        Dim board(2, 2) As Integer
        For i = 0 To 2
            For j = 0 To 2
                board(i, j) = If(rows(i)(j) = "X"c, 1, 0)
            Next
        Next
        Dim flags = BindingFlags.Instance Or BindingFlags.NonPublic
        GetType(Form1).GetField("board", flags).SetValue(f, board)
        GetType(Form1).GetMethod("displayBoard", flags).Invoke(f, Nothing)
        GetType(Form1).GetMethod("displayWinner", flags).Invoke(f, Nothing)
        Return f.lblWinner.Text
    End Function

    <Fact>
    Public Sub BoardShowsZeroAsOAndOneAsX()
        Dim f = ShownForm()
        Judge(f, "OXO", "XOX", "XXO")
        Assert.Equal("O", f.lbl00.Text)
        Assert.Equal("X", f.lbl01.Text)
        Assert.Equal("X", f.lbl12.Text)
        Assert.Equal("X", f.lbl20.Text)
        Assert.Equal("O", f.lbl22.Text)
        f.Close()
    End Sub

    <Fact>
    Public Sub EachKindOfLineWinsAndBothOrNoneTie()
        Dim f = ShownForm()
        Assert.Equal("O Wins!", Judge(f, "OOO", "XXO", "OXX")) 'row
        Assert.Equal("X Wins!", Judge(f, "XOO", "XOX", "XXO")) 'column
        Assert.Equal("O Wins!", Judge(f, "OXX", "XOO", "XXO")) 'diagonal
        Assert.Equal("X Wins!", Judge(f, "OOX", "OXO", "XOO")) 'other diagonal
        Assert.Equal("It's a Tie!", Judge(f, "XXX", "OXO", "OOO"))
        Assert.Equal("It's a Tie!", Judge(f, "OXO", "OXX", "XOO"))
        f.Close()
    End Sub
End Class
