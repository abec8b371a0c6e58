''' <summary>
''' Plays the game through its main form, the default instance that Main runs, by raising the
''' events that a click or a key press raises. The placeholder pictures k.bmp are k + 1 pixels
''' wide and victoire.bmp 16, so the width tells which picture is shown.
''' </summary>
Public Class PenduTests
    Implements IDisposable

    ''' <summary>
    ''' xUnit builds a new PenduTests for each test, and Dispose clears the default instances, so
    ''' every test reads a freshly created form here.
    ''' </summary>
    Private ReadOnly Jeu As JeuDuPendu.Pendu = My.MyProject.Forms.JeuDuPendu_Pendu

    Public Sub New()
        ' The form must be shown because a WinForms control reports Visible as True only while its
        ' parent is visible, and the tests rely on that.
        Jeu.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Setting a My.Forms default instance to Nothing disposes it, and the next access builds a
        ' new one, so no state carries into the next test.
        My.MyProject.Forms.JeuDuPendu_Pendu = Nothing
        My.MyProject.Forms.JeuDuPendu_SuccesFinal = Nothing
    End Sub

    Private Shared Sub Fire(c As Control, evenement As String, Optional e As EventArgs = Nothing)
        ' Control's protected OnXxx method is found by reflection and invoked on c, so the form's
        ' handlers run as they would on real input; with no argument, EventArgs.Empty is passed,
        ' which KeyPress cannot accept.
        GetType(Control).GetMethod("On" & evenement, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, {If(e, EventArgs.Empty)})
    End Sub

    Private Sub Nommer(nom As String)
        Jeu.nj.Text = nom
        ' ChrW(Keys.Enter) is character 13; the form takes the name only on this key, as the test
        ' at 83 shows with "l".
        Fire(Jeu.nj, "KeyPress", New KeyPressEventArgs(ChrW(Keys.Enter)))
    End Sub

    Private Sub Proposer(mot As String)
        ' The name has to be entered first so that the themes appear; Check7 is the theme whose
        ' caption becomes "Mot proposé par l'utilisateur", and the op click submits the text typed
        ' into Perso.
        Nommer("Paul")
        Fire(Jeu.Check7, "Click")
        Jeu.Perso.Text = mot
        Fire(Jeu.op, "Click")
    End Sub

    Private Shared Sub Taper(ParamArray touches As Button())
        For Each t In touches
            Fire(t, "Click")
        Next
    End Sub

    ''' <summary>
    ''' motchoisi is private, so the tests read and overwrite the chosen word through this field.
    ''' </summary>
    Private Shared ReadOnly ChampMot As FieldInfo = GetType(JeuDuPendu.Pendu).GetField("motchoisi", BindingFlags.NonPublic Or BindingFlags.Instance)

    Private Function Mot() As String
        Return ChampMot.GetValue(Jeu)
    End Function

    ''' <summary>The 29 keys: every button but "Suite" (SF) and "&lt;&lt;&lt;" (op).</summary>
    Private Function Clavier() As Button()
        ' Only the form's direct child buttons are counted, so a button placed inside another
        ' container would not be included.
        Return Jeu.Controls.OfType(Of Button)().Where(Function(b) b IsNot Jeu.SF AndAlso b IsNot Jeu.op).ToArray()
    End Function

    Private Function Themes() As CheckBox()
        Return {Jeu.Check1, Jeu.Check2, Jeu.Check3, Jeu.Check4, Jeu.Check5, Jeu.Check6, Jeu.Check7}
    End Function

    <Fact>
    Public Sub OpensOnTheNamePrompt()
        ' Before a name is entered, the form shows only the prompt, and both the keys and the
        ' themes stay hidden.
        Assert.StartsWith("Jeu du pendu - Vocabulaire et orthographe", Jeu.Text)
        Assert.Equal("Bonjour, comment t'appelles-tu ?", Jeu.Question1.Text)
        Assert.True(Jeu.nj.Visible)
        Assert.Equal(29, Clavier().Length)
        Assert.All(Clavier(), Sub(t) Assert.False(t.Visible))
        Assert.All(Themes(), Sub(c) Assert.False(c.Visible))
    End Sub

    <Fact>
    Public Sub EnterWelcomesTheNamedOrNicknamedPlayerAndShowsTheThemes()
        Jeu.nj.Text = "Pau"
        ' A key other than Enter leaves the welcome text hidden even when the name is complete.
        Fire(Jeu.nj, "KeyPress", New KeyPressEventArgs("l"c))
        Assert.False(Jeu.Accueil.Visible)

        Nommer("Paul")
        Assert.True(Jeu.Accueil.Visible)
        Assert.StartsWith("Bienvenue à toi, Paul, tu as le choix", Jeu.Accueil.Text)
        Assert.All(Themes(), Sub(c) Assert.True(c.Visible))

        Nommer("")
        ' The text reads "Bienvenue à toi, X, tu as...", so the piece after the first comma, once
        ' trimmed, is the nickname given for an empty name.
        Dim surnom = Jeu.Accueil.Text.Split(","c)(1).Trim()
        Assert.Contains(surnom, {"PERSONNE", "UTILISATEUR LAMBDA", "HARRY POTTER", "UTILISATEUR NON IDENTIFIÉ", "PARTICIPANT(E)", "JOUEUR ANONYME", "INCONNU(E)", "JOUEUR MYSTÈRE", "QUELQU'UN(E)"})
    End Sub

    <Fact>
    Public Sub ChoosingAThemeStartsARoundWithAWordOfItsList()
        Nommer("Paul")
        Fire(Jeu.Check1, "Click")
        ' Only the clicked theme remains visible; the array is compared element by element with
        ' the Select result.
        Assert.Equal({True, False, False, False, False, False, False}, Themes().Select(Function(c) c.Visible))
        Assert.Contains(Mot(), "HIPPOPOTAME RHINOCEROS ELEPHANT LION PHACOCHERE GIRAFE ZEBUS ZEBRE ANTILOPE GAZELLE BUFFLE BABOUIN OKAPI CROCODILE CHIMPANZE ORANG-OUTANG GORILLE PANTHERE CHAMEAU DROMADAIRE PORC-EPIC TAMANOIR HYENE VAUTOUR CAIMAN".Split(" "c))
        ' Each letter starts hidden as one "?", for example LION becomes "????".
        Assert.Equal(New String("?"c, Mot().Length), Jeu.aff.Text)
        ' Str keeps a leading space for the sign of a positive number, so seven jokers read " 7".
        Assert.Equal(" 7", Jeu.Label2.Text)
        Assert.Equal("Thème choisi: Animaux d'Afrique", Jeu.theme.Text)
        Assert.All(Clavier(), Sub(t) Assert.True(t.Visible))
    End Sub

    <Fact>
    Public Sub ThemesFourToSixAlwaysDrawAWord()
        Nommer("Paul")
        For Each theme In {Jeu.Check4, Jeu.Check5, Jeu.Check6}
            For tirage = 1 To 300
                ' The word is cleared before each click, so every one of the 300 draws per theme
                ' has to set the display again.
                ChampMot.SetValue(Jeu, Nothing)
                Fire(theme, "Click")
                Assert.NotEqual("", Jeu.aff.Text)
            Next
        Next
    End Sub

    <Fact>
    Public Sub OwnWordOrAFallbackPhraseBecomesTheWordToFind()
        Proposer("ELLE")
        Assert.Equal("????", Jeu.aff.Text)
        Assert.Equal(" 7", Jeu.Label2.Text)
        Assert.Equal("Mot proposé par l'utilisateur", Jeu.theme.Text)
        Assert.All(Clavier(), Sub(t) Assert.True(t.Visible))

        Proposer("")
        ' An empty proposal is replaced by one of these phrases, and the phrase is then masked
        ' like any other word.
        Assert.Contains(Mot(), {"OUPS", "ERREUR DE FRAPPE", "TU N'AS ECRIT AUCUN MOT", "MOT INCONNU", "CONSIGNES MAL LUES", "MOT CHOISI AU HASARD", "RIEN", "ABSENCE DE REPONSE"})
        Assert.Equal(New String("?"c, Mot().Length), Jeu.aff.Text)
    End Sub

    <Fact>
    Public Sub AKeyRevealsEveryPlaceOfItsLetterOrCostsAJoker()
        Proposer("ELLE")
        Taper(Jeu.L)
        ' Both L's are revealed by a single press, and a hit costs no joker.
        Assert.Equal("?LL?", Jeu.aff.Text)
        Assert.Equal(" 7", Jeu.Label2.Text)
        Assert.False(Jeu.L.Visible)
        Assert.True(Jeu.ll.Visible)

        Taper(Jeu.A)
        Assert.Equal("?LL?", Jeu.aff.Text)
        Assert.Equal(" 6", Jeu.Label2.Text)
        Assert.EndsWith("il ne te reste plus que  6 jokers !", Jeu.Consignes.Text)
        ' The first miss shows picture 1, which is 2 pixels wide.
        Assert.Equal(2, Jeu.Ecran.Image.Width)
        Assert.True(Jeu.aa.Visible)
        Assert.True(Jeu.B.Visible)
    End Sub

    <Fact>
    Public Sub FindingTheLastLetterWins()
        Proposer("ELLE")
        Taper(Jeu.LettreE, Jeu.L)
        ' Width 16 is victoire.bmp, reached once E and L have uncovered every letter.
        Assert.Equal(16, Jeu.Ecran.Image.Width)
        Assert.EndsWith("tu as gagné, félicitations !", Jeu.Consignes.Text)
        Assert.True(Jeu.SF.Visible)
        Assert.True(Jeu.Label5.Visible)
        Assert.All(Clavier(), Sub(t) Assert.False(t.Visible))
        Dim succes = My.MyProject.Forms.JeuDuPendu_SuccesFinal
        Assert.True(succes.Visible)
        Assert.Equal("Félicitations, tu t'en sors bien, Paul", succes.Label1.Text)
    End Sub

    <Fact>
    Public Sub TheSeventhMissLosesAndShowsTheWord()
        Proposer("ELLE")
        Dim rates = {Jeu.A, Jeu.B, Jeu.C, Jeu.D, Jeu.F, Jeu.G, Jeu.H}
        For n = 1 To 7
            Assert.False(Jeu.SF.Visible)
            Taper(rates(n - 1))
            ' After n misses there are 7 − n jokers left and picture n is shown; the seventh miss
            ' gives " 0" and width 8.
            Assert.Equal(Str(7 - n), Jeu.Label2.Text)
            Assert.Equal(n + 1, Jeu.Ecran.Image.Width)
        Next
        Assert.Equal("ELLE", Jeu.aff.Text)
        Assert.EndsWith("tu as utilisé tous tes jokers et tu as malheureusement perdu !", Jeu.Consignes.Text)
        Assert.True(Jeu.SF.Visible)
        Assert.All(Clavier(), Sub(t) Assert.False(t.Visible))
    End Sub

    ''' <summary>Clicks "Suite" and answers its question box with the given button.</summary>
    Private Sub Suite(reponse As DialogResult)
        ' Fire does not return until the modal box closes, so the timer is started beforehand; it
        ' ticks on the UI thread inside the box's message loop and answers the box by setting its
        ' DialogResult.
        Using minuterie As New Timer With {.Interval = 50}
            AddHandler minuterie.Tick, Sub()
                                           Dim question = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.Modal)
                                           ' Stopping first keeps a later tick from answering a
                                           ' second box.
                                           If question IsNot Nothing Then minuterie.Stop() : question.DialogResult = reponse
                                       End Sub
            minuterie.Start()
            Fire(Jeu.SF, "Click")
        End Using
    End Sub

    <Fact>
    Public Sub SuiteYesStartsANewRoundAndNoClosesTheGame()
        Proposer("ELLE")
        Taper(Jeu.LettreE, Jeu.L)
        Suite(DialogResult.Yes)
        Assert.False(My.MyProject.Forms.JeuDuPendu_SuccesFinal.Visible)
        Assert.False(Jeu.SF.Visible)
        ' Width 1 is picture 0, the empty gallows of a new round.
        Assert.Equal(1, Jeu.Ecran.Image.Width)
        Assert.All(Themes(), Sub(c) Assert.True(c.Visible And Not c.Checked))
        Assert.All(Clavier(), Sub(t) Assert.False(t.Visible))
        Assert.False(Jeu.ee.Visible Or Jeu.ll.Visible)
        Assert.StartsWith("Paul, je suis content de pouvoir continuer", Jeu.Accueil.Text)

        Proposer("ELLE")
        Taper(Jeu.LettreE, Jeu.L)
        Suite(DialogResult.No)
        ' Answering No closes the form, while SF keeps the state it had at that moment.
        Assert.True(Jeu.IsDisposed)
        Assert.True(Jeu.SF.Visible)
    End Sub

    <Fact>
    Public Sub ASpaceHyphenOrApostropheIsFoundOnlyWithItsKey()
        Proposer("A B-C'D")
        Taper(Jeu.A, Jeu.B, Jeu.C, Jeu.D)
        ' The space, hyphen and apostrophe stay masked until their own keys are pressed, even once
        ' every letter has been found.
        Assert.Equal("A?B?C?D", Jeu.aff.Text)
        Taper(Jeu.Barre)
        Assert.Equal("A B?C?D", Jeu.aff.Text)
        Taper(Jeu.tiret)
        ' The round is not won while the apostrophe is still hidden, and none of these three keys
        ' costs a joker.
        Assert.False(Jeu.SF.Visible)
        Taper(Jeu.apostrophe)
        Assert.Equal("A B-C'D", Jeu.aff.Text)
        Assert.Equal(" 7", Jeu.Label2.Text)
        Assert.True(Jeu.SF.Visible)
    End Sub
End Class
