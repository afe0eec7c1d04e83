' Tests go through the default form instances, as the start window joins them.
Public Class StartFormTests

    ' Clicks a start window button and returns the game window it opens.
    Private Shared Function StartGame(ByVal button As Func(Of frmStartForm, Button)) As frmMainGame
        Click(button)
        ' The game window comes from the same default instance that the start window's handler
        ' opened, which is why every form is reached through My.MyProject.Forms rather than
        ' created with New.
        Return StateGame.My.MyProject.Forms.frmMainGame
    End Function

    Private Shared Sub Click(ByVal button As Func(Of frmStartForm, Button))
        ' The start window is shown first because PerformClick raises Click only when the button
        ' can be selected, and a button on a hidden form cannot be.
        StateGame.My.MyProject.Forms.frmStartForm.Show()
        button(StateGame.My.MyProject.Forms.frmStartForm).PerformClick()
    End Sub

    ' Closes every open window, so that the next test loads fresh default instances.
    Private Shared Sub CloseAll()
        ' OpenForms is copied with ToList before looping, because closing a form removes it from
        ' that collection, and changing a collection while enumerating it would throw.
        For Each openForm As Form In Application.OpenForms.Cast(Of Form)().ToList()
            openForm.Close()
        Next
    End Sub

    ' The index of the entry that the question shown asks about.
    Private Shared Function Asked(ByVal game As frmMainGame) As Integer
        ' Exactly one index must match one of the two question wordings. The call throws when
        ' nothing matches, such as a blank label, or when more than one matches, so it also serves
        ' as an assertion. "What is the capital of Alaska" matches only index 1.
        Return Enumerable.Range(0, states.Length).Single(Function(i) game.lblQuestion.Text = "In what state is the capital of " & capitals(i) & " located in" OrElse game.lblQuestion.Text = "What is the capital of " & states(i))
    End Function

    ' Clicks a game button and closes the message box it shows, if any; returns its caption and text.
    Private Shared Function ClickAndCloseMessage(ByVal button As Button) As String()
        Dim message As String() = Nothing
        ' PerformClick does not return while a modal message box is open, but that box's loop
        ' still pumps messages, so this timer's Tick runs every 50 ms and closes the box. If no
        ' box appears, message stays Nothing.
        Using timer As New Timer With {.Interval = 50}
            AddHandler timer.Tick, Sub()
                                       For Each box As Form In Application.OpenForms.Cast(Of Form)().Where(Function(f) f.GetType().Name = "MessageBoxForm").ToList()
                                           ' The message box is expected to be a form in OpenForms
                                           ' whose type is named MessageBoxForm, with its body in
                                           ' the private field msgbox_text. If that field did not
                                           ' exist, GetField would return Nothing and the GetValue
                                           ' call would throw.
                                           message = {box.Text, CStr(box.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(box))}
                                           box.Close()
                                       Next
                                   End Sub
            timer.Start()
            button.PerformClick()
        End Using
        ' Leaving the Using block disposes the timer, so it cannot fire into a later test. The
        ' result is Nothing when the click showed no box.
        Return message
    End Function

    <Fact>
    Public Sub GuessStatesAsksForTheStateOfACapital()
        Dim game = StartGame(Function(f) f.btStates)
        Try
            Assert.True(game.Visible)
            Assert.Contains(game.lblQuestion.Text, capitals.Select(Function(c) "In what state is the capital of " & c & " located in"))
            ' Items must equal the states array element by element and in the same order, not just
            ' contain the same names.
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

    <Fact>
    Public Sub EnterWithTheRightAnswerSaysCorrectAndAsksAgain()
        Dim game = StartGame(Function(f) f.btStates)
        Try
            game.cmbAnswer.Text = states(Asked(game))
            ' Clearing the label lets the later Asked call prove that Enter posted a new question,
            ' because Asked throws on a blank label.
            game.lblQuestion.Text = ""
            Assert.Equal("Correct", ClickAndCloseMessage(game.btnEnter)(0))
            Asked(game)
        Finally
            CloseAll()
        End Try
    End Sub

    <Fact>
    Public Sub EnterWithAWrongAnswerSaysWrongAndNamesTheRightOne()
        Dim game = StartGame(Function(f) f.btCapitals)
        Try
            Dim rightAnswer = capitals(Asked(game))
            ' Any capital except the right one works as the wrong answer. The first capital that
            ' differs from it is picked, so the choice is repeatable.
            game.cmbAnswer.Text = capitals.First(Function(c) c <> rightAnswer)
            Dim message = ClickAndCloseMessage(game.btnEnter)
            Assert.Equal("Wrong", message(0))
            ' Element 1 holds the message body, which must name the correct capital.
            Assert.Contains(rightAnswer, message(1))
        Finally
            CloseAll()
        End Try
    End Sub

    <Fact>
    Public Sub SkipAsksAgainWithoutAMessageBox()
        Dim game = StartGame(Function(f) f.btCapitals)
        Try
            ' As in the Enter test, blanking the label means Asked passes only if Skip writes a
            ' new question.
            game.lblQuestion.Text = ""
            Assert.Null(ClickAndCloseMessage(game.btnSkip))
            Asked(game)
        Finally
            CloseAll()
        End Try
    End Sub

    <Fact>
    Public Sub StateInfoListsTheStatesAndShowsTheFactsOfTheOneChosen()
        Click(Function(f) f.btStateInfo)
        Dim info = StateGame.My.MyProject.Forms.frmAddStateInfo
        Try
            Assert.True(info.Visible)
            Assert.Equal(states, info.lbStates.Items.Cast(Of String)())
            ' Setting SelectedItem raises the list box's selection change, which fills the text
            ' boxes. Alaska (index 1) and Wyoming (the last, index 49) check that the parallel
            ' arrays stay aligned at both ends.
            info.lbStates.SelectedItem = "Alaska"
            Assert.Equal({"Alaska", "Juneau", "1959", "Forget-me-not", "Willow Ptarmigan"}, {info.txtStateName.Text, info.txtCapital.Text, info.txtYear.Text, info.txtStateFlower.Text, info.txtStateBird.Text})
            info.lbStates.SelectedItem = "Wyoming"
            Assert.Equal({"Wyoming", "Cheyenne", "1890", "Indian Paintbrush", "Western Meadowlark"}, {info.txtStateName.Text, info.txtCapital.Text, info.txtYear.Text, info.txtStateFlower.Text, info.txtStateBird.Text})
        Finally
            CloseAll()
        End Try
    End Sub

    <Fact>
    Public Sub SettingsOpensTheSettingsWindow()
        Click(Function(f) f.btSettings)
        Try
            Assert.True(StateGame.My.MyProject.Forms.frmSettings.Visible)
        Finally
            CloseAll()
        End Try
    End Sub

End Class
