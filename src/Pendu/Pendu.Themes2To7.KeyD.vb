' Handlers for hangman theme checkboxes 2 to 7 and for the D letter key. Checkboxes 2 to 6 each
' draw a random index, map it to one hard-coded word in motchoisi, build a '?' mask of the same
' length in motvide, reset nbe to 7, and show the counters, labels and letter keys. Check7 shows
' the Perso input and op instead of drawing a word. D_Click reveals each matching position in
' motvide, takes a joker on a miss, swaps the picture, and ends the game on a full match or at
' zero jokers. The letter handler reads motchoisi, lmc, motvide and nbe, so a theme must be set up
' before any key is clicked.
Option Strict Off
Option Explicit On
Namespace Pendu
Partial Friend Class Pendu
	Inherits System.Windows.Forms.Form
	
	Private Sub Check2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Check2.Click
		
		' choix records which theme started the game; each theme handler stores its own checkbox
		' number here.
		choix = 2
		
		' Hiding the other six theme checkboxes leaves only one theme selectable for this game.
		Check1.Visible = False
		Check3.Visible = False
		Check4.Visible = False
		Check5.Visible = False
		Check6.Visible = False
		Check7.Visible = False
		
' Rnd returns a value in [0, 1), so 27 * Rnd() + 1 lies in [1, 28) and Int gives 1 to 27; for
' example, Rnd() = 0.5 gives Int(14.5) = 14, which is MOINEAU. Randomize reseeds on every pass,
' and the guard below jumps back here for a redraw.
L0: Randomize()
		Nb = Int((27 * Rnd()) + 1)
		
		If Nb > 27 Then GoTo L0
		
		
		' Each If is tested on its own, and for Nb from 1 to 27 exactly one of them assigns
		' motchoisi.
		If Nb = 1 Then motchoisi = "RENARD"
		If Nb = 2 Then motchoisi = "LAPIN"
		If Nb = 3 Then motchoisi = "LIEVRE"
		If Nb = 4 Then motchoisi = "FAISAN"
		If Nb = 5 Then motchoisi = "MARCASSIN"
		If Nb = 6 Then motchoisi = "LAIE"
		If Nb = 7 Then motchoisi = "HASE"
		If Nb = 8 Then motchoisi = "ANE"
		If Nb = 9 Then motchoisi = "CHEVAL"
		If Nb = 10 Then motchoisi = "JUMENT"
		If Nb = 11 Then motchoisi = "HIBOU"
		If Nb = 12 Then motchoisi = "CIGOGNE"
		If Nb = 13 Then motchoisi = "HIRONDELLE"
		If Nb = 14 Then motchoisi = "MOINEAU"
		If Nb = 15 Then motchoisi = "MESANGE"
		If Nb = 16 Then motchoisi = "ROSSIGNOL"
		If Nb = 17 Then motchoisi = "LOUP"
		If Nb = 18 Then motchoisi = "LOUVE"
		If Nb = 19 Then motchoisi = "LOUVETEAU"
		If Nb = 20 Then motchoisi = "TAUREAU"
		If Nb = 21 Then motchoisi = "TRUITE"
		If Nb = 22 Then motchoisi = "ECREVISSE"
		If Nb = 23 Then motchoisi = "LIBELLULE"
		If Nb = 24 Then motchoisi = "CARPE"
		If Nb = 25 Then motchoisi = "SANGLIER"
		If Nb = 26 Then motchoisi = "HERON"
		' The space counts as a character, so "GRAND DUC" gives lmc = 9 and a mask of nine '?'.
		If Nb = 27 Then motchoisi = "GRAND DUC"
		
		' lmc fixes the mask length here and the scan range in the letter handlers.
		lmc = Len(motchoisi)
		
		' Clearing motvide first keeps an earlier mask from carrying over; the loop adds one '?'
		' per character, so the mask matches motchoisi in length, as Mid replacement and the win
		' comparison in D_Click need.
		motvide = ""
		For ix = 1 To lmc
			motvide = motvide & "?"
		Next ix
		
		' Seven jokers per game; in D_Click, nbe = 7 maps to 0.bmp and each miss moves one picture
		' further.
		nbe = 7
		
		Label1.Visible = True
		
		' Str puts a leading space before a non-negative number, so Label2 shows " 7".
		Label2.Text = Str(nbe)
		Label2.Visible = True
		
		aff.Text = motvide
		aff.Visible = True
		
		theme.Text = "Thème choisi: Animaux d'Europe"
		theme.Visible = True
		
		Consignes.Text = joueur & "," & vbCrLf & "tu dois trouver un mot de " & Str(lmc) & "  lettres."
		Consignes.Visible = True
		
		' The warning matters because lmc includes spaces, hyphens and apostrophes, such as
		' "MONTE-CARLO" with 11 characters.
		Accueil.Text = joueur & ", tu dois trouver un mot de " & Str(lmc) & "  lettres. Attention, les espaces, traits d'union ou apostrophes peuvent être comptés dans le nombre de lettres..."
		aff.Visible = True
		
		MsgLb3 = joueur & vbCrLf & "clique sur une touche"
		Label3.Text = MsgLb3
		Label3.Visible = True
		
		' Shows the 26 letter keys plus tiret, Barre and apostrophe, so words with those
		' characters can be completed.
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
	
	
	
	
	Private Sub Check3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Check3.Click
		
		choix = 3
		
		Check1.Visible = False
		Check2.Visible = False
		Check4.Visible = False
		Check5.Visible = False
		Check6.Visible = False
		Check7.Visible = False
		
