''' <summary>
''' Shows a description card for the quiz category chosen by DeclareArmure.IdDescr, then lets the
''' user try that category's sample question. On load the form fills in its title, two images, a
''' five-line description, the sample question and four answer texts. It also stores the number (1
''' to 4) of the correct answer in DeclareArmure.RepCateg and its scripture reference in
''' DeclareArmure.ReferCateg. A click on any Answer, LabelNo or AnswText control passes that
''' control's Tag to GestionReponse, which marks the choice right or wrong, shows the reference and
''' sets ResOk to 1 so that later clicks are ignored. The load handler and Examp_Click both clear
''' that flag and restore the unanswered layout, so the sample can be answered again.
''' </summary>
Public Class Description

    ''' <summary>
    ''' Runs when the form loads: it resets the answer area, wires the click handlers, then fills in
    ''' the category content. The reset comes first so that the screen starts with no result
    ''' showing, whatever state the controls had in the designer.
    ''' </summary>
    Private Sub Description_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Examp is enabled again here because Examp_Click disables it after one use.
        Examp.Enabled = True
        ' Clears any checked choice so that the sample question starts with nothing selected.
        For I = 1 To 4
            Answer(I).Checked = False
        Next

        ' Each array of four controls shares one handler. Each handler reads the sender's Tag to
        ' learn which answer (1 to 4) was picked, so every control's Tag must hold its own answer
        ' number, matching its index in the arrays.
        For I = 1 To 4
            AddHandler Answer(I).Click, AddressOf Answer_Click
            AddHandler AnswText(I).Click, AddressOf AnswText_Click
            AddHandler LabelNo(I).Click, AddressOf LabelNo_Click
            AddHandler Resul(I).Click, AddressOf Resul_Click
        Next I

        ' Initialisation du contrôle de la réponse
        For I = 1 To 4
            ' Starting layout: result frames and labels are hidden and the choices and their
            ' numbers are shown. GestionReponse reverses this once an answer is picked.
            RepCadre(I).Visible = False
            Resul(I).Visible = False
            Answer(I).Visible = True
            LabelNo(I).Visible = True
        Next I

        Refer.Text = ""   ' Efface la référence

        ' Charge le titre, la description, la question exemple et les 4 réponses possibles à cette question exemple, 
        ' de la catégorie  'DeclareArmure.IdDescr'   et identifie   le No ('DeclareArmure.RepCateg')   et la référence 
        ' ('DeclareArmure.ReferCateg') de la réponse exacte

        Select Case DeclareArmure.IdDescr
            ' IdDescr selects one of 14 categories. Any other value matches no Case, which leaves
            ' the designer texts in place and RepCateg and ReferCateg holding whatever they held
            ' before. Each Case sets the same fields in the same order. RepCateg must be the index
            ' of the AnswText that holds the right answer, because GestionReponse compares it with
            ' the clicked Tag.
            Case 1
                Me.Text = "Quiz de Base - Description de la Catégorie"
                ' Image.FromFile resolves the bare file name against the process's current
                ' directory. It throws FileNotFoundException if the file is not there, which ends
                ' this load handler before the texts and RepCateg are set.
                PicTag.Image = Image.FromFile("TagBase.gif")
                PicCateg.Image = Image.FromFile("CatQuizbase.jpg")
                ' The description is five lines joined with vbCrLf, so its line breaks are fixed
                ' here rather than left to the text box.
                Descrip.Text = "50 questions inspirantes qui" & vbCrLf & _
                         "vous poseront souvent un" & vbCrLf & _
                         "défi, et qui vous tiendront en" & vbCrLf & _
                         "haleine jusqu'à ce que vous" & vbCrLf & _
                         "obteniez enfin la réponse !"
                Question.Text = "Dans la Bible, qui fut le premier homme à dire: «J'ai péché.»?"

                AnswText(1).Text = "Caïn"
                AnswText(2).Text = "Abraham"
                AnswText(3).Text = "Jacob"
                AnswText(4).Text = "Pharaon"
                ' 4 points at AnswText(4), "Pharaon", so only a click on choice 4 counts as exact.
                ' ReferCateg is the text placed in Refer after any answer, right or wrong.
                DeclareArmure.RepCateg = 4
                DeclareArmure.ReferCateg = "Exode 9:27"

            Case 2
                Me.Text = "Quiz Général Volume 1 - Description de la Catégorie"
                PicTag.Image = Image.FromFile("TagGen1.gif")
                PicCateg.Image = Image.FromFile("CatGeneral1.jpg")
                Descrip.Text = "500 questions générales vous" & vbCrLf & _
                         "attendent, couvrant diverses" & vbCrLf & _
                         "catégories, dont les curiosités" & vbCrLf & _
                         "de la Bible, ses prophéties," & vbCrLf & _
                         "et d'autres sujets étonnants !"
                Question.Text = "Quel était le nom des deux chrétiens chez qui Paul demeura quelque temps pour travailler, puisqu'ils étaient faiseurs de tentes tout comme lui?"

                AnswText(1).Text = "Ananias et Saphira"
                AnswText(2).Text = "Rufus et Damaris"
                AnswText(3).Text = "Aquilas et Priscille"
                AnswText(4).Text = "Silas et Lydie"
                ' For example, 3 marks AnswText(3), "Aquilas et Priscille". Clicking choice 1
                ' would show "Mauvaise réponse" on row 1 and "Réponse exacte ->" on row 3, with
                ' Refer showing "Actes 18:1-3".
                DeclareArmure.RepCateg = 3
                DeclareArmure.ReferCateg = "Actes 18:1-3"

            Case 3
                Me.Text = "Quiz Général Volume 2 - Description de la Catégorie"
                PicTag.Image = Image.FromFile("TagGen2.gif")
                PicCateg.Image = Image.FromFile("CatGeneral2.jpg")
                Descrip.Text = "500 questions générales, de" & vbCrLf & _
                        "la géographie de la Bible à" & vbCrLf & _
                        "ses citations, en passant par" & vbCrLf & _
                        "ses personnages célèbres," & vbCrLf & _
                        "et bien d'autres surprises !"
                Question.Text = "Selon le livre de 2 Rois, Josias ordonna la restauration du temple de Jérusalem. Pendant les travaux, le souverain sacrificateur Hilkija découvrit..."

                AnswText(1).Text = "... le livre de la Loi."
                AnswText(2).Text = "... l'urim et le thummim."
                AnswText(3).Text = "... l'arche d'alliance."
                AnswText(4).Text = "... le vase d'or contenant la manne."
                ' Here the correct answer is the first row, so a click on row 1 alone produces
                ' "Exact!".
                DeclareArmure.RepCateg = 1
                DeclareArmure.ReferCateg = "2 Rois 22:3-8"

            Case 4
                Me.Text = "Citations Célèbres - Description de la Catégorie"
                PicTag.Image = Image.FromFile("TagQuote.gif")
                PicCateg.Image = Image.FromFile("CatCitation.jpg")
                Descrip.Text = "500 questions portant sur des" & vbCrLf & _
                         "citations bibliques célèbres" & vbCrLf & _
                         "triées sur le volet, qui vous" & vbCrLf & _
                         "transmettront un peu de la" & vbCrLf & _
                         "sagesse de la Parole divine."
                Question.Text = "Qui est à l'origine de ce proverbe célèbre: «Il y a plus de bonheur à donner qu'à recevoir.»?"

                AnswText(1).Text = "Moïse"
                AnswText(2).Text = "Salomon"
                AnswText(3).Text = "Jésus"
                AnswText(4).Text = "Paul"
                DeclareArmure.RepCateg = 3
                DeclareArmure.ReferCateg = "Actes 20:35"

            Case 5
                Me.Text = "Personnages Bibliques - Description de la Catégorie"
                PicTag.Image = Image.FromFile("TagChar.gif")
                PicCateg.Image = Image.FromFile("CatPerso.jpg")
                Descrip.Text = "500 questions stimulantes" & vbCrLf & _
                         "remplies de faits peu connus" & vbCrLf & _
                         "sur la vie des personnages" & vbCrLf & _
                         "de la Bible. Cette catégorie" & vbCrLf & _
                         "vous réserve des surprises !"
                Question.Text = "Dans le livre de la Genèse, qui déclara qu'en vingt ans, il n'avait pas connu une seule bonne nuit de sommeil?"

                AnswText(1).Text = "Abraham"
                AnswText(2).Text = "Jacob"
                AnswText(3).Text = "Ésaü"
                AnswText(4).Text = "Joseph"
                DeclareArmure.RepCateg = 2
                DeclareArmure.ReferCateg = "Genèse 31:36,38,40"

            Case 6
                Me.Text = "Livres de la Bible - Description de la Catégorie"
                PicTag.Image = Image.FromFile("TagBooks.gif")
                PicCateg.Image = Image.FromFile("CatLivres.jpg")
                Descrip.Text = "500 questions pleines d'esprit" & vbCrLf & _
                          "qui vous étonneront et vous" & vbCrLf & _
                          "donneront le goût d'explorer" & vbCrLf & _
                          "votre vieille Bible avec une" & vbCrLf & _
                          "passion toute renouvelée !"
                Question.Text = "Qui écrivit son Évangile «afin que vous croyiez que Jésus est le Christ, le Fils de Dieu, et qu'en croyant vous ayez la vie en Son nom»?"

                AnswText(1).Text = "Matthieu"
                AnswText(2).Text = "Marc"
                AnswText(3).Text = "Luc"
                AnswText(4).Text = "Jean"
                DeclareArmure.RepCateg = 4
                DeclareArmure.ReferCateg = "Jean 20:31"

            Case 7
                Me.Text = "La Vie de Jésus - Description de la Catégorie"
                PicTag.Image = Image.FromFile("TagJesus.gif")
                PicCateg.Image = Image.FromFile("CatJesus.jpg")
                Descrip.Text = "Une riche collection de 500" & vbCrLf & _
                         "questions inspirantes sur la" & vbCrLf & _
                         "vie et le ministère de Jésus," & vbCrLf & _
                         "Sa doctrine et Ses miracles," & vbCrLf & _
                         "Son amour et Sa sagesse."
                Question.Text = "Selon l'Évangile de Jean, pourquoi les gens traversèrent-ils la Mer de Galilée jusqu'à Capernaüm pour suivre Jésus et Ses disciples?"

                AnswText(1).Text = "Parce que Jésus avait ressuscité Lazare."
                AnswText(2).Text = "Parce qu'ils avaient mangé et avaient été rassasiés."
                AnswText(3).Text = "Parce que Jésus avait marché sur les eaux."
                AnswText(4).Text = "Parce qu'ils étaient frappés de la doctrine de Jésus."
                DeclareArmure.RepCateg = 2
                DeclareArmure.ReferCateg = "Jean 6:24-26"

            Case 8
                Me.Text = "Le Coin des Enfants - Description de la Catégorie"
                PicTag.Image = Image.FromFile("TagChild.gif")
                PicCateg.Image = Image.FromFile("CatEnfants.jpg")
                Descrip.Text = "500 questions qui divertiront" & vbCrLf & _
                         "et inspireront tous les enfants." & vbCrLf & _
                         "Et une précieuse ressource" & vbCrLf & _
                         "pour toute personne qui" & vbCrLf & _
                         "débute l'étude de la Bible !"
                Question.Text = "Trouvez le mot manquant:  Quand Noé est sorti de l'arche après le Déluge, il a vu un _______ dans le ciel."

                AnswText(1).Text = "aigle"
                AnswText(2).Text = "éclair"
                AnswText(3).Text = "nuage"
                AnswText(4).Text = "arc-en-ciel"
                ' The answer number and reference are set after the four texts, in the same order
                ' as in every other Case.
                DeclareArmure.RepCateg = 4
                DeclareArmure.ReferCateg = "Genèse 9:8,13"

            Case 9
                Me.Text = "Poésie et Sagesse - Description de la Catégorie"
                PicTag.Image = Image.FromFile("TagWisdom.gif")
                PicCateg.Image = Image.FromFile("CatSagesse.jpg")
                Descrip.Text = "Découvrez les trésors de" & vbCrLf & _
                         "poésie et de sagesse de la" & vbCrLf & _
                         "Bible à travers 500 questions" & vbCrLf & _
                         "qui vous feront voir ce Livre" & vbCrLf & _
                         "sous un tout nouveau jour."
                Question.Text = "Selon le livre des Proverbes, celui qui saisit un chien par les oreilles est semblable à..."

                AnswText(1).Text = "... celui qui prend à gage le premier venu."
                AnswText(2).Text = "... celui qui décoche des flèches mortelles."
                AnswText(3).Text = "... un insensé qui revient à sa folie."
                AnswText(4).Text = "... celui qui s'immisce dans une querelle qui ne le regarde pas."
                DeclareArmure.RepCateg = 4
                DeclareArmure.ReferCateg = "Proverbes 26:17"

            Case 10
                Me.Text = "Prophéties Bibliques - Description de la Catégorie"
                PicTag.Image = Image.FromFile("TagProph.gif")
                PicCateg.Image = Image.FromFile("CatProphete.jpg")
                Descrip.Text = "500 questions captivantes sur" & vbCrLf & _
                         "les prophéties de la Bible qui" & vbCrLf & _
                         "vous aideront à comprendre" & vbCrLf & _
                         "davantage les révélations de" & vbCrLf & _
                         "Dieu concernant le futur."
                Question.Text = "Quel événement est prophétisé en détail dans le Psaume 22?"

                AnswText(1).Text = "La captivité de Juda à Babylone"
                AnswText(2).Text = "La crucifixion de Jésus"
                AnswText(3).Text = "La destruction du temple de Jérusalem"
                AnswText(4).Text = "La seconde venue de Jésus"
                DeclareArmure.RepCateg = 2
                DeclareArmure.ReferCateg = "Psaume 22:1-22"

            Case 11
                Me.Text = "Chronologie de la Bible - Description de la Catégorie"
                PicTag.Image = Image.FromFile("TagChrono.gif")
                PicCateg.Image = Image.FromFile("CatChrono.jpg")
                Descrip.Text = "500 questions étonnantes" & vbCrLf & _
                         "couvrant les principaux" & vbCrLf & _
                         "événements décrits dans la" & vbCrLf & _
                         "Bible, de la Création au retour" & vbCrLf & _
                         "de Jésus... et même au-delà !"
                Question.Text = "À quel moment Dieu cessa-t-Il d'envoyer la manne pour nourrir les Israélites?"

                AnswText(1).Text = "Lorsque Dieu leur donna les Dix Commandements."
                AnswText(2).Text = "À la mort du dernier adulte israélite ayant vécu en Égypte."
                AnswText(3).Text = "Immédiatement après la mort de Moïse."
                AnswText(4).Text = "Lorsque les Israélites mangèrent des aliments de la Terre Promise."
                DeclareArmure.RepCateg = 4
                DeclareArmure.ReferCateg = "Josué 5:11,12"

            Case 12
                Me.Text = "Géographie de la Bible - Description de la Catégorie"
                PicTag.Image = Image.FromFile("TagGeogr.gif")
                PicCateg.Image = Image.FromFile("CatGeo.jpg")
                Descrip.Text = "Visitez la Terre Sainte et ses" & vbCrLf & _
                        "lieux bibliques sans quitter" & vbCrLf & _
                        "votre siège !  Une splendide" & vbCrLf & _
                        "odyssée virtuelle de 500" & vbCrLf & _
                        "questions vous attend !"
                Question.Text = "Dans quelle ville l'apôtre Paul aperçut-il un autel portant l'inscription «À un dieu inconnu.»?"

                AnswText(1).Text = "Athènes"
                AnswText(2).Text = "Corinthe"
                AnswText(3).Text = "Rome"
                AnswText(4).Text = "Antioche"
                ' Athènes, in row 1, is the correct answer, so choices 2 to 4 each show two result
                ' rows: the chosen one in red and row 1 in cyan.
                DeclareArmure.RepCateg = 1
                DeclareArmure.ReferCateg = "Actes 17:16,23"

            Case 13
                Me.Text = "Curiosités Bibliques - Description de la Catégorie"
                PicTag.Image = Image.FromFile("TagCurio.gif")
                PicCateg.Image = Image.FromFile("CatCurieux.jpg")
                Descrip.Text = "Un délicieux festin de 500" & vbCrLf & _
                         "questions sur des faits peu" & vbCrLf & _
                         "connus, des anecdotes et" & vbCrLf & _
                         "des curiosités insolites que" & vbCrLf & _
                         "renferme la Parole de Dieu !"
                Question.Text = "L'un de ces mots ne peut être trouvé que quatre fois dans la Bible, dans un seul et même chapitre du livre de l'Apocalypse. Quel est ce mot?"

                AnswText(1).Text = "«Alléluia»"
                AnswText(2).Text = "«tiède»"
                AnswText(3).Text = "«absinthe»"
                AnswText(4).Text = "«tribulation»"
                DeclareArmure.RepCateg = 1
                DeclareArmure.ReferCateg = "Apocalypse 19:1,3,4,6"

            Case 14
                Me.Text = "Nombres et Statistiques - Description de la Catégorie"
                PicTag.Image = Image.FromFile("TagStats.gif")
                PicCateg.Image = Image.FromFile("CatNombres.jpg")
                Descrip.Text = "500 questions passionnantes" & vbCrLf & _
                         "révélant que les nombres de" & vbCrLf & _
                         "la Bible, au-delà de simples" & vbCrLf & _
                         "quantités, communiquent" & vbCrLf & _
                         "aussi des vérités spirituelles."
                Question.Text = "Dans la Bible, quel objet mesurait trente coudées (quinze mètres) de hauteur par cinquante coudées (vingt-cinq mètres) de largeur par trois cents coudées (cent cinquante mètres) de longueur?"

                AnswText(1).Text = "L'arche de Noé"
                AnswText(2).Text = "La tour de Babel"
                AnswText(3).Text = "Le temple de Salomon"
                AnswText(4).Text = "La statue d'or de Nebucadnetsar"
                ' This is the last Case; an IdDescr of 15 or more, or 0, falls through the Select
                ' with no change.
                DeclareArmure.RepCateg = 1
                DeclareArmure.ReferCateg = "Genèse 6:14,15"

        End Select

        ' This must be 0, or GestionReponse would treat the first click as coming after an answer
        ' and only move focus.
        DeclareArmure.ResOk = 0   ' Aucune réponse n'a été donnée, Initialisation pour la 1ère fois
    End Sub

    ''' <summary>
    ''' Whenever Descrip receives focus, the focus is passed on to Sortie, so Descrip never keeps it
    ''' and Sortie stays the focused control.
    ''' </summary>
    Private Sub Descrip_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Descrip.GotFocus
        Sortie.Focus()
    End Sub

    ''' <summary>
    ''' Sets Height to 638 and makes the minimum and maximum sizes both 653 by 638, which fixes the
    ''' form's size so the user cannot resize it.
    ''' </summary>
    Private Sub Examp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Examp.Click
        Me.Height = 638
        MaximumSize = New Size(653, 638)              ' Garantis la dimension de la fiche
        MinimumSize = New Size(653, 638)              ' Garantis la dimension de la fiche 
        ' Places the form's top edge 6 pixels below the top of Categorie.
        Me.Top = Categorie.Top + 6

        ' Disabled so it cannot be clicked again until the next load enables it.
        Examp.Enabled = False
        ' Initialisation du contrôle de réponse 
        For I = 1 To 4
            RepCadre(I).Visible = False
            Resul(I).Visible = False
            Answer(I).Visible = True
            Answer(I).Checked = False
            LabelNo(I).Visible = True
        Next I
        Refer.Text = ""   ' Efface la référence

        ' Clearing ResOk here is what lets GestionReponse accept a new choice.
        DeclareArmure.ResOk = 0       ' Aucune réponse n'a été donnée, Initialisation pour la 1ère fois
    End Sub

    Private Sub Sortie_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Sortie.Click
        Close()  ' Abandon et retourne au début de la procédure à l'aide des déclarations
    End Sub

    ''' <summary>
    ''' Clicking the question text only moves focus to Sortie; the answer state is not changed.
    ''' </summary>
    Private Sub Question_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Question.Click
        Sortie.Focus()  ' Met le curseur sur le bouton de Sortie 'Sortie'
    End Sub

    ''' <summary>
    ''' A click on a result label only moves focus to Sortie, so clicking "Exact!" or "Mauvaise
    ''' réponse" has no effect on the answer state.
    ''' </summary>
    Private Sub Resul_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Resul1.Click
        Sortie.Focus()  ' Met le curseur sur le bouton de Sortie 'Sortie'
    End Sub

    Private Sub Answer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Answer1.Click
        ' sender is typed Object, so reading sender.Tag is late-bound, and its value is converted
        ' to whatever type II has. The other two click handlers follow the same path into
        ' GestionReponse.
        II = sender.Tag    ' Identifie le No de la réponse choisie
        GestionReponse()   ' Analyse si la réponse choisie est la réponse exacte et affiche le résultat 
    End Sub

    Private Sub LabelNo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelNo1.Click
        II = sender.Tag    ' Identifie le No de la réponse choisie
        GestionReponse()   ' Analyse si la réponse choisie est la réponse exacte et affiche le résultat 
    End Sub

    Private Sub AnswText_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AnswText1.Click
        II = sender.Tag    ' Identifie le No de la réponse choisie
        GestionReponse()   ' Analyse si la réponse choisie est la réponse exacte et affiche le résultat 
    End Sub

    ''' <summary>
    ''' Judges the choice stored in II against RepCateg and draws the result. II and RepCateg are
    ''' used directly as indexes into Resul and RepCadre, so both must be between 1 and 4 when this
    ''' runs.
    ''' </summary>
    Sub GestionReponse()    ' Analyse si la réponse choisie est la réponse exacte et affiche le résultat 
        ' The AnswText controls stay visible after an answer and can still be clicked. This guard
        ' is what makes those clicks do nothing except move focus.
        If ResOk = 1 Then   ' On ne veut pas la 'Disponibilité des pastilles vertes' car la réponse est déjà donnée
            Sortie.Focus()  ' Met le curseur sur le bouton de Sortie 'Sortie'
            Exit Sub
        End If

        ' Désactive les pastilles vertes car une réponse a déjà été choisie
        For I = 1 To 4
            ' Hiding the Answer and LabelNo controls takes them off the screen, so no other choice
            ' can be picked through them.
            Answer(I).Visible = False
            LabelNo(I).Visible = False
        Next I

        ' Worked case: with RepCateg = 2, a click whose Tag is 2 takes this branch, and a Tag of
        ' 1, 3 or 4 takes the Else branch.
        If II = RepCateg Then   ' Si la réponse choisie est la bonne

            ' Met en avant-plan, les contrôles qui affichent le résultat du choix 
            Resul(II).BackColor = Color.DarkCyan
            ' An exact answer gets a 20-point font, larger than the 12 points used in the Else
            ' branch. The font family of the label is kept.
            Resul(II).Font = New Font(Resul(II).Font.FontFamily, 20)
            Resul(II).Text = "Exact!"
            RepCadre(II).Visible = True
            Resul(II).Visible = True
            Resul(II).BringToFront()

        Else    ' Si la réponse choisie est une mauvaise réponse 

            ' Met en avant-plan, les contrôles qui affichent la bonne réponse ainsi que la mauvaise réponse choisie 
            Resul(II).BackColor = Color.Firebrick
            ' A wrong answer marks two rows: the chosen row in Firebrick here, then the correct
            ' row in DarkCyan below.
            Resul(II).Font = New Font(Resul(II).Font.FontFamily, 12)
            Resul(II).Text = "Mauvaise réponse"
            RepCadre(II).Visible = True
            Resul(II).Visible = True
            Resul(II).BringToFront()

            Resul(RepCateg).BackColor = Color.DarkCyan
            ' The correct row takes its font family from Resul(II), the chosen row, at 12 points,
            ' so both rows shown for a wrong answer use the same size.
            Resul(RepCateg).Font = New Font(Resul(II).Font.FontFamily, 12)
            Resul(RepCateg).Text = "Réponse exacte ->"
            RepCadre(RepCateg).Visible = True
            Resul(RepCateg).Visible = True
            ' BringToFront keeps the result label above the other controls on its row, as it does
            ' for the chosen row.
            Resul(RepCateg).BringToFront()

        End If
        ' The reference is shown after both outcomes, so the user sees the verse whether the
        ' choice was right or wrong.
        Refer.Text = ReferCateg   ' Affiche la référence
        ' Once this is set, every later call returns at the top guard until the load handler or
        ' Examp_Click sets the flag back to 0.
        ResOk = 1                 ' Une réponse a été donnée, toutes les autres réponses possibles seront ignorées
    End Sub

End Class
