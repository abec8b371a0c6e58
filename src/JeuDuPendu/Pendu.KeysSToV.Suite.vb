' Handles the hangman guess buttons for S, space, T, hyphen, U and V, plus the replay button, all
' through fields shared on the Pendu form. Each guess handler scans motchoisi position by
' position, copies each matching character into motvide and counts the matches in bc. A guess with
' no match costs one joker from nbe. The joker count then picks the gallows picture and message,
' and comparing motvide with motchoisi decides between a win, a loss or continued play. On a win
' or a loss the guess buttons are hidden and SF appears; SF_Click then either closes the form or
' resets it for a new round.
Namespace JeuDuPendu
Partial Class Pendu
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Guess handler for S: reveals every S of motchoisi in motvide, charges a joker only when none
    ''' was found, redraws the gallows and settles the game state; the other guess handlers below
    ''' repeat these steps for their own character and marker.
    ''' </summary>
    Private Sub S_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles S.Click

        ' bc is a shared field, so it must be zeroed before each scan; a count left over from an
        ' earlier guess would make a miss look like a hit, and no joker would be lost.
        bc = 0
        ' Mid is 1-based, so positions 1 to lmc are scanned; with motchoisi "SALSA" and lmc 5,
        ' positions 1 and 4 match, motvide gets an S at both, and bc ends at 2.
        For ix = 1 To lmc

            If Mid(motchoisi, ix, 1) = "S" Then

                ' The Mid statement overwrites one character of motvide in place without changing
                ' its length, which keeps motvide comparable character for character with
                ' motchoisi at the end of the handler.
                Mid(motvide, ix, 1) = "S"
                bc = bc + 1

            End If

        Next ix
        aff.Text = motvide

        ' Hiding the button stops S from being guessed twice, so the same miss cannot cost a
        ' second joker; ss is shown instead as the marker that S was used.
        S.Visible = False
        ss.Visible = True

        'Définir le nombre de jokers

        If bc = 0 Then
            ' Only a guess with no match costs a joker; a hit leaves nbe unchanged, whether it
            ' revealed one position or several.
            nbe = nbe - 1
        End If

        ' Str$ puts a leading space before a non-negative number, so 5 is shown as " 5".
        Label2.Text = Str$(nbe)

        ' The picture index is 7 minus the jokers left: 7 gives 0.bmp, 5 gives 2.bmp, 0 gives
        ' 7.bmp. A value outside 0 to 7 matches no branch and keeps the previous msge.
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
            ' Counts of 1 and 0 take the singular " joker !" wording; 2 to 7 take the plural.
            msge = " joker !"
        End If

        If nbe = 0 Then
            Ecran.Image = Image.FromFile("7.bmp")
            msge = " joker !"
        End If

        ' msge comes from whichever branch above matched; with nbe 3 the sentence ends with Str$'s
        ' " 3" followed by " jokers !".
        Consignes.Text = joueur + ", " + vbCrLf + " il ne te reste plus que " + Str$(nbe) + msge

        ' Three outcomes: an unfinished word with jokers left returns at once; an unfinished word
        ' with none left is a loss; a finished word is a win, and it is tested first.
        If motvide <> motchoisi Then

            If nbe <> 0 Then

                ' Returning here skips the hiding block at the end, so every button not yet used
                ' stays clickable for the next guess.
                Exit Sub

            Else

                ' On both a win and a loss, SF (handled by SF_Click) and Label5 are shown
                ' together.
                SF.Visible = True
                Label5.Visible = True
                Consignes.Text = joueur + ", " + vbCrLf + "tu as utilisé tous tes jokers et tu as malheureusement perdu !"
                Label3.Text = "Jeu terminé !"
                ' On a loss the whole answer replaces the partly revealed word, so the player sees
                ' what it was.
                aff.Text = motchoisi
                ' SND_ASYNC returns at once; without SND_LOOP the failure sound plays a single
                ' time.
                PlaySound("Echec.wav", 0, SND_FILENAME Or SND_ASYNC)

            End If

        Else

            'Affichage graphique de victoire
            Ecran.Image.Dispose()
            Ecran.Image = Image.FromFile("victoire.bmp")
            SF.Visible = True
            Label5.Visible = True
            Consignes.Text = joueur + ", " + vbCrLf + "tu as gagné, félicitations !"
            Label3.Text = "Jeu terminé !"
            ' SND_LOOP with SND_ASYNC keeps the victory sound repeating until another PlaySound
            ' call stops it, which SF_Click does with PlaySound(Nothing, 0, 0).
            PlaySound("Bravo.wav", 0, SND_FILENAME Or SND_LOOP Or SND_ASYNC)

            'Succès Final
            SuccesFinal.Visible = True
            ' SuccesFinal is shown with the player's name in its Label1; SF_Click hides it again
            ' when a new round starts.
            SuccesFinal.Label1.Text = "Félicitations, tu t'en sors bien, " + joueur

        End If

        ' Reached only on a win or a loss. The 26 letter buttons and the hyphen, space and
        ' apostrophe buttons are hidden so that no further guess can change nbe or motvide until
        ' SF_Click starts a new round.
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
    ''' Asks whether to play again. No closes the game; Yes resets the form to the theme-choice
    ''' state: seven jokers, gallows picture 0.bmp, every letter button and marker hidden, and
    ''' Check1 to Check7 shown unchecked.
    ''' </summary>
    Private Sub SF_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles SF.Click

        'Si l'utilisateur veut rejouer

        MsgFinal = joueur + ", veux-tu rejouer?"
        style = MsgBoxStyle.YesNo
        titre = "Recommencer ou quitter le jeu"

        ' The MsgBoxResult returned here is checked just once; any answer other than Yes closes
        ' the form.
        reponse = MsgBox(MsgFinal, style, titre)

        ' Yes has no branch of its own; the reset below runs only after it.
        If reponse = MsgBoxResult.Yes Then

        Else

            ' Exit Sub after Close keeps the reset steps below from running on a form that is
            ' closing.
            Me.Close()
            Exit Sub

        End If

        'Arreter le son

        PlaySound(Nothing, 0, 0)

        'Recommencer avec 7 Jokers

        nbe = 7

        ' The picture left from the last round, victory.bmp or a gallows stage, is disposed before
        ' 0.bmp is loaded, because Image.FromFile keeps its file open until the image is disposed.
        Ecran.Image.Dispose()
        Ecran.Image = Image.FromFile("0.bmp")

        'Remise à 0

        SF.Visible = False
        aff.Visible = False
        Check1.Visible = True
        ' Clearing Checked on each box means no theme carries over from the previous round.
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

        'Enlever le message resultant de la victoire ou defaite

        Label5.Visible = False
        Label3.Visible = False
        Label1.Visible = False
        Label2.Visible = False
        Perso.Visible = False
        op.Visible = False
        Consignes.Visible = False
        theme.Visible = False
        ' Question1 here and Accueil further down are reworded for a returning player; joueur
        ' still holds the name given in the previous round.
        Question1.Text = "Content de te revoir !"
        ' Each marker hidden here is the one a guess handler shows when its button is pressed,
        ' e.g. ss for S, space2 for Barre and tir for tiret, so the next round starts with no
        ' letter marked as used.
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

        ' nj receives input focus, so the player can type there without clicking it first.
        nj.Focus()
        nj.Select()

        Perso.Text = ""

        Accueil.Text = joueur + ", je suis content de pouvoir continuer à jouer avec toi ! Choisis ton thème en cochant le liste de mots désirée ..."

        ' SuccesFinal, shown only after a win, is hidden so that it does not stay open over the
        ' new round.
        SuccesFinal.Visible = False

    End Sub


    ''' <summary>
    ''' Guess handler for the space button: the same steps as S_Click, but it looks for blanks in
    ''' motchoisi; if the word has no space, pressing it costs a joker like any other miss.
    ''' </summary>
    Private Sub Barre_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Barre.Click

        bc = 0
        For ix = 1 To lmc

            ' With motchoisi "LA MER" and lmc 6, only position 3 matches, so motvide gets a blank
            ' there and bc is 1.
            If Mid(motchoisi, ix, 1) = " " Then

                Mid(motvide, ix, 1) = " "
                bc = bc + 1

            End If

        Next ix
        aff.Text = motvide

        Barre.Visible = False
        ' space2 is this button's used marker, shown in its place.
        space2.Visible = True

        'Définir le nombre de jokers

        If bc = 0 Then

            ' Example: with nbe 4 and no space in the word, nbe drops to 3 and the branches below
            ' load 4.bmp.
            nbe = nbe - 1

        End If

        Label2.Text = Str$(nbe)

        ' Disposing the current picture before loading the next one releases the file that
        ' Image.FromFile holds open.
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

        Consignes.Text = joueur + ", " + vbCrLf + " il ne te reste plus que " + Str$(nbe) + msge


        ' Loss trace: nbe 1 and a miss gives nbe 0, 7.bmp and " joker !", then motvide still
        ' differs from motchoisi, so the Else branch below ends the game.
        If motvide <> motchoisi Then

            If nbe <> 0 Then

                Exit Sub

            Else

                SF.Visible = True
                Label5.Visible = True
                Consignes.Text = joueur + ", " + vbCrLf + "tu as utilisé tous tes jokers et tu as malheureusement perdu !"
                Label3.Text = "Jeu terminé !"
                aff.Text = motchoisi
                PlaySound("Echec.wav", 0, SND_FILENAME Or SND_ASYNC)

            End If

        Else

            'Affichage graphique de victoire
            Ecran.Image.Dispose()
            Ecran.Image = Image.FromFile("victoire.bmp")
            SF.Visible = True
            Label5.Visible = True
            Consignes.Text = joueur + ", " + vbCrLf + "tu as gagné, félicitations !"
            Label3.Text = "Jeu terminé !"
            ' The victory sound loops until SF_Click stops it; a new round cannot start with it
            ' still playing.
            PlaySound("Bravo.wav", 0, SND_FILENAME Or SND_LOOP Or SND_ASYNC)

            'Succès Final
            SuccesFinal.Visible = True
            SuccesFinal.Label1.Text = "Félicitations, tu t'en sors bien, " + joueur

        End If


        ' Only a win or a loss reaches this block; it freezes the board until the replay button is
        ' used.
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
    ''' Guess handler for T, with the same scan, joker charge, picture choice and outcome test as
    ''' S_Click.
    ''' </summary>
    Private Sub T_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles T.Click

        bc = 0
        For ix = 1 To lmc

            ' Only an exact "T" matches; with motchoisi "TATOU" and lmc 5, positions 1 and 3 match
            ' and bc is 2.
            If Mid(motchoisi, ix, 1) = "T" Then

                Mid(motvide, ix, 1) = "T"
                bc = bc + 1

            End If

        Next ix
        aff.Text = motvide

        T.Visible = False
        ' tt replaces the T button as the marker that T was used.
        tt.Visible = True

        'Définir le nombre de jokers

        If bc = 0 Then

            ' Example: from a full 7, a first miss leaves 6, and the branches below show 1.bmp
            ' with " jokers !".
            nbe = nbe - 1

        End If

        Label2.Text = Str$(nbe)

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

        Consignes.Text = joueur + ", " + vbCrLf + " il ne te reste plus que " + Str$(nbe) + msge

        ' Win trace: with "TATOU" fully revealed except its two Ts, this click fills positions 1
        ' and 3, motvide now equals motchoisi, and the victory branch runs even though no joker
        ' test is made.
        If motvide <> motchoisi Then

            If nbe <> 0 Then

                ' Play continues: none of the buttons below are hidden and SF stays hidden.
                Exit Sub

            Else

                SF.Visible = True
                Label5.Visible = True
                Consignes.Text = joueur + ", " + vbCrLf + "tu as utilisé tous tes jokers et tu as malheureusement perdu !"
                Label3.Text = "Jeu terminé !"
                aff.Text = motchoisi
                PlaySound("Echec.wav", 0, SND_FILENAME Or SND_ASYNC)

            End If

        Else

            'Affichage graphique de victoire
            Ecran.Image.Dispose()
            ' victory.bmp replaces the gallows picture on a win, whatever the joker count.
            Ecran.Image = Image.FromFile("victoire.bmp")
            SF.Visible = True
            Label5.Visible = True
            Consignes.Text = joueur + ", " + vbCrLf + "tu as gagné, félicitations !"
            Label3.Text = "Jeu terminé !"
            PlaySound("Bravo.wav", 0, SND_FILENAME Or SND_LOOP Or SND_ASYNC)

            'Succès Final
            SuccesFinal.Visible = True
            SuccesFinal.Label1.Text = "Félicitations, tu t'en sors bien, " + joueur

        End If


        ' Hiding every guess button, T included again, leaves SF as the only way forward.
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
    ''' Guess handler for the hyphen, for words such as compound words that contain "-"; the steps
    ''' are the same as in S_Click.
    ''' </summary>
    Private Sub tiret_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles tiret.Click

        bc = 0
        For ix = 1 To lmc

            ' With motchoisi "ARC-EN-CIEL" and lmc 11, positions 4 and 7 match, so bc is 2 and no
            ' joker is lost.
            If Mid(motchoisi, ix, 1) = "-" Then

                Mid(motvide, ix, 1) = "-"
                bc = bc + 1

            End If

        Next ix
        aff.Text = motvide

        tiret.Visible = False
        ' tir is the used marker for the hyphen button.
        tir.Visible = True

        'Définir le nombre de jokers

        If bc = 0 Then
            ' A word with no hyphen makes this button a plain miss that costs one joker.
            nbe = nbe - 1
        End If

        Label2.Text = Str$(nbe)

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

        ' This line is overwritten further down on a loss or a win, so it stays visible only while
        ' play continues.
        Consignes.Text = joueur + ", " + vbCrLf + " il ne te reste plus que " + Str$(nbe) + msge

        If motvide <> motchoisi Then

            If nbe <> 0 Then

                Exit Sub

            Else

                SF.Visible = True
                Label5.Visible = True
                Consignes.Text = joueur + ", " + vbCrLf + "tu as utilisé tous tes jokers et tu as malheureusement perdu !"
                Label3.Text = "Jeu terminé !"
                aff.Text = motchoisi
                ' The failure sound plays once; unlike Bravo.wav, it needs no stop call in
                ' SF_Click to end.
                PlaySound("Echec.wav", 0, SND_FILENAME Or SND_ASYNC)

            End If

        Else

            'Affichage graphique de victoire
            Ecran.Image.Dispose()
            Ecran.Image = Image.FromFile("victoire.bmp")
            SF.Visible = True
            Label5.Visible = True
            Consignes.Text = joueur + ", " + vbCrLf + "tu as gagné, félicitations !"
            Label3.Text = "Jeu terminé !"
            PlaySound("Bravo.wav", 0, SND_FILENAME Or SND_LOOP Or SND_ASYNC)

            'Succès Final
            SuccesFinal.Visible = True
            SuccesFinal.Label1.Text = "Félicitations, tu t'en sors bien, " + joueur


        End If

        ' From here on the board accepts no guess until SF_Click resets it.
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
    ''' Guess handler for U, built the same way as S_Click.
    ''' </summary>
    Private Sub U_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles U.Click

        bc = 0
        For ix = 1 To lmc

            ' With motchoisi "TATOU" and lmc 5, only position 5 matches, so bc is 1.
            If Mid(motchoisi, ix, 1) = "U" Then

                Mid(motvide, ix, 1) = "U"
                bc = bc + 1

            End If

        Next ix
        aff.Text = motvide

        U.Visible = False
        ' uu is the used marker that replaces the U button.
        uu.Visible = True

        'Définir le nombre de jokers

        If bc = 0 Then

            ' Example: with nbe 2, a miss leaves 1, so 6.bmp is shown and msge switches to the
            ' singular " joker !".
            nbe = nbe - 1

        End If

        Label2.Text = Str$(nbe)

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

        Consignes.Text = joueur + ", " + vbCrLf + " il ne te reste plus que " + Str$(nbe) + msge

        ' A miss that brings nbe to 0 ends the game here; a hit that completes the word wins
        ' through the Else branch.
        If motvide <> motchoisi Then

            If nbe <> 0 Then

                Exit Sub

            Else

                SF.Visible = True
                Label5.Visible = True
                Consignes.Text = joueur + ", " + vbCrLf + "tu as utilisé tous tes jokers et tu as malheureusement perdu !"
                Label3.Text = "Jeu terminé !"
                aff.Text = motchoisi
                ' The loss sound starts after aff already shows the full answer.
                PlaySound("Echec.wav", 0, SND_FILENAME Or SND_ASYNC)

            End If

        Else

            'Affichage graphique de victoire
            Ecran.Image.Dispose()
            Ecran.Image = Image.FromFile("victoire.bmp")
            SF.Visible = True
            Label5.Visible = True
            Consignes.Text = joueur + ", " + vbCrLf + "tu as gagné, félicitations !"
            Label3.Text = "Jeu terminé !"
            PlaySound("Bravo.wav", 0, SND_FILENAME Or SND_LOOP Or SND_ASYNC)

            'Succès Final
            SuccesFinal.Visible = True
            SuccesFinal.Label1.Text = "Félicitations, tu t'en sors bien, " + joueur

        End If

        ' Hiding the buttons here, after a win or a loss, keeps stray clicks from pushing nbe
        ' below 0.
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
    ''' Guess handler for V, following the same sequence as S_Click.
    ''' </summary>
    Private Sub V_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles V.Click

        bc = 0
        For ix = 1 To lmc

            ' With motchoisi "VIVE" and lmc 4, positions 1 and 3 match, so bc is 2.
            If Mid(motchoisi, ix, 1) = "V" Then

                Mid(motvide, ix, 1) = "V"
                bc = bc + 1

            End If

        Next ix
        aff.Text = motvide

        V.Visible = False
        ' vv is shown in place of the V button as the marker that V was used.
        vv.Visible = True

        'Définir le nombre de jokers

        If bc = 0 Then

            ' Example: with nbe 3 and no V in the word, nbe becomes 2 and 5.bmp is loaded.
            nbe = nbe - 1

        End If

        Label2.Text = Str$(nbe)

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

        Consignes.Text = joueur + ", " + vbCrLf + " il ne te reste plus que " + Str$(nbe) + msge

        ' The word is finished exactly when motvide equals motchoisi, because every revealed
        ' position holds the same character as the answer.
        If motvide <> motchoisi Then

            If nbe <> 0 Then

                Exit Sub

            Else

                SF.Visible = True
                Label5.Visible = True
                Consignes.Text = joueur + ", " + vbCrLf + "tu as utilisé tous tes jokers et tu as malheureusement perdu !"
                Label3.Text = "Jeu terminé !"
                aff.Text = motchoisi
                ' On a loss the form waits with SF and Label5 shown; only SF_Click moves on from
                ' here.
                PlaySound("Echec.wav", 0, SND_FILENAME Or SND_ASYNC)

            End If

        Else

            'Affichage graphique de victoire
            Ecran.Image.Dispose()
            Ecran.Image = Image.FromFile("victoire.bmp")
            SF.Visible = True
            Label5.Visible = True
            Consignes.Text = joueur + ", " + vbCrLf + "tu as gagné, félicitations !"
            Label3.Text = "Jeu terminé !"
            PlaySound("Bravo.wav", 0, SND_FILENAME Or SND_LOOP Or SND_ASYNC)

            'Succès Final
            SuccesFinal.Visible = True
            SuccesFinal.Label1.Text = "Félicitations, tu t'en sors bien, " + joueur

        End If

        ' Last step of every finished game: all guess buttons go hidden, and SF_Click hides them
        ' again during its reset.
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
