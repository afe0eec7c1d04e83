''' <summary>
''' Runs a quiz on pairs from the parallel arrays states and capitals, which must stay aligned by
''' index. On load, the answer list is filled from whichever array frmStartForm.stateOfGame selects,
''' and a first question is asked. NextQuestion stores a random index in intQuestion, and
''' btnEnter_Click reads that index to find the answer.
''' </summary>
Public Class frmMainGame

    Private Const capitalString As String = "What is the capital of "
    Private Const stateString As String = "In what state is the capital of "
    Private Const locate As String = " located in"
    Private randomNumber As New Random
    Private intQuestion As Integer

    Private Sub frmMainGame_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' True means guess states: the question names a capital and the answers are states.
        If frmStartForm.stateOfGame Then
            Me.cmbAnswer.Items.AddRange(states)
        Else
            Me.cmbAnswer.Items.AddRange(capitals)
        End If
        NextQuestion()

    End Sub

    Private Sub NextQuestion()

        ' Next(states.Length) yields an index from 0 to 49, one for each state.
        intQuestion = randomNumber.Next(states.Length)
        If frmStartForm.stateOfGame Then
            ' The prompt shows the capital, and the expected answer is the state at that index.
            Me.lblQuestion.Text = stateString & capitals(intQuestion) & locate
        Else
            Me.lblQuestion.Text = capitalString & states(intQuestion)
        End If

    End Sub

    Private Sub btnEnter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEnter.Click

        ' Defaults to the capital and then swaps to the state, matching NextQuestion's branch.
        Dim strAnswer As String = capitals(intQuestion)
        If frmStartForm.stateOfGame Then strAnswer = states(intQuestion)

        ' Text comparison is exact, so typed answers must match an entry verbatim, including case.
        If cmbAnswer.Text = strAnswer Then
            MessageBox.Show("The answer is " & strAnswer, "Correct")
        Else
            MessageBox.Show("The right answer is " & strAnswer, "Wrong")
        End If
        NextQuestion()

    End Sub

    Private Sub btnSkip_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSkip.Click

        ' A new random draw can repeat the same question.
        NextQuestion()

    End Sub

End Class
