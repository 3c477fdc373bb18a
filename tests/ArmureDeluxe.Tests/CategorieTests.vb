''' <summary>
''' Checks the Categorie dialog, where each player picks the question categories for a game, and how
''' that choice reaches the game's globals. A category other than Quiz de Base is enabled only when
''' its .qad file is present, which Ui.InFolder arranges for the code run inside it. Each locked
''' category shows a Commander button that opens Order. Totals follow VolData: 50 for category 1 and
''' 500 for each other category. ZCatPlay and ZVolDataPlay hold the choice per player, and the
''' dialog's player is chosen by IdCateg. CatPlay and VolDataPlay are read once a game has started.
''' </summary>
<Collection("Jeu")>
Public Class CategorieTests

    Private Shared Function Choice(ByVal Player As Integer) As Integer()
        ' These are the categories ticked for Player: the indices 1 to 14 whose entry in row
        ' Player of ZCatPlay is 1.
        Return Enumerable.Range(1, 14).Where(Function(C) ZCatPlay(Player, C) = 1).ToArray()
    End Function

    <Fact>
    Sub EachPlayersCategoriesGiveTheirTotalAndTheGamesVolume()
        Dim Totals As New List(Of String), Ticked As New List(Of Integer())
        Ui.Run(Sub()
                   Ui.InFolder({"General1.qad", "Geo.qad"},
                               Sub()
                                   Dim B As Quete = Ui.Board()
                                   Dim C As Categorie = Jeu.Categorie
                                   StylSort = 0
                                   Ui.Expect("Joueurs", Sub(F)
                                                            For Row As Integer = 1 To 4
                                                                ' Only rows 1 and 2 get a name, Anne and Bruno, both
                                                                ' set as human players.
                                                                Nom(Row).Text = {"Anne", "Bruno", "", ""}(Row - 1)
                                                                Ui.Click(OptHuman(Row))
                                                            Next
                                                            ' Each Categories button opens Categorie for its
                                                            ' row, so these four clicks open it four times. The
                                                            ' queued Categorie handlers are used in order: the
                                                            ' first two set Anne's and Bruno's choices, and the
                                                            ' last two reopen the dialog to read back what was
                                                            ' kept.
                                                            Ui.Click(Categories(1))
                                                            Ui.Click(Categories(2))
                                                            Ui.Click(Categories(1))
                                                            Ui.Click(Categories(2))
                                                            Ui.Click(Jeu.Joueurs.Starting)
                                                        End Sub)
                                   Ui.Expect("Categorie", Sub(F)
                                                              ' Category 1 starts unticked here, so one click on
                                                              ' CheckCat1 leaves Anne with Quiz de Base alone, as
                                                              ' Ticked(0) = {1} shows.
                                                              Ui.Click(C.CheckCat1)
                                                              Ui.Click(C.Starting)
                                                          End Sub)
                                   Ui.Expect("Categorie", Sub(F)
                                                              Ui.Click(C.CheckCat1)
                                                              Ui.Click(C.CheckCat2)
                                                              Ui.Click(C.CheckCat12)
                                                              ' For Bruno, 50 for Quiz de Base plus 500 each for
                                                              ' categories 2 and 12 gives 1050.
                                                              Totals.Add(C.TotalData.Text)
                                                              Ui.Click(C.Starting)
                                                          End Sub)
                                   For Player As Integer = 1 To 2
                                       Ui.Expect("Categorie", Sub(F)
                                                                  Totals.Add(C.TotalData.Text)
                                                                  ' On reopening, the boxes show each player's earlier
                                                                  ' ticks with their totals: 50 for Anne and 1050 for
                                                                  ' Bruno.
                                                                  Ticked.Add(Enumerable.Range(1, 14).Where(Function(N) CheckCat(N).Checked).ToArray())
                                                                  Ui.Click(C.Starting)
                                                              End Sub)
                                   Next
                                   Ui.Expect("Pensee", Sub(F) Ui.Click(Jeu.Pensee.FermerActiv))
                                   ' After this start, VolDataPlay holds 50 and 1050 and
                                   ' CatPlay(2, 12) is 1. TerminerUnePartie then ends the game
                                   ' without clearing them, so they can be asserted after the run.
                                   Ui.Click(B.DebuterPartie)
                                   Ui.Click(B.TerminerUnePartieToolStripMenuItem)
                               End Sub)
               End Sub)
        Assert.Equal({"1050", "50", "1050"}, Totals)
        Assert.Equal({1}, Ticked(0))
        Assert.Equal({1, 2, 12}, Ticked(1))
        Assert.Equal({50, 1050}, {VolDataPlay(1), VolDataPlay(2)})
        Assert.Equal(1, CatPlay(2, 12))
    End Sub

    <Fact>
    Sub ToutesCategoriesSkipsTheLockedOnesAndEffacerClearsThemAll()
        Dim AfterAll() As Integer = Nothing, AfterErase() As Integer = Nothing, Totals As New List(Of String), Locked() As Boolean = Nothing
        Ui.Run(Sub()
                   Ui.Board()
                   ' IdCateg = 3 opens the dialog for player 3, whose row of ZCatPlay Choice(3)
                   ' reads. No .qad file is laid out here, so categories 2 to 14 stay disabled.
                   IdCateg = 3
                   Dim C As Categorie = Jeu.Categorie
                   Ui.Expect("Categorie", Sub(F)
                                              Locked = Enumerable.Range(2, 13).Select(Function(N) Not CheckCat(N).Enabled).ToArray()
                                              ' SelectAll ticks only the enabled boxes, so
                                              ' category 1 stands alone with a total of 50.
                                              ' EraseAll then unticks everything for a total of 0,
                                              ' and Starting leaves ZVolDataPlay(3) at 0.
                                              Ui.Click(C.SelectAll)
                                              AfterAll = Choice(3)
                                              Totals.Add(C.TotalData.Text)
                                              Ui.Click(C.EraseAll)
                                              AfterErase = Choice(3)
                                              Totals.Add(C.TotalData.Text)
                                              Ui.Click(C.Starting)
                                          End Sub)
                   ' The handler was queued first because ShowDialog blocks until Starting closes
                   ' the dialog.
                   C.ShowDialog()
               End Sub)
        Assert.True(Locked.All(Function(L) L))
        Assert.Equal({1}, AfterAll)
        Assert.Empty(AfterErase)
        Assert.Equal({"50", "0"}, Totals)
        Assert.Equal(0, ZVolDataPlay(3))
    End Sub

    <Fact>
    Sub ACategoryUnlocksWhenItsFileIsThere()
        Dim Open() As Boolean = Nothing, Orders() As Boolean = Nothing
        Ui.Run(Sub()
                   Ui.InFolder({"General1.qad"},
                               Sub()
                                   Ui.Board()
                                   IdCateg = 1
                                   Dim C As Categorie = Jeu.Categorie
                                   Ui.Expect("Categorie", Sub(F)
                                                              ' With General1.qad alone present, CheckCat1 and
                                                              ' CheckCat2 are enabled but CheckCat3 is not. In
                                                              ' step with that, OrderGen1 is hidden while
                                                              ' OrderGen2 is shown.
                                                              Open = {C.CheckCat1.Enabled, C.CheckCat2.Enabled, C.CheckCat3.Enabled}
                                                              Orders = {C.OrderGen1.Visible, C.OrderGen2.Visible}
                                                              Ui.Click(C.Starting)
                                                          End Sub)
                                   C.ShowDialog()
                               End Sub)
               End Sub)
        Assert.Equal({True, True, False}, Open)
        Assert.Equal({False, True}, Orders)
    End Sub

    <Fact>
    Sub EachCommanderButtonOpensOrder()
        Ui.Run(Sub()
                   Ui.Board()
                   IdCateg = 1
                   Dim C As Categorie = Jeu.Categorie
                   ' With no file laid out, all 13 Commander buttons are visible. Each click opens
                   ' Order, which is closed here with SortiePlus, so Order must have been answered
                   ' exactly 13 times.
                   Dim Buttons() As Button = {C.OrderGen1, C.OrderGen2, C.OrderQuote, C.OrderChar, C.OrderBooks, C.OrderJesus, C.OrderChild,
                                              C.OrderPoet, C.OrderProph, C.OrderTime, C.OrderGeo, C.OrderCurio, C.OrderNumb}
                   Ui.Expect("Categorie", Sub(F)
                                              For Each Order As Button In Buttons
                                                  Assert.True(Order.Visible, Order.Name)
                                                  Ui.Expect("Order", Sub(O) Ui.Click(Jeu.Order.SortiePlus))
                                                  Ui.Click(Order)
                                              Next
                                              Ui.Click(C.Starting)
                                          End Sub)
                   C.ShowDialog()
                   Assert.Equal(13, Ui.Answered.Where(Function(A) A = "Order").Count())
               End Sub)
    End Sub

End Class
