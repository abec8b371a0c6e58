Namespace Pendu
Partial Class Pendu
	Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Handles a click on the E button. It fills each matching "?" in motvide, charges a joker on a
    ''' miss, and refreshes the counter, picture and message. It then ends the game on a full match
    ''' or when nbe reaches 0. It relies on motchoisi, lmc and motvide as set when the round starts,
    ''' and shares bc, ix, nbe and msge with every other letter handler.
    ''' </summary>
    Private Sub E_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles LettreE.Click
		' bc counts how many positions of the secret word hold this letter; only zero matters
		' below.
		bc = 0
		' Mid positions start at 1, so ix runs from 1 to lmc, and lmc is Len(motchoisi) as set
		' when the round starts. If lmc is 0 the loop body never runs, bc stays 0 and the click
		' counts as a miss.
		For ix = 1 To lmc
			' Each position is tested on its own, so a repeated letter is revealed everywhere in
			' one click. For motchoisi "ETE" and motvide "???", positions 1 and 3 match, motvide
			' becomes "E?E" and bc ends at 2.
			If Mid(motchoisi, ix, 1) = "E" Then
				' The Mid statement overwrites characters in place and never lengthens the string,
				' so motvide must already be lmc characters long. Otherwise, positions past its
				' end stay unfilled and the win test below can never succeed.
				Mid(motvide, ix, 1) = "E"
				bc += 1
			End If
		Next ix
		' The mask is shown before the joker and end-of-game checks, so a winning click already
		' displays the completed word.
		aff.Text = motvide
		' Hiding the letter and showing its used-letter marker stops the same letter from being
		' played, and charged, a second time.
		LettreE.Visible = False
		' Each handler pairs its button with its own marker control (LettreE with ee, F with ff).
		' A copied handler must rename both, or the wrong letter is shown as used.
		ee.Visible = True
		' Only a miss costs a joker. A hit costs nothing, however many positions it fills.
		If bc = 0 Then
			' nbe is set to 7 when a round starts and drops by one per miss. Every button is
			' hidden once nbe reaches 0, so the picture tests below only need the values 0 to 7.
			nbe -= 1
		End If
		' Str adds a leading space to non-negative numbers, so 5 is shown as " 5".
		Label2.Text = Str(nbe)
		' The picture number is 7 minus the jokers left: with 5 left, 2.bmp is shown. The files
		' are loaded by relative path, so a missing file throws here.
		Ecran.Image.Dispose()
		' The current image was disposed just above, so Ecran must already hold an image before
		' the first click. nbe can still be 7 here after a hit with no misses yet, which reloads
		' 0.bmp.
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
		' The singular wording is used for both 1 and 0 jokers.
		If nbe = 1 Then
			Ecran.Image = System.Drawing.Image.FromFile("6.bmp")
			msge = " joker !"
		End If
		' At 0 jokers, 7.bmp is loaded and stays on screen after a loss, because the loss branch
		' below does not replace the picture.
		If nbe = 0 Then
			Ecran.Image = System.Drawing.Image.FromFile("7.bmp")
			msge = " joker !"
		End If
		' With nbe = 3 this reads "il ne te reste plus que  3 jokers !", with two spaces because
		' both the literal and Str supply one. A win or loss below overwrites this text.
		Consignes.Text = joueur & ", " & vbNewLine & " il ne te reste plus que " & Str(nbe) & msge
		' Win is tested before loss. Since a hit never lowers nbe, a loss can only follow a miss.
		If motvide = motchoisi Then
			' The picture just loaded for the current nbe is disposed at once, so only the victory
			' image remains on screen.
			Ecran.Image.Dispose()
			Ecran.Image = System.Drawing.Image.FromFile("victoire.bmp")
			SF.Visible = True
			Label5.Visible = True
			Consignes.Text = joueur & ", " & vbNewLine & "tu as gagné, félicitations !"
			Label3.Text = "Jeu terminé !"
			' SND_FILENAME makes the first argument a file name, resolved against the working
			' directory. SND_ASYNC returns immediately, and SND_LOOP is only accepted together
			' with SND_ASYNC.
			PlaySound("Bravo.wav", 0, SND_FILENAME Or SND_LOOP Or SND_ASYNC)
			' The congratulation form is reached through the Visual Basic default instance, so the
			' same form object is shown and refilled on every win.
			SuccesFinal.Visible = True
			SuccesFinal.Phrase.Text = "Félicitations, tu t'en sors bien, " & joueur
		ElseIf nbe = 0 Then
			' This branch is reached only with nbe at 0 and the word still incomplete. SF and
			' Label5 are shown on both end paths, whatever the result.
			SF.Visible = True
			Label5.Visible = True
			Consignes.Text = joueur & ", " & vbNewLine & "tu as utilisé tous tes jokers et tu as malheureusement perdu !"
			Label3.Text = "Jeu terminé !"
			' On a loss, the full word replaces the partly filled one.
			aff.Text = motchoisi
			' A new PlaySound call stops any sound that is still playing, and this one plays
			' Echec.wav a single time.
			PlaySound("Echec.wav", 0, SND_FILENAME Or SND_ASYNC)
		Else
			' The game is still running, so the remaining letter buttons stay available.
			Exit Sub
		End If
		' The game is over: every letter button is hidden so no further click can change nbe or
		' motvide.
		A.Visible = False
		' This list must name every letter button on the form. A button left out would stay
		' clickable after the game ends and could push nbe below 0.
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
    ''' Takes the player's name, or picks a random nickname, then offers the word lists.
    ''' </summary>
    Private Sub Entree_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Entree.Click
		' joueur is read by every letter handler when it builds its messages. Here it takes the
		' box text unchanged, including any spaces.
		joueur = nj.Text
		' Hiding the button keeps the name from being submitted again.
		Entree.Visible = False
		' Only an exactly empty box gets a nickname; a name of spaces is kept as typed.
		If nj.Text = "" Then
			Do
				' Randomize with no argument seeds the generator from the system timer, so
				' successive runs tend to pick different nicknames.
				Randomize()
				' Rnd returns a value in [0, 1), so Nb is 1 to 9. For example, Rnd = 0.5 gives
				' Int(5.5) = 5, which selects "PARTICIPANT(E)".
				Nb = Int((9 * Rnd()) + 1)
			Loop While Nb > 9
			' Each value from 1 to 9 maps to one nickname, so an empty box always ends with joueur
			' replaced.
			If Nb = 1 Then
				joueur = "PERSONNE"
			End If
			If Nb = 2 Then
				joueur = "UTILISATEUR LAMBDA"
			End If
			If Nb = 3 Then
				joueur = "HARRY POTTER"
			End If
			If Nb = 4 Then
				joueur = "UTILISATEUR NON IDENTIFIÉ"
			End If
			If Nb = 5 Then
				joueur = "PARTICIPANT(E)"
			End If
			If Nb = 6 Then
				joueur = "JOUEUR ANONYME"
			End If
			If Nb = 7 Then
				joueur = "INCONNU(E)"
			End If
			If Nb = 8 Then
				joueur = "JOUEUR MYSTÈRE"
			End If
			If Nb = 9 Then
				joueur = "QUELQU'UN(E)"
			End If
		End If
		' The greeting is built after joueur is final, so it shows either the typed name or the
		' chosen nickname.
		Msg1 = "Bienvenue à toi, " & joueur & ", tu as le choix entre plusieurs listes de mots à trouver. Coche la case située en face de la liste que tu veux choisir ..."
		Accueil.Text = Msg1
		Accueil.Visible = True
		' One checkbox per word list; all seven are shown together.
		Check1.Visible = True
		Check2.Visible = True
		Check3.Visible = True
		Check4.Visible = True
		Check5.Visible = True
		Check6.Visible = True
		Check7.Visible = True
	End Sub

    ''' <summary>
    ''' Same steps as the E handler, for the letter F.
    ''' </summary>
    Private Sub F_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles F.Click
		' bc is shared by all letter handlers and still holds the count from the previous click,
		' so it must be reset before counting.
		bc = 0
		For ix = 1 To lmc
			If Mid(motchoisi, ix, 1) = "F" Then
				' For motchoisi "CAFE" and motvide "CA?E", ix = 3 matches and motvide becomes
				' "CAFE" with bc = 1, which makes the win test below true.
				Mid(motvide, ix, 1) = "F"
				bc += 1
			End If
		Next ix
		aff.Text = motvide
		F.Visible = False
		' ff marks F as used, while the F button itself is hidden.
		ff.Visible = True
		If bc = 0 Then
			' For example, a miss with nbe at 4 leaves 3, which selects 4.bmp and the message "  3
			' jokers !".
			nbe -= 1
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
		Consignes.Text = joueur & ", " & vbNewLine & " il ne te reste plus que " & Str(nbe) & msge
		' The test compares whole strings, so every position of motchoisi, letter or not, must
		' have been revealed by some button before a win is possible.
		If motvide = motchoisi Then
			Ecran.Image.Dispose()
			Ecran.Image = System.Drawing.Image.FromFile("victoire.bmp")
			SF.Visible = True
			Label5.Visible = True
			Consignes.Text = joueur & ", " & vbNewLine & "tu as gagné, félicitations !"
			Label3.Text = "Jeu terminé !"
			' The looping victory sound keeps playing after this handler returns.
			PlaySound("Bravo.wav", 0, SND_FILENAME Or SND_LOOP Or SND_ASYNC)
			SuccesFinal.Visible = True
			SuccesFinal.Phrase.Text = "Félicitations, tu t'en sors bien, " & joueur
		ElseIf nbe = 0 Then
			SF.Visible = True
			Label5.Visible = True
			Consignes.Text = joueur & ", " & vbNewLine & "tu as utilisé tous tes jokers et tu as malheureusement perdu !"
			Label3.Text = "Jeu terminé !"
			' The loss path does not dispose the picture, so 7.bmp, loaded above for nbe = 0,
			' stays displayed next to the revealed word.
			aff.Text = motchoisi
			PlaySound("Echec.wav", 0, SND_FILENAME Or SND_ASYNC)
		Else
			Exit Sub
		End If
		' Both end paths reach this point, while a game still in progress has already left the
		' handler.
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
    ''' Same steps as the E handler, for the letter G.
    ''' </summary>
    Private Sub G_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles G.Click
		' The G handler repeats the E steps, so any change to the shared logic has to be made in
		' each letter handler.
		bc = 0
		For ix = 1 To lmc
			If Mid(motchoisi, ix, 1) = "G" Then
				' For motchoisi "GAGE" and motvide "????", positions 1 and 3 match, giving "G?G?"
				' and bc = 2 with no joker lost.
				Mid(motvide, ix, 1) = "G"
				bc += 1
			End If
		Next ix
		aff.Text = motvide
		G.Visible = False
		' gg is the marker that shows G as already played.
		gg.Visible = True
		If bc = 0 Then
			nbe -= 1
		End If
		Label2.Text = Str(nbe)
		Ecran.Image.Dispose()
		' Only one of these eight tests can match, because nbe holds a single value between 0 and
		' 7.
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
		Consignes.Text = joueur & ", " & vbNewLine & " il ne te reste plus que " & Str(nbe) & msge
		' Win is checked first, so a hit that completes the word counts as a win even if no jokers
		' were left to spare.
		If motvide = motchoisi Then
			Ecran.Image.Dispose()
			Ecran.Image = System.Drawing.Image.FromFile("victoire.bmp")
			SF.Visible = True
			Label5.Visible = True
			Consignes.Text = joueur & ", " & vbNewLine & "tu as gagné, félicitations !"
			Label3.Text = "Jeu terminé !"
			' Bravo.wav is loaded from the working directory, like the bitmaps.
			PlaySound("Bravo.wav", 0, SND_FILENAME Or SND_LOOP Or SND_ASYNC)
			SuccesFinal.Visible = True
			SuccesFinal.Phrase.Text = "Félicitations, tu t'en sors bien, " & joueur
		ElseIf nbe = 0 Then
			SF.Visible = True
			Label5.Visible = True
			Consignes.Text = joueur & ", " & vbNewLine & "tu as utilisé tous tes jokers et tu as malheureusement perdu !"
			Label3.Text = "Jeu terminé !"
			' On a loss the partial mask is replaced with the full word.
			aff.Text = motchoisi
			PlaySound("Echec.wav", 0, SND_FILENAME Or SND_ASYNC)
		Else
			Exit Sub
		End If
		' Hiding every button here freezes nbe and motvide until a new round shows the buttons
		' again.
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
    ''' Same steps as the E handler, for the letter H.
    ''' </summary>
    Private Sub H_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles H.Click
		' The H handler follows the same steps as the E handler, and bc restarts at 0 for this
		' click.
		bc = 0
		For ix = 1 To lmc
			If Mid(motchoisi, ix, 1) = "H" Then
				' For motchoisi "HACHE" and motvide "?????", positions 1 and 4 match, giving
				' "H??H?" and bc = 2.
				Mid(motvide, ix, 1) = "H"
				bc += 1
			End If
		Next ix
		aff.Text = motvide
		H.Visible = False
		' hh shows H as used, and the H button is hidden so it cannot be charged twice.
		hh.Visible = True
		If bc = 0 Then
			nbe -= 1
		End If
		Label2.Text = Str(nbe)
		' Ecran must hold an image here, since its current picture is disposed before any test on
		' nbe.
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
		Consignes.Text = joueur & ", " & vbNewLine & " il ne te reste plus que " & Str(nbe) & msge
		' The word is complete only when no "?" is left in motvide, and its characters match
		' motchoisi position by position.
		If motvide = motchoisi Then
			Ecran.Image.Dispose()
			Ecran.Image = System.Drawing.Image.FromFile("victoire.bmp")
			SF.Visible = True
			Label5.Visible = True
			Consignes.Text = joueur & ", " & vbNewLine & "tu as gagné, félicitations !"
			Label3.Text = "Jeu terminé !"
			PlaySound("Bravo.wav", 0, SND_FILENAME Or SND_LOOP Or SND_ASYNC)
			SuccesFinal.Visible = True
			SuccesFinal.Phrase.Text = "Félicitations, tu t'en sors bien, " & joueur
		ElseIf nbe = 0 Then
			SF.Visible = True
			Label5.Visible = True
			Consignes.Text = joueur & ", " & vbNewLine & "tu as utilisé tous tes jokers et tu as malheureusement perdu !"
			Label3.Text = "Jeu terminé !"
			aff.Text = motchoisi
			' Echec.wav has no loop flag, so it is heard once.
			PlaySound("Echec.wav", 0, SND_FILENAME Or SND_ASYNC)
		Else
			Exit Sub
		End If
		' Every button, including tiret, Barre and apostrophe, is hidden on both win and loss.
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
    ''' Same steps as the E handler, for the letter I.
    ''' </summary>
    Private Sub i_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles I.Click
		bc = 0
		For ix = 1 To lmc
			If Mid(motchoisi, ix, 1) = "I" Then
				' For motchoisi "MINI" and motvide "????", positions 2 and 4 match, giving "?I?I"
				' and bc = 2.
				Mid(motvide, ix, 1) = "I"
				bc += 1
			End If
		Next ix
		aff.Text = motvide
		I.Visible = False
		ii.Visible = True
		If bc = 0 Then
			' A miss costs exactly one joker, whatever the word's length.
			nbe -= 1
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
		' 7.bmp is the last picture in the sequence and matches the loss that follows at nbe = 0.
		If nbe = 0 Then
			Ecran.Image = System.Drawing.Image.FromFile("7.bmp")
			msge = " joker !"
		End If
		Consignes.Text = joueur & ", " & vbNewLine & " il ne te reste plus que " & Str(nbe) & msge
		' If this is false and nbe is not 0, the handler returns early and the remaining buttons
		' stay in play.
		If motvide = motchoisi Then
			Ecran.Image.Dispose()
			Ecran.Image = System.Drawing.Image.FromFile("victoire.bmp")
			SF.Visible = True
			Label5.Visible = True
			Consignes.Text = joueur & ", " & vbNewLine & "tu as gagné, félicitations !"
			Label3.Text = "Jeu terminé !"
			' Another PlaySound call stops the looping victory sound, and none is made in this
			' handler.
			PlaySound("Bravo.wav", 0, SND_FILENAME Or SND_LOOP Or SND_ASYNC)
			SuccesFinal.Visible = True
			SuccesFinal.Phrase.Text = "Félicitations, tu t'en sors bien, " & joueur
		ElseIf nbe = 0 Then
			SF.Visible = True
			Label5.Visible = True
			Consignes.Text = joueur & ", " & vbNewLine & "tu as utilisé tous tes jokers et tu as malheureusement perdu !"
			Label3.Text = "Jeu terminé !"
			aff.Text = motchoisi
			PlaySound("Echec.wav", 0, SND_FILENAME Or SND_ASYNC)
		Else
			Exit Sub
		End If
		' Game over for both results, so all letter buttons are hidden.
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
    ''' Same steps as the E handler, for the letter J.
    ''' </summary>
    Private Sub J_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles J.Click
		' The J handler repeats the E steps, and bc is reset because the previous click's count is
		' still stored.
		bc = 0
		For ix = 1 To lmc
			If Mid(motchoisi, ix, 1) = "J" Then
				' For motchoisi "JUJU" and motvide "????", positions 1 and 3 match, giving "J?J?"
				' and bc = 2.
				Mid(motvide, ix, 1) = "J"
				bc += 1
			End If
		Next ix
		aff.Text = motvide
		J.Visible = False
		' jj shows J as played, and the J button is hidden.
		jj.Visible = True
		If bc = 0 Then
			' Only a click with no match lowers nbe, so several hits in a row leave the joker
			' count unchanged.
			nbe -= 1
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
		' At 0 jokers the singular wording and 7.bmp are used, and the loss branch below then
		' takes over.
		If nbe = 0 Then
			Ecran.Image = System.Drawing.Image.FromFile("7.bmp")
			msge = " joker !"
		End If
		Consignes.Text = joueur & ", " & vbNewLine & " il ne te reste plus que " & Str(nbe) & msge
		' The equality holds only once every "?" in motvide has been replaced.
		If motvide = motchoisi Then
			Ecran.Image.Dispose()
			Ecran.Image = System.Drawing.Image.FromFile("victoire.bmp")
			SF.Visible = True
			Label5.Visible = True
			Consignes.Text = joueur & ", " & vbNewLine & "tu as gagné, félicitations !"
			Label3.Text = "Jeu terminé !"
			PlaySound("Bravo.wav", 0, SND_FILENAME Or SND_LOOP Or SND_ASYNC)
			SuccesFinal.Visible = True
			SuccesFinal.Phrase.Text = "Félicitations, tu t'en sors bien, " & joueur
		ElseIf nbe = 0 Then
			SF.Visible = True
			Label5.Visible = True
			' The loss message overwrites the joker count message set just above.
			Consignes.Text = joueur & ", " & vbNewLine & "tu as utilisé tous tes jokers et tu as malheureusement perdu !"
			Label3.Text = "Jeu terminé !"
			aff.Text = motchoisi
			PlaySound("Echec.wav", 0, SND_FILENAME Or SND_ASYNC)
		Else
			Exit Sub
		End If
		' Hiding every button ends the round, and no further handler can change nbe or motvide.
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
