' Handles the on-screen keys T, hyphen, U, V, W and X of the hangman form, each running the same
' sequence of steps on state shared with the rest of the class. A click copies every matching
' character of motchoisi into the masked word motvide and counts the hits in bc. A miss costs one
' joker from nbe, and the picture in Ecran and the Consignes text are then redrawn from the new
' nbe. The handler then tests for a win by comparing motvide with motchoisi, or for a loss by
' checking nbe = 0. Either ending hides the whole letter keyboard, while an ongoing game leaves
' through Exit Sub with the remaining keys still usable. motchoisi, motvide, lmc, nbe and joueur
' must be set before any key is clicked.
Namespace Pendu
Partial Class Pendu
	Inherits System.Windows.Forms.Form

	''' <summary>
	''' Reveals T in the masked word. Example: with motchoisi "TARTE" and lmc 5, positions 1 and 4
	''' match, so both are written into motvide and bc ends at 2. If nothing matches, bc stays 0 and
	''' one joker is spent.
	''' </summary>
	Private Sub T_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles T.Click
		' bc must restart at zero on every click, because it alone decides below whether this
		' guess was a miss.
		bc = 0
		' Mid positions are 1-based, so the loop covers characters 1 through lmc. The in-place Mid
		' assignment needs motvide to hold at least lmc characters.
		For ix = 1 To lmc
			If Mid(motchoisi, ix, 1) = "T" Then
				Mid(motvide, ix, 1) = "T"
				bc = bc + 1
			End If
		Next ix
		aff.Text = motvide
		' The clicked key disappears and tt is shown in its place, so the same letter cannot be
		' charged twice.
		T.Visible = False
		tt.Visible = True
		' Only a miss costs a joker, and a letter found at several places still counts as one
		' correct guess. Example: nbe 5 with no T in the word gives 4, and the branches below then
		' load "3.bmp".
		If bc = 0 Then nbe = nbe - 1
		Label2.Text = Str(nbe)
		' Without Option Strict, the string is converted for a numeric comparison. The picture
		' index is 7 minus nbe, so nbe 5 loads "2.bmp". Outside 0 to 7 no branch matches, and msge
		' keeps its previous value.
		Ecran.Image.Dispose()
		If nbe = 7 Then
			Ecran.Image = Image.FromFile("0.bmp")
			msge = " jokers !"
		End If
		If nbe = 6 Then
			Ecran.Image = Image.FromFile("1.bmp")
			msge = " jokers !"
		End If
		If nbe = 5 Then
			Ecran.Image = Image.FromFile("2.bmp")
			msge = " jokers !"
		End If
		If nbe = 4 Then
			Ecran.Image = Image.FromFile("3.bmp")
			msge = " jokers !"
		End If
		If nbe = 3 Then
			Ecran.Image = Image.FromFile("4.bmp")
			msge = " jokers !"
		End If
		If nbe = 2 Then
			Ecran.Image = Image.FromFile("5.bmp")
			msge = " jokers !"
		End If
		' From one joker down, the message switches to the singular form.
		If nbe = 1 Then
			Ecran.Image = Image.FromFile("6.bmp")
			msge = " joker !"
		End If
		If nbe = 0 Then
			Ecran.Image = Image.FromFile("7.bmp")
			msge = " joker !"
		End If
		' This text is written before the end-of-game test, so an ending message below replaces
		' it.
		Consignes.Text = joueur & ", " & vbCrLf & " il ne te reste plus que " & Str(nbe) & msge
        ' The win test runs first and compares the whole strings, so it succeeds only once every
        ' position of motvide has been filled. A correct guess never lowers nbe, so finding the
        ' last letter cannot also trigger the loss branch.
        If motvide = motchoisi Then
            ' The joker picture loaded just above is released before the victory picture replaces
            ' it.
            Ecran.Image.Dispose()
            Ecran.Image = Image.FromFile("victoire.bmp")
            SF.Visible = True
            Label5.Visible = True
            Consignes.Text = joueur & ", " & vbCrLf & "tu as gagné, félicitations !"
            Label3.Text = "Jeu terminé !"
            ' Bravo.wav keeps repeating until another PlaySound call replaces it.
            Call PlaySound("Bravo.wav", 0, SND_FILENAME Or SND_LOOP Or SND_ASYNC)
            ' SuccesFinal is shown, and its Phrase text is built from joueur.
            SuccesFinal.Visible = True
            SuccesFinal.Phrase.Text = "Félicitations, tu t'en sors bien, " & joueur
        Else
            ' A loss needs nbe to be exactly zero; any other value means the game goes on.
            If nbe = 0 Then
                SF.Visible = True
                Label5.Visible = True
                Consignes.Text = joueur & ", " & vbCrLf & "tu as utilisé tous tes jokers et tu as malheureusement perdu !"
                Label3.Text = "Jeu terminé !"
                ' On a loss, the full word replaces the masked one so the player sees the answer.
                aff.Text = motchoisi
                ' Echec.wav plays once without blocking.
                Call PlaySound("Echec.wav", 0, SND_FILENAME Or SND_ASYNC)
            Else
                ' Leaving here keeps the remaining keys active; only the two endings reach the
                ' hiding code below.
                Exit Sub
            End If
        End If
		' Every key, including the hyphen, Barre and apostrophe keys, is hidden so that no further
		' guess can change nbe or motvide after the game has ended.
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
	''' Same sequence as T_Click, applied to the hyphen character so that a word containing "-" can
	''' be completed. tir takes the key's place once it has been used.
	''' </summary>
	Private Sub tiret_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles tiret.Click
		bc = 0
		For ix = 1 To lmc
			If Mid(motchoisi, ix, 1) = "-" Then
				Mid(motvide, ix, 1) = "-"
				bc = bc + 1
			End If
		Next ix
		aff.Text = motvide
		tiret.Visible = False
		tir.Visible = True
		' A hyphen absent from the word costs a joker, just like a wrong letter.
		If bc = 0 Then nbe = nbe - 1
		Label2.Text = Str(nbe)
		' Releasing the old bitmap before loading the next keeps at most one picture file open,
		' since Image.FromFile holds its file until the image is disposed.
		Ecran.Image.Dispose()
		If nbe = 7 Then
			Ecran.Image = Image.FromFile("0.bmp")
			msge = " jokers !"
		End If
		If nbe = 6 Then
			Ecran.Image = Image.FromFile("1.bmp")
			msge = " jokers !"
		End If
		If nbe = 5 Then
			Ecran.Image = Image.FromFile("2.bmp")
			msge = " jokers !"
		End If
		If nbe = 4 Then
			Ecran.Image = Image.FromFile("3.bmp")
			msge = " jokers !"
		End If
		If nbe = 3 Then
			Ecran.Image = Image.FromFile("4.bmp")
			msge = " jokers !"
		End If
		If nbe = 2 Then
			Ecran.Image = Image.FromFile("5.bmp")
			msge = " jokers !"
		End If
		If nbe = 1 Then
			Ecran.Image = Image.FromFile("6.bmp")
			msge = " joker !"
		End If
		If nbe = 0 Then
			Ecran.Image = Image.FromFile("7.bmp")
			msge = " joker !"
		End If
		Consignes.Text = joueur & ", " & vbCrLf & " il ne te reste plus que " & Str(nbe) & msge
        ' The win and loss checks are copies of those in T_Click, so any change to the ending
        ' rules must be repeated in every key handler.
        If motvide = motchoisi Then
            Ecran.Image.Dispose()
            Ecran.Image = Image.FromFile("victoire.bmp")
            SF.Visible = True
            Label5.Visible = True
            Consignes.Text = joueur & ", " & vbCrLf & "tu as gagné, félicitations !"
            Label3.Text = "Jeu terminé !"
            Call PlaySound("Bravo.wav", 0, SND_FILENAME Or SND_LOOP Or SND_ASYNC)
            SuccesFinal.Visible = True
            SuccesFinal.Phrase.Text = "Félicitations, tu t'en sors bien, " & joueur
        Else
            If nbe = 0 Then
                SF.Visible = True
                Label5.Visible = True
                Consignes.Text = joueur & ", " & vbCrLf & "tu as utilisé tous tes jokers et tu as malheureusement perdu !"
                Label3.Text = "Jeu terminé !"
                ' The hyphen handler also reveals the whole word on a loss, hyphens included.
                aff.Text = motchoisi
                Call PlaySound("Echec.wav", 0, SND_FILENAME Or SND_ASYNC)
            Else
                Exit Sub
            End If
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
	''' Same steps as T_Click for U, with uu replacing the key. Example: with motchoisi "NUAGE",
	''' only position 2 matches, so bc is 1 and nbe keeps its value.
	''' </summary>
	Private Sub U_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles U.Click
		bc = 0
		For ix = 1 To lmc
			If Mid(motchoisi, ix, 1) = "U" Then
				Mid(motvide, ix, 1) = "U"
				bc = bc + 1
			End If
		Next ix
		aff.Text = motvide
		U.Visible = False
		uu.Visible = True
		' If U appears nowhere in motchoisi, the loop leaves bc at 0 and this line takes one
		' joker.
		If bc = 0 Then nbe = nbe - 1
		Label2.Text = Str(nbe)
		Ecran.Image.Dispose()
		If nbe = 7 Then
			Ecran.Image = Image.FromFile("0.bmp")
			msge = " jokers !"
		End If
		If nbe = 6 Then
			Ecran.Image = Image.FromFile("1.bmp")
			msge = " jokers !"
		End If
		If nbe = 5 Then
			Ecran.Image = Image.FromFile("2.bmp")
			msge = " jokers !"
		End If
		If nbe = 4 Then
			Ecran.Image = Image.FromFile("3.bmp")
			msge = " jokers !"
		End If
		If nbe = 3 Then
			Ecran.Image = Image.FromFile("4.bmp")
			msge = " jokers !"
		End If
		If nbe = 2 Then
			Ecran.Image = Image.FromFile("5.bmp")
			msge = " jokers !"
		End If
		If nbe = 1 Then
			Ecran.Image = Image.FromFile("6.bmp")
			msge = " joker !"
		End If
		If nbe = 0 Then
			Ecran.Image = Image.FromFile("7.bmp")
			msge = " joker !"
		End If
		Consignes.Text = joueur & ", " & vbCrLf & " il ne te reste plus que " & Str(nbe) & msge
        ' motvide equals motchoisi only when no masked position is left. For "NUAGE", the win
        ' therefore needs N, A, G and E to have been found as well.
        If motvide = motchoisi Then
            Ecran.Image.Dispose()
            Ecran.Image = Image.FromFile("victoire.bmp")
            SF.Visible = True
            Label5.Visible = True
            Consignes.Text = joueur & ", " & vbCrLf & "tu as gagné, félicitations !"
            Label3.Text = "Jeu terminé !"
            Call PlaySound("Bravo.wav", 0, SND_FILENAME Or SND_LOOP Or SND_ASYNC)
            SuccesFinal.Visible = True
            SuccesFinal.Phrase.Text = "Félicitations, tu t'en sors bien, " & joueur
        Else
            ' This point is reached with nbe 0 only when the word is still incomplete, because the
            ' win branch was tested first.
            If nbe = 0 Then
                SF.Visible = True
                Label5.Visible = True
                Consignes.Text = joueur & ", " & vbCrLf & "tu as utilisé tous tes jokers et tu as malheureusement perdu !"
                Label3.Text = "Jeu terminé !"
                aff.Text = motchoisi
                Call PlaySound("Echec.wav", 0, SND_FILENAME Or SND_ASYNC)
            Else
                Exit Sub
            End If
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
	''' Same steps for V, with vv replacing the key. Example: nbe 1 with no V in the word lowers nbe
	''' to 0 and loads "7.bmp", and the loss branch then shows motchoisi in aff.
	''' </summary>
	Private Sub V_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles V.Click
		bc = 0
		For ix = 1 To lmc
			If Mid(motchoisi, ix, 1) = "V" Then
				Mid(motvide, ix, 1) = "V"
				bc = bc + 1
			End If
		Next ix
		aff.Text = motvide
		V.Visible = False
		vv.Visible = True
		' A wrong guess taken while nbe is 1 brings it to 0, which selects both the last picture
		' and the loss branch below.
		If bc = 0 Then nbe = nbe - 1
		Label2.Text = Str(nbe)
		Ecran.Image.Dispose()
		If nbe = 7 Then
			Ecran.Image = Image.FromFile("0.bmp")
			msge = " jokers !"
		End If
		If nbe = 6 Then
			Ecran.Image = Image.FromFile("1.bmp")
			msge = " jokers !"
		End If
		If nbe = 5 Then
			Ecran.Image = Image.FromFile("2.bmp")
			msge = " jokers !"
		End If
		If nbe = 4 Then
			Ecran.Image = Image.FromFile("3.bmp")
			msge = " jokers !"
		End If
		If nbe = 3 Then
			Ecran.Image = Image.FromFile("4.bmp")
			msge = " jokers !"
		End If
		If nbe = 2 Then
			Ecran.Image = Image.FromFile("5.bmp")
			msge = " jokers !"
		End If
		If nbe = 1 Then
			Ecran.Image = Image.FromFile("6.bmp")
			msge = " joker !"
		End If
		If nbe = 0 Then
			Ecran.Image = Image.FromFile("7.bmp")
			msge = " joker !"
		End If
		' The singular " joker !" set above completes this sentence when nbe is 1 or 0.
		Consignes.Text = joueur & ", " & vbCrLf & " il ne te reste plus que " & Str(nbe) & msge
        If motvide = motchoisi Then
            Ecran.Image.Dispose()
            Ecran.Image = Image.FromFile("victoire.bmp")
            SF.Visible = True
            Label5.Visible = True
            Consignes.Text = joueur & ", " & vbCrLf & "tu as gagné, félicitations !"
            Label3.Text = "Jeu terminé !"
            Call PlaySound("Bravo.wav", 0, SND_FILENAME Or SND_LOOP Or SND_ASYNC)
            SuccesFinal.Visible = True
            SuccesFinal.Phrase.Text = "Félicitations, tu t'en sors bien, " & joueur
        Else
            ' With nbe now 0 and the word incomplete, the game ends here, and the shared hiding
            ' code below then runs.
            If nbe = 0 Then
                SF.Visible = True
                Label5.Visible = True
                Consignes.Text = joueur & ", " & vbCrLf & "tu as utilisé tous tes jokers et tu as malheureusement perdu !"
                Label3.Text = "Jeu terminé !"
                aff.Text = motchoisi
                Call PlaySound("Echec.wav", 0, SND_FILENAME Or SND_ASYNC)
            Else
                Exit Sub
            End If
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
	''' Same steps for W, with ww replacing the key. Each handler has its own copy of the picture
	''' selection, so the eight picture names and the joker texts must stay identical in all of
	''' them.
	''' </summary>
	Private Sub W_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles W.Click
		bc = 0
		For ix = 1 To lmc
			If Mid(motchoisi, ix, 1) = "W" Then
				Mid(motvide, ix, 1) = "W"
				bc = bc + 1
			End If
		Next ix
		aff.Text = motvide
		W.Visible = False
		ww.Visible = True
		' A repeated W cannot be charged again, because the W key was hidden just above.
		If bc = 0 Then nbe = nbe - 1
		Label2.Text = Str(nbe)
		Ecran.Image.Dispose()
		If nbe = 7 Then
			Ecran.Image = Image.FromFile("0.bmp")
			msge = " jokers !"
		End If
		If nbe = 6 Then
			Ecran.Image = Image.FromFile("1.bmp")
			msge = " jokers !"
		End If
		If nbe = 5 Then
			Ecran.Image = Image.FromFile("2.bmp")
			msge = " jokers !"
		End If
		If nbe = 4 Then
			Ecran.Image = Image.FromFile("3.bmp")
			msge = " jokers !"
		End If
		If nbe = 3 Then
			Ecran.Image = Image.FromFile("4.bmp")
			msge = " jokers !"
		End If
		If nbe = 2 Then
			Ecran.Image = Image.FromFile("5.bmp")
			msge = " jokers !"
		End If
		If nbe = 1 Then
			Ecran.Image = Image.FromFile("6.bmp")
			msge = " joker !"
		End If
		If nbe = 0 Then
			Ecran.Image = Image.FromFile("7.bmp")
			msge = " joker !"
		End If
		Consignes.Text = joueur & ", " & vbCrLf & " il ne te reste plus que " & Str(nbe) & msge
        If motvide = motchoisi Then
            ' The picture loaded for the current nbe is disposed before the victory bitmap takes
            ' its place, as in the other handlers.
            Ecran.Image.Dispose()
            Ecran.Image = Image.FromFile("victoire.bmp")
            SF.Visible = True
            Label5.Visible = True
            Consignes.Text = joueur & ", " & vbCrLf & "tu as gagné, félicitations !"
            Label3.Text = "Jeu terminé !"
            Call PlaySound("Bravo.wav", 0, SND_FILENAME Or SND_LOOP Or SND_ASYNC)
            SuccesFinal.Visible = True
            SuccesFinal.Phrase.Text = "Félicitations, tu t'en sors bien, " & joueur
        Else
            ' Only after a miss can nbe reach 0 here; a found W leaves it unchanged.
            If nbe = 0 Then
                SF.Visible = True
                Label5.Visible = True
                Consignes.Text = joueur & ", " & vbCrLf & "tu as utilisé tous tes jokers et tu as malheureusement perdu !"
                Label3.Text = "Jeu terminé !"
                aff.Text = motchoisi
                Call PlaySound("Echec.wav", 0, SND_FILENAME Or SND_ASYNC)
            Else
                Exit Sub
            End If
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
	''' Same steps for X, with xx shown once the key has been used. Example: with motchoisi "BOXE",
	''' position 3 matches and bc becomes 1, and motvide equals motchoisi only if B, O and E were
	''' already found.
	''' </summary>
	Private Sub X_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles X.Click
		bc = 0
		For ix = 1 To lmc
			If Mid(motchoisi, ix, 1) = "X" Then
				Mid(motvide, ix, 1) = "X"
				bc = bc + 1
			End If
		Next ix
		aff.Text = motvide
		X.Visible = False
		xx.Visible = True
		' nbe falls only when the loop found no X, so the picture and message below change only
		' after a miss.
		If bc = 0 Then nbe = nbe - 1
		Label2.Text = Str(nbe)
		Ecran.Image.Dispose()
		If nbe = 7 Then
			Ecran.Image = Image.FromFile("0.bmp")
			msge = " jokers !"
		End If
		If nbe = 6 Then
			Ecran.Image = Image.FromFile("1.bmp")
			msge = " jokers !"
		End If
		If nbe = 5 Then
			Ecran.Image = Image.FromFile("2.bmp")
			msge = " jokers !"
		End If
		If nbe = 4 Then
			Ecran.Image = Image.FromFile("3.bmp")
			msge = " jokers !"
		End If
		If nbe = 3 Then
			Ecran.Image = Image.FromFile("4.bmp")
			msge = " jokers !"
		End If
		If nbe = 2 Then
			Ecran.Image = Image.FromFile("5.bmp")
			msge = " jokers !"
		End If
		If nbe = 1 Then
			Ecran.Image = Image.FromFile("6.bmp")
			msge = " joker !"
		End If
		If nbe = 0 Then
			Ecran.Image = Image.FromFile("7.bmp")
			msge = " joker !"
		End If
		Consignes.Text = joueur & ", " & vbCrLf & " il ne te reste plus que " & Str(nbe) & msge
        ' A win is checked before a loss, so the victory picture and the looping sound take
        ' precedence over the joker display just drawn.
        If motvide = motchoisi Then
            Ecran.Image.Dispose()
            Ecran.Image = Image.FromFile("victoire.bmp")
            SF.Visible = True
            Label5.Visible = True
            Consignes.Text = joueur & ", " & vbCrLf & "tu as gagné, félicitations !"
            Label3.Text = "Jeu terminé !"
            Call PlaySound("Bravo.wav", 0, SND_FILENAME Or SND_LOOP Or SND_ASYNC)
            SuccesFinal.Visible = True
            SuccesFinal.Phrase.Text = "Félicitations, tu t'en sors bien, " & joueur
        Else
            ' With nbe at 0 and letters still masked, the loss message replaces the joker count
            ' and the answer is revealed.
            If nbe = 0 Then
                SF.Visible = True
                Label5.Visible = True
                Consignes.Text = joueur & ", " & vbCrLf & "tu as utilisé tous tes jokers et tu as malheureusement perdu !"
                Label3.Text = "Jeu terminé !"
                aff.Text = motchoisi
                Call PlaySound("Echec.wav", 0, SND_FILENAME Or SND_ASYNC)
            Else
                ' An ongoing game returns here without touching the keyboard, so every letter not
                ' yet tried stays clickable.
                Exit Sub
            End If
        End If
		' Both endings hide all keys the same way, leaving only the controls shown above, such as
		' SF and Label5.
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
