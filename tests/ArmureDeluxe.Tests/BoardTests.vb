''' <summary>
''' Drives the Quete board through the Ui helper and checks the globals and controls its handlers
''' leave behind. Ui.Expect queues a handler for the next dialog of the given name, sometimes with a
''' condition to wait for. Ui.Answered collects the names of the dialogs answered. Each test
''' therefore queues its Expects before the click that opens those dialogs modally. ExpectTurn
''' answers one CarteShow and one Question and is shared with QuestionTests. Being in the Jeu
''' collection, these tests run one at a time with the other classes there, because they all share
''' the game's global state.
''' </summary>
<Collection("Jeu")>
Public Class BoardTests

    ''' <summary>The board with no game on, as Load leaves it and Winner.SettingOpt puts it back.</summary>
    Friend Shared ReadOnly StartState() As Object = {312, "", True, False, True, New String("1"c, 49) & New String("0"c, 30), "50" & String.Concat(Enumerable.Repeat(",500", 13))}

    ''' <summary>
    ''' The last two items of StartState are the state Load sets. The first is CardActiv 1 to 79: 49
    ''' active cards, then the 30 Deluxe ones off. The second is VolData 1 to 14: 50 for Quiz de
    ''' Base, then 500 thirteen times.
    ''' </summary>
    Private Shared Sub AssertStartState(ByVal B As Quete)
        ' Assert.Equal compares the two object arrays item by item, so Ui.StateOf must give its
        ' values in StartState's order.
        Assert.Equal(StartState, Ui.StateOf(B))
    End Sub

    <Fact>
    Sub TheApplicationOpensTheBoardInItsStartState()
        Ui.Run(Sub()
                   Dim B As Quete = Ui.Board()
                   ' Ui.Board must be the My.Forms default instance, the one Load ran on, and its
                   ' state before any click must already be StartState.
                   Assert.Same(ArmureDeluxe.My.MyProject.Forms.Quete, B)
                   Assert.Equal(StartState, Ui.Opened)
               End Sub)
    End Sub

    <Fact>
    Sub DebuterUnePartieStartsAGameOfAHumanAndAComputer()
        Ui.Run(Sub()
                   ' The second flag makes Ordi a computer player, read back below as PlayOrdi(2)
                   ' = 1. Pensee must have been answered, since DebuterPartie_Click shows it right
                   ' after Joueurs.
                   Ui.PlayGame({"Anne", "Ordi"}, {False, True},
                               Sub(B As Quete)
                                   Assert.Contains("Pensee", Ui.Answered)
                                   For Each P As Control In {B.PanelHelmet, B.PanelBreast, B.PanelBelt, B.PanelSword, B.PanelShield, B.PanelShoes, B.PanelPlayer, B.PanelCandle}
                                       Assert.True(P.Visible, P.Name)
                                   Next
                                   ' DebuterPartie_Click moves PictureBox1's Left to
                                   ' ClientSize.Width, past the right edge of the client area, so
                                   ' it can no longer cover the candle panel.
                                   Assert.False(B.PictureBox1.Bounds.IntersectsWith(B.PanelCandle.Bounds))
                                   Assert.True(B.TerminerUnePartieToolStripMenuItem.Enabled)
                                   Assert.False(B.DébuterUnePartieToolStripMenuItem.Enabled)
                                   Assert.False(B.DebuterPartie.Visible)
                                   Assert.Equal(2, NPlay)
                                   Assert.Equal(1, PlayOrdi(2))
                                   ' RankJ = 1 gives Anne the first turn, and Question.Ranking has
                                   ' listed both players in RankName.
                                   Assert.Equal(1, RankJ)
                                   Assert.Equal("Anne", RankName(1).Text)
                                   Assert.Equal("Ordi", RankName(2).Text)
                               End Sub)
               End Sub)
    End Sub

    <Fact>
    Sub QuittingThePlayersTableStartsNoGame()
        Ui.Run(Sub()
                   ' Joueurs is left through QuitGame, so DebuterPartie_Click finds Reini = 1
                   ' right after Joueurs and returns before Pensee or any panel change, leaving
                   ' the board in StartState.
                   Ui.Expect("Joueurs", Sub(F) Ui.Click(Jeu.Joueurs.QuitGame))
                   Dim B As Quete = Ui.Board()
                   Ui.Click(B.DébuterUnePartieToolStripMenuItem)
                   Assert.Equal(1, Reini)
                   AssertStartState(B)
               End Sub)
    End Sub

    ''' <summary>Plays the card now showing and answers its question right.</summary>
    Friend Shared Sub ExpectTurn()
        ' CarteShow is closed with Sortie once ITime2 has reached 61.
        Ui.Expect("CarteShow", Sub(F) Ui.Click(Jeu.CarteShow.Sortie), Function(F) ITime2 >= 61)
        Ui.Expect("Question", Sub(F)
                                  Dim Q As Question = Jeu.Question
                                  ' LetOrdi is visible on a computer player's turn and hands the
                                  ' answer to it. On a human turn, the slot ZOrd(1), which holds
                                  ' the right answer, is clicked.
                                  If Q.LetOrdi.Visible Then Ui.Click(Q.LetOrdi) Else Ui.Click(AnswerMain(ZOrd(1)))
                                  Ui.Click(Q.Sortie)
                              End Sub, Function(F) ITime >= 91)
    End Sub

    <Fact>
    Sub ACandleTurnsItsCardOnceOnly()
        Ui.Run(Sub()
                   Ui.PlayGame({"Anne"}, {False},
                               Sub(B As Quete)
                                   Ui.Answered.Clear()
                                   ' The Expects go in before the click, because PlayCandle opens
                                   ' CarteShow and then Question modally inside the click handler.
                                   ExpectTurn()
                                   Ui.Click(B.Candle05)
                                   Assert.Equal(5, NoCandle)
                                   Assert.Equal(CandleVal(5), NoCard)
                                   Assert.Equal(1, CandleCheck(5))
                                   Assert.Equal(1, CandleUsed)
                                   Assert.Equal({"CarteShow", "Question"}, Ui.Answered)
                                   ' CandleCheck(5) is now 1, so PlayCandle returns at its first
                                   ' line. No dialog opens, and CandleUsed stays at 1.
                                   Ui.Click(B.Candle05)
                                   Assert.Equal(1, CandleUsed)
                                   Assert.Equal(2, Ui.Answered.Count)
                               End Sub)
               End Sub)
    End Sub

    <Fact>
    Sub AComputerTurnLightsAnUnplayedCandleByItself()
        Ui.Run(Sub()
                   Ui.PlayGame({"Anne", "Ordi"}, {False, True},
                               Sub(B As Quete)
                                   ' Every candle but 17 is marked played. TimerOrdi_Tick draws
                                   ' again until it hits an unplayed candle, so its draw can only
                                   ' end on 17.
                                   For N As Integer = 1 To 36
                                       CandleCheck(N) = If(N = 17, 0, 1)
                                   Next
                                   CandleUsed = 20
                                   ExpectTurn()
                                   ' RankJ = 2 makes Ordi the player to move. CandleOrdi = 1 arms
                                   ' the next TimerOrdi tick, which clears CandleOrdi before it
                                   ' plays.
                                   RankJ = 2
                                   CandleOrdi = 1
                                   Ui.Wait(3000)
                                   Dim Start As DateTime = DateTime.Now
                                   ' The tick comes on the timer's own schedule, so this polls for
                                   ' up to 20 seconds until CarteShow and Question have both been
                                   ' answered.
                                   Do While Ui.Answered.Count < 2 And DateTime.Now < Start.AddSeconds(20)
                                       Ui.Wait(100)
                                   Loop
                                   Assert.Equal(17, NoCandle)
                                   Assert.Equal(CandleVal(17), NoCard)
                                   Assert.Equal(21, CandleUsed)
                                   Assert.Equal(0, CandleOrdi)
                                   ' After the computer's turn, the play is expected back with
                                   ' player 1, Anne.
                                   Assert.Equal(1, RankJ)
                               End Sub)
               End Sub)
    End Sub

    <Fact>
    Sub TerminerUnePartieBringsBackTheStartStateAndKeepsThePlayers()
        Ui.Run(Sub()
                   Ui.StartGame({"Anne", "Ordi"}, {False, True})
                   Dim B As Quete = Ui.Board()
                   ' CandleOrdi = 1 stands for a pending computer turn. TerminerUnePartie must
                   ' clear it, and SettingOpt must restore StartState.
                   CandleOrdi = 1
                   Ui.Click(B.TerminerUnePartieToolStripMenuItem)
                   AssertStartState(B)
                   Assert.Equal(0, CandleOrdi)
                   Assert.Equal(1, StylSort)
                   ' The players' names survive in Nam, so the next game can start with the same
                   ' table.
                   Assert.Equal("Ordi", Nam(2))
                   ' A computer turn left pending would open CarteShow here, and the test would not end.
                   Ui.Wait(800)
               End Sub)
    End Sub

    <Fact>
    Sub EachArmourMenuItemOpensArmureOnItsPiece()
        Ui.Run(Sub()
                   Dim B As Quete = Ui.Board()
                   Dim Items() As ToolStripItem = {B.CasqueDuSalutToolStripMenuItem, B.CuirasseDeLaJusticeToolStripMenuItem, B.CeintureDeLaVéritéToolStripMenuItem,
                                                   B.ÉpéeDeLEspritToolStripMenuItem, B.BouclierDeLaFoiToolStripMenuItem, B.ChaussuresDeLaPaixToolStripMenuItem}
                   Dim Titles() As String = {"Le Casque du Salut", "La Cuirasse de la Justice", "La Ceinture de la Vérité", "L'Épée de l'Esprit", "Le Bouclier de la Foi", "Les Chaussures de la Paix"}
                   For N As Integer = 0 To 5
                       Dim Title As String = Nothing
                       Ui.Expect("Armure", Sub(F)
                                               Title = F.Text
                                               Ui.Click(Jeu.Armure.Sortie)
                                           End Sub)
                       ' The items are in menu order, so the N-th item's Tag, copied into
                       ' ArmorMenu, is N + 1, and Armure titles itself after that piece.
                       Ui.Click(Items(N))
                       Assert.Equal(N + 1, ArmorMenu)
                       Assert.Equal(Titles(N), Title)
                   Next
               End Sub)
    End Sub

End Class
