''' <summary>
''' Form whose SortieAide button closes it through Me.Close, so normal form closing events run.
''' </summary>
Public Class Explic

    Private Sub SortieAide_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SortieAide.Click

        Me.Close()

    End Sub
End Class
