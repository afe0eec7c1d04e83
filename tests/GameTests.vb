Public Class GameTests

    ' Clicks a start window button and returns the game window it opens.
    Private Shared Function StartGame(ByVal button As Func(Of frmStartForm, Button)) As frmMainGame
        StateGame.My.MyProject.Forms.frmStartForm.Show()
        button(StateGame.My.MyProject.Forms.frmStartForm).PerformClick()
        Return StateGame.My.MyProject.Forms.frmMainGame
    End Function

    Private Shared Sub CloseAll()
        StateGame.My.MyProject.Forms.frmMainGame.Close()
        StateGame.My.MyProject.Forms.frmStartForm.Close()
    End Sub

    <Fact>
    Public Sub GuessStatesAsksForTheStateOfACapital()
        Dim game = StartGame(Function(f) f.btStates)
        Try
            Assert.True(game.Visible)
            Assert.Contains(game.lblQuestion.Text, capitals.Select(Function(c) "In what state is the capital of " & c & " located in"))
            Assert.Equal(states, game.cmbAnswer.Items.Cast(Of String)())
        Finally
            CloseAll()
        End Try
    End Sub

    <Fact>
    Public Sub GuessCapitalsAsksForTheCapitalOfAState()
        Dim game = StartGame(Function(f) f.btCapitals)
        Try
            Assert.True(game.Visible)
            Assert.Contains(game.lblQuestion.Text, states.Select(Function(s) "What is the capital of " & s))
            Assert.Equal(capitals, game.cmbAnswer.Items.Cast(Of String)())
        Finally
            CloseAll()
        End Try
    End Sub

End Class
