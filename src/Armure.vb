''' <summary>
''' Shows one piece of armour, chosen elsewhere through the shared value DeclareArmure.ArmorMenu,
''' which must hold a number from 1 to 6 before this form loads. On load it sets that piece's two
''' pictures, window title and the captions of the two link controls. It writes three paragraphs
''' into the shared DeclareArmure.Descr slots, then joins them into DeclareArmure.DescText and shows
''' the result in the Descrip text box. Clicking either link opens another form modally, and the
''' Sortie button closes this one. The description text lives in DeclareArmure rather than on the
''' form, so it stays there after the form closes.
''' </summary>
Public Class Armure

    ''' <summary>
    ''' Everything the form displays comes from the Select below. Each of the six cases sets the
    ''' same eight items: two pictures, the title, two link captions and three description slots. A
    ''' new piece of armour needs all eight filled in to display consistently.
    ''' </summary>
    Private Sub Armure_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        'Chargement initial de l'image et du titre de la forme
        Select Case (DeclareArmure.ArmorMenu)

            ' For example, ArmorMenu = 1 takes this branch and shows the helmet. A value outside 1
            ' to 6 matches no case. The pictures and captions then keep their designer values, and
            ' the Descr slots keep whatever an earlier load wrote, so the text box would show that
            ' earlier content.
            Case 1 'Casque du Salut
                ' FromFile resolves these bare file names against the process's current working
                ' directory, not necessarily the executable's folder. It throws if a file is
                ' missing or is not a readable image, and the remaining assignments of this
                ' handler are then skipped.
                Me.PicArmor.Image = System.Drawing.Image.FromFile("Casque.bmp")
                Me.PicDescr.Image = System.Drawing.Image.FromFile("DescrCasque.gif")
                Me.Text = "Le Casque du Salut"
                Me.ArmorStre.Text = "          Ce Qui Renforce le Casque du Salut"
                Me.ArmorWeak.Text = "          Ce Qui Affaiblit le Casque du Salut"
                ' Only slots 1, 2 and 3 are written here, and the join below reads exactly those
                ' three. Every case must fill all three, or a paragraph from a previously viewed
                ' piece would appear in this one.
                DeclareArmure.Descr(1) = "Le casque du salut protège la tête. Il couvre notre esprit, nos pensées, notre raison. Un soldat peut survivre avec un bras cassé, mais une fracture du crâne, selon la sévérité de la blessure, peut mettre la vie en danger."
                DeclareArmure.Descr(2) = "Sans le casque du salut, notre tête demeure vulnérable aux attaques fatales de l'ennemi. Ce casque préserve donc notre vie, puisque notre vieil homme est déjà mort avec Jésus et que nous avons la vie éternelle en Son nom."
                DeclareArmure.Descr(3) = "Le casque du salut nous permet de maintenir une totale confiance en la victoire, même si la bataille ici-bas nous semble parfois longue. Il n'y a absolument aucune place pour le découragement si nous portons ce casque."

            Case 2 'Cuirasse de la Justice
                Me.PicArmor.Image = System.Drawing.Image.FromFile("Cuirasse.bmp")
                Me.PicDescr.Image = System.Drawing.Image.FromFile("DescrCuirasse.gif")
                Me.Text = "La Cuirasse de la Justice"
                Me.ArmorStre.Text = "          Ce Qui Renforce la Cuirasse de la Justice"
                Me.ArmorWeak.Text = "          Ce Qui Affaiblit la Cuirasse de la Justice"
                DeclareArmure.Descr(1) = "Lors d'une bataille, l'une des plus importantes parties du corps à protéger est le coeur. Le soldat a donc besoin de la cuirasse pour couvrir sa poitrine. Cette pièce d'armure lui permet de combattre avec confiance."
                DeclareArmure.Descr(2) = "La justice signifie que l'on fait ce qui est bien aux yeux de Dieu. Sans la justice, notre coeur est vulnérable aux attaques du diable. Il peut alors atteindre et dérober la semence que Dieu a plantée en nous, nous amenant ainsi à trébucher et à tomber."
                DeclareArmure.Descr(3) = "La justice est quelque chose que Jésus accomplit en nous. La mort de Jésus sur la croix efface nos péchés et nous rend justes aux yeux de Dieu. Ceci permet alors au Saint-Esprit de vivre en nous, nous transformant jour après jour à l'image de Dieu."

            Case 3 'Ceinture de la Vérité
                Me.PicArmor.Image = System.Drawing.Image.FromFile("Ceinture.bmp")
                Me.PicDescr.Image = System.Drawing.Image.FromFile("DescrCeinture.gif")
                Me.Text = "La Ceinture de la Vérité"
                Me.ArmorStre.Text = "          Ce Qui Renforce la Ceinture de la Vérité"
                Me.ArmorWeak.Text = "          Ce Qui Affaiblit la Ceinture de la Vérité"
                DeclareArmure.Descr(1) = "Une ceinture est utilisée pour maintenir en place les autres pièces de l'armure. La ceinture de la vérité joue le même rôle sur le plan spirituel. La vérité nous garde en Jésus et rend plus efficace le reste de notre armure."
                DeclareArmure.Descr(2) = "Sans la vérité, nous ne pouvons pas nous présenter devant les autres. Elle «tient nos culottes», nous évitant l'embarras causé par le dévoilement d'un mensonge ou d'une hypocrisie. Elle nous empêche de trébucher alors que nous allons de l'avant."
                DeclareArmure.Descr(3) = "Lorsque présente dans notre coeur, la vérité nous rend sincères et ouverts à l'enseignement de Dieu. De plus, elle renforce notre volonté de servir Dieu. Ces effets bénéfiques nous gardent fermement enracinés en Jésus."

            Case 4 'Épée de l'Esprit
                Me.PicArmor.Image = System.Drawing.Image.FromFile("Epee.bmp")
                Me.PicDescr.Image = System.Drawing.Image.FromFile("DescrEpee.gif")
                Me.Text = "L'Épée de l'Esprit"
                Me.ArmorStre.Text = "          Ce Qui Renforce l'Épée de l'Esprit"
                Me.ArmorWeak.Text = "          Ce Qui Affaiblit l'Épée de l'Esprit"
                DeclareArmure.Descr(1) = "Une épée est une arme offensive, mais elle peut aussi être utilisée pour se défendre. L'épée de Dieu est composée de Son Esprit et de Sa Parole. Dans la guerre spirituelle ici-bas, nous luttons avec la Parole de Dieu prononcée par la puissance du Saint-Esprit."
                DeclareArmure.Descr(2) = "Sans l'épée, nous ne pouvons gagner du terrain pour Dieu. L'épée de l'Esprit nous permet de contre-attaquer lorsque le diable s'en prend à nous, et renforce la victoire qui nous est offerte par la foi en Jésus."
                DeclareArmure.Descr(3) = "Les controverses, les débats et les pensées envahissantes sont autant de flèches que l'ennemi décoche en notre direction. L'épée de l'Esprit peut toutes les repousser. Quelle que soit l'attaque du diable, nous pouvons l'affronter victorieusement grâce à l'épée de l'Esprit."

            Case 5 'Bouclier de la Foi
                Me.PicArmor.Image = System.Drawing.Image.FromFile("Bouclier.bmp")
                Me.PicDescr.Image = System.Drawing.Image.FromFile("DescrBouclier.gif")
                Me.Text = "Le Bouclier de la Foi"
                Me.ArmorStre.Text = "          Ce Qui Renforce le Bouclier de la Foi"
                Me.ArmorWeak.Text = "          Ce Qui Affaiblit le Bouclier de la Foi"
                DeclareArmure.Descr(1) = "Le bouclier protège à la fois notre corps et notre armure. Il empêche les flèches de l'ennemi d'atteindre notre tête, notre poitrine, notre ventre, nos bras et nos jambes. C'est pourquoi la Bible nous dit de le porter «par-dessus tout» (Éphésiens 6:16)."
                DeclareArmure.Descr(2) = "La foi est la confiance et l'assurance que nous avons en Jésus crucifié et ressuscité. Sans la foi, les autres pièces de l'armure ne nous donnent pas accès aux promesses de Dieu. La foi est ce que Dieu nous donne pour que nous puissions ensuite recevoir de Lui."
                DeclareArmure.Descr(3) = "Sans la foi, le diable peut nous atteindre avec ses flèches enflammées. Ses paroles peuvent nous blesser, nous faire perdre l'équilibre et nous faire tomber. La foi en Dieu nous défend contre ces accusations et ces mots nocifs, ce qui nous permet d'avancer avec confiance."

            Case 6 'Chaussures de la Paix
                Me.PicArmor.Image = System.Drawing.Image.FromFile("Chaussur.bmp")
                Me.PicDescr.Image = System.Drawing.Image.FromFile("DescrChaussures.gif")
                Me.Text = "Les Chaussures de la Paix"
                Me.ArmorStre.Text = "          Ce Qui Renforce les Chaussures de la Paix"
                Me.ArmorWeak.Text = "          Ce Qui Affaiblit les Chaussures de la Paix"
                DeclareArmure.Descr(1) = "Pendant combien de temps peut-on marcher sur un chemin rocailleux sans une bonne paire de chaussures? Pas très longtemps, évidemment. Les chaussures sont une pièce d'armure augmentant notre défense et facilitant nos déplacements."
                DeclareArmure.Descr(2) = "La paix est une quiétude, une sérénité qui habite en nous. La paix de Dieu vient de la Bonne Nouvelle en Jésus, l'Évangile annonçant le pardon de nos fautes et l'offre de salut par la vie, la mort et la résurrection de notre Seigneur Jésus."
                DeclareArmure.Descr(3) = "Sans la paix de Dieu, nous ne pouvons pas avancer sur un chemin parsemé d'embûches. Les chaussures de la paix nous permettent de partager l'Évangile avec les autres sans être immobilisés par l'inquiétude, l'intimidation, ou les peurs de toutes sortes."

        End Select

        'Définition du texte complet contenu dans la TextBox d'affichage
        DeclareArmure.DescText = DeclareArmure.Descr(1) & vbCrLf & vbCrLf & DeclareArmure.Descr(2) _
                           & vbCrLf & vbCrLf & DeclareArmure.Descr(3)

        ' Tracing case 1: DescText becomes Descr(1), two line breaks, Descr(2), two line breaks,
        ' then Descr(3). That gives three paragraphs separated by one blank line each. The joined
        ' string is kept in the shared DescText as well as being shown here.
        Me.Descrip.Text = DeclareArmure.DescText  'Écriture du texte dans la TextBox d'affichage

    End Sub

    ''' <summary>
    ''' ShowDialog blocks here until ArmurePlus closes, so this form cannot be used in the meantime.
    ''' No argument is passed to tell ArmurePlus which piece is on display.
    ''' </summary>
    Private Sub ArmorStre_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ArmorStre.Click

        ArmurePlus.ShowDialog() 'Affichage de la forme décrivant ce qui renforce l'équipement de la pièce donnée

    End Sub

    ''' <summary>
    ''' Uses the same modal pattern as the strengthening link, with ArmureMoins for the weakening
    ''' side. Control returns here only once that dialog is closed.
    ''' </summary>
    Private Sub ArmorWeak_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ArmorWeak.Click

        ArmureMoins.ShowDialog() 'Affichage de la forme décrivant ce qui affaiblit l'équipement de la pièce donnée

    End Sub

    ''' <summary>
    ''' Closes only this explanation form. The values written into DeclareArmure during load are
    ''' left as they are.
    ''' </summary>
    Private Sub Sortie_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Sortie.Click

        Close() 'Fermeture de la forme d'explication

    End Sub

End Class
