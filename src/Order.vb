''' <summary>
''' Lets the user pick one of thirteen numbered categories, 2 through 14, each through its own
''' button, and then opens the Description form as a modal dialog. Every category handler writes its
''' number into IdDescr before calling Descrip, so the value is already set when the dialog appears.
''' Descrip fixes the dialog's size before each showing, and SortiePlus closes this form.
''' </summary>
Public Class Order

    Private Sub Order_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

#Region "Arrete de la Déclaration"

    Private Sub DescrCateg2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DescrCateg2.Click
        ' Clicking DescrCateg2 stores 2 in IdDescr, DescrCateg7 stores 7, and so on. The
        ' assignment must come before the Descrip call because ShowDialog blocks, so anything that
        ' reads IdDescr while the dialog is open sees the number of the button just clicked.
        IdDescr = 2
        Call Descrip()
    End Sub

    Private Sub DescrCateg3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DescrCateg3.Click
        IdDescr = 3
        Call Descrip()
    End Sub

    Private Sub DescrCateg4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DescrCateg4.Click
        IdDescr = 4
        Call Descrip()
    End Sub

    Private Sub DescrCateg5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DescrCateg5.Click
        IdDescr = 5
        Call Descrip()
    End Sub

    Private Sub DescrCateg6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DescrCateg6.Click
        IdDescr = 6
        Call Descrip()
    End Sub

    Private Sub DescrCateg7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DescrCateg7.Click
        IdDescr = 7
        Call Descrip()
    End Sub

    Private Sub DescrCateg8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DescrCateg8.Click
        IdDescr = 8
        Call Descrip()
    End Sub

    Private Sub DescrCateg9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DescrCateg9.Click
        IdDescr = 9
        Call Descrip()
    End Sub

    Private Sub DescrCateg10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DescrCateg10.Click
        IdDescr = 10
        Call Descrip()
    End Sub

    Private Sub DescrCateg11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DescrCateg11.Click
        IdDescr = 11
        Call Descrip()
    End Sub

    Private Sub DescrCateg12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DescrCateg12.Click
        IdDescr = 12
        Call Descrip()
    End Sub

    Private Sub DescrCateg13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DescrCateg13.Click
        IdDescr = 13
        Call Descrip()
    End Sub

    Private Sub DescrCateg14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DescrCateg14.Click
        IdDescr = 14
        Call Descrip()
    End Sub

#End Region

#Region "Arrete la Sortie"

    Private Sub SortiePlus_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SortiePlus.Click

        ' Because Description is shown modally, this button can only be clicked after that dialog
        ' has been closed.
        Me.Close()

    End Sub

#End Region

    Sub Descrip()
        ' Setting MinimumSize and MaximumSize to the same 653 by 268 pins the dialog at that size,
        ' so the user cannot resize it. The Height line gives the same 268 directly.
        Description.Height = 268
        Description.MaximumSize = New System.Drawing.Size(653, 268)
        Description.MinimumSize = New System.Drawing.Size(653, 268)
        ' ShowDialog blocks until Description closes, so the clicked category handler finishes
        ' only after the dialog ends.
        Description.ShowDialog()
    End Sub

End Class
