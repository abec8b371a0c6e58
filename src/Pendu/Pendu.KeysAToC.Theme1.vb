' Runs a hangman game: the first theme's checkbox handler and the A, B, C and apostrophe key
' handlers. Check1_Click picks one of 25 African animal names into motchoisi, builds a mask
' motvide of "?" of the same length, sets nbe to 7 jokers and shows the keyboard, so it must run
' before any key handler. Each key handler writes the pressed character into every matching
' position of motvide, takes one joker on a miss, shows the gallows picture for the remaining
' count, and then checks for a win or a loss. The handlers share the class state motchoisi,
' motvide, lmc, nbe, bc, ix, msge and joueur, and at the end of a game they hide every key.
Option Explicit On

Namespace Pendu
Partial Friend Class Pendu
	Inherits System.Windows.Forms.Form
    Public WithEvents Question1 As System.Windows.Forms.Label
	Public WithEvents Label5 As System.Windows.Forms.Label
	''' <summary>
	''' apo, aa, bb and cc are shown in place of the apostrophe, A, B and C keys once those keys
	''' have been used, marking the character as already tried.
	''' </summary>
	Public WithEvents apo As System.Windows.Forms.Label
	Public WithEvents cc As System.Windows.Forms.Label
	Public WithEvents bb As System.Windows.Forms.Label
	Public WithEvents aa As System.Windows.Forms.Label
	''' <summary>
	''' Label3 carries the status line and gets "Jeu terminé !" at game end, Label2 shows the joker
	''' count nbe, and Label5 is revealed together with SF when a game ends.
	''' </summary>
	Public WithEvents Label3 As System.Windows.Forms.Label
	Public WithEvents Label2 As System.Windows.Forms.Label
	Public WithEvents Label1 As System.Windows.Forms.Label
	
	Private Sub A_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles A.Click
		' bc counts how many positions the guess revealed; it is reset on every click so that a
		' hit from an earlier guess cannot hide a miss.
		bc = 0
		
		' Mid is 1-based, and the Mid statement overwrites one character of motvide in place
		' without changing its length; for example, with motchoisi "GAZELLE" and motvide
		' "???????", guessing A gives "?A?????" and bc = 1.
		For ix = 1 To lmc
			If Mid(motchoisi, ix, 1) = "A" Then
				Mid(motvide, ix, 1) = "A"
				bc = bc + 1
			End If
		Next 
		aff.Text = motvide
		' Hiding the key means a letter cannot be guessed twice, so a repeated miss can never cost
		' a second joker.
		A.Visible = False
		aa.Visible = True
		' Only a complete miss costs a joker; any number of hits in the word costs nothing.
		If bc = 0 Then
			nbe = nbe - 1
		End If
		Label2.Text = Str(nbe)
		
		' The old picture is released before a new file is loaded. The file index is 7 - nbe, so
		' nbe = 4 loads "3.bmp" and nbe = 0 loads "7.bmp".
		Ecran.Image.Dispose()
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
		
		' For 1 and 0 the singular " joker !" is used; every higher count gets the plural.
		If nbe = 1 Then
			Ecran.Image = System.Drawing.Image.FromFile("6.bmp")
			msge = " joker !"
		End If
		
		If nbe = 0 Then
			Ecran.Image = System.Drawing.Image.FromFile("7.bmp")
			msge = " joker !"
		End If
		
		' This count message is written on every click and is replaced just below when the game
		' ends.
		Consignes.Text = joueur & ", " & vbCrLf & " il ne te reste plus que " & Str(nbe) & msge
		
		' The win test comes before the loss test: the game is won once the mask equals the word,
		' meaning every position has been revealed.
		If motvide = motchoisi Then
			Ecran.Image.Dispose()
			Ecran.Image = System.Drawing.Image.FromFile("victoire.bmp")
			SF.Visible = True
			Label5.Visible = True
			Consignes.Text = joueur & ", " & vbCrLf & "tu as gagné, félicitations !"
			Label3.Text = "Jeu terminé !"
			' SND_LOOP with SND_ASYNC keeps the victory sound repeating in the background until
			' another PlaySound call replaces it, whereas the failure sound below plays only once.
			PlaySound("Bravo.wav", 0, SND_FILENAME Or SND_LOOP Or SND_ASYNC)
			SuccesFinal.Visible = True
			SuccesFinal.Phrase.Text = "Félicitations, tu t'en sors bien, " & joueur
		Else
			' The empty branch lets a zero joker count fall through to the loss handling. Any
			' other count leaves with Exit Sub, so the game continues and the remaining keys stay
			' visible.
			If nbe = 0 Then
				
			Else
				Exit Sub
			End If
			SF.Visible = True
			Label5.Visible = True
			Consignes.Text = joueur & ", " & vbCrLf & "tu as utilisé tous tes jokers et tu as malheureusement perdu !"
			Label3.Text = "Jeu terminé !"
			' On a loss the full word replaces the partial mask.
			aff.Text = motchoisi
			PlaySound("Echec.wav", 0, SND_FILENAME Or SND_ASYNC)
		End If
		' Both endings reach this point, and every key is hidden so that no further guess can
		' change motvide or nbe.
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
	
	''' <summary>
	''' Apostrophe key: same flow as A_Click, matching "'" characters. None of the first theme's
	''' words contains an apostrophe, so in that theme this key always costs a joker.
	''' </summary>
	Private Sub apostrophe_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles apostrophe.Click
		bc = 0
		
		' Apostrophes take up positions in the word like letters do, so they must be revealed
		' through this key before motvide can equal motchoisi.
		For ix = 1 To lmc
			If Mid(motchoisi, ix, 1) = "'" Then
				Mid(motvide, ix, 1) = "'"
				bc = bc + 1
			End If
		Next 
		aff.Text = motvide
		apostrophe.Visible = False
		apo.Visible = True
		If bc = 0 Then
			nbe = nbe - 1
		End If
		Label2.Text = Str(nbe)
		
		Ecran.Image.Dispose()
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
		
		Consignes.Text = joueur & ", " & vbCrLf & " il ne te reste plus que " & Str(nbe) & msge
		
		' The win check runs after the joker update, so a last revealing guess wins even when few
		' jokers remain.
		If motvide = motchoisi Then
			Ecran.Image.Dispose()
			Ecran.Image = System.Drawing.Image.FromFile("victoire.bmp")
			SF.Visible = True
			Label5.Visible = True
			Consignes.Text = joueur & ", " & vbCrLf & "tu as gagné, félicitations !"
			Label3.Text = "Jeu terminé !"
			PlaySound("Bravo.wav", 0, SND_FILENAME Or SND_LOOP Or SND_ASYNC)
			SuccesFinal.Visible = True
			SuccesFinal.Phrase.Text = "Félicitations, tu t'en sors bien, " & joueur
		Else
			If nbe = 0 Then
				
			Else
				Exit Sub
			End If
			SF.Visible = True
			Label5.Visible = True
			Consignes.Text = joueur & ", " & vbCrLf & "tu as utilisé tous tes jokers et tu as malheureusement perdu !"
			Label3.Text = "Jeu terminé !"
			aff.Text = motchoisi
			PlaySound("Echec.wav", 0, SND_FILENAME Or SND_ASYNC)
		End If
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
	
	''' <summary>
	''' B key: same flow as A_Click for "B"; for example, BABOUIN becomes "B?B????" with bc = 2 and
	''' no joker lost.
	''' </summary>
	Private Sub B_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles B.Click
		bc = 0
		
		For ix = 1 To lmc
			If Mid(motchoisi, ix, 1) = "B" Then
				Mid(motvide, ix, 1) = "B"
				bc = bc + 1
			End If
		Next 
		aff.Text = motvide
		B.Visible = False
		bb.Visible = True
		If bc = 0 Then
			nbe = nbe - 1
		End If
		Label2.Text = Str(nbe)
		
		Ecran.Image.Dispose()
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
		
		Consignes.Text = joueur & ", " & vbCrLf & " il ne te reste plus que " & Str(nbe) & msge
		
		' The comparison is case-sensitive, so it only works because the words and the key
		' characters are both uppercase.
		If motvide = motchoisi Then
			Ecran.Image.Dispose()
			Ecran.Image = System.Drawing.Image.FromFile("victoire.bmp")
			SF.Visible = True
			Label5.Visible = True
			Consignes.Text = joueur & ", " & vbCrLf & "tu as gagné, félicitations !"
			Label3.Text = "Jeu terminé !"
			PlaySound("Bravo.wav", 0, SND_FILENAME Or SND_LOOP Or SND_ASYNC)
			SuccesFinal.Visible = True
			SuccesFinal.Phrase.Text = "Félicitations, tu t'en sors bien, " & joueur
		Else
			If nbe = 0 Then
				
			Else
				Exit Sub
			End If
			SF.Visible = True
			Label5.Visible = True
			Consignes.Text = joueur & ", " & vbCrLf & "tu as utilisé tous tes jokers et tu as malheureusement perdu !"
			Label3.Text = "Jeu terminé !"
			aff.Text = motchoisi
			PlaySound("Echec.wav", 0, SND_FILENAME Or SND_ASYNC)
		End If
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
	
	''' <summary>
	''' C key: same flow as A_Click for "C"; for example, PHACOCHERE becomes "???C?C????" with bc =
	''' 2.
	''' </summary>
	Private Sub C_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles C.Click
		bc = 0
		
		For ix = 1 To lmc
			If Mid(motchoisi, ix, 1) = "C" Then
				Mid(motvide, ix, 1) = "C"
				bc = bc + 1
			End If
		Next 
		aff.Text = motvide
		C.Visible = False
		cc.Visible = True
		If bc = 0 Then
			nbe = nbe - 1
		End If
		Label2.Text = Str(nbe)
		
		' The picture shown depends only on nbe after this guess, so a hit reloads the same
		' picture it already had.
		Ecran.Image.Dispose()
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
		
		Consignes.Text = joueur & ", " & vbCrLf & " il ne te reste plus que " & Str(nbe) & msge
		
		If motvide = motchoisi Then
			Ecran.Image.Dispose()
			Ecran.Image = System.Drawing.Image.FromFile("victoire.bmp")
			SF.Visible = True
			Label5.Visible = True
			Consignes.Text = joueur & ", " & vbCrLf & "tu as gagné, félicitations !"
			Label3.Text = "Jeu terminé !"
			PlaySound("Bravo.wav", 0, SND_FILENAME Or SND_LOOP Or SND_ASYNC)
			SuccesFinal.Visible = True
			SuccesFinal.Phrase.Text = "Félicitations, tu t'en sors bien, " & joueur
		Else
			If nbe = 0 Then
				
			Else
				Exit Sub
			End If
			SF.Visible = True
			Label5.Visible = True
			Consignes.Text = joueur & ", " & vbCrLf & "tu as utilisé tous tes jokers et tu as malheureusement perdu !"
			Label3.Text = "Jeu terminé !"
			aff.Text = motchoisi
			PlaySound("Echec.wav", 0, SND_FILENAME Or SND_ASYNC)
		End If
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
	
	''' <summary>
	''' First theme: this handler picks a word and resets the game state that the key handlers read.
	''' </summary>
	Private Sub Check1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Check1.Click
		choix = 1
		Rubrique = "Animaux d'Afrique"
		
		' The other theme checkboxes are hidden so that a second theme cannot be started over this
		' game.
		Check2.Visible = False
		Check3.Visible = False
		Check4.Visible = False
		Check5.Visible = False
		Check6.Visible = False
		Check7.Visible = False
		
depart:
		' Randomize seeds Rnd from the timer. Rnd lies in [0, 1), so Int(25 * Rnd + 1) falls in 1
		' to 25; for example, Rnd = 0.5 gives Int(13.5) = 13, which selects OKAPI.
		Randomize()
		Nb = Int((25 * Rnd()) + 1)
		If Nb > 25 Then
			GoTo depart
		End If
		
		' Exactly one of the 25 tests matches. The words are stored in uppercase to match the
		' characters the key handlers compare against.
		If Nb = 1 Then
			motchoisi = "HIPPOPOTAME"
		End If
		
		If Nb = 2 Then
			motchoisi = "RHINOCEROS"
		End If
		
		If Nb = 3 Then
			motchoisi = "ELEPHANT"
		End If
		
		If Nb = 4 Then
			motchoisi = "LION"
		End If
		
		If Nb = 5 Then
			motchoisi = "PHACOCHERE"
		End If
		
		If Nb = 6 Then
			motchoisi = "GIRAFE"
		End If
		
		If Nb = 7 Then
			motchoisi = "ZEBUS"
		End If
		
		If Nb = 8 Then
			motchoisi = "ZEBRE"
		End If
		
		If Nb = 9 Then
			motchoisi = "ANTILOPE"
		End If
		
		If Nb = 10 Then
			motchoisi = "GAZELLE"
		End If
		
		If Nb = 11 Then
			motchoisi = "BUFFLE"
		End If
		
		If Nb = 12 Then
			motchoisi = "BABOUIN"
		End If
		
		If Nb = 13 Then
			motchoisi = "OKAPI"
		End If
		
		If Nb = 14 Then
			motchoisi = "CROCODILE"
		End If
		
		If Nb = 15 Then
			motchoisi = "CHIMPANZE"
		End If
		
		If Nb = 16 Then
			' Hyphenated words such as this one and PORC-EPIC can only be completed with the tiret
			' key, since the hyphen is a position of the word.
			motchoisi = "ORANG-OUTANG"
		End If
		
		If Nb = 17 Then
			motchoisi = "GORILLE"
		End If
		
		If Nb = 18 Then
			motchoisi = "PANTHERE"
		End If
		
		If Nb = 19 Then
			motchoisi = "CHAMEAU"
		End If
		
		If Nb = 20 Then
			motchoisi = "DROMADAIRE"
		End If
		
		If Nb = 21 Then
			motchoisi = "PORC-EPIC"
		End If
		
		If Nb = 22 Then
			motchoisi = "TAMANOIR"
		End If
		
		If Nb = 23 Then
			motchoisi = "HYENE"
		End If
		
		If Nb = 24 Then
			motchoisi = "VAUTOUR"
		End If
		
		If Nb = 25 Then
			motchoisi = "CAIMAN"
		End If
		
		' lmc counts every character, including hyphens; PORC-EPIC gives 9, which is why the
		' player is warned that hyphens and apostrophes may be counted.
		lmc = Len(motchoisi)
		
		' The mask must have exactly lmc characters: the Mid writes in the key handlers replace
		' characters in place, and the win test compares the mask with the whole word.
		motvide = ""
		For ix = 1 To lmc
			motvide = motvide & "?"
		Next 
		
		' 7 jokers corresponds to "0.bmp" in the key handlers, the first picture before any miss.
		nbe = 7
		Label1.Visible = True
		Label2.Text = Str(nbe)
		Label2.Visible = True
		aff.Text = motvide
		aff.Visible = True
		theme.Text = "Thème choisi: Animaux d'Afrique"
		theme.Visible = True
		' Str puts a leading space before a non-negative number, so the text reads "de  9
		' lettres" with extra spaces.
		Consignes.Text = joueur & "," & vbCrLf & "tu dois trouver un mot de " & Str(lmc) & "  lettres."
		Accueil.Text = joueur & ", tu dois trouver un mot de " & Str(lmc) & "  lettres. Attention, les espaces, traits d'union ou apostrophes peuvent être comptés dans le nombre de lettres..."
		Consignes.Visible = True
		aff.Visible = True
		MsgLb3 = joueur & vbCrLf & "clique sur une touche"
		Label3.Text = MsgLb3
		Label3.Visible = True
		' Every key, including tiret, Barre and apostrophe, is shown again for the new game; each
		' key hides itself once it is clicked.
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
End Class
End Namespace
