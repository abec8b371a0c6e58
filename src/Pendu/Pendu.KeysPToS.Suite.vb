' Handles the hangman guess buttons for P, Q, R, S and the space, plus the replay button. Each
' guess handler scans the secret word motchoisi one position at a time, copies matching characters
' into the masked word motvide, and takes one joker off nbe only when nothing matched. It then
' redraws the gallows picture and the joker message, and checks for a win or a loss. The handlers
' share their state through form fields: motchoisi, motvide, lmc, nbe, bc, msge and joueur. Once a
' game ends, every guess button is hidden and SF is shown; SF_Click then either closes the form or
' resets it for a new theme choice.
Namespace Pendu
Partial Class Pendu
	Inherits System.Windows.Forms.Form
	
#Region "Vérification des lettres" 'Sert à vérifier la présence des lettres dans le mot à trouver et déclarer victoire le cas échéant.

	''' <summary>
	''' Every guess handler in this file follows this same sequence. Example: with motchoisi "PAPA",
	''' positions 1 and 3 match, so bc ends at 2, both of those slots in motvide become "P", and no
	''' joker is lost.
	''' </summary>
	Private Sub P_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles P.Click
		' bc is a form field shared by all the handlers, so it must be reset here. Without the
		' reset, the previous guess's count would carry over, and a miss would not cost a joker.
		bc = 0
		' Mid is 1-based, so the loop covers positions 1 to lmc. lmc has to match the length of
		' both words for every position to be compared.
		For ix = 1 To lmc
			If Mid(motchoisi, ix, 1) = "P" Then 
				' The Mid statement overwrites one character in place and leaves the length
				' unchanged. That keeps motvide aligned with motchoisi, which the equality test
				' further down depends on.
				Mid(motvide, ix, 1) = "P"
				bc = bc + 1
			End If
		Next 
		
		
		aff.Text = motvide
		' The button is hidden and its label pp is shown instead. This stops the same letter being
		' guessed twice and shows the player which letters are used; SF_Click hides pp again.
		P.Visible = False
		pp.Visible = True
		
		' Only a miss costs a joker, and a hit is free however many positions it fills. Example:
		' with nbe at 3, a letter absent from the word drops it to 2.
		If bc = 0 Then nbe = nbe - 1
		' Str puts a leading space before non-negative numbers, so 5 is shown as " 5".
		Label2.Text = Str(nbe)
		
		' The picture number is 7 - nbe, so 5 jokers left shows "2.bmp" and 0 left shows "7.bmp".
		Ecran.Image.Dispose()
		' These are separate Ifs rather than ElseIf, but nbe holds one value, so at most one
		' branch loads a picture. msge is singular for 1 and 0 and plural otherwise.
		If nbe = 7 Then
			Ecran.Image = System.Drawing.Bitmap.FromFile("0.bmp")
			msge = " jokers !"
		End If
		
		If nbe = 6 Then
			Ecran.Image = System.Drawing.Bitmap.FromFile("1.bmp")
			msge = " jokers !"
		End If
		
		If nbe = 5 Then
			Ecran.Image = System.Drawing.Bitmap.FromFile("2.bmp")
			msge = " jokers !"
		End If
		
		If nbe = 4 Then
			Ecran.Image = System.Drawing.Bitmap.FromFile("3.bmp")
			msge = " jokers !"
		End If
		
		If nbe = 3 Then
			Ecran.Image = System.Drawing.Bitmap.FromFile("4.bmp")
			msge = " jokers !"
		End If
		
		If nbe = 2 Then
			Ecran.Image = System.Drawing.Bitmap.FromFile("5.bmp")
			msge = " jokers !"
		End If
		
		If nbe = 1 Then
			Ecran.Image = System.Drawing.Bitmap.FromFile("6.bmp")
			msge = " joker !"
		End If
		
		If nbe = 0 Then
			Ecran.Image = System.Drawing.Bitmap.FromFile("7.bmp")
			msge = " joker !"
		End If
		
		
		' The sentence joins the player's name, the remaining count and the pluralised word.
		' Example: with nbe at 1, it ends in " 1 joker !".
		Consignes.Text = joueur & ", " & vbCrLf & " il ne te reste plus que " & Str(nbe) & msge
		
		' The win test compares the whole strings, so every position must be revealed, including
		' spaces, hyphens and apostrophes. The win is tested before the loss. A miss never changes
		' motvide, so both cannot become true on the same click.
		If motvide = motchoisi Then
			' The joker picture loaded just above is released before the victory picture replaces
			' it.
			Ecran.Image.Dispose()
			Ecran.Image = System.Drawing.Bitmap.FromFile("victoire.bmp")
			' SF is the replay button, handled by SF_Click. It appears only once the game is over.
			SF.Visible = True
			Label5.Visible = True
			Consignes.Text = joueur & ", " & vbCrLf & "tu as gagné, félicitations !"
			Label3.Text = "Jeu terminé !"
			' The applause keeps looping until a later PlaySound call stops it.
			PlaySound("Bravo.wav", 0, SND_FILENAME Or SND_LOOP Or SND_ASYNC)
			SuccesFinal.Visible = True
			SuccesFinal.Phrase.Text = "Félicitations, tu t'en sors bien, " & joueur
		ElseIf nbe = 0 Then 
			SF.Visible = True
			Label5.Visible = True
			Consignes.Text = joueur & ", " & vbCrLf & "tu as utilisé tous tes jokers et tu as malheureusement perdu !"
			Label3.Text = "Jeu terminé !"
			' On a loss, the masked word is replaced by the full secret word so the player sees
			' the answer.
			aff.Text = motchoisi
			' The failure sound plays once, without looping, and does not block the form.
			PlaySound("Echec.wav", 0, SND_FILENAME Or SND_ASYNC)
		Else
			' The game is still running, so the guess buttons must stay visible. Leaving here
			' skips the shutdown below.
			Exit Sub
		End If
		
		' This is reached only after a win or a loss. Every guess button is hidden, including the
		' space, hyphen and apostrophe ones, so no further guess can change nbe or motvide. The
		' used-letter labels stay visible.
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
	''' Same sequence as P_Click, for the letter Q. Example: in a word with no Q, this click takes
	''' one joker and shows the next gallows picture.
	''' </summary>
	Private Sub Q_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Q.Click
		bc = 0
		For ix = 1 To lmc
			' Mid returns a single character here, and the comparison with "Q" is exact. A
			' lowercase q in motchoisi would not match.
			If Mid(motchoisi, ix, 1) = "Q" Then 
				Mid(motvide, ix, 1) = "Q"
				bc = bc + 1
			End If
		Next 
		
		
		aff.Text = motvide
		Q.Visible = False
		' qq marks Q as already played, and SF_Click hides it again on reset.
		qq.Visible = True
		
		' This is the only place this handler changes nbe, and it moves by at most one per click.
		If bc = 0 Then nbe = nbe - 1
		Label2.Text = Str(nbe)
		
		Ecran.Image.Dispose()
		If nbe = 7 Then
			Ecran.Image = System.Drawing.Bitmap.FromFile("0.bmp")
			msge = " jokers !"
		End If
		
		If nbe = 6 Then
			Ecran.Image = System.Drawing.Bitmap.FromFile("1.bmp")
			msge = " jokers !"
		End If
		
		If nbe = 5 Then
			Ecran.Image = System.Drawing.Bitmap.FromFile("2.bmp")
			msge = " jokers !"
		End If
		
		If nbe = 4 Then
			Ecran.Image = System.Drawing.Bitmap.FromFile("3.bmp")
			msge = " jokers !"
		End If
		
		If nbe = 3 Then
			Ecran.Image = System.Drawing.Bitmap.FromFile("4.bmp")
			msge = " jokers !"
		End If
		
		If nbe = 2 Then
			Ecran.Image = System.Drawing.Bitmap.FromFile("5.bmp")
			msge = " jokers !"
		End If
		
		If nbe = 1 Then
			Ecran.Image = System.Drawing.Bitmap.FromFile("6.bmp")
			msge = " joker !"
		End If
		
		If nbe = 0 Then
			Ecran.Image = System.Drawing.Bitmap.FromFile("7.bmp")
			msge = " joker !"
		End If
		
		
		Consignes.Text = joueur & ", " & vbCrLf & " il ne te reste plus que " & Str(nbe) & msge
		
		' Same win-then-loss order as in P_Click. A win also plays the looping applause, which
		' SF_Click stops.
		If motvide = motchoisi Then
			Ecran.Image.Dispose()
			Ecran.Image = System.Drawing.Bitmap.FromFile("victoire.bmp")
			SF.Visible = True
			Label5.Visible = True
			Consignes.Text = joueur & ", " & vbCrLf & "tu as gagné, félicitations !"
			Label3.Text = "Jeu terminé !"
			PlaySound("Bravo.wav", 0, SND_FILENAME Or SND_LOOP Or SND_ASYNC)
			SuccesFinal.Visible = True
			SuccesFinal.Phrase.Text = "Félicitations, tu t'en sors bien, " & joueur
		ElseIf nbe = 0 Then 
			SF.Visible = True
			Label5.Visible = True
			Consignes.Text = joueur & ", " & vbCrLf & "tu as utilisé tous tes jokers et tu as malheureusement perdu !"
			Label3.Text = "Jeu terminé !"
			aff.Text = motchoisi
			PlaySound("Echec.wav", 0, SND_FILENAME Or SND_ASYNC)
		Else
			Exit Sub
		End If
		
		' The game is over, so every guess button is hidden.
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
	''' Same sequence as P_Click, for the letter R. Example: motchoisi "ARBRE" fills positions 2 and
	''' 4 and sets bc to 2.
	''' </summary>
	Private Sub R_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles R.Click
		bc = 0
		For ix = 1 To lmc
			If Mid(motchoisi, ix, 1) = "R" Then 
				Mid(motvide, ix, 1) = "R"
				bc = bc + 1
			End If
		Next 
		
		
		aff.Text = motvide
		R.Visible = False
		' rr is the used-letter label for R.
		rr.Visible = True
		
		' If bc is still 0, no position matched and one joker is spent.
		If bc = 0 Then nbe = nbe - 1
		Label2.Text = Str(nbe)
		
		Ecran.Image.Dispose()
		If nbe = 7 Then
			Ecran.Image = System.Drawing.Bitmap.FromFile("0.bmp")
			msge = " jokers !"
		End If
		
		If nbe = 6 Then
			Ecran.Image = System.Drawing.Bitmap.FromFile("1.bmp")
			msge = " jokers !"
		End If
		
		If nbe = 5 Then
			Ecran.Image = System.Drawing.Bitmap.FromFile("2.bmp")
			msge = " jokers !"
		End If
		
		If nbe = 4 Then
			Ecran.Image = System.Drawing.Bitmap.FromFile("3.bmp")
			msge = " jokers !"
		End If
		
		If nbe = 3 Then
			Ecran.Image = System.Drawing.Bitmap.FromFile("4.bmp")
			msge = " jokers !"
		End If
		
		If nbe = 2 Then
			Ecran.Image = System.Drawing.Bitmap.FromFile("5.bmp")
			msge = " jokers !"
		End If
		
		If nbe = 1 Then
			Ecran.Image = System.Drawing.Bitmap.FromFile("6.bmp")
			msge = " joker !"
		End If
		
		If nbe = 0 Then
			Ecran.Image = System.Drawing.Bitmap.FromFile("7.bmp")
			msge = " joker !"
		End If
		
		
		Consignes.Text = joueur & ", " & vbCrLf & " il ne te reste plus que " & Str(nbe) & msge
		
		' motvide must equal motchoisi exactly for a win. The R handler can complete the word only
		' if R was the last missing character.
		If motvide = motchoisi Then
			Ecran.Image.Dispose()
			Ecran.Image = System.Drawing.Bitmap.FromFile("victoire.bmp")
			SF.Visible = True
			Label5.Visible = True
			Consignes.Text = joueur & ", " & vbCrLf & "tu as gagné, félicitations !"
			Label3.Text = "Jeu terminé !"
			PlaySound("Bravo.wav", 0, SND_FILENAME Or SND_LOOP Or SND_ASYNC)
			SuccesFinal.Visible = True
			SuccesFinal.Phrase.Text = "Félicitations, tu t'en sors bien, " & joueur
		ElseIf nbe = 0 Then 
			SF.Visible = True
			Label5.Visible = True
			Consignes.Text = joueur & ", " & vbCrLf & "tu as utilisé tous tes jokers et tu as malheureusement perdu !"
			Label3.Text = "Jeu terminé !"
			aff.Text = motchoisi
			' No SND_LOOP flag is passed here, unlike the victory sound, so SF_Click has nothing
			' to stop after a loss.
			PlaySound("Echec.wav", 0, SND_FILENAME Or SND_ASYNC)
		Else
			Exit Sub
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
	''' Same sequence as P_Click, for the letter S.
	''' </summary>
	Private Sub S_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles S.Click
		bc = 0
		For ix = 1 To lmc
			If Mid(motchoisi, ix, 1) = "S" Then 
				Mid(motvide, ix, 1) = "S"
				bc = bc + 1
			End If
		Next 
		
		
		aff.Text = motvide
		S.Visible = False
		' ss is shown as the marker for the used letter S.
		ss.Visible = True
		
		' The joker count changes only on a miss. Example: nbe 1 becomes 0, which loads 7.bmp and
		' leads to the loss branch below.
		If bc = 0 Then nbe = nbe - 1
		Label2.Text = Str(nbe)
		
		Ecran.Image.Dispose()
		If nbe = 7 Then
			Ecran.Image = System.Drawing.Bitmap.FromFile("0.bmp")
			msge = " jokers !"
		End If
		
		If nbe = 6 Then
			Ecran.Image = System.Drawing.Bitmap.FromFile("1.bmp")
			msge = " jokers !"
		End If
		
		If nbe = 5 Then
			Ecran.Image = System.Drawing.Bitmap.FromFile("2.bmp")
			msge = " jokers !"
		End If
		
		If nbe = 4 Then
			Ecran.Image = System.Drawing.Bitmap.FromFile("3.bmp")
			msge = " jokers !"
		End If
		
		If nbe = 3 Then
			Ecran.Image = System.Drawing.Bitmap.FromFile("4.bmp")
			msge = " jokers !"
		End If
		
		If nbe = 2 Then
			Ecran.Image = System.Drawing.Bitmap.FromFile("5.bmp")
			msge = " jokers !"
		End If
		
		If nbe = 1 Then
			Ecran.Image = System.Drawing.Bitmap.FromFile("6.bmp")
			msge = " joker !"
		End If
		
		If nbe = 0 Then
			Ecran.Image = System.Drawing.Bitmap.FromFile("7.bmp")
			msge = " joker !"
		End If
		
		
		Consignes.Text = joueur & ", " & vbCrLf & " il ne te reste plus que " & Str(nbe) & msge
		
		' The victory check runs after the joker picture has been set. The victory picture then
		' replaces that picture.
		If motvide = motchoisi Then
			Ecran.Image.Dispose()
			Ecran.Image = System.Drawing.Bitmap.FromFile("victoire.bmp")
			SF.Visible = True
			Label5.Visible = True
			Consignes.Text = joueur & ", " & vbCrLf & "tu as gagné, félicitations !"
			Label3.Text = "Jeu terminé !"
			PlaySound("Bravo.wav", 0, SND_FILENAME Or SND_LOOP Or SND_ASYNC)
			SuccesFinal.Visible = True
			SuccesFinal.Phrase.Text = "Félicitations, tu t'en sors bien, " & joueur
		ElseIf nbe = 0 Then 
			SF.Visible = True
			Label5.Visible = True
			Consignes.Text = joueur & ", " & vbCrLf & "tu as utilisé tous tes jokers et tu as malheureusement perdu !"
			Label3.Text = "Jeu terminé !"
			aff.Text = motchoisi
			PlaySound("Echec.wav", 0, SND_FILENAME Or SND_ASYNC)
		Else
			Exit Sub
		End If
		
		' Hiding the buttons ends input until SF_Click resets the form.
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

#Region "Bonus sonore et réinitialisation d'une partie"

	''' <summary>
	''' Asks whether to play again. No closes the game; Yes puts the form back into theme selection.
	''' Jokers go back to 7, the gallows picture is cleared, and every guess button and used-letter
	''' label is hidden.
	''' </summary>
	Private Sub SF_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles SF.Click
		' MsgFinal, style, titre and reponse are form fields reused for this dialog.
		MsgFinal = joueur & ", veux-tu rejouer?"
		style = MsgBoxStyle.YesNo
		titre = "Recommencer ou quitter le jeu"
		reponse = MsgBox(MsgFinal, style, titre)
		' Only Yes continues with the reset. Any other result closes the form.
		If reponse = MsgBoxResult.Yes Then
		Else
			' Close is followed by Exit Sub so that none of the reset steps run on a form that is
			' closing.
			Close()
			Exit Sub
		End If
		' A null sound name stops any sound that is playing, including the looping Bravo.wav
		' started by a win.
		PlaySound(vbNullString, 0, 0)
		' nbe goes back to 7, which matches the 0.bmp picture loaded next. The picture sequence
		' therefore starts over.
		nbe = 7
		Ecran.Image.Dispose()
		Ecran.Image = System.Drawing.Bitmap.FromFile("0.bmp")
		SF.Visible = False
		aff.Visible = False
		' Check1 to Check7 are shown again, unchecked, so the player can pick a theme. This is
		' what the Accueil message asks for.
		Check1.Visible = True
		Check1.Checked = False
		Check2.Visible = True
		Check2.Checked = False
		Check3.Visible = True
		Check3.Checked = False
		Check4.Visible = True
		Check4.Checked = False
		Check5.Visible = True
		Check5.Checked = False
		Check6.Visible = True
		Check6.Checked = False
		Check7.Visible = True
		Check7.Checked = False
		Label5.Visible = False
		Label3.Visible = False
		Label1.Visible = False
		Label2.Visible = False
		Perso.Visible = False
		op.Visible = False
		Consignes.Visible = False
		theme.Visible = False
		' Question1 gets a returning-player greeting instead of a first-time prompt.
		Question1.Text = "Content de te revoir !"
		Entree.Visible = False
		' The used-letter labels are hidden so the next game starts with no letters marked as
		' played.
		aa.Visible = False
		zz.Visible = False
		ee.Visible = False
		rr.Visible = False
		tt.Visible = False
		yy.Visible = False
		uu.Visible = False
		ii.Visible = False
		oo.Visible = False
		pp.Visible = False
		qq.Visible = False
		ss.Visible = False
		dd.Visible = False
		ff.Visible = False
		gg.Visible = False
		hh.Visible = False
		jj.Visible = False
		kk.Visible = False
		ll.Visible = False
		mm.Visible = False
		ww.Visible = False
		xx.Visible = False
		cc.Visible = False
		vv.Visible = False
		bb.Visible = False
		nn.Visible = False
		tir.Visible = False
		space2.Visible = False
		apo.Visible = False
		' The guess buttons are hidden again here. They are not re-shown in this handler.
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
		aff.Visible = False
		' Focus moves to nj after the reset.
		nj.Focus()
		nj.[Select]()
		
        ' Perso is cleared so no text from the previous game remains.
        Perso.Text = ""
		
		Accueil.Text = joueur & ", je suis content de pouvoir continuer à jouer avec toi ! Choisis ton thème en cochant le liste de mots désirée ..."
		' The SuccesFinal window, shown only after a win, is hidden again.
		SuccesFinal.Visible = False
	End Sub
	
