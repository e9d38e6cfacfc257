''' <summary>
''' Drives the program as a player does: Form1 shown, controls found by their names on it,
''' Go! clicked through the button.
''' </summary>
Public Class GameTests

    ''' <summary>
    ''' Searches only the form's direct controls, and Single throws unless exactly one control has
    ''' the name, so a renamed or nested control fails here.
    ''' </summary>
    Private Shared Function Find(Of T As Control)(ByVal form As Form, ByVal name As String) As T
        Return DirectCast(form.Controls.Find(name, False).Single(), T)
    End Function

    ''' <summary>
    ''' Order is player, computer, draw, matching the winner index used below.
    ''' </summary>
    Private Shared Function Totals(ByVal form As Form) As Integer()
        Return {CInt(Find(Of Label)(form, "lblPlayerScore").Text),
                CInt(Find(Of Label)(form, "lblComputerScore").Text),
                CInt(Find(Of Label)(form, "lblDrawScore").Text)}
    End Function

    <Fact>
    Public Sub TheProgramOpensForm1AndEndsWhenItCloses()
        Dim failure As Exception = Nothing
        ' Windows Forms needs an STA thread, so the entry point runs on its own thread and any
        ' exception it throws is kept for the final check.
        Dim main As New Thread(Sub()
                                   Try
                                       GetType(Form1).Assembly.EntryPoint.Invoke(Nothing, {New String() {}})
                                   Catch ex As Exception
                                       failure = ex
                                   End Try
                               End Sub)
        main.SetApartmentState(ApartmentState.STA)
        main.Start()
        Dim shown As Form = Nothing
        ' Waits up to 200 tries of 100 ms, about 20 seconds, for the first open form to be shown.
        For i = 1 To 200
            If Application.OpenForms.Count > 0 Then shown = Application.OpenForms(0)
            If shown IsNot Nothing AndAlso shown.IsHandleCreated AndAlso shown.Visible Then Exit For
            Thread.Sleep(100)
        Next
        Assert.IsType(Of Form1)(shown)
        Assert.Equal("Rock,Paper,Scissors", shown.Text)
        ' Close runs on the form's own thread through Invoke, which should let the entry point
        ' return within the 20-second Join.
        shown.Invoke(New MethodInvoker(AddressOf shown.Close))
        Assert.True(main.Join(20000), "the entry point did not return")
        Assert.Null(failure)
    End Sub

    <Fact>
    Public Sub EachRoundScoresTheWinnerByTheRules()
        Dim throws = {"Rock", "Paper", "Scissors"}
        ' beats(i) is the throw that throws(i) defeats, so Rock beats Scissors.
        Dim beats = {"Scissors", "Rock", "Paper"}
        Using form As New Form1()
            form.Show()
            Dim result = Find(Of Label)(form, "lblComputerWinner")
            Dim expected = {0, 0, 0}
            For player = 0 To 2
                Find(Of RadioButton)(form, {"RadRock", "RadPaper", "radScissors"}(player)).Checked = True
                For round = 1 To 30
                    Find(Of Button)(form, "btnGo").PerformClick()
                    Dim computer = Array.FindIndex(throws, Function(t) result.Text.StartsWith("Computer throws " & t & ".", StringComparison.OrdinalIgnoreCase))
                    Assert.True(computer >= 0, result.Text)
                    ' The winner index is 2 for a draw, 0 for the player and 1 for the computer.
                    ' For example, with player Paper (1) and computer Rock (0), beats(1) is
                    ' "Rock", which equals throws(0), so the index is 0 and the text ends "You
                    ' Win!".
                    Dim winner = If(player = computer, 2, If(beats(player) = throws(computer), 0, 1))
                    Assert.EndsWith({"You Win!", "Computer Wins!", "Draw!"}(winner), result.Text)
                    expected(winner) += 1
                    Assert.Equal(expected, Totals(form))
                Next
            Next

            ' Go! with no throw picked scores nothing and leaves the result line as it was.
            Find(Of RadioButton)(form, "radScissors").Checked = False
            Dim before = result.Text
            Find(Of Button)(form, "btnGo").PerformClick()
            Assert.Equal(before, result.Text)
            Assert.Equal(expected, Totals(form))
        End Using
    End Sub
End Class
