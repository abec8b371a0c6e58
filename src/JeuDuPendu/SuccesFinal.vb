' Declares the success form class, holding only a private player-name field, Joueur.
Namespace JeuDuPendu
Public Class SuccesFinal
    Dim Joueur As String
End Class
End Namespace
