''' <summary>
''' Plays single Question turns on Quiz de Base and checks how an answer moves the player's six
''' armour pieces, and how ranking, the dealing of new candles, decoding and the angel help behave.
''' Player and OnlyQuestion set the globals by hand, so the next Question.ShowDialog asks a known
''' question. NoCard then picks the pieces the answer moves, and StepLay sets how far they move. A
''' turn is handled in two Expects on the same dialog: the first answers once ITime has reached 91,
''' the second reads the result once ITime4 is past 40. ZOrd(1) is the slot of the right answer.
''' </summary>
<Collection("Jeu")>
Public Class QuestionTests

    ''' <summary>One human player, Anne, with these layers and pieces, on Quiz de Base alone.</summary>
    Friend Shared Sub Player(ByVal Layers As Integer, ByVal Helm As Single, ByVal Brea As Single, ByVal Belt As Single, ByVal Swor As Single, ByVal Shie As Single, ByVal Shoe As Single)
        ' The board is fetched first, so its Load defaults are in place before the globals below
        ' are overwritten.
        Ui.Board()
        NPlay = 1 : RankJ = 1 : Nam(1) = "Anne" : Fac(1) = 1 : PlayHum(1) = 1 : PlayOrdi(1) = 0 : Anges(1) = 0
        ' StepLay is how far one answer moves a piece: 3 layers give 100 / 3 = 33.33, and 10
        ' layers give 10.
        StepLay(1) = 100 / Layers
        For C As Integer = 1 To 14
            ' Only category 1 is chosen, so the question comes from Quiz de Base's 50.
            CatPlay(1, C) = If(C = 1, 1, 0)
        Next
        VolDataPlay(1) = 50
        ZHelm(1) = Helm : ZBrea(1) = Brea : ZBelt(1) = Belt : ZSwor(1) = Swor : ZShie(1) = Shie : ZShoe(1) = Shoe
        CandleUsed = 0
    End Sub

    ''' <summary>
    ''' Leaves question N as the only one of Quiz de Base not yet asked; the count makes the turn's
    ''' end free them all again, as after the 45th.
    ''' </summary>
    Friend Shared Sub OnlyQuestion(ByVal N As Integer)
        For K As Integer = 1 To 50
            ' Q(1, K) = 1 marks question K of category 1 as already asked.
            Q(1, K) = If(K = N, 0, 1)
        Next
        QCount(1) = 44
    End Sub

    Private Shared Function Pieces() As Single()
        Return {ZHelm(1), ZBrea(1), ZBelt(1), ZSwor(1), ZShie(1), ZShoe(1)}
    End Function

    Private Shared Function Meters() As Integer()
        ' Meter values are integers, so they show the pieces rounded: 33.33 shows as 33 and 16.67
        ' as 17.
        Return Enumerable.Range(1, 6).Select(Function(N) Meter(N).Value).ToArray()
    End Function

    <Fact>
    Sub ARightAnswerShowsTheDecodedQuestionAndRaisesTheCardsPieces()
        Dim Shown As String = Nothing, Answers() As String = Nothing, Plus() As Boolean = Nothing, Minus() As Boolean = Nothing
        Dim Reference As String = Nothing, Moved() As Integer = Nothing
        Ui.Run(Sub()
                   ' Card 5 names the helmet, shield and shoes. The RightHelm, RightShie and
                   ' RightShoe marks show, and no Wrong mark does.
                   Player(3, 0, 0, 0, 0, 0, 0)
                   OnlyQuestion(46)
                   NoCard = 5
                   Dim Q As Question = Jeu.Question
                   Ui.Expect("Question", Sub(F)
                                             Shown = Q.QuesText.Text
                                             Answers = Enumerable.Range(1, 4).Select(Function(N) AnswTextMain(N).Text).ToArray()
                                             Plus = {Q.RightHelm.Visible, Q.RightBrea.Visible, Q.RightBelt.Visible, Q.RightSwor.Visible, Q.RightShie.Visible, Q.RightShoe.Visible}
                                             Minus = {Q.WrongHelm.Visible, Q.WrongBrea.Visible, Q.WrongBelt.Visible, Q.WrongSwor.Visible, Q.WrongShie.Visible, Q.WrongShoe.Visible}
                                             ' The right answer, La Genèse, sits in slot 2 of the
                                             ' list read above, which makes ZOrd(1) = 2 for
                                             ' question 46.
                                             Ui.Click(AnswerMain(ZOrd(1)))
                                         End Sub, Function(F) ITime >= 91)
                   Ui.Expect("Question", Sub(F)
                                             ' Refer is read in the second stage, after the
                                             ' answer, when it shows the reference.
                                             Reference = Q.Refer.Text
                                             Moved = Meters()
                                             Ui.Click(Q.Sortie)
                                         End Sub, Function(F) ITime4 > 40)
                   Q.ShowDialog()
               End Sub)
        Assert.Equal("Quel est le premier livre de la Bible?", Shown)
        Assert.Equal({"Le Lévitique", "La Genèse", "Matthieu", "L'Exode"}, Answers)
        Assert.Equal({True, False, False, False, True, True}, Plus)
        Assert.Equal({False, False, False, False, False, False}, Minus)
        Assert.Equal("Genèse 1:1", Reference)
        Dim Third As Single = 100 / 3
        ' Each piece named by the card rises from 0 by StepLay = 100 / 3, which the meters show as
        ' 33.
        Assert.Equal({Third, 0, 0, 0, Third, Third}, Pieces())
        Assert.Equal({33, 0, 0, 0, 33, 33}, Moved)
    End Sub

    <Fact>
    Sub AWrongAnswerLowersTheCardsPiecesButNeverBelowZero()
        Dim Result As String = Nothing, Moved() As Integer = Nothing
        Ui.Run(Sub()
                   ' A wrong answer on card 26 takes 33.33 from each piece it names. The helmet,
                   ' at 20, stops at 0 rather than going below. The shield falls from 50 to 16.67,
                   ' shown as 17. The breastplate keeps its 40, so the card does not name it.
                   Player(3, 20, 40, 0, 0, 50, 0)
                   OnlyQuestion(46)
                   NoCard = 26
                   Dim Q As Question = Jeu.Question
                   ' ZOrd(2) differs from ZOrd(1), so it is a wrong slot, and its ResulMain label
                   ' reads Mauvaise réponse.
                   Ui.Expect("Question", Sub(F) Ui.Click(AnswerMain(ZOrd(2))), Function(F) ITime >= 91)
                   Ui.Expect("Question", Sub(F)
                                             Result = ResulMain(ZOrd(2)).Text
                                             Moved = Meters()
                                             Ui.Click(Q.Sortie)
                                         End Sub, Function(F) ITime4 > 40)
                   Q.ShowDialog()
               End Sub)
        Assert.Equal("Mauvaise réponse", Result)
        Assert.Equal({0, 40, 0, 0, 16.67, 0}, Pieces().Select(Function(P) Math.Round(P, 2)))
        Assert.Equal({0, 40, 0, 0, 17, 0}, Moved)
    End Sub

    <Fact>
    Sub AWeakPointCardStrengthensTheWeakestPiece()
        Ui.Run(Sub()
                   ' StepLay is 10, and the breastplate and belt tie as weakest at 10. NoWeak = 2
                   ' shows the breastplate was taken: it rises to 40 while every other piece keeps
                   ' its value.
                   Player(10, 50, 10, 10, 60, 70, 80)
                   OnlyQuestion(46)
                   NoCard = 48
                   Ui.Expect("Question", Sub(F)
                                             Ui.Click(AnswerMain(ZOrd(1)))
                                             Ui.Click(Jeu.Question.Sortie)
                                         End Sub, Function(F) ITime >= 91)
                   Jeu.Question.ShowDialog()
               End Sub)
        Assert.Equal(2, NoWeak)
        Assert.Equal("030000000000", CarteId(48))
        Assert.Equal({50, 40, 10, 60, 70, 80}, Pieces())
    End Sub

    <Fact>
    Sub TheRankingOrdersThePlayersByOverallScoreAndKeepsTiesInOrder()
        Ui.Run(Sub()
                   Ui.Board()
                   NPlay = 3
                   Nam(1) = "Anne" : Nam(2) = "Bruno" : Nam(3) = "Chloé"
                   ' Bruno's 40 puts him first. Anne and Chloé tie at 10 and keep their player
                   ' order.
                   ZOver(1) = 10 : ZOver(2) = 40 : ZOver(3) = 10
                   Jeu.Question.Ranking()
                   Assert.Equal({"Bruno", "Anne", "Chloé"}, {RankName(1).Text, RankName(2).Text, RankName(3).Text})
                   Assert.Equal({40, 10, 10}, {RankScor(1).Value, RankScor(2).Value, RankScor(3).Value})
               End Sub)
    End Sub

    <Fact>
    Sub NewCandlesAreDealtAfterTheThirtySixth()
        Ui.Run(Sub()
                   Ui.PlayGame({"Anne"}, {False},
                               Sub(B As Quete)
                                   ' With 35 candles marked played, candle 36 is the last. Once
                                   ' its turn ends, all 36 are freed and dealt again from cards 1
                                   ' to 49, the ones Load leaves active, with no card used twice.
                                   For N As Integer = 1 To 35
                                       CandleCheck(N) = 1
                                   Next
                                   CandleUsed = 35
                                   BoardTests.ExpectTurn()
                                   Ui.Click(B.Candle36)
                                   Assert.Equal(0, CandleUsed)
                                   Assert.True(Enumerable.Range(1, 36).All(Function(N) CandleCheck(N) = 0))
                                   Dim Cards = Enumerable.Range(1, 36).Select(Function(N) CandleVal(N)).ToList()
                                   Assert.Equal(36, Cards.Distinct().Count())
                                   Assert.True(Cards.All(Function(C) C >= 1 And C <= 49))
                               End Sub)
               End Sub)
    End Sub

    ' ---- The rules that a turn rests on

    <Fact>
    Sub DecodeQuesUndoesTheShiftOnItsCodedPositionsOnly()
        Ui.Run(Sub()
                   ' ZQue Dbfd turns into Abcd. D and f each go back three letters, to A and c,
                   ' while b and d are kept, so only every other letter is coded. ZRep(1) and
                   ' ZRep(3) have the other positions coded, with e becoming b and g becoming d.
                   ZQue = "Dbfd"
                   ZRep(1) = "Aecg" : ZRep(2) = "Dbfd" : ZRep(3) = "Aec" : ZRep(4) = "Dbf"
                   ' ZRef carries both the answer order, read back as ZOrd = {2, 1, 4, 3}, and the
                   ' reference, Ps 1:1.
                   ZRef = "2446037Ss#1=1"
                   Jeu.Question.DecodeQues()
                   Assert.Equal("Abcd", ZQue)
                   Assert.Equal({"Abcd", "Abcd", "Abc", "Abc"}, {ZRep(1), ZRep(2), ZRep(3), ZRep(4)})
                   Assert.Equal({2, 1, 4, 3}, {ZOrd(1), ZOrd(2), ZOrd(3), ZOrd(4)})
                   Assert.Equal("Ps 1:1", ZRef)
               End Sub)
    End Sub

    <Fact>
    Sub EveryQuizDeBaseQuestionDecodesToFourSlotsAndAReference()
        Ui.Run(Sub()
                   Dim RightSlots As New List(Of Integer)
                   ' CatChosen = 1 makes Lecture read Quizbase.qad, and NoQuesTrim picks question
                   ' N from it.
                   CatChosen = 1
                   For N As Integer = 1 To 50
                       NoQuesTrim = N
                       Jeu.Question.Lecture()
                       Jeu.Question.DecodeQues()
                       Assert.Equal("Quizbase.qad", CatChosenFile)
                       Assert.EndsWith("?", ZQue)
                       ' ZOrd runs from index 0 to 4, and only 1 to 4 are slots, so Skip(1) drops
                       ' index 0 before checking for a permutation of 1 to 4.
                       Assert.Equal({1, 2, 3, 4}, ZOrd.Skip(1).OrderBy(Function(S) S))
                       ' A reference is an optional book number from 1 to 3, a capitalised book
                       ' name, then chapter:verse or a verse range, as in Genèse 1:1.
                       Assert.Matches("^[1-3]? ?\p{Lu}\p{Ll}+ \d+:\d+(-\d+)?$", ZRef)
                       Assert.True(ZRep.Skip(1).All(Function(A) A.Length > 0 And Not A.Contains("#")), ZQue)
                       RightSlots.Add(ZOrd(1))
                   Next
                   ' Across the 50 questions, the right answer falls in each of the four slots at
                   ' least 10 times.
                   Assert.True(Enumerable.Range(1, 4).All(Function(S) RightSlots.Where(Function(R) R = S).Count() >= 10))
               End Sub)
    End Sub

    <Fact>
    Sub TheAngelHelpStrikesOutTwoWrongAnswersAndNoMore()
        Dim Struck As New List(Of Integer), AngelsLeft As New List(Of Integer), AfterClear As Integer = -1
        Ui.Run(Sub()
                   Player(3, 0, 0, 0, 0, 0, 0)
                   ' With two angels, the first help strikes out one wrong answer: AngDesac is
                   ' set, its button hidden and its text struck out. The second help strikes out
                   ' another. The third finds no angel left, shows the box queued below and leaves
                   ' HelpAngel disabled.
                   Anges(1) = 2
                   OnlyQuestion(24)
                   NoCard = 5
                   Dim Q As Question = Jeu.Question
                   Ui.Expect("Question", Sub(F)
                                             For Help As Integer = 1 To 3
                                                 Ui.Click(Q.HelpAngel)
                                                 Struck.Add(Enumerable.Range(1, 4).Count(Function(S) AngDesac(S) = 1 And Not AnswerMain(S).Visible And AnswTextMain(S).Font.Strikeout))
                                                 AngelsLeft.Add(Anges(1))
                                             Next
                                             Assert.False(Q.HelpAngel.Enabled)
                                             ' As asserted, the first click on the right slot
                                             ' leaves ResOk at 0, and only the second click sets
                                             ' it to 1.
                                             Ui.Click(AnswerMain(ZOrd(1)))
                                             AfterClear = ResOk
                                             Ui.Click(AnswerMain(ZOrd(1)))
                                             Ui.Click(Q.Sortie)
                                         End Sub, Function(F) ITime >= 91)
                   Ui.ExpectBox("Aucune autre aide disponible")
                   Q.ShowDialog()
               End Sub)
        Assert.Equal({1, 2, 2}, Struck)
        Assert.Equal({1, 0, 0}, AngelsLeft)
        Assert.Equal(0, AfterClear)
        Assert.Equal(1, ResOk)
        ' Card 5 raises the helmet from 0 by 100 / 3.
        Assert.Equal(33.33, Math.Round(ZHelm(1), 2))
    End Sub

End Class
