' Handles the on-screen letter keys W, X, Y and Z of a hangman game, and the Enter key in the name
' box. Each letter handler writes the guessed letter into the masked word at every matching
' position and charges one joker when there is no match. It then redraws the gallows picture and
' the joker count from what remains, and decides whether the game is won, lost or still going. The
' handlers share form-level state: the secret word motchoisi, the masked word motvide, the loop
' bound lmc, the joker count nbe and the player name joueur. The name handler sets joueur when
' Enter is pressed and only then reveals the word-list choices.
Namespace JeuDuPendu
Partial Class Pendu
    Inherits System.Windows.Forms.Form

#Region "Windows Form Designer generated code "

#End Region

#Region "Clavier"

    ''' <summary>
    ''' Handles a guess of W. The loop walks positions 1 to lmc with the 1-based Mid function, and
    ''' the Mid statement overwrites that character of motvide in place. For motchoisi "WOW" and
    ''' motvide "___", the result is "W_W" and bc = 2.
    ''' </summary>
    Private Sub W_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles W.Click
        ' bc is shared form state, so it must be reset for each guess; otherwise hits from an
        ' earlier letter would hide a miss.
        bc = 0
        For ix = 1 To lmc
            If Mid(motchoisi, ix, 1) = "W" Then
                Mid(motvide, ix, 1) = "W"
                bc = bc + 1
            End If
        Next ix
        aff.Text = motvide
        ' Hiding the clicked key stops the same letter from being guessed and charged a second
        ' time.
        W.Visible = False
        ww.Visible = True
        ' A miss costs exactly one joker, however many positions lack the letter. A hit leaves nbe
        ' unchanged.
        If bc = 0 Then
            nbe = nbe - 1
        End If
        ' Str keeps a leading space for non-negative values, so nbe = 4 shows as " 4".
        Label2.Text = Str(nbe)
        ' The picture index is 7 minus nbe: with 4 jokers left, 3.bmp is shown. The files are
        ' looked up relative to the current directory.
        Ecran.Image.Dispose()
        ' The tests are separate If blocks rather than ElseIf, but nbe equals at most one of them,
        ' so exactly one picture is loaded for a count from 0 to 7.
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

        ' Counts of one and zero take the singular " joker !" suffix, and higher counts take the
        ' plural.
        If nbe = 1 Then
            Ecran.Image = Image.FromFile("6.bmp")
            msge = " joker !"
        End If

        If nbe = 0 Then
            Ecran.Image = Image.FromFile("7.bmp")
            msge = " joker !"
        End If

        ' With joueur "JOUEUR ANONYME" and nbe 3, this gives the name and a comma, a line break,
        ' then the message with a double space, because Str adds its own leading space before the
        ' 3.
        Consignes.Text = joueur & ", " & vbCrLf & " il ne te reste plus que " & Str(nbe) & msge

        ' The word is complete only once every masked position has been replaced. Testing this
        ' first lets the win message overwrite the remaining-jokers text set just above.
        If motvide = motchoisi Then
            ' The joker picture loaded above is released before the victory image replaces it,
            ' because Image.FromFile holds its file open until the image is disposed.
            Ecran.Image.Dispose()
            Ecran.Image = Image.FromFile("victoire.bmp")
            SF.Visible = True
            Label5.Visible = True
            Consignes.Text = joueur & ", " & vbCrLf & "tu as gagné, félicitations !"
            Label3.Text = "Jeu terminé !"
            ' The win sound repeats until another PlaySound call stops or replaces it.
            PlaySound("Bravo.wav", 0, SND_FILENAME Or SND_LOOP Or SND_ASYNC) 'demandé pour mettre en boucle
            SuccesFinal.Visible = True
            SuccesFinal.Label1.Text = "Félicitations, tu t'en sors bien, " & joueur
        Else
            ' While jokers remain and the word is incomplete, Exit Sub returns before the hiding
            ' below, so the unused letter keys stay clickable.
            If nbe <> 0 Then
                Exit Sub
            Else
                SF.Visible = True
                Label5.Visible = True
                Consignes.Text = joueur & ", " & vbCrLf & "tu as utilisé tous tes jokers et tu as malheureusement perdu !"
                Label3.Text = "Jeu terminé !"
                ' On defeat, the full secret word replaces the masked one so the player sees the
                ' answer.
                aff.Text = motchoisi
                ' Without SND_LOOP, the failure sound plays once. SND_ASYNC returns immediately,
                ' so the form keeps responding while it plays.
                PlaySound("Echec.wav", 0, SND_FILENAME Or SND_ASYNC)
            End If
        End If
        ' Both ending branches fall through to here. Hiding every letter key, plus tiret, Barre
        ' and apostrophe, blocks any further guess once the game is over.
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
    ''' Same steps as the W handler, with X as the guessed letter. The four handlers are separate
    ''' copies, so a rule change must be made in each one.
    ''' </summary>
    Private Sub X_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles X.Click

        ' Reset the hit counter before scanning the secret word for X.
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
        ' A miss on X costs one joker, exactly as for W.
        If bc = 0 Then
            nbe = nbe - 1
        End If
        Label2.Text = Str(nbe)
        ' The previous picture is disposed before the joker-count branches load a new one,
        ' releasing its file.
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

        ' The win and loss handling mirrors the W handler. An ongoing game exits early and keeps
        ' the keys usable.
        If motvide = motchoisi Then
            Ecran.Image.Dispose()
            Ecran.Image = Image.FromFile("victoire.bmp")
            SF.Visible = True
            Label5.Visible = True
            Consignes.Text = joueur & ", " & vbCrLf & "tu as gagné, félicitations !"
            Label3.Text = "Jeu terminé !"
            PlaySound("Bravo.wav", 0, SND_FILENAME Or SND_LOOP Or SND_ASYNC)  'demandé pour mettre en boucle
            SuccesFinal.Visible = True
            SuccesFinal.Label1.Text = "Félicitations, tu t'en sors bien, " & joueur
        Else
            If nbe <> 0 Then
                Exit Sub
            Else
                SF.Visible = True
                Label5.Visible = True
                Consignes.Text = joueur & ", " & vbCrLf & "tu as utilisé tous tes jokers et tu as malheureusement perdu !"
                Label3.Text = "Jeu terminé !"
                aff.Text = motchoisi
                PlaySound("Echec.wav", 0, SND_FILENAME Or SND_ASYNC)
            End If
        End If
        ' Reached only when the game has ended. X is hidden again here along with every other key.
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
    ''' Y version of the letter handler. Only the compared and written letter, and the key hidden,
    ''' differ from the W handler.
    ''' </summary>
    Private Sub Y_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Y.Click

        bc = 0
        For ix = 1 To lmc
            If Mid(motchoisi, ix, 1) = "Y" Then
                Mid(motvide, ix, 1) = "Y"
                bc = bc + 1
            End If
        Next ix
        aff.Text = motvide
        Y.Visible = False
        yy.Visible = True
        ' A miss on Y costs one joker; a hit costs nothing.
        If bc = 0 Then
            nbe = nbe - 1
        End If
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

        ' Victory is tested before defeat, so completing the word with jokers left ends the game
        ' as a win.
        If motvide = motchoisi Then
            Ecran.Image.Dispose()
            Ecran.Image = Image.FromFile("victoire.bmp")
            SF.Visible = True
            Label5.Visible = True
            Consignes.Text = joueur & ", " & vbCrLf & "tu as gagné, félicitations !"
            Label3.Text = "Jeu terminé !"
            PlaySound("Bravo.wav", 0, SND_FILENAME Or SND_LOOP Or SND_ASYNC)  'demandé pour mettre en boucle
            SuccesFinal.Visible = True
            SuccesFinal.Label1.Text = "Félicitations, tu t'en sors bien, " & joueur
        Else
            If nbe <> 0 Then
                Exit Sub
            Else
                SF.Visible = True
                Label5.Visible = True
                Consignes.Text = joueur & ", " & vbCrLf & "tu as utilisé tous tes jokers et tu as malheureusement perdu !"
                Label3.Text = "Jeu terminé !"
                aff.Text = motchoisi
                PlaySound("Echec.wav", 0, SND_FILENAME Or SND_ASYNC)
            End If
        End If
        ' Hides every key after a win or a loss so no more guesses can be made.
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
    ''' Z version of the letter handler, following the same scan, charge, redraw and end-of-game
    ''' steps as the W handler.
    ''' </summary>
    Private Sub Z_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Z.Click

        bc = 0
        For ix = 1 To lmc
            If Mid(motchoisi, ix, 1) = "Z" Then
                Mid(motvide, ix, 1) = "Z"
                bc = bc + 1
            End If
        Next ix
        aff.Text = motvide
        Z.Visible = False
        zz.Visible = True
        ' A miss on Z costs one joker; a hit leaves the count as it was.
        If bc = 0 Then
            nbe = nbe - 1
        End If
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

        ' Completing the word with Z shows the victory picture and the success form, then falls
        ' through to hide the keys.
        If motvide = motchoisi Then
            Ecran.Image.Dispose()
            Ecran.Image = Image.FromFile("victoire.bmp")
            SF.Visible = True
            Label5.Visible = True
            Consignes.Text = joueur & ", " & vbCrLf & "tu as gagné, félicitations !"
            Label3.Text = "Jeu terminé !"
            PlaySound("Bravo.wav", 0, SND_FILENAME Or SND_LOOP Or SND_ASYNC)  'demandé pour mettre en boucle
            SuccesFinal.Visible = True
            SuccesFinal.Label1.Text = "Félicitations, tu t'en sors bien, " & joueur
        Else
            If nbe <> 0 Then
                Exit Sub
            Else
                SF.Visible = True
                Label5.Visible = True
                Consignes.Text = joueur & ", " & vbCrLf & "tu as utilisé tous tes jokers et tu as malheureusement perdu !"
                Label3.Text = "Jeu terminé !"
                aff.Text = motchoisi
                PlaySound("Echec.wav", 0, SND_FILENAME Or SND_ASYNC)
            End If
        End If
        ' Hides every key once the game has ended, including Z itself.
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
#End Region 'Clavier

