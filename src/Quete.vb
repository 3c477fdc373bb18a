''' <summary>
''' The board: the game's main window. It starts and ends a game, plays the candles clicked by a
''' human player and, through TimerOrdi, the candles of a computer player.
''' </summary>
Public Class Quete

    Private Sub Quete_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        CM_Logo.ShowDialog()
        QueteLogo.ShowDialog()
        ' The board opens as Winner.SettingOpt leaves it: no game on.
        Winner.SettingOpt()
        ' Cards 50 to 79 belong to the Deluxe edition only and stay inactive. They count among the 40
        ' deactivations, as RecupConfig counts them, so that 39 cards are left for the 36 candles.
        For I = 1 To 49
            CardActiv(I) = 1
        Next I
        NoDesac = 30
        ' Number of questions in each category: 50 for Quiz de Base, 500 for the others.
        VolData(1) = 50
        For I = 2 To 14
            VolData(I) = 500
        Next I
    End Sub

    Private Sub DebuterPartie_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DebuterPartie.Click, DébuterUnePartieToolStripMenuItem.Click
        Reini = 0
        Joueurs.ShowDialog()
        ' QuitGame sets Reini to 1: the players left the table and no game starts.
        If Reini = 1 Then Exit Sub
        Pensee.ShowDialog()
        PanelHelmet.Visible = True
        PanelBreast.Visible = True
        PanelBelt.Visible = True
        PanelSword.Visible = True
        PanelShield.Visible = True
        PanelShoes.Visible = True
        PanelPlayer.Visible = True
        PanelCandle.Visible = True
        ' The picture leaves the board to the candles.
        PictureBox1.Left = ClientSize.Width
        TerminerUnePartieToolStripMenuItem.Enabled = True
        DébuterUnePartieToolStripMenuItem.Enabled = False
        DebuterPartie.Visible = False
        RankJ = 1
        Question.Ranking()
    End Sub

    Private Sub TerminerUnePartieToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TerminerUnePartieToolStripMenuItem.Click
        ' The same as Winner's «Nouvelle Partie, Mêmes Options»: the players are kept.
        CandleOrdi = 0
        StylSort = 1
        Winner.SettingOpt()
    End Sub

    Private Sub Candle_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Candle01.Click, Candle02.Click, Candle03.Click, Candle04.Click, Candle05.Click, Candle06.Click,
        Candle07.Click, Candle08.Click, Candle09.Click, Candle10.Click, Candle11.Click, Candle12.Click, Candle13.Click, Candle14.Click, Candle15.Click, Candle16.Click, Candle17.Click, Candle18.Click,
        Candle19.Click, Candle20.Click, Candle21.Click, Candle22.Click, Candle23.Click, Candle24.Click, Candle25.Click, Candle26.Click, Candle27.Click, Candle28.Click, Candle29.Click, Candle30.Click,
        Candle31.Click, Candle32.Click, Candle33.Click, Candle34.Click, Candle35.Click, Candle36.Click
        ' Tag holds the candle's number, its index in Candle, CandleVal and CandleCheck.
        PlayCandle(sender.Tag)
    End Sub

    ''' <summary>
    ''' Turns the card under a candle and asks its question. A candle already played does nothing.
    ''' </summary>
    Sub PlayCandle(ByVal NoCand As Integer)
        If CandleCheck(NoCand) = 1 Then Exit Sub
        NoCandle = NoCand
        NoCard = CandleVal(NoCandle)
        CandleCheck(NoCandle) = 1
        CandleUsed = CandleUsed + 1
        CarteShow.ShowDialog()
        Question.ShowDialog()
    End Sub

    Private Sub TimerOrdi_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerOrdi.Tick
        ' A computer player's turn: it lights an unplayed candle at random, with no click.
        If CandleOrdi = 0 Or Not PanelCandle.Visible Then Exit Sub
        CandleOrdi = 0
        Do
            Randomize()
            X = Int(Rnd() * 36) + 1
        Loop Until CandleCheck(X) = 0
        PlayCandle(X)
    End Sub

    Private Sub ArmureMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CasqueDuSalutToolStripMenuItem.Click, CuirasseDeLaJusticeToolStripMenuItem.Click,
        CeintureDeLaVéritéToolStripMenuItem.Click, ÉpéeDeLEspritToolStripMenuItem.Click, BouclierDeLaFoiToolStripMenuItem.Click, ChaussuresDeLaPaixToolStripMenuItem.Click
        ' Tag holds the piece's place in the menu, 1 to 6, as Armure reads it from ArmorMenu.
        ArmorMenu = sender.Tag
        Armure.ShowDialog()
    End Sub

End Class
