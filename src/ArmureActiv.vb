''' <summary>
''' Lets the user choose, category by category, which of 79 cards are active, storing each card's
''' state in CardActiv as 1 for active and 0 for inactive. NoDesac counts the inactive cards, and
''' user clicks cannot push it past 40. Choosing one of nine categories lays its cards on up to 15
''' picture-and-box slots and copies their stored states into the boxes. A user click on a box or
''' picture goes through CheckingCardBox, which updates the count and writes the new state back. The
''' states can be saved to and reloaded from Quete.set, and cards 1 to 49 can be reset to active.
''' </summary>
Public Class ArmureActiv

    ''' <summary>
    ''' Prepares an empty board: every slot is hidden and no category is selected, so nothing shows
    ''' until the user picks a category, with LabelIntro shown in the meantime.
    ''' </summary>
    Private Sub ArmureActiv_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' CheckingCardBox does nothing while ActivLoaded is 0. Setting it here lets counting start
        ' once the form is loaded.
        ActivLoaded = 1

        ' The three DeluxeOnly controls are shown only while category 8 or 9 is displayed;
        ' CardCat_Click sets them for each category.
        DeluxeOnly1.Visible = False
        DeluxeOnly2.Visible = False
        DeluxeOnly3.Visible = False

        ' Slots run from 0 to 15, but CardCat_Click only uses 1 to 15, so slot 0 stays hidden once
        ' this loop has run.
        For I = 0 To 15

            PicSet(I).Visible = False
            ActCard(I).Visible = False
            ' Click is used rather than CheckedChanged. Changes made from code (category switch,
            ' loading, Activer) raise no Click, so only user actions go through the deactivation
            ' count.
            ' Load runs at every opening: the handlers come off first, so that a click counts once.
            RemoveHandler ActCard(I).Click, AddressOf ActCard_Click
            AddHandler ActCard(I).Click, AddressOf ActCard_Click
            RemoveHandler PicSet(I).Click, AddressOf PicSet_Click
            AddHandler PicSet(I).Click, AddressOf PicSet_Click

        Next

        ' The banner's image, width and position are set for each category by CardCat_Click.
        BannSet.Visible = False
        LabelIntro.Visible = True

        ' CardCat is used from 1 to 9, one entry per category, and CardCat_Click reads the
        ' category number from the sender's Tag. Unchecking them all means no category is
        ' selected, so RecupConfig refreshes no box until the user picks one.
        For I = 1 To 9

            CardCat(I).Checked = False
            AddHandler CardCat(I).Click, AddressOf CardCat_Click

        Next

    End Sub

    ''' <summary>
    ''' Shows the cards of the category whose number is in the sender's Tag. Each card has a fixed
    ''' number from 1 to 79 and a fixed slot, and its box is set from its CardActiv value.
    ''' Categories hold 1, 3, 6 or 15 cards, placed on slot 8; on slots 2, 8 and 14; on slots 2, 4,
    ''' 6, 10, 12 and 14; or on every slot. CheckingCardBox and RecupConfig repeat the same
    ''' card-to-slot table, so all three must change together.
    ''' </summary>
    Private Sub CardCat_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CardCat1.CheckedChanged
        'Affichage des cartes selon la catégorie choisie

        LabelIntro.Visible = False

        ' Hides whatever the previous category left on slots 1 to 15 before showing the new cards.
        For I = 1 To 15

            PicSet(I).Visible = False
            ActCard(I).Visible = False

        Next

        ' Cards by category: 1 is card 1, 2 is cards 2 to 4, 3 is 5 to 10, 4 is 11 to 25, 5 is 26
        ' to 31, 6 is 32 to 46, 7 is 47 to 49, 8 is 50 to 64, and 9 is 65 to 79. A Tag outside 1
        ' to 9 matches no case and leaves every slot hidden.
        Select Case CInt(sender.Tag)

            Case 1

                DeluxeOnly1.Visible = False
                DeluxeOnly2.Visible = False
                DeluxeOnly3.Visible = False

                ' The banner is centred in a span 590 pixels wide: a width of 128 gives a Left of
                ' (590 - 128) / 2 = 231.
                BannSet.Width = 128
                BannSet.Left = (590 - BannSet.Width) / 2
                BannSet.Image = Image.FromFile("Bann-amo.gif")
                BannSet.Visible = True
                ' The lone card sits in the middle slot, 8, and its image file number equals its
                ' card number.
                PicSet(8).Image = Image.FromFile("Zcarte01.gif")
                PicSet(8).Visible = True
                ActCard(8).Visible = True
                If CardActiv(1) = 1 Then
                    ActCard(8).Checked = True
                Else
                    ActCard(8).Checked = False
                End If

            Case 2

                DeluxeOnly1.Visible = False
                DeluxeOnly2.Visible = False
                DeluxeOnly3.Visible = False

                BannSet.Width = 239
                BannSet.Left = (590 - BannSet.Width) / 2
                BannSet.Image = Image.FromFile("Bann-glo.gif")
                BannSet.Visible = True
                ' The three-card layout uses slots 2, 8 and 14, holding cards 2, 3 and 4 in that
                ' order.
                PicSet(2).Image = Image.FromFile("Zcarte02.gif")
                PicSet(8).Image = Image.FromFile("Zcarte03.gif")
                PicSet(14).Image = Image.FromFile("Zcarte04.gif")
                PicSet(2).Visible = True
                ActCard(2).Visible = True
                PicSet(8).Visible = True
                ActCard(8).Visible = True
                PicSet(14).Visible = True
                ActCard(14).Visible = True
                If CardActiv(2) = 1 Then
                    ActCard(2).Checked = True
                Else
                    ActCard(2).Checked = False
                End If
                If CardActiv(3) = 1 Then
                    ActCard(8).Checked = True
                Else
                    ActCard(8).Checked = False
                End If
                If CardActiv(4) = 1 Then
                    ActCard(14).Checked = True
                Else
                    ActCard(14).Checked = False
                End If

            Case 3

                DeluxeOnly1.Visible = False
                DeluxeOnly2.Visible = False
                DeluxeOnly3.Visible = False

                BannSet.Width = 351
                BannSet.Left = (590 - BannSet.Width) / 2
                BannSet.Image = Image.FromFile("Bann-fru.gif")
                BannSet.Visible = True
                ' The six-card layout skips the middle slot 8 and places cards 5 to 10 on slots 2,
                ' 4, 6, 10, 12 and 14 in order.
                PicSet(2).Image = Image.FromFile("Zcarte05.gif")
                PicSet(4).Image = Image.FromFile("Zcarte06.gif")
                PicSet(6).Image = Image.FromFile("Zcarte07.gif")
                PicSet(10).Image = Image.FromFile("Zcarte08.gif")
                PicSet(12).Image = Image.FromFile("Zcarte09.gif")
                PicSet(14).Image = Image.FromFile("Zcarte10.gif")
                PicSet(2).Visible = True
                ActCard(2).Visible = True
                PicSet(4).Visible = True
                ActCard(4).Visible = True
                PicSet(6).Visible = True
                ActCard(6).Visible = True
                PicSet(10).Visible = True
                ActCard(10).Visible = True
                PicSet(12).Visible = True
                ActCard(12).Visible = True
                PicSet(14).Visible = True
                ActCard(14).Visible = True
                If CardActiv(5) = 1 Then
                    ActCard(2).Checked = True
                Else
                    ActCard(2).Checked = False
                End If
                If CardActiv(6) = 1 Then
                    ActCard(4).Checked = True
                Else
                    ActCard(4).Checked = False
                End If
                If CardActiv(7) = 1 Then
                    ActCard(6).Checked = True
                Else
                    ActCard(6).Checked = False
                End If
                If CardActiv(8) = 1 Then
                    ActCard(10).Checked = True
                Else
                    ActCard(10).Checked = False
                End If
                If CardActiv(9) = 1 Then
                    ActCard(12).Checked = True
                Else
                    ActCard(12).Checked = False
                End If
                If CardActiv(10) = 1 Then
                    ActCard(14).Checked = True
                Else
                    ActCard(14).Checked = False
                End If

            Case 4

                DeluxeOnly1.Visible = False
                DeluxeOnly2.Visible = False
                DeluxeOnly3.Visible = False

                ' A width of 572 gives a Left of (590 - 572) / 2 = 9, the same for every full
                ' category.
                BannSet.Width = 572
                BannSet.Left = (590 - BannSet.Width) / 2
                BannSet.Image = Image.FromFile("Bann-vie.gif")
                BannSet.Visible = True
                For I = 1 To 15
                    PicSet(I).Image = Image.FromFile("Zcarte" & (I + 10) & ".gif")
                    PicSet(I).Visible = True
                    ActCard(I).Visible = True
                Next
                For I = 11 To 25
                    If CardActiv(I) = 1 Then
                        ActCard(I - 10).Checked = True
                    Else
                        ActCard(I - 10).Checked = False
                    End If
                Next

            Case 5

                DeluxeOnly1.Visible = False
                DeluxeOnly2.Visible = False
                DeluxeOnly3.Visible = False

                BannSet.Width = 351
                BannSet.Left = (590 - BannSet.Width) / 2
                BannSet.Image = Image.FromFile("Bann-obs.gif")
                BannSet.Visible = True
                ' Same six-slot layout as category 3, here for cards 26 to 31.
                PicSet(2).Image = Image.FromFile("Zcarte26.gif")
                PicSet(4).Image = Image.FromFile("Zcarte27.gif")
                PicSet(6).Image = Image.FromFile("Zcarte28.gif")
                PicSet(10).Image = Image.FromFile("Zcarte29.gif")
                PicSet(12).Image = Image.FromFile("Zcarte30.gif")
                PicSet(14).Image = Image.FromFile("Zcarte31.gif")
                PicSet(2).Visible = True
                ActCard(2).Visible = True
                PicSet(4).Visible = True
                ActCard(4).Visible = True
                PicSet(6).Visible = True
                ActCard(6).Visible = True
                PicSet(10).Visible = True
                ActCard(10).Visible = True
                PicSet(12).Visible = True
                ActCard(12).Visible = True
                PicSet(14).Visible = True
                ActCard(14).Visible = True
                If CardActiv(26) = 1 Then
                    ActCard(2).Checked = True
                Else
                    ActCard(2).Checked = False
                End If
                If CardActiv(27) = 1 Then
                    ActCard(4).Checked = True
                Else
                    ActCard(4).Checked = False
                End If
                If CardActiv(28) = 1 Then
                    ActCard(6).Checked = True
                Else
                    ActCard(6).Checked = False
                End If
                If CardActiv(29) = 1 Then
                    ActCard(10).Checked = True
                Else
                    ActCard(10).Checked = False
                End If
                If CardActiv(30) = 1 Then
                    ActCard(12).Checked = True
                Else
                    ActCard(12).Checked = False
                End If
                If CardActiv(31) = 1 Then
                    ActCard(14).Checked = True
                Else
                    ActCard(14).Checked = False
                End If

            Case 6

                DeluxeOnly1.Visible = False
                DeluxeOnly2.Visible = False
                DeluxeOnly3.Visible = False

                BannSet.Width = 572
                BannSet.Left = (590 - BannSet.Width) / 2
                BannSet.Image = Image.FromFile("Bann-fle1.gif")
                BannSet.Visible = True
                For I = 1 To 15
                    ' Offset 31: slot 1 shows card 32 and slot 15 shows card 46.
                    PicSet(I).Image = Image.FromFile("Zcarte" & (I + 31) & ".gif")
                    PicSet(I).Visible = True
                    ActCard(I).Visible = True
                Next
                For I = 32 To 46
                    If CardActiv(I) = 1 Then
                        ActCard(I - 31).Checked = True
                    Else
                        ActCard(I - 31).Checked = False
                    End If
                Next

            Case 7

                DeluxeOnly1.Visible = False
                DeluxeOnly2.Visible = False
                DeluxeOnly3.Visible = False

                BannSet.Width = 188
                BannSet.Left = (590 - BannSet.Width) / 2
                BannSet.Image = Image.FromFile("Bann-aid2.gif")
                BannSet.Visible = True
                ' Category 7 reuses the three-slot layout for cards 47 to 49.
                PicSet(2).Image = Image.FromFile("Zcarte47.gif")
                PicSet(8).Image = Image.FromFile("Zcarte48.gif")
                PicSet(14).Image = Image.FromFile("Zcarte49.gif")
                PicSet(2).Visible = True
                ActCard(2).Visible = True
                PicSet(8).Visible = True
                ActCard(8).Visible = True
                PicSet(14).Visible = True
                ActCard(14).Visible = True
                If CardActiv(47) = 1 Then
                    ActCard(2).Checked = True
                Else
                    ActCard(2).Checked = False
                End If
                If CardActiv(48) = 1 Then
                    ActCard(8).Checked = True
                Else
                    ActCard(8).Checked = False
                End If
                If CardActiv(49) = 1 Then
                    ActCard(14).Checked = True
                Else
                    ActCard(14).Checked = False
                End If

            Case 8

                BannSet.Width = 572
                BannSet.Left = (590 - BannSet.Width) / 2
                BannSet.Image = Image.FromFile("Bann-fin.gif")
                BannSet.Visible = True
                For I = 1 To 15
                    ' Offset 49: slot 1 shows card 50 and slot 15 shows card 64.
                    PicSet(I).Image = Image.FromFile("Zcarte" & (I + 49) & ".gif")
                    PicSet(I).Visible = True
                    ActCard(I).Visible = True
                Next
                For I = 50 To 64
                    If CardActiv(I) = 1 Then
                        ActCard(I - 49).Checked = True
                    Else
                        ActCard(I - 49).Checked = False
                    End If
                Next
                ' While category 8 or 9 is shown, PicSet_Click ignores picture clicks, so only the
                ' boxes change these cards.
                DeluxeOnly1.Visible = True
                DeluxeOnly2.Visible = True
                DeluxeOnly3.Visible = True

            Case 9

                BannSet.Width = 572
                BannSet.Left = (590 - BannSet.Width) / 2
                BannSet.Image = Image.FromFile("Bann-do2.gif")
                BannSet.Visible = True
                For I = 1 To 15
                    ' Offset 64: slot 1 shows card 65 and slot 15 shows card 79, the last
                    ' CardActiv entry this form uses.
                    PicSet(I).Image = Image.FromFile("Zcarte" & (I + 64) & ".gif")
                    PicSet(I).Visible = True
                    ActCard(I).Visible = True
                Next
                For I = 65 To 79
                    If CardActiv(I) = 1 Then
                        ActCard(I - 64).Checked = True
                    Else
                        ActCard(I - 64).Checked = False
                    End If
                Next
                DeluxeOnly1.Visible = True
                DeluxeOnly2.Visible = True
                DeluxeOnly3.Visible = True

        End Select

    End Sub

    ''' <summary>
    ''' Runs after the box has already toggled, so CheckingCardBox sees the new state. The slot
    ''' number comes from the box's Tag and is passed through II, which CheckingCardBox reads in
    ''' place of a parameter.
    ''' </summary>
    Private Sub ActCard_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ActCard0.CheckedChanged

        II = sender.Tag

        CheckingCardBox()

    End Sub

    ''' <summary>
    ''' Lets a click on a card's picture toggle its box, except in categories 8 and 9. The toggle is
    ''' made in code, which raises no Click on the box, so CheckingCardBox must be called here; if
    ''' it refuses a deactivation, it checks the box again.
    ''' </summary>
    Private Sub PicSet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PicSet0.Click

        If CardCat(8).Checked Then Exit Sub
        If CardCat(9).Checked Then Exit Sub

        ' The picture's Tag is used as the slot index of the box it toggles.
        If ActCard(sender.Tag).Checked Then
            ActCard(sender.Tag).Checked = False
        ElseIf Not ActCard(sender.Tag).Checked Then
            ActCard(sender.Tag).Checked = True
        End If

        II = sender.Tag
        CheckingCardBox()

    End Sub

    ''' <summary>
    ''' Applies a change the user has already made to the box in slot II. It first keeps NoDesac,
    ''' the number of inactive cards, in step, then works out which card the slot shows under the
    ''' selected category and stores 1 or 0 for it in CardActiv. Callers must set II first and call
    ''' it after the box holds its new state.
    ''' </summary>
    Public Sub CheckingCardBox()
        'Décompte des cartes désactivées

        If ActivLoaded = 0 Then Exit Sub

        ' A checked box means the card was just reactivated, so one fewer card is inactive.
        If ActCard(II).Checked Then
            NoDesac = NoDesac - 1
        ElseIf Not ActCard(II).Checked Then
            ' At 40 inactive cards a new deactivation is refused. The box is checked again, which
            ' raises no Click and so adds no second count, and focus moves to the close button.
            ' CardActiv is left untouched because the routine exits before the storing step.
            If NoDesac = 40 Then
                Reponse = "Le nombre maximal de cartes désactivées est atteint." & vbLf & vbLf & _
                "Pour désactiver une autre carte, vous devez d'abord activer une des cartes désactivées."
                MessageBox.Show(Reponse, "Aucune autre désactivation permise", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                ActCard(II).Checked = True
                FermerActiv.Focus()
                Exit Sub
            Else
                ' Example: with 12 inactive cards, unchecking a box raises the count to 13, and
                ' the block below stores 0 for that card.
                NoDesac = NoDesac + 1
            End If
        End If

        '---------------- Mémorisation de l'état d'activation ---------------

        Select Case II

            ' The slot number and the checked category together give the card number, matching the
            ' layout chosen by CardCat_Click; for example, slot 10 under category 3 is card 8. The
            ' final Else branch covers category 9. Odd slots have branches only for the full
            ' categories 4, 6, 8 and 9, since the smaller categories use even slots.
            Case 1
                If CardCat(4).Checked Then
                    If ActCard(II).Checked Then CardActiv(11) = 1 Else CardActiv(11) = 0
                ElseIf CardCat(6).Checked Then
                    If ActCard(II).Checked Then CardActiv(32) = 1 Else CardActiv(32) = 0
                ElseIf CardCat(8).Checked Then
                    If ActCard(II).Checked Then CardActiv(50) = 1 Else CardActiv(50) = 0
                Else : If ActCard(II).Checked Then CardActiv(65) = 1 Else CardActiv(65) = 0
                End If
            Case 2
                If CardCat(2).Checked Then
                    If ActCard(II).Checked Then CardActiv(2) = 1 Else CardActiv(2) = 0
                ElseIf CardCat(3).Checked Then
                    If ActCard(II).Checked Then CardActiv(5) = 1 Else CardActiv(5) = 0
                ElseIf CardCat(4).Checked Then
                    If ActCard(II).Checked Then CardActiv(12) = 1 Else CardActiv(12) = 0
                ElseIf CardCat(5).Checked Then
                    If ActCard(II).Checked Then CardActiv(26) = 1 Else CardActiv(26) = 0
                ElseIf CardCat(6).Checked Then
                    If ActCard(II).Checked Then CardActiv(33) = 1 Else CardActiv(33) = 0
                ElseIf CardCat(7).Checked Then
                    If ActCard(II).Checked Then CardActiv(47) = 1 Else CardActiv(47) = 0
                ElseIf CardCat(8).Checked Then
                    If ActCard(II).Checked Then CardActiv(51) = 1 Else CardActiv(51) = 0
                Else : If ActCard(II).Checked Then CardActiv(66) = 1 Else CardActiv(66) = 0
                End If
            Case 3
                If CardCat(4).Checked Then
                    If ActCard(II).Checked Then CardActiv(13) = 1 Else CardActiv(13) = 0
                ElseIf CardCat(6).Checked Then
                    If ActCard(II).Checked Then CardActiv(34) = 1 Else CardActiv(34) = 0
                ElseIf CardCat(8).Checked Then
                    If ActCard(II).Checked Then CardActiv(52) = 1 Else CardActiv(52) = 0
                Else : If ActCard(II).Checked Then CardActiv(67) = 1 Else CardActiv(67) = 0
                End If
            Case 4
                If CardCat(3).Checked Then
                    If ActCard(II).Checked Then CardActiv(6) = 1 Else CardActiv(6) = 0
                ElseIf CardCat(4).Checked Then
                    If ActCard(II).Checked Then CardActiv(14) = 1 Else CardActiv(14) = 0
                ElseIf CardCat(5).Checked Then
                    If ActCard(II).Checked Then CardActiv(27) = 1 Else CardActiv(27) = 0
                ElseIf CardCat(6).Checked Then
                    If ActCard(II).Checked Then CardActiv(35) = 1 Else CardActiv(35) = 0
                ElseIf CardCat(7).Checked Then
                    If ActCard(II).Checked Then CardActiv(47) = 1 Else CardActiv(47) = 0
                ElseIf CardCat(8).Checked Then
                    If ActCard(II).Checked Then CardActiv(53) = 1 Else CardActiv(53) = 0
                Else : If ActCard(II).Checked Then CardActiv(68) = 1 Else CardActiv(68) = 0
                End If
            Case 5
                If CardCat(4).Checked Then
                    If ActCard(II).Checked Then CardActiv(15) = 1 Else CardActiv(15) = 0
                ElseIf CardCat(6).Checked Then
                    If ActCard(II).Checked Then CardActiv(36) = 1 Else CardActiv(36) = 0
                ElseIf CardCat(8).Checked Then
                    If ActCard(II).Checked Then CardActiv(54) = 1 Else CardActiv(54) = 0
                Else : If ActCard(II).Checked Then CardActiv(69) = 1 Else CardActiv(69) = 0
                End If
            Case 6
                If CardCat(3).Checked Then
                    If ActCard(II).Checked Then CardActiv(7) = 1 Else CardActiv(7) = 0
                ElseIf CardCat(4).Checked Then
                    If ActCard(II).Checked Then CardActiv(16) = 1 Else CardActiv(16) = 0
                ElseIf CardCat(5).Checked Then
                    If ActCard(II).Checked Then CardActiv(28) = 1 Else CardActiv(28) = 0
                ElseIf CardCat(6).Checked Then
                    If ActCard(II).Checked Then CardActiv(37) = 1 Else CardActiv(37) = 0
                ElseIf CardCat(8).Checked Then
                    If ActCard(II).Checked Then CardActiv(55) = 1 Else CardActiv(55) = 0
                Else : If ActCard(II).Checked Then CardActiv(70) = 1 Else CardActiv(70) = 0
                End If
            Case 7
                If CardCat(4).Checked Then
                    If ActCard(II).Checked Then CardActiv(17) = 1 Else CardActiv(17) = 0
                ElseIf CardCat(6).Checked Then
                    If ActCard(II).Checked Then CardActiv(38) = 1 Else CardActiv(38) = 0
                ElseIf CardCat(8).Checked Then
                    If ActCard(II).Checked Then CardActiv(56) = 1 Else CardActiv(56) = 0
                Else : If ActCard(II).Checked Then CardActiv(71) = 1 Else CardActiv(71) = 0
                End If
            ' Slot 8 is the lone slot of category 1 and the middle of the three-card layout used
            ' by categories 2 and 7.
            Case 8
                If CardCat(1).Checked Then
                    If ActCard(II).Checked Then CardActiv(1) = 1 Else CardActiv(1) = 0
                ElseIf CardCat(2).Checked Then
                    If ActCard(II).Checked Then CardActiv(3) = 1 Else CardActiv(3) = 0
                ElseIf CardCat(4).Checked Then
                    If ActCard(II).Checked Then CardActiv(18) = 1 Else CardActiv(18) = 0
                ElseIf CardCat(6).Checked Then
                    If ActCard(II).Checked Then CardActiv(39) = 1 Else CardActiv(39) = 0
                ElseIf CardCat(7).Checked Then
                    If ActCard(II).Checked Then CardActiv(48) = 1 Else CardActiv(48) = 0
                ElseIf CardCat(8).Checked Then
                    If ActCard(II).Checked Then CardActiv(57) = 1 Else CardActiv(57) = 0
                Else : If ActCard(II).Checked Then CardActiv(72) = 1 Else CardActiv(72) = 0
                End If
            Case 9
                If CardCat(4).Checked Then
                    If ActCard(II).Checked Then CardActiv(19) = 1 Else CardActiv(19) = 0
                ElseIf CardCat(6).Checked Then
                    If ActCard(II).Checked Then CardActiv(40) = 1 Else CardActiv(40) = 0
                ElseIf CardCat(8).Checked Then
                    If ActCard(II).Checked Then CardActiv(58) = 1 Else CardActiv(58) = 0
                Else : If ActCard(II).Checked Then CardActiv(73) = 1 Else CardActiv(73) = 0
                End If
            Case 10
                If CardCat(3).Checked Then
                    If ActCard(II).Checked Then CardActiv(8) = 1 Else CardActiv(8) = 0
                ElseIf CardCat(4).Checked Then
                    If ActCard(II).Checked Then CardActiv(20) = 1 Else CardActiv(20) = 0
                ElseIf CardCat(5).Checked Then
                    If ActCard(II).Checked Then CardActiv(29) = 1 Else CardActiv(29) = 0
                ElseIf CardCat(6).Checked Then
                    If ActCard(II).Checked Then CardActiv(41) = 1 Else CardActiv(41) = 0
                ElseIf CardCat(8).Checked Then
                    If ActCard(II).Checked Then CardActiv(59) = 1 Else CardActiv(59) = 0
                Else : If ActCard(II).Checked Then CardActiv(74) = 1 Else CardActiv(74) = 0
                End If
            Case 11
                If CardCat(4).Checked Then
                    If ActCard(II).Checked Then CardActiv(21) = 1 Else CardActiv(21) = 0
                ElseIf CardCat(6).Checked Then
                    If ActCard(II).Checked Then CardActiv(42) = 1 Else CardActiv(42) = 0
                ElseIf CardCat(8).Checked Then
                    If ActCard(II).Checked Then CardActiv(60) = 1 Else CardActiv(60) = 0
                Else : If ActCard(II).Checked Then CardActiv(75) = 1 Else CardActiv(75) = 0
                End If
            Case 12
                If CardCat(3).Checked Then
                    If ActCard(II).Checked Then CardActiv(9) = 1 Else CardActiv(9) = 0
                ElseIf CardCat(4).Checked Then
                    If ActCard(II).Checked Then CardActiv(22) = 1 Else CardActiv(22) = 0
                ElseIf CardCat(5).Checked Then
                    If ActCard(II).Checked Then CardActiv(30) = 1 Else CardActiv(30) = 0
                ElseIf CardCat(6).Checked Then
                    If ActCard(II).Checked Then CardActiv(43) = 1 Else CardActiv(43) = 0
                ElseIf CardCat(7).Checked Then
                    If ActCard(II).Checked Then CardActiv(49) = 1 Else CardActiv(49) = 0
                ElseIf CardCat(8).Checked Then
                    If ActCard(II).Checked Then CardActiv(61) = 1 Else CardActiv(61) = 0
                Else : If ActCard(II).Checked Then CardActiv(76) = 1 Else CardActiv(76) = 0
                End If
            Case 13
                If CardCat(4).Checked Then
                    If ActCard(II).Checked Then CardActiv(23) = 1 Else CardActiv(23) = 0
                ElseIf CardCat(6).Checked Then
                    If ActCard(II).Checked Then CardActiv(44) = 1 Else CardActiv(44) = 0
                ElseIf CardCat(8).Checked Then
                    If ActCard(II).Checked Then CardActiv(62) = 1 Else CardActiv(62) = 0
                Else : If ActCard(II).Checked Then CardActiv(77) = 1 Else CardActiv(77) = 0
                End If
            ' Slot 14 holds the last card of categories 2, 3, 5 and 7, as well as the fourteenth
            ' card of each full category.
            Case 14
                If CardCat(2).Checked Then
                    If ActCard(II).Checked Then CardActiv(4) = 1 Else CardActiv(4) = 0
                ElseIf CardCat(3).Checked Then
                    If ActCard(II).Checked Then CardActiv(10) = 1 Else CardActiv(10) = 0
                ElseIf CardCat(4).Checked Then
                    If ActCard(II).Checked Then CardActiv(24) = 1 Else CardActiv(24) = 0
                ElseIf CardCat(5).Checked Then
                    If ActCard(II).Checked Then CardActiv(31) = 1 Else CardActiv(31) = 0
                ElseIf CardCat(6).Checked Then
                    If ActCard(II).Checked Then CardActiv(45) = 1 Else CardActiv(45) = 0
                ElseIf CardCat(7).Checked Then
                    If ActCard(II).Checked Then CardActiv(49) = 1 Else CardActiv(49) = 0
                ElseIf CardCat(8).Checked Then
                    If ActCard(II).Checked Then CardActiv(63) = 1 Else CardActiv(63) = 0
                Else : If ActCard(II).Checked Then CardActiv(78) = 1 Else CardActiv(78) = 0
                End If
            Case 15
                If CardCat(4).Checked Then
                    If ActCard(II).Checked Then CardActiv(25) = 1 Else CardActiv(25) = 0
                ElseIf CardCat(6).Checked Then
                    If ActCard(II).Checked Then CardActiv(46) = 1 Else CardActiv(46) = 0
                ElseIf CardCat(8).Checked Then
                    If ActCard(II).Checked Then CardActiv(64) = 1 Else CardActiv(64) = 0
                Else : If ActCard(II).Checked Then CardActiv(79) = 1 Else CardActiv(79) = 0
                End If

        End Select

    End Sub

    ''' <summary>
    ''' Replaces all 79 stored states with the values in Quete.set, read one per line in the order
    ''' SauveConfig writes them. Only the boxes of the category on screen are refreshed; the other
    ''' categories pick up the new values from CardActiv when they are next chosen.
    ''' </summary>
    Private Sub RecupConfig_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RecupConfig.Click

        'Load User Selection
        Dim SetFile As String = "Quete.set"
        ' With no configuration saved yet, there is nothing to load and the cards stay as they are.
        If Not My.Computer.FileSystem.FileExists(SetFile) Then Exit Sub
        Dim Input As New IO.StreamReader(SetFile)

        ' The count is rebuilt from scratch rather than adjusted, so it covers all 79 cards,
        ' including those of categories 8 and 9. For example, a file with 5 zeros leaves NoDesac
        ' at 5.
        NoDesac = 0

        For I = 1 To 79
            CardActiv(I) = Input.ReadLine
            If CardActiv(I) = 0 Then NoDesac = NoDesac + 1
        Next

        Input.Close()

        ' Repeats the card-to-slot table of CardCat_Click for whichever category is checked. If
        ' none is checked, no branch runs and no box changes.
        If CardCat(1).Checked Then
            If CardActiv(1) = 1 Then
                ActCard(8).Checked = True
            Else
                ActCard(8).Checked = False
            End If
        ElseIf CardCat(2).Checked Then
            If CardActiv(2) = 1 Then
                ActCard(2).Checked = True
            Else
                ActCard(2).Checked = False
            End If
            If CardActiv(3) = 1 Then
                ActCard(8).Checked = True
            Else
                ActCard(8).Checked = False
            End If
            If CardActiv(4) = 1 Then
                ActCard(14).Checked = True
            Else
                ActCard(14).Checked = False
            End If
        ElseIf CardCat(3).Checked Then
            If CardActiv(5) = 1 Then
                ActCard(2).Checked = True
            Else
                ActCard(2).Checked = False
            End If
            If CardActiv(6) = 1 Then
                ActCard(4).Checked = True
            Else
                ActCard(4).Checked = False
            End If
            If CardActiv(7) = 1 Then
                ActCard(6).Checked = True
            Else
                ActCard(6).Checked = False
            End If
            If CardActiv(8) = 1 Then
                ActCard(10).Checked = True
            Else
                ActCard(10).Checked = False
            End If
            If CardActiv(9) = 1 Then
                ActCard(12).Checked = True
            Else
                ActCard(12).Checked = False
            End If
            If CardActiv(10) = 1 Then
                ActCard(14).Checked = True
            Else
                ActCard(14).Checked = False
            End If
        ElseIf CardCat(4).Checked Then
            For I = 11 To 25
                If CardActiv(I) = 1 Then
                    ActCard(I - 10).Checked = True
                Else
                    ActCard(I - 10).Checked = False
                End If
            Next
        ElseIf CardCat(5).Checked Then
            If CardActiv(26) = 1 Then
                ActCard(2).Checked = True
            Else
                ActCard(2).Checked = False
            End If
            If CardActiv(27) = 1 Then
                ActCard(4).Checked = True
            Else
                ActCard(4).Checked = False
            End If
            If CardActiv(28) = 1 Then
                ActCard(6).Checked = True
            Else
                ActCard(6).Checked = False
            End If
            If CardActiv(29) = 1 Then
                ActCard(10).Checked = True
            Else
                ActCard(10).Checked = False
            End If
            If CardActiv(30) = 1 Then
                ActCard(12).Checked = True
            Else
                ActCard(12).Checked = False
            End If
            If CardActiv(31) = 1 Then
                ActCard(14).Checked = True
            Else
                ActCard(14).Checked = False
            End If
        ElseIf CardCat(6).Checked Then
            For I = 32 To 46
                If CardActiv(I) = 1 Then
                    ActCard(I - 31).Checked = True
                Else
                    ActCard(I - 31).Checked = False
                End If
            Next
        ElseIf CardCat(7).Checked Then
            If CardActiv(47) = 1 Then
                ActCard(2).Checked = True
            Else
                ActCard(2).Checked = False
            End If
            If CardActiv(48) = 1 Then
                ActCard(8).Checked = True
            Else
                ActCard(8).Checked = False
            End If
            If CardActiv(49) = 1 Then
                ActCard(14).Checked = True
            Else
                ActCard(14).Checked = False
            End If
        ElseIf CardCat(8).Checked Then
            For I = 50 To 64
                If CardActiv(I) = 1 Then
                    ActCard(I - 49).Checked = True
                Else
                    ActCard(I - 49).Checked = False
                End If
            Next
        ElseIf CardCat(9).Checked Then
            For I = 65 To 79
                If CardActiv(I) = 1 Then
                    ActCard(I - 64).Checked = True
                Else
                    ActCard(I - 64).Checked = False
                End If
            Next
        End If

    End Sub

    ''' <summary>
    ''' Writes the 79 states to Quete.set, one per line, replacing any earlier file; RecupConfig
    ''' reads them back in the same order. The boxes are not consulted, since CheckingCardBox has
    ''' already stored every change in CardActiv.
    ''' </summary>
    Private Sub SauveConfig_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SauveConfig.Click

        Dim Output As New IO.StreamWriter("Quete.set")

        For I = 1 To 79
            Output.WriteLine(CardActiv(I))
        Next

        Output.Close()

    End Sub

    ''' <summary>
    ''' Sets cards 1 to 49 active. Cards 50 to 79 keep their stored values, so the deactivation
    ''' count is left with those of them that are inactive.
    ''' </summary>
    Private Sub ActiveAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ActiveAll.Click

        ' Cards 1 to 49 make up categories 1 to 7.
        For I = 1 To 49
            CardActiv(I) = 1
        Next

        ' With cards 1 to 49 now active, only inactive cards from 50 to 79 stay in the count. For
        ' example, if 3 of them hold 0, NoDesac becomes 3 whatever it was before.
        NoDesac = 0
        For I = 50 To 79
            If CardActiv(I) = 0 Then NoDesac = NoDesac + 1
        Next

        ' The boxes of categories 8 and 9 show cards 50 to 79, which keep their values.
        If CardCat(8).Checked Or CardCat(9).Checked Then Exit Sub

        ' All 15 boxes are checked, hidden ones included, because each of categories 1 to 7 holds
        ' only cards 1 to 49. The change comes from code, so no Click reaches CheckingCardBox and
        ' the count just set stays as it is.
        For I = 1 To 15
            ActCard(I).Checked = True
        Next

    End Sub

    ''' <summary>
    ''' This button is also where CheckingCardBox moves the focus when it refuses a deactivation.
    ''' </summary>
    Private Sub FermerActiv_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FermerActiv.Click

        Me.Close()

    End Sub

End Class
