''' <summary>
''' Hides Winner when loaded; clicking SortiePlus quits the whole program.
''' </summary>
Public Class ExitGame

    Private Sub ExitGame_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Winner.Hide()
    End Sub

    ''' <summary>
    ''' End halts the process at once, without raising form closing events.
    ''' </summary>
    Private Sub SortiePlus_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SortiePlus.Click

        End

    End Sub
End Class
