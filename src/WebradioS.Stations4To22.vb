' Each click handler here switches the radio player to one fixed internet stream and then stores
' the current selection in the application settings. A handler changes station only when the
' status label Auslesen1 already shows one of three foreground colours: lime, yellow or red. In
' that case it hides the error label, gives the stream address to AxRadioPlayer1, puts the
' play/stop button and its menu item into their "Pause" look, and writes the two status texts.
' Whether or not the station changed, the player's URL and both status texts are then copied into
' My.Settings (Save2, Save3, Save4), saved and reloaded. The handlers share only these controls
' and settings, so they may fire in any order.
Partial Public Class WebradioS
    Inherits System.Windows.Forms.Form

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' This colour check is the gate for switching station: the block runs only while
        ' Auslesen1.ForeColor equals Color.Lime, Color.Yellow or Color.Red. VB's Or does not
        ' short-circuit, so all three comparisons are evaluated, but the result is the same as
        ' with OrElse. System.Drawing.Color equality also compares whether a colour is a named
        ' known colour, so the label must carry these named colours; an equal ARGB value built
        ' with Color.FromArgb would not match. Example: a ForeColor of Color.Gray skips the whole
        ' block.
        If Auslesen1.ForeColor = Color.Lime Or Auslesen1.ForeColor = Color.Yellow Or Auslesen1.ForeColor = Color.Red Then
            ' The error label is hidden first so that a message from an earlier failure does not
            ' stay on screen next to the new station text.
            ErrorAuslesen.Visible = False
            ' Assigning URL hands the new stream address to the player control. The settings copy
            ' below reads the address back from this same property, so this assignment must stay
            ' ahead of it.
            AxRadioPlayer1.URL = "http://178.77.68.184:8000/"
            ' The play/stop button and its menu item are styled as a pair: the same red background
            ' and the same "Pause" text, but gold versus cyan text colour. Keep the two in step
            ' when changing either one.
            Play_Stop_Musikplay.BackColor = Color.Red
            PlayStopToolStripMenuItem.BackColor = Color.Red
            Play_Stop_Musikplay.ForeColor = Color.Gold
            PlayStopToolStripMenuItem.ForeColor = Color.Cyan
            ' "Pause" is shown because a stream has just been selected, so the same control now
            ' offers to pause it.
            Play_Stop_Musikplay.Text = "Pause"
            PlayStopToolStripMenuItem.Text = "Pause"
            ' Setting Lime here keeps the gate above open, because lime is one of the three
            ' accepted colours. The next station click therefore switches again without any other
            ' step.
            Auslesen1.ForeColor = Color.Lime
            Auslesen1.Text = "Das Webradio empfängt gerade den Radiosender"
            ' Auslesen2 holds the station name in gold, below the fixed sentence in Auslesen1.
            ' Both texts are persisted further down.
            Auslesen2.ForeColor = Color.Gold
            Auslesen2.Text = "FANTASTIC-RADIO."
        End If
        ' These lines sit outside the If, so they also run when the gate blocked the switch. In
        ' that case the current URL and label texts are stored again unchanged. The three
        ' assignments must come before Save, or the previous values would be written.
        My.Settings.Save2 = AxRadioPlayer1.URL
        My.Settings.Save3 = Auslesen1.Text
        My.Settings.Save4 = Auslesen2.Text
        ' Save writes the in-memory settings out. Reload then re-reads them from storage, so later
        ' reads in the form see exactly what was persisted.
        My.Settings.Save()
        My.Settings.Reload()
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        ' Same gate as Button4_Click: the switch happens only for a lime, yellow or red status
        ' label.
        If Auslesen1.ForeColor = Color.Lime Or Auslesen1.ForeColor = Color.Yellow Or Auslesen1.ForeColor = Color.Red Then
            ErrorAuslesen.Visible = False
            ' This station's stream is a direct .mp3 address with the port 80 spelled out
            ' explicitly.
            AxRadioPlayer1.URL = "http://edge.live.mp3.mdn.newmedia.nacamar.net:80/ps-charivariwb/livestream.mp3"
            Play_Stop_Musikplay.BackColor = Color.Red
            PlayStopToolStripMenuItem.BackColor = Color.Red
            Play_Stop_Musikplay.ForeColor = Color.Gold
            PlayStopToolStripMenuItem.ForeColor = Color.Cyan
            Play_Stop_Musikplay.Text = "Pause"
            PlayStopToolStripMenuItem.Text = "Pause"
            Auslesen1.ForeColor = Color.Lime
            Auslesen1.Text = "Das Webradio empfängt gerade den Radiosender"
            Auslesen2.ForeColor = Color.Gold
            Auslesen2.Text = "RADIO CHARIVARI 98."
        End If
        ' The settings are stored whether or not the switch happened, the same as for every
        ' station button.
        My.Settings.Save2 = AxRadioPlayer1.URL
        My.Settings.Save3 = Auslesen1.Text
        My.Settings.Save4 = Auslesen2.Text
        My.Settings.Save()
        My.Settings.Reload()
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        ' Same three-colour gate; any other ForeColor leaves player and labels untouched.
        If Auslesen1.ForeColor = Color.Lime Or Auslesen1.ForeColor = Color.Yellow Or Auslesen1.ForeColor = Color.Red Then
            ErrorAuslesen.Visible = False
            ' This address has the same form as Button5's, differing only in the path segment that
            ' picks the stream.
            AxRadioPlayer1.URL = "http://edge.live.mp3.mdn.newmedia.nacamar.net:80/ps-gongwb/livestream.mp3"
            Play_Stop_Musikplay.BackColor = Color.Red
            PlayStopToolStripMenuItem.BackColor = Color.Red
            Play_Stop_Musikplay.ForeColor = Color.Gold
            PlayStopToolStripMenuItem.ForeColor = Color.Cyan
            Play_Stop_Musikplay.Text = "Pause"
            PlayStopToolStripMenuItem.Text = "Pause"
            Auslesen1.ForeColor = Color.Lime
            Auslesen1.Text = "Das Webradio empfängt gerade den Radiosender"
            Auslesen2.ForeColor = Color.Gold
            Auslesen2.Text = "RADIO GONG 106,9."
        End If
        ' Save2 always receives AxRadioPlayer1.URL as it currently is, so a blocked click re-saves
        ' the previous station rather than this one.
        My.Settings.Save2 = AxRadioPlayer1.URL
        My.Settings.Save3 = Auslesen1.Text
        My.Settings.Save4 = Auslesen2.Text
        My.Settings.Save()
        My.Settings.Reload()
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        ' Same gate and the same sequence of steps as the other station buttons.
        If Auslesen1.ForeColor = Color.Lime Or Auslesen1.ForeColor = Color.Yellow Or Auslesen1.ForeColor = Color.Red Then
            ErrorAuslesen.Visible = False
            ' This address points to an .m3u playlist file rather than directly to an audio
            ' stream, so the player control is given the playlist and resolves the stream itself.
            AxRadioPlayer1.URL = "http://www.wdr.de/wdrlive/media/einslive.m3u"
            Play_Stop_Musikplay.BackColor = Color.Red
            PlayStopToolStripMenuItem.BackColor = Color.Red
            Play_Stop_Musikplay.ForeColor = Color.Gold
            PlayStopToolStripMenuItem.ForeColor = Color.Cyan
            Play_Stop_Musikplay.Text = "Pause"
            PlayStopToolStripMenuItem.Text = "Pause"
            Auslesen1.ForeColor = Color.Lime
            Auslesen1.Text = "Das Webradio empfängt gerade den Radiosender"
            Auslesen2.ForeColor = Color.Gold
            Auslesen2.Text = "1LIVE."
        End If
        ' Persisting the two label texts alongside the URL keeps the stored station name
        ' consistent with the stored address.
        My.Settings.Save2 = AxRadioPlayer1.URL
        My.Settings.Save3 = Auslesen1.Text
        My.Settings.Save4 = Auslesen2.Text
        My.Settings.Save()
        My.Settings.Reload()
    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        ' Same gate as the other handlers; only the address and the station name differ.
        If Auslesen1.ForeColor = Color.Lime Or Auslesen1.ForeColor = Color.Yellow Or Auslesen1.ForeColor = Color.Red Then
            ErrorAuslesen.Visible = False
            ' A direct .mp3 stream address, without an explicit port.
            AxRadioPlayer1.URL = "http://onair.krone.at/kronehit-90sdance.mp3"
            Play_Stop_Musikplay.BackColor = Color.Red
            PlayStopToolStripMenuItem.BackColor = Color.Red
            Play_Stop_Musikplay.ForeColor = Color.Gold
            PlayStopToolStripMenuItem.ForeColor = Color.Cyan
            Play_Stop_Musikplay.Text = "Pause"
            PlayStopToolStripMenuItem.Text = "Pause"
            Auslesen1.ForeColor = Color.Lime
            Auslesen1.Text = "Das Webradio empfängt gerade den Radiosender"
            Auslesen2.ForeColor = Color.Gold
            Auslesen2.Text = "KRONEHIT 90s DANCE."
        End If
        ' The Save and Reload order is the same as in Button4_Click: assign first, then save, then
        ' reload.
        My.Settings.Save2 = AxRadioPlayer1.URL
        My.Settings.Save3 = Auslesen1.Text
        My.Settings.Save4 = Auslesen2.Text
        My.Settings.Save()
        My.Settings.Reload()
    End Sub

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        ' Same three-colour condition before switching.
        If Auslesen1.ForeColor = Color.Lime Or Auslesen1.ForeColor = Color.Yellow Or Auslesen1.ForeColor = Color.Red Then
            ErrorAuslesen.Visible = False
            ' The port 80 and the stream variant are both part of the address string and are
            ' passed to the player unchanged.
            AxRadioPlayer1.URL = "http://energy90s.ice.infomaniak.ch:80/energy90s-high"
            Play_Stop_Musikplay.BackColor = Color.Red
            PlayStopToolStripMenuItem.BackColor = Color.Red
            Play_Stop_Musikplay.ForeColor = Color.Gold
            PlayStopToolStripMenuItem.ForeColor = Color.Cyan
            Play_Stop_Musikplay.Text = "Pause"
            PlayStopToolStripMenuItem.Text = "Pause"
            Auslesen1.ForeColor = Color.Lime
            Auslesen1.Text = "Das Webradio empfängt gerade den Radiosender"
            Auslesen2.ForeColor = Color.Gold
            Auslesen2.Text = "ENERGY 90s."
        End If
        ' Settings are written even when nothing above changed.
        My.Settings.Save2 = AxRadioPlayer1.URL
        My.Settings.Save3 = Auslesen1.Text
        My.Settings.Save4 = Auslesen2.Text
        My.Settings.Save()
        My.Settings.Reload()
    End Sub

    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        ' Same gate; a status label in any colour other than lime, yellow or red blocks the
        ' switch.
        If Auslesen1.ForeColor = Color.Lime Or Auslesen1.ForeColor = Color.Yellow Or Auslesen1.ForeColor = Color.Red Then
            ErrorAuslesen.Visible = False
            ' Another .m3u playlist address, handed to the player like a direct stream.
            AxRadioPlayer1.URL = "http://stream.laut.fm/just90s.m3u"
            Play_Stop_Musikplay.BackColor = Color.Red
            PlayStopToolStripMenuItem.BackColor = Color.Red
            Play_Stop_Musikplay.ForeColor = Color.Gold
            PlayStopToolStripMenuItem.ForeColor = Color.Cyan
            Play_Stop_Musikplay.Text = "Pause"
            PlayStopToolStripMenuItem.Text = "Pause"
            Auslesen1.ForeColor = Color.Lime
            Auslesen1.Text = "Das Webradio empfängt gerade den Radiosender"
            Auslesen2.ForeColor = Color.Gold
            Auslesen2.Text = "LAUT.FM_JUST90s."
        End If
        ' Each click saves the settings file again, even though the values may be unchanged.
        My.Settings.Save2 = AxRadioPlayer1.URL
        My.Settings.Save3 = Auslesen1.Text
        My.Settings.Save4 = Auslesen2.Text
        My.Settings.Save()
        My.Settings.Reload()
    End Sub

    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        ' Same gate as the other station handlers.
        If Auslesen1.ForeColor = Color.Lime Or Auslesen1.ForeColor = Color.Yellow Or Auslesen1.ForeColor = Color.Red Then
            ErrorAuslesen.Visible = False
            ' The host is given as a numeric address, not a name; the player receives it as
            ' written.
            AxRadioPlayer1.URL = "http://80.237.156.45/890rtl-128.mp3"
            Play_Stop_Musikplay.BackColor = Color.Red
            PlayStopToolStripMenuItem.BackColor = Color.Red
            Play_Stop_Musikplay.ForeColor = Color.Gold
            PlayStopToolStripMenuItem.ForeColor = Color.Cyan
            Play_Stop_Musikplay.Text = "Pause"
            PlayStopToolStripMenuItem.Text = "Pause"
            Auslesen1.ForeColor = Color.Lime
            Auslesen1.Text = "Das Webradio empfängt gerade den Radiosender"
            Auslesen2.ForeColor = Color.Gold
            Auslesen2.Text = "89.0 RTL."
        End If
        ' The URL stored here is read back from the player property, not copied from the literal
        ' above.
        My.Settings.Save2 = AxRadioPlayer1.URL
        My.Settings.Save3 = Auslesen1.Text
        My.Settings.Save4 = Auslesen2.Text
        My.Settings.Save()
        My.Settings.Reload()
    End Sub

    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click
        ' Same gate before changing station.
        If Auslesen1.ForeColor = Color.Lime Or Auslesen1.ForeColor = Color.Yellow Or Auslesen1.ForeColor = Color.Red Then
            ErrorAuslesen.Visible = False
            ' A direct .mp3 stream address.
            AxRadioPlayer1.URL = "http://mp3.radiohamburg.c.nmdn.net/radiohamburg/livestream192.mp3"
            Play_Stop_Musikplay.BackColor = Color.Red
            PlayStopToolStripMenuItem.BackColor = Color.Red
            Play_Stop_Musikplay.ForeColor = Color.Gold
            PlayStopToolStripMenuItem.ForeColor = Color.Cyan
            Play_Stop_Musikplay.Text = "Pause"
            PlayStopToolStripMenuItem.Text = "Pause"
            Auslesen1.ForeColor = Color.Lime
            Auslesen1.Text = "Das Webradio empfängt gerade den Radiosender"
            Auslesen2.ForeColor = Color.Gold
            Auslesen2.Text = "RADIO HAMBURG."
        End If
        ' Reload right after Save makes the in-memory settings match the stored values.
        My.Settings.Save2 = AxRadioPlayer1.URL
        My.Settings.Save3 = Auslesen1.Text
        My.Settings.Save4 = Auslesen2.Text
        My.Settings.Save()
        My.Settings.Reload()
    End Sub

    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click
        ' Same three-colour gate.
        If Auslesen1.ForeColor = Color.Lime Or Auslesen1.ForeColor = Color.Yellow Or Auslesen1.ForeColor = Color.Red Then
            ErrorAuslesen.Visible = False
            ' This address uses the same host and path pattern as Button8's stream, with a
            ' different file name.
            AxRadioPlayer1.URL = "http://onair.krone.at/kronehit-greatesthits.mp3"
            Play_Stop_Musikplay.BackColor = Color.Red
            PlayStopToolStripMenuItem.BackColor = Color.Red
            Play_Stop_Musikplay.ForeColor = Color.Gold
            PlayStopToolStripMenuItem.ForeColor = Color.Cyan
            Play_Stop_Musikplay.Text = "Pause"
            PlayStopToolStripMenuItem.Text = "Pause"
            Auslesen1.ForeColor = Color.Lime
            Auslesen1.Text = "Das Webradio empfängt gerade den Radiosender"
            Auslesen2.ForeColor = Color.Gold
            Auslesen2.Text = "KRONEHIT GREATEST HITS."
        End If
        ' Persisted exactly like the other stations: URL in Save2, status sentence in Save3,
        ' station name in Save4.
        My.Settings.Save2 = AxRadioPlayer1.URL
        My.Settings.Save3 = Auslesen1.Text
        My.Settings.Save4 = Auslesen2.Text
        My.Settings.Save()
        My.Settings.Reload()
    End Sub

    Private Sub Button14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button14.Click
        ' Same gate; on failure only the settings block below runs.
        If Auslesen1.ForeColor = Color.Lime Or Auslesen1.ForeColor = Color.Yellow Or Auslesen1.ForeColor = Color.Red Then
            ErrorAuslesen.Visible = False
            ' The address has no file extension, so the player decides the stream type from the
            ' server's response.
            AxRadioPlayer1.URL = "http://ndrstream.ic.llnwd.net/stream/ndrstream_n-joy_hi_mp3"
            Play_Stop_Musikplay.BackColor = Color.Red
            PlayStopToolStripMenuItem.BackColor = Color.Red
            Play_Stop_Musikplay.ForeColor = Color.Gold
            PlayStopToolStripMenuItem.ForeColor = Color.Cyan
            Play_Stop_Musikplay.Text = "Pause"
            PlayStopToolStripMenuItem.Text = "Pause"
            Auslesen1.ForeColor = Color.Lime
            Auslesen1.Text = "Das Webradio empfängt gerade den Radiosender"
            Auslesen2.ForeColor = Color.Gold
            Auslesen2.Text = "N-JOY."
        End If
        ' Settings copy, Save and Reload, the same as in every handler.
        My.Settings.Save2 = AxRadioPlayer1.URL
        My.Settings.Save3 = Auslesen1.Text
        My.Settings.Save4 = Auslesen2.Text
        My.Settings.Save()
        My.Settings.Reload()
    End Sub

    Private Sub Button15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button15.Click
        ' Same gate before switching.
        If Auslesen1.ForeColor = Color.Lime Or Auslesen1.ForeColor = Color.Yellow Or Auslesen1.ForeColor = Color.Red Then
            ErrorAuslesen.Visible = False
            ' This address ends in .asx, a playlist format, so the player control is expected to
            ' open the listed stream.
            AxRadioPlayer1.URL = "http://www.todaypda.com/de/stream/play/radio_94071_LifeRadioTirol.asx"
            Play_Stop_Musikplay.BackColor = Color.Red
            PlayStopToolStripMenuItem.BackColor = Color.Red
            Play_Stop_Musikplay.ForeColor = Color.Gold
            PlayStopToolStripMenuItem.ForeColor = Color.Cyan
            Play_Stop_Musikplay.Text = "Pause"
            PlayStopToolStripMenuItem.Text = "Pause"
            Auslesen1.ForeColor = Color.Lime
            Auslesen1.Text = "Das Webradio empfängt gerade den Radiosender"
            Auslesen2.ForeColor = Color.Gold
            Auslesen2.Text = "LIFE RADIO TIROL."
        End If
        ' The stored URL is the .asx address itself, not the stream it lists.
        My.Settings.Save2 = AxRadioPlayer1.URL
        My.Settings.Save3 = Auslesen1.Text
        My.Settings.Save4 = Auslesen2.Text
        My.Settings.Save()
        My.Settings.Reload()
    End Sub

    Private Sub Button16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button16.Click
        ' Same three-colour gate.
        If Auslesen1.ForeColor = Color.Lime Or Auslesen1.ForeColor = Color.Yellow Or Auslesen1.ForeColor = Color.Red Then
            ErrorAuslesen.Visible = False
            ' An .m3u playlist address, the same form as Button7's and Button10's.
            AxRadioPlayer1.URL = "http://www.rockantenne.de/webradio/rockantenne.m3u"
            Play_Stop_Musikplay.BackColor = Color.Red
            PlayStopToolStripMenuItem.BackColor = Color.Red
            Play_Stop_Musikplay.ForeColor = Color.Gold
            PlayStopToolStripMenuItem.ForeColor = Color.Cyan
            Play_Stop_Musikplay.Text = "Pause"
            PlayStopToolStripMenuItem.Text = "Pause"
            Auslesen1.ForeColor = Color.Lime
            Auslesen1.Text = "Das Webradio empfängt gerade den Radiosender"
            Auslesen2.ForeColor = Color.Gold
            Auslesen2.Text = "ROCKANTENNE."
        End If
        ' Same persistence block.
        My.Settings.Save2 = AxRadioPlayer1.URL
        My.Settings.Save3 = Auslesen1.Text
        My.Settings.Save4 = Auslesen2.Text
        My.Settings.Save()
        My.Settings.Reload()
    End Sub

    Private Sub Button17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button17.Click
        ' Same gate as the other station handlers.
        If Auslesen1.ForeColor = Color.Lime Or Auslesen1.ForeColor = Color.Yellow Or Auslesen1.ForeColor = Color.Red Then
            ErrorAuslesen.Visible = False
            ' The long path is used exactly as written; any change to it alters which stream the
            ' player requests.
            AxRadioPlayer1.URL = "http://c22033-ls.i.core.cdn.streamfarm.net/T3R6XGogC9922033/22033mdr/live/app2128740352/w2128904194/live_de_128.mp3"
            Play_Stop_Musikplay.BackColor = Color.Red
            PlayStopToolStripMenuItem.BackColor = Color.Red
            Play_Stop_Musikplay.ForeColor = Color.Gold
            PlayStopToolStripMenuItem.ForeColor = Color.Cyan
            Play_Stop_Musikplay.Text = "Pause"
            PlayStopToolStripMenuItem.Text = "Pause"
            Auslesen1.ForeColor = Color.Lime
            Auslesen1.Text = "Das Webradio empfängt gerade den Radiosender"
            Auslesen2.ForeColor = Color.Gold
            Auslesen2.Text = "MDR JUMP."
        End If
        ' Settings are written after every click, whether or not the station switched.
        My.Settings.Save2 = AxRadioPlayer1.URL
        My.Settings.Save3 = Auslesen1.Text
        My.Settings.Save4 = Auslesen2.Text
        My.Settings.Save()
        My.Settings.Reload()
    End Sub

    Private Sub Button18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button18.Click
        ' Same gate before changing station.
        If Auslesen1.ForeColor = Color.Lime Or Auslesen1.ForeColor = Color.Yellow Or Auslesen1.ForeColor = Color.Red Then
            ErrorAuslesen.Visible = False
            ' Only host and port are given, with no path, so the player requests the server root
            ' on that port.
            AxRadioPlayer1.URL = "http://stream.electroradio.ch:26630"
            Play_Stop_Musikplay.BackColor = Color.Red
            PlayStopToolStripMenuItem.BackColor = Color.Red
            Play_Stop_Musikplay.ForeColor = Color.Gold
            PlayStopToolStripMenuItem.ForeColor = Color.Cyan
            Play_Stop_Musikplay.Text = "Pause"
            PlayStopToolStripMenuItem.Text = "Pause"
            Auslesen1.ForeColor = Color.Lime
            Auslesen1.Text = "Das Webradio empfängt gerade den Radiosender"
            Auslesen2.ForeColor = Color.Gold
            Auslesen2.Text = "Electroradio."
        End If
        ' Same copy, Save and Reload sequence as in the other handlers.
        My.Settings.Save2 = AxRadioPlayer1.URL
        My.Settings.Save3 = Auslesen1.Text
        My.Settings.Save4 = Auslesen2.Text
        My.Settings.Save()
        My.Settings.Reload()
    End Sub

    Private Sub Button19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button19.Click
        ' Same three-colour gate.
        If Auslesen1.ForeColor = Color.Lime Or Auslesen1.ForeColor = Color.Yellow Or Auslesen1.ForeColor = Color.Red Then
            ErrorAuslesen.Visible = False
            ' A path-style stream address with no file extension.
            AxRadioPlayer1.URL = "http://stream.ffn.de/ffn/mp3-192"
            Play_Stop_Musikplay.BackColor = Color.Red
            PlayStopToolStripMenuItem.BackColor = Color.Red
            Play_Stop_Musikplay.ForeColor = Color.Gold
            PlayStopToolStripMenuItem.ForeColor = Color.Cyan
            Play_Stop_Musikplay.Text = "Pause"
            PlayStopToolStripMenuItem.Text = "Pause"
            Auslesen1.ForeColor = Color.Lime
            Auslesen1.Text = "Das Webradio empfängt gerade den Radiosender"
            Auslesen2.ForeColor = Color.Gold
            Auslesen2.Text = "Radio FFN."
        End If
        ' The URL and texts persisted here are whatever is current after the If.
        My.Settings.Save2 = AxRadioPlayer1.URL
        My.Settings.Save3 = Auslesen1.Text
        My.Settings.Save4 = Auslesen2.Text
        My.Settings.Save()
        My.Settings.Reload()
    End Sub

    Private Sub Button20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button20.Click
        ' Same gate as the other station buttons.
        If Auslesen1.ForeColor = Color.Lime Or Auslesen1.ForeColor = Color.Yellow Or Auslesen1.ForeColor = Color.Red Then
            ErrorAuslesen.Visible = False
            ' The address is given with an explicit port 80 and no file extension.
            AxRadioPlayer1.URL = "http://sc32.frf.llnw.net:80/stream/ndrstream_ndr1niedersachsen_hi_mp3"
            Play_Stop_Musikplay.BackColor = Color.Red
            PlayStopToolStripMenuItem.BackColor = Color.Red
            Play_Stop_Musikplay.ForeColor = Color.Gold
            PlayStopToolStripMenuItem.ForeColor = Color.Cyan
            Play_Stop_Musikplay.Text = "Pause"
            PlayStopToolStripMenuItem.Text = "Pause"
            Auslesen1.ForeColor = Color.Lime
            Auslesen1.Text = "Das Webradio empfängt gerade den Radiosender"
            Auslesen2.ForeColor = Color.Gold
            Auslesen2.Text = "Radio NDR 1."
        End If
        ' Same persistence block.
        My.Settings.Save2 = AxRadioPlayer1.URL
        My.Settings.Save3 = Auslesen1.Text
        My.Settings.Save4 = Auslesen2.Text
        My.Settings.Save()
        My.Settings.Reload()
    End Sub

    Private Sub Button21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button21.Click
        ' Same gate before switching.
        If Auslesen1.ForeColor = Color.Lime Or Auslesen1.ForeColor = Color.Yellow Or Auslesen1.ForeColor = Color.Red Then
            ErrorAuslesen.Visible = False
            ' This address points to a server-side script rather than an audio file, and the
            ' player receives it unchanged.
            AxRadioPlayer1.URL = "http://www.emsvechtewelle.de/stream.php"
            Play_Stop_Musikplay.BackColor = Color.Red
            PlayStopToolStripMenuItem.BackColor = Color.Red
            Play_Stop_Musikplay.ForeColor = Color.Gold
            PlayStopToolStripMenuItem.ForeColor = Color.Cyan
            Play_Stop_Musikplay.Text = "Pause"
            PlayStopToolStripMenuItem.Text = "Pause"
            Auslesen1.ForeColor = Color.Lime
            Auslesen1.Text = "Das Webradio empfängt gerade den Radiosender"
            Auslesen2.ForeColor = Color.Gold
            Auslesen2.Text = "Radio Emsvechtewelle."
        End If
        ' Same copy, Save and Reload sequence.
        My.Settings.Save2 = AxRadioPlayer1.URL
        My.Settings.Save3 = Auslesen1.Text
        My.Settings.Save4 = Auslesen2.Text
        My.Settings.Save()
        My.Settings.Reload()
    End Sub

    Private Sub Button22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button22.Click
        ' Same three-colour gate as every station handler here.
        If Auslesen1.ForeColor = Color.Lime Or Auslesen1.ForeColor = Color.Yellow Or Auslesen1.ForeColor = Color.Red Then
            ErrorAuslesen.Visible = False
            ' A numeric host with port 8000 and an .mp3 path.
            AxRadioPlayer1.URL = "http://62.27.87.80:8000/ps-radioessen/livestream.mp3"
            Play_Stop_Musikplay.BackColor = Color.Red
            PlayStopToolStripMenuItem.BackColor = Color.Red
            Play_Stop_Musikplay.ForeColor = Color.Gold
            PlayStopToolStripMenuItem.ForeColor = Color.Cyan
            Play_Stop_Musikplay.Text = "Pause"
            PlayStopToolStripMenuItem.Text = "Pause"
            Auslesen1.ForeColor = Color.Lime
            Auslesen1.Text = "Das Webradio empfängt gerade den Radiosender"
            Auslesen2.ForeColor = Color.Gold
            Auslesen2.Text = "102.2 Radio essen."
        End If
        ' Same as in all the other station handlers: the player's URL and both label texts are
        ' saved, then reloaded.
        My.Settings.Save2 = AxRadioPlayer1.URL
        My.Settings.Save3 = Auslesen1.Text
        My.Settings.Save4 = Auslesen2.Text
        My.Settings.Save()
        My.Settings.Reload()
    End Sub

End Class
