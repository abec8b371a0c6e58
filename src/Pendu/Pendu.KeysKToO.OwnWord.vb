' Runs a hangman round in which the player types the word to guess, with one click handler for
' each letter button. op_Click reads the typed text, or picks one of eight fixed phrases when the
' box is empty. It then builds motvide as a string of "?" the same length as motchoisi, sets nbe
' to 7 and shows the letter buttons. Each letter handler here (L, M, N, K, O) writes its letter
' into motvide wherever motchoisi has it, takes one joker on a miss and shows the picture for the
' remaining count. It ends the game on a full match or at zero jokers. The handlers share
' form-level state (motchoisi, motvide, lmc, nbe, bc, ix, msge), so op_Click must run before any
' letter click.
Namespace Pendu
Partial Friend Class Pendu
	Inherits System.Windows.Forms.Form
#Region "déclarations"
	
#End Region
#Region "Windows Form Designer generated code "
#End Region
#Region " Entrée du mot par le joueur"
	''' <summary>
	''' Starts a round from the text box. Once it runs, the input box and its button are hidden, so
	''' a round cannot be restarted from here without other code making them visible again.
	''' </summary>
	Private Sub op_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles op.Click
		choix = 7
		motchoisi = Perso.Text
		Perso.Visible = False
		op.Visible = False
		
		' An empty entry falls through to the random pick below. Any other text jumps straight to
		' Suite and is used exactly as typed.
		If motchoisi = "" Then
		Else : GoTo Suite
		End If
alea: 
		Randomize()
		' Rnd returns a value in [0, 1), so 8 * Rnd + 1 lies in [1, 9) and Int gives a whole
		' number from 1 to 8. For example, Rnd = 0.5 gives 5, which selects "CONSIGNES MAL LUES".
		Nb = Int((8 * Rnd) + 1)
		
		If Nb > 8 Then GoTo alea
		
		' These phrases contain spaces and apostrophes, and the mask below turns those into "?" as
		' well. A phrase counts as found only when every character, including those, has been
		' written into motvide.
		If Nb = 1 Then motchoisi = "OUPS"
		If Nb = 2 Then motchoisi = "ERREUR DE FRAPPE"
		If Nb = 3 Then motchoisi = "TU N'AS ECRIT AUCUN MOT"
		If Nb = 4 Then motchoisi = "MOT INCONNU"
		If Nb = 5 Then motchoisi = "CONSIGNES MAL LUES"
		If Nb = 6 Then motchoisi = "MOT CHOISI AU HASARD"
		If Nb = 7 Then motchoisi = "RIEN"
		If Nb = 8 Then motchoisi = "ABSENCE DE REPONSE"
