''' <summary>
''' Announces the winning player and animates six equipment pictures circling that player's
''' portrait. On load, the portrait file is built from the winner's face number, the window title is
''' chosen from that number, and the six boxes are placed around a ring. Allocation then gives each
''' image a distinct box, and Timer1 drives Rotation. Each exit button sets StylSort before
''' SettingOpt resets the main form. Value 2 also clears the four players' data, and value 3 first
''' shows the Order and ExitGame dialogs before this form closes.
''' </summary>
Public Class Winner


    Private Sub Winner_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Question.Hide()
        CandleOrdi = 0
        ' Str puts a leading space before a positive number, so only the last digits are kept:
        ' face 7 gives " 7", then "7", then "c07.gif", and face 15 gives "c15.gif".
        If Fac(RankJ) < 10 Then
            PIC = "c0" & Microsoft.VisualBasic.Right(Str(Fac(RankJ)), 1) & ".gif"
        Else
            PIC = "c" & Microsoft.VisualBasic.Right(Str(Fac(RankJ)), 2) & ".gif"
        End If
        FaceJoueur.Image = System.Drawing.Bitmap.FromFile(PIC)
        Congrats.Text = "Félicitations " & vbCrLf & Nam(RankJ) & " !"
        ' A face number outside both lists leaves the window title unchanged.
        Select Case Fac(RankJ)
            Case 1, 3, 5, 7, 9, 10, 12, 13, 14, 16, 18, 20
                Me.Text = "Quête Terminée - Nous Avons une Gagnante !"
            Case 2, 4, 6, 8, 11, 15, 17, 19
                Me.Text = "Quête Terminée - Nous Avons un Gagnant !"
        End Select
        ' These starting points sit roughly on the circle centered at 101,101 that Rotation
        ' follows, so the first ticks pull them onto it.
        Box(1).Left = 101
        Box(1).Top = 9
        Box(2).Left = 181
        Box(2).Top = 55
        Box(3).Left = 183
        Box(3).Top = 147
        Box(4).Left = 101
        Box(4).Top = 196
        Box(5).Left = 20
        Box(5).Top = 147
        Box(6).Left = 21
        Box(6).Top = 55
        Allocation()
    End Sub

    Private Sub Sortie_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Sortie.Click
        CandleOrdi = 0
        StylSort = 1
        SettingOpt()
        Me.Close()
    End Sub

    Private Sub Sortie2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Sortie2.Click
        CandleOrdi = 0
        StylSort = 2
        SettingOpt()
        Me.Close()
    End Sub

    Private Sub Sortie3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Sortie3.Click
        CandleOrdi = 0
        StylSort = 3
        SettingOpt()
        ' Both dialogs are modal, so this form closes only after both have been dismissed.
        Quete.DebuterPartie.Visible = False
        Order.ShowDialog()
        ExitGame.ShowDialog()
        Me.Close()
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Rotation()
    End Sub
    Sub Allocation()
        ' The flags record which boxes are already taken, so they must be cleared before a new
        ' draw.
        For I = 1 To 6
            CongItem(I) = 0
        Next
        For I = 1 To 6
            CongOK = 0
            ' Draws are repeated until an unused box turns up, so CongRat ends up a permutation of
            ' 1 to 6 and no box gets two images.
            Do
                Randomize()
                CongRat(I) = Int(Rnd() * 6) + 1
                If CongItem(CongRat(I)) = 0 Then
                    CongItem(CongRat(I)) = 1
                    CongOK = 1
                End If
            Loop Until CongOK = 1
        Next I
        Box(CongRat(1)).Image = System.Drawing.Bitmap.FromFile("Casque.bmp")
        Box(CongRat(2)).Image = System.Drawing.Bitmap.FromFile("Cuirasse.bmp")
        Box(CongRat(3)).Image = System.Drawing.Bitmap.FromFile("Ceinture.bmp")
        Box(CongRat(4)).Image = System.Drawing.Bitmap.FromFile("Epee.bmp")
        Box(CongRat(5)).Image = System.Drawing.Bitmap.FromFile("Bouclier.bmp")
        Box(CongRat(6)).Image = System.Drawing.Bitmap.FromFile("Chaussur.bmp")
    End Sub
    Sub Rotation()
        For I = 1 To 6
            ' Inside the band from Left 35 to 168, a box steps 2 pixels sideways and Top is
            ' recomputed from the circle. Elsewhere it steps vertically and Left is recomputed
            ' instead. For example, Left 101 and Top 9 become Left 103, CooX 2, and CooY =
            ' Int(Sqrt(8926)) = 94, so Top is 7 and the box turns clockwise.
            If Box(I).Left >= 35 And Box(I).Left <= 168 Then
                If Box(I).Top >= 101 Then Box(I).Left = Box(I).Left - 2
                If Box(I).Top < 101 Then Box(I).Left = Box(I).Left + 2
                If Box(I).Left >= 101 Then CooX = Box(I).Left - 101
                If Box(I).Left < 101 Then CooX = 101 - Box(I).Left
                ' 8930 is the squared radius, which is about 94.5 pixels.
                CooY = Int(Math.Sqrt((8930 - (CooX * CooX))))
                If Box(I).Top >= 101 Then CooY = 101 + CooY
                If Box(I).Top < 101 Then CooY = 101 - CooY
                Box(I).Top = CooY
            Else
                If Box(I).Left >= 101 Then Box(I).Top = Box(I).Top + 2
                If Box(I).Left < 101 Then Box(I).Top = Box(I).Top - 2
                If Box(I).Top >= 101 Then CooY = Box(I).Top - 101
                If Box(I).Top < 101 Then CooY = 101 - Box(I).Top
                CooX = Int(Math.Sqrt((8930 - (CooY * CooY))))
                If Box(I).Left >= 101 Then CooX = 101 + CooX
                If Box(I).Left < 101 Then CooX = 101 - CooX
                Box(I).Left = CooX
            End If
        Next I
    End Sub
    Sub SettingOpt()
        Quete.PictureBox1.Left = 312
        Quete.PanelBelt.Visible = False
        Quete.PanelBreast.Visible = False
        Quete.PanelHelmet.Visible = False
        Quete.PanelShield.Visible = False
        Quete.PanelShoes.Visible = False
        Quete.PanelSword.Visible = False
        Quete.PanelPlayer.Visible = False
        Quete.PanelCandle.Visible = False

        Quete.TerminerUnePartieToolStripMenuItem.Enabled = False
        Quete.DébuterUnePartieToolStripMenuItem.Enabled = True
        Quete.DebuterPartie.Visible = True

        ' Value 2 wipes names, per-player values and the 14 categories for all four players, then
        ' restores the faces 1, 2, 7 and 15.
        If StylSort = 2 Then
            For I = 1 To 4
                Nam(I) = ""
                Anges(I) = 0
                Layer(I) = 1
                VolDataPlay(I) = 0
                StepLay(I) = 100.0
                For J = 1 To 14
                    CatPlay(I, J) = 0
                Next

            Next

            Fac(1) = 1
            Fac(2) = 2
            Fac(3) = 7
            Fac(4) = 15
            Quete.DebuterPartie.Visible = True
        ElseIf StylSort = 1 Then
            Quete.DebuterPartie.Visible = True
        End If

    End Sub

End Class
