''' <summary>
''' Drives the game's dialogs end to end through the Ui module. Each test queues the windows and
''' message boxes it expects with Ui.Expect, then clicks whatever opens them. Later timer ticks
''' answer each window in turn from the head of that queue, so every Expect must be queued in the
''' order its window opens, including windows opened from inside another answer. The tests read and
''' set the game's shared module variables directly (StylSort, CardActiv, Nam and the like), so a
''' value set before a dialog is what that dialog sees. The single board shown for the whole run
''' carries its state into later tests.
''' </summary>
<Collection("Jeu")>
Public Class ScreenTests

    ' ---- The players' table (Joueurs)

    <Fact>
    Sub ThePlayersTablePacksTheNamedRowsIntoPlayers()
        ' Captured inside the Joueurs answer, while the form still shows the percentages; the
        ' asserts run after Ui.Run returns.
        Dim Percents() As String = Nothing
        Ui.Run(Sub()
                   Dim B As Quete = Ui.Board()
                   ' StylSort and CandleOrdi are reset here because earlier tests may leave them
                   ' changed.
                   StylSort = 0
                   CandleOrdi = 0
                   Ui.Expect("Joueurs", Sub(F)
                                            ' Rows 1 and 3 stay empty, so the named rows 2 and 4
                                            ' must be packed into players 1 and 2, as the asserts
                                            ' on Nam, Fac, Layer and the others check.
                                            Nom(2).Text = "Bruno" : Faceno(2).Value = 5 : NoAng(2).Value = 3 : NoLayer(2).Value = 3
                                            Nom(4).Text = "Dora" : NoAng(4).Value = 2 : NoLayer(4).Value = 11
                                            ' Row 4 becomes a computer player; its force list
                                            ' index 6 is read back as ForceOrdi(2) = 7, one more
                                            ' than the index.
                                            Ui.Click(OptCompu(4))
                                            OptForce(4).SelectedIndex = 6
                                            Ui.Click(Categories(2))
                                            Ui.Click(Categories(4))
                                            ' The asserted texts match 100 divided by each row's
                                            ' layer count: 3 layers gives 33%, 11 gives 9.1%.
                                            Percents = {LayerPerc(2).Text, LayerPerc(4).Text}
                                            Ui.Click(Jeu.Joueurs.Starting)
                                        End Sub)
                   ' Starting opens Categorie once per player, so two players need two queued
                   ' answers, each ticking the first category.
                   For Row As Integer = 1 To 2
                       Ui.Expect("Categorie", Sub(F)
                                                  Ui.Click(CheckCat(1))
                                                  Ui.Click(Jeu.Categorie.Starting)
                                              End Sub)
                   Next
                   Ui.Expect("Pensee", Sub(F) Ui.Click(Jeu.Pensee.FermerActiv))
                   Ui.Click(B.DebuterPartie)
                   Ui.Click(B.TerminerUnePartieToolStripMenuItem)
               End Sub)
        Assert.Equal({"33%", "9.1%"}, Percents)
        Assert.Equal(2, NPlay)
        Assert.Equal({"Bruno", "Dora"}, {Nam(1), Nam(2)})
        ' Dora's face was never set; her 15 matches the default Fac(4) that the new-game test
        ' finds for row 4.
        Assert.Equal({5, 15}, {Fac(1), Fac(2)})
        ' Dora's 2 angels are not kept: the computer player is asserted to end with 0.
        Assert.Equal({3, 0}, {Anges(1), Anges(2)})
        Assert.Equal({3, 11}, {Layer(1), Layer(2)})
        Assert.Equal({1, 0}, {PlayHum(1), PlayHum(2)})
        Assert.Equal({0, 1}, {PlayOrdi(1), PlayOrdi(2)})
        Assert.Equal(7, ForceOrdi(2))
    End Sub

    <Fact>
    Sub ThePlayersTableRefusesEachIncompleteTableWithItsOwnMessage()
        ' Each click on Starting in this test is refused with a message box. The three boxes are
        ' queued after Joueurs and are answered while the Joueurs answer is still running, because
        ' each box opens inside its click.
        Ui.Run(Sub()
                   Dim B As Quete = Ui.Board()
                   StylSort = 0
                   Ui.Expect("Joueurs", Sub(F)
                                            ' No row is filled yet, so this gives «Aucun joueur?».
                                            Ui.Click(Jeu.Joueurs.Starting)
                                            ' A computer row with no name gives «Joueur virtuel
                                            ' sans nom».
                                            Ui.Click(OptCompu(3))
                                            Ui.Click(Jeu.Joueurs.Starting)
                                            Ui.Click(OptHuman(3))
                                            ' Row 3 goes back to human and row 1 gets a name, but
                                            ' no category was clicked, so the refusal is «Aucune
                                            ' catégorie?».
                                            Nom(1).Text = "Anne"
                                            Ui.Click(Jeu.Joueurs.Starting)
                                            Ui.Click(Jeu.Joueurs.QuitGame)
                                        End Sub)
                   Ui.ExpectBox("Aucun joueur?")
                   Ui.ExpectBox("Joueur virtuel sans nom")
                   Ui.ExpectBox("Aucune catégorie?")
                   Ui.Click(B.DebuterPartie)
                   ' Quitting the players' table is expected to leave Reini at 1.
                   Assert.Equal(1, Reini)
               End Sub)
    End Sub

    ' ---- A category's description, Order, help

    <Fact>
    Sub ADescriptionMarksTheSampleAnswerAndLetsItBeAnsweredAgain()
        Dim Right As String = Nothing, Wrong() As String = Nothing, References As New List(Of String), Again As Boolean
        Ui.Run(Sub()
                   Ui.Board()
                   ' IdCateg = 1 selects the category whose description button DescrCateg1 opens
                   ' below.
                   IdCateg = 1
                   Dim C As Categorie = Jeu.Categorie, D As Description = Jeu.Description
                   ' The first showing starts without a description, so the second Categorie
                   ' answer is needed to reach Description.
                   Ui.Expect("Categorie", Sub(F) Ui.Click(C.Starting))
                   Ui.Expect("Categorie", Sub(F)
                                              Ui.Click(C.DescrCateg1)
                                              Ui.Click(C.Starting)
                                          End Sub)
                   Ui.Expect("Description", Sub(F)
                                                ' Read before any answer, when the reference is
                                                ' still empty, and again after answering, when it
                                                ' should show ReferCateg.
                                                References.Add(D.Refer.Text)
                                                ' RepCateg is the index of the right answer, so this
                                                ' click should show «Exact!».
                                                Ui.Click(Answer(RepCateg))
                                                Right = Resul(RepCateg).Text
                                                References.Add(D.Refer.Text)
                                                Ui.Click(D.Examp)
                                                ' Examp should clear the answer: every option from
                                                ' index 1 on is visible again and none is checked.
                                                Again = Answer.Skip(1).All(Function(A) A.Visible And Not A.Checked)
                                                ' Picks a different option within 1 to 4 by
                                                ' wrapping: RepCateg 4 gives 0 + 1 = 1, and RepCateg
                                                ' 2 gives 3.
                                                Dim Other As Integer = RepCateg Mod 4 + 1
                                                Ui.Click(Answer(Other))
                                                ' A wrong pick marks the chosen option and shows the
                                                ' right one, as the asserted pair of texts checks.
                                                Wrong = {Resul(Other).Text, Resul(RepCateg).Text}
                                                Ui.Click(D.Sortie)
                                            End Sub)
                   ' Shown twice to match the two queued Categorie answers. The Description answer
                   ' runs inside the second showing, opened by the click on DescrCateg1.
                   C.ShowDialog()
                   C.ShowDialog()
                   ' Lets the message loop run for a while before Answered is read.
                   Ui.Wait(500)
                   Assert.Equal({"Categorie", "Categorie", "Description"}, Ui.Answered)
               End Sub)
        Assert.Equal("Exact!", Right)
        Assert.True(Again)
        Assert.Equal({"Mauvaise réponse", "Réponse exacte ->"}, Wrong)
        Assert.Equal("", References(0))
        Assert.Equal(ReferCateg, References(1))
        Assert.NotEmpty(ReferCateg)
    End Sub

    <Fact>
    Sub OrderOpensAndItsButtonsDescribeTheirOwnCategory()
        ' Described collects IdDescr as each description opens, which proves that each button sets
        ' its own category before the Description window shows.
        Dim Described As New List(Of Integer), Titles As New List(Of String)
        Ui.Run(Sub()
                   Ui.Board()
                   Dim O As Order = Jeu.Order
                   Ui.Expect("Order", Sub(F)
                                          ' Each Description expectation is queued before its
                                          ' button is clicked, so the window it opens is at the
                                          ' head of the queue when it shows.
                                          For N As Integer = 2 To 14
                                              Ui.Expect("Description", Sub(D)
                                                                           Described.Add(IdDescr)
                                                                           Titles.Add(D.Text)
                                                                           Ui.Click(Jeu.Description.Sortie)
                                                                       End Sub)
                                              ' Controls.Find searches nested containers too, and
                                              ' the first match is the button for category N.
                                              Ui.Click(O.Controls.Find("DescrCateg" & N, True)(0))
                                          Next
                                          Ui.Click(O.SortiePlus)
                                      End Sub)
                   O.ShowDialog()
               End Sub)
        ' Range(2, 13) is 2 through 14, one entry per button clicked.
        Assert.Equal(Enumerable.Range(2, 13), Described)
        Assert.Equal(13, Titles.Distinct().Count())
        Assert.True(Titles.All(Function(T) T.EndsWith("Description de la Catégorie")))
    End Sub

    <Fact>
    Sub TheHelpOpensFromThePlayersTableAndCloses()
        Ui.Run(Sub()
                   Dim B As Quete = Ui.Board()
                   ' HelpPlay opens Explic modally from inside the Joueurs answer. The Explic
                   ' answer, queued next, closes it before QuitGame is clicked.
                   Ui.Expect("Joueurs", Sub(F)
                                            Ui.Click(Jeu.Joueurs.HelpPlay)
                                            Ui.Click(Jeu.Joueurs.QuitGame)
                                        End Sub)
                   Ui.Expect("Explic", Sub(F) Ui.Click(Jeu.Explic.SortieAide))
                   Ui.Click(B.DebuterPartie)
                   Assert.Equal({"Joueurs", "Explic"}, Ui.Answered)
               End Sub)
    End Sub

    ' ---- Card selection (ArmureActiv)

    Private Shared Sub InCardSelection(ByVal Act As Action(Of ArmureActiv))
        ' Opens card selection the way a player reaches it: through the players' table's
        ' ActiveCards button, then quitting that table once ArmureActiv closes. Act runs while the
        ' ArmureActiv window is shown.
        Dim B As Quete = Ui.Board()
        StylSort = 0
        Ui.Expect("Joueurs", Sub(F)
                                 Ui.Click(Jeu.Joueurs.ActiveCards)
                                 Ui.Click(Jeu.Joueurs.QuitGame)
                             End Sub)
        Ui.Expect("ArmureActiv", Sub(F)
                                     Act(Jeu.ArmureActiv)
                                     Ui.Click(Jeu.ArmureActiv.FermerActiv)
                                 End Sub)
        Ui.Click(B.DebuterPartie)
    End Sub

    <Fact>
    Sub EachCardCategoryShowsItsCards()
        Dim Shown As New List(Of Integer)
        Ui.Run(Sub()
                   InCardSelection(Sub(A)
                                       ' Each click on CardCat(N) shows that category's cards
                                       ' among 15 picture slots, and the visible slots are
                                       ' counted.
                                       For N As Integer = 1 To 9
                                           Ui.Click(CardCat(N))
                                           Shown.Add(Enumerable.Range(1, 15).Where(Function(S) PicSet(S).Visible).Count())
                                       Next
                                   End Sub)
               End Sub)
        ' Category 1 shows a single card and the largest categories fill all 15 slots.
        Assert.Equal({1, 3, 6, 15, 6, 15, 3, 15, 15}, Shown)
    End Sub

    <Fact>
    Sub UntickedCardsAreDeactivatedUpToFortyAndActiverBringsThemBack()
        Dim Count As Integer, Refused As Boolean, After() As Integer = Nothing
        Ui.Run(Sub()
                   ' The window is opened twice, as a player who comes back to it would.
                   InCardSelection(Sub(A) Ui.Click(CardCat(4)))
                   InCardSelection(Sub(A)
                                       For Each Category As Integer In {4, 6, 3, 5}
                                           Ui.Click(CardCat(Category))
                                           For S As Integer = 1 To 15
                                               ' Unticks each visible ticked card in turn until
                                               ' NoDesac reaches 40. The count is checked before
                                               ' each click, so the loop stops at exactly 40.
                                               If ActCard(S).Visible And ActCard(S).Checked And NoDesac < 40 Then Ui.Click(ActCard(S))
                                           Next
                                       Next
                                       ' Counts only cards 1 to 49 left inactive. With NoDesac at
                                       ' 40, ten of them were unticked.
                                       Count = Enumerable.Range(1, 49).Where(Function(N) CardActiv(N) = 0).Count()
                                       ' The first card still ticked in the last category shown,
                                       ' which is category 5.
                                       Dim Last As Integer = Enumerable.Range(1, 15).First(Function(S) ActCard(S).Visible And ActCard(S).Checked)
                                       ' Unticking one more card must bring this message, and the
                                       ' card must stay ticked.
                                       Ui.Expect("Aucune autre désactivation permise", Sub(F) F.Close())
                                       Ui.Click(ActCard(Last))
                                       Refused = ActCard(Last).Checked
                                       After = {NoDesac, Enumerable.Range(1, 49).Where(Function(N) CardActiv(N) = 0).Count()}
                                       ' ActiveAll should tick every card again and set NoDesac
                                       ' back to 30, as the asserts after Ui.Run check.
                                       Ui.Click(A.ActiveAll)
                                   End Sub)
               End Sub)
        ' The 30 cards of the Deluxe edition count among the 40, so that 39 are left for 36 candles.
        Assert.Equal(10, Count)
        Assert.True(Refused)
        ' The refused click changes neither NoDesac nor the count of inactive cards.
        Assert.Equal({40, 10}, After)
        Assert.Equal(30, NoDesac)
        Assert.True(Enumerable.Range(1, 49).All(Function(N) CardActiv(N) = 1))
    End Sub

    <Fact>
    Sub TheCardConfigurationIsSavedToQueteSetAndReadBack()
        Dim Saved() As String = Nothing, Read As String = Nothing, Unsaved() As String = Nothing
        Ui.Run(Sub()
                   Ui.InFolder({}, Sub()
                                       InCardSelection(Sub(A)
                                                           ' Nothing saved yet: the cards stay as they are.
                                                           Dim Before As String = String.Join("", CardActiv)
                                                           ' InFolder starts from a folder with no Quete.set,
                                                           ' so loading a configuration here must leave
                                                           ' CardActiv as it was.
                                                           Ui.Click(A.RecupConfig)
                                                           Unsaved = {Before, String.Join("", CardActiv)}
                                                           Ui.Click(CardCat(3))
                                                           ' Unticks the first visible card of category 3, so
                                                           ' exactly one of cards 1 to 49 is saved as 0.
                                                           Ui.Click(ActCard(Enumerable.Range(1, 15).First(Function(S) ActCard(S).Visible)))
                                                           Ui.Click(A.SauveConfig)
                                                           ' The file holds one line per card, 79 in all, each
                                                           ' line a card's CardActiv value.
                                                           Saved = IO.File.ReadAllLines("Quete.set")
                                                           Ui.Click(A.ActiveAll)
                                                           ' ActiveAll first, so that the single 0 read back
                                                           ' can only come from the file.
                                                           Ui.Click(A.RecupConfig)
                                                           Read = String.Join("", Enumerable.Range(1, 79).Select(Function(N) CardActiv(N)))
                                                           Ui.Click(A.ActiveAll)
                                                       End Sub)
                                   End Sub)
               End Sub)
        Assert.Equal(Unsaved(0), Unsaved(1))
        Assert.Equal(79, Saved.Length)
        Assert.Equal(1, Saved.Take(49).Where(Function(L) L = "0").Count())
        ' IndexOf is zero-based, so +1 gives the card number, which must fall within category 3's
        ' range of 5 to 10.
        Assert.InRange(Array.IndexOf(Saved, "0") + 1, 5, 10)
        Assert.Equal(String.Join("", Saved), Read)
    End Sub

    ' ---- The thought, the card, the computer's answer

    <Fact>
    Sub ThePenseeNeverShowsTheSameThoughtTwice()
        Dim Numbers As New List(Of Integer), Texts As New List(Of String)
        Ui.Run(Sub()
                   Ui.Board()
                   ' Thirty showings in a row; each must pick a PensNo not used before.
                   For Shown As Integer = 1 To 30
                       Ui.Expect("Pensee", Sub(F)
                                               Numbers.Add(PensNo)
                                               Texts.Add(Jeu.Pensee.PensText.Text)
                                               Ui.Click(Jeu.Pensee.FermerActiv)
                                           End Sub)
                       Jeu.Pensee.ShowDialog()
                   Next
               End Sub)
        Assert.Equal(30, Numbers.Distinct().Count())
        Assert.True(Texts.All(Function(T) T.Length > 10))
    End Sub

    <Fact>
    Sub TheTurnedCardSetsTheCandlesPicture()
        Dim Widths As New List(Of Integer)
        Ui.Run(Sub()
                   Ui.InFolder({}, Sub()
                                       ' These files replace the copied art in the temporary
                                       ' folder. Each picture is written N + 2 pixels wide, so the
                                       ' candle's image width tells which file was loaded.
                                       Dim Pictures() As String = {"Button-Heart.gif", "Button-Trumpet.gif", "Button-Angel.gif", "Button-CandleOff.gif"}
                                       For N As Integer = 0 To 3
                                           Using Picture As New Bitmap(N + 2, 2)
                                               Picture.Save(Pictures(N), Imaging.ImageFormat.Gif)
                                           End Using
                                       Next
                                       Ui.Board()
                                       ' Cards 1, 3, 48 and 10 are expected to load the heart,
                                       ' trumpet, angel and unlit candle pictures, widths 2 to 5
                                       ' in that order.
                                       For Each Card As Integer In {1, 3, 48, 10}
                                           NoCard = Card : NoCandle = 7
                                           ' The answer waits until ITime2 passes 61, so the card
                                           ' window's own timing has run and set Candle(7) before
                                           ' it is read.
                                           Ui.Expect("CarteShow", Sub(F)
                                                                      Widths.Add(Candle(7).Image.Width)
                                                                      Ui.Click(Jeu.CarteShow.Sortie)
                                                                  End Sub, Function(F) ITime2 > 61)
                                           Jeu.CarteShow.ShowDialog()
                                       Next
                                   End Sub)
               End Sub)
        Assert.Equal({2, 3, 4, 5}, Widths)
    End Sub

    <Fact>
    Sub TheComputerAnswersRightOrWrongByItsLevelAndTheTurnIsScored()
        Dim Shown As String = Nothing, Good As Integer, Chosen As Integer
        Ui.Run(Sub()
                   ' Player 1 is then switched to a computer player at force 7, and question 46 is
                   ' made the only one to draw.
                   QuestionTests.Player(3, 50, 50, 50, 50, 50, 50)
                   PlayHum(1) = 0 : PlayOrdi(1) = 1 : ForceOrdi(1) = 7
                   QuestionTests.OnlyQuestion(46)
                   NoCard = 20
                   Dim Q As Question = Jeu.Question
                   ' The answer waits until ITime reaches 91 before clicking LetOrdi, and reads
                   ' GoodOrdi and ResIndex right after the computer answers.
                   Ui.Expect("Question", Sub(F)
                                             Shown = Q.LetOrdi.Text
                                             Ui.Click(Q.LetOrdi)
                                             Good = GoodOrdi
                                             Chosen = ResIndex
                                             Ui.Click(Q.Sortie)
                                         End Sub, Function(F) ITime >= 91)
                   Q.ShowDialog()
                   ' Reset so that later tests do not inherit a computer candle count.
                   CandleOrdi = 0
               End Sub)
        Assert.Contains("Anne", Shown)
        Assert.Equal(1, ResOk)
        ' The computer's answer depends on its level, so either outcome can occur. A right answer
        ' must be the main answer ZOrd(1) and raises both scores from 50 to 83.33; a wrong one is
        ' taken from ZOrd past its first two entries and leaves both at 50.
        If Good = 1 Then
            Assert.Equal(ZOrd(1), Chosen)
            Assert.Equal({83.33, 83.33}, {Math.Round(ZShie(1), 2), Math.Round(ZShoe(1), 2)})
        Else
            Assert.Contains(Chosen, ZOrd.Skip(2))
            Assert.Equal({50, 50}, {ZShie(1), ZShoe(1)})
        End If
    End Sub

    ' ---- The winner

    <Fact>
    Sub CompletingTheArmourOpensWinnerAndANewGameKeepsThePlayers()
        Ui.Run(Sub()
                   Dim B As Quete = Ui.Board()
                   ' This player starts one right answer short of a complete armour, so answering
                   ' question 46 correctly should open Winner.
                   QuestionTests.Player(1, 100, 100, 100, 100, 100, 0)
                   QuestionTests.OnlyQuestion(46)
                   NoCard = 20
                   Ui.Expect("Question", Sub(F)
                                             ' ZOrd(1) is the right answer's position among the
                                             ' main answers.
                                             Ui.Click(AnswerMain(ZOrd(1)))
                                             Ui.Click(Jeu.Question.Sortie)
                                         End Sub, Function(F) ITime >= 91)
                   ' Winner opens from inside the Question answer, so it is queued after Question.
                   Ui.Expect("Winner", Sub(F) Ui.Click(Jeu.Winner.Sortie))
                   Jeu.Question.ShowDialog()
                   Assert.Equal(1, StylSort)
                   Assert.Equal("Anne", Nam(1))
                   Assert.Equal(100, ZOver(1))
                   ' Sortie starts a new game with the same players (StylSort 1, Anne and her
                   ' score kept), and the board returns to the state the board tests record as the
                   ' start.
                   Assert.Equal(BoardTests.StartState, Ui.StateOf(B))
               End Sub)
    End Sub

    <Fact>
    Sub ANewGameWithNewOptionsClearsThePlayers()
        Ui.Run(Sub()
                   Ui.Board()
                   ' RankJ = 1 makes player 1 the winner shown, and the Fac values are set away
                   ' from their defaults so that the reset can be seen.
                   RankJ = 1 : Nam(1) = "Anne" : Fac(1) = 9 : Fac(3) = 4
                   Ui.Expect("Winner", Sub(F) Ui.Click(Jeu.Winner.Sortie2))
                   Jeu.Winner.ShowDialog()
                   Assert.Equal(2, StylSort)
                   Assert.Equal("", Nam(1))
                   ' Sortie2 clears the names and sets every face back to 1, 2, 7 and 15.
                   Assert.Equal({1, 2, 7, 15}, {Fac(1), Fac(2), Fac(3), Fac(4)})
               End Sub)
    End Sub

    <Fact>
    Sub QuitterLeJeuShowsOrderThenExitGame()
        Ui.Run(Sub()
                   Dim B As Quete = Ui.Board()
                   RankJ = 1 : Fac(1) = 1
                   Ui.Expect("Winner", Sub(F) Ui.Click(Jeu.Winner.Sortie3))
                   Ui.Expect("Order", Sub(F) Ui.Click(Jeu.Order.SortiePlus))
                   ' Sortie3 opens Order and then ExitGame, each answered in turn; ExitGame is
                   ' simply closed.
                   Ui.Expect("ExitGame", Sub(F) F.Close())
                   Try
                       Jeu.Winner.ShowDialog()
                       Assert.Equal(3, StylSort)
                       Assert.False(B.DebuterPartie.Visible)
                       Assert.Equal({"Winner", "Order", "ExitGame"}, Ui.Answered)
                   Finally
                       ' Quitting hides DebuterPartie on the board that every test shares, so it
                       ' is shown again whatever the asserts do.
                       B.DebuterPartie.Visible = True
                   End Try
               End Sub)
    End Sub

    ' ---- The armour's descriptions

    <Fact>
    Sub ArmureDescribesEachPieceAndOpensItsTwoPagedCardLists()
        ' Texts keeps each piece's description, Pages the snapshots of the two-page lists, and
        ' Words the caption words seen under each card number.
        Dim Texts As New List(Of String), Pages As New List(Of Boolean()), Words As New Dictionary(Of Integer, HashSet(Of String))
        Ui.Run(Sub()
                   ' Each weakness card is written with its number as its width, to tell which card shows.
                   Ui.InFolder({}, Sub()
                                       ' Cards 32 to 46 are the weakness cards this test can show;
                                       ' each gets an empty word set.
                                       For N As Integer = 32 To 46
                                           Using Picture As New Bitmap(N, 1)
                                               Picture.Save("Zcarte" & N & ".gif", Imaging.ImageFormat.Gif)
                                           End Using
                                           Words(N) = New HashSet(Of String)
                                       Next
                                       Ui.Board()
                                       For Piece As Integer = 1 To 6
                                           ' ArmorMenu picks which armour piece the Armure window
                                           ' describes.
                                           ArmorMenu = Piece
                                           Ui.Expect("Armure", Sub(F)
                                                                   Texts.Add(Jeu.Armure.Descrip.Text)
                                                                   ' Only the helmet opens the strengths list too, so
                                                                   ' ArmurePlus is expected for piece 1 only.
                                                                   If ArmorMenu = 1 Then Ui.Click(Jeu.Armure.ArmorStre)
                                                                   Ui.Click(Jeu.Armure.ArmorWeak)
                                                                   Ui.Click(Jeu.Armure.Sortie)
                                                               End Sub)
                                           ' Queued between Armure and ArmureMoins because
                                           ' ArmorStre is clicked before ArmorWeak.
                                           If Piece = 1 Then
                                               Ui.Expect("ArmurePlus", Sub(F)
                                                                           Dim P As ArmurePlus = Jeu.ArmurePlus
                                                                           ' Each snapshot records the page's title or
                                                                           ' navigation button, then the first and last flags.
                                                                           ' Page one shows FLove and hides FLast; page two the
                                                                           ' reverse.
                                                                           Pages.Add({P.TitrePlus.Text.EndsWith("Casque du Salut"), P.FLove.Visible, P.FLast.Visible})
                                                                           Ui.Click(P.PageNext)
                                                                           Pages.Add({P.PagePrev.Enabled, P.FLove.Visible, P.FLast.Visible})
                                                                           Ui.Click(P.PagePrev)
                                                                           Pages.Add({P.PageNext.Enabled, P.FLove.Visible, P.FLast.Visible})
                                                                           Ui.Click(P.SortiePlus)
                                                                       End Sub)
                                           End If
                                           Ui.Expect("ArmureMoins", Sub(F)
                                                                        Dim M As ArmureMoins = Jeu.ArmureMoins
                                                                        ' The caption words under the five cards, left to right.
                                                                        Dim Under() As String = M.FArrow2.Text.Split({"  "}, StringSplitOptions.RemoveEmptyEntries).Select(Function(W) W.Trim()).Where(Function(W) W <> "").ToArray()
                                                                        Dim Cards() As PictureBox = {M.PicFlam1, M.PicFlam2, M.PicFlam3, M.PicFlam4, M.PicFlam5}
                                                                        For C As Integer = 0 To 4
                                                                            ' A card's image width is its number, so this
                                                                            ' records the word under card N for whichever piece
                                                                            ' shows it.
                                                                            Words(Cards(C).Image.Width).Add(Under(C))
                                                                        Next
                                                                        If ArmorMenu = 1 Then
                                                                            Pages.Add({M.TitreMoins.Text.EndsWith("Casque du Salut"), M.FArrow.Visible, M.FLas.Visible})
                                                                            Ui.Click(M.PageNext)
                                                                            Pages.Add({M.PagePrev.Enabled, M.FArrow.Visible, M.FLas.Visible})
                                                                            Ui.Click(M.PagePrev)
                                                                            Pages.Add({M.PageNext.Enabled, M.FArrow.Visible, M.FLas.Visible})
                                                                        End If
                                                                        Ui.Click(M.SortiePlus)
                                                                    End Sub)
                                           ' Opens the piece's window; the queued answers then
                                           ' open and close its lists in order.
                                           Jeu.Armure.ShowDialog()
                                       Next
                                   End Sub)
               End Sub)
        Dim Names() As String = {"casque", "cuirasse", "ceinture", "épée", "bouclier", "chaussures"}
        For Piece As Integer = 0 To 5
            Assert.Contains(Names(Piece), Texts(Piece).ToLower())
            ' Three parts means two blank lines inside each description.
            Assert.Equal(3, Texts(Piece).Split({vbCrLf & vbCrLf}, StringSplitOptions.None).Length)
        Next
        Assert.Equal(6, Texts.Distinct().Count())
        Dim PageOne() As Boolean = {True, True, False}, PageTwo() As Boolean = {True, False, True}
        ' Helmet only: the strengths list gives page one, page two, back to page one, and the
        ' weaknesses list the same.
        Assert.Equal({PageOne, PageTwo, PageOne, PageOne, PageTwo, PageOne}, Pages)
        ' A card shows under the same word whatever the piece.
        Assert.True(Words.Values.All(Function(W) W.Count <= 1))
    End Sub

End Class
