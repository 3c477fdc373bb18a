' Runs the question dialog of the quiz. Clicks on any part of an answer go through RegAnswer,
' which ignores the click, uses it only to clear state, or passes the answer to GiveResults. The
' help button takes away up to two answers per question and charges the current player's Anges
' count. It sets AngDesac and Desamorc, which RegAnswer then checks. For a computer player,
' LetOrdi picks the answer and sets ReadyAnswer first. Sortie will not close the form until ResOk
' is nonzero; it then handles a win, moves RankJ to the next player, refreshes the Quete form and
' resets spent candle and question pools.
Partial Public Class Question
    Inherits System.Windows.Forms.Form

#Region "Subs & Functions"

    ''' <summary>
    ''' Checks run in a fixed order. A removed answer is refused first, then a click made before
    ''' ReadyAnswer is set. Then a pending Desamorc is cleared, and finally an answer that was
    ''' already scored is refused. Only a click that passes all four checks sets ResIndex and scores
    ''' the answer.
    ''' </summary>
    Sub RegAnswer()
        '
        If AngDesac(III) = 1 Then Sortie.Focus() : Exit Sub
        '
        If ReadyAnswer = 0 Then
            ' The radio button is unchecked again so that nothing looks selected before the player
            ' may answer.
            AnswerMain(III).Checked = False : If LetOrdi.Enabled Then LetOrdi.Focus()
            Exit Sub
        End If
        '
        If Desamorc = 1 Then
            ' The click is used only to tidy the answers after the last Anges was spent: checks
            ' are cleared and removed answers are hidden. The answer itself is not recorded, and
            ' the next click is handled normally.
            For I = 1 To 4 : If AnswerMain(I).Visible Then AnswerMain(I).Checked = False
            Next I
            For I = 1 To 4 : If AngDesac(I) = 1 Then AnswerMain(I).Visible = False
            Next I
            Desamorc = 0
            Exit Sub
        End If
        '
        If ResOk <> 0 Then Sortie.Focus() : Exit Sub
        ' GiveResults reads the chosen index from ResIndex, so this assignment must come before
        ' the call.
        ResIndex = III
        GiveResults()
    End Sub

#End Region

