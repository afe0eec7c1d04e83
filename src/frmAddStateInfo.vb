''' <summary>
''' Fills the list with names from the shared states array on load. Picking an entry fills the text
''' boxes from capitals, states, stateBird, stateFlower and stateHood at the selected index, so all
''' five arrays must stay aligned by position with the list.
''' </summary>
Public Class frmAddStateInfo

    Private Sub frmAddStateInfo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim intIndex As Integer
        For intIndex = 0 To states.GetUpperBound(0)

            lbStates.Items.Add(states(intIndex))

        Next intIndex

    End Sub

    Private Sub lbStates_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbStates.SelectedIndexChanged

        txtCapital.Text = capitals(lbStates.SelectedIndex)
        txtStateName.Text = states(lbStates.SelectedIndex)
        txtStateBird.Text = stateBird(lbStates.SelectedIndex)
        txtStateFlower.Text = stateFlower(lbStates.SelectedIndex)
        txtYear.Text = CStr(stateHood(lbStates.SelectedIndex))

    End Sub
End Class
