''' <summary>
''' Animates a card turning over: the form opens on the card back, and each timer tick advances the
''' shared counter ITime2, which narrows the picture, swaps in the face of card NoCard, widens it
''' again, then enlarges the form and sets the button image of Candle(NoCandle). NoCard and NoCandle
''' are read from outside this class, and ITime2 is reset on load to restart the sequence.
''' </summary>
Public Class CarteShow

    Private Sub CarteShow_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Left = Quete.Left + 75
        CarteMax.Image = Image.FromFile("Carte00.gif")
        CarteMax.Width = 207
        CarteMax.Left = 12
        Height = 332
        MaximumSize = New System.Drawing.Size(246, 332)
        MinimumSize = New System.Drawing.Size(246, 332)
        ITime2 = 0
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ITime2 = ITime2 + 1
        If ITime2 < 13 Then Exit Sub ' on laisse 13/20 de seconde
        If ITime2 > 61 Then Exit Sub ' et voila, temps écoulé
        ' Ticks 13 to 37 shrink the picture 25 times, width 207 to 7 and left 12 to 112, keeping
        ' its centre still; ticks 38 to 61 widen it back.
        If ITime2 < 38 Then
            CarteMax.Width = CarteMax.Width - 8
            CarteMax.Left = CarteMax.Left + 4
        Else
            CarteMax.Width = CarteMax.Width + 8
            CarteMax.Left = CarteMax.Left - 4
        End If
        If ITime2 = 38 Then
            If NoCard < 10 Then
                ' Str puts a leading space before positive numbers, so Right keeps just the
                ' digits: NoCard 7 gives Carte07.gif.
                CarteMax.Image = Image.FromFile("Carte0" + Strings.Right(Str(NoCard), 1) + ".gif")
            Else
                CarteMax.Image = Image.FromFile("Carte" + Strings.Right(Str(NoCard), 2) + ".gif")
            End If
        End If
        If ITime2 = 61 Then
            CarteMax.Width = 207
            CarteMax.Left = 12
            Height = 371
            MaximumSize = New System.Drawing.Size(246, 371)
            MinimumSize = New System.Drawing.Size(246, 371)
            ' Card 1, cards 2 to 4 and cards 47 to 49 get their own images; any other card shows
            ' the unlit candle.
            If NoCard = 1 Then
                Candle(NoCandle).Image = Image.FromFile("Button-Heart.gif")
            ElseIf NoCard > 1 And NoCard < 5 Then
                Candle(NoCandle).Image = Image.FromFile("Button-Trumpet.gif")
            ElseIf NoCard > 46 And NoCard < 50 Then
                Candle(NoCandle).Image = Image.FromFile("Button-Angel.gif")
            Else
                Candle(NoCandle).Image = Image.FromFile("Button-CandleOff.gif")
            End If
        End If
    End Sub

    Private Sub Sortie_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Sortie.Click
        Me.Close()
    End Sub
End Class