#Region "Jouer"
    ''' <summary>
    ''' Runs for every key typed in the name box. KeyPress fires before the typed character reaches
    ''' nj.Text, so joueur lags one character behind during typing. Only the Enter press, which adds
    ''' no text, sees the complete name.
    ''' </summary>
    Private Sub nj_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles nj.KeyPress
        joueur = nj.Text
        ' Only Enter confirms the name; any other key just refreshes joueur.
        If e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Enter) Then
            ' An empty box falls through into the random placeholder choice. A filled box jumps
            ' past it and keeps the typed name.
            If (nj.Text = "") Then
            Else
                GoTo lblLaisseLejoueur
            End If
lblObtenirlenom:
            ' Randomize seeds Rnd from the system timer, so each empty-name confirmation can pick
            ' a different placeholder.
            Randomize()
            ' Rnd returns a value in [0, 1), so 9 * Rnd() + 1 lies in [1, 10) and Int yields a
            ' whole number from 1 to 9. For example, Rnd() = 0.5 gives 5.5, so Nb = 5 and the
            ' player becomes "PARTICIPANT(E)".
            Nb = Int(9 * Rnd() + 1)
            If Nb > 9 Then GoTo lblObtenirlenom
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
lblLaisseLejoueur:
            ' Both paths meet here with joueur set, either to the typed text or to a placeholder,
            ' and the welcome message embeds it.
            Msg1 = "Bienvenue à toi, " & joueur & ", tu as le choix entre plusieurs listes de mots à trouver. Coche la case située en face de la liste que tu veux choisir ..."
            Accueil.Text = Msg1
            Accueil.Visible = True

            ' The seven list checkboxes become visible only after a name has been settled, so a
            ' list cannot be chosen before joueur is set.
            Check1.Visible = True 'listes de mots proposés 
            Check2.Visible = True
            Check3.Visible = True
            Check4.Visible = True
            Check5.Visible = True
            Check6.Visible = True
            Check7.Visible = True

        End If
    End Sub

#End Region 'Jouer

End Class
End Namespace
