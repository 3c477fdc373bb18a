''' <summary>
''' Sets up the game's players on a four-row form before a game starts. On load it either resets
''' every row to defaults or, when StylSort is 1, refills rows from the previous players' shared
''' arrays. Change handlers then keep each row's picture, angel and layer labels in step with its
''' spinners. Category choices per row sit in the Z-prefixed arrays until Starting checks the rows,
''' copies named rows into the shared player arrays, clears the main form's meters and ranking, and
''' deals cards onto the candles through AttribCandle. Quitting instead sets Reini and re-enables
''' the main form's start controls.
''' </summary>
Public Class Joueurs

    Private Sub Joueurs_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' NPlay is kept in NPlay2 so the StylSort 1 branch can still redraw that many previous
        ' players after NPlay is cleared; Starting recounts it.
        NPlay2 = NPlay
        NPlay = 0
        For I = 1 To 4
            OptHuman(I).Checked = True
            OptCompu(I).Checked = False
            OptForce(I).Visible = False
            ' Each handler uses the sender's Tag as the row index into these arrays, so every
            ' control's Tag must hold its row number 1 to 4.
            AddHandler Faceno(I).ValueChanged, AddressOf Faceno_ValueChanged
            AddHandler NoAng(I).ValueChanged, AddressOf NoAng_ValueChanged
            AddHandler NoLayer(I).ValueChanged, AddressOf NoLayer_ValueChanged
            AddHandler OptHuman(I).Click, AddressOf OptHuman_Click
            AddHandler OptCompu(I).Click, AddressOf OptCompu_Click
            AddHandler OptForce(I).SelectionChangeCommitted, AddressOf OptForce_SelectionChangeCommitted
            ' The OptForce index is zero-based while ForceOrdi is one-based, so index 3 matches
            ' the default strength 4 set below.
            If StylSort <> 1 Then OptForce(I).SelectedIndex = 3
        Next I

        If StylSort <> 1 Then
            ' Default face numbers for the four rows, turned into picture file names below.
            Fac(1) = 1
            Fac(2) = 2
            Fac(3) = 7
            Fac(4) = 15

            For I = 1 To 4
                ' An empty name means the row is skipped when Starting counts players.
                Nam(I) = ""
                Anges(I) = 0
                Layer(I) = 1
                VolDataPlay(I) = 0
                StepLay(I) = 100
                For J = 1 To 14
                    CatPlay(I, J) = 0
                Next J
                PlayHum(I) = 1
                PlayOrdi(I) = 0
                ForceOrdi(I) = 4
                OptForce(I).SelectedIndex = ForceOrdi(I) - 1
            Next I

            For I = 1 To 4
                Nom(I).Text = Nam(I)
                Faceno(I).Value = Fac(I)
                If Faceno(I).Value < 10 Then
                    ' Str puts a leading space before a positive number and Right keeps only the
                    ' digits. Face 7 gives " 7", then "7", then "c07.gif"; face 15 gives
                    ' "c15.gif".
                    PIC = "c0" & Microsoft.VisualBasic.Right(Str(Faceno(I).Value), 1) & ".gif"
                Else
                    PIC = "c" & Microsoft.VisualBasic.Right(Str(Faceno(I).Value), 2) & ".gif"
                End If
                Face(I).Image = Image.FromFile(PIC)
                NoAng(I).Value = Anges(I)
                NoLayer(I).Value = Layer(I)
                ' Row data goes into the Z arrays so the category dialog can edit it without
                ' touching the players' arrays until Starting copies it back.
                ZVolDataPlay(I) = VolDataPlay(I)
                For J = 1 To 14
                    ZCatPlay(I, J) = CatPlay(I, J)
                Next J
                OptHuman(I).Checked = True
                OptCompu(I).Checked = False
                OptForce(I).Visible = False
            Next I
        ElseIf StylSort = 1 Then
            ' Only the previous players' rows are refilled; rows above NPlay2 keep whatever their
            ' controls already hold.
            For I = 1 To NPlay2
                Nom(I).Text = Nam(I)
                Faceno(I).Value = Fac(I)
                If Faceno(I).Value < 10 Then
                    PIC = "c0" & Microsoft.VisualBasic.Right(Str(Faceno(I).Value), 1) & ".gif"
                Else
                    PIC = "c" & Microsoft.VisualBasic.Right(Str(Faceno(I).Value), 2) & ".gif"
                End If
                Face(I).Image = Image.FromFile(PIC)
                ' TotAng rather than Anges is shown here, so a replay starts from the total
                ' reached earlier.
                NoAng(I).Value = TotAng(I)
                NoLayer(I).Value = Layer(I)
                ZVolDataPlay(I) = VolDataPlay(I)
                For J = 1 To 14
                    ZCatPlay(I, J) = CatPlay(I, J)
                Next J
                ' This is set before the visibility choice so a computer row shows its stored
                ' strength when the list appears.
                OptForce(I).SelectedIndex = ForceOrdi(I) - 1
                If PlayHum(I) = 1 Then
                    OptHuman(I).Checked = True
                    OptCompu(I).Checked = False
                    OptForce(I).Visible = False
                Else
                    OptHuman(I).Checked = False
                    OptCompu(I).Checked = True
                    OptForce(I).Visible = True
                End If
            Next I
        End If

        ' This runs after both branches, so the labels match whatever values the spinners now
        ' hold.
        For I = 1 To 4
            If NoLayer(I).Value > 1 Then
                Laye(I).Text = NoLayer(I).Value & " Couches"
            Else
                Laye(I).Text = NoLayer(I).Value & " Couche"
            End If
            If NoAng(I).Value > 1 Then
                Ang(I).Text = NoAng(I).Value & " Anges"
            Else
                Ang(I).Text = NoAng(I).Value & " Ange"
            End If
            ' NoLayer has a minimum of 1, so there is no division by zero. Below 10% the value is
            ' rounded half up to one decimal, otherwise to a whole number. For example, 3 gives 33%, 6
            ' gives 17%, 11 gives 9.1% and 20 gives 5%.
            StepLa(I) = 100 / NoLayer(I).Value
            If StepLa(I) < 10 Then
                LayerPerc(I).Text = Int(StepLa(I) * 10 + 0.5) / 10 & "%"
            ElseIf (StepLa(I) - Int(StepLa(I))) >= 0.5 Then
                LayerPerc(I).Text = Int(StepLa(I) + 1) & "%"
            Else
                LayerPerc(I).Text = Int(StepLa(I)) & "%"
            End If
        Next I

    End Sub

    ''' <summary>
    ''' Uses the same naming rule as Load and reloads the picture file each time the spinner moves.
    ''' </summary>
    Private Sub Faceno_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If Faceno(sender.Tag).Value < 10 Then
            PIC = "c0" & Microsoft.VisualBasic.Right(Str(Faceno(sender.Tag).Value), 1) & ".gif"
        Else
            PIC = "c" & Microsoft.VisualBasic.Right(Str(Faceno(sender.Tag).Value), 2) & ".gif"
        End If
        Face(sender.Tag).Image = Image.FromFile(PIC)
    End Sub

    Private Sub NoAng_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NoAng1.ValueChanged
        If NoAng(sender.Tag).Value > 1 Then
            Ang(sender.Tag).Text = NoAng(sender.Tag).Value & " Anges"
        Else
            Ang(sender.Tag).Text = NoAng(sender.Tag).Value & " Ange"
        End If
    End Sub

    Private Sub NoLayer_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If NoLayer(sender.Tag).Value > 1 Then
            Laye(sender.Tag).Text = NoLayer(sender.Tag).Value & " Couches"
        Else
            Laye(sender.Tag).Text = NoLayer(sender.Tag).Value & " Couche"
        End If
        ' Uses the same rounding rule as Load.
        StepLa(sender.Tag) = 100 / NoLayer(sender.Tag).Value
        If StepLa(sender.Tag) < 10 Then
            LayerPerc(sender.Tag).Text = Int(StepLa(sender.Tag) * 10 + 0.5) / 10 & "%"
        ElseIf (StepLa(sender.Tag) - Int(StepLa(sender.Tag))) >= 0.5 Then
            LayerPerc(sender.Tag).Text = Int(StepLa(sender.Tag) + 1) & "%"
        Else
            LayerPerc(sender.Tag).Text = Int(StepLa(sender.Tag)) & "%"
        End If
    End Sub

    Private Sub OptHuman_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OptHuman1.Click
        OptHuman(sender.Tag).Checked = True
        OptCompu(sender.Tag).Checked = False
        OptForce(sender.Tag).Visible = False
    End Sub

    Private Sub OptCompu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OptCompu1.Click
        ' Restores the stored strength, which drops any choice that was shown in the list but not
        ' committed.
        OptForce(sender.Tag).SelectedIndex = ForceOrdi(sender.Tag) - 1
        OptHuman(sender.Tag).Checked = False
        OptCompu(sender.Tag).Checked = True
        OptForce(sender.Tag).Visible = True
    End Sub

    Private Sub OptForce_SelectionChangeCommitted(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OptForce1.SelectionChangeCommitted
        ' Only a committed choice updates ForceOrdi, turning the zero-based index into strength 1
        ' to 4.
        ForceOrdi(sender.Tag) = OptForce(sender.Tag).SelectedIndex + 1
    End Sub

    Private Sub Categories1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Categories1.Click
        ' IdCateg tells the category dialog which row it is editing.
        IdCateg = 1
        Categorie.ShowDialog()
    End Sub

    Private Sub Categories2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Categories2.Click
        IdCateg = 2
        Categorie.ShowDialog()
    End Sub
    Private Sub Categories3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Categories3.Click
        IdCateg = 3
        Categorie.ShowDialog()
    End Sub
    Private Sub Categories4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Categories4.Click
        IdCateg = 4
        Categorie.ShowDialog()
    End Sub

    Private Sub ActiveCards_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ActiveCards.Click
        ArmureActiv.ShowDialog()
    End Sub

    Private Sub HelpPlay_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HelpPlay.Click
        Explic.ShowDialog()
    End Sub

    Private Sub QuitGame_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles QuitGame.Click
        ' Puts the main form back into its not-started state. Reini set to 1 is left for other
        ' code to act on.
        Quete.TerminerUnePartieToolStripMenuItem.Enabled = False
        Quete.DébuterUnePartieToolStripMenuItem.Enabled = True
        Quete.DebuterPartie.Visible = True
        Reini = 1
        Me.Close()
    End Sub

    Private Sub Starting_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Starting.Click

        ' Named rows are packed into player slots in order, so names in rows 2 and 4 become
        ' players 1 and 2. ZCatPlay, ZVolDataPlay and StepLa are read by row, while the player
        ' arrays are written by slot.
        NPlay = 0
        For I = 1 To 4
            If Nom(I).Text <> "" Then
                NPlay = NPlay + 1
                Nam(NPlay) = Nom(I).Text
                Fac(NPlay) = Faceno(I).Value
                Anges(NPlay) = NoAng(I).Value
                TotAng(NPlay) = Anges(NPlay)
                Layer(NPlay) = NoLayer(I).Value
                VolDataPlay(NPlay) = ZVolDataPlay(I)
                StepLay(NPlay) = StepLa(I)
                For J = 1 To 14
                    CatPlay(NPlay, J) = ZCatPlay(I, J)
                Next J
                If OptHuman(I).Checked = True Then
                    PlayHum(NPlay) = 1
                    PlayOrdi(NPlay) = 0
                Else
                    PlayHum(NPlay) = 0
                    PlayOrdi(NPlay) = 1
                    ForceOrdi(NPlay) = OptForce(I).SelectedIndex + 1
                End If
            End If
        Next I

        For I = 1 To 4
            ' A computer row must have a name, because an empty name would quietly drop it from
            ' the count above.
            If Nom(I).Text = "" And OptCompu(I).Checked = True Then
                Reponse = "Veuillez donner un nom à chaque joueur virtuel," & vbLf & "ou choisissez «Joueur Humain» pour désactiver ce joueur."
                MessageBox.Show(Reponse, "La Quête de l'Armure de Dieu - Joueur virtuel sans nom", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Exit Sub
            End If
        Next I

        If NPlay = 0 Then
            Reponse = "Aucun nom de joueur n'a été inscrit." & vbLf & vbLf & "Veuillez inscrire au moins un nom de joueur avant de continuer."
            MessageBox.Show(Reponse, "La Quête de l'Armure de Dieu - Aucun joueur?", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Nom(1).Focus()
        Else
            For I = 1 To NPlay
                ' A VolDataPlay of zero is treated as no category chosen for that player.
                If VolDataPlay(I) = 0 Then
                    Reponse = Nam(I) & " n'a choisi aucune catégorie." & vbLf & vbLf & "Veuillez choisir au moins une catégorie avant de continuer."
                    MessageBox.Show(Reponse, "La Quête de l'Armure de Dieu - Aucune catégorie?", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    Exit Sub
                End If
            Next I

            For I = 1 To NPlay
                ' Computer players start without angels, whatever their spinner showed.
                If PlayOrdi(I) = 1 Then
                    Anges(I) = 0
                    TotAng(I) = 0
                End If
            Next I

            ' The main form first shows player 1, because slot 1 holds the first named row.
            Quete.NomJoueur.Text = Nam(1)
            If Fac(1) < 10 Then
                PIC = "c0" & Microsoft.VisualBasic.Right(Str(Fac(1)), 1) & ".gif"
            Else
                PIC = "c" & Microsoft.VisualBasic.Right(Str(Fac(1)), 2) & ".gif"
            End If
            Quete.FaceJoueur.Image = Image.FromFile(PIC)

            ' All four ranking rows are cleared first, so rows past NPlay stay blank when there
            ' are fewer players than before.
            For I = 1 To 4
                RankName(I).Text = ""
                RankScor(I).Value = 0
            Next I
            For I = 1 To NPlay
                RankName(I).Text = Nam(I)
                RankScor(I).Value = 0
            Next I

            Quete.MeterOverall.Value = 0
            Quete.MeterHelmet.Value = 0
            Quete.MeterBreast.Value = 0
            Quete.MeterBelt.Value = 0
            Quete.MeterSword.Value = 0
            Quete.MeterShield.Value = 0
            Quete.MeterShoes.Value = 0
            For I = 1 To 4
                ZHelm(I) = 0
                ZBrea(I) = 0
                ZBelt(I) = 0
                ZSwor(I) = 0
                ZShie(I) = 0
                ZShoe(I) = 0
                ZOver(I) = 0
            Next I
            ' All 36 candles are switched back on before cards are dealt onto them.
            For I = 1 To 36
                Candle(I).Image = Image.FromFile("Button-CandleOn.gif")
            Next I
            AttribCandle()

            ' CandleOrdi is set only when the first player to act is a computer.
            If PlayOrdi(1) = 1 Then
                CandleOrdi = 1
            End If

            Me.Close()
        End If

    End Sub

    ''' <summary>
    ''' Deals card numbers 1 to 79 onto the 36 candles. CandleVal records which card each candle
    ''' holds, with 0 meaning none yet, and CardAtt records which cards are already placed.
    ''' </summary>
    Public Sub AttribCandle()
        CandleUsed = 0
        For I = 1 To 36
            Candle(I).Enabled = True
            CandleCheck(I) = 0
            CandleVal(I) = 0
        Next I
        For I = 1 To 79
            CardAtt(I) = 0
        Next I

        For I = 1 To 4
            ' A card with CardActiv 0 is marked placed at once, so its loop never runs and it is
            ' never dealt. Otherwise random candles are drawn until a free one is found.
            If CardActiv(I) = 0 Then CardAtt(I) = 1
            Do While CardAtt(I) = 0
                Randomize()
                X = Int(Rnd() * 36) + 1
                If CandleVal(X) = 0 Then
                    CandleVal(X) = I
                    CardAtt(I) = 1
                End If
            Loop
        Next I
        ' Cards 47 to 49 get the same guaranteed placement as cards 1 to 4, before the remaining
        ' candles are filled.
        For I = 47 To 49
            If CardActiv(I) = 0 Then CardAtt(I) = 1
            Do While CardAtt(I) = 0
                Randomize()
                X = Int(Rnd() * 36) + 1
                If CandleVal(X) = 0 Then
                    CandleVal(X) = I
                    CardAtt(I) = 1
                End If
            Loop
        Next I
        ' Each candle still empty draws random card numbers until one is active and not yet
        ' placed, so no card lands on two candles.
        For I = 1 To 36
            Do While CandleVal(I) = 0
                Randomize()
                X = Int(Rnd() * 79) + 1
                If CardActiv(X) = 0 Then CardAtt(X) = 1
                If CardAtt(X) = 0 Then
                    CandleVal(I) = X
                    CardAtt(X) = 1
                End If
            Loop
        Next I
    End Sub

End Class