' Suite here is local to op_Click. Each letter handler has its own label of the same name, because
' VB labels are scoped to their procedure.
Suite: 
		'compte du nombre de caractères
		lmc = Len(motchoisi)
		
		'initialisation de motvide
		motvide = ""
		
		'ajout du signe ? à motvide
		For ix = 1 To lmc
			' Builds one "?" per character of the word. For example, "RIEN" (lmc = 4) gives
			' "????". The letter handlers then overwrite positions in this string.
			motvide = motvide & "?"
		Next ix
		
		'Le joueur aura droit a 7 erreurs
		nbe = 7
		
		'Les boutons et les labels redeviennent visibles
		Label1.Visible = True
		' Str puts a leading space before non-negative numbers, so 7 is shown as " 7". The same
		' applies to the length in the Consignes text.
		Label2.Text = Str(nbe)
		Label2.Visible = True
		aff.Text = motvide
		aff.Visible = True
		' The theme label always reads as a user-proposed word, even when the word was picked from
		' the fallback list above.
		theme.Text = "Mot proposé par l'utilisateur"
		theme.Visible = True
		Consignes.Text = joueur & "," & vbCrLf & "tu dois trouver un mot de " & Str(lmc) & "  lettres."
		Consignes.Visible = True
		aff.Visible = True
		MsgLb3 = joueur & vbCrLf & "clique sur une touche"
		Label3.Text = MsgLb3
		Label3.Visible = True
		' Shows every letter button, plus the tiret, Barre and apostrophe buttons. Each button is
		' hidden again after one use, and all of them are hidden together when the game ends.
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
#End Region
#Region "TOUCHES"
	''' <summary>
	''' Handles a guess of L. It reveals the matches, updates the joker count and picture, then
	''' checks for a win before checking for a loss. Every other letter handler in this file repeats
	''' this body with its own letter.
	''' </summary>
	Private Sub L_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles L.Click
		' bc counts how many positions matched on this click. Only whether it is zero matters
		' below.
		bc = 0
		For ix = 1 To lmc
			' Mid is 1-based, and the Mid statement replaces characters in motvide in place. For
			' example, with motchoisi = "OUPS" and motvide = "????", an O click leaves "O???".
			If Mid(motchoisi, ix, 1) = "L" Then
				Mid(motvide, ix, 1) = "L"
				bc = bc + 1
			End If
		Next ix
		aff.Text = motvide
		' Hiding the clicked button means the same letter cannot be guessed twice, so a repeated
		' miss can never cost a second joker.
		L.Visible = False
		ll.Visible = True
		' A miss costs exactly one joker, however many letters the word has. A hit costs nothing,
		' so nbe only goes down and stays in the range 0 to 7 during a round.
		If bc = 0 Then nbe = nbe - 1
		Label2.Text = Str(nbe)
		
		' The picture index is 7 minus nbe, so 4 jokers left shows "3.bmp". FromFile resolves the
		' name against the current directory and throws if the file is missing.
		Ecran.Image.Dispose()
		' nbe is still 7 only while no guess has missed yet, which leaves the starting picture in
		' place.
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
		
		' For 1 and 0 the suffix is singular. For example, after the sixth miss the text reads
		' "... il ne te reste plus que  1 joker !".
		If nbe = 1 Then
			Ecran.Image = System.Drawing.Image.FromFile("6.bmp")
			msge = " joker !"
		End If
		
		If nbe = 0 Then
			Ecran.Image = System.Drawing.Image.FromFile("7.bmp")
			msge = " joker !"
		End If
		
		Consignes.Text = joueur & ", " & vbCrLf & " il ne te reste plus que " & Str(nbe) & msge
		'le joueur a trouvé le bon mot
		If motvide = motchoisi Then GoTo vic 'sinon
		' The win test runs first. A click that completes the word is always a hit, so it never
		' lowers nbe. Exit Sub leaves the remaining buttons visible for the next guess.
		If nbe = 0 Then GoTo defaite Else : Exit Sub
		
vic: 
		' The victory picture replaces the joker picture. The old image is disposed first, just as
		' it is before each joker picture is loaded.
		Ecran.Image.Dispose()
		Ecran.Image = System.Drawing.Image.FromFile("victoire.bmp")
		SF.Visible = True
		Label5.Visible = True
		Consignes.Text = joueur & ", " & vbCrLf & "tu as gagné, félicitations !"
		Label3.Text = "Jeu terminé !"
		' The victory sound repeats without blocking the form until another PlaySound call stops
		' it.
		Call PlaySound("Bravo.wav", 0, SND_FILENAME Or SND_LOOP Or SND_ASYNC)
		SuccesFinal.Visible = True
		SuccesFinal.Phrase.Text = "Félicitations, tu t'en sors bien, " & joueur
		' Skips the defeat block and goes straight to hiding the letter buttons.
		GoTo Suite
		
' Reached only when nbe hits 0 with the word still incomplete. The picture stays at 7.bmp.
defaite: 
		SF.Visible = True
		Label5.Visible = True
		Consignes.Text = joueur & ", " & vbCrLf & "tu as utilisé tous tes jokers et tu as malheureusement perdu !"
		Label3.Text = "Jeu terminé !"
		' Shows the full answer in place of the partly revealed mask.
		aff.Text = motchoisi
		' Without SND_LOOP the defeat sound plays once. SND_ASYNC returns at once, so the buttons
		' are hidden while the sound plays.
		Call PlaySound("Echec.wav", 0, SND_FILENAME Or SND_ASYNC)
		
' Hides every letter button so that no further click can change motvide or nbe after the game has
' ended.
Suite: 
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
	''' Same flow as L_Click, applied to the letter M.
	''' </summary>
	Private Sub M_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles M.Click
		bc = 0
		For ix = 1 To lmc
			If Mid(motchoisi, ix, 1) = "M" Then
				' Replaces each M position in the mask. For example, motchoisi = "MOT INCONNU"
				' turns "???????????" into "M??????????".
				Mid(motvide, ix, 1) = "M"
				bc = bc + 1
			End If
		Next ix
		aff.Text = motvide
		M.Visible = False
		mm.Visible = True
		' A miss on M lowers nbe by one. For example, nbe = 3 becomes 2, which then selects 5.bmp
		' and the plural suffix.
		If bc = 0 Then nbe = nbe - 1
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
		'le joueur a trouvé le bon mot
		If motvide = motchoisi Then GoTo vic 'sinon
		If nbe = 0 Then GoTo defaite Else : Exit Sub
		
vic: 
		Ecran.Image.Dispose()
		Ecran.Image = System.Drawing.Image.FromFile("victoire.bmp")
		SF.Visible = True
		Label5.Visible = True
		Consignes.Text = joueur & ", " & vbCrLf & "tu as gagné, félicitations !"
		Label3.Text = "Jeu terminé !"
		Call PlaySound("Bravo.wav", 0, SND_FILENAME Or SND_LOOP Or SND_ASYNC)
		SuccesFinal.Visible = True
		SuccesFinal.Phrase.Text = "Félicitations, tu t'en sors bien, " & joueur
		GoTo Suite
		
defaite: 
		SF.Visible = True
		Label5.Visible = True
		Consignes.Text = joueur & ", " & vbCrLf & "tu as utilisé tous tes jokers et tu as malheureusement perdu !"
		Label3.Text = "Jeu terminé !"
		aff.Text = motchoisi
		Call PlaySound("Echec.wav", 0, SND_FILENAME Or SND_ASYNC)
		
' Hides all the letter buttons whether the game was won or lost.
Suite: 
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
	''' Same flow as L_Click, applied to the letter N.
	''' </summary>
	Private Sub N_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles N.Click
		bc = 0
		For ix = 1 To lmc
			' Several positions can match on one click. For example, "MOT INCONNU" has N at
			' positions 6, 9 and 10, so bc becomes 3 and all three are revealed together.
			If Mid(motchoisi, ix, 1) = "N" Then
				Mid(motvide, ix, 1) = "N"
				bc = bc + 1
			End If
		Next ix
		aff.Text = motvide
		N.Visible = False
		nn.Visible = True
		' A hit, whatever the value of bc, leaves the joker count unchanged.
		If bc = 0 Then nbe = nbe - 1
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
		'le joueur a trouvé le bon mot
		If motvide = motchoisi Then GoTo vic 'sinon
		' The game ends only when jokers run out. Otherwise the round continues with the buttons
		' still visible.
		If nbe = 0 Then GoTo defaite Else : Exit Sub
		
vic: 
		Ecran.Image.Dispose()
		Ecran.Image = System.Drawing.Image.FromFile("victoire.bmp")
		SF.Visible = True
		Label5.Visible = True
		Consignes.Text = joueur & ", " & vbCrLf & "tu as gagné, félicitations !"
		Label3.Text = "Jeu terminé !"
		Call PlaySound("Bravo.wav", 0, SND_FILENAME Or SND_LOOP Or SND_ASYNC)
		SuccesFinal.Visible = True
		SuccesFinal.Phrase.Text = "Félicitations, tu t'en sors bien, " & joueur
		GoTo Suite
		
defaite: 
		SF.Visible = True
		Label5.Visible = True
		Consignes.Text = joueur & ", " & vbCrLf & "tu as utilisé tous tes jokers et tu as malheureusement perdu !"
		Label3.Text = "Jeu terminé !"
		aff.Text = motchoisi
		Call PlaySound("Echec.wav", 0, SND_FILENAME Or SND_ASYNC)
		
' Hides all the letter buttons so that no more guesses can be made once the game ends.
Suite: 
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
	''' Same flow as L_Click, applied to the letter K.
	''' </summary>
	Private Sub K_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles K.Click
		bc = 0
		For ix = 1 To lmc
			If Mid(motchoisi, ix, 1) = "K" Then
				Mid(motvide, ix, 1) = "K"
				bc = bc + 1
			End If
		Next ix
		aff.Text = motvide
		K.Visible = False
		kk.Visible = True
		' None of the fallback phrases contains K, so for those phrases this click always costs a
		' joker.
		If bc = 0 Then nbe = nbe - 1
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
		'le joueur a trouvé le bon mot
		If motvide = motchoisi Then GoTo vic 'sinon
		' A full match takes the victory path even when nbe is already low.
		If nbe = 0 Then GoTo defaite Else : Exit Sub
		
vic: 
		Ecran.Image.Dispose()
		Ecran.Image = System.Drawing.Image.FromFile("victoire.bmp")
		SF.Visible = True
		Label5.Visible = True
		Consignes.Text = joueur & ", " & vbCrLf & "tu as gagné, félicitations !"
		Label3.Text = "Jeu terminé !"
		Call PlaySound("Bravo.wav", 0, SND_FILENAME Or SND_LOOP Or SND_ASYNC)
		SuccesFinal.Visible = True
		SuccesFinal.Phrase.Text = "Félicitations, tu t'en sors bien, " & joueur
		GoTo Suite
		
defaite: 
		SF.Visible = True
		Label5.Visible = True
		Consignes.Text = joueur & ", " & vbCrLf & "tu as utilisé tous tes jokers et tu as malheureusement perdu !"
		Label3.Text = "Jeu terminé !"
		aff.Text = motchoisi
		Call PlaySound("Echec.wav", 0, SND_FILENAME Or SND_ASYNC)
		
' Hides all the letter buttons once the game is over.
Suite: 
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
	''' Same flow as L_Click, applied to the letter O.
	''' </summary>
	Private Sub O_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles O.Click
		bc = 0
		For ix = 1 To lmc
			' For "OUPS", O matches only position 1. For "ABSENCE DE REPONSE", it matches
			' positions 14 and 16.
			If Mid(motchoisi, ix, 1) = "O" Then
				Mid(motvide, ix, 1) = "O"
				bc = bc + 1
			End If
		Next ix
		aff.Text = motvide
		O.Visible = False
		oo.Visible = True
		' A miss lowers nbe by one. For example, nbe = 1 becomes 0, which selects 7.bmp and leads
		' to the defeat block unless the word is already complete.
		If bc = 0 Then nbe = nbe - 1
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
		'le joueur a trouvé le bon mot
		If motvide = motchoisi Then GoTo vic 'sinon
		' Uses the same win-before-loss order as the other handlers.
		If nbe = 0 Then GoTo defaite Else : Exit Sub
		
vic: 
		Ecran.Image.Dispose()
		Ecran.Image = System.Drawing.Image.FromFile("victoire.bmp")
		SF.Visible = True
		Label5.Visible = True
		Consignes.Text = joueur & ", " & vbCrLf & "tu as gagné, félicitations !"
		Label3.Text = "Jeu terminé !"
		Call PlaySound("Bravo.wav", 0, SND_FILENAME Or SND_LOOP Or SND_ASYNC)
		SuccesFinal.Visible = True
		SuccesFinal.Phrase.Text = "Félicitations, tu t'en sors bien, " & joueur
		GoTo Suite
		
defaite: 
		SF.Visible = True
		Label5.Visible = True
		Consignes.Text = joueur & ", " & vbCrLf & "tu as utilisé tous tes jokers et tu as malheureusement perdu !"
		Label3.Text = "Jeu terminé !"
		aff.Text = motchoisi
		Call PlaySound("Echec.wav", 0, SND_FILENAME Or SND_ASYNC)
		
' Hides all the letter buttons at the end of the game.
Suite: 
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
#End Region
End Class
End Namespace