#End Region

#Region "Particularités du mot remplies"
	
	''' <summary>
	''' Same sequence as P_Click, but it matches the space character. It lets the player reveal the
	''' gaps in a multi-word answer. A word with no space costs a joker here like any other miss.
	''' </summary>
	Private Sub Barre_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Barre.Click
		bc = 0
		For ix = 1 To lmc
			' The comparison is against a single space, so only real spaces in motchoisi count.
			' Hyphens and apostrophes are not matched here.
			If Mid(motchoisi, ix, 1) = " " Then 
				Mid(motvide, ix, 1) = " "
				bc = bc + 1
			End If
		Next 
		
		
		aff.Text = motvide
		Barre.Visible = False
		' space2 is the used marker for the space button, and SF_Click hides it again on reset.
		space2.Visible = True
		
		' Example: a phrase with two spaces sets bc to 2 and keeps nbe unchanged. A single word
		' leaves bc at 0 and costs a joker.
		If bc = 0 Then nbe = nbe - 1
		Label2.Text = Str(nbe)
		
		Ecran.Image.Dispose()
		If nbe = 7 Then
			Ecran.Image = System.Drawing.Bitmap.FromFile("0.bmp")
			msge = " jokers !"
		End If
		
		If nbe = 6 Then
			Ecran.Image = System.Drawing.Bitmap.FromFile("1.bmp")
			msge = " jokers !"
		End If
		
		If nbe = 5 Then
			Ecran.Image = System.Drawing.Bitmap.FromFile("2.bmp")
			msge = " jokers !"
		End If
		
		If nbe = 4 Then
			Ecran.Image = System.Drawing.Bitmap.FromFile("3.bmp")
			msge = " jokers !"
		End If
		
		If nbe = 3 Then
			Ecran.Image = System.Drawing.Bitmap.FromFile("4.bmp")
			msge = " jokers !"
		End If
		
		If nbe = 2 Then
			Ecran.Image = System.Drawing.Bitmap.FromFile("5.bmp")
			msge = " jokers !"
		End If
		
		If nbe = 1 Then
			Ecran.Image = System.Drawing.Bitmap.FromFile("6.bmp")
			msge = " joker !"
		End If
		
		If nbe = 0 Then
			Ecran.Image = System.Drawing.Bitmap.FromFile("7.bmp")
			msge = " joker !"
		End If
		
		
		Consignes.Text = joueur & ", " & vbCrLf & " il ne te reste plus que " & Str(nbe) & msge
		
		' A word that contains spaces cannot be won until this button has been clicked. The win
		' test needs the spaces copied into motvide.
		If motvide = motchoisi Then
			Ecran.Image.Dispose()
			Ecran.Image = System.Drawing.Bitmap.FromFile("victoire.bmp")
			SF.Visible = True
			Label5.Visible = True
			Consignes.Text = joueur & ", " & vbCrLf & "tu as gagné, félicitations !"
			Label3.Text = "Jeu terminé !"
			PlaySound("Bravo.wav", 0, SND_FILENAME Or SND_LOOP Or SND_ASYNC)
			SuccesFinal.Visible = True
			SuccesFinal.Phrase.Text = "Félicitations, tu t'en sors bien, " & joueur
		ElseIf nbe = 0 Then 
			SF.Visible = True
			Label5.Visible = True
			Consignes.Text = joueur & ", " & vbCrLf & "tu as utilisé tous tes jokers et tu as malheureusement perdu !"
			Label3.Text = "Jeu terminé !"
			aff.Text = motchoisi
			PlaySound("Echec.wav", 0, SND_FILENAME Or SND_ASYNC)
		Else
			Exit Sub
		End If
		
		' After a win or a loss, all guess buttons are hidden.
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
