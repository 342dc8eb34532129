' Drives the main radio window: a Windows Media Player control plays the station chosen from a
' playlist ListView, and several timers poll the player to refresh status, elapsed time, metadata,
' error blinking and keyboard volume. The playlist is kept in WebradioS.cfg in the working
' directory. ListViewSave rewrites that file after every drop, rename, delete or clear, and
' ListViewLoad reads the same ";;" format back. Starting a station by double-click or Enter sets
' the player URL, the status labels and the Pause captions, then stores URL and labels in
' My.Settings. The Play/Pause caption is shared state: "Pause" means playing, and the metadata and
' connection timers key off it.
Imports System.Runtime.InteropServices
Imports System.IO
Imports System.Text


Partial Public Class WebradioS
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shows the usage help as an information message box and has no other effect.
    ''' </summary>
    Private Sub Hilfe_Menü_Passwortabfrage_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Hilfe_Menü_Passwortabfrage.MouseClick
        MsgBox("Wichtig! Drücke auf den gelben Pfeil der nach links oben zeigt um Zugang zu den anderen Optionen zu bekommen." & vbCrLf &
               "Drücke nochmal auf den gelben Pfeil der nach rechts unten zeigt um WebradioS wieder zu verkleinern." & vbCrLf &
               "Webradiosender funktionieren nur dann, wenn ein Externer Link in der Playliste eingefügt wurde." & vbCrLf & vbCrLf &
               "Folgende Linktypendungen werden unterstützt:" & vbCrLf &
               "mp3, m3u, asx, Ports zb. :8000, fm, php, bei manchen Links auch der name des Radiosenders und vielleicht auch mehr." & vbCrLf & vbCrLf &
               "Tips:" & vbCrLf &
               "Man kann mit Taste Return/Enter in der Kommandozeile drücken um ein Link zur Playliste zu schicken." & vbCrLf &
               "Es ist dabei völlig egal ob http:// mit in die Kommandozeile eingefügt wurde oder nicht, sobald dieser Link in die Playliste kommt wird das http:// trotzdem nur 1x eingefügt." & vbCrLf &
               "Du kannst auch ein ein Link in die Box reinziehen, allerdings sollte das kein Webradiosender sein, wird es nicht gestartet und es kommt zu eine Error Message" & vbCrLf &
               "Bei fragen oder problemen bitte an mich wenden EMAIL-ADRESSE *radiohilfe@mail.example* oder über SKYPE *RadioHelfer*." & vbCrLf & vbCrLf &
               "Solange WebradioS nicht in Tray oder minimierten Modus ist kann die Lautstärke mit + und - reguliert werden." & vbCrLf &
               "Die Rote und Grüne Kontrollampe wurden hinzugefügt. Wenn ein Sender nicht geht blinkt die Rote Lampe." & vbCrLf &
               "Wenn du zu einen Radio Sender wechselst blinkt die Grüne Lampe dabei kurz auf so zu sagen zum einladen." & vbCrLf & vbCrLf & vbCrLf & vbCrLf & vbCrLf &
               "Final v2.04 am 02.11.2017 release by Max Mustermann. ((Alte Version Finale v1.30 by Max Mustermann 06.04.2013.))", MsgBoxStyle.Information, "Hilfe")
    End Sub

    ''' <summary>
    ''' Saves the player URL and the status text to settings Save2 and Save3 and removes the tray
    ''' icon so it does not linger in the notification area. End then stops the process at once,
    ''' without raising the form's closing events.
    ''' </summary>
    Private Sub Programm_Ende_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Programm_Ende.Click
        My.Settings.Save2 = AxRadioPlayer1.URL
        My.Settings.Save3 = Auslesen1.Text
        My.Settings.Save()
        System_Tray.Dispose()
        End
    End Sub

    Private Sub TextBoxCleaner_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxCleaner.Click
        TextBox1.Clear()
    End Sub

    Private Sub Spende_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Spende.Click
        ' Plays the file at Path in the background. Path is the same field that Button34_Click
        ' saves the capture recording to, and the Audio.Stop call there ends this playback.
        My.Computer.Audio.Play(Path, AudioPlayMode.Background)
    End Sub

    Private Sub PayPalSpende_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PayPalSpende.Click
        Try
            ' Any failure to launch the browser is swallowed, so the click then simply does
            ' nothing.
            Process.Start("https://www.paypal-deutschland.de/privatkunden/paypal-im-einsatz.html")
        Catch ex As Exception
        End Try
    End Sub

    Private Sub AxRadioPlayer1_MediaError(ByVal sender As Object, ByVal e As AxWMPLib._WMPOCXEvents_MediaErrorEvent) Handles AxRadioPlayer1.MediaError
        ' The text is set only while the label is hidden, so repeated MediaError events do not
        ' reset it. Timer_Fehler_Auslesen then makes it blink.
        If ErrorAuslesen.Visible = False Then
            ErrorAuslesen.Visible = True
            ErrorAuslesen.Text = "WebradioS kann nicht verbinden!" & vbCrLf & "                 ERROR!!!"
            ErrorAuslesen.ForeColor = Color.Red
        End If
    End Sub

    Private Sub Timer_Fehler_Auslesen_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer_Fehler_Auslesen.Tick
        ' Alternates the error label between red and black on each tick, so it blinks. Only the
        ' red-to-black branch checks visibility. Ende cycles between black and cyan the same way,
        ' and a label in any other color is left unchanged.
        If ErrorAuslesen.ForeColor = Color.Red And ErrorAuslesen.Visible = True Then
            ErrorAuslesen.ForeColor = Color.Black
        ElseIf ErrorAuslesen.ForeColor = Color.Black Then
            ErrorAuslesen.ForeColor = Color.Red
        End If
        If Ende.ForeColor = Color.Black Then
            Ende.ForeColor = Color.Cyan
        ElseIf Ende.ForeColor = Color.Cyan Then
            Ende.ForeColor = Color.Black
        End If
    End Sub


    ''' <summary>
    ''' Returns 1 when pinging the player's current URL does not throw and 0 when it does. The
    ''' Boolean result of Ping is not checked, so only an exception yields 0. With no As clause the
    ''' result is an Object.
    ''' </summary>
    Function TestInetConnection()
        Try
            My.Computer.Network.Ping(AxRadioPlayer1.URL)
            Return 1
        Catch ex As Exception
            Return 0
        End Try
    End Function


    Private Sub AxRadioPlayer1_Enter(ByVal sender As Object, ByVal e As System.EventArgs)
        AxRadioPlayer1.URL = TestInetConnection()
    End Sub

    'Mini Minimieren und zurück verändern
    Private Sub Schalter_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Schalter_Button.Click

        Schalter_Button.BackgroundImage = Nothing


        ' Only the exact large size 779×588 switches to the small 410×185 layout and moves the
        ' help link to 132,93. Any other size, including the small one, restores the large size.
        If Me.Width = 779 And Me.Height = 588 Then
            Schalter_Button.BackgroundImage = My.Resources.Pfeil_links_oben

            Me.Width = 410
            Me.Height = 185

            Hilfe_Menü_Passwortabfrage.Left = 132
            Hilfe_Menü_Passwortabfrage.Top = 93
        Else
            Schalter_Button.BackgroundImage = My.Resources.Pfeil_rechts_unten
            Me.Width = 779
            Me.Height = 588
        End If

        ' Pulls the resized window back inside the primary screen's working area. For example, a
        ' small window at Left 1800 on a 1920-wide working area that grows to width 779 would end
        ' at Right 2579, so Left becomes 1920 - 779 = 1141.
        If Me.Left < 0 Then Me.Left = 0
        If Me.Right > Screen.PrimaryScreen.WorkingArea.Right Then Me.Left = Screen.PrimaryScreen.WorkingArea.Width - Me.Width
        If Me.Top < 0 Then Me.Top = 0
        If Me.Bottom > Screen.PrimaryScreen.WorkingArea.Bottom Then Me.Top = Screen.PrimaryScreen.WorkingArea.Height - Me.Height
    End Sub

    ''' <summary>
    ''' Docks the RadioplayerInformationen window 412 pixels left of this form with the same top
    ''' edge, and moves nothing while this form is hidden. It is called on every move and after that
    ''' window is toggled.
    ''' </summary>
    Sub FormPositionen()
        If Me.Visible = True Then

            RadioplayerInformationen.Left = Me.Left - 412
            RadioplayerInformationen.Top = Me.Top
        End If
    End Sub

    ''' <summary>
    ''' Setting Left or Top here raises LocationChanged again. On that nested call the window is
    ''' already inside the working area, so nothing changes and the recursion stops after one level.
    ''' </summary>
    Private Sub WebradioS_LocationChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.LocationChanged
        Call FormPositionen()

        If Me.Left < 0 Then Me.Left = 0
        If Me.Right > Screen.PrimaryScreen.WorkingArea.Right Then Me.Left = Screen.PrimaryScreen.WorkingArea.Width - Me.Width
        If Me.Top < 0 Then Me.Top = 0
        If Me.Bottom > Screen.PrimaryScreen.WorkingArea.Bottom Then Me.Top = Screen.PrimaryScreen.WorkingArea.Height - Me.Height


    End Sub

    ''' <summary>
    ''' Keeps the player volume and the percent label in step with the slider when it is dragged
    ''' with the mouse.
    ''' </summary>
    Private Sub TrackBar1_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar1.Scroll
        AxRadioPlayer1.settings.volume = TrackBar1.Value
        Trackbarmessung.Text = TrackBar1.Value & "%"
    End Sub

    'Volumenkontrolle
    Private Sub LautstärkeTimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LautstärkeTimer.Tick
        ' Numpad plus raises the slider by one per tick until Maximum. The volume assigned inside
        ' the branch still holds the old value, and the assignment after both blocks applies the
        ' new one.
        If Not TrackBar1.Value = TrackBar1.Maximum Then ' Maximaler Wert setzen
            If GetKeyPress(Keys.Add) Then ' Taste
                AxRadioPlayer1.settings.volume = TrackBar1.Value
                TrackBar1.Value += 1
                Trackbarmessung.Text = TrackBar1.Value & "%"  'Bei Trackbar zur aktuellen Wert hinzufügen
            End If
        End If

        ' Numpad minus lowers the slider by one per tick down to Minimum. Holding both keys in one
        ' tick adds one and then removes one, leaving the value unchanged.
        If Not TrackBar1.Value = TrackBar1.Minimum Then ' Minimaler Wert zurück Setzen
            If GetKeyPress(Keys.Subtract) Then ' Taste
                AxRadioPlayer1.settings.volume = TrackBar1.Value
                TrackBar1.Value -= 1
                Trackbarmessung.Text = TrackBar1.Value & "%"  'Bei Trackbar zum aktuellen Wert subtrahieren
            End If
        End If

        ' Aktuelle Werte anzeigen
        AxRadioPlayer1.settings.volume = TrackBar1.Value
        Trackbarmessung.Text = TrackBar1.Value & "%"

        ' Colors the percent label by band: 0–24 red, 25–49 orange, 50–74 gold, 75–100 lime. For
        ' example, 60% matches only the third loop and turns gold. The comparison is on the text,
        ' so a value outside 0–100 keeps the previous color.
        For i = 0 To 24
            If Trackbarmessung.Text = i & "%" Then
                Trackbarmessung.ForeColor = Color.Red
                Trackbarmessung.Text = TrackBar1.Value & "%"
            End If
        Next i

        For i = 25 To 49
            If Trackbarmessung.Text = i & "%" Then
                Trackbarmessung.ForeColor = Color.Orange
                Trackbarmessung.Text = TrackBar1.Value & "%"
            End If
        Next i

        For i = 50 To 74
            If Trackbarmessung.Text = i & "%" Then
                Trackbarmessung.ForeColor = Color.Gold
                Trackbarmessung.Text = TrackBar1.Value & "%"
            End If
        Next i

        For i = 75 To 100
            If Trackbarmessung.Text = i & "%" Then
                Trackbarmessung.ForeColor = Color.Lime
                Trackbarmessung.Text = TrackBar1.Value & "%"
            End If

        Next i

    End Sub

    ''' <summary>
    ''' Writes Text plus a line break to Text_File, appending when Append_Text is True and
    ''' overwriting otherwise. Any failure is rethrown as a plain Exception carrying only the
    ''' message, so the function never returns False.
    ''' </summary>
    Private Function Write_Text_To_File(ByVal Text_File As String, ByVal Text As String, ByVal Append_Text As Boolean, Optional ByVal Encoding As System.Text.Encoding = Nothing) As Boolean
        Try
            If Encoding Is Nothing Then
                Encoding = System.Text.Encoding.Default
            End If

            Using Writer As New StreamWriter(Text_File, Append_Text, Encoding)
                Writer.WriteLine(Text)
            End Using
            Write_Text_To_File = True
        Catch e As Exception
            Throw New Exception(e.Message)
        End Try
    End Function

    Private Sub PlayStopRadioTimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PlayStopRadioTimer.Tick

        ' Label9 holds the player status between line breaks. LadekontrollTimer_Tick later
        ' searches it for "Pufferung" to detect buffering.
        Radiostatus = vbCrLf & AxRadioPlayer1.status & vbCrLf
        Label9.Text = Radiostatus

        ' TimeSpan.ToString adds fractional seconds when they are not zero. For example, 65.5 s
        ' gives "00:01:05.5000000", which the line below cuts to "00:01:05". The dot after a day
        ' count, as in "1.00:01:05", stands before the first colon and stays.
        Label10.Text = TimeSpan.FromSeconds(AxRadioPlayer1.Ctlcontrols.currentPosition).ToString

        ' InStrRev and InStr give 1-based positions while Remove takes a 0-based index, so
        ' Remove(pos - 1) cuts from the dot itself. In "00:01:05.5000000" the dot is at position
        ' 9, and Remove(8) leaves "00:01:05".
        If InStrRev(Label10.Text, ".") > InStr(Label10.Text, ":") Then
            Label10.Text = Label10.Text.Remove(InStrRev(Label10.Text, ".") - 1)
        End If

        ' The Pause key toggles playback through the Play/Pause button's own click handler, then
        ' stores both status labels in settings.
        If GetKeyPress(Keys.Pause) Then
            Play_Stop_Musikplay.PerformClick()
            My.Settings.Save3 = Auslesen1.Text
            My.Settings.Save4 = Auslesen2.Text
            My.Settings.Save()
            My.Settings.Reload()

        End If

        If ShowInTaskbar = True And WindowState = FormWindowState.Normal Then  'Diebe Funktion sorgt dafür das man die Lautstärke regeln kann sofern Sichtbar und kann zb wärende von anderen Anwendungen nicht verstellt werden
            LautstärkeTimer.Enabled = True
        Else
            LautstärkeTimer.Enabled = False

        End If

    End Sub

    'Aktuallisiert die Data und stellt sie nach Bedarf zur Verfügung
    Private Sub Timer3_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer3.Tick
        ' An empty status or the prompt text means no station is chosen. Playback stops, and the
        ' button shows Play and stays disabled until a station is started.
        If Auslesen1.Text = "" Or Auslesen1.Text = "Bitte zuerst ein Radiosender auswählen zum Starten!!!" Then
            AxRadioPlayer1.Ctlcontrols.stop()
            Play_Stop_Musikplay.Text = "Play"
            Play_Stop_Musikplay.Enabled = False
            Play_Stop_Musikplay.BackColor = Color.Green
            Auslesen1.ForeColor = Color.Red
            ErrorAuslesen.Text = "Radiosender bitte auswählen!"
            ErrorAuslesen.Visible = True

        Else
            If Auslesen1.Text <> "" Or Auslesen1.Text <> "Bitte zuerst ein Radiosender auswählen zum Starten!!!" Then
                Play_Stop_Musikplay.Enabled = True
                ' Only the prompt is cleared, so a connection error stays readable.
                If ErrorAuslesen.Text = "Radiosender bitte auswählen!" Then ErrorAuslesen.Text = ""
            End If

        End If

        ' Forces the player out of full-screen on every tick, so full-screen never lasts longer
        ' than one timer interval.
        If AxRadioPlayer1.fullScreen = True Then AxRadioPlayer1.fullScreen = False
    End Sub

    Private Sub Button33_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button33.Click
        'Recordersound
        Dim Befehl As String
        ' Both MCI sequences open a new waveaudio device under its own alias and start recording,
        ' so two recordings run side by side until Button34 stops them. The button pair is toggled
        ' so only the matching action is available.
        rs = New String(" "c, 0)

        Befehl = "Open New Type waveaudio Alias capture"
        mciSendString(Befehl, rs, 0, cb)
        Befehl = "record capture"
        mciSendString(Befehl, rs, 0, cb)

        'Einfacherrecorder
        Befehl = "open new Type waveaudio Alias recsound"
        mciSendString(Befehl, "", 0, 0)
        Befehl = "record recsound"
        mciSendString(Befehl, "", 0, 0)

        Button33.Enabled = False
        Button34.Enabled = True

    End Sub

    Private Sub Button34_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button34.Click
        'Recordersound
        Dim Befehl As String
        ' Stops, saves to Path and closes the capture device, in that order. Save needs the alias
        ' still open, and closing frees the alias so Button33 can open it again under the same
        ' name.
        Befehl = "Stop capture" 'And record anhalten
        mciSendString(Befehl, rs, 0, cb)

        Befehl = "save capture " & Path
        mciSendString(Befehl, rs, 0, cb)

        'Dateiname zb.: "capture.mp3" "capture.wav" je nach bedarf
        Befehl = "Close capture"
        mciSendString(Befehl, rs, 0, cb)

        Button1.Enabled = True
        Button2.Enabled = False
        Button3.Enabled = True

        'Einfacheraufnamespeichern
        Befehl = "save recsound aufnahme.wav"
        ' The second recording is saved under the fixed name aufnahme.wav, relative to the current
        ' working directory.
        mciSendString(Befehl, "", 0, 0)
        Befehl = "close recsound"
        mciSendString(Befehl, "", 0, 0)

        ' Stops any background sound started by Spende_Click.
        My.Computer.Audio.Stop()

        Button34.Enabled = False
        Button33.Enabled = True
    End Sub

    ' Die ListView Datei Speichern
    Public Sub ListViewSave(ByRef LstVw As ListView, ByVal Path As String)
        ' Each row is written as the item text followed by every subitem, with ";;" after each
        ' piece. SubItems(0) is the item itself, so a two-column row becomes "Name;;Name;;Link;;"
        ' and the name appears twice. On any failure a message is shown and the list is left as it
        ' was.
        Try
            Dim s As New System.Text.StringBuilder
            For I As Integer = 0 To LstVw.Items.Count - 1
                s.Append(LstVw.Items(I).Text & ";;")
                For J As Integer = 0 To LstVw.Items(I).SubItems.Count - 1
                    s.Append(LstVw.Items(I).SubItems(J).Text & ";;")
                Next J
                s.Append(vbCrLf)
            Next I
            ' Deleting the file first makes AppendAllText produce a fresh file instead of adding
            ' to the old playlist.
            If File.Exists(Path) Then File.Delete(Path)
            File.AppendAllText(Path, s.ToString, System.Text.Encoding.Default)
        Catch ex As Exception
            ListView1.Enabled = False
            MsgBox("Speichern nicht möglich da sich in der Startup_Manager_Datei.cfg ungültige Pfade oder Dateien befinden.", MsgBoxStyle.Critical)
            ListView1.Enabled = True
        End Try
    End Sub

    'Die ListView Datei laden bzw einlesen
    Public Function ListViewLoad(ByRef LstVw As ListView, ByVal Path As String)
        Dim Str, Arr() As String
        Dim LstItm As ListViewItem
        ' i is the column count, which sets how many fields after the first two are read per line.
        Dim i As Integer = LstVw.Columns.Count
        FileOpen(1, Path, OpenMode.Input, OpenAccess.Default)
        ' Finally closes file number 1 also when a short line makes the split below fail.
        Try
            With LstVw.Items
                Do Until EOF(1)
                    Str = LineInput(1)
                    ' "Name;;Name;;Link;;" splits into Name, Name, Link and an empty last piece.
                    ' Arr(0) becomes the text and Arr(1) the image key, and with two columns the
                    ' loop adds only Arr(2), the link, as subitem 1. A line with too few pieces
                    ' throws out of the function, and rows already read stay in the list.
                    Arr = Split(Str, ";;")
                    LstItm = .Add(Arr(0), Arr(1))
                    For N = 2 To i
                        LstItm.SubItems.Add(Arr(N))
                    Next N
                Loop
            End With
        Finally
            FileClose(1)
        End Try
        ' Returns the same ListView that was passed in, typed as Object because the function has
        ' no As clause.
        Return LstVw
    End Function

    Private Sub ListView1_DragDrop(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles ListView1.DragDrop
        Dim LstItm As ListViewItem
        Dim Link As String

        ' Dropped text becomes both the display name and the link of a new row. Setting Sorting to
        ' Ascending re-sorts the list, and the playlist file is rewritten right away.
        Link = e.Data.GetData(DataFormats.Text)
        LstItm = ListView1.Items.Add(Link)
        LstItm.SubItems.Add(Link)
        LstItm = Nothing

        ListView1.Sorting = Windows.Forms.SortOrder.Ascending

        ListViewSave(ListView1, "WebradioS.cfg")

        ' Autogrösse is a one-shot flag: Autogrösseanpassen fits column 0 to its content only
        ' while the flag is set, then clears it. That is why callers set the flag just before
        ' calling.
        Autogrösse = True : Autogrösseanpassen()
    End Sub

    Private Sub ListView1_DragEnter(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles ListView1.DragEnter
        ' Only text data is accepted. Other drags keep no drop effect, so DragDrop is not raised
        ' for them.
        If e.Data.GetDataPresent(DataFormats.Text) Then
            e.Effect = DragDropEffects.Link
        End If
    End Sub

    Private Sub Autogrösseanpassen()
        If Autogrösse = True Then
            ListView1.Columns(0).AutoResize(System.Windows.Forms.ColumnHeaderAutoResizeStyle.ColumnContent)
            Autogrösse = False
        End If
    End Sub

    Private Sub ListView1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListView1.SelectedIndexChanged
        ' Selecting a row copies its link (subitem 1) into RadioLinkReader, which the start
        ' handlers play, and into the command line box.
        If ListView1.Items.Count > 0 Then
            If ListView1.SelectedIndices.Count > 0 Then
                RadioLinkReader.Text = ListView1.SelectedItems(0).SubItems(1).Text
                TextBox1.Text = ListView1.SelectedItems(0).SubItems(1).Text
            End If
        End If
    End Sub

    Private Sub ListView1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ListView1.KeyDown
        ' e.Control is a Boolean that converts to -1 when True and 0 when False, and -1 And
        ' KeyCode yields KeyCode. The cases therefore match only with Ctrl held: Ctrl+F1 renames
        ' the selected row, and Ctrl+F2 cycles Details, LargeIcon, Tile.
        Select Case e.Control And e.KeyCode

            Case Keys.F1
                If ListView1.Items.Count > 0 Then
                    If ListView1.SelectedIndices.Count > 0 Then
                        ' The rename flag stops the Enter that confirms the new name from starting
                        ' the station in KeyUp. Autogrösse is set here, but the column is fitted
                        ' only after that Enter.
                        ListView1.SelectedItems(0).BeginEdit() : ByRenameStartblocker = True : Autogrösse = True
                    End If
                End If

            Case Keys.F2
                If ListView1.View = View.Details Then
                    ListView1.View = View.LargeIcon
                ElseIf ListView1.View = View.LargeIcon Then
                    ListView1.View = View.Tile
                ElseIf ListView1.View = View.Tile Then
                    ListView1.View = View.Details
                End If

        End Select

        ' Enter during a rename re-sorts the list so the renamed row moves to its place.
        If e.KeyCode = Keys.Enter And ByRenameStartblocker = True Then
            ListView1.Sorting = Windows.Forms.SortOrder.Ascending
        End If
    End Sub

    Private Sub ListView1_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ListView1.KeyUp


        Try
            ' Enter starts the selected station only when Auslesen2 is gold and no rename is
            ' pending. It sets the same URL, labels and Pause captions as a double-click.
            If e.KeyCode = Keys.Enter And Auslesen2.ForeColor = Color.Gold And ByRenameStartblocker = False Then

                ErrorAuslesen.Visible = False
                AxRadioPlayer1.URL = RadioLinkReader.Text
                Auslesen2.Text = ListView1.SelectedItems(0).SubItems(0).Text
                Auslesen1.ForeColor = Color.Lime
                Auslesen1.Text = "Das Webradio empfängt gerade den Radiosender" & " " & ListView1.SelectedItems(0).SubItems(0).Text
                Play_Stop_Musikplay.BackColor = Color.Red
                PlayStopToolStripMenuItem.BackColor = Color.Red
                Play_Stop_Musikplay.ForeColor = Color.Gold
                PlayStopToolStripMenuItem.ForeColor = Color.Cyan
                Play_Stop_Musikplay.Text = "Pause"
                PlayStopToolStripMenuItem.Text = "Pause"
            End If

            ' These settings are saved on every key release, not only on Enter. With no selected
            ' row, SelectedItems(0) throws and the empty Catch swallows it, so the command line
            ' box is left unchanged.
            My.Settings.Save2 = AxRadioPlayer1.URL
            My.Settings.Save3 = Auslesen1.Text
            My.Settings.Save4 = Auslesen2.Text
            My.Settings.Save()
            My.Settings.Reload()

            TextBox1.Text = ListView1.SelectedItems(0).SubItems(1).Text

        Catch ex As Exception
        End Try
        ' The Enter that ends a rename saves the new name and clears the rename flag, so the next
        ' Enter can start a station. It then fits the name column.
        If e.KeyCode = Keys.Enter Then
            If ByRenameStartblocker = True Then
                ListViewSave(ListView1, "WebradioS.cfg")
                ByRenameStartblocker = False : Autogrösse = True : Autogrösseanpassen()
            End If
        End If

        If e.KeyCode = Keys.Delete Then

            ' Delete removes every selected row, then rewrites the playlist file and refits column
            ' 0.
            For Each ListItem As ListViewItem In ListView1.SelectedItems
                ListItem.Remove()
            Next
            ListViewSave(ListView1, "WebradioS.cfg")
            Autogrösse = True : Autogrösseanpassen()
        End If

    End Sub

    Private Sub ListView1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListView1.DoubleClick
        If RadioLinkReader.Text <> "http://" Then

            ErrorAuslesen.Visible = False
            AxRadioPlayer1.URL = RadioLinkReader.Text
            Auslesen2.Text = ListView1.SelectedItems(0).SubItems(0).Text
            Auslesen1.ForeColor = Color.Lime
            Auslesen1.Text = "Das Webradio empfängt gerade den Radiosender" & " " & ListView1.SelectedItems(0).SubItems(0).Text
            Play_Stop_Musikplay.BackColor = Color.Red
            PlayStopToolStripMenuItem.BackColor = Color.Red
            Play_Stop_Musikplay.ForeColor = Color.Gold
            PlayStopToolStripMenuItem.ForeColor = Color.Cyan
            Play_Stop_Musikplay.Text = "Pause"
            PlayStopToolStripMenuItem.Text = "Pause"

            My.Settings.Save2 = AxRadioPlayer1.URL
            My.Settings.Save3 = Auslesen1.Text
            My.Settings.Save4 = Auslesen2.Text
            My.Settings.Save()
            My.Settings.Reload()

            TextBox1.Text = ListView1.SelectedItems(0).SubItems(1).Text
        End If
    End Sub


    'Alles sichern und beenden
    Private Sub Ende_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ende.Click
        ' Same shutdown as Programm_Ende_Click: saves URL and status text, removes the tray icon,
        ' then End stops the process.
        My.Settings.Save2 = AxRadioPlayer1.URL
        My.Settings.Save3 = Auslesen1.Text
        My.Settings.Save()
        System_Tray.Dispose()
        End

    End Sub

    Private Sub Alle_Links_Löschen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Alle_Links_Löschen.Click
        Dim Antwort As Integer
        ' Only OK clears the list and writes an empty playlist file. Cancel leaves both untouched.
        Antwort = MsgBox("Achtung, du bist gerade dabei die sämtliche Liste zu leeren. Willst du das wirklich tun? Einmal ausgeführt ist dies nicht wiederherstellbar.", MsgBoxStyle.OkCancel + MsgBoxStyle.Exclamation)

        Select Case Antwort
            Case MsgBoxResult.Ok
                ListView1.Items.Clear()
                ListViewSave(ListView1, "WebradioS.cfg")
            Case MsgBoxResult.Cancel
        End Select

    End Sub

    Private Sub WebRadioPfad_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WebRadioPfad.Click
        ' Opens the current working directory in the shell, which is where WebradioS.cfg and
        ' aufnahme.wav are written.
        Process.Start(".")
    End Sub

    Private Sub Webradio()
        'name hier falls keine weiteren angaben vorhanden als Ersatz der fehlenden infos namen

        If InStr(AxRadioPlayer1.status, "Wiedergabe von") Then
            ' Metadata is gathered only while the status contains "Wiedergabe von", because
            ' InStr's nonzero position counts as True. Bitrate passes through Val and is divided
            ' by 1000, so "128000" shows as 128 kbps and a missing value gives 0.
            Radioinformation = "Artist: " & AxRadioPlayer1.currentMedia.getItemInfo("Artist") & vbCrLf & "Title: " & AxRadioPlayer1.currentMedia.getItemInfo("Title") & vbCrLf & "Genre: " & AxRadioPlayer1.currentMedia.getItemInfo("WM/Genre") & vbCrLf & "Name: " & AxRadioPlayer1.currentMedia.getItemInfo("Name") & vbCrLf & "Author: " & AxRadioPlayer1.currentMedia.getItemInfo("author") & vbCrLf & "Album: " & AxRadioPlayer1.currentMedia.getItemInfo("Album") & vbCrLf & "Copyright: " & AxRadioPlayer1.currentMedia.getItemInfo("copyright") & vbCrLf & "Abstract: " & AxRadioPlayer1.currentMedia.getItemInfo("Abstract") & vbCrLf & "Bitrate: " & Val(AxRadioPlayer1.currentMedia.getItemInfo("Bitrate")) / 1000 & " " & "kbps" & vbCrLf & "Duration: " & AxRadioPlayer1.currentMedia.getItemInfo("duration")
        Else
            ' The empty string is what both timers below read as no metadata yet.
            Radioinformation = "" 'leerstellen weil überflüssig
        End If

    End Sub

    Private Sub InternetTimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InternetTimer.Tick

        ' NoInternet becomes 1 only when this timer ticks while playing and no metadata is
        ' present. LadekontrollTimer starts this timer on empty metadata and stops it once data
        ' arrives, so the flag is set only if data stays missing for a full interval.
        If NoInternet = 0 Then
            If Play_Stop_Musikplay.Text = "Pause" Then

                If Radioinformation.Length = 0 Then 'Länge der Radioinformation ist 0 
                    NoInternet = 1 '1 gleich Fehlermeldung
                End If
            End If
        End If

    End Sub

    Private Sub LadekontrollTimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LadekontrollTimer.Tick
        ' Refreshes Radioinformation first so both checks below see current metadata.
        Webradio()
        If Play_Stop_Musikplay.Text = "Pause" Then

            If Radioinformation.Length = 0 Then 'length Länge

                InternetTimer.Start()
                ' While the flag is set, Label7 toggles visibility on each tick and so blinks.
                If NoInternet = 1 Then 'InternetConncetionFail
                    If Label7.Visible = True Then

                        Label7.Visible = False

                    ElseIf Label7.Visible = False Then
                        Label7.Visible = True
                    End If
                End If

            ElseIf Radioinformation.Length > 0 Then 'length länge
                ' Once metadata arrives, the connection timer is stopped, the flag is cleared and
                ' Label7 stays visible.
                InternetTimer.Stop()
                If NoInternet = 1 Then
                    NoInternet = 0
                End If

                If Label7.Visible = False Then
                    Label7.Visible = True
                End If
            End If
        End If


        ' Any caption other than Play counts as active.
        If Play_Stop_Musikplay.Text <> "Play" Then 'STOP

            ' Upper-cases only the first character of the media name, so "radio one" compares as
            ' "Radio one". A refresh is triggered by a new name, by a change of the Play/Pause
            ' caption since the last refresh, or by buffering shown in Label9.
            If Label6.Text <> UCase(Mid(AxRadioPlayer1.currentMedia.name, 1, 1)) & Mid(AxRadioPlayer1.currentMedia.name, 2) Or PlayStop <> Play_Stop_Musikplay.Text Or InStr(Label9.Text, "Pufferung") Then

                'Problem "Pufferung für Radiosender ": siehe Funktion
                'Beim Laden eines Senders ist erst der Radiositenname verfügbar, dieser wird erst nach dem Laden des Bufferings angezeigt
                'Deshalb, und weil man auch sehen soll, daß der Sender ladet, wird er erneuert neben aktuellen Sendern angezeigt
                'Es wird überprüft, ob aktuell im Player ein anderer Sender geladen ist (aus irgendeinem Grund hat man zwei Sender in der Liste, die gleich heißen)
                'Oder ob die Playliste gestoppt wurde: Wir starten einen neuen Sender mit gleichem Namen
                'Oder wenn wir Pufferung einstellen: zurückstellen für zu buffernde Sender
                Label8.Visible = True
                Label6.Text = UCase(Mid(AxRadioPlayer1.currentMedia.name, 1, 1)) & Mid(AxRadioPlayer1.currentMedia.name, 2)
                ' Remembering the caption sends the next tick to the Else branch unless something
                ' changes again. Label8 therefore shows only on the tick after a change or during
                ' buffering.
                PlayStop = Play_Stop_Musikplay.Text
            Else
                Label8.Visible = False

            End If

        End If
    End Sub

    Private Sub Button35_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button35.Click

        ' Shows the information window when hidden and closes it when visible, then docks it
        ' beside this form.
        If RadioplayerInformationen.Visible = False Then
            RadioplayerInformationen.Show()

        ElseIf RadioplayerInformationen.Visible = True Then

            RadioplayerInformationen.Close()

        End If

        FormPositionen()

    End Sub

End Class