#Region "Events"

    '***** Mouse in and out of the Tag's *****
    '******************************************
    ' Tool tips derived from Tag's
    Private Sub TiHelmet_MouseMove(ByVal sender As Object, ByVal e As System.EventArgs) Handles TiHelmet.MouseMove
        ' Each Ti control shows its matching Tag label while the pointer moves over it and hides
        ' it on leave; the pattern repeats for all twelve pairs below.
        TagHS.Visible = True
    End Sub
    Private Sub TiHelmet_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TiHelmet.MouseLeave
        TagHS.Visible = False
    End Sub
    '
    Private Sub TiBreast_MouseMove(ByVal sender As Object, ByVal e As System.EventArgs) Handles TiBreast.MouseMove
        TagBR.Visible = True
    End Sub
    Private Sub TiBreast_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TiBreast.MouseLeave
        TagBR.Visible = False
    End Sub
    '
    Private Sub TiBelt_MouseMove(ByVal sender As Object, ByVal e As System.EventArgs) Handles TiBelt.MouseMove
        TagBT.Visible = True
    End Sub
    Private Sub TiBelt_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TiBelt.MouseLeave
        TagBT.Visible = False
    End Sub
    '
    Private Sub TiSword_MouseMove(ByVal sender As Object, ByVal e As System.EventArgs) Handles TiSword.MouseMove
        TagSS.Visible = True
    End Sub
    Private Sub TiSword_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TiSword.MouseLeave
        TagSS.Visible = False
    End Sub
    '
    Private Sub TiShield_MouseMove(ByVal sender As Object, ByVal e As System.EventArgs) Handles TiShield.MouseMove
        TagSF.Visible = True
    End Sub
    Private Sub TiShield_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TiShield.MouseLeave
        TagSF.Visible = False
    End Sub
    '
    Private Sub TiShoes_MouseMove(ByVal sender As Object, ByVal e As System.EventArgs) Handles TiShoes.MouseMove
        TagSP.Visible = True
    End Sub
    Private Sub TiShoes_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TiShoes.MouseLeave
        TagSP.Visible = False
    End Sub

    ' Tool tips derived from TI's 2
    Private Sub TiHelmet2_MouseMove(ByVal sender As Object, ByVal e As System.EventArgs) Handles TiHelmet2.MouseMove
        TagHS2.Visible = True
    End Sub
    Private Sub TiHelmet2_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TiHelmet2.MouseLeave
        TagHS2.Visible = False
    End Sub
    '
    Private Sub TiBreast2_MouseMove(ByVal sender As Object, ByVal e As System.EventArgs) Handles TiBreast2.MouseMove
        TagBR2.Visible = True
    End Sub
    Private Sub TiBreast2_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TiBreast2.MouseLeave
        TagBR2.Visible = False
    End Sub
    '
    Private Sub TiBelt2_MouseMove(ByVal sender As Object, ByVal e As System.EventArgs) Handles TiBelt2.MouseMove
        TagBT2.Visible = True
    End Sub
    Private Sub TiBelt2_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TiBelt2.MouseLeave
        TagBT2.Visible = False
    End Sub
    '
    Private Sub TiSword2_MouseMove(ByVal sender As Object, ByVal e As System.EventArgs) Handles TiSword2.MouseMove
        TagSS2.Visible = True
    End Sub
    Private Sub TiSword2_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TiSword2.MouseLeave
        TagSS2.Visible = False
    End Sub
    '
    Private Sub TiShield2_MouseMove(ByVal sender As Object, ByVal e As System.EventArgs) Handles TiShield2.MouseMove
        TagSF2.Visible = True
    End Sub
    Private Sub TiShield2_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TiShield2.MouseLeave
        TagSF2.Visible = False
    End Sub
    '
    Private Sub TiShoes2_MouseMove(ByVal sender As Object, ByVal e As System.EventArgs) Handles TiShoes2.MouseMove
        TagSP2.Visible = True
    End Sub
    Private Sub TiShoes2_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TiShoes2.MouseLeave
        TagSP2.Visible = False
    End Sub

    '***** Mouse action over objects (except for the 4 possible answers) *****
    '************************************************************************
    ' For the question
    Private Sub QuesText_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles QuesText.Click
        ' Clicking read-only text returns focus to Sortie instead of leaving it on the clicked
        ' control.
        Sortie.Focus()
    End Sub
    ' For the result
    Private Sub Resul_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Resul1.Click, Resul2.Click, Resul3.Click, Resul4.Click
        Sortie.Focus()
    End Sub

    '***** Mouse action over the 4 possible answers *****
    '****************************************************
    ' Data gathering, depending on which answer is clicked
    Private Sub Answer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Answer1.Click, Answer2.Click, Answer3.Click, Answer4.Click
        ' The control's Tag holds its answer number, 1 to 4, which indexes AnswerMain, AngDesac
        ' and the other per-answer arrays. The same goes for the label and text handlers below, so
        ' clicking any part of an answer selects it.
        III = sender.Tag : RegAnswer()
    End Sub
    Private Sub LabelNo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelNo1.Click, LabelNo2.Click, LabelNo3.Click, LabelNo4.Click
        III = sender.Tag : RegAnswer()
    End Sub
    Private Sub AnswText_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AnswText1.Click, AnswText2.Click, AnswText3.Click, AnswText4.Click
        III = sender.Tag : RegAnswer()
    End Sub
    Private Sub HelpAngel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HelpAngel.Click
        ' Two answers are the most that can be removed, so at least two answers always stay on
        ' screen.
        If AngelCount = 2 Then
            Reponse = "Désolé, aucune autre aide n'est disponible pour cette question." & vbLf & vbLf & "Veuillez choisir entre les deux réponses restantes."
            MessageBox.Show(Reponse, "La Quête de l'Armure de Dieu - Aucune autre aide disponible",
                                                            MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Sortie.Focus() : Exit Sub
        End If
        '
        AngelCount = AngelCount + 1
        ' The first use removes the answer at ZOrd(4), the second the one at ZOrd(3). Each removed
        ' answer is hidden, its text is struck out and it is flagged in AngDesac, so RegAnswer
        ' will refuse it.
        Select Case AngelCount
            Case 1
                AnswerMain(ZOrd(4)).Visible = False
                AnswTextMain(ZOrd(4)).Font = New Font(AnswTextMain(ZOrd(4)).Font, AnswTextMain(ZOrd(4)).Font.Style Or FontStyle.Strikeout)
                AngDesac(ZOrd(4)) = 1
            Case 2
                AnswerMain(ZOrd(3)).Visible = False
                AnswTextMain(ZOrd(3)).Font = New Font(AnswTextMain(ZOrd(3)).Font, AnswTextMain(ZOrd(3)).Font.Style Or FontStyle.Strikeout)
                AngDesac(ZOrd(3)) = 1
        End Select
        ' Each use costs the current player one from Anges(RankJ). When that reaches 0, the button
        ' is disabled and Desamorc makes RegAnswer spend the next answer click on clean-up.
        Anges(RankJ) = Anges(RankJ) - 1
        '
        Text1.Text = Anges(RankJ)
        If Anges(RankJ) = 0 Then HelpAngel.Enabled = False : Desamorc = 1 : Sortie.Focus()
        '
    End Sub
    Private Sub LetOrdi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LetOrdi.Click
        ' ReadyAnswer must be 1 before RegAnswer runs; otherwise its not-ready check would reject
        ' the computer's choice. GoodOrdi = 1 chooses the answer at ZOrd(1), otherwise the one at
        ' ZOrd(K).
        AnswerOrdi() : LetOrdi.Visible = False : ReadyAnswer = 1
        '
        If GoodOrdi = 1 Then III = ZOrd(1) Else III = ZOrd(K)
        '
        RegAnswer()
    End Sub

    '***** Click on the Exit Button *****
    '************************************
    ' Choice for going on with the game or close it
    Private Sub Sortie_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Sortie.Click
        ' Nothing moves on until an answer is scored. A human player is sent back to the question,
        ' and a computer player's turn is pointed back at LetOrdi.
        DeclTime4 = 0 : If ResOk = 0 Then
            If PlayHum(RankJ) = 1 Then
                Reponse = "Aucune réponse n'a été donnée." & vbLf & vbLf & "Veuillez répondre à la question avant de continuer."
                MessageBox.Show(Reponse, "La Quête de l'Armure de Dieu - Aucune réponse n'a été donnée.",
                                                         MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Sortie.Focus()
                Exit Sub
            Else
                Reponse = Nam(RankJ) & " n'a pas répondu à la question." & vbLf & vbLf &
                                       "Veuillez permettre à " & Nam(RankJ) & " de répondre à la question avant de continuer."
                MessageBox.Show(Reponse, "La Quête de l'Armure de Dieu - Aucune réponse donnée.",
                                                         MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                LetOrdi.Focus() : Exit Sub
            End If
        End If
        '
        For J = 1 To 4 : AnswTextMain(J).Text = ""
        Next J : QuesText.Text = "" : Refer.Text = ""
        ' On a win, all meters are shown full and the Winner dialog opens. The method then keeps
        ' running past Me.Close, so Gagnant is cleared near the end.
        If ZOver(RankJ) = 100 Then
            Gagnant = 1 : Ranking() : Quete.MeterHelmet.Value = 100 : Quete.MeterBreast.Value = 100
            Quete.MeterBelt.Value = 100 : Quete.MeterSword.Value = 100 : Quete.MeterShield.Value = 100 : Quete.MeterShoes.Value = 100
            Quete.MeterOverall.Value = 100 : Winner.ShowDialog() : Me.Close()
        End If
        ' Advances to the next player with wraparound; with NPlay = 3, RankJ goes 3 → 1.
        RankJ = RankJ + 1 : If RankJ > NPlay Then RankJ = 1
        Ranking()
        '
        Quete.NomJoueur.Text = Nam(RankJ)
        ' Str puts a leading space before positive numbers, so Right keeps only the digits. For
        ' example, Fac = 7 gives "c07.gif" and Fac = 12 gives "c12.gif"; the file is loaded by
        ' relative path.
        If Fac(RankJ) < 10 Then PIC = "c0" & Microsoft.VisualBasic.Right(Str(Fac(RankJ)), 1) & ".gif" Else PIC = "c" & Microsoft.VisualBasic.Right(Str(Fac(RankJ)), 2) & ".gif"
        Quete.FaceJoueur.Image = System.Drawing.Bitmap.FromFile(PIC)
        '
        Quete.MeterHelmet.Value = ZHelm(RankJ)
        Quete.MeterBreast.Value = ZBrea(RankJ)
        Quete.MeterBelt.Value = ZBelt(RankJ)
        Quete.MeterSword.Value = ZSwor(RankJ)
        Quete.MeterShield.Value = ZShie(RankJ)
        Quete.MeterShoes.Value = ZShoe(RankJ)
        ' The overall score is the mean of the six pieces; for example, 100, 100, 50, 50, 0 and 0
        ' give 300 / 6 = 50.
        ZOver(RankJ) = (ZHelm(RankJ) + ZBrea(RankJ) + ZBelt(RankJ) + ZSwor(RankJ) + ZShie(RankJ) + ZShoe(RankJ)) / 6
        Quete.MeterOverall.Value = ZOver(RankJ)
        '
        ' Quite rare but happens (??????)
        If CandleUsed = 36 Then
            Call Joueurs.AttribCandle()
            For I = 1 To 36 : Candle(I).Image = System.Drawing.Bitmap.FromFile("Button-CandleOn.gif")
                CandleCheck(I) = 0
            Next I
        End If
        '
        If CatChosen = 1 And QCount(CatChosen) = 45 Then
            For I = 1 To 50 : Q(CatChosen, I) = 0 : Next I : QCount(CatChosen) = 0
        End If
        If CatChosen > 1 And QCount(CatChosen) = 450 Then
            For I = 1 To 500 : Q(CatChosen, I) = 0 : Next I : QCount(CatChosen) = 0
        End If
        ' CandleOrdi is raised when the incoming player is computer-controlled, but a win clears
        ' it along with Gagnant.
        If PlayOrdi(RankJ) = 1 Then CandleOrdi = 1
        If Gagnant = 1 Then Gagnant = 0 : CandleOrdi = 0
        Me.Close()
    End Sub

#End Region

End Class
