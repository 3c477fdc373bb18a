''' <summary>
''' Shows a two-page board of cards for one armour piece, chosen elsewhere by setting ArmorMenu to a
''' value from 1 to 6. Load opens the first page, sets the fixed love card, draws one of three aid
''' cards at random, then fills the title, the caption labels and eighteen card pictures for the
''' chosen piece. PageOne and PageTwo each show one group of banners and frames and hide the other.
''' The Prev and Next handlers call them and enable only the button that leads to the hidden page.
''' Every picture is loaded by a relative file name, so each referenced file must be present or Load
''' throws.
''' </summary>
Public Class ArmurePlus


    '------------------------------------------------------------------------------------------------------------
    'LORSQUE L'ON OUVRE LA PAGE PRINCIPALE
    '------------------------------------------------------------------------------------------------------------
    Public Sub ArmurePlus_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Start on the first page. The two Enabled lines that follow give the same button state
        ' that PagePrev_Click leaves, so the form opens just as if Prev had been clicked.
        Call PageOne()
        PagePrev.Enabled = False
        PageNext.Enabled = True

        'initialiser la dernière carte amour
        PicLove.Image = Image.FromFile("Zcarte01.gif")

        'TIRER AU HASARD LA CARTE AID
        Randomize()
        ' Rnd returns a value in [0, 1), so Rnd() * 3 lies in [0, 3). Int truncates that to 0, 1
        ' or 2, and the + 1 shifts it to 1..3. For example, Rnd = 0.7 gives 2.1, then 2, then 3.
        ' Randomize, called just before, seeds the generator from the timer so different openings
        ' can draw different cards.
        I = Int(Rnd() * 3) + 1

        ' Cases 1 and 2 pick the first two aid cards, and Case Else catches 3, the only other
        ' value the formula yields. Each of the three cards therefore has about one chance in
        ' three.
        Select Case I
            Case 1
                PicFix.Image = Image.FromFile("Zcarte47.gif")
            Case 2
                PicFix.Image = Image.FromFile("Zcarte48.gif")
            Case Else
                PicFix.Image = Image.FromFile("Zcarte49.gif")
        End Select

        ' ArmorMenu selects the armour piece. Every case fills the same controls: the large armour
        ' picture, the title, both rows of each caption group, and all eighteen card pictures. A
        ' value outside 1 to 6 matches no case, so these controls keep whatever they held before.
        Select Case ArmorMenu
            Case 1
                ' File names are relative and are resolved against the current working directory.
                ' A missing file makes Image.FromFile throw, which stops Load at that line and
                ' leaves the rest of the board unfilled.
                PicArmorPlus.Image = Image.FromFile("Casque.bmp")
                TitrePlus.Text = "Facteurs Renforçant le Casque du Salut"
                ' Each caption group is split over two labels. The label ending in 1 holds the
                ' first word of each caption, and the label ending in 2 holds the rest. Both are
                ' padded with spaces so each column's words stack over one card, for example
                ' "Puissance" above "de Dieu". Editing one caption means re-spacing both rows.
                FGlory1.Text = "  Puissance      Promesses"
                FGlory2.Text = "   de Dieu          de Dieu"
                ' A one-word caption such as Patience sits on the lower row only, so the top row
                ' jumps over its column with extra spaces.
                FFruit1.Text = "      Amour                                  Coeur"
                FFruit2.Text = "  Fraternel        Patience          Joyeux"
                FLife1.Text = "     Aide du            Salut          Connaître      Pardonner      Témoigner"
                FLife2.Text = "Saint-Esprit      en Jésus          Jésus       à Quelqu'un      pour Dieu"
                ' A single space leaves the top row blank because every gift caption here fits on
                ' the lower row.
                FDons1.Text = " "
                FDons2.Text = " Leadership    Miséricorde   Évangélisme"
                FLast1.Text = "N'aimez Point    Rachetez       Croissez        Résistez    Je Dis à Tous:"
                FLast2.Text = "  le Monde        le Temps       en Grâce       au Diable        «Veillez.»"
                ' Pictures follow the captions from left to right. PicGlor1..2 follow FGlory,
                ' PicSpir1..3 follow FFruit, PicLife1..5 follow FLife, PicDons1..3 follow FDons
                ' and PicLast1..5 follow FLast. Changing a caption therefore needs the matching
                ' file at the same position.
                PicGlor1.Image = Image.FromFile("Zcarte03.gif")
                PicGlor2.Image = Image.FromFile("Zcarte04.gif") 'promesse
                PicSpir1.Image = Image.FromFile("Zcarte10.gif") 'amour
                PicSpir2.Image = Image.FromFile("Zcarte05.gif") 'patience
                PicSpir3.Image = Image.FromFile("Zcarte06.gif") 'joie
                PicLife1.Image = Image.FromFile("Zcarte14.gif") 'aide
                PicLife2.Image = Image.FromFile("Zcarte23.gif") 'salut
                PicLife3.Image = Image.FromFile("Zcarte18.gif") 'connaître
                PicLife4.Image = Image.FromFile("Zcarte21.gif") 'pardonner
                PicLife5.Image = Image.FromFile("Zcarte25.gif") 'témoigner
                PicDons1.Image = Image.FromFile("Zcarte72.gif") 'leadership
                PicDons2.Image = Image.FromFile("Zcarte73.gif")
                PicDons3.Image = Image.FromFile("Zcarte76.gif") 'évangélisme
                PicLast1.Image = Image.FromFile("Zcarte50.gif") 'aimez
                PicLast2.Image = Image.FromFile("Zcarte64.gif") 'rachetez
                PicLast3.Image = Image.FromFile("Zcarte52.gif") 'croissez
                PicLast4.Image = Image.FromFile("Zcarte58.gif") 'résistez
                PicLast5.Image = Image.FromFile("Zcarte53.gif") 'veillez

            ' Same layout as Case 1. Several card files are reused across cases, for example
            ' Zcarte10.gif under cases 1, 2 and 5, so replacing one file changes every piece that
            ' uses it.
            Case 2
                PicArmorPlus.Image = Image.FromFile("Cuirasse.bmp")
                TitrePlus.Text = "Facteurs Renforçant la Cuirasse de la Justice"
                FGlory1.Text = "  Puissance      Promesses"
                FGlory2.Text = "   de Dieu          de Dieu"
                ' Gentillesse is the only one-word fruit caption here, so the top row has text
                ' only over the first and third columns.
                FFruit1.Text = "      Amour                                Maîtrise"
                FFruit2.Text = "  Fraternel      Gentillesse        de Soi"
                FLife1.Text = "   Connaître           Prier        Avoir Bonne         Obéir            Visiter"
                FLife2.Text = "     Jésus              Dieu        Conscience     à la Parole    les Malades"
                FDons1.Text = " "
                FDons2.Text = "   Pastorat         Service        Hospitalité"
                FLast1.Text = "      Aimez         Croissez   Ne Méprisez Pas    Soyez      Soyez en Paix"
                FLast2.Text = " en Actions     en Grâce     les Prophéties     Sobres        Avec Tous"
                PicGlor1.Image = Image.FromFile("Zcarte03.gif")
                PicGlor2.Image = Image.FromFile("Zcarte04.gif") 'promesse
                PicSpir1.Image = Image.FromFile("Zcarte10.gif") 'amour
                PicSpir2.Image = Image.FromFile("Zcarte08.gif") 'gentillesse
                PicSpir3.Image = Image.FromFile("Zcarte07.gif") 'maîtrise
                PicLife1.Image = Image.FromFile("Zcarte18.gif") 'connaître
                PicLife2.Image = Image.FromFile("Zcarte17.gif") 'prier
                PicLife3.Image = Image.FromFile("Zcarte11.gif") 'bonne conscience
                PicLife4.Image = Image.FromFile("Zcarte19.gif") 'obéir
                PicLife5.Image = Image.FromFile("Zcarte16.gif") 'visiter
                PicDons1.Image = Image.FromFile("Zcarte69.gif") 'pastorat
                PicDons2.Image = Image.FromFile("Zcarte70.gif") 'service
                PicDons3.Image = Image.FromFile("Zcarte79.gif") 'hospitalité
                PicLast1.Image = Image.FromFile("Zcarte61.gif") 'aimez
                PicLast2.Image = Image.FromFile("Zcarte52.gif") 'croissez
                PicLast3.Image = Image.FromFile("Zcarte54.gif") 'nepasmépriser
                PicLast4.Image = Image.FromFile("Zcarte63.gif") 'soyez sobres
                PicLast5.Image = Image.FromFile("Zcarte57.gif") 'soyez en paix

            Case 3
                PicArmorPlus.Image = Image.FromFile("Ceinture.bmp")
                TitrePlus.Text = "Facteurs Renforçant la Ceinture de la Vérité"
                ' Power now takes the second column, so PicGlor2 gets Zcarte03.gif, the file that
                ' was in the first slot for cases 1 and 2.
                FGlory1.Text = "       Paix           Puissance"
                FGlory2.Text = "   de Dieu          de Dieu"
                FFruit1.Text = "                                                 Maîtrise"
                FFruit2.Text = "Gentillesse        Fidélité           de Soi"
                FLife1.Text = " Avoir Bonne         Dire             Aide du        Confiance       Partager"
                FLife2.Text = "Conscience      la Vérité      Saint-Esprit       en Dieu        l'Évangile"
                ' Long gift names are hyphenated across the two rows here instead of leaving
                ' FDons1 blank. Case 5 does the same for Administration.
                FDons1.Text = "   Connais-         Adminis-"
                FDons2.Text = "    sance             tration      Discernement"
                FLast1.Text = "Soyez Remplis  Examinez     Aspirez aux        Aimez     Je Dis à Tous:"
                FLast2.Text = "  de l'Esprit          Tout      Dons Spirituels  en Actions      «Veillez.»"
                PicGlor1.Image = Image.FromFile("Zcarte02.gif")
                PicGlor2.Image = Image.FromFile("Zcarte03.gif")
                PicSpir1.Image = Image.FromFile("Zcarte08.gif") 'gentillesse
                PicSpir2.Image = Image.FromFile("Zcarte09.gif") 'fidélité
                PicSpir3.Image = Image.FromFile("Zcarte07.gif") 'maîtrise
                PicLife1.Image = Image.FromFile("Zcarte11.gif") 'bonne conscience
                PicLife2.Image = Image.FromFile("Zcarte12.gif") 'dire la vérité
                PicLife3.Image = Image.FromFile("Zcarte14.gif") 'aide
                PicLife4.Image = Image.FromFile("Zcarte13.gif") 'confiance
                PicLife5.Image = Image.FromFile("Zcarte15.gif") 'partager
                PicDons1.Image = Image.FromFile("Zcarte74.gif") 'connaissance
                PicDons2.Image = Image.FromFile("Zcarte68.gif") 'administration
                PicDons3.Image = Image.FromFile("Zcarte78.gif") 'discernement
                PicLast1.Image = Image.FromFile("Zcarte59.gif") 'soyez remplis
                PicLast2.Image = Image.FromFile("Zcarte56.gif") 'examinez
                PicLast3.Image = Image.FromFile("Zcarte60.gif") 'aspirez aux dons
                PicLast4.Image = Image.FromFile("Zcarte61.gif") 'aimez
                PicLast5.Image = Image.FromFile("Zcarte53.gif") 'veillez

            ' Case 4 swaps Peace and Power into the same order as Case 3, so the glory files match
            ' that case.
            Case 4
                PicArmorPlus.Image = Image.FromFile("Epee.bmp")
                TitrePlus.Text = "Facteurs Renforçant l'Épée de l'Esprit"
                FGlory1.Text = "       Paix           Puissance"
                FGlory2.Text = "   de Dieu          de Dieu"
                FFruit1.Text = "                           Maîtrise           Coeur"
                FFruit2.Text = "    Fidélité           de Soi           Joyeux"
                FLife1.Text = "    Étude de      Témoigner          Obéir          Partager          Chanter"
                FLife2.Text = "    la Bible        pour Dieu      à la Parole      l'Évangile      un Psaume"
                FDons1.Text = " "
                FDons2.Text = " Leadership       Mission    Enseignement"
                FLast1.Text = "  Rachetez  Ne Méprisez Pas  Examinez  Restez Fermes   Résistez"
                FLast2.Text = " le Temps     les Prophéties       Tout          dans la Foi      au Diable"
                PicGlor1.Image = Image.FromFile("Zcarte02.gif")
                PicGlor2.Image = Image.FromFile("Zcarte03.gif")
                PicSpir1.Image = Image.FromFile("Zcarte09.gif")
                PicSpir2.Image = Image.FromFile("Zcarte07.gif") 'maîtrise
                PicSpir3.Image = Image.FromFile("Zcarte06.gif") 'joie
                ' These life cards carry no trailing names, but the same files are named in other
                ' cases. In FLife order they are study (24), witness (25), obey (19), share (15)
                ' and sing (22).
                PicLife1.Image = Image.FromFile("Zcarte24.gif")
                PicLife2.Image = Image.FromFile("Zcarte25.gif")
                PicLife3.Image = Image.FromFile("Zcarte19.gif")
                PicLife4.Image = Image.FromFile("Zcarte15.gif")
                PicLife5.Image = Image.FromFile("Zcarte22.gif")
                PicDons1.Image = Image.FromFile("Zcarte72.gif") 'leadership
                PicDons2.Image = Image.FromFile("Zcarte77.gif") 'mission
                PicDons3.Image = Image.FromFile("Zcarte65.gif") 'enseignement
                PicLast1.Image = Image.FromFile("Zcarte64.gif") 'rachetez
                PicLast2.Image = Image.FromFile("Zcarte54.gif") 'nepasmépriser
                PicLast3.Image = Image.FromFile("Zcarte56.gif") 'examinez
                PicLast4.Image = Image.FromFile("Zcarte55.gif") 'restez fermes
                PicLast5.Image = Image.FromFile("Zcarte58.gif") 'résistez

            ' The shield lists Promises before Peace, so Zcarte04.gif, used for Promises in cases
            ' 1 and 2, now fills PicGlor1 and the Peace file moves to PicGlor2.
            Case 5
                PicArmorPlus.Image = Image.FromFile("Bouclier.bmp")
                TitrePlus.Text = "Facteurs Renforçant le Bouclier de la Foi"
                FGlory1.Text = "  Promesses          Paix"
                FGlory2.Text = "   de Dieu          de Dieu"
                FFruit1.Text = "                            Amour"
                FFruit2.Text = "    Fidélité         Fraternel        Patience"
                FLife1.Text = "      Salut          Confiance       Étude de            Prier        Réconforter"
                FLife2.Text = "  en Jésus         en Dieu          la Bible             Dieu          Quelqu'un"
                ' The padding places Adminis- over the middle column, matching the "tration" that
                ' follows Intercession on the lower row.
                FDons1.Text = "                          Adminis-"
                FDons2.Text = "Intercession      tration         Générosité"
                FLast1.Text = "Restez Fermes  Ne Devez   N'aimez Point  Aspirez aux     Supportez "
                FLast2.Text = " dans la Foi          Rien           le Monde   Dons Spirituels  l'Affliction"
                PicGlor1.Image = Image.FromFile("Zcarte04.gif") 'promesse
                PicGlor2.Image = Image.FromFile("Zcarte02.gif")
                PicSpir1.Image = Image.FromFile("Zcarte09.gif") 'foi fidélité
                PicSpir2.Image = Image.FromFile("Zcarte10.gif") 'amour
                PicSpir3.Image = Image.FromFile("Zcarte05.gif") 'patience
                PicLife1.Image = Image.FromFile("Zcarte23.gif") 'salut
                PicLife2.Image = Image.FromFile("Zcarte13.gif") 'confiance
                PicLife3.Image = Image.FromFile("Zcarte24.gif") 'étude
                PicLife4.Image = Image.FromFile("Zcarte17.gif") 'prier
                PicLife5.Image = Image.FromFile("Zcarte20.gif") 'réconforter
                PicDons1.Image = Image.FromFile("Zcarte67.gif") 'intercession
                PicDons2.Image = Image.FromFile("Zcarte68.gif") 'administration
                PicDons3.Image = Image.FromFile("Zcarte66.gif") 'générosité (kindness)
                PicLast1.Image = Image.FromFile("Zcarte55.gif") 'restez fermes
                PicLast2.Image = Image.FromFile("Zcarte62.gif") 'nedevezrien
                PicLast3.Image = Image.FromFile("Zcarte50.gif") 'aimez
                PicLast4.Image = Image.FromFile("Zcarte60.gif") 'aspirez
                PicLast5.Image = Image.FromFile("Zcarte51.gif") 'supportez

            ' Case 6 is the highest value handled. Any other value of ArmorMenu falls through the
            ' Select with nothing set.
            Case 6
                PicArmorPlus.Image = Image.FromFile("Chaussur.bmp")
                TitrePlus.Text = "Facteurs Renforçant les Chaussures de la Paix"
                FGlory1.Text = "  Promesses          Paix"
                FGlory2.Text = "   de Dieu          de Dieu"
                FFruit1.Text = "                            Coeur"
                FFruit2.Text = " Gentillesse       Joyeux          Patience"
                FLife1.Text = "   Pardonner          Dire              Visiter           Chanter      Réconforter"
                FLife2.Text = "À Quelqu'un     la Vérité      les Malades    un Psaume      Quelqu'un"
                ' Only the third gift caption, Habileté Manuelle, needs a top row, so the padding
                ' runs across the first two columns.
                FDons1.Text = "                                                Habileté"
                FDons2.Text = "Exhortation       Service         Manuelle"
                FLast1.Text = "   Supportez     Ne Devez    Soyez Remplis     Soyez      Soyez en Paix"
                FLast2.Text = "  l'Affliction          Rien           de l'Esprit        Sobres        Avec Tous"
                PicGlor1.Image = Image.FromFile("Zcarte04.gif") 'promesse
                PicGlor2.Image = Image.FromFile("Zcarte02.gif")
                PicSpir1.Image = Image.FromFile("Zcarte08.gif") 'gentillesse
                PicSpir2.Image = Image.FromFile("Zcarte06.gif") 'joie
                PicSpir3.Image = Image.FromFile("Zcarte05.gif") 'patience
                PicLife1.Image = Image.FromFile("Zcarte21.gif") 'pardonner
                PicLife2.Image = Image.FromFile("Zcarte12.gif") 'dire la vérité
                PicLife3.Image = Image.FromFile("Zcarte16.gif") 'visiter
                PicLife4.Image = Image.FromFile("Zcarte22.gif") 'chanter
                PicLife5.Image = Image.FromFile("Zcarte20.gif") 'réconforter
                PicDons1.Image = Image.FromFile("Zcarte75.gif")
                PicDons2.Image = Image.FromFile("Zcarte70.gif") 'service
                PicDons3.Image = Image.FromFile("Zcarte71.gif")
                PicLast1.Image = Image.FromFile("Zcarte51.gif") 'supportez
                PicLast2.Image = Image.FromFile("Zcarte62.gif") 'nedevezrien
                PicLast3.Image = Image.FromFile("Zcarte59.gif") 'soyez remplis
                PicLast4.Image = Image.FromFile("Zcarte63.gif") 'soyez sobres
                PicLast5.Image = Image.FromFile("Zcarte57.gif") 'soyez en paix
        End Select
    End Sub

    ''' <summary>
    ''' Shows the first page (the Love, Glor, Spir and Life banners with FLove, FGlory, FFruit and
    ''' FChrLife) and hides the three second-page groups. PageTwo sets the exact opposite, so each
    ''' of these fourteen controls is visible on one page only.
    ''' </summary>
    Public Sub PageOne()
        BannDons.Visible = False
        BannFix.Visible = False
        BannLast.Visible = False

        FDons.Visible = False
        FFixing.Visible = False
        FLast.Visible = False

        BannLove.Visible = True
        BannGlor.Visible = True
        BannSpir.Visible = True
        BannLife.Visible = True

        FLove.Visible = True
        FGlory.Visible = True
        FFruit.Visible = True
        FChrLife.Visible = True
    End Sub

    ''' <summary>
    ''' Mirror of PageOne: it hides the four first-page groups and shows the Dons, Fix and Last
    ''' banners with FDons, FFixing and FLast. A control added to one of these methods must be added
    ''' to the other too, or it keeps its last visibility when the page changes.
    ''' </summary>
    Public Sub PageTwo()
        BannLove.Visible = False
        BannGlor.Visible = False
        BannSpir.Visible = False
        BannLife.Visible = False

        FLove.Visible = False
        FGlory.Visible = False
        FFruit.Visible = False
        FChrLife.Visible = False

        BannDons.Visible = True
        BannFix.Visible = True
        BannLast.Visible = True

        FDons.Visible = True
        FFixing.Visible = True
        FLast.Visible = True
    End Sub

    ''' <summary>
    ''' Returns to page one and disables its own button, so Prev can be clicked only while page two
    ''' is showing. This is the same state Load sets.
    ''' </summary>
    Private Sub PagePrev_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PagePrev.Click
        Call PageOne()
        PagePrev.Enabled = False
        PageNext.Enabled = True
    End Sub

    ''' <summary>
    ''' Shows page two, disables Next and enables Prev. With two pages, only the single step back
    ''' toward the hidden page is ever offered.
    ''' </summary>
    Private Sub PageNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PageNext.Click
        Call PageTwo()
        PagePrev.Enabled = True
        PageNext.Enabled = False
    End Sub

    Private Sub SortiePlus_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SortiePlus.Click
        ' Close ends this form. The random aid card is drawn in Load, so it is drawn again only
        ' when Load runs again.
        Close()
    End Sub


End Class
