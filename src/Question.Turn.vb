' Runs one question turn for the player at index RankJ, with every method sharing state through
' class fields rather than arguments. DonneQues picks CatChosen and NoQuesTrim, which DefinePics
' and Lecture use to load the category pictures and the coded question. DecodeQues then restores
' the text and fills ZOrd with the answer order. CarteIdent, RankItems and InfoReward turn card
' NoCard into Rewa and RewaMet. GiveResults needs ZOrd and Rewa to score the chosen slot, set
' BonneRep and move the six piece scores, after which AdjustMeter walks the meters toward them and
' Ranking reorders the board.
Partial Public Class Question
    Inherits System.Windows.Forms.Form

    Sub AdjustMeter()

        ' ITime4 counts calls, so each meter moves one point per call until the count passes its
        ' RewaMet. For example, RewaMet(1) = 7 raises the helmet meter on calls 1 to 7 only.
        ITime4 = ITime4 + 1
        ' BonneRep comes from GiveResults, so that method must run before this one for the meters
        ' to move the right way.
        If BonneRep = 1 Then
            For II = 1 To 6
                If ITime4 <= RewaMet(II) Then
                    Meter(II).Value = Meter(II).Value + 1
                    ' The clamp sends 99 straight to 100, matching how GiveResults clamps the
                    ' target scores.
                    If Meter(II).Value > 98 Then
                        Meter(II).Value = 100
                    End If
                End If
            Next

        Else
            ' Loss counts sit in RewaMet(7) to RewaMet(12), so II - 6 maps each of them back onto
            ' meters 1 to 6.
            For II = 7 To 12
                If ITime4 <= RewaMet(II) Then
                    Meter(II - 6).Value = Meter(II - 6).Value - 1
                    If Meter(II - 6).Value < 0 Then
                        Meter(II - 6).Value = 0
                    End If
                End If
            Next
        End If


        ' A meter that has come within 1 of its target score is snapped exactly onto it. This
        ' absorbs the rounding in RewaMet, so the shown value ends equal to ZHelm and the other
        ' scores.
        For II = 1 To 6
            Select Case II
                Case 1
                    If System.Math.Abs(ZHelm(RankJ) - Meter(II).Value) <= 1 Then
                        Meter(II).Value = ZHelm(RankJ)
                    End If

                Case 2
                    If System.Math.Abs(ZBrea(RankJ) - Meter(II).Value) <= 1 Then
                        Meter(II).Value = ZBrea(RankJ)
                    End If

                Case 3
                    If System.Math.Abs(ZBelt(RankJ) - Meter(II).Value) <= 1 Then
                        Meter(II).Value = ZBelt(RankJ)
                    End If

                Case 4
                    If System.Math.Abs(ZSwor(RankJ) - Meter(II).Value) <= 1 Then
                        Meter(II).Value = ZSwor(RankJ)
                    End If

                Case 5
                    If System.Math.Abs(ZShie(RankJ) - Meter(II).Value) <= 1 Then
                        Meter(II).Value = ZShie(RankJ)
                    End If

                Case 6
                    If System.Math.Abs(ZShoe(RankJ) - Meter(II).Value) <= 1 Then
                        Meter(II).Value = ZShoe(RankJ)
                    End If


            End Select

        Next
        ' The overall meter is the plain mean of the six piece meters. Like the piece meters, it
        ' is then snapped to ZOver when within 1.
        MeterOverall.Value = (Meter(1).Value + Meter(2).Value + Meter(3).Value + Meter(4).Value + Meter(5).Value + Meter(6).Value) / 6

        If System.Math.Abs(MeterOverall.Value - ZOver(RankJ)) <= 1 Then
            MeterOverall.Value = ZOver(RankJ)
        End If

        Exit Sub

    End Sub

    Sub AnswerOrdi()

        GoodOrdi = 0

        Randomize()
        ' J is uniform over 1 to 100, so each threshold below gives the chance of a right pick.
        ' Level 1 is right 10% of the time, level 4 60% and level 7 95%. Any other ForceOrdi value
        ' leaves GoodOrdi at 0 and always picks wrong.
        J = Int(Rnd() * 100) + 1

        Select Case ForceOrdi(RankJ)

            Case 1
                If J > 90 Then
                    GoodOrdi = 1
                End If
            Case 2
                If J > 80 Then
                    GoodOrdi = 1
                End If
            Case 3
                If J > 60 Then
                    GoodOrdi = 1
                End If
            Case 4
                If J > 40 Then
                    GoodOrdi = 1
                End If
            Case 5
                If J > 25 Then
                    GoodOrdi = 1
                End If
            Case 6
                If J > 15 Then
                    GoodOrdi = 1
                End If
            Case 7
                If J > 5 Then
                    GoodOrdi = 1
                End If
        End Select

        If GoodOrdi = 1 Then
            Emoticon.Image = Image.FromFile("Face-Oui.gif")
            Emoticon.Visible = True
            ' ZOrd(1) is the slot that holds the right answer; GiveResults checks ResIndex against
            ' it.
            AnswerMain(ZOrd(1)).Checked = True
        Else
            Emoticon.Image = Image.FromFile("Face-Non.gif")
            Emoticon.Visible = True
            Randomize()
            ' K is 2, 3 or 4, so a wrong pick lands on one of the three other slots listed in
            ' ZOrd.
            K = Int(Rnd() * 3) + 2
            AnswerMain(ZOrd(K)).Checked = True
        End If

    End Sub

    Sub CarteIdent()

        ' Each card string must hold exactly 12 digits, because InfoReward reads positions 1 to 12
        ' one by one. For example, card 50, "100010200000", gives +1 to helmet and shield on a
        ' right answer and -2 to helmet on a wrong one.
        CarteId(1) = "111111000000"
        CarteId(2) = "001111000000"
        CarteId(3) = "111100000000"
        CarteId(4) = "110011000000"
        CarteId(5) = "100011000000"
        CarteId(6) = "100101000000"
        CarteId(7) = "011100000000"
        CarteId(8) = "011001000000"
        CarteId(9) = "001110000000"
        CarteId(10) = "110010000000"
        CarteId(11) = "011000000000"
        CarteId(12) = "001001000000"
        CarteId(13) = "001010000000"
        CarteId(14) = "101000000000"
        CarteId(15) = "001100000000"
        CarteId(16) = "010001000000"
        CarteId(17) = "010010000000"
        CarteId(18) = "110000000000"
        CarteId(19) = "010100000000"
        CarteId(20) = "000011000000"
        CarteId(21) = "100001000000"
        CarteId(22) = "000101000000"
        CarteId(23) = "100010000000"
        CarteId(24) = "000110000000"
        CarteId(25) = "100100000000"
        CarteId(26) = "000000100011"
        CarteId(27) = "000000101001"
        CarteId(28) = "000000011010"
        CarteId(29) = "000000011100"
        CarteId(30) = "000000100110"
        CarteId(31) = "000000010101"
        CarteId(32) = "000000011000"
        CarteId(33) = "000000001001"
        CarteId(34) = "000000001010"
        CarteId(35) = "000000101000"
        CarteId(36) = "000000001100"
        CarteId(37) = "000000010001"
        CarteId(38) = "000000010010"
        CarteId(39) = "000000110000"
        CarteId(40) = "000000010100"
        CarteId(41) = "000000000011"
        CarteId(42) = "000000100001"
        CarteId(43) = "000000000101"
        CarteId(44) = "000000100010"
        CarteId(45) = "000000000110"
        CarteId(46) = "000000100100"
        ' Cards 47 to 49 carry only a leading digit; RankItems moves it onto the player's weakest
        ' piece.
        CarteId(47) = "200000000000"
        CarteId(48) = "300000000000"
        CarteId(49) = "400000000000"
        CarteId(50) = "100010200000"
        CarteId(51) = "000011000020"
        CarteId(52) = "110000020000"
        CarteId(53) = "101000200000"
        CarteId(54) = "010100000200"
        CarteId(55) = "000110000020"
        CarteId(56) = "001100002000"
        CarteId(57) = "010001000002"
        CarteId(58) = "100100000200"
        CarteId(59) = "001001002000"
        CarteId(60) = "001010001010"
        CarteId(61) = "011000020000"
        CarteId(62) = "000011000002"
        CarteId(63) = "010001010001"
        CarteId(64) = "100100100100"
        CarteId(65) = "000200001100"
        CarteId(66) = "000020000011"
        CarteId(67) = "000020010010"
        CarteId(68) = "001010001010"
        CarteId(69) = "020000011000"
        CarteId(70) = "010001010001"
        CarteId(71) = "000002010001"
        CarteId(72) = "100100100100"
        CarteId(73) = "200000100001"
        CarteId(74) = "002000001100"
        CarteId(75) = "000002000011"
        CarteId(76) = "200000100100"
        CarteId(77) = "000200100100"
        CarteId(78) = "002000101000"
        CarteId(79) = "020000010010"


    End Sub

    Sub DecodeQues()


        PZ = Len(ZQue)
        For I = 1 To PZ Step 2
            ' The question text has 3 subtracted from the character code at odd positions 1, 3, 5
            ' and so on.
            Mid(ZQue, I, 1) = Chr(Asc(Mid(ZQue, I, 1)) - 3)
        Next

        For J = 1 To 4

            PZ = Len(ZRep(J))
            ' Answers 2 and 4 are restored at odd positions like the question. Answers 1 and 3 are
            ' restored at even positions.
            If (J Mod 2) = 0 Then
                For I = 1 To PZ Step 2
                    Mid(ZRep(J), I, 1) = Chr(Asc(Mid(ZRep(J), I, 1)) - 3)
                Next
            Else
                ' Both branches touch positions 2, 4 and so on. For an odd length the loop stops
                ' one step early, so I + 1 never passes the end. With length 5, only positions 2
                ' and 4 change.
                If (PZ Mod 2) = 0 Then
                    For I = 1 To PZ Step 2
                        Mid(ZRep(J), I + 1, 1) = Chr(Asc(Mid(ZRep(J), I + 1, 1)) - 3)
                    Next
                Else
                    For I = 1 To (PZ - 1) Step 2
                        Mid(ZRep(J), I + 1, 1) = Chr(Asc(Mid(ZRep(J), I + 1, 1)) - 3)
                    Next
                End If

            End If
        Next

        PZ = Len(ZRef)
        If (PZ Mod 2) = 0 Then
            For I = 1 To PZ Step 2
                Mid(ZRef, (I + 1), 1) = Chr(Asc(Mid(ZRef, (I + 1), 1)) - 3)
            Next
        Else
            For I = 1 To (PZ - 1) Step 2
                Mid(ZRef, (I + 1), 1) = Chr(Asc(Mid(ZRef, (I + 1), 1)) - 3)
            Next

        End If

        For J = 1 To 4
            ' The first four restored characters of ZRef are the slot digits of ZOrd(1) to
            ' ZOrd(4).
            ZOrd(J) = Val(Mid(ZRef, J, 1))
        Next
        ' Only the text from character 8 on is kept for display in Refer, so characters 5 to 7 are
        ' dropped. ZRef needs at least 7 characters, or the negative length makes Mid throw.
        ZRef = Mid(ZRef, 8, Len(ZRef) - 7)

    End Sub

    Sub DefinePics()

        ' The numbers 1 to 14 follow the same category order as the file list in Lecture. Any
        ' other value leaves both images as they were.
        Select Case CatChosen
            Case 1
                PicCateg.Image = Image.FromFile("CatQuizbase.jpg")
                PicBann.Image = Image.FromFile("TagBase.gif")
            Case 2
                PicCateg.Image = Image.FromFile("CatGeneral1.jpg")
                PicBann.Image = Image.FromFile("TagGen1.gif")
            Case 3
                PicCateg.Image = Image.FromFile("CatGeneral2.jpg")
                PicBann.Image = Image.FromFile("TagGen2.gif")
            Case 4
                PicCateg.Image = Image.FromFile("CatCitation.jpg")
                PicBann.Image = Image.FromFile("TagQuote.gif")
            Case 5
                PicCateg.Image = Image.FromFile("CatPerso.jpg")
                PicBann.Image = Image.FromFile("TagChar.gif")
            Case 6
                PicCateg.Image = Image.FromFile("CatLivres.jpg")
                PicBann.Image = Image.FromFile("TagBooks.gif")
            Case 7
                PicCateg.Image = Image.FromFile("CatJesus.jpg")
                PicBann.Image = Image.FromFile("TagJesus.gif")
            Case 8
                PicCateg.Image = Image.FromFile("CatEnfants.jpg")
                PicBann.Image = Image.FromFile("TagChild.gif")
            Case 9
                PicCateg.Image = Image.FromFile("CatSagesse.jpg")
                PicBann.Image = Image.FromFile("TagWisdom.gif")
            Case 10
                PicCateg.Image = Image.FromFile("CatProphete.jpg")
                PicBann.Image = Image.FromFile("TagProph.gif")
            Case 11
                PicCateg.Image = Image.FromFile("CatChrono.jpg")
                PicBann.Image = Image.FromFile("TagChrono.gif")
            Case 12
                PicCateg.Image = Image.FromFile("CatGeo.jpg")
                PicBann.Image = Image.FromFile("TagGeogr.gif")
            Case 13
                PicCateg.Image = Image.FromFile("Catcurieux.jpg")
                PicBann.Image = Image.FromFile("TagCurio.gif")
            Case 14
                PicCateg.Image = Image.FromFile("CatNombres.jpg")
                PicBann.Image = Image.FromFile("TagStats.gif")

        End Select
    End Sub

    Sub DonneQues()

        QuesOK = 0

        Do

            Randomize()
            ' NoQues is a position in the combined pool of this player's enabled categories, in
            ' the range 1 to VolDataPlay(RankJ).
            NoQues = Int(Rnd() * VolDataPlay(RankJ)) + 1
            ' to find which category, checking the full volume of questions in each category
            TrimQues = 1
            ' Each enabled category covers the next VolData(I) positions, and Residu holds how
            ' many positions come before it. For example, with categories 1 and 3 enabled at 10
            ' and 5 questions, NoQues 12 passes category 1 and falls in category 3 as its question
            ' 2.
            Residu = 0

            For I = 1 To 14
                If CatPlay(RankJ, I) = 1 Then
                    TrimQues = TrimQues + VolData(I)
                    If NoQues < TrimQues Then
                        CatChosen = I
                        NoQuesTrim = NoQues - Residu
                        I = 14
                    End If
                    Residu = Residu + VolData(I)

                End If
            Next

            ' to prevent same question to be used twice for a same player

            If Q(CatChosen, NoQuesTrim) = 0 Then
                ' Q flags a question by category and number only, and QCount counts the flagged
                ' ones per category. The Do loop ends only when an unflagged question is drawn.
                Q(CatChosen, NoQuesTrim) = 1
                QCount(CatChosen) = QCount(CatChosen) + 1
                QuesOK = 1
            End If

        Loop Until QuesOK = 1
    End Sub

    Sub GiveResults()

        ' Answer controls are hidden first, so the choice cannot change once results show.
        HelpAngel.Enabled = False

        For I = 1 To 4
            AnswerMain(I).Visible = False
            LabelNoMain(I).Visible = False
        Next I


        If ResIndex = ZOrd(1) Then
            ' Only the slot found in ZOrd(1) counts as right. On a right answer the Wrong signs
            ' are hidden, and on a wrong one the Right signs, so only the signs InfoReward turned
            ' on for the real outcome stay.
            ResulMain(ResIndex).BackColor = Color.DarkCyan
            ResulMain(ResIndex).Font = New Font(ResulMain(ResIndex).Font.FontFamily, 20)
            ResulMain(ResIndex).Text = "Exact!"
            RepCadreMain(ResIndex).Visible = True
            ResulMain(ResIndex).Visible = True
            ResulMain(ResIndex).BringToFront()
            Label7.Visible = False
            WrongAns.Visible = False
            WrongHelm.Visible = False
            WrongBrea.Visible = False
            WrongBelt.Visible = False
            WrongSwor.Visible = False
            WrongShie.Visible = False
            WrongShoe.Visible = False
            BonneRep = 1

        Else
            ResulMain(ResIndex).BackColor = Color.Firebrick
            ResulMain(ResIndex).Font = New Font(Resul(ResIndex).Font.FontFamily, 12)
            ResulMain(ResIndex).Text = "Mauvaise réponse"
            RepCadreMain(ResIndex).Visible = True
            ResulMain(ResIndex).Visible = True
            ResulMain(ResIndex).BringToFront()
            ResulMain(ZOrd(1)).BackColor = Color.DarkCyan
            ResulMain(ZOrd(1)).Font = New Font(Resul(ZOrd(1)).Font.FontFamily, 12)
            ResulMain(ZOrd(1)).Text = "Réponse exacte ->"
            RepCadreMain(ZOrd(1)).Visible = True
            ResulMain(ZOrd(1)).Visible = True
            ResulMain(ZOrd(1)).BringToFront()
            Label6.Visible = False
            RightAns.Visible = False
            RightHelm.Visible = False
            RightBrea.Visible = False
            RightBelt.Visible = False
            RightSwor.Visible = False
            RightShie.Visible = False
            RightShoe.Visible = False
            BonneRep = 0


        End If

        If ResIndex = ZOrd(1) Then

            ' Each score moves by the card's layer count times StepLay. For example, a helmet at
            ' 40 with Rewa(1) = 2 and StepLay 3.5 becomes 47, which AdjustMeter reaches in
            ' RewaMet(1) = 7 steps.
            ZHelm(RankJ) = ZHelm(RankJ) + Rewa(1) * StepLay(RankJ)
            If ZHelm(RankJ) > 98 Then
                ZHelm(RankJ) = 100
            End If
            ZBrea(RankJ) = ZBrea(RankJ) + Rewa(2) * StepLay(RankJ)
            If ZBrea(RankJ) > 98 Then
                ZBrea(RankJ) = 100
            End If
            ZBelt(RankJ) = ZBelt(RankJ) + Rewa(3) * StepLay(RankJ)
            If ZBelt(RankJ) > 98 Then
                ZBelt(RankJ) = 100
            End If
            ZSwor(RankJ) = ZSwor(RankJ) + Rewa(4) * StepLay(RankJ)
            If ZSwor(RankJ) > 98 Then
                ZSwor(RankJ) = 100
            End If
            ZShie(RankJ) = ZShie(RankJ) + Rewa(5) * StepLay(RankJ)
            If ZShie(RankJ) > 98 Then
                ZShie(RankJ) = 100
            End If
            ZShoe(RankJ) = ZShoe(RankJ) + Rewa(6) * StepLay(RankJ)
            If ZShoe(RankJ) > 98 Then
                ZShoe(RankJ) = 100
            End If
        Else
            ' Rewa(7) to Rewa(12) are already negative from InfoReward, so adding them lowers the
            ' scores, and the result is held at 0 or above.
            ZHelm(RankJ) = ZHelm(RankJ) + Rewa(7) * StepLay(RankJ)
            If ZHelm(RankJ) < 0 Then
                ZHelm(RankJ) = 0
            End If
            ZBrea(RankJ) = ZBrea(RankJ) + Rewa(8) * StepLay(RankJ)
            If ZBrea(RankJ) < 0 Then
                ZBrea(RankJ) = 0
            End If
            ZBelt(RankJ) = ZBelt(RankJ) + Rewa(9) * StepLay(RankJ)
            If ZBelt(RankJ) < 0 Then
                ZBelt(RankJ) = 0
            End If
            ZSwor(RankJ) = ZSwor(RankJ) + Rewa(10) * StepLay(RankJ)
            If ZSwor(RankJ) < 0 Then
                ZSwor(RankJ) = 0
            End If
            ZShie(RankJ) = ZShie(RankJ) + Rewa(11) * StepLay(RankJ)
            If ZShie(RankJ) < 0 Then
                ZShie(RankJ) = 0
            End If
            ZShoe(RankJ) = ZShoe(RankJ) + Rewa(12) * StepLay(RankJ)
            If ZShoe(RankJ) < 0 Then
                ZShoe(RankJ) = 0
            End If

        End If

        ' ZOver is the mean of the six clamped scores, so it stays within 0 to 100. Ranking sorts
        ' on it, and AdjustMeter snaps the overall meter to it.
        ZOver(RankJ) = (ZHelm(RankJ) + ZBrea(RankJ) + ZBelt(RankJ) + ZSwor(RankJ) + ZShie(RankJ) + ZShoe(RankJ)) / 6

        DeclTime4 = 1

        Refer.Text = ZRef

        ResOk = 1

        Exit Sub

    End Sub

    ''' <summary>
    ''' Turns the card's CarteId into the turn's stakes. Digits 1 to 6 are the layers that a right
    ''' answer adds to the helmet, breastplate, belt, sword, shield and shoes, digits 7 to 12 those
    ''' that a wrong answer takes away. RewaMet holds the meter points each one moves, rounded to
    ''' the nearest unit, so that AdjustMeter ends within 1 of the targets of GiveResults.
    ''' </summary>
    Sub InfoReward()
        ' The Nothing entry at index 0 lines up the array with digits 1 to 12.
        Dim Signs() As PictureBox = {Nothing, RightHelm, RightBrea, RightBelt, RightSwor, RightShie, RightShoe,
                                     WrongHelm, WrongBrea, WrongBelt, WrongSwor, WrongShie, WrongShoe}
        For Digit As Integer = 1 To 12
            Rewa(Digit) = Val(Mid(CarteId(NoCard), Digit, 1))
            ' Negating the loss digits here is what lets GiveResults add Rewa(7) to Rewa(12) as
            ' reductions.
            If Digit > 6 Then Rewa(Digit) = -Rewa(Digit)
            ' For example, digit 2 with StepLay 2.4 gives Int(5.3) = 5 meter steps.
            RewaMet(Digit) = Int(System.Math.Abs(Rewa(Digit)) * StepLay(RankJ) + 0.5)
            ' A sign image is loaded only when the box is still empty. Later cards then reuse it,
            ' and only its visibility changes.
            If Rewa(Digit) <> 0 And Signs(Digit).Image Is Nothing Then
                If Digit < 7 Then Signs(Digit).Image = My.Resources.SignePlus Else Signs(Digit).Image = My.Resources.SigneMoins
            End If
            Signs(Digit).Visible = (Rewa(Digit) <> 0)
        Next Digit
    End Sub

    ''' <summary>
    ''' Reads question NoQuesTrim of category CatChosen, still coded, into ZQue, ZRep(1) to ZRep(4)
    ''' and ZRef. A category file holds six lines a question: the question, the answers shown in
    ''' slots 1 to 4 and the reference line.
    ''' </summary>
    Sub Lecture()
        Dim Fichiers() As String = {"", "Quizbase.qad", "General1.qad", "General2.qad", "Citation.qad", "Perso.qad", "Livres.qad", "Jesus.qad",
                                    "Enfants.qad", "Sagesse.qad", "Prophete.qad", "Chrono.qad", "Geo.qad", "Curieux.qad", "Nombres.qad"}
        CatChosenFile = Fichiers(CatChosen)
        ' Lines are read with code page 1252, and DecodeQues then shifts these character codes.
        Dim Lignes() As String = System.IO.File.ReadAllLines(CatChosenFile, System.Text.Encoding.GetEncoding(1252))
        Dim Debut As Integer = (NoQuesTrim - 1) * 6
        ZQue = Lignes(Debut)
        For J = 1 To 4
            ZRep(J) = Lignes(Debut + J)
        Next J
        ZRef = Lignes(Debut + 5)
    End Sub

    ''' <summary>
    ''' Cards 47 to 49 help the weak point: NoWeak becomes the current player's weakest piece, the
    ''' first in the order helmet, breastplate, belt, sword, shield, shoes on a tie, and the card's
    ''' digit moves to that piece's place in CarteId.
    ''' </summary>
    Sub RankItems()
        Dim Pieces() As Single = {0, ZHelm(RankJ), ZBrea(RankJ), ZBelt(RankJ), ZSwor(RankJ), ZShie(RankJ), ZShoe(RankJ)}
        NoWeak = 1
        For I = 2 To 6
            ' The strict less-than keeps the earlier piece on a tie.
            If Pieces(I) < Pieces(NoWeak) Then NoWeak = I
        Next I
        ' With NoWeak 3, card 48 becomes "00" & "3" & nine zeros, which keeps 12 digits. The digit
        ' is read from position 1, so a second call before CarteIdent refills the table would read
        ' a 0 whenever NoWeak was above 1. InfoReward must run after this call to see the moved
        ' digit.
        CarteId(NoCard) = StrDup(NoWeak - 1, "0") & Mid(CarteId(NoCard), 1, 1) & StrDup(12 - NoWeak, "0")
    End Sub

    ''' <summary>
    ''' Lists players 1 to NPlay on the board, best overall score first. A player passes another
    ''' only with a higher score, so ties keep the player order.
    ''' </summary>
    Sub Ranking()
        For RkNo = 1 To NPlay
            Rk(RkNo) = RkNo
        Next RkNo
        ' An insertion sort shifts a player left only while its left neighbour scores strictly
        ' less. With scores 50, 70, 70, the order 1, 2, 3 becomes 2, 3, 1.
        For RkNo = 2 To NPlay
            RkInc = RkNo
            Do While RkInc > 1 AndAlso ZOver(Rk(RkInc - 1)) < ZOver(Rk(RkInc))
                Rank1 = Rk(RkInc) : Rk(RkInc) = Rk(RkInc - 1) : Rk(RkInc - 1) = Rank1
                RkInc = RkInc - 1
            Loop
        Next RkNo
        For RkNo = 1 To NPlay
            ' Rows 1 to NPlay get the sorted names and scores. Rows beyond NPlay are not touched.
            RankName(RkNo).Text = Nam(Rk(RkNo))
            RankScor(RkNo).Value = ZOver(Rk(RkNo))
        Next RkNo
    End Sub

End Class
