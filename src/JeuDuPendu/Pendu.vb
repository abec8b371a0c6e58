' Defines the main window of a Windows Forms program. It declares the form's buttons, text box,
' tooltip and seven check boxes, plus text and Short fields shared by its code, and imports
' PlaySound from winmm.dll along with its flag constants. Main starts the message loop on the
' form's default instance; the constructor builds the controls, and Dispose releases the component
' container before the base form cleans up.
Option Strict Off

Namespace JeuDuPendu
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Friend Class Pendu
        Inherits System.Windows.Forms.Form

        ''' <summary>
        ''' Dispose releases this container only when it is not Nothing.
        ''' </summary>
        Private components As System.ComponentModel.IContainer

        Public ToolTip1 As System.Windows.Forms.ToolTip
        Public WithEvents op As System.Windows.Forms.Button
        Public WithEvents Perso As System.Windows.Forms.TextBox
        Public WithEvents SF As System.Windows.Forms.Button
        Public WithEvents apostrophe As System.Windows.Forms.Button
        Public WithEvents Barre As System.Windows.Forms.Button
        Public WithEvents N As System.Windows.Forms.Button
        Public WithEvents B As System.Windows.Forms.Button
        Public WithEvents V As System.Windows.Forms.Button
        Public WithEvents C As System.Windows.Forms.Button
        Public WithEvents X As System.Windows.Forms.Button
        Public WithEvents W As System.Windows.Forms.Button
        Friend WithEvents Check1 As System.Windows.Forms.CheckBox
        Friend WithEvents Check2 As System.Windows.Forms.CheckBox
        Friend WithEvents Check3 As System.Windows.Forms.CheckBox
        Friend WithEvents Check4 As System.Windows.Forms.CheckBox
        Friend WithEvents Check5 As System.Windows.Forms.CheckBox
        Friend WithEvents Check6 As System.Windows.Forms.CheckBox
        Friend WithEvents Check7 As System.Windows.Forms.CheckBox

        Private style As MsgBoxStyle
        Private reponse As MsgBoxResult
        Private titre, joueur, motchoisi, motvide, msge, Msg1, MsgLb3, MsgFinal As String
        Private Rubrique As String
        Private Nb, choix, lmc, nbe, bc, ix As Short

        ''' <summary>
        ''' These are PlaySound flags: async returns at once, filename treats the name as a file
        ''' path, and loop repeats the sound. They combine with Or.
        ''' </summary>
        Const SND_ASYNC As Integer = &H1
        Const SND_FILENAME As Integer = &H20000
        Const SND_LOOP As Integer = 8

        ''' <summary>
        ''' The ANSI entry point is used, so the string is marshalled as LPStr to match it.
        ''' </summary>
        Private Declare Function PlaySound Lib "winmm.dll" Alias "PlaySoundA" (<MarshalAs(UnmanagedType.LPStr)> ByVal lpszSoundName As String, ByVal hModule As Integer, ByVal uFlags As Integer) As Integer

        ''' <summary>
        ''' Windows Forms requires a single-threaded apartment for COM-based features such as
        ''' dialogs and the clipboard.
        ''' </summary>
        <System.STAThread()> _
        Public Shared Sub Main()
            ' Run blocks until this form closes, which ends the program.
            System.Windows.Forms.Application.Run(My.Forms.JeuDuPendu_Pendu)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Public Sub New()
            InitializeComponent()
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Protected Overrides Sub Dispose(ByVal Disposing As Boolean)
            ' Managed objects are released only on an explicit Dispose, never from the finalizer
            ' path.
            If Disposing Then
                If Not components Is Nothing Then
                    components.Dispose()
                End If
            End If
            MyBase.Dispose(Disposing)
        End Sub

End Class
End Namespace
