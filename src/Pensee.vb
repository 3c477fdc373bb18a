Imports System.Windows.Forms

''' <summary>
''' Start-of-game window that shows one numbered thought. It picks a number from 1 to 1000, skips
''' numbers already marked in PensNoChk, and shows the text that the matching loader puts in Msg.
''' </summary>
Public Class Pensee

    ''' <summary>
    ''' Runs each time the form loads. The order matters: pick and mark a number, fill Msg from the
    ''' loader for its range, then copy Msg into the read-only text box.
    ''' </summary>
    Private Sub Pensee_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

  ' The slot for the current PensNo is tested before any draw. If that slot is still 0, the
  ' current value is kept and no random number is drawn. The loop ends only when it lands on a
  ' number whose slot is 0, so at least one number from 1 to 1000 must still be unmarked when this
  ' runs.
  Do While PensNoChk(PensNo) <> 0
    ' Randomize with no argument reseeds the generator from the system timer on every pass.
    Randomize()
    ' Rnd returns a value from 0 up to but not including 1, so this gives 1 to 1000 inclusive.
    ' Rnd() = 0 gives 1, and Rnd() = 0.9995 gives Int(999.5) + 1 = 1000. PensNoChk must accept
    ' indexes up to 1000. Changing the 1000 here also means changing the range split below and
    ' adding matching Case entries.
    PensNo = Int(Rnd() * 1000) + 1
  Loop
  ' The loop above treats any nonzero slot as already used, and this 1 is what it tests against.
  ' Slot 0 holds no thought: marked, it makes the loop below draw on the first load, when PensNo
  ' is still 0.
  PensNoChk(0) = 1

  ' After the first load the number drawn above is still unmarked, so this loop keeps it, and
  ' each load marks one number, the one shown.
  Do While PensNoChk(PensNo) <> 0
    Randomize()
    PensNo = Int(Rnd() * 1000) + 1
  Loop
  ' The number marked here is the one whose text is displayed.
  PensNoChk(PensNo) = 1

  ' The split must match the offsets in the three Select statements. 1 to 350 go to LoadPensee1
  ' unchanged, 351 to 700 go to LoadPensee2 as PensNo - 350, and 701 to 1000 go to LoadPensee3 as
  ' PensNo - 700. For example, PensNo 702 becomes Case 2 of LoadPensee3.
  If PensNo < 351 Then
    Call LoadPensee1()
  Else
    ' Reached only for PensNo of 351 or more, so this branch covers 351 to 700.
    If PensNo < 701 Then
      Call LoadPensee2()
    Else
      ' Covers 701 and up. LoadPensee3 has cases 1 to 300 after subtracting 700, which ends at
      ' 1000, the top of the draw.
      Call LoadPensee3()
    End If
  End If
  ' Msg is assigned only inside the three loaders. If PensNo matches no Case, Msg keeps whatever
  ' it held before, and that text is shown.
  PensText.Text = Msg

    End Sub

  ''' <summary>
  ''' Holds entries 1 to 350. It reads PensNo and writes Msg only; it does not touch the text box,
  ''' so a caller must copy Msg itself.
  ''' </summary>
  Public Sub LoadPensee1()
    ' PensNo is used directly as the case number here. There is no Case Else, so any value outside
    ' 1 to 350 leaves Msg unchanged.
    Select Case PensNo
    ' Case numbers here equal PensNo, so this entry belongs to PensNo 1, the smallest value the
    ' draw produces.
    Case 1
      Msg = "Les chrétiens sont la lumière du monde, mais l'interrupteur de la lumière doit être ouvert."
    Case 2
      Msg = "Le christianisme exige que les participants descendent des estrades et s'activent sur le terrain de jeu."
    Case 3
      Msg = "La joie est contagieuse... toutefois n'attendez pas de l'attraper des autres, soyez un porteur!"
    Case 4
      Msg = "Le vrai test du caractère d'un homme n'est pas ce qu'il fait à la lumière du jour, mais plutôt ce qu'il fait dans le noir."
    Case 5
      Msg = "Ce n'est pas le fardeau qui nous écrase, mais plutôt notre façon de le porter."
    Case 6
      Msg = "Nous ne sommes pas toujours responsables des choses qui nous arrivent, mais responsables de notre façon d'agir lorsque ces choses arrivent."
    Case 7
      Msg = "Il est agréable d'être important, mais il est plus important d'être agréable."
    Case 8
      Msg = "Imaginons comment les autres devraient se comporter, et ensuite commençons à nous comporter de cette façon."
    Case 9
      Msg = "Où nous allons et ce que nous faisons témoignent de ce que nous sommes."
    Case 10
      Msg = "Nous trouvons habituellement le temps de faire les choses que nous voulons vraiment faire."
    Case 11
      Msg = "Quand on fait quelque chose et qu'on ne voudrait pas que personne ne le sache, c'est que cette chose est soit très bonne, soit très mauvaise..."
    Case 12
      Msg = "La meilleure journée pour accomplir quelque chose de valable est entre hier et demain."
    Case 13
      Msg = "Savoir sans accomplir est comme labourer sans semer."
    Case 14
      Msg = "L'homme qui se tient occupé est rarement décrit comme un homme misérable."
    Case 15
      Msg = "Celui qui fait des choses qui comptent ne s'arrête pas pour compter les choses qu'il fait."
    Case 16
      Msg = "Dieu nous fournit les ingrédients pour notre pain quotidien, mais Il S'attend à ce que nous mettions les mains à la pâte."
    Case 17
      Msg = "Les mots aimables ne meurent pas... mais sans actions aimables qui les accompagnent, ils paraissent bien malades."
    Case 18
      Msg = "Il vaut bien mieux faire toutes les choses que nous devons faire que de passer le reste de notre vie à souhaiter que nous les ayons faites."
    Case 19
      Msg = "Nos actions sont les meilleurs interprètes de nos pensées."
    Case 20
      Msg = "Chaque action de notre vie pourrait bien toucher une corde qui vibrera jusque dans l'éternité."
    Case 21
      Msg = "Gardons les deux pieds sur terre... mais gardons-les en mouvement!"
    Case 22
      Msg = "Nous ne pouvons pas faire tout ce que nous voudrions faire, mais nous devrions faire tout ce que Dieu veut que nous fassions."
    Case 23
      Msg = "Les gens peuvent douter de ce que nous disons, cependant ils croiront toujours à ce que nous faisons."
    Case 24
      Msg = "Ce que nous devons faire, faisons-le maintenant! Car demain, aujourd'hui sera hier..."
    Case 25
      Msg = "La chose à essayer quand tout le reste a échoué est: Encore."
    Case 26
      Msg = "Les actions parlent plus que les mots... et disent moins de mensonges."
    Case 27
      Msg = "Les actions aimables prennent naissance dans les pensées aimables."
    Case 28
      Msg = "La survenue d'une erreur est la preuve qu'il y a au moins quelqu'un qui essaie d'accomplir quelque chose."
    Case 29
      Msg = "Ce qu'on considère comme de la tolérance n'est bien souvent que de l'apathie."
    Case 30
      Msg = "La peur de la critique est le baiser de la mort sur la scène de l'accomplissement."
    Case 31
      Msg = "Si l'enthousiasme pouvait être suscité aussi facilement que le doute, que de merveilleuses choses pourraient être accomplies ici-bas!"
    Case 32
      Msg = "Les choix, et non la chance, déterminent la destinée."
    Case 33
      Msg = "Faites quelque chose. Menez la parade, suivez la parade, ou alors écartez-vous du chemin!"
    Case 34
      Msg = "La préparation d'aujourd'hui déterminera le succès de demain."
    Case 35
      Msg = "Il est tout simplement remarquable de constater le territoire couvert et les choses accomplies par l'apôtre Paul... et tout cela sans automobile!"
    Case 36
      Msg = "Il est difficile d'inspirer les autres à accomplir ce que nous n'avons même pas essayer de faire."
    Case 37
      Msg = "Toute réalisation, grande ou petite, a débuté avec la bonne décision, soit de dire: «Je vais essayer.»"
    Case 38
      Msg = "Les quatre étapes de l'accomplissement sont: Planifier avec pertinence. Préparer avec prière. Procéder avec prévenance. Persévérer avec patience."
    Case 39
      Msg = "C'est quand nous nous oublions nous-mêmes que nous accomplissons les choses les plus susceptibles de demeurer en mémoire."
    Case 40
      Msg = "Certains rêvent de grandes réalisations... alors que d'autres restent éveillés et les accomplissent!"
    Case 41
      Msg = "Béni soit celui qui, n'ayant rien à dire, s'abstient de donner la preuve du fait."
    Case 42
      Msg = "Le plus grand danger couru par le conducteur ivre est lorsqu'il négocie un virage à haute vitesse... et qu'il n'y a pas de virage."
    Case 43
      Msg = "Les accidents sur la route diminueront quand la puissance en cerveau-vapeur égalera celle en chevaux-vapeur..."
    Case 44
      Msg = "L'homme blâme la destinée pour la plupart des accidents, mais ressent un peu plus de responsabilité personnelle lorsqu'il réussit un trou d'un coup au golf."
    Case 45
      Msg = "Une façon de réduire les accidents sur la route serait de construire des véhicules qui ne pourraient aller plus vite que son conducteur ne peut penser."
    Case 46
      ' This exact sentence is also Case 67 of LoadPensee2 (PensNo 417). The used marks track
      ' numbers, not text, so both can be shown in one session.
      Msg = "Nous pouvons faire tout ce que nous devons faire."
    Case 47
      Msg = "Nous augmentons notre habilité, notre stabilité et notre responsabilité lorsque nous augmentons notre sens de l'imputabilité face à Dieu."
    Case 48
      Msg = "N'envions personne. Nous avons tous quelque chose que les autres n'ont pas. Développons cette chose et mettons-la en relief au profit d'autrui."
    Case 49
      Msg = "Nous pouvons toujours faire la différence entre la chance et le talent... par la durée."
    Case 50
      Msg = "Une chose remarquable concernant la plupart d'entre nous est cette capacité de vivre au-dessus de ses moyens."
    Case 51
      Msg = "On a découvert qu'il était bien plus facile de contenir sa colère en face d'un adversaire s'avérant plus costaud que soi."
    Case 52
      Msg = "La colère fait aller notre bouche plus vite que notre pensée."
    Case 53
      Msg = "Un des plus navrants spectacles est la bataille entre deux opposants qui argumentent sur un sujet dont ni l'un ni l'autre ne connaît quelque chose."
    Case 54
      Msg = "Le problème avec les conseils d'autrui, c'est que l'offre excède généralement la demande."
    Case 55
      Msg = "La colère est un souffle qui éteint la lampe de notre esprit."
    Case 56
      Msg = "Plus le pot est vide, plus le point d'ébullition est atteint rapidement. Alors surveillons notre tempérament."
    Case 57
      Msg = "L'un des secrets les plus difficiles à garder est l'opinion que nous avons de nous-mêmes."
    Case 58
      Msg = "Se mettre en colère face à un homme faible prouve que l'on n'est pas très fort soi-même."
    Case 59
      Msg = "Quiconque nous pousse à la colère nous a vaincus."
    Case 60
      Msg = "Il est conseillé de battre le fer pendant qu'il est chaud, mais pas de le faire pendant que les esprits sont échauffés..."
    Case 61
      Msg = "Pour chaque minute en colère, nous perdons soixante secondes de bonheur."
    Case 62
      Msg = "Lorsqu'en colère, comptons jusqu'à dix avant de parler. Lorsqu'en très grande colère, comptons jusqu'à cent... puis gardons le silence."
    Case 63
      Msg = "Parlez alors que vous êtes en colère... et vous prononcerez alors le plus beau discours que vous aurez jamais regretté."
    Case 64
      Msg = "Celui qui use d'un langage tranchant aura tôt fait de trancher sa propre gorge."
    Case 65
      Msg = "Des propos incendiaires ne permettent pas de porter froidement un jugement..."
    Case 66
      Msg = "Celui qui ne peut se mettre en colère est idiot. Celui qui le peut mais ne le fait pas est sage."
    Case 67
      Msg = "La stature d'un homme ne se mesure pas par ce qu'il a obtenu de ses ancêtres, mais plutôt par ce qu'il laisse à ses descendants."
    Case 68
      Msg = "En général, quand un individu dit être d'accord en principe, il nous signifie qu'il n'a pas la moindre intention de défendre cette idée."
    Case 69
      Msg = "Dans toute organisation, quand deux individus sont toujours d'accord sur tous les points, la présence de l'un des deux est superflue."
    Case 70
      Msg = "Comment se fait-il que ce sont toujours les personnes les plus sensées qui sont d'accord avec nous?"
    Case 71
      Msg = "Trois exemples de choses dont l'offre excède la demande: les taxes, les problèmes et les conseils."
    Case 72
      Msg = "Quand un homme ne veut pas écouter sa conscience, en général c'est qu'il refuse les conseils prodigués par un étranger..."
    Case 73
      Msg = "Qu'est-ce qu'un conseil? Une chose dont les sages n'ont pas besoin, et que les idiots refuseront."
    Case 74
      Msg = "Celui qui prodigue un sage conseil avec tact est un grand homme... mais celui qui accepte gracieusement ce conseil est encore plus grand."
    Case 75
      Msg = "Soyons prudents quand nous donnons un conseil, quelqu'un pourrait bien le suivre..."
    Case 76
      Msg = "La persévérance est préférable à la rapidité d'action. Souvenons-nous que même l'escargot s'est rendu dans l'arche de Noé."
    Case 77
      Msg = "Le plus précieux conseil que nous pouvons recevoir provient de l'individu le plus hésitant à nous le donner."
    Case 78
      Msg = "Profiter d'un bon conseil exige plus de sagesse que de le donner."
    Case 79
      Msg = "Un bon conseil: Ne dites rien souvent."
    Case 80
      Msg = "Certains prient pour recevoir un tonneau, mais amènent une tasse avec eux."
    Case 81
      Msg = "Lorsque vous avez des problèmes jusqu'aux oreilles, essayez d'utiliser la partie qui n'est pas submergée..."
    Case 82
      Msg = "Un vrai ami vous dira vos erreurs et vos folies dans les jours de prospérité, et vous assistera avec son coeur et ses mains dans les jours d'adversité."
    Case 83
      Msg = "Nous avons tous besoin de cette foi qui ne rétrécira pas lorsque plongée dans les eaux de l'affliction et de l'adversité."
    Case 84
      Msg = "Quel homme d'affaires que ce Noé! Il a réussi à faire flotter son entreprise alors que le reste du monde était en liquidation..."
    Case 85
      Msg = "L'adresse exacte du caractère est souvent à l'intersection de l'avenue Adversité et de la rue Résolution."
    Case 86
      Msg = "Quand la situation devient pénible, souvenons-nous: il faut parfois frotter énergiquement un objet pour le faire briller."
    Case 87
      Msg = "Nous apprenons certaines choses de la prospérité, mais nous en apprenons davantage de l'adversité."
    Case 88
      Msg = "Les mots doivent servir d'outils de communication, et non de substituts pour l'action."
    Case 89
      Msg = "Pour atteindre le succès, il faut un mélange des ingrédients suivants: aspiration, inspiration, et transpiration."
    Case 90
      Msg = "Une personne sera davantage gagnée à nos croyances religieuses par leur démonstration que par leur description."
    Case 91
      Msg = "La réputation est une chose précieuse. On ne s'en rend pleinement compte que lorsqu'elle est ruinée."
    Case 92
      Msg = "Certaines personnes ne font jamais d'erreur... et ne font jamais rien non plus."
    Case 93
      Msg = "La Règle d'Or a peu de valeur si nous ne réalisons pas que nous devons faire le premier pas."
    Case 94
      Msg = "Ceux dont la conduite est dictée aujourd'hui par la Règle d'Or n'auront pas à s'excuser demain pour leurs actions."
    Case 95
      Msg = "Nous bâtissons notre futur par notre meilleure utilisation du présent."
    Case 96
      Msg = "Aucun cultivateur n'a jamais labouré ses terres en les retournant dans son esprit."
    Case 97
      Msg = "Il a plusieurs façons d'échouer sa vie. Ne jamais prendre de risque semble la façon la plus efficace."
    Case 98
      Msg = "La sagesse accompagne la vieillesse. Mais parfois, la vieillesse vient seule."
    Case 99
      Msg = "S'il n'y avait pas de gens pour essayer d'accomplir quelque chose, les critiques seraient bientôt sans travail."
    Case 100
      Msg = "Avis aux critiques: plutôt que d'inciser, il serait préférable d'harmoniser, de sympathiser et d'évangéliser."
    Case 101
      Msg = "Notre égoïsme court-circuite nos prières."
    Case 102
      Msg = "Celui qui commet une erreur, et qui ne la corrige pas, commet une autre erreur."
    Case 103
      Msg = "Soyons assez humbles pour reconnaître nos erreurs, assez intelligents pour en tirer profit, et assez courageux pour les corriger."
    Case 104
      Msg = "L'homme gaspille sa vie à ruminer le passé, à se plaindre du présent, et à trembler face au futur."
    Case 105
      Msg = "Nous serions moins «malchanceux» si nous combinions le gros bon sens et la Règle d'Or (agir envers autrui comme on voudrait qu'on le fasse pour soi)."
    Case 106
      Msg = "Les avocats gagneraient difficilement leur vie si les gens apprenaient à se conduire avec sagesse et à tenir leurs promesses."
    Case 107
      Msg = "Règle générale, le degré de liberté d'un peuple peut être estimé par la fréquence et l'ampleur de leurs rires."
    Case 108
      Msg = "Apprenons à dire plus souvent des paroles agréables... elles ne font de mal à personne."
    Case 109
      Msg = "Pour mieux comprendre la nature humaine, souvenons-nous que la plupart des gens croient être une exception à la plupart des règles..."
    Case 110
      Msg = "La foi avec les oeuvres est une force. La foi sans les oeuvres est une farce."
    Case 111
      Msg = "Mieux nous comprendrons la portée du christianisme, moins nous serons satisfaits de la façon dont nous le mettons en pratique."
    Case 112
      Msg = "Le meilleur endroit pour critiquer quelqu'un, c'est face à son propre miroir."
    Case 113
      Msg = "Il est facile de sauver la face. Il suffit d'en garder la moitié inférieure bien fermée."
    Case 114
      Msg = "Quand les gens diront du mal de vous, vivez de façon à ce que personne ne les croit."
    Case 115
      Msg = "Il est bien de garder la tête haute, mais assurons-nous que notre nez demeure à un niveau amical."
    Case 116
      Msg = "Pour connaître le véritable caractère d'un homme, observez comment il se comporte avec une femme, avec un enfant, et avec un pneu crevé."
    Case 117
      Msg = "La sorte de comportement qui, jadis, amenait honte et disgrâce, amène aujourd'hui des contrats de livres, de films et de télévision."
    Case 118
      Msg = "A Rome, faisons comme les Romains... ou plutôt comme ce que devraient faire les Romains."
    Case 119
      Msg = "Imaginez combien le bulletin de nouvelles serait pauvre si tout le monde gardait les Dix Commandements..."
    Case 120
      Msg = "S'il y a quelque chose de laid, d'étroit ou de tordu dans le caractère d'un individu, lui donner un peu d'autorité mettra vite cette chose en évidence."
    Case 121
      Msg = "Trop de gens se livrent au commérage. Et nous? Non, bien sûr, nous procédons plutôt à un partage d'informations..."
    Case 122
      Msg = "L'autorité est semblable à un compte bancaire. Plus nous y puisons, moins nous en avons."
    Case 123
      Msg = "Un des moments difficiles dans la vie d'un athée est lorsqu'il se sent reconnaissant pour ce qui lui arrive, et qu'il n'a personne à remercier."
    Case 124
      Msg = "Un des problèmes rencontrés par l'athée est qu'il n'a personne avec qui parler lorsqu'il est seul."
    Case 125
      Msg = "L'athée espère que Dieu ne fera rien qui pourrait troubler son incrédulité."
    Case 126
      Msg = "Un athée est celui qui lève le poing et défie Celui dont il nie l'existence."
    Case 127
      Msg = "Une bonne question à poser à un athée, après lui avoir servi un délicieux repas, est de lui demander s'il croit qu'il n'y a pas de cuisinier."
    Case 128
      Msg = "L'athée ne peut trouver Dieu pour la même raison que le voleur ne peut trouver de policier."
    Case 129
      Msg = "Quand la discussion s'enflamme, le sage l'éteint avec le silence."
    Case 130
      Msg = "Dans la plupart des cas, la seule chose qu'un débat aura prouvé, c'est que deux personnes étaient présentes."
    Case 131
      Msg = "Ne partez pas de débat durant un repas. C'est toujours celui qui est le moins affamé qui gagne."
    Case 132
      Msg = "Une discussion consiste en un échange de connaissances. Un débat consiste en un échange d'ignorance."
    Case 133
      Msg = "Dans un débat, la meilleure arme à «tenir» est notre langue."
    Case 134
      Msg = "Un débat produit beaucoup de chaleur, mais bien peu de lumière."
    Case 135
      Msg = "Parfois, lorsque nous discutons avec un idiot, notre interlocuteur fait la même chose..."
    Case 136
      Msg = "Plus les mots sont forts, plus les arguments sont faibles."
    Case 137
      Msg = "Une empreinte de pas sur la lune est moins importante qu'une empreinte de doigt dans une Bible."
    Case 138
      Msg = "Plus vous remporterez de débats contre vos amis, moins vous aurez d'amis..."
    Case 139
      Msg = "Une simple rose donnée durant la vie vaut mieux qu'une couronne entière donnée après la mort."
    Case 140
      Msg = "Une tape dans le dos aide souvent à relever la tête."
    Case 141
      Msg = "La soif la moins apaisée au monde est la soif d'appréciation."
    Case 142
      Msg = "N'oublions pas que l'appréciation est toujours appréciée."
    Case 143
      Msg = "Au début du discours, applaudir est une manifestation de foi. Au milieu du discours, c'est un signe d'espoir. À la fin, c'est une marque de charité."
    Case 144
      Msg = "Dieu nous donne un visage, mais c'est à nous d'y mettre une expression."
    Case 145
      Msg = "Le monde ne sera pas convaincu de notre foi par l'amertume sur notre visage."
    Case 146
      Msg = "A voir certains chrétiens, on croirait qu'ils ont été baptisés dans le vinaigre."
    Case 147
      Msg = "Des visages plus joyeux se retrouvent sur les flacons d'huile de foie de morue que sur certains chrétiens..."
    Case 148
      Msg = "Plusieurs cas d'indigestion sont imputables au fait d'avoir dû ravaler ses propres paroles."
    Case 149
      Msg = "La patience fortifie l'esprit, adoucit le tempérament, contrecarre la colère, soumet l'orgueil, et tient la langue en bride."
    Case 150
      Msg = "Le pardon nous épargne les dépenses de la colère, les coûts élevés de la haine, le gaspillage d'énergie..."
    Case 151
      Msg = "La haine est le cancer de l'esprit."
    Case 152
      Msg = "Quiconque se vante de ce qu'il fera demain a sans doute fait la même chose hier."
    Case 153
      Msg = "Le vantard qui souffle le plus fort dans son clairon est généralement celui qui se trouve dans le brouillard le plus épais."
    Case 154
      Msg = "Se vanter ne prouve rien. Ce n'est pas le sifflet qui fait avancer le train."
    Case 155
      Msg = "Celui qui chante une louange à son propre honneur chante invariablement sans accompagnement."
    Case 156
      Msg = "Assurons-nous que notre cerveau est bien en marche avant d'embrayer notre langue."
    Case 157
      Msg = "S'il existe un substitut acceptable pour remplacer le cerveau, ce ne peut être que le silence."
    Case 158
      Msg = "Ce n'est pas le poids du fardeau qui nous brise le dos, mais plutôt notre façon de le porter."
    Case 159
      Msg = "Prions, non pas pour des fardeaux plus légers, mais plutôt pour un dos plus fort."
    Case 160
      Msg = "La sorte d'ancêtres que nous avons ne compte pas autant que la sorte d'ancêtres que nos descendants auront..."
    Case 161
      Msg = "Époussetons en même temps toutes les Bibles négligées ici-bas, et nous produirons la pire tempête de poussière enregistrée depuis des années."
    Case 162
      Msg = "Dans notre course aux richesses, gardons-nous de perdre les choses que l'argent ne peut acheter."
    Case 163
      Msg = "De la façon dont certains utilisent «l'Épée de l'Esprit», on croirait qu'elle nous a été donnée pour couper les cheveux en quatre..."
    Case 164
      Msg = "Il est impossible de soumettre à un esclavage mental et social un peuple lisant la Bible avec diligence."
    Case 165
      Msg = "La connaissance, la compréhension et la mise en pratique de la Parole de Dieu sont les moyens par lesquels le chrétien pourra croître."
    Case 166
      Msg = "L'«Épée de l'Esprit» ne s'émousse pas suite à son utilisation."
    Case 167
      Msg = "Faisons attention à notre façon de vivre. Nous pourrions bien être la seule Bible que certaines personnes liront au cours de leur existence."
    Case 168
      Msg = "L'étudiant de la vérité garde sa Bible ouverte, son dictionnaire ouvert, son oeil ouvert, et son esprit ouvert."
    Case 169
      Msg = "Celui qui se vante de s'être fait lui-même a généralement quelques pièces manquantes..."
    Case 170
      Msg = "Le mari qui se vante de ne jamais faire d'erreur a certainement une épouse qui en a fait une..."
    Case 171
      Msg = "Lisons notre Bible. Un chapitre par jour garde le diable au loin."
    Case 172
      Msg = "La Bible n'a rien à craindre, sauf d'être négligée."
    Case 173
      Msg = "La Bible n'est pas seulement le livre le plus vendu au monde. Elle est aussi le meilleur achat qui soit."
    Case 174
      Msg = "Une évidence de la valeur de la Bible est le caractère de ceux qui s'y opposent."
    Case 175
      Msg = "Étudions la Bible pour être sages, croyons-la pour être saufs, pratiquons-la pour être saints."
    Case 176
      Msg = "Les hommes ne rejettent pas la Bible parce qu'elle se contredit, mais plutôt parce qu'elle les contredit..."
    Case 177
      Msg = "Personne n'est sauvé pour avoir acheté une Bible qui ne sera pas lue, ou pour avoir lu une Bible qui ne sera pas obéie."
    Case 178
      Msg = "Il existe de splendides traductions de la Bible. Cependant, la plus efficace demeure celle qui se traduit dans la vie des gens."
    Case 179
      Msg = "La Bible familiale peut facilement être passée de génération en génération puisqu'elle est si peu usée..."
    Case 180
      Msg = "Bien des livres nous ont été donnés pour notre information, mais la Bible nous a été donnée pour notre transformation."
    Case 181
      Msg = "Ne critiquons pas la Bible. Laissons la Bible nous critiquer."
    Case 182
      Msg = "Nous devons étudier la Bible comme un privilège, et non comme un devoir."
    Case 183
      Msg = "C'est une lourde responsabilité que de posséder une Bible."
    Case 184
      Msg = "Un petit verset peut préserver de grands revers."
    Case 185
      Msg = "Bien des chrétiens s'attendent à ce que le monde respecte un Livre qu'eux-mêmes négligent."
    Case 186
      Msg = "La poussière sur notre Bible ne prouve pas qu'il s'agit d'un livre aride."
    Case 187
      Msg = "Si nous ne pouvions obtenir aucune autre Bible, combien vaudrait à nos yeux celle que nous avons?"
    Case 188
      Msg = "Le moment le plus approprié pour lire notre Bible est... aussi souvent que possible!"
    Case 189
      Msg = "Des milliers de gens détestent la Bible parce qu'elle paralyse leur style de vie."
    Case 190
      Msg = "Une Bible qui tombe en morceaux appartient souvent à quelqu'un qui, lui, ne tombera pas en morceaux."
    Case 191
      Msg = "Les gens ne portent pas autant d'attention à ce que nous disons sur la religion, parce qu'ils préfèrent plutôt observer ce que nous en faisons."
    Case 192
      Msg = "Un homme n'a pas plus de religion qu'il n'en met en pratique dans sa vie."
    Case 193
      Msg = "Il y a une impression de plus en plus forte que ce dont le monde a besoin est une religion qui couvrira les six autres jours de la semaine."
    Case 194
      Msg = "Il vaut mieux affronter nos problèmes. De toute manière, nous ne pouvons courir assez vite ni assez loin pour les semer derrière nous."
    Case 195
      Msg = "Des choses merveilleuses arrivent lorsque nous vivons avec espoir, croyons avec confiance, et prions avec conviction."
    Case 196
      Msg = "La prière n'a pas besoin de preuve, elle a besoin de pratique."
    Case 197
      Msg = "Soyons les premiers à complimenter, et les premiers à mériter d'être complimentés."
    Case 198
      Msg = "Nous ne pouvons empêcher certaines personnes d'avoir une mauvaise opinion à notre sujet, mais nous pouvons les empêcher d'avoir raison de la garder."
    Case 199
      Msg = "Il est malheureux de constater que certaines personnes ne peuvent suivre l'étroit sentier sans être étroits d'esprit."
    Case 200
      Msg = "La valeur d'un dollar ne chutera jamais aussi bas que certaines personnes sont prêtes à descendre pour l'obtenir."
    Case 201
      Msg = "Certains croissent et répandent du bonheur autour d'eux. D'autres croissent et se répandent."
    Case 202
      Msg = "La délinquance juvénile est souvent attribuable à des parents qui ont négligé d'aborder le problème de discipline par le fond... le fond de culotte!"
    Case 203
      Msg = "Peu de gens font un choix délibéré entre le bien et le mal. La plupart choisissent plutôt entre ce qu'ils devraient faire et ce qu'ils désirent faire."
    Case 204
      Msg = "Lorsque nous devons faire un choix, et que nous le faisons pas, cela est en soi un choix."
    Case 205
      Msg = "Il est nettement plus sage de choisir ce que l'on dit que de dire ce que l'on choisit."
    Case 206
      Msg = "L'actualité offre de pénibles choix: devons-nous écouter les nouvelles de 18 heures et ne pas pouvoir manger, ou celles de 22 heures et ne plus pouvoir dormir?"
    Case 207
      Msg = "Si la destinée nous offre un citron, essayons d'en faire une limonade."
    Case 208
      Msg = "Ce qui passe pour de la patience n'est parfois que l'incapacité de prendre une décision."
    Case 209
      Msg = "Un chrétien authentique demeure encore la meilleure évidence de l'authenticité du christianisme."
    Case 210
      Msg = "Un tombeau vide démontre la force du christianisme. Une église vide en démontre la faiblesse."
    Case 211
      Msg = "La charité commence à la maison... et souvent meurt suite à l'absence d'exercice à l'extérieur."
    Case 212
      Msg = "Est-il possible que nous étions meilleurs à l'époque où la charité était une vertu, et non une déduction fiscale?"
    Case 213
      Msg = "Donner est mieux que prêter... et son coût est environ le même."
    Case 214
      Msg = "La charité authentique est d'aider même ceux que nous soupçonnerions de demeurer insensibles à nos besoins si la situation était inversée."
    Case 215
      Msg = "La joie de vivre est comme un lubrifiant dans les essieux du monde."
    Case 216
      Msg = "Se regarder dans le miroir n'est pas toujours la meilleure façon de se convaincre que les choses vont en s'améliorant..."
    Case 217
      Msg = "Notre journée prend la direction indiquée par les coins de notre bouche."
    Case 218
      Msg = "Dans les moments difficiles, souvenons-nous de la bouilloire: quoiqu'ayant de l'eau chaude jusqu'au cou, elle continue de siffler!"
    Case 219
      Msg = "Peu de cas de douleurs aux yeux se sont développés après avoir regardé le côté brillant des choses."
    Case 220
      Msg = "La joie de vivre est contagieuse... mais il semble que certaines personnes aient été vaccinées contre l'infection..."
    Case 221
      Msg = "Le caractère, tout comme les fines herbes, devrait donner sa meilleure fragrance lorsque sous pression."
    Case 222
      Msg = "Le contentement n'est pas une chose reliée à notre position, mais plutôt à notre disposition."
    Case 223
      Msg = "La grandeur ne se trouve pas dans les possessions, le pouvoir, la position ou le prestige, mais dans la bonté, l'humilité, le service et la patience."
    Case 224
      Msg = "Personne ne peut nous faire sentir inférieurs sans notre consentement."
    Case 225
      Msg = "La chose la plus importante qu'un père peut faire pour ses enfants, c'est d'aimer leur mère."
    Case 226
      Msg = "La vraie mesure d'un homme est l'envergure de sa sympathie, la hauteur de ses idéaux, la longueur de sa patience, et la profondeur de ses convictions."
    Case 227
      Msg = "Le calibre d'une personne est généralement déterminé par l'ampleur de l'opposition nécessaire pour parvenir à la décourager."
    Case 228
      Msg = "On dit souvent que la vengeance est douce. Alors pourquoi nous laisse-t-elle un goût si amer?"
    Case 229
      Msg = "Aucun homme n'est meilleur que ses principes."
    Case 230
      Msg = "Aucun niveau de richesse ne peut compenser pour la pauvreté de caractère."
    Case 231
      Msg = "On admire les hommes de génie. On envie les hommes de fortune. On craint les hommes de pouvoir. Mais on n'a confiance que dans les hommes de caractère."
    Case 232
      Msg = "Ce que nous faisons lorsque nous n'avons plus rien à faire révèle beaucoup ce que nous sommes."
    Case 233
      Msg = "On peut estimer le caractère d'un homme par ce qu'il choisit de faire devant un travail qu'on veut lui confier: lever le nez ou relever les manches..."
    Case 234
      Msg = "La mesure du caractère d'un homme est ce qu'il choisirait de faire s'il savait que personne n'en saurait jamais rien."
    Case 235
      Msg = "Le caractère est l'une de ces rares choses que nous bâtissons ici-bas et que nous emporterons avec nous dans l'éternité."
    Case 236
      Msg = "Par sa façon de jouer, on peut apprendre un peu du caractère d'un homme. Par sa façon de perdre, on apprend beaucoup."
    Case 237
      Msg = "Ce qui réjouit ne dure qu'un instant. Ce qui attriste ne dure qu'un instant. Seul ce qui est éternel est important."
    Case 238
      Msg = "Nous ne pouvons pas davantage blâmer les circonstances pour notre caractère que nous pouvons blâmer le miroir pour notre apparence."
    Case 239
      Msg = "La majorité d'entre nous pouvons affronter l'adversité. La meilleure façon d'éprouver le caractère d'une personne est plutôt de lui donner du pouvoir."
    Case 240
      Msg = "La meilleure façon de démontrer notre force est de ne pas faire remarquer la faiblesse d'autrui."
    Case 241
      Msg = "La grandeur d'un homme se mesure par l'ampleur de la chose qui réussit à le mettre en colère."
    Case 242
      Msg = "Nous pouvons aisément apprécier le caractère d'un homme par sa façon de traiter ceux qui ne peuvent rien faire pour lui."
    Case 243
      Msg = "Pour changer notre caractère, il faut une intervention au niveau du centre de contrôle: le coeur."
    Case 244
      Msg = "Un passé reluisant est la meilleure chose qu'un homme peut utiliser comme référence future."
    Case 245
      Msg = "Nous avons tous trois caractères: celui que nous montrons, celui que nous avons, et celui que nous croyons avoir."
    Case 246
      Msg = "Une tape dans le dos aidera à développer le caractère, à condition d'être donnée assez jeune, assez souvent, assez fort... et assez bas."
    Case 247
      Msg = "Le caractère croît dans le sol de l'expérience, fertilisé par l'exemple, arrosé par la volonté, et exposé aux rayons de soleil de la satisfaction."
    Case 248
      Msg = "On peut apprendre beaucoup sur le caractère de quelqu'un par la nature de ce qui déclenche son rire."
    Case 249
      Msg = "Un jardin et le caractère d'une personne ont ceci en commun: les résultats sont reliés à l'effort investi à ôter les mauvaises herbes pendant la croissance."
    Case 250
      Msg = "Prenons soin de notre caractère, et notre réputation prendra soin d'elle-même."
    Case 251
      Msg = "Si l'église était parfaite, nous ne pourrions en faire partie."
    Case 252
      Msg = "Quand les églises découvriront qu'elles ne peuvent pas compétitionner avec le théâtre, peut-être alors reviendront-elles à la religion..."
    Case 253
      Msg = "L'église s'améliorera seulement lorsque ses membres s'amélioreront."
    Case 254
      Msg = "L'église est l'endroit où nous rencontrons de vieux amis que nous n'avons jamais vus auparavant."
    Case 255
      Msg = "Nos églises sont remplis de gens désireux: certains sont désireux de travailler, d'autres sont désireux de les laisser travailler."
    Case 256
      Msg = "Combien de fois avez-vous rencontré un critique de l'église qui avait essayé concrètement d'améliorer les choses?"
    Case 257
      Msg = "La foi est rudement mise à l'épreuve lorsqu'on découvre au moment de la quête que l'on n'a qu'un billet de 20 dollars dans son portefeuille..."
    Case 258
      Msg = "À voir la façon dont certaines personnes donnent à l'église, on croirait que l'église fonctionne comme un appareil activé aux pièces de monnaie..."
    Case 259
      Msg = "Pourquoi trouvons-nous autant de pièces d'un sou dans le panier récoltant les offrandes? C'est parce qu'il n'existe pas de pièce de moindre valeur..."
    Case 260
      Msg = "Plusieurs personnes donnent un dixième à Dieu...un dixième de ce qu'elles devraient donner."
    Case 261
      Msg = "Il est facile de perdre l'«intérêt» pour l'église, si nous n'y avons jamais «investi»."
    Case 262
      Msg = "Il y a un endroit où les gens croient encore qu'ils peuvent obtenir tout ce qu'ils veulent en échange d'une pièce de monnaie: l'église."
    Case 263
      Msg = "Ce dont l'église a vraiment besoin, c'est davantage de gens qui parlent moins et travaillent plus."
    Case 264
      Msg = "Une église froide est semblable au beurre froid... elle ne s'étend pas facilement."
    Case 265
      Msg = "La seule chose profonde qu'on retrouve dans certaines églises est l'état de coma de leurs membres."
    Case 266
      Msg = "Il est important de se souvenir que l'église est un atelier de travail, et non un dortoir..."
    Case 267
      Msg = "La grande mission de l'église n'est pas seulement de conduire les pécheurs au ciel, mais aussi de conduire les saints hors de leur lit..."
    Case 268
      Msg = "Trop d'églises sont devenues de simples points de distribution d'aspirines religieuses..."
    Case 269
      Msg = "Ce dont l'église a besoin, c'est plus de corne aux mains de ses membres, et moins de corne autour de leur coeur..."
    Case 270
      Msg = "Nous avons besoin de l'église, l'église a besoin de nous, et le monde a besoin des deux."
    Case 271
      Msg = "Un chrétien doit vivre de façon à ne pas faire partie du problème de notre société, et à plutôt faire partie de la solution."
    Case 272
      Msg = "Un chrétien n'est pas nécessairement un individu meilleur qu'un autre, mais bien un individu meilleur que ce qu'il serait s'il n'était pas chrétien."
    Case 273
      Msg = "Certains chrétiens veulent être comptés du nombre, sans que l'on puisse compter sur eux."
    Case 274
      Msg = "Aucun vêtement ne convient mieux à un chrétien que le manteau de l'humilité."
    Case 275
      Msg = "Dieu n'est pas uniquement une aide précieuse quand nous sommes dans le pétrin, mais aussi une aide précieuse pour nous éviter d'être dans le pétrin."
    Case 276
      Msg = "Certaines personnes sont prêtes à faire n'importe quoi pour devenir chrétiennes, sauf abandonner leurs péchés."
    Case 277
      Msg = "Il n'est pas sage d'engager la lutte avec un cochon. Vous et le cochon en sortiriez salis, sauf que le cochon, lui, y prendrait plaisir."
    Case 278
      Msg = "Plus une église s'éloigne de la religion, plus il lui faut de crème glacée et de gâteau pour lui permettre de survivre."
    Case 279
      Msg = "Il est plus simple de poser une question stupide que de réparer une erreur stupide."
    Case 280
      Msg = "L'église a besoin de plus d'ouvriers, et moins de contremaîtres..."
    Case 281
      Msg = "Le monde n'a pas besoin de plus de christianisme, mais plutôt de plus de chrétiens pratiquant le christianisme."
    Case 282
      Msg = "Le diable ne se lasse pas de bercer doucement le chrétien qui dort."
    Case 283
      Msg = "Si nous étions arrêtés et accusés d'être chrétiens, y aurait-il assez de preuves pour nous inculper?"
    Case 284
      Msg = "Un vrai chrétien est aussi scandalisé par ses propres péchés que par ceux de son prochain, sinon plus."
    Case 285
      Msg = "Il est bien d'être chrétien et de le savoir, mais il est préférable d'être chrétien et de le montrer."
    Case 286
      Msg = "Trop de soldats chrétiens fraternisent avec l'ennemi."
    Case 287
      Msg = "Aucun chrétien n'est assez fort pour porter à la fois une croix et un préjugé."
    Case 288
      Msg = "Un coeur par lequel Jésus aime, une voix par laquelle Il parle, une main par laquelle Il aide: voilà ce qu'est un chrétien."
    Case 289
      Msg = "Le chrétien est comme un épi de blé: plus il porte du bon grain, plus il incline la tête."
    Case 290
      Msg = "Personne n'est un chrétien parce qu'il va à l'église, pas plus qu'il n'est un veau parce qu'il boit du lait..."
    Case 291
      Msg = "Le christianisme n'est pas seulement une façon de parler, c'est aussi et avant tout une façon de marcher."
    Case 292
      Msg = "La véritable expression du christianisme n'est pas un soupir, mais une chanson."
    Case 293
      Msg = "Si nous voulons prendre la défense du christianisme, mettons-le en pratique."
    Case 294
      Msg = "Si notre christianisme ne nous amène pas à relever nos manches, il s'agit alors d'une contrefaçon."
    Case 295
      Msg = "Certains considèrent leur religion comme un genre de police d'assurance dont ils ne bénéficieront qu'au moment du décès..."
    Case 296
      Msg = "Le christianisme nous aide à faire face à la musique, même lorsque nous n'aimons pas la mélodie."
    Case 297
      Msg = "Jésus était un enfant qui en savait plus que Ses parents... et pourtant Il leur obéissait."
    Case 298
      Msg = "Le vrai chrétien garde les deux pieds sur terre dans ce monde qui, lui, est tombé sur la tête."
    Case 299
      Msg = "Un chrétien est celui qui rend plus facile à autrui de croire en Dieu."
    Case 300
      Msg = "Un chrétien tiède est excellent pour réchauffer les bancs d'église, mais médiocre pour ce qui est de réchauffer le coeur d'autrui."
    Case 301
      Msg = "La confiance mal placée est rarement retrouvée."
    Case 302
      Msg = "La confiance est ce sentiment qui nous habite avant que nous saisissions pleinement la gravité de la situation..."
    Case 303
      Msg = "Un bon dirigeant inspire les hommes à avoir confiance en lui. Un excellent dirigeant inspire les hommes à avoir confiance en eux-mêmes."
    Case 304
      Msg = "Contrairement à l'insensé, l'homme sage ne se laisse pas troubler par ce qu'il ne comprend pas."
    Case 305
      Msg = "Rien ne sème plus la confusion que celui qui donne de bons conseils tout en présentant un mauvais exemple."
    Case 306
      Msg = "Avec un monde aussi submergé par la confusion, on ne se surprend pas de voir un nouveau-né pleurer si fort lorsqu'il y vient."
    Case 307
      Msg = "Un caractère solide n'est jamais érigé sur une conscience négligée."
    Case 308
      Msg = "Chez certaines personnes, une conscience tranquille n'est rien d'autre qu'une pauvre mémoire."
    Case 309
      Msg = "La conscience est comme un bébé. Elle doit dormir si nous voulons aussi pouvoir le faire."
    Case 310
      Msg = "La ligne est souvent occupée lorsque la conscience à quelque chose à dire."
    Case 311
      Msg = "L'orgueil n'est souvent qu'une compensation pour l'infériorité."
    Case 312
      Msg = "L'homme qui ne croit qu'en lui-même vit décidément dans un bien petit monde."
    Case 313
      Msg = "Attention aux grands discours: les wagons vides s'avèrent les plus bruyants sur les rails."
    Case 314
      Msg = "Celui qui tombe en amour avec lui-même n'aura aucun rival."
    Case 315
      Msg = "Dieu n'a pas désiré que nous nous tapions nous-mêmes dans le dos. S'Il l'avait voulu, notre squelette aurait été conçu différemment..."
    Case 316
      Msg = "Une personne qui pense trop de choses d'elle-même ne pense pas assez."
    Case 317
      Msg = "Sauter aux conclusions est une dangereuse forme d'acrobatie mentale."
    Case 318
      Msg = "Creuser à la recherche des faits est un meilleur exercice mental que sauter aux conclusions..."
    Case 319
      Msg = "Confesser ses péchés n'est pas un substitut pour les abandonner."
    Case 320
      Msg = "Certaines personnes ont l'esprit tellement ouvert qu'il semble que leur cerveau ait fui par le trou."
    Case 321
      Msg = "Cessons de nous plaindre. La roue qui grince le plus est vite remplacée."
    Case 322
      Msg = "Lorsque nous nous plaignons de raideurs dans le cou, ne serait-ce pas parce que nous regardons trop souvent en arrière?"
    Case 323
      Msg = "Avant de trouver des fautes chez autrui, arrêtons-nous et comptons jusqu'à dix... de nos propres fautes!"
    Case 324
      Msg = "Dans chaque hôpital, il y a deux sortes de patients: ceux qui sont gravement malades, et ceux qui se plaignent de la mauvaise qualité de la nourriture."
    Case 325
      Msg = "La combinaison d'un esprit étroit et d'une grande bouche est la source de nombreux soucis."
    Case 326
      Msg = "Les compliments sont comme le parfum: il faut les humer, et non les avaler."
    Case 327
      Msg = "Le compromis est toujours inacceptable lorsqu'il signifie le sacrifice d'un principe."
    Case 328
      Msg = "Un vieil ami représente encore la plus précieuse antiquité que nous puissions avoir."
    Case 329
      Msg = "L'homme qui dit s'être fait lui-même semble invariablement admirer son créateur..."
    Case 330
      Msg = "La vantardise est la seule maladie connue qui rend tout le monde malade sauf celui qui en est atteint."
    Case 331
      Msg = "Bien des gens exigeant une place à la première rangée du club de nuit, cherchent à rééquilibrer le tout en prenant le dernier banc à l'arrière de l'église."
    Case 332
      Msg = "Bien des églises acquièrent davantage de nouveaux membres par le jeu des générations que par l'effet de la regénération."
    Case 333
      Msg = "Les membres d'église sont des actionnaires, et non des réactionnaires..."
    Case 334
      Msg = "Le vernis de la civilisation est si mince que, bien souvent, il disparaît avec un peu d'alcool..."
    Case 335
      Msg = "Il semble bien que le sens commun n'est pas aussi commun qu'on le dit..."
    Case 336
      Msg = "Le gros bon sens n'est rien d'autre que le génie portant des vêtements de travail."
    Case 337
      Msg = "Le prix d'une chose n'a parfois aucune commune mesure avec sa valeur."
    Case 338
      Msg = "La chance est difficile à prévoir. Il semble néanmoins que plus nous travaillons, plus nous sommes chanceux."
    Case 339
      Msg = "Certains disent que la fin justifie les moyens. Pendant ce temps, ici-bas, certains ont la faim, et d'autres ont les moyens..."
    Case 340
      Msg = "Certains se plaignent que Dieu ait mis des épines sur les roses, alors que d'autres louent Dieu d'avoir mis des roses sur les épines."
    Case 341
      Msg = "Quiconque croit qu'il y a actuellement pénurie de petite monnaie n'a pas été récemment à l'église..."
    Case 342
      Msg = "Si nous investissions autant d'énergie dans notre travail que dans notre église, combien de temps resterions-nous à l'emploi de notre entreprise?"
    Case 343
      Msg = "Le monde à son pire nécessite l'église à son mieux."
    Case 344
      Msg = "Personne n'est trop mauvais pour aller à l'église, ni trop bon pour ne pas y aller."
    Case 345
      Msg = "Une raison pour laquelle il est dur de convaincre un homme d'aller à l'église est que les hommes ne s'intéressent pas à ce que portent les autres hommes."
    Case 346
      Msg = "Un service religieux n'est pas un genre de convention à laquelle une famille envoie un délégué comme représentant..."
    Case 347
      Msg = "Si vous voulez connaître tous les problèmes d'une église, demandez à quelqu'un qui n'y va pas depuis des mois..."
    Case 348
      Msg = "L'objet le plus dispendieux que l'on peut trouver dans une église est un banc vide."
    Case 349
      Msg = "Bien des gens vont à l'église. Bien peu y vont pour adorer Dieu."
    ' Last entry of this loader. PensNo 351 goes to LoadPensee2 instead.
    Case 350
      Msg = "Aller «religieusement» à l'église ne devrait pas uniquement signifier «régulièrement» mais aussi «respectueusement»."
    End Select
  End Sub
  ''' <summary>
  ''' Holds entries 351 to 700. Same contract as LoadPensee1: it reads PensNo and writes Msg only.
  ''' </summary>
  Public Sub LoadPensee2()
    ' Subtracting 350 maps PensNo 351 to 700 onto cases 1 to 350; for example, PensNo 417 becomes
    ' Case 67. A PensNo of 350 or less gives 0 or below, matches nothing, and leaves Msg
    ' unchanged.
    Select Case PensNo - 350
    ' Case 1 here belongs to PensNo 351.
    Case 1
      Msg = "Les petits esprits sont les premiers à critiquer les grandes idées."
    Case 2
      Msg = "Que faire de la critique? Si elle est non fondée, ignorons-la. Injuste, restons calmes. Teintée d'ignorance, sourions. Justifiée, tirons-en leçon."
    Case 3
      Msg = "Nous ne pouvons empêcher les gens de critiquer... mais nous pouvons les faire paraître stupides de l'avoir fait."
    Case 4
      Msg = "Si nous craignons la critique, nous mourrons sans avoir accompli quoi que ce soit."
    Case 5
      Msg = "Ne prenons point garde à celui qui tente de nous diminuer. Il cherche simplement à nous ramener à sa propre taille."
    Case 6
      Msg = "Personne ne peut faire un imbécile d'un autre individu si celui-ci n'est pas le bon matériel pour cet ouvrage."
    Case 7
      Msg = "Les choses que les gens désirent le plus savoir sont généralement des choses qui ne les concernent pas."
    Case 8
      Msg = "Vivons de façon à ce que, lorsque la mort viendra, ceux qui pleureront seront plus nombreux que ceux qui se réjouiront."
    Case 9
      Msg = "Il n'y a rien de mal à ce que les gens possèdent des richesses. Le problème débute lorsque les richesses possèdent les gens."
    Case 10
      Msg = "Puisque nous savons que «le salaire du péché c'est la mort», ne devrions-nous pas quitter cet «emploi» avant d'arriver au jour de paie?"
    Case 11
      Msg = "Le courage de parler doit être jumelé à la sagesse d'écouter."
    Case 12
      Msg = "Le courage n'est pas l'absence de peur, mais la maîtrise de celle-ci."
    Case 13
      Msg = "Le test du courage prend place lorsque nous faisons partie de la minorité. Le test de la tolérance prend place lorsque nous faisons partie de la majorité."
    Case 14
      Msg = "Soyons aimables avec les autres pendant notre ascension, car nous pourrions les croiser de nouveau pendant notre descente..."
    Case 15
      Msg = "La courtoisie ne coûte rien, et pourtant ce qu'elle procure est inestimable."
    Case 16
      Msg = "La véritable valeur d'une personne est déterminée par ce qu'elle vaudrait si elle perdait soudain toute sa fortune matérielle."
    Case 17
      Msg = "La critique est semblable à la dynamite: elle a sa place, cependant elle ne devrait être utilisée que par les experts."
    Case 18
      Msg = "La critique devrait toujours laisser l'individu avec l'impression qu'on lui est venu en aide."
    Case 19
      Msg = "Jeter de la boue à autrui n'a d'autre résultat que de salir ses propres mains."
    Case 20
      Msg = "Ceux qui peuvent font. Ceux qui ne peuvent pas critiquent."
    Case 21
      Msg = "L'art de maintenir de captivantes conversations consiste à dire aux gens un peu moins que ce qu'ils désirent savoir."
    Case 22
      Msg = "L'art de la conversation n'est pas seulement de dire la bonne chose au bon moment, mais aussi de ne pas dire la mauvaise chose au moment le plus tentant."
    Case 23
      Msg = "Rien n'abaisse plus le niveau de la conversation que de hausser la voix."
    Case 24
      Msg = "La différence entre un préjugé et une conviction est que l'on peut expliquer une conviction sans se mettre en colère."
    Case 25
      Msg = "Une conviction est cette remarquable qualité que l'on retrouve en soi, et que l'on appelle entêtement chez les autres..."
    Case 26
      Msg = "Un esprit ouvert est parfois trop poreux pour retenir une conviction."
    Case 27
      Msg = "Personne ne peut fredonner une symphonie de manière satisfaisante. Il faut un orchestre pour la jouer."
    Case 28
      Msg = "Un casse-tête peut renfermer des centaines de morceaux. Pourtant si un seul venait à manquer, tout le tableau en souffrirait."
    Case 29
      Msg = "Il semblerait que le nombre de jumeaux soit plus élevé que jamais. Peut-être que les nouveaux-nés n'ont plus le courage de venir seuls en ce bas monde..."
    Case 30
      Msg = "Le véritable test du courage moral est la capacité d'ignorer une insulte."
    Case 31
      Msg = "Si nous ne pouvons exprimer de la gratitude pour ce que nous avons reçu, soyons reconnaissants pour ce à quoi nous avons échappé."
    Case 32
      Msg = "Lorsque nous pouvons penser à hier sans regret, et à demain sans crainte, nous sommes près du point de contentement total."
    Case 33
      Msg = "Il faut savoir se contenter de ce que nous avons, mais jamais de ce que nous sommes."
    Case 34
      Msg = "Il est peut-être difficile d'être satisfait lorsqu'on a peu, mais c'est encore plus difficile lorsqu'on a trop."
    Case 35
      Msg = "Le secret du contentement est de savoir apprécier ce que l'on a, et de pouvoir perdre tout intérêt pour les choses inaccessibles."
    Case 36
      Msg = "Pour atteindre le contentement, imaginons notre bonheur si, après avoir perdu tout ce que nous avons maintenant, nous le retrouvions!"
    Case 37
      Msg = "La patience, la tolérance et le bon sens sont les amis du contentement."
    Case 38
      Msg = "Les gens les plus heureux sont ceux qui sont trop occupés pour déterminer s'ils sont heureux ou pas."
    Case 39
      Msg = "Le bonheur est dans notre coeur, et non dans les circonstances."
    Case 40
      Msg = "Certaines personnes ne disent jamais de mal au sujet des défunts... et ne disent jamais de bien au sujet des vivants."
    Case 41
      Msg = "Le meilleur tranquillisant est encore une bonne conscience."
    Case 42
      Msg = "Souvent, lorsqu'une personne croit que son esprit s'élargit, c'est seulement sa conscience qui rétrécit."
    Case 43
      Msg = "Nous devrions être plus attentifs à ce que notre conscience murmure qu'à ce que les gens crient."
    Case 44
      Msg = "Une conscience est un guide sûr seulement lorsque Dieu est le guide de cette conscience."
    Case 45
      Msg = "Bien des gens suivent leur conscience comme on suit un baril: en la poussant devant eux pour lui faire suivre le chemin qu'ils veulent."
    Case 46
      Msg = "La conscience ne puise pas ses lignes de conduite dans un sondage d'opinion."
    Case 47
      Msg = "Tant que notre conscience est notre amie, ne nous inquiétons pas de nos ennemis."
    Case 48
      Msg = "Plusieurs personnes ont dressé leur conscience comme un chien, lui enseignant de s'étendre et de faire le mort..."
    Case 49
      Msg = "Le monde se porterait nettement mieux si les gens accordaient autant d'attention à leur conscience qu'à l'opinion de leur entourage."
    Case 50
      Msg = "Le monde est fait de preneurs et de donneurs. Les preneurs mangent peut-être mieux, mais les donneurs dorment mieux."
    Case 51
      Msg = "Le devoir nous fait faire les choses bien, mais l'amour nous les fait faire merveilleusement."
    Case 52
      Msg = "Il y a trop de gens criant pour la défense de leurs droits qui deviennent tout à coup absents lors de la reconnaissance de leurs devoirs..."
    Case 53
      Msg = "La croix est plus facile à porter qu'à traîner."
    Case 54
      Msg = "L'enthousiasme est contagieux. Le manque d'enthousiasme aussi."
    Case 55
      Msg = "Apprenons à défendre les choses que nous défendons avec le zèle que nous avons lorsque nous nous opposons aux choses auxquelles nous sommes opposés."
    Case 56
      Msg = "Un sage a dit que l'enthousiasme n'est que la foi avec des cannes de conserve attachées à sa cheville."
    Case 57
      Msg = "Il existe deux sortes d'électeur: la personne sensée qui vote pour votre candidat... et tous les autres imbéciles qui votent à tort et à travers!"
    Case 58
      Msg = "Parfois, la contemplation ne suffit pas. Il est impossible de dire dans quelle direction le train voyageait simplement à regarder les rails."
    Case 59
      Msg = "Le meilleur conseil que nous puissions obtenir provient de quelqu'un ayant commis la même erreur."
    Case 60
      Msg = "L'étude de la Bible est un cours avancé dans la plus riche bibliothèque d'expériences humaines."
    Case 61
      Msg = "Nourrissons notre foi, et nos doutes crèveront de faim."
    Case 62
      Msg = "L'espoir met notre foi au travail, au moment où douter serait tellement plus facile."
    Case 63
      Msg = "Ne soyons pas attristés de voir que nos rêves ne deviennent pas réalité. Et soyons reconnaissants que nos cauchemars, eux aussi, ne deviennent pas réalité."
    Case 64
      Msg = "Si nous voulons que nos rêves deviennent réalité, ne dormons pas plus que nécessaire."
    Case 65
      Msg = "Une maison est faite de murs et de poutres, alors qu'un foyer est fait d'amour et d'espoir."
    Case 66
      Msg = "Entre le rêve de demain et le regret d'hier, on retrouve l'occasion d'aujourd'hui."
    ' This exact sentence is also Case 46 of LoadPensee1 (PensNo 46). The used marks track
    ' numbers, not text, so both can be shown in one session.
    Case 67
      Msg = "Nous pouvons faire tout ce que nous devons faire."
    Case 68
      Msg = "Dieu ne nous confie jamais une tâche sans nous donner le temps et les ressources nécessaires afin de l'accomplir."
    Case 69
      Msg = "Bien des gens gaspillent plus de temps à essayer d'éviter une tâche qu'il serait requis pour l'accomplir."
    Case 70
      Msg = "La meilleure façon de se débarrasser d'une tâche déplaisante est de l'accomplir sans délai."
    Case 71
      Msg = "Si la moitié de nos désirs étaient satisfaits, il est probable que nos problèmes doubleraient."
    Case 72
      Msg = "Si nous pouvions botter le derrière du responsable de la plupart de nos problèmes, nous ne pourrions plus nous asseoir pendant au moins une semaine..."
    Case 73
      Msg = "Les gens se plongent dans de grands problèmes lorsqu'ils décident qu'ils peuvent très bien prendre leur vie en main sans l'aide de Dieu."
    Case 74
      Msg = "Bien des problèmes originent du fait que des travailleurs ne pensent pas et que des penseurs ne travaillent pas."
    Case 75
      Msg = "L'art de la diplomatie consiste à ne rien dire mais de façon aimable."
    Case 76
      Msg = "La seule façon de régler un désaccord est de déterminer ce qui est vrai, et non qui dit vrai."
    Case 77
      Msg = "L'expression de soi est bien. La maîtrise de soi est mieux."
    Case 78
      Msg = "Bien des gens envient les personnes aisées, mais il faut se souvenir que le veau gras n'est pas aussi chanceux qu'il en a l'air."
    Case 79
      Msg = "Lorsque dans le doute, disons la vérité."
    Case 80
      Msg = "Ne mettons pas un point d'interrogation là où Dieu a mis un point final."
    Case 81
      Msg = "L'échelle de la vie a bien des échardes, mais on ne le réalise vraiment que lorsqu'on commence à glisser vers le bas."
    Case 82
      Msg = "Il est facile d'avoir une personnalité équilibrée. Il s'agit d'oublier nos problèmes aussi aisément que nous oublions nos bénédictions."
    Case 83
      Msg = "Celui qui ne prie pas pendant que le soleil brille, ne saura pas comment prier lorsque les nuages apparaîtront."
    Case 84
      Msg = "La prière peut nous garder hors des problèmes bien plus facilement qu'elle peut nous en sortir."
    Case 85
      Msg = "Les problèmes sont comme des bébés: plus on les nourrit, plus ils grandissent."
    Case 86
      Msg = "Les problèmes sont généralement produits par ceux qui ne produisent rien d'autre."
    Case 87
      Msg = "Nous aurons des problèmes tant que nous continuerons d'accepter que le meilleur professeur soit moins payé que le pire entraîneur de sport professionnel."
    Case 88
      Msg = "L'expérience est peut-être le meilleur professeur, mais le coût de ce type d'enseignement est particulièrement élevé..."
    Case 89
      Msg = "Si nous voulons savoir qui est responsable pour la plupart de nos problèmes, il s'agit de regarder simplement dans le miroir."
    Case 90
      Msg = "Peut-être Dieu permet-Il à certaines personnes de rencontrer des difficultés car c'est alors seulement qu'elles pensent à Lui."
    Case 91
      Msg = "Il y a effectivement une place où nous pouvons arriver plus tôt grâce à nos inquiétudes: le cimetière."
    Case 92
      Msg = "Les mots aimables sont éternels... oui, mais sans actions aimables, ils ont l'air plutôt mal en point..."
    Case 93
      Msg = "De petites actions accomplies valent mieux que de grandes actions planifiées."
    Case 94
      Msg = "Mieux qu'une pensée aimable est un mot aimable. Et mieux que ces deux est une action aimable."
    Case 95
      Msg = "Il faut aborder une difficulté au premier coup d'oeil, car plus on la regarde, plus elle nous semble énorme."
    Case 96
      Msg = "La montagne la plus difficile à gravir est celle que l'on s'est créé à partir d'un monticule."
    Case 97
      Msg = "Restons calmes face aux choses que nous ne pouvons changer, et aussi face aux choses que nous pouvons changer."
    Case 98
      Msg = "La meilleure façon de se sortir d'une difficulté est encore de passer au travers."
    Case 99
      Msg = "L'esprit est semblable à un parachute: il ne fonctionne que s'il est ouvert."
    Case 100
      Msg = "Malgré toutes les douleurs et tous les problèmes, la vie demeure encore la meilleure alternative."
    Case 101
      Msg = "Le défunt ne peut avoir plus belle épitaphe que celle qu'il aura inscrite dans le coeur de ses amis."
    Case 102
      Msg = "Si nous étions quelqu'un d'autre, aimerions-nous être un de nos amis?"
    Case 103
      Msg = "Un ami loyal est celui qui prend notre défense même si nous ne sommes pas là."
    Case 104
      Msg = "Certains amis sont comme notre ombre... nous ne les voyons que lorsqu'il fait soleil."
    Case 105
      Msg = "La réputation d'un homme est un mélange de ce que ses amis, ses ennemis et ses connaissances disent de lui lorsqu'il n'est pas là."
    Case 106
      Msg = "Les abeilles ne peuvent à la fois piquer et faire du miel."
    Case 107
      Msg = "La meilleure façon de nous assurer de l'amitié de quelqu'un est de ne rien faire pour nous en assurer."
    Case 108
      Msg = "Une amitié brisée peut être réparée, mais les fissures risquent de demeurer visibles."
    Case 109
      Msg = "Nous pouvons tendre vers autrui la main de l'amitié, mais nous ne pouvons le forcer à la saisir."
    Case 110
      Msg = "L'amitié cimentée par le péché ne peut tenir longtemps."
    Case 111
      Msg = "Ne craignons pas le lendemain. Dieu S'y trouve déjà."
    Case 112
      Msg = "Ne laissons pas le futur nous effrayer. Après tout, nous n'y faisons face qu'un petit morceau à la fois."
    Case 113
      Msg = "Les hommes aux poings fermés ne peuvent échanger une poignée de main."
    Case 114
      Msg = "Il peut sembler étrange de se faire dire qu'il faut aimer ses ennemis quand on traite déjà très mal ses amis."
    Case 115
      Msg = "Nous nous faisons davantage d'ennemis par ce que nous disons, que d'amis par ce que nous faisons."
    Case 116
      Msg = "La meilleure recette pour se faire des amis est d'en être un bon soi-même."
    Case 117
      Msg = "Un véritable ami nous réchauffe par sa présence, montre sa confiance par ses secrets, se souvient de nous dans ses prières."
    Case 118
      Msg = "Un vrai ami chantera avec nous joyeusement au sommet de la montagne, et marchera silencieusement à nos côtés alors que nous descendons dans la vallée."
    Case 119
      Msg = "Nous gagnerons davantage d'amis avec nos oreilles qu'avec notre bouche."
    Case 120
      Msg = "Un vrai ami est celui qui, alors que l'on a fait un fou de soi, n'a pas l'impression qu'il s'agit là d'une oeuvre permanente..."
    Case 121
      Msg = "Certaines personnes demandent à Dieu de conduire leur vie... puis s'accrochent fermement au volant."
    Case 122
      Msg = "L'enthousiasme sans la connaissance produit le fanatisme."
    Case 123
      Msg = "Le fanatisme consiste à redoubler d'effort alors que l'on a oublié quel était l'objectif de départ."
    Case 124
      Msg = "Le fanatisme est un feu trompeur prenant naissance dans un esprit surchauffé."
    Case 125
      Msg = "C'est en regardant agir ses adolescents qu'un parent en arrive à remettre en question le bien-fondé des lois de l'hérédité..."
    Case 126
      Msg = "Un fanatique est celui qui agit comme il croit que Dieu agirait s'Il connaissait aussi tous les faits."
    Case 127
      Msg = "Qui est le plus idiot? L'enfant qui a peur du noir, ou l'adulte qui a peur de la lumière?"
    Case 128
      Msg = "Si nous craignons que les gens ne l'apprennent, ne le faisons pas."
    Case 129
      Msg = "Celui qui redoute son passé peut avoir raison de redouter aussi son futur."
    Case 130
      Msg = "La crainte du futur est un gaspillage du présent."
    Case 131
      Msg = "La foi authentique assure, rassure, et endure."
    Case 132
      Msg = "La foi nous donne le courage d'affronter le présent avec confiance, et le futur avec espérance."
    Case 133
      Msg = "Il y a mille façons de plaire à Dieu, mais aucune sans la foi."
    Case 134
      Msg = "Certains n'ont pas la foi assez forte pour les amener à l'église, mais ils croient qu'elle sera assez forte pour les amener au paradis..."
    Case 135
      Msg = "La foi est ce vent qui souffle dans les voiles du vaisseau de notre espoir pour le mener à bonne destination."
    Case 136
      Msg = "La foi et la peur naviguent dans le port de notre esprit, mais seule la foi devrait obtenir l'autorisation de jeter l'ancre."
    Case 137
      Msg = "La réflexion nous amènera au pied de la montagne. La foi nous conduira jusqu'au sommet."
    Case 138
      Msg = "La frayeur faiblit face à la forteresse de la foi."
    Case 139
      Msg = "Lorsque nous faisons tout ce que nous pouvons faire, Dieu fera tout ce que nous ne pouvons pas faire."
    Case 140
      Msg = "Dieu fait une promesse. La foi y croit, l'espoir l'anticipe, la patience l'attend calmement."
    Case 141
      Msg = "S'il est vrai que l'expérience est le meilleur professeur, alors nous sommes de bien piètres élèves."
    Case 142
      Msg = "Le sage apprend de l'expérience des autres. L'homme ordinaire apprend de sa propre expérience. L'idiot n'apprend de l'expérience de personne."
    Case 143
      Msg = "L'expérience est le meilleur professeur... et considérant ses honoraires, il se doit de l'être."
    Case 144
      Msg = "Non seulement l'expérience est-elle un professeur dispendieux, mais en plus, au moment où on sort de son école, la vie est terminée."
    Case 145
      Msg = "Une seule épine d'expérience vaut un plein rosier d'avertissements."
    Case 146
      Msg = "Certaines personnes parlent par expérience. D'autres, par expérience, ne parlent pas."
    Case 147
      Msg = "L'expérience est souvent ce que nous obtenons lorsque nous attendions quelque chose d'autre."
    Case 148
      Msg = "L'expérience est une forme de connaissance acquise de deux façons: en faisant... et en étant fait!"
    Case 149
      Msg = "Lorsque nous payons pour l'expérience, soyons certains de bien conserver la facture."
    Case 150
      Msg = "S'arrêter au troisième but n'augmente pas plus le pointage que d'être retiré au bâton."
    Case 151
      Msg = "Nous sommes semblables à la bête lorsque nous tuons, semblables à l'homme lorsque nous jugeons, semblables à Dieu lorsque nous pardonnons."
    Case 152
      Msg = "Si Dieu nous semble si loin, qui donc s'est éloigné de l'autre?"
    Case 153
      Msg = "Dieu prend soin des gens par l'intermédiaire des gens."
    Case 154
      Msg = "Dieu parle encore et toujours à ceux qui prennent le temps d'écouter."
    Case 155
      Msg = "Parfois, une nation décide d'abolir Dieu. Heureusement, Dieu est plus tolérant..."
    Case 156
      Msg = "Si nous gardons Dieu à l'extérieur, c'est que quelque chose ne va pas à l'intérieur."
    Case 157
      Msg = "Nous aimerions découvrir plus de choses sur les autres mondes, alors que nous avons peine à comprendre ce qui se passe ici-bas."
    Case 158
      Msg = "Le principal problème de Dieu concernant les ouvriers dans Sa moisson, c'est l'absentéisme."
    Case 159
      Msg = "Dieu n'est jamais plus loin de nous que la distance d'une simple prière."
    Case 160
      Msg = "Dieu vient souvent nous rendre visite, mais la plupart du temps, nous ne sommes pas à la maison."
    Case 161
      Msg = "L'homme est semblable à un clou. Pour être utile, il doit avoir une bonne tête et être orienté dans la bonne direction."
    Case 162
      Msg = "Il ne suffit pas de faire du progrès. Il faut aussi s'assurer que l'on progresse dans la bonne direction."
    Case 163
      Msg = "Le progrès est peu relié à la vitesse, mais beaucoup à la direction."
    Case 164
      Msg = "Un homme a trois noms: son nom de famille, transmis par hérédité; son prénom, choisi par ses parents; et le nom qu'il se fera pour lui-même au cours de sa vie."
    Case 165
      Msg = "Accordez de l'autorité à certaines personnes, et elles croîtront. Accordez-en d'autres, et elles enfleront."
    Case 166
      Msg = "Trop de gens sont à court d'idées bien avant d'être à court de mots."
    Case 167
      Msg = "Personne ne peut devenir chrétien à ses propres conditions."
    Case 168
      Msg = "Trop de conférenciers épuisent leur auditoire avant d'épuiser leur sujet."
    Case 169
      Msg = "Nous pouvons acheter l'éducation, mais la sagesse est un don de Dieu."
    Case 170
      Msg = "Il y a une chose pour laquelle nous devrions être reconnaissants envers Dieu: seul Lui et nous connaissons les faits nous concernant."
    Case 171
      Msg = "Nous nous faisons un train de vie par ce que nous gagnons, mais nous nous faisons une vie par ce que nous donnons."
    Case 172
      Msg = "Il vaut mieux donner que prêter. De toute manière, le coût est pratiquement le même."
    Case 173
      Msg = "Dieu ne regarde pas la quantité des dons, mais plutôt la qualité du donneur."
    Case 174
      Msg = "Notre générosité est le meilleur thermomètre de notre amour."
    Case 175
      Msg = "Suivre le chemin de moindre résistance: voilà ce qui tord le cours des rivières... et le caractère des hommes."
    Case 176
      Msg = "Nous ne voyons jamais la cible qu'un homme vise dans la vie. Nous ne voyons que la cible qu'il atteint."
    Case 177
      Msg = "Celui qui ne va nulle part est certain qu'il atteindra sa destination."
    Case 178
      Msg = "Nous pouvons tous tirer un coup parfait si nous tirons d'abord puis traçons la cible ensuite."
    Case 179
      Msg = "Peu de gens optent délibérément pour le mal, plutôt que le bien. Le choix se fait généralement entre ce que nous voulons faire et ce que nous devons faire."
    Case 180
      Msg = "Avant de suivre un leader, il serait sage de vérifier s'il fait route dans la bonne direction."
    Case 181
      Msg = "Un mensonge peut prendre soin du présent, mais il n'a pas d'avenir."
    Case 182
      Msg = "Lors de votre dernier échec, avez-vous cessé d'essayer parce que vous avez échoué, ou avez-vous échoué parce que vous avez cessé d'essayer?"
    Case 183
      Msg = "Pourquoi s'inquiéter pour le futur alors que beaucoup d'entre nous ont peine à gérer le présent?"
    Case 184
      Msg = "Ne nous inquiétons pas de ce qui nous attend. Allons aussi loin que nous pouvons, et de là nous verrons mieux ce qu'il y a plus loin encore."
    Case 185
      Msg = "Celui qui ne donne que lorsqu'on lui a demandé a attendu trop longtemps."
    Case 186
      Msg = "La sagesse permet d'être économe sans être avare, et d'être généreux sans être dépensier."
    Case 187
      Msg = "Béni soit celui qui donne sans se souvenir, et qui reçoit sans oublier."
    Case 188
      Msg = "Où il n'y a pas d'intérêt, c'est qu'il n'y a pas eu d'investissement."
    Case 189
      Msg = "Il nous faut enlever Dieu de la liste de charité et Le placer sur la liste de paie."
    Case 190
      Msg = "Ne donnons pas du dessus de la bourse, mais du fond du coeur."
    Case 191
      Msg = "Le commérage est un ouragan qui a causé le naufrage de bien des amitiés."
    Case 192
      Msg = "Nous dépensons beaucoup de temps à rêver à l'avenir, sans réaliser qu'un peu de celui-ci nous arrive à chaque jour."
    Case 193
      Msg = "Mieux vaut construire l'avenir que vernir le passé."
    Case 194
      Msg = "Le futur est le temps où les gens souhaiteront avoir fait toutes les choses qu'ils ne veulent pas faire maintenant."
    Case 195
      Msg = "Nous construisons notre futur par la meilleure utilisation de notre présent."
    Case 196
      Msg = "Quel que soit notre passé, nous avons toujours devant nous un avenir sans tache."
    Case 197
      Msg = "Quand tout est perdu, il nous reste toujours notre avenir."
    Case 198
      Msg = "Nous ne pourrons avoir un meilleur lendemain si, aujourd'hui, nous passons tout notre temps à penser à hier."
    Case 199
      Msg = "Il n'y a pas d'avenir dans quelque emploi que ce soit. L'avenir est plutôt dans la personne qui occupe l'emploi."
    Case 200
      Msg = "Nous ne connaissons peut-être pas ce que l'avenir nous réserve, mais nous connaissons Celui qui tient l'avenir en réserve."
    Case 201
      Msg = "La sympathie est le résultat de penser avec son coeur."
    Case 202
      Msg = "La sympathie est la clé qui ouvre le coeur d'autrui."
    Case 203
      Msg = "Si nous voulons habiter dans la maison où «il y a plusieurs demeures», il nous faut réserver dès maintenant."
    Case 204
      Msg = "La distance entre la terre et le ciel n'est pas tant une question d'altitude qu'une question d'attitude."
    Case 205
      Msg = "Règle générale, les porteurs de couronne dans le royaume des cieux auront été des porteurs de croix ici-bas."
    Case 206
      Msg = "La vie éternelle est une aubaine, quel qu'en soit le coût."
    Case 207
      Msg = "La meilleure place pour trouver une main aidante devrait être au bout de notre bras."
    Case 208
      Msg = "Il est bien de se souvenir que lorsqu'on aide quelqu'un à gravir une colline, on se retrouve soi-même un peu plus près de son sommet."
    Case 209
      Msg = "Une bonne façon d'oublier ses problèmes est d'aider les autres à se sortir des leurs."
    Case 210
      Msg = "La personne la plus importante avec qui être honnête, c'est soi-même."
    Case 211
      Msg = "Le durcissement du coeur fait vieillir davantage les gens que le durcissement des artères."
    Case 212
      Msg = "Ce dont l'église a besoin aujourd'hui, c'est plus de corne sur les mains, et moins sur la langue et le coeur."
    Case 213
      Msg = "Quand tout a été dit, souvent rien n'a encore été fait..."
    Case 214
      Msg = "Il n'y a pas meilleur exercice pour le coeur que de se pencher et de relever les autres abattus."
    Case 215
      Msg = "L'un des problèmes de notre société est que les têtes sont remplies de connaissance, mais les coeurs sont vides."
    Case 216
      Msg = "L'endroit le plus solitaire au monde est le coeur humain lorsque l'amour est absent."
    Case 217
      Msg = "Nous ne pouvons toucher le coeur de notre prochain avec autre chose que notre propre coeur."
    Case 218
      Msg = "L'Évangile de Jésus-Christ brise les coeurs durs, mais guérit les coeurs brisés."
    Case 219
      Msg = "Un sourire est le système d'éclairage du visage, et le système de chauffage du coeur."
    Case 220
      Msg = "Ce qui se trouve dans le puits de notre coeur apparaîtra dans le seau de notre bouche."
    Case 221
      Msg = "Nous sommes responsables devant Dieu de devenir ce que Dieu nous a permis de devenir."
    Case 222
      Msg = "Celui qui ne peut se mettre en colère devant le mal, manque en général d'enthousiasme pour faire le bien."
    Case 223
      Msg = "Une façon efficace d'éviter le mal est de garder les yeux sur le bien."
    Case 224
      Msg = "Certains ne peuvent s'empêcher de s'occuper de ce qui ne les regarde pas, soit parce qu'ils ne sont pas occupés, ou parce que rien ne les regarde."
    Case 225
      Msg = "Soyons reconnaissants pour les portes de l'opportunité... et pour les amis qui en gardent les charnières bien huilées."
    Case 226
      Msg = "Les grands esprits ont des objectifs. Les petits esprits n'ont que des souhaits."
    Case 227
      Msg = "Le sentiment de haine est un boomerang qui frappe plus fort celui qui le lance que celui à qui il est lancé."
    Case 228
      Msg = "La haine est un luxe que personne ne peut se payer."
    Case 229
      Msg = "La haine est l'utilisation la moins efficace que l'on peut faire de son esprit."
    Case 230
      Msg = "La haine cause beaucoup plus de tort au contenant qui la renferme qu'à l'objet sur lequel elle est déversée."
    Case 231
      Msg = "La plus sombre ignorance est celle de l'homme qui ignore Dieu."
    Case 232
      Msg = "Ceux qui s'acharnent à trouver des excuses n'ont souvent plus d'énergie pour accomplir quoi que ce soit d'autre."
    Case 233
      Msg = "La loi de Dieu n'est pas plus contraignante que ne l'est un garde-fou au bord d'un précipice."
    Case 234
      Msg = "Pourquoi ne pas confier notre vie à Dieu? Il peut faire davantage avec elle que nous ne le pouvons."
    Case 235
      Msg = "Plusieurs petites prières tout au long du sentier de la vie pourraient nous épargner quelques longues prières en situation d'urgence."
    Case 236
      Msg = "Notre prière doit d'abord signifier quelque chose pour nous, si nous voulons qu'elle signifie quelque chose pour Dieu."
    Case 237
      Msg = "Nous devons vivre près des gens pour connaître leurs problèmes, et près de Dieu pour pouvoir trouver la solution à ces problèmes."
    Case 238
      Msg = "Nos promesses à Dieu doivent nous lier autant que nos promesses à la banque."
    Case 239
      Msg = "Pratiquer la psychiatrie sans la foi en Dieu est semblable à rencontrer un homme affamé et lui donner un cure-dent."
    Case 240
      Msg = "Dieu désire des fruits spirituels, et non des légumes religieux."
    Case 241
      Msg = "Dieu nous appelle à participer au match, et non à nous occuper du pointage."
    Case 242
      Msg = "Dieu ne peut aller à la guerre avec une armée de soldats de plomb."
    Case 243
      Msg = "Dieu nous promet un atterrissage en douceur, non un voyage sans histoire."
    Case 244
      Msg = "Les brebis du Seigneur ont parfois un comportement beaucoup trop moutonnier."
    Case 245
      Msg = "Dieu ne permettra jamais qu'une chose ne survienne sans que Lui ou nous ne puissions affronter cette chose."
    Case 246
      Msg = "Notre gratitude envers Dieu devrait être aussi régulière que les battements de notre coeur."
    Case 247
      Msg = "Si deux personnes aiment Dieu, elles ne peuvent se détester l'une l'autre."
    Case 248
      Msg = "Les médecins évaluent la santé physique par l'aspect de la langue. Mais le Grand Médecin évalue la santé spirituelle par les actions de la langue..."
    Case 249
      Msg = "Personne ne peut se tenir tout à fait droit avant d'avoir d'abord plier les genoux devant le Tout-Puissant."
    Case 250
      Msg = "Celui qui lève les yeux vers Dieu ne regarde pas ensuite de haut les gens qui l'entourent."
    Case 251
      Msg = "Le sens de l'humour aide à tolérer le désagréable, à composer avec l'inattendu, et à sourire à travers l'insupportable."
    Case 252
      Msg = "Toute trousse de survie devrait inclure une dose d'humour."
    Case 253
      Msg = "Le sens de l'humour est ce qui nous fait rire devant quelque chose qui nous mettrait dans une colère folle si cette chose nous arrivait."
    Case 254
      Msg = "Restons humbles ou restons silencieux."
    Case 255
      Msg = "Ceux qui s'engagent sur la route de l'humilité ne seront pas incommodés par un lourd trafic."
    Case 256
      Msg = "En général, nous admirons davantage notre prochain après avoir essayé d'accomplir son ouvrage."
    Case 257
      Msg = "Celui qui accomplit les choses qui comptent ne s'arrête généralement pas pour les compter... ni pour les conter!"
    Case 258
      Msg = "C'est lorsque nous nous oublions nous-mêmes que nous réalisons les choses les plus susceptibles d'être remémorées."
    Case 259
      Msg = "Une chose ne va pas en ce bas monde: les hommes."
    Case 260
      Msg = "Tous veulent parler, peu veulent penser, personne ne veut écouter."
    Case 261
      Msg = "Le succès n'est qu'une question de chance... Demandez à quiconque a échoué, vous verrez..."
    Case 262
      Msg = "Nous devrions échanger nos problèmes, puisqu'il semble bien que tout le monde sait comment régler les problèmes des autres..."
    Case 263
      Msg = "Nous prions souvent pour que les circonstances changent, mais rarement pour un changement de notre caractère. Comme c'est bizarre..."
    Case 264
      Msg = "L'inventeur de la gomme à effacer avait très bien saisi l'essence même de la nature humaine."
    Case 265
      Msg = "L'homme a appris à voler comme l'oiseau et à nager comme le poisson. Maintenant, il ne lui reste qu'à apprendre à vivre comme un homme."
    Case 266
      Msg = "L'homme moyen croit qu'il n'est pas l'homme moyen."
    Case 267
      Msg = "Il est plus facile d'aimer l'humanité de façon globale que d'aimer son prochain."
    Case 268
      Msg = "Les mensonges les plus dangereux sont ceux que l'on se raconte à soi-même."
    Case 269
      Msg = "Ceux qui se contentent de suivre ne vont généralement pas plus loin que leur leader."
    Case 270
      Msg = "Aucune loi, aussi rigoureuse qu'elle puisse être, ne rendra vaillant le paresseux, généreux l'avare, honnête l'escroc, et sobre l'ivrogne."
    Case 271
      Msg = "Certains utilisent le langage pour exprimer leur pensée, d'autres pour dissimuler leur pensée, d'autres à la place de penser."
    Case 272
      Msg = "Devant une nouvelle idée, la réaction normale est de penser aussitôt aux raisons pour lesquelles cette idée ne peut fonctionner."
    Case 273
      Msg = "La modestie a ses limites. Souvenons-nous qu'une lumière gardée sous le boisseau ne profite à personne."
    Case 274
      Msg = "La nature humaine est ce qui pousse les enfants à écrire leur nom avec leur doigt dans le ciment frais."
    Case 275
      Msg = "Qu'y a-t-il dans la nature humaine qui fait en sorte que nous trouvions plus facile de briser un commandement que de briser une mauvaise habitude?"
    Case 276
      Msg = "Lorsque l'Histoire se répète, une question s'impose: pourquoi n'y a-t-il personne qui écoute?"
    Case 277
      Msg = "Certains poursuivent le bonheur, d'autres le produisent."
    Case 278
      Msg = "Il y a un message dans la façon dont Dieu a créé l'homme, plaçant plusieurs trous dans la tête pour l'entrée de l'information, et un seul pour la sortie."
    Case 279
      Msg = "Si les fautes que nous observons chez les autres ne ressemblaient pas tant aux nôtres, nous ne les reconnaîtrions pas aussi facilement."
    Case 280
      Msg = "Nous confessons souvent de petites fautes pour donner l'impression que nous n'en avons pas de grandes."
    Case 281
      Msg = "Trop de personnes limitent leurs exercices à sauter aux conclusions, esquiver les responsabilités, et étirer la vérité."
    Case 282
      Msg = "Errer est humain. Couvrir les erreurs est encore plus humain."
    Case 283
      Msg = "Il est facile de repérer un homme éduqué. Son point de vue est semblable au nôtre..."
    Case 284
      Msg = "Quand quelqu'un trouve une faille à une idée, nous le disons pointilleux. Quand nous trouvons une faille à une idée, c'est que nous avons du discernement."
    Case 285
      Msg = "La coopération, c'est de faire ce que l'on nous dit de faire, et de le faire rapidement sans protester..."
    Case 286
      Msg = "Le bon sens, c'est ce dont nous voulons qu'autrui fasse preuve en acceptant nos idées et nos conclusions."
    Case 287
      Msg = "Il y a deux sortes de gens ici-bas: ceux qui sont d'accord avec nous, et les mesquins..."
    Case 288
      Msg = "Bien des gens ne cessent de changer d'emploi, de conjoint ou d'amis, mais ne pensent jamais à se changer eux-mêmes."
    Case 289
      Msg = "L'homme est l'un des rares êtres vivants qui rougissent... et le seul qui a vraiment besoin de le faire."
    Case 290
      Msg = "Les hommes et les nations choisissent parfois de se comporter avec sagesse... après avoir épuisé toutes les autres options."
    Case 291
      Msg = "Ce que nous devons redouter n'est pas de ne pas atteindre un objectif trop élevé, mais plutôt d'atteindre un objectif trop bas."
    Case 292
      Msg = "Nous admirons sans difficulté la sagesse et le bon jugement de ceux qui viennent à nous pour nous demander conseil..."
    Case 293
      Msg = "Un excellent pont entre le désespoir et l'espoir est une bonne nuit de sommeil."
    Case 294
      Msg = "L'espoir est l'ancre de l'âme, l'étincelle poussant à l'action, la motivation à la réussite."
    Case 295
      Msg = "L'espoir voit l'invisible, ressent l'intangible, accomplit l'impossible."
    Case 296
      Msg = "Vivons de manière à ce que l'on nous demande notre autographe, non nos empreintes digitales."
    Case 297
      Msg = "Pratiquer l'honnêteté est plus convaincant que professer la sainteté."
    Case 298
      Msg = "Quand nous nous vendons nous-mêmes, assurons-nous de ne pas présenter faussement la marchandise."
    Case 299
      Msg = "Il n'y a pas de substitut acceptable pour l'honnêteté. Il n'y a pas d'excuse valable pour la malhonnêteté."
    Case 300
      Msg = "Il faut un homme passablement honnête pour admettre la différence entre les moments où il est fatigué et ceux où il est tout simplement paresseux."
    Case 301
      Msg = "Si nous étions arrêtés et accusés de gentillesse, y aurait-il assez de preuves contre nous?"
    Case 302
      Msg = "Soyons gentils envers ceux qui ne le sont pas. Ce sont eux qui en ont le plus besoin."
    Case 303
      Msg = "La meilleure façon d'estimer la valeur d'un homme n'est pas à partir de ce que les autres disent de lui, mais à partir de ce qu'il dit des autres."
    Case 304
      Msg = "Nous ne sommes pas seulement jugés par les autres selon nos fréquentations, mais aussi selon ce que nous refusons de fréquenter."
    Case 305
      Msg = "Ce serait une grave erreur de juger le nombre de chevaux-vapeur d'un homme à partir du calibre de sa bouche d'échappement."
    Case 306
      Msg = "Ne jugeons pas un homme par son habillement. Dieu a fait l'un, le tailleur a fait l'autre."
    Case 307
      Msg = "Ce serait une grave erreur de se faire une opinion sur quelqu'un à partir de ce que ses ennemis disent de lui."
    Case 308
      Msg = "N'est-il pas étrange que nous nous jugions à partir de nos meilleures intentions, et que nous jugions les autres à partir de leurs pires fautes?"
    Case 309
      Msg = "Plusieurs bonnes intentions meurent en bas âge, mais pas parce qu'elles ont été exécutées..."
    Case 310
      Msg = "Contre les abus de la liberté d'expression, il y a heureusement la liberté de ne pas écouter..."
    Case 311
      Msg = "Ne présumons pas toujours que notre interlocuteur a la même intelligence que nous. Il pourrait en avoir davantage."
    Case 312
      Msg = "L'intelligence est semblable à une rivière. Plus elle est profonde, moins elle fait de bruit."
    Case 313
      Msg = "Il ne suffit pas d'être intelligent. Il faut aussi savoir quand être intelligent."
    Case 314
      Msg = "L'enthousiasme est un excellent véhicule, mais il nécessite l'intelligence comme conductrice."
    Case 315
      Msg = "Les faits ne signifient rien, à moins d'être correctement compris, analysés et interprétés."
    Case 316
      Msg = "Obtenir les faits n'est que la moitié de l'ouvrage. L'autre moitié consiste à les utiliser intelligemment."
    Case 317
      Msg = "L'éducation ne dépend pas uniquement du quotient intellectuel, mais aussi du quotient de volonté."
    Case 318
      Msg = "Une seule de nos actions peut changer complètement le cours de la vie d'autrui."
    Case 319
      Msg = "Nous survivons aussi longtemps que ceux qui portent l'empreinte de notre influence."
    Case 320
      Msg = "L'exemple n'est pas le principal élément influençant les autres. C'est le seul élément."
    Case 321
      Msg = "Chaque seconde investie à s'améliorer soi-même est une seconde de moins que l'on gaspillerait à critiquer les autres."
    Case 322
      Msg = "Le silence est l'une des choses les plus impressionnantes et les plus inspirantes qui soient. Ne le brisons pas à moins de pouvoir faire mieux."
    Case 323
      Msg = "La place la plus grande au monde est la place pour l'amélioration."
    Case 324
      Msg = "Le monde serait grandement amélioré par moins de télévision et plus de vision."
    Case 325
      Msg = "Une façon d'améliorer le monde est de s'améliorer soi-même."
    Case 326
      Msg = "Les gens s'améliorent rarement lorsqu'ils n'ont aucun autre modèle qu'eux-mêmes."
    Case 327
      Msg = "La sagesse est de savoir exactement quand et comment paraître ignorant."
    Case 328
      Msg = "Un adepte de philosophie pense afin d'en arriver à croire. Il formule donc ses préjugés, et systématise son ignorance..."
    Case 329
      Msg = "La façon la plus rapide de dévoiler son ignorance est d'essayer de montrer à quelqu'un combien on sait."
    Case 330
      Msg = "Plus nous étudions, plus nous découvrons l'ampleur de notre ignorance."
    Case 331
      Msg = "Il est très fréquent pour l'ignorance de dénoncer ce qu'elle ne comprend pas."
    Case 332
      Msg = "Mieux vaut demeurer silencieux et de donner l'impression d'être ignorant, que d'ouvrir la bouche et ainsi d'enlever tout doute."
    Case 333
      Msg = "Rien n'est plus terrifiant que l'ignorance en action."
    Case 334
      Msg = "La recette de l'ignorance perpétuelle est d'être satisfait de ses opinions et de sa connaissance."
    Case 335
      Msg = "Davantage de gens se créent des problèmes en essayant de cacher leur ignorance, qu'en l'admettant tout simplement."
    Case 336
      Msg = "N'oublions pas que l'ignorance de la loi est ce qui garde en fonction nos cours de justice."
    Case 337
      Msg = "Si nous ne le savons pas, admettons-le, tout simplement."
    Case 338
      Msg = "Parmi les rares choses encore plus dispendieuses que l'éducation, on retrouve le manque d'éducation."
    Case 339
      Msg = "Trop d'orateurs ont une diarrhée de mots et une constipation d'idées."
    Case 340
      Msg = "La vulgarité est la porte de sortie que choisissent trop souvent ceux qui sont à court d'idées."
    Case 341
      Msg = "La raison pour laquelle une idée meurt si rapidement dans certaines têtes, c'est parce qu'elle ne peut supporter de demeurer seule si longtemps."
    Case 342
      Msg = "Le véritable test déterminant si une idée est bonne ou mauvaise, c'est de savoir si elle vient de soi ou non..."
    Case 343
      Msg = "Une nouvelle idée est délicate. Elle peut être facilement tuée par un bâillement, ou écrasée par un froncement de sourcils."
    Case 344
      Msg = "Rien ne meurt plus rapidement qu'une nouvelle idée dans un esprit fermé."
    Case 345
      Msg = "Si vous voyez du bon en toute chose, vous êtes un optimiste. Il se peut aussi que vous soyez tout simplement naïf."
    Case 346
      Msg = "L'homme avec une nouvelle idée est souvent considéré comme cinglé, jusqu'à ce que l'idée s'avère un succès."
    Case 347
      Msg = "Nous avons vraiment besoin d'obtenir plus de choses... plus de choses que l'argent ne peut acheter."
    Case 348
      Msg = "Nous pouvons juger de notre âge par la douleur que nous ressentons lorsque nous venons en contact avec une nouvelle idée."
    Case 349
      Msg = "Nos principes sont trop souvent comme une chaise antique. Nous aimons en parler et les montrer, mais ils sont trop fragiles pour nous supporter."
    ' Last case here belongs to PensNo 700. PensNo 701 goes to LoadPensee3.
    Case 350
      Msg = "L'imagination a été donnée à l'homme en compensation de ce qu'il n'est pas, et le sens de l'humour en compensation de ce qu'il est."
    End Select
  End Sub
  ''' <summary>
  ''' Holds entries 701 to 1000. It has only 300 cases, unlike the 350 in each of the other two
  ''' loaders.
  ''' </summary>
  Public Sub LoadPensee3()
    ' Subtracting 700 maps PensNo 701 to 1000 onto cases 1 to 300; for example, PensNo 1000
    ' becomes Case 300. A case added past 300 is never reached unless the 1000 in the draw is
    ' raised to match.
    Select Case PensNo - 700
    ' Case 1 here belongs to PensNo 701.
    Case 1
      Msg = "La chance est une chose merveilleuse. Plus nous travaillons fort, plus il semble que nous en ayons."
    Case 2
      Msg = "Le service n'est rien d'autre que l'amour en habits de travail."
    Case 3
      Msg = "L'amour est un tissu qui ne pâlit jamais, peu importe combien de fois il est lavé dans les eaux de l'adversité et de la souffrance."
    Case 4
      Msg = "Ceux qui méritent le moins d'être aimés sont ceux qui en ont le plus besoin."
    Case 5
      Msg = "Il n'y a pas de problème à aimer son prochain. Pour ce qui est de ce misérable individu, voisin de chez nous, c'est une toute autre histoire..."
    Case 6
      Msg = "L'amour est un jeu particulier. Ou bien il y a deux gagnants, ou bien il n'y en a pas."
    Case 7
      Msg = "L'amour au premier regard est bien, mais l'amour à tous égards est mieux."
    Case 8
      Msg = "La seule façon pour un homme d'atteindre la perfection, c'est de suivre fidèlement tous les conseils qu'il prodigue aux autres..."
    Case 9
      Msg = "La ligne droite est le plus court chemin, en géométrie comme en morale."
    Case 10
      Msg = "Si nous vivons chaque jour avec bonté, nous n'aurons pas peur du lendemain, ni honte d'hier."
    Case 11
      Msg = "Vivons de façon à ne pas redouter que notre ligne téléphonique soit mise sous écoute."
    Case 12
      Msg = "Personne ne s'est perdu en suivant un chemin en ligne droite."
    Case 13
      Msg = "Vivons de façon à ce que nos mémoires fassent partie de notre bonheur."
    Case 14
      Msg = "L'homme a été créé de peu inférieur aux anges, et depuis n'en finit plus de descendre plus bas."
    Case 15
      Msg = "Mieux vaut enseigner à nos enfants les racines du travail que de leur donner simplement les fruits du nôtre."
    Case 16
      Msg = "Lorsque les gens diront du mal de nous, vivons de façon à ce que personne ne les croit."
    Case 17
      Msg = "Le genre de comportement qui attirait auparavant le mépris et la disgrâce, attire maintenant des contrats de livres, de films ou d'émissions télévisées."
    Case 18
      Msg = "Écoutons toujours l'opinion des autres. Peut-être cela ne nous fait-il pas beaucoup de bien, mais ça leur en fait assurément."
    Case 19
      Msg = "Prenons leçon de la façon dont nous avons été conçus par Dieu: nos oreilles ne sont pas faites pour être fermées, mais notre bouche oui."
    Case 20
      Msg = "Si nous ne sommes pas de charmants parleurs, nous pouvons néanmoins connaître un succès monstre comme charmants écouteurs."
    Case 21
      Msg = "La science médicale peut ajouter des années à notre vie, mais il ne dépend que de nous d'ajouter de la vie à nos années."
    Case 22
      Msg = "Le monde est rempli de gens qui ont à la fois un riche train de vie et une pauvre vie."
    Case 23
      Msg = "Dans la vie, les choses les plus importantes... ne sont pas des choses."
    Case 24
      Msg = "La tragédie de la vie est ce qui meurt à l'intérieur de l'homme alors qu'il vit toujours."
    Case 25
      Msg = "Si notre vie nous semble sombre, peut-être est-il temps de nettoyer les fenêtres de notre âme."
    Case 26
      Msg = "Après tout, la vie serait vraiment simple si nous cessions de créer des circonstances qui la rendent si compliquée."
    Case 27
      Msg = "Certaines personnes traitent la vie comme une machine à sous, y investissant aussi peu que possible tout en espérant frapper le gros lot."
    Case 28
      Msg = "La vie nous semble parfois une terrible déception, mais nous préférons tout de même demeurer ici et être déçus le plus longtemps possible..."
    Case 29
      Msg = "La vie ne commence pas à quarante ans pour ceux qui avaient déjà quatre-vingts ans à l'âge de vingt ans."
    Case 30
      Msg = "La vie est tragique pour ceux qui ont beaucoup pour vivre, et pourtant rien pour lequel vivre."
    Case 31
      Msg = "Celui qui échoue en essayant a davantage de mérite que celui qui réussit par accident."
    Case 32
      Msg = "Nous essayons sans cesse de trouver de nouvelles façons d'améliorer notre qualité de vie, tout en négligeant les façons que nous connaissons déjà."
    Case 33
      Msg = "En général, les gens qui traversent leur vie en courant sans cesse passent à travers leur vie plus rapidement."
    Case 34
      Msg = "Nous ne pouvons contrôler la durée de notre vie, cependant nous pouvons en contrôler la valeur, la profondeur et la portée."
    Case 35
      Msg = "Le rire est l'amortisseur qui nous permet de mieux absorber les soubresauts de la vie."
    Case 36
      Msg = "L'homme gaspille la première moitié de sa vie à acquérir des habitudes qui raccourciront la seconde moitié."
    Case 37
      Msg = "Le coût de la vie, quoiqu'élevé, nous semble insignifiant lorsque nous considérons tous les bénéfices marginaux."
    Case 38
      Msg = "Quel que soit le coût de la vie, elle le vaut."
    Case 39
      Msg = "Il y a trop de gens, dans trop de voitures, trop pressés d'aller dans trop de directions, se rendant nulle part pour rien."
    Case 40
      Msg = "Selon les dernières statistiques disponibles, la médisance aurait tué plus de personnes que l'automobile."
    Case 41
      Msg = "Quand on nous dit, «Écoutez, je vais vous dire la vérité...», nous pouvons nous demander ce qu'on nous a donc dit depuis le début de la conversation."
    Case 42
      Msg = "Un mensonge aura fait deux fois le tour du globe alors que la vérité n'aura pas encore fini de mettre ses bottes."
    Case 43
      Msg = "Assurons-nous que nos bonnes intentions ne sont pas simplement des prétentions."
    Case 44
      Msg = "Notre société a besoin de plus de liberté, mais de moins de gens qui prennent trop de libertés avec la liberté."
    Case 45
      Msg = "Soyons aimables. Chaque personne que nous rencontrons mène un dur combat."
    Case 46
      Msg = "La bonté est un langage que le sourd peut entendre et que l'aveugle peut voir."
    Case 47
      Msg = "Tout le monde aime entendre toute la vérité... en particulier au sujet d'autrui."
    Case 48
      Msg = "Que toutes nos paroles soient aimables, et nous entendrons davantage de doux échos."
    Case 49
      Msg = "La plus grande chose que nous puissions faire pour notre Père céleste, c'est d'être aimables envers Ses enfants."
    Case 50
      Msg = "Soyons aussi aimables que nous le pouvons dès aujourd'hui. Qui sait, peut-être ne serons-nous plus là demain."
    Case 51
      Msg = "L'amour au premier regard éveille tous les sens... sauf parfois le bon sens!"
    Case 52
      Msg = "Les journaux condamnent la passion du jeu dans leur page éditoriale, et fournissent un peu plus loin les indices des prochaines courses de chevaux."
    Case 53
      Msg = "La tâche de l'éditeur du journal est de séparer le blé de l'ivraie, puis de s'assurer que tout l'ivraie soit imprimée."
    Case 54
      Msg = "On parle de plus en plus d'éliminer la violence de la télévision. Il semble bien que cela menace l'avenir du bulletin de nouvelles..."
    Case 55
      Msg = "Pour ceux qui ont le goût de voir un bon drame d'horreur à la télévision, pourquoi ne pas jeter un coup d'oeil au bulletin de nouvelles de six heures?"
    Case 56
      Msg = "Les spécialistes du marketing disent que le meilleur endroit pour placer une annonce d'aspirine est après le bulletin de nouvelles de six heures."
    Case 57
      Msg = "Avez-vous noté qu'à la télévision, les bons gagnent toujours? Sauf dans le bulletin de nouvelles de six heures, bien sûr."
    Case 58
      Msg = "Les nouvelles sont toujours les mêmes. C'est seulement qu'elles impliquent des personnes différentes."
    Case 59
      Msg = "Nous avons le choix entre regarder le bulletin de nouvelles de six heures et ne plus pouvoir manger, ou celui de dix heures et ne plus pouvoir dormir."
    Case 60
      Msg = "Les gens à l'esprit étroit sont comme des bouteilles au goulot étroit. Moins il y en a dedans, plus c'est bruyant lorsque ça sort."
    Case 61
      Msg = "Un homme sans argent est pauvre. Un homme qui n'a que de l'argent est encore plus pauvre."
    Case 62
      Msg = "Si l'argent est tout ce que nous désirons, l'argent sera tout ce que nous obtiendrons."
    Case 63
      Msg = "De toutes les choses précieuses que l'argent ne peut acheter, l'une des plus précieuses est un homme qui ne peut être acheté."
    Case 64
      Msg = "L'argent ne se rendra pas dans le royaume des cieux, mais il peut accomplir quelque chose de céleste ici-bas."
    Case 65
      Msg = "Les gens sont bizarres. Ils dépensent l'argent qu'ils n'ont pas pour acheter des choses dont ils n'ont pas besoin, pour impressionner ceux qu'ils n'aiment pas."
    Case 66
      Msg = "L'un des plus sombres moments de la vie d'un homme survient lorsqu'il s'assoit et planifie une façon d'obtenir de l'argent sans effort."
    Case 67
      Msg = "Une pièce d'un sou n'est pas aussi bonne qu'une pièce d'un dollar, malgré le fait qu'elle va beaucoup plus souvent à l'église..."
    Case 68
      Msg = "Ne nous fions pas aux apparences. Une pièce d'un sou ressemble exactement à celle d'il y a trente ans."
    Case 69
      Msg = "La façon la plus dispendieuse de faire de l'argent est de passer toute sa vie à ne rien faire d'autre."
    Case 70
      Msg = "L'argent ne change pas seulement de mains, il change aussi les gens."
    Case 71
      Msg = "L'argent peut acheter un bon chien, mais seule la bonté lui fera agiter la queue."
    Case 72
      Msg = "L'argent peut acheter une maison, mais seul l'amour pourra en faire un foyer."
    Case 73
      Msg = "La fortune, le succès, le pouvoir et la renommée sont très recherchés, mais on les paie nettement trop cher lorsqu'on les acquiert au prix de sa santé."
    Case 74
      Msg = "Certains arrivent en retard à l'église car ils ont dû changer un pneu. D'autres arrivent en retard à l'église car ils ont dû changer un dollar."
    Case 75
      Msg = "Nous progressons si, lorsque nous faisons une erreur, il s'agit d'une nouvelle erreur."
    Case 76
      Msg = "Notre erreur est d'aimer les choses et d'utiliser les gens, alors que nous devrions utiliser les choses et aimer les gens."
    Case 77
      Msg = "Les gens apprendraient davantage de leurs erreurs s'ils n'étaient pas si occupés à nier qu'ils les ont commises."
    Case 78
      Msg = "Commettre une erreur embarrassante est troublant. Plus troublant encore est de constater qu'on est si peu important que personne ne l'a remarqué."
    Case 79
      Msg = "Celui qui se vante de n'avoir jamais commis d'erreur a une épouse qui en a commis une énorme."
    Case 80
      Msg = "Certains prétendent avoir une mémoire photographique. Dommage qu'ils ne l'aient pas développée."
    Case 81
      Msg = "Un esprit ouvert, comme une fenêtre ouverte, devrait être équipé d'un moustiquaire pour garder la vermine à l'extérieur."
    Case 82
      Msg = "Seuls les avocats sont heureux de vous entendre raconter tous vos problèmes... et vous les payez pour cela!"
    Case 83
      Msg = "Un esprit ouvert est parfois trop poreux pour tenir une conviction."
    Case 84
      Msg = "Notre esprit est un lieu sacré dans lequel rien de mal ne peut pénétrer sauf avec notre permission."
    Case 85
      Msg = "L'esprit est comme l'estomac. L'important n'est pas la quantité qu'il ingère mais plutôt la quantité qu'il digère."
    Case 86
      Msg = "Ne mettons pas tous nos oeufs dans le même panier, à moins qu'ils ne soient tous cuits..."
    Case 87
      Msg = "L'esprit est conçu pour servir d'entrepôt, pas de poubelle."
    Case 88
      Msg = "Le grand esprit discute des idées, l'esprit moyen discute des événements, le petit esprit discute des gens."
    Case 89
      Msg = "On dit que tout vient à point à qui sait attendre. À titre d'exemple: la vieillesse et la mort."
    Case 90
      Msg = "L'esprit est comme un téléviseur. Lorsque la réception est mauvaise, on devrait toujours couper le son."
    Case 91
      Msg = "Quelle que soit notre richesse, l'ampleur de nos funérailles dépendra tout de même de la température."
    Case 92
      Msg = "Le langage est l'habit de la pensée. Chaque fois que nous parlons, notre esprit parade devant tous."
    Case 93
      Msg = "Gardons nos craintes pour nous-mêmes, mais partageons notre courage avec les autres."
    Case 94
      Msg = "L'éducation vise à développer l'esprit, non à bourrer la mémoire."
    Case 95
      Msg = "Une autobiographie est un livre qui ne révèle rien de mauvais sur son auteur, sauf sa mémoire."
    Case 96
      Msg = "Celui qui se vante de s'être fait seul soulage Dieu d'une lourde responsabilité..."
    Case 97
      Msg = "La chance est ce qui arrive lorsque la préparation rencontre la bonne occasion."
    Case 98
      Msg = "Une patte de lapin peut servir de porte-bonheur, mais on devrait se souvenir qu'elle n'a pas porté chance au lapin..."
    Case 99
      Msg = "La chance semble ne jamais sourire à celui qui en dépend entièrement."
    Case 100
      Msg = "La chance est l'estimation que fait le paresseux du succès du travailleur."
    Case 101
      Msg = "Un comité est composé de cinq personnes: une fait le travail, trois lui donnent un support moral, et la cinquième fait le rapport devant le public."
    Case 102
      Msg = "Le meilleur endroit pour tenir des conférences de paix efficaces est à quelques centaines de mètres du champ de bataille."
    Case 103
      Msg = "La paix acquise suite à un compromis de principes est une réussite à courte durée de vie."
    Case 104
      Msg = "Des milliers de gens essaient de trouver la paix dans une pilule."
    Case 105
      Msg = "Lorsqu'on ne trouve pas la paix en soi-même, il est inutile de la chercher ailleurs."
    Case 106
      Msg = "La paix est une période de trève où l'on complote et l'on triche au lieu de se battre."
    Case 107
      Msg = "Pendant une négociation de paix, un rire du fond du coeur des deux parties est sans doute le meilleur gage d'une paix durable."
    Case 108
      Msg = "Soyons patients. Le poussin s'obtient en couvant l'oeuf, non en l'écrasant."
    Case 109
      Msg = "La patience est un efficace amortisseur contre les soubresauts de la vie."
    Case 110
      Msg = "La patience renforce l'esprit, adoucit le tempérament, éteint la colère, soumet l'orgueil, et tient la langue en bride."
    Case 111
      Msg = "Soyons patients. Si nous arrachons le bourgeon, nous manquerons la fleur et le fruit."
    Case 112
      Msg = "Bien peu de choses ayant de la valeur ont été réalisées à la sauvette, donc soyons patients."
    Case 113
      Msg = "La patience est parfois amer, mais son fruit est doux."
    Case 114
      Msg = "Il est facile de trouver des raisons pour lesquelles les autres devraient être patients."
    Case 115
      Msg = "La patience est l'art de dissimuler notre impatience."
    Case 116
      Msg = "La patience est la qualité dont nous avons le plus besoin lorsque nous n'en avons plus."
    Case 117
      Msg = "Ce monde serait merveilleux si les hommes avaient autant de patience en toutes choses qu'ils en ont lorsqu'ils attendent que le poisson morde."
    Case 118
      Msg = "Tenter de résoudre un problème en se contentant d'argumenter est aussi efficace que tenter de débloquer le trafic en klaxonnant."
    Case 119
      Msg = "Le discours politique est l'art de parler sans que rien de ce que l'on dit ne trahisse que l'on ne dit rien."
    Case 120
      Msg = "Avez-vous noté comment un optimiste est toujours capable de voir le bon côté des problèmes des autres?"
    Case 121
      Msg = "Il faut beaucoup de foi pour être athée."
    Case 122
      Msg = "Les bonnes occasions ne brisent pas les charnières des portes lorsqu'elles frappent."
    Case 123
      Msg = "Les hommes faibles attendent les bonnes occasions. Les hommes forts les créent."
    Case 124
      Msg = "Entre le rêve de demain et le regret d'hier se trouve la bonne occasion d'aujourd'hui."
    Case 125
      Msg = "La bonne occasion a cette habitude bizarre de favoriser ceux qui ont payé le coût d'années de préparation."
    Case 126
      Msg = "La porte de la bonne occasion repose sur quatre charnières: l'initiative; l'intelligence; l'intuition; l'investissement."
    Case 127
      Msg = "Nous n'avons pas besoin de détenir une position-clé pour ouvrir les portes de la bonne occasion."
    Case 128
      Msg = "La raison pour laquelle on ne trouve pas toujours une bonne occasion est que celle-ci est souvent déguisée en travailleur acharné."
    Case 129
      Msg = "Les bonnes occasions sont parfois manquées parce que nous sommes en phase d'émission plutôt qu'en phase d'écoute."
    Case 130
      Msg = "Nous nous laissons mener par nos préjugés lorsque nous soupesons les faits en appuyant un doigt sur le plateau de la balance."
    Case 131
      Msg = "Les préjugés nous sauvent tellement de temps: ils nous permettent de nous faire une opinion sans avoir à nous préoccuper des faits..."
    Case 132
      Msg = "Une opinion est souvent un minimum de faits combinés à une bonne dose de préjugés et d'émotions."
    Case 133
      Msg = "Ne misons pas sur une opinion provenant de l'homme qui n'a rien à perdre."
    Case 134
      Msg = "L'opinion publique est une puissance oeuvrant pour le bien, lorsqu'elle est effectivement de ce côté..."
    Case 135
      Msg = "Le sage accorde autant de poids aux opinions des autres qu'aux siennes."
    Case 136
      Msg = "L'homme obstiné ne tient pas vraiment à ses opinions. En fait, ce sont plutôt ses opinions qui le tiennent."
    Case 137
      Msg = "C'est parfois un signe de médiocrité que d'émettre une ferme opinion sur un sujet encore en discussion."
    Case 138
      Msg = "Nous pouvons demander plus d'informations, mais généralement, nous sommes plus intéressés à entendre ce qui tend à confirmer nos opinions..."
    Case 139
      Msg = "Certaines personnes ne changent pas leurs opinions, car elles sont dans la famille depuis des générations..."
    Case 140
      Msg = "Il est tellement plus facile de se faire une opinion lorsque l'on n'a que quelques-uns des faits."
    Case 141
      Msg = "L'opinion publique est ce que les gens pensent que les gens pensent..."
    Case 142
      Msg = "Nous avançons sur la voie de la sagesse lorsque nous commençons à réaliser que nos opinions ne sont justement que des opinions..."
    Case 143
      Msg = "Le grincheux se méfie des gens qui le flattent, et déteste ceux qui ne le font pas."
    Case 144
      Msg = "Un fanatique est quelqu'un qui ne veut pas changer d'opinion, et qui ne veut pas changer de sujet de conversation."
    Case 145
      Msg = "Les gens ont, en général, trop d'opinions et pas assez de convictions."
    Case 146
      Msg = "Souvent, lorsque quelqu'un nous demande notre avis, il désire surtout renforcer ses opinions, et non se les faire remettre en question."
    Case 147
      Msg = "Le bon vieux temps, c'est lorsqu'un délinquant juvénile était un jeune qui remettait un livre à la bibliothèque avec quelques jours de retard..."
    Case 148
      Msg = "Pouvons-nous imaginer que dans plusieurs années, les gens parleront de notre époque comme étant «le bon vieux temps»?"
    Case 149
      Msg = "Le discours politique est l'art de faire passer les vents venant du thorax pour d'importants messages venant du cerveau."
    Case 150
      Msg = "Le foyer est le refuge de l'homme, une place de paix et de repos... sauf pour le téléphone, les enfants, l'aspirateur et le vendeur qui frappe à la porte..."
    Case 151
      Msg = "Ah! qu'une journée est merveilleuse lorsque la gentillesse se montre le nez."
    Case 152
      Msg = "Bien des efforts sont investis pour améliorer les choses ici-bas, alors que ce sont les gens qui ont le plus besoin de s'améliorer."
    Case 153
      Msg = "Lorsque nous rions, soyons certains de rire de ce que les gens font, non de ce qu'ils sont."
    Case 154
      Msg = "Une erreur de première classe est de traiter une personne comme quelqu'un de seconde classe."
    Case 155
      Msg = "Les gens qui se plaignent de ne pas avoir ce qu'ils méritent ne sont pas conscients de leur incroyable chance..."
    Case 156
      Msg = "Ne serait-il pas souhaitable que les personnes «antiques» soient traitées avec autant de soin que les antiquités."
    Case 157
      Msg = "Il doit y avoir beaucoup de bonté accumulée en certaines personnes, puisque si peu en sort."
    Case 158
      Msg = "Souvenons-nous du conseil de la maman baleine à son petit: «Ce n'est que lorsque tu craches que tu risques d'être repéré et harponné.»"
    Case 159
      Msg = "Les gens sont amusants. Ils désirent être assis à l'avant de l'autobus, à l'arrière de l'église, et au milieu de la clôture."
    Case 160
      Msg = "Avec certaines personnes, on passe une soirée. Avec d'autres, on l'investit."
    Case 161
      Msg = "On ne peut tromper tout le monde tout le temps... mais cela n'empêche pas certains d'essayer tout de même."
    Case 162
      Msg = "Ceux qui regardent en arrière savent d'où ils viennent, mais non où ils vont."
    Case 163
      Msg = "On songe à abolir le point d'exclamation. De nos jours, les gens ne se surprennent plus de rien."
    Case 164
      Msg = "Il y a peu de différence entre les gens, cependant toute petite différence fait toute la différence au monde."
    Case 165
      Msg = "Certains individus se vantent de pouvoir facilement détecter la corruption. Les charognards aussi ont cette faculté."
    Case 166
      Msg = "Le problème n'est pas la différence entre les gens, mais plutôt l'indifférence des gens."
    Case 167
      Msg = "Les gens qui marchent sur les nuages laissent trop de choses en suspens."
    Case 168
      Msg = "Les seules personnes à qui nous cherchons à rendre la pareille devraient être celles qui nous ont aidés."
    Case 169
      Msg = "Il est inutile de chercher une solution parfaite à un problème qui implique des êtres humains."
    Case 170
      Msg = "Le monde est fait de deux types de gens: ceux qui travaillent, et ceux qui obtiennent tout le mérite."
    Case 171
      Msg = "Trop de gens désirent une occupation qui ne les tiendra pas trop occupés."
    Case 172
      Msg = "Un homme qui reconnaît ses imperfections a fait un grand pas vers l'atteinte de la perfection."
    Case 173
      Msg = "Vous êtes très âgé si vous pouvez vous souvenir de l'époque où les jeunes avaient encore la force de se rendre à l'école en marchant..."
    Case 174
      Msg = "Dès le moment où nous obtenons enfin toutes les réponses, le monde ici-bas change aussitôt toutes les questions..."
    Case 175
      Msg = "Celui qui veut réellement faire quelque chose trouve un moyen. Celui qui ne veut rien faire trouve une excuse."
    Case 176
      Msg = "Bien des échecs ont frappé des hommes qui ne se rendaient pas compte à quel point ils étaient près du succès lorsqu'ils ont abandonné."
    Case 177
      Msg = "Tomber ne fait pas de notre vie un échec. Demeurer au plancher, oui."
    Case 178
      Msg = "Bien des hommes ont échoué parce qu'ils n'avaient pas d'épine dorsale lorsqu'ils ont frappé un os."
    Case 179
      Msg = "L'échec est la voie de moindre résistance."
    Case 180
      Msg = "Le secret du bonheur est d'apprendre à accepter l'impossible, d'accomplir sans l'indispensable, de supporter l'intolérable."
    Case 181
      Msg = "Mieux vaut l'épaule à la roue que le dos au mur."
    Case 182
      Msg = "Si nous nous relevons une fois de plus que nous tombons, nous nous rendrons jusqu'au bout."
    Case 183
      Msg = "La persévérance est le résultat d'une ferme volonté de faire. L'entêtement est le résultat d'une ferme volonté de ne rien faire."
    Case 184
      Msg = "Le chemin menant au succès est une pente montante, alors n'espérons pas battre des records de vitesse."
    Case 185
      Msg = "Quelques-uns peuvent avoir réussi parce qu'ils y étaient destinés, mais la plupart réussissent parce qu'ils étaient déterminés."
    Case 186
      Msg = "Pour réussir, il suffit de faire de son mieux en tout temps, là où l'on est, avec ce que l'on a."
    Case 187
      Msg = "C'est une bonne chose d'être égoïste avec son sang-froid... alors gardons-le en tout temps!"
    Case 188
      Msg = "Certains croient qu'ils ont une personnalité dynamique simplement parce qu'ils explosent à toute occasion..."
    Case 189
      Msg = "La différence entre une antiquité et un déchet dépend de la personne qui vend et de celle qui achète."
    Case 190
      Msg = "Le choix est bien simple: où nous nous levons et sommes comptés du nombre, où nous restons couchés et personne ne peut compter sur nous."
    Case 191
      Msg = "La critique constructive est quand nous critiquons les autres. La critique destructive est quand les autres nous critiquent..."
    Case 192
      Msg = "Quand un homme loue les vertus de la discipline, c'est que, neuf fois sur dix, il s'apprête à l'appliquer plutôt qu'à la subir."
    Case 193
      Msg = "Le devoir est une tâche que l'on regarde avec dédain, que l'on accomplit avec réticence, et dont on se vante une fois terminée."
    Case 194
      Msg = "Un prétentieux est un homme qui se croit plus fin que nous, bien que nous sachions très bien que ce n'est pas le cas..."
    Case 195
      Msg = "L'expérience est ce qui rend nos erreurs si familières lorsque nous les commettons une nouvelle fois."
    Case 196
      Msg = "Les fautes d'autrui sont comme les phares d'un véhicule que nous croisons. Elles semblent toujours plus éclatantes que les nôtres."
    Case 197
      Msg = "Il n'y a pas plus fou qu'un vieux fou. Demandez à n'importe quel jeune fou."
    Case 198
      Msg = "La liberté d'un esclave se mesure à la longueur de ses chaînes."
    Case 199
      Msg = "Ce n'est pas notre position qui nous rend heureux ou malheureux. C'est notre disposition."
    Case 200
      Msg = "Nous allons de progrès en progrès si chaque erreur que nous commettons est une erreur que nous n'avons jamais commise jusqu'ici."
    Case 201
      Msg = "Ne redoutons pas la force d'un homme, mais plutôt sa faiblesse."
    Case 202
      Msg = "Un bon sens de l'humour est la perche qui favorise l'équilibre alors que nous marchons sur le fil de fer de la vie."
    Case 203
      Msg = "Jugeons chaque jour par le nombre de graines semées, et non seulement par la quantité de la moisson."
    Case 204
      Msg = "Celui qui peut faire la distinction entre la fatigue et la paresse en lui-même ira loin dans la vie."
    Case 205
      Msg = "Nous ne vieillissons pas seulement parce que nous vivons, mais surtout parce que nous perdons intérêt à la vie."
    Case 206
      Msg = "Le patriotisme est cette volonté de faire tous les sacrifices nécessaires, pourvu que cela ne nuise pas à nos affaires..."
    Case 207
      Msg = "La popularité est une forme de succès qui vaut rarement les efforts qu'il a fallu investir pour l'obtenir."
    Case 208
      Msg = "La pauvreté de principes est pire que la pauvreté du portefeuille."
    Case 209
      Msg = "Il est étonnant de constater que les sujets «capitaux» engendrent si peu d'«intérêt»."
    Case 210
      Msg = "Si notre religion ne change pas notre vie, nous ferions mieux de changer de religion."
    Case 211
      Msg = "Rien n'est rien plus facile que de résister à la tentation lorsqu'on a un bon jugement, une solide échelle de valeurs... et la présence de témoins."
    Case 212
      Msg = "Nous admirons la vérité, surtout lorsqu'elle est en accord avec notre point de vue."
    Case 213
      Msg = "La colère est mauvaise conseillère. Si vous perdez la tête, comment pourrez-vous alors vous en servir?"
    Case 214
      Msg = "L'inquiétude permet à une toute petite chose de projeter une ombre énorme."
    Case 215
      Msg = "Les hommes de génie sont admirés; les hommes de fortune, enviés; les hommes de pouvoir, craints; seuls les hommes de caractère ont notre confiance."
    Case 216
      Msg = "Il y a plus de pouvoir dans une main ouverte que dans un poing fermé."
    Case 217
      Msg = "Le pouvoir est dangereux, à moins d'être accompagné d'humilité."
    Case 218
      Msg = "Bien des jeunes gens prometteurs se sont perdus ou ruinés parce qu'on leur a accordé rapidement plus de pouvoir qu'ils n'étaient capables de gérer."
    Case 219
      Msg = "Il est très bien de toujours chercher un compliment... à dire à quelqu'un d'autre."
    Case 220
      Msg = "Si nous ne sommes pas assez matures pour encaisser la critique, nous sommes trop immatures pour recevoir les éloges."
    Case 221
      Msg = "Un grand problème de notre société est que nous préférons être ruinés par les éloges que sauvés par la critique."
    Case 222
      Msg = "Moins de munitions ont été utilisées pendant certaines guerres du passé que pendant certains cessez-le-feu d'aujourd'hui."
    Case 223
      Msg = "Celui qui veut être grand doit être fervent dans ses prières, ferme dans ses principes, fonceur dans ses projets, et fidèle dans ses promesses."
    Case 224
      Msg = "Nous aurions sans doute encore plus de problèmes si toutes nos prières étaient exaucées."
    Case 225
      Msg = "Bien des gens prient pour plus de choses qu'ils ne sont prêts à travailler pour les obtenir."
    Case 226
      Msg = "Il est bien de prier pour qu'une erreur soit corrigée, mais en priant plus tôt, cette erreur aurait sans doute pu être évitée."
    Case 227
      Msg = "Si nous voulons que Dieu nous écoute quand nous prions, il nous faudra aussi L'écouter quand Il nous parle."
    Case 228
      Msg = "Rien n'est hors de la portée de la puissance d'une prière à Dieu, sauf ce qui est hors de la volonté de Dieu."
    Case 229
      Msg = "Tôt ou tard, nous avons besoin d'aide en provenance de l'étranger... ce genre d'aide que nous pouvons obtenir en priant."
    Case 230
      Msg = "Si nous sommes trop occupés pour prier, nous sommes trop occupés."
    Case 231
      Msg = "La puissance de la prière n'a pas besoin d'être prouvée, elle a besoin d'être éprouvée."
    Case 232
      Msg = "Lorsque nous offrons une prière à Dieu, évitons d'y placer trop de messages publicitaires."
    Case 233
      Msg = "N'espérons pas une réponse de mille dollars à une prière de dix sous."
    Case 234
      Msg = "La prière est le prélude à la paix, le prologue à la puissance, la préface d'un projet, et le parcours vers la perfection."
    Case 235
      Msg = "Celui qui ne prie pas en temps ensoleillé ne saura pas comment prier lorsque les nuages apparaîtront."
    Case 236
      Msg = "La religion de certaines personnes consiste essentiellement à prier Dieu de pourvoir à leurs besoins."
    Case 237
      Msg = "La prière ne doit pas nous permettre de cesser de faire des efforts."
    Case 238
      Msg = "Le secret de la prière est la prière en secret."
    Case 239
      Msg = "La tragédie d'aujourd'hui n'est pas la prière non exaucée, mais bien la prière non formulée."
    Case 240
      Msg = "La prière n'est pas un instrument que nous n'utilisons que lorsque tout le reste a échoué."
    Case 241
      Msg = "Il est plus facile de se battre pour des principes que de les appliquer dans sa vie."
    Case 242
      Msg = "Certaines personnes ne laissent jamais une idée interrompre le flot de leur conversation."
    Case 243
      Msg = "Aucun fermier n'a cultivé son champ en ne retournant la terre que dans ses rêves."
    Case 244
      Msg = "Demain est l'invention qui permet la plus grande économie d'énergie."
    Case 245
      Msg = "La bonté planifiée pour demain ne peut compter aujourd'hui."
    Case 246
      Msg = "Certaines tâches doivent être repoussées à plus tard une bonne dizaine de fois avant qu'elles glissent enfin hors de notre esprit..."
    Case 247
      Msg = "La perte de temps est le fertilisant qui permet aux difficultés de croître."
    Case 248
      Msg = "Il est toujours sage de remettre à demain ce que nous ne devrions pas faire de toute manière."
    Case 249
      Msg = "Nous ne pouvons échapper aux responsabilités de demain en les mettant de côté aujourd'hui."
    Case 250
      Msg = "Le travail le plus pénible au monde est celui qui aurait dû être fait hier."
    Case 251
      Msg = "Le travail pénible est souvent l'accumulation de tâches faciles qui auraient dû être accomplies la semaine précédente."
    Case 252
      Msg = "Notre langage est l'habit que portent nos pensées lorsqu'elles paraissent en public. Ne les revêtons donc pas de façon vulgaire ou négligée."
    Case 253
      Msg = "Mener une entreprise est comme jouer au tennis. Si vous n'excellez pas au service, vous risquez fort d'encaisser la défaite..."
    Case 254
      Msg = "Il vaut mieux refuser une demande avec fermeté et courtoisie que de faire une promesse que l'on ne pourra tenir."
    Case 255
      Msg = "L'eau et la religion, lorsque stagnantes, ne favorisent pas une pêche abondante, l'une de poissons, l'autre d'hommes."
    Case 256
      Msg = "Il nous faut faire plus que simplement examiner notre religion. Un verre d'eau ne satisfait la soif qu'après qu'on l'ait bu."
    Case 257
      Msg = "Une religion qui ne fait rien, qui ne coûte rien, qui ne change rien, qui n'endure rien, est une religion qui ne vaut rien."
    Case 258
      Msg = "Il est difficile de se sortir d'un lit douillet par un matin glacial. Il est plus difficile encore de se sortir de l'endettement."
    Case 259
      Msg = "En raison de l'inflation, il en coûte de plus en plus cher pour vivre au-dessus de ses moyens."
    Case 260
      Msg = "La religion authentique est la vie que nous vivons, et non seulement le credo auquel nous souscrivons."
    Case 261
      Msg = "Le monde se porterait bien mieux si les gens dépensaient autant d'énergie à mettre leur religion en pratique qu'ils le font pour la défendre."
    Case 262
      Msg = "En général, moins on investit dans quelque chose, plus la qualité en souffre. La religion ne fait pas exception à cette règle."
    Case 263
      Msg = "La religion est faite pour servir de pain quotidien, et non de gâteau pour les occasions spéciales."
    Case 264
      Msg = "Des milliers de gens sont des experts en religion, mais ne la pratiquent pas."
    Case 265
      Msg = "Il est bien plus facile de s'opposer à un effort d'évangélisation que d'y travailler et de se sacrifier pour que cela fonctionne."
    Case 266
      Msg = "La personne la plus inconfortable au monde est celle qui a juste assez de religion pour la rendre mal à l'aise, et pas assez pour la rendre joyeuse."
    Case 267
      Msg = "Trop de gens transportent leur religion comme un fardeau sur leurs épaules, plutôt que comme une chanson dans leur coeur."
    Case 268
      Msg = "Les divertissements peuvent nous aider à oublier nos problèmes. La religion peut nous aider à les résoudre."
    Case 269
      Msg = "Il est très difficile de vendre un produit que l'on n'a jamais utilisé, ou une religion que l'on n'a jamais mise en pratique."
    Case 270
      Msg = "Notre religion a bien peu d'utilité si elle ne nous amène pas à quitter les gradins pour descendre sur le terrain de jeu."
    Case 271
      Msg = "La religion de certaines personnes est très développée au niveau de la bouche, mais atrophiée au niveau des mains et des pieds."
    Case 272
      Msg = "Certains ont trop de religion pour être heureux à la taverne, et trop peu de religion pour être heureux à la réunion de prière."
    Case 273
      Msg = "La religion n'est pas une façon de voir certaines choses, mais une certaine façon de voir toutes les choses."
    Case 274
      Msg = "C'est une bien triste religion que celle qui n'est forte que lorsque son adepte est malade."
    Case 275
      Msg = "La religion est une excellente armure pour nous défendre, mais un piètre voile pour nous dissimuler."
    Case 276
      Msg = "Il est plus facile d'acquérir une bonne réputation que d'en perdre une mauvaise."
    Case 277
      Msg = "Lorsqu'un homme a la réputation de toujours dire la vérité, il n'a pas à prouver tout ce qu'il dit."
    Case 278
      Msg = "Trop de gens ont une réputation et un caractère qui ne pourraient se reconnaître s'ils se rencontraient dans l'obscurité."
    Case 279
      Msg = "Nous pouvons peut-être échanger notre réputation contre de l'argent, mais il sera pratiquement impossible de la racheter par la suite."
    Case 280
      Msg = "La vie débute par une cellule, et si justice était faite plus souvent, c'est aussi dans une cellule qu'elle devrait se terminer..."
    Case 281
      Msg = "L'art du commérage consiste à ne rien dire de telle façon que tout a été dit malgré tout..."
    Case 282
      Msg = "On peut éviter de faire face aux responsabilités, mais on ne peut éviter de faire face aux conséquences d'avoir évité de faire face aux responsabilités."
    Case 283
      Msg = "Le comble de l'embarras est atteint lorsque deux yeux se rencontrent de chaque côté d'un trou de serrure..."
    Case 284
      Msg = "La santé mentale est si précieuse, de nos jours, que bien des gens deviennent fous à essayer de l'acquérir."
    Case 285
      Msg = "Aucune passion au coeur de l'homme ne promet autant et ne contente aussi peu que celle de la vengeance."
    Case 286
      Msg = "La plus grande récompense pour le service à autrui est la satisfaction qui se retrouve dans son propre coeur."
    Case 287
      Msg = "Pour certaines personnes, garder un secret signifie baisser la voix lorsqu'on le révèle aux autres."
    Case 288
      Msg = "Si nous voulons qu'un secret soit gardé, gardons-le nous-mêmes."
    Case 289
      Msg = "Il est insensé de croire que le coeur de notre interlocuteur pourra garder un secret que notre propre coeur n'a pu garder."
    Case 290
      Msg = "La grandeur d'un homme ne se mesure pas par le nombre de ses serviteurs, mais bien par le nombre de personnes qu'il sert."
    Case 291
      Msg = "Dans une discussion qui tourne au vinaigre, la meilleure arme à tenir est notre langue."
    Case 292
      Msg = "Légaliser un péché ne le rend pas moins dangereux, et pas plus moral."
    Case 293
      Msg = "Le péché aurait bien peu d'adeptes si ses conséquences survenaient immédiatement."
    Case 294
      Msg = "Si nous désirons que nos projets prennent leur envol, gardons les coins de notre bouche orientés vers cette direction."
    Case 295
      Msg = "Un sourire est le langage magique de la diplomatie que même un bébé comprend."
    Case 296
      Msg = "Une personne qui n'est pas sympathique est tout simplement pathétique."
    Case 297
      Msg = "La sympathie est ce qui survient lorsqu'on pense avec son coeur."
    Case 298
      Msg = "Le tact est l'art de dire ce qu'il est approprié de dire, y compris rien du tout."
    Case 299
      Msg = "Bien des gens auraient une meilleure situation financière si leurs voisins n'étaient pas si extravagants..."
    ' Case 300 belongs to PensNo 1000, the largest value the draw can produce.
    Case 300
      Msg = "Ne soyons pas seulement reconnaissants pour ce que nous avons, soyons-le aussi pour ce que nous n'avons pas."
    End Select
  End Sub
  ''' <summary>
  ''' ControlBox is off in the designer, so the title bar has no close button. This button is the
  ''' visible way back to the quest.
  ''' </summary>
  Private Sub FermerActiv_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FermerActiv.Click
    Me.Close()
  End Sub
End Class
