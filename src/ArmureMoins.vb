''' <summary>
''' Shows one of six sets of French captions and card pictures, chosen by the shared value
''' DeclareArmure.ArmorMenu, which is read once when the form loads. The content is split into two
''' pages of controls. PageOne and PageTwo each hide one group and show the other, and the Previous
''' and Next buttons call them. Each button enables only the move that leads to the other page. The
''' load handler fixes every caption and picture for the chosen case, and paging only switches
''' visibility, so the content never changes while the form is open.
''' </summary>
Public Class ArmureMoins

    ''' <summary>
    ''' Runs once when the form is first shown. It resets paging and then fills every caption and
    ''' picture from DeclareArmure.ArmorMenu.
    ''' </summary>
    Public Sub ArmureMoins_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Starts on page one so that the button states set just below match what is actually
        ' visible.
        PageOne()
        ' Previous stays disabled on page one and Next stays enabled. PagePrev_Click sets the same
        ' pair, so the two places must agree if the paging rules change.
        PagePrev.Enabled = False
        PageNext.Enabled = True

        ' Only the values 1 to 6 are handled. Any other value matches no case and there is no Case
        ' Else, so the captions and pictures keep whatever the form designer gave them.
        Select Case DeclareArmure.ArmorMenu
            ' Every case fills the same controls in the same order: the armor picture, the title,
            ' four pairs of two-line captions, and then 3, 5, 3 and 5 pictures in four groups. A
            ' new case needs all of them, or it will leave values from the designer on screen.
            Case 1
                ' FromFile takes a relative name, so it is resolved against the process's current
                ' directory. A missing file raises an exception, which ends the load handler at
                ' that point. Each loaded image keeps its file open for as long as the image
                ' lives.
                PicArmorMoins.Image = System.Drawing.Image.FromFile("Casque.bmp")

                ' The title names which piece this case is about, so it must change together with
                ' the armor picture above it.
                TitreMoins.Text = "Facteurs Affaiblissant le Casque du Salut"

                ' Each caption is split over a line-1 and a line-2 label. The runs of spaces place
                ' the words in columns, so rewording one entry means re-padding both strings by
                ' hand until the columns line up again.
                FBlock1.Text = "     Manque      Manque de     Manque de"
                FBlock2.Text = "   d'Humilité       Sagesse         Patience"
                FArrow1.Text = "                           Fausse                                                      Prodiges"
                FArrow2.Text = "     Orgueil          Doctrine       Incrédulité         Envie        Mensongers"
                ' A word too long for its column is hyphenated across the two lines. "Miséri-"
                ' here is completed by "corde" in the same column of FGift2.
                FGift1.Text = "                            Miséri-"
                FGift2.Text = "  Leadership         corde       Évangélisme      Mission     Discernement"
                ' Three entries, the same count as PicLas1 to PicLas3.
                FLas1.Text = "N'aimez Point   Rachetez    Je Dis à Tous:"
                FLas2.Text = "    le Monde       le Temps        «Veillez.»"

                ' The same file names recur across cases; Zcarte27.gif, for example, is used in
                ' cases 1, 3 and 6. Each load opens the file again instead of sharing one image.
                PicStum1.Image = System.Drawing.Image.FromFile("Zcarte27.gif")
                PicStum2.Image = System.Drawing.Image.FromFile("Zcarte30.gif")
                PicStum3.Image = System.Drawing.Image.FromFile("Zcarte26.gif")

                ' These five pictures replace the previous ones without disposing them, so the
                ' older images stay in memory until they are collected.
                PicFlam1.Image = System.Drawing.Image.FromFile("Zcarte39.gif")
                PicFlam2.Image = System.Drawing.Image.FromFile("Zcarte35.gif")
                PicFlam3.Image = System.Drawing.Image.FromFile("Zcarte44.gif")
                PicFlam4.Image = System.Drawing.Image.FromFile("Zcarte42.gif")
                PicFlam5.Image = System.Drawing.Image.FromFile("Zcarte46.gif")

                ' Three pictures, matching the three FLas entries of this case.
                PicLas1.Image = System.Drawing.Image.FromFile("Zcarte50.gif")
                PicLas2.Image = System.Drawing.Image.FromFile("Zcarte64.gif")
                PicLas3.Image = System.Drawing.Image.FromFile("Zcarte53.gif")

                ' Five pictures, matching the five FGift entries. The Zcarte numbers used in this
                ' group across all cases fall between 65 and 79.
                PicGift1.Image = System.Drawing.Image.FromFile("Zcarte72.gif")
                PicGift2.Image = System.Drawing.Image.FromFile("Zcarte73.gif")
                PicGift3.Image = System.Drawing.Image.FromFile("Zcarte76.gif")
                PicGift4.Image = System.Drawing.Image.FromFile("Zcarte77.gif")
                PicGift5.Image = System.Drawing.Image.FromFile("Zcarte78.gif")

            ' Same layout as case 1. Only the file names and caption texts differ.
            Case 2
                PicArmorMoins.Image = System.Drawing.Image.FromFile("Cuirasse.bmp")

                TitreMoins.Text = "Facteurs Affaiblissant la Cuirasse de la Justice"

                FBlock1.Text = "  Manque de    Manque de    Manque de"
                FBlock2.Text = "     Charité          Courage       Discipline"
                FArrow1.Text = "   Désobéis-                              Amour"
                ' "Désobéis-" in FArrow1 continues as "sance" in the first column here, so both
                ' strings must move together if that entry is changed.
                FArrow2.Text = "      sance            Orgueil       de l'Argent    Gloutonnerie     Paresse"
                FGift1.Text = "                                                 Habileté"
                FGift2.Text = "    Pastorat      Intercession     Manuelle         Service        Hospitalité"
                FLas1.Text = "   Croissez           Aimez             Soyez"
                FLas2.Text = "   en Grâce       en Actions        Sobres"

                PicStum1.Image = System.Drawing.Image.FromFile("Zcarte31.gif")
                PicStum2.Image = System.Drawing.Image.FromFile("Zcarte28.gif")
                PicStum3.Image = System.Drawing.Image.FromFile("Zcarte29.gif")

                PicFlam1.Image = System.Drawing.Image.FromFile("Zcarte32.gif")
                PicFlam2.Image = System.Drawing.Image.FromFile("Zcarte39.gif")
                PicFlam3.Image = System.Drawing.Image.FromFile("Zcarte38.gif")
                PicFlam4.Image = System.Drawing.Image.FromFile("Zcarte37.gif")
                PicFlam5.Image = System.Drawing.Image.FromFile("Zcarte40.gif")

                PicLas1.Image = System.Drawing.Image.FromFile("Zcarte52.gif")
                PicLas2.Image = System.Drawing.Image.FromFile("Zcarte61.gif")
                PicLas3.Image = System.Drawing.Image.FromFile("Zcarte63.gif")

                PicGift1.Image = System.Drawing.Image.FromFile("Zcarte69.gif")
                PicGift2.Image = System.Drawing.Image.FromFile("Zcarte67.gif")
                PicGift3.Image = System.Drawing.Image.FromFile("Zcarte71.gif")
                PicGift4.Image = System.Drawing.Image.FromFile("Zcarte70.gif")
                PicGift5.Image = System.Drawing.Image.FromFile("Zcarte79.gif")

            ' Case 3 reuses some stumbling-block files from cases 1 and 2, such as 27, 28 and 29,
            ' in a different order.
            Case 3
                PicArmorMoins.Image = System.Drawing.Image.FromFile("Ceinture.bmp")

                TitreMoins.Text = "Facteurs Affaiblissant la Ceinture de la Vérité"

                FBlock1.Text = "     Manque      Manque de     Manque de"
                FBlock2.Text = "   d'Humilité        Courage       Discipline"
                ' This line-1 string holds the upper halves of three entries, "Fausse", "Dire des"
                ' and "Désobéis-". Its spacing is tied to the columns of FArrow2.
                FArrow1.Text = "                           Fausse                                Dire des       Désobéis-"
                FArrow2.Text = " Commérage      Doctrine           Doute        Mensonges        sance"
                FGift1.Text = "                          Adminis-"
                FGift2.Text = "Discernement     tration      Enseignement    Pastorat    Connaissance"
                FLas1.Text = "Soyez Remplis  Examinez     Aspirez aux "
                FLas2.Text = "   de l'Esprit           Tout     Dons Spirituels"

                PicStum1.Image = System.Drawing.Image.FromFile("Zcarte27.gif")
                PicStum2.Image = System.Drawing.Image.FromFile("Zcarte28.gif")
                PicStum3.Image = System.Drawing.Image.FromFile("Zcarte29.gif")

                PicFlam1.Image = System.Drawing.Image.FromFile("Zcarte33.gif")
                PicFlam2.Image = System.Drawing.Image.FromFile("Zcarte35.gif")
                PicFlam3.Image = System.Drawing.Image.FromFile("Zcarte34.gif")
                PicFlam4.Image = System.Drawing.Image.FromFile("Zcarte36.gif")
                PicFlam5.Image = System.Drawing.Image.FromFile("Zcarte32.gif")

                PicLas1.Image = System.Drawing.Image.FromFile("Zcarte59.gif")
                PicLas2.Image = System.Drawing.Image.FromFile("Zcarte56.gif")
                PicLas3.Image = System.Drawing.Image.FromFile("Zcarte60.gif")

                PicGift1.Image = System.Drawing.Image.FromFile("Zcarte78.gif")
                PicGift2.Image = System.Drawing.Image.FromFile("Zcarte68.gif")
                PicGift3.Image = System.Drawing.Image.FromFile("Zcarte65.gif")
                PicGift4.Image = System.Drawing.Image.FromFile("Zcarte69.gif")
                PicGift5.Image = System.Drawing.Image.FromFile("Zcarte74.gif")

            ' Case 4 follows the same pattern. Its FGift1 holds only the first half of "Connais-",
            ' so it is padded far to the right to reach the fourth column.
            Case 4
                PicArmorMoins.Image = System.Drawing.Image.FromFile("Epee.bmp")

                TitreMoins.Text = "Facteurs Affaiblissant l'Épée de l'Esprit"

                FBlock1.Text = "  Manque de    Manque de    Manque de"
                FBlock2.Text = "     Charité         Sagesse        Discipline"
                FArrow1.Text = "    Dire des                                 Esprit           Prodiges"
                FArrow2.Text = "  Mensonges     Moqueries      Colérique     Mensongers     Paresse"
                FGift1.Text = "                                                                      Connais-"
                FGift2.Text = "  Leadership       Mission     Enseignement      sance       Évangélisme"
                FLas1.Text = "  Rachetez  Ne Méprisez Pas   Résistez"
                FLas2.Text = "   le Temps    les Prophéties    au Diable"

                PicStum1.Image = System.Drawing.Image.FromFile("Zcarte31.gif")
                PicStum2.Image = System.Drawing.Image.FromFile("Zcarte30.gif")
                PicStum3.Image = System.Drawing.Image.FromFile("Zcarte29.gif")

                PicFlam1.Image = System.Drawing.Image.FromFile("Zcarte36.gif")
                PicFlam2.Image = System.Drawing.Image.FromFile("Zcarte45.gif")
                PicFlam3.Image = System.Drawing.Image.FromFile("Zcarte43.gif")
                PicFlam4.Image = System.Drawing.Image.FromFile("Zcarte46.gif")
                PicFlam5.Image = System.Drawing.Image.FromFile("Zcarte40.gif")

                PicLas1.Image = System.Drawing.Image.FromFile("Zcarte64.gif")
                PicLas2.Image = System.Drawing.Image.FromFile("Zcarte54.gif")
                PicLas3.Image = System.Drawing.Image.FromFile("Zcarte58.gif")

                PicGift1.Image = System.Drawing.Image.FromFile("Zcarte72.gif")
                PicGift2.Image = System.Drawing.Image.FromFile("Zcarte77.gif")
                PicGift3.Image = System.Drawing.Image.FromFile("Zcarte65.gif")
                PicGift4.Image = System.Drawing.Image.FromFile("Zcarte74.gif")
                PicGift5.Image = System.Drawing.Image.FromFile("Zcarte76.gif")

            ' Case 5 follows the same pattern. "Adminis-" is split the same way as in case 3.
            Case 5
                PicArmorMoins.Image = System.Drawing.Image.FromFile("Bouclier.bmp")

                TitreMoins.Text = "Facteurs Affaiblissant le Bouclier de la Foi"

                FBlock1.Text = "  Manque de    Manque de    Manque de"
                FBlock2.Text = "    Sagesse        Courage        Patience"
                FArrow1.Text = "                                                  Amour"
                FArrow2.Text = "      Doute         Moqueries     de l'Argent      Tentation      Incrédulité"
                FGift1.Text = "                          Adminis-"
                FGift2.Text = "  Exhortation       tration         Générosité   Intercession    Hospitalité"
                FLas1.Text = "  Supportez        Aspirez    Restez Fermes"
                FLas2.Text = "   l'Affliction      aux Dons      dans la Foi"

                PicStum1.Image = System.Drawing.Image.FromFile("Zcarte30.gif")
                PicStum2.Image = System.Drawing.Image.FromFile("Zcarte28.gif")
                PicStum3.Image = System.Drawing.Image.FromFile("Zcarte26.gif")

                PicFlam1.Image = System.Drawing.Image.FromFile("Zcarte34.gif")
                PicFlam2.Image = System.Drawing.Image.FromFile("Zcarte45.gif")
                PicFlam3.Image = System.Drawing.Image.FromFile("Zcarte38.gif")
                PicFlam4.Image = System.Drawing.Image.FromFile("Zcarte41.gif")
                PicFlam5.Image = System.Drawing.Image.FromFile("Zcarte44.gif")

                PicLas1.Image = System.Drawing.Image.FromFile("Zcarte51.gif")
                PicLas2.Image = System.Drawing.Image.FromFile("Zcarte60.gif")
                PicLas3.Image = System.Drawing.Image.FromFile("Zcarte55.gif")

                PicGift1.Image = System.Drawing.Image.FromFile("Zcarte75.gif")
                PicGift2.Image = System.Drawing.Image.FromFile("Zcarte68.gif")
                PicGift3.Image = System.Drawing.Image.FromFile("Zcarte66.gif")
                PicGift4.Image = System.Drawing.Image.FromFile("Zcarte67.gif")
                PicGift5.Image = System.Drawing.Image.FromFile("Zcarte79.gif")

            ' The file name Chaussur.bmp is used exactly as written, so the file on disk must
            ' match it.
            Case 6
                PicArmorMoins.Image = System.Drawing.Image.FromFile("Chaussur.bmp")

                TitreMoins.Text = "Facteurs Affaiblissant les Chaussures de la Paix"

                FBlock1.Text = "  Manque de       Manque       Manque de"
                FBlock2.Text = "     Charité         d'Humilité       Patience"
                FArrow1.Text = "                                                   Esprit"
                FArrow2.Text = " Commérage         Envie          Colérique       Tentation    Gloutonnerie"
                FGift1.Text = "                                                                       Habileté"
                FGift2.Text = "  Miséricorde       Service       Exhortation      Manuelle      Générosité"
                FLas1.Text = "   Ne Devez          Soyez      Soyez en Paix"
                FLas2.Text = "       Rien             Sobres        Avec Tous"

                PicStum1.Image = System.Drawing.Image.FromFile("Zcarte31.gif")
                PicStum2.Image = System.Drawing.Image.FromFile("Zcarte27.gif")
                PicStum3.Image = System.Drawing.Image.FromFile("Zcarte26.gif")

                PicFlam1.Image = System.Drawing.Image.FromFile("Zcarte33.gif")
                PicFlam2.Image = System.Drawing.Image.FromFile("Zcarte42.gif")
                PicFlam3.Image = System.Drawing.Image.FromFile("Zcarte43.gif")
                PicFlam4.Image = System.Drawing.Image.FromFile("Zcarte41.gif")
                PicFlam5.Image = System.Drawing.Image.FromFile("Zcarte37.gif")

                PicLas1.Image = System.Drawing.Image.FromFile("Zcarte62.gif")
                PicLas2.Image = System.Drawing.Image.FromFile("Zcarte63.gif")
                PicLas3.Image = System.Drawing.Image.FromFile("Zcarte57.gif")

                PicGift1.Image = System.Drawing.Image.FromFile("Zcarte73.gif")
                PicGift2.Image = System.Drawing.Image.FromFile("Zcarte70.gif")
                PicGift3.Image = System.Drawing.Image.FromFile("Zcarte75.gif")
                PicGift4.Image = System.Drawing.Image.FromFile("Zcarte71.gif")
                PicGift5.Image = System.Drawing.Image.FromFile("Zcarte66.gif")

        End Select

    End Sub

    ''' <summary>
    ''' Shows page one: the BannFlam, BannStum, FArrow and FBlock controls. It hides every control
    ''' that PageTwo shows, so only one page's content is visible at a time.
    ''' </summary>
    Public Sub PageOne()

        ' The hide list must name exactly the controls that PageTwo shows. A control missing here
        ' would stay visible on top of page one after moving back.
        Neglect.Visible = False
        Laziness.Visible = False
        BannGift.Visible = False
        BannLas.Visible = False
        FGift.Visible = False
        FLas.Visible = False

        ' Visibility is only switched here and nothing is reloaded, so the captions set in the
        ' load handler stay in place across page changes.
        BannFlam.Visible = True
        BannStum.Visible = True
        FArrow.Visible = True
        FBlock.Visible = True

    End Sub
    ''' <summary>
    ''' The mirror of PageOne. It hides the four page-one controls and shows the six page-two
    ''' controls, including Neglect and Laziness, which PageOne hides.
    ''' </summary>
    Public Sub PageTwo()

        BannFlam.Visible = False
        BannStum.Visible = False
        FArrow.Visible = False
        FBlock.Visible = False

        ' Page two has six controls against page one's four. Any control added to a page must be
        ' listed in both procedures, shown in one and hidden in the other.
        Neglect.Visible = True
        Laziness.Visible = True
        BannGift.Visible = True
        BannLas.Visible = True
        FGift.Visible = True
        FLas.Visible = True

    End Sub

    ''' <summary>
    ''' Returns to page one. It uses the same three steps as the load handler, so the button states
    ''' after going back match the form's starting state.
    ''' </summary>
    Private Sub PagePrev_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PagePrev.Click

        PageOne()
        ' Disabling Previous on the first page keeps a second click from running PageOne again
        ' with nothing to change.
        PagePrev.Enabled = False
        PageNext.Enabled = True

    End Sub
    ''' <summary>
    ''' Moves to page two and flips both buttons. With only two pages, Next is disabled here and
    ''' Previous becomes the only way back.
    ''' </summary>
    Private Sub PageNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PageNext.Click

        PageTwo()
        ' The two buttons are always set as a pair, one enabled and one disabled, so exactly one
        ' move is offered at a time.
        PagePrev.Enabled = True
        PageNext.Enabled = False

    End Sub
    ''' <summary>
    ''' Closes this form. The images loaded in the load handler are not disposed here.
    ''' </summary>
    Private Sub SortiePlus_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SortiePlus.Click

        Me.Close()

    End Sub
End Class
