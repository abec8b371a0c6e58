' Hangman letter handlers for the keys M through R, plus the button that starts a round with a
' word typed by the player. op_Click takes the word from Perso, or picks one of eight fallback
' phrases when the box is empty. It then fills the shared fields: motchoisi (the answer), lmc (its
' length), motvide (a mask of "?" of the same length) and nbe (jokers left, starting at 7), and
' shows the key buttons. Each letter handler reads those fields, reveals matching positions in
' motvide, takes a joker on a miss and redraws the picture. It then either returns so play
' continues, or ends the round as lost or won and hides every key.
Namespace JeuDuPendu
Partial Class Pendu
    Inherits System.Windows.Forms.Form

    'Début avec la lettre M
    Private Sub M_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles M.Click
        ' bc counts how many positions of the answer hold this letter during this click, so it
        ' must start at zero; its value alone decides whether a joker is lost.
        bc = 0
        For ix = 1 To lmc
            ' Mid is 1-based, so ix runs from 1 to lmc and visits each character of motchoisi
            ' exactly once.
            If Mid(motchoisi, ix, 1) = ChrW(77) Then
                ' The Mid statement overwrites one character of motvide in place, keeping its
                ' length equal to lmc, so motvide can later be compared with motchoisi as a whole
                ' string.
                Mid(motvide, ix, 1) = ChrW(77)
                bc = bc + 1
            End If
        Next
        aff.Text = motvide
        ' The clicked key is hidden and mm is shown in its place, so the same letter cannot be
        ' played twice in a round.
        M.Visible = False
        mm.Visible = True
        ' A letter that matched at least once costs nothing; only a miss lowers nbe by one,
        ' whatever the number of matches.
        If bc = 0 Then
            nbe = nbe - 1
        End If
        Label2.Text = Str(nbe)

        ' The picture index is 7 - nbe: 7 jokers show 0.bmp, 4 show 3.bmp and 0 show 7.bmp. The
        ' files are loaded from a relative path, resolved against the current working directory,
        ' and Image.FromFile throws if one is missing.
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
        ' For 1 and 0 jokers msge is set to the singular " joker !", and for 2 to 7 to the plural;
        ' the chosen value is used in the Consignes text just below.
        If nbe = 1 Then
            Ecran.Image = Image.FromFile("6.bmp")
            msge = " joker !"
        End If
        If nbe = 0 Then
            Ecran.Image = Image.FromFile("7.bmp")
            msge = " joker !"
        End If

        ' Str puts a leading space before a non-negative number, so with nbe = 3 the text reads
        ' "il ne te reste plus que  3 jokers !" with two spaces before the digit.
        Consignes.Text = joueur + ", " & vbCrLf & " il ne te reste plus que " & Str(nbe) & msge
        ' The round is won only when the mask equals the answer character for character, so spaces
        ' and apostrophes in the answer must also have been revealed.
        If motvide <> motchoisi Then
            ' Returning here while jokers remain and the word is unsolved is the only path that
            ' leaves the keys visible, so play continues.
            If nbe <> 0 Then Exit Sub

            SF.Visible = True
            Label5.Visible = True
            Consignes.Text = joueur + ", " & vbCrLf & "tu as utilisé tous tes jokers et tu as malheureusement perdu !"
            Label3.Text = "Jeu terminé !"
            aff.Text = motchoisi
            ' The loss branch shows the full answer in aff. SND_ASYNC makes PlaySound return at
            ' once and the sound plays once.
            PlaySound("Echec.wav", 0, SND_FILENAME Or SND_ASYNC)

        Else
            ' The picture loaded for the current nbe is disposed again and replaced by the victory
            ' picture.
            Ecran.Image.Dispose()
            Ecran.Image = Image.FromFile("victoire.bmp")
            SF.Visible = True
            Label5.Visible = True
            Consignes.Text = joueur + ", " & vbCrLf & "tu as gagné, félicitations !"
            Label3.Text = "Jeu terminé !"
            ' With SND_LOOP and SND_ASYNC the Win32 PlaySound call repeats the sound in the
            ' background until another PlaySound call stops it.
            PlaySound("Bravo.wav", 0, SND_FILENAME Or SND_LOOP Or SND_ASYNC)
            SuccesFinal.Visible = True
            SuccesFinal.Label1.Text = "Félicitations, tu t'en sors bien, " & joueur
        End If
        ' Both the win and the loss branches fall through to here and hide every key, so no
        ' further guesses can be made once the round is over.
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
    'Début avec la lettre N 

    Private Sub N_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles N.Click
        ' Example with motchoisi = "MOT INCONNU": N sits at positions 6, 9 and 10, so bc ends at
        ' 3, motvide becomes "?????N??NN?" if nothing else was found, and nbe stays unchanged.
        bc = 0
        For ix = 1 To lmc
            If Mid(motchoisi, ix, 1) = ChrW(78) Then
                Mid(motvide, ix, 1) = ChrW(78)
                bc = bc + 1
            End If
        Next
        aff.Text = motvide
        N.Visible = False
        nn.Visible = True
        If bc = 0 Then
            nbe = nbe - 1
        End If
        Label2.Text = Str(nbe)

        ' Dispose is called on Ecran.Image without a check, so Ecran must already hold an image
        ' before the first letter is clicked.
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

        Consignes.Text = joueur + ", " & vbCrLf & " il ne te reste plus que " & Str(nbe) & msge
        ' Same end-of-turn test as in the other letter handlers: unsolved with jokers left returns
        ' early, unsolved with none left is a loss, and solved is a win.
        If motvide <> motchoisi Then
            If nbe <> 0 Then Exit Sub

            SF.Visible = True
            Label5.Visible = True
            Consignes.Text = joueur + ", " & vbCrLf & "tu as utilisé tous tes jokers et tu as malheureusement perdu !"
            Label3.Text = "Jeu terminé !"
            ' On a loss the mask in aff is replaced by the answer, so the player sees the word
            ' they missed.
            aff.Text = motchoisi
            PlaySound("Echec.wav", 0, SND_FILENAME Or SND_ASYNC)

        Else
            Ecran.Image.Dispose()
            Ecran.Image = Image.FromFile("victoire.bmp")
            SF.Visible = True
            Label5.Visible = True
            Consignes.Text = joueur + ", " & vbCrLf & "tu as gagné, félicitations !"
            Label3.Text = "Jeu terminé !"
            PlaySound("Bravo.wav", 0, SND_FILENAME Or SND_LOOP Or SND_ASYNC)
            SuccesFinal.Visible = True
            SuccesFinal.Label1.Text = "Félicitations, tu t'en sors bien, " & joueur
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
    'Début avec la lettre O 

    Private Sub O_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles O.Click
        ' Example with motchoisi = "MOT INCONNU": O sits at positions 2 and 8, so bc = 2 and both
        ' question marks at those places turn into O in one click.
        bc = 0
        For ix = 1 To lmc
            If Mid(motchoisi, ix, 1) = ChrW(79) Then
                Mid(motvide, ix, 1) = ChrW(79)
                bc = bc + 1
            End If
        Next
        aff.Text = motvide
        O.Visible = False
        oo.Visible = True

        If bc = 0 Then
            nbe = nbe - 1
        End If
        Label2.Text = Str(nbe)

        ' The previous picture is released before the new one is loaded, so its file handle and
        ' memory are freed on each turn.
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

        Consignes.Text = joueur + ", " & vbCrLf & " il ne te reste plus que " & Str(nbe) & msge
        If motvide <> motchoisi Then
            If nbe <> 0 Then Exit Sub

            SF.Visible = True
            Label5.Visible = True
            Consignes.Text = joueur + ", " & vbCrLf & "tu as utilisé tous tes jokers et tu as malheureusement perdu !"
            Label3.Text = "Jeu terminé !"
            aff.Text = motchoisi
            PlaySound("Echec.wav", 0, SND_FILENAME Or SND_ASYNC)

        Else
            Ecran.Image.Dispose()
            Ecran.Image = Image.FromFile("victoire.bmp")
            SF.Visible = True
            Label5.Visible = True
            Consignes.Text = joueur + ", " & vbCrLf & "tu as gagné, félicitations !"
            Label3.Text = "Jeu terminé !"
            PlaySound("Bravo.wav", 0, SND_FILENAME Or SND_LOOP Or SND_ASYNC)
            SuccesFinal.Visible = True
            SuccesFinal.Label1.Text = "Félicitations, tu t'en sors bien, " & joueur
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
    'Le mot est tapé par l'utilisateur

    Private Sub op_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles op.Click
        ' choix is set to 7 before anything else in the setup.
        choix = 7
        ' The answer is taken exactly as typed in Perso; the letter handlers compare it with
        ' uppercase letters.
        motchoisi = Perso.Text
        Perso.Visible = False
        op.Visible = False
        ' An empty entry does not end the setup: a fallback phrase is chosen at random and used as
        ' the answer instead.
        If motchoisi = "" Then
