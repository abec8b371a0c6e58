' Runs a hangman round. A player name is set, one of seven themed lists is chosen, a hidden word
' is drawn at random, and clicking letter keys reveals that word until it is found or the jokers
' run out. Every handler reads and writes form-level fields: joueur, motchoisi (the answer),
' motvide (the masked word), lmc (its length), nbe (jokers left) and bc (hits for one key).
' Entree_Click must set joueur and show the theme checkboxes before a Check handler runs. A Check
' handler must set motchoisi, motvide and lmc before any letter key is usable.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic

Namespace JeuDuPendu
Partial Friend Class Pendu
	Inherits System.Windows.Forms.Form
	

    ''' <summary>
    ''' Starts a European-capitals round: it draws a word, builds a mask of the same length, resets
    ''' the jokers and shows the on-screen keyboard.
    ''' </summary>
    Private Sub Check3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Check3.Click

        choix = 3
        Rubrique = "Capitales des pays européens"
        ' Only the clicked checkbox stays visible, so no second theme can be started over this
        ' one.
        Check1.Visible = False : Check2.Visible = False : Check4.Visible = False : Check5.Visible = False : Check6.Visible = False : Check7.Visible = False

' Rnd returns a value in [0, 1), so Int(30 * Rnd() + 1) falls between 1 and 30; for example, Rnd =
' 0.41 gives Int(13.3) = 13, which selects LUXEMBOURG.
L0:     Randomize() : Nb = Int(30 * Rnd() + 1) : If Nb > 30 Then GoTo L0

        ' Each slot number maps to one word through a chain of independent If tests; a number with
        ' no matching line would leave motchoisi as it was.
        If Nb = 1 Then motchoisi = "PARIS"
        If Nb = 2 Then motchoisi = "LONDRES"
        If Nb = 3 Then motchoisi = "AMSTERDAM"
        If Nb = 4 Then motchoisi = "BERLIN"
        If Nb = 5 Then motchoisi = "ROME"
        If Nb = 6 Then motchoisi = "BRUXELLES"
        If Nb = 7 Then motchoisi = "VARSOVIE"
        If Nb = 8 Then motchoisi = "BUCAREST"
        If Nb = 9 Then motchoisi = "DUBLIN"
        If Nb = 10 Then motchoisi = "REYKJAVIK"
        If Nb = 11 Then motchoisi = "BUDAPEST"
        If Nb = 12 Then motchoisi = "BERNE"
        If Nb = 13 Then motchoisi = "LUXEMBOURG"
        If Nb = 14 Then motchoisi = "MOSCOU"
        If Nb = 15 Then motchoisi = "TIRANA"
        If Nb = 16 Then motchoisi = "MONTE-CARLO"
        If Nb = 17 Then motchoisi = "MADRID"
        If Nb = 18 Then motchoisi = "LISBONNE"
        If Nb = 19 Then motchoisi = "ANDORRE"
        If Nb = 20 Then motchoisi = "VADUZ"
        If Nb = 21 Then motchoisi = "PRAGUE"
        If Nb = 22 Then motchoisi = "BELGRADE"
        If Nb = 23 Then motchoisi = "BRATISLAVA"
        If Nb = 24 Then motchoisi = "OSLO"
        If Nb = 25 Then motchoisi = "STOCKHOLM"
        If Nb = 26 Then motchoisi = "HELSINKI"
        If Nb = 27 Then motchoisi = "RIGA"
        If Nb = 28 Then motchoisi = "VADUZ"
        If Nb = 29 Then motchoisi = "LA VALETTE"
        If Nb = 30 Then motchoisi = "SOFIA"

        ' The mask has one "?" per character of the answer, so motvide and motchoisi always have
        ' equal length and can be compared directly to detect a win.
        lmc = Len(motchoisi)
        ' créer une chaine de caractère de cette longueur constituée de lettres ?
        motvide = ""
        ' For PARIS, lmc is 5 and the loop builds "?????".
        For ix = 1 To lmc
            motvide = motvide & "?"
        Next

        'affichage des valeurs des variables, initialisées ci-dessus...

        nbe = 7
        Label1.Visible = True
        ' The round starts with 7 jokers; Str adds a leading space for non-negative numbers, so
        ' the label reads " 7".
        Label2.Text = Str(nbe)
        Label2.Visible = True

        aff.Text = motvide
        aff.Visible = True
        theme.Text = "Thème choisi: Capitales d'Europe"
        theme.Visible = True
        ' lmc counts every character, including spaces, hyphens and apostrophes, so "LA VALETTE"
        ' is announced as 10 letters.
        Consignes.Text = joueur & "," & vbNewLine & "tu dois trouver un mot de " & Str(lmc) & "  lettres."
        Consignes.Visible = True
        Accueil.Text = joueur & ", tu dois trouver un mot de " & Str(lmc) & "  lettres." & " Attention, les espaces, traits d'union ou apostrophes peuvent être comptés dans le nombre de lettres..."
        aff.Visible = True
        ' The prompt is kept in MsgLb3 as well as shown in Label3.
        MsgLb3 = joueur & vbNewLine & "clique sur une touche"
        Label3.Text = MsgLb3
        Label3.Visible = True
        ' Every letter key is shown again, which undoes the hiding done by the letter handlers and
        ' the end of a previous round.
        A.Visible = True
        Z.Visible = True
        LettreE.Visible = True
        R.Visible = True
        T.Visible = True
        Y.Visible = True
        U.Visible = True
        I.Visible = True
        O.Visible = True
        P.Visible = True
        Q.Visible = True
        S.Visible = True
        D.Visible = True
        F.Visible = True
        G.Visible = True
        H.Visible = True
        J.Visible = True
        K.Visible = True
        L.Visible = True
        M.Visible = True
        W.Visible = True
        X.Visible = True
        C.Visible = True
        V.Visible = True
        B.Visible = True
        N.Visible = True
        ' The hyphen, space and apostrophe keys are needed because the mask also hides those
        ' characters; the word only counts as found once they are revealed too.
        tiret.Visible = True
        Barre.Visible = True
        apostrophe.Visible = True

    End Sub


    ''' <summary>
    ''' Same sequence as Check3_Click, but for the miscellaneous-words list, which leaves slot 22
    ''' empty.
    ''' </summary>
    Private Sub Check4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Check4.Click

        choix = 4
        Rubrique = "Mots choisis au hasard"
        Check1.Visible = False : Check2.Visible = False : Check3.Visible = False : Check5.Visible = False : Check6.Visible = False : Check7.Visible = False

