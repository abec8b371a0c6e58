' Partial form class that declares the window's controls, releases them on disposal, holds the
' form's private string and Short state, and imports the Windows PlaySound function with its flag
' constants. The controls are declared WithEvents so that event handlers in other parts of this
' partial class can attach to them with Handles clauses and share the fields below.
Option Explicit On
Namespace Pendu
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Pendu
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal Disposing As Boolean)
        ' Disposing is True only on an explicit Dispose call, so managed components are released
        ' then and skipped on the finalizer path.
        If Disposing Then
            ' components stays Nothing when the designer created no component that needs the
            ' container.
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        ' The base call runs in both paths, so the form's own handle and child controls are
        ' released even when Disposing is False.
        MyBase.Dispose(Disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Unlike the other controls, the tooltip has no WithEvents, so no Handles clause can bind to
    ''' its events.
    ''' </summary>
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
    Public WithEvents Consignes As System.Windows.Forms.TextBox
    Public WithEvents theme As System.Windows.Forms.TextBox
    Public WithEvents aff As System.Windows.Forms.TextBox
    Public WithEvents Accueil As System.Windows.Forms.TextBox
    Public WithEvents Entree As System.Windows.Forms.Button
    Public WithEvents nj As System.Windows.Forms.TextBox
    Public WithEvents Ecran As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' The check boxes are Friend, so they are visible only inside this assembly, while the other
    ''' controls are Public.
    ''' </summary>
    Friend WithEvents Check1 As System.Windows.Forms.CheckBox
    Friend WithEvents Check2 As System.Windows.Forms.CheckBox
    Friend WithEvents Check3 As System.Windows.Forms.CheckBox
    Friend WithEvents Check4 As System.Windows.Forms.CheckBox
    Friend WithEvents Check5 As System.Windows.Forms.CheckBox
    Friend WithEvents Check6 As System.Windows.Forms.CheckBox
    Friend WithEvents Check7 As System.Windows.Forms.CheckBox

    ''' <summary>
    ''' Dim at class level makes these fields private instance state, kept between event handlers
    ''' for the form's lifetime.
    ''' </summary>
    Dim style As MsgBoxStyle
    Dim reponse As MsgBoxResult
    Dim titre As String
    Dim joueur As String
    Dim motchoisi As String
    Dim motvide As String
    Dim msge As String
    Dim Msg1 As String
    Dim MsgLb3 As String
    Dim MsgFinal As String
    Dim Rubrique As String
    Dim Lettre As String
    Dim V1 As String
    Dim V2 As String
    ''' <summary>
    ''' Short holds 16-bit values, from -32768 to 32767.
    ''' </summary>
    Dim Nb As Short
    Dim choix As Short
    Dim lmc As Short
    Dim nbe As Short
    Dim bc As Short
    Dim ix As Short
#Region "TFI, Progr. VB6 chap. 6.16 - 12, utilisation des fonctions"
    '
    'Déclarations et constantes pour les bruitages
    '
    Const SND_APPLICATION As Integer = &H80
    ''' <summary>
    ''' These are bit flags combined with Or into uFlags; for example, SND_FILENAME Or SND_ASYNC
    ''' gives &amp;H20001.
    ''' </summary>
    Const SND_ALIAS As Integer = &H10000
    ''' <summary>
    ''' &amp;H110000 equals SND_ALIAS (&amp;H10000) Or &amp;H100000, so it includes the alias bit.
    ''' </summary>
    Const SND_ALIAS_ID As Integer = &H110000
    Const SND_ASYNC As Integer = &H1
    Const SND_FILENAME As Integer = &H20000
    Const SND_LOOP As Integer = &H8
    Const SND_MEMORY As Integer = &H4
    Const SND_NODEFAULT As Integer = &H2
    Const SND_NOSTOP As Integer = &H10
    Const SND_NOWAIT As Integer = &H2000
    Const SND_PURGE As Integer = &H40
    ''' <summary>
    ''' &amp;H40004 includes the SND_MEMORY bit &amp;H4.
    ''' </summary>
    Const SND_RESOURCE As Integer = &H40004
    ''' <summary>
    ''' SND_SYNC is zero and adds no bit; playback is synchronous whenever SND_ASYNC is left out.
    ''' </summary>
    Const SND_SYNC As Integer = &H0
    ''' <summary>
    ''' The ANSI entry point PlaySoundA is used, so MarshalAs LPStr passes the name as a
    ''' null-terminated ANSI string; a nonzero result means success.
    ''' </summary>
    Private Declare Function PlaySound Lib "winmm.dll" Alias "PlaySoundA" (<MarshalAs(UnmanagedType.LPStr)> ByVal lpszSoundName As String, ByVal hModule As Integer, ByVal uFlags As Integer) As Integer
#End Region

End Class
End Namespace
