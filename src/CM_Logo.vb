Public Class CM_Logo

    Private Sub CM_Logo_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.StartPosition = FormStartPosition.CenterScreen
        ITime = 0
    End Sub

    'Timer1 détruit le form logo à l’issu de son temps de prise
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ITime = ITime + 1
        ' ITime is a shared module counter; 72 ticks of 50 ms keep the logo up about 3.6 seconds.
        If ITime > 71 Then
            Timer1.Enabled = False
            Me.Close()
        End If
    End Sub

End Class
