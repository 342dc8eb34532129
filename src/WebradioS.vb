' Declares the fields of a Windows Forms window: its buttons, labels, text boxes, list view, track
' bar, tray icon with context menu and several timers, plus a few private state fields and two
' native Windows functions. Each control field is Friend WithEvents, so handlers attach through
' Handles clauses and follow the field when it is reassigned. The timers tick on the UI thread, so
' their handlers may touch these controls directly. The native declarations send text commands to
' the Windows Media Control Interface and poll key state outside normal key events.
Imports System.Runtime.InteropServices
Imports System.IO
Imports WMPLib
Imports System.Security
Imports System.Security.Cryptography
Imports System.Threading
Imports System.Media

<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class WebradioS
    Inherits System.Windows.Forms.Form

#Region " Vom Windows Form Designer generierter Code "

    'Die Komponentenverwaltung ist für den Windows Form-Designer erforderlich
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Controls declared WithEvents can be wired with Handles clauses; assigning a new control to
    ''' one of these fields detaches handlers from the old instance and attaches them to the new
    ''' one.
    ''' </summary>
    Friend WithEvents Auslesen1 As System.Windows.Forms.Label
    Friend WithEvents ErrorAuslesen As System.Windows.Forms.Label
    Friend WithEvents Hilfe_Menü_Passwortabfrage As System.Windows.Forms.Button
    Friend WithEvents Ende As System.Windows.Forms.Button
    Friend WithEvents Button17 As System.Windows.Forms.Button
    Friend WithEvents Minus As System.Windows.Forms.Button
    Friend WithEvents Plus As System.Windows.Forms.Button
    Friend WithEvents Button18 As System.Windows.Forms.Button
    Friend WithEvents Button16 As System.Windows.Forms.Button
    Friend WithEvents TrackBar1 As System.Windows.Forms.TrackBar
    Friend WithEvents Spende As System.Windows.Forms.Button
    Friend WithEvents PayPalSpende As System.Windows.Forms.Button
    Friend WithEvents Play_Stop_Musikplay As System.Windows.Forms.Button
    Friend WithEvents Meine_Version As System.Windows.Forms.Label
    Friend WithEvents Programm_Ende As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents TextBoxCleaner As System.Windows.Forms.Button
    Friend WithEvents Alle_Links_Löschen As System.Windows.Forms.Button
    Friend WithEvents Link_Hinzufügen As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Button15 As System.Windows.Forms.Button
    Friend WithEvents Button14 As System.Windows.Forms.Button
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Auslesen2 As System.Windows.Forms.Label
    ''' <summary>
    ''' Windows Forms timers raise Tick only while Enabled is True and only through the message
    ''' loop, so a handler that blocks also delays every other timer and UI event on this form.
    ''' </summary>
    Friend WithEvents Timer_Fehler_Auslesen As System.Windows.Forms.Timer
    Friend WithEvents Trackbarmessung As System.Windows.Forms.Label
    Friend WithEvents ToolStripContainer1 As System.Windows.Forms.ToolStripContainer
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents TechnoBaseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Radio7ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' The tray icon is shown only while it has an Icon and Visible is True, and it is separate
    ''' from the window, so hiding or minimizing the form leaves it in place.
    ''' </summary>
    Friend WithEvents System_Tray As System.Windows.Forms.NotifyIcon
    Friend WithEvents DanceTimeFMToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FanasticRadioToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Charivari98WürzburgToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LiveToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RadioGong1069WürzburgToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Kronehits90sDanceToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Energy90sToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Just90sToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RTLToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RadioHamburgToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents KronehitsGreatestHitsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents N_JoyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LifeRadioTirolToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RockAntenneToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MDRJumpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HappyFamilyRadioToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' Separators only divide the context menu visually and raise no click events, which is why
    ''' they keep generic names.
    ''' </summary>
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ÖffnenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents PlayStopToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SchließenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Button19 As System.Windows.Forms.Button
    Friend WithEvents Button20 As System.Windows.Forms.Button
    Friend WithEvents Button21 As System.Windows.Forms.Button
    Friend WithEvents Button22 As System.Windows.Forms.Button
    Friend WithEvents Button23 As System.Windows.Forms.Button
    Friend WithEvents Button24 As System.Windows.Forms.Button
    Friend WithEvents Button25 As System.Windows.Forms.Button
    Friend WithEvents Button26 As System.Windows.Forms.Button
    Friend WithEvents Button27 As System.Windows.Forms.Button
    Friend WithEvents Button28 As System.Windows.Forms.Button
    Friend WithEvents Button29 As System.Windows.Forms.Button
    Friend WithEvents Button30 As System.Windows.Forms.Button
    Friend WithEvents Button31 As System.Windows.Forms.Button
    Friend WithEvents Button32 As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Schalter_Button As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents LautstärkeTimer As System.Windows.Forms.Timer
    Friend WithEvents PlayStopRadioTimer As System.Windows.Forms.Timer
    Friend WithEvents Timer3 As System.Windows.Forms.Timer
    Friend WithEvents Button33 As System.Windows.Forms.Button
    Friend WithEvents Button34 As System.Windows.Forms.Button
    ''' <summary>
    ''' The RadioLinks header becomes a visible column only when the list view's View is set to
    ''' Details; in other views the item text is shown without it.
    ''' </summary>
    Friend WithEvents ListView1 As System.Windows.Forms.ListView
    Friend WithEvents RadioLinks As System.Windows.Forms.ColumnHeader
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents WebRadioPfad As System.Windows.Forms.Button
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents LadekontrollTimer As System.Windows.Forms.Timer
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Button35 As System.Windows.Forms.Button
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Button36 As System.Windows.Forms.Button
    Friend WithEvents InternetTimer As System.Windows.Forms.Timer

#End Region

    Private rs As String
    Private cb As Integer
    ''' <summary>
    ''' Starts as False until code in the class assigns it.
    ''' </summary>
    Private Pausestatus As Boolean
    ''' <summary>
    ''' Both string fields start as Nothing; Visual Basic's = operator treats Nothing as equal to
    ''' "", so comparisons against an empty string succeed before the first assignment.
    ''' </summary>
    Private PlayStop As String
    Private Radiostatus As String

    ''' <summary>
    ''' ANSI binding of the MCI command function: the first argument is a command string, and the
    ''' reply is written into the second argument, which must already hold at least uReturnLength
    ''' characters (for example a string of 128 spaces with a length of 128). Pass 0 as the callback
    ''' handle when no notify window is used. A return of 0 means success; any other value is an MCI
    ''' error code.
    ''' </summary>
    Private Declare Ansi Function mciSendString Lib "winmm.dll" Alias "mciSendStringA" (ByVal lpstrCommand As String, ByVal lpstrreturmstring As String, ByVal uReturnLength As Integer, ByVal hwndCallback As Integer) As Integer
    ''' <summary>
    ''' The alias maps to GetAsyncKeyState, which reads a key's state at call time from a
    ''' virtual-key code, whichever window has focus, so it can be polled from a timer without the
    ''' form receiving key events.
    ''' </summary>
    Private Declare Ansi Function GetKeyPress Lib "user32" Alias "GetAsyncKeyState" (ByVal key As Integer) As Integer
End Class
