''' <summary>
''' Plays one round of rock-paper-scissors per click by comparing a random computer throw with the
''' checked radio button, showing the result and redisplaying running totals kept in form fields.
''' </summary>
Public Class Form1
    ''' <summary>
    ''' These three counters start at zero, keep their values across clicks and are never reset in
    ''' this class.
    ''' </summary>
    Dim Player As Integer
    Dim Draw As Integer
    Dim Computer As Integer

    Private Sub btnGo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGo.Click

        Randomize()
        ' Rnd gives a value in [0, 1), so 3 * Rnd() + 1 lies in [1, 4) and Int truncates it to 1,
        ' 2 or 3; for example, 0.7 gives 3.1, which becomes 3.
        Dim ComputerPlayer As Integer = Int((3 * Rnd()) + 1)


        ' The label texts show that 1 is Rock, 2 is Paper and 3 is Scissors.
        Select Case ComputerPlayer
            Case 1
                ' If no radio button is checked, no branch runs and no counter changes, but the
                ' score labels below are still refreshed.
                If RadRock.Checked Then
                    lblComputerWinner.Text = "Computer throws Rock. It's A Draw!"
                    Draw = Draw + 1
                ElseIf RadPaper.Checked Then
                    lblComputerWinner.Text = "Computer throws rock. You Win!"
                    Player = Player + 1
                ElseIf radScissors.Checked Then
                    lblComputerWinner.Text = "Computer throws Rock. Computer Wins!"
                    Computer = Computer + 1
                End If
            Case 2
                If RadRock.Checked Then
                    lblComputerWinner.Text = "Computer Throws Paper. Computer Wins!"
                    Computer = Computer + 1
                ElseIf RadPaper.Checked Then
                    lblComputerWinner.Text = "Computer Throws Paper. Its A Draw!"
                    Draw = Draw + 1
                ElseIf radScissors.Checked Then
                    lblComputerWinner.Text = "Computer Throws Paper. You Win!"
                    Player = Player + 1
                End If
            Case 3
                If radScissors.Checked Then
                    lblComputerWinner.Text = "Computer Throws Scissors. Its A Draw!"
                    Draw = Draw + 1
                ElseIf RadPaper.Checked Then
                    lblComputerWinner.Text = "Computer Throws Scissors. Computer Wins!"
                    Computer = Computer + 1
                ElseIf RadRock.Checked Then
                    lblComputerWinner.Text = "Computer Throws Scissors. You Win!"
                    Player = Player + 1
                End If
        End Select
        lblComputerScore.Text = Computer
        lblPlayerScore.Text = Player
        lblDrawScore.Text = Draw

    End Sub
End Class