L0: Randomize()
		' Same draw as the animal theme, but over 1 to 30.
		Nb = Int((30 * Rnd()) + 1)
		
		If Nb > 30 Then GoTo L0
		
		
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
		' The hyphen is counted, giving lmc = 11 and an 11-character mask.
		If Nb = 16 Then motchoisi = "MONTE-CARLO"
		If Nb = 17 Then motchoisi = "MADRID"
		If Nb = 18 Then motchoisi = "LISBONNE"
		If Nb = 19 Then motchoisi = "ANDORRE"
		' "VADUZ" also sits at index 28, so it is drawn with probability 2/30 while every other
		' city has 1/30.
		If Nb = 20 Then motchoisi = "VADUZ"
		If Nb = 21 Then motchoisi = "PRAGUE"
		If Nb = 22 Then motchoisi = "BELGRADE"
		If Nb = 23 Then motchoisi = "BRATISLAVA"
		If Nb = 24 Then motchoisi = "OSLO"
		If Nb = 25 Then motchoisi = "STOCKHOLM"
		If Nb = 26 Then motchoisi = "HELSINKI"
		If Nb = 27 Then motchoisi = "RIGA"
		If Nb = 28 Then motchoisi = "VADUZ"
		' "LA VALETTE" has 10 characters, including the space.
		If Nb = 29 Then motchoisi = "LA VALETTE"
		If Nb = 30 Then motchoisi = "SOFIA"
		
		lmc = Len(motchoisi)
		
		motvide = ""
		For ix = 1 To lmc
			motvide = motvide & "?"
		Next ix
		
		nbe = 7
		
		Label1.Visible = True
		
		Label2.Text = Str(nbe)
		Label2.Visible = True
		
		aff.Text = motvide
		aff.Visible = True
		
		' Only the theme label and the word list differ from the animal handler; the setup after
		' the word is chosen is the same.
		theme.Text = "Thème choisi: Capitales d'Europe"
		theme.Visible = True
		
		Consignes.Text = joueur & "," & vbCrLf & "tu dois trouver un mot de " & Str(lmc) & "  lettres."
		Consignes.Visible = True
		
		Accueil.Text = joueur & ", tu dois trouver un mot de " & Str(lmc) & "  lettres. Attention, les espaces, traits d'union ou apostrophes peuvent être comptés dans le nombre de lettres..."
		aff.Visible = True
		
		MsgLb3 = joueur & vbCrLf & "clique sur une touche"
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
	
	
	Private Sub Check4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Check4.Click
		
		choix = 4
		
		Check1.Visible = False
		Check2.Visible = False
		Check3.Visible = False
		Check5.Visible = False
		Check6.Visible = False
		Check7.Visible = False
		
L0: Randomize()
		Nb = Int((30 * Rnd()) + 1)
		
		' Index 22 has no word in this list, so it is redrawn along with out-of-range values.
		' Otherwise motchoisi would keep the previous game's word. The draw is therefore uniform
		' over the 29 listed words.
		If Nb > 30 Or Nb = 22 Then GoTo L0
		
		
		' At 25 characters this is the longest word in the file, giving a mask of 25 '?'.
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
		' "TONNERRE DE BREST" has 17 characters: 8 + 1 + 2 + 1 + 5, counting both spaces.
		If Nb = 28 Then motchoisi = "TONNERRE DE BREST"
		If Nb = 29 Then motchoisi = "PIED DE BICHE"
		If Nb = 30 Then motchoisi = "ARRIERE-GRAND-MERE"
		
		lmc = Len(motchoisi)
		
		motvide = ""
		For ix = 1 To lmc
			motvide = motvide & "?"
		Next ix
		
		nbe = 7
		
		Label1.Visible = True
		
		Label2.Text = Str(nbe)
		Label2.Visible = True
		
		aff.Text = motvide
		aff.Visible = True
		
		' Unlike the other themes, this label text does not start with "Thème choisi:".
		theme.Text = "Divers mots choisis au hasard"
		theme.Visible = True
		
		Consignes.Text = joueur & "," & vbCrLf & "tu dois trouver un mot de " & Str(lmc) & "  lettres."
		Consignes.Visible = True
		
		Accueil.Text = joueur & ", tu dois trouver un mot de " & Str(lmc) & "  lettres. Attention, les espaces, traits d'union ou apostrophes peuvent être comptés dans le nombre de lettres..."
		aff.Visible = True
		
		MsgLb3 = joueur & vbCrLf & "clique sur une touche"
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
	
	
	Private Sub Check5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Check5.Click
		
		choix = 5
		
		Check1.Visible = False
		Check2.Visible = False
		Check3.Visible = False
		Check4.Visible = False
		Check6.Visible = False
		Check7.Visible = False
		
