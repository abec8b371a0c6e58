' Runs the letter keys and the first two theme buttons of a French hangman game on a Windows Forms
' form. A theme click draws a random word into motchoisi, fills motvide with one '?' per
' character, sets nbe to 7 and shows every key. Each key click then copies its character into
' motvide wherever motchoisi holds it, costs one try only when nothing matched, and swaps the
' gallows picture to match the tries left. It then checks for a win or a loss and, only when the
' game has ended, hides all keys. The key handlers read lmc, motvide and motchoisi as the theme
' handler left them, so a theme must be picked before any key is pressed.
Namespace JeuDuPendu
Partial Class Pendu
    Inherits System.Windows.Forms.Form

#Region "Windows Form Designer generated code "
    ''' <summary>
    ''' WithEvents is what lets a Handles clause on a method of this class subscribe to this label's
    ''' events.
    ''' </summary>
    Public WithEvents Question1 As System.Windows.Forms.Label
#End Region
    ''' <summary>
    ''' Handles a guess of A. The apostrophe, B and C handlers below repeat these steps with only
    ''' their character and button names changed, so a change to the game rules must be made in each
    ''' copy. The loop walks positions 1 to lmc and relies on motvide already holding lmc characters
    ''' built by a theme handler.
    ''' </summary>
    Private Sub A_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles A.Click
        ' The count must restart at zero on each click, because a zero after the loop is the only
        ' sign that the guess missed.
        bc = 0
        For ix = 1 To lmc
            ' Mid is 1-based and reads one character here. With motchoisi "PANTHERE" only position
            ' 2 matches, so motvide goes from "????????" to "?A??????" and bc ends at 1.
            If Mid(motchoisi, ix, 1) = "A" Then
                ' The Mid statement overwrites one character of motvide in place, so its length
                ' stays equal to motchoisi and the final equality test can pass.
                Mid(motvide, ix, 1) = "A"
                bc = bc + 1
            End If
        Next ix
        aff.Text = motvide 'affiche le tableau avec le mot à trouver, petit à petit
        ' Hiding the pressed key stops the same letter from being charged twice.
        A.Visible = False
        aa.Visible = True
        ' A correct guess never lowers nbe, so only misses move the picture forward.
        If bc = 0 Then
            nbe = nbe - 1 'si la lettre choisit n'est pas dans le mot, le nombre d'essai diminue
        End If
        ' Str$ pads a non-negative number with a leading space, so 6 shows as " 6".
        Label2.Text = Str$(nbe)
        ' The current picture is released before a new one is loaded, because Bitmap.FromFile
        ' keeps its file locked and its memory held until the bitmap is disposed.
        Ecran.Image.Dispose()
        ' The picture number is 7 minus nbe. After two misses nbe is 5 and 2.bmp is shown, and at
        ' nbe 0 the last picture, 7.bmp, appears. Only one of these eight tests can be true on a
        ' given click.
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
        ' For one or zero tries left, msge switches to the singular " joker !", while every higher
        ' count uses the plural.
        If nbe = 1 Then
            Ecran.Image = System.Drawing.Bitmap.FromFile("6.bmp")
            msge = " joker !"
        End If
        If nbe = 0 Then
            Ecran.Image = System.Drawing.Bitmap.FromFile("7.bmp")
            msge = " joker !"
        End If
        ' Set before the win and loss checks so that a game still in play shows the remaining
        ' count. With nbe 3 the text reads the player name, a comma, a line break, then " il ne te
        ' reste plus que  3 jokers !", with two spaces because of Str$.
        Consignes.Text = joueur & ", " & vbCrLf & " il ne te reste plus que " & Str$(nbe) & msge
        ' The comparison is over the whole string, so any hyphen or space in motchoisi must also
        ' have been revealed before a win is seen.
        If motvide = motchoisi Then 'si toutes les lettres sont trouvées
            ' The picture just loaded for the try count is released again so the victory picture
            ' can replace it.
            Ecran.Image.Dispose()
            Ecran.Image = System.Drawing.Bitmap.FromFile("victoire.bmp")
            SF.Visible = True
            Label5.Visible = True
            Consignes.Text = joueur & ", " & vbCrLf & "tu as gagné, félicitations !"
            Label3.Text = "Jeu terminé !"
            ' The victory sound starts without blocking the form and keeps repeating until another
            ' PlaySound call replaces it.
            PlaySound("Bravo.wav", 0, SND_FILENAME Or SND_LOOP Or SND_ASYNC)
            ' SuccesFinal is made visible before its label is filled, so the congratulation text
            ' is set on a form that is already showing.
            SuccesFinal.Visible = True
            SuccesFinal.Label1.Text = "Félicitations, tu t'en sors bien, " & joueur
        Else
            ' Reached only while the word is incomplete; a zero count at this point ends the game
            ' as a loss.
            If nbe = 0 Then 'si il n'y a plus d'essai
                SF.Visible = True
                Label5.Visible = True
                Consignes.Text = joueur & ", " & vbCrLf & "tu as utilisé tous tes jokers et tu as malheureusement perdu !"
                Label3.Text = "Jeu terminé !"
                ' The full word replaces the partly filled mask so the player sees the answer.
                aff.Text = motchoisi
                ' With no SND_LOOP, the failure sound plays once.
                PlaySound("Echec.wav", 0, SND_FILENAME Or SND_ASYNC)
            Else
                ' With tries left and the word unfinished, the jump skips the block that hides the
                ' keys, leaving the remaining letters clickable.
                GoTo suite
            End If
        End If
        ' Runs only after a win or a loss. It hides all 29 input keys, so no later click can
        ' change nbe or motvide once the game is over.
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
' suite marks the end of the method and is where the jump lands for a game still in progress.
suite:
    End Sub
    ''' <summary>
    ''' Same flow as A_Click for the apostrophe character. None of the 25 or 27 words in the two
    ''' theme lists below contains an apostrophe, so under those themes pressing this key always
    ''' costs a try.
    ''' </summary>
    Private Sub Apostrophe_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles apostrophe.Click
        bc = 0
        For ix = 1 To lmc
            ' The apostrophe is compared as a one-character string just like a letter, so a word
            ' holding one is revealed the same way.
            If Mid(motchoisi, ix, 1) = "'" Then
                Mid(motvide, ix, 1) = "'"
                bc = bc + 1
            End If
        Next ix
        aff.Text = motvide 'affiche le tableau avec le mot à trouver, petit à petit
        apostrophe.Visible = False
        apo.Visible = True
        If bc = 0 Then
            nbe = nbe - 1 'si la lettre choisit n'est pas dans le mot, le nombre d'essai diminue
        End If
        Label2.Text = Str$(nbe)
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
        Consignes.Text = joueur & ", " & vbCrLf & " il ne te reste plus que " & Str$(nbe) & msge
        ' A word finishes here exactly as it would for a letter, and this key can fill positions
        ' that no letter key matches.
        If motvide = motchoisi Then 'si toutes les lettres sont trouvées
            Ecran.Image.Dispose()
            Ecran.Image = System.Drawing.Bitmap.FromFile("victoire.bmp")
            SF.Visible = True
            Label5.Visible = True
            Consignes.Text = joueur & ", " & vbCrLf & "tu as gagné, félicitations !"
            Label3.Text = "Jeu terminé !"
            PlaySound("Bravo.wav", 0, SND_FILENAME Or SND_LOOP Or SND_ASYNC)
            SuccesFinal.Visible = True
            SuccesFinal.Label1.Text = "Félicitations, tu t'en sors bien, " & joueur
        Else
            If nbe = 0 Then 'si il n'y a plus d'essai
                SF.Visible = True
                Label5.Visible = True
                Consignes.Text = joueur & ", " & vbCrLf & "tu as utilisé tous tes jokers et tu as malheureusement perdu !"
                Label3.Text = "Jeu terminé !"
                aff.Text = motchoisi
                PlaySound("Echec.wav", 0, SND_FILENAME Or SND_ASYNC)
            Else
                GoTo suite
            End If
        End If
        ' The end-of-game hiding includes the apostrophe key, which was already hidden above;
        ' setting Visible to False again changes nothing.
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
suite:
    End Sub
    ''' <summary>
    ''' Guess of B, traced on "BABOUIN": the loop fills positions 1 and 3, turning "???????" into
    ''' "B?B????" with bc at 2.
    ''' </summary>
    Private Sub B_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles B.Click
        bc = 0
        For ix = 1 To lmc
            If Mid(motchoisi, ix, 1) = "B" Then
                Mid(motvide, ix, 1) = "B"
                bc = bc + 1
            End If
        Next ix
        aff.Text = motvide 'affiche le tableau avec le mot à trouver, petit à petit
        B.Visible = False
        bb.Visible = True
        ' bc is only tested against zero, so several matches cost nothing and earn nothing extra
        ' compared with one.
        If bc = 0 Then
            nbe = nbe - 1 'si la lettre choisit n'est pas dans le mot, le nombre d'essai diminue
        End If
        Label2.Text = Str$(nbe)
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
        Consignes.Text = joueur & ", " & vbCrLf & " il ne te reste plus que " & Str$(nbe) & msge
        ' With "ZEBRE" already showing "ZE?RE", this click fills position 3, the equality test
        ' passes, and the win path runs.
        If motvide = motchoisi Then 'si toutes les lettres sont trouvées
            Ecran.Image.Dispose()
            Ecran.Image = System.Drawing.Bitmap.FromFile("victoire.bmp")
            SF.Visible = True
            Label5.Visible = True
            Consignes.Text = joueur & ", " & vbCrLf & "tu as gagné, félicitations !"
            Label3.Text = "Jeu terminé !"
            PlaySound("Bravo.wav", 0, SND_FILENAME Or SND_LOOP Or SND_ASYNC)
            SuccesFinal.Visible = True
            SuccesFinal.Label1.Text = "Félicitations, tu t'en sors bien, " & joueur
        Else
            If nbe = 0 Then 'si il n'y a plus d'essai
                SF.Visible = True
                Label5.Visible = True
                Consignes.Text = joueur & ", " & vbCrLf & "tu as utilisé tous tes jokers et tu as malheureusement perdu !"
                Label3.Text = "Jeu terminé !"
                aff.Text = motchoisi
                PlaySound("Echec.wav", 0, SND_FILENAME Or SND_ASYNC)
            Else
                GoTo suite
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
suite:
    End Sub
    ''' <summary>
    ''' Guess of C, traced on "CROCODILE": positions 1 and 4 match, so "?????????" becomes
    ''' "C??C?????". With no earlier misses nbe stays at 7, and 0.bmp is loaded after the current
    ''' picture is disposed.
    ''' </summary>
    Private Sub C_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles C.Click
        bc = 0
        For ix = 1 To lmc
            If Mid(motchoisi, ix, 1) = "C" Then
                Mid(motvide, ix, 1) = "C"
                bc = bc + 1
            End If
        Next ix
        aff.Text = motvide 'affiche le tableau avec le mot à trouver, petit à petit
        C.Visible = False
        cc.Visible = True
        If bc = 0 Then
            nbe = nbe - 1 'si la lettre choisit n'est pas dans le mot, le nombre d'essai diminue
        End If
        Label2.Text = Str$(nbe)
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
        Consignes.Text = joueur & ", " & vbCrLf & " il ne te reste plus que " & Str$(nbe) & msge
        ' On a win the keys are hidden as well as the success form being shown, so the main form
        ' accepts no more guesses.
        If motvide = motchoisi Then 'si toutes les lettres sont trouvées
            Ecran.Image.Dispose()
            Ecran.Image = System.Drawing.Bitmap.FromFile("victoire.bmp")
            SF.Visible = True
            Label5.Visible = True
            Consignes.Text = joueur & ", " & vbCrLf & "tu as gagné, félicitations !"
            Label3.Text = "Jeu terminé !"
            PlaySound("Bravo.wav", 0, SND_FILENAME Or SND_LOOP Or SND_ASYNC)
            SuccesFinal.Visible = True
            SuccesFinal.Label1.Text = "Félicitations, tu t'en sors bien, " & joueur
        Else
            If nbe = 0 Then 'si il n'y a plus d'essai
                SF.Visible = True
                Label5.Visible = True
                Consignes.Text = joueur & ", " & vbCrLf & "tu as utilisé tous tes jokers et tu as malheureusement perdu !"
                Label3.Text = "Jeu terminé !"
                aff.Text = motchoisi
                PlaySound("Echec.wav", 0, SND_FILENAME Or SND_ASYNC)
            Else
                GoTo suite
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
suite:
    End Sub
    ''' <summary>
    ''' Starts a game on the first theme. It records choix and Rubrique, hides the other theme
    ''' buttons so the theme cannot change mid-game, draws a word, and then resets the mask, the
    ''' tries and the keyboard that the key handlers above depend on.
    ''' </summary>
    Private Sub Check1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Check1.Click
        choix = 1
        Rubrique = "Animaux d'Afrique"
        Check2.Visible = False
        Check3.Visible = False
        Check4.Visible = False
        Check5.Visible = False
        Check6.Visible = False
        Check7.Visible = False
depart:
        ' Randomize with no argument seeds Rnd from the system timer, so each game draws from a
        ' different sequence.
        Randomize() 'déclare le hasard
        ' Rnd returns a value from 0 up to but not including 1, so 25 * Rnd() + 1 lies in [1, 26)
        ' and Int maps it to 1 through 25. For example, Rnd() = 0.5 gives Int(13.5) = 13 and the
        ' word OKAPI.
        Nb = Int((25 * Rnd()) + 1) 'choisit un nombre aléatoire (choisit un mot)
        ' A value above the list size restarts the draw at depart, so motchoisi is set only from
        ' the list below.
        If Nb > 25 Then GoTo depart
        If Nb = 1 Then motchoisi = "HIPPOPOTAME"
        If Nb = 2 Then motchoisi = "RHINOCEROS"
        If Nb = 3 Then motchoisi = "ELEPHANT"
        If Nb = 4 Then motchoisi = "LION"
        If Nb = 5 Then motchoisi = "PHACOCHERE"
        If Nb = 6 Then motchoisi = "GIRAFE"
        If Nb = 7 Then motchoisi = "ZEBUS"
        If Nb = 8 Then motchoisi = "ZEBRE"
        If Nb = 9 Then motchoisi = "ANTILOPE"
        If Nb = 10 Then motchoisi = "GAZELLE"
        If Nb = 11 Then motchoisi = "BUFFLE"
        If Nb = 12 Then motchoisi = "BABOUIN"
        If Nb = 13 Then motchoisi = "OKAPI"
        If Nb = 14 Then motchoisi = "CROCODILE"
        If Nb = 15 Then motchoisi = "CHIMPANZE"
        ' ORANG-OUTANG and, further down, PORC-EPIC contain a hyphen that counts toward lmc and
        ' must be revealed like a letter before the win test can pass.
        If Nb = 16 Then motchoisi = "ORANG-OUTANG"
        If Nb = 17 Then motchoisi = "GORILLE"
        If Nb = 18 Then motchoisi = "PANTHERE"
        If Nb = 19 Then motchoisi = "CHAMEAU"
        If Nb = 20 Then motchoisi = "DROMADAIRE"
        If Nb = 21 Then motchoisi = "PORC-EPIC"
        If Nb = 22 Then motchoisi = "TAMANOIR"
        If Nb = 23 Then motchoisi = "HYENE"
        If Nb = 24 Then motchoisi = "VAUTOUR"
        If Nb = 25 Then motchoisi = "CAIMAN"
        ' The length counts every character, so ORANG-OUTANG gives 12 and the mask below gets 12
        ' question marks.
        lmc = Len(motchoisi) 'affiche le nombre de lettres du mot à trouver
        ' The mask must be emptied before the loop; otherwise the previous game's mask would be
        ' lengthened instead of replaced.
        motvide = ""
        For ix = 1 To lmc
            motvide = motvide & "?" 'permet d'afficher un tableau rempli de point d'interrogations
        Next ix
        ' Seven tries match the eight pictures, 0.bmp to 7.bmp, that the key handlers choose from.
        nbe = 7
        Label1.Visible = True
        Label2.Text = Str$(nbe)
        Label2.Visible = True
        aff.Text = motvide
        aff.Visible = True
        theme.Text = "Thème choisi: Animaux d'Afrique"
        theme.Visible = True
        ' Str$ adds its leading space here too, and the literal adds two more after the number, so
        ' the count stands between extra blanks.
        Consignes.Text = joueur & "," & vbCrLf & "tu dois trouver un mot de " & Str$(lmc) & "  lettres."
        Accueil.Text = joueur & ", tu dois trouver un mot de " & Str$(lmc) & "  lettres. Attention, les espaces, traits d'union ou apostrophes peuvent être comptés dans le nombre de lettres..."
        Consignes.Visible = True
        aff.Visible = True
        MsgLb3 = joueur & vbCrLf & "clique sur une touche"
        Label3.Text = MsgLb3
        Label3.Visible = True
        ' All 29 keys are made visible again, undoing the hiding done when a previous game ended.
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
    ''' Same setup as Check1_Click for the second theme, differing only in choix, Rubrique, which
    ''' buttons are hidden, and a 27-word list.
    ''' </summary>
    Private Sub Check2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Check2.Click
        choix = 2
        Rubrique = "Animaux d'Europe"
        Check1.Visible = False
        Check3.Visible = False
        Check4.Visible = False
        Check5.Visible = False
        Check6.Visible = False
        Check7.Visible = False
