' Runs one question turn for the current player RankJ. Loading resets the turn's counters and
' reward arrays, shows the player's name, picture and equipment meters, then prepares the card and
' question through CarteIdent, RankItems (card numbers 47 to 49 only), DonneQues, Lecture and
' DecodeQues. Timer1, started during loading, plays a timed animation that flips the card, shows
' rewards and swaps the banners. At tick 91 it writes ZQue and ZRep into the form and enables the
' answer controls. Whenever DeclTime4 is 1, each tick only calls AdjustMeter.
Partial Public Class Question
    Inherits System.Windows.Forms.Form

    Private Sub Question_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' ReadyAnswer stays 0 through the animation and becomes 1 only at tick 91, and only for a
        ' player not flagged as computer-controlled.
        ReadyAnswer = 0
        ResOrdiOk = 0
        DeclTime4 = 0
        BonneRep = 0
        Desamorc = 0
        AngelCount = 0
        ResOk = 0
        ITime = 0
        Timer1.Enabled = True
        ITime4 = 0

        ' Slots 1 to 12 are cleared, so each of these arrays must accept index 12.
        For J = 1 To 12
            Rewa(J) = 0
            RewaMet(J) = 0
            FixOK(J) = 0
        Next J
        If PlayOrdi(RankJ) = 1 Then
            LetOrdi.Visible = True
            LetOrdi.Text = "Cliquez ici pour laisser " & Nam(RankJ) & " répondre à cette question..."
        Else
            LetOrdi.Visible = False
        End If
        RightAns.Visible = True
        WrongAns.Visible = True
        Label6.Visible = True
        Label7.Visible = True
        Emoticon.Visible = False
        RightHelm.Visible = False
        RightBrea.Visible = False
        RightBelt.Visible = False
        RightSwor.Visible = False
        RightShie.Visible = False
        RightShoe.Visible = False
        WrongHelm.Visible = False
        WrongBrea.Visible = False
        WrongBelt.Visible = False
        WrongSwor.Visible = False
        WrongShie.Visible = False
        WrongShoe.Visible = False

        '----------------------------------------------
        '   Player Name
        '----------------------------------------------
        NomJoueur.Text = Nam(RankJ)

        '----------------------------------------------
        '   Player's picture
        '----------------------------------------------
        If Fac(RankJ) < 10 Then PIC = "c0" + Microsoft.VisualBasic.Right(Str(Fac(RankJ)), 1) + ".gif" Else PIC = "c" + Microsoft.VisualBasic.Right(Str(Fac(RankJ)), 2) + ".gif"

        ' Str puts a leading space before a positive number, so Right keeps only the digits. Fac 7
        ' gives "c07.gif" and Fac 12 gives "c12.gif". The file is looked up relative to the
        ' working directory.
        FaceJoueur.Image = Image.FromFile(PIC)

        Meter1.Value = ZHelm(RankJ)
        Meter2.Value = ZBrea(RankJ)
        Meter3.Value = ZBelt(RankJ)
        Meter4.Value = ZSwor(RankJ)
        Meter5.Value = ZShie(RankJ)
        Meter6.Value = ZShoe(RankJ)
        ' The overall meter is the plain average of the six pieces: 60, 60, 60, 60, 60 and 90 give
        ' 65. The meter takes it rounded.
        ZOver(RankJ) = (ZHelm(RankJ) + ZBrea(RankJ) + ZBelt(RankJ) + ZSwor(RankJ) + ZShie(RankJ) + ZShoe(RankJ)) / 6
        MeterOverall.Value = ZOver(RankJ)

        '-- Init .Text
        Text1.Text = Anges(RankJ)

        '-- Put Question/Categories default banners
        PicBann.Image = Image.FromFile("TagQuestMarks.gif")
        PicCateg.Image = Image.FromFile("CatQuestMarks.gif")

        '--  Default Mironesquien
        CarteMin.Image = Image.FromFile("Zcarte00.gif")

        ' These stay disabled until tick 91, which re-enables them according to Anges and
        ' PlayOrdi.
        LetOrdi.Enabled = False
        HelpAngel.Enabled = False
        Sortie.Enabled = False

        Refer.Text = ""
        For I = 1 To 4
            ' This clears only the strikeout flag and keeps the font's other style bits.
            AnswTextMain(I).Font = New Font(AnswTextMain(I).Font, AnswTextMain(I).Font.Style And Not FontStyle.Strikeout)
            ResulMain(I).Visible = False
            RepCadreMain(I).Visible = False
            LabelNoMain(I).Visible = True
            AnswerMain(I).Visible = True
            AnswerMain(I).Enabled = False
            AnswerMain(I).Checked = False
            AngDesac(I) = 0
        Next I

        CarteIdent()
        If NoCard > 46 And NoCard < 50 Then RankItems()
        DonneQues()
        Lecture()
        DecodeQues()

    End Sub


    ''' <summary>
    ''' A tick does nothing before 8 or after 91. From 8 to 39 the card folds and unfolds. From 40
    ''' to 62 InfoReward runs. From 64 to 91 the banners shrink and then grow. Tick 91 fills in the
    ''' question.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick

        ' While this flag is set, ITime is frozen and the animation does not continue.
        If DeclTime4 = 1 Then
            AdjustMeter()
            Exit Sub
        End If
        ITime = ITime + 1
        If ITime < 8 Then Exit Sub
        If ITime > 91 Then Exit Sub

        If ITime < 40 Then
            ' The width changes by 6 while Left moves by 3, so the card stays centred. Sixteen
            ' ticks narrow it by 96 pixels and sixteen more restore it.
            If ITime < 24 Then
                CarteMin.Width = CarteMin.Width - 6
                CarteMin.Left = CarteMin.Left + 3
            Else
                CarteMin.Width = CarteMin.Width + 6
                CarteMin.Left = CarteMin.Left - 3
            End If
        End If

        ' The face is swapped at the narrowest point of the fold. NoCard 5 loads "Zcarte05.gif".
        If ITime = 24 Then
            If NoCard < 10 Then
                CarteMin.Image = Image.FromFile("Zcarte0" + Microsoft.VisualBasic.Right(Str(NoCard), 1) + ".gif")
            Else
                CarteMin.Image = Image.FromFile("Zcarte" + Microsoft.VisualBasic.Right(Str(NoCard), 2) + ".gif")
            End If
        End If

        If ITime > 39 And ITime < 63 Then InfoReward()

        ' Tick 63 is skipped. Ticks 64 to 77 shrink both banners by 8 pixels a tick, and ticks 78
        ' to 91 grow them back.
        If ITime > 63 Then
            If ITime < 78 Then
                PicBann.Width = PicBann.Width - 8
                PicBann.Left = PicBann.Left + 4
                PicCateg.Height = PicCateg.Height - 8
                PicCateg.Top = PicCateg.Top + 4
            Else
                PicBann.Width = PicBann.Width + 8
                PicBann.Left = PicBann.Left - 4
                PicCateg.Height = PicCateg.Height + 8
                If PicCateg.Height > 121 Then PicCateg.Height = 121
                PicCateg.Top = PicCateg.Top - 4
            End If
        End If
        ' The pictures change at the narrowest point, just as the card does.
        If ITime = 78 Then
            '-- Change banners (photos)
            DefinePics()
        End If
        ' Sizes and positions are set to fixed values here, which wipes out any drift from the
        ' clamp on PicCateg.
        If ITime = 91 Then
            PicBann.Width = 121
            PicBann.Left = 7
            PicCateg.Height = 121
            PicCateg.Top = 73
            '-- Reinsert the question/answers
            QuesText.Text = ZQue
            For J = 1 To 4
                AnswTextMain(J).Text = ZRep(J)
                AnswerMain(J).Enabled = True
            Next J
            If Anges(RankJ) > 0 Then HelpAngel.Enabled = True Else HelpAngel.Enabled = False
            Sortie.Enabled = True
            ' For a computer-controlled player, nothing proceeds until LetOrdi is clicked.
            If PlayOrdi(RankJ) = 1 Then
                LetOrdi.Enabled = True
                LetOrdi.Focus()
            Else
                ReadyAnswer = 1
            End If
        End If
    End Sub

End Class
