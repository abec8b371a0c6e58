' Declares the fields that hold the Pendu form's controls: buttons, text boxes, one picture box
' and labels. Each field is Public, so any code holding a reference to the form can read a control
' or put a different one in its place. Each field is also WithEvents, so methods of the class can
' attach to that control's events with a Handles clause.
Namespace JeuDuPendu
Partial Class Pendu
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Buttons run from here through A. Assigning a different Button to one of these fields moves
    ''' every Handles-bound handler from the old instance to the new one. Setting a field to Nothing
    ''' detaches those handlers.
    ''' </summary>
    Public WithEvents M As System.Windows.Forms.Button
    Public WithEvents L As System.Windows.Forms.Button
    Public WithEvents K As System.Windows.Forms.Button
    Public WithEvents J As System.Windows.Forms.Button
    Public WithEvents H As System.Windows.Forms.Button
    Public WithEvents G As System.Windows.Forms.Button
    Public WithEvents F As System.Windows.Forms.Button
    Public WithEvents D As System.Windows.Forms.Button
    Public WithEvents S As System.Windows.Forms.Button
    Public WithEvents Q As System.Windows.Forms.Button
    Public WithEvents tiret As System.Windows.Forms.Button
    Public WithEvents P As System.Windows.Forms.Button
    Public WithEvents O As System.Windows.Forms.Button
    Public WithEvents I As System.Windows.Forms.Button
    Public WithEvents U As System.Windows.Forms.Button
    Public WithEvents Y As System.Windows.Forms.Button
    Public WithEvents T As System.Windows.Forms.Button
    Public WithEvents R As System.Windows.Forms.Button
    Public WithEvents LettreE As System.Windows.Forms.Button
    Public WithEvents Z As System.Windows.Forms.Button
    Public WithEvents A As System.Windows.Forms.Button
    ''' <summary>
    ''' Five TextBox fields follow. Because they are Public, code outside the form can change their
    ''' Text directly.
    ''' </summary>
    Public WithEvents Consignes As System.Windows.Forms.TextBox
    Public WithEvents theme As System.Windows.Forms.TextBox
    Public WithEvents aff As System.Windows.Forms.TextBox
    Public WithEvents Accueil As System.Windows.Forms.TextBox
    Public WithEvents nj As System.Windows.Forms.TextBox
    ''' <summary>
    ''' This is the form's only PictureBox field.
    ''' </summary>
    Public WithEvents Ecran As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' Label fields run from here to the end of the class. Like every field in this class, they
    ''' hold Nothing until a control is assigned. Code that reads them must therefore run after that
    ''' assignment, or it gets a null reference.
    ''' </summary>
    Public WithEvents Label5 As System.Windows.Forms.Label
    Public WithEvents apo As System.Windows.Forms.Label
    Public WithEvents space2 As System.Windows.Forms.Label
    Public WithEvents ww As System.Windows.Forms.Label
    Public WithEvents xx As System.Windows.Forms.Label
    Public WithEvents cc As System.Windows.Forms.Label
    Public WithEvents vv As System.Windows.Forms.Label
    Public WithEvents bb As System.Windows.Forms.Label
    Public WithEvents nn As System.Windows.Forms.Label
    Public WithEvents mm As System.Windows.Forms.Label
    Public WithEvents ll As System.Windows.Forms.Label
    Public WithEvents kk As System.Windows.Forms.Label
    Public WithEvents jj As System.Windows.Forms.Label
    Public WithEvents hh As System.Windows.Forms.Label
    Public WithEvents gg As System.Windows.Forms.Label
    Public WithEvents ff As System.Windows.Forms.Label
    Public WithEvents dd As System.Windows.Forms.Label
    Public WithEvents ss As System.Windows.Forms.Label
    Public WithEvents qq As System.Windows.Forms.Label
    Public WithEvents pp As System.Windows.Forms.Label
    Public WithEvents oo As System.Windows.Forms.Label
    Public WithEvents ii As System.Windows.Forms.Label
    Public WithEvents uu As System.Windows.Forms.Label
    Public WithEvents yy As System.Windows.Forms.Label
    Public WithEvents tt As System.Windows.Forms.Label
    Public WithEvents tir As System.Windows.Forms.Label
    Public WithEvents rr As System.Windows.Forms.Label
    Public WithEvents ee As System.Windows.Forms.Label
    Public WithEvents zz As System.Windows.Forms.Label
    Public WithEvents aa As System.Windows.Forms.Label
    Public WithEvents Label3 As System.Windows.Forms.Label
    Public WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents Label1 As System.Windows.Forms.Label

End Class
End Namespace
