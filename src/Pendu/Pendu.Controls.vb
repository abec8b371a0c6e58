Namespace Pendu
Partial Class Pendu
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each field is declared WithEvents, so methods of this partial class can attach to a label's
    ''' events through Handles clauses, and assigning a new Label to a field moves those handlers to
    ''' it.
    ''' </summary>
    Public WithEvents space2 As Label
    Public WithEvents ww As Label
    Public WithEvents xx As Label
    Public WithEvents vv As Label
    Public WithEvents nn As Label
    Public WithEvents mm As Label
    Public WithEvents ll As Label
    Public WithEvents kk As Label
    Public WithEvents jj As Label
    Public WithEvents hh As Label
    Public WithEvents gg As Label
    Public WithEvents ff As Label
    Public WithEvents dd As Label
    Public WithEvents ss As Label
    Public WithEvents qq As Label
    Public WithEvents pp As Label
    Public WithEvents oo As Label
    Public WithEvents ii As Label
    Public WithEvents uu As Label
    Public WithEvents yy As Label
    Public WithEvents tt As Label
    ''' <summary>
    ''' Being Public, any of these labels can be read or replaced by code outside the form.
    ''' </summary>
    Public WithEvents tir As Label
    Public WithEvents rr As Label
    Public WithEvents ee As Label
    Public WithEvents zz As Label
End Class
End Namespace