' This gives a whole number from 1 to 30, as in the other themes; 22 has no word here, so it draws again.
L0:     Randomize() : Nb = Int(30 * Rnd() + 1) : If Nb > 30 Or Nb = 22 Then GoTo L0

        ' A hyphenated entry such as TOHU-BOHU gives lmc = 9 and a 9-character mask, with the
        ' hyphen hidden like any letter.
        If Nb = 1 Then motchoisi = "ANTICONSTITUTIONNELLEMENT"
        If Nb = 2 Then motchoisi = "CHARIVARI"
        If Nb = 3 Then motchoisi = "TOHU-BOHU"
        If Nb = 4 Then motchoisi = "TINTAMARRE"
        If Nb = 5 Then motchoisi = "VACARME"
        If Nb = 6 Then motchoisi = "BROUHAHA"
        If Nb = 7 Then motchoisi = "VENDEMIAIRE"
        If Nb = 8 Then motchoisi = "GERMINAL"
        If Nb = 9 Then motchoisi = "OCTOBRE"
        If Nb = 10 Then motchoisi = "CHOUETTE"
        If Nb = 11 Then motchoisi = "VILLAGE"
        If Nb = 12 Then motchoisi = "CHAT-HUANT"
        If Nb = 13 Then motchoisi = "BANANERAIE"
        If Nb = 14 Then motchoisi = "CACAHUETE"
        If Nb = 15 Then motchoisi = "SALSEPAREILLE"
        If Nb = 16 Then motchoisi = "TONNERRE"
        If Nb = 17 Then motchoisi = "COUETTE"
        If Nb = 18 Then motchoisi = "ARRIERE-GRAND-PERE"
        If Nb = 19 Then motchoisi = "REGLEMENTATION"
        If Nb = 20 Then motchoisi = "CINEMATOGRAPHE"
        If Nb = 21 Then motchoisi = "PRESIDENCE"
        If Nb = 23 Then motchoisi = "CAMEMBERT"
        If Nb = 24 Then motchoisi = "JOURNAL"
        If Nb = 25 Then motchoisi = "LESSIVEUSE"
        If Nb = 26 Then motchoisi = "PRESIDENT"
        If Nb = 27 Then motchoisi = "VINAIGRE"
        ' TONNERRE DE BREST is 17 characters long including its two spaces, so the mask is 17 "?"
        ' characters.
        If Nb = 28 Then motchoisi = "TONNERRE DE BREST"
        If Nb = 29 Then motchoisi = "PIED DE BICHE"
        If Nb = 30 Then motchoisi = "ARRIERE-GRAND-MERE"

        ' The length is taken after the draw, so it always matches whichever word was selected.
        lmc = Len(motchoisi)

        motvide = ""
        For ix = 1 To lmc
            motvide = motvide & "?"
        Next

        'affichage des valeurs des variables, initialisées ci-dessus...

        nbe = 7
        Label1.Visible = True
        Label2.Text = Str(nbe)
        Label2.Visible = True

        aff.Text = motvide
        aff.Visible = True
        theme.Text = "Divers mots choisis au hasard"
        theme.Visible = True
        Consignes.Text = joueur & "," & vbNewLine & "tu dois trouver un mot de " & Str(lmc) & "  lettres."
        Consignes.Visible = True
        Accueil.Text = joueur & ", tu dois trouver un mot de " & Str(lmc) & "  lettres." & " Attention, les espaces, traits d'union ou apostrophes peuvent être comptés dans le nombre de lettres..."
        aff.Visible = True
        MsgLb3 = joueur & vbNewLine & "clique sur une touche"
        Label3.Text = MsgLb3
        Label3.Visible = True
        A.Visible = True
        Z.Visible = True
        LettreE.Visible = True
        R.Visible = True
        T.Visible = True
        Y.Visible = True
        U.Visible = True
        I.Visible = True
        O.Visible = True
        P.Visible = True
        Q.Visible = True
        S.Visible = True
        D.Visible = True
        F.Visible = True
        G.Visible = True
        H.Visible = True
        J.Visible = True
        K.Visible = True
        L.Visible = True
        M.Visible = True
        W.Visible = True
        X.Visible = True
        C.Visible = True
        V.Visible = True
        B.Visible = True
        N.Visible = True
        tiret.Visible = True
        Barre.Visible = True
        apostrophe.Visible = True

    End Sub
    ''' <summary>
    ''' Same sequence as Check3_Click, for the job-names list with slot 22 left empty.
    ''' </summary>
    Private Sub Check5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Check5.Click

        choix = 5
        Rubrique = "Noms de métiers"
        Check1.Visible = False : Check2.Visible = False : Check3.Visible = False : Check4.Visible = False : Check6.Visible = False : Check7.Visible = False

' This gives a whole number from 1 to 30, as in the other themes; 22 has no word here, so it draws again.
L0:     Randomize() : Nb = Int(30 * Rnd() + 1) : If Nb > 30 Or Nb = 22 Then GoTo L0

        If Nb = 1 Then motchoisi = "ARCHITECTE"
        If Nb = 2 Then motchoisi = "AMBASSADEUR"
        If Nb = 3 Then motchoisi = "SERRURIER"
        If Nb = 4 Then motchoisi = "AGRICULTEUR"
        If Nb = 5 Then motchoisi = "OSTREICULTEUR"
        If Nb = 6 Then motchoisi = "PECHEUR"
        If Nb = 7 Then motchoisi = "ELECTRICIEN"
        If Nb = 8 Then motchoisi = "ELECTRONICIEN"
        If Nb = 9 Then motchoisi = "INFORMATICIEN"
        If Nb = 10 Then motchoisi = "OPERATRICE"
        If Nb = 11 Then motchoisi = "SECRETAIRE"
        If Nb = 12 Then motchoisi = "PROFESSEUR"
        If Nb = 13 Then motchoisi = "DIPLOMATE"
        If Nb = 14 Then motchoisi = "INTERPRETE"
        If Nb = 15 Then motchoisi = "TRADUCTEUR"
        If Nb = 16 Then motchoisi = "ECRIVAIN"
        If Nb = 17 Then motchoisi = "FLEURISTE"
        If Nb = 18 Then motchoisi = "COMMERCANT"
        If Nb = 19 Then motchoisi = "CAISSIERE"
        If Nb = 20 Then motchoisi = "VENDEUSE"
        If Nb = 21 Then motchoisi = "INFIRMIERE"
        If Nb = 23 Then motchoisi = "MEDECIN"
        If Nb = 24 Then motchoisi = "CHIRURGIEN"
        If Nb = 25 Then motchoisi = "DENTISTE"
        If Nb = 26 Then motchoisi = "SAGE-FEMME"
        If Nb = 27 Then motchoisi = "CARRELEUR"
        If Nb = 28 Then motchoisi = "MAITRE-NAGEUR"
        ' CHEF DE PROJET is 14 characters long, and both spaces must be revealed with the space
        ' key.
        If Nb = 29 Then motchoisi = "CHEF DE PROJET"
        If Nb = 30 Then motchoisi = "JOURNALISTE"

        lmc = Len(motchoisi)
        motvide = ""
        For ix = 1 To lmc
            motvide = motvide & "?"
        Next

        'affichage des valeurs des variables, initialisées ci-dessus...

        nbe = 7
        Label1.Visible = True
        Label2.Text = Str(nbe)
        Label2.Visible = True

        aff.Text = motvide
        aff.Visible = True
        theme.Text = "Thème choisi: Noms de métiers"
        theme.Visible = True
        Consignes.Text = joueur & "," & vbNewLine & "tu dois trouver un mot de " & Str(lmc) & "  lettres."
        Consignes.Visible = True
        Accueil.Text = joueur & ", tu dois trouver un mot de " & Str(lmc) & "  lettres." & " Attention, les espaces, traits d'union ou apostrophes peuvent être comptés dans le nombre de lettres..."
        aff.Visible = True
        MsgLb3 = joueur & vbNewLine & "clique sur une touche"
        Label3.Text = MsgLb3
        Label3.Visible = True
        A.Visible = True
        Z.Visible = True
        LettreE.Visible = True
        R.Visible = True
        T.Visible = True
        Y.Visible = True
        U.Visible = True
        I.Visible = True
        O.Visible = True
        P.Visible = True
        Q.Visible = True
        S.Visible = True
        D.Visible = True
        F.Visible = True
        G.Visible = True
        H.Visible = True
        J.Visible = True
        K.Visible = True
        L.Visible = True
        M.Visible = True
        W.Visible = True
        X.Visible = True
        C.Visible = True
        V.Visible = True
        B.Visible = True
        N.Visible = True
        tiret.Visible = True
        Barre.Visible = True
        apostrophe.Visible = True

    End Sub
    ''' <summary>
    ''' Same sequence as Check3_Click, for the countries list; 33 slots minus the empty slot 22
    ''' leave 32 possible words.
    ''' </summary>
    Private Sub Check6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Check6.Click

        choix = 6
        Rubrique = "Pays du Monde"
        Check1.Visible = False : Check2.Visible = False : Check3.Visible = False : Check4.Visible = False : Check5.Visible = False : Check7.Visible = False
' This list is longer, so the multiplier is 33 and Nb ranges from 1 to 33; 22 has no word, so it draws again.
L0:     Randomize() : Nb = Int(33 * Rnd() + 1) : If Nb > 33 Or Nb = 22 Then GoTo L0

        If Nb = 1 Then motchoisi = "AFGHANISTAN"
        If Nb = 2 Then motchoisi = "ALBANIE"
        If Nb = 3 Then motchoisi = "ALGERIE"
        If Nb = 4 Then motchoisi = "ALLEMAGNE"
        If Nb = 5 Then motchoisi = "ANDORRE"
        If Nb = 6 Then motchoisi = "ARMENIE"
        If Nb = 7 Then motchoisi = "ARGENTINE"
        If Nb = 8 Then motchoisi = "AZERBAIDJAN"
        If Nb = 9 Then motchoisi = "AUSTRALIE"
        If Nb = 10 Then motchoisi = "AUTRICHE"
        If Nb = 11 Then motchoisi = "BELGIQUE"
        If Nb = 12 Then motchoisi = "BIRMANIE"
        If Nb = 13 Then motchoisi = "BOLIVIE"
        If Nb = 14 Then motchoisi = "BRESIL"
        If Nb = 15 Then motchoisi = "BULGARIE"
        If Nb = 16 Then motchoisi = "BURUNDI"
        If Nb = 17 Then motchoisi = "CAMBODGE"
        If Nb = 18 Then motchoisi = "CAMEROUN"
        If Nb = 19 Then motchoisi = "CANADA"
        If Nb = 20 Then motchoisi = "SRILANKA"
        If Nb = 21 Then motchoisi = "CHILI"
        If Nb = 23 Then motchoisi = "CHINE"
        If Nb = 24 Then motchoisi = "CHYPRE"
        If Nb = 25 Then motchoisi = "IRAN"
        If Nb = 26 Then motchoisi = "TUNISIE"
        If Nb = 27 Then motchoisi = "SENEGAL"
        If Nb = 28 Then motchoisi = "MAROC"
        If Nb = 29 Then motchoisi = "GABON"
        If Nb = 30 Then motchoisi = "PORTUGAL"
        If Nb = 31 Then motchoisi = "AFRIQUE DU SUD"
        ' COTE D'IVOIRE is 13 characters long, and the apostrophe and the space each take one
        ' position in the mask.
        If Nb = 32 Then motchoisi = "COTE D'IVOIRE"
        If Nb = 33 Then motchoisi = "BURKINA FASSO"

        lmc = Len(motchoisi)
        motvide = ""
        For ix = 1 To lmc
            motvide = motvide & "?"
        Next

        'affichage des valeurs des variables, initialisées ci-dessus...

        nbe = 7
        Label1.Visible = True
        Label2.Text = Str(nbe)
        Label2.Visible = True

        aff.Text = motvide
        aff.Visible = True
        theme.Text = "Thème choisi: Pays du Monde"
        theme.Visible = True
        Consignes.Text = joueur & "," & vbNewLine & "tu dois trouver un mot de " & Str(lmc) & "  lettres."
        Consignes.Visible = True
        Accueil.Text = joueur & ", tu dois trouver un mot de " & Str(lmc) & "  lettres." & " Attention, les espaces, traits d'union ou apostrophes peuvent être comptés dans le nombre de lettres..."
        aff.Visible = True
        MsgLb3 = joueur & vbNewLine & "clique sur une touche"
        Label3.Text = MsgLb3
        Label3.Visible = True
        A.Visible = True
        Z.Visible = True
        LettreE.Visible = True
        R.Visible = True
        T.Visible = True
        Y.Visible = True
        U.Visible = True
        I.Visible = True
        O.Visible = True
        P.Visible = True
        Q.Visible = True
        S.Visible = True
        D.Visible = True
        F.Visible = True
        G.Visible = True
        H.Visible = True
        J.Visible = True
        K.Visible = True
        L.Visible = True
        M.Visible = True
        W.Visible = True
        X.Visible = True
        C.Visible = True
        V.Visible = True
        B.Visible = True
        N.Visible = True
        tiret.Visible = True
        Barre.Visible = True
        apostrophe.Visible = True


    End Sub
    ''' <summary>
    ''' Starts the user-word theme. No word is drawn here; the handler only reveals the Perso entry
    ''' box and the op control so the player can type the word to guess.
    ''' </summary>
    Private Sub Check7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Check7.Click

        choix = 7
        Rubrique = "Mots proposés par l'utilisateur"

        Check1.Visible = False : Check2.Visible = False : Check3.Visible = False : Check4.Visible = False : Check5.Visible = False : Check6.Visible = False
        ' Perso is made visible before it is given focus, because a hidden control cannot take the
        ' keyboard focus.
        Perso.Visible = True

        Consignes.Text = joueur & "," & vbNewLine & "propose toi-même le mot à trouver ci-dessous puis clique si OK:"
        Consignes.Visible = True
        Perso.Visible = True
        op.Visible = True

        ' Msg1 and msg1 name the same field, since Visual Basic identifiers are not
        ' case-sensitive. The warning matters because the letter handlers compare against
        ' uppercase letters only.
        Msg1 = "Attention, " & joueur & ", tu dois taper un mot exclusivement en MAJUSCULES sinon il ne sera pas pris en compte par le logiciel. (Espace, trait d'union et apostrophe acceptés)"
        Accueil.Text = msg1
        ' Focus goes to Perso so the player can type the word straight away.
        Perso.Focus()

    End Sub
    ''' <summary>
    ''' Handles one guess of the letter D. It reveals every matching position in the mask, charges a
    ''' joker on a miss, updates the gallows image and then decides between a win, a loss or
    ''' continuing play.
    ''' </summary>
    Private Sub D_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles D.Click
        ' bc must be reset to 0 here, because it is what decides whether this click cost a joker.
        bc = 0
        ' For MADRID, positions 3 and 6 match, so "??????" becomes "??D??D" and bc ends at 2.
        For ix = 1 To lmc
            If (VB.Mid(motchoisi, ix, 1) = "D") Then 'on cherche la lettre D saisie par le joueur comme ayant une lettre dans le mot choisi
                ' The Mid statement overwrites one character in place, so motvide keeps the length
                ' lmc.
                Mid(motvide, ix, 1) = "D"
                bc = bc + 1 'compteur
            End If
        Next
        aff.Text = motvide 'Affichage du résultat (mot trouvé)
        ' Hiding D and showing dd makes each letter usable only once per round.
        D.Visible = False
        dd.Visible = True
        ' Example: with PARIS no position matches, bc stays 0 and nbe drops from 7 to 6.
        If bc = 0 Then nbe = nbe - 1 'Si aucune lettre D n'avait été trouvée, cela fait perdre 1 joker. 
        Label2.Text = Str(nbe)

        'Affichage à l'écran de l'image présentant un pendu avec la tête de moins en moins complèrte...:

        Ecran.Image.Dispose()
        ' The previous image is disposed first, so Ecran.Image must already hold an image. The
        ' files 0.bmp to 7.bmp are loaded from the working directory and follow the misses made:
        ' nbe 6 loads 1.bmp and nbe 0 loads 7.bmp.
        If nbe = 7 Then Ecran.Image = Image.FromFile("0.bmp") : msge = " jokers !"
        If nbe = 6 Then Ecran.Image = Image.FromFile("1.bmp") : msge = " jokers !"
        If nbe = 5 Then Ecran.Image = Image.FromFile("2.bmp") : msge = " jokers !"
        If nbe = 4 Then Ecran.Image = Image.FromFile("3.bmp") : msge = " jokers !"
        If nbe = 3 Then Ecran.Image = Image.FromFile("4.bmp") : msge = " jokers !"
        If nbe = 2 Then Ecran.Image = Image.FromFile("5.bmp") : msge = " jokers !"
        ' msge is singular for 1 and 0 jokers to match French grammar.
        If nbe = 1 Then Ecran.Image = Image.FromFile("6.bmp") : msge = " joker !"
        If nbe = 0 Then Ecran.Image = Image.FromFile("7.bmp") : msge = " joker !"

        ' This joker count is shown even on a win; the win branch below overwrites it.
        Consignes.Text = joueur & ", " & vbNewLine & " il ne te reste plus que " & Str(nbe) & msge

        ' The win test is exact string equality, so every hidden character, including any space,
        ' hyphen or apostrophe, must have been revealed.
        If motvide = motchoisi Then 'Si le mot à trouver (motvide) a été trouvé

            ' The gallows image just loaded is disposed before the victory image replaces it.
            Ecran.Image.Dispose()
            Ecran.Image = Image.FromFile("victoire.bmp")

            SF.Visible = True : Label5.Visible = True 'Afficher le bouton "Rejouer" ainsi que le mode "Solution"

            Consignes.Text = joueur & ", " & vbNewLine & "tu as gagné, félicitations !"
            Label3.Text = "Jeu terminé !"
            ' The victory sound repeats in the background until another PlaySound call stops it.
            ' The file is resolved from the working directory.
            Call PlaySound("Bravo.wav", 0, SND_FILENAME Or SND_LOOP Or SND_ASYNC)
            ' Shows SuccesFinal and puts a congratulation with the player's name in its Label1.
            SuccesFinal.Visible = True
            SuccesFinal.Label1.Text = "Félicitations, tu t'en sors bien, " & joueur

        Else 'sinon, si le nombre de ses jokers = 0

            ' A loss is only checked when the word is not yet complete, so a hit on the last joker
            ' still counts as a win.
            If nbe = 0 Then 'Si le joueur a perdu ses 7 jokers sans avoir trouvé le mot à trouver

                SF.Visible = True : Label5.Visible = True 'Afficher le bouton "Rejouer" ainsi que le mode "Solution"

                Consignes.Text = joueur & ", " & vbNewLine & "tu as utilisé tous tes jokers et tu as malheureusement perdu !"
                Label3.Text = "Jeu terminé !"
                ' On a loss, the full answer replaces the mask so the player sees the solution.
                aff.Text = motchoisi
                ' Without SND_LOOP, the failure sound plays once and the call returns at once
                ' because of SND_ASYNC.
                Call PlaySound("Echec.wav", 0, SND_FILENAME Or SND_ASYNC)
            Else
                ' The game continues: returning here skips the keyboard hiding, so the remaining
                ' keys stay clickable.
                Return
            End If

        End If

        'cacher le clavier :
        A.Visible = False
        ' Reached only on a win or a loss. Hiding every key stops further guesses, so nbe can
        ' never go below 0.
        Z.Visible = False
        LettreE.Visible = False
        R.Visible = False
        T.Visible = False
        Y.Visible = False
        U.Visible = False
        I.Visible = False
        O.Visible = False
        P.Visible = False
        Q.Visible = False
        S.Visible = False
        D.Visible = False
        F.Visible = False
        G.Visible = False
        H.Visible = False
        J.Visible = False
        K.Visible = False
        L.Visible = False
        M.Visible = False
        W.Visible = False
        X.Visible = False
        C.Visible = False
        V.Visible = False
        B.Visible = False
        N.Visible = False
        tiret.Visible = False
        Barre.Visible = False
        apostrophe.Visible = False

    End Sub
    ''' <summary>
    ''' Same logic as D_Click for the letter E, whose button is named LettreE.
    ''' </summary>
    Private Sub E_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles LettreE.Click

        bc = 0
        For ix = 1 To lmc
            ' For ELECTRICIEN, positions 1, 3 and 10 match, so bc ends at 3 and no joker is lost.
            If (VB.Mid(motchoisi, ix, 1) = "E") Then
                Mid(motvide, ix, 1) = "E"
                bc = bc + 1
            End If
        Next
        aff.Text = motvide ' le mot, (transformé partiellement)
        LettreE.Visible = False
        ee.Visible = True
        ' A miss costs exactly one joker, however many letters remain hidden.
        If bc = 0 Then nbe = nbe - 1
        Label2.Text = Str(nbe)

        'Affichage à l'écran de l'image présentant un pendu avec la tête de moins en moins complèrte...:

        Ecran.Image.Dispose()
        ' As in D_Click, the image and msge follow nbe over its range of 7 down to 0.
        If nbe = 7 Then Ecran.Image = Image.FromFile("0.bmp") : msge = " jokers !"
        If nbe = 6 Then Ecran.Image = Image.FromFile("1.bmp") : msge = " jokers !"
        If nbe = 5 Then Ecran.Image = Image.FromFile("2.bmp") : msge = " jokers !"
        If nbe = 4 Then Ecran.Image = Image.FromFile("3.bmp") : msge = " jokers !"
        If nbe = 3 Then Ecran.Image = Image.FromFile("4.bmp") : msge = " jokers !"
        If nbe = 2 Then Ecran.Image = Image.FromFile("5.bmp") : msge = " jokers !"
        If nbe = 1 Then Ecran.Image = Image.FromFile("6.bmp") : msge = " joker !"
        If nbe = 0 Then Ecran.Image = Image.FromFile("7.bmp") : msge = " joker !"

        Consignes.Text = joueur & ", " & vbNewLine & " il ne te reste plus que " & Str(nbe) & msge

        If motvide = motchoisi Then 'Si le mot à trouver (motvide) a été trouvé

            Ecran.Image.Dispose()
            Ecran.Image = Image.FromFile("victoire.bmp") '(Affichage à l'écran d'une image symbolisant la victoire) 
            SF.Visible = True : Label5.Visible = True 'Apparence du bouton "Recommencer" + affichage des solutions
            Consignes.Text = joueur & ", " & vbNewLine & "tu as gagné, félicitations !"
            Label3.Text = "Jeu terminé !"
            ' SND_LOOP with SND_ASYNC keeps the victory sound repeating while the form stays
            ' responsive.
            Call PlaySound("Bravo.wav", 0, SND_FILENAME Or SND_LOOP Or SND_ASYNC)
            SuccesFinal.Visible = True
            SuccesFinal.Label1.Text = "Félicitations, tu t'en sors bien, " & joueur

        Else 'sinon, si le nombre de ses jokers = 0

            If nbe = 0 Then

                SF.Visible = True : Label5.Visible = True 'Afficher le bouton rejouer + solution
                Consignes.Text = joueur & ", " & vbNewLine & "tu as utilisé tous tes jokers et tu as malheureusement perdu !"
                Label3.Text = "Jeu terminé !"
                aff.Text = motchoisi
                Call PlaySound("Echec.wav", 0, SND_FILENAME Or SND_ASYNC)
            Else
                ' Returning early leaves the keyboard visible for the next guess.
                Return
            End If

        End If

        'cacher le clavier :

        A.Visible = False
        ' All keys, including LettreE already hidden above, are hidden once the round has ended.
        Z.Visible = False
        LettreE.Visible = False
        R.Visible = False
        T.Visible = False
        Y.Visible = False
        U.Visible = False
        I.Visible = False
        O.Visible = False
        P.Visible = False
        Q.Visible = False
        S.Visible = False
        D.Visible = False
        F.Visible = False
        G.Visible = False
        H.Visible = False
        J.Visible = False
        K.Visible = False
        L.Visible = False
        M.Visible = False
        W.Visible = False
        X.Visible = False
        C.Visible = False
        V.Visible = False
        B.Visible = False
        N.Visible = False
        tiret.Visible = False
        Barre.Visible = False
        apostrophe.Visible = False

    End Sub


    ''' <summary>
    ''' Sets the player name, substituting a random pseudonym when the name box is empty, then
    ''' welcomes the player and shows the seven theme checkboxes.
    ''' </summary>
    Private Sub Entree_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)

        ' joueur is read here before any theme is chosen, since every later message concatenates
        ' it.
        joueur = nj.Text 'RECUPERATION de la variable joueur, entrée au clavier par l'utilisateur

        'Possibilité pour un utilisateur anonyme de participer :

        If nj.Text = "" Then
            ' Only a truly empty string triggers a pseudonym; a name made of spaces is kept as
            ' typed.
            GoTo L0
        End If
        ' A typed name skips the pseudonym draw and goes straight to the welcome.
        GoTo L1

' Int(9 * Rnd() + 1) gives 1 to 9, one number for each pseudonym below; Rnd = 0.5 gives Int(5.5) =
' 5, which is PARTICIPANT(E).
L0:     Randomize() : Nb = Int(9 * Rnd() + 1) : If Nb > 9 Then GoTo L0

        If Nb = 1 Then joueur = "PERSONNE"
        If Nb = 2 Then joueur = "UTILISATEUR LAMBDA"
        If Nb = 3 Then joueur = "HARRY POTTER"
        If Nb = 4 Then joueur = "UTILISATEUR NON IDENTIFIÉ"
        If Nb = 5 Then joueur = "PARTICIPANT(E)"
        If Nb = 6 Then joueur = "JOUEUR ANONYME"
        If Nb = 7 Then joueur = "INCONNU(E)"
        If Nb = 8 Then joueur = "JOUEUR MYSTÈRE"
        If Nb = 9 Then joueur = "QUELQU'UN(E)"

' Both paths meet here, so the welcome always uses a non-empty joueur.
L1:     Msg1 = "Bienvenue à toi, " & joueur & ", tu as le choix entre plusieurs listes de mots à trouver. Coche la case située en face de la liste que tu veux choisir ..."
        Accueil.Text = msg1 : Accueil.Visible = True
        ' Showing all seven checkboxes again lets any theme be picked; each Check handler then
        ' hides the other six.
        Check1.Visible = True : Check2.Visible = True : Check3.Visible = True : Check4.Visible = True : Check5.Visible = True : Check6.Visible = True : Check7.Visible = True


    End Sub

End Class
End Namespace
