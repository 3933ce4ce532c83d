Public Class Form1

    'private class nesting board and random number generator
    Dim board(2, 2) As Integer
    Dim r As New Random

    'generate random 0 or 1
    Private Function getRandom() As Integer
        Return r.Next(2) '0 or 1
    End Function

    'loops and random integers generate a 3x3 board using nested arrays
    Private Sub generateBoardMemory()
        For i As Integer = 0 To 2
            For j As Integer = 0 To 2
                board(i, j) = getRandom()
            Next
        Next
    End Sub

    'board 0 represents "O" and board 1 represents "X"
    Private Sub displayBoard()
        Dim c As Label
        For i As Integer = 0 To 2
            For j As Integer = 0 To 2
                ' Labels are found by name, e.g. i=1, j=2 gives "lbl12"; renaming one makes the
                ' lookup return Nothing and the next line throw.
                c = CType(Me.Controls.Item("lbl" & i.ToString & j.ToString), Label)
                If board(i, j) = 0 Then
                    c.Text = "O"
                Else
                    c.Text = "X"
                End If
            Next
        Next
    End Sub

    'display winner using nested arrays and conditional statements
    Private Sub displayWinner()
        Dim oWins As Boolean = False
        Dim xWins As Boolean = False
        '3 horizontal rows and 3 vertical columns
        For i As Integer = 0 To 2
            If board(i, 0) = board(i, 1) And board(i, 1) = board(i, 2) Then
                If board(i, 0) = 0 Then
                    oWins = True
                Else
                    xWins = True
                End If
            End If

            If board(0, i) = board(1, i) And board(1, i) = board(2, i) Then
                If board(0, i) = 0 Then
                    oWins = True
                Else
                    xWins = True
                End If
            End If
        Next

        '2 diagonal rows
        If board(0, 0) = board(1, 1) And board(1, 1) = board(2, 2) Then
            If (board(0, 0) = 0) Then
                oWins = True
            Else
                xWins = True
            End If
        End If

        If board(0, 2) = board(1, 1) And board(1, 1) = board(2, 0) Then
            If (board(0, 2) = 0) Then
                oWins = True
            Else
                xWins = True
            End If
        End If

        ' The border appears only after a game has been judged.
        lblWinner.BorderStyle = BorderStyle.Fixed3D
        ' Every square is filled, so both can be set; that case, like no line, reports a tie.
        If oWins = True And xWins = False Then
            lblWinner.Text = "O Wins!"
        ElseIf oWins = False And xWins = True Then
            lblWinner.Text = "X Wins!"
        Else
            lblWinner.Text = "It's a Tie!"
        End If
    End Sub

    Private Sub btnNewGame_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnNewGame.Click
        ' Fill the board before showing and judging it; until the first click it holds only 0s.
        generateBoardMemory()
        displayBoard()
        displayWinner()
    End Sub

    Private Sub btnExit_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnExit.Click
        Me.Close()
    End Sub
End Class
