Public Class frmMainGame

    Private Const capitalString As String = "What is the capital of "
    Private Const stateString As String = "In what state is the capital of "
    Private Const locate As String = " located in"
    Private randomNumber As New Random

    Private Sub frmMainGame_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' True means guess states: the question names a capital and the answers are states.
        If frmStartForm.stateOfGame.Equals(True) Then
            ' Next(49) yields an index from 0 to 48.
            Me.lblQuestion.Text = stateString & capitals(randomNumber.Next(49)).ToString & locate
            Me.cmbAnswer.Items.AddRange(states)
        Else
            Me.lblQuestion.Text = capitalString & states(randomNumber.Next(49)).ToString
            Me.cmbAnswer.Items.AddRange(capitals)
        End If

    End Sub

End Class
