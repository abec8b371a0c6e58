' Declares a class whose only member is a private string field.
Namespace Pendu
Public Class SuccesFinal

    Dim Joueur As String

End Class
End Namespace