L0: Randomize()
		Nb = Int((30 * Rnd()) + 1)
		
		' As in the previous theme, 22 is skipped because no word is mapped to it, leaving 29
		' possible words.
		If Nb > 30 Or Nb = 22 Then GoTo L0
		
		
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
		' "CHEF DE PROJET" has 14 characters, two of them spaces.
		If Nb = 29 Then motchoisi = "CHEF DE PROJET"
		If Nb = 30 Then motchoisi = "JOURNALISTE"
		
		lmc = Len(motchoisi)
		
		motvide = ""
		For ix = 1 To lmc
			motvide = motvide & "?"
		Next ix
		
		nbe = 7
		
		Label1.Visible = True
		
		Label2.Text = Str(nbe)
		Label2.Visible = True
		
		aff.Text = motvide
		aff.Visible = True
		
		theme.Text = "Thème choisi: Noms de métiers"
		theme.Visible = True
		
		Consignes.Text = joueur & "," & vbCrLf & "tu dois trouver un mot de " & Str(lmc) & "  lettres."
		Consignes.Visible = True
		
		Accueil.Text = joueur & ", tu dois trouver un mot de " & Str(lmc) & "  lettres. Attention, les espaces, traits d'union ou apostrophes peuvent être comptés dans le nombre de lettres..."
		aff.Visible = True
		
		MsgLb3 = joueur & vbCrLf & "clique sur une touche"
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
	
	
	Private Sub Check6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Check6.Click
		
		choix = 6
		
		Check1.Visible = False
		Check2.Visible = False
		Check3.Visible = False
		Check4.Visible = False
		Check5.Visible = False
		Check7.Visible = False
		