alea:
            ' Randomize reseeds the generator from the system timer, so the fallback choice
            ' differs from one run to the next.
            Randomize()
            ' Rnd returns a value from 0 up to but not including 1, so Nb is between 1 and 8.
            ' Example: Rnd() = 0.5 gives 8 * 0.5 + 1 = 5, so Nb = 5 and the answer becomes
            ' "CONSIGNES MAL LUES".
            Nb = Int(8 * Rnd() + 1)
            If Nb > 8 Then GoTo alea
            If Nb = 1 Then motchoisi = "OUPS"
            If Nb = 2 Then motchoisi = "ERREUR DE FRAPPE"
            If Nb = 3 Then motchoisi = "TU N'AS ECRIT AUCUN MOT"
            If Nb = 4 Then motchoisi = "MOT INCONNU"
            If Nb = 5 Then motchoisi = "CONSIGNES MAL LUES"
            If Nb = 6 Then motchoisi = "MOT CHOISI AU HASARD"
            If Nb = 7 Then motchoisi = "RIEN"
            If Nb = 8 Then motchoisi = "ABSENCE DE REPONSE"
        End If
        ' lmc must be set before the mask is built and before any letter handler runs, since both
        ' loop from 1 to lmc.
        lmc = Len(motchoisi)
        ' Every character, including spaces and apostrophes, is masked with "?". Example: "OUPS"
        ' gives lmc = 4 and motvide = "????".
        motvide = ""
        For ix = 1 To lmc
            motvide = motvide + "?"
        Next
        ' Starting at 7 jokers matches the first picture, 0.bmp, that the letter handlers show for
        ' nbe = 7.
        nbe = 7
        Label1.Visible = True
        Label2.Text = Str(nbe)
        Label2.Visible = True
        aff.Text = motvide
        aff.Visible = True
        theme.Text = "Mot proposé par l'utilisateur"
        theme.Visible = True
        ' Because of the leading space added by Str, "OUPS" produces "tu dois trouver un mot de  4
        ' lettres."
        Consignes.Text = joueur + "," + vbCrLf + "tu dois trouver un mot de " & Str(lmc) + "  lettres."
        Consignes.Visible = True
        aff.Visible = True
        MsgLb3 = joueur + vbCrLf + "clique sur une touche"
        Label3.Text = MsgLb3
        Label3.Visible = True
        ' All keys are shown so a new round can be played; the letter handlers hide them again
        ' when a round ends.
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
    'Lettre P 

    Private Sub P_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles P.Click
        ' Example with motchoisi = "OUPS": P sits only at position 3, so bc = 1 and motvide goes
        ' from "????" to "??P?".
        bc = 0
        For ix = 1 To lmc
            If Mid(motchoisi, ix, 1) = ChrW(80) Then
                Mid(motvide, ix, 1) = ChrW(80)
                bc = bc + 1
            End If
        Next
        aff.Text = motvide
        P.Visible = False
        pp.Visible = True
        ' Because the count is tested rather than the letter, a hit anywhere in the word protects
        ' the jokers for this click.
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
        Consignes.Text = joueur + ", " & vbCrLf & " il ne te reste plus que " & Str(nbe) & msge
        If motvide <> motchoisi Then
            If nbe <> 0 Then Exit Sub

            SF.Visible = True
            Label5.Visible = True
            Consignes.Text = joueur + ", " & vbCrLf & "tu as utilisé tous tes jokers et tu as malheureusement perdu !"
            Label3.Text = "Jeu terminé !"
            aff.Text = motchoisi
            PlaySound("Echec.wav", 0, SND_FILENAME Or SND_ASYNC)

        Else
            Ecran.Image.Dispose()
            Ecran.Image = Image.FromFile("victoire.bmp")
            SF.Visible = True
            Label5.Visible = True
            Consignes.Text = joueur + ", " & vbCrLf & "tu as gagné, félicitations !"
            Label3.Text = "Jeu terminé !"
            PlaySound("Bravo.wav", 0, SND_FILENAME Or SND_LOOP Or SND_ASYNC)
            SuccesFinal.Visible = True
            SuccesFinal.Label1.Text = "Félicitations, tu t'en sors bien, " & joueur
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
    'Lettre Q 

    Private Sub Q_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Q.Click
        ' Example with motchoisi = "OUPS": no position holds Q, so bc stays 0, nbe drops from 7 to
        ' 6 and the picture switches from 0.bmp to 1.bmp.
        bc = 0
        For ix = 1 To lmc
            If Mid(motchoisi, ix, 1) = ChrW(81) Then
                Mid(motvide, ix, 1) = ChrW(81)
                bc = bc + 1
            End If
        Next
        aff.Text = motvide
        Q.Visible = False
        qq.Visible = True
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
        Consignes.Text = joueur + ", " & vbCrLf & " il ne te reste plus que " & Str(nbe) & msge
        If motvide <> motchoisi Then
            ' With nbe still above zero and the word unsolved, the handler returns here and the
            ' game goes on.
            If nbe <> 0 Then Exit Sub

            SF.Visible = True
            Label5.Visible = True
            Consignes.Text = joueur + ", " & vbCrLf & "tu as utilisé tous tes jokers et tu as malheureusement perdu !"
            Label3.Text = "Jeu terminé !"
            aff.Text = motchoisi
            PlaySound("Echec.wav", 0, SND_FILENAME Or SND_ASYNC)

        Else
            Ecran.Image.Dispose()
            Ecran.Image = Image.FromFile("victoire.bmp")
            SF.Visible = True
            Label5.Visible = True
            Consignes.Text = joueur + ", " & vbCrLf & "tu as gagné, félicitations !"
            Label3.Text = "Jeu terminé !"
            PlaySound("Bravo.wav", 0, SND_FILENAME Or SND_LOOP Or SND_ASYNC)
            SuccesFinal.Visible = True
            SuccesFinal.Label1.Text = "Félicitations, tu t'en sors bien, " & joueur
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
    'Lettre R

    Private Sub R_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles R.Click
        ' Example with motchoisi = "ERREUR DE FRAPPE": R sits at positions 2, 3, 6 and 12, so bc =
        ' 4 and all four are revealed in one click without losing a joker.
        bc = 0
        For ix = 1 To lmc
            If Mid(motchoisi, ix, 1) = ChrW(82) Then
                Mid(motvide, ix, 1) = ChrW(82)
                bc = bc + 1
            End If
        Next
        aff.Text = motvide
        R.Visible = False
        rr.Visible = True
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
        Consignes.Text = joueur + ", " & vbCrLf & " il ne te reste plus que " & Str(nbe) & msge
        If motvide <> motchoisi Then
            ' A miss that brings nbe to 0 without solving the word falls through to the loss
            ' branch below.
            If nbe <> 0 Then Exit Sub

            SF.Visible = True
            Label5.Visible = True
            Consignes.Text = joueur + ", " & vbCrLf & "tu as utilisé tous tes jokers et tu as malheureusement perdu !"
            Label3.Text = "Jeu terminé !"
            aff.Text = motchoisi
            PlaySound("Echec.wav", 0, SND_FILENAME Or SND_ASYNC)

        Else
            Ecran.Image.Dispose()
            Ecran.Image = Image.FromFile("victoire.bmp")
            SF.Visible = True
            Label5.Visible = True
            Consignes.Text = joueur + ", " & vbCrLf & "tu as gagné, félicitations !"
            Label3.Text = "Jeu terminé !"
            PlaySound("Bravo.wav", 0, SND_FILENAME Or SND_LOOP Or SND_ASYNC)
            SuccesFinal.Visible = True
            SuccesFinal.Label1.Text = "Félicitations, tu t'en sors bien, " & joueur
        End If
        ' The keys are hidden after either ending, so the round is closed until op_Click shows
        ' them again.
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
