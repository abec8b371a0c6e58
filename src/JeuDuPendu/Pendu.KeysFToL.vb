Namespace JeuDuPendu
Partial Class Pendu
    Inherits System.Windows.Forms.Form

#Region "Lettre F"
    ''' <summary>
    ''' Handles one guess of the letter F. It reveals every matching position and charges one joker
    ''' on a miss. It then ends the game on a win or when no jokers are left. The G to L handlers
    ''' below repeat these steps with their own letter.
    ''' </summary>
    Private Sub F_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles F.Click

        ' bc counts the positions this guess reveals. It must start at zero, or a hit from an
        ' earlier letter would hide a miss.
        bc = 0
        ' If lmc is zero the loop never runs, bc stays 0 and the guess counts as a miss.
        For ix = 1 To lmc

            If Mid(motchoisi, ix, 1) = "F" Then
                ' The Mid statement overwrites one character of motvide in place, with 1-based
                ' positions. So motvide must be at least as long as motchoisi at every matching
                ' position. A word with two F's fills both slots on this one click, and bc ends at
                ' 2.
                Mid(motvide, ix, 1) = "F"

                bc = bc + 1
            End If

        Next
        aff.Text = motvide


        ' Hiding the button keeps a missed letter from being clicked again and charged a second
        ' joker.
        F.Visible = False
        ff.Visible = True


        ' Only a guess with no match costs a joker. A letter found several times still costs
        ' nothing.
        If bc = 0 Then nbe = nbe - 1
        ' Str puts a leading space before a non-negative number, so 3 shows as " 3".
        Label2.Text = Str(nbe)

        ' The picture index is 7 minus the jokers left: 7 jokers shows 0.bmp, 3 shows 4.bmp and 0
        ' shows 7.bmp. Outside 0 to 7 no branch matches, and msge keeps its previous value.
        Ecran.Image.Dispose()
        If nbe = 7 Then
            ' Image.FromFile resolves the file name against the current working directory and
            ' throws if the file is not there.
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
        ' The singular " joker !" is used for both 1 and 0, and the plural for every other count.
        If nbe = 1 Then
            Ecran.Image = Image.FromFile("6.bmp")
            msge = " joker !"
        End If
        If nbe = 0 Then
            Ecran.Image = Image.FromFile("7.bmp")
            msge = " joker !"
        End If

        ' With 3 jokers left this ends in "il ne te reste plus que 3 jokers !". The space before
        ' the number comes from Str, not from the literal.
        Consignes.Text = joueur & ", " & vbNewLine & " il ne te reste plus que " & Str(nbe) & msge


        ' The win check runs before the loss check, so a guess that completes the word is always a
        ' win. The comparison is on the whole string, so every position of motchoisi must have
        ' been filled in motvide.
        If motvide = motchoisi Then

            ' Replaces the hangman picture chosen just above.
            Ecran.Image.Dispose()
            Ecran.Image = Image.FromFile("victoire.bmp")

            SF.Visible = True

            Label5.Visible = True
            ' Overwrites the jokers message written just above.
            Consignes.Text = joueur & ", " & vbNewLine & "tu as gagné, félicitations !"
            Label3.Text = "Jeu terminé !"
            PlaySound("Bravo.wav", 0, SND_FILENAME Or SND_LOOP Or SND_ASYNC)

            ' Setting Visible shows SuccesFinal without waiting for it to close, so this handler
            ' carries on and hides the letter buttons below.
            SuccesFinal.Visible = True
            SuccesFinal.Label1.Text = "Félicitations, tu t'en sors bien, " & joueur

        ElseIf nbe = 0 Then


            SF.Visible = True
            Label5.Visible = True
            Consignes.Text = joueur & ", " & vbNewLine & "tu as utilisé tous tes jokers et tu as malheureusement perdu !"
            Label3.Text = "Jeu terminé !"
            ' Shows the full word in place of the partly filled motvide displayed above.
            aff.Text = motchoisi

            PlaySound("Echec.wav", 0, SND_FILENAME Or SND_ASYNC)


        Else
            ' The game goes on. Leaving here skips the block below, so the letter buttons stay
            ' clickable.
            Exit Sub
        End If

        ' Reached only once the game has ended. Hiding every letter button, tiret, Barre and
        ' apostrophe stops any further guess from changing nbe or motvide.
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

#Region "Lettre G"
    ''' <summary>
    ''' Same steps as F_Click for the letter G. A change to the scoring or end-of-game rules has to
    ''' be made in every letter handler.
    ''' </summary>
    Private Sub G_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles G.Click

        bc = 0
        For ix = 1 To lmc

            If Mid(motchoisi, ix, 1) = "G" Then
                Mid(motvide, ix, 1) = "G"

                bc = bc + 1
            End If

        Next
        aff.Text = motvide


        G.Visible = False
        gg.Visible = True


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

        Consignes.Text = joueur & ", " & vbNewLine & " il ne te reste plus que " & Str(nbe) & msge


        If motvide = motchoisi Then

            Ecran.Image.Dispose()
            Ecran.Image = Image.FromFile("victoire.bmp")

            SF.Visible = True

            Label5.Visible = True
            Consignes.Text = joueur & ", " & vbNewLine & "tu as gagné, félicitations !"
            Label3.Text = "Jeu terminé !"
            PlaySound("Bravo.wav", 0, SND_FILENAME Or SND_LOOP Or SND_ASYNC)

            SuccesFinal.Visible = True
            SuccesFinal.Label1.Text = "Félicitations, tu t'en sors bien, " & joueur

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

#Region "Lettre H"
    ''' <summary>
    ''' Same steps as F_Click for the letter H. A change to the scoring or end-of-game rules has to
    ''' be made in every letter handler.
    ''' </summary>
    Private Sub H_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles H.Click

        bc = 0
        For ix = 1 To lmc

            If Mid(motchoisi, ix, 1) = "H" Then
                Mid(motvide, ix, 1) = "H"

                bc = bc + 1
            End If

        Next
        aff.Text = motvide


        H.Visible = False
        hh.Visible = True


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

        Consignes.Text = joueur & ", " & vbNewLine & " il ne te reste plus que " & Str(nbe) & msge


        If motvide = motchoisi Then

            Ecran.Image.Dispose()
            Ecran.Image = Image.FromFile("victoire.bmp")

            SF.Visible = True

            Label5.Visible = True
            Consignes.Text = joueur & ", " & vbNewLine & "tu as gagné, félicitations !"
            Label3.Text = "Jeu terminé !"
            PlaySound("Bravo.wav", 0, SND_FILENAME Or SND_LOOP Or SND_ASYNC)

            SuccesFinal.Visible = True
            SuccesFinal.Label1.Text = "Félicitations, tu t'en sors bien, " & joueur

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

#Region "Lettre I"
    ''' <summary>
    ''' Same steps as F_Click for the letter I. The handler name is lowercase, but Handles wires it
    ''' to I.Click.
    ''' </summary>
    Private Sub i_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles I.Click

        bc = 0
        For ix = 1 To lmc

            If Mid(motchoisi, ix, 1) = "I" Then
                Mid(motvide, ix, 1) = "I"

                bc = bc + 1
            End If

        Next
        aff.Text = motvide


        I.Visible = False
        ii.Visible = True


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

        Consignes.Text = joueur & ", " & vbNewLine & " il ne te reste plus que " & Str(nbe) & msge


        If motvide = motchoisi Then

            Ecran.Image.Dispose()
            Ecran.Image = Image.FromFile("victoire.bmp")

            SF.Visible = True

            Label5.Visible = True
            Consignes.Text = joueur & ", " & vbNewLine & "tu as gagné, félicitations !"
            Label3.Text = "Jeu terminé !"
            PlaySound("Bravo.wav", 0, SND_FILENAME Or SND_LOOP Or SND_ASYNC)

            SuccesFinal.Visible = True
            SuccesFinal.Label1.Text = "Félicitations, tu t'en sors bien, " & joueur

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

#Region "Lettre J"
    ''' <summary>
    ''' Same steps as F_Click for the letter J. A change to the scoring or end-of-game rules has to
    ''' be made in every letter handler.
    ''' </summary>
    Private Sub J_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles J.Click

        bc = 0
        For ix = 1 To lmc

            If Mid(motchoisi, ix, 1) = "J" Then
                Mid(motvide, ix, 1) = "J"

                bc = bc + 1
            End If

        Next
        aff.Text = motvide


        J.Visible = False
        jj.Visible = True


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

        Consignes.Text = joueur & ", " & vbNewLine & " il ne te reste plus que " & Str(nbe) & msge


        If motvide = motchoisi Then

            Ecran.Image.Dispose()
            Ecran.Image = Image.FromFile("victoire.bmp")

            SF.Visible = True

            Label5.Visible = True
            Consignes.Text = joueur & ", " & vbNewLine & "tu as gagné, félicitations !"
            Label3.Text = "Jeu terminé !"
            PlaySound("Bravo.wav", 0, SND_FILENAME Or SND_LOOP Or SND_ASYNC)

            SuccesFinal.Visible = True
            SuccesFinal.Label1.Text = "Félicitations, tu t'en sors bien, " & joueur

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

#Region "Lettre K"
    ''' <summary>
    ''' Same steps as F_Click for the letter K. A change to the scoring or end-of-game rules has to
    ''' be made in every letter handler.
    ''' </summary>
    Private Sub K_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles K.Click

        bc = 0
        For ix = 1 To lmc

            If Mid(motchoisi, ix, 1) = "K" Then
                Mid(motvide, ix, 1) = "K"

                bc = bc + 1
            End If

        Next
        aff.Text = motvide


        K.Visible = False
        kk.Visible = True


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

        Consignes.Text = joueur & ", " & vbNewLine & " il ne te reste plus que " & Str(nbe) & msge


        If motvide = motchoisi Then

            Ecran.Image.Dispose()
            Ecran.Image = Image.FromFile("victoire.bmp")

            SF.Visible = True

            Label5.Visible = True
            Consignes.Text = joueur & ", " & vbNewLine & "tu as gagné, félicitations !"
            Label3.Text = "Jeu terminé !"
            PlaySound("Bravo.wav", 0, SND_FILENAME Or SND_LOOP Or SND_ASYNC)

            SuccesFinal.Visible = True
            SuccesFinal.Label1.Text = "Félicitations, tu t'en sors bien, " & joueur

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

#Region "Lettre L"
    ''' <summary>
    ''' Same steps as F_Click for the letter L. A change to the scoring or end-of-game rules has to
    ''' be made in every letter handler.
    ''' </summary>
    Private Sub L_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles L.Click

        bc = 0
        For ix = 1 To lmc

            If Mid(motchoisi, ix, 1) = "L" Then
                Mid(motvide, ix, 1) = "L"

                bc = bc + 1
            End If

        Next
        aff.Text = motvide


        L.Visible = False
        ll.Visible = True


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

        Consignes.Text = joueur & ", " & vbNewLine & " il ne te reste plus que " & Str(nbe) & msge


        If motvide = motchoisi Then

            Ecran.Image.Dispose()
            Ecran.Image = Image.FromFile("victoire.bmp")

            SF.Visible = True

            Label5.Visible = True
            Consignes.Text = joueur & ", " & vbNewLine & "tu as gagné, félicitations !"
            Label3.Text = "Jeu terminé !"
            PlaySound("Bravo.wav", 0, SND_FILENAME Or SND_LOOP Or SND_ASYNC)

            SuccesFinal.Visible = True
            SuccesFinal.Label1.Text = "Félicitations, tu t'en sors bien, " & joueur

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
