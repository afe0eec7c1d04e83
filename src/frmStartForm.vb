''' <summary>
''' Start menu that opens the other forms through their default instances. stateOfGame records the
''' mode the main game form was last opened in: True for the states button, False for the capitals
''' button. Each game button updates the flag before calling Show. Pressing the button for the mode
''' already recorded only calls Show on the form that is open. The state-info and settings buttons
''' simply show their forms.
''' </summary>
Public Class frmStartForm

    Private blnStatesGame As Boolean

    Public Property stateOfGame() As Boolean

        Get
            Return blnStatesGame
        End Get

        Set(ByVal value As Boolean)
            blnStatesGame = value
        End Set

    End Property

    Private Sub btStates_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btStates.Click

        ' A game window open in the other mode is closed, so that Show loads a new one.
        If Not stateOfGame Then frmMainGame.Close()
        stateOfGame = True
        frmMainGame.Show()

    End Sub

    Private Sub btCapitals_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btCapitals.Click

        If stateOfGame Then frmMainGame.Close()
        stateOfGame = False
        frmMainGame.Show()

    End Sub

    Private Sub btStateInfo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btStateInfo.Click

        frmAddStateInfo.Show()

    End Sub

    Private Sub btSettings_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btSettings.Click

        frmSettings.Show()

    End Sub

    Private Sub frmStartForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class