L0: Randomize()
		' The range goes to 33, and 22 is skipped below, so 32 countries can be drawn.
		Nb = Int((33 * Rnd()) + 1)
		
		If Nb > 33 Or Nb = 22 Then GoTo L0
		
		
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
		' The apostrophe counts, so "COTE D'IVOIRE" gives lmc = 13; the apostrophe key shown below
		' lets it be filled in.
		If Nb = 32 Then motchoisi = "COTE D'IVOIRE"
		If Nb = 33 Then motchoisi = "BURKINA FASSO"
		
		lmc = Len(motchoisi)
		
		motvide = ""
		For ix = 1 To lmc
			motvide = motvide & "?"
		Next ix
		
		nbe = 7
		
		Label1.Visible = True
		
		Label2.Text = Str(nbe)
		Label2.Visible = True
		
		aff.Text = motvide
		aff.Visible = True
		
		theme.Text = "Thème choisi: Pays du Monde"
		theme.Visible = True
		
		Consignes.Text = joueur & "," & vbCrLf & "tu dois trouver un mot de " & Str(lmc) & "  lettres."
		Consignes.Visible = True
		
		Accueil.Text = joueur & ", tu dois trouver un mot de " & Str(lmc) & "  lettres. Attention, les espaces, traits d'union ou apostrophes peuvent être comptés dans le nombre de lettres..."
		aff.Visible = True
		
		MsgLb3 = joueur & vbCrLf & "clique sur une touche"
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
	
	
	Private Sub Check7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Check7.Click
		
		choix = 7
		
		' Rubrique holds the theme text for a user-supplied word; unlike the other themes, this
		' handler does not write to the theme label.
		Rubrique = "Mot proposé par l'utilisateur"
		
		Check1.Visible = False
		Check2.Visible = False
		Check3.Visible = False
		Check4.Visible = False
		Check5.Visible = False
		Check6.Visible = False
		
		' This handler does not draw a word, set lmc or motvide, reset nbe or show the letter
		' keys; it only opens the Perso input and the op button.
		Perso.Visible = True
		Consignes.Text = joueur & "," & vbCrLf & "propose toi-même le mot à trouver ci-dessous puis clique si OK:"
		Consignes.Visible = True
		
		Perso.Visible = True
		op.Visible = True
		
		' The warning stresses uppercase because the letter handlers compare against uppercase
		' literals such as "D", so lowercase letters would never match.
		Msg1 = "Attention, " & joueur & ", tu dois taper un mot exclusivement en MAJUSCULES sinon il ne sera pas pris en compte par le logiciel. (Espace, trait d'union et apostrophe acceptés)"
		Accueil.Text = Msg1
		
		' Moving focus to Perso lets the player type the word at once.
		Perso.Focus()
		
	End Sub

	Private Sub D_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles D.Click
		
		' bc counts how many positions of motchoisi hold a D on this click; zero means a miss.
		bc = 0
		For ix = 1 To lmc
			' The Mid statement overwrites one character of motvide in place. With motchoisi
			' "DIPLOMATE", the mask "?????????" becomes "D????????" and bc = 1.
			If Mid(motchoisi, ix, 1) = "D" Then
				Mid(motvide, ix, 1) = "D"
				bc = bc + 1
			End If
		Next ix
		
		aff.Text = motvide
		
		' Hiding D and showing dd keeps a letter from being guessed twice, so a repeated miss
		' cannot cost a second joker.
		D.Visible = False
		dd.Visible = True
		
		' A miss costs exactly one joker, however many letters are still hidden.
		If bc = 0 Then nbe = nbe - 1
		
		Label2.Text = Str(nbe)
		
		' The old picture is disposed before a new one is loaded. This requires Ecran.Image to
		' already hold an image at this point.
		Ecran.Image.Dispose()
		' Each joker count maps to picture (7 − nbe).bmp: after the first miss nbe = 6 loads
		' 1.bmp, and at 0 jokers 7.bmp loads. FromFile resolves these names against the current
		' working directory. msge turns singular at 1 and 0.
		If nbe = 7 Then
			Ecran.Image = System.Drawing.Image.FromFile("0.bmp")
			msge = " jokers !"
		End If
		If nbe = 6 Then
			Ecran.Image = System.Drawing.Image.FromFile("1.bmp")
			msge = " jokers !"
		End If
		If nbe = 5 Then
			Ecran.Image = System.Drawing.Image.FromFile("2.bmp")
			msge = " jokers !"
		End If
		If nbe = 4 Then
			Ecran.Image = System.Drawing.Image.FromFile("3.bmp")
			msge = " jokers !"
		End If
		If nbe = 3 Then
			Ecran.Image = System.Drawing.Image.FromFile("4.bmp")
			msge = " jokers !"
		End If
		If nbe = 2 Then
			Ecran.Image = System.Drawing.Image.FromFile("5.bmp")
			msge = " jokers !"
		End If
		If nbe = 1 Then
			Ecran.Image = System.Drawing.Image.FromFile("6.bmp")
			msge = " joker !"
		End If
		If nbe = 0 Then
			Ecran.Image = System.Drawing.Image.FromFile("7.bmp")
			msge = " joker !"
		End If
		
		' With nbe = 6 this reads " il ne te reste plus que  6 jokers !"; the double space comes
		' from Str.
		Consignes.Text = joueur & ", " & vbCrLf & " il ne te reste plus que " & Str(nbe) & msge
		
		
		' The win test compares the whole mask with the word, so it passes only once every '?' has
		' been replaced. It is checked before the loss test.
		If motvide = motchoisi Then
			
			Ecran.Image.Dispose()
			' Dispose is needed again because a numbered picture was just loaded above.
			Ecran.Image = System.Drawing.Image.FromFile("victoire.bmp")
			
			SF.Visible = True
			Label5.Visible = True
			Consignes.Text = joueur & ", " & vbCrLf & "tu as gagné, félicitations !"
			Label3.Text = "Jeu terminé !"
			
			
			' The sound keeps repeating until another PlaySound call replaces or stops it.
			PlaySound("Bravo.wav", 0, SND_FILENAME Or SND_LOOP Or SND_ASYNC)
			
			SuccesFinal.Visible = True
			SuccesFinal.Phrase.Text = "Félicitations, tu t'en sors bien, " & joueur
			
		ElseIf nbe = 0 Then 
			
			SF.Visible = True
			Label5.Visible = True
			Consignes.Text = joueur & ", " & vbCrLf & "tu as utilisé tous tes jokers et tu as malheureusement perdu !"
			Label3.Text = "Jeu terminé !"
			' On a loss, the full word is written over the mask so the player sees the answer.
			aff.Text = motchoisi
			
			' Without SND_LOOP, this sound plays once, and SND_ASYNC returns without waiting for
			' it.
			PlaySound("Echec.wav", 0, SND_FILENAME Or SND_ASYNC)
			
		Else 
			' While the game is still running, the function returns here so the remaining keys
			' stay clickable.
			Exit Sub
		End If
		
		' Reached only on a win or a loss: hiding every key ends input for this game.
		A.Visible = False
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
End Class
End Namespace