depart:
        Randomize() 'déclare le hasard
        ' With 27 entries the draw covers 1 through 27. For example, Rnd() = 0.99 gives Int(27.73)
        ' = 27 and the word GRAND DUC.
        Nb = Int((27 * Rnd()) + 1) 'choisit un nombre aléatoire (choisit un mot)
        If Nb > 27 Then GoTo depart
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
        ' GRAND DUC contains a space, which counts toward lmc (9) and appears as the sixth of nine
        ' '?' characters in the mask.
        If Nb = 27 Then motchoisi = "GRAND DUC"
        lmc = Len(motchoisi) 'affiche le nombre de lettres du mot à trouver
        motvide = ""
        For ix = 1 To lmc
            motvide = motvide & "?" 'permet d'afficher un tableau rempli de point d'interrogations
        Next ix
        ' nbe is reset to 7 here whatever way the previous game ended.
        nbe = 7
        Label1.Visible = True
        Label2.Text = Str$(nbe)
        Label2.Visible = True
        aff.Text = motvide
        aff.Visible = True
        theme.Text = "Thème choisi: Animaux d'Europe"
        theme.Visible = True
        Consignes.Text = joueur & "," & vbCrLf & "tu dois trouver un mot de " & Str$(lmc) & "  lettres."
        Consignes.Visible = True
        Accueil.Text = joueur & ", tu dois trouver un mot de " & Str$(lmc) & "  lettres. Attention, les espaces, traits d'union ou apostrophes peuvent être comptés dans le nombre de lettres..."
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
End Class
End Namespace
