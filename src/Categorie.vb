' Lets one player, picked by IdCateg, choose which of fourteen question categories to play. On
' load it rewires the description and checkbox clicks, shows the player's name and picture, and
' checks each category from the second to the fourteenth for its .qad data file. When a file is
' missing, the form shows an order button and locks that category's checkbox. Every selection
' handler writes the choice into ZCatPlay for this player and then calls CheckCateg, which redraws
' the ticks from ZCatPlay and totals the questions. So ZCatPlay, not the checkboxes, holds the
' selection between openings.
Partial Public Class Categorie
    Inherits System.Windows.Forms.Form

    Private Sub Categorie_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        I = 1

        While I < 15
            ' Load runs at every opening: the handler comes off first, so that one click opens one
            ' description.
            RemoveHandler DescrCateg(I).Click, AddressOf Me.DescrCateg_Click
            AddHandler DescrCateg(I).Click, AddressOf Me.DescrCateg_Click
            AddHandler CheckCat(I).Click, AddressOf Me.CheckCat_Click
            ' Every box is enabled and cleared here before the file checks below lock the
            ' categories without data, and before CheckCateg re-ticks the stored choices;
            ' reversing that order would undo the locks or the ticks.
            CheckCat(I).Enabled = True
            CheckCat(I).Checked = False
            I = I + 1
        End While

        Me.NomJoueur.Text = Nom(IdCateg).Text
        ' Str puts a leading space before a positive number, so only the last digits are kept: a
        ' value of 7 gives " 7", then "c07.gif"; a value of 12 gives " 12", then "c12.gif".
        If Faceno(IdCateg).Value < 10 Then
            PIC = "c0" & Strings.Right(Str(Faceno(IdCateg).Value), 1) & ".gif"
        Else
            PIC = "c" & Strings.Right(Str(Faceno(IdCateg).Value), 2) & ".gif"
        End If
        Me.FaceJoueur.Image = System.Drawing.Image.FromFile(PIC)

        ' Category 1 has no file check and is counted from the start; each data file found adds
        ' one, so only all thirteen files present bring the count to 14.
        NoHagCount = 1

        If My.Computer.FileSystem.FileExists("General1.qad") Then
            Me.OrderGen1.Visible = False
            NoHagCount = NoHagCount + 1
        Else
            Me.OrderGen1.Visible = True
            ' A missing file shows the order button and disables that category's checkbox; each
            ' block below repeats this for one further category and file.
            Me.CheckCat2.Enabled = False

        End If

        If My.Computer.FileSystem.FileExists("General2.qad") Then
            Me.OrderGen2.Visible = False
            NoHagCount = NoHagCount + 1
        Else
            Me.OrderGen2.Visible = True
            Me.CheckCat3.Enabled = False

        End If
        If My.Computer.FileSystem.FileExists("Citation.qad") Then
            Me.OrderQuote.Visible = False
            NoHagCount = NoHagCount + 1
        Else
            Me.OrderQuote.Visible = True
            Me.CheckCat4.Enabled = False

        End If

        If My.Computer.FileSystem.FileExists("Perso.qad") Then
            Me.OrderChar.Visible = False
            NoHagCount = NoHagCount + 1
        Else
            Me.OrderChar.Visible = True
            Me.CheckCat5.Enabled = False

        End If

        If My.Computer.FileSystem.FileExists("Livres.qad") Then
            Me.OrderBooks.Visible = False
            NoHagCount = NoHagCount + 1
        Else
            Me.OrderBooks.Visible = True
            Me.CheckCat6.Enabled = False

        End If

        If My.Computer.FileSystem.FileExists("Jesus.qad") Then
            Me.OrderJesus.Visible = False
            NoHagCount = NoHagCount + 1
        Else
            Me.OrderJesus.Visible = True
            Me.CheckCat7.Enabled = False

        End If

        If My.Computer.FileSystem.FileExists("Enfants.qad") Then
            Me.OrderChild.Visible = False
            NoHagCount = NoHagCount + 1
        Else
            Me.OrderChild.Visible = True
            Me.CheckCat8.Enabled = False

        End If

        If My.Computer.FileSystem.FileExists("Sagesse.qad") Then
            Me.OrderPoet.Visible = False
            NoHagCount = NoHagCount + 1
        Else
            Me.OrderPoet.Visible = True
            Me.CheckCat9.Enabled = False

        End If

        If My.Computer.FileSystem.FileExists("Prophete.qad") Then
            Me.OrderProph.Visible = False
            NoHagCount = NoHagCount + 1
        Else
            Me.OrderProph.Visible = True
            Me.CheckCat10.Enabled = False

        End If

        If My.Computer.FileSystem.FileExists("Chrono.qad") Then
            Me.OrderTime.Visible = False
            NoHagCount = NoHagCount + 1
        Else
            Me.OrderTime.Visible = True
            Me.CheckCat11.Enabled = False

        End If
        If My.Computer.FileSystem.FileExists("Geo.qad") Then
            Me.OrderGeo.Visible = False
            NoHagCount = NoHagCount + 1
        Else
            Me.OrderGeo.Visible = True
            Me.CheckCat12.Enabled = False

        End If

        If My.Computer.FileSystem.FileExists("Curieux.qad") Then
            Me.OrderCurio.Visible = False
            NoHagCount = NoHagCount + 1
        Else
            Me.OrderCurio.Visible = True
            Me.CheckCat13.Enabled = False

        End If

        If My.Computer.FileSystem.FileExists("Nombres.qad") Then
            Me.OrderNumb.Visible = False
            NoHagCount = NoHagCount + 1
        Else
            Me.OrderNumb.Visible = True
            Me.CheckCat14.Enabled = False

        End If

        ' NoHaggle is set only in this case and is never reset here.
        If NoHagCount = 14 Then
            NoHaggle = 1
        End If

        CheckCateg()

    End Sub

    Private Sub DescrCateg_Click(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles DescrCateg0.Click
        ' The Tag of the clicked label tells the Description dialog which category to describe.
        IdDescr = sender.Tag
        Description.Height = 268
        ' Equal minimum and maximum sizes keep the dialog from being resized.
        Description.MaximumSize = New System.Drawing.Size(653, 268)
        Description.MinimumSize = New System.Drawing.Size(653, 268)

        Description.ShowDialog()
    End Sub

    Private Sub SelectAll_Click(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles SelectAll.Click

        I = 1
        While I < 15
            ' Only enabled boxes are selected, so categories whose data file is missing stay at 0
            ' in ZCatPlay.
            If CheckCat(I).Enabled = True Then
                CheckCat(I).Checked = True
                ZCatPlay(IdCateg, I) = 1
            End If
            I = I + 1
        End While
        CheckCateg()
    End Sub

    Private Sub EraseAll_Click(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles EraseAll.Click
        I = 1
        While I < 15
            ' Unlike SelectAll, this clears every category, disabled ones included.
            CheckCat(I).Checked = False
            ZCatPlay(IdCateg, I) = 0
            I = I + 1
        End While
        CheckCateg()
    End Sub

    Private Sub Starting_Click(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles Starting.Click
        ' Nothing needs saving on close, because every click has already stored its choice in
        ' ZCatPlay and ZVolDataPlay.
        Me.Close()
    End Sub

    Private Sub CheckCat_Click(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles CheckCat0.Click
        ' The checkbox Tag serves both as the CheckCat index and as the ZCatPlay column, so it
        ' must hold a number from 1 to 14.
        If CheckCat(sender.Tag).Checked Then
            ZCatPlay(IdCateg, sender.Tag) = 1
        Else
            ZCatPlay(IdCateg, sender.Tag) = 0
        End If

        CheckCateg()
    End Sub

    ''' <summary>
    ''' Brings the window into line with the player's choice in ZCatPlay: ticks the chosen
    ''' categories, and shows and stores in ZVolDataPlay the number of questions they hold.
    ''' </summary>
    Sub CheckCateg()
        ZVolDataPlay(IdCateg) = 0
        For J = 1 To 14
            CheckCat(J).Checked = (ZCatPlay(IdCateg, J) = 1)
            ' For example, with categories 1 and 3 chosen and VolData(1) = 50 and VolData(3) = 30,
            ' the total comes to 80.
            If ZCatPlay(IdCateg, J) = 1 Then ZVolDataPlay(IdCateg) = ZVolDataPlay(IdCateg) + VolData(J)
        Next J
        TotalData.Text = ZVolDataPlay(IdCateg)
    End Sub

    Private Sub OrderGen1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OrderGen1.Click, OrderJesus.Click, OrderChild.Click, OrderPoet.Click, OrderProph.Click, OrderTime.Click, OrderGeo.Click, OrderCurio.Click, OrderNumb.Click

        ' Every order button opens the same modal Order dialog; nothing about the clicked category
        ' is passed to it.
        Order.ShowDialog()

    End Sub

    Private Sub OrderGen2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OrderGen2.Click

        Order.ShowDialog()

    End Sub

    Private Sub OrderQuote_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OrderQuote.Click

        Order.ShowDialog()

    End Sub

    Private Sub OrderChar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OrderChar.Click

        Order.ShowDialog()

    End Sub

    Private Sub OrderBooks_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OrderBooks.Click

        Order.ShowDialog()

    End Sub

End Class
