' Gathers the numbered controls of several game forms into public arrays, so other code can reach
' a control by index rather than by name, and holds the game's shared state as public module
' fields. Most control groups come in pairs: the plain array takes its controls from the
' Description form, and the Main array takes the same-named controls from the Question form. The
' other groups come from the Joueurs, Quete, ArmureActiv, Categorie and Winner forms. Every field
' is set up together the first time any member of the module is used, and reading My.Forms at that
' moment creates a form's default instance if none exists yet. Because the fields are global, a
' write from any form is seen by every other reader, as with ITime, which the logo form resets and
' counts up.
Option Explicit On
''' <summary>
''' The arrays keep the controls of the form instances that existed when the module was first used;
''' if a form is disposed, My.Forms later hands out a new instance, but these arrays still point at
''' the old controls.
''' </summary>
Module DeclareArmure
    'Variables déclarées
    'Variables liées au contrôles dans les forms
    Public Answer() As System.Windows.Forms.RadioButton = {My.Forms.Description.Answer0, My.Forms.Description.Answer1, My.Forms.Description.Answer2, My.Forms.Description.Answer3, My.Forms.Description.Answer4}
    Public AnswerMain() As System.Windows.Forms.RadioButton = {My.Forms.Question.Answer0, My.Forms.Question.Answer1, My.Forms.Question.Answer2, My.Forms.Question.Answer3, My.Forms.Question.Answer4}
    ''' <summary>
    ''' Each group holds five controls whose names end in 0 to 4, and each control sits at the index
    ''' that matches its name ending. The same index k in a plain array and its Main twin therefore
    ''' names the same slot on the Description and Question forms.
    ''' </summary>
    Public AnswText() As System.Windows.Forms.TextBox = {My.Forms.Description.AnswText0, My.Forms.Description.AnswText1, My.Forms.Description.AnswText2, My.Forms.Description.AnswText3, My.Forms.Description.AnswText4}
    Public AnswTextMain() As System.Windows.Forms.TextBox = {My.Forms.Question.AnswText0, My.Forms.Question.AnswText1, My.Forms.Question.AnswText2, My.Forms.Question.AnswText3, My.Forms.Question.AnswText4}
    Public RepCadre() As System.Windows.Forms.TextBox = {My.Forms.Description.RepCadre0, My.Forms.Description.RepCadre1, My.Forms.Description.RepCadre2, My.Forms.Description.RepCadre3, My.Forms.Description.RepCadre4}
    Public RepCadreMain() As System.Windows.Forms.TextBox = {My.Forms.Question.RepCadre0, My.Forms.Question.RepCadre1, My.Forms.Question.RepCadre2, My.Forms.Question.RepCadre3, My.Forms.Question.RepCadre4}
    Public Resul() As System.Windows.Forms.TextBox = {My.Forms.Description.Resul0, My.Forms.Description.Resul1, My.Forms.Description.Resul2, My.Forms.Description.Resul3, My.Forms.Description.Resul4}
    Public ResulMain() As System.Windows.Forms.TextBox = {My.Forms.Question.Resul0, My.Forms.Question.Resul1, My.Forms.Question.Resul2, My.Forms.Question.Resul3, My.Forms.Question.Resul4}
    Public LabelNo() As System.Windows.Forms.Label = {My.Forms.Description.LabelNo0, My.Forms.Description.LabelNo1, My.Forms.Description.LabelNo2, My.Forms.Description.LabelNo3, My.Forms.Description.LabelNo4}
    Public LabelNoMain() As System.Windows.Forms.Label = {My.Forms.Question.LabelNo0, My.Forms.Question.LabelNo1, My.Forms.Question.LabelNo2, My.Forms.Question.LabelNo3, My.Forms.Question.LabelNo4}
    ''' <summary>
    ''' Holds seven bars, indices 0 to 6, not five like the groups around it. This is the same count
    ''' as the Box pictures and the arrays declared with bound 6 further down.
    ''' </summary>
    Public Meter() As Syncfusion.Windows.Forms.Tools.ProgressBarAdv = {My.Forms.Question.Meter0, My.Forms.Question.Meter1, My.Forms.Question.Meter2, My.Forms.Question.Meter3, My.Forms.Question.Meter4, My.Forms.Question.Meter5, My.Forms.Question.Meter6}
    ''' <summary>
    ''' Every Joueurs array below has five entries, and index p in each one is the control whose
    ''' name ends in p. That matches the bound 4 of Fac, Layer, Nam and the other five-slot arrays.
    ''' </summary>
    Public Nom() As System.Windows.Forms.TextBox = {My.Forms.Joueurs.Nom0, My.Forms.Joueurs.Nom1, My.Forms.Joueurs.Nom2, My.Forms.Joueurs.Nom3, My.Forms.Joueurs.Nom4}
    Public NoAng() As System.Windows.Forms.HScrollBar = {My.Forms.Joueurs.NoAng0, My.Forms.Joueurs.NoAng1, My.Forms.Joueurs.NoAng2, My.Forms.Joueurs.NoAng3, My.Forms.Joueurs.NoAng4}
    Public NoLayer() As System.Windows.Forms.HScrollBar = {My.Forms.Joueurs.NoLayer0, My.Forms.Joueurs.NoLayer1, My.Forms.Joueurs.NoLayer2, My.Forms.Joueurs.NoLayer3, My.Forms.Joueurs.NoLayer4}
    Public Laye() As System.Windows.Forms.TextBox = {My.Forms.Joueurs.Laye0, My.Forms.Joueurs.Laye1, My.Forms.Joueurs.Laye2, My.Forms.Joueurs.Laye3, My.Forms.Joueurs.Laye4}
    Public OptHuman() As System.Windows.Forms.RadioButton = {My.Forms.Joueurs.OptHuman0, My.Forms.Joueurs.OptHuman1, My.Forms.Joueurs.OptHuman2, My.Forms.Joueurs.OptHuman3, My.Forms.Joueurs.OptHuman4}
    Public OptCompu() As System.Windows.Forms.RadioButton = {My.Forms.Joueurs.OptCompu0, My.Forms.Joueurs.OptCompu1, My.Forms.Joueurs.OptCompu2, My.Forms.Joueurs.OptCompu3, My.Forms.Joueurs.OptCompu4}
    Public OptForce() As System.Windows.Forms.ComboBox = {My.Forms.Joueurs.OptForce0, My.Forms.Joueurs.OptForce1, My.Forms.Joueurs.OptForce2, My.Forms.Joueurs.OptForce3, My.Forms.Joueurs.OptForce4}
    Public Categories() As System.Windows.Forms.Button = {My.Forms.Joueurs.Categories0, My.Forms.Joueurs.Categories1, My.Forms.Joueurs.Categories2, My.Forms.Joueurs.Categories3, My.Forms.Joueurs.Categories4}
    Public Ang() As System.Windows.Forms.TextBox = {My.Forms.Joueurs.Ang0, My.Forms.Joueurs.Ang1, My.Forms.Joueurs.Ang2, My.Forms.Joueurs.Ang3, My.Forms.Joueurs.Ang4}
    Public Face() As System.Windows.Forms.PictureBox = {My.Forms.Joueurs.Face0, My.Forms.Joueurs.Face1, My.Forms.Joueurs.Face2, My.Forms.Joueurs.Face3, My.Forms.Joueurs.Face4}
    Public Faceno() As System.Windows.Forms.VScrollBar = {My.Forms.Joueurs.Faceno0, My.Forms.Joueurs.Faceno1, My.Forms.Joueurs.Faceno2, My.Forms.Joueurs.Faceno3, My.Forms.Joueurs.Faceno4}
    Public LayerPerc() As System.Windows.Forms.Label = {My.Forms.Joueurs.LayerPerc0, My.Forms.Joueurs.LayerPerc1, My.Forms.Joueurs.LayerPerc2, My.Forms.Joueurs.LayerPerc3, My.Forms.Joueurs.LayerPerc4}
    Public RankName() As System.Windows.Forms.Label = {My.Forms.Quete.RankName0, My.Forms.Quete.RankName1, My.Forms.Quete.RankName2, My.Forms.Quete.RankName3, My.Forms.Quete.RankName4}
    Public RankScor() As Syncfusion.Windows.Forms.Tools.ProgressBarAdv = {My.Forms.Quete.RankScor0, My.Forms.Quete.RankScor1, My.Forms.Quete.RankScor2, My.Forms.Quete.RankScor3, My.Forms.Quete.RankScor4}
    ''' <summary>
    ''' Holds thirty-seven buttons, Candle00 to Candle36. CandleVal and CandleCheck are declared
    ''' with bound 36, so each has exactly one slot per button.
    ''' </summary>
    Public Candle() As System.Windows.Forms.Button = {My.Forms.Quete.Candle00, My.Forms.Quete.Candle01, My.Forms.Quete.Candle02, My.Forms.Quete.Candle03, My.Forms.Quete.Candle04, My.Forms.Quete.Candle05,
        My.Forms.Quete.Candle06, My.Forms.Quete.Candle07, My.Forms.Quete.Candle08, My.Forms.Quete.Candle09, My.Forms.Quete.Candle10, My.Forms.Quete.Candle11,
        My.Forms.Quete.Candle12, My.Forms.Quete.Candle13, My.Forms.Quete.Candle14, My.Forms.Quete.Candle15, My.Forms.Quete.Candle16, My.Forms.Quete.Candle17,
        My.Forms.Quete.Candle18, My.Forms.Quete.Candle19, My.Forms.Quete.Candle20, My.Forms.Quete.Candle21, My.Forms.Quete.Candle22, My.Forms.Quete.Candle23,
        My.Forms.Quete.Candle24, My.Forms.Quete.Candle25, My.Forms.Quete.Candle26, My.Forms.Quete.Candle27, My.Forms.Quete.Candle28, My.Forms.Quete.Candle29,
        My.Forms.Quete.Candle30, My.Forms.Quete.Candle31, My.Forms.Quete.Candle32, My.Forms.Quete.Candle33, My.Forms.Quete.Candle34, My.Forms.Quete.Candle35,
        My.Forms.Quete.Candle36}
    ''' <summary>
    ''' Holds sixteen pictures, indices 0 to 15, the same count as the ActCard check boxes declared
    ''' next.
    ''' </summary>
    Public PicSet() As System.Windows.Forms.PictureBox = {My.Forms.ArmureActiv.PicSet0, My.Forms.ArmureActiv.PicSet1, My.Forms.ArmureActiv.PicSet2, My.Forms.ArmureActiv.PicSet3,
        My.Forms.ArmureActiv.PicSet4, My.Forms.ArmureActiv.PicSet5, My.Forms.ArmureActiv.PicSet6, My.Forms.ArmureActiv.PicSet7,
        My.Forms.ArmureActiv.PicSet8, My.Forms.ArmureActiv.PicSet9, My.Forms.ArmureActiv.PicSet10, My.Forms.ArmureActiv.PicSet11,
        My.Forms.ArmureActiv.PicSet12, My.Forms.ArmureActiv.PicSet13, My.Forms.ArmureActiv.PicSet14, My.Forms.ArmureActiv.PicSet15}
    Public CardCat() As System.Windows.Forms.RadioButton = {My.Forms.ArmureActiv.CardCat1, My.Forms.ArmureActiv.CardCat1, My.Forms.ArmureActiv.CardCat2, My.Forms.ArmureActiv.CardCat3, My.Forms.ArmureActiv.CardCat4,
        My.Forms.ArmureActiv.CardCat5, My.Forms.ArmureActiv.CardCat6, My.Forms.ArmureActiv.CardCat7, My.Forms.ArmureActiv.CardCat8, My.Forms.ArmureActiv.CardCat9}
    Public ActCard() As System.Windows.Forms.CheckBox = {My.Forms.ArmureActiv.ActCard0, My.Forms.ArmureActiv.ActCard1, My.Forms.ArmureActiv.ActCard2, My.Forms.ArmureActiv.ActCard3,
        My.Forms.ArmureActiv.ActCard4, My.Forms.ArmureActiv.ActCard5, My.Forms.ArmureActiv.ActCard6, My.Forms.ArmureActiv.ActCard7,
        My.Forms.ArmureActiv.ActCard8, My.Forms.ArmureActiv.ActCard9, My.Forms.ArmureActiv.ActCard10, My.Forms.ArmureActiv.ActCard11,
        My.Forms.ArmureActiv.ActCard12, My.Forms.ArmureActiv.ActCard13, My.Forms.ArmureActiv.ActCard14, My.Forms.ArmureActiv.ActCard15}
    ''' <summary>
    ''' This array and DescrCateg each hold fifteen controls, indices 0 to 14. That range is also
    ''' the second index of CatPlay and ZCatPlay and the length of QCount and VolData.
    ''' </summary>
    Public CheckCat() As System.Windows.Forms.CheckBox = {My.Forms.Categorie.CheckCat0, My.Forms.Categorie.CheckCat1, My.Forms.Categorie.CheckCat2, My.Forms.Categorie.CheckCat3, My.Forms.Categorie.CheckCat4,
        My.Forms.Categorie.CheckCat5, My.Forms.Categorie.CheckCat6, My.Forms.Categorie.CheckCat7, My.Forms.Categorie.CheckCat8, My.Forms.Categorie.CheckCat9,
        My.Forms.Categorie.CheckCat10, My.Forms.Categorie.CheckCat11, My.Forms.Categorie.CheckCat12, My.Forms.Categorie.CheckCat13, My.Forms.Categorie.CheckCat14}
    Public DescrCateg() As System.Windows.Forms.Button = {My.Forms.Categorie.DescrCateg0, My.Forms.Categorie.DescrCateg1, My.Forms.Categorie.DescrCateg2, My.Forms.Categorie.DescrCateg3, My.Forms.Categorie.DescrCateg4,
        My.Forms.Categorie.DescrCateg5, My.Forms.Categorie.DescrCateg6, My.Forms.Categorie.DescrCateg7, My.Forms.Categorie.DescrCateg8, My.Forms.Categorie.DescrCateg9,
        My.Forms.Categorie.DescrCateg10, My.Forms.Categorie.DescrCateg11, My.Forms.Categorie.DescrCateg12, My.Forms.Categorie.DescrCateg13, My.Forms.Categorie.DescrCateg14}
    ''' <summary>
    ''' Holds seven pictures, indices 0 to 6, matching the seven Meter bars.
    ''' </summary>
    Public Box() As System.Windows.Forms.PictureBox = {My.Forms.Winner.Box0, My.Forms.Winner.Box1, My.Forms.Winner.Box2, My.Forms.Winner.Box3, My.Forms.Winner.Box4, My.Forms.Winner.Box5, My.Forms.Winner.Box6}
    Public PIC As String
    'Variables pour constitution du deck
    Public CardAtt(80), CardActiv(80) As Integer 'Le deck de la table
    Public CarteId(80) As String 'Deck adversaire
    'Variables liées à la gestion du déroulement de la partie
    Public I, ITime, ITime4, ITime2, ITime3, ReadyAnswer, Rank1, RkOk, ZZ, ZCatPlay(4, 14), Gagnant As Integer
    Public CatPlay(4, 14) As Integer 'Ordre des catégories pour le déroulement de la partie
    ''' <summary>
    ''' ZRep is a String array with five slots, indices 0 to 4, like the other per-player arrays.
    ''' </summary>
    Public Reponse, ZRep(4) As String 'Réponse sélectionnée si A on lit QSA si B on lit QSB si C on lit QSC
    ''' <summary>
    ''' A bound of 6 gives seven slots per array, one for each index of the seven-element Meter and
    ''' Box arrays.
    ''' </summary>
    Public CongItem(6), ScoItem(6), RkItem(6) As Integer 'Points obtenus au tour à chaque item
    Public CongRat(6) As Integer
    Public FixItem(6), Fac(4), Layer(4) As Integer
    Public NPlay, NPlay2 As Integer
    Public PlayHum(4), PlayOrdi(4), ZVolDataPlay(4) As Integer
    'Variables liées a la gestion de l'ordre d'apparation des candles
    Public CandleVal(36), CandleCheck(36) As Integer
    ''' <summary>
    ''' FixOK, RewaMet and Rewa each hold thirteen integers, indices 0 to 12; the other names on
    ''' this line are scalars.
    ''' </summary>
    Public CandleOrdi, CandleUsed, NoCard, FixOK(12), RewaMet(12), Rewa(12) As Integer
    Public CooX, CooY, NoQuesTrim, FirstRead, II As Integer
    ''' <summary>
    ''' Q is a 15 by 501 table. QCount has one slot for each value of Q's first index, 0 to 14, the
    ''' same range as the fifteen category controls.
    ''' </summary>
    Public Q(14, 500), QCount(14), ReadId, ResIndex As Integer
    'Variables liées a la gestion de la pensée
    Public NoQues, RepCateg, TrimQues As Integer
    Public S As String
    Public NoWeak, PensNo As Integer
    Public Bidz As String
    Public NoDesac, CatChosen, TotAng(4), Anges(4), AngDesac(4), NoHagCount As Integer
    Public Desamorc, ResOk, ResOrdiOk, NoHaggle, NoCandle As Integer
    Public Msg As String
    Public ReferCateg, CatChosenFile, DescText As String
    Public IdCateg, IdDescr, III, DeclTime4, K As Integer
    ''' <summary>
    ''' The As String ends the first group, so only ZQue and ZRef are strings; Residu, J and X are
    ''' Integer.
    ''' </summary>
    Public ZQue, ZRef As String, Residu, J, X As Integer
    ''' <summary>
    ''' Has 1001 slots, indices 0 to 1000.
    ''' </summary>
    Public PensNoChk(1000) As Integer 'N° de pensée coché 
    Public GoodOrdi As Integer 'Stabilise le placement du ordi sur la bonne question
    Public StylSort As Integer
    Public CongOK, QuesOK, BonneRep As Integer
    Public ZPos As String
    ''' <summary>
    ''' Has six slots, indices 0 to 5, which is one more than the five RankName labels and RankScor
    ''' bars.
    ''' </summary>
    Public Rk(5) As Integer
    Public VolData(14), VolDataPlay(4), RankJ As Integer 'Nombre de volume par catégorie
    ''' <summary>
    ''' Each of these seven Single arrays has five slots, indices 0 to 4, the same size as the
    ''' per-player arrays.
    ''' </summary>
    Public ZSwor(4), ZHelm(4), ZShoe(4), ZBelt(4), ZBrea(4), ZOver(4), ZShie(4) As Single
    Public PZ As Integer
    Public ZOrd(4) As Integer
    Public ForceOrdi(4) As Integer
    Public ActivLoaded As Integer
    ''' <summary>
    ''' Both arrays are Single with five slots, so they can hold fractional steps, unlike the
    ''' Integer per-player arrays.
    ''' </summary>
    Public StepLay(4), StepLa(4) As Single
    Public AngelCount As Integer
    ''' <summary>
    ''' Holds four strings, indices 0 to 3.
    ''' </summary>
    Public Descr(3) As String
    Public Nam(4) As String
    Public RkNo, Reini, RkInc As Integer
    Public ArmorMenu As Integer
End Module
