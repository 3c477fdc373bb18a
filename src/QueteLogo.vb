''' <summary>
''' Splash form that opens centred and closes itself after 92 timer ticks, counted in ITime, which
''' is reset on load.
''' </summary>
Public Class QueteLogo

#Region "Subs"

    Private Sub QueteLogo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        StartPosition = FormStartPosition.CenterScreen : ITime = 0
    End Sub

#End Region

#Region "Events"

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ITime = ITime + 1
        If ITime > 91 Then Timer1.Enabled = False : Me.Close()
    End Sub

#End Region

End Class
