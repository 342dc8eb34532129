' Plays internet radio streams through the media player control and keeps the Play/Pause button,
' its menu twin and the two status labels in step with each other. Auslesen1's text colour works
' as the shared playback state: lime while a stream is meant to play, yellow once stopped or
' paused, and the station buttons and both play handlers branch on it. The chosen stream address
' and label texts go into My.Settings, and WebradioS_Load reads the address back but starts
' stopped. Other handlers send the form to the tray on close, step the volume by 5, and add typed
' or dropped addresses to ListView1, rewriting WebradioS.cfg after each add.
Imports System.IO
Imports System.Runtime
Imports System.Security.Cryptography

Partial Public Class WebradioS
    Inherits System.Windows.Forms.Form

    ' Sendertasten erstellen
    Private Sub Button23_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button23.Click
        ' Konditionale Freigabe
        If Auslesen1.ForeColor = Color.Lime Or Auslesen1.ForeColor = Color.Yellow Or Auslesen1.ForeColor = Color.Red Then
            ' Reached only when Auslesen1 is lime, yellow or red. Red is not set by any method
            ' here. The branch puts both Play/Pause controls into the red "Pause" look and
            ' Auslesen1 back to lime, so the next Play_Stop_Musikplay click takes its stop path
            ' and the menu item its pause path.
            ErrorAuslesen.Visible = False
            ' Assigning URL hands the new stream to the player; no play call follows in this
            ' handler, yet the controls already show "Pause".
            AxRadioPlayer1.URL = "http://funkyhotmix.hotmixradio.com:80"
            Play_Stop_Musikplay.BackColor = System.Drawing.Color.Red
            PlayStopToolStripMenuItem.BackColor = System.Drawing.Color.Red
            Play_Stop_Musikplay.ForeColor = System.Drawing.Color.Gold
            PlayStopToolStripMenuItem.ForeColor = System.Drawing.Color.Cyan
            Play_Stop_Musikplay.Text = "Pause"
            PlayStopToolStripMenuItem.Text = "Pause"
            Auslesen1.ForeColor = System.Drawing.Color.Lime
            Auslesen1.Text = "Das Webradio empfängt gerade den Radiosender"
            Auslesen2.ForeColor = System.Drawing.Color.Gold
            Auslesen2.Text = "Hotmix Radio Funky."
        End If

        ' These writes run even when the colour check failed, and then they store whatever the
        ' form already showed. Save persists Save2 to Save4; WebradioS_Load later restores the URL
        ' from Save2, and Reload reads back the values just saved.
        My.Settings.Save2 = AxRadioPlayer1.URL
        My.Settings.Save3 = Auslesen1.Text
        My.Settings.Save4 = Auslesen2.Text
        My.Settings.Save()
        My.Settings.Reload()
    End Sub

    ''' <summary>
    ''' Same steps as Button23_Click, with its own stream address and station name in Auslesen2.
    ''' </summary>
    Private Sub Button24_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button24.Click
        If Auslesen1.ForeColor = Color.Lime Or Auslesen1.ForeColor = Color.Yellow Or Auslesen1.ForeColor = Color.Red Then
            ErrorAuslesen.Visible = False
            AxRadioPlayer1.URL = "http://webradio.gong971.de:8000"
            Play_Stop_Musikplay.BackColor = System.Drawing.Color.Red
            PlayStopToolStripMenuItem.BackColor = System.Drawing.Color.Red
            Play_Stop_Musikplay.ForeColor = System.Drawing.Color.Gold
            PlayStopToolStripMenuItem.ForeColor = System.Drawing.Color.Cyan
            Play_Stop_Musikplay.Text = "Pause"
            PlayStopToolStripMenuItem.Text = "Pause"
            Auslesen1.ForeColor = System.Drawing.Color.Lime
            Auslesen1.Text = "Das Webradio empfängt gerade den Radiosender"
            Auslesen2.ForeColor = System.Drawing.Color.Gold
            Auslesen2.Text = "Radio Gong 97.1."
        End If

        ' As in Button23_Click, the settings are stored whether or not the colour check passed.
        My.Settings.Save2 = AxRadioPlayer1.URL
        My.Settings.Save3 = Auslesen1.Text
        My.Settings.Save4 = Auslesen2.Text
        My.Settings.Save()
        My.Settings.Reload()

    End Sub

    ''' <summary>
    ''' Same pattern as Button23_Click: the colour check guards the switch, and the settings writes
    ''' below it run regardless.
    ''' </summary>
    Private Sub Button25_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button25.Click
        If Auslesen1.ForeColor = Color.Lime Or Auslesen1.ForeColor = Color.Yellow Or Auslesen1.ForeColor = Color.Red Then
            ErrorAuslesen.Visible = False
            AxRadioPlayer1.URL = "http://mp3.wunschradio.de/wunschradio-dance.mp3"
            Play_Stop_Musikplay.BackColor = System.Drawing.Color.Red
            PlayStopToolStripMenuItem.BackColor = System.Drawing.Color.Red
            Play_Stop_Musikplay.ForeColor = System.Drawing.Color.Gold
            PlayStopToolStripMenuItem.ForeColor = System.Drawing.Color.Cyan
            Play_Stop_Musikplay.Text = "Pause"
            PlayStopToolStripMenuItem.Text = "Pause"
            Auslesen1.ForeColor = System.Drawing.Color.Lime
            Auslesen1.Text = "Das Webradio empfängt gerade den Radiosender"
            Auslesen2.ForeColor = System.Drawing.Color.Gold
            Auslesen2.Text = "Wunschradio.fm Dance."
        End If

        My.Settings.Save2 = AxRadioPlayer1.URL
        My.Settings.Save3 = Auslesen1.Text
        My.Settings.Save4 = Auslesen2.Text
        My.Settings.Save()
        My.Settings.Reload()
    End Sub

    ''' <summary>
    ''' Same steps as Button23_Click; only the URL and the Auslesen2 text differ.
    ''' </summary>
    Private Sub Button26_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button26.Click
        If Auslesen1.ForeColor = Color.Lime Or Auslesen1.ForeColor = Color.Yellow Or Auslesen1.ForeColor = Color.Red Then
            ErrorAuslesen.Visible = False
            AxRadioPlayer1.URL = "http://hotmixradio80.hotmixradio.com:80"
            Play_Stop_Musikplay.BackColor = System.Drawing.Color.Red
            PlayStopToolStripMenuItem.BackColor = System.Drawing.Color.Red
            Play_Stop_Musikplay.ForeColor = System.Drawing.Color.Gold
            PlayStopToolStripMenuItem.ForeColor = System.Drawing.Color.Cyan
            Play_Stop_Musikplay.Text = "Pause"
            PlayStopToolStripMenuItem.Text = "Pause"
            Auslesen1.ForeColor = System.Drawing.Color.Lime
            Auslesen1.Text = "Das Webradio empfängt gerade den Radiosender"
            Auslesen2.ForeColor = System.Drawing.Color.Gold
            Auslesen2.Text = "Hotmix Radio Dance."
        End If

        My.Settings.Save2 = AxRadioPlayer1.URL
        My.Settings.Save3 = Auslesen1.Text
        My.Settings.Save4 = Auslesen2.Text
        My.Settings.Save()
        My.Settings.Reload()
    End Sub

    ''' <summary>
    ''' Same steps as Button23_Click. Pressing a station button while another stream plays simply
    ''' replaces the URL, because lime passes the check.
    ''' </summary>
    Private Sub Button27_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button27.Click
        If Auslesen1.ForeColor = Color.Lime Or Auslesen1.ForeColor = Color.Yellow Or Auslesen1.ForeColor = Color.Red Then
            ErrorAuslesen.Visible = False
            AxRadioPlayer1.URL = "http://stream.laut.fm:80/lifelandsstation"
            Play_Stop_Musikplay.BackColor = System.Drawing.Color.Red
            PlayStopToolStripMenuItem.BackColor = System.Drawing.Color.Red
            Play_Stop_Musikplay.ForeColor = System.Drawing.Color.Gold
            PlayStopToolStripMenuItem.ForeColor = System.Drawing.Color.Cyan
            Play_Stop_Musikplay.Text = "Pause"
            PlayStopToolStripMenuItem.Text = "Pause"
            Auslesen1.ForeColor = System.Drawing.Color.Lime
            Auslesen1.Text = "Das Webradio empfängt gerade den Radiosender"
            Auslesen2.ForeColor = System.Drawing.Color.Gold
            Auslesen2.Text = "Lifelandsstation."
        End If

        My.Settings.Save2 = AxRadioPlayer1.URL
        My.Settings.Save3 = Auslesen1.Text
        My.Settings.Save4 = Auslesen2.Text
        My.Settings.Save()
        My.Settings.Reload()
    End Sub

    ''' <summary>
    ''' Same steps as Button23_Click, with this button's stream and label.
    ''' </summary>
    Private Sub Button28_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button28.Click
        If Auslesen1.ForeColor = Color.Lime Or Auslesen1.ForeColor = Color.Yellow Or Auslesen1.ForeColor = Color.Red Then
            ErrorAuslesen.Visible = False
            AxRadioPlayer1.URL = "http://limit.fm:8000"
            Play_Stop_Musikplay.BackColor = System.Drawing.Color.Red
            PlayStopToolStripMenuItem.BackColor = System.Drawing.Color.Red
            Play_Stop_Musikplay.ForeColor = System.Drawing.Color.Gold
            PlayStopToolStripMenuItem.ForeColor = System.Drawing.Color.Cyan
            Play_Stop_Musikplay.Text = "Pause"
            PlayStopToolStripMenuItem.Text = "Pause"
            Auslesen1.ForeColor = System.Drawing.Color.Lime
            Auslesen1.Text = "Das Webradio empfängt gerade den Radiosender"
            Auslesen2.ForeColor = System.Drawing.Color.Gold
            Auslesen2.Text = "Limit.fm."
        End If

        My.Settings.Save2 = AxRadioPlayer1.URL
        My.Settings.Save3 = Auslesen1.Text
        My.Settings.Save4 = Auslesen2.Text
        My.Settings.Save()
        My.Settings.Reload()
    End Sub

    ''' <summary>
    ''' Same steps as Button23_Click; the address here is given as a plain host and port.
    ''' </summary>
    Private Sub Button29_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button29.Click
        If Auslesen1.ForeColor = Color.Lime Or Auslesen1.ForeColor = Color.Yellow Or Auslesen1.ForeColor = Color.Red Then
            ErrorAuslesen.Visible = False
            AxRadioPlayer1.URL = "http://178.77.76.9:8000"
            Play_Stop_Musikplay.BackColor = System.Drawing.Color.Red
            PlayStopToolStripMenuItem.BackColor = System.Drawing.Color.Red
            Play_Stop_Musikplay.ForeColor = System.Drawing.Color.Gold
            PlayStopToolStripMenuItem.ForeColor = System.Drawing.Color.Cyan
            Play_Stop_Musikplay.Text = "Pause"
            PlayStopToolStripMenuItem.Text = "Pause"
            Auslesen1.ForeColor = System.Drawing.Color.Lime
            Auslesen1.Text = "Das Webradio empfängt gerade den Radiosender"
            Auslesen2.ForeColor = System.Drawing.Color.Gold
            Auslesen2.Text = "RADIO fresh80s."
        End If

        My.Settings.Save2 = AxRadioPlayer1.URL
        My.Settings.Save3 = Auslesen1.Text
        My.Settings.Save4 = Auslesen2.Text
        My.Settings.Save()
        My.Settings.Reload()

    End Sub

    ''' <summary>
    ''' Same steps as Button23_Click, storing this stream in Save2 for the next start.
    ''' </summary>
    Private Sub Button30_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button30.Click
        If Auslesen1.ForeColor = Color.Lime Or Auslesen1.ForeColor = Color.Yellow Or Auslesen1.ForeColor = Color.Red Then
            ErrorAuslesen.Visible = False
            AxRadioPlayer1.URL = "http://gffstream.ic.llnwd.net/stream/gffstream_mp3_w72a"
            Play_Stop_Musikplay.BackColor = System.Drawing.Color.Red
            PlayStopToolStripMenuItem.BackColor = System.Drawing.Color.Red
            Play_Stop_Musikplay.ForeColor = System.Drawing.Color.Gold
            PlayStopToolStripMenuItem.ForeColor = System.Drawing.Color.Cyan
            Play_Stop_Musikplay.Text = "Pause"
            PlayStopToolStripMenuItem.Text = "Pause"
            Auslesen1.ForeColor = System.Drawing.Color.Lime
            Auslesen1.Text = "Das Webradio empfängt gerade den Radiosender"
            Auslesen2.ForeColor = System.Drawing.Color.Gold
            Auslesen2.Text = "YOU_FM."
        End If

        My.Settings.Save2 = AxRadioPlayer1.URL
        My.Settings.Save3 = Auslesen1.Text
        My.Settings.Save4 = Auslesen2.Text
        My.Settings.Save()
        My.Settings.Reload()
    End Sub

    ''' <summary>
    ''' Same steps as Button23_Click, with this button's stream and label.
    ''' </summary>
    Private Sub Button31_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button31.Click
        If Auslesen1.ForeColor = Color.Lime Or Auslesen1.ForeColor = Color.Yellow Or Auslesen1.ForeColor = Color.Red Then
            ErrorAuslesen.Visible = False
            AxRadioPlayer1.URL = "http://streamplus30.leonex.de:27914"
            Play_Stop_Musikplay.BackColor = System.Drawing.Color.Red
            PlayStopToolStripMenuItem.BackColor = System.Drawing.Color.Red
            Play_Stop_Musikplay.ForeColor = System.Drawing.Color.Gold
            PlayStopToolStripMenuItem.ForeColor = System.Drawing.Color.Cyan
            Play_Stop_Musikplay.Text = "Pause"
            PlayStopToolStripMenuItem.Text = "Pause"
            Auslesen1.ForeColor = System.Drawing.Color.Lime
            Auslesen1.Text = "Das Webradio empfängt gerade den Radiosender"
            Auslesen2.ForeColor = System.Drawing.Color.Gold
            Auslesen2.Text = "TopHit Radio."
        End If

        My.Settings.Save2 = AxRadioPlayer1.URL
        My.Settings.Save3 = Auslesen1.Text
        My.Settings.Save4 = Auslesen2.Text
        My.Settings.Save()
        My.Settings.Reload()
    End Sub

    ''' <summary>
    ''' Same steps as Button23_Click. The Auslesen2 text stored in Save4 here is what the menu
    ''' item's play path shows again after a pause.
    ''' </summary>
    Private Sub Button32_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button32.Click
        If Auslesen1.ForeColor = Color.Lime Or Auslesen1.ForeColor = Color.Yellow Or Auslesen1.ForeColor = Color.Red Then
            ErrorAuslesen.Visible = False
            AxRadioPlayer1.URL = "http://rsd-radio.de:2570"
            Play_Stop_Musikplay.BackColor = System.Drawing.Color.Red
            PlayStopToolStripMenuItem.BackColor = System.Drawing.Color.Red
            Play_Stop_Musikplay.ForeColor = System.Drawing.Color.Gold
            PlayStopToolStripMenuItem.ForeColor = System.Drawing.Color.Cyan
            Play_Stop_Musikplay.Text = "Pause"
            PlayStopToolStripMenuItem.Text = "Pause"
            Auslesen1.ForeColor = System.Drawing.Color.Lime
            Auslesen1.Text = "Das Webradio empfängt gerade den Radiosender"
            Auslesen2.ForeColor = System.Drawing.Color.Gold
            Auslesen2.Text = "RSD Radio."
        End If

        My.Settings.Save2 = AxRadioPlayer1.URL
        My.Settings.Save3 = Auslesen1.Text
        My.Settings.Save4 = Auslesen2.Text
        My.Settings.Save()
        My.Settings.Reload()

    End Sub

    ' Play und Pause

    Private Sub Play_Stop_Musikplay_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Play_Stop_Musikplay.Click
        ' The Catch is empty, so an exception from any player call ends the handler quietly, with
        ' the steps before it already applied and the ones after it skipped.
        Try

            ' The button and PlayStopToolStripMenuItem are switched together, so both show one state.
            If Auslesen1.ForeColor = Color.Lime Then
                ' Lime means playing. This path turns both controls green "Play" and Auslesen1
                ' yellow, which routes the next click to the play branch below.
                Play_Stop_Musikplay.BackColor = System.Drawing.Color.Green
                PlayStopToolStripMenuItem.BackColor = Color.Green
                Play_Stop_Musikplay.ForeColor = System.Drawing.Color.Gold
                Play_Stop_Musikplay.Text = "Play"
                PlayStopToolStripMenuItem.Text = "Play"
                ' This capitalises the first letter of the media name, so "station" becomes
                ' "Station"; Mid leaves an empty name, as a stream has while it loads, empty.
                Label6.Text = UCase(Mid(AxRadioPlayer1.currentMedia.name, 1, 1)) & Mid(AxRadioPlayer1.currentMedia.name, 2)
                ErrorAuslesen.Visible = False
                Auslesen1.ForeColor = Color.Yellow
                Auslesen1.Text = "Das Webradio empfängt in moment keine Daten von Radiosender."
                ' Auslesen2 is hidden, not cleared, so the play branch can show the same station
                ' name again.
                Auslesen2.Visible = False
                ' This path calls stop, while PlayStopToolStripMenuItem_Click calls pause; a later
                ' play() starts the URL the player still holds.
                AxRadioPlayer1.Ctlcontrols.stop()

            ElseIf Auslesen1.ForeColor = Color.Yellow Or Auslesen1.ForeColor = Color.Red Then
                ' Yellow and red both lead to playback of the URL already loaded, whether a
                ' station button, WebradioS_Load or an earlier stop left it there.
                Play_Stop_Musikplay.BackColor = System.Drawing.Color.Red
                PlayStopToolStripMenuItem.BackColor = Color.Red
                Play_Stop_Musikplay.ForeColor = System.Drawing.Color.Gold
                Play_Stop_Musikplay.Text = "Pause"
                PlayStopToolStripMenuItem.Text = "Pause"
                ErrorAuslesen.Visible = False
                Auslesen1.ForeColor = Color.Lime
                Auslesen2.Visible = True
                AxRadioPlayer1.Ctlcontrols.play()
                ' After play, Auslesen1 shows the stream address itself rather than the sentence
                ' the station buttons write.
                Auslesen1.Text = AxRadioPlayer1.URL
            End If

        Catch ex As Exception
        End Try
    End Sub

    Private Sub PlayStopToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PlayStopToolStripMenuItem.Click
        ' This handler acts only when the button and the menu item show the same text and colour.
        If Play_Stop_Musikplay.Text = "Pause" And Play_Stop_Musikplay.BackColor = Color.Red And PlayStopToolStripMenuItem.Text = "Pause" And PlayStopToolStripMenuItem.BackColor = Color.Red Then
            ' Pause path. It leaves Auslesen1 yellow, so a later click on Play_Stop_Musikplay goes
            ' to that handler's play branch.
            Play_Stop_Musikplay.Text = "Play"
            PlayStopToolStripMenuItem.Text = "Play"
            PlayStopToolStripMenuItem.BackColor = Color.Green
            ErrorAuslesen.Visible = False
            Play_Stop_Musikplay.BackColor = System.Drawing.Color.Green
            Auslesen1.Text = "Webradio wurde pausiert."
            Auslesen1.ForeColor = Color.Yellow
            AxRadioPlayer1.Ctlcontrols.pause()

            ' Only the texts are stored: Save2 keeps the URL from the last station button, and
            ' Save4 is what the play path below reads back.
            My.Settings.Save3 = Auslesen1.Text
            My.Settings.Save4 = Auslesen2.Text
            My.Settings.Save()
            My.Settings.Reload()

        ElseIf Play_Stop_Musikplay.Text = "Play" And Play_Stop_Musikplay.BackColor = Color.Green And PlayStopToolStripMenuItem.Text = "Play" And PlayStopToolStripMenuItem.BackColor = Color.Green Then
            ' Play path. It returns both controls to red "Pause" and Auslesen1 to lime; Auslesen2
            ' gets its text from Save4, the name stored at the last pause or station choice.
            Play_Stop_Musikplay.Text = "Pause"
            PlayStopToolStripMenuItem.Text = "Pause"
            PlayStopToolStripMenuItem.BackColor = Color.Red
            Play_Stop_Musikplay.BackColor = System.Drawing.Color.Red
            Auslesen1.Text = "Das Webradio empfängt gerade den Radiosender"
            Auslesen1.ForeColor = Color.Lime
            AxRadioPlayer1.Ctlcontrols.play()
            Auslesen2.Text = My.Settings.Save4

        End If
    End Sub

    ' WebradioS in System Tray legen

    Private Sub WebradioS_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Closing the window is cancelled and the form goes to the tray instead, except when Windows
        ' shuts down or logs off. The close box therefore never ends the program; only
        ' SchließenToolStripMenuItem does that.
        If e.CloseReason = CloseReason.WindowsShutDown Then Return
        ' Cancel still False means nothing earlier refused the close. The close is turned into
        ' hide-to-tray, and the balloon tip is requested for 2000 ms.
        If e.Cancel = False Then
            e.Cancel = True
            ' ShowInTaskbar before Hide: Mono maps the window it re-creates for ShowInTaskbar again.
            Me.ShowInTaskbar = False
            Me.Hide()
            System_Tray.Visible = True
            System_Tray.ShowBalloonTip(2000, "System Tray", "WebradioS wurde in System Tray gesetzt!", System.Windows.Forms.ToolTipIcon.Info)
        Else
            ' When the close was already cancelled, the form is not hidden here. The balloon is
            ' shown again and the taskbar entry dropped only if the tray icon is already visible.
            If Me.System_Tray.Visible = True Then
                Me.System_Tray.ShowBalloonTip(2000, "System Tray", "WebradioS wurde in System Tray gesetzt!", System.Windows.Forms.ToolTipIcon.Info)
                Me.ShowInTaskbar = False
            End If
        End If
    End Sub

    ' Öffnen von ShowWebradio_play_stop

    Private Sub System_Tray_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles System_Tray.DoubleClick
        ' Show comes before ShowInTaskbar, the reverse of the hiding order in
        ' WebradioS_FormClosing.
        Me.Show()
        Me.ShowInTaskbar = True
        ' Makes Mono stack the re-created child windows in the designer's order again.
        Me.OnVisibleChanged(EventArgs.Empty)
        ' The icon goes away only after the form is back, so the form and the icon are never both
        ' hidden. WebradioS_FormClosing makes the icon visible again on the next close.
        Me.System_Tray.Visible = False
    End Sub

    ''' <summary>
    ''' Like the double-click, this shows the form with its taskbar entry.
    ''' </summary>
    Private Sub ÖffnenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ÖffnenToolStripMenuItem.Click
        Me.Show()
        Me.ShowInTaskbar = True
        ' Makes Mono stack the re-created child windows in the designer's order again.
        Me.OnVisibleChanged(EventArgs.Empty)
        ' As in System_Tray_DoubleClick, the icon is visible only while the form sits in the tray.
        Me.System_Tray.Visible = False
    End Sub

    ' Schliessen von ShowWebradio_play_stop
    Private Sub SchließenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SchließenToolStripMenuItem.Click
        ' Only Save2 and Save3 are written here. Save4 keeps what the last station button or pause
        ' stored, and no Reload is needed because the process ends right after.
        My.Settings.Save2 = AxRadioPlayer1.URL
        My.Settings.Save3 = Auslesen1.Text
        My.Settings.Save()

        ' Disposing the icon removes it from the notification area at once. End then stops the
        ' process without raising FormClosing, so this exit is not turned into hiding.
        System_Tray.Dispose()
        End
    End Sub

    ' Extra Panel tasten

    Private Sub Plus_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Plus.Click
        ' Raises the value by 5 but never past 100. For example, 93 becomes 98, and then 98
        ' becomes 100 through the matching ElseIf; at 100 no branch runs and the value stays.
        If TrackBar1.Value <= 95 Then
            TrackBar1.Value += 5
        ElseIf TrackBar1.Value = 96 Then
            TrackBar1.Value += 4
        ElseIf TrackBar1.Value = 97 Then
            TrackBar1.Value += 3
        ElseIf TrackBar1.Value = 98 Then
            TrackBar1.Value += 2
        ElseIf TrackBar1.Value = 99 Then
            TrackBar1.Value += 1
        End If

        ' The player gets the value after the step, the one the bar and the label show.
        AxRadioPlayer1.settings.volume = TrackBar1.Value
        ' Trackbarmessung shows the same number with a percent sign, for example "100%".
        Trackbarmessung.Text = TrackBar1.Value & "%"
    End Sub

    Private Sub Minus_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Minus.Click

        ' Mirror of Plus: 7 becomes 2, then 2 becomes 0, and at 0 no branch runs.
        If TrackBar1.Value >= 5 Then
            TrackBar1.Value -= 5
        ElseIf TrackBar1.Value = 4 Then
            TrackBar1.Value -= 4
        ElseIf TrackBar1.Value = 3 Then
            TrackBar1.Value -= 3
        ElseIf TrackBar1.Value = 2 Then
            TrackBar1.Value -= 2
        ElseIf TrackBar1.Value = 1 Then
            TrackBar1.Value -= 1
        End If

        ' As with Plus, the player takes the new value.
        AxRadioPlayer1.settings.volume = TrackBar1.Value
        ' Bar, player and label end up with one value, for example 45 and "45%".
        Trackbarmessung.Text = TrackBar1.Value & "%"

    End Sub

    ' Listview

    Private Sub Link_Hinzufügen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Link_Hinzufügen.Click
        If InStr(TextBox1.Text, "http://") Then

            Dim ITEM As ListViewItem
            ' Items.Add sets the item's visible text; SubItems.Add puts the same address into a
            ' second column.
            ITEM = ListView1.Items.Add(TextBox1.Text)
            ITEM.SubItems.Add(TextBox1.Text)
            ITEM = Nothing
            ' The whole list is rewritten to WebradioS.cfg after each add. The same address can be
            ' added again and is then stored twice, and Autogrösse is set before
            ' Autogrösseanpassen runs.
            ListViewSave(ListView1, "WebradioS.cfg")
            Autogrösse = True
            Autogrösseanpassen()

        ElseIf Not InStr(TextBox1.Text, "http://") Then
            Dim ITEM As ListViewItem
            ITEM = ListView1.Items.Add(Label2.Text & TextBox1.Text)
            ITEM.SubItems.Add(Label2.Text & TextBox1.Text)
            ITEM = Nothing
            ListViewSave(ListView1, "WebradioS.cfg")
            Autogrösse = True
            Autogrösseanpassen()
        End If

    End Sub

    ' Einstellung WebradioS_Load

    Private Sub WebradioS_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Mono raises Load again for each window it re-creates when ShowInTaskbar changes.
        Static loaded As Boolean
        ' Static keeps loaded across calls on this form instance, so the setup below runs once.
        If loaded Then Return
        loaded = True

        ' Verbergen von Menu unterpunkte
        TechnoBaseToolStripMenuItem.Visible = False
        Radio7ToolStripMenuItem.Visible = False
        DanceTimeFMToolStripMenuItem.Visible = False
        Charivari98WürzburgToolStripMenuItem.Visible = False
        RadioGong1069WürzburgToolStripMenuItem.Visible = False
        FanasticRadioToolStripMenuItem.Visible = False
        LiveToolStripMenuItem.Visible = False
        Kronehits90sDanceToolStripMenuItem.Visible = False
        Energy90sToolStripMenuItem.Visible = False
        Just90sToolStripMenuItem.Visible = False
        RTLToolStripMenuItem.Visible = False
        RadioHamburgToolStripMenuItem.Visible = False
        KronehitsGreatestHitsToolStripMenuItem.Visible = False
        N_JoyToolStripMenuItem.Visible = False
        LifeRadioTirolToolStripMenuItem.Visible = False
        RockAntenneToolStripMenuItem.Visible = False
        MDRJumpToolStripMenuItem.Visible = False
        HappyFamilyRadioToolStripMenuItem.Visible = False

        ' Forecolor
        Auslesen1.ForeColor = Color.Lime
        ' These colours are overwritten: Auslesen1 ends yellow further down, and that is the state
        ' the play handlers see first.
        Auslesen2.ForeColor = Color.Gold

        ' Setting updater (3 Plätze)
        AxRadioPlayer1.URL = My.Settings.Save2
        ' The URL from Save2 stays loaded, but these two texts are replaced a few lines below, so
        ' of the three stored values only the URL takes effect.
        Auslesen1.Text = My.Settings.Save3
        Auslesen2.Text = My.Settings.Save4
        ' Backcolor und Forecolor
        Play_Stop_Musikplay.Text = "Play"
        PlayStopToolStripMenuItem.Text = "Play"
        Play_Stop_Musikplay.BackColor = System.Drawing.Color.Green
        PlayStopToolStripMenuItem.BackColor = System.Drawing.Color.Green
        ' Stopping right after the URL is set means the program opens silent. With Auslesen1
        ' yellow, the first Play_Stop_Musikplay click takes its play branch and starts Save2's
        ' stream.
        AxRadioPlayer1.Ctlcontrols.stop()
        Auslesen1.Text = "Das Webradio empfängt in moment keine Daten von Radiosender."
        Auslesen1.ForeColor = Color.Yellow
        ' Auslesen2 stays empty until a station button or the menu item's play path fills it.
        Auslesen2.Text = ""

        ' Enable Angaben
        TrackBar1.Enabled = True

        ' Event ListView1
        If File.Exists("WebradioS.cfg") Then
            ' The relative file name resolves against the current working directory, not
            ' necessarily the program's folder.
            ListViewLoad(ListView1, "WebradioS.cfg")
        ElseIf Not File.Exists("WebradioS.cfg") Then
            ' CreateText opens a writer; disposing it at once closes the handle and leaves an
            ' empty file behind.
            File.CreateText("WebradioS.cfg").Dispose()
        End If

        ' Autogrösse
        Autogrösse = True
        Autogrösseanpassen()

        ' At the end of Load the form's outer size is 410 by 185 pixels, whatever earlier steps
        ' set.
        Me.Width = 410
        Me.Height = 185
        Me.Text = "WebradioS"

        ' Restores the designer's own order under Mono, which stacks the lamp panel above these buttons.
        Button35.BringToFront()
        Hilfe_Menü_Passwortabfrage.BringToFront()

    End Sub

    ''' <summary>
    ''' There is no Handles clause, so this runs only if it is attached with AddHandler. HTML data,
    ''' when present, goes into TextBox1, but the list item is built from the plain-text format
    ''' either way.
    ''' </summary>
    Private Sub TextBox1_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs)
        If (e.Data.GetDataPresent(DataFormats.Html)) Then
            Me.TextBox1.Text = e.Data.GetData(DataFormats.Html)
        End If
        Dim TempStr As String = e.Data.GetData(DataFormats.Text)
        Dim ITEM As ListViewItem
        ITEM = ListView1.Items.Add(TempStr)
        ITEM.SubItems.Add(TempStr)
        ITEM = Nothing
        ' With Sorting set to Ascending the items are sorted now, and ListView1 keeps them sorted
        ' when later adds elsewhere insert new items.
        ListView1.Sorting = SortOrder.Ascending
        ListViewSave(ListView1, "WebradioS.cfg")
    End Sub

    ''' <summary>
    ''' Also has no Handles clause. Without Text data, Effect stays None, so the drop is refused and
    ''' TextBox1_DragDrop never runs for it.
    ''' </summary>
    Private Sub TextBox1_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs)
        If (e.Data.GetDataPresent(DataFormats.Text)) Then
            e.Effect = DragDropEffects.Link
        End If
    End Sub

    Private Sub TextBox1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox1.KeyDown
        If e.KeyCode = Keys.Return Then
            If InStr(TextBox1.Text, "http://") Then

                Dim ITEM As ListViewItem
                ITEM = ListView1.Items.Add(TextBox1.Text)
                ITEM.SubItems.Add(TextBox1.Text)
                ITEM = Nothing
                ListViewSave(ListView1, "WebradioS.cfg")
                Autogrösse = True
                Autogrösseanpassen()

            ElseIf Not InStr(TextBox1.Text, "http://") Then
                Dim ITEM As ListViewItem
                ITEM = ListView1.Items.Add(Label2.Text & TextBox1.Text)
                ITEM.SubItems.Add(Label2.Text & TextBox1.Text)
                ITEM = Nothing
                ListViewSave(ListView1, "WebradioS.cfg")
                Autogrösse = True
                Autogrösseanpassen()
            End If
        End If
    End Sub


    ''' <summary>
    ''' This waits pau seconds while Application.DoEvents keeps the form handling input. The
    ''' Stopwatch runs on across midnight, and the short sleep keeps the loop from taking a whole core.
    ''' </summary>
    Public Sub Pause(ByVal pau As Single)
        ' pau is in seconds, so 0.5 waits about half a second; zero or less skips the loop. Each
        ' DoEvents may run other handlers, including clicks that call Pause again.
        Dim start As Stopwatch = Stopwatch.StartNew()
        Do While start.Elapsed.TotalSeconds < pau
            Application.DoEvents()
            ' Because of the 10 ms sleep and the time DoEvents takes, the wait can end a little
            ' after pau.
            Threading.Thread.Sleep(10)
        Loop
    End Sub

End Class
